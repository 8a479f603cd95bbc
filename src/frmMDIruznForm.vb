Imports ICSharpCode.SharpZipLib.Zip 'kvuli komprimaci - pres Nuget - Install-Package SharpZipLip
Public Class frmMDIruznForm
    ''' <summary>
    ''' Startup parameter set by the caller before the window is shown; the Shown handler reads
    ''' characters 6 and 7, so "FORM_HK" selects the Hong Kong format, and an empty value leaves the
    ''' defaults from Load.
    ''' </summary>
    Public stVstupniParam_FORM As String
    Public stVstupniSouborFORM As String

    ''' <summary>
    ''' Caption for the message box about a wrong startup parameter; built in Load from translated
    ''' text, so it is empty until Load has run.
    ''' </summary>
    Private stTitleRuznForm As String
    ''' <summary>
    ''' Current input format, shared by every handler; set in Load, in Shown and when the dropdown
    ''' closes, and passed to the validation and display routines.
    ''' </summary>
    Private enFormKurzuAkt As enFormKurzu

#Region "  FORM EVENTS "

    ''' <summary>
    ''' Timer1 is enabled in Load and disabled in FormClosed, so while the window is open its
    ''' position is re-checked on every tick as well as on Move and Resize.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Call SubMoveResize()
    End Sub

    Private Sub frmMDIruznForm_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Call SubMoveResize()
    End Sub

    Private Sub frmMDIruznForm_Move(sender As Object, e As EventArgs) Handles Me.Move
        Call SubMoveResize()
    End Sub

    ''' <summary>
    ''' Keeps the child window at 377 by 391 inside the parent, with margins of 20 horizontally and
    ''' 64 vertically; it moves or shrinks the window when it can, and otherwise maximizes it.
    ''' </summary>
    Private Sub SubMoveResize()
        'U MDI nutné osetrit vznik pri vylozich okrajovych podminkach

        Dim intShift As Integer
        Dim intShiftVertic As Integer
        Dim stPricti As String
        Dim stMin As String
        Dim intmaxVel As Integer
        Dim intZmenSuma As Integer

        Dim frmTmpParent As frmMDIparent
        ' Uses the default instance of frmMDIparent for its current width and height.
        frmTmpParent = frmMDIparent

        ' Negative coordinates are clamped first, before the single-form check, so this step runs
        ' even when the rest is skipped.
        If Me.Left < 0 Then Me.Left = 0
        If Me.Top < 0 Then Me.Top = 0

        ' When the parent reports one form only, no fitting is done.
        If frmMDIparent.boJen1Form Then Exit Sub

        stPricti = "Wi=" & frmTmpParent.Width & " MinWi=" & CStr(377) & " He=" & frmTmpParent.Height & " MinHe=" & CStr(391)

        ' A maximized window is restored to normal height 391 at the top only when the parent has
        ' room for the full size plus the margins.
        If Me.WindowState = FormWindowState.Maximized Then
            'pokud je Max
            intShift = frmTmpParent.Width - CInt(377) - 20
            intShiftVertic = frmTmpParent.Height - CInt(391) - 64
            If intShift >= 0 And intShiftVertic >= 0 Then
                Me.WindowState = FormWindowState.Normal
                Me.Height = CInt(391)
                Me.Top = 0
            End If

        ElseIf Me.WindowState = FormWindowState.Normal Then
            'pokud je Norm
            stPricti = "Wi=" & frmTmpParent.Width & " MinWi=" & CStr(377) & " He=" & frmTmpParent.Height & " MinHe=" & CStr(391) & "Me.Top=" & CStr(Me.Top) & "Me.Left=" & CStr(Me.Left)
            ' Uses the smaller of the current height and 391 as the height that must fit.
            stMin = CStr(Math.Min(Me.Height, 391))
            ' Free room to the right; for example, parent width 600 and Left 250 give
            ' 600-377-20-250 = -47, so the window moves left to 203.
            intShift = frmTmpParent.Width - CInt(377) - 20 - Me.Left
            intShiftVertic = frmTmpParent.Height - CDbl(stMin) - 64 - Me.Top
            If intShift < 0 Or intShiftVertic < 0 Then
                ' The window is shifted left only if that keeps Left at zero or more; otherwise
                ' the shortfall stays negative and leads to maximizing below.
                If intShift < 0 And (Me.Left + intShift) >= 0 Then
                    Me.Left = Me.Left + intShift
                    intShift = 0
                End If

                ' Vertical shortfall: parent height 500, height 391 and Top 100 give
                ' 500-391-64-100 = -55, and because 55 is less than 100, Top becomes 45.
                If intShiftVertic < 0 And (Me.Top + intShiftVertic) >= 0 Then
                    intZmenSuma = Me.Top
                    If Math.Abs(intShiftVertic) < intZmenSuma Then
                        Me.Top = Me.Top + intShiftVertic
                        intShiftVertic = 0
                    Else
                        ' The shortfall is larger than Top, so Top goes to zero and the rest of
                        ' the shortfall is kept in intShiftVertic.
                        Me.Top = 0
                        intShiftVertic = intShiftVertic + intZmenSuma
                        intmaxVel = Me.Height - CInt(391)
                        ' The window is shrunk by the remaining shortfall only when it is taller
                        ' than 391 and the new height stays above 391.
                        If intmaxVel > 0 Then
                            If Math.Abs(intShiftVertic) < intmaxVel Then
                                'zvetsim form
                                Me.Height = Me.Height + intShiftVertic
                                intShiftVertic = 0
                            End If
                        End If
                        intZmenSuma = intZmenSuma + intShiftVertic
                    End If

                End If
                ' Any shortfall still left means the window cannot fit at normal size, so it is
                ' maximized.
                If intShift < 0 Or intShiftVertic < 0 Then
                    Me.WindowState = FormWindowState.Maximized
                End If
            End If
        End If
        frmTmpParent = Nothing
    End Sub

    Private Sub frmMDIslovnik_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        'uvolneni pameti
        Me.Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' Starts the position checks, fills the captions and the six input formats with translated
    ''' text, and selects the European format with labelled output rows and no result.
    ''' </summary>
    Private Sub frmMDIruznForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Timer1.Enabled = True
        Me.ShowIcon = False
        Call SubMoveResize()

        stTitleRuznForm = "FORM : " & FceTextJA("Různé formáty kurzů")
        labKurzIN.Text = FceStr1charToUp(FceTextJA("kurz")) & " :"
        labNadpis1.Text = FceTextJA("Přepočty kurzů")
        labNadpis2.Text = "( " & FceTextJA("různé Formáty") & " )"
        butPrepocti.Text = FceTextJA("Přepočti kurz")
        GroupBoxIN.Text = " " & FceTextJA("Vstupní hodnota pro přepočet") & " : "
        GroupBoxOUT.Text = " " & FceTextJA("Přepočet kurzu do jiných formátů") & " : "

        ' The order in which the items are added sets the index mapping used by Shown and
        ' DropDownClosed: 0 EU, 1 GB, 2 US, 3 MA, 4 HK, 5 IN.
        With Me.cmbFormatIN
            .Items.Clear()
            .Items.Add(FceTextJA("Evropský") & " (" & FceTextJA("decimální") & ")")      'enFormKurzuEU
            .Items.Add(FceTextJA("Britský") & " (" & FceTextJA("zlomkový") & ")")        'enFormKurzuGB
            .Items.Add(FceTextJA("Americký") & " (" & FceTextJA("decimální") & ")")      'enFormKurzuUS
            .Items.Add(FceTextJA("Malajský") & " (" & FceTextJA("decimální") & ")")      'enFormKurzuMA
            .Items.Add(FceTextJA("Hongkongský") & " (" & FceTextJA("decimální") & ")")   'enFormKurzuHK
            .Items.Add(FceTextJA("Indonéský") & " (" & FceTextJA("decimální") & ")")     'enFormKurzuIN

            .SelectedIndex = 0
            enFormKurzuAkt = enFormKurzu.enFormKurzuEU

            Call SubNulujZobrRuznForm(enFormKurzuAkt)
        End With

    End Sub

    ''' <summary>
    ''' Shown runs after Load, so a startup parameter overrides the default European format, puts in
    ''' a sample odds value and computes all outputs at once.
    ''' </summary>
    Private Sub frmMDIruznForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If stVstupniParam_FORM <> "" Then
            'ok parametr musi byt max 1 a jinak se neotevre, pokud byl zadan form, pak je prvni
            'moznost FORM_EU / FORM_GB / FORM_US / FORM_MA / FORM_HK / FORM_IN
            'nastav vstupni format
            With Me.cmbFormatIN
                ' Mid is 1-based, so characters 6 and 7 of "FORM_GB" give "GB"; ToUpper also
                ' accepts lower-case codes.
                Select Case Mid(stVstupniParam_FORM, 6, 2).ToUpper
                    Case "EU"
                        .SelectedIndex = 0
                        enFormKurzuAkt = enFormKurzu.enFormKurzuEU
                        txtKurzIN.Text = "2" & chOddelDMok & "00"
                    Case "GB"
                        .SelectedIndex = 1
                        enFormKurzuAkt = enFormKurzu.enFormKurzuGB
                        txtKurzIN.Text = "1/1"
                    Case "US"
                        .SelectedIndex = 2
                        enFormKurzuAkt = enFormKurzu.enFormKurzuUS
                        txtKurzIN.Text = "100"
                    Case "MA"
                        .SelectedIndex = 3
                        enFormKurzuAkt = enFormKurzu.enFormKurzuMA
                        txtKurzIN.Text = "1"
                    Case "HK"
                        .SelectedIndex = 4
                        enFormKurzuAkt = enFormKurzu.enFormKurzuHK
                        txtKurzIN.Text = "1"
                    Case "IN"
                        .SelectedIndex = 5
                        enFormKurzuAkt = enFormKurzu.enFormKurzuIN
                        txtKurzIN.Text = "1"
                    ' An unknown code shows an error, and the End statement then terminates the
                    ' whole application, not just this window.
                    Case Else
                        MsgBox(FceTextJA("VSTUPNÍ PARAMETR") & " ( " & stVstupniParam_FORM & " ) " & FceTextJA("JE NESPRÁVNÝ !!!") & vbNewLine _
                               & FceTextJA("SPRÁVNÉ ZADÁNÍ") & " : FORM_EU / FORM_GB / FORM_US / FORM_MA / FORM_HK / FORM_IN", _
                               MsgBoxStyle.Critical, stTitleRuznForm)
                        End
                End Select

                ' Labels are set before values are written, so each output box sits next to the
                ' caption of the format it holds.
                Call SubNulujZobrRuznForm(enFormKurzuAkt)
                Call SubVypoctiZobrRuznForm(enFormKurzuAkt)
                Call SubZobrRiskToWin()
            End With
        End If

    End Sub

