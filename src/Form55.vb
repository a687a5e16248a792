''' <summary>
''' Window titled Frånvaro 9 B, showing CrystalReport25 in its report viewer.
''' </summary>
Public Class Form55

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
