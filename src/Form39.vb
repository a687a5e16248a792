''' <summary>
''' Works as a launcher menu: each of nine buttons builds a new instance of a different form, Form40
''' through Form48, and shows it. Each click creates a fresh instance, so clicking the same button
''' twice opens two separate windows. The handlers share no state with each other.
''' </summary>
Public Class Form39

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Every handler below follows this pattern; only the form type differs.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim forma As New Form40
        ' Show opens the form modelessly, so this handler returns at once and Form39 stays usable
        ' while the new window is open.
        forma.Show()
        ' Clearing the local variable does not close the window, which stays open after the
        ' handler returns.
        forma = Nothing
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim forma As New Form41
        forma.Show()
        forma = Nothing
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim forma As New Form42
        forma.Show()
        forma = Nothing
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim forma As New Form43
        forma.Show()
        forma = Nothing
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim forma As New Form44
        forma.Show()
        forma = Nothing
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim forma As New Form45
        forma.Show()
        forma = Nothing
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim forma As New Form46
        forma.Show()
        forma = Nothing
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim forma As New Form47
        forma.Show()
        forma = Nothing
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim forma As New Form48
        forma.Show()
        forma = Nothing
    End Sub
End Class
