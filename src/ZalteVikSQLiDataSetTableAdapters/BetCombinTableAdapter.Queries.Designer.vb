Namespace ZalteVikSQLiDataSetTableAdapters
    
    Partial Public Class BetCombinTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ZalteVikSQLiDataSet.BetCombinDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy_Descr_MatchStart_Descr3(ByVal dataTable As ZalteVikSQLiDataSet.BetCombinDataTable, ByVal stMatchDescr As String, ByVal daMatchStart As Global.System.Nullable(Of Date), ByVal stMatchDescr3 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (stMatchDescr Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(stMatchDescr,String)
            End If
            If (daMatchStart.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(daMatchStart.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (stMatchDescr3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(stMatchDescr3,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy_IdAut(ByVal dataTable As ZalteVikSQLiDataSet.BetCombinDataTable, ByVal idAut As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idAut,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As ZalteVikSQLiDataSet.BetCombinDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As ZalteVikSQLiDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "BetCombin")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQuery_idAutEQ_OR_daDateTimeMatchUserLT(ByVal idAut As Long, ByVal daMatchStartPRED As Global.System.Nullable(Of Date)) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(idAut,Long)
            If (daMatchStartPRED.HasValue = true) Then
                command.Parameters(1).Value = CType(daMatchStartPRED.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertQueryX(ByVal idAut_ListMatch As Global.System.Nullable(Of Long), ByVal daMatchStart As Global.System.Nullable(Of Date), ByVal stLeague50 As String, ByVal stMatchDescr As String, ByVal stMatchDescr3 As String, ByVal reKoefSum As Global.System.Nullable(Of Decimal), ByVal reVkladCelk As Global.System.Nullable(Of Decimal), ByVal reKoefMax As Global.System.Nullable(Of Decimal), ByVal reKoefMin As Global.System.Nullable(Of Decimal), ByVal stSaKa5A As String, ByVal inTypKurNumZaklA As Global.System.Nullable(Of Long), ByVal inTypKurNumAktA As Global.System.Nullable(Of Long), ByVal stBacLay3AktA As String, ByVal reOddTickA As Global.System.Nullable(Of Decimal), ByVal dbAmountCurTickA As Global.System.Nullable(Of Decimal), ByVal byCheckUpDoA As Global.System.Nullable(Of Long), ByVal stCodeCurTickA As String, ByVal dbVsazVTOA As Global.System.Nullable(Of Decimal), ByVal dbPrAfVTOA As Global.System.Nullable(Of Decimal), ByVal stVyhT_VTOA As String, ByVal stVyhO_VTOA As String, ByVal stCodeCurVTOA As String, ByVal stSaKa5B As String, ByVal inTypKurNumZaklB As Global.System.Nullable(Of Long), ByVal inTypKurNumAktB As Global.System.Nullable(Of Long), ByVal stBacLay3AktB As String, ByVal reOddTickB As Global.System.Nullable(Of Decimal), ByVal dbAmountCurTickB As Global.System.Nullable(Of Decimal), ByVal byCheckUpDoB As Global.System.Nullable(Of Long), ByVal stCodeCurTickB As String, ByVal dbVsazVTOB As Global.System.Nullable(Of Decimal), ByVal dbPrAfVTOB As Global.System.Nullable(Of Decimal), ByVal stVyhT_VTOB As String, ByVal stVyhO_VTOB As String, ByVal stCodeCurVTOB As String, ByVal stSaKa5C As String, ByVal inTypKurNumZaklC As Global.System.Nullable(Of Long), ByVal inTypKurNumAktC As Global.System.Nullable(Of Long), ByVal stBacLay3AktC As String, ByVal reOddTickC As Global.System.Nullable(Of Decimal), ByVal dbAmountCurTickC As Global.System.Nullable(Of Decimal), ByVal byCheckUpDoC As Global.System.Nullable(Of Long), ByVal stCodeCurTickC As String, ByVal dbVsazVTOC As Global.System.Nullable(Of Decimal), ByVal dbPrAfVTOC As Global.System.Nullable(Of Decimal), ByVal stVyhT_VTOC As String, ByVal stVyhO_VTOC As String, ByVal stCodeCurVTOC As String, ByVal stSaKa5D As String, ByVal inTypKurNumZaklD As Global.System.Nullable(Of Long), ByVal inTypKurNumAktD As Global.System.Nullable(Of Long), ByVal stBacLay3AktD As String, ByVal reOddTickD As Global.System.Nullable(Of Decimal), ByVal dbAmountCurTickD As Global.System.Nullable(Of Decimal), ByVal byCheckUpDoD As Global.System.Nullable(Of Long), ByVal stCodeCurTickD As String, ByVal dbVsazVTOD As Global.System.Nullable(Of Decimal), ByVal dbPrAfVTOD As Global.System.Nullable(Of Decimal), ByVal stVyhT_VTOD As String, ByVal stVyhO_VTOD As String, ByVal stCodeCurVTOD As String, ByVal idAutMatch As Global.System.Nullable(Of Long), ByVal inTipVyhratJenVklad_03 As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(4)
            If (idAut_ListMatch.HasValue = true) Then
                command.Parameters(0).Value = CType(idAut_ListMatch.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (daMatchStart.HasValue = true) Then
                command.Parameters(1).Value = CType(daMatchStart.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (stLeague50 Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(stLeague50,String)
            End If
            If (stMatchDescr Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(stMatchDescr,String)
            End If
            If (stMatchDescr3 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(stMatchDescr3,String)
            End If
            If (reKoefSum.HasValue = true) Then
                command.Parameters(5).Value = CType(reKoefSum.Value,Decimal)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (reVkladCelk.HasValue = true) Then
                command.Parameters(6).Value = CType(reVkladCelk.Value,Decimal)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (reKoefMax.HasValue = true) Then
                command.Parameters(7).Value = CType(reKoefMax.Value,Decimal)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (reKoefMin.HasValue = true) Then
                command.Parameters(8).Value = CType(reKoefMin.Value,Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (stSaKa5A Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(stSaKa5A,String)
            End If
            If (inTypKurNumZaklA.HasValue = true) Then
                command.Parameters(10).Value = CType(inTypKurNumZaklA.Value,Long)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (inTypKurNumAktA.HasValue = true) Then
                command.Parameters(11).Value = CType(inTypKurNumAktA.Value,Long)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (stBacLay3AktA Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(stBacLay3AktA,String)
            End If
            If (reOddTickA.HasValue = true) Then
                command.Parameters(13).Value = CType(reOddTickA.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (dbAmountCurTickA.HasValue = true) Then
                command.Parameters(14).Value = CType(dbAmountCurTickA.Value,Decimal)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (byCheckUpDoA.HasValue = true) Then
                command.Parameters(15).Value = CType(byCheckUpDoA.Value,Long)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (stCodeCurTickA Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(stCodeCurTickA,String)
            End If
            If (dbVsazVTOA.HasValue = true) Then
                command.Parameters(17).Value = CType(dbVsazVTOA.Value,Decimal)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (dbPrAfVTOA.HasValue = true) Then
                command.Parameters(18).Value = CType(dbPrAfVTOA.Value,Decimal)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (stVyhT_VTOA Is Nothing) Then
                command.Parameters(19).Value = Global.System.DBNull.Value
            Else
                command.Parameters(19).Value = CType(stVyhT_VTOA,String)
            End If
            If (stVyhO_VTOA Is Nothing) Then
                command.Parameters(20).Value = Global.System.DBNull.Value
            Else
                command.Parameters(20).Value = CType(stVyhO_VTOA,String)
            End If
            If (stCodeCurVTOA Is Nothing) Then
                command.Parameters(21).Value = Global.System.DBNull.Value
            Else
                command.Parameters(21).Value = CType(stCodeCurVTOA,String)
            End If
            If (stSaKa5B Is Nothing) Then
                command.Parameters(22).Value = Global.System.DBNull.Value
            Else
                command.Parameters(22).Value = CType(stSaKa5B,String)
            End If
            If (inTypKurNumZaklB.HasValue = true) Then
                command.Parameters(23).Value = CType(inTypKurNumZaklB.Value,Long)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (inTypKurNumAktB.HasValue = true) Then
                command.Parameters(24).Value = CType(inTypKurNumAktB.Value,Long)
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (stBacLay3AktB Is Nothing) Then
                command.Parameters(25).Value = Global.System.DBNull.Value
            Else
                command.Parameters(25).Value = CType(stBacLay3AktB,String)
            End If
            If (reOddTickB.HasValue = true) Then
                command.Parameters(26).Value = CType(reOddTickB.Value,Decimal)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (dbAmountCurTickB.HasValue = true) Then
                command.Parameters(27).Value = CType(dbAmountCurTickB.Value,Decimal)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (byCheckUpDoB.HasValue = true) Then
                command.Parameters(28).Value = CType(byCheckUpDoB.Value,Long)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (stCodeCurTickB Is Nothing) Then
                command.Parameters(29).Value = Global.System.DBNull.Value
            Else
                command.Parameters(29).Value = CType(stCodeCurTickB,String)
            End If
            If (dbVsazVTOB.HasValue = true) Then
                command.Parameters(30).Value = CType(dbVsazVTOB.Value,Decimal)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (dbPrAfVTOB.HasValue = true) Then
                command.Parameters(31).Value = CType(dbPrAfVTOB.Value,Decimal)
            Else
                command.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (stVyhT_VTOB Is Nothing) Then
                command.Parameters(32).Value = Global.System.DBNull.Value
            Else
                command.Parameters(32).Value = CType(stVyhT_VTOB,String)
            End If
            If (stVyhO_VTOB Is Nothing) Then
                command.Parameters(33).Value = Global.System.DBNull.Value
            Else
                command.Parameters(33).Value = CType(stVyhO_VTOB,String)
            End If
            If (stCodeCurVTOB Is Nothing) Then
                command.Parameters(34).Value = Global.System.DBNull.Value
            Else
                command.Parameters(34).Value = CType(stCodeCurVTOB,String)
            End If
            If (stSaKa5C Is Nothing) Then
                command.Parameters(35).Value = Global.System.DBNull.Value
            Else
                command.Parameters(35).Value = CType(stSaKa5C,String)
            End If
            If (inTypKurNumZaklC.HasValue = true) Then
                command.Parameters(36).Value = CType(inTypKurNumZaklC.Value,Long)
            Else
                command.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (inTypKurNumAktC.HasValue = true) Then
                command.Parameters(37).Value = CType(inTypKurNumAktC.Value,Long)
            Else
                command.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (stBacLay3AktC Is Nothing) Then
                command.Parameters(38).Value = Global.System.DBNull.Value
            Else
                command.Parameters(38).Value = CType(stBacLay3AktC,String)
            End If
            If (reOddTickC.HasValue = true) Then
                command.Parameters(39).Value = CType(reOddTickC.Value,Decimal)
            Else
                command.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (dbAmountCurTickC.HasValue = true) Then
                command.Parameters(40).Value = CType(dbAmountCurTickC.Value,Decimal)
            Else
                command.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (byCheckUpDoC.HasValue = true) Then
                command.Parameters(41).Value = CType(byCheckUpDoC.Value,Long)
            Else
                command.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (stCodeCurTickC Is Nothing) Then
                command.Parameters(42).Value = Global.System.DBNull.Value
            Else
                command.Parameters(42).Value = CType(stCodeCurTickC,String)
            End If
            If (dbVsazVTOC.HasValue = true) Then
                command.Parameters(43).Value = CType(dbVsazVTOC.Value,Decimal)
            Else
                command.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (dbPrAfVTOC.HasValue = true) Then
                command.Parameters(44).Value = CType(dbPrAfVTOC.Value,Decimal)
            Else
                command.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (stVyhT_VTOC Is Nothing) Then
                command.Parameters(45).Value = Global.System.DBNull.Value
            Else
                command.Parameters(45).Value = CType(stVyhT_VTOC,String)
            End If
            If (stVyhO_VTOC Is Nothing) Then
                command.Parameters(46).Value = Global.System.DBNull.Value
            Else
                command.Parameters(46).Value = CType(stVyhO_VTOC,String)
            End If
            If (stCodeCurVTOC Is Nothing) Then
                command.Parameters(47).Value = Global.System.DBNull.Value
            Else
                command.Parameters(47).Value = CType(stCodeCurVTOC,String)
            End If
            If (stSaKa5D Is Nothing) Then
                command.Parameters(48).Value = Global.System.DBNull.Value
            Else
                command.Parameters(48).Value = CType(stSaKa5D,String)
            End If
            If (inTypKurNumZaklD.HasValue = true) Then
                command.Parameters(49).Value = CType(inTypKurNumZaklD.Value,Long)
            Else
                command.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (inTypKurNumAktD.HasValue = true) Then
                command.Parameters(50).Value = CType(inTypKurNumAktD.Value,Long)
            Else
                command.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (stBacLay3AktD Is Nothing) Then
                command.Parameters(51).Value = Global.System.DBNull.Value
            Else
                command.Parameters(51).Value = CType(stBacLay3AktD,String)
            End If
            If (reOddTickD.HasValue = true) Then
                command.Parameters(52).Value = CType(reOddTickD.Value,Decimal)
            Else
                command.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (dbAmountCurTickD.HasValue = true) Then
                command.Parameters(53).Value = CType(dbAmountCurTickD.Value,Decimal)
            Else
                command.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (byCheckUpDoD.HasValue = true) Then
                command.Parameters(54).Value = CType(byCheckUpDoD.Value,Long)
            Else
                command.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (stCodeCurTickD Is Nothing) Then
                command.Parameters(55).Value = Global.System.DBNull.Value
            Else
                command.Parameters(55).Value = CType(stCodeCurTickD,String)
            End If
            If (dbVsazVTOD.HasValue = true) Then
                command.Parameters(56).Value = CType(dbVsazVTOD.Value,Decimal)
            Else
                command.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (dbPrAfVTOD.HasValue = true) Then
                command.Parameters(57).Value = CType(dbPrAfVTOD.Value,Decimal)
            Else
                command.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (stVyhT_VTOD Is Nothing) Then
                command.Parameters(58).Value = Global.System.DBNull.Value
            Else
                command.Parameters(58).Value = CType(stVyhT_VTOD,String)
            End If
            If (stVyhO_VTOD Is Nothing) Then
                command.Parameters(59).Value = Global.System.DBNull.Value
            Else
                command.Parameters(59).Value = CType(stVyhO_VTOD,String)
            End If
            If (stCodeCurVTOD Is Nothing) Then
                command.Parameters(60).Value = Global.System.DBNull.Value
            Else
                command.Parameters(60).Value = CType(stCodeCurVTOD,String)
            End If
            If (idAutMatch.HasValue = true) Then
                command.Parameters(61).Value = CType(idAutMatch.Value,Long)
            Else
                command.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (inTipVyhratJenVklad_03.HasValue = true) Then
                command.Parameters(62).Value = CType(inTipVyhratJenVklad_03.Value,Long)
            Else
                command.Parameters(62).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ScalarQuery_PocetVet() As Object
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(5)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
    End Class
    
End Namespace
