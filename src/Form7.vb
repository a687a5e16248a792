' Loads rows from an OLE DB source into two typed datasets and writes edits back. Button1 sets the
' "datum" parameter from TextBox1 and reloads DataSet101, which Button3 saves through the first
' adapter. Button5 fills DataSet111, which Button2 saves through the second adapter.
Imports System.Data.OleDb
Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub DataGrid2_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles DataGrid2.Navigate

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The text is passed unconverted, and Item throws if the select command has no parameter
        ' named "datum".
        Me.OleDbDataAdapter1.SelectCommand.Parameters.Item("datum").Value = Me.TextBox1.Text
        ' Clearing first keeps rows from an earlier query from staying beside the new results.
        Me.DataSet101.Clear()
        Me.OleDbDataAdapter1.Fill(Me.DataSet101)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' Any failure in Update is caught, and its message is shown instead of the
            ' confirmation.
            Me.OleDbDataAdapter1.Update(Me.DataSet101.Rektor_2)
            MessageBox.Show("Almanackan är uppdaterad")
        Catch up As Exception
            MessageBox.Show(up.Message)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.OleDbDataAdapter2.Update(Me.DataSet111.Rektor_2)
            MessageBox.Show("Almanackan är uppdaterad")
        Catch up As Exception
            MessageBox.Show(up.Message)
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.OleDbDataAdapter2.Fill(Me.DataSet111.Rektor_2)
    End Sub
End Class
