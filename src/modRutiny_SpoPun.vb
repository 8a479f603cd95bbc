' Downloads odds from a remote XML feed and converts them into in-memory tables: wcTabSeZa gets
' one row per match, and wcTabKurBo or wcTabKurEx gets one row per price. FceHttpAddr_SpoPun
' builds the request URL. FunctionXmlReaderZpracINFObyOK_SpoPun streams the downloaded file with
' an XmlReader and tracks the competition context, the current match row and the current odds
' group, so each BM element reaches the matching SubZpracOddsType decoder, which calls AddKurz. A
' match row must exist before that match's odds, because every odds row stores the index of the
' last match row added. SubFill_wcTabSeZa_wcTabKurBoEx fills the same tables from stored SureBetsD
' records through SubAddKurzBook and SubAddKurzExch.
Option Explicit On

Module modRutiny_SpoPun
    ''' <summary>
    ''' Odds group the reader is currently inside. The opening ODDS, DCODDS, ASIANODDS,
    ''' HANDICAPODDS, UNOVODDS or MATCHEXOTICODDS element sets it. It is reset to Unknown at most
    ''' closing group tags and at each MATCH, and the BM case uses it to pick the decoder.
    ''' </summary>
    Private Enum enOddsTypeTyp
        enOddsTypeUnknown = 0
        enOddsType1X2 = 1 'Kurzy 1X2 Konecny Vysledek
        enOddsTypeDoubleChance = 2 'Kurzy 12 1X X2 Double Chance
        enOddsTypeAsian = 3 'Kurzy AH +/- 0.0 nebo Half Goal Asian Handicap
        enOddsTypeHandicap = 4 'Kurzy Other Main Goal Handicap Lines
        enOddsTypeUnov = 5 'Kurzy Other Main Goal Total Lines
        enOddsTypeMatchExot = 6 'Kurzy Final Score 0-0 Other
    End Enum

    ''' <summary>
    ''' Module-level, so its value survives between calls. A file whose first BM comes before any
    ''' group element is handled with whatever value is left here, unless a MATCH element has reset
    ''' it first.
    ''' </summary>
    Private enOddsTypeAkt As enOddsTypeTyp
    ''' <summary>
    ''' Home and away names of the current match, set from the HOMETEAM and AWAYTEAM elements. The
    ''' TIMEPLAYED case copies them into the match row, and SubZpracOddsTypeMatchExot compares
    ''' selections against them. Both must therefore be read before TIMEPLAYED and before the MARKET
    ''' elements of the same match; until they are overwritten they keep the previous match's names.
    ''' </summary>
    Private stMatchHomeTeam As String = ""
    Private stMatchAwayTeam As String = ""

    Public Const boSimul_SpoPunt As Boolean = True

    ''' <summary>
    ''' Bookmaker IDs accepted without an activity check when boJenAKT_SaKa is False. The leading
    ''' and trailing commas let InStr match whole IDs only: searching ",3," finds the "3" entry but
    ''' not the 3 inside ",173,".
    ''' </summary>
    Private Const stSEZNbookmakersSpoPunALL As String = ",107,116,113,54,186,201," & _
        "21,29,44,3,173,18,86,82,50,95,70,53,46,194,"

    ''' <summary>
    ''' IDs in this list are resolved through FceIndExchan instead of FceIndBookma when the BM case
    ''' checks whether a source is active. AddKurz decides which table a price goes to with its own
    ''' Select Case, not with this list.
    ''' </summary>
    Private Const stSEZNexchangesSpoPun As String = ",201,21,"

    ''' <summary>
    ''' Returns the request URL for download code stKOD_DOW, with the login name and password taken
    ''' from frmLogin. The markets parameter is a comma list built from the three group flags.
    ''' Example: KON False, SCO True, GOL True gives ",matchexotic,unov", and the leading comma is
    ''' then cut to give "matchexotic,unov".
    ''' </summary>
    Public Function FceHttpAddr_SpoPun(ByVal stKOD_DOW As String, _
                                       ByVal boSKUP_KurKON As Boolean, _
                                       ByVal boSKUP_KurSCO As Boolean, _
                                       ByVal boSKUP_KurGOL As Boolean) As String

        Dim stAdrXmlMARKs As String = ""

        If boSKUP_KurKON Then stAdrXmlMARKs &= ",matchup,asian,handicap"
        ' Uses Or so that "matchexotic" appears only once when both flags are set. The KON group
        ' needs it for the margin market 111, and the SCO group needs it for the correct-score
        ' market 81.
        If boSKUP_KurSCO Or boSKUP_KurKON Then stAdrXmlMARKs &= ",matchexotic"
        If boSKUP_KurGOL Then stAdrXmlMARKs &= ",unov"

        ' With no group selected, only "matchup" is requested, so the URL always carries a market
        ' list.
        If stAdrXmlMARKs = "" Then
            stAdrXmlMARKs = "matchup"
        Else
            stAdrXmlMARKs = Mid(stAdrXmlMARKs, 2)
        End If

        FceHttpAddr_SpoPun = "http://xml.sportspunter.com/xml?username=" & _
            frmLogin.stLoginUserName & _
            "&password=" & frmLogin.stLoginPassword & _
            "&cid=" & stKOD_DOW & _
            "&format=xml" & _
            "&markets=" & stAdrXmlMARKs
    End Function

