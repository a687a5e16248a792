Partial Class Form42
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
    Friend WithEvents OleDbConnection2 As System.Data.OleDb.OleDbConnection
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents DataSet431 As WindowsApplication13.DataSet43
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.OleDbConnection2 = New System.Data.OleDb.OleDbConnection()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.DataSet431 = New WindowsApplication13.DataSet43()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        CType(Me.DataSet431, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OleDbConnection2
        '
        Me.OleDbConnection2.ConnectionString = "provider=Microsoft.Jet.OLEDB.4.0;data source=\\files.example\App-V\STAB_Databas.mdb"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(160, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Lösen:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(160, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Användare:"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.Location = New System.Drawing.Point(128, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Om du inte fått ett lösen, kontakta admin."
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(416, 32)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(144, 20)
        Me.DateTimePicker1.TabIndex = 13
        Me.DateTimePicker1.Visible = False
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbCommand1
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(248, 120)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(56, 24)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Logga In"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'OleDbCommand3
        '
        Me.OleDbCommand3.CommandText = "SELECT ""måndatum"" FROM måndatum"
        Me.OleDbCommand3.Connection = Me.OleDbConnection2
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(176, 120)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(64, 24)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "Quit"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(224, 64)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.TabIndex = 20
        Me.TextBox1.Text = ""
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "provider=Microsoft.Jet.OLEDB.4.0;data source=\\files.example\App-V\STAB_Databas.mdb"
        '
        'DataSet431
        '
        Me.DataSet431.DataSetName = "DataSet43"
        Me.DataSet431.Locale = New System.Globalization.CultureInfo("sv-SE")
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT TOP 1 användare, lösen FROM användare WHERE (användare = @användare) AND " & _
        "(lösen = @lösen)"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("användare", System.Data.OleDb.OleDbType.VarChar, 50, "användare"))
        Me.OleDbSelectCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("lösen", System.Data.OleDb.OleDbType.VarChar, 50, "lösen"))
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO användare(användare, lösen) VALUES (?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbCommand2
        '
        Me.OleDbCommand2.CommandText = "SELECT TOP 1 lösen FROM användare WHERE (användare = @användare)"
        Me.OleDbCommand2.Connection = Me.OleDbConnection2
        Me.OleDbCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("användare", System.Data.OleDb.OleDbType.VarChar, 50, "användare"))
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE användare SET användare = ?, lösen = ? WHERE (email = ?) AND (användare IS" & _
        " NULL) AND (lösen IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM användare WHERE (email = ?) AND (användare IS NULL) AND (lösen IS NUL" & _
        "L)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.CommandText = "SELECT användare, lösen FROM användare WHERE (användare = @användare AND lösen = " & _
        "@lösen)"
        Me.OleDbCommand1.Connection = Me.OleDbConnection2
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("användare", System.Data.OleDb.OleDbType.VarChar, 50))
        Me.OleDbCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("lösen", System.Data.OleDb.OleDbType.VarChar, 50))
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(224, 96)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox2.TabIndex = 21
        Me.TextBox2.Text = ""
        '
        'Form42
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(458, 284)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form42"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form42"
        CType(Me.DataSet431, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
