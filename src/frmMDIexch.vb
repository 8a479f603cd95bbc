Option Strict Off
Option Explicit On

Imports System.IO


''' <summary>
''' Edits made in the grid stay in the bound DataSet and reach the database only through
''' SubZachranaRowsExch, which OK, export and row deletion call; import writes the database
''' directly. The two Boolean fields below decide when grid events count as user edits.
''' </summary>
Public Class frmMDIexch

    ''' <summary>
    ''' Gate for the grid handlers. CellValidated, CellMouseClick, CurrentCellChanged, RowsRemoved
    ''' and RowValidating all exit while it is False. It is False during Load, during import and
    ''' while CellMouseClick rewrites other rows. Shown and the end of the import set it back to
    ''' True.
    ''' </summary>
    Dim boFormNaplnen As Boolean
    ''' <summary>
    ''' Set by any current-cell move once the form is filled. When it is True, closing the form or
    ''' pressing Cancel asks before discarding. Shown, OK, Cancel, export, import and
    ''' SubZachranaRowsExch clear it.
    ''' </summary>
    Dim boZmenaExch As Boolean
    ''' <summary>
    ''' RowEnter sets it when the current cell is entering the grid's new line.
    ''' </summary>
    Dim boVstupNovyRadek As Boolean

    ''' <summary>
    ''' Built once in Load and reused as the window text and as the caption of every message box.
    ''' </summary>
    Dim stTitleExch As String

    ''' <summary>
    ''' This pair records the last name validated in the name column and the code FceSaKaNazTo_SaKa4
    ''' proposed for it. RowValidating offers the proposed code only when the row's name still
    ''' matches stNameExch_For_NazTo_Exch4.
    ''' </summary>
    Dim stNazTo_Exch4 As String
    Dim stNameExch_For_NazTo_Exch4 As String

    ''' <summary>
    ''' These indexes must match the column order passed to Columns.AddRange in the designer: name,
    ''' code, currency, "&lt;", tax, active, default. Reordering the designer columns without
    ''' changing these would send every handler to the wrong cell.
    ''' </summary>
    Const byColExchName As Integer = 0
    Const byColExch4 As Integer = 1
    Const byColCurr3ch As Integer = 2
    Const byColCurr1ch As Integer = 3
    Const byColExchTax As Integer = 4
    Const byColActive As Integer = 5
    Const byColDefault As Integer = 6


    ''' <summary>
    ''' Re-runs the layout with boINIT False on every tick. Load enables the timer and FormClosed
    ''' disables it.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        SubMoveResize(False)
    End Sub

    Private Sub frmMDIexch_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        SubMoveResize(False)
    End Sub

    Private Sub frmMDIexch_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        SubMoveResize(False)
    End Sub

    ''' <summary>
    ''' Keeps this form inside frmMDIparent, allowing 714+20 pixels of width and up to 1999+64 of
    ''' height. It then stretches the grid and moves the buttons to the current height. boINIT True
    ''' also lets the form grow to fill spare parent height.
    ''' </summary>
    Private Sub SubMoveResize(ByVal boINIT As Boolean)

        Dim inPosunonWi, inPosunonHe As Integer
        Dim stZPRAVA, stHeightCELA As String
        Dim inDopleva, inDoprava As Integer

        'TOTO je formular nadrizeny : 
        With frmMDIparent

            ' Negative positions are clamped before the early exit, so they are corrected even
            ' when frmMDIparent.boJen1Form is set.
            If Me.Left < 0 Then
                Me.Left = 0
            End If

            If Me.Top < 0 Then
                Me.Top = 0
            End If

            ' This exits the whole Sub, so in that mode the grid and buttons below are not re-laid
            ' out either.
            If frmMDIparent.boJen1Form Then
                Exit Sub
            End If

            stZPRAVA = "Wi=" & CStr(.Width) & _
                       " MinWi=" & CStr(714) & _
                       " He=" & CStr(.Height) & _
                       " MinHe=" & CStr(150) & _
                       ""

            ' A maximized form is restored to Normal at height 1999 and top 0 only when the parent
            ' has room for it. For example, parent width 800 gives 800-714-20 = 66, which is not
            ' negative.
            If Me.WindowState = FormWindowState.Maximized Then

                inPosunonWi = .Width - 714 - 20
                inPosunonHe = .Height - 1999 - 64
                If inPosunonWi >= 0 And inPosunonHe >= 0 Then
                    Me.WindowState = FormWindowState.Normal
                    Me.Height = 1999
                    Me.Top = 0
                End If

            ElseIf Me.WindowState = FormWindowState.Normal Then

                stZPRAVA = "Wi=" & CStr(.Width) & _
                           " MinWi=" & CStr(714) & _
                           " He=" & CStr(.Height) & _
                           " MinHe=" & CStr(150) & _
                           "Me.Top=" & CStr(Me.Top) & _
                           "Me.Left=" & CStr(Me.Left) & _
                          ""

                ' inPosunonWi is the spare width right of the form. For example, parent width 1000
                ' and Left 300 give 1000-734-300 = -34, so Left moves to 266.
                stHeightCELA = CStr(Math.Min(Me.Height, 1999))
                inPosunonWi = .Width - 714 - 20 - Me.Left
                inPosunonHe = .Height - stHeightCELA - 64 - Me.Top

                If inPosunonWi < 0 Or inPosunonHe < 0 Then

                    If inPosunonWi < 0 And Me.Left + inPosunonWi >= 0 Then

                        Me.Left = Me.Left + inPosunonWi
                        inPosunonWi = 0

                    End If

                    ' A height shortfall is taken first from Top. If Top is too small, Top becomes
                    ' 0 and the rest shrinks the height while it stays above 150. Example: Top 40,
                    ' shortfall -100, Height 500 gives Top 0, remaining -60, then Height 440.
                    If inPosunonHe < 0 And Me.Top + inPosunonHe >= 0 Then
                        'PROBLEM S VYSKOU :
                        inDoprava = Me.Top
                        If Math.Abs(inPosunonHe) < inDoprava Then

                            Me.Top = Me.Top + inPosunonHe
                            inPosunonHe = 0

                        Else
                            Me.Top = 0
                            inPosunonHe = inPosunonHe + inDoprava
                            inDopleva = Me.Height - 150
                            If inDopleva > 0 AndAlso Math.Abs(inPosunonHe) < inDopleva Then

                                Me.Height = Me.Height + inPosunonHe
                                inPosunonHe = 0

                            End If
                            inDoprava = inDoprava + inPosunonHe
                        End If

                    End If

                    ' This is a last attempt to shrink the height, provided the form keeps more
                    ' than 33 pixels.
                    If inPosunonHe < 0 And Math.Abs(inPosunonHe) < Me.Height - 33 Then
                        Me.Height = Me.Height + inPosunonHe
                        inPosunonHe = 0
                    End If

                    ' When the form still cannot fit after moving and shrinking, it is maximized.
                    If inPosunonWi < 0 Or inPosunonHe < 0 Then
                        Me.WindowState = FormWindowState.Maximized
                    End If

                ElseIf boINIT And inPosunonHe > 0 Then
                    Me.Height = Me.Height + inPosunonHe
                End If

            End If

            ' 513 is the form height at which the grid is 369 tall and the buttons sit at 425.
            ' Every extra pixel goes to the grid. Height 613 gives grid 469, buttons at 525 and
            ' label at 531.
            Me.DataGridViewEXCH.Height = 369 + (Me.Height - 513)

            Me.butOK.Top = 425 + (Me.Height - 513)
            Me.butCancel.Top = Me.butOK.Top
            Me.butNacti.Top = Me.butOK.Top
            Me.butUloz.Top = Me.butOK.Top
            Me.lblDelRadek.Top = Me.butOK.Top + 6

        End With

    End Sub

    ''' <summary>
    ''' This runs after every close, whether by OK, Cancel or the close box. The timer stops first
    ''' so no layout runs on a closed form. FceInitCtiCurr, FceInitCtiExch and FceInitCtiBook are
    ''' then called in that order.
    ''' </summary>
    Private Sub frmMDIbook_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Timer1.Enabled = False

        FceInitCtiCurr()
        FceInitCtiExch(stSeznExchAktMain)
        FceInitCtiBook(stSeznBookAktMain)

    End Sub

    Private Sub frmMDIExch_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Keeps the binding events fired by the fill below from marking the form as changed.
        boFormNaplnen = False

        Timer1.Enabled = True

        'aby uz nedelal dotazy VS studio-designer :
        ExchTableAdapter.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        ' Under Mono the grid's new row takes the rows a Fill adds unless it is off during the Fill.
        DataGridViewEXCH.AllowUserToAddRows = False
        ExchTableAdapter.FillBy_Def_stExch4(Me.ZalteVikSQLiDataSet.Exch)
        DataGridViewEXCH.AllowUserToAddRows = True

        Dim inPOCUDAJ As Long

        inPOCUDAJ = CType(Me.ZalteVikSQLiDataSet.Exch, ZalteVikSQLiDataSet.ExchDataTable).Count

        Me.ShowIcon = False

        SubMoveResize(True)

        stTitleExch = "EXCH : " & FceTextJA("Seznam") & " " & FceTextJA("sázkařských burz")
        Me.Text = stTitleExch

        ' The header texts set in the designer are only defaults. They are replaced here with
        ' FceTextJA texts, looked up through the column index constants.
        With Me.DataGridViewEXCH

            .Columns(byColExch4).HeaderText = "Exch(4" & FceTextJA("zn") & ")"
            .Columns(byColExchName).HeaderText = FceTextJA("Sázkařská burza") & "(40" & FceTextJA("zn") & ")"

            .Columns(byColCurr3ch).HeaderText = FceTextJA("Měna") & "(3" & FceTextJA("zn") & ")"
            .Columns(byColCurr1ch).HeaderText = "<"

            .Columns(byColExchTax).HeaderText = FceStr1charToUp(FceTextJA("Poplatek")) & "[%]"

            ' FceString(3, " "c) puts three spaces in front of the Active header text.
            .Columns(byColActive).HeaderText = FceString(3, " "c) & FceStr1charToUp(FceTextJA("Aktivní"))
            .Columns(byColDefault).HeaderText = FceStr1charToUp(FceTextJA("Defaultní"))

        End With


        Me.butNacti.Text = FceTextJA("Načti")
        Me.butUloz.Text = FceTextJA("Ulož")

        Me.lblDelRadek.Text = "<DEL> - " & FceTextJA("Odstranit 1 řádek")

        Me.butCancel.Text = FceTextJA("Zrušit")

    End Sub

    ''' <summary>
    ''' Shown follows Load, so only changes made after the form is visible set boZmenaExch.
    ''' </summary>
    Private Sub frmMDIExch_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        boFormNaplnen = True
        boZmenaExch = False

    End Sub

    Private Sub frmMDIExch_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Answering No cancels the close. OK and Cancel clear boZmenaExch before Me.Close, so they
        ' never reach this prompt twice.
        If boZmenaExch Then
            If MsgBox(FceTextJA("Opustit formulář bez zápisu dat ?") & "??", MsgBoxStyle.YesNo, stTitleExch) = MsgBoxResult.No Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        ' Mono clears the grid rows when it disposes the closed form; RowsRemoved must not save that.
        If Not e.Cancel Then boFormNaplnen = False

    End Sub

    ''' <summary>
    ''' Nothing is written to the database here. Pending grid edits exist only in the DataSet and
    ''' are dropped with the form.
    ''' </summary>
    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click


        If boZmenaExch Then
            If MsgBox(FceTextJA("Opustit formulář bez zápisu dat ?") & "??", MsgBoxStyle.YesNo, stTitleExch) = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        boZmenaExch = False 'NECHCEME pak dotaz UKLADANI EXCHANGE pri closing Front Form

        Me.Close()

    End Sub

    Private Sub DataGridViewExch_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewEXCH.CellValidated

        'Do 40 / Do 4 
        '25.05.2010 Nazev je povoleny delky 40 pismen/cisel

        Dim stNAZV_V_40, stNAZV_NA_4 As String
        Dim boNAZV_OBECNY_NEVALIDNI As Boolean

        ' While loading or importing, cell values are set by code and must not trigger the
        ' proposals below.
        If Not boFormNaplnen Then Exit Sub

        If e.ColumnIndex = byColExchName Then '0

            With DataGridViewEXCH

                ' Mono raises this before the typed name is in the cell, so the typed text is read.
                Try
                    stNAZV_V_40 = Trim(CStr(.Rows(e.RowIndex).Cells(byColExchName).EditedFormattedValue))
                Catch ex As Exception
                    stNAZV_V_40 = ""
                End Try
                Try
                    stNAZV_NA_4 = Trim(CStr(.Rows(e.RowIndex).Cells(byColExch4).Value))
                Catch ex As Exception
                    stNAZV_NA_4 = ""
                End Try

                ' The name is remembered even when the code is not replaced, so RowValidating can
                ' still offer the proposal later.
                stNameExch_For_NazTo_Exch4 = stNAZV_V_40

                stNazTo_Exch4 = FceSaKaNazTo_SaKa4(stNAZV_V_40, boNAZV_OBECNY_NEVALIDNI)

                ' The proposal is written only when the code cell holds nothing but "?" characters
                ' or is empty, such as the "????" placeholder. A code the user typed is left as it
                ' is.
                If Replace(stNAZV_NA_4, "?", "") = "" Then
                    .Rows(e.RowIndex).Cells(byColExch4).Value = stNazTo_Exch4
                End If

            End With

        End If

        If e.ColumnIndex = byColExch4 Then '1

            With DataGridViewEXCH

                Try
                    stNAZV_NA_4 = Trim(CStr(.Rows(e.RowIndex).Cells(byColExch4).Value))
                Catch ex As Exception
                    stNAZV_NA_4 = ""
                End Try

                ' A typed code is replaced by the result of FceJenZnaky09_azAZ on the trimmed
                ' text.
                .Rows(e.RowIndex).Cells(byColExch4).Value = FceJenZnaky09_azAZ(stNAZV_NA_4)

            End With

        End If

    End Sub

    ''' <summary>
    ''' Fills a fresh row with defaults: code "????", currency EUR, tax 0, active, not default.
    ''' RowValidating and SubZachranaRowsExch both recognise the "????" placeholder.
    ''' </summary>
    Private Sub SubNovyRadek(ByVal inIND_0N As Integer)

        With Me.DataGridViewEXCH
            .Rows(inIND_0N).Cells(byColExch4).Value = "????"
            .Rows(inIND_0N).Cells(byColCurr3ch).Value = "EUR"
            .Rows(inIND_0N).Cells(byColExchTax).Value = 0
            .Rows(inIND_0N).Cells(byColActive).Value = True
            .Rows(inIND_0N).Cells(byColDefault).Value = False
        End With

    End Sub

    Private Sub DataGridViewExch_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridViewEXCH.MouseDown

        ' Mono's grid turns a click on the new line into two rows and edits the lower one, so the row
        ' is added here first, as Load adds rows, and the click then lands in it.
        If Not boFormNaplnen OrElse DataGridViewEXCH.HitTest(e.X, e.Y).RowIndex <> DataGridViewEXCH.NewRowIndex Then Exit Sub
        boFormNaplnen = False
        DataGridViewEXCH.AllowUserToAddRows = False
        ZalteVikSQLiDataSet.Exch.Rows.Add(ZalteVikSQLiDataSet.Exch.NewRow())
        DataGridViewEXCH.AllowUserToAddRows = True
        boFormNaplnen = True

    End Sub

    Private Sub DataGridViewExch_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewEXCH.RowEnter

        boVstupNovyRadek = boFormNaplnen And e.RowIndex = DataGridViewEXCH.NewRowIndex

    End Sub

    Private Sub DataGridViewExch_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridViewEXCH.CellMouseClick

        Dim boPRAZDNY_RADEK As Boolean
        Dim inRADEK As Integer
        Dim stMENU3CH As String

        If Not boFormNaplnen Then Exit Sub

        ' A negative RowIndex means the header row was clicked.
        If e.RowIndex < 0 Then Exit Sub

        With DataGridViewEXCH

            ' On a fresh row the Default cell cannot be converted to Boolean. The catch then
            ' treats the row as empty and fills it through SubNovyRadek.
            Try
                boPRAZDNY_RADEK = .Rows(e.RowIndex).Cells(byColDefault).Value
            Catch


                boPRAZDNY_RADEK = True

                SubNovyRadek(e.RowIndex)

            End Try


            ' When the clicked row's Default cell holds False, every other row's Default is
            ' cleared, leaving the clicked row as the only one that can be default. The gate is
            ' switched off so the rewrites do not run the other handlers.
            If e.ColumnIndex = byColDefault And (Not boPRAZDNY_RADEK) Then

                boFormNaplnen = False

                For inRADEK = 0 To CInt(.Rows.Count - 1)
                    If inRADEK <> e.RowIndex And Not .Rows(inRADEK).IsNewRow Then
                        .Rows(inRADEK).Cells(byColDefault).Value = False
                    End If
                Next

                boFormNaplnen = True

            ElseIf e.ColumnIndex = byColCurr1ch Then

                Try
                    stMENU3CH = CStr(.Rows(e.RowIndex).Cells(byColCurr3ch).Value)
                Catch
                    stMENU3CH = ""
                End Try

                ' Clicking the "<" column cycles the currency. For example, "usd" becomes "USD"
                ' and then "GBP". After GBP comes stMenaCU4_Akt when boMenaCU4_Akt is set, and EUR
                ' otherwise. Any other value, including the extra currency or an empty cell,
                ' restarts at EUR.
                stMENU3CH = UCase(stMENU3CH)

                Select Case stMENU3CH

                    Case "EUR"
                        stMENU3CH = "USD"
                    Case "USD"
                        stMENU3CH = "GBP"
                    Case "GBP"
                        If boMenaCU4_Akt Then
                            stMENU3CH = stMenaCU4_Akt
                        Else
                            stMENU3CH = "EUR"
                        End If
                    Case Else

                        stMENU3CH = "EUR"

                End Select


                .Rows(e.RowIndex).Cells(byColCurr3ch).Value = stMENU3CH


            End If

        End With

    End Sub

    Private Sub DataGridViewExch_CurrentCellChanged(sender As Object, e As EventArgs) Handles DataGridViewEXCH.CurrentCellChanged

        If Not boFormNaplnen Then Exit Sub

        ' Any move of the current cell marks the form as changed, even when no value was edited.
        boZmenaExch = True

        ' Any key that takes Mono's grid into the new line (Down, Enter, Tab, PageDown, Ctrl+End ...)
        ' would make it add two blank rows after this event, so the row is added here instead, with
        ' the values a click gives it, and the current cell moves into it.
        If Not boVstupNovyRadek Then Exit Sub
        With DataGridViewEXCH
            Dim inCol As Integer = .CurrentCellAddress.X
            boFormNaplnen = False
            .AllowUserToAddRows = False
            ZalteVikSQLiDataSet.Exch.Rows.Add(ZalteVikSQLiDataSet.Exch.NewRow())
            .AllowUserToAddRows = True
            .CurrentCell = .Rows(.NewRowIndex - 1).Cells(inCol)
            SubNovyRadek(.NewRowIndex - 1)
            boFormNaplnen = True
        End With

    End Sub

    Private Sub DataGridViewExch_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridViewEXCH.KeyDown

        With DataGridViewEXCH

            If e.KeyCode = Keys.Delete Then '46 = Delete

                ' Mono's grid deletes whatever KeyDown sets, so deleting is switched off while one
                ' row is left. Its own deletion leaves the current cell on a deleted row, and a
                ' deleted row above the current one clears the selection it is still deleting, so the
                ' selected rows are deleted here, after the current cell has moved to a row that stays.
                .AllowUserToDeleteRows = .Rows.Count > 2
                Dim arVyber = .SelectedRows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToList()
                Dim rwZbyva = .Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) Not r.Selected And Not r.IsNewRow)
                If arVyber.Count > 0 AndAlso rwZbyva IsNot Nothing Then
                    .AllowUserToDeleteRows = False
                    .CurrentCell = rwZbyva.Cells(Math.Max(.CurrentCellAddress.X, 0))
                    arVyber.ForEach(Sub(r) CType(r.DataBoundItem, DataRowView).Delete())
                End If

                ' Rows.Count includes the grid's new-row line, so 2 means a single real row. The
                ' Delete key is swallowed then, keeping at least one exchange.
                If .Rows.Count <= 2 Then

                    e.SuppressKeyPress = True

                End If

            End If

        End With

    End Sub

    Private Sub DataGridViewExch_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles DataGridViewEXCH.RowsRemoved

        Dim inRADEK As Integer

        ' A header click re-sorts Mono's grid, which empties it first and raises this too; that is
        ' no deletion.
        If Not boFormNaplnen Or DataGridViewEXCH.Rows.Count <= 1 Then Exit Sub

        ' The deletion is written to the database at once, before the default flag is checked.
        SubZachranaRowsExch()

        With DataGridViewEXCH

            ' The scan runs from the last row up. When no row has Default set, row 0 is made the
            ' default, so a deleted default row always passes its flag to the first row.
            For inRADEK = CInt(.Rows.Count - 1) To 0 Step -1

                If .Rows(inRADEK).Cells(byColDefault).Value = True Then

                    Exit Sub

                Else

                    If inRADEK = 0 Then

                        .Rows(inRADEK).Cells(byColDefault).Value = True

                    End If

                End If

            Next

        End With

    End Sub

    Private Sub DataGridViewExch_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridViewEXCH.DataError


        ' Only the tax column shows a message. Because this handler exists, data errors in the
        ' other columns pass without the grid's own error dialog.
        Select Case e.ColumnIndex

            Case byColExchTax

                MsgBox(FceTextJA("Nesprávné zadání") & " - % " & FceStr1charToUp(FceTextJA("komisního poplatku")) & " !!!", MsgBoxStyle.Critical)

        End Select

    End Sub

    Private Sub DataGridViewExch_RowValidating(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DataGridViewEXCH.RowValidating

        Dim stNAZV_V_40, stNAZV_NA_4, stCURR_3ch As String

        If Not boFormNaplnen Then Exit Sub

        With Me.DataGridViewEXCH


            Try
                stNAZV_NA_4 = Trim(CType(.Rows(e.RowIndex).Cells(byColExch4).Value, String))
            Catch
                stNAZV_NA_4 = ""
            End Try

            Try
                stNAZV_V_40 = Trim(CType(.Rows(e.RowIndex).Cells(byColExchName).Value, String))
            Catch
                stNAZV_V_40 = ""
            End Try


            ' A row with a name but a blank or "????" code is refused. e.Cancel keeps focus on the
            ' row until a code is entered.
            If stNAZV_V_40 <> "" AndAlso ((stNAZV_NA_4 = "") Or (stNAZV_NA_4 = "????")) Then

                If .Rows.Count <= 1 And Trim(stNAZV_V_40) = "" Then

                    Exit Sub

                Else

                    MsgBox(FceTextJA("Nesprávné zadání") & " - " & FceTextJA("Zkratka").ToUpper _
                           & " " & FceTextJA("(4 znaky)") & " " _
                           & FceTextJA("pro sázkařskou burzu") & " !!!", MsgBoxStyle.Critical)

                    e.Cancel = True
                    Exit Sub

                End If

            End If

            ' The proposal is offered only while the row's name equals, ignoring case, the last
            ' name seen by CellValidated and the code differs from the proposal. Yes writes the
            ' proposed code and No keeps the trimmed typed code.
            If stNAZV_V_40 <> "" AndAlso _
               (UCase(stNAZV_V_40) = UCase(stNameExch_For_NazTo_Exch4)) AndAlso _
               (UCase(stNAZV_NA_4) <> UCase(stNazTo_Exch4)) Then

                If MsgBox(FceTextJA("Dosadit") _
                    & " " & FceTextJA("pro sázkařskou burzu") & " """ & stNAZV_V_40 & """ " _
                    & FceTextJA("zkratku") & " """ & stNazTo_Exch4 & """ ?" & vbCrLf _
                    & "( je to nutné, aby fungovaly downloady kurzů z www.odds-feed.example !!! )", _
                     MsgBoxStyle.Question + MsgBoxStyle.Critical + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    .Rows(e.RowIndex).Cells(byColExch4).Value = stNazTo_Exch4

                Else

                    .Rows(e.RowIndex).Cells(byColExch4).Value = stNAZV_NA_4

                End If

            Else

                ' In every other case the code cell is written back trimmed.
                .Rows(e.RowIndex).Cells(byColExch4).Value = stNAZV_NA_4

            End If

            stCURR_3ch = CType(.RowCount, String)

            ' The currency check applies only when the grid holds more than one row.
            If .RowCount > 1 Then

                Try
                    stCURR_3ch = Trim(CType(.Rows(e.RowIndex).Cells(byColCurr3ch).Value, String))
                Catch
                    stCURR_3ch = ""
                End Try

                ' The value is stored uppercased and trimmed before the check, so "gbp " becomes
                ' "GBP" and is found as "|GBP|". An empty cell searches for "||" and is refused.
                stCURR_3ch = UCase(Trim(stCURR_3ch))

                .Rows(e.RowIndex).Cells(byColCurr3ch).Value = stCURR_3ch

                'OVERENI MENY
                If InStr("|EUR|USD|GBP|" & IIf(boMenaCU4_Akt, stMenaCU4_Akt & "|", ""), "|" & stCURR_3ch & "|") = 0 Then

                    MsgBox(FceTextJA("Nesprávné zadání") & " " & FceTextJA("měny") & " !!!", MsgBoxStyle.Critical)
                    e.Cancel = True

                    Exit Sub

                End If

            End If

        End With

    End Sub

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click

        ' The grid is written to the database before closing. boZmenaExch is cleared so
        ' FormClosing does not ask; when a row cannot be written the form stays open with its
        ' edits. Mono never raises RowValidating, so its checks run here first.
        Dim boZapisOK As Boolean = True
        For inRADEK As Integer = 0 To DataGridViewEXCH.Rows.Count - 1
            Dim eRadek As New DataGridViewCellCancelEventArgs(byColExchName, inRADEK)
            If Not DataGridViewEXCH.Rows(inRADEK).IsNewRow Then DataGridViewExch_RowValidating(DataGridViewEXCH, eRadek)
            If eRadek.Cancel Then Exit Sub
        Next
        SubZachranaRowsExch(boZapisOK)
        If Not boZapisOK Then
            MsgBox(FceTextJA("NEúspěšný zápis") & " " & stTitleExch & " !!!", MsgBoxStyle.Critical, stTitleExch)
            Exit Sub
        End If

        boZmenaExch = False 'NECHCEME pak dotaz UKLADANI EXCHANGE pri closing Front Form

        Me.Close()

    End Sub

    Private Sub butUloz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butUloz.Click

        ' False selects the save dialog path and also saves the grid to the database first.
        FceExportExch(False)

    End Sub


    ''' <summary>
    ''' With boEXCH_MDB True, Exch_MDB.TXT is written straight into stAdr_Exch without a dialog or a
    ''' save of the grid. With False, the grid is saved first and a save dialog is offered for
    ''' Exch0000.TXT. Either way the rows are read back from the database through taExch, so the
    ''' file mirrors the database.
    ''' </summary>
    Function FceExportExch(ByVal boEXCH_MDB As Boolean) As Boolean

        Const stHlIta As String = ";"

        Dim boVypol, boExchAkt, boExchDef As Boolean
        Dim stAdrSouboru As String
        Dim boOtevrenyDialog As Boolean
        Dim stEXCH0000 As String
        Dim stHead As String
        Dim tabEXCH As ZalteVikSQLiDataSet.ExchDataTable
        Dim stEXCH4, stNAZEV, stCURR3 As String
        Dim dbTaxComi As Double


        'ABY NEPADALO : PRI DAT. KONVERZI MOHLO BYT NIC ALE I Null atd :
        If Not boEXCH_MDB Then
            Call SubZachranaRowsExch()
        End If

        boZmenaExch = False

        ' CreateDirectory does nothing when the folder already exists, so this is safe to repeat
        ' before every export.
        System.IO.Directory.CreateDirectory(stAdr_Exch)


        stEXCH0000 = IIf(boEXCH_MDB, "Exch_MDB.TXT", "Exch0000.TXT")
        ' The first line "EXCH" is the marker that FceNactiExch_ClickOK requires when reading the
        ' file back.
        stHead = "EXCH" & vbCrLf

        tabEXCH = New ZalteVikSQLiDataSet.ExchDataTable

        taExch.Fill(tabEXCH)


        stEXCH4 = ""
        stNAZEV = ""
        stCURR3 = ""


        ' When a field cannot be read, such as a DBNull, the text stays empty, the flags False and
        ' the tax falls back to 0.
        For Each radEXCH As ZalteVikSQLiDataSet.ExchRow In tabEXCH.Rows

            stEXCH4 = "" : stNAZEV = "" : stCURR3 = "" : boExchAkt = False : boExchDef = False

            Try
                stEXCH4 = radEXCH("stExch4")
            Catch
            End Try

            Try
                stNAZEV = radEXCH("stExchName")
            Catch
            End Try

            Try
                stCURR3 = radEXCH("stExchCur")
            Catch
            End Try

            Try
                dbTaxComi = radEXCH("dbExchTax")
            Catch
                dbTaxComi = 0.0#
            End Try

            Try
                boExchAkt = radEXCH("boExchAkt")
            Catch
            End Try

            Try
                boExchDef = radEXCH("boExchDef")
            Catch
            End Try

            ' One line per row: code;name;currency;tax;Y/N;Y/N, each ending in CRLF. Double quotes
            ' in the name become single quotes. The tax is converted with the current culture, so
            ' 2.5 may be written as "2,5".
            stHead = stHead & stEXCH4 & stHlIta & _
                              Replace(stNAZEV, """", "'") & stHlIta & _
                              stCURR3 & stHlIta & _
                              dbTaxComi & stHlIta & _
                              IIf(boExchAkt, "Y", "N") & stHlIta & _
                              IIf(boExchDef, "Y", "N") & vbCrLf

        Next

        If boEXCH_MDB Then

            stAdrSouboru = Path.Combine(stAdr_Exch, stEXCH0000)

            Try
                File.WriteAllText(stAdrSouboru, stHead)
                boVypol = True
            Catch
                boVypol = False
            End Try

        Else

            stAdrSouboru = FceStrToFileSaveDial(stHead, _
                                                stAdr_Exch, stEXCH0000, _
                                                UCase(FceTextJA("Zápis")) & " " & stTitleExch & " " & FceTextJA("do textového souboru"), _
                                                boOtevrenyDialog, enFileTyp.enFileAll)
            ' In dialog mode an empty path returned by FceStrToFileSaveDial counts as failure.
            boVypol = (stAdrSouboru <> "")

        End If

        ' Failure is always reported. Success is reported only in dialog mode and only when
        ' boOtevrenyDialog came back False.
        If boVypol = False Then

            MsgBox(FceTextJA("NEúspěšný zápis") & " " & FceTextJA("do textového souboru") & " " & stAdrSouboru & " !!!", MsgBoxStyle.Critical, stTitleExch)

        ElseIf (boEXCH_MDB = False AndAlso boOtevrenyDialog = False) Then

            MsgBox(FceTextJA("Úspěšný zápis") & " " & FceTextJA("do textového souboru") & " " & stAdrSouboru & " !!!", MsgBoxStyle.Information, stTitleExch)

        End If

        FceExportExch = boVypol

    End Function

    Private Sub butNacti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNacti.Click

        ' An empty path with boPRAZDNY_NACTI True means the user picks the file in an open dialog.
        FceNactiExch_ClickOK("", True, False)

    End Sub

    ''' <summary>
    ''' The source is chosen in this order: boEXCH_MDB forces stAdr_Exch\Exch_MDB.TXT, a given path
    ''' is read with FceFileToStr, and an empty path with boPRAZDNY_NACTI shows the open dialog.
    ''' With an empty path and boPRAZDNY_NACTI False, nothing is read, so the table is only emptied.
    ''' </summary>
    Function FceNactiExch_ClickOK(ByVal stVstupSoub_EXCH As String, ByVal boPRAZDNY_NACTI As Boolean, ByVal boEXCH_MDB As Boolean) As Boolean

        Dim boVypol As Boolean = False
        Dim stREADTXT, stAdr_STARY As String
        Dim stRADEK, stHEAD As String
        Dim inPOZ As Long
        Dim stEXCH4, stNAZEV, stCURR3, stTaxPridan, stAKTIVNI, stDEFAULT As String
        Dim dbTAX As Double
        Dim boExchActiv, boExchDefault As Boolean
        Dim inPOZDAT As Integer

        stREADTXT = ""
        stAdr_STARY = ""

        Call System.IO.Directory.CreateDirectory(stAdr_Exch)

        ' The gate stays off for the whole import, so the grid refreshes below do not mark the
        ' form as changed.
        boFormNaplnen = False


        If boEXCH_MDB Then
            stVstupSoub_EXCH = stAdr_Exch & "\" & "Exch_MDB.TXT"
        End If

        If boPRAZDNY_NACTI Or (Trim(stVstupSoub_EXCH) <> "") Then

            If Trim(stVstupSoub_EXCH) <> "" Then

                Me.CenterToParent()

                stAdr_STARY = stVstupSoub_EXCH

                If FceFileToStr(stAdr_STARY, stREADTXT) = False Then '(stAdrSouboru As String, ByRef stString As String) As Boolean

                    MsgBox(FceTextJA("NAČTENÍ") & " " & _
                           stTitleExch & " " & _
                           FceTextJA("z textového souboru") & " " & _
                           FceTextJA("BYLO NEÚSPĚŠNÉ !!!") & vbCrLf & _
                           stAdr_STARY, _
                           MsgBoxStyle.Critical, stTitleExch)

                    boFormNaplnen = True
                    Exit Function 'ODCHOD, NetOpen

                End If

            Else
                Me.CenterToParent()
                If FceFileToStrOpenDial(stREADTXT, _
                                        stAdr_Exch, _
                                        stAdr_STARY, _
                                        FceTextJA("NAČTENÍ") & " " & stTitleExch & " " & FceTextJA("z textového souboru"), _
                                        enFileTyp.enFileAll) = False Then
                    boFormNaplnen = True
                    Exit Function 'ODCHOD, NetOpen
                End If

            End If

            ' The text before the first CRLF must be "EXCH", ignoring case. The rest of the text
            ' is the data lines.
            inPOZ = InStr(stREADTXT, vbCrLf)
            If inPOZ = 0 Then inPOZ = Len(stREADTXT) + 1
            stHEAD = Trim(Mid(stREADTXT, 1, inPOZ - 1))
            stREADTXT = Mid(stREADTXT, inPOZ + 2)
            If stHEAD.ToUpper <> "EXCH" Then
                MsgBox(FceTextJA("NEJDE O VSTUPNÍ SOUBOR") & " " & _
                      FceTextJA("pro") & " " & stTitleExch & " !!!" _
                      & vbCrLf & stAdr_STARY, MsgBoxStyle.Critical, stTitleExch)
                boFormNaplnen = True
                Exit Function 'ODCHOD, NEL FORMAT.
            End If

        End If

        taExch.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni

        ' The whole table is deleted before any line is inserted, so an import replaces all
        ' exchanges rather than merging them.
        taExch.DeleteQuery_ALL()
        DataGridViewEXCH.AllowUserToAddRows = False
        taExch.FillBy_Def_stExch4(Me.ZalteVikSQLiDataSet.Exch)

        stEXCH4 = ""
        stNAZEV = ""
        stCURR3 = ""
        stTaxPridan = ""
        stAKTIVNI = ""
        stDEFAULT = ""

        inPOZDAT = 1

        Do Until stREADTXT = ""


            ' Lines are split on CRLF. A last line without a trailing CRLF is taken whole, and the
            ' loop ends when no text is left.
            inPOZ = InStr(stREADTXT, vbCrLf)
            If inPOZ = 0 Then
                stRADEK = stREADTXT
                stREADTXT = ""
            Else
                stRADEK = Mid(stREADTXT, 1, inPOZ - 1)
                stREADTXT = Mid(stREADTXT, inPOZ + 2)
            End If

            Call SubImportUdaju(stRADEK, 6, stEXCH4, stNAZEV, stCURR3, stTaxPridan, stAKTIVNI, stDEFAULT)

            ' A tax that does not parse becomes 0.
            FceDoubleTryParseOK(stTaxPridan, dbTAX, 0.0#)

            ' Only a first character of "N" or "n" gives False. An empty or missing field, or "Y",
            ' gives True.
            boExchActiv = (UCase(Trim(Mid(stAKTIVNI, 1, 1))) <> "N")

            boExchDefault = (UCase(Trim(Mid(stDEFAULT, 1, 1))) <> "N")

            Try

                ' The fixed " ", 0 and 0 arguments match those SubZachranaRowsExch passes. A
                ' failed insert breaks into the debugger only when boVyvojProstr is set; otherwise
                ' the line is skipped.
                taExch.InsertQuery(stEXCH4, stNAZEV, stCURR3, " ", dbTAX, boExchActiv, boExchDefault, 0, 0)

            Catch ex As Exception
                If boVyvojProstr Then
                    System.Diagnostics.Debugger.Break()
                End If
            End Try

            ' The grid is refilled after every insert, so the displayed list grows line by line.
            taExch.FillBy_Def_stExch4(Me.ZalteVikSQLiDataSet.Exch)


            Me.DataGridViewEXCH.Refresh()

        Loop
        DataGridViewEXCH.AllowUserToAddRows = True

        boFormNaplnen = True
        ' The database now matches the grid, so nothing is pending.
        boZmenaExch = False

    End Function

    ''' <summary>
    ''' Splits stRADEK on ";" into up to inPOC trimmed fields, written to stUDAJ0 onward. When the
    ''' separators run out, the rest of the line fills the current field and later fields get "".
    ''' Example: "ABCD; Name ;EUR" with 6 gives "ABCD", "Name", "EUR", then three empty strings.
    ''' Text after the inPOC-th separator is ignored.
    ''' </summary>
    Private Sub SubImportUdaju(ByVal stRADEK As String, _
                               ByVal inPOC As Integer, _
                               ByRef stUDAJ0 As String, _
                               Optional ByRef stUDAJ1 As String = "", _
                               Optional ByRef stUDAJ2 As String = "", _
                               Optional ByRef stUDAJ3 As String = "", _
                               Optional ByRef stUDAJ4 As String = "", _
                               Optional ByRef stUDAJ5 As String = "", _
                               Optional ByRef stUDAJ6 As String = "", _
                               Optional ByRef stUDAJ7 As String = "", _
                               Optional ByRef stUDAJ8 As String = "")

        Dim inPOZ As Integer
        Dim stUDAJ As String
        Dim I As Integer

        For I = 0 To inPOC - 1

            inPOZ = InStr(stRADEK, ";")

            If inPOZ = 0 Then

                stUDAJ = Trim(stRADEK)
                stRADEK = ""

            Else

                stUDAJ = Trim(Mid(stRADEK, 1, inPOZ - 1))
                stRADEK = Mid(stRADEK, inPOZ + 1)

            End If

            Select Case I

                Case 0
                    stUDAJ0 = stUDAJ
                Case 1
                    stUDAJ1 = stUDAJ
                Case 2
                    stUDAJ2 = stUDAJ
                Case 3
                    stUDAJ3 = stUDAJ
                Case 4
                    stUDAJ4 = stUDAJ
                Case 5
                    stUDAJ5 = stUDAJ
                Case 6
                    stUDAJ6 = stUDAJ
                Case 7
                    stUDAJ7 = stUDAJ
                Case 8
                    stUDAJ8 = stUDAJ
                ' Only the nine ByRef outputs exist, so indexes above 8 are dropped.
                Case Else
                    'NEMELO BY NASTAT

            End Select

        Next

    End Sub


    ''' <summary>
    ''' Writes the grid to the database. Existing rows are matched by uppercased code: matched rows
    ''' are updated by id and unmatched ones are inserted. Database entries that no grid row claimed
    ''' are then handled by the delete loop. Every write failure breaks into the debugger only when
    ''' boVyvojProstr is set, sets boZapisOK False and leaves boZmenaExch set.
    ''' </summary>
    Private Sub SubZachranaRowsExch(Optional ByRef boZapisOK As Boolean = True)

        Dim boExchAkt, boExchDef As Boolean
        Dim dbTax As Double
        Dim tabExchDB As ZalteVikSQLiDataSet.ExchDataTable

        Dim inExchIdDb As Long
        Dim inPOZ_SEZN As Long
        Dim inRADEK As Short

        Dim stExchListDB As String

        Dim stExch4DB As String
        Dim stExchNameDB As String
        Dim stExchCurDB As String
        Dim stHodnotaDB As String

        Dim stExchFromDB As String

        ' The list holds one entry per database row, such as "|ABCD,3|WXYZ,7|" for ids 3 and 7.
        ' Entries are removed as grid rows claim them.
        stExchListDB = "|"

        tabExchDB = New ZalteVikSQLiDataSet.ExchDataTable

        taExch.FillBy_Def_stExch4(tabExchDB)

        For Each radExchDB As ZalteVikSQLiDataSet.ExchRow In tabExchDB

            stExchListDB = stExchListDB & _
            UCase(radExchDB.stExch4) & _
            "," & CType(radExchDB.idAut, String) & _
            "|"

        Next

        With Me.DataGridViewEXCH

            For inRADEK = 0 To CInt(.Rows.Count - 1)

                stExch4DB = Convert.ToString(.Rows(inRADEK).Cells(byColExch4).Value)

                ' Rows whose code is blank (a blank row's DBNull too) or the "????" placeholder are
                ' never written.
                If (Trim(stExch4DB) <> "") And (Trim(stExch4DB) <> "????") Then

                    inPOZ_SEZN = 1
                    ' The search key is "|" + uppercased code + "," with "|" as the end marker, so
                    ' "abcd" looks up "|ABCD,". An empty result means the code is new and is
                    ' inserted.
                    stExchFromDB = StringBetween12(inPOZ_SEZN, stExchListDB, "|" & UCase(stExch4DB) & ",", "|", False)

                    stExchNameDB = Convert.ToString(.Rows(inRADEK).Cells(byColExchName).Value)
                    stExchCurDB = CType(.Rows(inRADEK).Cells(byColCurr3ch).Value, String)

                    stHodnotaDB = CType(.Rows(inRADEK).Cells(byColExchTax).Value, String)
                    FceDoubleTryParseOK(stHodnotaDB, dbTax, 0)

                    stHodnotaDB = CType(.Rows(inRADEK).Cells(byColActive).Value, String)
                    ' CStr of a Boolean gives "True" or "False", so only a checked cell yields
                    ' True.
                    boExchAkt = (UCase(stHodnotaDB) = "TRUE")

                    stHodnotaDB = CType(.Rows(inRADEK).Cells(byColDefault).Value, String)
                    boExchDef = (UCase(stHodnotaDB) = "TRUE")

                    If stExchFromDB = "" Then

                        Try

                            taExch.InsertQuery(stExch4DB, _
                                               stExchNameDB, _
                                               stExchCurDB, _
                                               " ", _
                                               dbTax, _
                                               boExchAkt, _
                                               boExchDef, _
                                               0, _
                                               0)

                        Catch ex As Exception
                            boZapisOK = False
                            If boVyvojProstr Then
                                System.Diagnostics.Debugger.Break()
                            End If
                        End Try

                    Else

                        Call FceLongTryParseOK(stExchFromDB, inExchIdDb, 0)
                        ' An id that does not parse to a positive number leaves the row unwritten.
                        If inExchIdDb <= 0 Then '18.07.2014
                            If boVyvojProstr Then System.Diagnostics.Debugger.Break()
                        Else

                            Call FceLongTryParseOK(stExchFromDB, inExchIdDb, 0)
                            If inExchIdDb <= 0 Then '18.07.2014
                                If boVyvojProstr Then System.Diagnostics.Debugger.Break()
                            Else

                                Try
                                    taExch.UpdateQuery(stExch4DB, _
                                                       stExchNameDB, _
                                                       stExchCurDB, _
                                                       " ", _
                                                       dbTax, _
                                                       boExchAkt, _
                                                       boExchDef, _
                                                       0, _
                                                       0, _
                                                       inExchIdDb)

                                    'Exchange bylo nahrano a ulozeno - vymazat ze slovniku InsertList : 
                                    stExchListDB = Replace(stExchListDB, "|" & stExch4DB & "," & stExchFromDB & "|", "|", 1, -1, CompareMethod.Text)

                                Catch ex As Exception
                                    boZapisOK = False
                                    If boVyvojProstr Then
                                        System.Diagnostics.Debugger.Break()
                                    End If
                                End Try

                            End If

                        End If

                    End If

                End If

            Next

            'VYMAZANI PRIPADNYCH EXCH z DB kteri uz v DataGridView nejsou : 
            inPOZ_SEZN = 2
            ' Position 2 skips the list's leading "|". Each remaining ",id|" belongs to a database
            ' row that no grid row matched.
            Do

                stExchFromDB = StringBetween12(inPOZ_SEZN, stExchListDB, ",", "|", False)

                If stExchFromDB = "" Then Exit Do

                Call FceLongTryParseOK(stExchFromDB, inExchIdDb, 0)
                If inExchIdDb > 0 Then

                    Try
                        taExch.DeleteQueryWHERE_idAut(inExchIdDb, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                    Catch ex As Exception
                        boZapisOK = False
                        If boVyvojProstr Then
                            System.Diagnostics.Debugger.Break()
                        End If
                    End Try

                End If

            Loop

        End With

        ' The database has just been written from the grid, so no unsaved change remains, unless a
        ' write failed.
        If boZapisOK Then boZmenaExch = False

    End Sub

End Class
