' Buttons load, filter and save the Ekonomi table: Button1 refills DataSet331 by TextBox1's value,
' Button3 fills DataSet341, and Buttons 2 and 4 save either set through OleDbDataAdapter1.
Option Strict Off
Option Explicit On 
Public Class Form16

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub DataGrid1_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles DataGrid1.Navigate

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The table is not cleared first, so repeated clicks merge with rows already loaded.
        Me.OleDbDataAdapter2.Fill(Me.DataSet341.Ekonomi)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.OleDbDataAdapter1.Update(Me.DataSet331.Ekonomi)
        ' Shown only after Update returns; an exception from Update skips it.
        MessageBox.Show("Almanackan är uppdaterad")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.OleDbDataAdapter1.Update(Me.DataSet341.Ekonomi)
        MessageBox.Show("Almanackan är uppdaterad")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Set before Fill so the select command uses TextBox1's text as its "datum" value.
        OleDbDataAdapter1.SelectCommand.Parameters("datum").Value = TextBox1.Text
        ' Clearing first drops rows from an earlier query, since Fill adds to existing rows.
        DataSet331.Clear()
        OleDbDataAdapter1.Fill(DataSet331)
    End Sub
End Class
