Option Strict Off
Option Explicit On
Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ExchRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boExchAkt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableExch.boExchAktColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boExchAkt' in table 'Exch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExch.boExchAktColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boExchDef() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableExch.boExchDefColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boExchDef' in table 'Exch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExch.boExchDefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbExchMin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableExch.dbExchMinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbExchMin' in table 'Exch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExch.dbExchMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inExchPrio() As Long
            Get
                Try 
                    Return CType(Me(Me.tableExch.inExchPrioColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inExchPrio' in table 'Exch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExch.inExchPrioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstExch4Null() As Boolean
            Return Me.IsNull(Me.tableExch.stExch4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstExch4Null()
            Me(Me.tableExch.stExch4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstExchNameNull() As Boolean
            Return Me.IsNull(Me.tableExch.stExchNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstExchNameNull()
            Me(Me.tableExch.stExchNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstExchCurNull() As Boolean
            Return Me.IsNull(Me.tableExch.stExchCurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstExchCurNull()
            Me(Me.tableExch.stExchCurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstExchCur1chNull() As Boolean
            Return Me.IsNull(Me.tableExch.stExchCur1chColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstExchCur1chNull()
            Me(Me.tableExch.stExchCur1chColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbExchTaxNull() As Boolean
            Return Me.IsNull(Me.tableExch.dbExchTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbExchTaxNull()
            Me(Me.tableExch.dbExchTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsboExchAktNull() As Boolean
            Return Me.IsNull(Me.tableExch.boExchAktColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetboExchAktNull()
            Me(Me.tableExch.boExchAktColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsboExchDefNull() As Boolean
            Return Me.IsNull(Me.tableExch.boExchDefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetboExchDefNull()
            Me(Me.tableExch.boExchDefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbExchMinNull() As Boolean
            Return Me.IsNull(Me.tableExch.dbExchMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbExchMinNull()
            Me(Me.tableExch.dbExchMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinExchPrioNull() As Boolean
            Return Me.IsNull(Me.tableExch.inExchPrioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinExchPrioNull()
            Me(Me.tableExch.inExchPrioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class View_ListMatch_OddsExch1Row
        Inherits Global.System.Data.DataRow
        
        Private tableView_ListMatch_OddsExch1 As View_ListMatch_OddsExch1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableView_ListMatch_OddsExch1 = CType(Me.Table,View_ListMatch_OddsExch1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stEvent_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.stEvent_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stEvent_ID' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.stEvent_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSport3() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.stSport3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSport3' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.stSport3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stLeague50() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.stLeague50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stLeague50' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.stLeague50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stMatch50() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.stMatch50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stMatch50' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.stMatch50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property daDateTimeMatchUser() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.daDateTimeMatchUserColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'daDateTimeMatchUser' in table 'View_ListMatch_OddsExch1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.daDateTimeMatchUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.tableView_ListMatch_OddsExch1.idAutColumn),Long)
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAutListMatch() As Long
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.idAutListMatchColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idAutListMatch' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.idAutListMatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stExch4() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.stExch4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stExch4' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.stExch4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inTypKurNum() As Long
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.inTypKurNumColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inTypKurNum' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.inTypKurNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKurTex16() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.stTypKurTex16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypKurTex16' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.stTypKurTex16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgAmoBAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.sgAmoBACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgAmoBAC' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.sgAmoBACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgAmoLAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.sgAmoLAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgAmoLAY' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.sgAmoLAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgAmoBAC1() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.sgAmoBAC1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgAmoBAC1' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.sgAmoBAC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgAmoLAY1() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.sgAmoLAY1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgAmoLAY1' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.sgAmoLAY1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgAmoBAC2() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.sgAmoBAC2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgAmoBAC2' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.sgAmoBAC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgAmoLAY2() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.sgAmoLAY2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgAmoLAY2' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.sgAmoLAY2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stCur() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.stCurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stCur' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.stCurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSour2() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.stSour2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSour2' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.stSour2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOddBAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.stOddBACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stOddBAC' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.stOddBACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOddLAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.stOddLAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stOddLAY' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.stOddLAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOddBAC1() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.stOddBAC1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stOddBAC1' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.stOddBAC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOddLAY1() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.stOddLAY1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stOddLAY1' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.stOddLAY1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOddBAC2() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.stOddBAC2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stOddBAC2' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.stOddBAC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOddLAY2() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_OddsExch1.stOddLAY2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stOddLAY2' in table 'View_ListMatch_OddsExch1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_OddsExch1.stOddLAY2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstEvent_IDNull() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.stEvent_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstEvent_IDNull()
            Me(Me.tableView_ListMatch_OddsExch1.stEvent_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSport3Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.stSport3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSport3Null()
            Me(Me.tableView_ListMatch_OddsExch1.stSport3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstLeague50Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.stLeague50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstLeague50Null()
            Me(Me.tableView_ListMatch_OddsExch1.stLeague50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstMatch50Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.stMatch50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstMatch50Null()
            Me(Me.tableView_ListMatch_OddsExch1.stMatch50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdaDateTimeMatchUserNull() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.daDateTimeMatchUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdaDateTimeMatchUserNull()
            Me(Me.tableView_ListMatch_OddsExch1.daDateTimeMatchUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidAutListMatchNull() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.idAutListMatchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidAutListMatchNull()
            Me(Me.tableView_ListMatch_OddsExch1.idAutListMatchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstExch4Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.stExch4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstExch4Null()
            Me(Me.tableView_ListMatch_OddsExch1.stExch4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinTypKurNumNull() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.inTypKurNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinTypKurNumNull()
            Me(Me.tableView_ListMatch_OddsExch1.inTypKurNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypKurTex16Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.stTypKurTex16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypKurTex16Null()
            Me(Me.tableView_ListMatch_OddsExch1.stTypKurTex16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgAmoBACNull() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.sgAmoBACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgAmoBACNull()
            Me(Me.tableView_ListMatch_OddsExch1.sgAmoBACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgAmoLAYNull() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.sgAmoLAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgAmoLAYNull()
            Me(Me.tableView_ListMatch_OddsExch1.sgAmoLAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgAmoBAC1Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.sgAmoBAC1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgAmoBAC1Null()
            Me(Me.tableView_ListMatch_OddsExch1.sgAmoBAC1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgAmoLAY1Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.sgAmoLAY1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgAmoLAY1Null()
            Me(Me.tableView_ListMatch_OddsExch1.sgAmoLAY1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgAmoBAC2Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.sgAmoBAC2Column)
        End Function
        
    End Class
    
End Class
