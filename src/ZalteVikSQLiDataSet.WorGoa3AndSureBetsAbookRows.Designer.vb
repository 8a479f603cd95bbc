Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _WorGoa3Row
        Inherits Global.System.Data.DataRow
        
        Private table_WorGoa3 As _WorGoa3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_WorGoa3 = CType(Me.Table,_WorGoa3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.table_WorGoa3.idAutColumn),Long)
            End Get
            Set
                Me(Me.table_WorGoa3.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSazKan4() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorGoa3.stSazKan4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSazKan4' in table '_WorGoa3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorGoa3.stSazKan4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boAnoNe() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table_WorGoa3.boAnoNeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boAnoNe' in table '_WorGoa3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorGoa3.boAnoNeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypSaz() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorGoa3.stTypSazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypSaz' in table '_WorGoa3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorGoa3.stTypSazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stNumGoa() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorGoa3.stNumGoaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stNumGoa' in table '_WorGoa3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorGoa3.stNumGoaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoaLt_N() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorGoa3.GoaLt_NColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GoaLt_N' in table '_WorGoa3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorGoa3.GoaLt_NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoaGt_N() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorGoa3.GoaGt_NColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GoaGt_N' in table '_WorGoa3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorGoa3.GoaGt_NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoaLtN() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorGoa3.GoaLtNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GoaLtN' in table '_WorGoa3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorGoa3.GoaLtNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoaEqN() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorGoa3.GoaEqNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GoaEqN' in table '_WorGoa3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorGoa3.GoaEqNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoaGtN() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorGoa3.GoaGtNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GoaGtN' in table '_WorGoa3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorGoa3.GoaGtNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stDe_Me_Hh_MmChan() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorGoa3.stDe_Me_Hh_MmChanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stDe_Me_Hh_MmChan' in table '_WorGoa3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorGoa3.stDe_Me_Hh_MmChanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idRaWC() As Long
            Get
                Try 
                    Return CType(Me(Me.table_WorGoa3.idRaWCColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idRaWC' in table '_WorGoa3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorGoa3.idRaWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chFil() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorGoa3.chFilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFil' in table '_WorGoa3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorGoa3.chFilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stBack_YN() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorGoa3.stBack_YNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stBack_YN' in table '_WorGoa3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorGoa3.stBack_YNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSazKan4Null() As Boolean
            Return Me.IsNull(Me.table_WorGoa3.stSazKan4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSazKan4Null()
            Me(Me.table_WorGoa3.stSazKan4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsboAnoNeNull() As Boolean
            Return Me.IsNull(Me.table_WorGoa3.boAnoNeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetboAnoNeNull()
            Me(Me.table_WorGoa3.boAnoNeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypSazNull() As Boolean
            Return Me.IsNull(Me.table_WorGoa3.stTypSazColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypSazNull()
            Me(Me.table_WorGoa3.stTypSazColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstNumGoaNull() As Boolean
            Return Me.IsNull(Me.table_WorGoa3.stNumGoaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstNumGoaNull()
            Me(Me.table_WorGoa3.stNumGoaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoaLt_NNull() As Boolean
            Return Me.IsNull(Me.table_WorGoa3.GoaLt_NColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoaLt_NNull()
            Me(Me.table_WorGoa3.GoaLt_NColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoaGt_NNull() As Boolean
            Return Me.IsNull(Me.table_WorGoa3.GoaGt_NColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoaGt_NNull()
            Me(Me.table_WorGoa3.GoaGt_NColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoaLtNNull() As Boolean
            Return Me.IsNull(Me.table_WorGoa3.GoaLtNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoaLtNNull()
            Me(Me.table_WorGoa3.GoaLtNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoaEqNNull() As Boolean
            Return Me.IsNull(Me.table_WorGoa3.GoaEqNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoaEqNNull()
            Me(Me.table_WorGoa3.GoaEqNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoaGtNNull() As Boolean
            Return Me.IsNull(Me.table_WorGoa3.GoaGtNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoaGtNNull()
            Me(Me.table_WorGoa3.GoaGtNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstDe_Me_Hh_MmChanNull() As Boolean
            Return Me.IsNull(Me.table_WorGoa3.stDe_Me_Hh_MmChanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstDe_Me_Hh_MmChanNull()
            Me(Me.table_WorGoa3.stDe_Me_Hh_MmChanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidRaWCNull() As Boolean
            Return Me.IsNull(Me.table_WorGoa3.idRaWCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidRaWCNull()
            Me(Me.table_WorGoa3.idRaWCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschFilNull() As Boolean
            Return Me.IsNull(Me.table_WorGoa3.chFilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchFilNull()
            Me(Me.table_WorGoa3.chFilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstBack_YNNull() As Boolean
            Return Me.IsNull(Me.table_WorGoa3.stBack_YNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstBack_YNNull()
            Me(Me.table_WorGoa3.stBack_YNColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SureBetsAbookRow
        Inherits Global.System.Data.DataRow
        
        Private tableSureBetsAbook As SureBetsAbookDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSureBetsAbook = CType(Me.Table,SureBetsAbookDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.tableSureBetsAbook.idAutColumn),Long)
            End Get
            Set
                Me(Me.tableSureBetsAbook.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stEvent_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsAbook.stEvent_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stEvent_ID' in table 'SureBetsAbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsAbook.stEvent_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut_ListMatch() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsAbook.idAut_ListMatchColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idAut_ListMatch' in table 'SureBetsAbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsAbook.idAut_ListMatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSpo3Sta3Sou5Wom3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsAbook.stSpo3Sta3Sou5Wom3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSpo3Sta3Sou5Wom3' in table 'SureBetsAbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsAbook.stSpo3Sta3Sou5Wom3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stLeague50() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsAbook.stLeague50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stLeague50' in table 'SureBetsAbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsAbook.stLeague50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stMatch50() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsAbook.stMatch50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stMatch50' in table 'SureBetsAbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsAbook.stMatch50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property daDateTimeMatchGMT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsAbook.daDateTimeMatchGMTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'daDateTimeMatchGMT' in table 'SureBetsAbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsAbook.daDateTimeMatchGMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property daDateTimeMatchUser() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsAbook.daDateTimeMatchUserColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'daDateTimeMatchUser' in table 'SureBetsAbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsAbook.daDateTimeMatchUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKomb() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsAbook.stTypKombColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypKomb' in table 'SureBetsAbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsAbook.stTypKombColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stParVyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsAbook.stParVypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stParVyp' in table 'SureBetsAbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsAbook.stParVypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inDavkaKomb() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsAbook.inDavkaKombColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inDavkaKomb' in table 'SureBetsAbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsAbook.inDavkaKombColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shTypKurNumZakl() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsAbook.shTypKurNumZaklColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shTypKurNumZakl' in table 'SureBetsAbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsAbook.shTypKurNumZaklColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKurTexZakl() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsAbook.stTypKurTexZaklColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypKurTexZakl' in table 'SureBetsAbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsAbook.stTypKurTexZaklColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKoefReturnMAX() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsAbook.sgKoefReturnMAXColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKoefReturnMAX' in table 'SureBetsAbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsAbook.sgKoefReturnMAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKoefReturnMaxN() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsAbook.sgKoefReturnMaxNColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKoefReturnMaxN' in table 'SureBetsAbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsAbook.sgKoefReturnMaxNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKoefReturnMax1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsAbook.sgKoefReturnMax1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKoefReturnMax1' in table 'SureBetsAbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsAbook.sgKoefReturnMax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKoefReturnMax0() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsAbook.sgKoefReturnMax0Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKoefReturnMax0' in table 'SureBetsAbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsAbook.sgKoefReturnMax0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property daDateTimeMatchVyp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsAbook.daDateTimeMatchVypColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'daDateTimeMatchVyp' in table 'SureBetsAbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsAbook.daDateTimeMatchVypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut_SureBetsA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsAbook.idAut_SureBetsAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idAut_SureBetsA' in table 'SureBetsAbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsAbook.idAut_SureBetsAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstEvent_IDNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsAbook.stEvent_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstEvent_IDNull()
            Me(Me.tableSureBetsAbook.stEvent_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidAut_ListMatchNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsAbook.idAut_ListMatchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidAut_ListMatchNull()
            Me(Me.tableSureBetsAbook.idAut_ListMatchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSpo3Sta3Sou5Wom3Null() As Boolean
            Return Me.IsNull(Me.tableSureBetsAbook.stSpo3Sta3Sou5Wom3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSpo3Sta3Sou5Wom3Null()
            Me(Me.tableSureBetsAbook.stSpo3Sta3Sou5Wom3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstLeague50Null() As Boolean
            Return Me.IsNull(Me.tableSureBetsAbook.stLeague50Column)
        End Function
        
    End Class
    
End Class
