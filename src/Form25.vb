''' <summary>
''' Viewer window for CrystalReport8, the second head-teacher report, Rektor 2.
''' </summary>
Public Class Form25

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
