Partial Public Class frmMDIeviSureBets
    Inherits System.Windows.Forms.Form

#Region " frmMDIeviSureBets_Shown , Move_Click,Modify_Opening,FORM RESIZE,FORM MOVE,SPLITED moved"
    'http://www.codeproject.com/KB/vb/FlickerFreeListView.aspx
    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick
        ' Timer1 runs from Load until FormClosed, so the size and position rules are checked again
        ' on every tick even when this form raised no Resize or Move event.
        SubMoveResize(False)
    End Sub
    Private Sub frmMDIeviSureBets_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        SubMoveResize(False)
    End Sub
    Private Sub frmMDIeviSureBets_Move(sender As Object, e As System.EventArgs) Handles Me.Move
        SubMoveResize(False)
    End Sub
    ''' <summary>
    ''' Keeps the form inside the parent workspace and at least 980 wide and 646 high. It first
    ''' clamps Left and Top to zero or more, then checks the Maximized or Normal state, and finally
    ''' sizes both grids from the splitter. The Resize, Move and Tick handlers pass False, and only
    ''' Load passes True, which is the only case that lets the form grow taller to fill free space.
    ''' </summary>
    Private Sub SubMoveResize(ByVal boINIT As Boolean)
        Dim P As frmMDIparent = frmMDIparent
        Dim inDiffWiMax, inDiffHeMax As Integer
        ' pokud je okno < = 0  => aby se mohlo pohnout se i se Splitem ( at si uzivatel muze videt pod sebe 
        If Me.Left < 0 Then Me.Left = 0
        If Me.Top < 0 Then Me.Top = 0
        'pokud neni v rezimu okno pres cely frmMDIparent, tak splnit podminky min.rozmery 
        If frmMDIparent.boJen1Form Then 'NEsplnuje PODMINKY zobrazeni min.rozmeru
            Exit Sub
        End If
        Dim stTexInfo, stHeTMP As String
        'pokud je Minimalizovany , tak nemuze byt vetsi,muze byt mensi 
        stTexInfo = "Wi=" & P.Width & " MinWi=" & 980 & _
            " He=" & P.Height & " MinHe=" & 646
        ' A maximized form is restored only if the parent can hold 1000 in width and 2065 in
        ' height. For example, with the parent at 1200 x 2200 the margins are 200 and 135, so the
        ' form returns to Normal with Height 1999 at Top 0.
        If Me.WindowState = FormWindowState.Maximized Then
            inDiffWiMax = P.Width - 980 - 20
            inDiffHeMax = P.Height - 1999 - 66
            'Pokud je Akt.velikost okna Mensi nebo ROVNA jak Happ okna,  tak je to OK 
            'jen aby bylo handicap okno SRAZENO do normalniho zobrazeni 
            If inDiffWiMax >= 0 And inDiffHeMax >= 0 Then
                Me.WindowState = FormWindowState.Normal
                Me.Height = 1999
                Me.Top = 0
            End If
        ElseIf Me.WindowState = FormWindowState.Normal Then
            stTexInfo = "Wi=" & P.Width & " MinWi=" & 980 & " He=" & P.Height & " MinHe=" & 646 & _
                "Me.Top=" & Me.Top & "Me.Left=" & Me.Left
            ' The height used in the check is capped at 1999, so a taller form is measured as if
            ' it were 1999.
            stHeTMP = Math.Min(Me.Height, 1999)
            ' A negative margin is the shortfall in pixels. For example, with the parent 1100 wide
            ' and Left at 150, the width margin is 1100-980-20-150 = -50.
            inDiffWiMax = P.Width - 980 - 20 - Me.Left
            inDiffHeMax = P.Height - CInt(stHeTMP) - 66 - Me.Top
            'pokud je nektery rozmer MENSI jk minimalni tak se do toho  rozmeru posunout   , neni li to mozne 
            If inDiffWiMax < 0 Or inDiffHeMax < 0 Then
                ' The form is moved left by the shortfall only if Left stays at zero or more. In
                ' the example, Left goes from 150 to 100 and the width shortfall is cleared.
                If inDiffWiMax < 0 And (Me.Left + inDiffWiMax) >= 0 Then
                    Me.Left = Me.Left + inDiffWiMax
                    inDiffWiMax = 0
                End If
                ' The outer condition already requires the shortfall to be no larger than Top. For
                ' example, Top 100 with a margin of -30 moves Top to 70. The Else branch is
                ' reached only when the shortfall equals Top exactly.
                If inDiffHeMax < 0 And (Me.Top + inDiffHeMax) >= 0 Then
                    Dim inMaxPosunoutTop As Integer = Me.Top
                    If Math.Abs(inDiffHeMax) < inMaxPosunoutTop Then
                        Me.Top = Me.Top + inDiffHeMax
                        inDiffHeMax = 0
                    Else
                        ' Here Top goes to zero and the shortfall absorbed by Top is added back,
                        ' so inDiffHeMax becomes zero before the height check.
                        Me.Top = 0
                        inDiffHeMax = inDiffHeMax + inMaxPosunoutTop
                        Dim HeMaxMozneZvetsit As Integer = Me.Height - 646
                        If HeMaxMozneZvetsit > 0 AndAlso Math.Abs(inDiffHeMax) < HeMaxMozneZvetsit Then
                            Me.Height = Me.Height + inDiffHeMax
                            inDiffHeMax = 0
                        End If
                        inMaxPosunoutTop = inMaxPosunoutTop + inDiffHeMax
                    End If
                End If

                ' Any height shortfall that moving the form could not absorb is removed by
                ' shrinking the form, as long as the result stays above 33. For example, Height
                ' 800 with a margin of -200 becomes 600.
                If inDiffHeMax < 0 AndAlso Math.Abs(inDiffHeMax) < (Me.Height - 33) Then ' minimalni vyska pro samotny panel A
                    Me.Height = Me.Height + inDiffHeMax
                    inDiffHeMax = 0
                End If
                ' If the form still does not fit after moving and shrinking, it is maximized
                ' instead.
                If inDiffWiMax < 0 Or inDiffHeMax < 0 Then 'Pokud i velikost je nejaky rozmer vetsi nez povoleno => Maximalizovat
                    Me.WindowState = FormWindowState.Maximized
                End If
            ElseIf boINIT And inDiffHeMax > 0 Then
                Me.Height = Me.Height + inDiffHeMax
            End If
        End If 'If Me.WindowState = FormWindowState.Maximized Then ElseIf Me.WindowState = FormWindowState.Normal Then
        'PRO SplitContainer1 a NAstaveni 
        Me.DataGridViewSureBetsA.Height = 390 + (SplitContainer1.SplitterDistance - 400)
        Me.DataGridViewSureBetsB.Height = Me.Height - Me.DataGridViewSureBetsA.Height - 60 '40 *1.5-3

        P = Nothing
    End Sub
    Private Sub frmMDIeviSureBets_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The timer is stopped first so that no further ticks run layout code on the closed form.
        Timer1.Enabled = False
        Try
            ' The form frmZalteVikDownSuBe is brought to the front. Any exception from doing so is
            ' ignored so that closing always completes.
            frmZalteVikDownSuBe.BringToFront()
            Application.DoEvents()
        Catch ex As Exception
        End Try
    End Sub
