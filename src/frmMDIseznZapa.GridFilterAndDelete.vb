Option Explicit On
Option Strict On

Partial Public Class frmMDIseznZapa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refills ZalteVikSQLiDataSet.ListMatch with one of four adapter queries, chosen by the sort
    ''' option, and passes every query the same filters in the same order: date cut-off, sport
    ''' pattern, priority, the FceAllRegSta flag, nine country-code patterns and loPocOddsMin_SEZA.
    ''' It then rebuilds stSeznIdAut_SpoStaSouWom and the row-count label from the refreshed table.
    ''' Nearly every handler below calls it after changing a filter, a priority or the stored data.
    ''' </summary>
    Public Sub SubFillSortedTable()
        If boFormLoaded = False Then
            Exit Sub
        End If


        Dim daMAX As DateTime
        ' With optALL checked the query gets Date.MinValue, otherwise the current time, so the
        ' cut-off moves with each refill.
        daMAX = CType(IIf(optALL.Checked = True, Date.MinValue, Now), DateTime)

        Dim loIdAUT As Long
        Dim stSpo3Sta3Sou5Wom3 As String
        ' "%" leaves the sport unfiltered. If both option buttons were checked, "HOC" would win
        ' because it is tested last.
        Dim stFOOorHOORall As String = "%"
        If optJenFOO_odTed.Checked Then
            stFOOorHOORall = "FOO"
        End If
        If optJenHOC_odTed.Checked Then
            stFOOorHOORall = "HOC"
        End If

        Dim shPriorita As Short
        ' The parsed priority goes to every fill query. This call passes -1 as the third argument,
        ' where the priority handlers below pass 0.
        modDataRutiny.FceShortTryParseOK(txtPriorita.Text, shPriorita, -1)

        Dim shNeexKromeProUzko As Short = 0
        If enRezimSeznZapa_SEZA = enRezimSeznZapa.enRezimSeznZapa_VyhSazProZapa Or _
        enRezimSeznZapa_SEZA = enRezimSeznZapa.enRezimSeznZapa_JisSazProZapa Or _
            enRezimSeznZapa_SEZA = enRezimSeznZapa.enRezimSeznZapa_KurzyProZapa Then
            shNeexKromeProUzko = 1
        End If

        ' The four branches differ only in the query called, which decides the sort. The parameter
        ' list is identical, so a new filter must be added to all four calls.
        If optSortDatCas.Checked Then
            ListMatchTableAdapter.FillBy_DatCas_League(ZalteVikSQLiDataSet.ListMatch, daMAX, stFOOorHOORall, shPriorita, FceAllRegSta, _
              FceLike(txtRegSta0), FceLike(txtRegSta1), FceLike(txtRegSta2), FceLike(txtRegSta3), FceLike(txtRegSta4), _
              FceLike(txtRegSta5), FceLike(txtRegSta6), FceLike(txtRegSta7), FceLike(txtRegSta8), _
              loPocOddsMin_SEZA)
        ElseIf optSortSoutez.Checked Then
            ListMatchTableAdapter.FillBy_Sport_League_Datcas(ZalteVikSQLiDataSet.ListMatch, daMAX, stFOOorHOORall, shPriorita, FceAllRegSta, _
              FceLike(txtRegSta0), FceLike(txtRegSta1), FceLike(txtRegSta2), FceLike(txtRegSta3), FceLike(txtRegSta4), _
              FceLike(txtRegSta5), FceLike(txtRegSta6), FceLike(txtRegSta7), FceLike(txtRegSta8), _
              loPocOddsMin_SEZA)
        ElseIf optSortDomaci.Checked Then
            ListMatchTableAdapter.FillBy_Match_DatCas(ZalteVikSQLiDataSet.ListMatch, daMAX, stFOOorHOORall, shPriorita, FceAllRegSta, _
              FceLike(txtRegSta0), FceLike(txtRegSta1), FceLike(txtRegSta2), FceLike(txtRegSta3), FceLike(txtRegSta4), _
              FceLike(txtRegSta5), FceLike(txtRegSta6), FceLike(txtRegSta7), FceLike(txtRegSta8), _
              loPocOddsMin_SEZA)
        Else
            'optSortHoste.Checked = True
            ListMatchTableAdapter.FillBy_Hoste_DatCas(ZalteVikSQLiDataSet.ListMatch, daMAX, stFOOorHOORall, shPriorita, FceAllRegSta, _
              FceLike(txtRegSta0), FceLike(txtRegSta1), FceLike(txtRegSta2), FceLike(txtRegSta3), FceLike(txtRegSta4), _
              FceLike(txtRegSta5), FceLike(txtRegSta6), FceLike(txtRegSta7), FceLike(txtRegSta8), _
              loPocOddsMin_SEZA)
        End If


        ' In SLOW download mode an empty grid produces a warning in the current UI language. A
        ' language value other than EN, DE or CZ shows nothing, because the Select has no Else.
        If frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW Then
            If DataGridViewSEZA.RowCount = 0 Then 'ZADNY ZAPAS ODPOVIDA ZADANI:
                Select Case modRegis.enJazykAkt
                    Case Is = modRegis.enJazyk.enJazykEN
                        MsgBox("NO SELECTED MATCH with downloaded odds " & "(Download in section " & """" & "Current prices" & """) !!!", MsgBoxStyle.Exclamation)
                    Case Is = modRegis.enJazyk.enJazykDE
                        MsgBox("Es wurde KEIN SPIEL mit heruntergeladenen Quoten ausgewahlt " & "(Herunterladen in Sektion " & """" & "Aktuelle Quoten" & """) !!!", MsgBoxStyle.Exclamation)
                    Case Is = modRegis.enJazyk.enJazykCZ
                        MsgBox("Nebyl vybrán ŽÁDNÝ ZÁPAS se staženými kurzy " & "(Download v sekci " & """" & "Aktuální kurzy" & """) !!!", MsgBoxStyle.Exclamation)
                End Select
            End If
        End If

        ' The list is rebuilt from scratch after every fill, so it always matches the rows just
        ' loaded. It starts with "|~|" and each row appends "idAut,code|~|". Example: rows 7 "A"
        ' and 9 "B" give "|~|7,A|~|9,B|~|".
        stSeznIdAut_SpoStaSouWom = "|~|"
        For Each drREK As ZalteVikSQLiDataSet.ListMatchRow In ZalteVikSQLiDataSet.ListMatch
            loIdAUT = drREK.idAut
            stSpo3Sta3Sou5Wom3 = drREK.stSpo3Sta3Sou5Wom3
            stSeznIdAut_SpoStaSouWom = stSeznIdAut_SpoStaSouWom & loIdAUT & "," & stSpo3Sta3Sou5Wom3 & "|~|"
        Next

        ' Refreshes the label after the table has been reloaded.
        SubShowPocVet()


    End Sub

    ''' <summary>
    ''' Reads the nine stored country slots through FceDejRegStaSEZA, not the text boxes. It returns
    ''' "QQQ" as soon as any slot is non-empty, and "%" only when all nine are empty.
    ''' </summary>
    Private Function FceAllRegSta() As String
        Dim shLoop As Short
        For shLoop = 0 To 8
            If FceDejRegStaSEZA(shLoop) <> "" Then Return "QQQ"
        Next
        Return "%"
    End Function

    ''' <summary>
    ''' Turns one country box into a LIKE pattern. "CZ" becomes "%CZ%", a substring match. An empty
    ''' box yields ",,," instead of a wildcard. The text is passed as typed, without upper-casing.
    ''' </summary>
    Private Function FceLike(ByVal txtREG_STA As TextBox) As String
        If txtREG_STA.Text = "" Then
            Return ",,,"
        Else
            Return "%" & txtREG_STA.Text & "%"
        End If
    End Function
    ''' <summary>
    ''' Counts the rows of the data table rather than the grid rows, so the label shows what the
    ''' last fill loaded.
    ''' </summary>
    Private Sub SubShowPocVet()
        If boFormLoaded = False Then
            Exit Sub
        End If

        labPocVet.Text = ZalteVikSQLiDataSet.ListMatch.Count.ToString
    End Sub
    Private Sub SubSetEnablNaplAktuFOO_HOC()

    End Sub


    ''' <summary>
    ''' Maps keys 0 to 5 onto the priority box. Keys above D9 are swallowed and cause no refill.
    ''' Every other key, including D6 to D9 and editing keys, falls through to a refill.
    ''' </summary>
    Private Sub txtPriorita_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPriorita.KeyDown
        If boFormLoaded = False Then
            Exit Sub
        End If

        If e.KeyCode >= Keys.NumPad0 And e.KeyCode <= Keys.NumPad5 Then
            ' NumPad key codes sit 48 above the digit characters. NumPad3 is 99, and 99 - 48 = 51,
            ' which is "3".
            txtPriorita.Text = Chr(e.KeyCode - 48)

        ElseIf e.KeyCode >= Keys.D0 And e.KeyCode <= Keys.D5 Then
            ' D0 to D5 have key codes 48 to 53, the same as the character codes of "0" to "5", so
            ' Chr gives the digit directly.
            txtPriorita.Text = Chr(e.KeyCode)

        ElseIf e.KeyCode > Keys.D9 Then
            'tyto nechce:
            e.SuppressKeyPress = True
            e.Handled = True
            Exit Sub
        End If

        SubFillSortedTable()

    End Sub


    ''' <summary>
    ''' Assigning the text from the key or spinner handlers also raises this event. It refills only
    ''' when the text parses and lies in 0..5, so "7" is ignored.
    ''' </summary>
    Private Sub txtPriorita_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPriorita.TextChanged
        If boFormLoaded = False Then
            Exit Sub
        End If

        'VOLEJ JEN KDYZ stPriorita je z intervalu (0...5):
        Dim byPRIORITA As Short
        If modDataRutiny.FceShortTryParseOK(txtPriorita.Text, byPRIORITA, 0) Then
            If byPRIORITA >= 0 And byPRIORITA <= 5 Then
                SubFillSortedTable()
            End If
        End If

    End Sub


    ''' <summary>
    ''' NumericUpDown1 acts as a spinner that rests at 1. Up makes it 2, which raises the priority
    ''' by one, capped at 5. Down makes it 0, which lowers it by one, floored at 0. Example:
    ''' priority 3 and a click up gives 4.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        If boFormLoaded = False Then
            Exit Sub
        End If

        txtPriorita.Focus()

        Dim byPRIORITA As Short

        If modDataRutiny.FceShortTryParseOK(txtPriorita.Text, byPRIORITA, 0) Then
            With NumericUpDown1
                If .Value = 2 And byPRIORITA < 5 Then
                    byPRIORITA = CType(byPRIORITA + 1, Short)
                    txtPriorita.Text = CStr(byPRIORITA)
                End If
                If .Value = 0 And byPRIORITA > 0 Then
                    byPRIORITA = CType(byPRIORITA - 1, Short)
                    txtPriorita.Text = CStr(byPRIORITA)
                End If

                ' Resetting to 1 raises ValueChanged again. With Value 1 neither branch runs, so
                ' the spinner is ready for the next click.
                .Value = 1
            End With
        End If

    End Sub

    ''' <summary>
    ''' After rows leave the grid, SubZapisZmen_ListMatch is called and the count label is
    ''' refreshed.
    ''' </summary>
    Private Sub DataGridViewSEZA_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridViewSEZA.RowsRemoved
        If boFormLoaded = False Then
            Exit Sub
        End If

        SubZapisZmen_ListMatch()

        SubShowPocVet()

    End Sub


    ''' <summary>
    ''' Deletes the current row's match after an OK/Cancel confirmation. Its odds and recorded sure
    ''' bets are then cleaned up and the list is refilled.
    ''' </summary>
    Private Sub butDelete1row_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelete1row.Click
        If boFormLoaded = False Then
            Exit Sub
        End If


        Dim daMATCH As Date
        Dim loIdAUT As Long
        Dim stDA As String = "01.01.1900"
        ' The string is converted with the current culture. Because day and month are both 01, the
        ' result is 1 January 1900 in either order. It is passed as the date argument of the
        ' delete, alongside the row's idAut.
        daMATCH = CType(stDA, DateTime)
        If MsgBoxResult.Ok = MsgBox(FceTextJA("OPRAVDU") & " " & FceTextJA("Odstranit aktuální řádek") & " ???", MsgBoxStyle.OkCancel, stTitleSeznZapa) Then

            Try
                ' With no current row, or a cell that cannot be read as Long, the sub returns
                ' before anything is deleted. The Stop only breaks when boVyvojProstr is set.
                loIdAUT = CType(DataGridViewSEZA.CurrentRow.Cells("idAut").Value, Long)
            Catch ex As Exception
                If boVyvojProstr Then
                    Stop
                End If
                Exit Sub
            End Try
            Try
                ' A failing delete is swallowed, and the cleanup and refill still run.
                ListMatchTableAdapter.DeleteQuery_idAutEQ_OR_daDateTimeMatchUserLT(loIdAUT, daMATCH)
            Catch ex As Exception
                If boVyvojProstr Then
                    Stop
                End If
            End Try

            ' The odds tables are cleaned first, then the sure-bet tables. Only after both is the
            ' list refilled, so the grid shows the state after all deletes.
            SubDeleteNeexOdds()
            SubDeleteNeexEvidSureBets()

            SubFillSortedTable()

        End If

    End Sub
    ''' <summary>
    ''' Deletes every match that starts before the current row's start time, as the confirmation
    ''' text states with " &lt; ". The row itself is not covered by the strict comparison. Example:
    ''' current row at 18:00, so matches at 17:30 are removed and 18:00 stays.
    ''' </summary>
    Private Sub butDeleteNrows_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDeleteNrows.Click
        If boFormLoaded = False Then
            Exit Sub
        End If


        'sebere z DtbListMatch zaznamy, jejichž daDateTimeMatchUser < datum:
        Dim daDateTimeMatchUserMIN As DateTime
        Try
            daDateTimeMatchUserMIN = CType(DataGridViewSEZA.CurrentRow.Cells("daDateTimeMatchUser").Value, DateTime)
        Catch ex As Exception
            If boVyvojProstr Then
                Stop
            End If
            ' Without a readable current row the cut-off becomes the current time, and the prompt
            ' offers to delete everything already started.
            daDateTimeMatchUserMIN = Now
        End Try

        If MsgBox(FceTextJA("OPRAVDU ODSTRANIT") & " - " & FceTextJA("evidované zápasy se začátkem") & " < " & FormatDateTime(daDateTimeMatchUserMIN, DateFormat.GeneralDate) & " ???", MsgBoxStyle.OkCancel, stTitleSeznZapa) = MsgBoxResult.Ok Then

            Try
                ' idAut 0 is passed, so the date comparison is what selects the rows here.
                ListMatchTableAdapter.DeleteQuery_idAutEQ_OR_daDateTimeMatchUserLT(0, daDateTimeMatchUserMIN)
            Catch ex As Exception
                If boVyvojProstr Then
                    Stop
                End If
            End Try

            SubDeleteNeexOdds()
            SubDeleteNeexEvidSureBets()

            SubFillSortedTable()


        End If

    End Sub

    ''' <summary>
    ''' Each delete has its own Try, so a failure in the bookmaker odds table does not prevent the
    ''' exchange odds delete.
    ''' </summary>
    Private Sub SubDeleteNeexOdds()
        If boFormLoaded = False Then
            Exit Sub
        End If


        Try
            taListOdds.DeleteQueryWHERE_NeexIN_ListMatch()
        Catch ex As Exception
            If boVyvojProstr Then
                Stop
            End If
        End Try

        Try
            taOddsExch.DeleteQueryWHERE_NeexIN_ListMatch()

        Catch ex As Exception
            If boVyvojProstr Then
                Stop
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as SubDeleteNeexOdds for the two sure-bet tables. Each runs independently and
    ''' its failure is only swallowed.
    ''' </summary>
    Private Sub SubDeleteNeexEvidSureBets()

        If boFormLoaded = False Then
            Exit Sub
        End If


        Try
            taSureBetsA.DeleteQueryWHERE_NeexIN_ListMatch()
        Catch ex As Exception
            If boVyvojProstr Then
                Stop
            End If
        End Try


        Try
            taSureBetsB.DeleteQueryWHERE_NeexIN_ListMatch()
        Catch ex As Exception
            If boVyvojProstr Then
                Stop
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Handling this event stops the grid's default error dialog for every column. Only a bad value
    ''' in the priority column gets a message.
    ''' </summary>
    Private Sub DataGridViewSEZA_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewSEZA.DataError
        If boFormLoaded = False Then
            Exit Sub
        End If

        If e.ColumnIndex = byColPrio Then
            MsgBox("Priorita musí být 0..5 !!!", MsgBoxStyle.Critical)
        End If
    End Sub


    ''' <summary>
    ''' Clamps a parsable priority into 0..5 before the row is left, for example 8 becomes 5 and -2
    ''' becomes 0, then calls SubZapisZmen_ListMatch. An unparsable value cancels validation, which
    ''' keeps the user in the row.
    ''' </summary>
    Private Sub DataGridViewSEZA_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridViewSEZA.RowValidating
        If boFormLoaded = False Then
            Exit Sub
        End If


        Dim byPRIORITA As Short
        Dim stPRIORITA As String

        With DataGridViewSEZA
            stPRIORITA = CType(.Rows.Item(e.RowIndex).Cells(byColPrio).Value, String)

            If modDataRutiny.FceShortTryParseOK(stPRIORITA, byPRIORITA, 0) Then
                If byPRIORITA < 0 Then
                    byPRIORITA = 0
                    .Rows.Item(e.RowIndex).Cells(byColPrio).Value = byPRIORITA
                End If
                If byPRIORITA > 5 Then
                    byPRIORITA = 5
                    .Rows.Item(e.RowIndex).Cells(byColPrio).Value = byPRIORITA
                End If

                SubZapisZmen_ListMatch()
            Else
                '"Priorita musi byt 0..5 !!!"
                e.Cancel = True
                Exit Sub
            End If

        End With

    End Sub


    ''' <summary>
    ''' A first click on a cell only records its column and row in shColLast and shRowLast. The
    ''' action runs only when the same cell is clicked again. Example: clicking row 2, column 3
    ''' stores it; clicking there once more acts.
    ''' </summary>
    Private Sub DataGridViewSEZA_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewSEZA.CellMouseClick

        If boFormLoaded = False Then
            Exit Sub
        End If

        Dim boStejnZaznam As Boolean
        ' True when the click is on a different cell from the last recorded one. The double-click
        ' handler updates only shColLast, so the two handlers share this state.
        boStejnZaznam = (shColLast <> e.ColumnIndex Or shRowLast <> e.RowIndex)
        shColLast = CType(e.ColumnIndex, Short)
        shRowLast = CType(e.RowIndex, Short)

        If boStejnZaznam Then
            Exit Sub
        End If


        Dim byPRIORITA As Short
        Dim stPRIORITA As String

        Dim stSeznIdAut_SpoStaSouWom_sel As String


        With DataGridViewSEZA
            ' In the priority column a repeated click lowers the priority by one, floored at 0.
            ' The change is written back through SubZapisZmen_ListMatch.
            If shColLast = byColPrio Then
                If e.RowIndex >= 0 Then
                    stPRIORITA = CType(.Rows.Item(e.RowIndex).Cells(byColPrio).Value, String)

                    If modDataRutiny.FceShortTryParseOK(stPRIORITA, byPRIORITA, 0) Then
                        'odDOWN
                        byPRIORITA = CType(byPRIORITA - 1, Short)
                        If byPRIORITA < 0 Then byPRIORITA = 0

                        .Rows.Item(e.RowIndex).Cells(byColPrio).Value = CType(byPRIORITA, Short)
                        ' Deselecting the cell and refreshing the edit makes the new value show at
                        ' once.
                        .Rows.Item(e.RowIndex).Cells(byColPrio).Selected = False
                        .RefreshEdit()

                        SubZapisZmen_ListMatch()

                    End If
                End If
            Else

                ' Any other column opens the view for the window's mode. KurzyProZapa opens odds
                ' with boJenAKT_SAKA False, SeznZapa does nothing, JisSazProZapa opens sure bets,
                ' and VyhSazProZapa opens value bets.
                Select Case enRezimSeznZapa_SEZA

                    Case Is = enRezimSeznZapa.enRezimSeznZapa_KurzyProZapa
                        SubKurzyProZapas(boJenAKT_SAKA:=False)

                    Case Is = enRezimSeznZapa.enRezimSeznZapa_SeznZapa

                    Case Is = enRezimSeznZapa.enRezimSeznZapa_JisSazProZapa
                        ' SubSetHodnotyProRadek runs before the sure bets are opened on a single
                        ' click. The double-click path does not call it.
                        Call SubSetHodnotyProRadek()
                        stSeznIdAut_SpoStaSouWom_sel = FceDejUdajSeznIdAut_SpoStaSouWom(loIdAutListMatchY)
                        ' SubCinnSureBets gets False only in TURBO download mode, and True
                        ' otherwise.
                        If frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO Then
                            SubCinnSureBets(False)
                        Else
                            SubCinnSureBets(True)
                        End If

                    Case enRezimSeznZapa.enRezimSeznZapa_VyhSazProZapa
                        SubCinnValuBets(False)

                    Case Else
                        If boVyvojProstr Then
                            Stop 'error
                        End If


                End Select
            End If
        End With

    End Sub


    ''' <summary>
    ''' On the priority column a double click raises the priority by two steps, each capped at 5.
    ''' Example: 2 becomes 4, and 4 becomes 5. Other columns open the mode's view, with odds opened
    ''' as boJenAKT_SAKA True.
    ''' </summary>
    Private Sub DataGridViewSEZA_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewSEZA.CellMouseDoubleClick

        If boFormLoaded = False Then
            Exit Sub
        End If

        shColLast = CType(e.ColumnIndex, Short)

        Dim byPRIORITA As Short

        With DataGridViewSEZA
            If shColLast = byColPrio Then
                If e.RowIndex >= 0 Then
                    Dim stPRIORITA As Object
                    stPRIORITA = .Rows.Item(e.RowIndex).Cells(byColPrio).Value

                    If modDataRutiny.FceShortTryParseOK(CType(stPRIORITA, String), byPRIORITA, 0) Then
                        'odDOWN "up to bottom":
                        byPRIORITA = CType(byPRIORITA + 1, Short)
                        If byPRIORITA > 5 Then byPRIORITA = 5

                        'odDOWN "up to bottom":
                        byPRIORITA = CType(byPRIORITA + 1, Short)
                        If byPRIORITA > 5 Then byPRIORITA = 5


                        .Rows.Item(e.RowIndex).Cells(byColPrio).Value = CType(byPRIORITA, Short)
                        .Rows.Item(e.RowIndex).Cells(byColPrio).Selected = False
                        .RefreshEdit()

                        SubZapisZmen_ListMatch()

                    End If
                End If

            Else

                Select Case enRezimSeznZapa_SEZA

                    Case Is = enRezimSeznZapa.enRezimSeznZapa_KurzyProZapa
                        SubKurzyProZapas(boJenAKT_SAKA:=True)

                    Case Is = enRezimSeznZapa.enRezimSeznZapa_SeznZapa

                    Case Is = enRezimSeznZapa.enRezimSeznZapa_JisSazProZapa
                        If frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO Then
                            SubCinnSureBets(False)
                        Else
                            SubCinnSureBets(True)
                        End If

                    Case enRezimSeznZapa.enRezimSeznZapa_VyhSazProZapa
                        SubCinnValuBets(False)

                    Case Else
                        If boVyvojProstr Then
                            Stop
                        End If

                End Select
            End If
        End With
    End Sub

    ''' <summary>
    ''' Gathers idAut, event ID, league, start and match text from the current row and hands them to
    ''' frmMDIparent.SubMenuKurzyProZapas1ClickPom. Unreadable cells fall back to 0, "%", "",
    ''' Date.MinValue and "".
    ''' </summary>
    Private Sub SubKurzyProZapas(ByVal boJenAKT_SAKA As Boolean)
        'SAKA: Aktuální sázkařovy sazby

        If boFormLoaded = False Then
            Exit Sub
        End If

        Dim loIdAUT As Long
        Try
            loIdAUT = CType(DataGridViewSEZA.CurrentRow.Cells("idAut").Value, Long)
        Catch ex As Exception
            loIdAUT = 0
        End Try
        Dim stEVENT_ID As String
        Dim stLeague50, stDA, stMacth50, stSeznIdAut_SpoStaSouWom_sel As String
        Try
            stEVENT_ID = CType(DataGridViewSEZA.CurrentRow.Cells("stEvent_ID").Value, String)
        Catch ex As Exception
            stEVENT_ID = "%"
        End Try
        ' AndAlso runs the count queries only in SLOW mode. In SLOW mode a match with no stored
        ' odds stops here with a message.
        If frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW AndAlso _
            FcePocetKurzuProZapas(stEVENT_ID, loIdAUT) <= 0 Then
            MsgBox(UCase(FceTextJA("Nenalezeny žádné kurzy pro zápas")) + " !!!", MsgBoxStyle.Critical)
            Exit Sub
        End If


        Try
            stLeague50 = CType(DataGridViewSEZA.CurrentRow.Cells("stLeague50").Value, String)
        Catch ex As Exception
            stLeague50 = ""
        End Try
        Try
            ' The start is carried as a string and converted back to Date when passed on. Both
            ' conversions use the current culture.
            stDA = CType(DataGridViewSEZA.CurrentRow.Cells("daDateTimeMatchUser").Value, String)
        Catch ex As Exception
            stDA = CType(Date.MinValue, String)
        End Try
        Try
            stMacth50 = CType(DataGridViewSEZA.CurrentRow.Cells("stMatch50").Value, String)
        Catch ex As Exception
            stMacth50 = ""
        End Try

        stSeznIdAut_SpoStaSouWom_sel = FceDejUdajSeznIdAut_SpoStaSouWom(loIdAUT)

        frmMDIparent.SubMenuKurzyProZapas1ClickPom(False, loIdAUT, stEVENT_ID, 0, stLeague50, stMacth50, CType(stDA, Date), stSeznIdAut_SpoStaSouWom_sel, boJenAKT_SAKA)

    End Sub
    ''' <summary>
    ''' Adds bookmaker odds counted by event ID to exchange odds counted by ListMatch idAut.
    ''' Example: 12 + 0 = 12. A failing count query contributes 0 instead of an error.
    ''' </summary>
    Private Function FcePocetKurzuProZapas(ByVal stEVENT_ID As String, ByVal loIdAUT_ListMatch As Long) As Long
        Dim loPocetSbo, loPocetExc As Long
        Try
            loPocetSbo = CType(taListOdds.ScalarQueryCount_WhereStEventID_EQ(stEVENT_ID), Long)
        Catch ex As Exception
            If boVyvojProstr Then
                Stop
            End If
            loPocetSbo = 0
        End Try
        Try
            loPocetExc = CType(taOddsExch.ScalarQueryCount_WhereIdAutListMatch_EQ(loIdAUT_ListMatch), Long)
        Catch ex As Exception
            loPocetExc = 0
        End Try

        Return loPocetSbo + loPocetExc

    End Function

    Private Sub butRegStaPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butRegStaPlus.Click
        ' The list is refilled whenever the dialog closes, whatever the user did in it.
        frmRegiStat.ShowDialog()
        SubFillSortedTable()

    End Sub
    Private Sub butRegStaDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butRegStaDel.Click
        ' Empties all nine stored country slots and the label, then refills. FceAllRegSta then
        ' returns "%".
        Dim shIx As Short
        For shIx = 0 To 8
            SubUlozRegStaSEZA(shIx, "")
        Next
        labPopSta.Text = ""
        SubFillSortedTable()

    End Sub
    ''' <summary>
    ''' One Enter handler is shared by all nine country boxes. Moving focus on raises LostFocus on
    ''' the box being left, and for boxes that handle it, that stores and checks the code.
    ''' </summary>
    Private Sub txtRegSta0_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRegSta1.KeyDown, txtRegSta0.KeyDown, txtRegSta8.KeyDown, txtRegSta7.KeyDown, txtRegSta6.KeyDown, txtRegSta5.KeyDown, txtRegSta4.KeyDown, txtRegSta3.KeyDown, txtRegSta2.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            Try
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            Catch exSELECT As Exception
                If boVyvojProstr Then
                    Stop
                End If
            End Try
        End If


    End Sub
    ''' <summary>
    ''' A right-click clears slot 0 and refills immediately.
    ''' </summary>
    Private Sub txtRegSta0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtRegSta0.MouseDown
        If e.Button = MouseButtons.Right Then
            SubUlozRegStaSEZA(0, "")
            SubFillSortedTable()
        End If
    End Sub
    ''' <summary>
    ''' Stores the upper-cased text in slot 0 and checks it with FceKodStaOK. An invalid code is
    ''' cleared again and the country dialog opens. An empty box leaves the stored slot unchanged,
    ''' yet the list is still refilled.
    ''' </summary>
    Private Sub txtRegSta0_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtRegSta0.LostFocus
        If boFormLoaded = False Then
            Exit Sub
        End If

        If txtRegSta0.Text <> "" Then
            SubUlozRegStaSEZA(0, txtRegSta0.Text.ToUpper())
            If Not FceKodStaOK(0) Then
                SubUlozRegStaSEZA(0, "")
                frmRegiStat.ShowDialog()
            End If
        End If

        SubFillSortedTable()

    End Sub

    ''' <summary>
    ''' Slots 1 to 4 repeat the right-click clear and LostFocus store-and-validate pattern of slot
    ''' 0, each with its own index.
    ''' </summary>
    Private Sub txtRegSta1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtRegSta1.MouseDown
        If e.Button = MouseButtons.Right Then
            SubUlozRegStaSEZA(1, "")
            SubFillSortedTable()
        End If
    End Sub
    Private Sub txtRegSta1_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtRegSta1.LostFocus
        If boFormLoaded = False Then
            Exit Sub
        End If

        If txtRegSta1.Text <> "" Then
            SubUlozRegStaSEZA(1, txtRegSta1.Text.ToUpper())
            If Not FceKodStaOK(1) Then
                SubUlozRegStaSEZA(1, "")
                frmRegiStat.ShowDialog()
            End If
        End If

        SubFillSortedTable()

    End Sub

    Private Sub txtRegSta2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtRegSta2.MouseDown
        If e.Button = MouseButtons.Right Then
            SubUlozRegStaSEZA(2, "")
            SubFillSortedTable()
        End If
    End Sub
    Private Sub txtRegSta2_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtRegSta2.LostFocus
        If boFormLoaded = False Then
            Exit Sub
        End If

        If txtRegSta2.Text <> "" Then
            SubUlozRegStaSEZA(2, txtRegSta2.Text.ToUpper())
            If Not FceKodStaOK(2) Then
                SubUlozRegStaSEZA(2, "")
                frmRegiStat.ShowDialog()
            End If
        End If

        SubFillSortedTable()

    End Sub

    Private Sub txtRegSta3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtRegSta3.MouseDown
        If e.Button = MouseButtons.Right Then
            SubUlozRegStaSEZA(3, "")
            SubFillSortedTable()
        End If
    End Sub
    Private Sub txtRegSta3_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtRegSta3.LostFocus
        If boFormLoaded = False Then
            Exit Sub
        End If

        If txtRegSta3.Text <> "" Then
            SubUlozRegStaSEZA(3, txtRegSta3.Text.ToUpper())
            If Not FceKodStaOK(3) Then
                SubUlozRegStaSEZA(3, "")
                frmRegiStat.ShowDialog()
            End If
        End If

        SubFillSortedTable()

    End Sub

    Private Sub txtRegSta4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtRegSta4.MouseDown
        If e.Button = MouseButtons.Right Then
            SubUlozRegStaSEZA(4, "")
            SubFillSortedTable()
        End If
    End Sub
    Private Sub txtRegSta4_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtRegSta4.LostFocus
        If boFormLoaded = False Then
            Exit Sub
        End If

        If txtRegSta4.Text <> "" Then
            SubUlozRegStaSEZA(4, txtRegSta4.Text.ToUpper())
            If Not FceKodStaOK(4) Then
                SubUlozRegStaSEZA(4, "")
                frmRegiStat.ShowDialog()
            End If
        End If

        SubFillSortedTable()

    End Sub

End Class
