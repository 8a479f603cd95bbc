Partial Public Class frmMDIvaluBets
    Inherits System.Windows.Forms.Form

    Private Sub SubRefreshFrmValuBets(stZaklTypKurzuNEW As String, ByRef stZaklTypKurzuPREV As String, enREZIM_PocKurzy As enRezimPocKurzy)
        ' boZaklTypKurDom is False only when the new type text ends in "2". Further down it
        ' decides whether the types parsed from each matching table row are reordered before they
        ' are shown.
        boZaklTypKurDom = Not (Strings.Right(stZaklTypKurzuNEW, 1) = "2")

        Dim arTyp() As Integer
        Dim boBAC, boLAY As Boolean
        Dim enTkBAC, enTkBase, enTkLAY, enTkVice, enTkShow As ENtk
        Dim enTkAkt As ENtk = FceTextToTypKur(stZaklTypKurzuNEW)
        Dim inRov As Integer
        Dim inSl As Integer

        ' All 8×3 saved type slots start at -1, so any slot not filled by a matching row below
        ' reads as unused. SubAktuVsechnyOdpTextBoxy later reads these slots to find boxes that
        ' share a base type.
        For inRov = 0 To 7
            For inSl = 0 To 2
                arSaveTypKurzu(inRov, inSl) = -1
            Next
        Next

        Me.labCistyKurzBAC.Text = FceTextJA("Čistý kurz") & " ( " & FceTypKurText(enTkAkt) & " ) :"
        Me.labCistyKurzLAY.Text = FceTextJA("Čistý kurz") & " ( " & FceTypKurText(enTkAkt) & " ) :"

        ' The active type's related types come back by reference. Of these, only the BAC and LAY
        ' ones are used in this method; -1 means the type has no such counterpart.
        Call FceDejBaseShowTypKurViceEX(enTkAkt, enTkBase, enTkShow, enTkVice, enTkBAC, enTkLAY)

        ' Typed odds are wiped only when the selection really changes. Because the previous value
        ' is passed ByRef, the caller's stored copy is updated here, so a later refresh with the
        ' same type keeps the texts the user entered.
        If stZaklTypKurzuNEW <> stZaklTypKurzuPREV Then
            stZaklTypKurzuPREV = stZaklTypKurzuNEW
            Call SubNullHlavGrBoFrmValuBets(stZaklTypKurzuNEW)
            Me.txtTypKurzuBAC.Text = ""
            Me.txtTypKurzuLAY.Text = ""
            Me.txtKurz0a.Text = ""
            Me.txtKurz0b.Text = ""
            Me.txtKurz0c.Text = ""
            Me.txtKurz1a.Text = ""
            Me.txtKurz1b.Text = ""
            Me.txtKurz1c.Text = ""
            Me.txtKurz2a.Text = ""
            Me.txtKurz2b.Text = ""
            Me.txtKurz2c.Text = ""
            Me.txtKurz3a.Text = ""
            Me.txtKurz3b.Text = ""
            Me.txtKurz3c.Text = ""
            Me.txtKurz4a.Text = ""
            Me.txtKurz4b.Text = ""
            Me.txtKurz4c.Text = ""
            Me.txtKurz5a.Text = ""
            Me.txtKurz5b.Text = ""
            Me.txtKurz5c.Text = ""
            Me.txtKurz6a.Text = ""
            Me.txtKurz6b.Text = ""
            Me.txtKurz6c.Text = ""
            Me.txtKurz7a.Text = ""
            Me.txtKurz7b.Text = ""
            Me.txtKurz7c.Text = ""
        End If

        ' The whole BAC row (type, value, spinner, commission, net odds) is shown or hidden
        ' together. A -1 from the lookup hides it. The LAY row below follows the same rule.
        boBAC = enTkBAC > -1
        Me.txtTypKurzuBAC.Visible = boBAC
        Me.labKurzBAC.Visible = boBAC
        Me.txtHodKurzuBAC.Visible = boBAC
        Me.NumUpDownBAC.Visible = boBAC
        Me.cmbProcKomisBAC.Visible = boBAC
        Me.labProcKomisBAC.Visible = boBAC
        Me.labCistyKurzBAC.Visible = boBAC
        Me.txtCistyKurzBAC.Visible = boBAC

        boLAY = enTkLAY > -1
        Me.txtTypKurzuLAY.Visible = boLAY
        Me.labKurzLAY.Visible = boLAY
        Me.txtHodKurzuLAY.Visible = boLAY
        Me.NumUpDownLAY.Visible = boLAY
        Me.cmbProcKomisLAY.Visible = boLAY
        Me.labProcKomisLAY.Visible = boLAY
        Me.labCistyKurzLAY.Visible = boLAY
        Me.txtCistyKurzLAY.Visible = boLAY

        If boBAC Then Me.txtTypKurzuBAC.Text = FceTypKurText(enTkBAC)
        If boLAY Then Me.txtTypKurzuLAY.Text = FceTypKurText(enTkLAY)

        ' arTyp holds the parsed types in slots 0 to 2. Slots 7 to 9 serve only as scratch space
        ' for the reordering step.
        ReDim arTyp(9)
        Dim inPocRov As Integer = 0
        Dim inPoz, inIndex, inHodn, inTyp As Integer
        Dim lnR As Long
        Dim stZbytek, stCast As String

        Dim wcTab As wc_PoleSR = wcTabPomVaBe
        ' Column 0 of each table row must begin with a three-character numeric type code. Column 1
        ' holds a comma-separated list of integer type codes. Every row whose code equals the
        ' active type fills the next group box, in table order.
        For lnR = 0 To wcTab.CountSR() - 1
            If FceIntegerTryParseOK(Mid(wcTab(0, lnR), 1, 3), inTyp, 0) AndAlso inTyp = enTkAkt Then
                inIndex = 0
                ReDim arTyp(9)
                stZbytek = wcTab(1, lnR)
                ' The list is cut at each comma in turn. A piece that does not parse is skipped
                ' without advancing inIndex. Example: "12,x,15" gives arTyp(0)=12 and arTyp(1)=15.
                Do While stZbytek <> ""
                    inPoz = InStr(stZbytek, ",")
                    If inPoz = 0 Then
                        stCast = stZbytek
                        stZbytek = ""
                    Else
                        stCast = Mid(stZbytek, 1, inPoz - 1)
                        stZbytek = Mid(stZbytek, inPoz + 1)
                    End If
                    If FceIntegerTryParseOK(stCast, inHodn, 0) Then
                        arTyp(inIndex) = inHodn
                        inIndex += 1
                    End If
                Loop

                ' The first three types are reordered through slots 7 to 9. Parsed 5,6,7 ends as
                ' 7,6,5. Parsed 5,6 with slot 2 still 0 ends as 6,5,0: only the first two swap and
                ' the third stays empty.
                If boZaklTypKurDom Then
                    arTyp(9) = arTyp(0)
                    arTyp(8) = arTyp(1)
                    arTyp(7) = arTyp(2)
                    If arTyp(7) <= 0 Then
                        arTyp(0) = arTyp(8)
                        arTyp(1) = arTyp(9)
                        arTyp(2) = 0
                    Else
                        arTyp(0) = arTyp(7)
                        arTyp(1) = arTyp(8)
                        arTyp(2) = arTyp(9)
                    End If
                End If

                ' inPocRov counts the matching rows. Match n fills GroupBox n and records its
                ' three types in arSaveTypKurzu(n, 0..2). A ninth or later match is counted, but
                ' no case handles it, so it is never displayed.
                Select Case inPocRov
                    Case 0
                        Call SubNaplnGroupBox(Me.GroupBox0, 0, enREZIM_PocKurzy, arTyp(0), arTyp(1), arTyp(2))
                        arSaveTypKurzu(0, 0) = arTyp(0)
                        arSaveTypKurzu(0, 1) = arTyp(1)
                        arSaveTypKurzu(0, 2) = arTyp(2)
                    Case 1
                        Call SubNaplnGroupBox(Me.GroupBox1, 1, enREZIM_PocKurzy, arTyp(0), arTyp(1), arTyp(2))
                        arSaveTypKurzu(1, 0) = arTyp(0)
                        arSaveTypKurzu(1, 1) = arTyp(1)
                        arSaveTypKurzu(1, 2) = arTyp(2)
                    Case 2
                        Call SubNaplnGroupBox(Me.GroupBox2, 2, enREZIM_PocKurzy, arTyp(0), arTyp(1), arTyp(2))
                        arSaveTypKurzu(2, 0) = arTyp(0)
                        arSaveTypKurzu(2, 1) = arTyp(1)
                        arSaveTypKurzu(2, 2) = arTyp(2)
                    Case 3
                        Call SubNaplnGroupBox(Me.GroupBox3, 3, enREZIM_PocKurzy, arTyp(0), arTyp(1), arTyp(2))
                        arSaveTypKurzu(3, 0) = arTyp(0)
                        arSaveTypKurzu(3, 1) = arTyp(1)
                        arSaveTypKurzu(3, 2) = arTyp(2)
                    Case 4
                        Call SubNaplnGroupBox(Me.GroupBox4, 4, enREZIM_PocKurzy, arTyp(0), arTyp(1), arTyp(2))
                        arSaveTypKurzu(4, 0) = arTyp(0)
                        arSaveTypKurzu(4, 1) = arTyp(1)
                        arSaveTypKurzu(4, 2) = arTyp(2)
                    Case 5
                        Call SubNaplnGroupBox(Me.GroupBox5, 5, enREZIM_PocKurzy, arTyp(0), arTyp(1), arTyp(2))
                        arSaveTypKurzu(5, 0) = arTyp(0)
                        arSaveTypKurzu(5, 1) = arTyp(1)
                        arSaveTypKurzu(5, 2) = arTyp(2)
                    Case 6
                        Call SubNaplnGroupBox(Me.GroupBox6, 6, enREZIM_PocKurzy, arTyp(0), arTyp(1), arTyp(2))
                        arSaveTypKurzu(6, 0) = arTyp(0)
                        arSaveTypKurzu(6, 1) = arTyp(1)
                        arSaveTypKurzu(6, 2) = arTyp(2)
                    Case 7
                        Call SubNaplnGroupBox(Me.GroupBox7, 7, enREZIM_PocKurzy, arTyp(0), arTyp(1), arTyp(2))
                        arSaveTypKurzu(7, 0) = arTyp(0)
                        arSaveTypKurzu(7, 1) = arTyp(1)
                        arSaveTypKurzu(7, 2) = arTyp(2)
                End Select
                inPocRov += 1
            End If
        Next
        wcTab = Nothing

        ' Each row label is first made visible again, undoing any earlier refresh that hid it.
        ' Then every group whose index is at or past the match count is hidden. Example: three
        ' matches keep groups 0 to 2 and hide groups 3 to 7 along with their labels.
        Me.labRov0.Visible = True
        If inPocRov < 1 Then
            Call SubVymazGroupBoxu(Me.GroupBox0)
            Me.labRov0.Visible = False
        End If
        Me.labRov1.Visible = True
        If inPocRov < 2 Then
            Call SubVymazGroupBoxu(Me.GroupBox1)
            Me.labRov1.Visible = False
        End If
        Me.labRov2.Visible = True
        If inPocRov < 3 Then
            Call SubVymazGroupBoxu(Me.GroupBox2)
            Me.labRov2.Visible = False
        End If
        Me.labRov3.Visible = True
        If inPocRov < 4 Then
            Call SubVymazGroupBoxu(Me.GroupBox3)
            Me.labRov3.Visible = False
        End If
        Me.labRov4.Visible = True
        If inPocRov < 5 Then
            Call SubVymazGroupBoxu(Me.GroupBox4)
            Me.labRov4.Visible = False
        End If
        Me.labRov5.Visible = True
        If inPocRov < 6 Then
            Call SubVymazGroupBoxu(Me.GroupBox5)
            Me.labRov5.Visible = False
        End If
        Me.labRov6.Visible = True
        If inPocRov < 7 Then
            Call SubVymazGroupBoxu(Me.GroupBox6)
            Me.labRov6.Visible = False
        End If
        Me.labRov7.Visible = True
        If inPocRov < 8 Then
            Call SubVymazGroupBoxu(Me.GroupBox7)
            Me.labRov7.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Only the direct child controls are hidden, and their texts are left as they are. The group
    ''' box control itself keeps its own visibility.
    ''' </summary>
    Private Sub SubVymazGroupBoxu(GROUP_BOX As System.Windows.Forms.GroupBox)
        Dim ctl As System.Windows.Forms.Control
        With GROUP_BOX
            For Each ctl In .Controls
                ctl.Visible = False
            Next
        End With
    End Sub

    ''' <summary>
    ''' The inverse of SubVymazGroupBoxu for one matching table row: the group's controls are shown
    ''' again, each column's labels name the related types of its odds type (SubOdpovidajiciTypyKurzu)
    ''' and its odds box gets the starting odds SubDejPocKurz finds for them in mode enREZIM.
    ''' </summary>
    Private Sub SubNaplnGroupBox(GROUP_BOX As GroupBox, inIND As Integer, enREZIM As enRezimPocKurzy, inTypA As Integer, inTypB As Integer, inTypC As Integer)
        Dim arTyp() As Integer = {inTypA, inTypB, inTypC}
        Dim arTypOdp(2) As Integer
        Dim stSlo, stKurz As String

        For Each ctl As System.Windows.Forms.Control In GROUP_BOX.Controls
            ctl.Visible = True
        Next
        For inSl As Integer = 0 To 2
            ' Controls are named by group and column letter, e.g. txtKurz2b and labTyKu2b0..2.
            stSlo = CStr(inIND) & Chr(97 + inSl)
            Call SubOdpovidajiciTypyKurzu(arTyp(inSl), arTypOdp(0), arTypOdp(1), arTypOdp(2))
            For inPoz As Integer = 0 To 2
                GROUP_BOX.Controls("labTyKu" & stSlo & inPoz).Text = IIf(arTypOdp(inPoz) > -1, FceTypKurText(arTypOdp(inPoz)), "")
            Next
            stKurz = GROUP_BOX.Controls("txtKurz" & stSlo).Text
            Call SubDejPocKurz(stKurz, enREZIM, arTypOdp(0), arTypOdp(1), arTypOdp(2))
            GROUP_BOX.Controls("txtKurz" & stSlo).Text = stKurz
        Next
    End Sub

    ''' <summary>
    ''' All three outputs start at -1, so an input of zero or below returns three unused slots.
    ''' </summary>
    Private Sub SubOdpovidajiciTypyKurzu(inTypKur_KOMB As Integer, ByRef inTypKur_BACK0 As Integer, ByRef inTypKur_BACK1 As Integer, ByRef inTypKur_BACK2 As Integer)
        inTypKur_BACK0 = -1
        inTypKur_BACK1 = -1
        inTypKur_BACK2 = -1

        Dim enTkBase, enTkVice, enTkShow As ENtk

        If inTypKur_KOMB > 0 Then
            ' Only the base, show and vice types are requested here. The last two arguments are
            ' passed as -1.
            Call FceDejBaseShowTypKurViceEX(CType(inTypKur_KOMB, ENtk), enTkBase, enTkShow, enTkVice, -1, -1)

            ' Duplicates are removed before placement. A vice type equal to show or base is
            ' dropped, and a base equal to show is dropped. Example: show = base = vice = X leaves
            ' only X, in the middle slot.
            If enTkVice = enTkShow Or enTkVice = enTkBase Then enTkVice = CType(-1, ENtk)
            If enTkShow = enTkBase Then enTkBase = CType(-1, ENtk)

            ' Without a vice type, show goes to slot 1 and base, when distinct, goes to slot 2.
            ' With a vice type, show, base and vice fill slots 0, 1 and 2, and base may already be
            ' -1 from the duplicate check.
            If enTkVice = -1 Then
                If enTkBase = -1 Then
                    inTypKur_BACK0 = -1
                    inTypKur_BACK1 = enTkShow
                    inTypKur_BACK2 = -1
                Else
                    inTypKur_BACK0 = -1
                    inTypKur_BACK1 = enTkShow
                    inTypKur_BACK2 = enTkBase
                End If
            Else
                inTypKur_BACK0 = enTkShow
                inTypKur_BACK1 = enTkBase
                inTypKur_BACK2 = enTkVice
            End If
        End If
    End Sub

    ''' <summary>
    ''' The highest starting odds across the up-to-three types is returned as text in stIMP_TEXT,
    ''' and types below 0 are skipped. In zero mode the text is simply emptied. Otherwise the result
    ''' starts from 0, so if no type yields a value above 0 the text becomes "0".
    ''' </summary>
    Private Sub SubDejPocKurz(ByRef stIMP_TEXT As String, enREZIM_PocKurzy As enRezimPocKurzy, arTYPkur0 As Short, arTYPkur1 As Short, arTYPkur2 As Short)
        If enREZIM_PocKurzy = enRezimPocKurzy.enRezPocKurzy_Nulove Then
            stIMP_TEXT = ""
            Exit Sub
        End If

        Dim reMax As Single = 0
        Dim reKurz As Single

        If arTYPkur0 > -1 Then
            Select Case enREZIM_PocKurzy
                Case enRezimPocKurzy.enRezPocKurzy_Bookma
                    reKurz = FceArKurBookmaMAX(CType(arTYPkur0, ENtk))
                Case enRezimPocKurzy.enRezPocKurzy_ImpTex1X2
                    ' In this mode the same incoming text is parsed for each slot. The slot types
                    ' only decide whether that text is read at all.
                    Call FceSingleTryParseOK(stIMP_TEXT, reKurz, 0)
                Case enRezimPocKurzy.enRezPocKurzy_KurTest
                    reKurz = arKurTest(arTYPkur0)
                Case enRezimPocKurzy.enRezPocKurzy_Nulove
                    reKurz = 0
            End Select
            If reKurz > reMax Then reMax = reKurz
        End If
        If arTYPkur1 > -1 Then
            Select Case enREZIM_PocKurzy
                Case enRezimPocKurzy.enRezPocKurzy_Bookma
                    reKurz = FceArKurBookmaMAX(CType(arTYPkur1, ENtk))
                Case enRezimPocKurzy.enRezPocKurzy_ImpTex1X2
                    Call FceSingleTryParseOK(stIMP_TEXT, reKurz, 0)
                Case enRezimPocKurzy.enRezPocKurzy_KurTest
                    reKurz = arKurTest(arTYPkur1)
                Case enRezimPocKurzy.enRezPocKurzy_Nulove
                    reKurz = 0
            End Select
            If reKurz > reMax Then reMax = reKurz
        End If
        If arTYPkur2 > -1 Then
            Select Case enREZIM_PocKurzy
                Case enRezimPocKurzy.enRezPocKurzy_Bookma
                    reKurz = FceArKurBookmaMAX(CType(arTYPkur2, ENtk))
                Case enRezimPocKurzy.enRezPocKurzy_ImpTex1X2
                    Call FceSingleTryParseOK(stIMP_TEXT, reKurz, 0)
                Case enRezimPocKurzy.enRezPocKurzy_KurTest
                    reKurz = arKurTest(arTYPkur2)
                Case enRezimPocKurzy.enRezPocKurzy_Nulove
                    reKurz = 0
            End Select
            If reKurz > reMax Then reMax = reKurz
        End If

        ' CStr formats the Single using the current culture's decimal separator.
        stIMP_TEXT = CStr(reMax)
    End Sub

    ''' <summary>
    ''' The source depends on enRezPocKurzyAkt. Bookmaker mode takes the best bookmaker odds; every
    ''' other mode, the zero mode included, reads arKurTest.
    ''' </summary>
    Private Function FceKurTestORarKurBookma(enTK_akt As ENtk) As Single
        Dim reKurz As Single
        If Me.enRezPocKurzyAkt = enRezimPocKurzy.enRezPocKurzy_Bookma Then
            reKurz = FceArKurBookmaMAX(enTK_akt)
        Else
            reKurz = arKurTest(enTK_akt)
        End If
        Return reKurz
    End Function

    Private Function FceArKurBookmaMAX(enTK_akt As ENtk) As Single
        Dim enTkBase, enTkShow As ENtk
        Dim reKurz As Single
        Dim shBook As Short

        ' The type's own first bookmaker entry is used only when it is above 1. It is converted
        ' with the book stored beside it.
        If arKurBookma(enTK_akt, 0) > 1 Then
            shBook = arKurBookmaShInBook(enTK_akt, 0)
            reKurz = FceHrKURZtoCiKURZbook(arKurBookma(enTK_akt, 0), shBook)
        Else
            ' Otherwise the base type is looked up and its best converted odds across all books
            ' are used.
            Call FceDejBaseShowTypKurViceEX(enTK_akt, enTkBase, enTkShow, -1, -1, -1)
            If enTkBase > -1 Then
                reKurz = arKurBookmaMAXbaseKurzCiALLku(enTkBase)
            Else
                shBook = CShort(arKurBookmaStBook4(enTkBase, 0))
                reKurz = FceHrKURZtoCiKURZbook(arKurBookma(enTkBase, 0), shBook)
            End If
        End If
        Return reKurz
    End Function

    Private Sub butNuluj_Click(sender As System.Object, e As System.EventArgs) Handles butNuluj.Click
        Me.txtZaklHodnKurzu.Text = ""

        ' The BAC and LAY odds are recomputed from the now-empty base value first. The mode is
        ' then set to zero before the refresh, because the refresh passes that mode on when it
        ' fills the group boxes.
        Call Me.SubZmenaZaklHodnKurzu_ShowBacLay()

        Me.enRezPocKurzyAkt = enRezimPocKurzy.enRezPocKurzy_Nulove
        Call SubRefreshFrmValuBets(CStr(Me.cmbZaklTypKurzu.SelectedItem), stZaklTypKurzuOld, Me.enRezPocKurzyAkt)

        Call SubVypZobFrmValuBetsBacLay()
        Call SubVypZobFrmValuBetsKOMB(9, -1, 0)
    End Sub

    Private Sub cmbZaklTypKurzu_DropDownClosed(sender As System.Object, e As System.EventArgs) Handles cmbZaklTypKurzu.DropDownClosed

        ' The base value is filled from the chosen type's data before the BAC/LAY odds are derived
        ' from it. It is looked up through the mode held in enRezPocKurzyAkt.
        Me.txtZaklHodnKurzu.Text = CStr(FceKurTestORarKurBookma(FceTextToTypKur(CStr(Me.cmbZaklTypKurzu.SelectedItem))))

        Call Me.SubZmenaZaklHodnKurzu_ShowBacLay()
        ' boUSEarKurBookmaVALU chooses between bookmaker mode and test-array mode. The refresh and
        ' the recomputations below then run in that mode.
        Me.enRezPocKurzyAkt = IIf(boUSEarKurBookmaVALU, enRezimPocKurzy.enRezPocKurzy_Bookma, enRezimPocKurzy.enRezPocKurzy_KurTest)


        Call SubRefreshFrmValuBets(CStr(Me.cmbZaklTypKurzu.SelectedItem), stZaklTypKurzuOld, Me.enRezPocKurzyAkt)

        Call SubVypZobFrmValuBetsBacLay()
        Call SubVypZobFrmValuBetsKOMB(9, -1, 0)
    End Sub
    Private Sub txtZaklHodnKurzu_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles txtZaklHodnKurzu.Validating
        ' Setting Cancel keeps focus in the box while its text is non-empty and not numeric.
        If Not FceTxtBox_ValidatingOK(Me.txtZaklHodnKurzu) Then e.Cancel = True
    End Sub
    Private Sub txtZaklHodnKurzu_LostFocus(sender As Object, e As System.EventArgs) Handles txtZaklHodnKurzu.LostFocus

        ' Leaving the base box rederives any BAC/LAY odds that are empty or that differ too much
        ' from the new base value.
        Call Me.SubZmenaZaklHodnKurzu_ShowBacLay()

    End Sub
    ''' <summary>
    ''' The spinner only serves as up/down buttons and is held at 1. The up arrow makes it 2 and the
    ''' down arrow makes it 0. Resetting it to 1 fires this handler again, but with value 1 neither
    ''' branch runs.
    ''' </summary>
    Private Sub NumUpDownBASE_ValueChanged(sender As Object, e As EventArgs) Handles NumUpDownBASE.ValueChanged

        With Me.NumUpDownBASE
            ' -2 marks the base box. SubHodKurUpDo then recomputes BAC/LAY and also rederives them
            ' from the new base value.
            If .Value = 2 Then Call SubHodKurUpDo(True, Me.txtZaklHodnKurzu, -1, -2)
            If .Value = 0 Then Call SubHodKurUpDo(False, Me.txtZaklHodnKurzu, -1, -2)
            .Value = 1
        End With
    End Sub

    ''' <summary>
    ''' Negative indices mean no group box is involved, and -2 additionally marks the base box. Zero
    ''' or higher identifies the group (0 to 7) and the column (0 to 2) whose value is copied to its
    ''' related boxes.
    ''' </summary>
    Private Sub SubHodKurUpDo(boZVYS As Boolean, txtHOD_KURZU As System.Windows.Forms.TextBox, inIND_02 As Integer, inIND_VYPmin12_07_9 As Integer)
        Dim reKurz As Single
        Dim inZmena As Integer
        ' Dots are turned into commas before parsing, so both separators are accepted.
        Dim stText As String = Replace(Trim(txtHOD_KURZU.Text), ".", ",")

        ' An empty box starts from 1.0 when stepping up and from 0 when stepping down. Text that
        ' does not parse leaves everything untouched.
        If stText = "" Then
            reKurz = IIf(boZVYS, 1.0, 0)
        ElseIf Not FceSingleTryParseOK(stText, reKurz, 0) Then
            Exit Sub
        End If

        If boZVYS Then
            reKurz = FceDejVysKurzBEFA(reKurz)
        Else
            reKurz = FceDejNizKurzBEFA(reKurz)
        End If
        txtHOD_KURZU.Text = FceNumToStr3N(reKurz)

        inZmena = 0
        ' Propagation to related boxes happens only when both indices are valid. inZmena stays 0
        ' otherwise.
        If inIND_VYPmin12_07_9 >= 0 And inIND_02 >= 0 Then Call SubAktuVsechnyOdpTextBoxy(inIND_VYPmin12_07_9, inIND_02, inZmena)

        ' A negative group index recomputes only the BAC/LAY odds. Otherwise the given group is
        ' recomputed together with the change mask.
        If inIND_VYPmin12_07_9 < 0 Then
            Call SubVypZobFrmValuBetsBacLay()
        Else
            Call SubVypZobFrmValuBetsKOMB(inIND_VYPmin12_07_9, -1, inZmena)
        End If

        If inIND_VYPmin12_07_9 = -2 Then Call Me.SubZmenaZaklHodnKurzu_ShowBacLay()
    End Sub

    ''' <summary>
    ''' The text of box (group inIND_07, column inIND_02) is copied to every saved slot whose base
    ''' type matches that box's base type. Bit n of inZmena0_255 is set when group n's box text
    ''' actually changed. Example: if only group 3's matching box differed, the mask is 8.
    ''' </summary>
    Private Sub SubAktuVsechnyOdpTextBoxy(inIND_07 As Integer, inIND_02 As Integer, ByRef inZmena0_255 As Integer)
        Dim enTkBase, enTkBaseX, enTkShow, enTkShowX As ENtk
        Dim inSl, inRov, inTyp, inTypX As Integer
        Dim stName As String
        Dim stText As String = ""

        inZmena0_255 = 0

        inTyp = arSaveTypKurzu(inIND_07, inIND_02)
        Call FceDejBaseShowTypKurViceEX(CType(inTyp, ENtk), enTkBase, enTkShow, -1, -1, -1)

        ' Box names are built as "txtKurz" plus the group number plus the column letter from
        ' Chr(97 + column). Group 2, column 1 gives "txtKurz2b".
        stName = "txtKurz" & CStr(inIND_07) & CStr(Chr(97 + inIND_02))
        Select Case inIND_07
            Case 0 : stText = Me.GroupBox0.Controls(stName).Text
            Case 1 : stText = Me.GroupBox1.Controls(stName).Text
            Case 2 : stText = Me.GroupBox2.Controls(stName).Text
            Case 3 : stText = Me.GroupBox3.Controls(stName).Text
            Case 4 : stText = Me.GroupBox4.Controls(stName).Text
            Case 5 : stText = Me.GroupBox5.Controls(stName).Text
            Case 6 : stText = Me.GroupBox6.Controls(stName).Text
            Case 7 : stText = Me.GroupBox7.Controls(stName).Text
        End Select

        ' The source box also matches its own base type. Its text is already equal, so it adds no
        ' bit.
        For inRov = 0 To 7
            For inSl = 0 To 2
                inTypX = arSaveTypKurzu(inRov, inSl)
                Call FceDejBaseShowTypKurViceEX(CType(inTypX, ENtk), enTkBaseX, enTkShowX, -1, -1, -1)
                If enTkBaseX = enTkBase Then
                    stName = "txtKurz" & CStr(inRov) & CStr(Chr(97 + inSl))
                    Select Case inRov
                        Case 0
                            If stText <> Me.GroupBox0.Controls(stName).Text Then inZmena0_255 = inZmena0_255 Or 1
                            Me.GroupBox0.Controls(stName).Text = stText
                        Case 1
                            If stText <> Me.GroupBox1.Controls(stName).Text Then inZmena0_255 = inZmena0_255 Or 2
                            Me.GroupBox1.Controls(stName).Text = stText
                        Case 2
                            If stText <> Me.GroupBox2.Controls(stName).Text Then inZmena0_255 = inZmena0_255 Or 4
                            Me.GroupBox2.Controls(stName).Text = stText
                        Case 3
                            If stText <> Me.GroupBox3.Controls(stName).Text Then inZmena0_255 = inZmena0_255 Or 8
                            Me.GroupBox3.Controls(stName).Text = stText
                        Case 4
                            If stText <> Me.GroupBox4.Controls(stName).Text Then inZmena0_255 = inZmena0_255 Or 16
                            Me.GroupBox4.Controls(stName).Text = stText
                        Case 5
                            If stText <> Me.GroupBox5.Controls(stName).Text Then inZmena0_255 = inZmena0_255 Or 32
                            Me.GroupBox5.Controls(stName).Text = stText
                        Case 6
                            If stText <> Me.GroupBox6.Controls(stName).Text Then inZmena0_255 = inZmena0_255 Or 64
                            Me.GroupBox6.Controls(stName).Text = stText
                        Case 7
                            If stText <> Me.GroupBox7.Controls(stName).Text Then inZmena0_255 = inZmena0_255 Or 128
                            Me.GroupBox7.Controls(stName).Text = stText
                    End Select
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Nothing at all happens while the base box is empty. A base value that does not parse or is 1
    ''' or below skips the BAC/LAY derivation but still triggers the recomputation.
    ''' </summary>
    Private Sub SubZmenaZaklHodnKurzu_ShowBacLay()
        Dim reHodKurz, reKomis, reZaklKurz As Single

        If Me.txtZaklHodnKurzu.Text <> "" Then
            If FceSingleTryParseOK(Me.txtZaklHodnKurzu.Text, reZaklKurz, 0) AndAlso reZaklKurz > 1 Then
                ' A BAC value is discarded only when it differs too much from the base value. A
                ' close value the user typed is kept.
                If Not (Me.txtHodKurzuBAC.Text = "") And FceOdchylkaVelka(False, reZaklKurz, Me.txtHodKurzuBAC.Text) Then Me.txtHodKurzuBAC.Text = ""
                ' Empty boxes are refilled from the base value, using the commission from the
                ' matching combo. If the commission text does not parse, the box stays empty.
                If Me.txtHodKurzuBAC.Text = "" AndAlso FceSingleTryParseOK(Me.cmbProcKomisBAC.Text, reKomis, 0) Then
                    reHodKurz = FceCiBACtoHrBAC(reZaklKurz, reKomis)
                    Me.txtHodKurzuBAC.Text = FceNumToStr3N(reHodKurz)
                End If

                If Not (Me.txtHodKurzuLAY.Text = "") And FceOdchylkaVelka(True, reZaklKurz, Me.txtHodKurzuLAY.Text) Then Me.txtHodKurzuLAY.Text = ""
                If Me.txtHodKurzuLAY.Text = "" AndAlso FceSingleTryParseOK(Me.cmbProcKomisLAY.Text, reKomis, 0) Then
                    reHodKurz = FceCiBACtoHrLAY(reZaklKurz, reKomis)
                    Me.txtHodKurzuLAY.Text = FceNumToStr3N(reHodKurz)
                End If
            End If

            Call SubVypZobFrmValuBetsBacLay()
        End If
    End Sub

    ''' <summary>
    ''' The parts of the odds above 1 are compared, and the result is True when either is more than
    ''' 1.5 times the other. LAY text is converted first. Example: base 3.0 against BAC 4.5 gives
    ''' 3.5/2 = 1.75, which is True; against 3.5 both ratios, 1.25 and 0.8, stay within the limit.
    ''' </summary>
    Private Function FceOdchylkaVelka(bo_LAY As Boolean, reZAKL_HodKurzu As Single, stHodKurzuBAC_LAY As String) As Boolean
        Dim reHodKurz As Single
        Dim boVelka As Boolean = False

        ' Text that does not parse never counts as a large deviation.
        If FceSingleTryParseOK(stHodKurzuBAC_LAY, reHodKurz, 0) Then
            Try
                If bo_LAY Then reHodKurz = FceHrBACtoHrLAY(reHodKurz)
                ' Single division by zero returns infinity rather than throwing. A compared value
                ' of exactly 1 therefore gives an infinite ratio and counts as large.
                If (reHodKurz - 1) / (reZAKL_HodKurzu - 1) > 1.5 Then
                    boVelka = True
                    Exit Try
                End If
                If (reZAKL_HodKurzu - 1) / (reHodKurz - 1) > 1.5 Then boVelka = True
            Catch ex As Exception
                boVelka = False
            End Try
        End If

        Return boVelka
    End Function

    Private Sub txtHodKurzuBAC_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles txtHodKurzuBAC.Validating
        If Not FceTxtBox_ValidatingOK(Me.txtHodKurzuBAC) Then e.Cancel = True
    End Sub
    Private Sub txtHodKurzuLAY_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles txtHodKurzuLAY.Validating
        If Not FceTxtBox_ValidatingOK(Me.txtHodKurzuLAY) Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' The Boolean result is returned boxed in an Object, and empty text always passes. For
    ''' non-empty text the odds are recomputed whether or not the text parsed.
    ''' </summary>
    Private Function FceTxtBox_ValidatingOK(txtKURZ As System.Windows.Forms.TextBox) As Object
        Dim boOK As Object = True
        Dim reKurz As Single
        Dim stText As String = txtKURZ.Text

        If stText = "" Then
        Else
            If Not FceSingleTryParseOK(stText, reKurz, 0) Then
                MsgBox(FceTextJA("Nenumerická hodnota") & " !!!", MsgBoxStyle.Critical, stTitleValuBets)
                boOK = False
            End If
            Call SubVypZobFrmValuBetsBacLay()
        End If

        Return boOK
    End Function

    Private Sub cmbProcKomisBAC_TextChanged(sender As Object, e As EventArgs) Handles cmbProcKomisBAC.TextChanged
        ' This event fires while the form is still being populated. Recomputing is skipped until
        ' boFormNaplnen is set.
        If Not Me.boFormNaplnen Then Exit Sub 'nutno ošetřiti tady !!!

        Call SubVypZobFrmValuBetsBacLay()
    End Sub
    Private Sub cmbProcKomisLAY_TextChanged(sender As Object, e As EventArgs) Handles cmbProcKomisLAY.TextChanged
        If Not Me.boFormNaplnen Then Exit Sub 'nutno ošetřiti tady !!!

        Call SubVypZobFrmValuBetsBacLay()
    End Sub
    ''' <summary>
    ''' This works like the base spinner, but with -1 only the BAC/LAY odds are recomputed.
    ''' </summary>
    Private Sub NumUpDownBAC_ValueChanged(sender As Object, e As EventArgs) Handles NumUpDownBAC.ValueChanged

        With Me.NumUpDownBAC
            If .Value = 2 Then Call SubHodKurUpDo(True, Me.txtHodKurzuBAC, -1, -1)
            If .Value = 0 Then Call SubHodKurUpDo(False, Me.txtHodKurzuBAC, -1, -1)
            .Value = 1
        End With
    End Sub
End Class
