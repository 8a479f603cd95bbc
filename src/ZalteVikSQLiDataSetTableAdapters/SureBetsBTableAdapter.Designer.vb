Namespace ZalteVikSQLiDataSetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SureBetsBTableAdapter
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
            tableMapping.DataSetTable = "SureBetsB"
            tableMapping.ColumnMappings.Add("idAut", "idAut")
            tableMapping.ColumnMappings.Add("stEvent_ID", "stEvent_ID")
            tableMapping.ColumnMappings.Add("idAut_SureBetsA", "idAut_SureBetsA")
            tableMapping.ColumnMappings.Add("shTypKurNumA", "shTypKurNumA")
            tableMapping.ColumnMappings.Add("stTypKurTexA", "stTypKurTexA")
            tableMapping.ColumnMappings.Add("shTypKurNumB", "shTypKurNumB")
            tableMapping.ColumnMappings.Add("stTypKurTexB", "stTypKurTexB")
            tableMapping.ColumnMappings.Add("shTypKurNumC", "shTypKurNumC")
            tableMapping.ColumnMappings.Add("stTypKurTexC", "stTypKurTexC")
            tableMapping.ColumnMappings.Add("shTypKurNumD", "shTypKurNumD")
            tableMapping.ColumnMappings.Add("stTypKurTexD", "stTypKurTexD")
            tableMapping.ColumnMappings.Add("sgKoefReturn", "sgKoefReturn")
            tableMapping.ColumnMappings.Add("stTypKomb", "stTypKomb")
            tableMapping.ColumnMappings.Add("st_BL_01nA", "st_BL_01nA")
            tableMapping.ColumnMappings.Add("st_BL_abcd", "st_BL_abcd")
            tableMapping.ColumnMappings.Add("sgKoefReturn0", "sgKoefReturn0")
            tableMapping.ColumnMappings.Add("sgKurzCisA", "sgKurzCisA")
            tableMapping.ColumnMappings.Add("sgKurzCisB", "sgKurzCisB")
            tableMapping.ColumnMappings.Add("sgKurzCisC", "sgKurzCisC")
            tableMapping.ColumnMappings.Add("sgKurzCisD", "sgKurzCisD")
            tableMapping.ColumnMappings.Add("st_BOOK_abcd", "st_BOOK_abcd")
            tableMapping.ColumnMappings.Add("sgKurzCisAbez_BL", "sgKurzCisAbez_BL")
            tableMapping.ColumnMappings.Add("sgKurzCisBbez_BL", "sgKurzCisBbez_BL")
            tableMapping.ColumnMappings.Add("sgKurzCisCbez_BL", "sgKurzCisCbez_BL")
            tableMapping.ColumnMappings.Add("sgKurzCisDbez_BL", "sgKurzCisDbez_BL")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [SureBetsB] WHERE (([idAut] = @Original_idAut) AND ((@IsNull_stEvent_"& _ 
                "ID = 1 AND [stEvent_ID] IS NULL) OR ([stEvent_ID] = @Original_stEvent_ID)) AND ("& _ 
                "(@IsNull_idAut_SureBetsA = 1 AND [idAut_SureBetsA] IS NULL) OR ([idAut_SureBetsA"& _ 
                "] = @Original_idAut_SureBetsA)) AND ((@IsNull_shTypKurNumA = 1 AND [shTypKurNumA"& _ 
                "] IS NULL) OR ([shTypKurNumA] = @Original_shTypKurNumA)) AND ((@IsNull_stTypKurTe"& _ 
                "xA = 1 AND [stTypKurTexA] IS NULL) OR ([stTypKurTexA] = @Original_stTypKurTexA)) "& _ 
                "AND ((@IsNull_shTypKurNumB = 1 AND [shTypKurNumB] IS NULL) OR ([shTypKurNumB] = "& _ 
                "@Original_shTypKurNumB)) AND ((@IsNull_stTypKurTexB = 1 AND [stTypKurTexB] IS NUL"& _ 
                "L) OR ([stTypKurTexB] = @Original_stTypKurTexB)) AND ((@IsNull_shTypKurNumC = 1 A"& _ 
                "ND [shTypKurNumC] IS NULL) OR ([shTypKurNumC] = @Original_shTypKurNumC)) AND ((@I"& _ 
                "sNull_stTypKurTexC = 1 AND [stTypKurTexC] IS NULL) OR ([stTypKurTexC] = @Original"& _ 
                "_stTypKurTexC)) AND ((@IsNull_shTypKurNumD = 1 AND [shTypKurNumD] IS NULL) OR ([s"& _ 
                "hTypKurNumD] = @Original_shTypKurNumD)) AND ((@IsNull_stTypKurTexD = 1 AND [stTyp"& _ 
                "KurTexD] IS NULL) OR ([stTypKurTexD] = @Original_stTypKurTexD)) AND ((@IsNull_sgK"& _ 
                "oefReturn = 1 AND [sgKoefReturn] IS NULL) OR ([sgKoefReturn] = @Original_sgKoefR"& _ 
                "eturn)) AND ((@IsNull_stTypKomb = 1 AND [stTypKomb] IS NULL) OR ([stTypKomb] = @"& _ 
                "Original_stTypKomb)) AND ((@IsNull_st_BL_01nA = 1 AND [st_BL_01nA] IS NULL) OR (["& _ 
                "st_BL_01nA] = @Original_st_BL_01nA)) AND ((@IsNull_sgKoefReturn0 = 1 AND [sgKoefR"& _ 
                "eturn0] IS NULL) OR ([sgKoefReturn0] = @Original_sgKoefReturn0)) AND ((@IsNull_st"& _ 
                "_BL_abcd = 1 AND [st_BL_abcd] IS NULL) OR ([st_BL_abcd] = @Original_st_BL_abcd)) "& _ 
                "AND ((@IsNull_sgKurzCisA = 1 AND [sgKurzCisA] IS NULL) OR ([sgKurzCisA] = @Origin"& _ 
                "al_sgKurzCisA)) AND ((@IsNull_sgKurzCisB = 1 AND [sgKurzCisB] IS NULL) OR ([sgKur"& _ 
                "zCisB] = @Original_sgKurzCisB)) AND ((@IsNull_sgKurzCisC = 1 AND [sgKurzCisC] IS "& _ 
                "NULL) OR ([sgKurzCisC] = @Original_sgKurzCisC)) AND ((@IsNull_sgKurzCisD = 1 AND ["& _ 
                "sgKurzCisD] IS NULL) OR ([sgKurzCisD] = @Original_sgKurzCisD)) AND ((@IsNull_st_B"& _ 
                "OOK_abcd = 1 AND [st_BOOK_abcd] IS NULL) OR ([st_BOOK_abcd] = @Original_st_BOOK_a"& _ 
                "bcd)) AND ((@IsNull_sgKurzCisAbez_BL = 1 AND [sgKurzCisAbez_BL] IS NULL) OR ([sgK"& _ 
                "urzCisAbez_BL] = @Original_sgKurzCisAbez_BL)) AND ((@IsNull_sgKurzCisBbez_BL = 1 "& _ 
                "AND [sgKurzCisBbez_BL] IS NULL) OR ([sgKurzCisBbez_BL] = @Original_sgKurzCisBbez_"& _ 
                "BL)) AND ((@IsNull_sgKurzCisCbez_BL = 1 AND [sgKurzCisCbez_BL] IS NULL) OR ([sgKu"& _ 
                "rzCisCbez_BL] = @Original_sgKurzCisCbez_BL)) AND ((@IsNull_sgKurzCisDbez_BL = 1 A"& _ 
                "ND [sgKurzCisDbez_BL] IS NULL) OR ([sgKurzCisDbez_BL] = @Original_sgKurzCisDbez_B"& _ 
                "L)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SQLite.SQLiteParameter = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "idAut"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stEvent_ID"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stEvent_ID"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_idAut_SureBetsA"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "idAut_SureBetsA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut_SureBetsA"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "idAut_SureBetsA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_shTypKurNumA"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "shTypKurNumA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_shTypKurNumA"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypKurTexA"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stTypKurTexA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypKurTexA"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_shTypKurNumB"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "shTypKurNumB"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_shTypKurNumB"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumB"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypKurTexB"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stTypKurTexB"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypKurTexB"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexB"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_shTypKurNumC"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "shTypKurNumC"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_shTypKurNumC"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumC"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypKurTexC"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stTypKurTexC"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypKurTexC"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexC"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_shTypKurNumD"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "shTypKurNumD"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_shTypKurNumD"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumD"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypKurTexD"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stTypKurTexD"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypKurTexD"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexD"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKoefReturn"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKoefReturn"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKoefReturn"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKoefReturn"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypKomb"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stTypKomb"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypKomb"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKomb"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_st_BL_01nA"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "st_BL_01nA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_st_BL_01nA"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "st_BL_01nA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKoefReturn0"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKoefReturn0"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKoefReturn0"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKoefReturn0"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_st_BL_abcd"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "st_BL_abcd"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_st_BL_abcd"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "st_BL_abcd"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKurzCisA"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKurzCisA"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKurzCisB"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisB"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKurzCisB"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisB"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKurzCisC"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisC"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKurzCisC"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisC"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKurzCisD"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisD"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKurzCisD"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisD"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_st_BOOK_abcd"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "st_BOOK_abcd"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_st_BOOK_abcd"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "st_BOOK_abcd"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKurzCisAbez_BL"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisAbez_BL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKurzCisAbez_BL"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisAbez_BL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKurzCisBbez_BL"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisBbez_BL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKurzCisBbez_BL"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisBbez_BL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKurzCisCbez_BL"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisCbez_BL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKurzCisCbez_BL"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisCbez_BL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKurzCisDbez_BL"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisDbez_BL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKurzCisDbez_BL"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisDbez_BL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [SureBetsB] ([stEvent_ID], [idAut_SureBetsA], [shTypKurNumA], [stTypKu"& _ 
                "rTexA], [shTypKurNumB], [stTypKurTexB], [shTypKurNumC], [stTypKurTexC], [shTypKur"& _ 
                "NumD], [stTypKurTexD], [sgKoefReturn], [stTypKomb], [st_BL_01nA], [sgKoefReturn0]"& _ 
                ", [st_BL_abcd], [sgKurzCisA], [sgKurzCisB], [sgKurzCisC], [sgKurzCisD], [st_BOOK_"& _ 
                "abcd], [sgKurzCisAbez_BL], [sgKurzCisBbez_BL], [sgKurzCisCbez_BL], [sgKurzCisDbez"& _ 
                "_BL]) VALUES (@stEvent_ID, @idAut_SureBetsA, @shTypKurNumA, @stTypKurTexA, @shTyp"& _ 
                "KurNumB, @stTypKurTexB, @shTypKurNumC, @stTypKurTexC, @shTypKurNumD, @stTypKurTex"& _ 
                "D, @sgKoefReturn, @stTypKomb, @st_BL_01nA, @sgKoefReturn0, @st_BL_abcd, @sgKurzCi"& _ 
                "sA, @sgKurzCisB, @sgKurzCisC, @sgKurzCisD, @st_BOOK_abcd, @sgKurzCisAbez_BL, @sgK"& _ 
                "urzCisBbez_BL, @sgKurzCisCbez_BL, @sgKurzCisDbez_BL)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stEvent_ID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAut_SureBetsA"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "idAut_SureBetsA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shTypKurNumA"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurTexA"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shTypKurNumB"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurTexB"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shTypKurNumC"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurTexC"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shTypKurNumD"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurTexD"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturn"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKoefReturn"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKomb"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKomb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@st_BL_01nA"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "st_BL_01nA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturn0"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKoefReturn0"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@st_BL_abcd"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "st_BL_abcd"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisA"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisB"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisC"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisD"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@st_BOOK_abcd"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "st_BOOK_abcd"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisAbez_BL"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisAbez_BL"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisBbez_BL"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisBbez_BL"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisCbez_BL"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisCbez_BL"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisDbez_BL"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisDbez_BL"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [SureBetsB] SET [stEvent_ID] = @stEvent_ID, [idAut_SureBetsA] = @idAut_Sur"& _ 
                "eBetsA, [shTypKurNumA] = @shTypKurNumA, [stTypKurTexA] = @stTypKurTexA, [shTypKur"& _ 
                "NumB] = @shTypKurNumB, [stTypKurTexB] = @stTypKurTexB, [shTypKurNumC] = @shTypKur"& _ 
                "NumC, [stTypKurTexC] = @stTypKurTexC, [shTypKurNumD] = @shTypKurNumD, [stTypKurTex"& _ 
                "D] = @stTypKurTexD, [sgKoefReturn] = @sgKoefReturn, [stTypKomb] = @stTypKomb, [st"& _ 
                "_BL_01nA] = @st_BL_01nA, [sgKoefReturn0] = @sgKoefReturn0, [st_BL_abcd] = @st_BL_"& _ 
                "abcd, [sgKurzCisA] = @sgKurzCisA, [sgKurzCisB] = @sgKurzCisB, [sgKurzCisC] = @sg"& _ 
                "KurzCisC, [sgKurzCisD] = @sgKurzCisD, [st_BOOK_abcd] = @st_BOOK_abcd, [sgKurzCisA"& _ 
                "bez_BL] = @sgKurzCisAbez_BL, [sgKurzCisBbez_BL] = @sgKurzCisBbez_BL, [sgKurzCisCb"& _ 
                "ez_BL] = @sgKurzCisCbez_BL, [sgKurzCisDbez_BL] = @sgKurzCisDbez_BL WHERE (([idAut"& _ 
                "] = @Original_idAut) AND ((@IsNull_stEvent_ID = 1 AND [stEvent_ID] IS NULL) OR (["& _ 
                "stEvent_ID] = @Original_stEvent_ID)) AND ((@IsNull_idAut_SureBetsA = 1 AND [idAut"& _ 
                "_SureBetsA] IS NULL) OR ([idAut_SureBetsA] = @Original_idAut_SureBetsA)) AND ((@I"& _ 
                "sNull_shTypKurNumA = 1 AND [shTypKurNumA] IS NULL) OR ([shTypKurNumA] = @Original"& _ 
                "_shTypKurNumA)) AND ((@IsNull_stTypKurTexA = 1 AND [stTypKurTexA] IS NULL) OR ([s"& _ 
                "tTypKurTexA] = @Original_stTypKurTexA)) AND ((@IsNull_shTypKurNumB = 1 AND [shTyp"& _ 
                "KurNumB] IS NULL) OR ([shTypKurNumB] = @Original_shTypKurNumB)) AND ((@IsNull_stT"& _ 
                "ypKurTexB = 1 AND [stTypKurTexB] IS NULL) OR ([stTypKurTexB] = @Original_stTypKur"& _ 
                "TexB)) AND ((@IsNull_shTypKurNumC = 1 AND [shTypKurNumC] IS NULL) OR ([shTypKurNu"& _ 
                "mC] = @Original_shTypKurNumC)) AND ((@IsNull_stTypKurTexC = 1 AND [stTypKurTexC] "& _ 
                "IS NULL) OR ([stTypKurTexC] = @Original_stTypKurTexC)) AND ((@IsNull_shTypKurNumD"& _ 
                " = 1 AND [shTypKurNumD] IS NULL) OR ([shTypKurNumD] = @Original_shTypKurNumD)) AN"& _ 
                "D ((@IsNull_stTypKurTexD = 1 AND [stTypKurTexD] IS NULL) OR ([stTypKurTexD] = @Or"& _ 
                "iginal_stTypKurTexD)) AND ((@IsNull_sgKoefReturn = 1 AND [sgKoefReturn] IS NULL) "& _ 
                "OR ([sgKoefReturn] = @Original_sgKoefReturn)) AND ((@IsNull_stTypKomb = 1 AND [s"& _ 
                "tTypKomb] IS NULL) OR ([stTypKomb] = @Original_stTypKomb)) AND ((@IsNull_st_BL_0"& _ 
                "1nA = 1 AND [st_BL_01nA] IS NULL) OR ([st_BL_01nA] = @Original_st_BL_01nA)) AND ("& _ 
                "(@IsNull_sgKoefReturn0 = 1 AND [sgKoefReturn0] IS NULL) OR ([sgKoefReturn0] = @Or"& _ 
                "iginal_sgKoefReturn0)) AND ((@IsNull_st_BL_abcd = 1 AND [st_BL_abcd] IS NULL) OR "& _ 
                "([st_BL_abcd] = @Original_st_BL_abcd)) AND ((@IsNull_sgKurzCisA = 1 AND [sgKurzCi"& _ 
                "sA] IS NULL) OR ([sgKurzCisA] = @Original_sgKurzCisA)) AND ((@IsNull_sgKurzCisB ="& _ 
                " 1 AND [sgKurzCisB] IS NULL) OR ([sgKurzCisB] = @Original_sgKurzCisB)) AND ((@IsN"& _ 
                "ull_sgKurzCisC = 1 AND [sgKurzCisC] IS NULL) OR ([sgKurzCisC] = @Original_sgKurzC"& _ 
                "isC)) AND ((@IsNull_sgKurzCisD = 1 AND [sgKurzCisD] IS NULL) OR ([sgKurzCisD] = @"& _ 
                "Original_sgKurzCisD)) AND ((@IsNull_st_BOOK_abcd = 1 AND [st_BOOK_abcd] IS NULL) "& _ 
                "OR ([st_BOOK_abcd] = @Original_st_BOOK_abcd)) AND ((@IsNull_sgKurzCisAbez_BL = 1 "& _ 
                "AND [sgKurzCisAbez_BL] IS NULL) OR ([sgKurzCisAbez_BL] = @Original_sgKurzCisAbez_"& _ 
                "BL)) AND ((@IsNull_sgKurzCisBbez_BL = 1 AND [sgKurzCisBbez_BL] IS NULL) OR ([sgKu"& _ 
                "rzCisBbez_BL] = @Original_sgKurzCisBbez_BL)) AND ((@IsNull_sgKurzCisCbez_BL = 1 A"& _ 
                "ND [sgKurzCisCbez_BL] IS NULL) OR ([sgKurzCisCbez_BL] = @Original_sgKurzCisCbez_B"& _ 
                "L)) AND ((@IsNull_sgKurzCisDbez_BL = 1 AND [sgKurzCisDbez_BL] IS NULL) OR ([sgKur"& _ 
                "zCisDbez_BL] = @Original_sgKurzCisDbez_BL)))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stEvent_ID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAut_SureBetsA"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "idAut_SureBetsA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shTypKurNumA"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurTexA"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shTypKurNumB"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurTexB"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shTypKurNumC"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurTexC"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shTypKurNumD"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurTexD"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturn"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKoefReturn"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKomb"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKomb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@st_BL_01nA"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "st_BL_01nA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturn0"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKoefReturn0"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@st_BL_abcd"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "st_BL_abcd"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisA"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisB"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisC"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisD"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@st_BOOK_abcd"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "st_BOOK_abcd"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisAbez_BL"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisAbez_BL"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisBbez_BL"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisBbez_BL"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisCbez_BL"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisCbez_BL"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisDbez_BL"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisDbez_BL"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "idAut"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stEvent_ID"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stEvent_ID"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_idAut_SureBetsA"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "idAut_SureBetsA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut_SureBetsA"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "idAut_SureBetsA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_shTypKurNumA"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "shTypKurNumA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_shTypKurNumA"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypKurTexA"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stTypKurTexA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypKurTexA"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_shTypKurNumB"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "shTypKurNumB"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_shTypKurNumB"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumB"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypKurTexB"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stTypKurTexB"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypKurTexB"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexB"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_shTypKurNumC"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "shTypKurNumC"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_shTypKurNumC"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumC"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypKurTexC"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stTypKurTexC"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypKurTexC"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexC"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_shTypKurNumD"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "shTypKurNumD"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_shTypKurNumD"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shTypKurNumD"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypKurTexD"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stTypKurTexD"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypKurTexD"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKurTexD"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKoefReturn"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKoefReturn"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKoefReturn"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKoefReturn"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypKomb"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stTypKomb"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypKomb"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stTypKomb"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_st_BL_01nA"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "st_BL_01nA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_st_BL_01nA"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "st_BL_01nA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKoefReturn0"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKoefReturn0"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKoefReturn0"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKoefReturn0"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_st_BL_abcd"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "st_BL_abcd"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_st_BL_abcd"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "st_BL_abcd"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKurzCisA"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKurzCisA"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisA"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKurzCisB"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisB"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKurzCisB"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisB"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKurzCisC"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisC"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKurzCisC"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisC"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKurzCisD"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisD"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKurzCisD"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisD"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_st_BOOK_abcd"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "st_BOOK_abcd"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_st_BOOK_abcd"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "st_BOOK_abcd"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKurzCisAbez_BL"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisAbez_BL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKurzCisAbez_BL"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisAbez_BL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKurzCisBbez_BL"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisBbez_BL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKurzCisBbez_BL"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisBbez_BL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKurzCisCbez_BL"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisCbez_BL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKurzCisCbez_BL"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisCbez_BL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_sgKurzCisDbez_BL"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "sgKurzCisDbez_BL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_sgKurzCisDbez_BL"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "sgKurzCisDbez_BL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=D:\ZalteVik\ZalteVik\_DATA\ZalteVik.DB"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SQLite.SQLiteCommand(7) {}
            Me._commandCollection(0) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT idAut, stEvent_ID, idAut_SureBetsA, shTypKurNumA, stTypKurTexA, shTypKurNu"& _ 
                "mB, stTypKurTexB, shTypKurNumC, stTypKurTexC, shTypKurNumD, stTypKurTexD, sgKoefR"& _ 
                "eturn, stTypKomb, st_BL_01nA, sgKoefReturn0, st_BL_abcd, sgKurzCisA, sgKurzCisB, "& _ 
                "sgKurzCisC, sgKurzCisD, st_BOOK_abcd, sgKurzCisAbez_BL, sgKurzCisBbez_BL, sgKurzC"& _ 
                "isCbez_BL, sgKurzCisDbez_BL FROM SureBetsB"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM  SureBetsB  WHERE  stEvent_ID = @Original_stEvent_ID"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SQLite.SQLiteParameter = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stEvent_ID"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "DELETE FROM SureBetsB WHERE ( Select Count(*) FROM SureBetsA WHERE SureBetsA.stEv"& _ 
                "ent_ID = SureBetsB.stEvent_ID ) = 0 "
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            Me._commandCollection(3) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "DELETE FROM SureBetsB"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   0 = (SELECT COUNT(*) FROM ListMatch"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "      WHERE ListMatch.stEvent_ID = SureBetsB.stEvent_ID)"
            Me._commandCollection(3).CommandType = System.Data.CommandType.Text
            Me._commandCollection(4) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT idAut, stEvent_ID, idAut_SureBetsA, shTypKurNumA, stTypKurTexA, shTypKurNu"& _ 
                "mB, stTypKurTexB, shTypKurNumC, stTypKurTexC, shTypKurNumD, stTypKurTexD, sgKoefR"& _ 
                "eturn, stTypKomb, st_BL_01nA, sgKoefReturn0, st_BL_abcd, sgKurzCisA, sgKurzCisB, "& _ 
                "sgKurzCisC, sgKurzCisD, st_BOOK_abcd, sgKurzCisAbez_BL, sgKurzCisBbez_BL, sgKurzC"& _ 
                "isCbez_BL, sgKurzCisDbez_BL FROM SureBetsB WHERE (stEvent_ID = @Original_stEvent_"& _ 
                "ID) ORDER BY sgKoefReturn DESC"
            Me._commandCollection(4).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stEvent_ID"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT idAut, stEvent_ID, idAut_SureBetsA, shTypKurNumA, stTypKurTexA, shTypKurNu"& _ 
                "mB, stTypKurTexB, shTypKurNumC, stTypKurTexC, shTypKurNumD, stTypKurTexD, sgKoefR"& _ 
                "eturn, stTypKomb, st_BL_01nA, sgKoefReturn0, st_BL_abcd, sgKurzCisA, sgKurzCisB, "& _ 
                "sgKurzCisC, sgKurzCisD, st_BOOK_abcd, sgKurzCisAbez_BL, sgKurzCisBbez_BL, sgKurzC"& _ 
                "isCbez_BL, sgKurzCisDbez_BL FROM SureBetsB WHERE (idAut_SureBetsA = @ORIGidAut_Su"& _ 
                "reBetsA)"
            Me._commandCollection(5).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ORIGidAut_SureBetsA"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAut_SureBetsA"
            Me._commandCollection(5).Parameters.Add(param)
            Me._commandCollection(6) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT idAut, stEvent_ID, idAut_SureBetsAbook, shTypKurNumA, stTypKurTexA, shTypK"& _ 
                "urNumB, stTypKurTexB, shTypKurNumC, stTypKurTexC, shTypKurNumD, stTypKurTexD, sgK"& _ 
                "oefReturn, stTypKomb, st_BL_01nA, sgKoefReturn0, st_BL_abcd, sgKurzCisA, sgKurzCi"& _ 
                "sAbez_BL, sgKurzCisB, sgKurzCisBbez_BL, sgKurzCisC, sgKurzCisCbez_BL, sgKurzCisD,"& _ 
                " sgKurzCisDbez_BL, st_BOOK_abcd FROM SureBetsBbook WHERE (stEvent_ID = @Original_"& _ 
                "stEvent_ID) ORDER BY sgKoefReturn DESC"
            Me._commandCollection(6).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stEvent_ID"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            Me._commandCollection(6).Parameters.Add(param)
            Me._commandCollection(7) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "INSERT INTO SureBetsB (stEvent_ID, idAut_SureBetsA, shTypKurNumA, stTypKurTexA, s"& _ 
                "gKurzCisA, sgKurzCisAbez_BL, shTypKurNumB, stTypKurTexB, sgKurzCisB, sgKurzCisBbe"& _ 
                "z_BL, shTypKurNumC, stTypKurTexC, sgKurzCisC, sgKurzCisCbez_BL, shTypKurNumD, stT"& _ 
                "ypKurTexD, sgKurzCisD, sgKurzCisDbez_BL, stTypKomb, st_BL_01nA,  st_BL_abcd, st_B"& _ 
                "OOK_abcd, sgKoefReturn, sgKoefReturn0) VALUES (@stEvent_ID, @idAut_SureBetsA, @sh"& _ 
                "TypKurNumA, @stTypKurTexA, @sgKurzCisA, @sgKurzCisAbez_BL, @shTypKurNumB, @stTypK"& _ 
                "urTexB, @sgKurzCisB, @sgKurzCisBbez_BL, @shTypKurNumC, @stTypKurTexC, @sgKurzCisC"& _ 
                ", @sgKurzCisCbez_BL, @shTypKurNumD, @stTypKurTexD, @sgKurzCisD, @sgKurzCisDbez_BL"& _ 
                ", @stTypKomb, @st_BL_01nA, @st_BL_abcd, @st_BOOK_abcd, @sgKoefReturn, @sgKoefRetu"& _ 
                "rn0)"
            Me._commandCollection(7).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAut_SureBetsA"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAut_SureBetsA"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shTypKurNumA"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "shTypKurNumA"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurTexA"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stTypKurTexA"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisA"
            param.DbType = System.Data.DbType.[Decimal]
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKurzCisA"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisAbez_BL"
            param.DbType = System.Data.DbType.[Decimal]
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKurzCisAbez_BL"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shTypKurNumB"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "shTypKurNumB"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurTexB"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stTypKurTexB"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisB"
            param.DbType = System.Data.DbType.[Decimal]
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKurzCisB"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisBbez_BL"
            param.DbType = System.Data.DbType.[Decimal]
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKurzCisBbez_BL"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shTypKurNumC"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "shTypKurNumC"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurTexC"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stTypKurTexC"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisC"
            param.DbType = System.Data.DbType.[Decimal]
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKurzCisC"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisCbez_BL"
            param.DbType = System.Data.DbType.[Decimal]
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKurzCisCbez_BL"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shTypKurNumD"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "shTypKurNumD"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKurTexD"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stTypKurTexD"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisD"
            param.DbType = System.Data.DbType.[Decimal]
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKurzCisD"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKurzCisDbez_BL"
            param.DbType = System.Data.DbType.[Decimal]
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKurzCisDbez_BL"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypKomb"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stTypKomb"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@st_BL_01nA"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "st_BL_01nA"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@st_BL_abcd"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "st_BL_abcd"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@st_BOOK_abcd"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "st_BOOK_abcd"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturn"
            param.DbType = System.Data.DbType.[Decimal]
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKoefReturn"
            Me._commandCollection(7).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@sgKoefReturn0"
            param.DbType = System.Data.DbType.[Decimal]
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "sgKoefReturn0"
            Me._commandCollection(7).Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsBDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillB_BySgKoefReturnDESC(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsBDataTable, ByVal Original_stEvent_ID As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Original_stEvent_ID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(System.DBNull.Value,Object)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Original_stEvent_ID,String)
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
        Public Overloads Overridable Function FillB_ByWHERE_EQidAutSureBetsA(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsBDataTable, ByVal ORIGidAut_SureBetsA As System.Nullable(Of Long)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (ORIGidAut_SureBetsA.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ORIGidAut_SureBetsA.Value,Long)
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
        Public Overloads Overridable Function FillBook_BySgKoefReturnDESC(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsBDataTable, ByVal Original_stEvent_ID As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (Original_stEvent_ID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(System.DBNull.Value,Object)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Original_stEvent_ID,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As ZalteVikSQLiDataSet.SureBetsBDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As ZalteVikSQLiDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "SureBetsB")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQuery_StEvent_IdEQ(ByVal Original_stEvent_ID As String) As Integer
            Dim command As System.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            If (Original_stEvent_ID Is Nothing) Then
                command.Parameters(0).Value = CType(System.DBNull.Value,Object)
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
        Public Overloads Overridable Function DeleteQuery_SureBetsB_WhereNeexSureBetsA() As Integer
            Dim command As System.Data.SQLite.SQLiteCommand = Me.CommandCollection(2)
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
            Dim command As System.Data.SQLite.SQLiteCommand = Me.CommandCollection(3)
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
        Public Overloads Overridable Function InsertQueryZYX(ByVal stEvent_ID As String, ByVal idAut_SureBetsA As System.Nullable(Of Long), ByVal shTypKurNumA As System.Nullable(Of Long), ByVal stTypKurTexA As String, ByVal sgKurzCisA As System.Nullable(Of Decimal), ByVal sgKurzCisAbez_BL As System.Nullable(Of Decimal), ByVal shTypKurNumB As System.Nullable(Of Long), ByVal stTypKurTexB As String, ByVal sgKurzCisB As System.Nullable(Of Decimal), ByVal sgKurzCisBbez_BL As System.Nullable(Of Decimal), ByVal shTypKurNumC As System.Nullable(Of Long), ByVal stTypKurTexC As String, ByVal sgKurzCisC As System.Nullable(Of Decimal), ByVal sgKurzCisCbez_BL As System.Nullable(Of Decimal), ByVal shTypKurNumD As System.Nullable(Of Long), ByVal stTypKurTexD As String, ByVal sgKurzCisD As System.Nullable(Of Decimal), ByVal sgKurzCisDbez_BL As System.Nullable(Of Decimal), ByVal stTypKomb As String, ByVal st_BL_01nA As String, ByVal st_BL_abcd As String, ByVal st_BOOK_abcd As String, ByVal sgKoefReturn As System.Nullable(Of Decimal), ByVal sgKoefReturn0 As System.Nullable(Of Decimal)) As Integer
            Dim command As System.Data.SQLite.SQLiteCommand = Me.CommandCollection(7)
            If (stEvent_ID Is Nothing) Then
                command.Parameters(0).Value = CType(System.DBNull.Value,Object)
            Else
                command.Parameters(0).Value = CType(stEvent_ID,String)
            End If
            If (idAut_SureBetsA.HasValue = true) Then
                command.Parameters(1).Value = CType(idAut_SureBetsA.Value,Long)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (shTypKurNumA.HasValue = true) Then
                command.Parameters(2).Value = CType(shTypKurNumA.Value,Long)
            Else
                command.Parameters(2).Value = System.DBNull.Value
            End If
            If (stTypKurTexA Is Nothing) Then
                command.Parameters(3).Value = CType(System.DBNull.Value,Object)
            Else
                command.Parameters(3).Value = CType(stTypKurTexA,String)
            End If
            If (sgKurzCisA.HasValue = true) Then
                command.Parameters(4).Value = CType(sgKurzCisA.Value,Decimal)
            Else
                command.Parameters(4).Value = System.DBNull.Value
            End If
            If (sgKurzCisAbez_BL.HasValue = true) Then
                command.Parameters(5).Value = CType(sgKurzCisAbez_BL.Value,Decimal)
            Else
                command.Parameters(5).Value = System.DBNull.Value
            End If
            If (shTypKurNumB.HasValue = true) Then
                command.Parameters(6).Value = CType(shTypKurNumB.Value,Long)
            Else
                command.Parameters(6).Value = System.DBNull.Value
            End If
            If (stTypKurTexB Is Nothing) Then
                command.Parameters(7).Value = CType(System.DBNull.Value,Object)
            Else
                command.Parameters(7).Value = CType(stTypKurTexB,String)
            End If
            If (sgKurzCisB.HasValue = true) Then
                command.Parameters(8).Value = CType(sgKurzCisB.Value,Decimal)
            Else
                command.Parameters(8).Value = System.DBNull.Value
            End If
            If (sgKurzCisBbez_BL.HasValue = true) Then
                command.Parameters(9).Value = CType(sgKurzCisBbez_BL.Value,Decimal)
            Else
                command.Parameters(9).Value = System.DBNull.Value
            End If
            If (shTypKurNumC.HasValue = true) Then
                command.Parameters(10).Value = CType(shTypKurNumC.Value,Long)
            Else
                command.Parameters(10).Value = System.DBNull.Value
            End If
            If (stTypKurTexC Is Nothing) Then
                command.Parameters(11).Value = CType(System.DBNull.Value,Object)
            Else
                command.Parameters(11).Value = CType(stTypKurTexC,String)
            End If
            If (sgKurzCisC.HasValue = true) Then
                command.Parameters(12).Value = CType(sgKurzCisC.Value,Decimal)
            Else
                command.Parameters(12).Value = System.DBNull.Value
            End If
            If (sgKurzCisCbez_BL.HasValue = true) Then
                command.Parameters(13).Value = CType(sgKurzCisCbez_BL.Value,Decimal)
            Else
                command.Parameters(13).Value = System.DBNull.Value
            End If
            If (shTypKurNumD.HasValue = true) Then
                command.Parameters(14).Value = CType(shTypKurNumD.Value,Long)
            Else
                command.Parameters(14).Value = System.DBNull.Value
            End If
            If (stTypKurTexD Is Nothing) Then
                command.Parameters(15).Value = CType(System.DBNull.Value,Object)
            Else
                command.Parameters(15).Value = CType(stTypKurTexD,String)
            End If
            If (sgKurzCisD.HasValue = true) Then
                command.Parameters(16).Value = CType(sgKurzCisD.Value,Decimal)
            Else
                command.Parameters(16).Value = System.DBNull.Value
            End If
            If (sgKurzCisDbez_BL.HasValue = true) Then
                command.Parameters(17).Value = CType(sgKurzCisDbez_BL.Value,Decimal)
            Else
                command.Parameters(17).Value = System.DBNull.Value
            End If
            If (stTypKomb Is Nothing) Then
                command.Parameters(18).Value = CType(System.DBNull.Value,Object)
            Else
                command.Parameters(18).Value = CType(stTypKomb,String)
            End If
            If (st_BL_01nA Is Nothing) Then
                command.Parameters(19).Value = CType(System.DBNull.Value,Object)
            Else
                command.Parameters(19).Value = CType(st_BL_01nA,String)
            End If
            If (st_BL_abcd Is Nothing) Then
                command.Parameters(20).Value = CType(System.DBNull.Value,Object)
            Else
                command.Parameters(20).Value = CType(st_BL_abcd,String)
            End If
            If (st_BOOK_abcd Is Nothing) Then
                command.Parameters(21).Value = CType(System.DBNull.Value,Object)
            Else
                command.Parameters(21).Value = CType(st_BOOK_abcd,String)
            End If
            If (sgKoefReturn.HasValue = true) Then
                command.Parameters(22).Value = CType(sgKoefReturn.Value,Decimal)
            Else
                command.Parameters(22).Value = System.DBNull.Value
            End If
            If (sgKoefReturn0.HasValue = true) Then
                command.Parameters(23).Value = CType(sgKoefReturn0.Value,Decimal)
            Else
                command.Parameters(23).Value = System.DBNull.Value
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
