Partial Public Class frmMDIeviSazek
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the saved combination whose idAut equals id_AUT, copies its match data and up to four
    ''' legs into the form's _ES fields, builds the sure-bet input string from them and hands it to
    ''' the parent form to open the calculator. Legs A and B are always sent. Legs C and D are sent
    ''' only when their base type number is above zero, so a two-leg record produces just two leg
    ''' lines.
    ''' </summary>
    Private Sub SubDetailKombSazek(id_AUT As Integer)
        Dim oCiselnakSURE As frmMDIsureBets

        ' The table is refilled on every call using the current connection string, so the lookup
        ' below sees rows saved since the form was opened.
        With Me.daBETcombin
            .Connection.ConnectionString = modDatabase.stConnectionString_ZalteVikSQLiAktualni
            .Fill(Me.dtBETcombin)
        End With

        Dim rowAUT As ZalteVikSQLiDataSet.BetCombinRow
        With Me.DataGridViewEVIS
            ' FindByidAut is the typed-dataset lookup on the primary key. It returns Nothing when
            ' no row has this id, and every guarded read below then falls into its Catch and uses
            ' the default.
            rowAUT = Me.dtBETcombin.FindByidAut(id_AUT)
        End With

        ' My.Forms hands out the default instance of the sure-bet form. The later calls through
        ' My.Forms.frmMDIsureBets reach that same instance.
        oCiselnakSURE = My.Forms.frmMDIsureBets
        Dim staVstSurBet As String = ""
        Dim st_AAA_TIMEA As String
        ' The same pattern repeats for every column. When the column holds DBNull or the row is
        ' missing, the assignment throws, and the Catch stores a neutral default instead: 0, an
        ' empty string, Today or "EUR".
        Try
            loIdAutListMatch_ES = rowAUT.Item("idAut_ListMatch")
        Catch ex As Exception
            loIdAutListMatch_ES = 0
        End Try
        Try
            daMatchStart_ES = rowAUT.Item("daMatchStart")
        Catch ex As Exception
            daMatchStart_ES = Today
        End Try
        Try
            ' This line reads through the typed property rather than Item. On a null column the
            ' typed property raises StrongTypingException, which the Catch turns into an empty
            ' league.
            stLeague50_ES = rowAUT.stLeague50
        Catch ex As Exception
            stLeague50_ES = ""
        End Try
        ' Like the neighbouring reads, the two match descriptions fall back to an empty string on
        ' a null value or a missing row.
        Try
            stMatchDescr_ES = rowAUT.Item("stMatchDescr")
        Catch ex As Exception
            stMatchDescr_ES = ""
        End Try
        Try
            stMatchDescr3_ES = rowAUT.Item("stMatchDescr3")
        Catch ex As Exception
            stMatchDescr3_ES = ""
        End Try
        Try
            reKoefSum_ES = rowAUT.Item("reKoefSum")
        Catch ex As Exception
            reKoefSum_ES = 0
        End Try
        Try
            reVkladCelk_ES = rowAUT.Item("reVkladCelk")
        Catch ex As Exception
            reVkladCelk_ES = 0
        End Try
        Try
            reKoefMax_ES = rowAUT.Item("reKoefMax")
        Catch ex As Exception
            reKoefMax_ES = 0
        End Try
        Try
            reKoefMin_ES = rowAUT.Item("reKoefMin")
        Catch ex As Exception
            reKoefMin_ES = 0
        End Try
        Try
            idAutMatch_ES = rowAUT.Item("idAutMatch")
        Catch ex As Exception
            idAutMatch_ES = 0
        End Try
        Try
            inTipVyhratJenVklad_03_ES = rowAUT.Item("inTipVyhratJenVklad_03")
        Catch ex As Exception
            ' The fallback here is -1, not 0 as in the other reads, so "no value" stays
            ' distinguishable from a stored 0.
            inTipVyhratJenVklad_03_ES = -1
        End Try

        ' The fixed pattern "dd.MM.yyyy HH:mm" puts each part at a known position. Day is
        ' characters 1-2, month 4-5, year 7-10, hour 12-13 and minute 15-16, which are exactly the
        ' Mid slices passed next. The default Today yields hour and minute "00".
        st_AAA_TIMEA = Format(daMatchStart_ES, "dd.MM.yyyy HH:mm")
        ' The header string is built first from the date parts, payout type, league, descriptions
        ' and list-match id. Every later leg call receives it as its first argument.
        staVstSurBet = My.Forms.frmMDIsureBets.FceGenerujHlavickuVstupSouboruSURE(Mid(st_AAA_TIMEA, 1, 2), Mid(st_AAA_TIMEA, 4, 2), Mid(st_AAA_TIMEA, 7, 4), Mid(st_AAA_TIMEA, 12, 2), Mid(st_AAA_TIMEA, 15, 2),
                                                                      inTipVyhratJenVklad_03_ES,
                                                                      stLeague50_ES, stMatchDescr3_ES, stMatchDescr_ES, loIdAutListMatch_ES)
        Dim staBETvstup As String = ""
        Try
            stSaKa5A_ES = rowAUT.Item("stSaKa5A")
        Catch ex As Exception
            stSaKa5A_ES = ""
        End Try
        Try
            inTypKurNumZaklA_ES = rowAUT.Item("inTypKurNumZaklA")
        Catch ex As Exception
            inTypKurNumZaklA_ES = 0
        End Try
        Try
            inTypKurNumAktA_ES = rowAUT.Item("inTypKurNumAktA")
        Catch ex As Exception
            inTypKurNumAktA_ES = 0
        End Try
        Try
            stBacLay3AktA_ES = rowAUT.Item("stBacLay3AktA")
        Catch ex As Exception
            stBacLay3AktA_ES = ""
        End Try
        Try
            reOddTickA_ES = rowAUT.Item("reOddTickA")
        Catch ex As Exception
            reOddTickA_ES = 0
        End Try
        Try
            dbAmountCurTickA_ES = rowAUT.Item("dbAmountCurTickA")
        Catch ex As Exception
            dbAmountCurTickA_ES = 0
        End Try
        Try
            byCheckUpDoA_ES = rowAUT.Item("byCheckUpDoA")
        Catch ex As Exception
            byCheckUpDoA_ES = 0
        End Try

        Try
            stCodeCurTickA_ES = rowAUT.Item("stCodeCurTickA")
        Catch ex As Exception
            ' A missing currency defaults to "EUR" rather than an empty code, for both the ticket
            ' currency and the VTO currency of each leg.
            stCodeCurTickA_ES = "EUR"
        End Try
        Try
            dbVsazVTOA_ES = rowAUT.Item("dbVsazVtoA")
        Catch ex As Exception
            dbVsazVTOA_ES = 0
        End Try
        Try
            stVyhT_VTOA_ES = rowAUT.Item("stVyhT_VtoA")
        Catch ex As Exception
            stVyhT_VTOA_ES = ""
        End Try

        Try
            stVyhO_VTOA_ES = rowAUT.Item("stVyhO_VtoA")
        Catch ex As Exception
            stVyhO_VTOA_ES = ""
        End Try

        Try
            stCodeCurVTOA_ES = rowAUT.Item("stCodeCurVtoA")
        Catch ex As Exception
            stCodeCurVTOA_ES = "EUR"
        End Try

        ' The leg descriptor is three parts joined by "~": the back/lay side, the text that
        ' FceTypKurText gives for the base bet type, and stSaKa5A. The Akt type number is read
        ' above but does not enter this string.
        staBETvstup = stBacLay3AktA_ES & "~" & FceTypKurText(inTypKurNumZaklA_ES) & "~" & stSaKa5A_ES
        ' The second argument is the leg index, 0 to 3 for legs A to D. It is followed by odds,
        ' amount and ticket currency, the constant "N", then the VTO currency, stake and the two
        ' payout texts.
        My.Forms.frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(staVstSurBet, 0, staBETvstup, reOddTickA_ES, dbAmountCurTickA_ES, stCodeCurTickA_ES, "N",
                                                             stCodeCurVTOA_ES, dbVsazVTOA_ES, stVyhT_VTOA_ES, stVyhO_VTOA_ES)
        Try
            stSaKa5B_ES = rowAUT.Item("stSaKa5B")
        Catch ex As Exception
            stSaKa5B_ES = ""
        End Try
        Try
            inTypKurNumZaklB_ES = rowAUT.Item("inTypKurNumZaklB")
        Catch ex As Exception
            inTypKurNumZaklB_ES = 0
        End Try
        Try
            inTypKurNumAktB_ES = rowAUT.Item("inTypKurNumAktB")
        Catch ex As Exception
            inTypKurNumAktB_ES = 0
        End Try
        Try
            stBacLay3AktB_ES = rowAUT.Item("stBacLay3AktB")
        Catch ex As Exception
            stBacLay3AktB_ES = ""
        End Try
        Try
            reOddTickB_ES = rowAUT.Item("reOddTickB")
        Catch ex As Exception
            reOddTickB_ES = 0
        End Try
        Try
            dbAmountCurTickB_ES = rowAUT.Item("dbAmountCurTickB")
        Catch ex As Exception
            dbAmountCurTickB_ES = 0
        End Try
        Try
            byCheckUpDoB_ES = rowAUT.Item("byCheckUpDoB")
        Catch ex As Exception
            byCheckUpDoB_ES = 0
        End Try
        Try
            stCodeCurTickB_ES = rowAUT.Item("stCodeCurTickB")
        Catch ex As Exception
            stCodeCurTickB_ES = "EUR"
        End Try
        Try
            dbVsazVTOB_ES = rowAUT.Item("dbVsazVtoB")
        Catch ex As Exception
            dbVsazVTOB_ES = 0
        End Try
        Try
            stVyhT_VTOB_ES = rowAUT.Item("stVyhT_VtoB")
        Catch ex As Exception
            stVyhT_VTOB_ES = ""
        End Try

        Try
            stVyhO_VTOB_ES = rowAUT.Item("stVyhO_VtoB")
        Catch ex As Exception
            stVyhO_VTOB_ES = ""
        End Try

        Try
            stCodeCurVTOB_ES = rowAUT.Item("stCodeCurVtoB")
        Catch ex As Exception
            stCodeCurVTOB_ES = "EUR"
        End Try
        ' Leg B takes the same path as leg A with index 1 and is added without any check, so an
        ' empty B still produces a line built from the defaults.
        staBETvstup = stBacLay3AktB_ES & "~" & FceTypKurText(inTypKurNumZaklB_ES) & "~" & stSaKa5B_ES
        My.Forms.frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(staVstSurBet, 1, staBETvstup, reOddTickB_ES, dbAmountCurTickB_ES, stCodeCurTickB_ES, "N",
                                                             stCodeCurVTOB_ES, dbVsazVTOB_ES, stVyhT_VTOB_ES, stVyhO_VTOB_ES)

        Try
            stSaKa5C_ES = rowAUT.Item("stSaKa5C")
        Catch ex As Exception
            stSaKa5C_ES = ""
        End Try
        Try
            inTypKurNumZaklC_ES = rowAUT.Item("inTypKurNumZaklC")
        Catch ex As Exception
            inTypKurNumZaklC_ES = 0
        End Try

        ' A missing or null base type defaults to 0 above, so leg C is skipped entirely. None of
        ' its other columns are read in that case.
        If inTypKurNumZaklC_ES > 0 Then
            Try
                inTypKurNumAktC_ES = rowAUT.Item("inTypKurNumAktC")
            Catch ex As Exception
                inTypKurNumAktC_ES = 0
            End Try
            Try
                stBacLay3AktC_ES = rowAUT.Item("stBacLay3AktC")
            Catch ex As Exception
                stBacLay3AktC_ES = ""
            End Try
            Try
                reOddTickC_ES = rowAUT.Item("reOddTickC")
            Catch ex As Exception
                reOddTickC_ES = 0
            End Try
            Try
                dbAmountCurTickC_ES = rowAUT.Item("dbAmountCurTickC")
            Catch ex As Exception
                dbAmountCurTickC_ES = 0
            End Try
            Try
                byCheckUpDoC_ES = rowAUT.Item("byCheckUpDoC")
            Catch ex As Exception
                byCheckUpDoC_ES = 0
            End Try

            Try
                stCodeCurTickC_ES = rowAUT.Item("stCodeCurTickC")
            Catch ex As Exception
                stCodeCurTickC_ES = "EUR"
            End Try
            Try
                dbVsazVTOC_ES = rowAUT.Item("dbVsazVtoC")
            Catch ex As Exception
                dbVsazVTOC_ES = 0
            End Try
            Try
                stVyhT_VTOC_ES = rowAUT.Item("stVyhT_VtoC")
            Catch ex As Exception
                stVyhT_VTOC_ES = ""
            End Try

            Try
                stVyhO_VTOC_ES = rowAUT.Item("stVyhO_VtoC")
            Catch ex As Exception
                stVyhO_VTOC_ES = ""
            End Try

            Try
                stCodeCurVTOC_ES = rowAUT.Item("stCodeCurVtoC")
            Catch ex As Exception
                stCodeCurVTOC_ES = "EUR"
            End Try

            staBETvstup = stBacLay3AktC_ES & "~" & FceTypKurText(inTypKurNumZaklC_ES) & "~" & stSaKa5C_ES
            ' Index 2 is used only when leg C exists. If C is skipped, D still keeps index 3.
            My.Forms.frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(staVstSurBet, 2, staBETvstup, reOddTickC_ES, dbAmountCurTickC_ES, stCodeCurTickC_ES, "N",
                                                                 stCodeCurVTOC_ES, dbVsazVTOC_ES, stVyhT_VTOC_ES, stVyhO_VTOC_ES)
        End If

        Try
            stSaKa5D_ES = rowAUT.Item("stSaKa5D")
        Catch ex As Exception
            stSaKa5D_ES = ""
        End Try
        Try
            inTypKurNumZaklD_ES = rowAUT.Item("inTypKurNumZaklD")
        Catch ex As Exception
            inTypKurNumZaklD_ES = 0
        End Try
        ' Leg D is gated the same way as C, on its base type being above zero.
        If inTypKurNumZaklD_ES > 0 Then
            Try
                inTypKurNumAktD_ES = rowAUT.Item("inTypKurNumAktD")
            Catch ex As Exception
                inTypKurNumAktD_ES = 0
            End Try
            ' As for A to C, a null side column on an active leg D falls back to an empty string.
            Try
                stBacLay3AktD_ES = rowAUT.Item("stBacLay3AktD")
            Catch ex As Exception
                stBacLay3AktD_ES = ""
            End Try
            Try
                reOddTickD_ES = rowAUT.Item("reOddTickD")
            Catch ex As Exception
                reOddTickD_ES = 0
            End Try
            Try
                dbAmountCurTickD_ES = rowAUT.Item("dbAmountCurTickD")
            Catch ex As Exception
                dbAmountCurTickD_ES = 0
            End Try
            Try
                byCheckUpDoD_ES = rowAUT.Item("byCheckUpDoD")
            Catch ex As Exception
                byCheckUpDoD_ES = 0
            End Try

            Try
                stCodeCurTickD_ES = rowAUT.Item("stCodeCurTickD")
            Catch ex As Exception
                stCodeCurTickD_ES = "EUR"
            End Try
            Try
                dbVsazVTOD_ES = rowAUT.Item("dbVsazVtoD")
            Catch ex As Exception
                dbVsazVTOD_ES = 0
            End Try
            Try
                stVyhT_VTOD_ES = rowAUT.Item("stVyhT_VtoD")
            Catch ex As Exception
                stVyhT_VTOD_ES = ""
            End Try

            Try
                stVyhO_VTOD_ES = rowAUT.Item("stVyhO_VtoD")
            Catch ex As Exception
                stVyhO_VTOD_ES = ""
            End Try

            Try
                stCodeCurVTOD_ES = rowAUT.Item("stCodeCurVtoD")
            Catch ex As Exception
                stCodeCurVTOD_ES = "EUR"
            End Try
            staBETvstup = stBacLay3AktD_ES & "~" & FceTypKurText(inTypKurNumZaklD_ES) & "~" & stSaKa5D_ES
            My.Forms.frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(staVstSurBet, 3, staBETvstup, reOddTickD_ES, dbAmountCurTickD_ES, stCodeCurTickD_ES, "N",
                                                                stCodeCurVTOD_ES, dbVsazVTOD_ES, stVyhT_VTOD_ES, stVyhO_VTOD_ES)

        End If

        ' The parent form receives the record id and the assembled input string, with the
        ' remaining arguments left False or empty, and opens the sure-bet calculator from them.
        My.Forms.frmMDIparent.FceFrmSureBets_1to3(False, False, id_AUT, "", staVstSurBet, "", "", "", "", "", "")
        ' The count display on this form is refreshed after the calculator is opened.
        Me.SubShowPocVet()

        ' Only the local reference is cleared. The form stays alive as the My.Forms default
        ' instance.
        oCiselnakSURE = Nothing

    End Sub


End Class
