Namespace ZalteVikSQLiDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ValuBets1BookTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Global.System.Data.SQLite.SQLiteConnection
        
        Private _transaction As Global.System.Data.SQLite.SQLiteTransaction
        
        Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ValuBets1Book"
            tableMapping.ColumnMappings.Add("idAut", "idAut")
            tableMapping.ColumnMappings.Add("stEvent_ID", "stEvent_ID")
            tableMapping.ColumnMappings.Add("idAut_ListMatch", "idAut_ListMatch")
            tableMapping.ColumnMappings.Add("daDateTimeMatchGMT", "daDateTimeMatchGMT")
            tableMapping.ColumnMappings.Add("daDateTimeMatchUser", "daDateTimeMatchUser")
            tableMapping.ColumnMappings.Add("stLeague50", "stLeague50")
            tableMapping.ColumnMappings.Add("stMatch50", "stMatch50")
            tableMapping.ColumnMappings.Add("shTypKurNum", "shTypKurNum")
            tableMapping.ColumnMappings.Add("stTypKurTex", "stTypKurTex")
            tableMapping.ColumnMappings.Add("sgKurzBook", "sgKurzBook")
            tableMapping.ColumnMappings.Add("stKurzZobr", "stKurzZobr")
            tableMapping.ColumnMappings.Add("sgProcNetWin", "sgProcNetWin")
            tableMapping.ColumnMappings.Add("stRezerva1", "stRezerva1")
            tableMapping.ColumnMappings.Add("stRezerva2", "stRezerva2")
            tableMapping.ColumnMappings.Add("stRezerva3", "stRezerva3")
            tableMapping.ColumnMappings.Add("stTypKurWAY", "stTypKurWAY")
            tableMapping.ColumnMappings.Add("stBookVyp", "stBookVyp")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ValuBets1Book] WHERE (([idAut] = @Original_idAut) AND ((@IsNull_stEv"& _ 
                "ent_ID = 1 AND [stEvent_ID] IS NULL) OR ([stEvent_ID] = @Original_stEvent_ID)) A"& _ 
                "ND ((@IsNull_idAut_ListMatch = 1 AND [idAut_ListMatch] IS NULL) OR ([idAut_ListM"& _ 
                "atch] = @Original_idAut_ListMatch)) AND ((@IsNull_daDateTimeMatchGMT = 1 AND [daD"& _ 
                "ateTimeMatchGMT] IS NULL) OR ([daDateTimeMatchGMT] = @Original_daDateTimeMatchGM"& _ 
                "T)) AND ((@IsNull_daDateTimeMatchUser = 1 AND [daDateTimeMatchUser] IS NULL) OR "& _ 
                "([daDateTimeMatchUser] = @Original_daDateTimeMatchUser)) AND ((@IsNull_stLeague5"& _ 
                "0 = 1 AND [stLeague50] IS NULL) OR ([stLeague50] = @Original_stLeague50)) AND (("& _ 
                "@IsNull_stMatch50 = 1 AND [stMatch50] IS NULL) OR ([stMatch50] = @Original_stMat"& _ 
                "ch50)) AND ((@IsNull_shTypKurNum = 1 AND [shTypKurNum] IS NULL) OR ([shTypKurNum"& _ 
                "] = @Original_shTypKurNum)) AND ((@IsNull_stTypKurTex = 1 AND [stTypKurTex] IS NU"& _ 
                "LL) OR ([stTypKurTex] = @Original_stTypKurTex)) AND ((@IsNull_sgKurzBook = 1 AND"& _ 
                " [sgKurzBook] IS NULL) OR ([sgKurzBook] = @Original_sgKurzBook)) AND ((@IsNull_s"& _ 
                "tKurzZobr = 1 AND [stKurzZobr] IS NULL) OR ([stKurzZobr] = @Original_stKurzZobr)"& _ 
                ") AND ((@IsNull_sgProcNetWin = 1 AND [sgProcNetWin] IS NULL) OR ([sgProcNetWin] "& _ 
                "= @Original_sgProcNetWin)) AND ((@IsNull_stRezerva1 = 1 AND [stRezerva1] IS NULL"& _ 
                ") OR ([stRezerva1] = @Original_stRezerva1)) AND ((@IsNull_stRezerva2 = 1 AND [st"& _ 
                "Rezerva2] IS NULL) OR ([stRezerva2] = @Original_stRezerva2)) AND ((@IsNull_stRez"& _ 
                "erva3 = 1 AND [stRezerva3] IS NULL) OR ([stRezerva3] = @Original_stRezerva3)) AN"& _ 
                "D ((@IsNull_stTypKurWAY = 1 AND [stTypKurWAY] IS NULL) OR ([stTypKurWAY] = @Orig"& _ 
                "inal_stTypKurWAY)) AND ((@IsNull_stBookVyp = 1 AND [stBookVyp] IS NULL) OR ([stB"& _ 
                "ookVyp] = @Original_stBookVyp)))"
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
            param.DbType = Global.System.Data.DbType.String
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
            param.ParameterName = "@IsNull_stLeague50"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stLeague50"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stLeague50"
            param.DbType = Global.System.Data.DbType.String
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
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stMatch50"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_shTypKurNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "shTypKurNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_shTypKurNum"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypKurTex"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stTypKurTex"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypKurTex"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stTypKurTex"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKurzBook"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgKurzBook"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKurzBook"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "sgKurzBook"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurzZobr"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurzZobr"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurzZobr"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurzZobr"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgProcNetWin"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgProcNetWin"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgProcNetWin"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgProcNetWin"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stRezerva1"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stRezerva1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stRezerva1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stRezerva1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stRezerva2"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stRezerva2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stRezerva2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stRezerva2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stRezerva3"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stRezerva3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stRezerva3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stRezerva3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypKurWAY"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stTypKurWAY"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypKurWAY"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stTypKurWAY"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stBookVyp"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stBookVyp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stBookVyp"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBookVyp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ValuBets1Book] ([stEvent_ID], [idAut_ListMatch], [daDateTimeMatchGM"& _ 
                "T], [daDateTimeMatchUser], [stLeague50], [stMatch50], [shTypKurNum], [stTypKurTe"& _ 
                "x], [sgKurzBook], [stKurzZobr], [sgProcNetWin], [stRezerva1], [stRezerva2], [stR"& _ 
                "ezerva3], [stTypKurWAY], [stBookVyp]) VALUES (@stEvent_ID, @idAut_ListMatch, @da"& _ 
                "DateTimeMatchGMT, @daDateTimeMatchUser, @stLeague50, @stMatch50, @shTypKurNum, @"& _ 
                "stTypKurTex, @sgKurzBook, @stKurzZobr, @sgProcNetWin, @stRezerva1, @stRezerva2, "& _ 
                "@stRezerva3, @stTypKurWAY, @stBookVyp)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stEvent_ID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAut_ListMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAut_ListMatch"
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
            param.ParameterName = "@stLeague50"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stLeague50"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stMatch50"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stMatch50"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shTypKurNum"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurTex"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stTypKurTex"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzBook"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "sgKurzBook"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurzZobr"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurzZobr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgProcNetWin"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgProcNetWin"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stRezerva1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stRezerva1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stRezerva2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stRezerva2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stRezerva3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stRezerva3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurWAY"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stTypKurWAY"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stBookVyp"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBookVyp"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ValuBets1Book] SET [stEvent_ID] = @stEvent_ID, [idAut_ListMatch] = @idAu"& _ 
                "t_ListMatch, [daDateTimeMatchGMT] = @daDateTimeMatchGMT, [daDateTimeMatchUser] ="& _ 
                " @daDateTimeMatchUser, [stLeague50] = @stLeague50, [stMatch50] = @stMatch50, [sh"& _ 
                "TypKurNum] = @shTypKurNum, [stTypKurTex] = @stTypKurTex, [sgKurzBook] = @sgKurzB"& _ 
                "ook, [stKurzZobr] = @stKurzZobr, [sgProcNetWin] = @sgProcNetWin, [stRezerva1] = "& _ 
                "@stRezerva1, [stRezerva2] = @stRezerva2, [stRezerva3] = @stRezerva3, [stTypKurWA"& _ 
                "Y] = @stTypKurWAY, [stBookVyp] = @stBookVyp WHERE (([idAut] = @Original_idAut) A"& _ 
                "ND ((@IsNull_stEvent_ID = 1 AND [stEvent_ID] IS NULL) OR ([stEvent_ID] = @Origin"& _ 
                "al_stEvent_ID)) AND ((@IsNull_idAut_ListMatch = 1 AND [idAut_ListMatch] IS NULL)"& _ 
                " OR ([idAut_ListMatch] = @Original_idAut_ListMatch)) AND ((@IsNull_daDateTimeMat"& _ 
                "chGMT = 1 AND [daDateTimeMatchGMT] IS NULL) OR ([daDateTimeMatchGMT] = @Original"& _ 
                "_daDateTimeMatchGMT)) AND ((@IsNull_daDateTimeMatchUser = 1 AND [daDateTimeMatch"& _ 
                "User] IS NULL) OR ([daDateTimeMatchUser] = @Original_daDateTimeMatchUser)) AND ("& _ 
                "(@IsNull_stLeague50 = 1 AND [stLeague50] IS NULL) OR ([stLeague50] = @Original_s"& _ 
                "tLeague50)) AND ((@IsNull_stMatch50 = 1 AND [stMatch50] IS NULL) OR ([stMatch50]"& _ 
                " = @Original_stMatch50)) AND ((@IsNull_shTypKurNum = 1 AND [shTypKurNum] IS NULL"& _ 
                ") OR ([shTypKurNum] = @Original_shTypKurNum)) AND ((@IsNull_stTypKurTex = 1 AND "& _ 
                "[stTypKurTex] IS NULL) OR ([stTypKurTex] = @Original_stTypKurTex)) AND ((@IsNull"& _ 
                "_sgKurzBook = 1 AND [sgKurzBook] IS NULL) OR ([sgKurzBook] = @Original_sgKurzBoo"& _ 
                "k)) AND ((@IsNull_stKurzZobr = 1 AND [stKurzZobr] IS NULL) OR ([stKurzZobr] = @O"& _ 
                "riginal_stKurzZobr)) AND ((@IsNull_sgProcNetWin = 1 AND [sgProcNetWin] IS NULL) "& _ 
                "OR ([sgProcNetWin] = @Original_sgProcNetWin)) AND ((@IsNull_stRezerva1 = 1 AND "& _ 
                "[stRezerva1] IS NULL) OR ([stRezerva1] = @Original_stRezerva1)) AND ((@IsNull_st"& _ 
                "Rezerva2 = 1 AND [stRezerva2] IS NULL) OR ([stRezerva2] = @Original_stRezerva2))"& _ 
                " AND ((@IsNull_stRezerva3 = 1 AND [stRezerva3] IS NULL) OR ([stRezerva3] = @Orig"& _ 
                "inal_stRezerva3)) AND ((@IsNull_stTypKurWAY = 1 AND [stTypKurWAY] IS NULL) OR (["& _ 
                "stTypKurWAY] = @Original_stTypKurWAY)) AND ((@IsNull_stBookVyp = 1 AND [stBookVy"& _ 
                "p] IS NULL) OR ([stBookVyp] = @Original_stBookVyp)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stEvent_ID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAut_ListMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAut_ListMatch"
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
            param.ParameterName = "@stLeague50"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stLeague50"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stMatch50"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stMatch50"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shTypKurNum"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurTex"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stTypKurTex"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzBook"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "sgKurzBook"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurzZobr"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurzZobr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgProcNetWin"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgProcNetWin"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stRezerva1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stRezerva1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stRezerva2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stRezerva2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stRezerva3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stRezerva3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurWAY"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stTypKurWAY"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stBookVyp"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBookVyp"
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
            param.DbType = Global.System.Data.DbType.String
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
            param.ParameterName = "@IsNull_stLeague50"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stLeague50"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stLeague50"
            param.DbType = Global.System.Data.DbType.String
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
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stMatch50"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_shTypKurNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "shTypKurNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_shTypKurNum"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypKurTex"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stTypKurTex"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypKurTex"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stTypKurTex"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKurzBook"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgKurzBook"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKurzBook"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "sgKurzBook"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurzZobr"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurzZobr"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurzZobr"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurzZobr"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgProcNetWin"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgProcNetWin"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgProcNetWin"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgProcNetWin"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stRezerva1"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stRezerva1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stRezerva1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stRezerva1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stRezerva2"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stRezerva2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stRezerva2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stRezerva2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stRezerva3"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stRezerva3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stRezerva3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stRezerva3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypKurWAY"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stTypKurWAY"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypKurWAY"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stTypKurWAY"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stBookVyp"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stBookVyp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stBookVyp"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBookVyp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=D:\ZalteVik\ZalteVik\_DATA\ZalteVik.DB"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(14) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT idAut, stEvent_ID, idAut_ListMatch, daDateTimeMatchGMT, daDateTimeMatchUse"& _ 
                "r, stLeague50, stMatch50, shTypKurNum, stTypKurTex, sgKurzBook, stKurzZobr, sgPro"& _ 
                "cNetWin, stRezerva1, stRezerva2, stRezerva3, stTypKurWAY, stBookVyp FROM ValuBet"& _ 
                "s1Book"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM ValuBets1Book"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT idAut, stEvent_ID, idAut_ListMatch, daDateTimeMatchGMT, daDateTimeMatchUse"& _ 
                "r, stLeague50, stMatch50, shTypKurNum, stTypKurTex, sgKurzBook, stKurzZobr, sgPro"& _ 
                "cNetWin, stRezerva1, stRezerva2, stRezerva3, stTypKurWAY, stBookVyp FROM ValuBet"& _ 
                "s1Book ORDER BY daDateTimeMatchUser, sgProcNetWin DESC"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT idAut, stEvent_ID, idAut_ListMatch, daDateTimeMatchGMT, daDateTimeMatchUse"& _ 
                "r, stLeague50, stMatch50, shTypKurNum, stTypKurTex, sgKurzBook, stKurzZobr, sgPro"& _ 
                "cNetWin, stRezerva1, stRezerva2, stRezerva3, stTypKurWAY, stBookVyp FROM ValuBet"& _ 
                "s1Book ORDER BY stLeague50,  daDateTimeMatchUser, stMatch50, sgProcNetWin DESC"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT idAut, stEvent_ID, idAut_ListMatch, daDateTimeMatchGMT, daDateTimeMatchUse"& _ 
                "r, stLeague50, stMatch50, shTypKurNum, stTypKurTex, sgKurzBook, stKurzZobr, sgPro"& _ 
                "cNetWin, stRezerva1, stRezerva2, stRezerva3, stTypKurWAY, stBookVyp FROM ValuBet"& _ 
                "s1Book ORDER BY stLeague50, daDateTimeMatchUser, stMatch50, sgKurzBook"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT idAut, stEvent_ID, idAut_ListMatch, daDateTimeMatchGMT, daDateTimeMatchUse"& _ 
                "r, stLeague50, stMatch50, shTypKurNum, stTypKurTex, sgKurzBook, stKurzZobr, sgPro"& _ 
                "cNetWin, stRezerva1, stRezerva2, stRezerva3, stTypKurWAY, stBookVyp FROM ValuBet"& _ 
                "s1Book ORDER BY stLeague50, daDateTimeMatchUser, stMatch50,  shTypKurNum, sgProc"& _ 
                "NetWin DESC"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT idAut, stEvent_ID, idAut_ListMatch, daDateTimeMatchGMT, daDateTimeMatchUse"& _ 
                "r, stLeague50, stMatch50, shTypKurNum, stTypKurTex, sgKurzBook, stKurzZobr, sgPro"& _ 
                "cNetWin, stRezerva1, stRezerva2, stRezerva3, stTypKurWAY, stBookVyp FROM ValuBet"& _ 
                "s1Book ORDER BY stLeague50, sgProcNetWin DESC, daDateTimeMatchUser"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT idAut, stEvent_ID, idAut_ListMatch, daDateTimeMatchGMT, daDateTimeMatchUse"& _ 
                "r, stLeague50, stMatch50, shTypKurNum, stTypKurTex, sgKurzBook, stKurzZobr, sgPro"& _ 
                "cNetWin, stRezerva1, stRezerva2, stRezerva3, stTypKurWAY, stBookVyp FROM ValuBet"& _ 
                "s1Book ORDER BY stLeague50, sgKurzBook,  sgProcNetWin DESC, daDateTimeMatchUser"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT idAut, stEvent_ID, idAut_ListMatch, daDateTimeMatchGMT, daDateTimeMatchUse"& _ 
                "r, stLeague50, stMatch50, shTypKurNum, stTypKurTex, sgKurzBook, stKurzZobr, sgPro"& _ 
                "cNetWin, stRezerva1, stRezerva2, stRezerva3, stTypKurWAY, stBookVyp FROM ValuBet"& _ 
                "s1Book ORDER BY stLeague50, shTypKurNum, sgProcNetWin DESC, daDateTimeMatchUser"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT idAut, stEvent_ID, idAut_ListMatch, daDateTimeMatchGMT, daDateTimeMatchUse"& _ 
                "r, stLeague50, stMatch50, shTypKurNum, stTypKurTex, stTypKurWAY, sgKurzBook, stKu"& _ 
                "rzZobr, sgProcNetWin, stBookVyp, stRezerva1, stRezerva2, stRezerva3 FROM ValuBet"& _ 
                "s1Book ORDER BY sgProcNetWin DESC, daDateTimeMatchUser"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT idAut, stEvent_ID, idAut_ListMatch, daDateTimeMatchGMT, daDateTimeMatchUse"& _ 
                "r, stLeague50, stMatch50, shTypKurNum, stTypKurTex, stTypKurWAY, sgKurzBook, stKu"& _ 
                "rzZobr, sgProcNetWin, stBookVyp, stRezerva1, stRezerva2, stRezerva3 FROM ValuBet"& _ 
                "s1Book ORDER BY sgKurzBook, sgProcNetWin DESC, daDateTimeMatchUser"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT idAut, stEvent_ID, idAut_ListMatch, daDateTimeMatchGMT, daDateTimeMatchUse"& _ 
                "r, stLeague50, stMatch50, shTypKurNum, stTypKurTex, sgKurzBook, stKurzZobr, sgPro"& _ 
                "cNetWin, stRezerva1, stRezerva2, stRezerva3, stTypKurWAY, stBookVyp FROM ValuBet"& _ 
                "s1Book ORDER BY shTypkurNum,sgProcNetWin DESC, daDateTimeMatchUser"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT idAut, stEvent_ID, idAut_ListMatch, daDateTimeMatchGMT, daDateTimeMatchUse"& _ 
                "r, stLeague50, stMatch50, shTypKurNum, stTypKurTex, sgKurzBook, stKurzZobr, sgPro"& _ 
                "cNetWin, stRezerva1, stRezerva2, stRezerva3, stTypKurWAY, stBookVyp FROM ValuBet"& _ 
                "s1Book ORDER BY stBookVyp, sgProcNetWin DESC, daDateTimeMatchUser"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT idAut, stEvent_ID, idAut_ListMatch, daDateTimeMatchGMT, daDateTimeMatchUse"& _ 
                "r, stLeague50, stMatch50, shTypKurNum, stTypKurTex, sgKurzBook, stKurzZobr, sgPro"& _ 
                "cNetWin, stRezerva1, stRezerva2, stRezerva3, stTypKurWAY, stBookVyp FROM ValuBet"& _ 
                "s1Book ORDER BY stTypKurWAY, sgProcNetWin Desc, daDateTimeMatchUser"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "INSERT INTO ValuBets1Book (stEvent_ID, idAut_ListMatch, daDateTimeMatchGMT, daDat"& _ 
                "eTimeMatchUser, stLeague50, stMatch50, shTypKurNum, stTypKurTex, stTypKurWAY, sg"& _ 
                "KurzBook, stKurzZobr, sgProcNetWin, stBookVyp ) VALUES (@stEvent_ID, @idAut_List"& _ 
                "Match, @daDateTimeMatchGMT, @daDateTimeMatchUser, @stLeague50, @stMatch50, @shTy"& _ 
                "pKurNum, @stTypKurTex, @stTypKurWAY, @sgKurzBook, @stKurzZobr, @sgProcNetWin, @s"& _ 
                "tBookVyp)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAut_ListMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAut_ListMatch"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchGMT"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUser"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stLeague50"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stLeague50"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stMatch50"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stMatch50"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shTypKurNum"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "shTypKurNum"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurTex"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stTypKurTex"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurWAY"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stTypKurWAY"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzBook"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "sgKurzBook"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurzZobr"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurzZobr"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgProcNetWin"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "sgProcNetWin"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stBookVyp"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stBookVyp"
            Me._commandCollection(14).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ZalteVikSQLiDataSet.ValuBets1BookDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FillBy_DatCasUser_ProcNetWinDesc(ByVal dataTable As ZalteVikSQLiDataSet.ValuBets1BookDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FillBy_LeagDatcasMatch_ProcNetWinDesc(ByVal dataTable As ZalteVikSQLiDataSet.ValuBets1BookDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FillBy_LeagDatcasMatch_sgKurzBook(ByVal dataTable As ZalteVikSQLiDataSet.ValuBets1BookDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FillBy_LeagDatcasMatch_shTypKurNum_ProcNetWinDesc(ByVal dataTable As ZalteVikSQLiDataSet.ValuBets1BookDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FillBy_League_ProcNetWinDesc_DatcasMatch(ByVal dataTable As ZalteVikSQLiDataSet.ValuBets1BookDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FillBy_League_sgKurzBook_ProcNetWinDesc_DatCasUser(ByVal dataTable As ZalteVikSQLiDataSet.ValuBets1BookDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FillBy_League_shTypKurNum_ProcNetWinDesc_DatCasUser(ByVal dataTable As ZalteVikSQLiDataSet.ValuBets1BookDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FillBy_ProcNetWinDesc_DatCasUser(ByVal dataTable As ZalteVikSQLiDataSet.ValuBets1BookDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FillBy_sgKurzBook_ProcNetWinDesc_DatCasUser(ByVal dataTable As ZalteVikSQLiDataSet.ValuBets1BookDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FillBy_shTypKurNum_ProcNetWinDesc_DatCasUser(ByVal dataTable As ZalteVikSQLiDataSet.ValuBets1BookDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FillBy_stBook_ProcNetWinDesc_DatCasUser(ByVal dataTable As ZalteVikSQLiDataSet.ValuBets1BookDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FillBy_stNWay_ProcNetWinDesc_DatCasUser(ByVal dataTable As ZalteVikSQLiDataSet.ValuBets1BookDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As ZalteVikSQLiDataSet.ValuBets1BookDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As ZalteVikSQLiDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "ValuBets1Book")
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
        Public Overloads Overridable Function DeleteQuery_ALL() As Integer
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
        Public Overloads Overridable Function InsertQueryYZ(ByVal stEvent_ID As String, ByVal idAut_ListMatch As Global.System.Nullable(Of Long), ByVal daDateTimeMatchGMT As Global.System.Nullable(Of Date), ByVal daDateTimeMatchUser As Global.System.Nullable(Of Date), ByVal stLeague50 As String, ByVal stMatch50 As String, ByVal shTypKurNum As Global.System.Nullable(Of Long), ByVal stTypKurTex As String, ByVal stTypKurWAY As String, ByVal sgKurzBook As String, ByVal stKurzZobr As String, ByVal sgProcNetWin As Global.System.Nullable(Of Decimal), ByVal stBookVyp As String) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(14)
            If (stEvent_ID Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stEvent_ID,String)
            End If
            If (idAut_ListMatch.HasValue = true) Then
                command.Parameters(1).Value = CType(idAut_ListMatch.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (daDateTimeMatchGMT.HasValue = true) Then
                command.Parameters(2).Value = CType(daDateTimeMatchGMT.Value,Date)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (daDateTimeMatchUser.HasValue = true) Then
                command.Parameters(3).Value = CType(daDateTimeMatchUser.Value,Date)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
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
            If (shTypKurNum.HasValue = true) Then
                command.Parameters(6).Value = CType(shTypKurNum.Value,Long)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (stTypKurTex Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(stTypKurTex,String)
            End If
            If (stTypKurWAY Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(stTypKurWAY,String)
            End If
            If (sgKurzBook Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(sgKurzBook,String)
            End If
            If (stKurzZobr Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(stKurzZobr,String)
            End If
            If (sgProcNetWin.HasValue = true) Then
                command.Parameters(11).Value = CType(sgProcNetWin.Value,Decimal)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (stBookVyp Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(stBookVyp,String)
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
    End Class
    
End Namespace
