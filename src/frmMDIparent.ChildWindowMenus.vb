Option Compare Text

Partial Public Class frmMDIparent
    Inherits System.Windows.Forms.Form

#Region "DECLARATION_VARIABLES_frmMDIparent"

#End Region

#Region "MENU_XtraEditors_SimpleButtonMENU"

    ''' <summary>
    ''' Opens the first free copy of the odds-conversion window as an MDI child, trying the default
    ''' instance first and then the four array slots; once all five are open a click does nothing.
    ''' </summary>
    Private Sub MenuPrepKurzuRuznForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuPrepKurzuRuznForm.Click
        Dim stFRM, stSEZNFRM As String, i As Integer

        'volá se zde prošmejdování FrmMdi instancí, které jsou již otevřeny, kvůli tomu tento cyklus
        stSEZNFRM = FceSeznFrmMDI()

        ' Slot -1 means the default instance and 0 to 3 mean array slots; for example, with
        ' "frmMDIruznForm-1" and "frmMDIruznForm0" already listed, i = 1 is the first name not
        ' found, so slot 1 is filled and the loop stops.
        For i = -1 To 3
            stFRM = "frmMDIruznForm" & CStr(i)
            ' Wrapping the name in pipes matches only a whole entry in the pipe-separated list, so
            ' "frmMDIruznForm1" is not found inside a longer name; under Option Compare Text this
            ' InStr also ignores case.
            If InStr(stSEZNFRM, "|" & stFRM & "|") = 0 Then
                SubMenuPrepKurzuRuznFormClick(i, stFRM, False)
                Exit For
            End If
        Next i

    End Sub

    ''' <summary>
    ''' Sets up and shows one copy of the odds-conversion window: index -1 reuses the default form
    ''' instance, any other index creates a new form and stores it in that array slot; dialog mode
    ''' applies only to the default instance.
    ''' </summary>
    Private Sub SubMenuPrepKurzuRuznFormClick(ByVal in_IND As Integer, ByVal stNAME_FORM As String, ByVal boSHOW_DIALOG As Boolean)

        If in_IND = -1 Then
            ' In dialog mode the form keeps its plain class name and gets no MdiParent, because
            ' Windows Forms cannot show an MDI child as a modal dialog.
            If boSHOW_DIALOG = True Then
                frmMDIruznForm.Name = "frmMDIruznForm"
            Else
                ' The slot name such as "frmMDIruznForm-1" is what the pipe-separated search later
                ' finds, which marks this slot as taken while the window is open.
                frmMDIruznForm.Name = stNAME_FORM
                frmMDIruznForm.MdiParent = Me
            End If
            frmMDIruznForm.WindowState = FormWindowState.Normal
            ' Equal minimum and maximum sizes lock the window at one size, which also rules out
            ' maximising it to another size.
            frmMDIruznForm.MinimumSize = New Size(inFrmMDIruznFormMinSizeWidth, 391)
            frmMDIruznForm.MaximumSize = New Size(inFrmMDIruznFormMinSizeWidth, 391)
            frmMDIruznForm.Text = "FORM : " & FceTextJA("Přepočty formátů kurzů")
            If boSHOW_DIALOG = True Then
                ' The main window is hidden first, then ShowDialog blocks this call until the
                ' modal window is closed.
                Me.Hide()
                frmMDIruznForm.ShowDialog()
            Else
                frmMDIruznForm.Show()
            End If
        Else
            ' Every call here creates a new form, so whatever form the slot held before is no
            ' longer referenced by the slot.
            arFrmMDIruznForm(in_IND) = New frmMDIruznForm
            arFrmMDIruznForm(in_IND).Name = stNAME_FORM
            arFrmMDIruznForm(in_IND).MdiParent = Me
            arFrmMDIruznForm(in_IND).WindowState = FormWindowState.Normal
            arFrmMDIruznForm(in_IND).MinimumSize = New Size(inFrmMDIruznFormMinSizeWidth, 391)
            arFrmMDIruznForm(in_IND).MaximumSize = New Size(inFrmMDIruznFormMinSizeWidth, 391)
            ' The caption number is the slot index plus 2, so slot 0 reads "2.FORM : ..." and slot
            ' 3 reads "5.FORM : ..."; the default instance has no number and counts as the first
            ' copy.
            arFrmMDIruznForm(in_IND).Text = CStr(in_IND + 2) & ".FORM : " & FceTextJA("Přepočty formátů kurzů")
            arFrmMDIruznForm(in_IND).Show()
        End If

    End Sub

#End Region

#Region "neindex.neprvek.neruzne MENU"

    Private Sub MenuSystSazky_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSystSazky.Click
        Dim stFRM, stSEZNFRM As String, i As Integer

        'volá se zde prošmejdování FrmMdi instancí, které jsou již otevřeny, kvůli tomu tento cyklus
        stSEZNFRM = FceSeznFrmMDI()

        ' Same search as for the odds-conversion window: default instance first, then slots 0 to
        ' 3, and the first name missing from the open-window list is opened.
        For i = -1 To 3
            stFRM = "frmMDIsystSazky" & CStr(i)
            If InStr(stSEZNFRM, "|" & stFRM & "|") = 0 Then
                SubMenuSystSazkyClick(i, stFRM, False)
                Exit For
            End If
        Next i

    End Sub

    ''' <summary>
    ''' Mirrors the odds-conversion setup: index -1 configures the default instance, with dialog
    ''' mode hiding the main window and showing it modally, and other indices create a numbered MDI
    ''' child in the array.
    ''' </summary>
    Private Sub SubMenuSystSazkyClick(ByVal in_IND As Integer, ByVal stNAME_FORM As String, ByVal boSHOW_DIALOG As Boolean)

        If in_IND = -1 Then
            If boSHOW_DIALOG = True Then
                frmMDIsystSazky.Name = "frmMDIsystSazky"
            Else
                frmMDIsystSazky.Name = stNAME_FORM
                frmMDIsystSazky.MdiParent = Me
            End If
            frmMDIsystSazky.WindowState = FormWindowState.Normal
            frmMDIsystSazky.MinimumSize = New Size(inFrmMDIsystSazkyMinSizeWidth, 292)
            frmMDIsystSazky.MaximumSize = New Size(inFrmMDIsystSazkyMinSizeWidth, 292)
            frmMDIsystSazky.Text = "SYST : " & FceStr1charToUp(FceTextJA("Systémové sázky"))
            If boSHOW_DIALOG = True Then
                Me.Hide()
                frmMDIsystSazky.ShowDialog()
            Else
                frmMDIsystSazky.Show()
            End If
        Else
            arFrmMDIsystSazky(in_IND) = New frmMDIsystSazky
            arFrmMDIsystSazky(in_IND).Name = stNAME_FORM
            arFrmMDIsystSazky(in_IND).MdiParent = Me
            arFrmMDIsystSazky(in_IND).WindowState = FormWindowState.Normal
            arFrmMDIsystSazky(in_IND).MinimumSize = New Size(inFrmMDIsystSazkyMinSizeWidth, 292)
            arFrmMDIsystSazky(in_IND).MaximumSize = New Size(inFrmMDIsystSazkyMinSizeWidth, 292)
            ' Slot numbering again adds 2 to the index, giving captions "2.SYST" to "5.SYST".
            arFrmMDIsystSazky(in_IND).Text = CStr(in_IND + 2) & ".SYST : " & FceStr1charToUp(FceTextJA("Systémové sázky"))
            arFrmMDIsystSazky(in_IND).Show()
        End If

    End Sub

