Option Strict Off
Option Explicit On

Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class View_ListMatch_OddsExch1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgAmoBAC2Null()
            Me(Me.tableView_ListMatch_OddsExch1.sgAmoBAC2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgAmoLAY2Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.sgAmoLAY2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgAmoLAY2Null()
            Me(Me.tableView_ListMatch_OddsExch1.sgAmoLAY2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstCurNull() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.stCurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstCurNull()
            Me(Me.tableView_ListMatch_OddsExch1.stCurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSour2Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.stSour2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSour2Null()
            Me(Me.tableView_ListMatch_OddsExch1.stSour2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstOddBACNull() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.stOddBACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstOddBACNull()
            Me(Me.tableView_ListMatch_OddsExch1.stOddBACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstOddLAYNull() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.stOddLAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstOddLAYNull()
            Me(Me.tableView_ListMatch_OddsExch1.stOddLAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstOddBAC1Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.stOddBAC1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstOddBAC1Null()
            Me(Me.tableView_ListMatch_OddsExch1.stOddBAC1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstOddLAY1Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.stOddLAY1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstOddLAY1Null()
            Me(Me.tableView_ListMatch_OddsExch1.stOddLAY1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstOddBAC2Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.stOddBAC2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstOddBAC2Null()
            Me(Me.tableView_ListMatch_OddsExch1.stOddBAC2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstOddLAY2Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_OddsExch1.stOddLAY2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstOddLAY2Null()
            Me(Me.tableView_ListMatch_OddsExch1.stOddLAY2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ListMatchRow
        Inherits Global.System.Data.DataRow
        
        Private tableListMatch As ListMatchDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableListMatch = CType(Me.Table,ListMatchDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.tableListMatch.idAutColumn),Long)
            End Get
            Set
                Me(Me.tableListMatch.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stEvent_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.stEvent_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stEvent_ID' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.stEvent_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSport3() As String
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.stSport3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSport3' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.stSport3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKodSta3() As String
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.stKodSta3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKodSta3' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.stKodSta3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKodSou5() As String
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.stKodSou5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKodSou5' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.stKodSou5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKodWom3() As String
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.stKodWom3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKodWom3' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.stKodWom3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stCSN() As String
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.stCSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stCSN' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.stCSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shPrio() As Long
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.shPrioColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shPrio' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.shPrioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stStates19() As String
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.stStates19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stStates19' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.stStates19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stLeague50() As String
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.stLeague50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stLeague50' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.stLeague50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSpo3Sta3Sou5Wom3() As String
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.stSpo3Sta3Sou5Wom3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSpo3Sta3Sou5Wom3' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.stSpo3Sta3Sou5Wom3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property daDateTimeMatchGMT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.daDateTimeMatchGMTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'daDateTimeMatchGMT' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.daDateTimeMatchGMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property daDateTimeMatchUser() As Date
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.daDateTimeMatchUserColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'daDateTimeMatchUser' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.daDateTimeMatchUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stMatch50() As String
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.stMatch50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stMatch50' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.stMatch50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reKoefReturn() As Single
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.reKoefReturnColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reKoefReturn' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.reKoefReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOrder50() As String
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.stOrder50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stOrder50' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.stOrder50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stZkrDom5() As String
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.stZkrDom5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stZkrDom5' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.stZkrDom5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stZkrHos5() As String
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.stZkrHos5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stZkrHos5' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.stZkrHos5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inUrovSho() As Long
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.inUrovShoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inUrovSho' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.inUrovShoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSour2() As String
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.stSour2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSour2' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.stSour2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boDownCyk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.boDownCykColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boDownCyk' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.boDownCykColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stHosteSort20() As String
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.stHosteSort20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stHosteSort20' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.stHosteSort20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boAmeInv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.boAmeInvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boAmeInv' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.boAmeInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property loPocOddsBookOrExch() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableListMatch.loPocOddsBookOrExchColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loPocOddsBookOrExch' in table 'ListMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListMatch.loPocOddsBookOrExchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstEvent_IDNull() As Boolean
            Return Me.IsNull(Me.tableListMatch.stEvent_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstEvent_IDNull()
            Me(Me.tableListMatch.stEvent_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSport3Null() As Boolean
            Return Me.IsNull(Me.tableListMatch.stSport3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSport3Null()
            Me(Me.tableListMatch.stSport3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKodSta3Null() As Boolean
            Return Me.IsNull(Me.tableListMatch.stKodSta3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKodSta3Null()
            Me(Me.tableListMatch.stKodSta3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKodSou5Null() As Boolean
            Return Me.IsNull(Me.tableListMatch.stKodSou5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKodSou5Null()
            Me(Me.tableListMatch.stKodSou5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKodWom3Null() As Boolean
            Return Me.IsNull(Me.tableListMatch.stKodWom3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKodWom3Null()
            Me(Me.tableListMatch.stKodWom3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstCSNNull() As Boolean
            Return Me.IsNull(Me.tableListMatch.stCSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstCSNNull()
            Me(Me.tableListMatch.stCSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsshPrioNull() As Boolean
            Return Me.IsNull(Me.tableListMatch.shPrioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetshPrioNull()
            Me(Me.tableListMatch.shPrioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstStates19Null() As Boolean
            Return Me.IsNull(Me.tableListMatch.stStates19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstStates19Null()
            Me(Me.tableListMatch.stStates19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstLeague50Null() As Boolean
            Return Me.IsNull(Me.tableListMatch.stLeague50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstLeague50Null()
            Me(Me.tableListMatch.stLeague50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSpo3Sta3Sou5Wom3Null() As Boolean
            Return Me.IsNull(Me.tableListMatch.stSpo3Sta3Sou5Wom3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSpo3Sta3Sou5Wom3Null()
            Me(Me.tableListMatch.stSpo3Sta3Sou5Wom3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdaDateTimeMatchGMTNull() As Boolean
            Return Me.IsNull(Me.tableListMatch.daDateTimeMatchGMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdaDateTimeMatchGMTNull()
            Me(Me.tableListMatch.daDateTimeMatchGMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdaDateTimeMatchUserNull() As Boolean
            Return Me.IsNull(Me.tableListMatch.daDateTimeMatchUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdaDateTimeMatchUserNull()
            Me(Me.tableListMatch.daDateTimeMatchUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstMatch50Null() As Boolean
            Return Me.IsNull(Me.tableListMatch.stMatch50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstMatch50Null()
            Me(Me.tableListMatch.stMatch50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreKoefReturnNull() As Boolean
            Return Me.IsNull(Me.tableListMatch.reKoefReturnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreKoefReturnNull()
            Me(Me.tableListMatch.reKoefReturnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstOrder50Null() As Boolean
            Return Me.IsNull(Me.tableListMatch.stOrder50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstOrder50Null()
            Me(Me.tableListMatch.stOrder50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstZkrDom5Null() As Boolean
            Return Me.IsNull(Me.tableListMatch.stZkrDom5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstZkrDom5Null()
            Me(Me.tableListMatch.stZkrDom5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstZkrHos5Null() As Boolean
            Return Me.IsNull(Me.tableListMatch.stZkrHos5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstZkrHos5Null()
            Me(Me.tableListMatch.stZkrHos5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinUrovShoNull() As Boolean
            Return Me.IsNull(Me.tableListMatch.inUrovShoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinUrovShoNull()
            Me(Me.tableListMatch.inUrovShoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSour2Null() As Boolean
            Return Me.IsNull(Me.tableListMatch.stSour2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSour2Null()
            Me(Me.tableListMatch.stSour2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsboDownCykNull() As Boolean
            Return Me.IsNull(Me.tableListMatch.boDownCykColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetboDownCykNull()
            Me(Me.tableListMatch.boDownCykColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstHosteSort20Null() As Boolean
            Return Me.IsNull(Me.tableListMatch.stHosteSort20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstHosteSort20Null()
            Me(Me.tableListMatch.stHosteSort20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsboAmeInvNull() As Boolean
            Return Me.IsNull(Me.tableListMatch.boAmeInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetboAmeInvNull()
            Me(Me.tableListMatch.boAmeInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsloPocOddsBookOrExchNull() As Boolean
            Return Me.IsNull(Me.tableListMatch.loPocOddsBookOrExchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetloPocOddsBookOrExchNull()
            Me(Me.tableListMatch.loPocOddsBookOrExchColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
