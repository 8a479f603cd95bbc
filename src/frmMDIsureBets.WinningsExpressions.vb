Option Strict Off
Option Explicit On

Partial Public Class frmMDIsureBets
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared LostFocus logic for the stake box of row inIND_03. The new stake goes into both
    ''' wcTabTip(12, row) and reCOMBIpripVsazV(row), and both winning expressions of the row are
    ''' then evaluated again, because an expression that starts with an operator is computed
    ''' relative to this stake. After that the stake totals are refreshed and the cap for
    ''' unregistered users is applied.
    ''' </summary>
    Private Sub SubVsazVto_LostFocus(ByVal inIND_03 As Integer, ByVal txtVSAZ_ME As TextBox, ByVal txtVsaz_VTO As TextBox, ByVal txtVyhT_VTO As TextBox, ByVal txtVyhO_VTO As TextBox, ByVal lblVYHRA_VtoT As Windows.Forms.Label, ByVal lblVYHRA_VtoO As Windows.Forms.Label)

        ' Until boFormNaplnen is set, the handler does nothing, so no recalculation or change flag
        ' happens before then.
        If boFormNaplnen = False Then Exit Sub

        ' Zeroes the cached per-currency stakes, so the next currency-label click converts from
        ' the stake as it is now rather than from amounts cached in an earlier click cycle.
        Call SubNulVsazMe_VsazMeVtoOld_0123()
        ' stVsaz_VtoSav holds the earlier text of the stake box, so boZmenaFrm is only raised when
        ' the text really changed.
        If txtVsaz_VTO.Text <> stVsaz_VtoSav Then
            boZmenaFrm = True
            Call SubAktuZobrTlac()
        End If
        '=========== VTO =========================
        Dim enERR_VTO As enErrVTO
        '-----------------------------------------
        Dim sivsaz_VtoSav As Single

        Dim sivsaz_Vto As Single
        ' Text that cannot be parsed counts as a stake of 0, and the 0 is also written to the
        ' table.
        If FceSingleTryParseOK(txtVsaz_VTO.Text, sivsaz_Vto, 0) = False Then sivsaz_Vto = 0
        wcTabTip(12, inIND_03) = sivsaz_Vto

        ' The previous stake is kept so that a non-EUR stake can be rolled back when it breaks the
        ' cap below.
        sivsaz_VtoSav = reCOMBIpripVsazV(inIND_03)
        reCOMBIpripVsazV(inIND_03) = sivsaz_Vto
        enERR_VTO = enErrVTO.enErrVTOnone
        ' The expression is evaluated again with the new stake. For example, with a stake of 10
        ' the expression "x2.5" is evaluated as "10x2.5", which gives 25.
        Call SubZpracujVyhT_VTO(inIND_03, enERR_VTO)
        ' The evaluation writes the normalized expression (spaces and "!" removed, "*" as "x", "/"
        ' as ":") back into column 13, and that text is shown in the box.
        txtVyhT_VTO.Text = wcTabTip(13, inIND_03)

        enERR_VTO = enErrVTO.enErrVTOnone
        Call SubZpracujVyhO_VTO(inIND_03, enERR_VTO)
        txtVyhO_VTO.Text = wcTabTip(14, inIND_03)

        ' Both winning labels are rewritten with the display text built from the stored results of
        ' the row.
        lblVYHRA_VtoT.Text = FceZobrVyhraVTO_T(inIND_03)
        lblVYHRA_VtoO.Text = FceZobrVyhraVTO_O(inIND_03)

        ' For unregistered testing users only ----------------------------------------
        Call SubKorigujVsazMeToEur(True)

        ' The cap check below runs only after SubKorigujVsazMeToEur and this refresh, so the
        ' totals it compares include the stake just entered.
        Call SubZobAktSta()

        If boRegistUziv = False Then
            ' The EUR totals of both stake groups together must not exceed reNeregMax60Eur for an
            ' unregistered user.
            If reCelkVsazEurCom + reCelkVsazEurVTO > reNeregMax60Eur Then
                MsgBox(FceTextJA("NEREGISTROVANÝ UŽIVATEL") & " - " & FceTextJA("povolen JEN CELKOVÝ VKLAD do MAX.") & " " & reNeregMax60Eur & " EUR !!!", MsgBoxStyle.Exclamation)

                ' A EUR stake is reduced by exactly the excess. For example, with a cap of 60,
                ' totals of 45 + 25 = 70 and this stake at 25, the excess is 10 and the stake
                ' becomes 25 − 10 = 15, rounded by FceZaok2DM.
                If UCase(wcTabTip(15, inIND_03)) = "EUR" Then
                    Dim reVYP As Single
                    reVYP = reCOMBIpripVsazV(inIND_03) - ((reCelkVsazEurCom + reCelkVsazEurVTO) - reNeregMax60Eur)
                    reCOMBIpripVsazV(inIND_03) = FceZaok2DM(reVYP)
                    wcTabTip(12, inIND_03) = reCOMBIpripVsazV(inIND_03)
                    txtVsaz_VTO.Text = reCOMBIpripVsazV(inIND_03)
                Else
                    reCOMBIpripVsazV(inIND_03) = sivsaz_VtoSav
                    wcTabTip(12, inIND_03) = sivsaz_VtoSav
                    txtVsaz_VTO.Text = sivsaz_VtoSav
                End If

                Call SubZpracujVyhT_VTO(inIND_03, enERR_VTO)
                txtVyhT_VTO.Text = wcTabTip(13, inIND_03)
                Call SubZpracujVyhO_VTO(inIND_03, enERR_VTO)
                txtVyhO_VTO.Text = wcTabTip(14, inIND_03)
                lblVYHRA_VtoT.Text = FceZobrVyhraVTO_T(inIND_03)
                lblVYHRA_VtoO.Text = FceZobrVyhraVTO_O(inIND_03)

                ' Conversion and status are run again so the totals reflect the corrected stake.
                Call SubKorigujVsazMeToEur(True)

                Call SubZobAktSta()    'Zobrazí Aktuální stav sázek

                ' Focus goes back to the stake box so the user can enter an allowed amount.
                txtVsaz_VTO.Focus()

            End If

        End If

    End Sub


    ''' <summary>
    ''' The text of the T expression box is remembered on entry, so SubVyhT_VTO_LostFocus can tell
    ''' whether it changed.
    ''' </summary>
    Private Sub txtVyhT_Vto_GotFocus(sender As Object, e As EventArgs) Handles _
        txtVyhT_Vto0.GotFocus,
        txtVyhT_Vto1.GotFocus,
        txtVyhT_Vto2.GotFocus,
        txtVyhT_Vto3.GotFocus

        If boFormNaplnen = False Then Exit Sub

        Call SubNulVsazMe_VsazMeVtoOld_0123()
        stVyhT_VtoSav = DirectCast(sender, TextBox).Text

    End Sub

    ''' <summary>
    ''' Same as the T boxes: the O expression text is remembered on entry for the change check in
    ''' SubVyhO_VTO_LostFocus.
    ''' </summary>
    Private Sub txtVyhO_Vto_GotFocus(sender As Object, e As EventArgs) Handles _
        txtVyhO_Vto0.GotFocus,
        txtVyhO_Vto1.GotFocus,
        txtVyhO_Vto2.GotFocus,
        txtVyhO_Vto3.GotFocus

        If boFormNaplnen = False Then Exit Sub

        Call SubNulVsazMe_VsazMeVtoOld_0123()
        stVyhO_VtoSav = DirectCast(sender, TextBox).Text

    End Sub


    ''' <summary>
    ''' The stake of the row is parsed straight into reCOMBIpripVsazV(0) first, because a relative
    ''' expression needs it. If the stake does not parse, validation is cancelled. Otherwise the
    ''' expression is checked, and any error in it cancels validation so focus stays in the box.
    ''' </summary>
    Private Sub txtVyhT_Vto0_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtVyhT_Vto0.Validating

        If FceSingleTryParseOK(txtVsazVto0.Text, reCOMBIpripVsazV(0), 0) = False Then

            txtVsazVto0.Focus()
            e.Cancel = True

        Else

            If FceVtoValidatingOK(0, txtVyhT_Vto0, lblKod_MeVto0, lblVyhraVtoT0) = False Then
                e.Cancel = True
            End If

        End If

    End Sub
    Private Sub txtVyhT_Vto1_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtVyhT_Vto1.Validating

        If FceSingleTryParseOK(txtVsazVto1.Text, reCOMBIpripVsazV(1), 0) = False Then

            txtVsazVto1.Focus()
            e.Cancel = True

        Else

            If FceVtoValidatingOK(1, txtVyhT_Vto1, lblKod_MeVto1, lblVyhraVtoT1) = False Then
                e.Cancel = True
            End If

        End If

    End Sub
    Private Sub txtVyhT_Vto2_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtVyhT_Vto2.Validating

        If FceSingleTryParseOK(txtVsazVto2.Text, reCOMBIpripVsazV(2), 0) = False Then

            txtVsazVto2.Focus()
            e.Cancel = True

        Else

            If FceVtoValidatingOK(2, txtVyhT_Vto2, lblKod_MeVto2, lblVyhraVtoT2) = False Then
                e.Cancel = True
            End If

        End If

    End Sub
    Private Sub txtVyhT_Vto3_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtVyhT_Vto3.Validating

        If FceSingleTryParseOK(txtVsazVto3.Text, reCOMBIpripVsazV(3), 0) = False Then

            txtVsazVto3.Focus()
            e.Cancel = True

        Else

            If FceVtoValidatingOK(3, txtVyhT_Vto3, lblKod_MeVto3, lblVyhraVtoT3) = False Then
                e.Cancel = True
            End If

        End If

    End Sub
    ''' <summary>
    ''' Same two-step check as the T boxes, but the result or error appears in the O winning label
    ''' of the row.
    ''' </summary>
    Private Sub txtVyhO_Vto0_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtVyhO_Vto0.Validating

        If FceSingleTryParseOK(txtVsazVto0.Text, reCOMBIpripVsazV(0), 0) = False Then

            txtVsazVto0.Focus()
            e.Cancel = True

        Else

            If FceVtoValidatingOK(0, txtVyhO_Vto0, lblKod_MeVto0, lblVyhraVtoO0) = False Then
                e.Cancel = True
            End If

        End If

    End Sub
    Private Sub txtVyhO_Vto1_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtVyhO_Vto1.Validating

        If FceSingleTryParseOK(txtVsazVto1.Text, reCOMBIpripVsazV(1), 0) = False Then

            txtVsazVto1.Focus()
            e.Cancel = True

        Else

            If FceVtoValidatingOK(1, txtVyhO_Vto1, lblKod_MeVto1, lblVyhraVtoO1) = False Then
                e.Cancel = True
            End If

        End If

    End Sub
    Private Sub txtVyhO_Vto2_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtVyhO_Vto2.Validating

        If FceSingleTryParseOK(txtVsazVto2.Text, reCOMBIpripVsazV(2), 0) = False Then

            txtVsazVto2.Focus()
            e.Cancel = True

        Else

            If FceVtoValidatingOK(2, txtVyhO_Vto2, lblKod_MeVto2, lblVyhraVtoO2) = False Then
                e.Cancel = True
            End If

        End If

    End Sub
    Private Sub txtVyhO_Vto3_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtVyhO_Vto3.Validating

        If FceSingleTryParseOK(txtVsazVto3.Text, reCOMBIpripVsazV(3), 0) = False Then

            txtVsazVto3.Focus()
            e.Cancel = True

        Else

            If FceVtoValidatingOK(3, txtVyhO_Vto3, lblKod_MeVto3, lblVyhraVtoO3) = False Then
                e.Cancel = True
            End If

        End If

    End Sub


    ''' <summary>
    ''' Evaluates the expression text into a local value only, so neither reCOMBIpripVyhrT/O nor the
    ''' stored expression text changes during validation. The label shows either the value or the
    ''' error text, and the function returns False on any error.
    ''' </summary>
    Private Function FceVtoValidatingOK(ByVal inIND_03 As Integer, ByVal txtVyhX_VTO As TextBox, ByVal lblKOD_MeVTO As Windows.Forms.Label, ByVal lblVYHRA_VTO As Windows.Forms.Label) As Boolean

        FceVtoValidatingOK = True

        Dim enERR_VTO As enErrVTO

        '=========== VTO ==============================
        Dim reCombi_Vyh_VtoX As Single
        Dim stVyhX_VTO As String = txtVyhX_VTO.Text

        enERR_VTO = enErrVTO.enErrVTOnone
        Call SubDosVyh_VTO(reCombi_Vyh_VtoX, inIND_03, stVyhX_VTO, lblKOD_MeVTO, enERR_VTO)

        If enERR_VTO = enErrVTO.enErrVTOnone Then
            Call SubShowVyhX_VTO(reCombi_Vyh_VtoX, lblVYHRA_VTO, enErrVTO.enErrVTOnone)
        Else
            FceVtoValidatingOK = False
            ' The value -1 is never displayed, because SubShowVyhX_VTO shows the error text
            ' whenever an error is passed.
            Call SubShowVyhX_VTO(-1, lblVYHRA_VTO, enERR_VTO)
        End If
        '=============================================

    End Function


    ''' <summary>
    ''' Each row's LostFocus passes its own index, box and label to the shared routine.
    ''' </summary>
    Private Sub txtVyhT_Vto0_LostFocus(sender As Object, e As EventArgs) Handles txtVyhT_Vto0.LostFocus
        Call SubVyhT_VTO_LostFocus(0, txtVyhT_Vto0, lblVyhraVtoT0)

    End Sub
    Private Sub txtVyhT_Vto1_LostFocus(sender As Object, e As EventArgs) Handles txtVyhT_Vto1.LostFocus
        Call SubVyhT_VTO_LostFocus(1, txtVyhT_Vto1, lblVyhraVtoT1)

    End Sub
    Private Sub txtVyhT_Vto2_LostFocus(sender As Object, e As EventArgs) Handles txtVyhT_Vto2.LostFocus
        Call SubVyhT_VTO_LostFocus(2, txtVyhT_Vto2, lblVyhraVtoT2)
    End Sub
    Private Sub txtVyhT_Vto3_LostFocus(sender As Object, e As EventArgs) Handles txtVyhT_Vto3.LostFocus
        Call SubVyhT_VTO_LostFocus(3, txtVyhT_Vto3, lblVyhraVtoT3)

    End Sub

    ''' <summary>
    ''' Shared LostFocus logic for a T expression: normalize the text, store it in column 13,
    ''' evaluate it, and write the normalized form back into the box. The label is rewritten here
    ''' only on success; on error it already shows the dark-red message set during evaluation.
    ''' </summary>
    Private Sub SubVyhT_VTO_LostFocus(ByVal inIND_03 As Integer, ByVal txtVyhT_VTO As TextBox, ByVal lblVYHRA_VtoT As Windows.Forms.Label)

        If boFormNaplnen = False Then Exit Sub

        Call SubNulVsazMe_VsazMeVtoOld_0123()
        If txtVyhT_VTO.Text <> stVyhT_VtoSav Then
            boZmenaFrm = True
            Call SubAktuZobrTlac()
        End If
        '=========== VTO =========================
        Dim enERR_VTO As enErrVTO
        '=========================================

        Dim stVyhT_VTO As String

        ' Every chOddelDMer becomes chOddelDMok, and both "X" and "*" become "x". For example,
        ' "3X2*1" becomes "3x2x1".
        stVyhT_VTO = Replace(Replace(Replace(txtVyhT_VTO.Text, chOddelDMer, chOddelDMok), "X", "x"), "*", "x")
        wcTabTip(13, inIND_03) = stVyhT_VTO

        ' enERR_VTO need not be set beforehand, because SubZpracujVyhT_VTO resets it to
        ' enErrVTOnone first.
        Call SubZpracujVyhT_VTO(inIND_03, enERR_VTO)
        txtVyhT_VTO.Text = wcTabTip(13, inIND_03)

        If enERR_VTO = enErrVTO.enErrVTOnone Then
            lblVYHRA_VtoT.ForeColor = Color.Black
            lblVYHRA_VtoT.Text = FceZobrVyhraVTO_T(inIND_03)
        End If

        ' For unregistered testing users only ----------------------------------------
        Call SubKorigujVsazMeToEur(True)

        Call SubZobAktSta()    'Zobrazí Aktuální stav sázek


    End Sub

    Private Sub txtVyhO_Vto0_LostFocus(sender As Object, e As EventArgs) Handles txtVyhO_Vto0.LostFocus
        Call SubVyhO_VTO_LostFocus(0, txtVyhO_Vto0, lblVyhraVtoO0)

    End Sub
    Private Sub txtVyhO_Vto1_LostFocus(sender As Object, e As EventArgs) Handles txtVyhO_Vto1.LostFocus
        Call SubVyhO_VTO_LostFocus(1, txtVyhO_Vto1, lblVyhraVtoO1)

    End Sub
    Private Sub txtVyhO_Vto2_LostFocus(sender As Object, e As EventArgs) Handles txtVyhO_Vto2.LostFocus
        Call SubVyhO_VTO_LostFocus(2, txtVyhO_Vto2, lblVyhraVtoO2)

    End Sub
    Private Sub txtVyhO_Vto3_LostFocus(sender As Object, e As EventArgs) Handles txtVyhO_Vto3.LostFocus
        Call SubVyhO_VTO_LostFocus(3, txtVyhO_Vto3, lblVyhraVtoO3)

    End Sub

    ''' <summary>
    ''' Counterpart of SubVyhT_VTO_LostFocus for the O expression, which is kept in column 14 with
    ''' its results in reCOMBIpripVyhrO.
    ''' </summary>
    Private Sub SubVyhO_VTO_LostFocus(ByVal inIND_03 As Integer, ByVal txtVyhO_VTO As TextBox, ByVal lblVYHRA_VtoO As Windows.Forms.Label)

        If boFormNaplnen = False Then Exit Sub

        Call SubNulVsazMe_VsazMeVtoOld_0123()
        If txtVyhO_VTO.Text <> stVyhO_VtoSav Then
            boZmenaFrm = True
            Call SubAktuZobrTlac()
        End If
        '=========== VTO  =========================
        Dim enERR_VTO As enErrVTO
        '=========================================

        Dim stVyhO_VTO As String

        stVyhO_VTO = Replace(Replace(Replace(txtVyhO_VTO.Text, chOddelDMer, chOddelDMok), "X", "x"), "*", "x")

        wcTabTip(14, inIND_03) = stVyhO_VTO

        Call SubZpracujVyhO_VTO(inIND_03, enERR_VTO)

        txtVyhO_VTO.Text = wcTabTip(14, inIND_03)

        If enERR_VTO = enErrVTO.enErrVTOnone Then
            lblVYHRA_VtoO.ForeColor = Color.Black
            lblVYHRA_VtoO.Text = FceZobrVyhraVTO_O(inIND_03)
        End If

        ' For unregistered testing users only ----------------------------------------
        Call SubKorigujVsazMeToEur(True)

        Call SubZobAktSta()    'Zobrazí Aktuální stav sázek

    End Sub

    ''' <summary>
    ''' Clears all eight cached stake amounts, four per currency for each stake group. The currency
    ''' click handler does not call this, so the cache survives only across consecutive currency
    ''' clicks; any focus or edit handler starts a fresh cycle.
    ''' </summary>
    Private Sub SubNulVsazMe_VsazMeVtoOld_0123()
        arVsazMeEURold = 0
        arVsazMeGBPold = 0
        arVsazMeUSDold = 0
        arVsazMeCU4old = 0

        arVsazMeVtoEURold = 0
        arVsazMeVtoGBPold = 0
        arVsazMeVtoUSDold = 0
        arVsazMeVtoCU4old = 0
    End Sub

    ''' <summary>
    ''' Each row's currency label passes its own controls to the shared click routine.
    ''' </summary>
    Private Sub lblKod_MeVto0_Click(sender As Object, e As EventArgs) Handles lblKod_MeVto0.Click
        Call SubLblKod_MeVTO_Click(0, lblKod_MeVto0, txtVyhT_Vto0, txtVyhO_Vto0, lblVyhraVtoT0, lblVyhraVtoO0)

    End Sub
    Private Sub lblKod_MeVto1_Click(sender As Object, e As EventArgs) Handles lblKod_MeVto1.Click
        Call SubLblKod_MeVTO_Click(1, lblKod_MeVto1, txtVyhT_Vto1, txtVyhO_Vto1, lblVyhraVtoT1, lblVyhraVtoO1)

    End Sub
    Private Sub lblKod_MeVto2_Click(sender As Object, e As EventArgs) Handles lblKod_MeVto2.Click
        Call SubLblKod_MeVTO_Click(2, lblKod_MeVto2, txtVyhT_Vto2, txtVyhO_Vto2, lblVyhraVtoT2, lblVyhraVtoO2)

    End Sub
    Private Sub lblKod_MeVto3_Click(sender As Object, e As EventArgs) Handles lblKod_MeVto3.Click
        Call SubLblKod_MeVTO_Click(3, lblKod_MeVto3, txtVyhT_Vto3, txtVyhO_Vto3, lblVyhraVtoT3, lblVyhraVtoO3)

    End Sub


    ''' <summary>
    ''' Switches the stake currency of a row in the cycle EUR → USD → GBP → the fourth currency
    ''' (when boMenaCU4_Akt is set) → EUR. The stake is converted with ratios of arKurzEURtoCUR
    ''' entries. For example, with rates 1 for EUR and 1.1 for USD, 10 EUR becomes 11.00 USD.
    ''' </summary>
    Private Sub SubLblKod_MeVTO_Click(ByVal inIND_03 As Integer, ByVal lblKOD_MeVTO As Windows.Forms.Label, ByVal txtVyhT_VTO As TextBox, ByVal txtVyhO_VTO As TextBox, ByVal lblVYHRA_VtoT As Windows.Forms.Label, ByVal lblVYHRA_VtoO As Windows.Forms.Label)

        boZmenaFrm = True
        Call SubAktuZobrTlac()

        Dim stNewMena As String
        Dim reKurs As Single
        Dim reVsaz_VTO As Single
        ' The stake is read from the text in column 12, which is where this routine writes each
        ' converted amount.
        FceSingleTryParseOK(wcTabTip(12, inIND_03), reVsaz_VTO, 0)

        ' The label holds the code in brackets in any letter case, for example "[Eur]", so the
        ' brackets are removed and the code uppercased before matching.
        Dim stMENA_SM As String = UCase(Replace(Replace(lblKOD_MeVTO.Text, "]", ""), "[", ""))
        Dim stFormat As String = "####0.00"
        Select Case stMENA_SM
            Case "EUR"
                stNewMena = "USD"
                reKurs = arKurzEURtoCUR(1) / arKurzEURtoCUR(0)
                ' The amount in the source currency is cached only if nothing is cached yet, and
                ' the target amount is computed only if its slot is empty. So cycling 10 EUR → 11
                ' USD → GBP → EUR gives back the cached 10 EUR instead of a value that has drifted
                ' through repeated rounding.
                If arVsazMeVtoEURold = 0 Then
                    arVsazMeVtoEURold = reVsaz_VTO
                End If
                If arVsazMeVtoUSDold = 0 Then
                    arVsazMeVtoUSDold = reVsaz_VTO * reKurs
                End If

                wcTabTip(12, inIND_03) = Format(arVsazMeVtoUSDold, stFormat)


            Case "USD"
                stNewMena = "GBP"
                reKurs = arKurzEURtoCUR(2) / arKurzEURtoCUR(1)
                If arVsazMeVtoUSDold = 0 Then
                    arVsazMeVtoUSDold = reVsaz_VTO
                End If
                If arVsazMeVtoGBPold = 0 Then
                    arVsazMeVtoGBPold = reVsaz_VTO * reKurs
                End If


                wcTabTip(12, inIND_03) = Format(arVsazMeVtoGBPold, stFormat)

            Case "GBP"
                ' The fourth currency joins the cycle only while boMenaCU4_Akt is set; otherwise
                ' GBP goes straight back to EUR.
                If boMenaCU4_Akt = True Then
                    stNewMena = stMenaCU4_Akt
                    reKurs = arKurzEURtoCUR(3) / arKurzEURtoCUR(2)
                    If arVsazMeVtoGBPold = 0 Then
                        arVsazMeVtoGBPold = reVsaz_VTO
                    End If
                    If arVsazMeVtoCU4old = 0 Then
                        arVsazMeVtoCU4old = reVsaz_VTO * reKurs
                    End If

                    wcTabTip(12, inIND_03) = Format(arVsazMeVtoCU4old, stFormat)


                Else
                    stNewMena = "EUR"
                    reKurs = arKurzEURtoCUR(0) / arKurzEURtoCUR(2)
                    If arVsazMeVtoGBPold = 0 Then
                        arVsazMeVtoGBPold = reVsaz_VTO
                    End If
                    If arVsazMeVtoEURold = 0 Then
                        arVsazMeVtoEURold = reVsaz_VTO * reKurs
                    End If

                    wcTabTip(12, inIND_03) = Format(arVsazMeVtoEURold, stFormat)

                End If

            ' Any code other than EUR, USD or GBP is treated as the fourth currency and converted
            ' to EUR. When arKurzEURtoCUR(3) is above 10, the amount is written with one decimal
            ' instead of two.
            Case Else
                If arKurzEURtoCUR(3) > 10 Then
                    stFormat = "#####0.0"
                End If

                stNewMena = "EUR"
                reKurs = arKurzEURtoCUR(0) / arKurzEURtoCUR(3)
                If arVsazMeVtoCU4old = 0 Then
                    arVsazMeVtoCU4old = reVsaz_VTO
                End If
                If arVsazMeVtoEURold = 0 Then
                    arVsazMeVtoEURold = reVsaz_VTO * reKurs
                End If

                wcTabTip(12, inIND_03) = Format(arVsazMeVtoEURold, stFormat)

        End Select


        ' The new code in column 15 is what the cap check in SubVsazVto_LostFocus compares against
        ' "EUR".
        wcTabTip(15, inIND_03) = stNewMena

        ' The label must be updated before the evaluations below, because SubDosVyh_VTO reads the
        ' currency from this bracketed label text.
        lblKOD_MeVTO.Text = "[" & FceStr1charToUp(stNewMena) & "]"


        Dim enERR_VTO As enErrVTO
        enERR_VTO = enErrVTO.enErrVTOnone
        ' Both expressions are evaluated again, so the stored EUR results are divided by the rate
        ' of the new currency.
        Call SubZpracujVyhT_VTO(inIND_03, enERR_VTO)
        txtVyhT_VTO.Text = wcTabTip(13, inIND_03)

        enERR_VTO = enErrVTO.enErrVTOnone
        Call SubZpracujVyhO_VTO(inIND_03, enERR_VTO)

        txtVyhO_VTO.Text = wcTabTip(14, inIND_03)

        lblVYHRA_VtoT.Text = FceZobrVyhraVTO_T(inIND_03)
        lblVYHRA_VtoO.Text = FceZobrVyhraVTO_O(inIND_03)

        ' For unregistered testing users only ----------------------------------------
        Call SubKorigujVsazMeToEur(True)

        Call SubZobAktSta()    'Zobrazí Aktuální stav sázek

    End Sub

    ''' <summary>
    ''' Maps an evaluation error to a message translated by FceTextJA. Any value not listed,
    ''' including enErrVTOnone, gets the generic error text.
    ''' </summary>
    Private Function FceTextErrVTO(ByVal enERR_VTO As enErrVTO) As String

        Select Case enERR_VTO
            Case enErrVTO.enErrVTOdel0
                FceTextErrVTO = FceTextJA("Dělení 0") & " !!!"
            Case enErrVTO.enErrVTOnenu
                FceTextErrVTO = FceTextJA("Nenumer") & " !!!"
            Case enErrVTO.enErrVTOnezn
                FceTextErrVTO = FceTextJA("Znak") & "??? !!!"
            Case enErrVTO.enErrVTOzavo
                FceTextErrVTO = FceTextJA("Počet") & " '()' !!!"
            Case Else
                FceTextErrVTO = FceTextJA("Chyba") & "??? !!!"
        End Select

    End Function

    ''' <summary>
    ''' Shows the value in black when there is no error. Otherwise it shows the error message in
    ''' dark red and ignores reVYHRA.
    ''' </summary>
    Private Sub SubShowVyhX_VTO(ByVal reVYHRA As Single, ByVal lblVYHRA_VTO As Windows.Forms.Label, ByVal enERR_VTO As enErrVTO)

        With lblVYHRA_VTO
            If enERR_VTO = enErrVTO.enErrVTOnone Then
                .Text = reVYHRA
                .ForeColor = Color.Black
            Else
                .Text = FceTextErrVTO(enERR_VTO)
                .ForeColor = Color.DarkRed
            End If

        End With

    End Sub

    ''' <summary>
    ''' Evaluates the T expression of the row from column 13 into reCOMBIpripVyhrT(row), shows the
    ''' result or error in that row's label, and stores the normalized text back. An index outside
    ''' 0–3 evaluates nothing and stores the text unchanged.
    ''' </summary>
    Private Sub SubZpracujVyhT_VTO(ByVal inIND_03 As Integer, ByRef enERR_VTO As enErrVTO)

        enERR_VTO = enErrVTO.enErrVTOnone

        Dim stVyhT_VTO As String = wcTabTip(13, inIND_03)

        Select Case inIND_03
            Case 0
                Call SubDosVyh_VTO(reCOMBIpripVyhrT(0), 0, stVyhT_VTO, lblKod_MeVto0, enERR_VTO)
                Call SubShowVyhX_VTO(reCOMBIpripVyhrT(0), lblVyhraVtoT0, enERR_VTO)
            Case 1
                Call SubDosVyh_VTO(reCOMBIpripVyhrT(1), 1, stVyhT_VTO, lblKod_MeVto1, enERR_VTO)
                Call SubShowVyhX_VTO(reCOMBIpripVyhrT(1), lblVyhraVtoT1, enERR_VTO)
            Case 2
                Call SubDosVyh_VTO(reCOMBIpripVyhrT(2), 2, stVyhT_VTO, lblKod_MeVto2, enERR_VTO)
                Call SubShowVyhX_VTO(reCOMBIpripVyhrT(2), lblVyhraVtoT2, enERR_VTO)
            Case 3
                Call SubDosVyh_VTO(reCOMBIpripVyhrT(3), 3, stVyhT_VTO, lblKod_MeVto3, enERR_VTO)
                Call SubShowVyhX_VTO(reCOMBIpripVyhrT(3), lblVyhraVtoT3, enERR_VTO)

        End Select
        ' SubDosVyh_VTO changed the text ByRef, so the normalized form is what gets saved.
        wcTabTip(13, inIND_03) = stVyhT_VTO

    End Sub

    ''' <summary>
    ''' Counterpart of SubZpracujVyhT_VTO for the O expression, kept in column 14 with its results
    ''' in reCOMBIpripVyhrO.
    ''' </summary>
    Private Sub SubZpracujVyhO_VTO(ByVal inIND_03 As Integer, ByRef enERR_VTO As enErrVTO)

        enERR_VTO = enErrVTO.enErrVTOnone

        Dim stVyhO_VTO As String = wcTabTip(14, inIND_03)

        Select Case inIND_03
            Case 0
                Call SubDosVyh_VTO(reCOMBIpripVyhrO(0), 0, stVyhO_VTO, lblKod_MeVto0, enERR_VTO)
                Call SubShowVyhX_VTO(reCOMBIpripVyhrO(0), lblVyhraVtoO0, enERR_VTO)

            Case 1
                Call SubDosVyh_VTO(reCOMBIpripVyhrO(1), 1, stVyhO_VTO, lblKod_MeVto1, enERR_VTO)
                Call SubShowVyhX_VTO(reCOMBIpripVyhrO(1), lblVyhraVtoO1, enERR_VTO)

            Case 2
                Call SubDosVyh_VTO(reCOMBIpripVyhrO(2), 2, stVyhO_VTO, lblKod_MeVto2, enERR_VTO)
                Call SubShowVyhX_VTO(reCOMBIpripVyhrO(2), lblVyhraVtoO2, enERR_VTO)
            Case 3
                Call SubDosVyh_VTO(reCOMBIpripVyhrO(3), 3, stVyhO_VTO, lblKod_MeVto3, enERR_VTO)
                Call SubShowVyhX_VTO(reCOMBIpripVyhrO(3), lblVyhraVtoO3, enERR_VTO)

        End Select

        wcTabTip(14, inIND_03) = stVyhO_VTO

    End Sub

    ''' <summary>
    ''' Normalizes the expression (ByRef, so callers receive the cleaned text) and puts the stake in
    ''' front when the expression starts with an operator. It then evaluates the text with
    ''' FceStrVyhToSng and divides the result by the rate of the label's currency. For example, "x2"
    ''' with a stake of 10 becomes "10x2" = 20, and with [Usd] at rate 1.25 the result is 16.
    ''' </summary>
    Private Sub SubDosVyh_VTO(ByRef reCombi_Vyh As Single, ByVal inIND_03 As Integer, ByRef stVyhX_VTO As String, ByRef lblKOD_MeVTO As Windows.Forms.Label, ByRef enERR_VTO As enErrVTO)

        Dim inPoz As Integer
        Dim reVsaz_VTO As Single
        Dim stVyhX_VTO_VzorSngOK As String
        Dim stMena_SM As String

        ' Replacing "*" with "x" and "/" with ":" first means the operator check and
        ' FceStrVyhToSng only ever see "x" and ":" for multiplication and division.
        stVyhX_VTO = Replace(stVyhX_VTO, " ", "")
        stVyhX_VTO = Replace(stVyhX_VTO, "!", "")

        stVyhX_VTO = Replace(stVyhX_VTO, "*", "x")
        stVyhX_VTO = Replace(stVyhX_VTO, "/", ":")

        ' An empty expression gives a result of 0 and leaves enERR_VTO as the caller set it, so it
        ' counts as no error.
        If Trim(stVyhX_VTO) = "" Then
            reCombi_Vyh = 0
            Exit Sub
        End If

        '--------------------------------------------
        reVsaz_VTO = reCOMBIpripVsazV(inIND_03)

        stVyhX_VTO_VzorSngOK = Trim(stVyhX_VTO)
        ' A leading "+", "-", "x" or ":" marks a relative expression. For example, with a stake of
        ' 8, "+4" is evaluated as "8+4".
        If InStr("+-*x/:", Mid(stVyhX_VTO_VzorSngOK, 1, 1)) > 0 Then
            stVyhX_VTO_VzorSngOK = CStr(reVsaz_VTO) & stVyhX_VTO_VzorSngOK
        End If

        Dim reVYHRA_VtoX As Single

        ' FceStrVyhToSng reports errors through the shared enErrStrVyhToSng, so that flag is reset
        ' before the call and copied out afterwards.
        enErrStrVyhToSng = enErrVTO.enErrVTOnone
        reVYHRA_VtoX = FceStrVyhToSng(stVyhX_VTO_VzorSngOK)
        enERR_VTO = enErrStrVyhToSng

        '=======================================
        inPoz = InStr(lblKOD_MeVTO.Text, "[")
        ' When the label has no "[", the code becomes "???", which falls to the Case Else branch
        ' and uses the fourth currency's rate.
        If inPoz = 0 Then
            stMena_SM = "???"
        Else
            stMena_SM = Replace(Replace(Mid(lblKOD_MeVTO.Text, inPoz + 1), "[", ""), "]", "")
        End If


        ' Dividing by the currency's entry in arKurzEURtoCUR gives the amount in EUR. This matches
        ' the click handler, which multiplies by the same rates when it converts away from EUR.
        Select Case UCase(stMena_SM)
            Case "EUR"
                reCombi_Vyh = reVYHRA_VtoX / arKurzEURtoCUR(0)

            Case "USD"
                reCombi_Vyh = reVYHRA_VtoX / arKurzEURtoCUR(1)

            Case "GBP"
                reCombi_Vyh = reVYHRA_VtoX / arKurzEURtoCUR(2)

            Case Else
                reCombi_Vyh = reVYHRA_VtoX / arKurzEURtoCUR(3)

        End Select

    End Sub

End Class
