Imports ZalteVik.modDataRutiny

Partial Public Class frmMDIeviSureBets
    Inherits System.Windows.Forms.Form

    'REŽIMY:

    '***

    ''' <summary>
    ''' Fills the two info labels with the range the next calculation will use, and stores that
    ''' range in fields that SubVypocetSureBets1BOOK reads. It does nothing unless boRezim_1BOOK is
    ''' set. The "from now" radio button picks a time window; otherwise a range of batch numbers is
    ''' used.
    ''' </summary>
    Private Sub SubRezim1BOOK_ZobrParamVypoctu()
        If boRezim_1BOOK Then

            If rab1BOOK_proZapasyODted.Checked Then
                Try
                    ' If there is no current grid row, the exception is caught and the string
                    ' becomes empty, which makes the date conversion below fail as well.
                    stDatCasMatchUser_DO = DataGridViewSureBetsA.CurrentRow.Cells("COLdaDateTimeMatchUser").Value
                Catch ex As Exception
                    stDatCasMatchUser_DO = ""
                End Try

                Try
                    ' On a failed conversion the end falls back to one day after now. For example,
                    ' with no row selected at 14:30, the label reads tomorrow's date at 14:30.
                    daDatCasMatchUser_DO = stDatCasMatchUser_DO
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                    daDatCasMatchUser_DO = Now + TimeSpan.FromDays(1)
                End Try

                ' The string is rebuilt from the parsed date in day.month.year hour:minute form,
                ' so the label always shows a normalised value rather than the raw cell text.
                stDatCasMatchUser_DO = Format(daDatCasMatchUser_DO, "dd.MM.yyyy HH:mm")

                labInfo_1BOOKhor.Text = FceTextJA("Výpočet") & " " & FceTextJA("jistých sázek")
                labInfo_1BOOKdol.Text = FceTextJA("pro zápasy") & " " & FceTextJA("od TEĎ") & " " & FceTextJA("do") & " " & stDatCasMatchUser_DO
            Else
                Try
                    ' The start batch comes from the selected row's COLinDavkaKomb cell; -1 marks
                    ' "no row selected".
                    loInDavkaKomb_OD = DataGridViewSureBetsA.CurrentRow.Cells("COLinDavkaKomb").Value
                Catch ex As Exception
                    loInDavkaKomb_OD = -1
                End Try

                Try
                    ' The end batch is the highest inDavkaKomb in the SureBetsA table, so the
                    ' range always runs up to the newest batch.
                    loInDavkaKomb_DO = taSureBetsA.ScalarQueryMAX_inDavkaKomb()
                Catch ex As Exception
                    loInDavkaKomb_DO = -1
                End Try

                labInfo_1BOOKhor.Text = FceTextJA("Výpočet") & " " & FceTextJA("jistých sázek")

                ' When both bounds are -1 there is nothing to show, so both labels are cleared.
                ' Equal bounds show one number, for example 7. Different bounds show a range, for
                ' example start 5 and end 8 give "5-8".
                If loInDavkaKomb_OD = -1 And loInDavkaKomb_DO = -1 Then
                    labInfo_1BOOKhor.Text = ""
                    labInfo_1BOOKdol.Text = ""
                ElseIf loInDavkaKomb_OD = loInDavkaKomb_DO Then
                    labInfo_1BOOKdol.Text = FceTextJA("pro zápasy") & " " & FceTextJA("s číslem dávky") & " " & loInDavkaKomb_OD
                Else
                    labInfo_1BOOKdol.Text = FceTextJA("pro zápasy") & " " & FceTextJA("s číslem dávky") & " " & loInDavkaKomb_OD & "-" & loInDavkaKomb_DO
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the SureBetsAbook and SureBetsBbook result tables for the bookmaker st1_BOOK. In the
    ''' shown code, daDatCasMatchUser_DO and loInDavkaKomb_OD are set only by
    ''' SubRezim1BOOK_ZobrParamVypoctu, so that routine must have run for the current selection
    ''' first. Each SureBetsA match is processed independently: its SureBetsC rows load per-type
    ''' odds into shared arrays, its SureBetsB rows are evaluated and merged into wcTabZapSuBe, and
    ''' any surviving combinations are written out.
    ''' </summary>
    Private Sub SubVypocetSureBets1BOOK(ByVal st1_BOOK As String, ByVal bo1BOOKpro_CisloDAVKYodDO As Boolean)
        Dim taSazkyB_maxim As ZalteVikSQLiDataSet.SureBetsADataTable = New ZalteVikSQLiDataSet.SureBetsADataTable
        Dim poRadek As Long, idAut_SureBetsA As Long
        Dim idAut_ListMatch As Long

        ' wcTabZapSuBe is the shared working table. The code below writes its columns 0 through 21
        ' and searches column 21.
        wcTabZapSuBe = New wc_PoleSR
        wcTabZapSuBe.InitSR(22, 50, 10)

        '*** PŘÍPADNÉ ZLIKVIDOVÁNÍ VÝSLEDKŮ MINULÉHO VÝPOČTU:
        Try
            ' Results of any earlier run are deleted from both book tables first, so the tables
            ' hold only this run. When boVyvojProstr is set, Stop halts in the debugger; otherwise
            ' the failure is ignored and the run continues.
            taSureBetsAbook.DeleteQueryALL()
        Catch ex As Exception
            If boVyvojProstr Then Stop
        End Try

        Try
            taSureBetsBbook.DeleteQueryALL()
        Catch ex As Exception
            If boVyvojProstr Then Stop
        End Try

        If rab1BOOK_proZapasyODted.Checked Then
            Try
                ' Both bounds are user-local times. Subtracting tsTimeSpanGMTtoUserCZkla turns
                ' them into GMT to match the stored match times. For example, with a one-hour
                ' offset, a local time of 14:00 becomes a lower bound of 13:00 GMT.
                taSureBetsA.FillWhereDatCasGmtOdDoORDERbyDatCasGMT(taSazkyB_maxim, Now() - tsTimeSpanGMTtoUserCZkla, daDatCasMatchUser_DO - tsTimeSpanGMTtoUserCZkla)
            Catch ex As Exception
                If boVyvojProstr Then Stop
            End Try
        Else
            Dim daDatCasMatchUser_OD As Date

            ' The checkbox decides whether matches that have already started are dropped (lower
            ' bound now) or kept (lower bound daDateMinValue1).
            If chkVyberDatCasMatchOdTED.Checked Then
                daDatCasMatchUser_OD = Now()
            Else
                daDatCasMatchUser_OD = daDateMinValue1
            End If

            Try
                ' The newest batch number is read again here, so batches imported after the labels
                ' were shown are still included.
                loInDavkaKomb_DO = taSureBetsA.ScalarQueryMAX_inDavkaKomb()
            Catch ex As Exception
                loInDavkaKomb_DO = -1
            End Try

            Try
                taSureBetsA.FillWhereCisloDavkyOdDoORDERbyDatCasMatchUser(taSazkyB_maxim, loInDavkaKomb_OD, loInDavkaKomb_DO, daDatCasMatchUser_OD)
            Catch ex As Exception
                If boVyvojProstr Then Stop
            End Try
        End If

        '*******************

        Dim stPomEvID As String
        Dim stPomTypKomb As String = ""
        Dim stPomSp3 As String = ""
        Dim stPomLG As String = ""
        Dim stPomMatch As String = ""
        Dim stPomParVyp As String = ""

        Dim soucDat As Date, soucinDavkaKomb As Long
        Dim soucDateTimeMatchUser As Date
        Dim soucshTypEventBet365Kod As Short
        Dim soucstBookEventCode As String
        Dim soucsgKoefReturnMAX As Single
        Dim soucsgKoefReturnMaxN As Single
        Dim soucsgKoefReturnMax1 As Single
        Dim soucsgKoefReturnMax0 As Single
        Dim soucdaDateTimeMatchVyp As Date

        Dim idAut_SureBetsC As Long

        ' The number of matches decides how progress is shown. With more than one match, the bar
        ' counts matches; with one or none, it counts that match's SureBetsB rows further down.
        Dim celkemSureBetsA As Long = taSazkyB_maxim.Count
        Dim celkemSureBetsC As Long
        Dim celkemSureBetsB As Long

        Dim taSazkyB_SubORG As ZalteVikSQLiDataSet.SureBetsBDataTable
        Dim taSazkyC_ZjistBook As ZalteVikSQLiDataSet.SureBetsCDataTable

        If celkemSureBetsA > 1 Then
            With ProgressBar1
                .Maximum = celkemSureBetsA
                .Value = 0
                poRadek = 0
            End With
        End If

        For Each radkaSurBeMAXIM As ZalteVikSQLiDataSet.SureBetsARow In taSazkyB_maxim

            If celkemSureBetsA > 1 Then
                poRadek += 1
                With ProgressBar1
                    ' Math.Min keeps Value within Maximum. DoEvents lets the form repaint during
                    ' the long loop.
                    .Value = Math.Min(poRadek, .Maximum)
                End With
                System.Windows.Forms.Application.DoEvents()
            End If

            ' If any column read fails, stPomEvID becomes "???". The other values keep whatever
            ' was read before the failure.
            Try
                idAut_SureBetsA = radkaSurBeMAXIM.idAut
                stPomEvID = radkaSurBeMAXIM.stEvent_ID
                idAut_ListMatch = radkaSurBeMAXIM.idAut_ListMatch
                stPomSp3 = radkaSurBeMAXIM.stSpo3Sta3Sou5Wom3
                stPomLG = radkaSurBeMAXIM.stLeague50
                stPomMatch = radkaSurBeMAXIM.stMatch50
                soucDat = radkaSurBeMAXIM.daDateTimeMatchGMT
                soucDateTimeMatchUser = radkaSurBeMAXIM.daDateTimeMatchUser
                stPomTypKomb = radkaSurBeMAXIM.stTypKomb
                stPomParVyp = radkaSurBeMAXIM.stParVyp
                soucinDavkaKomb = radkaSurBeMAXIM.inDavkaKomb

                soucshTypEventBet365Kod = CShort(0)
                soucstBookEventCode = ""

                soucsgKoefReturnMAX = radkaSurBeMAXIM.sgKoefReturnMAX
                soucsgKoefReturnMaxN = radkaSurBeMAXIM.sgKoefReturnMaxN
                soucsgKoefReturnMax1 = radkaSurBeMAXIM.sgKoefReturnMax1
                soucsgKoefReturnMax0 = radkaSurBeMAXIM.sgKoefReturnMax0
                soucdaDateTimeMatchVyp = radkaSurBeMAXIM.daDateTimeMatchVyp
            Catch ex As Exception
                If boVyvojProstr Then Stop
                stPomEvID = "???"
            End Try

            '*** TABULKA SUREBETS_C:
            taSazkyC_ZjistBook = New ZalteVikSQLiDataSet.SureBetsCDataTable
            Try
                ' The SureBetsC rows linked to this match by idAut_SureBetsA supply the per-type
                ' odds. They are loaded into arKurzCisMax and arSEZN_BookKoefSniz after
                ' SubNulujArSEZN_BookKoefSniz has been called for this match.
                taSureBetsC.Fill_WHERE_EQidAut_SureBetsA(taSazkyC_ZjistBook, idAut_SureBetsA)
            Catch ex As Exception
                If boVyvojProstr Then Stop
            End Try
            '* NULOVÁNÍ POLE SEZN_BOOK_BOOKoddo: 
            SubNulujArSEZN_BookKoefSniz()

            celkemSureBetsC = taSazkyC_ZjistBook.Count()
            For Each SureBetsCrow As ZalteVikSQLiDataSet.SureBetsCRow In taSazkyC_ZjistBook
                Dim betOD_DO As String = SureBetsCrow.stEventID_SnizKurzy
                Dim poz As Long
                ' Only the text up to the first "|~|" is used, and Mid keeps the separator's
                ' leading pipe. For example, "12|1.85~xyz|~|..." gives "12|1.85~xyz|". A value
                ' with no separator is skipped.
                poz = InStr(betOD_DO, "|~|")
                If poz > 0 Then
                    Dim aktBET_kurzy_z As String = Mid(betOD_DO, 1, poz)
                    betOD_DO = Mid(betOD_DO, poz + 3)

                    If aktBET_kurzy_z <> "" Then

                        Dim pozTypAkt As Short = InStr(aktBET_kurzy_z, "|")
                        If pozTypAkt = 0 Then
                            If boVyvojProstr Then Stop
                            Continue For
                        End If
                        ' The part before the first pipe is the type code. In the example above
                        ' that is "12", and "1.85~xyz|" remains.
                        Dim stTypBet365 As String = Mid(aktBET_kurzy_z, 1, pozTypAkt - 1)
                        aktBET_kurzy_z = Mid(aktBET_kurzy_z, pozTypAkt + 1)
                        Dim shTypBet365 As Short
                        FceShortTryParseOK(stTypBet365, shTypBet365, 0)
                        ' Codes outside 3 to 262 are rejected. That includes a failed parse, which
                        ' leaves 0, so invalid codes never index the arrays.
                        If shTypBet365 < 3 Or shTypBet365 > 262 Then
                            If boVyvojProstr Then Stop
                            Continue For
                        End If

                        Dim pozBet365 As Short
                        Dim teDAajo As String, teDAkurz As String

                        pozBet365 = InStr(aktBET_kurzy_z, "~")
                        If pozBet365 = 0 Then
                            If boVyvojProstr Then Stop
                            Continue For
                        End If
                        ' The text before the tilde is the odds value, for example "1.85".
                        ' Everything after the tilde, here "xyz|", is kept as text.
                        teDAajo = Mid(aktBET_kurzy_z, 1, pozBet365 - 1)
                        teDAkurz = Mid(aktBET_kurzy_z, pozBet365 + 1)

                        Dim sgAktuaKurz As Single
                        If Not FceSingleTryParseOK(teDAajo, sgAktuaKurz, 0) Then
                            If boVyvojProstr Then Stop
                            Continue For
                        End If

                        ' Both arrays are indexed by the type code. If a later SureBetsC row of
                        ' the same match has the same code, it overwrites the earlier one.
                        arKurzCisMax(shTypBet365) = sgAktuaKurz
                        arSEZN_BookKoefSniz(shTypBet365) = teDAkurz
                    End If
                End If
            Next

            '******

            taSazkyB_SubORG = New ZalteVikSQLiDataSet.SureBetsBDataTable

            'umisťuje se sem - mimo vnější cyklus
            Dim soucSeznam_BetKod_Kurzy_AobdoB As String
            ' These are initialised once per SureBetsA row, so no result from one match carries
            ' into the next. They are not reset between the SureBetsB rows of the same match.
            Dim stSeznamBetKodVysl As String = ""

            Dim sgSoucinKoefReturnMAX As Single = 0
            Dim sgSoucinKoefReturnZLO As Single = 0

            Dim sht_BetCode_BOOK_MAXidx As Short = -1
            Dim sht_BetCode_BOOK_BYLomax As Short = -1

            Dim sgSoucinKoefReturn As Single
            Dim sgSoucinKoefReturn0 As Single

            Try
                ' Loads the candidate combinations, the SureBetsB rows, belonging to this match.
                taSureBetsB.FillB_ByWHERE_EQidAutSureBetsA(taSazkyB_SubORG, idAut_SureBetsA)
            Catch ex As Exception
                If boVyvojProstr Then Stop
            End Try

            With wcTabZapSuBe
                ' The working table is emptied for each match, so merging and the final write
                ' cover only this match's combinations.
                .EmptySR()

                celkemSureBetsB = taSazkyB_SubORG.Count()

                ' With a single match, the bar is rescaled to this match's SureBetsB rows instead.
                If celkemSureBetsA <= 1 Then
                    With ProgressBar1
                        .Maximum = celkemSureBetsB
                        .Value = 0
                        System.Windows.Forms.Application.DoEvents()
                        poRadek = 0
                    End With
                End If


                'PROCHÁZÍM DŘÍVE UPLOADOVANÉ HODNOTY, NIKOLIV PODMÍNĚNĚ naSVITCHI (jako např. u starší sub-rutiny SubSureBetsB_UpdateSureBetsA()):

                For Each sazkaBpod As ZalteVikSQLiDataSet.SureBetsBRow In taSazkyB_SubORG
                    If celkemSureBetsA <= 1 Then
                        poRadek += 1
                        With ProgressBar1
                            .Value = Math.Min(poRadek, .Maximum)
                        End With
                        System.Windows.Forms.Application.DoEvents()
                    End If

                    sgSoucinKoefReturn = sazkaBpod.sgKoefReturn
                    sgSoucinKoefReturn0 = sazkaBpod.sgKoefReturn0

                    '1.KURZ
                    Dim shTypKurNumA_1BOOK As Short = CShort(sazkaBpod.shTypKurNumA)
                    Dim stTypKurTexA As String = Trim(sazkaBpod.stTypKurTexA)
                    Dim sgKurzCisA As Single = sazkaBpod.sgKurzCisA
                    Dim sgKurzCisAbezBL As Single = sazkaBpod.sgKurzCisAbez_BL
                    Dim shTypKurNumB_1BOOK As Short = sazkaBpod.shTypKurNumB
                    Dim stTypKurTexB As String = Trim(sazkaBpod.stTypKurTexB)
                    Dim sgKurzCisB As Single = sazkaBpod.sgKurzCisB
                    Dim sgKurzCisBbezBL As Single = sazkaBpod.sgKurzCisBbez_BL
                    Dim shTypKurNumC_1BOOK As Short = sazkaBpod.shTypKurNumC
                    Dim stTypKurTexC As String = Trim(sazkaBpod.stTypKurTexC)
                    Dim sgKurzCisC As Single = sazkaBpod.sgKurzCisC
                    Dim sgKurzCisCbezBL As Single = sazkaBpod.sgKurzCisCbez_BL
                    Dim shTypKurNumD_1BOOK As Short = sazkaBpod.shTypKurNumD
                    Dim stTypKurTexD As String = Trim(sazkaBpod.stTypKurTexD)
                    Dim sgKurzCisD As Single = sazkaBpod.sgKurzCisD
                    Dim sgKurzCisDbezBL As Single = sazkaBpod.sgKurzCisDbez_BL

                    ' st_BL_abcd is passed unchanged to both evaluation calls below and stored in
                    ' column 18.
                    soucSeznam_BetKod_Kurzy_AobdoB = Trim(sazkaBpod.st_BL_abcd)

                    '*** PRVNĚ HLEDÁM MAX(IMUM):  ' 1.KURZ
                    SubKoefZlodMax_1BOOK_1Event(True, st1_BOOK, sgSoucinKoefReturn, shTypKurNumA_1BOOK, "", sgKurzCisAbezBL, shTypKurNumB_1BOOK, "", sgKurzCisBbezBL, shTypKurNumC_1BOOK, "", sgKurzCisCbezBL, shTypKurNumD_1BOOK, "", sgKurzCisDbezBL, soucSeznam_BetKod_Kurzy_AobdoB, stSeznamBetKodVysl, sgSoucinKoefReturnMAX, sht_BetCode_BOOK_MAXidx) 'tady už je větší pravděpodobnost chybovosti (oproti SpoSta - co před tím)...

                    '*** DRUHĚ HLEDÁM PŘESNĚ K PŘEDCHOZÍMU: ' 1.KURZ
                    stPomLAD = CStr(sazkaBpod.idAut) 'HLEDÁM KONKRÉTHĚ JEN PRO TUTO SUB-RADKU sazkaBpod POMOCÍ PRVKU stPomLAD - MOŽNO VYUŽÍT JEŠTĚ DALŠÍ (O) prvkŮ v této sub-radce
                    ' The first call passes the *bez_BL odds with empty type texts and fills
                    ' sgSoucinKoefReturnMAX. This second call passes the type texts and the plain
                    ' odds and fills sgSoucinKoefReturnZLO and sht_BetCode_BOOK_BYLomax. stPomLAD
                    ' is set to this row's idAut just before it.
                    SubKoefZlodMax_1BOOK_1Event(False, st1_BOOK, sgSoucinKoefReturn, shTypKurNumA_1BOOK, stTypKurTexA, sgKurzCisA, shTypKurNumB_1BOOK, stTypKurTexB, sgKurzCisB, shTypKurNumC_1BOOK, stTypKurTexC, sgKurzCisC, shTypKurNumD_1BOOK, stTypKurTexD, sgKurzCisD, soucSeznam_BetKod_Kurzy_AobdoB, stSeznamBetKodVysl, sgSoucinKoefReturnZLO, sht_BetCode_BOOK_BYLomax)

                    '*** ZÁPIS HODNOTY (VÝSLEDKU), JESTLIŽE NALEZEN MAX:  ' 1.KURZ

                    Dim boNalezenKod As Boolean = InStr(stSeznamBetKodVysl, "a") > 0 OrElse InStr(stSeznamBetKodVysl, "b") > 0 OrElse InStr(stSeznamBetKodVysl, "c") > 0 OrElse InStr(stSeznamBetKodVysl, "d") > 0

                    ' A row counts only when the result list contains at least one of the letters
                    ' a, b, c or d.
                    If Not boNalezenKod Then Continue For

                    ' An index still at its initial -1 means the second call gave no position, so
                    ' the row is skipped.
                    If sht_BetCode_BOOK_BYLomax < 0 Then Continue For

                    '******
                    'REJDĚK> ZÁPIS
                    Dim shTypKu1 As Short = CShort(FceTypKurBase(shTypKurNumA_1BOOK))
                    Dim shTypKu2 As Short = CShort(FceTypKurBase(shTypKurNumB_1BOOK))
                    Dim shTypKu3 As Short = CShort(FceTypKurBase(shTypKurNumC_1BOOK))
                    Dim shTypKu4 As Short = CShort(FceTypKurBase(shTypKurNumD_1BOOK))

                    Dim stKodKurzyBET_STAKE As String
                    ' The merge key joins the four base type codes and the result list. For
                    ' example, bases 4, 7, 0, 0 with list "ab" give "4|7|0|0~ab". Rows with the
                    ' same key merge into one entry.
                    stKodKurzyBET_STAKE = shTypKu1 & "|" & shTypKu2 & "|" & shTypKu3 & "|" & shTypKu4 & "~" & stSeznamBetKodVysl 'podmínka na typ kurzu 1_A a 2_B i 3_C a maximum(a...N)
                    ' A negative result means the key is not yet in column 21.
                    idAut_SureBetsC = .FindSR(21, stKodKurzyBET_STAKE)

                    Dim LL_sgKoefReturnZLO As Single

                    If idAut_SureBetsC < 0 Then
                        .AddSR()
                        ' The new entry is the last row, so its index is CountSR() minus one.
                        idAut_SureBetsC = .CountSR() - 1

                        ' Column 0 holds the second result as text with three integer and three
                        ' decimal digits. For example, 1.0234 is stored as "001.023".
                        wcTabZapSuBe(0, idAut_SureBetsC) = Format(sgSoucinKoefReturnZLO, "000.000")
                        wcTabZapSuBe(1, idAut_SureBetsC) = sgSoucinKoefReturnMAX
                        wcTabZapSuBe(2, idAut_SureBetsC) = shTypKurNumA_1BOOK
                        wcTabZapSuBe(3, idAut_SureBetsC) = stTypKurTexA
                        wcTabZapSuBe(4, idAut_SureBetsC) = sgKurzCisA
                        wcTabZapSuBe(5, idAut_SureBetsC) = sgKurzCisAbezBL
                        wcTabZapSuBe(6, idAut_SureBetsC) = shTypKurNumB_1BOOK
                        wcTabZapSuBe(7, idAut_SureBetsC) = stTypKurTexB
                        wcTabZapSuBe(8, idAut_SureBetsC) = sgKurzCisB
                        wcTabZapSuBe(9, idAut_SureBetsC) = sgKurzCisBbezBL
                        wcTabZapSuBe(10, idAut_SureBetsC) = shTypKurNumC_1BOOK
                        wcTabZapSuBe(11, idAut_SureBetsC) = stTypKurTexC
                        wcTabZapSuBe(12, idAut_SureBetsC) = sgKurzCisC
                        wcTabZapSuBe(13, idAut_SureBetsC) = sgKurzCisCbezBL
                        wcTabZapSuBe(14, idAut_SureBetsC) = shTypKurNumD_1BOOK
                        wcTabZapSuBe(15, idAut_SureBetsC) = stTypKurTexD
                        wcTabZapSuBe(16, idAut_SureBetsC) = sgKurzCisD
                        wcTabZapSuBe(17, idAut_SureBetsC) = sgKurzCisDbezBL
                        wcTabZapSuBe(18, idAut_SureBetsC) = soucSeznam_BetKod_Kurzy_AobdoB
                        wcTabZapSuBe(19, idAut_SureBetsC) = stSeznamBetKodVysl
                        ' Index 0 to 3 becomes the letter A to D (for example, 2 gives "C"). Any
                        ' other index becomes "0".
                        wcTabZapSuBe(20, idAut_SureBetsC) = IIf(sht_BetCode_BOOK_BYLomax < 0 Or sht_BetCode_BOOK_BYLomax > 3, "0", Chr(65 + sht_BetCode_BOOK_BYLomax))
                        wcTabZapSuBe(21, idAut_SureBetsC) = stKodKurzyBET_STAKE
                    Else
                        Dim boUpdateKurzAND_jistaSazka As Boolean

                        boUpdateKurzAND_jistaSazka = False
                        ' Column 1 is replaced only when it parses to a positive number and the
                        ' new first result is larger.
                        If FceSingleTryParseOK(wcTabZapSuBe(1, idAut_SureBetsC), LL_sgKoefReturnZLO, 0) AndAlso LL_sgKoefReturnZLO > 0 Then
                            If sgSoucinKoefReturnMAX > LL_sgKoefReturnZLO Then
                                boUpdateKurzAND_jistaSazka = True
                                wcTabZapSuBe(1, idAut_SureBetsC) = sgSoucinKoefReturnMAX
                            End If
                        End If

                        ' Column 0 is parsed back from its formatted text and replaced only by a
                        ' larger second result.
                        If FceSingleTryParseOK(wcTabZapSuBe(0, idAut_SureBetsC), LL_sgKoefReturnZLO, 0) AndAlso LL_sgKoefReturnZLO > 0 Then
                            If sgSoucinKoefReturnZLO > LL_sgKoefReturnZLO Then
                                boUpdateKurzAND_jistaSazka = True
                                wcTabZapSuBe(0, idAut_SureBetsC) = Format(sgSoucinKoefReturnZLO, "000.000")
                            End If
                        End If

                        ' If either result improved, columns 18 to 20 take this row's lists and
                        ' letter. Columns 2 to 17 keep the odds of the row that first created the
                        ' entry.
                        If boUpdateKurzAND_jistaSazka Then
                            wcTabZapSuBe(18, idAut_SureBetsC) = soucSeznam_BetKod_Kurzy_AobdoB
                            wcTabZapSuBe(19, idAut_SureBetsC) = stSeznamBetKodVysl
                            wcTabZapSuBe(20, idAut_SureBetsC) = IIf(sht_BetCode_BOOK_BYLomax < 0 Or sht_BetCode_BOOK_BYLomax > 3, "0", Chr(65 + sht_BetCode_BOOK_BYLomax))
                        End If
                    End If
                Next 'ENd Sub-WHILE

                ' From here on, the count is the number of distinct merged combinations. Nothing
                ' is written for a match with none.
                celkemSureBetsB = wcTabZapSuBe.CountSR()
                If celkemSureBetsB > 0 Then
                    'REJDĚK ZÁPIS
                    Try
                        ' One header row per match is inserted. The fixed zeros and empty string
                        ' fill fields this routine does not compute.
                        taSureBetsAbook.InsertQuery_FromSureBetsAx(stPomEvID, idAut_SureBetsA, idAut_ListMatch, stPomSp3, stPomLG, stPomMatch, soucDat, soucDateTimeMatchUser, stPomTypKomb, stPomParVyp, soucinDavkaKomb, 0, "", 0, 0, 0, 0, soucdaDateTimeMatchVyp)
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try

                    Dim PKidAut_SureBetsAbook As Long

                    Dim stPoznPOROV As String = ""
                    Try
                        ' The new header's key is taken as the largest idAut in SureBetsAbook.
                        ' This assumes the row just inserted has the highest key; 0 is used if the
                        ' query fails.
                        PKidAut_SureBetsAbook = taSureBetsAbook.ScalarQueryMAX_idAut()
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                        PKidAut_SureBetsAbook = 0
                    End Try

                    ' wcTabZapSuBe still holds this match's merged combinations during this call.
                    ' It is emptied only when the next match starts.
                    My.Forms.frmZalteVikDownSuBe.SubInsertSureBetsB_UpdateSureBetsA(True, stPomEvID, idAut_SureBetsA, PKidAut_SureBetsAbook, stPoznPOROV)
                End If
            End With
        Next

        ' Resets the bar once all matches are done.
        ProgressBar1.Value = 0
        System.Windows.Forms.Application.DoEvents()

        Try
            ' The working table is erased and the reference released after the run. Any exception
            ' here is ignored.
            wcTabZapSuBe.EraseSR()
            wcTabZapSuBe = Nothing
        Catch ex As Exception
        End Try

    End Sub

End Class
