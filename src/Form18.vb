Imports System.Data.OleDb
Partial Public Class Form18

    ''' <summary>
    ''' InitializeComponent only wires the adapter; no query runs until Fill or Update.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Form18_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
