Option Explicit On

Public Class frmMDIprepExch
    '_____________________________________________________________
    Public stVstupniParam_EXCH As String
    Public stVstupniSouborEXCH As String
    '_____________________________________________________________
    Private stTitlePrepExch As String

    ''' <summary>
    ''' Runs the same layout check as Move and Resize on every tick, so the form also adjusts when
    ''' the parent window changes size. The timer runs only between Load and FormClosed.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        SubMoveResize(False)
    End Sub
    Private Sub frmMDIprepExch_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        SubMoveResize(False)
    End Sub
    '__________________________________________________________________________________
    Private Sub frmMDIprepExch_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        SubMoveResize(False)
    End Sub
    '__________________________________________________________________________________
    Private Sub SubMoveResize(ByVal boINIT As Boolean)
        Dim iWidthDif, iHeightDif As Integer
        Dim stMSG0 As String
        Dim stHeightDif As String
        With frmMDIparent
            If Me.Left < 0 Then Me.Left = 0
            If Me.Top < 0 Then Me.Top = 0
            ' When the parent's boJen1Form is set, the method returns here. That skips all the
            ' fitting below, including the panel and grid heights, but the Left/Top clamps above
            ' still apply.
            If frmMDIparent.boJen1Form Then Exit Sub
            stMSG0 = "Wi=" & .Width & " MinWi=" & 275 & _
                     " He=" & .Height & " MinHe=" & 344
            If Me.WindowState = FormWindowState.Maximized Then
                ' 275 and 344 are the form's minimum width and height, and 1999 is its height cap.
                ' Example: for a parent of 1200x2100, this gives iWidthDif 905 and iHeightDif 37,
                ' so the form leaves Maximized with Height 1999 and Top 0.
                iWidthDif = .Width - 275 - 20
                iHeightDif = .Height - 1999 - 64
                If iWidthDif >= 0 And iHeightDif >= 0 Then
                    Me.WindowState = FormWindowState.Normal ' zmena vstupu z Maximized do Normal
                    Me.Height = 1999
                    Me.Top = 0
                End If
            ElseIf Me.WindowState = FormWindowState.Normal Then
                stMSG0 += "Me.Top=" & Me.Top & "Me.Left=" & Me.Left
                stHeightDif = Math.Min((Me.Height), 1999)
                ' A negative value means the form sticks out past the parent's right or bottom
                ' edge, after 20 px and 64 px margins. Example: parent width 800 and Left 600 give
                ' 800-295-600 = -95.
                iWidthDif = .Width - 275 - 20 - Me.Left
                iHeightDif = CInt(.Height - stHeightDif - 64 - Me.Top)
                If iWidthDif < 0 Or iHeightDif < 0 Then
                    If iWidthDif < 0 And Me.Left + iWidthDif >= 0 Then
                        ' In that example, Left becomes 505, so the form is moved left instead of
                        ' being shrunk.
                        Me.Left = Me.Left + iWidthDif
                        iWidthDif = 0 ' Left muze byt zaporny; na skutecne zapornou sirku si neposteskne !
                    End If
                    If iHeightDif < 0 And Me.Top + iHeightDif >= 0 Then
                        Dim iPULHeightnew, iZbytiHeight As Integer
                        iPULHeightnew = Me.Top
                        ' Example: parent height 700, Height 600 and Top 100 give iHeightDif -64.
                        ' Since 64 < 100, Top becomes 36 and nothing is shrunk.
                        If Math.Abs(iHeightDif) < iPULHeightnew Then
                            Me.Top = Me.Top + iHeightDif
                            iHeightDif = 0 ' Left muze byt zaporny a top v mezich
                        Else
                            Me.Top = 0
                            iHeightDif = iHeightDif + iPULHeightnew
                            ' This is how much height is left above the 344 minimum that a shrink
                            ' could use.
                            iZbytiHeight = Me.Height - 344
                            If iZbytiHeight > 0 AndAlso Math.Abs(iHeightDif) < iZbytiHeight Then
                                Me.Height = Me.Height + iHeightDif
                                iHeightDif = 0 ' Height se zmensila na min, ale co drive odcupla...
                            End If
                            iPULHeightnew = iPULHeightnew + iHeightDif
                        End If
                    End If
                    ' This applies a shortfall that iHeightDif still holds, as long as the form
                    ' stays taller than 33. When only the width was short, a positive iHeightDif
                    ' is left alone, so the form does not grow.
                    If iHeightDif < 0 And Math.Abs(iHeightDif) < (Me.Height - 33) Then ' rozsireni OK
                        Me.Height = Me.Height + iHeightDif
                        iHeightDif = 0 ' Me.Height je radu desitek a to zmenit muzu...
                    End If
                    ' If the form still cannot fit in the parent after moving and shrinking, it is
                    ' maximized.
                    If iWidthDif < 0 Or iHeightDif < 0 Then Me.WindowState = FormWindowState.Maximized
                ElseIf boINIT And iHeightDif > 0 Then
                    ' Only the first call from Load stretches the form into spare height. Example:
                    ' parent 900, Height 331 and Top 0 give 900-331-64 = 505, so Height becomes
                    ' 836.
                    Me.Height = Me.Height + iHeightDif
                End If
            End If
            ' rozmery komponent na FOMRu
            Panel1.Height = Me.Height - 36
            ' The grid follows the form height with a fixed margin. At Height 836, the grid is 718
            ' tall.
            dg1hruby2cisteKurzy.Height = Me.Height - 118
        End With
    End Sub
    '__________________________________________________________________________________
    Private Sub frmMDIprepExch_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This stops the ticks so they no longer resize a form that has closed.
        Timer1.Enabled = False
    End Sub
    Private Sub frmMDIprepExch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        Me.ShowIcon = False
        ' natvrdo rozmery formu BEZ Shown pri resizingu male / velke okno
        SubMoveResize(True)

        '' ted jine pevne hodnoty...
        stTitlePrepExch = "EXCH : " & FceTextJA("Kurzy") & " " & FceTextJA("Sázkařské burzy")
        labJineProc.Text = FceTextJA("( jiné % možno vepsat )")
        labProcKomis.Text = FceTextJA("Procento komisních poplatků")
        butShow.Text = FceTextJA("Zobrazit kurzy")
        ' The default uses a comma decimal, like the combo's list items.
        cmbProcKomis.Text = "5,00"

    End Sub
    '__________________________________________________________________________________
    Private Sub frmMDIprepExch_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim stPomoc As String
        Dim dsDSV As Single
        ' The start-up parameter is expected as "EXCH_" plus a percentage. Mid from character 6
        ' drops those five characters without checking them, so "EXCH_4,20" becomes "4,20".
        If stVstupniParam_EXCH <> "" Then
            cmbProcKomis.Text = Mid(stVstupniParam_EXCH, 6) ' zacina "EXCH_"
            ' An empty or unparsable value shows the correct format, and then End terminates the
            ' whole application, not just this form.
            If Trim(cmbProcKomis.Text) = "" OrElse Not FceSingleTryParseOK(cmbProcKomis.Text, dsDSV, 0) Then
                stPomoc = FceTextJA("VSTUPNÍ PARAMETR") & " ( " & stVstupniParam_EXCH & " ) " _
                          & FceTextJA("JE NESPRÁVNÝ !!!") _
                          & vbNewLine & FceTextJA("SPRÁVNÉ ZADÁNÍ") & " : EXCH_N.NN     ... (N.NN = " & FceTextJA("Procento komisních poplatků") & ")"
                MsgBox(stPomoc, vbCritical, stTitlePrepExch)
                End
            Else ' fasadovy popis aplikace 
                Me.WindowState = FormWindowState.Maximized
                Me.StartPosition = FormStartPosition.CenterScreen
                ' A valid parameter builds the table at once, without the user pressing the
                ' button.
                SubButShow_Click()
            End If
        End If
    End Sub
    Private Sub cmbProcKomis_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbProcKomis.Validating
        Dim dsDSV As Double
        If Not FceDoubleTryParseOK(cmbProcKomis.Text, dsDSV, 0) Then
            e.Cancel = True
            MsgBox(FceTextJA("Nesprávná hodnota") & " !!!", vbCritical, stTitlePrepExch)
        End If
    End Sub
    Private Sub butShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butShow.Click
        SubButShow_Click()
    End Sub
    ''' <summary>
    ''' Builds the three-column table: for each gross price, the net back odds and net lay odds
    ''' after the commission in the combo box.
    ''' </summary>
    Private Sub SubButShow_Click()
        Dim stKomis As String
        stKomis = cmbProcKomis.Text
        Dim dsKOMIS As Single
        If Not FceSingleTryParseOK(stKomis, dsKOMIS, 0) Then
            MsgBox(FceTextJA("Nesprávná hodnota") & " !!!", vbCritical, stTitlePrepExch)
            cmbProcKomis.Focus()
            ' On a bad percentage, no table is built and focus returns to the combo box so it can
            ' be corrected.
            Exit Sub
        End If

        Dim olstOutput As List(Of clsRadek3xStr)
        olstOutput = New List(Of clsRadek3xStr)
        Dim dsHruby As Single = 1
        ' Each call to FceDejVysKurzBEFA supplies the next dsHruby, starting after 1. The loop
        ' ends only when a returned value passes 1000.
        While dsHruby < 1000
            dsHruby = FceDejVysKurzBEFA(dsHruby)
            ' A gross price of exactly 1000 still gets a row, but anything above it does not.
            If dsHruby > 1000 Then Exit While

            Dim stCislo5CiBAC As String = FceNumToStr4N(FceHrBACtoCiBAC(dsHruby, dsKOMIS))

            Dim stCislo4hruby As String = FceNumToStr3N(dsHruby)

            Dim stCislo5CiLAY As String = FceNumToStr4N(FceHrBACtoCiLAY(dsHruby, dsKOMIS))


            ' The constructor takes the arguments in the order back, gross, lay. The Columns(0..2)
            ' setup below relies on the grid producing its columns in that order.
            olstOutput.Add(New clsRadek3xStr(stCislo5CiBAC, stCislo4hruby, stCislo5CiLAY))

        End While
        With dg1hruby2cisteKurzy
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None ' rychlejsi nez ...AllCells
            .RowTemplate.MinimumHeight = 14
            .RowTemplate.Height = 17
            .ColumnHeadersVisible = True
            .ColumnHeadersHeight = 24
            .DefaultCellStyle.SelectionBackColor = Color.Aquamarine
            .DefaultCellStyle.SelectionForeColor = Color.Black
            .RowHeadersVisible = False ' W poulu pedcicka s oznaecenim dle pro aktualni bunku.
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            ' Binding the list makes the grid generate one column per public property of
            ' clsRadek3xStr. This replaces any table from an earlier click.
            .DataSource = olstOutput
            ' This clears the selection so no cell looks selected right after binding.
            .ClearSelection()


            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(0).DefaultCellStyle.BackColor = Color.White
            .Columns(0).Visible = True
            .Columns(0).Width = 71
            .Columns(0).DisplayIndex = 0
            ' Non-breaking spaces keep the translated words together, so the header can wrap only
            ' before "BAC".
            .Columns(0).HeaderText = Replace(FceTextJA("Čistý kurz"), " ", Chr(160)) & " BAC"

            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(1).DefaultCellStyle.BackColor = Color.Aquamarine
            .Columns(1).Visible = True
            .Columns(1).Width = 71
            .Columns(1).DisplayIndex = 1
            .Columns(1).HeaderText = FceTextJA("Kurz HRUBÝ")

            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(2).DefaultCellStyle.BackColor = Color.White
            .Columns(2).Visible = True
            .Columns(2).Width = 71
            .Columns(2).DisplayIndex = 2
            .Columns(2).HeaderText = Replace(FceTextJA("Čistý kurz"), " ", Chr(160)) & " LAY"

            .Refresh()
        End With
    End Sub '

End Class
