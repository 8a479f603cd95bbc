''' <summary>
''' Shows the countries of the region code in stFrmMDIstatesREG as a two-column grid of code and
''' name and keeps the window fitted inside frmMDIparent. Load fixes the layout and translates the
''' captions; Shown loads the name tables, and only then sets boFrmLoaded and fills the grid.
''' SubMoveResize runs on every timer tick, move and resize, so the window follows the parent's
''' size. boFrmLoaded stops the sort handlers from rebuilding the grid before Shown finishes, and
''' stops RowLeave from closing the detail form while SubZobrTeams is opening it.
''' </summary>
Public Class frmMDIstates
	Public stFrmMDIstatesREG As String
	Dim stTitleStates As String
	Dim boFrmLoaded As Boolean

	''' <summary>
	''' No Interval is set, so the timer ticks at the default of 100 ms and keeps checking the
	''' window against the parent even when this form gets no event of its own.
	''' </summary>
	Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
		SubMoveResize(False)
	End Sub
	Private Sub frmMDIstates_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
		SubMoveResize(False)
	End Sub
	Private Sub frmMDIstates_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
		SubMoveResize(False)
	End Sub
	''' <summary>
	''' boINIT is True only from Load; only then may a window that already fits grow down into the
	''' spare parent height.
	''' </summary>
	Private Sub SubMoveResize(ByVal boINIT As Boolean)
		Dim By37Diff, ByOverflow As Integer
		Dim stDebug As String
		Dim stFW As String
		Dim inRez, inTop As Integer

		With frmMDIparent

			If Me.Left < 0 Then Me.Left = 0
			If Me.Top < 0 Then Me.Top = 0

			' The off-screen clamp above still runs when this flag makes the method exit early.
			If frmMDIparent.boJen1Form = True Then Exit Sub

			stDebug = "Wi=" & .Width & " MinWi=" & 550 & " He=" & .Height & " MinHe=" & 630

			' A maximized window is restored only if the parent is at least 570 wide and 2063
			' high, enough for the full 1999-pixel height plus 64.
			If Me.WindowState = FormWindowState.Maximized Then
				By37Diff = .Width - 550 - 20
				ByOverflow = .Height - 1999 - 64
				If By37Diff >= 0 And ByOverflow >= 0 Then
					Me.WindowState = FormWindowState.Normal
					Me.Height = 1999
					Me.Top = 0
				Else
					'zustava maximized
				End If

			ElseIf Me.WindowState = FormWindowState.Normal Then

				stDebug = "Wi=" & .Width & " MinWi=" & 550 & " He=" & .Height & " MinHe=" & 630 & "Me.Top=" & Me.Top & "Me.Left=" & Me.Left
				stFW = Math.Min(Me.Height, 1999)

				' Example: a parent 1000 wide and Left 300 give 1000-570-300 = 130, so the width
				' fits; a negative value is how far the window sticks out on the right.
				By37Diff = .Width - 550 - 20 - Me.Left
				' Example: a parent 800 high, height 650 and Top 50 give 800-650-64-50 = 36; on
				' init the height then grows by 36 minus byRez3.
				ByOverflow = .Height - stFW - 64 - Me.Top

				If By37Diff >= 0 And ByOverflow >= 0 Then

					If boINIT And ByOverflow > 0 Then
						Me.Height = Me.Height + ByOverflow - byRez3
					End If

				Else

					' The window is shifted left only if it can take up the whole overflow without
					' Left going below zero.
					If By37Diff < 0 And (Me.Left + By37Diff) >= 0 Then
						Me.Left = Me.Left + By37Diff
						By37Diff = 0
					End If

					If ByOverflow < 0 And (Me.Top + ByOverflow) >= 0 Then
						inTop = Me.Top
						' Example: overflow -100 with Top 200 moves the window up to Top 100 and
						' clears the overflow without changing its height.
						If Math.Abs(ByOverflow) < inTop Then
							Me.Top = Me.Top + ByOverflow
							ByOverflow = 0
						Else
							Me.Top = 0
							ByOverflow = ByOverflow + inTop
							inRez = Me.Height - 630
							If inRez > 0 Then
								If Math.Abs(ByOverflow) < inRez Then
									Me.Height = Me.Height + ByOverflow
									ByOverflow = 0
								End If
							End If
							inTop = inTop + ByOverflow
						End If
					End If

					If ByOverflow <= 0 And Math.Abs(ByOverflow) < (Me.Height - 33) Then
						Me.Height = Me.Height + ByOverflow - byRez3
						ByOverflow = 0
					End If

					' If moving and shrinking could not make the window fit, it is maximized
					' inside the parent instead.
					If By37Diff < 0 Or ByOverflow < 0 Then
						Me.WindowState = FormWindowState.Maximized
					End If

				End If


			Else
				'zustava minimized
			End If

			' Lays out the controls from the height for every window state: at height 650 the grid
			' is 510 high, the button sits at 575 and the radio buttons at 580.
			Me.DataGridView1.Height = 510 + (Me.Height - 650)

			Me.butDetail.Top = Me.Height - 75
			Me.optSORTzkrat.Top = Me.Height - 70
			Me.optSORTnazev.Top = Me.optSORTzkrat.Top

		End With
	End Sub
	Private Sub frmMDIstates_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		' Stops the ticks so that SubMoveResize no longer runs after the form has closed.
		Timer1.Enabled = False
	End Sub


	Private Sub frmMDIstates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
		boFrmLoaded = False
		Timer1.Enabled = True
		Me.ShowIcon = False

		SubMoveResize(True)

		' The text is upper-cased, then "OF" and "VON" are turned back to lower case so that
		' translated titles keep those words small.
		stTitleStates = FceTextJA("Seznam") & " " & Replace(Replace(FceTextJA("států").ToUpper, "OF", "of"), "VON", "von") & " : "
		labSeznStatu.Text = stTitleStates

		' An unknown region code keeps the label text set in the designer.
		Select Case stFrmMDIstatesREG
			Case "AFR"
				labRegion.Text = "AFR - " & FceTextJA("Afrika")
			Case "AME"
				labRegion.Text = "AME - " & FceTextJA("Amerika")
			Case "ASI"
				labRegion.Text = "ASI - " & FceTextJA("Asie")
			Case "EUR"
				labRegion.Text = "EUR - " & FceTextJA("Evropa")
		End Select

		Me.Text = stTitleStates & labRegion.Text

		optSORTzkrat.Text = FceTextJA("podle Zkratky")
		optSORTnazev.Text = FceTextJA("podle Názvu")
		butDetail.Text = FceTextJA("Detail") & " ( " & FceTextJA("Soutěže") & ", " & FceTextJA("Mužstva") & " )"


	End Sub

	Private Sub frmMDIstates_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

		' If the names cannot be loaded, the form reports the error and closes before the grid is
		' filled.
		If FceInitNames_StatesLeaguesTeams(False, enJazykAkt) = False Then
			SubInitNames_StatesLeaguesTeamsERR(False, enJazykAkt)
			Me.Close()
			Exit Sub
		End If

		Me.WindowState = FormWindowState.Normal
		Me.StartPosition = FormStartPosition.CenterScreen
		' Checking the radio button here does not rebuild the grid because boFrmLoaded is still
		' False; the one build happens two lines further down.
		optSORTnazev.Checked = True
		boFrmLoaded = True
		SubShowStates()

	End Sub
	Private Sub SubShowStates()
		Dim RowsOfPack As New List(Of clsRadek2xStr)
		Dim lgBegInx, i, j As Long
		Dim stSTA3, stSTA3name, stStaty As String
		Dim wc_PoleSRzdrloj As New wc_PoleSR
		With wc_PoleSRzdrloj
			.InitSR(2, 500, 50)

			lgBegInx = 1
			' Takes this region's list of codes between "##REG," and the next "##"; wrapping it in
			' '#' then puts every code between '#' and ','.
			stStaty = StringBetween12(lgBegInx, stHLEDstatesREG, "##" & stFrmMDIstatesREG & ",", "##")
			If stStaty = "" Then
				MsgBox("Region '" & stFrmMDIstatesREG & "' ???", vbCritical)
				Exit Sub
			End If
			stStaty = "#" & stStaty & "#"

			lgBegInx = 1
			Do
				stSTA3 = StringBetween12(lgBegInx, stStaty, "#", ",")
				If stSTA3 = "" Then Exit Do
				j = 1
				' j is reset to 1 so that each name is searched from the start of the table,
				' between "#CODE\" and the next "\".
				stSTA3name = StringBetween12(j, stHLEDstatesPOP, "#" & stSTA3 & "\", "\")

				.AddSR()
				i = .CountSR - 1
				.ArrSR(0, i) = stSTA3
				.ArrSR(1, i) = stSTA3name
			Loop

			If .CountSR > 1 Then
				' Sorts by column 0 (the code) or column 1 (the name), following the radio
				' buttons.
				.SortSR(IIf(optSORTzkrat.Checked, 0, 1), 0, -999)
			End If

			For i = 0 To .CountSR - 1
				stSTA3 = .ArrSR(0, i)
				stSTA3name = .ArrSR(1, i)
				RowsOfPack.Add(New clsRadek2xStr(stSTA3, stSTA3name))
			Next i

		End With
		wc_PoleSRzdrloj.EraseSR()
		wc_PoleSRzdrloj = Nothing

		With Me.DataGridView1
			.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
			.RowTemplate.MinimumHeight = 14
			.RowTemplate.Height = 17
			.ColumnHeadersVisible = True
			.ColumnHeadersHeight = 24
			.DefaultCellStyle.SelectionBackColor = Color.Aquamarine
			.DefaultCellStyle.SelectionForeColor = Color.Black
			.RowHeadersVisible = False
			.SelectionMode = DataGridViewSelectionMode.CellSelect
			.DataSource = RowsOfPack
			.ClearSelection()
			.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
			.Columns(0).DefaultCellStyle.BackColor = Color.Aquamarine
			.Columns(0).Visible = True
			.Columns(0).Width = 80
			.Columns(0).DisplayIndex = 0
			.Columns(0).HeaderText = FceTextJA("Zkratka")
			.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
			.Columns(1).DefaultCellStyle.BackColor = Color.White
			.Columns(1).Visible = True
			.Columns(1).Width = 370
			.Columns(1).DisplayIndex = 1
			.Columns(1).HeaderText = FceTextJA("Stát")
			.Refresh()
		End With

	End Sub

	''' <summary>
	''' Changing the option raises CheckedChanged on both radio buttons, so the grid is built twice.
	''' </summary>
	Private Sub optSORTzkrat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSORTzkrat.CheckedChanged
		If boFrmLoaded = False Then Exit Sub
		SubShowStates()
	End Sub
	Private Sub optSORTnazev_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSORTnazev.CheckedChanged
		If boFrmLoaded = False Then Exit Sub
		SubShowStates()
	End Sub

	Private Sub butDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDetail.Click
		Call SubZobrTeams(DataGridView1.CurrentRow.Cells(0).Value)
	End Sub
	Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
		Call SubZobrTeams(DataGridView1.CurrentRow.Cells(0).Value)
	End Sub
	Private Sub SubZobrTeams(ByVal stSTA3 As String)
		Dim FORM300 As frmMDIsouMuzDet

		' Cleared while the detail form opens, so that RowLeave does not close the form being
		' shown.
		boFrmLoaded = False

		' The default instance is used, the same one that RowLeave closes.
		FORM300 = frmMDIsouMuzDet

		FORM300.stFrmMDIsouMuzDetSPO3 = "FOO"
		FORM300.stFrmMDIsouMuzDetSTA3 = stSTA3
		FORM300.stFrmMDIsouMuzDetSOU5 = ""

		FORM300.Text = "frmMDIsouMuzDet : " & stSTA3

		FORM300.MdiParent = frmMDIparent
		FORM300.WindowState = FormWindowState.Normal
		FORM300.MinimumSize = New System.Drawing.Size(487, 630) ' nelze pouzit konstanty
		FORM300.MaximumSize = New System.Drawing.Size(487, 1999) ' nelze pouzit konstanty

		FORM300.Show()
		FORM300 = Nothing

		boFrmLoaded = True

	End Sub
	Private Sub DataGridView1_RowLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowLeave
		If boFrmLoaded = False Then Exit Sub

		Try
			' The exception is caught and ignored, so a row change when no detail form is open
			' does nothing.
			frmMDIsouMuzDet.Close()
		Catch ex As Exception
			'pokud child form nebyla jeste otevrena
		End Try
	End Sub

End Class
