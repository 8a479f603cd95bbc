Imports System.Reflection
Imports ZalteVik.My

''' <summary>
''' Shared test helper: gives a test its own copy of the shipped database (the program folder of the
''' tests is their output folder, as the build lays out _DATA there) and points the program's module
''' adapters at it the way frmMDIparent_Load does.
''' </summary>
Public Module TestProgram
    ''' <summary>Copies _DATA\zaltevik.DB to a fresh temp file, connects the program to it and returns its path.</summary>
    Public Function FceNovaTestDB() As String
        Dim stPath As String = Path.Combine(Path.GetTempPath(), "zaltevik_test_" & Guid.NewGuid().ToString("N") & ".DB")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "_DATA", "zaltevik.DB"), stPath)
        stPathMdb = stPath
        ZalteVikSQLiDataSetMAIN = New ZalteVikSQLiDataSet
        stConnectionString_ZalteVikSQLiAktualni = "data source=" & stPath
        ta_Ver.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        taCurr.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        taBook.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        taExch.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        taBookExchOther.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        taListMatch.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        taListOdds.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        taOddsExch.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        taSureBetsA.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        taSureBetsB.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        taSureBetsC.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        taSureBetsD.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        taSureBetsAbook.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        taSureBetsBbook.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        taValuBets1Book.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        Return stPath
    End Function

    ''' <summary>Runs the main window's handler stMENU & "_Click", as a click on that menu item does.</summary>
    Public Sub SubMenu(stMENU As String)
        Dim frmP = MyProject.Forms.frmMDIparent
        frmP.GetType().GetMethod(stMENU & "_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frmP, {frmP, EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Closes the main window's child windows.</summary>
    Public Sub SubZavriOkna()
        For Each f As Form In MyProject.Forms.frmMDIparent.MdiChildren
            f.Close()
        Next
    End Sub
    ''' <summary>
    ''' A Premier League match (FOO|ENG|1.L  |M, as the stand-in's files have it) in ListMatch at the whole
    ''' hour inHOD hours ahead (GMT), counting loPocOdds odds; returns its idAut.
    ''' </summary>
    Public Function FceZapasPremierLeague(stEventID As String, stZapas As String, inHOD As Integer, Optional loPocOdds As Long = 0) As Long
        Dim daGMT = Date.UtcNow.Date.AddHours(Date.UtcNow.Hour + inHOD)
        Using con As New System.Data.SQLite.SQLiteConnection(stConnectionString_ZalteVikSQLiAktualni)
            con.Open()
            Dim cmd As New System.Data.SQLite.SQLiteCommand("INSERT INTO ListMatch (stEvent_ID, stSport3, stKodSta3, stKodSou5, stKodWom3, stCSN, shPrio, stStates19, " &
                "stLeague50, stSpo3Sta3Sou5Wom3, daDateTimeMatchGMT, daDateTimeMatchUser, stMatch50, stZkrDom5, stZkrHos5, stHosteSort20, " &
                "loPocOddsBookOrExch) VALUES (@ev, 'FOO', 'ENG', '1.L  ', 'M', 'S', 3, 'ENG', 'Premier League', 'FOO|ENG|1.L  |M', @gmt, @da, @zap, 'AAA', 'BBB', @zap, @n); " &
                "SELECT last_insert_rowid();", con)
            cmd.Parameters.AddWithValue("@ev", stEventID)
            cmd.Parameters.AddWithValue("@gmt", daGMT)
            cmd.Parameters.AddWithValue("@da", daGMT + tsTimeSpanGMTtoUserCZkla)
            cmd.Parameters.AddWithValue("@zap", stZapas)
            cmd.Parameters.AddWithValue("@n", loPocOdds)
            Return CLng(cmd.ExecuteScalar())
        End Using
    End Function
End Module
