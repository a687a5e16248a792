''' <summary>
''' Viewer for the Spanish language-choice report, bound to CrystalReport13 in the designer.
''' </summary>
Public Class Form30

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
