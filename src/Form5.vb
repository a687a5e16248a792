''' <summary>
''' Form that loads rows through OLE DB adapters into two typed datasets for editing and writes
''' changes back. Button3 fetches the rows for the date typed in TextBox1, and Button1 loads
''' DataSet81. Button2 saves DataSet31, and Button4 saves DataSet81.
''' </summary>
Public Class Form5
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub DataGrid1_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles DataGrid1.Navigate

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' The text goes into the parameter unconverted, so the provider must accept the format the
        ' user typed.
        OleDbDataAdapter1.SelectCommand.Parameters("datum").Value = TextBox1.Text
        ' Clearing first keeps rows from an earlier date out of the refreshed results.
        DataSet31.Clear()
        OleDbDataAdapter1.Fill(DataSet31)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        OleDbDataAdapter2.Fill(DataSet81.Slöjd)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Try
            ' Update sends only rows marked added, modified or deleted. Any failure is shown
            ' instead of the success message.
            OleDbDataAdapter1.Update(DataSet31.Slöjd)
            MessageBox.Show("Almanackan är uppdaterad")
        Catch oEx As Exception
            MessageBox.Show(oEx.Message)
        End Try

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' Rows loaded by OleDbDataAdapter2 are saved with OleDbDataAdapter1's commands.
            OleDbDataAdapter1.Update(DataSet81.Slöjd)
            MessageBox.Show("Almanackan är uppdaterad")
        Catch oEx As Exception
            MessageBox.Show(oEx.Message)
        End Try

    End Sub

    Private Sub OleDbDataAdapter2_RowUpdated(ByVal sender As Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs) Handles OleDbDataAdapter2.RowUpdated

    End Sub
End Class
