Public Class Form44

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.OleDbDataAdapter1.SelectCommand.Parameters("användare").Value = Me.TextBox1.Text
        Me.DataSet451.Clear()
        Me.OleDbDataAdapter1.Fill(Me.DataSet451)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.OleDbDataAdapter1.Update(Me.DataSet451.Användare)
        MessageBox.Show("Databasen är uppdaterad med användare")
    End Sub
End Class
