Imports ZalteVik.modGlobal
Imports ZalteVik.modKurzyRutiny
Imports ZalteVik.modDataRutiny
Imports ZalteVik.modDatabase

Partial Public Class frmMDIeviSazek
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The timer repeats the clamp-and-fit pass, so size changes of frmMDIparent, which raise no
    ''' Move or Resize on this form, are still picked up. It runs from Load until FormClosed.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        SubMoveResize(False)
    End Sub

    ''' <summary>
    ''' Move and Resize pass boINIT False, so only Load can force the height to grow.
    ''' </summary>
    Private Sub frmMDIeviSazek_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        SubMoveResize(False)
    End Sub
    Private Sub frmMDIeviSazek_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        SubMoveResize(False)
    End Sub

    ''' <summary>
    ''' Keeps the form inside frmMDIparent. It first clamps negative Left/Top to 0. A Maximized form
    ''' returns to Normal once the parent has room. A Normal form that overflows is moved left or
    ''' up, then shortened, and is maximized when that is not enough. Both grids are then stretched
    ''' with the form height. Only the call from Load passes boINIT True, which lets a spare
    ''' vertical gap be added to the height.
    ''' </summary>
    Private Sub SubMoveResize(ByVal boINIT As Boolean)
        With frmMDIparent
            If Me.Left < 0 Then Me.Left = 0
            If Me.Top < 0 Then Me.Top = 0
            ' With boJen1Form set, only the negative-position clamp runs, and the grids are not
            ' resized.
            If frmMDIparent.boJen1Form Then Exit Sub
            Dim stPOPISPR As String = "Wi=" & .Width & " MinWi=" & giMinWidthForm _
                                & " He=" & .Height & " MinHe=" & giMinHeightForm

            Dim iBuffMoveWi As Integer
            Dim iBuffMoveHe As Integer

            ' Example: parent 1300 wide with giMinWidthForm 1000 gives 1300-1000-20 = 280; parent
            ' 2100 high gives 2100-1999-66 = 35. Both are non-negative, so the form goes Normal at
            ' height 1999, top 0.
            If Me.WindowState = FormWindowState.Maximized Then
                'Pokud je okno maximalizovane, tak zkousim , zda to nema moznost jit na (Normal)
                iBuffMoveWi = .Width - giMinWidthForm - 20
                iBuffMoveHe = .Height - 1999 - 66
                If iBuffMoveWi >= 0 And iBuffMoveHe >= 0 Then
                    Me.WindowState = FormWindowState.Normal
                    Me.Height = 1999
                    Me.Top = 0
                End If

            ElseIf Me.WindowState = FormWindowState.Normal Then
                stPOPISPR = "Wi=" & .Width & " MinWi=" & giMinWidthForm _
                                & " He=" & .Height & " MinHe=" & giMinHeightForm _
                                & "Me.Top=" & Me.Top & "Me.Left=" & Me.Left
                ' Heights above 1999 are measured as 1999, so a very tall form is not judged as
                ' overflowing by its extra height.
                Dim stMinHeMe As String = Math.Min(Me.Height, 1999)
                ' A negative buffer is the overflow in pixels past the parent's right or bottom
                ' edge. Example: parent 1200, min 1000, Left 250 gives 1200-1000-20-250 = -70, so
                ' the form can slide left by 70 to 180.
                iBuffMoveWi = .Width - giMinWidthForm - 20 - Me.Left
                iBuffMoveHe = .Height - CDbl(stMinHeMe) - 66 - Me.Top

                ' If neither buffer is negative, the only remaining case is the first pass from
                ' Load with a positive vertical gap. That gap is added to the height so the form
                ' fills the parent downward.
                If iBuffMoveWi < 0 Or iBuffMoveHe < 0 Then
                    ' The left shift is done only when Left stays >= 0; otherwise the negative
                    ' width buffer remains and later forces Maximized.
                    If iBuffMoveWi < 0 And (Me.Left + iBuffMoveWi) >= 0 Then
                        Me.Left = Me.Left + iBuffMoveWi
                        iBuffMoveWi = 0
                    End If
                    ' The vertical shift needs Top to be at least the overflow. Example: Top 100
                    ' with overflow -40 gives 40 < 100, so Top becomes 60 and the buffer becomes
                    ' 0.
                    If iBuffMoveHe < 0 And (Me.Top + iBuffMoveHe) >= 0 Then
                        Dim iBuffMoveTop As Integer = Me.Top
                        If Math.Abs(iBuffMoveHe) < iBuffMoveTop Then
                            Me.Top = Me.Top + iBuffMoveHe
                            iBuffMoveHe = 0
                        Else
                            Me.Top = 0
                            iBuffMoveHe = iBuffMoveHe + iBuffMoveTop
                            'a ted jeste zkusim zmensit vysku formulare
                            Dim lKlesMoznostMenHei As Integer = Me.Height - giMinHeightForm
                            ' Shrinking is tried only while the form is taller than
                            ' giMinHeightForm, and only when the remainder is smaller than that
                            ' margin.
                            If lKlesMoznostMenHei > 0 Then
                                If Math.Abs(iBuffMoveHe) < lKlesMoznostMenHei Then
                                    Me.Height = Me.Height + iBuffMoveHe
                                    iBuffMoveHe = 0
                                End If
                            End If
                            iBuffMoveTop = iBuffMoveTop + iBuffMoveHe
                        End If
                    End If
                    ' A shortfall left in iBuffMoveHe is added to the height when its size is
                    ' below Height - 33. Example: Height 900 with -120 left gives 780.
                    If iBuffMoveHe < 0 And Math.Abs(iBuffMoveHe) < (Me.Height - 33) Then
                        Me.Height = Me.Height + iBuffMoveHe : iBuffMoveHe = 0
                    End If
                    ' The form falls back to Maximized when the width overflow could not be
                    ' absorbed or the height still overflows.
                    If iBuffMoveWi < 0 Or iBuffMoveHe < 0 Then Me.WindowState = FormWindowState.Maximized
                ElseIf boINIT And iBuffMoveHe > 0 Then
                    'Form se zaklada - vychozi velikost a pozice. Zkusim silou dodat iBuffMoveHe
                    Me.Height = Me.Height + iBuffMoveHe
                End If
            End If
            'Pokud se dela Typova vazba, tak se musi nasonit vyska DataGridViewEVIS
            DataGridViewEVIS.Height = 600 + (Me.Height - (giMinHeightForm + 2))
            ' Both grids grow one pixel for each pixel of form height above giMinHeightForm + 2.
            ' At exactly that height, DataGridViewEVIS is 600 high and DataGridViewVSTUKO 416.
            DataGridViewVSTUKO.Height = 416 + (Me.Height - (giMinHeightForm + 2))
            ' The count label is bottom-aligned to DataGridViewEVIS, so it must be placed after
            ' that grid's new height is set.
            labPocVet.Top = DataGridViewEVIS.Top + DataGridViewEVIS.Height - labPocVet.Height

        End With 'frmMDIparent
    End Sub

    Private Sub frmMDIeviSazek_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stops the ticks, so SubMoveResize is no longer called for a closed form.
        Timer1.Enabled = False
    End Sub

    Private Sub frmMDIeviSazek_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' While boFormNaplnen is False, the option handler returns at once, so setting controls in
        ' Load and Shown starts no recalculation.
        boFormNaplnen = False
        Timer1.Enabled = True
        Me.ShowIcon = False
        SubMoveResize(True)

        ' Each adapter gets the current connection string before its Fill, since Fill reads
        ' through that adapter's own connection.
        KombTypSazTableAdapter.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        KombTypSazTableAdapter.Fill(Me.ZalteVikSQLiDataSet.KombTypSaz)

        BetCombinTableAdapter.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        BetCombinTableAdapter.Fill(Me.ZalteVikSQLiDataSet.BetCombin)

        Me.Text = FceTextJA("Evidence kombinací sázek")
        GroupBoxIN.Text = " " & FceTextJA("Základní typ kurzu") & " : "
        GroupBoxSkupKur.Text = " " & FceTextJA("Skupina kurzů") & " : "
        optSkupKurSco.Text = FceStr1charToUp(FceTextJA("jen")) & " " & FceTextJA("Přesné výsledky")
        optSkupKurKon.Text = FceStr1charToUp(FceTextJA("jen")) & " " & FceTextJA("Konečné výsledky")
        optSkupKurGol.Text = FceStr1charToUp(FceTextJA("jen")) & " " & FceTextJA("Počet gólů")
        ' The goal-count option can be picked only when boProfi is set.
        optSkupKurGol.Enabled = boProfi

        butDelete1row.Text = FceTextJA("Odstranit 1 řádek")
        butDeleteNrows.Text = FceTextJA("Odstranit N řádků")
        butDetailKombSazek.Text = FceTextJA("Detail kombinace sázek")
        butGenNovaKombSazek.Text = FceTextJA("Generovat novou kombinaci sázek")

        With DataGridViewVSTUKO
            .Columns(0).HeaderText = FceTextJA("Sázka") & " A"
            .Columns(1).HeaderText = FceTextJA("Sázka") & " B"
            .Columns(2).HeaderText = FceTextJA("Sázka") & " C"
            .Columns(3).HeaderText = FceTextJA("Sázka") & " D"
        End With

        With DataGridViewEVIS
            .Columns(0).HeaderText = FceTextJA("Datum+Čas zahájení")
            .Columns(1).HeaderText = FceTextJA("Popis soutěže")
            .Columns(2).HeaderText = FceTextJA("Popis zápasu")
            ' This header is the first three characters of the translated match-description text
            ' plus "+".
            .Columns(3).HeaderText = Mid(FceTextJA("Popis zápasu"), 1, 3) & "+"
            .Columns(4).HeaderText = FceTextJA("Návratnost") & "[%]"
            .Columns(5).HeaderText = FceStr1charToUp(FceTextJA("vklad"))
        End With

        SubGenNovaKombSazekStartStop(False)

        SubShowPocVet()

        ' This text is kept for the option handler, which shows it in red in labPocVet while it
        ' recalculates.
        stCekejteProsim = FceTextJA("Čekejte prosím") & " ..."

    End Sub

    ''' <summary>
    ''' Shown runs after Load. It restores the last group of odds from enSkupKurzuCmbPOSL, runs
    ''' SubKombTypSaz for that group and refills KombTypSaz. It then sets the combo and the count.
    ''' Only at the end does it set boFormNaplnen, so its own Checked changes trigger nothing.
    ''' </summary>
    Private Sub frmMDIeviSazek_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' A negative shTypKurzuPrvPOSL empties KombTypSaz and picks a default type from the stored
        ' group: eTKkalSCO for the Sco or Gol group, eTMIX22 for any other.
        If shTypKurzuPrvPOSL < 0 Then
            'Posledni Typ kurzu se nekryje s modDataRutiny.enSkupKurzuCmbPOSL
            'takze tajak "resit"
            KombTypSazTableAdapter.DeleteQuery_ALL()

            If enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursuSco _
                Or enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursuGol Then
                shTypKurzuPrvPOSL = ENtk.eTKkalSCO
            Else
                shTypKurzuPrvPOSL = ENtk.eTMIX22
            End If
        End If

        ' The three cases differ in which of the four Boolean arguments is True. The Sco case
        ' fills no combo, because the combo is hidden for that group.
        Select Case enSkupKurzuCmbPOSL
            Case enSkupKursu.enSkupKursuSco
                optSkupKurSco.Checked = True
                ' DoEvents handles pending window messages, so the checked option is painted
                ' before the long call.
                Application.DoEvents()
                SubKombTypSaz(enSubKombTypSaz_Rezim.enskts_prva_NNekoliko, shTypKurzuPrvPOSL, False, False, True, False, _
                              enEXCH01nA_nabidky_BLfrm, 0, -1, -1, -1, -1, "")
            Case enSkupKursu.enSkupKursuGol
                optSkupKurGol.Checked = True
                Application.DoEvents()
                enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursuGol
                SubKombTypSaz(enSubKombTypSaz_Rezim.enskts_prva_NNekoliko, shTypKurzuPrvPOSL, False, False, False, True, _
                              enEXCH01nA_nabidky_BLfrm, 0, -1, -1, -1, -1, "")
                SubNaplnComboboxZaklTypKurzu(cmbZaklTypKurzu, True, True, True)
            Case Else
                optSkupKurKon.Checked = True
                Application.DoEvents()
                ' Any value other than Sco or Gol is stored back as enSkupKursu1X2.
                enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursu1X2
                SubKombTypSaz(enSubKombTypSaz_Rezim.enskts_prva_NNekoliko, shTypKurzuPrvPOSL, False, True, False, False, _
                              enEXCH01nA_nabidky_BLfrm, 0, -1, -1, -1, -1, "")
                SubNaplnComboboxZaklTypKurzu(cmbZaklTypKurzu, False, True, True)
        End Select

        ' Refilled here because Load filled KombTypSaz before SubKombTypSaz ran, and the table may
        ' also have been emptied above.
        KombTypSazTableAdapter.Fill(Me.ZalteVikSQLiDataSet.KombTypSaz)
        ' The Sco group hides the combo. The other groups show it and select the entry for
        ' shTypKurzuPrvPOSL.
        If enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursuSco Then
            cmbZaklTypKurzu.Visible = False
        Else
            cmbZaklTypKurzu.Visible = True
            SubNastavSelectIndexComboBoxu(cmbZaklTypKurzu, shTypKurzuPrvPOSL)
        End If

        SubShowPocVet()

        boFormNaplnen = True

    End Sub

    ''' <summary>
    ''' Shows the BetCombin row count, or 0 when the query throws. The colour goes back to black
    ''' because the option handler turns it red while working.
    ''' </summary>
    Private Sub SubShowPocVet()
        Try
            labPocVet.Text = BetCombinTableAdapter.ScalarQuery_PocetVet()
        Catch ex As Exception
            labPocVet.Text = 0
        End Try
        labPocVet.ForeColor = Color.Black
    End Sub

    Private Sub optSkupKurSco_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSkupKurSco.CheckedChanged
        ' Ignored until Shown has finished the first fill.
        If boFormNaplnen = False Then Exit Sub
        ' Runs for both checking and unchecking, so the combo is shown for any group other than
        ' Sco. The recalculation below runs only for the option that became checked.
        cmbZaklTypKurzu.Visible = (optSkupKurSco.Checked = False)

        If optSkupKurSco.Checked Then
            labPocVet.Text = stCekejteProsim
            labPocVet.ForeColor = Color.Red
            ' Refresh repaints at once, so the red waiting text is visible before the blocking
            ' work starts.
            Me.Refresh()
            enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursuSco

            ' The Sco group restarts from eTKkalHAN3 here, while Shown's default for Sco is
            ' eTKkalSCO.
            shTypKurzuPrvPOSL = ENtk.eTKkalHAN3
            SubKombTypSaz(enSubKombTypSaz_Rezim.enskts_prva_NNekoliko, shTypKurzuPrvPOSL, False, False, True, False, _
                          enEXCH01nA_nabidky_BLfrm, 0, -1, -1, -1, -1, "")
            FcePrepisParamVer_shTypKurzuPRV(shTypKurzuPrvPOSL, 1)
            ' Reloads KombTypSaz after SubKombTypSaz so the grid matches the new group. The count
            ' is then recomputed, which also clears the red waiting text.
            KombTypSazTableAdapter.Fill(Me.ZalteVikSQLiDataSet.KombTypSaz)
            SubShowPocVet()
        End If
    End Sub

End Class
