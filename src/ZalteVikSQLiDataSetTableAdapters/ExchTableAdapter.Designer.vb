Namespace ZalteVikSQLiDataSetTableAdapters
    
    <System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    <System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")>  _
    Public Class ExchTableAdapter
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
            Me._adapter = New System.Data.SQLite.SQLiteDataAdapter
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Exch"
            tableMapping.ColumnMappings.Add("idAut", "idAut")
            tableMapping.ColumnMappings.Add("stExch4", "stExch4")
            tableMapping.ColumnMappings.Add("stExchName", "stExchName")
            tableMapping.ColumnMappings.Add("stExchCur", "stExchCur")
            tableMapping.ColumnMappings.Add("stExchCur1ch", "stExchCur1ch")
            tableMapping.ColumnMappings.Add("dbExchTax", "dbExchTax")
            tableMapping.ColumnMappings.Add("boExchAkt", "boExchAkt")
            tableMapping.ColumnMappings.Add("boExchDef", "boExchDef")
            tableMapping.ColumnMappings.Add("dbExchMin", "dbExchMin")
            tableMapping.ColumnMappings.Add("inExchPrio", "inExchPrio")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SQLite.SQLiteCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Exch] WHERE (([idAut] = @Original_idAut) AND ((@IsNull_stExch4 = 1 A"& _ 
                "ND [stExch4] IS NULL) OR ([stExch4] = @Original_stExch4)) AND ((@IsNull_stExchNa"& _ 
                "me = 1 AND [stExchName] IS NULL) OR ([stExchName] = @Original_stExchName)) AND (("& _ 
                "@IsNull_stExchCur = 1 AND [stExchCur] IS NULL) OR ([stExchCur] = @Original_stExc"& _ 
                "hCur)) AND ((@IsNull_stExchCur1ch = 1 AND [stExchCur1ch] IS NULL) OR ([stExchCur"& _ 
                "1ch] = @Original_stExchCur1ch)) AND ((@IsNull_dbExchTax = 1 AND [dbExchTax] IS N"& _ 
                "ULL) OR ([dbExchTax] = @Original_dbExchTax)) AND ((@IsNull_boExchAkt = 1 AND [bo"& _ 
                "ExchAkt] IS NULL) OR ([boExchAkt] = @Original_boExchAkt)) AND ((@IsNull_boExchDe"& _ 
                "f = 1 AND [boExchDef] IS NULL) OR ([boExchDef] = @Original_boExchDef)) AND ((@Is"& _ 
                "Null_dbExchMin = 1 AND [dbExchMin] IS NULL) OR ([dbExchMin] = @Original_dbExchMi"& _ 
                "n)) AND ((@IsNull_inExchPrio = 1 AND [inExchPrio] IS NULL) OR ([inExchPrio] = @Or"& _ 
                "iginal_inExchPrio)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SQLite.SQLiteParameter = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_idAut"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "idAut"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stExch4"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stExch4"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stExch4"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExch4"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stExchName"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stExchName"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stExchName"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExchName"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stExchCur"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stExchCur"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stExchCur"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExchCur"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stExchCur1ch"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stExchCur1ch"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stExchCur1ch"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExchCur1ch"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_dbExchTax"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "dbExchTax"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_dbExchTax"
            param.DbType = System.Data.DbType.[Single]
            param.DbType = System.Data.DbType.[Single]
            param.SourceColumn = "dbExchTax"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_boExchAkt"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "boExchAkt"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_boExchAkt"
            param.DbType = System.Data.DbType.[Boolean]
            param.DbType = System.Data.DbType.[Boolean]
            param.SourceColumn = "boExchAkt"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_boExchDef"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "boExchDef"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_boExchDef"
            param.DbType = System.Data.DbType.[Boolean]
            param.DbType = System.Data.DbType.[Boolean]
            param.SourceColumn = "boExchDef"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_dbExchMin"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "dbExchMin"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_dbExchMin"
            param.DbType = System.Data.DbType.[Single]
            param.DbType = System.Data.DbType.[Single]
            param.SourceColumn = "dbExchMin"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_inExchPrio"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "inExchPrio"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_inExchPrio"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "inExchPrio"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New System.Data.SQLite.SQLiteCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Exch] ([stExch4], [stExchName], [stExchCur], [stExchCur1ch], [dbExch"& _ 
                "Tax], [boExchAkt], [boExchDef], [dbExchMin], [inExchPrio]) VALUES (@stExch4, @st"& _ 
                "ExchName, @stExchCur, @stExchCur1ch, @dbExchTax, @boExchAkt, @boExchDef, @dbExch"& _ 
                "Min, @inExchPrio)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stExch4"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExch4"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stExchName"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExchName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stExchCur"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExchCur"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stExchCur1ch"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExchCur1ch"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbExchTax"
            param.DbType = System.Data.DbType.[Single]
            param.DbType = System.Data.DbType.[Single]
            param.SourceColumn = "dbExchTax"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@boExchAkt"
            param.DbType = System.Data.DbType.[Boolean]
            param.DbType = System.Data.DbType.[Boolean]
            param.SourceColumn = "boExchAkt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@boExchDef"
            param.DbType = System.Data.DbType.[Boolean]
            param.DbType = System.Data.DbType.[Boolean]
            param.SourceColumn = "boExchDef"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbExchMin"
            param.DbType = System.Data.DbType.[Single]
            param.DbType = System.Data.DbType.[Single]
            param.SourceColumn = "dbExchMin"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inExchPrio"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "inExchPrio"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New System.Data.SQLite.SQLiteCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Exch] SET [stExch4] = @stExch4, [stExchName] = @stExchName, [stExchCur] ="& _ 
                " @stExchCur, [stExchCur1ch] = @stExchCur1ch, [dbExchTax] = @dbExchTax, [boExchAk"& _ 
                "t] = @boExchAkt, [boExchDef] = @boExchDef, [dbExchMin] = @dbExchMin, [inExchPrio"& _ 
                "] = @inExchPrio WHERE (([idAut] = @Original_idAut) AND ((@IsNull_stExch4 = 1 AND"& _ 
                " [stExch4] IS NULL) OR ([stExch4] = @Original_stExch4)) AND ((@IsNull_stExchName "& _ 
                "= 1 AND [stExchName] IS NULL) OR ([stExchName] = @Original_stExchName)) AND ((@Is"& _ 
                "Null_stExchCur = 1 AND [stExchCur] IS NULL) OR ([stExchCur] = @Original_stExchCu"& _ 
                "r)) AND ((@IsNull_stExchCur1ch = 1 AND [stExchCur1ch] IS NULL) OR ([stExchCur1ch"& _ 
                "] = @Original_stExchCur1ch)) AND ((@IsNull_dbExchTax = 1 AND [dbExchTax] IS NULL"& _ 
                ") OR ([dbExchTax] = @Original_dbExchTax)) AND ((@IsNull_boExchAkt = 1 AND [boExc"& _ 
                "hAkt] IS NULL) OR ([boExchAkt] = @Original_boExchAkt)) AND ((@IsNull_boExchDef ="& _ 
                " 1 AND [boExchDef] IS NULL) OR ([boExchDef] = @Original_boExchDef)) AND ((@IsNul"& _ 
                "l_dbExchMin = 1 AND [dbExchMin] IS NULL) OR ([dbExchMin] = @Original_dbExchMin))"& _ 
                " AND ((@IsNull_inExchPrio = 1 AND [inExchPrio] IS NULL) OR ([inExchPrio] = @Origi"& _ 
                "nal_inExchPrio)))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stExch4"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExch4"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stExchName"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExchName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stExchCur"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExchCur"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stExchCur1ch"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExchCur1ch"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbExchTax"
            param.DbType = System.Data.DbType.[Single]
            param.DbType = System.Data.DbType.[Single]
            param.SourceColumn = "dbExchTax"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@boExchAkt"
            param.DbType = System.Data.DbType.[Boolean]
            param.DbType = System.Data.DbType.[Boolean]
            param.SourceColumn = "boExchAkt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@boExchDef"
            param.DbType = System.Data.DbType.[Boolean]
            param.DbType = System.Data.DbType.[Boolean]
            param.SourceColumn = "boExchDef"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbExchMin"
            param.DbType = System.Data.DbType.[Single]
            param.DbType = System.Data.DbType.[Single]
            param.SourceColumn = "dbExchMin"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inExchPrio"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "inExchPrio"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_idAut"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "idAut"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stExch4"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stExch4"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stExch4"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExch4"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stExchName"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stExchName"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stExchName"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExchName"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stExchCur"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stExchCur"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stExchCur"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExchCur"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stExchCur1ch"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stExchCur1ch"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stExchCur1ch"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExchCur1ch"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_dbExchTax"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "dbExchTax"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_dbExchTax"
            param.DbType = System.Data.DbType.[Single]
            param.DbType = System.Data.DbType.[Single]
            param.SourceColumn = "dbExchTax"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_boExchAkt"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "boExchAkt"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_boExchAkt"
            param.DbType = System.Data.DbType.[Boolean]
            param.DbType = System.Data.DbType.[Boolean]
            param.SourceColumn = "boExchAkt"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_boExchDef"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "boExchDef"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_boExchDef"
            param.DbType = System.Data.DbType.[Boolean]
            param.DbType = System.Data.DbType.[Boolean]
            param.SourceColumn = "boExchDef"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_dbExchMin"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "dbExchMin"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_dbExchMin"
            param.DbType = System.Data.DbType.[Single]
            param.DbType = System.Data.DbType.[Single]
            param.SourceColumn = "dbExchMin"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_inExchPrio"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "inExchPrio"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_inExchPrio"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "inExchPrio"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SQLite.SQLiteConnection
            Me._connection.ConnectionString = "data source=D:\ZalteVik\ZalteVik\_DATA\ZalteVik.DB"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SQLite.SQLiteCommand(5) {}
            Me._commandCollection(0) = New System.Data.SQLite.SQLiteCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [idAut], [stExch4], [stExchName], [stExchCur], [stExchCur1ch], [dbExchTax]"& _ 
                ", [boExchAkt], [boExchDef], [dbExchMin], [inExchPrio] FROM [Exch]"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New System.Data.SQLite.SQLiteCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM [Exch] "
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(2) = New System.Data.SQLite.SQLiteCommand
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "DELETE FROM [Exch] WHERE ([idAut] = @Original_idAut) "
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SQLite.SQLiteParameter = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_idAut"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "idAut"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stExch4"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stExch4"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stExch4"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExch4"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stExchName"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stExchName"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stExchName"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExchName"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stExchCur"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stExchCur"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stExchCur"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExchCur"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_stExchCur1ch"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stExchCur1ch"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_stExchCur1ch"
            param.DbType = System.Data.DbType.[String]
            param.SourceColumn = "stExchCur1ch"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_dbExchTax"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "dbExchTax"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_dbExchTax"
            param.DbType = System.Data.DbType.[Single]
            param.DbType = System.Data.DbType.[Single]
            param.SourceColumn = "dbExchTax"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_boExchAkt"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "boExchAkt"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_boExchAkt"
            param.DbType = System.Data.DbType.[Boolean]
            param.DbType = System.Data.DbType.[Boolean]
            param.SourceColumn = "boExchAkt"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_boExchDef"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "boExchDef"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_boExchDef"
            param.DbType = System.Data.DbType.[Boolean]
            param.DbType = System.Data.DbType.[Boolean]
            param.SourceColumn = "boExchDef"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_dbExchMin"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "dbExchMin"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_dbExchMin"
            param.DbType = System.Data.DbType.[Single]
            param.DbType = System.Data.DbType.[Single]
            param.SourceColumn = "dbExchMin"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@IsNull_inExchPrio"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "inExchPrio"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_inExchPrio"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "inExchPrio"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New System.Data.SQLite.SQLiteCommand
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT [idAut], [stExch4], [stExchName], [stExchCur], [stExchCur1ch], [dbExchTax]"& _ 
                ", [boExchAkt], [boExchDef], [dbExchMin], [inExchPrio] FROM [Exch] ORDER BY boExc"& _ 
                "hDef DESC, stExch4, idAut"
            Me._commandCollection(3).CommandType = System.Data.CommandType.Text
            Me._commandCollection(4) = New System.Data.SQLite.SQLiteCommand
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "INSERT INTO [Exch] ([stExch4], [stExchName], [stExchCur], [stExchCur1ch], [dbExch"& _ 
                "Tax], [boExchAkt], [boExchDef], [dbExchMin], [inExchPrio]) VALUES (@stExch4, @st"& _ 
                "ExchName, @stExchCur, @stExchCur1ch, @dbExchTax, @boExchAkt, @boExchDef, @dbExch"& _ 
                "Min, @inExchPrio)"
            Me._commandCollection(4).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stExch4"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stExch4"
            Me._commandCollection(4).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stExchName"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stExchName"
            Me._commandCollection(4).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stExchCur"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stExchCur"
            Me._commandCollection(4).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stExchCur1ch"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stExchCur1ch"
            Me._commandCollection(4).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbExchTax"
            param.DbType = System.Data.DbType.Decimal
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "dbExchTax"
            Me._commandCollection(4).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@boExchAkt"
            param.DbType = System.Data.DbType.[Boolean]
            param.DbType = System.Data.DbType.[Boolean]
            param.Size = 1
            param.SourceColumn = "boExchAkt"
            Me._commandCollection(4).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@boExchDef"
            param.DbType = System.Data.DbType.[Boolean]
            param.DbType = System.Data.DbType.[Boolean]
            param.Size = 1
            param.SourceColumn = "boExchDef"
            Me._commandCollection(4).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbExchMin"
            param.DbType = System.Data.DbType.Decimal
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "dbExchMin"
            Me._commandCollection(4).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inExchPrio"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inExchPrio"
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New System.Data.SQLite.SQLiteCommand
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "UPDATE [Exch] SET [stExch4] = @stExch4, [stExchName] = @stExchName, [stExchCur] ="& _ 
                " @stExchCur, [stExchCur1ch] = @stExchCur1ch, [dbExchTax] = @dbExchTax, [boExchAk"& _ 
                "t] = @boExchAkt, [boExchDef] = @boExchDef, [dbExchMin] = @dbExchMin, [inExchPrio"& _ 
                "] = @inExchPrio WHERE idAut = @Original_idAut"
            Me._commandCollection(5).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stExch4"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stExch4"
            Me._commandCollection(5).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stExchName"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stExchName"
            Me._commandCollection(5).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stExchCur"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stExchCur"
            Me._commandCollection(5).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stExchCur1ch"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "stExchCur1ch"
            Me._commandCollection(5).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbExchTax"
            param.DbType = System.Data.DbType.Decimal
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "dbExchTax"
            Me._commandCollection(5).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@boExchAkt"
            param.DbType = System.Data.DbType.[Boolean]
            param.DbType = System.Data.DbType.[Boolean]
            param.Size = 1
            param.SourceColumn = "boExchAkt"
            Me._commandCollection(5).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@boExchDef"
            param.DbType = System.Data.DbType.[Boolean]
            param.DbType = System.Data.DbType.[Boolean]
            param.Size = 1
            param.SourceColumn = "boExchDef"
            Me._commandCollection(5).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbExchMin"
            param.DbType = System.Data.DbType.Decimal
            param.DbType = System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "dbExchMin"
            Me._commandCollection(5).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inExchPrio"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inExchPrio"
            Me._commandCollection(5).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_idAut"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAut"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(5).Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As ZalteVikSQLiDataSet.ExchDataTable) As Integer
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
        Public Overridable Overloads Function FillBy_Def_stExch4(ByVal dataTable As ZalteVikSQLiDataSet.ExchDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As ZalteVikSQLiDataSet.ExchDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As ZalteVikSQLiDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Exch")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overridable Overloads Function DeleteQuery_ALL() As Integer
            Dim command As System.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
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
        Public Overridable Overloads Function DeleteQueryWHERE_idAut(ByVal Original_idAut As Long, ByVal IsNull_stExch4 As System.Nullable(Of Integer), ByVal Original_stExch4 As String, ByVal IsNull_stExchName As System.Nullable(Of Integer), ByVal Original_stExchName As String, ByVal IsNull_stExchCur As System.Nullable(Of Integer), ByVal Original_stExchCur As String, ByVal IsNull_stExchCur1ch As System.Nullable(Of Integer), ByVal Original_stExchCur1ch As String, ByVal IsNull_dbExchTax As System.Nullable(Of Integer), ByVal Original_dbExchTax As System.Nullable(Of Single), ByVal IsNull_boExchAkt As System.Nullable(Of Integer), ByVal Original_boExchAkt As System.Nullable(Of Boolean), ByVal IsNull_boExchDef As System.Nullable(Of Integer), ByVal Original_boExchDef As System.Nullable(Of Boolean), ByVal IsNull_dbExchMin As System.Nullable(Of Integer), ByVal Original_dbExchMin As System.Nullable(Of Single), ByVal IsNull_inExchPrio As System.Nullable(Of Integer), ByVal Original_inExchPrio As System.Nullable(Of Long)) As Integer
            Dim command As System.Data.SQLite.SQLiteCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(Original_idAut,Long)
            If (IsNull_stExch4.HasValue = true) Then
                command.Parameters(1).Value = CType(IsNull_stExch4.Value,Integer)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (Original_stExch4 Is Nothing) Then
                command.Parameters(2).Value = System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Original_stExch4,String)
            End If
            If (IsNull_stExchName.HasValue = true) Then
                command.Parameters(3).Value = CType(IsNull_stExchName.Value,Integer)
            Else
                command.Parameters(3).Value = System.DBNull.Value
            End If
            If (Original_stExchName Is Nothing) Then
                command.Parameters(4).Value = System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Original_stExchName,String)
            End If
            If (IsNull_stExchCur.HasValue = true) Then
                command.Parameters(5).Value = CType(IsNull_stExchCur.Value,Integer)
            Else
                command.Parameters(5).Value = System.DBNull.Value
            End If
            If (Original_stExchCur Is Nothing) Then
                command.Parameters(6).Value = System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(Original_stExchCur,String)
            End If
            If (IsNull_stExchCur1ch.HasValue = true) Then
                command.Parameters(7).Value = CType(IsNull_stExchCur1ch.Value,Integer)
            Else
                command.Parameters(7).Value = System.DBNull.Value
            End If
            If (Original_stExchCur1ch Is Nothing) Then
                command.Parameters(8).Value = System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(Original_stExchCur1ch,String)
            End If
            If (IsNull_dbExchTax.HasValue = true) Then
                command.Parameters(9).Value = CType(IsNull_dbExchTax.Value,Integer)
            Else
                command.Parameters(9).Value = System.DBNull.Value
            End If
            If (Original_dbExchTax.HasValue = true) Then
                command.Parameters(10).Value = CType(Original_dbExchTax.Value,Single)
            Else
                command.Parameters(10).Value = System.DBNull.Value
            End If
            If (IsNull_boExchAkt.HasValue = true) Then
                command.Parameters(11).Value = CType(IsNull_boExchAkt.Value,Integer)
            Else
                command.Parameters(11).Value = System.DBNull.Value
            End If
            If (Original_boExchAkt.HasValue = true) Then
                command.Parameters(12).Value = CType(Original_boExchAkt.Value,Boolean)
            Else
                command.Parameters(12).Value = System.DBNull.Value
            End If
            If (IsNull_boExchDef.HasValue = true) Then
                command.Parameters(13).Value = CType(IsNull_boExchDef.Value,Integer)
            Else
                command.Parameters(13).Value = System.DBNull.Value
            End If
            If (Original_boExchDef.HasValue = true) Then
                command.Parameters(14).Value = CType(Original_boExchDef.Value,Boolean)
            Else
                command.Parameters(14).Value = System.DBNull.Value
            End If
            If (IsNull_dbExchMin.HasValue = true) Then
                command.Parameters(15).Value = CType(IsNull_dbExchMin.Value,Integer)
            Else
                command.Parameters(15).Value = System.DBNull.Value
            End If
            If (Original_dbExchMin.HasValue = true) Then
                command.Parameters(16).Value = CType(Original_dbExchMin.Value,Single)
            Else
                command.Parameters(16).Value = System.DBNull.Value
            End If
            If (IsNull_inExchPrio.HasValue = true) Then
                command.Parameters(17).Value = CType(IsNull_inExchPrio.Value,Integer)
            Else
                command.Parameters(17).Value = System.DBNull.Value
            End If
            If (Original_inExchPrio.HasValue = true) Then
                command.Parameters(18).Value = CType(Original_inExchPrio.Value,Long)
            Else
                command.Parameters(18).Value = System.DBNull.Value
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
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overridable Overloads Function InsertQuery(ByVal stExch4 As String, ByVal stExchName As String, ByVal stExchCur As String, ByVal stExchCur1ch As String, ByVal dbExchTax As System.Nullable(Of Decimal), ByVal boExchAkt As System.Nullable(Of Boolean), ByVal boExchDef As System.Nullable(Of Boolean), ByVal dbExchMin As System.Nullable(Of Decimal), ByVal inExchPrio As System.Nullable(Of Long)) As Integer
            Dim command As System.Data.SQLite.SQLiteCommand = Me.CommandCollection(4)
            If (stExch4 Is Nothing) Then
                command.Parameters(0).Value = System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stExch4,String)
            End If
            If (stExchName Is Nothing) Then
                command.Parameters(1).Value = System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(stExchName,String)
            End If
            If (stExchCur Is Nothing) Then
                command.Parameters(2).Value = System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(stExchCur,String)
            End If
            If (stExchCur1ch Is Nothing) Then
                command.Parameters(3).Value = System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(stExchCur1ch,String)
            End If
            If (dbExchTax.HasValue = true) Then
                command.Parameters(4).Value = CType(dbExchTax.Value,Decimal)
            Else
                command.Parameters(4).Value = System.DBNull.Value
            End If
            If (boExchAkt.HasValue = true) Then
                command.Parameters(5).Value = CType(boExchAkt.Value,Boolean)
            Else
                command.Parameters(5).Value = System.DBNull.Value
            End If
            If (boExchDef.HasValue = true) Then
                command.Parameters(6).Value = CType(boExchDef.Value,Boolean)
            Else
                command.Parameters(6).Value = System.DBNull.Value
            End If
            If (dbExchMin.HasValue = true) Then
                command.Parameters(7).Value = CType(dbExchMin.Value,Decimal)
            Else
                command.Parameters(7).Value = System.DBNull.Value
            End If
            If (inExchPrio.HasValue = true) Then
                command.Parameters(8).Value = CType(inExchPrio.Value,Long)
            Else
                command.Parameters(8).Value = System.DBNull.Value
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
        Public Overridable Overloads Function UpdateQuery(ByVal stExch4 As String, ByVal stExchName As String, ByVal stExchCur As String, ByVal stExchCur1ch As String, ByVal dbExchTax As System.Nullable(Of Decimal), ByVal boExchAkt As System.Nullable(Of Boolean), ByVal boExchDef As System.Nullable(Of Boolean), ByVal dbExchMin As System.Nullable(Of Decimal), ByVal inExchPrio As System.Nullable(Of Long), ByVal Original_idAut As Long) As Integer
            Dim command As System.Data.SQLite.SQLiteCommand = Me.CommandCollection(5)
            If (stExch4 Is Nothing) Then
                command.Parameters(0).Value = System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(stExch4,String)
            End If
            If (stExchName Is Nothing) Then
                command.Parameters(1).Value = System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(stExchName,String)
            End If
            If (stExchCur Is Nothing) Then
                command.Parameters(2).Value = System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(stExchCur,String)
            End If
            If (stExchCur1ch Is Nothing) Then
                command.Parameters(3).Value = System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(stExchCur1ch,String)
            End If
            If (dbExchTax.HasValue = true) Then
                command.Parameters(4).Value = CType(dbExchTax.Value,Decimal)
            Else
                command.Parameters(4).Value = System.DBNull.Value
            End If
            If (boExchAkt.HasValue = true) Then
                command.Parameters(5).Value = CType(boExchAkt.Value,Boolean)
            Else
                command.Parameters(5).Value = System.DBNull.Value
            End If
            If (boExchDef.HasValue = true) Then
                command.Parameters(6).Value = CType(boExchDef.Value,Boolean)
            Else
                command.Parameters(6).Value = System.DBNull.Value
            End If
            If (dbExchMin.HasValue = true) Then
                command.Parameters(7).Value = CType(dbExchMin.Value,Decimal)
            Else
                command.Parameters(7).Value = System.DBNull.Value
            End If
            If (inExchPrio.HasValue = true) Then
                command.Parameters(8).Value = CType(inExchPrio.Value,Long)
            Else
                command.Parameters(8).Value = System.DBNull.Value
            End If
            command.Parameters(9).Value = CType(Original_idAut,Long)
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
