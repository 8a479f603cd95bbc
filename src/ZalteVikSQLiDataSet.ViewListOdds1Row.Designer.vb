Option Strict Off
Option Explicit On

Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BookExchOtherRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSakaZkr5Null()
            Me(Me.tableBookExchOther.stSakaZkr5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstSaKaUplNull() As Boolean
            Return Me.IsNull(Me.tableBookExchOther.stSaKaUplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstSaKaUplNull()
            Me(Me.tableBookExchOther.stSaKaUplColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class View_ListMatch_ListOdds1Row
        Inherits Global.System.Data.DataRow
        
        Private tableView_ListMatch_ListOdds1 As View_ListMatch_ListOdds1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableView_ListMatch_ListOdds1 = CType(Me.Table,View_ListMatch_ListOdds1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stEvent_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__stEvent_ID_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[stEvent_ID]' in table 'View_ListMatch_ListOdds1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__stEvent_ID_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSport3() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__stSport3_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[stSport3]' in table 'View_ListMatch_ListOdds1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__stSport3_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stLeague50() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__stLeague50_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[stLeague50]' in table 'View_ListMatch_ListOdds1' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__stLeague50_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stMatch50() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__stMatch50_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[stMatch50]' in table 'View_ListMatch_ListOdds1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__stMatch50_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property daDateTimeMatchUser() As Date
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__daDateTimeMatchUser_Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[daDateTimeMatchUser]' in table 'View_ListMatch_ListOdds1'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__daDateTimeMatchUser_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.tableView_ListMatch_ListOdds1.__idAut_Column),Long)
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__idAut_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAutListMatch() As Long
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__idAutListMatch_Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[idAutListMatch]' in table 'View_ListMatch_ListOdds1' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__idAutListMatch_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stExch4() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__stExch4_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[stExch4]' in table 'View_ListMatch_ListOdds1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__stExch4_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inTypKurNum() As Long
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__inTypKurNum_Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[inTypKurNum]' in table 'View_ListMatch_ListOdds1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__inTypKurNum_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stTypKurTex16() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__stTypKurTex16_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[stTypKurTex16]' in table 'View_ListMatch_ListOdds1' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__stTypKurTex16_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOddBAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__stOddBAC_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[stOddBAC]' in table 'View_ListMatch_ListOdds1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__stOddBAC_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgAmoBAC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__sgAmoBAC_Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[sgAmoBAC]' in table 'View_ListMatch_ListOdds1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__sgAmoBAC_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOddLAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__stOddLAY_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[stOddLAY]' in table 'View_ListMatch_ListOdds1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__stOddLAY_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgAmoLAY() As Single
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__sgAmoLAY_Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[sgAmoLAY]' in table 'View_ListMatch_ListOdds1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__sgAmoLAY_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOddBAC1() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__stOddBAC1_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[stOddBAC1]' in table 'View_ListMatch_ListOdds1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__stOddBAC1_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgAmoBAC1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__sgAmoBAC1_Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[sgAmoBAC1]' in table 'View_ListMatch_ListOdds1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__sgAmoBAC1_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOddLAY1() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__stOddLAY1_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[stOddLAY1]' in table 'View_ListMatch_ListOdds1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__stOddLAY1_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgAmoLAY1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__sgAmoLAY1_Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[sgAmoLAY1]' in table 'View_ListMatch_ListOdds1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__sgAmoLAY1_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOddBAC2() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__stOddBAC2_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[stOddBAC2]' in table 'View_ListMatch_ListOdds1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__stOddBAC2_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgAmoBAC2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__sgAmoBAC2_Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[sgAmoBAC2]' in table 'View_ListMatch_ListOdds1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__sgAmoBAC2_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stOddLAY2() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__stOddLAY2_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[stOddLAY2]' in table 'View_ListMatch_ListOdds1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__stOddLAY2_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sgAmoLAY2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__sgAmoLAY2_Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[sgAmoLAY2]' in table 'View_ListMatch_ListOdds1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__sgAmoLAY2_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stCur() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__stCur_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[stCur]' in table 'View_ListMatch_ListOdds1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__stCur_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stSour2() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_ListMatch_ListOdds1.__stSour2_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '[stSour2]' in table 'View_ListMatch_ListOdds1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_ListMatch_ListOdds1.__stSour2_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_stEvent_ID_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__stEvent_ID_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_stEvent_ID_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__stEvent_ID_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_stSport3_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__stSport3_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_stSport3_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__stSport3_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_stLeague50_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__stLeague50_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_stLeague50_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__stLeague50_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_stMatch50_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__stMatch50_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_stMatch50_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__stMatch50_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_daDateTimeMatchUser_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__daDateTimeMatchUser_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_daDateTimeMatchUser_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__daDateTimeMatchUser_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_idAutListMatch_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__idAutListMatch_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_idAutListMatch_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__idAutListMatch_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_stExch4_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__stExch4_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_stExch4_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__stExch4_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_inTypKurNum_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__inTypKurNum_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_inTypKurNum_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__inTypKurNum_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_stTypKurTex16_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__stTypKurTex16_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_stTypKurTex16_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__stTypKurTex16_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_stOddBAC_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__stOddBAC_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_stOddBAC_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__stOddBAC_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_sgAmoBAC_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__sgAmoBAC_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_sgAmoBAC_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__sgAmoBAC_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_stOddLAY_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__stOddLAY_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_stOddLAY_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__stOddLAY_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_sgAmoLAY_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__sgAmoLAY_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_sgAmoLAY_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__sgAmoLAY_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_stOddBAC1_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__stOddBAC1_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_stOddBAC1_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__stOddBAC1_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_sgAmoBAC1_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__sgAmoBAC1_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_sgAmoBAC1_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__sgAmoBAC1_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_stOddLAY1_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__stOddLAY1_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_stOddLAY1_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__stOddLAY1_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_sgAmoLAY1_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__sgAmoLAY1_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_sgAmoLAY1_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__sgAmoLAY1_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_stOddBAC2_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__stOddBAC2_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_stOddBAC2_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__stOddBAC2_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_sgAmoBAC2_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__sgAmoBAC2_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_sgAmoBAC2_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__sgAmoBAC2_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_stOddLAY2_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__stOddLAY2_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_stOddLAY2_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__stOddLAY2_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_sgAmoLAY2_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__sgAmoLAY2_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_sgAmoLAY2_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__sgAmoLAY2_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_stCur_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__stCur_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_stCur_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__stCur_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _Is_stSour2_Null() As Boolean
            Return Me.IsNull(Me.tableView_ListMatch_ListOdds1.__stSour2_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub _Set_stSour2_Null()
            Me(Me.tableView_ListMatch_ListOdds1.__stSour2_Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BetCombinRow
        Inherits Global.System.Data.DataRow
        
        Private tableBetCombin As BetCombinDataTable
        
    End Class
    
End Class
