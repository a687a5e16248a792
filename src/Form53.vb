''' <summary>
''' Window titled Frånvaro 8 B, showing CrystalReport23 in its report viewer.
''' </summary>
Public Class Form53

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
