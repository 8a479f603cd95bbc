Partial Public Class frmMDIseznZapa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A right-click clears filter box 5 and refills the grid. Other buttons are ignored.
    ''' </summary>
    Private Sub txtRegSta5_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles txtRegSta5.MouseDown
        If e.Button <> Windows.Forms.MouseButtons.Right Then Exit Sub

        SubUlozRegStaSEZA(5, "")
        SubFillSortedTable()
    End Sub

    ''' <summary>
    ''' Writes the upper-cased text back into box 5 before validating, so "cze" becomes "CZE". An
    ''' unknown code is cleared and the modal frmRegiStat dialog opens. The grid is refilled in
    ''' every case, including an empty box.
    ''' </summary>
    Private Sub txtRegSta5_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtRegSta5.LostFocus 'CH

        If Not boFormLoaded Then Exit Sub

        If txtRegSta5.Text <> "" Then
            SubUlozRegStaSEZA(5, txtRegSta5.Text.ToUpper)
            If FceKodStaOK(5) = False Then
                SubUlozRegStaSEZA(5, "")
                frmRegiStat.ShowDialog()
            End If
        End If

        SubFillSortedTable()

    End Sub

    ''' <summary>
    ''' Same as box 5, for index 6.
    ''' </summary>
    Private Sub txtRegSta6_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles txtRegSta6.MouseDown
        If e.Button <> Windows.Forms.MouseButtons.Right Then Exit Sub

        SubUlozRegStaSEZA(6, "")
        SubFillSortedTable()
    End Sub

    ''' <summary>
    ''' Same validation and refill as box 5, for index 6.
    ''' </summary>
    Private Sub txtRegSta6_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtRegSta6.LostFocus 'CH

        If Not boFormLoaded Then Exit Sub

        If txtRegSta6.Text <> "" Then
            SubUlozRegStaSEZA(6, txtRegSta6.Text.ToUpper)
            If FceKodStaOK(6) = False Then
                SubUlozRegStaSEZA(6, "")
                frmRegiStat.ShowDialog()
            End If
        End If

        SubFillSortedTable()
    End Sub

    ''' <summary>
    ''' Same as box 5, for index 7.
    ''' </summary>
    Private Sub txtRegSta7_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles txtRegSta7.MouseDown
        If e.Button <> Windows.Forms.MouseButtons.Right Then Exit Sub

        SubUlozRegStaSEZA(7, "")
        SubFillSortedTable()
    End Sub

    ''' <summary>
    ''' Same validation and refill as box 5, for index 7.
    ''' </summary>
    Private Sub txtRegSta7_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtRegSta7.LostFocus 'CH

        If Not boFormLoaded Then Exit Sub

        If txtRegSta7.Text <> "" Then
            SubUlozRegStaSEZA(7, txtRegSta7.Text.ToUpper)
            If FceKodStaOK(7) = False Then
                SubUlozRegStaSEZA(7, "")
                frmRegiStat.ShowDialog()
            End If
        End If

        SubFillSortedTable()
    End Sub

    ''' <summary>
    ''' Same as box 5, for index 8.
    ''' </summary>
    Private Sub txtRegSta8_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles txtRegSta8.MouseDown
        If e.Button <> Windows.Forms.MouseButtons.Right Then Exit Sub

        SubUlozRegStaSEZA(8, "")
        SubFillSortedTable()
    End Sub

    ''' <summary>
    ''' Same validation and refill as box 5, for index 8.
    ''' </summary>
    Private Sub txtRegSta8_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtRegSta8.LostFocus 'CH

        If Not boFormLoaded Then Exit Sub

        If txtRegSta8.Text <> "" Then
            SubUlozRegStaSEZA(8, txtRegSta8.Text.ToUpper)
            If FceKodStaOK(8) = False Then
                SubUlozRegStaSEZA(8, "")
                frmRegiStat.ShowDialog()
            End If
        End If

        SubFillSortedTable()
    End Sub

    ''' <summary>
    ''' Resolves the code in box shIND through FceZkr3_ToPopREGorSTA and always writes the result to
    ''' labPopSta, which clears the label on failure. Validity is judged only by a non-empty alias.
    ''' The boOK output is not consulted.
    ''' </summary>
    Private Function FceKodStaOK(ByVal shIND As Short) As Boolean
        Dim boOK As Boolean
        Dim stKOD3 As String = FceDejRegStaSEZA(shIND)
        Dim stREGALIAS = FceZkr3_ToPopREGorSTA(stKOD3, boOK)
        labPopSta.Text = stREGALIAS
        FceKodStaOK = (stREGALIAS <> "")
    End Function

    ''' <summary>
    ''' Only writes the box. Setting Text here does not refill the grid, so callers follow it with
    ''' SubFillSortedTable. An index outside 0 to 8 changes nothing; it only halts in the debugger
    ''' when boVyvojProstr is set.
    ''' </summary>
    Public Sub SubUlozRegStaSEZA(ByVal shIND0_8 As Short, ByVal stKOD_Sta3 As String)
        Select Case shIND0_8
            Case 0
                txtRegSta0.Text = stKOD_Sta3
            Case 1
                txtRegSta1.Text = stKOD_Sta3
            Case 2
                txtRegSta2.Text = stKOD_Sta3
            Case 3
                txtRegSta3.Text = stKOD_Sta3
            Case 4
                txtRegSta4.Text = stKOD_Sta3
            Case 5
                txtRegSta5.Text = stKOD_Sta3
            Case 6
                txtRegSta6.Text = stKOD_Sta3
            Case 7
                txtRegSta7.Text = stKOD_Sta3
            Case 8
                txtRegSta8.Text = stKOD_Sta3
            Case Else
                If boVyvojProstr Then Stop
        End Select

        ' Repaints at once so the new box value is visible before the caller's refill or modal
        ' dialog runs.
        Refresh()

    End Sub

    ''' <summary>
    ''' Returns "" for an index outside 0 to 8.
    ''' </summary>
    Public Function FceDejRegStaSEZA(ByVal shIND0_8 As Short) As String
        Dim stX As String = ""
        Select Case shIND0_8
            Case 0
                stX = txtRegSta0.Text
            Case 1
                stX = txtRegSta1.Text
            Case 2
                stX = txtRegSta2.Text
            Case 3
                stX = txtRegSta3.Text
            Case 4
                stX = txtRegSta4.Text
            Case 5
                stX = txtRegSta5.Text
            Case 6
                stX = txtRegSta6.Text
            Case 7
                stX = txtRegSta7.Text
            Case 8
                stX = txtRegSta8.Text
            Case Else
                If boVyvojProstr Then Stop
        End Select
        FceDejRegStaSEZA = stX
    End Function

    Private Sub frmMDIseznZapa_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown 'MH

        ' Escape only hides the pop-up menu; the selected grid row is left unchanged.
        If e.KeyCode = Keys.Escape Then
            dgSubMenu.Visible = False
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Any non-right click hides the menu. A right click rebuilds the item list for the current row
    ''' and places the menu at the pointer.
    ''' </summary>
    Private Sub DataGridViewSEZA_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridViewSEZA.MouseDown
        With dgSubMenu
            If e.Button <> Windows.Forms.MouseButtons.Right Then
                dgSubMenu.Visible = False
            ElseIf Not (enRezimSeznZapa_SEZA = enRezimSeznZapa.enRezimSeznZapa_JisSazProZapa _
                       Or enRezimSeznZapa_SEZA = enRezimSeznZapa.enRezimSeznZapa_VyhSazProZapa) Then
                Dim stEvent_ID As String
                ' Each cell is read in its own Try, so a missing row or column defaults only that
                ' value and the menu is still built.
                Try
                    stEvent_ID = DataGridViewSEZA.CurrentRow.Cells("stEvent_ID").Value
                Catch ex As Exception
                    ' The Integer 0 is converted to the string "0" here.
                    stEvent_ID = 0  'nebylo načteno
                End Try

                Dim stMatch50 As String
                Try
                    stMatch50 = DataGridViewSEZA.CurrentRow.Cells("stMatch50").Value
                Catch ex As Exception
                    stMatch50 = ""  'nebylo načteno
                End Try

                Dim stLeague50 As String
                Try
                    stLeague50 = DataGridViewSEZA.CurrentRow.Cells("stLeague50").Value
                Catch ex As Exception
                    stLeague50 = ""  'nebylo načteno
                End Try

                Dim loIdAutX As Int64
                Try
                    loIdAutX = DataGridViewSEZA.CurrentRow.Cells("idAut").Value
                Catch ex As Exception
                    loIdAutX = 0  'nebylo načteno
                End Try


                ' Must be set before the lookups below that use it. It is a class field, so it
                ' keeps the last right-clicked row's key.
                stSpo3Sta3Sou5Wom3y = FceDejUdajSeznIdAut_SpoStaSouWom(loIdAutX)  'stojí na začátku

                'Podkladová tabulka
                If .ColumnCount = 0 Then
                    ' Each clsRadekStrLong gives the two columns, text and number. These starting
                    ' values are placeholders that the item code below overwrites.
                    Dim srLis As Object = New List(Of clsRadekStrLong)
                    srLis.Add(New clsRadekStrLong("Polozka 0", 0))
                    srLis.Add(New clsRadekStrLong("Polozka 1", 1))
                    srLis.Add(New clsRadekStrLong("Polozka 2", 2))
                    srLis.Add(New clsRadekStrLong("Polozka 3", 2))
                    srLis.Add(New clsRadekStrLong("Polozka 4", 2))
                    srLis.Add(New clsRadekStrLong("Polozka 5", 2))
                    srLis.Add(New clsRadekStrLong("Polozka 6", 2))
                    srLis.Add(New clsRadekStrLong("Polozka 7", 2))
                    srLis.Add(New clsRadekStrLong("Polozka 8", 2))
                    srLis.Add(New clsRadekStrLong("Polozka 9", 2))

                    .Visible = True
                    .ColumnCount = 0
                    .DataSource = srLis
                    .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
                    .RowTemplate.MinimumHeight = 14
                    .RowTemplate.Height = 17
                    .ColumnHeadersVisible = True
                    .ColumnHeadersHeight = 24
                    ' Selection colours equal the normal ones, so the clicked row shows no
                    ' highlight.
                    .DefaultCellStyle.SelectionBackColor = Color.White
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                    .ColumnHeadersDefaultCellStyle.BackColor = Color.Aquamarine

                    .Columns(0).HeaderText = "Menu"
                    .Columns(0).Visible = True
                    ' The hidden code column is put first in display order and the text column
                    ' second.
                    .Columns(0).DisplayIndex = 1

                    .Columns(1).Visible = False
                    .Columns(1).Width = 20
                    .Columns(1).DisplayIndex = 0

                End If

                .Visible = True
                .BringToFront()

                ' If the loader leaves the string empty, it is reloaded on every right click.
                If stObs__IndexDown = "" Then
                    FceCti__IndexDown(stObs__IndexDown, False)
                End If

                ' This is a substring test, not an exact match, so a key contained inside a longer
                ' entry also counts.
                Dim boObsD As Boolean = InStr(stObs__IndexDown, stSpo3Sta3Sou5Wom3y, CompareMethod.Text) > 0
                Dim stText As String = FcePopisSoutezeDown(stSpo3Sta3Sou5Wom3y, stLeague50, False)
                ' One-based next free slot; the row written is always bytPOLOZSubMenu - 1. At most
                ' 2 download, 5 odds, 2 delete-odds and 1 delete-row items are written, which fits
                ' the ten rows.
                Dim bytPOLOZSubMenu As Byte = 1
                Dim shSirka As Short
                If boObsD = False Then
                    ' Without download items the width is fixed at 240 pixels.
                    shSirka = 240
                Else
                    '************************************************************************************
                    'Download
                    .Rows(0).Cells(0).Value = FceTextJA("Download") & " " & FceTextJA("kurzů") & " " & FceTextJA("pro soutěž") & ": " & stText
                    .Rows(0).Cells(1).Value = enTypCinnSZ.enTypCinnDownKurzSout02 'Download Bet365 kurzů pro soutěž

                    .Rows(1).Cells(0).Value = FceTextJA("Download") & " " & FceTextJA("kurzů") & " " & FceTextJA("pro zápas") & ": " & stMatch50
                    .Rows(1).Cells(1).Value = enTypCinnSZ.enTypCinnDownKurzZapa03 'Download Bet365 kurzů pro zápas
                    bytPOLOZSubMenu = bytPOLOZSubMenu + 2

                    ' Width grows with the longer download text at 7.5 pixels per character, so 40
                    ' characters give 300 pixels. Value is Object, so Length is resolved
                    ' late-bound.
                    shSirka = Math.Max(.Rows(0).Cells(0).Value.Length, .Rows(1).Cells(0).Value.Length)
                    shSirka = CType(7.5 * shSirka, Int16)

                    ' Outside the SLOW download mode the slot counter goes back to 1. The two
                    ' download rows are then overwritten by later items, while the width computed
                    ' from them stays.
                    If frmZalteVikDown.enKurzyDowSlowTurboAkt <> frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW Then bytPOLOZSubMenu = 1

                End If

                .Width = shSirka
                .Columns(0).Width = shSirka

                'ZOBRAZIT KURZY
                If frmZalteVikDown.enKurzyDowSlowTurboAkt <> frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW _
                  Or FcePocetKurzuProZapas(stEvent_ID, loIdAutX) > 0 Then

                    .Rows(bytPOLOZSubMenu - 1).Cells(0).Value = FceTextJA("Zobrazit kurzy") & " " & FceTextJA("pro zápas")
                    .Rows(bytPOLOZSubMenu - 1).Cells(1).Value = enTypCinnSZ.enTypCinnOddsZobrAll05 'Zobrazit kurzy pro zápas
                    bytPOLOZSubMenu = bytPOLOZSubMenu + 1

                    'VÝHODNÉ SÁZKY
                    .Rows(bytPOLOZSubMenu - 1).Cells(0).Value = FceTextJA("Výhodné sázky") & " " & FceTextJA("pro zápas")
                    .Rows(bytPOLOZSubMenu - 1).Cells(1).Value = enTypCinnSZ.enTypCinnValuBetsZap06 'Výhodné sázky pro zápas
                    bytPOLOZSubMenu = bytPOLOZSubMenu + 1

                    .Rows(bytPOLOZSubMenu - 1).Cells(0).Value = FceTextJA("Výhodné sázky") & " " & FceTextJA("pro soutěž")
                    .Rows(bytPOLOZSubMenu - 1).Cells(1).Value = enTypCinnSZ.enTypCinnValuBetsLea07 'Výhodné sázky pro soutěž
                    bytPOLOZSubMenu = bytPOLOZSubMenu + 1

                    'JISTÉ SÁZKY
                    .Rows(bytPOLOZSubMenu - 1).Cells(0).Value = FceTextJA("Jisté sázky") & " " & FceTextJA("pro zápas")
                    .Rows(bytPOLOZSubMenu - 1).Cells(1).Value = enTypCinnSZ.enTypCinnSureBetsZap08 'Jisté sázky pro zápas
                    bytPOLOZSubMenu = bytPOLOZSubMenu + 1

                    .Rows(bytPOLOZSubMenu - 1).Cells(0).Value = FceTextJA("Jisté sázky") & " " & FceTextJA("pro soutěž")
                    .Rows(bytPOLOZSubMenu - 1).Cells(1).Value = enTypCinnSZ.enTypCinnSureBetsLea09 'Jisté sázky pro soutěž
                    bytPOLOZSubMenu = bytPOLOZSubMenu + 1

                End If

                ' The odds count is queried a second time here. Delete items appear only when odds
                ' exist.
                If FcePocetKurzuProZapas(stEvent_ID, loIdAutX) > 0 Then

                    'ODSTRANIT KURZY
                    .Rows(bytPOLOZSubMenu - 1).Cells(0).Value = FceTextJA("Odstranit kurzy") & " " & FceTextJA("pro zápas")
                    .Rows(bytPOLOZSubMenu - 1).Cells(1).Value = enTypCinnSZ.enTypCinnZrusKurzZapa10 'Odstranit kurzy pro zápas
                    bytPOLOZSubMenu = bytPOLOZSubMenu + 1

                    .Rows(bytPOLOZSubMenu - 1).Cells(0).Value = FceTextJA("Odstranit kurzy") & " " & FceTextJA("pro soutěž")
                    .Rows(bytPOLOZSubMenu - 1).Cells(1).Value = enTypCinnSZ.enTypCinnZrusKurzSout11 'Odstranit kurzy pro soutěž
                    bytPOLOZSubMenu = bytPOLOZSubMenu + 1
                End If

                'ODSTRANIT ŘÁDEK
                .Rows(bytPOLOZSubMenu - 1).Cells(0).Value = FceTextJA("Odstranit aktuální řádek")
                .Rows(bytPOLOZSubMenu - 1).Cells(1).Value = enTypCinnSZ.enTypCinnZrusRad00
                bytPOLOZSubMenu = bytPOLOZSubMenu + 1

                ' bytPOLOZSubMenu is item count plus one: the header and the items at their row
                ' height, plus the border where it lies outside the client area, so no row after the
                ' last item shows.
                .Height = .ColumnHeadersHeight + (bytPOLOZSubMenu - 1) * .Rows(0).Height + .Height - .ClientSize.Height
                ' e.X and e.Y are relative to the match grid. The menu opens 25 pixels below the
                ' pointer.
                .Left = e.X
                .Top = e.Y + 25
                ' If the bottom would pass the form height, the menu flips to sit above the
                ' pointer. For example, Top 500 and Height 90 on a 560-pixel form give 500 - 90 -
                ' 35 = 375.
                If .Top + .Height > Height Then
                    .Top = .Top - .Height - 35
                End If

            End If

        End With
    End Sub

    ''' <summary>
    ''' For idAut 42, searches from position 1 for "|~|42," and returns the text up to the next
    ''' "|~|". The trailing comma keeps id 4 from matching "|~|42,".
    ''' </summary>
    Private Function FceDejUdajSeznIdAut_SpoStaSouWom(ByVal loIdAutX As Int64) As String

        Dim loSta As Int64 = 1
        FceDejUdajSeznIdAut_SpoStaSouWom = StringBetween12(loSta, stSeznIdAut_SpoStaSouWom, "|~|" & loIdAutX & ",", "|~|", False)

    End Function

    ''' <summary>
    ''' All three outputs are reset to "" first. The result is False when the query throws or
    ''' returns no rows, and only the first row is read. Each field has its own Try because
    ''' typed-row properties throw on a DBNull column; such a field stays "" while the function
    ''' still returns True.
    ''' </summary>
    Public Function FceDejUdajLiMaIdAut_ToZkrDom_ZkrHos_GMT(ByVal loIdAutX As Int64,
                                                            ByRef stZkrDOM5 As String,
                                                            ByRef stZkrHOS5 As String,
                                                            ByRef stDdMmYYYY_HhMmGMT As String) As Boolean
        Dim daDateTimeMatchGMT As DateTime
        Dim listMatch50 As New ZalteVikSQLiDataSet.ListMatchDataTable

        FceDejUdajLiMaIdAut_ToZkrDom_ZkrHos_GMT = False
        stZkrDOM5 = ""
        stZkrHOS5 = ""
        stDdMmYYYY_HhMmGMT = ""
        Try
            taListMatch.FillBy_idAutEQtoZkrDom_ZkrHos_GMT(listMatch50, loIdAutX)
        Catch ex As Exception
            Exit Function
        End Try
        If listMatch50.Count > 0 Then
            Try
                stZkrDOM5 = listMatch50(0).stZkrDom5
            Catch ex As Exception
                If boVyvojProstr Then Stop
            End Try
            Try
                stZkrHOS5 = listMatch50(0).stZkrHos5
            Catch ex As Exception
                If boVyvojProstr Then Stop
            End Try
            Try
                daDateTimeMatchGMT = listMatch50(0).daDateTimeMatchGMT
                ' Two-digit day and month with a 24-hour clock, so 6:05 pm is written as "18:05".
                stDdMmYYYY_HhMmGMT = Format(daDateTimeMatchGMT, "dd.MM.yyyy HH:mm")
            Catch ex As Exception
                If boVyvojProstr Then Stop
            End Try
            FceDejUdajLiMaIdAut_ToZkrDom_ZkrHos_GMT = True
        End If

    End Function

    ''' <summary>
    ''' A left press on the visible menu records the screen pointer position and the menu's Left and
    ''' Top as the drag anchor for MouseMove.
    ''' </summary>
    Private Sub dgSubMenu_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles dgSubMenu.MouseDown


        With dgSubMenu
            If .Visible AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
                mFormMousePositionPoc = MousePosition
                loFormMousPosiPocX = mFormMousePositionPoc.X
                loFormMousPosiPocY = mFormMousePositionPoc.Y
                If .Visible Then
                    loGridPocX = .Left
                    loGridPocY = .Top
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Moves the menu by the pointer's screen displacement. A press at (500, 300) with the menu at
    ''' (120, 80), followed by a move to (530, 310), puts the menu at (150, 90).
    ''' </summary>
    Private Sub dgSubMenu_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles dgSubMenu.MouseMove
        If loFormMousPosiPocX >= 0 And loFormMousPosiPocY > 0 Then


            With dgSubMenu
                mFormMousePositionAkt = MousePosition
                Dim mousX As Int64 = loGridPocX + mFormMousePositionAkt.X - loFormMousPosiPocX
                Dim mousY As Int64 = loGridPocY + mFormMousePositionAkt.Y - loFormMousPosiPocY
                .Left = mousX
                .Top = mousY
            End With
        End If
    End Sub

    ''' <summary>
    ''' Any button release over the menu hides it and ends the drag by setting the anchor to -1.
    ''' </summary>
    Private Sub dgSubMenu_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles dgSubMenu.MouseUp

        dgSubMenu.Visible = False
        loFormMousPosiPocX = -1
        loFormMousPosiPocY = -1
    End Sub

    Private Sub dgSubMenu_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgSubMenu.KeyDown

        If e.KeyCode = Keys.Escape Then
            dgSubMenu.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Položka MENU: kód činnosti je ve skrytém 2. sloupci (enTypCinnSZ), údaje zápasu z aktuálního
    ''' řádku seznamu.
    ''' </summary>
    Private Sub dgSubMenu_CellMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgSubMenu.CellMouseClick

        If e.RowIndex < 0 Then Exit Sub
        dgSubMenu.Visible = False
        loFormMousPosiPocX = -1
        loFormMousPosiPocY = -1

        Call SubSetHodnotyProRadek()
        stSpo3Sta3Sou5Wom3y = FceDejUdajSeznIdAut_SpoStaSouWom(loIdAutListMatchY)

        Select Case dgSubMenu.Rows(e.RowIndex).Cells(1).Value
            Case enTypCinnSZ.enTypCinnZrusRad00
                butDelete1row_Click(sender, e)

            Case enTypCinnSZ.enTypCinnDownKurzSout02
                SubDownKurzy(False)

            Case enTypCinnSZ.enTypCinnDownKurzZapa03
                SubDownKurzy(True)

            Case enTypCinnSZ.enTypCinnOddsZobrAll05
                ' ODDE reads the database, which only SLOW fills; otherwise the odds window reads the server.
                If frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW Then
                    frmMDIparent.SubMenuKurzyProZapasyExchClickPom(False, stEvent_IDy, loIdAutListMatchY, stLeague50y)
                Else
                    SubKurzyProZapas(boJenAKT_SAKA:=True)
                End If

            Case enTypCinnSZ.enTypCinnValuBetsZap06
                SubCinnValuBets(False)

            Case enTypCinnSZ.enTypCinnValuBetsLea07
                frmMDIparent.SubMenuVyhodneSazkyPro_1BOOKClickPom(True, stSpo3Sta3Sou5Wom3y)

            Case enTypCinnSZ.enTypCinnSureBetsZap08
                SubCinnSureBets(frmZalteVikDown.enKurzyDowSlowTurboAkt <> frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO)

            Case enTypCinnSZ.enTypCinnSureBetsLea09
                If Not frmLogin.FceLoginOK() Then Exit Sub
                ' SLOW: kurzy jsou v databázi - jen výpočet, jinak download + výpočet
                With frmZalteVikDownSuBe
                    .enBODSB_RezimZapSout = IIf(frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW, _
                                                frmZalteVikDownSuBe.enBODSB_RezimZapSoutTyp.enBODSB_VypZapasySouteze, _
                                                frmZalteVikDownSuBe.enBODSB_RezimZapSoutTyp.enBODSB_DownVypZapasySouteze)
                    .stBODSB_Spo3Sta3Sou5Wom3 = stSpo3Sta3Sou5Wom3y
                    enEXCH01nA_nabidky_BLfrm = enEXCH01nA_Nabidky_BLtyp.enEXCH1_pouzNabidka_BL
                    .boBODSB_ZobrFrmEviSureBets = True
                    .Show()
                End With

            Case enTypCinnSZ.enTypCinnZrusKurzZapa10
                SubZrusKurzy(False)

            Case enTypCinnSZ.enTypCinnZrusKurzSout11
                SubZrusKurzy(True)

            Case Else
                If boVyvojProstr Then Stop

        End Select

    End Sub

    ''' <summary>
    ''' Download kurzů (frmZalteVikDown, modální) pro soutěž nebo jen pro zápas aktuálního řádku.
    ''' </summary>
    Private Sub SubDownKurzy(ByVal boJEN_ZAPAS As Boolean)

        If Not frmLogin.FceLoginOK() Then Exit Sub

        With frmZalteVikDown
            .enBOD_RezimZapSout = IIf(boJEN_ZAPAS, frmZalteVikDown.enBOD_RezimZapSoutTyp.enBOD_DownJedinyZapas, frmZalteVikDown.enBOD_RezimZapSoutTyp.enBOD_DownZapasySouteze)
            .stBOD_Spo3Sta3Sou5Wom3 = stSpo3Sta3Sou5Wom3y
            .stBOD_Event_ID = IIf(boJEN_ZAPAS, stEvent_IDy, "")
            .loBOD_idAut = IIf(boJEN_ZAPAS, loIdAutListMatchY, -1)
            .stBOD_PopisSouteze = stLeague50y
            .stBOD_PopisZapasu = IIf(boJEN_ZAPAS, stMatch50y, "")
            .ShowDialog()
        End With

        SubFillSortedTable()

    End Sub

    ''' <summary>
    ''' Odstraní kurzy sázkových kanceláří (ListOdds) a burz (OddsExch) pro zápas aktuálního řádku,
    ''' nebo pro všechny zápasy jeho soutěže v seznamu.
    ''' </summary>
    Private Sub SubZrusKurzy(ByVal boCELA_SOUTEZ As Boolean)

        For Each drREK As ZalteVikSQLiDataSet.ListMatchRow In ZalteVikSQLiDataSet.ListMatch
            If drREK.idAut = loIdAutListMatchY Or (boCELA_SOUTEZ AndAlso drREK.stSpo3Sta3Sou5Wom3 = stSpo3Sta3Sou5Wom3y) Then
                Try
                    taListOdds.DeleteQueryWhere_stEventIdEQ(drREK.stEvent_ID)
                    taOddsExch.DeleteQuery_idAutListMatchEQ(drREK.idAut)
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try
            End If
        Next

        SubFillSortedTable()

    End Sub

    ''' <summary>
    ''' Jisté sázky pro zápas aktuálního řádku: kurzy zápasu do arKurBookma a polí burz, pak
    ''' frmMDIvstuKoKu (volba kombinace kurzů) se zápasem. boUSE_ArBOOKMA je False v TURBO, kde
    ''' kurzy v databázi nejsou.
    ''' </summary>
    Private Sub SubCinnSureBets(ByVal boUSE_ArBOOKMA As Boolean)
        Dim loPocKurz As Long
        Dim loRemoteIdItem As Long

        Call SubSetHodnotyProRadek()
        stSpo3Sta3Sou5Wom3y = FceDejUdajSeznIdAut_SpoStaSouWom(loIdAutListMatchY)

        Call SubFillArKurBookma(False, stEvent_IDy, -1, False, False, loPocKurz)
        Call SubFillArBacLayExchan(False, loIdAutListMatchY, -1, False, enEXCH01nA_Nabidky_BLtyp.enEXCH1_pouzNabidka_BL, loRemoteIdItem)
        Call frmMDIparent.SubFrmMDIvstuKoKuClick(True, stMatch50y, FceAddZlevaSpo3_ToStLeague50(stSpo3Sta3Sou5Wom3y, stLeague50y), daDateTimeMatchUserY, _
                                                 stEvent_IDy, loIdAutListMatchY, stSpo3Sta3Sou5Wom3y, boUSE_ArBOOKMA, True)
    End Sub

    ''' <summary>
    ''' Výhodné sázky pro zápas aktuálního řádku: kurzy sázkových kanceláří do arKurBookma, pak
    ''' okno VALU se zápasem. V TURBO kurzy v databázi nejsou: soutěž se načte znovu (jako frmMDIvstuKoKu).
    ''' </summary>
    Private Sub SubCinnValuBets(ByVal boSHOW_DIALOG As Boolean)
        Dim loPocKurz As Long
        Dim inRadMatch As Long = -1
        Dim boTURBO As Boolean = frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO

        Call SubSetHodnotyProRadek()
        stSpo3Sta3Sou5Wom3y = FceDejUdajSeznIdAut_SpoStaSouWom(loIdAutListMatchY)

        If boTURBO Then
            SubWcTabSeZaINIT() : SubWcTabKurBookINIT() : SubWcTabKurExchINIT()
            frmZalteVikDownSuBe.FceZalteVikTURBO_SportsPunter_CtiSoutez(True, True, frmZalteVikDown.enKurzyDowSlowTurboAkt, wcTabIndeDown, _
                FceSpoStaSouWom_ToIndRad_TABindeDown(stSpo3Sta3Sou5Wom3y), , , True, True, True, False, , stSpo3Sta3Sou5Wom3y, stEvent_IDy, inRadMatch)
        End If
        Call SubFillArKurBookma(boTURBO, stEvent_IDy, inRadMatch, False, False, loPocKurz)
        frmMDIparent.SubMenuValuBetsClickPom(boSHOW_DIALOG, True, stMatch50y, FceAddZlevaSpo3_ToStLeague50(stSpo3Sta3Sou5Wom3y, stLeague50y), _
                                             daDateTimeMatchUserY, loIdAutListMatchY)
    End Sub

    ''' <summary>
    ''' Klávesa Delete maže řádek jen přes "Odstranit 1 řádek" (dotaz, pak i kurzy a evidence
    ''' jistých sázek), a jen když je to tlačítko povoleno.
    ''' </summary>
    Private Sub DataGridViewSEZA_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewSEZA.KeyDown
        If e.KeyCode = Keys.Delete Then
            e.SuppressKeyPress = True
            If butDelete1row.Enabled Then butDelete1row_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Download seznamu zápasů ze serveru: Fotbal (ostatní sporty) nebo Hokej.
    ''' </summary>
    Private Sub butDownload_ZalteVikLIMA_Click(sender As Object, e As EventArgs) Handles butDownload_ZalteVikLIMAfoo.Click, butDownload_ZalteVikLIMAhoc.Click
        Dim boErrDownLoad As Boolean

        Call SubDownload_ZalteVikLIMA_Click(sender Is butDownload_ZalteVikLIMAhoc, ProgressBar1, Me, boErrDownLoad, _
                                            ZalteVikSQLiDataSet, ListMatchTableAdapter, taOddsExch, taListOdds)
    End Sub


    ''' <summary>
    ''' Each value is read in its own Try with its own default. The event ID falls back to "%", not
    ''' the "0" used by the menu handler, and the date falls back to Nothing, which is
    ''' DateTime.MinValue.
    ''' </summary>
    Private Sub SubSetHodnotyProRadek()

        Try
            loIdAutListMatchY = DataGridViewSEZA.CurrentRow.Cells("idAut").Value
        Catch ex As Exception
            loIdAutListMatchY = 0 'nebylo načteno
        End Try

        Try
            stEvent_IDy = DataGridViewSEZA.CurrentRow.Cells("stEvent_ID").Value
        Catch ex As Exception
            stEvent_IDy = "%" 'nebylo načteno
        End Try

        Try
            stLeague50y = DataGridViewSEZA.CurrentRow.Cells("stLeague50").Value
        Catch ex As Exception
            stLeague50y = "" 'nebylo načteno
        End Try

        Try
            daDateTimeMatchUserY = DataGridViewSEZA.CurrentRow.Cells("daDateTimeMatchUser").Value
        Catch ex As Exception
            daDateTimeMatchUserY = Nothing
        End Try


        Try
            stMatch50y = DataGridViewSEZA.CurrentRow.Cells("stMatch50").Value
        Catch ex As Exception
            stMatch50y = ""
        End Try


    End Sub



End Class
