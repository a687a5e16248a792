Partial Class Form48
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
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataSet571 As WindowsApplication13.DataSet57
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.DataSet571 = New WindowsApplication13.DataSet57
        Me.TextBox1 = New System.Windows.Forms.TextBox
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet571, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(152, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Sök"
        '
        'DataGrid1
        '
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.DataSource = Me.DataSet571.Händelser
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(8, 40)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(472, 280)
        Me.DataGrid1.TabIndex = 2
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Händelser")})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT Kalender, Datum, Händelse, Ansvarig FROM (SELECT 'Administration' AS Kale" & _
            "nder, Datum, Händelse, Ansvarig FROM [Administration] UNION ALL SELECT 'Data' AS" & _
            " Kalender, Datum, Händelse, Ansvarig FROM [Data] UNION ALL SELECT 'Ekonomi' AS K" & _
            "alender, Datum, Händelse, Ansvarig FROM [Ekonomi] UNION ALL SELECT 'Engelska' AS" & _
            " Kalender, Datum, Händelse, Ansvarig FROM [Engelska] UNION ALL SELECT 'Gymnastik" & _
            "' AS Kalender, Datum, Händelse, Ansvarig FROM [Gymnastik] UNION ALL SELECT 'Musi" & _
            "k' AS Kalender, Datum, Händelse, Ansvarig FROM [Musik] UNION ALL SELECT 'Naturor" & _
            "ientering' AS Kalender, Datum, Händelse, Ansvarig FROM [Naturorientering] UNION " & _
            "ALL SELECT 'Rektor 1' AS Kalender, Datum, Händelse, Ansvarig FROM [Rektor 1] UNI" & _
            "ON ALL SELECT 'Rektor 2' AS Kalender, Datum, Händelse, Ansvarig FROM [Rektor 2] " & _
            "UNION ALL SELECT 'Rektor 3' AS Kalender, Datum, Händelse, Ansvarig FROM [Rektor " & _
            "3] UNION ALL SELECT 'Samhällsorientering' AS Kalender, Datum, Händelse, Ansvarig" & _
            " FROM [Samhällsorientering] UNION ALL SELECT 'Slöjd' AS Kalender, Datum, Händels" & _
            "e, Ansvarig FROM [Slöjd] UNION ALL SELECT 'Språkval - franska' AS Kalender, Datu" & _
            "m, Händelse, Ansvarig FROM [Språkval - franska] UNION ALL SELECT 'Språkval - spa" & _
            "nska' AS Kalender, Datum, Händelse, Ansvarig FROM [Språkval - spanska] UNION ALL" & _
            " SELECT 'Språkval - tyska' AS Kalender, Datum, Händelse, Ansvarig FROM [Språkval" & _
            " - tyska] UNION ALL SELECT 'Svenska' AS Kalender, Datum, Händelse, Ansvarig FROM" & _
            " [Svenska]) AS Alla WHERE (Datum LIKE ?) ORDER BY Datum, Kalender"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datum", System.Data.OleDb.OleDbType.DBDate, 0, "Datum"))
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\BelmeVo\Jupiter 1.0" & _
            ".0.3\Jupiter.mdb;Persist Security Info=False;"
        '
        'DataSet571
        '
        Me.DataSet571.DataSetName = "DataSet57"
        Me.DataSet571.Locale = New System.Globalization.CultureInfo("sv-SE")
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(8, 8)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(136, 20)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "åååå-mm-dd"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form48
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(488, 328)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox1, Me.DataGrid1, Me.Button1})
        Me.Name = "Form48"
        Me.Text = "Sök i alla skolans aktiviteter"
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet571, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
