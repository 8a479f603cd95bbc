Imports ICSharpCode.SharpZipLib
Imports ICSharpCode.SharpZipLib.Zip.ZipFile
Imports ICSharpCode.SharpZipLib.Core

Partial Public Class frmMDIsureBets
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Evaluates a typed arithmetic expression recursively. Parentheses are handled first, then +
    ''' and -, then x (multiply) and : (divide), and finally a plain number. Failures are reported
    ''' only through enErrStrVyhToSng.
    ''' </summary>
    Private Function FceStrVyhToSng(ByVal stVYH_VTO As String) As Single

        Dim sh_Z1 As Integer, sh_Z2 As Integer, sh_Z3 As Integer, reH0 As Single, re_H1 As Single, re_H2 As Single, stZNAM As String, stJMEN As String, stOPE As String
        Dim reVys As Single

        ' Nothing converts to 0 for a Single, so every early exit returns 0.
        FceStrVyhToSng = Nothing

        If enErrStrVyhToSng <> enErrVTO.enErrVTOnone Then Exit Function

        'zavorky
        sh_Z1 = InStrRev(stVYH_VTO, "("c)
        sh_Z2 = InStr(Math.Max(sh_Z1, 1), stVYH_VTO, ")"c) 'index prvni uzaviraci zavorky ')' za ni
        ' The last "(" pairs with the first ")" after it, the innermost group. The inner text is
        ' evaluated and its result is spliced back as text, then the whole string is evaluated
        ' again. Example: "(1+2)x(3+4)" becomes "(1+2)x7", then "3x7", which gives 21.
        If sh_Z1 > 0 Or sh_Z2 > 0 Then
            ' Only one kind of bracket is present, or no ")" follows the last "(".
            If sh_Z1 = shNUL0 Or sh_Z2 = shNUL0 Then
                enErrStrVyhToSng = enErrVTO.enErrVTOzavo
                Exit Function
            End If

            'zavorky
            FceStrVyhToSng = FceStrVyhToSng(Mid(stVYH_VTO, 1, sh_Z1 - 1) & FceStrVyhToSng(Mid(stVYH_VTO, sh_Z1 + 1, sh_Z2 - sh_Z1 - 1)) & Mid(stVYH_VTO, sh_Z2 + 1))
            'kouknu jeste do zavorek a bez zavorek ...

        Else

            'hledam nejdriv + a -, tim padem pak bude operace +- nejvic vpravo 
            stOPE = " "
            ' The last + and the last - are compared, and the string is split at whichever lies
            ' further right. Example: "2+3-1" splits at "-", giving (2+3)-1 = 4. "5-2-1" splits at
            ' the second "-", giving (5-2)-1 = 2. A sign right after + or - (a spliced negative
            ' result, "5--2") is merged with it first, giving "5+2".
            stVYH_VTO = Replace(Replace(Replace(stVYH_VTO, "--", "+"), "+-", "-"), "-+", "-")
            sh_Z1 = InStrRev(stVYH_VTO, "+"c)
            sh_Z2 = InStrRev(stVYH_VTO, "-"c)
            If sh_Z1 > 0 Or sh_Z2 > 0 Then
                If sh_Z1 > sh_Z2 Then
                    sh_Z3 = sh_Z1
                    stOPE = "+"
                End If
                If sh_Z2 > sh_Z1 Then
                    sh_Z3 = sh_Z2
                    stOPE = "-"
                End If
                'vyhlednu doleva a doprava od stOPE
                stZNAM = Mid(stVYH_VTO, 1, sh_Z3 - 1)
                stJMEN = Mid(stVYH_VTO, sh_Z3 + 1)
                ' IIf evaluates both arguments, so the empty side is still passed to the function,
                ' which returns 0 for "". A leading sign therefore works: "-5" gives 0-5 = -5.
                re_H1 = IIf(stZNAM = "", 0, FceStrVyhToSng(stZNAM))
                re_H2 = IIf(stJMEN = "", 0, FceStrVyhToSng(stJMEN))
                FceStrVyhToSng = IIf(stOPE = "+", re_H1 + re_H2, re_H1 - re_H2)
            Else

                ' Reached only when no + or - is left, which gives x and : the higher binding. The
                ' split rule is the same: "6:2x3" splits at x, giving 3x3 = 9.
                sh_Z1 = InStrRev(stVYH_VTO, "x"c)
                sh_Z2 = InStrRev(stVYH_VTO, ":"c)

                If sh_Z1 > 0 Or sh_Z2 > 0 Then 'x  :
                    If sh_Z1 > sh_Z2 Then
                        sh_Z3 = sh_Z1
                        stOPE = "x"
                    End If
                    If sh_Z2 > sh_Z1 Then
                        sh_Z3 = sh_Z2
                        stOPE = ":"
                    End If

                    stZNAM = Mid(stVYH_VTO, 1, sh_Z3 - 1)
                    stJMEN = Mid(stVYH_VTO, sh_Z3 + 1)

                    re_H1 = FceStrVyhToSng(stZNAM)
                    re_H2 = FceStrVyhToSng(stJMEN)

                    ' Division by a right side equal to reNUL0 yields reNUL0 and marks
                    ' enErrVTOdel0 instead of dividing.
                    If stOPE = ":" And re_H2 = reNUL0 Then
                        FceStrVyhToSng = reNUL0
                        enErrStrVyhToSng = enErrVTO.enErrVTOdel0
                    Else
                        FceStrVyhToSng = IIf(stOPE = "x", re_H1 * re_H2, re_H1 / re_H2)
                    End If

                Else

                    FceStrVyhToSng = reNUL0

                    ' An empty operand stays reNUL0 without an error. Any text that
                    ' FceSingleTryParseOK rejects sets enErrVTOnenu.
                    If stVYH_VTO <> "" Then
                        If FceSingleTryParseOK(stVYH_VTO, reVys, reNUL0) = True Then
                            FceStrVyhToSng = reVys
                        Else
                            enErrStrVyhToSng = enErrVTO.enErrVTOnenu
                        End If
                    End If

                End If

            End If

        End If

    End Function


    ''' <summary>
    ''' Redistributes the current combined total across the stakes through SubDefaultEurSumToMe. It
    ''' then converts the stakes to EUR and refreshes the status display, in that order, so the
    ''' status shows the new values.
    ''' </summary>
    Private Sub cmdVyrovnat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVyrovnat.Click
        boZmenaFrm = True
        SubAktuZobrTlac()
        SubDefaultEurSumToMe(reCelkVsazEurCom, boZmenaFrm)
        SubKorigujVsazMeToEur(True)
        SubZobAktSta()
        cmdDefault.Focus()
    End Sub

    ''' <summary>
    ''' Opens the one-line input in place of the step panel and shifts it 30 pixels left and wider.
    ''' SubEndDesCislo undoes exactly this shift, so each call must be paired with one call of
    ''' SubEndDesCislo.
    ''' </summary>
    Private Sub SubBeginDesCislo()
        SubNulVsazMe_VsazMeVtoOld_0123()
        lblDesCislo.Visible = True
        txtDesCislo.Visible = True
        panJednVkl.Visible = False
        txtDesCislo.Left = txtDesCislo.Left - 30
        txtDesCislo.Width = txtDesCislo.Width + 30
        lblDesCislo.Left = lblDesCislo.Left - 30
    End Sub
    ''' <summary>
    ''' Restores the step panel and reverses the 30-pixel shift made by SubBeginDesCislo.
    ''' </summary>
    Private Sub SubEndDesCislo()
        SubNulVsazMe_VsazMeVtoOld_0123()
        lblDesCislo.Visible = False
        txtDesCislo.Visible = False
        panJednVkl.Visible = True
        txtDesCislo.Left = txtDesCislo.Left + 30
        txtDesCislo.Width = txtDesCislo.Width - 30
        lblDesCislo.Left = lblDesCislo.Left + 30
    End Sub

    Private Sub cmdVsazCelkSUMA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVsazCelkSUMA.Click

        SubCmdVsazCelkSUMA_Click()

    End Sub
    ''' <summary>
    ''' Two-step handler. The first call opens txtDesCislo for a total in EUR. The second call, from
    ''' the button or from focus loss, reads the text. A plain number is the wanted total. "a/b"
    ''' gives a/b as the total.
    ''' </summary>
    Private Sub SubCmdVsazCelkSUMA_Click()

        Dim sh_OddelDMer As Integer, stDesCis As String, sh_Ret As Integer
        Dim reVsaz As Single, reKurs As Single
        Dim reKOEF As Single
        Dim reCITIT As Single
        Dim reJMEN As Single

        If boFormNaplnen = False Then Exit Sub

        ' The first phase only opens the input. Nothing is recalculated until the second call.
        If boDesCisSUMA = False Then
            lblDesCislo.Text = FceTextJA("CELKEM") & " EUR :"
            SubBeginDesCislo()
            boDesCisSUMA = True
            txtDesCislo.Focus()
        Else
            boZmenaFrm = True
            SubAktuZobrTlac()
            ' The flag is cleared before the input is processed, so a later LostFocus does not run
            ' this phase again.
            boDesCisSUMA = False


            stDesCis = txtDesCislo.Text
            ' Empty input closes the input without changing any stake.
            If stDesCis = "" Then
                SubEndDesCislo()
                Exit Sub
            End If

            sh_OddelDMer = InStr(stDesCis, "/")


            ' Without "/", the number is the total itself. Values below 1 are rejected.
            If sh_OddelDMer = 0 Then
                'vsazeno druhe cislo
                If FceSingleTryParseOK(stDesCis, reKOEF, reNUL0) = False Then
                    MsgBox(FceTextJA("Nenumerická hodnota"), MsgBoxStyle.Critical, stTitleSureBets)
                    SubEndDesCislo()
                    Exit Sub
                Else
                    'jde o SUMU na zaklade ktere se spocte pomer(koeficient)
                    If reKOEF < 1 Then
                        MsgBox(FceTextJA("Nesprávná hodnota"), MsgBoxStyle.Critical, stTitleSureBets)
                        SubEndDesCislo()
                        Exit Sub
                    End If
                    reCITIT = reNUL0
                    reJMEN = reNUL0
                End If
            Else
                'vsazeno pomerem COMBI castek (ty ktere nejsou uvedeny jakozto SUMA+tipy.zadaNO.vstup
                If FceSingleTryParseOK(Mid(stDesCis, 1, sh_OddelDMer - 1), reCITIT, reNUL0) = False Then
                    ' All parse failures jump to the shared errNUMVAL label inside the
                    ' zero-divisor branch below. That branch shows the message and closes the
                    ' input.
                    GoTo errNUMVAL
                Else
                    If FceSingleTryParseOK(Mid(stDesCis, sh_OddelDMer + 1), reJMEN, reNUL0) = False Then
                        GoTo errNUMVAL
                    Else
                        If reJMEN = reNUL0 Then
errNUMVAL:
                            MsgBox(FceTextJA("Nenumerická hodnota"), MsgBoxStyle.Critical, stTitleSureBets)
                            SubEndDesCislo()
                            Exit Sub
                        Else
                            ' Example: "150/2" gives a wanted total of 75.
                            reKOEF = reCITIT / reJMEN
                        End If
                    End If
                End If
            End If

            ' When the combined total equals reNUL0, there is nothing to scale, so the wanted
            ' total is distributed fresh. Otherwise every stake is scaled by wanted/current.
            ' Example: current 40, wanted 100 gives a factor of 2.5.
            If reCelkVsazEurCom = reNUL0 Then
                SubDefaultEurSumToMe(reKOEF, boZmenaFrm)
            Else
                SubKorigVsazKOEF(reKOEF / reCelkVsazEurCom, reNUL0, reNUL0)
            End If


            'no tak to trochu problikávam
            SubKorigujVsazMeToEur(True)
            ' The status is refreshed after the EUR conversion, so it reflects the scaled stakes.
            SubZobAktSta()
            ' Reached on every path of the second phase that does not exit earlier, so the input
            ' is closed once the number is applied.
            SubEndDesCislo()
        End If
    End Sub

    ''' <summary>
    ''' Focus leaving the input completes whichever mode is pending, just like a second button
    ''' click.
    ''' </summary>
    Private Sub txtDesCislo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDesCislo.LostFocus
        On Error Resume Next
        ' The chOddelDMer character is replaced with chOddelDMok, and "{" is accepted as "/"
        ' before parsing.
        txtDesCislo.Text = Replace(Replace(txtDesCislo.Text, chOddelDMer, chOddelDMok), "{", "/")

        If boDesCisKOEF = True Then SubCmdVsazCelkIKOEF_Click()
        If boDesCisSUMA = True Then SubCmdVsazCelkSUMA_Click()
    End Sub

    Private Sub txtDesCislo_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDesCislo.KeyPress
        ' Esc (character 27) cancels both pending modes and closes the input without applying
        ' anything.
        If e.KeyChar = Chr(27) Then
            boDesCisKOEF = False
            boDesCisSUMA = False
            SubEndDesCislo()
        End If
    End Sub

    ''' <summary>
    ''' Multiplies the row-5 stake of the used wcTabTip columns by re_KOEF. When both reKOEF_Cit and
    ''' reKOEF_Jme differ from reNUL0, a column whose stake equals reKOEF_Jme is set to reKOEF_Cit
    ''' instead. For unregistered users, the loop repeats until the EUR total fits the cap.
    ''' </summary>
    Private Sub SubKorigVsazKOEF(ByVal re_KOEF As Single, ByVal reKOEF_Cit As Single, ByVal reKOEF_Jme As Single)

        'reKOEF_Cit a  reKOEF_Ame jsou hodnoty plneze zadany nemusi byt jen 1 v koeficientu!!!

        Dim re_KOEF_AKT As Single, lo_RAD As Long, reKurs As Single, re_KOEF_ORIG As Single, sh_VAL As Integer
        ' The starting factor is kept so the first over-cap pass can tell it has not been adjusted
        ' yet.
        re_KOEF_ORIG = re_KOEF
        Do
            With wcTabTip
                For lo_RAD = 0 To shTabTipPocRad - 1
                    reKurs = CSng(.TextMatrix(5, lo_RAD))
                    ' Example: with "3/2" the factor is 1.5. A column holding 2 becomes exactly 3,
                    ' and the others are multiplied by 1.5.
                    If reKOEF_Cit = reNUL0 Or reKOEF_Jme = reNUL0 Or reKurs <> reKOEF_Jme Then
                        .TextMatrix(5, lo_RAD) = CStr(re_KOEF * reKurs)
                    Else
                        .TextMatrix(5, lo_RAD) = CStr(reKOEF_Cit)
                    End If
                Next
            End With
            ' The EUR totals must be recomputed from the new row-5 values before the cap test
            ' below reads them.
            Call SubKorigujVsazMeToEur(True)
            SubZobAktSta()
            ' Registered users, or totals within the cap, leave after a single pass.
            If boRegistUziv = False Then
                If reCelkVsazEurCom + reCelkVsazEurVTO > reNeregMax60Eur Then
                    MsgBox(FceTextJA("NEREGISTROVANÝ UŽIVATEL") & " - " & FceTextJA("povolen JEN CELKOVÝ VKLAD do MAX.") & " " & reNeregMax60Eur & " EUR !!!",
                           MsgBoxStyle.Exclamation)
                    ' The txtVsazVto stakes alone exceed the cap. The boxes, the reCOMBIpripVsazV
                    ' entries, row 12 of wcTabTip (which the boxes are refilled from) and their
                    ' total are cleared, and the loop runs again with the factor 1 as a new start,
                    ' as the stakes are already scaled.
                    If reCelkVsazEurVTO > reNeregMax60Eur Then
                        For sh_VAL = 0 To 3
                            Select Case sh_VAL
                                Case 0
                                    txtVsazVto0.Text = ""
                                Case 1
                                    txtVsazVto1.Text = ""
                                Case 2
                                    txtVsazVto2.Text = ""
                                Case 3
                                    txtVsazVto3.Text = ""
                            End Select
                            reCOMBIpripVsazV(sh_VAL) = reNUL0
                            wcTabTip(12, sh_VAL) = reNUL0
                        Next
                        reCelkVsazEurVTO = reNUL0
                        re_KOEF = 1
                        re_KOEF_ORIG = re_KOEF
                    Else
                        ' On each over-cap pass after the first, the next pass cuts the already
                        ' scaled stakes by 10%.
                        If re_KOEF <> re_KOEF_ORIG Then
                            re_KOEF = 0.9
                        Else
                            ' On the first over-cap pass, the factor is set to fit the remaining
                            ' room. Example: if the cap were 50, VTO 10 and the combined total 80,
                            ' the factor would be (50-10)/80 = 0.5. The next pass brings the total
                            ' to 40.
                            re_KOEF = (reNeregMax60Eur - reCelkVsazEurVTO) / reCelkVsazEurCom
                        End If
                    End If
                Else
                    'OK, vsazeno do max
                    Exit Sub
                End If
            Else
                'OK, povolen neomezeny vsaz COMBI
                Exit Sub
            End If
        Loop

    End Sub

    Private Sub cmdVsazCelkKOEF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVsazCelkKOEF.Click

        SubCmdVsazCelkIKOEF_Click()

    End Sub
    ''' <summary>
    ''' Two-step coefficient input, opened and completed like the total input. A plain number
    ''' multiplies every stake. "a/b" multiplies by a/b and sets any stake equal to b exactly to a.
    ''' </summary>
    Private Sub SubCmdVsazCelkIKOEF_Click()

        'jde uvazovat vstup jako cislo je-li zadano SUMJEN  CITIT  - primitivni easy interace (takova samnostatna sumka)

        Dim sh_OddelDMer As Integer, re_KOEF As Single, reCITIT As Single, reVsaz As Single, reKOEF_Vsaz As Single,
            reJMEN As Single, stJMEN As String, stKontrVal As String, reKurs As Single, stDesCis As String

        If boFormNaplnen = False Then Exit Sub

        ' The first call only opens the input and waits for the second call.
        If boDesCisKOEF = False Then
            lblDesCislo.Text = FceTextJA("Koeficient") & " :"
            SubBeginDesCislo()
            boDesCisKOEF = True
            txtDesCislo.Focus()
        Else

            boZmenaFrm = True
            SubAktuZobrTlac()

            ' Cleared before processing so that a later focus loss does not repeat the step.
            boDesCisKOEF = False

            stDesCis = txtDesCislo.Text
            If stDesCis = "" Then
                SubEndDesCislo()
                Exit Sub
            End If

            ' A plain number goes to SubKorigVsazKOEF with reNUL0 for both parts, so every column
            ' is simply multiplied.
            sh_OddelDMer = InStr(stDesCis, "/")

            If sh_OddelDMer = shNUL0 Then

                'jde o prosty koeficient
                If FceSingleTryParseOK(stDesCis, re_KOEF, reNUL0) = False Then
                    MsgBox(FceTextJA("Nenumerická hodnota"), MsgBoxStyle.Critical, stTitleSureBets)
                    SubEndDesCislo()
                    Exit Sub
                End If

                reCITIT = reNUL0
                reJMEN = reNUL0

            Else

                'asi jde sumka vsazek
                stJMEN = Trim(Mid(stDesCis, 1, sh_OddelDMer - 1))
                ' Text after "/": the divisor, which is also the stake value to be replaced.
                stKontrVal = Trim(Mid(stDesCis, sh_OddelDMer + 1))

                ' An empty part on either side of "/" counts as non-numeric input.
                If stJMEN <> "" Then
                    'jde o SUMU na zaklade ktere se spocte pomer(koeficient)
                    If stKontrVal = "" Then
                        GoTo errNUMVAL
                    Else
                        If FceSingleTryParseOK(stJMEN, reCITIT, reNUL0) = False Then
                            GoTo errNUMVAL
                        Else
                            If FceSingleTryParseOK(stKontrVal, reJMEN, reNUL0) = False Then
                                GoTo errNUMVAL
                            Else
                                ' A divisor equal to reNUL0 is rejected here before the division
                                ' runs.
                                If reJMEN = reNUL0 Then
