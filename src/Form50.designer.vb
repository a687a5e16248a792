Partial Class Form50
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crystalReport201 As WindowsApplication13.CrystalReport20
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.crystalReport201 = New WindowsApplication13.CrystalReport20
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crystalReport201
        '
        Me.crystalReport201.PrintOptions.PaperOrientation = CrystalDecisions.[Shared].PaperOrientation.DefaultPaperOrientation
        Me.crystalReport201.PrintOptions.PaperSize = CrystalDecisions.[Shared].PaperSize.DefaultPaperSize
        Me.crystalReport201.PrintOptions.PaperSource = CrystalDecisions.[Shared].PaperSource.Upper
        Me.crystalReport201.PrintOptions.PrinterDuplex = CrystalDecisions.[Shared].PrinterDuplex.Default
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.ReportSource = Me.crystalReport201
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(776, 416)
        Me.CrystalReportViewer1.TabIndex = 0
        '
        'Form50
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(776, 414)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.CrystalReportViewer1})
        Me.Name = "Form50"
        Me.Text = "Frånvaro 7A"
        Me.ResumeLayout(False)

    End Sub
End Class
