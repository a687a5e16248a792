''' <summary>
''' Viewer for the Data calendar report, bound to CrystalReport17 in the designer.
''' </summary>
Public Class Form34

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
