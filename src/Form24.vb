''' <summary>
''' Viewer window for CrystalReport7, the first head-teacher report, Rektor 1.
''' </summary>
Public Class Form24

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