#End Region

#Region "neindex.neprvek.kurzy MENU"

    Private Sub MenuViceCest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuViceCest.Click
        Dim stFRM, stSEZNFRM As String, i As Integer

        'volá se zde prošmejdování FrmMdi instancí, které jsou již otevřeny, kvůli tomu tento cyklus
        stSEZNFRM = FceSeznFrmMDI()

        ' First free name among "frmMDIviceCest-1" and "frmMDIviceCest0" to "frmMDIviceCest3"
        ' wins; with all five open nothing is opened.
        For i = -1 To 3
            stFRM = "frmMDIviceCest" & CStr(i)
            If InStr(stSEZNFRM, "|" & stFRM & "|") = 0 Then
                SubMenuViceCestClick(i, stFRM, False)
                Exit For
            End If
        Next i

    End Sub

    ''' <summary>
    ''' Same branching as the other multi-copy windows: index -1 is the default instance, which may
    ''' be modal, and other indices create new numbered MDI children.
    ''' </summary>
    Private Sub SubMenuViceCestClick(ByVal in_IND As Integer, ByVal stNAME_FORM As String, ByVal boSHOW_DIALOG As Boolean)

        If in_IND = -1 Then
            If boSHOW_DIALOG = True Then
                frmMDIviceCest.Name = "frmMDIviceCest"
            Else
                frmMDIviceCest.Name = stNAME_FORM
                frmMDIviceCest.MdiParent = Me
            End If
            frmMDIviceCest.WindowState = FormWindowState.Normal
            frmMDIviceCest.MinimumSize = New Size(inFrmMDIviceCestMinSizeWidth, 300)
            frmMDIviceCest.MaximumSize = New Size(inFrmMDIviceCestMinSizeWidth, 300)
            frmMDIviceCest.Text = "MULT : " & FceStr1charToUp(FceTextJA("Vícecestné sázky"))
            If boSHOW_DIALOG = True Then
                Me.Hide()
                frmMDIviceCest.ShowDialog()
            Else
                frmMDIviceCest.Show()
            End If
        Else
            arFrmMDIviceCest(in_IND) = New frmMDIviceCest
            arFrmMDIviceCest(in_IND).Name = stNAME_FORM
            arFrmMDIviceCest(in_IND).MdiParent = Me
            arFrmMDIviceCest(in_IND).WindowState = FormWindowState.Normal
            arFrmMDIviceCest(in_IND).MinimumSize = New Size(inFrmMDIviceCestMinSizeWidth, 300)
            arFrmMDIviceCest(in_IND).MaximumSize = New Size(inFrmMDIviceCestMinSizeWidth, 300)
            arFrmMDIviceCest(in_IND).Text = CStr(in_IND + 2) & ".MULT : " & FceStr1charToUp(FceTextJA("Vícecestné sázky"))
            arFrmMDIviceCest(in_IND).Show()
        End If

    End Sub

