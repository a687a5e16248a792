Public Class Form45

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim frm As New WindowsApplication13.Form44
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim frm As New WindowsApplication13.Form41
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub Elever_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elever.Click
        Dim frm As New WindowsApplication13.Form57
        frm.Show()
        frm = Nothing
    End Sub
End Class
