''' <summary>
''' Viewer for the Swedish calendar report, bound to CrystalReport15 in the designer.
''' </summary>
Public Class Form32

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
