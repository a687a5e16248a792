Partial Public Class Form2

    ''' <summary>
    ''' InitializeComponent binds crystalReport11 to the viewer, so the administration report is set
    ''' before the form shows.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load

    End Sub

    Private Sub LoadReport(ByVal reportName As String)
        Dim f As New CrystalReport1
        CrystalReportViewer1.ReportSource = f
    End Sub

End Class
