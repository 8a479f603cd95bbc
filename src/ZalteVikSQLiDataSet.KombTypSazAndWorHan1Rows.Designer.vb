Option Strict Off
Option Explicit On

Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KombTypSazRow
        Inherits Global.System.Data.DataRow
        
        Private tableKombTypSaz As KombTypSazDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKombTypSaz = CType(Me.Table,KombTypSazDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.tableKombTypSaz.idAutColumn),Long)
            End Get
            Set
                Me(Me.tableKombTypSaz.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inEnTypKurA() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKombTypSaz.inEnTypKurAColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inEnTypKurA' in table 'KombTypSaz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKombTypSaz.inEnTypKurAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOddA() As String
            Get
                Try 
                    Return CType(Me(Me.tableKombTypSaz.stOddAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stOddA' in table 'KombTypSaz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKombTypSaz.stOddAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inEnTypKurB() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKombTypSaz.inEnTypKurBColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inEnTypKurB' in table 'KombTypSaz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKombTypSaz.inEnTypKurBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOddB() As String
            Get
                Try 
                    Return CType(Me(Me.tableKombTypSaz.stOddBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stOddB' in table 'KombTypSaz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKombTypSaz.stOddBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inEnTypKurC() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKombTypSaz.inEnTypKurCColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inEnTypKurC' in table 'KombTypSaz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKombTypSaz.inEnTypKurCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOddC() As String
            Get
                Try 
                    Return CType(Me(Me.tableKombTypSaz.stOddCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stOddC' in table 'KombTypSaz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKombTypSaz.stOddCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inEnTypKurD() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKombTypSaz.inEnTypKurDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inEnTypKurD' in table 'KombTypSaz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKombTypSaz.inEnTypKurDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOddD() As String
            Get
                Try 
                    Return CType(Me(Me.tableKombTypSaz.stOddDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stOddD' in table 'KombTypSaz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKombTypSaz.stOddDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stDescComb() As String
            Get
                Try 
                    Return CType(Me(Me.tableKombTypSaz.stDescCombColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stDescComb' in table 'KombTypSaz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKombTypSaz.stDescCombColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOrder6() As String
            Get
                Try 
                    Return CType(Me(Me.tableKombTypSaz.stOrder6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stOrder6' in table 'KombTypSaz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKombTypSaz.stOrder6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKoefZlod() As String
            Get
                Try 
                    Return CType(Me(Me.tableKombTypSaz.stKoefZlodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKoefZlod' in table 'KombTypSaz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKombTypSaz.stKoefZlodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stRemVyr() As String
            Get
                Try 
                    Return CType(Me(Me.tableKombTypSaz.stRemVyrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stRemVyr' in table 'KombTypSaz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKombTypSaz.stRemVyrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property st_BL_abcd() As String
            Get
                Try 
                    Return CType(Me(Me.tableKombTypSaz.st_BL_abcdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'st_BL_abcd' in table 'KombTypSaz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKombTypSaz.st_BL_abcdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stKoefZlod0() As String
            Get
                Try 
                    Return CType(Me(Me.tableKombTypSaz.stKoefZlod0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stKoefZlod0' in table 'KombTypSaz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKombTypSaz.stKoefZlod0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisA() As Single
            Get
                Try 
                    Return CType(Me(Me.tableKombTypSaz.sgKurzCisAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisA' in table 'KombTypSaz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKombTypSaz.sgKurzCisAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisB() As Single
            Get
                Try 
                    Return CType(Me(Me.tableKombTypSaz.sgKurzCisBColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisB' in table 'KombTypSaz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKombTypSaz.sgKurzCisBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableKombTypSaz.sgKurzCisCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisC' in table 'KombTypSaz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKombTypSaz.sgKurzCisCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgKurzCisD() As Single
            Get
                Try 
                    Return CType(Me(Me.tableKombTypSaz.sgKurzCisDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgKurzCisD' in table 'KombTypSaz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKombTypSaz.sgKurzCisDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinEnTypKurANull() As Boolean
            Return Me.IsNull(Me.tableKombTypSaz.inEnTypKurAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinEnTypKurANull()
            Me(Me.tableKombTypSaz.inEnTypKurAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstOddANull() As Boolean
            Return Me.IsNull(Me.tableKombTypSaz.stOddAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstOddANull()
            Me(Me.tableKombTypSaz.stOddAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinEnTypKurBNull() As Boolean
            Return Me.IsNull(Me.tableKombTypSaz.inEnTypKurBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinEnTypKurBNull()
            Me(Me.tableKombTypSaz.inEnTypKurBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstOddBNull() As Boolean
            Return Me.IsNull(Me.tableKombTypSaz.stOddBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstOddBNull()
            Me(Me.tableKombTypSaz.stOddBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinEnTypKurCNull() As Boolean
            Return Me.IsNull(Me.tableKombTypSaz.inEnTypKurCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinEnTypKurCNull()
            Me(Me.tableKombTypSaz.inEnTypKurCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstOddCNull() As Boolean
            Return Me.IsNull(Me.tableKombTypSaz.stOddCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstOddCNull()
            Me(Me.tableKombTypSaz.stOddCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinEnTypKurDNull() As Boolean
            Return Me.IsNull(Me.tableKombTypSaz.inEnTypKurDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinEnTypKurDNull()
            Me(Me.tableKombTypSaz.inEnTypKurDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstOddDNull() As Boolean
            Return Me.IsNull(Me.tableKombTypSaz.stOddDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstOddDNull()
            Me(Me.tableKombTypSaz.stOddDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstDescCombNull() As Boolean
            Return Me.IsNull(Me.tableKombTypSaz.stDescCombColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstDescCombNull()
            Me(Me.tableKombTypSaz.stDescCombColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstOrder6Null() As Boolean
            Return Me.IsNull(Me.tableKombTypSaz.stOrder6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstOrder6Null()
            Me(Me.tableKombTypSaz.stOrder6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKoefZlodNull() As Boolean
            Return Me.IsNull(Me.tableKombTypSaz.stKoefZlodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKoefZlodNull()
            Me(Me.tableKombTypSaz.stKoefZlodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstRemVyrNull() As Boolean
            Return Me.IsNull(Me.tableKombTypSaz.stRemVyrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstRemVyrNull()
            Me(Me.tableKombTypSaz.stRemVyrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isst_BL_abcdNull() As Boolean
            Return Me.IsNull(Me.tableKombTypSaz.st_BL_abcdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setst_BL_abcdNull()
            Me(Me.tableKombTypSaz.st_BL_abcdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstKoefZlod0Null() As Boolean
            Return Me.IsNull(Me.tableKombTypSaz.stKoefZlod0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstKoefZlod0Null()
            Me(Me.tableKombTypSaz.stKoefZlod0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisANull() As Boolean
            Return Me.IsNull(Me.tableKombTypSaz.sgKurzCisAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisANull()
            Me(Me.tableKombTypSaz.sgKurzCisAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisBNull() As Boolean
            Return Me.IsNull(Me.tableKombTypSaz.sgKurzCisBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisBNull()
            Me(Me.tableKombTypSaz.sgKurzCisBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisCNull() As Boolean
            Return Me.IsNull(Me.tableKombTypSaz.sgKurzCisCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisCNull()
            Me(Me.tableKombTypSaz.sgKurzCisCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssgKurzCisDNull() As Boolean
            Return Me.IsNull(Me.tableKombTypSaz.sgKurzCisDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsgKurzCisDNull()
            Me(Me.tableKombTypSaz.sgKurzCisDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class _WorHan1Row
        Inherits Global.System.Data.DataRow
        
        Private table_WorHan1 As _WorHan1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_WorHan1 = CType(Me.Table,_WorHan1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.table_WorHan1.idAutColumn),Long)
            End Get
            Set
                Me(Me.table_WorHan1.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSazKan4() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorHan1.stSazKan4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSazKan4' in table '_WorHan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorHan1.stSazKan4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boAnoNe() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table_WorHan1.boAnoNeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boAnoNe' in table '_WorHan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorHan1.boAnoNeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypSaz() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorHan1.stTypSazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypSaz' in table '_WorHan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorHan1.stTypSazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stHand() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorHan1.stHandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stHand' in table '_WorHan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorHan1.stHandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kon1() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorHan1.Kon1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kon1' in table '_WorHan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorHan1.Kon1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kon0() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorHan1.Kon0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kon0' in table '_WorHan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorHan1.Kon0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kon2() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorHan1.Kon2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kon2' in table '_WorHan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorHan1.Kon2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kon10() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorHan1.Kon10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kon10' in table '_WorHan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorHan1.Kon10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kon02() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorHan1.Kon02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kon02' in table '_WorHan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorHan1.Kon02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kon12() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorHan1.Kon12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kon12' in table '_WorHan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorHan1.Kon12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KonP1() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorHan1.KonP1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KonP1' in table '_WorHan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorHan1.KonP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KonP2() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorHan1.KonP2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KonP2' in table '_WorHan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorHan1.KonP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stDe_Me_Hh_MmChan() As String
            Get
                Try 
                    Return CType(Me(Me.table_WorHan1.stDe_Me_Hh_MmChanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stDe_Me_Hh_MmChan' in table '_WorHan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorHan1.stDe_Me_Hh_MmChanColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
