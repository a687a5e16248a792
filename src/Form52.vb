''' <summary>
''' Window titled Frånvaro 8 A, showing CrystalReport22; the viewer sits eight pixels down.
''' </summary>
Public Class Form52

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load

    End Sub
End Class
