Partial Public Class frmMDIsureBets
    Inherits Form

    '►CmbBoEx
    Private Sub cmbBoEx3_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBoEx3.DropDown
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        SubCmbBoEx_DropDown(3, cmbBoEx3)
    End Sub
    ''' <summary>
    ''' Rebuilds the bookmaker list for slot inIND_03 in wcTabCmbBoExPar, then refills the combo
    ''' from it. The slot's current bookmaker (wcTabCmbSaKaPar column 0) decides the list family: an
    ''' exchange yields only exchanges, a bookmaker only bookmakers. Each row holds an index in
    ''' column 0, the short name in column 1 and a description in column 2.
    ''' </summary>
    Private Sub SubCmbBoEx_DropDown(ByVal inIND_03 As Integer, ByVal cmbBOEX As ComboBox)
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        'doplni PDV moznost danou paru SaKa
        Dim boEXCH As Boolean
        Dim inIND_kan As Integer 'pro kontingenci ze vsech i poslednich 5
        ' Index of the row just appended; after each AddSR it is CountSR() - 1.
        Dim lnIND_sazK As Long 'radek ve wcSykAk
        Dim inSaKa_IND As Integer
        Dim strSaKa_ZKR_5 As String

        ' The table is erased and re-initialised on every drop-down, so rows from an earlier
        ' opening never accumulate.
        With wcTabCmbBoExPar
            .EraseSR() 'nulovani 
            .InitSR(3, 5, 5)
            'wcTabCmbSaKaPar
            '0 strSaKa_ID)
            '1 strSaKa_TypKur)
            '2 strSaKa_TypKurTEXT)
            '3 strSaKa_Kod_MeShIn)
            '4 strSaKa_ZKR_5)
            '..........................
            inSaKa_IND = wcTabCmbSaKaPar.It(0, inIND_03)
            ' Decided once, from the bookmaker currently stored for this slot, so the user can
            ' only switch within the same kind.
            boEXCH = FceSaKaIsExchan(inSaKa_IND)
            '............................................ sazkova kancelar
            If boEXCH Then
                '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                'burza kladna
                '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                For inIND_kan = 0 To inIndExchanMax
                    ' Inactive exchanges are left out of the list.
                    If FceSazKanAktiv(inIND_kan) Then
                        '..........................
                        .AddSR()
                        lnIND_sazK = .CountSR() - 1
                        .It(0, lnIND_sazK) = inIND_kan
                        .It(1, lnIND_sazK) = FceSazKanNazZkr5(inIND_kan)
                        .It(2, lnIND_sazK) = arSazKanNazUpl(inIND_kan)
                    End If
                Next
                ' These entries are stored with a negated index, e.g. inIND_kan = 5 becomes -5,
                ' and the name lookup uses the same negated value. Unlike the bookmaker branch,
                ' they are added even when their short name is blank. Their description gets a
                ' "??? " prefix.
                For inIND_kan = inIndNnExchMin To inIndNnExchMax
                    '..........................
                    .AddSR()
                    lnIND_sazK = .CountSR() - 1
                    .It(0, lnIND_sazK) = -inIND_kan
                    .It(1, lnIND_sazK) = FceSazKanNazZkr5(-inIND_kan)
                    .It(2, lnIND_sazK) = "??? " & FceTextJA("Sázkařská burza")
                Next
            Else
                '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                'bookmakerska sazkova kancelar
                '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                For inIND_kan = inIndBookmaMin To inIndBookmaMax
                    ' Only active bookmakers are listed.
                    If FceSazKanAktiv(inIND_kan) Then
                        '..........................
                        .AddSR()
                        lnIND_sazK = .CountSR() - 1
                        .It(0, lnIND_sazK) = inIND_kan
                        .It(1, lnIND_sazK) = FceSazKanNazZkr5(inIND_kan)
                        .It(2, lnIND_sazK) = arSazKanNazUpl(inIND_kan)
                    End If
                Next
                ' Negated entries are added only when their short name is not blank after
                ' trimming.
                For inIND_kan = inIndNnBookMin To inIndNnBookMax
                    '..........................
                    If Trim(FceSazKanNazZkr5(-inIND_kan)) <> "" Then
                        .AddSR()
                        lnIND_sazK = .CountSR() - 1
                        .It(0, lnIND_sazK) = -inIND_kan
                        .It(1, lnIND_sazK) = FceSazKanNazZkr5(-inIND_kan)
                        .It(2, lnIND_sazK) = "??? " & FceTextJA("Sázková kancelář")
                    End If
                Next
            End If
            'serazeni dle ZKR
            .SortSR(1, 0, -999)
            'naplneni vstupu
            cmbBOEX.Width = 200
            ' Items are cleared first, so the combo's item order matches the sorted table rows
            ' exactly. SubCmbBoEx_DropDownClosed relies on this when it maps SelectedIndex back to
            ' a table row.
            cmbBOEX.Items.Clear()
            For lnIND_sazK = 0 To .CountSR() - 1
                strSaKa_ZKR_5 = .It(0, lnIND_sazK)
                strSaKa_ZKR_5 = .It(1, lnIND_sazK)
                ' Names not starting with "-" get a leading space, so "ABC" shows as " ABC =
                ' <description>" while "-XY" stays "-XY = <description>".
                strSaKa_ZKR_5 = IIf(Mid(strSaKa_ZKR_5, 1, 1) <> "-", " ", "") & strSaKa_ZKR_5 & " = " & .It(2, lnIND_sazK)
                cmbBOEX.Items.Add(strSaKa_ZKR_5)
            Next
        End With
    End Sub
    ''' <summary>
    ''' Each of the four slot handlers passes its slot number (0–3) and that slot's own controls to
    ''' the shared routine.
    ''' </summary>
    Private Sub cmbBoEx0_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBoEx0.DropDownClosed
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        SubCmbBoEx_DropDownClosed(0, cmbBoEx0, cmbSAKAtypKur0, lblCastka_Kod_Me0)
    End Sub
    Private Sub cmbBoEx1_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBoEx1.DropDownClosed
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        SubCmbBoEx_DropDownClosed(1, cmbBoEx1, cmbSAKAtypKur1, lblCastka_Kod_Me1)
    End Sub
    Private Sub cmbBoEx2_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBoEx2.DropDownClosed
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        SubCmbBoEx_DropDownClosed(2, cmbBoEx2, cmbSAKAtypKur2, lblCastka_Kod_Me2)
    End Sub
    Private Sub cmbBoEx3_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBoEx3.DropDownClosed
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        SubCmbBoEx_DropDownClosed(3, cmbBoEx3, cmbSAKAtypKur3, lblCastka_Kod_Me3)
    End Sub
    ''' <summary>
    ''' Applies the bookmaker picked for slot shIND_03. The short name from the chosen
    ''' wcTabCmbBoExPar row is resolved to an index. That index and its currency go into wcTabTip
    ''' and wcTabCmbSaKaPar, then the slot is refreshed. Nothing happens until boFormNaplnen is set.
    ''' </summary>
    Private Sub SubCmbBoEx_DropDownClosed(ByVal shIND_03 As Short, ByVal cmbBOEX As ComboBox, ByVal cmbSAKA_typKUR As ComboBox, ByVal lblCASTKA_Kod_Me As Label)
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        'upravi PDV budou vyplneny muze byt pauza pro vyber typu meny
        'KVůli Word Reportu nutno klást pozor kde dat typkur a nazvy
        '►TECHNICKE INFO
        '1TabCmbSaKaPar
        'strSaKa_ID)
        'strSaKa_TypKur)
        'strSaKa_TypKurTEXT)
        'strSaKa_Kod_MeShIn)
        'strSaKa_ZKR_5: z WcTabTip
        If Not boFormNaplnen Then Exit Sub
        '19.12.2012
        '29.6.2013
        Dim shIND_SaKa As Short
        Dim strSaKa_IDKanc As String
        Dim strSaKa_Kod_Me As String
        '................................................................... 
        With cmbBOEX
            ' The combo collapses back to a narrow width once closed; SubCmbBoEx_DropDown widens
            ' it to 200 while open.
            .Width = 18
            shIND_SaKa = .SelectedIndex
            ' With no selection, the earlier bookmaker and its currency stay in place.
            If shIND_SaKa < 0 Then Exit Sub
            ' The row is identified by its short name (column 1), not by the stored index in
            ' column 0. FceIndBooExc then turns that name back into an index.
            strSaKa_IDKanc = wcTabCmbBoExPar(1, shIND_SaKa)
            '............................................
            shIND_SaKa = FceIndBooExc(strSaKa_IDKanc, "")
            '0strSaKa_ID)
            '1strSaKa_TypKur)
            '2strSaKa_TypKurTEXT)
            '3strSaKa_Kod_MeShIn)
            '4strSaKa_ZKR_5)
            wcTabTip(0, shIND_03) = shIND_SaKa
            ' Column 0 of both tables receives the same index, so the two stay in step for this
            ' slot.
            wcTabCmbSaKaPar(0, shIND_03) = shIND_SaKa
            wcTabCmbSaKaPar(4, shIND_03) = FceSazKanNazZkr5(shIND_SaKa)
            ' The currency code goes into wcTabTip column 3 and decides which EUR rate lands in
            ' column 4.
            strSaKa_Kod_Me = FceSazKanKod_MeShIn(shIND_SaKa)
            wcTabTip(3, shIND_03) = strSaKa_Kod_Me
            ' The label shows the translated amount text with the code in brackets, e.g.
            ' "<text>[USD]".
            lblCASTKA_Kod_Me.Text = FceTextJA("Částka") & "[" & strSaKa_Kod_Me & "]"
            'aktualni kurzy vuci EUR
            Select Case strSaKa_Kod_Me
                ' Rate slots: arKurzEURtoCUR(0) for EUR, (1) for USD, (2) for GBP, and (3) for any
                ' other code. SubCmbSAKAtypKur_DropDownClosed uses the same mapping.
                Case "EUR"
                    wcTabTip(4, shIND_03) = arKurzEURtoCUR(0)
                Case "USD"
                    wcTabTip(4, shIND_03) = arKurzEURtoCUR(1)
                Case "GBP"
                    wcTabTip(4, shIND_03) = arKurzEURtoCUR(2)
                Case Else '"Big$"
                    wcTabTip(4, shIND_03) = arKurzEURtoCUR(3)
            End Select
            ' Called after both tables are updated, so the refresh sees the new bookmaker,
            ' currency and rate.
            SubRefreshFrmSureBets(shIND_03, wcTabCmbSaKaPar)
        End With
    End Sub
    '►CmbSAKAtypKur
    Private Sub cmbSAKAtypKur0_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSAKAtypKur0.DropDown
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        SubCmbSAKAtypKur_DropDown(0, cmbSAKAtypKur0, lblSAKAtypKur0)
        ' Called after the shared routine. The flag is cleared on every opening and set only by
        ' SelectionChangeCommitted, so DropDownClosed can tell a real pick from merely closing the
        ' list.
        arBoSelChangeCommited(0) = False
    End Sub
    Private Sub cmbSAKAtypKur1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSAKAtypKur1.DropDown
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        SubCmbSAKAtypKur_DropDown(1, cmbSAKAtypKur1, lblSAKAtypKur1)
        arBoSelChangeCommited(1) = False
    End Sub
    Private Sub cmbSAKAtypKur2_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSAKAtypKur2.DropDown
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        'KOD NA ZÁVĚR, protože Handles cmbSAKAtypKur2.DropDown
        SubCmbSAKAtypKur_DropDown(2, cmbSAKAtypKur2, lblSAKAtypKur2)
        arBoSelChangeCommited(2) = False
    End Sub
    Private Sub cmbSAKAtypKur3_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSAKAtypKur3.DropDown
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        'KOD NA ZÁVĚR, protože Handles cmbSAKAtypKur3.DropDown
        SubCmbSAKAtypKur_DropDown(3, cmbSAKAtypKur3, lblSAKAtypKur3)
        arBoSelChangeCommited(3) = False
    End Sub
    ''' <summary>
    ''' Prepares the odds-type combo for picking. It widens the combo and hides the overlay label
    ''' behind it. It then resets the selection to the first row; a programmatic change does not
    ''' raise SelectionChangeCommitted, so this reset never counts as a user pick.
    ''' </summary>
    Private Sub SubCmbSAKAtypKur_DropDown(ByVal shIND_03 As Integer, ByRef cmbSAKA_TypKur As ComboBox, ByRef lblSAKA_TypKur As Label)
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        cmbSAKA_TypKur.Width = 240
        With lblSAKA_TypKur
            .Visible = False
            .SendToBack()
        End With
        cmbSAKA_TypKur.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Commit handlers only set the slot's flag; all processing waits for DropDownClosed.
    ''' </summary>
    Private Sub cmbSAKAtypKur0_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSAKAtypKur0.SelectionChangeCommitted
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        arBoSelChangeCommited(0) = True
    End Sub
    Private Sub cmbSAKAtypKur1_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSAKAtypKur1.SelectionChangeCommitted
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        arBoSelChangeCommited(1) = True
    End Sub
    Private Sub cmbSAKAtypKur2_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSAKAtypKur2.SelectionChangeCommitted
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        arBoSelChangeCommited(2) = True
    End Sub
    Private Sub cmbSAKAtypKur3_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSAKAtypKur3.SelectionChangeCommitted
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        arBoSelChangeCommited(3) = True
    End Sub
    ''' <summary>
    ''' Each slot passes its number, its odds-type combo, overlay label and amount label to the
    ''' shared routine.
    ''' </summary>
    Private Sub cmbSAKAtypKur0_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSAKAtypKur0.DropDownClosed
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        SubCmbSAKAtypKur_DropDownClosed(0, cmbSAKAtypKur0, lblSAKAtypKur0, lblCastka_Kod_Me0)
    End Sub
    Private Sub cmbSAKAtypKur1_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSAKAtypKur1.DropDownClosed
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        SubCmbSAKAtypKur_DropDownClosed(1, cmbSAKAtypKur1, lblSAKAtypKur1, lblCastka_Kod_Me1)
    End Sub
    Private Sub cmbSAKAtypKur2_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSAKAtypKur2.DropDownClosed
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        SubCmbSAKAtypKur_DropDownClosed(2, cmbSAKAtypKur2, lblSAKAtypKur2, lblCastka_Kod_Me2)
    End Sub
    Private Sub cmbSAKAtypKur3_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSAKAtypKur3.DropDownClosed
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        SubCmbSAKAtypKur_DropDownClosed(3, cmbSAKAtypKur3, lblSAKAtypKur3, lblCastka_Kod_Me3)
    End Sub
    ''' <summary>
    ''' Applies the odds type picked for slot shIND_03. Without a committed pick, it only restores
    ''' the overlay label. Otherwise it resolves bookmaker, odds type and maximum odds from the
    ''' slot's row in arWcTabCmbSaKa and stores them in wcTabCmbSaKaPar and wcTabTip. It converts
    ''' the stake when the side switches between back and lay, recomputes the euro stake and
    ''' refreshes the form.
    ''' </summary>
    Private Sub SubCmbSAKAtypKur_DropDownClosed(ByVal shIND_03 As Short, ByRef cmbSAKA_TypKur As ComboBox, ByRef lblSAKA_TypKur As Label, ByVal lblCASTKA_Kod_Me As Label)
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        'upravi PDV budou vyplneny muze byt pauza pro vyber typu meny
        'KVůli Word Reportu nutno klást pozor kde dat typkur a nazvy
        '1wcTabCmbSaKaPar
        'strSaKa_ID)
        'strSaKa_TypKur)
        'strSaKa_TypKurTEXT)
        'strSaKa_Kod_MeShIn)
        'strSaKa_ZKR_5: z WcTabTip
        '19.12.2012
        '29.6.2013
        Dim boBACLAY As Boolean
        Dim boBACLAYsaKa_EXCH As Boolean
        Dim KtypKurSAKA As ENtk
        Dim KtypKurBASE As ENtk
        Dim lnIND_typKu As Long
        Dim shIND_saKa As Short
        Dim strSaKa_TypKurTEXT As String = ""
        Dim inTypKurNARVRAT As Short
        Dim shTK_Hr_AktivVlas As Short
        Dim strSaKa_TypKur_Currtotal As String
        Dim fcMaxKurz_Currtotal As Single
        Dim fcMaxKurz_hrStra As Single
        Dim fcMaxKurz_Me As Single
        Dim KtypKurSHOW_Kurz As ENtk
        Dim strSaKa_Kod_Me As String
        Dim fcSTAKA_vsazME As Single
        Dim fcSTAKA_vsazNEW As Single
        Dim fcKurzHr_BAC_LAY As Single
        Dim exERROR As Exception
        Dim boBACLAY_OLD As Boolean
        Dim boBACLAY_OLDexch As Boolean
        '..........................
        If Not arBoSelChangeCommited(shIND_03) Then
            cmbSAKA_TypKur.Width = 148
            Select Case shIND_03
                Case 0
                    SubLblCmbSAKAtypKurVisible(0, wcTabCmbSaKaPar, lblSAKAtypKur0, cmbSAKAtypKur0)
                Case 1
                    SubLblCmbSAKAtypKurVisible(1, wcTabCmbSaKaPar, lblSAKAtypKur1, cmbSAKAtypKur1)
                Case 2
                    SubLblCmbSAKAtypKurVisible(2, wcTabCmbSaKaPar, lblSAKAtypKur2, cmbSAKAtypKur2)
                Case 3
                    SubLblCmbSAKAtypKurVisible(3, wcTabCmbSaKaPar, lblSAKAtypKur3, cmbSAKAtypKur3)
            End Select
            Exit Sub
        End If
        ' Marks the form as changed before any values are rewritten.
        boZmenaFrm = True
        '............................................
        SubAktuZobrTlac()
        cmbSAKA_TypKur.Width = 148
        With lblSAKA_TypKur
            .Visible = False
            .BringToFront()
        End With
        With wcTabTip
            ' Read from wcTabTip column 2 before that column is overwritten below. It therefore
            ' holds the previous side, and comparing it with the new side detects a back/lay
            ' switch.
            boBACLAYsaKa_EXCH = FceBacLay_ProtiKurz(.It(2, shIND_03))
            'vybrany index
            lnIND_typKu = cmbSAKA_TypKur.SelectedIndex
            ' With no row selected, the whole update is skipped, but the EUR correction and
            ' refresh at the end still run.
            If lnIND_typKu >= 0 Then
                shIND_saKa = arWcTabCmbSaKa(shIND_03)(0, lnIND_typKu)
                ' Rows whose column 0 is -997 or lower are not accepted: the selection steps back
                ' one row and nothing is saved.
                If shIND_saKa <= -997 Then
                    cmbSAKA_TypKur.SelectedIndex = lnIND_typKu - 1
                    Exit Sub
                End If
                ' Column 6 of wcTabCmbSaKaPar is a row boundary. Rows at or past it, or every row
                ' when it is 0, take the branch without maximum odds; earlier rows look the
                ' maximum odds up.
                shTK_Hr_AktivVlas = wcTabCmbSaKaPar(6, shIND_03)
                '0wcTabTypKurPar
                KtypKurBASE = arWcTabCmbSaKa(shIND_03)(1, lnIND_typKu)
                strSaKa_TypKurTEXT = arWcTabCmbSaKa(shIND_03)(2, lnIND_typKu)
                inTypKurNARVRAT = arWcTabCmbSaKa(shIND_03)(3, lnIND_typKu)
                strSaKa_TypKur_Currtotal = "SaKa:" & shIND_saKa & "=" & FceSazKanNazZkr5(shIND_saKa) _
                & "|" & inTypKurNARVRAT & "=" & FceTypKurText(inTypKurNARVRAT) & strSaKa_TypKurTEXT
                '............................
                If shTK_Hr_AktivVlas = 0 Or lnIND_typKu >= shTK_Hr_AktivVlas Then
                    '..without hr.strana zadana
                    shIND_saKa = arWcTabCmbSaKa(shIND_03)(0, lnIND_typKu)
                    strSaKa_TypKurTEXT = strSaKa_TypKurTEXT
                    ' The odds type comes from column 3 here. The base type is re-derived from it
                    ' and the row text, replacing the column-1 value read above.
                    KtypKurSAKA = arWcTabCmbSaKa(shIND_03)(3, lnIND_typKu)
                    KtypKurBASE = FceTypKurBase(FceTypKurFrom_TKnumBacLay3(KtypKurSAKA, strSaKa_TypKurTEXT))
                    ' Zero means "no maximum odds known"; later steps only use values above 1.
                    fcMaxKurz_Currtotal = 0
                    fcMaxKurz_hrStra = 0
                    fcMaxKurz_Me = 0
                Else
                    '..hr.strana zadana
                    boBACLAY_OLD = False
                    ' For a bookmaker, the show type is tried first and the base type only if that
                    ' yields a type of 0 or less. The row text is dropped, and the slot's own
                    ' maximum equals the overall one.
                    If Not FceSaKaIsExchan(shIND_saKa) Then
                        KtypKurSHOW_Kurz = FceTypKurShow(inTypKurNARVRAT)
                        SubMaxKurzBookSHOWBASE_ToTypKurKURZ(False, shIND_saKa, True, KtypKurSHOW_Kurz, KtypKurSAKA, fcMaxKurz_Currtotal, fcMaxKurz_hrStra, boBACLAY_OLD)
                        If KtypKurSAKA <= 0 Then
                            SubMaxKurzBookSHOWBASE_ToTypKurKURZ(False, shIND_saKa, False, KtypKurBASE, KtypKurSAKA, fcMaxKurz_Currtotal, fcMaxKurz_hrStra, boBACLAY_OLD)
                        End If
                        strSaKa_TypKurTEXT = ""
                        fcMaxKurz_Me = fcMaxKurz_Currtotal
                    Else
                        ' For an exchange, the show type is built from the numeric type plus the
                        ' row text. It falls back to the base type the same way when the result is
                        ' 0 or less.
                        KtypKurSHOW_Kurz = FceTypKurShow(FceTypKurFrom_TKnumBacLay3(inTypKurNARVRAT, strSaKa_TypKurTEXT))
                        SubMaxKurzExchSHOWBASE_ToTypKurKURZ( _
                        True, shIND_saKa, True, KtypKurSHOW_Kurz, KtypKurBASE, strSaKa_TypKurTEXT, _
                        KtypKurSAKA, fcMaxKurz_Currtotal, fcMaxKurz_hrStra, fcMaxKurz_Me, boBACLAY_OLDexch)
                        If KtypKurSAKA <= 0 Then
                            SubMaxKurzExchSHOWBASE_ToTypKurKURZ( _
                            True, shIND_saKa, False, KtypKurBASE, KtypKurBASE, strSaKa_TypKurTEXT, _
                            KtypKurSAKA, fcMaxKurz_Currtotal, fcMaxKurz_hrStra, fcMaxKurz_Me, boBACLAY_OLDexch)
                        End If
                    End If
                    '............................
                    If fcMaxKurz_hrStra <= 1 Then
                        ' Decimal odds of 1 or less pay nothing back, so all three maxima are
                        ' reset to 0 together.
                        fcMaxKurz_Currtotal = 0
                        fcMaxKurz_hrStra = 0
                        fcMaxKurz_Me = 0
                    End If
                End If
                '............................
                With wcTabCmbSaKaPar
                    ' Columns 0–5 receive bookmaker index, odds type, text, chosen row, short name
                    ' and base type. SubLblCmbSAKAtypKurVisible reads columns 0–2, so these writes
                    ' must come first.
                    .It(0, shIND_03) = shIND_saKa
                    .It(1, shIND_03) = KtypKurSAKA
                    .It(2, shIND_03) = strSaKa_TypKurTEXT
                    .It(3, shIND_03) = lnIND_typKu
                    .It(4, shIND_03) = FceSazKanNazZkr5(shIND_saKa)
                    .It(5, shIND_03) = KtypKurBASE
                    Select Case shIND_03
                        Case 0
                            SubLblCmbSAKAtypKurVisible(shIND_03, wcTabCmbSaKaPar, lblSAKAtypKur0, cmbSAKAtypKur0)
                        Case 1
                            SubLblCmbSAKAtypKurVisible(shIND_03, wcTabCmbSaKaPar, lblSAKAtypKur1, cmbSAKAtypKur1)
                        Case 2
                            SubLblCmbSAKAtypKurVisible(shIND_03, wcTabCmbSaKaPar, lblSAKAtypKur2, cmbSAKAtypKur2)
                        Case 3
                            SubLblCmbSAKAtypKurVisible(shIND_03, wcTabCmbSaKaPar, lblSAKAtypKur3, cmbSAKAtypKur3)
                    End Select
                End With
                '............................
                'textove naplneni defval a tkvcta_meZadana=1
                .It(0, shIND_03) = shIND_saKa
                '09.02.2011
                strSaKa_Kod_Me = FceSazKanKod_MeShIn(shIND_saKa)
                ' wcTabTip column 3 holds the currency code, and column 4 receives the matching
                ' EUR rate below.
                .It(3, shIND_03) = strSaKa_Kod_Me
                '11.02.2011
                lblCASTKA_Kod_Me.Text = FceTextJA("Částka") & "[" & strSaKa_Kod_Me & "]"
                'aktualni kurzy vuci EUR
                Select Case strSaKa_Kod_Me
                    Case "EUR"
                        .It(4, shIND_03) = arKurzEURtoCUR(0)
                    Case "USD"
                        .It(4, shIND_03) = arKurzEURtoCUR(1)
                    Case "GBP"
                        .It(4, shIND_03) = arKurzEURtoCUR(2)
                    Case Else
                        .It(4, shIND_03) = arKurzEURtoCUR(3)
                End Select
                '19.3.2011
                .It(1, shIND_03) = FceTypKurText(KtypKurSAKA)
                ' Overwrites the old side text only after boBACLAYsaKa_EXCH has captured it.
                .It(2, shIND_03) = strSaKa_TypKurTEXT
                .It(9, shIND_03) = KtypKurBASE
                'hr.strana
                boBACLAY = FceBacLay_ProtiKurz(strSaKa_TypKurTEXT)
                ' Switching from back to lay: when no maximum is known, the odds in column 11 are
                ' first converted with FceHrBACtoHrLAY. The stake is then divided by odds minus 1.
                ' Example: stake 100 at odds 3 becomes 100 / 2 = 50. The > 1 test keeps odds of 1
                ' from dividing by zero.
                If Not boBACLAYsaKa_EXCH And boBACLAY Then
                    '25.3.2011 ..(napr BAK protiva Vlas, pokud neni probrana VLAS, neda se vypocist hran.hodnota)
                    '06.4.2011 (napr pokud neni probrana 'BAC', nez se kliknuto LAY, nevypocte se jeji hr.hodnota)
                    If fcMaxKurz_hrStra <= 1 Then
                        'vypocet
                        fcKurzHr_BAC_LAY = .It(11, shIND_03)
                        '12.1.2011
                        fcKurzHr_BAC_LAY = FceHrBACtoHrLAY(fcKurzHr_BAC_LAY)
                        .It(11, shIND_03) = fcKurzHr_BAC_LAY
                        If fcMaxKurz_Me <= 1 Then
                            fcMaxKurz_Me = fcKurzHr_BAC_LAY
                        End If
                    End If
                    '25.3.2011
                    If fcMaxKurz_Me > 1 Then
                        fcSTAKA_vsazME = .It(5, shIND_03)
                        fcSTAKA_vsazNEW = fcSTAKA_vsazME / (fcMaxKurz_Me - 1)
                        .It(5, shIND_03) = FceZaok2DM(fcSTAKA_vsazNEW)
                    End If
                ElseIf boBACLAYsaKa_EXCH And Not boBACLAY Then
                    fcKurzHr_BAC_LAY = .It(11, shIND_03)
                    If fcKurzHr_BAC_LAY > 1 Then
                        fcSTAKA_vsazNEW = .It(5, shIND_03)
                        fcSTAKA_vsazME = fcSTAKA_vsazNEW * (fcKurzHr_BAC_LAY - 1)
                        .It(5, shIND_03) = FceZaok2DM(fcSTAKA_vsazME)
                    End If
                    If fcMaxKurz_hrStra <= 1 Then
                        fcKurzHr_BAC_LAY = FceHrBACtoHrLAY(fcKurzHr_BAC_LAY)
                        .It(11, shIND_03) = fcKurzHr_BAC_LAY
                    End If
                End If
                ' Without an overall maximum, columns 10 and 11 are overwritten only by values
                ' above 1, so earlier odds survive. With one, both are overwritten
                ' unconditionally.
                If fcMaxKurz_Currtotal <= 1 Then
                    If fcMaxKurz_hrStra > 1 Then
                        .It(10, shIND_03) = fcMaxKurz_hrStra
                    End If
                    If fcMaxKurz_Me > 1 Then
                        .It(11, shIND_03) = fcMaxKurz_Me
                    End If
                Else
                    .It(11, shIND_03) = fcMaxKurz_Me
                    .It(10, shIND_03) = fcMaxKurz_hrStra
                End If
                '............................
                If strSaKa_Kod_Me = "EUR" Or InStr(strSaKa_Kod_Me, "?") > 0 Then
                    ' For EUR, or a code containing "?", the stake is copied unchanged into the
                    ' euro column 6.
                    .It(6, shIND_03) = .It(5, shIND_03)
                Else
                    '11.11.2011
                    Try
                        ' Column 4 holds units of currency per euro, so dividing gives euros: 100
                        ' USD at 1.25 gives 80 EUR. If this fails, column 6 keeps its old value;
                        ' with boVyvojProstr set, Stop halts in the debugger.
                        .It(6, shIND_03) = .It(5, shIND_03) / .It(4, shIND_03)
                    Catch exERROR
                        If boVyvojProstr Then
                            Stop
                        End If
                    End Try
                End If
            End If
            ' Runs whether or not a row was selected.
            Call SubKorigujVsazMeToEur(False)
            ' boFormNaplnen is cleared during the refresh, so handlers guarded by it ignore events
            ' raised while controls are refilled. It is set again afterwards.
            boFormNaplnen = False
            SubRefreshFrmSureBets(shIND_03, wcTabCmbSaKaPar)
            boFormNaplnen = True
            Call SubZobAktSta()
        End With
    End Sub
    ''' <summary>
    ''' Lays the label over the odds-type combo, inset one pixel top and bottom. Its text is the
    ''' short name, the odds-type text and then column 2. A "&amp;" is doubled so the label shows it
    ''' literally instead of treating it as a mnemonic.
    ''' </summary>
    Private Sub SubLblCmbSAKAtypKurVisible(ByVal shIND_03 As Short, ByVal wcTabCmb_SaKaPAR As wc_PoleSR, ByVal lblSAKA_TypKur As Label, ByVal cmbSAKA_TypKur As ComboBox)
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        'KVůli Word Reportu nutno klást pozor kde dat typkur a nazvy
        '1wcTabCmbSaKaPar
        'strSaKa_ID)
        'strSaKa_TypKur)
        'strSaKa_TypKurTEXT)
        'strSaKa_Kod_MeShIn)
        'strSaKa_ZKR_5: z WcTabTip
        '19.12.2012
        '29.6.2013
        '............................................
        Dim strTypKur_Currtotal As String
        Dim strSaKa_ZKR_5 As String
        '............................................
        With lblSAKA_TypKur
            .Visible = True
            .BringToFront()
            .Left = cmbSAKA_TypKur.Left
            .Height = cmbSAKA_TypKur.Height - 2
            .Top = cmbSAKA_TypKur.Top + 1
            ' Column 1 holds the odds type, which FceTypKurText turns into display text.
            strTypKur_Currtotal = wcTabCmb_SaKaPAR(1, shIND_03)
            strSaKa_ZKR_5 = FceSazKanNazZkr5(wcTabCmb_SaKaPAR(0, shIND_03)) _
            & " " & Replace(FceTypKurText(strTypKur_Currtotal), "&", "&&")
            ' The space before column 2 is left out once the prefix exceeds 15 characters. For
            ' example, "ABC 1X2" (7 characters) is followed by a space.
            .Text = strSaKa_ZKR_5 _
            & IIf(strSaKa_ZKR_5.Length > 15, "", " ") & wcTabCmb_SaKaPAR(2, shIND_03)
        End With
    End Sub
    ''' <summary>
    ''' The up-down control works as a spinner resting at 1: 2 means the up arrow and 0 the down
    ''' arrow. Each press steps the odds once and resets Value to 1. The reset raises ValueChanged
    ''' again, but at 1 neither branch runs. Winnings are recomputed only when a step happened.
    ''' </summary>
    Private Sub numKurzUpDo0_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numKurzUpDo0.ValueChanged
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        Dim boZMENA As Boolean = False
        If Not boFormNaplnen Then Exit Sub
        With numKurzUpDo0
            If .Value = 2 Then
                boZMENA = True
                SubZvysSnizKurz(True, txtHodKur0)
            End If
            If .Value = 0 Then
                boZMENA = True
                SubZvysSnizKurz(False, txtHodKur0)
            End If
            ' Returning to 1 makes the next press on either arrow register as a change again.
            .Value = 1
            If boZMENA Then
                SubHodKurLostFocus(0, txtHodKur0, txtVyhT_Vto0, txtVyhO_Vto0, lblVyhraVtoT0, lblVyhraVtoO0)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Same spinner logic as slot 0, applied to slot 1's odds box and winnings controls.
    ''' </summary>
    Private Sub numKurzUpDo1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numKurzUpDo1.ValueChanged
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        Dim boZMENA As Boolean = False
        If Not boFormNaplnen Then Exit Sub
        With numKurzUpDo1
            If .Value = 2 Then
                boZMENA = True
                SubZvysSnizKurz(True, txtHodKur1)
            End If
            If .Value = 0 Then
                boZMENA = True
                SubZvysSnizKurz(False, txtHodKur1)
            End If
            .Value = 1
            If boZMENA Then
                SubHodKurLostFocus(1, txtHodKur1, txtVyhT_Vto1, txtVyhO_Vto1, lblVyhraVtoT1, lblVyhraVtoO1)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Same spinner logic for slot 2.
    ''' </summary>
    Private Sub numKurzUpDo2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numKurzUpDo2.ValueChanged
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        Dim boZMENA As Boolean = False
        If Not boFormNaplnen Then Exit Sub
        With numKurzUpDo2
            If .Value = 2 Then
                boZMENA = True
                SubZvysSnizKurz(True, txtHodKur2)
            End If
            If .Value = 0 Then
                boZMENA = True
                SubZvysSnizKurz(False, txtHodKur2)
            End If
            .Value = 1
            If boZMENA Then
                SubHodKurLostFocus(2, txtHodKur2, txtVyhT_Vto2, txtVyhO_Vto2, lblVyhraVtoT2, lblVyhraVtoO2)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Same spinner logic for slot 3.
    ''' </summary>
    Private Sub numKurzUpDo3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numKurzUpDo3.ValueChanged
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        Dim boZMENA As Boolean = False
        If Not boFormNaplnen Then Exit Sub
        With numKurzUpDo3
            If .Value = 2 Then
                boZMENA = True
                SubZvysSnizKurz(True, txtHodKur3)
            End If
            If .Value = 0 Then
                boZMENA = True
                SubZvysSnizKurz(False, txtHodKur3)
            End If
            .Value = 1
            If boZMENA Then
                SubHodKurLostFocus(3, txtHodKur3, txtVyhT_Vto3, txtVyhO_Vto3, lblVyhraVtoT3, lblVyhraVtoO3)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Steps the odds in txtHOD_KUR to the next higher or lower value given by FceDejVysKurzBEFA or
    ''' FceDejNizKurzBEFA. Dots are turned into commas before parsing. An empty box starts from 1.0
    ''' when stepping up and 0 when stepping down. Text that does not parse leaves the box
    ''' untouched.
    ''' </summary>
    Private Sub SubZvysSnizKurz(ByVal boZVYS As Boolean, ByVal txtHOD_KUR As TextBox)
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        Dim fcKurz As Single
        Dim strKurz As String = Replace(Trim(txtHOD_KUR.Text), ".", ",")
        If strKurz = "" Then
            fcKurz = IIf(boZVYS, 1.0, 0)
        ElseIf Not FceSingleTryParseOK(strKurz, fcKurz, 0) Then
            Exit Sub
        End If
        If boZVYS Then
            fcKurz = FceDejVysKurzBEFA(fcKurz)
        Else
            fcKurz = FceDejNizKurzBEFA(fcKurz)
        End If
        ' The stepped value is written back formatted by FceNumToStr3N, and the form is marked as
        ' changed.
        txtHOD_KUR.Text = FceNumToStr3N(fcKurz)
        boZmenaFrm = True
        SubAktuZobrTlac()
    End Sub
    ''' <summary>
    ''' On focus, SubNulVsazMe_VsazMeVtoOld_0123 runs first, then the odds currently shown are
    ''' parsed into arHodKurOld for this slot.
    ''' </summary>
    Private Sub txtHodKur0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHodKur0.GotFocus
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        If Not boFormNaplnen Then Exit Sub
        SubNulVsazMe_VsazMeVtoOld_0123()
        FceSingleTryParseOK(txtHodKur0.Text, arHodKurOld(0), 1.01)
    End Sub
    ''' <summary>
    ''' Same as slot 0, storing into arHodKurOld(1).
    ''' </summary>
    Private Sub txtHodKur1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHodKur1.GotFocus
        '««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««««
        If Not boFormNaplnen Then Exit Sub
        SubNulVsazMe_VsazMeVtoOld_0123()
        FceSingleTryParseOK(txtHodKur1.Text, arHodKurOld(1), 1.01)
    End Sub
End Class
