''' <summary>
''' Lists the football or hockey competitions found in shared lookup strings, each with a code, a
''' name and a team count, and keeps the window fitted inside the MDI parent. Load localizes the
''' texts and arms the timer; Shown loads the name tables, then turns on boFrmLoaded and fills the
''' grid once through SubShowSouMuz. The boFrmLoaded flag gates every handler that rebuilds the list
''' or closes the detail window, so nothing runs before the data is ready. The timer, Resize and
''' Move events all call SubMoveResize, which clamps position and size and then lays out the grid,
''' button and radio buttons.
''' </summary>
Public Class frmMDIsouMuz
    Dim stTitleSouMuz As String
    Dim boFrmLoaded As Boolean
    ''' <summary>
    ''' Sport code set by the caller before showing: "FOO" selects the football title, "HOC" selects
    ''' the hockey name tables, and any other value gets the hockey title.
    ''' </summary>
    Public stFrmMDIsouMuzSPO3 As String

#Region "change position and size"
    ''' <summary>
    ''' The timer interval is never set, so it ticks at the control's default rate and re-checks the
    ''' fit against a parent that may have been resized.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        SubMoveResize(False)
    End Sub

    Private Sub frmMDIstates_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        SubMoveResize(False)
    End Sub

    Private Sub frmMDIstates_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        SubMoveResize(False)
    End Sub

    ''' <summary>
    ''' boINIT is True only from Load, where spare vertical room is also used to make the window
    ''' taller.
    ''' </summary>
    Private Sub SubMoveResize(ByVal boINIT As Boolean)
        Dim byW As Integer
        Dim byH As Integer
        With frmMDIparent
            Dim stSrav As String
            Dim byD As Integer
            Dim byM As Integer, byX As Integer

            If Me.Left < 0 Then
                Me.Left = 0
            End If
            If Me.Top < 0 Then
                Me.Top = 0
            End If

            ' The clamp to the parent's top-left corner still runs in single-form mode, but the
            ' fitting and control layout below are skipped.
            If frmMDIparent.boJen1Form Then Exit Sub

            stSrav = "Wi=" & .Width & " MinWi=" & 650 & _
                     " He=" & .Height & " MinHe=" & 630

            If Me.WindowState = FormWindowState.Maximized Then
                ' The window needs 650 plus 20 pixels of parent width and 1999 plus 64 of height;
                ' when both fit, a maximized window is restored at full 1999 height.
                byW = .Width - 650 - 20
                byH = .Height - 1999 - 64
                If byW >= 0 And byH >= 0 Then
                    Me.WindowState = FormWindowState.Normal
                    Me.Height = 1999
                    Me.Top = 0
                End If
            ElseIf Me.WindowState = FormWindowState.Normal Then
                stSrav = "Wi=" & .Width & " MinWi=" & 650 & _
                         " He=" & .Height & " MinHe=" & 630 & _
                         "Me.Top=" & Me.Top & "Me.Left=" & Me.Left
                ' The needed height is capped at 1999. Negative byW or byH is how many pixels the
                ' window overruns the parent to the right or bottom. Example: parent width 1000
                ' and Left 400 give byW = 1000 - 650 - 20 - 400 = -70, so the window moves left to
                ' 330.
                byD = Math.Min(Me.Height, 1999)
                byW = .Width - 650 - 20 - Me.Left
                byH = .Height - byD - 64 - Me.Top
                If byW < 0 Or byH < 0 Then
                    If byW < 0 And (Me.Left + byW) >= 0 Then
                        Me.Left = Me.Left + byW
                        byW = 0
                    End If
                    ' The window is first moved up as far as Top allows; any overrun that is left
                    ' is taken out of the height.
                    If byH < 0 And (Me.Top + byH) >= 0 Then
                        byM = Me.Top
                        If Math.Abs(byH) < byM Then
                            Me.Top = Me.Top + byH
                            byH = 0
                        Else
                            Me.Top = 0
                            byH = byH + byM
                            byX = Me.Height - 630
                            If byX > 0 AndAlso Math.Abs(byH) < byX Then
                                Me.Height = Me.Height + byH
                                byH = 0
                            End If
                            byM = byM + byH
                        End If
                    End If
                    ' The window shrinks only while the overrun is below the height minus 33, with
                    ' byRez3 taken off as well; an overrun that is still left maximizes the
                    ' window.
                    If byH <= 0 AndAlso Math.Abs(byH) < (Me.Height - 33) Then
                        Me.Height = Me.Height + byH - byRez3
                        byH = 0
                    End If
                    If byW < 0 Or byH < 0 Then
                        Me.WindowState = FormWindowState.Maximized
                    End If
                ElseIf boINIT And byH > 0 Then
                    Me.Height = Me.Height + byH - byRez3
                End If
            End If

            ' Layout follows the height: at the base height of 630 the grid is 498 tall, and the
            ' button and radio buttons stay 71 and 65 pixels above the bottom edge.
            DataGridView1.Height = 498 + (Me.Height - 630)
            butDetail.Top = Me.Height - 71
            optSORTkody.Top = Me.Height - 65
            optSORTnazev.Top = Me.Height - 65
        End With
    End Sub
