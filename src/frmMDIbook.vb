Imports System.IO
''' <summary>
''' Two shared flags drive the form. boFormNaplnen is False while the grid is being filled or
''' changed by code, and every grid handler that checks it then ignores its events. boZmenaBook
''' marks unsaved edits and decides whether leaving the form asks for confirmation.
''' </summary>
Public Class frmMDIbook
 '=============
 Dim boFormNaplnen, boZmenaBook As Boolean
 ''' <summary>RowEnter sets it when the current cell is entering the grid's new line.</summary>
 Dim boVstupNovyRadek As Boolean
 ''' <summary>
 ''' CellValidated sets these after a name edit: the typed name and the code that FceSaKaNazTo_SaKa4
 ''' derived from it. RowValidating reads them to check or offer that code for the same name.
 ''' </summary>
 Dim stTitleBook, stNazTo_Book4, stNameBook_For_NazTo_Book4 As String
 '
 Const byColBookName As Integer = 0
 ''' <summary>
 ''' These indexes follow the order of Columns.AddRange in InitializeComponent: name, code,
 ''' currency, the "&lt;" button column, fee, active, default. If the designer columns are
 ''' reordered, these values must change too.
 ''' </summary>
 Const byColBook4 As Integer = 1
 Const byColCurr3ch As Integer = 2
 Const byColCurr1ch As Integer = 3
 Const byColBookTax As Integer = 4
 Const byColActive As Integer = 5
 Const byColDefault As Integer = 6
 '---------------------
 Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
  ' Timer1 runs from Load until FormClosed. It keeps checking the fit against frmMDIparent's size
  ' even when this form neither moves nor resizes.
  Call SubMoveResize(False)
 End Sub
 '-----------------------------------
 Private Sub frmMDIbook_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
  ' Passing False here means a resize can only shrink or move the form to fit. Growing to fill
  ' spare height happens only on the True call from Load.
  Call SubMoveResize(False)
 End Sub
 '-----------------------------------
 Private Sub frmMDIbook_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
  Call SubMoveResize(False)
 End Sub
 '-----------------------------------
 Private Sub SubMoveResize(ByVal boINIT As Boolean)
  '---------------------------------------
  'boINIT je True pouze pri POPRVE pri Resize
  '--------------------------------------------
  Dim inHeightFromGrid As Integer
  ' Keeps the form inside frmMDIparent's width and height, then lays out the grid and buttons from
  ' the resulting Height. If frmMDIparent.boJen1Form is set, the method exits after clamping Left
  ' and Top to 0, so the grid and buttons are not moved either.
  Dim inWidthdFromMDI As Integer
  Dim stSS1, stSS2 As String
  '-------------------------------------
  Dim aCountH As Integer
  '---------------------
  With frmMDIparent
   '============
   If Me.Left < 0 Then Me.Left = 0
   If Me.Top < 0 Then Me.Top = 0
   '---------------------------------
   If frmMDIparent.boJen1Form Then Exit Sub
   '-----------------------------------
   stSS1 = "Wi=" & .Width & _
   " MinWi=" & 714 & _
   " He=" & .Height & _
   " MinHe=" & 350
   '------------------------
   '------------------------------
   If Me.WindowState = FormWindowState.Maximized Then
    ' A maximized form is restored only if the parent has room for a width of 714 + 20 and a
    ' height of 1999 + 64. For example, a parent 2100 high leaves 37, so the form returns to
    ' Normal at Height 1999 and Top 0.
    inWidthdFromMDI = .Width - 714 - 20
    inHeightFromGrid = .Height - 1999 - 64
    If inWidthdFromMDI >= 0 And inHeightFromGrid >= 0 Then
     Me.WindowState = FormWindowState.Normal
     Me.Height = 1999
     Me.Top = 0
    End If
   ElseIf Me.WindowState = FormWindowState.Normal Then
    stSS1 = "Wi=" & .Width & _
    " MinWi=" & 714 & _
    " He=" & .Height & _
    " MinHe=" & 350 & _
    "Me.Top=" & Me.Top & _
    "Me.Left=" & Me.Left
    '---------------
    stSS2 = CStr(Math.Min(Me.Height, 1999))
    ' Spare space is what the parent has left after this form's position and size; a negative
    ' value is a shortfall. Height is capped at 1999 first. For example, parent 1000×800 with Left
    ' 300, Top 200 and Height 600 gives width 1000−734−300 = −34 and height 800−600−64−200 = −64.
    inWidthdFromMDI = .Width - 714 - 20 - Me.Left
    inHeightFromGrid = CInt(.Height - CDbl(stSS2) - 64 - Me.Top)
    '----------------------
    If inWidthdFromMDI < 0 Or inHeightFromGrid < 0 Then
     '--------------------------------
     'Pocitac je na nasledujici radce.
     '--------------------------------
     If inWidthdFromMDI < 0 And (Me.Left + inWidthdFromMDI) >= 0 Then
      ' The form is shifted left by the shortfall only when Left stays non-negative. In the
      ' example, Left becomes 300−34 = 266 and the width shortfall is cleared.
      Me.Left = Me.Left + inWidthdFromMDI
      inWidthdFromMDI = 0
     End If
     '----------------------------------
     If inHeightFromGrid < 0 And (Me.Top + inHeightFromGrid) >= 0 Then
      ' Moving up is tried before shrinking. In the example, Top 200 covers the −64 shortfall, so
      ' Top becomes 136.
      aCountH = Me.Top
      If Math.Abs(inHeightFromGrid) < aCountH Then
       Me.Top = Me.Top + inHeightFromGrid
       inHeightFromGrid = 0
      Else
       ' The outer test allows this branch only when the shortfall equals Top exactly. Moving to
       ' Top 0 therefore clears it, and the shrink test below adds 0.
       Me.Top = 0
       inHeightFromGrid = inHeightFromGrid + aCountH
       aCountH = Me.Height - 350
       If (aCountH > 0) AndAlso (Math.Abs(inHeightFromGrid) < aCountH) Then
        Me.Height = Me.Height + inHeightFromGrid
        inHeightFromGrid = 0
       End If
       aCountH = aCountH + inHeightFromGrid
      End If
     End If
     '------------------------------------
     If inHeightFromGrid < 0 And Math.Abs(inHeightFromGrid) < (Me.Height - 33) Then
      ' Any shortfall still left is taken out of Height, provided Height stays above 33. For
      ' example, with Top 30 and a −64 shortfall, no move is possible and Height goes from 600 to
      ' 536. If only the width was short, inHeightFromGrid is positive here and Height stays.
      Me.Height = Me.Height + inHeightFromGrid
      inHeightFromGrid = 0
     End If
     '---------------------------------
     If inWidthdFromMDI < 0 Or inHeightFromGrid < 0 Then
      ' When neither moving nor shrinking made the form fit, it is maximized inside the parent
      ' instead.
      Me.WindowState = FormWindowState.Maximized
     End If
    Else
     'Pocitac je na 1 radce.
     If boINIT And inHeightFromGrid > 0 Then
      ' This runs only on the first call, from Load: a form that already fits is stretched by all
      ' the spare height.
      Me.Height = Me.Height + inHeightFromGrid
     End If
    End If
   End If
  End With
  '------------------
  DataGridViewBOOK.Height = 369 + (Me.Height - 513)
  '-------------------------------
  butOK.Top = 425 + (Me.Height - 513)
  ' The grid height and the button row follow Height minus 513. At Height 513 they keep their
  ' designer values of 369 and 425. At Height 613, the grid is 469 high, the buttons sit at 525
  ' and the label at 531.
  butCancel.Top = butOK.Top
  butNacti.Top = butOK.Top
  butUloz.Top = butOK.Top
  lblDelRadek.Top = butOK.Top + 6
  '--------------------------
 End Sub
 '-----------------------------------
 Private Sub frmMDIbook_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
  'Tady je to nutne, na buttonu to nefunguje
  '---------------
  Timer1.Enabled = False
  '---------------------
  Call FceInitCtiCurr()
  ' This handler runs on every close that FormClosing did not cancel, whether from OK, Cancel or
  ' the window's close box. These calls therefore follow every edit session.
  Call FceInitCtiExch(stSeznExchAktMain)
  Call FceInitCtiBook(stSeznBookAktMain)
  '----------
 End Sub
 '-----------------------------------
 Private Sub frmMDIbook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
  ' The connection string is set before the first Fill so the adapter reads the current database.
  ' boFormNaplnen stays False until Shown, so the initial fill sets neither defaults nor the dirty
  ' flag.
  Dim inBOOKPOC As Long
  '---------------
  boFormNaplnen = False
  '----------------
  Timer1.Enabled = True
  '-------------------------
  BookTableAdapter1.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
  '------------------------------------
  ' Under Mono the grid's new row takes the rows a Fill adds unless it is off during the Fill.
  DataGridViewBOOK.AllowUserToAddRows = False
  BookTableAdapter1.FillBy_Def_stBook4(ZalteVikSQLiDataSet.Book)
  DataGridViewBOOK.AllowUserToAddRows = True
  inBOOKPOC = ZalteVikSQLiDataSet.Book.Count
  '-------------------------
  Me.ShowIcon = False
  '-------------------------
  Call SubMoveResize(True)
  '-----------
  stTitleBook = CStr("BOOK : " & FceTextJA("Seznam") & " " & FceTextJA("sázkových kanceláří"))
  ' The title is also used as the caption of every message box on this form.
  Me.Text = stTitleBook
  '----------
  With DataGridViewBOOK
   ' At run time these header texts replace the designer headers with FceTextJA translations.
   ' Cells are addressed only through the byCol constants.
   .Columns(byColBookName).HeaderText = FceTextJA("Sázková kancelář") & "(40" & FceTextJA("zn") & ")"
   .Columns(byColBook4).HeaderText = CStr("Book(4" & FceTextJA("zn") & ")")
   .Columns(byColCurr3ch).HeaderText = CStr(FceTextJA("Měna") & "(3" & FceTextJA("zn") & ")")
   .Columns(byColCurr1ch).HeaderText = "<"
   .Columns(byColBookTax).HeaderText = CStr(FceStr1charToUp(FceTextJA("Poplatek")) & "[%]")
   .Columns(byColActive).HeaderText = CStr(FceString(3, " "c) & FceStr1charToUp(FceTextJA("Aktivní")))
   .Columns(byColDefault).HeaderText = CStr(FceStr1charToUp(FceTextJA("Defaultní")))
  End With
  '-------------------------
  butNacti.Text = FceTextJA("Načti")
  ' Button and label captions are translated the same way. The label shows the Delete key hint.
  butUloz.Text = FceTextJA("Ulož")
  lblDelRadek.Text = CStr("<DEL> - " & FceTextJA("Odstranit 1 řádek"))
  butCancel.Text = FceTextJA("Zrušit")
  '---------------------------------------------------------
 End Sub
 '-----------------------------------
 Private Sub frmMDIbook_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
  'Po nacteni form. Bez pomocne man. proměnné nejde SM.ENABLE 
  '----------------------------------------------------------
  '------------
  boFormNaplnen = True
  '---------------
  boZmenaBook = False
  '-----------------------
 End Sub
 '-----------------------------------
 Private Sub frmMDIbook_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
  Dim bo00 As Boolean
  '----------------
  If boZmenaBook Then
   ' The user is asked only when boZmenaBook is set. Answering No cancels the close and keeps the
   ' form open with its edits.
   If MsgBox(FceTextJA("Opustit formulář bez zápisu dat ?") & "??", vbYesNo, stTitleBook) = vbNo Then
    e.Cancel = True
    Exit Sub
   End If
  End If
  ' Mono clears the grid rows when it disposes the closed form; RowsRemoved must not save that.
  If Not e.Cancel Then boFormNaplnen = False
  '--------------
 End Sub
 '-----------------------------------
 Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
  ' This is the same confirmation as FormClosing. Answering No leaves the form open.
  If boZmenaBook Then
   If MsgBox(FceTextJA("Opustit formulář bez zápisu dat ?") & "??", vbYesNo, stTitleBook) = vbNo Then
    Exit Sub
   End If
  End If
  ' The flag is cleared before Close so that FormClosing does not ask a second time.
  boZmenaBook = False
  '-------------------
  Me.Close()
  '-------------------
 End Sub
 '-----------------------------------
 Private Sub DataGridViewBOOK_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewBOOK.CellValidated
  ' After a name edit, an empty code is filled with one derived from the name. After a code edit,
  ' the code is filtered. Both run only once the form has been shown.
  Dim stNaz_SaK, stBook4 As String
  Dim boOK As Boolean
  Dim aException As Exception
  '--------------
  If boFormNaplnen = False Then Exit Sub
  '-----------------------------------
  If e.ColumnIndex = byColBookName Then
   '----------------------------
   With DataGridViewBOOK
    '-------------------
    Try
     ' Mono raises this before the typed name is in the cell, so the typed text is read.
     stNaz_SaK = Trim(CStr(.Rows(e.RowIndex).Cells(byColBookName).EditedFormattedValue))
    Catch aException
     stNaz_SaK = ""
    End Try
    '--------------------------------------
    Try
     stBook4 = Trim(CStr(.Rows(e.RowIndex).Cells(byColBook4).Value))
    Catch aException
     stBook4 = ""
    End Try
    '-------------------
    stNameBook_For_NazTo_Book4 = stNaz_SaK
    ' The derived code is stored along with the name it came from. RowValidating compares against
    ' both before accepting the row. The boOK result is not used.
    stNazTo_Book4 = FceSaKaNazTo_SaKa4(stNaz_SaK, boOK)
    '--------------------
    If Replace(stBook4, "?", "") = "" Then
     ' A code is written only when the cell holds nothing but "?" characters or is blank, such as
     ' the "????" placeholder from SubNovyRadek. A real code the user entered is never overwritten
     ' here.
     .Rows(e.RowIndex).Cells(byColBook4).Value = stNazTo_Book4
    End If
    '---------------------------------
   End With
   '----------------------------
  End If
  '-----------------------------------
  If e.ColumnIndex = byColBook4 Then
   '----------------------------
   With DataGridViewBOOK
    '--------------------------------------
    Try
     ' The trimmed code is passed through FceJenZnaky09_azAZ and the result is written back into
     ' the same cell.
     stBook4 = Trim(CStr(.Rows(e.RowIndex).Cells(byColBook4).Value))
    Catch aException
     stBook4 = ""
    End Try
    '--------------------------------------
   .Rows(e.RowIndex).Cells(byColBook4).Value = FceJenZnaky09_azAZ(stBook4)
    '---------------------------------
   End With
   '----------------------------
  End If
  '----------------------
 End Sub
 '-------------------------------------
 Private Sub SubNovyRadek(ByVal inIND_0N As Integer)
  'Seznam je prazdny, jsou prazdne cele radky, ale je to Rows.Count > 0
  '--------------------------
  With DataGridViewBOOK
   '--------------------------------
   .Rows(inIND_0N).Cells(byColBook4).Value = "????"
   ' Along with the "????" placeholder above, a fresh row gets EUR, a fee of 0, active on and
   ' default off. CellValidated and RowValidating treat "????" the same as a missing code.
   .Rows(inIND_0N).Cells(byColCurr3ch).Value = "EUR"
   .Rows(inIND_0N).Cells(byColBookTax).Value = 0
   .Rows(inIND_0N).Cells(byColActive).Value = True
   .Rows(inIND_0N).Cells(byColDefault).Value = False
   '--------------------------
  End With
 End Sub
 '-----------------------------------
 Private Sub DataGridViewBOOK_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridViewBOOK.MouseDown
  ' Mono's grid turns a click on the new line into two rows and edits the lower one, so the row is
  ' added here first, as Load adds rows, and the click then lands in it.
  If boFormNaplnen = False OrElse DataGridViewBOOK.HitTest(e.X, e.Y).RowIndex <> DataGridViewBOOK.NewRowIndex Then Exit Sub
  boFormNaplnen = False
  DataGridViewBOOK.AllowUserToAddRows = False
  ZalteVikSQLiDataSet.Book.Rows.Add(ZalteVikSQLiDataSet.Book.NewRow())
  DataGridViewBOOK.AllowUserToAddRows = True
  boFormNaplnen = True
 End Sub
 '-----------------------------------
 Private Sub DataGridViewBOOK_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewBOOK.RowEnter
  boVstupNovyRadek = boFormNaplnen And e.RowIndex = DataGridViewBOOK.NewRowIndex
 End Sub
 '-----------------------------------
 Private Sub DataGridViewBOOK_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewBOOK.CellMouseClick
  'Nutne aby se nejdriv rozdali BookDef, protoze de BOOK_CellValidated 
  'je nejake CurrentCellChange pro NON-Edit bunek. ????
  Dim boDef As Boolean
  ' A click on the Default cell of a row that is not yet default clears Default on every other
  ' row, so at most one row stays default. The grid's own checkbox toggle then sets the clicked
  ' row. While those writes run, boFormNaplnen is False so the gated handlers ignore them. A click
  ' on the "<" button column cycles the currency.
  Dim aException As Exception
  Dim stMena As String
  Dim inRows As Integer
  Dim inND_0N As Integer
  '--------------
  If boFormNaplnen = False Then Exit Sub
  '----------------------------
  With DataGridViewBOOK
   '--------------------
   If e.RowIndex < 0 Then Exit Sub
   Try
    ' CBool throws on a DBNull Default cell, which is what a fresh row holds. The designer's
    ' NullValue "False" only affects how the cell is displayed.
    boDef = CBool(.Rows(e.RowIndex).Cells(byColDefault).Value)
   Catch aException
    ' For a fresh row, boDef is forced to True so the default-clearing branch is skipped on this
    ' click, and the row gets its default values.
    boDef = True
    Call SubNovyRadek(e.RowIndex)
   End Try
   '-----------------------
   If e.ColumnIndex = byColDefault And boDef = False Then
    '------------------------
    boFormNaplnen = False
    '------------------------
    For inND_0N = 0 To .Rows.Count - 1
     '-----------------------------
     If inND_0N <> e.RowIndex And Not .Rows(inND_0N).IsNewRow Then .Rows(inND_0N).Cells(byColDefault).Value = False
    Next
    '------------------------
    boFormNaplnen = True
    '------------------------
   ElseIf e.ColumnIndex = byColCurr1ch Then
    '-----------------------------------
    '--------------------------------------
    Try
     ' Reading the currency cell can fail on a DBNull value. In that case the cycle below starts
     ' from EUR.
     stMena = CStr(.Rows(e.RowIndex).Cells(byColCurr3ch).Value)
    Catch aException
     If modDatabase.boVyvojProstr Then
      Stop
     End If
     stMena = ""
    End Try
    '------------------------
    stMena = UCase(stMena)
    ' Currencies cycle EUR → USD → GBP and back, after upper-casing. For example, "usd" becomes
    ' GBP.
    Select Case stMena
     Case "EUR"
      stMena = "USD"
     Case "USD"
      stMena = "GBP"
     Case "GBP"
      ' After GBP comes stMenaCU4_Akt when boMenaCU4_Akt is set, and EUR after that. Otherwise the
      ' cycle goes straight back to EUR.
      If boMenaCU4_Akt Then
       stMena = stMenaCU4_Akt
      Else
       stMena = "EUR"
      End If
     ' Any other value, including empty or an unknown code, restarts the cycle at EUR.
     Case Else
      stMena = "EUR"
    End Select
    '---------------------
    .Rows(e.RowIndex).Cells(byColCurr3ch).Value = stMena
    '----------------------------
   End If
  End With
  '--------------------------
 End Sub
 '-----------------------------------
 Private Sub DataGridViewBOOK_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewBOOK.CurrentCellChanged
  ' Any move of the current cell after Shown marks the list as changed, even if no value was
  ' edited. The Delete key is swallowed while the grid has two rows or fewer, because the new-row
  ' placeholder is counted in that number.
  If boFormNaplnen = False Then Exit Sub
  '-----------------------------------
  boZmenaBook = True
  '----------------------
  ' Any key that takes Mono's grid into the new line (Down, Enter, Tab, PageDown, Ctrl+End ...) would
  ' make it add two blank rows after this event, so the row is added here instead, with the values a
  ' click gives it, and the current cell moves into it.
  If boVstupNovyRadek = False Then Exit Sub
  With DataGridViewBOOK
   Dim inCol As Integer = .CurrentCellAddress.X
   boFormNaplnen = False
   .AllowUserToAddRows = False
   ZalteVikSQLiDataSet.Book.Rows.Add(ZalteVikSQLiDataSet.Book.NewRow())
   .AllowUserToAddRows = True
   .CurrentCell = .Rows(.NewRowIndex - 1).Cells(inCol)
   Call SubNovyRadek(.NewRowIndex - 1)
   boFormNaplnen = True
  End With
 End Sub
 '-----------------------------------
 Private Sub DataGridViewBOOK_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewBOOK.KeyDown
  '---------------------------------
  With DataGridViewBOOK
   '------------------
   If e.KeyCode = Keys.Delete Then
    '----------------------  
    ' Mono's grid deletes whatever KeyDown sets, so deleting is switched off while one row is left.
    ' Its own deletion leaves the current cell on a deleted row, and a deleted row above the current
    ' one clears the selection it is still deleting, so the selected rows are deleted here, after the
    ' current cell has moved to a row that stays.
    .AllowUserToDeleteRows = .Rows.Count > 2
    Dim arVyber = .SelectedRows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToList()
    Dim rwZbyva = .Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) Not r.Selected And Not r.IsNewRow)
    If arVyber.Count > 0 AndAlso rwZbyva IsNot Nothing Then
     .AllowUserToDeleteRows = False
     .CurrentCell = rwZbyva.Cells(Math.Max(.CurrentCellAddress.X, 0))
     arVyber.ForEach(Sub(r) CType(r.DataBoundItem, DataRowView).Delete())
    End If
    If .Rows.Count <= 2 Then
     'if BugReport 2009-12-07. Pri odstraneni vsech radek, se zustali nejaky radek 
     'a vsechny ostatni jsou nove tj. bez Book name. Ok butt to pak nenahral discard.
     e.SuppressKeyPress = True
    End If
   End If
   '---------------
  End With
 End Sub
 '-------------------------------------
 Private Sub DataGridViewBOOK_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridViewBOOK.RowsRemoved
  ' After a user deletion, the grid is first written to the database through SubZachranaRowsBook.
  ' The rows are then scanned bottom-up for one marked default.
  Dim inRows As Integer
  '-----------------
  ' A header click re-sorts Mono's grid, which empties it first and raises this too; that is no deletion.
  If boFormNaplnen = False Or DataGridViewBOOK.Rows.Count <= 1 Then Exit Sub
  'Test existence puvodniho radku s boDefault = True a pokud neexistuje, tak ho novy nastavit
  Call SubZachranaRowsBook()
  '--------------------------
  With DataGridViewBOOK
   ' The scan stops at the first row whose Default is True. If it reaches row 0 without finding
   ' one, row 0 becomes the default. For example, three rows with none marked leaves row 0 as the
   ' default.
   For inRows = (.Rows.Count - 1) To 0 Step -1
    If .Rows(inRows).Cells(byColDefault).Value = True Then
     Exit Sub
    ElseIf inRows = 0 Then
     '-----------------------------------
     .Rows(inRows).Cells(byColDefault).Value = True
     '-----------------------
    End If
   Next
  End With
  '--------------------
 End Sub
 '-------------------------------------
 Private Sub DataGridViewBOOK_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewBOOK.DataError
  '-------------------------------
  Select Case e.ColumnIndex
   ' Only fee errors get a message; errors in other columns produce none. Handling this event also
   ' stops the grid's built-in error dialog.
   Case byColBookTax
    MsgBox(FceTextJA("Nesprávné zadání") & " - % " & FceStr1charToUp(FceTextJA("manipulačního poplatku")) & " !!!", MsgBoxStyle.Critical)
  End Select
  '------------------
 End Sub
 '-------------------------------------
 Private Sub DataGridViewBOOK_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridViewBOOK.RowValidating
  'Pokud CHYBA, tak e.Cancel = True, coz proste vrati kurzor do stejneho editovaneho Cell
  Dim stMena, stBook4, stBookName As String
  ' Setting e.Cancel keeps the focus in the invalid row. A row needs a real code whenever it has a
  ' name, and once the grid has more than one row its currency must be in the allowed list.
  Dim aException As Exception
  '----------------
  If boFormNaplnen = False Then Exit Sub
  '-----------------------------------
  With DataGridViewBOOK
   '---------------
   Try
    ' DBNull cells make CStr throw. Both reads then fall back to an empty string.
    stBook4 = Trim(CStr(.Rows(e.RowIndex).Cells(byColBook4).Value))
   Catch aException
    stBook4 = ""
   End Try
   '---------------
   Try
    stBookName = Trim(CStr(.Rows(e.RowIndex).Cells(byColBookName).Value))
   Catch aException
    stBookName = ""
   End Try
   '------------------
   If (stBookName <> "" And (stBook4 = "" Or stBook4 = "????")) Then
    'Prazdne BookName. Pokud je (=) DefBookname muze to byt OK. 
    If .Rows.Count <= 1 And Trim(stBookName) = "" Then Exit Sub
    '---------------
    MsgBox(CStr(FceTextJA("Nesprávné zadání") & " - " & _
           FceTextJA("Zkratka").ToUpper & " " & _
           FceTextJA("(4 znaky)") & " " & _
           FceTextJA("pro sázkovou kancelář") & " !!!"), MsgBoxStyle.Critical)
    '---------------
    e.Cancel = True
    ' A row with a name but with a blank or "????" code is rejected before the currency check
    ' runs.
    Exit Sub
    '-------------
   ElseIf stBookName <> "" Then
    ' The derived code is offered only if the row's name matches, ignoring case, the name
    ' CellValidated last processed.
    If UCase(stBookName) = UCase(stNameBook_For_NazTo_Book4) Then
     If UCase(stBook4) = UCase(stNazTo_Book4) Then
      ' The code already matches the derived one, so the trimmed value is simply written back.
      .Rows(e.RowIndex).Cells(byColBook4).Value = stBook4
      '-------------
     Else
      ' The code differs from the one derived from the same name. The user chooses between the
      ' derived code and the code already in the cell.
      Select Case MsgBox(CStr(FceTextJA("Dosadit") & " " & _
                                FceTextJA("pro sázkovou kancelář") & " """ & stBookName & """ " & _
                                FceTextJA("zkratku") & " """ & stNazTo_Book4 & """ ?" & vbCrLf & _
                             "( " & FceTextJA("je to nutné, aby fungovaly downloady kurzů z www.ZalteVik.com") & " !!! )"), _
                        MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.Critical)
       'Pokud Ano(Yes), stun jsou prepsana, jinak ponecham puvodni stun
       Case vbYes
        ' Yes replaces the cell with the derived code.
        .Rows(e.RowIndex).Cells(byColBook4).Value = stNazTo_Book4
       ' Any other answer keeps the user's code, trimmed.
       Case Else
        .Rows(e.RowIndex).Cells(byColBook4).Value = stBook4
      End Select
     End If
    Else
     ' For a name that CellValidated did not just process, only the trimmed code is written back.
     .Rows(e.RowIndex).Cells(byColBook4).Value = stBook4
    End If
   Else
    ' A row with no name keeps its code, trimmed.
    .Rows(e.RowIndex).Cells(byColBook4).Value = stBook4
   End If
   '---------------
   Dim stCurrTest As String = CStr(.RowCount)
   '----------------------------------
   If .RowCount > 1 Then
    '--------------------------------
    Try
     ' The currency is checked only when the grid holds more than one row. A DBNull cell counts as
     ' an empty currency.
     stCurrTest = Trim(CStr(.Rows(e.RowIndex).Cells(byColCurr3ch).Value))
    Catch aException
     stCurrTest = ""
    End Try
    '------------------------
    stCurrTest = UCase(Trim(stCurrTest))
    ' The upper-cased, trimmed value is written back before the check, so "usd " is stored as
    ' "USD".
    .Rows(e.RowIndex).Cells(byColCurr3ch).Value = stCurrTest
    '--------------------------------
    If InStr("|EUR|USD|GBP|" & _
       IIf(boMenaCU4_Akt, stMenaCU4_Akt & "|", ""), _
      "|" & stCurrTest & "|") = 0 Then
     ' The pipe delimiters require an exact match. "EU" or an empty value is not found in
     ' "|EUR|USD|GBP|", while stMenaCU4_Akt is accepted only when boMenaCU4_Akt is set.
     MsgBox(FceTextJA("Nesprávné zadání") & " " & FceTextJA("měny") & " !!!", MsgBoxStyle.Critical)
     e.Cancel = True
     Exit Sub
    End If
    '-------------------------  
   End If
  End With
  '-------------------------------
 End Sub
 '-----------------------------------
 Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
  ' OK saves the grid rows to the database through SubZachranaRowsBook, clears the dirty flag and
  ' closes, so FormClosing does not ask; when a row cannot be written the form stays open with its
  ' edits.
  Dim inRows As Integer
  Dim boZapisOK As Boolean = True
  '----------------
  ' Mono never raises RowValidating, so its checks run here on every row before the save.
  For inRows = 0 To DataGridViewBOOK.Rows.Count - 1
   Dim eRadek As New DataGridViewCellCancelEventArgs(byColBookName, inRows)
   If Not DataGridViewBOOK.Rows(inRows).IsNewRow Then DataGridViewBOOK_RowValidating(DataGridViewBOOK, eRadek)
   If eRadek.Cancel Then Exit Sub
  Next
  Call SubZachranaRowsBook(boZapisOK)
  If Not boZapisOK Then
   MsgBox(FceTextJA("NEúspěšný zápis") & " " & stTitleBook & " !!!", MsgBoxStyle.Critical, stTitleBook)
   Exit Sub
  End If
  '-------------------------------
  boZmenaBook = False
  Me.Close()
 End Sub
 '-----------------------------------
 Private Sub butUloz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butUloz.Click
  ' Save exports through the dialog path. Its Boolean result is not used here.
  Dim boOK As Boolean
  '------------------
  boOK = FceExportBook(False)
  '------------
 End Sub
 '-----------------------------------
 Public Function FceExportBook(ByVal boBOOK_MDB As Boolean) As Boolean
  'Pokud  boBOOK_MDB=True=volano z Updatu , tak tim signalizuje Update z Input(_MDB.txt) a tim se odrani Save file cesty
  'Pokud vse OK tak TRUE
  '---------------------------------------
  Dim stBook4, stBookName, stBookCur As String
  ' The file is built from the database, not the grid. For an interactive export, the grid is
  ' therefore saved first. The text starts with a "BOOK" line, followed by one line per row:
  ' code;name;currency;fee;Y/N active;Y/N default. For example: ABCD;Name;EUR;2.5;Y;N.
  Dim dbBookTax As Double
  Dim boBookAkt, boOK, boBookDef_UNUSED, boBoNewPathUN As Boolean
  Dim stSoub_BOOK As String
  Dim stNazevSoub_BOOK As String
  Dim SW_BOOK As Boolean
  Dim stAdrStrome_BOOK As String
  '-----------------------------------
  Dim doBOOKDataTable As ZalteVikSQLiDataSet.BookDataTable
  Dim doBOOKDataRow As ZalteVikSQLiDataSet.BookRow
  '------------------------------------------------------
  If boBOOK_MDB Then
  Else
   ' With boBOOK_MDB True, the grid is not saved, and the database content is exported as it
   ' stands.
   Call SubZachranaRowsBook()
  End If
  ' The flag is cleared right away, before the write has succeeded.
  boZmenaBook = False
  '---------------------------
  Directory.CreateDirectory(stAdr_Book)
  '---------------------------
  stNazevSoub_BOOK = CStr(IIf(boBOOK_MDB, "Book_MDB.TXT", "Book0000.TXT"))
  '---------------------------
  stSoub_BOOK = "BOOK" & vbCrLf
  ' A fresh table filled by taBook leaves the grid's dataset untouched.
  doBOOKDataTable = New ZalteVikSQLiDataSet.BookDataTable
  '------------------------------------
  taBook.FillBy_Def_stBook4(doBOOKDataTable)
  '-------------------------------
  stBook4 = "" : stBookName = "" : stBookCur = ""
  ' Each field is read inside its own Try, so one unreadable column does not stop the line from
  ' being written. A fee that cannot be read is written as 0.
  For Each doBOOKDataRow In doBOOKDataTable.Rows
   stBook4 = "" : stBookName = "" : stBookCur = "" : boBookAkt = False : boBookDef_UNUSED = False
   '-------------------------------
   Try
    stBook4 = CStr(doBOOKDataRow("stBook4"))
   Catch ex As Exception
   End Try
   '------
   Try
    stBookName = CStr(doBOOKDataRow("stBookName"))
   Catch ex As Exception
   End Try
   '------
   Try
    stBookCur = CStr(doBOOKDataRow("stBookCur"))
   Catch ex As Exception
   End Try
   '------
   Try
    dbBookTax = CDbl(doBOOKDataRow("dbBookTax"))
   Catch ex As Exception
    dbBookTax = 0
   End Try
   '------
   Try
    boBookAkt = CBool(doBOOKDataRow("boBookAkt"))
   Catch ex As Exception
   End Try
   '------
   Try
    ' Default is exported as Y or N. Double quotes in names become apostrophes, and CStr writes
    ' the fee with the current culture's decimal separator.
    boBookDef_UNUSED = CBool(doBOOKDataRow("boBookDef"))
   Catch ex As Exception
   End Try
   '-----------------------------
   stSoub_BOOK = stSoub_BOOK & _
   stBook4 & _
   ";" & Replace(stBookName, """", "'") & _
   ";" & stBookCur & _
   ";" & CStr(dbBookTax) & _
   ";" & CStr(IIf(boBookAkt, "Y", "N")) & ";" & CStr(IIf(boBookDef_UNUSED, "Y", "N")) & vbCrLf
  Next
  '-----------------------------
  If boBOOK_MDB Then
   ' In the boBOOK_MDB case, the text goes without a dialog to Book_MDB.TXT in stAdr_Book, which
   ' CreateDirectory has already ensured exists.
   stAdrStrome_BOOK = System.IO.Path.Combine(stAdr_Book, stNazevSoub_BOOK)
   Try
    ' WriteAllText overwrites any existing file. Any exception counts as failure.
    IO.File.WriteAllText(stAdrStrome_BOOK, stSoub_BOOK)
    SW_BOOK = True
   Catch ex As Exception
    If modDatabase.boVyvojProstr Then Stop
    SW_BOOK = False
   End Try
  Else
   ' The save dialog proposes Book0000.TXT in stAdr_Book. An empty returned path is treated as
   ' failure or cancel.
   stAdrStrome_BOOK = FceStrToFileSaveDial(stSoub_BOOK, stAdr_Book, stNazevSoub_BOOK, _
                                       UCase(FceTextJA("Zápis")) & " " & stTitleBook & " " & _
                                       FceTextJA("do textového souboru"), boBoNewPathUN, enFileTyp.enFileTxt)
   SW_BOOK = CBool(IIf(stAdrStrome_BOOK = "", False, True))
  End If
  '----------------------
  If SW_BOOK = False Then
   ' The failure message is shown in both modes, while the success message is shown only for an
   ' interactive export.
   MsgBox(FceTextJA("NEúspěšný zápis") & " " & _
         FceTextJA("do textového souboru") & " " & _
         stAdrStrome_BOOK & " !!!", MsgBoxStyle.Critical, stTitleBook)
  ElseIf Not boBOOK_MDB Then
   MsgBox(FceTextJA("Úspěšný zápis") & " " & _
         FceTextJA("do textového souboru") & " " & _
         stAdrStrome_BOOK & " !!!", MsgBoxStyle.Information, stTitleBook)
  End If
  '--------------
  Return SW_BOOK
 End Function
 '-----------------------------------
 Private Sub butNacti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNacti.Click
  ' An empty path with boPRAZDNY_NACTI True makes the import open a file dialog.
  Call FceNactiBook_ClickOK("", True, False)
 End Sub
 '-----------------------------------
 Public Function FceNactiBook_ClickOK(ByVal stVstupSoub_BOOK As String, ByVal boPRAZDNY_NACTI As Boolean, _
                                      ByVal boBOOK_MDB As Boolean) As Boolean
  'Pokud  boBOOK_MDB=True=volano z Updatu , tak tim signalizuje Update z Input(_MDB.txt) a tim se odrani Open file cesty
  'pokud chyba/nevyplnene tak FALSE
  '--------------------------------------
  Dim inPosition, inPOCradky As Long
  ' Replaces the whole Book table with the lines of a text file in the export format. The database
  ' is emptied only after the file has been read and its first line is "BOOK". If boPRAZDNY_NACTI
  ' is False and the path is empty, no file is read, and the table is emptied with nothing
  ' inserted.
  Dim stBook4, stBookName, stBookTax, stBookAkt, stBookDef_UNUSED As String
  Dim stBookCur As String
  Dim stRadek, stSubString_Help, stVstupSoub_BOOK_PR As String
  Dim dbBookTax As Double
  Dim boBookAkt , boBookDef_UNUSED, boOK As Boolean
  '-------------------- 
  Dim inPUV_CisRadek As Integer
  Dim stSoub_BOOK_PR As String
  Dim boChybaPripad As Boolean = False
  '----------------------------------------------
  Dim doBOOKDataRow As ZalteVikSQLiDataSet.BookRow
  Dim doBOOKDataTable As ZalteVikSQLiDataSet.BookDataTable
  '---------------------------------
  '----------------------------------------
  stSoub_BOOK_PR = ""
  stVstupSoub_BOOK_PR = ""
  '---------------
  Directory.CreateDirectory(stAdr_Book)
  '-----------------
  boFormNaplnen = False
  '------------------
  If boBOOK_MDB Then
   ' boBOOK_MDB fixes the source to Book_MDB.TXT in stAdr_Book, which is the file
   ' FceExportBook(True) writes.
   stVstupSoub_BOOK = stAdr_Book & "\Book_MDB.TXT"
  End If
  '------------------------
  If boPRAZDNY_NACTI Or stVstupSoub_BOOK <> "" Then
   '----------------------
   If Trim(stVstupSoub_BOOK) <> "" Then
    ' With a given path, the file is read directly. Otherwise the open-dialog branch below is
    ' used, and cancelling it leaves without changes.
    CenterToParent()
    stVstupSoub_BOOK_PR = stVstupSoub_BOOK
    If FceFileToStr(stVstupSoub_BOOK_PR, stSoub_BOOK_PR) Then
     '-----------------------------
    Else
     MsgBox(CStr(FceTextJA("NAČTENÍ") & " " & stTitleBook & " " & _
            FceTextJA("z textového souboru") & " " & _
            FceTextJA("BYLO NEÚSPĚŠNÉ !!!") & vbCrLf & stVstupSoub_BOOK_PR), _
            MsgBoxStyle.Critical, stTitleBook)
     ' A failed read exits before DeleteQuery_ALL, so the stored list is untouched.
     boFormNaplnen = True
     Exit Function
    End If
   ElseIf FceFileToStrOpenDial(stSoub_BOOK_PR, stAdr_Book, stVstupSoub_BOOK_PR, _
                                        CStr(FceTextJA("NAČTENÍ") & " " & stTitleBook & " " & _
                                        FceTextJA("z textového souboru")), _
                                        enFileTyp.enFileTxt) Then
   Else
    boFormNaplnen = True
    Exit Function
   End If
   '-----------------------------------------
   inPosition = InStr(stSoub_BOOK_PR, vbCrLf)
   If inPosition = 0 Then inPosition = Len(stSoub_BOOK_PR) + 1
   ' The first line, up to the first CRLF, is the header. The remaining text starts two characters
   ' past it.
   stSubString_Help = Trim(Mid(stSoub_BOOK_PR, 1, CInt(inPosition - 1)))
   stSoub_BOOK_PR = Mid(stSoub_BOOK_PR, CInt(inPosition + 2))
   ' The header must be "BOOK", ignoring case and surrounding spaces. Any other file is refused
   ' before the database is touched.
   If UCase(stSubString_Help) <> "BOOK" Then
    MsgBox(FceTextJA("NEJDE O VSTUPNÍ SOUBOR") & " " & _
           FceTextJA("pro") & " " & stTitleBook & " !!!" & vbCrLf & _
           stVstupSoub_BOOK_PR, MsgBoxStyle.Critical, stTitleBook)
    boFormNaplnen = True
    Exit Function
   End If
  End If
  '--------------------------
  BookTableAdapter1.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
  ' Import replaces the table rather than merging into it. The refill then shows the now empty
  ' table until the inserts are done.
  BookTableAdapter1.DeleteQuery_ALL()
  DataGridViewBOOK.AllowUserToAddRows = False
  BookTableAdapter1.FillBy_Def_stBook4(ZalteVikSQLiDataSet.Book)
  '----------------------
  stBook4 = "" : stBookName = "" : stBookTax = "" : stBookCur = ""
  stBookAkt = "" : stBookDef_UNUSED = ""
  '---------------------------------------
  inPUV_CisRadek = 1
  ' The text is consumed one CRLF-terminated line at a time. A last line without CRLF is taken
  ' whole, and a trailing CRLF simply ends the loop.
  While stSoub_BOOK_PR <> ""
   '------------------
   inPosition = InStr(stSoub_BOOK_PR, vbCrLf)
   If inPosition = 0 Then
    stRadek = stSoub_BOOK_PR
    stSoub_BOOK_PR = ""
   Else
    ' The line stops before the CRLF, and the rest of the text resumes after its two characters.
    stRadek = Mid(stSoub_BOOK_PR, 1, CInt(inPosition - 1))
    stSoub_BOOK_PR = Mid(stSoub_BOOK_PR, CInt(inPosition + 2))
   End If
   '--------------------
   stBook4 = "" : stBookName = "" : stBookTax = "" : stBookCur = ""
   stBookAkt = "" : stBookDef_UNUSED = ""
   '------------------
   Call SubImportUdaju(stRadek, 6, stBook4, stBookName, stBookCur, stBookTax, stBookAkt, stBookDef_UNUSED)
   FceDoubleTryParseOK(stBookTax, dbBookTax, 0)
   ' Only a first letter of N or n means False. "Y", "yes" and an empty field all mean True.
   boBookAkt = If(UCase(Trim(Mid(stBookAkt, 1, 1))) = "N", False, True)
   boBookDef_UNUSED = If(UCase(Trim(Mid(stBookDef_UNUSED, 1, 1))) = "N", False, True)
   '------------------
   Try
    ' Each line becomes one row, with the same constant values for the other columns as
    ' SubZachranaRowsBook inserts. A line that fails to insert is skipped, and the loop continues.
    BookTableAdapter1.InsertQuery(stBook4, stBookName, stBookCur, " ", _
                                  CDec(dbBookTax), CBool(boBookAkt), CBool(boBookDef_UNUSED), CDec(0), CLng(0))
   Catch ex As Exception
    If modDatabase.boVyvojProstr Then Stop
   End Try
  End While
  '-------------------
  BookTableAdapter1.FillBy_Def_stBook4(ZalteVikSQLiDataSet.Book)
  DataGridViewBOOK.AllowUserToAddRows = True
  ' The grid is reloaded from the database. The flags are reset afterwards, so the imported list
  ' counts as unchanged.
  DataGridViewBOOK.Refresh()
  '---------------------
  boFormNaplnen = True
  '-------------------
  boZmenaBook = False
  '--------------------
 End Function
 '-----------------------------------
 Private Sub SubImportUdaju(ByVal stRADEK As String, ByVal inPOC As Integer, _
                            ByRef stUDAJ0 As String, _
                            Optional ByRef stUDAJ1 As String = "", _
                            Optional ByRef stUDAJ2 As String = "", _
                            Optional ByRef stUDAJ3 As String = "", _
                            Optional ByRef stUDAJ4 As String = "", _
                            Optional ByRef stUDAJ5 As String = "", _
                            Optional ByRef stUDAJ6 As String = "", _
                            Optional ByRef stUDAJ7 As String = "", _
                            Optional ByRef stUDAJ8 As String = "")
  ' Splits stRADEK at ";" into up to inPOC trimmed fields, assigned in order to stUDAJ0 onward.
  ' For example, "ABCD; Name ;EUR" with inPOC 6 gives "ABCD", "Name", "EUR", "", "", "". Text
  ' after field inPOC is dropped. stRADEK is ByVal, so the caller's line is unchanged.
  Dim inI, inPosition As Integer
  Dim stUdaj As String
  '----------------
  For inI = 0 To inPOC - 1
   '------------------
   inPosition = InStr(stRADEK, ";")
   ' With no ";" left, the remainder is the last field. Any later fields receive "".
   If inPosition = 0 Then
    stUdaj = Trim(stRADEK)
    stRADEK = ""
   Else
    ' The field ends before the ";", and the rest continues after it.
    stUdaj = Trim(Mid(stRADEK, 1, (inPosition - 1)))
    stRADEK = Mid(stRADEK, (inPosition + 1))
   End If
   '------------------------
   Select Case inI
    ' Only indexes 0 to 8 have a target, so an inPOC above 9 fills no further fields.
    Case 0
     stUDAJ0 = stUdaj
    Case 1
     stUDAJ1 = stUdaj
    Case 2
     stUDAJ2 = stUdaj
    Case 3
     stUDAJ3 = stUdaj
    Case 4
     stUDAJ4 = stUdaj
    Case 5
     stUDAJ5 = stUdaj
    Case 6
     stUDAJ6 = stUdaj
    Case 7
     stUDAJ7 = stUdaj
    Case 8
     stUDAJ8 = stUdaj
   End Select
  Next
  '-------------------
 End Sub
 '-----------------------------------
 Private Sub SubZachranaRowsBook(Optional ByRef boZapisOK As Boolean = True)
  ' Writes the grid rows to the database. A row whose code is already stored is updated by its id;
  ' any other row is inserted. Rows with a blank or "????" code are not written. A write that fails
  ' sets boZapisOK False and leaves boZmenaBook set.
  Dim dbBookTax As Double
  Dim stRADEK_MAX, stRADEK_NEW, stRadek As String
  Dim boBookAkt, boBookDef, boOK As Boolean
  Dim shRadekGrid As Short
  Dim lnID_ODB_777, lnNewRows, lnStringBetween As Long
  Dim stBook4, stBookName, stBookCur, stBookTax, stBookAkt, stBookDef As String
  '----------------
  Dim daBookNewRows As ZalteVikSQLiDataSet.BookDataTable
  Dim doBookNewRow As ZalteVikSQLiDataSet.BookRow
  '--------------------------------------------------
  stRADEK_MAX = "|" 'Pri case kdy BOOK->Book je prazdna, tak tolik heslo nema dojit
  daBookNewRows = New ZalteVikSQLiDataSet.BookDataTable
  ' The rows are read through taBook into a fresh table, so the grid's dataset is not refilled.
  taBook.FillBy_Def_stBook4(daBookNewRows)
  For Each doBookNewRow In daBookNewRows
   stRADEK_MAX = stRADEK_MAX & UCase(doBookNewRow.stBook4) & "," & CStr(doBookNewRow.idAut) & "|"
  Next
  '--------------
  With DataGridViewBOOK
   '--------------------
   For shRadekGrid = 0 To CShort(.Rows.Count - 1)
    ' A blank row's DBNull code is read as "".
    stBook4 = Convert.ToString(.Rows(shRadekGrid).Cells(byColBook4).Value)
    ' Blank codes and the "????" placeholder mark rows that have never been completed, and these
    ' are skipped.
    If Trim(stBook4) <> "" And Trim(stBook4) <> "????" Then
     '--------------------------------------------
     lnStringBetween = 1
     ' The text that StringBetween12 returns between "|CODE," and the next "|" is used as the row
     ' id. An empty result means the code is not stored yet.
     stRADEK_NEW = StringBetween12(lnStringBetween, stRADEK_MAX, "|" & UCase(stBook4) & ",", "|", False)
     stBookName = Convert.ToString(.Rows(shRadekGrid).Cells(byColBookName).Value)
     stBookCur = CStr(.Rows(shRadekGrid).Cells(byColCurr3ch).Value)
     stBookTax = CStr(.Rows(shRadekGrid).Cells(byColBookTax).Value)
     FceDoubleTryParseOK(stBookTax, dbBookTax, 0)
     stBookAkt = CStr(.Rows(shRadekGrid).Cells(byColActive).Value)
     ' Active and Default are compared as text, so only a cell whose CStr is "True" in any case
     ' counts as set.
     boBookAkt = If(UCase(stBookAkt) = "TRUE", True, False)
     stBookDef = CStr(.Rows(shRadekGrid).Cells(byColDefault).Value)
     boBookDef = If(UCase(stBookDef) = "TRUE", True, False)
     '---------------------
     If stRADEK_NEW = "" Then
      Try
       ' A new code is inserted, and a failed insert is skipped.
       taBook.InsertQuery(stBook4, stBookName, stBookCur, " ", CDec(dbBookTax), boBookAkt, boBookDef, CDec(0), CLng(0))
      Catch ex As Exception
       boZapisOK = False
       If modDatabase.boVyvojProstr Then Stop
      End Try
     Else
      lnID_ODB_777 = 0
      ' A non-numeric or non-positive id leads to no update.
      FceLongTryParseOK(stRADEK_NEW, lnID_ODB_777, 0)
      If lnID_ODB_777 <= 0 Then
       If modDatabase.boVyvojProstr Then Stop
      Else
       Try
        ' The stored row is overwritten by its id with the grid's values.
        taBook.UpdateQuery(stBook4, stBookName, stBookCur, " ", CDec(dbBookTax), boBookAkt, boBookDef, CDec(0), CLng(0), lnID_ODB_777)
        ' The matched entry is removed from the lookup string, ignoring case. A second grid row
        ' with the same code then finds no entry and is inserted as a new row.
        stRADEK_MAX = Replace(stRADEK_MAX, "|" & stBook4 & "," & stRADEK_NEW & "|", "|", , , vbTextCompare)
       Catch ex As Exception
        boZapisOK = False
        If modDatabase.boVyvojProstr Then Stop
       End Try
      End If
     End If
     '-------------------------------------------
    End If
   Next
  End With
  '-------------------------------
  lnNewRows = 2
  Do
   stRADEK_NEW = StringBetween12(lnNewRows, stRADEK_MAX, ",", "|", False)
   If stRADEK_NEW = "" Then Exit Do
   '----------------------------
   lnID_ODB_777 = 0
   FceLongTryParseOK(stRADEK_NEW, lnID_ODB_777, 0)
   '-----------------------------------------------------
   If lnID_ODB_777 <= 0 Then
   ElseIf lnID_ODB_777 > 0 Then
    Try
     taBook.DeleteQueryWHERE_idAut(lnID_ODB_777)
    Catch ex As Exception
     boZapisOK = False
     If modDatabase.boVyvojProstr Then Stop
    End Try
   End If
   '------------------------
  Loop
  '------------------
  If boZapisOK Then boZmenaBook = False
  '--------------------
 End Sub
 '=========================
 '=========================
End Class
