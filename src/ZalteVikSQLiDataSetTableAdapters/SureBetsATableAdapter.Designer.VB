Option Strict Off
Option Explicit On

Namespace ZalteVikSQLiDataSetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SureBetsATableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As System.Data.SQLite.SQLiteConnection
        
        Private _transaction As System.Data.SQLite.SQLiteTransaction
        
        Private _commandCollection() As System.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As System.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As System.Data.SQLite.SQLiteConnection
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
                        CType(Me.CommandCollection(i),System.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As System.Data.SQLite.SQLiteTransaction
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As System.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "SureBetsA"
            tableMapping.ColumnMappings.Add("idAut", "idAut")
            tableMapping.ColumnMappings.Add("stEvent_ID", "stEvent_ID")
            tableMapping.ColumnMappings.Add("idAut_ListMatch", "idAut_ListMatch")
            tableMapping.ColumnMappings.Add("stSpo3Sta3Sou5Wom3", "stSpo3Sta3Sou5Wom3")
            tableMapping.ColumnMappings.Add("stLeague50", "stLeague50")
            tableMapping.ColumnMappings.Add("stMatch50", "stMatch50")
            tableMapping.ColumnMappings.Add("daDateTimeMatchGMT", "daDateTimeMatchGMT")
            tableMapping.ColumnMappings.Add("stTypKomb", "stTypKomb")
            tableMapping.ColumnMappings.Add("inDavkaKomb", "inDavkaKomb")
            tableMapping.ColumnMappings.Add("daDateTimeMatchUser", "daDateTimeMatchUser")
            tableMapping.ColumnMappings.Add("sgKoefReturnMAX", "sgKoefReturnMAX")
            tableMapping.ColumnMappings.Add("daDateTimeMatchVyp", "daDateTimeMatchVyp")
            tableMapping.ColumnMappings.Add("stParVyp", "stParVyp")
            tableMapping.ColumnMappings.Add("shTypKurNumZakl", "shTypKurNumZakl")
            tableMapping.ColumnMappings.Add("stTypKurTexZakl", "stTypKurTexZakl")
            tableMapping.ColumnMappings.Add("sgKoefReturnMaxN", "sgKoefReturnMaxN")
            tableMapping.ColumnMappings.Add("sgKoefReturnMax1", "sgKoefReturnMax1")
            tableMapping.ColumnMappings.Add("sgKoefReturnMax0", "sgKoefReturnMax0")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=D:\ZalteVik\ZalteVik\_DATA\ZalteVik.DB"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SQLite.SQLiteCommand(23) {}
            Me._commandCollection(0) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT idAut, stEvent_ID, idAut_ListMatch, stSpo3Sta3Sou5Wom3, stLeague50, stMatch"& _ 
                "50, daDateTimeMatchGMT, stTypKomb, inDavkaKomb, daDateTimeMatchUser, sgKoefRetur"& _ 
                "nMAX, daDateTimeMatchVyp, stParVyp, shTypKurNumZakl, stTypKurTexZakl, sgKoefRetu"& _ 
                "rnMax0, sgKoefReturnMax1, sgKoefReturnMaxN FROM SureBetsA WHERE inDavkaKomb >="& _ 
                " @DavkaOD And inDavkaKomb <= @DavkaDO "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND (daDateTimeMatchUser >= @daDatTimUserOD) ORDER"& _ 
                " BY daDateTimeMatchUser"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SQLite.SQLiteParameter = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DavkaOD"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inDavkaKomb"
            Me._commandCollection(0).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DavkaDO"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inDavkaKomb"
            Me._commandCollection(0).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDatTimUserOD"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(0).Parameters.Add(param)
            Me._commandCollection(1) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM  SureBetsA  WHERE  stEvent_ID = @Original_stEvent_ID"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stEvent_ID"
            param.DbType = System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "DELETE FROM SureBetsA WHERE daDateTimeMatchUser < @daDateTimeMatchUser"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUser"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "DELETE FROM SureBetsA WHERE daDateTimeMatchVyp < @daDateTimeMatchVyp"
            Me._commandCollection(3).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchVyp"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchVyp"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "DELETE FROM SureBetsA WHERE inDavkaKomb < @inDavkaKomb"
            Me._commandCollection(4).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inDavkaKomb"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inDavkaKomb"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "DELETE FROM SureBetsA"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   0 = (SELECT COUNT(*) FROM "& _ 
                "ListMatch"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        WHERE ListMatch.stEvent_ID = SureBetsA.stEvent_ID)"
            Me._commandCollection(5).CommandType = System.Data.CommandType.Text
            Me._commandCollection(6) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT daDateTimeMatchGMT, daDateTimeMatchUser, daDateTimeMatchVyp, idAut, idAut_"& _ 
                "ListMatch, inDavkaKomb, sgKoefReturnMAX, sgKoefReturnMax0, sgKoefReturnMax1, sgK"& _ 
                "oefReturnMaxN, shTypKurNumZakl, stEvent_ID, stLeague50, stMatch50, stParVyp, stS"& _ 
                "po3Sta3Sou5Wom3, stTypKomb, stTypKurTexZakl FROM SureBetsA WHERE (daDateTimeMatc"& _ 
                "hUser >= @daDatCasUserMIN) ORDER BY inDavkaKomb DESC, sgKoefReturnMax1 DESC"
            Me._commandCollection(6).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDatCasUserMIN"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(6).Parameters.Add(param)
            Me._commandCollection(7) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT daDateTimeMatchGMT, daDateTimeMatchUser, daDateTimeMatchVyp, idAut, idAut_"& _ 
                "ListMatch, inDavkaKomb, sgKoefReturnMAX, sgKoefReturnMax0, sgKoefReturnMax1, sgK"& _ 
                "oefReturnMaxN, shTypKurNumZakl, stEvent_ID, stLeague50, stMatch50, stParVyp, stS"& _ 
                "po3Sta3Sou5Wom3, stTypKomb, stTypKurTexZakl FROM SureBetsA WHERE (daDateTimeMatc"& _ 
                "hUser >= @daDatCasUserMIN) ORDER BY daDateTimeMatchUser"
            Me._commandCollection(7).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDatCasUserMIN"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(7).Parameters.Add(param)
            Me._commandCollection(8) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT daDateTimeMatchGMT, daDateTimeMatchUser, daDateTimeMatchVyp, idAut, idAut_"& _ 
                "ListMatch, inDavkaKomb, sgKoefReturnMAX, sgKoefReturnMax0, sgKoefReturnMax1, sgK"& _ 
                "oefReturnMaxN, shTypKurNumZakl, stEvent_ID, stLeague50, stMatch50, stParVyp, stS"& _ 
                "po3Sta3Sou5Wom3, stTypKomb, stTypKurTexZakl FROM SureBetsA WHERE (daDateTimeMatc"& _ 
                "hUser >= @daDatCasUserMIN) ORDER BY daDateTimeMatchVyp DESC"
            Me._commandCollection(8).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDatCasUserMIN"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(8).Parameters.Add(param)
            Me._commandCollection(9) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT daDateTimeMatchGMT, daDateTimeMatchUser, daDateTimeMatchVyp, idAut, idAut_"& _ 
                "ListMatch, inDavkaKomb, sgKoefReturnMAX, sgKoefReturnMax0, sgKoefReturnMax1, sgK"& _ 
                "oefReturnMaxN, shTypKurNumZakl, stEvent_ID, stLeague50, stMatch50, stParVyp, stS"& _ 
                "po3Sta3Sou5Wom3, stTypKomb, stTypKurTexZakl FROM SureBetsA WHERE (daDateTimeMatc"& _ 
                "hUser >= @daDatCasUserMIN) ORDER BY sgKoefReturnMax0 DESC"
            Me._commandCollection(9).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDatCasUserMIN"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(9).Parameters.Add(param)
            Me._commandCollection(10) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT daDateTimeMatchGMT, daDateTimeMatchUser, daDateTimeMatchVyp, idAut, idAut_"& _ 
                "ListMatch, inDavkaKomb, sgKoefReturnMAX, sgKoefReturnMax0, sgKoefReturnMax1, sgK"& _ 
                "oefReturnMaxN, shTypKurNumZakl, stEvent_ID, stLeague50, stMatch50, stParVyp, stS"& _ 
                "po3Sta3Sou5Wom3, stTypKomb, stTypKurTexZakl FROM SureBetsA WHERE (daDateTimeMatc"& _ 
                "hUser >= @daDatCasUserMIN) ORDER BY sgKoefReturnMax1 DESC"
            Me._commandCollection(10).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDatCasUserMIN"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(10).Parameters.Add(param)
            Me._commandCollection(11) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT daDateTimeMatchGMT, daDateTimeMatchUser, daDateTimeMatchVyp, idAut, idAut_"& _ 
                "ListMatch, inDavkaKomb, sgKoefReturnMAX, sgKoefReturnMax0, sgKoefReturnMax1, sgK"& _ 
                "oefReturnMaxN, shTypKurNumZakl, stEvent_ID, stLeague50, stMatch50, stParVyp, stS"& _ 
                "po3Sta3Sou5Wom3, stTypKomb, stTypKurTexZakl FROM SureBetsAbook WHERE (daDateTime"& _ 
                "MatchUser >= @daDatCasUserMIN) ORDER BY inDavkaKomb DESC, sgKoefReturnMax1 DESC"
            Me._commandCollection(11).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDatCasUserMIN"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(11).Parameters.Add(param)
            Me._commandCollection(12) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT daDateTimeMatchGMT, daDateTimeMatchUser, daDateTimeMatchVyp, idAut, idAut_"& _ 
                "ListMatch, inDavkaKomb, sgKoefReturnMAX, sgKoefReturnMax0, sgKoefReturnMax1, sgK"& _ 
                "oefReturnMaxN, shTypKurNumZakl, stEvent_ID, stLeague50, stMatch50, stParVyp, stS"& _ 
                "po3Sta3Sou5Wom3, stTypKomb, stTypKurTexZakl FROM SureBetsAbook WHERE (daDateTime"& _ 
                "MatchUser >= @daDatCasUserMIN) ORDER BY daDateTimeMatchUser"
            Me._commandCollection(12).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDatCasUserMIN"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(12).Parameters.Add(param)
            Me._commandCollection(13) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT daDateTimeMatchGMT, daDateTimeMatchUser, daDateTimeMatchVyp, idAut, idAut_"& _ 
                "ListMatch, inDavkaKomb, sgKoefReturnMAX, sgKoefReturnMax0, sgKoefReturnMax1, sgK"& _ 
                "oefReturnMaxN, shTypKurNumZakl, stEvent_ID, stLeague50, stMatch50, stParVyp, stS"& _ 
                "po3Sta3Sou5Wom3, stTypKomb, stTypKurTexZakl FROM SureBetsAbook WHERE (daDateTime"& _ 
                "MatchUser >= @daDatCasUserMIN) ORDER BY daDateTimeMatchVyp DESC"
            Me._commandCollection(13).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDatCasUserMIN"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(13).Parameters.Add(param)
            Me._commandCollection(14) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT daDateTimeMatchGMT, daDateTimeMatchUser, daDateTimeMatchVyp, idAut, idAut_"& _ 
                "ListMatch, inDavkaKomb, sgKoefReturnMAX, sgKoefReturnMax0, sgKoefReturnMax1, sgK"& _ 
                "oefReturnMaxN, shTypKurNumZakl, stEvent_ID, stLeague50, stMatch50, stParVyp, stS"& _ 
                "po3Sta3Sou5Wom3, stTypKomb, stTypKurTexZakl FROM SureBetsAbook WHERE (daDateTime"& _ 
                "MatchUser >= @daDatCasUserMIN) ORDER BY sgKoefReturnMax0 DESC"
            Me._commandCollection(14).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDatCasUserMIN"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(14).Parameters.Add(param)
            Me._commandCollection(15) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT idAut, stEvent_ID, idAut_ListMatch, stSpo3Sta3Sou5Wom3, stLeague50, stMatch"& _ 
                "50, daDateTimeMatchGMT, stTypKomb, inDavkaKomb, daDateTimeMatchUser, sgKoefRetur"& _ 
                "nMAX, daDateTimeMatchVyp, stParVyp, shTypKurNumZakl, stTypKurTexZakl, sgKoefRetu"& _ 
                "rnMax0, sgKoefReturnMax1, sgKoefReturnMaxN FROM SureBetsAbook WHERE (daDateTimeM"& _ 
                "atchUser >= @daDatCasUserMIN) ORDER BY sgKoefReturnMax1 DESC"
            Me._commandCollection(15).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDatCasUserMIN"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(15).Parameters.Add(param)
            Me._commandCollection(16) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT daDateTimeMatchGMT, daDateTimeMatchUser, daDateTimeMatchVyp, idAut, idAut_"& _ 
                "ListMatch, inDavkaKomb, sgKoefReturnMAX, sgKoefReturnMax0, sgKoefReturnMax1, sgK"& _ 
                "oefReturnMaxN, shTypKurNumZakl, stEvent_ID, stLeague50, stMatch50, stParVyp, stS"& _ 
                "po3Sta3Sou5Wom3, stTypKomb, stTypKurTexZakl FROM SureBetsA WHERE (daDateTimeMatc"& _ 
                "hGMT >= @DatCasGmtOD) AND (daDateTimeMatchGMT <= @DatCasGmtDO) ORDER BY daDateTi"& _ 
                "meMatchGMT"
            Me._commandCollection(16).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DatCasGmtOD"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._commandCollection(16).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DatCasGmtDO"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._commandCollection(16).Parameters.Add(param)
            Me._commandCollection(17) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "INSERT INTO  SureBetsA  (stEvent_ID,  idAut_ListMatch, stSpo3Sta3Sou5Wom3, stLeagu"& _ 
                "e50, stMatch50, daDateTimeMatchGMT, daDateTimeMatchUser, stTypKomb, stParVyp, in"& _ 
                "DavkaKomb, sgKoefReturnMAX, sgKoefReturnMaxN, sgKoefReturnMax1,sgKoefReturnMax0,"& _ 
                "daDateTimeMatchVyp) VALUES (@stEvent_ID, @idAut_ListMatch, @stSpo3Sta3Sou5Wom3,"& _ 
                " @stLeague50, @stMatch50, @daDateTimeMatchGMT, @daDateTimeMatchUser, @stTypKomb,"& _ 
                " @stParVyp, @inDavkaKomb, @sgKoefReturnMAX, @sgKoefReturnMaxN, @sgKoefReturnMax1"& _ 
                ", @sgKoefReturnMax0, @daDateTimeMatchVyp)"
            Me._commandCollection(17).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            Me._commandCollection(17).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAut_ListMatch"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAut_ListMatch"
            Me._commandCollection(17).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSpo3Sta3Sou5Wom3"
            param.DbType = System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSpo3Sta3Sou5Wom3"
            Me._commandCollection(17).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stLeague50"
            param.DbType = System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stLeague50"
            Me._commandCollection(17).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stMatch50"
            param.DbType = System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stMatch50"
            Me._commandCollection(17).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchGMT"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._commandCollection(17).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUser"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(17).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKomb"
            param.DbType = System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stTypKomb"
            Me._commandCollection(17).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stParVyp"
            param.DbType = System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stParVyp"
            Me._commandCollection(17).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inDavkaKomb"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inDavkaKomb"
            Me._commandCollection(17).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMAX"
            param.DbType = System.Data.DbType.[Decimal]
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKoefReturnMAX"
            Me._commandCollection(17).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMaxN"
            param.DbType = System.Data.DbType.[Decimal]
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKoefReturnMaxN"
            Me._commandCollection(17).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMax1"
            param.DbType = System.Data.DbType.[Decimal]
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKoefReturnMax1"
            Me._commandCollection(17).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMax0"
            param.DbType = System.Data.DbType.[Decimal]
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKoefReturnMax0"
            Me._commandCollection(17).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchVyp"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchVyp"
            Me._commandCollection(17).Parameters.Add(param)
            Me._commandCollection(18) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT MAX(idAut) FROM SureBetsA"
            Me._commandCollection(18).CommandType = System.Data.CommandType.Text
            Me._commandCollection(19) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT MAX(inDavkaKomb) FROM SureBetsA"
            Me._commandCollection(19).CommandType = System.Data.CommandType.Text
            Me._commandCollection(20) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "UPDATE SureBetsA SET sgKoefReturnMAX = @sgKoefReturnMAX, sgKoefReturnMaxN = @sgKo"& _ 
                "efReturnMaxN, sgKoefReturnMax1 = @sgKoefReturnMax1, sgKoefReturnMax0 = @sgKoefRe"& _ 
                "turnMax0 WHERE stEvent_ID = @Original_StEvent_ID"
            Me._commandCollection(20).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMAX"
            param.DbType = System.Data.DbType.[Decimal]
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKoefReturnMAX"
            Me._commandCollection(20).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMaxN"
            param.DbType = System.Data.DbType.[Decimal]
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKoefReturnMaxN"
            Me._commandCollection(20).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMax1"
            param.DbType = System.Data.DbType.[Decimal]
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKoefReturnMax1"
            Me._commandCollection(20).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturnMax0"
            param.DbType = System.Data.DbType.[Decimal]
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKoefReturnMax0"
            Me._commandCollection(20).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_StEvent_ID"
            param.DbType = System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(20).Parameters.Add(param)
            Me._commandCollection(21) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "UPDATE SureBetsA SET stTypKomb = @stTypKomb WHERE  stEvent_ID = @Original_StEvent"& _ 
                "_ID"
            Me._commandCollection(21).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKomb"
            param.DbType = System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stTypKomb"
            Me._commandCollection(21).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_StEvent_ID"
            param.DbType = System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(21).Parameters.Add(param)
            Me._commandCollection(22) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "SELECT daDateTimeMatchGMT, daDateTimeMatchUser, daDateTimeMatchVyp, idAut, idAut_"& _ 
                "ListMatch, inDavkaKomb, sgKoefReturnMAX, sgKoefReturnMax0, sgKoefReturnMax1, sgK"& _ 
                "oefReturnMaxN, shTypKurNumZakl, stEvent_ID, stLeague50, stMatch50, stParVyp, stS"& _ 
                "po3Sta3Sou5Wom3, stTypKomb, stTypKurTexZakl FROM SureBetsA WHERE (daDateTimeMatc"& _ 
                "hUser > @daDatCasUserMIN) ORDER BY daDateTimeMatchUser"
            Me._commandCollection(22).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDatCasUserMIN"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(22).Parameters.Add(param)
            Me._commandCollection(23) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(23).Connection = Me.Connection
            Me._commandCollection(23).CommandText = "SELECT daDateTimeMatchGMT, daDateTimeMatchUser, daDateTimeMatchVyp, idAut, idAut_"& _ 
                "ListMatch, inDavkaKomb, sgKoefReturnMAX, sgKoefReturnMax0, sgKoefReturnMax1, sgK"& _ 
                "oefReturnMaxN, shTypKurNumZakl, stEvent_ID, stLeague50, stMatch50, stParVyp, stS"& _ 
                "po3Sta3Sou5Wom3, stTypKomb, stTypKurTexZakl FROM SureBetsAbook ORDER BY daDateTi"& _ 
                "meMatchUser"
            Me._commandCollection(23).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillWhereCisloDavkyOdDoORDERbyDatCasMatchUser(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsADataTable, ByVal DavkaOD As Global.System.Nullable(Of Long), ByVal DavkaDO As Global.System.Nullable(Of Long), ByVal daDatTimUserOD As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (DavkaOD.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DavkaOD.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (DavkaDO.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DavkaDO.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (daDatTimUserOD.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(daDatTimUserOD.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillA_ByCisloDavkyDesc(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsADataTable, ByVal daDatCasUserMIN As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (daDatCasUserMIN.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(daDatCasUserMIN.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillA_ByDatCasMatchUserAsc(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsADataTable, ByVal daDatCasUserMIN As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (daDatCasUserMIN.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(daDatCasUserMIN.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillA_ByDatCasVypDesc(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsADataTable, ByVal daDatCasUserMIN As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (daDatCasUserMIN.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(daDatCasUserMIN.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillA_ByKoefReturnBacLayDesc(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsADataTable, ByVal daDatCasUserMIN As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (daDatCasUserMIN.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(daDatCasUserMIN.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillA_ByKoefReturnMAX1desc(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsADataTable, ByVal daDatCasUserMIN As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (daDatCasUserMIN.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(daDatCasUserMIN.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAbook_ByCisloDavkyDESC(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsADataTable, ByVal daDatCasUserMIN As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            If (daDatCasUserMIN.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(daDatCasUserMIN.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAbook_ByDatCasMatchUserAsc(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsADataTable, ByVal daDatCasUserMIN As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If (daDatCasUserMIN.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(daDatCasUserMIN.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAbook_ByDatCasVypDesc(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsADataTable, ByVal daDatCasUserMIN As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            If (daDatCasUserMIN.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(daDatCasUserMIN.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAbook_ByKoefReturnBacLayDesc(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsADataTable, ByVal daDatCasUserMIN As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            If (daDatCasUserMIN.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(daDatCasUserMIN.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAbook_ByKoefReturnMAX1desc(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsADataTable, ByVal daDatCasUserMIN As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            If (daDatCasUserMIN.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(daDatCasUserMIN.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillWhereDatCasGmtOdDoORDERbyDatCasGMT(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsADataTable, ByVal DatCasGmtOD As Global.System.Nullable(Of Date), ByVal DatCasGmtDO As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            If (DatCasGmtOD.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DatCasGmtOD.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (DatCasGmtDO.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DatCasGmtDO.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function ZZZ_FillA_ByDatCasMatchUserALLasc(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsADataTable, ByVal daDatCasUserMIN As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(22)
            If (daDatCasUserMIN.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(daDatCasUserMIN.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function ZZZ_FillAbook_ByDatCasMatchUserALLasc(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsADataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(23)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQuery_StEvent_IdEQ(ByVal Original_stEvent_ID As String) As Integer
            Dim command As System.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            If (Original_stEvent_ID Is Nothing) Then
                command.Parameters(0).Value = System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Original_stEvent_ID,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQuery_WhereDaDateTimeMatchUserLT(ByVal daDateTimeMatchUser As Global.System.Nullable(Of Date)) As Integer
            Dim command As System.Data.SQLite.SQLiteCommand = Me.CommandCollection(2)
            If (daDateTimeMatchUser.HasValue = true) Then
                command.Parameters(0).Value = CType(daDateTimeMatchUser.Value,Date)
            Else
                command.Parameters(0).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQuery_WhereDaDateTimeMatchVypLT(ByVal daDateTimeMatchVyp As Global.System.Nullable(Of Date)) As Integer
            Dim command As System.Data.SQLite.SQLiteCommand = Me.CommandCollection(3)
            If (daDateTimeMatchVyp.HasValue = true) Then
                command.Parameters(0).Value = CType(daDateTimeMatchVyp.Value,Date)
            Else
                command.Parameters(0).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQuery_WhereInDavkaKombLT(ByVal inDavkaKomb As Global.System.Nullable(Of Long)) As Integer
            Dim command As System.Data.SQLite.SQLiteCommand = Me.CommandCollection(4)
            If (inDavkaKomb.HasValue = true) Then
                command.Parameters(0).Value = CType(inDavkaKomb.Value,Long)
            Else
                command.Parameters(0).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQueryWHERE_NeexIN_ListMatch() As Integer
            Dim command As System.Data.SQLite.SQLiteCommand = Me.CommandCollection(5)
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertQuery(ByVal stEvent_ID As String, ByVal idAut_ListMatch As Global.System.Nullable(Of Long), ByVal stSpo3Sta3Sou5Wom3 As String, ByVal stLeague50 As String, ByVal stMatch50 As String, ByVal daDateTimeMatchGMT As Global.System.Nullable(Of Date), ByVal daDateTimeMatchUser As Global.System.Nullable(Of Date), ByVal stTypKomb As String, ByVal stParVyp As String, ByVal inDavkaKomb As Global.System.Nullable(Of Long), ByVal sgKoefReturnMAX As Global.System.Nullable(Of Decimal), ByVal sgKoefReturnMaxN As Global.System.Nullable(Of Decimal), ByVal sgKoefReturnMax1 As Global.System.Nullable(Of Decimal), ByVal sgKoefReturnMax0 As Global.System.Nullable(Of Decimal), ByVal daDateTimeMatchVyp As Global.System.Nullable(Of Date)) As Integer
            Dim command As System.Data.SQLite.SQLiteCommand = Me.CommandCollection(17)
            If (stEvent_ID Is Nothing) Then
                command.Parameters(0).Value = System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stEvent_ID,String)
            End If
            If (idAut_ListMatch.HasValue = true) Then
                command.Parameters(1).Value = CType(idAut_ListMatch.Value,Long)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (stSpo3Sta3Sou5Wom3 Is Nothing) Then
                command.Parameters(2).Value = System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(stSpo3Sta3Sou5Wom3,String)
            End If
            If (stLeague50 Is Nothing) Then
                command.Parameters(3).Value = System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(stLeague50,String)
            End If
            If (stMatch50 Is Nothing) Then
                command.Parameters(4).Value = System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(stMatch50,String)
            End If
            If (daDateTimeMatchGMT.HasValue = true) Then
                command.Parameters(5).Value = CType(daDateTimeMatchGMT.Value,Date)
            Else
                command.Parameters(5).Value = System.DBNull.Value
            End If
            If (daDateTimeMatchUser.HasValue = true) Then
                command.Parameters(6).Value = CType(daDateTimeMatchUser.Value,Date)
            Else
                command.Parameters(6).Value = System.DBNull.Value
            End If
            If (stTypKomb Is Nothing) Then
                command.Parameters(7).Value = System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(stTypKomb,String)
            End If
            If (stParVyp Is Nothing) Then
                command.Parameters(8).Value = System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(stParVyp,String)
            End If
            If (inDavkaKomb.HasValue = true) Then
                command.Parameters(9).Value = CType(inDavkaKomb.Value,Long)
            Else
                command.Parameters(9).Value = System.DBNull.Value
            End If
            If (sgKoefReturnMAX.HasValue = true) Then
                command.Parameters(10).Value = CType(sgKoefReturnMAX.Value,Decimal)
            Else
                command.Parameters(10).Value = System.DBNull.Value
            End If
            If (sgKoefReturnMaxN.HasValue = true) Then
                command.Parameters(11).Value = CType(sgKoefReturnMaxN.Value,Decimal)
            Else
                command.Parameters(11).Value = System.DBNull.Value
            End If
            If (sgKoefReturnMax1.HasValue = true) Then
                command.Parameters(12).Value = CType(sgKoefReturnMax1.Value,Decimal)
            Else
                command.Parameters(12).Value = System.DBNull.Value
            End If
            If (sgKoefReturnMax0.HasValue = true) Then
                command.Parameters(13).Value = CType(sgKoefReturnMax0.Value,Decimal)
            Else
                command.Parameters(13).Value = System.DBNull.Value
            End If
            If (daDateTimeMatchVyp.HasValue = true) Then
                command.Parameters(14).Value = CType(daDateTimeMatchVyp.Value,Date)
            Else
                command.Parameters(14).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ScalarQueryMAX_idAut() As Object
            Dim command As System.Data.SQLite.SQLiteCommand = Me.CommandCollection(18)
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ScalarQueryMAX_inDavkaKomb() As Object
            Dim command As System.Data.SQLite.SQLiteCommand = Me.CommandCollection(19)
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuery_Set4xKoefReturn_WhereStEventIdEQ(ByVal sgKoefReturnMAX As Global.System.Nullable(Of Decimal), ByVal sgKoefReturnMaxN As Global.System.Nullable(Of Decimal), ByVal sgKoefReturnMax1 As Global.System.Nullable(Of Decimal), ByVal sgKoefReturnMax0 As Global.System.Nullable(Of Decimal), ByVal Original_StEvent_ID As String) As Integer
            Dim command As System.Data.SQLite.SQLiteCommand = Me.CommandCollection(20)
            If (sgKoefReturnMAX.HasValue = true) Then
                command.Parameters(0).Value = CType(sgKoefReturnMAX.Value,Decimal)
            Else
                command.Parameters(0).Value = System.DBNull.Value
            End If
            If (sgKoefReturnMaxN.HasValue = true) Then
                command.Parameters(1).Value = CType(sgKoefReturnMaxN.Value,Decimal)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (sgKoefReturnMax1.HasValue = true) Then
                command.Parameters(2).Value = CType(sgKoefReturnMax1.Value,Decimal)
            Else
                command.Parameters(2).Value = System.DBNull.Value
            End If
            If (sgKoefReturnMax0.HasValue = true) Then
                command.Parameters(3).Value = CType(sgKoefReturnMax0.Value,Decimal)
            Else
                command.Parameters(3).Value = System.DBNull.Value
            End If
            If (Original_StEvent_ID Is Nothing) Then
                command.Parameters(4).Value = System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Original_StEvent_ID,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuery_SetTypKomb_WhereStEventIdEQ(ByVal stTypKomb As String, ByVal Original_StEvent_ID As String) As Integer
            Dim command As System.Data.SQLite.SQLiteCommand = Me.CommandCollection(21)
            If (stTypKomb Is Nothing) Then
                command.Parameters(0).Value = System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stTypKomb,String)
            End If
            If (Original_StEvent_ID Is Nothing) Then
                command.Parameters(1).Value = System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Original_StEvent_ID,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
