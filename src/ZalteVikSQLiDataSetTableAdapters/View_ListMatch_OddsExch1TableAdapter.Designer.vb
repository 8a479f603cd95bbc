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
    Public Class View_ListMatch_OddsExch1TableAdapter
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
            tableMapping.DataSetTable = "View_ListMatch_OddsExch1"
            tableMapping.ColumnMappings.Add("stEvent_ID", "stEvent_ID")
            tableMapping.ColumnMappings.Add("stSport3", "stSport3")
            tableMapping.ColumnMappings.Add("stLeague50", "stLeague50")
            tableMapping.ColumnMappings.Add("stMatch50", "stMatch50")
            tableMapping.ColumnMappings.Add("daDateTimeMatchUser", "daDateTimeMatchUser")
            tableMapping.ColumnMappings.Add("idAut", "idAut")
            tableMapping.ColumnMappings.Add("idAutListMatch", "idAutListMatch")
            tableMapping.ColumnMappings.Add("stExch4", "stExch4")
            tableMapping.ColumnMappings.Add("inTypKurNum", "inTypKurNum")
            tableMapping.ColumnMappings.Add("stTypKurTex16", "stTypKurTex16")
            tableMapping.ColumnMappings.Add("sgAmoBAC", "sgAmoBAC")
            tableMapping.ColumnMappings.Add("sgAmoLAY", "sgAmoLAY")
            tableMapping.ColumnMappings.Add("sgAmoBAC1", "sgAmoBAC1")
            tableMapping.ColumnMappings.Add("sgAmoLAY1", "sgAmoLAY1")
            tableMapping.ColumnMappings.Add("sgAmoBAC2", "sgAmoBAC2")
            tableMapping.ColumnMappings.Add("sgAmoLAY2", "sgAmoLAY2")
            tableMapping.ColumnMappings.Add("stCur", "stCur")
            tableMapping.ColumnMappings.Add("stSour2", "stSour2")
            tableMapping.ColumnMappings.Add("stOddBAC", "stOddBAC")
            tableMapping.ColumnMappings.Add("stOddLAY", "stOddLAY")
            tableMapping.ColumnMappings.Add("stOddBAC1", "stOddBAC1")
            tableMapping.ColumnMappings.Add("stOddLAY1", "stOddLAY1")
            tableMapping.ColumnMappings.Add("stOddBAC2", "stOddBAC2")
            tableMapping.ColumnMappings.Add("stOddLAY2", "stOddLAY2")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=D:\ZalteVik\ZalteVik\_DATA\ZalteVik.DB"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT stEvent_ID, stSport3, stLeague50, stMatch50, daDateTimeMatchUser, idAut, "& _ 
                "idAutListMatch, stExch4, inTypKurNum, stTypKurTex16, sgAmoBAC, sgAmoLAY, sgAmoBA"& _ 
                "C1, sgAmoLAY1, sgAmoBAC2, sgAmoLAY2, stCur, stSour2, stOddBAC, stOddBAC1, stOddB"& _ 
                "AC2, stOddLAY, stOddLAY1, stOddLAY2 FROM View_ListMatch_OddsExch1"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT stEvent_ID, stSport3, stLeague50, stMatch50, daDateTimeMatchUser, idAut, "& _ 
                "idAutListMatch, stExch4, inTypKurNum, stTypKurTex16, sgAmoBAC, sgAmoLAY, sgAmoBA"& _ 
                "C1, sgAmoLAY1, sgAmoBAC2, sgAmoLAY2, stCur, stSour2, stOddBAC, stOddBAC1, stOddB"& _ 
                "AC2, stOddLAY, stOddLAY1, stOddLAY2 FROM View_ListMatch_OddsExch1 WHERE (idAutLi"& _ 
                "stMatch = @idAutListMatch) OR (@stALL = 'ALL') ORDER BY daDateTimeMatchUser, stM"& _ 
                "atch50, inTypKurNum"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAutListMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAutListMatch"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stALL"
            param.DbType = Global.System.Data.DbType.AnsiString
            param.Size = 1024
            param.SourceColumn = ""
            Me._commandCollection(1).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ZalteVikSQLiDataSet.View_ListMatch_OddsExch1DataTable) As Integer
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
        Public Overloads Overridable Function FillBy_IdAutListMatchORall(ByVal dataTable As ZalteVikSQLiDataSet.View_ListMatch_OddsExch1DataTable, ByVal idAutListMatch As Global.System.Nullable(Of Long), ByVal stALL As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (idAutListMatch.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(idAutListMatch.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (stALL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("stALL")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(stALL,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
