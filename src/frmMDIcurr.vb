''' <summary>
''' Lets the user view and edit a table of exchange rates between EUR, USD, GBP and a fourth
''' currency whose code is typed into txtBoxCu4, showing only the rates into the currency picked by
''' the radio buttons. Load fills the boxes from shared arrays and the dtCurr table, and each rate
''' box's Validating handler writes the inverse or a cross rate into a partner box. The TextChanged
''' and CheckedChanged handlers raise boZmenaCurr so that closing asks before discarding edits. OK
''' writes the four rows back through taCurr.UpdateQuery, FceExportCurr and FceExportCurrMDB write
''' semicolon text files, and SubNactiCurr_Click reads either file back. boFormNaplnen must be False
''' while code fills the boxes, otherwise programmatic changes would count as user edits.
''' </summary>
Public Class frmMDIcurr
    ''' <summary>
    ''' False while Load or SubNactiCurr_Click fill the controls; every TextChanged and
    ''' CheckedChanged handler exits early until it is True, so filling from code neither sets
    ''' boZmenaCurr nor redraws the layout.
    ''' </summary>
    Private boFormNaplnen As Boolean
    ''' <summary>
    ''' True once the user changes any rate, code or option after filling; FormClosing and the
    ''' cancel button then ask before closing. Cleared by FceZapisCurrOK and by a confirmed cancel,
    ''' and set again after a file load.
    ''' </summary>
    Private boZmenaCurr As Boolean
    ''' <summary>
    ''' Window caption built in Load and reused as the title of every message box in this form.
    ''' </summary>
    Private stTitleCurr As String
    ''' <summary>
    ''' Prefix word for every rate label, taken from FceTextJA at load and reused by SubZobrazKurzy
    ''' whenever it rewrites labels.
    ''' </summary>
    Private stKurzJAZ As String                      'stKurz-JAZ
    ''' <summary>
    ''' Text that the range check hands back when input is rejected; the Validating handler puts it
    ''' back into the box.
    ''' </summary>
    Private stRetBackX As String
    ''' <summary>
    ''' Scratch value shared by all Validating handlers: the parsed rate just entered, then its
    ''' inverse where an inverse is written.
    ''' </summary>
    Private reKurzBackX As Single
    ''' <summary>
    ''' Second operand of the cross-rate handlers, parsed from the EUR-based rate box of the same
    ''' column.
    ''' </summary>
    Private reKurzBackY As Single

    ''' <summary>
    ''' Timer1 has no Interval set in the designer, so the Windows Forms default of 100 ms applies;
    ''' the fit check therefore also catches parent size changes, which raise no event on this form.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        SubMoveResize()
    End Sub
    Private Sub frmMDIcurr_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        SubMoveResize()
    End Sub
    Private Sub frmMDIcurr_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        SubMoveResize()
    End Sub
    ''' <summary>
    ''' Keeps the dialog inside frmMDIparent: the usable area is the parent's size less a 20 px
    ''' width margin and a 64 px height margin, and the dialog needs at least 619 by 340. It first
    ''' moves Left and Top back, then shrinks the height, and maximizes only if it still does not
    ''' fit; a maximized dialog is restored to Normal at the top once the parent has room again.
    ''' </summary>
    Private Sub SubMoveResize()
        Const reWi_Min As Integer = 619
        Const reHe_Min As Integer = 340
        Const reTop_Min As Integer = 0
        Dim inWi As Integer
        Dim inHe As Integer
        Dim stVar As String
        Dim stVar01 As String
        Dim inHe_temp As Integer
        Dim inTop_temp As Integer
        With frmMDIparent
            ' Negative coordinates are clamped before the boJen1Form exit, so this clamp applies
            ' in every mode.
            If Me.Left < 0 Then Me.Left = 0
            If Me.Top < 0 Then Me.Top = 0
            If frmMDIparent.boJen1Form Then Exit Sub
            stVar = "Wi=" & .Width & " MinWi=" & reWi_Min & " He=" & .Height & " MinHe=" & reHe_Min
            If Me.WindowState = FormWindowState.Maximized Then
                ' Room left if restored: a parent of 1000 by 600 gives 1000-619-20=361 and
                ' 600-340-64=196, both non-negative, so the form goes back to Normal, 340 high, at
                ' Top 0.
                inWi = .Width - reWi_Min - 20
                inHe = .Height - reHe_Min - 64
                If inWi >= 0 And inHe >= 0 Then
                    Me.WindowState = FormWindowState.Normal
                    Me.Height = reHe_Min
                    Me.Top = 0
                End If
            ElseIf Me.WindowState = FormWindowState.Normal Then
                stVar = "Wi=" & .Width & " MinWi=" & reWi_Min & " He=" & .Height & " MinHe=" & reHe_Min & "Me.Top=" & Me.Top & "Me.Left=" & Me.Left
                ' Uses the smaller of the current height and 340, so a taller form is measured as
                ' if it were already at minimum height.
                stVar01 = CStr(Math.Min(Me.Height, reHe_Min))
                ' A negative inWi or inHe is the overflow past the parent's right or bottom edge.
                ' Example: parent width 1000 and Left 500 give 1000-619-20-500=-139, and since
                ' 500-139=361 is not negative the form moves to Left 361.
                inWi = .Width - reWi_Min - 20 - Me.Left
                inHe = CInt(.Height - CDbl(stVar01) - 64 - Me.Top)
                If inWi < 0 Or inHe < 0 Then
                    If inWi < 0 And Me.Left + inWi >= 0 Then
                        Me.Left = Me.Left + inWi
                        inWi = 0
                    End If
                    ' Vertical case: parent height 700 and a form 340 high at Top 400 give
                    ' inHe=700-340-64-400=-104; 400-104=296, so the form moves up to Top 296 and
                    ' inHe becomes 0.
                    If inHe < 0 And Me.Top + inHe >= 0 Then
                        inTop_temp = Me.Top
                        If Math.Abs(inHe) < inTop_temp Then
                            Me.Top = Me.Top + inHe
                            inHe = 0
                        Else
                            ' The form goes to Top 0, and any overflow still left is taken off the
                            ' height above the 340 minimum.
                            Me.Top = 0
                            inHe = inHe + inTop_temp
                            inHe_temp = Me.Height - reHe_Min
                            If inHe_temp > 0 AndAlso Math.Abs(inHe) < inHe_temp Then
                                Me.Height = Me.Height + inHe
                                inHe = 0
                            End If
                            inTop_temp = inTop_temp + inHe
                        End If
                    End If
                    ' Anything still negative means the dialog cannot fit even at its minimum
                    ' size, so it is maximized inside the parent; the Maximized branch restores it
                    ' later.
                    If inWi < 0 Or inHe < 0 Then Me.WindowState = FormWindowState.Maximized
                End If
            End If
        End With
    End Sub
    Private Sub frmMDIcurr_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stops the timer so SubMoveResize is no longer called for a closed form.
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' Fills the dialog from shared state: the database table, the rate arrays arKurzPom03_02 and
    ''' arKurzEURtoCUR, byCurrOpt for the selected currency and stMenaCU4_Akt for the fourth code.
    ''' boFormNaplnen stays False throughout, so the handlers fired by these assignments do nothing.
    ''' </summary>
    Private Sub frmMDIcurr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        boFormNaplnen = False
        Timer1.Enabled = True
        Me.ShowIcon = False
        SubMoveResize()

        ' The connection string is set before Fill, because taCurr reads the rows through that
        ' connection.
        taCurr.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        taCurr.Fill(dtCurr)

        ' A failed FceInitCtiCurr only warns; the form still opens with whatever values the arrays
        ' hold.
        If Not FceInitCtiCurr() Then
            MsgBox(FceTextJA("NEúspěšné načtení").ToUpper & " " & FceTextJA("směnných kurzů") & " !!!", MsgBoxStyle.Exclamation)
        End If
        stTitleCurr = "CURR : " & FceTextJA("Měny - směnné kurzy")
        Me.Text = stTitleCurr

        stKurzJAZ = FceStr1charToUp(FceTextJA("KURZ"))
        lblKurzEURtoEUR.Text = stKurzJAZ & " EUR / 1 Eur :"
        lblKurzEURtoUSD.Text = stKurzJAZ & " USD / 1 Eur :"
        lblKurzEURtoGBP.Text = stKurzJAZ & " GBP / 1 Eur :"
        lblKurzEURtoCU4.Text = stKurzJAZ & " ??? / 1 Eur :"
        lblKurzUSDtoEUR.Text = stKurzJAZ & " EUR / 1 Usd )"
        lblKurzGBPtoEUR.Text = stKurzJAZ & " EUR / 1 Gbp )"
        lblKurzCU4toEUR.Text = stKurzJAZ & " EUR / 1 ??? )"
        lblKurzGBPtoUSD.Text = stKurzJAZ & " USD / 1 Gbp )"
        lblKurzCU4toUSD.Text = stKurzJAZ & " USD / 1 ??? )"
        lblKurzUSDtoGBP.Text = stKurzJAZ & " GBP / 1 Usd )"
        lblKurzCU4toGBP.Text = stKurzJAZ & " GBP / 1 ??? )"
        lblKurzUSDtoCU4.Text = stKurzJAZ & " ??? / 1 Usd )"
        lblKurzGBPtoCU4.Text = stKurzJAZ & " ??? / 1 Gbp )"

        ' byCurrOpt 0 to 3 selects EUR, USD, GBP or the fourth currency; because the four radio
        ' buttons share GroupBoxCURR, checking one clears the others.
        If byCurrOpt = 0 Then optEUR.Checked = True
        txtBoxEUR.Text = "EUR"
        txtKurzEURtoEUR.Text = "1.000"
        ' Row 0 of arKurzPom03_02 holds the EUR-per-unit rates of USD, GBP and the fourth currency
        ' in columns 0 to 2; rows 1 to 3 hold the two cross rates into USD, GBP and the fourth
        ' currency, while arKurzEURtoCUR(1..3) gives units per 1 EUR.
        txtKurzUSDtoEUR.Text = FceNumToStr4N(CSng(arKurzPom03_02(0, 0)))
        txtKurzGBPtoEUR.Text = FceNumToStr4N(CSng(arKurzPom03_02(0, 1)))
        txtKurzCU4toEUR.Text = FceNumToStr4N(CSng(arKurzPom03_02(0, 2)))
        If byCurrOpt = 1 Then optUSD.Checked = True
        txtBoxUSD.Text = "USD"
        txtKurzEURtoUSD.Text = FceNumToStr4N(CSng(arKurzEURtoCUR(1)))
        txtKurzGBPtoUSD.Text = FceNumToStr4N(CSng(arKurzPom03_02(1, 0)))
        txtKurzCU4toUSD.Text = FceNumToStr4N(CSng(arKurzPom03_02(1, 1)))
        If byCurrOpt = 2 Then optGBP.Checked = True
        txtBoxGBP.Text = "GBP"
        txtKurzEURtoGBP.Text = FceNumToStr4N(CSng(arKurzEURtoCUR(2)))
        txtKurzUSDtoGBP.Text = FceNumToStr4N(CSng(arKurzPom03_02(2, 0)))
        txtKurzCU4toGBP.Text = FceNumToStr4N(CSng(arKurzPom03_02(2, 1)))
        If byCurrOpt = 3 Then optCU4.Checked = True
        txtBoxCu4.Text = stMenaCU4_Akt
        txtKurzEURtoCU4.Text = FceNumToStr4N(CSng(arKurzEURtoCUR(3)))
        txtKurzUSDtoCU4.Text = FceNumToStr4N(CSng(arKurzPom03_02(3, 0)))
        txtKurzGBPtoCU4.Text = FceNumToStr4N(CSng(arKurzPom03_02(3, 1)))

        ' Shows only the column for the selected currency; a byCurrOpt outside 0 to 3 leaves the
        ' designer layout untouched.
        If byCurrOpt = 0 Then SubZobrazKurzy(0)
        If byCurrOpt = 1 Then SubZobrazKurzy(1)
        If byCurrOpt = 2 Then SubZobrazKurzy(2)
        If byCurrOpt = 3 Then SubZobrazKurzy(3)

        butNacti.Text = FceTextJA("Načti")
        butUloz.Text = FceTextJA("Ulož")
        butCancel.Text = FceTextJA("Zrušit")
        ' Handlers are enabled only now, and the flag is cleared so that the values just loaded do
        ' not count as changes.
        boFormNaplnen = True
        boZmenaCurr = False
    End Sub
    ''' <summary>
    ''' Asks only when boZmenaCurr is set; answering No cancels the close and keeps the dialog open
    ''' with its edits.
    ''' </summary>
    Private Sub frmMDIcurr_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If boZmenaCurr Then
            If MsgBox(FceTextJA("Opustit formulář bez zápisu dat ?") & "??", MsgBoxStyle.YesNo, stTitleCurr) = MsgBoxResult.No Then
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mono validates every box when a form closes (.NET only the active one), so the empty boxes of
    ''' a missing fourth currency would stop every close with a message; each box is validated
    ''' when it is left.
    ''' </summary>
    Public Overrides Function ValidateChildren() As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Clears boZmenaCurr after the user confirms, so the FormClosing raised by Close does not ask
    ''' a second time.
    ''' </summary>
    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        If boZmenaCurr Then
            If MsgBox(FceTextJA("Opustit formulář bez zápisu dat ?") & "??", MsgBoxStyle.YesNo, stTitleCurr) = MsgBoxResult.No Then Exit Sub
        End If
        boZmenaCurr = False
        Me.Close()
    End Sub
    ''' <summary>
    ''' Whether a fourth currency is in use, read from the shared boMenaCU4_Akt; every visibility
    ''' and export decision for the fourth row goes through here.
    ''' </summary>
    Private Function FceExistCU4() As Boolean
        FceExistCU4 = boMenaCU4_Akt
    End Function
    ''' <summary>
    ''' Shows only the rates into the currency chosen by inIND_03 and stacks them around that
    ''' currency's EUR-rate box. Three rows sit 22 px apart (an EUR→EUR box at Top 49 gives 27, 49,
    ''' 71), two rows sit 11 px above and below, and a single row shares the box's Top. Rows for the
    ''' fourth currency appear only when FceExistCU4 is True.
    ''' </summary>
    Private Sub SubZobrazKurzy(ByVal inIND_03 As Integer)
        'inIND_03=0 =kurz Eur
        'inIND_03=1 =kurz Usd
        'inIND_03=2 =kurz Gbp
        'inIND_03=3 =kurz Cu4
        txtKurzUSDtoEUR.Visible = (inIND_03 = 0)
        lblKurzUSDtoEUR.Visible = (inIND_03 = 0)
        lblZavUSDtoEUR.Visible = (inIND_03 = 0)
        txtKurzGBPtoEUR.Visible = (inIND_03 = 0)
        lblKurzGBPtoEUR.Visible = (inIND_03 = 0)
        lblZavGBPtoEUR.Visible = (inIND_03 = 0)
        txtKurzCU4toEUR.Visible = (inIND_03 = 0) And FceExistCU4()
        lblKurzCU4toEUR.Visible = (inIND_03 = 0) And FceExistCU4()
        lblZavCU4toEUR.Visible = (inIND_03 = 0) And FceExistCU4()
        txtKurzGBPtoUSD.Visible = (inIND_03 = 1)
        lblKurzGBPtoUSD.Visible = (inIND_03 = 1)
        lblZavGBPtoUSD.Visible = (inIND_03 = 1)
        txtKurzCU4toUSD.Visible = (inIND_03 = 1) And FceExistCU4()
        lblKurzCU4toUSD.Visible = (inIND_03 = 1) And FceExistCU4()
        lblZavCU4toUSD.Visible = (inIND_03 = 1) And FceExistCU4()
        txtKurzUSDtoGBP.Visible = (inIND_03 = 2)
        lblKurzUSDtoGBP.Visible = (inIND_03 = 2)
        lblZavUSDtoGBP.Visible = (inIND_03 = 2)
        txtKurzCU4toGBP.Visible = (inIND_03 = 2) And FceExistCU4()
        lblKurzCU4toGBP.Visible = (inIND_03 = 2) And FceExistCU4()
        lblZavCU4toGBP.Visible = (inIND_03 = 2) And FceExistCU4()
        txtKurzUSDtoCU4.Visible = (inIND_03 = 3) And FceExistCU4()
        lblKurzUSDtoCU4.Visible = (inIND_03 = 3) And FceExistCU4()
        lblZavUSDtoCU4.Visible = (inIND_03 = 3) And FceExistCU4()
        txtKurzGBPtoCU4.Visible = (inIND_03 = 3) And FceExistCU4()
        lblKurzGBPtoCU4.Visible = (inIND_03 = 3) And FceExistCU4()
        lblZavGBPtoCU4.Visible = (inIND_03 = 3) And FceExistCU4()
        ' The EUR-to-fourth-currency box is visible in both branches; only its label is renamed
        ' after the typed code, and only when a fourth currency exists.
        If Not FceExistCU4() Then
            txtKurzEURtoCU4.Visible = True
            lblKurzEURtoCU4.Visible = True
        Else
            txtKurzEURtoCU4.Visible = True
            lblKurzEURtoCU4.Visible = True
            lblKurzEURtoCU4.Text = stKurzJAZ & " " & Trim(txtBoxCu4.Text) & " / 1 Eur :"
        End If
        Select Case inIND_03
            Case 0
                lblKurzUSDtoEUR.Text = stKurzJAZ & " EUR / 1 Usd  )"
                lblKurzGBPtoEUR.Text = stKurzJAZ & " EUR / 1 Gbp  )"
                If FceExistCU4() Then
                    ' The code typed in txtBoxCu4 goes into the label, so txtBoxCu4_TextChanged
                    ' can relabel the rows as soon as the code is edited.
                    lblKurzCU4toEUR.Text = stKurzJAZ & " EUR / 1 " & FceStr1charToUp(txtBoxCu4.Text) & "  )"
                    txtKurzUSDtoEUR.Top = txtKurzEURtoEUR.Top - 22
                    txtKurzGBPtoEUR.Top = txtKurzEURtoEUR.Top
                    txtKurzCU4toEUR.Top = txtKurzEURtoEUR.Top + 22
                Else
                    txtKurzUSDtoEUR.Top = txtKurzEURtoEUR.Top - 11
                    txtKurzGBPtoEUR.Top = txtKurzEURtoEUR.Top + 11
                End If
                ' Labels follow their text box's Top; the fourth-currency labels are moved even
                ' while hidden.
                lblKurzUSDtoEUR.Top = txtKurzUSDtoEUR.Top
                lblZavUSDtoEUR.Top = txtKurzUSDtoEUR.Top
                lblKurzGBPtoEUR.Top = txtKurzGBPtoEUR.Top
                lblZavGBPtoEUR.Top = txtKurzGBPtoEUR.Top
                lblKurzCU4toEUR.Top = txtKurzCU4toEUR.Top
                lblZavCU4toEUR.Top = txtKurzCU4toEUR.Top
            Case 1
                lblKurzGBPtoUSD.Text = stKurzJAZ & " USD / 1 Gbp  )"
                If FceExistCU4() Then
                    lblKurzCU4toUSD.Text = stKurzJAZ & " USD / 1 " & FceStr1charToUp(txtBoxCu4.Text) & "  )"
                    txtKurzGBPtoUSD.Top = txtKurzEURtoUSD.Top - 11
                    txtKurzCU4toUSD.Top = txtKurzEURtoUSD.Top + 11
                Else
                    txtKurzGBPtoUSD.Top = txtKurzEURtoUSD.Top
                End If
                lblKurzGBPtoUSD.Top = txtKurzGBPtoUSD.Top
                lblZavGBPtoUSD.Top = txtKurzGBPtoUSD.Top
                lblKurzCU4toUSD.Top = txtKurzCU4toUSD.Top
                lblZavCU4toUSD.Top = txtKurzCU4toUSD.Top
            Case 2
                lblKurzUSDtoGBP.Text = stKurzJAZ & " GBP / 1 Usd  )"
                If FceExistCU4() Then
                    lblKurzCU4toGBP.Text = stKurzJAZ & " GBP / 1 " & FceStr1charToUp(txtBoxCu4.Text) & "  )"
                    txtKurzUSDtoGBP.Top = txtKurzEURtoGBP.Top - 11
                    txtKurzCU4toGBP.Top = txtKurzEURtoGBP.Top + 11
                Else
                    txtKurzUSDtoGBP.Top = txtKurzEURtoGBP.Top
                    lblKurzUSDtoGBP.Top = txtKurzUSDtoGBP.Top
                End If
                lblKurzUSDtoGBP.Top = txtKurzUSDtoGBP.Top
                lblZavUSDtoGBP.Top = txtKurzUSDtoGBP.Top
                lblKurzCU4toGBP.Top = txtKurzCU4toGBP.Top
                lblZavCU4toGBP.Top = txtKurzCU4toGBP.Top
            Case 3
                ' The fourth currency's own column gets no layout when that currency does not
                ' exist; all of its rows were hidden above.
                If FceExistCU4() Then
                    lblKurzUSDtoCU4.Text = stKurzJAZ & " " & txtBoxCu4.Text.ToUpper & " / 1 Usd  )"
                    txtKurzUSDtoCU4.Top = txtKurzEURtoCU4.Top - 11
                    lblKurzUSDtoCU4.Top = txtKurzUSDtoCU4.Top
                    lblZavUSDtoCU4.Top = txtKurzUSDtoCU4.Top
                    lblKurzGBPtoCU4.Text = stKurzJAZ & " " & txtBoxCu4.Text.ToUpper & " / 1 Gbp  )"
                    txtKurzGBPtoCU4.Top = txtKurzEURtoCU4.Top + 11
                    lblKurzGBPtoCU4.Top = txtKurzGBPtoCU4.Top
                    lblZavGBPtoCU4.Top = txtKurzGBPtoCU4.Top
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Both the cleared and the newly checked radio button raise CheckedChanged, so SubZobrazKurzy
    ''' can run for each of them; every call sets all visibilities from its own index.
    ''' </summary>
    Private Sub optEUR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEUR.CheckedChanged
        If Not boFormNaplnen Then Exit Sub
        boZmenaCurr = True
        SubZobrazKurzy(0)
    End Sub
    Private Sub optUSD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optUSD.CheckedChanged
        If Not boFormNaplnen Then Exit Sub
        boZmenaCurr = True
        SubZobrazKurzy(1)
    End Sub
    Private Sub optGBP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optGBP.CheckedChanged
        If Not boFormNaplnen Then Exit Sub
        boZmenaCurr = True
        SubZobrazKurzy(2)
    End Sub
    Private Sub optCU4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCU4.CheckedChanged
        If Not boFormNaplnen Then Exit Sub
        boZmenaCurr = True
        SubZobrazKurzy(3)
    End Sub
    ''' <summary>
    ''' Renaming the fourth currency relabels the visible rows by redrawing whichever column is
    ''' currently selected.
    ''' </summary>
    Private Sub txtBoxCu4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBoxCu4.TextChanged
        If Not boFormNaplnen Then Exit Sub
        boZmenaCurr = True
        If optEUR.Checked Then SubZobrazKurzy(0)
        If optUSD.Checked Then SubZobrazKurzy(1)
        If optGBP.Checked Then SubZobrazKurzy(2)
        If optCU4.Checked Then SubZobrazKurzy(3)
    End Sub
    ''' <summary>
    ''' Every rate box's TextChanged only raises boZmenaCurr; recalculation waits for Validating,
    ''' which fires when focus leaves the box.
    ''' </summary>
    Private Sub txtKurzUSDtoEUR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKurzUSDtoEUR.TextChanged
        If Not boFormNaplnen Then Exit Sub
        boZmenaCurr = True
    End Sub
    ''' <summary>
    ''' Runs FceTextBox_SingleOdDoOK with the bounds 0.001 and 999; on rejection the focus change is
    ''' cancelled and stRetBackX is put back. On success the EUR-per-USD rate is inverted into the
    ''' USD-per-EUR box, e.g. 0,75 gives 1/0,75 ≈ 1.3333. Setting the partner's Text fires only its
    ''' TextChanged, not its Validating, so the two boxes do not keep rewriting each other.
    ''' </summary>
    Private Sub txtKurzUSDtoEUR_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurzUSDtoEUR.Validating
        If Not FceTextBox_SingleOdDoOK(sender, stTitleCurr, 0.001, 999, reKurzBackX, stRetBackX) Then
            e.Cancel = True
            txtKurzUSDtoEUR.Text = stRetBackX
        Else
            reKurzBackX = 1 / reKurzBackX
            txtKurzEURtoUSD.Text = FceNumToStr4N(reKurzBackX)
        End If
    End Sub
    Private Sub txtKurzGBPtoEUR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKurzGBPtoEUR.TextChanged
        If Not boFormNaplnen Then Exit Sub
        boZmenaCurr = True
    End Sub
    ''' <summary>
    ''' Inverse pair: EUR per 1 GBP into GBP per 1 EUR, e.g. 1,25 gives 0.8.
    ''' </summary>
    Private Sub txtKurzGBPtoEUR_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurzGBPtoEUR.Validating
        If Not FceTextBox_SingleOdDoOK(sender, stTitleCurr, 0.001, 999, reKurzBackX, stRetBackX) Then
            e.Cancel = True
            txtKurzGBPtoEUR.Text = stRetBackX
        Else
            reKurzBackX = 1 / reKurzBackX
            txtKurzEURtoGBP.Text = FceNumToStr4N(reKurzBackX)
        End If
    End Sub
    Private Sub txtKurzCU4toEUR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKurzCU4toEUR.TextChanged
        If Not boFormNaplnen Then Exit Sub
        boZmenaCurr = True
    End Sub
    ''' <summary>
    ''' Inverse pair for the fourth currency: 0,0417 EUR per unit gives about 23.98 units per EUR.
    ''' </summary>
    Private Sub txtKurzCU4toEUR_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurzCU4toEUR.Validating
        If Not FceTextBox_SingleOdDoOK(sender, stTitleCurr, 0.001, 999, reKurzBackX, stRetBackX) Then
            e.Cancel = True
            txtKurzCU4toEUR.Text = stRetBackX
        Else
            reKurzBackX = 1 / reKurzBackX
            txtKurzEURtoCU4.Text = FceNumToStr4N(reKurzBackX)
        End If
    End Sub
    Private Sub txtKurzEURtoUSD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKurzEURtoUSD.TextChanged
        If Not boFormNaplnen Then Exit Sub
        boZmenaCurr = True
    End Sub
    ''' <summary>
    ''' Reverse direction of the USD pair: 1.333 USD per EUR writes back 1/1.333 ≈ 0.75 into the
    ''' EUR-per-USD box.
    ''' </summary>
    Private Sub txtKurzEURtoUSD_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurzEURtoUSD.Validating
        If Not FceTextBox_SingleOdDoOK(sender, stTitleCurr, 0.001, 999, reKurzBackX, stRetBackX) Then
            e.Cancel = True
            txtKurzEURtoUSD.Text = stRetBackX
        Else
            reKurzBackX = 1 / reKurzBackX
            txtKurzUSDtoEUR.Text = FceNumToStr4N(reKurzBackX)
        End If

    End Sub
    Private Sub txtKurzGBPtoUSD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKurzGBPtoUSD.TextChanged
        If Not boFormNaplnen Then Exit Sub
        boZmenaCurr = True
    End Sub
    ''' <summary>
    ''' A cross rate is not inverted; instead the EUR-to-GBP rate is recomputed through USD as (USD
    ''' per EUR) / (USD per GBP) = GBP per EUR, e.g. 1.333 / 1.667 ≈ 0.80. Nothing is written unless
    ''' reKurzBackY comes back above zero.
    ''' </summary>
    Private Sub txtKurzGBPtoUSD_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurzGBPtoUSD.Validating
        If Not FceTextBox_SingleOdDoOK(sender, stTitleCurr, 0.001, 999, reKurzBackX, stRetBackX) Then
            e.Cancel = True
            txtKurzGBPtoUSD.Text = stRetBackX
        Else
            If reKurzBackX > 0 Then
                Call FceSingleTryParseOK(txtKurzEURtoUSD.Text, reKurzBackY, 0)
                If reKurzBackY > 0 Then
                    txtKurzEURtoGBP.Text = FceNumToStr4N(reKurzBackY / reKurzBackX)
                End If
            End If
        End If
    End Sub
    Private Sub txtKurzCU4toUSD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKurzCU4toUSD.TextChanged
        If Not boFormNaplnen Then Exit Sub
        boZmenaCurr = True
    End Sub
    ''' <summary>
    ''' Recomputes EUR to the fourth currency through USD: (USD per EUR) / (USD per unit) = units
    ''' per EUR, e.g. 1.333 / 0.0556 ≈ 24.0.
    ''' </summary>
    Private Sub txtKurzCU4toUSD_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurzCU4toUSD.Validating
        If Not FceTextBox_SingleOdDoOK(sender, stTitleCurr, 0.001, 999, reKurzBackX, stRetBackX) Then
            e.Cancel = True
            txtKurzCU4toUSD.Text = stRetBackX
        Else
            If reKurzBackX > 0 Then
                Call FceSingleTryParseOK(txtKurzEURtoUSD.Text, reKurzBackY, 0)
                If reKurzBackY > 0 Then
                    txtKurzEURtoCU4.Text = FceNumToStr4N(reKurzBackY / reKurzBackX)
                End If
            End If
        End If
    End Sub
    Private Sub txtKurzEURtoGBP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKurzEURtoGBP.TextChanged
        If Not boFormNaplnen Then Exit Sub
        boZmenaCurr = True
    End Sub
    ''' <summary>
    ''' Inverse pair: GBP per EUR into EUR per GBP, e.g. 0,8 gives 1.25.
    ''' </summary>
    Private Sub txtKurzEURtoGBP_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurzEURtoGBP.Validating
        If Not FceTextBox_SingleOdDoOK(sender, stTitleCurr, 0.001, 999, reKurzBackX, stRetBackX) Then
            e.Cancel = True
            txtKurzEURtoGBP.Text = stRetBackX
        Else
            reKurzBackX = 1 / reKurzBackX
            txtKurzGBPtoEUR.Text = FceNumToStr4N(reKurzBackX)
        End If
    End Sub

    Private Sub txtKurzUSDtoGBP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKurzUSDtoGBP.TextChanged
        If Not boFormNaplnen Then Exit Sub
        boZmenaCurr = True
    End Sub
    ''' <summary>
    ''' Recomputes EUR to USD through GBP: (GBP per EUR) / (GBP per USD) = USD per EUR, e.g. 0.8 /
    ''' 0.6 ≈ 1.333. Only the EUR-based box is rewritten; the other cross rates keep their text.
    ''' </summary>
    Private Sub txtKurzUSDtoGBP_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurzUSDtoGBP.Validating
        If Not FceTextBox_SingleOdDoOK(sender, stTitleCurr, 0.001, 999, reKurzBackX, stRetBackX) Then
            e.Cancel = True
            txtKurzUSDtoGBP.Text = stRetBackX
        Else
            If reKurzBackX > 0 Then
                Call FceSingleTryParseOK(txtKurzEURtoGBP.Text, reKurzBackY, 0)
                If reKurzBackY > 0 Then
                    txtKurzEURtoUSD.Text = FceNumToStr4N(reKurzBackY / reKurzBackX)
                End If
            End If
        End If
    End Sub
    Private Sub txtKurzCU4toGBP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKurzCU4toGBP.TextChanged
        If Not boFormNaplnen Then Exit Sub
        boZmenaCurr = True
    End Sub
    ''' <summary>
    ''' Recomputes EUR to the fourth currency through GBP: 0.8 / 0.0333 ≈ 24.0 units per EUR.
    ''' </summary>
    Private Sub txtKurzCU4toGBP_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurzCU4toGBP.Validating
        If Not FceTextBox_SingleOdDoOK(sender, stTitleCurr, 0.001, 999, reKurzBackX, stRetBackX) Then
            e.Cancel = True
            txtKurzCU4toGBP.Text = stRetBackX
        Else
            If reKurzBackX > 0 Then
                Call FceSingleTryParseOK(txtKurzEURtoGBP.Text, reKurzBackY, 0)
                If reKurzBackY > 0 Then
                    txtKurzEURtoCU4.Text = FceNumToStr4N(reKurzBackY / reKurzBackX)
                End If
            End If
        End If

    End Sub
    Private Sub txtKurzEURtoCU4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKurzEURtoCU4.TextChanged
        If Not boFormNaplnen Then Exit Sub
        boZmenaCurr = True
    End Sub
    ''' <summary>
    ''' Inverse pair: units per EUR into EUR per unit, e.g. 24 gives about 0.0417.
    ''' </summary>
    Private Sub txtKurzEURtoCU4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurzEURtoCU4.Validating
        If Not FceTextBox_SingleOdDoOK(sender, stTitleCurr, 0.001, 999, reKurzBackX, stRetBackX) Then
            e.Cancel = True
            txtKurzEURtoCU4.Text = stRetBackX
        Else
            reKurzBackX = 1 / reKurzBackX
            txtKurzCU4toEUR.Text = FceNumToStr4N(reKurzBackX)
        End If
    End Sub

    Private Sub txtKurzUSDtoCU4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKurzUSDtoCU4.TextChanged
        If Not boFormNaplnen Then Exit Sub
        boZmenaCurr = True
    End Sub
    ''' <summary>
    ''' The fourth currency's cross rate recomputes EUR to USD: (units per EUR) / (units per USD),
    ''' e.g. 24 / 18 ≈ 1.333.
    ''' </summary>
    Private Sub txtKurzUSDtoCU4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurzUSDtoCU4.Validating
        If Not FceTextBox_SingleOdDoOK(sender, stTitleCurr, 0.001, 999, reKurzBackX, stRetBackX) Then
            e.Cancel = True
            txtKurzUSDtoCU4.Text = stRetBackX
        Else
            If reKurzBackX > 0 Then
                Call FceSingleTryParseOK(txtKurzEURtoCU4.Text, reKurzBackY, 0)
                If reKurzBackY > 0 Then
                    txtKurzEURtoUSD.Text = FceNumToStr4N(reKurzBackY / reKurzBackX)
                End If
            End If
        End If
    End Sub
    Private Sub txtKurzGBPtoCU4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKurzGBPtoCU4.TextChanged
        If Not boFormNaplnen Then Exit Sub
        boZmenaCurr = True
    End Sub
    ''' <summary>
    ''' Recomputes EUR to GBP through the fourth currency: 24 / 30 = 0.8 GBP per EUR.
    ''' </summary>
    Private Sub txtKurzGBPtoCU4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurzGBPtoCU4.Validating
        If Not FceTextBox_SingleOdDoOK(sender, stTitleCurr, 0.001, 999, reKurzBackX, stRetBackX) Then
            e.Cancel = True
            txtKurzGBPtoCU4.Text = stRetBackX
        Else
            If reKurzBackX > 0 Then
                Call FceSingleTryParseOK(txtKurzEURtoCU4.Text, reKurzBackY, 0)
                If reKurzBackY > 0 Then
                    txtKurzEURtoGBP.Text = FceNumToStr4N(reKurzBackY / reKurzBackX)
                End If
            End If
        End If
    End Sub

    Private Sub butUloz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butUloz.Click
        Call FceExportCurr()
    End Sub
    ''' <summary>
    ''' Builds the text image of the rate table and offers it in a save dialog under stAdr_Curr,
    ''' proposing Curr0000.TXT. Returns True when FceStrToFileSaveDial hands back a non-empty path.
    ''' </summary>
    Public Function FceExportCurr() As Boolean
        Dim stRETURN As String
        Dim boStrSave As Boolean
        ' Directory.CreateDirectory does nothing when the folder already exists, so this only
        ' makes sure the dialog's start folder is there.
        System.IO.Directory.CreateDirectory(stAdr_Curr)

        Dim stFName As String = "Curr0000.TXT"
        ' The first line, CURR, is the marker SubNactiCurr_Click checks before it reads any rate
        ' line.
        Dim stOBS_EXP As String = "CURR" & ControlChars.NewLine

        ' One line per currency in the field order SubNactiCurr_Click expects: flag, code, rate
        ' from EUR, then the other rates. The EUR line carries three further rates, e.g.
        ' Y;EUR;1.000;0,75;1,25;0,0417; the others carry two cross rates and an empty sixth field.
        ' Text is copied exactly as typed.
        Call SubExpRadFrmMDIcurr(stOBS_EXP, CStr(IIf(optEUR.Checked, "Y", "N")), txtBoxEUR.Text, txtKurzEURtoEUR.Text, txtKurzUSDtoEUR.Text, txtKurzGBPtoEUR.Text, txtKurzCU4toEUR.Text)
        Call SubExpRadFrmMDIcurr(stOBS_EXP, CStr(IIf(optUSD.Checked, "Y", "N")), txtBoxUSD.Text, txtKurzEURtoUSD.Text, txtKurzGBPtoUSD.Text, txtKurzCU4toUSD.Text, "")
        Call SubExpRadFrmMDIcurr(stOBS_EXP, CStr(IIf(optGBP.Checked, "Y", "N")), txtBoxGBP.Text, txtKurzEURtoGBP.Text, txtKurzUSDtoGBP.Text, txtKurzCU4toGBP.Text, "")
        If FceExistCU4() Then
            ' A code that is empty or made only of question marks, such as ???, is replaced by
            ' stMenaCU4_Akt before writing; changing the box this way also raises boZmenaCurr.
            If Trim(Replace(txtBoxCu4.Text, "?", "")) = "" Then txtBoxCu4.Text = stMenaCU4_Akt
            Call SubExpRadFrmMDIcurr(stOBS_EXP, CStr(IIf(optCU4.Checked, "Y", "N")), txtBoxCu4.Text, txtKurzEURtoCU4.Text, txtKurzUSDtoCU4.Text, txtKurzGBPtoCU4.Text, "")
        End If
        stRETURN = FceStrToFileSaveDial(stOBS_EXP, stAdr_Curr, stFName, UCase(FceTextJA("Zápis")) & " " & stTitleCurr & " " & FceTextJA("do textového souboru"), boStrSave, enFileTyp.enFileTxt)

        FceExportCurr = stRETURN <> ""
        If stRETURN = "" Then
            MsgBox(FceTextJA("NEúspěšný zápis") & " " & FceTextJA("do textového souboru") & " " & stRETURN & " !!!", MsgBoxStyle.Critical, stTitleCurr)
        Else
            MsgBox(FceTextJA("Úspěšný zápis") & " " & FceTextJA("do textového souboru") & " " & stRETURN & " !!!", MsgBoxStyle.Information, stTitleCurr)
        End If

    End Function
    ''' <summary>
    ''' Appends one semicolon-separated line to stOBS_EXP, which is passed by reference and grows
    ''' with each call; fields are written as given, without quoting.
    ''' </summary>
    Private Sub SubExpRadFrmMDIcurr(ByRef stOBS_EXP As String,
                                    ByVal stCURR_OPT As String, ByVal stCURR As String, ByVal stKURZ_EURto As String, ByVal stKURZ_1 As String, ByVal stKURZ_2 As String, ByVal stKURZ_3 As String)
        stOBS_EXP = stOBS_EXP & stCURR_OPT & ";" & stCURR & ";" & stKURZ_EURto & ";" & stKURZ_1 & ";" & stKURZ_2 & ";" & stKURZ_3 & vbNewLine
    End Sub

    ''' <summary>
    ''' Writes the current dtCurr rows to Curr_MDB.TXT under stAdr_Curr, in the same line format as
    ''' FceExportCurr, so SubNactiCurr_Click with boCURR_MDB set can read it back. Returns True only
    ''' when the file write succeeds; the database update before it reports nothing.
    ''' </summary>
    Public Function FceExportCurrMDB()
        Dim boExportOK As Boolean
        Dim boAUT_ACTIV As Boolean
        ' Pending changes in dtCurr are pushed to the database first, and any error is swallowed;
        ' Fill then reloads the table, so the file reflects what the table holds after the reload.
        Try
            taCurr.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
            taCurr.Update(dtCurr)
        Catch ex As Exception

        End Try
        taCurr.Fill(dtCurr)

        System.IO.Directory.CreateDirectory(stAdr_Curr)

        Dim stEUR As String = ""
        Dim stUSD As String = ""
        Dim stGBP As String = ""
        Dim stCU4 As String = ""
        Dim stChyba As String = ""
        Dim stCURR As String
        Dim stKURZ_EURto As String
        Dim stKURZ_1 As String
        Dim stKURZ_2 As String
        Dim stKURZ_3 As String
        Dim stFName As String = "Curr_MDB.TXT"
        Dim stOBS_EXP As String = "CURR" & ControlChars.NewLine
        Dim inAUT_IND_06 As Long

        ' Each column is read in its own Try, so one missing or unconvertible value only replaces
        ' that field: N for the flag, ??? for the code, 0 for a rate. Stop pauses in the debugger
        ' when boVyvojProstr is set.
        For Each rowCurr As ZalteVikSQLiDataSet.CurrRow In dtCurr
            inAUT_IND_06 = CLng(rowCurr.Item("idAut"))
            Try
                boAUT_ACTIV = CBool(rowCurr.Item("boCurrOpt"))
            Catch ex As Exception
                If boVyvojProstr Then Stop
                boAUT_ACTIV = False
            End Try
            Try
                stCURR = CStr(rowCurr.Item("stCurr"))
            Catch ex As Exception
                If boVyvojProstr Then Stop
                stCURR = "???"
            End Try
            Try
                stKURZ_EURto = CStr(rowCurr.Item("dbRateFromEur"))
            Catch ex As Exception
                If boVyvojProstr Then Stop
                stKURZ_EURto = "0"
            End Try

            Try
                stKURZ_1 = CStr(rowCurr.Item("dbRate_0"))
            Catch ex As Exception
                If boVyvojProstr Then Stop
                stKURZ_1 = "0"
            End Try
            Try
                stKURZ_2 = CStr(rowCurr.Item("dbRate_1"))
            Catch ex As Exception
                If boVyvojProstr Then Stop
                stKURZ_2 = "0"
            End Try
            Try
                stKURZ_3 = CStr(rowCurr.Item("dbRate_2"))
            Catch ex As Exception
                If boVyvojProstr Then Stop
                stKURZ_3 = "0"
            End Try

            ' Rows go into fixed buckets by idAut, 1 to 4 in the order stEUR, stUSD, stGBP, stCU4,
            ' so the file order does not depend on the table's row order. Rows with any other
            ' idAut collect in stChyba.
            Select Case inAUT_IND_06
                Case 1 To 4
                    Select Case inAUT_IND_06
                        Case 1
                            Call SubExpRadFrmMDIcurr(stEUR, CStr(IIf(boAUT_ACTIV, "Y", "N")), stCURR, stKURZ_EURto, stKURZ_1, stKURZ_2, stKURZ_3)
                        Case 2
                            Call SubExpRadFrmMDIcurr(stUSD, CStr(IIf(boAUT_ACTIV, "Y", "N")), stCURR, stKURZ_EURto, stKURZ_1, stKURZ_2, stKURZ_3)
                        Case 3
                            Call SubExpRadFrmMDIcurr(stGBP, CStr(IIf(boAUT_ACTIV, "Y", "N")), stCURR, stKURZ_EURto, stKURZ_1, stKURZ_2, stKURZ_3)
                        Case 4
                            Call SubExpRadFrmMDIcurr(stCU4, CStr(IIf(boAUT_ACTIV, "Y", "N")), stCURR, stKURZ_EURto, stKURZ_1, stKURZ_2, stKURZ_3)
                    End Select
                Case Else
                    Call SubExpRadFrmMDIcurr(stChyba, CStr(IIf(boAUT_ACTIV, "Y", "N")), stCURR, stKURZ_EURto, stKURZ_1, stKURZ_2, stKURZ_3)
            End Select
        Next
        ' stChyba is written only when no idAut 4 row exists, taking the fourth line's place; a
        ' second row with the same idAut adds another line to its bucket.
        stOBS_EXP = stOBS_EXP & stEUR & stUSD & stGBP & CStr(IIf(stCU4 = "", stChyba, stCU4))

        Dim stFullPathName As String = System.IO.Path.Combine(stAdr_Curr, stFName)
        Try
            ' WriteAllText replaces any earlier contents of the file; any I/O error becomes the
            ' False return and one message box.
            System.IO.File.WriteAllText(stFullPathName, stOBS_EXP)
            boExportOK = True
        Catch ex As Exception
            boExportOK = False
        End Try

        If Not boExportOK Then MsgBox(FceTextJA("NEúspěšný zápis") & " " & stTitleCurr & " " & FceTextJA("do textového souboru") & " " & stFullPathName & " !!!", MsgBoxStyle.Critical, stTitleCurr)

        Return boExportOK
    End Function


    ''' <summary>
    ''' An empty name with boPRAZDNY_NACTI True makes SubNactiCurr_Click open a file dialog.
    ''' </summary>
    Private Sub butNacti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNacti.Click
        Call SubNactiCurr_Click("", True, False)
    End Sub
    ''' <summary>
    ''' Replaces every box with the contents of a CURR text file: stVstupSoub_CURR names it
    ''' directly, boCURR_MDB forces Curr_MDB.TXT, and with no name boPRAZDNY_NACTI decides whether
    ''' to show an open dialog. With neither, nothing is read and the form is just cleared. The
    ''' boxes are cleared before any read, so an early exit leaves them empty, with boFormNaplnen
    ''' set True again so that later edits still set boZmenaCurr.
    ''' </summary>
    Public Sub SubNactiCurr_Click(ByVal stVstupSoub_CURR As String, ByVal boPRAZDNY_NACTI As Boolean, ByVal boCURR_MDB As Boolean)
        Dim inRADEK As Integer

        Dim stRADEK_ALL As String = ""
        Dim stSUBOR_RETURN As String = ""
        Dim stRADEK As String
        Dim inPosCR As Long
        Dim stREAD01 As String
        Dim stREAD02 As String
        Dim stMENA As String
        Dim stKURZ_EURto As String
        Dim stKURZ_1 As String
        Dim stKURZ_2 As String
        Dim stKURZ_3 As String

        System.IO.Directory.CreateDirectory(stAdr_Curr)
        boFormNaplnen = False
        If boCURR_MDB Then
            ' Builds the same folder and file name that FceExportCurrMDB writes.
            stVstupSoub_CURR = stAdr_Curr & "\" & "Curr_MDB.TXT"
        End If

        Call SubNulujZobrAktKurzy()
        If boPRAZDNY_NACTI Or Trim(stVstupSoub_CURR) <> "" Then
            If Trim(stVstupSoub_CURR) <> "" Then        'byl zadán název souboru
                CenterToParent()
                stSUBOR_RETURN = stVstupSoub_CURR
                If Not FceFileToStr(stSUBOR_RETURN, stRADEK_ALL) Then
                    MsgBox(FceTextJA("NAČTENÍ") & " " & stTitleCurr & " " & FceTextJA("z textového souboru") & " " & FceTextJA("BYLO NEÚSPĚŠNÉ !!!") & ControlChars.NewLine & stSUBOR_RETURN, MsgBoxStyle.Critical, stTitleCurr)
                    boFormNaplnen = True
                    Exit Sub
                End If
            Else
                If Not FceFileToStrOpenDial(stRADEK_ALL, stAdr_Curr, stSUBOR_RETURN, FceTextJA("NAČTENÍ") & " " & stTitleCurr & " " & FceTextJA("z textového souboru"), enFileTyp.enFileTxt) Then
                    boFormNaplnen = True
                    Exit Sub
                End If
            End If
            ' Splits off the first line; ControlChars.NewLine is CR LF, hence the skip of two
            ' characters. The header must read CURR in any letter case, otherwise loading stops.
            inPosCR = InStr(stRADEK_ALL, ControlChars.NewLine)
            If inPosCR = 0 Then
                stREAD02 = Trim(stRADEK_ALL)
                stRADEK_ALL = ""
            Else
                stREAD02 = Trim(Mid(stRADEK_ALL, 1, inPosCR - 1))
                stRADEK_ALL = Mid(stRADEK_ALL, inPosCR + 2)
            End If
            If stREAD02.ToUpper <> "CURR" Then
                MsgBox(FceTextJA("NEJDE O VSTUPNÍ SOUBOR") & " " & FceTextJA("pro") & " " & stTitleCurr & " !!!" & ControlChars.NewLine & stSUBOR_RETURN, MsgBoxStyle.Critical, stTitleCurr)
                boFormNaplnen = True
                Exit Sub
            End If
        End If

        inRADEK = 1
        ' Reads line by line until the text is used up; the file's trailing CR LF leaves an empty
        ' remainder, so the loop ends without a blank record.
        While stRADEK_ALL <> ""
            inPosCR = InStr(stRADEK_ALL, ControlChars.NewLine)
            If inPosCR = 0 Then
                stRADEK = stRADEK_ALL
                stRADEK_ALL = ""
            Else
                stRADEK = Mid(stRADEK_ALL, 1, inPosCR - 1)
                stRADEK_ALL = Mid(stRADEK_ALL, inPosCR + 2)
            End If
            ' Every field is reset per line, so a short line leaves the missing rates empty
            ' instead of carrying values over from the previous line.
            stREAD01 = ""
            stMENA = ""
            stKURZ_EURto = ""
            stKURZ_1 = ""
            stKURZ_2 = ""
            stKURZ_3 = ""
            stMENA = ""
            stKURZ_EURto = ""
            stKURZ_1 = ""
            stKURZ_2 = ""
            stKURZ_3 = ""
            ' Six fields in export order: flag, code, rate from EUR, then up to three further
            ' rates.
            Call SubImportUdaju(stRADEK, 6, stREAD01, stMENA, stKURZ_EURto, stKURZ_1, stKURZ_2, stKURZ_3)
            ' The code is matched exactly and case-sensitively; any other value, including an
            ' empty one from a blank line, fills the fourth-currency row and becomes
            ' stMenaCU4_Akt. Each currency's fields go back into the boxes FceExportCurr took them
            ' from.
            Select Case stMENA
                Case "EUR"
                    ' Any flag not starting with N, even an empty one, checks the radio button;
                    ' since all buttons share one group, the last such line wins.
                    If Mid(stREAD01, 1, 1).ToUpper <> "N" Then optEUR.Checked = True
                    txtBoxEUR.Text = stMENA
                    txtKurzEURtoEUR.Text = "1.000"
                    txtKurzUSDtoEUR.Text = stKURZ_1
                    txtKurzGBPtoEUR.Text = stKURZ_2
                    txtKurzCU4toEUR.Text = stKURZ_3
                Case "USD"
                    If Mid(stREAD01, 1, 1).ToUpper <> "N" Then optUSD.Checked = True
                    txtBoxUSD.Text = stMENA
                    txtKurzEURtoUSD.Text = stKURZ_EURto
                    txtKurzGBPtoUSD.Text = stKURZ_1
                    txtKurzCU4toUSD.Text = stKURZ_2
                Case "GBP"
                    If Mid(stREAD01, 1, 1).ToUpper <> "N" Then optGBP.Checked = True
                    txtBoxGBP.Text = stMENA
                    txtKurzEURtoGBP.Text = stKURZ_EURto
                    txtKurzUSDtoGBP.Text = stKURZ_1
                    txtKurzCU4toGBP.Text = stKURZ_2
                Case Else
                    If Mid(stREAD01, 1, 1).ToUpper <> "N" Then optCU4.Checked = True
                    txtBoxCu4.Text = stMENA
                    txtKurzEURtoCU4.Text = stKURZ_EURto
                    txtKurzUSDtoCU4.Text = stKURZ_1
                    txtKurzGBPtoCU4.Text = stKURZ_2
                    stMenaCU4_Akt = stMENA
            End Select
            inRADEK = inRADEK + 1
        End While

        ' boFormNaplnen is still False, so the Checked changes above did not redraw; the layout is
        ' applied once here, falling back to the EUR column when no button is checked.
        If optEUR.Checked Then
            SubZobrazKurzy(0)
        ElseIf optUSD.Checked Then
            SubZobrazKurzy(1)
        ElseIf optGBP.Checked Then
            SubZobrazKurzy(2)
        ElseIf optCU4.Checked Then
            SubZobrazKurzy(3)
        Else
            SubZobrazKurzy(0)
        End If

        boFormNaplnen = True
        ' A successful load counts as an unsaved change, so closing without OK asks first.
        boZmenaCurr = True
    End Sub
    ''' <summary>
    ''' Puts ??? into every code box and empties every rate box, including the fixed EUR→EUR box, so
    ''' values absent from the file show blank.
    ''' </summary>
    Private Sub SubNulujZobrAktKurzy()
        txtBoxEUR.Text = "???"
        txtKurzEURtoEUR.Text = ""
        txtKurzUSDtoEUR.Text = ""
        txtKurzGBPtoEUR.Text = ""
        txtKurzCU4toEUR.Text = ""
        txtBoxUSD.Text = "???"
        txtKurzEURtoUSD.Text = ""
        txtKurzGBPtoUSD.Text = ""
        txtKurzCU4toUSD.Text = ""
        txtBoxGBP.Text = "???"
        txtKurzEURtoGBP.Text = ""
        txtKurzUSDtoGBP.Text = ""
        txtKurzCU4toGBP.Text = ""
        txtBoxCu4.Text = "???"
        txtKurzEURtoCU4.Text = ""
        txtKurzUSDtoCU4.Text = ""
        txtKurzGBPtoCU4.Text = ""
    End Sub
    ''' <summary>
    ''' Splits stRADEK on semicolons into up to inPOC trimmed fields, returned in order through the
    ''' ByRef parameters. Fields missing from the line come back empty, text after the last
    ''' requested field is ignored, and indexes above 8 are dropped. Example:
    ''' Y;USD;1.333;1,667;0,0556; with inPOC 6 gives Y, USD, 1.333, 1,667, 0,0556 and an empty sixth
    ''' field.
    ''' </summary>
    Private Sub SubImportUdaju(ByVal stRADEK As String, ByVal inPOC As Integer, ByRef stUDAJ0 As String, Optional ByRef stUDAJ1 As String = "", Optional ByRef stUDAJ2 As String = "", Optional ByRef stUDAJ3 As String = "", Optional ByRef stUDAJ4 As String = "", Optional ByRef stUDAJ5 As String = "", Optional ByRef stUDAJ6 As String = "", Optional ByRef stUDAJ7 As String = "", Optional ByRef stUDAJ8 As String = "")
        Dim inPos0 As Integer
        Dim stPOM As String
        Dim inRET As Integer
        For inRET = 0 To inPOC - 1
            inPos0 = InStr(stRADEK, ";")
            If inPos0 = 0 Then
                stPOM = Trim(stRADEK)
                stRADEK = ""
            Else
                stPOM = Trim(Mid(stRADEK, 1, inPos0 - 1))
                stRADEK = Mid(stRADEK, inPos0 + 1)
            End If
            Select Case inRET
                Case 0
                    stUDAJ0 = stPOM
                Case 1
                    stUDAJ1 = stPOM
                Case 2
                    stUDAJ2 = stPOM
                Case 3
                    stUDAJ3 = stPOM
                Case 4
                    stUDAJ4 = stPOM
                Case 5
                    stUDAJ5 = stPOM
                Case 6
                    stUDAJ6 = stPOM
                Case 7
                    stUDAJ7 = stPOM
                Case 8
                    stUDAJ8 = stPOM
            End Select
        Next
    End Sub
    ''' <summary>
    ''' FceZapisCurrOK clears boZmenaCurr, so the close that follows does not ask; when a database
    ''' row cannot be written the form stays open with its edits.
    ''' </summary>
    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        If FceZapisCurrOK() Then
            Me.Close()
        Else
            MsgBox(FceTextJA("NEúspěšný zápis") & " " & stTitleCurr & " !!!", MsgBoxStyle.Critical, stTitleCurr)
        End If
    End Sub
    ''' <summary>
    ''' Writes the four rate rows through taCurr.UpdateQuery, passing the radio state, the code, the
    ''' rates and, as the last argument, 1 to 4, the same numbers FceExportCurrMDB uses as idAut
    ''' buckets. Each row is written in its own Try, so one failing row does not stop the others.
    ''' </summary>
    Public Function FceZapisCurrOK() As Boolean
        Dim dbKurz_EUR As Double
        Dim dbKurz_USD As Double
        Dim dbKurz_GBP As Double
        Dim dbKurz_CU4 As Double
        Dim boZapisOK As Boolean = True

        ' The third argument is 1 for the rate from EUR and 0 for the other rates. Only the EUR
        ' row has three further rates; the other rows send 0 in the fourth rate slot.
        Call FceDoubleTryParseOK(txtKurzEURtoEUR.Text, dbKurz_EUR, 1)
        Call FceDoubleTryParseOK(txtKurzUSDtoEUR.Text, dbKurz_USD, 0)
        Call FceDoubleTryParseOK(txtKurzGBPtoEUR.Text, dbKurz_GBP, 0)
        Call FceDoubleTryParseOK(txtKurzCU4toEUR.Text, dbKurz_CU4, 0)
        Try
            taCurr.UpdateQuery(optEUR.Checked, "EUR", CDec(dbKurz_EUR), CDec(dbKurz_USD), CDec(dbKurz_GBP), CDec(dbKurz_CU4), 1)
        Catch ex As Exception
            boZapisOK = False
            If boVyvojProstr Then Stop
        End Try
        ' The four Double variables are reused by position, not by currency: for the USD row
        ' dbKurz_EUR holds USD per EUR, dbKurz_USD USD per GBP and dbKurz_GBP USD per unit of the
        ' fourth currency.
        Call FceDoubleTryParseOK(txtKurzEURtoUSD.Text, dbKurz_EUR, 1)
        Call FceDoubleTryParseOK(txtKurzGBPtoUSD.Text, dbKurz_USD, 0)
        Call FceDoubleTryParseOK(txtKurzCU4toUSD.Text, dbKurz_GBP, 0)
        Try
            taCurr.UpdateQuery(optUSD.Checked, "USD", CDec(dbKurz_EUR), CDec(dbKurz_USD), CDec(dbKurz_GBP), CDec(0), 2)
        Catch ex As Exception
            boZapisOK = False
            If boVyvojProstr Then Stop
        End Try

        Call FceDoubleTryParseOK(txtKurzEURtoGBP.Text, dbKurz_EUR, 1)
        Call FceDoubleTryParseOK(txtKurzUSDtoGBP.Text, dbKurz_USD, 0)
        Call FceDoubleTryParseOK(txtKurzCU4toGBP.Text, dbKurz_GBP, 0)
        Try
            taCurr.UpdateQuery(optGBP.Checked, "GBP", CDec(dbKurz_EUR), CDec(dbKurz_USD), CDec(dbKurz_GBP), CDec(0), 3)
        Catch ex As Exception
            boZapisOK = False
            If boVyvojProstr Then Stop
        End Try

        Call FceDoubleTryParseOK(txtKurzEURtoCU4.Text, dbKurz_EUR, 1)
        Call FceDoubleTryParseOK(txtKurzUSDtoCU4.Text, dbKurz_USD, 0)
        Call FceDoubleTryParseOK(txtKurzGBPtoCU4.Text, dbKurz_GBP, 0)
        Try
            ' The fourth row stores the code exactly as typed in txtBoxCu4, while the other rows
            ' always store fixed codes.
            taCurr.UpdateQuery(optCU4.Checked, txtBoxCu4.Text, CDec(dbKurz_EUR), CDec(dbKurz_USD), CDec(dbKurz_GBP), CDec(0), 4)
        Catch ex As Exception
            boZapisOK = False
            If boVyvojProstr Then Stop
        End Try

        If boZapisOK Then boZmenaCurr = False
        FceZapisCurrOK = boZapisOK
    End Function
End Class
