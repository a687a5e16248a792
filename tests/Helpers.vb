Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test works in a temporary current directory of its own, where the forms make their .mdb files.
Public MustInherit Class FormTest
    Implements IDisposable

    Private ReadOnly _home As String = Directory.GetCurrentDirectory()
    Private ReadOnly _dir As String = Path.Combine(Path.GetTempPath(), "jupiter-" & Guid.NewGuid().ToString("N"))

    Protected Sub New()
        Directory.CreateDirectory(_dir)
        Directory.SetCurrentDirectory(_dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Directory.SetCurrentDirectory(_home)
        SqliteConnection.ClearAllPools()
        Directory.Delete(_dir, True)
    End Sub

    ' Runs SQL on a database in the current directory (made from its schema when missing) and
    ' returns the first column of each row.
    Protected Shared Function Sql(ByVal database As String, ByVal text As String, ByVal ParamArray values() As Object) As List(Of Object)
        Dim isNew As Boolean = Not File.Exists(database & ".mdb")
        Dim rows As New List(Of Object)
        Using connection As New SqliteConnection("Data Source=" & database & ".mdb")
            connection.Open()
            If isNew Then
                Using create As New SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, database & ".sql")), connection)
                    create.ExecuteNonQuery()
                End Using
            End If
            Using command As New SqliteCommand(text, connection)
                For Each value As Object In values
                    command.Parameters.Add(New SqliteParameter() With {.Value = value})
                Next
                Using reader As SqliteDataReader = command.ExecuteReader()
                    While reader.Read()
                        rows.Add(reader.GetValue(0))
                    End While
                End Using
            End Using
        End Using
        Return rows
    End Function

    ' Shows the form, as the program does, so that its buttons can be clicked.
    Protected Shared Function Open(Of T As {Form, New})() As T
        Dim f As New T
        f.Show()
        Return f
    End Function

    ' Runs the action and returns the window that it opened.
    Protected Shared Function Opened(ByVal action As Action) As Form
        Dim before As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        action()
        Return Application.OpenForms.Cast(Of Form)().Except(before).Single()
    End Function

    ' Opens the main window, as the login does, and returns the window that the menu item opens.
    Protected Shared Function FromMenu(ByVal ParamArray path() As String) As Form
        Dim item As Menu = Open(Of Form1)().Menu
        For Each text As String In path
            item = item.MenuItems.Cast(Of MenuItem)().Single(Function(m) m.Text = text)
        Next
        Return Opened(AddressOf CType(item, MenuItem).PerformClick)
    End Function

    ' The window that a button of a window opens.
    Protected Shared Function FromButton(ByVal f As Form, ByVal caption As String) As Form
        Return Opened(AddressOf f.Controls.OfType(Of Button)().Single(Function(b) b.Text = caption).PerformClick)
    End Function

    ' The editor that a subject button of Lägg in skolans aktiviteter opens.
    Protected Shared Function FromSubjects(ByVal caption As String) As Form
        Return FromButton(FromMenu("Lägg in händelser", "Lägg in skolans aktiviteter"), caption)
    End Function

    ' The superuser's window, opened by Systemadministration > Login with a user of level 1.
    Protected Shared Function Administration() As Form45
        Sql("Jupiter", "INSERT INTO Användare (Användare, Lösen, Nivå) VALUES ('admin', 'hemligt', '1')")
        Dim login As Form43 = CType(FromMenu("Systemadministration", "Login"), Form43)
        login.TextBox1.Text = "admin"
        login.TextBox2.Text = "hemligt"
        login.TextBox3.Text = "1"
        Return CType(Opened(AddressOf login.Button1.PerformClick), Form45)
    End Function

    ' Runs the action and returns the text of the message box that it shows, which is closed.
    Protected Shared Function MessageOf(ByVal action As Action) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    Dim field As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If Not field Is Nothing Then
                        text = CStr(field.GetValue(f))
                        f.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return text
    End Function

End Class
