Partial Class Form37
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents crystalReport161 As WindowsApplication13.CrystalReport16
    Friend WithEvents CrystalReportViewer1 As Global.CrystalDecisions.Windows.Forms.CrystalReportViewer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.CrystalReportViewer1 = New Global.CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.crystalReport161 = New WindowsApplication13.CrystalReport16
        Me.SuspendLayout()
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.ReportSource = Me.crystalReport161
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(744, 528)
        Me.CrystalReportViewer1.TabIndex = 0
        '
        'crystalReport161
        '
        Me.crystalReport161.PrintOptions.PaperOrientation = Global.CrystalDecisions.[Shared].PaperOrientation.DefaultPaperOrientation
        Me.crystalReport161.PrintOptions.PaperSize = Global.CrystalDecisions.[Shared].PaperSize.DefaultPaperSize
        Me.crystalReport161.PrintOptions.PaperSource = Global.CrystalDecisions.[Shared].PaperSource.Upper
        Me.crystalReport161.PrintOptions.PrinterDuplex = Global.CrystalDecisions.[Shared].PrinterDuplex.Default
        '
        'Form37
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(744, 526)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.CrystalReportViewer1})
        Me.Name = "Form37"
        Me.Text = "Prov ÅK 7-9"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
