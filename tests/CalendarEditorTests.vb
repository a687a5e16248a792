Imports System.Data

' The subject buttons, each subject's calendar editor, and the search of all activities.
Public Class CalendarEditorTests
    Inherits FormTest

    ''' <summary>
    ''' Matches captions by prefix and sorts by Top, so the test can treat index 0 as the button of
    ''' the upper grid and index 1 as the button of the lower one.
    ''' </summary>
    Private Shared Function Buttons(ByVal f As Form, ByVal caption As String) As List(Of Button)
        Return f.Controls.OfType(Of Button)().Where(Function(b) b.Text.StartsWith(caption)).OrderBy(Function(b) b.Top).ToList()
    End Function

    ''' <summary>
    ''' Returns the DataTables bound to the grids, from top to bottom. The test keeps these
    ''' references, so rows that a later search or load puts into the same tables show up through
    ''' them.
    ''' </summary>
    Private Shared Function Grids(ByVal f As Form) As List(Of DataTable)
        Return f.Controls.OfType(Of DataGrid)().OrderBy(Function(g) g.Top).Select(Function(g) CType(g.DataSource, DataTable)).ToList()
    End Function

    ' The error that a save which fails shows: in a message box, or in the program's error window
    ' when the form lets it through.
    Private Shared Function ErrorOf(ByVal save As Button) As String
        ' When the save's exception escapes the click, MessageOf disposes its timer in its Finally
        ' block and the exception reaches this Catch. Any exception other than
        ' DBConcurrencyException still fails the test.
        Try
            Return MessageOf(AddressOf save.PerformClick)
        Catch ex As DBConcurrencyException
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Each case pairs a button caption, which must equal the button text exactly, with the table
    ''' behind that button. Several table names contain spaces or hyphens, so every query puts the
    ''' name in brackets.
    ''' </summary>
    <Theory>
    <InlineData("Engelska", "Engelska")>
    <InlineData("Slöjd", "Slöjd")>
    <InlineData("Rektor 1", "Rektor 1")>
    <InlineData("Rektor 2", "Rektor 2")>
    <InlineData("Rektor 3", "Rektor 3")>
    <InlineData("Svenska", "Svenska")>
    <InlineData("Franska", "Språkval - franska")>
    <InlineData("Tyska", "Språkval - tyska")>
    <InlineData("Spanska", "Språkval - spanska")>
    <InlineData("NO", "Naturorientering")>
    <InlineData("SO", "Samhällsorientering")>
    <InlineData("Ekonomi", "Ekonomi")>
    <InlineData("Administration", "Administration")>
    <InlineData("Musik", "Musik")>
    <InlineData("Gymnastik", "Gymnastik")>
    Public Sub SearchesLoadsAndSavesItsCalendar(ByVal caption As String, ByVal table As String)
        ' Adds two rows in May and one in June, so a search on 2004-05-01 has exactly one match to
        ' find.
        Sql("Jupiter", "INSERT INTO [" & table & "] (Datum, Händelse, Ansvarig) VALUES ('2004-05-01', 'Prov', 'Anna'), ('2004-05-02', 'Möte', 'Bo'), ('2004-06-01', 'Fest', 'Cia')")
        Dim f As Form = FromSubjects(caption)
        Dim upper As DataTable = Grids(f)(0), lower As DataTable = Grids(f)(1)

        ' Single requires exactly one TextBox on the editor.
        f.Controls.OfType(Of TextBox)().Single().Text = "2004-05-01"
        Buttons(f, "Sök")(0).PerformClick()
        ' Of the three stored rows, the search leaves only the 2004-05-01 row in the upper grid.
        Assert.Equal({"Prov"}, upper.Rows.Cast(Of DataRow)().Select(Function(r) r("Händelse")))

        upper.Rows(0)("Händelse") = "Prov i svenska"
        Assert.Equal("Almanackan är uppdaterad", MessageOf(Sub() Buttons(f, "Spara")(0).PerformClick()))
        Assert.Equal({"Prov i svenska"}, Sql("Jupiter", "SELECT Händelse FROM [" & table & "] WHERE Datum = '2004-05-01'"))

        ' Hämta loads every row of the table into the lower grid, including the one just saved
        ' from the upper grid.
        Buttons(f, "Hämta")(0).PerformClick()
        Assert.Equal(3, lower.Rows.Count)
        ' One row is changed, one is deleted and one is added, so the lower grid still holds three
        ' rows.
        lower.Rows.Cast(Of DataRow)().Single(Function(r) r("Händelse").Equals("Fest"))("Ansvarig") = "Dan"
        lower.Rows.Cast(Of DataRow)().Single(Function(r) r("Händelse").Equals("Möte")).Delete()
        lower.Rows.Add(New Date(2004, 9, 1), "Skolstart", "Eva")
        Assert.Equal("Almanackan är uppdaterad", MessageOf(Sub() Buttons(f, "Spara")(1).PerformClick()))
        ' Shows that the lower save applied all three changes and kept the upper save: Möte is
        ' gone, Fest now has Dan, Skolstart is added and Prov i svenska remains.
        Assert.Equal({"2004-05-01 Prov i svenska Anna", "2004-06-01 Fest Dan", "2004-09-01 Skolstart Eva"},
                     Sql("Jupiter", "SELECT Datum || ' ' || Händelse || ' ' || Ansvarig FROM [" & table & "] ORDER BY Datum"))
        ' Reloads so the lower grid holds the rows as stored before the concurrency check.
        Buttons(f, "Hämta")(0).PerformClick()
        Assert.Equal(3, lower.Rows.Count)

        ' A row changed elsewhere since loading is not overwritten, and the save says so.
        Sql("Jupiter", "UPDATE [" & table & "] SET Ansvarig = 'Fia'")
        ' After the UPDATE, both grids edit rows whose loaded Ansvarig no longer matches the
        ' database.
        upper.Rows(0)("Händelse") = "Inställt"
        lower.Rows(0)("Händelse") = "Inställt"
        ' The check runs on both Spara buttons, so the upper editor and the lower editor each have
        ' to report the conflict.
        For Each save As Button In Buttons(f, "Spara")
            Assert.StartsWith("Concurrency violation", ErrorOf(save))
        Next
        Assert.Empty(Sql("Jupiter", "SELECT Händelse FROM [" & table & "] WHERE Händelse = 'Inställt'"))
    End Sub

    ''' <summary>
    ''' The Data button opens Form15, which the test drives through its named members instead of
    ''' searching for buttons and grids.
    ''' </summary>
    <Fact>
    Public Sub DataEditorSearchesAndSaves()
        Sql("Jupiter", "INSERT INTO Data (Datum, Händelse, Ansvarig) VALUES ('2004-05-01', 'Nätverk', 'Anna'), ('2004-05-02', 'Skrivare', 'Bo')")
        Dim f As Form15 = CType(FromSubjects("Data"), Form15)
        f.TextBox1.Text = "2004-05-01"
        f.Button1.PerformClick()
        ' Only the row for 2004-05-01 is returned, out of the two stored.
        Assert.Equal({"Nätverk"}, f.DataSet561.Data.Rows.Cast(Of DataRow)().Select(Function(r) r("Händelse")))
        f.DataSet561.Data.Rows(0)("Ansvarig") = "Cia"
        f.DataSet561.Data.Rows.Add(New Date(2004, 5, 1), "Backup", "Dan")
        Assert.Equal("Almanackan är uppdaterad", MessageOf(Sub() f.Button2.PerformClick()))
        ' A single click on Button2 saves both the edited row and the added row.
        Assert.Equal({"Backup Dan", "Nätverk Cia", "Skrivare Bo"}, Sql("Jupiter", "SELECT Händelse || ' ' || Ansvarig FROM Data ORDER BY Händelse"))
        Sql("Jupiter", "UPDATE Data SET Ansvarig = 'Fia'")
        f.DataSet561.Data.Rows(0)("Händelse") = "Inställt"
        ' In this editor the conflict is shown in a message box that MessageOf reads. An exception
        ' would escape this assertion.
        Assert.StartsWith("Concurrency violation", MessageOf(Sub() f.Button2.PerformClick()))
    End Sub

    <Fact>
    Public Sub SearchOfAllActivitiesFindsOneDateInEveryCalendar()
        ' Two calendars each hold an event on 2004-05-01. Svenska and Data also hold events on
        ' other dates, which must stay out of the result.
        Sql("Jupiter", "INSERT INTO Svenska (Datum, Händelse) VALUES ('2004-05-01', 'Prov'), ('2004-05-02', 'Möte')")
        Sql("Jupiter", "INSERT INTO [Rektor 1] (Datum, Händelse) VALUES ('2004-05-01', 'Konferens')")
        Sql("Jupiter", "INSERT INTO Data (Datum, Händelse) VALUES ('2004-05-03', 'Backup')")
        Dim f As Form48 = CType(FromMenu("Lägg in händelser", "Sök i alla skolans aktiviteter"), Form48)
        f.TextBox1.Text = "2004-05-01"
        f.Button1.PerformClick()
        ' Assert.Equal compares in order, so the form must list Rektor 1 before Svenska.
        Assert.Equal({"Rektor 1 Konferens", "Svenska Prov"}, f.DataSet571.Händelser.Rows.Cast(Of DataRow)().Select(Function(r) r("Kalender") & " " & r("Händelse")))
    End Sub

End Class
