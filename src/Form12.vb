''' <summary>
''' Loads rows for a typed-in value and saves edits through two separate adapter and dataset pairs.
''' Button2 fills DataSet221 and Button1 writes it back; Button3 fills DataSet241 and Button4 writes
''' it back.
''' </summary>
Public Class Form12

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub DataGrid2_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The text goes in unparsed; the select command must define a parameter named "datum".
        OleDbDataAdapter1.SelectCommand.Parameters("datum").Value = TextBox1.Text
        ' Clearing first makes Fill replace earlier results, discarding unsaved edits.
        DataSet221.Clear()
        OleDbDataAdapter1.Fill(Me.DataSet221)



    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.OleDbDataAdapter1.Update(Me.DataSet221._Språkval___spanska)
        MessageBox.Show("Almanackan är uppdaterad")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.OleDbDataAdapter2.Update(Me.DataSet241._Språkval___spanska)
        MessageBox.Show("Almanackan är uppdaterad")

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Not cleared first, so repeated loads combine with the rows already held.
        OleDbDataAdapter2.Fill(DataSet241._Språkval___spanska)
    End Sub
End Class
