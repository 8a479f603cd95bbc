Option Strict Off
Option Explicit On

Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _VerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inTypKurzuPrv() As Long
            Get
                Try 
                    Return CType(Me(Me.table_Ver.inTypKurzuPrvColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inTypKurzuPrv' in table '_Ver' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_Ver.inTypKurzuPrvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stInfoDealer() As String
            Get
                Try 
                    Return CType(Me(Me.table_Ver.stInfoDealerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stInfoDealer' in table '_Ver' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_Ver.stInfoDealerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stRezerva() As String
            Get
                Try 
                    Return CType(Me(Me.table_Ver.stRezervaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stRezerva' in table '_Ver' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_Ver.stRezervaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stInfoProgram() As String
            Get
                Try 
                    Return CType(Me(Me.table_Ver.stInfoProgramColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stInfoProgram' in table '_Ver' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_Ver.stInfoProgramColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstVerNull() As Boolean
            Return Me.IsNull(Me.table_Ver.stVerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstVerNull()
            Me(Me.table_Ver.stVerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinTypKurzuPrvNull() As Boolean
            Return Me.IsNull(Me.table_Ver.inTypKurzuPrvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinTypKurzuPrvNull()
            Me(Me.table_Ver.inTypKurzuPrvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstInfoDealerNull() As Boolean
            Return Me.IsNull(Me.table_Ver.stInfoDealerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstInfoDealerNull()
            Me(Me.table_Ver.stInfoDealerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstRezervaNull() As Boolean
            Return Me.IsNull(Me.table_Ver.stRezervaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstRezervaNull()
            Me(Me.table_Ver.stRezervaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstInfoProgramNull() As Boolean
            Return Me.IsNull(Me.table_Ver.stInfoProgramColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstInfoProgramNull()
            Me(Me.table_Ver.stInfoProgramColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CurrRow
        Inherits Global.System.Data.DataRow
        
        Private tableCurr As CurrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCurr = CType(Me.Table,CurrDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.tableCurr.idAutColumn),Long)
            End Get
            Set
                Me(Me.tableCurr.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boCurrOpt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCurr.boCurrOptColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boCurrOpt' in table 'Curr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurr.boCurrOptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stCurr() As String
            Get
                Try 
                    Return CType(Me(Me.tableCurr.stCurrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stCurr' in table 'Curr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurr.stCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbRateFromEur() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCurr.dbRateFromEurColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbRateFromEur' in table 'Curr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurr.dbRateFromEurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbRate_0() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCurr.dbRate_0Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbRate_0' in table 'Curr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurr.dbRate_0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbRate_1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCurr.dbRate_1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbRate_1' in table 'Curr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurr.dbRate_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbRate_2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCurr.dbRate_2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbRate_2' in table 'Curr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurr.dbRate_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsboCurrOptNull() As Boolean
            Return Me.IsNull(Me.tableCurr.boCurrOptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetboCurrOptNull()
            Me(Me.tableCurr.boCurrOptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstCurrNull() As Boolean
            Return Me.IsNull(Me.tableCurr.stCurrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstCurrNull()
            Me(Me.tableCurr.stCurrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbRateFromEurNull() As Boolean
            Return Me.IsNull(Me.tableCurr.dbRateFromEurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbRateFromEurNull()
            Me(Me.tableCurr.dbRateFromEurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbRate_0Null() As Boolean
            Return Me.IsNull(Me.tableCurr.dbRate_0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbRate_0Null()
            Me(Me.tableCurr.dbRate_0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbRate_1Null() As Boolean
            Return Me.IsNull(Me.tableCurr.dbRate_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbRate_1Null()
            Me(Me.tableCurr.dbRate_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbRate_2Null() As Boolean
            Return Me.IsNull(Me.tableCurr.dbRate_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbRate_2Null()
            Me(Me.tableCurr.dbRate_2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BookRow
        Inherits Global.System.Data.DataRow
        
        Private tableBook As BookDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBook = CType(Me.Table,BookDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.tableBook.idAutColumn),Long)
            End Get
            Set
                Me(Me.tableBook.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stBook4() As String
            Get
                Try 
                    Return CType(Me(Me.tableBook.stBook4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stBook4' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.stBook4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stBookName() As String
            Get
                Try 
                    Return CType(Me(Me.tableBook.stBookNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stBookName' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.stBookNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stBookCur() As String
            Get
                Try 
                    Return CType(Me(Me.tableBook.stBookCurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stBookCur' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.stBookCurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stBookCur1ch() As String
            Get
                Try 
                    Return CType(Me(Me.tableBook.stBookCur1chColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stBookCur1ch' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.stBookCur1chColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbBookTax() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBook.dbBookTaxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbBookTax' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.dbBookTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boBookAkt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBook.boBookAktColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boBookAkt' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.boBookAktColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boBookDef() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBook.boBookDefColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boBookDef' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.boBookDefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbBookMin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBook.dbBookMinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbBookMin' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.dbBookMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inBookPrio() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBook.inBookPrioColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inBookPrio' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.inBookPrioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boBookMY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBook.boBookMYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boBookMY' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.boBookMYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boBookSource1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBook.boBookSource1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boBookSource1' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.boBookSource1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boBookSource2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBook.boBookSource2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boBookSource2' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.boBookSource2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boBookSource3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBook.boBookSource3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boBookSource3' in table 'Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBook.boBookSource3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstBook4Null() As Boolean
            Return Me.IsNull(Me.tableBook.stBook4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstBook4Null()
            Me(Me.tableBook.stBook4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstBookNameNull() As Boolean
            Return Me.IsNull(Me.tableBook.stBookNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstBookNameNull()
            Me(Me.tableBook.stBookNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstBookCurNull() As Boolean
            Return Me.IsNull(Me.tableBook.stBookCurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstBookCurNull()
            Me(Me.tableBook.stBookCurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstBookCur1chNull() As Boolean
            Return Me.IsNull(Me.tableBook.stBookCur1chColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstBookCur1chNull()
            Me(Me.tableBook.stBookCur1chColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbBookTaxNull() As Boolean
            Return Me.IsNull(Me.tableBook.dbBookTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbBookTaxNull()
            Me(Me.tableBook.dbBookTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsboBookAktNull() As Boolean
            Return Me.IsNull(Me.tableBook.boBookAktColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetboBookAktNull()
            Me(Me.tableBook.boBookAktColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsboBookDefNull() As Boolean
            Return Me.IsNull(Me.tableBook.boBookDefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetboBookDefNull()
            Me(Me.tableBook.boBookDefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbBookMinNull() As Boolean
            Return Me.IsNull(Me.tableBook.dbBookMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbBookMinNull()
            Me(Me.tableBook.dbBookMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinBookPrioNull() As Boolean
            Return Me.IsNull(Me.tableBook.inBookPrioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinBookPrioNull()
            Me(Me.tableBook.inBookPrioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsboBookMYNull() As Boolean
            Return Me.IsNull(Me.tableBook.boBookMYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetboBookMYNull()
            Me(Me.tableBook.boBookMYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsboBookSource1Null() As Boolean
            Return Me.IsNull(Me.tableBook.boBookSource1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetboBookSource1Null()
            Me(Me.tableBook.boBookSource1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsboBookSource2Null() As Boolean
            Return Me.IsNull(Me.tableBook.boBookSource2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetboBookSource2Null()
            Me(Me.tableBook.boBookSource2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsboBookSource3Null() As Boolean
            Return Me.IsNull(Me.tableBook.boBookSource3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetboBookSource3Null()
            Me(Me.tableBook.boBookSource3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ExchRow
        Inherits Global.System.Data.DataRow
        
        Private tableExch As ExchDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableExch = CType(Me.Table,ExchDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.tableExch.idAutColumn),Long)
            End Get
            Set
                Me(Me.tableExch.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stExch4() As String
            Get
                Try 
                    Return CType(Me(Me.tableExch.stExch4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stExch4' in table 'Exch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExch.stExch4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stExchName() As String
            Get
                Try 
                    Return CType(Me(Me.tableExch.stExchNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stExchName' in table 'Exch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExch.stExchNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stExchCur() As String
            Get
                Try 
                    Return CType(Me(Me.tableExch.stExchCurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stExchCur' in table 'Exch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExch.stExchCurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stExchCur1ch() As String
            Get
                Try 
                    Return CType(Me(Me.tableExch.stExchCur1chColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stExchCur1ch' in table 'Exch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExch.stExchCur1chColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbExchTax() As Single
            Get
                Try 
                    Return CType(Me(Me.tableExch.dbExchTaxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbExchTax' in table 'Exch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExch.dbExchTaxColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
