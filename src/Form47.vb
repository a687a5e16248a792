''' <summary>
''' Viewer for the report of the whole calendar, bound to CrystalReport18 in the designer.
''' </summary>
Public Class Form47

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
