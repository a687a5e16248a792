''' <summary>
''' Loads and saves Samhällsorientering rows through OLE DB adapters into two typed datasets.
''' Button1 refills DataSet271 filtered by the datum text in TextBox1, and Button3 fills DataSet281
''' from a second adapter. Button2 and Button4 write pending edits back and confirm.
''' </summary>
Public Class Form14

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub DataGrid1_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles DataGrid1.Navigate
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OleDbDataAdapter1.SelectCommand.Parameters("datum").Value = TextBox1.Text
        ' Fill adds to existing tables, so clearing first stops old results mixing with new ones.
        DataSet271.Clear()
        OleDbDataAdapter1.Fill(DataSet271)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Update sends only rows changed since loading, then marks them unchanged.
        OleDbDataAdapter1.Update(DataSet271.Samhällsorientering)
        MessageBox.Show("Almanackan är uppdaterad")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        OleDbDataAdapter1.Update(DataSet281.Samhällsorientering)
        MessageBox.Show("Almanackan är uppdaterad")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        OleDbDataAdapter2.Fill(DataSet281.Samhällsorientering)
    End Sub
End Class
