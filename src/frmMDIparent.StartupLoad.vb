Imports System.IO

Partial Public Class frmMDIparent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole startup before the window is shown. Every End in it terminates the process at
    ''' once, so each step after an End relies on the checks before it having passed. The form stays
    ''' hidden until the last lines, and it becomes visible only when no command-line tool has taken
    ''' over.
    ''' </summary>
    Private Sub frmMDIparent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim boAktuVer As Boolean
        Dim boVstupniSoubor As Boolean
        Dim boVerzeVystup As Boolean
        Dim msgBoxRes As MsgBoxResult
        Dim stText As String

        ' The same source value is passed to SubMenuSourceUncheckAll further down, so it has to be
        ' set before that call.
        frmZalteVikDown.byZalteVik0_Turbo1SpoPun2 = 1
        frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_SportsPunter
        frmLogin.boLoginOK = False

        boStopGlobal = False

        ' The window stays hidden through every check and is made visible only at the label
        ' cintinuePRV.
        Me.Visible = False

        ' boJen1Form stays True for the whole startup and is set back to False just before the
        ' window appears.
        boJen1Form = True

        SubInitArInd09_18()

        ' The date string is converted using the current culture, and a failure is swallowed.
        ' boVyvojProstr is only assigned further down, so at this point it still holds whatever
        ' value it had before.
        Try
            daDateMinValue1 = "01.01.1901"
        Catch ex As Exception
            If boVyvojProstr Then Stop
        End Try

        WindowState = FormWindowState.Normal
        MinimumSize = New Size(inFrmMDIparentMinSizeWidth, inFrmMDIparentMinSizeHeight)

        ' Called before the time-zone lines below, which read shTimeZone and boLetniCas.
        SubCtiNastavRegistryAndProg()

        SubMenuTimeZoneUncheckAll(shTimeZone, boLetniCas)

        SubMenuSourceUncheckAll(frmZalteVikDown.byZalteVik0_Turbo1SpoPun2)

        ' The offset is the zone plus one hour when boLetniCas is set. For example, shTimeZone 1
        ' with boLetniCas True gives 2 hours.
        tsTimeSpanGMTtoUserCZkla = TimeSpan.FromHours(shTimeZone + IIf(boLetniCas, 1, 0))

        Dim re As Double
        Dim stFrmCapsO, stFrmCapsStart As String
        ' Double.TryParse without a culture argument uses the current culture. chOddelDMok gets
        ' the separator that parses as the decimal point, and chOddelDMer gets the other one. If
        ' neither "." nor "," is accepted, the process stops.
        If Double.TryParse("123.4", re) AndAlso re = 123.4 Then
            chOddelDMok = "."c
            chOddelDMer = ","c
        Else
            If Double.TryParse("123,4", re) Then
                chOddelDMok = ","c
                chOddelDMer = "."c
            Else
                stFrmCapsO = "ERROR - PROGRAM ZalteVik"
                MsgBox("Other Decimal Separator than '.' or ',' on this PC ???" & vbCrLf & _
                       "Unsolvable problem for this version of Program ZalteVik", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, stFrmCapsO)
                End
            End If
        End If

        ' This caption is reused by every input-file and input-parameter error message below.
        stFrmCapsO = FceTextJA("NAČÍTÁNÍ VSTUPNÍCH PARAMETRŮ") & ", " & FceTextJA("VSTUPNÍHO SOUBORU")

        ' arSkupKursuNaz has six fixed four-character codes at indexes 0 to 5. arMarketTypNaz
        ' below has seven six-character codes at indexes 0 to 6.
        arSkupKursuNaz(0) = "SCO_"
        arSkupKursuNaz(1) = "1X2_"
        arSkupKursuNaz(2) = "ASI2"
        arSkupKursuNaz(3) = "HAN3"
        arSkupKursuNaz(4) = "GOA_"
        arSkupKursuNaz(5) = "MAX_"

        arMarketTypNaz(0) = "CorSco"
        arMarketTypNaz(1) = "MatBet"
        arMarketTypNaz(2) = "HanAsi"
        arMarketTypNaz(3) = "Han1X2"
        arMarketTypNaz(4) = "DrNoBe"
        arMarketTypNaz(5) = "PocGol"
        arMarketTypNaz(6) = "MaxMax"

        ' Runs only after both name arrays above have been filled.
        SubNaplnArTypKurShowBaseOsta_Bac_Lay()

        ' These are symmetric windows kept as globals for later use. For example, FromDays(-0.5)
        ' is minus 12 hours, and FromHours(1.1) is 66 minutes.
        tsTimeSpanMin0_5dne = TimeSpan.FromDays(-0.5)
        tsTimeSpanPlu0_5dne = TimeSpan.FromDays(+0.5)
        tsTimeSpanMin1_03dne = TimeSpan.FromDays(-1.03)
        tsTimeSpanPlu1_03dne = TimeSpan.FromDays(+1.03)
        tsTimeSpanMin1_1hod = TimeSpan.FromHours(-1.1)
        tsTimeSpanPlu1_1hod = TimeSpan.FromHours(+1.1)

        Dim stEvArg, stFullNameEXE As String
        Dim inPosDirBin As Integer

        ' Argument 0 is the path of the running executable.
        stFullNameEXE = Environment.GetCommandLineArgs()(0)
        ' InStr is 1-based and returns 0 when the text is not found. CompareMethod.Text makes the
        ' search case-insensitive, so "\bin\debug\" also matches.
        inPosDirBin = InStr(stFullNameEXE, "\BIN\DEBUG\", CompareMethod.Text)
        If inPosDirBin = 0 Then inPosDirBin = InStr(stFullNameEXE, "\BIN\RELEASE\", CompareMethod.Text)
        boVyvojProstr = (inPosDirBin > 0)
        boVyvojProstr = File.Exists("D:\ZZZ_ViStA.txt")

        ' In development stAdr_Prog is a fixed folder. Otherwise it is derived from the executable
        ' path.
        If boVyvojProstr Then
            stAdr_Prog = "D:\ZalteVik\ZalteVik"
        Else

            ' For example, "C:\Apps\ZalteVik.EXE" finds "\ZalteVik.EXE" at position 8, and
            ' Mid(...,1,7) gives "C:\Apps". An executable with any other name falls back to
            ' Path.GetDirectoryName.
            inPosDirBin = InStr(stFullNameEXE, "\ZalteVik.EXE", CompareMethod.Text)
            If inPosDirBin > 0 Then
                stAdr_Prog = Mid(stFullNameEXE, 1, inPosDirBin - 1)
            Else
                stAdr_Prog = Path.GetDirectoryName(stFullNameEXE)
            End If

        End If

        ' Every working folder is built under stAdr_Prog, so stAdr_Prog must be set first.
        stAdr_Data = stAdr_Prog & "\_DATA"
        stAdr_Impo = stAdr_Prog & "\_IMPO"
        stAdr_Book = stAdr_Prog & "\BOOK"
        stAdr_Curr = stAdr_Prog & "\CURR"
        stAdr_Exch = stAdr_Prog & "\EXCH"
        stAdr_Juic = stAdr_Prog & "\JUIC"
        stAdr_Sure = stAdr_Prog & "\SURE"
        stAdr_Valu = stAdr_Prog & "\VALU"

        ' Stores the program folder under HKCU\Software\ZalteVik, in the value ProgAdr.
        FceZapisHodnotuRegCurrentUser("Software\ZalteVik", "ProgAdr", stAdr_Prog)

        ' loPgmVer is the numeric form that is later compared with 10205 to set boVerzeVystup.
        stPgmVer = "01.3.6"
        loPgmVer = FceMdb_stVerToLong(stPgmVer)

        ' The demo database wins. If zaltevik_demo.DB exists, boDemo is True and that file is
        ' used; otherwise zaltevik.DB is used.
        stPathMdb = stAdr_Data & "\zaltevik_demo.DB"
        boDemo = File.Exists(stPathMdb)
        If Not boDemo Then stPathMdb = stAdr_Data & "\zaltevik.DB"

        Dim stArg As String
        ' A waiting ZalteVik_new.ZIP is applied only outside demo mode. The old archive is deleted
        ' first because File.Move throws when the target name already exists. A failed delete or
        ' rename is only reported, and startup continues to the launch step.
        If Not boDemo And File.Exists(stAdr_Prog & "\ZalteVik_new.ZIP") Then
            Try
                File.Delete(stAdr_Prog & "\ZalteVik_old.ZIP")
            Catch Ex As Exception
                MsgBox(FceTextJA("NEúspěšný výmaz").ToUpper & " - " & stAdr_Prog & "\ZalteVik_old.ZIP", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
            End Try
            Try
                File.Move(stAdr_Prog & "\ZalteVik_new.ZIP", stAdr_Prog & "\ZalteVik_old.ZIP")
            Catch Ex As Exception
                MsgBox(FceTextJA("Neúspěšné přejmenování").ToUpper & " !!!" & vbCrLf & vbCrLf & _
                       "( " & stAdr_Prog & "\ZalteVik_new.ZIP  -> " & stAdr_Prog & "\ZalteVik_old.ZIP )", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
            End Try

            ' This builds the pipe-separated argument list for UnZipRun.EXE: the leading "20", the
            ' executable path, the archive, the program folder, and the executable path again.
            stArg = "20|" & stAdr_Prog & "\ZalteVik.EXE|"
            stArg = stArg & stAdr_Prog & "\ZalteVik_old.ZIP|"
            stArg = stArg & stAdr_Prog & "|"
            stArg = stArg & stAdr_Prog & "\ZalteVik.EXE|"

            Dim newProcess As Process

            Try
                ' After a successful start the process ends immediately. Only a failed start, such
                ' as a missing UnZipRun.EXE, falls through to the message and continues the
                ' startup.
                newProcess = Process.Start(stAdr_Prog & "\UnZipRun.EXE", stArg)

                End

            Catch ex As Exception
                MsgBox("NEBYL NALEZEN PROGRAM " & stAdr_Prog & "\UnZipRun.EXE")
            End Try
        End If 'Ok pro REALNEHO UZIVATELE

        ' Environment.CommandLine is the raw line, and it normally starts with the quoted
        ' executable path. The search from position 3 finds that closing quote. Everything after
        ' it, trimmed and with its quotes removed, counts as input. For example,
        ' "C:\P\ZalteVik.EXE" ASIA leaves "ASIA" and sets boVstupniSoubor.
        stEvArg = Environment.CommandLine
        boVstupniSoubor = False
        inPosDirBin = InStr(3, stEvArg, """")
        If inPosDirBin > 0 Then
            stEvArg = Trim(Mid(stEvArg, inPosDirBin + 1))
            stEvArg = Replace(stEvArg, """", "")
            If Trim(stEvArg) <> "" Then boVstupniSoubor = True
        End If
        ' Mono's command line carries no quoted executable path; there the parsed arguments tell.
        If inPosDirBin = 0 AndAlso Environment.GetCommandLineArgs().Length > 1 Then boVstupniSoubor = True

        ' The input fields of every tool form are cleared, so only the one form chosen in the
        ' dispatch below receives values.
        frmMDIasiaHand.stVstupniSouborASIA = ""
        frmMDIasiaHand.stVstupniParam_ASIA = ""
        frmMDIslovnik.stVstupniSouborDICT = ""
        frmMDIslovnik.stVstupniParam_DICT = ""
        frmMDIprepExch.stVstupniSouborEXCH = ""
        frmMDIprepExch.stVstupniParam_EXCH = ""
        frmMDIruznForm.stVstupniSouborFORM = ""
        frmMDIruznForm.stVstupniParam_FORM = ""
        frmZalteVikImpo.stVstupniSouborIMPO = ""
        frmZalteVikImpo.stVstupniParam_IMPO = ""
        frmMDIkoefNavr.stVstupniSouborJUIC = ""
        frmMDIkoefNavr.stVstupniParam_JUIC = ""
        frmMDIviceCest.stVstupniSouborMULT = ""
        frmMDIviceCest.stVstupniParam_MULT = ""
        frmMDIsystSazky.stVstupniSouborSYST = ""
        frmMDIsystSazky.stVstupniParam_SYST = ""
        frmMDIsureBets.stVstupniSouborSURE = ""
        frmMDIsureBets.stVstupniParam_SURE = ""
        frmMDIvaluBets.stVstupniSouborVALU = ""
        frmMDIvaluBets.stVstupniParam_VALU = ""

        boVstupSoubor = False

        Dim en1X2soub As en1X2soub = en1X2soub.en1X2neznamy
        Dim stJmenoVstSoub, stVstupniPar As String
        Dim buFileName As Byte
        stJmenoVstSoub = ""
        stVstupniPar = ""
        If boVstupniSoubor Then
            ' Only the first parsed argument is used.
            stVstupniPar = Environment.GetCommandLineArgs()(1)
            ' Text containing ".1X2" is always treated as a file. Otherwise the code counts how
            ' many of ':', '.', '\' and '/' occur. At most one means a keyword, which moves into
            ' stJmenoVstSoub. For example, "EXCH_ABC" counts 0 and is a keyword, "x.txt" counts 1
            ' and is also a keyword, and "C:\d\x.txt" counts 3 and stays a file path.
            If InStr(stVstupniPar, ".1X2", CompareMethod.Text) = 0 Then
                buFileName = 0
                If InStr(stVstupniPar, ":", CompareMethod.Binary) > 0 Then buFileName = buFileName + 1
                If InStr(stVstupniPar, ".", CompareMethod.Binary) > 0 Then buFileName = buFileName + 1
                If InStr(stVstupniPar, "\", CompareMethod.Binary) > 0 Then buFileName = buFileName + 1
                If InStr(stVstupniPar, "/", CompareMethod.Binary) > 0 Then buFileName = buFileName + 1
                If buFileName <= 1 Then
                    stJmenoVstSoub = stVstupniPar
                    stVstupniPar = ""
                End If
            End If
        End If

        '--------------------------------------------------------

        If stVstupniPar <> "" Or stJmenoVstSoub <> "" Then
            ' The file is read whole into stCeleVstSoub. If it cannot be read, the process ends,
            ' and otherwise FceTestSoub1X2 classifies its content.
            Dim stCeleVstSoub As String = ""
            If stVstupniPar <> "" Then
                If Not FceFileToStr(stVstupniPar, stCeleVstSoub) Then
                    MsgBox(FceTextJA("VSTUPNÍ SOUBOR") & " " & FceTextJA("pro PROGRAM") & " ZalteVik " & FceTextJA("NEBYL NALEZEN !!!") & vbCrLf & stVstupniPar, MsgBoxStyle.Critical, stFrmCapsO)
                    End
                End If
                en1X2soub = FceTestSoub1X2(stCeleVstSoub)
            End If
            If stJmenoVstSoub <> "" Then
                ' A keyword that FceTestVstParam cannot classify ends the process with a message
                ' listing the accepted keywords.
                en1X2soub = FceTestVstParam(stJmenoVstSoub)
                If en1X2soub = en1X2soub.en1X2neznamy Then
                    MsgBox(FceTextJA("VSTUPNÍ PARAMETR") & " ( " & stJmenoVstSoub & " ) " & FceTextJA("pro PROGRAM") & " ZalteVik " & FceTextJA("JE NESPRÁVNÝ !!!") & vbCrLf & _
                           FceTextJA("SPRÁVNÉ ZADÁNÍ") & " : ASIA / DICT / EXCH_??? / FORM_??? / MULT / SYST ", MsgBoxStyle.Critical, stFrmCapsO)
                    End
                End If
            End If
        End If

        '--------------------------------------------------------

        boAktuVer = en1X2soub <> en1X2soub.en1X2asiaOK And _
                    en1X2soub <> en1X2soub.en1X2dictOK And _
                    en1X2soub <> en1X2soub.en1X2exchOK And _
                    en1X2soub <> en1X2soub.en1X2formOK And _
                    en1X2soub <> en1X2soub.en1X2juicOK And _
                    en1X2soub <> en1X2soub.en1X2multOK And _
                    en1X2soub <> en1X2soub.en1X2systOK


        stFrmCapsStart = "START - ZalteVik.EXE"
        ' Without the active database nothing further can run, so a missing file ends the process.
        If Not File.Exists(stPathMdb) Then
            MsgBox(FceTextJA("DATABÁZE") & " " & stPathMdb & " " & FceTextJA("NEBYLA NALEZENA !!!"), MsgBoxStyle.Critical, stFrmCapsStart)
            End
        End If

        boVerzeVystup = loPgmVer >= 10205

        Dim boAktuMDB_REG As Boolean = False
        Dim stNameNewMdb_FileOLD As String

        stNameNewMdb_FileOLD = stAdr_Data & "\zaltevik_new.bin"
        ' boAktuVer is False when the input was classified as one of the seven ...OK tool kinds.
        ' Such starts skip the database swap and the list updates below. The swap also needs a
        ' non-demo run and an existing zaltevik_new.bin. Otherwise the new version is reset to
        ' "00.0.0" and 0.
        If Not boDemo AndAlso boAktuVer AndAlso File.Exists(stNameNewMdb_FileOLD) Then
            boAktuMDB_REG = True
        Else
            stMdbVer_new = "00.0.0"
            loMdbVer_new = 0
        End If

        If boAktuMDB_REG Then
            ' Reads the version stored in the waiting zaltevik_new.bin, for comparison with the
            ' active database.
            stMdbVer_new = FceMdbInit_Ver(boVerzeVystup, True, stAdr_Data & "\", "zaltevik_new.bin")
            loMdbVer_new = FceMdb_stVerToLong(stMdbVer_new)

        End If

        ' IIf picks the demo or the normal file name to match stPathMdb, so loMdbVer describes the
        ' file actually opened.
        stMdbVer = FceMdbInit_Ver(boVerzeVystup, False, stAdr_Data & "\", IIf(boDemo, "zaltevik_demo.DB", "zaltevik.DB"))
        loMdbVer = FceMdb_stVerToLong(stMdbVer)

        ' Every table adapter is pointed at the same database before any of the reads below.
        ZalteVikSQLiDataSetMAIN = New ZalteVikSQLiDataSet
        stConnectionString_ZalteVikSQLiAktualni = "data source=" & stPathMdb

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

        SubInitNnExBo()

ChybaCurr:
        ' This is a retry loop. After a Yes or No answer control jumps back to ChybaCurr, so it ends
        ' only when FceInitCtiCurr succeeds or Cancel ends the process. A Yes first opens the
        ' currency entry form modally, and a No simply asks again.
        If FceInitCtiCurr() = False Then
            msgBoxRes = MsgBox(FceTextJA("NEúspěšné načtení").ToUpper & " " & FceTextJA("směnných kurzů") & " !!!" & vbCrLf & FceTextJA("Vyvolat formulář pro pořízení ?"), MsgBoxStyle.Critical + MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, stFrmCapsStart)
            If msgBoxRes <> MsgBoxResult.No Then
                If msgBoxRes = MsgBoxResult.Cancel Then End

                frmMDIcurr.ShowDialog()
            End If
            GoTo ChybaCurr
        End If

InitExch:
        If FceInitCtiExch(stSeznExchAktMain) = False Then
            msgBoxRes = MsgBox(FceTextJA("NEúspěšné načtení").ToUpper & " " & FceTextJA("sázkařských burz") & " !!!" & vbCrLf & FceTextJA("Vyvolat formulář pro pořízení ?"), MsgBoxStyle.Critical + MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, stFrmCapsStart)
            If msgBoxRes <> MsgBoxResult.No Then
                If msgBoxRes = MsgBoxResult.Cancel Then End

                ' Before the exchange form opens, the name list in Names_BookExch.TXT is loaded
                ' into stHLEDbookExchDATCAS and stHLEDseznZkr4_BookExch. The loop then retries
                ' exactly like the currency one.
                stSpecNames_BookExch = stAdr_Prog & "\Names_BookExch.TXT"
                FceInitCtiNames_BookExch(stHLEDbookExchDATCAS, stHLEDseznZkr4_BookExch)

                frmMDIexch.ShowDialog()
            End If
            GoTo InitExch
        End If

InitBook:
        If FceInitCtiBook(stSeznBookAktMain) = False Then
            msgBoxRes = MsgBox(FceTextJA("NEúspěšné načtení").ToUpper & " " & FceTextJA("sázkových kanceláří") & " !!!" & vbCrLf & FceTextJA("Vyvolat formulář pro pořízení ?"), MsgBoxStyle.Critical + MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, stFrmCapsStart)
            If msgBoxRes <> MsgBoxResult.No Then
                If msgBoxRes = MsgBoxResult.Cancel Then End

                stSpecNames_BookExch = stAdr_Prog & "\Names_BookExch.TXT"
                FceInitCtiNames_BookExch(stHLEDbookExchDATCAS, stHLEDseznZkr4_BookExch)

                ' Same retry pattern as above, this time for the bookmaker list.
                frmMDIbook.ShowDialog()
            End If
            GoTo InitBook
        End If

        Try
            ' Any failure while reading the stored value leaves -1, which the next check treats as
            ' a reset.
            FceCtiParamVer_shTypKurzuPRV_IdAutBack(shTypKurzuPrvPOSL)
        Catch ex As Exception
            If boVyvojProstr Then Stop
            shTypKurzuPrvPOSL = -1
        End Try

        ' A stored value of 1 or less, or of 178 or more without boProfi, triggers a reset. The
        ' reset deletes all KombTypSaz rows, selects the Sco group and stores -1. Without boProfi
        ' the allowed maximum further down is 177, which is why 178 is the boundary. For example,
        ' 50 selects 1X2, 20 selects Sco, and 200 selects Gol only with boProfi.
        If shTypKurzuPrvPOSL <= 1 Or (Not boProfi And shTypKurzuPrvPOSL >= 178) Then
            Try
                frmMDIvstuKoKu.KombTypSazTableAdapter.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
                frmMDIvstuKoKu.KombTypSazTableAdapter.DeleteQuery_ALL()
            Catch ex As Exception
                If boVyvojProstr Then Stop
            End Try

            enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursuSco

            shTypKurzuPrvPOSL = -1
            Try
                FcePrepisParamVer_shTypKurzuPRV(shTypKurzuPrvPOSL, 1)
            Catch ex As Exception
                If boVyvojProstr Then Stop
            End Try

        Else
            If shTypKurzuPrvPOSL >= 178 Then
                enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursuGol
            Else
                If shTypKurzuPrvPOSL <= 35 Then
                    enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursuSco
                Else
                    enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursu1X2
                End If
            End If

        End If

        ' The wcTabIndTxt table prepared here is read by the check below and by the version
        ' conditions, until SubWcTabIndTxtZRUS runs near the end.
        SubWcTabIndTxtINIT()

        ' OrElse skips FceCtiTabIndTxtOK entirely when boAktuVer is False. In that case, or when
        ' the read fails, all eight update flags are cleared, so none of the SubAktu... calls
        ' below runs.
        If Not boAktuVer OrElse Not FceCtiTabIndTxtOK(False, boAktuNewPGM_REG, boAktuNewMDB_REG, boAktuStates_REG, boAktuLeaFoo_REG, boAktuLeaHoc_REG, boAktuTeaFoo_REG, boAktuTeaHoc_REG, boAktuBooExc_REG) Then _
            boAktuNewPGM_REG = False : boAktuNewMDB_REG = False : boAktuStates_REG = False : boAktuLeaFoo_REG = False : boAktuLeaHoc_REG = False : boAktuTeaFoo_REG = False : boAktuTeaHoc_REG = False : boAktuBooExc_REG = False

        Top = 0
        Left = 0

        If boAktuMDB_REG Then

            Dim boCURR, boBOOK, boEXCH As Boolean
            Dim stMsg3 As String

            ' All three exports run before the file swap. Their results decide which data are
            ' loaded back into the swapped-in database and are shown in each question.
            boCURR = frmMDIcurr.FceExportCurrMDB()
            boBOOK = frmMDIbook.FceExportBook(True)
            boEXCH = frmMDIexch.FceExportExch(True)
            stMsg3 = "Export Curr: " & IIf(boCURR, "OK", "Not OK") & "   Export Book: " & IIf(boBOOK, "OK", "Not OK") & "   Export Exch: " & IIf(boEXCH, "OK", "Not OK")

            Dim inTYPAKC_neplati As Integer
            ' The three conditions exclude each other, so at most one question is asked: an older
            ' new file asks about a downgrade, an equal version asks about an empty database, and
            ' a newer file asks about an upgrade. Each value is 1 only when that case applies and
            ' the answer is No. For example, a newer new file answered with No gives
            ' inTYPAKC_vyssiVer 1.
            inTYPAKC_neplati = If(loMdbVer_new >= loMdbVer, 0, _
                                  If(MsgBoxResult.No <> MsgBox(FceTextJA("PŘECHOD NA STARŠÍ verzi DATABÁZE ???") & vbCrLf & stMsg3, MsgBoxStyle.YesNo + MsgBoxStyle.Information), 0, 1))

            Dim inTYPAKC_nasazeno As Integer
            inTYPAKC_nasazeno = If(loMdbVer_new <> loMdbVer, 0, _
                                   If(MsgBoxResult.No <> MsgBox(FceTextJA("POUŽÍT PRÁZDNOU DATABÁZI (stejné verze) ??") & vbCrLf & stMsg3, MsgBoxStyle.YesNo + MsgBoxStyle.Information), 0, 1))

            Dim inTYPAKC_vyssiVer As Integer
            inTYPAKC_vyssiVer = If(loMdbVer_new <= loMdbVer, 0, _
                                   If(MsgBoxResult.No <> MsgBox(FceTextJA("PŘECHOD NA NOVĚJŠÍ verzi DATABÁZE ?") & vbCrLf & stMsg3, MsgBoxStyle.YesNo + MsgBoxStyle.Information), 0, 1))

            ' The integers are combined with a bitwise Or, and any nonzero result counts as True.
            ' A refusal deletes zaltevik_new.bin, so the question is not repeated on the next
            ' start.
            If inTYPAKC_neplati Or inTYPAKC_nasazeno Or inTYPAKC_vyssiVer Then
                File.Delete(stNameNewMdb_FileOLD)

            Else
                Dim stVstSoub As String = stNameNewMdb_FileOLD
                Dim stHlavniSoub As String = stAdr_Data & "\zaltevik.DB"
                Dim stSoubOld As String = stAdr_Data & "\zaltevik_old.DB"

                ' A stale zaltevik_old.DB is removed first. If that fails, the code jumps to
                ' OverPredej, which skips the replacement and both version checks.
                If File.Exists(stSoubOld) Then
                    Try
                        File.Delete(stSoubOld)
                    Catch ex As Exception
                        MsgBox(FceTextJA("NEúspěšný výmaz") & " " & FceTextJA("databáze") & " " & stSoubOld & " !!!", MsgBoxStyle.Critical)
                        GoTo OverPredej
                    End Try
                End If

                Try
                    ' File.Replace puts the content of zaltevik_new.bin in place of zaltevik.DB
                    ' and keeps the previous zaltevik.DB as zaltevik_old.DB.
                    File.Replace(stVstSoub, stHlavniSoub, stSoubOld)
                Catch ex As Exception
                    MsgBox(FceTextJA("Neúspěšné přejmenování") & " !!!" & vbCrLf & _
                           "( " & stVstSoub & " -> " & stHlavniSoub & " -> " & stSoubOld & " )", MsgBoxStyle.Critical)
                End Try

                ' Only data whose export succeeded are read back into the new database.
                ' stMenaCU4_Akt is cleared before FceZapisCurrOK runs.
                If boCURR Then
                    SubNulujCurr()
                    frmMDIcurr.SubNactiCurr_Click("", False, True)
                    stMenaCU4_Akt = ""
                    frmMDIcurr.FceZapisCurrOK()
                End If
                If boBOOK Then
                    frmMDIbook.FceNactiBook_ClickOK("", False, True)
                End If
                If boEXCH Then
                    frmMDIexch.FceNactiExch_ClickOK("", False, True)
                End If

                ' The version is read again so that the compatibility checks below see the
                ' swapped-in file.
                stMdbVer = FceMdbInit_Ver(boVerzeVystup, False, stAdr_Data & "\", "zaltevik.DB")
                loMdbVer = FceMdb_stVerToLong(stMdbVer)
            End If 'Pouziva se MDB_new
        End If

        Dim stPodminNaZac, stVerPGMnutna As String
        Dim boPodmin1splNaZac As Boolean

        stPodminNaZac = ""
        stVerPGMnutna = ""

        boPodmin1splNaZac = False

        ' Each pass takes one condition from stText. The first condition whose program threshold
        ' stPgmVer reaches decides the result. If stMdbVer meets that condition's required
        ' version, nothing happens; otherwise a message is shown and the update flag is set.
        stText = wcTabIndTxt(13, 0)
        Do While stText <> ""

            DejUdaje1Podminky(True, "B"c, stText, stPodminNaZac, stVerPGMnutna)

            ' These are ordinal string comparisons, so they hold only while versions keep the same
            ' fixed layout as "01.3.6".
            If stPgmVer >= stPodminNaZac Then

                If stMdbVer >= stVerPGMnutna Then

                    Exit Do
                Else

                    MsgBox(FceStr1charToUpZbPass(FceTextJA("pro PROGRAM")) & " ZalteVik ( " & FceTextJA("Číslo verze") & " " & stPgmVer & " ) : " & vbCrLf & _
                           FceTextJA("Číslo verze") & " " & FceTextJA("databáze").ToUpper & " " & FceTextJA("musí být minimálně") & " : " & stVerPGMnutna & " !!!", MsgBoxStyle.Critical)

                    boPodmin1splNaZac = True

                    Exit Do
                End If


            End If

        Loop

        ' This is the reverse check. If the database reaches the threshold but the program is
        ' older than the required version, the program is reported as too old.
        stText = wcTabIndTxt(13, 1)
        If stText <> "" Then
            DejUdaje1Podminky(False, "B"c, stText, stPodminNaZac, stVerPGMnutna)

            If stMdbVer >= stPodminNaZac AndAlso stPgmVer < stVerPGMnutna Then

                MsgBox(FceStr1charToUpZbPass(FceTextJA("pro DATABÁZI")) & " ( " & FceTextJA("Číslo verze") & " " & stMdbVer & " ) : " & vbCrLf & _
                       FceTextJA("Číslo verze") & " " & FceTextJA("programu").ToUpper & " " & FceTextJA("musí být minimálně") & " : " & stVerPGMnutna & " !!!", MsgBoxStyle.Critical)

                boPodmin1splNaZac = True
            End If
        End If

        ' Either failed condition starts the software update.
        If boPodmin1splNaZac Then
            SubAktualizaceSoftware(True)
        End If

' This label is also reached when zaltevik_old.DB could not be deleted, which skips both version
' checks.
OverPredej:

        ' Registration sets the default total stake to 200 or 60, and leaves the 1X2 combinations
        ' restricted for unregistered users.
        boRegistUziv = FceTestCtiKey_Regis(stSpecKeyREG)

        boJenKlas_1X2kombDleREG = Not boRegistUziv

        If boRegistUziv Then
            reDefaultCelkVklad = 200
        Else
            reDefaultCelkVklad = 60
        End If

        ' Without boProfi the maximum index is 177, and the odds import menu stays disabled.
        shTypKursuMaxAkt = IIf(boProfi, 262, 177)

        MenuImportKurzu.Enabled = boProfi

        SubNastavTextyJazAkt()

        ' Each name list follows the same pattern: an optional update when its flag survived, a -1
        ' reset of its language marker, and a required file whose absence ends the process.
        If boAktuVer AndAlso boAktuStates_REG Then
            SubAktuStates()
        End If

        enInitedNames_StatesJAZ = -1
        stSpecNames_States = stAdr_Prog & "\Names_States.BIN"

        If Not File.Exists(stSpecNames_States) Then
            MsgBox(FceTextJA("VSTUPNÍ SOUBOR") & " (" & FceTextJA("Seznam") & " " & FceTextJA("států") & ") " & FceTextJA("NEBYL NALEZEN !!!") & vbCrLf & _
                   "( " & stSpecNames_States & " )", MsgBoxStyle.Critical)
            End
        End If

        If boAktuVer AndAlso boAktuBooExc_REG Then
            SubAktuBookExch()
        End If

        boInitedNames_BookExch = False

        stSpecNames_BookExch = stAdr_Prog & "\Names_BookExch.TXT"
        ' Unlike the other lists, this one is actually read here, and a failed read ends the
        ' process.
        If Not FceInitCtiNames_BookExch(stHLEDbookExchDATCAS, stHLEDseznZkr4_BookExch) Then
            MsgBox(FceTextJA("VSTUPNÍ SOUBOR") & " (" & FceTextJA("Seznam") & " " & FceTextJA("sázkových kanceláří") & ") " & FceTextJA("NEBYL NALEZEN !!!") & vbCrLf & _
                   "( " & stSpecNames_BookExch & " )", MsgBoxStyle.Critical)
            End
        End If

        If boAktuVer AndAlso boAktuLeaFoo_REG Then
            SubAktuLeaguesFOO()
        End If

        enInitedNames_LeaguesFooJAZ = -1
        stSpecNames_LeaguesFOO = stAdr_Prog & "\Names_LeaguesFOO.BIN"

        If Not File.Exists(stSpecNames_LeaguesFOO) Then
            MsgBox(FceTextJA("VSTUPNÍ SOUBOR") & " (" & FceTextJA("Seznam") & " " & FceTextJA("soutěží") & " - " & FceTextJA("Fotbal") & " ) " & FceTextJA("NEBYL NALEZEN !!!") & vbCrLf & _
                   "( " & stSpecNames_LeaguesFOO & " )", MsgBoxStyle.Critical)
            End
        End If

        If boAktuVer AndAlso boAktuLeaHoc_REG Then
            SubAktuLeaguesHOC()
        End If

        enInitedNames_LeaguesHocJAZ = -1
        stSpecNames_LeaguesHOC = stAdr_Prog & "\Names_LeaguesHOC.BIN"

        If Not File.Exists(stSpecNames_LeaguesHOC) Then
            MsgBox(FceTextJA("VSTUPNÍ SOUBOR") & " (" & FceTextJA("Seznam") & " " & FceTextJA("soutěží") & " - " & FceTextJA("Hokej") & " ) " & FceTextJA("NEBYL NALEZEN !!!") & vbCrLf & _
                   "( " & stSpecNames_LeaguesHOC & " )", MsgBoxStyle.Critical)
            End
        End If

        If boAktuVer AndAlso boAktuTeaFoo_REG Then
            SubAktuTeamsFOO()
        End If

        enInitedNames_TeamsFooJAZ = -1
        stSpecNames_TeamsFOO = stAdr_Prog & "\Names_TeamsFOO.BIN"

        If Not File.Exists(stSpecNames_TeamsFOO) Then
            MsgBox(FceTextJA("VSTUPNÍ SOUBOR") & " (" & FceTextJA("Seznam") & " " & FceTextJA("mužstev") & " - " & FceTextJA("Fotbal") & " ) " & FceTextJA("NEBYL NALEZEN !!!") & vbCrLf & _
                   "( " & stSpecNames_TeamsFOO & " )", MsgBoxStyle.Critical)
            End
        End If

        If boAktuVer AndAlso boAktuTeaHoc_REG Then
            SubAktuTeamsHOC()
        End If

        enInitedNames_TeamsHocJAZ = -1
        stSpecNames_TeamsHOC = stAdr_Prog & "\Names_TeamsHOC.BIN"

        If Not File.Exists(stSpecNames_TeamsHOC) Then
            MsgBox(FceTextJA("VSTUPNÍ SOUBOR") & " (" & FceTextJA("Seznam") & " " & FceTextJA("mužstev") & " - " & FceTextJA("Hokej") & " ) " & FceTextJA("NEBYL NALEZEN !!!") & vbCrLf & _
                   "( " & stSpecNames_TeamsHOC & " )", MsgBoxStyle.Critical)
            End
        End If

        ' After this point wcTabIndTxt is no longer read in this method.
        SubTabTipINIT("")
        SubWcTabIndTxtZRUS()

        SubInitWcKurzyGB()

        ' Each tool case trims both values into the target form and calls its menu handler with
        ' True, and then End terminates the process, so the main window never appears. The
        ' sure-bets tool receives its values through FceFrmSureBets_1to3 instead.
        If stVstupniPar <> "" Or stJmenoVstSoub <> "" Then
            Select Case en1X2soub
                Case en1X2soub.en1X2asiaOK, en1X2soub.en1X2asiaErr
                    With frmMDIasiaHand
                        .stVstupniParam_ASIA = Trim(stJmenoVstSoub)
                        .stVstupniSouborASIA = Trim(stVstupniPar)

                        SubMenuAsiaHandClick(-1, "", True)
                        End
                    End With
                    GoTo cintinuePRV
                Case en1X2soub.en1X2dictOK, en1X2soub.en1X2dictErr
                    With frmMDIslovnik
                        .stVstupniParam_DICT = Trim(stJmenoVstSoub)
                        .stVstupniSouborDICT = Trim(stVstupniPar)

                        SubMenuSlovnik_Click("", True)
                        End
                    End With
                    GoTo cintinuePRV
                Case en1X2soub.en1X2exchOK, en1X2soub.en1X2exchErr
                    With frmMDIprepExch
                        .stVstupniParam_EXCH = Trim(stJmenoVstSoub)
                        .stVstupniSouborEXCH = Trim(stVstupniPar)

                        SubMenuPrepKurzuSazkBurzClick(-1, "", True)
                        End
                    End With
                    GoTo cintinuePRV
                Case en1X2soub.en1X2formOK, en1X2soub.en1X2formErr
                    With frmMDIruznForm
                        .stVstupniParam_FORM = Trim(stJmenoVstSoub)
                        .stVstupniSouborFORM = Trim(stVstupniPar)

                        SubMenuPrepKurzuRuznFormClick(-1, "", True)
                        End
                    End With
                    GoTo cintinuePRV
                Case en1X2soub.en1X2juicOK, en1X2soub.en1X2juicErr
                    With frmMDIkoefNavr
                        .stVstupniParam_JUIC = Trim(stJmenoVstSoub)
                        .stVstupniSouborJUIC = Trim(stVstupniPar)

                        SubMenuKoefNavratClick(-1, "", True)
                        End
                    End With
                    GoTo cintinuePRV
                Case en1X2soub.en1X2multOK, en1X2soub.en1X2multErr
                    With frmMDIviceCest
                        .stVstupniParam_MULT = Trim(stJmenoVstSoub)
                        .stVstupniSouborMULT = Trim(stVstupniPar)

                        SubMenuViceCestClick(-1, "", True)
                        End
                    End With
                    GoTo cintinuePRV
                Case en1X2soub.en1X2systOK, en1X2soub.en1X2systErr
                    With frmMDIsystSazky
                        .stVstupniParam_SYST = Trim(stJmenoVstSoub)
                        .stVstupniSouborSYST = Trim(stVstupniPar)

                        SubMenuSystSazkyClick(-1, "", True)
                        End
                    End With
                    GoTo cintinuePRV
                Case en1X2soub.en1X2sureOK, en1X2soub.en1X2sureErr
                    With frmMDIsureBets
                        FceFrmSureBets_1to3(True, False, 0, "", "", "", "", "", Trim(stVstupniPar), Trim(stJmenoVstSoub), "")
                        End
                    End With
                    GoTo cintinuePRV
                Case en1X2soub.en1X2valuOK, en1X2soub.en1X2valuErr
                    With frmMDIvaluBets
                        .stVstupniParam_VALU = Trim(stJmenoVstSoub)
                        .stVstupniSouborVALU = Trim(stVstupniPar)

                        SubMenuValuBetsClick(-1, "", True, False, "", "", DateTime.MinValue, 0)
                        End
                    End With
                    GoTo cintinuePRV
            End Select
            ' A kind matched by no case ends the process. The message names a wrong keyword or
            ' wrong file content, depending on which input was given.
            If stJmenoVstSoub <> "" Then
                MsgBox(FceTextJA("VSTUPNÍ PARAMETR") & " " & FceTextJA("pro PROGRAM") & " ZalteVik " & FceTextJA("JE NESPRÁVNÝ !!!") & vbCrLf & stJmenoVstSoub, MsgBoxStyle.Critical, stFrmCapsO)

            Else
                MsgBox(FceTextJA("VSTUPNÍ SOUBOR") & " " & FceTextJA("pro PROGRAM") & " ZalteVik " & FceTextJA("má NESPRÁVNÝ OBSAH !!!") & vbCrLf & stVstupniPar, MsgBoxStyle.Critical, stFrmCapsO)

            End If
            End

        End If 'Starovani z konzole PROGRAMU s nejakymi soubory

' This label is reached only on a start without command-line input.
cintinuePRV:

        Me.Visible = True

        boJen1Form = False

    End Sub

End Class
