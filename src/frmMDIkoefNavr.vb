Imports System.IO      'kvuli file...

''' <summary>
''' Holds nine identical rows, Panel_0 to Panel_8. Each row has an odds box, a spinner, a type
''' selector, an editable fee combo and three small colour panels (L, P, Z). Many helpers find a
''' row's controls by building Name strings from its index, so the designer names must keep that
''' pattern. Edits set the result label to "----", and SubVypoctiZobrKoefNavr writes a figure again.
''' Rows are saved to and read from text files in the stAdr_Juic folder, and a file named in
''' stVstupniSouborJUIC is loaded once the form is shown.
''' </summary>
Public Class frmMDIkoefNavr
    'promenne pro predani parametru MDI formulari ze starsiho formulare - ZATIM automatich. (Public, Public Shared, Friend - lze prebirat z jine instance, jiz off formulare)
    Public stVstupniParam_JUIC, stVstupniSouborJUIC As String
    'promenne pro prevod retezcu z nastaveni jazykovych mutaci
    Private stTitleKoefNavr As String

#Region "Init, Resize, ..."
    ''' <summary>
    ''' Timer1 is enabled in Load and disabled in FormClosed. No Interval is set in the designer, so
    ''' it ticks at the Windows Forms default of 100 ms. The fit check below therefore repeats even
    ''' when this form itself is not moved or resized, for example after the parent's size changes.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        SubMoveResize()
    End Sub
    Private Sub frmMDIkoefNavr_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        SubMoveResize()
    End Sub
    Private Sub frmMDIkoefNavr_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Move
        SubMoveResize()
    End Sub
    ''' <summary>
    ''' Keeps this form inside frmMDIparent. It tries to fit the form's minimum size of 514 by 420
    ''' (the designer's MinimumSize), plus fixed margins of 20 and 64, into the parent's Width and
    ''' Height. It first moves the form left or up, and maximizes it only when moving is not enough;
    ''' a maximized form is restored once the parent has room again. Setting Left, Top, Height or
    ''' WindowState here raises Move or Resize, which calls this method again.
    ''' </summary>
    Private Sub SubMoveResize()
        'korekce priliz velkeho zmenseni => Left, Top
        If Me.Left < 0 Then Me.Left = 0
        ' Negative coordinates are clamped first, so the shift arithmetic below starts from a
        ' position at or right of and below the parent's origin.
        If Me.Top < 0 Then Me.Top = 0

        'parent
        With frmMDIparent
            ' When the parent's boJen1Form flag is set, only the clamping above applies.
            If frmMDIparent.boJen1Form Then Exit Sub

            Dim inPrirW, inPrirH As Integer

            Dim stTXT, stTXT2 As String
            Dim inPrirTSEL, inZmenTSEL, inZmenTSEL_NEW As Integer
            stTXT = "Wi=" & .Width & " MinWi=" & 514 & " He=" & .Height & " MinHe=" & 420
            ' inPrirW and inPrirH are the spare room left in the parent; a negative value is the
            ' number of pixels by which the form overhangs.
            If Me.WindowState = FormWindowState.Maximized Then
                'pokud minimal. velikost, tak prizp na norm. velikost
                inPrirW = .Width - 514 - 20
                inPrirH = .Height - 420 - 64
                ' Example: a parent of 800 by 600 gives 800-514-20 = 266 and 600-420-64 = 116.
                ' Both are non-negative, so the form is restored to normal at height 420 and
                ' placed at the top.
                If inPrirW >= 0 And inPrirH >= 0 Then
                    Me.WindowState = FormWindowState.Normal
                    Me.Height = 420
                    Me.Top = 0
                End If
            ElseIf Me.WindowState = FormWindowState.Normal Then
                stTXT = "Wi=" & .Width & " MinWi=" & 514 & " He=" & .Height & " MinHe=" & 420 & "Me.Top=" & Me.Top & "Me.Left=" & Me.Left
                'mensi velikost => musim zkontrolovat, jestli prizpusobit
                stTXT2 = Math.Min(Me.Height, 420)
                ' Here the form's own position also counts. Example: parent width 1000 with Left
                ' 500 gives 1000-514-20-500 = -34, an overhang of 34 pixels on the right.
                inPrirW = .Width - 514 - 20 - Me.Left
                ' Only the height up to 420 is counted, so a taller form is judged as if it had
                ' the minimum height.
                inPrirH = .Height - stTXT2 - 64 - Me.Top
                If inPrirW < 0 Or inPrirH < 0 Then
                    ' Continuing the example, 500-34 = 466 is still non-negative, so the form
                    ' slides left to 466 and the width shortfall is cleared.
                    If inPrirW < 0 And Me.Left + inPrirW >= 0 Then
                        'lze ysunout okno vpravo
                        Me.Left = Me.Left + inPrirW
                        inPrirW = 0
                    End If
                    ' The vertical case works the same way. A parent height of 600, form height
                    ' 420 and Top 200 give 600-420-64-200 = -84, and 200-84 = 116 is allowed.
                    If inPrirH < 0 And Me.Top + inPrirH >= 0 Then
                        'lze ysunout okno dolu
                        inZmenTSEL = Me.Top
                        ' If the overhang is smaller than Top, moving up is enough; in the example
                        ' Top becomes 116.
                        If Math.Abs(inPrirH) < inZmenTSEL Then
                            'uz jen posun
                            Me.Top = Me.Top + inPrirH
                            inPrirH = 0
                        Else
                            ' Otherwise the form goes to the top and the shortfall is reduced by
                            ' the old Top. Whatever remains is taken from the height, but only if
                            ' the form is taller than 420 by more than that remainder.
                            Me.Top = 0
                            inPrirH = inPrirH + inZmenTSEL
                            'pokud je jeste k dispozici, tak zvetsit
                            inZmenTSEL_NEW = Me.Height - 420
                            If inZmenTSEL_NEW > 0 AndAlso Math.Abs(inPrirH) < inZmenTSEL_NEW Then
                                Me.Height = Me.Height + inPrirH
                                inPrirH = 0
                            End If
                            inZmenTSEL = inZmenTSEL + inPrirH

                        End If
                    End If
                    ' Any overhang left after both moves is handled by maximizing. The Maximized
                    ' branch above restores the normal size once the parent is large enough.
                    If inPrirW < 0 Or inPrirH < 0 Then
                        'se zmensi pro vyplnit pouze skutec. plochu
                        Me.WindowState = FormWindowState.Maximized

                    End If
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Stops the fit checks so Timer1 no longer calls SubMoveResize for a closed form.
    ''' </summary>
    Private Sub frmMDIkoefNavr_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' Runs before Shown. It localizes the texts and fills every row's selector and fee combo.
    ''' SubNacti_Click, called from Shown, needs these lists because it sets SelectedIndex on them.
    ''' </summary>
    Private Sub frmMDIkoefNavr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        Me.ShowIcon = False

        SubMoveResize()

        'prevod retezcu podle aktualni zeme a jazyka        
        stTitleKoefNavr = "JUIC : " & FceStr1charToUp(FceTextJA("Koeficient návratnosti"))
        labNadpis.Text = FceTextJA("Výpočet koeficientu návratnosti")
        butNacti.Text = FceTextJA("Načti")
        butUloz.Text = FceTextJA("Ulož")
        butVypocti.Text = FceTextJA("Vypočti koeficient")
        labJineProc.Text = FceTextJA("( jiné % možno vepsat )")

        'a texty v radkach
        Me.Panel_0.Controls("labKurz_0").Text = "1. " & FceTextJA("kurz")
        Me.Panel_1.Controls("labKurz_1").Text = "2. " & FceTextJA("kurz")
        Me.Panel_2.Controls("labKurz_2").Text = "3. " & FceTextJA("kurz")
        Me.Panel_3.Controls("labKurz_3").Text = "4. " & FceTextJA("kurz")
        Me.Panel_4.Controls("labKurz_4").Text = "5. " & FceTextJA("kurz")
        Me.Panel_5.Controls("labKurz_5").Text = "6. " & FceTextJA("kurz")
        Me.Panel_6.Controls("labKurz_6").Text = "7. " & FceTextJA("kurz")
        Me.Panel_7.Controls("labKurz_7").Text = "8. " & FceTextJA("kurz")
        Me.Panel_8.Controls("labKurz_8").Text = "9. " & FceTextJA("kurz")

        ' Marks the result as not computed until the first calculation or load.
        SubNulujZobrKoefNavr()

        ' Every row starts as a bookmaker row with WhiteSmoke swatches and the bookmaker fee list
        ' at 0%.
        SubInitCmbBookExch(Me.cmbBookExch_0, Panel_0L, Panel_0P, Panel_0Z, Me.cmbPoplKomi_0)
        SubInitCmbBookExch(Me.cmbBookExch_1, Panel_1L, Panel_1P, Panel_1Z, Me.cmbPoplKomi_1)
        SubInitCmbBookExch(Me.cmbBookExch_2, Panel_2L, Panel_2P, Panel_2Z, Me.cmbPoplKomi_2)
        SubInitCmbBookExch(Me.cmbBookExch_3, Panel_3L, Panel_3P, Panel_3Z, Me.cmbPoplKomi_3)
        SubInitCmbBookExch(Me.cmbBookExch_4, Panel_4L, Panel_4P, Panel_4Z, Me.cmbPoplKomi_4)
        SubInitCmbBookExch(Me.cmbBookExch_5, Panel_5L, Panel_5P, Panel_5Z, Me.cmbPoplKomi_5)
        SubInitCmbBookExch(Me.cmbBookExch_6, Panel_6L, Panel_6P, Panel_6Z, Me.cmbPoplKomi_6)
        SubInitCmbBookExch(Me.cmbBookExch_7, Panel_7L, Panel_7P, Panel_7Z, Me.cmbPoplKomi_7)
        SubInitCmbBookExch(Me.cmbBookExch_8, Panel_8L, Panel_8P, Panel_8Z, Me.cmbPoplKomi_8)

    End Sub
    ''' <summary>
    ''' Fills a row's type selector in a fixed order whose indexes the rest of the form relies on: 0
    ''' bookmaker, 1 BAC, 2 LAY. It then resets all three colour panels to WhiteSmoke, replacing the
    ''' designer colours, and rebuilds the fee combo for a bookmaker with no fee.
    ''' </summary>
    Private Sub SubInitCmbBookExch(ByVal cmbBOOK_EXCH As ComboBox, ByVal PanelL As Panel, ByVal PanelP As Panel, ByVal PanelZ As Panel, ByVal cmbPOPL_KOMI As ComboBox)
        With cmbBOOK_EXCH
            .Items.Clear()
            .Items.Add(FceTextJA("Sázková kancelář")) 'Bookmakers
            .Items.Add("BAC-" & FceTextJA("Sázkařská burza"))   'Betting Exchange
            .Items.Add("LAY-" & FceTextJA("Sázkařská burza"))   'Betting Exchange

            ' Setting SelectedIndex in code does not raise DropDownClosed, which is why the panels
            ' and fee list are set directly here.
            .SelectedIndex = 0
            PanelL.BackColor = Color.WhiteSmoke
            PanelP.BackColor = Color.WhiteSmoke
            PanelZ.BackColor = Color.WhiteSmoke

            ' Passing "0" makes SubInitCmbPoplKomi select the 0% entry.
            SubInitCmbPoplKomi(0, cmbPOPL_KOMI, "0")

        End With
    End Sub
    ''' <summary>
    ''' Called with an empty stVstupniSouborJUIC and False, SubNacti_Click reads no file. It only
    ''' resets the rows and recomputes, which shows "----".
    ''' </summary>
    Private Sub frmMDIkoefNavr_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        'az ted muzu naplnit cmb + napr. naplneni ze vstup. souboru
        SubNacti_Click(stVstupniSouborJUIC, False)

    End Sub
#End Region

#Region "txtKurz_0, ..."
    ''' <summary>
    ''' All nine odds boxes share FceTxtBox_ValidatingOK. Cancelling the event keeps focus in the
    ''' box until its text is a number or empty.
    ''' </summary>
    Private Sub txtKurz_0_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz_0.Validating
        If Not FceTxtBox_ValidatingOK(Me.txtKurz_0) Then
            e.Cancel = True ' protoze se neprovede krok dale - je vyvolan dovzuk.label - control zustane - kurzor
        End If
    End Sub
    Private Sub txtKurz_1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz_1.Validating
        If Not FceTxtBox_ValidatingOK(Me.txtKurz_1) Then
            e.Cancel = True ' protoze se neprovede krok dale - je vyvolan dovzuk.label - control zustane - kurzor
        End If
    End Sub
    Private Sub txtKurz_2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz_2.Validating
        If Not FceTxtBox_ValidatingOK(Me.txtKurz_2) Then
            e.Cancel = True ' protoze se neprovede krok dale - je vyvolan dovzuk.label - control zustane - kurzor
        End If
    End Sub
    Private Sub txtKurz_3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz_3.Validating
        If Not FceTxtBox_ValidatingOK(Me.txtKurz_3) Then
            e.Cancel = True ' protoze se neprovede krok dale - je vyvolan dovzuk.label - control zustane - kurzor
        End If
    End Sub
    Private Sub txtKurz_4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz_4.Validating
        If Not FceTxtBox_ValidatingOK(Me.txtKurz_4) Then
            e.Cancel = True ' protoze se neprovede krok dale - je vyvolan dovzuk.label - control zustane - kurzor
        End If
    End Sub
    Private Sub txtKurz_5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz_5.Validating
        If Not FceTxtBox_ValidatingOK(Me.txtKurz_5) Then
            e.Cancel = True ' protoze se neprovede krok dale - je vyvolan dovzuk.label - control zustane - kurzor
        End If
    End Sub
    Private Sub txtKurz_6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz_6.Validating
        If Not FceTxtBox_ValidatingOK(Me.txtKurz_6) Then
            e.Cancel = True ' protoze se neprovede krok dale - je vyvolan dovzuk.label - control zustane - kurzor
        End If
    End Sub
    Private Sub txtKurz_7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz_7.Validating
        If Not FceTxtBox_ValidatingOK(Me.txtKurz_7) Then
            e.Cancel = True ' protoze se neprovede krok dale - je vyvolan dovzuk.label - control zustane - kurzor
        End If
    End Sub
    Private Sub txtKurz_8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz_8.Validating
        If Not FceTxtBox_ValidatingOK(Me.txtKurz_8) Then
            e.Cancel = True ' protoze se neprovede krok dale - je vyvolan dovzuk.label - control zustane - kurzor
        End If
    End Sub

    ''' <summary>
    ''' Accepts an empty box, or text that FceSingleTryParseOK can read as a Single. Any other text
    ''' shows a message and returns False, which the Validating handlers turn into e.Cancel.
    ''' </summary>
    Private Function FceTxtBox_ValidatingOK(ByVal txtKURZ As TextBox)
        ' vraci =true, pouze pokud je vse OK, jinak false 
        Dim inTXT As Single
        Dim stTXT As String

        FceTxtBox_ValidatingOK = True

        stTXT = txtKURZ.Text
        ' An empty box returns True here, after the result label is cleared.
        If stTXT = "" Then SubNulujZobrKoefNavr() : Exit Function
        If Not FceSingleTryParseOK(stTXT, inTXT, 0) Then
            'nedovedu prevest text na cislo
            MsgBox(FceTextJA("Nenumerická hodnota") & " !!!", vbCritical + vbOKOnly, stTitleKoefNavr)
            FceTxtBox_ValidatingOK = False
        End If

        'Vynuceni prepocitani i pokud hned odejde "enter"
        Call SubNulujZobrKoefNavr()
    End Function
#End Region

#Region "SubInitCmbPoplKomi k cmbBookExch_0 ..."
    ''' <summary>
    ''' Each row's selector passes its own panels and fee combo to one shared handler.
    ''' DropDownClosed fires whenever the list closes, even when the same entry is picked again, so
    ''' the fee list is reset to that type's default each time.
    ''' </summary>
    Private Sub cmbBookExch_0_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBookExch_0.DropDownClosed
        SubCmbBookExch_DropDownClosed(0, Me.cmbBookExch_0, Panel_0L, Panel_0P, Me.cmbPoplKomi_0)
    End Sub
    Private Sub cmbBookExch_1_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBookExch_1.DropDownClosed
        SubCmbBookExch_DropDownClosed(1, Me.cmbBookExch_1, Panel_1L, Panel_1P, Me.cmbPoplKomi_1)
    End Sub
    Private Sub cmbBookExch_2_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBookExch_2.DropDownClosed
        SubCmbBookExch_DropDownClosed(2, Me.cmbBookExch_2, Panel_2L, Panel_2P, Me.cmbPoplKomi_2)
    End Sub
    Private Sub cmbBookExch_3_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBookExch_3.DropDownClosed
        SubCmbBookExch_DropDownClosed(3, Me.cmbBookExch_3, Panel_3L, Panel_3P, Me.cmbPoplKomi_3)
    End Sub
    Private Sub cmbBookExch_4_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBookExch_4.DropDownClosed
        SubCmbBookExch_DropDownClosed(4, Me.cmbBookExch_4, Panel_4L, Panel_4P, Me.cmbPoplKomi_4)
    End Sub
    Private Sub cmbBookExch_5_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBookExch_5.DropDownClosed
        SubCmbBookExch_DropDownClosed(5, Me.cmbBookExch_5, Panel_5L, Panel_5P, Me.cmbPoplKomi_5)
    End Sub
    Private Sub cmbBookExch_6_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBookExch_6.DropDownClosed
        SubCmbBookExch_DropDownClosed(6, Me.cmbBookExch_6, Panel_6L, Panel_6P, Me.cmbPoplKomi_6)
    End Sub
    Private Sub cmbBookExch_7_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBookExch_7.DropDownClosed
        SubCmbBookExch_DropDownClosed(7, Me.cmbBookExch_7, Panel_7L, Panel_7P, Me.cmbPoplKomi_7)
    End Sub
    Private Sub cmbBookExch_8_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBookExch_8.DropDownClosed
        SubCmbBookExch_DropDownClosed(8, Me.cmbBookExch_8, Panel_8L, Panel_8P, Me.cmbPoplKomi_8)
    End Sub
    ''' <summary>
    ''' Applies a chosen row type. It colours the L and P panels (WhiteSmoke for a bookmaker,
    ''' LimeGreen for BAC, DodgerBlue for LAY) and rebuilds the fee list with the type's default: 0%
    ''' for a bookmaker, 5% for either exchange side. The Z panel is recoloured through the fee
    ''' combo's TextChanged when the new selection changes its text.
    ''' </summary>
    Private Sub SubCmbBookExch_DropDownClosed(ByVal inIND As Integer, ByVal cmbBOOKEXCH As ComboBox, ByVal PanelL As Panel, ByVal PanelP As Panel, ByVal cmbPOPLKOMI As ComboBox)
        With cmbBOOKEXCH
            Select Case .SelectedIndex
                Case 0 'BOOK => bez poplatku
                    PanelL.BackColor = Color.WhiteSmoke
                    PanelP.BackColor = Color.WhiteSmoke

                    SubInitCmbPoplKomi(.SelectedIndex, cmbPOPLKOMI, "0%")

                Case 1 'BAC => default 5%
                    PanelL.BackColor = Color.LimeGreen
                    PanelP.BackColor = Color.LimeGreen

                    SubInitCmbPoplKomi(.SelectedIndex, cmbPOPLKOMI, "5%")
                Case 2 'LAY => default 5%
                    PanelL.BackColor = Color.DodgerBlue
                    PanelP.BackColor = Color.DodgerBlue

                    SubInitCmbPoplKomi(.SelectedIndex, cmbPOPLKOMI, "5%")
            End Select
        End With
        SubNulujZobrKoefNavr()
    End Sub
    ''' <summary>
    ''' Rebuilds a row's fee combo for a row type (0 bookmaker, anything else exchange) and selects
    ''' the entry matching stPOPLKOMI_VST. The wanted percentage stays 0 when that text is empty or
    ''' unreadable. Fixed entries are 0, 5 and 10 % for a bookmaker and 5, 4, 3 and 2 % for an
    ''' exchange. A value within 0.001 of one of them selects it; any other value is appended as an
    ''' extra two-decimal entry and selected.
    ''' </summary>
    Private Sub SubInitCmbPoplKomi(ByVal inIND_BookExch As Integer, ByVal cmbPOPLKOMI As ComboBox, ByVal stPOPLKOMI_VST As String)
        Dim boVE_MIME As Boolean
        Dim stPoplKomi As String
        Dim inPopl As Integer
        Dim sgPROC As Single = 0

        stPOPLKOMI_VST = Trim(stPOPLKOMI_VST)
        If stPOPLKOMI_VST <> "" AndAlso FceStPoplKomiProcToSngOK(stPOPLKOMI_VST, sgPROC) Then
            inPopl = inPopl
        End If

        With cmbPOPLKOMI
            ' The designer creates the fee combos disabled; they become usable from the first call
            ' here.
            .Enabled = True
            .Items.Clear()
            If inIND_BookExch = 0 Then   'BOOK
                stPoplKomi = FceTextJA("manip.poplatek")
                .Items.Add("0% " & stPoplKomi)
                .SelectedIndex = 0
                ' Any value below 0.001, negative values included, counts as the 0% entry.
                If sgPROC < 0.001 Then boVE_MIME = True
                .Items.Add("5% " & stPoplKomi)
                If sgPROC > 4.999 And sgPROC < 5.001 Then .SelectedIndex = 1 : boVE_MIME = True
                .Items.Add("10% " & stPoplKomi)
                If sgPROC > 9.999 And sgPROC < 10.001 Then .SelectedIndex = 2 : boVE_MIME = True
                ' Example: a bookmaker fee of 7.5 matches none of 0, 5 and 10. A fourth entry of
                ' 7.50% plus the fee label is added at index 3, and Format writes it with the
                ' current culture's decimal separator.
                If Not boVE_MIME Then
                    .Items.Add(Format(sgPROC, "#0.00") & "% " & stPoplKomi)
                    .SelectedIndex = 3
                End If
            Else  'BAC, LAY => zde jde o provizi
                stPoplKomi = FceTextJA("komis.poplatek")
                .Items.Add("5% " & stPoplKomi)
                .SelectedIndex = 0
                If sgPROC > 4.999 And sgPROC < 5.001 Then boVE_MIME = True
                .Items.Add("4% " & stPoplKomi)
                If sgPROC > 3.999 And sgPROC < 4.001 Then .SelectedIndex = 1 : boVE_MIME = True
                .Items.Add("3% " & stPoplKomi)
                If sgPROC > 2.999 And sgPROC < 3.001 Then .SelectedIndex = 2 : boVE_MIME = True
                .Items.Add("2% " & stPoplKomi)
                If sgPROC > 1.999 And sgPROC < 2.001 Then .SelectedIndex = 3 : boVE_MIME = True

                ' Example: a BAC row loaded with "0%", or with an empty or unreadable fee (read as
                ' 0), matches none of 5, 4, 3 and 2. A fifth entry for 0.00% is added and
                ' selected.
                If Not boVE_MIME Then
                    .Items.Add(Format(sgPROC, "#0.00") & "% " & stPoplKomi)
                    .SelectedIndex = 4
                End If
            End If

        End With

    End Sub
#End Region

#Region "SubInitCmbPoplKomi k cmbPoplKomi_0 ..."
    ''' <summary>
    ''' The fee combos are editable, so TextChanged fires both for picked entries and for every
    ''' keystroke of a typed percentage.
    ''' </summary>
    Private Sub cmbPoplKomi_0_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPoplKomi_0.TextChanged
        SubCmbPoplKomi_TextChanged(0, Me.cmbBookExch_0, Me.cmbPoplKomi_0)
    End Sub
    Private Sub cmbPoplKomi_1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPoplKomi_1.TextChanged
        SubCmbPoplKomi_TextChanged(1, Me.cmbBookExch_1, Me.cmbPoplKomi_1)
    End Sub
    Private Sub cmbPoplKomi_2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPoplKomi_2.TextChanged
        SubCmbPoplKomi_TextChanged(2, Me.cmbBookExch_2, Me.cmbPoplKomi_2)
    End Sub
    Private Sub cmbPoplKomi_3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPoplKomi_3.TextChanged
        SubCmbPoplKomi_TextChanged(3, Me.cmbBookExch_3, Me.cmbPoplKomi_3)
    End Sub
    Private Sub cmbPoplKomi_4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPoplKomi_4.TextChanged
        SubCmbPoplKomi_TextChanged(4, Me.cmbBookExch_4, Me.cmbPoplKomi_4)
    End Sub
    Private Sub cmbPoplKomi_5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPoplKomi_5.TextChanged
        SubCmbPoplKomi_TextChanged(5, Me.cmbBookExch_5, Me.cmbPoplKomi_5)
    End Sub
    Private Sub cmbPoplKomi_6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPoplKomi_6.TextChanged
        SubCmbPoplKomi_TextChanged(6, Me.cmbBookExch_6, Me.cmbPoplKomi_6)
    End Sub
    Private Sub cmbPoplKomi_7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPoplKomi_7.TextChanged
        SubCmbPoplKomi_TextChanged(7, Me.cmbBookExch_7, Me.cmbPoplKomi_7)
    End Sub
    Private Sub cmbPoplKomi_8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPoplKomi_8.TextChanged
        SubCmbPoplKomi_TextChanged(8, Me.cmbBookExch_8, Me.cmbPoplKomi_8)
    End Sub
    ''' <summary>
    ''' Recolours the row's Z panel from the current fee text, treating any selector index above 0
    ''' as an exchange, and then clears the result. If the text cannot be read as a percentage, the
    ''' panel keeps its previous colour.
    ''' </summary>
    Private Sub SubCmbPoplKomi_TextChanged(ByVal inIND As Integer, ByVal cmbBOOK_EXCH As ComboBox, ByVal cmbPOPL_KOMI As ComboBox)
        Dim stPOPL_KOMI As String = cmbPOPL_KOMI.Text
        Call FceProcPoplToBarvaOK(inIND, cmbBOOK_EXCH.SelectedIndex > 0, cmbPOPL_KOMI.Text)
        Call SubNulujZobrKoefNavr()
    End Sub

    ''' <summary>
    ''' Leaving a fee combo whose text holds no readable percentage shows a message and keeps focus
    ''' there.
    ''' </summary>
    Private Sub cmbPoplKomi_0_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbPoplKomi_0.Validating
        If Not FcePoplKomi_ValidatingOK(0, Me.cmbBookExch_0, Me.cmbPoplKomi_0) Then
            e.Cancel = True
        End If
    End Sub
    Private Sub cmbPoplKomi_1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbPoplKomi_1.Validating
        If Not FcePoplKomi_ValidatingOK(1, Me.cmbBookExch_1, Me.cmbPoplKomi_1) Then
            e.Cancel = True
        End If
    End Sub
    Private Sub cmbPoplKomi_2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbPoplKomi_2.Validating
        If Not FcePoplKomi_ValidatingOK(2, Me.cmbBookExch_2, Me.cmbPoplKomi_2) Then
            e.Cancel = True
        End If
    End Sub
    Private Sub cmbPoplKomi_3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbPoplKomi_3.Validating
        If Not FcePoplKomi_ValidatingOK(3, Me.cmbBookExch_3, Me.cmbPoplKomi_3) Then
            e.Cancel = True
        End If
    End Sub
    Private Sub cmbPoplKomi_4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbPoplKomi_4.Validating
        If Not FcePoplKomi_ValidatingOK(4, Me.cmbBookExch_4, Me.cmbPoplKomi_4) Then
            e.Cancel = True
        End If
    End Sub
    Private Sub cmbPoplKomi_5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbPoplKomi_5.Validating
        If Not FcePoplKomi_ValidatingOK(5, Me.cmbBookExch_5, Me.cmbPoplKomi_5) Then
            e.Cancel = True
        End If
    End Sub
    Private Sub cmbPoplKomi_6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbPoplKomi_6.Validating
        If Not FcePoplKomi_ValidatingOK(6, Me.cmbBookExch_6, Me.cmbPoplKomi_6) Then
            e.Cancel = True
        End If
    End Sub
    Private Sub cmbPoplKomi_7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbPoplKomi_7.Validating
        If Not FcePoplKomi_ValidatingOK(7, Me.cmbBookExch_7, Me.cmbPoplKomi_7) Then
            e.Cancel = True
        End If
    End Sub
    Private Sub cmbPoplKomi_8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbPoplKomi_8.Validating
        If Not FcePoplKomi_ValidatingOK(8, Me.cmbBookExch_8, Me.cmbPoplKomi_8) Then
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Returns False for fee text that FceStPoplKomiProcToSngOK cannot read. When the text can be
    ''' read, the Z panel is recoloured as a side effect of the check.
    ''' </summary>
    Private Function FcePoplKomi_ValidatingOK(ByVal inIND As Integer, ByVal cmbBOOK_EXCH As ComboBox, ByVal cmbPOPL_KOMI As ComboBox) As Boolean
        FcePoplKomi_ValidatingOK = True
        If Not FceProcPoplToBarvaOK(inIND, cmbBOOK_EXCH.SelectedIndex > 0, cmbPOPL_KOMI.Text) Then
            MsgBox(FceTextJA("Nesprávná hodnota") & " !!!", vbCritical + vbOKOnly, stTitleKoefNavr)
            FcePoplKomi_ValidatingOK = False
        End If

        'Vynuceni prepocitani i pokud hned odejde "enter"
        Call SubNulujZobrKoefNavr()
    End Function
    ''' <summary>
    ''' Parses a fee text and paints the row's Z panel only when it parses. The returned flag tells
    ''' whether the text was a readable percentage.
    ''' </summary>
    Private Function FceProcPoplToBarvaOK(ByVal inIND As Integer, ByVal boEXCH As Boolean, ByVal stPROC_KOMPL As String) As Boolean
        Dim sgPoplKomi_PROC As Single

        FceProcPoplToBarvaOK = True
        If FceStPoplKomiProcToSngOK(stPROC_KOMPL, sgPoplKomi_PROC) Then
            SubZobrBarvu(inIND, boEXCH, sgPoplKomi_PROC)
        Else
            FceProcPoplToBarvaOK = False
        End If

    End Function
    ''' <summary>
    ''' Maps a fee percentage to a shade for the Z panel of row inIND; indexes outside 0 to 8 paint
    ''' nothing.
    ''' </summary>
    Private Sub SubZobrBarvu(ByVal inIND As Integer, ByVal boEXCH As Boolean, ByVal sgPROC As Single)
        Dim coCOLOR As Color

        ' Exchange commission: 5 gives WhiteSmoke (above 4.751), 4.5 Gainsboro, 4 LightGray and 2
        ' DimGray. Values above 5.001, or at most 1.751, give Black.
        If boEXCH Then
            'reputation
            If sgPROC > 5.001 Then               'VALID_15
                coCOLOR = Color.Black
            ElseIf sgPROC > 4.751 Then        'VALID_14
                coCOLOR = Color.WhiteSmoke
            ElseIf sgPROC > 4.251 Then        'VALID_13
                coCOLOR = Color.Gainsboro
            ElseIf sgPROC > 3.751 Then        'VALID_12
                coCOLOR = Color.LightGray
            ElseIf sgPROC > 3.251 Then        'VALID_11
                coCOLOR = Color.Silver
            ElseIf sgPROC > 2.751 Then        'VALID_10
                coCOLOR = Color.DarkGray
            ElseIf sgPROC > 2.251 Then        'VALID_9
                coCOLOR = Color.Gray
            ElseIf sgPROC > 1.751 Then        'VALID_8
                coCOLOR = Color.DimGray
            Else
                coCOLOR = Color.Black
            End If
        Else
            'rozsah komise 0 - 10%
            If sgPROC > 10.001 Then        'VALID_3
                ' Bookmaker fees darken as they grow: above 10.001 Black, 5 DarkGray, 1.5
                ' LightGray, 0.5 Gainsboro, and 0 or less WhiteSmoke.
                coCOLOR = Color.Black
            ElseIf sgPROC > 8.001 Then 'VALID_4
                coCOLOR = Color.DimGray
            ElseIf sgPROC > 6.001 Then 'VALID_5
                coCOLOR = Color.Gray
            ElseIf sgPROC > 4.001 Then 'VALID_6
                coCOLOR = Color.DarkGray
            ElseIf sgPROC > 2.001 Then 'VALID_7
                coCOLOR = Color.Silver
            ElseIf sgPROC > 1.001 Then 'VALID_8
                coCOLOR = Color.LightGray
            ElseIf sgPROC > 0.001 Then 'VALID_8
                coCOLOR = Color.Gainsboro
            Else
                coCOLOR = Color.WhiteSmoke
            End If
        End If

        Select Case inIND
            Case 0 : Panel_0Z.BackColor = coCOLOR
            Case 1 : Panel_1Z.BackColor = coCOLOR
            Case 2 : Panel_2Z.BackColor = coCOLOR
            Case 3 : Panel_3Z.BackColor = coCOLOR
            Case 4 : Panel_4Z.BackColor = coCOLOR
            Case 5 : Panel_5Z.BackColor = coCOLOR
            Case 6 : Panel_6Z.BackColor = coCOLOR
            Case 7 : Panel_7Z.BackColor = coCOLOR
            Case 8 : Panel_8Z.BackColor = coCOLOR

        End Select

    End Sub
#End Region

#Region "frmMDIkoefNavr_KeyDown"
    'snaha o vicenasobne komboboxy
    Private Sub frmMDIkoefNavr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' KeyPreview is on in the designer, so the form sees Enter before the focused control.
        ' Enter moves focus to the next tab stop, wrapping after the last one, and this runs the
        ' left control's Validating handler just as Tab would.
        If e.KeyCode = Keys.Enter Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            ' Suppressing the key stops the Enter from also reaching the control that had focus.
            e.SuppressKeyPress = True
            e.Handled = True
        End If
    End Sub
#End Region

#Region "butVypocti, ..."
    ''' <summary>
    ''' Recomputes from the current rows. A figure appears only when at least two rows hold odds
    ''' above 1.
    ''' </summary>
    Private Sub cmdVypocti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butVypocti.Click
        Call SubNulujZobrKoefNavr()
        Call SubVypoctiZobrKoefNavr()
    End Sub
    ''' <summary>
    ''' Saves the nine rows as text: a header line 'JUIC', then one line per row, empty rows
    ''' included, as odds;type;fee, e.g. "2.1;BAC;5%". The text goes to FceStrToFileSaveDial with
    ''' the folder stAdr_Juic and the default name Juic0000.1X2. An empty returned name is reported
    ''' as a failed write, and the success message appears only when boChybaExp stays False.
    ''' </summary>
    Private Sub butUloz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butUloz.Click
        Dim stOBSAH As String
        Dim boChybaExp As Boolean
        Dim stFileDialFName As String = "Juic0000.1X2"

        ' Directory.CreateDirectory does nothing when the folder already exists, so this only
        ' makes sure stAdr_Juic is there before the dialog uses it.
        System.IO.Directory.CreateDirectory(stAdr_Juic)

        ' When filling rows, SubNacti_Click skips any line that starts with this marker.
        stOBSAH = "'JUIC'" & vbNewLine

        ' Lines are written in panel order, so loading puts each line back into the same row.
        Call SubExpRadFrmMDIkoefNavr(stOBSAH, txtKurz_0, cmbBookExch_0, cmbPoplKomi_0)
        Call SubExpRadFrmMDIkoefNavr(stOBSAH, txtKurz_1, cmbBookExch_1, cmbPoplKomi_1)
        Call SubExpRadFrmMDIkoefNavr(stOBSAH, txtKurz_2, cmbBookExch_2, cmbPoplKomi_2)
        Call SubExpRadFrmMDIkoefNavr(stOBSAH, txtKurz_3, cmbBookExch_3, cmbPoplKomi_3)
        Call SubExpRadFrmMDIkoefNavr(stOBSAH, txtKurz_4, cmbBookExch_4, cmbPoplKomi_4)
        Call SubExpRadFrmMDIkoefNavr(stOBSAH, txtKurz_5, cmbBookExch_5, cmbPoplKomi_5)
        Call SubExpRadFrmMDIkoefNavr(stOBSAH, txtKurz_6, cmbBookExch_6, cmbPoplKomi_6)
        Call SubExpRadFrmMDIkoefNavr(stOBSAH, txtKurz_7, cmbBookExch_7, cmbPoplKomi_7)
        Call SubExpRadFrmMDIkoefNavr(stOBSAH, txtKurz_8, cmbBookExch_8, cmbPoplKomi_8)

        stFileDialFName = FceStrToFileSaveDial(stOBSAH, stAdr_Juic, stFileDialFName, FceTextJA("ZÁPIS OBSAHU FORMULÁŘE") & " " & FceTextJA("do textového souboru"), boChybaExp, enFileTyp.enFile1X2)
        If stFileDialFName = "" Then
            MsgBox(FceTextJA("NEúspěšný zápis") & " " & FceTextJA("do textového souboru") & " !!!", vbCritical, stTitleKoefNavr)
        ElseIf Not boChybaExp Then
            MsgBox(FceTextJA("Úspěšný zápis") & " " & FceTextJA("do textového souboru") & stFileDialFName & " !!!", vbInformation, stTitleKoefNavr)
        End If

    End Sub
    ''' <summary>
    ''' Appends one row to stOBS_EXP, which is ByRef. It writes the odds text as typed, BOOK, BAC or
    ''' LAY from the selector index, and a short fee token taken from the fee combo text. Any other
    ''' index, such as -1, is written as BOOK.
    ''' </summary>
    Private Sub SubExpRadFrmMDIkoefNavr(ByRef stOBS_EXP As String, ByVal txtKURZ_ As TextBox, ByVal cmbBOOK_EXCH As ComboBox, ByVal cmbPOPL_KOMI As ComboBox)
        Dim inSEL As String
        Dim inINSTR As Integer

        '-- scitam symboly
        Select Case cmbBOOK_EXCH.SelectedIndex
            Case 0 : inSEL = "BOOK"
            Case 1 : inSEL = "BAC"
            Case 2 : inSEL = "LAY"
            Case Else : inSEL = "BOOK"
        End Select

        '-- scitam provizi
        Dim stPOPL_KOMI As String = cmbPOPL_KOMI.Text
        ' Fee token examples: "4% komis.poplatek" gives "4%", and a typed "3.5 x" gives "3.5%". A
        ' typed "3.5" with no percent sign and no space gives "3.5%"; an empty text stays empty
        ' and loads back as 0.
        inINSTR = InStr(stPOPL_KOMI, "%")
        If inINSTR > 0 Then
            stPOPL_KOMI = Mid(stPOPL_KOMI, 1, inINSTR)
        Else
            inINSTR = InStr(stPOPL_KOMI, " ")
            If inINSTR > 0 Then
                stPOPL_KOMI = Mid(stPOPL_KOMI, 1, inINSTR - 1) & "%"
            Else
                If stPOPL_KOMI <> "" Then stPOPL_KOMI = stPOPL_KOMI & "%"
            End If
        End If

        '-- vytvorim radek a pricitam
        stOBS_EXP = stOBS_EXP & txtKURZ_.Text & ";" & inSEL & ";" & stPOPL_KOMI & vbNewLine

    End Sub

    ''' <summary>
    ''' The empty path makes SubNacti_Click show the open dialog.
    ''' </summary>
    Private Sub butNacti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNacti.Click
        SubNacti_Click("", True)    'True - aby nacetl i prazdny formular
    End Sub
    ''' <summary>
    ''' Loads a saved file into the rows and recomputes; the result is cleared first in every case.
    ''' With a path it reads that file, with no path and boPRAZDNY_NACTI True it shows an open
    ''' dialog, and with neither it only resets the rows. A dialog or read failure, or content that
    ''' FceTestSoub1X2 does not classify as en1X2juicOK, ends the method with the rows unchanged.
    ''' Otherwise all nine rows are reset and filled from the file's lines in order.
    ''' </summary>
    Private Sub SubNacti_Click(ByVal stVstupSoub_JUIC As String, ByVal boPRAZDNY_NACTI As Boolean)
        Dim inIND_IMP, inINSTR As Integer
        Dim stOBSAHimp As String = ""
        Dim stOBS_RAD, stKURZ, stBOOK_EXCH, stPOPL_KOMI As String
        Dim stFileDialFName As String = ""
        Dim enTYP_SOUB As en1X2soub

        System.IO.Directory.CreateDirectory(stAdr_Juic)

        Call SubNulujZobrKoefNavr()

        If boPRAZDNY_NACTI Or Trim(stVstupSoub_JUIC) <> "" Then

            If Trim(stVstupSoub_JUIC) <> "" Then
                ' The form is centred on its parent only when a file is given by path.
                Me.CenterToParent()
                stFileDialFName = stVstupSoub_JUIC
                If Not FceFileToStr(stFileDialFName, stOBSAHimp) Then
                    MsgBox(FceTextJA("NAČTENÍ OBSAHU FORMULÁŘE") & " " & FceTextJA("z textového souboru") & " " & FceTextJA("BYLO NEÚSPĚŠNÉ !!!") & vbNewLine & stFileDialFName, vbCritical + vbOKOnly, stTitleKoefNavr)
                    Exit Sub
                End If
            Else
                ' When the dialog call returns False, the method leaves without a message and
                ' without changing the rows.
                If Not FceFileToStrOpenDial(stOBSAHimp, stAdr_Juic, stFileDialFName, FceTextJA("NAČTENÍ OBSAHU FORMULÁŘE") & " " & FceTextJA("z textového souboru"), enFileTyp.enFile1X2) Then Exit Sub
            End If

            'kontrola obsahu - pokud se nedari, tak konec
            enTYP_SOUB = FceTestSoub1X2(stOBSAHimp)
            ' Three refusals follow: content not recognised at all, a recognised type meant for
            ' another screen, and a file of this screen's type whose content is wrong. Each one
            ' shows the file name and leaves the rows as they were.
            If enTYP_SOUB = en1X2soub.en1X2neznamy Then
                'nejde o vstupni soubor 1X2 programu "ZalteVik"
                MsgBox(FceTextJA("NEJDE O VSTUPNÍ SOUBOR") & " " & FceTextJA("programu") & " ZalteVik !!!" & vbNewLine & stFileDialFName, vbCritical + vbOKOnly, stTitleKoefNavr)
                Exit Sub
            ElseIf Not enTYP_SOUB = en1X2soub.en1X2juicOK And Not enTYP_SOUB = en1X2soub.en1X2juicErr Then
                'nejde o soubor pro tento formular
                MsgBox(FceTextJA("NEJDE O VSTUPNÍ SOUBOR") & " " & FceTextJA("pro") & " " & FceTextJA("Výpočet koeficientu návratnosti").ToUpper & " !!!" & vbNewLine & stFileDialFName, vbCritical + vbOKOnly, stTitleKoefNavr)
                Exit Sub
            ElseIf enTYP_SOUB = en1X2soub.en1X2juicErr Then
                MsgBox(FceTextJA("VSTUPNÍ SOUBOR") & " " & FceTextJA("pro") & " " & FceTextJA("Výpočet koeficientu návratnosti").ToUpper & " " & FceTextJA("má NESPRÁVNÝ OBSAH !!!") & vbNewLine & stFileDialFName, vbCritical + vbOKOnly, stTitleKoefNavr)
                Exit Sub
            End If
        End If

        'inicializace objektu
        SubInitRadFrmMDIkoefNavr(txtKurz_0, cmbBookExch_0, cmbPoplKomi_0)
        SubInitRadFrmMDIkoefNavr(txtKurz_1, cmbBookExch_1, cmbPoplKomi_1)
        SubInitRadFrmMDIkoefNavr(txtKurz_2, cmbBookExch_2, cmbPoplKomi_2)
        SubInitRadFrmMDIkoefNavr(txtKurz_3, cmbBookExch_3, cmbPoplKomi_3)
        SubInitRadFrmMDIkoefNavr(txtKurz_4, cmbBookExch_4, cmbPoplKomi_4)
        SubInitRadFrmMDIkoefNavr(txtKurz_5, cmbBookExch_5, cmbPoplKomi_5)
        SubInitRadFrmMDIkoefNavr(txtKurz_6, cmbBookExch_6, cmbPoplKomi_6)
        SubInitRadFrmMDIkoefNavr(txtKurz_7, cmbBookExch_7, cmbPoplKomi_7)
        SubInitRadFrmMDIkoefNavr(txtKurz_8, cmbBookExch_8, cmbPoplKomi_8)

        '-- import do relevantnich objektu
        inIND_IMP = 0
        ' Lines are split on vbNewLine, which is two characters, hence the +2; the last line may
        ' lack one. Blank lines, and lines starting with 'JUIC' in any letter case, are skipped
        ' without using a row. Every other line fills the next row, and lines after the ninth are
        ' ignored.
        Do While stOBSAHimp <> ""
            inINSTR = InStr(stOBSAHimp, vbNewLine)
            If inINSTR = 0 Then
                stOBS_RAD = stOBSAHimp
                stOBSAHimp = ""
            Else
                stOBS_RAD = Mid(stOBSAHimp, 1, inINSTR - 1)
                stOBSAHimp = Mid(stOBSAHimp, inINSTR + 2)
            End If

            If stOBS_RAD <> "" And inIND_IMP <= 8 Then

                If Not Mid(Trim(stOBS_RAD), 1, 6).ToUpper = "'JUIC'" Then
                    stKURZ = "" : stBOOK_EXCH = "" : stPOPL_KOMI = ""
                    ' Fields are separated by ";" and trimmed, in the order odds, type, fee;
                    ' anything after a third ";" is dropped. A line with no ";" still takes a row,
                    ' with empty odds, the bookmaker type and fee 0. Example: "1,95;LAY;3%" gives
                    ' odds "1,95", type LAY and the 3% entry selected.
                    inINSTR = InStr(stOBS_RAD, ";")
                    If inINSTR > 0 Then
                        stKURZ = Trim(Mid(stOBS_RAD, 1, inINSTR - 1))
                        stOBS_RAD = Mid(stOBS_RAD, inINSTR + 1)
                        inINSTR = InStr(stOBS_RAD, ";")
                        If inINSTR > 0 Then
                            stBOOK_EXCH = Trim(Mid(stOBS_RAD, 1, inINSTR - 1))
                            stOBS_RAD = Mid(stOBS_RAD, inINSTR + 1)
                            inINSTR = InStr(stOBS_RAD, ";")
                            If inINSTR = 0 Then
                                stPOPL_KOMI = Trim(stOBS_RAD)
                            Else
                                stPOPL_KOMI = Trim(Mid(stOBS_RAD, 1, inINSTR - 1))
                            End If

                        End If
                    End If
                    Call SubImpRadFrmMDIkoefNavr(inIND_IMP, stKURZ, stBOOK_EXCH, stPOPL_KOMI)

                    inIND_IMP = inIND_IMP + 1
                End If

            End If
        Loop

        'nakonec prepocet:
        SubVypoctiZobrKoefNavr()

    End Sub

    ''' <summary>
    ''' Returns a row to an empty bookmaker state before loading. Setting the selector's
    ''' SelectedIndex in code does not raise DropDownClosed, so the row's L and P panels are reset
    ''' here and the fee combo's item list is rebuilt for a bookmaker with no fee.
    ''' </summary>
    Private Sub SubInitRadFrmMDIkoefNavr(ByVal txtKURZ_ As TextBox, ByVal cmbBOOK_EXCH As ComboBox, ByVal cmbPOPL_KOMI As ComboBox)

        txtKURZ_.Text = ""
        cmbBOOK_EXCH.SelectedIndex = 0
        cmbPOPL_KOMI.SelectedIndex = 0
        Dim ctlRAD As Control = cmbBOOK_EXCH.Parent
        ctlRAD.Controls(ctlRAD.Name & "L").BackColor = Color.WhiteSmoke
        ctlRAD.Controls(ctlRAD.Name & "P").BackColor = Color.WhiteSmoke
        SubInitCmbPoplKomi(0, cmbPOPL_KOMI, "0")
    End Sub
    ''' <summary>
    ''' Writes one parsed line into row inIND, finding the row's controls by Name inside
    ''' Panel_&lt;inIND&gt;. The type comes from the first three letters of the type field in any
    ''' case, so "bac" or "BACK" mean BAC, and anything else, even an empty field, means a
    ''' bookmaker. SelectedIndex set in code raises no DropDownClosed, so the L and P panels are
    ''' coloured here as that handler would do, and the fee list is rebuilt from the imported fee
    ''' text.
    ''' </summary>
    Private Sub SubImpRadFrmMDIkoefNavr(ByVal inIND As Integer, ByVal stKURZ_ As String, ByVal stBOOK_EXCH As String, ByVal stPOPL_KOMI As String)
        Dim ctlIMP_CONT As Control
        Dim inIND_BOEX As Integer

        ' Any exception, such as a control name not found under the panel, is caught and ignored,
        ' leaving the row filled only up to that point.
        Try
            '-- import do objektu
            ctlIMP_CONT = CType(Me.Controls("Panel_" & inIND), Control)

            DirectCast(ctlIMP_CONT.Controls("txtKurz_" & inIND), TextBox).Text = stKURZ_

            Select Case Mid(Trim(stBOOK_EXCH), 1, 3).ToUpper
                Case "BAC" : inIND_BOEX = 1
                    DirectCast(ctlIMP_CONT.Controls("Panel_" & inIND & "L"), Panel).BackColor = Color.LimeGreen
                    DirectCast(ctlIMP_CONT.Controls("Panel_" & inIND & "P"), Panel).BackColor = Color.LimeGreen
                Case "LAY" : inIND_BOEX = 2
                    DirectCast(ctlIMP_CONT.Controls("Panel_" & inIND & "L"), Panel).BackColor = Color.DodgerBlue
                    DirectCast(ctlIMP_CONT.Controls("Panel_" & inIND & "P"), Panel).BackColor = Color.DodgerBlue
                Case Else : inIND_BOEX = 0   'zbylo by - "BOOK"
                    DirectCast(ctlIMP_CONT.Controls("Panel_" & inIND & "L"), Panel).BackColor = Color.WhiteSmoke
                    DirectCast(ctlIMP_CONT.Controls("Panel_" & inIND & "P"), Panel).BackColor = Color.WhiteSmoke
            End Select
            DirectCast(ctlIMP_CONT.Controls("cmbBookExch_" & inIND), ComboBox).SelectedIndex = inIND_BOEX
            ' Rebuilding the fee list changes the combo text, so TextChanged recolours this row's
            ' Z panel.
            SubInitCmbPoplKomi(inIND_BOEX, DirectCast(ctlIMP_CONT.Controls("cmbPoplKomi_" & inIND), ComboBox), stPOPL_KOMI)

            '-- zaver
            ctlIMP_CONT = Nothing

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Marks the result as not computed. The edit, selection and load paths call this, and only
    ''' SubVypoctiZobrKoefNavr writes a figure.
    ''' </summary>
    Private Sub SubNulujZobrKoefNavr()
        labVysledek.Text = "----"
    End Sub
    ''' <summary>
    ''' Computes the combined payout percentage. Each row whose odds FceDoubleTryParseOK reads and
    ''' which are above 1 is turned into effective odds after its fee, and 100 divided by those odds
    ''' is added to a sum; other rows are skipped. The result is 100*100/sum, shown with two
    ''' decimals. Example: two bookmaker rows at 1.90 with no fee give 52.63 + 52.63 = 105.26 and a
    ''' result of 95.00 %; at 2.00 each the result is 100.00 %.
    ''' </summary>
    Private Sub SubVypoctiZobrKoefNavr()
        Dim stKurz As String
        Dim sgKurz As Double
        Dim inBO_EX, inIND_KINFO As Integer
        Dim stPOPL_KOMI As String
        Dim sgPoplKomi_PROC As Single
        Dim sgReciprocKoefNavr As Double = 0
        Dim sgKoefNavr As Double
        Dim inPocKDP As Integer = 0   'pocet kurzu dobre


        ' The row controls are found through the Names Panel_i, txtKurz_i, cmbBookExch_i and
        ' cmbPoplKomi_i.
        For inIND_KINFO = 0 To 8

            'kurz
            stKurz = DirectCast(Me.Controls("Panel_" & inIND_KINFO).Controls("txtKurz_" & inIND_KINFO), TextBox).Text

            'exchange
            inBO_EX = DirectCast(Me.Controls("Panel_" & inIND_KINFO).Controls("cmbBookExch_" & inIND_KINFO), ComboBox).SelectedIndex

            'provize/komise
            stPOPL_KOMI = DirectCast(Me.Controls("Panel_" & inIND_KINFO).Controls("cmbPoplKomi_" & inIND_KINFO), ComboBox).Text
            ' A fee that cannot be read counts as 0 here instead of stopping the calculation.
            If Not FceStPoplKomiProcToSngOK(stPOPL_KOMI, sgPoplKomi_PROC) Then sgPoplKomi_PROC = 0

            If FceDoubleTryParseOK(stKurz, sgKurz, 0) AndAlso sgKurz > 1 Then
                'OK pro vypocet
                inPocKDP = inPocKDP + 1
                Select Case inBO_EX
                    Case 0  'BOOK
                        ' A bookmaker fee p lowers the odds to 100*K/(100+p). Odds of 2.00 with a
                        ' 5% fee become 200/105 = 1.905 and add 52.50 instead of 50.
                        If sgPoplKomi_PROC = 0 Then
                            sgReciprocKoefNavr = sgReciprocKoefNavr + 100 / sgKurz
                        Else
                            sgKurz = 100 * sgKurz / (100 + sgPoplKomi_PROC)
                            sgReciprocKoefNavr = sgReciprocKoefNavr + 100 / sgKurz
                        End If

                    Case 1  'BAC
                        ' BAC: commission p is taken from the winnings part only, so K becomes
                        ' 1+(K-1)*(100-p)/100. Odds of 2.10 at 5% give 1+1.10*0.95 = 2.045 and add
                        ' 48.90.
                        sgKurz = 1 + (sgKurz - 1) * 0.01 * (100 - sgPoplKomi_PROC)
                        sgReciprocKoefNavr = sgReciprocKoefNavr + 100 / sgKurz

                    Case 2  'LAY
                        Try
                            Dim sgProcZisk, sgKomisProsorb As Double
                            ' LAY: the lay odds K are first turned into equivalent odds K/(K-1)
                            ' through the profit percentage 100*(K-1), and then reduced by
                            ' commission as for BAC. Example: K=3 gives 200 and (200+100)/200 =
                            ' 1.5; at 5% this becomes 1+0.5*0.95 = 1.475 and adds 67.80. Requiring
                            ' K above 1 keeps the divisor positive.
                            sgProcZisk = 100 * (sgKurz - 1)
                            sgKomisProsorb = (sgProcZisk + 100) / sgProcZisk 'na 1EUR provize
                            sgKomisProsorb = 1 + (sgKomisProsorb - 1) * 0.01 * (100 - sgPoplKomi_PROC)
                            sgReciprocKoefNavr = sgReciprocKoefNavr + 100 / sgKomisProsorb

                        Catch ex As Exception
                        End Try


                End Select

            End If

        Next

        ' With fewer than two usable rows the label shows "----" instead of a figure.
        If inPocKDP < 2 Then
            labVysledek.Text = "----"
        Else
            sgKoefNavr = 100 * 100 / sgReciprocKoefNavr
            labVysledek.Text = Format(sgKoefNavr, "###0.00") & " %"
        End If
    End Sub

    ''' <summary>
    ''' Reads a fee text such as "5% komis.poplatek" or a typed "3.5 x" as a Single, stored in
    ''' sgPROC. It uses the part before the first "%", or failing that the part before the first
    ''' space, or else the whole text, and parses it with FceSingleTryParseOK. It serves both the
    ''' combo texts and the fee fields from saved files, and since the string is passed ByVal the
    ''' caller's text is not changed.
    ''' </summary>
    Public Function FceStPoplKomiProcToSngOK(ByVal stPoplKomi_PROC As String, ByRef sgPROC As Single) As Boolean
        Dim boTRY As Boolean = False
        Dim inINSTR As Integer

        inINSTR = InStr(stPoplKomi_PROC, "%")
        If inINSTR = 0 Then
            inINSTR = InStr(stPoplKomi_PROC, " ")
        End If
        If inINSTR > 0 Then
            stPoplKomi_PROC = Mid(stPoplKomi_PROC, 1, inINSTR - 1)
        End If

        If FceSingleTryParseOK(stPoplKomi_PROC, sgPROC, 0) Then
            FceStPoplKomiProcToSngOK = True
        Else
            FceStPoplKomiProcToSngOK = False
        End If

    End Function

    ''' <summary>
    ''' Each spinner acts as an up and down button beside the odds. With the designer's Maximum of
    ''' 2, Value of 1 and default Minimum of 0, a click up gives 2 and a click down gives 0. The
    ''' value is then set back to 1, which raises ValueChanged again with 1 and does nothing, so
    ''' every click is a fresh step.
    ''' </summary>
    Private Sub numUpDo0_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo0.ValueChanged
        With numUpDo0
            If .Value = 2 Then Call SubHodKurUpDo(True, txtKurz_0)
            If .Value = 0 Then Call SubHodKurUpDo(False, txtKurz_0)
            .Value = 1
        End With
    End Sub
    Private Sub numUpDo1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo1.ValueChanged
        With numUpDo1
            If .Value = 2 Then Call SubHodKurUpDo(True, txtKurz_1)
            If .Value = 0 Then Call SubHodKurUpDo(False, txtKurz_1)
            .Value = 1
        End With
    End Sub
    Private Sub numUpDo2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo2.ValueChanged
        With numUpDo2
            If .Value = 2 Then Call SubHodKurUpDo(True, txtKurz_2)
            If .Value = 0 Then Call SubHodKurUpDo(False, txtKurz_2)
            .Value = 1
        End With
    End Sub
    Private Sub numUpDo3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo3.ValueChanged
        With numUpDo3
            If .Value = 2 Then Call SubHodKurUpDo(True, txtKurz_3)
            If .Value = 0 Then Call SubHodKurUpDo(False, txtKurz_3)
            .Value = 1
        End With
    End Sub
    Private Sub numUpDo4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo4.ValueChanged
        With numUpDo4
            If .Value = 2 Then Call SubHodKurUpDo(True, txtKurz_4)
            If .Value = 0 Then Call SubHodKurUpDo(False, txtKurz_4)
            .Value = 1
        End With
    End Sub
    Private Sub numUpDo5_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo5.ValueChanged
        With numUpDo5
            If .Value = 2 Then Call SubHodKurUpDo(True, txtKurz_5)
            If .Value = 0 Then Call SubHodKurUpDo(False, txtKurz_5)
            .Value = 1
        End With
    End Sub
    Private Sub numUpDo6_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo6.ValueChanged
        With numUpDo6
            If .Value = 2 Then Call SubHodKurUpDo(True, txtKurz_6)
            If .Value = 0 Then Call SubHodKurUpDo(False, txtKurz_6)
            .Value = 1
        End With
    End Sub
    Private Sub numUpDo7_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo7.ValueChanged
        With numUpDo7
            If .Value = 2 Then Call SubHodKurUpDo(True, txtKurz_7)
            If .Value = 0 Then Call SubHodKurUpDo(False, txtKurz_7)
            .Value = 1
        End With
    End Sub
    Private Sub numUpDo8_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo8.ValueChanged
        With numUpDo8
            If .Value = 2 Then Call SubHodKurUpDo(True, txtKurz_8)
            If .Value = 0 Then Call SubHodKurUpDo(False, txtKurz_8)
            .Value = 1
        End With
    End Sub
    ''' <summary>
    ''' Moves the odds in a text box one step up or down through FceDejVysKurzBEFA or
    ''' FceDejNizKurzBEFA, and writes the result back via FceNumToStr3N. An empty box starts from 1
    ''' going up and 0 going down, and text that cannot be parsed leaves the box unchanged.
    ''' </summary>
    Private Sub SubHodKurUpDo(ByVal boZVYS As Boolean, ByVal txtHOD_KURZU As TextBox, Optional ByVal inIND_VYPmin1_07_9 As Integer = -1)
        Dim sgVALUE_IN As Single
        Dim stINKURZ As String

        stINKURZ = Trim(txtHOD_KURZU.Text)
        stINKURZ = Replace(stINKURZ, ".", ",")

        If stINKURZ = "" Then
            sgVALUE_IN = CSng(IIf(boZVYS, 1, 0))
        ElseIf Not FceSingleTryParseOK(stINKURZ, sgVALUE_IN, 0) Then
            Exit Sub
        End If

        If boZVYS Then
            sgVALUE_IN = FceDejVysKurzBEFA(sgVALUE_IN)
        Else
            sgVALUE_IN = FceDejNizKurzBEFA(sgVALUE_IN)
        End If

        ' Setting Text in code does not raise Validating, so no message can appear from this
        ' write.
        txtHOD_KURZU.Text = FceNumToStr3N(sgVALUE_IN)
        Call SubNulujZobrKoefNavr()

    End Sub

#End Region

End Class
