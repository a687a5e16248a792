Imports System.Data

' Each report window shows the rows of its own table, a class list only its class.
Public Class ReportTests
    Inherits FormTest

    ''' <summary>
    ''' Each case gives a menu path split at the slash, the column read from the displayed rows, and
    ''' the expected values joined by commas. Hela kalendern expects every table's Händelse, so it
    ''' must read all sixteen tables.
    ''' </summary>
    <Theory>
    <InlineData("Rapporter/Administration", "Händelse", "Administration")>
    <InlineData("Rapporter/Ekonomi", "Händelse", "Ekonomi")>
    <InlineData("Rapporter/Engelska", "Händelse", "Engelska")>
    <InlineData("Rapporter/Gymnastik", "Händelse", "Gymnastik")>
    <InlineData("Rapporter/Musik", "Händelse", "Musik")>
    <InlineData("Rapporter/Naturorientering", "Händelse", "Naturorientering")>
    <InlineData("Rapporter/Rektor 1", "Händelse", "Rektor 1")>
    <InlineData("Rapporter/Rektor 2", "Händelse", "Rektor 2")>
    <InlineData("Rapporter/Rektor 3", "Händelse", "Rektor 3")>
    <InlineData("Rapporter/Samhällsorientering", "Händelse", "Samhällsorientering")>
    <InlineData("Rapporter/Slöjd", "Händelse", "Slöjd")>
    <InlineData("Rapporter/Språkval - franska", "Händelse", "Språkval - franska")>
    <InlineData("Rapporter/Språkval - spanska", "Händelse", "Språkval - spanska")>
    <InlineData("Rapporter/Språkval - tyska", "Händelse", "Språkval - tyska")>
    <InlineData("Rapporter/Svenska", "Händelse", "Svenska")>
    <InlineData("Rapporter/Data", "Händelse", "Data")>
    <InlineData("Rapporter/Hela kalendern", "Kalender", "Administration,Data,Ekonomi,Engelska,Gymnastik,Musik,Naturorientering,Rektor 1,Rektor 2,Rektor 3,Samhällsorientering,Slöjd,Språkval - franska,Språkval - spanska,Språkval - tyska,Svenska")>
    <InlineData("Utskrift prov/Utskrift ÅK 7-9", "Ämne", "Svenska,Tyska")>
    <InlineData("Frånvarorlistor/ÅK 1-9", "Elev", "Anna,Bo,Cia,Dan,Eva,Fia,Gus")>
    <InlineData("Frånvarorlistor/7 A", "Elev", "Anna,Bo")>
    <InlineData("Frånvarorlistor/7 B", "Elev", "Cia")>
    <InlineData("Frånvarorlistor/8 A", "Elev", "Dan")>
    <InlineData("Frånvarorlistor/8 B", "Elev", "Eva")>
    <InlineData("Frånvarorlistor/9 A", "Elev", "Fia")>
    <InlineData("Frånvarorlistor/9 B", "Elev", "Gus")>
    Public Sub ReportWindowShowsItsRows(ByVal menu As String, ByVal column As String, ByVal expected As String)
        ' Each table gets one row whose Händelse is its own name, so a report that reads the wrong
        ' table shows the wrong name.
        For Each table As String In "Administration,Data,Ekonomi,Engelska,Gymnastik,Musik,Naturorientering,Rektor 1,Rektor 2,Rektor 3,Samhällsorientering,Slöjd,Språkval - franska,Språkval - spanska,Språkval - tyska,Svenska".Split(","c)
            Sql("Jupiter", "INSERT INTO [" & table & "] (Datum, Händelse) VALUES ('2004-05-01', ?)", table)
        Next
        ' The two rows have classes 7A and 8B, and the ÅK 7-9 printout expects both subjects.
        Sql("Jupiter", "INSERT INTO [Prov ÅK 7] (Klass, Provdatum, Ämne) VALUES ('7A', '2004-05-03', 'Svenska'), ('8B', '2004-05-04', 'Tyska')")
        ' Classes are written both with and without a space, such as 7A and 7 A. The 7 A list
        ' expects Anna and Bo, so both spellings count as one class.
        Sql("Jupiter", "INSERT INTO Frånvaro (Klass, Elev) VALUES ('7A', 'Anna'), ('7 A', 'Bo'), ('7B', 'Cia'), ('8A', 'Dan'), ('8B', 'Eva'), ('9A', 'Fia'), ('9 B', 'Gus')")
        Dim f As Form = FromMenu(menu.Split("/"c))
        ' Single fails the test unless the window holds exactly one report viewer.
        Dim viewer As CrystalDecisions.Windows.Forms.CrystalReportViewer = f.Controls.OfType(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)().Single()
        Dim rows As DataTable = CType(viewer.Controls.OfType(Of DataGrid)().Single().DataSource, DataTable)
        ' Values are sorted ordinally before joining, so row order does not matter. For example, 7
        ' A gives Anna,Bo.
        Assert.Equal(expected, String.Join(",", rows.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(column))).OrderBy(Function(v) v, StringComparer.Ordinal)))
    End Sub

    <Fact>
    Public Sub ReportWindowWithNoRowsOpensEmpty()
        ' No rows are inserted here, so the Administration table is empty.
        Dim f As Form = FromMenu("Rapporter", "Administration")
        Dim grid As DataGrid = f.Controls.OfType(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)().Single().Controls.OfType(Of DataGrid)().Single()
        Assert.True(f.Visible)
        grid.Focus()
        ' Even with no rows, the grid's source is a DataTable, and it has zero rows.
        Assert.Equal(0, CType(grid.DataSource, DataTable).Rows.Count)
    End Sub

End Class
