''' <summary>
''' Checks a downloaded index of update files against the local copies, and reads and builds the
''' fixed-width check strings kept in key text files. SubWcTabIndTxtINIT must create the shared
''' table wcTabIndTxt before FceCtiTabIndTxtOK runs. FceCtiTabIndTxtOK fills that table with one row
''' per index line, using SubUpdateZnamyFile_BACK to map each file name to its local folder and
''' installed version. It also reports through ByRef flags which entries are newer on the server.
''' FceNactiBOtxt splits a key file into nine lines, each cut into an 8-character head, a middle and
''' an 8-character tail, and stores them in the module-level strings. SubKont derives a head and a
''' tail of 8 characters each from a key number and a row of text, while FceNahodRet and FceZarovRet
''' make random and fixed-width fillers.
''' </summary>
Module modRegis

  Public enJazykAkt As enJazyk
  Public Enum enJazyk
    enJazykEN = 0
    enJazykDE = 1
    enJazykCZ = 2
  End Enum

  ''' <summary>
  ''' FceCtiTabIndTxtOK reports the same eight answers through its ByRef parameters and does not
  ''' write these fields itself, so a caller can pass these fields in to receive them.
  ''' </summary>
  Public boAktuNewPGM_REG As Boolean
  Public boAktuNewMDB_REG As Boolean
  Public boAktuStates_REG As Boolean
  Public boAktuLeaFoo_REG As Boolean
  Public boAktuLeaHoc_REG As Boolean
  Public boAktuTeaFoo_REG As Boolean
  Public boAktuTeaHoc_REG As Boolean
  Public boAktuBooExc_REG As Boolean

  ''' <summary>
  ''' Column indexes into wcTabIndTxt: columns 0 to 6 describe the local copy (_PC), 7 to 12 the
  ''' entry read from the server index, and 13 its condition text. byTabIndTxtSloPoc is the column
  ''' count, which matches the 14 passed to InitSR.
  ''' </summary>
  Public Const byTabIndTxtSlo00spec_PC As Integer = 0
  Public Const byTabIndTxtSlo01dirName_PC As Integer = 1
  Public Const byTabIndTxtSlo02fileName As Integer = 2
  Public Const byTabIndTxtSlo03existYN_PC As Integer = 3
  Public Const byTabIndTxtSlo04datCas_PC As Integer = 4
  Public Const byTabIndTxtSlo05sizeFile_PC As Integer = 5
  Public Const byTabIndTxtSlo06stCisVer_PC As Integer = 6
  Public Const byTabIndTxtSlo07subDirInt As Integer = 7
  Public Const byTabIndTxtSlo08specInt As Integer = 8
  Public Const byTabIndTxtSlo09existYN_Int As Integer = 9
  Public Const byTabIndTxtSlo10sizeFileInt As Integer = 10
  Public Const byTabIndTxtSlo11datCasInt As Integer = 11
  Public Const byTabIndTxtSlo12stCisVerInt As Integer = 12
  Public Const byTabIndTxtSlo13stPodminky As Integer = 13
  Public Const byTabIndTxtSloPoc As Integer = 14

  ''' <summary>
  ''' Addressed as (column, row), with the column taken from the byTabIndTxtSlo constants and the
  ''' row from the order of the index lines.
  ''' </summary>
  Public wcTabIndTxt As wc_PoleSR

  Public stNumKeyTxt5 As String

  Public stNultyKontZac As String
  Public stNultyKontRet As String
  Public stNultyKontKon As String
  Public stPrvniKontZac As String
  Public stPrvniKontRet As String
  Public stPrvniKontKon As String
  Public stDruhaKontZac As String
  Public stDruhaKontRet As String
  Public stDruhaKontKon As String
  Public stTretiKontZac As String
  Public stTretiKontRet As String
  Public stTretiKontKon As String
  Public stCtvrtyKontZac As String
  Public stCtvrtyKontRet As String
  Public stCtvrtyKontKon As String
  Public stPataKontZac As String
  Public stPataKontRet As String
  Public stPataKontKon As String
  Public stSesteKontZac As String
  Public stSesteKontRet As String
  Public stSesteKontKon As String
  Public stSedmyKontZac As String
  Public stSedmyKontRet As String
  Public stSedmyKontKon As String
  Public stOsmyKontZac As String
  Public stOsmyKontRet As String
  Public stOsmyKontKon As String

  ''' <summary>
  ''' Declared with an upper bound of 8, so each array holds nine strings at indexes 0 to 8, the
  ''' same count as the key-file lines.
  ''' </summary>
  Public arKontRetZ8(8) As String
  Public arKontRetK8(8) As String
  Public arRadKey48(8) As String

  ''' <summary>
  ''' Must run before FceCtiTabIndTxtOK, which calls EmptySR on the table without checking it first.
  ''' </summary>
  Public Sub SubWcTabIndTxtINIT()
    wcTabIndTxt = New wc_PoleSR
    wcTabIndTxt.InitSR(14, 5, 5)
  End Sub

  ''' <summary>
  ''' Errors from EraseSR are ignored, so the reference is still cleared when the table was never
  ''' created or was already erased.
  ''' </summary>
  Public Sub SubWcTabIndTxtZRUS()
    Try
      wcTabIndTxt.EraseSR()
    Catch ex As Exception
    End Try
    wcTabIndTxt = Nothing
  End Sub

  ''' <summary>
  ''' Returns False only when the download fails, and then every flag stays False. Otherwise each
  ''' non-blank index line gets a table row, and its flag tells whether the server copy is newer.
  ''' Lines naming the alternative _NEW.ZIP package are skipped when boJalmeVoFAIR is False. When it
  ''' is True, their values are written over row 0 instead of a new row.
  ''' </summary>
  Public Function FceCtiTabIndTxtOK(ByVal boJalmeVoFAIR As Boolean, ByRef boAktuNewPGM As Boolean, ByRef boAktuNewMDB As Boolean, ByRef boAktuStates As Boolean, ByRef boAktuLeaFoo As Boolean, ByRef boAktuLeaHoc As Boolean, ByRef boAktuTeaFoo As Boolean, ByRef boAktuTeaHoc As Boolean, ByRef boAktuBooExc As Boolean) As Boolean

    FceCtiTabIndTxtOK = False
    boAktuNewPGM = False
    boAktuNewMDB = False
    boAktuStates = False
    boAktuLeaFoo = False
    boAktuLeaHoc = False
    boAktuTeaFoo = False
    boAktuTeaHoc = False
    boAktuBooExc = False
    ' Clears rows from an earlier call, so that row numbers match only the current index.
    wcTabIndTxt.EmptySR()
    Dim stOBSAH As String = "" ' jako kdyby soubor ..\Download\Index.txt  existoval
    Dim byChyba As Byte
    ' A nonzero result from the download means failure, and the function leaves with False.
    If FceDownLoadObecX("http://www.updatehost.example/LM/Index.txt", stOBSAH, byChyba, "") <> 0 Then
      Exit Function
    End If
    ' After CRLF becomes LF, splitting on LF gives one element per line. A trailing newline yields
    ' an empty last element, which the blank test below skips.
    stOBSAH = Replace(stOBSAH, vbCrLf, vbLf)
    Dim arPOL_RAD() As String = stOBSAH.Split(vbLf)
    Dim arSLO() As String

    Dim sy As Short    'pro radky ze souboru 
    Dim i As Short    'pro hodnoty
    Dim byRAD As Long
    Dim boEXIST As Boolean

    Dim stRAD As String

    Dim datcas As Date
    Dim koncas As Date

    ' ==============================================================================================================
    '  0 stSpec                 = full  \Prog\UPG\ZALTEVIKFAIR_NEW.ZIP
    '  1 stSubDirInt            = sdir    \UPG
    '  2 stEXT_Sour             = file    ZALTEVIK_NEW.BIN
    '  3 stEXIST_Y_N            = EXST     N
    '  4 stDatCas               = datcas Y/M/D H:M:S         2014 11 28  03:57:37
    '  5 stFilSiz               = filsiz
    '  6 stVerze_Sour           = vers    1.01.27
    ' ==============================================================================================================

    For sy = 0 To UBound(arPOL_RAD)
      arPOL_RAD(sy) = Trim(arPOL_RAD(sy))
      If Trim(arPOL_RAD(sy)) <> "" Then
        If Not (boJalmeVoFAIR) Then
          ' CompareMethod.Text makes the match case-insensitive.
          If InStr(arPOL_RAD(sy), "JALMEVOFAIR_NEW.ZIP", CompareMethod.Text) > 0 Then
            GoTo Pokr_sy_1
          End If
        End If

        If boJalmeVoFAIR And InStr(arPOL_RAD(sy), "JALMEVOFAIR_NEW.ZIP", CompareMethod.Text) > 0 Then
          byRAD = 0 'ze souboru JALMEVOFAIR_NEW.ZIP se nepouziva
          GoTo Pokr_sy_1X
        Else
          wcTabIndTxt.AddSR()
          ' The row just added is the last one, so its index is the count minus one.
          byRAD = wcTabIndTxt.CountSR - 1
        End If

Pokr_sy_1X:

        ' rozdelit, tj. naplnit pomocne pole arSLO
        arSLO = arPOL_RAD(sy).Split(";")
        ' Fields are 0 = server date or stamp, 1 = size, 2 = version, 3 = file name and 4 =
        ' condition. Field 0 always exists because Split returns at least one element, and the
        ' others are read only when i reaches their index.
        i = UBound(arSLO)

        Dim stDirNAME_PCback As String
        Dim stSubDIR_INTback As String
        Dim loCisVER_PCback As Long
        stDirNAME_PCback = ""
        stSubDIR_INTback = ""
        ' These defaults stay in place for names SubUpdateZnamyFile_BACK does not recognise: an
        ' empty folder, an empty server folder and version -1.
        loCisVER_PCback = -1
        '==============================================================
Nap_1:
        stRAD = ""
        If i >= 3 Then
          ' The name is uppercased here, and SubUpdateZnamyFile_BACK then replaces it ByRef with
          ' the spelling used on disk. That is why Nap_2 reads field 3 again to get the uppercase
          ' form used in the comparisons.
          stRAD = Trim(arSLO(3).ToUpper())
        End If
        SubUpdateZnamyFile_BACK(stRAD, stDirNAME_PCback, stSubDIR_INTback, loCisVER_PCback)
        Dim stFileNAME_PCback As String = stRAD
Nap_1_1:
        wcTabIndTxt(byTabIndTxtSlo01dirName_PC, byRAD) = stDirNAME_PCback
Nap_2:
        stRAD = ""
        If i >= 3 Then
          stRAD = Trim(arSLO(3).ToUpper())
        End If
        ' Column 2 keeps the uppercase name, which the Select Case at Pokr_sy_2 matches against.
        wcTabIndTxt(byTabIndTxtSlo02fileName, byRAD) = stRAD
Nap_3:
        ' For example, stAdr_Prog "C:\P" and Names_States.BIN give "C:\P\Names_States.BIN". An
        ' unknown name has an empty folder, so the path is just the file name, taken relative to
        ' the current directory.
        Dim StSpec As String = System.IO.Path.Combine(wcTabIndTxt(byTabIndTxtSlo01dirName_PC, byRAD), stFileNAME_PCback)

        wcTabIndTxt(byTabIndTxtSlo00spec_PC, byRAD) = StSpec

        boEXIST = System.IO.File.Exists(StSpec)

        wcTabIndTxt(byTabIndTxtSlo03existYN_PC, byRAD) = IIf(boEXIST, "Y", "N")

        '--------------------------------------------------------------
Nap_4:
        ' Columns 4 and 5 are always left empty by this function.
        wcTabIndTxt(byTabIndTxtSlo04datCas_PC, byRAD) = ""
Nap_5:
        wcTabIndTxt(byTabIndTxtSlo05sizeFile_PC, byRAD) = ""

        Dim stDatCas_watonBin As String = ""
        Dim stAktuVerz As String

        '==============================================================
Nap_6:
        stAktuVerz = ""
        If i >= 2 Then
          stAktuVerz = Trim(arSLO(2))
        End If

        ' For _NEW. entries, both sides get the same localized label in front, so the later string
        ' comparison turns on the version text. For example, "L  1.01.27" < "L  1.01.30" marks the
        ' entry as newer. A version of 0 or less leaves the local side as the bare label, which
        ' sorts before any non-empty server version.
        If InStr(stRAD, "_NEW.", CompareMethod.Text) > 0 Then
          stDatCas_watonBin = ""
          If loCisVER_PCback > 0 Then
            stDatCas_watonBin = FceMdb_LongToStVer(loCisVER_PCback)
          End If
          stDatCas_watonBin = FceTextJA("Verze").ToUpper() & "  " & Trim(stDatCas_watonBin)
          stAktuVerz = FceTextJA("Verze").ToUpper() & "  " & Trim(stAktuVerz)
        Else
          ' For other .BIN and .TXT entries the local value is a date read from the file. If the
          ' file is missing it stays empty, CDate then fails, and the entry counts as not newer.
          If InStr(stRAD, ".BIN", CompareMethod.Text) > 0 Or InStr(stRAD, ".TXT", CompareMethod.Text) > 0 Then
            stDatCas_watonBin = ""
            If StSpec <> "" Then
              If System.IO.File.Exists(StSpec) Then
                stDatCas_watonBin = FceDatumBINfile(StSpec)
              End If
            End If
          End If
        End If

        ' Column 6 holds either the labelled local version or the local file date, depending on
        ' the branch above.
        wcTabIndTxt(byTabIndTxtSlo06stCisVer_PC, byRAD) = stDatCas_watonBin

        '==============================================================
        ' Nap_7 : 
        wcTabIndTxt(byTabIndTxtSlo07subDirInt, byRAD) = stSubDIR_INTback

        '==============================================================
Nap_8:
        wcTabIndTxt(byTabIndTxtSlo08specInt, byRAD) = ""

        '==============================================================
Nap_9:
        ' Column 9 is always "Y" and column 8 always empty; neither is read from the index line.
        wcTabIndTxt(byTabIndTxtSlo09existYN_Int, byRAD) = "Y"

        '==============================================================
Nap_10:
        wcTabIndTxt(byTabIndTxtSlo10sizeFileInt, byRAD) = ""
        If i >= 1 Then
          wcTabIndTxt(byTabIndTxtSlo10sizeFileInt, byRAD) = Trim(arSLO(1))
        End If

        '==============================================================
Nap_11:
        wcTabIndTxt(byTabIndTxtSlo11datCasInt, byRAD) = Trim(arSLO(0))

        '==============================================================
Nap_12:

        ' For non-_NEW entries this raw field 2 is parsed as a date below, so there it must be
        ' date text rather than a version.
        wcTabIndTxt(byTabIndTxtSlo12stCisVerInt, byRAD) = stAktuVerz

        '==============================================================
        ' Nap_13 : 
        wcTabIndTxt(byTabIndTxtSlo13stPodminky, byRAD) = ""
        If i >= 4 Then
          wcTabIndTxt(byTabIndTxtSlo13stPodminky, byRAD) = Trim(arSLO(4))
        End If

        '==============================================================
        ' Nap_14 : boAktuNEW
        Dim boAktuDB As Boolean

        ' rozhodnout jestli EXT_virt je aktualni
        If InStr(stRAD, "_NEW.", CompareMethod.Binary) > 0 Then
          ' modif na string porovnani verzi
          boAktuDB = (wcTabIndTxt(byTabIndTxtSlo06stCisVer_PC, byRAD) < wcTabIndTxt(byTabIndTxtSlo12stCisVerInt, byRAD))
        Else
          ' Either text failing to parse as a date makes the entry not newer and skips straight to
          ' the flag assignment.
          Try
            datcas = CDate(wcTabIndTxt(byTabIndTxtSlo06stCisVer_PC, byRAD))
          Catch ex As Exception
            boAktuDB = False
            GoTo Pokr_sy_2
          End Try
          Try
            koncas = CDate(wcTabIndTxt(byTabIndTxtSlo12stCisVerInt, byRAD))
          Catch ex As Exception
            boAktuDB = False
            GoTo Pokr_sy_2
          End Try
          Dim spanAZ As TimeSpan = koncas - datcas
          ' Only a server date more than 61 seconds later counts as newer. For local 10:00:00, a
          ' server time of 10:01:02 (62 s) gives True and 10:01:01 (61 s) gives False, and an
          ' older server date gives a negative span, so False.
          boAktuDB = spanAZ.TotalSeconds > 61
        End If

Pokr_sy_2:
        ' Both package entries feed boAktuNewPGM, and the one that does not match boJalmeVoFAIR
        ' jumps past the assignment, so the other decides it. Its table row has already been
        ' filled by then.
        Select Case stRAD
          Case "ZALTEVIK_NEW.ZIP"
            If boJalmeVoFAIR Then
              GoTo Pokr_sy_1
            End If
            boAktuNewPGM = boAktuDB
          Case "JALMEVOFAIR_NEW.ZIP"
            If Not (boJalmeVoFAIR) Then
              GoTo Pokr_sy_1
            End If
            boAktuNewPGM = boAktuDB
          Case "ZALTEVIK_NEW.BIN"
            boAktuNewMDB = boAktuDB
          Case "NAMES_STATES.BIN"
            boAktuStates = boAktuDB
          Case "NAMES_LEAGUESFOO.BIN"
            boAktuLeaFoo = boAktuDB
          Case "NAMES_LEAGUESHOC.BIN"
            boAktuLeaHoc = boAktuDB
          Case "NAMES_TEAMSFOO.BIN"
            boAktuTeaFoo = boAktuDB
          Case "NAMES_TEAMSHOC.BIN"
            boAktuTeaHoc = boAktuDB
          Case "NAMES_BOOKEXCH.TXT"
            boAktuBooExc = boAktuDB
          Case Else
            ' Unknown names halt in the debugger only when boVyvojProstr is set; otherwise they
            ' are passed over and their row stays in the table.
            If boVyvojProstr Then Stop
        End Select

      End If
Pokr_sy_1:
    Next

    ' True after the whole index is processed, even if no known name was found.
    FceCtiTabIndTxtOK = True

  End Function

  ''' <summary>
  ''' Maps an uppercase index name to the cased file name used on disk, the local folder (stAdr_Prog
  ''' or stAdr_Data), the server folder (/UPG or /LM) and the installed version (loPgmVer, loMdbVer
  ''' or -1). Matching is done on ToUpper, so any case is accepted. An unknown name leaves all four
  ''' ByRef arguments unchanged.
  ''' </summary>
  Private Sub SubUpdateZnamyFile_BACK(ByRef stFILE_NAME As String, ByRef stDirNAME_PCback As String, ByRef stSubDIR_INTback As String, ByRef loCisVER_PCback As Long)
    Select Case stFILE_NAME.ToUpper
      Case "ZALTEVIK_NEW.ZIP", "JALMEVOFAIR_NEW.ZIP"
        stFILE_NAME = If(stFILE_NAME.ToUpper = "ZALTEVIK_NEW.ZIP", "ZalteVik_new.ZIP", "JalmeVoFAIR_new.ZIP")
        stDirNAME_PCback = stAdr_Prog
        stSubDIR_INTback = "/UPG"
        loCisVER_PCback = loPgmVer
      Case "ZALTEVIK_NEW.BIN"
        stFILE_NAME = "zaltevik_new.bin"
        stDirNAME_PCback = stAdr_Data
        stSubDIR_INTback = "/UPG"
        loCisVER_PCback = loMdbVer
      Case "NAMES_STATES.BIN"
        stFILE_NAME = "Names_States.BIN"
        stDirNAME_PCback = stAdr_Prog
        stSubDIR_INTback = "/LM"
        loCisVER_PCback = -1
      Case "NAMES_LEAGUESFOO.BIN"
        stFILE_NAME = "Names_LeaguesFOO.BIN"
        stDirNAME_PCback = stAdr_Prog
        stSubDIR_INTback = "/LM"
        loCisVER_PCback = -1
      Case "NAMES_LEAGUESHOC.BIN"
        stFILE_NAME = "Names_LeaguesHOC.BIN"
        stDirNAME_PCback = stAdr_Prog
        stSubDIR_INTback = "/LM"
        loCisVER_PCback = -1
      Case "NAMES_TEAMSFOO.BIN"
        stFILE_NAME = "Names_TeamsFOO.BIN"
        stDirNAME_PCback = stAdr_Prog
        stSubDIR_INTback = "/LM"
        loCisVER_PCback = -1
      Case "NAMES_TEAMSHOC.BIN"
        stFILE_NAME = "Names_TeamsHOC.BIN"
        stDirNAME_PCback = stAdr_Prog
        stSubDIR_INTback = "/LM"
        loCisVER_PCback = -1
      Case "NAMES_BOOKEXCH.TXT"
        stFILE_NAME = "Names_BookExch.TXT"
        stDirNAME_PCback = stAdr_Prog
        stSubDIR_INTback = "/LM"
        loCisVER_PCback = -1
      Case Else
        If boVyvojProstr Then Stop
    End Select
  End Sub

  ''' <summary>
  ''' Builds a uppercase key from the trimmed text with diacritics removed. Spaces become "_", each
  ''' listed punctuation character gets an underscore on both sides, and the whole result is wrapped
  ''' in underscores. For example, "A-B" gives "_A_-_B_". Spaces are replaced first, so the
  ''' underscores added later are not processed again.
  ''' </summary>
  Public Function FceUCaseNahradDiakritOdd(ByVal stNAZEV As String) As String
    ' Note Diakritika nahrazena za daneho jelikoz LatinTwo.DateIs
    ' pokazi radeni hodnta CBH je za HRADEC aby Hradec bylo za nakou hodnotou zacinajicim na H
    FceUCaseNahradDiakritOdd = "_" & Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(UCase(FceBezDiakritCZ(Trim(stNAZEV))), " ", "_"), ".", "_._"), ":", "_:_"), "-", "_-_"), "/", "_/_"), "\", "_\_"), "[", "_[_"), "]", "_]_"), "(", "_(_"), ")", "_)_"), "'", "_'_"), "´", "_´_"), "&", "_&_"), """", "_""_") & "_"

  End Function

  Public Function FceNactiBOtxt(ByVal stSPEC_KEY As String, ByRef stNUM_KEY5 As String, ByRef stRADbackA As String, ByRef stRADbackB As String, ByRef stRADbackC As String, ByRef stRADbackD As String, ByRef stRADbackE As String, ByRef boExi As Boolean) As Boolean
    ' zjisteni obsahu KEY
    On Error Resume Next

    FceNactiBOtxt = False

    Dim i As Integer
    Dim l As Integer
    Dim stR_8 As String = ""

    Dim stDATA2 As String = ""

    boExi = False

    ' If the file cannot be read, boExi stays False and nothing else is changed.
    If FceFileToStr(stSPEC_KEY, stDATA2) = False Then Exit Function

    boExi = True

    ' 5 znaku pred koncovkou X.TXT                            01234567890123. 14 1X.TXT
    l = InStr(1, stSPEC_KEY, "X.TXT", CompareMethod.Text)
    ' "X.TXT" must start at position 8 or later so that five characters come before it. For
    ' "AB\12345X.TXT", l = 9 and Mid gives "12345". A shorter name halts in the debugger and
    ' leaves with boExi already True and stNUM_KEY5 unchanged.
    If l < 8 Then Stop : Exit Function
    stNUM_KEY5 = Mid(stSPEC_KEY, l - 5, 5)

    ' Each pass takes the text up to the next CRLF. If the file has fewer than nine lines, the
    ' remaining passes take empty strings.
    For i = 0 To 8

      l = InStr(stDATA2, Chr(13) & Chr(10))
      If l = 0 Then
        stR_8 = stDATA2
        stDATA2 = ""
      Else
        stR_8 = Left(stDATA2, l - 1)
        stDATA2 = Mid(stDATA2, l + 2)
      End If

      Select Case i
        Case 0
          ' Head and tail come from the unpadded line, and the line is padded to 16 characters
          ' only so that the Mid length is not negative. A 20-character line gives a head of
          ' characters 1 to 8, a middle of 9 to 12 and a tail of 13 to 20. A 10-character line
          ' gives overlapping head and tail and an empty middle. Cases 1 to 8 repeat this for
          ' their own line.
          stNultyKontZac = Left(stR_8, 8)
          stNultyKontKon = Right(stR_8, 8)
          l = Len(stR_8)
          If l < 16 Then
            stR_8 = stR_8 & Space(16 - l)
          End If
          stNultyKontRet = Mid(stR_8, 9, Len(stR_8) - 16)
        Case 1
          stPrvniKontZac = Left(stR_8, 8)
          stPrvniKontKon = Right(stR_8, 8)
          l = Len(stR_8)
          If l < 16 Then
            stR_8 = stR_8 & Space(16 - l)
          End If
          stPrvniKontRet = Mid(stR_8, 9, Len(stR_8) - 16)
        Case 2
          stDruhaKontZac = Left(stR_8, 8)
          stDruhaKontKon = Right(stR_8, 8)
          l = Len(stR_8)
          If l < 16 Then
            stR_8 = stR_8 & Space(16 - l)
          End If
          stDruhaKontRet = Mid(stR_8, 9, Len(stR_8) - 16)
        Case 3
          stTretiKontZac = Left(stR_8, 8)
          stTretiKontKon = Right(stR_8, 8)
          l = Len(stR_8)
          If l < 16 Then
            stR_8 = stR_8 & Space(16 - l)
          End If
          stTretiKontRet = Mid(stR_8, 9, Len(stR_8) - 16)
        Case 4
          stCtvrtyKontZac = Left(stR_8, 8)
          stCtvrtyKontKon = Right(stR_8, 8)
          l = Len(stR_8)
          If l < 16 Then
            stR_8 = stR_8 & Space(16 - l)
          End If
          stCtvrtyKontRet = Mid(stR_8, 9, Len(stR_8) - 16)
        Case 5
          stPataKontZac = Left(stR_8, 8)
          stPataKontKon = Right(stR_8, 8)
          l = Len(stR_8)
          If l < 16 Then
            stR_8 = stR_8 & Space(16 - l)
          End If
          stPataKontRet = Mid(stR_8, 9, Len(stR_8) - 16)
        Case 6
          stSesteKontZac = Left(stR_8, 8)
          stSesteKontKon = Right(stR_8, 8)
          l = Len(stR_8)
          If l < 16 Then
            stR_8 = stR_8 & Space(16 - l)
          End If
          stSesteKontRet = Mid(stR_8, 9, Len(stR_8) - 16)
        Case 7
          stSedmyKontZac = Left(stR_8, 8)
          stSedmyKontKon = Right(stR_8, 8)
          l = Len(stR_8)
          If l < 16 Then
            stR_8 = stR_8 & Space(16 - l)
          End If
          stSedmyKontRet = Mid(stR_8, 9, Len(stR_8) - 16)
        Case 8
          stOsmyKontZac = Left(stR_8, 8)
          stOsmyKontKon = Right(stR_8, 8)
          l = Len(stR_8)
          If l < 16 Then
            stR_8 = stR_8 & Space(16 - l)
          End If
          stOsmyKontRet = Mid(stR_8, 9, Len(stR_8) - 16)
      End Select
    Next i

    stRADbackA = stDruhaKontRet
    stRADbackB = stTretiKontRet
    stRADbackC = stCtvrtyKontRet
    stRADbackD = stPataKontRet
    stRADbackE = stSesteKontRet

  End Function

  ''' <summary>
  ''' Keeps a running value that starts at 77 and adds each character code through SubNovaPoz: first
  ''' the five key characters, then 48 characters of stRAD48. After every third character the value
  ''' is turned into one output character by a fixed table, giving 16 characters in all. The first 8
  ''' become the head and the next 8 the tail.
  ''' </summary>
  Public Sub SubKont(ByVal byRAD As Byte, ByVal stNUM_KEY5 As String, ByRef stKONT_ZAC8 As String, ByVal stRAD48 As String, ByRef stKONT_KON8 As String)
    Dim ibyPOR_RAD As Byte
    Dim ibyPOR_IZN As Integer
    Dim inPOR As Integer

    inPOR = 77 ' inicializace

    ' prvnich 5 znaku
    SubNovaPoz(inPOR, Asc(Left(stNUM_KEY5, 1)))
    SubNovaPoz(inPOR, Asc(Mid(stNUM_KEY5, 2, 1)))
    SubNovaPoz(inPOR, Asc(Mid(stNUM_KEY5, 3, 1)))
    SubNovaPoz(inPOR, Asc(Mid(stNUM_KEY5, 4, 1)))
    SubNovaPoz(inPOR, Asc(Mid(stNUM_KEY5, 5, 1)))

    Dim stBrIZNAK As String = ""

    ibyPOR_RAD = 0

    For ibyPOR_IZN = 1 To 48

      ' Text shorter than 48 characters counts as padded with spaces (code 32), and characters
      ' past 48 are ignored.
      If ibyPOR_IZN > Len(stRAD48) Then
        SubNovaPoz(inPOR, 32)
      Else
        SubNovaPoz(inPOR, Asc(Mid(stRAD48, ibyPOR_IZN, 1)))
      End If

      ibyPOR_RAD = ibyPOR_RAD + 1

      ' Three characters per output character times 16 outputs uses exactly the 48 positions.
      If ibyPOR_RAD = 3 Then

        ibyPOR_RAD = 0
        ' With non-negative character codes, SubNovaPoz keeps the value within 33 to 126, which is
        ' exactly the range of the cases below.
        Select Case inPOR
          Case 33
            stBrIZNAK = stBrIZNAK & "t"
          Case 34
            stBrIZNAK = stBrIZNAK & "`"
          Case 35
            stBrIZNAK = stBrIZNAK & Chr(34)
          Case 36
            stBrIZNAK = stBrIZNAK & "u"
          Case 37
            stBrIZNAK = stBrIZNAK & "c"
          Case 38
            stBrIZNAK = stBrIZNAK & "e"
          Case 39
            stBrIZNAK = stBrIZNAK & "i"
          Case 40
            stBrIZNAK = stBrIZNAK & "V"
          Case 41
            stBrIZNAK = stBrIZNAK & ")"
          Case 42
            stBrIZNAK = stBrIZNAK & "z"
          Case 43
            stBrIZNAK = stBrIZNAK & "Z"
          Case 44
            stBrIZNAK = stBrIZNAK & "#"
          Case 45
            stBrIZNAK = stBrIZNAK & "n"
          Case 46
            stBrIZNAK = stBrIZNAK & "%"
          Case 47
            stBrIZNAK = stBrIZNAK & "]"
          Case 48
            stBrIZNAK = stBrIZNAK & "x"
          Case 49
            stBrIZNAK = stBrIZNAK & "X"
          Case 50
            stBrIZNAK = stBrIZNAK & "6"
          Case 51
            stBrIZNAK = stBrIZNAK & "_"
          Case 52
            stBrIZNAK = stBrIZNAK & "W"
          Case 53
            stBrIZNAK = stBrIZNAK & Chr(92)
          Case 54
            stBrIZNAK = stBrIZNAK & "f"
          Case 55
            stBrIZNAK = stBrIZNAK & "b"
          Case 56
            stBrIZNAK = stBrIZNAK & "O"
          Case 57
            stBrIZNAK = stBrIZNAK & "}"
          Case 58
            stBrIZNAK = stBrIZNAK & "v"
          Case 59
            stBrIZNAK = stBrIZNAK & "S"
          Case 60
            stBrIZNAK = stBrIZNAK & "/"
          Case 61
            stBrIZNAK = stBrIZNAK & "q"
          Case 62
            stBrIZNAK = stBrIZNAK & "h"
          Case 63
            stBrIZNAK = stBrIZNAK & "a"
          Case 64
            stBrIZNAK = stBrIZNAK & "w"
          Case 65
            stBrIZNAK = stBrIZNAK & "1"
          Case 66
            stBrIZNAK = stBrIZNAK & "A"
          Case 67
            stBrIZNAK = stBrIZNAK & "J"
          Case 68
            stBrIZNAK = stBrIZNAK & "U"
          Case 69
            stBrIZNAK = stBrIZNAK & "@"
          Case 70
            stBrIZNAK = stBrIZNAK & "M"
          Case 71
            stBrIZNAK = stBrIZNAK & "R"
          Case 72
            stBrIZNAK = stBrIZNAK & "0"
          Case 73
            stBrIZNAK = stBrIZNAK & "N"
          Case 74
            stBrIZNAK = stBrIZNAK & "^"
          Case 75
            stBrIZNAK = stBrIZNAK & "m"
          Case 76
            stBrIZNAK = stBrIZNAK & "D"
          Case 77
            stBrIZNAK = stBrIZNAK & "8"
          Case 78
            stBrIZNAK = stBrIZNAK & "E"
          Case 79
            stBrIZNAK = stBrIZNAK & "s"
          Case 80
            stBrIZNAK = stBrIZNAK & "."
          Case 81
            stBrIZNAK = stBrIZNAK & "p"
          Case 82
            stBrIZNAK = stBrIZNAK & "?"
          Case 83
            stBrIZNAK = stBrIZNAK & ":"
          Case 84
            stBrIZNAK = stBrIZNAK & "["
          Case 85
            stBrIZNAK = stBrIZNAK & "y"
          Case 86
            stBrIZNAK = stBrIZNAK & "T"
          Case 87
            stBrIZNAK = stBrIZNAK & "d"
          Case 88
            stBrIZNAK = stBrIZNAK & "&"
          Case 89
            stBrIZNAK = stBrIZNAK & "-"
          Case 90
            stBrIZNAK = stBrIZNAK & "3"
          Case 91
            stBrIZNAK = stBrIZNAK & "r"
          Case 92
            stBrIZNAK = stBrIZNAK & "4"
          Case 93
            stBrIZNAK = stBrIZNAK & "g"
          Case 94
            stBrIZNAK = stBrIZNAK & "l"
          Case 95
            stBrIZNAK = stBrIZNAK & "!"
          Case 96
            stBrIZNAK = stBrIZNAK & "="
          Case 97
            stBrIZNAK = stBrIZNAK & "$"
          Case 98
            stBrIZNAK = stBrIZNAK & "{"
          Case 99
            stBrIZNAK = stBrIZNAK & "C"
          Case 100
            stBrIZNAK = stBrIZNAK & "K"
          Case 101
            stBrIZNAK = stBrIZNAK & "~"
          Case 102
            stBrIZNAK = stBrIZNAK & "9"
          Case 103
            stBrIZNAK = stBrIZNAK & ">"
          Case 104
            stBrIZNAK = stBrIZNAK & ","
          Case 105
            stBrIZNAK = stBrIZNAK & "j"
          Case 106
            stBrIZNAK = stBrIZNAK & "Y"
          Case 107
            stBrIZNAK = stBrIZNAK & "7"
          Case 108
            stBrIZNAK = stBrIZNAK & "2"
          Case 109
            stBrIZNAK = stBrIZNAK & "'"
          Case 110
            stBrIZNAK = stBrIZNAK & "*"
          Case 111
            stBrIZNAK = stBrIZNAK & "+"
          Case 112
            stBrIZNAK = stBrIZNAK & "|"
          Case 113
            stBrIZNAK = stBrIZNAK & "("
          Case 114
            stBrIZNAK = stBrIZNAK & "I"
          Case 115
            stBrIZNAK = stBrIZNAK & "<"
          Case 116
            stBrIZNAK = stBrIZNAK & "P"
          Case 117
            stBrIZNAK = stBrIZNAK & ";"
          Case 118
            stBrIZNAK = stBrIZNAK & "B"
          Case 119
            stBrIZNAK = stBrIZNAK & "F"
          Case 120
            stBrIZNAK = stBrIZNAK & "o"
          Case 121
            stBrIZNAK = stBrIZNAK & "L"
          Case 122
            stBrIZNAK = stBrIZNAK & "H"
          Case 123
            stBrIZNAK = stBrIZNAK & "5"
          Case 124
            stBrIZNAK = stBrIZNAK & "Q"
          Case 125
            stBrIZNAK = stBrIZNAK & "k"
          Case 126
            stBrIZNAK = stBrIZNAK & "G"
          Case Else
            Stop
        End Select

      End If

    Next ibyPOR_IZN

    ' The 16 output characters are split into the 8-character head and the 8-character tail.
    stKONT_ZAC8 = Left(stBrIZNAK, 8) ' procedura zprava
    stKONT_KON8 = Mid(stBrIZNAK, 9, 8) ' procedura zprava

  End Sub

  ''' <summary>
  ''' Adds the code and subtracts 94 while the total is above 126, which keeps a value that started
  ''' at 33 or more within 33 to 126. For example, 77 plus 65 is 142, which becomes 48.
  ''' </summary>
  Private Sub SubNovaPoz(ByRef inPoz As Integer, ByVal inZnak As Integer)

    inPoz = inPoz + inZnak
    Do While inPoz > 126

      inPoz = inPoz - 94

    Loop

  End Sub

  ''' <summary>
  ''' Returns byDEL random characters, or an empty string when byDEL is 0. Randomize reseeds from
  ''' the timer on every call.
  ''' </summary>
  Public Function FceNahodRet(ByVal byRAD As Byte, ByVal byDEL As Byte) As String
    ' nadoporucuji jen impl. ascii 33 az 127
    On Error Resume Next
    Dim stRETN As String
    Dim inPOR As Integer
    Dim RR As Single
    Dim stR_1 As String

    stRETN = ""
    Randomize()
    For inPOR = 1 To byDEL
      RR = Rnd()
      ' Rnd lies in [0, 1), so 33 + RR * 93 lies in [33, 126). Converting that Single to the
      ' Integer Chr needs rounds it to a code from 33 to 126.
      stR_1 = Chr(33 + RR * (93))
      stRETN = stRETN & stR_1
    Next inPOR

    FceNahodRet = stRETN

  End Function

  ''' <summary>
  ''' Truncates or pads with spaces to exactly byDEL characters. For example, ("ABC", 5) gives "ABC
  ''' " and ("ABCDEF", 4) gives "ABCD".
  ''' </summary>
  Public Function FceZarovRet(ByVal byDEL As Byte, ByVal stRET As String) As String
    On Error Resume Next
    If Len(stRET) >= byDEL Then
      FceZarovRet = Left(stRET, byDEL)
    Else
      FceZarovRet = stRET & Space(byDEL - Len(stRET))
    End If
  End Function

End Module
