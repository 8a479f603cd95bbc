Partial Public Class frmMDIeviSazek
    Inherits System.Windows.Forms.Form

    Private Sub optSkupKurKon_CheckedChanged(sender As Object, e As System.EventArgs) Handles optSkupKurKon.CheckedChanged

        If boFormNaplnen = False Then Exit Sub

        ' CheckedChanged fires both for the button being checked and the one being unchecked, so
        ' the combo visibility is refreshed on either event; it is hidden only for the score
        ' group.
        cmbZaklTypKurzu.Visible = (Not optSkupKurSco.Checked)

        If optSkupKurKon.Checked Then
            labPocVet.Text = stCekejteProsim
            labPocVet.ForeColor = Color.Red
            ' Forces a repaint so the wait message is visible before the long filter run blocks
            ' the UI thread; without it the label would only repaint after the handler returns.
            Me.Refresh()
            'pozn. na 1st=zobrazeni vertikalniho radku v HO or AW, kdy tu je jen VOLBA TYPU SAZEK
            'pokud jiz byla NEnaplnena cmb v Main ACTIVATE, tak se to udela tady:
            If (enSkupKurzuCmbPOSL <> enSkupKursu.enSkupKursu1X2) Then
                ' The combo is refilled only when the group actually changes, which keeps the
                ' user's current type when the same group is re-selected; on a change the type
                ' resets to 38 and the matching entry is selected by type value, not by index.
                enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursu1X2
                SubNaplnComboboxZaklTypKurzu(cmbZaklTypKurzu, False, False, True)
                shTypKurzuPrvPOSL = 38
                SubNastavSelectIndexComboBoxu(cmbZaklTypKurzu, shTypKurzuPrvPOSL)
            End If
            ' Filter mode with the 1X2 flag (fourth argument) set; the goal handler sets the sixth
            ' argument instead, everything else is identical.
            SubKombTypSaz(enSubKombTypSaz_Rezim.enSubKombTypSaz_Rezim_Filtr, shTypKurzuPrvPOSL, False, True, False, False, enEXCH01nA_nabidky_BLfrm, 0, -1, -1, -1, -1, "")
            FcePrepisParamVer_shTypKurzuPRV(shTypKurzuPrvPOSL, 1)
            'aktualizace POCTU VET:
            Me.KombTypSazTableAdapter.Fill(Me.ZalteVikSQLiDataSet.KombTypSaz)   'uprava 3.12.2014
            SubShowPocVet()
        End If

    End Sub

    Private Sub optSkupKurGol_CheckedChanged(sender As Object, e As System.EventArgs) Handles optSkupKurGol.CheckedChanged

        If boFormNaplnen = False Then Exit Sub

        cmbZaklTypKurzu.Visible = (Not optSkupKurSco.Checked)

        If optSkupKurGol.Checked Then
            labPocVet.Text = stCekejteProsim
            labPocVet.ForeColor = Color.Red
            Me.Refresh()
            'pozn. na 1st=zobrazeni vertikalniho radku v HO or AW, kdy tu je jen VOLBA TYPU SAZEK
            'pokud jiz byla NEnaplnena cmb v Main ACTIVATE, tak se to udela tady:
            If (enSkupKurzuCmbPOSL <> enSkupKursu.enSkupKursuGol) Then
                enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursuGol
                SubNaplnComboboxZaklTypKurzu(cmbZaklTypKurzu, True, False, True)
                ' For the goal list, index 1 and type 1 coincide, so the index is set directly;
                ' setting SelectedIndex in code does not raise DropDownClosed, so no second filter
                ' run is triggered.
                shTypKurzuPrvPOSL = 1
                cmbZaklTypKurzu.SelectedIndex = 1
            End If
            SubKombTypSaz(enSubKombTypSaz_Rezim.enSubKombTypSaz_Rezim_Filtr, shTypKurzuPrvPOSL, False, False, False, True, enEXCH01nA_nabidky_BLfrm, 0, -1, -1, -1, -1, "")
            FcePrepisParamVer_shTypKurzuPRV(shTypKurzuPrvPOSL, 1)
            'aktualizace POCTU VET:
            Me.KombTypSazTableAdapter.Fill(Me.ZalteVikSQLiDataSet.KombTypSaz)   'uprava 3.12.2014
            SubShowPocVet()
        End If

    End Sub

    Private Sub cmbZaklTypKurzu_DropDownClosed(sender As Object, e As System.EventArgs) Handles cmbZaklTypKurzu.DropDownClosed

        If (boFormNaplnen = False) Then Exit Sub

        With (cmbZaklTypKurzu)
            ' The branch follows the group the combo was last filled for (enSkupKurzuCmbPOSL), not
            ' the radio buttons; the two branches differ only in the group flag passed to
            ' SubKombTypSaz.
            If (enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursu1X2) Then
                '0/1/2 find index in cmb:
                If (.SelectedIndex <= 1) Then
                    ' For the first two entries the index is the type code (index 0 gives type 0,
                    ' index 1 gives type 1); with nothing selected SelectedIndex is -1 and that
                    ' value is used as the type.
                    shTypKurzuPrvPOSL = .SelectedIndex
                    'napr. "(3)~ Skóre ~ 2:2"
                Else
                    ' Entries from index 2 onward carry their type inside the item text, such as
                    ' "(3)~ Skóre ~ 2:2", which FceTextToTypKur parses.
                    shTypKurzuPrvPOSL = FceTextToTypKur(.SelectedItem)
                End If
                labPocVet.Text = stCekejteProsim
                labPocVet.ForeColor = Color.Red
                Me.Refresh()
                'pozn. na 1st=zobrazeni vertikalniho radku v HO or AW, kdy tu je jen VOLBA TYPU SAZEK
                SubKombTypSaz(enSubKombTypSaz_Rezim.enSubKombTypSaz_Rezim_Filtr, shTypKurzuPrvPOSL, False, True, False, False, enEXCH01nA_nabidky_BLfrm, 0, -1, -1, -1, -1, "")
            Else
                '0/1/2 find index in cmb:
                If (.SelectedIndex <= 1) Then
                    shTypKurzuPrvPOSL = .SelectedIndex
                    'napr. "(3)~ Skóre ~ 2:2"
                Else
                    shTypKurzuPrvPOSL = FceTextToTypKur(.SelectedItem)
                End If
                labPocVet.Text = stCekejteProsim
                labPocVet.ForeColor = Color.Red
                Me.Refresh()
                'pozn. na 1st=zobrazeni vertikalniho radku v HO or AW, kdy tu je jen VOLBA TYPU SAZEK
                SubKombTypSaz(enSubKombTypSaz_Rezim.enSubKombTypSaz_Rezim_Filtr, shTypKurzuPrvPOSL, False, False, False, True, enEXCH01nA_nabidky_BLfrm, 0, -1, -1, -1, -1, "")
            End If
        End With
        ' Runs after either branch, so the chosen type is passed on with 1 whichever group is
        ' active.
        FcePrepisParamVer_shTypKurzuPRV(shTypKurzuPrvPOSL, 1)
        'aktualizace POCTU VET:
        Me.KombTypSazTableAdapter.Fill(Me.ZalteVikSQLiDataSet.KombTypSaz)   'uprava 3.12.2014
        SubShowPocVet()

    End Sub

    Private Sub frmMDIeviSazek_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape always leaves picker mode, even when the picker is not open, which simply
        ' restores the normal buttons and caption.
        If (e.KeyCode = Keys.Escape) Then SubGenNovaKombSazekStartStop(False)
    End Sub

    ''' <summary>
    ''' Switches between list mode and template-picking mode: True shows the template grid, hides
    ''' the delete and detail buttons and turns the generate button into a cancel button, False
    ''' reverses all of it.
    ''' </summary>
    Private Sub SubGenNovaKombSazekStartStop(ByVal boSTART As Boolean)
        DataGridViewVSTUKO.Visible = boSTART
        DataGridViewVSTUKO.Left = butGenNovaKombSazek.Left
        butDelete1row.Visible = (Not boSTART)
        butDeleteNrows.Visible = (Not boSTART)
        butDetailKombSazek.Visible = (Not boSTART)
        'pozn.: uprava caption na .Visible=False na START tlacitka "butGenNovaKombSazek":
        If (boSTART) Then
            butGenNovaKombSazek.Text = "<ESC> - " & FceTextJA("zrušit nabídku kombinací")
        Else
            butGenNovaKombSazek.Text = FceTextJA("Generovat novou kombinaci sázek")
        End If
    End Sub

    Private Sub butGenNovaKombSazek_Click(sender As System.Object, e As System.EventArgs) Handles butGenNovaKombSazek.Click
        ' The button is a toggle keyed on the picker grid's visibility, matching the caption set
        ' by SubGenNovaKombSazekStartStop.
        If (DataGridViewVSTUKO.Visible) Then
            'cancel new combination of bets
            SubGenNovaKombSazekStartStop(False)
        Else
            'start new combination of bets
            With (DataGridViewVSTUKO)
                .Left = butGenNovaKombSazek.Left
                ' Aligns the picker's bottom edge with the list grid's bottom edge, e.g. list Top
                ' 50 and Height 300 with picker Height 120 gives picker Top 230.
                .Top = ((DataGridViewEVIS.Top + DataGridViewEVIS.Height) - .Height)
            End With
            SubGenNovaKombSazekStartStop(True)
            'aktualizace POCTU VET:
            SubShowPocVet()
        End If
    End Sub

    Private Sub DataGridViewVSTUKO_Click(sender As Object, e As System.EventArgs) Handles DataGridViewVSTUKO.Click
        ' Any click on the picker closes it; the actual template choice is handled by CellClick
        ' using the row that was clicked.
        SubGenNovaKombSazekStartStop(False)
    End Sub

    Private Sub DataGridViewVSTUKO_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewVSTUKO.CellClick
        Dim shIdAUT As Integer
        'nutno ziskat ID z kolony, kde se kliklo:
        Try
            ' A header click gives RowIndex -1, so Rows(-1) throws, and an empty or non-numeric
            ' cell fails CInt; both cases leave without generating anything.
            shIdAUT = CInt(DataGridViewVSTUKO.Rows(e.RowIndex).Cells("COLidAut1").Value)
        Catch ex As Exception
            Exit Sub
        End Try
        'aktualizace POCTU VET:
        SubShowPocVet()
        ' The combination is generated before the picker is hidden, so the picker stays open if
        ' generation throws.
        SubGenNovaKombSazek(shIdAUT)
        SubGenNovaKombSazekStartStop(False)
    End Sub

    ''' <summary>
    ''' Loads the whole KombTypSaz table, takes the template row for id_AUT (which must exist, as
    ''' the row is indexed without a check), builds a surebet input string of one header plus one
    ''' record per leg, and hands it to FceFrmSureBets_1to3.
    ''' </summary>
    Private Sub SubGenNovaKombSazek(ByVal id_AUT As Integer)
        Dim da As New ZalteVikSQLiDataSetTableAdapters.KombTypSazTableAdapter
        Dim ds As New ZalteVikSQLiDataSet.KombTypSazDataTable
        Dim drA As ZalteVikSQLiDataSet.KombTypSazRow
        Dim stTypKurA As String
        Dim inTypKurB, inTypKurC, inTypKurD As Integer
        Dim lgID_AUT As Long
        Dim stODD As String
        Dim stDATE_EXP, stMFTcasZapasu As String
        Dim stTIP, stTMP1, stTMP2, stTMP3 As String
        Dim stSureBETserv_LIVE, stSureVSTUP As String

        ' Set before Fill so the table is loaded from the database in
        ' stConnectionString_ZalteVikSQLiAktualni.
        da.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        da.Fill(ds)
        With (DataGridViewVSTUKO)
            'params kombinace sazek:
            drA = ds.FindByidAut(id_AUT)
        End With
        With (frmMDIsureBets)
            stTip = ""
            stTmp1 = ""
            stTmp2 = ""
            stTmp3 = ""
            ' The dd.MM.yyyy layout fixes the Mid positions used below: characters 1-2 are the
            ' day, 4-5 the month and 7-10 the year; the match time is passed separately as "17"
            ' and "00".
            stDATE_EXP = Format(Today, "dd.MM.yyyy hh:mm")
            stSureBETserv_LIVE = ""
            ' The match caption follows the active UI language, with English for any language
            ' other than Czech or German.
            Select Case enJazykAkt
                Case enJazyk.enJazykCZ
                    stMFTcasZapasu = "Domácí - Hosté"
                Case enJazyk.enJazykDE
                    stMFTcasZapasu = "Gastgeber - Gäste"
                Case Else
                    stMFTcasZapasu = "Home - Away"
            End Select
            lgID_AUT = CLng(drA("idAut"))
            ' Leg A's type is kept as a string and converted with CInt where it indexes arKurTest
            ' and FceTypKurText; legs B to D are read as integers.
            stTypKurA = drA("inEnTypKurA")
            inTypKurB = drA("inEnTypKurB")
            inTypKurC = drA("inEnTypKurC")
            inTypKurD = drA("inEnTypKurD")
            'GENERACE VSTUPNI SMYCKY:
            stSureVSTUP = frmMDIsureBets.FceGenerujHlavickuVstupSouboruSURE(Mid(stDATE_EXP, 1, 2), Mid(stDATE_EXP, 4, 2), Mid(stDATE_EXP, 7, 4), _
                                                                            "17", "00", -1, "", stSureBETserv_LIVE, stMFTcasZapasu, lgID_AUT)
            'A:
            stODD = drA("stOddA")
            ' Each tip is "~", the type's text and a leg suffix; the second argument of each call
            ' is the leg position 0 to 3.
            stTip = "~" & FceTypKurText(CInt(stTypKurA)) & "~BooX"
            Call frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stSureVstup, 0, stTip, arKurTest(CInt(stTypKurA)), "0", "EUR", "N", "EUR", "0", "", "")
            'B:
            stODD = drA("stOddB")
            stTip = "~" & FceTypKurText(inTypKurB) & "~BooY"
            Call frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stSureVstup, 1, stTip, arKurTest(inTypKurB), "0", "EUR", "N", "EUR", "0", "", "")
            'C:
            If (inTypKurC > 0) Then
                ' Leg C is optional: a type of 0 or less means the template has only two legs, and
                ' such a leg adds no record.
                stODD = drA("stOddC")
                stTip = "~" & FceTypKurText(inTypKurC) & "~BooZ"
                Call frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stSureVstup, 2, stTip, arKurTest(inTypKurC), "0", "EUR", "N", "EUR", "0", "", "")
            End If
            'D:
            If (inTypKurD > 0) Then
                ' Leg D follows the same rule, so a template yields two, three or four records,
                ' with positions 0 to 3.
                stODD = drA("stOddD")
                stTip = "~" & FceTypKurText(inTypKurD) & "~BooZ"
                Call frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stSureVstup, 3, stTip, arKurTest(inTypKurD), "0", "EUR", "N", "EUR", "0", "", "")
            End If
            'STOP VSTUPNI SMYCKY
            Call frmMDIparent.FceFrmSureBets_1to3(False, False, 0, stSureVstup, "", "", "", "", "", "", "")
        End With
    End Sub

    Private Sub butDetailKombSazek_Click(sender As Object, e As System.EventArgs) Handles butDetailKombSazek.Click
        ' Opens the details of the row holding the cell cursor, keyed by its idAut value;
        ' double-clicking the grid takes the same path.
        If (DataGridViewEVIS.CurrentRow Is Nothing) Then Exit Sub
        SubDetailKombSazek(CInt(DataGridViewEVIS.CurrentRow.Cells("idAut").Value))
    End Sub

    Private Sub DataGridViewEVIS_DoubleClick(sender As Object, e As System.EventArgs) Handles DataGridViewEVIS.DoubleClick
        If (DataGridViewEVIS.CurrentRow Is Nothing) Then Exit Sub
        SubDetailKombSazek(CInt(DataGridViewEVIS.CurrentRow.Cells("idAut").Value))
    End Sub

End Class