#End Region

#Region "MENU_XtraEditors_SimpleButtonMENU_SEZN_ZAPA"

    ''' <summary>
    ''' Goes ahead only when frmLogin.FceLoginOK returns True, then opens the match list in
    ''' value-bets mode with 1 as its minimum, where the plain match list passes 0.
    ''' </summary>
    Private Sub MenuVyhodneSazkyProZapas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuVyhodneSazkyProZapas.Click
        If Not frmLogin.FceLoginOK() Then Exit Sub
        SubSetListMatch_loPocOddsBookExch()
        SubMenuSeznamZapasu_Click(frmMDIseznZapa.enRezimSeznZapa.enRezimSeznZapa_VyhSazProZapa, 1)
    End Sub


    Private Sub MenuVyhodneSazkyObecne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuVyhodneSazkyObecne.Click
        ' Opens a value-bets window with no match context: empty match and league text, id 0, and
        ' a time-only date literal, which in VB carries the default date.
        SubMenuValuBetsClickPom(False, False, "", "", #12:00:00 AM#, 0)
    End Sub

    ''' <summary>
    ''' Public entry point that lets other windows open a value-bets window with a match already
    ''' chosen; it searches for the first free slot the same way as the menu handlers.
    ''' </summary>
    Public Sub SubMenuValuBetsClickPom(ByVal boSHOW_DIALOG As Boolean, ByVal boUSEarKur_BOOKMA As Boolean, _
                                       ByVal stMATCH_50x As String, ByVal stLEAGUE_50x As String, _
                                       ByVal daDateTime_MATCHuserX As Date, ByVal loIDaut_ListMATCH As Long)
        Dim stFRM, stSEZNFRM As String, i As Integer

        'volá se zde prošmejdování FrmMdi instancí, které jsou již otevřeny, kvůli tomu tento cyklus
        stSEZNFRM = FceSeznFrmMDI()

        For i = -1 To 3
            stFRM = "frmMDIvaluBets" & CStr(i)
            If InStr(stSEZNFRM, "|" & stFRM & "|") = 0 Then
                ' The call always passes False for dialog mode, so a window opened through this
                ' loop becomes an MDI child.
                SubMenuValuBetsClick(i, stFRM, False, boUSEarKur_BOOKMA, stMATCH_50x, stLEAGUE_50x, daDateTime_MATCHuserX, loIDaut_ListMATCH)
                Exit For
            End If
        Next i

    End Sub

    ''' <summary>
    ''' Configures one value-bets window and copies the match data into its public fields before
    ''' Show, so the values are already in place when the form first loads.
    ''' </summary>
    Private Sub SubMenuValuBetsClick(ByVal in_IND As Integer, ByVal stNAME_FORM As String, ByVal boSHOW_DIALOG As Boolean, _
                                     ByVal boUSEarKur_BOOKMA As Boolean, ByVal stMATCH_50x As String, ByVal stLEAGUE_50x As String, _
                                     ByVal daDateTime_MATCHuserX As Date, ByVal loIDaut_ListMATCH As Long)

        If in_IND = -1 Then
            With frmMDIvaluBets
                If boSHOW_DIALOG = True Then
                    .Name = "frmMDIvaluBets"
                Else
                    .Name = stNAME_FORM
                    .MdiParent = Me
                End If
                .WindowState = FormWindowState.Normal
                .MinimumSize = New Size(1004, 605)
                .MaximumSize = New Size(1004, 605)
                ' Caption puts the FceTextJA text in double quotes, written as doubled quote marks
                ' inside the VB string literal.
                .Text = "VALU """ & FceTextJA("Výhodné sázky") & """"
                .boUSEarKurBookmaVALU = boUSEarKur_BOOKMA
                .stMatch50_VALU = stMATCH_50x
                .stLeague50_VALU = stLEAGUE_50x
                .daDateTimeMatchUser_VALU = daDateTime_MATCHuserX
                .loIdAutListMatch_VALU = loIDaut_ListMATCH
                ' Dialog mode hides the main window and blocks here until the modal value-bets
                ' window closes.
                If boSHOW_DIALOG = True Then
                    Me.Hide()
                    .ShowDialog()
                Else
                    .Show()
                End If
            End With
        Else
            ' Numbered copies are always MDI children; captions run from "2.VALU" for slot 0 to
            ' "5.VALU" for slot 3.
            arFrmMDIvaluBets(in_IND) = New frmMDIvaluBets
            With arFrmMDIvaluBets(in_IND)
                .Name = stNAME_FORM
                .MdiParent = Me
                .WindowState = FormWindowState.Normal
                .MinimumSize = New Size(1004, 605)
                .MaximumSize = New Size(1004, 605)
                .Text = CStr(in_IND + 2) & ".VALU """ & FceTextJA("Výhodné sázky") & """"
                .boUSEarKurBookmaVALU = boUSEarKur_BOOKMA
                .stMatch50_VALU = stMATCH_50x
                .stLeague50_VALU = stLEAGUE_50x
                .daDateTimeMatchUser_VALU = daDateTime_MATCHuserX
                .loIdAutListMatch_VALU = loIDaut_ListMATCH
                .Show()
            End With
        End If

    End Sub

#End Region

#Region "neindex.neprvek.jistesazky MENU"

    ''' <summary>
    ''' Opens the optimisation window and passes on the input text, file and parameter strings given
    ''' by the caller; it returns True when it showed the default instance as a modal dialog and
    ''' False after the MDI slot search.
    ''' </summary>
    Public Function FceFrmSureBets_1to3(ByVal boSHOW_DIALOG As Boolean, ByVal boUSE_ArBookma As Boolean, _
                                        Optional ByVal loID_ExistEVIS As Long = 0, _
                                        Optional ByVal stObs_EVIStoSUREnew As String = "", _
                                        Optional ByVal stObs_EVIStoSUREexi As String = "", _
                                        Optional ByVal stObs_VALUtoSURE As String = "", _
                                        Optional ByVal stObs_VSTUKOKUtoSURE As String = "", _
                                        Optional ByVal stObs_VSTUt1X2toSURE As String = "", _
                                        Optional ByVal stVstSoubSURE As String = "", _
                                        Optional ByVal stVstParam_SURE As String = "", _
                                        Optional ByVal st1BOOK_SURE As String = "") As Boolean
        Dim stFRM, stSEZNFRM As String, i As Integer

        ' True is set up front because the dialog branch never changes it; only the MDI branch
        ' below sets False.
        FceFrmSureBets_1to3 = True
        If boSHOW_DIALOG = True Then
            stFRM = "frmMDIsureBets"
            ' Dialog mode skips the slot search and always uses the default instance under its
            ' plain class name; the call returns only after the dialog closes.
            SubMenuSureBetsClick(-1, stFRM, True, boUSE_ArBookma, _
                                 loID_ExistEVIS, stObs_EVIStoSUREnew, stObs_EVIStoSUREexi, stObs_VALUtoSURE, _
                                 stObs_VSTUKOKUtoSURE, stObs_VSTUt1X2toSURE, stVstSoubSURE, stVstParam_SURE, st1BOOK_SURE)
        Else
            'volá se zde prošmejdování FrmMdi instancí, které jsou již otevřeny, kvůli tomu tento cyklus
            stSEZNFRM = FceSeznFrmMDI()

            ' Modeless path: the first name among "frmMDIsureBets-1" and "frmMDIsureBets0" to
            ' "frmMDIsureBets3" that is not already open is filled, and if all five are open
            ' nothing is shown.
            For i = -1 To 3
                stFRM = "frmMDIsureBets" & CStr(i)
                If InStr(stSEZNFRM, "|" & stFRM & "|") = 0 Then
                    SubMenuSureBetsClick(i, stFRM, False, boUSE_ArBookma, _
                                         loID_ExistEVIS, stObs_EVIStoSUREnew, stObs_EVIStoSUREexi, stObs_VALUtoSURE, _
                                         stObs_VSTUKOKUtoSURE, stObs_VSTUt1X2toSURE, stVstSoubSURE, stVstParam_SURE, st1BOOK_SURE)
                    Exit For
                End If
            Next i

            ' False is returned whether or not a free slot was found.
            FceFrmSureBets_1to3 = False
        End If

    End Function

    ''' <summary>
    ''' Configures one optimisation window, copying every input string and the existing-record id
    ''' into the form's public fields before it is shown, so they are set before the form's Load
    ''' runs.
    ''' </summary>
    Private Sub SubMenuSureBetsClick(ByVal in_IND As Integer, ByVal stNAME_FORM As String, ByVal boSHOW_DIALOG As Boolean, ByVal boUSE_ArBookma As Boolean, _
                                     Optional ByVal loID_ExistEVIS As Long = 0, _
                                     Optional ByVal stObs_EVIStoSUREnew As String = "", _
                                     Optional ByVal stObs_EVIStoSUREexi As String = "", _
                                     Optional ByVal stObs_VALUtoSURE As String = "", _
                                     Optional ByVal stObs_VSTUKOKUtoSURE As String = "", _
                                     Optional ByVal stObs_VSTUt1X2toSURE As String = "", _
                                     Optional ByVal stVstSoubSURE As String = "", _
                                     Optional ByVal stVstParam_SURE As String = "", _
                                     Optional ByVal st1BOOK_SURE As String = "")

        If in_IND = -1 Then
            With frmMDIsureBets
                If boSHOW_DIALOG = True Then
                    .Name = "frmMDIsureBets"
                Else
                    .Name = stNAME_FORM
                    .MdiParent = Me
                End If
                .WindowState = FormWindowState.Normal
                .MinimumSize = New Size(1004, 483)
                .MaximumSize = New Size(1004, 483)
                .Text = "OPTI : " & FceTextJA("Optimalizace kombinace sázek")
                .loIdAutExist_EVIS = loID_ExistEVIS
                .stObsahVstupSouboru_EVIStoSUREnew = stObs_EVIStoSUREnew
                .stObsahVstupSouboru_EVIStoSUREexi = stObs_EVIStoSUREexi
                .stObsahVstupSouboru_VALUtoSURE = stObs_VALUtoSURE
                .stObsahVstupSouboru_VSTUKOKUtoSURE = stObs_VSTUKOKUtoSURE
                .stObsahVstupSouboru_VSTUt1X2toSURE = stObs_VSTUt1X2toSURE
                .stVstupniSouborSURE = stVstSoubSURE
                .stVstupniParam_SURE = stVstParam_SURE
                .st1BOOK_SURE = st1BOOK_SURE
                .boUSEarKurBookmaSURE = boUSE_ArBookma
                ' Dialog mode hides the main window and blocks until the modal optimisation window
                ' is closed.
                If boSHOW_DIALOG = True Then
                    Me.Hide()
                    .ShowDialog()
                Else
                    .Show()
                End If
            End With
        Else
            arFrmMDIsureBets(in_IND) = New frmMDIsureBets
            With arFrmMDIsureBets(in_IND)
                .Name = stNAME_FORM
                .MdiParent = Me
                .WindowState = FormWindowState.Normal
                .MinimumSize = New Size(1004, 483)
                .MaximumSize = New Size(1004, 483)
                ' Slot captions add 2 to the index, from "2.OPTI" to "5.OPTI".
                .Text = CStr(in_IND + 2) & ".OPTI : " & FceTextJA("Optimalizace kombinace sázek")
                .loIdAutExist_EVIS = loID_ExistEVIS
                .stObsahVstupSouboru_EVIStoSUREnew = stObs_EVIStoSUREnew
                .stObsahVstupSouboru_EVIStoSUREexi = stObs_EVIStoSUREexi
                .stObsahVstupSouboru_VALUtoSURE = stObs_VALUtoSURE
                .stObsahVstupSouboru_VSTUKOKUtoSURE = stObs_VSTUKOKUtoSURE
                .stObsahVstupSouboru_VSTUt1X2toSURE = stObs_VSTUt1X2toSURE
                .stVstupniSouborSURE = stVstSoubSURE
                .stVstupniParam_SURE = stVstParam_SURE
                .st1BOOK_SURE = st1BOOK_SURE
                ' Numbered copies get False here whatever boUSE_ArBookma was passed in; only the
                ' default instance takes the caller's value.
                .boUSEarKurBookmaSURE = False
                .Show()
            End With
        End If

    End Sub

#End Region

#Region "neindex.neprvek.currency a exchange MENU"

    ''' <summary>
    ''' Single-copy window: the currencies form is opened as an MDI child only when "frmMDIcurr" is
    ''' missing from the open-window list, and a click while it is open does nothing.
    ''' </summary>
    Private Sub MenuCurr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCurr.Click
        Dim stFRM, stSEZNFRM As String

        stFRM = "frmMDIcurr"

        'volá se zde prošmejdování FrmMdi instancí, které jsou již otevřeny
        stSEZNFRM = FceSeznFrmMDI()

        ' No else branch, so an open currencies window is neither activated nor reconfigured by a
        ' second click.
        If InStr(stSEZNFRM, "|" & stFRM & "|") = 0 Then
            With frmMDIcurr
                .Name = stFRM
                .MdiParent = Me
                .WindowState = FormWindowState.Normal
                .MinimumSize = New Size(inFrmMDIcurrMinSizeWidth, 340)
                .MaximumSize = New Size(inFrmMDIcurrMinSizeWidth, 340)
                .Show()
            End With
        End If


    End Sub

    ''' <summary>
    ''' Single-copy bookmakers window, opened only when its name is missing from the open-window
    ''' list.
    ''' </summary>
    Private Sub MenuBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuBook.Click
        Dim stFRM, stSEZNFRM As String

        stFRM = "frmMDIbook"

        'volá se zde prošmejdování FrmMdi instancí, které jsou již otevřeny
        stSEZNFRM = FceSeznFrmMDI()

        If InStr(stSEZNFRM, "|" & stFRM & "|") = 0 Then
            With frmMDIbook
                .Name = stFRM
                .MdiParent = Me
                .WindowState = FormWindowState.Normal
                ' Width is fixed at 714 while the height may range from the minimum constant up to
                ' 1999, so only vertical resizing is possible.
                .MinimumSize = New Size(714, inFrmMDIbookMinSizeHeight)
                .MaximumSize = New Size(714, 1999)
                .Show()
            End With
        End If


    End Sub

    ''' <summary>
    ''' Single-copy exchanges window, following the same open-once rule and fixed width as the
    ''' bookmakers window.
    ''' </summary>
    Private Sub MenuExch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuExch.Click
        Dim stFRM, stSEZNFRM As String

        stFRM = "frmMDIexch"

        'volá se zde prošmejdování FrmMdi instancí, které jsou již otevřeny
        stSEZNFRM = FceSeznFrmMDI()

        If InStr(stSEZNFRM, "|" & stFRM & "|") = 0 Then
            With frmMDIexch
                .Name = stFRM
                .MdiParent = Me
                .WindowState = FormWindowState.Normal
                .MinimumSize = New Size(714, inFrmMDIexchMinSizeHeight)
                .MaximumSize = New Size(714, 1999)
                .Show()
            End With
        End If


    End Sub

#End Region

#Region "neindex MENU"

    ''' <summary>
    ''' Single-copy window opened only when its name is missing from the open-window list; fixed
    ''' width 980 with a height range from the constant up to 1999.
    ''' </summary>
    Private Sub MenuEviKombinacíSazek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEviKombinaciSazek.Click
        Dim stFRM, stSEZNFRM As String

        stFRM = "frmMDIeviSazek"

        'volá se zde prošmejdování FrmMdi instancí, které jsou již otevřeny
        stSEZNFRM = FceSeznFrmMDI()

        If InStr(stSEZNFRM, "|" & stFRM & "|") = 0 Then
            With frmMDIeviSazek
                .Name = stFRM
                .MdiParent = Me
                .WindowState = FormWindowState.Normal
                .MinimumSize = New Size(980, inFrmMDIeviSazekMinSizeHeight)
                .MaximumSize = New Size(980, 1999)
                .Show()
            End With
        End If


    End Sub

    ''' <summary>
    ''' Two menu items lead to the same plain mode (False, False); the two "_1BOOK" items below use
    ''' (True, True).
    ''' </summary>
    Private Sub MenuEviJistychSazek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEviJistychSazek.Click
        SubMenuEvidenceJistychSazekClick(False, False)
    End Sub

    Private Sub MenuEvidenceJistychSazek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEvidenceJistychSazek.Click
        SubMenuEvidenceJistychSazekClick(False, False)
    End Sub

    ''' <summary>
    ''' The "_1BOOK" variant turns on both the descending batch flag and the 1BOOK mode.
    ''' </summary>
    Private Sub MenuEvidenceJistychSazek_1BOOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEvidenceJistychSazek_1BOOK.Click
        SubMenuEvidenceJistychSazekClick(True, True)
    End Sub

    Private Sub MenuEviJistychSazek_1BOOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEviJistychSazek_1BOOK.Click
        SubMenuEvidenceJistychSazekClick(True, True)
    End Sub

    ''' <summary>
    ''' Public so other windows can open this single-copy window; when it is already open nothing
    ''' changes, including its 1BOOK mode, even if different flags are passed.
    ''' </summary>
    Public Sub SubMenuEvidenceJistychSazekClick(ByVal boCisloDAVKYdesc_EvSuBe As Boolean, ByVal bo_1BOOK As Boolean)
        Dim stFRM, stSEZNFRM As String

        stFRM = "frmMDIeviSureBets"

        'volá se zde prošmejdování FrmMdi instancí, které jsou již otevřeny
        stSEZNFRM = FceSeznFrmMDI()

        If InStr(stSEZNFRM, "|" & stFRM & "|") = 0 Then
            With frmMDIeviSureBets

                ' The 1BOOK fields are reset to fixed starting values every time, before Show, so
                ' the form starts from the same state each time it opens.
                .boRezim_1BOOK = bo_1BOOK
                .stSaka4_1BOOK = "????"
                .stSaKaNazUpl_1BOOK = ""

                .Name = stFRM
                .MdiParent = Me
                .WindowState = FormWindowState.Normal
                .MinimumSize = New Size(980, inFrmMDIeviSureBetsMinSizeHeight)
                .MaximumSize = New Size(980, 1999)
                .boCisloDavkyDESC_EvSuBe = boCisloDAVKYdesc_EvSuBe
                .Show()
            End With
        End If

    End Sub


    ''' <summary>
    ''' Refreshes the setting through SubSetListMatch_loPocOddsBookExch before opening the match
    ''' list in sure-bets-per-match mode with minimum 1; that refresh runs even when the list window
    ''' is already open and is therefore not reopened.
    ''' </summary>
    Private Sub MenuVypocetJisteSazkyProZapas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuVypocetJisteSazkyProZapas.Click
        SubSetListMatch_loPocOddsBookExch()
        SubMenuSeznamZapasu_Click(frmMDIseznZapa.enRezimSeznZapa.enRezimSeznZapa_JisSazProZapa, 1)
    End Sub

    Private Sub MenuJisteSazkyObecne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuJisteSazkyObecne.Click
        ' Opens the odds-combination window without a match: every string is empty, the date is
        ' the default Date value, the id is 0 and both flags are False.
        SubFrmMDIvstuKoKuClick(False, "", "", #12:00:00 AM#, "", 0, "", False, False)
    End Sub

    ''' <summary>
    ''' Single-copy window taking a full match context, from the match list or empty from the menu;
    ''' all values go into the form's public fields before Show, and nothing changes if the window
    ''' is already open.
    ''' </summary>
    Public Sub SubFrmMDIvstuKoKuClick(ByVal boVyvolZ_SEZN_ZAPA As Boolean, ByVal stMATCH_50 As String, ByVal stLEAGUE_50 As String, ByVal daDateTimeMATCH_USER As Date, _
                                      ByVal stEVENT_ID As String, ByVal loIdAutListMATCH As Long, ByVal stSPO3STA3_SOU5WOM3 As String, _
                                      ByVal boUSE_ArBookma As Boolean, ByVal boJenKLAS_1X2komb As Boolean)
        Dim stFRM, stSEZNFRM As String

        stFRM = "frmMDIvstuKoKu"

        'volá se zde prošmejdování FrmMdi instancí, které jsou již otevřeny
        stSEZNFRM = FceSeznFrmMDI()

        If InStr(stSEZNFRM, "|" & stFRM & "|") = 0 Then
            With frmMDIvstuKoKu
                .Name = stFRM
                .MdiParent = Me
                .WindowState = FormWindowState.Normal
                .MinimumSize = New Size(inFrmMDIvstuKoKuMinSizeWidth, inFrmMDIvstuKoKuMinSizeHeight)
                .MaximumSize = New Size(inFrmMDIvstuKoKuMinSizeWidth, 1999)
                ' Caption is the FceTextJA results for the two phrases joined by a space.
                .Text = FceTextJA("Volba") & " " & FceTextJA("kombinace kurzů")
                .boVyvolZ_frmMDIseznZapa_VsKOKU = boVyvolZ_SEZN_ZAPA
                .stMatch50_VsKOKU = stMATCH_50
                .stLeague50_VsKOKU = stLEAGUE_50
                .daDateTimeMatchUser_VsKOKU = daDateTimeMATCH_USER
                .stEventID_VsKOKU = stEVENT_ID
                .loIdAutListMatch_VsKOKU = loIdAutListMATCH
                .stSpo3Sta3Sou5Wom3_VsKOKU = stSPO3STA3_SOU5WOM3
                .boUSEarBookmaKOKU = boUSE_ArBookma
                .boJenKlas_1X2komb_VsKOKU = boJenKLAS_1X2komb
                .Show()
            End With
        End If

    End Sub


#End Region

#Region "MENU_XtraEditors_SimpleButtonMENU_SEZN_ZAPA"

    ''' <summary>
    ''' Plain match list mode passes 0 as the minimum, while the odds, value-bet and sure-bet modes
    ''' pass 1.
    ''' </summary>
    Private Sub MenuSeznamZapasu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSeznamZapasu.Click
        SubMenuSeznamZapasu_Click(frmMDIseznZapa.enRezimSeznZapa.enRezimSeznZapa_SeznZapa, 0)
    End Sub

    Private Sub MenuKurzyProZapasy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuKurzyProZapasy.Click
        SubSetListMatch_loPocOddsBookExch()
        SubMenuSeznamZapasu_Click(frmMDIseznZapa.enRezimSeznZapa.enRezimSeznZapa_KurzyProZapa, 1)
    End Sub

    ''' <summary>
    ''' Every match-list menu entry passes through here; the list is single-copy, so if it is
    ''' already open in one mode, choosing another mode leaves the open window as it is.
    ''' </summary>
    Private Sub SubMenuSeznamZapasu_Click(ByVal enREZIM_SeznZapa As frmMDIseznZapa.enRezimSeznZapa, ByVal loPocODDS_MIN As Long)
        Dim stFRM, stSEZNFRM As String

        stFRM = "frmMDIseznZapa"

        'volá se zde prošmejdování FrmMdi instancí, které jsou již otevřeny
        stSEZNFRM = FceSeznFrmMDI()

        If InStr(stSEZNFRM, "|" & stFRM & "|") = 0 Then
            With frmMDIseznZapa
                .Name = stFRM
                .MdiParent = Me
                .WindowState = FormWindowState.Normal
                .MinimumSize = New Size(1002, inFrmMDIseznZapaMinSizeHeight)
                .MaximumSize = New Size(1002, 1999)
                ' Mode and minimum are set before Show so the form has them when it first loads.
                .enRezimSeznZapa_SEZA = enREZIM_SeznZapa
                .loPocOddsMin_SEZA = loPocODDS_MIN
                .Show()
            End With
        End If

    End Sub

#End Region


#Region "MenuSlovnik_MenuSlovnikMENU"

    ''' <summary>
    ''' Opens the dictionary as an MDI child under its class name.
    ''' </summary>
    Private Sub MenuSlovnik_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSlovnik.Click
        SubMenuSlovnik_Click("frmMDIslovnik", False)
    End Sub

    ''' <summary>
    ''' Works only on the default dictionary instance and makes no open-window check, so a second
    ''' click reapplies the settings to the same form and shows it again.
    ''' </summary>
    Private Sub SubMenuSlovnik_Click(ByVal stNAME_FORM As String, ByVal boSHOW_DIALOG As Boolean)

        ' As with the other windows, dialog mode leaves MdiParent unset, because a modal dialog
        ' cannot be an MDI child.
        If boSHOW_DIALOG = True Then
            frmMDIslovnik.Name = "frmMDIslovnik"
        Else
            frmMDIslovnik.Name = stNAME_FORM
            frmMDIslovnik.MdiParent = Me
        End If
        frmMDIslovnik.WindowState = FormWindowState.Normal
        frmMDIslovnik.MinimumSize = New Size(inFrmMDIslovnikMinSizeWidth, inFrmMDIslovnikMinSizeHeight)
        frmMDIslovnik.MaximumSize = New Size(inFrmMDIslovnikMinSizeWidth, 1999)
        ' Only the modal caption adds the program name; the main window is hidden before
        ' ShowDialog blocks until the dictionary closes.
        If boSHOW_DIALOG = True Then
            Me.Hide()
            frmMDIslovnik.Text = "DICT : " & FceTextJA("Slovník") & " (" & FceTextJA("Program") & " ZalteVik)"
            frmMDIslovnik.ShowDialog()
        Else
            frmMDIslovnik.Text = "DICT : " & FceTextJA("Slovník")
            frmMDIslovnik.Show()
        End If

    End Sub


#End Region

End Class
