' Loads Naturorientering rows into DataSet251 by the date typed in TextBox1, or into DataSet261
' through OleDbDataAdapter2, and saves edits back through OleDbDataAdapter1.
Imports System.Data.OleDb


Public Class Form13
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub DataGrid1_Navigate(ByVal sender As System.Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles DataGrid1.Navigate

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The typed text goes unchanged into the select command's datum parameter.
        OleDbDataAdapter1.SelectCommand.Parameters("datum").Value = TextBox1.Text
        ' Clearing first keeps rows from an earlier search out of the new results.
        DataSet251.Clear()
        OleDbDataAdapter1.Fill(DataSet251)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OleDbDataAdapter1.Update(DataSet251.Naturorientering)
        MessageBox.Show("Almanackan är uppdaterad")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' With no Clear, repeated clicks fill into rows already held.
        OleDbDataAdapter2.Fill(DataSet261.Naturorientering)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Rows loaded by OleDbDataAdapter2 are saved through OleDbDataAdapter1's commands.
        OleDbDataAdapter1.Update(DataSet261.Naturorientering)
        MessageBox.Show("Almanackan är uppdaterad")
    End Sub
End Class
