''' <summary>
''' Viewer window for CrystalReport5, titled Musik; prints from the upper tray.
''' </summary>
Public Class Form22

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub CrystalReportViewer1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load

    End Sub
End Class
