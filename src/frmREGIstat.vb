Imports ZalteVik.modJazykyReg
Imports ZalteVik.modDataRutiny


''' <summary>
''' Dialog that lets the user fill nine slots with three-letter country codes or continent codes;
''' the slot contents live in the main window frmMDIseznZapa, are copied here on load and are
''' written back on every change, so closing needs no separate save step.
''' </summary>
Public Class frmRegiStat

    ''' <summary>
    ''' False until Load has copied the nine slots; SubNaplnOptREGI returns at once while it is
    ''' False, which also silences the CheckedChanged events raised while the designer code sets
    ''' Checked, since the field starts out False.
    ''' </summary>
    Private boFormLoaded As Boolean

    ''' <summary>
    ''' Column indices of the temporary table: 0 holds the code, 1 the name, and byTabStatyPoc = 2
    ''' is the column count passed to InitSR.
    ''' </summary>
    Private Const byTabStaty0stKodSta3 As Integer = 0, byTabStaty1stNazev As Integer = 1, byTabStatyPoc As Integer = 2

    ''' <summary>
    ''' Rows bound to dgStaty; declared As Object, so calls on it such as Add are bound at run time,
    ''' and each fill replaces it with a new list.
    ''' </summary>
    Private lstStaty As Object = New List(Of clsRadek2xStr)
    ''' <summary>
    ''' Temporary table built and sorted in SubNaplnOptREGI, then erased once its rows are copied to
    ''' lstStaty; it is Nothing between fills.
    ''' </summary>
    Private wcTabStaty As wc_PoleSR

    ''' <summary>
    ''' Code being placed; SubDoubleClick writes this field, not its parameter, so every caller must
    ''' set it before the call.
    ''' </summary>
    Private stKodSta3pom As String

    ''' <summary>
    ''' Creates a fresh table with byTabStatyPoc columns; it must run before SubNaplnOptREGI adds
    ''' rows.
    ''' </summary>
    Public Sub SubWcTabStatyINIT()

        wcTabStaty = New wc_PoleSR
        wcTabStaty.InitSR(byTabStatyPoc, 5, 5)

    End Sub


    ''' <summary>
    ''' Erases the table and drops the reference; any use before the next SubWcTabStatyINIT would
    ''' meet Nothing.
    ''' </summary>
    Public Sub SubWcTabStatyZRUS()

        wcTabStaty.EraseSR()
        wcTabStaty = Nothing

    End Sub



    Private Sub frmRegiStat_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim shPom As Short
        Dim stKodSta3 As String


        ' Blocks grid filling while the Checked assignments below raise CheckedChanged.
        boFormLoaded = False

        ' Captions come from FceTextJA so the window follows the chosen language; the designer
        ' texts are only defaults.
        Me.Text = "  " & FceTextJA("Volba") & " " & FceTextJA("Regiony") & " / " & FceTextJA("Státy")

        GroupBoxREGI.Text = " " & FceTextJA("Region") & " : "

        optREGIevropa.Text = FceTextJA("Evropa")
        optREGIafrika.Text = FceTextJA("Afrika")
        optREGIasie.Text = FceTextJA("Asie")
        optREGIamerika.Text = FceTextJA("Amerika")

        optSORTkody.Text = FceTextJA("podle Kódu")
        optSORTnazev.Text = FceTextJA("podle Názvu")

        ' Forces Europe and sorting by name; with boFormLoaded still False the resulting events do
        ' not fill the grid.
        optREGIevropa.Checked = True
        optSORTnazev.Checked = True

        ' Copies the main window's nine slots into the read-only text boxes, index 0 to 8 matching
        ' txtRegSta0 to txtRegSta8.
        For shPom = 0 To 8
            stKodSta3 = frmMDIseznZapa.FceDejRegStaSEZA(shPom)
            SubUlozRegSta(shPom, stKodSta3)
        Next shPom

        boFormLoaded = True

        ' Single fill after load: region 0 matches the checked Europe button, and optSORTkody is
        ' unchecked here, so rows sort by name.
        SubNaplnOptREGI(0, optSORTkody.Checked)

    End Sub


    ''' <summary>
    ''' Maps a slot index to its text box; indexes outside 0..8 stop in the debugger when
    ''' boVyvojProstr is set and are otherwise ignored.
    ''' </summary>
    Private Sub SubUlozRegSta(ByVal shIND0_8 As Short, ByVal stKOD_Sta3 As String)

        Select Case shIND0_8

            Case 0

                txtRegSta0.Text = stKOD_Sta3

            Case 1

                txtRegSta1.Text = stKOD_Sta3

            Case 2

                txtRegSta2.Text = stKOD_Sta3

            Case 3

                txtRegSta3.Text = stKOD_Sta3

            Case 4

                txtRegSta4.Text = stKOD_Sta3

            Case 5

                txtRegSta5.Text = stKOD_Sta3

            Case 6

                txtRegSta6.Text = stKOD_Sta3

            Case 7

                txtRegSta7.Text = stKOD_Sta3

            Case 8

                txtRegSta8.Text = stKOD_Sta3

            Case Else

                If boVyvojProstr Then Stop

        End Select

    End Sub

    ''' <summary>
    ''' Reads a slot's code from its text box; an index outside 0..8 returns an empty string, the
    ''' same value a free slot gives.
    ''' </summary>
    Private Function FceDejRegSta(ByVal shIND0_8 As Short) As String

        Dim stKodSta3 As String

        stKodSta3 = ""

        Select Case shIND0_8

            Case 0

                stKodSta3 = txtRegSta0.Text

            Case 1

                stKodSta3 = txtRegSta1.Text

            Case 2

                stKodSta3 = txtRegSta2.Text

            Case 3

                stKodSta3 = txtRegSta3.Text

            Case 4

                stKodSta3 = txtRegSta4.Text

            Case 5

                stKodSta3 = txtRegSta5.Text

            Case 6

                stKodSta3 = txtRegSta6.Text

            Case 7

                stKodSta3 = txtRegSta7.Text

            Case 8

                stKodSta3 = txtRegSta8.Text

            Case Else

                If boVyvojProstr Then Stop

        End Select

        Return stKodSta3

    End Function

    ''' <summary>
    ''' Rebuilds the grid rows for one region: byREGI 0..3 picks EUR, AFR, ASI or AME, and
    ''' boDLE_KODY picks sorting by code (True) or by name (False).
    ''' </summary>
    Private Sub SubNaplnOptREGI(ByVal byREGI As Byte, ByVal boDLE_KODY As Boolean)

        Dim stREGI As String
        Dim lo1stKodSta3 As Long
        Dim lo1koPOC As Long

        Dim shPocetSloupcu As Short

        Dim stPom As String
        Dim stKodSta3 As String
        Dim stNazev As String

        stPom = ""

        stKodSta3 = ""

        stREGI = ""

        ' Does nothing until Load has finished copying the slots.
        If Not boFormLoaded Then Exit Sub

        Select Case byREGI

            Case 0

                stREGI = "EUR"

            Case 1

                stREGI = "AFR"

            Case 2

                stREGI = "ASI"

            Case 3

                stREGI = "AME"


            ' An unknown byREGI leaves stREGI empty, and InStr with an empty search string returns
            ' 1, so every country would be listed.
            Case Else

                If boVyvojProstr Then Stop

        End Select


        ' The table must exist before the With block reads it; it is erased at the end of this
        ' method.
        SubWcTabStatyINIT()

        With wcTabStaty

            ' The position argument for StringTo starts at byTabStatyPoc, that is 2; each pass
            ' reads code, name and region field from stHLEDstatesPOP in that order, with
            ' backslash, backslash and '#' as the separator arguments.
            lo1stKodSta3 = byTabStatyPoc

            Do
                stKodSta3 = StringTo(lo1stKodSta3, stHLEDstatesPOP, "\")
                ' An empty code ends the list.
                If stKodSta3 = "" Then Exit Do
                stNazev = StringTo(lo1stKodSta3, stHLEDstatesPOP, "\")
                stPom = StringTo(lo1stKodSta3, stHLEDstatesPOP, "#")

                ' Case-insensitive substring test, so a region field such as "eur" or "EUR ASI"
                ' matches stREGI "EUR"; a field naming several regions lists the country under
                ' each of them.
                If InStr(stPom, stREGI, CompareMethod.Text) > 0 Then

                    .AddSR()

                    ' Row index of the row just added: after the third AddSR CountSR is 3, so the
                    ' row is 2.
                    lo1koPOC = .CountSR() - 1

                    .SR(byTabStaty0stKodSta3, lo1koPOC) = stKodSta3

                    .SR(byTabStaty1stNazev, lo1koPOC) = stNazev


                End If

            Loop

            ' IIf chooses column 0 (code) when boDLE_KODY is True, else column 1 (name).
            .SortSR(IIf(boDLE_KODY, byTabStaty0stKodSta3, byTabStaty1stNazev), 0, -999)


            'vyprazdneni seznamu
            lstStaty = Nothing
            ' Each fill binds a new list, so the grid gets a different DataSource and shows only
            ' the current region.
            lstStaty = New List(Of clsRadek2xStr)

            '...pak naplnime a pripravime pro vypis
            For lo1stKodSta3 = 0 To .CountSR - 1

                ' The click handlers read Cells(0) as the code, so the first column generated from
                ' these rows must stay the code.
                lstStaty.Add(New clsRadek2xStr(.SR(byTabStaty0stKodSta3, lo1stKodSta3), .SR(byTabStaty1stNazev, lo1stKodSta3)))

            Next lo1stKodSta3

        End With


        Try
            ' ColumnCount tells whether the grid was already set up; a failed read counts as 0 and
            ' leads to the full setup branch.
            shPocetSloupcu = dgStaty.ColumnCount
        Catch ex As Exception
            shPocetSloupcu = 0
        End Try


        ' Later fills only rebind and relabel; the widths, colours and row height set on the first
        ' fill remain.
        If shPocetSloupcu > 0 Then

            With dgStaty

                'naplnim datovy zdroj z listu
                .DataSource = lstStaty


                ' Captions are set after binding, since binding is what creates the columns.
                .Columns(0).HeaderText = FceTextJA("Kód")
                .Columns(1).HeaderText = FceTextJA("Stát")

            End With

        Else

            With dgStaty

                ' Clears any columns so that those generated from lstStaty are the only ones;
                ' indexes 0 and 1 below rely on that.
                .ColumnCount = 0

                'naplnim datovy zdroj z listu
                .DataSource = lstStaty


                .Columns(0).HeaderText = FceTextJA("Kód")
                .Columns(1).HeaderText = FceTextJA("Stát")


                ' Fixed 17-pixel rows without auto sizing; the 24-pixel header height replaces the
                ' designer's 14.
                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
                .RowTemplate.MinimumHeight = 14
                .RowTemplate.Height = 17

                .ColumnHeadersVisible = True
                .ColumnHeadersHeight = 24

                .DefaultCellStyle.SelectionBackColor = Color.Aquamarine 'barva pozadi
                .DefaultCellStyle.SelectionForeColor = Color.Black 'barva pisma

                .Columns(0).Visible = True
                .Columns(0).Width = 50
                .Columns(0).DisplayIndex = 0
                .Columns(1).Visible = True
                .Columns(1).Width = 180
                .Columns(1).DisplayIndex = 1

            End With

        End If


        ' The table is no longer needed; the grid now reads lstStaty.
        SubWcTabStatyZRUS()


    End Sub


    ''' <summary>
    ''' CheckedChanged fires for the button losing the check as well as the one gaining it, so
    ''' switching region rebuilds the grid more than once.
    ''' </summary>
    Private Sub optREGIevropa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optREGIevropa.CheckedChanged

        SubNaplnOptREGI(0, optSORTkody.Checked)

    End Sub

    Private Sub optREGIafrika_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optREGIafrika.CheckedChanged

        SubNaplnOptREGI(1, optSORTkody.Checked)

    End Sub

    Private Sub optREGIasie_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optREGIasie.CheckedChanged

        SubNaplnOptREGI(2, optSORTkody.Checked)

    End Sub

    Private Sub optREGIamerika_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optREGIamerika.CheckedChanged

        SubNaplnOptREGI(3, optSORTkody.Checked)

    End Sub

    ''' <summary>
    ''' Only this sort button has a handler; because it also fires on being unchecked, switching
    ''' either way re-sorts, reading optSORTkody.Checked for the order and the checked region button
    ''' for the region.
    ''' </summary>
    Private Sub optSORTkody_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSORTkody.CheckedChanged

        If optREGIevropa.Checked Then
            SubNaplnOptREGI(0, optSORTkody.Checked)
        ElseIf optREGIafrika.Checked Then
            SubNaplnOptREGI(1, optSORTkody.Checked)
        ElseIf optREGIasie.Checked Then
            SubNaplnOptREGI(2, optSORTkody.Checked)
        Else
            SubNaplnOptREGI(3, optSORTkody.Checked)
        End If

    End Sub


    '*************
    '********************************************************************************************
	'
	'   REGIstat
	'
	'********************************************************************************************
	'*************

    Private Sub txtRegSta0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegSta0.Click

        ' Takes the code from column 0 of the grid's current row and puts it into slot 0,
        ' replacing what was there, unless the code already sits in any slot.
        stKodSta3pom = dgStaty.CurrentRow.Cells(0).Value
        If FceDuplic(stKodSta3pom) Then Exit Sub
        SubUlozRegSta(0, stKodSta3pom)
        ' Writes the same code to the main window's slot and repaints it, keeping both copies
        ' equal.
        frmMDIseznZapa.SubUlozRegStaSEZA(0, stKodSta3pom)
        frmMDIseznZapa.Refresh()

    End Sub

    ''' <summary>
    ''' Same as Click, then closes the dialog; the slot is already saved in the main window, so
    ''' closing loses nothing.
    ''' </summary>
    Private Sub txtRegSta0_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegSta0.DoubleClick

        stKodSta3pom = dgStaty.CurrentRow.Cells(0).Value
        If Not FceDuplic(stKodSta3pom) Then
            SubUlozRegSta(0, stKodSta3pom)
            frmMDIseznZapa.SubUlozRegStaSEZA(0, stKodSta3pom)
            frmMDIseznZapa.Refresh()
        End If
        Me.Close()

    End Sub


    ''' <summary>
    ''' The right button empties slot 0 here and in the main window, freeing it for SubDoubleClick.
    ''' </summary>
    Private Sub txtRegSta0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtRegSta0.MouseDown

        If e.Button = MouseButtons.Right Then

            SubUlozRegSta(0, "")
            frmMDIseznZapa.SubUlozRegStaSEZA(0, "")
            frmMDIseznZapa.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Slots 1 to 8 repeat the slot 0 handlers with their own index; a change to one set must be
    ''' made in all nine.
    ''' </summary>
    Private Sub txtRegSta1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegSta1.Click

        stKodSta3pom = dgStaty.CurrentRow.Cells(0).Value
        If FceDuplic(stKodSta3pom) Then Exit Sub
        SubUlozRegSta(1, stKodSta3pom)
        frmMDIseznZapa.SubUlozRegStaSEZA(1, stKodSta3pom)
        frmMDIseznZapa.Refresh()

    End Sub

    Private Sub txtRegSta1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegSta1.DoubleClick

        stKodSta3pom = dgStaty.CurrentRow.Cells(0).Value
        If Not FceDuplic(stKodSta3pom) Then
            SubUlozRegSta(1, stKodSta3pom)
            frmMDIseznZapa.SubUlozRegStaSEZA(1, stKodSta3pom)
            frmMDIseznZapa.Refresh()
        End If
        Me.Close()

    End Sub


    Private Sub txtRegSta1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtRegSta1.MouseDown

        If e.Button = MouseButtons.Right Then

            SubUlozRegSta(1, "")
            frmMDIseznZapa.SubUlozRegStaSEZA(1, "")
            frmMDIseznZapa.Refresh()
        End If

    End Sub


    Private Sub txtRegSta2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegSta2.Click

        stKodSta3pom = dgStaty.CurrentRow.Cells(0).Value
        If FceDuplic(stKodSta3pom) Then Exit Sub
        SubUlozRegSta(2, stKodSta3pom)
        frmMDIseznZapa.SubUlozRegStaSEZA(2, stKodSta3pom)
        frmMDIseznZapa.Refresh()

    End Sub

    Private Sub txtRegSta2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegSta2.DoubleClick

        stKodSta3pom = dgStaty.CurrentRow.Cells(0).Value
        If Not FceDuplic(stKodSta3pom) Then
            SubUlozRegSta(2, stKodSta3pom)
            frmMDIseznZapa.SubUlozRegStaSEZA(2, stKodSta3pom)
            frmMDIseznZapa.Refresh()
        End If
        Me.Close()

    End Sub

    Private Sub txtRegSta2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtRegSta2.MouseDown

        If e.Button = MouseButtons.Right Then

            SubUlozRegSta(2, "")
            frmMDIseznZapa.SubUlozRegStaSEZA(2, "")
            frmMDIseznZapa.Refresh()
        End If

    End Sub


    Private Sub txtRegSta3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegSta3.Click

        stKodSta3pom = dgStaty.CurrentRow.Cells(0).Value
        If FceDuplic(stKodSta3pom) Then Exit Sub
        SubUlozRegSta(3, stKodSta3pom)
        frmMDIseznZapa.SubUlozRegStaSEZA(3, stKodSta3pom)
        frmMDIseznZapa.Refresh()

    End Sub

    Private Sub txtRegSta3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegSta3.DoubleClick

        stKodSta3pom = dgStaty.CurrentRow.Cells(0).Value
        If Not FceDuplic(stKodSta3pom) Then
            SubUlozRegSta(3, stKodSta3pom)
            frmMDIseznZapa.SubUlozRegStaSEZA(3, stKodSta3pom)
            frmMDIseznZapa.Refresh()
        End If
        Me.Close()

    End Sub

    Private Sub txtRegSta3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtRegSta3.MouseDown

        If e.Button = MouseButtons.Right Then

            SubUlozRegSta(3, "")
            frmMDIseznZapa.SubUlozRegStaSEZA(3, "")
            frmMDIseznZapa.Refresh()
        End If

    End Sub

    Private Sub txtRegSta4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegSta4.Click

        stKodSta3pom = dgStaty.CurrentRow.Cells(0).Value
        If FceDuplic(stKodSta3pom) Then Exit Sub
        SubUlozRegSta(4, stKodSta3pom)
        frmMDIseznZapa.SubUlozRegStaSEZA(4, stKodSta3pom)
        frmMDIseznZapa.Refresh()
    End Sub

    Private Sub txtRegSta4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegSta4.DoubleClick

        stKodSta3pom = dgStaty.CurrentRow.Cells(0).Value
        If Not FceDuplic(stKodSta3pom) Then
            SubUlozRegSta(4, stKodSta3pom)
            frmMDIseznZapa.SubUlozRegStaSEZA(4, stKodSta3pom)
            frmMDIseznZapa.Refresh()
        End If
        Me.Close()

    End Sub

    Private Sub txtRegSta4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtRegSta4.MouseDown

        If e.Button = MouseButtons.Right Then

            SubUlozRegSta(4, "")
            frmMDIseznZapa.SubUlozRegStaSEZA(4, "")
            frmMDIseznZapa.Refresh()
        End If

    End Sub

    Private Sub txtRegSta5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegSta5.Click

        stKodSta3pom = dgStaty.CurrentRow.Cells(0).Value
        If FceDuplic(stKodSta3pom) Then Exit Sub
        SubUlozRegSta(5, stKodSta3pom)
        frmMDIseznZapa.SubUlozRegStaSEZA(5, stKodSta3pom)
        frmMDIseznZapa.Refresh()

    End Sub


    Private Sub txtRegSta5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegSta5.DoubleClick

        stKodSta3pom = dgStaty.CurrentRow.Cells(0).Value
        If Not FceDuplic(stKodSta3pom) Then
            SubUlozRegSta(5, stKodSta3pom)
            frmMDIseznZapa.SubUlozRegStaSEZA(5, stKodSta3pom)
            frmMDIseznZapa.Refresh()
        End If
        Me.Close()

    End Sub

    Private Sub txtRegSta5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtRegSta5.MouseDown

        If e.Button = MouseButtons.Right Then

            SubUlozRegSta(5, "")
            frmMDIseznZapa.SubUlozRegStaSEZA(5, "")
            frmMDIseznZapa.Refresh()
        End If

    End Sub

    Private Sub txtRegSta6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegSta6.Click

        stKodSta3pom = dgStaty.CurrentRow.Cells(0).Value
        If FceDuplic(stKodSta3pom) Then Exit Sub
        SubUlozRegSta(6, stKodSta3pom)
        frmMDIseznZapa.SubUlozRegStaSEZA(6, stKodSta3pom)
        frmMDIseznZapa.Refresh()

    End Sub


    Private Sub txtRegSta6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegSta6.DoubleClick

        stKodSta3pom = dgStaty.CurrentRow.Cells(0).Value
        If Not FceDuplic(stKodSta3pom) Then
            SubUlozRegSta(6, stKodSta3pom)
            frmMDIseznZapa.SubUlozRegStaSEZA(6, stKodSta3pom)
            frmMDIseznZapa.Refresh()
        End If
        Me.Close()

    End Sub

    Private Sub txtRegSta6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtRegSta6.MouseDown

        If e.Button = MouseButtons.Right Then

            SubUlozRegSta(6, "")
            frmMDIseznZapa.SubUlozRegStaSEZA(6, "")
            frmMDIseznZapa.Refresh()
        End If

    End Sub

    Private Sub txtRegSta7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegSta7.Click

        stKodSta3pom = dgStaty.CurrentRow.Cells(0).Value
        If FceDuplic(stKodSta3pom) Then Exit Sub
        SubUlozRegSta(7, stKodSta3pom)
        frmMDIseznZapa.SubUlozRegStaSEZA(7, stKodSta3pom)
        frmMDIseznZapa.Refresh()

    End Sub

    Private Sub txtRegSta7_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegSta7.DoubleClick

        stKodSta3pom = dgStaty.CurrentRow.Cells(0).Value
        If Not FceDuplic(stKodSta3pom) Then
            SubUlozRegSta(7, stKodSta3pom)
            frmMDIseznZapa.SubUlozRegStaSEZA(7, stKodSta3pom)
            frmMDIseznZapa.Refresh()
        End If
        Me.Close()

    End Sub

    Private Sub txtRegSta7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtRegSta7.MouseDown

        If e.Button = MouseButtons.Right Then

            SubUlozRegSta(7, "")
            frmMDIseznZapa.SubUlozRegStaSEZA(7, "")
            frmMDIseznZapa.Refresh()
        End If

    End Sub

    Private Sub txtRegSta8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegSta8.Click

        stKodSta3pom = dgStaty.CurrentRow.Cells(0).Value
        If FceDuplic(stKodSta3pom) Then Exit Sub
        SubUlozRegSta(8, stKodSta3pom)
        frmMDIseznZapa.SubUlozRegStaSEZA(8, stKodSta3pom)
        frmMDIseznZapa.Refresh()

    End Sub

    Private Sub txtRegSta8_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegSta8.DoubleClick

        stKodSta3pom = dgStaty.CurrentRow.Cells(0).Value
        If Not FceDuplic(stKodSta3pom) Then
            SubUlozRegSta(8, stKodSta3pom)
            frmMDIseznZapa.SubUlozRegStaSEZA(8, stKodSta3pom)
            frmMDIseznZapa.Refresh()
        End If
        Me.Close()

    End Sub

    Private Sub txtRegSta8_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtRegSta8.MouseDown

        If e.Button = MouseButtons.Right Then

            SubUlozRegSta(8, "")
            frmMDIseznZapa.SubUlozRegStaSEZA(8, "")
            frmMDIseznZapa.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Returns True when the code already sits in one of the nine slots, ignoring case: with "cze"
    ''' in slot 3 and "CZE" given, the loop exits on that slot with True.
    ''' </summary>
    Private Function FceDuplic(ByVal stKOD_STA3 As String) As Boolean

        Dim shPom As Short

        FceDuplic = True

        For shPom = 0 To 8

            If UCase(FceDejRegSta(shPom)) = stKOD_STA3.ToUpper Then Exit Function

        Next shPom

        FceDuplic = False

    End Function

    Private Sub dgStaty_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgStaty.CellDoubleClick

        ' Header clicks report RowIndex -1 and place nothing.
        If e.RowIndex < 0 Then Exit Sub
        stKodSta3pom = dgStaty.Rows(e.RowIndex).Cells(0).Value
        If FceDuplic(stKodSta3pom) Then Exit Sub
        SubDoubleClick(stKodSta3pom)

    End Sub

    ''' <summary>
    ''' A single click already places the code, so a following double click on the same row finds it
    ''' as a duplicate and stops.
    ''' </summary>
    Private Sub dgStaty_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgStaty.CellClick

        If e.RowIndex < 0 Then Exit Sub
        stKodSta3pom = dgStaty.Rows(e.RowIndex).Cells(0).Value
        If FceDuplic(stKodSta3pom) Then Exit Sub
        SubDoubleClick(stKodSta3pom)

    End Sub

    ''' <summary>
    ''' Continent labels place the continent code itself, such as "EUR", so a slot can hold a whole
    ''' region instead of one country.
    ''' </summary>
    Private Sub labEUR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles labEUR.Click

        stKodSta3pom = "EUR"
        If FceDuplic(stKodSta3pom) Then Exit Sub
        SubDoubleClick(stKodSta3pom)

    End Sub

    Private Sub labAFR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles labAFR.Click

        stKodSta3pom = "AFR"
        If FceDuplic(stKodSta3pom) Then Exit Sub
        SubDoubleClick(stKodSta3pom)
    End Sub

    Private Sub labASI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles labASI.Click

        stKodSta3pom = "ASI"
        If FceDuplic(stKodSta3pom) Then Exit Sub
        SubDoubleClick(stKodSta3pom)
    End Sub

    Private Sub labAME_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles labAME.Click

        stKodSta3pom = "AME"
        If FceDuplic(stKodSta3pom) Then Exit Sub
        SubDoubleClick(stKodSta3pom)
    End Sub


    ''' <summary>
    ''' Fills the first empty slot from 0 upward: with slots 0 and 1 filled and 2 empty, the code
    ''' goes to slot 2 and the search stops; with all nine filled nothing happens.
    ''' </summary>
    Private Sub SubDoubleClick(ByVal stKOD_STA3 As String)

        Dim shPom As Short

        For shPom = 0 To 8

            If FceDejRegSta(shPom) = "" Then

                ' Same write path as the slot Click handlers: text box, main window slot, repaint.
                SubUlozRegSta(shPom, stKodSta3pom)
                frmMDIseznZapa.SubUlozRegStaSEZA(shPom, stKodSta3pom)
                frmMDIseznZapa.Refresh()

                Exit Sub

            End If

        Next shPom

    End Sub

    ''' <summary>
    ''' Only closes; every slot change was already written to the main window when it happened.
    ''' </summary>
    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click

        Me.Close()

    End Sub
End Class
