Imports System.Data

' Jobs 22-46: each report window shows the rows of its own table, a class list only its class.
Public Class ReportTests
    Inherits FormTest

    <Theory>
    <InlineData(GetType(Form2), "Händelse", "Administration")>
    <InlineData(GetType(Form19), "Händelse", "Ekonomi")>
    <InlineData(GetType(Form20), "Händelse", "Engelska")>
    <InlineData(GetType(Form21), "Händelse", "Gymnastik")>
    <InlineData(GetType(Form22), "Händelse", "Musik")>
    <InlineData(GetType(Form23), "Händelse", "Naturorientering")>
    <InlineData(GetType(Form24), "Händelse", "Rektor 1")>
    <InlineData(GetType(Form25), "Händelse", "Rektor 2")>
    <InlineData(GetType(Form26), "Händelse", "Rektor 3")>
    <InlineData(GetType(Form27), "Händelse", "Samhällsorientering")>
    <InlineData(GetType(Form28), "Händelse", "Slöjd")>
    <InlineData(GetType(Form29), "Händelse", "Språkval - franska")>
    <InlineData(GetType(Form30), "Händelse", "Språkval - spanska")>
    <InlineData(GetType(Form31), "Händelse", "Språkval - tyska")>
    <InlineData(GetType(Form32), "Händelse", "Svenska")>
    <InlineData(GetType(Form34), "Händelse", "Data")>
    <InlineData(GetType(Form47), "Kalender", "Administration,Data,Ekonomi,Engelska,Gymnastik,Musik,Naturorientering,Rektor 1,Rektor 2,Rektor 3,Samhällsorientering,Slöjd,Språkval - franska,Språkval - spanska,Språkval - tyska,Svenska")>
    <InlineData(GetType(Form37), "Ämne", "Svenska,Tyska")>
    <InlineData(GetType(Form46), "Elev", "Anna,Bo,Cia,Dan,Eva,Fia,Gus")>
    <InlineData(GetType(Form50), "Elev", "Anna,Bo")>
    <InlineData(GetType(Form51), "Elev", "Cia")>
    <InlineData(GetType(Form52), "Elev", "Dan")>
    <InlineData(GetType(Form53), "Elev", "Eva")>
    <InlineData(GetType(Form54), "Elev", "Fia")>
    <InlineData(GetType(Form55), "Elev", "Gus")>
    Public Sub ReportWindowShowsItsRows(ByVal formType As Type, ByVal column As String, ByVal expected As String)
        For Each table As String In "Administration,Data,Ekonomi,Engelska,Gymnastik,Musik,Naturorientering,Rektor 1,Rektor 2,Rektor 3,Samhällsorientering,Slöjd,Språkval - franska,Språkval - spanska,Språkval - tyska,Svenska".Split(","c)
            Sql("Jupiter", "INSERT INTO [" & table & "] (Datum, Händelse) VALUES ('2004-05-01', ?)", table)
        Next
        Sql("Jupiter", "INSERT INTO [Prov ÅK 7] (Klass, Provdatum, Ämne) VALUES ('7A', '2004-05-03', 'Svenska'), ('8B', '2004-05-04', 'Tyska')")
        Sql("Jupiter", "INSERT INTO Frånvaro (Klass, Elev) VALUES ('7A', 'Anna'), ('7 A', 'Bo'), ('7B', 'Cia'), ('8A', 'Dan'), ('8B', 'Eva'), ('9A', 'Fia'), ('9 B', 'Gus')")
        Dim f As Form = CType(Activator.CreateInstance(formType), Form)
        f.Show()
        Dim viewer As CrystalDecisions.Windows.Forms.CrystalReportViewer = f.Controls.OfType(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)().Single()
        Dim rows As DataTable = CType(viewer.Controls.OfType(Of DataGrid)().Single().DataSource, DataTable)
        Assert.Equal(expected, String.Join(",", rows.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(column))).OrderBy(Function(v) v, StringComparer.Ordinal)))
    End Sub

End Class
