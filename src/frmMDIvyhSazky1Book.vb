Option Explicit On

''' <summary>
''' Screen state is kept in this class's fields and in the shared modClipDownImpo tables. Load fills
''' the bookmaker list and the competition or period choices. butVypocet_Click downloads odds into
''' the shared tables, filters and scores them in wcTabKurWor, and writes the results to
''' ValuBets1Book. SubSortTable then reloads that table into the grid in the chosen order. Handlers
''' test boFormLoaded so that events raised while controls are being filled do no work.
''' </summary>
Public Class frmMDIvyhSazky1Book
    '
    ' uložení hodnot pole pro stránku modSeZaKursy
    '
    Public wcTabKurWor As wc_PoleSR
    '
    ' definice pro pole pro stránku modSeZaKursy
    '
    Public Const byTabKurWorSlo0SAKAtypKur3SeZa As Integer = 0
    Public Const byTabKurWorSlo1radSeZa As Integer = 1
    Public Const byTabKurWorSlo2stTypKurWay As Integer = 2
    Public Const byTabKurWorSlo3hodKurSaKaHru As Integer = 3
    Public Const byTabKurWorSlo4hodKurSaKaCis As Integer = 4
    Public Const byTabKurWorSlo5BOOKhodKurMaxCis As Integer = 5
    Public Const byTabKurWorSlo6EXCHhodKurMaxCis As Integer = 6
    ''' <summary>
    ''' butVypocet_Click fills the seven columns of wcTabKurWor by literal index. Column 0 is the
    ''' key (four-character code, three-digit odds type, event row), 1 the row in
    ''' modClipDownImpo.wcTabSeZa, 2 the outcome count, 3 the gross price text and 4 the net price.
    ''' Columns 5 and 6 hold the best bookmaker and best exchange price, each prefixed by its
    ''' four-character code.
    ''' </summary>
    Public Const byTabKurWorSloPoc As Integer = 7
    ' z hlavniho formulare
    Public boSoutez_VYHSAZ1 As Boolean
    ''' <summary>
    ''' Competition code handed over by the main form. Load tests whether its first three characters
    ''' are "HOC" when loading names, and passes the whole string to preselect the entry in
    ''' cmbPopisSouteze.
    ''' </summary>
    Public stSpo3Sta3Sou5Wom3_VYHSAZ1 As String
    ''' <summary>
    ''' Localised wait text, shown in labCekejteProsim while a download, calculation or sort runs
    ''' and cleared afterwards.
    ''' </summary>
    Private stCekejteProsim As String
    ''' <summary>
    ''' Stays False until Load has run to its end. Handlers that react to control changes return
    ''' early while it is False, and the Shown handler closes the form if Load stopped before
    ''' setting it.
    ''' </summary>
    Private boFormLoaded As Boolean
    ''' <summary>
    ''' Set once in Load: from the match list when the slow downloader is active, otherwise to the
    ''' empty list "|".
    ''' </summary>
    Private stSeznStEventID_idAut_VYHSAZ1 As String
    ''' <summary>
    ''' Window title text passed to the time-field validation helper, which uses it in its messages.
    ''' </summary>
    Private stTitleVyhSazky1VaBe As String
    '
    Private stTitleForm As String
    ''' <summary>
    ''' Chosen book and exchange codes as a pipe-delimited list, "|" when empty, for example
    ''' "|AAAA|BBBB|". Each code sits between two pipes, so a lookup of "|code|" cannot match part
    ''' of a longer code.
    ''' </summary>
    Private stSeznVybrBook As String
    ''' <summary>
    ''' Last sort code passed to SubSortTable. Load sets it to 19, matching rabSortNetWin, which the
    ''' designer checks.
    ''' </summary>
    Private bySortAkt As Byte
    Private loRadAktSeZa_ZOBZAL As Long
    Private stSeznStEventID_idAut_ZOBZAL As String
    '
    Sub SubWcTabKurWorINIT()
        wcTabKurWor = New wc_PoleSR
        wcTabKurWor.InitSR(byTabKurWorSloPoc, 5, 5)
    End Sub
    '
    Sub SubWcTabKurWorZRUS()
        Try
            wcTabKurWor.EraseSR()
        Catch ex As Exception
        End Try
        wcTabKurWor = Nothing
    End Sub
    '
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The tick repeats the same fit check as the Move and Resize handlers, with growth
        ' disabled, so the rules are applied even when this form raises neither event.
        SubMoveResize(False)
    End Sub
    '
    Private Sub frmMDIoddsZobZal_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        SubMoveResize(False)
    End Sub
    '
    Private Sub frmMDIoddsZobZal_Move(sender As Object, e As EventArgs) Handles Me.Move
        SubMoveResize(False)
    End Sub
    '
    Private Sub SubMoveResize(ByVal boINIT As Boolean)
        Dim inDifHe As Integer
        Dim inDifWi As Integer
        Dim stMSG As String
        Dim stInHe As String
        Dim inHeDoDe As Integer
        Dim inHePrekr As Integer
        Dim frmMDI As frmMDIparent

        frmMDI = frmMDIparent
        '
        ' NUTNÉ BEZPEČNOSTNÍ ÚPRAVY
        If Me.Left < 0 Then Me.Left = 0
        If Me.Top < 0 Then Me.Top = 0
        If frmMDIparent.boJen1Form Then Exit Sub  ' při KONEC ZALTEVIK
        stMSG = "Wi=" & CStr(frmMDI.Width) & " MinWi=" & CStr(1002) & " He=" & CStr(frmMDI.Height) & " MinHe=" & CStr(647)
        If Me.WindowState = FormWindowState.Maximized Then
            ' A maximised window is restored to Normal at Height 1999 and Top 0 only if the parent
            ' is at least 1022 wide and 2063 tall. Otherwise it stays maximised.
            inDifWi = frmMDI.Width - 1002 - 20
            inDifHe = frmMDI.Height - 1999 - 64
            If inDifWi >= 0 And inDifHe >= 0 Then
                Me.WindowState = FormWindowState.Normal
                Me.Height = 1999
                Me.Top = 0
            End If
        ElseIf Me.WindowState = FormWindowState.Normal Then
            ' Height is capped at 1999 for the fit test, so a taller window is measured as if it
            ' were 1999 high.
            stInHe = CStr(Math.Min(Me.Height, 1999))
            ' Negative inDifWi or inDifHe is the shortfall. Example: parent 1200 wide and Left 300
            ' give 1200-1002-20-300 = -122. Since 300-122 = 178 is not negative, the window moves
            ' to Left 178 and the width shortfall becomes 0.
            inDifWi = frmMDI.Width - 1002 - 20 - Me.Left
            inDifHe = CInt(frmMDI.Height - CDbl(stInHe) - 64 - Me.Top - 2)
            stMSG = "Wi=" & CStr(frmMDI.Width) & " MinWi=" & CStr(1002) & _
                " He=" & CStr(frmMDI.Height) & " MinHe=" & CStr(647) & _
                "Me.Top=" & CStr(Me.Top) & "Me.Left=" & CStr(Me.Left) & _
                " RezWi=" & CStr(inDifWi) & " RezHe=" & CStr(inDifHe)
            ' Je málo místa a okno lze změnit
            If inDifWi < 0 Or inDifHe < 0 Then
                ' vlevo vyhazuje okraj - lze okno posunout doprava ?
                If inDifWi < 0 And Me.Left + inDifWi >= 0 Then
                    Me.Left = Me.Left + inDifWi
                    inDifWi = 0
                End If
                ' Vertical shortfall is first absorbed by moving up. Example: parent Height 900,
                ' form Height 700 and Top 250 give 900-700-64-250-2 = -116. Since 116 < 250, the
                ' form moves to Top 134 and the shortfall becomes 0.
                If inDifHe < 0 And Me.Top + inDifHe >= 0 Then
                    ' nahore vyhazuje okraj - lze okno posunout dolů ?
                    inHeDoDe = Me.Top
                    If Math.Abs(inDifHe) < inHeDoDe Then
                        ' nahore vyhazuje okraj - lze okno posunout dolů
                        Me.Top = Me.Top + inDifHe
                        inDifHe = 0
                    Else
                        ' The outer test needs Top + inDifHe >= 0, so this branch runs only when
                        ' the shortfall equals Top exactly. Top becomes 0, and adding Top back
                        ' leaves inDifHe at 0.
                        Me.Top = 0
                        ' je to vice než a tedy musí ten ztráta přičíst
                        inDifHe = inDifHe + inHeDoDe
                        ' Může ubrat na výšku ? 
                        inHePrekr = Me.Height - 647
                        If inHePrekr > 0 AndAlso Math.Abs(inDifHe) < inHePrekr Then
                            ' Může ubrat na výšku
                            Me.Height = Me.Height + inDifHe
                            inDifHe = 0
                        End If
                        inHeDoDe = inHeDoDe + inDifHe
                    End If
                End If
                ' Je málo místa a okno stále lze ještě zmenšit ? 
                If inDifHe < 0 And Math.Abs(inDifHe) < Me.Height - 350 Then
                    Me.Height = Me.Height + inDifHe
                    inDifHe = 0
                End If
                ' Only when width or height still cannot fit does the form switch to Maximized; a
                ' later call may restore it through the first branch.
                If inDifWi < 0 Or inDifHe < 0 Then
                    Me.WindowState = FormWindowState.Maximized
                End If
            ElseIf boINIT And inDifHe > 0 Then
                Me.Height = Me.Height + inDifHe
            End If
        End If
        ' The grid is 375 high at form Height 640 and changes one-for-one with the form: Height
        ' 740 gives 475, Height 600 gives 335.
        DataGridView1.Height = 375 + (Me.Height - 640)
        ' ZAVĚR
        frmMDI = Nothing
    End Sub
    '
    Private Sub frmMDIoddsZobZal_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The timer is stopped first, so no layout tick runs on a closing form. Then the three
        ' shared download tables are released.
        Timer1.Enabled = False
        SubWcTabSeZaZRUS()
        SubWcTabKurBookZRUS()
        SubWcTabKurExchZRUS()
    End Sub
    '
    Private Sub frmMDIoddsZobZal_Load(sender As Object, e As EventArgs) Handles Me.Load
        '
        Me.ValuBets1BookTableAdapter.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        Me.ValuBets1BookTableAdapter.Fill(Me.ZalteVikSQLiDataSet.ValuBets1Book)
        ' Leaving the flag False on every early exit below makes the Shown handler close the form.
        boFormLoaded = False
        Timer1.Enabled = True
        Me.ShowIcon = False
        ' Stop matters only while butVypocet_Click is working, and that method enables it.
        butStop.Enabled = False
        SubMoveResize(True)
        stCekejteProsim = FceTextJA("Čekejte prosím") & " ..."
        labCekejteProsim.Text = stCekejteProsim
        ' DoEvents lets the wait text paint before the slower setup below.
        Application.DoEvents()
        '
        stTitleForm = UCase(FceTextJA("Výhodné sázky")) & " " & FceTextJA("pro") & " " & _
                      UCase(IIf(boSoutez_VYHSAZ1, FceTextJA("Soutěž"), FceTextJA("Příští zápasy")))
        Me.Text = stTitleForm
        '
        ' dočasný  záhlaví
        stTitleVyhSazky1VaBe = FceTextJA("Výhodné sázky") & " " & FceTextJA("pro") & " " & _
                               UCase(IIf(boSoutez_VYHSAZ1, FceTextJA("Soutěž"), FceTextJA("Příští zápasy")))

        labPopisSouteze.Text = FceTextJA("Popis soutěže") & " : "
        labPristiZapasy.Text = FceTextJA("Příští zápasy") & " : "
        lblDownZapasyOD.Text = FceTextJA("Příští zápasy") & " " & UCase(FceTextJA("od")) & " : "
        lab1Book.Text = FceTextJA("Sázková kancelář") & " : "
        GroupBoxVYBER.Text = " " & FceTextJA("Výběr") & " " & FceTextJA("kurzů") & " : "
        chkSkupKurKon.Text = FceTextJA("Konečné výsledky")
        chkSkupKurSco.Text = FceTextJA("Přesné výsledky")
        ' The goals group is offered only when boProfi is set. Otherwise its box is disabled and
        ' labelled as PROFI only, and its designer default (unchecked) keeps goal types out of
        ' every evaluation.
        chkSkupKurGol.Text = FceTextJA("Počet gólů") & IIf(boProfi, "", " " & FceTextJA("jen") & " PROFI")
        chkSkupKurGol.Enabled = boProfi
        rabJen2WAY.Text = FceTextJA("jen") & " 2WAY (" & FceTextJA("dvojcestné") & ")"
        rabJen3WAY.Text = FceTextJA("jen") & " 3+WAY (>=" & FceTextJA("trojcestné") & ")"
        labKurz.Text = FceStr1charToUp(FceTextJA("kurz")) & ":"
        butVypocet.Text = FceTextJA("Výpočet")
        ' Headers are set by column position in the designer order. Index 5 (Book) keeps its
        ' designer text.
        With DataGridView1
            .Columns(0).HeaderText = FceTextJA("Soutěž")
            .Columns(1).HeaderText = FceTextJA("Zápas")
            .Columns(2).HeaderText = FceTextJA("Datum") & "+" & FceTextJA("Čas")
            .Columns(3).HeaderText = FceTextJA("Typ kurzu")
            .Columns(4).HeaderText = "2/3"
            .Columns(6).HeaderText = FceStr1charToUp(FceTextJA("kurz")) & " (max)"
        End With
        rabSortLeague_Typ.Text = "+" & FceTextJA("Typ")
        rabSortMatch_Typ.Text = "+" & FceTextJA("Typ")
        rabSortLeague_Kurz.Text = "+" & FceStr1charToUp(FceTextJA("kurz"))
        rabSortMatch_Kurz.Text = "+" & FceStr1charToUp(FceTextJA("kurz"))
        '
        ValuBets1BookTableAdapter.DeleteQuery_ALL()
        ValuBets1BookTableAdapter.Fill(Me.ZalteVikSQLiDataSet.ValuBets1Book)
        '
        ' vyplnění kombo boxu 1. Book
        '
        ' použije indexy SázkovýchKanceloří z modBookExchCurr
        Dim wcX As wc_PoleSR
        wcX = New wc_PoleSR
        wcX.InitSR(3, 5, 5)
        Dim inBook As Short
        Dim stBook3 As String
        ' Indexes whose short name is empty are skipped.
        For inBook = 0 To inIndBookmaMax
            stBook3 = FceSazKanNazZkr4(inBook)
            If stBook3 <> "" Then
                Dim loRad As Long
                wcX.AddSR()
                loRad = wcX.CountSR - 1
                wcX(0, loRad) = CStr(inBook)
                wcX(1, loRad) = stBook3
                wcX(2, loRad) = FceSazKanNazUpl(inBook)
            End If
        Next
        If wcX.CountSR > 1 Then
            wcX.SortSR(1, 0, -999)
        End If
        ' plnění
        cmb1BOOK.Items.Clear()
        Dim loRad2 As Long
        For loRad2 = 0 To wcX.CountSR - 1
            stBook3 = wcX(1, loRad2)
            ' Each entry starts with the short code. SubBookPlus and butBookDel_Click take the
            ' first four characters of the entry as the key, so the code must stay at the front of
            ' the text.
            cmb1BOOK.Items.Add(stBook3 & " - " & wcX(2, loRad2))
        Next
        ' Preselects the first entry in code order. With an empty list this assignment would
        ' throw, so at least one bookmaker must have been listed.
        cmb1BOOK.SelectedIndex = 0
        ' A SelectionStart beyond the text length puts the caret at the end with nothing selected.
        cmb1BOOK.SelectionStart = 99
        cmb1BOOK.SelectionLength = 0
        wcX = Nothing
        '
        bySortAkt = 19
        ' Starts with no bookmaker chosen. butVypocet_Click adds the combo's current entry if the
        ' list is still empty when it runs.
        stSeznVybrBook = "|"
        SubZobrVybrBook()
        ' z hlavniho formulare
        FceInitNames_StatesLeaguesTeams(Mid(stSpo3Sta3Sou5Wom3_VYHSAZ1, 1, 3) = "HOC", enJazykAkt)
        Dim stSpo3Sta3Sou5Wom3 As String
        ' Upcoming-matches mode hides the competition choice and reads the index with an empty
        ' code. If that read fails, an error is shown and the form closes.
        If Not boSoutez_VYHSAZ1 Then
            cmbPopisSouteze.Visible = False
            labPopisSouteze.Visible = False
            stSpo3Sta3Sou5Wom3 = ""
            If Not FceCti__IndexDown(stSpo3Sta3Sou5Wom3, False) Then
                ' chybí soutěž
                MsgBox(FceTextJA("NEÚSPĚŠNÝ DOWNLOAD") & " / " &
                    FceTextJA("Internetové připojení").ToUpper & " !!!", MsgBoxStyle.Critical)
                ' Closing inside Load still lets Shown run. boFormLoaded is still False there, so
                ' Shown closes as well.
                Me.Close()
                Exit Sub
            End If
        Else
            Dim boLigAllTry As Boolean
            Dim boCboFill As Boolean
            ' soutěž byla vybrána , ale možná si uživatel bude chtít přednačtenou vybrat zde jinou !
            cmbPopisSouteze.Enabled = True
            If Not FceFillCombo__IndexDown(cmbPopisSouteze, stSpo3Sta3Sou5Wom3_VYHSAZ1, boLigAllTry, boCboFill) Then
                ' On a failed fill the combo is emptied. Only when boLigAllTry is set is the error
                ' shown and Load abandoned; otherwise Load continues with an empty competition
                ' list.
                cmbPopisSouteze.Items.Clear()
                If boLigAllTry Then
                    MsgBox(FceTextJA("NEÚSPĚŠNÝ DOWNLOAD") & " / " &
                        FceTextJA("Internetové připojení").ToUpper & " !!!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
            ElseIf stSpo3Sta3Sou5Wom3_VYHSAZ1 <> "" And Not boCboFill Then
                cmbPopisSouteze.Enabled = False
            End If
        End If
        '
        cmbPristiZapasy.Visible = True
        frmZalteVikDownSuBe.SubFillComboBox_PristiZapasy(cmbPristiZapasy, boSoutez_VYHSAZ1, boProfi)
        ' plnění pro počáteční čas
        Dim dtDatCasMin20 As DateTime
        Dim stCasOdDo_HHMM As String
        ' The start time defaults to 20 minutes ahead. Only hours and minutes are kept, so at
        ' 23:50 the fields show 00:10 with no date.
        dtDatCasMin20 = Now + TimeSpan.FromMinutes(20)
        stCasOdDo_HHMM = Format(dtDatCasMin20, "HH:mm")
        txtDownZapasyOdHH.Text = Mid(stCasOdDo_HHMM, 1, 2)
        txtDownZapasyOdMM.Text = Mid(stCasOdDo_HHMM, 4, 2)
        ' BO or SP 
        If frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW Then
            stSeznStEventID_idAut_VYHSAZ1 = FceSeznListMatch(Date.MinValue, Date.MaxValue)
        Else
            ' pokud jsme ve větvi downlodru kurzů SportsPunter
            stSeznStEventID_idAut_VYHSAZ1 = "|"
        End If
        labCekejteProsim.Text = ""
        Application.DoEvents()
        ' Set last, so only a Load that reaches its end marks the form ready.
        boFormLoaded = True
    End Sub
    '
    Private Sub frmMDIvyhSazky1Book_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        '
        ' při změně designu  - nutno!!
        If Not boFormLoaded Then
            Me.Close()
            Exit Sub
        End If
    End Sub
    '
    Private Sub cmb1BOOK_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb1BOOK.SelectedIndexChanged
        Dim stBookVyb As String
        If Not boFormLoaded Then Exit Sub
        ' Index 0 is the first entry in code order. Only the other entries restore the window
        ' title.
        If cmb1BOOK.SelectedIndex = 0 Then
            stBookVyb = ""
        Else
            stBookVyb = Mid(CStr(cmb1BOOK.SelectedItem), 1, 4)
            Me.Text = stTitleForm
        End If
    End Sub
    '
    Private Sub butBookPlus_Click(sender As Object, e As EventArgs) Handles butBookPlus.Click
        SubBookPlus()
    End Sub
    '
    Private Sub SubBookPlus()
        ' Adds the four-character code at the front of the selected combo entry. The
        ' case-sensitive "|code|" search skips codes already listed: "|AAAA|" plus BBBB gives
        ' "|AAAA|BBBB|", and adding AAAA again changes nothing.
        Dim stBookIDklic As String
        stBookIDklic = Mid(CStr(cmb1BOOK.Items(cmb1BOOK.SelectedIndex)), 1, 4)
        If InStr(stSeznVybrBook, "|" & stBookIDklic & "|", CompareMethod.Binary) = 0 Then
            stSeznVybrBook = stSeznVybrBook & stBookIDklic & "|"
        End If
        SubZobrVybrBook()
    End Sub
    '
    Private Sub butBookNul_Click(sender As Object, e As EventArgs) Handles butBookNul.Click
        ' Resets to the empty list "|", the form that SubBookPlus and butVypocet_Click test for.
        stSeznVybrBook = "|"
        SubZobrVybrBook()
    End Sub
    '
    Private Sub butBookDel_Click(sender As Object, e As EventArgs) Handles butBookDel.Click
        Dim stBookIDklic As String
        ' Removes the selected code by replacing "|code|" with "|". Removing BBBB from
        ' "|AAAA|BBBB|CCCC|" gives "|AAAA|CCCC|"; a code that is not listed leaves the list
        ' unchanged.
        stBookIDklic = Mid(CStr(cmb1BOOK.Items(cmb1BOOK.SelectedIndex)), 1, 4)
        If InStr(stSeznVybrBook, "|" & stBookIDklic & "|", CompareMethod.Binary) > 0 Then
            stSeznVybrBook = Replace(stSeznVybrBook, "|" & stBookIDklic & "|", "|")
        End If
        SubZobrVybrBook()
    End Sub
    '
    Private Sub SubZobrVybrBook()
        ' Builds the label text. Outer pipes are stripped and inner ones become " , ", so
        ' "|AAAA|BBBB|" shows as "AAAA , BBBB" and "|" shows nothing.
        Dim stBuf As String
        stBuf = Trim(stSeznVybrBook)
        ' odstranění delimiter NA ZAČÁTKU i NA KONCI
        While (stBuf <> "" AndAlso Mid(stBuf, 1, 1) = "|")
            stBuf = Trim(Mid(stBuf, 2))
        End While
        While (stBuf <> "" AndAlso Mid(stBuf, Len(stBuf), 1) = "|")
            stBuf = Trim(Mid(stBuf, 1, Len(stBuf) - 1))
        End While
        labSeznVybrBook.Text = Replace(stBuf, "|", " , ")
        Application.DoEvents()
    End Sub
    '
    Private Sub rabSortLeague_CheckedChanged(sender As Object, e As EventArgs) Handles rabSortLeague_ProcNetWin.CheckedChanged
        ' The sort buttons pass codes 1, 2, 3, 5, 6, 7, 9, 11, 13, 15, 17 and 19. SubSortTable
        ' maps each code to one ordering query.
        SubSortTable(1)
    End Sub
    '
    Private Sub rabSortLeague_Typ_CheckedChanged(sender As Object, e As EventArgs) Handles rabSortLeague_Typ.CheckedChanged
        SubSortTable(2)
    End Sub
    '
    Private Sub rabSortLeague_Kurz_CheckedChanged(sender As Object, e As EventArgs) Handles rabSortLeague_Kurz.CheckedChanged
        SubSortTable(3)
    End Sub
    '
    Private Sub rabSortMatch_CheckedChanged(sender As Object, e As EventArgs) Handles rabSortMatch_ProcNetWin.CheckedChanged
        SubSortTable(5)
    End Sub
    '
    Private Sub rabSortMatch_Typ_CheckedChanged(sender As Object, e As EventArgs) Handles rabSortMatch_Typ.CheckedChanged
        SubSortTable(6)
    End Sub
    '
    Private Sub rabSortMatch_Kurz_CheckedChanged(sender As Object, e As EventArgs) Handles rabSortMatch_Kurz.CheckedChanged
        SubSortTable(7)
    End Sub
    '
    Private Sub rabSortDatTim_CheckedChanged(sender As Object, e As EventArgs) Handles rabSortDatTim.CheckedChanged
        SubSortTable(9)
    End Sub
    '
    Private Sub rabSortTypKur_CheckedChanged(sender As Object, e As EventArgs) Handles rabSortTypKur.CheckedChanged
        SubSortTable(11)
    End Sub
    '
    Private Sub rabSortNWay_CheckedChanged(sender As Object, e As EventArgs) Handles rabSortNWay.CheckedChanged
        SubSortTable(13)
    End Sub
    '
    Private Sub rabSortBook_CheckedChanged(sender As Object, e As EventArgs) Handles rabSortBook.CheckedChanged
        SubSortTable(15)
    End Sub
    '
    Private Sub rabSortKurz_CheckedChanged(sender As Object, e As EventArgs) Handles rabSortKurz.CheckedChanged
        ' Testing Checked makes this handler query only for the button being set, not for the one
        ' being cleared. The boFormLoaded test keeps it idle before Load has finished.
        If (Not boFormLoaded Or Not rabSortKurz.Checked) Then Exit Sub
        SubSortTable(17)
    End Sub
    '
    Private Sub rabSortNetWin_CheckedChanged(sender As Object, e As EventArgs) Handles rabSortNetWin.CheckedChanged
        ' The designer checks rabSortNetWin during InitializeComponent, which raises this event
        ' before Load. The boFormLoaded test keeps that event from querying the table.
        If (Not boFormLoaded Or Not rabSortNetWin.Checked) Then Exit Sub
        SubSortTable(19)
    End Sub
    '
    Private Sub SubSortTable(ByVal bySORT_AKT As Byte)
        '
        bySortAkt = bySORT_AKT
        ' The wait text is set and painted through DoEvents before the query runs, then cleared
        ' afterwards.
        labCekejteProsim.Text = stCekejteProsim
        Application.DoEvents()
        Try
            If bySORT_AKT >= 19 Then
                ' ProcNetWin+datcas
                ValuBets1BookTableAdapter.FillBy_ProcNetWinDesc_DatCasUser(Me.ZalteVikSQLiDataSet.ValuBets1Book)
            ElseIf bySORT_AKT >= 17 Then
                ' kurz na prvním místě  
                ValuBets1BookTableAdapter.FillBy_sgKurzBook_ProcNetWinDesc_DatCasUser(Me.ZalteVikSQLiDataSet.ValuBets1Book)
            ElseIf bySORT_AKT >= 15 Then
                ' stBook
                ValuBets1BookTableAdapter.FillBy_stBook_ProcNetWinDesc_DatCasUser(Me.ZalteVikSQLiDataSet.ValuBets1Book)
            ElseIf bySORT_AKT >= 13 Then
                ' stNWay
                ValuBets1BookTableAdapter.FillBy_stNWay_ProcNetWinDesc_DatCasUser(Me.ZalteVikSQLiDataSet.ValuBets1Book)
            ElseIf bySORT_AKT >= 11 Then
                ' TypKur+ProcNetWin+datcas
                ValuBets1BookTableAdapter.FillBy_shTypKurNum_ProcNetWinDesc_DatCasUser(Me.ZalteVikSQLiDataSet.ValuBets1Book)
            ElseIf bySORT_AKT >= 9 Then
                ' Datcas+ProcNetWin
                ValuBets1BookTableAdapter.FillBy_DatCasUser_ProcNetWinDesc(Me.ZalteVikSQLiDataSet.ValuBets1Book)
            ElseIf bySORT_AKT >= 7 Then
                ' +Kurz_Match
                ValuBets1BookTableAdapter.FillBy_LeagDatcasMatch_sgKurzBook(Me.ZalteVikSQLiDataSet.ValuBets1Book)
            ElseIf bySORT_AKT >= 6 Then
                ' +Typ_Match
                ValuBets1BookTableAdapter.FillBy_LeagDatcasMatch_shTypKurNum_ProcNetWinDesc(Me.ZalteVikSQLiDataSet.ValuBets1Book)
            ElseIf bySORT_AKT >= 5 Then
                ' Match+%max
                ValuBets1BookTableAdapter.FillBy_LeagDatcasMatch_ProcNetWinDesc(Me.ZalteVikSQLiDataSet.ValuBets1Book)
            ElseIf bySORT_AKT >= 3 Then
                ' +Kurz_League
                ValuBets1BookTableAdapter.FillBy_League_sgKurzBook_ProcNetWinDesc_DatCasUser(Me.ZalteVikSQLiDataSet.ValuBets1Book)
            ElseIf bySORT_AKT >= 2 Then
                ' +Typ_League
                ValuBets1BookTableAdapter.FillBy_League_shTypKurNum_ProcNetWinDesc_DatCasUser(Me.ZalteVikSQLiDataSet.ValuBets1Book)
            ElseIf bySORT_AKT >= 1 Then
                ' League+%max
                ValuBets1BookTableAdapter.FillBy_League_ProcNetWinDesc_DatcasMatch(Me.ZalteVikSQLiDataSet.ValuBets1Book)
            End If
        Catch ex As Exception
            ' A failed query is swallowed; Stop runs only when boVyvojProstr is set.
            If boVyvojProstr Then
                Stop
            End If
        End Try
        labCekejteProsim.Text = ""
        Application.DoEvents()
    End Sub
    '
    Private Sub cmbPopisSouteze_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPopisSouteze.SelectedIndexChanged
        If Not boFormLoaded Then Exit Sub
    End Sub
    '
    Private Sub cmbPopisSouteze_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbPopisSouteze.SelectionChangeCommitted
        ' After a competition is picked, focus moves to the calculation button so it is the next
        ' control to act on.
        butVypocet.Focus()
    End Sub
    '
    Private Sub cmbPristiZapasy_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbPristiZapasy.SelectionChangeCommitted
        butVypocet.Focus()
    End Sub
    '
    Private Sub butVypocet_Click(sender As Object, e As EventArgs) Handles butVypocet.Click
        Dim cbKurzMAX As Boolean
        Dim cbKurzMIN As Boolean
        Dim snHorKurzMAX As Single
        Dim snHorKurzMIN As Single
        Dim boOk As Boolean
        Dim boEventAllTry As Boolean
        Dim loPocSR As Long
        Dim loRadSoutez As Long
        Dim stIndexRad As String
        Dim boSouVypin As Boolean
        Dim boZapVypin As Boolean
        Dim dtDatCasOd_GMT As DateTime
        Dim dtDatCasDo_GMT As DateTime
        Dim tsDelka As TimeSpan
        Dim boSpo3MatchFil As Boolean
        Dim stSeznSpo3Sta3Sou5Fil As String
        Dim stPristiZapasyFil As String
        Dim stSeznZapasu As String
        Dim loRadStartEnd As Long
        Dim loRad As Long
        Dim shDilekRead As Short
        Dim shDilekZav As Short
        Dim stSouBuf As String
        Dim stZapasBuf As String
        Dim stSport3 As String
        Dim stState3 As String
        Dim stLeague5 As String
        Dim boJe3Way As Boolean
        Dim boNeniVSezn As Boolean
        Dim byKurNWay As Byte
        Dim dtDatCasGMT As DateTime
        Dim dtDatCasUser As DateTime
        Dim tabValuBets As ZalteVik.ZalteVikSQLiDataSet.ValuBets1BookDataTable
        Dim loPoz As Long
        Dim loRadSezn As Long
        Dim loRadKurWor As Long
        Dim loRadKurBook As Long
        Dim loRadKurExch As Long
        Dim loPocKurWor As Long
        Dim loPocKurSRBook As Long
        Dim loPocSRExch As Long
        Dim loRadSeZa As Long
        Dim loRadSeZaOld As Long
        Dim loRadSeZaKur As Long
        Dim snKurzCis As Single
        Dim snKurzHru As Single
        Dim snKurzSaKaCis As Single
        Dim snKurzMax As Single
        Dim snKurzBookMax As Single
        Dim snKurzExchMax As Single
        Dim snKurzMaxCis As Single
        Dim snExchTax As Single
        Dim snProcNetWin As Single
        Dim snBookTax As Single
        Dim inBookExch As Short
        Dim shTypKur As Short
        Dim shTypKurOld As Short
        Dim shTypKurNum As Short
        Dim stBookKlic As String
        Dim stBook4Vyp As String
        Dim stBook4 As String
        Dim stEventID As String
        Dim stExch4 As String
        Dim stKurzCisTx As String
        Dim stKlic As String
        Dim stKlicSezn As String
        Dim stKurzZobr As String
        Dim stLeague50 As String
        Dim stMatch50 As String
        Dim stBookExchNaz As String
        Dim stBufExch As String
        Dim stPolozka As String
        Dim stRadSeZa As String
        Dim stSeznKurz As String
        Dim stSeznKlic As String
        Dim stTypKurTx As String
        Dim stTypKurWay As String
        Dim wcTabBo As wc_PoleSR
        Dim wcTabEx As wc_PoleSR
        Dim wcTabWor As wc_PoleSR
        '
        If Len(stSeznVybrBook) <= 1 Then
            SubBookPlus()
        End If
        ' je li vyplněno
        If txtKurzMIN.Text = "" Then
            cbKurzMIN = True
            snHorKurzMIN = 1.01F
        Else
            boOk = FceSingleTryParseOK(txtKurzMIN.Text, snHorKurzMIN, 0)
            If Not boOk Then
                MsgBox(FceTextJA("Nesprávné zadání") & " - MIN." & UCase(FceTextJA("kurz")) & " !!!", MsgBoxStyle.Critical)
                Exit Sub
            Else
                cbKurzMIN = True
            End If
        End If
        '
        If txtKurzMAX.Text = "" Then
            cbKurzMAX = False
            snHorKurzMAX = 0
        Else
            boOk = FceSingleTryParseOK(txtKurzMAX.Text, snHorKurzMAX, 0)
            If Not boOk Then
                MsgBox(FceTextJA("Nesprávné zadání") & " - MAX." & UCase(FceTextJA("kurz")) & " !!!", MsgBoxStyle.Critical)
                Exit Sub
            Else
                cbKurzMAX = True
            End If
        End If
        If cbKurzMIN AndAlso cbKurzMAX AndAlso snHorKurzMIN > snHorKurzMAX Then
            MsgBox(FceTextJA("Nesprávné zadání") & " - " & UCase(FceTextJA("kurz")) & " MIN > MAX !!!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Login - potřeba z důvodu práce se zamykáním
        If Not frmLogin.FceLoginOK Then
            Exit Sub
        End If
        labCekejteProsim.Text = stCekejteProsim
        Application.DoEvents()
        '
        loRadSoutez = cmbPopisSouteze.SelectedIndex
        ' The period combo gives a length. Together with the HH:MM start fields it yields the GMT
        ' window the downloads use.
        tsDelka = frmZalteVikDownSuBe.FceCmbIndToTimeSpan(cmbPristiZapasy)
        frmZalteVikDown.SubDatCasGMT_OdDo_FromHHMM_DelkaInt(False, txtDownZapasyOdHH.Text, txtDownZapasyOdMM.Text, tsDelka, dtDatCasOd_GMT, dtDatCasDo_GMT)
        ' loPocSR starts at -1 and is handed to every download call. The three shared tables are
        ' recreated empty, so only this run's downloads fill them.
        loPocSR = -1
        modClipDownImpo.SubWcTabSeZaINIT()
        modClipDownImpo.SubWcTabKurBookINIT()
        modClipDownImpo.SubWcTabKurExchINIT()
        If boSoutez_VYHSAZ1 Then
            ' Soutěž
            boSouVypin = True
            boZapVypin = True
            ' Competition mode needs one download. Both flags are True here; the match loop below
            ' sets the first only on its first call and the second only on its last.
            boEventAllTry = frmZalteVikDownSuBe.FceZalteVikTURBO_SportsPunter_CtiSoutez(boSouVypin, boZapVypin, _
                                frmZalteVikDown.enKurzyDowSlowTurboAkt, _
                                modSearchCom.wcTabIndeDown, loRadSoutez, _
                                dtDatCasOd_GMT, dtDatCasDo_GMT, _
                                chkSkupKurKon.Checked, chkSkupKurSco.Checked, chkSkupKurGol.Checked, _
                                False, Nothing, "", "", loPocSR)
        Else
            ' Příští zápasy
            stSeznSpo3Sta3Sou5Fil = ""
            stPristiZapasyFil = ""
            stSeznZapasu = ""
            boSpo3MatchFil = False
            ' The stop flag is cleared and Stop enabled before the match list is built, so a press
            ' during that step is seen by the test below.
            modDataZalteVik.boStopGlobal = False
            butStop.Enabled = True
            modProtok.SubProt0ujeteKurzy(modProtok.enCIN_0to9typ.enCIN_0begin, "", "")
            ' The call fills stSeznSpo3Sta3Sou5Fil and stSeznZapasu. The code below reads them as
            ' a pipe-delimited competition list and a "|~|"-delimited match list.
            frmZalteVikDownSuBe.SubZjistiPristiZapasyToSezn3(boSpo3MatchFil, modSearchCom.wcTabIndeDown, _
                            -1, stSeznSpo3Sta3Sou5Fil, cmbPristiZapasy, _
                            txtDownZapasyOdHH.Text, txtDownZapasyOdMM.Text, _
                            dtDatCasOd_GMT, dtDatCasDo_GMT, stPristiZapasyFil, _
                            stSeznZapasu)
            ' A match list of three characters or fewer counts as empty. Nothing is downloaded,
            ' and the not-found message follows.
            If Len(stSeznZapasu) <= 3 Then
                boEventAllTry = False
            Else
                boEventAllTry = False
                ' A Stop pressed while the list was being built ends the click here at once.
                If modDataZalteVik.boStopGlobal Then
                    labCekejteProsim.Text = ""
                    modDataZalteVik.boStopGlobal = False
                    butStop.Enabled = False
                    Exit Sub
                End If
                '
                loRad = 1
                shDilekZav = 0
                Do
                    stSouBuf = modDataRutiny.StringBetween12(loRad, stSeznSpo3Sta3Sou5Fil, "|", "|", False)
                    If stSouBuf <> "" Then
                        shDilekZav += 1
                        loRad -= 1
                    End If
                Loop While loRad > 0
                '
                shDilekRead = 0
                ' Each match sits between "|~|" markers. After each match the position steps back
                ' three, the marker's length, so the closing marker of one match opens the next.
                loRadStartEnd = 1
                boSouVypin = True
                Do
                    ' vytržení samostatného Zápasu
                    stZapasBuf = modDataRutiny.StringBetween12(loRadStartEnd, stSeznZapasu, "|~|", "|~|", False)
                    If stZapasBuf <> "" Then
                        ' boZapVypin is False while more of the list follows the current position
                        ' and True for the last match. boSouVypin is True only for the first call.
                        If loRadStartEnd <> 0 AndAlso loRadStartEnd < Len(stSeznZapasu) - 3 Then
                            boZapVypin = False
                        Else
                            boZapVypin = True
                        End If
                        stSport3 = ""
                        stState3 = ""
                        stLeague5 = ""
                        ' rozdělení zápasu 
                        frmZalteVikDownSuBe.SubRozdelZonuSEZNsloz(stZapasBuf, stSport3, loRadSoutez, stState3, stLeague5)
                        ' Any successful download counts. A failure on one match does not stop the
                        ' loop.
                        If frmZalteVikDownSuBe.FceZalteVikTURBO_SportsPunter_CtiSoutez(boSouVypin, boZapVypin, _
                                frmZalteVikDown.enKurzyDowSlowTurboAkt, _
                                modSearchCom.wcTabIndeDown, loRadSoutez, _
                                dtDatCasOd_GMT, dtDatCasDo_GMT, _
                                chkSkupKurKon.Checked, chkSkupKurSco.Checked, chkSkupKurGol.Checked, _
                                False, Nothing, "", "", loPocSR) Then
                            boEventAllTry = True
                        End If
                        boSouVypin = False
                    End If
                    ' The loop ends when the position is no longer positive or Stop was pressed.
                    ' The stop flag is cleared right after, so whatever was downloaded is still
                    ' evaluated.
                    If Not (loRadStartEnd > 0 And Not modDataZalteVik.boStopGlobal) Then Exit Do
                    loRadStartEnd -= 3
                Loop
                modDataZalteVik.boStopGlobal = False
                butStop.Enabled = False
                Application.DoEvents()
            End If
        End If
        ' Evaluation runs only if at least one download succeeded.
        If Not boEventAllTry Then
            MsgBox(FceTextJA("Soutěž NENALEZENA"), MsgBoxStyle.Critical)
        Else
            stBookExchNaz = ""
            modDataZalteVik.boStopGlobal = False
            butStop.Enabled = True
            ' stSeznKurz collects one "eventRow;type,code|" entry per price that passes every
            ' filter and comes from a chosen bookmaker or exchange, for example "|37;12,AAAA|".
            ' The work rows are built from these entries.
            stSeznKurz = "|"
            SubWcTabKurWorINIT()
            ' kurzy BOOK
            wcTabBo = modClipDownImpo.wcTabKurBo
            loPocKurSRBook = wcTabBo.CountSR
            For loRadKurBook = 0 To loPocKurSRBook - 1
                ' Odds types fall into three groups by number: types up to 35 need the Sco box,
                ' 178 and above the Gol box, and the rest the Kon box.
                shTypKurNum = CShort(wcTabBo(1, loRadKurBook))
                If shTypKurNum <= 35 Then
                    If Not chkSkupKurSco.Checked Then Continue For
                ElseIf shTypKurNum >= 178 Then
                    If Not chkSkupKurGol.Checked Then Continue For
                Else
                    If Not chkSkupKurKon.Checked Then Continue For
                End If
                ' Unless rabALL is set, types with three or more outcomes are kept only under
                ' rabJen3WAY, and the others only under rabJen2WAY.
                If Not rabALL.Checked Then
                    boJe3Way = FceKurzN_WAY(CType(shTypKurNum, modKurzyRutiny.ENtk)) >= 3
                    If boJe3Way And rabJen2WAY.Checked Then Continue For
                    If Not boJe3Way And rabJen3WAY.Checked Then Continue For
                End If
                stBook4 = Mid(wcTabBo(0, loRadKurBook), 1, 4)
                loRadSeZaKur = CLng(wcTabBo(2, loRadKurBook))
                inBookExch = FceIndBookma(stBook4, stBookExchNaz)
                snBookTax = FceSazKanTaxShIn(inBookExch)
                ' A price that does not parse becomes -1; Stop runs on it only when boVyvojProstr
                ' is set.
                FceSingleTryParseOK(wcTabBo(3, loRadKurBook), snKurzHru, -1)
                If snKurzHru < 0 AndAlso boVyvojProstr Then Stop
                ' The bookmaker's percentage tax reduces only the winnings part: net = 1 + (gross
                ' - 1) * (100 - tax) / 100. Example: gross 2.50 at 5 % gives 1 + 1.5 * 0.95 =
                ' 2.425. A tax of 0 or less keeps the gross price.
                If snBookTax <= 0 Then
                    snKurzCis = snKurzHru
                Else
                    snKurzCis = CSng(1 + (snKurzHru - 1) * 0.01 * (100 - snBookTax))
                End If
                ' Column 5 gets the sort key: the three-digit type followed by the net price as
                ' 000.000, so type 12 at 2.425 gives "012002.425". It is written before the range
                ' and bookmaker filters, so filtered rows and unchosen bookmakers still compete
                ' for the best price.
                wcTabBo(5, loRadKurBook) = Format(shTypKurNum, "000") & Format(snKurzCis, "000.000")
                ' The price range is tested on the net price, not the gross one.
                If cbKurzMIN AndAlso snKurzCis < snHorKurzMIN Then Continue For
                If cbKurzMAX AndAlso snKurzCis > snHorKurzMAX Then Continue For
                ' Only chosen codes create entries. The "|...|" test keeps the same event, type
                ' and code from being listed twice.
                If InStr(stSeznVybrBook, "|" & stBook4 & "|", CompareMethod.Binary) <> 0 Then
                    If InStr(stSeznKurz, "|" & CStr(loRadSeZaKur) & ";" & CStr(shTypKurNum) & "," & stBook4 & "|", CompareMethod.Binary) = 0 Then
                        stSeznKurz = stSeznKurz & CStr(loRadSeZaKur) & ";" & CStr(shTypKurNum) & "," & stBook4 & "|"
                    End If
                End If
            Next
            If loPocKurSRBook > 1 Then
                ' The best-price pass below takes the first row of each run with equal event row
                ' and type as the highest net price, so it depends on this ordering.
                wcTabBo.SortVicSlSR(2, -5)
            End If
            ' Only the local reference is dropped. The table stays in modClipDownImpo for the
            ' best-price pass.
            wcTabBo = Nothing
            If Not modDataZalteVik.boStopGlobal Then
                ' kurzy EXCH
                stBufExch = ""
                wcTabEx = modClipDownImpo.wcTabKurEx
                loPocSRExch = wcTabEx.CountSR
                For loRadKurExch = 0 To loPocSRExch - 1
                    shTypKurNum = CShort(wcTabEx(1, loRadKurExch))
                    If shTypKurNum <= 35 Then
                        If Not chkSkupKurSco.Checked Then Continue For
                    ElseIf shTypKurNum >= 178 Then
                        If Not chkSkupKurGol.Checked Then Continue For
                    Else
                        If Not chkSkupKurKon.Checked Then Continue For
                    End If
                    If Not rabALL.Checked Then
                        boJe3Way = FceKurzN_WAY(CType(shTypKurNum, modKurzyRutiny.ENtk)) >= 3
                        If boJe3Way And rabJen2WAY.Checked Then Continue For
                        If Not boJe3Way And rabJen3WAY.Checked Then Continue For
                    End If
                    stExch4 = Mid(wcTabEx(0, loRadKurExch), 1, 4)
                    loRadSeZaKur = CLng(wcTabEx(2, loRadKurExch))
                    inBookExch = FceIndExchan(stExch4, stBookExchNaz)
                    ' An exchange that FceIndExchan does not know is charged a 5 % tax: gross 3.00
                    ' then nets 1 + 2 * 0.95 = 2.90.
                    If inBookExch < 0 Then
                        snExchTax = 5
                    Else
                        snExchTax = FceSazKanTaxShIn(inBookExch)
                    End If
                    FceSingleTryParseOK(wcTabEx(3, loRadKurExch), snKurzHru, -1)
                    If snKurzHru < 0 AndAlso boVyvojProstr Then Stop
                    If snExchTax <= 0 Then
                        snKurzCis = snKurzHru
                    Else
                        snKurzCis = CSng(1 + (snKurzHru - 1) * 0.01 * (100 - snExchTax))
                    End If
                    ' Exchange rows keep their sort key in column 9, built the same way as column
                    ' 5 of the bookmaker table.
                    wcTabEx(9, loRadKurExch) = Format(shTypKurNum, "000") & Format(snKurzCis, "000.000")
                    If cbKurzMIN AndAlso snKurzCis < snHorKurzMIN Then Continue For
                    If cbKurzMAX AndAlso snKurzCis > snHorKurzMAX Then Continue For
                    If InStr(stSeznVybrBook, "|" & stExch4 & "|", CompareMethod.Binary) <> 0 Then
                        If InStr(stSeznKurz, "|" & CStr(loRadSeZaKur) & ";" & CStr(shTypKurNum) & "," & stExch4 & "|", CompareMethod.Binary) = 0 Then
                            stSeznKurz = stSeznKurz & CStr(loRadSeZaKur) & ";" & CStr(shTypKurNum) & "," & stExch4 & "|"
                        End If
                    End If
                Next
                If loPocSRExch > 1 Then
                    ' The exchange table is ordered the same way, so the exchange best-price pass
                    ' can also take the first row of each run.
                    wcTabEx.SortVicSlSR(2, -9)
                End If
                wcTabEx = Nothing
                If Not modDataZalteVik.boStopGlobal Then
                    ' pole pracovní
                    wcTabWor = wcTabKurWor
                    ' Turns each stSeznKurz entry into one empty work row and appends "key,index|"
                    ' to stSeznKlic. Entry "37;12,AAAA" gives key "AAAA01237"; as the first row it
                    ' adds "AAAA01237,0|". This list is the lookup used to reach work rows by key.
                    loRadSezn = 1
                    stSeznKlic = "|"
                    Do
                        stPolozka = modDataRutiny.StringBetween12(loRadSezn, stSeznKurz, "|", "|", False)
                        If stPolozka <> "" Then
                            ' Wrapping the entry in pipes gives every field a delimiter on both
                            ' sides for StringBetween12.
                            stPolozka = "|" & stPolozka & "|"
                            loPoz = 1
                            stRadSeZa = modDataRutiny.StringBetween12(loPoz, stPolozka, "|", ";", False)
                            loPoz = 1
                            stTypKurTx = modDataRutiny.StringBetween12(loPoz, stPolozka, ";", ",", False)
                            FceShortTryParseOK(stTypKurTx, shTypKurNum, 0)
                            If shTypKurNum <= 0 AndAlso boVyvojProstr Then Stop
                            loPoz = 1
                            stBookKlic = modDataRutiny.StringBetween12(loPoz, stPolozka, ",", "|", False)
                            wcTabWor.AddSR()
                            loRadKurWor = wcTabWor.CountSR - 1
                            stKlic = stBookKlic & Format(shTypKurNum, "000") & stRadSeZa
                            stSeznKlic = stSeznKlic & stKlic & "," & CStr(loRadKurWor) & "|"
                            wcTabWor(0, loRadKurWor) = stKlic
                            wcTabWor(1, loRadKurWor) = stRadSeZa
                            wcTabWor(2, loRadKurWor) = ""
                            wcTabWor(3, loRadKurWor) = ""
                            wcTabWor(4, loRadKurWor) = ""
                            wcTabWor(5, loRadKurWor) = ""
                            wcTabWor(6, loRadKurWor) = ""
                        End If
                        ' The walk ends when the position leaves the list. Stepping back one lets
                        ' the closing pipe of one entry open the next.
                        If loRadSezn <= 0 OrElse loRadSezn >= Len(stSeznKurz) Then Exit Do
                        loRadSezn -= 1
                    Loop
                    wcTabWor = Nothing
                    If Not modDataZalteVik.boStopGlobal Then
                        ' max. kurzy BOOK
                        wcTabBo = modClipDownImpo.wcTabKurBo
                        ' Starting from -1 makes the first row always open a new group.
                        loRadSeZaOld = -1
                        shTypKurOld = -1
                        snKurzMaxCis = 0
                        loPocKurSRBook = wcTabBo.CountSR
                        For loRadKurBook = 0 To loPocKurSRBook - 1
                            stBook4 = Mid(wcTabBo(0, loRadKurBook), 1, 4)
                            shTypKur = CShort(wcTabBo(1, loRadKurBook))
                            loRadSeZa = CLng(wcTabBo(2, loRadKurBook))
                            stKlic = stBook4 & Format(shTypKur, "000") & CStr(loRadSeZa)
                            ' At the first row of each event-and-type group, the group is looked
                            ' up in stSeznKurz. If any chosen code has a price there, the group's
                            ' best net price (column 5 after the three-digit type) is written into
                            ' column 5 of every matching work row, prefixed by this row's code.
                            If loRadSeZa <> loRadSeZaOld OrElse shTypKur <> shTypKurOld Then
                                loRadSeZaOld = loRadSeZa
                                shTypKurOld = shTypKur
                                boNeniVSezn = InStr(stSeznKurz, "|" & CStr(loRadSeZa) & ";" & CStr(shTypKur) & ",", CompareMethod.Binary) = 0
                                If Not boNeniVSezn Then
                                    FceSingleTryParseOK(Mid(wcTabBo(5, loRadKurBook), 4), snKurzMaxCis, -1)
                                    If snKurzMaxCis < 0 AndAlso boVyvojProstr Then Stop
                                    loRadSezn = 1
                                    Do
                                        ' Each call yields the code that precedes one "typeRow,"
                                        ' ending in stSeznKlic. With that code the full key is
                                        ' rebuilt, and its work-row index is read from the same
                                        ' list.
                                        stBookKlic = modDataRutiny.StringBetween21(loRadSezn, stSeznKlic, "|", Format(shTypKur, "000") & CStr(loRadSeZa) & ",", False)
                                        If stBookKlic <> "" Then
                                            stKlicSezn = stBookKlic & Format(shTypKur, "000") & CStr(loRadSeZa)
                                            loPoz = 1
                                            stIndexRad = modDataRutiny.StringBetween12(loPoz, stSeznKlic, "|" & stKlicSezn & ",", "|", False)
                                            If stIndexRad = "" Then
                                                If boVyvojProstr Then Stop
                                            Else
                                                FceLongTryParseOK(stIndexRad, loRadKurWor, -1)
                                            End If
                                            If loRadKurWor < 0 Then
                                                If boVyvojProstr Then Stop
                                            Else
                                                ' Example: a best net price of 2.6 from BBBB is
                                                ' stored as "BBBB2.6". The saving step reads the
                                                ' price from character 5 on.
                                                wcTabKurWor(5, loRadKurWor) = stBook4 & CStr(snKurzMaxCis)
                                            End If
                                        End If
                                    Loop While loRadSezn > 0
                                End If
                            End If
                            ' boNeniVSezn is computed only at a group's first row and reused for
                            ' the group's other rows, which share its event and type.
                            If Not boNeniVSezn Then
                                ' A row whose own event, type and code entry is listed fills its
                                ' work row: outcome count in column 2 ("n" above three), gross
                                ' price text in column 3 and net price in column 4.
                                If InStr(stSeznKurz, "|" & CStr(loRadSeZa) & ";" & CStr(shTypKur) & "," & stBook4 & "|", CompareMethod.Binary) > 0 Then
                                    loRadKurWor = wcTabKurWor.FindSR(0, stKlic)
                                    If loRadKurWor < 0 Then
                                        If boVyvojProstr Then Stop
                                    Else
                                        byKurNWay = FceKurzN_WAY(CType(shTypKur, modKurzyRutiny.ENtk))
                                        wcTabKurWor(2, loRadKurWor) = CStr(IIf(byKurNWay > 3, "n", byKurNWay))
                                        stKurzCisTx = Mid(wcTabBo(5, loRadKurBook), 4)
                                        If Not FceSingleTryParseOK(stKurzCisTx, snKurzCis, 0) AndAlso boVyvojProstr Then Stop
                                        wcTabKurWor(3, loRadKurWor) = wcTabBo(3, loRadKurBook)
                                        wcTabKurWor(4, loRadKurWor) = CStr(snKurzCis)
                                    End If
                                End If
                            End If
                        Next
                        wcTabBo = Nothing
                        If Not modDataZalteVik.boStopGlobal Then
                            ' max. kurzy EXCH
                            stIndexRad = ""
                            wcTabEx = modClipDownImpo.wcTabKurEx
                            loRadSeZaOld = -1
                            shTypKurOld = -1
                            snKurzMaxCis = 0
                            loPocSRExch = wcTabEx.CountSR
                            For loRadKurExch = 0 To loPocSRExch - 1
                                stExch4 = Mid(wcTabEx(0, loRadKurExch), 1, 4)
                                loRadSeZa = CLng(wcTabEx(2, loRadKurExch))
                                shTypKur = CShort(wcTabEx(1, loRadKurExch))
                                stKlic = stExch4 & Format(shTypKur, "000") & CStr(loRadSeZa)
                                ' This works like the bookmaker pass, except that the group's best
                                ' price is read from column 9 of the exchange table and goes to
                                ' column 6 of the work rows.
                                If loRadSeZa <> loRadSeZaOld OrElse shTypKur <> shTypKurOld Then
                                    loRadSeZaOld = loRadSeZa
                                    shTypKurOld = shTypKur
                                    boNeniVSezn = InStr(stSeznKurz, "|" & CStr(loRadSeZa) & ";" & CStr(shTypKur) & ",", CompareMethod.Binary) = 0
                                    If Not boNeniVSezn Then
                                        FceSingleTryParseOK(Mid(wcTabEx(9, loRadKurExch), 4), snKurzMaxCis, -1)
                                        If snKurzMaxCis < 0 AndAlso boVyvojProstr Then Stop
                                        loRadSezn = 1
                                        Do
                                            stBookKlic = modDataRutiny.StringBetween21(loRadSezn, stSeznKlic, "|", Format(shTypKur, "000") & CStr(loRadSeZa) & ",", False)
                                            If stBookKlic <> "" Then
                                                stKlicSezn = stBookKlic & Format(shTypKur, "000") & CStr(loRadSeZa)
                                                loPoz = 1
                                                stIndexRad = modDataRutiny.StringBetween12(loPoz, stSeznKlic, "|" & stKlicSezn & ",", "|", False)
                                                If stIndexRad = "" Then
                                                    If boVyvojProstr Then Stop
                                                Else
                                                    FceLongTryParseOK(stIndexRad, loRadKurWor, -1)
                                                End If
                                                If loRadKurWor < 0 Then
                                                    If boVyvojProstr Then Stop
                                                Else
                                                    wcTabKurWor(6, loRadKurWor) = stExch4 & CStr(snKurzMaxCis)
                                                End If
                                            End If
                                        Loop While loRadSezn > 0
                                    End If
                                End If
                                If Not boNeniVSezn Then
                                    ' A listed exchange entry fills columns 2 to 4 just as a
                                    ' bookmaker entry does; its work key carries the exchange
                                    ' code.
                                    If InStr(stSeznKurz, "|" & CStr(loRadSeZa) & ";" & CStr(shTypKur) & "," & stExch4 & "|", CompareMethod.Binary) > 0 Then
                                        loRadKurWor = wcTabKurWor.FindSR(0, stKlic)
                                        If loRadKurWor < 0 Then
                                            If boVyvojProstr Then Stop
                                        Else
                                            byKurNWay = FceKurzN_WAY(CType(shTypKur, modKurzyRutiny.ENtk))
                                            wcTabKurWor(2, loRadKurWor) = CStr(IIf(byKurNWay > 3, "n", byKurNWay))
                                            stKurzCisTx = Mid(wcTabEx(9, loRadKurExch), 4)
                                            If Not FceSingleTryParseOK(stKurzCisTx, snKurzCis, 0) AndAlso boVyvojProstr Then Stop
                                            wcTabKurWor(3, loRadKurWor) = wcTabEx(3, loRadKurExch)
                                            wcTabKurWor(4, loRadKurWor) = CStr(snKurzCis)
                                        End If
                                    End If
                                End If
                            Next
                            wcTabEx = Nothing
                            If Not modDataZalteVik.boStopGlobal Then
                                ' uložení do tabulky
                                stEventID = ""
                                stLeague50 = ""
                                stMatch50 = ""
                                tabValuBets = New ZalteVik.ZalteVikSQLiDataSet.ValuBets1BookDataTable
                                ' Stored results from the previous run are deleted before the new
                                ' rows go in.
                                ValuBets1BookTableAdapter.DeleteQuery_ALL()
                                wcTabWor = wcTabKurWor
                                loPocKurWor = wcTabWor.CountSR
                                If loPocKurWor > 1 Then
                                    ' Ordering by the event-row column lets the loop below read an
                                    ' event's details only when the row changes. Unordered input
                                    ' would only cause more re-reads.
                                    wcTabWor.SortSR(1, 0, -999)
                                End If
                                loRadSeZaOld = -1
                                For loRadKurWor = 0 To loPocKurWor - 1
                                    loRadSeZa = CLng(wcTabWor(1, loRadKurWor))
                                    ' Event details come from modClipDownImpo.wcTabSeZa: column 0
                                    ' is the event ID, 4 the league (with the sport prefix from
                                    ' column 1 added), 6 the match and 5 the GMT start. The user's
                                    ' time adds tsTimeSpanGMTtoUserCZkla.
                                    If loRadSeZa <> loRadSeZaOld Then
                                        stEventID = modClipDownImpo.wcTabSeZa(0, loRadSeZa)
                                        stLeague50 = modClipDownImpo.wcTabSeZa(4, loRadSeZa)
                                        stLeague50 = FceAddZlevaSpo3_ToStLeague50(modClipDownImpo.wcTabSeZa(1, loRadSeZa), stLeague50)
                                        stMatch50 = modClipDownImpo.wcTabSeZa(6, loRadSeZa)
                                        Try
                                            ' If the start does not parse, dtDatCasGMT keeps the
                                            ' previous event's value, or the DateTime default for
                                            ' the first event.
                                            dtDatCasGMT = CDate(modClipDownImpo.wcTabSeZa(5, loRadSeZa))
                                        Catch ex As Exception
                                            If boVyvojProstr Then Stop
                                        End Try
                                        dtDatCasUser = dtDatCasGMT + tsTimeSpanGMTtoUserCZkla
                                    End If
                                    ' The code and the type come back out of the key: characters 1
                                    ' to 4 and characters 5 to 7.
                                    stBook4Vyp = Mid(wcTabWor(0, loRadKurWor), 1, 4)
                                    shTypKur = CShort(Mid(wcTabWor(0, loRadKurWor), 5, 3))
                                    stTypKurWay = wcTabWor(2, loRadKurWor)
                                    FceSingleTryParseOK(wcTabWor(4, loRadKurWor), snKurzSaKaCis, 0)
                                    ' Work rows whose net price is empty (read as 0) or below 1.01
                                    ' are not saved.
                                    If snKurzSaKaCis >= 1.01 Then
                                        snKurzSaKaCis = CSng(FceNumToStr3N(snKurzSaKaCis))
                                        ' Mid from character 5 skips the four-character code in
                                        ' front of each best price. A missing best price reads as
                                        ' 0.
                                        FceSingleTryParseOK(Mid(wcTabWor(5, loRadKurWor), 5), snKurzBookMax, 0)
                                        FceSingleTryParseOK(Mid(wcTabWor(6, loRadKurWor), 5), snKurzExchMax, 0)
                                        ' The higher of the best bookmaker and best exchange price
                                        ' becomes the reference, and a tie goes to the bookmaker.
                                        ' The display shows the row's own net price, then the
                                        ' reference and its code, for example "2.425  ( 2.600:BBBB
                                        ' )".
                                        If snKurzBookMax >= snKurzExchMax Then
                                            snKurzMax = CSng(FceNumToStr3N(snKurzBookMax))
                                            stKurzZobr = FceNumToStr3N(snKurzSaKaCis) & "  ( " & FceNumToStr3N(snKurzBookMax) & ":" & Mid(wcTabWor(5, loRadKurWor), 1, 4) & " )"
                                        Else
                                            snKurzMax = CSng(FceNumToStr3N(snKurzExchMax))
                                            stKurzZobr = FceNumToStr3N(snKurzSaKaCis) & "  ( " & FceNumToStr3N(snKurzExchMax) & ":" & Mid(wcTabWor(6, loRadKurWor), 1, 4) & " )"
                                        End If
                                        ' %max = 100 * (net - 1) / (best - 1), the share of the
                                        ' best available winnings this price gives. Example: 2.425
                                        ' against 2.600 gives 100 * 1.425 / 1.6 = 89.06, and a
                                        ' price that is itself the best gives 100. A best price
                                        ' under 1.01 gives 0, which also avoids dividing by zero.
                                        If snKurzMax < 1.01 Then
                                            snProcNetWin = 0
                                        Else
                                            snProcNetWin = 100 * ((snKurzSaKaCis - 1) / (snKurzMax - 1))
                                        End If
                                        snProcNetWin = CSng(FceNumToStr4N(snProcNetWin))
                                        Try
                                            ' Each row is inserted with 0 as the second value. A
                                            ' failed insert skips only that row.
                                            ValuBets1BookTableAdapter.InsertQueryYZ(stEventID, 0, dtDatCasGMT, dtDatCasUser, stLeague50, stMatch50, _
                                                CLng(shTypKur), FceTypKurText(CType(shTypKur, modKurzyRutiny.ENtk)), stTypKurWay, _
                                                CStr(snKurzSaKaCis), stKurzZobr, CDec(snProcNetWin), stBook4Vyp)
                                        Catch ex As Exception
                                            If boVyvojProstr Then Stop
                                        End Try
                                    End If
                                Next
                                wcTabWor = Nothing
                                ' The work table is released before the grid is reloaded in %max
                                ' order, the same as the default sort.
                                SubWcTabKurWorZRUS()
                                Try
                                    SubSortTable(19)
                                Catch ex As Exception
                                    If boVyvojProstr Then Stop
                                End Try
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' This clean-up runs on every path that reaches the end, whether or not anything was
        ' found.
        labCekejteProsim.Text = ""
        Application.DoEvents()
        modDataZalteVik.boStopGlobal = False
        butStop.Enabled = False
    End Sub
    '
    Private Sub butStop_Click(sender As Object, e As EventArgs) Handles butStop.Click
        ' Only sets the shared flag. butVypocet_Click checks it between stages and in the match
        ' loop, so work stops at the next check rather than at once.
        modDataZalteVik.boStopGlobal = True
    End Sub

    Private Sub txtDownZapasyOdHH_TextChanged(sender As Object, e As EventArgs) Handles txtDownZapasyOdHH.TextChanged
        If Not boFormLoaded Then Exit Sub
    End Sub

    Private Sub txtDownZapasyOdHH_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtDownZapasyOdHH.Validating
        Dim inInteger As Integer
        Dim stNewText As String = ""
        ' The helper checks the hour field against 0 to 9999, while the box itself allows two
        ' characters. On failure, focus stays in the box and its text becomes the helper's
        ' replacement.
        If Not modDataRutiny.FceTextBox_NumCharIntOdDoOK(sender, stTitleVyhSazky1VaBe, 0, 9999, inInteger, stNewText) Then
            e.Cancel = True
            CType(sender, System.Windows.Forms.TextBox).Text = stNewText
            Exit Sub
        End If
    End Sub

    Private Sub txtDownZapasyOdMM_TextChanged(sender As Object, e As EventArgs) Handles txtDownZapasyOdMM.TextChanged
        If Not boFormLoaded Then Exit Sub
    End Sub

    Private Sub txtDownZapasyOdMM_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtDownZapasyOdMM.Validating
        Dim inInteger As Integer
        Dim stNewText As String = ""
        ' Minutes are checked against 0 to 59, with the same cancel-and-replace handling as the
        ' hour field.
        If Not modDataRutiny.FceTextBox_NumCharIntOdDoOK(sender, stTitleVyhSazky1VaBe, 0, 59, inInteger, stNewText) Then
            e.Cancel = True
            CType(sender, System.Windows.Forms.TextBox).Text = stNewText
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The designer gives this NumericUpDown the range 0 to 2 with value 1, so it works as a
    ''' spinner. Up gives 2 and adds 15 minutes; down gives 0 and subtracts 15. Resetting to 1
    ''' raises this handler again, and that call changes nothing.
    ''' </summary>
    Private Sub numDownZapasyOd15minUpDo_ValueChanged(sender As Object, e As EventArgs) Handles numDownZapasyOd15minUpDo.ValueChanged
        If Not boFormLoaded Then Exit Sub
        With numDownZapasyOd15minUpDo
            If .Value = 2 Then SubCasAdd(15)
            If .Value = 0 Then SubCasAdd(-15)
            .Value = 1
        End With
    End Sub

    ''' <summary>
    ''' The same spinner as above, in one-minute steps.
    ''' </summary>
    Private Sub numDownZapasyOd1minUpDo_ValueChanged(sender As Object, e As EventArgs) Handles numDownZapasyOd1minUpDo.ValueChanged
        If Not boFormLoaded Then Exit Sub
        With numDownZapasyOd1minUpDo
            If .Value = 2 Then SubCasAdd(1)
            If .Value = 0 Then SubCasAdd(-1)
            .Value = 1
        End With
    End Sub

    ''' <summary>
    ''' Moves the HH:MM start by inDIF_MIN minutes, wrapping within one day. 23:50 plus 15 gives
    ''' 1445 minutes, minus 1440 = 5, so 00:05; 00:10 minus 15 gives -5, plus 1440 = 1435, so 23:55.
    ''' Unparsable fields count as 0, and both fields are written back with two digits.
    ''' </summary>
    Private Sub SubCasAdd(ByVal inDIF_MIN As Integer)
        Dim inMinAkt As Integer
        Dim inHH As Integer
        Dim inMM As Integer
        '
        FceIntegerTryParseOK(txtDownZapasyOdHH.Text, inHH, 0)
        FceIntegerTryParseOK(txtDownZapasyOdMM.Text, inMM, 0)
        inMinAkt = inHH * 60 + inMM + inDIF_MIN
        If inMinAkt >= 24 * 60 Then
            inMinAkt -= 24 * 60
        ElseIf inMinAkt < 0 Then
            inMinAkt += 24 * 60
        End If
        inHH = inMinAkt \ 60
        inMM = inMinAkt - 60 * inHH
        txtDownZapasyOdHH.Text = Format(inHH, "00")
        txtDownZapasyOdMM.Text = Format(inMM, "00")
    End Sub

End Class
