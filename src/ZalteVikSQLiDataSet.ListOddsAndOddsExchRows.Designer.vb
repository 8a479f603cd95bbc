Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ListOddsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurz14() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stKurz14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurz14' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stKurz14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurz15() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stKurz15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurz15' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stKurz15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurz16() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stKurz16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurz16' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stKurz16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurz17() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stKurz17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurz17' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stKurz17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurz18() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stKurz18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurz18' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stKurz18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property daLastWri() As Date
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.daLastWriColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'daLastWri' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.daLastWriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boAmeInv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.boAmeInvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boAmeInv' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.boAmeInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSour2() As String
            Get
                Try 
                    Return CType(Me(Me.tableListOdds.stSour2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSour2' in table 'ListOdds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListOdds.stSour2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstEvent_IDNull() As Boolean
            Return Me.IsNull(Me.tableListOdds.stEvent_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstEvent_IDNull()
            Me(Me.tableListOdds.stEvent_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstEvent_IDsakaNull() As Boolean
            Return Me.IsNull(Me.tableListOdds.stEvent_IDsakaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstEvent_IDsakaNull()
            Me(Me.tableListOdds.stEvent_IDsakaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSaKa4Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stSaKa4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSaKa4Null()
            Me(Me.tableListOdds.stSaKa4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbyIdentNull() As Boolean
            Return Me.IsNull(Me.tableListOdds.byIdentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbyIdentNull()
            Me(Me.tableListOdds.byIdentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKurz01Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stKurz01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKurz01Null()
            Me(Me.tableListOdds.stKurz01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKurz02Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stKurz02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKurz02Null()
            Me(Me.tableListOdds.stKurz02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKurz03Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stKurz03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKurz03Null()
            Me(Me.tableListOdds.stKurz03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKurz04Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stKurz04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKurz04Null()
            Me(Me.tableListOdds.stKurz04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKurz05Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stKurz05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKurz05Null()
            Me(Me.tableListOdds.stKurz05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKurz06Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stKurz06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKurz06Null()
            Me(Me.tableListOdds.stKurz06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKurz07Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stKurz07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKurz07Null()
            Me(Me.tableListOdds.stKurz07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKurz08Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stKurz08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKurz08Null()
            Me(Me.tableListOdds.stKurz08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKurz09Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stKurz09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKurz09Null()
            Me(Me.tableListOdds.stKurz09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKurz10Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stKurz10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKurz10Null()
            Me(Me.tableListOdds.stKurz10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKurz11Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stKurz11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKurz11Null()
            Me(Me.tableListOdds.stKurz11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKurz12Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stKurz12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKurz12Null()
            Me(Me.tableListOdds.stKurz12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKurz13Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stKurz13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKurz13Null()
            Me(Me.tableListOdds.stKurz13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKurz14Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stKurz14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKurz14Null()
            Me(Me.tableListOdds.stKurz14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKurz15Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stKurz15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKurz15Null()
            Me(Me.tableListOdds.stKurz15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKurz16Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stKurz16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKurz16Null()
            Me(Me.tableListOdds.stKurz16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKurz17Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stKurz17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKurz17Null()
            Me(Me.tableListOdds.stKurz17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKurz18Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stKurz18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKurz18Null()
            Me(Me.tableListOdds.stKurz18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdaLastWriNull() As Boolean
            Return Me.IsNull(Me.tableListOdds.daLastWriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdaLastWriNull()
            Me(Me.tableListOdds.daLastWriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsboAmeInvNull() As Boolean
            Return Me.IsNull(Me.tableListOdds.boAmeInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetboAmeInvNull()
            Me(Me.tableListOdds.boAmeInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSour2Null() As Boolean
            Return Me.IsNull(Me.tableListOdds.stSour2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSour2Null()
            Me(Me.tableListOdds.stSour2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OddsExchRow
        Inherits Global.System.Data.DataRow
        
        Private tableOddsExch As OddsExchDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOddsExch = CType(Me.Table,OddsExchDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.tableOddsExch.idAutColumn),Long)
            End Get
            Set
                Me(Me.tableOddsExch.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAutListMatch() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOddsExch.idAutListMatchColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idAutListMatch' in table 'OddsExch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOddsExch.idAutListMatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stExch4() As String
            Get
                Try 
                    Return CType(Me(Me.tableOddsExch.stExch4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stExch4' in table 'OddsExch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOddsExch.stExch4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inTypKurNum() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOddsExch.inTypKurNumColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inTypKurNum' in table 'OddsExch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOddsExch.inTypKurNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKurTex16() As String
            Get
                Try 
                    Return CType(Me(Me.tableOddsExch.stTypKurTex16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypKurTex16' in table 'OddsExch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOddsExch.stTypKurTex16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOddBAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableOddsExch.stOddBACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stOddBAC' in table 'OddsExch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOddsExch.stOddBACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgAmoBAC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableOddsExch.sgAmoBACColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgAmoBAC' in table 'OddsExch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOddsExch.sgAmoBACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stCur() As String
            Get
                Try 
                    Return CType(Me(Me.tableOddsExch.stCurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stCur' in table 'OddsExch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOddsExch.stCurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOddLAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableOddsExch.stOddLAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stOddLAY' in table 'OddsExch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOddsExch.stOddLAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgAmoLAY() As Single
            Get
                Try 
                    Return CType(Me(Me.tableOddsExch.sgAmoLAYColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgAmoLAY' in table 'OddsExch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOddsExch.sgAmoLAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSour2() As String
            Get
                Try 
                    Return CType(Me(Me.tableOddsExch.stSour2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSour2' in table 'OddsExch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOddsExch.stSour2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boAmeInv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOddsExch.boAmeInvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boAmeInv' in table 'OddsExch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOddsExch.boAmeInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidAutListMatchNull() As Boolean
            Return Me.IsNull(Me.tableOddsExch.idAutListMatchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidAutListMatchNull()
            Me(Me.tableOddsExch.idAutListMatchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstExch4Null() As Boolean
            Return Me.IsNull(Me.tableOddsExch.stExch4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstExch4Null()
            Me(Me.tableOddsExch.stExch4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinTypKurNumNull() As Boolean
            Return Me.IsNull(Me.tableOddsExch.inTypKurNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinTypKurNumNull()
            Me(Me.tableOddsExch.inTypKurNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypKurTex16Null() As Boolean
            Return Me.IsNull(Me.tableOddsExch.stTypKurTex16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypKurTex16Null()
            Me(Me.tableOddsExch.stTypKurTex16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstOddBACNull() As Boolean
            Return Me.IsNull(Me.tableOddsExch.stOddBACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstOddBACNull()
            Me(Me.tableOddsExch.stOddBACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgAmoBACNull() As Boolean
            Return Me.IsNull(Me.tableOddsExch.sgAmoBACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgAmoBACNull()
            Me(Me.tableOddsExch.sgAmoBACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstCurNull() As Boolean
            Return Me.IsNull(Me.tableOddsExch.stCurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstCurNull()
            Me(Me.tableOddsExch.stCurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstOddLAYNull() As Boolean
            Return Me.IsNull(Me.tableOddsExch.stOddLAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstOddLAYNull()
            Me(Me.tableOddsExch.stOddLAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgAmoLAYNull() As Boolean
            Return Me.IsNull(Me.tableOddsExch.sgAmoLAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgAmoLAYNull()
            Me(Me.tableOddsExch.sgAmoLAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSour2Null() As Boolean
            Return Me.IsNull(Me.tableOddsExch.stSour2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSour2Null()
            Me(Me.tableOddsExch.stSour2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsboAmeInvNull() As Boolean
            Return Me.IsNull(Me.tableOddsExch.boAmeInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetboAmeInvNull()
            Me(Me.tableOddsExch.boAmeInvColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BookExchOtherRow
        Inherits Global.System.Data.DataRow
        
        Private tableBookExchOther As BookExchOtherDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBookExchOther = CType(Me.Table,BookExchOtherDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.tableBookExchOther.idAutColumn),Long)
            End Get
            Set
                Me(Me.tableBookExchOther.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSakaZkr5() As String
            Get
                Try 
                    Return CType(Me(Me.tableBookExchOther.stSakaZkr5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSakaZkr5' in table 'BookExchOther' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBookExchOther.stSakaZkr5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSaKaUpl() As String
            Get
                Try 
                    Return CType(Me(Me.tableBookExchOther.stSaKaUplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSaKaUpl' in table 'BookExchOther' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBookExchOther.stSaKaUplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSakaZkr5Null() As Boolean
            Return Me.IsNull(Me.tableBookExchOther.stSakaZkr5Column)
        End Function
        
    End Class
    
End Class
