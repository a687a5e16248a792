Partial Public Class Form20

    ''' <summary>
    ''' InitializeComponent binds crystalReport31 to the viewer; the English report needs no further
    ''' setup.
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
    End Sub

End Class
