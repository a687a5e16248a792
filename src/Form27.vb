''' <summary>
''' Viewer window for CrystalReport10, titled Samhällsorientering.
''' </summary>
Public Class Form27

    ''' <summary>
    ''' The viewer shows nothing until InitializeComponent assigns its report source.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
