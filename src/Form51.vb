''' <summary>
''' Window titled Frånvaro 7 B, showing CrystalReport21 in its report viewer.
''' </summary>
Public Class Form51

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
