''' <summary>
''' Viewer for the German language-choice report, bound to CrystalReport14 in the designer.
''' </summary>
Public Class Form31

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
