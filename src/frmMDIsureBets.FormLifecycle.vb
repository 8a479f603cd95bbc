Partial Public Class frmMDIsureBets
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mono validates every box when a form closes (.NET only the active one), so the empty odds
    ''' boxes of unused bets would stop every close with a message; each box is validated when it
    ''' is left.
    ''' </summary>
    Public Overrides Function ValidateChildren() As Boolean
        Return True
    End Function

    Private Sub SubMoveResize()
        Dim inWidthToDo_notNeg As Integer
        Dim inHeightToDo_notNeg As Integer
        Dim stDiagnos As String
        Dim stMinHeight As String
        Dim inHeightToUseForResize As Integer
        Dim inSaveTop As Int32

        With frmMDIparent
            ' Negative coordinates are clamped to 0 first, so the shortfalls below are measured
            ' from a visible origin.
            If Me.Left < 0 Then Me.Left = 0
            If Me.Top < 0 Then Me.Top = 0

            If frmMDIparent.boJen1Form Then
            Else

                stDiagnos = "Wi=" & CStr(frmMDIparent.Width) & " MinWi=" & CStr(1004) & " He=" & CStr(frmMDIparent.Height) & " MinHe=" & CStr(483)

                ' A maximized form is restored to Normal only when the parent has room for the
                ' full minimum size in one step. Example: a 1100 x 600 parent gives 76 and 50, so
                ' the form becomes Normal with height 483 at top 0. A 1100 x 540 parent gives -10,
                ' so the form stays maximized.
                If Me.WindowState = FormWindowState.Maximized Then

                    'PokFrm_Win7toXp
                    inWidthToDo_notNeg = frmMDIparent.Width - 1004 - 20
                    inHeightToDo_notNeg = frmMDIparent.Height - 483 - 67

                    If inWidthToDo_notNeg >= 0 And inHeightToDo_notNeg >= 0 Then
                        'OBS 1. ELSE se nedelá, 16.7.2016 nesprávné Me.WindowsState = FormWindowsState.Normal, pouze pokud dovolí plná šírka a výška v jednom kroku.  
                        Me.WindowState = FormWindowState.Normal
                        Me.Height = 483
                        Me.Top = 0
                    End If
                ElseIf Me.WindowState = FormWindowState.Normal Then
                    stDiagnos = "Wi=" & CStr(frmMDIparent.Width) & " MinWi=" & CStr(1004) & " He=" & CStr(frmMDIparent.Height) & " MinHe=" & CStr(483) & "Me.Top=" & CStr(Me.Top) & "Me.Left=" & CStr(Me.Left)

                    ' A form shorter than 483 needs only its own height, so the smaller value is
                    ' used in the height shortfall.
                    stMinHeight = Math.Min(Me.Height, 483)
                    inWidthToDo_notNeg = frmMDIparent.Width - 1004 - 20 - Me.Left
                    inHeightToDo_notNeg = frmMDIparent.Height - stMinHeight - 67 - Me.Top

                    If inWidthToDo_notNeg < 0 Or inHeightToDo_notNeg < 0 Then
                        'Height<60 nesmysl ! Problem max/normal form
                        If inWidthToDo_notNeg < 0 Then
                            ' Width is fixed only by moving the form left, and only when Left
                            ' stays at or above 0. Example: Left 100 with a shortfall of -30 gives
                            ' Left 70 and a shortfall of 0.
                            If (Me.Left + inWidthToDo_notNeg) >= 0 Then
                                Me.Left = Me.Left + inWidthToDo_notNeg
                                inWidthToDo_notNeg = 0
                            End If
                        End If
                        If inHeightToDo_notNeg < 0 Then
                            ' Height is first fixed by moving the form up, which applies only when
                            ' the shortfall is no larger than Top. Example: Top 40 with a
                            ' shortfall of -25 gives Top 15. Top 40 with -40 takes the else
                            ' branch, giving Top 0 and a shortfall of 0. With -100 nothing moves
                            ' here, and the check below maximizes the form.
                            If (Me.Top + inHeightToDo_notNeg) >= 0 Then
                                inSaveTop = Me.Top
                                If Math.Abs(inHeightToDo_notNeg) < inSaveTop Then
                                    'Finish
                                    Me.Top = Me.Top + inHeightToDo_notNeg
                                    inHeightToDo_notNeg = 0
                                Else
                                    'default continue
                                    Me.Top = 0
                                    inHeightToDo_notNeg = inHeightToDo_notNeg + inSaveTop
                                    'resize frm later before postion 
                                    inHeightToUseForResize = Me.Height - 483
                                    If inHeightToUseForResize > 0 AndAlso Math.Abs(inHeightToDo_notNeg) < inHeightToUseForResize Then
                                        Me.Height = Me.Height + inHeightToDo_notNeg
                                        inHeightToDo_notNeg = 0
                                    End If
                                    'resize frm same as position 
                                    inSaveTop = inSaveTop + inHeightToDo_notNeg
                                End If

                            End If
                        End If

                        ' Any shortfall left means the form cannot fit at its minimum size, so it
                        ' is maximized instead.
                        If inWidthToDo_notNeg < 0 Or inHeightToDo_notNeg < 0 Then
                            Me.WindowState = FormWindowState.Maximized
                        End If
                    End If
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Asks only when boZmenaFrm is set. Answering No cancels the close, and Yes closes the form
    ''' without saving.
    ''' </summary>
    Private Sub frmMDIsureBets_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If boZmenaFrm Then
            If MsgBox(FceTextJA("Opustit formulář bez zápisu dat ?") & "??", MsgBoxStyle.YesNo, stTitleSureBets) = MsgBoxResult.No Then
                e.Cancel = True 'Dont say bye bye
            End If
        End If
    End Sub
    Private Sub frmMDIsureBets_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The timer is stopped before any state is cleared, so a later tick cannot see the emptied
        ' inputs.
        Timer1.Enabled = False
        loIdAutExist_EVIS = 0
        stObsahVstupSouboru_VALUtoSURE = ""
        stObsahVstupSouboru_EVIStoSUREexi = ""
        stObsahVstupSouboru_EVIStoSUREnew = ""
        stObsahVstupSouboru_VSTUKOKUtoSURE = ""
        stObsahVstupSouboru_VSTUt1X2toSURE = ""
        stVstupniParam_SURE = ""
        ' Releases both tables that Load creates.
        SubWcTabCmbSaKaParZRUS()
        wcTabCmbBoExPar = Nothing
    End Sub


    ''' <summary>
    ''' Builds a fresh table with InitSR(7, 5, 5) and four AddSR calls, the same count as the four
    ''' outcome rows.
    ''' </summary>
    Private Sub SubWcTabCmbSaKaParINIT()
        wcTabCmbSaKaPar = New wc_PoleSR
        With wcTabCmbSaKaPar
            .InitSR(7, 5, 5)
            .AddSR()
            .AddSR()
            .AddSR()
            .AddSR()

        End With
    End Sub

    Private Sub SubWcTabCmbSaKaParZRUS()
        ' EraseSR sits inside a Try with an empty Catch. A failure there, including a table that
        ' is Nothing, therefore does not stop the form from closing, and the reference is always
        ' cleared afterwards.
        Try
            wcTabCmbSaKaPar.EraseSR()
        Catch ex As Exception
        End Try

        wcTabCmbSaKaPar = Nothing
    End Sub

    ''' <summary>
    ''' The form receives keys typed into its child controls only while KeyPreview is on.
    ''' </summary>
    Private Sub frmMDIsureBets_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves focus to the next tab stop, searching nested controls and wrapping
            ' around. Suppressing the key keeps it from reaching the focused control.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.SuppressKeyPress = True
            e.Handled = True
        End If

        ' Modifiers must equal Control exactly, so Ctrl+Shift+L does not toggle. The first press
        ' hides the file, register, correction and input parts, aligns the totals group's right
        ' edge with grbSazka2's right edge, and shows the tip box. The next press undoes all of
        ' this.
        If e.KeyCode = Keys.L And e.Modifiers = Keys.Control Then
            If (Not boUpravenoProScreen) Then
                ' The original X is saved before the move because the restore branch reads it
                ' back. The flag flips only after the layout has changed.
                Me.inCelkemLeftSav = Me.grbCelkem.Location.X
                Me.grbCelkem.Left = Me.grbSazka2.Left + Me.grbSazka2.Width - Me.grbCelkem.Width
                Me.GroupBoxT1X2.Visible = False
                Me.GroupBoxEVIS.Visible = False
                Me.grbKorVsaz.Visible = False
                Me.lblVstup.Visible = False
                Me.txtVstup.Visible = False
                Me.txtTipVyhratJEN_VKLAD_03.Visible = True
            Else
                Me.grbCelkem.Left = Me.inCelkemLeftSav
                Me.GroupBoxT1X2.Visible = True
                Me.GroupBoxEVIS.Visible = True
                Me.grbKorVsaz.Visible = True
                Me.lblVstup.Visible = True
                Me.txtVstup.Visible = True
                Me.txtTipVyhratJEN_VKLAD_03.Visible = False
            End If

            Me.boUpravenoProScreen = Not Me.boUpravenoProScreen
            e.SuppressKeyPress = True
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Load runs in this order: start the timer, position the form, create the tables, set captions
    ''' from FceTextJA, reset state and row arrays, then zero the stakes and fill the combo boxes.
    ''' Shown then loads the actual input.
    ''' </summary>
    Private Sub frmMDIsureBets_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim stTmp As String
        Dim stKUROTEXT As String

        Timer1.Enabled = True
        Me.ShowIcon = False
        SubMoveResize()
        Call SubWcTabCmbSaKaParINIT()
        wcTabCmbBoExPar = New wc_PoleSR
        ' The channel table is created and erased at once, so it always starts empty.
        wcTabCmbBoExPar.EraseSR()
        stTitleSureBets = FceTextJA("Optimalizace kombinace sázek")
        lblMatchStartDatum.Text = FceTextJA("Začátek zápasu") & " - " & FceTextJA("Datum")
        lblMatchStart.Text = FceTextJA("Čas")
        lblMatchDescr.Text = FceTextJA("Popis zápasu") & ":"
        Me.lblLeague50.Text = FceTextJA("Popis soutěže") & ":"
        cmdStartDnes.Text = FceTextJA("Dnes")
        cmdStartZitra.Text = FceTextJA("Zítra")
        grbKorVsaz.Text = " " & FceTextJA("Korekce vkladů sázek") & " "
        cmdVyrovnat.Text = FceTextJA("Vyrovnat") & " " & FceTextJA("Koef") & "[%]"
        cmdVsazCelkSUMA.Text = FceTextJA("Vsazeno") & " " & FceStr1charToUp(FceTextJA("CELKEM")) & " SUM"
        cmdVsazCelkKOEF.Text = FceTextJA("Vsazeno") & " " & FceStr1charToUp(FceTextJA("CELKEM")) & " * " & FceTextJA("Koef").ToUpper
        GroupBoxT1X2.Text = " " & FceTextJA("Soubor") & " *.1X2 : "
        butNactiT1X2.Text = FceTextJA("Načti")
        butUlozT1X2.Text = FceTextJA("Ulož")
        butUlozJakoT1X2.Text = FceTextJA("Ulož") & " " & FceTextJA("Jako NOVÝ")

        stTmp = FceTextJA("Evidence sázek")
        ' A register caption longer than 16 characters is used bare. A shorter one is padded with
        ' spaces and followed by " : ".
        If stTmp.Length > 16 Then
            GroupBoxEVIS.Text = stTmp
        Else
            GroupBoxEVIS.Text = " " & stTmp & " : "
        End If
        butUlozEVIS.Text = FceTextJA("Ulož")
        butUlozJakoEVIS.Text = FceTextJA("Ulož") & " " & FceTextJA("Jako NOVÝ")
        lblVstup.Text = FceTextJA("Vstup") & " :"
        lblCelkVsazEurCom.Text = FceTextJA("Vsazeno") & "[Eur]"
        lblCelkVyhraEurCom.Text = FceStr1charToUp(FceTextJA("VÝHRA")) & "[Eur]"
        lblCelkKoefZlodCom.Text = FceTextJA("Koeficient") & "   " & FceTextJA("Návratnost").ToUpper & "[%]"

        stKUROTEXT = FceStr1charToUp(FceTextJA("kurz"))
        lblKurz0.Text = stKUROTEXT
        lblKurz1.Text = stKUROTEXT
        lblKurz2.Text = stKUROTEXT
        lblKurz3.Text = stKUROTEXT
        ' The four odds labels are narrowed to 32 pixels only when the odds caption starts with
        ' "P".
        If Mid(stKUROTEXT, 1, 1) = "P" Then
            lblKurz0.Width = 32
            lblKurz1.Width = 32
            lblKurz2.Width = 32
            lblKurz3.Width = 32
        End If


        stTmp = FceTextJA("Bonusy") + ", Free, " + FceTextJA("Další") + ", ... : "
        lblBonusyFreeB0.Text = stTmp
        lblBonusyFreeB1.Text = stTmp
        lblBonusyFreeB2.Text = stTmp
        lblBonusyFreeB3.Text = stTmp

        stTmp = FceTextJA("Vsazeno")
        lblVsazenoVto0.Text = stTmp
        lblVsazenoVto1.Text = stTmp
        lblVsazenoVto2.Text = stTmp
        lblVsazenoVto3.Text = stTmp

        stTmp = FceStr1charToUp(FceTextJA("VÝHRA"))
        lblVyhraVto0.Text = stTmp
        lblVyhraVto1.Text = stTmp
        lblVyhraVto2.Text = stTmp
        lblVyhraVto3.Text = stTmp

        stTmp = FceStr1charToUp(FceTextJA("VÝHRA")) & "[Eur]"
        lblVyhrEur0.Text = stTmp
        lblVyhrEur1.Text = stTmp
        lblVyhrEur2.Text = stTmp
        lblVyhrEur3.Text = stTmp

        stTmp = FceTextJA("Koef") & "[%]"
        lblKoeZloSaKa0.Text = stTmp
        lblKoeZloSaKa1.Text = stTmp
        lblKoeZloSaKa2.Text = stTmp
        lblKoeZloSaKa3.Text = stTmp

        ' KOKU mode stays in effect unless Shown finds another input.
        enSUBErezimAkt = enSUBErezim.enSUBErezKOKU 'default label 
        boUlozenaKombT1X2 = False
        boUlozenaKombEVIS = False
        Me.boFormNaplnen = False
        Me.boUpravenoProScreen = False
        boDesCisKOEF = False
        boDesCisSUMA = False

        ' Every row starts with the same values, -1, -999, -999 and False, before any combination
        ' is loaded.
        For i = 0 To 3
            arTypKurZakl(i) = -1
            arPoslBook(i) = -999
            arPoslExch(i) = -999
            arJeTo1_Book03(i) = False
        Next
        txtVstup.Text = ""
        stVstupniSouborSUREsav = ""

        stTmp = FceStr1charToUp(FceTextJA("vklad")) & " " & FceTextJA("CELKEM") 'dlouhé "vklad CELKEM"
        ' IIf picks the padding: a caption over 15 characters gets one space, and a shorter one
        ' gets six. Example: a 12-character caption yields the caption, six spaces, the value of
        ' reDefaultCelkVklad and " EUR".
        cmdDefault.Text = stTmp & IIf(stTmp.Length > 15, " ", "      ") & reDefaultCelkVklad & " EUR"

        ' Stakes are zeroed before the month and channel lists are filled.
        SubNulVsazMe_VsazMeVtoOld_0123()
        SubInitKomplFrmSureBets()

        ' The tip box stays hidden until Ctrl+L shows it.
        txtTipVyhratJEN_VKLAD_03.Visible = False
    End Sub
    ''' <summary>
    ''' Inputs are checked in a fixed priority: value content, existing register entry, new register
    ''' entry, KOKU content, .1X2 content, and finally a .1X2 path. Only the first non-empty one is
    ''' used. Each branch sets the mode, the saved flags, the change flag and the input caption,
    ''' loads through FceNacti_Click, adjusts the stakes, and refreshes the display.
    ''' </summary>
    Private Sub frmMDIsureBets_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim stTAK As String

        stTAK = ""
        ' The tip table is rebuilt on every show, with an empty stTAK.
        Call SubTabTipZRUS()
        Call SubTabTipINIT(stTAK)

        ' Unsaved inputs such as this one start marked as changed, and their stakes are spread
        ' from the default total by SubDefaultEurSumToMe. Branches that load a stored combination
        ' call SubKorigVsazKOEF(1, 0, 0) instead.
        If stObsahVstupSouboru_VALUtoSURE <> "" Then
            enSUBErezimAkt = enSUBErezim.enSUBErezVABE
            boUlozenaKombT1X2 = False
            boUlozenaKombEVIS = False
            boZmenaFrm = True
            txtVstup.Text = "VALU" & " - " & FceTextJA("Výhodné sázky")
            FceNacti_Click("", stObsahVstupSouboru_VALUtoSURE, False)
            SubDefaultEurSumToMe(reDefaultCelkVklad, False)
            SubKorigujVsazMeToEur(True)
            SubZobAktSta()
        ElseIf stObsahVstupSouboru_EVIStoSUREexi <> "" Then
            ' An existing register entry counts as saved in the register and unchanged. Save in
            ' the register therefore appears only after an edit.
            enSUBErezimAkt = enSUBErezim.enSUBErezEVISexi
            boUlozenaKombT1X2 = False
            boUlozenaKombEVIS = True
            boZmenaFrm = False
            txtVstup.Text = "EVID" & " - " & FceTextJA("Evidence sázek")
            FceNacti_Click("", stObsahVstupSouboru_EVIStoSUREexi, False)
            SubKorigVsazKOEF(1, 0, 0)
            SubKorigujVsazMeToEur(True)
            SubZobAktSta()
        ElseIf stObsahVstupSouboru_EVIStoSUREnew <> "" Then
            enSUBErezimAkt = enSUBErezim.enSUBErezEVISnew
            boUlozenaKombT1X2 = False
            boUlozenaKombEVIS = False
            boZmenaFrm = True
            txtVstup.Text = "EVID" & " - " & FceTextJA("Nová kombinace sázek")
            FceNacti_Click("", stObsahVstupSouboru_EVIStoSUREnew, False)
            SubKorigVsazKOEF(1, 0, 0)
            SubKorigujVsazMeToEur(True)
            SubZobAktSta()
        ElseIf stObsahVstupSouboru_VSTUKOKUtoSURE <> "" Then
            enSUBErezimAkt = enSUBErezim.enSUBErezKOKU
            boUlozenaKombT1X2 = False
            boUlozenaKombEVIS = False
            boZmenaFrm = True
            txtVstup.Text = "SURE" & " - " & FceTextJA("Jisté sázky")
            FceNacti_Click("", stObsahVstupSouboru_VSTUKOKUtoSURE, False)
            SubDefaultEurSumToMe(reDefaultCelkVklad, False)
            SubKorigujVsazMeToEur(True)
            SubZobAktSta()
        ElseIf stObsahVstupSouboru_VSTUt1X2toSURE <> "" Then
            enSUBErezimAkt = enSUBErezim.enSUBErezT1X2
            boUlozenaKombT1X2 = True
            boUlozenaKombEVIS = False
            boZmenaFrm = False
            ' The path is moved out of the public slot so a later show cannot pick it again. Here
            ' the content is passed directly to FceNacti_Click, and the path is only displayed.
            stVstupniSouborSUREsav = stVstupniSouborSURE
            stVstupniSouborSURE = ""
            txtVstup.Text = stVstupniSouborSUREsav
            FceNacti_Click("", stObsahVstupSouboru_VSTUt1X2toSURE, False)
            SubKorigVsazKOEF(1, 0, 0)
            SubKorigujVsazMeToEur(True)
            SubZobAktSta()
        ElseIf FceFileSpecSure1X2ok(stVstupniSouborSURE) Then
            enSUBErezimAkt = enSUBErezim.enSUBErezT1X2
            boUlozenaKombT1X2 = True
            boUlozenaKombEVIS = False
            boZmenaFrm = False
            stVstupniSouborSUREsav = stVstupniSouborSURE
            stVstupniSouborSURE = ""
            txtVstup.Text = stVstupniSouborSUREsav
            FceNacti_Click(stVstupniSouborSUREsav, "", False)
            SubKorigVsazKOEF(1, 0, 0)
            SubKorigujVsazMeToEur(True)
            SubZobAktSta()
        End If
        ' Button visibility is set before boFormNaplnen becomes True.
        SubAktuZobrTlac()
        boFormNaplnen = True

        ' The form is cascaded from the parent's bottom-right corner by the suffix of its Name.
        ' Suffixes "-1" to "3" give margins from 21 to 101 in steps of 20, used by Left, and
        ' height margins from 133 to 213, used by Top. Any other suffix leaves both margins at 0.
        ' Example: parent Left 0 and Width 1300 with form Width 1004 and suffix "1" gives
        ' Left = 1300 - 1004 - 61 = 235.
        Me.WindowState = FormWindowState.Normal
        Dim stTmp As String
        Dim iMargin As Integer
        Dim iMarginH As Integer
        stTmp = Trim(Replace(Me.Name, "frmMDIsureBets", ""))
        Select Case stTmp
            Case "-1"
                iMargin = 21
                iMarginH = 133
            Case "0"
                iMargin = 41
                iMarginH = 153
            Case "1"
                iMargin = 61
                iMarginH = 173
            Case "2"
                iMargin = 81
                iMarginH = 193
            Case "3"
                iMargin = 101
                iMarginH = 213
        End Select
        Me.Left = frmMDIparent.Left + frmMDIparent.Width - Me.Width - iMargin
        Me.Top = frmMDIparent.Top + frmMDIparent.Height - Me.Height - iMarginH
    End Sub

    ''' <summary>
    ''' GetExtension returns the extension with its dot, and UCase makes ".1x2" match as well. A
    ''' path without an extension gives False.
    ''' </summary>
    Private Function FceFileSpecSure1X2ok(ByVal stSPEC As String) As Boolean
        Dim stEXTENS As String

        stEXTENS = System.IO.Path.GetExtension(stSPEC)

        FceFileSpecSure1X2ok = (UCase(stEXTENS) = ".1X2")
    End Function
    ''' <summary>
    ''' Plain Save is shown only for a combination that is already stored in that place and has
    ''' changed since. Both Save As buttons are always visible, and Load is hidden only in VABE
    ''' mode.
    ''' </summary>
    Private Sub SubAktuZobrTlac()
        Select Case enSUBErezimAkt
            Case enSUBErezim.enSUBErezVABE
                butNactiT1X2.Visible = False
                butUlozT1X2.Visible = boUlozenaKombT1X2 And boZmenaFrm
                butUlozJakoT1X2.Visible = True
                butUlozEVIS.Visible = boUlozenaKombEVIS And boZmenaFrm
                butUlozJakoEVIS.Visible = True

            Case enSUBErezim.enSUBErezKOKU
                butNactiT1X2.Visible = True
                butUlozT1X2.Visible = boUlozenaKombT1X2 And boZmenaFrm
                butUlozJakoT1X2.Visible = True
                butUlozEVIS.Visible = boUlozenaKombEVIS And boZmenaFrm
                butUlozJakoEVIS.Visible = True

            Case enSUBErezim.enSUBErezT1X2
                butNactiT1X2.Visible = True
                butUlozT1X2.Visible = boUlozenaKombT1X2 And boZmenaFrm
                butUlozJakoT1X2.Visible = True
                butUlozEVIS.Visible = boUlozenaKombEVIS And boZmenaFrm
                butUlozJakoEVIS.Visible = True
            Case Else
                butNactiT1X2.Visible = True
                butUlozT1X2.Visible = boUlozenaKombT1X2 And boZmenaFrm
                butUlozJakoT1X2.Visible = True
                butUlozEVIS.Visible = boUlozenaKombEVIS And boZmenaFrm
                butUlozJakoEVIS.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Month abbreviations are chosen by enJazykAkt and added January to December, so index 0 is
    ''' January. The four channel lists are filled afterwards.
    ''' </summary>
    Private Sub SubInitKomplFrmSureBets()
        With cmbMatchStartDatMes.Items
            .Clear()
            If enJazykAkt = enJazyk.enJazykCZ Then
                .Add(" " & "Led")
                .Add(" " & "Úno")
                .Add(" " & "Bře")
                .Add(" " & "Dub")
                .Add(" " & "Kvě")
                .Add(" " & "Čen")
                .Add(" " & "Čec")
                .Add(" " & "Srp")
                .Add(" " & "Zář")
                .Add(" " & "Říj")
                .Add(" " & "Lis")
                .Add(" " & "Pro")
            Else
                .Add(" " & "Jan")
                .Add(" " & "Feb")
                .Add(" " & "Mar")
                .Add(" " & "Apr")
                .Add(" " & "Mai")
                .Add(" " & "Jun")
                .Add(" " & "Jul")
                .Add(" " & "Aug")
                .Add(" " & "Sep")
                .Add(" " & "Oct")
                .Add(" " & "Nov")
                .Add(" " & "Dec")
            End If
        End With
        Call SubInitCmbBoEx(cmbBoEx0)
        Call SubInitCmbBoEx(cmbBoEx1)
        Call SubInitCmbBoEx(cmbBoEx2)
        Call SubInitCmbBoEx(cmbBoEx3)
    End Sub
    ''' <summary>
    ''' Lists the exchanges 0 to inIndExchanMax first and then the bookmakers inIndBookmaMin to
    ''' inIndBookmaMax, each item prefixed with a space. It then selects the first item and copies
    ''' that item into Text.
    ''' </summary>
    Private Sub SubInitCmbBoEx(ByVal cmbBOEX As ComboBox)
        Dim i As Integer

        With cmbBOEX
            .Items.Clear()
            For i = 0 To inIndExchanMax
                .Items.Add(" " & FceSazKanNazZkr5(CShort(i)))
            Next
            For i = inIndBookmaMin To inIndBookmaMax
                .Items.Add(" " & FceSazKanNazZkr5(CShort(i)))
            Next
            .SelectedIndex = 0
            .Text = CStr(.SelectedItem)
        End With
    End Sub

    ''' <summary>
    ''' Returns the caller's current value through LPad with a width of 7, then decrements the
    ''' caller's variable through ByRef. Example: 5 yields LPad(5, 7) and leaves the variable at 4,
    ''' so repeated calls give descending values.
    ''' </summary>
    Private Function FceTridSnizCislo(ByRef shAKT_VETA As Short) As String
        FceTridSnizCislo = LPad(shAKT_VETA, 7 - 1 + 1)
        shAKT_VETA = shAKT_VETA - 1
    End Function

End Class
