Imports System.Data.OleDb
Imports System.Data.SQLite
Imports System.Data.SQLite.SQLiteConnection
Imports System.Data.SQLite.SQLiteCommand
Imports System.Data.SQLite.SQLiteParameter
Imports System.Data.SQLite.SQLiteDataAdapter
Imports System.Data.SQLite.SQLiteDataReader

Imports Microsoft.VisualBasic.FileSystem
Imports Microsoft.VisualBasic


''' <summary>
''' Opens the local SQLite or Jet database, reads its version and the rate-type setting, validates
''' the licence key file, and merges a downloaded match list into ListMatch. FceMdbInit_Ver puts
''' connection strings on the shared module connections, and the module-level table adapters read
''' and write the tables of the same dataset. FceTestCtiKey_Regis leaves its verdict in shared flags
''' (daEndDateREG, boSpeckeyREGerr, boEndDateREGok, boEndDateREGexp, boProfi, stUzivatelREG) as well
''' as in its return value. SubDownload_ZalteVikLIMA_Click parses each downloaded line, then inserts
''' new matches or updates changed ones. It then deletes future local matches that the download no
''' longer lists, removes their odds and reports the counts.
''' </summary>
Module modDatabase

    Public boDemo As Boolean
    ''' <summary>
    ''' When True, the error paths below halt in the debugger with Stop, and the key file is looked
    ''' for in a fixed development folder instead of stAdr_Prog.
    ''' </summary>
    Public boVyvojProstr As Boolean

    ''' <summary>
    ''' Appears only in the SQLite error message of FceMdbInit_Ver; nothing in this module assigns
    ''' it.
    ''' </summary>
    Public stPathMdb As String

    ''' <summary>
    ''' FceMdbInit_Ver sets this connection's string on the SQLite path. DbDataAdapter.Fill opens a
    ''' closed connection and closes it again, so the connection needs no explicit Open here.
    ''' </summary>
    Public con_newSQLite As New SQLiteConnection
    ''' <summary>
    ''' Used on both OleDb paths of FceMdbInit_Ver; when boNEW is False, only its connection string
    ''' is set and no query runs.
    ''' </summary>
    Public con_newOleDb As Common.DbConnection

    Public con_SQLite As New SQLiteConnection
    Public con_OleDb As Common.DbConnection

    ''' <summary>
    ''' Written only on the OleDb path of FceMdbInit_Ver when boNEW is False; it then holds the same
    ''' Jet connection string given to con_newOleDb.
    ''' </summary>
    Public stConnectionString_ZalteVikSQLiAktualni As String

    Public ZalteVikSQLiDataSetMAIN As ZalteVikSQLiDataSet


    Public taListMatch As New ZalteVikSQLiDataSetTableAdapters.ListMatchTableAdapter
    Public dtListMatch As New ZalteVikSQLiDataSet.ListMatchDataTable

    ''' <summary>
    ''' Version pairs: each string form maps to its Long form through FceMdb_stVerToLong and back
    ''' through FceMdb_LongToStVer.
    ''' </summary>
    Public stMdbVer_new As String
    Public loMdbVer_new As Long

    Public stMdbVer As String
    Public loMdbVer As Long
    Public stPgmVer As String
    Public loPgmVer As Long

    ''' <summary>
    ''' FceCtiParamVer_shTypKurzuPRV_IdAutBack refills dt_Ver through ta_Ver and reads only its
    ''' first row, and FcePrepisParamVer_shTypKurzuPRV updates through the same adapter.
    ''' </summary>
    Public ta_Ver As New ZalteVikSQLiDataSetTableAdapters._VerTableAdapter
    Public dt_Ver As New ZalteVikSQLiDataSet._VerDataTable

    Public taCurr As New ZalteVikSQLiDataSetTableAdapters.CurrTableAdapter
    Public dtCurr As New ZalteVikSQLiDataSet.CurrDataTable

    Public taBook As New ZalteVikSQLiDataSetTableAdapters.BookTableAdapter
    Public dtBook As New ZalteVikSQLiDataSet.BookDataTable

    Public taExch As New ZalteVikSQLiDataSetTableAdapters.ExchTableAdapter
    Public dtExch As New ZalteVikSQLiDataSet.ExchDataTable

    Public taBookExchOther As New ZalteVikSQLiDataSetTableAdapters.BookExchOtherTableAdapter


    Public taListOdds As New ZalteVikSQLiDataSetTableAdapters.ListOddsTableAdapter
    Public dtListOdds As New ZalteVikSQLiDataSet.ListOddsDataTable

    Public taSureBetsA As New ZalteVikSQLiDataSetTableAdapters.SureBetsATableAdapter
    Public dtSureBetsA As New ZalteVikSQLiDataSet.SureBetsADataTable

    Public taSureBetsB As New ZalteVikSQLiDataSetTableAdapters.SureBetsBTableAdapter
    Public dtSureBetsB As New ZalteVikSQLiDataSet.SureBetsBDataTable

    Public taSureBetsC As New ZalteVikSQLiDataSetTableAdapters.SureBetsCTableAdapter
    Public dtSureBetsC As New ZalteVikSQLiDataSet.SureBetsCDataTable

    Public taSureBetsD As New ZalteVikSQLiDataSetTableAdapters.SureBetsDTableAdapter
    Public dtSureBetsD As New ZalteVikSQLiDataSet.SureBetsDDataTable

    Public taSureBetsAbook As New ZalteVikSQLiDataSetTableAdapters.SureBetsAbookTableAdapter
    Public dtSureBetsAbook As New ZalteVikSQLiDataSet.SureBetsAbookDataTable

    Public taSureBetsBbook As New ZalteVikSQLiDataSetTableAdapters.SureBetsBbookTableAdapter
    Public dtSureBetsBbook As New ZalteVikSQLiDataSet.SureBetsBbookDataTable

    Public taOddsExch As New ZalteVikSQLiDataSetTableAdapters.OddsExchTableAdapter
    Public dtOddsExch As New ZalteVikSQLiDataSet.OddsExchDataTable


    Public taValuBets1Book As New ZalteVikSQLiDataSetTableAdapters.ValuBets1BookTableAdapter
    Public dtValuBets1Book As New ZalteVikSQLiDataSet.ValuBets1BookDataTable

    ''' <summary>
    ''' Encodes up to three dot-separated parts as major*10000 + minor*100 + patch; for example
    ''' "2.15.7" gives 20000 + 1500 + 7 = 21507. Missing parts add nothing, so "3" gives 30000, and
    ''' any part after the third is ignored. The minor and patch parts must stay within 0..99 to
    ''' decode back unchanged: "1.150.0" gives 25000, which FceMdb_LongToStVer turns into "02.50.0".
    ''' </summary>
    Public Function FceMdb_stVerToLong(ByVal stVER As String) As Long

        Dim a_inPoradi As Byte
        Dim a_stPred As String
        Dim a_inPosun As Byte
        Dim a_shHodnota As Short
        Dim a_loVer As Long
        Dim a_boOK As Boolean

        a_loVer = 0
        a_inPoradi = 0

        Do
            ' InStr is 1-based and returns 0 when there is no dot; the position is stored in a
            ' Byte, so a dot beyond position 255 would overflow.
            a_inPosun = InStr(stVER, ".")
            If a_inPosun = 0 Then
                a_stPred = Trim(stVER)
                stVER = ""
            Else
                ' Takes the text before the dot as the current part and keeps the rest after the
                ' dot for the next pass.
                a_stPred = Trim(Mid(stVER, 1, a_inPosun - 1))
                stVER = Mid(stVER, a_inPosun + 1)
            End If
            ' The success flag is not consulted; the part contributes whatever a_shHodnota holds
            ' after the call.
            a_boOK = FceShortTryParseOK(a_stPred, a_shHodnota, 0)

            ' a_inPoradi counts the parts already taken, which chooses the weight of the current
            ' one: 0 gives 10000, 1 gives 100, and later parts count as units.
            Select Case a_inPoradi
                Case 0
                    a_loVer = a_loVer + 10000 * a_shHodnota
                Case 1
                    a_loVer = a_loVer + 100 * a_shHodnota
                Case Else
                    a_loVer = a_loVer + a_shHodnota

            End Select

            ' The loop ends when nothing is left to parse or after the third part; an empty input
            ' still makes one pass with an empty part.
            a_inPoradi = a_inPoradi + 1
        Loop Until Trim(stVER) = "" Or a_inPoradi > 2

        FceMdb_stVerToLong = a_loVer

    End Function

    ''' <summary>
    ''' Inverse of FceMdb_stVerToLong: 21507 \ 10000 = 2 leaves 1507, 1507 \ 100 = 15 leaves 7, so
    ''' the result is "02.15.7". The major part is padded to two digits while the others are not, so
    ''' version strings should be compared in their Long form.
    ''' </summary>
    Public Function FceMdb_LongToStVer(ByVal loVER As Long) As String

        Dim a_inPoradi As Byte
        Dim a_shHodnota As Short
        Dim a_stVer As String

        a_stVer = ""

        For a_inPoradi = 0 To 2
            Select Case a_inPoradi
                Case 0
                    ' Integer division takes the current weight's digit group, and Mod passes the
                    ' remainder on to the next weight.
                    a_shHodnota = loVER \ 10000
                    loVER = loVER Mod 10000
                Case 1
                    a_shHodnota = loVER \ 100
                    loVER = loVER Mod 100
                Case 2
                    a_shHodnota = loVER
            End Select

            ' The first pass starts the string with the padded major part; each later pass appends
            ' "." and the next number.
            a_stVer = IIf(a_inPoradi = 0, Format(a_shHodnota, "00"), a_stVer & "." & CStr(a_shHodnota))

        Next

        FceMdb_LongToStVer = a_stVer

    End Function


    ''' <summary>
    ''' Returns the stVer value from the first row of the _Ver table, or an empty string on any
    ''' failure. stAdresar_DATA is concatenated directly with the file name, so it must end with a
    ''' path separator. On the SQLite path, boNEW has no effect.
    ''' </summary>
    Public Function FceMdbInit_Ver(ByVal boSQ_Lite As Boolean, ByVal boNEW As Boolean, ByVal stAdresar_DATA As String, ByVal stNAME_MDB As String) As String

        'SQLITE
        Dim a_cmdSQLiteSel As SQLiteCommand
        Dim a_adapterSQLite As SQLiteDataAdapter
        Dim a_dtVer As DataTable

        'OLEDB
        Dim a_cmdOleDbSel As Common.DbCommand
        Dim a_adapterOleDb As Common.DbDataAdapter
        Dim a_dtVerOleDb As DataTable

        Dim stConnectionString As String
        ' Starts empty, so every failure path, and a _Ver table with no rows, returns "".
        Dim stVer As String = ""

        Dim a_drVer As DataRow

        Dim stMDB_KLIC As String


        Try


            If boSQ_Lite Then


                a_cmdSQLiteSel = New SQLiteCommand
                a_cmdSQLiteSel.CommandText = "SELECT stVer FROM _Ver"

                ' The database file name has ".MDB" replaced by ".DB" with a case-insensitive
                ' match, so "DATA.mdb" opens "DATA.DB"; a name without that text is used
                ' unchanged.
                stConnectionString = "Provider=SQLite;data source=" & stAdresar_DATA & Replace(stNAME_MDB, ".MDB", ".DB", , , CompareMethod.Text)

                con_newSQLite.ConnectionString = stConnectionString
                a_cmdSQLiteSel.Connection = con_newSQLite

                a_adapterSQLite = New SQLiteDataAdapter
                a_adapterSQLite.SelectCommand = a_cmdSQLiteSel
                a_dtVer = New DataTable()

                Try
                    ' Fill failures on the SQLite path are caught here so that the specific
                    ' message can be shown; the jump then skips the outer handler.
                    a_adapterSQLite.Fill(a_dtVer)
                Catch ex As Exception

                    MsgBox(FceTextJA("NEÚSPĚŠNÉ otevření") & " " & FceTextJA("DATABÁZE") & " !!!" & vbCrLf & "( " & stPathMdb & " - _Ver )", MsgBoxStyle.Critical)
                    If boVyvojProstr Then Stop
                    ' This False is overwritten at DalsiCilus by stVer, which is still empty, so
                    ' the caller receives "".
                    FceMdbInit_Ver = False
                    GoTo DalsiCilus

                End Try


                ' Only the first row is read. A DBNull value in stVer makes the conversion throw,
                ' which lands in the outer Catch.
                For Each a_drVer In a_dtVer.Rows
                    stVer = a_drVer.Item("stVer")

                    Exit For
                Next

            Else

                a_cmdOleDbSel = New OleDb.OleDbCommand
                con_newOleDb = New OleDb.OleDbConnection
                a_cmdOleDbSel.CommandText = "SELECT stVer FROM _Ver"

                stMDB_KLIC = "325149"

                stMDB_KLIC = "He" & Mid(stMDB_KLIC, 4, 3) & Mid(stMDB_KLIC, 1, 3)

                ' PRO PEVNY PODPIS U DAT je definovan pevny podpis v...
                ' sub 'Public Function FceMdbInit_Ver'....
                ' MAX DELKA 12 ZNAKU


                If boVyvojProstr Then

                    ' Both branches build the same Jet 4.0 connection string with a database
                    ' password, so boVyvojProstr makes no difference here.
                    stConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & stAdresar_DATA & stNAME_MDB & ";Jet OLEDB:Database Password=" & stMDB_KLIC

                Else

                    stConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & stAdresar_DATA & stNAME_MDB & ";Jet OLEDB:Database Password=" & stMDB_KLIC

                End If

                ' Only the boNEW path actually queries the OleDb database for its version.
                If boNEW Then
                    con_newOleDb.ConnectionString = stConnectionString
                    a_cmdOleDbSel.Connection = con_newOleDb

                    a_adapterOleDb = New OleDb.OleDbDataAdapter
                    a_adapterOleDb.SelectCommand = a_cmdOleDbSel
                    a_dtVerOleDb = New DataTable()
                    a_adapterOleDb.Fill(a_dtVerOleDb)

                    For Each a_drVer In a_dtVerOleDb.Rows
                        stVer = a_drVer.Item("stVer")

                        Exit For
                    Next

                Else

                    ' Without boNEW, the string is only recorded for later use and placed on
                    ' con_newOleDb; no query runs, so the function returns "".
                    stConnectionString_ZalteVikSQLiAktualni = stConnectionString

                    a_cmdOleDbSel.Connection = con_newOleDb

                    con_newOleDb.ConnectionString = stConnectionString

                End If

            End If

            ' MDB nelze otevrit - spatna verze Microsoft.Jet.OLEDB

        Catch ex As Exception

            ' Catches any failure not handled earlier, such as the Jet provider being unavailable
            ' or a failed OleDb Fill; the caller still receives whatever stVer held.
            MsgBox(FceTextJA("NEÚSPĚŠNÉ otevření") & " " & FceTextJA("DATABÁZE") & " " & vbCrLf & stAdresar_DATA & stNAME_MDB, MsgBoxStyle.Critical)

        End Try

