''' <summary>
''' Searches the events of one date in all 16 calendar tables, each row with its calendar's name.
''' </summary>
Public Class Form48

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The date fills the LIKE filter, as in the editors' search; clearing first drops the
        ' previous date's events.
        OleDbDataAdapter1.SelectCommand.Parameters("datum").Value = TextBox1.Text
        DataSet571.Clear()
        OleDbDataAdapter1.Fill(DataSet571)
    End Sub

End Class
