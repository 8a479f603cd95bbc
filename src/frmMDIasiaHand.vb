''' <summary>
''' Computes the payout of an Asian handicap bet from the odds, stake, handicap type and final score
''' on the form, and keeps the window inside frmMDIparent. Load translates the labels and fills both
''' combo lists. After that, each input change, the button and the load itself run
''' SubVypoctiZobrVyhry, which checks odds and stake, reads the score, and then settles either one
''' bet or a quarter handicap split into two half-stake bets. FceVyhraAsi settles each bet by adding
''' the handicap to the score, and returns a win, loss or refund amount with a result text. Timer
''' ticks, moves and resizes all run SubMoveResize, and the timer runs from load until the form
''' closes.
''' </summary>
Public Class frmMDIasiaHand
    Public stVstupniParam_ASIA As String    ' vstupni parametry (odpovida "omezeni"), C1=Rada , C2=Text Rada , C3=Text1 , C4=Text2 , oddeleno ciarkou , This.Tag = stVstupniParam
    Public stVstupniSouborASIA As String    'nazev vstupniho souboru
    '
    Private stTitleAsiaHand As String       'titulek okna

    ''' <summary>
    ''' Rechecks the placement on every tick, at the Timer's default interval because none is set in
    ''' the designer, so the window follows size changes of frmMDIparent that raise no event on this
    ''' form.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        SubMoveResize()
    End Sub

    ''' <summary>
    ''' Resizing and moving run the same check. Setting Left, Top, Height or WindowState inside
    ''' SubMoveResize raises these events again, so it re-enters until the position stops changing.
    ''' </summary>
    Private Sub frmMDIasiaHand_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        SubMoveResize()
    End Sub

    Private Sub frmMDIasiaHand_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        SubMoveResize()
    End Sub

    ''' <summary>
    ''' Keeps this window inside frmMDIparent, using the fixed size 418 by 390 that matches the
    ''' designer's MaximumSize. The position is first clamped to non-negative values. Unless
    ''' boJen1Form is set, a maximized window is then restored when the parent has room. A normal
    ''' window that overflows is shifted left and up, or maximized when shifting cannot make it fit.
    ''' The extra 20 and 64 are subtracted from the parent's width and height before comparing.
    ''' </summary>
    Private Sub SubMoveResize()
        Dim iiRozdil_Wi, iiRozdil_He As Integer
        Dim stTest, stHelp As String
        Dim iiTopDiff As Integer
        With frmMDIparent
            ' Clamping comes before the boJen1Form exit, so it applies in every mode.
            If Me.Left < 0 Then
                Me.Left = 0
            End If
            If Me.Top < 0 Then
                Me.Top = 0
            End If
            If frmMDIparent.boJen1Form Then
                Exit Sub
            End If

            stTest = "Wi=" & CStr(.Width) & " MinWi=" & CStr(418) & " He=" & CStr(.Height) & " MinHe=" & CStr(390)
            If Me.WindowState = FormWindowState.Maximized Then
                ' v jake okno je maximized, tak se hned dám do "velikostuznameho" stavu : normal 418 x 390 , pokud se do nej vejdu.
                iiRozdil_Wi = .Width - 418 - 20
                iiRozdil_He = .Height - 390 - 64
                ' Example: a parent of 900 by 500 gives 462 and 46, both non-negative, so the
                ' window returns to Normal at height 390 and top 0. A parent height of 450 gives
                ' -4, so the window stays maximized.
                If iiRozdil_Wi >= 0 And iiRozdil_He >= 0 Then
                    Me.WindowState = FormWindowState.Normal
                    Me.Height = 390
                    Me.Top = 0
                End If
            ElseIf Me.WindowState = FormWindowState.Normal Then
                stTest = "Wi=" & CStr(.Width) & " MinWi=" & CStr(418) & " He=" & CStr(.Height) & " MinHe=" & CStr(390) _
                                    & "Me.Top=" & CStr(Me.Top) & "Me.Left=" & CStr(Me.Left)
                stHelp = CStr(Math.Min(Me.Height, 390))  ' nemam byt vetsi nez min. Je to kvuli tomu, ze pri MINIMIZE+MAXIMIZE me Form.HEIGHT = 1200 a ne MINIMUM.HEIGHT=390
                ' A negative value is the number of pixels by which the window overflows the right
                ' or bottom. Example: parent width 800 and Left 400 give 800 - 418 - 20 - 400 =
                ' -38.
                iiRozdil_Wi = .Width - 418 - 20 - Me.Left
                iiRozdil_He = CInt(.Height - CDbl(stHelp) - 64 - Me.Top)
                If iiRozdil_Wi < 0 Or iiRozdil_He < 0 Then
                    ' Continuing the example, 400 - 38 = 362 is still non-negative, so the window
                    ' moves left by 38 and the width is settled. With Left at only 20 no shift is
                    ' made and the overflow remains.
                    If iiRozdil_Wi < 0 And Me.Left + iiRozdil_Wi >= 0 Then     'ted se vejdu jen se zmenou LEFT. Na DESNO se jeste vleze , ale jeste jsem se nevlezl na down. Musim tedy snizit pozice doleva a nahoru
                        Me.Left = Me.Left + iiRozdil_Wi
                        iiRozdil_Wi = 0    ' okno se na LEFT vleze uz
                    End If
                    ' ted nemohu zvetsit sirku ani vysku okna, ale lze snizit LEFT a TOP.
                    If iiRozdil_He < 0 And Me.Top + iiRozdil_He >= 0 Then      'ted se vejdu jen se zmenou TOP. Na DOWN se jeste vleze , ale jeste jsem se nevlezl na LEFT. Musim snizit pozici TOP a LEFT
                        ' Example: parent height 600, Top 200 and capped height 390 give 600 - 390
                        ' - 64 - 200 = -54. Since 54 is below 200, Top becomes 146 and the height
                        ' is settled.
                        iiTopDiff = Me.Top
                        If Math.Abs(iiRozdil_He) < iiTopDiff Then   ' vejdu s TOP-em, aniz bych LEFT menil
                            Me.Top = Me.Top + iiRozdil_He       ' stejne jako Me.Top = Me.Top - Math.Abs(iiRozdil_He)
                            iiRozdil_He = 0     ' okno se pod oknem MDI-parenta nema dit a Top je uz 0
                        Else    ' vejdu s TOP-em pouze, pokud mInI-ZALOHA snizim
                            ' The window goes to the top edge and the shortage is reduced by the
                            ' old Top. Only a window taller than 390 may then shrink by the rest.
                            Me.Top = 0
                            iiRozdil_He = iiRozdil_He + iiTopDiff
                            Dim iAvailable_He As Integer = Me.Height - 390
                            If iAvailable_He > 0 AndAlso Math.Abs(iiRozdil_He) < iAvailable_He Then
                                Me.Height = Me.Height + iiRozdil_He ' stejne jako Me.Height = Me.Height - Math.Abs(iiRozdil_He)
                                iiRozdil_He = 0
                            End If
                            iiTopDiff = iiTopDiff + iiRozdil_He ' zmena TOP
                        End If
                    End If
                    ' Any overflow that shifting could not remove maximizes the window; the next
                    ' SubMoveResize call then tries the restore branch above.
                    If iiRozdil_Wi < 0 Or iiRozdil_He < 0 Then ' jeste se nevejdu
                        Me.WindowState = FormWindowState.Maximized
                    End If
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Stops the timer so no further ticks reposition a closed form.
    ''' </summary>
    Private Sub frmMDIasiaHand_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Order matters here. The timer starts and placement runs first, then the texts are set. Both
    ''' combo lists are filled before SubVypoctiZobrVyhry runs, because it reads their SelectedItem.
    ''' </summary>
    Private Sub frmMDIasiaHand_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        Me.ShowIcon = False
        SubMoveResize()

        ' Visible texts pass through FceTextJA with the Czech text as key, and most also through
        ' FceStr1charToUp, so the designer's Czech texts are replaced on every load.
        stTitleAsiaHand = "ASIA : " & FceStr1charToUp(FceTextJA("Asijské handicapy"))
        labNadpis1.Text = FceStr1charToUp(FceTextJA("Asijské handicapy"))
        '
        ' jazykove verze - pro ostatni (neslovensky a nebo neceske) jazyky:
        GroupBoxIN.Text = FceStr1charToUp(FceTextJA("Asijský handicap")) & " : "
        labKurz.Text = FceStr1charToUp(FceTextJA("kurz")) & " : "
        labVkladIn.Text = FceStr1charToUp(FceTextJA("vklad")) & " : "
        labVklad.Text = FceStr1charToUp(FceTextJA("vklad"))
        labDruhKurzu.Text = FceStr1charToUp(FceTextJA("Druh kurzu")) & " : "
        labVysledek.Text = FceStr1charToUp(FceTextJA("Výsledek")) & " : "
        butShow.Text = FceTextJA("Zobrazit")
        GroupBoxOUT.Text = FceStr1charToUp(FceTextJA("Výhry")) & " : "
        labHandicap.Text = FceTextJA("Handicap")
        labCelkVyhra.Text = FceTextJA("Celková výhra")

        ' Scores run from 5:0 to 0:5 in home:away order; index 5 is 0:0, the same item that Text
        ' names.
        With cmbVysledek
            .Items.Clear()
            .Items.Add("5:0")
            .Items.Add("4:0")
            .Items.Add("3:0")
            .Items.Add("2:0")
            .Items.Add("1:0")
            .Items.Add("0:0")
            .Items.Add("0:1")
            .Items.Add("0:2")
            .Items.Add("0:3")
            .Items.Add("0:4")
            .Items.Add("0:5")
            .Text = "0:0"
            .SelectedIndex = 5
        End With
        '
        With cmbDruhKurzu
            .Items.Clear()
            ' One item is added per ENtk value from enKonH00_1 to enAsiCel500_Hos, with its text
            ' from FceTypKurText. SubVypoctiZobrVyhry matches these texts after stripping _1, _2
            ' and ASI, so changing that text output changes which branch runs.
            For enNtk As ENtk = ENtk.enKonH00_1 To ENtk.enAsiCel500_Hos
                .Items.Add(FceTypKurText(enNtk))
            Next enNtk
            .SelectedIndex = 0
        End With
        '
        SubVypoctiZobrVyhry()
    End Sub

    ''' <summary>
    ''' The _1 marker in the chosen text names the home side as the one bet on; any other text shows
    ''' the away label. SubVypoctiZobrVyhry reads the same marker to set boVSAZI_DOM_1.
    ''' </summary>
    Private Sub cmbDruhKurzu_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDruhKurzu.DropDownClosed
        Dim stDruhKurzu As String
        cmbDruhKurzu.SelectionLength = 0
        stDruhKurzu = cmbDruhKurzu.SelectedItem
        labDom_Hos.Text = IIf(InStr(stDruhKurzu, "_1") > 0, "_1 ... " & FceTextJA("Domácí"), "_2 ... " & FceTextJA("Hosté"))
        SubVypoctiZobrVyhry()
    End Sub

    Private Sub txtKurzIN_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurzIN.LostFocus
        SubVypoctiZobrVyhry()
    End Sub

    Private Sub cmbVysledek_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbVysledek.DropDownClosed
        SubVypoctiZobrVyhry()
    End Sub

    ''' <summary>
    ''' Runs on every edit of the stake, so each keystroke rechecks odds and stake and redraws the
    ''' results.
    ''' </summary>
    Private Sub txtVkladIN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVkladIN.TextChanged
        SubVypoctiZobrVyhry()
    End Sub

    ''' <summary>
    ''' Reads txtKurzIN and writes the parsed odds to sg_KURZ only when FceSingleTryParseOK
    ''' succeeds; otherwise the caller's variable keeps its value. A non-numeric entry shows a
    ''' critical message box and returns False. A blank entry shows the not-entered message and
    ''' returns False.
    ''' </summary>
    Private Function FceVstupKurzOK(ByRef sg_KURZ As Single) As Boolean
        Dim boVstupOK As Boolean   'JE VSTUP OK ?,  TRUE = vstup je OK
        Dim sgVstup As Single
        Dim stNadpis As String
        Dim stTest As String
        Dim stHelp As String
        Dim boHelp As Boolean
        '
        boVstupOK = True 'tip, ze vstup je OK
        stNadpis = FceTextJA("Nesprávné zadání").ToUpper & " - " & FceStr1charToUp(FceTextJA("kurz"))
        stTest = ""
        '
        stHelp = Trim(txtKurzIN.Text)
        If Trim(stHelp) = "" Then
            MsgBox(FceStr1charToUp(FceTextJA("kurz")) & " " & FceTextJA("NEBYL ZADÁN !!!") & vbCrLf & stTest, MsgBoxStyle.Critical, stNadpis)
            Return False    'nahozen vyber
        ElseIf FceSingleTryParseOK(stHelp, sgVstup, 0) Then  'cislo OK
            '
            sg_KURZ = sgVstup
        Else
            boVstupOK = False   'NEJE cislo
        End If
        If (boVstupOK = False) Then   'chybne zadani
            MsgBox(FceStr1charToUp(FceTextJA("kurz")) & " " & FceTextJA("JE NESPRÁVNÝ !!!") & vbCrLf & stTest, MsgBoxStyle.Critical, stNadpis)
            boHelp = False    'nahozen vyber
        End If

        boHelp = boVstupOK
        FceVstupKurzOK = boHelp
    End Function

    ''' <summary>
    ''' Same checks as FceVstupKurzOK, applied to txtVkladIN and written to sg_VKLAD.
    ''' </summary>
    Private Function FceVstupVkladOK(ByRef sg_VKLAD As Single) As Boolean
        Dim boVstupOK As Boolean   'JE VSTUP OK ?,  TRUE = vstup je OK
        Dim sgVstup As Single
        Dim stNadpis As String
        Dim stTest As String
        Dim stHelp As String
        Dim boHelp As Boolean
        '
        boVstupOK = True 'tip, ze vstup je OK
        stNadpis = FceTextJA("Nesprávné zadání").ToUpper & " - " & FceStr1charToUp(FceTextJA("vklad"))
        stTest = ""
        '
        stHelp = Trim(txtVkladIN.Text)
        If Trim(stHelp) = "" Then
            MsgBox(FceStr1charToUp(FceTextJA("vklad")) & " " & FceTextJA("NEBYL ZADÁN !!!") & vbCrLf & stTest, MsgBoxStyle.Critical, stNadpis)
            Return False    'nahozen vyber
        ElseIf FceSingleTryParseOK(stHelp, sgVstup, 0) Then  'cislo OK
            '
            sg_VKLAD = sgVstup
        Else
            boVstupOK = False   'NEJE cislo
        End If
        If (boVstupOK = False) Then   'chybne zadani
            MsgBox(FceStr1charToUp(FceTextJA("vklad")) & " " & FceTextJA("JE NESPRÁVNÝ !!!") & vbCrLf & stTest, MsgBoxStyle.Critical, stNadpis)
            boHelp = False    'nahozen vyber
        End If

        boHelp = boVstupOK
        FceVstupVkladOK = boHelp
    End Function


    ''' <summary>
    ''' Clears the total first; SubVypoctiZobrVyhry clears it again and refills it only if both
    ''' inputs pass.
    ''' </summary>
    Private Sub butShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butShow.Click
        SubNulujZobrVyhry()
        SubVypoctiZobrVyhry()
    End Sub

    Private Sub SubNulujZobrVyhry()
        txtCelkVyhra.Text = ""
    End Sub

    ''' <summary>
    ''' Validates the inputs, parses the score and decides whether the handicap is a quarter line.
    ''' It then shows either one result in labText0, or two half-stake rows with their lines, plus
    ''' the total in txtCelkVyhra.
    ''' </summary>
    Private Sub SubVypoctiZobrVyhry()
        Dim stDruhKurzu, stHelp As String ' druh kurzu , cislo kurzu
        Dim iiPozDve As Integer    'pozice "dvojtecky" v odpovedi
        Dim sgKurzASIA As Single    'kurz
        Dim sgVkladASIA As Single   'vklad
        Dim sgVklad2, sgHelpVklad As Single
        Dim boVSAZI_DOM_1, boVSAZI_DOM_2 As Boolean
        Dim stDruh_H1, stDruh_H2 As String
        Dim sgVYH_Cel, sgVYH_2 As Single
        Dim sgVYH_H1, sgVYH_H2 As Single
        Dim stVYN_H1, stResultHelp1, stResultHelp2 As String
        '
        SubNulujZobrVyhry()
        ' If either check fails, the total stays blank and the other outputs keep their previous
        ' values.
        If Not FceVstupKurzOK(sgKurzASIA) Then Exit Sub
        If Not FceVstupVkladOK(sgVkladASIA) Then Exit Sub

        sgVYH_H1 = 0.0
        sgVYH_H2 = 0.0
        '
        stHelp = cmbVysledek.SelectedItem
        ' The score item is split at the colon into home goals sgVYH_H1 and away goals sgVYH_H2. A
        ' side that does not parse counts as 0, and an item without a colon leaves both at 0.
        iiPozDve = InStr(stHelp, ":")
        If iiPozDve > 0 Then
            stVYN_H1 = Trim(Mid(stHelp, 1, iiPozDve - 1))
            If Not FceSingleTryParseOK(stVYN_H1, sgVYH_H1, 0) Then
                sgVYH_H1 = 0.0
            End If
            stVYN_H1 = Trim(Mid(stHelp, iiPozDve + 1))
            If Not FceSingleTryParseOK(stVYN_H1, sgVYH_H2, 0) Then
                sgVYH_H2 = 0.0
            End If
        End If
        '
        ' NOTE : Vseobecne pro klasicky asijsky handicap :
        '   1. stDruh_H1 := "0:0,25" ; stDruh_H2 := "0:0,50" ; Vklad 1. := 1/2 * Handicap 1. ; Vklad 2. := 1/2 * Handicap 2. ; celkova vyhra := vyhra h1 + vyhra h2
        '   2. stDruh_H1 := "0:0,25" ; stDruh_H2 := "0:0"    ; Vklad 1. := 1/2 * Handicap 1. ; Vklad 2. := neplatny (vraceni vkladu)    ; celkova vyhra := vyhra h1 + vraceni vkladu
        '   3. stDruh_H1 := "0:0"    ; stDruh_H2 := "0:0,25" ; Vklad 1. := neplatny (vraceni vkladu) ; Vklad 2. := 1/2 * Handicap 1.     ; celkova vyhra := vyhra h2 + vraceni vkladu
        '
        stDruhKurzu = Trim(cmbDruhKurzu.SelectedItem)
        ' A _1 marker means a bet on the home side; anything else is treated as away. The markers
        ' and the text ASI, matched case-insensitively, are then removed so only the line, such as
        ' 0:0,75, reaches the Select Case.
        boVSAZI_DOM_1 = (InStr(stDruhKurzu, "_1") > 0)
        stDruhKurzu = Trim(Replace(Replace(stDruhKurzu, "_1", ""), "_2", ""))
        stDruhKurzu = Trim(Replace(stDruhKurzu, "ASI", "", , , vbTextCompare))
        stDruh_H1 = ""
        stDruh_H2 = ""

        ' Each quarter line maps to its two neighbouring lines, with the handicap kept on the same
        ' side of the colon. Any other text leaves stDruh_H1 empty and is settled as one bet.
        Select Case stDruhKurzu
            Case ("0:0,25") 'asijsky handicap: h1 = 0:0 ; h2 = 0:0,5
                stDruh_H1 = "0:0"
                stDruh_H2 = "0:0,5"
            Case ("0,25:0") 'asijsky handicap: h1 = 0:0 ; h2 = 0,5:0
                stDruh_H1 = "0:0"
                stDruh_H2 = "0,5:0"
            Case ("0:0,75") 'asijsky handicap: h1 = 0:0,5 ; h2 = 0:1,0
                stDruh_H1 = "0:0,5"
                stDruh_H2 = "0:1,0"
            Case ("0,75:0") 'asijsky handicap: h1 = 0,5:0 ; h2 = 1,0:0
                stDruh_H1 = "0,5:0"
                stDruh_H2 = "1,0:0"
            Case ("0:1,25") 'asijsky handicap: h1 = 0:1 ; h2 = 0:1,5
                stDruh_H1 = "0:1"
                stDruh_H2 = "0:1,5"
            Case ("1,25:0") 'asijsky handicap: h1 = 1:0 ; h2 = 1,5:0
                stDruh_H1 = "1:0"
                stDruh_H2 = "1,5:0"
            Case ("0:1,75") 'asijsky handicap: h1 = 0:1,5 ; h2 = 0:2,0
                stDruh_H1 = "0:1,5"
                stDruh_H2 = "0:2,0"
            Case ("1,75:0") 'asijsky handicap: h1 = 1,5:0 ; h2 = 2,0:0
                stDruh_H1 = "1,5:0"
                stDruh_H2 = "2,0:0"
            Case ("0:2,25") 'asijsky handicap: h1 = 0:2 ; h2 = 0:2,5
                stDruh_H1 = "0:2"
                stDruh_H2 = "0:2,5"
            Case ("2,25:0") 'asijsky handicap: h1 = 2:0 ; h2 = 2,5:0
                stDruh_H1 = "2:0"
                stDruh_H2 = "2,5:0"
            Case ("0:2,75") 'asijsky handicap: h1 = 0:2,5 ; h2 = 0:3,0
                stDruh_H1 = "0:2,5"
                stDruh_H2 = "0:3,0"
            Case ("2,75:0") 'asijsky handicap: h1 = 2,5:0 ; h2 = 3,0:0
                stDruh_H1 = "2,5:0"
                stDruh_H2 = "3,0:0"
        End Select
        '
        boVSAZI_DOM_2 = (stDruh_H1 <> "")
        ' A True boVSAZI_DOM_2 means a split bet: the two-row table is shown and labText0 is
        ' hidden, and the reverse otherwise.
        labText0.Visible = Not boVSAZI_DOM_2
        labNum1.Visible = boVSAZI_DOM_2
        labNum2.Visible = boVSAZI_DOM_2
        labText1.Visible = boVSAZI_DOM_2
        labText2.Visible = boVSAZI_DOM_2
        labHandicap.Visible = boVSAZI_DOM_2
        labVklad.Visible = boVSAZI_DOM_2
        txtHand1.Visible = boVSAZI_DOM_2
        txtHand2.Visible = boVSAZI_DOM_2
        txtVklad1.Visible = boVSAZI_DOM_2
        txtVklad2.Visible = boVSAZI_DOM_2
        labText1.Visible = boVSAZI_DOM_2
        labText2.Visible = boVSAZI_DOM_2
        stResultHelp1 = ""
        stResultHelp2 = ""
        '
        If stDruh_H1 = "" Then  ' asijsky handicap s hlavni linii stejnymi sazkami
            ' Single bet: the full stake is settled against the whole stripped line, and the total
            ' is that one payout.
            sgVYH_2 = 0.0
            sgVklad2 = 0.0
            stResultHelp2 = ""
            '
            sgVYH_Cel = FceVyhraAsi(sgKurzASIA, sgVkladASIA, stDruhKurzu, boVSAZI_DOM_1, sgVYH_H1, sgVYH_H2, stResultHelp1)
            labText0.Text = stResultHelp1   ' jen H1
            txtCelkVyhra.Text = Format(sgVYH_Cel, "######0.00")
        Else    ' asijsky handicap s hlavni linii nestejnymi sazkami
            sgHelpVklad = 0.5 * sgVkladASIA
            sgVklad2 = sgHelpVklad
            '
            sgVYH_Cel = FceVyhraAsi(sgKurzASIA, sgHelpVklad, stDruh_H1, boVSAZI_DOM_1, sgVYH_H1, sgVYH_H2, stResultHelp1)
            ' Both calls get the same score and differ only in line, so the halves can end as win
            ' and refund, refund and loss, or the same result.
            sgVYH_2 = FceVyhraAsi(sgKurzASIA, sgVklad2, stDruh_H2, boVSAZI_DOM_1, sgVYH_H1, sgVYH_H2, stResultHelp2)
            '
            txtHand1.Text = Replace(stDruh_H1, ":", " : ")
            txtHand2.Text = Replace(stDruh_H2, ":", " : ")
            txtVklad1.Text = Format(sgHelpVklad, "####0.00")
            txtVklad2.Text = Format(sgVklad2, "####0.00")
            labText1.Text = stResultHelp1   ' H1
            labText2.Text = stResultHelp2   ' H2
            ' The total sums both returned amounts, each of which already includes its stake on a
            ' win or refund.
            txtCelkVyhra.Text = Format(sgVYH_Cel + sgVYH_2, "######0.00")
        End If

    End Sub

    ''' <summary>
    ''' Settles one bet. The two numbers of stDRUH_HAND, split at the colon, are added to the home
    ''' and away goals, and the larger adjusted side wins. A win on the chosen side returns odds
    ''' times stake, a loss returns 0, and a level result returns the stake. stText_RESULT gets the
    ''' matching translated, upper-cased text, with the amount for a win or refund.
    ''' </summary>
    Private Function FceVyhraAsi(ByVal sg_KURZ As Single, ByVal sg_VKLAD As Single _
                    , ByVal stDRUH_HAND As String _
                    , ByVal boVSAZ_DOM As Boolean _
                    , ByVal sgVYSL_Dom As Single _
                    , ByVal sgVYSL_Hos As Single _
                    , ByRef stText_RESULT As String) As Single
        Dim sgVYH As Single ' vyhra pri resp. vyhre
        Dim iiPozDve As Integer    'pozice "dvojtecky"
        Dim sgVYH_Dom As Single    ' vyhra pri vyhre domaci
        Dim sgVYH_Hos As Single    ' vyhra pri vyhre hoste
        Dim stHelp As String
        Dim boVyhraDom, boVyhraHos As Boolean   ' je vyhra uzivatele pri vyhre konkretního tymu (domaci/hoste)?
        '
        sgVYH = 0.0
        sgVYH_Dom = 0.0
        sgVYH_Hos = 0.0
        iiPozDve = InStr(stDRUH_HAND, ":")
        If iiPozDve > 0 Then
            stHelp = Trim(Mid(stDRUH_HAND, 1, iiPozDve - 1))
            If Not FceSingleTryParseOK(stHelp, sgVYH_Dom, 0) Then
                sgVYH_Dom = 0.0
            End If
            stHelp = Trim(Mid(stDRUH_HAND, iiPozDve + 1))
            If Not FceSingleTryParseOK(stHelp, sgVYH_Hos, 0) Then
                sgVYH_Hos = 0.0
            End If
        End If
        '
        ' uzivatelova vyhra vs. DOM/HOS UCET.
        boVyhraDom = False
        boVyhraHos = False
        sgVYH_Dom = sgVYH_Dom + sgVYSL_Dom
        sgVYH_Hos = sgVYH_Hos + sgVYSL_Hos
        If sgVYH_Dom - sgVYH_Hos > 0.01 Then
            boVyhraDom = True
        End If
        If sgVYH_Hos - sgVYH_Dom > 0.01 Then
            boVyhraHos = True
        End If
        '
        If boVyhraDom Then
            If boVSAZ_DOM Then
                sgVYH = sg_KURZ * sg_VKLAD
                stText_RESULT = FceTextJA("VÝHRA").ToUpper & " : " & Format(sgVYH, "####0.00")
            Else
                stText_RESULT = FceTextJA("PROHRA").ToUpper
            End If
        ElseIf boVyhraHos Then
            If boVSAZ_DOM Then
                stText_RESULT = FceTextJA("PROHRA").ToUpper
            Else
                sgVYH = sg_KURZ * sg_VKLAD
                stText_RESULT = FceTextJA("VÝHRA").ToUpper & " : " & Format(sgVYH, "####0.00")
            End If
        Else    ' nulova vyhra
            ' On a level result the stake comes back unchanged; this is how a whole-goal line, or
            ' one half of a quarter split, is refunded.
            sgVYH = sg_VKLAD
            stText_RESULT = FceTextJA("VRÁCENÍ VKLADU").ToUpper & " : " & Format(sg_VKLAD, "####0.00")
        End If

        FceVyhraAsi = sgVYH
    End Function

End Class