#End Region 'frmMDIeviSureBets_Shown , Move_Click,Modify_Opening,FORM RESIZE,FORM MOVE,SPLITED moved

#Region " SubZobrHlavickuFrm()   "
    ''' <summary>
    ''' The title is the translated base text. In 1BOOK mode it adds the quoted bookmaker
    ''' abbreviation, plus " - full name" when a full name is set. IIf evaluates both branches, so
    ''' both strings are always built.
    ''' </summary>
    Private Sub SubZobrHlavickuFrm()
        Me.Text = modJazykyReg.FceTextJA("Evidence Jistých sázek") & _
                  IIf(Not boRezim_1BOOK, "", " " & modJazykyReg.FceTextJA("pro sázkovou kancelář") & " """ & stSaka4_1BOOK & """ " & _
                  IIf(stSaKaNazUpl_1BOOK = "", "", " - " & stSaKaNazUpl_1BOOK))
    End Sub
#End Region ' SubZobrHlavickuFrm()

#Region "frmMDIeviSureBets_Load (Sender As Object, e As EventArgs)     ByVal PosledniWigSOFT As frmZalteVikDownSuBe"
    ''' <summary>
    ''' The connection strings must be set before any query through the table adapters.
    ''' boFormNaplnen stays False while the controls are filled and becomes True just before the
    ''' first grid refresh.
    ''' </summary>
    Private Sub frmMDIeviSureBets_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        'NACTENI TABULEK 
        SureBetsATableAdapter.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        SureBetsBTableAdapter.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        boMouseDown = False
        boFormNaplnen = False
        Timer1.Enabled = True
        Me.ShowIcon = False
        ' A value of -1 means no row of grid A has been recorded yet.
        shLastRowA = -1

        'Konstani rozmery pro MDI formularove okno
        'pokud je Minimalizovany , tak nemuze byt vetsi,muze byt mensi 
        SubMoveResize(True)

        ' An empty abbreviation is replaced by "????", and "????" then clears the full name, so
        ' the title shows only the placeholder.
        If stSaka4_1BOOK = "" Then
            stSaka4_1BOOK = "????"
        End If
        If stSaka4_1BOOK = "????" Then
            stSaKaNazUpl_1BOOK = ""
        End If
        ' The button shows the name of the other mode, "nBOOK" while in 1BOOK mode and "1BOOK"
        ' otherwise.
        but1BOOK.Text = IIf(boRezim_1BOOK, "nBOOK", "1BOOK")
        SubZobrHlavickuFrm()

        'NACTENI UVODNICH KONSTANT    (jsou to de facto jazyky mutace)
        With Me.DataGridViewSureBetsA
            ' Headers are set by fixed column index. Column 0 of grid A keeps its designer header,
            ' and reordering the designer columns would move these labels onto other columns.
            .Columns(1).HeaderText = modJazykyReg.FceTextJA("Datum") + ", " + modJazykyReg.FceTextJA("Čas")
            .Columns(2).HeaderText = modJazykyReg.FceTextJA("Soutěž")
            .Columns(3).HeaderText = modJazykyReg.FceTextJA("Zápas")
            .Columns(4).HeaderText = modJazykyReg.FceTextJA("Dávka")
            .Columns(5).HeaderText = modJazykyReg.FceTextJA("Výpočet")
        End With
        With Me.DataGridViewSureBetsB
            .Columns(0).HeaderText = modJazykyReg.FceTextJA("Sázka") & "A"
            .Columns(1).HeaderText = modJazykyReg.FceTextJA("Sázka") & "B"
            .Columns(2).HeaderText = modJazykyReg.FceTextJA("Sázka") & "C"
            .Columns(3).HeaderText = modJazykyReg.FceTextJA("Sázka") & "D"
            .Columns(6).HeaderText = modJazykyReg.FceTextJA("Návratnost") & "[%]"
        End With
        GroupBoxSORT.Text = " " & modJazykyReg.FceTextJA("Třídění") & " : "
        rabSortCisloDavky.Text = modJazykyReg.FceTextJA("Číslo dávky")
        rabSortDatCasMatch.Text = modJazykyReg.FceTextJA("Datum") + ", " + modJazykyReg.FceTextJA("Čas") + " " + modJazykyReg.FceTextJA("zápasu")
        rabSortDatCasVyp.Text = modJazykyReg.FceTextJA("Datum") + ", " + modJazykyReg.FceTextJA("Čas") + " " + modJazykyReg.FceTextJA("výpočtu")
        rabSortKoefReturnMAX.Text = modJazykyReg.FceTextJA("Návratnost") & " 1 ->B/1->L [%]"
        rabSortKoefReturnBacLay.Text = modJazykyReg.FceTextJA("Návratnost") & " " & modJazykyReg.FceTextJA("jen") & "Bac&&Lay [%]"

        GroupBoxVYBER.Text = " " & modJazykyReg.FceTextJA("Výběr") & " : "
        chkVyberDatCasMatchOdTED.Text = modJazykyReg.FceTextJA("Datum") + ", " + modJazykyReg.FceTextJA("Čas") + " " + modJazykyReg.FceTextJA("zápasu") + " " + modJazykyReg.FceTextJA("od TEĎ")

        GroupBoxZAPIS.Text = " " & modJazykyReg.FceTextJA("Zápis") & " : "
        labKoefReturnMin.Text = modJazykyReg.FceTextJA("Koef.") + modJazykyReg.FceTextJA("Návratnost") + ">="
        labSureBetsMatchMAX.Text = modJazykyReg.FceTextJA("Jistých sázek/zápas") + " <="
        GroupBoxVYMAZ.Text = " " & modJazykyReg.FceTextJA("Výmaz") & " : "
        butVymaz.Text = modJazykyReg.FceTextJA("Výmaz")
        rabVYMAZjenAktRadek.Text = modJazykyReg.FceTextJA("jen akt.řádek")
        rabVYMAZodRadkuDavka.Text = modJazykyReg.FceTextJA("od akt.řádku") + " " + modJazykyReg.FceTextJA("Dávka")
        rabVYMAZodRadkuZap.Text = modJazykyReg.FceTextJA("od akt.řádku") + " " + modJazykyReg.FceTextJA("Čas") + " " + modJazykyReg.FceTextJA("zápasu")
        rabVYMAZodRadkuVyp.Text = modJazykyReg.FceTextJA("od akt.řádku") + " " + modJazykyReg.FceTextJA("Čas") + " " + modJazykyReg.FceTextJA("výpočtu")

        GroupBox1BOOK.Text = modJazykyReg.FceTextJA("Jisté sázky") & " - " & _
                             modJazykyReg.FceTextJA("pro 1 sázkovou kancelář") & " : "
        butVypocet.Text = modJazykyReg.FceTextJA("Výpočet")
        rab1BOOK_proZapasyODted.Text = modJazykyReg.FceTextJA("pro") & " " & _
                                            modJazykyReg.FceTextJA("Datum") + ", " + modJazykyReg.FceTextJA("Čas") + _
                                        " " + modJazykyReg.FceTextJA("zápasu") + " " + _
                                            UCase(modJazykyReg.FceTextJA("od"))
        rab1BOOK_proCisloDavkyOdDo.Text = modJazykyReg.FceTextJA("pro") & " " & _
                                            modJazykyReg.FceTextJA("Číslo dávky") & " " & _
                                            modJazykyReg.FceTextJA("OD-DO")
        labKurz.Text = modDataRutiny.FceStr1charToUp(modJazykyReg.FceTextJA("kurz")) & ":"
        chkBezSazek2WAY.Text = modJazykyReg.FceTextJA("bez sázek") & " 2WAY"

        'VYMAZ , ZAPIS SUREBETS do TABULKY SureBets
        If Not boRezim_1BOOK Then
            Me.GroupBoxVYMAZ.Visible = True
            Me.GroupBoxZAPIS.Visible = True
            Me.GroupBox1BOOK.Visible = False
            Me.ProgressBar1.Visible = False
        Else
            Me.GroupBoxVYMAZ.Visible = False
            Me.GroupBoxZAPIS.Visible = False
            Me.GroupBox1BOOK.Visible = True
            ' The 1BOOK group takes the place of the hidden record group. The progress bar sits 4
            ' pixels below it and has the same left edge and width.
            Me.GroupBox1BOOK.Top = Me.GroupBoxZAPIS.Top
            Me.ProgressBar1.Visible = True
            Me.ProgressBar1.Left = Me.GroupBox1BOOK.Left
            Me.ProgressBar1.Width = Me.GroupBox1BOOK.Width
            Me.ProgressBar1.Top = Me.GroupBox1BOOK.Top + GroupBox1BOOK.Height + 4
            ' create 
            Dim poleSazkanccyZkr As New wc_PoleSR
            With poleSazkanccyZkr
                .InitSR(3, 5, 5)
                'Začít od 1, protože první je "všechny"
                Dim shSaKanc As Short
                Dim stSaKaNazZkr As String
                Dim inInd As Long
                For shSaKanc = 0 To CShort(inIndBookmaMax)
                    stSaKaNazZkr = modBookExchCurr.FceSazKanNazZkr4(shSaKanc)
                    If stSaKaNazZkr <> "" And Not modBookExchCurr.FceSaKaIsExchan(shSaKanc) Then
                        .AddSR()
                        inInd = .CountSR - 1
                        .strSR(0, inInd) = shSaKanc     'index .poleSazkanccy
                        .strSR(1, inInd) = stSaKaNazZkr
                        .strSR(2, inInd) = modBookExchCurr.FceSazKanNazUpl(shSaKanc)
                    End If
                Next
                ' The rows are sorted by the abbreviation column when there is more than one.
                ' Combo item 0 is the "all" entry, so combo item k (k ≥ 1) corresponds to sorted
                ' row k-1.
                If .CountSR > 1 Then .SortSR(1, 0, -999) 'sort dle 1-ZKRATKA SK velmi rychle se zjisti   0   1...indexz
                Me.cmb1BOOK.Items.Clear()
                Me.cmb1BOOK.Items.Add(modJazykyReg.FceTextJA("všechny") + " " + modJazykyReg.FceTextJA("Sázkové kanceláře"))
                For inInd = 0 To .CountSR - 1
                    stSaKaNazZkr = .strSR(1, inInd)
                    Me.cmb1BOOK.Items.Add(stSaKaNazZkr & " - " & .strSR(2, inInd))
                Next inInd
                Me.cmb1BOOK.SelectedIndex = 0
                Me.cmb1BOOK.SelectionStart = 99 'pokud není zobrazeno místo na pole - tak aby se text posunul do leva
                Me.cmb1BOOK.SelectionLength = 0
                labInfo_1BOOKhor.Text = ""
                labInfo_1BOOKdol.Text = ""
                ' The temporary table is erased once the combo is filled, and any error from
                ' erasing it is ignored.
                Try : .EraseSR() : Catch ex As Exception : End Try
                poleSazkanccyZkr = Nothing
            End With
        End If

        Dim exDBconnRema As Exception  'pro nerozpoznane chyby
        Try
            ' Finds the highest batch number in the stored sure bets. If the query fails for any
            ' reason, -1 is used instead.
            loInDavkaKomb_DO = taSureBetsA.ScalarQueryMAX_inDavkaKomb
        Catch exDBconnRema
            loInDavkaKomb_DO = -1
        End Try

        ' The text box keeps the stored string even when it cannot be parsed. Only the working
        ' value falls back to 95.
        txtKoefReturnMin.Text = stKoefReturnMIN
        If Not FceKoefReturnMinOK(txtKoefReturnMin.Text, sgKoefReturnMINakt) Then
            sgKoefReturnMINakt = 95.0 'pokud nelze, tak default 95%    MINIMÁLNÍ RETURN V %
        End If

        ' The same pattern applies here: the stored text is shown, and only shSureBetsMatchMAXakt
        ' falls back to 20.
        txtSureBetsMatchMAX.Text = stSureBetsMatchMAX
        If Not FceSureBetsMatchOK(txtSureBetsMatchMAX.Text, shSureBetsMatchMAXakt) Then
            shSureBetsMatchMAXakt = 20 'pokud nelze, tak default 20    MAXIMÁLNÍ počet sázek na zápas 1..max
        End If

        ' One saved flag sets both the sort order and the 1BOOK range, so the two always agree
        ' when the form opens: batch number, or match time from now.
        If boCisloDavkyDESC_EvSuBe Then
            rabSortCisloDavky.Checked = True
            rab1BOOK_proCisloDavkyOdDo.Checked = True
        Else
            rabSortDatCasMatch.Checked = True
            rab1BOOK_proZapasyODted.Checked = True
        End If
        boFormNaplnen = True

        'obsah A musi byt nacten drive 
        SubGridRefreshSort(True)


    End Sub
    Private Sub frmMDIeviSureBets_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        boFormNaplnen = True
    End Sub
    Private Sub SplitContainer1_SplitterMoved(sender As Object, e As System.Windows.Forms.SplitterEventArgs) Handles SplitContainer1.SplitterMoved
        ' After a drag, each grid is set 40 shorter than its panel. The next resize applies the
        ' formula from SubMoveResize again.
        DataGridViewSureBetsA.Height = SplitContainer1.Panel1.Height - 40
        DataGridViewSureBetsB.Height = SplitContainer1.Panel2.Height - 40
    End Sub
    Private Sub DataGridViewSureBetsA_CurrentCellChanged(sender As Object, e As EventArgs) Handles DataGridViewSureBetsA.CurrentCellChanged
        ' Every change of the current cell in grid A is passed to SubSureBetsA_CurrentCellChanged.
        SubSureBetsA_CurrentCellChanged()
    End Sub
#End Region '"frmMDIeviSureBets_Load (Sender As Object, E As EventArgs)     ByVal PosledniWigSOFT As frmZalteVikDownSuBe"

End Class
