Public Class Form15

    ''' <summary>
    ''' InitializeComponent must run here, or the connection and commands stay Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
