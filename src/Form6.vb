''' <summary>
''' Loads Rektor_1 rows into two typed datasets and writes edits back through OleDbDataAdapter1.
''' Button2 fills DataSet51 filtered by TextBox1's text, Button3 fills DataSet91 unfiltered, and
''' Button1 or Button4 save the matching dataset.
''' </summary>
Public Class Form6

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.OleDbDataAdapter1.SelectCommand.Parameters.Item("datum").Value = TextBox1.Text
        ' Clearing first stops each filtered load from stacking onto the previous result.
        DataSet51.Clear()
        OleDbDataAdapter1.Fill(DataSet51)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            ' Update sends only changed rows, and any database error shows its message instead of
            ' the confirmation.
            OleDbDataAdapter1.Update(DataSet51.Rektor_1)
            MessageBox.Show("Almanackan är uppdaterad")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub OleDbDataAdapter2_RowUpdated(ByVal sender As Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs) Handles OleDbDataAdapter2.RowUpdated

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Nothing is cleared here, so each press adds the fetched rows to DataSet91.
        Me.OleDbDataAdapter2.Fill(Me.DataSet91.Rektor_1)


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' Writes DataSet91's changes with OleDbDataAdapter1's commands, not those of
            ' OleDbDataAdapter2, which filled it.
            OleDbDataAdapter1.Update(DataSet91.Rektor_1)
            MessageBox.Show("Almanackan är uppdaterad")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
