Imports System.Math
Imports System.Windows.Forms.DataGridView
Imports System.Windows.Forms.DataGridViewSelectionMode
Imports System.Drawing

Partial Public Class frmMDIsouMuzDet
    Inherits System.Windows.Forms.Form

    'Form combines the original (not reorganized) form frmSouMuzDet
    Public stFrmMDIsouMuzDetSTA3 As String  'input param3, code of State
    ''' <summary>
    ''' Any value other than "FOO" makes the form open on hockey (see the Load handler); this value
    ''' also selects which name tables FceInitNames_StatesLeaguesTeams loads.
    ''' </summary>
    Public stFrmMDIsouMuzDetSPO3 As String  'input param2, sport: "FOO"=Fotbal, "HCE"=Hokej
    ''' <summary>
    ''' Empty means every league of the state is listed. Otherwise it is joined after the state code
    ''' and a comma to form the league key, e.g. state "XYZ" and "L1" give "XYZ,L1".
    ''' </summary>
    Public stFrmMDIsouMuzDetSOU5 As String  'input param2, liga/sezona spec as "POL1,12-13"
    '- "" , if not specified

    Private stTitleSouMuzDet As String    'Title: "Seznam Mužstev" - rozsireno o jmeno St
    ''' <summary>
    ''' This stays False from Load until Shown has loaded the name tables. While it is False, the
    ''' radio-button handlers do nothing, so setting Checked in Load cannot rebuild the list early.
    ''' </summary>
    Private boFrmLoaded As Boolean

    ''' <summary>
    ''' The timer interval is never set, so the Windows Forms default applies. Each tick pulls the
    ''' form back inside the parent, even when only the parent moved.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'Timer1 periodically checks events of moving form frmMDIparent
        SubMoveResize(False)
    End Sub

    Private Sub frmMDIsouMuzDet_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        SubMoveResize(False)
    End Sub

    Private Sub frmMDIsouMuzDet_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        SubMoveResize(False)
    End Sub

    ''' <summary>
    ''' Keeps the form inside frmMDIparent. It first slides the form left or up, then shrinks its
    ''' height, and maximizes it only if it still does not fit. It then lays out the grid and the
    ''' option boxes from the final height. boINIT is True only from Load, where it also lets the
    ''' form grow into spare vertical space.
    ''' </summary>
    Private Sub SubMoveResize(ByVal boINIT As Boolean)
        'Form must be visible - Resize Then option in GUI is possible EVEN FOR INVISIBLE frmS !!!

        'Zmeni pozici a velikost Formu podle: Form Idef. Me.Height = 1999

        Dim e1 As Integer
        Dim e2 As Integer
        Dim stMSGBOX As String
        Dim stMeHeight As String
        Dim e3 As Integer
        Dim e4 As Integer
        With frmMDIparent
            'If not in Maximised mode, LIMIT the button position, so not to hide under RIGHT - MIDDLE grid with buttons, 
            'Check also vertically, in case the LINK to A1=10 mies.akcii is not VISIBLE
            If Me.Left < 0 Then Me.Left = 0
            If Me.Top < 0 Then Me.Top = 0

            ' In single-form mode only the negative Left/Top clamp above applies. The layout lines
            ' at the end are skipped as well.
            If frmMDIparent.boJen1Form Then Exit Sub

            stMSGBOX = "Wi=" & .Width & " MinWi=" & 487 & " He=" & .Height & " MinHe=" & 630

            ' A maximized form is restored only if the parent is big enough for the full 1999-high
            ' form at Top 0. Otherwise it stays maximized.
            If Me.WindowState = FormWindowState.Maximized Then
                'Form maximised or minmised BY ITSELF, doesn't planned to keep maximised/minimised when LOADED
                'If you need maximised/minimized form at LOAD, just set appropriate value in : YOUR_FORM.WindowState = FormWindowState.Maximized in [YOUR_FORM].Load
                'Jenom pokud form vejde i ve fysickem okne, tak ho restorej
                e1 = .Width - 487 - 20
                e2 = .Height - 1999 - 64
                If e1 >= 0 And e2 >= 0 Then Me.WindowState = Windows.Forms.FormWindowState.Normal : Me.Height = 1999 : Me.Top = 0

            ElseIf Me.WindowState = FormWindowState.Normal Then
                stMSGBOX = "Wi=" & .Width & " MinWi=" & 487 & " He=" & .Height & " MinHe=" & 630 & "Me.Top=" & Me.Top & "Me.Left=" & Me.Left
                'first set appropriate internal height of form and SET FORM TO NORMAL & resart minimized size
                'Set DIM of FORM - internal parts
                'inner part formu = velikost bez borders   
                'Rozsir grid

                ' OBECNE , pokud se chce meni velikost (predevsim Width) vsech Childen Formu, tak je nutno vicekrat probehnout nasledujici dve loopy - je to nutne, lebo:
                '   1. po ZMEN SIRKE me.WIDTH prvniho/ch Formu nastane auto-resize jinejch childen Formu, ktery jsou narocnejsi na sirku
                '       ale tyhle auto-resize Formy uz neopravim na predesirky vychozi, takze se musi 2 loopy (predevsim 1sta) provest vickrat
                '       az zbyde jenom nejsirsi form, kterej nemohu rozsirit, takoze nelze zvetsit sirku mensich Frms na vychozi width

                stMeHeight = System.Math.Min(Me.Height, 1999)
                ' e1 and e2 are the spare room left of the right edge and above the bottom edge,
                ' and are negative when the form sticks out. Example: parent 1000 wide with Left
                ' 600 gives e1 = 1000-487-20-600 = -107.
                e1 = .Width - 487 - 20 - (Me.Left)
                e2 = .Height - stMeHeight - 64 - (Me.Top)

                If e1 < 0 Or e2 < 0 Then

                    ' The form slides left only if that keeps Left at or above 0. Example: 600 +
                    ' (-107) = 493, so Left becomes 493 and the overflow is cleared.
                    If e1 < 0 And (Me.Left + e1 >= 0) Then
                        Me.Left = Me.Left + e1
                        e1 = 0
                    End If

                    ' Example: parent 900 high, form 700 high, Top 300 gives e2 = 900-700-64-300 =
                    ' -164. Since 300-164 >= 0 and 164 < 300, Top becomes 136. With Top 100, this
                    ' block is skipped, and the height cut below handles the overflow.
                    If e2 < 0 And (Me.Top + e2 >= 0) Then
                        e3 = Me.Top
                        If System.Math.Abs(e2) < e3 Then
                            Me.Top = Me.Top + e2
                            e2 = 0
                        Else
                            Me.Top = 0
                            e2 = e2 + e3
                            ' The height is cut only while it stays above 630. e4 is the room
                            ' available for that cut.
                            e4 = Me.Height - 630
                            If e4 > 0 AndAlso System.Math.Abs(e2) < e4 Then
                                Me.Height = Me.Height + e2
                                e2 = 0
                            End If
                            e3 = e3 + e2
                        End If
                    End If
                    ' Shrinks the height by the remaining overflow when the form would keep more
                    ' than 33 pixels. byRez3 is subtracted even when e2 is already 0.
                    If e2 <= 0 And System.Math.Abs(e2) < Me.Height - 33 Then
                        Me.Height = Me.Height + e2 - byRez3
                        e2 = 0
                    End If
                    ' Any overflow left after moving and shrinking makes the form maximized.
                    If e1 < 0 Or e2 < 0 Then
                        Me.WindowState = Windows.Forms.FormWindowState.Maximized
                    End If
                ElseIf boINIT And e2 > 0 Then
                    ' Only on the first layout from Load does spare vertical room make the form
                    ' taller.
                    Me.Height = Me.Height + e2 - byRez3
                End If
            End If
            ' The grid and the bottom option boxes follow the form height. Example: height 700
            ' gives a grid of 498+70 = 568 and boxes at Top 630.
            DataGridView1.Height = 498 + (Me.Height - 630)
            GroupBoxSORT.Top = Me.Height - 70
            GroupBoxSPO.Top = Me.Height - 70
        End With
    End Sub

    Private Sub frmMDIsouMuzDet_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stops the timer so no tick calls SubMoveResize on a closed form.
        Timer1.Enabled = False      'Tady je nejvhodnejsi misto, lebo je volan jen 1x, nevim zda se nemuze volat vic krat Form controller
    End Sub

    Private Sub frmMDIsouMuzDet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Keeps the CheckedChanged handlers inert while Load sets the option buttons below.
        boFrmLoaded = False
        Timer1.Enabled = True   'timer on top of parent form for extender

        Me.ShowIcon = False
        Me.Top = frmMDIsouMuz.Top
        ' Starting far to the right lets SubMoveResize(True) pull the form left until it fits
        ' inside the parent.
        Me.Left = 999

        SubMoveResize(True)

        Dim j As Long = 1                       ' HLED souMuzDet.State
        ' Looks up the state's display name by code in stHLEDstatesPOP. An empty result leaves the
        ' helper label blank.
        Dim stStaName As String = StringBetween12(j, stHLEDstatesPOP, "#" & stFrmMDIsouMuzDetSTA3 & "\", "\", False)
        ' The translated word is upper-cased, and then "OF " and "VON" are turned back to lower
        ' case.
        Me.stTitleSouMuzDet = FceTextJA("Seznam") & " " & Replace(Replace(FceTextJA("mužstev").ToUpper, "OF ", "of "), "VON", "von") & " : " & stFrmMDIsouMuzDetSTA3
        labSeznTeamPOM.Text = IIf(stStaName = "", "", "( " & "" & stFrmMDIsouMuzDetSTA3 & " = " & stStaName & " )")

        ' The league filter is appended even when it is empty, which leaves a trailing " , ".
        Me.Text = Me.stTitleSouMuzDet & " , " & stFrmMDIsouMuzDetSOU5

        optSPOfoo.Text = FceTextJA("Fotbal")
        optSPOhoc.Text = FceTextJA("Hokej")
        If Me.stFrmMDIsouMuzDetSPO3 = "FOO" Then optSPOfoo.Checked = True Else optSPOhoc.Checked = True

        optSORTkody.Text = FceTextJA("podle Kódu")
        optSORTnazev.Text = FceTextJA("podle Názvu")
        optSORTkody.Checked = True
    End Sub

    ''' <summary>
    ''' The name tables are loaded here, not in Load. If loading fails, the error is reported and
    ''' the form closes before any list is built.
    ''' </summary>
    Private Sub frmMDIsouMuzDet_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        'at SHOW is accessible Form.Hight - not at Form.Load

        'Misto SHOW muzu pouzit me.load, aby byla okamzita NOVA velikost
        'ale při SHOW neni kolem bila background Underneath Forma, lebo je aktualizovana
        'do ObjektyForm LISTView - nejprve je VSUNUTA

        'Musi byt VisualStyles 'Default=TRUE, Current=False jinak Swith Jazyku funguje pouze s 1 FORMEM


        If Not FceInitNames_StatesLeaguesTeams(Me.optSPOhoc.Checked, enJazykAkt) Then
            SubInitNames_StatesLeaguesTeamsERR(Me.optSPOhoc.Checked, enJazykAkt)
            Me.Close()
            Exit Sub
        End If

        Me.WindowState = FormWindowState.Normal
        Me.StartPosition = FormStartPosition.CenterScreen

        ' From here on the option buttons rebuild the list when changed.
        boFrmLoaded = True
        SubShowSouMuzDet()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the name tables loaded for the current sport. It collects rows of
    ''' (sort key, team name, league key) for one league or for all leagues of the state, and sorts
    ''' them by code or by name. It then turns them into display rows, where sorting by code adds a
    ''' league header row and restarts numbering for each league.
    ''' </summary>
    Private Sub SubShowSouMuzDet()

        'Global teamsName: gi_Init_NamesTeams, boAll40teamsRead

        'Call FceInitNames_StatesLeaguesTeams :  Initializes selected GLOBAL VARIABLES

        Me.Cursor = Cursors.WaitCursor
        ' Repaints now so the wait cursor and new heading appear before the slow work.
        Me.Update()

        Dim li_rowTEA As Long, li_rowsTEA As Long, k As Long, bo As Boolean, i3 As Long
        Dim b3 As Long, b5 As Long, i2 As Long, st As String, i1 As Long
        Dim stOneSta As String, stTmp As String, lst As List(Of modDataRutiny.clsRadek3xStr), boOneSou As Boolean, arrTmp() As String
        Dim sou7spec As String, stMuz As String, stSouCode As String

        Me.labSeznTeamHLAV.Text = Me.stTitleSouMuzDet & " ( " & IIf(optSPOhoc.Checked, FceTextJA("Hokej"), FceTextJA("Fotbal")) & " )"
        lst = New List(Of modDataRutiny.clsRadek3xStr)

        Dim tabx As New wc_PoleSR
        ' Three columns per row: 0 = league key plus team name (sort key), 1 = team name, 2 =
        ' league key.
        tabx.InitSR(3, 500, 50)

        '------------------------------------------------------
        With tabx

            If stFrmMDIsouMuzDetSOU5 <> "" Then
                '------------ jen 1 soutez - (prefix sou7lve.stCode)
                sou7spec = stFrmMDIsouMuzDetSTA3 & "," & stFrmMDIsouMuzDetSOU5
                ' Finds the team list stored after "##state,league," in stHLEDteamsSTASOU_akt.
                ' Wrapping it in "#" lets every group be read between "#" and ",".
                b5 = 1 : stTmp = StringBetween12(b5, stHLEDteamsSTASOU_akt, "##" & sou7spec & ",", "##", False)   '"HCAUS,HAUS-SMAH" '"#HAUS,PRVS,SMAH,EXTL#ZLIN,URDS#VALK,PGMU#UNIC,BOHE,BALH#PRER,UHER,SELB#"
                If stTmp <> "" Then
                    stTmp = "#" & stTmp & "#"
                    i3 = 1
                    Do
                        stOneSta = StringBetween12(i3, stTmp, "#", ",", False)        'BOHE,BALH
                        ' An empty group marks the end of the list.
                        If stOneSta = "" Then Exit Do               ' end of cycle
                        ' Each team code is turned into its team name through stHLEDteamsPOP_akt.
                        ' In the development environment, a missing name breaks into the debugger.
                        b3 = 1 : st = StringBetween12(b3, stHLEDteamsPOP_akt, "#" & stOneSta & "\", "\", False)     'Muzstvo=Ceske Budejovice
                        If boVyvojProstr And st = "" Then Stop
                        .AddSR()
                        i2 = .CountSR - 1
                        tabx(0, i2) = sou7spec & st
                        tabx(1, i2) = st
                        tabx(2, i2) = sou7spec
                    Loop
                End If              '<> ""
            Else
                '------------ vsechny soutezy - nema prefix
                stTmp = stFrmMDIsouMuzDetSTA3 & ","
                b5 = 1
' Each match starts with the league code up to its first comma, followed by that league's team
' groups. An empty result ends the search, and the list is then sorted.
Loop1Sou:       st = StringBetween12(b5, stHLEDteamsSTASOU_akt, "##" & stTmp, "##", False)   '"HCAUS,HAUS-SMAH" '"#HAUS,PRVS,SMAH,EXTL#ZLIN,URDS#VALK,PGMU#UNIC,BOHE,BALH#PRER,UHER,SELB#"
                If st <> "" Then
                    ' Steps the search position back by the length of "##", so the next league
                    ' entry can be matched from there.
                    b5 = b5 - 2
                    boOneSou = True
                    ' The trailing "#" closes the last group so StringTo can return it.
                    st = st & "#"
                    i1 = InStr(st, ",") : If boVyvojProstr And i1 = 0 Then Stop
                    sou7spec = Mid(st, 1, i1 - 1) : st = Mid(st, i1 + 1)
                    i3 = 1
Loop2Leag:          stOneSta = StringTo(i3, st, "#")        'BOHE,BALH
                    ' When this league has no more groups, control goes back to look for the next
                    ' league of the same state.
                    If stOneSta = "" Then GoTo Loop1Sou             ' end of cycle
                    i1 = InStr(stOneSta, ",") : If boVyvojProstr And i1 = 0 Then Stop
                    ' Only the text before the first comma of a group is used as the team code.
                    stOneSta = Mid(stOneSta, 1, i1 - 1)           ' now = 'BOHE
                    b3 = 1 : stMuz = StringBetween12(b3, stHLEDteamsPOP_akt, "#" & stOneSta & "\", "\", False)     'Muzstvo=Ceske Budejovice
                    If boVyvojProstr And stMuz = "" Then Stop
                    .AddSR()
                    i2 = .CountSR - 1

                    ' Builds the same "state,league" key form as the single-league branch, so the
                    ' league-name lookup below works for both.
                    stSouCode = stTmp & sou7spec
                    tabx(0, i2) = stSouCode & stMuz
                    tabx(1, i2) = stMuz
                    tabx(2, i2) = stSouCode
                    GoTo Loop2Leag
                End If
            End If              '<> ""

            ' Sorting by column 0 groups teams by league, then by name; column 1 sorts by team
            ' name alone.
            If .CountSR > 1 Then .SortSR(IIf(optSORTkody.Checked, 0, 1), 0, -999)       'Tato MutliSort je dulezita, aby muzstva byla zalrazena dole, i kdyz skupina camp.TCH-miesto-code je tam !!!
            Dim stOldSou7 As String = "", iip As Int16 = 0
            Dim stSou7 As String, stNazSou7 As String
            For i2 = 0 To .CountSR - 1
                stTmp = tabx(1, i2) : stSou7 = tabx(2, i2)
                ' A new league key starts a new group. When sorting by name, no header is added
                ' and iip never resets, so rows are numbered 1..N across all leagues.
                If stSou7 <> stOldSou7 Then

                    stOldSou7 = stSou7
                    If Not optSORTnazev.Checked Then 'vyda se jen, pokud se chce MUZSTVA SERADIT PODLE KODU, pri razeni podle NAZVU neni hlavicka Soutaze treba
                        'Prednim kodu je stSou7, aktualizuj SoutezHlavicku
                        i3 = 1 : 'Mohl bych pouzit k vypterani stSou7 ( stFrmMDIsouMuzDetSTA3, stFrmMDIsouMuzDetSOU5 ) 
                        ' Reads the league's display name from stHLEDleaguesPOP_akt and keeps only
                        ' the text before any backslash.
                        stNazSou7 = StringBetween12(i3, stHLEDleaguesPOP_akt, "#" & stSou7 & "\", "\", False)  'Liga.POL1,12-13\Polska 1 liga, rocnik 12-13\POL\
                        i1 = InStr(stNazSou7, "\")
                        If i1 > 0 Then stNazSou7 = Mid(stNazSou7, 1, i1 - 1)
                        ' The header row fills the code and number columns with "=" so it stands
                        ' apart from team rows.
                        lst.Add(New clsRadek3xStr("===================", "====", stNazSou7.ToUpper))
                        iip = 0
                    End If
                End If

                iip = iip + 1
                ' Example: iip 7 formats as "7", LPad widens it to 3 characters, and the result is
                ' "  7.".
                stNazSou7 = LPad(Microsoft.VisualBasic.Strings.Format(iip, "##0"), 3) & "."           'MuzstvoOrd
                lst.Add(New clsRadek3xStr(stSou7, stNazSou7, stTmp))    'stTmp = Mustvo
            Next

        End With
        '------------------------------------------------------END TABX

        tabx.EraseSR() : tabx = Nothing

        With Me.DataGridView1
            'Pokud nejsou vzad. vsechny konst v modDeklar. dtagridview, mas v RunTime PRUSER bez vypoctu: AutoSizeRowsMode,ColumnHeadersVisible,ColumnHeadersHeight dgv zmizi, proc ???

            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None   'takze musi to byt jinak 
            ' Row auto-size is off, so the row heights are set here by hand.
            .RowTemplate.MinimumHeight = 14
            .RowTemplate.Height = 17

            .ColumnHeadersVisible = True
            .ColumnHeadersHeight = 24

            .DefaultCellStyle.SelectionBackColor = Color.Aquamarine
            .DefaultCellStyle.SelectionForeColor = Color.Black
            .RowHeadersVisible = False                      ' musi to byt RowHeaderVisible

            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Each call binds a new list and replaces the previous rows. The column indexes below
            ' assume the binding yields code, number and team in that order.
            .DataSource = lst      'AddRange only OBJECTS
            ' No row is highlighted after binding.
            .ClearSelection()     ' to UNLOAD grid ESCAPE shows UnderneathBlue color in grid
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(0).DefaultCellStyle.BackColor = Color.Aquamarine
            .Columns(0).Visible = True
            .Columns(0).Width = 80
            .Columns(0).DisplayIndex = 0
            .Columns(0).HeaderText = FceTextJA("Kód")

            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft            '8.9.10 Vlozim i Akcion
            .Columns(1).DefaultCellStyle.BackColor = Color.White
            .Columns(1).Visible = True
            .Columns(1).Width = 40
            .Columns(1).DisplayIndex = 1
            .Columns(1).HeaderText = "#"

            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(2).DefaultCellStyle.BackColor = Color.White
            .Columns(2).Visible = True
            .Columns(2).Width = 302
            .Columns(2).DisplayIndex = 2
            .Columns(2).HeaderText = FceTextJA("Mužstvo")

            ' the problem of grid BLUE HEADER and it undeneath (see above .ClearSelection()) not to be shown with no Selection
            .Refresh()      ' couses to vymaze horní pruhy s headers

        End With


        Me.Cursor = Cursors.Default

    End Sub

    Private Sub optSORTkody_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSORTkody.CheckedChanged
        If Not boFrmLoaded Then Exit Sub
        Me.SubShowSouMuzDet()

    End Sub

    Private Sub optSORTnazev_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSORTnazev.CheckedChanged
        If Not boFrmLoaded Then Exit Sub
        Me.SubShowSouMuzDet()

    End Sub

    Private Sub optSPOfoo_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSPOfoo.CheckedChanged
        ' Only the newly checked button reloads the data. If loading fails, boFrmLoaded is cleared
        ' before hockey is checked, so its handler does nothing, and then the form closes.
        If Not boFrmLoaded Then Exit Sub
        If Me.optSPOfoo.Checked Then
            If Not FceInitNames_StatesLeaguesTeams(False, enJazykAkt) Then
                SubInitNames_StatesLeaguesTeamsERR(False, enJazykAkt)
                boFrmLoaded = False
                Me.optSPOhoc.Checked = True : Me.Close() : Exit Sub
            End If
            Me.SubShowSouMuzDet()
        End If

    End Sub

    Private Sub optSPOhoc_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSPOhoc.CheckedChanged
        If Not boFrmLoaded Then Exit Sub
        ' Mirrors the football handler: reload the hockey name tables, rebuild on success, or fall
        ' back to football and close.
        If Me.optSPOhoc.Checked Then
            If Not FceInitNames_StatesLeaguesTeams(True, enJazykAkt) Then
                SubInitNames_StatesLeaguesTeamsERR(True, enJazykAkt)
                boFrmLoaded = False
                Me.optSPOfoo.Checked = True : Me.Close() : Exit Sub
            End If
            Me.SubShowSouMuzDet()
        End If

    End Sub
End Class
