Option Strict Off
Option Explicit On

Namespace ZalteVikSQLiDataSetTableAdapters

    Partial Public Class ListMatchTableAdapter
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As ZalteVikSQLiDataSet.ListMatchDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, False)> _
        Public Overloads Overridable Function DeleteQuery_idAutEQ_OR_daDateTimeMatchUserLT(ByVal Original_idAut As Long, ByVal daDateTimeMatchUserMIN As Global.System.Nullable(Of Date)) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(Original_idAut, Long)
            If (daDateTimeMatchUserMIN.HasValue = True) Then
                command.Parameters(1).Value = CType(daDateTimeMatchUserMIN.Value, Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function Fill_GmtOdDoORDERBYstSpo3Sta3Sou5Wom3(ByVal dataTable As ZalteVikSQLiDataSet.ListMatchDataTable, ByVal daDatCasGMT_OD As Global.System.Nullable(Of Date), ByVal daDatCasGMT_DO As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (daDatCasGMT_OD.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(daDatCasGMT_OD.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (daDatCasGMT_DO.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(daDatCasGMT_DO.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillBy_DatCas_League(ByVal dataTable As ZalteVikSQLiDataSet.ListMatchDataTable, ByVal daDateTimeMatchUserMIN As Global.System.Nullable(Of Date), ByVal stSport3LIKE0 As String, ByVal shPrioMIN As Global.System.Nullable(Of Long), ByVal stSport3LIKE1 As String, ByVal stStates19LIKE0 As String, ByVal stStates19LIKE1 As String, ByVal stStates19LIKE2 As String, ByVal stStates19LIKE3 As String, ByVal stStates19LIKE4 As String, ByVal stStates19LIKE5 As String, ByVal stStates19LIKE6 As String, ByVal stStates19LIKE7 As String, ByVal stStates19LIKE8 As String, ByVal loPocOddsBookOrExchMIN As Global.System.Nullable(Of Decimal)) As Integer
            Return Me.FillBy_RegSta(Me.CommandCollection(3), dataTable, daDateTimeMatchUserMIN, stSport3LIKE0, shPrioMIN, stSport3LIKE1, stStates19LIKE0, stStates19LIKE1, stStates19LIKE2, stStates19LIKE3, stStates19LIKE4, stStates19LIKE5, stStates19LIKE6, stStates19LIKE7, stStates19LIKE8, loPocOddsBookOrExchMIN)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillBy_Hoste_DatCas(ByVal dataTable As ZalteVikSQLiDataSet.ListMatchDataTable, ByVal daDateTimeMatchUserMIN As Global.System.Nullable(Of Date), ByVal stSport3LIKE0 As String, ByVal shPrioMIN As Global.System.Nullable(Of Long), ByVal stSport3LIKE1 As String, ByVal stStates19LIKE0 As String, ByVal stStates19LIKE1 As String, ByVal stStates19LIKE2 As String, ByVal stStates19LIKE3 As String, ByVal stStates19LIKE4 As String, ByVal stStates19LIKE5 As String, ByVal stStates19LIKE6 As String, ByVal stStates19LIKE7 As String, ByVal stStates19LIKE8 As String, ByVal loPocOddsBookOrExchMIN As Global.System.Nullable(Of Decimal)) As Integer
            Return Me.FillBy_RegSta(Me.CommandCollection(4), dataTable, daDateTimeMatchUserMIN, stSport3LIKE0, shPrioMIN, stSport3LIKE1, stStates19LIKE0, stStates19LIKE1, stStates19LIKE2, stStates19LIKE3, stStates19LIKE4, stStates19LIKE5, stStates19LIKE6, stStates19LIKE7, stStates19LIKE8, loPocOddsBookOrExchMIN)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillBy_Match_DatCas(ByVal dataTable As ZalteVikSQLiDataSet.ListMatchDataTable, ByVal daDateTimeMatchUserMIN As Global.System.Nullable(Of Date), ByVal stSport3LIKE0 As String, ByVal shPrioMIN As Global.System.Nullable(Of Long), ByVal stSport3LIKE1 As String, ByVal stStates19LIKE0 As String, ByVal stStates19LIKE1 As String, ByVal stStates19LIKE2 As String, ByVal stStates19LIKE3 As String, ByVal stStates19LIKE4 As String, ByVal stStates19LIKE5 As String, ByVal stStates19LIKE6 As String, ByVal stStates19LIKE7 As String, ByVal stStates19LIKE8 As String, ByVal loPocOddsBookOrExchMIN As Global.System.Nullable(Of Decimal)) As Integer
            Return Me.FillBy_RegSta(Me.CommandCollection(6), dataTable, daDateTimeMatchUserMIN, stSport3LIKE0, shPrioMIN, stSport3LIKE1, stStates19LIKE0, stStates19LIKE1, stStates19LIKE2, stStates19LIKE3, stStates19LIKE4, stStates19LIKE5, stStates19LIKE6, stStates19LIKE7, stStates19LIKE8, loPocOddsBookOrExchMIN)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillBy_Sport_League_Datcas(ByVal dataTable As ZalteVikSQLiDataSet.ListMatchDataTable, ByVal daDateTimeMatchUserMIN As Global.System.Nullable(Of Date), ByVal stSport3LIKE0 As String, ByVal shPrioMIN As Global.System.Nullable(Of Long), ByVal stSport3LIKE1 As String, ByVal stStates19LIKE0 As String, ByVal stStates19LIKE1 As String, ByVal stStates19LIKE2 As String, ByVal stStates19LIKE3 As String, ByVal stStates19LIKE4 As String, ByVal stStates19LIKE5 As String, ByVal stStates19LIKE6 As String, ByVal stStates19LIKE7 As String, ByVal stStates19LIKE8 As String, ByVal loPocOddsBookOrExchMIN As Global.System.Nullable(Of Decimal)) As Integer
            Return Me.FillBy_RegSta(Me.CommandCollection(7), dataTable, daDateTimeMatchUserMIN, stSport3LIKE0, shPrioMIN, stSport3LIKE1, stStates19LIKE0, stStates19LIKE1, stStates19LIKE2, stStates19LIKE3, stStates19LIKE4, stStates19LIKE5, stStates19LIKE6, stStates19LIKE7, stStates19LIKE8, loPocOddsBookOrExchMIN)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillBy_idAutEQtoZkrDom_ZkrHos_GMT(ByVal dataTable As ZalteVikSQLiDataSet.ListMatchDataTable, ByVal idAut As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idAut, Long)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillByStIdentID_EQ(ByVal dataTable As ZalteVikSQLiDataSet.ListMatchDataTable, ByVal stEvent_ID As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (stEvent_ID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(stEvent_ID, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillStEventID_idAut_GmtOdDo(ByVal dataTable As ZalteVikSQLiDataSet.ListMatchDataTable, ByVal daDatCasGMT_OD As Global.System.Nullable(Of Date), ByVal daDatCasGMT_DO As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (daDatCasGMT_OD.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(daDatCasGMT_OD.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (daDatCasGMT_DO.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(daDatCasGMT_DO.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As ZalteVikSQLiDataSet.ListMatchDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        ' The four list-screen fills share the 14 parameters of C3, C4, C6 and C7; only their ORDER BY differs.
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function FillBy_RegSta(ByVal command As Global.System.Data.SQLite.SQLiteCommand, ByVal dataTable As ZalteVikSQLiDataSet.ListMatchDataTable, ByVal daDateTimeMatchUserMIN As Global.System.Nullable(Of Date), ByVal stSport3LIKE0 As String, ByVal shPrioMIN As Global.System.Nullable(Of Long), ByVal stSport3LIKE1 As String, ByVal stStates19LIKE0 As String, ByVal stStates19LIKE1 As String, ByVal stStates19LIKE2 As String, ByVal stStates19LIKE3 As String, ByVal stStates19LIKE4 As String, ByVal stStates19LIKE5 As String, ByVal stStates19LIKE6 As String, ByVal stStates19LIKE7 As String, ByVal stStates19LIKE8 As String, ByVal loPocOddsBookOrExchMIN As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = command
            If (daDateTimeMatchUserMIN.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(daDateTimeMatchUserMIN.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (stSport3LIKE0 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(stSport3LIKE0, String)
            End If
            If (shPrioMIN.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(shPrioMIN.Value, Long)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (stSport3LIKE1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(stSport3LIKE1, String)
            End If
            If (stStates19LIKE0 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(stStates19LIKE0, String)
            End If
            If (stStates19LIKE1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(stStates19LIKE1, String)
            End If
            If (stStates19LIKE2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(stStates19LIKE2, String)
            End If
            If (stStates19LIKE3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(stStates19LIKE3, String)
            End If
            If (stStates19LIKE4 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(stStates19LIKE4, String)
            End If
            If (stStates19LIKE5 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(stStates19LIKE5, String)
            End If
            If (stStates19LIKE6 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(10).Value = CType(stStates19LIKE6, String)
            End If
            If (stStates19LIKE7 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(11).Value = CType(stStates19LIKE7, String)
            End If
            If (stStates19LIKE8 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(12).Value = CType(stStates19LIKE8, String)
            End If
            If (loPocOddsBookOrExchMIN.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(13).Value = CType(loPocOddsBookOrExchMIN.Value, Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

    End Class

End Namespace
