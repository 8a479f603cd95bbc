Option Strict Off
Option Explicit On

Namespace ZalteVikSQLiDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ListOddsTableAdapter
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
            tableMapping.DataSetTable = "ListOdds"
            tableMapping.ColumnMappings.Add("idAut", "idAut")
            tableMapping.ColumnMappings.Add("stEvent_ID", "stEvent_ID")
            tableMapping.ColumnMappings.Add("stEvent_IDsaka", "stEvent_IDsaka")
            tableMapping.ColumnMappings.Add("stSaKa4", "stSaKa4")
            tableMapping.ColumnMappings.Add("byIdent", "byIdent")
            tableMapping.ColumnMappings.Add("stKurz01", "stKurz01")
            tableMapping.ColumnMappings.Add("stKurz02", "stKurz02")
            tableMapping.ColumnMappings.Add("stKurz03", "stKurz03")
            tableMapping.ColumnMappings.Add("stKurz04", "stKurz04")
            tableMapping.ColumnMappings.Add("stKurz05", "stKurz05")
            tableMapping.ColumnMappings.Add("stKurz06", "stKurz06")
            tableMapping.ColumnMappings.Add("stKurz07", "stKurz07")
            tableMapping.ColumnMappings.Add("stKurz08", "stKurz08")
            tableMapping.ColumnMappings.Add("stKurz09", "stKurz09")
            tableMapping.ColumnMappings.Add("stKurz10", "stKurz10")
            tableMapping.ColumnMappings.Add("stKurz11", "stKurz11")
            tableMapping.ColumnMappings.Add("stKurz12", "stKurz12")
            tableMapping.ColumnMappings.Add("stKurz13", "stKurz13")
            tableMapping.ColumnMappings.Add("stKurz14", "stKurz14")
            tableMapping.ColumnMappings.Add("stKurz15", "stKurz15")
            tableMapping.ColumnMappings.Add("stKurz16", "stKurz16")
            tableMapping.ColumnMappings.Add("stKurz17", "stKurz17")
            tableMapping.ColumnMappings.Add("stKurz18", "stKurz18")
            tableMapping.ColumnMappings.Add("daLastWri", "daLastWri")
            tableMapping.ColumnMappings.Add("boAmeInv", "boAmeInv")
            tableMapping.ColumnMappings.Add("stSour2", "stSour2")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ListOdds] WHERE (([idAut] = @Original_idAut) AND ((@IsNull_stEvent_"& _ 
                "ID = 1 AND [stEvent_ID] IS NULL) OR ([stEvent_ID] = @Original_stEvent_ID)) AND (("& _ 
                "@IsNull_stEvent_IDsaka = 1 AND [stEvent_IDsaka] IS NULL) OR ([stEvent_IDsaka] = @"& _ 
                "Original_stEvent_IDsaka)) AND ((@IsNull_stSaKa4 = 1 AND [stSaKa4] IS NULL) OR ([s"& _ 
                "tSaKa4] = @Original_stSaKa4)) AND ((@IsNull_byIdent = 1 AND [byIdent] IS NULL) OR"& _ 
                " ([byIdent] = @Original_byIdent)) AND ((@IsNull_stKurz01 = 1 AND [stKurz01] IS NU"& _ 
                "LL) OR ([stKurz01] = @Original_stKurz01)) AND ((@IsNull_stKurz02 = 1 AND [stKurz0"& _ 
                "2] IS NULL) OR ([stKurz02] = @Original_stKurz02)) AND ((@IsNull_stKurz03 = 1 AND "& _ 
                "[stKurz03] IS NULL) OR ([stKurz03] = @Original_stKurz03)) AND ((@IsNull_stKurz04 "& _ 
                "= 1 AND [stKurz04] IS NULL) OR ([stKurz04] = @Original_stKurz04)) AND ((@IsNull_s"& _ 
                "tKurz05 = 1 AND [stKurz05] IS NULL) OR ([stKurz05] = @Original_stKurz05)) AND ((@"& _ 
                "IsNull_stKurz06 = 1 AND [stKurz06] IS NULL) OR ([stKurz06] = @Original_stKurz06))"& _ 
                " AND ((@IsNull_stKurz07 = 1 AND [stKurz07] IS NULL) OR ([stKurz07] = @Original_st"& _ 
                "Kurz07)) AND ((@IsNull_stKurz08 = 1 AND [stKurz08] IS NULL) OR ([stKurz08] = @Ori"& _ 
                "ginal_stKurz08)) AND ((@IsNull_stKurz09 = 1 AND [stKurz09] IS NULL) OR ([stKurz09"& _ 
                "] = @Original_stKurz09)) AND ((@IsNull_stKurz10 = 1 AND [stKurz10] IS NULL) OR (["& _ 
                "stKurz10] = @Original_stKurz10)) AND ((@IsNull_stKurz11 = 1 AND [stKurz11] IS NUL"& _ 
                "L) OR ([stKurz11] = @Original_stKurz11)) AND ((@IsNull_stKurz12 = 1 AND [stKurz12"& _ 
                "] IS NULL) OR ([stKurz12] = @Original_stKurz12)) AND ((@IsNull_stKurz13 = 1 AND ["& _ 
                "stKurz13] IS NULL) OR ([stKurz13] = @Original_stKurz13)) AND ((@IsNull_stKurz14 ="& _ 
                " 1 AND [stKurz14] IS NULL) OR ([stKurz14] = @Original_stKurz14)) AND ((@IsNull_st"& _ 
                "Kurz15 = 1 AND [stKurz15] IS NULL) OR ([stKurz15] = @Original_stKurz15)) AND ((@I"& _ 
                "sNull_stKurz16 = 1 AND [stKurz16] IS NULL) OR ([stKurz16] = @Original_stKurz16)) "& _ 
                "AND ((@IsNull_stKurz17 = 1 AND [stKurz17] IS NULL) OR ([stKurz17] = @Original_stK"& _ 
                "urz17)) AND ((@IsNull_stKurz18 = 1 AND [stKurz18] IS NULL) OR ([stKurz18] = @Orig"& _ 
                "inal_stKurz18)) AND ((@IsNull_daLastWri = 1 AND [daLastWri] IS NULL) OR ([daLastW"& _ 
                "ri] = @Original_daLastWri)) AND ((@IsNull_boAmeInv = 1 AND [boAmeInv] IS NULL) OR"& _ 
                " ([boAmeInv] = @Original_boAmeInv)) AND ((@IsNull_stSour2 = 1 AND [stSour2] IS NU"& _ 
                "LL) OR ([stSour2] = @Original_stSour2)))"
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
            param.ParameterName = "@IsNull_stEvent_IDsaka"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stEvent_IDsaka"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stEvent_IDsaka"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stEvent_IDsaka"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSaKa4"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stSaKa4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSaKa4"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_byIdent"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "byIdent"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_byIdent"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byIdent"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz01"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz01"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz01"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz01"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz02"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz02"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz02"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz02"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz03"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz03"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz03"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz03"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz04"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz04"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz04"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz04"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz05"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz05"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz05"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz05"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz06"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz06"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz06"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz06"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz07"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz07"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz07"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz07"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz08"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz08"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz08"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz08"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz09"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz09"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz09"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz09"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz10"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz10"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz10"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz10"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz11"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz11"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz11"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz11"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz12"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz12"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz12"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz12"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz13"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz13"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz13"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz13"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz14"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz14"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz14"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz14"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz15"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz15"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz15"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz15"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz16"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz16"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz16"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz16"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz17"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz17"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz17"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz17"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz18"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz18"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz18"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz18"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_daLastWri"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "daLastWri"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_daLastWri"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daLastWri"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_boAmeInv"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "boAmeInv"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_boAmeInv"
            param.DbType = Global.System.Data.DbType.Boolean
            param.DbType = Global.System.Data.DbType.Boolean
            param.SourceColumn = "boAmeInv"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSour2"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stSour2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSour2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSour2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ListOdds] ([stEvent_ID], [stEvent_IDsaka], [stSaKa4], [byIdent], [st"& _ 
                "Kurz01], [stKurz02], [stKurz03], [stKurz04], [stKurz05], [stKurz06], [stKurz07], ["& _ 
                "stKurz08], [stKurz09], [stKurz10], [stKurz11], [stKurz12], [stKurz13], [stKurz14]"& _ 
                ", [stKurz15], [stKurz16], [stKurz17], [stKurz18], [daLastWri], [boAmeInv], [stSou"& _ 
                "r2]) VALUES (@stEvent_ID, @stEvent_IDsaka, @stSaKa4, @byIdent, @stKurz01, @stKurz"& _ 
                "02, @stKurz03, @stKurz04, @stKurz05, @stKurz06, @stKurz07, @stKurz08, @stKurz09, "& _ 
                "@stKurz10, @stKurz11, @stKurz12, @stKurz13, @stKurz14, @stKurz15, @stKurz16, @stK"& _ 
                "urz17, @stKurz18, @daLastWri, @boAmeInv, @stSour2)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stEvent_ID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_IDsaka"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stEvent_IDsaka"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSaKa4"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa4"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@byIdent"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byIdent"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz01"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz01"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz02"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz02"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz03"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz03"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz04"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz04"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz05"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz05"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz06"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz06"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz07"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz07"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz08"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz08"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz09"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz09"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz10"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz10"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz11"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz11"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz12"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz12"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz13"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz13"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz14"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz14"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz15"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz15"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz16"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz16"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz17"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz17"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz18"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz18"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daLastWri"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daLastWri"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@boAmeInv"
            param.DbType = Global.System.Data.DbType.Boolean
            param.DbType = Global.System.Data.DbType.Boolean
            param.SourceColumn = "boAmeInv"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSour2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSour2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ListOdds] SET [stEvent_ID] = @stEvent_ID, [stEvent_IDsaka] = @stEvent_IDs"& _ 
                "aka, [stSaKa4] = @stSaKa4, [byIdent] = @byIdent, [stKurz01] = @stKurz01, [stKurz0"& _ 
                "2] = @stKurz02, [stKurz03] = @stKurz03, [stKurz04] = @stKurz04, [stKurz05] = @stK"& _ 
                "urz05, [stKurz06] = @stKurz06, [stKurz07] = @stKurz07, [stKurz08] = @stKurz08, [s"& _ 
                "tKurz09] = @stKurz09, [stKurz10] = @stKurz10, [stKurz11] = @stKurz11, [stKurz12] "& _ 
                "= @stKurz12, [stKurz13] = @stKurz13, [stKurz14] = @stKurz14, [stKurz15] = @stKurz"& _ 
                "15, [stKurz16] = @stKurz16, [stKurz17] = @stKurz17, [stKurz18] = @stKurz18, [daLa"& _ 
                "stWri] = @daLastWri, [boAmeInv] = @boAmeInv, [stSour2] = @stSour2 WHERE (([idAut]"& _ 
                " = @Original_idAut) AND ((@IsNull_stEvent_ID = 1 AND [stEvent_ID] IS NULL) OR ([s"& _ 
                "tEvent_ID] = @Original_stEvent_ID)) AND ((@IsNull_stEvent_IDsaka = 1 AND [stEvent"& _ 
                "_IDsaka] IS NULL) OR ([stEvent_IDsaka] = @Original_stEvent_IDsaka)) AND ((@IsNull"& _ 
                "_stSaKa4 = 1 AND [stSaKa4] IS NULL) OR ([stSaKa4] = @Original_stSaKa4)) AND ((@Is"& _ 
                "Null_byIdent = 1 AND [byIdent] IS NULL) OR ([byIdent] = @Original_byIdent)) AND ("& _ 
                "(@IsNull_stKurz01 = 1 AND [stKurz01] IS NULL) OR ([stKurz01] = @Original_stKurz01"& _ 
                ")) AND ((@IsNull_stKurz02 = 1 AND [stKurz02] IS NULL) OR ([stKurz02] = @Original_"& _ 
                "stKurz02)) AND ((@IsNull_stKurz03 = 1 AND [stKurz03] IS NULL) OR ([stKurz03] = @O"& _ 
                "riginal_stKurz03)) AND ((@IsNull_stKurz04 = 1 AND [stKurz04] IS NULL) OR ([stKurz"& _ 
                "04] = @Original_stKurz04)) AND ((@IsNull_stKurz05 = 1 AND [stKurz05] IS NULL) OR "& _ 
                "([stKurz05] = @Original_stKurz05)) AND ((@IsNull_stKurz06 = 1 AND [stKurz06] IS N"& _ 
                "ULL) OR ([stKurz06] = @Original_stKurz06)) AND ((@IsNull_stKurz07 = 1 AND [stKurz"& _ 
                "07] IS NULL) OR ([stKurz07] = @Original_stKurz07)) AND ((@IsNull_stKurz08 = 1 AND"& _ 
                " [stKurz08] IS NULL) OR ([stKurz08] = @Original_stKurz08)) AND ((@IsNull_stKurz09"& _ 
                " = 1 AND [stKurz09] IS NULL) OR ([stKurz09] = @Original_stKurz09)) AND ((@IsNull_"& _ 
                "stKurz10 = 1 AND [stKurz10] IS NULL) OR ([stKurz10] = @Original_stKurz10)) AND (("& _ 
                "@IsNull_stKurz11 = 1 AND [stKurz11] IS NULL) OR ([stKurz11] = @Original_stKurz11)"& _ 
                ") AND ((@IsNull_stKurz12 = 1 AND [stKurz12] IS NULL) OR ([stKurz12] = @Original_s"& _ 
                "tKurz12)) AND ((@IsNull_stKurz13 = 1 AND [stKurz13] IS NULL) OR ([stKurz13] = @Or"& _ 
                "iginal_stKurz13)) AND ((@IsNull_stKurz14 = 1 AND [stKurz14] IS NULL) OR ([stKurz1"& _ 
                "4] = @Original_stKurz14)) AND ((@IsNull_stKurz15 = 1 AND [stKurz15] IS NULL) OR ("& _ 
                "[stKurz15] = @Original_stKurz15)) AND ((@IsNull_stKurz16 = 1 AND [stKurz16] IS NU"& _ 
                "LL) OR ([stKurz16] = @Original_stKurz16)) AND ((@IsNull_stKurz17 = 1 AND [stKurz1"& _ 
                "7] IS NULL) OR ([stKurz17] = @Original_stKurz17)) AND ((@IsNull_stKurz18 = 1 AND "& _ 
                "[stKurz18] IS NULL) OR ([stKurz18] = @Original_stKurz18)) AND ((@IsNull_daLastWri"& _ 
                " = 1 AND [daLastWri] IS NULL) OR ([daLastWri] = @Original_daLastWri)) AND ((@IsNu"& _ 
                "ll_boAmeInv = 1 AND [boAmeInv] IS NULL) OR ([boAmeInv] = @Original_boAmeInv)) AND"& _ 
                " ((@IsNull_stSour2 = 1 AND [stSour2] IS NULL) OR ([stSour2] = @Original_stSour2)"& _ 
                "))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stEvent_ID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_IDsaka"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stEvent_IDsaka"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSaKa4"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa4"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@byIdent"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byIdent"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz01"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz01"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz02"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz02"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz03"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz03"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz04"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz04"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz05"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz05"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz06"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz06"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz07"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz07"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz08"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz08"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz09"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz09"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz10"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz10"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz11"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz11"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz12"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz12"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz13"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz13"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz14"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz14"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz15"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz15"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz16"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz16"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz17"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz17"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz18"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz18"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daLastWri"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daLastWri"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@boAmeInv"
            param.DbType = Global.System.Data.DbType.Boolean
            param.DbType = Global.System.Data.DbType.Boolean
            param.SourceColumn = "boAmeInv"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSour2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSour2"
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
            param.ParameterName = "@IsNull_stEvent_IDsaka"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stEvent_IDsaka"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stEvent_IDsaka"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stEvent_IDsaka"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSaKa4"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stSaKa4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSaKa4"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_byIdent"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "byIdent"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_byIdent"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byIdent"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz01"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz01"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz01"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz01"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz02"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz02"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz02"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz02"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz03"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz03"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz03"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz03"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz04"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz04"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz04"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz04"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz05"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz05"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz05"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz05"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz06"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz06"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz06"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz06"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz07"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz07"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz07"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz07"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz08"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz08"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz08"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz08"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz09"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz09"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz09"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz09"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz10"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz10"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz10"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz10"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz11"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz11"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz11"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz11"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz12"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz12"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz12"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz12"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz13"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz13"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz13"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz13"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz14"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz14"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz14"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz14"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz15"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz15"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz15"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz15"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz16"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz16"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz16"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz16"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz17"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz17"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz17"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz17"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKurz18"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKurz18"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKurz18"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKurz18"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_daLastWri"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "daLastWri"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_daLastWri"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daLastWri"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_boAmeInv"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "boAmeInv"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_boAmeInv"
            param.DbType = Global.System.Data.DbType.Boolean
            param.DbType = Global.System.Data.DbType.Boolean
            param.SourceColumn = "boAmeInv"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSour2"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stSour2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSour2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSour2"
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
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(11) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT idAut, stEvent_ID, stEvent_IDsaka, stSaKa4, byIdent, stKurz01, stKurz02, s"& _ 
                "tKurz03, stKurz04, stKurz05, stKurz06, stKurz07, stKurz08, stKurz09, stKurz10, stK"& _ 
                "urz11, stKurz12, stKurz13, stKurz14, stKurz15, stKurz16, stKurz17, stKurz18, daLa"& _ 
                "stWri, boAmeInv, stSour2 FROM ListOdds"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM ListOdds WHERE stEvent_ID = @stEvent_ID And stSaKa4 = @stSaKa4 And b"& _ 
                "yIdent = @byIdent"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSaKa4"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSaKa4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@byIdent"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "byIdent"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "DELETE FROM ListOdds"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   0 = (SELECT COUNT(*) FROM ListMatch"& _ 
                 Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        WHERE ListMatch.stEvent_ID = ListOdds.stEvent_"& _ 
                "ID)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "DELETE FROM ListOdds WHERE  stEvent_ID = @Original_stEvent_ID"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stEvent_ID"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "DELETE FROM ListOdds WHERE  stEvent_ID = @Original_stEvent_ID AND stSaKa4 = @Ori"& _ 
                "ginal_stSaKa4"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stEvent_ID"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSaKa4"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSaKa4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT idAut, stEvent_ID, stEvent_IDsaka, stSaKa4, byIdent, stKurz01, stKurz02, s"& _ 
                "tKurz03, stKurz04, stKurz05, stKurz06, stKurz07, stKurz08, stKurz09, stKurz10, stK"& _ 
                "urz11, stKurz12, stKurz13, stKurz14, stKurz15, stKurz16, stKurz17, stKurz18, daLa"& _ 
                "stWri, boAmeInv, stSour2 FROM ListOdds WHERE (stEvent_ID = @stEvent_ID) ORDER BY "& _ 
                "stSaKa4"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            Me._commandCollection(5).Parameters.Add(param)
            Me._commandCollection(6) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT DISTINCT stSaKa4 FROM ListOdds, ListMatch WHERE ListMatch.stEvent_ID = Li"& _ 
                "stOdds.stEvent_ID And ListOdds.stSour2<>'IM' AND  ListOdds.stEvent_ID = @Original"& _ 
                "_stEventID And ListMatch.daDateTimeMatchUser > @timeNow"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stEventID"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@timeNow"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(6).Parameters.Add(param)
            Me._commandCollection(7) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT DISTINCT stSaKa4 FROM ListOdds WHERE stEvent_ID = @Original_stEventID"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stEventID"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            Me._commandCollection(7).Parameters.Add(param)
            Me._commandCollection(8) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT idAut, stEvent_ID, stEvent_IDsaka, stSaKa4, byIdent, stKurz01, stKurz02, s"& _ 
                "tKurz03, stKurz04, stKurz05, stKurz06, stKurz07, stKurz08, stKurz09, stKurz10, stK"& _ 
                "urz11, stKurz12, stKurz13, stKurz14, stKurz15, stKurz16, stKurz17, stKurz18, daLa"& _ 
                "stWri, boAmeInv, stSour2 FROM ListOdds WHERE (stEvent_ID = @stEvent_ID) AND (stSa"& _ 
                "Ka4 = @stSaKa4)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSaKa4"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSaKa4"
            Me._commandCollection(8).Parameters.Add(param)
            Me._commandCollection(9) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "INSERT INTO [ListOdds] ([stEvent_ID], [stEvent_IDsaka], [stSaKa4], [byIdent], [st"& _ 
                "Kurz01], [stKurz02], [stKurz03], [stKurz04], [stKurz05], [stKurz06], [stKurz07], ["& _ 
                "stKurz08], [stKurz09], [stKurz10], [stKurz11], [stKurz12], [stKurz13], [stKurz14]"& _ 
                ", [stKurz15], [stKurz16], [stKurz17], [stKurz18], [daLastWri], [boAmeInv], stSour"& _ 
                "2) VALUES (@stEvent_ID, @stEvent_IDsaka, @stSaKa4, @byIdent, @stKurz01, @stKurz02"& _ 
                ", @stKurz03, @stKurz04, @stKurz05, @stKurz06, @stKurz07, @stKurz08, @stKurz09, @s"& _ 
                "tKurz10, @stKurz11, @stKurz12, @stKurz13, @stKurz14, @stKurz15, @stKurz16, @stKur"& _ 
                "z17, @stKurz18, @daLastWri, @boAmeInv, @stSour2)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_IDsaka"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_IDsaka"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSaKa4"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSaKa4"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@byIdent"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "byIdent"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz01"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz01"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz02"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz02"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz03"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz03"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz04"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz04"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz05"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz05"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz06"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz06"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz07"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz07"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz08"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz08"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz09"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz09"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz10"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz10"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz11"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz11"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz12"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz12"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz13"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz13"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz14"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz14"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz15"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz15"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz16"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz16"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz17"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz17"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz18"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz18"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daLastWri"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daLastWri"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@boAmeInv"
            param.DbType = Global.System.Data.DbType.Boolean
            param.DbType = Global.System.Data.DbType.Boolean
            param.Size = 1
            param.SourceColumn = "boAmeInv"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSour2"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSour2"
            Me._commandCollection(9).Parameters.Add(param)
            Me._commandCollection(10) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT COUNT(*) FROM ListOdds WHERE stEvent_ID = @Original_stEvent_ID"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stEvent_ID"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            Me._commandCollection(10).Parameters.Add(param)
            Me._commandCollection(11) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "UPDATE [ListOdds] SET stKurz01 = @stKurz01, stKurz02 = @stKurz02, stKurz03 = @stK"& _ 
                "urz03, stKurz04 = @stKurz04, stKurz05 = @stKurz05, stKurz06 = @stKurz06, stKurz07"& _ 
                " = @stKurz07, stKurz08 = @stKurz08, stKurz09 = @stKurz09, stKurz10 = @stKurz10, s"& _ 
                "tKurz11 = @stKurz11, stKurz12 = @stKurz12, stKurz13 = @stKurz13, stKurz14 = @stKu"& _ 
                "rz14, stKurz15 = @stKurz15, stKurz16 = @stKurz16, stKurz17 = @stKurz17, stKurz18 "& _ 
                "= @stKurz18, daLastWri = @daLastWri, boAmeInv = @boAmeInv, stEvent_IDsaka = @stEv"& _ 
                "ent_IDsaka"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (stEvent_ID = @Original_stEvent_ID) AND  ("& _ 
                "stSaKa4 = @Original_stSaKa4)  AND (byIdent = @Original_byIdent)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz01"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz01"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz02"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz02"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz03"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz03"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz04"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz04"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz05"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz05"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz06"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz06"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz07"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz07"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz08"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz08"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz09"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz09"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz10"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz10"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz11"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz11"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz12"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz12"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz13"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz13"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz14"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz14"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz15"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz15"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz16"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz16"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz17"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz17"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKurz18"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKurz18"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daLastWri"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daLastWri"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@boAmeInv"
            param.DbType = Global.System.Data.DbType.Boolean
            param.DbType = Global.System.Data.DbType.Boolean
            param.Size = 1
            param.SourceColumn = "boAmeInv"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_IDsaka"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_IDsaka"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stEvent_ID"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSaKa4"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSaKa4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_byIdent"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "byIdent"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(11).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ZalteVikSQLiDataSet.ListOddsDataTable) As Integer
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
        Public Overloads Overridable Function FillBy_stEventID_OrderBY_stBook4(ByVal dataTable As ZalteVikSQLiDataSet.ListOddsDataTable, ByVal stEvent_ID As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (stEvent_ID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(stEvent_ID,String)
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
        Public Overloads Overridable Function FillByDistinctSaKa4_WhereNotIMPandEQstEventIDandStartTimeUserGTnow(ByVal dataTable As ZalteVikSQLiDataSet.ListOddsDataTable, ByVal Original_stEventID As String, ByVal timeNow As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (Original_stEventID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Original_stEventID,String)
            End If
            If (timeNow.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(timeNow.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function FillByDistinctSaKa4_WhereStEventID(ByVal dataTable As ZalteVikSQLiDataSet.ListOddsDataTable, ByVal Original_stEventID As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (Original_stEventID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Original_stEventID,String)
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
        Public Overloads Overridable Function FillByOddsWhere_stEventIDbefaANDstSaKa4EQ(ByVal dataTable As ZalteVikSQLiDataSet.ListOddsDataTable, ByVal stEvent_ID As String, ByVal stSaKa4 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (stEvent_ID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(stEvent_ID,String)
            End If
            If (stSaKa4 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(stSaKa4,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As ZalteVikSQLiDataSet.ListOddsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As ZalteVikSQLiDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "ListOdds")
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
        Public Overloads Overridable Function DeleteQueryOddsWhere_byIdentANDsaka4ANDstEventIdEQ(ByVal stEvent_ID As String, ByVal stSaKa4 As String, ByVal byIdent As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            If (stEvent_ID Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stEvent_ID,String)
            End If
            If (stSaKa4 Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(stSaKa4,String)
            End If
            If (byIdent.HasValue = true) Then
                command.Parameters(2).Value = CType(byIdent.Value,Long)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQueryWHERE_NeexIN_ListMatch() As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(2)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQueryWhere_stEventIdEQ(ByVal Original_stEvent_ID As String) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(3)
            If (Original_stEvent_ID Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Original_stEvent_ID,String)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQueryWHERE_stEventIdEQandBook4EQ(ByVal Original_stEvent_ID As String, ByVal Original_stSaKa4 As String) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(4)
            If (Original_stEvent_ID Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Original_stEvent_ID,String)
            End If
            If (Original_stSaKa4 Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Original_stSaKa4,String)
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
        Public Overloads Overridable Function InsertQueryLO(ByVal stEvent_ID As String, ByVal stEvent_IDsaka As String, ByVal stSaKa4 As String, ByVal byIdent As Global.System.Nullable(Of Long), ByVal stKurz01 As String, ByVal stKurz02 As String, ByVal stKurz03 As String, ByVal stKurz04 As String, ByVal stKurz05 As String, ByVal stKurz06 As String, ByVal stKurz07 As String, ByVal stKurz08 As String, ByVal stKurz09 As String, ByVal stKurz10 As String, ByVal stKurz11 As String, ByVal stKurz12 As String, ByVal stKurz13 As String, ByVal stKurz14 As String, ByVal stKurz15 As String, ByVal stKurz16 As String, ByVal stKurz17 As String, ByVal stKurz18 As String, ByVal daLastWri As Global.System.Nullable(Of Date), ByVal boAmeInv As Global.System.Nullable(Of Boolean), ByVal stSour2 As String) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(9)
            If (stEvent_ID Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stEvent_ID,String)
            End If
            If (stEvent_IDsaka Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(stEvent_IDsaka,String)
            End If
            If (stSaKa4 Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(stSaKa4,String)
            End If
            If (byIdent.HasValue = true) Then
                command.Parameters(3).Value = CType(byIdent.Value,Long)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (stKurz01 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(stKurz01,String)
            End If
            If (stKurz02 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(stKurz02,String)
            End If
            If (stKurz03 Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(stKurz03,String)
            End If
            If (stKurz04 Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(stKurz04,String)
            End If
            If (stKurz05 Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(stKurz05,String)
            End If
            If (stKurz06 Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(stKurz06,String)
            End If
            If (stKurz07 Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(stKurz07,String)
            End If
            If (stKurz08 Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(stKurz08,String)
            End If
            If (stKurz09 Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(stKurz09,String)
            End If
            If (stKurz10 Is Nothing) Then
                command.Parameters(13).Value = Global.System.DBNull.Value
            Else
                command.Parameters(13).Value = CType(stKurz10,String)
            End If
            If (stKurz11 Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(stKurz11,String)
            End If
            If (stKurz12 Is Nothing) Then
                command.Parameters(15).Value = Global.System.DBNull.Value
            Else
                command.Parameters(15).Value = CType(stKurz12,String)
            End If
            If (stKurz13 Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(stKurz13,String)
            End If
            If (stKurz14 Is Nothing) Then
                command.Parameters(17).Value = Global.System.DBNull.Value
            Else
                command.Parameters(17).Value = CType(stKurz14,String)
            End If
            If (stKurz15 Is Nothing) Then
                command.Parameters(18).Value = Global.System.DBNull.Value
            Else
                command.Parameters(18).Value = CType(stKurz15,String)
            End If
            If (stKurz16 Is Nothing) Then
                command.Parameters(19).Value = Global.System.DBNull.Value
            Else
                command.Parameters(19).Value = CType(stKurz16,String)
            End If
            If (stKurz17 Is Nothing) Then
                command.Parameters(20).Value = Global.System.DBNull.Value
            Else
                command.Parameters(20).Value = CType(stKurz17,String)
            End If
            If (stKurz18 Is Nothing) Then
                command.Parameters(21).Value = Global.System.DBNull.Value
            Else
                command.Parameters(21).Value = CType(stKurz18,String)
            End If
            If (daLastWri.HasValue = true) Then
                command.Parameters(22).Value = CType(daLastWri.Value,Date)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (boAmeInv.HasValue = true) Then
                command.Parameters(23).Value = CType(boAmeInv.Value,Boolean)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (stSour2 Is Nothing) Then
                command.Parameters(24).Value = Global.System.DBNull.Value
            Else
                command.Parameters(24).Value = CType(stSour2,String)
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
        Public Overloads Overridable Function ScalarQueryCount_WhereStEventID_EQ(ByVal Original_stEvent_ID As String) As Object
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(10)
            If (Original_stEvent_ID Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Original_stEvent_ID,String)
            End If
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQueryWhere_byIdentANDstSaKa4ANDstEventIdEQ(ByVal stKurz01 As String, ByVal stKurz02 As String, ByVal stKurz03 As String, ByVal stKurz04 As String, ByVal stKurz05 As String, ByVal stKurz06 As String, ByVal stKurz07 As String, ByVal stKurz08 As String, ByVal stKurz09 As String, ByVal stKurz10 As String, ByVal stKurz11 As String, ByVal stKurz12 As String, ByVal stKurz13 As String, ByVal stKurz14 As String, ByVal stKurz15 As String, ByVal stKurz16 As String, ByVal stKurz17 As String, ByVal stKurz18 As String, ByVal daLastWri As Global.System.Nullable(Of Date), ByVal boAmeInv As Global.System.Nullable(Of Boolean), ByVal stEvent_IDsaka As String, ByVal Original_stEvent_ID As String, ByVal Original_stSaKa4 As String, ByVal Original_byIdent As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(11)
            If (stKurz01 Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stKurz01,String)
            End If
            If (stKurz02 Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(stKurz02,String)
            End If
            If (stKurz03 Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(stKurz03,String)
            End If
            If (stKurz04 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(stKurz04,String)
            End If
            If (stKurz05 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(stKurz05,String)
            End If
            If (stKurz06 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(stKurz06,String)
            End If
            If (stKurz07 Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(stKurz07,String)
            End If
            If (stKurz08 Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(stKurz08,String)
            End If
            If (stKurz09 Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(stKurz09,String)
            End If
            If (stKurz10 Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(stKurz10,String)
            End If
            If (stKurz11 Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(stKurz11,String)
            End If
            If (stKurz12 Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(stKurz12,String)
            End If
            If (stKurz13 Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(stKurz13,String)
            End If
            If (stKurz14 Is Nothing) Then
                command.Parameters(13).Value = Global.System.DBNull.Value
            Else
                command.Parameters(13).Value = CType(stKurz14,String)
            End If
            If (stKurz15 Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(stKurz15,String)
            End If
            If (stKurz16 Is Nothing) Then
                command.Parameters(15).Value = Global.System.DBNull.Value
            Else
                command.Parameters(15).Value = CType(stKurz16,String)
            End If
            If (stKurz17 Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(stKurz17,String)
            End If
            If (stKurz18 Is Nothing) Then
                command.Parameters(17).Value = Global.System.DBNull.Value
            Else
                command.Parameters(17).Value = CType(stKurz18,String)
            End If
            If (daLastWri.HasValue = true) Then
                command.Parameters(18).Value = CType(daLastWri.Value,Date)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (boAmeInv.HasValue = true) Then
                command.Parameters(19).Value = CType(boAmeInv.Value,Boolean)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (stEvent_IDsaka Is Nothing) Then
                command.Parameters(20).Value = Global.System.DBNull.Value
            Else
                command.Parameters(20).Value = CType(stEvent_IDsaka,String)
            End If
            If (Original_stEvent_ID Is Nothing) Then
                command.Parameters(21).Value = Global.System.DBNull.Value
            Else
                command.Parameters(21).Value = CType(Original_stEvent_ID,String)
            End If
            If (Original_stSaKa4 Is Nothing) Then
                command.Parameters(22).Value = Global.System.DBNull.Value
            Else
                command.Parameters(22).Value = CType(Original_stSaKa4,String)
            End If
            If (Original_byIdent.HasValue = true) Then
                command.Parameters(23).Value = CType(Original_byIdent.Value,Long)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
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
