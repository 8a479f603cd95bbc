Namespace ZalteVikSQLiDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class SureBetsAbookTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter

        Private _connection As Global.System.Data.SQLite.SQLiteConnection

        Private _transaction As Global.System.Data.SQLite.SQLiteTransaction

        Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Property Connection() As Global.System.Data.SQLite.SQLiteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Property Transaction() As Global.System.Data.SQLite.SQLiteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Function Fill(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsAbookDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function Update(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsAbookDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function Update(ByVal dataSet As ZalteVikSQLiDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "SureBetsAbook")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overridable Function DeleteQueryALL() As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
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
        Public Overridable Function InsertQuery_FromSureBetsAx(ByVal stEvent_ID As String, ByVal idAut_SureBetsA As String, ByVal idAut_ListMatch As Global.System.Nullable(Of Long), ByVal stSpo3Sta3Sou5Wom3 As String, ByVal stLeague50 As String, ByVal stMatch50 As String, ByVal daDateTimeMatchGMT As Global.System.Nullable(Of Date), ByVal daDateTimeMatchUser As Global.System.Nullable(Of Date), ByVal stTypKomb As String, ByVal stParVyp As String, ByVal inDavkaKomb As Global.System.Nullable(Of Long), ByVal shTypKurNumZakl As Global.System.Nullable(Of Long), ByVal stTypKurTexZakl As String, ByVal sgKoefReturnMAX As Global.System.Nullable(Of Decimal), ByVal sgKoefReturnMaxN As Global.System.Nullable(Of Decimal), ByVal sgKoefReturnMax1 As Global.System.Nullable(Of Decimal), ByVal sgKoefReturnMax0 As Global.System.Nullable(Of Decimal), ByVal daDateTimeMatchVyp As Global.System.Nullable(Of Date)) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(2)
            If (stEvent_ID Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stEvent_ID,String)
            End If
            If (idAut_SureBetsA Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(idAut_SureBetsA,String)
            End If
            If (idAut_ListMatch.HasValue = true) Then
                command.Parameters(2).Value = CType(idAut_ListMatch.Value,Long)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (stSpo3Sta3Sou5Wom3 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(stSpo3Sta3Sou5Wom3,String)
            End If
            If (stLeague50 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(stLeague50,String)
            End If
            If (stMatch50 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(stMatch50,String)
            End If
            If (daDateTimeMatchGMT.HasValue = true) Then
                command.Parameters(6).Value = CType(daDateTimeMatchGMT.Value,Date)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (daDateTimeMatchUser.HasValue = true) Then
                command.Parameters(7).Value = CType(daDateTimeMatchUser.Value,Date)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (stTypKomb Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(stTypKomb,String)
            End If
            If (stParVyp Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(stParVyp,String)
            End If
            If (inDavkaKomb.HasValue = true) Then
                command.Parameters(10).Value = CType(inDavkaKomb.Value,Long)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (shTypKurNumZakl.HasValue = true) Then
                command.Parameters(11).Value = CType(shTypKurNumZakl.Value,Long)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (stTypKurTexZakl Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(stTypKurTexZakl,String)
            End If
            If (sgKoefReturnMAX.HasValue = true) Then
                command.Parameters(13).Value = CType(sgKoefReturnMAX.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (sgKoefReturnMaxN.HasValue = true) Then
                command.Parameters(14).Value = CType(sgKoefReturnMaxN.Value,Decimal)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (sgKoefReturnMax1.HasValue = true) Then
                command.Parameters(15).Value = CType(sgKoefReturnMax1.Value,Decimal)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (sgKoefReturnMax0.HasValue = true) Then
                command.Parameters(16).Value = CType(sgKoefReturnMax0.Value,Decimal)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (daDateTimeMatchVyp.HasValue = true) Then
                command.Parameters(17).Value = CType(daDateTimeMatchVyp.Value,Date)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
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
        Public Overridable Function ScalarQuery_IdAutSureBetsA_WHERE_idAutEQ(ByVal idAutOrig As Long) As String
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(idAutOrig,Long)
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
                Return CType(returnValue,String)
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function ScalarQueryMAX_idAut() As Object
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(4)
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
                Return returnValue
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Function UpdateQuery_Set4xKoefReturn_WhereStEventIdEQ(ByVal sgKoefReturnMAX As Global.System.Nullable(Of Decimal), ByVal sgKoefReturnMaxN As Global.System.Nullable(Of Decimal), ByVal sgKoefReturnMax1 As Global.System.Nullable(Of Decimal), ByVal sgKoefReturnMax0 As Global.System.Nullable(Of Decimal), ByVal Original_StEvent_ID As String) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(5)
            If (sgKoefReturnMAX.HasValue = true) Then
                command.Parameters(0).Value = CType(sgKoefReturnMAX.Value,Decimal)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (sgKoefReturnMaxN.HasValue = true) Then
                command.Parameters(1).Value = CType(sgKoefReturnMaxN.Value,Decimal)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (sgKoefReturnMax1.HasValue = true) Then
                command.Parameters(2).Value = CType(sgKoefReturnMax1.Value,Decimal)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (sgKoefReturnMax0.HasValue = true) Then
                command.Parameters(3).Value = CType(sgKoefReturnMax0.Value,Decimal)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Original_StEvent_ID Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Original_StEvent_ID,String)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Function UpdateQuery_SetTypKomb_WhereStEventIdEQ(ByVal stTypKomb As String, ByVal Original_StEvent_ID As String) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(6)
            If (stTypKomb Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stTypKomb,String)
            End If
            If (Original_StEvent_ID Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Original_StEvent_ID,String)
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "SureBetsAbook"
            tableMapping.ColumnMappings.Add("idAut", "idAut")
            tableMapping.ColumnMappings.Add("stEvent_ID", "stEvent_ID")
            tableMapping.ColumnMappings.Add("idAut_ListMatch", "idAut_ListMatch")
            tableMapping.ColumnMappings.Add("stSpo3Sta3Sou5Wom3", "stSpo3Sta3Sou5Wom3")
            tableMapping.ColumnMappings.Add("stLeague50", "stLeague50")
            tableMapping.ColumnMappings.Add("stMatch50", "stMatch50")
            tableMapping.ColumnMappings.Add("daDateTimeMatchGMT", "daDateTimeMatchGMT")
            tableMapping.ColumnMappings.Add("daDateTimeMatchUser", "daDateTimeMatchUser")
            tableMapping.ColumnMappings.Add("stTypKomb", "stTypKomb")
            tableMapping.ColumnMappings.Add("stParVyp", "stParVyp")
            tableMapping.ColumnMappings.Add("inDavkaKomb", "inDavkaKomb")
            tableMapping.ColumnMappings.Add("shTypKurNumZakl", "shTypKurNumZakl")
            tableMapping.ColumnMappings.Add("stTypKurTexZakl", "stTypKurTexZakl")
            tableMapping.ColumnMappings.Add("sgKoefReturnMAX", "sgKoefReturnMAX")
            tableMapping.ColumnMappings.Add("sgKoefReturnMaxN", "sgKoefReturnMaxN")
            tableMapping.ColumnMappings.Add("sgKoefReturnMax1", "sgKoefReturnMax1")
            tableMapping.ColumnMappings.Add("sgKoefReturnMax0", "sgKoefReturnMax0")
            tableMapping.ColumnMappings.Add("daDateTimeMatchVyp", "daDateTimeMatchVyp")
            tableMapping.ColumnMappings.Add("idAut_SureBetsA", "idAut_SureBetsA")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [SureBetsAbook] WHERE (([idAut] = @Original_idAut) AND ((@IsNull_stE"& _ 
                "vent_ID = 1 AND [stEvent_ID] IS NULL) OR ([stEvent_ID] = @Original_stEvent_ID)) "& _ 
                "AND ((@IsNull_idAut_ListMatch = 1 AND [idAut_ListMatch] IS NULL) OR ([idAut_List"& _ 
                "Match] = @Original_idAut_ListMatch)) AND ((@IsNull_stSpo3Sta3Sou5Wom3 = 1 AND [s"& _ 
                "tSpo3Sta3Sou5Wom3] IS NULL) OR ([stSpo3Sta3Sou5Wom3] = @Original_stSpo3Sta3Sou5W"& _ 
                "om3)) AND ((@IsNull_stLeague50 = 1 AND [stLeague50] IS NULL) OR ([stLeague50] = @"& _ 
                "Original_stLeague50)) AND ((@IsNull_stMatch50 = 1 AND [stMatch50] IS NULL) OR (["& _ 
                "stMatch50] = @Original_stMatch50)) AND ((@IsNull_daDateTimeMatchGMT = 1 AND [daDa"& _ 
                "teTimeMatchGMT] IS NULL) OR ([daDateTimeMatchGMT] = @Original_daDateTimeMatchGMT)"& _ 
                ") AND ((@IsNull_daDateTimeMatchUser = 1 AND [daDateTimeMatchUser] IS NULL) OR (["& _ 
                "daDateTimeMatchUser] = @Original_daDateTimeMatchUser)) AND ((@IsNull_stTypKomb = "& _ 
                "1 AND [stTypKomb] IS NULL) OR ([stTypKomb] = @Original_stTypKomb)) AND ((@IsNull"& _ 
                "_stParVyp = 1 AND [stParVyp] IS NULL) OR ([stParVyp] = @Original_stParVyp)) AND ("& _ 
                "(@IsNull_inDavkaKomb = 1 AND [inDavkaKomb] IS NULL) OR ([inDavkaKomb] = @Origina"& _ 
                "l_inDavkaKomb)) AND ((@IsNull_shTypKurNumZakl = 1 AND [shTypKurNumZakl] IS NULL)"& _ 
                " OR ([shTypKurNumZakl] = @Original_shTypKurNumZakl)) AND ((@IsNull_stTypKurTexZa"& _ 
                "kl = 1 AND [stTypKurTexZakl] IS NULL) OR ([stTypKurTexZakl] = @Original_stTypKurT"& _ 
                "exZakl)) AND ((@IsNull_sgKoefReturnMAX = 1 AND [sgKoefReturnMAX] IS NULL) OR ([s"& _ 
                "gKoefReturnMAX] = @Original_sgKoefReturnMAX)) AND ((@IsNull_sgKoefReturnMaxN = 1"& _ 
                " AND [sgKoefReturnMaxN] IS NULL) OR ([sgKoefReturnMaxN] = @Original_sgKoefReturnM"& _ 
                "axN)) AND ((@IsNull_sgKoefReturnMax1 = 1 AND [sgKoefReturnMax1] IS NULL) OR ([sg"& _ 
                "KoefReturnMax1] = @Original_sgKoefReturnMax1)) AND ((@IsNull_sgKoefReturnMax0 = "& _ 
                "1 AND [sgKoefReturnMax0] IS NULL) OR ([sgKoefReturnMax0] = @Original_sgKoefRetur"& _ 
                "nMax0)) AND ((@IsNull_daDateTimeMatchVyp = 1 AND [daDateTimeMatchVyp] IS NULL) O"& _ 
                "R ([daDateTimeMatchVyp] = @Original_daDateTimeMatchVyp)) AND ((@IsNull_idAut_Sur"& _ 
                "eBetsA = 1 AND [idAut_SureBetsA] IS NULL) OR ([idAut_SureBetsA] = @Original_idAu"& _ 
                "t_SureBetsA)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAut"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stEvent_ID"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stEvent_ID"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_idAut_ListMatch"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "idAut_ListMatch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut_ListMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAut_ListMatch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSpo3Sta3Sou5Wom3"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stSpo3Sta3Sou5Wom3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSpo3Sta3Sou5Wom3"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stSpo3Sta3Sou5Wom3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stLeague50"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stLeague50"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stLeague50"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stLeague50"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stMatch50"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stMatch50"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stMatch50"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stMatch50"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_daDateTimeMatchGMT"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "daDateTimeMatchGMT"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_daDateTimeMatchGMT"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchGMT"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_daDateTimeMatchUser"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "daDateTimeMatchUser"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_daDateTimeMatchUser"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchUser"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypKomb"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stTypKomb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypKomb"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stTypKomb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stParVyp"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stParVyp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stParVyp"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stParVyp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inDavkaKomb"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inDavkaKomb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inDavkaKomb"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inDavkaKomb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_shTypKurNumZakl"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "shTypKurNumZakl"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_shTypKurNumZakl"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumZakl"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypKurTexZakl"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stTypKurTexZakl"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypKurTexZakl"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexZakl"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKoefReturnMAX"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgKoefReturnMAX"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKoefReturnMAX"
            param.DbType = Global.System.Data.DbType.[Single]
            param.DbType = Global.System.Data.DbType.[Single]
            param.SourceColumn = "sgKoefReturnMAX"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKoefReturnMaxN"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgKoefReturnMaxN"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKoefReturnMaxN"
            param.DbType = Global.System.Data.DbType.[Single]
            param.DbType = Global.System.Data.DbType.[Single]
            param.SourceColumn = "sgKoefReturnMaxN"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKoefReturnMax1"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgKoefReturnMax1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKoefReturnMax1"
            param.DbType = Global.System.Data.DbType.[Single]
            param.DbType = Global.System.Data.DbType.[Single]
            param.SourceColumn = "sgKoefReturnMax1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKoefReturnMax0"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgKoefReturnMax0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKoefReturnMax0"
            param.DbType = Global.System.Data.DbType.[Single]
            param.DbType = Global.System.Data.DbType.[Single]
            param.SourceColumn = "sgKoefReturnMax0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_daDateTimeMatchVyp"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "daDateTimeMatchVyp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_daDateTimeMatchVyp"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchVyp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_idAut_SureBetsA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "idAut_SureBetsA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut_SureBetsA"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "idAut_SureBetsA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [SureBetsAbook] ([stEvent_ID], [idAut_ListMatch], [stSpo3Sta3Sou5Wom3"& _ 
                "], [stLeague50], [stMatch50], [daDateTimeMatchGMT], [daDateTimeMatchUser], [stTyp"& _ 
                "Komb], [stParVyp], [inDavkaKomb], [shTypKurNumZakl], [stTypKurTexZakl], [sgKoefR"& _ 
                "eturnMAX], [sgKoefReturnMaxN], [sgKoefReturnMax1], [sgKoefReturnMax0], [daDateTi"& _ 
                "meMatchVyp], [idAut_SureBetsA]) VALUES (@stEvent_ID, @idAut_ListMatch, @stSpo3St"& _ 
                "a3Sou5Wom3, @stLeague50, @stMatch50, @daDateTimeMatchGMT, @daDateTimeMatchUser, "& _ 
                "@stTypKomb, @stParVyp, @inDavkaKomb, @shTypKurNumZakl, @stTypKurTexZakl, @sgKoefR"& _ 
                "eturnMAX, @sgKoefReturnMaxN, @sgKoefReturnMax1, @sgKoefReturnMax0, @daDateTimeMat"& _ 
                "chVyp, @idAut_SureBetsA)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stEvent_ID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAut_ListMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAut_ListMatch"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSpo3Sta3Sou5Wom3"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stSpo3Sta3Sou5Wom3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stLeague50"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stLeague50"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stMatch50"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stMatch50"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchGMT"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUser"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchUser"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKomb"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stTypKomb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stParVyp"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stParVyp"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inDavkaKomb"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inDavkaKomb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shTypKurNumZakl"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumZakl"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurTexZakl"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexZakl"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMAX"
            param.DbType = Global.System.Data.DbType.[Single]
            param.DbType = Global.System.Data.DbType.[Single]
            param.SourceColumn = "sgKoefReturnMAX"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMaxN"
            param.DbType = Global.System.Data.DbType.[Single]
            param.DbType = Global.System.Data.DbType.[Single]
            param.SourceColumn = "sgKoefReturnMaxN"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMax1"
            param.DbType = Global.System.Data.DbType.[Single]
            param.DbType = Global.System.Data.DbType.[Single]
            param.SourceColumn = "sgKoefReturnMax1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMax0"
            param.DbType = Global.System.Data.DbType.[Single]
            param.DbType = Global.System.Data.DbType.[Single]
            param.SourceColumn = "sgKoefReturnMax0"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchVyp"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchVyp"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAut_SureBetsA"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "idAut_SureBetsA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [SureBetsAbook] SET [stEvent_ID] = @stEvent_ID, [idAut_ListMatch] = @idAut"& _ 
                "_ListMatch, [stSpo3Sta3Sou5Wom3] = @stSpo3Sta3Sou5Wom3, [stLeague50] = @stLeague"& _ 
                "50, [stMatch50] = @stMatch50, [daDateTimeMatchGMT] = @daDateTimeMatchGMT, [daDate"& _ 
                "TimeMatchUser] = @daDateTimeMatchUser, [stTypKomb] = @stTypKomb, [stParVyp] = @st"& _ 
                "ParVyp, [inDavkaKomb] = @inDavkaKomb, [shTypKurNumZakl] = @shTypKurNumZakl, [stTy"& _ 
                "pKurTexZakl] = @stTypKurTexZakl, [sgKoefReturnMAX] = @sgKoefReturnMAX, [sgKoefRe"& _ 
                "turnMaxN] = @sgKoefReturnMaxN, [sgKoefReturnMax1] = @sgKoefReturnMax1, [sgKoefRet"& _ 
                "urnMax0] = @sgKoefReturnMax0, [daDateTimeMatchVyp] = @daDateTimeMatchVyp, [idAut_"& _ 
                "SureBetsA] = @idAut_SureBetsA WHERE (([idAut] = @Original_idAut) AND ((@IsNull_s"& _ 
                "tEvent_ID = 1 AND [stEvent_ID] IS NULL) OR ([stEvent_ID] = @Original_stEvent_ID)"& _ 
                ") AND ((@IsNull_idAut_ListMatch = 1 AND [idAut_ListMatch] IS NULL) OR ([idAut_Li"& _ 
                "stMatch] = @Original_idAut_ListMatch)) AND ((@IsNull_stSpo3Sta3Sou5Wom3 = 1 AND "& _ 
                "[stSpo3Sta3Sou5Wom3] IS NULL) OR ([stSpo3Sta3Sou5Wom3] = @Original_stSpo3Sta3Sou"& _ 
                "5Wom3)) AND ((@IsNull_stLeague50 = 1 AND [stLeague50] IS NULL) OR ([stLeague50] "& _ 
                "= @Original_stLeague50)) AND ((@IsNull_stMatch50 = 1 AND [stMatch50] IS NULL) OR"& _ 
                " ([stMatch50] = @Original_stMatch50)) AND ((@IsNull_daDateTimeMatchGMT = 1 AND [d"& _ 
                "aDateTimeMatchGMT] IS NULL) OR ([daDateTimeMatchGMT] = @Original_daDateTimeMatch"& _ 
                "GMT)) AND ((@IsNull_daDateTimeMatchUser = 1 AND [daDateTimeMatchUser] IS NULL) O"& _ 
                "R ([daDateTimeMatchUser] = @Original_daDateTimeMatchUser)) AND ((@IsNull_stTypKo"& _ 
                "mb = 1 AND [stTypKomb] IS NULL) OR ([stTypKomb] = @Original_stTypKomb)) AND ((@I"& _ 
                "sNull_stParVyp = 1 AND [stParVyp] IS NULL) OR ([stParVyp] = @Original_stParVyp))"& _ 
                " AND ((@IsNull_inDavkaKomb = 1 AND [inDavkaKomb] IS NULL) OR ([inDavkaKomb] = @O"& _ 
                "riginal_inDavkaKomb)) AND ((@IsNull_shTypKurNumZakl = 1 AND [shTypKurNumZakl] IS"& _ 
                " NULL) OR ([shTypKurNumZakl] = @Original_shTypKurNumZakl)) AND ((@IsNull_stTypKu"& _ 
                "rTexZakl = 1 AND [stTypKurTexZakl] IS NULL) OR ([stTypKurTexZakl] = @Original_st"& _ 
                "TypKurTexZakl)) AND ((@IsNull_sgKoefReturnMAX = 1 AND [sgKoefReturnMAX] IS NULL)"& _ 
                " OR ([sgKoefReturnMAX] = @Original_sgKoefReturnMAX)) AND ((@IsNull_sgKoefReturnM"& _ 
                "axN = 1 AND [sgKoefReturnMaxN] IS NULL) OR ([sgKoefReturnMaxN] = @Original_sgKoe"& _ 
                "fReturnMaxN)) AND ((@IsNull_sgKoefReturnMax1 = 1 AND [sgKoefReturnMax1] IS NULL)"& _ 
                " OR ([sgKoefReturnMax1] = @Original_sgKoefReturnMax1)) AND ((@IsNull_sgKoefRetur"& _ 
                "nMax0 = 1 AND [sgKoefReturnMax0] IS NULL) OR ([sgKoefReturnMax0] = @Original_sgK"& _ 
                "oefReturnMax0)) AND ((@IsNull_daDateTimeMatchVyp = 1 AND [daDateTimeMatchVyp] IS"& _ 
                " NULL) OR ([daDateTimeMatchVyp] = @Original_daDateTimeMatchVyp)) AND ((@IsNull_i"& _ 
                "dAut_SureBetsA = 1 AND [idAut_SureBetsA] IS NULL) OR ([idAut_SureBetsA] = @Origi"& _ 
                "nal_idAut_SureBetsA)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stEvent_ID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAut_ListMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAut_ListMatch"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSpo3Sta3Sou5Wom3"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stSpo3Sta3Sou5Wom3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stLeague50"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stLeague50"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stMatch50"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stMatch50"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchGMT"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUser"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchUser"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKomb"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stTypKomb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stParVyp"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stParVyp"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inDavkaKomb"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inDavkaKomb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shTypKurNumZakl"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumZakl"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurTexZakl"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexZakl"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMAX"
            param.DbType = Global.System.Data.DbType.[Single]
            param.DbType = Global.System.Data.DbType.[Single]
            param.SourceColumn = "sgKoefReturnMAX"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMaxN"
            param.DbType = Global.System.Data.DbType.[Single]
            param.DbType = Global.System.Data.DbType.[Single]
            param.SourceColumn = "sgKoefReturnMaxN"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMax1"
            param.DbType = Global.System.Data.DbType.[Single]
            param.DbType = Global.System.Data.DbType.[Single]
            param.SourceColumn = "sgKoefReturnMax1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMax0"
            param.DbType = Global.System.Data.DbType.[Single]
            param.DbType = Global.System.Data.DbType.[Single]
            param.SourceColumn = "sgKoefReturnMax0"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchVyp"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchVyp"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAut_SureBetsA"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "idAut_SureBetsA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAut"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stEvent_ID"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stEvent_ID"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_idAut_ListMatch"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "idAut_ListMatch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut_ListMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAut_ListMatch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSpo3Sta3Sou5Wom3"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stSpo3Sta3Sou5Wom3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSpo3Sta3Sou5Wom3"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stSpo3Sta3Sou5Wom3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stLeague50"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stLeague50"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stLeague50"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stLeague50"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stMatch50"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stMatch50"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stMatch50"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stMatch50"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_daDateTimeMatchGMT"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "daDateTimeMatchGMT"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_daDateTimeMatchGMT"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchGMT"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_daDateTimeMatchUser"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "daDateTimeMatchUser"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_daDateTimeMatchUser"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchUser"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypKomb"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stTypKomb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypKomb"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stTypKomb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stParVyp"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stParVyp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stParVyp"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stParVyp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inDavkaKomb"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inDavkaKomb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inDavkaKomb"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inDavkaKomb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_shTypKurNumZakl"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "shTypKurNumZakl"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_shTypKurNumZakl"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumZakl"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypKurTexZakl"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stTypKurTexZakl"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypKurTexZakl"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexZakl"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKoefReturnMAX"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgKoefReturnMAX"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKoefReturnMAX"
            param.DbType = Global.System.Data.DbType.[Single]
            param.DbType = Global.System.Data.DbType.[Single]
            param.SourceColumn = "sgKoefReturnMAX"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKoefReturnMaxN"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgKoefReturnMaxN"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKoefReturnMaxN"
            param.DbType = Global.System.Data.DbType.[Single]
            param.DbType = Global.System.Data.DbType.[Single]
            param.SourceColumn = "sgKoefReturnMaxN"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKoefReturnMax1"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgKoefReturnMax1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKoefReturnMax1"
            param.DbType = Global.System.Data.DbType.[Single]
            param.DbType = Global.System.Data.DbType.[Single]
            param.SourceColumn = "sgKoefReturnMax1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKoefReturnMax0"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgKoefReturnMax0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKoefReturnMax0"
            param.DbType = Global.System.Data.DbType.[Single]
            param.DbType = Global.System.Data.DbType.[Single]
            param.SourceColumn = "sgKoefReturnMax0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_daDateTimeMatchVyp"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "daDateTimeMatchVyp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_daDateTimeMatchVyp"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchVyp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_idAut_SureBetsA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "idAut_SureBetsA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut_SureBetsA"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "idAut_SureBetsA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=D:\ZalteVik\ZalteVik\_DATA\ZalteVik.DB"
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(6) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT idAut, stEvent_ID, idAut_ListMatch, stSpo3Sta3Sou5Wom3, stLeague50, stMatc"& _ 
                "h50, daDateTimeMatchGMT, daDateTimeMatchUser, stTypKomb, stParVyp, inDavkaKomb, "& _ 
                "shTypKurNumZakl, stTypKurTexZakl, sgKoefReturnMAX, sgKoefReturnMaxN, sgKoefRetur"& _ 
                "nMax1, sgKoefReturnMax0, daDateTimeMatchVyp, idAut_SureBetsA FROM SureBetsAbook"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM SureBetsAbook"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "INSERT INTO SureBetsAbook  (stEvent_ID, idAut_SureBetsA, idAut_ListMatch, stSpo3S"& _ 
                "ta3Sou5Wom3, stLeague50, stMatch50, daDateTimeMatchGMT, daDateTimeMatchUser, stTy"& _ 
                "pKomb, stParVyp, inDavkaKomb, shTypKurNumZakl, stTypKurTexZakl, sgKoefReturnMAX,"& _ 
                " sgKoefReturnMaxN, sgKoefReturnMax1, sgKoefReturnMax0, daDateTimeMatchVyp) VALUE"& _ 
                "S (@stEvent_ID, @idAut_SureBetsA, @idAut_ListMatch, @stSpo3Sta3Sou5Wom3, @stLeag"& _ 
                "ue50, @stMatch50, @daDateTimeMatchGMT, @daDateTimeMatchUser, @stTypKomb, @stParV"& _ 
                "yp, @inDavkaKomb, @shTypKurNumZakl, @stTypKurTexZakl, @sgKoefReturnMAX, @sgKoefR"& _ 
                "eturnMaxN, @sgKoefReturnMax1, @sgKoefReturnMax0, @daDateTimeMatchVyp)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = Global.System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAut_SureBetsA"
            param.DbType = Global.System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "idAut_SureBetsA"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAut_ListMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAut_ListMatch"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSpo3Sta3Sou5Wom3"
            param.DbType = Global.System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stSpo3Sta3Sou5Wom3"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stLeague50"
            param.DbType = Global.System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stLeague50"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stMatch50"
            param.DbType = Global.System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stMatch50"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchGMT"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUser"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKomb"
            param.DbType = Global.System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stTypKomb"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stParVyp"
            param.DbType = Global.System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stParVyp"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inDavkaKomb"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inDavkaKomb"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shTypKurNumZakl"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "shTypKurNumZakl"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurTexZakl"
            param.DbType = Global.System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stTypKurTexZakl"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMAX"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.DbType = Global.System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKoefReturnMAX"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMaxN"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.DbType = Global.System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKoefReturnMaxN"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMax1"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.DbType = Global.System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKoefReturnMax1"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMax0"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.DbType = Global.System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKoefReturnMax0"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchVyp"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchVyp"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT idAut_SureBetsA FROM SureBetsAbook WHERE idAut = @idAutOrig"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAutOrig"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAut"
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT MAX(idAut) FROM SureBetsAbook"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "UPDATE SureBetsAbook SET sgKoefReturnMAX = @sgKoefReturnMAX, sgKoefReturnMaxN = @"& _ 
                "sgKoefReturnMaxN, sgKoefReturnMax1 = @sgKoefReturnMax1, sgKoefReturnMax0 = @sgKo"& _ 
                "efReturnMax0 WHERE stEvent_ID = @Original_StEvent_ID"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMAX"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.DbType = Global.System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKoefReturnMAX"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMaxN"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.DbType = Global.System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKoefReturnMaxN"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMax1"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.DbType = Global.System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKoefReturnMax1"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMax0"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.DbType = Global.System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKoefReturnMax0"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_StEvent_ID"
            param.DbType = Global.System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(5).Parameters.Add(param)
            Me._commandCollection(6) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "UPDATE SureBetsAbook SET stTypKomb = @stTypKomb WHERE  stEvent_ID = @Original_StEvent"& _ 
                "_ID"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKomb"
            param.DbType = Global.System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stTypKomb"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_StEvent_ID"
            param.DbType = Global.System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(6).Parameters.Add(param)
        End Sub
    End Class

End Namespace