DalsiCilus:

        FceMdbInit_Ver = stVer

    End Function

    ''' <summary>
    ''' Reads the first _Ver row: inTypKurzuPrv is returned through shTypKurzu_PRV, and the row's
    ''' idAut is the function result. If the fill fails, the table is empty (Rows(0) throws) or a
    ''' column is null, both outputs become -1.
    ''' </summary>
    Public Function FceCtiParamVer_shTypKurzuPRV_IdAutBack(ByRef shTypKurzu_PRV As Short) As Long

        Dim a_loIdAut_BACK As Long = -1

        Try


            ta_Ver.Fill(dt_Ver)


            Dim a_RowVer As ZalteVikSQLiDataSet._VerRow
            a_RowVer = dt_Ver.Rows(0)

            shTypKurzu_PRV = a_RowVer.inTypKurzuPrv
            a_loIdAut_BACK = a_RowVer.idAut

        Catch ex2 As Exception

            If boVyvojProstr Then Stop

            shTypKurzu_PRV = -1

        End Try

        Return a_loIdAut_BACK

    End Function

    ''' <summary>
    ''' Writes shTypKurzu_PRV into the _Ver row whose idAut is lo_IdAUT (1 by default). The result
    ''' is False only when the query throws; an update that matches no row still returns True,
    ''' because the affected count is not checked.
    ''' </summary>
    Public Function FcePrepisParamVer_shTypKurzuPRV(ByVal shTypKurzu_PRV As Short, Optional ByVal lo_IdAUT As Long = 1) As Boolean

        Dim a_TRUE As Boolean = True

        Try
            ta_Ver.UpdateQuerySETinTypKurzuPrvWHEREidAutEQ(shTypKurzu_PRV, lo_IdAUT)

        Catch ex2 As Exception

            If boVyvojProstr Then Stop

            a_TRUE = False

        End Try

        Return a_TRUE

    End Function

    ''' <summary>
    ''' Looks for a key file named BO?????X.TXT and validates it. The result is True only when the
    ''' content checks pass, the EndDate parses and has not passed; every other path leaves the
    ''' default False. stSPEC_KEYback receives the full path of the file found, or the search
    ''' pattern when none exists.
    ''' </summary>
    Public Function FceTestCtiKey_Regis(ByRef stSPEC_KEYback As String) As Boolean

        Dim boOK As Boolean

        Dim boErrInpKey As Boolean = False

        ' The shared registration flags are reset first, so a failed or absent key never leaves
        ' the state of an earlier call behind.
        daEndDateREG = Nothing
        boSpeckeyREGerr = False
        boEndDateREGok = True
        boEndDateREGexp = False

        Dim stUserC_3 As String = ""
        Dim stUserC_4 As String = ""
        Dim stUserC_5 As String = ""
        Dim stUserC_6 As String = ""
        Dim stUserC_7 As String = ""

        Dim stZac As String = ""
        Dim stKon As String = ""

        boRegistUziv = False
        stUzivatelREG = FceTextJA("NEREGISTROVÁN")

        Dim stSPEC_KEY As String

        If boVyvojProstr Then
            stSPEC_KEY = "D:\ZalteVik\ZalteVik\BO?????X.TXT"
            stSPEC_KEYback = stSPEC_KEY
            ' Dir returns the name of the first matching file only (each ? matches one character),
            ' or "" when none exists; with several key files, only that first one is checked.
            stSPEC_KEY = Dir(stSPEC_KEY)

            If stSPEC_KEY <> "" Then
                stSPEC_KEY = "D:\ZalteVik\ZalteVik\" & stSPEC_KEY
                stSPEC_KEYback = stSPEC_KEY
            End If

        Else
            stSPEC_KEY = stAdr_Prog & "\BO?????X.TXT"
            stSPEC_KEYback = stSPEC_KEY
            stSPEC_KEY = Dir(stSPEC_KEY)

            If stSPEC_KEY <> "" Then
                stSPEC_KEY = stAdr_Prog & "\" & stSPEC_KEY
                stSPEC_KEYback = stSPEC_KEY
            End If

        End If


        ' With no key file, the user stays NEREGISTROVÁN and the function returns False.
        If stSPEC_KEY <> "" Then


            ' The checks below run only when FceNactiBOtxt returns False with boErrInpKey set; any
            ' other outcome leaves the function False.
            If Not FceNactiBOtxt(stSPEC_KEY, stNumKeyTxt5, stUserC_3, stUserC_4, stUserC_5, stUserC_6, stUserC_7, boErrInpKey) Then


                If boErrInpKey Then

                    ' Here boOK works as an error flag: it starts False, and any failed comparison
                    ' below sets it True.
                    boOK = False


                    ' Each SubKont call fills one ...KontRet field and returns a start and end
                    ' string in stZac and stKon. These are compared with stored ...KontZac and
                    ' ...KontKon fields. Because stZac and stKon are reused by every call, each
                    ' comparison must follow its own call directly.
                    Call SubKont(0, stNumKeyTxt5, stZac, stNultyKontRet, stKon)


                    If stZac <> stOsmyKontZac Or stKon <> stTretiKontKon Then
                        boOK = True
                        If boVyvojProstr Then Stop
                    End If


                    Call SubKont(1, stNumKeyTxt5, stZac, stPrvniKontRet, stKon)

                    If stZac <> stNultyKontZac Or stKon <> stCtvrtyKontKon Then
                        boOK = True
                        If boVyvojProstr Then Stop
                    End If


                    Call SubKont(2, stNumKeyTxt5, stZac, stDruhaKontRet, stKon)

                    If stZac <> stPrvniKontZac Or stKon <> stPataKontKon Then
                        boOK = True
                        If boVyvojProstr Then Stop
                    End If


                    Call SubKont(3, stNumKeyTxt5, stZac, stTretiKontRet, stKon)

                    If stZac <> stDruhaKontZac Or stKon <> stSesteKontKon Then
                        boOK = True
                        If boVyvojProstr Then Stop
                    End If


                    Call SubKont(4, stNumKeyTxt5, stZac, stCtvrtyKontRet, stKon)

                    If stZac <> stTretiKontZac Or stKon <> stSedmyKontKon Then
                        boOK = True
                        If boVyvojProstr Then Stop
                    End If


                    Call SubKont(5, stNumKeyTxt5, stZac, stPataKontRet, stKon)

                    If stZac <> stCtvrtyKontZac Or stKon <> stOsmyKontKon Then
                        boOK = True
                        If boVyvojProstr Then Stop
                    End If


                    Call SubKont(6, stNumKeyTxt5, stZac, stSesteKontRet, stKon)

                    If stZac <> stPataKontZac Or stKon <> stNultyKontKon Then
                        boOK = True
                        If boVyvojProstr Then Stop
                    End If


                    Call SubKont(7, stNumKeyTxt5, stZac, stSedmyKontRet, stKon)

                    If stZac <> stSesteKontZac Or stKon <> stPrvniKontKon Then
                        boOK = True
                        If boVyvojProstr Then Stop
                    End If


                    Call SubKont(8, stNumKeyTxt5, stZac, stOsmyKontRet, stKon)

                    If stZac <> stSedmyKontZac Or stKon <> stDruhaKontKon Then
                        boOK = True
                        If boVyvojProstr Then Stop
                    End If


                    ' Any mismatch marks the key as wrong; answering Yes ends the whole program
                    ' with End, while No continues with the function returning False.
                    If boOK Then
                        boSpeckeyREGerr = True
                        If vbYes = MsgBox(FceTextJA("Soubor s klíčem") & " " & stSPEC_KEY & " " & FceTextJA("má NESPRÁVNÝ OBSAH !!!") & vbCrLf & FceTextJA("SKONČIT ( Ano / Ne )") & " ???", vbCritical + vbYesNo + vbQuestion) Then
                            End
                        End If
                    Else

                        Dim stTRET As String
                        Dim stCTVR As String
                        ' The user name shown is the two Ret values joined with ", " when both are
                        ' present, or whichever one is not blank; for example "A" and "B" give "A,
                        ' B".
                        stTRET = Trim(stTretiKontRet)
                        stCTVR = Trim(stCtvrtyKontRet)

                        If Trim(stTRET) = "" Then
                            stUzivatelREG = stCTVR
                        ElseIf Trim(stCTVR) = "" Then
                            stUzivatelREG = stTRET
                        Else
                            stUzivatelREG = stTRET & ", " & stCTVR
                        End If


                        Dim a_loZac As Long = 1
                        Dim a_st As String
                        ' The expiry date is the text between "EndDate :" and the next ";" in
                        ' stSesteKontRet.
                        a_st = Trim(StringBetween12(a_loZac, stSesteKontRet, "EndDate :", ";", False))

                        ' An empty EndDate leaves daEndDateREG at Nothing, which is Date.MinValue,
                        ' while boEndDateREGok stays True. The expiry test below then sees today
                        ' as later than that, so a key without an EndDate is treated as expired.
                        If a_st = "" Then

                        Else
                            boEndDateREGok = False
                            Try
                                ' The first attempt parses with CDate under the current culture.
                                daEndDateREG = CDate(a_st)
                                boEndDateREGok = True
                            Catch ex As Exception

                            End Try

                            If boEndDateREGok = False Then
                                Try
                                    ' The fallback swaps the first two two-character fields and
                                    ' joins them with "#", so text of the form dd.mm.yyyy becomes
                                    ' mm#dd#yyyy before it is parsed again.
                                    a_st = Mid(a_st, 4, 2) & "#" & Mid(a_st, 1, 2) & "#" & Mid(a_st, 7)
                                    daEndDateREG = CDate(a_st)
                                    boEndDateREGok = True
                                Catch ex As Exception

                                End Try
                            End If


                            If boEndDateREGok = False Then
                                If vbYes = MsgBox(FceTextJA("Soubor s klíčem") & " " & stSPEC_KEY & " " & FceTextJA("má NESPRÁVNÉ EndDate !!!") & vbCrLf & FceTextJA("SKONČIT ( Ano / Ne )") & " ???", vbCritical + vbYesNo + vbQuestion) Then
                                    End
                                End If
                            End If
                        End If

                        boProfi = False
                        If boEndDateREGok Then

                            ' PROFI is set only when the date is valid, by a case-insensitive
                            ' search for "PROFI : Y" anywhere in the same text.
                            boProfi = InStr(stSesteKontRet, "PROFI : Y", CompareMethod.Text) <> 0

                        End If


                        If boEndDateREGok Then

                            ' Only the date parts are compared, so a key stays valid through the
                            ' whole of its EndDate day and counts as expired from the next day on.
                            Dim daDnesDate As Date = Now.Date
                            Dim daKey As Date = daEndDateREG.Date

                            boEndDateREGexp = False

                            If daDnesDate > daKey Then
                                boEndDateREGexp = True
                                If vbYes = MsgBox(FceTextJA("Soubor s klíčem") & " " & stSPEC_KEY & " " & FceTextJA("PŘEKROČENO EndDate !!!") & vbCrLf & FceTextJA("SKONČIT ( Ano / Ne )") & " ???", vbCritical + vbYesNo + vbQuestion) Then
                                    End
                                End If
                            End If


                        End If


                    End If

                    ' True requires all three conditions: no content error, a usable date and no
                    ' expiry.
                    If Not boSpeckeyREGerr Then
                        If boEndDateREGok Then
                            If Not boEndDateREGexp Then
                                FceTestCtiKey_Regis = True
                            End If
                        End If
                    End If

                End If

            End If

        End If


    End Function

    ''' <summary>
    ''' Downloads the match list and merges it into ListMatch, counting new, changed, finished,
    ''' faulty and removed matches. A future local match of the chosen sport group (HOC when boHOC,
    ''' all others otherwise) that is missing from the download is deleted with its odds.
    ''' boERR_DownLoad_BACK is cleared on entry and passed to FceInitCti_ListMatch to fill.
    ''' </summary>
    Public Sub SubDownload_ZalteVikLIMA_Click(ByVal boHOC As Boolean, ByVal prgProgress_BAR As ProgressBar, ByVal FRM As Form, ByRef boERR_DownLoad_BACK As Boolean, ByVal ME_ZalteVikSQLiDataSet As ZalteVikSQLiDataSet, ByVal ListMatch_TableADAPTER As ZalteVikSQLiDataSetTableAdapters.ListMatchTableAdapter, ByVal OddsExch_TableADAPTER As ZalteVikSQLiDataSetTableAdapters.OddsExchTableAdapter, Optional ByVal ListOdds_TableADAPTER As ZalteVikSQLiDataSetTableAdapters.ListOddsTableAdapter = Nothing)

        Dim stRadkyPol As String = ""
        Dim stRadkyBody As String = ""
        Dim a_Radky_Body() As String
        Dim a_Pole() As String

        Dim boChyba As Boolean
        Dim boExistuje As Boolean
        Dim boBFprosinec27 As Boolean

        Dim daDateTimeMatchGMT As Date
        Dim daDateTimeMatchUser As Date

        Dim jko_Radek As Long
        Dim loUBoundRadky As Long
        Dim jko_Pole As Long
        Dim loUBoundPole As Long
        Dim loID_AUT As Long
        Dim loPocRadku As Long
        Dim jko As Long

        Dim loPocZapasNOVE As Long
        Dim loPocZapasZMENENE As Long
        Dim loPocZapasCHYBNE As Long
        Dim loPocZapasUKONCENE As Long
        Dim loPocZapasZRUSENE As Long

        Dim shPos_Vs As Short
        Dim shPrio As Short

        Dim stPW As String
        Dim stCSN As String = ""
        Dim stID_champ As String = ""
        Dim stSport3 As String = ""
        Dim stKodSta3 As String = ""
        Dim stKodSou5 As String = ""
        Dim stKodWom3 As String = ""
        Dim stDatumCasGMT As String = ""
        Dim stLeague50 As String = ""
        Dim stMatch50 As String = ""
        Dim stStates19 As String = ""
        Dim stZkrDom5 As String = ""
        Dim stZkrHos5 As String = ""
        Dim stGF As String = ""

        Dim stSeznam_ID_Zapas As String
        Dim stSpo3Sta3Sou5Wom3 As String
        Dim stText_ZkrDOMACI As String
        Dim stText_ZkrHOSTE As String
        Dim stHoste As String

        ' Offset from GMT to user time: shTimeZone plus one hour in summer time; for example, a
        ' zone of 1 with summer time gives 2 hours, so 18:00 GMT becomes 20:00.
        Dim loMON_UserTime_GMT_LIMA As TimeSpan = TimeSpan.FromHours(shTimeZone + IIf(boLetniCas, 1, 0))
        ' Grace period: a match whose user time is more than three hours before now counts as
        ' finished and is not stored.
        Dim loHOurGMTgtm0 As TimeSpan = TimeSpan.FromHours(3)

        boERR_DownLoad_BACK = False

        Dim a_Match_LIMA_ROW As ZalteVikSQLiDataSet.ListMatchRow

        Dim boZmena As Boolean
        Dim daPuv_GMT As Date
        Dim daPuv_User As Date
        Dim shPrio_Puv As Short
        Dim stCSN_Puv As String
        Dim stHoste_Puv As String
        Dim stKodSou5_Puv As String
        Dim stSport3_Puv As String
        Dim stKodSta3_Puv As String
        Dim stKodWom3_Puv As String
        Dim stLeague50_Puv As String
        Dim stMatch50_Puv As String
        Dim stSpo3Sta3Sou5Wom3_Puv As String
        Dim stStates19_Puv As String
        Dim stZkrDom5_Puv As String
        Dim stZkrHos5_Puv As String

        Dim a_dtListMatchPodle_StIdentID_EQ As ZalteVikSQLiDataSet.ListMatchDataTable
        Dim a_rowListMatch As ZalteVikSQLiDataSet.ListMatchRow

