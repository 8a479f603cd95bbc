Option Strict Off
Option Explicit On

Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SureBetsARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypKurTexZaklNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsA.stTypKurTexZaklColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypKurTexZaklNull()
            Me(Me.tableSureBetsA.stTypKurTexZaklColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKoefReturnMaxNNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsA.sgKoefReturnMaxNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKoefReturnMaxNNull()
            Me(Me.tableSureBetsA.sgKoefReturnMaxNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKoefReturnMax1Null() As Boolean
            Return Me.IsNull(Me.tableSureBetsA.sgKoefReturnMax1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKoefReturnMax1Null()
            Me(Me.tableSureBetsA.sgKoefReturnMax1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKoefReturnMax0Null() As Boolean
            Return Me.IsNull(Me.tableSureBetsA.sgKoefReturnMax0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKoefReturnMax0Null()
            Me(Me.tableSureBetsA.sgKoefReturnMax0Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SureBetsBRow
        Inherits Global.System.Data.DataRow
        
        Private tableSureBetsB As SureBetsBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSureBetsB = CType(Me.Table,SureBetsBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.tableSureBetsB.idAutColumn),Long)
            End Get
            Set
                Me(Me.tableSureBetsB.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stEvent_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.stEvent_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stEvent_ID' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.stEvent_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut_SureBetsA() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.idAut_SureBetsAColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idAut_SureBetsA' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.idAut_SureBetsAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shTypKurNumA() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.shTypKurNumAColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shTypKurNumA' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.shTypKurNumAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKurTexA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.stTypKurTexAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypKurTexA' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.stTypKurTexAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shTypKurNumB() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.shTypKurNumBColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shTypKurNumB' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.shTypKurNumBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKurTexB() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.stTypKurTexBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypKurTexB' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.stTypKurTexBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shTypKurNumC() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.shTypKurNumCColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shTypKurNumC' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.shTypKurNumCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKurTexC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.stTypKurTexCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypKurTexC' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.stTypKurTexCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shTypKurNumD() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.shTypKurNumDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shTypKurNumD' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.shTypKurNumDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKurTexD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.stTypKurTexDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypKurTexD' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.stTypKurTexDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKoefReturn() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.sgKoefReturnColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKoefReturn' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.sgKoefReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKomb() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.stTypKombColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypKomb' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.stTypKombColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property st_BL_01nA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.st_BL_01nAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'st_BL_01nA' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.st_BL_01nAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property st_BL_abcd() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.st_BL_abcdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'st_BL_abcd' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.st_BL_abcdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKoefReturn0() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.sgKoefReturn0Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKoefReturn0' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.sgKoefReturn0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisA() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.sgKurzCisAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisA' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.sgKurzCisAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisB() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.sgKurzCisBColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisB' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.sgKurzCisBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.sgKurzCisCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisC' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.sgKurzCisCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisD() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.sgKurzCisDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisD' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.sgKurzCisDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property st_BOOK_abcd() As String
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.st_BOOK_abcdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'st_BOOK_abcd' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.st_BOOK_abcdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisAbez_BL() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.sgKurzCisAbez_BLColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisAbez_BL' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.sgKurzCisAbez_BLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisBbez_BL() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.sgKurzCisBbez_BLColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisBbez_BL' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.sgKurzCisBbez_BLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisCbez_BL() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.sgKurzCisCbez_BLColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisCbez_BL' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.sgKurzCisCbez_BLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisDbez_BL() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSureBetsB.sgKurzCisDbez_BLColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisDbez_BL' in table 'SureBetsB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSureBetsB.sgKurzCisDbez_BLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstEvent_IDNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.stEvent_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstEvent_IDNull()
            Me(Me.tableSureBetsB.stEvent_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidAut_SureBetsANull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.idAut_SureBetsAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidAut_SureBetsANull()
            Me(Me.tableSureBetsB.idAut_SureBetsAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsshTypKurNumANull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.shTypKurNumAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetshTypKurNumANull()
            Me(Me.tableSureBetsB.shTypKurNumAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypKurTexANull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.stTypKurTexAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypKurTexANull()
            Me(Me.tableSureBetsB.stTypKurTexAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsshTypKurNumBNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.shTypKurNumBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetshTypKurNumBNull()
            Me(Me.tableSureBetsB.shTypKurNumBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypKurTexBNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.stTypKurTexBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypKurTexBNull()
            Me(Me.tableSureBetsB.stTypKurTexBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsshTypKurNumCNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.shTypKurNumCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetshTypKurNumCNull()
            Me(Me.tableSureBetsB.shTypKurNumCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypKurTexCNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.stTypKurTexCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypKurTexCNull()
            Me(Me.tableSureBetsB.stTypKurTexCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsshTypKurNumDNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.shTypKurNumDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetshTypKurNumDNull()
            Me(Me.tableSureBetsB.shTypKurNumDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypKurTexDNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.stTypKurTexDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypKurTexDNull()
            Me(Me.tableSureBetsB.stTypKurTexDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKoefReturnNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.sgKoefReturnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKoefReturnNull()
            Me(Me.tableSureBetsB.sgKoefReturnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypKombNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.stTypKombColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypKombNull()
            Me(Me.tableSureBetsB.stTypKombColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isst_BL_01nANull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.st_BL_01nAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setst_BL_01nANull()
            Me(Me.tableSureBetsB.st_BL_01nAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isst_BL_abcdNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.st_BL_abcdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setst_BL_abcdNull()
            Me(Me.tableSureBetsB.st_BL_abcdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKoefReturn0Null() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.sgKoefReturn0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKoefReturn0Null()
            Me(Me.tableSureBetsB.sgKoefReturn0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisANull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.sgKurzCisAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisANull()
            Me(Me.tableSureBetsB.sgKurzCisAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisBNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.sgKurzCisBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisBNull()
            Me(Me.tableSureBetsB.sgKurzCisBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisCNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.sgKurzCisCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisCNull()
            Me(Me.tableSureBetsB.sgKurzCisCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisDNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.sgKurzCisDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisDNull()
            Me(Me.tableSureBetsB.sgKurzCisDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isst_BOOK_abcdNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.st_BOOK_abcdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setst_BOOK_abcdNull()
            Me(Me.tableSureBetsB.st_BOOK_abcdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisAbez_BLNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.sgKurzCisAbez_BLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisAbez_BLNull()
            Me(Me.tableSureBetsB.sgKurzCisAbez_BLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisBbez_BLNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.sgKurzCisBbez_BLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisBbez_BLNull()
            Me(Me.tableSureBetsB.sgKurzCisBbez_BLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisCbez_BLNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.sgKurzCisCbez_BLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisCbez_BLNull()
            Me(Me.tableSureBetsB.sgKurzCisCbez_BLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisDbez_BLNull() As Boolean
            Return Me.IsNull(Me.tableSureBetsB.sgKurzCisDbez_BLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisDbez_BLNull()
            Me(Me.tableSureBetsB.sgKurzCisDbez_BLColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
