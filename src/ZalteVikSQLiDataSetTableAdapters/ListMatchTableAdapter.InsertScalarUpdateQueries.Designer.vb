Option Strict Off
Option Explicit On

Namespace ZalteVikSQLiDataSetTableAdapters
    
    Partial Public Class ListMatchTableAdapter
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, False)> _
        Public Overridable Function InsertQuery(ByVal stEvent_ID As String, ByVal stSport3 As String, ByVal stKodSta3 As String, ByVal stKodSou5 As String, ByVal stKodWom3 As String, ByVal stCSN As String, ByVal shPrio As Global.System.Nullable(Of Long), ByVal stStates19 As String, ByVal stLeague50 As String, ByVal stSpo3Sta3Sou5Wom3 As String, ByVal daDateTimeMatchGMT As Global.System.Nullable(Of Date), ByVal daDateTimeMatchUser As Global.System.Nullable(Of Date), ByVal stMatch50 As String, ByVal reKoefReturn As Global.System.Nullable(Of Decimal), ByVal stOrder50 As String, ByVal stZkrDom5 As String, ByVal stZkrHos5 As String, ByVal inUrovSho As Global.System.Nullable(Of Long), ByVal stSour2 As String, ByVal boDownCyk As Global.System.Nullable(Of Boolean), ByVal stHosteSort20 As String, ByVal boAmeInv As Global.System.Nullable(Of Boolean)) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(11)
            If (stEvent_ID Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stEvent_ID, String)
            End If
            If (stSport3 Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(stSport3, String)
            End If
            If (stKodSta3 Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(stKodSta3, String)
            End If
            If (stKodSou5 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(stKodSou5, String)
            End If
            If (stKodWom3 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(stKodWom3, String)
            End If
            If (stCSN Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(stCSN, String)
            End If
            If (shPrio.HasValue = True) Then
                command.Parameters(6).Value = CType(shPrio.Value, Long)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (stStates19 Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(stStates19, String)
            End If
            If (stLeague50 Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(stLeague50, String)
            End If
            If (stSpo3Sta3Sou5Wom3 Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(stSpo3Sta3Sou5Wom3, String)
            End If
            If (daDateTimeMatchGMT.HasValue = True) Then
                command.Parameters(10).Value = CType(daDateTimeMatchGMT.Value, Date)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (daDateTimeMatchUser.HasValue = True) Then
                command.Parameters(11).Value = CType(daDateTimeMatchUser.Value, Date)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (stMatch50 Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(stMatch50, String)
            End If
            If (reKoefReturn.HasValue = True) Then
                command.Parameters(13).Value = CType(reKoefReturn.Value, Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (stOrder50 Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(stOrder50, String)
            End If
            If (stZkrDom5 Is Nothing) Then
                command.Parameters(15).Value = Global.System.DBNull.Value
            Else
                command.Parameters(15).Value = CType(stZkrDom5, String)
            End If
            If (stZkrHos5 Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(stZkrHos5, String)
            End If
            If (inUrovSho.HasValue = True) Then
                command.Parameters(17).Value = CType(inUrovSho.Value, Long)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (stSour2 Is Nothing) Then
                command.Parameters(18).Value = Global.System.DBNull.Value
            Else
                command.Parameters(18).Value = CType(stSour2, String)
            End If
            If (boDownCyk.HasValue = True) Then
                command.Parameters(19).Value = CType(boDownCyk.Value, Boolean)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (stHosteSort20 Is Nothing) Then
                command.Parameters(20).Value = Global.System.DBNull.Value
            Else
                command.Parameters(20).Value = CType(stHosteSort20, String)
            End If
            If (boAmeInv.HasValue = True) Then
                command.Parameters(21).Value = CType(boAmeInv.Value, Boolean)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Function ScalarQuery_IdAutWhereStEventID_EQ(ByVal stEvent_ID As String) As Global.System.Nullable(Of Long)
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(12)
            If (stEvent_ID Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stEvent_ID, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue, Long))
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Function ScalarQueryA2idAut(ByVal stSport3LIKE As String, ByVal daDateTimeMatchUserOD As Global.System.Nullable(Of Date), ByVal daDateTimeMatchUserDO As Global.System.Nullable(Of Date), ByVal stKodWom3LIKE As String, ByVal stKodSou5LIKE As String, ByVal stKodSta3LIKE As String, ByVal stZkrDom5 As String, ByVal stZkrHos5 As String) As Global.System.Nullable(Of Long)
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(13)
            If (stSport3LIKE Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stSport3LIKE, String)
            End If
            If (daDateTimeMatchUserOD.HasValue = True) Then
                command.Parameters(1).Value = CType(daDateTimeMatchUserOD.Value, Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (daDateTimeMatchUserDO.HasValue = True) Then
                command.Parameters(2).Value = CType(daDateTimeMatchUserDO.Value, Date)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (stKodWom3LIKE Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(stKodWom3LIKE, String)
            End If
            If (stKodSou5LIKE Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(stKodSou5LIKE, String)
            End If
            If (stKodSta3LIKE Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(stKodSta3LIKE, String)
            End If
            If (stZkrDom5 Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(stZkrDom5, String)
            End If
            If (stZkrHos5 Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(stZkrHos5, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue, Long))
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Function ScalarQueryB1_7idAut(ByVal stSport3 As String, ByVal daDateTimeMatchUserMIN As Global.System.Nullable(Of Date), ByVal daDateTimeMatchUserMAX As Global.System.Nullable(Of Date), ByVal stKodWom3LIKE As String, ByVal stZkrDom5 As String, ByVal stZkrHos5 As String, ByVal stKodSou5LIKE As String, ByVal stKodSta3LIKE As String) As Global.System.Nullable(Of Long)
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(14)
            If (stSport3 Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stSport3, String)
            End If
            If (daDateTimeMatchUserMIN.HasValue = True) Then
                command.Parameters(1).Value = CType(daDateTimeMatchUserMIN.Value, Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (daDateTimeMatchUserMAX.HasValue = True) Then
                command.Parameters(2).Value = CType(daDateTimeMatchUserMAX.Value, Date)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (stKodWom3LIKE Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(stKodWom3LIKE, String)
            End If
            If (stZkrDom5 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(stZkrDom5, String)
            End If
            If (stZkrHos5 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(stZkrHos5, String)
            End If
            If (stKodSou5LIKE Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(stKodSou5LIKE, String)
            End If
            If (stKodSta3LIKE Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(stKodSta3LIKE, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue, Long))
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Function ScalarQueryB3_4idAut(ByVal stSport3LIKE As String, ByVal daDateTimeMatchUserOD As Global.System.Nullable(Of Date), ByVal daDateTimeMatchUserDO As Global.System.Nullable(Of Date), ByVal stKodWom3LIKE As String, ByVal stZkrDom5LIKE As String, ByVal stZkrHos5LIKE As String, ByVal stKodSou5LIKE As String, ByVal stKodSta3LIKE As String) As Global.System.Nullable(Of Long)
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(15)
            If (stSport3LIKE Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stSport3LIKE, String)
            End If
            If (daDateTimeMatchUserOD.HasValue = True) Then
                command.Parameters(1).Value = CType(daDateTimeMatchUserOD.Value, Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (daDateTimeMatchUserDO.HasValue = True) Then
                command.Parameters(2).Value = CType(daDateTimeMatchUserDO.Value, Date)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (stKodWom3LIKE Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(stKodWom3LIKE, String)
            End If
            If (stZkrDom5LIKE Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(stZkrDom5LIKE, String)
            End If
            If (stZkrHos5LIKE Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(stZkrHos5LIKE, String)
            End If
            If (stKodSou5LIKE Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(stKodSou5LIKE, String)
            End If
            If (stKodSta3LIKE Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(stKodSta3LIKE, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue, Long))
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Function ScalarQueryC8_10idAut(ByVal stSport3LIKE As String, ByVal daDateTimeMatchUserOD As Global.System.Nullable(Of Date), ByVal daDateTimeMatchUserDO As Global.System.Nullable(Of Date), ByVal stKodWom3LIKE As String, ByVal stZkrDom5 As String, ByVal stZkrHos5 As String) As Global.System.Nullable(Of Long)
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(16)
            If (stSport3LIKE Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stSport3LIKE, String)
            End If
            If (daDateTimeMatchUserOD.HasValue = True) Then
                command.Parameters(1).Value = CType(daDateTimeMatchUserOD.Value, Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (daDateTimeMatchUserDO.HasValue = True) Then
                command.Parameters(2).Value = CType(daDateTimeMatchUserDO.Value, Date)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (stKodWom3LIKE Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(stKodWom3LIKE, String)
            End If
            If (stZkrDom5 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(stZkrDom5, String)
            End If
            If (stZkrHos5 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(stZkrHos5, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue, Long))
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Function ScalarQueryIdAutTOdaDateTimeUser(ByVal idAut As Long) As Global.System.Nullable(Of Date)
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(17)
            command.Parameters(0).Value = CType(idAut, Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Date)()
            Else
                Return New Global.System.Nullable(Of Date)(CType(returnValue, Date))
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Function ScalarQueryIdAutTOstMatch50(ByVal idAut As Long) As String
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(18)
            command.Parameters(0).Value = CType(idAut, Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue, String)
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, False)> _
        Public Overridable Function UpdateQuery_WHEREidAut(ByVal stEvent_ID As String, ByVal stSport3 As String, ByVal stKodSta3 As String, ByVal stKodSou5 As String, ByVal stKodWom3 As String, ByVal stLeague50 As String, ByVal stSpo3Sta3Sou5Wom3 As String, ByVal daDateTimeMatchGMT As Global.System.Nullable(Of Date), ByVal daDateTimeMatchUser As Global.System.Nullable(Of Date), ByVal stMatch50 As String, ByVal stZkrDom5 As String, ByVal stZkrHos5 As String, ByVal stSour2 As String, ByVal shPrio As Global.System.Nullable(Of Long), ByVal stCSN As String, ByVal stStates19 As String, ByVal stHosteSort20 As String, ByVal boAmeInv As Global.System.Nullable(Of Boolean), ByVal Original_idAut As Long) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(19)
            If (stEvent_ID Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stEvent_ID, String)
            End If
            If (stSport3 Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(stSport3, String)
            End If
            If (stKodSta3 Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(stKodSta3, String)
            End If
            If (stKodSou5 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(stKodSou5, String)
            End If
            If (stKodWom3 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(stKodWom3, String)
            End If
            If (stLeague50 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(stLeague50, String)
            End If
            If (stSpo3Sta3Sou5Wom3 Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(stSpo3Sta3Sou5Wom3, String)
            End If
            If (daDateTimeMatchGMT.HasValue = True) Then
                command.Parameters(7).Value = CType(daDateTimeMatchGMT.Value, Date)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (daDateTimeMatchUser.HasValue = True) Then
                command.Parameters(8).Value = CType(daDateTimeMatchUser.Value, Date)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (stMatch50 Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(stMatch50, String)
            End If
            If (stZkrDom5 Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(stZkrDom5, String)
            End If
            If (stZkrHos5 Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(stZkrHos5, String)
            End If
            If (stSour2 Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(stSour2, String)
            End If
            If (shPrio.HasValue = True) Then
                command.Parameters(13).Value = CType(shPrio.Value, Long)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (stCSN Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(stCSN, String)
            End If
            If (stStates19 Is Nothing) Then
                command.Parameters(15).Value = Global.System.DBNull.Value
            Else
                command.Parameters(15).Value = CType(stStates19, String)
            End If
            If (stHosteSort20 Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(stHosteSort20, String)
            End If
            If (boAmeInv.HasValue = True) Then
                command.Parameters(17).Value = CType(boAmeInv.Value, Boolean)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            command.Parameters(18).Value = CType(Original_idAut, Long)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, False)> _
        Public Overridable Function UpdateQuerySet_loPocOddsBookOrExch() As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(20)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, False)> _
        Public Overridable Function UpdateQuerySet_loPocOddsBookOrExchEQ_111() As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(21)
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Function ZZZScalarQuery_PocVet_daDateTimeGmtODDO_stSEZNdvoj(ByVal daDateTimeGmtOD As Global.System.Nullable(Of Date), ByVal daDateTimeGmtDO As Global.System.Nullable(Of Date), ByVal stSEZNdvoj As String) As Object
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(23)
            If (daDateTimeGmtOD.HasValue = True) Then
                command.Parameters(0).Value = CType(daDateTimeGmtOD.Value, Date)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (daDateTimeGmtDO.HasValue = True) Then
                command.Parameters(1).Value = CType(daDateTimeGmtDO.Value, Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            command.Parameters(2).Value = CType(stSEZNdvoj, String)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return returnValue
            End If
        End Function

    End Class

End Namespace
