Option Strict Off
Option Explicit On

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
    Public Class KombTypSazTableAdapter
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
            Me._adapter = New Global.System.Data.SQLite.SQLiteDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "KombTypSaz"
            tableMapping.ColumnMappings.Add("idAut", "idAut")
            tableMapping.ColumnMappings.Add("inEnTypKurA", "inEnTypKurA")
            tableMapping.ColumnMappings.Add("stOddA", "stOddA")
            tableMapping.ColumnMappings.Add("inEnTypKurB", "inEnTypKurB")
            tableMapping.ColumnMappings.Add("stOddB", "stOddB")
            tableMapping.ColumnMappings.Add("inEnTypKurC", "inEnTypKurC")
            tableMapping.ColumnMappings.Add("stOddC", "stOddC")
            tableMapping.ColumnMappings.Add("inEnTypKurD", "inEnTypKurD")
            tableMapping.ColumnMappings.Add("stOddD", "stOddD")
            tableMapping.ColumnMappings.Add("stDescComb", "stDescComb")
            tableMapping.ColumnMappings.Add("stOrder6", "stOrder6")
            tableMapping.ColumnMappings.Add("stKoefZlod", "stKoefZlod")
            tableMapping.ColumnMappings.Add("stRemVyr", "stRemVyr")
            tableMapping.ColumnMappings.Add("st_BL_abcd", "st_BL_abcd")
            tableMapping.ColumnMappings.Add("stKoefZlod0", "stKoefZlod0")
            tableMapping.ColumnMappings.Add("sgKurzCisA", "sgKurzCisA")
            tableMapping.ColumnMappings.Add("sgKurzCisB", "sgKurzCisB")
            tableMapping.ColumnMappings.Add("sgKurzCisC", "sgKurzCisC")
            tableMapping.ColumnMappings.Add("sgKurzCisD", "sgKurzCisD")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [KombTypSaz] WHERE (([idAut] = @Original_idAut) AND ((@IsNull_stRemVyr"& _ 
                " = 1 AND [stRemVyr] IS NULL) OR ([stRemVyr] = @Original_stRemVyr)) AND ((@IsNull"& _ 
                "_inEnTypKurA = 1 AND [inEnTypKurA] IS NULL) OR ([inEnTypKurA] = @Original_inEnTy"& _ 
                "pKurA)) AND ((@IsNull_stOddA = 1 AND [stOddA] IS NULL) OR ([stOddA] = @Original_"& _ 
                "stOddA)) AND ((@IsNull_inEnTypKurB = 1 AND [inEnTypKurB] IS NULL) OR ([inEnTypKu"& _ 
                "rB] = @Original_inEnTypKurB)) AND ((@IsNull_stOddB = 1 AND [stOddB] IS NULL) OR "& _ 
                "([stOddB] = @Original_stOddB)) AND ((@IsNull_inEnTypKurC = 1 AND [inEnTypKurC] IS"& _ 
                " NULL) OR ([inEnTypKurC] = @Original_inEnTypKurC)) AND ((@IsNull_stOddC = 1 AND "& _ 
                "[stOddC] IS NULL) OR ([stOddC] = @Original_stOddC)) AND ((@IsNull_inEnTypKurD = 1"& _ 
                " AND [inEnTypKurD] IS NULL) OR ([inEnTypKurD] = @Original_inEnTypKurD)) AND ((@Is"& _ 
                "Null_stOddD = 1 AND [stOddD] IS NULL) OR ([stOddD] = @Original_stOddD)) AND ((@I"& _ 
                "sNull_stDescComb = 1 AND [stDescComb] IS NULL) OR ([stDescComb] = @Original_stDe"& _ 
                "scComb)) AND ((@IsNull_stOrder6 = 1 AND [stOrder6] IS NULL) OR ([stOrder6] = @Or"& _ 
                "iginal_stOrder6)) AND ((@IsNull_stKoefZlod = 1 AND [stKoefZlod] IS NULL) OR ([st"& _ 
                "KoefZlod] = @Original_stKoefZlod)) AND ((@IsNull_stKoefZlod0 = 1 AND [stKoefZlod"& _ 
                "0] IS NULL) OR ([stKoefZlod0] = @Original_stKoefZlod0)) AND ((@IsNull_st_BL_abcd"& _ 
                " = 1 AND [st_BL_abcd] IS NULL) OR ([st_BL_abcd] = @Original_st_BL_abcd)) AND ((@"& _ 
                "IsNull_sgKurzCisA = 1 AND [sgKurzCisA] IS NULL) OR ([sgKurzCisA] = @Original_sgK"& _ 
                "urzCisA)) AND ((@IsNull_sgKurzCisB = 1 AND [sgKurzCisB] IS NULL) OR ([sgKurzCisB"& _ 
                "] = @Original_sgKurzCisB)) AND ((@IsNull_sgKurzCisC = 1 AND [sgKurzCisC] IS NULL)"& _ 
                " OR ([sgKurzCisC] = @Original_sgKurzCisC)) AND ((@IsNull_sgKurzCisD = 1 AND [sgK"& _ 
                "urzCisD] IS NULL) OR ([sgKurzCisD] = @Original_sgKurzCisD)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_idAut"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAut"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stRemVyr"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stRemVyr"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stRemVyr"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stRemVyr"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_inEnTypKurA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inEnTypKurA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_inEnTypKurA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inEnTypKurA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stOddA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stOddA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stOddA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOddA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_inEnTypKurB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inEnTypKurB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_inEnTypKurB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inEnTypKurB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stOddB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stOddB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stOddB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOddB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_inEnTypKurC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inEnTypKurC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_inEnTypKurC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inEnTypKurC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stOddC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stOddC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stOddC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOddC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_inEnTypKurD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inEnTypKurD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_inEnTypKurD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inEnTypKurD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stOddD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stOddD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stOddD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOddD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stDescComb"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stDescComb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stDescComb"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stDescComb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stOrder6"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stOrder6"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stOrder6"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOrder6"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stKoefZlod"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKoefZlod"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stKoefZlod"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKoefZlod"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stKoefZlod0"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKoefZlod0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stKoefZlod0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKoefZlod0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_st_BL_abcd"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "st_BL_abcd"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_st_BL_abcd"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "st_BL_abcd"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_sgKurzCisA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_sgKurzCisA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_sgKurzCisB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_sgKurzCisB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_sgKurzCisC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_sgKurzCisC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_sgKurzCisD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_sgKurzCisD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [KombTypSaz] ([stRemVyr], [inEnTypKurA], [stOddA], [inEnTypKurB], [st"& _ 
                "OddB], [inEnTypKurC], [stOddC], [inEnTypKurD], [stOddD], [stDescComb], [stOrder6"& _ 
                "], [stKoefZlod], [stKoefZlod0], [st_BL_abcd], [sgKurzCisA], [sgKurzCisB], [sgKurz"& _ 
                "CisC], [sgKurzCisD]) VALUES (@stRemVyr, @inEnTypKurA, @stOddA, @inEnTypKurB, @st"& _ 
                "OddB, @inEnTypKurC, @stOddC, @inEnTypKurD, @stOddD, @stDescComb, @stOrder6, @stKo"& _ 
                "efZlod, @stKoefZlod0, @st_BL_abcd, @sgKurzCisA, @sgKurzCisB, @sgKurzCisC, @sgKurz"& _ 
                "CisD)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stRemVyr"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stRemVyr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inEnTypKurA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inEnTypKurA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stOddA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOddA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inEnTypKurB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inEnTypKurB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stOddB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOddB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inEnTypKurC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inEnTypKurC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stOddC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOddC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inEnTypKurD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inEnTypKurD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stOddD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOddD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stDescComb"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stDescComb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stOrder6"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOrder6"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stKoefZlod"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKoefZlod"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stKoefZlod0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKoefZlod0"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@st_BL_abcd"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "st_BL_abcd"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@sgKurzCisA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@sgKurzCisB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@sgKurzCisC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@sgKurzCisD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [KombTypSaz] SET [stRemVyr] = @stRemVyr, [inEnTypKurA] = @inEnTypKurA, [st"& _ 
                "OddA] = @stOddA, [inEnTypKurB] = @inEnTypKurB, [stOddB] = @stOddB, [inEnTypKurC]"& _ 
                " = @inEnTypKurC, [stOddC] = @stOddC, [inEnTypKurD] = @inEnTypKurD, [stOddD] = @st"& _ 
                "OddD, [stDescComb] = @stDescComb, [stOrder6] = @stOrder6, [stKoefZlod] = @stKoefZ"& _ 
                "lod, [stKoefZlod0] = @stKoefZlod0, [st_BL_abcd] = @st_BL_abcd, [sgKurzCisA] = @sg"& _ 
                "KurzCisA, [sgKurzCisB] = @sgKurzCisB, [sgKurzCisC] = @sgKurzCisC, [sgKurzCisD] = "& _ 
                "@sgKurzCisD WHERE (([idAut] = @Original_idAut) AND ((@IsNull_stRemVyr = 1 AND [s"& _ 
                "tRemVyr] IS NULL) OR ([stRemVyr] = @Original_stRemVyr)) AND ((@IsNull_inEnTypKurA"& _ 
                " = 1 AND [inEnTypKurA] IS NULL) OR ([inEnTypKurA] = @Original_inEnTypKurA)) AND "& _ 
                "((@IsNull_stOddA = 1 AND [stOddA] IS NULL) OR ([stOddA] = @Original_stOddA)) AND"& _ 
                " ((@IsNull_inEnTypKurB = 1 AND [inEnTypKurB] IS NULL) OR ([inEnTypKurB] = @Origin"& _ 
                "al_inEnTypKurB)) AND ((@IsNull_stOddB = 1 AND [stOddB] IS NULL) OR ([stOddB] = @"& _ 
                "Original_stOddB)) AND ((@IsNull_inEnTypKurC = 1 AND [inEnTypKurC] IS NULL) OR (["& _ 
                "inEnTypKurC] = @Original_inEnTypKurC)) AND ((@IsNull_stOddC = 1 AND [stOddC] IS "& _ 
                "NULL) OR ([stOddC] = @Original_stOddC)) AND ((@IsNull_inEnTypKurD = 1 AND [inEnT"& _ 
                "ypKurD] IS NULL) OR ([inEnTypKurD] = @Original_inEnTypKurD)) AND ((@IsNull_stOdd"& _ 
                "D = 1 AND [stOddD] IS NULL) OR ([stOddD] = @Original_stOddD)) AND ((@IsNull_stDes"& _ 
                "cComb = 1 AND [stDescComb] IS NULL) OR ([stDescComb] = @Original_stDescComb)) AN"& _ 
                "D ((@IsNull_stOrder6 = 1 AND [stOrder6] IS NULL) OR ([stOrder6] = @Original_stOr"& _ 
                "der6)) AND ((@IsNull_stKoefZlod = 1 AND [stKoefZlod] IS NULL) OR ([stKoefZlod] = "& _ 
                "@Original_stKoefZlod)) AND ((@IsNull_stKoefZlod0 = 1 AND [stKoefZlod0] IS NULL) O"& _ 
                "R ([stKoefZlod0] = @Original_stKoefZlod0)) AND ((@IsNull_st_BL_abcd = 1 AND [st_"& _ 
                "BL_abcd] IS NULL) OR ([st_BL_abcd] = @Original_st_BL_abcd)) AND ((@IsNull_sgKurz"& _ 
                "CisA = 1 AND [sgKurzCisA] IS NULL) OR ([sgKurzCisA] = @Original_sgKurzCisA)) AND "& _ 
                "((@IsNull_sgKurzCisB = 1 AND [sgKurzCisB] IS NULL) OR ([sgKurzCisB] = @Original_"& _ 
                "sgKurzCisB)) AND ((@IsNull_sgKurzCisC = 1 AND [sgKurzCisC] IS NULL) OR ([sgKurzCi"& _ 
                "sC] = @Original_sgKurzCisC)) AND ((@IsNull_sgKurzCisD = 1 AND [sgKurzCisD] IS NUL"& _ 
                "L) OR ([sgKurzCisD] = @Original_sgKurzCisD)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stRemVyr"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stRemVyr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inEnTypKurA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inEnTypKurA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stOddA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOddA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inEnTypKurB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inEnTypKurB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stOddB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOddB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inEnTypKurC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inEnTypKurC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stOddC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOddC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inEnTypKurD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inEnTypKurD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stOddD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOddD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stDescComb"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stDescComb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stOrder6"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOrder6"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stKoefZlod"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKoefZlod"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stKoefZlod0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKoefZlod0"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@st_BL_abcd"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "st_BL_abcd"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@sgKurzCisA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@sgKurzCisB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@sgKurzCisC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@sgKurzCisD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_idAut"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAut"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stRemVyr"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stRemVyr"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stRemVyr"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stRemVyr"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_inEnTypKurA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inEnTypKurA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_inEnTypKurA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inEnTypKurA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stOddA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stOddA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stOddA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOddA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_inEnTypKurB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inEnTypKurB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_inEnTypKurB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inEnTypKurB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stOddB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stOddB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stOddB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOddB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_inEnTypKurC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inEnTypKurC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_inEnTypKurC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inEnTypKurC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stOddC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stOddC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stOddC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOddC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_inEnTypKurD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inEnTypKurD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_inEnTypKurD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inEnTypKurD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stOddD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stOddD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stOddD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOddD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stDescComb"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stDescComb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stDescComb"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stDescComb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stOrder6"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stOrder6"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stOrder6"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stOrder6"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stKoefZlod"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKoefZlod"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stKoefZlod"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKoefZlod"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stKoefZlod0"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stKoefZlod0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stKoefZlod0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stKoefZlod0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_st_BL_abcd"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "st_BL_abcd"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_st_BL_abcd"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "st_BL_abcd"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_sgKurzCisA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_sgKurzCisA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_sgKurzCisB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_sgKurzCisB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_sgKurzCisC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_sgKurzCisC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_sgKurzCisD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_sgKurzCisD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection
            Me._connection.ConnectionString = "data source=D:\ZalteVik\ZalteVik\_DATA\ZalteVik.DB"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT idAut, stRemVyr, inEnTypKurA, stOddA, inEnTypKurB, stOddB, inEnTypKurC, st"& _ 
                "OddC, inEnTypKurD, stOddD, stDescComb, stOrder6, stKoefZlod, stKoefZlod0, st_BL_"& _ 
                "abcd, sgKurzCisA, sgKurzCisB, sgKurzCisC, sgKurzCisD FROM KombTypSaz"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM KombTypSaz"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SQLite.SQLiteCommand
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT idAut, inEnTypKurA, inEnTypKurB, inEnTypKurC, inEnTypKurD, stDescComb, stK"& _ 
                "oefZlod, stKoefZlod0, stOddA, stOddB, stOddC, stOddD, stOrder6, stRemVyr, st_BL_"& _ 
                "abcd, sgKurzCisA, sgKurzCisB, sgKurzCisC, sgKurzCisD FROM KombTypSaz ORDER BY st"& _ 
                "KoefZlod DESC, idAut"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.SQLite.SQLiteCommand
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "INSERT INTO KombTypSaz (stRemVyr, inEnTypKurA, stOddA, sgKurzCisA, inEnTypKurB, s"& _ 
                "tOddB, sgKurzCisB, inEnTypKurC, stOddC, sgKurzCisC, inEnTypKurD, stOddD, sgKurzCi"& _ 
                "sD, stDescComb, stOrder6, stKoefZlod, stKoefZlod0, st_BL_abcd ) VALUES (@stRemVy"& _ 
                "r, @inEnTypKurA, @stOddA, @sgKurzCisA, @inEnTypKurB, @stOddB, @sgKurzCisB, @inEnT"& _ 
                "ypKurC, @stOddC, @sgKurzCisC, @inEnTypKurD, @stOddD, @sgKurzCisD, @stDescComb, @s"& _ 
                "tOrder6, @stKoefZlod, @stKoefZlod0, @st_BL_abcd )"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stRemVyr"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stRemVyr"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inEnTypKurA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inEnTypKurA"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stOddA"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stOddA"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@sgKurzCisA"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "sgKurzCisA"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inEnTypKurB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inEnTypKurB"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stOddB"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stOddB"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@sgKurzCisB"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "sgKurzCisB"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inEnTypKurC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inEnTypKurC"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stOddC"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stOddC"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@sgKurzCisC"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "sgKurzCisC"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inEnTypKurD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inEnTypKurD"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stOddD"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stOddD"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@sgKurzCisD"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "sgKurzCisD"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stDescComb"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stDescComb"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stOrder6"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stOrder6"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stKoefZlod"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKoefZlod"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stKoefZlod0"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKoefZlod0"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@st_BL_abcd"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "st_BL_abcd"
            Me._commandCollection(3).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ZalteVikSQLiDataSet.KombTypSazDataTable) As Integer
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
        Public Overloads Overridable Function FillBy_stKoefZlodDESC(ByVal dataTable As ZalteVikSQLiDataSet.KombTypSazDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As ZalteVikSQLiDataSet.KombTypSazDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As ZalteVikSQLiDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "KombTypSaz")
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
        Public Overloads Overridable Function InsertQueryZX(ByVal stRemVyr As String, ByVal inEnTypKurA As Global.System.Nullable(Of Long), ByVal stOddA As String, ByVal sgKurzCisA As Global.System.Nullable(Of Decimal), ByVal inEnTypKurB As Global.System.Nullable(Of Long), ByVal stOddB As String, ByVal sgKurzCisB As Global.System.Nullable(Of Decimal), ByVal inEnTypKurC As Global.System.Nullable(Of Long), ByVal stOddC As String, ByVal sgKurzCisC As Global.System.Nullable(Of Decimal), ByVal inEnTypKurD As Global.System.Nullable(Of Long), ByVal stOddD As String, ByVal sgKurzCisD As Global.System.Nullable(Of Decimal), ByVal stDescComb As String, ByVal stOrder6 As String, ByVal stKoefZlod As String, ByVal stKoefZlod0 As String, ByVal st_BL_abcd As String) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(3)
            If (stRemVyr Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stRemVyr,String)
            End If
            If (inEnTypKurA.HasValue = true) Then
                command.Parameters(1).Value = CType(inEnTypKurA.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (stOddA Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(stOddA,String)
            End If
            If (sgKurzCisA.HasValue = true) Then
                command.Parameters(3).Value = CType(sgKurzCisA.Value,Decimal)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (inEnTypKurB.HasValue = true) Then
                command.Parameters(4).Value = CType(inEnTypKurB.Value,Long)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (stOddB Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(stOddB,String)
            End If
            If (sgKurzCisB.HasValue = true) Then
                command.Parameters(6).Value = CType(sgKurzCisB.Value,Decimal)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (inEnTypKurC.HasValue = true) Then
                command.Parameters(7).Value = CType(inEnTypKurC.Value,Long)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (stOddC Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(stOddC,String)
            End If
            If (sgKurzCisC.HasValue = true) Then
                command.Parameters(9).Value = CType(sgKurzCisC.Value,Decimal)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (inEnTypKurD.HasValue = true) Then
                command.Parameters(10).Value = CType(inEnTypKurD.Value,Long)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (stOddD Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(stOddD,String)
            End If
            If (sgKurzCisD.HasValue = true) Then
                command.Parameters(12).Value = CType(sgKurzCisD.Value,Decimal)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (stDescComb Is Nothing) Then
                command.Parameters(13).Value = Global.System.DBNull.Value
            Else
                command.Parameters(13).Value = CType(stDescComb,String)
            End If
            If (stOrder6 Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(stOrder6,String)
            End If
            If (stKoefZlod Is Nothing) Then
                command.Parameters(15).Value = Global.System.DBNull.Value
            Else
                command.Parameters(15).Value = CType(stKoefZlod,String)
            End If
            If (stKoefZlod0 Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(stKoefZlod0,String)
            End If
            If (st_BL_abcd Is Nothing) Then
                command.Parameters(17).Value = Global.System.DBNull.Value
            Else
                command.Parameters(17).Value = CType(st_BL_abcd,String)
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
