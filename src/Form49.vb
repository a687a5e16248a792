''' <summary>
''' Loads Gymnastik rows into two typed datasets through OLE DB adapters, one unfiltered and one
''' filtered by the date in TextBox1. Edited rows can then be written back, with a confirmation
''' message; a save sends only the rows changed since the last load.
''' </summary>
Public Class Form49
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        OleDbDataAdapter2.Fill(DataSet481.Gymnastik)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OleDbDataAdapter1.SelectCommand.Parameters("datum").Value = TextBox1.Text
        ' Emptied first so rows from a previous date are not kept alongside the new ones.
        DataSet471.Clear()
        OleDbDataAdapter1.Fill(DataSet471)
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OleDbDataAdapter1.Update(DataSet471.Gymnastik)
        MessageBox.Show("Almanackan är uppdaterad")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        OleDbDataAdapter1.Update(DataSet481.Gymnastik)
        MessageBox.Show("Almanackan är uppdaterad")
    End Sub
End Class
