Imports System.Data.OleDb

Public Class Form42

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment; Main runs Form42 as the application's main
    ''' window.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New Form42())
    End Sub

    ''' <summary>
    ''' Runs on Button1's click; TextBox1 fills every user-name parameter and TextBox2 every
    ''' password parameter.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The connection must be open before the scalar queries and Fill run; each branch closes
        ' it.
        OleDbConnection2.Open()
        OleDbCommand1.Parameters("användare").Value = TextBox1.Text
        OleDbCommand1.Parameters("lösen").Value = TextBox2.Text
        OleDbCommand2.Parameters("användare").Value = TextBox1.Text

        ' A match between the two scalar results skips the date check below.
        If OleDbCommand1.ExecuteScalar = OleDbCommand2.ExecuteScalar Then

            OleDbDataAdapter1.SelectCommand.Parameters("användare").Value = TextBox1.Text

            OleDbDataAdapter1.SelectCommand.Parameters("lösen").Value = TextBox2.Text

            DataSet431.Clear()

            ' Fill returns the number of rows added, so zero rows counts as False and shows the
            ' error.
            If OleDbDataAdapter1.Fill(DataSet431) Then

                Dim nVtavla As New Form1

                nVtavla.Show()

                ' Only the local reference is dropped; the shown form stays open.
                nVtavla = Nothing

                OleDbConnection2.Close()
            Else

                MessageBox.Show("Felaktig användare eller lösen")
                OleDbConnection2.Close()
            End If
        Else

            ' Login continues only while the picker's date is on or before OleDbCommand3's result.
            If DateTimePicker1.Value <= OleDbCommand3.ExecuteScalar Then

                OleDbDataAdapter1.SelectCommand.Parameters("användare").Value = TextBox1.Text

                OleDbDataAdapter1.SelectCommand.Parameters("lösen").Value = TextBox2.Text

                DataSet431.Clear()

                If OleDbDataAdapter1.Fill(DataSet431) Then

                    Dim nVtavla As New Form1

                    nVtavla.Show()

                    nVtavla = Nothing

                    OleDbConnection2.Close()
                Else

                    MessageBox.Show("Felaktig användare eller lösen")
                    OleDbConnection2.Close()
                End If
            Else

                ' The End that follows stops the whole process.
                MessageBox.Show("Your evaluation time has expired")
                OleDbConnection2.Close()
                End
            End If
        End If


    End Sub


    ''' <summary>
    ''' Runs on Button2's click and ends the process.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        End

    End Sub
End Class