dalsicilus:
        ' On a failed download, Yes retries from dalsicilus; any other answer leaves without the
        ' summary message.
        If FceInitCti_ListMatch(boHOC, stRadkyPol, stRadkyBody, boERR_DownLoad_BACK) <> True Then
            If vbYes <> MsgBox(FceTextJA("NEÚSPĚŠNÝ DOWNLOAD") & " " & FceTextJA("seznamu zápasů") & " - " & FceTextJA("Opakovat A/N") & " ???", vbYesNo) Then
                GoTo konecsubVŮBEC
            Else
                GoTo dalsicilus
            End If
        End If

        ListMatch_TableADAPTER.Fill(ME_ZalteVikSQLiDataSet.ListMatch)

        stSeznam_ID_Zapas = "|"
        For Each a_Match_LIMA_ROW In ME_ZalteVikSQLiDataSet.ListMatch

            stSport3 = a_Match_LIMA_ROW.stSport3

            ' And binds tighter than Or, so this reads (boHOC And HOC) Or (Not boHOC And not HOC),
            ' choosing the sport group for deletion.
            If boHOC And stSport3 = "HOC" Or Not boHOC And stSport3 <> "HOC" Then

                daDateTimeMatchUser = a_Match_LIMA_ROW.daDateTimeMatchUser
                ' Only matches still in the future are candidates for deletion; past ones are left
                ' alone.
                If daDateTimeMatchUser > Now Then
                    stID_champ = a_Match_LIMA_ROW.stEvent_ID
                    stSeznam_ID_Zapas = stSeznam_ID_Zapas & stID_champ & "|"
                End If


            End If

        Next


        boBFprosinec27 = False

        loPocZapasNOVE = 0
        loPocZapasZMENENE = 0
        loPocZapasCHYBNE = 0
        loPocZapasUKONCENE = 0
        loPocZapasZRUSENE = 0

        stRadkyBody = Replace(stRadkyBody, vbCrLf, vbLf)

        If stRadkyBody = "" Then

            MsgBox(FceTextJA("Seznam") & " " & FceTextJA("zápasů") & " " & FceTextJA("je prázdný").ToUpper & " !!!", MsgBoxStyle.Critical)

        Else

            a_Radky_Body = stRadkyBody.Split(CChar(vbLf))
            loUBoundRadky = UBound(a_Radky_Body)

            If loUBoundRadky < 0 Then

                MsgBox(FceTextJA("Seznam") & " " & FceTextJA("zápasů") & " " & FceTextJA("je prázdný").ToUpper & " !!!", MsgBoxStyle.Critical)

            Else

                loPocRadku = loUBoundRadky + 1
                prgProgress_BAR.BringToFront()
                ' Value is set to index + 1, so it reaches Maximum exactly on the last line;
                ' DoEvents below lets the bar repaint during the loop.
                prgProgress_BAR.Maximum = loPocRadku
                prgProgress_BAR.Value = 0

                For jko_Radek = 0 To loUBoundRadky

                    prgProgress_BAR.Value = jko_Radek + 1
                    System.Windows.Forms.Application.DoEvents()

                    boChyba = False

                    If a_Radky_Body(jko_Radek) <> "" Then

                        stRadkyBody = a_Radky_Body(jko_Radek)
                        a_Pole = stRadkyBody.Split(";"c)
                        loUBoundPole = UBound(a_Pole)

                        ' Field layout: 0 event ID, 1 sport, 2 to 4 codes, 5 type and priority, 6
                        ' GMT date-time, 7 league, 8 match text, and optional 9 to 11 states and
                        ' home and away abbreviations.
                        For jko_Pole = 0 To loUBoundPole
                            Select Case jko_Pole
                                Case 0
                                    stID_champ = a_Pole(0)
                                Case 1
                                    stSport3 = a_Pole(1).ToUpper
                                    If InStr("|FOO|HOC|", "|" & stSport3 & "|") = 0 Then
                                        boChyba = True
                                        GoTo DalsiRadek
                                    End If
                                Case 2
                                    stKodSta3 = a_Pole(2)
                                Case 3
                                    stKodSou5 = a_Pole(3)
                                Case 4
                                    stKodWom3 = a_Pole(4)
                                Case 5
                                    stPW = a_Pole(5)
                                    ' Field 5 needs at least two characters: the first must be S
                                    ' or C and the second a digit 0 to 5. For example, "C3" gives
                                    ' stCSN "C" and shPrio 3, while "X3" or "C7" is rejected.
                                    If stPW.Length < 2 Then
                                        boChyba = True
                                        GoTo DalsiRadek
                                    End If
                                    stCSN = Mid(stPW, 1, 1).ToUpper
                                    FceShortTryParseOK(Mid(stPW, 2, 1), shPrio, -1)
                                    boChyba = shPrio < 0 Or shPrio > 5 Or stCSN <> "S" And stCSN <> "C"
                                    If boChyba Then GoTo DalsiRadek
                                Case 6
                                    stDatumCasGMT = a_Pole(6)
                                Case 7
                                    stLeague50 = a_Pole(7)
                                Case 8
                                    stMatch50 = a_Pole(8)
                                Case 9
                                    stStates19 = a_Pole(9)
                                Case 10
                                    stZkrDom5 = a_Pole(10)
                                Case 11
                                    stZkrHos5 = a_Pole(11)
                                Case Else
                                    If boVyvojProstr Then Stop
                            End Select
                        Next

                        ' Missing optional fields are cleared so that values from the previous
                        ' line do not carry over; fewer than nine fields make the line faulty.
                        If loUBoundPole < 11 Then stZkrHos5 = ""
                        If loUBoundPole < 10 Then stZkrDom5 = ""
                        If loUBoundPole < 9 Then stStates19 = ""
                        If loUBoundPole < 8 Then boChyba = True

                        If boChyba Then GoTo DalsiRadek

                        Try
                            ' CDate parses with the current culture, and a failure marks the line
                            ' faulty.
                            daDateTimeMatchGMT = CDate(stDatumCasGMT)
                        Catch ex As Exception
                            If boVyvojProstr Then Stop
                            boChyba = True
                        End Try

                        If boChyba Then GoTo DalsiRadek

                        daDateTimeMatchUser = daDateTimeMatchGMT + loMON_UserTime_GMT_LIMA

                        ' Finished matches are only counted: they are neither inserted nor removed
                        ' from the deletion list, so an existing local copy of such a match is
                        ' deleted later if it is still in the future.
                        If daDateTimeMatchUser < Now - loHOurGMTgtm0 Then

                            loPocZapasUKONCENE = loPocZapasUKONCENE + 1

                        Else

                            ' The home and away teams are split at " v " (case-insensitive) or
                            ' else at " @ ", both three characters long. "Alpha v Beta" finds
                            ' position 6, giving "Alpha" and, from position 9, "Beta".
                            shPos_Vs = InStr(stMatch50, " v ", CompareMethod.Text)
                            If shPos_Vs = 0 Then
                                shPos_Vs = InStr(stMatch50, " @ ")
                            End If

                            If shPos_Vs = 0 Then
                                boChyba = True
                            Else

                                stText_ZkrDOMACI = modSearchCom.FceUCaseNahradDiakritOdd(Trim(Mid(stMatch50, 1, shPos_Vs - 1)))
                                stHoste = Trim(Mid(stMatch50, shPos_Vs + 3))
                                stText_ZkrHOSTE = modSearchCom.FceUCaseNahradDiakritOdd(stHoste)

                                If stText_ZkrDOMACI = "" Or stText_ZkrHOSTE = "" Then
                                    boChyba = True
                                Else

                                    ' Abbreviations are derived with FceSpoStaSouTeamTo_Zkr5 only
                                    ' when the download left them blank.
                                    If stZkrDom5 = "" Then
                                        stZkrDom5 = FceSpoStaSouTeamTo_Zkr5(boHOC, stKodSta3, stKodSou5, stKodWom3, stText_ZkrDOMACI, stGF, stGF)
                                    End If
                                    If stZkrHos5 = "" Then
                                        stZkrHos5 = FceSpoStaSouTeamTo_Zkr5(boHOC, stKodSta3, stKodSou5, stKodWom3, stText_ZkrHOSTE, stGF, stGF)
                                    End If

                                    ' The away team name is cut to 20 characters to fit
                                    ' stHosteSort20.
                                    stHoste = Mid(stHoste, 1, 20)

                                    stSpo3Sta3Sou5Wom3 = stSport3 & "|" & stKodSta3 & "|" & stKodSou5 & "|" & stKodWom3

                                    Try
                                        ' A failed lookup is treated like a missing match, so the
                                        ' line is inserted as new.
                                        loID_AUT = ListMatch_TableADAPTER.ScalarQuery_IdAutWhereStEventID_EQ(stID_champ)
                                    Catch ex As Exception
                                        loID_AUT = 0
                                    End Try

                                    boExistuje = loID_AUT > 0

                                    If Not boExistuje Then

                                        loPocZapasNOVE = loPocZapasNOVE + 1
                                        ' New rows store the source tag "BF", a zero in the
                                        ' numeric fields and an empty string, and boBFprosinec27,
                                        ' which is always False here.
                                        ListMatch_TableADAPTER.InsertQuery(stID_champ, stSport3, stKodSta3, stKodSou5, stKodWom3, stCSN, shPrio, stStates19, stLeague50, stSpo3Sta3Sou5Wom3, daDateTimeMatchGMT, daDateTimeMatchUser, stMatch50, 0D, "", stZkrDom5, stZkrHos5, 0, "BF", False, stHoste, boBFprosinec27)

                                    Else

                                        ' Removing "|id|" and putting back "|" takes out exactly
                                        ' that ID; for example, removing 12 from "|12|123|" leaves
                                        ' "|123|".
                                        stSeznam_ID_Zapas = Replace(stSeznam_ID_Zapas, "|" & stID_champ & "|", "|")

                                        a_dtListMatchPodle_StIdentID_EQ = New ZalteVikSQLiDataSet.ListMatchDataTable
                                        ' Every local row with this event ID is compared field by
                                        ' field, and each changed row is counted separately.
                                        ListMatch_TableADAPTER.FillByStIdentID_EQ(a_dtListMatchPodle_StIdentID_EQ, stID_champ)

                                        For Each a_rowListMatch In a_dtListMatchPodle_StIdentID_EQ

                                            loID_AUT = a_rowListMatch.idAut
                                            boZmena = False

                                            stSport3_Puv = a_rowListMatch.stSport3
                                            If stSport3_Puv <> stSport3 Then
                                                a_rowListMatch.stSport3 = stSport3
                                                boZmena = True
                                            End If

                                            stStates19_Puv = a_rowListMatch.stStates19
                                            If stStates19_Puv <> stStates19 Then
                                                a_rowListMatch.stStates19 = stStates19
                                                boZmena = True
                                            End If

                                            stLeague50_Puv = a_rowListMatch.stLeague50
                                            If stLeague50_Puv <> stLeague50 Then
                                                a_rowListMatch.stLeague50 = stLeague50
                                                boZmena = True
                                            End If

                                            stSpo3Sta3Sou5Wom3_Puv = a_rowListMatch.stSpo3Sta3Sou5Wom3
                                            If stSpo3Sta3Sou5Wom3_Puv <> stSpo3Sta3Sou5Wom3 Then
                                                a_rowListMatch.stSpo3Sta3Sou5Wom3 = stSpo3Sta3Sou5Wom3
                                                boZmena = True
                                            End If

                                            daPuv_GMT = a_rowListMatch.daDateTimeMatchGMT
                                            If daPuv_GMT <> daDateTimeMatchGMT Then
                                                a_rowListMatch.daDateTimeMatchGMT = daDateTimeMatchGMT
                                                boZmena = True
                                            End If

                                            daPuv_User = a_rowListMatch.daDateTimeMatchUser
                                            If daPuv_User <> daDateTimeMatchUser Then
                                                a_rowListMatch.daDateTimeMatchUser = daDateTimeMatchUser
                                                boZmena = True
                                            End If

                                            stMatch50_Puv = a_rowListMatch.stMatch50
                                            If stMatch50_Puv <> stMatch50 Then
                                                a_rowListMatch.stMatch50 = stMatch50
                                                boZmena = True
                                            End If

                                            stKodSou5_Puv = a_rowListMatch.stKodSou5
                                            If stKodSou5_Puv <> stKodSou5 Then
                                                a_rowListMatch.stKodSou5 = stKodSou5
                                                boZmena = True
                                            End If

                                            stKodSta3_Puv = a_rowListMatch.stKodSta3
                                            If stKodSta3_Puv <> stKodSta3 Then
                                                a_rowListMatch.stKodSta3 = stKodSta3
                                                boZmena = True
                                            End If

                                            stKodWom3_Puv = a_rowListMatch.stKodWom3
                                            If stKodWom3_Puv <> stKodWom3 Then
                                                a_rowListMatch.stKodWom3 = stKodWom3
                                                boZmena = True
                                            End If

                                            stZkrDom5_Puv = a_rowListMatch.stZkrDom5
                                            If stZkrDom5_Puv <> stZkrDom5 Then
                                                a_rowListMatch.stZkrDom5 = stZkrDom5
                                                boZmena = True
                                            End If

                                            stZkrHos5_Puv = a_rowListMatch.stZkrHos5
                                            If stZkrHos5_Puv <> stZkrHos5 Then
                                                a_rowListMatch.stZkrHos5 = stZkrHos5
                                                boZmena = True
                                            End If

                                            shPrio_Puv = a_rowListMatch.shPrio
                                            If shPrio_Puv <> shPrio Then
                                                a_rowListMatch.shPrio = shPrio
                                                boZmena = True
                                            End If

                                            stCSN_Puv = a_rowListMatch.stCSN
                                            If stCSN_Puv <> stCSN Then
                                                a_rowListMatch.stCSN = stCSN
                                                boZmena = True
                                            End If

                                            stHoste_Puv = a_rowListMatch.stHosteSort20
                                            If stHoste_Puv <> stHoste Then
                                                a_rowListMatch.stHosteSort20 = stHoste
                                                boZmena = True
                                            End If

                                            ' Changes are written by UpdateQuery_WHEREidAut; the
                                            ' assignments above only change the temporary table. A
                                            ' failed update is counted as faulty instead of
                                            ' changed.
                                            If boZmena Then
                                                Try
                                                    ListMatch_TableADAPTER.UpdateQuery_WHEREidAut(stID_champ, stSport3, stKodSta3, stKodSou5, stKodWom3, stLeague50, stSpo3Sta3Sou5Wom3, daDateTimeMatchGMT, daDateTimeMatchUser, stMatch50, stZkrDom5, stZkrHos5, "Bf", shPrio, stCSN, stStates19, stHoste, boBFprosinec27, loID_AUT)
                                                    loPocZapasZMENENE = loPocZapasZMENENE + 1
                                                Catch ex As Exception
                                                    loPocZapasCHYBNE = loPocZapasCHYBNE + 1
                                                End Try
                                            End If

                                        Next

                                    End If

                                End If

                            End If

                        End If

