''' <summary>
''' Viewer window for CrystalReport6, titled Naturorientering.
''' </summary>
Public Class Form23

    ''' <summary>
    ''' Each instance builds its own report object inside InitializeComponent.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
