' Archives the working Access database under a per-year file name and then empties it, or puts a
' saved year file back in its place, with one save handler and one restore handler for each year
' from 2003 to 2013. A save handler copies Jupiter.mdb to jupiterYYYY.mdb with
' System.IO.File.Copy, then runs the form's 18 OleDb commands in numbered order, each on its own
' connection opened just before and closed just after. A restore handler only copies
' jupiterYYYY.mdb back over Jupiter.mdb with FileCopy and opens no connection. The handlers keep
' no state of their own and never call one another, so a year file exists only after its save
' handler has run once. Each handler ends with a message box that is reached only when every
' earlier step finished without an exception.
Option Strict Off
Option Explicit On
Imports System
''' <summary>
''' The "new school year" screen. The left-hand buttons in each column save a year and empty the
''' database. The buttons beside them copy a saved year back. The saves always copy the current file
''' to a new jupiterYYYY.mdb and empty the same 18 tables. The restores only copy a year file back.
''' </summary>
Public Class Form41

    ''' <summary>
    ''' Runs when the form is created; InitializeComponent must come first because the click
    ''' handlers rely on the buttons, connections and commands that the designer sets up.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

  ''' <summary>
  ''' Saves year 2004. Button11 is the handler that later copies jupiter2004.mdb back.
  ''' </summary>
  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    ' Despite its name, this local holds only the target file name. VB identifiers are
    ' case-insensitive, so the lowercase kopiafran and kopia2004 in the copy call name these same
    ' two locals, and Option Explicit accepts them.
    Dim Kopia2004 As String
    ' The database that the connection strings in the designer name, Jupiter.mdb in the working
    ' folder; the year files are written beside it.
    Dim Kopiafran As String = "Jupiter.mdb"
    ' Both names are relative, so the source and the year file resolve against the process's
    ' current directory at the moment of the click; if that directory changes, the handler reads
    ' and writes somewhere else.
    Kopia2004 = "jupiter2004.mdb"
    ' The copy must come before the deletes, so the year file holds the full year's rows. File.Copy
    ' raises an error if the year file exists already, so a second click can't replace the saved
    ' year with the already emptied database, or if the file is open. In either case nothing has
    ' been deleted yet.
    System.IO.File.Copy(kopiafran, kopia2004)

    'Töm databasen
    OleDbConnection1.Open()
    ' ExecuteNonQuery runs the command's SQL on OleDbConnection1, which was opened on the line
    ' above; the number of affected rows it returns is discarded.
    OleDbCommand1.ExecuteNonQuery()
    ' Every connection is closed before the next one opens, so at most one of the 18 connections
    ' from this handler is open at any time and none stays open after the last step.
    OleDbConnection1.Close()
    OleDbConnection2.Open()
    OleDbCommand2.ExecuteNonQuery()
    ' If any ExecuteNonQuery raises an error, the commands after it do not run and the message is
    ' not shown; the year file made by the copy still holds the data from before the deletes.
    OleDbConnection2.Close()
    OleDbConnection3.Open()
    OleDbCommand3.ExecuteNonQuery()
    OleDbConnection3.Close()
    OleDbConnection4.Open()
    OleDbCommand4.ExecuteNonQuery()
    OleDbConnection4.Close()
    OleDbConnection5.Open()
    OleDbCommand5.ExecuteNonQuery()
    OleDbConnection5.Close()
    OleDbConnection6.Open()
    OleDbCommand6.ExecuteNonQuery()
    OleDbConnection6.Close()
    OleDbConnection7.Open()
    OleDbCommand7.ExecuteNonQuery()
    OleDbConnection7.Close()
    OleDbConnection8.Open()
    OleDbCommand8.ExecuteNonQuery()
    OleDbConnection8.Close()
    OleDbConnection9.Open()
    OleDbCommand9.ExecuteNonQuery()
    OleDbConnection9.Close()
    OleDbConnection10.Open()
    OleDbCommand10.ExecuteNonQuery()
    OleDbConnection10.Close()
    OleDbConnection11.Open()
    OleDbCommand11.ExecuteNonQuery()
    OleDbConnection11.Close()
    OleDbConnection12.Open()
    OleDbCommand12.ExecuteNonQuery()
    OleDbConnection12.Close()
    OleDbConnection13.Open()
    OleDbCommand13.ExecuteNonQuery()
    OleDbConnection13.Close()
    OleDbConnection14.Open()
    OleDbCommand14.ExecuteNonQuery()
    OleDbConnection14.Close()
    OleDbConnection15.Open()
    OleDbCommand15.ExecuteNonQuery()
    OleDbConnection15.Close()
    OleDbConnection16.Open()
    OleDbCommand16.ExecuteNonQuery()
    OleDbConnection16.Close()
    OleDbConnection17.Open()
    OleDbCommand17.ExecuteNonQuery()
    OleDbConnection17.Close()
    OleDbConnection18.Open()
    OleDbCommand18.ExecuteNonQuery()
    ' After this close all 18 commands have run in order 1 to 18; a restore can only replace
    ' Jupiter.mdb while the file is not open.
    OleDbConnection18.Close()

    ' The Swedish text says the database has been copied. It is shown only after the copy and all
    ' 18 commands have succeeded.
    MessageBox.Show("Databasen är kopierad")

  End Sub
  ''' <summary>
  ''' Saves year 2003. This handler breaks the pattern the other save handlers follow, where the
  ''' button number plus 2003 gives the year; Button21 is its restore.
  ''' </summary>
  Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
    Dim Kopia2003 As String
    Dim Kopiafran As String = "Jupiter.mdb"
    Kopia2003 = "jupiter2003.mdb"
    ' Before the copy, this handler has no other guard. Running it a second time fails at this
    ' line with an error, and the 18 deletes after it are not reached.
    System.IO.File.Copy(kopiafran, kopia2003)

    'Töm databasen
    OleDbConnection1.Open()
    ' The same 18 commands run in the same order as in the 2004 save, so every save empties the
    ' same set of tables whatever year it writes.
    OleDbCommand1.ExecuteNonQuery()
    OleDbConnection1.Close()
    OleDbConnection2.Open()
    OleDbCommand2.ExecuteNonQuery()
    OleDbConnection2.Close()
    OleDbConnection3.Open()
    OleDbCommand3.ExecuteNonQuery()
    OleDbConnection3.Close()
    OleDbConnection4.Open()
    OleDbCommand4.ExecuteNonQuery()
    OleDbConnection4.Close()
    OleDbConnection5.Open()
    OleDbCommand5.ExecuteNonQuery()
    OleDbConnection5.Close()
    OleDbConnection6.Open()
    OleDbCommand6.ExecuteNonQuery()
    OleDbConnection6.Close()
    OleDbConnection7.Open()
    OleDbCommand7.ExecuteNonQuery()
    OleDbConnection7.Close()
    OleDbConnection8.Open()
    OleDbCommand8.ExecuteNonQuery()
    OleDbConnection8.Close()
    OleDbConnection9.Open()
    OleDbCommand9.ExecuteNonQuery()
    OleDbConnection9.Close()
    OleDbConnection10.Open()
    OleDbCommand10.ExecuteNonQuery()
    OleDbConnection10.Close()
    OleDbConnection11.Open()
    OleDbCommand11.ExecuteNonQuery()
    OleDbConnection11.Close()
    OleDbConnection12.Open()
    OleDbCommand12.ExecuteNonQuery()
    OleDbConnection12.Close()
    OleDbConnection13.Open()
    OleDbCommand13.ExecuteNonQuery()
    OleDbConnection13.Close()
    OleDbConnection14.Open()
    OleDbCommand14.ExecuteNonQuery()
    OleDbConnection14.Close()
    OleDbConnection15.Open()
    OleDbCommand15.ExecuteNonQuery()
    OleDbConnection15.Close()
    OleDbConnection16.Open()
    OleDbCommand16.ExecuteNonQuery()
    OleDbConnection16.Close()
    OleDbConnection17.Open()
    OleDbCommand17.ExecuteNonQuery()
    OleDbConnection17.Close()
    OleDbConnection18.Open()
    OleDbCommand18.ExecuteNonQuery()
    OleDbConnection18.Close()

    ' This is reached only if the copy and all 18 commands complete; any exception before it skips
    ' the message.
    MessageBox.Show("Databasen är kopierad")
  End Sub

  ''' <summary>
  ''' Saves year 2005. The button number plus 2003 gives the year, so Button2 writes
  ''' jupiter2005.mdb, and Button12, the number plus 10, restores it.
  ''' </summary>
  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    Dim Kopia2005 As String
    Dim Kopiafran As String = "Jupiter.mdb"
    Kopia2005 = "jupiter2005.mdb"
    ' The existing Jupiter.mdb is the source and jupiter2005.mdb is the new file. Jupiter.mdb
    ' stays in place and is emptied by the commands below.
    System.IO.File.Copy(kopiafran, kopia2005)

    'Töm databasen
    OleDbConnection1.Open()
    OleDbCommand1.ExecuteNonQuery()
    OleDbConnection1.Close()
    OleDbConnection2.Open()
    OleDbCommand2.ExecuteNonQuery()
    OleDbConnection2.Close()
    OleDbConnection3.Open()
    OleDbCommand3.ExecuteNonQuery()
    OleDbConnection3.Close()
    OleDbConnection4.Open()
    OleDbCommand4.ExecuteNonQuery()
    OleDbConnection4.Close()
    OleDbConnection5.Open()
    OleDbCommand5.ExecuteNonQuery()
    OleDbConnection5.Close()
    OleDbConnection6.Open()
    OleDbCommand6.ExecuteNonQuery()
    OleDbConnection6.Close()
    OleDbConnection7.Open()
    OleDbCommand7.ExecuteNonQuery()
    OleDbConnection7.Close()
    OleDbConnection8.Open()
    OleDbCommand8.ExecuteNonQuery()
    OleDbConnection8.Close()
    OleDbConnection9.Open()
    OleDbCommand9.ExecuteNonQuery()
    OleDbConnection9.Close()
    OleDbConnection10.Open()
    OleDbCommand10.ExecuteNonQuery()
    OleDbConnection10.Close()
    OleDbConnection11.Open()
    OleDbCommand11.ExecuteNonQuery()
    OleDbConnection11.Close()
    OleDbConnection12.Open()
    OleDbCommand12.ExecuteNonQuery()
    OleDbConnection12.Close()
    OleDbConnection13.Open()
    OleDbCommand13.ExecuteNonQuery()
    OleDbConnection13.Close()
    OleDbConnection14.Open()
    OleDbCommand14.ExecuteNonQuery()
    OleDbConnection14.Close()
    OleDbConnection15.Open()
    OleDbCommand15.ExecuteNonQuery()
    OleDbConnection15.Close()
    OleDbConnection16.Open()
    OleDbCommand16.ExecuteNonQuery()
    OleDbConnection16.Close()
    OleDbConnection17.Open()
    OleDbCommand17.ExecuteNonQuery()
    OleDbConnection17.Close()
    OleDbConnection18.Open()
    OleDbCommand18.ExecuteNonQuery()
    OleDbConnection18.Close()

    MessageBox.Show("Databasen är kopierad")
  End Sub

  ''' <summary>
  ''' Saves year 2006 (Button3: 3 + 2003 = 2006). Button13 restores it.
  ''' </summary>
  Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
    Dim Kopia2006 As String
    Dim Kopiafran As String = "Jupiter.mdb"
    Kopia2006 = "jupiter2006.mdb"
    ' If jupiter2006.mdb already exists from an earlier save, this copy raises an error and leaves
    ' both files as they were.
    System.IO.File.Copy(kopiafran, kopia2006)

    'Töm databasen
    OleDbConnection1.Open()
    OleDbCommand1.ExecuteNonQuery()
    OleDbConnection1.Close()
    OleDbConnection2.Open()
    OleDbCommand2.ExecuteNonQuery()
    OleDbConnection2.Close()
    OleDbConnection3.Open()
    OleDbCommand3.ExecuteNonQuery()
    OleDbConnection3.Close()
    OleDbConnection4.Open()
    OleDbCommand4.ExecuteNonQuery()
    OleDbConnection4.Close()
    OleDbConnection5.Open()
    OleDbCommand5.ExecuteNonQuery()
    OleDbConnection5.Close()
    OleDbConnection6.Open()
    OleDbCommand6.ExecuteNonQuery()
    OleDbConnection6.Close()
    OleDbConnection7.Open()
    OleDbCommand7.ExecuteNonQuery()
    OleDbConnection7.Close()
    OleDbConnection8.Open()
    OleDbCommand8.ExecuteNonQuery()
    OleDbConnection8.Close()
    OleDbConnection9.Open()
    OleDbCommand9.ExecuteNonQuery()
    OleDbConnection9.Close()
    OleDbConnection10.Open()
    OleDbCommand10.ExecuteNonQuery()
    OleDbConnection10.Close()
    OleDbConnection11.Open()
    OleDbCommand11.ExecuteNonQuery()
    OleDbConnection11.Close()
    OleDbConnection12.Open()
    OleDbCommand12.ExecuteNonQuery()
    OleDbConnection12.Close()
    OleDbConnection13.Open()
    OleDbCommand13.ExecuteNonQuery()
    OleDbConnection13.Close()
    OleDbConnection14.Open()
    OleDbCommand14.ExecuteNonQuery()
    OleDbConnection14.Close()
    OleDbConnection15.Open()
    OleDbCommand15.ExecuteNonQuery()
    OleDbConnection15.Close()
    OleDbConnection16.Open()
    OleDbCommand16.ExecuteNonQuery()
    OleDbConnection16.Close()
    OleDbConnection17.Open()
    OleDbCommand17.ExecuteNonQuery()
    OleDbConnection17.Close()
    OleDbConnection18.Open()
    OleDbCommand18.ExecuteNonQuery()
    ' The copy and all 18 deletes are now done. Only after this line is the saved year separate
    ' from the emptied working file.
    OleDbConnection18.Close()

    MessageBox.Show("Databasen är kopierad")
  End Sub

  ''' <summary>
  ''' Saves year 2007 (Button4: 4 + 2003 = 2007). Button14 restores it.
  ''' </summary>
  Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
    Dim Kopia2007 As String
    Dim Kopiafran As String = "Jupiter.mdb"
    Kopia2007 = "jupiter2007.mdb"
    ' The save handlers differ only in this year file name and in their Handles clause; the delete
    ' sequence below is the same in each.
    System.IO.File.Copy(kopiafran, kopia2007)

    'Töm databasen
    OleDbConnection1.Open()
    OleDbCommand1.ExecuteNonQuery()
    OleDbConnection1.Close()
    OleDbConnection2.Open()
    OleDbCommand2.ExecuteNonQuery()
    OleDbConnection2.Close()
    OleDbConnection3.Open()
    OleDbCommand3.ExecuteNonQuery()
    OleDbConnection3.Close()
    OleDbConnection4.Open()
    OleDbCommand4.ExecuteNonQuery()
    OleDbConnection4.Close()
    OleDbConnection5.Open()
    OleDbCommand5.ExecuteNonQuery()
    OleDbConnection5.Close()
    OleDbConnection6.Open()
    OleDbCommand6.ExecuteNonQuery()
    OleDbConnection6.Close()
    OleDbConnection7.Open()
    OleDbCommand7.ExecuteNonQuery()
    OleDbConnection7.Close()
    OleDbConnection8.Open()
    OleDbCommand8.ExecuteNonQuery()
    OleDbConnection8.Close()
    OleDbConnection9.Open()
    OleDbCommand9.ExecuteNonQuery()
    OleDbConnection9.Close()
    OleDbConnection10.Open()
    OleDbCommand10.ExecuteNonQuery()
    OleDbConnection10.Close()
    OleDbConnection11.Open()
    OleDbCommand11.ExecuteNonQuery()
    OleDbConnection11.Close()
    OleDbConnection12.Open()
    OleDbCommand12.ExecuteNonQuery()
    OleDbConnection12.Close()
    OleDbConnection13.Open()
    OleDbCommand13.ExecuteNonQuery()
    OleDbConnection13.Close()
    OleDbConnection14.Open()
    OleDbCommand14.ExecuteNonQuery()
    OleDbConnection14.Close()
    OleDbConnection15.Open()
    OleDbCommand15.ExecuteNonQuery()
    OleDbConnection15.Close()
    OleDbConnection16.Open()
    OleDbCommand16.ExecuteNonQuery()
    OleDbConnection16.Close()
    OleDbConnection17.Open()
    OleDbCommand17.ExecuteNonQuery()
    OleDbConnection17.Close()
    OleDbConnection18.Open()
    OleDbCommand18.ExecuteNonQuery()
    OleDbConnection18.Close()

    MessageBox.Show("Databasen är kopierad")
  End Sub

  ''' <summary>
  ''' Saves year 2008 (Button5: 5 + 2003 = 2008). Button15 restores it.
  ''' </summary>
  Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
    Dim Kopia2008 As String
    Dim Kopiafran As String = "Jupiter.mdb"
    Kopia2008 = "jupiter2008.mdb"
    ' Each save needs a year file name not used before, so every year can be saved at most once
    ' unless its file is removed outside this form.
    System.IO.File.Copy(kopiafran, kopia2008)

    'Töm databasen
    OleDbConnection1.Open()
    OleDbCommand1.ExecuteNonQuery()
    OleDbConnection1.Close()
    OleDbConnection2.Open()
    OleDbCommand2.ExecuteNonQuery()
    OleDbConnection2.Close()
    OleDbConnection3.Open()
    OleDbCommand3.ExecuteNonQuery()
    OleDbConnection3.Close()
    OleDbConnection4.Open()
    OleDbCommand4.ExecuteNonQuery()
    OleDbConnection4.Close()
    OleDbConnection5.Open()
    OleDbCommand5.ExecuteNonQuery()
    OleDbConnection5.Close()
    OleDbConnection6.Open()
    OleDbCommand6.ExecuteNonQuery()
    OleDbConnection6.Close()
    OleDbConnection7.Open()
    OleDbCommand7.ExecuteNonQuery()
    OleDbConnection7.Close()
    OleDbConnection8.Open()
    OleDbCommand8.ExecuteNonQuery()
    OleDbConnection8.Close()
    OleDbConnection9.Open()
    OleDbCommand9.ExecuteNonQuery()
    OleDbConnection9.Close()
    OleDbConnection10.Open()
    OleDbCommand10.ExecuteNonQuery()
    OleDbConnection10.Close()
    OleDbConnection11.Open()
    OleDbCommand11.ExecuteNonQuery()
    OleDbConnection11.Close()
    OleDbConnection12.Open()
    OleDbCommand12.ExecuteNonQuery()
    OleDbConnection12.Close()
    OleDbConnection13.Open()
    OleDbCommand13.ExecuteNonQuery()
    OleDbConnection13.Close()
    OleDbConnection14.Open()
    OleDbCommand14.ExecuteNonQuery()
    OleDbConnection14.Close()
    OleDbConnection15.Open()
    OleDbCommand15.ExecuteNonQuery()
    OleDbConnection15.Close()
    OleDbConnection16.Open()
    OleDbCommand16.ExecuteNonQuery()
    OleDbConnection16.Close()
    OleDbConnection17.Open()
    OleDbCommand17.ExecuteNonQuery()
    OleDbConnection17.Close()
    OleDbConnection18.Open()
    OleDbCommand18.ExecuteNonQuery()
    OleDbConnection18.Close()

    MessageBox.Show("Databasen är kopierad")
  End Sub

  ''' <summary>
  ''' Saves year 2009 (Button6: 6 + 2003 = 2009). Button16 restores it.
  ''' </summary>
  Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
    Dim Kopia2009 As String
    Dim Kopiafran As String = "Jupiter.mdb"
    Kopia2009 = "jupiter2009.mdb"
    System.IO.File.Copy(kopiafran, kopia2009)

    'Töm databasen
    OleDbConnection1.Open()
    OleDbCommand1.ExecuteNonQuery()
    OleDbConnection1.Close()
    OleDbConnection2.Open()
    OleDbCommand2.ExecuteNonQuery()
    OleDbConnection2.Close()
    OleDbConnection3.Open()
    OleDbCommand3.ExecuteNonQuery()
    OleDbConnection3.Close()
    OleDbConnection4.Open()
    OleDbCommand4.ExecuteNonQuery()
    OleDbConnection4.Close()
    OleDbConnection5.Open()
    OleDbCommand5.ExecuteNonQuery()
    OleDbConnection5.Close()
    OleDbConnection6.Open()
    OleDbCommand6.ExecuteNonQuery()
    OleDbConnection6.Close()
    OleDbConnection7.Open()
    OleDbCommand7.ExecuteNonQuery()
    OleDbConnection7.Close()
    OleDbConnection8.Open()
    OleDbCommand8.ExecuteNonQuery()
    OleDbConnection8.Close()
    OleDbConnection9.Open()
    OleDbCommand9.ExecuteNonQuery()
    OleDbConnection9.Close()
    OleDbConnection10.Open()
    OleDbCommand10.ExecuteNonQuery()
    OleDbConnection10.Close()
    OleDbConnection11.Open()
    OleDbCommand11.ExecuteNonQuery()
    OleDbConnection11.Close()
    OleDbConnection12.Open()
    OleDbCommand12.ExecuteNonQuery()
    OleDbConnection12.Close()
    OleDbConnection13.Open()
    OleDbCommand13.ExecuteNonQuery()
    OleDbConnection13.Close()
    OleDbConnection14.Open()
    OleDbCommand14.ExecuteNonQuery()
    OleDbConnection14.Close()
    OleDbConnection15.Open()
    OleDbCommand15.ExecuteNonQuery()
    OleDbConnection15.Close()
    OleDbConnection16.Open()
    OleDbCommand16.ExecuteNonQuery()
    OleDbConnection16.Close()
    OleDbConnection17.Open()
    OleDbCommand17.ExecuteNonQuery()
    OleDbConnection17.Close()
    OleDbConnection18.Open()
    OleDbCommand18.ExecuteNonQuery()
    OleDbConnection18.Close()

    MessageBox.Show("Databasen är kopierad")
  End Sub

  ''' <summary>
  ''' Saves year 2010 (Button7: 7 + 2003 = 2010). Button17 restores it.
  ''' </summary>
  Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
    Dim Kopia2010 As String
    Dim Kopiafran As String = "Jupiter.mdb"
    Kopia2010 = "jupiter2010.mdb"
    System.IO.File.Copy(kopiafran, kopia2010)

    'Töm databasen
    OleDbConnection1.Open()
    OleDbCommand1.ExecuteNonQuery()
    OleDbConnection1.Close()
    OleDbConnection2.Open()
    OleDbCommand2.ExecuteNonQuery()
    OleDbConnection2.Close()
    OleDbConnection3.Open()
    OleDbCommand3.ExecuteNonQuery()
    OleDbConnection3.Close()
    OleDbConnection4.Open()
    OleDbCommand4.ExecuteNonQuery()
    OleDbConnection4.Close()
    OleDbConnection5.Open()
    OleDbCommand5.ExecuteNonQuery()
    OleDbConnection5.Close()
    OleDbConnection6.Open()
    OleDbCommand6.ExecuteNonQuery()
    OleDbConnection6.Close()
    OleDbConnection7.Open()
    OleDbCommand7.ExecuteNonQuery()
    OleDbConnection7.Close()
    OleDbConnection8.Open()
    OleDbCommand8.ExecuteNonQuery()
    OleDbConnection8.Close()
    OleDbConnection9.Open()
    OleDbCommand9.ExecuteNonQuery()
    OleDbConnection9.Close()
    OleDbConnection10.Open()
    OleDbCommand10.ExecuteNonQuery()
    OleDbConnection10.Close()
    OleDbConnection11.Open()
    OleDbCommand11.ExecuteNonQuery()
    OleDbConnection11.Close()
    OleDbConnection12.Open()
    OleDbCommand12.ExecuteNonQuery()
    OleDbConnection12.Close()
    OleDbConnection13.Open()
    OleDbCommand13.ExecuteNonQuery()
    OleDbConnection13.Close()
    OleDbConnection14.Open()
    OleDbCommand14.ExecuteNonQuery()
    OleDbConnection14.Close()
    OleDbConnection15.Open()
    OleDbCommand15.ExecuteNonQuery()
    OleDbConnection15.Close()
    OleDbConnection16.Open()
    OleDbCommand16.ExecuteNonQuery()
    OleDbConnection16.Close()
    OleDbConnection17.Open()
    OleDbCommand17.ExecuteNonQuery()
    OleDbConnection17.Close()
    OleDbConnection18.Open()
    OleDbCommand18.ExecuteNonQuery()
    OleDbConnection18.Close()

    MessageBox.Show("Databasen är kopierad")
  End Sub

  ''' <summary>
  ''' Saves year 2011 (Button8: 8 + 2003 = 2011). Button18 restores it.
  ''' </summary>
  Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
    Dim Kopia2011 As String
    Dim Kopiafran As String = "Jupiter.mdb"
    Kopia2011 = "jupiter2011.mdb"
    System.IO.File.Copy(kopiafran, kopia2011)

    'Töm databasen
    OleDbConnection1.Open()
    OleDbCommand1.ExecuteNonQuery()
    OleDbConnection1.Close()
    OleDbConnection2.Open()
    OleDbCommand2.ExecuteNonQuery()
    OleDbConnection2.Close()
    OleDbConnection3.Open()
    OleDbCommand3.ExecuteNonQuery()
    OleDbConnection3.Close()
    OleDbConnection4.Open()
    OleDbCommand4.ExecuteNonQuery()
    OleDbConnection4.Close()
    OleDbConnection5.Open()
    OleDbCommand5.ExecuteNonQuery()
    OleDbConnection5.Close()
    OleDbConnection6.Open()
    OleDbCommand6.ExecuteNonQuery()
    OleDbConnection6.Close()
    OleDbConnection7.Open()
    OleDbCommand7.ExecuteNonQuery()
    OleDbConnection7.Close()
    OleDbConnection8.Open()
    OleDbCommand8.ExecuteNonQuery()
    OleDbConnection8.Close()
    OleDbConnection9.Open()
    OleDbCommand9.ExecuteNonQuery()
    OleDbConnection9.Close()
    OleDbConnection10.Open()
    OleDbCommand10.ExecuteNonQuery()
    OleDbConnection10.Close()
    OleDbConnection11.Open()
    OleDbCommand11.ExecuteNonQuery()
    OleDbConnection11.Close()
    OleDbConnection12.Open()
    OleDbCommand12.ExecuteNonQuery()
    OleDbConnection12.Close()
    OleDbConnection13.Open()
    OleDbCommand13.ExecuteNonQuery()
    OleDbConnection13.Close()
    OleDbConnection14.Open()
    OleDbCommand14.ExecuteNonQuery()
    OleDbConnection14.Close()
    OleDbConnection15.Open()
    OleDbCommand15.ExecuteNonQuery()
    OleDbConnection15.Close()
    OleDbConnection16.Open()
    OleDbCommand16.ExecuteNonQuery()
    OleDbConnection16.Close()
    OleDbConnection17.Open()
    OleDbCommand17.ExecuteNonQuery()
    OleDbConnection17.Close()
    OleDbConnection18.Open()
    OleDbCommand18.ExecuteNonQuery()
    OleDbConnection18.Close()

    MessageBox.Show("Databasen är kopierad")
  End Sub

  ''' <summary>
  ''' Saves year 2012 (Button9: 9 + 2003 = 2012). Button19 restores it.
  ''' </summary>
  Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
    Dim Kopia2012 As String
    Dim Kopiafran As String = "Jupiter.mdb"
    Kopia2012 = "jupiter2012.mdb"
    System.IO.File.Copy(kopiafran, kopia2012)

    'Töm databasen
    OleDbConnection1.Open()
    OleDbCommand1.ExecuteNonQuery()
    OleDbConnection1.Close()
    OleDbConnection2.Open()
    OleDbCommand2.ExecuteNonQuery()
    OleDbConnection2.Close()
    OleDbConnection3.Open()
    OleDbCommand3.ExecuteNonQuery()
    OleDbConnection3.Close()
    OleDbConnection4.Open()
    OleDbCommand4.ExecuteNonQuery()
    OleDbConnection4.Close()
    OleDbConnection5.Open()
    OleDbCommand5.ExecuteNonQuery()
    OleDbConnection5.Close()
    OleDbConnection6.Open()
    OleDbCommand6.ExecuteNonQuery()
    OleDbConnection6.Close()
    OleDbConnection7.Open()
    OleDbCommand7.ExecuteNonQuery()
    OleDbConnection7.Close()
    OleDbConnection8.Open()
    OleDbCommand8.ExecuteNonQuery()
    OleDbConnection8.Close()
    OleDbConnection9.Open()
    OleDbCommand9.ExecuteNonQuery()
    OleDbConnection9.Close()
    OleDbConnection10.Open()
    OleDbCommand10.ExecuteNonQuery()
    OleDbConnection10.Close()
    OleDbConnection11.Open()
    OleDbCommand11.ExecuteNonQuery()
    OleDbConnection11.Close()
    OleDbConnection12.Open()
    OleDbCommand12.ExecuteNonQuery()
    OleDbConnection12.Close()
    OleDbConnection13.Open()
    OleDbCommand13.ExecuteNonQuery()
    OleDbConnection13.Close()
    OleDbConnection14.Open()
    OleDbCommand14.ExecuteNonQuery()
    OleDbConnection14.Close()
    OleDbConnection15.Open()
    OleDbCommand15.ExecuteNonQuery()
    OleDbConnection15.Close()
    OleDbConnection16.Open()
    OleDbCommand16.ExecuteNonQuery()
    OleDbConnection16.Close()
    OleDbConnection17.Open()
    OleDbCommand17.ExecuteNonQuery()
    OleDbConnection17.Close()
    OleDbConnection18.Open()
    OleDbCommand18.ExecuteNonQuery()
    OleDbConnection18.Close()

    MessageBox.Show("Databasen är kopierad")
  End Sub

  ''' <summary>
  ''' Saves year 2013 (Button10: 10 + 2003 = 2013), the last year this form handles. Button20
  ''' restores it.
  ''' </summary>
  Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
    Dim Kopia2013 As String
    Dim Kopiafran As String = "Jupiter.mdb"
    Kopia2013 = "jupiter2013.mdb"
    System.IO.File.Copy(kopiafran, kopia2013)

    'Töm databasen
    OleDbConnection1.Open()
    OleDbCommand1.ExecuteNonQuery()
    OleDbConnection1.Close()
    OleDbConnection2.Open()
    OleDbCommand2.ExecuteNonQuery()
    OleDbConnection2.Close()
    OleDbConnection3.Open()
    OleDbCommand3.ExecuteNonQuery()
    OleDbConnection3.Close()
    OleDbConnection4.Open()
    OleDbCommand4.ExecuteNonQuery()
    OleDbConnection4.Close()
    OleDbConnection5.Open()
    OleDbCommand5.ExecuteNonQuery()
    OleDbConnection5.Close()
    OleDbConnection6.Open()
    OleDbCommand6.ExecuteNonQuery()
    OleDbConnection6.Close()
    OleDbConnection7.Open()
    OleDbCommand7.ExecuteNonQuery()
    OleDbConnection7.Close()
    OleDbConnection8.Open()
    OleDbCommand8.ExecuteNonQuery()
    OleDbConnection8.Close()
    OleDbConnection9.Open()
    OleDbCommand9.ExecuteNonQuery()
    OleDbConnection9.Close()
    OleDbConnection10.Open()
    OleDbCommand10.ExecuteNonQuery()
    OleDbConnection10.Close()
    OleDbConnection11.Open()
    OleDbCommand11.ExecuteNonQuery()
    OleDbConnection11.Close()
    OleDbConnection12.Open()
    OleDbCommand12.ExecuteNonQuery()
    OleDbConnection12.Close()
    OleDbConnection13.Open()
    OleDbCommand13.ExecuteNonQuery()
    OleDbConnection13.Close()
    OleDbConnection14.Open()
    OleDbCommand14.ExecuteNonQuery()
    OleDbConnection14.Close()
    OleDbConnection15.Open()
    OleDbCommand15.ExecuteNonQuery()
    OleDbConnection15.Close()
    OleDbConnection16.Open()
    OleDbCommand16.ExecuteNonQuery()
    OleDbConnection16.Close()
    OleDbConnection17.Open()
    OleDbCommand17.ExecuteNonQuery()
    OleDbConnection17.Close()
    OleDbConnection18.Open()
    OleDbCommand18.ExecuteNonQuery()
    ' Once this close completes, jupiter2013.mdb holds the rows from before the deletes and
    ' Jupiter.mdb has had all 18 commands applied.
    OleDbConnection18.Close()

    MessageBox.Show("Databasen är kopierad")
  End Sub

  ''' <summary>
  ''' Restores year 2004 from the file that Button1 writes. The names are reversed here: Kopiafran
  ''' holds the year file and Kopia2004 holds the working database that gets replaced.
  ''' </summary>
  Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
    Dim Kopia2004 As String
    Dim Kopiafran As String = "jupiter2004.mdb"
    kopia2004 = "Jupiter.mdb"
    ' FileCopy overwrites Jupiter.mdb whole, so anything entered since the save is lost. The year
    ' file is left as it is, so the same year can be restored again. A missing year file or an
    ' open Jupiter.mdb makes the call raise an error before anything is replaced.
    FileCopy(kopiafran, kopia2004)

    ' The Swedish text says the database has been restored. No command runs, so the restored file
    ' keeps every row the year file held.
    MessageBox.Show("Databasen är återställd")
  End Sub
  ''' <summary>
  ''' Restores year 2003 from the file written by Button22, which does not follow the numbering of
  ''' the other restore buttons.
  ''' </summary>
  Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
    Dim Kopia2003 As String
    Dim Kopiafran As String = "jupiter2003.mdb"
    kopia2003 = "Jupiter.mdb"
    ' If this runs before Button22 has ever saved, the source file is missing, the call fails and
    ' Jupiter.mdb is unchanged.
    FileCopy(kopiafran, kopia2003)

    MessageBox.Show("Databasen är återställd")
  End Sub

  ''' <summary>
  ''' Restores year 2005 (Button12, the save button number 2 plus 10).
  ''' </summary>
  Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
    Dim Kopia2005 As String
    Dim Kopiafran As String = "jupiter2005.mdb"
    kopia2005 = "Jupiter.mdb"
    ' After a restore, saving the same year again still fails at its File.Copy, because the year
    ' file that was read here remains on disk.
    FileCopy(kopiafran, kopia2005)

    MessageBox.Show("Databasen är återställd")
  End Sub

  ''' <summary>
  ''' Restores year 2006 (Button13, the save button number 3 plus 10).
  ''' </summary>
  Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
    Dim Kopia2006 As String
    Dim Kopiafran As String = "jupiter2006.mdb"
    kopia2006 = "Jupiter.mdb"
    FileCopy(kopiafran, kopia2006)

    MessageBox.Show("Databasen är återställd")
  End Sub

  ''' <summary>
  ''' Restores year 2007 (Button14, the save button number 4 plus 10).
  ''' </summary>
  Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
    Dim Kopia2007 As String
    Dim Kopiafran As String = "jupiter2007.mdb"
    kopia2007 = "Jupiter.mdb"
    FileCopy(kopiafran, kopia2007)

    MessageBox.Show("Databasen är återställd")
  End Sub

  ''' <summary>
  ''' Restores year 2008 (Button15, the save button number 5 plus 10).
  ''' </summary>
  Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
    Dim Kopia2008 As String
    Dim Kopiafran As String = "jupiter2008.mdb"
    kopia2008 = "Jupiter.mdb"
    FileCopy(kopiafran, kopia2008)

    MessageBox.Show("Databasen är återställd")
  End Sub
  ''' <summary>
  ''' Restores year 2009 (Button16, the save button number 6 plus 10).
  ''' </summary>
  Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
    Dim Kopia2009 As String
    Dim Kopiafran As String = "jupiter2009.mdb"
    kopia2009 = "Jupiter.mdb"
    FileCopy(kopiafran, kopia2009)

    MessageBox.Show("Databasen är återställd")
  End Sub

  ''' <summary>
  ''' Restores year 2010 (Button17, the save button number 7 plus 10).
  ''' </summary>
  Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
    Dim Kopia2010 As String
    Dim Kopiafran As String = "jupiter2010.mdb"
    kopia2010 = "Jupiter.mdb"
    FileCopy(kopiafran, kopia2010)

    MessageBox.Show("Databasen är återställd")
  End Sub

  ''' <summary>
  ''' Restores year 2011 (Button18, the save button number 8 plus 10).
  ''' </summary>
  Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
    Dim Kopia2011 As String
    Dim Kopiafran As String = "jupiter2011.mdb"
    kopia2011 = "Jupiter.mdb"
    FileCopy(kopiafran, kopia2011)

    MessageBox.Show("Databasen är återställd")
  End Sub

  ''' <summary>
  ''' Restores year 2012 (Button19, the save button number 9 plus 10).
  ''' </summary>
  Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
    Dim Kopia2012 As String
    Dim Kopiafran As String = "jupiter2012.mdb"
    kopia2012 = "Jupiter.mdb"
    FileCopy(kopiafran, kopia2012)

    MessageBox.Show("Databasen är återställd")
  End Sub

  ''' <summary>
  ''' Restores year 2013 (Button20, the save button number 10 plus 10), the last year on this form.
  ''' </summary>
  Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
    Dim Kopia2013 As String
    Dim Kopiafran As String = "jupiter2013.mdb"
    kopia2013 = "Jupiter.mdb"
    ' Like every restore, this copies the whole file and does not merge anything, so what the
    ' working database held before is replaced by the 2013 file's contents.
    FileCopy(kopiafran, kopia2013)

    MessageBox.Show("Databasen är återställd")
  End Sub
End Class
