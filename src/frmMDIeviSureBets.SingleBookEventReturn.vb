Partial Public Class frmMDIeviSureBets
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Outcomes A and B are always used; C and D take part only when their type number is above 0.
    ''' The best coefficient, its outcome index and the letter code are returned through the ByRef
    ''' parameters.
    ''' </summary>
    Private Sub SubKoefZlodMax_1BOOK_1Event(ByVal boBEZ_BL As Boolean, ByVal st1_BOOK As String, _
        ByVal sgKOEFzlod_ZAKL As Single, _
        ByVal shTYPkur_NumA As Int16, ByVal stTYPkur_TexA As String, ByVal sgKURZ_CisA As Single, _
        ByVal shTYPkur_NumB As Int16, ByVal stTYPkur_TexB As String, ByVal sgKURZ_CisB As Single, _
        ByVal shTYPkur_NumC As Int16, ByVal stTYPkur_TexC As String, ByVal sgKURZ_CisC As Single, _
        ByVal shTYPkur_NumD As Int16, ByVal stTYPkur_TexD As String, ByVal sgKURZ_CisD As Single, _
        ByVal st_BL_ABCD As String, _
        ByRef st_BOOK_abcdBACK As String, ByRef sgKOEFzlodMax_1BOOKback As Single, ByRef shIND_Max_1BOOKback As Int16)
        '###################################################################################################################################################
        'POUZE PRO TYPY SAZEK 2WAY (AH, OU)
        Dim sgZapasKursy(3) As Single
        ' Coverage code per outcome from modTabTip.FceBackAsi; 0 means no deduction, and 1, 2 and
        ' 3 choose how much of a linked outcome's stake is subtracted.
        Dim bySazebBackLay_1(3) As Byte
        Dim shTYPkur_NumABCD(3) As Short
        ' Base type index per outcome, from FceTypKurBase, or -1 for an absent outcome; it is
        ' written to column 9 of the tips table and used as the key for the reduced odd.
        Dim shIND_SazKurzTi_3Max(3) As Short
        ' Stake per outcome, as a share of the base payout: payout divided by the outcome's odd,
        ' so every outcome returns the same amount.
        Dim sgKoefPra_1(3) As Single
        Dim sgZbytekSaz(3) As Single
        Dim sgKursZlMobil, sgSazSKU1 As Single

        ' Highest used outcome index, not a count: 1 means A and B, 2 adds C, 3 adds D. Loops
        ' below run inclusively up to it.
        Dim shPocetKuVyhod As Short = 1
        shTYPkur_NumABCD(0) = shTYPkur_NumA
        shIND_SazKurzTi_3Max(0) = modKurzyRutiny.FceTypKurBase(shTYPkur_NumA)
        sgZapasKursy(0) = sgKURZ_CisA
        shTYPkur_NumABCD(1) = shTYPkur_NumB
        shIND_SazKurzTi_3Max(1) = modKurzyRutiny.FceTypKurBase(shTYPkur_NumB)
        sgZapasKursy(1) = sgKURZ_CisB
        If shTYPkur_NumC > 0 Then
            shPocetKuVyhod = 2
            shTYPkur_NumABCD(2) = shTYPkur_NumC
            shIND_SazKurzTi_3Max(2) = modKurzyRutiny.FceTypKurBase(shTYPkur_NumC)
            sgZapasKursy(2) = sgKURZ_CisC
        Else
            sgZapasKursy(2) = 0
            shTYPkur_NumABCD(2) = -1
            shIND_SazKurzTi_3Max(2) = -1
        End If
        If shTYPkur_NumD > 0 Then
            shPocetKuVyhod = 3
            shTYPkur_NumABCD(3) = shTYPkur_NumD
            shIND_SazKurzTi_3Max(3) = modKurzyRutiny.FceTypKurBase(shTYPkur_NumD)
            sgZapasKursy(3) = sgKURZ_CisD
        Else
            sgZapasKursy(3) = 0
            shTYPkur_NumABCD(3) = -1
            shIND_SazKurzTi_3Max(3) = -1
        End If
        Dim i, z As Int16

        For z = 0 To 3
            sgZbytekSaz(z) = 0
        Next

        'plneni promennych typ kurzu sazek..........
        Dim st1_BOOK_ABCD, stBacLay3_BACK As String
        Dim stTypKurTex_BACK As String = ""   'navratova promenna vnejsi subruitiny
        stBacLay3_BACK = ""
        ' Fills rows 0 to 3 of the tips table: column 1 type text, column 2 back/lay marker,
        ' column 9 base index. Absent outcomes get empty texts and "-1".
        With modTabTip.wcTabTip
            ' Without back/lay, the text comes from the type number; otherwise the supplied text
            ' is split into type text and marker.
            If boBEZ_BL Then
                stBacLay3_BACK = ""
                stTypKurTex_BACK = modKurzyRutiny.FceTypKurText(shTYPkur_NumA)
            Else
                SubRozdTypKurTex(stTYPkur_TexA, stTypKurTex_BACK, stBacLay3_BACK)
            End If
            .Item(1, 0) = stTypKurTex_BACK
            .Item(2, 0) = stBacLay3_BACK
            .Item(9, 0) = CStr(shIND_SazKurzTi_3Max(0))  'ulozeni typu kurzu sazky do reference na typ kurzu v databazi 
            If boBEZ_BL Then
                stBacLay3_BACK = ""
                stTypKurTex_BACK = modKurzyRutiny.FceTypKurText(shTYPkur_NumB)
            Else
                SubRozdTypKurTex(stTYPkur_TexB, stTypKurTex_BACK, stBacLay3_BACK)
            End If
            .Item(1, 1) = stTypKurTex_BACK
            .Item(2, 1) = stBacLay3_BACK
            .Item(9, 1) = CStr(shIND_SazKurzTi_3Max(1))
            If Not (shPocetKuVyhod < 2) Then
                If boBEZ_BL Then
                    stBacLay3_BACK = ""
                    stTypKurTex_BACK = modKurzyRutiny.FceTypKurText(shTYPkur_NumC)
                Else
                    SubRozdTypKurTex(stTYPkur_TexC, stTypKurTex_BACK, stBacLay3_BACK)
                End If
            Else
                stTypKurTex_BACK = ""
                stBacLay3_BACK = ""
            End If
            .Item(1, 2) = stTypKurTex_BACK
            .Item(2, 2) = stBacLay3_BACK
            .Item(9, 2) = CStr(shIND_SazKurzTi_3Max(2))
            If Not (shPocetKuVyhod < 3) Then
                If boBEZ_BL Then
                    stBacLay3_BACK = ""
                    stTypKurTex_BACK = modKurzyRutiny.FceTypKurText(shTYPkur_NumD)
                Else
                    SubRozdTypKurTex(stTYPkur_TexD, stTypKurTex_BACK, stBacLay3_BACK)
                End If
            Else
                stTypKurTex_BACK = ""
                stBacLay3_BACK = ""
            End If
            .Item(1, 3) = stTypKurTex_BACK
            .Item(2, 3) = stBacLay3_BACK
            .Item(9, 3) = CStr(shIND_SazKurzTi_3Max(3))
        End With
        'zkopirovani parametru sazek a jejich kontrola..........
        Dim shIND_SazPrvekBACK, shIND_SazPrvekLAY As Int16
        ' -1 means no outcome's stake is linked into the deduction for that row.
        shIND_SazPrvekBACK = -1
        shIND_SazPrvekLAY = -1
        ' Outcome 0 never carries a deduction, and outcome 3 is likewise set to 0 below.
        bySazebBackLay_1(0) = 0
        If shPocetKuVyhod < 2 Then
            bySazebBackLay_1(1) = 0
        Else
            ' A positive code read for (0, 1) links outcome 0's stake into the stake of outcome 1.
            bySazebBackLay_1(1) = modTabTip.FceBackAsi(0, 1)
        End If
        If bySazebBackLay_1(1) > 0 Then
            shIND_SazPrvekBACK = 0
        Else
            ' Only with exactly three outcomes, a second lookup for (2, 1) can link outcome 2
            ' instead.
            If shPocetKuVyhod = 2 Then
                bySazebBackLay_1(1) = modTabTip.FceBackAsi(2, 1)  'sazka na 2 tip 2. barvy
                If bySazebBackLay_1(1) > 0 Then shIND_SazPrvekBACK = 2
            End If
        End If
        If shPocetKuVyhod < 3 Then
            bySazebBackLay_1(2) = 0
        Else
            ' With four outcomes, a positive code for (3, 2) links outcome 3's stake into outcome
            ' 2.
            bySazebBackLay_1(2) = modTabTip.FceBackAsi(3, 2)
            If bySazebBackLay_1(2) > 0 Then shIND_SazPrvekLAY = 3
        End If
        bySazebBackLay_1(3) = 0
        'promenne vnitrni subroutiny....................
        Dim sgZapasKOEF_upr(3) As Single
        Dim sgSumSazek, sgKoefZlodTip As Single


        '3.krok : urceni max. koeficientu zisku a zaroven indexu tip.barvy pro vsazku 2. tipem pro TY3SA..........
        sgKOEFzlodMax_1BOOKback = 0
        shIND_Max_1BOOKback = -1
        st1_BOOK_ABCD = ""
        ' Each pass swaps one outcome's odd for this bookmaker's reduced odd and recomputes the
        ' whole stake split.
        For z = 0 To shPocetKuVyhod
            ' 0 here means no usable reduced odd (excluded type, bookmaker not listed, parse
            ' failure or out of range); the recalculation below is then skipped.
            sgKursZlMobil = FceKurzSniz_1BOOK(shIND_SazKurzTi_3Max(z), st1_BOOK)
            If sgKursZlMobil > 1 Then
                '##############################################################################
                'presuny cilenych kurzu sazek a sazek na dady tipy pro postupne vypocty........                                           
                '##############################################################################
                sgZapasKOEF_upr(0) = IIf(z = 0, sgKursZlMobil, sgZapasKursy(0))    'kurz 1. bezb.sazky v 2WAY
                ' The working odds take the reduced odd at position z and the incoming odds
                ' elsewhere. For example, with z = 1 and odds 2.1 / 2.0, only 2.0 is replaced.
                sgZapasKOEF_upr(shPocetKuVyhod) = IIf(z = shPocetKuVyhod, sgKursZlMobil, sgZapasKursy(shPocetKuVyhod)) 'kurz 1. bezb.sazky
                If 1 < shPocetKuVyhod Then sgZapasKOEF_upr(1) = IIf(z = 1, sgKursZlMobil, sgZapasKursy(1)) 'kurz 2. bezb.sazky v 2WAY
                If 2 < shPocetKuVyhod Then sgZapasKOEF_upr(2) = IIf(z = 2, sgKursZlMobil, sgZapasKursy(2)) 'kurz 3. bezb.sazky
                ' The first and last outcomes' stakes are computed first, so the linked deductions
                ' below can read them in the same pass.
                sgSazSKU1 = sgKOEFzlod_ZAKL
                sgKoefPra_1(0) = sgSazSKU1 / sgZapasKOEF_upr(0)
                sgKoefPra_1(shPocetKuVyhod) = sgSazSKU1 / sgZapasKOEF_upr(shPocetKuVyhod)
                If 1 < shPocetKuVyhod Then
                    If shIND_SazPrvekBACK = -1 Then
                        sgKoefPra_1(1) = sgSazSKU1 / sgZapasKOEF_upr(1)
                    Else
                        ' Code 3 subtracts half the linked stake times (linked odd + 1). Codes 1
                        ' and 2 subtract half of it or all of it.
                        Select Case bySazebBackLay_1(1)
                            Case 2
                                '100% pokryt sazkou na 1. kurz pouze na 2 barve
                                sgZbytekSaz(1) = sgKoefPra_1(shIND_SazPrvekBACK)
                            Case 1
                                '50% pokryt sazkou na 1. kurz pouze na 2 barve
                                sgZbytekSaz(1) = 0.5 * sgKoefPra_1(shIND_SazPrvekBACK)
                            Case 3
                                sgZbytekSaz(1) = 0.5 * sgKoefPra_1(shIND_SazPrvekBACK) * (sgZapasKOEF_upr(shIND_SazPrvekBACK) + 1)
                            Case Else
                                ' Any other code halts only when modDatabase.boVyvojProstr is set;
                                ' otherwise the previous residual is kept.
                                If modDatabase.boVyvojProstr Then Stop
                        End Select
                        'zmena puvodne kfktr na 2 barve o zmenu sazky na 1 barvu
                        sgKoefPra_1(1) = (sgSazSKU1 - sgZbytekSaz(1)) / sgZapasKOEF_upr(1)
                    End If
                End If
                ' Only with four outcomes does outcome 2 get its own stake or the deduction linked
                ' to outcome 3.
                If 2 < shPocetKuVyhod Then
                    If shIND_SazPrvekLAY = -1 Then
                        sgKoefPra_1(2) = sgSazSKU1 / sgZapasKOEF_upr(2)
                    Else
                        Select Case bySazebBackLay_1(2)
                            Case 2
                                '100% pokryt sazkou na 1. kurz pouze na 2 barve
                                sgZbytekSaz(2) = sgKoefPra_1(3)  '3.tip-barva D
                            Case 1
                                '50% pokryt sazkou na 1. kurz pouze na 2 barve
                                sgZbytekSaz(2) = 0.5 * sgKoefPra_1(3)
                            Case 3
                                sgZbytekSaz(2) = 0.5 * sgKoefPra_1(3) * (sgZapasKOEF_upr(3) + 1)
                            Case Else
                                If modDatabase.boVyvojProstr Then Stop
                        End Select
                        'zmena puvodne kfktr na 2 barve o zmenu sazky na 1 barvu
                        sgKoefPra_1(2) = (sgSazSKU1 - sgZbytekSaz(2)) / sgZapasKOEF_upr(2)
                    End If
                End If
            End If
            sgSumSazek = 0
            For i = 0 To shPocetKuVyhod
                sgSumSazek = sgSumSazek + sgKoefPra_1(i)
            Next
            ' Odds 2.1 and 2.0 with payout 100 give stakes 47.62 + 50.00 = 97.62, so the
            ' coefficient is 10000 / 97.62 ≈ 102.44. Values above 100 mean the payout exceeds the
            ' total stake.
            sgKoefZlodTip = 100 * sgSazSKU1 / sgSumSazek
            ' Strict comparison, so on a tie the earlier outcome keeps the lead.
            If sgKoefZlodTip > sgKOEFzlodMax_1BOOKback Then
                sgKOEFzlodMax_1BOOKback = sgKoefZlodTip
                shIND_Max_1BOOKback = z
                'proměnné pro vytvoření zkratky jine knihy dle pravidel zazanemnaných v výp.zlodeje........
                Dim str9 As Char = Chr(65 + z)
                Dim str1 As Char = LCase(str9)
                ' The letter is removed regardless of case, then put back in lower case in
                ' alphabetical position. For example, "ABC" with z = 1 becomes "AC" and then
                ' "AbC"; with z = 0 it becomes "aBC".
                st1_BOOK_ABCD = Replace(st_BL_ABCD, str9, "", , , CompareMethod.Text)
                If st1_BOOK_ABCD = "" OrElse Mid(st1_BOOK_ABCD, 1, 1) > str9 Then
                    st1_BOOK_ABCD = str1 & st1_BOOK_ABCD
                ElseIf z = 3 Then
                    st1_BOOK_ABCD = st1_BOOK_ABCD & str1
                ElseIf InStr(st1_BOOK_ABCD, Chr(65 + z + 1), CompareMethod.Binary) > 0 Then
                    st1_BOOK_ABCD = Replace(st1_BOOK_ABCD, Chr(65 + z + 1), str1 & Chr(65 + z + 1), , , CompareMethod.Binary)
                ElseIf InStr(st1_BOOK_ABCD, Chr(65 + z + 2), CompareMethod.Binary) > 0 Then
                    st1_BOOK_ABCD = Replace(st1_BOOK_ABCD, Chr(65 + z + 2), str1 & Chr(65 + z + 2), , , CompareMethod.Binary)
                End If
            End If
        Next
        'navratova promenna............
        If shIND_Max_1BOOKback = -1 Then
            st_BOOK_abcdBACK = st_BL_ABCD
        Else
            st_BOOK_abcdBACK = st1_BOOK_ABCD
        End If
        ' The coefficient is formatted by FceNumToStr4N and parsed back into the ByRef result, so
        ' the caller gets the value its text form holds.
        Dim st14SEZNkursu As String = modDataRutiny.FceNumToStr4N(sgKOEFzlodMax_1BOOKback)
        modDataRutiny.FceSingleTryParseOK(st14SEZNkursu, sgKOEFzlodMax_1BOOKback, 0)
    End Sub

    ''' <summary>
    ''' Markers are tested in the order "-&gt;L", "-&gt;B", "LAY", "BAC", ignoring case, and the
    ''' first match wins. "Over 2.5 LAY" gives "Over 2.5" and "LAY"; text without a marker is only
    ''' trimmed.
    ''' </summary>
    Private Sub SubRozdTypKurTex(ByVal stTYPkur_TEX As String, ByRef stTypKurTex_BACK As String, ByRef stBacLay3_BACK As String)
        'rozdelovac tipu kurzu sazky na
        '################################
        Dim sh_Pozice As Int16
        stBacLay3_BACK = ""
        ' InStr is 1-based and returns 0 when the marker is absent. A marker at position 1 leaves
        ' an empty type text.
        sh_Pozice = InStr(stTYPkur_TEX, "->L", CompareMethod.Text)
        If sh_Pozice > 0 Then
            stBacLay3_BACK = "->L"
            stTypKurTex_BACK = Trim(Mid(stTYPkur_TEX, 1, sh_Pozice - 1))
            Exit Sub
        End If
        sh_Pozice = InStr(stTYPkur_TEX, "->B", CompareMethod.Text)
        If sh_Pozice > 0 Then
            stBacLay3_BACK = "->B"
            stTypKurTex_BACK = Trim(Mid(stTYPkur_TEX, 1, sh_Pozice - 1))
            Exit Sub
        End If
        sh_Pozice = InStr(stTYPkur_TEX, "LAY", CompareMethod.Text)
        If sh_Pozice > 0 Then
            stBacLay3_BACK = "LAY"
            stTypKurTex_BACK = Trim(Mid(stTYPkur_TEX, 1, sh_Pozice - 1))
            Exit Sub
        End If
        sh_Pozice = InStr(stTYPkur_TEX, "BAC", CompareMethod.Text)
        If sh_Pozice > 0 Then
            stBacLay3_BACK = "BAC"
            stTypKurTex_BACK = Trim(Mid(stTYPkur_TEX, 1, sh_Pozice - 1))
            Exit Sub
        End If
        stTypKurTex_BACK = Trim(stTYPkur_TEX)
    End Sub

    ''' <summary>
    ''' The bookmaker's entry in arSEZN_BookKoefSniz is read as the text between "|book;" and the
    ''' next "|". That coefficient scales the best known odd arKurzCisMax for the same base index.
    ''' </summary>
    Public Function FceKurzSniz_1BOOK(ByVal shTKnum_BASE As Int16, ByVal st1_BOOK As String) As Single
        'vyhleda data a vypocte snizeny kurz
        '...........................................................
        FceKurzSniz_1BOOK = 0 : Dim sgRezVYST As Single = 0
        ' The return value is set to 0 first, so every Exit Function below returns 0.
        If chkBezSazek2WAY.Checked AndAlso shTKnum_BASE >= 116 AndAlso shTKnum_BASE <= 177 Then Exit Function

        Dim stText1 As String = arSEZN_BookKoefSniz(shTKnum_BASE)
        Dim i As Long = 1

        Dim stNalezeno As String
        Dim sgKoefSniz As Single
        ' The leading "|" and trailing ";" keep a bookmaker name from matching inside a longer
        ' one.
        stNalezeno = modDataRutiny.StringBetween12(i, stText1, "|" & st1_BOOK & ";", "|", False)
        If stNalezeno = "" Then Exit Function
        If Not modDataRutiny.FceSingleTryParseOK(stNalezeno, sgKoefSniz, 0) Then
            If modDatabase.boVyvojProstr Then Stop
            Exit Function
        End If
        ' For a coefficient of -0.05 and a maximum odd of 2.10, the result is 0.95 × 2.10 = 1.995.
        sgRezVYST = (1 + sgKoefSniz) * arKurzCisMax(shTKnum_BASE)
        'kontrola intervalu pro knihy mezi..........
        If sgKurzMIN > 0.0F AndAlso sgRezVYST < sgKurzMIN Then
            sgRezVYST = 0
        ElseIf sgKurzMAX > 0.0F AndAlso sgRezVYST > sgKurzMAX Then
            sgRezVYST = 0
        End If
        Return sgRezVYST
    End Function

    Private Sub but1BOOK_Click(sender As Object, e As System.EventArgs) Handles but1BOOK.Click
        ' The form is closed first; the parent's menu routine then reopens the register in the
        ' chosen mode.
        Me.Close()

        If boRezim_1BOOK Then
            My.Forms.frmMDIparent.SubMenuEvidenceJistychSazekClick(True, False)
        Else
            My.Forms.frmMDIparent.SubMenuEvidenceJistychSazekClick(True, True)
        End If

    End Sub

End Class