#End Region

#Region "  COMBOBOX  "

    ''' <summary>
    ''' The format is taken from the new selection and the output rows are relabelled for it; an
    ''' existing entry is checked against that format; if it fails, the text box is cleared after
    ''' the error message.
    ''' </summary>
    Private Sub cmbFormatIN_DropDownClosed(sender As Object, e As EventArgs) Handles cmbFormatIN.DropDownClosed
        'kontrola textBoxu
        Select Case cmbFormatIN.SelectedIndex
            Case 0 : enFormKurzuAkt = enFormKurzu.enFormKurzuEU
            Case 1 : enFormKurzuAkt = enFormKurzu.enFormKurzuGB
            Case 2 : enFormKurzuAkt = enFormKurzu.enFormKurzuUS
            Case 3 : enFormKurzuAkt = enFormKurzu.enFormKurzuMA
            Case 4 : enFormKurzuAkt = enFormKurzu.enFormKurzuHK
            Case 5 : enFormKurzuAkt = enFormKurzu.enFormKurzuIN
        End Select

        Call SubNulujZobrRuznForm(enFormKurzuAkt)

        If Trim(txtKurzIN.Text) <> "" Then
            'ok uz je na vstupu nejaka hodnota, která se nasledne prekontroluje
            If FceVstupKurzOK(enFormKurzuAkt) Then
                'vcetne zobrazeni vysledku kontroly
                Call SubVypoctiZobrRuznForm(enFormKurzuAkt)
                Call SubZobrRiskToWin()
            Else
                txtKurzIN.Text = ""
            End If
        End If

    End Sub
#End Region

#Region "  TEXTBOX, BUTTON  "

    ''' <summary>
    ''' Labels are reset before validation, so they match the current format even when the entry is
    ''' rejected; an empty box also brings up the "not entered" message.
    ''' </summary>
    Private Sub txtKurzIN_LostFocus(sender As Object, e As EventArgs) Handles txtKurzIN.LostFocus
        'pokud se zmenil vstupni text, pak ho prekontroluji, ale nevypoustim se spravnym zadanim hlasku
        'pokud neni spravne zadan

        Call SubNulujZobrRuznForm(enFormKurzuAkt)

        If FceVstupKurzOK(enFormKurzuAkt) Then
            'obsah je spravne zadaný
            Call SubVypoctiZobrRuznForm(enFormKurzuAkt)
            Call SubZobrRiskToWin()
        End If

    End Sub

    ''' <summary>
    ''' Runs the same sequence as leaving the text box: relabel, validate, compute the outputs, then
    ''' the risk-to-win line.
    ''' </summary>
    Private Sub butPrepocti_Click(sender As Object, e As EventArgs) Handles butPrepocti.Click
        'Provede potvrzeni vstupniho udaje a pokud je spravny, probehne prepocet

        Call SubNulujZobrRuznForm(enFormKurzuAkt)

        If FceVstupKurzOK(enFormKurzuAkt) Then
            'obsah je spravne zadaný
            Call SubVypoctiZobrRuznForm(enFormKurzuAkt)
            Call SubZobrRiskToWin()
        End If
    End Sub

    ''' <summary>
    ''' Five output rows show the five formats other than the input; the loop counter that equals
    ''' the input format is skipped, and each later format moves up one row.
    ''' </summary>
    Private Sub SubNulujZobrRuznForm(enFormKurzu_IN As enFormKurzu)
        'Po zmene formatu bude treba nulovat zobrazeni vypoctu kurzu do jinych variant
        Dim boNulovat As Boolean
        Dim inCyklus As Integer

        boNulovat = False
        'cykluje se prez vybranou skupinu Controlu pro TextboxOUT + LabelOUT podle radky (inCyklus)
        With GroupBoxOUT
            For inCyklus = 0 To 5
                ' Example with GB input: row 0 gets EU, counter 1 is skipped, and counters 2 to 5
                ' go to rows 1 to 4 (US, MA, HK, IN).
                If inCyklus = enFormKurzu_IN Then
                    boNulovat = True
                ElseIf boNulovat = False Then
                    'radky pred vybranym formatem kurzu
                    .Controls("labKurzOut" & inCyklus).Text = FceTextJA("Formát") & " " & FceFormKurzuNazev(inCyklus)
                Else
                    'radky po vybranem formatu kurzu
                    .Controls("labKurzOut" & inCyklus - 1).Text = FceTextJA("Formát") & " " & FceFormKurzuNazev(inCyklus)
                End If
            Next

        End With
    End Sub

    ''' <summary>
    ''' Checks txtKurzIN for the given format, shows an error message on failure and, through the
    ''' optional ByRef argument, returns the odds converted to European decimal.
    ''' </summary>
    Private Function FceVstupKurzOK(enFormKurzu_IN As enFormKurzu, Optional ByRef sgKurzIN_EU As Single = Nothing) As Boolean
        'pri formatu GB se vstupni hodnota zada v zhustenem formatu 33/1
        'pri ostatnich formatech se jedná o cislo, v pripade IN se prevadi na 100 a to kvuli preklepum na vstupu
        Dim boKontrolaKurzOK As Boolean
        Dim inGBroven As Integer
        Dim inGBceleHoch As Integer
        Dim inGBzlomek As Integer
        Dim stFORM_KURZ As String
        Dim stFORM_IN As String
        Dim stStredZprava As String
        Dim sgTmpKurz As Single

        boKontrolaKurzOK = True
        stStredZprava = FceTextJA("Nesprávné zadání").ToUpper & " - " & FceStr1charToUp(FceTextJA("kurz"))
        stFORM_KURZ = FceTextJA("Formát") & " " & FceFormKurzuNazev(enFormKurzu_IN) & FceFormKurzuInfo(enFormKurzu_IN)
        stFORM_IN = Trim(txtKurzIN.Text)

        If Trim(stFORM_IN) = "" Then
            MsgBox(FceStr1charToUp(FceTextJA("kurz")) & " " & FceTextJA("NEBYL ZADÁN !!!") & vbNewLine _
                   & stFORM_KURZ, MsgBoxStyle.Critical, stStredZprava)
            Return False
        End If

        If enFormKurzu_IN = enFormKurzu.enFormKurzuGB Then
            'pokud kurz je GB, pak vstupni hodnota je ve zhustenem formatu 33/1
            inGBroven = InStr(stFORM_IN, "/")
            If inGBroven > 0 Then
                If Not FceIntegerTryParseOK(Mid(stFORM_IN, 1, inGBroven - 1), inGBceleHoch, 0) Then inGBroven = 0
            End If
            If inGBroven > 0 Then
                If Not FceIntegerTryParseOK(Mid(stFORM_IN, inGBroven + 1), inGBzlomek, 0) Then
                    inGBroven = 0
                ElseIf inGBzlomek = 0 Then
                    inGBroven = 0
                End If
            End If

            If inGBroven = 0 Then
                boKontrolaKurzOK = False
            Else
                ' The VB "/" operator divides as floating point, so 5/2 gives 1 + 2.5 = 3.5 rather
                ' than an integer quotient.
                sgKurzIN_EU = 1 + (inGBceleHoch / inGBzlomek)
            End If

        Else
            'test zda promenna je Single
            If FceSingleTryParseOK(stFORM_IN, sgTmpKurz, 0) = False Then
                boKontrolaKurzOK = False
            Else
                Select Case enFormKurzu_IN
                    Case enFormKurzu.enFormKurzuEU : sgKurzIN_EU = sgTmpKurz
                    Case enFormKurzu.enFormKurzuUS : sgKurzIN_EU = FceKurzUStoEU(sgTmpKurz, 3)
                    Case enFormKurzu.enFormKurzuHK : sgKurzIN_EU = FceKurzHKtoEU(sgTmpKurz, 3)
                    Case enFormKurzu.enFormKurzuMA : sgKurzIN_EU = FceKurzMAtoEU(sgTmpKurz, 3)
                    Case enFormKurzu.enFormKurzuIN : sgKurzIN_EU = FceKurzINtoEU(sgTmpKurz, 3)
                End Select
            End If
        End If

        If boKontrolaKurzOK = False Then
            MsgBox(FceStr1charToUp(FceTextJA("kurz")) & " " & FceTextJA("JE NESPRÁVNÝ !!!") & vbNewLine & stFORM_KURZ, _
                   MsgBoxStyle.Critical, stStredZprava)
            Return False
        End If

        Return boKontrolaKurzOK

    End Function

    ''' <summary>
    ''' Validates the entry again to get the European decimal value; for 2.5 it shows "RISK 100 To
    ''' WIN 150.00", and the label stays empty for invalid entries or odds of 1 or less.
    ''' </summary>
    Private Sub SubZobrRiskToWin()
        Dim sgKurzIn As Single
        labRiskToWin.Text = ""
        If FceVstupKurzOK(enFormKurzuAkt, sgKurzIn) = True And sgKurzIn > 1 Then
            labRiskToWin.Text = "RISK 100 To WIN " & Format(100 * (sgKurzIn - 1), "######0.00")
        End If

    End Sub

    ''' <summary>
    ''' Converts the entry once into dbKurzEU, then fills the output rows using the same
    ''' skip-and-shift placement as SubNulujZobrRuznForm.
    ''' </summary>
    Private Sub SubVypoctiZobrRuznForm(enFormKurzu_IN As enFormKurzu)
        'prevede kurz na evrop.decimalni tvar a pak tuto hodnotu zobrazi do jinych variant
        Dim boNulovat As Boolean
        Dim inCyklus As Integer
        Dim stFORM_IN As String
        Dim stTMP As String
        Dim sgTmp As Double
        Dim dbKurzEU As Double

        boNulovat = False
        stFORM_IN = ""

        ' GB input is converted from its fraction text, not through a parsed number, so sgTmp
        ' stays 0 on this path.
        If enFormKurzuAkt = enFormKurzu.enFormKurzuGB Then
            'prepocet z GB do EU je presny, jinak se dva x cinsenim dostava nova chyba, z EU do GB se chyba uz zapocetla
            stFORM_IN = txtKurzIN.Text
            dbKurzEU = FceKurzGBtoEU(stFORM_IN, 0)
        Else
            'ostatni formaty prevod na EU
            'pokud vstupni text neni float, nebude se provadet prepocet zobrazeni
            If Not FceDoubleTryParseOK(txtKurzIN.Text, sgTmp, 0) Then
                MsgBox(FceStr1charToUp(FceTextJA("kurz")) & " " & FceTextJA("JE NESPRÁVNÝ !!!") & vbNewLine & txtKurzIN.Text, MsgBoxStyle.Critical, "")
                Exit Sub
            End If

            ' The conversion reads enFormKurzuAkt while the skipped row comes from the parameter;
            ' all callers pass enFormKurzuAkt, which keeps the two the same.
            Select Case enFormKurzuAkt
                Case enFormKurzu.enFormKurzuEU : dbKurzEU = sgTmp
                Case enFormKurzu.enFormKurzuUS : dbKurzEU = FceKurzUStoEU(sgTmp, 0)
                Case enFormKurzu.enFormKurzuMA : dbKurzEU = FceKurzMAtoEU(sgTmp, 0)
                Case enFormKurzu.enFormKurzuHK : dbKurzEU = FceKurzHKtoEU(sgTmp, 0)
                Case enFormKurzu.enFormKurzuIN : dbKurzEU = FceKurzINtoEU(sgTmp, 0)
            End Select
        End If

        'provede prepocet do jednotlivych zobrazeni
        For inCyklus = 0 To 5
            If inCyklus = enFormKurzu_IN Then
                boNulovat = True
            Else
                stTMP = ""
                Select Case inCyklus
                    ' The European row is computed directly from the raw input with the argument 3
                    ' instead of from dbKurzEU; the other rows are all derived from dbKurzEU.
                    Case 0
                        Select Case enFormKurzuAkt
                            ' The numeric input is turned into text here by implicit conversion.
                            Case enFormKurzu.enFormKurzuEU : stTMP = sgTmp
                            Case enFormKurzu.enFormKurzuGB : stTMP = FceKurzGBtoEU(stFORM_IN, 3)
                            Case enFormKurzu.enFormKurzuUS : stTMP = FceKurzUStoEU(sgTmp, 3)
                            Case enFormKurzu.enFormKurzuMA : stTMP = FceKurzMAtoEU(sgTmp, 3)
                            Case enFormKurzu.enFormKurzuHK : stTMP = FceKurzHKtoEU(sgTmp, 3)
                            Case enFormKurzu.enFormKurzuIN : stTMP = FceKurzINtoEU(sgTmp, 3)
                        End Select
                    Case 1 : stTMP = FceKurzEUtoGB(dbKurzEU)
                    Case 2 : stTMP = FceKurzEUtoUS(dbKurzEU, 3)
                    Case 3 : stTMP = FceKurzEUtoMA(dbKurzEU, 3)
                    Case 4 : stTMP = FceKurzEUtoHK(dbKurzEU, 3)
                    Case 5 : stTMP = FceKurzEUtoIN(dbKurzEU, 3)
                End Select

                ' Before the skipped counter, the value goes into the row with the same number;
                ' after it, into the row one above.
                If boNulovat = False Then
                    'radky pred vybranym formatem kurzu
                    GroupBoxOUT.Controls("txtKurzOut" & inCyklus).Text = stTMP
                Else
                    'radky po vybranem formatu kurzu
                    GroupBoxOUT.Controls("txtKurzOut" & inCyklus - 1).Text = stTMP
                End If
            End If

        Next
    End Sub

#End Region

    ''' <summary>
    ''' KeyPreview is set on the form, so it sees Enter before the focused control; moving focus
    ''' away from txtKurzIN raises its LostFocus handler, which recalculates.
    ''' </summary>
    Private Sub frmMDIruznForm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        'keyCode Return po zadani vstupniho kurzu simuluje potvrzeni vstupu = provedeni prepoctu
        If e.KeyCode = Keys.Enter Then
            'pro Tab je nutne nahore napsat: e.IsInputKey = True
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            ' Suppressing the key press keeps Enter from also reaching the focused control as a
            ' character.
            e.SuppressKeyPress = True
            e.Handled = True
        End If
    End Sub

End Class
