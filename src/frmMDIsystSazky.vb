Option Explicit On

Imports System.Math

Public Class frmMDIsystSazky

    Public stVstupniParam_SYST As String
    Public stVstupniSouborSYST As String

    Private stTitleSystSazky As String

    Private inPocSazek As Integer
    Private inSazekNaTiketu As Integer
    Private inPocChyb1 As Integer


    Private Const inSazekNaTiketuMax As Integer = 24
    Private Const inPocSazekMax As Integer = 25


    ''' <summary>
    ''' Each tick repeats the placement check, so the window is re-fitted even when only its parent
    ''' changes size and this form raises no Move or Resize of its own.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        SubMoveResize()
    End Sub

    Private Sub frmMDIsystSazky_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        SubMoveResize()
    End Sub

    Private Sub frmMDIsystSazky_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        SubMoveResize()
    End Sub

    ''' <summary>
    ''' Keeps the form inside frmMDIparent's Width and Height, using 324 by 292 (the form's
    ''' MaximumSize) plus margins of 20 and 64. A Normal form that overflows is first shifted left
    ''' or up, then shrunk toward 292 high, and maximized only if it still does not fit. A Maximized
    ''' form is restored once the parent has room for it. The Left and Top clamp to 0 runs even when
    ''' boJen1Form makes the method exit early.
    ''' </summary>
    Private Sub SubMoveResize()
        Dim inTop As Integer
        Dim inLeft As Integer

        Dim stDEBUG As String
        Dim stMinHei As String

        Dim inMinHei As Integer
        Dim inMisto As Integer

        With frmMDIparent
            If Me.Left < 0 Then Me.Left = 0
            If Me.Top < 0 Then Me.Top = 0

            If frmMDIparent.boJen1Form = True Then Exit Sub

            stDEBUG = "Wi=" & .Width & " MinWi=" & 324 & " He=" & .Height & " MinHe=" & 292
            If Me.WindowState = FormWindowState.Maximized Then
                ' When maximized, the form is restored only if both margins are non-negative: a
                ' 700 by 500 parent gives inLeft 356 and inTop 144, so it returns to Normal at
                ' height 292 and top 0.
                inLeft = .Width - 324 - 20
                inTop = .Height - 292 - 64
                If inLeft >= 0 And inTop >= 0 Then
                    Me.WindowState = FormWindowState.Normal
                    Me.Height = 292
                    Me.Top = 0
                End If
            ElseIf Me.WindowState = FormWindowState.Normal Then
                stDEBUG = "Wi=" & .Width & " MinWi=" & 324 & " He=" & .Height & " MinHe=" & 292 & "Me.Top=" & Me.Top & "Me.Left=" & Me.Left
                stMinHei = Min(Me.Height, 292)
                ' inLeft and inTop are the spare room right of and below the form, and a negative
                ' value is overflow: a 700 wide parent with Left 400 gives 700-324-20-400 = -44.
                inLeft = .Width - 324 - 20 - Me.Left
                inTop = .Height - stMinHei - 64 - Me.Top
                If inLeft < 0 Or inTop < 0 Then
                    ' The form is shifted only if that does not push it past 0, so Left 400
                    ' becomes 356 and the overflow is cleared.
                    If inLeft < 0 And (Me.Left + inLeft) >= 0 Then
                        Me.Left = Me.Left + inLeft
                        inLeft = 0
                    End If

                    If inTop < 0 And (Me.Top + inTop) >= 0 Then
                        inMisto = Me.Top
                        ' The enclosing test already limits Abs(inTop) to Me.Top, so the Else
                        ' branch runs only when the overflow equals Me.Top exactly.
                        If Abs(inTop) < inMisto Then
                            Me.Top = Me.Top + inTop
                            inTop = 0
                        Else
                            Me.Top = 0
                            inTop = inTop + inMisto

                            ' inMinHei is how far the form is taller than 292, and the form is
                            ' shrunk only within that margin.
                            inMinHei = Me.Height - 292
                            If inMinHei > 0 AndAlso Abs(inTop) < inMinHei Then
                                Me.Height = Me.Height + inTop
                                inTop = 0
                            End If

                            inMisto = inMisto + inTop
                        End If
                    End If

                    ' Overflow left over after shifting and shrinking is handled by maximizing
                    ' inside the parent.
                    If inLeft < 0 Or inTop < 0 Then Me.WindowState = FormWindowState.Maximized
                End If
            End If
        End With
    End Sub

    Private Sub frmMDIsystSazky_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stopping the timer ends the repeated repositioning once the form is closed.
        Timer1.Enabled = False
    End Sub

    Private Sub frmMDIsystSazky_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The timer runs from here until FormClosed.
        Timer1.Enabled = True
        Me.ShowIcon = False
        Call SubMoveResize()

        '....cesky i polsky nazev
        stTitleSystSazky = "SYST : " & FceStr1charToUp(FceTextJA("Systémové sázky"))
        '------------------------------------------------------------------------------
        labNadpis1.Text = FceTextJA("Systémové sázky")
        GroupBoxIN.Text = FceTextJA("Systémová sázka") & " : "
        labOf.Text = FceTextJA("z")
        butShow.Text = FceTextJA("Zobrazit")
        labPocChyb.Text = FceTextJA("Počet chyb") & " : "
        GroupBoxOUT.Text = FceTextJA("Vygenerované sázenky") & " : "
        labPocetSazenek.Text = FceTextJA("Počet sázenek") & " : "
        labPocetSazenekVyhravajicich.Text = FceTextJA("Počet vyhrávajících sázenek") & " : "
        '------------------------------------------------------------------------------

        inPocSazek = NumericUpDownPocSazek.Value
        ' The designer starts at 2 per slip, 3 in total and 0 misses. The counts show "..." until
        ' a value changes or butShow is clicked.
        inSazekNaTiketu = NumericUpDownSazekNaTiketu.Value
        inPocChyb1 = NumericUpDownPocChyb1.Value

        SubNulPocty()
    End Sub

    ''' <summary>
    ''' Misses are kept at or below the total. Writing Value back raises ValueChanged again only if
    ''' the value changed, and that second pass finds nothing to clamp.
    ''' </summary>
    Private Sub SubMaxPocChyb1()
        If inPocChyb1 > inPocSazek Then inPocChyb1 = inPocSazek
        NumericUpDownPocChyb1.Value = inPocChyb1
    End Sub

    ''' <summary>
    ''' Sets the total, capped at 25. Assigning Value runs the total handler, which keeps the
    ''' per-slip count below the total.
    ''' </summary>
    Private Sub SubMinPocSazek(ByVal inMIN_PocSazek As Integer)
        If inMIN_PocSazek > inPocSazekMax Then inMIN_PocSazek = inPocSazekMax
        inPocSazek = inMIN_PocSazek
        NumericUpDownPocSazek.Value = inPocSazek
    End Sub

    Private Sub NumericUpDownPocChyb1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownPocChyb1.ValueChanged
        inPocChyb1 = NumericUpDownPocChyb1.Value
        SubMaxPocChyb1()
        SubShowPocty()
    End Sub

    Private Sub NumericUpDownSazekNaTiketu_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownSazekNaTiketu.ValueChanged
        inSazekNaTiketu = NumericUpDownSazekNaTiketu.Value

        ' The per-slip count is held in 2..24 and below the total. Reaching the total raises the
        ' total to per-slip + 1, so per-slip 5 with total 5 makes the total 6.
        If inSazekNaTiketu < 2 Then inSazekNaTiketu = 2
        If inSazekNaTiketu > inSazekNaTiketuMax Then inSazekNaTiketu = inSazekNaTiketuMax
        If inSazekNaTiketu >= inPocSazek Then
            If inSazekNaTiketu < inPocSazekMax Then
                SubMinPocSazek(inSazekNaTiketu + 1)
            Else
                inSazekNaTiketu = inSazekNaTiketuMax
            End If
        End If
        ' This write-back re-enters the handler once with the already clamped value.
        NumericUpDownSazekNaTiketu.Value = inSazekNaTiketu

        SubMaxPocChyb1()
        SubShowPocty()
    End Sub

    Private Sub NumericUpDownPocSazek_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownPocSazek.ValueChanged
        inPocSazek = NumericUpDownPocSazek.Value

        ' The total is held in 3..25. If the per-slip count then reaches it, the per-slip count
        ' drops to total - 1: a total of 3 with 3 per slip gives 2 per slip.
        If inPocSazek < 3 Then inPocSazek = 3
        SubMinPocSazek(inPocSazek)
        If inSazekNaTiketu >= inPocSazek Then
            inSazekNaTiketu = inPocSazek - 1
            NumericUpDownSazekNaTiketu.Value = inSazekNaTiketu
        End If

        SubMaxPocChyb1()
        SubShowPocty()
    End Sub

    Private Sub butShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butShow.Click
        SubShowPocty()
    End Sub

    Private Sub SubNulPocty()
        txtTiketu.Text = "..."
        txtTiketuVyhravajicich.Text = "..."
    End Sub

    ''' <summary>
    ''' Both counts come from FceCelkPocKomb with the same per-slip count. The second uses the total
    ''' minus the misses, so 3 in total with 1 miss passes 2. A zero first result shows "???" in
    ''' both boxes, and Format prints the counts with no digit grouping.
    ''' </summary>
    Private Sub SubShowPocty()
        Dim lnPocet As Long
        Dim lnPoctikombVyher As Long

        SubNulPocty()

        lnPocet = 0
        lnPoctikombVyher = 0

        lnPocet = FceCelkPocKomb(inSazekNaTiketu, 0, 0, inPocSazek)
        lnPoctikombVyher = FceCelkPocKomb(inSazekNaTiketu, 0, 0, inPocSazek - inPocChyb1)

        If lnPocet = 0 Then
            txtTiketu.Text = "???"
            txtTiketuVyhravajicich.Text = "???"
        Else
            txtTiketu.Text = Format(lnPocet, "########0")
            txtTiketuVyhravajicich.Text = Format(lnPoctikombVyher, "########0")
        End If

    End Sub


End Class
