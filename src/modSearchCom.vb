Imports System.IO
Imports System.Text

''' <summary>
''' All procedures here share the module-level fields below. FceInitNames_StatesLeaguesTeams loads
''' the state table and one sport's league and team tables into those fields.
''' SubInitNames_StatesLeaguesTeamsStr_Akt then copies that sport's strings into the _akt fields.
''' The league and team lookups read only the _akt strings, so they depend on a successful load for
''' the sport they are asked about.
''' </summary>
Module modSearchCom

    '==========================================================================================================================================================================================================
    '==========================================================================================================================================================================================================
    '==========================================================================================================================================================================================================
    'NAČTENÍ ČTI NAMES
    Public boInitedNames_BookExch As Boolean
    ''' <summary>
    ''' Source path for FceInitCtiNames_BookExch. It is read through FceFileToStr, so it gets no
    ''' byte shift, unlike the state, league and team tables.
    ''' </summary>
    Public stSpecNames_BookExch As String

    ''' <summary>
    ''' Language marker for the state table. A value below 0 means not loaded and makes
    ''' FceInitNames_StatesLeaguesTeams load it; any other value is the language it was loaded in. A
    ''' fresh module holds 0, which the &lt; 0 checks treat as loaded, so SubDEINITall has to run
    ''' before the first load.
    ''' </summary>
    Public enInitedNames_StatesJAZ As enJazyk
    ''' <summary>
    ''' Source of the encoded state table. FceFileToBinStr downloads it when the text contains
    ''' "HTTP:" in any letter case; otherwise it must name an existing file.
    ''' </summary>
    Public stSpecNames_States As String

    ''' <summary>
    ''' This marker and the three marker/source pairs after it follow the same rule as the state
    ''' pair, one pair per sport for leagues and for teams.
    ''' </summary>
    Public enInitedNames_LeaguesFooJAZ As enJazyk
    Public stSpecNames_LeaguesFOO As String

    Public enInitedNames_LeaguesHocJAZ As enJazyk
    Public stSpecNames_LeaguesHOC As String

    Public enInitedNames_TeamsFooJAZ As enJazyk
    Public stSpecNames_TeamsFOO As String

    Public enInitedNames_TeamsHocJAZ As enJazyk
    Public stSpecNames_TeamsHOC As String

    ''' <summary>
    ''' Sport that the _akt strings were last set for; True selects the HOC tables. The lookup entry
    ''' points compare it with their boHOC argument and re-point the _akt strings when the two
    ''' differ.
    ''' </summary>
    Public boInitedNames_StatesLeaguesTeamsStr_AktHOC As Boolean
    ''' <summary>
    ''' Language of the last FceInitNames_StatesLeaguesTeams call. It is reused when
    ''' SubInitNames_StatesLeaguesTeamsStr_Akt has to start a load by itself.
    ''' </summary>
    Public enInitedNames_StatesLeaguesTeamsStr_JazDEF As enJazyk

    Public stHLEDseznZkr4_BookExch As String

    ''' <summary>
    ''' Every ...DATCAS string receives the last 16 characters of its source. FceFileToBinStr leaves
    ''' those characters unshifted, and each loader cuts them off before parsing the rest.
    ''' </summary>
    Public stHLEDbookExchDATCAS As String
    ''' <summary>
    ''' After loading, POP reads "#code\name\tail#code\name\tail#...", with the name chosen for the
    ''' load language. Lookups search for "#" &amp; code &amp; "\" and read up to the next "\".
    ''' </summary>
    Public stHLEDstatesPOP As String
    ''' <summary>
    ''' REG is the upper-cased part after the "##~##" separator and starts with "##". Each block
    ''' opens with "##", a region code and ",", and ends at the next "##". Its "#"-separated entries
    ''' hold a three-character state code and, from the fifth character on, a match definition.
    ''' </summary>
    Public stHLEDstatesREG As String
    ''' <summary>
    ''' PRIO is the upper-cased part before "##~##", up to and including that "##". FceStat scans it
    ''' from the third character with the same code and definition layout when no region is given,
    ''' and the first match wins.
    ''' </summary>
    Public stHLEDstatesPRIO As String
    Public stHLEDstatesDATCAS As String

    ''' <summary>
    ''' Each sport's league strings follow the same split as the states. POP is the rebuilt
    ''' "#STA,SOU\name\desc|extra#" list, STASOU is the upper-cased part after "##~##", and SOU5 is
    ''' the part before it.
    ''' </summary>
    Public stHLEDleaguesPOPfoo As String
    Public stHLEDleaguesSTASOUfoo As String
    Public stHLEDleaguesSOU5foo As String
    Public stHLEDleaguesDATCASfoo As String

    Public stHLEDleaguesPOPhoc As String
    Public stHLEDleaguesSTASOUhoc As String
    Public stHLEDleaguesSOU5hoc As String
    Public stHLEDleaguesDATCAShoc As String

    ''' <summary>
    ''' The team strings are split the same way. POP entries start with a five-character team code,
    ''' STASOU blocks are keyed "##STA,SOU," and SOU5 blocks are keyed "##SOU,".
    ''' </summary>
    Public stHLEDteamsPOPfoo As String
    Public stHLEDteamsSTASOUfoo As String
    Public stHLEDteamsSOU5foo As String
    Public stHLEDteamsDATCASfoo As String

    Public stHLEDteamsPOPhoc As String
    Public stHLEDteamsSTASOUhoc As String
    Public stHLEDteamsSOU5hoc As String
    Public stHLEDteamsDATCAShoc As String

    ''' <summary>
    ''' These hold copies of one sport's league and team strings and are set only by
    ''' SubInitNames_StatesLeaguesTeamsStr_Akt. FceSpoStaSouLeagToStaSouZkr35 and
    ''' FceSpoStaSouTeamToTeamZkr5 read these copies instead of the per-sport fields.
    ''' </summary>
    Public stSpecNames_Leagues_akt As String
    Public stSpecNames_Teams_akt As String

    Public stHLEDleaguesPOP_akt As String
    Public stHLEDleaguesSTASOU_akt As String
    Public stHLEDleaguesSOU5_akt As String

    Public stHLEDteamsPOP_akt As String
    Public stHLEDteamsSTASOU_akt As String
    Public stHLEDteamsSOU5_akt As String

    '-------------------------------------------------------------------------------------
    Public wcTabBookExch As wc_PoleSR
    ''' <summary>
    ''' Column indices into wcTabBookExch; byTabBookExchPoc gives the column count of six.
    ''' </summary>
    Public Const byTabBookExch0stZkr4 As Integer = 0
    Public Const byTabBookExch1stName As Integer = 1
    Public Const byTabBookExch2groupAF As Integer = 2
    Public Const byTabBookExch3stTest1 As Integer = 3
    Public Const byTabBookExch4stTest2 As Integer = 4
    Public Const byTabBookExch5stTest3 As Integer = 5
    Public Const byTabBookExchPoc As Integer = 6

    ''' <summary>
    ''' wcTabTeams and wcTabLeagues use the same six-column index layout as wcTabBookExch.
    ''' </summary>
    Public wcTabTeams As wc_PoleSR
    Public Const byTabTeams0stZkr4 As Integer = 0
    Public Const byTabTeams1stName As Integer = 1
    Public Const byTabTeams2groupAF As Integer = 2
    Public Const byTabTeams3stTest1 As Integer = 3
    Public Const byTabTeams4stTest2 As Integer = 4
    Public Const byTabTeams5stTest3 As Integer = 5
    Public Const byTabTeamsPoc As Integer = 6

    Public wcTabLeagues As wc_PoleSR
    Public Const byTabLeagues0stZkr4 As Integer = 0
    Public Const byTabLeagues1stName As Integer = 1
    Public Const byTabLeagues2groupAF As Integer = 2
    Public Const byTabLeagues3stTest1 As Integer = 3
    Public Const byTabLeagues4stTest2 As Integer = 4
    Public Const byTabLeagues5stTest3 As Integer = 5
    Public Const byTabLeaguesPoc As Integer = 6

    ''' <summary>
    ''' Columns of the index table that FceCti__IndexDown fills. Column 0 is the key (sport, state,
    ''' competition and women code separated by bars), 1 the league text, 2 the second "|~|" field,
    ''' 3 the label set by FceFillCombo__IndexDown, 4 the third "|~|" field and 5 the code after the
    ''' last "|".
    ''' </summary>
    Public wcTabIndeDown As wc_PoleSR
    Public Const byTabIndeDownSlo0spoStaSouWom As Integer = 0
    Public Const byTabIndeDownSlo1stLeague50int As Integer = 1
    Public Const byTabIndeDownSlo2dateTimeGMTmax As Integer = 2
    Public Const byTabIndeDownSlo3stLeagueAktJaz As Integer = 3
    Public Const byTabIndeDownSlo4stNazevExtDown As Integer = 4
    '------------------
    Public Const byTabIndeDownSlo5stKodDowSum As Integer = 5
    Public Const byTabIndeDownSloPoc As Integer = 6
    '------------------
    Public byPosunStates = 41 + 20
    Public byPosunLeagues = 43 + 20
    Public byPosunTeams = 45 + 20
    Public byPosunListMatch = 47 + 20

    '==========================================================================================================================================================================================================
    '==========================================================================================================================================================================================================
    Public Function FceUCaseNahradDiakritOdd(stNAZEV As String) As String
        '--------------------------------------------------------------------------------------
        Dim stRES As String
        ' Trims and upper-cases the FceBezDiakritCZ output. Spaces become "_", each listed
        ' punctuation mark gets "_" on both sides, and the whole text is wrapped in "_", so words
        ' end up bounded by underscores like the "_CUP_" and "_WOMEN" tokens tested later in this
        ' module. The innermost Replace runs first. Example, taking the FceBezDiakritCZ output as
        ' "Ab. Cd-Ef": it becomes "AB. CD-EF", then "AB._CD-EF", then "AB_._CD_-_EF", and finally
        ' "_AB_._CD_-_EF_".
        stRES = "_" & _
                Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(UCase(FceBezDiakritCZ(Trim(stNAZEV))), _
                                                                                         " ", "_"), ".", "_._"), ":", "_:_"), "-", "_-_"), "/", "_/_"), "\", "_\_"), "[", "_[_"), "]", "_]_"), "(", "_(_"), ")", "_)_"), "'", "_'_"), "´", "_´_"), "&", "_&_"), Chr(34), "_""_"), "~", "_~_") & _
                "_"
        FceUCaseNahradDiakritOdd = stRES
        '--------------------------------------------------------------------------------------
    End Function

    '############################################################################################################################
    Public Function FceFileToBinStr(stSpec As String, ByRef stFileStr As String, byPOSUN As Byte, Optional ByRef boERR_DownLoad As Boolean = False) As Boolean
        '--------------------------------------------------------------------------------------------------
        Dim byFileARR_HTTP() As Byte
        Dim boHTTP As Boolean
        Dim byPos As Byte
        Dim boRES As Boolean
        '------------------------------------------------------------------------------------
        Dim i As Integer
        '------------------------------------------------------------------------------------
        'Výstupní proměnné
        Dim byKod As Byte
        '------------------------------------------------------------------------------------
        byPos = 0
        ' The test ignores letter case and finds "HTTP:" anywhere in the text, not only at the
        ' start. A local path that does not exist ends the function with False before anything is
        ' read.
        boHTTP = (InStr(stSpec, "HTTP:", CompareMethod.Text) > 0)
        If Not (boHTTP) Then
            If Not File.Exists(stSpec) Then
                boRES = False
                Exit Function
            End If
        End If
        Try

            If boHTTP Then
                ' The bytes are fetched as they are, through a file as the Names_*.BIN download
                ' does; a text download would decode them and lose every byte from 0x80 up.
                Dim stFile As String = Path.GetTempFileName()
                Dim byERR As Byte = FceDownLoadFileObec(stSpec, stFile, "")
                If byERR = 0 Then byFileARR_HTTP = File.ReadAllBytes(stFile)
                File.Delete(stFile)
                '------------------------------------------------------------------------------------
                If byERR <> 0 Then
                    ' A non-zero result from FceDownLoadFileObec sets boERR_DownLoad. A failure while
                    ' converting the bytes does not set it, so callers can tell the two cases
                    ' apart.
                    boERR_DownLoad = True
                    boRES = False
                    Exit Try
                End If
                ' An empty download counts as success with an empty result. The loaders then find
                ' no "##" marker and return False themselves.
                If byFileARR_HTTP.Length = 0 Then
                    stFileStr = ""
                    boRES = True
                    Exit Try
                End If
            Else
                byFileARR_HTTP = File.ReadAllBytes(stSpec)
            End If
            ' iUBound is the last index, so the shift loop stops 16 bytes before the end and those
            ' bytes stay as stored. They form the plain trailer that the loaders split off.
            ' Example: a 100-byte file has indices 0 to 83 shifted and 84 to 99 kept. An empty
            ' local file makes the StringBuilder capacity -1, which throws and returns False
            ' through the Catch.
            Dim iUBound As Integer = UBound(byFileARR_HTTP)
            Dim iTmpLon As Short
            For i = 0 To iUBound - 16
                ' Computes the byte minus the shift, modulo 256. Example with a shift of 20: byte
                ' 200 becomes 180, and byte 10 becomes -10 + 256 = 246. The Short holds the
                ' intermediate range of -255 to 255, which a Byte could not hold.
                iTmpLon = byFileARR_HTTP(i)
                iTmpLon = iTmpLon - byPOSUN
                If iTmpLon >= 0 Then
                    byFileARR_HTTP(i) = iTmpLon
                Else
                    byFileARR_HTTP(i) = iTmpLon + 256
                End If
            Next i
            ' Chr turns each byte into exactly one character, trailer included, so character
            ' positions in the result match byte positions. The loaders rely on this when they cut
            ' the 16-character trailer with Mid.
            Dim MyStringBuilder As New StringBuilder(iUBound)
            For i = 0 To iUBound
                MyStringBuilder.Append(Chr(byFileARR_HTTP(i)))
            Next i
            stFileStr = MyStringBuilder.ToString()
            boRES = True
        Catch
            ' Any exception during the read or conversion ends here with False. When boVyvojProstr
            ' is set, Stop breaks into the debugger first.
            If boVyvojProstr Then Stop
            boRES = False
        End Try
        FceFileToBinStr = boRES
        '------------------------------------------------------------------------------------
    End Function
    '############################################################################################################################
    Public Sub SubDEINITall()
        '----------------------------------------------------
        enInitedNames_StatesJAZ = -1
        ' Setting every language marker to -1 makes the next FceInitNames_StatesLeaguesTeams
        ' reload the state table and the requested sport's tables, for example in a new language.
        ' The _akt strings keep their old content until that load succeeds.
        enInitedNames_LeaguesHocJAZ = -1
        enInitedNames_LeaguesFooJAZ = -1
        enInitedNames_TeamsHocJAZ = -1
        enInitedNames_TeamsFooJAZ = -1
        '----------------------------------------------------
    End Sub
    '############################################################################################################################
    Public Function FceInitNames_StatesLeaguesTeams(boHOC As Boolean, enJAZ As enJazyk) As Boolean
        '--------------------------------------------------------------------------------------------------
        Dim boRES As Boolean
        '------------------------------------------------------------------------------------
        enInitedNames_StatesLeaguesTeamsStr_JazDEF = enJAZ
        '----------------------------------------------------
        If enInitedNames_StatesJAZ < 0 Then
            If FceInitCtiNames_States(stHLEDstatesDATCAS, stHLEDstatesPOP, stHLEDstatesREG, stHLEDstatesPRIO, enJAZ) Then enInitedNames_StatesJAZ = enJAZ
        End If
        If (enInitedNames_LeaguesHocJAZ < 0) And boHOC Then
            If FceInitCtiNames_Leagues(True, stHLEDleaguesDATCAShoc, stHLEDleaguesPOPhoc, stHLEDleaguesSTASOUhoc, stHLEDleaguesSOU5hoc, enJAZ) Then enInitedNames_LeaguesHocJAZ = enJAZ
        End If
        If (enInitedNames_LeaguesFooJAZ < 0) And Not (boHOC) Then
            If FceInitCtiNames_Leagues(False, stHLEDleaguesDATCASfoo, stHLEDleaguesPOPfoo, stHLEDleaguesSTASOUfoo, stHLEDleaguesSOU5foo, enJAZ) Then enInitedNames_LeaguesFooJAZ = enJAZ
        End If
        If (enInitedNames_TeamsHocJAZ < 0) And boHOC Then
            If FceInitCtiNames_Teams(True, stHLEDteamsDATCAShoc, stHLEDteamsPOPhoc, stHLEDteamsSTASOUhoc, stHLEDteamsSOU5hoc, enJAZ) Then enInitedNames_TeamsHocJAZ = enJAZ
        End If
        If (enInitedNames_TeamsFooJAZ < 0) And Not (boHOC) Then
            If FceInitCtiNames_Teams(False, stHLEDteamsDATCASfoo, stHLEDteamsPOPfoo, stHLEDteamsSTASOUfoo, stHLEDteamsSOU5foo, enJAZ) Then enInitedNames_TeamsFooJAZ = enJAZ
        End If
        ' True when the states and both tables of the requested sport are loaded; the other
        ' sport's markers do not count. Example: with boHOC = False, the state, football league
        ' and football team markers must all be 0 or above.
        boRES = ((enInitedNames_StatesJAZ >= 0) And ((enInitedNames_LeaguesHocJAZ >= 0) Or Not (boHOC)) And ((enInitedNames_LeaguesFooJAZ >= 0) Or (boHOC))) And _
                ((enInitedNames_TeamsHocJAZ >= 0) Or Not (boHOC)) And ((enInitedNames_TeamsFooJAZ >= 0) Or (boHOC))
        ' Only a complete load re-points the _akt strings. After a failure they keep whatever
        ' sport they held before.
        If boRES Then SubInitNames_StatesLeaguesTeamsStr_Akt(boHOC)
        FceInitNames_StatesLeaguesTeams = boRES
        '------------------------------------------------------------------------------------
    End Function
    '############################################################################################################################
    Public Sub SubInitNames_StatesLeaguesTeamsStr_Akt(boHOC As Boolean)
        '--------------------------------------------------------------------------------------------------
        boInitedNames_StatesLeaguesTeamsStr_AktHOC = boHOC
        ' The sport flag is written before this check, so after a failed load it already names the
        ' requested sport. Entry points comparing boHOC with the flag will then not call this sub
        ' again until the sport changes.
        If boHOC Then
            ' When the sport's tables are missing, the load goes through
            ' FceInitNames_StatesLeaguesTeams. That function calls back into this sub only after a
            ' complete load, so the nested call does the copying and the recursion stops after one
            ' round.
            If (enInitedNames_LeaguesHocJAZ < 0) Or (enInitedNames_TeamsHocJAZ < 0) Then
                FceInitNames_StatesLeaguesTeams(boHOC, enInitedNames_StatesLeaguesTeamsStr_JazDEF)
                Exit Sub
            End If
            ' Copies the hockey strings into the _akt fields that the league and team lookups
            ' read.
            stSpecNames_Leagues_akt = stSpecNames_LeaguesHOC
            stHLEDleaguesPOP_akt = stHLEDleaguesPOPhoc
            stHLEDleaguesSTASOU_akt = stHLEDleaguesSTASOUhoc
            stHLEDleaguesSOU5_akt = stHLEDleaguesSOU5hoc
            stSpecNames_Teams_akt = stSpecNames_TeamsHOC
            stHLEDteamsPOP_akt = stHLEDteamsPOPhoc
            stHLEDteamsSTASOU_akt = stHLEDteamsSTASOUhoc
            stHLEDteamsSOU5_akt = stHLEDteamsSOU5hoc
        Else
            If (enInitedNames_LeaguesFooJAZ < 0) Or (enInitedNames_TeamsFooJAZ < 0) Then
                FceInitNames_StatesLeaguesTeams(boHOC, enInitedNames_StatesLeaguesTeamsStr_JazDEF)
                Exit Sub
            End If
            stSpecNames_Leagues_akt = stSpecNames_LeaguesFOO
            stHLEDleaguesPOP_akt = stHLEDleaguesPOPfoo
            stHLEDleaguesSTASOU_akt = stHLEDleaguesSTASOUfoo
            stHLEDleaguesSOU5_akt = stHLEDleaguesSOU5foo
            stSpecNames_Teams_akt = stSpecNames_TeamsFOO
            stHLEDteamsPOP_akt = stHLEDteamsPOPfoo
            stHLEDteamsSTASOU_akt = stHLEDteamsSTASOUfoo
            stHLEDteamsSOU5_akt = stHLEDteamsSOU5foo
        End If
        '------------------------------------------------------------------------------------
    End Sub

    'BEGIN----------------------------------------------------------------------------
    Public Function FceInitCtiNames_BookExch(ByRef stHLED_BookExchDATCASback As String, ByRef stSEZN_Zkr4_BookExch As String) As Boolean
        '--------------------------------------------------------------------------------------------------
        Dim boRES As Boolean
        Dim stNames As String
        '------------------------------------------------------------------------------------
        Dim i As Short
        Dim iUBoundPole As Short
        Dim iUBoundSOUPR As Byte
        Dim arrMeziRadky() As String
        Dim stPrefix As String
        Dim stPOLE As String
        Dim stZkr4 As String
        Dim stboMinusFIL As String
        Dim stText_a_ktr_lang As String
        Dim stSoubor_zz As String
        Dim lIndexRad As Long
        Dim stNul4 As String
        '------------------------------------------------------------------------------------
        stNames = ""
        ' Each escaped "\;" is swapped for this marker before the split, so a semicolon written
        ' that way stays inside its field instead of splitting it.
        stNul4 = "$%^&"
        ' The code list starts with a bar, and each row appends its code and another bar, giving
        ' "|c1|c2|" with every code bracketed. With no rows it stays "|".
        stSEZN_Zkr4_BookExch = "|"
        ' The file is read without the byte shift. The 16-character trailer is split off below
        ' even when the read failed.
        boRES = FceFileToStr(stSpecNames_BookExch, stNames)
        ' Mid is 1-based, so starting at Length - 15 takes exactly the last 16 characters.
        ' Example: with 40 characters, characters 25 to 40 become the trailer and 1 to 24 remain
        ' for parsing.
        If stNames.Length < 16 Then
            stHLED_BookExchDATCASback = ""
        Else
            stHLED_BookExchDATCASback = Mid(stNames, stNames.Length - 15, 16)
            stNames = Mid(stNames, 1, stNames.Length - 16)
        End If
        If boRES Then
            Dim arrRADKY() As String
            ' The Chr(10) removal below clears line-feed characters the split leaves in the rows.
            ' UBound - 1 skips the last piece, so the text is expected to end with a line break;
            ' otherwise its last row is not read.
            arrRADKY = stNames.Split(vbCrLf)
            iUBoundPole = UBound(arrRADKY) - 1
            wcTabBookExch = New wc_PoleSR
            wcTabBookExch.InitSR(6, iUBoundPole + 2, 5)
            With wcTabBookExch
                For i = 0 To iUBoundPole
                    arrRADKY(i) = Replace(arrRADKY(i), Chr(10), "")
                    arrMeziRadky = (Trim(arrRADKY(i))).Replace("\;", stNul4).Split(";")
                    If UBound(arrMeziRadky) < 1 Then Continue For
                    ' A field is read only when one more piece follows it, so rows are expected to
                    ' end with ";". Example: "AB;Name;X;" gives four pieces, iUBoundSOUPR is 2 and
                    ' X becomes the group; "AB;Name;X" gives 1 and the group stays empty. A row
                    ' with no ";", such as a blank line, is skipped.
                    iUBoundSOUPR = UBound(arrMeziRadky) - 1
                    stZkr4 = Trim(arrMeziRadky(0))
                    stPrefix = Trim(arrMeziRadky(1))
                    If iUBoundSOUPR < 2 Then
                        stText_a_ktr_lang = ""
                    Else
                        stText_a_ktr_lang = Trim(arrMeziRadky(2))
                    End If
                    If iUBoundSOUPR < 3 Then
                        stPOLE = ""
                    Else
                        stPOLE = Trim(arrMeziRadky(3))
                    End If
                    If iUBoundSOUPR < 4 Then
                        stboMinusFIL = ""
                    Else
                        stboMinusFIL = Trim(arrMeziRadky(4))
                    End If
                    If iUBoundSOUPR < 5 Then
                        stSoubor_zz = ""
                    Else
                        stSoubor_zz = Trim(arrMeziRadky(5))
                    End If
                    .AddSR()
                    lIndexRad = .CountSR - 1
                    wcTabBookExch(byTabBookExch0stZkr4, lIndexRad) = stZkr4
                    wcTabBookExch(byTabBookExch1stName, lIndexRad) = stPrefix
                    ' An empty group, or one made only of "?", gets a "C" in front: "" becomes "C"
                    ' and "??" becomes "C??".
                    If Trim(Replace(stText_a_ktr_lang, "?", "")) = "" Then stText_a_ktr_lang = "C" & stText_a_ktr_lang
                    wcTabBookExch(byTabBookExch2groupAF, lIndexRad) = Trim(stText_a_ktr_lang)
                    wcTabBookExch(byTabBookExch3stTest1, lIndexRad) = stPOLE
                    wcTabBookExch(byTabBookExch4stTest2, lIndexRad) = stboMinusFIL
                    wcTabBookExch(byTabBookExch5stTest3, lIndexRad) = stSoubor_zz
                Next i
                ' SortSR gets 2 (byTabBookExch2groupAF) as its first argument before the code list
                ' is built, so the list follows the sorted row order.
                .SortSR(2, 0, -999)
                For lIndexRad = 0 To .CountSR - 1
                    stSEZN_Zkr4_BookExch = stSEZN_Zkr4_BookExch & wcTabBookExch(byTabBookExch0stZkr4, lIndexRad) & "|"
                Next
            End With
        End If
        FceInitCtiNames_BookExch = boRES
        '------------------------------------------------------------------------------------
    End Function
    'END----------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Public Function FceInitCtiNames_States(ByRef stHLED_statesDATCASback As String, _
                                           ByRef stHLED_statesPOPback As String, _
                                           ByRef stHLED_statesREGback As String, _
                                           ByRef stHLED_statesPRIOback As String, _
                                           enJAZYKakt As enJazyk) As Boolean
        '--------------------------------------------------------------------------------------------------
        Dim boRES As Boolean
        Dim stNames As String
        '------------------------------------------------------------------------------------
        Dim iPos As Long
        Dim stZeme_cur As String
        Dim iPozdel As Short
        Dim iPozdel_cur As Short
        Dim arrKratJa(3) As String
        Dim stKratJa As String
        '------------------------------------------------------------------------------------
        Dim stZACATEKcti_zemi As String = "#"
        '------------------------------------------------------------------------------------
        stNames = ""
        Dim boERR_DownLoad As Boolean
        ' The state table is decoded with byPosunStates. A failed download shows a system-modal
        ' message, but parsing still runs on the empty result and returns False at the "##" check.
        boRES = FceFileToBinStr(stSpecNames_States, stNames, byPosunStates, boERR_DownLoad)
        If boERR_DownLoad Then MsgBox(FceTextJA("NEÚSPĚŠNÝ DOWNLOAD / " & FceTextJA("Internetové připojení").ToUpper & " !!!"), vbOKOnly + vbSystemModal + vbCritical)
        If stNames.Length < 16 Then
            stHLED_statesDATCASback = ""
        Else
            stHLED_statesDATCASback = Mid(stNames, stNames.Length - 15, 16)
            stNames = Mid(stNames, 1, stNames.Length - 16)
        End If
        ' The text is split at its last "##". Example: "aa##~##bb##cc#" gives POP "#cc#" and
        ' leaves "aa##~##bb##". That rest is split at "##~##" into PRIO "aa##" (ending with "##")
        ' and REG "##bb##" (starting with "##"). Missing either marker returns False.
        iPos = InStrRev(stNames, "##")
        If iPos = 0 Then
            FceInitCtiNames_States = False
            Exit Function
        End If
        stHLED_statesPOPback = Mid(stNames, iPos + 1)
        stNames = Mid(stNames, 1, iPos + 1)
        iPos = InStr(stNames, "##~##")
        If iPos = 0 Then
            FceInitCtiNames_States = False
            Exit Function
        End If
        stHLED_statesPRIOback = Mid(stNames, 1, iPos + 1).ToUpper
        stHLED_statesREGback = Mid(stNames, iPos + 3).ToUpper
        If boRES Then
            ' Starting at 2 skips the leading "#" of POP. Each pass of StringTo yields one
            ' "#"-separated entry, and the loop ends once StringTo leaves iPos at 0.
            iPos = 2
            Do

                stZeme_cur = StringTo(iPos, stHLED_statesPOPback, "#")
                If Not (stZeme_cur = "") Then
                    ' An entry holds a code and "\", up to three language names separated by "\",
                    ' and a last field running from the final "\". An entry without "\" aborts the
                    ' whole load with False.
                    iPozdel = InStr(stZeme_cur, "\")
                    If iPozdel = 0 Then
                        If boVyvojProstr Then Stop
                        FceInitCtiNames_States = False
                        Exit Function
                    End If
                    ' The rebuilt entry starts with the code and its "\", then gets the chosen
                    ' name and the last field, which still begins with "\". POP therefore keeps
                    ' the "#code\name\..." shape that FceStat and FceZkr3_ToPopREGorSTA search
                    ' for.
                    stZACATEKcti_zemi = stZACATEKcti_zemi & Mid(stZeme_cur, 1, iPozdel)
                    iPozdel_cur = InStrRev(stZeme_cur, "\")
                    If iPozdel_cur = 0 Then
                        If boVyvojProstr Then Stop
                        FceInitCtiNames_States = False
                        Exit Function
                    End If
                    Dim stPOSLEDNI_POLE As String
                    stPOSLEDNI_POLE = Mid(stZeme_cur, iPozdel_cur)
                    stZeme_cur = Mid(stZeme_cur, iPozdel + 1, iPozdel_cur - iPozdel - 1)
                    '--------------------------------------------------------------------------------------------------
                    iPozdel = 1
                    Dim iPOLE As Byte
                    iPOLE = 0
                    ' Picks one name: slot 0 for English, slot 1 for Czech or slot 2 for German
                    ' when that slot is non-empty; otherwise the first name. Example in Czech:
                    ' "Aa\Bb\Cc" gives "Bb". For "Aa\\Cc", slot 1 is empty, slot 2 is not the
                    ' Czech slot and no "\" follows, so "Aa" is used.
                    Do
                        iPozdel_cur = InStr(iPozdel, stZeme_cur, "\")
                        If iPozdel_cur = 0 Then
                            arrKratJa(iPOLE) = Mid(stZeme_cur, iPozdel)
                        Else
                            arrKratJa(iPOLE) = Mid(stZeme_cur, iPozdel, iPozdel_cur - iPozdel)
                        End If
                        If Not (enJAZYKakt = enJazyk.enJazykEN And Not (arrKratJa(iPOLE) = "") And iPOLE = 0) Then
                            If Not (enJAZYKakt = enJazyk.enJazykCZ And Not (arrKratJa(iPOLE) = "") And iPOLE = 1) Then
                                If Not (enJAZYKakt = enJazyk.enJazykDE And Not (arrKratJa(iPOLE) = "") And iPOLE = 2) Then
                                    If iPozdel_cur = 0 Then
                                        stKratJa = arrKratJa(0)
                                        Exit Do
                                    End If
                                    ' After the third slot the first name is taken, so a fourth
                                    ' name in an entry never takes part.
                                    If iPOLE >= 2 Then
                                        stKratJa = arrKratJa(0)
                                        Exit Do
                                    End If
                                    iPOLE = iPOLE + 1
                                    iPozdel = iPozdel_cur + 1
                                    Continue Do
                                End If
                            End If
                        End If
                        stKratJa = arrKratJa(iPOLE)
                        Exit Do
                    Loop
                    stZACATEKcti_zemi = stZACATEKcti_zemi & stKratJa & stPOSLEDNI_POLE & "#"
                End If
            Loop While iPos > 0
        End If
        ' POP is replaced by the rebuilt list. It starts with "#" and ends every entry with "#".
        stHLED_statesPOPback = stZACATEKcti_zemi
        FceInitCtiNames_States = boRES
        '------------------------------------------------------------------------------------
    End Function
    'END----------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Public Function FceSeznStatesRegionu(stU_REG3 As String) As String
        '--------------------------------------------------------------------------------------------------
        Dim stRES As String
        Dim iPos As Long
        Dim stKodSta3 As String
        '------------------------------------------------------------------------------------
        Dim stZakladSta As String
        '------------------------------------------------------------------------------------
        stRES = ""
        iPos = 1
        ' Takes the REG block that opens with "##", the region code and ",", up to the next "##".
        ' A region code not present in REG gives an empty block.
        stZakladSta = StringBetween12(iPos, stHLEDstatesREG, "##" & stU_REG3 & ",", "##", False)
        If Not (stZakladSta = "") Then
            ' Wrapping the block in "#" lets the loop take each code as the text between a "#" and
            ' the next ",". The result lists codes as "AAA|BBB|" with a trailing bar, or "" for an
            ' unknown region. FceSpoStaSouTeamToTeamZkr5 walks this list bar by bar.
            stZakladSta = "#" & stZakladSta & "#"
            iPos = 1
            Do
                stKodSta3 = StringBetween12(iPos, stZakladSta, "#", ",", False)
                If stKodSta3 = "" Then Exit Do
                stRES = stRES + stKodSta3 + "|"
            Loop
        End If
        FceSeznStatesRegionu = stRES
        '------------------------------------------------------------------------------------
    End Function
    'END----------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Public Function FceInitCtiNames_Teams(boHOC As Boolean, _
                                          ByRef stHLED_teamsDATCASback As String, _
                                          ByRef stHLED_teamsPOPback As String, _
                                          ByRef stHLED_teamsSTASOUback As String, _
                              ByRef stHLED_teamsSOU5back As String, _
                              enJAZYKakt As enJazyk) As Boolean
        '--------------------------------------------------------------------------------------------------
        Dim boRES As Boolean
        Dim stNames As String
        '------------------------------------------------------------------------------------
        Dim iPos As Long
        Dim iPOLE As Byte
        Dim iPozdel As Short
        Dim iPozdel_cur As Short
        Dim iPozcom As Short
        Dim arrKratJa(3) As String
        Dim stKratJa As String
        Dim stDOMACI_cur As String
        Dim stPOPIS_cur As String

        '------------------------------------------------------------------------------------
        Dim stZACATEKcti_teams As String = "#"
        Dim stSpecNames_Teams As String
        Dim byPOSUN As Byte
        '------------------------------------------------------------------------------------
        stNames = ""
        stSpecNames_Teams = IIf(boHOC, stSpecNames_TeamsHOC, stSpecNames_TeamsFOO)

        ' Both sports use byPosunTeams. The download flag is collected, but no message is shown
        ' here, unlike in the state load.
        byPOSUN = byPosunTeams
        Dim boERR_DownLoad As Boolean = False
        boRES = FceFileToBinStr(stSpecNames_Teams, stNames, byPOSUN, boERR_DownLoad)
        If stNames.Length < 16 Then
            stHLED_teamsDATCASback = ""
        Else
            stHLED_teamsDATCASback = Mid(stNames, stNames.Length - 15, 16)
            stNames = Mid(stNames, 1, stNames.Length - 16)
        End If

        ' The header is split the same way as the state table, with SOU5 taking the place of PRIO
        ' and STASOU the place of REG.
        iPos = InStrRev(stNames, "##")
        If iPos = 0 Then
            FceInitCtiNames_Teams = False
            Exit Function
        End If
        stHLED_teamsPOPback = Mid(stNames, iPos + 1)
        stNames = Mid(stNames, 1, iPos + 1)
        iPos = InStr(stNames, "##~##")
        If iPos = 0 Then
            FceInitCtiNames_Teams = False
            Exit Function
        End If
        ' SOU5 and STASOU are upper-cased; POP keeps its original case for display.
        stHLED_teamsSOU5back = Mid(stNames, 1, iPos + 1).ToUpper
        stHLED_teamsSTASOUback = Mid(stNames, iPos + 3).ToUpper
        If boRES Then
            iPos = 2
            Do
                stDOMACI_cur = StringTo(iPos, stHLED_teamsPOPback, "#")
                If Not (stDOMACI_cur = "") Then
                    ' Team entries have the state layout: the team code and "\", up to three
                    ' language names, and a last field copied unchanged. The name is chosen with
                    ' the same slot rule as in the state load.
                    iPozcom = InStr(stDOMACI_cur, "\")
                    If iPozcom = 0 Then
                        If boVyvojProstr Then Stop
                        FceInitCtiNames_Teams = False
                        Exit Function
                    End If
                    stZACATEKcti_teams = stZACATEKcti_teams & Mid(stDOMACI_cur, 1, iPozcom)
                    iPozdel = InStrRev(stDOMACI_cur, "\")
                    If iPozdel = 0 Then
                        If boVyvojProstr Then Stop
                        FceInitCtiNames_Teams = False
                        Exit Function
                    End If
                    stPOPIS_cur = Mid(stDOMACI_cur, iPozdel)
                    stDOMACI_cur = Mid(stDOMACI_cur, iPozcom + 1, iPozdel - iPozcom - 1)
                    iPozcom = 1
                    iPOLE = 0
                    Do
                        iPozdel_cur = InStr(iPozcom, stDOMACI_cur, "\")
                        If iPozdel_cur = 0 Then
                            arrKratJa(iPOLE) = Mid(stDOMACI_cur, iPozcom)
                        Else
                            arrKratJa(iPOLE) = Mid(stDOMACI_cur, iPozcom, iPozdel_cur - iPozcom)
                        End If
                        If Not (enJAZYKakt = enJazyk.enJazykEN And Not (arrKratJa(iPOLE) = "") And iPOLE = 0) Then
                            If Not (enJAZYKakt = enJazyk.enJazykCZ And Not (arrKratJa(iPOLE) = "") And iPOLE = 1) Then
                                If Not (enJAZYKakt = enJazyk.enJazykDE And Not (arrKratJa(iPOLE) = "") And iPOLE = 2) Then
                                    If iPozdel_cur = 0 Then
                                        stKratJa = arrKratJa(0)
                                        Exit Do
                                    End If
                                    If iPOLE >= 2 Then
                                        stKratJa = arrKratJa(0)
                                        Exit Do
                                    End If
                                    iPOLE = iPOLE + 1
                                    iPozcom = iPozdel_cur + 1
                                    Continue Do
                                End If
                            End If
                        End If
                        stKratJa = arrKratJa(iPOLE)
                        Exit Do
                    Loop
                    stZACATEKcti_teams = stZACATEKcti_teams & stKratJa & stPOPIS_cur & "#"
                End If
            Loop While iPos > 0
        End If
        stHLED_teamsPOPback = stZACATEKcti_teams
        ' The result is True whenever parsing gets this far; the read result in boRES is not part
        ' of it.
        FceInitCtiNames_Teams = True
        '------------------------------------------------------------------------------------
    End Function
    'END----------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Public Function FceInitCtiNames_Leagues(boHOC As Boolean, _
                                        ByRef stHLED_LeaguesDATCASback As String, _
                  ByRef stHLED_LeaguesPOPback As String, _
                  ByRef stHLED_LeaguesSTASOUback As String, _
                  ByRef stHLED_LeaguesSOU5back As String, _
                  enJAZYKakt As enJazyk) As Boolean
        '--------------------------------------------------------------------------------------------------
        Dim boRES As Boolean
        Dim stNames As String
        '------------------------------------------------------------------------------------
        Dim iPos As Long
        Dim iPOLE As Byte
        Dim iPozdel As Short
        Dim iPozdel_cur As Short
        Dim iPozcom As Short
        Dim arrKratJa(3) As String
        Dim stKratJa As String
        Dim stDOMACI_cur As String
        Dim stPOPIS_cur, stDOPL_KOD_ZAC_cur As String
        '------------------------------------------------------------------------------------
        Dim stZACATEKcti_leagues As String = "#"
        Dim stSpecNames_Leagues As String
        Dim byPOSUN As Byte
        Dim iPozc4 As Short
        '------------------------------------------------------------------------------------
        stNames = ""
        stSpecNames_Leagues = IIf(boHOC, stSpecNames_LeaguesHOC, stSpecNames_LeaguesFOO)
        byPOSUN = byPosunLeagues
        Dim boERR_DownLoad As Boolean = False
        boRES = FceFileToBinStr(stSpecNames_Leagues, stNames, byPOSUN, boERR_DownLoad)
        If stNames.Length < 16 Then
            stHLED_LeaguesDATCASback = ""
        Else
            stHLED_LeaguesDATCASback = Mid(stNames, stNames.Length - 15, 16)
            stNames = Mid(stNames, 1, stNames.Length - 16)
        End If
        ' The header split into POP, SOU5 and STASOU is the same as in the team load, using
        ' byPosunLeagues for both sports.
        iPos = InStrRev(stNames, "##")
        If iPos = 0 Then
            FceInitCtiNames_Leagues = False
            Exit Function
        End If
        stHLED_LeaguesPOPback = Mid(stNames, iPos + 1)
        stNames = Mid(stNames, 1, iPos + 1)
        iPos = InStr(stNames, "##~##")
        If iPos = 0 Then
            FceInitCtiNames_Leagues = False
            Exit Function
        End If
        stHLED_LeaguesSOU5back = Mid(stNames, 1, iPos + 1).ToUpper
        stHLED_LeaguesSTASOUback = Mid(stNames, iPos + 3).ToUpper
        If boRES Then
            iPos = 2
            Do
                stDOMACI_cur = StringTo(iPos, stHLED_LeaguesPOPback, "#")
                If Not (stDOMACI_cur = "") Then
                    iPozcom = InStr(stDOMACI_cur, "\")
                    If iPozcom = 0 Then
                        If boVyvojProstr Then Stop
                        FceInitCtiNames_Leagues = False
                        Exit Function
                    End If


                    stZACATEKcti_leagues = stZACATEKcti_leagues & Mid(stDOMACI_cur, 1, iPozcom)

                    stDOPL_KOD_ZAC_cur = ""
                    stPOPIS_cur = ""

                    iPozdel = InStrRev(stDOMACI_cur, "\")
                    If iPozdel = 0 Then
                        If boVyvojProstr Then Stop
                        FceInitCtiNames_Leagues = False
                        Exit Function
                    End If
                    ' The part after the last "\" is split at its first "|" into a description and
                    ' an extra code. Without a "|", the extra code stays empty.
                    stPOPIS_cur = Mid(stDOMACI_cur, iPozdel + 1)

                    iPozc4 = InStr(stPOPIS_cur, "|")
                    If iPozc4 > 0 Then
                        stDOPL_KOD_ZAC_cur = Mid(stPOPIS_cur, iPozc4 + 1)
                        stPOPIS_cur = Mid(stPOPIS_cur, 1, iPozc4 - 1)
                    End If

                    ' These two Mid calls leave only the language names that lie between the first
                    ' and the last "\".
                    stDOMACI_cur = Mid(stDOMACI_cur, 1, iPozdel - 1)
                    stDOMACI_cur = Mid(stDOMACI_cur, iPozcom + 1)

                    iPozcom = 1
                    iPOLE = 0
                    Do
                        iPozdel_cur = InStr(iPozcom, stDOMACI_cur, "\")
                        If iPozdel_cur = 0 Then
                            arrKratJa(iPOLE) = Mid(stDOMACI_cur, iPozcom)
                        Else
                            arrKratJa(iPOLE) = Mid(stDOMACI_cur, iPozcom, iPozdel_cur - iPozcom)
                        End If
                        If Not (enJAZYKakt = enJazyk.enJazykEN And Not (arrKratJa(iPOLE) = "") And iPOLE = 0) Then
                            If Not (enJAZYKakt = enJazyk.enJazykCZ And Not (arrKratJa(iPOLE) = "") And iPOLE = 1) Then
                                If Not (enJAZYKakt = enJazyk.enJazykDE And Not (arrKratJa(iPOLE) = "") And iPOLE = 2) Then
                                    If iPozdel_cur = 0 Then
                                        stKratJa = arrKratJa(0)
                                        Exit Do
                                    End If
                                    If iPOLE >= 2 Then
                                        stKratJa = arrKratJa(0)
                                        Exit Do
                                    End If
                                    iPOLE = iPOLE + 1
                                    iPozcom = iPozdel_cur + 1
                                    Continue Do
                                End If
                            End If
                        End If
                        stKratJa = arrKratJa(iPOLE)
                        Exit Do
                    Loop
                    ' League entries are always rebuilt as "#key\name\description|extra#", with
                    ' the bar present even when the extra code is empty. Example in Czech: the raw
                    ' entry "CZE,1.L\Aa\Bb\c3M|K1" is rebuilt as "CZE,1.L\Bb\c3M|K1#".
                    stZACATEKcti_leagues = stZACATEKcti_leagues & stKratJa & "\" & stPOPIS_cur & "|" & stDOPL_KOD_ZAC_cur & "#"
                End If
            Loop While iPos > 0
        End If
        stHLED_LeaguesPOPback = stZACATEKcti_leagues
        FceInitCtiNames_Leagues = True
        '------------------------------------------------------------------------------------
    End Function

    Public Function FceInitCti_ListMatch(boHOC As Boolean, _
                                    ByRef stListMatchDATCASback As String, _
              ByRef stObsahTxt_BACK As String, _
              Optional ByRef boERR_DownLoad_BACK As Boolean = False) As Boolean
        '--------------------------------------------------------------------------------------------------
        Dim boRES As Boolean
        '------------------------------------------------------------------------------------
        Dim byPOSUN As Byte
        '------------------------------------------------------------------------------------

        Dim stZACATEKcti_ListMatch As String = "#"
        Dim stObsahTxt As String = ""

        byPOSUN = byPosunListMatch
        Dim boERR_DownLoad As Boolean = False
        ' Reads the requested sport's match list with byPosunListMatch. The decoded text, minus
        ' its trailer, is returned without parsing.
        boRES = FceFileToBinStr("http://lists.example/LM/ListMatches" & IIf(boHOC, "Hoc", "Foo") & ".BIN", stObsahTxt, byPOSUN, boERR_DownLoad)
        boERR_DownLoad_BACK = boERR_DownLoad
        ' Text shorter than 16 characters is returned whole, with an empty trailer.
        If stObsahTxt.Length < 16 Then
            stListMatchDATCASback = ""
            stObsahTxt_BACK = stObsahTxt
        Else
            stListMatchDATCASback = Mid(stObsahTxt, stObsahTxt.Length - 15, 16)
            stObsahTxt_BACK = Mid(stObsahTxt, 1, stObsahTxt.Length - 16)
        End If

        FceInitCti_ListMatch = boRES
        '------------------------------------------------------------------------------------
    End Function
    'END----------------------------------------------------------------------------


    'BEGIN----------------------------------------------------------------------------
    Public Function FceStat(stU_Stat As String, stREG_3 As String, stHLED_StatesPOP As String, stHLED_StatesREG As String, stHLED_StatesPRIO As String, ByRef stKodSta3_BACK As String, ByRef stPopSta_BACK As String) As Boolean
        '--------------------------------------------------------------------------------------------------
        Dim iPOS As Long
        Dim stRegZakladString, stRESKratky, stRESpopis As String
        '------------------------------------------------------------------------------------
        If stREG_3 = "" Then
            ' Without a region, the PRIO entries are tested in order from the third character, and
            ' the first whose definition matches wins. The first three characters of an entry are
            ' the state code; the text from the fifth character on is the definition passed to
            ' FceTestShodDefTea1_3.
            iPOS = 3
            Do
                stRESKratky = StringTo(iPOS, stHLED_StatesPRIO, "#")

                ' An empty entry, or StringTo leaving iPOS at 0, ends the scan with both outputs
                ' empty and False.
                If iPOS > 0 And Not (stRESKratky = "") Then
                    stRESpopis = Mid(stRESKratky, 5)
                    If FceTestShodDefTea1_3(stU_Stat, stRESpopis.ToUpper, "") Then
                        stKodSta3_BACK = Mid(stRESKratky, 1, 3)
                        stPopSta_BACK = ""
                        iPOS = 1
                        ' The display name is the POP text between "#code\" and the next "\",
                        ' which is the name chosen for the load language.
                        stPopSta_BACK = StringBetween12(iPOS, stHLED_StatesPOP, "#" & stKodSta3_BACK & "\", "\", False)
                        FceStat = True
                        Exit Function
                    End If
                Else
                    Exit Do
                End If
            Loop
            stKodSta3_BACK = ""
            stPopSta_BACK = ""
            FceStat = False
        Else
            iPOS = 1
            ' With a region, only the entries in that region's REG block are tested. A "#" is
            ' appended so the last entry also ends with a separator. The state code is set for
            ' each candidate, but both outputs are cleared when nothing in the block matches.
            stRegZakladString = StringBetween12(iPOS, stHLED_StatesREG, "##" & stREG_3 & ",", "##", False)
            If Not (stRegZakladString = "") Then
                stRegZakladString = stRegZakladString + "#"
                iPOS = 1
                Do
                    stRESKratky = StringTo(iPOS, stRegZakladString, "#")
                    If Not (stRESKratky = "") Then
                        stKodSta3_BACK = Mid(stRESKratky, 1, 3)

                        stRESpopis = Mid(stRESKratky, 5)

                        If FceTestShodDefTea1_3(stU_Stat, stRESpopis, "") Then
                            stPopSta_BACK = ""
                            iPOS = 1
                            stPopSta_BACK = StringBetween12(iPOS, stHLED_StatesPOP, "#" & stKodSta3_BACK & "\", "\", False)
                            FceStat = True
                            Exit Function
                        End If
                    Else
                        Exit Do
                    End If
                Loop
            End If


            stKodSta3_BACK = ""
            stPopSta_BACK = ""

            FceStat = False


        End If
        '------------------------------------------------------------------------------------
    End Function
    'END----------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Public Function FceSpoStaSouTeamToStatZkr3(stU_TEXT As String, stU3_REGION As String, ByRef stKodSta3_BACK As String, ByRef stPopSta_BACK As String) As Boolean
        ' Starts as True and becomes False only when every lookup tried has failed. The outputs
        ' then hold the cleared values from the last FceStat call.
        FceSpoStaSouTeamToStatZkr3 = True
        '--------------------------------------------------------------------------------------------------

        If (InStr(stU_TEXT, "_WOMEN") > 0) OrElse (InStr(stU_TEXT, "FRAUEN") > 0) Then
            ' For women's text, a state whose definition matches the fixed text "_WORLD" is taken
            ' first, independent of the team text. Only when none matches does the region logic
            ' below run on the team text.
            If FceStat("_WORLD", "", stHLEDstatesPOP, stHLEDstatesREG, stHLEDstatesPRIO, stKodSta3_BACK, stPopSta_BACK) Then
            Else
                ' With no region or "WOR", one global search is made. With a continent code or any
                ' other non-empty region, the search runs inside that region's block first and
                ' then globally.
                If (stU3_REGION = "") Or (stU3_REGION = "WOR") Then
                    If FceStat(stU_TEXT, "", stHLEDstatesPOP, stHLEDstatesREG, stHLEDstatesPRIO, stKodSta3_BACK, stPopSta_BACK) Then
                    Else
                        FceSpoStaSouTeamToStatZkr3 = False
                    End If
                Else
                    If InStr("|AFR|AME|ASI|EUR|", "|" & stU3_REGION & "|") > 0 Then
                        If FceStat(stU_TEXT, stU3_REGION, stHLEDstatesPOP, stHLEDstatesREG, stHLEDstatesPRIO, stKodSta3_BACK, stPopSta_BACK) Then
                        Else
                            If FceStat(stU_TEXT, "", stHLEDstatesPOP, stHLEDstatesREG, stHLEDstatesPRIO, stKodSta3_BACK, stPopSta_BACK) Then
                            Else
                                FceSpoStaSouTeamToStatZkr3 = False
                            End If
                        End If
                    Else
                        If Not (stU3_REGION = "") Then
                            If FceStat(stU_TEXT, stU3_REGION, stHLEDstatesPOP, stHLEDstatesREG, stHLEDstatesPRIO, stKodSta3_BACK, stPopSta_BACK) Then
                            Else
                                If FceStat(stU_TEXT, "", stHLEDstatesPOP, stHLEDstatesREG, stHLEDstatesPRIO, stKodSta3_BACK, stPopSta_BACK) Then
                                Else
                                    FceSpoStaSouTeamToStatZkr3 = False
                                End If
                            End If
                        Else
                            If FceStat(stU_TEXT, "", stHLEDstatesPOP, stHLEDstatesREG, stHLEDstatesPRIO, stKodSta3_BACK, stPopSta_BACK) Then
                            Else
                                FceSpoStaSouTeamToStatZkr3 = False
                            End If
                        End If
                    End If
                End If
            End If
        Else
            ' Same region order as in the women's branch, without the "_WORLD" step.
            If (stU3_REGION = "") Or (stU3_REGION = "WOR") Then
                If FceStat(stU_TEXT, "", stHLEDstatesPOP, stHLEDstatesREG, stHLEDstatesPRIO, stKodSta3_BACK, stPopSta_BACK) Then
                Else
                    FceSpoStaSouTeamToStatZkr3 = False
                End If
            Else
                If InStr("|AFR|AME|ASI|EUR|", "|" & stU3_REGION & "|") > 0 Then
                    If FceStat(stU_TEXT, stU3_REGION, stHLEDstatesPOP, stHLEDstatesREG, stHLEDstatesPRIO, stKodSta3_BACK, stPopSta_BACK) Then
                    Else
                        If FceStat(stU_TEXT, "", stHLEDstatesPOP, stHLEDstatesREG, stHLEDstatesPRIO, stKodSta3_BACK, stPopSta_BACK) Then
                        Else
                            FceSpoStaSouTeamToStatZkr3 = False
                        End If
                    End If
                Else
                    If Not (stU3_REGION = "") Then
                        If FceStat(stU_TEXT, stU3_REGION, stHLEDstatesPOP, stHLEDstatesREG, stHLEDstatesPRIO, stKodSta3_BACK, stPopSta_BACK) Then
                        Else
                            If FceStat(stU_TEXT, "", stHLEDstatesPOP, stHLEDstatesREG, stHLEDstatesPRIO, stKodSta3_BACK, stPopSta_BACK) Then
                            Else
                                FceSpoStaSouTeamToStatZkr3 = False
                            End If
                        End If
                    Else
                        If FceStat(stU_TEXT, "", stHLEDstatesPOP, stHLEDstatesREG, stHLEDstatesPRIO, stKodSta3_BACK, stPopSta_BACK) Then
                        Else
                            FceSpoStaSouTeamToStatZkr3 = False
                        End If
                    End If
                End If
            End If
        End If
        '------------------------------------------------------------------------------------
    End Function
    'END----------------------------------------------------------------------------
    'BEGIN----------------------------------------------------------------------------
    Public Function FceZkr3_ToPopREGorSTA(stZKR_3 As String, ByRef boSTAT_Back As Boolean) As String
        ' Continent codes return a localized continent name and set boSTAT_Back to False. Every
        ' other code is looked up as a state in POP and leaves the flag True, even when the lookup
        ' finds nothing and the result is empty. The Select compares the upper-cased code, but the
        ' POP lookup uses the code as given.
        boSTAT_Back = True
        Dim iPOS As Long
        Dim stResPopis As String
        Select Case stZKR_3.ToUpper
            Case "EUR"
                boSTAT_Back = False
                stResPopis = FceTextJA("Evropa")
                GoTo lbl_konec
            Case "AFR"
                boSTAT_Back = False
                stResPopis = FceTextJA("Afrika")
                GoTo lbl_konec
            Case "ASI"
                boSTAT_Back = False
                stResPopis = FceTextJA("Asie")
                GoTo lbl_konec
            Case "AME"
                boSTAT_Back = False
                stResPopis = FceTextJA("Amerika")
                GoTo lbl_konec
        End Select
        iPOS = 1
        stResPopis = StringBetween12(iPOS, stHLEDstatesPOP, "#" & stZKR_3 & "\", "\", False)
lbl_konec:
        FceZkr3_ToPopREGorSTA = stResPopis
        '------------------------------------------------------------------------------------
    End Function
    'END----------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Private Function FceSpoStaSouLeagToStaSouZkr35(stU_League As String, stU_Stat3 As String, stU_Sout5 As String, ByRef stResZkr35_BACK As String, ByRef stResPop_BACK As String, ByRef stKod_WOM3_BACK As String, ByRef stKod_CSNprio_BACK As String, ByRef stKodDOW_Sum_BACK As String) As Boolean
        '------------------------------------------------------------------------------------
        Dim iPOS As Long
        Dim stLEAG, stHLED, stZkrSOU5 As String
        Dim iPozdel As Short
        '------------------------------------------------------------------------------------
        stResZkr35_BACK = ""
        stResPop_BACK = ""
        stKod_CSNprio_BACK = ""
        stKodDOW_Sum_BACK = ""
        FceSpoStaSouLeagToStaSouZkr35 = False
        While True
            ' An exact "STA,SOU\" key in STASOU decides the result without testing the league
            ' text. A missing key returns False at once, with no wider search.
            If Not (stU_Stat3 = "") And Not (stU_Sout5 = "") Then
                stZkrSOU5 = stU_Stat3 + "," + stU_Sout5 + "\"
                iPOS = 1
                stLEAG = StringBetween12(iPOS, stHLEDleaguesSTASOU_akt, "##" & stZkrSOU5, "##", False)
                If Not (stLEAG = "") Then
                    '_____________________________________________________________________________________________________________________
                    stHLED = stLEAG
                    iPOS = 1
                    stResPop_BACK = StringBetween12(iPOS, stHLEDleaguesPOP_akt, "#" & stZkrSOU5, "#", False)
                    iPozdel = InStr(stResPop_BACK, "\")
                    If boVyvojProstr And (iPozdel = 0) Then Stop
                    ' The POP text after the key reads: name, "\", two priority characters, the
                    ' women code, and optionally "|" with a sum code. Example: "Bb\c3M|K1" gives
                    ' name "Bb", priority "c3", women code "M" and sum code "K1".
                    If iPozdel = 0 Then
                        stKod_CSNprio_BACK = "4"
                        stKod_WOM3_BACK = "M"
                        stResPop_BACK = "???"
                    Else
                        stKod_CSNprio_BACK = Mid(stResPop_BACK, iPozdel + 1, 2)
                        stKod_WOM3_BACK = Mid(stResPop_BACK, iPozdel + 3)
                        stResPop_BACK = Mid(stResPop_BACK, 1, iPozdel - 1)
                        iPozdel = InStr(stKod_WOM3_BACK, "|")
                        If iPozdel > 0 Then stKodDOW_Sum_BACK = Trim(Mid(stKod_WOM3_BACK, iPozdel + 1)) : stKod_WOM3_BACK = Trim(Mid(stKod_WOM3_BACK, 1, iPozdel - 1))
                    End If
                    '_____________________________________________________________________________________________________________________
                    If boVyvojProstr And (iPOS = 0) Then Stop
                    stResZkr35_BACK = stU_Stat3 + "," + stU_Sout5
                    FceSpoStaSouLeagToStaSouZkr35 = (iPOS <> 0)
                    Exit Function
                Else
                    Exit Function
                End If
            ElseIf Not (stU_Stat3 = "") Then
                iPOS = 1
                Do
                    ' Each block found here is "SOU\definition" for the given state. After a
                    ' failed test, iPOS moves back two characters so the "##" that closed this
                    ' block can serve as the opener of the next search.
                    stLEAG = StringBetween12(iPOS, stHLEDleaguesSTASOU_akt, "##" & stU_Stat3 + ",", "##", False)
                    If Not (stLEAG = "") Then
                        iPozdel = InStr(stLEAG, "\")
                        If iPozdel > 0 Then
                            stHLED = Mid(stLEAG, iPozdel + 1)
                            ' The state is passed as stSTATn so that "+" and "-" terms in the
                            ' definition can test it.
                            If FceTestShodDefTea1_3(stU_League, stHLED, stU_Stat3) Then
                                stZkrSOU5 = stU_Stat3 + "," + Mid(stLEAG, 1, iPozdel - 1)
                                iPOS = 1
                                stResPop_BACK = StringBetween12(iPOS, stHLEDleaguesPOP_akt, "#" & stZkrSOU5 + "\", "#", False)
                                iPozdel = InStr(stResPop_BACK, "\")
                                If boVyvojProstr And (iPozdel = 0) Then Stop
                                If iPozdel = 0 Then
                                    stKod_CSNprio_BACK = "4"
                                    stKod_WOM3_BACK = "M"
                                    stResPop_BACK = "???"
                                Else
                                    stKod_CSNprio_BACK = Mid(stResPop_BACK, iPozdel + 1, 2)
                                    stKod_WOM3_BACK = Mid(stResPop_BACK, iPozdel + 3)
                                    stResPop_BACK = Mid(stResPop_BACK, 1, iPozdel - 1)
                                    iPozdel = InStr(stKod_WOM3_BACK, "|")
                                    If iPozdel > 0 Then stKodDOW_Sum_BACK = Trim(Mid(stKod_WOM3_BACK, iPozdel + 1)) : stKod_WOM3_BACK = Trim(Mid(stKod_WOM3_BACK, 1, iPozdel - 1))
                                End If
                                If boVyvojProstr And (iPOS = 0) Then Stop
                                stResZkr35_BACK = stZkrSOU5
                                FceSpoStaSouLeagToStaSouZkr35 = True
                                Exit Function
                            End If
                        Else
                            Exit Do
                        End If
                        iPOS = iPOS - 2
                    Else
                        Exit Do
                    End If
                Loop
            Else
                Exit While
            End If
            ' Reached when no definition of the state matched. Clearing the state makes the next
            ' pass leave the While and fall through to the search over all leagues.
            stU_Stat3 = ""
        End While
        ' Scans every "##"-separated STASOU block from the third character, past the leading "##".
        ' Each block is "STA,SOU\definition", and the first matching definition wins. No state is
        ' passed, so any "+" or "-" term makes that definition fail.
        iPOS = 3
        While True
            stLEAG = StringTo(iPOS, stHLEDleaguesSTASOU_akt, "##")
            If stLEAG = "" Then Exit While
            iPozdel = InStr(stLEAG, "\")
            If iPozdel > 0 Then
                stHLED = Mid(stLEAG, iPozdel + 1)
                If FceTestShodDefTea1_3(stU_League, stHLED, "") Then
                    stZkrSOU5 = Mid(stLEAG, 1, iPozdel - 1)
                    iPOS = 1
                    stResPop_BACK = StringBetween12(iPOS, stHLEDleaguesPOP_akt, "#" & stZkrSOU5 + "\", "#", False)
                    iPozdel = InStr(stResPop_BACK, "\")
                    If boVyvojProstr And (iPozdel = 0) Then Stop
                    ' A key missing from POP still returns True, with priority "4", women code "M"
                    ' and name "???".
                    If iPozdel = 0 Then
                        stKod_CSNprio_BACK = "4"
                        stKod_WOM3_BACK = "M"
                        stResPop_BACK = "???"
                    Else
                        stKod_CSNprio_BACK = Mid(stResPop_BACK, iPozdel + 1, 2)
                        stKod_WOM3_BACK = Mid(stResPop_BACK, iPozdel + 3)
                        stResPop_BACK = Mid(stResPop_BACK, 1, iPozdel - 1)
                        iPozdel = InStr(stKod_WOM3_BACK, "|")
                        If iPozdel > 0 Then stKodDOW_Sum_BACK = Trim(Mid(stKod_WOM3_BACK, iPozdel + 1)) : stKod_WOM3_BACK = Trim(Mid(stKod_WOM3_BACK, 1, iPozdel - 1))
                    End If
                    If boVyvojProstr And (iPOS = 0) Then Stop
                    stResZkr35_BACK = stZkrSOU5
                    FceSpoStaSouLeagToStaSouZkr35 = True
                    Exit Function
                End If
            End If
            If boVyvojProstr And (iPOS = 0) Then Stop
        End While
        '------------------------------------------------------------------------------------
    End Function
    'END----------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Public Function FceTeam(stU_Team As String, _
                        stSTA_SOU As String, _
                        stHLED_TeamsPOP As String, _
                        stHLED_TeamsSTASOU As String, _
                        stHLED_TeamsSOU5 As String, _
                        ByRef stKodTea5_BACK As String, _
                        ByRef stPopTea_BACK As String, _
                        ByRef stSta3Sou5_BACK As String, _
                        Optional boREG As Boolean = False) As Boolean
        '--------------------------------------------------------------------------------------------------
        Dim iPOS, iPOS2 As Long
        Dim iPozcom As Short
        Dim strZkr_SOU_cur, stHLED_cur, stTeam_CUR As String
        Dim stZkr_SOU, stZkr_SOU_wr As String
        '------------------------------------------------------------------------------------
        strZkr_SOU_cur = ""
        stKodTea5_BACK = ""
        stPopTea_BACK = ""
        stSta3Sou5_BACK = ""
        stZkr_SOU_wr = stSTA_SOU
        ' A state part of three or more characters, as in "CZE,1.L", leaves the loop with the
        ' combined key. A shorter state part sends the lookup to the SOU5 path, which still
        ' searches with the original text kept in stZkr_SOU_wr.
        While True
            iPozcom = InStr(stSTA_SOU, ",")
            If iPozcom > 0 Then
                stZkr_SOU = Mid(stSTA_SOU, 1, iPozcom - 1)
                If iPozcom < 4 Then
                    stSTA_SOU = Mid(stSTA_SOU, iPozcom + 1)
                Else
                    Exit While
                End If
            Else
                GoTo lbl_BezSOU
            End If
        End While
        ' The key must end with "," so that "CZE,1.L" cannot also match a longer competition code
        ' such as "CZE,1.LX".
        If Not (Mid(stSTA_SOU, stSTA_SOU.Length, 1) = ",") Then stSTA_SOU = stSTA_SOU & ","
        iPOS = 1
        stHLED_cur = StringBetween12(iPOS, stHLED_TeamsSTASOU, "##" & stSTA_SOU, "##", False)
        If Not (stHLED_cur = "") Then
            stHLED_cur = stHLED_cur + "#"
            iPOS = 1
            Do
                strZkr_SOU_cur = StringTo(iPOS, stHLED_cur, "#")
                If Not (strZkr_SOU_cur = "") Then
                    ' A STASOU entry is a five-character team code, one separator, and the
                    ' definition from the seventh character. The state from the key goes to the
                    ' matcher unless boREG is set, as FceSpoStaSouTeamToTeamZkr5 does in its
                    ' continent search.
                    stKodTea5_BACK = Mid(strZkr_SOU_cur, 1, 5)
                    stTeam_CUR = Mid(strZkr_SOU_cur, 7)
                    If FceTestShodDefTea1_3(stU_Team, stTeam_CUR, IIf(boREG, "", stZkr_SOU)) Then
                        iPOS = 1
                        ' The POP name lies between "#code\" and the next "\". StringTo then
                        ' continues from where that lookup stopped and returns the rest of the POP
                        ' entry up to "#".
                        stPopTea_BACK = StringBetween12(iPOS, stHLED_TeamsPOP, "#" & stKodTea5_BACK & "\", "\", False)
                        If boVyvojProstr And (iPOS = 0) Then Stop
                        stSta3Sou5_BACK = StringTo(iPOS, stHLED_TeamsPOP, "#")
                        FceTeam = True
                        Exit Function
                    End If
                Else
                    Exit Do
                End If
            Loop
        End If
        FceTeam = False
        Exit Function
        '---------------------------------------------------------------------------------------------------------
lbl_BezSOU:
        If iPozcom = 0 Then
            If Not (stZkr_SOU_wr = "") Then
                iPOS = 1
                ' A SOU5 entry starts with the five-character code, and its definition is taken
                ' between the first two commas. It is tested without a state.
                stHLED_cur = StringBetween12(iPOS, stHLED_TeamsSOU5, "##" & stZkr_SOU_wr & ",", "##", False)
                If Not (stHLED_cur = "") Then
                    stHLED_cur = stHLED_cur + "#"
                    iPOS = 1
                    Do
                        strZkr_SOU_cur = StringTo(iPOS, stHLED_cur, "#")
                        If Not (strZkr_SOU_cur = "") Then
                            stKodTea5_BACK = Mid(strZkr_SOU_cur, 1, 5)
                            iPOS2 = 1
                            stTeam_CUR = StringBetween12(iPOS2, strZkr_SOU_cur, ",", ",", False)
                            If FceTestShodDefTea1_3(stU_Team, stTeam_CUR, "") Then
                                iPOS2 = 1
                                stPopTea_BACK = StringBetween12(iPOS2, stHLED_TeamsPOP, "#" & stKodTea5_BACK & "\", "\", False)
                                If boVyvojProstr And (iPOS2 = 0) Then Stop
                                stSta3Sou5_BACK = StringTo(iPOS2, stHLED_TeamsPOP, "#")
                                FceTeam = True
                                Exit Function
                            End If
                        Else
                            Exit Do
                        End If
                    Loop
                End If
            Else
                ' With no competition, only the first SOU5 block is read. The text before its
                ' first "," is the competition. Each following "#" entry is split into a code
                ' (before its first comma), a definition (up to its last comma) and a competition
                ' (after that comma).
                iPOS = 1
                stHLED_cur = StringBetween12(iPOS, stHLED_TeamsSOU5, "##", "##", False)
                If Not (stHLED_cur = "") Then
                    iPOS = iPOS - 2
                    stHLED_cur = stHLED_cur + "#"
                    iPozcom = InStr(stHLED_cur, ",")
                    If boVyvojProstr And (iPozcom = 0) Then Stop
                    stZkr_SOU_wr = Mid(stHLED_cur, 1, iPozcom - 1)
                    iPOS = iPozcom + 1
                    Do
                        strZkr_SOU_cur = StringTo(iPOS, stHLED_cur, "#")
                        If Not (strZkr_SOU_cur = "") Then
                            iPozcom = InStr(strZkr_SOU_cur, ",")
                            If boVyvojProstr And (iPozcom = 0) Then Stop
                            stKodTea5_BACK = Mid(strZkr_SOU_cur, 1, iPozcom - 1)
                            strZkr_SOU_cur = Mid(strZkr_SOU_cur, iPozcom + 1)
                            iPozcom = InStrRev(strZkr_SOU_cur, ",")
                            If boVyvojProstr And (iPozcom = 0) Then Stop
                            stZkr_SOU = Mid(strZkr_SOU_cur, iPozcom + 1)
                            stTeam_CUR = Mid(strZkr_SOU_cur, 1, iPozcom - 1)
                            If FceTestShodDefTea1_3(stU_Team, stTeam_CUR, "") Then
                                iPOS2 = 1
                                stPopTea_BACK = StringBetween12(iPOS2, stHLED_TeamsPOP, "#" & stKodTea5_BACK & "\", "\", False)
                                If boVyvojProstr And (iPOS2 = 0) Then Stop
                                stSta3Sou5_BACK = StringTo(iPOS2, stHLED_TeamsPOP, "#")
                                FceTeam = True
                                Exit Function
                            End If
                        Else
                            Exit Do
                        End If
                    Loop
                End If
            End If
        End If
        FceTeam = False
        Exit Function
        '------------------------------------------------------------------------------------
    End Function
    'END----------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Private Function FceSpoStaSouTeamToTeamZkr5(stU_TEAM As String, stU3_STA As String, stU5_SOUT As String, ByRef stKodTea5_BACK As String, ByRef stPopTea_BACK As String, ByRef stKodSta3Sou5_BACK As String) As Boolean
        '--------------------------------------------------------------------------------------------------
        Dim strSOUZkr5_FOO_1_L As String
        Dim stSeznSTA_Reg As String
        Dim stSta3_cur As String
        Dim iPozdel, iPozStart As Short
        '------------------------------------------------------------------------------------
        FceSpoStaSouTeamToTeamZkr5 = True
        stKodTea5_BACK = ""
        stPopTea_BACK = ""
        stKodSta3Sou5_BACK = ""
        '-------------------------------------------------------------------------------------------
        strSOUZkr5_FOO_1_L = Mid(stU5_SOUT, 1, 3)
        ' Only the first three characters of the competition count, so "1.LXX" is tried as "1.L".
        ' Without a country, the tiers are tried with no state through the SOU5 path: the given
        ' tier first when it is one of 1.L to 5.L, then the remaining tiers in order.
        If (stU3_STA = "") Or (stU3_STA = "WOR") Then
            If InStr("|1.L|2.L|3.L|4.L|5.L|", "|" & strSOUZkr5_FOO_1_L & "|") > 0 Then
                If FceTeam(stU_TEAM, strSOUZkr5_FOO_1_L, stHLEDteamsPOP_akt, stHLEDteamsSTASOU_akt, stHLEDteamsSOU5_akt, stKodTea5_BACK, stPopTea_BACK, stKodSta3Sou5_BACK, False) Then GoTo lbl_resTRUE
                If Not (strSOUZkr5_FOO_1_L = "1.L") Then
                    If FceTeam(stU_TEAM, "1.L", stHLEDteamsPOP_akt, stHLEDteamsSTASOU_akt, stHLEDteamsSOU5_akt, stKodTea5_BACK, stPopTea_BACK, stKodSta3Sou5_BACK, False) Then GoTo lbl_resTRUE
                End If
                If Not (strSOUZkr5_FOO_1_L = "2.L") Then
                    If FceTeam(stU_TEAM, "2.L", stHLEDteamsPOP_akt, stHLEDteamsSTASOU_akt, stHLEDteamsSOU5_akt, stKodTea5_BACK, stPopTea_BACK, stKodSta3Sou5_BACK, False) Then GoTo lbl_resTRUE
                End If
                If Not (strSOUZkr5_FOO_1_L = "3.L") Then
                    If FceTeam(stU_TEAM, "3.L", stHLEDteamsPOP_akt, stHLEDteamsSTASOU_akt, stHLEDteamsSOU5_akt, stKodTea5_BACK, stPopTea_BACK, stKodSta3Sou5_BACK, False) Then GoTo lbl_resTRUE
                End If
                If Not (strSOUZkr5_FOO_1_L = "4.L") Then
                    If FceTeam(stU_TEAM, "4.L", stHLEDteamsPOP_akt, stHLEDteamsSTASOU_akt, stHLEDteamsSOU5_akt, stKodTea5_BACK, stPopTea_BACK, stKodSta3Sou5_BACK, False) Then GoTo lbl_resTRUE
                End If
                If Not (strSOUZkr5_FOO_1_L = "5.L") Then
                    If FceTeam(stU_TEAM, "5.L", stHLEDteamsPOP_akt, stHLEDteamsSTASOU_akt, stHLEDteamsSOU5_akt, stKodTea5_BACK, stPopTea_BACK, stKodSta3Sou5_BACK, False) Then GoTo lbl_resTRUE
                End If
            Else
                If FceTeam(stU_TEAM, "1.L", stHLEDteamsPOP_akt, stHLEDteamsSTASOU_akt, stHLEDteamsSOU5_akt, stKodTea5_BACK, stPopTea_BACK, stKodSta3Sou5_BACK, False) Then GoTo lbl_resTRUE
                If FceTeam(stU_TEAM, "2.L", stHLEDteamsPOP_akt, stHLEDteamsSTASOU_akt, stHLEDteamsSOU5_akt, stKodTea5_BACK, stPopTea_BACK, stKodSta3Sou5_BACK, False) Then GoTo lbl_resTRUE
                If FceTeam(stU_TEAM, "3.L", stHLEDteamsPOP_akt, stHLEDteamsSTASOU_akt, stHLEDteamsSOU5_akt, stKodTea5_BACK, stPopTea_BACK, stKodSta3Sou5_BACK, False) Then GoTo lbl_resTRUE
                If FceTeam(stU_TEAM, "4.L", stHLEDteamsPOP_akt, stHLEDteamsSTASOU_akt, stHLEDteamsSOU5_akt, stKodTea5_BACK, stPopTea_BACK, stKodSta3Sou5_BACK, False) Then GoTo lbl_resTRUE
                If FceTeam(stU_TEAM, "5.L", stHLEDteamsPOP_akt, stHLEDteamsSTASOU_akt, stHLEDteamsSOU5_akt, stKodTea5_BACK, stPopTea_BACK, stKodSta3Sou5_BACK, False) Then GoTo lbl_resTRUE
            End If
        ElseIf InStr("|AFR|AME|ASI|EUR|", "|" & stU3_STA & "|") = 0 Then
            ' For a country code, "STA,n.L" keys are tried: the given tier first when its code has
            ' ".L" in positions two and three, then the other tiers from 1.L to 5.L.
            If Mid(strSOUZkr5_FOO_1_L, 2, 2) = ".L" Then
                If FceTeam(stU_TEAM, stU3_STA & "," & strSOUZkr5_FOO_1_L, stHLEDteamsPOP_akt, stHLEDteamsSTASOU_akt, stHLEDteamsSOU5_akt, stKodTea5_BACK, stPopTea_BACK, stKodSta3Sou5_BACK, False) Then GoTo lbl_resTRUE
            End If

            If Not (strSOUZkr5_FOO_1_L = "1.L") Then
                If FceTeam(stU_TEAM, stU3_STA & ",1.L", stHLEDteamsPOP_akt, stHLEDteamsSTASOU_akt, stHLEDteamsSOU5_akt, stKodTea5_BACK, stPopTea_BACK, stKodSta3Sou5_BACK, False) Then GoTo lbl_resTRUE
            End If
            If Not (strSOUZkr5_FOO_1_L = "2.L") Then
                If FceTeam(stU_TEAM, stU3_STA & ",2.L", stHLEDteamsPOP_akt, stHLEDteamsSTASOU_akt, stHLEDteamsSOU5_akt, stKodTea5_BACK, stPopTea_BACK, stKodSta3Sou5_BACK, False) Then GoTo lbl_resTRUE
            End If
            If Not (strSOUZkr5_FOO_1_L = "3.L") Then
                If FceTeam(stU_TEAM, stU3_STA & ",3.L", stHLEDteamsPOP_akt, stHLEDteamsSTASOU_akt, stHLEDteamsSOU5_akt, stKodTea5_BACK, stPopTea_BACK, stKodSta3Sou5_BACK, False) Then GoTo lbl_resTRUE
            End If
            If Not (strSOUZkr5_FOO_1_L = "4.L") Then
                If FceTeam(stU_TEAM, stU3_STA & ",4.L", stHLEDteamsPOP_akt, stHLEDteamsSTASOU_akt, stHLEDteamsSOU5_akt, stKodTea5_BACK, stPopTea_BACK, stKodSta3Sou5_BACK, False) Then GoTo lbl_resTRUE
            End If
            If Not (strSOUZkr5_FOO_1_L = "5.L") Then
                If FceTeam(stU_TEAM, stU3_STA & ",5.L", stHLEDteamsPOP_akt, stHLEDteamsSTASOU_akt, stHLEDteamsSOU5_akt, stKodTea5_BACK, stPopTea_BACK, stKodSta3Sou5_BACK, False) Then GoTo lbl_resTRUE
            End If
        Else
            ' For a continent, each state in the list from FceSeznStatesRegionu is tried with the
            ' same competition and boREG = True. An empty list fails at once.
            stSeznSTA_Reg = FceSeznStatesRegionu(stU3_STA)
            iPozStart = 1
            Do
                iPozdel = InStr(iPozStart, stSeznSTA_Reg, "|")
                If iPozdel <= 0 Then Exit Do
                stSta3_cur = Mid(stSeznSTA_Reg, iPozStart, iPozdel - iPozStart)
                If FceTeam(stU_TEAM, stSta3_cur & "," & strSOUZkr5_FOO_1_L, stHLEDteamsPOP_akt, stHLEDteamsSTASOU_akt, stHLEDteamsSOU5_akt, stKodTea5_BACK, stPopTea_BACK, stKodSta3Sou5_BACK, True) Then GoTo lbl_resTRUE
                iPozStart = iPozdel + 1
            Loop
        End If
        GoTo lbl_resFALSE
        '-------------------------------------------------------------------------------------------
lbl_resTRUE:
        Exit Function
lbl_resFALSE:
        FceSpoStaSouTeamToTeamZkr5 = False
        Exit Function
        '------------------------------------------------------------------------------------
    End Function
    'END----------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Public Function FceSpoStaSouLeagToZkr35(boHOC As Boolean, ByRef stSTAT3 As String, stSOUTEZ5 As String, stU_Leag As String, ByRef stPOPIS_Back As String, ByRef stKod_WOM3_BACK As String, ByRef stKod_CSNprio_BACK As String, ByRef stKodDOW_Sum_BACK As String) As String
        '--------------------------------------------------------------------------------------------------
        Dim stRESzkr35, stPOPIS_Leag As String
        ' Returns the league key "STA,SOU" (or a built fallback key) and passes back the name and
        ' codes. The _akt strings are first re-pointed when the sport differs from the one they
        ' hold, and "WOR" is treated as no state.
        Dim stZkr_sta1_A, stZkr_sta01_B As String
        '------------------------------------------------------------------------------------
        If boHOC <> boInitedNames_StatesLeaguesTeamsStr_AktHOC Then SubInitNames_StatesLeaguesTeamsStr_Akt(boHOC)
        '------------------------------------------------------------------------------------
        stRESzkr35 = ""
        stPOPIS_Leag = ""
        stKod_WOM3_BACK = ""
        stKod_CSNprio_BACK = ""
        stZkr_sta1_A = ""
        stZkr_sta01_B = ""
        Dim stSTAT3_cur As String = Trim(stSTAT3).ToUpper
        If stSTAT3_cur = "WOR" Then stSTAT3_cur = ""
        Dim stSOUTEZ5_cur As String = Trim(stSOUTEZ5).ToUpper
        Dim stSTAT3orDef As String = stSTAT3_cur
        '------------------------------------------------------------------------------------
        If Not (stSTAT3_cur = "") And Not (stSOUTEZ5_cur = "") Then
            If FceSpoStaSouLeagToStaSouZkr35(stU_Leag, stSTAT3_cur, stSOUTEZ5_cur, stRESzkr35, stPOPIS_Leag, stKod_WOM3_BACK, stKod_CSNprio_BACK, stKodDOW_Sum_BACK) Then
            End If
        ElseIf Not (stSTAT3_cur = "") Then
            If FceSpoStaSouLeagToStaSouZkr35(stU_Leag, stSTAT3_cur, "", stRESzkr35, stPOPIS_Leag, stKod_WOM3_BACK, stKod_CSNprio_BACK, stKodDOW_Sum_BACK) Then
            End If
        Else
            ' Without a state, the league text itself is matched against the states. A hit narrows
            ' the league search to that state and then, if nothing matches there, widens it to all
            ' leagues. stSTAT3_cur keeps the guessed state, so the fallback below treats that
            ' state as known.
            If FceStat(stU_Leag, "", stHLEDstatesPOP, stHLEDstatesREG, stHLEDstatesPRIO, stZkr_sta1_A, stZkr_sta01_B) Then
                stSTAT3_cur = stZkr_sta1_A
                If FceSpoStaSouLeagToStaSouZkr35(stU_Leag, stSTAT3_cur, "", stRESzkr35, stPOPIS_Leag, stKod_WOM3_BACK, stKod_CSNprio_BACK, stKodDOW_Sum_BACK) Then
                Else
                    If FceSpoStaSouLeagToStaSouZkr35(stU_Leag, "", "", stRESzkr35, stPOPIS_Leag, stKod_WOM3_BACK, stKod_CSNprio_BACK, stKodDOW_Sum_BACK) Then
                    End If
                End If
            Else
                If FceSpoStaSouLeagToStaSouZkr35(stU_Leag, "", "", stRESzkr35, stPOPIS_Leag, stKod_WOM3_BACK, stKod_CSNprio_BACK, stKodDOW_Sum_BACK) Then
                End If
            End If
        End If

        stPOPIS_Back = stPOPIS_Leag

        ' When nothing matched, a key is built from tokens in the league text. The women code
        ' becomes "W" for _WOMEN or FRAUEN, else "M". Without a state, friendly tokens give
        ' "WOR,FRIcl" with "c3", and one hockey token gives a fixed key. With a state, cup tokens
        ' give "WOR,CH" for a world token, "EUR,CUP" for a European token, or the state plus "CUP"
        ' with "c3". With no cup token the result is only the state and a comma, for example
        ' "CZE,".
        If stRESzkr35 = "" Then
            stKod_WOM3_BACK = "M"
            If (InStr(stU_Leag, "_WOMEN") > 0) OrElse (InStr(stU_Leag, "FRAUEN") > 0) Then stKod_WOM3_BACK = "W"
            If stSTAT3_cur = "" Then
                If (InStr(stU_Leag, "_FRIEN") > 0) Or (InStr(stU_Leag, "_FREUND") > 0) Then
                    stRESzkr35 = "WOR,FRIcl"
                    stKod_CSNprio_BACK = "c3"
                ElseIf boHOC And (InStr(stU_Leag, "_NHL_") > 0) Then
                    stRESzkr35 = "USA,1.L"
                    stKod_CSNprio_BACK = "c5"
                End If
            Else
                stRESzkr35 = stSTAT3_cur + ","
                If InStr(stU_Leag, "_CUP_") > 0 Or _
                   InStr(stU_Leag, "_COPA_") > 0 Or _
                   InStr(stU_Leag, "_COPPA_") > 0 Or _
                   InStr(stU_Leag, "_SUPERCUP_") > 0 Or _
                   InStr(stU_Leag, "_COUPE_") > 0 Or _
                   InStr(stU_Leag, "_KUPA_") > 0 Or _
                   InStr(stU_Leag, "_POKAL_") > 0 Or _
                   InStr(stU_Leag, "_POHAR_") > 0 Or _
                   InStr(stU_Leag, "_BEKER_") > 0 Or _
                   InStr(stU_Leag, "_KUPASI_") > 0 Then

                    If (InStr(stU_Leag, "_WORLD_") > 0) Then
                        stRESzkr35 = "WOR,CH"
                        stKod_CSNprio_BACK = "s4"
                    ElseIf (InStr(stU_Leag, "_UEFA_") > 0) Or _
                     (InStr(stU_Leag, "_EUROP") > 0) Then
                        stRESzkr35 = "EUR,CUP"
                        stKod_CSNprio_BACK = "c4"
                    Else
                        stRESzkr35 = stRESzkr35 + "CUP"
                        stKod_CSNprio_BACK = "c3"
                    End If
                End If
            End If
        End If
        FceSpoStaSouLeagToZkr35 = stRESzkr35
        '------------------------------------------------------------------------------------
    End Function
    'END----------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Public Function FceSpoStaSouTeamTo_Zkr5(boHOC As Boolean, stSTAT3 As String, stSOUT5 As String, stWOM3 As String, stU_Team As String, ByRef stPOPIS_Back As String, ByRef stKodSta3Sou5_BACK As String) As String
        '--------------------------------------------------------------------------------------------------
        Dim stRES As String
        ' Returns either a five-character team code or a state code wrapped as "_STA_"; the
        ' underscores tell the two kinds apart.
        stPOPIS_Back = ""
        stKodSta3Sou5_BACK = ""
        ' Re-points the _akt strings when the sport differs from the one they hold.
        If boHOC <> boInitedNames_StatesLeaguesTeamsStr_AktHOC Then SubInitNames_StatesLeaguesTeamsStr_Akt(boHOC)
        '------------------------------------------------------------------------------------
        Dim stSDVOJKO, stPOPIS_Team, stChampion_OG, stRESzkr35 As String

        stSDVOJKO = ""
        stPOPIS_Team = ""
        stChampion_OG = ""

        stRESzkr35 = ""
        Dim stSOUT5_cur As String = Trim(stSOUT5).ToUpper
        Dim stSTATa2 As String = Trim(stSTAT3).ToUpper
        Dim stSTA3or_DEF As String = stSTATa2

        '----------------------------------------------------------------
        If Mid(stSOUT5_cur, 1, 2) = "CH" Or Mid(stSOUT5_cur, 1, 2) = "OG" Then
            ' Competitions starting with CH or OG resolve the team text to a state only.
            If FceSpoStaSouTeamToStatZkr3(stU_Team, stSTA3or_DEF, stSDVOJKO, stPOPIS_Team) Then stSDVOJKO = "_" + stSDVOJKO + "_"
            '----------------------------------------------------------------
        ElseIf (Mid(stSOUT5_cur, 1, 3) = "CUP") Or (Mid(stSOUT5_cur, 1, 3) = "FRI") Then
            ' For cup and friendly codes without a state, a state match is tried before a team
            ' match over all tiers. For a continent, friendly codes other than FRICL try the state
            ' first. CUP and FRICL try tiers 1.L to 5.L across the region's countries first and
            ' the state last. For a country, the tiers come first and the state last.
            If (stSTA3or_DEF = "") Or (stSTA3or_DEF = "WOR") Then
                If FceSpoStaSouTeamToStatZkr3(stU_Team, stSTA3or_DEF, stSDVOJKO, stPOPIS_Team) Then
                    stSDVOJKO = "_" + stSDVOJKO + "_"
                ElseIf FceSpoStaSouTeamToTeamZkr5(stU_Team, stSTA3or_DEF, "", stSDVOJKO, stPOPIS_Team, stKodSta3Sou5_BACK) Then
                End If
            ElseIf (InStr("|AFR|AME|ASI|EUR|", "|" & stSTA3or_DEF & "|") > 0) Then
                If ((Mid(stSOUT5_cur, 1, 3) <> "CUP") And (Mid(stSOUT5_cur, 1, 5) <> "FRICL")) AndAlso FceSpoStaSouTeamToStatZkr3(stU_Team, stSTA3or_DEF, stSDVOJKO, stPOPIS_Team) Then
                    stSDVOJKO = "_" + stSDVOJKO + "_"
                Else
                    '---------------------------------------------------------------------------------------------------------------------------
                    If FceSpoStaSouTeamToTeamZkr5(stU_Team, stSTA3or_DEF, "1.L", stSDVOJKO, stPOPIS_Team, stKodSta3Sou5_BACK) Then
                    Else
                        If FceSpoStaSouTeamToTeamZkr5(stU_Team, stSTA3or_DEF, "2.L", stSDVOJKO, stPOPIS_Team, stKodSta3Sou5_BACK) Then
                        Else
                            If FceSpoStaSouTeamToTeamZkr5(stU_Team, stSTA3or_DEF, "3.L", stSDVOJKO, stPOPIS_Team, stKodSta3Sou5_BACK) Then
                            Else
                                If FceSpoStaSouTeamToTeamZkr5(stU_Team, stSTA3or_DEF, "4.L", stSDVOJKO, stPOPIS_Team, stKodSta3Sou5_BACK) Then
                                Else
                                    If FceSpoStaSouTeamToTeamZkr5(stU_Team, stSTA3or_DEF, "5.L", stSDVOJKO, stPOPIS_Team, stKodSta3Sou5_BACK) Then
                                    Else
                                        If (Mid(stSOUT5_cur, 1, 3) = "CUP") Or (Mid(stSOUT5_cur, 1, 5) = "FRICL") Then
                                            If FceSpoStaSouTeamToStatZkr3(stU_Team, stSTA3or_DEF, stSDVOJKO, stPOPIS_Team) Then
                                                stSDVOJKO = "_" + stSDVOJKO + "_"
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Else
                '---------------------------------------------------------------------------------------------------------------------------
                If FceSpoStaSouTeamToTeamZkr5(stU_Team, stSTA3or_DEF, "1.L", stSDVOJKO, stPOPIS_Team, stKodSta3Sou5_BACK) Then
                Else
                    If FceSpoStaSouTeamToTeamZkr5(stU_Team, stSTA3or_DEF, "2.L", stSDVOJKO, stPOPIS_Team, stKodSta3Sou5_BACK) Then
                    Else
                        If FceSpoStaSouTeamToTeamZkr5(stU_Team, stSTA3or_DEF, "3.L", stSDVOJKO, stPOPIS_Team, stKodSta3Sou5_BACK) Then
                        Else
                            If FceSpoStaSouTeamToTeamZkr5(stU_Team, stSTA3or_DEF, "4.L", stSDVOJKO, stPOPIS_Team, stKodSta3Sou5_BACK) Then
                            Else
                                If FceSpoStaSouTeamToTeamZkr5(stU_Team, stSTA3or_DEF, "5.L", stSDVOJKO, stPOPIS_Team, stKodSta3Sou5_BACK) Then
                                Else
                                    If FceSpoStaSouTeamToStatZkr3(stU_Team, stSTA3or_DEF, stSDVOJKO, stPOPIS_Team) Then
                                        stSDVOJKO = "_" + stSDVOJKO + "_"
                                    End If

                                End If
                            End If
                        End If
                    End If
                End If
            End If
            '----------------------------------------------------------------
        ElseIf InStr("|AFR|AME|ASI|EUR|", "|" & stSTA3or_DEF & "|") > 0 Then
            If FceSpoStaSouTeamToTeamZkr5(stU_Team, stSTA3or_DEF, "1.L", stSDVOJKO, stPOPIS_Team, stKodSta3Sou5_BACK) Then
            Else
                If FceSpoStaSouTeamToTeamZkr5(stU_Team, stSTA3or_DEF, "2.L", stSDVOJKO, stPOPIS_Team, stKodSta3Sou5_BACK) Then
                Else
                    If FceSpoStaSouTeamToTeamZkr5(stU_Team, stSTA3or_DEF, "3.L", stSDVOJKO, stPOPIS_Team, stKodSta3Sou5_BACK) Then
                    Else
                        If FceSpoStaSouTeamToTeamZkr5(stU_Team, stSTA3or_DEF, "4.L", stSDVOJKO, stPOPIS_Team, stKodSta3Sou5_BACK) Then
                        Else
                            If FceSpoStaSouTeamToTeamZkr5(stU_Team, stSTA3or_DEF, "5.L", stSDVOJKO, stPOPIS_Team, stKodSta3Sou5_BACK) Then
                            Else
                                If FceSpoStaSouTeamToStatZkr3(stU_Team, stSTA3or_DEF, stSDVOJKO, stPOPIS_Team) Then
                                    stSDVOJKO = "_" + stSDVOJKO + "_"
                                End If

                            End If
                        End If
                    End If
                End If
            End If
        ElseIf Not (stSTA3or_DEF = "") Then
            If FceSpoStaSouTeamToTeamZkr5(stU_Team, stSTA3or_DEF, stSOUT5_cur, stSDVOJKO, stPOPIS_Team, stKodSta3Sou5_BACK) Then
            End If
        Else
            If FceSpoStaSouTeamToTeamZkr5(stU_Team, "", stSOUT5_cur, stSDVOJKO, stPOPIS_Team, stKodSta3Sou5_BACK) Then
            End If
        End If
        '-------------------------------------------------------------------------------------
        stPOPIS_Back = stPOPIS_Team
        stRES = stSDVOJKO
        FceSpoStaSouTeamTo_Zkr5 = stRES

        '------------------------------------------------------------------------------------
    End Function
    'END---------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Public Function FceTestShodDefTea1_3(stUTeam123 As String, stUDefTea1_3 As String, Optional stSTATn As String = "") As Boolean
        '------------------------------------------------------------------------------------
        Dim iPOSzm As Short
        '------------------------------------------------------------------------------------
        Dim boRES, boPlus As Boolean
        Dim stCEL, stMEZ As String
        '------------------------------------------------------------------------------------
        stMEZ = ""
        boPlus = False
        boRES = False
        '------------------------------------------------------------------------------------
        iPOSzm = InStr(stUDefTea1_3, "\")
        ' A definition holds up to three alternatives separated by "\". They are tried in order,
        ' and the first one that FceDefTeaODPn accepts makes the result True. Example: "A\B\C"
        ' tries "A", then "B", then "C"; "A" and "A\" try only "A".
        If iPOSzm = 0 Then
            stCEL = Trim(stUDefTea1_3)
            boPlus = True
        Else
            stCEL = Trim(Mid(stUDefTea1_3, 1, iPOSzm - 1))
            stUDefTea1_3 = Trim(Mid(stUDefTea1_3, iPOSzm + 1))
            boPlus = (stUDefTea1_3 = "")
        End If
        '------------------------------------------------------------------------------------
        If FceDefTeaODPn(stUTeam123, stCEL, stSTATn) Then
            boRES = True
        Else
            If boPlus Then
            Else
                iPOSzm = InStr(stUDefTea1_3, "\")
                If iPOSzm = 0 Then
                    stMEZ = Trim(stUDefTea1_3)
                    boPlus = True
                Else
                    stMEZ = Trim(Mid(stUDefTea1_3, 1, iPOSzm - 1))
                    ' Everything after the second "\" is passed on whole as the third alternative.
                    stCEL = Trim(Mid(stUDefTea1_3, iPOSzm + 1))
                    boPlus = (stCEL = "")
                End If
                '------------------------------------------------------------------------------------
                If FceDefTeaODPn(stUTeam123, stMEZ, stSTATn) Then
                    boRES = True
                Else
                    If boPlus Then
                    Else
                        If FceDefTeaODPn(stUTeam123, stCEL, stSTATn) Then
                            boRES = True
                        End If
                    End If
                End If
            End If
        End If
        '------------------------------------------------------------------------------------
        FceTestShodDefTea1_3 = boRES
        '------------------------------------------------------------------------------------
    End Function
    'END---------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Public Function FceDefTeaODPn(stTEAMn As String, stDEFTEAn As String, Optional stSTATn As String = "") As Boolean
        '--------------------------------------------------------------------------------------------------
        Dim boRES, boAND As Boolean
        Dim iPOSzm As Short
        Dim stDEFTEA_AND1 As String
        '------------------------------------------------------------------------------------
        boRES = False
        ' An empty definition never matches. A trailing "|" is appended so that every term ends
        ' with a bar.
        If stDEFTEAn = "" Then Exit Function
        stDEFTEAn = Trim(stDEFTEAn)
        If Not (Right(stDEFTEAn, 1) = "|") Then stDEFTEAn = stDEFTEAn & "|"
        boAND = False
        Do 'AND
            ' Parts separated by "|AND|" must all pass. Left keeps the first bar of "|AND|", so
            ' each part still ends with "|". Example: "A|B|AND|C|" is tested as "A|B|" and then
            ' "C|".
            iPOSzm = InStr(stDEFTEAn, "|AND|")
            If iPOSzm > 0 Then
                stDEFTEA_AND1 = Left(stDEFTEAn, iPOSzm)
                stDEFTEAn = Mid(stDEFTEAn, iPOSzm + 5)
                ' FceDefTeaODP1 takes the team text ByRef and blanks each plain term it finds, so
                ' a later AND part cannot match the same text. Example: with team "_AB_CD_",
                ' "AB|AND|AB" fails, because the first part turns the team into "__CD_". stTEAMn
                ' is a ByVal copy, so callers keep their own text.
                If FceDefTeaODP1(stTEAMn, stDEFTEA_AND1, stSTATn, boAND) Then
                Else
                    Exit Function
                End If
                ' An "=" or "==" hit sets boAND, which ends the check as passed without testing
                ' the remaining AND parts.
                If boAND Then Exit Do
            Else
                If Not (FceDefTeaODP1(stTEAMn, stDEFTEAn, stSTATn, boAND)) Then
                    Exit Function
                Else
                    If boAND Then
                    End If
                    Exit Do
                End If
            End If
        Loop
        boRES = True
        FceDefTeaODPn = boRES
        '------------------------------------------------------------------------------------
    End Function
    'END---------------------------------------------------------------------------

    'BEGIN---------------DefTeaODP1-------------------------------------------------------
    Private Function FceDefTeaODP1(ByRef stTEAM1 As String, stDEFTEA1 As String, Optional stSTAT1 As String = "", Optional ByRef boResOK_BACK As Boolean = False) As Boolean
        '------------------------------------------------------------------------------------
        Dim iPosL As Short
        Dim stDefKod As String
        Dim iKo123456, iPOS As Short
        Dim bo, boZakazMain As Boolean
        '------------------------------------------------------------------------------------
        Dim boRES As Boolean
        Dim stTEA1 As String
        '------------------------------------------------------------------------------------
        boRES = True
        boZakazMain = False
        bo = False


' The definition is consumed term by term from the left. Terms separated by "|" are alternatives,
' so one hit is enough unless a ban or a state condition fails.
NextOR1:
        iPosL = InStr(stDEFTEA1, "|")
        ' An empty term, from a leading or doubled "|", counts as a hit by itself.
        If iPosL = 1 Then
            bo = True
            stDEFTEA1 = Trim(Mid(stDEFTEA1, 2))
            If Not (stDEFTEA1 = "") Then GoTo NextOR1
        Else
            If iPosL = 0 Then
                If stDEFTEA1 = "" Then
                    GoTo FceEND_STRING
                End If
                stTEA1 = stDEFTEA1
                stDEFTEA1 = ""
            Else
                stTEA1 = Trim(Left(stDEFTEA1, iPosL - 1))
                stDEFTEA1 = Trim(Mid(stDEFTEA1, iPosL + 1))
            End If
            If Not (stTEA1 = "") Then
                stDefKod = Right(stTEA1, 1)
                ' Terms not ending in "~", "+" or "-" are text terms. "==x" needs the whole team
                ' text to equal x, and "=x" needs x anywhere in it; either returns True at once on
                ' success.
                If InStr("~+-", stDefKod) = 0 Then
                    'RAS
                    iKo123456 = 0
                    If Left(stTEA1, 1) = "=" Then
                        If Left(stTEA1, 2) = "==" Then
                            stTEA1 = Mid(stTEA1, 3)
                            If (stTEAM1 = stTEA1) And Not (boZakazMain) Then
                                boResOK_BACK = True
                                boRES = True
                                GoTo lbl_VYSLEDEK
                            End If
                        Else
                            stTEA1 = Mid(stTEA1, 2)
                            If (InStr(stTEAM1, stTEA1) > 0) And Not (boZakazMain) Then
                                boResOK_BACK = True
                                boRES = True
                                GoTo lbl_VYSLEDEK
                            End If
                        End If
                    End If
                    ' A plain term found in the team text records a hit and replaces that
                    ' occurrence with "_". Example: team "_AB_CD_" with term "CD" becomes
                    ' "_AB___". A failed "==x" reaches this test with the "==" stripped, so x
                    ' inside a longer team text still counts as an ordinary hit.
                    iPOS = InStr(stTEAM1, stTEA1)

                    If iPOS > 0 Then
                        bo = True
                        stTEAM1 = Left(stTEAM1, iPOS - 1) & "_" & Mid(stTEAM1, iPOS + Len(stTEA1))
                    End If
                Else
                    'MAIN
                    '#########################################################################################
                    stTEA1 = UCase(Left(stTEA1, Len(stTEA1) - 1))

                    ' The last character selects a control term; the rest of the term is
                    ' upper-cased before it is compared with the team text or the state.
                    Select Case stDefKod
                        Case "~"
                            'ZAKAZ
                            iPOS = InStr(stTEAM1, stTEA1)
                            ' A "~" term found in the team text ends the test with False, even
                            ' after earlier hits. When it is not found, the term is skipped.
                            If iPOS > 0 Then
                                boZakazMain = True
                                GoTo FceEND_STRING
                            Else
                                GoTo NextOR1
                            End If
                        Case Else
                            ' "x+" passes only when the state equals x and otherwise ends with
                            ' False. "x-" ends with False when the state equals x and is otherwise
                            ' skipped. Without a state, both end with False. Example: "CZE+" with
                            ' state "CZE" moves on to the next term; with "SVK" it fails.
                            If (stSTAT1 <> "") Then
                                If stDefKod = "+" Then
                                    If stTEA1 = stSTAT1 Then GoTo NextOR1
                                    boZakazMain = True
                                    GoTo FceEND_STRING
                                End If
                                If stTEA1 = stSTAT1 Then boZakazMain = True : GoTo FceEND_STRING
                            Else
                                boZakazMain = True
                                GoTo FceEND_STRING
                            End If
                    End Select
                End If
            End If
            GoTo NextOR1
        End If


FceEND_STRING:
        ' The result needs at least one hit and no ban or failed state condition. A definition
        ' made only of passing "+" or "-" terms gives False, because such terms record no hit.
        boRES = (bo And Not (boZakazMain))
lbl_VYSLEDEK:
        '------------------------------------------------------------------------------------
        FceDefTeaODP1 = boRES
        '------------------------------------------------------------------------------------
    End Function
    'END---------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Public Function FceStaSouWom_ToCsnPrio(boHOC As Boolean, stSTA3 As String, stSOU5 As String, stWOM3 As String, ByRef stCSNback As String) As Short
        '--------------------------------------------------------------------------------------------------
        Dim stRES As String
        Dim stPOPIS As String
        Dim iPos As Long
        Dim stAKTwom3, stLeagPOP_cur As String
        Dim iPozdel As Short
        '------------------------------------------------------------------------------------
        Dim stALIAS_sou5, sloSOU_cur As String
        '------------------------------------------------------------------------------------
        stPOPIS = ""
        stRES = ""
        Dim stWOM_Kod As String
        Dim stSTA_PREFER As String
        Dim boCUPstat As Boolean = False

        ' An empty women code means "M". The key "#STA,SOU\" is searched in the full POP string of
        ' the requested sport, not in the _akt copies.
        stWOM_Kod = IIf(stWOM3 = "", "M", stWOM3.ToUpper)
        stSTA_PREFER = stSTA3.ToUpper
        stALIAS_sou5 = stSOU5.ToUpper
        Do
            sloSOU_cur = "#" & stSTA_PREFER & "," & Trim(stALIAS_sou5) & "\"
            iPos = 1
            ' Walks all entries with the key. An exact women-code match ends the search, while a
            ' match on the first letter only is kept and the search goes on. The women code is
            ' everything after the two priority characters, so "Bb\c3M|K1" yields "M|K1", which
            ' matches "M" by its first letter.
            Do
                If boHOC Then
                    stLeagPOP_cur = StringBetween12(iPos, stHLEDleaguesPOPhoc, sloSOU_cur, "#", False)
                Else
                    stLeagPOP_cur = StringBetween12(iPos, stHLEDleaguesPOPfoo, sloSOU_cur, "#", False)
                End If
                If stLeagPOP_cur = "" Then Exit Do
                iPozdel = InStr(stLeagPOP_cur, "\")
                If boVyvojProstr AndAlso iPozdel = 0 Then Stop
                stAKTwom3 = Mid(stLeagPOP_cur, iPozdel + 3)
                If stAKTwom3 = stWOM_Kod Then
                    stRES = Mid(stLeagPOP_cur, iPozdel + 1, 2)
                    Exit Do
                End If
                If Not (stAKTwom3 = "") Then
                    If Mid(stAKTwom3, 1, 1) = Mid(stWOM_Kod, 1, 1) Then
                        stRES = Mid(stLeagPOP_cur, iPozdel + 1, 2)
                    End If
                End If
            Loop
            '---------------------------------------------------------------------------------------------------------
            If Not (stRES = "") Then
                ' The second priority character is parsed into iPozdel through FceShortTryParseOK
                ' and returned; the first character goes to stCSNback. Example: "c3" returns 3
                ' with "c".
                FceShortTryParseOK(Mid(stRES, 2, 1), iPozdel, 0)
                stCSNback = Mid(stRES, 1, 1)
                FceStaSouWom_ToCsnPrio = iPozdel
                Exit Function
            End If
            '-----------------------------------------------------------------------------------------------------
            If Mid(stALIAS_sou5, 1, 3) = "FRI" Then
                ' When nothing was found, the search is widened. Friendly codes retry as FRICL and
                ' then under WOR. The cup branch, chosen by the original competition code,
                ' switches the alias to a state-specific cup code for ENG or EUR (once per state),
                ' then to plain CUP, before the state moves on to EUR and then WOR.
                ' CH and OG codes shrink to two characters and then move to WOR.
                If stALIAS_sou5 <> "FRICL" Then
                    stALIAS_sou5 = "FRICL"
                Else
                    If stSTA_PREFER = "WOR" Then Exit Do
                    stSTA_PREFER = "WOR"
                End If
            ElseIf Mid(stSOU5, 1, 3) = "CUP" Then
                If (stSTA_PREFER = "ENG") And Not (stALIAS_sou5 = "CUPFA") And Not boCUPstat Then
                    stALIAS_sou5 = "CUPFA" : boCUPstat = True
                ElseIf (stSTA_PREFER = "EUR") And Not (stALIAS_sou5 = "CUPCH") And Not boCUPstat Then
                    stALIAS_sou5 = "CUPCH" : boCUPstat = True
                ElseIf stALIAS_sou5 <> "CUP" Then
                    stALIAS_sou5 = "CUP"
                ElseIf Not (stSTA_PREFER = "WOR") And Not (stSTA_PREFER = "EUR") Then
                    stSTA_PREFER = "EUR" : boCUPstat = False
                Else
                    If stSTA_PREFER = "WOR" Then Exit Do
                    stSTA_PREFER = "WOR" : boCUPstat = False
                End If
            ElseIf Mid(stALIAS_sou5, 1, 2) = "CH" Or Mid(stALIAS_sou5, 1, 2) = "OG" Then
                If stALIAS_sou5.Length <> 2 Then
                    stALIAS_sou5 = Mid(stALIAS_sou5, 1, 2)
                Else
                    If stSTA_PREFER = "WOR" Then Exit Do
                    stSTA_PREFER = "WOR"
                End If
            Else
                ' Tier codes longer than three characters shrink to the tier, so "1.LXX" retries
                ' as "1.L". "1.L" itself, or any other code, ends the search with -1 and an empty
                ' letter.
                If Mid(stALIAS_sou5, 2, 2) <> ".L" OrElse stALIAS_sou5.Length = 3 Then Exit Do
                stALIAS_sou5 = Mid(stALIAS_sou5, 1, 3)
            End If
        Loop
        stCSNback = ""
        FceStaSouWom_ToCsnPrio = -1
        '------------------------------------------------------------------------------------------------------------
    End Function
    'END----------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Public Function FceSpoStaSouWom_ToIndRad_TABindeDown(stSpo3STA3_Sou5WOM3 As String) As Long
        '----------------------------------------------------------------------------------------------------------
        Dim lRADEK, lPocetSR As Long
        '------------------------------------------------------------------------------------
        Dim lIndexRad As Long = -1
        '------------------------------------------------------------------------------------


        stSpo3STA3_Sou5WOM3 = Trim(Replace(stSpo3STA3_Sou5WOM3, " ", ""))

        ' Spaces are removed from both the key and each stored key, so "FOO | CZE" matches
        ' "FOO|CZE". This is a linear search that returns -1 when the key is absent. wcTabIndeDown
        ' must already exist, through SubWcTabIndeDownINIT or FceCti__IndexDown, or reading
        ' CountSR throws.
        With wcTabIndeDown
            lPocetSR = .CountSR
            For lRADEK = 0 To lPocetSR - 1
                If Trim(Replace(wcTabIndeDown(byTabIndeDownSlo0spoStaSouWom, lRADEK), " ", "")) = stSpo3STA3_Sou5WOM3 Then
                    lIndexRad = lRADEK
                    Exit For
                End If
            Next
        End With
        FceSpoStaSouWom_ToIndRad_TABindeDown = lIndexRad
        '------------------------------------------------------------------------------------
    End Function
    'END----------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Public Function FceSpoStaSouWom_ToFileName(stSPOsta_SOUwom As String) As String
        '----------------------------------------------------------

        Dim stSPO3_cur, stSTA3_cur, stSOUT5_cur, stWOM3_cur As String
        Dim arrSpoStaSouWom_cur() As String

        ' Expects "sport|state|competition|women". Missing or empty parts default to the fixed
        ' texts "Spo", "Sta", "Soute" and "Wom".
        arrSpoStaSouWom_cur = stSPOsta_SOUwom.Split("|"c)
        Dim iUBound As Short = UBound(arrSpoStaSouWom_cur)

        stSPO3_cur = ""
        If iUBound >= 0 Then stSPO3_cur = arrSpoStaSouWom_cur(0)
        If stSPO3_cur = "" Then stSPO3_cur = "Spo"

        stSTA3_cur = ""
        If iUBound >= 1 Then stSTA3_cur = arrSpoStaSouWom_cur(1)
        If stSTA3_cur = "" Then stSTA3_cur = "Sta"

        stSOUT5_cur = ""
        If iUBound >= 2 Then stSOUT5_cur = arrSpoStaSouWom_cur(2)
        If stSOUT5_cur = "" Then stSOUT5_cur = "Soute"

        stWOM3_cur = ""
        If iUBound >= 3 Then stWOM3_cur = arrSpoStaSouWom_cur(3)
        If stWOM3_cur = "" Then stWOM3_cur = "Wom"

        Dim stWOM_cur As String

        ' Removes "Wom" and "M" in any letter case, so "M" and the default both give "", while "W"
        ' stays "W".
        stWOM_cur = Trim(Replace(Replace(stWOM3_cur, "Wom", "", , , CompareMethod.Text), "M", "", , , CompareMethod.Text))

        Dim stSTA3andWOM As String = ""
        ' Continent and WOR codes stay upper case, followed by the lower-cased women code. Other
        ' states are capitalized (first letter upper, the rest lower) and followed by the women
        ' code.
        If InStr("AFR|AME|ASI|EUR|WOR", stSTA3_cur) > 0 Then
            stSTA3andWOM = (stSTA3_cur & LCase(stWOM_cur))
        Else
            stSTA3andWOM = (Mid(stSTA3_cur, 1, 1) & LCase(Mid(stSTA3_cur, 2)) & stWOM_cur)
        End If

        Dim stSOUT5andWOM As String
        stSOUT5andWOM = stSOUT5_cur
        ' A cup code followed by "A" and a digit from 1 to 9 collapses to "Cup".
        If (UCase(Mid(stSOUT5andWOM, 1, 3)) = "CUP") And FceAx(Mid(stSOUT5andWOM, 4, 2)) Then stSOUT5andWOM = "Cup"

        Dim stRES As String
        ' Example: "FOO|CZE|1.L|M" gives "FooCze_1L.txt", and "FOO|EUR|CUPA1|W" gives
        ' "FooEURw_Cup.txt". Underscores, dots and spaces are dropped from the competition, and
        ' "?" becomes "X".
        stRES = UCase(Mid(stSPO3_cur, 1, 1)) & _
                    LCase(Mid(stSPO3_cur, 2, 2)) & _
                    stSTA3andWOM & _
                    "_" & _
                    Trim(Replace(Replace(Replace(stSOUT5andWOM, "_", ""), ".", ""), " ", ""))
        FceSpoStaSouWom_ToFileName = Replace(stRES, "?", "X") & ".txt"
        '------------------------------------------------------------------------------------
    End Function
    'END----------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Private Function FceAx(stKodSOU_45 As String) As Boolean
        '------------------------------------------------------------------------------------
        Dim boRES As Boolean = False
        ' True only for exactly two characters: "A" or "a" followed by a digit from 1 to 9. "A0"
        ' and "A10" give False.
        If Len(stKodSOU_45) = 2 Then
            If UCase(Mid(stKodSOU_45, 1, 1)) = "A" Then
                boRES = (InStr("123456789", Mid(stKodSOU_45, 2, 1)) > 0)
            End If
        End If
        FceAx = boRES
        '------------------------------------------------------------------------------------
    End Function
    'END----------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Public Function FcePopisSoutezeDown(stSpo3STA3_Sou5WOM3 As String, st_LEAGUE50 As String, boSport_ZPRAVA As Boolean) As String
        '--------------------------------------------------------------------------------------------------
        Dim boREG, boSTA As Boolean
        Dim iPos As Long
        Dim stREG_STAT As String
        '------------------------------------------------------------------------------------
        boSTA = False
        boREG = False
        ' The key is read by position. Characters 1 to 3 are the sport, 5 to 7 the state or
        ' region, and from 9 comes the competition up to the last "|", which is followed by the
        ' women code.
        Dim stREG3_STA As String = Trim(Mid(stSpo3STA3_Sou5WOM3, 5, 3))
        stREG_STAT = FceZkr3_ToPopREGorSTA(stREG3_STA, boSTA)
        boREG = (boSTA Or (InStr("|WOR|EUR|AFR|AME|ASI|", stREG3_STA, CompareMethod.Text) > 0))
        If Not (boREG) Then
            stREG_STAT = st_LEAGUE50
        Else
            iPos = InStrRev(stSpo3STA3_Sou5WOM3, "|")
            Dim stWOM3, stSoutez_x2 As String
            stWOM3 = Mid(stSpo3STA3_Sou5WOM3, iPos + 1)
            stWOM3 = IIf(stWOM3 = "M", "", "(" & stWOM3 & ")")
            stSpo3STA3_Sou5WOM3 = Trim(Mid(stSpo3STA3_Sou5WOM3, 1, iPos - 1))
            ' With the women code cut off, the competition selects the label: championship codes
            ' under a region or WOR, friendlies, two special cup codes, other cups, or a tier,
            ' which is shown as is (for example "1.L"). Anything else falls back to the league
            ' text.
            stSoutez_x2 = UCase(Trim(Mid(stSpo3STA3_Sou5WOM3, 9)))
            If ((Mid(stSoutez_x2, 1, 3) = "CH_") Or _
                (Mid(stSoutez_x2, 1, 3) = "CHW") Or _
                (Mid(stSoutez_x2, 1, 3) = "CHU")) And InStr("|WOR|EUR|AFR|AME|ASI|", stREG3_STA, CompareMethod.Text) > 0 Then
                Select Case stREG3_STA
                    Case "WOR"
                        stREG_STAT = stREG_STAT + ", " + FceText("Mistrovství světa", "Worldchampionship", "Weltmeisterschaft")
                    Case "EUR"
                        stREG_STAT = stREG_STAT + ", " + FceText("Mistrovství Evropy", "European Championship", "Europameisterschaft")
                    Case "AFR"
                        stREG_STAT = stREG_STAT + ", " + FceText("Mistrovství Afriky", "African Championship", "Afrikameisterschaft")
                    Case "AME"
                        stREG_STAT = stREG_STAT + ", " + FceText("Mistrovství Ameriky", "American Championship", "Amerikameisterschaft")
                    Case "ASI"
                        stREG_STAT = stREG_STAT + ", " + FceText("Mistrovství Asie", "Asian Championship", "Asienmeisterschaft")
                End Select
                If Mid(stSoutez_x2, 3, 1) = "W" Then
                    stREG_STAT = stREG_STAT + " " + FceText("- Ženy", "- Women", "- Frauen")
                End If
            ElseIf Mid(stSoutez_x2, 1, 3) = "FRI" Then
                stREG_STAT = stREG_STAT + ", " + FceText("Přátelské zápasy", "Friendly matches", "Freundschaftsspiele")
            ElseIf Mid(stSoutez_x2, 1, 5) = "CUPCZ" Then
                stREG_STAT = stREG_STAT & ", " & IIf(stREG3_STA = "EUR", "UEFA - ", "") & FceText("Liga mistrů", "Championsleague", "Championsleague")
            ElseIf Mid(stSoutez_x2, 1, 5) = "CUPEZ" Then
                stREG_STAT = stREG_STAT + ", " + FceText("UEFA - Evropská liga", "UEFA - European league", "UEFA - European league")
            ElseIf Mid(stSoutez_x2, 1, 3) = "CUP" Then
                stREG_STAT = stREG_STAT + ", " + FceTextJA("Pohár")
            ElseIf Mid(stSoutez_x2, 2, 2) = ".L" Then
                stREG_STAT = stREG_STAT + ", " + Mid(stSoutez_x2, 1, 3)
            Else
                stREG_STAT = st_LEAGUE50
            End If
            Dim stDoOXlet, stKod As String
            ' Characters 4 and 5 of the competition select an age suffix from 16 to 23. Example in
            ' English: "FOO|CZE|1.L19|M" gives the football label, the state name, ", 1.L" and "
            ' U'19".
            stDoOXlet = Trim(Mid(stSoutez_x2, 4, 2))
            stKod = stDoOXlet
            Select Case stKod
                Case "16"
                    stREG_STAT = stREG_STAT + " " + FceText("do 16 let", "U'16", "U'16")
                Case "17"
                    stREG_STAT = stREG_STAT + " " + FceText("do 17 let", "U'17", "U'17")
                Case "18"
                    stREG_STAT = stREG_STAT + " " + FceText("do 18 let", "U'18", "U'18")
                Case "19"
                    stREG_STAT = stREG_STAT + " " + FceText("do 19 let", "U'19", "U'19")
                Case "20"
                    stREG_STAT = stREG_STAT + " " + FceText("do 20 let", "U'20", "U'20")
                Case "21"
                    stREG_STAT = stREG_STAT + " " + FceText("do 21 let", "U'21", "U'21")
                Case "22"
                    stREG_STAT = stREG_STAT + " " + FceText("do 22 let", "U'22", "U'22")
                Case "23"
                    stREG_STAT = stREG_STAT + " " + FceText("do 23 let", "U'23", "U'23")
            End Select
        End If
        ' boSport_ZPRAVA puts the sport name after the label instead of before it. "FOO" selects
        ' football; anything else selects hockey.
        If boSport_ZPRAVA Then
            FcePopisSoutezeDown = stREG_STAT & " - " & IIf(Mid(stSpo3STA3_Sou5WOM3, 1, 3) = "FOO", FceTextJA("Fotbal"), FceTextJA("Hokej"))
        Else
            FcePopisSoutezeDown = IIf(Mid(stSpo3STA3_Sou5WOM3, 1, 3) = "FOO", FceTextJA("Fotbal"), FceTextJA("Hokej")) & " - " & stREG_STAT
        End If
        '------------------------------------------------------------------------------------
    End Function
    'END----------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    ''' <summary>
    ''' Puts the sport code (the first three characters of stSpo3, e.g. "FOO" from "FOO|ENG|1.L  |M")
    ''' in front of the league name: "FOO Premier League".
    ''' </summary>
    Public Function FceAddZlevaSpo3_ToStLeague50(ByVal stSpo3 As String, ByVal stLeague50 As String) As String
        Return Trim(Mid(stSpo3, 1, 3) & " " & stLeague50)
    End Function
    'END----------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Public Sub SubWcTabIndeDownINIT()
        wcTabIndeDown = New wc_PoleSR
        ' Creates a fresh table with byTabIndeDownSloPoc columns, replacing any previous one.
        wcTabIndeDown.InitSR(byTabIndeDownSloPoc, 5, 5)
    End Sub
    Public Sub SubWcTabIndeDownZRUS()
        ' Swallows the exception raised when the table is already Nothing, so the sub can be
        ' called more than once.
        Try
            wcTabIndeDown.EraseSR()
            wcTabIndeDown = Nothing
        Catch ex As Exception

        End Try
    End Sub
    'END----------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Public Function FceCti__IndexDown(ByRef stOBS__IndexDow As String, boJIZ_Nacteno As Boolean) As Boolean
        '--------------------------------------------------------------------------------------------------
        Dim boJIZ_NAC_TAB As Boolean
        Dim byERR As Byte
        '------------------------------------------------------------------------------------
        Dim boRES As Boolean
        Dim stRESstring, arrRADKY() As String
        Dim iUBoundPole As Short, lIndexRad As Long
        '------------------------------------------------------------------------------------

        boJIZ_NAC_TAB = boJIZ_Nacteno
        ' With boJIZ_Nacteno, the text already in stOBS__IndexDow is parsed again instead of being
        ' downloaded. Either way the table is rebuilt from scratch.
        If boJIZ_NAC_TAB Then
            boRES = True
        Else
            boRES = (FceDownLoadObecX("http://lists.example/LM/__IndexDown.TXT", stOBS__IndexDow, byERR, "") = 0)
        End If
        FceCti__IndexDown = boRES
        If Not (boRES) Then
            stOBS__IndexDow = ""
            Exit Function
        End If
        SubWcTabIndeDownINIT()


        Dim iPozslo As Short
        Dim stText_KOD_dow As String = ""
        Dim stZkrKOD_ZAC As String
        Dim stPOPIS, stLe_So_KO_ProAKT_jaz As String
        Dim iPosC As Short

        If Not (stOBS__IndexDow = "") Then
            ' CRLF is turned into LF before splitting, so either line ending works; blank lines
            ' are skipped.
            arrRADKY = Replace(stOBS__IndexDow, vbCrLf, Chr(10)).Split(Chr(10))
            iUBoundPole = UBound(arrRADKY)
            With wcTabIndeDown
                For iPozslo = 0 To iUBoundPole
                    stRESstring = Trim(arrRADKY(iPozslo))
                    If stRESstring = "" Then Continue For '----------


                    ' Rows read "key|~|second|~|third|~|rest". A missing separator leaves the
                    ' later fields empty, after a debugger stop when boVyvojProstr is set. The
                    ' rest is split at its last "|" into the league text and a sum code.
                    iPosC = InStr(stRESstring, "|~|")
                    If iPosC = 0 Then
                        If boVyvojProstr Then Stop
                        stZkrKOD_ZAC = ""
                        stPOPIS = ""
                        stLe_So_KO_ProAKT_jaz = ""
                    Else
                        stZkrKOD_ZAC = Mid(stRESstring, 1, iPosC - 1)
                        stRESstring = Mid(stRESstring, iPosC + 3)
                        iPosC = InStr(stRESstring, "|~|")
                        If iPosC = 0 Then
                            If boVyvojProstr Then Stop
                            stPOPIS = ""
                            stLe_So_KO_ProAKT_jaz = ""
                        Else
                            stPOPIS = Mid(stRESstring, 1, iPosC - 1)
                            stRESstring = Mid(stRESstring, iPosC + 3)
                            iPosC = InStr(stRESstring, "|~|")
                            If iPosC = 0 Then
                                If boVyvojProstr Then Stop
                                stLe_So_KO_ProAKT_jaz = stRESstring
                                stRESstring = ""
                            Else
                                stLe_So_KO_ProAKT_jaz = Mid(stRESstring, 1, iPosC - 1)
                                stRESstring = Mid(stRESstring, iPosC + 3)
                            End If
                        End If
                    End If

                    stText_KOD_dow = ""
                    iPosC = InStrRev(stRESstring, "|")
                    If iPosC > 0 Then
                        stText_KOD_dow = Trim(Mid(stRESstring, iPosC + 1))
                        stRESstring = Trim(Mid(stRESstring, 1, iPosC - 1))
                    End If


                    ' Example: "FOO|CZE|1.L|M|~|T|~|Ext|~|League|K1" stores key "FOO|CZE|1.L|M",
                    ' league "League", "T" in column 2, "Ext" in column 4 and "K1" in column 5.
                    ' Column 3 stays empty until FceFillCombo__IndexDown writes the label.
                    .AddSR()
                    lIndexRad = .CountSR - 1
                    wcTabIndeDown(byTabIndeDownSlo0spoStaSouWom, lIndexRad) = stZkrKOD_ZAC
                    wcTabIndeDown(byTabIndeDownSlo1stLeague50int, lIndexRad) = stRESstring
                    wcTabIndeDown(byTabIndeDownSlo2dateTimeGMTmax, lIndexRad) = stPOPIS
                    wcTabIndeDown(byTabIndeDownSlo3stLeagueAktJaz, lIndexRad) = ""
                    wcTabIndeDown(byTabIndeDownSlo4stNazevExtDown, lIndexRad) = stLe_So_KO_ProAKT_jaz
                    wcTabIndeDown(byTabIndeDownSlo5stKodDowSum, lIndexRad) = stText_KOD_dow

                    ' A row without its third field is still stored, but it makes the whole read
                    ' return False.
                    If Trim(stLe_So_KO_ProAKT_jaz) = "" Then
                        boRES = False
                    End If
                Next
            End With
        End If
        FceCti__IndexDown = boRES
        '------------------------------------------------------------------------------------
    End Function
    'END----------------------------------------------------------------------------

    'BEGIN----------------------------------------------------------------------------
    Public Function FceFillCombo__IndexDown(cmbINDEX_DOWN As ComboBox, stSpoSTA_SouWOM As String, ByRef boERR_DownLOAD As Boolean, ByRef boERR_SpoStaSouWom As Boolean) As Boolean
        '--------------------------------------------------------------------------------------------------
        Dim iP_CEL As Short
        '------------------------------------------------------------------------------------
        Dim boRES As Boolean
        '------------------------------------------------------------------------------------
        Dim stNames, stZkr_cur, stPOPIS_cur As String
        Dim lIndexRad As Long
        '------------------------------------------------------------------------------------
        stNames = ""
        FceFillCombo__IndexDown = False
        boERR_DownLOAD = False
        ' Always downloads a fresh index. Any False from FceCti__IndexDown, including one caused
        ' only by a row without its third field, is reported through boERR_DownLOAD and leaves the
        ' combo box untouched.
        boRES = FceCti__IndexDown(stNames, False)
        If Not (boRES) Then
            boERR_DownLOAD = True
            Exit Function
        End If
        With wcTabIndeDown
            For lIndexRad = 0 To .CountSR - 1
                ' Labels come from FcePopisSoutezeDown in the current language and are stored in
                ' column 3. The sort then uses that column, so the combo lists entries in label
                ' order.
                stPOPIS_cur = FcePopisSoutezeDown(wcTabIndeDown(byTabIndeDownSlo0spoStaSouWom, lIndexRad), _
                                                  wcTabIndeDown(byTabIndeDownSlo1stLeague50int, lIndexRad), _
                                                  False)
                wcTabIndeDown(byTabIndeDownSlo3stLeagueAktJaz, lIndexRad) = stPOPIS_cur
            Next
            If .CountSR > 1 Then
                .SortSR(byTabIndeDownSlo3stLeagueAktJaz, 0, -999)
            End If
            ' Selects the entry whose key equals stSpoSTA_SouWOM, the last one if several match,
            ' and otherwise the first entry.
            iP_CEL = -1
            cmbINDEX_DOWN.Items.Clear()
            For lIndexRad = 0 To .CountSR - 1
                stZkr_cur = wcTabIndeDown(byTabIndeDownSlo0spoStaSouWom, lIndexRad)
                stPOPIS_cur = wcTabIndeDown(byTabIndeDownSlo3stLeagueAktJaz, lIndexRad)
                cmbINDEX_DOWN.Items.Add(stPOPIS_cur)
                If stZkr_cur = stSpoSTA_SouWOM Then iP_CEL = cmbINDEX_DOWN.Items.Count - 1
            Next
            If iP_CEL < 0 Then iP_CEL = 0
            cmbINDEX_DOWN.SelectedIndex = iP_CEL
        End With
        FceFillCombo__IndexDown = True
        Exit Function
    End Function

    ''' <summary>
    ''' Shortens a league name to at most byDEL_MAX characters. It first applies word abbreviations,
    ''' then for football cuts a "SOCCER" prefix, and truncates as the last step.
    ''' </summary>
    Public Function FceZkratStLeague50(boHOC As Boolean, stLeague50_ORIG As String, byDEL_MIN As Byte, byDEL_MAX As Byte) As String
        Dim boZKRATkomb As Boolean = False
        Dim stZkrLeag50 As String = ""
        ' Backslashes become slashes, so the "/"-based rules below also apply to them.
        stLeague50_ORIG = Replace(stLeague50_ORIG, "\", "/")
        stZkrLeag50 = stLeague50_ORIG
        Dim ipos, iposL As Short
        While True
            ' Only names longer than 40 characters get abbreviations, one per pass, from the first
            ' rule that applies, compared without regard to case. Every replacement is shorter
            ' than the text it replaces, so the passes stop once the name is 40 characters or
            ' shorter or no rule applies. A limit below 40 with a name of 40 or fewer skips this
            ' step.
            If (stZkrLeag50.Length > 40) Then
                If InStr(stZkrLeag50, " 2011/12", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, " 2011/12", "", , , CompareMethod.Text)

                    Continue While
                ElseIf InStr(stZkrLeag50, " 2012/13", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, " 2012/13", "", , , CompareMethod.Text)
                    Continue While
                ElseIf InStr(stZkrLeag50, "QUALIFIERS", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, "QUALIFIERS", "Qual", , , CompareMethod.Text)
                    Continue While
                ElseIf InStr(stZkrLeag50, "QUALIFYING STAGES", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, "QUALIFYING STAGES", "Qualify", , , CompareMethod.Text)
                    Continue While
                ElseIf InStr(stZkrLeag50, " SOCCER/", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, " SOCCER/", " Soc/", , , CompareMethod.Text)
                    Continue While
                ElseIf InStr(stZkrLeag50, "LEAGUE", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, "LEAGUE", "Leag", , , CompareMethod.Text)
                    Continue While
                ElseIf InStr(stZkrLeag50, "DIVISION", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, "DIVISION", "Div", , , CompareMethod.Text)
                    Continue While
                ElseIf InStr(stZkrLeag50, "CHAMPIONSHIP", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, "CHAMPIONSHIP", "Ch'ship", , , CompareMethod.Text)
                    Continue While
                ElseIf InStr(stZkrLeag50, "APERTURA", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, "APERTURA", "Apert", , , CompareMethod.Text)
                    Continue While
                ElseIf InStr(stZkrLeag50, "PREMIER", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, "PREMIER", "Prem", , , CompareMethod.Text)
                    Continue While
                ElseIf InStr(stZkrLeag50, "PRIMERA", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, "PRIMERA", "Prim", , , CompareMethod.Text)
                    Continue While
                ElseIf InStr(stZkrLeag50, " SOC/", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, " SOC/", " S/", , , CompareMethod.Text)
                    Continue While
                ElseIf InStr(stZkrLeag50, " ZONE/", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, " ZONE/", "/", , , CompareMethod.Text)
                    Continue While
                ElseIf InStr(stZkrLeag50, "QUALIFY", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, "QUALIFY", "Qual", , , CompareMethod.Text)
                    Continue While
                ElseIf InStr(stZkrLeag50, "INTERNATIONALS", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, "INTERNATIONALS", "International", , , CompareMethod.Text)
                    Continue While
                ElseIf InStr(stZkrLeag50, "INTERNATIONAL", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, "INTERNATIONAL", "Int'l", , , CompareMethod.Text)
                    Continue While
                ElseIf InStr(stZkrLeag50, "CHAMPIONS", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, "CHAMPIONS", "Champ.", , , CompareMethod.Text)
                    Continue While
                ElseIf InStr(stZkrLeag50, " AND ", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, " AND ", "&", , , CompareMethod.Text)
                    Continue While
                ElseIf InStr(stZkrLeag50, " CUP", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, " CUP", "Cup", , , CompareMethod.Text)
                    Continue While
                ElseIf InStr(stZkrLeag50, " LEAGUE", CompareMethod.Text) > 0 Then
                    stZkrLeag50 = Replace(stZkrLeag50, " LEAGUE", "League", , , CompareMethod.Text)
                    Continue While
                End If
            End If
            If (stZkrLeag50.Length <= byDEL_MAX) Then
                GoTo lbl_VYSLEDEK
            End If
            ' The second attempt restarts from the original name. The first round's abbreviations
            ' are dropped and reapplied only if the cut still leaves more than 40 characters.
            ' Hockey names go straight to truncation.
            If boZKRATkomb Then
                Exit While
            Else
                boZKRATkomb = True
                stZkrLeag50 = stLeague50_ORIG
                If boHOC Then
                    Exit While
                Else
                    ' When the text before the first "/" contains " SOCCER", everything from the
                    ' first space up to that "/" is removed, keeping the space. Example: "Xx
                    ' Soccer/Yy Zz" becomes "Xx Yy Zz".
                    ipos = InStr(stZkrLeag50, "/")
                    If ipos > 0 AndAlso InStr(Mid(stZkrLeag50, 1, ipos - 1), " SOCCER", CompareMethod.Text) > 0 Then
                        iposL = InStr(stZkrLeag50, " ")
                        If iposL < ipos Then
                            stZkrLeag50 = Mid(stZkrLeag50, 1, iposL) + Mid(stZkrLeag50, ipos + 1)
                        Else
                            Exit While
                        End If
                    Else
                        Exit While
                    End If
                End If
            End If
        End While
        ' Whatever is still too long is cut to byDEL_MAX characters.
        stZkrLeag50 = Mid(stZkrLeag50, 1, byDEL_MAX)
lbl_VYSLEDEK:
        FceZkratStLeague50 = stZkrLeag50
    End Function


    ''' <summary>
    ''' Fits the home and away names into byMATCH_DelMAX - 3 characters in total. The longer name is
    ''' cut first. Only when the length difference is smaller than the overflow is the shorter name
    ''' cut, by half of the remainder, and the longer name then gets all the room left. Example:
    ''' limit 31 gives room 28; home 20 and away 16 overflow by 8 with a difference of 4, so away
    ''' loses 2 to become 14 and home is cut to 14. With home 30 and away 5, only home is cut, to
    ''' 23.
    ''' </summary>
    Public Sub SubZkratStDomHosMatch(ByRef stDOMACI As String, ByRef stHOSTE As String, byMATCH_DelMAX As Byte)
        Dim intROZDIL As Short
        intROZDIL = Len(stDOMACI) + Len(stHOSTE) - (byMATCH_DelMAX - 3)
        If intROZDIL > 0 Then
            Dim intROZDIL_swap As Short
            intROZDIL_swap = Len(stDOMACI) - Len(stHOSTE)
            If intROZDIL_swap > 0 Then
                If intROZDIL_swap < intROZDIL Then
                    ' An odd remainder makes the cut fractional, and Mid's Integer length argument
                    ' rounds it, with halves going to the even number. Example: room 27 with home
                    ' 20 and away 15 cuts away to 15 - 1.5 = 13.5, which rounds to 14.
                    stHOSTE = Mid(stHOSTE, 1, Len(stHOSTE) - ((intROZDIL - intROZDIL_swap) / 2))
                End If
                stDOMACI = Mid(stDOMACI, 1, (byMATCH_DelMAX - 3) - Len(stHOSTE))
            Else
                intROZDIL_swap = -1 * intROZDIL_swap
                If intROZDIL_swap < intROZDIL Then
                    stDOMACI = Mid(stDOMACI, 1, Len(stDOMACI) - ((intROZDIL - intROZDIL_swap) / 2))
                End If
                stHOSTE = Mid(stHOSTE, 1, (byMATCH_DelMAX - 3) - Len(stDOMACI))
            End If
        End If
    End Sub


End Module
