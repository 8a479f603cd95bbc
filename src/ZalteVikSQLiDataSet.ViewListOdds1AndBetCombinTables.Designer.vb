Option Strict Off
Option Explicit On

Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class View_ListMatch_ListOdds1DataTable
        Inherits Global.System.Data.TypedTableBase(Of View_ListMatch_ListOdds1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __sgAmoBAC_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_sgAmoBAC_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __stOddLAY_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_stOddLAY_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __sgAmoLAY_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_sgAmoLAY_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __stOddBAC1_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_stOddBAC1_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __sgAmoBAC1_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_sgAmoBAC1_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __stOddLAY1_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_stOddLAY1_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __sgAmoLAY1_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_sgAmoLAY1_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __stOddBAC2_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_stOddBAC2_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __sgAmoBAC2_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_sgAmoBAC2_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __stOddLAY2_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_stOddLAY2_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __sgAmoLAY2_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_sgAmoLAY2_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __stCur_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_stCur_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __stSour2_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_stSour2_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As View_ListMatch_ListOdds1Row
            Get
                Return CType(Me.Rows(index),View_ListMatch_ListOdds1Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddView_ListMatch_ListOdds1Row(ByVal row As View_ListMatch_ListOdds1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddView_ListMatch_ListOdds1Row( _
                    ByVal stEvent_ID As String,  _
                    ByVal stSport3 As String,  _
                    ByVal stLeague50 As String,  _
                    ByVal stMatch50 As String,  _
                    ByVal daDateTimeMatchUser As Date,  _
                    ByVal idAutListMatch As Long,  _
                    ByVal stExch4 As String,  _
                    ByVal inTypKurNum As Long,  _
                    ByVal stTypKurTex16 As String,  _
                    ByVal stOddBAC As String,  _
                    ByVal sgAmoBAC As Single,  _
                    ByVal stOddLAY As String,  _
                    ByVal sgAmoLAY As Single,  _
                    ByVal stOddBAC1 As String,  _
                    ByVal sgAmoBAC1 As Single,  _
                    ByVal stOddLAY1 As String,  _
                    ByVal sgAmoLAY1 As Single,  _
                    ByVal stOddBAC2 As String,  _
                    ByVal sgAmoBAC2 As Single,  _
                    ByVal stOddLAY2 As String,  _
                    ByVal sgAmoLAY2 As Single,  _
                    ByVal stCur As String,  _
                    ByVal stSour2 As String) As View_ListMatch_ListOdds1Row
            Dim rowView_ListMatch_ListOdds1Row As View_ListMatch_ListOdds1Row = CType(Me.NewRow,View_ListMatch_ListOdds1Row)
            Dim columnValuesArray() As Object = New Object() {stEvent_ID, stSport3, stLeague50, stMatch50, daDateTimeMatchUser, Nothing, idAutListMatch, stExch4, inTypKurNum, stTypKurTex16, stOddBAC, sgAmoBAC, stOddLAY, sgAmoLAY, stOddBAC1, sgAmoBAC1, stOddLAY1, sgAmoLAY1, stOddBAC2, sgAmoBAC2, stOddLAY2, sgAmoLAY2, stCur, stSour2}
            rowView_ListMatch_ListOdds1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowView_ListMatch_ListOdds1Row)
            Return rowView_ListMatch_ListOdds1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function _FindBy_idAut_(ByVal idAut As Long) As View_ListMatch_ListOdds1Row
            Return CType(Me.Rows.Find(New Object() {idAut}),View_ListMatch_ListOdds1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As View_ListMatch_ListOdds1DataTable = CType(MyBase.Clone,View_ListMatch_ListOdds1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New View_ListMatch_ListOdds1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._column_stEvent_ID_ = MyBase.Columns("[stEvent_ID]")
            Me._column_stSport3_ = MyBase.Columns("[stSport3]")
            Me._column_stLeague50_ = MyBase.Columns("[stLeague50]")
            Me._column_stMatch50_ = MyBase.Columns("[stMatch50]")
            Me._column_daDateTimeMatchUser_ = MyBase.Columns("[daDateTimeMatchUser]")
            Me._column_idAut_ = MyBase.Columns("[idAut]")
            Me._column_idAutListMatch_ = MyBase.Columns("[idAutListMatch]")
            Me._column_stExch4_ = MyBase.Columns("[stExch4]")
            Me._column_inTypKurNum_ = MyBase.Columns("[inTypKurNum]")
            Me._column_stTypKurTex16_ = MyBase.Columns("[stTypKurTex16]")
            Me._column_stOddBAC_ = MyBase.Columns("[stOddBAC]")
            Me._column_sgAmoBAC_ = MyBase.Columns("[sgAmoBAC]")
            Me._column_stOddLAY_ = MyBase.Columns("[stOddLAY]")
            Me._column_sgAmoLAY_ = MyBase.Columns("[sgAmoLAY]")
            Me._column_stOddBAC1_ = MyBase.Columns("[stOddBAC1]")
            Me._column_sgAmoBAC1_ = MyBase.Columns("[sgAmoBAC1]")
            Me._column_stOddLAY1_ = MyBase.Columns("[stOddLAY1]")
            Me._column_sgAmoLAY1_ = MyBase.Columns("[sgAmoLAY1]")
            Me._column_stOddBAC2_ = MyBase.Columns("[stOddBAC2]")
            Me._column_sgAmoBAC2_ = MyBase.Columns("[sgAmoBAC2]")
            Me._column_stOddLAY2_ = MyBase.Columns("[stOddLAY2]")
            Me._column_sgAmoLAY2_ = MyBase.Columns("[sgAmoLAY2]")
            Me._column_stCur_ = MyBase.Columns("[stCur]")
            Me._column_stSour2_ = MyBase.Columns("[stSour2]")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._column_stEvent_ID_ = New Global.System.Data.DataColumn("[stEvent_ID]", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_stEvent_ID_)
            Me._column_stSport3_ = New Global.System.Data.DataColumn("[stSport3]", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_stSport3_)
            Me._column_stLeague50_ = New Global.System.Data.DataColumn("[stLeague50]", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_stLeague50_)
            Me._column_stMatch50_ = New Global.System.Data.DataColumn("[stMatch50]", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_stMatch50_)
            Me._column_daDateTimeMatchUser_ = New Global.System.Data.DataColumn("[daDateTimeMatchUser]", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_daDateTimeMatchUser_)
            Me._column_idAut_ = New Global.System.Data.DataColumn("[idAut]", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_idAut_)
            Me._column_idAutListMatch_ = New Global.System.Data.DataColumn("[idAutListMatch]", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_idAutListMatch_)
            Me._column_stExch4_ = New Global.System.Data.DataColumn("[stExch4]", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_stExch4_)
            Me._column_inTypKurNum_ = New Global.System.Data.DataColumn("[inTypKurNum]", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_inTypKurNum_)
            Me._column_stTypKurTex16_ = New Global.System.Data.DataColumn("[stTypKurTex16]", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_stTypKurTex16_)
            Me._column_stOddBAC_ = New Global.System.Data.DataColumn("[stOddBAC]", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_stOddBAC_)
            Me._column_sgAmoBAC_ = New Global.System.Data.DataColumn("[sgAmoBAC]", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_sgAmoBAC_)
            Me._column_stOddLAY_ = New Global.System.Data.DataColumn("[stOddLAY]", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_stOddLAY_)
            Me._column_sgAmoLAY_ = New Global.System.Data.DataColumn("[sgAmoLAY]", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_sgAmoLAY_)
            Me._column_stOddBAC1_ = New Global.System.Data.DataColumn("[stOddBAC1]", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_stOddBAC1_)
            Me._column_sgAmoBAC1_ = New Global.System.Data.DataColumn("[sgAmoBAC1]", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_sgAmoBAC1_)
            Me._column_stOddLAY1_ = New Global.System.Data.DataColumn("[stOddLAY1]", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_stOddLAY1_)
            Me._column_sgAmoLAY1_ = New Global.System.Data.DataColumn("[sgAmoLAY1]", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_sgAmoLAY1_)
            Me._column_stOddBAC2_ = New Global.System.Data.DataColumn("[stOddBAC2]", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_stOddBAC2_)
            Me._column_sgAmoBAC2_ = New Global.System.Data.DataColumn("[sgAmoBAC2]", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_sgAmoBAC2_)
            Me._column_stOddLAY2_ = New Global.System.Data.DataColumn("[stOddLAY2]", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_stOddLAY2_)
            Me._column_sgAmoLAY2_ = New Global.System.Data.DataColumn("[sgAmoLAY2]", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_sgAmoLAY2_)
            Me._column_stCur_ = New Global.System.Data.DataColumn("[stCur]", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_stCur_)
            Me._column_stSour2_ = New Global.System.Data.DataColumn("[stSour2]", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_stSour2_)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._column_idAut_}, true))
            Me._column_stEvent_ID_.MaxLength = 2147483647
            Me._column_stSport3_.MaxLength = 2147483647
            Me._column_stLeague50_.MaxLength = 2147483647
            Me._column_stMatch50_.MaxLength = 2147483647
            Me._column_idAut_.AutoIncrement = true
            Me._column_idAut_.AutoIncrementSeed = -1
            Me._column_idAut_.AutoIncrementStep = -1
            Me._column_idAut_.AllowDBNull = false
            Me._column_idAut_.Unique = true
            Me._column_stExch4_.MaxLength = 2147483647
            Me._column_stTypKurTex16_.MaxLength = 2147483647
            Me._column_stOddBAC_.MaxLength = 2147483647
            Me._column_stOddLAY_.MaxLength = 2147483647
            Me._column_stOddBAC1_.MaxLength = 2147483647
            Me._column_stOddLAY1_.MaxLength = 2147483647
            Me._column_stOddBAC2_.MaxLength = 2147483647
            Me._column_stOddLAY2_.MaxLength = 2147483647
            Me._column_stCur_.MaxLength = 2147483647
            Me._column_stSour2_.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewView_ListMatch_ListOdds1Row() As View_ListMatch_ListOdds1Row
            Return CType(Me.NewRow,View_ListMatch_ListOdds1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New View_ListMatch_ListOdds1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(View_ListMatch_ListOdds1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.View_ListMatch_ListOdds1RowChangedEvent) Is Nothing) Then
                RaiseEvent View_ListMatch_ListOdds1RowChanged(Me, New View_ListMatch_ListOdds1RowChangeEvent(CType(e.Row,View_ListMatch_ListOdds1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.View_ListMatch_ListOdds1RowChangingEvent) Is Nothing) Then
                RaiseEvent View_ListMatch_ListOdds1RowChanging(Me, New View_ListMatch_ListOdds1RowChangeEvent(CType(e.Row,View_ListMatch_ListOdds1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.View_ListMatch_ListOdds1RowDeletedEvent) Is Nothing) Then
                RaiseEvent View_ListMatch_ListOdds1RowDeleted(Me, New View_ListMatch_ListOdds1RowChangeEvent(CType(e.Row,View_ListMatch_ListOdds1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.View_ListMatch_ListOdds1RowDeletingEvent) Is Nothing) Then
                RaiseEvent View_ListMatch_ListOdds1RowDeleting(Me, New View_ListMatch_ListOdds1RowChangeEvent(CType(e.Row,View_ListMatch_ListOdds1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveView_ListMatch_ListOdds1Row(ByVal row As View_ListMatch_ListOdds1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ZalteVikSQLiDataSet = New ZalteVikSQLiDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "View_ListMatch_ListOdds1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BetCombinDataTable
        Inherits Global.System.Data.TypedTableBase(Of BetCombinRow)
        
        Private columnidAut As Global.System.Data.DataColumn
        
        Private columnidAut_ListMatch As Global.System.Data.DataColumn
        
        Private columndaMatchStart As Global.System.Data.DataColumn
        
        Private columnstMatchDescr As Global.System.Data.DataColumn
        
        Private columnstMatchDescr3 As Global.System.Data.DataColumn
        
        Private columnreKoefSum As Global.System.Data.DataColumn
        
        Private columnreVkladCelk As Global.System.Data.DataColumn
        
        Private columnreKoefMax As Global.System.Data.DataColumn
        
        Private columnreKoefMin As Global.System.Data.DataColumn
        
        Private columnstSaKa5A As Global.System.Data.DataColumn
        
        Private columninTypKurNumZaklA As Global.System.Data.DataColumn
        
        Private columninTypKurNumAktA As Global.System.Data.DataColumn
        
        Private columnstBacLay3AktA As Global.System.Data.DataColumn
        
        Private columnreOddTickA As Global.System.Data.DataColumn
        
        Private columndbAmountCurTickA As Global.System.Data.DataColumn
        
        Private columnbyCheckUpDoA As Global.System.Data.DataColumn
        
        Private columnstCodeCurTickA As Global.System.Data.DataColumn
        
        Private columndbVsazVTOA As Global.System.Data.DataColumn
        
        Private columndbPrAfVTOA As Global.System.Data.DataColumn
        
        Private columnstVyhT_VTOA As Global.System.Data.DataColumn
        
        Private columnstVyhO_VTOA As Global.System.Data.DataColumn
        
        Private columnstCodeCurVTOA As Global.System.Data.DataColumn
        
        Private columnstSaKa5B As Global.System.Data.DataColumn
        
        Private columninTypKurNumZaklB As Global.System.Data.DataColumn
        
        Private columninTypKurNumAktB As Global.System.Data.DataColumn
        
        Private columnstBacLay3AktB As Global.System.Data.DataColumn
        
        Private columnreOddTickB As Global.System.Data.DataColumn
        
        Private columndbAmountCurTickB As Global.System.Data.DataColumn
        
        Private columnbyCheckUpDoB As Global.System.Data.DataColumn
        
        Private columnstCodeCurTickB As Global.System.Data.DataColumn
        
        Private columndbVsazVTOB As Global.System.Data.DataColumn
        
        Private columndbPrAfVTOB As Global.System.Data.DataColumn
        
        Private columnstVyhT_VTOB As Global.System.Data.DataColumn
        
        Private columnstVyhO_VTOB As Global.System.Data.DataColumn
        
        Private columnstCodeCurVTOB As Global.System.Data.DataColumn
        
        Private columnstSaKa5C As Global.System.Data.DataColumn
        
        Private columninTypKurNumZaklC As Global.System.Data.DataColumn
        
        Private columninTypKurNumAktC As Global.System.Data.DataColumn
        
        Private columnstBacLay3AktC As Global.System.Data.DataColumn
        
        Private columnreOddTickC As Global.System.Data.DataColumn
        
        Private columndbAmountCurTickC As Global.System.Data.DataColumn
        
        Private columnbyCheckUpDoC As Global.System.Data.DataColumn
        
        Private columnstCodeCurTickC As Global.System.Data.DataColumn
        
        Private columndbVsazVTOC As Global.System.Data.DataColumn
        
        Private columndbPrAfVTOC As Global.System.Data.DataColumn
        
        Private columnstVyhT_VTOC As Global.System.Data.DataColumn
        
        Private columnstVyhO_VTOC As Global.System.Data.DataColumn
        
        Private columnstCodeCurVTOC As Global.System.Data.DataColumn
        
        Private columnstSaKa5D As Global.System.Data.DataColumn
        
        Private columninTypKurNumZaklD As Global.System.Data.DataColumn
        
        Private columninTypKurNumAktD As Global.System.Data.DataColumn
        
        Private columnstBacLay3AktD As Global.System.Data.DataColumn
        
        Private columnreOddTickD As Global.System.Data.DataColumn
        
        Private columndbAmountCurTickD As Global.System.Data.DataColumn
        
        Private columnbyCheckUpDoD As Global.System.Data.DataColumn
        
        Private columnstCodeCurTickD As Global.System.Data.DataColumn
        
        Private columndbVsazVTOD As Global.System.Data.DataColumn
        
        Private columndbPrAfVTOD As Global.System.Data.DataColumn
        
        Private columnstVyhT_VTOD As Global.System.Data.DataColumn
        
        Private columnstVyhO_VTOD As Global.System.Data.DataColumn
        
        Private columnstCodeCurVTOD As Global.System.Data.DataColumn
        
        Private columnidAutMatch As Global.System.Data.DataColumn
        
        Private columninTipVyhratJenVklad_03 As Global.System.Data.DataColumn
        
        Private columnstLeague50 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BetCombin"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidAut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idAut_ListMatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidAut_ListMatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property daMatchStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndaMatchStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stMatchDescrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstMatchDescr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stMatchDescr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstMatchDescr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reKoefSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreKoefSum
            End Get
        End Property
        
    End Class
    
End Class
