' Runs a three-parameter search into one dataset, and saves edits from another dataset before
' running follow-up commands. The save path opens and closes its own connections. It compares the
' row counts of two queries to choose between applying OleDbCommand3 or closing the form.
Option Strict Off
Option Explicit On
Partial Public Class Form40

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub DataGrid1_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles DataGrid1.Navigate

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The raw text box strings go straight into the named parameters, with no conversion or
        ' validation.
        OleDbDataAdapter1.SelectCommand.Parameters("Elev").Value = TextBox1.Text
        OleDbDataAdapter1.SelectCommand.Parameters("Lektion").Value = TextBox2.Text
        OleDbDataAdapter1.SelectCommand.Parameters("Datum").Value = TextBox3.Text
        ' Clearing first stops Fill from merging these rows into the previous search's results.
        DataSet401.Clear()
        OleDbDataAdapter1.Fill(DataSet401)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OleDbConnection3.Open()
        ' OleDbCommand4 runs here and again on both branches below.
        OleDbCommand4.ExecuteNonQuery()
        OleDbConnection3.Close()
        Try
            OleDbDataAdapter2.Update(DataSet491)
        Catch se As Exception
            MessageBox.Show(se.Message)
            ' A failed update leaves the method before the row-count comparison.
            Exit Sub
        End Try
        OleDbConnection2.Open()

        ' Equal counts, such as 2 and 2, run OleDbCommand3; counts of 2 and 0 close the form
        ' instead.
        If Rader(OleDbCommand1) = Rader(OleDbCommand2) Then
            OleDbConnection2.Close()
            OleDbConnection3.Open()
            OleDbCommand3.ExecuteNonQuery()
            OleDbCommand4.ExecuteNonQuery()
            OleDbConnection3.Close()

            MessageBox.Show("Frånvaron uppdaterad")
            DataGrid1.Refresh()
        Else

            OleDbConnection2.Close()
            OleDbConnection3.Open()
            OleDbCommand4.ExecuteNonQuery()
            OleDbConnection3.Close()

            MessageBox.Show("Ogiltigt namn")
            DataGrid1.Refresh()
            Me.Close()
        End If

    End Sub

    ' The number of rows that a SELECT returns.
    Private Function Rader(ByVal command As System.Data.OleDb.OleDbCommand) As Integer
        Dim tabell As New DataTable
        ' The command's connection must already be open, because ExecuteReader runs it directly.
        tabell.Load(command.ExecuteReader())
        Return tabell.Rows.Count
    End Function

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub DataGrid2_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles DataGrid2.Navigate

    End Sub

End Class
