Partial Public Class frmMDIsureBets
    Inherits System.Windows.Forms.Form

#Region "LostFocus, Validating HodKur, VsazMe "

    ''' <summary>
    ''' Runs the clear routine, then records the odds currently in the box into arHodKurOld(2).
    ''' SubHodKurLostFocus compares against this value and skips all recalculation if the user
    ''' leaves the box with the odds unchanged.
    ''' </summary>
    Private Sub txtHodKur2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHodKur2.GotFocus
        ' Focus events are ignored while boFormNaplnen is False, so no snapshot is taken then.
        If Not boFormNaplnen Then Exit Sub
        SubNulVsazMe_VsazMeVtoOld_0123()
        FceSingleTryParseOK(txtHodKur2.Text, arHodKurOld(2), 1.01)
    End Sub
    ''' <summary>
    ''' Same snapshot for row 3. The parsed odds go into arHodKurOld(3), which SubHodKurLostFocus(3,
    ''' …) compares against.
    ''' </summary>
    Private Sub txtHodKur3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHodKur3.GotFocus
        If Not boFormNaplnen Then Exit Sub
        SubNulVsazMe_VsazMeVtoOld_0123()
        FceSingleTryParseOK(txtHodKur3.Text, arHodKurOld(3), 1.01)
    End Sub
    ''' <summary>
    ''' Checks the odds text for row 0, passing 1.01 and 999 as limits. On failure, e.Cancel keeps
    ''' focus in the box and the box text is replaced by stERR. The parsed sgHOD_KUR is thrown away;
    ''' the value is stored only when SubHodKurLostFocus runs.
    ''' </summary>
    Private Sub txtHodKur0_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtHodKur0.Validating
        Dim sgHOD_KUR As Single, stERR As String = ""
        If Not FceTextBox_SingleOdDoOK(sender, stTitleSureBets, 1.01, 999, sgHOD_KUR, stERR) Then
            e.Cancel = True
            txtHodKur0.Text = stERR
        End If
    End Sub
    ''' <summary>
    ''' Same odds check for row 1, with the same 1.01 and 999 limits.
    ''' </summary>
    Private Sub txtHodKur1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtHodKur1.Validating
        Dim sgHOD_KUR As Single, stERR As String = ""
        If Not FceTextBox_SingleOdDoOK(sender, stTitleSureBets, 1.01, 999, sgHOD_KUR, stERR) Then
            e.Cancel = True
            txtHodKur1.Text = stERR
        End If
    End Sub
    ''' <summary>
    ''' Same odds check for row 2.
    ''' </summary>
    Private Sub txtHodKur2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtHodKur2.Validating
        Dim sgHOD_KUR As Single, stERR As String = ""
        If Not FceTextBox_SingleOdDoOK(sender, stTitleSureBets, 1.01, 999, sgHOD_KUR, stERR) Then
            e.Cancel = True
            txtHodKur2.Text = stERR
        End If
    End Sub
    ''' <summary>
    ''' Same odds check for row 3.
    ''' </summary>
    Private Sub txtHodKur3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtHodKur3.Validating
        Dim sgHOD_KUR As Single, stERR As String = ""
        If Not FceTextBox_SingleOdDoOK(sender, stTitleSureBets, 1.01, 999, sgHOD_KUR, stERR) Then
            e.Cancel = True
            txtHodKur3.Text = stERR
        End If
    End Sub

    ''' <summary>
    ''' Each odds box passes its row index and that row's two result text boxes and two labels to
    ''' the shared routine, so all four rows follow one code path.
    ''' </summary>
    Private Sub txtHodKur0_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHodKur0.LostFocus
        If Not boFormNaplnen Then Exit Sub
        SubHodKurLostFocus(0, txtHodKur0, txtVyhT_Vto0, txtVyhO_Vto0, lblVyhraVtoT0, lblVyhraVtoO0)
    End Sub
    Private Sub txtHodKur1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHodKur1.LostFocus
        If Not boFormNaplnen Then Exit Sub
        SubHodKurLostFocus(1, txtHodKur1, txtVyhT_Vto1, txtVyhO_Vto1, lblVyhraVtoT1, lblVyhraVtoO1)
    End Sub
    Private Sub txtHodKur2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHodKur2.LostFocus
        If Not boFormNaplnen Then Exit Sub
        SubHodKurLostFocus(2, txtHodKur2, txtVyhT_Vto2, txtVyhO_Vto2, lblVyhraVtoT2, lblVyhraVtoO2)
    End Sub
    Private Sub txtHodKur3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHodKur3.LostFocus
        If Not boFormNaplnen Then Exit Sub
        SubHodKurLostFocus(3, txtHodKur3, txtVyhT_Vto3, txtVyhO_Vto3, lblVyhraVtoT3, lblVyhraVtoO3)
    End Sub
    ''' <summary>
    ''' Recomputes one row after its odds change. The odds are written into wcTabTip.Item(11, row),
    ''' and a converted figure goes into Item(10, row). Both row results, Item(13) and Item(14), are
    ''' then recalculated, the row's text boxes and labels are refreshed, and finally the form-wide
    ''' totals and statistics are refreshed.
    ''' </summary>
    Private Sub SubHodKurLostFocus(ByVal inIND_03 As Integer, ByVal txtHOD_KUR As TextBox, ByVal txtVyhT_VTO As TextBox, _
     ByVal txtVyhO_VTO As TextBox, ByVal lblVYHRA_VtoT As Label, ByVal lblVYHRA_VtoO As Label)
        'akt.hodnota HOD_KUR a KODR
        Dim sgHOD_KURpred As Single, sgHOD_KUR As Single, inKODR As Integer, enDOSAD As enDosadHodKurTyp, enVTO As enErrVTO
        'tisk starych cen vazba/foretip - nekazdy kUrz
        SubNulVsazMe_VsazMeVtoOld_0123()

        With wcTabTip
            ' Dots become commas before parsing. For example, "2.10" is stored and parsed as
            ' "2,10", so the same text form reaches FceSingleTryParseOK whichever separator was
            ' typed.
            txtHOD_KUR.Text = Replace(txtHOD_KUR.Text, ".", ",")
            FceSingleTryParseOK(txtHOD_KUR.Text, sgHOD_KUR, 1.01)
            ' Leaving the box with the same value as arHodKurOld(row) ends here, so boZmenaFrm is
            ' not set and nothing is recalculated.
            If sgHOD_KUR = arHodKurOld(inIND_03) Then Exit Sub

            'nastav pr. zmeny v poradi ostatnich k bookmakeru
            boZmenaFrm = True
            ' Marks the form as changed and calls SubAktuZobrTlac. The same pair of steps starts
            ' every edit path in this region.
            SubAktuZobrTlac()

            ' inKODR comes from Item(0, row). Item(2, row) is read both by FceDosHodKur and, a few
            ' lines below, by FceKurzTickToSkCi.
            inKODR = .Item(0, inIND_03)
            enDOSAD = FceDosHodKur(.Item(2, inIND_03))

            'zapis do poli+okno konverze kurzu
            .Item(11, inIND_03) = CStr(sgHOD_KUR)
            ' Item(10, row) is derived from the new odds together with Item(0) and Item(2). It
            ' must be written after Item(11) and before the result recalculation below, which then
            ' sees both fields updated.
            .Item(10, inIND_03) = FceKurzTickToSkCi(sgHOD_KUR, inKODR, .Item(2, inIND_03))
            '**************************************************************************

            'opakuj CELY vypocet VYHRA-VTO po leave textboxu HOD_KUR
            'a zpracuj CELOU radku tohoto zaznamu, protoze se mohl zmenit VSAZ_VTO.....
            '********************************************************************************************

            'VyhraVtoT
            enVTO = enErrVTO.enErrVTOnone : SubZpracujVyhT_VTO(inIND_03, enVTO)
            ' enVTO is reset to enErrVTOnone before each call, and the result is read back from
            ' Item(13, row). The O side below repeats this with Item(14, row).
            txtVyhT_VTO.Text = wcTabTip.Item(13, inIND_03)
            'VyhraVtoO
            enVTO = enErrVTO.enErrVTOnone : SubZpracujVyhO_VTO(inIND_03, enVTO)
            txtVyhO_VTO.Text = wcTabTip.Item(14, inIND_03)

            ' The labels are built only after Item(13) and Item(14) have been recomputed, so they
            ' reflect the new odds.
            lblVYHRA_VtoT.Text = FceZobrVyhraVTO_T(inIND_03)
            lblVYHRA_VtoO.Text = FceZobrVyhraVTO_O(inIND_03)

            '********************************************************************************************

            'prepocet vsechno VsazME to EUR
            SubKorigujVsazMeToEur(True)

            'akt.statistiky
            SubZobAktSta()
        End With
    End Sub

    ''' <summary>
    ''' Clicking a row's currency label switches that row's stake to the next currency. The label
    ''' and the stake box are handed to the shared routine.
    ''' </summary>
    Private Sub lblCastka_Kod_Me0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCastka_Kod_Me0.Click
        SubLblCastka_Kod_Me_Click(0, lblCastka_Kod_Me0, txtVsazMe0)
    End Sub
    Private Sub lblCastka_Kod_Me1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCastka_Kod_Me1.Click
        SubLblCastka_Kod_Me_Click(1, lblCastka_Kod_Me1, txtVsazMe1)
    End Sub
    Private Sub lblCastka_Kod_Me2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCastka_Kod_Me2.Click
        SubLblCastka_Kod_Me_Click(2, lblCastka_Kod_Me2, txtVsazMe2)
    End Sub
    Private Sub lblCastka_Kod_Me3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCastka_Kod_Me3.Click
        SubLblCastka_Kod_Me_Click(3, lblCastka_Kod_Me3, txtVsazMe3)
    End Sub
    ''' <summary>
    ''' Reads the row's current currency code from the label and chooses the next code in the cycle:
    ''' EUR→USD→GBP, then GBP goes to stMenaCU4_Akt when boMenaCU4_Akt is set, else back to EUR. Any
    ''' other code goes to EUR. The stake converted by a ratio of arKurzEURtoCUR entries is written
    ''' to Item(5, row), the target rate to Item(4, row) and the new code to Item(3, row).
    ''' </summary>
    Private Sub SubLblCastka_Kod_Me_Click(ByVal inIND_03 As Integer, ByVal lblCASTKA_Kod_Me As Label, ByVal txtVSAZ_ME As TextBox)
        Dim inPOS As Integer, sgKURZ As Single, sgVSAZ_ME As Single, stFORMAT As String, stKOD_MENA As String, stKOD_MENA2 As String
        boZmenaFrm = True
        SubAktuZobrTlac()
        'zjisti a uloz aktual. hodnoty
        stKOD_MENA = UCase(lblCASTKA_Kod_Me.Text)
        ' InStr is 1-based and returns 0 when there is no bracket. In that case the whole
        ' uppercased label is taken as the code. Example: "Stake [usd]" becomes "STAKE [USD]";
        ' InStr gives 7, Mid from 8 gives "USD]", and removing the bracket leaves "USD".
        inPOS = InStr(stKOD_MENA, "[")
        If inPOS > 0 Then stKOD_MENA = UCase(Replace(Mid(stKOD_MENA, inPOS + 1), "]", ""))
        ' Failed parsing of the stake box falls back through the 0 argument. The parsed stake is
        ' used only to seed the zero-valued …old fields below.
        FceSingleTryParseOK(txtVSAZ_ME.Text, sgVSAZ_ME, 0)


        With wcTabTip
            stFORMAT = "####0.00"
            Select Case stKOD_MENA
                Case "EUR"
                    ' The ratio converts EUR to USD. With arKurzEURtoCUR(0)=1 and (1)=1.10,
                    ' sgKURZ=1.10, so a 50 stake is seeded as 55 USD and written as "55.00". Each
                    ' …old field is filled only while it is 0. Later clicks reuse it, so cycling
                    ' back to EUR shows the stored 50 again instead of reconverting the rounded
                    ' 55.
                    stKOD_MENA2 = "USD" : sgKURZ = arKurzEURtoCUR(1) / arKurzEURtoCUR(0)
                    If arVsazMeEURold = 0.0 Then arVsazMeEURold = sgVSAZ_ME
                    If arVsazMeUSDold = 0.0 Then arVsazMeUSDold = sgVSAZ_ME * sgKURZ
                    .Item(5, inIND_03) = Format$(arVsazMeUSDold, stFORMAT)
                    .Item(4, inIND_03) = CStr(arKurzEURtoCUR(1))
                Case "USD"
                    ' Same pattern from USD to GBP, using the ratio arKurzEURtoCUR(2)/(1).
                    ' arVsazMeUSDold keeps its earlier value if the EUR step already set it.
                    stKOD_MENA2 = "GBP" : sgKURZ = arKurzEURtoCUR(2) / arKurzEURtoCUR(1)
                    If arVsazMeUSDold = 0.0 Then arVsazMeUSDold = sgVSAZ_ME
                    If arVsazMeGBPold = 0.0 Then arVsazMeGBPold = sgVSAZ_ME * sgKURZ
                    .Item(5, inIND_03) = Format$(arVsazMeGBPold, stFORMAT)
                    .Item(4, inIND_03) = CStr(arKurzEURtoCUR(2))
                Case "GBP"
                    ' With boMenaCU4_Akt set, GBP moves on to the extra currency stMenaCU4_Akt at
                    ' index 3. Otherwise the cycle closes back to EUR at index 0.
                    If boMenaCU4_Akt Then
                        stKOD_MENA2 = stMenaCU4_Akt : sgKURZ = arKurzEURtoCUR(3) / arKurzEURtoCUR(2)
                        If arVsazMeGBPold = 0.0 Then arVsazMeGBPold = sgVSAZ_ME
                        If arVsazMeCU4old = 0.0 Then arVsazMeCU4old = sgVSAZ_ME * sgKURZ
                        .Item(5, inIND_03) = Format$(arVsazMeCU4old, stFORMAT)
                        .Item(4, inIND_03) = CStr(arKurzEURtoCUR(3))
                    Else
                        stKOD_MENA2 = "EUR" : sgKURZ = arKurzEURtoCUR(0) / arKurzEURtoCUR(2)
                        If arVsazMeGBPold = 0.0 Then arVsazMeGBPold = sgVSAZ_ME
                        If arVsazMeEURold = 0.0 Then arVsazMeEURold = sgVSAZ_ME * sgKURZ
                        .Item(5, inIND_03) = Format$(arVsazMeEURold, stFORMAT)
                        .Item(4, inIND_03) = CStr(arKurzEURtoCUR(0))
                    End If
                Case Else
                    'CZK, DKK, SEK, NOK
                    If arKurzEURtoCUR(3) > 10 Then stFORMAT = "#####0.0"
                    ' Any code other than EUR, USD or GBP is treated as the index-3 currency and
                    ' converted to EUR. With arKurzEURtoCUR(0)=1 and (3)=25, a 250 stake gives
                    ' sgKURZ=0.04 and 10 EUR.
                    stKOD_MENA2 = "EUR" : sgKURZ = arKurzEURtoCUR(0) / arKurzEURtoCUR(3)
                    If arVsazMeCU4old = 0.0 Then arVsazMeCU4old = sgVSAZ_ME
                    If arVsazMeEURold = 0.0 Then arVsazMeEURold = sgVSAZ_ME * sgKURZ
                    .Item(5, inIND_03) = Format$(arVsazMeEURold, stFORMAT)
                    .Item(4, inIND_03) = CStr(arKurzEURtoCUR(0))
            End Select

            'zmena kodu,
            .Item(3, inIND_03) = stKOD_MENA2

        End With

        'prepocet vsechno VsazME to EUR
        SubKorigujVsazMeToEur(True)

        'akt. zobrazeni statistik
        SubZobAktSta()
    End Sub

    ''' <summary>
    ''' Double-clicking a stake box hands that row's stake text to the shared routine.
    ''' </summary>
    Private Sub txtVsazMe0_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVsazMe0.DoubleClick
        SubTxtVsazMe_DblClick(0, txtVsazMe0)
    End Sub
    Private Sub txtVsazMe1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVsazMe1.DoubleClick
        SubTxtVsazMe_DblClick(1, txtVsazMe1)
    End Sub
    Private Sub txtVsazMe2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVsazMe2.DoubleClick
        SubTxtVsazMe_DblClick(2, txtVsazMe2)
    End Sub
    Private Sub txtVsazMe3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVsazMe3.DoubleClick
        SubTxtVsazMe_DblClick(3, txtVsazMe3)
    End Sub
    ''' <summary>
    ''' Writes four spaces, "/" and the stake text into txtDesCislo, for example "    /25.00", with
    ''' the caret at position 2. It then runs SubCmdVsazCelkIKOEF_Click to recalculate.
    ''' </summary>
    Private Sub SubTxtVsazMe_DblClick(ByVal inIND_03 As Integer, ByVal txtVSAZ_ME As TextBox)
        txtDesCislo.Text = "    /" & txtVSAZ_ME.Text : txtDesCislo.SelectionStart = 2

        'prepocitaj::
        SubCmdVsazCelkIKOEF_Click()
    End Sub

    ''' <summary>
    ''' Saves the stake text and the currency code from Item(3, row) on entry. SubVsazMe_LostFocus
    ''' compares against stVsazMeSav to detect an edit, and restores it when the total-stake limit
    ''' is exceeded.
    ''' </summary>
    Private Sub txtVsazMe0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVsazMe0.GotFocus
        If Not boFormNaplnen Then Exit Sub
        SubNulVsazMe_VsazMeVtoOld_0123()
        stVsazMeSav = txtVsazMe0.Text : stKod_MeSav = wcTabTip.Item(3, 0)
    End Sub
    Private Sub txtVsazMe1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVsazMe1.GotFocus
        If Not boFormNaplnen Then Exit Sub
        SubNulVsazMe_VsazMeVtoOld_0123()
        stVsazMeSav = txtVsazMe1.Text : stKod_MeSav = wcTabTip.Item(3, 1)
    End Sub
    Private Sub txtVsazMe2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVsazMe2.GotFocus
        If Not boFormNaplnen Then Exit Sub
        SubNulVsazMe_VsazMeVtoOld_0123()
        stVsazMeSav = txtVsazMe2.Text : stKod_MeSav = wcTabTip.Item(3, 2)
    End Sub
    Private Sub txtVsazMe3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVsazMe3.GotFocus
        If Not boFormNaplnen Then Exit Sub
        SubNulVsazMe_VsazMeVtoOld_0123()
        stVsazMeSav = txtVsazMe3.Text : stKod_MeSav = wcTabTip.Item(3, 3)
    End Sub
    ''' <summary>
    ''' Checks the stake text for row 0, passing limits 0 and 99999. On failure, focus stays in the
    ''' box and its text becomes stERR.
    ''' </summary>
    Private Sub txtVsazMe0_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtVsazMe0.Validating
        Dim sgVSAZ_ME As Single, stERR As String = ""
        If Not FceTextBox_SingleOdDoOK(sender, stTitleSureBets, 0, 99999, sgVSAZ_ME, stERR) Then
            e.Cancel = True : txtVsazMe0.Text = stERR
        End If
    End Sub
    Private Sub txtVsazMe1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtVsazMe1.Validating
        Dim sgVSAZ_ME As Single, stERR As String = ""
        If Not FceTextBox_SingleOdDoOK(sender, stTitleSureBets, 0, 99999, sgVSAZ_ME, stERR) Then
            e.Cancel = True : txtVsazMe1.Text = stERR
        End If
    End Sub
    Private Sub txtVsazMe2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtVsazMe2.Validating
        Dim sgVSAZ_ME As Single, stERR As String = ""
        If Not FceTextBox_SingleOdDoOK(sender, stTitleSureBets, 0, 99999, sgVSAZ_ME, stERR) Then
            e.Cancel = True : txtVsazMe2.Text = stERR
        End If
    End Sub
    Private Sub txtVsazMe3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtVsazMe3.Validating
        Dim sgVSAZ_ME As Single, stERR As String = ""
        If Not FceTextBox_SingleOdDoOK(sender, stTitleSureBets, 0, 99999, sgVSAZ_ME, stERR) Then
            e.Cancel = True : txtVsazMe3.Text = stERR
        End If
    End Sub

    ''' <summary>
    ''' These handlers have no boFormNaplnen guard of their own; SubVsazMe_LostFocus checks it
    ''' first.
    ''' </summary>
    Private Sub txtVsazMe0_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVsazMe0.LostFocus
        SubVsazMe_LostFocus(0, txtVsazMe0, txtVyhT_Vto0, txtVyhO_Vto0)
    End Sub
    Private Sub txtVsazMe1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVsazMe1.LostFocus
        SubVsazMe_LostFocus(1, txtVsazMe1, txtVyhT_Vto1, txtVyhO_Vto1)
    End Sub
    Private Sub txtVsazMe2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVsazMe2.LostFocus
        SubVsazMe_LostFocus(2, txtVsazMe2, txtVyhT_Vto2, txtVyhO_Vto2)
    End Sub
    Private Sub txtVsazMe3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVsazMe3.LostFocus
        SubVsazMe_LostFocus(3, txtVsazMe3, txtVyhT_Vto3, txtVyhO_Vto3)
    End Sub
    ''' <summary>
    ''' Stores the edited stake in Item(5, row) and recomputes both results for the row and the form
    ''' totals. For unregistered users it then enforces reNeregMax60Eur on the combined total,
    ''' either trimming an EUR stake or reverting the edit.
    ''' </summary>
    Private Sub SubVsazMe_LostFocus(ByVal inIND_03 As Integer, ByVal txtVSAZ_ME As TextBox, _
                                    ByVal txtVyhT_VTO As TextBox, ByVal txtVyhO_VTO As TextBox)
        Dim stVSAZ_ME As String, enVTO As enErrVTO, sgVSAZ_ME As Single
        'tisk starych cen vazba/foretip
        If Not boFormNaplnen Then Exit Sub
        'oprava oddelovace na desetinnu tecku
        SubNulVsazMe_VsazMeVtoOld_0123()
        ' Replaces chOddelDMer with chOddelDMok, so the stored text always uses the chOddelDMok
        ' separator.
        txtVSAZ_ME.Text = Replace(txtVSAZ_ME.Text, chOddelDMer, chOddelDMok)
        ' An empty box is stored as "0", so Item(5, row) never receives an empty string.
        stVSAZ_ME = txtVSAZ_ME.Text : If stVSAZ_ME = "" Then stVSAZ_ME = "0"
        'zmena aktual.hodnoty
        With wcTabTip
            ' In a single-line If, both statements after Then depend on the test. SubAktuZobrTlac
            ' runs only when the text differs from the focus-time snapshot. The comparison is
            ' textual, so "5" against "5.00" counts as a change.
            If stVSAZ_ME <> stVsazMeSav Then boZmenaFrm = True : SubAktuZobrTlac()
            ' Item(5, row) is written even when nothing changed, so the recalculation below always
            ' runs on the stored text.
            .Item(5, inIND_03) = stVSAZ_ME
            '--------------------------------------------------
            '--------------------------------------------------
            'opakuj CELY vypocet VYHRA-VTO po leave textboxu VSAZ_ME
            'a zpracuj CELOU radku tohoto zaznamu, protoze se mohl zmenit VSAZ_VTO.....
            'VyhraVtoT
            enVTO = enErrVTO.enErrVTOnone : SubZpracujVyhT_VTO(inIND_03, enVTO)
            txtVyhT_VTO.Text = wcTabTip.Item(13, inIND_03)
            'VyhraVtoO
            enVTO = enErrVTO.enErrVTOnone : SubZpracujVyhO_VTO(inIND_03, enVTO)
            txtVyhO_VTO.Text = wcTabTip.Item(14, inIND_03)
            '--------------------------------------------------
            'opakuj CELY vypocet VYHRA-VTO po leave textboxu VSAZ_VTO
            lblVyhraVtoT0.Text = FceZobrVyhraVTO_T(inIND_03)
            lblVyhraVtoO0.Text = FceZobrVyhraVTO_O(inIND_03)

            'prepocet vsechno VsazME to EUR
            SubKorigujVsazMeToEur(True)
            SubZobAktSta()


            ' The check runs after SubKorigujVsazMeToEur has refreshed reCelkVsazEurCom and
            ' reCelkVsazEurVTO. Registered users, or totals at or below reNeregMax60Eur, skip the
            ' whole block.
            If Not boRegistUziv AndAlso (reCelkVsazEurCom + reCelkVsazEurVTO) > reNeregMax60Eur Then
                MsgBox(FceTextJA("NEREGISTROVANÝ UŽIVATEL") & " - " & FceTextJA("povolen JEN CELKOVÝ VKLAD do MAX.") & _
                       " " & reNeregMax60Eur & " EUR !!!", MsgBoxStyle.Exclamation)

                'uprav zaovrouhli na celku ....
                If .Item(3, inIND_03) = "EUR" Then
                    ' For an EUR row the excess is cut from the value in Item(6, row). Example:
                    ' with a limit of 60 and totals of 50+25=75, the excess is 15. An Item(6) of
                    ' 40 becomes 25, is rounded by FceZaok2DM and is written to Item(5).
                    FceSingleTryParseOK(.Item(6, inIND_03), sgVSAZ_ME, 0)
                    sgVSAZ_ME -= ((reCelkVsazEurCom + reCelkVsazEurVTO) - reNeregMax60Eur)
                    .Item(5, inIND_03) = FceZaok2DM(sgVSAZ_ME)

                    ' The box is reset to the focus-time text stVsazMeSav, while Item(5) keeps the
                    ' trimmed value just computed.
                    txtVSAZ_ME.Text = stVsazMeSav

                Else                  'pokud ma jinou menu, nech puvodni vsazku ev.vrat puvod.hodnootu do txtVSAZ_ME
                    ' A row in any other currency reverts both the stored stake and the box to the
                    ' focus-time text.
                    .Item(5, inIND_03) = stVsazMeSav
                    txtVSAZ_ME.Text = stVsazMeSav
                End If

                ' Totals and statistics are recomputed a second time so that they reflect the
                ' trimmed or reverted stake. Focus then returns to the box.
                SubKorigujVsazMeToEur(True)
                SubZobAktSta()
                'navrat alespon do textboku
                txtVSAZ_ME.Focus()
            End If
        End With
    End Sub

    ''' <summary>
    ''' The NumericUpDown works as a bare spinner resting at 1. A value of 2 means an up click and 0
    ''' means a down click. Setting it back to 1 raises ValueChanged again, but with 1 neither
    ''' branch runs, so the reset does not recurse further.
    ''' </summary>
    Private Sub numUpDoVsazVto0_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numUpDoVsazVto0.ValueChanged
        If Not boFormNaplnen Then Exit Sub
        With numUpDoVsazVto0
            If .Value = 2 Then SubVsazVtoUpDo(True, 0, txtVsazMe0, txtVsazVto0, txtVyhT_Vto0, txtVyhO_Vto0, lblVyhraVtoT0, lblVyhraVtoO0)
            If .Value = 0 Then SubVsazVtoUpDo(False, 0, txtVsazMe0, txtVsazVto0, txtVyhT_Vto0, txtVyhO_Vto0, lblVyhraVtoT0, lblVyhraVtoO0)
            .Value = 1
        End With
    End Sub
    ''' <summary>
    ''' Same spinner handling for row 1.
    ''' </summary>
    Private Sub numUpDoVsazVto1_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numUpDoVsazVto1.ValueChanged
        If Not boFormNaplnen Then Exit Sub
        With numUpDoVsazVto1
            If .Value = 2 Then SubVsazVtoUpDo(True, 1, txtVsazMe1, txtVsazVto1, txtVyhT_Vto1, txtVyhO_Vto1, lblVyhraVtoT1, lblVyhraVtoO1)
            If .Value = 0 Then SubVsazVtoUpDo(False, 1, txtVsazMe1, txtVsazVto1, txtVyhT_Vto1, txtVyhO_Vto1, lblVyhraVtoT1, lblVyhraVtoO1)
            .Value = 1
        End With
    End Sub
    ''' <summary>
    ''' Same spinner handling for row 2.
    ''' </summary>
    Private Sub numUpDoVsazVto2_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numUpDoVsazVto2.ValueChanged
        If Not boFormNaplnen Then Exit Sub
        With numUpDoVsazVto2
            If .Value = 2 Then SubVsazVtoUpDo(True, 2, txtVsazMe2, txtVsazVto2, txtVyhT_Vto2, txtVyhO_Vto2, lblVyhraVtoT2, lblVyhraVtoO2)
            If .Value = 0 Then SubVsazVtoUpDo(False, 2, txtVsazMe2, txtVsazVto2, txtVyhT_Vto2, txtVyhO_Vto2, lblVyhraVtoT2, lblVyhraVtoO2)
            .Value = 1
        End With
    End Sub
    ''' <summary>
    ''' Same spinner handling for row 3.
    ''' </summary>
    Private Sub numUpDoVsazVto3_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numUpDoVsazVto3.ValueChanged
        If Not boFormNaplnen Then Exit Sub
        With numUpDoVsazVto3
            If .Value = 2 Then SubVsazVtoUpDo(True, 3, txtVsazMe3, txtVsazVto3, txtVyhT_Vto3, txtVyhO_Vto3, lblVyhraVtoT3, lblVyhraVtoO3)
            If .Value = 0 Then SubVsazVtoUpDo(False, 3, txtVsazMe3, txtVsazVto3, txtVyhT_Vto3, txtVyhO_Vto3, lblVyhraVtoT3, lblVyhraVtoO3)
            .Value = 1
        End With
    End Sub
    ''' <summary>
    ''' Moves the row's stake text by ±0.01 and stores the new value in both wcTabTip.Item(12, row)
    ''' and reCOMBIpripVsazV(row). It then recomputes the row results and totals. For unregistered
    ''' users over reNeregMax60Eur, it trims the value when Item(15, row) is EUR, otherwise it
    ''' restores the previous value.
    ''' </summary>
    Private Sub SubVsazVtoUpDo(ByVal boZVYS As Boolean, ByVal inIND_03 As Integer, ByVal txtVSAZ_ME As TextBox, _
            ByVal txtVSAZ_VTO As TextBox, ByVal txtVyhT_VTO As TextBox, ByVal txtVyhO_VTO As TextBox, _
            ByVal lblVYHRA_VtoT As Label, ByVal lblVYHRA_VtoO As Label)
        'max.m_zvysen/snizen castka VSAZ_VTO pri kliknuti na "strelky subtxtVsazVto_UpDown"
        'leda by nove VSAZVTO bylo VETSI nez nove COMBIvsaz(jelikoz by pak bylo cele VTO 0Kc)
        Dim sgVSAZ_VTOold As Single, sgVSAZ_VTO As Single, enVTO As enErrVTO
        'tisk starych cen vazba/foretip - nekazdy kUrz
        SubNulVsazMe_VsazMeVtoOld_0123()
        ' The text is saved into stVsaz_VtoSav before the step; it is also the value parsed here.
        ' If parsing fails, the whole routine does nothing.
        stVsaz_VtoSav = txtVSAZ_VTO.Text
        If FceSingleTryParseOK(stVsaz_VtoSav, sgVSAZ_VTO, 0) Then

            '!!! zda chci VSAZVTO zvysit NEBO snizit....?????
            If boZVYS Then
                'zvys o 0.01 Kc 
                sgVSAZ_VTO += 0.01
            Else
                ' Each click changes the value by exactly 0.01, for example from 10.00 to 9.99.
                sgVSAZ_VTO -= 0.01
            End If
            '-------------------------------------------------

            'zmena aktual.hodnoty - Castka VTO v Kc
            txtVSAZ_VTO.Text = sgVSAZ_VTO
            ' Item(12) and the box are updated before the recalculation so that both match the
            ' stepped value.
            wcTabTip.Item(12, inIND_03) = sgVSAZ_VTO
            '--------------------------------------------------
            'opakuj CELY vypocet VYHRA-VTO po leave textboxu VSAZ_VTO
            'a zpracuj CELOU radku tohoto zaznamu, protoze se mohl zmenit VSAZ_VTO.....
            'ale nejprve musis ZMENIT : COMBI_vkl.vsaz ... na aktualni
            sgVSAZ_VTOold = reCOMBIpripVsazV(inIND_03) : reCOMBIpripVsazV(inIND_03) = sgVSAZ_VTO
            '******* VyhraVtoT
            enVTO = enErrVTO.enErrVTOnone : SubZpracujVyhT_VTO(inIND_03, enVTO)
            ' As in the other paths, enVTO is reset before each recalculation, and the results are
            ' read from Item(13) and Item(14).
            txtVyhT_VTO.Text = wcTabTip.Item(13, inIND_03)
            '******* VyhraVtoO
            enVTO = enErrVTO.enErrVTOnone : SubZpracujVyhO_VTO(inIND_03, enVTO)
            txtVyhO_VTO.Text = wcTabTip.Item(14, inIND_03)
            '--------------------------------------------------
            'opakuj CELY vypocet VYHRA-VTO po leave textboxu VSAZ_VTO
            lblVYHRA_VtoT.Text = FceZobrVyhraVTO_T(inIND_03)
            ' The labels are refreshed after both results have been recomputed.
            lblVYHRA_VtoO.Text = FceZobrVyhraVTO_O(inIND_03)

            'prepocet vsechno VsazME to EUR
            SubKorigujVsazMeToEur(True)
            SubZobAktSta()

            ' Same limit test as for stakes, applied after the totals are refreshed with the
            ' stepped value.
            If Not boRegistUziv AndAlso (reCelkVsazEurCom + reCelkVsazEurVTO) > reNeregMax60Eur Then
                MsgBox(FceTextJA("NEREGISTROVANÝ UŽIVATEL") & " - " & FceTextJA("povolen JEN CELKOVÝ VKLAD do MAX.") & _
                       " " & reNeregMax60Eur & " EUR !!!", MsgBoxStyle.Exclamation)

                ' Item(15, row) is compared in upper case. Example: with a limit of 60 and totals
                ' of 40+30=70, the excess is 10, so a stepped 20.01 becomes 10.01 after
                ' FceZaok2DM. That value is written to reCOMBIpripVsazV, Item(12) and the box.
                If UCase(wcTabTip.Item(15, inIND_03)) = "EUR" Then      'VSAZ_ombi_EUR
                    'uprav zaovrouhli na celku ....
                    sgVSAZ_VTO = reCOMBIpripVsazV(inIND_03) - ((reCelkVsazEurCom + reCelkVsazEurVTO) - reNeregMax60Eur)
                    sgVSAZ_VTO = FceZaok2DM(sgVSAZ_VTO)
                    reCOMBIpripVsazV(inIND_03) = sgVSAZ_VTO
                    wcTabTip.Item(12, inIND_03) = reCOMBIpripVsazV(inIND_03)
                    txtVSAZ_VTO.Text = reCOMBIpripVsazV(inIND_03)

                Else
                    'obnov puvodni vsazku VSAZVTO + zobraz puvodni na site
                    reCOMBIpripVsazV(inIND_03) = sgVSAZ_VTOold
                    ' For a non-EUR row the step is undone: reCOMBIpripVsazV, Item(12) and the box
                    ' all return to sgVSAZ_VTOold.
                    wcTabTip.Item(12, inIND_03) = sgVSAZ_VTOold
                    txtVSAZ_VTO.Text = sgVSAZ_VTOold
                End If
                ' The row's wins are evaluated again on the trimmed or restored stake, then totals
                ' are recomputed, and focus goes back to the box.
                enVTO = enErrVTO.enErrVTOnone : SubZpracujVyhT_VTO(inIND_03, enVTO)
                enVTO = enErrVTO.enErrVTOnone : SubZpracujVyhO_VTO(inIND_03, enVTO)
                SubKorigujVsazMeToEur(True)
                SubZobAktSta()

                'navrat alespon do textboku
                txtVSAZ_VTO.Focus()
            End If
        End If  'If sgVsazVto Then

    End Sub

    ''' <summary>
    ''' One handler covers all four VTO boxes. It saves whichever box received focus through the
    ''' sender into stVsaz_VtoSav.
    ''' </summary>
    Private Sub txtVsazVto_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtVsazVto0.GotFocus, txtVsazVto1.GotFocus, txtVsazVto2.GotFocus, txtVsazVto3.GotFocus
        If Not boFormNaplnen Then Exit Sub
        SubNulVsazMe_VsazMeVtoOld_0123()
        stVsaz_VtoSav = DirectCast(sender, TextBox).Text
    End Sub
    ''' <summary>
    ''' Checks the VTO text for row 0, passing limits 0 and 99999, with the same
    ''' cancel-and-show-stERR behaviour as the stake boxes.
    ''' </summary>
    Private Sub txtVsazVto0_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtVsazVto0.Validating
        Dim sgVSAZ_VTO As Single, stERR As String = ""
        If Not FceTextBox_SingleOdDoOK(sender, stTitleSureBets, 0, 99999, sgVSAZ_VTO, stERR) Then
            e.Cancel = True : txtVsazVto0.Text = stERR
        End If
    End Sub
    ''' <summary>
    ''' Same VTO check for row 1.
    ''' </summary>
    Private Sub txtVsazVto1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtVsazVto1.Validating
        Dim sgVSAZ_VTO As Single, stERR As String = ""
        If Not FceTextBox_SingleOdDoOK(sender, stTitleSureBets, 0, 99999, sgVSAZ_VTO, stERR) Then
            e.Cancel = True : txtVsazVto1.Text = stERR
        End If
    End Sub
    ''' <summary>
    ''' Same VTO check for row 2.
    ''' </summary>
    Private Sub txtVsazVto2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtVsazVto2.Validating
        Dim sgVSAZ_VTO As Single, stERR As String = ""
        If Not FceTextBox_SingleOdDoOK(sender, stTitleSureBets, 0, 99999, sgVSAZ_VTO, stERR) Then
            e.Cancel = True : txtVsazVto2.Text = stERR
        End If
    End Sub
    ''' <summary>
    ''' Same VTO check for row 3.
    ''' </summary>
    Private Sub txtVsazVto3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtVsazVto3.Validating
        Dim sgVSAZ_VTO As Single, stERR As String = ""
        If Not FceTextBox_SingleOdDoOK(sender, stTitleSureBets, 0, 99999, sgVSAZ_VTO, stERR) Then
            e.Cancel = True : txtVsazVto3.Text = stERR
        End If
    End Sub
    ''' <summary>
    ''' Each VTO box passes its row index and that row's stake box, VTO box, result boxes and labels
    ''' to SubVsazVto_LostFocus.
    ''' </summary>
    Private Sub txtVsazVto0_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVsazVto0.LostFocus
        SubVsazVto_LostFocus(0, txtVsazMe0, txtVsazVto0, txtVyhT_Vto0, txtVyhO_Vto0, lblVyhraVtoT0, lblVyhraVtoO0)
    End Sub
    Private Sub txtVsazVto1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVsazVto1.LostFocus
        SubVsazVto_LostFocus(1, txtVsazMe1, txtVsazVto1, txtVyhT_Vto1, txtVyhO_Vto1, lblVyhraVtoT1, lblVyhraVtoO1)
    End Sub
    Private Sub txtVsazVto2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVsazVto2.LostFocus
        SubVsazVto_LostFocus(2, txtVsazMe2, txtVsazVto2, txtVyhT_Vto2, txtVyhO_Vto2, lblVyhraVtoT2, lblVyhraVtoO2)
    End Sub
    Private Sub txtVsazVto3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVsazVto3.LostFocus
        SubVsazVto_LostFocus(3, txtVsazMe3, txtVsazVto3, txtVyhT_Vto3, txtVyhO_Vto3, lblVyhraVtoT3, lblVyhraVtoO3)
    End Sub

#End Region

End Class
