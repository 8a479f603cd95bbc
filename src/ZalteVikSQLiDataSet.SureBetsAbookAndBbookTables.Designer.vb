Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SureBetsAbookDataTable
        Inherits Global.System.Data.TypedTableBase(Of SureBetsAbookRow)
        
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
            attribute2.FixedValue = "SureBetsAbookDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SureBetsBbookDataTable
        Inherits Global.System.Data.TypedTableBase(Of SureBetsBbookRow)
        
        Private columnidAut As Global.System.Data.DataColumn
        
        Private columnstEvent_ID As Global.System.Data.DataColumn
        
        Private columnshTypKurNumA As Global.System.Data.DataColumn
        
        Private columnstTypKurTexA As Global.System.Data.DataColumn
        
        Private columnshTypKurNumB As Global.System.Data.DataColumn
        
        Private columnstTypKurTexB As Global.System.Data.DataColumn
        
        Private columnshTypKurNumC As Global.System.Data.DataColumn
        
        Private columnstTypKurTexC As Global.System.Data.DataColumn
        
        Private columnshTypKurNumD As Global.System.Data.DataColumn
        
        Private columnstTypKurTexD As Global.System.Data.DataColumn
        
        Private columnstTypKomb As Global.System.Data.DataColumn
        
        Private columnst_BL_01nA As Global.System.Data.DataColumn
        
        Private columnst_BL_abcd As Global.System.Data.DataColumn
        
        Private columnsgKoefReturn As Global.System.Data.DataColumn
        
        Private columnsgKoefReturn0 As Global.System.Data.DataColumn
        
        Private columnsgKurzCisA As Global.System.Data.DataColumn
        
        Private columnsgKurzCisB As Global.System.Data.DataColumn
        
        Private columnsgKurzCisC As Global.System.Data.DataColumn
        
        Private columnsgKurzCisD As Global.System.Data.DataColumn
        
        Private columnst_BOOK_abcd As Global.System.Data.DataColumn
        
        Private columnsgKurzCisAbez_BL As Global.System.Data.DataColumn
        
        Private columnsgKurzCisBbez_BL As Global.System.Data.DataColumn
        
        Private columnsgKurzCisCbez_BL As Global.System.Data.DataColumn
        
        Private columnsgKurzCisDbez_BL As Global.System.Data.DataColumn
        
        Private columnidAut_SureBetsAbook As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SureBetsBbook"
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
        Public ReadOnly Property stEvent_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstEvent_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property shTypKurNumAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshTypKurNumA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stTypKurTexAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstTypKurTexA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property shTypKurNumBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshTypKurNumB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stTypKurTexBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstTypKurTexB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property shTypKurNumCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshTypKurNumC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stTypKurTexCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstTypKurTexC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property shTypKurNumDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshTypKurNumD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stTypKurTexDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstTypKurTexD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stTypKombColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstTypKomb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property st_BL_01nAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnst_BL_01nA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property st_BL_abcdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnst_BL_abcd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgKoefReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKoefReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgKoefReturn0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKoefReturn0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgKurzCisAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKurzCisA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgKurzCisBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKurzCisB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgKurzCisCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKurzCisC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgKurzCisDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKurzCisD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property st_BOOK_abcdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnst_BOOK_abcd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgKurzCisAbez_BLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKurzCisAbez_BL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgKurzCisBbez_BLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKurzCisBbez_BL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgKurzCisCbez_BLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKurzCisCbez_BL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgKurzCisDbez_BLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKurzCisDbez_BL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idAut_SureBetsAbookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidAut_SureBetsAbook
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SureBetsBbookRow
            Get
                Return CType(Me.Rows(index),SureBetsBbookRow)
            End Get
        End Property
        
        Public Event SureBetsBbookRowChanging As SureBetsBbookRowChangeEventHandler

        Public Event SureBetsBbookRowChanged As SureBetsBbookRowChangeEventHandler

        Public Event SureBetsBbookRowDeleting As SureBetsBbookRowChangeEventHandler

        Public Event SureBetsBbookRowDeleted As SureBetsBbookRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSureBetsBbookRow(ByVal row As SureBetsBbookRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSureBetsBbookRow( _
                    ByVal stEvent_ID As String,  _
                    ByVal shTypKurNumA As Long,  _
                    ByVal stTypKurTexA As String,  _
                    ByVal shTypKurNumB As Long,  _
                    ByVal stTypKurTexB As String,  _
                    ByVal shTypKurNumC As Long,  _
                    ByVal stTypKurTexC As String,  _
                    ByVal shTypKurNumD As Long,  _
                    ByVal stTypKurTexD As String,  _
                    ByVal stTypKomb As String,  _
                    ByVal st_BL_01nA As String,  _
                    ByVal st_BL_abcd As String,  _
                    ByVal sgKoefReturn As Single,  _
                    ByVal sgKoefReturn0 As Single,  _
                    ByVal sgKurzCisA As Single,  _
                    ByVal sgKurzCisB As Single,  _
                    ByVal sgKurzCisC As Single,  _
                    ByVal sgKurzCisD As Single,  _
                    ByVal st_BOOK_abcd As String,  _
                    ByVal sgKurzCisAbez_BL As Single,  _
                    ByVal sgKurzCisBbez_BL As Single,  _
                    ByVal sgKurzCisCbez_BL As Single,  _
                    ByVal sgKurzCisDbez_BL As Single,  _
                    ByVal idAut_SureBetsAbook As Long) As SureBetsBbookRow
            Dim rowSureBetsBbookRow As SureBetsBbookRow = CType(Me.NewRow,SureBetsBbookRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, stEvent_ID, shTypKurNumA, stTypKurTexA, shTypKurNumB, stTypKurTexB, shTypKurNumC, stTypKurTexC, shTypKurNumD, stTypKurTexD, stTypKomb, st_BL_01nA, st_BL_abcd, sgKoefReturn, sgKoefReturn0, sgKurzCisA, sgKurzCisB, sgKurzCisC, sgKurzCisD, st_BOOK_abcd, sgKurzCisAbez_BL, sgKurzCisBbez_BL, sgKurzCisCbez_BL, sgKurzCisDbez_BL, idAut_SureBetsAbook}
            rowSureBetsBbookRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSureBetsBbookRow)
            Return rowSureBetsBbookRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidAut(ByVal idAut As Long) As SureBetsBbookRow
            Return CType(Me.Rows.Find(New Object() {idAut}),SureBetsBbookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SureBetsBbookDataTable = CType(MyBase.Clone,SureBetsBbookDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SureBetsBbookDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidAut = MyBase.Columns("idAut")
            Me.columnstEvent_ID = MyBase.Columns("stEvent_ID")
            Me.columnshTypKurNumA = MyBase.Columns("shTypKurNumA")
            Me.columnstTypKurTexA = MyBase.Columns("stTypKurTexA")
            Me.columnshTypKurNumB = MyBase.Columns("shTypKurNumB")
            Me.columnstTypKurTexB = MyBase.Columns("stTypKurTexB")
            Me.columnshTypKurNumC = MyBase.Columns("shTypKurNumC")
            Me.columnstTypKurTexC = MyBase.Columns("stTypKurTexC")
            Me.columnshTypKurNumD = MyBase.Columns("shTypKurNumD")
            Me.columnstTypKurTexD = MyBase.Columns("stTypKurTexD")
            Me.columnstTypKomb = MyBase.Columns("stTypKomb")
            Me.columnst_BL_01nA = MyBase.Columns("st_BL_01nA")
            Me.columnst_BL_abcd = MyBase.Columns("st_BL_abcd")
            Me.columnsgKoefReturn = MyBase.Columns("sgKoefReturn")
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
            Me.columnidAut_SureBetsAbook = MyBase.Columns("idAut_SureBetsAbook")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidAut = New Global.System.Data.DataColumn("idAut", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut)
            Me.columnstEvent_ID = New Global.System.Data.DataColumn("stEvent_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstEvent_ID)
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
            Me.columnstTypKomb = New Global.System.Data.DataColumn("stTypKomb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstTypKomb)
            Me.columnst_BL_01nA = New Global.System.Data.DataColumn("st_BL_01nA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst_BL_01nA)
            Me.columnst_BL_abcd = New Global.System.Data.DataColumn("st_BL_abcd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst_BL_abcd)
            Me.columnsgKoefReturn = New Global.System.Data.DataColumn("sgKoefReturn", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKoefReturn)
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
            Me.columnidAut_SureBetsAbook = New Global.System.Data.DataColumn("idAut_SureBetsAbook", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut_SureBetsAbook)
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
        Public Function NewSureBetsBbookRow() As SureBetsBbookRow
            Return CType(Me.NewRow,SureBetsBbookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SureBetsBbookRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SureBetsBbookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SureBetsBbookRowChanged(Me, New SureBetsBbookRowChangeEvent(CType(e.Row,SureBetsBbookRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SureBetsBbookRowChanging(Me, New SureBetsBbookRowChangeEvent(CType(e.Row,SureBetsBbookRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SureBetsBbookRowDeleted(Me, New SureBetsBbookRowChangeEvent(CType(e.Row,SureBetsBbookRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SureBetsBbookRowDeleting(Me, New SureBetsBbookRowChangeEvent(CType(e.Row,SureBetsBbookRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSureBetsBbookRow(ByVal row As SureBetsBbookRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