#End Region


    Private Sub frmMDIsouMuz_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Timer1.Enabled = False
    End Sub

    Private Sub frmMDIsouMuz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The flag stays False until Shown, so sort events and row changes cannot rebuild the list
        ' before the data is ready.
        boFrmLoaded = False

        Timer1.Enabled = True
        Me.ShowIcon = False

        SubMoveResize(True)

        ' The competitions word is upper-cased with "OF"/"VON" turned back to lower case; in the
        ' teams word, "OF " and "VON " are removed.
        stTitleSouMuz = modJazykyReg.FceTextJA("Seznam") + " " _
                        + Replace(Replace(modJazykyReg.FceTextJA("soutěží").ToUpper, "OF", "of"), "VON", "von") _
                        + " (+ " _
                        + Replace(Replace(modJazykyReg.FceTextJA("mužstev").ToUpper, "OF ", ""), "VON ", "") _
                        + ") - " & IIf(stFrmMDIsouMuzSPO3 = "FOO", modJazykyReg.FceTextJA("Fotbal"), modJazykyReg.FceTextJA("Hokej"))
        labSeznSouMuz.Text = stTitleSouMuz
        Me.Text = stTitleSouMuz
        optSORTkody.Text = modJazykyReg.FceTextJA("podle Kódu")
        optSORTnazev.Text = modJazykyReg.FceTextJA("podle Názvu")
        butDetail.Text = modJazykyReg.FceTextJA("Detail") + " ( " + modJazykyReg.FceTextJA("Mužstva") + " )"

    End Sub

    Private Sub frmMDIsouMuz_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        ' If the name tables for the chosen sport cannot be loaded, the error is reported and the
        ' window closes before any list is built.
        If Not FceInitNames_StatesLeaguesTeams(stFrmMDIsouMuzSPO3 = "HOC", enJazykAkt) Then
            SubInitNames_StatesLeaguesTeamsERR(stFrmMDIsouMuzSPO3 = "HOC", enJazykAkt)
            Me.Close()
            Exit Sub
        End If

        Me.WindowState = Windows.Forms.FormWindowState.Normal
        Me.StartPosition = FormStartPosition.CenterScreen

        ' Checking this fires its CheckedChanged handler while boFrmLoaded is still False, so the
        ' list is built only once, by the explicit call below.
        optSORTkody.Checked = True
        boFrmLoaded = True
        Call SubShowSouMuz()
    End Sub

    Private Sub SubShowSouMuz()
        If boFrmLoaded = False Then Exit Sub

        ' Each rebuild starts from scratch: the competitions are collected into a three-column
        ' wc_PoleSR table (code, name, team count), sorted there, then copied into a new list that
        ' is bound to the grid.
        Dim rozpis As New List(Of clsRadek3xStr)

        Dim byPop As Long
        Dim byTeam As Long
        Dim byX As Long

        Dim stSTA3_SOU5 As String
        Dim stSOU5_name As String
        Dim stSOU5_NO_Teams As String
        Dim stPOP_OK As String

        Dim Lpole As New wc_PoleSR
        With Lpole
            .InitSR(3, 500, 50)

            Dim chX As Char
            Dim shPos1 As Short, shPos2 As Short
            Dim stTMP1 As String, stTMP2 As String, stTMP3 As String

            byPop = 1
            Do While True
                ' StringBetween12 moves byPop past each "##...\" entry; an empty result ends the
                ' loop.
                stSTA3_SOU5 = StringBetween12(byPop, stHLEDleaguesSTASOU_akt, "##", "\")
                If stSTA3_SOU5 = "" Then Exit Do

                byX = 1
                stPOP_OK = StringBetween12(byX, stHLEDleaguesPOP_akt, "#" & stSTA3_SOU5 & "\", "\")
                ' A competition is listed only if it has an entry in stHLEDleaguesPOP_akt and the
                ' character at position byX is not "N".
                If byX > 0 Then
                    If Mid(stHLEDleaguesPOP_akt, byX, 1).ToUpper <> "N" Then
                        stTMP2 = stSTA3_SOU5
                        ' A code is shortened to end at ",FRI", or at ",CUP" when a letter and
                        ' then a digit follow, so "XXX,CUPB2" shows as "XXX,CUP". The team lookup
                        ' below still uses the full code.
                        shPos1 = InStr(stTMP2, ",FRI", CompareMethod.Text)
                        If shPos1 > 0 Then
                            stTMP2 = Mid(stTMP2, 1, shPos1 + 3)
                        Else
                            shPos1 = InStr(stTMP2, ",CUP", CompareMethod.Text)
                            If shPos1 > 0 Then
                                chX = Mid(stTMP2, shPos1 + 4, 1).ToUpper
                                If chX >= "A" And chX <= "Z" Then
                                    chX = Mid(stTMP2, shPos1 + 5, 1).ToUpper
                                    If chX >= "0" And chX <= "9" Then
                                        stTMP2 = Mid(stTMP2, 1, shPos1 + 3)
                                    End If
                                End If
                            End If
                        End If

                        .AddSR()
                        byTeam = .CountSR() - 1
                        .SR(0, byTeam) = stTMP2
                        .SR(1, byTeam) = stPOP_OK


                        byX = 1
                        shPos2 = 0
                        ' The teams text for the full code runs up to the next "##". With a "#"
                        ' added at the end, each "#"-ended piece counts as one team, so "a#b#c"
                        ' gives 3; counting stops at the first empty piece.
                        stSOU5_NO_Teams = StringBetween12(byX, stHLEDteamsSTASOU_akt, "##" & stSTA3_SOU5 & ",", "##")
                        If stSOU5_NO_Teams <> "" Then
                            stSOU5_NO_Teams = stSOU5_NO_Teams & "#"

                            byX = 1
                            Do While True
                                stTMP1 = StringTo(byX, stSOU5_NO_Teams, "#")
                                If stTMP1 = "" Then Exit Do
                                shPos2 = shPos2 + 1
                            Loop
                        End If

                        .SR(2, byTeam) = CStr(shPos2)

                    End If
                End If
            Loop

            If .CountSR > 1 Then
                ' Column 0 (code) or column 1 (name) is the sort key, chosen by the radio buttons;
                ' a single row is not sorted.
                .SortSR(IIf(optSORTkody.Checked, 0, 1))
            End If

            For byTeam = 0 To .CountSR - 1
                stSTA3_SOU5 = .SR(0, byTeam)
                stPOP_OK = .SR(1, byTeam)

                stSOU5_name = .SR(2, byTeam)

                rozpis.Add(New ZalteVik.clsRadek3xStr(stSTA3_SOU5, stPOP_OK, stSOU5_name))
            Next byTeam

        End With
        Lpole.EraseSR()
        Lpole = Nothing

        'grid
        With Me.DataGridView1
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            .RowTemplate.MinimumHeight = 14
            .RowTemplate.Height = 17
            .ColumnHeadersVisible = True
            .ColumnHeadersHeight = 24
            .DefaultCellStyle.SelectionBackColor = Color.Aquamarine
            .DefaultCellStyle.SelectionForeColor = Color.Black

            .RowHeadersVisible = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' The bound columns follow clsRadek3xStr, so columns 0 to 2 below are the code, the
            ' name and the team count.
            .DataSource = rozpis
            .ClearSelection()

            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(0).DefaultCellStyle.BackColor = Color.Aquamarine
            .Columns(0).Visible = True
            .Columns(0).Width = 90
            .Columns(0).DisplayIndex = 0
            .Columns(0).HeaderText = modJazykyReg.FceTextJA("Kód")

            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(1).DefaultCellStyle.BackColor = Color.White
            .Columns(1).Visible = True
            .Columns(1).Width = 329
            .Columns(1).DisplayIndex = 1
            .Columns(1).HeaderText = modJazykyReg.FceTextJA("Soutěž")

            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(2).DefaultCellStyle.BackColor = Color.White
            .Columns(2).Visible = True
            .Columns(2).Width = 114
            .Columns(2).DisplayIndex = 2
            .Columns(2).HeaderText = modJazykyReg.FceTextJA("mužstev")

            .Refresh()
        End With
    End Sub

    ''' <summary>
    ''' Switching the sort fires this handler and the other radio button's handler, each rebuilding
    ''' the list.
    ''' </summary>
    Private Sub optSORTzkrat_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optSORTkody.CheckedChanged
        If boFrmLoaded = False Then Exit Sub
        Call SubShowSouMuz()
    End Sub

    Private Sub optSORTnazev_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optSORTnazev.CheckedChanged
        If boFrmLoaded = False Then Exit Sub
        Call SubShowSouMuz()
    End Sub

    Private Sub butDetail_Click(sender As System.Object, e As System.EventArgs) Handles butDetail.Click
        If Me.DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' Column 0 holds the shortened code, so that is what the detail window receives.
        Call SubZobrTeams(CStr(Me.DataGridView1.CurrentRow.Cells(0).Value))
    End Sub
    Private Sub DataGridView1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles DataGridView1.DoubleClick
        If Me.DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Call SubZobrTeams(CStr(Me.DataGridView1.CurrentRow.Cells(0).Value))
    End Sub

    Private Sub SubZobrTeams(ByVal stSTA3_SOU5 As String)
        ' The flag is turned off while the detail window is set up and shown, so RowLeave does not
        ' close it in that time.
        boFrmLoaded = False

        Dim shPos As Short
        With frmMDIsouMuzDet
            ' The code is split at the first comma: "XXX,YYY" gives "XXX" and "YYY", and a code
            ' without a comma goes whole into STA3 with SOU5 empty.
            shPos = InStr(stSTA3_SOU5, ",")
            .stFrmMDIsouMuzDetSPO3 = stFrmMDIsouMuzSPO3
            If shPos = 0 Then
                .stFrmMDIsouMuzDetSTA3 = stSTA3_SOU5
                .stFrmMDIsouMuzDetSOU5 = ""
            Else
                .stFrmMDIsouMuzDetSTA3 = Mid(stSTA3_SOU5, 1, shPos - 1)
                .stFrmMDIsouMuzDetSOU5 = Mid(stSTA3_SOU5, shPos + 1)
            End If

            .Text = "frmMDIsouMuzDet : " & stSTA3_SOU5
            .MdiParent = frmMDIparent
            .WindowState = FormWindowState.Normal
            ' The detail window keeps a fixed width of 487 and may grow from 630 to 1999 in
            ' height, the same height range SubMoveResize uses here.
            .MinimumSize = New System.Drawing.Size(487, 630)
            .MaximumSize = New System.Drawing.Size(487, 1999)
            .Show()
        End With

        boFrmLoaded = True
    End Sub

    ''' <summary>
    ''' Moving the grid selection off a row closes any open detail window; errors from the close are
    ''' ignored.
    ''' </summary>
    Private Sub DataGridView1_RowLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowLeave
        If boFrmLoaded = False Then Exit Sub

        Try
            frmMDIsouMuzDet.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
