Imports System.Data.SqlClient
Imports System.Data.SQLite
Imports System.Text.RegularExpressions
Imports System.IO.Directory
Imports System.IO.Path
Imports System.Math
Imports ICSharpCode.SharpZipLib.Zip

Partial Public Class frmMDIseznZapa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the fit-to-parent layout on every tick while Timer1 is enabled, which is from late in
    ''' Load until FormClosed, so the form is also corrected when only the parent changes size.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick

        Call SubMoveResize()

    End Sub

    Private Sub frmMDIseznZapa_GotFocus(sender As Object, e As System.EventArgs) Handles Me.GotFocus
        If Not boFormLoaded Then Exit Sub

    End Sub

    ''' <summary>
    ''' Same layout pass as the timer, so a drag or a resize by the user is corrected at once.
    ''' </summary>
    Private Sub frmMDIseznZapa_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Call SubMoveResize()
    End Sub

    Private Sub frmMDIseznZapa_Move(sender As Object, e As EventArgs) Handles Me.Move
        Call SubMoveResize()
    End Sub

    ''' <summary>
    ''' Works out a free width deWiHlavni and a free height deHeiSpaHlav from the parent size minus
    ''' fixed margins and the form's position and size. A negative value is a shortfall, which is
    ''' absorbed by moving Left, then Top, then by shrinking Height; whatever remains forces
    ''' Maximized. Unless boJen1Form is set, it then resizes the grid and stacks the labels from the
    ''' grid's bottom edge.
    ''' </summary>
    Private Sub SubMoveResize()
        Dim deHeiSpaHlav As Integer, deWiHlavni As Integer
        Dim deHeiSeza As String
        Dim stInfo As String
        Dim deLea As Integer, deBa As Integer

        Dim frmMDIparent__ As frmMDIparent = frmMDIparent


        ' Negative coordinates are clamped first, so this still happens when boJen1Form skips
        ' everything below.
        If Me.Left < 0 Then Me.Left = 0
        If Me.Top < 0 Then Me.Top = 0

        ' With boJen1Form set nothing else is adjusted, not even the grid and label layout.
        If frmMDIparent.boJen1Form Then
            Exit Sub
        End If

        stInfo = "Wi=" & frmMDIparent__.Width & " MinWi=" & 1002 & _
                 " He=" & frmMDIparent__.Height & " MinHe=" & 649


        ' A maximized form is restored only when the parent has room for Height 1999. For example,
        ' a parent of 1100 by 2100 gives 1100-1002-18 = 80 and 2100-1999-66 = 35, both
        ' non-negative, so the form goes Normal at Height 1999 and Top 0; a parent 800 high leaves
        ' it maximized.
        If Me.WindowState = FormWindowState.Maximized Then
            deWiHlavni = frmMDIparent__.Width - 1002 - 18

            deHeiSpaHlav = frmMDIparent__.Height - 1999 - 66
            If deWiHlavni >= 0 And deHeiSpaHlav >= 0 Then
                Me.WindowState = FormWindowState.Normal
                Me.Height = 1999
                Me.Top = 0
            End If

        ElseIf Me.WindowState = FormWindowState.Normal Then
            stInfo = "Wi=" & frmMDIparent__.Width & " MinWi=" & 1002 & _
            " He=" & frmMDIparent__.Height & " MinHe=" & 649 & _
            "Me.Top=" & Me.Top & "Me.Left=" & Me.Left

            ' When the free space is measured, the height counts as at most 1999.
            deHeiSeza = Min(CInt(Me.Height), 1999)

            ' Example: a parent of 1200 by 800 with the form at Left 100, Top 50 and Height 700
            ' gives deWiHlavni = 1200-1002-18-100 = 80 and deHeiSpaHlav = 800-700-66-50 = -16, so
            ' only the height needs correcting.
            deWiHlavni = frmMDIparent__.Width - 1002 - 18 - Me.Left
            deHeiSpaHlav = CInt(frmMDIparent__.Height - deHeiSeza - 66 - Me.Top)

            If deWiHlavni < 0 Or deHeiSpaHlav < 0 Then

                '   ************************************** =WI
                'move Me.LEFT!
                If deWiHlavni < 0 And Me.Left + deWiHlavni >= 0 Then
                    Me.Left = Me.Left + deWiHlavni

                    deWiHlavni = 0
                End If

                '   *************************************** =H
                '       1) move TOP!
                If deHeiSpaHlav < 0 And Me.Top + deHeiSpaHlav >= 0 Then

                    deBa = Me.Top
                    If Abs(deHeiSpaHlav) < deBa Then
                        Me.Top = Me.Top + deHeiSpaHlav

                        deHeiSpaHlav = 0
                    Else
                        '2) move sth - to set TOP = 0 !

                        Me.Top = 0

                        'move Me.HEIGHT
                        deHeiSpaHlav = deHeiSpaHlav + deBa

                        deLea = Me.Height - 649
                        If deLea > 0 Then

                            If Abs(deHeiSpaHlav) < deLea Then
                                Me.Height = Me.Height + deHeiSpaHlav

                                deHeiSpaHlav = 0
                            End If

                        End If

                        deBa = deBa + deHeiSpaHlav
                    End If

                End If

                '3) move HEIGHT = down  - (TOP = 0) 
                If deHeiSpaHlav < 0 And Abs(deHeiSpaHlav) < Me.Height - 33 Then
                    Me.Height = Me.Height + deHeiSpaHlav

                    deHeiSpaHlav = 0
                End If

                ' If either shortfall could not be absorbed, the form is maximized; a later pass
                ' then tries the restore branch above.
                If deWiHlavni < 0 Or deHeiSpaHlav < 0 Then

                    Me.WindowState = FormWindowState.Maximized

                End If

            End If

        End If

        'resize DataGridViewSEZA
        DataGridViewSEZA.Height = 607 + (Me.Height - 649)

        'move LABEL "Záznamů"
        labPocVet.Top = CInt(DataGridViewSEZA.Top + DataGridViewSEZA.Height - 1.5 * labPocVet.Height)

        ' labPocVet is placed from the grid bottom, ProgressBar1 ends level with labPocVet's
        ' bottom, and labFaze sits above the bar, so these three steps must stay in this order.
        ProgressBar1.Top = labPocVet.Bottom - ProgressBar1.Height


        labFaze.Top = CInt(ProgressBar1.Top - 1.5 * labFaze.Height)

        frmMDIparent__ = Nothing

    End Sub

    Private Sub frmMDIseznZapa_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' The timer is stopped before saving so that no tick re-runs the layout on a form that is
        ' closing.
        Timer1.Enabled = False

        Call SubZapisZmen_ListMatch()

    End Sub

    '@ Zápis změn ListMatch
    Public Sub SubZapisZmen_ListMatch()

        ' Does nothing until Load has set boFormLoaded. Update sends the added, changed and
        ' deleted rows of the ListMatch DataTable to SQLite through ListMatchTableAdapter. An
        ' error is only shown in a message box and is not rethrown, so closing carries on.
        If boFormLoaded = False Then Exit Sub
        Try

            'sqlite
            Me.ListMatchTableAdapter.Update(Me.ZalteVikSQLiDataSet.ListMatch)

        Catch ex As Exception

            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub frmMDIseznZapa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Cleared first so that checking the option buttons below does not trigger
        ' SubFillSortedTable through their CheckedChanged handlers; it is set again only after all
        ' captions and defaults are in place.
        boFormLoaded = False

        ' The connection string must be set before Fill, both here and for taOddsExch.
        ListMatchTableAdapter.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni

        Dim stEngHint As String

        Try
            ' A failed Fill is swallowed and leaves ListMatch unfilled; Stop breaks into the
            ' debugger only when boVyvojProstr is set. taOddsExch.Fill below has no handler, so
            ' its errors leave Load.
            ListMatchTableAdapter.Fill(Me.ZalteVikSQLiDataSet.ListMatch)
        Catch ex As Exception
            If boVyvojProstr Then
                Stop
            End If
        End Try

        ProgressBar1.SendToBack()

        taOddsExch.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        taOddsExch.Fill(dtOddsExch)

        ' The initial height follows the parent: a parent 800 high gives 649 + 85 = 734, and
        ' SubMoveResize then trims it to fit.
        Me.Height = 649 + (frmMDIparent.Height - 715)
        Timer1.Enabled = True

        Me.ShowIcon = False

        Call SubMoveResize()

        ' Each mode picks a Czech, German or English hint by enJazykAkt, with English for any
        ' other language, and appends it to a title built from FceTextJA texts; only the first two
        ' modes upper-case the title part. In Case Else, stEngHint stays unset and stTitleSeznZapa
        ' keeps its earlier value.
        Select Case enRezimSeznZapa_SEZA

            Case enRezimSeznZapa.enRezimSeznZapa_SeznZapa

                If enJazykAkt = enJazyk.enJazykCZ Then
                    stEngHint = "Pravý klik myší na řádku - MENU pro zápas (zobrazení, výhodné sázky, jisté sázky, ...)"
                ElseIf enJazykAkt = enJazyk.enJazykDE Then
                    stEngHint = "Rechten Mausklick auf der Zeile für Spiel - MENÜ für Spiel (Darstellen, attraktive Wetten, sichere Wetten, ..."
                Else
                    stEngHint = "Mouse rightclick on the row for match - MENU for match (display, Value bets, Sure bets, ...)"
                End If
                stTitleSeznZapa = UCase(FceTextJA("Seznam") + " " + FceTextJA("zápasů")) + " - " + stEngHint

            Case enRezimSeznZapa.enRezimSeznZapa_KurzyProZapa

                If enJazykAkt = enJazyk.enJazykCZ Then
                    stEngHint = "Dvojklik myší na řádku zápasu - kurzy JEN AKTIVNÍCH sázkových kaceláří, 2x klik - kurzy VŠECH sázkových kanceláří"
                ElseIf enJazykAkt = enJazyk.enJazykDE Then
                    stEngHint = "Maus Doppelklick auf der Zeile für Spiel - Quoten NUR VON AKTIVEN Wettanbietern, zweimal Klick - Quoten VON ALLEN Wettanbietern"
                Else
                    stEngHint = "Mouse double click on the row for match - prices ONLY OF ACTIVE bookies, click twice - prices OF ALL bookies"
                End If
                stTitleSeznZapa = UCase(FceTextJA("Kurzy") + " " + FceTextJA("pro zápasy")) + " - " + stEngHint

            Case enRezimSeznZapa.enRezimSeznZapa_VyhSazProZapa

                If enJazykAkt = enJazyk.enJazykCZ Then
                    stEngHint = "Klik myší na řádku - výpočet nejvýhodnější sázky na určitý výsledek"
                ElseIf enJazykAkt = enJazyk.enJazykDE Then
                    stEngHint = "Mausklick auf der Zeile für Spiel - Berechnung von optimalen Absicherung vom Ausgang"
                Else
                    stEngHint = "Mouse click on the row for match - calculation of best coverage of outcome"
                End If
                stTitleSeznZapa = FceTextJA("Výhodné sázky") + " - " + stEngHint

            Case enRezimSeznZapa.enRezimSeznZapa_JisSazProZapa

                If enJazykAkt = enJazyk.enJazykCZ Then
                    stEngHint = "Klik myší na řádku - výpočet jistých sázek."
                ElseIf enJazykAkt = enJazyk.enJazykDE Then
                    stEngHint = "Mausklick auf der Zeile für Spiel - Berechnung von sicheren Wetten für Spiel"
                Else
                    stEngHint = "Mouse click on the row for match - calculation of sure bets"
                End If
                stTitleSeznZapa = FceTextJA("Jisté sázky") + " - " + stEngHint

            Case Else
                If boVyvojProstr Then
                    Stop
                End If
        End Select


        Me.Text = stTitleSeznZapa


        labAktuNaplLIMA1.Text = FceTextJA("Naplnění") + " : "

        ' Each caption line is centred to 26 characters, padded with Chr(160), the non-breaking
        ' space, so the padding is not collapsed; vbLf splits the two lines.
        labAktuNaplLIMA2.Text = FceCenterStr("( " + FceTextJA("Aktualizace") + " )", 26, Chr(160)) + vbLf +
                                FceCenterStr(FceTextJA("seznamu zápasů"), 26, Chr(160))

        labDownload_ZalteVikLIMA.Text = FceCenterStr(FceTextJA("Download") + " " + FceTextJA("ze serveru"), 26, Chr(160)) + vbLf +
                                        FceCenterStr("www.odds-download.example", 26, Chr(160))

        butDownload_ZalteVikLIMAfoo.Text = FceTextJA("Fotbal")
        butDownload_ZalteVikLIMAhoc.Text = FceTextJA("Hokej")

        butDelete1row.Text = FceTextJA("Odstranit 1 řádek")
        butDeleteNrows.Text = FceTextJA("Odstranit N řádků")

        GroupBoxSORT.Text = " " + FceTextJA("Třídění") + " : "
        optSortDatCas.Text = FceTextJA("Datum") + "+" + FceTextJA("Čas")
        optSortSoutez.Text = FceTextJA("Soutěž")
        optSortDomaci.Text = FceTextJA("Domácí")
        optSortHoste.Text = FceTextJA("Hosté")

        GroupBoxVYBER.Text = FceTextJA("Výběr") + " " + FceTextJA("zápasů") + " : "
        optALL.Text = FceTextJA("všechny")
        optDatCasOdTed.Text = FceTextJA("od TEĎ")
        optJenFOO_odTed.Text = FceTextJA("jen") + " FOO - " + FceTextJA("od TEĎ")
        optJenHOC_odTed.Text = FceTextJA("jen") + " HOC - " + FceTextJA("od TEĎ")

        labPriorita.Text = FceTextJA("Priorita") + " >= "

        labRegioStaty.Text = FceTextJA("Regiony") + ", " + FceTextJA("Státy") + " : "

        ' Column 0 keeps its designer caption. Column 7 uses only the first three characters of
        ' the Region text, taken by Mid.
        With DataGridViewSEZA

            .Columns(1).HeaderText = "#BetFair"
            .Columns(2).HeaderText = FceTextJA("Datum") + "+" + FceTextJA("Čas")
            .Columns(3).HeaderText = FceTextJA("Sport")
            .Columns(4).HeaderText = FceTextJA("Soutěž")

            .Columns(5).HeaderText = "Pr"
            byColPrio = 5

            .Columns(6).HeaderText = FceTextJA("Zápas")
            .Columns(7).HeaderText = "(" + Mid(FceTextJA("Region"), 1, 3) + "), " + FceTextJA("Státy")


        End With

        stCekejteProsim = FceTextJA("Čekejte prosím") + " ..."


        ' Demo mode shows all matches, otherwise only those from now on. boFormLoaded is still
        ' False, so checking these does not refill yet.
        If boDemo Then
            optALL.Checked = True
        Else
            optDatCasOdTed.Checked = True

        End If
        NumericUpDown1.Value = 1

        ' From here on the option handlers react, and the explicit SubFillSortedTable below builds
        ' the view once with the defaults chosen above.
        boFormLoaded = True

        Call SubFillSortedTable()

        ' After this call, the mode check below disables both delete buttons and both download
        ' buttons in every mode other than SeznZapa and KurzyProZapa.
        Call SubSetEnablNaplAktuFOO_HOC()

        ' Cleared here before Shown passes it to FceCti__IndexDown.
        stObs__IndexDown = ""

        '9.3.2017
        If enRezimSeznZapa_SEZA = enRezimSeznZapa.enRezimSeznZapa_SeznZapa Or
            enRezimSeznZapa_SEZA = enRezimSeznZapa.enRezimSeznZapa_KurzyProZapa Then
            'ancora ENABLED
        Else
            'disabled
            butDelete1row.Enabled = False
            butDeleteNrows.Enabled = False

            butDownload_ZalteVikLIMAfoo.Enabled = False
            butDownload_ZalteVikLIMAhoc.Enabled = False


        End If

    End Sub


    ''' <summary>
    ''' Runs after Load. The three loads run in order, and the first one that fails shows a message
    ''' and closes the form, so the later ones are not attempted.
    ''' </summary>
    Private Sub frmMDIseznZapa_Shown(sender As Object, e As EventArgs) Handles Me.Shown


        If Not FceCti__IndexDown(stObs__IndexDown, False) Then

            MsgBox(FceTextJA("NEÚSPĚŠNÝ DOWNLOAD") + " / " + FceTextJA("Internetové připojení").ToUpper + " !!!", MsgBoxStyle.Critical)

            Me.Close()
            Exit Sub
        End If


        ' The names are initialised twice, first with True and then with False, and each failure
        ' has its own error call before the form closes.
        If Not FceInitNames_StatesLeaguesTeams(True, modRegis.enJazykAkt) Then
            SubInitNames_StatesLeaguesTeamsERR(True, modRegis.enJazykAkt)

            Me.Close()
            Exit Sub
        End If

        If Not FceInitNames_StatesLeaguesTeams(False, modRegis.enJazykAkt) Then
            SubInitNames_StatesLeaguesTeamsERR(False, modRegis.enJazykAkt)

            Me.Close()
            Exit Sub
        End If


    End Sub


    ''' <summary>
    ''' A radio group raises CheckedChanged on both the button losing the check and the one gaining
    ''' it. Testing Checked makes each switch rebuild the table once, and boFormLoaded blocks
    ''' rebuilds while Load sets the defaults.
    ''' </summary>
    Private Sub optSortDatCas_CheckedChanged(sender As Object, e As EventArgs) Handles optSortDatCas.CheckedChanged

        If Not boFormLoaded Then Exit Sub

        If optSortDatCas.Checked Then
            Call SubFillSortedTable()
        End If

    End Sub

    ''' <summary>
    ''' Same single-rebuild pattern as optSortDatCas.
    ''' </summary>
    Private Sub optSortSoutez_CheckedChanged(sender As Object, e As EventArgs) Handles optSortSoutez.CheckedChanged
        If Not boFormLoaded Then Exit Sub

        If optSortSoutez.Checked Then
            Call SubFillSortedTable()
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds only on the button being checked, as above.
    ''' </summary>
    Private Sub optSortDomaci_CheckedChanged(sender As Object, e As EventArgs) Handles optSortDomaci.CheckedChanged
        If Not boFormLoaded Then Exit Sub

        If optSortDomaci.Checked Then
            Call SubFillSortedTable()
        End If

    End Sub

    ''' <summary>
    ''' Last of the sort group; same guard and rebuild.
    ''' </summary>
    Private Sub optSortHoste_CheckedChanged(sender As Object, e As EventArgs) Handles optSortHoste.CheckedChanged
        If Not boFormLoaded Then Exit Sub

        If optSortHoste.Checked Then
            Call SubFillSortedTable()
        End If

    End Sub

    ''' <summary>
    ''' The selection group works the same way: each newly checked choice rebuilds through
    ''' SubFillSortedTable.
    ''' </summary>
    Private Sub optALL_CheckedChanged(sender As Object, e As EventArgs) Handles optALL.CheckedChanged
        If Not boFormLoaded Then Exit Sub

        If optALL.Checked Then
            Call SubFillSortedTable()
        End If

    End Sub

    ''' <summary>
    ''' Default choice outside demo mode; once Load has finished it rebuilds like the others.
    ''' </summary>
    Private Sub optDatCasOdTed_CheckedChanged(sender As Object, e As EventArgs) Handles optDatCasOdTed.CheckedChanged
        If Not boFormLoaded Then Exit Sub

        If optDatCasOdTed.Checked Then
            Call SubFillSortedTable()
        End If

    End Sub

    ''' <summary>
    ''' Same guard and rebuild as the other selection options.
    ''' </summary>
    Private Sub optJenFOO_odTed_CheckedChanged(sender As Object, e As EventArgs) Handles optJenFOO_odTed.CheckedChanged
        If Not boFormLoaded Then Exit Sub

        If optJenFOO_odTed.Checked Then
            Call SubFillSortedTable()
        End If

    End Sub

    ''' <summary>
    ''' Same guard and rebuild as optJenFOO_odTed.
    ''' </summary>
    Private Sub optJenHOC_odTed_CheckedChanged(sender As Object, e As EventArgs) Handles optJenHOC_odTed.CheckedChanged
        If Not boFormLoaded Then Exit Sub

        If optJenHOC_odTed.Checked Then
            Call SubFillSortedTable()
        End If

    End Sub

End Class
