Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BetCombinRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstBacLay3AktCNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stBacLay3AktCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstBacLay3AktCNull()
            Me(Me.tableBetCombin.stBacLay3AktCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreOddTickCNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.reOddTickCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreOddTickCNull()
            Me(Me.tableBetCombin.reOddTickCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbAmountCurTickCNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.dbAmountCurTickCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbAmountCurTickCNull()
            Me(Me.tableBetCombin.dbAmountCurTickCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbyCheckUpDoCNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.byCheckUpDoCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbyCheckUpDoCNull()
            Me(Me.tableBetCombin.byCheckUpDoCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstCodeCurTickCNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stCodeCurTickCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstCodeCurTickCNull()
            Me(Me.tableBetCombin.stCodeCurTickCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbVsazVTOCNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.dbVsazVTOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbVsazVTOCNull()
            Me(Me.tableBetCombin.dbVsazVTOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbPrAfVTOCNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.dbPrAfVTOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbPrAfVTOCNull()
            Me(Me.tableBetCombin.dbPrAfVTOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstVyhT_VTOCNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stVyhT_VTOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstVyhT_VTOCNull()
            Me(Me.tableBetCombin.stVyhT_VTOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstVyhO_VTOCNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stVyhO_VTOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstVyhO_VTOCNull()
            Me(Me.tableBetCombin.stVyhO_VTOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstCodeCurVTOCNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stCodeCurVTOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstCodeCurVTOCNull()
            Me(Me.tableBetCombin.stCodeCurVTOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSaKa5DNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stSaKa5DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSaKa5DNull()
            Me(Me.tableBetCombin.stSaKa5DColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinTypKurNumZaklDNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.inTypKurNumZaklDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinTypKurNumZaklDNull()
            Me(Me.tableBetCombin.inTypKurNumZaklDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinTypKurNumAktDNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.inTypKurNumAktDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinTypKurNumAktDNull()
            Me(Me.tableBetCombin.inTypKurNumAktDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstBacLay3AktDNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stBacLay3AktDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstBacLay3AktDNull()
            Me(Me.tableBetCombin.stBacLay3AktDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreOddTickDNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.reOddTickDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreOddTickDNull()
            Me(Me.tableBetCombin.reOddTickDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbAmountCurTickDNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.dbAmountCurTickDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbAmountCurTickDNull()
            Me(Me.tableBetCombin.dbAmountCurTickDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbyCheckUpDoDNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.byCheckUpDoDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbyCheckUpDoDNull()
            Me(Me.tableBetCombin.byCheckUpDoDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstCodeCurTickDNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stCodeCurTickDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstCodeCurTickDNull()
            Me(Me.tableBetCombin.stCodeCurTickDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbVsazVTODNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.dbVsazVTODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbVsazVTODNull()
            Me(Me.tableBetCombin.dbVsazVTODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbPrAfVTODNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.dbPrAfVTODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbPrAfVTODNull()
            Me(Me.tableBetCombin.dbPrAfVTODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstVyhT_VTODNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stVyhT_VTODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstVyhT_VTODNull()
            Me(Me.tableBetCombin.stVyhT_VTODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstVyhO_VTODNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stVyhO_VTODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstVyhO_VTODNull()
            Me(Me.tableBetCombin.stVyhO_VTODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstCodeCurVTODNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stCodeCurVTODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstCodeCurVTODNull()
            Me(Me.tableBetCombin.stCodeCurVTODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidAutMatchNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.idAutMatchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidAutMatchNull()
            Me(Me.tableBetCombin.idAutMatchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinTipVyhratJenVklad_03Null() As Boolean
            Return Me.IsNull(Me.tableBetCombin.inTipVyhratJenVklad_03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinTipVyhratJenVklad_03Null()
            Me(Me.tableBetCombin.inTipVyhratJenVklad_03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstLeague50Null() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stLeague50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstLeague50Null()
            Me(Me.tableBetCombin.stLeague50Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SureBetsARow
        Inherits Global.System.Data.DataRow
        
        Private tableSureBetsA As SureBetsADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSureBetsA = CType(Me.Table,SureBetsADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.tableSureBetsA.idAutColumn),Long)
            End Get
            Set
                Me(Me.tableSureBetsA.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stEvent_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsA.stEvent_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stEvent_ID' in table 'SureBetsA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsA.stEvent_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut_ListMatch() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsA.idAut_ListMatchColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idAut_ListMatch' in table 'SureBetsA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsA.idAut_ListMatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSpo3Sta3Sou5Wom3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsA.stSpo3Sta3Sou5Wom3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSpo3Sta3Sou5Wom3' in table 'SureBetsA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsA.stSpo3Sta3Sou5Wom3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stLeague50() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsA.stLeague50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stLeague50' in table 'SureBetsA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsA.stLeague50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stMatch50() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsA.stMatch50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stMatch50' in table 'SureBetsA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsA.stMatch50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property daDateTimeMatchGMT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsA.daDateTimeMatchGMTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'daDateTimeMatchGMT' in table 'SureBetsA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsA.daDateTimeMatchGMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKomb() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsA.stTypKombColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypKomb' in table 'SureBetsA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsA.stTypKombColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inDavkaKomb() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsA.inDavkaKombColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inDavkaKomb' in table 'SureBetsA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsA.inDavkaKombColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property daDateTimeMatchUser() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsA.daDateTimeMatchUserColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'daDateTimeMatchUser' in table 'SureBetsA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsA.daDateTimeMatchUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKoefReturnMAX() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsA.sgKoefReturnMAXColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKoefReturnMAX' in table 'SureBetsA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsA.sgKoefReturnMAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property daDateTimeMatchVyp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsA.daDateTimeMatchVypColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'daDateTimeMatchVyp' in table 'SureBetsA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsA.daDateTimeMatchVypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stParVyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsA.stParVypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stParVyp' in table 'SureBetsA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsA.stParVypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shTypKurNumZakl() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsA.shTypKurNumZaklColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shTypKurNumZakl' in table 'SureBetsA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsA.shTypKurNumZaklColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKurTexZakl() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsA.stTypKurTexZaklColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypKurTexZakl' in table 'SureBetsA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsA.stTypKurTexZaklColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKoefReturnMaxN() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsA.sgKoefReturnMaxNColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKoefReturnMaxN' in table 'SureBetsA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsA.sgKoefReturnMaxNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKoefReturnMax1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsA.sgKoefReturnMax1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKoefReturnMax1' in table 'SureBetsA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsA.sgKoefReturnMax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKoefReturnMax0() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsA.sgKoefReturnMax0Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKoefReturnMax0' in table 'SureBetsA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsA.sgKoefReturnMax0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstEvent_IDNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsA.stEvent_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstEvent_IDNull()
            Me(Me.tableSureBetsA.stEvent_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidAut_ListMatchNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsA.idAut_ListMatchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidAut_ListMatchNull()
            Me(Me.tableSureBetsA.idAut_ListMatchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSpo3Sta3Sou5Wom3Null() As Boolean
            Return Me.IsNull(Me.tableSureBetsA.stSpo3Sta3Sou5Wom3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSpo3Sta3Sou5Wom3Null()
            Me(Me.tableSureBetsA.stSpo3Sta3Sou5Wom3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstLeague50Null() As Boolean
            Return Me.IsNull(Me.tableSureBetsA.stLeague50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstLeague50Null()
            Me(Me.tableSureBetsA.stLeague50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstMatch50Null() As Boolean
            Return Me.IsNull(Me.tableSureBetsA.stMatch50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstMatch50Null()
            Me(Me.tableSureBetsA.stMatch50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdaDateTimeMatchGMTNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsA.daDateTimeMatchGMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdaDateTimeMatchGMTNull()
            Me(Me.tableSureBetsA.daDateTimeMatchGMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypKombNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsA.stTypKombColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypKombNull()
            Me(Me.tableSureBetsA.stTypKombColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinDavkaKombNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsA.inDavkaKombColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinDavkaKombNull()
            Me(Me.tableSureBetsA.inDavkaKombColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdaDateTimeMatchUserNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsA.daDateTimeMatchUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdaDateTimeMatchUserNull()
            Me(Me.tableSureBetsA.daDateTimeMatchUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKoefReturnMAXNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsA.sgKoefReturnMAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKoefReturnMAXNull()
            Me(Me.tableSureBetsA.sgKoefReturnMAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdaDateTimeMatchVypNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsA.daDateTimeMatchVypColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdaDateTimeMatchVypNull()
            Me(Me.tableSureBetsA.daDateTimeMatchVypColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstParVypNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsA.stParVypColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstParVypNull()
            Me(Me.tableSureBetsA.stParVypColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsshTypKurNumZaklNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsA.shTypKurNumZaklColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetshTypKurNumZaklNull()
            Me(Me.tableSureBetsA.shTypKurNumZaklColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
