''' <summary>
''' Viewer window for CrystalReport12, the French language-choice report.
''' </summary>
Public Class Form29

    ''' <summary>
    ''' Code touching the viewer or report must follow InitializeComponent.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
