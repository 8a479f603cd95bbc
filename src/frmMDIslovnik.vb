Option Strict Off

Imports System.Timers
Imports System.Drawing

''' <summary>
''' Builds three sorted term lists from wcSlovnikBase on Load and binds them to the language grids.
''' A click fills the lower panel with the chosen entry and the entries related to it. The grid
''' index 0, 1 or 2 ties each grid to arJazyky, to SubClearSelection and to the highlighted cell in
''' the lower grids.
''' </summary>
Public Class frmMDIslovnik

    Public stVstupniParam_DICT As String
    Public stVstupniSouborDICT As String

    Private stTitleSlovnik As String

    ''' <summary>
    ''' Each list holds one row per displayed text plus its entry id, and is bound to one language
    ''' grid. An entry with several comma-separated texts appears once for each text.
    ''' </summary>
    Private lstJazykEN = New List(Of clsRadekStrLong)
    Private lstJazykDE = New List(Of clsRadekStrLong)
    Private lstJazykCZ = New List(Of clsRadekStrLong)

    ''' <summary>
    ''' Language shown by each grid index: 0 is always EN. Load sets 1 and 2 to DE and CZ in an
    ''' order that depends on enJazykAkt.
    ''' </summary>
    Private arJazyky(2) As String

    ''' <summary>
    ''' Base rows whose priority is above this value are left out of the three lists. Related
    ''' entries are not filtered by it.
    ''' </summary>
    Private inPrioMax As Integer = 5

    ''' <summary>
    ''' Id of the entry last clicked in any language grid, read from the hidden second column.
    ''' </summary>
    Private stIdAutVolba As String

    ''' <summary>
    ''' Timer1 ticks every 10 ms from Load until FormClosed. Placement is therefore re-checked even
    ''' when only the parent changes size and this form raises no Move or Resize.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        SubMoveResize(False)
    End Sub

    Private Sub frmMDIslovnik_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        SubMoveResize(False)
    End Sub

    Private Sub frmMDIslovnik_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        SubMoveResize(False)
    End Sub

    ''' <summary>
    ''' Keeps the form inside frmMDIparent. It treats 1021 and 688 as the minimum width and height,
    ''' takes 20 and 64 off the parent's size as margins, and counts any height above 1999 as 1999.
    ''' If moving or shrinking is not enough, the form maximizes. A maximized form is restored once
    ''' a 1999-tall form fits. boINIT lets the first call also grow the form into spare height.
    ''' </summary>
    Private Sub SubMoveResize(ByVal boINIT As Boolean)
        Dim inRozdX, inRozdY As Integer
        Dim stTEXTform, stROZDy As String
        Dim inVELKofFORM, inPOSofFORM As Integer
        Dim frmMDIparentBase As frmMDIparent

        frmMDIparentBase = frmMDIparent

        ' Clamping runs before the early exit below, so it applies in every case.
        If Me.Left < 0 Then
            Me.Left = 0
        End If

        If Me.Top < 0 Then
            Me.Top = 0
        End If

        ' When boJen1Form is set, neither the fitting nor the panel heights below are applied.
        If frmMDIparent.boJen1Form Then
            Exit Sub
        End If

        stTEXTform = "Wi=" & frmMDIparentBase.Width & " MinWi=" & 1021 & _
                                    " He=" & frmMDIparentBase.Height & " MinHe=" & 688

        If Me.WindowState = FormWindowState.Maximized Then

            inRozdX = frmMDIparentBase.Width - 1021 - 20
            inRozdY = frmMDIparentBase.Height - 1999 - 64

            If inRozdX >= 0 And inRozdY >= 0 Then
                Me.WindowState = FormWindowState.Normal
                Me.Height = 1999
                Me.Top = 0
            End If

        ElseIf Me.WindowState = FormWindowState.Normal Then

            ' stROZDy is a String holding the capped height; Option Strict Off lets it join the
            ' arithmetic below.
            stROZDy = Math.Min(Me.Height, 1999)

            ' Negative values are the overflow past the parent's right and bottom edges. Example:
            ' a parent 1200 wide with Left 200 gives -41, and since 200 - 41 is not negative, Left
            ' becomes 159.
            inRozdX = frmMDIparentBase.Width - 1021 - 20 - Me.Left
            inRozdY = frmMDIparentBase.Height - stROZDy - 64 - Me.Top

            If inRozdX < 0 Or inRozdY < 0 Then

                If inRozdX < 0 And Me.Left + inRozdX >= 0 Then
                    Me.Left = Me.Left + inRozdX
                    inRozdX = 0
                End If

                ' Bottom overflow is removed first by moving up. Example: a parent 800 high, a
                ' form 700 high and Top 100 give -64, and 64 < 100, so Top becomes 36. The Else
                ' branch is reached only when the overflow equals Top exactly.
                If inRozdY < 0 And Me.Top + inRozdY >= 0 Then
                    inPOSofFORM = Me.Top
                    If Math.Abs(inRozdY) < inPOSofFORM Then
                        Me.Top = Me.Top + inRozdY
                        inRozdY = 0
                    Else
                        Me.Top = 0
                        inRozdY = inRozdY + inPOSofFORM
                        inVELKofFORM = Me.Height - 688
                        If inVELKofFORM > 0 AndAlso Math.Abs(inRozdY) < inVELKofFORM Then
                            Me.Height = Me.Height + inRozdY
                            inRozdY = 0
                        End If
                        inPOSofFORM = inPOSofFORM + inRozdY
                    End If
                End If

                ' Any remaining bottom overflow is taken from the height while the form stays
                ' taller than 651. Example: a parent 750 high, a form 700 high and Top 30 give
                ' -44. Moving up would pass 0, but 44 < 49, so the height becomes 656.
                If inRozdY < 0 And Math.Abs(inRozdY) < Me.Height - 651 Then
                    Me.Height = Me.Height + inRozdY
                    inRozdY = 0
                End If

                ' Overflow left after moving and shrinking maximizes the form, which sends later
                ' calls through the Maximized branch.
                If inRozdX < 0 Or inRozdY < 0 Then
                    Me.WindowState = FormWindowState.Maximized
                End If

            ElseIf boINIT And inRozdY > 0 Then
                ' Only on the first call from Load, spare room below the form is added to its
                ' height.
                Me.Height = Me.Height + inRozdY
            End If
        End If

        ' Panels and grids follow the form height, with 690 as the base. At 690 the designer sizes
        ' remain; at 790, panLev becomes 752, dgJazykStr becomes 523 and panStrDol moves to Top
        ' 537.
        panLev.Height = 652 + (Me.Height - 690)
        dgJazykPrv.Height = 637 + (Me.Height - 690)
        panPra.Height = panLev.Height
        dgJazykPos.Height = dgJazykPrv.Height

        panStrHor.Height = 437 + (Me.Height - 690)
        dgJazykStr.Height = 423 + (Me.Height - 690)

        panStrDol.Top = 437 + (Me.Height - 690)

        frmMDIparentBase = Nothing

    End Sub

    Private Sub frmMDIslovnik_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stops the ticks that would keep calling SubMoveResize after closing.
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Clears every language grid except the given index (0 dgJazykPrv, 1 dgJazykStr, 2
    ''' dgJazykPos). Passing -1 clears all three.
    ''' </summary>
    Private Sub SubClearSelection(ByVal in_DataGridJAZYK As Integer)

        If in_DataGridJAZYK <> 0 Then
            dgJazykPrv.ClearSelection()
        End If

        If in_DataGridJAZYK <> 1 Then
            dgJazykStr.ClearSelection()
        End If

        If in_DataGridJAZYK <> 2 Then
            dgJazykPos.ClearSelection()
        End If

    End Sub

    Private Sub frmMDIslovnik_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim inPRIO As Integer
        Dim loRAD_BASE, loRAD_WORK, loKEY As Long
        Dim stPRIO, stKLIC, stPOL, stKLIC_SUM, stPOL_SUM As String

        Timer1.Enabled = True

        Me.ShowIcon = False

        SubMoveResize(True)

        Me.Text = "DICT : " & FceTextJA("Slovník pojmů") & " - " & FceTextJA("Sázení") & " / " & FceTextJA("Sport")

        stTitleSlovnik = "DICT : " & FceStr1charToUp(FceTextJA("Slovník"))

        labSouvisejici.Text = FceTextJA("Související položky") & " :"

        ' With CZ active, the middle grid is German and the right grid Czech; otherwise the two
        ' are swapped. This array, jaz2/jaz3 and the DataSource choices below must keep the same
        ' order.
        arJazyky(0) = "EN"
        If enJazykAkt = enJazyk.enJazykCZ Then
            arJazyky(1) = "DE"
            arJazyky(2) = "CZ"
        Else
            arJazyky(1) = "CZ"
            arJazyky(2) = "DE"
        End If

        panStrDol.BorderStyle = BorderStyle.None

        SubCreateFillSlovnikBase()

        ' Scratch table reused by each pass below and by the related-entry search. Column 0 holds
        ' the entry id and column 1 the text.
        wcSlovnikWork = New wc_PoleSR
        wcSlovnikWork.InitSR(2, 100, 10)

        With wcSlovnikBase

            For loRAD_BASE = 0 To .CountSR - 1

                ' Base column 1 is the priority. Option Strict Off converts it to Integer, so a
                ' non-numeric value throws here.
                stPRIO = .Hodnota(1, loRAD_BASE)
                inPRIO = stPRIO

                If inPRIO <= inPrioMax Then

                    ' English pass. SubRozdKlic_AddToWork splits column 4 and uses column 3 only
                    ' when column 4 is empty.
                    stKLIC_SUM = .Hodnota(3, loRAD_BASE)
                    stPOL_SUM = .Hodnota(4, loRAD_BASE)

                    SubRozdKlic_AddToWork(loRAD_BASE, stKLIC_SUM, stPOL_SUM, False)

                End If

            Next

        End With

        With wcSlovnikWork

            ' Sorting gives the grid its order. Each work row becomes a display text plus the id
            ' converted to Long.
            .SortSR(1, 0, -999)

            For loRAD_WORK = 0 To .CountSR - 1

                stKLIC = .Hodnota(1, loRAD_WORK)
                stPOL = .Hodnota(0, loRAD_WORK)

                loKEY = stPOL

                lstJazykEN.Add(New clsRadekStrLong(stKLIC, loKEY))

            Next

        End With

        '-----------------------------------------------------------------------

        wcSlovnikWork.InitSR(2, 100, 10)

        With wcSlovnikBase

            For loRAD_BASE = 0 To .CountSR - 1

                stPRIO = .Hodnota(1, loRAD_BASE)
                inPRIO = stPRIO

                If inPRIO <= inPrioMax Then

                    ' German pass uses columns 5 and 6 and passes True, so leading articles move
                    ' to the end.
                    stKLIC_SUM = .Hodnota(5, loRAD_BASE)
                    stPOL_SUM = .Hodnota(6, loRAD_BASE)

                    SubRozdKlic_AddToWork(loRAD_BASE, stKLIC_SUM, stPOL_SUM, True)

                End If

            Next

        End With

        With wcSlovnikWork

            .SortSR(1, 0, -999)

            For loRAD_WORK = 0 To .CountSR - 1

                stKLIC = .Hodnota(1, loRAD_WORK)
                stPOL = .Hodnota(0, loRAD_WORK)

                loKEY = stPOL

                lstJazykDE.Add(New clsRadekStrLong(stKLIC, loKEY))

            Next

        End With

        '-----------------------------------------------------------------------

        wcSlovnikWork.InitSR(2, 100, 10)

        With wcSlovnikBase

            For loRAD_BASE = 0 To .CountSR - 1

                stPRIO = .Hodnota(1, loRAD_BASE)
                inPRIO = stPRIO

                If inPRIO <= inPrioMax Then

                    ' Czech pass uses columns 7 and 8.
                    stKLIC_SUM = .Hodnota(7, loRAD_BASE)
                    stPOL_SUM = .Hodnota(8, loRAD_BASE)

                    SubRozdKlic_AddToWork(loRAD_BASE, stKLIC_SUM, stPOL_SUM, False)

                End If

            Next

        End With

        With wcSlovnikWork

            .SortSR(1, 0, -999)

            For loRAD_WORK = 0 To .CountSR - 1

                stKLIC = .Hodnota(1, loRAD_WORK)
                stPOL = .Hodnota(0, loRAD_WORK)

                loKEY = stPOL

                lstJazykCZ.Add(New clsRadekStrLong(stKLIC, loKEY))

            Next

        End With

        '-----------------------------------------------------------------------

        With dgJazykPrv
            ' Existing columns are dropped so the bound list creates its own. SubDokonciDgJazyk
            ' then treats column 0 as the text and column 1 as the id.
            .ColumnCount = 0
            .DataSource = lstJazykEN
            .Columns(0).HeaderText = FceTextJA("Anglicky")
        End With

        SubDokonciDgJazyk(dgJazykPrv)

        '-----------------------------------------------------------------------

        With dgJazykStr
            .ColumnCount = 0

            If enJazykAkt = enJazyk.enJazykCZ Then
                .DataSource = lstJazykDE
                .Columns(0).HeaderText = FceTextJA("Německy")
            Else
                .DataSource = lstJazykCZ
                .Columns(0).HeaderText = FceTextJA("Česky")
            End If

        End With

        SubDokonciDgJazyk(dgJazykStr)

        '-----------------------------------------------------------------------

        With dgJazykPos
            .ColumnCount = 0
            If enJazykAkt = enJazyk.enJazykCZ Then
                .DataSource = lstJazykCZ
                .Columns(0).HeaderText = FceTextJA("Česky")
            Else
                .DataSource = lstJazykDE
                .Columns(0).HeaderText = FceTextJA("Německy")
            End If
        End With

        SubDokonciDgJazyk(dgJazykPos)

    End Sub

    ''' <summary>
    ''' Only the text column is shown. The id column stays hidden, but the CellClick handlers still
    ''' read it.
    ''' </summary>
    Private Sub SubDokonciDgJazyk(ByVal dgJAZYK As DataGridView)
        Const inSirFora = 24

        With dgJAZYK

            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            .RowTemplate.MinimumHeight = 14
            .RowTemplate.Height = 17

            .ColumnHeadersVisible = True
            .ColumnHeadersHeight = inSirFora

            .DefaultCellStyle.SelectionBackColor = Color.Aquamarine
            .DefaultCellStyle.SelectionForeColor = Color.Black

            .Columns(0).Visible = True
            .Columns(0).Width = 167
            .Columns(0).DisplayIndex = 1

            .Columns(1).Visible = False
            .Columns(1).Width = 20
            .Columns(1).DisplayIndex = 0

        End With

    End Sub

    Private Sub frmMDIslovnik_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' The grids preselect a cell after binding. Clearing all three once the form is shown
        ' leaves no term looking chosen.
        SubClearSelection(-1)
    End Sub

    ''' <summary>
    ''' Appends one work row per comma-separated text of base row loRad_IN, each carrying the id
    ''' from base column 0. The texts come from stKlice_SUM, or from stPol_SUM when stKlice_SUM is
    ''' empty.
    ''' </summary>
    Private Sub SubRozdKlic_AddToWork(ByVal loRad_IN As Long, ByVal stPol_SUM As String, _
                                      ByVal stKlice_SUM As String, ByVal boDERDIEDAS As Boolean)

        Dim inIND_ZARADKA As Integer
        Dim loIDaut, loRAD_WORK As Long
        Dim stIDaut, stTEXT_SUM, stTEXT_RAZ As String

        stIDaut = wcSlovnikBase.Hodnota(0, loRad_IN)
        loIDaut = stIDaut

        stTEXT_SUM = stKlice_SUM

        If stTEXT_SUM = "" Then
            stTEXT_SUM = stPol_SUM
        End If

        While stTEXT_SUM <> ""

            inIND_ZARADKA = InStr(stTEXT_SUM, ",")

            If inIND_ZARADKA = 0 Then
                stTEXT_RAZ = Trim(stTEXT_SUM)
                stTEXT_SUM = ""
            Else
                stTEXT_RAZ = Trim(Mid(stTEXT_SUM, 1, inIND_ZARADKA - 1))
                stTEXT_SUM = Trim(Mid(stTEXT_SUM, inIND_ZARADKA + 1))
            End If

            ' Quotes are removed, and a piece made only of question marks and spaces is dropped.
            ' Example: "der Wettschein, Quote" with boDERDIEDAS gives the two rows "Wettschein
            ' (der)" and "Quote".
            stTEXT_RAZ = Replace(stTEXT_RAZ, Chr(34), "")

            If Trim(Replace(stTEXT_RAZ, "?", "")) = "" Then
                stTEXT_RAZ = ""
            End If

            If stTEXT_RAZ <> "" Then

                ' Compares the first three characters case-insensitively. The article moves into
                ' brackets at the end, so sorting goes by the noun.
                If boDERDIEDAS Then
                    If UCase(Mid(stTEXT_RAZ, 1, 3)) = "DER" Then stTEXT_RAZ = Trim(Mid(stTEXT_RAZ, 4)) & " (der)"
                    If UCase(Mid(stTEXT_RAZ, 1, 3)) = "DIE" Then stTEXT_RAZ = Trim(Mid(stTEXT_RAZ, 4)) & " (die)"
                    If UCase(Mid(stTEXT_RAZ, 1, 3)) = "DAS" Then stTEXT_RAZ = Trim(Mid(stTEXT_RAZ, 4)) & " (das)"
                End If

                wcSlovnikWork.AddSR()
                loRAD_WORK = wcSlovnikWork.CountSR - 1

                wcSlovnikWork.Hodnota(0, loRAD_WORK) = loIDaut
                wcSlovnikWork.Hodnota(1, loRAD_WORK) = stTEXT_RAZ

            End If

        End While

    End Sub

    ''' <summary>
    ''' A negative row index is the header and is ignored. ColumnIndex + 1 is the hidden id column,
    ''' because only column 0 can be clicked.
    ''' </summary>
    Private Sub dgJazykPrv_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgJazykPrv.CellClick

        If e.RowIndex < 0 Then Exit Sub

        SubClearSelection(0)

        stIdAutVolba = dgJazykPrv.Rows(e.RowIndex).Cells(e.ColumnIndex + 1).Value

        SubZobrZvolenaPolSlovniku(stIdAutVolba, 0)

    End Sub

    Private Sub dgJazykStr_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgJazykStr.CellClick

        If e.RowIndex < 0 Then Exit Sub

        SubClearSelection(1)

        stIdAutVolba = dgJazykStr.Rows(e.RowIndex).Cells(e.ColumnIndex + 1).Value

        SubZobrZvolenaPolSlovniku(stIdAutVolba, 1)

    End Sub

    Private Sub dgJazykPos_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgJazykPos.CellClick

        If e.RowIndex < 0 Then Exit Sub

        SubClearSelection(2)

        stIdAutVolba = dgJazykPos.Rows(e.RowIndex).Cells(e.ColumnIndex + 1).Value

        SubZobrZvolenaPolSlovniku(stIdAutVolba, 2)
    End Sub

    ''' <summary>
    ''' Shows the entry with the given id in dgPolozkaAkt as one row of three texts. It then lists
    ''' every other entry sharing a group from base column 2. inDG_VOLBA chooses the highlighted
    ''' cell and the language that orders the related list.
    ''' </summary>
    Private Sub SubZobrZvolenaPolSlovniku(ByVal stIdAut_VOLBA As String, ByVal inDG_VOLBA As Integer)
        Dim inSIR, inSOUV_POS As Integer
        Dim loRAD_BASE, loRAD_WORK, loIND_Id_PRED As Long
        Dim stSOUV_NUM, stIdAut, stSOUV_SKUP As String
        Dim lstRadkyAktPol = New List(Of clsRadekJazALL)
        Dim lstRadkySouvPol
        Dim jaz1, jaz2, jaz3 As Byte
        Dim RAD_GRID As DataGridViewRow

        ' Base text columns in display order: English, then German and Czech in the same order as
        ' the grids.
        jaz1 = 3
        If enJazykAkt = enJazyk.enJazykCZ Then
            jaz2 = 5
            jaz3 = 7
        Else
            jaz2 = 7
            jaz3 = 5
        End If

        With wcSlovnikBase

            stSOUV_NUM = ""

            loIND_Id_PRED = .FindSR(0, stIdAut_VOLBA)

            ' A missing id shows a critical (16) message box and leaves stSOUV_NUM empty, so no
            ' related entries are collected.
            If loIND_Id_PRED < 0 Then
                MsgBox(FceTextJA("Zvolená položka nebyla nalezena !!!"), 16, stTitleSlovnik)
            Else
                lstRadkyAktPol.Add(New clsRadekJazALL(.Hodnota(jaz1, loIND_Id_PRED), .Hodnota(jaz2, loIND_Id_PRED), .Hodnota(jaz3, loIND_Id_PRED)))
                stSOUV_NUM = .Hodnota(2, loIND_Id_PRED)
            End If

        End With

        With dgPolozkaAkt
            .DataSource = lstRadkyAktPol
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            .RowTemplate.MinimumHeight = 14
            ' The single row fills the full 47-pixel height. Each column gets a third of the width
            ' minus one; 592 / 3 - 1 rounds to 196.
            .RowTemplate.Height = .Size.Height
            .ColumnHeadersVisible = False
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.SelectionBackColor = Color.Aquamarine
            .DefaultCellStyle.SelectionForeColor = Color.Black

            inSIR = .Width / 3 - 1

            .RowHeadersVisible = False

            .Columns(0).Visible = True
            .Columns(0).Width = inSIR
            .Columns(0).DisplayIndex = 0
            .Columns(0).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(1).Visible = True
            .Columns(1).Width = inSIR
            .Columns(1).DisplayIndex = 1
            .Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(2).Visible = True
            .Columns(2).Width = inSIR
            .Columns(2).DisplayIndex = 2
            .Columns(2).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ClearSelection()

            .Rows(0).Cells(inDG_VOLBA).Selected = True

        End With

        lstRadkySouvPol = New List(Of clsRadekJazALL)

        ' Reset here because SubZpracSouvSkup1 checks this table to skip entries it already added.
        wcSlovnikWork.InitSR(2, 100, 10)

        While stSOUV_NUM <> ""

            inSOUV_POS = InStr(stSOUV_NUM, ",")

            If inSOUV_POS = 0 Then
                stSOUV_SKUP = Trim(stSOUV_NUM)
                stSOUV_NUM = ""
            Else
                stSOUV_SKUP = Trim(Mid(stSOUV_NUM, 1, inSOUV_POS - 1))
                stSOUV_NUM = Trim(Mid(stSOUV_NUM, inSOUV_POS + 1))
            End If

            If stSOUV_SKUP <> "" Then

                SubZpracSouvSkup1(stSOUV_SKUP, stIdAut_VOLBA, inDG_VOLBA)

            End If

        End While

        With wcSlovnikWork

            ' Orders the rows by the sort text SubZpracSouvSkup1 built. Each id is then looked up
            ' in the base table for all three texts; an id not found there is skipped.
            .SortSR(1, 0, -999)

            For loRAD_WORK = 0 To .CountSR - 1

                stIdAut = .Hodnota(0, loRAD_WORK)
                loRAD_BASE = wcSlovnikBase.FindSR(0, stIdAut)

                If loRAD_BASE >= 0 Then
                    lstRadkySouvPol.Add(New clsRadekJazALL(wcSlovnikBase.Hodnota(jaz1, loRAD_BASE), wcSlovnikBase.Hodnota(jaz2, loRAD_BASE), wcSlovnikBase.Hodnota(jaz3, loRAD_BASE)))
                End If

            Next

        End With

        '-----------------------------------------------------------------------------------------------

        With dgPolozkySouvisejici
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            .RowTemplate.MinimumHeight = 14
            .RowTemplate.Height = 30
            .ColumnHeadersVisible = False
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.SelectionBackColor = Color.Aquamarine
            .DefaultCellStyle.SelectionForeColor = Color.Black
            .DataSource = lstRadkySouvPol

            ' 22 pixels are kept out of the width before splitting into three; with a width of
            ' 592, each column is 190.
            inSIR = (.Width - 22) / 3

            .RowHeadersVisible = False

            .Columns(0).Visible = True
            .Columns(0).Width = inSIR
            .Columns(0).DisplayIndex = 0
            .Columns(0).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(1).Visible = True
            .Columns(1).Width = inSIR
            .Columns(1).DisplayIndex = 1
            .Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(2).Visible = True
            .Columns(2).Width = inSIR
            .Columns(2).DisplayIndex = 2
            .Columns(2).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ClearSelection()

            ' Marks the clicked grid's language in every related row.
            For Each RAD_GRID In .Rows
                RAD_GRID.Cells(inDG_VOLBA).Selected = True
            Next

        End With

    End Sub

    ''' <summary>
    ''' Adds each base entry, other than the chosen one or one already present, whose group list
    ''' holds stSOUV_SKUP as a whole comma-delimited token, ignoring case. Example: "a1" becomes
    ''' ",A1,", which matches ",B2,A1," but not ",A12,".
    ''' </summary>
    Private Sub SubZpracSouvSkup1(ByVal stSOUV_SKUP As String, ByVal stIdAut_VOLBA As String, _
                                 ByVal inDG_VOLBA As Integer)
        Dim loRAD_BASE, loRAD_WORK_NOVA As Long
        Dim stIdAut_RAD, stALEB_RAD, stSKUP_PORADI, stRAD_JAZYK As String

        stSKUP_PORADI = "," & UCase(stSOUV_SKUP) & ","

        With wcSlovnikBase

            For loRAD_BASE = 0 To .CountSR - 1
                stIdAut_RAD = .Hodnota(0, loRAD_BASE)

                If stIdAut_RAD <> stIdAut_VOLBA Then

                    stALEB_RAD = UCase("," & Trim(.Hodnota(2, loRAD_BASE)) & ",")

                    If InStr(stALEB_RAD, stSKUP_PORADI) > 0 And wcSlovnikWork.FindSR(0, stIdAut_RAD) < 0 Then

                        wcSlovnikWork.AddSR()
                        loRAD_WORK_NOVA = wcSlovnikWork.CountSR - 1
                        wcSlovnikWork.Hodnota(0, loRAD_WORK_NOVA) = stIdAut_RAD

                        ' The sort text is the group, a comma, the priority and then the term in
                        ' the clicked grid's language, e.g. "A1,3Quote". Related entries therefore
                        ' group together, ordered by priority text and then by term.
                        stRAD_JAZYK = Mid(stSKUP_PORADI, 2) & .Hodnota(1, loRAD_BASE)

                        Select Case arJazyky(inDG_VOLBA)
                            Case "EN" : stRAD_JAZYK = stRAD_JAZYK & .Hodnota(3, loRAD_BASE)
                            Case "DE" : stRAD_JAZYK = stRAD_JAZYK & .Hodnota(5, loRAD_BASE)
                            Case "CZ" : stRAD_JAZYK = stRAD_JAZYK & .Hodnota(7, loRAD_BASE)
                        End Select
                        wcSlovnikWork.Hodnota(1, loRAD_WORK_NOVA) = stRAD_JAZYK

                    End If

                End If
            Next

        End With

    End Sub

End Class
