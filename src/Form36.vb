' Loads and saves test rows for a class through two OleDb data adapters and two typed DataSets,
' one action per button: Button1 and Button4 fill, and Button2 and Button3 write changed rows
' back.
Option Strict Off
Option Explicit On
Public Class Form36
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        OleDbDataAdapter1.Update(Me.DataSet391.Prov_ÅK_7)
        MessageBox.Show("proven är uppdaterade")

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Set before Fill, since the select command uses this parameter value when it runs.
        OleDbDataAdapter1.SelectCommand.Parameters.Item("klass").Value = Me.TextBox1.Text
        ' Clearing first stops rows of an earlier class from staying beside the new ones, as Fill
        ' adds to the existing table.
        DataSet381.Clear()

        OleDbDataAdapter1.Fill(DataSet381)

    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        OleDbDataAdapter2.Update(Me.DataSet381.Prov_ÅK_7)
        MessageBox.Show("proven är uppdaterade")


    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        OleDbDataAdapter2.Fill(DataSet391.Prov_ÅK_7)

    End Sub

    Private Sub DataGrid1_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles DataGrid1.Navigate

    End Sub

    Private Sub DataGrid2_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles DataGrid2.Navigate

    End Sub
End Class
