Public Class Form15

    ''' <summary>
    ''' InitializeComponent must run here, or the connection and commands stay Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The text fills the single ? in the LIKE filter; clearing first drops the previous search.
        OleDbDataAdapter1.SelectCommand.Parameters("datum").Value = TextBox1.Text
        DataSet561.Clear()
        OleDbDataAdapter1.Fill(DataSet561)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            OleDbDataAdapter1.Update(DataSet561.Data)
            MessageBox.Show("Almanackan är uppdaterad")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
