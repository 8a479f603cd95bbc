Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _WorSco2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sco1k3() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorSco2.Sco1k3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sco1k3' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.Sco1k3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sco2k0() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorSco2.Sco2k0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sco2k0' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.Sco2k0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sco2k1() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorSco2.Sco2k1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sco2k1' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.Sco2k1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sco2k2() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorSco2.Sco2k2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sco2k2' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.Sco2k2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sco2k3() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorSco2.Sco2k3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sco2k3' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.Sco2k3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sco3k0() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorSco2.Sco3k0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sco3k0' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.Sco3k0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sco3k1() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorSco2.Sco3k1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sco3k1' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.Sco3k1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sco3k2() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorSco2.Sco3k2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sco3k2' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.Sco3k2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sco3k3() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorSco2.Sco3k3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sco3k3' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.Sco3k3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ScoOTH() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorSco2.ScoOTHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScoOTH' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.ScoOTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stDe_Me_Hh_MmChan() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorSco2.stDe_Me_Hh_MmChanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stDe_Me_Hh_MmChan' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.stDe_Me_Hh_MmChanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idRaWC() As Long
            Get
                Try 
                    Return CType(Me(Me.table_WorSco2.idRaWCColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idRaWC' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.idRaWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chFil() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorSco2.chFilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFil' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.chFilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSazKan4Null() As Boolean
            Return Me.IsNull(Me.table_WorSco2.stSazKan4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSazKan4Null()
            Me(Me.table_WorSco2.stSazKan4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsboAnoNeNull() As Boolean
            Return Me.IsNull(Me.table_WorSco2.boAnoNeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetboAnoNeNull()
            Me(Me.table_WorSco2.boAnoNeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypSazNull() As Boolean
            Return Me.IsNull(Me.table_WorSco2.stTypSazColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypSazNull()
            Me(Me.table_WorSco2.stTypSazColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSco0k0Null() As Boolean
            Return Me.IsNull(Me.table_WorSco2.Sco0k0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSco0k0Null()
            Me(Me.table_WorSco2.Sco0k0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSco0k1Null() As Boolean
            Return Me.IsNull(Me.table_WorSco2.Sco0k1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSco0k1Null()
            Me(Me.table_WorSco2.Sco0k1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSco0k2Null() As Boolean
            Return Me.IsNull(Me.table_WorSco2.Sco0k2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSco0k2Null()
            Me(Me.table_WorSco2.Sco0k2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSco0k3Null() As Boolean
            Return Me.IsNull(Me.table_WorSco2.Sco0k3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSco0k3Null()
            Me(Me.table_WorSco2.Sco0k3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSco1k0Null() As Boolean
            Return Me.IsNull(Me.table_WorSco2.Sco1k0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSco1k0Null()
            Me(Me.table_WorSco2.Sco1k0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSco1k1Null() As Boolean
            Return Me.IsNull(Me.table_WorSco2.Sco1k1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSco1k1Null()
            Me(Me.table_WorSco2.Sco1k1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSco1k2Null() As Boolean
            Return Me.IsNull(Me.table_WorSco2.Sco1k2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSco1k2Null()
            Me(Me.table_WorSco2.Sco1k2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSco1k3Null() As Boolean
            Return Me.IsNull(Me.table_WorSco2.Sco1k3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSco1k3Null()
            Me(Me.table_WorSco2.Sco1k3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSco2k0Null() As Boolean
            Return Me.IsNull(Me.table_WorSco2.Sco2k0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSco2k0Null()
            Me(Me.table_WorSco2.Sco2k0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSco2k1Null() As Boolean
            Return Me.IsNull(Me.table_WorSco2.Sco2k1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSco2k1Null()
            Me(Me.table_WorSco2.Sco2k1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSco2k2Null() As Boolean
            Return Me.IsNull(Me.table_WorSco2.Sco2k2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSco2k2Null()
            Me(Me.table_WorSco2.Sco2k2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSco2k3Null() As Boolean
            Return Me.IsNull(Me.table_WorSco2.Sco2k3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSco2k3Null()
            Me(Me.table_WorSco2.Sco2k3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSco3k0Null() As Boolean
            Return Me.IsNull(Me.table_WorSco2.Sco3k0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSco3k0Null()
            Me(Me.table_WorSco2.Sco3k0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSco3k1Null() As Boolean
            Return Me.IsNull(Me.table_WorSco2.Sco3k1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSco3k1Null()
            Me(Me.table_WorSco2.Sco3k1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSco3k2Null() As Boolean
            Return Me.IsNull(Me.table_WorSco2.Sco3k2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSco3k2Null()
            Me(Me.table_WorSco2.Sco3k2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSco3k3Null() As Boolean
            Return Me.IsNull(Me.table_WorSco2.Sco3k3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSco3k3Null()
            Me(Me.table_WorSco2.Sco3k3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScoOTHNull() As Boolean
            Return Me.IsNull(Me.table_WorSco2.ScoOTHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScoOTHNull()
            Me(Me.table_WorSco2.ScoOTHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstDe_Me_Hh_MmChanNull() As Boolean
            Return Me.IsNull(Me.table_WorSco2.stDe_Me_Hh_MmChanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstDe_Me_Hh_MmChanNull()
            Me(Me.table_WorSco2.stDe_Me_Hh_MmChanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidRaWCNull() As Boolean
            Return Me.IsNull(Me.table_WorSco2.idRaWCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidRaWCNull()
            Me(Me.table_WorSco2.idRaWCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschFilNull() As Boolean
            Return Me.IsNull(Me.table_WorSco2.chFilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchFilNull()
            Me(Me.table_WorSco2.chFilColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ListOddsRow
        Inherits Global.System.Data.DataRow
        
        Private tableListOdds As ListOddsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableListOdds = CType(Me.Table,ListOddsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.tableListOdds.idAutColumn),Long)
            End Get
            Set
                Me(Me.tableListOdds.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stEvent_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stEvent_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stEvent_ID' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stEvent_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stEvent_IDsaka() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stEvent_IDsakaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stEvent_IDsaka' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stEvent_IDsakaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSaKa4() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stSaKa4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSaKa4' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stSaKa4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property byIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.byIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'byIdent' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.byIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurz01() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stKurz01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurz01' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stKurz01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurz02() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stKurz02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurz02' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stKurz02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurz03() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stKurz03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurz03' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stKurz03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurz04() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stKurz04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurz04' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stKurz04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurz05() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stKurz05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurz05' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stKurz05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurz06() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stKurz06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurz06' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stKurz06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurz07() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stKurz07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurz07' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stKurz07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurz08() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stKurz08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurz08' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stKurz08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurz09() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stKurz09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurz09' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stKurz09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurz10() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stKurz10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurz10' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stKurz10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurz11() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stKurz11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurz11' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stKurz11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurz12() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stKurz12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurz12' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stKurz12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurz13() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stKurz13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurz13' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stKurz13Column) = value
            End Set
        End Property
        
    End Class
    
End Class
