Option Explicit On 
Option Strict On

Partial Public Class frmMDIoddsZobZal
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs two passes. The first reads bookmaker rows sorted by stBook4, gathers each bookmaker's
    ''' odds per market in arKurBookma column 0 and writes them to the grid through
    ''' SubZpracKurBookmaToWcTabGrid. The second reads exchange rows sorted by stExch4, keeps the
    ''' best back and lay prices in arBLaExchan and ar_BlExchan, and writes them through
    ''' SubZpracBL_ExchanToWcTabGrid. When boVCETNE_CTENI is False, the rows already held in
    ''' dtListOdds and dtOddsExch are reused. The result is True whenever the function returns.
    ''' </summary>
    Private Function FceNaplnKurBacLayToWCokSLOW(ByVal boVCETNE_CTENI As Boolean, _
                                                    ByVal shTAB_Ind As Short, _
                                                    ByVal boJEN_AKT As Boolean) As Boolean

        ' shTAB_Ind (=0 pro Main) (=1 pro Add1) (=2 pro ADD2)
        ' sem volano jednou

        '   boJEN_AKT = True .... plni se jen ty sloupce s bookmakery, ktere v hlavni obrazovce
        '                         (sloupec s kurzem CELKOVE TRH) prekrocily celk kurz trhu
        '                         krome posledni
        Dim boOK As Boolean = False
        ' Set on the row that starts a group and kept for the rows after it; while False, rows are
        ' skipped until the name changes. It starts False, so nothing is flushed before the first
        ' group.
        Dim boZPRAC_BOOKma As Boolean
        Dim boZPRAC_EXCHanu As Boolean

        Dim shIndBookma As Short
        Dim shIndExchan As Short

        Dim stBook4 As String
        Dim stExch4 As String
        Dim stOddLAY As String

        Dim sgOddBAC As Single
        Dim sgOddLAY As Single

        Dim lgIdAutListOdds As Long
        Dim lgPocZaznamuList As Long

        ' Falls back to 255 when unreadable and is then used as the first index into ar918.
        Dim byIdent As Byte

        Dim shTypKur_Num As Short

        Dim boNEW As Boolean

        '*********************************************
        wcTabGrid = New wc_PoleSR
        wcTabGrid.InitSR(23, 5, 5)
        Dim i As Short
        ' Clears every market slot so nothing left from an earlier call reaches the first
        ' bookmaker.
        For i = 0 To 262
            modKurzyRutinyPlus.arKurBookma(i, 0) = 0
        Next
        Dim stBook4Prev As String = ""
        If boVCETNE_CTENI Then
            Try
                '  nacteni dat do RAM (ZalteVikSQLiDataSet.ListOdds - dtListOdds)
                taListOdds.FillBy_stEventID_OrderBY_stBook4(dtListOdds, stEventID_ZOBZAL)
            Catch ex As Exception
                ' Stops only when boVyvojProstr is True; otherwise a failed load is ignored and
                ' the loop reads whatever dtListOdds still holds.
                If boVyvojProstr Then Stop
            End Try
        End If

        stVystup = ""
        Dim stBook4_Prev As String = ""
        lgPocZaznamuList = dtListOdds.Count
        ' Grouping depends on the query order: rows A, A, B flush A when B first appears and flush
        ' B after the loop.
        For Each rowListOdds As ZalteVikSQLiDataSet.ListOddsRow In dtListOdds
            Try
                ' An unreadable name becomes empty, which switches processing off until a named
                ' bookmaker row arrives.
                stBook4 = rowListOdds.stSaKa4
            Catch ex As Exception
                stBook4 = ""
            End Try
            ' Names are compared without regard to case, so "abcd" and "ABCD" form one group.
            If UCase(stBook4) <> UCase(stBook4_Prev) Then
                If boZPRAC_BOOKma AndAlso stBook4_Prev <> "" Then SubZpracKurBookmaToWcTabGrid(shTAB_Ind, stBook4_Prev)
                If stBook4 = "" Then
                    boZPRAC_BOOKma = False
                Else
                    shIndBookma = FceIndBookma(stBook4, "")
                    ' With boJEN_AKT set, the name must appear between pipes in stSeznBookAktMain,
                    ' ignoring case. For example, "|ABCD|" is found in "|XYZW|ABCD|". The pipes
                    ' stop a name from matching part of a longer name.
                    boZPRAC_BOOKma = Not boJEN_AKT OrElse InStr(stSeznBookAktMain, "|" & stBook4 & "|", CompareMethod.Text) > 0
                End If
                stBook4_Prev = stBook4
                For i = 0 To 262
                    modKurzyRutinyPlus.arKurBookma(i, 0) = 0
                Next
            End If
            If Not boZPRAC_BOOKma Then
                ' Skipped rows jump past all column processing, so they add nothing to
                ' arKurBookma.
                GoTo PROBIHA_CTENI
            End If
            '********************************************************
            Try
                lgIdAutListOdds = rowListOdds.idAut
            Catch ex As Exception
                lgIdAutListOdds = 0
            End Try
            Try
                byIdent = CByte(rowListOdds.byIdent)
            Catch ex As Exception
                byIdent = 255
            End Try
            ' Each of the eighteen odds columns is fed with its own slot number; ar918 then turns
            ' the pair (byIdent, slot) into a market index.
            stOddLAY = rowListOdds.stKurz01
            SubZpracKurzTOarKurBookmaSLOW(1, byIdent, stOddLAY)
            '----------------------------------------------
            stOddLAY = rowListOdds.stKurz02
            SubZpracKurzTOarKurBookmaSLOW(2, byIdent, stOddLAY)
            '----------------------------------------------
            stOddLAY = rowListOdds.stKurz03
            SubZpracKurzTOarKurBookmaSLOW(3, byIdent, stOddLAY)
            '----------------------------------------------
            stOddLAY = rowListOdds.stKurz04
            SubZpracKurzTOarKurBookmaSLOW(4, byIdent, stOddLAY)
            '----------------------------------------------
            stOddLAY = rowListOdds.stKurz05
            SubZpracKurzTOarKurBookmaSLOW(5, byIdent, stOddLAY)
            '----------------------------------------------
            stOddLAY = rowListOdds.stKurz06
            SubZpracKurzTOarKurBookmaSLOW(6, byIdent, stOddLAY)
            '----------------------------------------------
            stOddLAY = rowListOdds.stKurz07
            SubZpracKurzTOarKurBookmaSLOW(7, byIdent, stOddLAY)
            '----------------------------------------------
            stOddLAY = rowListOdds.stKurz08
            SubZpracKurzTOarKurBookmaSLOW(8, byIdent, stOddLAY)
            '----------------------------------------------
            stOddLAY = rowListOdds.stKurz09
            SubZpracKurzTOarKurBookmaSLOW(9, byIdent, stOddLAY)
            '----------------------------------------------
            stOddLAY = rowListOdds.stKurz10
            SubZpracKurzTOarKurBookmaSLOW(byTabGridSlo10kon12, byIdent, stOddLAY)
            '----------------------------------------------
            stOddLAY = rowListOdds.stKurz11
            SubZpracKurzTOarKurBookmaSLOW(byTabGridSlo11konP1, byIdent, stOddLAY)
            '----------------------------------------------
            stOddLAY = rowListOdds.stKurz12
            SubZpracKurzTOarKurBookmaSLOW(byTabGridSlo12konP2, byIdent, stOddLAY)
            '----------------------------------------------
            stOddLAY = rowListOdds.stKurz13
            SubZpracKurzTOarKurBookmaSLOW(byTabGridSlo13sco2k1, byIdent, stOddLAY)
            '----------------------------------------------
            stOddLAY = rowListOdds.stKurz14
            SubZpracKurzTOarKurBookmaSLOW(byTabGridSlo14sco2k2, byIdent, stOddLAY)
            '----------------------------------------------
            stOddLAY = rowListOdds.stKurz15
            SubZpracKurzTOarKurBookmaSLOW(byTabGridSlo15sco2k3, byIdent, stOddLAY)
            '----------------------------------------------
            stOddLAY = rowListOdds.stKurz16
            SubZpracKurzTOarKurBookmaSLOW(16, byIdent, stOddLAY)
            '----------------------------------------------
            stOddLAY = rowListOdds.stKurz17
            SubZpracKurzTOarKurBookmaSLOW(byTabGridSlo17sco3k1, byIdent, stOddLAY)
            '----------------------------------------------
            stOddLAY = rowListOdds.stKurz18
            SubZpracKurzTOarKurBookmaSLOW(byTabGridSlo18sco3k2, byIdent, stOddLAY)
