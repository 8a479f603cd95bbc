Imports System.ComponentModel

Partial Public Class frmMDIeviSureBets
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the selected A row into the saved fields and refills SureBetsB for its Event_ID. It
    ''' works only when the row index differs from shLastRowA, so repeated cell moves within one row
    ''' cause no extra queries.
    ''' </summary>
    Private Sub SubSureBetsA_CurrentCellChanged()
        Dim lgIdAutSureBetsA As Long, lgPocSurBetB As Long, shCurrentRowA As Short, stIdAut As String = ""
        'zmena v A:
        If boFormNaplnen = False Then Exit Sub
        With DataGridViewSureBetsA
            Try
                ' CurrentCell is Nothing when the grid is empty or has no selection; the resulting
                ' exception ends the method without touching B.
                shCurrentRowA = CShort(.CurrentCell.RowIndex)
            Catch ex As Exception
                Exit Sub
            End Try
            ' Only a row change triggers reloading. Moving between cells of the same row keeps the
            ' existing B contents.
            If shCurrentRowA <> shLastRowA Then
                shLastRowA = shCurrentRowA
                Try
                    ' Without an Event_ID there is nothing to load B by, so a failure here ends
                    ' the method. The other cells fall back to an empty string instead.
                    stEvent_IDsavA = CStr(.CurrentRow.Cells("COLstEvent_ID").Value)
                Catch ex As Exception
                    Exit Sub
                End Try
                Try
                    stMatch50savA = CStr(.CurrentRow.Cells("COLstMatch50").Value)
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                    stMatch50savA = ""
                End Try
                Try
                    stLeague50savA = CStr(.CurrentRow.Cells("COLstLeague50").Value)
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                    stLeague50savA = ""
                End Try
                Try
                    stDD_MM_YYYY_HH_MMuserSavA = Format(.CurrentRow.Cells("COLdaDateTimeMatchUser").Value, "dd.MM.yyyy HH:mm")
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                    stDD_MM_YYYY_HH_MMuserSavA = ""
                End Try
                ' Pads a one-digit day and then a one-digit month with zeros. For example
                ' "5.3.yyyy hh:mm" first becomes "05.3.yyyy hh:mm". Position 5 is then ".", so
                ' Mid(1,3)="05." is joined with "0" and Mid(4), giving "05.03.yyyy hh:mm".
                If Mid(stDD_MM_YYYY_HH_MMuserSavA, 2, 1) = "." Then
                    stDD_MM_YYYY_HH_MMuserSavA = "0" & stDD_MM_YYYY_HH_MMuserSavA
                End If
                If Mid(stDD_MM_YYYY_HH_MMuserSavA, 5, 1) = "." Then
                    stDD_MM_YYYY_HH_MMuserSavA = Mid(stDD_MM_YYYY_HH_MMuserSavA, 1, 3) & "0" & Mid(stDD_MM_YYYY_HH_MMuserSavA, 4)
                End If
                Try
                    stIdAutListMatchSavA = CStr(.CurrentRow.Cells("COLidAutListMatch").Value)
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                    stIdAutListMatchSavA = ""
                End Try
                Try
                    stParVypSavA = CStr(.CurrentRow.Cells("COLstParVyp").Value)
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                    stParVypSavA = ""
                End Try
                Try
                    stIdAut = CStr(.CurrentRow.Cells("COLidAut").Value)
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                    stIdAut = ""
                End Try
                ' Called only after all saved row values above are assigned, so it runs with the
                ' new row's values rather than the previous row's.
                SubRezim1BOOK_ZobrParamVypoctu() 'toto klidne v obou Rezimech
                Try
                    stIdAut = CStr(.CurrentRow.Cells("COLidAut").Value)
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                    stIdAut = ""
                End Try
                ' The book branch is taken when boRezim_1BOOK is set and stSaka4_1BOOK still has
                ' some character after removing "?" and trimming. "????" or "" therefore take the
                ' plain branch, while "ab??" takes the book branch.
                If boRezim_1BOOK And Trim(Replace(stSaka4_1BOOK, "?", "")) <> "" Then
                    ' If parsing fails, lgIdAutSureBetsA keeps whatever value FceLongTryParseOK
                    ' leaves. The lookup below still runs with it.
                    If FceLongTryParseOK(stIdAut, lgIdAutSureBetsA, 0) = False And boVyvojProstr Then Stop
                    stIdAutSureBetsSavAbook = stIdAut
                    Try 'id_aut puvodniho KONVERTOVANE stavky na id_aut_book
                        stIdAutSureBetsSavAorig = taSureBetsAbook.ScalarQuery_IdAutSureBetsA_WHERE_idAutEQ(lgIdAutSureBetsA)
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try
                    Try 'reset value vsech bunek radku B (unbook a book)
                        ' Both branches fill the same SureBetsB table, keyed by stEvent_IDsavA.
                        ' They differ only in the query used: FillBook_ for book mode, FillB_
                        ' otherwise.
                        Me.SureBetsBTableAdapter.FillBook_BySgKoefReturnDESC(Me.ZalteVikSQLiDataSet.SureBetsB, stEvent_IDsavA) '________AA
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try
                    lgPocSurBetB = Me.ZalteVikSQLiDataSet.SureBetsB.Count
                Else
                    ' In plain mode the grid id is already the original id, and the book id is
                    ' cleared so no stale value from an earlier book-mode row remains.
                    stIdAutSureBetsSavAorig = stIdAut
                    stIdAutSureBetsSavAbook = ""
                    Try 'reset value vsech bunek radku B (unbook a book)
                        Me.SureBetsBTableAdapter.FillB_BySgKoefReturnDESC(Me.ZalteVikSQLiDataSet.SureBetsB, stEvent_IDsavA) '________BB
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try
                    lgPocSurBetB = Me.ZalteVikSQLiDataSet.SureBetsB.Count
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' All sort controls share one handler body: rerun the fill for the checked sort and force B to
    ''' reload. CheckedChanged fires both for the radio button being cleared and for the one being
    ''' set.
    ''' </summary>
    Private Sub chkVyberDatCasMatchOdTED_CheckedChanged(sender As Object, e As EventArgs) Handles chkVyberDatCasMatchOdTED.CheckedChanged
        If boFormNaplnen = False Then Exit Sub
        SubGridRefreshSort(True)
    End Sub
    Private Sub rabSortDatCasVyp_CheckedChanged(sender As Object, e As EventArgs) Handles rabSortDatCasVyp.CheckedChanged
        If boFormNaplnen = False Then Exit Sub
        SubGridRefreshSort(True)
    End Sub
    Private Sub rabSortDatCasMatch_CheckedChanged(sender As Object, e As EventArgs) Handles rabSortDatCasMatch.CheckedChanged
        If boFormNaplnen = False Then Exit Sub
        SubGridRefreshSort(True)
    End Sub
    Private Sub rabSortCisloDavky_CheckedChanged(sender As Object, e As EventArgs) Handles rabSortCisloDavky.CheckedChanged
        If boFormNaplnen = False Then Exit Sub
        SubGridRefreshSort(True)
    End Sub
    Private Sub rabSortKoefReturnMAX_CheckedChanged(sender As Object, e As EventArgs) Handles rabSortKoefReturnMAX.CheckedChanged
        If boFormNaplnen = False Then Exit Sub
        SubGridRefreshSort(True)
    End Sub
    Private Sub rabSortKoefReturnBacLay_CheckedChanged(sender As Object, e As EventArgs) Handles rabSortKoefReturnBacLay.CheckedChanged
        If boFormNaplnen = False Then Exit Sub
        SubGridRefreshSort(True)
    End Sub
    ''' <summary>
    ''' Refills SureBetsA with the query matching the mode and the checked sort button, updates the
    ''' count label and then reloads B. Passing True resets shLastRowA so B is reloaded even if the
    ''' selected row index is unchanged.
    ''' </summary>
    Private Sub SubGridRefreshSort(ByVal boZMENA_RADKU As Boolean)
        Dim shSureBets_MAXfrm As Short, sgKoefReturn_MINfrm As Single, dadaMinValue1 As Date
        If boFormNaplnen = False Then Exit Sub
        With DataGridViewSureBetsB
            ' Uses the same mode test as DataGridViewSureBetsB_DoubleClick but without Trim. The
            ' column at index 5 is rebound to st_BOOK_abcd in book mode or st_BL_abcd otherwise,
            ' before any refill.
            If boRezim_1BOOK And Replace(stSaka4_1BOOK, "?", "") <> "" Then
                .Columns(5).DataPropertyName = "st_BOOK_abcd"
            Else
                .Columns(5).DataPropertyName = "st_BL_abcd"
            End If
        End With
        ' The date handed to every fill query is the current time when chkVyberDatCasMatchOdTED is
        ' checked, otherwise daDateMinValue1.
        If chkVyberDatCasMatchOdTED.Checked Then
            dadaMinValue1 = Now
        Else
            dadaMinValue1 = daDateMinValue1
        End If
        ' Each sort button has its own pair of queries (book and plain). Only the checked button's
        ' query fills SureBetsA. If a fill throws, the exception is swallowed and the table keeps
        ' whatever state the failed fill left.
        Try
            If boRezim_1BOOK And Replace(stSaka4_1BOOK, "?", "") <> "" Then
                If rabSortDatCasVyp.Checked = True Then
                    Me.SureBetsATableAdapter.FillAbook_ByDatCasVypDesc(Me.ZalteVikSQLiDataSet.SureBetsA, dadaMinValue1) '__AAAA
                End If
                If rabSortDatCasMatch.Checked = True Then
                    Me.SureBetsATableAdapter.FillAbook_ByDatCasMatchUserAsc(Me.ZalteVikSQLiDataSet.SureBetsA, dadaMinValue1) '__LLLL
                End If
                If rabSortKoefReturnMAX.Checked = True Then
                    Me.SureBetsATableAdapter.FillAbook_ByKoefReturnMAX1desc(Me.ZalteVikSQLiDataSet.SureBetsA, dadaMinValue1) '__BBBB
                End If
                If rabSortKoefReturnBacLay.Checked = True Then
                    Me.SureBetsATableAdapter.FillAbook_ByKoefReturnBacLayDesc(Me.ZalteVikSQLiDataSet.SureBetsA, dadaMinValue1) '__CCCC
                End If
                If rabSortCisloDavky.Checked = True Then
                    Me.SureBetsATableAdapter.FillAbook_ByCisloDavkyDESC(Me.ZalteVikSQLiDataSet.SureBetsA, dadaMinValue1) '__DDDD
                End If
            Else
                If rabSortDatCasVyp.Checked = True Then
                    Me.SureBetsATableAdapter.FillA_ByDatCasVypDesc(Me.ZalteVikSQLiDataSet.SureBetsA, dadaMinValue1) 'default '__EEEE
                End If
                If rabSortDatCasMatch.Checked = True Then
                    Me.SureBetsATableAdapter.FillA_ByDatCasMatchUserAsc(Me.ZalteVikSQLiDataSet.SureBetsA, dadaMinValue1) '__MMMM
                End If
                If rabSortKoefReturnMAX.Checked = True Then
                    Me.SureBetsATableAdapter.FillA_ByKoefReturnMAX1desc(Me.ZalteVikSQLiDataSet.SureBetsA, dadaMinValue1) '__FFFF
                End If
                If rabSortKoefReturnBacLay.Checked = True Then
                    Me.SureBetsATableAdapter.FillA_ByKoefReturnBacLayDesc(Me.ZalteVikSQLiDataSet.SureBetsA, dadaMinValue1) '__GGGG
                End If
                If rabSortCisloDavky.Checked = True Then
                    Me.SureBetsATableAdapter.FillA_ByCisloDavkyDesc(Me.ZalteVikSQLiDataSet.SureBetsA, dadaMinValue1) '__HHHH
                End If
            End If
        Catch ex As Exception
        End Try

        ' Shows the number of rows now in SureBetsA, after the fill.
        labPocVet.Text = CStr(Me.ZalteVikSQLiDataSet.SureBetsA.Count)
        DataGridViewSureBetsA.Focus() 'ABY SE ZMENIL CURSOR
        ' False keeps the last-row check, so B is reloaded only if the selection actually moved.
        If boZMENA_RADKU = True Then shLastRowA = -1
        SubSureBetsA_CurrentCellChanged()
    End Sub

    ''' <summary>
    ''' Choosing this delete mode switches the list to sorting by match start, so the rows are
    ''' ordered by the same value the delete threshold is taken from. Setting Checked raises that
    ''' sort button's handler, which refreshes the grid.
    ''' </summary>
    Private Sub rabVYMAZodRadkuZap_CheckedChanged(sender As Object, e As EventArgs) Handles rabVYMAZodRadkuZap.CheckedChanged
        If boFormNaplnen = False Then Exit Sub
        If rabSortDatCasMatch.Checked = False Then
            rabSortDatCasMatch.Checked = True
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Pairs this delete mode with sorting by calculation time, in the same way as
    ''' rabVYMAZodRadkuZap pairs with match start.
    ''' </summary>
    Private Sub rabVYMAZodRadkuVyp_CheckedChanged(sender As Object, e As EventArgs) Handles rabVYMAZodRadkuVyp.CheckedChanged
        If boFormNaplnen = False Then Exit Sub
        If rabSortDatCasVyp.Checked = False Then
            rabSortDatCasVyp.Checked = True
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Pairs this delete mode with sorting by batch number, so the batch threshold lines up with
    ''' the grid order.
    ''' </summary>
    Private Sub rabVYMAZodRadkuDavka_CheckedChanged(sender As Object, e As EventArgs) Handles rabVYMAZodRadkuDavka.CheckedChanged
        If boFormNaplnen = False Then Exit Sub
        If rabSortCisloDavky.Checked = False Then
            rabSortCisloDavky.Checked = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Uses the current A row as the threshold for the checked delete mode. Each mode is a separate
    ''' If block, and only one is normally checked. After deleting from A, rows in B, C and D with
    ''' no matching A entry are removed, then the list is refilled with B forced to reload.
    ''' </summary>
    Private Sub butVymaz_Click(sender As Object, e As EventArgs) Handles butVymaz.Click
        Dim inDavkaKomb As Integer
        Dim Ret As MsgBoxResult, stRadekDotazu As String
        ' Batch mode: the selected row's inDavkaKomb is the threshold, and the prompt shows it
        ' after "<". For example, selecting batch 42 asks about entries with batch number below
        ' 42.
        If rabVYMAZodRadkuDavka.Checked = True Then
            Try
                inDavkaKomb = CInt(DataGridViewSureBetsA.CurrentRow.Cells("COLinDavkaKomb").Value)
            Catch ex As Exception
                If boVyvojProstr Then Stop
                Exit Sub
            End Try
            ' The prompt text follows enJazykAkt. German and Czech have their own text, and any
            ' other language gets English.
            Select Case enJazykAkt
                Case JazykAppl.German
                    stRadekDotazu = "Registrierten Sicheren Wetten LÖSCHEN - mit Stapelsnummer"
                Case JazykAppl.Czech
                    stRadekDotazu = "ZRUŠIT evidované Jisté sázky S ČÍSLEM DÁVKY"
                Case Else
                    stRadekDotazu = "ERASE Surebets with NUMBER of BATCH"
            End Select
            Ret = MsgBox(stRadekDotazu & " < " & CStr(inDavkaKomb) & " ???", MsgBoxStyle.YesNo)
            If Ret = MsgBoxResult.Yes Then
                Try
                    ' Removes the A entries first. The three cleanup calls below depend on this,
                    ' because they delete only rows that no longer have an A entry.
                    taSureBetsA.DeleteQuery_WhereInDavkaKombLT(inDavkaKomb)
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try
                SubZrusSureBetsB_NeexA()
                SubZrusSureBetsC_NeexA()
                SubZrusSureBetsD_NeexA()
                SubGridRefreshSort(True)
            End If
        End If

        ' Match-start mode: the selected row's COLdaDateTimeMatchUser is converted with CDate. If
        ' that fails, the method ends with no prompt and nothing deleted.
        If rabVYMAZodRadkuZap.Checked = True Then
            Dim daDateTimeMatchUser As Date
            Try
                daDateTimeMatchUser = CDate(DataGridViewSureBetsA.CurrentRow.Cells("COLdaDateTimeMatchUser").Value)
            Catch ex As Exception
                If boVyvojProstr Then Stop
                Exit Sub
            End Try
            Select Case enJazykAkt
                Case JazykAppl.German
                    stRadekDotazu = "Registrierten Sicheren Wetten LÖSCHEN - FÜR SPIELE mit Spielanfang"
                Case JazykAppl.Czech
                    stRadekDotazu = "ZRUŠIT evidované Jisté sázky PRO ZÁPASY SE ZAČÁTKEM"
                Case Else
                    stRadekDotazu = "ERASE Surebets FOR MATCHES with BEGINNING of MATCH"
            End Select
            ' The prompt formats the threshold as "dd.MM.yyyy HH:mm"; the delete query receives
            ' the full Date value.
            Ret = MsgBox(stRadekDotazu & " < " & Format(daDateTimeMatchUser, "dd.MM.yyyy HH:mm") & " ???", MsgBoxStyle.YesNo)
            If Ret = MsgBoxResult.Yes Then
                Try
                    taSureBetsA.DeleteQuery_WhereDaDateTimeMatchUserLT(daDateTimeMatchUser)
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try
                SubZrusSureBetsB_NeexA()
                SubZrusSureBetsC_NeexA()
                SubZrusSureBetsD_NeexA()
                SubGridRefreshSort(True)
            End If
        End If

        ' Calculation-time mode works like match-start mode, but takes its threshold from
        ' COLdaDateTimeMatchVyp.
        If rabVYMAZodRadkuVyp.Checked = True Then
            Dim daDateTimeMatchVyp As Date
            Try
                daDateTimeMatchVyp = CDate(DataGridViewSureBetsA.CurrentRow.Cells("COLdaDateTimeMatchVyp").Value)
            Catch ex As Exception
                If boVyvojProstr Then Stop
                Exit Sub
            End Try
            Select Case enJazykAkt
                Case JazykAppl.German
                    stRadekDotazu = "Registrierten Sicheren Wetten LÖSCHEN - FÜR SPIELE mit BERECHNUNG"
                Case JazykAppl.Czech
                    stRadekDotazu = "ZRUŠIT evidované Jisté sázky S VÝPOČTEM"
                Case Else
                    stRadekDotazu = "ERASE Surebets FOR MATCHES with CALCULATION"
            End Select
            Ret = MsgBox(stRadekDotazu & " < " & Format(daDateTimeMatchVyp, "dd.MM.yyyy HH:mm") & " ???", MsgBoxStyle.YesNo)
            If Ret = MsgBoxResult.Yes Then
                Try
                    taSureBetsA.DeleteQuery_WhereDaDateTimeMatchVypLT(daDateTimeMatchVyp)
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try
                SubZrusSureBetsB_NeexA()
                SubZrusSureBetsC_NeexA()
                SubZrusSureBetsD_NeexA()
                SubGridRefreshSort(True)
            End If
        End If

        ' Deletes the entries with the selected row's Event_ID. Unlike the other modes, this one
        ' asks for no confirmation.
        If rabVYMAZjenAktRadek.Checked = True Then
            Dim stEvent_ID As String
            Try
                stEvent_ID = CStr(DataGridViewSureBetsA.CurrentRow.Cells("COLstEvent_ID").Value)
            Catch ex As Exception
                If boVyvojProstr Then Stop
                Exit Sub
            End Try
            Try
                taSureBetsA.DeleteQuery_StEvent_IdEQ(stEvent_ID)
            Catch ex As Exception
                If boVyvojProstr Then Stop
            End Try
            ' The cleanup and refresh run even if the delete above threw. In that case they act on
            ' unchanged A data.
            SubZrusSureBetsB_NeexA()
            SubZrusSureBetsC_NeexA()
            SubZrusSureBetsD_NeexA()
            SubGridRefreshSort(True)
        End If
    End Sub

    ''' <summary>
    ''' Deletes SureBetsB rows that have no entry in SureBetsA. Errors are swallowed so that the C
    ''' and D cleanups still run.
    ''' </summary>
    Private Sub SubZrusSureBetsB_NeexA()
        Try
            taSureBetsB.DeleteQuery_SureBetsB_WhereNeexSureBetsA()
        Catch ex As Exception
            If boVyvojProstr Then Stop
        End Try
    End Sub
    Private Sub SubZrusSureBetsC_NeexA()
        Try
            taSureBetsC.DeleteQuery_SureBetsC_WhereNeexSureBetsA()
        Catch ex As Exception
            If boVyvojProstr Then Stop
        End Try
    End Sub
    Private Sub SubZrusSureBetsD_NeexA()
        Try
            taSureBetsD.DeleteQuery_SureBetsD_WhereNeexSureBetsA()
        Catch ex As Exception
            If boVyvojProstr Then Stop
        End Try
    End Sub
    ''' <summary>
    ''' Returns True and the parsed Single when the text parses. Otherwise it returns False and sets
    ''' the output to 95, so callers always receive a usable value.
    ''' </summary>
    Public Function FceKoefReturnMinOK(ByVal txtKoefReturnMin_Text As String, ByRef sgKoefReturn_MINfrm As Single) As Boolean
        FceKoefReturnMinOK = True 'optimisticky
        If FceSingleTryParseOK(txtKoefReturnMin_Text, sgKoefReturn_MINfrm, 0) = False Then 'pokud je prazdy text vrati FALSE !!!
            FceKoefReturnMinOK = False
            sgKoefReturn_MINfrm = 95
        End If
    End Function

    ''' <summary>
    ''' Same pattern as FceKoefReturnMinOK for a Short: on a failed parse, including empty text, it
    ''' returns False and sets the output to 20.
    ''' </summary>
    Public Function FceSureBetsMatchOK(ByVal txtSureBetsMatchMAX_Text As String, ByRef shSureBetsMatch_MAXfrm As Short) As Boolean
        FceSureBetsMatchOK = True 'optimisticky
        If FceShortTryParseOK(txtSureBetsMatchMAX_Text, shSureBetsMatch_MAXfrm, 0) = False Then 'pokud je prazdy text vrati FALSE !!!
            FceSureBetsMatchOK = False
            shSureBetsMatch_MAXfrm = 20
        End If
    End Function
    ''' <summary>
    ''' shSureBetsMatchMAXakt is passed ByRef, so a successful parse updates it directly, and the
    ''' value is saved under SureBetsMatchMAX in the current user's registry. On failure e.Cancel
    ''' keeps focus in the text box until the text parses.
    ''' </summary>
    Private Sub txtSureBetsMatchMAX_Validating(sender As Object, e As CancelEventArgs) Handles txtSureBetsMatchMAX.Validating
        If boFormNaplnen = False Then Exit Sub
        If FceSureBetsMatchOK(txtSureBetsMatchMAX.Text, shSureBetsMatchMAXakt) = False Then
            shSureBetsMatchMAXakt = 20
            e.Cancel = True
        Else
            FceZapisHodnotuRegCurrentUser("Software\ZalteVik", "SureBetsMatchMAX", CStr(shSureBetsMatchMAXakt))
        End If
    End Sub
    ''' <summary>
    ''' Follows the same steps as the handler above for the return minimum. Text "abc" sets
    ''' sgKoefReturnMINakt to 95 and cancels. Parseable text is stored in KoefReturnMIN under
    ''' Software\ZalteVik.
    ''' </summary>
    Private Sub txtKoefReturnMin_Validating(sender As Object, e As CancelEventArgs) Handles txtKoefReturnMin.Validating
        If boFormNaplnen = False Then Exit Sub
        If FceKoefReturnMinOK(txtKoefReturnMin.Text, sgKoefReturnMINakt) = False Then
            sgKoefReturnMINakt = 95
            e.Cancel = True
        Else
            FceZapisHodnotuRegCurrentUser("Software\ZalteVik", "KoefReturnMIN", CStr(sgKoefReturnMINakt))
        End If
    End Sub

    ''' <summary>
    ''' Opens the selected B leg in detail through SubFrmSureBets. The original A id comes from
    ''' stIdAutSureBetsSavAorig, which is set on the last A row change, and the remaining arguments
    ''' come from the current B row.
    ''' </summary>
    Private Sub DataGridViewSureBetsB_DoubleClick(sender As Object, e As EventArgs) Handles DataGridViewSureBetsB.DoubleClick
        Dim boRezimBookAkt As Boolean, lgIdAutSureBetsA As Long, stEvent_ID, stTypeKurTexA, stTypeKurTexB, stTypeKurTexC, stTypeKurTexD, st_BL_01nA, st_BL_abcd As String
        With DataGridViewSureBetsB
            If .CurrentRow Is Nothing Then Exit Sub
            ' In book mode this parses the looked-up original id, not the book id shown in grid A.
            If FceLongTryParseOK(stIdAutSureBetsSavAorig, lgIdAutSureBetsA, 0) = False Then If boVyvojProstr Then Stop
            stEvent_ID = CStr(.CurrentRow.Cells("COLstEvent_IDb").Value)
            stTypeKurTexA = CStr(.CurrentRow.Cells("COLstTypKurTexA").Value)
            stTypeKurTexB = CStr(.CurrentRow.Cells("COLstTypKurTexB").Value)
            stTypeKurTexC = CStr(.CurrentRow.Cells("COLstTypKurTexC").Value)
            stTypeKurTexD = CStr(.CurrentRow.Cells("COLstTypKurTexD").Value)
            st_BL_01nA = CStr(.CurrentRow.Cells("COLst_BL_01nA").Value)
            st_BL_abcd = CStr(.CurrentRow.Cells("COLst_BL_abcd").Value)
            ' Recomputes the mode test at click time, so the detail view follows the current
            ' boRezim_1BOOK and stSaka4_1BOOK values rather than those in force when B was filled.
            boRezimBookAkt = boRezim_1BOOK And Replace(stSaka4_1BOOK, "?", "") <> ""
            SubFrmSureBets(boRezimBookAkt, stSaka4_1BOOK, lgIdAutSureBetsA, stEvent_ID, stTypeKurTexA, stTypeKurTexB, stTypeKurTexC, stTypeKurTexD, st_BL_abcd)
        End With
    End Sub

End Class
