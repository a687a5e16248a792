Imports System.Data

' Jobs 3-19: the subject buttons, each subject's calendar editor, and the search of all activities.
Public Class CalendarEditorTests
    Inherits FormTest

    Private Shared Function Buttons(ByVal f As Form, ByVal caption As String) As List(Of Button)
        Return f.Controls.OfType(Of Button)().Where(Function(b) b.Text.StartsWith(caption)).OrderBy(Function(b) b.Top).ToList()
    End Function

    Private Shared Function Grids(ByVal f As Form) As List(Of DataTable)
        Return f.Controls.OfType(Of DataGrid)().OrderBy(Function(g) g.Top).Select(Function(g) CType(g.DataSource, DataTable)).ToList()
    End Function

    <Theory>
    <InlineData(GetType(Form4), "Engelska")>
    <InlineData(GetType(Form5), "Slöjd")>
    <InlineData(GetType(Form6), "Rektor 1")>
    <InlineData(GetType(Form7), "Rektor 2")>
    <InlineData(GetType(Form8), "Rektor 3")>
    <InlineData(GetType(Form9), "Svenska")>
    <InlineData(GetType(Form10), "Språkval - franska")>
    <InlineData(GetType(Form11), "Språkval - tyska")>
    <InlineData(GetType(Form12), "Språkval - spanska")>
    <InlineData(GetType(Form13), "Naturorientering")>
    <InlineData(GetType(Form14), "Samhällsorientering")>
    <InlineData(GetType(Form16), "Ekonomi")>
    <InlineData(GetType(Form17), "Administration")>
    <InlineData(GetType(Form33), "Musik")>
    <InlineData(GetType(Form49), "Gymnastik")>
    Public Sub SearchesLoadsAndSavesItsCalendar(ByVal formType As Type, ByVal table As String)
        Sql("Jupiter", "INSERT INTO [" & table & "] (Datum, Händelse, Ansvarig) VALUES ('2004-05-01', 'Prov', 'Anna'), ('2004-05-02', 'Möte', 'Bo'), ('2004-06-01', 'Fest', 'Cia')")
        Dim f As Form = CType(Activator.CreateInstance(formType), Form)
        f.Show()
        Dim upper As DataTable = Grids(f)(0), lower As DataTable = Grids(f)(1)

        f.Controls.OfType(Of TextBox)().Single().Text = "2004-05-01"
        Buttons(f, "Sök")(0).PerformClick()
        Assert.Equal({"Prov"}, upper.Rows.Cast(Of DataRow)().Select(Function(r) r("Händelse")))

        upper.Rows(0)("Händelse") = "Prov i svenska"
        Assert.Equal("Almanackan är uppdaterad", MessageOf(Sub() Buttons(f, "Spara")(0).PerformClick()))
        Assert.Equal({"Prov i svenska"}, Sql("Jupiter", "SELECT Händelse FROM [" & table & "] WHERE Datum = '2004-05-01'"))

        Buttons(f, "Hämta")(0).PerformClick()
        Assert.Equal(3, lower.Rows.Count)
        lower.Rows.Cast(Of DataRow)().Single(Function(r) r("Händelse").Equals("Fest"))("Ansvarig") = "Dan"
        lower.Rows.Cast(Of DataRow)().Single(Function(r) r("Händelse").Equals("Möte")).Delete()
        lower.Rows.Add(New Date(2004, 9, 1), "Skolstart", "Eva")
        Assert.Equal("Almanackan är uppdaterad", MessageOf(Sub() Buttons(f, "Spara")(1).PerformClick()))
        Assert.Equal({"2004-05-01 Prov i svenska Anna", "2004-06-01 Fest Dan", "2004-09-01 Skolstart Eva"},
                     Sql("Jupiter", "SELECT Datum || ' ' || Händelse || ' ' || Ansvarig FROM [" & table & "] ORDER BY Datum"))
    End Sub

    <Fact>
    Public Sub DataEditorSearchesAndSaves()
        Sql("Jupiter", "INSERT INTO Data (Datum, Händelse, Ansvarig) VALUES ('2004-05-01', 'Nätverk', 'Anna'), ('2004-05-02', 'Skrivare', 'Bo')")
        Dim f As Form15 = Open(Of Form15)()
        f.TextBox1.Text = "2004-05-01"
        f.Button1.PerformClick()
        Assert.Equal({"Nätverk"}, f.DataSet561.Data.Rows.Cast(Of DataRow)().Select(Function(r) r("Händelse")))
        f.DataSet561.Data.Rows(0)("Ansvarig") = "Cia"
        f.DataSet561.Data.Rows.Add(New Date(2004, 5, 1), "Backup", "Dan")
        Assert.Equal("Almanackan är uppdaterad", MessageOf(Sub() f.Button2.PerformClick()))
        Assert.Equal({"Backup Dan", "Nätverk Cia", "Skrivare Bo"}, Sql("Jupiter", "SELECT Händelse || ' ' || Ansvarig FROM Data ORDER BY Händelse"))
    End Sub

    <Fact>
    Public Sub EachSubjectButtonOpensItsEditor()
        Dim editors As New Dictionary(Of String, Type) From {
            {"Engelska", GetType(Form4)}, {"Slöjd", GetType(Form5)}, {"Rektor 1", GetType(Form6)}, {"Rektor 2", GetType(Form7)},
            {"Rektor 3", GetType(Form8)}, {"Svenska", GetType(Form9)}, {"Franska", GetType(Form10)}, {"Tyska", GetType(Form11)},
            {"Spanska", GetType(Form12)}, {"NO", GetType(Form13)}, {"SO", GetType(Form14)}, {"Data", GetType(Form15)},
            {"Ekonomi", GetType(Form16)}, {"Administration", GetType(Form17)}, {"Musik", GetType(Form33)}, {"Gymnastik", GetType(Form49)}}
        Dim f As Form3 = Open(Of Form3)()
        Assert.Equal(editors.Keys.OrderBy(Function(k) k), f.Controls.OfType(Of Button)().Select(Function(b) b.Text).OrderBy(Function(k) k))
        For Each editor As KeyValuePair(Of String, Type) In editors
            f.Controls.OfType(Of Button)().Single(Function(b) b.Text = editor.Key).PerformClick()
            Assert.Single(Application.OpenForms.Cast(Of Form)().Where(Function(o) o.GetType() Is editor.Value))
        Next
    End Sub

    <Fact>
    Public Sub SearchOfAllActivitiesFindsOneDateInEveryCalendar()
        Sql("Jupiter", "INSERT INTO Svenska (Datum, Händelse) VALUES ('2004-05-01', 'Prov'), ('2004-05-02', 'Möte')")
        Sql("Jupiter", "INSERT INTO [Rektor 1] (Datum, Händelse) VALUES ('2004-05-01', 'Konferens')")
        Sql("Jupiter", "INSERT INTO Data (Datum, Händelse) VALUES ('2004-05-03', 'Backup')")
        Dim f As Form48 = Open(Of Form48)()
        f.TextBox1.Text = "2004-05-01"
        f.Button1.PerformClick()
        Assert.Equal({"Rektor 1 Konferens", "Svenska Prov"}, f.DataTable1.Rows.Cast(Of DataRow)().Select(Function(r) r("Kalender") & " " & r("Händelse")))
    End Sub

    <Fact>
    Public Sub RowChangedSinceLoadingIsNotOverwritten()
        Sql("Jupiter", "INSERT INTO Svenska (Datum, Händelse, Ansvarig) VALUES ('2004-05-01', 'Prov', 'Anna')")
        Dim f As Form9 = Open(Of Form9)()
        f.TextBox1.Text = "2004-05-01"
        f.Button1.PerformClick()
        Sql("Jupiter", "UPDATE Svenska SET Ansvarig = 'Bo'")
        f.DataSet161.Svenska.Rows(0)("Händelse") = "Inställt"
        MessageOf(Sub() f.Button2.PerformClick())
        Assert.Equal({"Prov Bo"}, Sql("Jupiter", "SELECT Händelse || ' ' || Ansvarig FROM Svenska"))
    End Sub

End Class
