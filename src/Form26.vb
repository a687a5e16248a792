''' <summary>
''' Viewer window for CrystalReport9, the third head-teacher report, Rektor 3.
''' </summary>
Public Class Form26

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