' End of the row body; skipped rows land here.
PROBIHA_CTENI:
        Next

        '  tady zpracovat aktualni book
        ' boSKRYTI_LAY_SLAB sem nepatri, protoze jen to znepresnuje zadani na Exchange
        If boZPRAC_BOOKma AndAlso stBook4_Prev <> "" Then SubZpracKurBookmaToWcTabGrid(shTAB_Ind, stBook4_Prev)

        '=======================================================
        ' sem se dostanenu, kdyz je load DIRECT SLOW

        '***********************************************************

        'vylmazat pole do default hodnot (vynulovat)
        For i = 0 To 262
            ' Clears both exchange accumulators and both helper arrays before the first exchange
            ' group.
            modKurzyRutinyPlus.arBLaExchan(i, 0) = 0
            modKurzyRutinyPlus.ar_BlExchan(i, 0) = 0
            'pomocne promenne
            arBLoExchan(i) = 0
            aroBlExchan(i) = 0
        Next       'i

        If boVCETNE_CTENI Then
            ' Loads the exchange rows for the match sorted by stExch4. This call has no Try, so an
            ' error here leaves the function.
            taOddsExch.FillBy1_IdAutListMatch_ORDERby_stExch4(dtOddsExch, loIdAutListMatch_ZOBZAL)
        End If

        stVystup = ""

        Dim stExch4_Prev As String = ""

        lgPocZaznamuList = dtOddsExch.Count

        For Each rowOddsExch As ZalteVikSQLiDataSet.OddsExchRow In dtOddsExch
            Try
                stExch4 = rowOddsExch.stExch4
            Catch ex As Exception
                stExch4 = ""
            End Try
            ' Same grouping as the bookmaker pass: a case-insensitive name change flushes the
            ' previous group and then clears the accumulators.
            If UCase(stExch4) <> UCase(stExch4_Prev) Then
                If boZPRAC_EXCHanu AndAlso stExch4_Prev <> "" Then
                    'zpracovat blok Exchange kurzu  (stExch4_Prev) do WC tabulky
                    SubZpracBL_ExchanToWcTabGrid(shTAB_Ind, stExch4_Prev)
                End If
                If stExch4 = "" Then
                    boZPRAC_EXCHanu = False
                Else
                    stOddLAY = ""
                    shIndExchan = FceIndExchan(stExch4, "")
                    ' Same pipe-delimited check as for bookmakers, here against stSeznExchAktMain.
                    boZPRAC_EXCHanu = Not boJEN_AKT OrElse InStr(stSeznExchAktMain, "|" & stExch4 & "|", CompareMethod.Text) > 0
                End If
                stExch4_Prev = stExch4
                For i = 0 To 262
                    modKurzyRutinyPlus.arBLaExchan(i, 0) = 0
                    modKurzyRutinyPlus.ar_BlExchan(i, 0) = 0
                    'pomocne promenne
                    arBLoExchan(i) = 0
                    aroBlExchan(i) = 0
                Next       'i
            End If
            If Not boZPRAC_EXCHanu Then GoTo PROBIHA_CTENI2
            '********************************************************
            'zpracovat
            Try
                lgIdAutListOdds = rowOddsExch.idAut
            Catch ex As Exception
                lgIdAutListOdds = 0
            End Try
            Try
                ' An unreadable market type becomes 0, which is below 3, so the row then changes
                ' nothing.
                shTypKur_Num = CShort(rowOddsExch.inTypKurNum)
            Catch ex As Exception
                shTypKur_Num = 0
            End Try
            Try
                ' An undecodable back or lay price becomes 0, which can never directly raise a
                ' stored maximum.
                sgOddBAC = FceDekodKurz(rowOddsExch.stOddBAC, boNEW)
            Catch ex As Exception
                sgOddBAC = 0
            End Try
            Try
                sgOddLAY = FceDekodKurz(rowOddsExch.stOddLAY, boNEW)
            Catch ex As Exception
                sgOddLAY = 0
            End Try
            '======================================================
            If stExch4.ToUpper <> stExch4_Prev.ToUpper Then
                'zpracovat blok Exchange kurzu  (stExch4_Prev) do WC tabulky - zbude to za cyklem
                If stExch4_Prev <> "" Then SubZpracBL_ExchanToWcTabGrid(shTAB_Ind, stExch4_Prev)
                stExch4_Prev = stExch4
                For i = 0 To 262
                    modKurzyRutinyPlus.arBLaExchan(i, 0) = 0
                    modKurzyRutinyPlus.ar_BlExchan(i, 0) = 0
                    'pomocne promenne
                    arBLoExchan(i) = 0
                    aroBlExchan(i) = 0
                Next       'i
            End If
            ' Every processed row is folded into the running maxima of the current exchange.
            SubZpracKurzTOarKurBacLaySlowTurbo(shTypKur_Num, sgOddBAC, sgOddLAY)