' Every rejected line is counted once here, including those reached by a direct jump from parsing.
DalsiRadek:
                        If boChyba Then
                            loPocZapasCHYBNE = loPocZapasCHYBNE + 1
                            If boVyvojProstr Then Stop
                        End If

                    End If

                Next


                If stSeznam_ID_Zapas <> "" Then


                    ' The leading delimiter is dropped, so extraction starts at the first ID.
                    If Mid(stSeznam_ID_Zapas, 1, 1) = "|" Then
                        stSeznam_ID_Zapas = Mid(stSeznam_ID_Zapas, 2)
                    End If
                    jko = 1

                    ' The loop relies on StringTo moving jko past each extracted ID up to the next
                    ' "|".
                    Do While jko < stSeznam_ID_Zapas.Length

                        stID_champ = StringTo(jko, stSeznam_ID_Zapas, "|")

                        If stID_champ <> "" Then

                            ' The ID is looked up again because only idAut identifies the row for
                            ' the deletes.
                            loID_AUT = ListMatch_TableADAPTER.ScalarQuery_IdAutWhereStEventID_EQ(stID_champ)

                            If loID_AUT > 0 Then

                                Try

                                    ' Only a successful delete is counted as removed; a failure is
                                    ' ignored outside the debugger.
                                    ListMatch_TableADAPTER.DeleteQuery_idAutEQ_OR_daDateTimeMatchUserLT(loID_AUT, Date.MinValue)
                                    loPocZapasZRUSENE = loPocZapasZRUSENE + 1


                                Catch ex1 As Exception

                                    If boVyvojProstr Then Stop

                                End Try

                                Try
                                    ' Odds rows are removed by match idAut, and ListOdds rows by
                                    ' event ID only when that adapter is supplied; failures in
                                    ' either are ignored.
                                    OddsExch_TableADAPTER.DeleteQuery_idAutListMatchEQ(loID_AUT)
                                Catch ex As Exception

                                End Try

                                If Not ListOdds_TableADAPTER Is Nothing Then
                                    Try
                                        ListOdds_TableADAPTER.DeleteQueryWhere_stEventIdEQ(stID_champ)
                                    Catch ex As Exception

                                    End Try
                                End If


                            End If

                        End If

                    Loop


                End If
                prgProgress_BAR.SendToBack()

                System.Windows.Forms.Application.DoEvents()


                ' Refreshes the sorted match table on frmMDIseznZapa before the calling form is
                ' repainted.
                frmMDIseznZapa.SubFillSortedTable()

                Call FRM.Refresh()

            End If

        End If

        ' The summary is shown after every completed run, even when the list was empty and all
        ' counts are zero.
        Call MsgBox(FceTextJA("Download").ToUpper & " " & FceTextJA("seznamu zápasů") & " " & FceTextJA("BYL DOKONČEN") & vbCrLf & "( " & FceTextJA("DOPLNĚNO ZÁPASŮ") & " : " & loPocZapasNOVE & ", " & FceTextJA("PŘEPSÁNO ZÁPASŮ") & " : " & loPocZapasZMENENE & ", " & FceTextJA("ZRUŠENO ZÁPASŮ") & " : " & loPocZapasZRUSENE & ", " & FceTextJA("UKONČENÝCH ZÁPASŮ") & " : " & loPocZapasUKONCENE & ", " & FceTextJA("CHYBNÝCH ZÁPASŮ") & " : " & loPocZapasCHYBNE & " )", MsgBoxStyle.Information)

konecsubVŮBEC:

    End Sub


End Module
