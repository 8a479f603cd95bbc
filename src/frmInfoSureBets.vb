''' <summary>
''' Form that describes one bet row for the user. The calling form must assign the public fields
''' before the form is shown, because Load and Shown read them. Load splits the team names and sets
''' the captions, then calls SubZobrAktSta, which reads column shInfoSB_Ind03 of wcTabTip and the
''' marker text in stLblSAKA_TypKur_HODtext to fill every box. Shown applies the title and position
''' after all of that has run.
''' </summary>
Public Class frmInfoSureBets

    '
    ' --- modul informuje o tom co se má vsadit v jaký poměr ...Surebets
    ' --- v hlavičce hodnoty nastavené z volajícího formu 
    '
    Public stInfoSB_Title As String
    ''' <summary>
    ''' Screen position applied in the Shown handler, not in Load; being Short it holds only
    ''' -32768..32767.
    ''' </summary>
    Public shInfoSB_Top As Short
    Public shInfoSB_Left As Short
    ''' <summary>
    ''' Index of the bet row to show: the second subscript of every wcTabTip read and the index into
    ''' arTabTipVsazEurSkut, so it must lie within both arrays.
    ''' </summary>
    Public shInfoSB_Ind03 As Short
    ''' <summary>
    ''' Read only at the end of SubZobrAktSta, where it is compared with shInfoSB_Ind03.
    ''' </summary>
    Public shInfoSB_PocInd As Short
    ''' <summary>
    ''' Match text such as "Sparta v Slavia"; Load splits it at the first " v " into the two team
    ''' names.
    ''' </summary>
    Public stInfoSB_stMatchDescr As String
    ''' <summary>
    ''' Row label whose first five characters are the short bookmaker or exchange name; the rest
    ''' carries the market code and the markers BAC, LAY, -&gt;B, -&gt;L, SCO, HAN, ASI and GOALS
    ''' that choose every branch in SubZobrAktSta.
    ''' </summary>
    Public stLblSAKA_TypKur_HODtext As String
    ''' <summary>
    ''' Winnings breakdown shown in txtVyhraDet after the markers (A) to (D) and the fee, win and
    ''' deposit abbreviations are expanded for German or Czech.
    ''' </summary>
    Public stInfoSB_stVyhraDet As String
    ''' <summary>
    ''' Set in Load before SubZobrAktSta runs; the handicap branches prefix them with a signed line
    ''' such as "(-1) ".
    ''' </summary>
    Private stTeam1 As String
    Private stTeam2 As String

    '
    Private Sub frmInfoSureBets_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '
        ' --- team1 a team2 
        Dim shPom As Short = InStr(stInfoSB_stMatchDescr, " v ")
        '
        If shPom > 0 Then
            '
            stTeam1 = Mid(stInfoSB_stMatchDescr, 1, shPom - 1)
            ' InStr is 1-based and the separator is three characters long. For "Sparta v Slavia"
            ' shPom is 7, Mid(…, 1, 6) gives "Sparta" and Mid(…, 10) gives "Slavia". A team name
            ' that itself contains " v " would be cut at that first occurrence.
            stTeam2 = Mid(stInfoSB_stMatchDescr, shPom + 3)
            '
        Else
            '
            stTeam1 = FceTextJA("Domácí")
            ' Without a separator both boxes get the generic home and away words from FceTextJA
            ' instead of real names.
            stTeam2 = FceTextJA("Hosté")
        End If
        '
        ' --- popisky formu
        '
        labZapas.Text = FceTextJA("Zápas") & " :"
        ' Captions are rebuilt on every load from lower-case keys, so they replace the Czech
        ' design-time texts in whatever language FceTextJA serves.
        labVsadit.Text = FceStr1charToUp(FceTextJA("vsadit")) & " : "
        labVklad.Text = FceStr1charToUp(FceTextJA("vklad")) & " : "
        labRuceni.Text = FceStr1charToUp(FceTextJA("ručení")) & " : "
        labVyhraDet.Text = FceStr1charToUp(FceTextJA("VÝHRA")) & " : "
        '
        Call SubZobrAktSta()
        '
    End Sub


    ' *** zobrazí aktuální status ...
    Private Sub SubZobrAktSta()
        '
        ' --- vstup = kontruje se na wcTABTIP
        '
        Dim en_TypKur_For As ENtk
        ' Type-of-odds code from row 9 after FcePreferredSHOW; its text becomes the "cover"
        ' caption.
        Dim en_PreferTypKur As ENtk
        ' Starts true only for the first row; the correct-score branch recomputes it from a '#' in
        ' the original type text.
        Dim bo_JeVyhraProLay As Boolean
        Dim bo_Takovy_LAY As Boolean
        Dim bo_MaSouToBet As Boolean
        ' Id from row 0 of the bet row, used for the exchange test and both name lookups.
        Dim i_NaSoutezi As Integer
        ' Raw type code from row 9; passed both to FcePreferredSHOW and to FceTypKurText for the
        ' over/under token.
        Dim i_GPoc As Integer
        Dim fl_vklad As Single
        Dim fl_Kurz As Single
        Dim fl_VyhraDetExch As Single
        Dim sh_Soutez As Short
        Dim sh_SouPoz As Short
        Dim sh_Pom08 As Short
        ' Currency text from row 3, shown next to the stake and the liability.
        Dim st_TypVkladu As String
        Dim st_Vklad01 As String
        Dim st_RuceniFL As String
        Dim st_Ruceni As String
        Dim st_Team_do As String
        Dim st_TypKurOriginal As String
        Dim st_HandicapText As String
        ' Market text left after the five-character name and the BAC, LAY, ->B and ->L markers are
        ' stripped; its remaining keywords pick the market branch.
        Dim st_TextInfoPriVsazeni As String
        ' Liability text shown in txtRuceni, but only when an offer is placed.
        Dim st_Pousun As String
        Dim st_VyhraDetExch As String
        ' Set from "LAY" in the row label; together with bo_JeNabidkaBACK it decides whether the
        ' liability row is shown.
        Dim bo_JeNabidkaLAY As Boolean
        Dim bo_JeNabidkaBACK As Boolean
        ' Set from "->L"; only passed on to FceInfoBacLay.
        Dim bo_JePrijetiLAY As Boolean
        '
        Dim st_Pom As String
        '
        ' --- výpočty, definice proměmných, přerovnání, atd.
        '
        ' --- pro který typ kurzu ... (musím používat znovu stejný, protože jsou ve wcTABTIP (i pokud kurz není ten nej))
        '
        FceShortTryParseOK(wcTabTip(9, shInfoSB_Ind03), en_TypKur_For, 0)
        ' Row 9 of the bet row is parsed into en_TypKur_For, then mapped through FcePreferredSHOW.
        ' In the caption every "&" is doubled because a WinForms Label treats a single "&" as a
        ' mnemonic prefix and would hide it. The "sco", "asi" and "Han" replacements insert spaces
        ' into the type text.
        en_PreferTypKur = FcePreferredSHOW(en_TypKur_For)
        '
        labCoverOutcome.Text = FceTextJA("pokrýt") & " " & Replace(Replace(Replace(Replace(FceTypKurText(en_PreferTypKur), "sco", "Sco "), "asi", "Asi "), "Han", "han "), "&", "&&")
        '
        ' --- možnost zobrazení názvu Sázkové kanceláře a Burzy
        '
        st_Pom = ""
        '
        '
        ' --- měna
        '
        st_TypVkladu = FceStr1charToUp(wcTabTip(3, shInfoSB_Ind03))
        '
        ' --- vklad (původní zadaný do tabľky)
        '
        fl_Kurz = wcTabTip(11, shInfoSB_Ind03)
        ' fl_Kurz is reused for several different values of the bet row: row 11 here, row 10
        ' below, and row 11 again inside the offer branches.
        st_Vklad01 = FceNumToStr4N(fl_Kurz)
        '
        ' --- existuje takovej soutež
        '
        i_NaSoutezi = wcTabTip(0, shInfoSB_Ind03)
        ' Exchange or bookmaker decides the caption below and whether FceInfoBacLay adds any back
        ' or lay hint at all; for a bookmaker it returns an empty string.
        bo_MaSouToBet = FceSaKaIsExchan(i_NaSoutezi)
        '
        labBookExch.Text = IIf(bo_MaSouToBet, FceTextJA("Sázkařská burza"), FceTextJA("Sázková kancelář")) & " : "
        '
        ' --- a vypíšu úplný jmmeno a popis
        '
        st_Team_do = Trim(Mid(stLblSAKA_TypKur_HODtext, 1, 5))
        ' The short name is the trimmed first five characters of the row label; the full name
        ' comes from FceSazKanNazUpl.
        st_Pom = FceSazKanNazUpl(i_NaSoutezi)
        '
        If Trim(Replace(st_Pom, "?", "")) = "" Then
            '
            labBookExchNazUpl.Text = st_Team_do
            ' A full name that is empty or made only of '?' characters counts as missing, so only
            ' the short name is shown, centred.
            labBookExchNazUpl.TextAlign = Drawing.ContentAlignment.MiddleCenter
            '
        Else
            '
            labBookExchNazUpl.Text = st_Team_do & " = " & st_Pom
            ' With a full name present the label reads "short = full" and is right-aligned.
            labBookExchNazUpl.TextAlign = Drawing.ContentAlignment.MiddleRight
            '
        End If
        '
        ' --- ručení (spočtené dle upraveného 'vklad' a 'kurzu'
        ' přičteme mu měnu
        '
        fl_Kurz = wcTabTip(10, shInfoSB_Ind03)
        st_Ruceni = FceNumToStr4N(fl_Kurz) & FceTextJA("čis")
        '
        ' --- vsadit proti v sázkové kanceláři ? (odpovídá stavu wcTabTip.jestoBack)
        '
        bo_JeNabidkaBACK = InStr(1, stLblSAKA_TypKur_HODtext, "->B", CompareMethod.Text) > 0
        ' Markers are matched case-insensitively. ->B anywhere sets the back-offer flag, but "LAY"
        ' counts only when it begins at character 7 or later, past the five-character name prefix.
        bo_JeNabidkaLAY = InStr(1, stLblSAKA_TypKur_HODtext, "LAY", CompareMethod.Text) > 6
        ' An accepted lay is marked by "->L"; the plain LAY marker is tested separately above.
        bo_JePrijetiLAY = InStr(1, stLblSAKA_TypKur_HODtext, "->L", CompareMethod.Text) > 0
        '
        ' --- zjistím převedený typ kurzu (do dearu ! na .)
        ' a pro vyhodnocení varianty window.back nového v2.5.7.85 převod na bacníK
        '
        i_GPoc = wcTabTip(9, shInfoSB_Ind03)
        '
        If bo_JeNabidkaBACK Or bo_JeNabidkaLAY Then
            '
            i_GPoc = wcTabTip(9, shInfoSB_Ind03)
            '
            If i_GPoc > 0 Then
                '
                fl_Kurz = wcTabTip(11, shInfoSB_Ind03)   'menší stake
                ' Row 11 odds k become k/(k-1), the odds of the opposite side. Example: 3.00 gives
                ' 1.50, and 1.25 gives 5.00.
                fl_Kurz /= fl_Kurz - 1
                st_Pom = FceTypKurText(FcePreferredSHOW(i_GPoc))
                ' Text built as "short name, preferred type, (converted odds)", with the odds
                ' printed by FceNumToStr3N.
                st_Pom = FceSazKanNazZkr5(i_NaSoutezi) & " " & st_Pom & " (" & FceNumToStr3N(fl_Kurz) & ")"
                '
            End If
            '
        End If
        '
        ' --- velikost vkladu u původního vkladu, tzv. protistrana
        '
        fl_vklad = wcTabTip(5, shInfoSB_Ind03)
        ' The stake from row 5 is what txtVklad finally shows; "###0.00" always prints two
        ' decimals and at least one integer digit, so 12.5 becomes "12.50" and 0.3 becomes "0.30".
        st_Vklad01 = Format(fl_vklad, "###0.00")
        '
        If bo_JeNabidkaBACK Or bo_JeNabidkaLAY Then
            '
            fl_Kurz = wcTabTip(11, shInfoSB_Ind03)     'pouzite hodnoty v eur
            fl_vklad = wcTabTip(5, shInfoSB_Ind03)
            ' When an offer is placed, the liability is stake × (odds − 1) using row 11. Example:
            ' 20 at 3.5 gives 20 × 2.5 = 50.00.
            fl_vklad *= fl_Kurz - 1
            st_Pousun = Format(fl_vklad, "###0.00")
            '   
            If UCase(wcTabTip(3, shInfoSB_Ind03)) = "EUR" Then
                '
                st_Pousun = st_Pousun
                ' UCase makes "eur", "Eur" and "EUR" all count as euro, so no converted euro line
                ' is built.
                st_RuceniFL = ""
                '
            Else
                '
                st_Pousun = st_Pousun
                ' For other currencies the euro amount comes from arTabTipVsazEurSkut at the same
                ' row index and is tagged " Eur".
                fl_vklad = arTabTipVsazEurSkut(shInfoSB_Ind03)
                st_RuceniFL = Format(fl_vklad, "###0.00") & " Eur"
                '
            End If
            '
        Else
            '
            If UCase(wcTabTip(3, shInfoSB_Ind03)) = "EUR" Then
                '
                st_Pousun = ""
                st_RuceniFL = ""
                '
            Else
                '
                fl_vklad = arTabTipVsazEurSkut(shInfoSB_Ind03)
                st_Pousun = Format(fl_vklad, "###0.00") & " Eur"
                st_RuceniFL = ""
                '
            End If
            '
        End If
        '
        ' --- jaký bude zisk při provedené triple ... poznámka lay s výhrou -->> VYHRA=PRO_LAY
        '
        fl_vklad = FceVyhraProTip(shInfoSB_Ind03, st_Pom, fl_VyhraDetExch)
        st_VyhraDetExch = st_Pom
        '
        st_TypKurOriginal = FceTypKurText(i_GPoc)
        ' Row 9 code turned into its type text, e.g. the over/under token that the GOALS branch
        ' reads.
        bo_JeVyhraProLay = shInfoSB_Ind03 = 0
        bo_Takovy_LAY = shInfoSB_Ind03 = shInfoSB_PocInd
        '
        ' --- vypsání bookmakers jsem vyřešil jako labBookExch.text + čárka navíc
        ' 
        txtTeam1.Text = stTeam1
        ' The team boxes get the plain names first; the handicap branches overwrite them with
        ' signed names when a line is found.
        txtTeam2.Text = stTeam2
        '
        '
        ' --- odstraním označení lay a burzu a bookmakera
        '
        st_TextInfoPriVsazeni = Mid(stLblSAKA_TypKur_HODtext, 6)
        ' Mid from 6 drops the five-character name prefix. Example: "ABCDE BAC SCO 2:1" becomes "
        ' BAC SCO 2:1".
        st_TextInfoPriVsazeni = Replace(st_TextInfoPriVsazeni, "BAC", "")
        ' These Replace calls use the default binary comparison, so only upper-case BAC, LAY, ->L
        ' and ->B are stripped, unlike the case-insensitive detection above.
        st_TextInfoPriVsazeni = Replace(st_TextInfoPriVsazeni, "LAY", "")
        st_TextInfoPriVsazeni = Replace(st_TextInfoPriVsazeni, "->L", "")
        ' The trim comes after the last marker is removed, so the example above ends as "SCO 2:1".
        st_TextInfoPriVsazeni = Trim(Replace(st_TextInfoPriVsazeni, "->B", ""))
        '
        sh_Pom08 = InStr(st_TextInfoPriVsazeni, "HAN", CompareMethod.Text)
        ' The positions of HAN and ASI are taken before branching. The checks run in the order
        ' SCO, HAN, ASI, GOALS, then match odds, so text with both SCO and HAN is treated as
        ' correct score.
        sh_Soutez = InStr(st_TextInfoPriVsazeni, "ASI", CompareMethod.Text)
        '
        If InStr(st_TextInfoPriVsazeni, "SCO", CompareMethod.Text) > 0 Then
            '
            bo_JeVyhraProLay = InStr(st_TypKurOriginal, "#", CompareMethod.Binary) > 0
            ' --- odstraním SCO
            st_TextInfoPriVsazeni = " " & Replace(st_TextInfoPriVsazeni, "SCO", "", , , CompareMethod.Text)
            '
            '
            ' --- kurz i nabídka na exchanges
            '
            txtVsadit1.Text = "Correct score"
            '
            If bo_JeVyhraProLay Then
                ' 14.9.08 ... upraveno hled BAC  se asi nemá zobrazit
                If bo_MaSouToBet Then st_TextInfoPriVsazeni = Replace(st_TextInfoPriVsazeni, "#", "")
                '
                st_Pom = IIf(bo_MaSouToBet, " BAC", "")
                '
                If bo_JeNabidkaBACK Then
                    '
                    txtVsadit2.Text = st_TextInfoPriVsazeni & FceNabPriVsa(" BAC nabídnout (->B)")
                    '
                ElseIf bo_JeNabidkaLAY Then
                    '
                    txtVsadit2.Text = st_TextInfoPriVsazeni & FceNabPriVsa(" LAY přijmout (LAY)")
                    '
                Else
                    '
                    txtVsadit2.Text = st_TextInfoPriVsazeni
                    '
                End If
                '
            Else
                '
                ' --- u scure hodnota #
                '
                txtVsadit2.Text = st_TextInfoPriVsazeni & " " & FceInfoBacLay(bo_MaSouToBet, bo_JePrijetiLAY, bo_JeNabidkaBACK, bo_JeNabidkaLAY)
                '
            End If
            '
        ElseIf sh_Pom08 > 0 Then
            '
            ' --- handicap
            st_HandicapText = Trim(Mid(st_TextInfoPriVsazeni, sh_Pom08 + 3))
            ' The handicap line runs from after "HAN" up to the '&' outcome marker. Example: "HAN
            ' 0:1 &1" gives "0:1 &1", '&' is found at 5, and the line becomes "0:1". With no '&',
            ' or '&' first, the team names stay unsigned.
            sh_SouPoz = InStr(st_HandicapText, "&", CompareMethod.Binary)
            '
            If sh_SouPoz > 1 Then
                '
                st_HandicapText = Trim(Mid(st_HandicapText, 1, sh_SouPoz - 1))
                ' FceHandToPluMi gives the first team the opposite sign of the second. "0:1"
                ' yields "(-1) " for team 1 and "(+1) " for team 2, "0,75:0" yields "(+0.75) " and
                ' "(-0.75) ", and a line it does not list yields an empty prefix.
                txtTeam1.Text = FceHandToPluMi(st_HandicapText, True) & stTeam1
                txtTeam2.Text = FceHandToPluMi(st_HandicapText, False) & stTeam2
                '
            End If
            '
            '
            txtVsadit1.Text = "3WAY Handicap"
            ' Any case of HAN is removed here, so the outcome codes are all that remain for the
            ' replacements below.
            st_TextInfoPriVsazeni = Replace(st_TextInfoPriVsazeni, "HAN", "", , , CompareMethod.Text)
            ' The two-character outcomes &1X, &12 and &X2 must be replaced before &1, &X and &2,
            ' or "&1X" would turn into the home word followed by a stray "X". FceTextDoReHo gives
            ' Heim, Remis and Gäste in German and Home, Draw and Away in every other language,
            ' Czech included.
            txtVsadit2.Text = Replace(Replace(Replace(Replace(Replace(Replace( _
                st_TextInfoPriVsazeni, "&1X", FceTextDoReHo("Domácí") & "/" & FceTextDoReHo("Remíza")), "&12", FceTextDoReHo("Domácí") & "/" & FceTextDoReHo("Hosté")), "&X2", FceTextDoReHo("Remíza") & "/" & FceTextDoReHo("Hosté")), "&1", FceTextDoReHo("Domácí")), "&X", FceTextDoReHo("Remíza")), "&2", FceTextDoReHo("Hosté"))
            '
        ElseIf sh_Soutez > 0 Then
            '
            ' --- asian handicap
            st_HandicapText = Trim(Mid(st_TextInfoPriVsazeni, sh_Soutez + 3))
            ' Asian handicap marks the outcome with '_' instead of '&'. Example: "ASI 0:0,5 _2"
            ' gives the line "0:0,5", so team 1 gets "(-0.5) " and team 2 gets "(+0.5) ".
            sh_SouPoz = InStr(st_HandicapText, "_", CompareMethod.Binary)
            '
            If sh_SouPoz > 1 Then
                '
                st_HandicapText = Trim(Mid(st_HandicapText, 1, sh_SouPoz - 1))
                txtTeam1.Text = FceHandToPluMi(st_HandicapText, True) & stTeam1
                txtTeam2.Text = FceHandToPluMi(st_HandicapText, False) & stTeam2
                '
            End If
            '
            '
            txtVsadit1.Text = "2WAY Asian Handicap"
            ' Removed case-insensitively, so the remaining text holds only the line and the _1 or
            ' _2 outcome.
            st_TextInfoPriVsazeni = Replace(st_TextInfoPriVsazeni, "ASI", "", , , CompareMethod.Text)
            ' _1 and _2 become the FceTextJA home and away words. A bookmaker row on the 0:0 line
            ' is labelled DrawNoBet; every other case gets the back or lay hint, which is empty
            ' for a bookmaker.
            txtVsadit2.Text = Replace(Replace(st_TextInfoPriVsazeni, "_1", FceTextJA("Domácí")), "_2", FceTextJA("Hosté")) & " " & _
                IIf((Not bo_MaSouToBet) And (st_HandicapText = "0:0"), "DrawNoBet", FceInfoBacLay(bo_MaSouToBet, bo_JePrijetiLAY, bo_JeNabidkaBACK, bo_JeNabidkaLAY))
            '
        ElseIf InStr(st_TextInfoPriVsazeni, "GOALS", CompareMethod.Text) > 0 Then
            '
            ' --- kolik gólů
            st_HandicapText = Trim(Replace(st_TypKurOriginal, "GOALS", ""))
            ' The token comes from the type text of row 9, not from the label. "<" and ">" with a
            ' decimal mean under and over, "<_n" and ">_n" are the 2WAY whole lines, and "=n" and
            ' "<>n" are exact counts. The German wording is then adapted: "Tore" is replaced
            ' before "Tor" because "Tor" is a prefix of "Tore" and would otherwise turn "Tore"
            ' into "Góle" or "Goale".
            txtVsadit1.Text = "Over/Under , " & FceTextJA("Počet gólů")
            '
            st_Pom = st_HandicapText
            Select Case st_HandicapText
                '
                Case "<0,5"
                    '
                    st_Pom = "Under 0.5"
                    '
                Case ">0,5"
                    '
                    st_Pom = "Over 0.5"
                    '
                Case "<0,75"
                    '
                    st_Pom = "Under 0.75"
                    '
                Case ">0,75"
                    '
                    st_Pom = "Over 0.75"
                    '
                Case "<_1"
                    '
                    st_Pom = "Under 1 (2WAY)"
                    '
                Case "=1"
                    '
                    st_Pom = "1 Tor"
                    '
                Case "<>1"
                    '
                    st_Pom = "<> 1 Tor"
                    '
                Case ">_1"
                    '
                    st_Pom = "Over 1 (2WAY)"
                    '
                Case "<1,25"
                    '
                    st_Pom = "Under 1.25 Tore"
                    '
                Case ">1,25"
                    '
                    st_Pom = "Over 1.25 Tore"
                    '
                Case "<1,5"
                    '
                    st_Pom = "Under 1.5 Tore"
                    '
                Case ">1,5"
                    '
                    st_Pom = "Over 1.5 Tore"
                    '
                Case "<1,75"
                    '
                    st_Pom = "Under 1.75 Tore"
                    '
                Case ">1,75"
                    '
                    st_Pom = "Over 1.75 Tore"
                    '
                Case "<_2"
                    '
                    st_Pom = "Under 2 (2WAY)"
                    '
                Case "=2"
                    '
                    st_Pom = "2 Tore"
                    '
                Case "<>2"
                    '
                    st_Pom = "<> 2 Tore"
                    '
                Case ">_2"
                    '
                    st_Pom = "Over 2 (2WAY)"
                    '
                Case "<2,25"
                    '
                    st_Pom = "Under 2.25 Tore"
                    '
                Case ">2,25"
                    '
                    st_Pom = "Over 2.25 Tore"
                    '
                Case "<2,5"
                    '
                    st_Pom = "Under 2.5 Tore"
                    '
                Case ">2,5"
                    '
                    st_Pom = "Over 2.5 Tore"
                    '
                Case "<2,75"
                    '
                    st_Pom = "Under 2.75 Tore"
                    '
                Case ">2,75"
                    '
                    st_Pom = "Over 2.75 Tore"
                    '
                Case "<_3"
                    '
                    st_Pom = "Under 3 (2WAY)"
                    '
                Case "=3"
                    '
                    st_Pom = "3 Tore"
                    '
                Case "<>3"
                    '
                    st_Pom = "<> 3 Tore"
                    '
                Case ">_3"
                    '
                    st_Pom = "Over 3 (2WAY)"
                    '
                Case "<3,25"
                    '
                    st_Pom = "Under 3.25 Tore"
                    '
                Case ">3,25"
                    '
                    st_Pom = "Over 3.25 Tore"
                    '
                Case "<3,5"
                    '
                    st_Pom = "Under 3.5 Tore"
                    '
                Case ">3,5"
                    '
                    st_Pom = "Over 3.5 Tore"
                    '
                Case "<3,75"
                    '
                    st_Pom = "Under 3.75 Tore"
                    '
                Case ">3,75"
                    '
                    st_Pom = "Over 3.75 Tore"
                    '
                Case "<_4"
                    '
                    st_Pom = "Under 4 (2WAY)"
                    '
                Case "=4"
                    '
                    st_Pom = "4 Tore"
                    '
                Case "<>4"
                    '
                    st_Pom = "<> 4 Tore"
                    '
                Case ">_4"
                    '
                    st_Pom = "Over 4 (2WAY)"
                    '
                Case "<4,25"
                    '
                    st_Pom = "Under 4.25 Tore"
                    '
                Case ">4,25"
                    '
                    st_Pom = "Over 4.25 Tore"
                    '
                Case "<4,5"
                    '
                    st_Pom = "Under 4.5 Tore"
                    '
                Case ">4,5"
                    '
                    st_Pom = "Over 4.5 Tore"
                    '
                Case "<4,75"
                    '
                    st_Pom = "Under 4.75 Tore"
                    '
                Case ">4,75"
                    '
                    st_Pom = "Over 4.75 Tore"
                    '
                Case "<_5"
                    '
                    st_Pom = "Under 5 (2WAY)"
                    '
                Case "=5"
                    '
                    st_Pom = "5 Tore"
                    '
                Case "<>5"
                    '
                    st_Pom = "<> 5 Tore"
                    '
                Case ">_5"
                    '
                    st_Pom = "Over 5 (2WAY)"
                    '
                Case "<5,25"
                    '
                    st_Pom = "Under 5.25 Tore"
                    '
                Case ">5,25"
                    '
                    st_Pom = "Over 5.25 Tore"
                    '
                Case "<5,5"
                    '
                    st_Pom = "Under 5.5 Tore"
                    '
                Case ">5,5"
                    '
                    st_Pom = "Over 5.5 Tore"
                    '
                Case "<5,75"
                    '
                    st_Pom = "Under 5.75 Tore"
                    '
                Case ">5,75"
                    '
                    st_Pom = "Over 5.75 Tore"
                    '
                Case "<_6"
                    '
                    st_Pom = "Under 6 (2WAY)"
                    '
                Case "=6"
                    '
                    st_Pom = "6 Tore"
                    '
                Case "<>6"
                    '
                    st_Pom = "<> 6 Tore"
                    '
                Case ">_6"
                    '
                    st_Pom = "Over 6 (2WAY)"
                    '
                Case "<6,25"
                    '
                    st_Pom = "Under 6.25 Tore"
                    '
                Case ">6,25"
                    '
                    st_Pom = "Over 6.25 Tore"
                    '
                Case "<6,5"
                    '
                    st_Pom = "Under 6.5 Tore"
                    '
                Case ">6,5"
                    '
                    st_Pom = "Over 6.5 Tore"
                    '
                Case "<6,75"
                    '
                    st_Pom = "Under 6.75 Tore"
                    '
                Case ">6,75"
                    '
                    st_Pom = "Over 6.75 Tore"
                    '
                Case "<_7"
                    '
                    st_Pom = "Under 7 (2WAY)"
                    '
                Case "=7"
                    '
                    st_Pom = "7 Tore"
                    '
                Case "<>7"
                    '
                    st_Pom = "<> 7 Tore"
                    '
                Case ">_7"
                    '
                    st_Pom = "Over 7 (2WAY)"
                    '
                Case "<7,5"
                    '
                    st_Pom = "Under 7.5 Tore"
                    '
                Case ">7,5"
                    '
                    st_Pom = "Over 7.5 Tore"
                    '
                Case "<_8"
                    '
                    st_Pom = "Under 8 (2WAY)"
                    '
                Case "=8"
                    '
                    st_Pom = "8 Tore"
                    '
                Case "<>8"
                    '
                    st_Pom = "<> 8 Tore"
                    '
                Case ">_8"
                    '
                    st_Pom = "Over 8 (2WAY)"
                    '
                Case "<8,5"
                    '
                    st_Pom = "Under 8.5 Tore"
                    '
                Case ">8,5"
                    '
                    st_Pom = "Over 8.5 Tore"
                    '
                Case "<_9"
                    '
                    st_Pom = "Under 9 (2WAY)"
                    '
                Case "=9"
                    '
                    st_Pom = "9 Tore"
                    '
                Case "<>9"
                    '
                    st_Pom = "<> 9 Tore"
                    '
                Case ">_9"
                    '
                    st_Pom = "Over 9 (2WAY)"
                    '
                Case "<9,5"
                    '
                    st_Pom = "Under 9.5 Tore"
                    '
                Case ">9,5"
                    '
                    st_Pom = "Over 9.5 Tore"
                    '
            End Select
            '
            Select Case enJazykAkt
                '
                Case enJazyk.enJazykDE
                    '
                    st_Pom = st_Pom
                    '
                Case enJazyk.enJazykCZ
                    '
                    st_Pom = Replace(Replace(st_Pom, "Tore", "Góly"), "Tor", "Gól")
                    '
                Case Else
                    '
                    st_Pom = Replace(Replace(st_Pom, "Tore", "Goals"), "Tor", "Goal")
                    '
            End Select
            '
            txtVsadit2.Text = st_Pom & FceInfoBacLay(bo_MaSouToBet, bo_JePrijetiLAY, bo_JeNabidkaBACK, bo_JeNabidkaLAY)
            '
        Else
            '
            ' --- match_odds
            '
            txtVsadit1.Text = "Match odds"
            ' Any text not caught above is shown as match odds, with a leading space and the
            ' exchange hint.
            txtVsadit2.Text = " " & st_TextInfoPriVsazeni & FceInfoBacLay(bo_MaSouToBet, bo_JePrijetiLAY, bo_JeNabidkaBACK, bo_JeNabidkaLAY)
            '
        End If
        '
        ' --- místo komentáře na obrazovku
        '
        txtVklad.Text = st_Vklad01
        ' The currency label next to the stake is the row 3 text after FceStr1charToUp.
        labVkladMena.Text = st_TypVkladu
        '
        ' --- jak se změní stav při provedení teamu
        '
        If bo_JeNabidkaBACK Or bo_JeNabidkaLAY Then
            '
            labRuceni.Visible = True
            ' The liability row is shown only while a back or lay offer is placed, because only
            ' then was st_Pousun set to stake × (odds − 1).
            txtRuceni.Visible = True
            labRuceniMena.Visible = True
            ' The liability is in the row currency, the same unit as labRuceniMena below.
            txtRuceni.Text = st_Pousun
            labRuceniMena.Text = st_TypVkladu
            '
        Else
            '
            labRuceni.Visible = False
            ' All three controls are hidden together; the designer leaves them visible, so this
            ' branch is what hides them for a plain bet.
            txtRuceni.Visible = False
            labRuceniMena.Visible = False
            '
        End If
        '
        ' --- velký jazykový rozsah
        '
        st_VyhraDetExch = stInfoSB_stVyhraDet
        '
        Select Case enJazykAkt
            '
            Case enJazyk.enJazykDE
                '
                st_Pom = "(A)"
                ' The doubled quote inside a VB string literal yields one quote character, so
                ' "(A)" becomes ' (Wette"A") ' with the surrounding spaces.
                st_VyhraDetExch = Replace(st_VyhraDetExch, st_Pom, " (Wette""A"") ")
                st_Pom = "(B)"
                st_VyhraDetExch = Replace(st_VyhraDetExch, st_Pom, " (Wette""B"") ")
                st_Pom = "(C)"
                st_VyhraDetExch = Replace(st_VyhraDetExch, st_Pom, " (Wette""C"") ")
                st_Pom = "(D)"
                st_VyhraDetExch = Replace(st_VyhraDetExch, st_Pom, " (Wette""D"") ")
                '
                st_VyhraDetExch = Replace(Replace(Replace(st_VyhraDetExch, "Geb.", "Gebühr", , , CompareMethod.Text), "gew.", "Gewinn ", , , CompareMethod.Text), _
                    "Einz.", "Einzahlung ", , , CompareMethod.Text)
                '
            Case enJazyk.enJazykCZ
                '
                st_Pom = "(A)"
                ' The Czech expansion mirrors the German one with "Sázka"; the abbreviation
                ' replacements after it ignore case.
                st_VyhraDetExch = Replace(st_VyhraDetExch, st_Pom, " (Sázka""A"") ")
                st_Pom = "(B)"
                st_VyhraDetExch = Replace(st_VyhraDetExch, st_Pom, " (Sázka""B"") ")
                st_Pom = "(C)"
                st_VyhraDetExch = Replace(st_VyhraDetExch, st_Pom, " (Sázka""C"") ")
                st_Pom = "(D)"
                st_VyhraDetExch = Replace(st_VyhraDetExch, st_Pom, " (Sázka""D"") ")
                '
                st_VyhraDetExch = Replace(Replace(Replace(st_VyhraDetExch, "Popl", "Poplatek ", , , CompareMethod.Text), "výh.", "Výhra ", , , CompareMethod.Text), _
                    "VKLAD", "Vklad ", , , CompareMethod.Text)
                '
            Case Else
                '
                st_VyhraDetExch = st_VyhraDetExch
                '
        End Select
        '
        txtVyhraDet.Text = st_VyhraDetExch
        '
    End Sub

    ' *** kurz a nabídka na exchanges 
    Private Function FceInfoBacLay(bo_JeToExchan As Boolean, _
                                    bo_NabidkaLAN As Boolean, _
                                    bo_NabidkaBAN As Boolean, _
                                    bo_PrijetiLAN As Boolean) As String
        '
        '
        If Not bo_JeToExchan Then
            '
            FceInfoBacLay = ""
            '
        ElseIf bo_NabidkaLAN Then
            '
            FceInfoBacLay = FceNabPriVsa(" LAY nabídnout (->L)")
            '
        ElseIf bo_NabidkaBAN Then
            '
            FceInfoBacLay = FceNabPriVsa(" BAC nabídnout (->B)")
            '
        ElseIf bo_PrijetiLAN Then
            '
            FceInfoBacLay = FceNabPriVsa(" LAY přijmout (LAY)")
            '
        Else
            '
            FceInfoBacLay = FceNabPriVsa(" BAC vsadit")
            '
        End If
        '
    End Function

    ' *** nabízet přijmout vsadit
    Private Function FceNabPriVsa(stTEXT As String) As String
        '
        Dim stPomText As String = stTEXT
        '
        ' --- převod z češtiny do enJazykAkt
        '
        Select Case enJazykAkt
            '
            Case enJazyk.enJazykCZ
                '
                stPomText = stPomText
                '
            Case enJazyk.enJazykDE
                '
                '  " nabídnout (->L)"
                '  " LAY přijmout (LAY)"
                '  " BAC vsadit"
                '
                stPomText = Replace(Replace(Replace(stPomText, " nabídnout", " anbieten"), " přijmout", " annehmen"), " vsadit", " wetten")
                '
            Case Else
                '
                '  " nabídnout (->L)"
                '  " LAY přijmout (LAY)"
                '  " BAC vsadit"
                '
                stPomText = Replace(Replace(Replace(stPomText, " nabídnout", " to offer"), " přijmout", " to accept"), " vsadit", " to bet")
                '
        End Select
        '
        FceNabPriVsa = stPomText
        '
    End Function
    '
    ' *** převádí do angličtiny nebo němčiny domácí, remíza a hosté
    Private Function FceTextDoReHo(st_CZ As String) As String
        '
        Dim stTextCizi As String = ""
        '
        Select Case st_CZ
            '
            ' --- Dom. Hos. Reím.
            '
            Case "Domácí"
                '
                '
                If enJazykAkt = enJazyk.enJazykDE Then
                    '
                    stTextCizi = "Heim"
                    '
                Else
                    '
                    stTextCizi = "Home"
                    '
                End If
                '
            Case "Remíza"
                '
                If enJazykAkt = enJazyk.enJazykDE Then
                    '
                    stTextCizi = "Remis"
                    '
                Else
                    '
                    stTextCizi = "Draw"
                    '
                End If
                '
            Case "Hosté"
                '
                If enJazykAkt = enJazyk.enJazykDE Then
                    '
                    stTextCizi = "Gäste"
                    '
                Else
                    '
                    stTextCizi = "Away"
                    '
                End If
                '
            Case Else
                '
                If boVyvojProstr Then Stop
                '
        End Select
        '
        FceTextDoReHo = IIf(stTextCizi <> "", stTextCizi, st_CZ)
        '
    End Function

    '
    ' --- TEAM1 bude mít znaménko (+) nebo (-)
    '     TEAM2 má opačně
    Private Function FceHandToPluMi(st_HAND As String, boTEAM1 As Boolean) As String
        ' ---  +1.50 nebo -1.50 převede ,pokud je 1 tým s 0:0,75 tak bude 0:0,75 -> team1 bude +0.75 a team2 bude -0.75
        '
        Dim st_Ret As String = ""
        '
        Select Case Trim(st_HAND)
            '
            Case "0:0"
                '
                st_Ret = "(0) "
                '
            Case "0:1"
                '
                st_Ret = IIf(boTEAM1, "(-1) ", "(+1) ")
                '
            Case "1:0"
                '
                st_Ret = IIf(boTEAM1, "(+1) ", "(-1) ")
                '
            Case "0:2"
                '
                st_Ret = IIf(boTEAM1, "(-2) ", "(+2) ")
                '
            Case "2:0"
                '
                st_Ret = IIf(boTEAM1, "(+2) ", "(-2) ")
                '
            Case "0:3"
                '
                st_Ret = IIf(boTEAM1, "(-3) ", "(+3) ")
                '
            Case "3:0"
                '
                st_Ret = IIf(boTEAM1, "(+3) ", "(-3) ")
                '
            Case "0:4"
                '
                st_Ret = IIf(boTEAM1, "(-4) ", "(+4) ")
                '
            Case "4:0"
                '
                st_Ret = IIf(boTEAM1, "(+4) ", "(-4) ")
                '
            Case "0:5"
                '
                st_Ret = IIf(boTEAM1, "(-5) ", "(+5) ")
                '
            Case "5:0"
                '
                st_Ret = IIf(boTEAM1, "(+5) ", "(-5) ")
                '
            Case "0:6"
                '
                st_Ret = IIf(boTEAM1, "(-6) ", "(+6) ")
                '
            Case "6:0"
                '
                st_Ret = IIf(boTEAM1, "(+6) ", "(-6) ")
                '
            Case "0:0,25"
                '
                st_Ret = IIf(boTEAM1, "(-0.25) ", "(+0.25) ")
                '
            Case "0,25:0"
                '
                st_Ret = IIf(boTEAM1, "(+0.25) ", "(-0.25) ")
                '
            Case "0:0,5"
                '
                st_Ret = IIf(boTEAM1, "(-0.5) ", "(+0.5) ")
                '
            Case "0,5:0"
                '
                st_Ret = IIf(boTEAM1, "(+0.5) ", "(-0.5) ")
                '
            Case "0:0,75"
                '
                st_Ret = IIf(boTEAM1, "(-0.75) ", "(+0.75) ")
                '
            Case "0,75:0"
                '
                st_Ret = IIf(boTEAM1, "(+0.75) ", "(-0.75) ")
                '
            Case "0:1,25"
                '
                st_Ret = IIf(boTEAM1, "(-1.25) ", "(+1.25) ")
                '
            Case "1,25:0"
                '
                st_Ret = IIf(boTEAM1, "(+1.25) ", "(-1.25) ")
                '
            Case "0:1,5"
                '
                st_Ret = IIf(boTEAM1, "(-1.5) ", "(+1.5) ")
                '
            Case "1,5:0"
                '
                st_Ret = IIf(boTEAM1, "(+1.5) ", "(-1.5) ")
                '
            Case "0:1,75"
                '
                st_Ret = IIf(boTEAM1, "(-1.75) ", "(+1.75) ")
                '
            Case "1,75:0"
                '
                st_Ret = IIf(boTEAM1, "(+1.75) ", "(-1.75) ")
                '
            Case "0:2,25"
                '
                st_Ret = IIf(boTEAM1, "(-2.25) ", "(+2.25) ")
                '
            Case "2,25:0"
                '
                st_Ret = IIf(boTEAM1, "(+2.25) ", "(-2.25) ")
                '
            Case "0:2,5"
                '
                st_Ret = IIf(boTEAM1, "(-2.5) ", "(+2.5) ")
                '
            Case "2,5:0"
                '
                st_Ret = IIf(boTEAM1, "(+2.5) ", "(-2.5) ")
                '
            Case "0:2,75"
                '
                st_Ret = IIf(boTEAM1, "(-2.75) ", "(+2.75) ")
                '
            Case "2,75:0"
                '
                st_Ret = IIf(boTEAM1, "(+2.75) ", "(-2.75) ")
                '
        End Select
        '
        FceHandToPluMi = st_Ret
        '
    End Function

    ''' <summary>
    ''' Runs after Load and SubZobrAktSta, so the title and position from the public fields are
    ''' applied to a form whose content is already filled.
    ''' </summary>
    Private Sub frmInfoSureBets_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        '
        Me.Text = stInfoSB_Title
        '
        Me.Top = shInfoSB_Top
        ' Top and Left take the Short fields set by the caller, so the form opens where the
        ' calling form placed it.
        Me.Left = shInfoSB_Left
        '
        ' --- jaké bude focus na textbox
        '
        txtTeam1.SelectionLength = 0
        ' A start beyond the name length leaves the caret after the last character with nothing
        ' selected, instead of the whole team name highlighted.
        txtTeam1.SelectionStart = 999
        '
    End Sub

End Class
