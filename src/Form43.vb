Imports System.Data.OleDb
Public Class Form43

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The three text box values are passed by parameter name as the select query's criteria.
        OleDbDataAdapter1.SelectCommand.Parameters("användare").Value = TextBox1.Text
        OleDbDataAdapter1.SelectCommand.Parameters("lösen").Value = TextBox2.Text
        OleDbDataAdapter1.SelectCommand.Parameters("nivå").Value = TextBox3.Text
        ' Cleared first so rows from an earlier click don't stay in the data set.
        Me.DataSet441.Clear()
        Dim rader As Integer

        rader = OleDbDataAdapter1.Fill(Me.DataSet441)

        ' Fill returns the number of rows it loaded, so any match opens Form45 and zero shows the
        ' message.
        If rader <> 0 Then
            Dim frm As New Form45
            frm.Show()
            ' This clears only the local reference, and the shown form stays open.
            frm = Nothing
        Else
            MessageBox.Show("felaktig användare eller lösen")
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
