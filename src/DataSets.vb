' The typed DataSets that the forms' designers create. Each holds the table that its adapter's
' TableMapping names, with that table's columns and their types already there before any Fill.
Friend Module DataSetTables

    ' A calendar table: Datum, Händelse, Ansvarig and the AutoNumber Löpnummer.
    Friend Sub Kalender(ByVal ds As System.Data.DataSet, ByVal name As String)
        ' All four columns exist before any Fill, so a grid bound to the table shows them even
        ' when a search finds nothing. Datum is typed Date, so a value that cannot convert to a
        ' date is refused when it is set.
        Tabell(ds, name, "Datum", GetType(Date), "Händelse", GetType(String), "Ansvarig", GetType(String), "Löpnummer", GetType(Integer))
    End Sub

    ' The events of every calendar, each with its calendar's name.
    Friend Sub HändelseTabell(ByVal ds As System.Data.DataSet, ByVal name As String)
        ' This table has no Löpnummer, so Tabell gives it no key and each Fill only appends rows.
        ' This is why Form48 clears the set before filling it.
        Tabell(ds, name, "Kalender", GetType(String), "Datum", GetType(Date), "Händelse", GetType(String), "Ansvarig", GetType(String))
    End Sub

    Friend Sub ProvTabell(ByVal ds As System.Data.DataSet, ByVal name As String)
        ' The column keeps its space as "Ansvarig lärare", and the rows are keyed by Löpnummer as
        ' in the calendar tables.
        Tabell(ds, name, "Klass", GetType(String), "Provdatum", GetType(Date), "Ansvarig lärare", GetType(String), "Ämne", GetType(String), "Sal", GetType(String), "Löpnummer", GetType(Integer))
    End Sub

    ' Frånvarotid is a date in Frånvaro and a number in Frånvarotemp, as the two adapters give it.
    Friend Sub FrånvaroTabell(ByVal ds As System.Data.DataSet, ByVal name As String)
        ' Any name other than "Frånvarotemp", "Frånvaro" included, keeps Date. FrånvaroTabell(ds,
        ' "Frånvarotemp") makes Frånvarotid an Integer column, and FrånvaroTabell(ds, "Frånvaro")
        ' makes it a Date column.
        Dim tid As Type = GetType(Date)
        If name = "Frånvarotemp" Then tid = GetType(Integer)
        Tabell(ds, name, "Klass", GetType(String), "Elev", GetType(String), "Lektion", GetType(String), "Datum", GetType(Date), "Frånvarotid", tid, "Löpnummer", GetType(Integer))
    End Sub

    Friend Sub AnvändarTabell(ByVal ds As System.Data.DataSet, ByVal name As String)
        ' Lösen and Nivå are plain text columns, and Löpnummer is the key.
        Tabell(ds, name, "Användare", GetType(String), "Lösen", GetType(String), "Nivå", GetType(String), "Löpnummer", GetType(Integer))
    End Sub

    Friend Sub ElevTabell(ByVal ds As System.Data.DataSet, ByVal name As String)
        ' Löpnummer is listed first here, but Tabell finds the key by name, so it is still the
        ' AutoNumber key.
        Tabell(ds, name, "Löpnummer", GetType(Integer), "Elev", GetType(String), "Klass", GetType(String))
    End Sub

    ' Adds a table with the named columns, given as pairs of name and type.
    Private Sub Tabell(ByVal ds As System.Data.DataSet, ByVal name As String, ByVal ParamArray columns() As Object)
        ' Tables.Add throws a DuplicateNameException when the set already has a table of that
        ' name, so each helper may be called only once per DataSet and name.
        Dim table As System.Data.DataTable = ds.Tables.Add(name)
        ' The arguments come as pairs of name and type. Eight of them give i = 0, 2, 4, 6 and so
        ' four columns. An odd count makes columns(i + 1) run past the end, and a second item that
        ' is not a Type fails the CType.
        For i As Integer = 0 To columns.Length - 1 Step 2
            table.Columns.Add(CStr(columns(i)), CType(columns(i + 1), Type))
        Next
        ' The AutoNumber Löpnummer is the key, so that a second Fill refreshes the rows it holds.
        ' A new row gets the number after the highest loaded, which is the number the database gives next.
        Dim key As System.Data.DataColumn = table.Columns("Löpnummer")
        ' Columns("Löpnummer") gives Nothing when the table has no such column, as in Händelser.
        ' Such a table then gets neither a key nor an AutoNumber.
        If Not key Is Nothing Then
            ' With seed 1 and the default step of 1, a new row in an empty table gets 1. After
            ' loaded numbers 1 to 7, a new row gets 8. The key then refuses a second row with a
            ' number already present.
            key.AutoIncrement = True
            key.AutoIncrementSeed = 1
            table.PrimaryKey = New System.Data.DataColumn() {key}
        End If
    End Sub

