''' <summary>
''' Serves as a menu window: each button click handler builds a new instance of one other form and
''' shows it beside this one. The handlers share no state, and nothing tracks the forms they open,
''' so clicking the same button twice opens two separate windows. Button numbers do not match form
''' numbers. For example, Button1 opens Form7 and Button3 opens Form9, so the Handles clause on each
''' method is the only record of which button leads where.
''' </summary>
Public Class Form3

    Public Sub New()
        ' Calling the base constructor first lets the Form exist before InitializeComponent
        ' creates the buttons, whose Handles clauses connect the click methods below.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim f4 As New Form4()
        ' Show returns at once without waiting for the new window to close, so this form stays
        ' usable while Form4 is open.
        f4.Show()
        ' Clearing the local variable neither closes nor disposes Form4, and the shown window
        ' stays open until the user closes it.
        f4 = Nothing
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim f5 As New Form5()
        f5.Show()
        f5 = Nothing
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim f6 As New Form6()
        f6.Show()
        f6 = Nothing
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim f7 As New Form7()
        f7.Show()
        f7 = Nothing
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim f8 As New Form8()
        f8.Show()
        f8 = Nothing
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim f10 As New Form10()
        f10.Show()
        f10 = Nothing
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim f13 As New Form13()
        f13.Show()
        f13 = Nothing
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim f14 As New Form14()
        f14.Show()
        f14 = Nothing
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim f16 As New Form16()
        f16.Show()
        f16 = Nothing
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim f17 As New Form17()
        f17.Show()
        f17 = Nothing
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim f15 As New Form15()
        f15.Show()
        f15 = Nothing
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim f9 As New Form9()
        f9.Show()
        f9 = Nothing
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim f11 As New Form11()
        f11.Show()
        f11 = Nothing
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim f12 As New Form12()
        f12.Show()
        f12 = Nothing
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim f33 As New Form33()
        f33.Show()
        f33 = Nothing
    End Sub

    ''' <summary>
    ''' The same create, show and release steps repeat here for Form49, and each handler differs
    ''' only in the form type it builds.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim f49 As New Form49()
        f49.Show()
        f49 = Nothing
    End Sub
End Class
