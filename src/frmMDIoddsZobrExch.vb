''' <summary>
''' Lists exchange odds per match in DataGridView1 from View_ListMatch_OddsExch1, filled through its
''' table adapter in Load, and offers a small popup menu built on dgSubMenu for the selected row.
''' SubMoveResize is called from Load, from Move, from Resize and on every Timer1 tick, so the child
''' keeps clamping its position and height to the parent's current size; the timer runs from Load
''' until FormClosed. A right-click on the grid shows dgSubMenu, whose rows carry an action code
''' from enTypCinnZE in a hidden column. Clicking a menu cell reads the current grid row and passes
''' its values to frmMDIparent. The lo*Poc* fields hold the state for dragging the menu between
''' mouse-down, mouse-move and mouse-up.
''' </summary>
Public Class frmMDIoddsZobrExch

    ''' <summary>
    ''' Action codes written into the hidden second column of dgSubMenu rows;
    ''' dgSubMenu_CellMouseClick dispatches on the same values.
    ''' </summary>
    Private Enum enTypCinnZE
        enTypCinnOddsZobrZal3 = 3
        enTypCinnValuBetsAkt5 = 5
        enTypCinnValuBetsAll6 = 6
        enTypCinnSureBetsAkt7 = 7
        enTypCinnSureBetsAll8 = 8
    End Enum
    Public stEventID_OddsZobrExch As String
    ''' <summary>
    ''' Read in Load: a negative value fills the grid with the "ALL" argument and hides the league
    ''' row; zero or more fills with "NO" and shows stLeague50_OddsZobrExch.
    ''' </summary>
    Public loIdAutListMatch_OddsZobrExch As Long
    Public stLeague50_OddsZobrExch As String

    ''' <summary>
    ''' Menu position at the start of a drag, captured in dgSubMenu_MouseDown.
    ''' </summary>
    Dim loGridPocX, loGridPocY As Long
    ''' <summary>
    ''' Screen position of the mouse at the start of a drag; -1 marks no drag, and MouseMove only
    ''' moves the menu when these hold a recorded position.
    ''' </summary>
    Dim loFormMousPosiPocX, loFormMousPosiPocY As Long
    Dim mFormMousePositionPoc, mFormMousePositionAkt As Point
    Dim stX

    ''' <summary>
    ''' Timer1 has no Interval set in the designer, so it ticks at the Windows Forms default of 100
    ''' ms and keeps re-fitting the form while the parent changes size.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Call SubMoveResize(False)
    End Sub

    Private Sub frmMDIoddsZobr_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Call SubMoveResize(False)
    End Sub

    Private Sub frmMDIoddsZobr_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        Call SubMoveResize(False)
    End Sub

    ''' <summary>
    ''' Child width is taken as 849 plus a 20-pixel margin, height is capped at 1999 with a 64-pixel
    ''' margin, and 468 is the lowest height it will shrink to when moved to the top. Left and Top
    ''' are clamped to zero before the boJen1Form check, so that clamping still happens when the
    ''' rest is skipped.
    ''' </summary>
    Private Sub SubMoveResize(ByVal boINIT As Boolean)
        Dim inDifW, inDifH As Integer
        Dim stMsg As String
        Dim stFrmmDIParentHeight As String
        Dim inWind2Bot, inTopLimit As Integer

        With frmMDIparent
            If Me.Left < 0 Then Me.Left = 0
            If Me.Top < 0 Then Me.Top = 0

            If frmMDIparent.boJen1Form Then Exit Sub

            stMsg = "Wi=" & .Width & " MinWi=" & 849 & " He=" & .Height & " MinHe=" & 468
            ' A maximized child is restored to normal at height 1999 and Top 0 only when the
            ' parent is at least 849+20 wide and 1999+64 high.
            If Me.WindowState = FormWindowState.Maximized Then
                inDifW = .Width - 849 - 20
                inDifH = .Height - 1999 - 64
                If inDifW >= 0 And inDifH >= 0 Then
                    Me.WindowState = FormWindowState.Normal
                    Me.Height = 1999
                    Me.Top = 0
                End If
            ElseIf Me.WindowState = FormWindowState.Normal Then
                stMsg = "Wi=" & .Width & " MinWi=" & 849 & " He=" & .Height & " MinHe=" & 468 & _
                        "Me.Top=" & Me.Top & "Me.Left=" & Me.Left
                stFrmmDIParentHeight = Math.Min(Me.Height, 1999)
                ' Negative inDifW or inDifH is how far the form overhangs the parent's right or
                ' bottom edge. Example: parent Width 1000, Left 200 gives 1000-849-20-200 = -69;
                ' since 200-69 >= 0 the form moves to Left 131.
                inDifW = .Width - 849 - 20 - Me.Left
                inDifH = .Height - stFrmmDIParentHeight - 64 - Me.Top
                If inDifW < 0 Or inDifH < 0 Then
                    If inDifW < 0 And (Me.Left + inDifW >= 0) Then
                        Me.Left = Me.Left + inDifW
                        inDifW = 0
                    End If
                    ' The form is first moved up to absorb the overhang. Example: parent Height
                    ' 700, form Height 500, Top 200 gives inDifH = 700-500-64-200 = -64, so Top
                    ' becomes 136.
                    If inDifH < 0 And (Me.Top + inDifH >= 0) Then
                        inWind2Bot = Me.Top
                        If Math.Abs(inDifH) < inWind2Bot Then
                            Me.Top = Me.Top + inDifH
                            inDifH = 0
                        Else
                            Me.Top = 0
                            inDifH = inDifH + inWind2Bot
                            inTopLimit = Me.Height - 468
                            If (inTopLimit > 0) AndAlso Math.Abs(inDifH) < inTopLimit Then
                                Me.Height = Me.Height + inDifH
                                inDifH = 0
                            End If
                            inWind2Bot = inWind2Bot + inDifH
                        End If
                    End If
                    ' Any overhang left is taken off the height while it is less than Height-350.
                    ' Example: parent Height 560, form Height 500, Top 20 gives inDifH = -24; Top
                    ' cannot absorb it, so Height becomes 476.
                    If inDifH < 0 And Math.Abs(inDifH) < (Me.Height - 350) Then
                        Me.Height = Me.Height + inDifH
                        inDifH = 0
                    End If
                    ' When the form still cannot fit, maximizing it lets the MDI parent size it.
                    If inDifW < 0 Or inDifH < 0 Then Me.WindowState = FormWindowState.Maximized
                ElseIf boINIT And inDifH > 0 Then
                    Me.Height = Me.Height + inDifH
                End If
            End If

            ' The grid keeps its bottom edge in step with the form: at Height 466 and grid Top 54
            ' it is 407-41 = 366 high, and each extra pixel of form height adds one. Load later
            ' changes Top to 13, so the new height takes effect on the next tick, move or resize.
            DataGridView1.Height = 407 - (DataGridView1.Top - 13) + (Me.Height - 466)

        End With

    End Sub

    Private Sub frmMDIoddsZobr_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stops the ticks from resizing a closed form.
        Timer1.Enabled = False
    End Sub

    Private Sub frmMDIoddsZobr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.View_ListMatch_OddsExch1TableAdapter.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        Me.View_ListMatch_OddsExch1TableAdapter.Fill(Me.ZalteVikSQLiDataSet.View_ListMatch_OddsExch1)
        Timer1.Enabled = True
        Me.ShowIcon = False

        Call SubMoveResize(True)

        With Me.View_ListMatch_OddsExch1TableAdapter
            ' The adapter has ClearBeforeFill set, so the refill below replaces the rows loaded
            ' above. Errors are swallowed; Stop halts there only when boVyvojProstr is set.
            .Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
            If loIdAutListMatch_OddsZobrExch < 0 Then
                Try
                    .FillBy_IdAutListMatchORall(Me.ZalteVikSQLiDataSet.View_ListMatch_OddsExch1, CType(loIdAutListMatch_OddsZobrExch, Long?), "ALL")
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try
            Else
                Try
                    .FillBy_IdAutListMatchORall(Me.ZalteVikSQLiDataSet.View_ListMatch_OddsExch1, CType(loIdAutListMatch_OddsZobrExch, Long?), "NO")
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try
            End If
        End With

        ' Headers are replaced by column index, so the designer's column order must stay as it is:
        ' index 0 is stEvent_ID through index 7 for the LAY odds. Column 1 keeps its designer
        ' text.
        labLeague50.Text = FceTextJA("Soutěž") & " : "
        With DataGridView1
            .Columns(0).HeaderText = "#BetFair"
            .Columns(2).HeaderText = FceTextJA("Sport")
            .Columns(3).HeaderText = FceTextJA("Zápas")
            .Columns(4).HeaderText = FceTextJA("Datum") & "+" & FceTextJA("Čas")
            .Columns(5).HeaderText = FceTextJA("Typ kurzu")
            .Columns(6).HeaderText = FceStr1charToUp(FceTextJA("kurz")) & "BAC"
            .Columns(7).HeaderText = FceStr1charToUp(FceTextJA("kurz")) & "LAY"
        End With

        ' With no league row the grid moves up to Top 13.
        If loIdAutListMatch_OddsZobrExch < 0 Then
            labLeague50.Visible = False
            txtLeague50.Visible = False
            With DataGridView1
                .Top = 13
            End With
        Else
            labLeague50.Visible = True
            txtLeague50.Visible = True
            txtLeague50.Text = stLeague50_OddsZobrExch
        End If


    End Sub

    Private Sub DataGridView1_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValidated
        Dim shTypKur As Short
        Dim stMatch As String
        Dim stCellValue As String

        ' Runs only for the odds-type column and only when boVyvojProstr is set.
        If e.ColumnIndex <> 5 Then Exit Sub
        If Not (boVyvojProstr) Then Exit Sub

        With Me.DataGridView1
            Try
                stMatch = .Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            Catch ex As Exception
                stMatch = ""
            End Try
            If stMatch = "" Then Exit Sub
            ' A cell holding a number from 3 to 262 is replaced with FceTypKurText of that number,
            ' so "5" becomes FceTypKurText(5); text that does not parse, or numbers outside the
            ' range, are left as they are.
            If FceShortTryParseOK(stMatch, shTypKur, 0) = True Then
                If shTypKur >= 3 Then
                    If shTypKur <= 262 Then
                        .Rows(e.RowIndex).Cells(e.ColumnIndex).Value = FceTypKurText(shTypKur)
                    End If
                End If
            End If
            Try
                stCellValue = Trim(.Rows(e.RowIndex).Cells(1).Value)
            Catch ex As Exception
                stCellValue = ""
            End Try
            ' Fills the cell from the row above, which needs e.RowIndex to be at least 1.
            If stCellValue = "" AndAlso e.RowIndex > 0 Then .Rows(e.RowIndex).Cells(1).Value = Trim(.Rows(e.RowIndex - 1).Cells(1).Value)
            Try
                stCellValue = Trim(.Rows(e.RowIndex).Cells(2).Value)
            Catch ex As Exception
                stCellValue = ""
            End Try
            If stCellValue = "" AndAlso e.RowIndex > 0 Then .Rows(e.RowIndex).Cells(2).Value = Trim(.Rows(e.RowIndex - 1).Cells(2).Value)
            Try
                stCellValue = Trim(.Rows(e.RowIndex).Cells(3).Value)
            Catch ex As Exception
                stCellValue = ""
            End Try
            If stCellValue = "" AndAlso e.RowIndex > 0 Then .Rows(e.RowIndex).Cells(3).Value = Trim(.Rows(e.RowIndex - 1).Cells(3).Value)
            Try
                stCellValue = Trim(.Rows(e.RowIndex).Cells(4).Value)
            Catch ex As Exception
                stCellValue = ""
            End Try
            If stCellValue = "" AndAlso e.RowIndex > 0 Then .Rows(e.RowIndex).Cells(4).Value = Trim(.Rows(e.RowIndex - 1).Cells(4).Value)
        End With

    End Sub

    ''' <summary>
    ''' The BAC and LAY columns are bound to the odds as OddsExch stores them (FKK text); they show
    ''' the odds value.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If e.ColumnIndex <> SgOddBACDataGridViewTextBoxColumn.Index And e.ColumnIndex <> SgOddLAYDataGridViewTextBoxColumn.Index Then Exit Sub
        If TypeOf e.Value Is String Then
            e.Value = FceNumToStr3N(FceDekodKurz(e.Value))
            e.FormattingApplied = True
        End If
    End Sub

    Private Sub FrmMDIoddsZobrExch_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then dgSubMenu.Visible = False
    End Sub

    Private Sub DataGridView1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDown
        Dim stPol As Object = New List(Of clsRadekStrLong)
        Dim byIndPol As Byte

        With dgSubMenu
            ' Any button other than the right one closes the menu.
            If e.Button <> Windows.Forms.MouseButtons.Right Then
                .Visible = False
                Exit Sub
            End If

            ' Runs only on first use: binding a list of ten clsRadekStrLong items creates the
            ' menu's two columns and its rows. Column 0 shows the text, and column 1 is hidden and
            ' holds the action code.
            If .ColumnCount = 0 Then
                stPol.Add(New clsRadekStrLong("Polozka 0", 0))
                stPol.Add(New clsRadekStrLong("Polozka 1", 1))
                stPol.Add(New clsRadekStrLong("Polozka 2", 2))
                stPol.Add(New clsRadekStrLong("Polozka 3", 2))
                stPol.Add(New clsRadekStrLong("Polozka 4", 2))
                stPol.Add(New clsRadekStrLong("Polozka 5", 2))
                stPol.Add(New clsRadekStrLong("Polozka 6", 2))
                stPol.Add(New clsRadekStrLong("Polozka 7", 2))
                stPol.Add(New clsRadekStrLong("Polozka 8", 2))
                stPol.Add(New clsRadekStrLong("Polozka 9", 2))
                .Visible = True
                .ColumnCount = 0
                .DataSource = stPol
                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
                .RowTemplate.MinimumHeight = 14
                .RowTemplate.Height = 17
                .ColumnHeadersVisible = True
                .ColumnHeadersHeight = 24
                .DefaultCellStyle.SelectionBackColor = Color.White
                .DefaultCellStyle.SelectionForeColor = Color.Black
                .ColumnHeadersDefaultCellStyle.BackColor = Color.Aquamarine
                .Width = 240
                .Columns(0).HeaderText = "Menu"
                .Columns(0).Visible = True
                .Columns(0).Width = 240
                .Columns(0).DisplayIndex = 1
                .Columns(1).Visible = False
                .Columns(1).Width = 20
                .Columns(1).DisplayIndex = 0
            End If

            .Visible = True

            ' Each right-click rewrites only the first three rows with localized text and their
            ' action codes; byIndPol ends at 4 and drives the height.
            byIndPol = 1
            .Rows(0).Cells(0).Value = FceTextJA("Zobrazit kurzy") & " " & FceTextJA("pro zápas")
            .Rows(0).Cells(1).Value = enTypCinnZE.enTypCinnOddsZobrZal3
            byIndPol = byIndPol + 1
            .Rows(1).Cells(0).Value = FceTextJA("Výhodné sázky") & " " & FceTextJA("pro zápas")
            .Rows(1).Cells(1).Value = enTypCinnZE.enTypCinnValuBetsAll6
            byIndPol = byIndPol + 1
            .Rows(2).Cells(0).Value = FceTextJA("Jisté sázky") & " " & FceTextJA("pro zápas")
            .Rows(2).Cells(1).Value = enTypCinnZE.enTypCinnSureBetsAll8
            byIndPol = byIndPol + 1

            ' The header and the three labelled rows at their row height, plus the border where it
            ' lies outside the client area, so the other rows stay cut off.
            .Height = .ColumnHeadersHeight + (byIndPol - 1) * .Rows(0).Height + .Height - .ClientSize.Height
            ' e.X and e.Y are relative to DataGridView1, and the menu is placed 25 pixels below
            ' the cursor.
            .Left = e.X
            .Top = e.Y + 25
            ' The menu flips above the cursor when it would run past the form's bottom. Example:
            ' Top 405 and Height 90 against a form 466 high gives Top 405-90-35 = 280.
            If (.Top + .Height) > Me.Height Then .Top = .Top - .Height - 35
        End With

    End Sub

    Private Sub dgSubMenu_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgSubMenu.MouseDown
        With dgSubMenu
            If .Visible Then
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    ' MousePosition is in screen coordinates, so later moves are measured against
                    ' this point, whatever control the mouse is over.
                    mFormMousePositionPoc = MousePosition
                    loFormMousPosiPocX = mFormMousePositionPoc.X
                    loFormMousPosiPocY = mFormMousePositionPoc.Y
                    If .Visible Then
                        loGridPocX = .Left
                        loGridPocY = .Top
                    End If
                End If
            End If
        End With
    End Sub

    Private Sub dgSubMenu_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgSubMenu.MouseMove
        Dim lnov1, lonov2 As Long

        If loFormMousPosiPocX >= 0 And loFormMousPosiPocY > 0 Then
            With dgSubMenu
                mFormMousePositionAkt = Windows.Forms.Control.MousePosition
                ' The new position is the start position plus the mouse delta. Example: start
                ' mouse (500,300), menu at (100,200), mouse now at (520,310) moves the menu to
                ' (120,210).
                lnov1 = loGridPocX + mFormMousePositionAkt.X - loFormMousPosiPocX
                lonov2 = loGridPocY + mFormMousePositionAkt.Y - loFormMousPosiPocY
                .Left = lnov1
                .Top = lonov2
            End With
        End If
    End Sub

    ''' <summary>
    ''' Any mouse-up hides the menu and resets the drag markers to -1.
    ''' </summary>
    Private Sub dgSubMenu_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgSubMenu.MouseUp
        dgSubMenu.Visible = False
        loFormMousPosiPocX = -1
        loFormMousPosiPocY = -1
    End Sub

    Private Sub dgSubMenu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgSubMenu.KeyDown
        If e.KeyCode = Keys.Escape Then dgSubMenu.Visible = False
    End Sub

    Private Sub dgSubMenu_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgSubMenu.CellMouseClick
        Dim loIdAutListMatch As Long
        Dim stEvent_ID As String
        Dim stLeague50 As String
        Dim stSpo3Sta3Sou5Wom3 As String
        Dim daDatumCasNow As Date
        Dim stMatch50 As String
        Dim inPocKurz As Long = 0
        Dim stZprava As String
        Dim byValue As Byte
        Dim loRemoteIdItem As Long

        ' Clicks on the header row (index -1) are ignored.
        If e.RowIndex < 0 Then Exit Sub
        dgSubMenu.Visible = True
        loFormMousPosiPocX = -1
        loFormMousPosiPocY = -1

        With View_ListMatch_OddsExch1TableAdapter
            .Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        End With

        Try
            ' Cells are looked up by the column Name set in the designer, so renaming a column
            ' makes its lookup fail silently. The fallbacks are 0 for the id, "%" for the event,
            ' "" for text and DateTime.MinValue for the date.
            loIdAutListMatch = DataGridView1.CurrentRow.Cells("IdAutListMatchDataGridViewTextBoxColumn").Value
        Catch ex As Exception
            loIdAutListMatch = 0
        End Try
        Try
            stEvent_ID = DataGridView1.CurrentRow.Cells("stEvent_ID").Value
        Catch ex As Exception
            stEvent_ID = "%"
        End Try
        Try
            stLeague50 = DataGridView1.CurrentRow.Cells("StLeague50DataGridViewTextBoxColumn").Value
        Catch ex As Exception
            stLeague50 = ""
        End Try
        Try
            stSpo3Sta3Sou5Wom3 = DataGridView1.CurrentRow.Cells("stSpo3Sta3Sou5Wom3").Value
        Catch ex As Exception
            stSpo3Sta3Sou5Wom3 = ""
        End Try
        Try
            daDatumCasNow = DataGridView1.CurrentRow.Cells("daDateTimeMatchUser").Value
        Catch ex As Exception
            daDatumCasNow = DateTime.MinValue
        End Try
        Try
            stMatch50 = DataGridView1.CurrentRow.Cells("stMatch50").Value
        Catch ex As Exception
            stMatch50 = ""
        End Try

        With dgSubMenu
            ' Code 3 opens the match odds in the parent. Code 6 first fills the bookmaker odds for
            ' the event, then opens value bets. Code 8 also fills the exchange back/lay offers for
            ' the match before opening sure bets.
            Select Case .Rows(e.RowIndex).Cells(1).Value
                Case enTypCinnZE.enTypCinnOddsZobrZal3
                    frmMDIparent.SubMenuKurzyProZapas1ClickPom(False, loIdAutListMatch, stEvent_ID, 0, FceAddZlevaSpo3_ToStLeague50(stSpo3Sta3Sou5Wom3, stLeague50), stMatch50, daDatumCasNow, stSpo3Sta3Sou5Wom3, False)

                Case enTypCinnZE.enTypCinnValuBetsAll6
                    Call SubFillArKurBookma(False, stEvent_ID, -1, False, False, inPocKurz)
                    frmMDIparent.SubMenuValuBetsClickPom(False, True, stMatch50, FceAddZlevaSpo3_ToStLeague50(stSpo3Sta3Sou5Wom3, stLeague50), daDatumCasNow, loIdAutListMatch)

                Case enTypCinnZE.enTypCinnSureBetsAll8
                    Call SubFillArKurBookma(False, stEvent_ID, -1, False, False, inPocKurz)
                    Call SubFillArBacLayExchan(False, loIdAutListMatch, -1, False, enEXCH01nA_Nabidky_BLtyp.enEXCH1_pouzNabidka_BL, loRemoteIdItem)
                    Call frmMDIparent.SubFrmMDIvstuKoKuClick(True, stMatch50, FceAddZlevaSpo3_ToStLeague50(stSpo3Sta3Sou5Wom3, stLeague50), daDatumCasNow, stEvent_ID, loIdAutListMatch, stSpo3Sta3Sou5Wom3, True, True)

                Case Else
                    If boVyvojProstr Then Stop

            End Select
        End With

    End Sub

End Class