errNUMVAL:
                                    MsgBox(FceTextJA("Nenumerická hodnota"), MsgBoxStyle.Critical, stTitleSureBets)
                                    SubEndDesCislo()
                                    Exit Sub
                                Else
                                    re_KOEF = reCITIT / reJMEN
                                End If
                            End If
                        End If
                    End If
                Else
                    GoTo errNUMVAL
                End If

            End If

            ' reCITIT and reJMEN are passed on so that SubKorigVsazKOEF can replace matching
            ' stakes exactly instead of scaling them.
            SubKorigVsazKOEF(re_KOEF, reCITIT, reJMEN)

            '****
            'konec SUMKY

            SubEndDesCislo()
        End If

    End Sub

    ''' <summary>
    ''' Switches the step buttons to percent steps and clears the stored previous stakes through
    ''' SubNulVsazMe_VsazMeVtoOld_0123.
    ''' </summary>
    Private Sub optJednVklProc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optJednVklProc.CheckedChanged
        SubNulVsazMe_VsazMeVtoOld_0123()
        cmd1Plu.Text = "+1%"
        cmd1Min.Text = "-1%"

        cmd3Plu.Text = "+3%"
        cmd3Min.Text = "-3%"

        cmd5Plu.Text = "+5%"
        cmd5Min.Text = "-5%"
    End Sub

    ''' <summary>
    ''' Switches the step buttons to EUR steps. Only the 1, 3 and 5 buttons are relabelled here.
    ''' </summary>
    Private Sub optJednVklEUR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optJednVklEUR.CheckedChanged
        SubNulVsazMe_VsazMeVtoOld_0123()
        cmd1Plu.Text = "+1€"
        cmd1Min.Text = "-1€"

        cmd3Plu.Text = "+3€"
        cmd3Min.Text = "-3€"

        cmd5Plu.Text = "+5€"
        cmd5Min.Text = "-5€"
    End Sub


    ''' <summary>
    ''' Each step button passes its amount and a direction. Exactly one of the two flags is True.
    ''' </summary>
    Private Sub cmd001Min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd001Min.Click
        SubPluMinVsazMe(0.01, False, True)
    End Sub

    Private Sub cmd001Plu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd001Plu.Click
        SubPluMinVsazMe(0.01, True, False)
    End Sub

    Private Sub cmd01Min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd01Min.Click
        SubPluMinVsazMe(0.1, False, True)
    End Sub

    Private Sub cmd01Plu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd01Plu.Click
        SubPluMinVsazMe(0.1, True, False)
    End Sub

    Private Sub cmd1Min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd1Min.Click
        SubPluMinVsazMe(1, False, True)
    End Sub

    Private Sub cmd1Plu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd1Plu.Click
        SubPluMinVsazMe(1, True, False)
    End Sub

    Private Sub cmd3Min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd3Min.Click
        SubPluMinVsazMe(3, False, True)
    End Sub

    Private Sub cmd3Plu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd3Plu.Click
        SubPluMinVsazMe(3, True, False)
    End Sub

    Private Sub cmd5Min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd5Min.Click
        SubPluMinVsazMe(5, False, True)
    End Sub

    Private Sub cmd5Plu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd5Plu.Click
        SubPluMinVsazMe(5, True, False)
    End Sub

    Private Sub cmd10Min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd10Min.Click
        SubPluMinVsazMe(10, False, True)
    End Sub
    Private Sub cmd10Plu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd10Plu.Click
        SubPluMinVsazMe(10, True, False)
    End Sub

    ''' <summary>
    ''' Spreads one step over the unlocked columns, weighted so each column's row-11 value times its
    ''' share is equal. Each share is then converted to a stake in the column's own currency and
    ''' added to or subtracted from row 5 of wcTabTip.
    ''' </summary>
    Private Sub SubPluMinVsazMe(ByVal reKOEF_DIF As Single, ByVal boPLU As Boolean, ByVal boMIN As Boolean)

        Dim re_ZMENA_VSAZ(3) As Single
        Dim sh_CNT As Integer, lo_RAD As Long, re_VSAZ As Single
        Dim reVsaz As Single, sh_err As Integer
        Dim reKurs As Single, shSaKaId As Integer, enDosadKurTyp As enDosadHodKurTyp
        Dim reKOEF_DOPORUCENY_VKLAD As Single
        Dim reKOEF_DOPORUCENY_VKLAD_CEL As Single
        Dim reVsazEUR As Single
        Dim reKOEFusaz As Single
        Dim stMeni As String
        Dim reKOEF_PROPEN_SUMA As Single

        If boFormNaplnen = False Then Exit Sub
        SubNulVsazMe_VsazMeVtoOld_0123()

        With wcTabTip


            ' In EUR mode the step is the amount itself. In percent mode it is that share of the
            ' combined total. Example: total 200 and +5% gives a step of 10.
            If optJednVklEUR.Checked = True Then
                reVsaz = reKOEF_DIF
            Else
                reVsaz = reKOEF_DIF * 0.01 * reCelkVsazEurCom 'soucasny celkovy vsazek
            End If

            ' Only increases are capped. The step is cut to the room left under the cap. A
            ' remaining room of 0.01 or less ends the step with no change.
            If boRegistUziv = False And boPLU = True Then
                If reCelkVsazEurCom + reCelkVsazEurVTO + reVsaz > reNeregMax60Eur Then
                    MsgBox(FceTextJA("NEREGISTROVANÝ UŽIVATEL") & " - " & FceTextJA("povolen JEN CELKOVÝ VKLAD do MAX.") & " " & reNeregMax60Eur & " EUR !!!",
                           MsgBoxStyle.Exclamation)
                    reVsaz = reNeregMax60Eur - reCelkVsazEurCom - reCelkVsazEurVTO
                    If reVsaz <= 0.01 Then
                        Exit Sub
                    End If
                End If
            End If

            ' Marks the form as changed before any stake is altered.
            boZmenaFrm = True
            SubAktuZobrTlac()


            'pokoustim se zlepsit vypocet pro stvrt.vkladu (tj. pokud je nastaven vklad z cele cinske sumy pakk su 3 me v CN a 1 v propozici)
            'tj. aby (pokud je v propozici ma s koeficientem v radech vicem nez 1 (tj. srovnatelne s obchodovanou) akomodoval postup
            'jake melo dostat doporuceny kurs a ten korigoval na plny propsizivni (alespon podle me)
            sh_CNT = 0
            ' Weights are 1 divided by the row-11 value for each used column (index below
            ' shTabTipPocRad) that is unlocked and whose value, after FceZaok3DM, is above 1.
            ' Other columns get 0. reKOEFusaz starts at 0 as a local Single.
            For lo_RAD = 0 To 3
                re_ZMENA_VSAZ(lo_RAD) = reNul0
                If lo_RAD <= shTabTipPocRad - 1 Then
                    reKOEF_PROPEN_SUMA = FceZaok3DM(CSng(.TextMatrix(11, lo_RAD)))
                    If reKOEF_PROPEN_SUMA > 1 And FceChkMeUpDoChecked(lo_RAD) = False Then
                        sh_CNT = sh_CNT + 1
                        re_ZMENA_VSAZ(lo_RAD) = 1 / reKOEF_PROPEN_SUMA
                        reKOEFusaz = reKOEFusaz + re_ZMENA_VSAZ(lo_RAD)
                    End If
                End If
            Next


            'upracovani relativnich vsazek, tj. korekce kurseDOP * pripadny procent vsazku na danou me/tip
            If sh_CNT = 0 Then Exit Sub
            ' Normalising makes the weights sum to 1. Example: values 2 and 4 give 0.5 and 0.25,
            ' which become 2/3 and 1/3. A step of 9 becomes 6 and 3, and each returns 12.
            For lo_RAD = 0 To 3
                If lo_RAD <= shTabTipPocRad - 1 Then
                    re_ZMENA_VSAZ(lo_RAD) = re_ZMENA_VSAZ(lo_RAD) / reKOEFusaz
                End If
            Next

            'tady se musi brat v uvahu ze pri zmene vsazu se musi korint kalkulace vyherich
            'tj. spocte se doporuceny vklad a ten se prekalkuluje na vyherni vklad (v pripade bankovniho kurzu)
            For lo_RAD = 0 To 3
                If lo_RAD <= shTabTipPocRad - 1 Then
                    ' This column's EUR share of the step.
                    reVsazEUR = re_ZMENA_VSAZ(lo_RAD) * reVsaz
                    re_VSAZ = reVsazEUR
                    shSaKaId = CInt(.TextMatrix(0, lo_RAD))
                    ' For an exchange whose row-2 value maps to enDosKurzLapHod or
                    ' enDosKurzBanHod, the share is multiplied by (value - 1). Example: share 6 at
                    ' 2.5 becomes 6 x 1.5 = 9.
                    If FceSaKaIsExchan(shSaKaId) = True Then
                        enDosadKurTyp = FceDosHodKur(.TextMatrix(2, lo_RAD))
                        If enDosadKurTyp = enDosadHodKurTyp.enDosKurzLapHod Or enDosadKurTyp = enDosadHodKurTyp.enDosKurzBanHod Then
                            reKurs = FceZaok3DM(CSng(.TextMatrix(11, lo_RAD)))
                            If reKurs > 1 Then
                                re_VSAZ = reVsazEUR * (reKurs - 1)
                            End If
                        End If
                    End If
                    stMeni = .TextMatrix(3, lo_RAD)
                    ' An EUR column, or one whose row-3 text contains "?", takes the amount
                    ' unchanged. Any other column multiplies it by the row-4 rate.
                    If stMeni = "EUR" Or InStr(stMeni, "?") > shNUL0 Then
                        reKOEF_DOPORUCENY_VKLAD_CEL = FceZaok2DM(re_VSAZ)
                    Else
                        reKOEF_DOPORUCENY_VKLAD_CEL = FceZaok2DM((re_VSAZ) * CDbl(.TextMatrix(4, lo_RAD)))
                    End If
                    ' The lock check is repeated here. It only matters for columns whose weight is
                    ' 0 anyway.
                    If boPLU = True And FceChkMeUpDoChecked(lo_RAD) = False Then
                        .TextMatrix(5, lo_RAD) = CDbl(.TextMatrix(5, lo_RAD)) + reKOEF_DOPORUCENY_VKLAD_CEL
                        Call SubKorigujVsazMeToEur(True)
                    End If
                    If boMIN = True And FceChkMeUpDoChecked(lo_RAD) = False Then
                        .TextMatrix(5, lo_RAD) = CDbl(.TextMatrix(5, lo_RAD)) - reKOEF_DOPORUCENY_VKLAD_CEL
                        ' A decrease larger than the stake floors the stake at 0 instead of going
                        ' negative.
                        If CDbl(.TextMatrix(5, lo_RAD)) < 0 Then .TextMatrix(5, lo_RAD) = CStr(0)
                        Call SubKorigujVsazMeToEur(True)
                    End If
                End If
            Next
            ' The status is refreshed once, after all columns have been changed.
            SubZobAktSta()

        End With

    End Sub

    ''' <summary>
    ''' Maps column index 0-3 to its chkMeUpDo box. Any other index returns False, the Boolean
    ''' default.
    ''' </summary>
    Private Function FceChkMeUpDoChecked(ByVal inIND_03 As Integer) As Boolean
        Select Case inIND_03
            Case 0
                FceChkMeUpDoChecked = chkMeUpDo0.Checked
            Case 1
                FceChkMeUpDoChecked = chkMeUpDo1.Checked
            Case 2
                FceChkMeUpDoChecked = chkMeUpDo2.Checked
            Case 3
                FceChkMeUpDoChecked = chkMeUpDo3.Checked
        End Select
    End Function

    ''' <summary>
    ''' Builds the text header of a saved bet: a marker line, an IN1 record with the match start
    ''' date and time parts and loIdAut_ListMATCH, then an IN2 record. Fields are separated by ";".
    ''' </summary>
    Public Function FceGenerujHlavickuVstupSouboruSURE(ByVal stMatchStartDatDD As String, ByVal stMatchStartDatMes As String, ByVal stMatchStartDatYYYY As String, ByVal stMatchStartCasHH As String, ByVal stMatchStartCasMM As String, ByVal inTipVyhratJEN_VKLAD_03 As Integer, ByVal stLeague_50 As String, ByVal stMatchDescr3 As String, ByVal stMatchDescr As String, ByVal loIdAut_ListMATCH As Long) As String

        Dim stVerze21 = "'SURE'" & vbNewLine

        Dim stOBS = stVerze21 & "IN1;" & stMatchStartDatDD & ";" & stMatchStartDatMes & ";" & stMatchStartDatYYYY & ";" & stMatchStartCasHH & ";" & stMatchStartCasMM & ";" & loIdAut_ListMATCH & ";" & vbNewLine
        ' Semicolons in the league name are replaced with commas so the league cannot add extra
        ' fields to the IN2 record.
        stOBS = stOBS & "IN2;" & stMatchDescr3 & ";" & stMatchDescr & ";" & inTipVyhratJEN_VKLAD_03 & ";" & Replace(stLeague_50, ";", ",") & vbNewLine
        FceGenerujHlavickuVstupSouboruSURE = stOBS

    End Function

    ''' <summary>
    ''' Appends one GB record to stOBS_FIL in place through ByRef. The record is "GB" plus the
    ''' index, followed by the ten fields, each ended by ";". Repeated calls therefore build the
    ''' file text in call order.
    ''' </summary>
    Public Sub SubPripojBeznouVetuVstupSouboruSURE(ByRef stOBS_FIL As String, ByVal inINDvety_03 As Integer, ByVal stBACLAY_TypKurTex_Saka As String, ByVal stHod_Kur As String, ByVal stVsaz_Me As String, ByVal stCastka_KodME As String, ByVal stVsaz_FIXED As String, ByVal stVTO_KodME As String, ByVal stVsaz_VTO As String, ByVal stVyhT_VTO As String, ByVal stVyhO_VTO As String)

        stOBS_FIL = stOBS_FIL & "GB" & inINDvety_03 & ";" & stBACLAY_TypKurTex_Saka & ";" & stHod_Kur & ";" & stVsaz_Me & ";" & stCastka_KodME & ";" & stVsaz_FIXED & ";" & stVTO_KodME & ";" & stVsaz_VTO & ";" & stVyhT_VTO & ";" & stVyhO_VTO & ";" & vbNewLine

    End Sub

    ''' <summary>
    ''' Saves through SubUloz_JakoT1X2 using the stored file name.
    ''' </summary>
    Private Sub butUlozT1X2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butUlozT1X2.Click
        Call SubUloz_JakoT1X2(stVstupniSouborSUREsav)
    End Sub

    ''' <summary>
    ''' The same save routine, but called with an empty name instead of the stored one.
    ''' </summary>
    Private Sub butUlozJakoT1X2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butUlozJakoT1X2.Click
        Call SubUloz_JakoT1X2("")
    End Sub

End Class
