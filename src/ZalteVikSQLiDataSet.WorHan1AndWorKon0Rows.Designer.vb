Option Strict Off
Option Explicit On

Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _WorHan1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idRaWC() As Long
            Get
            Try 
                    Return CType(Me(Me.table_WorHan1.idRaWCColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idRaWC' in table '_WorHan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorHan1.idRaWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chFil() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorHan1.chFilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFil' in table '_WorHan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorHan1.chFilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSazKan4Null() As Boolean
            Return Me.IsNull(Me.table_WorHan1.stSazKan4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSazKan4Null()
            Me(Me.table_WorHan1.stSazKan4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsboAnoNeNull() As Boolean
            Return Me.IsNull(Me.table_WorHan1.boAnoNeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetboAnoNeNull()
            Me(Me.table_WorHan1.boAnoNeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypSazNull() As Boolean
            Return Me.IsNull(Me.table_WorHan1.stTypSazColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypSazNull()
            Me(Me.table_WorHan1.stTypSazColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstHandNull() As Boolean
            Return Me.IsNull(Me.table_WorHan1.stHandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstHandNull()
            Me(Me.table_WorHan1.stHandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKon1Null() As Boolean
            Return Me.IsNull(Me.table_WorHan1.Kon1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKon1Null()
            Me(Me.table_WorHan1.Kon1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKon0Null() As Boolean
            Return Me.IsNull(Me.table_WorHan1.Kon0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKon0Null()
            Me(Me.table_WorHan1.Kon0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKon2Null() As Boolean
            Return Me.IsNull(Me.table_WorHan1.Kon2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKon2Null()
            Me(Me.table_WorHan1.Kon2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKon10Null() As Boolean
            Return Me.IsNull(Me.table_WorHan1.Kon10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKon10Null()
            Me(Me.table_WorHan1.Kon10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKon02Null() As Boolean
            Return Me.IsNull(Me.table_WorHan1.Kon02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKon02Null()
            Me(Me.table_WorHan1.Kon02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKon12Null() As Boolean
            Return Me.IsNull(Me.table_WorHan1.Kon12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKon12Null()
            Me(Me.table_WorHan1.Kon12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKonP1Null() As Boolean
            Return Me.IsNull(Me.table_WorHan1.KonP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKonP1Null()
            Me(Me.table_WorHan1.KonP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKonP2Null() As Boolean
            Return Me.IsNull(Me.table_WorHan1.KonP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKonP2Null()
            Me(Me.table_WorHan1.KonP2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstDe_Me_Hh_MmChanNull() As Boolean
            Return Me.IsNull(Me.table_WorHan1.stDe_Me_Hh_MmChanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstDe_Me_Hh_MmChanNull()
            Me(Me.table_WorHan1.stDe_Me_Hh_MmChanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidRaWCNull() As Boolean
            Return Me.IsNull(Me.table_WorHan1.idRaWCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidRaWCNull()
            Me(Me.table_WorHan1.idRaWCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschFilNull() As Boolean
            Return Me.IsNull(Me.table_WorHan1.chFilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchFilNull()
            Me(Me.table_WorHan1.chFilColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _WorKon0Row
        Inherits Global.System.Data.DataRow
        
        Private table_WorKon0 As _WorKon0DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_WorKon0 = CType(Me.Table,_WorKon0DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.table_WorKon0.idAutColumn),Long)
            End Get
            Set
                Me(Me.table_WorKon0.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSazKan4() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorKon0.stSazKan4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSazKan4' in table '_WorKon0' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorKon0.stSazKan4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boAnoNe() As Boolean
            Get
            Try 
                    Return CType(Me(Me.table_WorKon0.boAnoNeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boAnoNe' in table '_WorKon0' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorKon0.boAnoNeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypSaz() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorKon0.stTypSazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypSaz' in table '_WorKon0' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorKon0.stTypSazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kon1() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorKon0.Kon1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kon1' in table '_WorKon0' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorKon0.Kon1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kon0() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorKon0.Kon0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kon0' in table '_WorKon0' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorKon0.Kon0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kon2() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorKon0.Kon2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kon2' in table '_WorKon0' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorKon0.Kon2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kon10() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorKon0.Kon10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kon10' in table '_WorKon0' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorKon0.Kon10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kon02() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorKon0.Kon02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kon02' in table '_WorKon0' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorKon0.Kon02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kon12() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorKon0.Kon12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kon12' in table '_WorKon0' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorKon0.Kon12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KonP1() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorKon0.KonP1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KonP1' in table '_WorKon0' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorKon0.KonP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KonP2() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorKon0.KonP2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KonP2' in table '_WorKon0' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorKon0.KonP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stDe_Me_Hh_MmChan() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorKon0.stDe_Me_Hh_MmChanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stDe_Me_Hh_MmChan' in table '_WorKon0' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorKon0.stDe_Me_Hh_MmChanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idRaWC() As Long
            Get
            Try 
                    Return CType(Me(Me.table_WorKon0.idRaWCColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idRaWC' in table '_WorKon0' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorKon0.idRaWCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chFil() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorKon0.chFilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFil' in table '_WorKon0' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorKon0.chFilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSazKan4Null() As Boolean
            Return Me.IsNull(Me.table_WorKon0.stSazKan4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSazKan4Null()
            Me(Me.table_WorKon0.stSazKan4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsboAnoNeNull() As Boolean
            Return Me.IsNull(Me.table_WorKon0.boAnoNeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetboAnoNeNull()
            Me(Me.table_WorKon0.boAnoNeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstTypSazNull() As Boolean
            Return Me.IsNull(Me.table_WorKon0.stTypSazColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstTypSazNull()
            Me(Me.table_WorKon0.stTypSazColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKon1Null() As Boolean
            Return Me.IsNull(Me.table_WorKon0.Kon1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKon1Null()
            Me(Me.table_WorKon0.Kon1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKon0Null() As Boolean
            Return Me.IsNull(Me.table_WorKon0.Kon0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKon0Null()
            Me(Me.table_WorKon0.Kon0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKon2Null() As Boolean
            Return Me.IsNull(Me.table_WorKon0.Kon2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKon2Null()
            Me(Me.table_WorKon0.Kon2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKon10Null() As Boolean
            Return Me.IsNull(Me.table_WorKon0.Kon10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKon10Null()
            Me(Me.table_WorKon0.Kon10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKon02Null() As Boolean
            Return Me.IsNull(Me.table_WorKon0.Kon02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKon02Null()
            Me(Me.table_WorKon0.Kon02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKon12Null() As Boolean
            Return Me.IsNull(Me.table_WorKon0.Kon12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKon12Null()
            Me(Me.table_WorKon0.Kon12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKonP1Null() As Boolean
            Return Me.IsNull(Me.table_WorKon0.KonP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKonP1Null()
            Me(Me.table_WorKon0.KonP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKonP2Null() As Boolean
            Return Me.IsNull(Me.table_WorKon0.KonP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKonP2Null()
            Me(Me.table_WorKon0.KonP2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstDe_Me_Hh_MmChanNull() As Boolean
            Return Me.IsNull(Me.table_WorKon0.stDe_Me_Hh_MmChanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstDe_Me_Hh_MmChanNull()
            Me(Me.table_WorKon0.stDe_Me_Hh_MmChanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidRaWCNull() As Boolean
            Return Me.IsNull(Me.table_WorKon0.idRaWCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidRaWCNull()
            Me(Me.table_WorKon0.idRaWCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschFilNull() As Boolean
            Return Me.IsNull(Me.table_WorKon0.chFilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchFilNull()
            Me(Me.table_WorKon0.chFilColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class _WorSco2Row
        Inherits Global.System.Data.DataRow
        
        Private table_WorSco2 As _WorSco2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_WorSco2 = CType(Me.Table,_WorSco2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.table_WorSco2.idAutColumn),Long)
            End Get
            Set
                Me(Me.table_WorSco2.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSazKan4() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorSco2.stSazKan4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stSazKan4' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.stSazKan4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boAnoNe() As Boolean
            Get
            Try 
                    Return CType(Me(Me.table_WorSco2.boAnoNeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boAnoNe' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.boAnoNeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypSaz() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorSco2.stTypSazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stTypSaz' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.stTypSazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sco0k0() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorSco2.Sco0k0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sco0k0' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.Sco0k0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sco0k1() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorSco2.Sco0k1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sco0k1' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.Sco0k1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sco0k2() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorSco2.Sco0k2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sco0k2' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.Sco0k2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sco0k3() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorSco2.Sco0k3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sco0k3' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.Sco0k3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sco1k0() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorSco2.Sco1k0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sco1k0' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.Sco1k0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sco1k1() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorSco2.Sco1k1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sco1k1' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.Sco1k1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sco1k2() As String
            Get
            Try 
                    Return CType(Me(Me.table_WorSco2.Sco1k2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sco1k2' in table '_WorSco2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_WorSco2.Sco1k2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
