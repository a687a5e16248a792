' Stand-in for Crystal Reports (CrystalDecisions), which has no package here. A report is not
' rendered: the viewer shows the rows that the project's report class names, read-only in a grid,
' read from Jupiter.mdb through the Jet stand-in. Only the members that the forms use.
Imports System.Data.OleDb

Namespace Global.CrystalDecisions.Shared

    Public Enum PaperOrientation
        DefaultPaperOrientation = 0
    End Enum

    Public Enum PaperSize
        DefaultPaperSize = 0
    End Enum

    Public Enum PaperSource
        Upper = 1
    End Enum

    Public Enum PrinterDuplex
        [Default] = 0
    End Enum

End Namespace

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class PrintOptions
        Public PaperOrientation As CrystalDecisions.Shared.PaperOrientation
        Public PaperSize As CrystalDecisions.Shared.PaperSize
        Public PaperSource As CrystalDecisions.Shared.PaperSource
        Public PrinterDuplex As CrystalDecisions.Shared.PrinterDuplex
    End Class

    ' A report: the SELECT on Jupiter.mdb that gives its rows, with the values of its ? parameters.
    Public Class ReportClass
        Inherits System.ComponentModel.Component

        Public Event InitReport As EventHandler

        Private ReadOnly _printOptions As New PrintOptions
        Private ReadOnly _commandText As String
        Private ReadOnly _values() As Object

        Protected Sub New(ByVal commandText As String, ByVal ParamArray values() As Object)
            _commandText = commandText
            _values = values
        End Sub

        Public ReadOnly Property PrintOptions() As PrintOptions
            Get
                Return _printOptions
            End Get
        End Property

        ' Raises InitReport and reads the report's rows.
        Friend Function Load() As DataTable
            RaiseEvent InitReport(Me, EventArgs.Empty)
            Dim connection As New OleDbConnection
            connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Jupiter.mdb"
            Dim command As New OleDbCommand
            command.CommandText = _commandText
            command.Connection = connection
            For Each value As Object In _values
                command.Parameters.Add(New OleDbParameter("", OleDbType.VarWChar, 50)).Value = value
            Next
            Dim adapter As New OleDbDataAdapter
            adapter.SelectCommand = command
            Dim rows As New DataTable
            adapter.Fill(rows)
            Return rows
        End Function
    End Class

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    ' Shows the rows of its ReportSource, when that is a report, once it loads.
    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private ReadOnly _grid As New DataGrid
        Public ActiveViewIndex As Integer
        Public ReportSource As Object

        Public Sub New()
            _grid.Dock = DockStyle.Fill
            _grid.ReadOnly = True
            Controls.Add(_grid)
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            If TypeOf ReportSource Is CrystalDecisions.CrystalReports.Engine.ReportClass Then
                Dim rows As DataTable = CType(ReportSource, CrystalDecisions.CrystalReports.Engine.ReportClass).Load()
                ' Mono's read-only grid throws on focus when it has no rows, unless its view forbids new rows.
                rows.DefaultView.AllowNew = False
                _grid.DataSource = rows
            End If
            MyBase.OnLoad(e)
        End Sub
    End Class

End Namespace