#Region "Import a spracovani XML souboru ze SpoPun"
    ''' <summary>
    ''' Parses the downloaded file stSpec_XML and returns 0 on success, 15 when FceFileSize reports
    ''' zero or less, or 8 when creating or reading the XmlReader throws. Matches that start outside
    ''' the daDatCasGMT_OD to daDatCasGMT_DO window are skipped together with their odds. The three
    ''' boSKUP flags choose which odds groups are decoded. boJenAKT_SaKa True makes every bookmaker
    ''' pass the activity check instead of the fixed ID list.
    ''' </summary>
    Public Function FunctionXmlReaderZpracINFObyOK_SpoPun(ByVal stSpec_XML As String, _
                                                ByVal daDatCasGMT_OD As Date, _
                                                ByVal daDatCasGMT_DO As Date, _
                                                ByVal boSKUP_KurKON As Boolean, _
                                                ByVal boSKUP_KurSCO As Boolean, _
                                                ByVal boSKUP_KurGOL As Boolean, _
                                                ByRef byERR_BACK As Byte, _
                                                ByVal boJenAKT_SaKa As Boolean) As Byte

        Dim boRdr_OK As Boolean
        Dim loNahNum, loSeZaIND As Long
        Dim shIDbookie As Short
        Dim byRetERR_ZPRAC As Byte

        Dim stLEAG, stMatch_NAME As String
        Dim stCOUN, stDatCasGMT, stDateTime_GMT As String
        Dim stSport, stSportZKR, stNorm As String
        Dim stMatchID, stMatchLeagID, stBookie_ID As String
        Dim stActXmlNodeName As String

        Dim stStatZKR3 As String = ""
        Dim stAwayTeam_LOC As String = ""
        Dim stKraj As String = ""
        Dim stAwayTeam_CLEAR As String
        Dim stEvent_ZKR3 As String

        Dim stSEZ_WEVviewShort3_HO_AO_With_DATE As String
        Dim stSEZ_WO_AO_SHO_NADA As String

        FunctionXmlReaderZpracINFObyOK_SpoPun = 0
        byRetERR_ZPRAC = 0
        ' Keeps only the low three bits of the caller's flags, so bit 8 shows a failure of this
        ' call alone.
        byERR_BACK = byERR_BACK And 7

        ' xmlSet is a shared settings object. DTDs are allowed so the downloaded file parses, and
        ' a Nothing resolver means no external entities or DTDs are fetched.
        With xmlSet
            .ProhibitDtd = False 'Nutne pro download
            .XmlResolver = Nothing
            .IgnoreComments = True
            .IgnoreProcessingInstructions = True
            .IgnoreWhitespace = True
        End With

        'Vrat chybu pokud neexistuje source soubor 
        If FceFileSize(stSpec_XML) <= 0 Then
            ' Reports 15 and never opens a reader, so the Finally below, which closes xmlRdr, is
            ' never reached in this case.
            byRetERR_ZPRAC = 15 'lze nechat valet, protoze je to jasne videt na vystupu 
        Else
            Try
                xmlRdr = System.Xml.XmlReader.Create(stSpec_XML, xmlSet)

            Catch excp As Exception
                If boVyvojProstr Then Stop
                byERR_BACK = byERR_BACK Or 8 : byRetERR_ZPRAC = byRetERR_ZPRAC Or 8
            End Try

            ' Parsing runs only if the reader was created; a failure there has already set bit 8.
            If byRetERR_ZPRAC <= 0 Then
                Try
                    ' If this first Read throws, boRdr_OK stays False, the loop is skipped, and
                    ' the Finally still closes the reader.
                    boRdr_OK = xmlRdr.Read()
                Catch excp As Exception
                    If boVyvojProstr Then Stop
                End Try

                ' Context values are cleared once per file, not once per competition, so a
                ' COMPETITION or MATCHES element that sets nothing leaves the previous values in
                ' place.
                stLEAG = "" : stCOUN = ""
                stEvent_ZKR3 = ""
                stMatchID = ""
                stSportZKR = ""
                stSEZ_WO_AO_SHO_NADA = ""
                stActXmlNodeName = ""

                Try
                ' Cases that consume a whole element themselves (ReadElementContentAsString,
                ' ReadOuterXml, or the skip loop) leave the reader already on the next node, so
                ' they use Continue Do to get past the Read at the bottom. Without it, one node
                ' would be skipped, and a following sibling element could be lost.
                Do While boRdr_OK 'Budu prohledavat strukturu ve smycce

                    Select Case xmlRdr.NodeType
                        Case System.Xml.XmlNodeType.Element
                            Select Case UCase(xmlRdr.Name())
                                Case "COMPETITION"
                                    ' COMPETITION sets the league context written into every
                                    ' following match row. The sport is reduced to a code: SOCCER
                                    ' gives FOO, ICEHOCKEY gives HOC, and anything else gives ???.
                                    stMatchLeagID = FceDejAttrValue("id", True)
                                    stLEAG = FceDejAttrValue("name", True)
                                    stSport = UCase(FceDejAttrValue("sport", True))
                                    stCOUN = FceDejAttrValue("country", True)

                                    Dim stMatchIDpart2 As String = FceDejAttrValue("league", True)
                                    If stSport = "SOCCER" Then
                                        stSportZKR = "FOO"
                                    ElseIf stSport = "ICEHOCKEY" Then
                                        stSportZKR = "HOC"
                                    Else
                                        stSportZKR = "???"
                                    End If

                                Case "MATCHES"
                                    ' MATCHES builds the classification key once per competition.
                                    ' The normalized country is mapped to a three-letter code in
                                    ' stMatch_NAME, which stays empty if the mapping fails. The
                                    ' normalized league is then resolved with a hockey flag, and
                                    ' the outcome decides whether FceStaSouWomNorm gets a league
                                    ' and region or only the country.
                                    stNorm = modSearchCom.FceUCaseNahradDiakritOdd(stCOUN)
                                    stMatch_NAME = ""

                                    'Pokud neni stCOUN, tak kom. 
                                    '.. pokud ZKR3 nejde zjistit -> 
                                    If FceSpoStaSouTeamToStatZkr3(stNorm, "", stStatZKR3, stEvent_ZKR3) = True Then
                                        stMatch_NAME = stStatZKR3
                                    End If

                                    stNorm = modSearchCom.FceUCaseNahradDiakritOdd(stLEAG)

                                    stAwayTeam_CLEAR = FceSpoStaSouLeagToZkr35(stSportZKR = "HOC", _
                                                                            stMatch_NAME, _
                                                                            "", _
                                                                            stNorm, _
                                                                            stEvent_ZKR3, _
                                                                            stAwayTeam_LOC, _
                                                                            stEvent_ZKR3, stEvent_ZKR3)

                                    ' Both branches build the same default key. For example, a
                                    ' country code "WOR" gives "WOR|CH_  |M" and any other code X
                                    ' gives "X|1.L  |M". They differ only in whether the resolved
                                    ' league text and region are passed on.
                                    If stAwayTeam_CLEAR = "" Then 'Kom. nelze urcit souteze
                                        If stMatch_NAME = "WOR" Then
                                            stSEZ_WEVviewShort3_HO_AO_With_DATE = "WOR|CH_  |M"
                                        Else
                                            stSEZ_WEVviewShort3_HO_AO_With_DATE = stMatch_NAME & "|1.L  |M"
                                        End If

                                        stKraj = "" 'Bez kraje
                                        stSEZ_WO_AO_SHO_NADA = FceStaSouWomNorm(stMatch_NAME, _
                                                                                "", _
                                                                                "", _
                                                                                stSEZ_WEVviewShort3_HO_AO_With_DATE)
                                    Else
                                        If stMatch_NAME = "WOR" Then
                                            stSEZ_WEVviewShort3_HO_AO_With_DATE = "WOR|CH_  |M"
                                        Else
                                            stSEZ_WEVviewShort3_HO_AO_With_DATE = stMatch_NAME & "|1.L  |M"
                                        End If

                                        stKraj = stAwayTeam_LOC
                                        stSEZ_WO_AO_SHO_NADA = FceStaSouWomNorm(stMatch_NAME, _
                                                                                stAwayTeam_CLEAR, _
                                                                                stAwayTeam_LOC, _
                                                                                stSEZ_WEVviewShort3_HO_AO_With_DATE)
                                    End If
                                    stActXmlNodeName = stActXmlNodeName

                                Case "MATCH"
                                    ' The match row itself is not added here but at TIMEPLAYED, so
                                    ' the ID is only kept until then. The odds type is reset so
                                    ' that a group left open by the previous match cannot apply to
                                    ' this one.
                                    stMatchID = FceDejAttrValue("id", True)
                                    enOddsTypeAkt = enOddsTypeTyp.enOddsTypeUnknown

                                    stActXmlNodeName = stActXmlNodeName

                                Case "HOMETEAM"
                                    ' ReadElementContentAsString moves the reader past the closing
                                    ' tag, which is why Continue Do follows instead of the bottom
                                    ' Read.
                                    stMatchHomeTeam = xmlRdr.ReadElementContentAsString()
                                    Continue Do

                                Case "AWAYTEAM"
                                    stMatchAwayTeam = xmlRdr.ReadElementContentAsString()
                                    Continue Do

                                Case "TIMEPLAYED"
                                    ' The feed time is converted to "dd.MM.yyyy HH:mm". If the
                                    ' conversion fails, CDate throws, the Catch swallows it, and
                                    ' the match is still added with an empty time column.
                                    stDatCasGMT = xmlRdr.ReadElementContentAsString
                                    stDateTime_GMT = FceDateTimeGMT(stDatCasGMT)
                                    Try
                                        Dim daAkt_CAS_ZAP As Date = CDate(stDateTime_GMT)
                                        ' Both bounds are inclusive: a match starting exactly at
                                        ' daDatCasGMT_OD or daDatCasGMT_DO is kept.
                                        If daAkt_CAS_ZAP < daDatCasGMT_OD _
                                                Or daAkt_CAS_ZAP > daDatCasGMT_DO Then

                                            ' Reads forward to the next node named MATCH, which
                                            ' inside a match is its own closing tag. All of that
                                            ' match's odds are passed over, and no row is added.
                                            ' Continue Do then lets the EndElement case reset the
                                            ' odds type.
                                            Do
                                                boRdr_OK = xmlRdr.Read
                                            Loop Until Not boRdr_OK Or (UCase(xmlRdr.Name()) = "MATCH")

                                            Continue Do 'Preskoc na dalsi LIGA, neni to ve scope download 
                                        End If
                                    Catch ex As Exception
                                        If boVyvojProstr Then Stop
                                    End Try

                                    ' Appends the match row. loSeZaIND becomes the index that
                                    ' every later odds row stores in column 2, until the next
                                    ' in-range match. Columns hold "s" plus the match ID, the
                                    ' sport code, the sport code joined with the classification
                                    ' key by "|", the country, the league, the time, the pairing,
                                    ' and the home and away teams.
                                    With wcTabSeZa
                                        .AddSR()
                                        loSeZaIND = .CountSR - 1

                                        .t(0, loSeZaIND) = "s" & stMatchID
                                        .t(1, loSeZaIND) = stSportZKR
                                        .t(2, loSeZaIND) = stSportZKR & "|" & stSEZ_WO_AO_SHO_NADA
                                        .t(3, loSeZaIND) = stCOUN
                                        .t(4, loSeZaIND) = stLEAG
                                        .t(5, loSeZaIND) = stDateTime_GMT

                                        ' The pairing text is cut to 50 characters, for example
                                        ' "Home v Away" of any longer length keeps only its first
                                        ' 50.
                                        .t(6, loSeZaIND) = Mid(stMatchHomeTeam & " v " & stMatchAwayTeam, 1, 50)
                                        .t(7, loSeZaIND) = stMatchHomeTeam
                                        .t(8, loSeZaIND) = stMatchAwayTeam
                                    End With
                                    Continue Do

                                ' Each group element only records the type here. The BM children
                                ' that follow are decoded in the BM case by this value.
                                Case "ODDS"
                                    enOddsTypeAkt = enOddsTypeTyp.enOddsType1X2

                                Case "DCODDS"
                                    enOddsTypeAkt = enOddsTypeTyp.enOddsTypeDoubleChance

                                Case "HANDICAPODDS"
                                    enOddsTypeAkt = enOddsTypeTyp.enOddsTypeHandicap

                                Case "ASIANODDS"
                                    enOddsTypeAkt = enOddsTypeTyp.enOddsTypeAsian

                                Case "UNOVODDS"
                                    enOddsTypeAkt = enOddsTypeTyp.enOddsTypeUnov

                                Case "MATCHEXOTICODDS"
                                    enOddsTypeAkt = enOddsTypeTyp.enOddsTypeMatchExot

                                Case "MARKET"
                                    ' ReadOuterXml returns the whole MARKET subtree as text and
                                    ' moves past it, so its BM children never reach the BM case;
                                    ' SubZpracOddsTypeMatchExot parses that text instead. The
                                    ' first ID=" in the text is the market's own ID.
                                    Dim stSpecMARK As String = xmlRdr.ReadOuterXml()

                                    Dim stSCO As String
                                    loNahNum = 1
                                    stSCO = StringBetween12(loNahNum, stSpecMARK, "ID=""", """", False)

                                    ' The empty Then branches let through only market 81 with the
                                    ' SCO group or market 111 with the KON group; every other
                                    ' market is dropped.
                                    If boSKUP_KurSCO AndAlso stSCO = "81" Then 'Z "matchexotic" skup.
                                    ElseIf boSKUP_KurKON AndAlso stSCO = "111" Then
                                    Else
                                        Continue Do 'MAI TO B&T a zajima nas jen to SCO
                                    End If

                                    ' The third argument selects correct-score decoding for market
                                    ' 81; market 111 is decoded as a win margin.
                                    SubZpracOddsTypeMatchExot(stSpecMARK, loSeZaIND, stSCO = "81")
                                    Continue Do

                                Case "BM"
                                    Dim stNenalSaKaZKR4 As String = ""
                                    ' The bookmaker ID is the text between the first ID=" and the
                                    ' following "> of the BM markup, trimmed.
                                    Dim stSpecMARK As String = xmlRdr.ReadOuterXml()
                                    loNahNum = 1
                                    stBookie_ID = Trim(StringBetween12(loNahNum, stSpecMARK, "ID=""", """>", False))

                                    'Nacist jmeno Bookmakera a zjistit zdali se nacita ...
                                    Dim stSazkaKodSmaz As String = "," & stBookie_ID & ","
                                    ' A bookmaker passes if boJenAKT_SaKa is False and its ID is
                                    ' in the fixed list. Otherwise the ID is parsed, mapped to a
                                    ' four-letter code, and looked up as an exchange or a
                                    ' bookmaker, and FceSazKanAktiv decides. Example: ID 3 with
                                    ' boJenAKT_SaKa False passes at once; with True it passes only
                                    ' if that source is active.
                                    Dim boZpracovatSaKa As Boolean = False

                                    If Not boJenAKT_SaKa Then
                                        boZpracovatSaKa = InStr(stSEZNbookmakersSpoPunALL, stSazkaKodSmaz) > 0
                                    End If

                                    If Not boZpracovatSaKa Then
                                        Dim boJeExch As Boolean = InStr(stSEZNexchangesSpoPun, "," & stBookie_ID & ",") > 0

                                        If Not FceShortTryParseOK(stBookie_ID, shIDbookie, -1) Then
                                            If boVyvojProstr Then Stop

                                        Else
                                            Dim stREtExch As String = FceBookIDtoBOOK4(shIDbookie, stNenalSaKaZKR4)

                                            Dim shSaKaRetInd As Short
                                            If boJeExch Then
                                                shSaKaRetInd = FceIndExchan(stREtExch, stNenalSaKaZKR4)
                                            Else
                                                shSaKaRetInd = FceIndBookma(stREtExch, stNenalSaKaZKR4)
                                            End If

                                            boZpracovatSaKa = FceSazKanAktiv(shSaKaRetInd)
                                        End If
                                    End If

                                    If Not boZpracovatSaKa Then Continue Do
                                    ' The ID is parsed again because the first parse runs only on
                                    ' the fallback path, and AddKurz needs the numeric ID in every
                                    ' case.
                                    If Not FceShortTryParseOK(stBookie_ID, shIDbookie, -1) Then If boVyvojProstr Then Stop

                                    ' Each decoder runs only if its group was requested: KON
                                    ' covers 1X2, double chance, Asian and handicap, and GOL
                                    ' covers over/under. A BM reached while the type is Unknown or
                                    ' MatchExot falls to Case Else and is not stored.
                                    Select Case enOddsTypeAkt
                                        Case enOddsTypeTyp.enOddsType1X2 'Kurzy 1X2 Konecny Vysledek
                                            If boSKUP_KurKON Then SubZpracOddsType1X2(stSpecMARK, shIDbookie, loSeZaIND)

                                        Case enOddsTypeTyp.enOddsTypeDoubleChance 'Kurzy 12 1X X2 Double Chance
                                            If boSKUP_KurKON Then SubZpracOddsTypeDoubleChance(stSpecMARK, shIDbookie, loSeZaIND)

                                        Case enOddsTypeTyp.enOddsTypeAsian 'Kurzy AH +/- 0.0 nebo Half Goal Asian Handicap
                                            If boSKUP_KurKON Then SubZpracOddsTypeAsian(stSpecMARK, shIDbookie, loSeZaIND)

                                        Case enOddsTypeTyp.enOddsTypeHandicap 'Kurzy Other Main Goal Handicap Lines
                                            If boSKUP_KurKON Then SubZpracOddsTypeHandicap(stSpecMARK, shIDbookie, loSeZaIND)

                                        Case enOddsTypeTyp.enOddsTypeUnov 'Kurzy Other Main Goal Total Lines
                                            If boSKUP_KurGOL Then SubZpracOddsTypeUnov(stSpecMARK, shIDbookie, loSeZaIND)

                                        Case Else
                                            If boVyvojProstr Then Stop
                                    End Select
                                    Continue Do

                                Case Else
                                    stActXmlNodeName = xmlRdr.Name()
                            End Select

                        ' Text nodes are read past here, and the loop continues without the bottom
                        ' Read, so the next node is examined exactly once.
                        Case System.Xml.XmlNodeType.Text
                            boRdr_OK = xmlRdr.Read()
                            Continue Do

                        Case System.Xml.XmlNodeType.EndElement     ' XmlNodeType.EndElement 
                            Select Case UCase(xmlRdr.Name())
                                ' Closing group tags reset the type. UNOVODDS is not in this list,
                                ' so the over/under type remains until another group opens or the
                                ' match closes.
                                Case "ODDS", "DCODDS", "ASIANODDS", "HANDICAPODDS", "MATCHEXOTICODDS"
                                    enOddsTypeAkt = enOddsTypeTyp.enOddsTypeUnknown

                                Case "MATCH"
                                    enOddsTypeAkt = enOddsTypeTyp.enOddsTypeUnknown
                                Case Else
                                    stActXmlNodeName = xmlRdr.Name()
                            End Select

                    End Select

                    Try
                        ' The reader is advanced once per iteration for cases that did not consume
                        ' their own content. An exception here is taken as end of file.
                        boRdr_OK = xmlRdr.Read
                    Catch ex As Exception
                        'Cekac exception z knihovny pri EOF 
                        boRdr_OK = False
                    End Try

                Loop

                Catch excp As Exception
                    If boVyvojProstr Then Stop
                    ' Any other exception inside the loop sets bit 8 in both results, and the
                    ' Finally closes the reader whether or not it was thrown.
                    byERR_BACK = byERR_BACK Or 8 : byRetERR_ZPRAC = byRetERR_ZPRAC Or 8
                Finally
                xmlRdr.Close()
                End Try

            End If 'Pokud neni Chyba, tak downloaduj: 
        End If

        FunctionXmlReaderZpracINFObyOK_SpoPun = byRetERR_ZPRAC
    End Function

#Region " "
#Region "Zpracovani ODDS"

    ''' <summary>
    ''' Reads the HO, XO and AO prices from one BM element and stores them as home win, draw and
    ''' away win for the current match row. Each search starts where the previous match ended, so
    ''' the tags are expected in that order. A missing tag resets the position to 1, so the next tag
    ''' is searched from the start.
    ''' </summary>
    Private Sub SubZpracOddsType1X2(ByVal stObsah_BM As String, _
                                    ByVal shBook_ID As Short, _
                                    ByVal loRAD_AktSeZa As Long)
        Dim loNahNum As Long
        Dim stZnacenyBMakON As String

        loNahNum = 1

        'Kurzy 0.0 ON
        stZnacenyBMakON = StringBetween12(loNahNum, stObsah_BM, "<HO>", "</HO>", False)
        If stZnacenyBMakON <> "" Then
            AddKurz(shBook_ID, loRAD_AktSeZa, stZnacenyBMakON, ENtk.enKon1)
        Else
            loNahNum = 1
        End If

        stZnacenyBMakON = StringBetween12(loNahNum, stObsah_BM, "<XO>", "</XO>", False)
        If stZnacenyBMakON <> "" Then
            AddKurz(shBook_ID, loRAD_AktSeZa, stZnacenyBMakON, ENtk.enKon0)
        Else
            loNahNum = 1
        End If

        stZnacenyBMakON = StringBetween12(loNahNum, stObsah_BM, "<AO>", "</AO>", False)
        If stZnacenyBMakON <> "" Then
            AddKurz(shBook_ID, loRAD_AktSeZa, stZnacenyBMakON, ENtk.enKon2)
        Else
            loNahNum = 1
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the 1X2 decoder for double chance: the OXO price goes to enKon10, XTO to
    ''' enKon02 and OTO to enKon12, searched in that order with a reset to 1 after a miss.
    ''' </summary>
    Private Sub SubZpracOddsTypeDoubleChance(ByVal stObsah_BM As String, _
                                             ByVal shBook_ID As Short, _
                                             ByVal loRAD_AktSeZa As Long)
        Dim loNahNum As Long
        Dim stZnacenyBMakON As String

        loNahNum = 1

        'Kurzy 0.0 ON
        stZnacenyBMakON = StringBetween12(loNahNum, stObsah_BM, "<OXO>", "</OXO>", False)
        If stZnacenyBMakON <> "" Then
            AddKurz(shBook_ID, loRAD_AktSeZa, stZnacenyBMakON, ENtk.enKon10)
        Else
            loNahNum = 1
        End If

        stZnacenyBMakON = StringBetween12(loNahNum, stObsah_BM, "<XTO>", "</XTO>", False)
        If stZnacenyBMakON <> "" Then
            AddKurz(shBook_ID, loRAD_AktSeZa, stZnacenyBMakON, ENtk.enKon02)
        Else
            loNahNum = 1
        End If

        stZnacenyBMakON = StringBetween12(loNahNum, stObsah_BM, "<OTO>", "</OTO>", False)
        If stZnacenyBMakON <> "" Then
            AddKurz(shBook_ID, loRAD_AktSeZa, stZnacenyBMakON, ENtk.enKon12)
        Else
            loNahNum = 1
        End If
    End Sub

    ''' <summary>
    ''' The HH text must equal one of the listed lines exactly. For example "-0.5" selects
    ''' enKonH0a_1 for HO and enKonH0a_2 for AO. Any other form, such as "-0.50" or a line that is
    ''' not listed, exits before any price is stored. HO and AO are searched after the HH position.
    ''' </summary>
    Private Sub SubZpracOddsTypeAsian(ByVal stObsah_BM As String, _
                                      ByVal shBook_ID As Short, _
                                      ByVal loRAD_AktSeZa As Long)
        Dim loNahNum As Long
        Dim stZnacenyBMakON As String
        Dim enKONk, enKON0 As ENtk

        loNahNum = 1

        stZnacenyBMakON = StringBetween12(loNahNum, stObsah_BM, "<HH>", "</HH>", False)

        ' Zero is accepted only as "0"; signed quarter lines are accepted only up to 2.75, and
        ' beyond that only whole lines from 3 to 6.
        Select Case stZnacenyBMakON 'Hodnoty Handicapu 
            Case "0"
                enKON0 = ENtk.enKonH00_1
                enKONk = ENtk.enKonH00_2
            Case "-0.25"
                enKON0 = ENtk.enKonH0p_1
                enKONk = ENtk.enKonH0p_2
            Case "+0.25"
                enKON0 = ENtk.enKonHp0_1
                enKONk = ENtk.enKonHp0_2
            Case "-0.5"
                enKON0 = ENtk.enKonH0a_1
                enKONk = ENtk.enKonH0a_2
            Case "+0.5"
                enKON0 = ENtk.enKonHa0_1
                enKONk = ENtk.enKonHa0_2
            Case "-0.75"
                enKON0 = ENtk.enKonH0q_1
                enKONk = ENtk.enKonH0q_2
            Case "+0.75"
                enKON0 = ENtk.enKonHq0_1
                enKONk = ENtk.enKonHq0_2
            Case "-1.0"
                enKON0 = ENtk.enKonH01_1
                enKONk = ENtk.enKonH01_2
            Case "+1.0"
                enKON0 = ENtk.enKonH10_1
                enKONk = ENtk.enKonH10_2
            Case "-1.25"
                enKON0 = ENtk.enKonH0r_1
                enKONk = ENtk.enKonH0r_2
            Case "+1.25"
                enKON0 = ENtk.enKonHr0_1
                enKONk = ENtk.enKonHr0_2
            Case "-1.5"
                enKON0 = ENtk.enKonH0b_1
                enKONk = ENtk.enKonH0b_2
            Case "+1.5"
                enKON0 = ENtk.enKonHb0_1
                enKONk = ENtk.enKonHb0_2
            Case "-1.75"
                enKON0 = ENtk.enKonH0s_1
                enKONk = ENtk.enKonH0s_2
            Case "+1.75"
                enKON0 = ENtk.enKonHs0_1
                enKONk = ENtk.enKonHs0_2
            Case "-2.0"
                enKON0 = ENtk.enKonH02_1
                enKONk = ENtk.enKonH02_2
            Case "+2.0"
                enKON0 = ENtk.enKonH20_1
                enKONk = ENtk.enKonH20_2
            Case "-2.25"
                enKON0 = ENtk.enKonH0t_1
                enKONk = ENtk.enKonH0t_2
            Case "+2.25"
                enKON0 = ENtk.enKonHt0_1
                enKONk = ENtk.enKonHt0_2
            Case "-2.5"
                enKON0 = ENtk.enKonH0c_1
                enKONk = ENtk.enKonH0c_2
            Case "+2.5"
                enKON0 = ENtk.enKonHc0_1
                enKONk = ENtk.enKonHc0_2
            Case "-2.75"
                enKON0 = ENtk.enKonH0u_1
                enKONk = ENtk.enKonH0u_2
            Case "+2.75"
                enKON0 = ENtk.enKonHu0_1
                enKONk = ENtk.enKonHu0_2
            Case "-3.0"
                enKON0 = ENtk.enKonH03_1
                enKONk = ENtk.enKonH03_2
            Case "+3.0"
                enKON0 = ENtk.enKonH30_1
                enKONk = ENtk.enKonH30_2
            Case "-4.0"
                enKON0 = ENtk.enKonH04_1
                enKONk = ENtk.enKonH04_2
            Case "+4.0"
                enKON0 = ENtk.enKonH40_1
                enKONk = ENtk.enKonH40_2
            Case "-5.0"
                enKON0 = ENtk.enKonH05_1
                enKONk = ENtk.enKonH05_2
            Case "+5.0"
                enKON0 = ENtk.enKonH50_1
                enKONk = ENtk.enKonH50_2
            Case "-6.0"
                enKON0 = ENtk.enKonH06_1
                enKONk = ENtk.enKonH06_2
            Case "+6.0"
                enKON0 = ENtk.enKonH60_1
                enKONk = ENtk.enKonH60_2
            Case Else
                Exit Sub
        End Select

        stZnacenyBMakON = StringBetween12(loNahNum, stObsah_BM, "<HO>", "</HO>", False)
        If stZnacenyBMakON <> "" Then
            AddKurz(shBook_ID, loRAD_AktSeZa, stZnacenyBMakON, enKON0)
        Else
            loNahNum = 1
        End If

        stZnacenyBMakON = StringBetween12(loNahNum, stObsah_BM, "<AO>", "</AO>", False)
        If stZnacenyBMakON <> "" Then
            AddKurz(shBook_ID, loRAD_AktSeZa, stZnacenyBMakON, enKONk)
        Else
            loNahNum = 1
        End If

    End Sub

    ''' <summary>
    ''' Handles whole-goal handicap lines from -6 to +6 given in HL. Each line supplies three
    ''' constants: HO goes to enKON0, AO to enKONk and XO to enKON10. Tags are read in the order HO,
    ''' AO, XO, and any line not listed exits without storing.
    ''' </summary>
    Private Sub SubZpracOddsTypeHandicap(ByVal stObsah_BM As String, _
                                         ByVal shBook_ID As Short, _
                                         ByVal loRAD_AktSeZa As Long)
        Dim loNahNum As Long
        Dim stZnacenyBMakON As String
        Dim enKON0, enKON10, enKONk As ENtk

        loNahNum = 1

        stZnacenyBMakON = StringBetween12(loNahNum, stObsah_BM, "<HL>", "</HL>", False)

        Select Case stZnacenyBMakON
            Case "-1.0"
                enKON0 = ENtk.enKonH011
                enKON10 = ENtk.enKonH010
                enKONk = ENtk.enKonH012
            Case "+1.0"
                enKON0 = ENtk.enKonH101
                enKON10 = ENtk.enKonH100
                enKONk = ENtk.enKonH102
            Case "-2.0"
                enKON0 = ENtk.enKonH021
                enKON10 = ENtk.enKonH020
                enKONk = ENtk.enKonH022
            Case "+2.0"
                enKON0 = ENtk.enKonH201
                enKON10 = ENtk.enKonH200
                enKONk = ENtk.enKonH202
            Case "-3.0"
                enKON0 = ENtk.enKonH031
                enKON10 = ENtk.enKonH030
                enKONk = ENtk.enKonH032
            Case "+3.0"
                enKON0 = ENtk.enKonH301
                enKON10 = ENtk.enKonH300
                enKONk = ENtk.enKonH302
            Case "-4.0"
                enKON0 = ENtk.enKonH041
                enKON10 = ENtk.enKonH040

                enKONk = ENtk.enKonH042
            Case "+4.0"
                enKON0 = ENtk.enKonH401
                enKON10 = ENtk.enKonH400
                enKONk = ENtk.enKonH402
            Case "-5.0"
                enKON0 = ENtk.enKonH051
                enKON10 = ENtk.enKonH050

                enKONk = ENtk.enKonH052
            Case "+5.0"
                enKON0 = ENtk.enKonH501
                enKON10 = ENtk.enKonH500
                enKONk = ENtk.enKonH502
            Case "-6.0"
                enKON0 = ENtk.enKonH061
                enKON10 = ENtk.enKonH060
                enKONk = ENtk.enKonH062
            Case "+6.0"
                enKON0 = ENtk.enKonH601
                enKON10 = ENtk.enKonH600

                enKONk = ENtk.enKonH602
            Case Else
                Exit Sub
        End Select

        stZnacenyBMakON = StringBetween12(loNahNum, stObsah_BM, "<HO>", "</HO>", False)
        If stZnacenyBMakON <> "" Then
            AddKurz(shBook_ID, loRAD_AktSeZa, stZnacenyBMakON, enKON0)
        Else
            loNahNum = 1
        End If

        stZnacenyBMakON = StringBetween12(loNahNum, stObsah_BM, "<AO>", "</AO>", False)
        If stZnacenyBMakON <> "" Then
            AddKurz(shBook_ID, loRAD_AktSeZa, stZnacenyBMakON, enKONk)
        Else
            loNahNum = 1
        End If

        stZnacenyBMakON = StringBetween12(loNahNum, stObsah_BM, "<XO>", "</XO>", False)
        If stZnacenyBMakON <> "" Then
            AddKurz(shBook_ID, loRAD_AktSeZa, stZnacenyBMakON, enKON10)
        Else
            loNahNum = 1
        End If

    End Sub

    ''' <summary>
    ''' Handles total-goal lines given in UOS, which must match exactly with the leading plus sign.
    ''' For example "+2.5" maps UO to enGoalsM2p and OO to enGoalsV2p, while "2.5" or "+2.4" exits
    ''' with nothing stored. Quarter lines are listed up to +6.75, and only whole and half lines
    ''' after that.
    ''' </summary>
    Private Sub SubZpracOddsTypeUnov(ByVal stObsah_BM As String, _
                                     ByVal shBook_ID As Short, _
                                     ByVal loRAD_AktSeZa As Long)
        Dim loNahNum As Long
        Dim stZnacenyBMakON As String
        Dim enGM, enGSV As ENtk

        loNahNum = 1

        stZnacenyBMakON = StringBetween12(loNahNum, stObsah_BM, "<UOS>", "</UOS>", False)

        Select Case stZnacenyBMakON
            Case "+0.5"
                enGM = ENtk.enGoalsM0p
                enGSV = ENtk.enGoalsV0p
            Case "+0.75"
                enGM = ENtk.enGoalsM0t
                enGSV = ENtk.enGoalsV0t
            Case "+1.0"
                enGM = ENtk.enGoalsM1_
                enGSV = ENtk.enGoalsV1_
            Case "+1.25"
                enGM = ENtk.enGoalsM1c
                enGSV = ENtk.enGoalsV1c
            Case "+1.5"
                enGM = ENtk.enGoalsM1p
                enGSV = ENtk.enGoalsV1p
            Case "+1.75"
                enGM = ENtk.enGoalsM1t
                enGSV = ENtk.enGoalsV1t
            Case "+2.0"
                enGM = ENtk.enGoalsM2_
                enGSV = ENtk.enGoalsV2_
            Case "+2.25"
                enGM = ENtk.enGoalsM2c
                enGSV = ENtk.enGoalsV2c
            Case "+2.5"
                enGM = ENtk.enGoalsM2p
                enGSV = ENtk.enGoalsV2p
            Case "+2.75"
                enGM = ENtk.enGoalsM2t
                enGSV = ENtk.enGoalsV2t
            Case "+3.0"
                enGM = ENtk.enGoalsM3_
                enGSV = ENtk.enGoalsV3_
            Case "+3.25"
                enGM = ENtk.enGoalsM3c
                enGSV = ENtk.enGoalsV3c
            Case "+3.5"
                enGM = ENtk.enGoalsM3p
                enGSV = ENtk.enGoalsV3p
            Case "+3.75"
                enGM = ENtk.enGoalsM3t
                enGSV = ENtk.enGoalsV3t
            Case "+4.0"
                enGM = ENtk.enGoalsM4_
                enGSV = ENtk.enGoalsV4_
            Case "+4.25"
                enGM = ENtk.enGoalsM4c
                enGSV = ENtk.enGoalsV4c
            Case "+4.5"
                enGM = ENtk.enGoalsM4p
                enGSV = ENtk.enGoalsV4p
            Case "+4.75"
                enGM = ENtk.enGoalsM4t
                enGSV = ENtk.enGoalsV4t
            Case "+5.0"
                enGM = ENtk.enGoalsM5_
                enGSV = ENtk.enGoalsV5_
            Case "+5.25"
                enGM = ENtk.enGoalsM5c
                enGSV = ENtk.enGoalsV5c
            Case "+5.5"
                enGM = ENtk.enGoalsM5p
                enGSV = ENtk.enGoalsV5p
            Case "+5.75"
                enGM = ENtk.enGoalsM5t
                enGSV = ENtk.enGoalsV5t
            Case "+6.0"
                enGM = ENtk.enGoalsM6_
                enGSV = ENtk.enGoalsV6_
            Case "+6.25"
                enGM = ENtk.enGoalsM6c
                enGSV = ENtk.enGoalsV6c
            Case "+6.5"
                enGM = ENtk.enGoalsM6p
                enGSV = ENtk.enGoalsV6p
            Case "+6.75"
                enGM = ENtk.enGoalsM6t
                enGSV = ENtk.enGoalsV6t
            Case "+7.0"
                enGM = ENtk.enGoalsM7_
                enGSV = ENtk.enGoalsV7_
            Case "+7.5"
                enGM = ENtk.enGoalsM7p : enGSV = ENtk.enGoalsV7p

            Case "+8.0"
                enGM = ENtk.enGoalsM8_
                enGSV = ENtk.enGoalsV8_
            Case "+8.5"
                enGM = ENtk.enGoalsM8p
                enGSV = ENtk.enGoalsV8p

            Case "+9.0"
                enGM = ENtk.enGoalsM9_
                enGSV = ENtk.enGoalsV9_
            Case "+9.5"
                enGM = ENtk.enGoalsM9p
                enGSV = ENtk.enGoalsV9p

            Case Else

                Exit Sub
        End Select

        stZnacenyBMakON = StringBetween12(loNahNum, stObsah_BM, "<UO>", "</UO>", False)
        If stZnacenyBMakON <> "" Then
            AddKurz(shBook_ID, loRAD_AktSeZa, stZnacenyBMakON, enGM)
        Else
            loNahNum = 1
        End If

        stZnacenyBMakON = StringBetween12(loNahNum, stObsah_BM, "<OO>", "</OO>", False)
        If stZnacenyBMakON <> "" Then
            AddKurz(shBook_ID, loRAD_AktSeZa, stZnacenyBMakON, enGSV)
        Else
            loNahNum = 1
        End If

    End Sub

    ''' <summary>
    ''' Loops over every BM block of one MARKET text and stores at most one price per block, reading
    ''' each block's bookmaker ID, SEL text and O price. With boSCORE the selection is a correct
    ''' score; otherwise it is a draw or a winning margin. A selection that maps to no constant
    ''' leaves enToKON at 0 and is not stored.
    ''' </summary>
    Private Sub SubZpracOddsTypeMatchExot(ByVal stObsah_MARK As String, _
                                          ByVal loRAD_AktSeZa As Long, _
                                          ByVal boSCORE As Boolean)
        '<BM ID="10009">
        '	<SEL>Draw 0-0</SEL>
        '	<O>28.0</O>
        '		</BM>
        '<BM ID="10009">
        '	<SEL>Ajax Amsterdam by 2+ goals</SEL>
        '	<O>1.22</O>
        '</BM>
        Dim loNahNumMA As Long
        Dim loNahNumSel As Long
        Dim shNahNum As Short
        Dim shBookieID As Short
        Dim stBlokBOOK, stBookieID, stSELECTION As String
        Dim stCoSMaTe, stCoSMaTeKURZ As String
        Dim enToKON As ENtk

        loNahNumMA = 1
        Do
            stBlokBOOK = StringBetween12(loNahNumMA, stObsah_MARK, "<BM", "</BM>", False)
            If stBlokBOOK <> "" Then

                loNahNumSel = 1
                stBookieID = StringBetween12(loNahNumSel, stBlokBOOK, "ID=""", """", False)

                stSELECTION = "" : stCoSMaTeKURZ = ""

                ' A failed search is taken to leave the position at 0 or below, so the later
                ' searches in this block are skipped and the fields stay empty.
                If loNahNumSel > 0 Then _
                    stSELECTION = StringBetween12(loNahNumSel, stBlokBOOK, "<SEL>", "</SEL>", False)

                If loNahNumSel > 0 Then _
                    stCoSMaTeKURZ = StringBetween12(loNahNumSel, stBlokBOOK, "<O>", "</O>", False)

                enToKON = CType(Nothing, ENtk)
                If boSCORE Then
                    ' "Draw N-N" selections are handled first; only 0-0 to 3-3 are mapped, and any
                    ' other draw score is not stored.
                    If UCase(Mid(stSELECTION, 1, 4)) = "DRAW" Then
                        stCoSMaTe = Trim(Mid(stSELECTION, 5))
                        Select Case stCoSMaTe
                            Case "0-0" : enToKON = ENtk.enSco0k0
                            Case "1-1" : enToKON = ENtk.enSco1k1
                            Case "2-2" : enToKON = ENtk.enSco2k2
                            Case "3-3" : enToKON = ENtk.enSco3k3
                        End Select

                    Else 'Napr. Ajax Amsterdam 2-0, Feyenoord 3-2
                        ' The last "-" marks the score. For "Ajax Amsterdam 2-0" the dash is at
                        ' position 17, Mid from 15 trimmed gives "2-0", and the first 14
                        ' characters give the team "Ajax Amsterdam". A selection without a dash is
                        ' skipped when it contains "ANY OTHER".
                        shNahNum = CShort(InStrRev(stSELECTION, "-"))
                        If shNahNum = 0 Then
                            stCoSMaTe = ""
                            If InStr(stSELECTION, "ANY OTHER", vbTextCompare) > 0 Then
                                Continue Do
                            Else
                                If boVyvojProstr Then Stop
                            End If

                        Else 'Nacitej
                            stCoSMaTe = Trim(Mid(stSELECTION, shNahNum - 2)) 'ZB; Num - 2 indikuje ze '-' je na pozici x-x

                            'Zde byly dve podminky !
                            Dim stKey1, stKey2 As String
                            stKey1 = UCase(Trim(Mid(stSELECTION, 1, shNahNum - 3))) 'Vetsinou prvni je DOMaci tym
                            stKey2 = UCase(stMatchHomeTeam)
                            Dim stSPL2 As String = UCase(stMatchAwayTeam)

                            'GB: V cs vraci priznak pri nalezeni druheho. 
                            Dim boBY_Gener_ZB As Boolean = Not FceVetsiShodaText2(stKey2, stSPL2, stKey1)

                            Select Case stCoSMaTe
                                Case "1-0"
                                    enToKON = CType(IIf(boBY_Gener_ZB, ENtk.enSco1k0, ENtk.enSco0k1), ENtk)
                                Case "2-0"
                                    enToKON = CType(IIf(boBY_Gener_ZB, ENtk.enSco2k0, ENtk.enSco0k2), ENtk)
                                Case "3-0"
                                    enToKON = CType(IIf(boBY_Gener_ZB, ENtk.enSco3k0, ENtk.enSco0k3), ENtk)
                                Case "2-1"
                                    enToKON = CType(IIf(boBY_Gener_ZB, ENtk.enSco2k1, ENtk.enSco1k2), ENtk)
                                Case "3-1"
                                    enToKON = CType(IIf(boBY_Gener_ZB, ENtk.enSco3k1, ENtk.enSco1k3), ENtk)
                                Case "3-2"
                                    enToKON = CType(IIf(boBY_Gener_ZB, ENtk.enSco3k2, ENtk.enSco2k3), ENtk)
                            End Select
                        End If 'Napr. Ajax Amsterdam 2-0, Feyenoord 3-2
                    End If 'Kurzy v dohlednem case 1.St 0.0 ON: (parsing)

                    'Kurzy MATCH EXOTIC vyjma SCORE: 
                Else
                    ' Non-score selections are compared in upper case, so "Draw" and "DRAW" both
                    ' map to enKon0.
                    stSELECTION = UCase(stSELECTION)

                    If stSELECTION = "DRAW" Then
                        enToKON = ENtk.enKon0

                    Else
                        ' The last " BY " splits the team from the margin. For "AJAX BY 1" it is
                        ' found at position 5, so the margin is "BY 1" and the team is "AJAX". The
                        ' margin must equal a listed text exactly, so any trailing words after the
                        ' number leave it unmapped.
                        shNahNum = CShort(InStrRev(stSELECTION, " BY ", -1, vbTextCompare))
                        If shNahNum = 0 Then
                            If boVyvojProstr Then Stop

                        Else 'Nacitej
                            stCoSMaTe = Trim(Mid(stSELECTION, shNahNum))

                            'Zde byly dve podminky !
                            Dim stKey1, stKey2 As String
                            stKey1 = Trim(Mid(stSELECTION, 1, shNahNum - 1)) 'Vetsinou prvni je DOMaci tym
                            stKey2 = UCase(stMatchHomeTeam)
                            Dim stSPL2 As String = UCase(stMatchAwayTeam)

                            'GB: V cs vraci priznak pri nalezeni druheho. 
                            Dim boBY_Gener_ZB As Boolean = Not FceVetsiShodaText2(stKey2, stSPL2, stKey1)

                            ' "BY n" and "BY n+" map to different handicap constants, mirrored by
                            ' the same home/away test as in the score branch.
                            Select Case stCoSMaTe
                                Case "BY 1"
                                    enToKON = CType(IIf(boBY_Gener_ZB, ENtk.enKonH010, ENtk.enKonH100), ENtk)

                                Case "BY 2+"
                                    enToKON = CType(IIf(boBY_Gener_ZB, ENtk.enKonH011, ENtk.enKonH102), ENtk)

                                Case "BY 2"
                                    enToKON = CType(IIf(boBY_Gener_ZB, ENtk.enKonH020, ENtk.enKonH200), ENtk)

                                Case "BY 3+"
                                    enToKON = CType(IIf(boBY_Gener_ZB, ENtk.enKonH021, ENtk.enKonH202), ENtk)

                                Case "BY 3"
                                    enToKON = CType(IIf(boBY_Gener_ZB, ENtk.enKonH030, ENtk.enKonH300), ENtk)

                                Case "BY 4+"
                                    enToKON = CType(IIf(boBY_Gener_ZB, ENtk.enKonH031, ENtk.enKonH302), ENtk)

                                Case "BY 4"
                                    enToKON = CType(IIf(boBY_Gener_ZB, ENtk.enKonH040, ENtk.enKonH400), ENtk)

                                Case "BY 5+"
                                    enToKON = CType(IIf(boBY_Gener_ZB, ENtk.enKonH041, ENtk.enKonH402), ENtk)

                                Case "BY 5"
                                    enToKON = CType(IIf(boBY_Gener_ZB, ENtk.enKonH050, ENtk.enKonH500), ENtk)

                                Case "BY 6+"
                                    enToKON = CType(IIf(boBY_Gener_ZB, ENtk.enKonH061, ENtk.enKonH602), ENtk)

                                Case "BY 6"
                                    enToKON = CType(IIf(boBY_Gener_ZB, ENtk.enKonH060, ENtk.enKonH600), ENtk)

                            End Select
                        End If
                    End If

                End If
                ' enToKON is 0 when no case matched, so only mapped selections reach AddKurz,
                ' which gets the bookmaker ID of this block rather than of the MARKET.
                If enToKON > 0 Then
                    If Not FceShortTryParseOK(stBookieID, shBookieID, -1) Then If boVyvojProstr Then Stop
                    AddKurz(shBookieID, loRAD_AktSeZa, stCoSMaTeKURZ, enToKON)
                End If
            End If

        Loop Until loNahNumMA <= 0
    End Sub
#End Region

#Region "Dopsat do tabulek AddKurz"
    ''' <summary>
    ''' Appends one price row for the given bookmaker, odds type and match row. IDs 21, 201 and 185
    ''' go to wcTabKurEx with currency "EUR" and empty lay and payout columns. Every other ID goes
    ''' to wcTabKurBo. The two key columns join the source code with the three-digit type, so code
    ''' ABCD with type 7 gives "ABCD007" and "007ABCD".
    ''' </summary>
    Private Sub AddKurz(ByVal shBook_ID As Short, _
                        ByVal loRAD_AktSeZa As Long, _
                        ByVal st_KURZ As String, _
                        ByVal ENtk_AKT As ENtk)
        Dim sgKURZ As Single
        Dim loIndEx As Long
        Dim loIndBO As Long
        Dim shNahNum As Short

        Dim stNenalSaKaZKR4 As String = ""

        ' A price that does not parse stops only in the development environment; the row is still
        ' written with whatever sgKURZ holds after the call.
        If Not FceSingleTryParseOK(st_KURZ, sgKURZ, 1.0F) Then If boVyvojProstr Then Stop

        shNahNum = CShort(ENtk_AKT)
        Select Case shBook_ID
            Case 21, 201, 185
                With wcTabKurEx
                    .AddSR()
                    loIndEx = .CountSR - 1
                    Dim stREtExch As String = FceBookIDtoBOOK4(shBook_ID, stNenalSaKaZKR4)

                    .t(0, loIndEx) = stREtExch & CStr(shBook_ID)
                    .t(1, loIndEx) = CStr(shNahNum)                     'enToKON as Short 
                    .t(2, loIndEx) = CStr(loRAD_AktSeZa)
                    .t(3, loIndEx) = CStr(sgKURZ)                                   'Jen Odds.On;

                    .t(4, loIndEx) = ""             'LAY 
                    .t(5, loIndEx) = "EUR"

                    'Payout % v Exch. 
                    .t(6, loIndEx) = ""
                    .t(7, loIndEx) = ""
                    .t(8, loIndEx) = ""
                    .t(9, loIndEx) = ""
                    .t(10, loIndEx) = stREtExch & Format(shNahNum, "000")
                    .t(11, loIndEx) = Format(shNahNum, "000") & stREtExch

                    .t(12, loIndEx) = "Y"
                    .t(13, loIndEx) = "N"
                End With

            Case Else 'Bookmaker
                With wcTabKurBo
                    .AddSR()
                    loIndBO = .CountSR - 1

                    Dim stREtExch As String = FceBookIDtoBOOK4(shBook_ID, stNenalSaKaZKR4)

                    .t(0, loIndBO) = stREtExch & CStr(shBook_ID)
                    .t(1, loIndBO) = CStr(shNahNum)                     'enToKON as Short 
                    .t(2, loIndBO) = CStr(loRAD_AktSeZa)
                    .t(3, loIndBO) = CStr(sgKURZ)                                    'Jen Odds.On;

                    .t(4, loIndBO) = ""
                    .t(5, loIndBO) = ""

                    .t(6, loIndBO) = stREtExch & Format(shNahNum, "000")
                    .t(7, loIndBO) = Format(shNahNum, "000") & stREtExch

                    ' A bookmaker row is marked "Y" only when the price is above 1, so a price of
                    ' exactly 1 is stored but marked "N".
                    .t(8, loIndBO) = IIf(sgKURZ > 1, "Y", "N")
                    .t(9, loIndBO) = "N"
                End With

        End Select
    End Sub
#End Region

    ''' <summary>
    ''' Rearranges a feed time of the form yyyy-MM-dd HH:mm (characters 1-4, 6-7, 9-10 and 12-16)
    ''' into "dd.MM.yyyy HH:mm". The text is passed through CDate and Format so that an invalid
    ''' value becomes "". Because CDate parses with the current culture, the day.month.year text
    ''' must suit that culture.
    ''' </summary>
    Private Function FceDateTimeGMT(ByVal stDateYYYY_MM_DD_HH_MM As String) As String
        Dim stXmlPosledDatum As String
        Dim stXmlCAS As String
        Dim stDateTime As String
        Dim daAkt_CAS_ZAP As Date

        stXmlPosledDatum = Mid(stDateYYYY_MM_DD_HH_MM, 9, 2) & "." & _
                           Mid(stDateYYYY_MM_DD_HH_MM, 6, 2) & "." & _
                           Mid(stDateYYYY_MM_DD_HH_MM, 1, 4)

        stXmlCAS = Mid(stDateYYYY_MM_DD_HH_MM, 12, 5)

        Try
            stDateTime = stXmlPosledDatum & " " & stXmlCAS
        Catch ex As Exception
            stDateTime = ""
        End Try

        Try
            daAkt_CAS_ZAP = CDate(stDateTime)
            stDateTime = Format(daAkt_CAS_ZAP, "dd.MM.yyyy HH:mm")


        Catch ex As Exception
            stDateTime = ""
        End Try

        FceDateTimeGMT = stDateTime
    End Function

#End Region

#Region "Download rucne. Naplneni tabTerminal kurzy z online Kurzomat .xml"
    ''' <summary>
    ''' Rebuilds the odds tables for one stored SureBetsA record. Both tables are cleared first,
    ''' then every SureBetsD row of that record is read. Its stSEZN_Book4kurz text splits on "|~|"
    ''' into entries of the form "type|code;back;lay|code;back;lay". A numeric code is mapped by
    ''' FceBookIDtoBOOK4; a non-numeric code is used as written with index 0.
    ''' </summary>
    Public Sub SubFill_wcTabSeZa_wcTabKurBoEx(ByVal loIdAUT_SureBetsA As Long, _
                                              ByVal stEvent_IDsavA As String)

        Dim dtSureBetsD As New ZalteVikSQLiDataSet.SureBetsDDataTable
        Dim shKANCE_IND As Short
        Dim loNahNum As Long
        Dim stREtExch As String = ""
        Dim stNenalSaKaZKR4 As String = ""
        Dim stSK_KOD As String
        Dim stBetKan As String
        Dim byBook0Exch1 As Byte
        Dim stSEZN_Book4kurz As String
        Dim ArrStrBetTab() As String
        Dim ArrStrKan() As String
        Dim shParBETc As Short
        Dim shParKANc As Short
        Dim shKanNUM As Short
        Dim loSeZaIND As Long
        Dim shKanal_Kod As Short

        SubWcTabKurBoExINIT()
        SubWcTabSeZaINIT()
        Try
            taSureBetsD.Fill_WHERE_EQidAut_SureBetsA(dtSureBetsD, loIdAUT_SureBetsA)
        Catch ex As Exception
            If boVyvojProstr Then Stop
        End Try
        loSeZaIND = dtSureBetsD.Count

        For Each drSureBetsD As ZalteVikSQLiDataSet.SureBetsDRow In dtSureBetsD
            Try
                ' A missing or invalid flag falls back to 0, so that row's prices are handled as
                ' bookmaker prices.
                byBook0Exch1 = CByte(drSureBetsD.byBook0Exch1)
            Catch ex As Exception
                If boVyvojProstr Then Stop
                byBook0Exch1 = 0
            End Try

            Try
                stSEZN_Book4kurz = drSureBetsD.stSEZN_Book4kurz
            Catch ex As Exception
                If boVyvojProstr Then Stop
                stSEZN_Book4kurz = ""
            End Try
            '<18|~|4.38;4.5>
            '<186|~|1.48;58>

            stNenalSaKaZKR4 = ""
            Do
                ' Takes the next "|~|"-separated entry and shortens the remaining text, so the
                ' loop ends once the text is empty.
                loNahNum = InStr(stSEZN_Book4kurz, "|~|")
                If loNahNum = 0 Then
                    stBetKan = Trim(stSEZN_Book4kurz)
                    stSEZN_Book4kurz = ""
                Else
                    stBetKan = Trim(Mid(stSEZN_Book4kurz, 1, loNahNum - 1))
                    stSEZN_Book4kurz = Trim(Mid(stSEZN_Book4kurz, loNahNum + 3))
                End If
                If stBetKan <> "" Then
                    ArrStrBetTab = stBetKan.Split("|"c)

                    shParKANc = CShort(UBound(ArrStrBetTab))
                    shKANCE_IND = -1
                    ' The first field is the odds type number. A value of 0 or below, or one that
                    ' does not parse, skips the whole entry.
                    If shParKANc >= 0 Then FceShortTryParseOK(ArrStrBetTab(0), shKANCE_IND, 0)

                    If shKANCE_IND <= 0 Then
                        If boVyvojProstr Then Stop
                    Else
                        For shKanNUM = 1 To shParKANc
                            ArrStrKan = ArrStrBetTab(shKanNUM).Split(";"c)
                            shParBETc = CShort(UBound(ArrStrKan))
                            ' At least a code and one price are needed. For example "12;2.10"
                            ' gives code 12 and price 2.10, while a lone "12" is ignored.
                            If shParBETc >= 1 Then
                                stSK_KOD = ArrStrKan(0)
                                'Testovat prazdny vystup 
                                If stSK_KOD = "" Then
                                    stREtExch = ""
                                Else
                                    'Testovat prazdny vystup 
                                    If Not IsNumeric(stSK_KOD) Then
                                        stREtExch = stSK_KOD
                                        shKanal_Kod = 0
                                    ElseIf Not FceShortTryParseOK(stSK_KOD, shKanal_Kod, 0) Then
                                        If boVyvojProstr Then Stop
                                        stREtExch = ""
                                    Else
                                        stREtExch = FceBookIDtoBOOK4(shKanal_Kod, stNenalSaKaZKR4)
                                    End If
                                End If

                                If stREtExch <> "" Then

                                    ' Bookmaker rows need a parseable non-empty price; exchange
                                    ' rows pass the back and lay texts on unparsed, and
                                    ' SubAddKurzExch decides.
                                    If byBook0Exch1 = 0 Then
                                        If ArrStrKan(1) <> "" Then
                                            Dim sgKURZ As Single
                                            If Not FceSingleTryParseOK(ArrStrKan(1), sgKURZ, 0.0F) Then
                                                If boVyvojProstr Then Stop
                                            Else
                                                SubAddKurzBook(shKANCE_IND, stREtExch, shKanal_Kod, sgKURZ)
                                            End If
                                        End If
                                    Else
                                        SubAddKurzExch(shKANCE_IND, stREtExch, ArrStrKan(1), ArrStrKan(2))
                                    End If
                                End If
                            End If
                        Next shKanNUM
                    End If
                End If
            Loop Until stSEZN_Book4kurz = ""


        Next drSureBetsD

        ' A single match row at index 0, holding only the event ID, is added when any price row
        ' exists. Every row from this path stores 0 as its match index, so they all point to it.
        If wcTabKurBo.CountSR > 0 _
                Or wcTabKurEx.CountSR > 0 Then
            With wcTabSeZa
                .AddSR()
                .t(0, 0) = stEvent_IDsavA
                .t(1, 0) = ""
                .t(2, 0) = ""
                .t(3, 0) = ""
                .t(4, 0) = ""
                .t(5, 0) = ""
                .t(6, 0) = ""
                .t(7, 0) = ""
                .t(8, 0) = ""
            End With
        End If
    End Sub

    ''' <summary>
    ''' Appends a bookmaker price row linked to match row 0. The source column joins the code and
    ''' the numeric index unless the index is 0 or below. For example, code ABCD with index 12 gives
    ''' "ABCD12", and a non-numeric code stays as written. Unlike AddKurz, the row is always marked
    ''' "Y".
    ''' </summary>
    Private Sub SubAddKurzBook(ByVal shTypKur_NUM As Short, _
                               ByVal stSaKa_ZKR4 As String, _
                               ByVal shSaKa_IND As Short, _
                               ByVal sgKURZ As Single)

        Dim loIndBO As Long

        With wcTabKurBo
            .AddSR()
            loIndBO = .CountSR - 1

            .t(0, loIndBO) = stSaKa_ZKR4 & IIf(shSaKa_IND <= 0, "", shSaKa_IND)
            .t(1, loIndBO) = CStr(shTypKur_NUM)
            .t(2, loIndBO) = CStr(0)
            .t(3, loIndBO) = FceNumToStr4N(sgKURZ)                   'Jen Odds.On;

            .t(4, loIndBO) = ""
            .t(5, loIndBO) = ""

            .t(6, loIndBO) = stSaKa_ZKR4 & Format(shTypKur_NUM, "000")
            .t(7, loIndBO) = Format(shTypKur_NUM, "000") & stSaKa_ZKR4

            .t(8, loIndBO) = "Y"
            .t(9, loIndBO) = "N"
        End With
    End Sub

    ''' <summary>
    ''' Appends an exchange row only when at least one of the back or lay texts is non-empty. An
    ''' empty side is stored as "", so a lay-only price leaves column 3 empty. The source column is
    ''' the code alone, without a numeric ID.
    ''' </summary>
    Private Sub SubAddKurzExch(ByVal shTypKur_NUM As Short, _
                               ByVal stSaKa_ZKR4 As String, _
                               ByVal stKURZ_BAC As String, _
                               ByVal stKURZ_LAY As String)
        Dim loIndEx As Long
        Dim sgKurzBAC, sgKurzLAY As Single

        If Not stKURZ_BAC = "" Or Not stKURZ_LAY = "" Then

            If stKURZ_BAC <> "" Then
                If Not FceSingleTryParseOK(stKURZ_BAC, sgKurzBAC, 0.0F) Then If boVyvojProstr Then Stop
            End If

            If stKURZ_LAY <> "" Then
                If Not FceSingleTryParseOK(stKURZ_LAY, sgKurzLAY, 0.0F) Then If boVyvojProstr Then Stop
            End If

            With wcTabKurEx
                .AddSR()
                loIndEx = .CountSR - 1

                .t(0, loIndEx) = stSaKa_ZKR4
                .t(1, loIndEx) = CStr(shTypKur_NUM)                     'enToKON as Short ;
                .t(2, loIndEx) = CStr(0)
                .t(3, loIndEx) = IIf(stKURZ_BAC = "", "", FceNumToStr4N(sgKurzBAC))
                .t(4, loIndEx) = ""
                .t(5, loIndEx) = "EUR"

                .t(6, loIndEx) = IIf(stKURZ_LAY = "", "", FceNumToStr4N(sgKurzLAY))
                .t(7, loIndEx) = ""
                .t(8, loIndEx) = ""
                .t(9, loIndEx) = ""

                .t(10, loIndEx) = stSaKa_ZKR4 & Format(shTypKur_NUM, "000")
                .t(11, loIndEx) = Format(shTypKur_NUM, "000") & stSaKa_ZKR4

                .t(12, loIndEx) = "Y"
                .t(13, loIndEx) = "N"
            End With
        End If
    End Sub

#End Region
#End Region 'Import a spracovani XML souboru ze SpoPun
End Module
