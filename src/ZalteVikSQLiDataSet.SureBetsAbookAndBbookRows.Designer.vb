Option Strict Off
Option Explicit On

Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SureBetsAbookRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstLeague50Null()
            Me(Me.tableSureBetsAbook.stLeague50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstMatch50Null() As Boolean
            Return Me.IsNull(Me.tableSureBetsAbook.stMatch50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstMatch50Null()
            Me(Me.tableSureBetsAbook.stMatch50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdaDateTimeMatchGMTNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsAbook.daDateTimeMatchGMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdaDateTimeMatchGMTNull()
            Me(Me.tableSureBetsAbook.daDateTimeMatchGMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdaDateTimeMatchUserNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsAbook.daDateTimeMatchUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdaDateTimeMatchUserNull()
            Me(Me.tableSureBetsAbook.daDateTimeMatchUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypKombNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsAbook.stTypKombColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypKombNull()
            Me(Me.tableSureBetsAbook.stTypKombColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstParVypNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsAbook.stParVypColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstParVypNull()
            Me(Me.tableSureBetsAbook.stParVypColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinDavkaKombNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsAbook.inDavkaKombColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinDavkaKombNull()
            Me(Me.tableSureBetsAbook.inDavkaKombColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsshTypKurNumZaklNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsAbook.shTypKurNumZaklColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetshTypKurNumZaklNull()
            Me(Me.tableSureBetsAbook.shTypKurNumZaklColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypKurTexZaklNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsAbook.stTypKurTexZaklColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypKurTexZaklNull()
            Me(Me.tableSureBetsAbook.stTypKurTexZaklColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKoefReturnMAXNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsAbook.sgKoefReturnMAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKoefReturnMAXNull()
            Me(Me.tableSureBetsAbook.sgKoefReturnMAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKoefReturnMaxNNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsAbook.sgKoefReturnMaxNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKoefReturnMaxNNull()
            Me(Me.tableSureBetsAbook.sgKoefReturnMaxNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKoefReturnMax1Null() As Boolean
            Return Me.IsNull(Me.tableSureBetsAbook.sgKoefReturnMax1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKoefReturnMax1Null()
            Me(Me.tableSureBetsAbook.sgKoefReturnMax1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKoefReturnMax0Null() As Boolean
            Return Me.IsNull(Me.tableSureBetsAbook.sgKoefReturnMax0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKoefReturnMax0Null()
            Me(Me.tableSureBetsAbook.sgKoefReturnMax0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdaDateTimeMatchVypNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsAbook.daDateTimeMatchVypColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdaDateTimeMatchVypNull()
            Me(Me.tableSureBetsAbook.daDateTimeMatchVypColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidAut_SureBetsANull() As Boolean
            Return Me.IsNull(Me.tableSureBetsAbook.idAut_SureBetsAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidAut_SureBetsANull()
            Me(Me.tableSureBetsAbook.idAut_SureBetsAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SureBetsBbookRow
        Inherits Global.System.Data.DataRow
        
        Private tableSureBetsBbook As SureBetsBbookDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSureBetsBbook = CType(Me.Table,SureBetsBbookDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.tableSureBetsBbook.idAutColumn),Long)
            End Get
            Set
                Me(Me.tableSureBetsBbook.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stEvent_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.stEvent_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stEvent_ID' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.stEvent_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shTypKurNumA() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.shTypKurNumAColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shTypKurNumA' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.shTypKurNumAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKurTexA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.stTypKurTexAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypKurTexA' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.stTypKurTexAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shTypKurNumB() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.shTypKurNumBColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shTypKurNumB' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.shTypKurNumBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKurTexB() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.stTypKurTexBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypKurTexB' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.stTypKurTexBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shTypKurNumC() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.shTypKurNumCColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shTypKurNumC' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.shTypKurNumCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKurTexC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.stTypKurTexCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypKurTexC' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.stTypKurTexCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shTypKurNumD() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.shTypKurNumDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shTypKurNumD' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.shTypKurNumDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKurTexD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.stTypKurTexDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypKurTexD' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.stTypKurTexDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKomb() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.stTypKombColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypKomb' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.stTypKombColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property st_BL_01nA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.st_BL_01nAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'st_BL_01nA' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.st_BL_01nAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property st_BL_abcd() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.st_BL_abcdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'st_BL_abcd' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.st_BL_abcdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKoefReturn() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.sgKoefReturnColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKoefReturn' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.sgKoefReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKoefReturn0() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.sgKoefReturn0Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKoefReturn0' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.sgKoefReturn0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisA() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.sgKurzCisAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisA' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.sgKurzCisAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisB() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.sgKurzCisBColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisB' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.sgKurzCisBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.sgKurzCisCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisC' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.sgKurzCisCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisD() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.sgKurzCisDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisD' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.sgKurzCisDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property st_BOOK_abcd() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.st_BOOK_abcdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'st_BOOK_abcd' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.st_BOOK_abcdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisAbez_BL() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.sgKurzCisAbez_BLColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisAbez_BL' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.sgKurzCisAbez_BLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisBbez_BL() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.sgKurzCisBbez_BLColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisBbez_BL' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.sgKurzCisBbez_BLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisCbez_BL() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.sgKurzCisCbez_BLColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisCbez_BL' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.sgKurzCisCbez_BLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisDbez_BL() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.sgKurzCisDbez_BLColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisDbez_BL' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.sgKurzCisDbez_BLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut_SureBetsAbook() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsBbook.idAut_SureBetsAbookColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idAut_SureBetsAbook' in table 'SureBetsBbook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsBbook.idAut_SureBetsAbookColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstEvent_IDNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.stEvent_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstEvent_IDNull()
            Me(Me.tableSureBetsBbook.stEvent_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsshTypKurNumANull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.shTypKurNumAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetshTypKurNumANull()
            Me(Me.tableSureBetsBbook.shTypKurNumAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypKurTexANull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.stTypKurTexAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypKurTexANull()
            Me(Me.tableSureBetsBbook.stTypKurTexAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsshTypKurNumBNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.shTypKurNumBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetshTypKurNumBNull()
            Me(Me.tableSureBetsBbook.shTypKurNumBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypKurTexBNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.stTypKurTexBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypKurTexBNull()
            Me(Me.tableSureBetsBbook.stTypKurTexBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsshTypKurNumCNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.shTypKurNumCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetshTypKurNumCNull()
            Me(Me.tableSureBetsBbook.shTypKurNumCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypKurTexCNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.stTypKurTexCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypKurTexCNull()
            Me(Me.tableSureBetsBbook.stTypKurTexCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsshTypKurNumDNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.shTypKurNumDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetshTypKurNumDNull()
            Me(Me.tableSureBetsBbook.shTypKurNumDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypKurTexDNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.stTypKurTexDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypKurTexDNull()
            Me(Me.tableSureBetsBbook.stTypKurTexDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypKombNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.stTypKombColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypKombNull()
            Me(Me.tableSureBetsBbook.stTypKombColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isst_BL_01nANull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.st_BL_01nAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setst_BL_01nANull()
            Me(Me.tableSureBetsBbook.st_BL_01nAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isst_BL_abcdNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.st_BL_abcdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setst_BL_abcdNull()
            Me(Me.tableSureBetsBbook.st_BL_abcdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKoefReturnNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsBbook.sgKoefReturnColumn)
        End Function
        
    End Class
    
End Class
