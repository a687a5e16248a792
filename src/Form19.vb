Partial Public Class Form19

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load

    End Sub

    Private Sub LoadReport(ByVal reportName As String)
    End Sub

    ''' <summary>
    ''' This handler is empty, so the report keeps the print options set in InitializeComponent.
    ''' </summary>
    Private Sub crystalReport21_InitReport(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles crystalReport21.InitReport


    End Sub

End Class
