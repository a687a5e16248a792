''' <summary>
''' Window titled Frånvaro 9 A, showing CrystalReport24 in its report viewer.
''' </summary>
Public Class Form54

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
