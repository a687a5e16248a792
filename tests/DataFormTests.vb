Imports System.Data

' The tests, absence, superuser, user and student forms.
Public Class DataFormTests
    Inherits FormTest

    ''' <summary>
    ''' Yields the values in row order. Callers that cannot rely on that order sort the values
    ''' first.
    ''' </summary>
    Private Shared Function Column(ByVal table As DataTable, ByVal name As String) As IEnumerable(Of Object)
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) r(name))
    End Function

    <Fact>
    Public Sub TestsAreSearchedByClassLoadedAndSaved()
        ' The two rows are for different classes, so a search on 7A must return only the Svenska
        ' test.
        Sql("Jupiter", "INSERT INTO [Prov ÅK 7] (Klass, Provdatum, [Ansvarig lärare], Ämne, Sal) VALUES ('7A', '2004-05-03', 'Anna', 'Svenska', 'A1'), ('8B', '2004-05-04', 'Bo', 'Tyska', 'B2')")
        Dim f As Form36 = CType(FromMenu("Lägg in händelser", "Lägg in proven"), Form36)
        f.TextBox1.Text = "7A"
        f.Button1.PerformClick()
        ' The upper editor uses DataSet381 and is saved with Button2. The lower editor uses
        ' DataSet391, which Button4 loads and Button3 saves.
        Assert.Equal({"Svenska"}, Column(f.DataSet381.Prov_ÅK_7, "Ämne"))
        f.DataSet381.Prov_ÅK_7.Rows(0)("Sal") = "A3"
        Assert.Equal("proven är uppdaterade", MessageOf(Sub() f.Button2.PerformClick()))

        f.Button4.PerformClick()
        Assert.Equal(2, f.DataSet391.Prov_ÅK_7.Rows.Count)
        f.DataSet391.Prov_ÅK_7.Rows.Add("9A", New Date(2004, 5, 5), "Cia", "Engelska", "C3")
        Assert.Equal("proven är uppdaterade", MessageOf(Sub() f.Button3.PerformClick()))
        ' The expected rows hold A3 from the upper save and 9A from the lower save, so both saves
        ' reached the table.
        Assert.Equal({"7A 2004-05-03 A3", "8B 2004-05-04 B2", "9A 2004-05-05 C3"},
                     Sql("Jupiter", "SELECT Klass || ' ' || Provdatum || ' ' || Sal FROM [Prov ÅK 7] ORDER BY Klass"))
    End Sub

    <Fact>
    Public Sub AbsenceIsSearchedByStudentLessonAndDate()
        ' Each of the last three rows differs from the search in a single field: the lesson, the
        ' student or the date. Only the first row matches all three.
        Sql("Jupiter", "INSERT INTO Frånvaro (Klass, Elev, Lektion, Datum) VALUES ('7A', 'Anna', 'Svenska', '2004-05-03'), ('7A', 'Anna', 'Tyska', '2004-05-03'), ('7A', 'Bo', 'Svenska', '2004-05-03'), ('7A', 'Anna', 'Svenska', '2004-05-04')")
        Dim f As Form40 = CType(FromMenu("Lägg in händelser", "Lägg in frånvaro"), Form40)
        f.TextBox1.Text = "Anna"
        f.TextBox2.Text = "Svenska"
        f.TextBox3.Text = "2004-05-03"
        f.Button1.PerformClick()
        ' Exactly one row must be returned, and it has the date and lesson that were searched for.
        Assert.Equal({New Date(2004, 5, 3)}, Column(f.DataSet401.Frånvaro, "Datum"))
        Assert.Equal({"Svenska"}, Column(f.DataSet401.Frånvaro, "Lektion"))
    End Sub

    <Fact>
    Public Sub SuperuserLoginOpensAdministrationOrRefuses()
        ' Nivå is stored as the text '1', which the form is given through TextBox3.
        Sql("Jupiter", "INSERT INTO Användare (Användare, Lösen, Nivå) VALUES ('admin', 'hemligt', '1')")
        Dim f As Form43 = CType(FromMenu("Systemadministration", "Login"), Form43)
        f.TextBox1.Text = "admin"
        f.TextBox2.Text = "fel"
        f.TextBox3.Text = "1"
        ' With a wrong password the login shows this message and must open no Form45.
        Assert.Equal("felaktig användare eller lösen", MessageOf(Sub() f.Button1.PerformClick()))
        Assert.Empty(Application.OpenForms.OfType(Of Form45)())

        f.TextBox2.Text = "hemligt"
        ' With the right password the login opens exactly one Form45.
        f.Button1.PerformClick()
        Assert.Single(Application.OpenForms.OfType(Of Form45)())
    End Sub

    <Fact>
    Public Sub UsersAreSearchedChangedAndSaved()
        ' Administration() has already inserted the user admin, so the final query also lists
        ' admin.
        Dim f As Form44 = CType(FromButton(Administration(), "Användaradministration"), Form44)
        Sql("Jupiter", "INSERT INTO Användare (Användare, Lösen, Nivå) VALUES ('anna', 'a', '1'), ('bo', 'b', '2')")
        ' The text is used as a LIKE pattern. It matches anna but not admin or bo.
        f.TextBox1.Text = "an%"
        f.Button2.PerformClick()
        Assert.Equal({"anna"}, Column(f.DataSet451.Användare, "Användare"))
        f.DataSet451.Användare.Rows(0)("Lösen") = "nytt"
        Assert.Equal("Databasen är uppdaterad med användare", MessageOf(Sub() f.Button1.PerformClick()))
        ' Only Lösen of anna changes, and admin and bo keep their values.
        Assert.Equal({"admin hemligt", "anna nytt", "bo b"}, Sql("Jupiter", "SELECT Användare || ' ' || Lösen FROM Användare ORDER BY Användare"))
    End Sub

    <Fact>
    Public Sub StudentsAreSearchedLoadedAndAdded()
        Sql("Jupiter", "INSERT INTO Elever (Elev, Klass) VALUES ('Anna', '7A'), ('Bo', '8B')")
        Dim admin As Form45 = Administration()
        Dim f As Form57 = CType(FromButton(admin, "Elever"), Form57)
        ' The pattern B% matches Bo only.
        f.TextBox1.Text = "B%"
        f.Button3.PerformClick()
        Assert.Equal({"Bo"}, Column(f.DataSet501.Elever, "Elev"))
        f.Hämta.PerformClick()
        ' The loaded order is not fixed, so the names are sorted before they are compared.
        Assert.Equal({"Anna", "Bo"}, Column(f.DataSet501.Elever, "Elev").OrderBy(Function(n) n))
        ' The first column is left as Nothing and only Elev and Klass are given.
        f.DataSet501.Elever.Rows.Add(Nothing, "Cia", "9A")
        Assert.Equal("Almanackan är uppdaterad", MessageOf(Sub() f.Button1.PerformClick()))
        Assert.Equal({"Anna 7A", "Bo 8B", "Cia 9A"}, Sql("Jupiter", "SELECT Elev || ' ' || Klass FROM Elever ORDER BY Elev"))
        ' The form only adds students: a change to a stored one is not saved, and the save says so.
        f.DataSet501.Elever.Rows(0)("Klass") = "9C"
        Assert.NotEqual("Almanackan är uppdaterad", MessageOf(Sub() f.Button1.PerformClick()))
        f.Close()
        ' A second window from the same administration window starts with a new DataSet, so only
        ' Dan is added there.
        Dim second As Form57 = CType(FromButton(admin, "Elever"), Form57)
        second.DataSet501.Elever.Rows.Add(Nothing, "Dan", "9B")
        Assert.Equal("Almanackan är uppdaterad", MessageOf(Sub() second.Button1.PerformClick()))
        ' Anna still shows 7A, so the 9C change was never stored, and Cia appears only once.
        Assert.Equal({"Anna 7A", "Bo 8B", "Cia 9A", "Dan 9B"}, Sql("Jupiter", "SELECT Elev || ' ' || Klass FROM Elever ORDER BY Elev"))
    End Sub

    <Fact>
    Public Sub AbsenceOfAKnownStudentIsMovedIntoFrånvaro()
        Sql("Jupiter", "INSERT INTO Elever (Elev, Klass) VALUES ('Anna', '7A')")
        Dim f As Form40 = CType(FromMenu("Lägg in händelser", "Lägg in frånvaro"), Form40)
        ' A row for a student who is listed in Elever is put into the lower grid's temporary
        ' table.
        f.DataSet491.Frånvarotemp.Rows.Add("7A", "Anna", "Svenska", New Date(2004, 5, 3), 40, Nothing)
        ' Button2 moves the rows into Frånvaro and leaves Frånvarotemp in the database empty.
        Assert.Equal("Frånvaron uppdaterad", MessageOf(Sub() f.Button2.PerformClick()))
        Assert.Empty(Sql("Jupiter", "SELECT Elev FROM Frånvarotemp"))
        f.TextBox1.Text = "Anna"
        f.TextBox2.Text = "Svenska"
        f.TextBox3.Text = "2004-05-03"
        f.Button1.PerformClick()
        ' The moved row is found by the upper search, with Frånvarotid read back as this date.
        Assert.Equal({New Date(1900, 2, 8)}, Column(f.DataSet401.Frånvaro, "Frånvarotid"))

        ' A row already moved can't be saved again from the lower grid, and the save says so.
        f.DataSet491.Frånvarotemp.Rows(0)("Lektion") = "Tyska"
        Assert.NotEqual("Frånvaron uppdaterad", MessageOf(Sub() f.Button2.PerformClick()))
    End Sub

    <Fact>
    Public Sub AbsenceOfAnUnknownNameIsRefused()
        Sql("Jupiter", "INSERT INTO Elever (Elev, Klass) VALUES ('Anna', '7A')")
        Dim f As Form40 = CType(FromMenu("Lägg in händelser", "Lägg in frånvaro"), Form40)
        f.DataSet491.Frånvarotemp.Rows.Add("7A", "Anna", "Svenska", New Date(2004, 5, 3), 40, Nothing)
        ' One known name and one unknown name are entered together.
        f.DataSet491.Frånvarotemp.Rows.Add("7A", "Okänd", "Svenska", New Date(2004, 5, 3), 40, Nothing)
        Assert.Equal("Ogiltigt namn", MessageOf(Sub() f.Button2.PerformClick()))
        ' The save is refused as a whole: neither row reaches Frånvaro, and the known row is not
        ' left in Frånvarotemp either.
        Assert.Empty(Sql("Jupiter", "SELECT Elev FROM Frånvaro"))
        Assert.Empty(Sql("Jupiter", "SELECT Elev FROM Frånvarotemp"))
    End Sub

    <Fact>
    Public Sub SchoolYearIsCopiedEmptiedAndRestored()
        ' Each table that the year change handles, with names that need brackets.
        Dim tables() As String = {"Administration", "Data", "Ekonomi", "Engelska", "Gymnastik", "Musik", "Naturorientering", "Rektor 1", "Rektor 2", "Rektor 3", "Samhällsorientering", "Slöjd", "Språkval - franska", "Språkval - spanska", "Språkval - tyska", "Svenska", "Prov ÅK 7", "Frånvaro"}
        For Each table As String In tables
            ' One row per table makes both the copy and the emptying visible.
            Sql("Jupiter", "INSERT INTO [" & table & "] (Löpnummer) VALUES (1)")
        Next
        Dim f As Form41 = CType(FromButton(Administration(), "Byt läsår"), Form41)
        ' Button1 copies the database to jupiter2004 and empties Jupiter.
        Assert.Equal("Databasen är kopierad", MessageOf(Sub() f.Button1.PerformClick()))
        ' A second click leaves the saved year as it is instead of replacing it with the emptied database.
        Assert.Throws(Of IO.IOException)(Sub() MessageOf(Sub() f.Button1.PerformClick()))
        ' Every table must be empty in Jupiter and must hold its single row in the copy.
        For Each table As String In tables
            Assert.Empty(Sql("Jupiter", "SELECT * FROM [" & table & "]"))
            Assert.Single(Sql("jupiter2004", "SELECT * FROM [" & table & "]"))
        Next

        ' Button11 brings the copied year back into Jupiter.
        Assert.Equal("Databasen är återställd", MessageOf(Sub() f.Button11.PerformClick()))
        For Each table As String In tables
            ' Each table again holds exactly its one row.
            Assert.Single(Sql("Jupiter", "SELECT * FROM [" & table & "]"))
        Next
    End Sub

End Class
