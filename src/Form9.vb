''' <summary>
''' Loads calendar rows from the database into two datasets through two OleDb adapters, and writes
''' edits back. Button1 fills DataSet161 through the first adapter, using the text box value as the
''' datum parameter. Button4 fills DataSet171's Svenska table through the second adapter. Each save
''' button sends its Svenska table back through the adapter that filled it, then shows a
''' confirmation or the exception message.
''' </summary>
Public Class Form9

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        OleDbDataAdapter2.Fill(DataSet171.Svenska)
    End Sub

    Private Sub DataGrid2_Navigate(ByVal sender As System.Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles DataGrid2.Navigate

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The parameter must be set before Fill, because Fill runs the select command with its
        ' current value.
        OleDbDataAdapter1.SelectCommand.Parameters("datum").Value = TextBox1.Text
        ' Clearing first stops rows from an earlier date staying mixed with the new results.
        DataSet161.Clear()
        OleDbDataAdapter1.Fill(DataSet161)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Update writes only the rows changed since they were loaded.
            OleDbDataAdapter1.Update(DataSet161.Svenska)
            MessageBox.Show("Almanackan är uppdaterad")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            OleDbDataAdapter2.Update(DataSet171.Svenska)
            MessageBox.Show("Almanackan är uppdaterad")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub OleDbDataAdapter1_RowUpdated(ByVal sender As System.Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs) Handles OleDbDataAdapter1.RowUpdated

    End Sub
End Class
