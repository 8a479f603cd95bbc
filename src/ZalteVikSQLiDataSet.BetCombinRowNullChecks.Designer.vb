Option Strict Off
Option Explicit On

Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BetCombinRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbPrAfVTOC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.dbPrAfVTOCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbPrAfVTOC' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.dbPrAfVTOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stVyhT_VTOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stVyhT_VTOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stVyhT_VTOC' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stVyhT_VTOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stVyhO_VTOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stVyhO_VTOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stVyhO_VTOC' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stVyhO_VTOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stCodeCurVTOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stCodeCurVTOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stCodeCurVTOC' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stCodeCurVTOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSaKa5D() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stSaKa5DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSaKa5D' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stSaKa5DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inTypKurNumZaklD() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.inTypKurNumZaklDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inTypKurNumZaklD' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.inTypKurNumZaklDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inTypKurNumAktD() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.inTypKurNumAktDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inTypKurNumAktD' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.inTypKurNumAktDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stBacLay3AktD() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stBacLay3AktDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stBacLay3AktD' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stBacLay3AktDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reOddTickD() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.reOddTickDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reOddTickD' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.reOddTickDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbAmountCurTickD() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.dbAmountCurTickDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbAmountCurTickD' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.dbAmountCurTickDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property byCheckUpDoD() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.byCheckUpDoDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'byCheckUpDoD' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.byCheckUpDoDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stCodeCurTickD() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stCodeCurTickDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stCodeCurTickD' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stCodeCurTickDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbVsazVTOD() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.dbVsazVTODColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbVsazVTOD' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.dbVsazVTODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbPrAfVTOD() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.dbPrAfVTODColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbPrAfVTOD' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.dbPrAfVTODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stVyhT_VTOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stVyhT_VTODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stVyhT_VTOD' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stVyhT_VTODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stVyhO_VTOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stVyhO_VTODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stVyhO_VTOD' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stVyhO_VTODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stCodeCurVTOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stCodeCurVTODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stCodeCurVTOD' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stCodeCurVTODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAutMatch() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.idAutMatchColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idAutMatch' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.idAutMatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inTipVyhratJenVklad_03() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.inTipVyhratJenVklad_03Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inTipVyhratJenVklad_03' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.inTipVyhratJenVklad_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stLeague50() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stLeague50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stLeague50' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stLeague50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidAut_ListMatchNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.idAut_ListMatchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidAut_ListMatchNull()
            Me(Me.tableBetCombin.idAut_ListMatchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdaMatchStartNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.daMatchStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdaMatchStartNull()
            Me(Me.tableBetCombin.daMatchStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstMatchDescrNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stMatchDescrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstMatchDescrNull()
            Me(Me.tableBetCombin.stMatchDescrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstMatchDescr3Null() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stMatchDescr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstMatchDescr3Null()
            Me(Me.tableBetCombin.stMatchDescr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreKoefSumNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.reKoefSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreKoefSumNull()
            Me(Me.tableBetCombin.reKoefSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreVkladCelkNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.reVkladCelkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreVkladCelkNull()
            Me(Me.tableBetCombin.reVkladCelkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreKoefMaxNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.reKoefMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreKoefMaxNull()
            Me(Me.tableBetCombin.reKoefMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreKoefMinNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.reKoefMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreKoefMinNull()
            Me(Me.tableBetCombin.reKoefMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSaKa5ANull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stSaKa5AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSaKa5ANull()
            Me(Me.tableBetCombin.stSaKa5AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinTypKurNumZaklANull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.inTypKurNumZaklAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinTypKurNumZaklANull()
            Me(Me.tableBetCombin.inTypKurNumZaklAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinTypKurNumAktANull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.inTypKurNumAktAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinTypKurNumAktANull()
            Me(Me.tableBetCombin.inTypKurNumAktAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstBacLay3AktANull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stBacLay3AktAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstBacLay3AktANull()
            Me(Me.tableBetCombin.stBacLay3AktAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreOddTickANull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.reOddTickAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreOddTickANull()
            Me(Me.tableBetCombin.reOddTickAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbAmountCurTickANull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.dbAmountCurTickAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbAmountCurTickANull()
            Me(Me.tableBetCombin.dbAmountCurTickAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbyCheckUpDoANull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.byCheckUpDoAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbyCheckUpDoANull()
            Me(Me.tableBetCombin.byCheckUpDoAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstCodeCurTickANull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stCodeCurTickAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstCodeCurTickANull()
            Me(Me.tableBetCombin.stCodeCurTickAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbVsazVTOANull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.dbVsazVTOAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbVsazVTOANull()
            Me(Me.tableBetCombin.dbVsazVTOAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbPrAfVTOANull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.dbPrAfVTOAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbPrAfVTOANull()
            Me(Me.tableBetCombin.dbPrAfVTOAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstVyhT_VTOANull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stVyhT_VTOAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstVyhT_VTOANull()
            Me(Me.tableBetCombin.stVyhT_VTOAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstVyhO_VTOANull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stVyhO_VTOAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstVyhO_VTOANull()
            Me(Me.tableBetCombin.stVyhO_VTOAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstCodeCurVTOANull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stCodeCurVTOAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstCodeCurVTOANull()
            Me(Me.tableBetCombin.stCodeCurVTOAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSaKa5BNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stSaKa5BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSaKa5BNull()
            Me(Me.tableBetCombin.stSaKa5BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinTypKurNumZaklBNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.inTypKurNumZaklBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinTypKurNumZaklBNull()
            Me(Me.tableBetCombin.inTypKurNumZaklBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinTypKurNumAktBNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.inTypKurNumAktBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinTypKurNumAktBNull()
            Me(Me.tableBetCombin.inTypKurNumAktBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstBacLay3AktBNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stBacLay3AktBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstBacLay3AktBNull()
            Me(Me.tableBetCombin.stBacLay3AktBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreOddTickBNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.reOddTickBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreOddTickBNull()
            Me(Me.tableBetCombin.reOddTickBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbAmountCurTickBNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.dbAmountCurTickBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbAmountCurTickBNull()
            Me(Me.tableBetCombin.dbAmountCurTickBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbyCheckUpDoBNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.byCheckUpDoBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbyCheckUpDoBNull()
            Me(Me.tableBetCombin.byCheckUpDoBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstCodeCurTickBNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stCodeCurTickBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstCodeCurTickBNull()
            Me(Me.tableBetCombin.stCodeCurTickBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbVsazVTOBNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.dbVsazVTOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbVsazVTOBNull()
            Me(Me.tableBetCombin.dbVsazVTOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbPrAfVTOBNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.dbPrAfVTOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbPrAfVTOBNull()
            Me(Me.tableBetCombin.dbPrAfVTOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstVyhT_VTOBNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stVyhT_VTOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstVyhT_VTOBNull()
            Me(Me.tableBetCombin.stVyhT_VTOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstVyhO_VTOBNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stVyhO_VTOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstVyhO_VTOBNull()
            Me(Me.tableBetCombin.stVyhO_VTOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstCodeCurVTOBNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stCodeCurVTOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstCodeCurVTOBNull()
            Me(Me.tableBetCombin.stCodeCurVTOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSaKa5CNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.stSaKa5CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSaKa5CNull()
            Me(Me.tableBetCombin.stSaKa5CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinTypKurNumZaklCNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.inTypKurNumZaklCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinTypKurNumZaklCNull()
            Me(Me.tableBetCombin.inTypKurNumZaklCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinTypKurNumAktCNull() As Boolean
            Return Me.IsNull(Me.tableBetCombin.inTypKurNumAktCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinTypKurNumAktCNull()
            Me(Me.tableBetCombin.inTypKurNumAktCColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
