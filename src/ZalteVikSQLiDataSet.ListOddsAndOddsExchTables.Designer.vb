Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ListOddsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ListOddsRow)
        
        Public Event ListOddsRowDeleting As ListOddsRowChangeEventHandler
        
        Public Event ListOddsRowDeleted As ListOddsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddListOddsRow(ByVal row As ListOddsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddListOddsRow(ByVal stEvent_ID As String, ByVal stEvent_IDsaka As String, ByVal stSaKa4 As String, ByVal byIdent As Long, ByVal stKurz01 As String, ByVal stKurz02 As String, ByVal stKurz03 As String, ByVal stKurz04 As String, ByVal stKurz05 As String, ByVal stKurz06 As String, ByVal stKurz07 As String, ByVal stKurz08 As String, ByVal stKurz09 As String, ByVal stKurz10 As String, ByVal stKurz11 As String, ByVal stKurz12 As String, ByVal stKurz13 As String, ByVal stKurz14 As String, ByVal stKurz15 As String, ByVal stKurz16 As String, ByVal stKurz17 As String, ByVal stKurz18 As String, ByVal daLastWri As Date, ByVal boAmeInv As Boolean, ByVal stSour2 As String) As ListOddsRow
            Dim rowListOddsRow As ListOddsRow = CType(Me.NewRow,ListOddsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, stEvent_ID, stEvent_IDsaka, stSaKa4, byIdent, stKurz01, stKurz02, stKurz03, stKurz04, stKurz05, stKurz06, stKurz07, stKurz08, stKurz09, stKurz10, stKurz11, stKurz12, stKurz13, stKurz14, stKurz15, stKurz16, stKurz17, stKurz18, daLastWri, boAmeInv, stSour2}
            rowListOddsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListOddsRow)
            Return rowListOddsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidAut(ByVal idAut As Long) As ListOddsRow
            Return CType(Me.Rows.Find(New Object() {idAut}),ListOddsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListOddsDataTable = CType(MyBase.Clone,ListOddsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListOddsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidAut = MyBase.Columns("idAut")
            Me.columnstEvent_ID = MyBase.Columns("stEvent_ID")
            Me.columnstEvent_IDsaka = MyBase.Columns("stEvent_IDsaka")
            Me.columnstSaKa4 = MyBase.Columns("stSaKa4")
            Me.columnbyIdent = MyBase.Columns("byIdent")
            Me.columnstKurz01 = MyBase.Columns("stKurz01")
            Me.columnstKurz02 = MyBase.Columns("stKurz02")
            Me.columnstKurz03 = MyBase.Columns("stKurz03")
            Me.columnstKurz04 = MyBase.Columns("stKurz04")
            Me.columnstKurz05 = MyBase.Columns("stKurz05")
            Me.columnstKurz06 = MyBase.Columns("stKurz06")
            Me.columnstKurz07 = MyBase.Columns("stKurz07")
            Me.columnstKurz08 = MyBase.Columns("stKurz08")
            Me.columnstKurz09 = MyBase.Columns("stKurz09")
            Me.columnstKurz10 = MyBase.Columns("stKurz10")
            Me.columnstKurz11 = MyBase.Columns("stKurz11")
            Me.columnstKurz12 = MyBase.Columns("stKurz12")
            Me.columnstKurz13 = MyBase.Columns("stKurz13")
            Me.columnstKurz14 = MyBase.Columns("stKurz14")
            Me.columnstKurz15 = MyBase.Columns("stKurz15")
            Me.columnstKurz16 = MyBase.Columns("stKurz16")
            Me.columnstKurz17 = MyBase.Columns("stKurz17")
            Me.columnstKurz18 = MyBase.Columns("stKurz18")
            Me.columndaLastWri = MyBase.Columns("daLastWri")
            Me.columnboAmeInv = MyBase.Columns("boAmeInv")
            Me.columnstSour2 = MyBase.Columns("stSour2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidAut = New Global.System.Data.DataColumn("idAut", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut)
            Me.columnstEvent_ID = New Global.System.Data.DataColumn("stEvent_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstEvent_ID)
            Me.columnstEvent_IDsaka = New Global.System.Data.DataColumn("stEvent_IDsaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstEvent_IDsaka)
            Me.columnstSaKa4 = New Global.System.Data.DataColumn("stSaKa4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstSaKa4)
            Me.columnbyIdent = New Global.System.Data.DataColumn("byIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbyIdent)
            Me.columnstKurz01 = New Global.System.Data.DataColumn("stKurz01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurz01)
            Me.columnstKurz02 = New Global.System.Data.DataColumn("stKurz02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurz02)
            Me.columnstKurz03 = New Global.System.Data.DataColumn("stKurz03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurz03)
            Me.columnstKurz04 = New Global.System.Data.DataColumn("stKurz04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurz04)
            Me.columnstKurz05 = New Global.System.Data.DataColumn("stKurz05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurz05)
            Me.columnstKurz06 = New Global.System.Data.DataColumn("stKurz06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurz06)
            Me.columnstKurz07 = New Global.System.Data.DataColumn("stKurz07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurz07)
            Me.columnstKurz08 = New Global.System.Data.DataColumn("stKurz08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurz08)
            Me.columnstKurz09 = New Global.System.Data.DataColumn("stKurz09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurz09)
            Me.columnstKurz10 = New Global.System.Data.DataColumn("stKurz10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurz10)
            Me.columnstKurz11 = New Global.System.Data.DataColumn("stKurz11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurz11)
            Me.columnstKurz12 = New Global.System.Data.DataColumn("stKurz12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurz12)
            Me.columnstKurz13 = New Global.System.Data.DataColumn("stKurz13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurz13)
            Me.columnstKurz14 = New Global.System.Data.DataColumn("stKurz14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurz14)
            Me.columnstKurz15 = New Global.System.Data.DataColumn("stKurz15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurz15)
            Me.columnstKurz16 = New Global.System.Data.DataColumn("stKurz16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurz16)
            Me.columnstKurz17 = New Global.System.Data.DataColumn("stKurz17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurz17)
            Me.columnstKurz18 = New Global.System.Data.DataColumn("stKurz18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurz18)
            Me.columndaLastWri = New Global.System.Data.DataColumn("daLastWri", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndaLastWri)
            Me.columnboAmeInv = New Global.System.Data.DataColumn("boAmeInv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboAmeInv)
            Me.columnstSour2 = New Global.System.Data.DataColumn("stSour2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstSour2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidAut}, true))
            Me.columnidAut.AutoIncrement = true
            Me.columnidAut.AutoIncrementSeed = -1
            Me.columnidAut.AutoIncrementStep = -1
            Me.columnidAut.AllowDBNull = false
            Me.columnidAut.Unique = true
            Me.columnstEvent_ID.MaxLength = 2147483647
            Me.columnstEvent_IDsaka.MaxLength = 2147483647
            Me.columnstSaKa4.MaxLength = 2147483647
            Me.columnstKurz01.MaxLength = 2147483647
            Me.columnstKurz02.MaxLength = 2147483647
            Me.columnstKurz03.MaxLength = 2147483647
            Me.columnstKurz04.MaxLength = 2147483647
            Me.columnstKurz05.MaxLength = 2147483647
            Me.columnstKurz06.MaxLength = 2147483647
            Me.columnstKurz07.MaxLength = 2147483647
            Me.columnstKurz08.MaxLength = 2147483647
            Me.columnstKurz09.MaxLength = 2147483647
            Me.columnstKurz10.MaxLength = 2147483647
            Me.columnstKurz11.MaxLength = 2147483647
            Me.columnstKurz12.MaxLength = 2147483647
            Me.columnstKurz13.MaxLength = 2147483647
            Me.columnstKurz14.MaxLength = 2147483647
            Me.columnstKurz15.MaxLength = 2147483647
            Me.columnstKurz16.MaxLength = 2147483647
            Me.columnstKurz17.MaxLength = 2147483647
            Me.columnstKurz18.MaxLength = 2147483647
            Me.columnstSour2.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewListOddsRow() As ListOddsRow
            Return CType(Me.NewRow,ListOddsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListOddsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListOddsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ListOddsRowChangedEvent) Is Nothing) Then
                RaiseEvent ListOddsRowChanged(Me, New ListOddsRowChangeEvent(CType(e.Row,ListOddsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ListOddsRowChangingEvent) Is Nothing) Then
                RaiseEvent ListOddsRowChanging(Me, New ListOddsRowChangeEvent(CType(e.Row,ListOddsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ListOddsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ListOddsRowDeleted(Me, New ListOddsRowChangeEvent(CType(e.Row,ListOddsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ListOddsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ListOddsRowDeleting(Me, New ListOddsRowChangeEvent(CType(e.Row,ListOddsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveListOddsRow(ByVal row As ListOddsRow)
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
            attribute2.FixedValue = "ListOddsDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OddsExchDataTable
        Inherits Global.System.Data.TypedTableBase(Of OddsExchRow)
        
        Private columnidAut As Global.System.Data.DataColumn
        
        Private columnidAutListMatch As Global.System.Data.DataColumn
        
        Private columnstExch4 As Global.System.Data.DataColumn
        
        Private columninTypKurNum As Global.System.Data.DataColumn
        
        Private columnstTypKurTex16 As Global.System.Data.DataColumn
        
        Private columnstOddBAC As Global.System.Data.DataColumn
        
        Private columnsgAmoBAC As Global.System.Data.DataColumn
        
        Private columnstCur As Global.System.Data.DataColumn
        
        Private columnstOddLAY As Global.System.Data.DataColumn
        
        Private columnsgAmoLAY As Global.System.Data.DataColumn
        
        Private columnstSour2 As Global.System.Data.DataColumn
        
        Private columnboAmeInv As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OddsExch"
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
        Public ReadOnly Property idAutListMatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidAutListMatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stExch4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstExch4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inTypKurNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninTypKurNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stTypKurTex16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstTypKurTex16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stOddBACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstOddBAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgAmoBACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgAmoBAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stCurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstCur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stOddLAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstOddLAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgAmoLAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgAmoLAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stSour2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstSour2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boAmeInvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboAmeInv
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OddsExchRow
            Get
                Return CType(Me.Rows(index),OddsExchRow)
            End Get
        End Property
        
        Public Event OddsExchRowChanging As OddsExchRowChangeEventHandler
        
        Public Event OddsExchRowChanged As OddsExchRowChangeEventHandler
        
        Public Event OddsExchRowDeleting As OddsExchRowChangeEventHandler
        
        Public Event OddsExchRowDeleted As OddsExchRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOddsExchRow(ByVal row As OddsExchRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOddsExchRow(ByVal idAutListMatch As Long, ByVal stExch4 As String, ByVal inTypKurNum As Long, ByVal stTypKurTex16 As String, ByVal stOddBAC As String, ByVal sgAmoBAC As Single, ByVal stCur As String, ByVal stOddLAY As String, ByVal sgAmoLAY As Single, ByVal stSour2 As String, ByVal boAmeInv As Boolean) As OddsExchRow
            Dim rowOddsExchRow As OddsExchRow = CType(Me.NewRow,OddsExchRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idAutListMatch, stExch4, inTypKurNum, stTypKurTex16, stOddBAC, sgAmoBAC, stCur, stOddLAY, sgAmoLAY, stSour2, boAmeInv}
            rowOddsExchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOddsExchRow)
            Return rowOddsExchRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidAut(ByVal idAut As Long) As OddsExchRow
            Return CType(Me.Rows.Find(New Object() {idAut}),OddsExchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OddsExchDataTable = CType(MyBase.Clone,OddsExchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OddsExchDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidAut = MyBase.Columns("idAut")
            Me.columnidAutListMatch = MyBase.Columns("idAutListMatch")
            Me.columnstExch4 = MyBase.Columns("stExch4")
            Me.columninTypKurNum = MyBase.Columns("inTypKurNum")
            Me.columnstTypKurTex16 = MyBase.Columns("stTypKurTex16")
            Me.columnstOddBAC = MyBase.Columns("stOddBAC")
            Me.columnsgAmoBAC = MyBase.Columns("sgAmoBAC")
            Me.columnstCur = MyBase.Columns("stCur")
            Me.columnstOddLAY = MyBase.Columns("stOddLAY")
            Me.columnsgAmoLAY = MyBase.Columns("sgAmoLAY")
            Me.columnstSour2 = MyBase.Columns("stSour2")
            Me.columnboAmeInv = MyBase.Columns("boAmeInv")
        End Sub
        
    End Class
    
End Class
