Imports System.Data.SQLite

Partial Module modKurzyRutinyPlus

    ''' <summary>
    ''' The bookmaker twin of SubFillArBacLayExchan. Reads the match's bookmaker odds (the event's
    ''' ListOdds rows, or when boSPO_PUNT is True the rows of wcTabKurBo whose column 2 equals
    ''' loWcTAB_SeZa) and keeps per type the up to ten best net odds, highest first, in arKurBookma
    ''' and its sister arrays. A slot whose net odds are more than reKoefDif times above the next
    ''' slot (compared on the part above 1) has run away from the market: unless boNekontUjeti is
    ''' set, arKurBookmaMAXprvNEujetyByInd points past such slots and the NEuje maximum leaves them
    ''' out, while the ALLku maximum keeps them. loPocKURZU_BACK receives the number of odds read.
    ''' </summary>
    Public Sub SubFillArKurBookma(ByVal boSPO_PUNT As Boolean, ByVal stEVENT_ID As String,
                                  ByVal loWcTAB_SeZa As Int64,
                                  ByVal boJenAKT_SaKa As Boolean,
                                  ByVal boNekontUjeti As Boolean,
                                  ByRef loPocKURZU_BACK As Int64)

        Dim wcTAB As wc_PoleSR = wcTabKurBo
        Dim wcTabFilBook As New wc_PoleSR
        Dim loWcTAB, loRad As Int64
        Dim shIND_TYP_Kurzu, shIND_TYP_Kurzu_BASE, shIND_IN_Book As Short
        Dim byIND_Slo, byFIL_BOOK As Byte
        Dim sgKurzHRU As Single
        Dim stIND_BOOK_Stake4 As String, stPRED_Typ As String = ""

        Call SubNulujArKurBookma()
        wcTabFilBook.InitSR(5, 5, 5)

        If Not boSPO_PUNT Then
            ' The event's ListOdds rows become a table in the wcTabKurBo layout (0 bookmaker, 1 type,
            ' 2 group key 0, 3 odds); ar918 gives the type of each of the 18 odds columns.
            loWcTAB_SeZa = 0
            wcTAB = New wc_PoleSR
            wcTAB.InitSR(byTabKurBoSloPoc, 5, 5)
            Dim tabListOdds As New ZalteVikSQLiDataSet.ListOddsDataTable
            taListOdds.FillBy_stEventID_OrderBY_stBook4(tabListOdds, stEVENT_ID)
            For Each drw_ListOdds As ZalteVikSQLiDataSet.ListOddsRow In tabListOdds
                For byIND_Slo = 1 To 18
                    sgKurzHRU = FceDekodKurz(drw_ListOdds("stKurz" & Format(byIND_Slo, "00")).ToString, True)
                    If sgKurzHRU > 1 Then
                        wcTAB.AddSR() : loRad = wcTAB.CountSR - 1
                        wcTAB(0, loRad) = drw_ListOdds.stSaKa4 : wcTAB(1, loRad) = ar918(drw_ListOdds.byIdent, byIND_Slo)
                        wcTAB(2, loRad) = 0 : wcTAB(3, loRad) = sgKurzHRU
                    End If
                Next
            Next
        End If

        ' The match's rows run from the first one whose column 2 equals loWcTAB_SeZa while it still
        ' does; each usable odds becomes a row: 0 type "000", 1 bookmaker, 2 its index, 3 odds, 4 net
        ' odds "000.000".
        loWcTAB = wcTAB.FindSR(2, loWcTAB_SeZa)
        Do While loWcTAB >= 0 AndAlso loWcTAB < wcTAB.CountSR AndAlso wcTAB(2, loWcTAB) = CStr(loWcTAB_SeZa)
            stIND_BOOK_Stake4 = Mid(wcTAB(0, loWcTAB), 1, 4)
            shIND_TYP_Kurzu = CShort(wcTAB(1, loWcTAB))
            FceSingleTryParseOK(wcTAB(3, loWcTAB), sgKurzHRU, 0)
            If shIND_TYP_Kurzu >= 3 AndAlso shIND_TYP_Kurzu <= shTypKursuMaxAkt AndAlso sgKurzHRU > 1 _
              AndAlso (Not boJenAKT_SaKa OrElse InStr(stSeznBookAktMain, "|" & stIND_BOOK_Stake4 & "|", CompareMethod.Text) > 0) Then
                shIND_IN_Book = FceIndBookma(stIND_BOOK_Stake4, "")
                With wcTabFilBook
                    .AddSR() : loRad = .CountSR - 1
                    .Arr(0, loRad) = Format(shIND_TYP_Kurzu, "000") : .Arr(1, loRad) = stIND_BOOK_Stake4 : .Arr(2, loRad) = shIND_IN_Book
                    .Arr(3, loRad) = sgKurzHRU : .Arr(4, loRad) = Format(FceHrKURZtoCiKURZbook(sgKurzHRU, shIND_IN_Book), "000.000")
                End With
            End If
            loWcTAB += 1
        Loop
        loPocKURZU_BACK = wcTabFilBook.CountSR

        If wcTabFilBook.CountSR > 1 Then wcTabFilBook.SortVicSlSR(0, -4)
        With wcTabFilBook
            For loWcTAB = 0 To .CountSR - 1
                shIND_TYP_Kurzu = CShort(.Arr(0, loWcTAB))
                If .Arr(0, loWcTAB) <> stPRED_Typ Then
                    byFIL_BOOK = 0 : stPRED_Typ = .Arr(0, loWcTAB)
                ElseIf byFIL_BOOK >= byIndKurBookMax Then
                    Continue For
                Else
                    byFIL_BOOK += CByte(1)
                End If
                FceSingleTryParseOK(.Arr(3, loWcTAB), arKurBookma(shIND_TYP_Kurzu, byFIL_BOOK), 0)
                FceSingleTryParseOK(.Arr(4, loWcTAB), arKurBookmaSgCis(shIND_TYP_Kurzu, byFIL_BOOK), 0)
                arKurBookmaStBook4(shIND_TYP_Kurzu, byFIL_BOOK) = .Arr(1, loWcTAB)
                arKurBookmaShInBook(shIND_TYP_Kurzu, byFIL_BOOK) = CShort(.Arr(2, loWcTAB))
            Next
        End With

        For shIND_TYP_Kurzu = 3 To shTypKursuMaxAkt
            If arKurBookma(shIND_TYP_Kurzu, 0) > 1 Then
                byFIL_BOOK = 0
                Do While Not boNekontUjeti AndAlso byFIL_BOOK < byIndKurBookMax AndAlso arKurBookma(shIND_TYP_Kurzu, byFIL_BOOK + 1) > 1 _
                  AndAlso arKurBookmaSgCis(shIND_TYP_Kurzu, byFIL_BOOK) - 1 > reKoefDif * (arKurBookmaSgCis(shIND_TYP_Kurzu, byFIL_BOOK + 1) - 1)
                    SubProt0ujeteKurzy(enCIN_0to9typ.enCIN_1ana, arKurBookmaStBook4(shIND_TYP_Kurzu, byFIL_BOOK), stEVENT_ID & " " & FceTypKurText(shIND_TYP_Kurzu) & " " & arKurBookma(shIND_TYP_Kurzu, byFIL_BOOK))
                    byFIL_BOOK += CByte(1)
                Loop
                arKurBookmaMAXprvNEujetyByInd(shIND_TYP_Kurzu) = byFIL_BOOK
                arKurBookmaMAXbaseKurzCiALLku(shIND_TYP_Kurzu) = arKurBookmaSgCis(shIND_TYP_Kurzu, 0)
                arKurBookmaMAXbaseKurzCiNEuje(shIND_TYP_Kurzu) = arKurBookmaSgCis(shIND_TYP_Kurzu, byFIL_BOOK)
                arKurBookmaMAXbaseStBook4(shIND_TYP_Kurzu) = arKurBookmaStBook4(shIND_TYP_Kurzu, byFIL_BOOK)
                arKurBookmaMAXbaseShInBook(shIND_TYP_Kurzu) = arKurBookmaShInBook(shIND_TYP_Kurzu, byFIL_BOOK)
                arKurBookmaMAXbaseShTyKu(shIND_TYP_Kurzu) = shIND_TYP_Kurzu
            End If
        Next

        ' Roll-up as on the exchange side: a type beating its base type's maxima passes them on.
        For shIND_TYP_Kurzu = 0 To shTypKursuMaxAkt
            shIND_TYP_Kurzu_BASE = arTypKurBase(shIND_TYP_Kurzu)
            If shIND_TYP_Kurzu_BASE >= 3 AndAlso shIND_TYP_Kurzu_BASE <= shTypKursuMaxAkt Then
                If arKurBookmaMAXbaseKurzCiALLku(shIND_TYP_Kurzu) > arKurBookmaMAXbaseKurzCiALLku(shIND_TYP_Kurzu_BASE) Then
                    arKurBookmaMAXbaseKurzCiALLku(shIND_TYP_Kurzu_BASE) = arKurBookmaMAXbaseKurzCiALLku(shIND_TYP_Kurzu)
                End If
                If arKurBookmaMAXbaseKurzCiNEuje(shIND_TYP_Kurzu) > arKurBookmaMAXbaseKurzCiNEuje(shIND_TYP_Kurzu_BASE) Then
                    arKurBookmaMAXbaseKurzCiNEuje(shIND_TYP_Kurzu_BASE) = arKurBookmaMAXbaseKurzCiNEuje(shIND_TYP_Kurzu)
                    arKurBookmaMAXbaseStBook4(shIND_TYP_Kurzu_BASE) = arKurBookmaMAXbaseStBook4(shIND_TYP_Kurzu)
                    arKurBookmaMAXbaseShInBook(shIND_TYP_Kurzu_BASE) = arKurBookmaMAXbaseShInBook(shIND_TYP_Kurzu)
                    arKurBookmaMAXbaseShTyKu(shIND_TYP_Kurzu_BASE) = shIND_TYP_Kurzu
                End If
            End If
        Next

        wcTabFilBook.EraseSR()
    End Sub

    ''' <summary>
    ''' Reads the match's exchange offers into the wcTabKurEx work table, turns every offer into
    ''' rows of two temporary tables, and copies up to five rows per type into the module arrays.
    ''' When boSPO_PUNT is True, the existing wcTabKurEx is scanned for the rows whose column 2
    ''' equals loWcTAB_SeZa instead.
    ''' </summary>
    Public Sub SubFillArBacLayExchan(ByVal boSPO_PUNT As Boolean, ByVal idAUT_ListMATCH As Int64,
                                     ByVal loWcTAB_SeZa As Int64,
                                     ByVal boJenAKT_SaKa As Boolean,
                                     ByVal enEXCH_01nY As enEXCH01nA_Nabidky_BLtyp,
                                     ByRef loPocKURZU_BACK As Int64)

        Dim shIND_TYP_Kurzu As Short
        Dim stIND_EXCH_Stake4 As String
        Dim shIND_IN_Exch As Short
        Dim boREFUSED_Stake As Boolean

        Dim boJE_KURZ_BACK_EXIST As Boolean
        Dim boJE_KURZ_LAY_EXIST As Boolean
        Dim boJE_UJETA_NAB As Boolean
        Dim btFIL_EXCH As Byte
        Dim btFIL_BL_EXCH As Byte

        Dim sgKurzHruBACK As Single
        Dim sgKurzHruLAY As Single
        Dim sgKurzCiBACK As Single
        Dim sgKurzCiLAY As Single

        Dim inMAXloWcTAB_Kurzy As Int64
        Dim inMAXloWcTAB_FilBLaEx As Int64
        Dim inMAXloWcTAB_Fil_BlEx As Int64

        Dim loWcTAB As Int64
        Dim loWcTABfil As Int64
        Dim loWcTABfi1 As Int64
        Dim loWcTAB_SeZaAkt As Int64

        Dim shIND_TYP_Kurzu_BASE As Short
        Dim sgTAXcoef As Single
        Dim shDOPL_TYP_Kurzu As Short

        Dim drw_OddsExch As ZalteVikSQLiDataSet.OddsExchRow
        Dim stPRED_BoAxStExch As String
        Dim stIND_KEY As String

        Dim stPomZnak4 As String


        ' On return this holds the number of back-side rows built, converted lay offers included.
        loPocKURZU_BACK = 0

        ' The fill loops below write only the slots they have rows for, so anything already in the
        ' arrays stays unless these calls clear it.
        Call SubNulujArBLaExchan()
        Call SubNulujAr_BlExchan()


        wcTabFilBLaEx = New wc_PoleSR()
        ' Eight columns, matching columns 0 to 7 written for each back-side or lay-side row below.
        wcTabFilBLaEx.InitSR(8, 5, 5)
        wcTabFil_BlEx = New wc_PoleSR()
        wcTabFil_BlEx.InitSR(8, 5, 5)


        If boSPO_PUNT Then

        Else


            ' Every row built here gets group key 0 in column 2, so the scan below, which looks
            ' for key 0, walks all of them.
            loWcTAB_SeZa = 0

            wcTabKurEx = New wc_PoleSR
            ' Fourteen columns, matching columns 0 to 13 filled in the loop.
            wcTabKurEx.InitSR(14, 5, 5)

            With wcTabKurEx

                Dim tabOddsExch As ZalteVikSQLiDataSet.OddsExchDataTable
                tabOddsExch = New ZalteVikSQLiDataSet.OddsExchDataTable()

                ' The exchange-change test in the scan below computes commission once per run of
                ' equal stExch4 values, so rows of one exchange should arrive together.
                taOddsExch.FillBy1_IdAutListMatch_ORDERby_stExch4(tabOddsExch, idAUT_ListMATCH)

                For Each drw_OddsExch In tabOddsExch
                    stIND_EXCH_Stake4 = drw_OddsExch.stExch4
                    shIND_TYP_Kurzu = drw_OddsExch.inTypKurNum
                    sgKurzHruBACK = FceDekodKurz(drw_OddsExch.stOddBAC, True)
                    sgKurzHruLAY = FceDekodKurz(drw_OddsExch.stOddLAY, True)
                    .AddSR()
                    loWcTABfil = .CountSR - 1
                    .Arr(0, loWcTABfil) = stIND_EXCH_Stake4
                    .Arr(1, loWcTABfil) = shIND_TYP_Kurzu
                    .Arr(2, loWcTABfil) = loWcTAB_SeZa
                    ' Gross odds below 1 are stored as an empty string, which the scan below reads
                    ' back as 0 and therefore as no offer.
                    .Arr(3, loWcTABfil) = IIf(sgKurzHruBACK < 1, "", sgKurzHruBACK)
                    .Arr(4, loWcTABfil) = ""
                    .Arr(5, loWcTABfil) = "EUR"
                    .Arr(6, loWcTABfil) = IIf(sgKurzHruLAY < 1, "", sgKurzHruLAY)
                    .Arr(7, loWcTABfil) = ""
                    .Arr(8, loWcTABfil) = ""
                    .Arr(9, loWcTABfil) = ""
                    ' Columns 10 and 11 are exchange+type and type+exchange keys; the type is
                    ' zero-padded to three digits, so type 7 gives "007".
                    .Arr(10, loWcTABfil) = stIND_EXCH_Stake4 & Format(shIND_TYP_Kurzu, "000")
                    .Arr(11, loWcTABfil) = Format(shIND_TYP_Kurzu, "000") & stIND_EXCH_Stake4
                    .Arr(12, loWcTABfil) = "Y"
                    .Arr(13, loWcTABfil) = "N"
                Next

            End With


        End If


        ' náètem z tabulky TAB_EXCH

        With wcTabKurEx
            stPRED_BoAxStExch = ""
            inMAXloWcTAB_Kurzy = wcTabKurEx.CountSR
            ' The scan starts at the row FindSR returns and keeps going only while column 2 still
            ' equals loWcTAB_SeZa; a negative index means nothing to do.
            loWcTAB = .FindSR(2, loWcTAB_SeZa)
            Do While loWcTAB >= 0

                stIND_EXCH_Stake4 = .Arr(0, loWcTAB)
                ' Commission and activity are worked out only when the exchange code changes,
                ' compared without regard to case.
                If UCase(stIND_EXCH_Stake4) <> UCase(stPRED_BoAxStExch) Then
                    stIND_KEY = ""
                    shIND_IN_Exch = FceIndExchan(stIND_EXCH_Stake4, stIND_KEY)
                    ' Despite its name, boREFUSED_Stake is True when the exchange's rows are used:
                    ' either the code appears between pipes in stSeznExchAktMain (text comparison)
                    ' or no such restriction is asked for.
                    If boJenAKT_SaKa Then
                        boREFUSED_Stake = (InStr(stSeznExchAktMain, "|" & stIND_EXCH_Stake4 & "|", CompareMethod.Text) > 0)
                    Else
                        boREFUSED_Stake = True
                    End If

                    If Not boREFUSED_Stake Then

                        sgTAXcoef = 5
                        ' stPRED_BoAxStExch is left unchanged here, so every following row of the
                        ' same inactive exchange repeats this test and is skipped too.
                        GoTo nextLOOP

                    Else
                        ' An exchange that FceIndExchan cannot place (negative index) gets a
                        ' commission coefficient of 5.
                        If (shIND_IN_Exch < 0) Then
                            sgTAXcoef = 5

                        Else
                            sgTAXcoef = FceSazKanTaxShIn(shIND_IN_Exch)

                        End If
                    End If

                    ' Remembered only for used exchanges, so the next rows of this exchange keep
                    ' the coefficient found above.
                    stPRED_BoAxStExch = stIND_EXCH_Stake4

                End If

                If (boREFUSED_Stake) Then
                    shIND_TYP_Kurzu = .Arr(1, loWcTAB)
                    ' Complementary type of this row; back offers are also written under it on the
                    ' lay side and lay offers on the back side.
                    shDOPL_TYP_Kurzu = CShort(FceDejDoplKurz(shIND_TYP_Kurzu))


                    ' Only types from 3 up to shTypKursuMaxAkt take part; rows of other types are
                    ' skipped.
                    If shIND_TYP_Kurzu >= 3 AndAlso shIND_TYP_Kurzu <= shTypKursuMaxAkt Then

                        stPomZnak4 = .Arr(3, loWcTAB)  '' BACK
                        If stPomZnak4 = "" Then
                            sgKurzHruBACK = 0
                        Else
                            If Not FceSingleTryParseOK(stPomZnak4, sgKurzHruBACK, 1) Then
                                If boVyvojProstr Then System.Diagnostics.Debugger.Break()
                            End If
                        End If
                        ' Gross odds below 1.01, including the 0 for an empty cell, mean there is
                        ' no back offer.
                        If sgKurzHruBACK < 1.01 Then 'KONTROLA PRO L>B
                            boJE_KURZ_BACK_EXIST = False
                        Else
                            boJE_KURZ_BACK_EXIST = True
                        End If


                        stPomZnak4 = .Arr(6, loWcTAB)    '' LAY
                        If stPomZnak4 = "" Then
                            sgKurzHruLAY = 0
                        Else
                            If Not FceSingleTryParseOK(stPomZnak4, sgKurzHruLAY, 1) Then
                                If boVyvojProstr Then System.Diagnostics.Debugger.Break()
                            End If
                        End If
                        ' The same 1.01 floor decides whether a lay offer exists.
                        If sgKurzHruLAY < 1.01 Then 'KONTROLA PRO B>L
                            boJE_KURZ_LAY_EXIST = False
                        Else
                            boJE_KURZ_LAY_EXIST = True
                        End If

                        Dim sgKurzHruBACK100 As Single


                        ' boJE_UJETA_NAB gates the lay-side entries built below: when False their
                        ' net odds are written as 0 and their flag as "N". Including all offers
                        ' sets it True; back-only sets it False.
                        If enEXCH_01nY = enEXCH01nA_Nabidky_BLtyp.enEXCHa_vcetNabidek_BL Then

                            boJE_UJETA_NAB = True
                        ElseIf enEXCH_01nY = enEXCH01nA_Nabidky_BLtyp.enEXCH0_jenNabidkyBAC Then
                            boJE_UJETA_NAB = False
                        Else
                            ' In the remaining mode the flag is True only when both prices exist
                            ' and the lay-back spread is below the limit for the back price's
                            ' band. Example: back 2.50, lay 2.60 gives a spread of 0.10, below
                            ' 0.1185, so True; back 4.0, lay 4.6 gives 0.6, not below 0.5985, so
                            ' False.
                            boJE_UJETA_NAB = False
                            If boJE_KURZ_BACK_EXIST AndAlso boJE_KURZ_LAY_EXIST Then
                                sgKurzHruBACK100 = (sgKurzHruLAY - sgKurzHruBACK)
                                If sgKurzHruBACK <= 1.98 Then
                                    boJE_UJETA_NAB = (sgKurzHruBACK100 < 0.0585)
                                ElseIf sgKurzHruBACK <= 2.96 Then
                                    boJE_UJETA_NAB = (sgKurzHruBACK100 < 0.1185)
                                ElseIf sgKurzHruBACK <= 3.9 Then
                                    boJE_UJETA_NAB = (sgKurzHruBACK100 < 0.2985)
                                ElseIf sgKurzHruBACK <= 5.8 Then
                                    boJE_UJETA_NAB = (sgKurzHruBACK100 < 0.5985)
                                ElseIf sgKurzHruBACK <= 9.6 Then
                                    boJE_UJETA_NAB = (sgKurzHruBACK100 < 1.1985)
                                ElseIf sgKurzHruBACK <= 19 Then
                                    boJE_UJETA_NAB = (sgKurzHruBACK100 < 2.9985)
                                ElseIf sgKurzHruBACK <= 28 Then
                                    boJE_UJETA_NAB = (sgKurzHruBACK100 < 5.9985)
                                ElseIf sgKurzHruBACK <= 46 Then
                                    boJE_UJETA_NAB = (sgKurzHruBACK100 < 11.9985)
                                ElseIf sgKurzHruBACK <= 90 Then
                                    boJE_UJETA_NAB = (sgKurzHruBACK100 < 29.985)
                                Else
                                    boJE_UJETA_NAB = (sgKurzHruBACK100 < 59.985)
                                End If
                            End If

                        End If

                        '''' bacK
                        Dim sgKurzHruLayB As Single
                        Dim sgKurzCiLayB As Single
                        Dim sgKurzCiBackB As Single
                        Dim loWcTABfi2 As Int64

                        If boJE_KURZ_BACK_EXIST Then

                            ' Net back odds for this exchange's commission coefficient.
                            sgKurzCiBackB = FceHrBACtoCiBAC(sgKurzHruBACK, sgTAXcoef)
                            With wcTabFilBLaEx
                                .AddSR()
                                loWcTABfi2 = .CountSR - 1
                                ' Column 0 is the type padded to three digits and column 4 the net
                                ' odds as "000.000", so 2.5 becomes "002.500" and the text orders
                                ' like the number when sorted.
                                .Arr(0, loWcTABfi2) = Format(shIND_TYP_Kurzu, "000")
                                .Arr(1, loWcTABfi2) = stIND_EXCH_Stake4
                                .Arr(2, loWcTABfi2) = shIND_IN_Exch
                                .Arr(3, loWcTABfi2) = Format(sgKurzHruBACK, "000.000")
                                .Arr(4, loWcTABfi2) = Format(sgKurzCiBackB, "000.000")
                                .Arr(5, loWcTABfi2) = shIND_TYP_Kurzu
                                .Arr(6, loWcTABfi2) = "BAC"
                                .Arr(7, loWcTABfi2) = "Y"
                            End With


                            ' A back offer also yields a lay-side row under the complementary
                            ' type, with its lay-equivalent gross price, tagged "->B".
                            If shDOPL_TYP_Kurzu >= 3 _
                             AndAlso shDOPL_TYP_Kurzu <= shTypKursuMaxAkt Then
                                sgKurzHruLayB = FceHrBACtoHrLAY(sgKurzHruBACK)
                                sgKurzCiLayB = FceHrBACtoCiLAY(sgKurzHruBACK, sgTAXcoef)
                                With wcTabFil_BlEx
                                    .AddSR()
                                    loWcTABfi1 = .CountSR - 1
                                    .Arr(0, loWcTABfi1) = Format(shDOPL_TYP_Kurzu, "000")
                                    .Arr(1, loWcTABfi1) = stIND_EXCH_Stake4
                                    .Arr(2, loWcTABfi1) = shIND_IN_Exch
                                    .Arr(3, loWcTABfi1) = Format(sgKurzHruLayB, "000.000")
                                    ' When the gate flag is False, net odds become 0 and column 7
                                    ' becomes "N", which later sets ar_BLExchanBoPouNab to False.
                                    .Arr(4, loWcTABfi1) = Format(IIf(boJE_UJETA_NAB, sgKurzCiLayB, 0), "000.000")
                                    .Arr(5, loWcTABfi1) = shIND_TYP_Kurzu
                                    .Arr(6, loWcTABfi1) = "->B"
                                    .Arr(7, loWcTABfi1) = IIf(boJE_UJETA_NAB, "Y", "N")
                                End With
                            End If
                        End If


                        '''' LAY
                        Dim sgKurzCiLayL As Single
                        Dim sgKurzCiBackL As Single
                        Dim sgKurzHruLayL As Single
                        Dim loWcTABfi3 As Int64

                        If boJE_KURZ_LAY_EXIST Then

                            ' A lay offer yields a back-side row under the complementary type,
                            ' tagged "LAY", with net odds from FceHrBACtoCiLAY; column 5 keeps the
                            ' row's own type.
                            If shDOPL_TYP_Kurzu >= 3 _
                                AndAlso shDOPL_TYP_Kurzu <= shTypKursuMaxAkt Then
                                sgKurzHruLayL = FceHrBACtoHrLAY(sgKurzHruLAY)
                                sgKurzCiBackL = FceHrBACtoCiLAY(sgKurzHruLAY, sgTAXcoef)

                                With wcTabFilBLaEx
                                    .AddSR()
                                    loWcTABfi3 = .CountSR - 1
                                    .Arr(0, loWcTABfi3) = Format(shDOPL_TYP_Kurzu, "000")
                                    .Arr(1, loWcTABfi3) = stIND_EXCH_Stake4
                                    .Arr(2, loWcTABfi3) = shIND_IN_Exch
                                    .Arr(3, loWcTABfi3) = Format(sgKurzHruLayL, "000.000")
                                    .Arr(4, loWcTABfi3) = Format(sgKurzCiBackL, "000.000")
                                    .Arr(5, loWcTABfi3) = shIND_TYP_Kurzu
                                    .Arr(6, loWcTABfi3) = "LAY"
                                    .Arr(7, loWcTABfi3) = "Y"

                                End With
                            End If

                            ' The lay price is also kept on the lay side under its own type,
                            ' tagged "->L", with net odds worked out as if it were backed, and
                            ' gated the same way as "->B" rows.
                            sgKurzCiLayL = FceHrBACtoCiBAC(sgKurzHruLAY, sgTAXcoef)

                            With wcTabFil_BlEx
                                .AddSR()
                                loWcTABfil = .CountSR - 1
                                .Arr(0, loWcTABfil) = Format(shIND_TYP_Kurzu, "000")
                                .Arr(1, loWcTABfil) = stIND_EXCH_Stake4
                                .Arr(2, loWcTABfil) = shIND_IN_Exch
                                .Arr(3, loWcTABfil) = Format(sgKurzHruLAY, "000.000")
                                .Arr(4, loWcTABfil) = Format(IIf(boJE_UJETA_NAB, sgKurzCiLayL, 0), "000.000")
                                .Arr(5, loWcTABfil) = shIND_TYP_Kurzu
                                .Arr(6, loWcTABfil) = "->L"
                                .Arr(7, loWcTABfil) = IIf(boJE_UJETA_NAB, "Y", "N")
                            End With
                        End If

                    End If

                End If


nextLOOP:
                ' Move on; the scan ends at the table's last row or at the first row whose group
                ' key differs from loWcTAB_SeZa.
                loWcTAB += 1

                If loWcTAB >= wcTabKurEx.CountSR Then
                    loWcTAB = -1
                Else
                    loWcTAB_SeZaAkt = .Arr(2, loWcTAB)
                    If loWcTAB_SeZaAkt <> loWcTAB_SeZa Then
                        loWcTAB = -1
                    End If
                End If
            Loop


        End With


        inMAXloWcTAB_FilBLaEx = wcTabFilBLaEx.CountSR
        loPocKURZU_BACK = inMAXloWcTAB_FilBLaEx

        If inMAXloWcTAB_FilBLaEx > 1 Then
            ' The loop below takes the first row of each type run as that type's MAXbase entry and
            ' keeps at most five rows per type, so the order this sort leaves within a type
            ' decides which offers survive.
            wcTabFilBLaEx.SortVicSlSR(0, -4)
        End If
        inMAXloWcTAB_Fil_BlEx = wcTabFil_BlEx.CountSR

        If inMAXloWcTAB_Fil_BlEx > 1 Then
            wcTabFil_BlEx.SortVicSlSR(0, -4)
        End If

        stPRED_BoAxStExch = ""

        With wcTabFilBLaEx

            For loWcTAB = 0 To inMAXloWcTAB_FilBLaEx - 1
                ' Column 0 is the zero-padded type; it serves both as the run key and, converted
                ' to Short, as the type index ("005" gives 5).
                stIND_EXCH_Stake4 = .Arr(0, loWcTAB)  '' BACK
                shIND_TYP_Kurzu = .Arr(0, loWcTAB)
                If stIND_EXCH_Stake4 <> stPRED_BoAxStExch Then

                    ' First row of a new type: slot 0, and its net odds, exchange and type become
                    ' the type's MAXbase values.
                    btFIL_EXCH = 0
                    stPRED_BoAxStExch = stIND_EXCH_Stake4

                    If (shIND_TYP_Kurzu >= 3 And shIND_TYP_Kurzu <= shTypKursuMaxAkt) Then
                        FceSingleTryParseOK(.Arr(4, loWcTAB), sgKurzCiBACK, 0)

                        arBLaExchanMAXbaseKurzCi(shIND_TYP_Kurzu) = sgKurzCiBACK
                        arBLaExchanMAXbaseStExch4(shIND_TYP_Kurzu) = .Arr(1, loWcTAB)
                        arBLaExchanMAXbaseShTyKu(shIND_TYP_Kurzu) = shIND_TYP_Kurzu

                    End If
                Else
                    ' Slots run from 0 to 4; rows past the fifth of a type are skipped.
                    If btFIL_EXCH >= 4 Then
                        GoTo NextLoopA
                    Else
                        btFIL_EXCH += CByte(1)
                    End If
                End If

                arBLaExchanStExch4(shIND_TYP_Kurzu, btFIL_EXCH) = .Arr(1, loWcTAB)
                arBLaExchanShInExch(shIND_TYP_Kurzu, btFIL_EXCH) = CShort(.Arr(2, loWcTAB))
                arBLaExchanShTyKuOr(shIND_TYP_Kurzu, btFIL_EXCH) = CShort(.Arr(5, loWcTAB))

                FceSingleTryParseOK(.Arr(3, loWcTAB), sgKurzHruBACK, 0)
                arBLaExchan(shIND_TYP_Kurzu, btFIL_EXCH) = sgKurzHruBACK
                FceSingleTryParseOK(.Arr(4, loWcTAB), sgKurzCiBACK, 0)
                arBLaExchanSgCis(shIND_TYP_Kurzu, btFIL_EXCH) = sgKurzCiBACK
NextLoopA:

            Next


        End With


        ' Roll-up: each type whose base type is in range passes its best net odds, exchange and
        ' its own type number to the base entry if it beats it. Example: type 7 with base 4, best
        ' 2.10 against 2.00 for type 4, so type 4's entry becomes 2.10 from type 7.
        For shIND_TYP_Kurzu = 0 To shTypKursuMaxAkt
            shIND_TYP_Kurzu_BASE = arTypKurBase(shIND_TYP_Kurzu)

            If shIND_TYP_Kurzu_BASE >= 3 And shIND_TYP_Kurzu_BASE <= shTypKursuMaxAkt Then
                ' The loop runs in ascending type order and compares against the base entry as it
                ' stands at that moment, so a base entry already raised by an earlier type must be
                ' beaten again.
                If arBLaExchanMAXbaseKurzCi(shIND_TYP_Kurzu) >
                         arBLaExchanMAXbaseKurzCi(shIND_TYP_Kurzu_BASE) Then

                    arBLaExchanMAXbaseKurzCi(shIND_TYP_Kurzu_BASE) =
                              arBLaExchanMAXbaseKurzCi(shIND_TYP_Kurzu)

                    arBLaExchanMAXbaseStExch4(shIND_TYP_Kurzu_BASE) =
                              arBLaExchanMAXbaseStExch4(shIND_TYP_Kurzu)

                    arBLaExchanMAXbaseShTyKu(shIND_TYP_Kurzu_BASE) = shIND_TYP_Kurzu

                End If
            End If
        Next


        stPRED_BoAxStExch = ""

        With wcTabFil_BlEx
            For loWcTAB = 0 To inMAXloWcTAB_Fil_BlEx - 1


                stIND_EXCH_Stake4 = .Arr(0, loWcTAB)
                ' As on the back side, column 0 is both the run key and the type index.
                shIND_TYP_Kurzu = .Arr(0, loWcTAB)

                If stIND_EXCH_Stake4 <> stPRED_BoAxStExch Then
                    btFIL_BL_EXCH = 0
                    stPRED_BoAxStExch = stIND_EXCH_Stake4

                    If (shIND_TYP_Kurzu >= 3 AndAlso
                        shIND_TYP_Kurzu <= shTypKursuMaxAkt) Then

                        FceSingleTryParseOK(.Arr(4, loWcTAB), sgKurzCiLAY, 0)

                        ar_BlExchanMAXbaseKurzCi(shIND_TYP_Kurzu) = sgKurzCiLAY
                        ar_BlExchanMAXbaseStExch4(shIND_TYP_Kurzu) = .Arr(1, loWcTAB)
                        ar_BlExchanMAXbaseShTyKu(shIND_TYP_Kurzu) = shIND_TYP_Kurzu

                    End If
                Else
                    ' The same five-slot limit per type applies on the lay side.
                    If btFIL_BL_EXCH >= 4 Then
                        GoTo NextLoopB
                    Else
                        btFIL_BL_EXCH += CByte(1)
                    End If
                End If

                ar_BlExchanStExch4(shIND_TYP_Kurzu, btFIL_BL_EXCH) = .Arr(1, loWcTAB)
                ar_BlExchanShInExch(shIND_TYP_Kurzu, btFIL_BL_EXCH) = CShort(.Arr(2, loWcTAB))
                ar_BlExchanShTyKuOr(shIND_TYP_Kurzu, btFIL_BL_EXCH) = CShort(.Arr(5, loWcTAB))

                FceSingleTryParseOK(.Arr(3, loWcTAB), sgKurzHruLAY, 0)
                ar_BlExchan(shIND_TYP_Kurzu, btFIL_BL_EXCH) = sgKurzHruLAY
                FceSingleTryParseOK(.Arr(4, loWcTAB), sgKurzCiLAY, 0)
                ar_BlExchanSgCis(shIND_TYP_Kurzu, btFIL_BL_EXCH) = sgKurzCiLAY

                ' Only a row flagged "N" gives False here; "Y" or anything else gives True.
                ar_BLExchanBoPouNab(shIND_TYP_Kurzu, btFIL_BL_EXCH) = (.Arr(7, loWcTAB) <> "N")
NextLoopB:

            Next
        End With


        ' Same roll-up as on the back side, applied to the lay-side best values.
        For shIND_TYP_Kurzu = 0 To shTypKursuMaxAkt
            shIND_TYP_Kurzu_BASE = arTypKurBase(shIND_TYP_Kurzu)

            If shIND_TYP_Kurzu_BASE >= 3 AndAlso
                shIND_TYP_Kurzu_BASE <= shTypKursuMaxAkt Then

                If ar_BlExchanMAXbaseKurzCi(shIND_TYP_Kurzu) >
                            ar_BlExchanMAXbaseKurzCi(shIND_TYP_Kurzu_BASE) Then

                    ar_BlExchanMAXbaseKurzCi(shIND_TYP_Kurzu_BASE) =
                                 ar_BlExchanMAXbaseKurzCi(shIND_TYP_Kurzu)

                    ar_BlExchanMAXbaseStExch4(shIND_TYP_Kurzu_BASE) =
                                 ar_BlExchanMAXbaseStExch4(shIND_TYP_Kurzu)

                    ar_BlExchanMAXbaseShTyKu(shIND_TYP_Kurzu_BASE) = shIND_TYP_Kurzu

                End If
            End If
        Next

        ' With boSPO_PUNT True, wcTabKurEx belongs to the caller and is left in place; otherwise
        ' the table built here is released.
        If boSPO_PUNT Then

        Else
            wcTabKurEx.EraseSR()
            wcTabKurEx = Nothing
        End If

        wcTabFilBLaEx.EraseSR()

        wcTabFilBLaEx = Nothing
        wcTabFil_BlEx.EraseSR()

        wcTabFil_BlEx = Nothing


    End Sub


    ''' <summary>
    ''' For one bookmaker, finds the highest net odds over types 3 to shTypKursuMaxAkt whose show or
    ''' base category, chosen by boSHOW, equals enTK_BASEorSHOW, and returns its type, gross and net
    ''' odds. If no slot of that bookmaker matches, it returns ENtk.A_1nic and zeros.
    ''' </summary>
    Public Sub SubMaxKurzBookSHOWBASE_ToTypKurKURZ(ByVal boVCETNE_UJETYCHkurzu As Boolean,
                                                   ByVal shIND_Book As Short,
                                                   ByVal boSHOW As Boolean,
                                                   ByVal enTK_BASEorSHOW As ENtk,
                                                   ByRef enTK_Back As ENtk,
                                                   ByRef sgKurzHRU_Back As Single,
                                                   ByRef sgKurzCIS_Back As Single,
                                                   ByRef boUJETY_KURZback As Boolean)

        Dim shTYP_KurzuTEST As Short
        Dim btKURZ_BOOK_Zac_pomer As Byte
        Dim btKURZ_BOOK_pomer As Byte
        Dim sgCis1 As Single
        Dim sgKurzCISik As Single
        Dim sgKurzHRUik As Single

        boUJETY_KURZback = False

        sgKurzHRUik = 0
        sgKurzCISik = 0
        enTK_Back = ENtk.A_1nic


        For shTYP_KurzuTEST = 3 To shTypKursuMaxAkt
            ' A type with slot 0 gross odds of 1 or less is treated as having no bookmaker odds at
            ' all and is skipped.
            If arKurBookma(shTYP_KurzuTEST, 0) > 1 Then

                If (boSHOW AndAlso FceTypKurShow(shTYP_KurzuTEST) = enTK_BASEorSHOW) _
                 OrElse (Not boSHOW AndAlso FceTypKurBase(shTYP_KurzuTEST) = enTK_BASEorSHOW) Then

                    btKURZ_BOOK_Zac_pomer = 0
                    If Not boVCETNE_UJETYCHkurzu Then
                        ' Excluding those slots means starting at this type's index in
                        ' arKurBookmaMAXprvNEujetyByInd instead of slot 0.
                        btKURZ_BOOK_Zac_pomer = arKurBookmaMAXprvNEujetyByInd(shTYP_KurzuTEST)
                    End If

                    For btKURZ_BOOK_pomer = btKURZ_BOOK_Zac_pomer To 9
                        If arKurBookmaShInBook(shTYP_KurzuTEST, btKURZ_BOOK_pomer) = shIND_Book Then
                            sgCis1 = arKurBookmaSgCis(shTYP_KurzuTEST, btKURZ_BOOK_pomer)
                            ' Higher net odds win; on equal net odds the type wins only when
                            ' FcePreferredSHOW returns that same type.
                            If sgCis1 > sgKurzCISik _
                              OrElse (sgCis1 = sgKurzCISik _
                                       AndAlso CInt(FcePreferredSHOW(shTYP_KurzuTEST)) = shTYP_KurzuTEST) Then

                                enTK_Back = CType(shTYP_KurzuTEST, ENtk)
                                sgKurzCISik = sgCis1
                                sgKurzHRUik = arKurBookma(shTYP_KurzuTEST, btKURZ_BOOK_pomer)


                                ' The flag follows the latest winner; with slots included, a
                                ' winning slot below the type's index in
                                ' arKurBookmaMAXprvNEujetyByInd sets it, e.g. index 2 and winning
                                ' slot 1 give True.
                                If boVCETNE_UJETYCHkurzu Then
                                    boUJETY_KURZback = (btKURZ_BOOK_pomer < arKurBookmaMAXprvNEujetyByInd(shTYP_KurzuTEST))
                                End If
                            End If

                        End If
                    Next
                End If
            End If
        Next

        sgKurzHRU_Back = sgKurzHRUik
        sgKurzCIS_Back = sgKurzCISik

    End Sub

    ''' <summary>
    ''' For one exchange, finds the highest net odds among types whose base category is enTK_BASE
    ''' (and show category enTK_SHOW when boSHOW), reading the lay-side arrays for tags "-&gt;L" and
    ''' "-&gt;B" or the back-side arrays for "BAC" and "LAY". It returns the winning type, its gross
    ''' and net odds, and the gross odds in the terms of the offer's original type.
    ''' </summary>
    Public Sub SubMaxKurzExchSHOWBASE_ToTypKurKURZ(ByVal boVCETNE_UJETYCHnab As Boolean,
                                                   ByVal shIND_Exch As Short,
                                                   ByVal boSHOW As Boolean,
                                                   ByVal enTK_SHOW As ENtk,
                                                   ByVal enTK_BASE As ENtk,
                                                   ByVal stBAC_LAY3 As String,
                                                   ByRef enTK_Back As ENtk,
                                                   ByRef sgKurzHRU_Back As Single,
                                                   ByRef sgKurzCIS_Back As Single,
                                                   ByRef sgKurzORIG_Back As Single,
                                                   ByRef boUJETA_NabBack As Boolean)

        ' A tag starting with "-" ("->L" or "->B") selects the lay-side arrays; "BAC" and "LAY"
        ' select the back side.
        Dim boJE_LAY3 As Boolean = (Mid(stBAC_LAY3, 1, 1) = "-")
        Dim shTYP_KurzuTEST As Short
        Dim btZAC_ZADA_ci_tax As Byte
        Dim btKUR_ZADal_ci_tax As Byte
        Dim enTYPminVolby As ENtk
        Dim sgKurzCIStax As Single
        Dim sgKurzHRUcoKoukam_ik As Single = 0
        Dim shIND_POUZ_TYP_KURZU As Short
        Dim shDOPL_POUZ_TYP_KURZU As Short
        Dim shIND_ExchPouZavedTYPU As Short
        Dim sgKurzCISBACKik As Single
        Dim sgKurzHRUik As Single = 0

        sgKurzCISBACKik = 0
        enTK_Back = ENtk.A_1nic

        Dim stBax3 As String
        stBax3 = ""

        boUJETA_NabBack = False

        For shTYP_KurzuTEST = 3 To shTypKursuMaxAkt
            enTYPminVolby = FceTypKurBase(shTYP_KurzuTEST)

            If enTYPminVolby = enTK_BASE Then
                'enTK_BASE  = typ Ci+coKoukam z base k show

                If (Not boSHOW OrElse FceTypKurShow(shTYP_KurzuTEST) = enTK_SHOW) Then
                    'enTK_SHOW = typ Ci+coKoukam z base k show

                    btZAC_ZADA_ci_tax = 0

                    ' Walks slots 0 to 4 of the type, matching the five slots
                    ' SubFillArBacLayExchan fills.
                    Do
                        If boJE_LAY3 Then

                            '' LAY-L => LAY-B
                            If Not ar_BLExchanBoPouNab(shTYP_KurzuTEST, btZAC_ZADA_ci_tax) _
                             And Not boVCETNE_UJETYCHnab Then
                                GoTo NextKOUK
                            End If


                            shIND_ExchPouZavedTYPU = ar_BlExchanShInExch(shTYP_KurzuTEST, btZAC_ZADA_ci_tax)
                            ''' "eur/P/A"
                            If shIND_ExchPouZavedTYPU = shIND_Exch Then

                                sgKurzCIStax = ar_BlExchanSgCis(shTYP_KurzuTEST, btZAC_ZADA_ci_tax)
                                ' Such entries hold 0 as their net odds, so when they are included
                                ' the net value is worked out again from the gross price and the
                                ' exchange's commission.
                                If sgKurzCIStax = 0 AndAlso ar_BlExchan(shTYP_KurzuTEST, btZAC_ZADA_ci_tax) > 0 Then
                                    sgKurzCIStax = FceHrBACtoCiBAC(ar_BlExchan(shTYP_KurzuTEST, btZAC_ZADA_ci_tax),
                                                                           FceSazKanTaxShIn(shIND_ExchPouZavedTYPU))
                                End If
                                ' Net odds of 1 or less mean no usable offer in this slot.
                                If sgKurzCIStax <= 1 Then
                                    GoTo NextKOUK

                                End If

                                ' Type of the offer the entry came from; for "->B" entries this is
                                ' the back type, while shTYP_KurzuTEST is its complementary type.
                                shIND_POUZ_TYP_KURZU = ar_BlExchanShTyKuOr(shTYP_KurzuTEST, btZAC_ZADA_ci_tax)

                                ' nejprve L->B, pak B->B+1
                                ''' L3 -> B nejvíc
                                If (FceTypKurBase(shIND_POUZ_TYP_KURZU) = enTK_BASE And stBAC_LAY3 = "->L") Then


                                    ' Same comparison as in the bookmaker search: higher net odds,
                                    ' or equal ones when FcePreferredSHOW returns this type.
                                    If sgKurzCIStax > sgKurzCISBACKik _
                                      OrElse (sgKurzCIStax = sgKurzCISBACKik _
                                              AndAlso CInt(FcePreferredSHOW(shTYP_KurzuTEST)) = shTYP_KurzuTEST) Then
                                        enTK_Back = CType(shIND_POUZ_TYP_KURZU, ENtk)
                                        ' The returned flag is True when the winning entry was one
                                        ' written with flag "N".
                                        boUJETA_NabBack = Not ar_BLExchanBoPouNab(shTYP_KurzuTEST, btZAC_ZADA_ci_tax)

                                        sgKurzCISBACKik = sgKurzCIStax

                                        sgKurzHRUcoKoukam_ik _
                                         = ar_BlExchan(shTYP_KurzuTEST, btZAC_ZADA_ci_tax)

                                        sgKurzHRUik = sgKurzHRUcoKoukam_ik

                                    End If

                                End If

                                'nejprve L->B pak->B+1
                                ''' L->B + 1   MDLmájí L-L3
                                shDOPL_POUZ_TYP_KURZU = CShort(FceDejDoplKurz(shIND_POUZ_TYP_KURZU))    ' * B->B + 1


                                ''' B3 -> L
                                If (FceTypKurBase(shDOPL_POUZ_TYP_KURZU) = enTK_BASE And stBAC_LAY3 = "->B") Then


                                    If sgKurzCIStax > sgKurzCISBACKik _
                                      OrElse (sgKurzCIStax = sgKurzCISBACKik _
                                              AndAlso CInt(FcePreferredSHOW(shTYP_KurzuTEST)) = shTYP_KurzuTEST) Then

                                        enTK_Back = CType(shIND_POUZ_TYP_KURZU, ENtk)

                                        boUJETA_NabBack = Not ar_BLExchanBoPouNab(shTYP_KurzuTEST, btZAC_ZADA_ci_tax)

                                        sgKurzCISBACKik = sgKurzCIStax

                                        sgKurzHRUcoKoukam_ik _
                                         = ar_BlExchan(shTYP_KurzuTEST, btZAC_ZADA_ci_tax)

                                        sgKurzHRUik = 0
                                        ' If several back-side slots of the original type belong
                                        ' to this exchange, the last one found supplies the price.
                                        For btKUR_ZADal_ci_tax = 0 To 4
                                            If arBLaExchanShInExch(shIND_POUZ_TYP_KURZU, btKUR_ZADal_ci_tax) = shIND_Exch Then

                                                sgKurzHRUik = arBLaExchan(shIND_POUZ_TYP_KURZU, btKUR_ZADal_ci_tax)

                                            End If
                                        Next
                                        ' With no back-side slot found for this exchange, the
                                        ' price is rebuilt from the lay-side gross value by the
                                        ' lay conversion and rounding.
                                        If sgKurzHRUik = 0 Then
                                            If boVyvojProstr Then System.Diagnostics.Debugger.Break()
                                            sgKurzHRUik = FceDejZaokKurzBEFA(FceHrBACtoHrLAY(sgKurzHRUcoKoukam_ik))
                                        End If

                                    End If

                                End If
                                '-----------------------------------------B->L konec

                            End If

                        Else
                            ' Back side: "BAC" rows are back offers under their own type, "LAY"
                            ' rows lay offers converted to the complementary type.
                            shIND_ExchPouZavedTYPU = arBLaExchanShInExch(shTYP_KurzuTEST,
                                                                              btZAC_ZADA_ci_tax)
                            ''' stBAC_LAY3
                            If shIND_ExchPouZavedTYPU = shIND_Exch Then

                                sgKurzCIStax = arBLaExchanSgCis(shTYP_KurzuTEST,
                                                                      btZAC_ZADA_ci_tax)


                                ' As on the lay side, net odds of 1 or less are passed over.
                                If sgKurzCIStax <= 1 Then
                                    GoTo NextKOUK

                                End If


                                shIND_POUZ_TYP_KURZU = arBLaExchanShTyKuOr(shTYP_KurzuTEST,
                                                                                btZAC_ZADA_ci_tax)

                                ' nejprve B->L pak->L+1
                                ''' B3 -> L nejvíc
                                If (FceTypKurBase(shIND_POUZ_TYP_KURZU) = enTK_BASE And stBAC_LAY3 = "BAC") Then


                                    If sgKurzCIStax > sgKurzCISBACKik _
                                      OrElse (sgKurzCIStax = sgKurzCISBACKik _
                                              AndAlso CInt(FcePreferredSHOW(shTYP_KurzuTEST)) = shTYP_KurzuTEST) Then

                                        enTK_Back = CType(shIND_POUZ_TYP_KURZU, ENtk)

                                        sgKurzCISBACKik = sgKurzCIStax
                                        sgKurzHRUcoKoukam_ik = arBLaExchan(shTYP_KurzuTEST, btZAC_ZADA_ci_tax)

                                        sgKurzHRUik = sgKurzHRUcoKoukam_ik

                                    End If

                                End If

                                'nejprve B->L pak->L+1
                                ''' B->L + 1
                                shDOPL_POUZ_TYP_KURZU = CShort(FceDejDoplKurz(shIND_POUZ_TYP_KURZU))

                                ' For converted lay offers, the reported type is the original lay
                                ' type, and ORIG is looked up among this exchange's lay-side slots
                                ' for that type.
                                If (FceTypKurBase(shDOPL_POUZ_TYP_KURZU) = enTK_BASE And stBAC_LAY3 = "LAY") Then


                                    If sgKurzCIStax > sgKurzCISBACKik _
                                      OrElse (sgKurzCIStax = sgKurzCISBACKik _
                                              AndAlso CInt(FcePreferredSHOW(shTYP_KurzuTEST)) = shTYP_KurzuTEST) Then

                                        enTK_Back = CType(shIND_POUZ_TYP_KURZU, ENtk)

                                        sgKurzCISBACKik = sgKurzCIStax

                                        sgKurzHRUcoKoukam_ik = arBLaExchan(shTYP_KurzuTEST, btZAC_ZADA_ci_tax)

                                        sgKurzHRUik = 0
                                        For btKUR_ZADal_ci_tax = 0 To 4
                                            If ar_BlExchanShInExch(shIND_POUZ_TYP_KURZU, btKUR_ZADal_ci_tax) = shIND_Exch Then

                                                sgKurzHRUik = ar_BlExchan(shIND_POUZ_TYP_KURZU, btKUR_ZADal_ci_tax)

                                            End If
                                        Next
                                        ' Without a matching lay-side slot, the original price is
                                        ' rebuilt from the back-side gross value by the same
                                        ' conversion and rounding.
                                        If sgKurzHRUik = 0 Then
                                            If boVyvojProstr Then System.Diagnostics.Debugger.Break()
                                            sgKurzHRUik = FceDejZaokKurzBEFA(FceHrBACtoHrLAY(sgKurzHRUcoKoukam_ik))
                                        End If

                                    End If

                                End If
                            End If

                        End If


                        '-----------------------------------------
NextKOUK:
                        btZAC_ZADA_ci_tax += CByte(1)
                    Loop While btZAC_ZADA_ci_tax <= 4

                End If
            End If
        Next

        ' When no candidate set a type of at least 3, all three prices are returned as 0.
        If enTK_Back < 3 Then
            sgKurzHRU_Back = 0
            sgKurzCIS_Back = 0
            sgKurzORIG_Back = 0
        Else
            ' HRU is the gross price stored in the winning entry, CIS its net value, and ORIG the
            ' gross price in the original offer's type.
            sgKurzHRU_Back = sgKurzHRUcoKoukam_ik
            sgKurzCIS_Back = sgKurzCISBACKik
            sgKurzORIG_Back = sgKurzHRUik
        End If

    End Sub

End Module
