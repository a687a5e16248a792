''' <summary>
''' Viewer and its CrystalReport16 source are created by InitializeComponent.
''' </summary>
Public Class Form37

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

End Class
