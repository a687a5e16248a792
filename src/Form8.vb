''' <summary>
''' A form that edits a table through two independent adapter and dataset pairs. One pair loads rows
''' filtered by the text typed in TextBox1 and saves them back, and the other loads and saves
''' without a filter, each save reporting success or the error message.
''' </summary>
Public Class Form8
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub DataGrid2_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles DataGrid2.Navigate

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.OleDbDataAdapter2.SelectCommand.Parameters("datum").Value = Me.TextBox1.Text
        ' Clearing first drops rows and unsaved edits from the previous date query, so only the
        ' new filter's results remain.
        Me.DataSet151.Clear()
        Me.OleDbDataAdapter2.Fill(Me.DataSet151)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Update sends only added, modified or deleted rows; if it throws, the error is shown.
            Me.OleDbDataAdapter2.Update(Me.DataSet151.Rektor_3)
            MessageBox.Show("Almanackan är uppdaterad")
        Catch df As Exception
            MessageBox.Show(df.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Without a clear, repeated clicks merge fresh rows into those already loaded.
        Me.OleDbDataAdapter1.Fill(Me.DataSet141.Rektor_3)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            Me.OleDbDataAdapter1.Update(Me.DataSet141.Rektor_3)
            MessageBox.Show("Almanackan är uppdaterad")
        Catch df As Exception
            MessageBox.Show(df.Message)
        End Try
    End Sub

End Class
