Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SureBetsBDataTable
        Inherits Global.System.Data.TypedTableBase(Of SureBetsBRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidAut = MyBase.Columns("idAut")
            Me.columnstEvent_ID = MyBase.Columns("stEvent_ID")
            Me.columnidAut_SureBetsA = MyBase.Columns("idAut_SureBetsA")
            Me.columnshTypKurNumA = MyBase.Columns("shTypKurNumA")
            Me.columnstTypKurTexA = MyBase.Columns("stTypKurTexA")
            Me.columnshTypKurNumB = MyBase.Columns("shTypKurNumB")
            Me.columnstTypKurTexB = MyBase.Columns("stTypKurTexB")
            Me.columnshTypKurNumC = MyBase.Columns("shTypKurNumC")
            Me.columnstTypKurTexC = MyBase.Columns("stTypKurTexC")
            Me.columnshTypKurNumD = MyBase.Columns("shTypKurNumD")
            Me.columnstTypKurTexD = MyBase.Columns("stTypKurTexD")
            Me.columnsgKoefReturn = MyBase.Columns("sgKoefReturn")
            Me.columnstTypKomb = MyBase.Columns("stTypKomb")
            Me.columnst_BL_01nA = MyBase.Columns("st_BL_01nA")
            Me.columnst_BL_abcd = MyBase.Columns("st_BL_abcd")
            Me.columnsgKoefReturn0 = MyBase.Columns("sgKoefReturn0")
            Me.columnsgKurzCisA = MyBase.Columns("sgKurzCisA")
            Me.columnsgKurzCisB = MyBase.Columns("sgKurzCisB")
            Me.columnsgKurzCisC = MyBase.Columns("sgKurzCisC")
            Me.columnsgKurzCisD = MyBase.Columns("sgKurzCisD")
            Me.columnst_BOOK_abcd = MyBase.Columns("st_BOOK_abcd")
            Me.columnsgKurzCisAbez_BL = MyBase.Columns("sgKurzCisAbez_BL")
            Me.columnsgKurzCisBbez_BL = MyBase.Columns("sgKurzCisBbez_BL")
            Me.columnsgKurzCisCbez_BL = MyBase.Columns("sgKurzCisCbez_BL")
            Me.columnsgKurzCisDbez_BL = MyBase.Columns("sgKurzCisDbez_BL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidAut = New Global.System.Data.DataColumn("idAut", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut)
            Me.columnstEvent_ID = New Global.System.Data.DataColumn("stEvent_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstEvent_ID)
            Me.columnidAut_SureBetsA = New Global.System.Data.DataColumn("idAut_SureBetsA", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut_SureBetsA)
            Me.columnshTypKurNumA = New Global.System.Data.DataColumn("shTypKurNumA", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshTypKurNumA)
            Me.columnstTypKurTexA = New Global.System.Data.DataColumn("stTypKurTexA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstTypKurTexA)
            Me.columnshTypKurNumB = New Global.System.Data.DataColumn("shTypKurNumB", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshTypKurNumB)
            Me.columnstTypKurTexB = New Global.System.Data.DataColumn("stTypKurTexB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstTypKurTexB)
            Me.columnshTypKurNumC = New Global.System.Data.DataColumn("shTypKurNumC", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshTypKurNumC)
            Me.columnstTypKurTexC = New Global.System.Data.DataColumn("stTypKurTexC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstTypKurTexC)
            Me.columnshTypKurNumD = New Global.System.Data.DataColumn("shTypKurNumD", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshTypKurNumD)
            Me.columnstTypKurTexD = New Global.System.Data.DataColumn("stTypKurTexD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstTypKurTexD)
            Me.columnsgKoefReturn = New Global.System.Data.DataColumn("sgKoefReturn", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKoefReturn)
            Me.columnstTypKomb = New Global.System.Data.DataColumn("stTypKomb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstTypKomb)
            Me.columnst_BL_01nA = New Global.System.Data.DataColumn("st_BL_01nA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst_BL_01nA)
            Me.columnst_BL_abcd = New Global.System.Data.DataColumn("st_BL_abcd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst_BL_abcd)
            Me.columnsgKoefReturn0 = New Global.System.Data.DataColumn("sgKoefReturn0", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKoefReturn0)
            Me.columnsgKurzCisA = New Global.System.Data.DataColumn("sgKurzCisA", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKurzCisA)
            Me.columnsgKurzCisB = New Global.System.Data.DataColumn("sgKurzCisB", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKurzCisB)
            Me.columnsgKurzCisC = New Global.System.Data.DataColumn("sgKurzCisC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKurzCisC)
            Me.columnsgKurzCisD = New Global.System.Data.DataColumn("sgKurzCisD", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKurzCisD)
            Me.columnst_BOOK_abcd = New Global.System.Data.DataColumn("st_BOOK_abcd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst_BOOK_abcd)
            Me.columnsgKurzCisAbez_BL = New Global.System.Data.DataColumn("sgKurzCisAbez_BL", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKurzCisAbez_BL)
            Me.columnsgKurzCisBbez_BL = New Global.System.Data.DataColumn("sgKurzCisBbez_BL", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKurzCisBbez_BL)
            Me.columnsgKurzCisCbez_BL = New Global.System.Data.DataColumn("sgKurzCisCbez_BL", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKurzCisCbez_BL)
            Me.columnsgKurzCisDbez_BL = New Global.System.Data.DataColumn("sgKurzCisDbez_BL", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKurzCisDbez_BL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidAut}, true))
            Me.columnidAut.AutoIncrement = true
            Me.columnidAut.AutoIncrementSeed = -1
            Me.columnidAut.AutoIncrementStep = -1
            Me.columnidAut.AllowDBNull = false
            Me.columnidAut.Unique = true
            Me.columnstEvent_ID.MaxLength = 2147483647
            Me.columnstTypKurTexA.MaxLength = 2147483647
            Me.columnstTypKurTexB.MaxLength = 2147483647
            Me.columnstTypKurTexC.MaxLength = 2147483647
            Me.columnstTypKurTexD.MaxLength = 2147483647
            Me.columnstTypKomb.MaxLength = 2147483647
            Me.columnst_BL_01nA.MaxLength = 2147483647
            Me.columnst_BL_abcd.MaxLength = 2147483647
            Me.columnst_BOOK_abcd.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSureBetsBRow() As SureBetsBRow
            Return CType(Me.NewRow,SureBetsBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SureBetsBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SureBetsBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SureBetsBRowChangedEvent) Is Nothing) Then
                RaiseEvent SureBetsBRowChanged(Me, New SureBetsBRowChangeEvent(CType(e.Row,SureBetsBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SureBetsBRowChangingEvent) Is Nothing) Then
                RaiseEvent SureBetsBRowChanging(Me, New SureBetsBRowChangeEvent(CType(e.Row,SureBetsBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SureBetsBRowDeletedEvent) Is Nothing) Then
                RaiseEvent SureBetsBRowDeleted(Me, New SureBetsBRowChangeEvent(CType(e.Row,SureBetsBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SureBetsBRowDeletingEvent) Is Nothing) Then
                RaiseEvent SureBetsBRowDeleting(Me, New SureBetsBRowChangeEvent(CType(e.Row,SureBetsBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSureBetsBRow(ByVal row As SureBetsBRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZalteVikSQLiDataSet = New ZalteVikSQLiDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SureBetsBDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    Partial Public Class _WorGoa3DataTable
        Inherits Global.System.Data.TypedTableBase(Of _WorGoa3Row)
        
        Private columnidAut As Global.System.Data.DataColumn
        
        Private columnstSazKan4 As Global.System.Data.DataColumn
        
        Private columnboAnoNe As Global.System.Data.DataColumn
        
        Private columnstTypSaz As Global.System.Data.DataColumn
        
        Private columnstNumGoa As Global.System.Data.DataColumn
        
        Private columnGoaLt_N As Global.System.Data.DataColumn
        
        Private columnGoaGt_N As Global.System.Data.DataColumn
        
        Private columnGoaLtN As Global.System.Data.DataColumn
        
        Private columnGoaEqN As Global.System.Data.DataColumn
        
        Private columnGoaGtN As Global.System.Data.DataColumn
        
        Private columnstDe_Me_Hh_MmChan As Global.System.Data.DataColumn
        
        Private columnidRaWC As Global.System.Data.DataColumn
        
        Private columnchFil As Global.System.Data.DataColumn
        
        Private columnstBack_YN As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_WorGoa3"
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
        Public ReadOnly Property stSazKan4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstSazKan4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boAnoNeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboAnoNe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stTypSazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstTypSaz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stNumGoaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstNumGoa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GoaLt_NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGoaLt_N
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GoaGt_NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGoaGt_N
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GoaLtNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGoaLtN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GoaEqNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGoaEqN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GoaGtNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGoaGtN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stDe_Me_Hh_MmChanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstDe_Me_Hh_MmChan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idRaWCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidRaWC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chFilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchFil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stBack_YNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstBack_YN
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _WorGoa3Row
            Get
                Return CType(Me.Rows(index),_WorGoa3Row)
            End Get
        End Property
        
        Public Event _WorGoa3RowChanging As _WorGoa3RowChangeEventHandler
        
        Public Event _WorGoa3RowChanged As _WorGoa3RowChangeEventHandler
        
        Public Event _WorGoa3RowDeleting As _WorGoa3RowChangeEventHandler
        
        Public Event _WorGoa3RowDeleted As _WorGoa3RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add_WorGoa3Row(ByVal row As _WorGoa3Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add_WorGoa3Row(ByVal stSazKan4 As String, ByVal boAnoNe As Boolean, ByVal stTypSaz As String, ByVal stNumGoa As String, ByVal GoaLt_N As String, ByVal GoaGt_N As String, ByVal GoaLtN As String, ByVal GoaEqN As String, ByVal GoaGtN As String, ByVal stDe_Me_Hh_MmChan As String, ByVal idRaWC As Long, ByVal chFil As String, ByVal stBack_YN As String) As _WorGoa3Row
            Dim row_WorGoa3Row As _WorGoa3Row = CType(Me.NewRow,_WorGoa3Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, stSazKan4, boAnoNe, stTypSaz, stNumGoa, GoaLt_N, GoaGt_N, GoaLtN, GoaEqN, GoaGtN, stDe_Me_Hh_MmChan, idRaWC, chFil, stBack_YN}
            row_WorGoa3Row.ItemArray = columnValuesArray
            Me.Rows.Add(row_WorGoa3Row)
            Return row_WorGoa3Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidAut(ByVal idAut As Long) As _WorGoa3Row
            Return CType(Me.Rows.Find(New Object() {idAut}),_WorGoa3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _WorGoa3DataTable = CType(MyBase.Clone,_WorGoa3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _WorGoa3DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidAut = MyBase.Columns("idAut")
            Me.columnstSazKan4 = MyBase.Columns("stSazKan4")
            Me.columnboAnoNe = MyBase.Columns("boAnoNe")
            Me.columnstTypSaz = MyBase.Columns("stTypSaz")
            Me.columnstNumGoa = MyBase.Columns("stNumGoa")
            Me.columnGoaLt_N = MyBase.Columns("GoaLt_N")
            Me.columnGoaGt_N = MyBase.Columns("GoaGt_N")
            Me.columnGoaLtN = MyBase.Columns("GoaLtN")
            Me.columnGoaEqN = MyBase.Columns("GoaEqN")
            Me.columnGoaGtN = MyBase.Columns("GoaGtN")
            Me.columnstDe_Me_Hh_MmChan = MyBase.Columns("stDe_Me_Hh_MmChan")
            Me.columnidRaWC = MyBase.Columns("idRaWC")
            Me.columnchFil = MyBase.Columns("chFil")
            Me.columnstBack_YN = MyBase.Columns("stBack_YN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidAut = New Global.System.Data.DataColumn("idAut", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut)
            Me.columnstSazKan4 = New Global.System.Data.DataColumn("stSazKan4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstSazKan4)
            Me.columnboAnoNe = New Global.System.Data.DataColumn("boAnoNe", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboAnoNe)
            Me.columnstTypSaz = New Global.System.Data.DataColumn("stTypSaz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstTypSaz)
            Me.columnstNumGoa = New Global.System.Data.DataColumn("stNumGoa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstNumGoa)
            Me.columnGoaLt_N = New Global.System.Data.DataColumn("GoaLt_N", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoaLt_N)
            Me.columnGoaGt_N = New Global.System.Data.DataColumn("GoaGt_N", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoaGt_N)
            Me.columnGoaLtN = New Global.System.Data.DataColumn("GoaLtN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoaLtN)
            Me.columnGoaEqN = New Global.System.Data.DataColumn("GoaEqN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoaEqN)
            Me.columnGoaGtN = New Global.System.Data.DataColumn("GoaGtN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoaGtN)
            Me.columnstDe_Me_Hh_MmChan = New Global.System.Data.DataColumn("stDe_Me_Hh_MmChan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstDe_Me_Hh_MmChan)
            Me.columnidRaWC = New Global.System.Data.DataColumn("idRaWC", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidRaWC)
            Me.columnchFil = New Global.System.Data.DataColumn("chFil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchFil)
            Me.columnstBack_YN = New Global.System.Data.DataColumn("stBack_YN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstBack_YN)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidAut}, true))
            Me.columnidAut.AutoIncrement = true
            Me.columnidAut.AutoIncrementSeed = -1
            Me.columnidAut.AutoIncrementStep = -1
            Me.columnidAut.AllowDBNull = false
            Me.columnidAut.Unique = true
            Me.columnstSazKan4.MaxLength = 2147483647
            Me.columnstTypSaz.MaxLength = 2147483647
            Me.columnstNumGoa.MaxLength = 2147483647
            Me.columnGoaLt_N.MaxLength = 2147483647
            Me.columnGoaGt_N.MaxLength = 2147483647
            Me.columnGoaLtN.MaxLength = 2147483647
            Me.columnGoaEqN.MaxLength = 2147483647
            Me.columnGoaGtN.MaxLength = 2147483647
            Me.columnstDe_Me_Hh_MmChan.MaxLength = 2147483647
            Me.columnchFil.MaxLength = 2147483647
            Me.columnstBack_YN.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New_WorGoa3Row() As _WorGoa3Row
            Return CType(Me.NewRow,_WorGoa3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _WorGoa3Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_WorGoa3Row)
        End Function
        
    End Class
    
End Class
