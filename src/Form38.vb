''' <summary>
''' Window with no controls; InitializeComponent sets only size and title.
''' </summary>
Public Class Form38

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

End Class
