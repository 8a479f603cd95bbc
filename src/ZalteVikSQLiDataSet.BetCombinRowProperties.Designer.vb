Option Strict Off
Option Explicit On

Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BetCombinRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBetCombin = CType(Me.Table,BetCombinDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.tableBetCombin.idAutColumn),Long)
            End Get
            Set
                Me(Me.tableBetCombin.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut_ListMatch() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.idAut_ListMatchColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idAut_ListMatch' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.idAut_ListMatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property daMatchStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.daMatchStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'daMatchStart' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.daMatchStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stMatchDescr() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stMatchDescrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stMatchDescr' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stMatchDescrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stMatchDescr3() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stMatchDescr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stMatchDescr3' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stMatchDescr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reKoefSum() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.reKoefSumColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reKoefSum' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.reKoefSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reVkladCelk() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.reVkladCelkColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reVkladCelk' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.reVkladCelkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reKoefMax() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.reKoefMaxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reKoefMax' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.reKoefMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reKoefMin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.reKoefMinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reKoefMin' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.reKoefMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSaKa5A() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stSaKa5AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSaKa5A' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stSaKa5AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inTypKurNumZaklA() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.inTypKurNumZaklAColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inTypKurNumZaklA' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.inTypKurNumZaklAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inTypKurNumAktA() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.inTypKurNumAktAColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inTypKurNumAktA' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.inTypKurNumAktAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stBacLay3AktA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stBacLay3AktAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stBacLay3AktA' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stBacLay3AktAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reOddTickA() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.reOddTickAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reOddTickA' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.reOddTickAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbAmountCurTickA() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.dbAmountCurTickAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbAmountCurTickA' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.dbAmountCurTickAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property byCheckUpDoA() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.byCheckUpDoAColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'byCheckUpDoA' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.byCheckUpDoAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stCodeCurTickA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stCodeCurTickAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stCodeCurTickA' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stCodeCurTickAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbVsazVTOA() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.dbVsazVTOAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbVsazVTOA' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.dbVsazVTOAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbPrAfVTOA() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.dbPrAfVTOAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbPrAfVTOA' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.dbPrAfVTOAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stVyhT_VTOA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stVyhT_VTOAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stVyhT_VTOA' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stVyhT_VTOAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stVyhO_VTOA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stVyhO_VTOAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stVyhO_VTOA' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stVyhO_VTOAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stCodeCurVTOA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stCodeCurVTOAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stCodeCurVTOA' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stCodeCurVTOAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSaKa5B() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stSaKa5BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSaKa5B' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stSaKa5BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inTypKurNumZaklB() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.inTypKurNumZaklBColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inTypKurNumZaklB' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.inTypKurNumZaklBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inTypKurNumAktB() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.inTypKurNumAktBColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inTypKurNumAktB' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.inTypKurNumAktBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stBacLay3AktB() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stBacLay3AktBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stBacLay3AktB' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stBacLay3AktBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reOddTickB() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.reOddTickBColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reOddTickB' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.reOddTickBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbAmountCurTickB() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.dbAmountCurTickBColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbAmountCurTickB' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.dbAmountCurTickBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property byCheckUpDoB() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.byCheckUpDoBColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'byCheckUpDoB' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.byCheckUpDoBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stCodeCurTickB() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stCodeCurTickBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stCodeCurTickB' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stCodeCurTickBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbVsazVTOB() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.dbVsazVTOBColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbVsazVTOB' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.dbVsazVTOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbPrAfVTOB() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.dbPrAfVTOBColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbPrAfVTOB' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.dbPrAfVTOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stVyhT_VTOB() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stVyhT_VTOBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stVyhT_VTOB' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stVyhT_VTOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stVyhO_VTOB() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stVyhO_VTOBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stVyhO_VTOB' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stVyhO_VTOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stCodeCurVTOB() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stCodeCurVTOBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stCodeCurVTOB' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stCodeCurVTOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSaKa5C() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stSaKa5CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSaKa5C' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stSaKa5CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inTypKurNumZaklC() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.inTypKurNumZaklCColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inTypKurNumZaklC' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.inTypKurNumZaklCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inTypKurNumAktC() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.inTypKurNumAktCColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inTypKurNumAktC' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.inTypKurNumAktCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stBacLay3AktC() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stBacLay3AktCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stBacLay3AktC' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stBacLay3AktCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reOddTickC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.reOddTickCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reOddTickC' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.reOddTickCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbAmountCurTickC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.dbAmountCurTickCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbAmountCurTickC' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.dbAmountCurTickCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property byCheckUpDoC() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.byCheckUpDoCColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'byCheckUpDoC' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.byCheckUpDoCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stCodeCurTickC() As String
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.stCodeCurTickCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stCodeCurTickC' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.stCodeCurTickCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbVsazVTOC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBetCombin.dbVsazVTOCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbVsazVTOC' in table 'BetCombin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBetCombin.dbVsazVTOCColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
