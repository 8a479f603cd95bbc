Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SureBetsBbookRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKoefReturnNull()
            Me(Me.tableSureBetsBbook.sgKoefReturnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKoefReturn0Null() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.sgKoefReturn0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKoefReturn0Null()
            Me(Me.tableSureBetsBbook.sgKoefReturn0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisANull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.sgKurzCisAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisANull()
            Me(Me.tableSureBetsBbook.sgKurzCisAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisBNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.sgKurzCisBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisBNull()
            Me(Me.tableSureBetsBbook.sgKurzCisBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisCNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.sgKurzCisCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisCNull()
            Me(Me.tableSureBetsBbook.sgKurzCisCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisDNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.sgKurzCisDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisDNull()
            Me(Me.tableSureBetsBbook.sgKurzCisDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isst_BOOK_abcdNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.st_BOOK_abcdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setst_BOOK_abcdNull()
            Me(Me.tableSureBetsBbook.st_BOOK_abcdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisAbez_BLNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.sgKurzCisAbez_BLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisAbez_BLNull()
            Me(Me.tableSureBetsBbook.sgKurzCisAbez_BLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisBbez_BLNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.sgKurzCisBbez_BLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisBbez_BLNull()
            Me(Me.tableSureBetsBbook.sgKurzCisBbez_BLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisCbez_BLNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.sgKurzCisCbez_BLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisCbez_BLNull()
            Me(Me.tableSureBetsBbook.sgKurzCisCbez_BLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisDbez_BLNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.sgKurzCisDbez_BLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisDbez_BLNull()
            Me(Me.tableSureBetsBbook.sgKurzCisDbez_BLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidAut_SureBetsAbookNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.idAut_SureBetsAbookColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidAut_SureBetsAbookNull()
            Me(Me.tableSureBetsBbook.idAut_SureBetsAbookColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SureBetsCRow
        Inherits Global.System.Data.DataRow
        
        Private tableSureBetsC As SureBetsCDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSureBetsC = CType(Me.Table,SureBetsCDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.tableSureBetsC.idAutColumn),Long)
            End Get
            Set
                Me(Me.tableSureBetsC.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stEvent_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsC.stEvent_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stEvent_ID' in table 'SureBetsC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsC.stEvent_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut_SureBetsA() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsC.idAut_SureBetsAColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idAut_SureBetsA' in table 'SureBetsC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsC.idAut_SureBetsAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stEventID_SnizKurzy() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsC.stEventID_SnizKurzyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stEventID_SnizKurzy' in table 'SureBetsC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsC.stEventID_SnizKurzyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstEvent_IDNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsC.stEvent_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstEvent_IDNull()
            Me(Me.tableSureBetsC.stEvent_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidAut_SureBetsANull() As Boolean
            Return Me.IsNull(Me.tableSureBetsC.idAut_SureBetsAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidAut_SureBetsANull()
            Me(Me.tableSureBetsC.idAut_SureBetsAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstEventID_SnizKurzyNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsC.stEventID_SnizKurzyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstEventID_SnizKurzyNull()
            Me(Me.tableSureBetsC.stEventID_SnizKurzyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SureBetsDRow
        Inherits Global.System.Data.DataRow
        
        Private tableSureBetsD As SureBetsDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSureBetsD = CType(Me.Table,SureBetsDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.tableSureBetsD.idAutColumn),Long)
            End Get
            Set
                Me(Me.tableSureBetsD.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stEvent_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsD.stEvent_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stEvent_ID' in table 'SureBetsD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsD.stEvent_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut_SureBetsA() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsD.idAut_SureBetsAColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idAut_SureBetsA' in table 'SureBetsD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsD.idAut_SureBetsAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSEZN_Book4kurz() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsD.stSEZN_Book4kurzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSEZN_Book4kurz' in table 'SureBetsD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsD.stSEZN_Book4kurzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property byBook0Exch1() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsD.byBook0Exch1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'byBook0Exch1' in table 'SureBetsD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsD.byBook0Exch1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstEvent_IDNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsD.stEvent_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstEvent_IDNull()
            Me(Me.tableSureBetsD.stEvent_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidAut_SureBetsANull() As Boolean
            Return Me.IsNull(Me.tableSureBetsD.idAut_SureBetsAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidAut_SureBetsANull()
            Me(Me.tableSureBetsD.idAut_SureBetsAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSEZN_Book4kurzNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsD.stSEZN_Book4kurzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSEZN_Book4kurzNull()
            Me(Me.tableSureBetsD.stSEZN_Book4kurzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbyBook0Exch1Null() As Boolean
            Return Me.IsNull(Me.tableSureBetsD.byBook0Exch1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbyBook0Exch1Null()
            Me(Me.tableSureBetsD.byBook0Exch1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ValuBets1BookRow
        Inherits Global.System.Data.DataRow
        
        Private tableValuBets1Book As ValuBets1BookDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableValuBets1Book = CType(Me.Table,ValuBets1BookDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.tableValuBets1Book.idAutColumn),Long)
            End Get
            Set
                Me(Me.tableValuBets1Book.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stEvent_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableValuBets1Book.stEvent_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stEvent_ID' in table 'ValuBets1Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValuBets1Book.stEvent_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut_ListMatch() As Long
            Get
                Try 
                    Return CType(Me(Me.tableValuBets1Book.idAut_ListMatchColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idAut_ListMatch' in table 'ValuBets1Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValuBets1Book.idAut_ListMatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property daDateTimeMatchGMT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableValuBets1Book.daDateTimeMatchGMTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'daDateTimeMatchGMT' in table 'ValuBets1Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValuBets1Book.daDateTimeMatchGMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property daDateTimeMatchUser() As Date
            Get
                Try 
                    Return CType(Me(Me.tableValuBets1Book.daDateTimeMatchUserColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'daDateTimeMatchUser' in table 'ValuBets1Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValuBets1Book.daDateTimeMatchUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stLeague50() As String
            Get
                Try 
                    Return CType(Me(Me.tableValuBets1Book.stLeague50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stLeague50' in table 'ValuBets1Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValuBets1Book.stLeague50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stMatch50() As String
            Get
                Try 
                    Return CType(Me(Me.tableValuBets1Book.stMatch50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stMatch50' in table 'ValuBets1Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValuBets1Book.stMatch50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shTypKurNum() As Long
            Get
                Try 
                    Return CType(Me(Me.tableValuBets1Book.shTypKurNumColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shTypKurNum' in table 'ValuBets1Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValuBets1Book.shTypKurNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKurTex() As String
            Get
                Try 
                    Return CType(Me(Me.tableValuBets1Book.stTypKurTexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypKurTex' in table 'ValuBets1Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValuBets1Book.stTypKurTexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzBook() As String
            Get
                Try 
                    Return CType(Me(Me.tableValuBets1Book.sgKurzBookColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzBook' in table 'ValuBets1Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValuBets1Book.sgKurzBookColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKurzZobr() As String
            Get
                Try 
                    Return CType(Me(Me.tableValuBets1Book.stKurzZobrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKurzZobr' in table 'ValuBets1Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValuBets1Book.stKurzZobrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgProcNetWin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableValuBets1Book.sgProcNetWinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgProcNetWin' in table 'ValuBets1Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValuBets1Book.sgProcNetWinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stRezerva1() As String
            Get
                Try 
                    Return CType(Me(Me.tableValuBets1Book.stRezerva1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stRezerva1' in table 'ValuBets1Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValuBets1Book.stRezerva1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stRezerva2() As String
            Get
                Try 
                    Return CType(Me(Me.tableValuBets1Book.stRezerva2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stRezerva2' in table 'ValuBets1Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValuBets1Book.stRezerva2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stRezerva3() As String
            Get
                Try 
                    Return CType(Me(Me.tableValuBets1Book.stRezerva3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stRezerva3' in table 'ValuBets1Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValuBets1Book.stRezerva3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKurWAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableValuBets1Book.stTypKurWAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypKurWAY' in table 'ValuBets1Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValuBets1Book.stTypKurWAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stBookVyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableValuBets1Book.stBookVypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stBookVyp' in table 'ValuBets1Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValuBets1Book.stBookVypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstEvent_IDNull() As Boolean
            Return Me.IsNull(Me.tableValuBets1Book.stEvent_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstEvent_IDNull()
            Me(Me.tableValuBets1Book.stEvent_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidAut_ListMatchNull() As Boolean
            Return Me.IsNull(Me.tableValuBets1Book.idAut_ListMatchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidAut_ListMatchNull()
            Me(Me.tableValuBets1Book.idAut_ListMatchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdaDateTimeMatchGMTNull() As Boolean
            Return Me.IsNull(Me.tableValuBets1Book.daDateTimeMatchGMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdaDateTimeMatchGMTNull()
            Me(Me.tableValuBets1Book.daDateTimeMatchGMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdaDateTimeMatchUserNull() As Boolean
            Return Me.IsNull(Me.tableValuBets1Book.daDateTimeMatchUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdaDateTimeMatchUserNull()
            Me(Me.tableValuBets1Book.daDateTimeMatchUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstLeague50Null() As Boolean
            Return Me.IsNull(Me.tableValuBets1Book.stLeague50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstLeague50Null()
            Me(Me.tableValuBets1Book.stLeague50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstMatch50Null() As Boolean
            Return Me.IsNull(Me.tableValuBets1Book.stMatch50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstMatch50Null()
            Me(Me.tableValuBets1Book.stMatch50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsshTypKurNumNull() As Boolean
            Return Me.IsNull(Me.tableValuBets1Book.shTypKurNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetshTypKurNumNull()
            Me(Me.tableValuBets1Book.shTypKurNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypKurTexNull() As Boolean
            Return Me.IsNull(Me.tableValuBets1Book.stTypKurTexColumn)
        End Function
        
    End Class
    
End Class
