''' <summary>
''' Two independent pairs of data adapter and dataset back this form, each loading and saving the
''' Musik table. The first pair filters its query by the date text typed in TextBox1. The second
''' pair loads without a filter.
''' </summary>
Public Class Form33

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub OleDbDataAdapter1_RowUpdated(ByVal sender As System.Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs) Handles OleDbDataAdapter1.RowUpdated

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Pending added, changed and deleted Musik rows are written back, so the message appears
        ' only if Update doesn't throw.
        OleDbDataAdapter1.Update(DataSet11.Musik)
        MessageBox.Show("Almanackan är uppdaterad")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The raw text is passed unchecked as the "datum" value.
        OleDbDataAdapter1.SelectCommand.Parameters.Item("datum").Value = TextBox1.Text
        ' Clearing first keeps rows from an earlier date from mixing into the new results.
        Call DataSet11.Clear()
        Call OleDbDataAdapter1.Fill(DataSet11)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        OleDbDataAdapter2.Update(DataSet371.Musik)
        MessageBox.Show("Almanackan är uppdaterad")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Without a Clear, rows already loaded stay in the table alongside the newly filled ones.
        OleDbDataAdapter2.Fill(DataSet371.Musik)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
