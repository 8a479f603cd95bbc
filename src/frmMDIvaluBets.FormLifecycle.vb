Partial Public Class frmMDIvaluBets
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The timer reruns the fit check at intervals, so the form also reacts to size changes of
    ''' frmMDIparent that raise none of its own Move or Resize events.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Call SubMoveResize()
    End Sub

    Private Sub frmMDIvaluBets_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Call SubMoveResize()
    End Sub

    Private Sub frmMDIvaluBets_Move(sender As Object, e As EventArgs) Handles Me.Move
        Call SubMoveResize()
    End Sub

    ''' <summary>
    ''' Treats 1004 by 605 as the form's working size, and 20 horizontally and 64 vertically as the
    ''' margin inside frmMDIparent. A negative inROVpa or inROVso is how far the form overflows the
    ''' parent on that axis.
    ''' </summary>
    Private Sub SubMoveResize()
        Dim inROVpa, inROVso As Integer
        Dim stINFO, stHeight As String
        With frmMDIparent
            ' Negative coordinates are clamped first, so the later sums start from a form that is
            ' at or right of and below the parent's origin.
            If (Me.Left < 0) Then Me.Left = 0
            If (Me.Top < 0) Then Me.Top = 0
            ' When frmMDIparent.boJen1Form is set, only the clamping above applies and the fit
            ' logic is skipped.
            If (frmMDIparent.boJen1Form) = True Then Return '=> zakončím

            stINFO = "Wi=" & .Width & " MinWi=" & 1004 & " He=" & .Height & " MinHe=" & 605
            If (WindowState = FormWindowState.Maximized) Then
                ' A maximized form goes back to normal once the parent has room for the full size.
                ' For example, a 1280 by 800 parent gives 1280-1024=256 and 800-669=131, both
                ' non-negative, so the form is restored at height 605 and top 0.
                inROVpa = .Width - 1004 - 20 : inROVso = .Height - 605 - 64
                If (inROVpa >= 0) And (inROVso >= 0) Then
                    WindowState = FormWindowState.Normal : Me.Height = 605 : Me.Top = 0
                End If
            ElseIf (WindowState = FormWindowState.Normal) Then
                stINFO = "Wi=" & .Width & " MinWi=" & 1004 & " He=" & .Height & " MinHe=" & 605 _
                                             & "Me.Top=" & Me.Top & "Me.Left=" & Me.Left
                ' A form taller than 605 is counted as 605 here, so extra height alone never
                ' counts as overflow.
                stHeight = Math.Min(Me.Height, 605)
                ' Measures the room left to the right and below the form. For example, a parent
                ' 1100 wide with Left 100 gives 1100-1024-100 = -24, which means 24 pixels too far
                ' right.
                inROVpa = .Width - 1004 - 20 - Me.Left : inROVso = .Height - stHeight - 64 - Me.Top
                If (inROVpa < 0) Or (inROVso < 0) Then
                    ' The single-line If also guards the reset of inROVpa. The form shifts left
                    ' only when that keeps Left at or above 0; in the example above, Left becomes
                    ' 76.
                    If (inROVpa < 0) And (Me.Left + inROVpa >= 0) Then Me.Left = Me.Left + inROVpa : inROVpa = 0
                    ' The vertical overflow is handled only when moving up by it keeps Top at or
                    ' above 0.
                    If (inROVso < 0) And (Me.Top + inROVso >= 0) Then
                        Dim toppa, hpa As Integer
                        toppa = Me.Top
                        ' When the form sits lower than the overflow, moving it up absorbs all of
                        ' it. For example, a parent 700 high with Top 50 and height 605 gives
                        ' 700-605-64-50 = -19, so Top becomes 31.
                        If (Math.Abs(inROVso) < toppa) Then
                            Me.Top = Me.Top + inROVso : inROVso = 0
                        Else
                            ' Otherwise the form goes to the top, and the distance it moved is
                            ' taken off the overflow.
                            Me.Top = 0 : inROVso = inROVso + toppa
                            hpa = Me.Height - 605
                            If (hpa > 0) Then
                                ' The height shrinks only when the form is taller than 605 and the
                                ' remaining overflow is smaller than that extra height.
                                If (Math.Abs(inROVso) < hpa) Then Me.Height = Me.Height + inROVso : inROVso = 0
                            End If
                            toppa = toppa + inROVso
                        End If
                    End If
                    ' Any overflow that moving could not remove makes the form maximized. The
                    ' maximized branch above restores it once the parent is large enough again.
                    If (inROVpa < 0) Or (inROVso < 0) Then WindowState = FormWindowState.Maximized
                End If
            End If
        End With
    End Sub

    Private Sub frmMDIvaluBets_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Stopping the timer ends the periodic SubMoveResize calls once the form is closed.
        Timer1.Enabled = False
    End Sub

    Private Sub frmMDIvaluBets_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The timer is started before the first fit check, so placement is corrected from the
        ' moment the form loads.
        Timer1.Enabled = True : Me.ShowIcon = False
        SubMoveResize()

        ' One translated and capitalized word for odds is reused as the label of every odds field
        ' in all eight combinations.
        Dim stROZCHINID As String = FceStr1charToUp(FceTextJA("kurz"))
        ' stTitleValuBets is not a control on this form; it stores the translated form title for
        ' code outside this handler.
        stTitleValuBets = FceTextJA("Formulář") & " : " & (FceTextJA("Výhodné sázky")).ToUpper
        '***
        GroupBoxIN.Text = " " & FceTextJA("Základní typ kurzu") & " + " & FceTextJA("Hodnota kurzu") & " "
        labZaklTypKurzu.Text = FceTextJA("Typ kurzu") & " : " : lblZaklHodnKurzu.Text = FceTextJA("Hodnota kurzu") & " : "
        '***
        GroupBoxBAC.Text = " " & FceTextJA("Sázkařská burza") & " (" & FceTextJA("PŘIJMOUT") & " = BACK)"
        labKurzBAC.Text = stROZCHINID : labProcKomisBAC.Text = FceTextJA("% komis")
        '***
        GroupBoxLAY.Text = " " & FceTextJA("Sázkařská burza") & " (" & FceTextJA("NABÍDNOUT") & " = LAY)"
        labKurzLAY.Text = stROZCHINID : labProcKomisLAY.Text = FceTextJA("% komis")
        '***
        butNacti.Text = FceTextJA("Načti")
        butUloz.Text = FceTextJA("Ulož")
        butNuluj.Text = FceTextJA("Nuluj")
        '***
        With GroupBox0
            .Text = " " & FceStr1charToUp(FceTextJA("kombinace")) & " 0 "
            labKurz0a.Text = stROZCHINID : labKurz0b.Text = stROZCHINID : labKurz0c.Text = stROZCHINID
            labKomis0a.Text = FceTextJA("% komis") : labKomis0b.Text = FceTextJA("% komis") : labKomis0c.Text = FceTextJA("% komis")
            labCistyKurz0.Text = FceTextJA("Čistý kurz") & " " & FceTextJA("CELKEM")
            butCalcVkla0.Text = FceTextJA("Kalkulátor vkladů")
        End With
        '***
        With GroupBox1
            .Text = " " & FceStr1charToUp(FceTextJA("kombinace")) & " 1 "
            labKurz1a.Text = stROZCHINID : labKurz1b.Text = stROZCHINID : labKurz1c.Text = stROZCHINID
            labKomis1a.Text = FceTextJA("% komis") : labKomis1b.Text = FceTextJA("% komis") : labKomis1c.Text = FceTextJA("% komis")
            labCistyKurz1.Text = FceTextJA("Čistý kurz") & " " & FceTextJA("CELKEM")
            butCalcVkla1.Text = FceTextJA("Kalkulátor vkladů")
        End With
        '***
        With GroupBox2
            .Text = " " & FceStr1charToUp(FceTextJA("kombinace")) & " 2 "
            labKurz2a.Text = stROZCHINID : labKurz2b.Text = stROZCHINID : labKurz2c.Text = stROZCHINID
            labKomis2a.Text = FceTextJA("% komis") : labKomis2b.Text = FceTextJA("% komis") : labKomis2c.Text = FceTextJA("% komis")
            labCistyKurz2.Text = FceTextJA("Čistý kurz") & " " & FceTextJA("CELKEM")
            butCalcVkla2.Text = FceTextJA("Kalkulátor vkladů")
        End With
        '***
        With GroupBox3
            .Text = " " & FceStr1charToUp(FceTextJA("kombinace")) & " 3 "
            labKurz3a.Text = stROZCHINID : labKurz3b.Text = stROZCHINID : labKurz3c.Text = stROZCHINID
            labKomis3a.Text = FceTextJA("% komis") : labKomis3b.Text = FceTextJA("% komis") : labKomis3c.Text = FceTextJA("% komis")
            labCistyKurz3.Text = FceTextJA("Čistý kurz") & " " & FceTextJA("CELKEM")
            butCalcVkla3.Text = FceTextJA("Kalkulátor vkladů")
        End With
        '***
        With GroupBox4
            .Text = " " & FceStr1charToUp(FceTextJA("kombinace")) & " 4 "
            labKurz4a.Text = stROZCHINID : labKurz4b.Text = stROZCHINID : labKurz4c.Text = stROZCHINID
            labKomis4a.Text = FceTextJA("% komis") : labKomis4b.Text = FceTextJA("% komis") : labKomis4c.Text = FceTextJA("% komis")
            labCistyKurz4.Text = FceTextJA("Čistý kurz") & " " & FceTextJA("CELKEM")
            butCalcVkla4.Text = FceTextJA("Kalkulátor vkladů")
        End With
        '***
        With GroupBox5
            .Text = " " & FceStr1charToUp(FceTextJA("kombinace")) & " 5 "
            labKurz5a.Text = stROZCHINID : labKurz5b.Text = stROZCHINID : labKurz5c.Text = stROZCHINID
            labKomis5a.Text = FceTextJA("% komis") : labKomis5b.Text = FceTextJA("% komis") : labKomis5c.Text = FceTextJA("% komis")
            labCistyKurz5.Text = FceTextJA("Čistý kurz") & " " & FceTextJA("CELKEM")
            butCalcVkla5.Text = FceTextJA("Kalkulátor vkladů")
        End With
        '***
        With GroupBox6
            .Text = " " & FceStr1charToUp(FceTextJA("kombinace")) & " 6 "
            labKurz6a.Text = stROZCHINID : labKurz6b.Text = stROZCHINID : labKurz6c.Text = stROZCHINID
            labKomis6a.Text = FceTextJA("% komis") : labKomis6b.Text = FceTextJA("% komis") : labKomis6c.Text = FceTextJA("% komis")
            labCistyKurz6.Text = FceTextJA("Čistý kurz") & " " & FceTextJA("CELKEM")
            butCalcVkla6.Text = FceTextJA("Kalkulátor vkladů")
        End With
        '***
        With GroupBox7
            .Text = " " & FceStr1charToUp(FceTextJA("kombinace")) & " 7 "
            labKurz7a.Text = stROZCHINID : labKurz7b.Text = stROZCHINID : labKurz7c.Text = stROZCHINID
            labKomis7a.Text = FceTextJA("% komis") : labKomis7b.Text = FceTextJA("% komis") : labKomis7c.Text = FceTextJA("% komis")
            labCistyKurz7.Text = FceTextJA("Čistý kurz") & " " & FceTextJA("CELKEM")
            butCalcVkla7.Text = FceTextJA("Kalkulátor vkladů")
        End With

        Dim stTextOUT As String = "" '=> dummy
        ' Reads saved settings through SubKombTypSaz in LOAD_of_IniFile mode. The text it returns
        ' in stTextOUT is not used here.
        Call SubKombTypSaz(enSubKombTypSaz_Rezim.LOAD_of_IniFile, -1, False, True, True, True, enEXCH01nA_Nabidky_BLtyp.obojí, 0, ENtk.neurceno _
                           , ENtk.neurceno _
                           , ENtk.neurceno _
                           , ENtk.neurceno _
                           , stTextOUT)
        ' The form is marked as not filled and the previous base odds type is cleared before the
        ' combo boxes are refilled. boFormNaplnen becomes True only in the Shown handler.
        boFormNaplnen = False : stZaklTypKurzuOld = ""
        Call SubInitKomplFrmValuBets()
    End Sub

    Private Sub frmMDIvaluBets_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Saved input is loaded only after the window is shown, which is after Load has created
        ' every combo item that the values may need.
        Call SubNacti_Click(stVstupniSouborVALU, False)
        boFormNaplnen = True
    End Sub

    ''' <summary>
    ''' The two exchange commission boxes default to their first item and all combination boxes
    ''' default to their last.
    ''' </summary>
    Private Sub SubInitKomplFrmValuBets()
        Call SubNaplnComboboxZaklTypKurzu(cmbZaklTypKurzu, False, False, False)
        '***
        Call SubInitCmbProcKomis(cmbProcKomisBAC, True) : Call SubInitCmbProcKomis(cmbProcKomisLAY, True)
        '***
        Call SubInitCmbProcKomis(cmbKomis0a) : Call SubInitCmbProcKomis(cmbKomis0b) : Call SubInitCmbProcKomis(cmbKomis0c)
        Call SubInitCmbProcKomis(cmbKomis1a) : Call SubInitCmbProcKomis(cmbKomis1b) : Call SubInitCmbProcKomis(cmbKomis1c)
        Call SubInitCmbProcKomis(cmbKomis2a) : Call SubInitCmbProcKomis(cmbKomis2b) : Call SubInitCmbProcKomis(cmbKomis2c)
        Call SubInitCmbProcKomis(cmbKomis3a) : Call SubInitCmbProcKomis(cmbKomis3b) : Call SubInitCmbProcKomis(cmbKomis3c)
        Call SubInitCmbProcKomis(cmbKomis4a) : Call SubInitCmbProcKomis(cmbKomis4b) : Call SubInitCmbProcKomis(cmbKomis4c)
        Call SubInitCmbProcKomis(cmbKomis5a) : Call SubInitCmbProcKomis(cmbKomis5b) : Call SubInitCmbProcKomis(cmbKomis5c)
        Call SubInitCmbProcKomis(cmbKomis6a) : Call SubInitCmbProcKomis(cmbKomis6b) : Call SubInitCmbProcKomis(cmbKomis6c)
        Call SubInitCmbProcKomis(cmbKomis7a) : Call SubInitCmbProcKomis(cmbKomis7b) : Call SubInitCmbProcKomis(cmbKomis7c)
    End Sub

    ''' <summary>
    ''' Each box gets seven items, from 5 down to 4 in steps of 0.2 plus a final 0. Each value is
    ''' formatted by FceNumToStr3N and given a leading space.
    ''' </summary>
    Private Sub SubInitCmbProcKomis(ByVal cmbPROC_KOMIS As ComboBox, Optional ByVal boDefault500 As Boolean = False)
        With cmbPROC_KOMIS
            .Items.Clear() : .Items.Add(" " & FceNumToStr3N(5.0000000000001)) : .Items.Add(" " & FceNumToStr3N(4.8000000000001)) : .Items.Add(" " & FceNumToStr3N(4.6000000000001))
            .Items.Add(" " & FceNumToStr3N(4.4000000000001)) : .Items.Add(" " & FceNumToStr3N(4.2000000000001)) : .Items.Add(" " & FceNumToStr3N(4.0000000000001))
            .Items.Add(" " & FceNumToStr3N(0))
            ' Index 0 is the 5 item and the last index is the 0 item, so combination boxes start
            ' with no commission.
            If boDefault500 = True Then .SelectedIndex = 0 Else .SelectedIndex = .Items.Count - 1
            ' Copying the selected item into Text makes the box's text match its selection right
            ' away.
            .Text = .SelectedItem
        End With
    End Sub
End Class
