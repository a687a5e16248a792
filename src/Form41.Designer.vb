Partial Class Form41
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
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbConnection17 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection18 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection16 As System.Data.OleDb.OleDbConnection
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents OleDbCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents OleDbConnection15 As System.Data.OleDb.OleDbConnection
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents OleDbCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OleDbConnection14 As System.Data.OleDb.OleDbConnection
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents OleDbCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents OleDbConnection13 As System.Data.OleDb.OleDbConnection
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents OleDbCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents OleDbConnection12 As System.Data.OleDb.OleDbConnection
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents OleDbCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents OleDbConnection11 As System.Data.OleDb.OleDbConnection
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents OleDbCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents OleDbConnection10 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection9 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection8 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection7 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection6 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection5 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection4 As System.Data.OleDb.OleDbConnection
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents OleDbConnection3 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection2 As System.Data.OleDb.OleDbConnection

  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Me.Button1 = New System.Windows.Forms.Button
    Me.Button2 = New System.Windows.Forms.Button
    Me.Button3 = New System.Windows.Forms.Button
    Me.Button4 = New System.Windows.Forms.Button
    Me.Button5 = New System.Windows.Forms.Button
    Me.Button6 = New System.Windows.Forms.Button
    Me.Button7 = New System.Windows.Forms.Button
    Me.Button8 = New System.Windows.Forms.Button
    Me.Button9 = New System.Windows.Forms.Button
    Me.Button10 = New System.Windows.Forms.Button
    Me.Button11 = New System.Windows.Forms.Button
    Me.Button12 = New System.Windows.Forms.Button
    Me.Button13 = New System.Windows.Forms.Button
    Me.Button14 = New System.Windows.Forms.Button
    Me.Button15 = New System.Windows.Forms.Button
    Me.Button16 = New System.Windows.Forms.Button
    Me.Button17 = New System.Windows.Forms.Button
    Me.Button18 = New System.Windows.Forms.Button
    Me.Button19 = New System.Windows.Forms.Button
    Me.Button20 = New System.Windows.Forms.Button
    Me.Label1 = New System.Windows.Forms.Label
    Me.Button21 = New System.Windows.Forms.Button
    Me.Button22 = New System.Windows.Forms.Button
    Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
    Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
    Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand
    Me.OleDbConnection2 = New System.Data.OleDb.OleDbConnection
    Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand
    Me.OleDbConnection3 = New System.Data.OleDb.OleDbConnection
    Me.OleDbCommand4 = New System.Data.OleDb.OleDbCommand
    Me.OleDbConnection4 = New System.Data.OleDb.OleDbConnection
    Me.OleDbCommand5 = New System.Data.OleDb.OleDbCommand
    Me.OleDbConnection5 = New System.Data.OleDb.OleDbConnection
    Me.OleDbCommand6 = New System.Data.OleDb.OleDbCommand
    Me.OleDbConnection6 = New System.Data.OleDb.OleDbConnection
    Me.OleDbCommand7 = New System.Data.OleDb.OleDbCommand
    Me.OleDbConnection7 = New System.Data.OleDb.OleDbConnection
    Me.OleDbCommand8 = New System.Data.OleDb.OleDbCommand
    Me.OleDbConnection8 = New System.Data.OleDb.OleDbConnection
    Me.OleDbCommand9 = New System.Data.OleDb.OleDbCommand
    Me.OleDbConnection9 = New System.Data.OleDb.OleDbConnection
    Me.OleDbCommand10 = New System.Data.OleDb.OleDbCommand
    Me.OleDbConnection10 = New System.Data.OleDb.OleDbConnection
    Me.OleDbCommand11 = New System.Data.OleDb.OleDbCommand
    Me.OleDbConnection11 = New System.Data.OleDb.OleDbConnection
    Me.OleDbCommand12 = New System.Data.OleDb.OleDbCommand
    Me.OleDbConnection12 = New System.Data.OleDb.OleDbConnection
    Me.OleDbCommand13 = New System.Data.OleDb.OleDbCommand
    Me.OleDbConnection13 = New System.Data.OleDb.OleDbConnection
    Me.OleDbCommand14 = New System.Data.OleDb.OleDbCommand
    Me.OleDbConnection14 = New System.Data.OleDb.OleDbConnection
    Me.OleDbCommand15 = New System.Data.OleDb.OleDbCommand
    Me.OleDbConnection15 = New System.Data.OleDb.OleDbConnection
    Me.OleDbCommand16 = New System.Data.OleDb.OleDbCommand
    Me.OleDbConnection16 = New System.Data.OleDb.OleDbConnection
    Me.OleDbCommand17 = New System.Data.OleDb.OleDbCommand
    Me.OleDbConnection17 = New System.Data.OleDb.OleDbConnection
    Me.OleDbCommand18 = New System.Data.OleDb.OleDbCommand
    Me.OleDbConnection18 = New System.Data.OleDb.OleDbConnection
    Me.SuspendLayout()
    '
    'Button1
    '
    Me.Button1.Location = New System.Drawing.Point(32, 120)
    Me.Button1.Name = "Button1"
    Me.Button1.TabIndex = 0
    Me.Button1.Text = "2004/05"
    '
    'Button2
    '
    Me.Button2.Location = New System.Drawing.Point(32, 176)
    Me.Button2.Name = "Button2"
    Me.Button2.TabIndex = 1
    Me.Button2.Text = "2005/06"
    '
    'Button3
    '
    Me.Button3.Location = New System.Drawing.Point(32, 232)
    Me.Button3.Name = "Button3"
    Me.Button3.TabIndex = 2
    Me.Button3.Text = "2006/07"
    '
    'Button4
    '
    Me.Button4.Location = New System.Drawing.Point(32, 288)
    Me.Button4.Name = "Button4"
    Me.Button4.TabIndex = 3
    Me.Button4.Text = "2007/08"
    '
    'Button5
    '
    Me.Button5.Location = New System.Drawing.Point(32, 344)
    Me.Button5.Name = "Button5"
    Me.Button5.TabIndex = 4
    Me.Button5.Text = "2008/09"
    '
    'Button6
    '
    Me.Button6.Location = New System.Drawing.Point(360, 112)
    Me.Button6.Name = "Button6"
    Me.Button6.TabIndex = 5
    Me.Button6.Text = "2009/10"
    '
    'Button7
    '
    Me.Button7.Location = New System.Drawing.Point(360, 168)
    Me.Button7.Name = "Button7"
    Me.Button7.TabIndex = 6
    Me.Button7.Text = "2010/11"
    '
    'Button8
    '
    Me.Button8.Location = New System.Drawing.Point(360, 224)
    Me.Button8.Name = "Button8"
    Me.Button8.TabIndex = 7
    Me.Button8.Text = "2011/12"
    '
    'Button9
    '
    Me.Button9.Location = New System.Drawing.Point(360, 288)
    Me.Button9.Name = "Button9"
    Me.Button9.TabIndex = 8
    Me.Button9.Text = "2012/13"
    '
    'Button10
    '
    Me.Button10.Location = New System.Drawing.Point(360, 352)
    Me.Button10.Name = "Button10"
    Me.Button10.TabIndex = 9
    Me.Button10.Text = "2013/14"
    '
    'Button11
    '
    Me.Button11.Location = New System.Drawing.Point(152, 120)
    Me.Button11.Name = "Button11"
    Me.Button11.Size = New System.Drawing.Size(88, 23)
    Me.Button11.TabIndex = 10
    Me.Button11.Text = "Återställ 2004"
    '
    'Button12
    '
    Me.Button12.Location = New System.Drawing.Point(152, 176)
    Me.Button12.Name = "Button12"
    Me.Button12.Size = New System.Drawing.Size(88, 23)
    Me.Button12.TabIndex = 11
    Me.Button12.Text = "Återställ 2005"
    '
    'Button13
    '
    Me.Button13.Location = New System.Drawing.Point(152, 232)
    Me.Button13.Name = "Button13"
    Me.Button13.Size = New System.Drawing.Size(88, 23)
    Me.Button13.TabIndex = 12
    Me.Button13.Text = "Återtäll 2006"
    '
    'Button14
    '
    Me.Button14.Location = New System.Drawing.Point(152, 288)
    Me.Button14.Name = "Button14"
    Me.Button14.Size = New System.Drawing.Size(88, 23)
    Me.Button14.TabIndex = 13
    Me.Button14.Text = "Återställ 2007"
    '
    'Button15
    '
    Me.Button15.Location = New System.Drawing.Point(152, 344)
    Me.Button15.Name = "Button15"
    Me.Button15.Size = New System.Drawing.Size(88, 23)
    Me.Button15.TabIndex = 14
    Me.Button15.Text = "Återställ 2008"
    '
    'Button16
    '
    Me.Button16.Location = New System.Drawing.Point(480, 112)
    Me.Button16.Name = "Button16"
    Me.Button16.Size = New System.Drawing.Size(96, 23)
    Me.Button16.TabIndex = 15
    Me.Button16.Text = "Återställ 2009"
    '
    'Button17
    '
    Me.Button17.Location = New System.Drawing.Point(480, 168)
    Me.Button17.Name = "Button17"
    Me.Button17.Size = New System.Drawing.Size(96, 23)
    Me.Button17.TabIndex = 16
    Me.Button17.Text = "Återställ 2010"
    '
    'Button18
    '
    Me.Button18.Location = New System.Drawing.Point(480, 224)
    Me.Button18.Name = "Button18"
    Me.Button18.Size = New System.Drawing.Size(96, 23)
    Me.Button18.TabIndex = 17
    Me.Button18.Text = "Återställ 2011"
    '
    'Button19
    '
    Me.Button19.Location = New System.Drawing.Point(480, 288)
    Me.Button19.Name = "Button19"
    Me.Button19.Size = New System.Drawing.Size(96, 23)
    Me.Button19.TabIndex = 18
    Me.Button19.Text = "Återställ 2012"
    '
    'Button20
    '
    Me.Button20.Location = New System.Drawing.Point(480, 352)
    Me.Button20.Name = "Button20"
    Me.Button20.Size = New System.Drawing.Size(96, 23)
    Me.Button20.TabIndex = 19
    Me.Button20.Text = "Återställ 2013"
    '
    'Label1
    '
    Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(64, 24)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(584, 48)
    Me.Label1.TabIndex = 20
    Me.Label1.Text = "Spara läsåret och nollställ databasen genom att trycka på 2004/05 o.s.v. Sparat da" & _
    "ta kan aktiveras genom att klicka på ""Återställ 2004/05 m.fl."""
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Button21
    '
    Me.Button21.Location = New System.Drawing.Point(152, 72)
    Me.Button21.Name = "Button21"
    Me.Button21.Size = New System.Drawing.Size(88, 23)
    Me.Button21.TabIndex = 21
    Me.Button21.Text = "Återställ 2003"
    '
    'Button22
    '
    Me.Button22.Location = New System.Drawing.Point(32, 72)
    Me.Button22.Name = "Button22"
    Me.Button22.TabIndex = 22
    Me.Button22.Text = "2003/04"
    '
    'OleDbCommand1
    '
    Me.OleDbCommand1.CommandText = "DELETE FROM Administration"
    Me.OleDbCommand1.Connection = Me.OleDbConnection1
    '
    'OleDbConnection1
    '
    Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Jupiter 1." & _
    "0.0.3\Jupiter.mdb;Persist Security Info=False;"
    '
    'OleDbCommand2
    '
    Me.OleDbCommand2.CommandText = "DELETE FROM Data"
    Me.OleDbCommand2.Connection = Me.OleDbConnection2
    '
    'OleDbConnection2
    '
    Me.OleDbConnection2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Jupiter 1." & _
    "0.0.3\Jupiter.mdb;Persist Security Info=False;"
    '
    'OleDbCommand3
    '
    Me.OleDbCommand3.CommandText = "DELETE FROM Ekonomi"
    Me.OleDbCommand3.Connection = Me.OleDbConnection3
    '
    'OleDbConnection3
    '
    Me.OleDbConnection3.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Jupiter 1." & _
    "0.0.3\Jupiter.mdb;Persist Security Info=False;"
    '
    'OleDbCommand4
    '
    Me.OleDbCommand4.CommandText = "DELETE FROM Engelska"
    Me.OleDbCommand4.Connection = Me.OleDbConnection4
    '
    'OleDbConnection4
    '
    Me.OleDbConnection4.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Jupiter 1." & _
    "0.0.3\Jupiter.mdb;Persist Security Info=False;"
    '
    'OleDbCommand5
    '
    Me.OleDbCommand5.CommandText = "DELETE FROM Frånvaro"
    Me.OleDbCommand5.Connection = Me.OleDbConnection5
    '
    'OleDbConnection5
    '
    Me.OleDbConnection5.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Jupiter 1." & _
    "0.0.3\Jupiter.mdb;Persist Security Info=False;"
    '
    'OleDbCommand6
    '
    Me.OleDbCommand6.CommandText = "DELETE FROM Gymnastik"
    Me.OleDbCommand6.Connection = Me.OleDbConnection6
    '
    'OleDbConnection6
    '
    Me.OleDbConnection6.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Jupiter 1." & _
    "0.0.3\Jupiter.mdb;Persist Security Info=False;"
    '
    'OleDbCommand7
    '
    Me.OleDbCommand7.CommandText = "DELETE FROM Musik"
    Me.OleDbCommand7.Connection = Me.OleDbConnection7
    '
    'OleDbConnection7
    '
    Me.OleDbConnection7.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Jupiter 1." & _
    "0.0.3\Jupiter.mdb;Persist Security Info=False;"
    '
    'OleDbCommand8
    '
    Me.OleDbCommand8.CommandText = "DELETE FROM Naturorientering"
    Me.OleDbCommand8.Connection = Me.OleDbConnection8
    '
    'OleDbConnection8
    '
    Me.OleDbConnection8.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Jupiter 1." & _
    "0.0.3\Jupiter.mdb;Persist Security Info=False;"
    '
    'OleDbCommand9
    '
    Me.OleDbCommand9.CommandText = "DELETE FROM [Prov ÅK 7]"
    Me.OleDbCommand9.Connection = Me.OleDbConnection9
    '
    'OleDbConnection9
    '
    Me.OleDbConnection9.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Jupiter 1." & _
    "0.0.3\Jupiter.mdb;Persist Security Info=False;"
    '
    'OleDbCommand10
    '
    Me.OleDbCommand10.CommandText = "DELETE FROM [Rektor 1]"
    Me.OleDbCommand10.Connection = Me.OleDbConnection10
    '
    'OleDbConnection10
    '
    Me.OleDbConnection10.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Jupiter 1." & _
    "0.0.3\Jupiter.mdb;Persist Security Info=False;"
    '
    'OleDbCommand11
    '
    Me.OleDbCommand11.CommandText = "DELETE FROM [Rektor 2]"
    Me.OleDbCommand11.Connection = Me.OleDbConnection11
    '
    'OleDbConnection11
    '
    Me.OleDbConnection11.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Jupiter 1." & _
    "0.0.3\Jupiter.mdb;Persist Security Info=False;"
    '
    'OleDbCommand12
    '
    Me.OleDbCommand12.CommandText = "DELETE FROM [Rektor 3]"
    Me.OleDbCommand12.Connection = Me.OleDbConnection12
    '
    'OleDbConnection12
    '
    Me.OleDbConnection12.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Jupiter 1." & _
    "0.0.3\Jupiter.mdb;Persist Security Info=False;"
    '
    'OleDbCommand13
    '
    Me.OleDbCommand13.CommandText = "DELETE FROM Samhällsorientering"
    Me.OleDbCommand13.Connection = Me.OleDbConnection13
    '
    'OleDbConnection13
    '
    Me.OleDbConnection13.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Jupiter 1." & _
    "0.0.3\Jupiter.mdb;Persist Security Info=False;"
    '
    'OleDbCommand14
    '
    Me.OleDbCommand14.CommandText = "DELETE FROM Slöjd"
    Me.OleDbCommand14.Connection = Me.OleDbConnection14
    '
    'OleDbConnection14
    '
    Me.OleDbConnection14.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Jupiter 1." & _
    "0.0.3\Jupiter.mdb;Persist Security Info=False;"
    '
    'OleDbCommand15
    '
    Me.OleDbCommand15.CommandText = "DELETE FROM [Språkval - franska]"
    Me.OleDbCommand15.Connection = Me.OleDbConnection15
    '
    'OleDbConnection15
    '
    Me.OleDbConnection15.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Jupiter 1." & _
    "0.0.3\Jupiter.mdb;Persist Security Info=False;"
    '
    'OleDbCommand16
    '
    Me.OleDbCommand16.CommandText = "DELETE FROM [Språkval - spanska]"
    Me.OleDbCommand16.Connection = Me.OleDbConnection16
    '
    'OleDbConnection16
    '
    Me.OleDbConnection16.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Jupiter 1." & _
    "0.0.3\Jupiter.mdb;Persist Security Info=False;"
    '
    'OleDbCommand17
    '
    Me.OleDbCommand17.CommandText = "DELETE FROM [Språkval - tyska]"
    Me.OleDbCommand17.Connection = Me.OleDbConnection17
    '
    'OleDbConnection17
    '
    Me.OleDbConnection17.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Jupiter 1." & _
    "0.0.3\Jupiter.mdb;Persist Security Info=False;"
    '
    'OleDbCommand18
    '
    Me.OleDbCommand18.CommandText = "DELETE FROM Svenska"
    Me.OleDbCommand18.Connection = Me.OleDbConnection18
    '
    'OleDbConnection18
    '
    Me.OleDbConnection18.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\SB Lorbenor\Jupiter 1." & _
    "0.0.3\Jupiter.mdb;Persist Security Info=False;"
    '
    'Form41
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.ClientSize = New System.Drawing.Size(736, 430)
    Me.Controls.Add(Me.Button22)
    Me.Controls.Add(Me.Button21)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.Button20)
    Me.Controls.Add(Me.Button19)
    Me.Controls.Add(Me.Button18)
    Me.Controls.Add(Me.Button17)
    Me.Controls.Add(Me.Button16)
    Me.Controls.Add(Me.Button15)
    Me.Controls.Add(Me.Button14)
    Me.Controls.Add(Me.Button13)
    Me.Controls.Add(Me.Button12)
    Me.Controls.Add(Me.Button11)
    Me.Controls.Add(Me.Button10)
    Me.Controls.Add(Me.Button9)
    Me.Controls.Add(Me.Button8)
    Me.Controls.Add(Me.Button7)
    Me.Controls.Add(Me.Button6)
    Me.Controls.Add(Me.Button5)
    Me.Controls.Add(Me.Button4)
    Me.Controls.Add(Me.Button3)
    Me.Controls.Add(Me.Button2)
    Me.Controls.Add(Me.Button1)
    Me.Name = "Form41"
    Me.Text = "Nytt läsår"
    Me.ResumeLayout(False)

  End Sub
End Class
