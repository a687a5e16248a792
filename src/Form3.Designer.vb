Partial Class Form3
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(160, 56)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Rektor 2"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(280, 56)
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Rektor 3"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(280, 8)
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Svenska"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(160, 8)
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Slöjd"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(32, 152)
        Me.Button5.Name = "Button5"
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "NO"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(32, 56)
        Me.Button6.Name = "Button6"
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Rektor 1"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(32, 104)
        Me.Button7.Name = "Button7"
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Franska"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(32, 8)
        Me.Button8.Name = "Button8"
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Engelska"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(160, 152)
        Me.Button9.Name = "Button9"
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "SO"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(280, 152)
        Me.Button10.Name = "Button10"
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "Ekonomi"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(160, 192)
        Me.Button11.Name = "Button11"
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "Administration"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(280, 192)
        Me.Button12.Name = "Button12"
        Me.Button12.TabIndex = 11
        Me.Button12.Text = "Data"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(160, 104)
        Me.Button13.Name = "Button13"
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "Tyska"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(280, 104)
        Me.Button14.Name = "Button14"
        Me.Button14.TabIndex = 13
        Me.Button14.Text = "Spanska"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(32, 192)
        Me.Button15.Name = "Button15"
        Me.Button15.TabIndex = 14
        Me.Button15.Text = "Musik"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(384, 8)
        Me.Button16.Name = "Button16"
        Me.Button16.TabIndex = 15
        Me.Button16.Text = "Gymnastik"
        '
        'Form3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(488, 266)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button16, Me.Button15, Me.Button14, Me.Button13, Me.Button12, Me.Button11, Me.Button10, Me.Button9, Me.Button8, Me.Button7, Me.Button6, Me.Button5, Me.Button4, Me.Button3, Me.Button2, Me.Button1})
        Me.Name = "Form3"
        Me.Text = "Jupiter - välj inläggning/uppföljning"
        Me.ResumeLayout(False)

    End Sub

End Class
