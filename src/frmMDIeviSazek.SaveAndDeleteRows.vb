Partial Public Class frmMDIeviSazek
    Inherits System.Windows.Forms.Form

    Private Sub butDelete1row_Click(sender As System.Object, e As System.EventArgs) Handles butDelete1row.Click
        Dim daMatchStart_1 As Date
        ' The 1900 date makes the less-than branch of the delete query reach no current entries,
        ' so only the row whose idAut is idAutx is removed.
        Dim daTraBegin_1 As Date = "01.01.1900"
        daMatchStart_1 = daTraBegin_1
        Dim idAutx As Integer

        If MsgBox(FceTextJA("OPRAVDU") & " " & FceTextJA("Odstranit aktuální řádek") & " ???", MsgBoxStyle.Exclamation Or MsgBoxStyle.Question Or MsgBoxStyle.OkCancel, Nothing) <> vbOK Then
            Exit Sub
        End If

        Try
            ' If no grid row is current, or its cell value cannot be read, the handler exits
            ' without deleting. Under boVyvojProstr it first stops in the debugger.
            idAutx = DataGridViewEVIS.CurrentRow.Cells("idAut").Value
        Catch ex As Exception
            If boVyvojProstr = True Then Stop
            Exit Sub
        End Try

        ' The connection string is assigned from the shared global before every query, so each
        ' call uses the database that is current at that moment.
        daBETcombin.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        daBETcombin.DeleteQuery_idAutEQ_OR_daDateTimeMatchUserLT(idAutx, daMatchStart_1)

        SubRefreshDataGrid()
        SubShowPocVet()
    End Sub

    Private Sub butDelNvet_Click(sender As System.Object, e As System.EventArgs) Handles butDeleteNrows.Click
        Dim daMatchStart_1 As Date
        Dim idAutx1 As Integer
        Dim idAut_Row As ZalteVikSQLiDataSet.BetCombinRow

        Try
            idAutx1 = DataGridViewEVIS.CurrentRow.Cells("idAut").Value

            daBETcombin.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
            daBETcombinPom.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
            ' The selected row is read back from the database to get its daMatchStart. If the row
            ' is missing, Rows(0) throws and the failure message is shown.
            daBETcombinPom.FillBy_IdAut(dtBETcombinPom, idAutx1)

            idAut_Row = dtBETcombinPom.Rows(0)
            daMatchStart_1 = idAut_Row("daMatchStart")

            If MsgBox(FceTextJA("OPRAVDU ODSTRANIT") & " " & FceTextJA("evidované sázky se začátkem") & " < " & FormatDateTime(daMatchStart_1, DateFormat.GeneralDate) & " ???", MsgBoxStyle.Exclamation Or MsgBoxStyle.Question Or MsgBoxStyle.OkCancel, Nothing) = vbOK Then
                ' Passing 0 as the id leaves only the date condition in effect. Every entry that
                ' starts strictly before the selected row's start is deleted, and the selected row
                ' itself is kept.
                daBETcombin.DeleteQuery_idAutEQ_OR_daDateTimeMatchUserLT(0, daMatchStart_1)
                SubRefreshDataGrid()
            End If
        Catch ex As Exception
            MsgBox("REMOVING of RECORDS - Failure !!!", MsgBoxStyle.Critical, Nothing)
        End Try

        ' This runs whether the user confirmed, cancelled or the delete failed.
        SubShowPocVet()
    End Sub

    ''' <summary>
    ''' Updates the entry idAutEXIST or inserts a new one from the _ES fields. idAut_BACK returns
    ''' the resulting id, and stMatchDescr3_BACK returns the sequence number in use. When boNEW is
    ''' False, the method falls back to an insert if idAutEXIST no longer exists.
    ''' </summary>
    Public Sub SubAktuBETcombin(ByVal boNEW As Boolean, ByVal idAutEXIST As Long, ByRef idAut_BACK As Long, ByRef stMatchDescr3_BACK As String)
        Dim idAut_Row As ZalteVikSQLiDataSet.BetCombinRow

        daBETcombin.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        daBETcombinPom.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni

        If boNEW = False Then
            ' Looks for an entry that already holds the same description, start and sequence
            ' number. If none is found, Rows(0) throws and idAut_BACK becomes 0.
            daBETcombinPom.FillBy_Descr_MatchStart_Descr3(dtBETcombinPom, stMatchDescr_ES, daMatchStart_ES, stMatchDescr3_ES)
            Try
                idAut_Row = dtBETcombinPom.Rows(0)
                idAut_BACK = idAut_Row("idAut")
            Catch ex As Exception
                idAut_BACK = 0
            End Try

            ' The key belongs to the edited entry itself, so its sequence number is kept
            ' unchanged.
            If idAut_BACK = idAutEXIST Then
                stMatchDescr3_BACK = stMatchDescr3_ES
            Else
                ' The key is free or used by another entry. This call checks that the entry being
                ' edited still exists.
                daBETcombinPom.FillBy_IdAut(dtBETcombinPom, idAutEXIST)

                Try
                    idAut_Row = dtBETcombinPom.Rows(0)
                    idAut_BACK = idAut_Row("idAut")
                Catch ex As Exception
                    idAut_BACK = 0
                End Try

                If idAut_BACK = idAutEXIST Then
                    ' Another entry already owns the key, or no entry has it yet. Either way the
                    ' edited entry gets a fresh sequence number. Example: editing 57 while 60
                    ' holds "201" yields the first free number. If no number is free, nothing is
                    ' written and idAut_BACK stays idAutEXIST.
                    If FceMatchDescr3New(stMatchDescr3_ES) = False Then Exit Sub
                    stMatchDescr3_BACK = stMatchDescr3_ES
                Else
                    ' The entry being edited was deleted in the meantime, so the data is inserted
                    ' as a new combination.
                    boNEW = True
                End If
            End If
        End If

        If boNEW = False Then
            Try
                daBETcombin.UpdateQuery_Where_IdAutX(loIdAutListMatch_ES, daMatchStart_ES, stLeague50_ES, stMatchDescr_ES, stMatchDescr3_ES, reKoefSum_ES, reVkladCelk_ES, reKoefMax_ES, reKoefMin_ES, stSaKa5A_ES, inTypKurNumZaklA_ES, inTypKurNumAktA_ES, stBacLay3AktA_ES, reOddTickA_ES, dbAmountCurTickA_ES, byCheckUpDoA_ES, stCodeCurTickA_ES, dbVsazVTOA_ES, dbPrAfVTOA_ES, stVyhT_VTOA_ES, stVyhO_VTOA_ES, stCodeCurVTOA_ES, stSaKa5B_ES, inTypKurNumZaklB_ES, inTypKurNumAktB_ES, stBacLay3AktB_ES, reOddTickB_ES, dbAmountCurTickB_ES, byCheckUpDoB_ES, stCodeCurTickB_ES, dbVsazVTOB_ES, dbPrAfVTOB_ES, stVyhT_VTOB_ES, stVyhO_VTOB_ES, stCodeCurVTOB_ES, stSaKa5C_ES, inTypKurNumZaklC_ES, inTypKurNumAktC_ES, stBacLay3AktC_ES, reOddTickC_ES, dbAmountCurTickC_ES, byCheckUpDoC_ES, stCodeCurTickC_ES, dbVsazVTOC_ES, dbPrAfVTOC_ES, stVyhT_VTOC_ES, stVyhO_VTOC_ES, stCodeCurVTOC_ES, stSaKa5D_ES, inTypKurNumZaklD_ES, inTypKurNumAktD_ES, stBacLay3AktD_ES, reOddTickD_ES, dbAmountCurTickD_ES, byCheckUpDoD_ES, stCodeCurTickD_ES, dbVsazVTOD_ES, dbPrAfVTOD_ES, stVyhT_VTOD_ES, stVyhO_VTOD_ES, stCodeCurVTOD_ES, idAutMatch_ES, inTipVyhratJenVklad_03_ES, idAutEXIST)
            Catch ex As Exception
                If boVyvojProstr = True Then Stop
                ' A refused update returns id 0, as a failed insert does.
                idAut_BACK = 0
            End Try

        Else

            ' Every insert first obtains a sequence number not yet used for this description and
            ' start. If none is free, the method exits and inserts nothing.
            If FceMatchDescr3New(stMatchDescr3_ES) = False Then Exit Sub

            Try
                daBETcombin.InsertQueryX(loIdAutListMatch_ES, daMatchStart_ES, stLeague50_ES, stMatchDescr_ES, stMatchDescr3_ES, reKoefSum_ES, reVkladCelk_ES, reKoefMax_ES, reKoefMin_ES, stSaKa5A_ES, inTypKurNumZaklA_ES, inTypKurNumAktA_ES, stBacLay3AktA_ES, reOddTickA_ES, dbAmountCurTickA_ES, byCheckUpDoA_ES, stCodeCurTickA_ES, dbVsazVTOA_ES, dbPrAfVTOA_ES, stVyhT_VTOA_ES, stVyhO_VTOA_ES, stCodeCurVTOA_ES, stSaKa5B_ES, inTypKurNumZaklB_ES, inTypKurNumAktB_ES, stBacLay3AktB_ES, reOddTickB_ES, dbAmountCurTickB_ES, byCheckUpDoB_ES, stCodeCurTickB_ES, dbVsazVTOB_ES, dbPrAfVTOB_ES, stVyhT_VTOB_ES, stVyhO_VTOB_ES, stCodeCurVTOB_ES, stSaKa5C_ES, inTypKurNumZaklC_ES, inTypKurNumAktC_ES, stBacLay3AktC_ES, reOddTickC_ES, dbAmountCurTickC_ES, byCheckUpDoC_ES, stCodeCurTickC_ES, dbVsazVTOC_ES, dbPrAfVTOC_ES, stVyhT_VTOC_ES, stVyhO_VTOC_ES, stCodeCurVTOC_ES, stSaKa5D_ES, inTypKurNumZaklD_ES, inTypKurNumAktD_ES, stBacLay3AktD_ES, reOddTickD_ES, dbAmountCurTickD_ES, byCheckUpDoD_ES, stCodeCurTickD_ES, dbVsazVTOD_ES, dbPrAfVTOD_ES, stVyhT_VTOD_ES, stVyhO_VTOD_ES, stCodeCurVTOD_ES, idAutMatch_ES, inTipVyhratJenVklad_03_ES)
            Catch ex As Exception
                If boVyvojProstr = True Then Stop
            End Try

            daBETcombin.Update(dtBETcombin)

            ' The new row is read back by its full key to learn the idAut assigned by the
            ' database. If it is not found, or the insert failed, idAut_BACK remains 0.
            daBETcombinPom.FillBy_Descr_MatchStart_Descr3(dtBETcombinPom, stMatchDescr_ES, daMatchStart_ES, stMatchDescr3_ES)
            stMatchDescr3_BACK = stMatchDescr3_ES
            idAut_BACK = 0
            Try
                idAut_Row = dtBETcombinPom.Rows(0)
                idAut_BACK = idAut_Row("idAut")
            Catch ex As Exception
            End Try

            SubShowPocVet()
        End If
    End Sub

    ''' <summary>
    ''' Finds an unused three-digit sequence number for the current description and start. The
    ''' number is written through stMatchDescr3_BACK. Callers pass stMatchDescr3_ES, so the check
    ''' that reads stMatchDescr3_ES sees each candidate as it is assigned. The function returns
    ''' False when all 1000 numbers are taken.
    ''' </summary>
    Private Function FceMatchDescr3New(ByRef stMatchDescr3_BACK As String) As Boolean
        FceMatchDescr3New = True
        Dim stPom3 As String = "|"

        daBETcombinPom.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni

        ' Using "%" as the third criterion acts as a LIKE wildcard, so the sequence numbers of
        ' every entry for this match are collected.
        daBETcombinPom.FillBy_Descr_MatchStart_Descr3(dtBETcombinPom, stMatchDescr_ES, daMatchStart_ES, "%")

        For Each idAut_Row As ZalteVikSQLiDataSet.BetCombinRow In dtBETcombinPom.Rows
            ' Builds a string such as "|200|201|305|". Wrapping each number in separators means
            ' InStr only matches whole numbers.
            stPom3 = stPom3 & idAut_Row("stMatchDescr3") & "|"
        Next

        Dim boLuper1 As Boolean = False

        ' The loop runs at most twice. The first pass searches the range for the ticket count, and
        ' the second pass searches 000 to 999.
        Do
            If boLuper1 = False Then
                Dim inx500 As Integer = 200
                ' The range depends on the ticket count: 200 to 299 for two tickets, 300 to 399
                ' when C is used, and 400 to 499 when D is used. D takes precedence over C.
                ' Example: with C set, D zero, and "300" and "301" taken, the result is "302".
                If inTypKurNumZaklC_ES > 0 Then inx500 = 300
                If inTypKurNumZaklD_ES > 0 Then inx500 = 400

                For inx103 As Integer = 0 To 99
                    stMatchDescr3_BACK = Format(inx500 + inx103, "000")

                    If InStr(stPom3, "|" & stMatchDescr3_ES & "|") = 0 Then Exit Function
                Next
            Else
                For intAA As Integer = 0 To 999
                    stMatchDescr3_BACK = Format(intAA, "000")

                    If InStr(stPom3, "|" & stMatchDescr3_ES & "|") = 0 Then Exit Function
                Next
            End If

            If boLuper1 = True Then
                Exit Do
            Else
                boLuper1 = True
            End If
        Loop

        ' Every candidate was taken. The number is left at "999", and the callers then write
        ' nothing.
        FceMatchDescr3New = False
    End Function

    Public Sub SubRefreshDataGrid()
        Me.BetCombinTableAdapter.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        ' Reloads the designer data set bound to DataGridViewEVIS, so the grid shows the database
        ' state after any insert or delete.
        Me.BetCombinTableAdapter.Fill(Me.ZalteVikSQLiDataSet.BetCombin)
        SubShowPocVet()
    End Sub

End Class
