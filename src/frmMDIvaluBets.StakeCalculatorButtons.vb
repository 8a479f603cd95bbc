Imports System.Math
Imports System.Data.SQLite
Imports System.Text.RegularExpressions


Partial Public Class frmMDIvaluBets
    Inherits System.Windows.Forms.Form

    ''----- tlačítka pod: gboParamKurzy


    '' Externí proměnné()

    Private Enum enRezimPocKurzy As Integer
        enRezPocKurzy_Bookma = 0 : enRezPocKurzy_ImpTex1X2 = 1 : enRezPocKurzy_KurTest = 2 : enRezPocKurzy_Nulove = 3
    End Enum

    '' externí proměnné()

    '' motorové funkce:
    Private Sub butCalcVkla7_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) Handles butCalcVkla7.Click
        ' Row 7's three stored odds-type numbers are read from arSaveTypKurzu(7, 0..2), so the
        ' array's first dimension must reach index 7 before the button is clicked.
        SubButCalcVkla_Click(7, arSaveTypKurzu(7, 0), txtKurz7a, cmbKomis7a, _
                                arSaveTypKurzu(7, 1), txtKurz7b, cmbKomis7b, _
                                arSaveTypKurzu(7, 2), txtKurz7c, cmbKomis7c)
    End Sub
 
    ''' <summary>
    ''' Builds up to three keyed odds records for one row, appends them to the calculation screen's
    ''' input, then opens that screen. The branch on boZaklTypKurDom and on the type numbers decides
    ''' which textbox lands in record 0, 1 or 2.
    ''' </summary>
    Private Sub SubButCalcVkla_Click(ByVal inIND_03 As Integer, _
                                 ByVal inTypKURZU_NumA As Integer, _
                                 ByVal txtKURZ_A As TextBox, ByVal cmbKOMIS_A As ComboBox, _
                                 ByVal inTypKURZU_NumB As Integer, _
                                 ByVal txtKURZ_B As TextBox, ByVal cmbKOMIS_B As ComboBox, _
                                 ByVal inTypKURZU_NumC As Integer, _
                                 ByVal txtKURZ_C As TextBox, ByVal cmbKOMIS_C As ComboBox)

        '' 1/ první index pole arSaveTypKurzu == "inIND_03" - IND match-záznamu v gr (page) Vkládání bets
        '' 2/ podle Combo_boxu "cmbZaklTypKurzu" / boolean "boZaklTypKurDom" - základní typy kurzů pro vstup:
        '' var DOMÁCÍ:  inTypKURZU_NumA == "je zrovna naplněno" // C,B "jsou dopočítány"
        '' var HOSTÉ:   inTypKURZU_NumB == "je zrovna naplněno" // čili hodnota "inTypKURZU_NumA je nevýznamná"

        '' připrava reťazca vstupu do "SureBets4win_01"
        ''-------------------------------------------
        Dim enMyTypSaz As modKurzyRutiny.ENtk = FceTextToTypKur(cmbZaklTypKurzu.SelectedItem)
        ' Each key has the form "~" + FceTypKurShow(type) + "~" + bookmaker name. The name is
        ' arKurBookmaMAXbaseStBook4(type) when boUSEarKurBookmaVALU is True, else
        ' FceSazKanNazZkr5(inBookDef). IIf evaluates both arguments, so both lookups run every
        ' time.
        Dim stMyTypKurzu1 As String, stMyKurz1 As String = "", stMyKomise1 As String = ""
        Dim stMyTypKurzu2 As String, stMyKurz2 As String = "", stMyKomise2 As String = ""
        Dim stMyTypKurzu3 As String, stMyKurz3 As String = "", stMyKomise3 As String = ""
        ' Stays -1 unless FceAsi2wayBACK_TypKurzu accepts the selected base type; then it takes 0,
        ' 1 or 2 depending on the branch, and is passed into the header.
        Dim inWriteTypKurzuIDandKomis As Integer = -1
        ' The odds-type number kept for each output slot, later used to fetch default odds. A slot
        ' that is never filled stays 0.
        Dim inIal_ENtk_A As Integer, inIal_ENtk_B As Integer, inIal_ENtk_C As Integer

        ' With boZaklTypKurDom False, the slots keep their order A, B, C. B and C are filled only
        ' when their type numbers are above zero; with a zero type, that key and its odds stay
        ' empty.
        If boZaklTypKurDom = False Then
            '' Potom: ZÁKLADNÍ TYP KURZU JE "HOSTÉ" - "AWAY"
            '' a/ masterkey
            stMyTypKurzu1 = "~" & FceTypKurShow(inTypKURZU_NumA) & "~" _
                                        & IIf(boUSEarKurBookmaVALU, arKurBookmaMAXbaseStBook4(inTypKURZU_NumA), _
                                              FceSazKanNazZkr5(inBookDef))
            stMyKurz1 = txtKURZ_A.Text
            stMyKomise1 = cmbKOMIS_A.Text
            inIal_ENtk_A = inTypKURZU_NumA
            '' b/ autoropni key
            stMyTypKurzu2 = ""
            ' A type number of 0 or less leaves slot B's key, odds and commission as empty
            ' strings.
            If inTypKURZU_NumB > 0 Then
                stMyTypKurzu2 = "~" & FceTypKurShow(inTypKURZU_NumB) & "~" _
                                        & IIf(boUSEarKurBookmaVALU, arKurBookmaMAXbaseStBook4(inTypKURZU_NumB), _
                                              FceSazKanNazZkr5(inBookDef))
                stMyKurz2 = txtKURZ_B.Text
                stMyKomise2 = cmbKOMIS_B.Text
                inIal_ENtk_B = inTypKURZU_NumB
            End If
            '' c/ remisrem
            stMyTypKurzu3 = ""
            If inTypKURZU_NumC > 0 Then
                stMyTypKurzu3 = "~" & FceTypKurShow(inTypKURZU_NumC) & "~" _
                                        & IIf(boUSEarKurBookmaVALU, arKurBookmaMAXbaseStBook4(inTypKURZU_NumC), _
                                              FceSazKanNazZkr5(inBookDef))
                stMyKurz3 = txtKURZ_C.Text
                stMyKomise3 = cmbKOMIS_C.Text
                inIal_ENtk_C = inTypKURZU_NumC
            End If
            ' In this branch the flag value is 0.
            If FceAsi2wayBACK_TypKurzu(enMyTypSaz) Then
                inWriteTypKurzuIDandKomis = 0
            End If
        Else
            '' Potom: ZÁKLADNÍ TYP KURZU JE "DOMÁCÍ" - "HOME"
            If inTypKURZU_NumC <= 0 Then
                '' a/ masterkey
                stMyTypKurzu1 = "~" & FceTypKurShow(inTypKURZU_NumB) & "~" _
                                        & IIf(boUSEarKurBookmaVALU, arKurBookmaMAXbaseStBook4(inTypKURZU_NumB), _
                                              FceSazKanNazZkr5(inBookDef))
                ' With boZaklTypKurDom True and no C type (C <= 0), only two records are built, in
                ' the order B then A.
                stMyKurz1 = txtKURZ_B.Text
                stMyKomise1 = cmbKOMIS_B.Text
                inIal_ENtk_A = inTypKURZU_NumB
                '' b/ autoropni key
                stMyTypKurzu2 = "~" & FceTypKurShow(inTypKURZU_NumA) & "~" _
                                        & IIf(boUSEarKurBookmaVALU, arKurBookmaMAXbaseStBook4(inTypKURZU_NumA), _
                                              FceSazKanNazZkr5(inBookDef))
                stMyKurz2 = txtKURZ_A.Text
                stMyKomise2 = cmbKOMIS_A.Text
                inIal_ENtk_B = inTypKURZU_NumA
                '' c/ remisrem
                stMyTypKurzu3 = ""
                ' In the two-way order the flag value is 1.
                If FceAsi2wayBACK_TypKurzu(enMyTypSaz) Then
                    inWriteTypKurzuIDandKomis = 1
                End If
            Else
                '' a/ masterkey
                stMyTypKurzu1 = "~" & FceTypKurShow(inTypKURZU_NumC) & "~" _
                                        & IIf(boUSEarKurBookmaVALU, arKurBookmaMAXbaseStBook4(inTypKURZU_NumC), _
                                              FceSazKanNazZkr5(inBookDef))
                ' With a C type present, the order is reversed to C, B, A.
                stMyKurz1 = txtKURZ_C.Text
                stMyKomise1 = cmbKOMIS_C.Text
                inIal_ENtk_A = inTypKURZU_NumC
                '' b/ autoropni key
                stMyTypKurzu2 = "~" & FceTypKurShow(inTypKURZU_NumB) & "~" _
                                        & IIf(boUSEarKurBookmaVALU, arKurBookmaMAXbaseStBook4(inTypKURZU_NumB), _
                                              FceSazKanNazZkr5(inBookDef))
                stMyKurz2 = txtKURZ_B.Text
                stMyKomise2 = cmbKOMIS_B.Text
                inIal_ENtk_B = inTypKURZU_NumB
                '' c/ remisrem
                stMyTypKurzu3 = "~" & FceTypKurShow(inTypKURZU_NumA) & "~" _
                                        & IIf(boUSEarKurBookmaVALU, arKurBookmaMAXbaseStBook4(inTypKURZU_NumA), _
                                              FceSazKanNazZkr5(inBookDef))
                stMyKurz3 = txtKURZ_A.Text
                stMyKomise3 = cmbKOMIS_A.Text
                inIal_ENtk_C = inTypKURZU_NumA
                ' In the three-way reversed order the flag value is 2.
                If FceAsi2wayBACK_TypKurzu(enMyTypSaz) Then
                    inWriteTypKurzuIDandKomis = 2
                End If
            End If
        End If
        '' Nakonec, adjust: DATE of MATCH
        Dim stMyCreateDate As String, stMySndUserDate As String
        ' Everything from here, header and records alike, goes to frmMDIsureBets.
        With frmMDIsureBets
            '' getCreateDate-FromFCEbasic a DATE na FORMu-COMBO
            If boUSEarKurBookmaVALU Then
                '' jestliže jde o GBOOKMAKA
                stMySndUserDate = Format(daDateTimeMatchUser_VALU, "dd.MM.yyyy HH:mm")
                ' The "dd.MM.yyyy HH:mm" string is cut by fixed positions: day at 1-2, month at
                ' 4-5, year at 7-10, hour at 12-13 and minute at 15-16. This only works because
                ' that format pads every field to a fixed width.
                stMyCreateDate = frmMDIsureBets.FceGenerujHlavickuVstupSouboruSURE( _
                    Mid(stMySndUserDate, 1, 2), Mid(stMySndUserDate, 4, 2), _
                    Mid(stMySndUserDate, 7, 4), Mid(stMySndUserDate, 12, 2), _
                    Mid(stMySndUserDate, 15, 2), _
                    inWriteTypKurzuIDandKomis, _
                    stLeague50_VALU, "", _
                    stMatch50_VALU, loIdAutListMatch_VALU)
            Else
                '' jestliže jde o IMP-KURZTEST
                stMySndUserDate = Format(Today, "dd.MM.yyyy") & " " & "17:00"
                ' Same slicing, but the date is today and the time is always 17:00, so the hour
                ' and minute parts are "17" and "00".
                stMyCreateDate = frmMDIsureBets.FceGenerujHlavickuVstupSouboruSURE( _
                    Mid(stMySndUserDate, 1, 2), Mid(stMySndUserDate, 4, 2), _
                    Mid(stMySndUserDate, 7, 4), Mid(stMySndUserDate, 12, 2), _
                    Mid(stMySndUserDate, 15, 2), _
                    inWriteTypKurzuIDandKomis, _
                stLeague50_VALU, "", _
                    "Home vs. Away", loIdAutListMatch_VALU)
            End If
            '' Check: HODNOTY KURZU A/ B/ C
            Dim stVstupSiteVAL_A As String, dbVstupSiteVAL_A As Single
            Dim stVstupSiteVAL_B As String, dbVstupSiteVAL_B As Single
            Dim stVstupSiteVAL_C As String, dbVstupSiteVAL_C As Single
            Dim sgKomis As Single
            '' Alt-A:
            stVstupSiteVAL_A = stMyKurz1
            ' An odds value is replaced only when it parses as a number below 1.01. For example,
            ' "1.00" is replaced by the default odds for that slot's type, while "1.5" is kept.
            ' Text that does not parse is passed on unchanged.
            If FceSingleTryParseOK(stVstupSiteVAL_A, dbVstupSiteVAL_A, 0) And dbVstupSiteVAL_A < 1.01 Then
                stVstupSiteVAL_A = FceNumToStr4N(FceKurTestORarKurBookma(inIal_ENtk_A))
            End If
            If FceSingleTryParseOK(stMyKomise1, sgKomis, 0) And sgKomis > 0 And FceSingleTryParseOK(stVstupSiteVAL_A, dbVstupSiteVAL_A, 0) Then
                stVstupSiteVAL_A = FceNumToStr4N(FceHrBACtoCiBAC(dbVstupSiteVAL_A, sgKomis))
            End If
            ' Record index 0 always carries the first slot, whichever textbox the branch mapped
            ' into it.
            frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stMyCreateDate, 0, _
                                                 stMyTypKurzu1, stVstupSiteVAL_A, _
                                    "0", "EUR", _
                                    "N", "EUR", _
                                    "0", "", "")
            '' Alt-B:
            stVstupSiteVAL_B = stMyKurz2
            ' Slot B's text can be empty in the A, B, C branch, and the same check then runs with
            ' inIal_ENtk_B at 0.
            If FceSingleTryParseOK(stVstupSiteVAL_B, dbVstupSiteVAL_B, 0) And dbVstupSiteVAL_B < 1.01 Then
                stVstupSiteVAL_B = FceNumToStr4N(FceKurTestORarKurBookma(inIal_ENtk_B))
            End If
            If FceSingleTryParseOK(stMyKomise2, sgKomis, 0) And sgKomis > 0 And FceSingleTryParseOK(stVstupSiteVAL_B, dbVstupSiteVAL_B, 0) Then
                stVstupSiteVAL_B = FceNumToStr4N(FceHrBACtoCiBAC(dbVstupSiteVAL_B, sgKomis))
            End If
            ' Record index 1 is always appended, even when its key is empty.
            frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stMyCreateDate, 1, _
                                                 stMyTypKurzu2, stVstupSiteVAL_B, _
                                    "0", "EUR", _
                                    "N", "EUR", _
                                    "0", "", "")
            ' A third record is written only when a C key was built. In the two-way home order
            ' that key is always empty.
            If stMyTypKurzu3 <> "" Then
                stVstupSiteVAL_C = stMyKurz3
                ' The default odds for slot C come from the type number that the branch mapped
                ' into inIal_ENtk_C.
                If FceSingleTryParseOK(stVstupSiteVAL_C, dbVstupSiteVAL_C, 0) And dbVstupSiteVAL_C < 1.01 Then
                    stVstupSiteVAL_C = FceNumToStr4N(FceKurTestORarKurBookma(inIal_ENtk_C))
                End If
                If FceSingleTryParseOK(stMyKomise3, sgKomis, 0) And sgKomis > 0 And FceSingleTryParseOK(stVstupSiteVAL_C, dbVstupSiteVAL_C, 0) Then
                    stVstupSiteVAL_C = FceNumToStr4N(FceHrBACtoCiBAC(dbVstupSiteVAL_C, sgKomis))
                End If
                frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stMyCreateDate, 2, _
                                                     stMyTypKurzu3, stVstupSiteVAL_C, _
                                        "0", "EUR", _
                                        "N", "EUR", _
                                        "0", "", "")
            End If
            ' Runs after all the records have been appended, passing the same header string, so
            ' the calculation screen is opened with the complete input for this row.
            Call frmMDIparent.FceFrmSureBets_1to3(False, boUSEarKurBookmaVALU, 0, "", "", stMyCreateDate, "", "", "", "", "")
        End With
    End Sub

End Class
