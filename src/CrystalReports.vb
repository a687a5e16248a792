' The report classes of the Rapporter, Utskrift prov and Frånvarorlistor windows. Their .rpt files
' are lost: each class names the rows that its report shows, a SELECT on Jupiter.mdb.
Friend Module Rapporter

    ' The 16 calendar tables.
    Friend ReadOnly Kalendrar() As String = {"Administration", "Data", "Ekonomi", "Engelska", "Gymnastik", "Musik", "Naturorientering", "Rektor 1", "Rektor 2", "Rektor 3", "Samhällsorientering", "Slöjd", "Språkval - franska", "Språkval - spanska", "Språkval - tyska", "Svenska"}

    ' The events of one calendar, by date.
    Friend Function KalenderRapport(ByVal tabell As String) As String
        ' The table name is placed inside brackets, so a name with spaces or a hyphen stays one
        ' identifier. For example, KalenderRapport("Rektor 1") gives SELECT Datum, Händelse,
        ' Ansvarig FROM [Rektor 1] ORDER BY Datum. The text holds no ?, so these reports take no
        ' values.
        Return "SELECT Datum, Händelse, Ansvarig FROM [" & tabell & "] ORDER BY Datum"
    End Function

    ' The events of every calendar, each with its calendar's name (a parameter each), by date.
    Friend Function HelaKalendern() As String
        ' There is one part per entry of Kalendrar, in that order, so the nth ? is the nth
        ' calendar. CrystalReport18 relies on this when it passes Kalendrar as the values, so
        ' adding or reordering a calendar changes both together.
        Dim delar As New List(Of String)
        For Each tabell As String In Kalendrar
            delar.Add("SELECT ? AS Kalender, Datum, Händelse, Ansvarig FROM [" & tabell & "]")
        Next
        ' UNION ALL keeps every row of every part, and the single ORDER BY sorts the combined
        ' rows. With 16 parts the text holds 15 joins and 16 markers, and every part must give the
        ' same four columns.
        Return String.Join(" UNION ALL ", delar.ToArray()) & " ORDER BY Datum"
    End Function

    ' The absence rows of one class, whether its Klass was typed "7A" or "7 A".
    Friend Const Klassfrånvaro As String = "SELECT Klass, Elev, Lektion, Datum, Frånvarotid FROM Frånvaro WHERE Klass = ? OR Klass = ? ORDER BY Elev, Datum"

End Module

' Administration.
Public Class CrystalReport1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        ' The class number says nothing about the table. CrystalReport1 to 15 and CrystalReport17
        ' each pass one calendar name to KalenderRapport, so the report shows that table's events
        ' in ascending Datum order.
        MyBase.New(KalenderRapport("Administration"))
    End Sub
End Class

' Ekonomi.
Public Class CrystalReport2
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(KalenderRapport("Ekonomi"))
    End Sub
End Class

' Engelska.
Public Class CrystalReport3
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(KalenderRapport("Engelska"))
    End Sub
End Class

' Gymnastik.
Public Class CrystalReport4
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(KalenderRapport("Gymnastik"))
    End Sub
End Class

' Musik.
Public Class CrystalReport5
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(KalenderRapport("Musik"))
    End Sub
End Class

' Naturorientering.
Public Class CrystalReport6
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(KalenderRapport("Naturorientering"))
    End Sub
End Class

' Rektor 1.
Public Class CrystalReport7
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(KalenderRapport("Rektor 1"))
    End Sub
End Class

' Rektor 2.
Public Class CrystalReport8
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(KalenderRapport("Rektor 2"))
    End Sub
End Class

' Rektor 3.
Public Class CrystalReport9
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(KalenderRapport("Rektor 3"))
    End Sub
End Class

' Samhällsorientering.
Public Class CrystalReport10
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(KalenderRapport("Samhällsorientering"))
    End Sub
End Class

' Slöjd.
Public Class CrystalReport11
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(KalenderRapport("Slöjd"))
    End Sub
End Class

' Språkval - franska.
Public Class CrystalReport12
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(KalenderRapport("Språkval - franska"))
    End Sub
End Class

' Språkval - spanska.
Public Class CrystalReport13
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(KalenderRapport("Språkval - spanska"))
    End Sub
End Class

' Språkval - tyska.
Public Class CrystalReport14
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(KalenderRapport("Språkval - tyska"))
    End Sub
End Class

' Svenska.
Public Class CrystalReport15
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(KalenderRapport("Svenska"))
    End Sub
End Class

' Utskrift ÅK 7-9: the tests of [Prov ÅK 7], by date and class.
Public Class CrystalReport16
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        ' [Ansvarig lärare] needs its brackets for the space, and tests with the same Provdatum
        ' come out ordered by Klass.
        MyBase.New("SELECT Klass, Provdatum, [Ansvarig lärare], Ämne, Sal FROM [Prov ÅK 7] ORDER BY Provdatum, Klass")
    End Sub
End Class

' Data.
Public Class CrystalReport17
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(KalenderRapport("Data"))
    End Sub
End Class

' Hela kalendern.
Public Class CrystalReport18
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        ' Kalendrar is passed as the whole ParamArray, so its 16 names become the 16 values, one
        ' per ? of HelaKalendern, by position. Each row's Kalender column then shows the table the
        ' row came from.
        MyBase.New(HelaKalendern(), Kalendrar)
    End Sub
End Class

' Frånvarorlistor ÅK 1-9: all absence.
Public Class CrystalReport19
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        ' There is no filter, so this gives the absence of every class, grouped by Klass and then
        ' ordered by Elev and Datum.
        MyBase.New("SELECT Klass, Elev, Lektion, Datum, Frånvarotid FROM Frånvaro ORDER BY Klass, Elev, Datum")
    End Sub
End Class

' Frånvaro 7A.
Public Class CrystalReport20
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        ' The two values fill the two ? of Klassfrånvaro in order, so the rows are those where
        ' Klass = '7A' or Klass = '7 A'.
        MyBase.New(Klassfrånvaro, "7A", "7 A")
    End Sub
End Class

' Frånvaro 7B.
Public Class CrystalReport21
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(Klassfrånvaro, "7B", "7 B")
    End Sub
End Class

' Frånvaro 8A.
Public Class CrystalReport22
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(Klassfrånvaro, "8A", "8 A")
    End Sub
End Class

' Frånvaro 8B.
Public Class CrystalReport23
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(Klassfrånvaro, "8B", "8 B")
    End Sub
End Class

' Frånvaro 9A.
Public Class CrystalReport24
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(Klassfrånvaro, "9A", "9 A")
    End Sub
End Class

' Frånvaro 9B.
Public Class CrystalReport25
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New(Klassfrånvaro, "9B", "9 B")
    End Sub
End Class