End Module

''' <summary>
''' DataSet1 and DataSet37 each hold their own Musik table. As with DataSet54 and DataSet55 in
''' Form17, a form can keep a date search and the full calendar in two separate sets.
''' </summary>
Public Class DataSet1
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Musik")
    End Sub

    Public ReadOnly Property Musik() As System.Data.DataTable
        Get
            ' The property looks the table up by its name, and here it finds it because the
            ' constructor has added that table.
            Return Me.Tables("Musik")
        End Get
    End Property
End Class

Public Class DataSet3
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Slöjd")
    End Sub

    Public ReadOnly Property Slöjd() As System.Data.DataTable
        Get
            Return Me.Tables("Slöjd")
        End Get
    End Property
End Class

Public Class DataSet5
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Rektor 1")
    End Sub

    ''' <summary>
    ''' The property name Rektor_1 differs from the table name. The lookup uses "Rektor 1", the same
    ''' name that Kalendrar and the reports use.
    ''' </summary>
    Public ReadOnly Property Rektor_1() As System.Data.DataTable
        Get
            Return Me.Tables("Rektor 1")
        End Get
    End Property
End Class

''' <summary>
''' DataSet8 holds Slöjd, the same table as DataSet3.
''' </summary>
Public Class DataSet8
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Slöjd")
    End Sub

    Public ReadOnly Property Slöjd() As System.Data.DataTable
        Get
            Return Me.Tables("Slöjd")
        End Get
    End Property
End Class

Public Class DataSet9
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Rektor 1")
    End Sub

    Public ReadOnly Property Rektor_1() As System.Data.DataTable
        Get
            Return Me.Tables("Rektor 1")
        End Get
    End Property
End Class

Public Class DataSet10
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Rektor 2")
    End Sub

    Public ReadOnly Property Rektor_2() As System.Data.DataTable
        Get
            Return Me.Tables("Rektor 2")
        End Get
    End Property
End Class

Public Class DataSet11
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Rektor 2")
    End Sub

    Public ReadOnly Property Rektor_2() As System.Data.DataTable
        Get
            Return Me.Tables("Rektor 2")
        End Get
    End Property
End Class

''' <summary>
''' DataSet12 adds no table, and neither do DataSet13, 43, 44 and 51. Each has no table and no typed
''' property until a Fill adds one shaped by the query's columns, without a key.
''' </summary>
Public Class DataSet12
    Inherits System.Data.DataSet
End Class

Public Class DataSet13
    Inherits System.Data.DataSet
End Class

Public Class DataSet14
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Rektor 3")
    End Sub

    Public ReadOnly Property Rektor_3() As System.Data.DataTable
        Get
            Return Me.Tables("Rektor 3")
        End Get
    End Property
End Class

Public Class DataSet15
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Rektor 3")
    End Sub

    Public ReadOnly Property Rektor_3() As System.Data.DataTable
        Get
            Return Me.Tables("Rektor 3")
        End Get
    End Property
End Class

Public Class DataSet16
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Svenska")
    End Sub

    Public ReadOnly Property Svenska() As System.Data.DataTable
        Get
            Return Me.Tables("Svenska")
        End Get
    End Property
End Class

Public Class DataSet17
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Svenska")
    End Sub

    Public ReadOnly Property Svenska() As System.Data.DataTable
        Get
            Return Me.Tables("Svenska")
        End Get
    End Property
End Class

Public Class DataSet18
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Språkval - franska")
    End Sub

    ''' <summary>
    ''' Only the property name differs; the lookup keeps "Språkval - franska" with its spaces and
    ''' hyphen, exactly as in Kalendrar.
    ''' </summary>
    Public ReadOnly Property _Språkval___franska() As System.Data.DataTable
        Get
            Return Me.Tables("Språkval - franska")
        End Get
    End Property
End Class

Public Class DataSet19
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Språkval - franska")
    End Sub

    Public ReadOnly Property _Språkval___franska() As System.Data.DataTable
        Get
            Return Me.Tables("Språkval - franska")
        End Get
    End Property
End Class

Public Class DataSet20
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Språkval - tyska")
    End Sub

    Public ReadOnly Property _Språkval___tyska() As System.Data.DataTable
        Get
            Return Me.Tables("Språkval - tyska")
        End Get
    End Property
End Class

Public Class DataSet21
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Språkval - tyska")
    End Sub

    Public ReadOnly Property _Språkval___tyska() As System.Data.DataTable
        Get
            Return Me.Tables("Språkval - tyska")
        End Get
    End Property
End Class

Public Class DataSet22
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Språkval - spanska")
    End Sub

    Public ReadOnly Property _Språkval___spanska() As System.Data.DataTable
        Get
            Return Me.Tables("Språkval - spanska")
        End Get
    End Property
End Class

Public Class DataSet24
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Språkval - spanska")
    End Sub

    Public ReadOnly Property _Språkval___spanska() As System.Data.DataTable
        Get
            Return Me.Tables("Språkval - spanska")
        End Get
    End Property
End Class

Public Class DataSet25
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Naturorientering")
    End Sub

    Public ReadOnly Property Naturorientering() As System.Data.DataTable
        Get
            Return Me.Tables("Naturorientering")
        End Get
    End Property
End Class

Public Class DataSet26
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Naturorientering")
    End Sub

    Public ReadOnly Property Naturorientering() As System.Data.DataTable
        Get
            Return Me.Tables("Naturorientering")
        End Get
    End Property
End Class

Public Class DataSet27
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Samhällsorientering")
    End Sub

    Public ReadOnly Property Samhällsorientering() As System.Data.DataTable
        Get
            Return Me.Tables("Samhällsorientering")
        End Get
    End Property
End Class

Public Class DataSet28
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Samhällsorientering")
    End Sub

    Public ReadOnly Property Samhällsorientering() As System.Data.DataTable
        Get
            Return Me.Tables("Samhällsorientering")
        End Get
    End Property
End Class

Public Class DataSet33
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Ekonomi")
    End Sub

    Public ReadOnly Property Ekonomi() As System.Data.DataTable
        Get
            Return Me.Tables("Ekonomi")
        End Get
    End Property
End Class

Public Class DataSet34
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Ekonomi")
    End Sub

    Public ReadOnly Property Ekonomi() As System.Data.DataTable
        Get
            Return Me.Tables("Ekonomi")
        End Get
    End Property
End Class

Public Class DataSet37
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Musik")
    End Sub

    Public ReadOnly Property Musik() As System.Data.DataTable
        Get
            Return Me.Tables("Musik")
        End Get
    End Property
End Class

Public Class DataSet38
    Inherits System.Data.DataSet

    Public Sub New()
        ' The table name keeps its spaces and Å as "Prov ÅK 7", the same name that CrystalReport16
        ' reads, while the property is Prov_ÅK_7.
        ProvTabell(Me, "Prov ÅK 7")
    End Sub

    Public ReadOnly Property Prov_ÅK_7() As System.Data.DataTable
        Get
            Return Me.Tables("Prov ÅK 7")
        End Get
    End Property
End Class

Public Class DataSet39
    Inherits System.Data.DataSet

    Public Sub New()
        ProvTabell(Me, "Prov ÅK 7")
    End Sub

    Public ReadOnly Property Prov_ÅK_7() As System.Data.DataTable
        Get
            Return Me.Tables("Prov ÅK 7")
        End Get
    End Property
End Class

Public Class DataSet40
    Inherits System.Data.DataSet

    Public Sub New()
        ' Here Frånvarotid is a Date column, which is what FrånvaroTabell gives for any name but
        ' Frånvarotemp.
        FrånvaroTabell(Me, "Frånvaro")
    End Sub

    Public ReadOnly Property Frånvaro() As System.Data.DataTable
        Get
            Return Me.Tables("Frånvaro")
        End Get
    End Property
End Class

Public Class DataSet43
    Inherits System.Data.DataSet
End Class

Public Class DataSet44
    Inherits System.Data.DataSet
End Class

Public Class DataSet45
    Inherits System.Data.DataSet

    Public Sub New()
        AnvändarTabell(Me, "Användare")
    End Sub

    Public ReadOnly Property Användare() As System.Data.DataTable
        Get
            Return Me.Tables("Användare")
        End Get
    End Property
End Class

Public Class DataSet47
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Gymnastik")
    End Sub

    Public ReadOnly Property Gymnastik() As System.Data.DataTable
        Get
            Return Me.Tables("Gymnastik")
        End Get
    End Property
End Class

Public Class DataSet48
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Gymnastik")
    End Sub

    Public ReadOnly Property Gymnastik() As System.Data.DataTable
        Get
            Return Me.Tables("Gymnastik")
        End Get
    End Property
End Class

Public Class DataSet49
    Inherits System.Data.DataSet

    Public Sub New()
        ' This is the one table where FrånvaroTabell makes Frånvarotid an Integer column.
        FrånvaroTabell(Me, "Frånvarotemp")
    End Sub

    Public ReadOnly Property Frånvarotemp() As System.Data.DataTable
        Get
            Return Me.Tables("Frånvarotemp")
        End Get
    End Property
End Class

Public Class DataSet50
    Inherits System.Data.DataSet

    Public Sub New()
        ' Elever holds Löpnummer, Elev and Klass, and is keyed by Löpnummer.
        ElevTabell(Me, "Elever")
    End Sub

    Public ReadOnly Property Elever() As System.Data.DataTable
        Get
            Return Me.Tables("Elever")
        End Get
    End Property
End Class

Public Class DataSet51
    Inherits System.Data.DataSet
End Class

Public Class DataSet52
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Engelska")
    End Sub

    Public ReadOnly Property Engelska() As System.Data.DataTable
        Get
            Return Me.Tables("Engelska")
        End Get
    End Property
End Class

Public Class DataSet53
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Engelska")
    End Sub

    Public ReadOnly Property Engelska() As System.Data.DataTable
        Get
            Return Me.Tables("Engelska")
        End Get
    End Property
End Class

Public Class DataSet54
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Administration")
    End Sub

    Public ReadOnly Property Administration() As System.Data.DataTable
        Get
            Return Me.Tables("Administration")
        End Get
    End Property
End Class

Public Class DataSet55
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Administration")
    End Sub

    Public ReadOnly Property Administration() As System.Data.DataTable
        Get
            Return Me.Tables("Administration")
        End Get
    End Property
End Class

Public Class DataSet56
    Inherits System.Data.DataSet

    Public Sub New()
        Kalender(Me, "Data")
    End Sub

    Public ReadOnly Property Data() As System.Data.DataTable
        Get
            Return Me.Tables("Data")
        End Get
    End Property
End Class

Public Class DataSet57
    Inherits System.Data.DataSet

    Public Sub New()
        ' Händelser gets Kalender, Datum, Händelse and Ansvarig but no Löpnummer, so it has no key
        ' and a Fill always adds rows. Form48 fills it through DataSet571 after clearing it.
        HändelseTabell(Me, "Händelser")
    End Sub

    Public ReadOnly Property Händelser() As System.Data.DataTable
        Get
            Return Me.Tables("Händelser")
        End Get
    End Property
End Class
