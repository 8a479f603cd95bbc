Option Explicit On

''' <summary>
''' Multi-way bets: a ticket on which some matches carry a double tip (e.g. 10) and some a triple
''' tip (1X2) is split into 2^dvojtipy * 3^trojtipy single tickets, counted by FceCelkPocKomb.
''' </summary>
Public Class frmMDIviceCest

    Public stVstupniParam_MULT As String
    Public stVstupniSouborMULT As String

    Private stTitleViceCest As String

    ''' <summary>
    ''' FceCelkPocKomb multiplies in Integer, so at most 19 tips in all (3^19 still fits).
    ''' </summary>
    Private Const inTipuMax As Integer = 19


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        SubMoveResize()
    End Sub

    Private Sub frmMDIviceCest_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        SubMoveResize()
    End Sub

    Private Sub frmMDIviceCest_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        SubMoveResize()
    End Sub

    ''' <summary>
    ''' Same placement rule as frmMDIsystSazky, for the fixed 500 by 300 size: an overflowing Normal
    ''' form is shifted left or up, and maximized if it still does not fit; a Maximized form is
    ''' restored once the parent has room for it.
    ''' </summary>
    Private Sub SubMoveResize()
        Dim inTop As Integer
        Dim inLeft As Integer

        With frmMDIparent
            If Me.Left < 0 Then Me.Left = 0
            If Me.Top < 0 Then Me.Top = 0

            If frmMDIparent.boJen1Form = True Then Exit Sub

            If Me.WindowState = FormWindowState.Maximized Then
                inLeft = .Width - 500 - 20
                inTop = .Height - 300 - 64
                If inLeft >= 0 And inTop >= 0 Then
                    Me.WindowState = FormWindowState.Normal
                    Me.Top = 0
                End If
            ElseIf Me.WindowState = FormWindowState.Normal Then
                inLeft = .Width - 500 - 20 - Me.Left
                inTop = .Height - 300 - 64 - Me.Top
                If inLeft < 0 And (Me.Left + inLeft) >= 0 Then
                    Me.Left = Me.Left + inLeft
                    inLeft = 0
                End If
                If inTop < 0 And (Me.Top + inTop) >= 0 Then
                    Me.Top = Me.Top + inTop
                    inTop = 0
                End If
                If inLeft < 0 Or inTop < 0 Then Me.WindowState = FormWindowState.Maximized
            End If
        End With
    End Sub

    Private Sub frmMDIviceCest_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Timer1.Enabled = False
    End Sub

    Private Sub frmMDIviceCest_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        Me.ShowIcon = False
        Call SubMoveResize()

        stTitleViceCest = "MULT : " & FceStr1charToUp(FceTextJA("Vícecestné sázky"))
        '------------------------------------------------------------------------------
        labNadpis1.Text = FceTextJA("Vícecestné sázky")
        GroupBoxIN.Text = FceTextJA("Vícecestná sázka") & " : "
        labPocDvojtipu.Text = FceTextJA("Počet dvojtipů") & " : "
        labPocTrojtipu.Text = FceTextJA("Počet trojtipů") & " : "
        butShow.Text = FceTextJA("Zobrazit")
        GroupBoxOUT.Text = FceTextJA("Vygenerované sázenky") & " : "
        labPocetSazenek.Text = FceTextJA("Počet sázenek") & " : "
        '------------------------------------------------------------------------------

        ' The count shows "..." until a field is left or butShow is clicked.
        SubNulPocty()
    End Sub

    ''' <summary>
    ''' An empty or non-numeric count is refused as in frmMDIkoefNavr: a message, and Cancel keeps
    ''' the cursor in the box. A valid count is shown at once.
    ''' </summary>
    Private Sub txtDvojtipu_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDvojtipu.Validating
        If Not FceTxtBox_ValidatingOK(Me.txtDvojtipu) Then e.Cancel = True
    End Sub
    Private Sub txtTrojtipu_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTrojtipu.Validating
        If Not FceTxtBox_ValidatingOK(Me.txtTrojtipu) Then e.Cancel = True
    End Sub

    Private Function FceTxtBox_ValidatingOK(ByVal txtPOCET As TextBox) As Boolean
        Dim byPOC As Byte

        FceTxtBox_ValidatingOK = True
        If Not FceByteTryParseOK(txtPOCET.Text, byPOC) Then
            MsgBox(FceTextJA("Nenumerická hodnota") & " !!!", vbCritical + vbOKOnly, stTitleViceCest)
            FceTxtBox_ValidatingOK = False
            SubNulPocty()
        Else
            SubShowPocty()
        End If
    End Function

    Private Sub butShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butShow.Click
        SubShowPocty()
    End Sub

    Private Sub SubNulPocty()
        txtTiketu.Text = "..."
    End Sub

    ''' <summary>
    ''' All tips go on the ticket, so FceCelkPocKomb takes their sum with no singles: 2 double and
    ''' 1 triple tips give 2*2*3 = 12 tickets. An unreadable or too large count shows "???".
    ''' </summary>
    Private Sub SubShowPocty()
        Dim byDvo As Byte
        Dim byTro As Byte
        Dim lnPocet As Long

        lnPocet = 0
        If FceByteTryParseOK(txtDvojtipu.Text, byDvo) And FceByteTryParseOK(txtTrojtipu.Text, byTro) Then
            If CInt(byDvo) + byTro <= inTipuMax Then lnPocet = FceCelkPocKomb(CInt(byDvo) + byTro, byTro, byDvo, 0)
        End If

        If lnPocet = 0 Then
            txtTiketu.Text = "???"
        Else
            txtTiketu.Text = Format(lnPocet, "########0")
        End If
    End Sub

End Class