PROBIHA_CTENI2:
        Next    'For Each rowOddsExch

        '   tahle procedura zapise vysledek zpracovani do WC TabGrid
        If boZPRAC_EXCHanu AndAlso stExch4_Prev <> "" Then SubZpracBL_ExchanToWcTabGrid(shTAB_Ind, stExch4_Prev)

        ' Only reached after both passes finish; there is no path that returns False.
        boOK = True
        FceNaplnKurBacLayToWCokSLOW = boOK
    End Function

    ''' <summary>
    ''' For a market index in 3..shTypKursuMaxAkt, keeps the highest back price in arBLaExchan and
    ''' the highest lay price in ar_BlExchan. It then takes the opposite market from FceDejDoplKurz,
    ''' converts this row's lay price through FceHrBACtoHrLAY and raises the opposite market's
    ''' arBLaExchan if the result is higher, keeping the raw lay price in arBLoExchan. The back
    ''' price goes the same way into ar_BlExchan and aroBlExchan. Each market's best back therefore
    ''' equals the larger of the direct back prices and the converted lay prices of its opposite
    ''' market.
    ''' </summary>
    Private Sub SubZpracKurzTOarKurBacLaySlowTurbo(ByVal shTYP_Kurzu As Short, _
                                                    ByVal sgOdd_BAC As Single, _
                                                    ByVal sgOdd_LAY As Single)
        '   pole BAC delat na HAND - vypocet ar_BlExchan  a arBLaExchan
        '           promenne - aroBlExchan a  arBLoExchan   uchova teoreticky puvodni kurz
        Dim sgHRbacToHRlay As Single
        Dim sgHRlayToHRbac As Single
        Dim shTypKursu As Short
        ' Indexes below 3 or above shTypKursuMaxAkt, including the 0 from a failed read, are
        ' ignored whole.
        If shTYP_Kurzu >= 3 AndAlso _
           shTYP_Kurzu <= modKurzyRutiny.shTypKursuMaxAkt Then
            ' A direct price that wins here does not touch arBLoExchan, so the helper keeps the
            ' raw price from the last time a converted value won.
            If sgOdd_BAC > arBLaExchan(shTYP_Kurzu, 0) Then arBLaExchan(shTYP_Kurzu, 0) = sgOdd_BAC
            If sgOdd_LAY > ar_BlExchan(shTYP_Kurzu, 0) Then ar_BlExchan(shTYP_Kurzu, 0) = sgOdd_LAY
            '-*********************************-
            shTypKursu = CShort(modKurzyRutiny.FceDejDoplKurz(CType(shTYP_Kurzu, modKurzyRutiny.ENtk)))
            ' If the opposite market is out of range, only the direct maxima of this market are
            ' updated.
            If shTypKursu >= 3 AndAlso _
               shTypKursu <= modKurzyRutiny.shTypKursuMaxAkt Then
                'prevest protikurz na HAND
                sgHRlayToHRbac = modKurzyRutiny.FceHrBACtoHrLAY(sgOdd_LAY)
                ' Strict comparison: on a tie the earlier value and its helper price stay.
                If sgHRlayToHRbac > arBLaExchan(shTypKursu, 0) Then
                    arBLaExchan(shTypKursu, 0) = sgHRlayToHRbac
                    'pomocne promenne
                    arBLoExchan(shTypKursu) = sgOdd_LAY
                End If
                'teoreticky protikurz
                'prevest protikurz na HAND
                sgHRbacToHRlay = modKurzyRutiny.FceHrBACtoHrLAY(sgOdd_BAC)
                'pokud stavajici vetsi hodnota
                If sgHRbacToHRlay > ar_BlExchan(shTypKursu, 0) Then
                    ar_BlExchan(shTypKursu, 0) = sgHRbacToHRlay
                    'pomocne promenne
                    aroBlExchan(shTypKursu) = sgOdd_BAC
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps one odds column of a bookmaker row to a market index through ar918 and stores the
    ''' decoded price there. The price overwrites the slot rather than keeping a maximum. For
    ''' example, two rows of one bookmaker mapping to index 5 with 1.9 and then 1.8 leave
    ''' arKurBookma(5, 0) = 1.8.
    ''' </summary>
    Private Sub SubZpracKurzTOarKurBookmaSLOW(ByVal byInd1_18 As Byte, _
                                                ByVal byIDENT As Byte, _
                                                ByVal st_KURZ As String)
        Dim sgOddlay As Single
        Dim shIndBookma As Short

        Try
            ' Any exception here, including an index outside ar918's bounds, is caught below and
            ' the column is skipped.
            shIndBookma = ar918(byIDENT, byInd1_18)
            ' Indexes below 3 are ignored, the same lower bound the exchange pass uses.
            If shIndBookma >= 3 Then
                sgOddlay = modKurzyRutiny.FceDekodKurz(st_KURZ, True)
                ' A decoded price of 1 or less is never stored, so the slot keeps its earlier
                ' value or 0.
                If sgOddlay > 1 Then arKurBookma(shIndBookma, 0) = sgOddlay
            End If
        Catch ex As Exception
            ' Stops only when boVyvojProstr is True; otherwise the failure is ignored.
            If boVyvojProstr Then Stop
        End Try

    End Sub

End Class
