''' <summary>
''' Holds no report viewer or report; only the window title is set.
''' </summary>
Public Class Form56

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
