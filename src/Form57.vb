Public Class Form57

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' LIKE gets the text unchanged; no wildcard is added for partial names.
        OleDbDataAdapter1.SelectCommand.Parameters("elev").Value = TextBox1.Text
        ' Clear first so rows from earlier fills don't stay beside the new matches.
        DataSet501.Clear()
        OleDbDataAdapter1.Fill(DataSet501)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            OleDbDataAdapter1.Update(DataSet501.Elever)  'där du har sparat värdet
            MessageBox.Show("Almanackan är uppdaterad")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Hämta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hämta.Click
        OleDbDataAdapter2.Fill(DataSet501)
    End Sub

End Class
