' Acts as a launcher window. Menu clicks reach small handlers through their Handles clauses, and
' most of those handlers build a fresh instance of another form and show it modelessly, so this
' window stays usable while the new one is open. No state is kept in fields or shared between
' handlers, and each opened form lives on its own once the local reference is dropped. The click
' wired to MenuItem6 works differently: it ends the whole program. The designer part of this
' partial class must create the menu items before any click can arrive.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' MyBase.New runs first so the base Form is set up. InitializeComponent then builds the
    ''' controls and menu items, so any code that touches them has to come after that call.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Each click makes a new Form3, so two clicks give two separate windows rather than bringing
    ''' one back to the front. Show returns at once without waiting for the form to close.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Dim frm As New Form3
        frm.Show()
        ' Clearing the local only drops this reference. The shown form stays open, and closing it
        ' is left to the user.
        frm = Nothing
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New Form3
        frm.Show()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' Follows the same pattern with Form2: a new instance on every click, shown modelessly, with
    ''' the reference dropped right away.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim frm As New Form2
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim frm As New Form19
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        Dim frm As New Form20
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim frm As New Form21
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Dim frm As New Form22
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim frm As New Form23
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim frm As New Form24
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Dim frm As New Form25
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        Dim frm As New Form26
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
        Dim frm As New Form27
        frm.Show()
        frm = Nothing
    End Sub

    Private Sub MenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17.Click
        Dim frm As New Form28
        frm.Show()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' From here on the local is spelled Frm instead of frm. Visual Basic is case-insensitive, so
    ''' this changes nothing in behaviour.
    ''' </summary>
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim Frm As New Form29
        Frm.Show()
        Frm = Nothing
    End Sub

    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Dim Frm As New Form30
        Frm.Show()
        Frm = Nothing
    End Sub

    Private Sub MenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem20.Click
        Dim Frm As New Form31
        Frm.Show()
        Frm = Nothing
    End Sub

    Private Sub MenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem21.Click
        Dim Frm As New Form32
        Frm.Show()
        Frm = Nothing
    End Sub

    ''' <summary>
    ''' Through its Handles clause, this handler is the one that receives MenuItem6.Click. The End
    ''' statement stops the process at once, so the FormClosing and FormClosed events of this form
    ''' and of any other open form are not raised.
    ''' </summary>
    Private Sub MenuItem6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        End

    End Sub

    Private Sub MenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem22.Click
        Dim Frm As New Form34
        Frm.Show()
        Frm = Nothing
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim Frm As New Form36
        Frm.Show()
        Frm = Nothing
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim Frm As New Form37
        Frm.Show()
        Frm = Nothing

    End Sub

    ''' <summary>
    ''' Menu item numbers and form numbers do not track each other. For example, MenuItem25 opens
    ''' Form40 and MenuItem31 opens Form43, so the mapping has to be read from each handler rather
    ''' than worked out.
    ''' </summary>
    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Dim Frm As New Form40
        Frm.Show()
        Frm = Nothing
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim Frm As New Form43
        Frm.Show()
        Frm = Nothing
    End Sub

    Private Sub MenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Frm As New Form41
        Frm.Show()
        Frm = Nothing

    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim Frm As New Form46
        Frm.Show()
        Frm = Nothing
    End Sub

    ''' <summary>
    ''' Receives MenuItem28.Click through its Handles clause. The method named MenuItem28_Click
    ''' above has no Handles clause, so clicks on that item reach only this handler, which opens
    ''' Form47.
    ''' </summary>
    Private Sub MenuItem28_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem28.Click
        Dim Frm As New Form47
        Frm.Show()
        Frm = Nothing

    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click

    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Dim Frm As New Form48
        Frm.Show()
        Frm = Nothing
    End Sub

    ''' <summary>
    ''' Like the other launch handlers, this one does not check whether a Form50 is already open;
    ''' each click adds another window.
    ''' </summary>
    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click

        Dim Frm As New Form50
        Frm.Show()
        Frm = Nothing

    End Sub

    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
        Dim Frm As New Form51
        Frm.Show()
        Frm = Nothing
    End Sub

    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
        Dim Frm As New Form52
        Frm.Show()
        Frm = Nothing
    End Sub

    Private Sub MenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem36.Click
        Dim Frm As New Form53
        Frm.Show()
        Frm = Nothing
    End Sub

    Private Sub MenuItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem37.Click
        Dim Frm As New Form54
        Frm.Show()
        Frm = Nothing
    End Sub

    ''' <summary>
    ''' Adding a new menu entry means repeating this pattern: a handler with a Handles clause naming
    ''' the item, a new form instance, and Show.
    ''' </summary>
    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Dim Frm As New Form55
        Frm.Show()
        Frm = Nothing
    End Sub
End Class
