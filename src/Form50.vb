''' <summary>
''' Window titled Frånvaro 7A, showing CrystalReport20 in its report viewer.
''' </summary>
Public Class Form50

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load

    End Sub
End Class
