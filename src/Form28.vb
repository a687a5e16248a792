''' <summary>
''' Viewer window for CrystalReport11, titled Slöjd; prints from the upper tray.
''' </summary>
Public Class Form28

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
