Namespace ZalteVikSQLiDataSetTableAdapters
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class _WorSco2TableAdapter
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
            tableMapping.DataSetTable = "_WorSco2"
            tableMapping.ColumnMappings.Add("idAut", "idAut")
            tableMapping.ColumnMappings.Add("stSazKan4", "stSazKan4")
            tableMapping.ColumnMappings.Add("boAnoNe", "boAnoNe")
            tableMapping.ColumnMappings.Add("stTypSaz", "stTypSaz")
            tableMapping.ColumnMappings.Add("Sco0k0", "Sco0k0")
            tableMapping.ColumnMappings.Add("Sco0k1", "Sco0k1")
            tableMapping.ColumnMappings.Add("Sco0k2", "Sco0k2")
            tableMapping.ColumnMappings.Add("Sco0k3", "Sco0k3")
            tableMapping.ColumnMappings.Add("Sco1k0", "Sco1k0")
            tableMapping.ColumnMappings.Add("Sco1k1", "Sco1k1")
            tableMapping.ColumnMappings.Add("Sco1k2", "Sco1k2")
            tableMapping.ColumnMappings.Add("Sco1k3", "Sco1k3")
            tableMapping.ColumnMappings.Add("Sco2k0", "Sco2k0")
            tableMapping.ColumnMappings.Add("Sco2k1", "Sco2k1")
            tableMapping.ColumnMappings.Add("Sco2k2", "Sco2k2")
            tableMapping.ColumnMappings.Add("Sco2k3", "Sco2k3")
            tableMapping.ColumnMappings.Add("Sco3k0", "Sco3k0")
            tableMapping.ColumnMappings.Add("Sco3k1", "Sco3k1")
            tableMapping.ColumnMappings.Add("Sco3k2", "Sco3k2")
            tableMapping.ColumnMappings.Add("Sco3k3", "Sco3k3")
            tableMapping.ColumnMappings.Add("ScoOTH", "ScoOTH")
            tableMapping.ColumnMappings.Add("stDe_Me_Hh_MmChan", "stDe_Me_Hh_MmChan")
            tableMapping.ColumnMappings.Add("idRaWC", "idRaWC")
            tableMapping.ColumnMappings.Add("chFil", "chFil")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [_WorSco2] WHERE (([idAut] = @Original_idAut) AND ((@IsNull_stSazKan4"& _ 
                " = 1 AND [stSazKan4] IS NULL) OR ([stSazKan4] = @Original_stSazKan4)) AND ((@IsN"& _ 
                "ull_boAnoNe = 1 AND [boAnoNe] IS NULL) OR ([boAnoNe] = @Original_boAnoNe)) AND ("& _ 
                "(@IsNull_stTypSaz = 1 AND [stTypSaz] IS NULL) OR ([stTypSaz] = @Original_stTypSa"& _ 
                "z)) AND ((@IsNull_Sco0k0 = 1 AND [Sco0k0] IS NULL) OR ([Sco0k0] = @Original_Sco0"& _ 
                "k0)) AND ((@IsNull_Sco0k1 = 1 AND [Sco0k1] IS NULL) OR ([Sco0k1] = @Original_Sco0"& _ 
                "k1)) AND ((@IsNull_Sco0k2 = 1 AND [Sco0k2] IS NULL) OR ([Sco0k2] = @Original_Sco0"& _ 
                "k2)) AND ((@IsNull_Sco0k3 = 1 AND [Sco0k3] IS NULL) OR ([Sco0k3] = @Original_Sco0"& _ 
                "k3)) AND ((@IsNull_Sco1k0 = 1 AND [Sco1k0] IS NULL) OR ([Sco1k0] = @Original_Sco1"& _ 
                "k0)) AND ((@IsNull_Sco1k1 = 1 AND [Sco1k1] IS NULL) OR ([Sco1k1] = @Original_Sco"& _ 
                "1k1)) AND ((@IsNull_Sco1k2 = 1 AND [Sco1k2] IS NULL) OR ([Sco1k2] = @Original_Sc"& _ 
                "o1k2)) AND ((@IsNull_Sco1k3 = 1 AND [Sco1k3] IS NULL) OR ([Sco1k3] = @Original_S"& _ 
                "co1k3)) AND ((@IsNull_Sco2k0 = 1 AND [Sco2k0] IS NULL) OR ([Sco2k0] = @Original_S"& _ 
                "co2k0)) AND ((@IsNull_Sco2k1 = 1 AND [Sco2k1] IS NULL) OR ([Sco2k1] = @Original_S"& _ 
                "co2k1)) AND ((@IsNull_Sco2k2 = 1 AND [Sco2k2] IS NULL) OR ([Sco2k2] = @Original_S"& _ 
                "co2k2)) AND ((@IsNull_Sco2k3 = 1 AND [Sco2k3] IS NULL) OR ([Sco2k3] = @Original_S"& _ 
                "co2k3)) AND ((@IsNull_Sco3k0 = 1 AND [Sco3k0] IS NULL) OR ([Sco3k0] = @Original_S"& _ 
                "co3k0)) AND ((@IsNull_Sco3k1 = 1 AND [Sco3k1] IS NULL) OR ([Sco3k1] = @Original_S"& _ 
                "co3k1)) AND ((@IsNull_Sco3k2 = 1 AND [Sco3k2] IS NULL) OR ([Sco3k2] = @Original_S"& _ 
                "co3k2)) AND ((@IsNull_Sco3k3 = 1 AND [Sco3k3] IS NULL) OR ([Sco3k3] = @Original_S"& _ 
                "co3k3)) AND ((@IsNull_ScoOTH = 1 AND [ScoOTH] IS NULL) OR ([ScoOTH] = @Original_S"& _ 
                "coOTH)) AND ((@IsNull_stDe_Me_Hh_MmChan = 1 AND [stDe_Me_Hh_MmChan] IS NULL) OR ("& _ 
                "[stDe_Me_Hh_MmChan] = @Original_stDe_Me_Hh_MmChan)) AND ((@IsNull_idRaWC = 1 AN"& _ 
                "D [idRaWC] IS NULL) OR ([idRaWC] = @Original_idRaWC)) AND ((@IsNull_chFil = 1 AN"& _ 
                "D [chFil] IS NULL) OR ([chFil] = @Original_chFil)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAut"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSazKan4"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stSazKan4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSazKan4"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSazKan4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_boAnoNe"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "boAnoNe"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_boAnoNe"
            param.DbType = Global.System.Data.DbType.Boolean
            param.DbType = Global.System.Data.DbType.Boolean
            param.SourceColumn = "boAnoNe"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypSaz"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stTypSaz"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypSaz"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stTypSaz"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco0k0"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco0k0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco0k0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco0k0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco0k1"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco0k1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco0k1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco0k1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco0k2"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco0k2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco0k2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco0k2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco0k3"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco0k3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco0k3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco0k3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco1k0"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco1k0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco1k0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco1k0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco1k1"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco1k1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco1k1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco1k1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco1k2"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco1k2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco1k2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco1k2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco1k3"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco1k3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco1k3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco1k3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco2k0"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco2k0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco2k0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco2k0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco2k1"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco2k1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco2k1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco2k1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco2k2"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco2k2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco2k2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco2k2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco2k3"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco2k3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco2k3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco2k3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco3k0"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco3k0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco3k0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco3k0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco3k1"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco3k1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco3k1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco3k1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco3k2"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco3k2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco3k2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco3k2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco3k3"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco3k3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco3k3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco3k3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_ScoOTH"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "ScoOTH"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_ScoOTH"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "ScoOTH"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stDe_Me_Hh_MmChan"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stDe_Me_Hh_MmChan"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stDe_Me_Hh_MmChan"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stDe_Me_Hh_MmChan"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_idRaWC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "idRaWC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idRaWC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idRaWC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_chFil"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "chFil"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_chFil"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "chFil"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [_WorSco2] ([stSazKan4], [boAnoNe], [stTypSaz], [Sco0k0], [Sco0k1], ["& _ 
                "Sco0k2], [Sco0k3], [Sco1k0], [Sco1k1], [Sco1k2], [Sco1k3], [Sco2k0], [Sco2k1], [S"& _ 
                "co2k2], [Sco2k3], [Sco3k0], [Sco3k1], [Sco3k2], [Sco3k3], [ScoOTH], [stDe_Me_Hh_"& _ 
                "MmChan], [idRaWC], [chFil]) VALUES (@stSazKan4, @boAnoNe, @stTypSaz, @Sco0k0, @S"& _ 
                "co0k1, @Sco0k2, @Sco0k3, @Sco1k0, @Sco1k1, @Sco1k2, @Sco1k3, @Sco2k0, @Sco2k1, @"& _ 
                "Sco2k2, @Sco2k3, @Sco3k0, @Sco3k1, @Sco3k2, @Sco3k3, @ScoOTH, @stDe_Me_Hh_MmChan"& _ 
                ", @idRaWC, @chFil)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSazKan4"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSazKan4"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@boAnoNe"
            param.DbType = Global.System.Data.DbType.Boolean
            param.DbType = Global.System.Data.DbType.Boolean
            param.SourceColumn = "boAnoNe"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypSaz"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stTypSaz"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco0k0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco0k0"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco0k1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco0k1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco0k2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco0k2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco0k3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco0k3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco1k0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco1k0"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco1k1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco1k1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco1k2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco1k2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco1k3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco1k3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco2k0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco2k0"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco2k1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco2k1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco2k2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco2k2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco2k3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco2k3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco3k0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco3k0"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco3k1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco3k1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco3k2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco3k2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco3k3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco3k3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ScoOTH"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "ScoOTH"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stDe_Me_Hh_MmChan"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stDe_Me_Hh_MmChan"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idRaWC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idRaWC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@chFil"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "chFil"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [_WorSco2] SET [stSazKan4] = @stSazKan4, [boAnoNe] = @boAnoNe, [stTypSaz] ="& _ 
                " @stTypSaz, [Sco0k0] = @Sco0k0, [Sco0k1] = @Sco0k1, [Sco0k2] = @Sco0k2, [Sco0k3]"& _ 
                " = @Sco0k3, [Sco1k0] = @Sco1k0, [Sco1k1] = @Sco1k1, [Sco1k2] = @Sco1k2, [Sco1k3]"& _ 
                " = @Sco1k3, [Sco2k0] = @Sco2k0, [Sco2k1] = @Sco2k1, [Sco2k2] = @Sco2k2, [Sco2k3]"& _ 
                " = @Sco2k3, [Sco3k0] = @Sco3k0, [Sco3k1] = @Sco3k1, [Sco3k2] = @Sco3k2, [Sco3k3]"& _ 
                " = @Sco3k3, [ScoOTH] = @ScoOTH, [stDe_Me_Hh_MmChan] = @stDe_Me_Hh_MmChan, [idRaWC"& _ 
                "] = @idRaWC, [chFil] = @chFil WHERE (([idAut] = @Original_idAut) AND ((@IsNull_s"& _ 
                "tSazKan4 = 1 AND [stSazKan4] IS NULL) OR ([stSazKan4] = @Original_stSazKan4)) AN"& _ 
                "D ((@IsNull_boAnoNe = 1 AND [boAnoNe] IS NULL) OR ([boAnoNe] = @Original_boAnoNe"& _ 
                ")) AND ((@IsNull_stTypSaz = 1 AND [stTypSaz] IS NULL) OR ([stTypSaz] = @Original"& _ 
                "_stTypSaz)) AND ((@IsNull_Sco0k0 = 1 AND [Sco0k0] IS NULL) OR ([Sco0k0] = @Orig"& _ 
                "inal_Sco0k0)) AND ((@IsNull_Sco0k1 = 1 AND [Sco0k1] IS NULL) OR ([Sco0k1] = @Ori"& _ 
                "ginal_Sco0k1)) AND ((@IsNull_Sco0k2 = 1 AND [Sco0k2] IS NULL) OR ([Sco0k2] = @Or"& _ 
                "iginal_Sco0k2)) AND ((@IsNull_Sco0k3 = 1 AND [Sco0k3] IS NULL) OR ([Sco0k3] = @O"& _ 
                "riginal_Sco0k3)) AND ((@IsNull_Sco1k0 = 1 AND [Sco1k0] IS NULL) OR ([Sco1k0] = @"& _ 
                "Original_Sco1k0)) AND ((@IsNull_Sco1k1 = 1 AND [Sco1k1] IS NULL) OR ([Sco1k1] = "& _ 
                "@Original_Sco1k1)) AND ((@IsNull_Sco1k2 = 1 AND [Sco1k2] IS NULL) OR ([Sco1k2] ="& _ 
                " @Original_Sco1k2)) AND ((@IsNull_Sco1k3 = 1 AND [Sco1k3] IS NULL) OR ([Sco1k3]"& _ 
                " = @Original_Sco1k3)) AND ((@IsNull_Sco2k0 = 1 AND [Sco2k0] IS NULL) OR ([Sco2k"& _ 
                "0] = @Original_Sco2k0)) AND ((@IsNull_Sco2k1 = 1 AND [Sco2k1] IS NULL) OR ([Sco"& _ 
                "2k1] = @Original_Sco2k1)) AND ((@IsNull_Sco2k2 = 1 AND [Sco2k2] IS NULL) OR ([Sc"& _ 
                "o2k2] = @Original_Sco2k2)) AND ((@IsNull_Sco2k3 = 1 AND [Sco2k3] IS NULL) OR (["& _ 
                "Sco2k3] = @Original_Sco2k3)) AND ((@IsNull_Sco3k0 = 1 AND [Sco3k0] IS NULL) OR (["& _ 
                "Sco3k0] = @Original_Sco3k0)) AND ((@IsNull_Sco3k1 = 1 AND [Sco3k1] IS NULL) OR (["& _ 
                "Sco3k1] = @Original_Sco3k1)) AND ((@IsNull_Sco3k2 = 1 AND [Sco3k2] IS NULL) OR (["& _ 
                "Sco3k2] = @Original_Sco3k2)) AND ((@IsNull_Sco3k3 = 1 AND [Sco3k3] IS NULL) OR (["& _ 
                "Sco3k3] = @Original_Sco3k3)) AND ((@IsNull_ScoOTH = 1 AND [ScoOTH] IS NULL) OR ("& _ 
                "[ScoOTH] = @Original_ScoOTH)) AND ((@IsNull_stDe_Me_Hh_MmChan = 1 AND [stDe_Me_H"& _ 
                "h_MmChan] IS NULL) OR ([stDe_Me_Hh_MmChan] = @Original_stDe_Me_Hh_MmChan)) AND ("& _ 
                "(@IsNull_idRaWC = 1 AND [idRaWC] IS NULL) OR ([idRaWC] = @Original_idRaWC)) AND "& _ 
                "((@IsNull_chFil = 1 AND [chFil] IS NULL) OR ([chFil] = @Original_chFil)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSazKan4"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSazKan4"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@boAnoNe"
            param.DbType = Global.System.Data.DbType.Boolean
            param.DbType = Global.System.Data.DbType.Boolean
            param.SourceColumn = "boAnoNe"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypSaz"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stTypSaz"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco0k0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco0k0"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco0k1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco0k1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco0k2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco0k2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco0k3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco0k3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco1k0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco1k0"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco1k1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco1k1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco1k2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco1k2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco1k3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco1k3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco2k0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco2k0"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco2k1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco2k1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco2k2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco2k2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco2k3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco2k3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco3k0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco3k0"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco3k1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco3k1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco3k2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco3k2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco3k3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco3k3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ScoOTH"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "ScoOTH"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stDe_Me_Hh_MmChan"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stDe_Me_Hh_MmChan"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idRaWC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idRaWC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@chFil"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "chFil"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAut"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSazKan4"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stSazKan4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSazKan4"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSazKan4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_boAnoNe"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "boAnoNe"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_boAnoNe"
            param.DbType = Global.System.Data.DbType.Boolean
            param.DbType = Global.System.Data.DbType.Boolean
            param.SourceColumn = "boAnoNe"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stTypSaz"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stTypSaz"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stTypSaz"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stTypSaz"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco0k0"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco0k0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco0k0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco0k0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco0k1"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco0k1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco0k1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco0k1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco0k2"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco0k2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco0k2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco0k2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco0k3"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco0k3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco0k3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco0k3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco1k0"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco1k0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco1k0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco1k0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco1k1"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco1k1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco1k1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco1k1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco1k2"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco1k2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco1k2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco1k2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco1k3"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco1k3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco1k3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco1k3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco2k0"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco2k0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco2k0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco2k0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco2k1"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco2k1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco2k1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco2k1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco2k2"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco2k2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco2k2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco2k2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco2k3"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco2k3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco2k3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco2k3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco3k0"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco3k0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco3k0"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco3k0"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco3k1"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco3k1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco3k1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco3k1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco3k2"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco3k2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco3k2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco3k2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Sco3k3"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Sco3k3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Sco3k3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Sco3k3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_ScoOTH"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "ScoOTH"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_ScoOTH"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "ScoOTH"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stDe_Me_Hh_MmChan"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stDe_Me_Hh_MmChan"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stDe_Me_Hh_MmChan"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stDe_Me_Hh_MmChan"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_idRaWC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "idRaWC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idRaWC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idRaWC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_chFil"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "chFil"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_chFil"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "chFil"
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
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [idAut], [stSazKan4], [boAnoNe], [stTypSaz], [Sco0k0], [Sco0k1], [Sco0k2], "& _ 
                "[Sco0k3], [Sco1k0], [Sco1k1], [Sco1k2], [Sco1k3], [Sco2k0], [Sco2k1], [Sco2k2], "& _ 
                "[Sco2k3], [Sco3k0], [Sco3k1], [Sco3k2], [Sco3k3], [ScoOTH], [stDe_Me_Hh_MmChan]"& _ 
                ", [idRaWC], [chFil] FROM [_WorSco2]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM _WorSco2"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "INSERT INTO [_WorSco2] ([stSazKan4], [boAnoNe], [stTypSaz], [Sco0k0], [Sco0k1], ["& _ 
                "Sco0k2], [Sco0k3], [Sco1k0], [Sco1k1], [Sco1k2], [Sco1k3], [Sco2k0], [Sco2k1], [S"& _ 
                "co2k2], [Sco2k3], [Sco3k0], [Sco3k1], [Sco3k2], [Sco3k3], [ScoOTH], [stDe_Me_Hh_"& _ 
                "MmChan], [idRaWC], [chFil]) VALUES (@stSazKan4, @boAnoNe, @stTypSaz, @Sco0k0, @S"& _ 
                "co0k1, @Sco0k2, @Sco0k3, @Sco1k0, @Sco1k1, @Sco1k2, @Sco1k3, @Sco2k0, @Sco2k1, @"& _ 
                "Sco2k2, @Sco2k3, @Sco3k0, @Sco3k1, @Sco3k2, @Sco3k3, @ScoOTH, @stDe_Me_Hh_MmChan"& _ 
                ", @idRaWC, @chFil)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSazKan4"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSazKan4"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@boAnoNe"
            param.DbType = Global.System.Data.DbType.Boolean
            param.DbType = Global.System.Data.DbType.Boolean
            param.Size = 1
            param.SourceColumn = "boAnoNe"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stTypSaz"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stTypSaz"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco0k0"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "Sco0k0"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco0k1"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "Sco0k1"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco0k2"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "Sco0k2"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco0k3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "Sco0k3"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco1k0"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "Sco1k0"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco1k1"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "Sco1k1"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco1k2"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "Sco1k2"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco1k3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "Sco1k3"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco2k0"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "Sco2k0"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco2k1"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "Sco2k1"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco2k2"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "Sco2k2"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco2k3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "Sco2k3"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco3k0"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "Sco3k0"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco3k1"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "Sco3k1"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco3k2"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "Sco3k2"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sco3k3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "Sco3k3"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ScoOTH"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "ScoOTH"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stDe_Me_Hh_MmChan"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stDe_Me_Hh_MmChan"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idRaWC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idRaWC"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@chFil"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "chFil"
            Me._commandCollection(2).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ZalteVikSQLiDataSet._WorSco2DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As ZalteVikSQLiDataSet._WorSco2DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As ZalteVikSQLiDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "_WorSco2")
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
        Public Overloads Overridable Function InsertQuery(ByVal stSazKan4 As String, ByVal boAnoNe As Global.System.Nullable(Of Boolean), ByVal stTypSaz As String, ByVal Sco0k0 As String, ByVal Sco0k1 As String, ByVal Sco0k2 As String, ByVal Sco0k3 As String, ByVal Sco1k0 As String, ByVal Sco1k1 As String, ByVal Sco1k2 As String, ByVal Sco1k3 As String, ByVal Sco2k0 As String, ByVal Sco2k1 As String, ByVal Sco2k2 As String, ByVal Sco2k3 As String, ByVal Sco3k0 As String, ByVal Sco3k1 As String, ByVal Sco3k2 As String, ByVal Sco3k3 As String, ByVal ScoOTH As String, ByVal stDe_Me_Hh_MmChan As String, ByVal idRaWC As Global.System.Nullable(Of Long), ByVal chFil As String) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(2)
            If (stSazKan4 Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stSazKan4,String)
            End If
            If (boAnoNe.HasValue = true) Then
                command.Parameters(1).Value = CType(boAnoNe.Value,Boolean)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (stTypSaz Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(stTypSaz,String)
            End If
            If (Sco0k0 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(Sco0k0,String)
            End If
            If (Sco0k1 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Sco0k1,String)
            End If
            If (Sco0k2 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(Sco0k2,String)
            End If
            If (Sco0k3 Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(Sco0k3,String)
            End If
            If (Sco1k0 Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(Sco1k0,String)
            End If
            If (Sco1k1 Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(Sco1k1,String)
            End If
            If (Sco1k2 Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(Sco1k2,String)
            End If
            If (Sco1k3 Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(Sco1k3,String)
            End If
            If (Sco2k0 Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(Sco2k0,String)
            End If
            If (Sco2k1 Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(Sco2k1,String)
            End If
            If (Sco2k2 Is Nothing) Then
                command.Parameters(13).Value = Global.System.DBNull.Value
            Else
                command.Parameters(13).Value = CType(Sco2k2,String)
            End If
            If (Sco2k3 Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(Sco2k3,String)
            End If
            If (Sco3k0 Is Nothing) Then
                command.Parameters(15).Value = Global.System.DBNull.Value
            Else
                command.Parameters(15).Value = CType(Sco3k0,String)
            End If
            If (Sco3k1 Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(Sco3k1,String)
            End If
            If (Sco3k2 Is Nothing) Then
                command.Parameters(17).Value = Global.System.DBNull.Value
            Else
                command.Parameters(17).Value = CType(Sco3k2,String)
            End If
            If (Sco3k3 Is Nothing) Then
                command.Parameters(18).Value = Global.System.DBNull.Value
            Else
                command.Parameters(18).Value = CType(Sco3k3,String)
            End If
            If (ScoOTH Is Nothing) Then
                command.Parameters(19).Value = Global.System.DBNull.Value
            Else
                command.Parameters(19).Value = CType(ScoOTH,String)
            End If
            If (stDe_Me_Hh_MmChan Is Nothing) Then
                command.Parameters(20).Value = Global.System.DBNull.Value
            Else
                command.Parameters(20).Value = CType(stDe_Me_Hh_MmChan,String)
            End If
            If (idRaWC.HasValue = true) Then
                command.Parameters(21).Value = CType(idRaWC.Value,Long)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (chFil Is Nothing) Then
                command.Parameters(22).Value = Global.System.DBNull.Value
            Else
                command.Parameters(22).Value = CType(chFil,String)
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
