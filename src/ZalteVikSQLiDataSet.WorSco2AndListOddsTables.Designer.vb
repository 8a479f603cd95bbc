Option Strict Off
Option Explicit On

Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _WorSco2DataTable
        Inherits Global.System.Data.TypedTableBase(Of _WorSco2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sco3k0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSco3k0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sco3k1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSco3k1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sco3k2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSco3k2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sco3k3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSco3k3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScoOTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScoOTH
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As _WorSco2Row
            Get
                Return CType(Me.Rows(index),_WorSco2Row)
            End Get
        End Property
        
        Public Event _WorSco2RowChanging As _WorSco2RowChangeEventHandler
        
        Public Event _WorSco2RowChanged As _WorSco2RowChangeEventHandler
        
        Public Event _WorSco2RowDeleting As _WorSco2RowChangeEventHandler
        
        Public Event _WorSco2RowDeleted As _WorSco2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add_WorSco2Row(ByVal row As _WorSco2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add_WorSco2Row( _
                    ByVal stSazKan4 As String,  _
                    ByVal boAnoNe As Boolean,  _
                    ByVal stTypSaz As String,  _
                    ByVal Sco0k0 As String,  _
                    ByVal Sco0k1 As String,  _
                    ByVal Sco0k2 As String,  _
                    ByVal Sco0k3 As String,  _
                    ByVal Sco1k0 As String,  _
                    ByVal Sco1k1 As String,  _
                    ByVal Sco1k2 As String,  _
                    ByVal Sco1k3 As String,  _
                    ByVal Sco2k0 As String,  _
                    ByVal Sco2k1 As String,  _
                    ByVal Sco2k2 As String,  _
                    ByVal Sco2k3 As String,  _
                    ByVal Sco3k0 As String,  _
                    ByVal Sco3k1 As String,  _
                    ByVal Sco3k2 As String,  _
                    ByVal Sco3k3 As String,  _
                    ByVal ScoOTH As String,  _
                    ByVal stDe_Me_Hh_MmChan As String,  _
                    ByVal idRaWC As Long,  _
                    ByVal chFil As String) As _WorSco2Row
            Dim row_WorSco2Row As _WorSco2Row = CType(Me.NewRow,_WorSco2Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, stSazKan4, boAnoNe, stTypSaz, Sco0k0, Sco0k1, Sco0k2, Sco0k3, Sco1k0, Sco1k1, Sco1k2, Sco1k3, Sco2k0, Sco2k1, Sco2k2, Sco2k3, Sco3k0, Sco3k1, Sco3k2, Sco3k3, ScoOTH, stDe_Me_Hh_MmChan, idRaWC, chFil}
            row_WorSco2Row.ItemArray = columnValuesArray
            Me.Rows.Add(row_WorSco2Row)
            Return row_WorSco2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidAut(ByVal idAut As Long) As _WorSco2Row
            Return CType(Me.Rows.Find(New Object() {idAut}),_WorSco2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _WorSco2DataTable = CType(MyBase.Clone,_WorSco2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _WorSco2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidAut = MyBase.Columns("idAut")
            Me.columnstSazKan4 = MyBase.Columns("stSazKan4")
            Me.columnboAnoNe = MyBase.Columns("boAnoNe")
            Me.columnstTypSaz = MyBase.Columns("stTypSaz")
            Me.columnSco0k0 = MyBase.Columns("Sco0k0")
            Me.columnSco0k1 = MyBase.Columns("Sco0k1")
            Me.columnSco0k2 = MyBase.Columns("Sco0k2")
            Me.columnSco0k3 = MyBase.Columns("Sco0k3")
            Me.columnSco1k0 = MyBase.Columns("Sco1k0")
            Me.columnSco1k1 = MyBase.Columns("Sco1k1")
            Me.columnSco1k2 = MyBase.Columns("Sco1k2")
            Me.columnSco1k3 = MyBase.Columns("Sco1k3")
            Me.columnSco2k0 = MyBase.Columns("Sco2k0")
            Me.columnSco2k1 = MyBase.Columns("Sco2k1")
            Me.columnSco2k2 = MyBase.Columns("Sco2k2")
            Me.columnSco2k3 = MyBase.Columns("Sco2k3")
            Me.columnSco3k0 = MyBase.Columns("Sco3k0")
            Me.columnSco3k1 = MyBase.Columns("Sco3k1")
            Me.columnSco3k2 = MyBase.Columns("Sco3k2")
            Me.columnSco3k3 = MyBase.Columns("Sco3k3")
            Me.columnScoOTH = MyBase.Columns("ScoOTH")
            Me.columnstDe_Me_Hh_MmChan = MyBase.Columns("stDe_Me_Hh_MmChan")
            Me.columnidRaWC = MyBase.Columns("idRaWC")
            Me.columnchFil = MyBase.Columns("chFil")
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
            Me.columnSco0k0 = New Global.System.Data.DataColumn("Sco0k0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSco0k0)
            Me.columnSco0k1 = New Global.System.Data.DataColumn("Sco0k1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSco0k1)
            Me.columnSco0k2 = New Global.System.Data.DataColumn("Sco0k2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSco0k2)
            Me.columnSco0k3 = New Global.System.Data.DataColumn("Sco0k3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSco0k3)
            Me.columnSco1k0 = New Global.System.Data.DataColumn("Sco1k0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSco1k0)
            Me.columnSco1k1 = New Global.System.Data.DataColumn("Sco1k1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSco1k1)
            Me.columnSco1k2 = New Global.System.Data.DataColumn("Sco1k2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSco1k2)
            Me.columnSco1k3 = New Global.System.Data.DataColumn("Sco1k3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSco1k3)
            Me.columnSco2k0 = New Global.System.Data.DataColumn("Sco2k0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSco2k0)
            Me.columnSco2k1 = New Global.System.Data.DataColumn("Sco2k1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSco2k1)
            Me.columnSco2k2 = New Global.System.Data.DataColumn("Sco2k2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSco2k2)
            Me.columnSco2k3 = New Global.System.Data.DataColumn("Sco2k3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSco2k3)
            Me.columnSco3k0 = New Global.System.Data.DataColumn("Sco3k0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSco3k0)
            Me.columnSco3k1 = New Global.System.Data.DataColumn("Sco3k1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSco3k1)
            Me.columnSco3k2 = New Global.System.Data.DataColumn("Sco3k2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSco3k2)
            Me.columnSco3k3 = New Global.System.Data.DataColumn("Sco3k3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSco3k3)
            Me.columnScoOTH = New Global.System.Data.DataColumn("ScoOTH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScoOTH)
            Me.columnstDe_Me_Hh_MmChan = New Global.System.Data.DataColumn("stDe_Me_Hh_MmChan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstDe_Me_Hh_MmChan)
            Me.columnidRaWC = New Global.System.Data.DataColumn("idRaWC", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidRaWC)
            Me.columnchFil = New Global.System.Data.DataColumn("chFil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchFil)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidAut}, true))
            Me.columnidAut.AutoIncrement = true
            Me.columnidAut.AutoIncrementSeed = -1
            Me.columnidAut.AutoIncrementStep = -1
            Me.columnidAut.AllowDBNull = false
            Me.columnidAut.Unique = true
            Me.columnstSazKan4.MaxLength = 2147483647
            Me.columnstTypSaz.MaxLength = 2147483647
            Me.columnSco0k0.MaxLength = 2147483647
            Me.columnSco0k1.MaxLength = 2147483647
            Me.columnSco0k2.MaxLength = 2147483647
            Me.columnSco0k3.MaxLength = 2147483647
            Me.columnSco1k0.MaxLength = 2147483647
            Me.columnSco1k1.MaxLength = 2147483647
            Me.columnSco1k2.MaxLength = 2147483647
            Me.columnSco1k3.MaxLength = 2147483647
            Me.columnSco2k0.MaxLength = 2147483647
            Me.columnSco2k1.MaxLength = 2147483647
            Me.columnSco2k2.MaxLength = 2147483647
            Me.columnSco2k3.MaxLength = 2147483647
            Me.columnSco3k0.MaxLength = 2147483647
            Me.columnSco3k1.MaxLength = 2147483647
            Me.columnSco3k2.MaxLength = 2147483647
            Me.columnSco3k3.MaxLength = 2147483647
            Me.columnScoOTH.MaxLength = 2147483647
            Me.columnstDe_Me_Hh_MmChan.MaxLength = 2147483647
            Me.columnchFil.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New_WorSco2Row() As _WorSco2Row
            Return CType(Me.NewRow,_WorSco2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _WorSco2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_WorSco2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._WorSco2RowChangedEvent) Is Nothing) Then
                RaiseEvent _WorSco2RowChanged(Me, New _WorSco2RowChangeEvent(CType(e.Row,_WorSco2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._WorSco2RowChangingEvent) Is Nothing) Then
                RaiseEvent _WorSco2RowChanging(Me, New _WorSco2RowChangeEvent(CType(e.Row,_WorSco2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._WorSco2RowDeletedEvent) Is Nothing) Then
                RaiseEvent _WorSco2RowDeleted(Me, New _WorSco2RowChangeEvent(CType(e.Row,_WorSco2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._WorSco2RowDeletingEvent) Is Nothing) Then
                RaiseEvent _WorSco2RowDeleting(Me, New _WorSco2RowChangeEvent(CType(e.Row,_WorSco2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove_WorSco2Row(ByVal row As _WorSco2Row)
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
            attribute2.FixedValue = "_WorSco2DataTable"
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
    Partial Public Class ListOddsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ListOddsRow)
        
        Private columnidAut As Global.System.Data.DataColumn
        
        Private columnstEvent_ID As Global.System.Data.DataColumn
        
        Private columnstEvent_IDsaka As Global.System.Data.DataColumn
        
        Private columnstSaKa4 As Global.System.Data.DataColumn
        
        Private columnbyIdent As Global.System.Data.DataColumn
        
        Private columnstKurz01 As Global.System.Data.DataColumn
        
        Private columnstKurz02 As Global.System.Data.DataColumn
        
        Private columnstKurz03 As Global.System.Data.DataColumn
        
        Private columnstKurz04 As Global.System.Data.DataColumn
        
        Private columnstKurz05 As Global.System.Data.DataColumn
        
        Private columnstKurz06 As Global.System.Data.DataColumn
        
        Private columnstKurz07 As Global.System.Data.DataColumn
        
        Private columnstKurz08 As Global.System.Data.DataColumn
        
        Private columnstKurz09 As Global.System.Data.DataColumn
        
        Private columnstKurz10 As Global.System.Data.DataColumn
        
        Private columnstKurz11 As Global.System.Data.DataColumn
        
        Private columnstKurz12 As Global.System.Data.DataColumn
        
        Private columnstKurz13 As Global.System.Data.DataColumn
        
        Private columnstKurz14 As Global.System.Data.DataColumn
        
        Private columnstKurz15 As Global.System.Data.DataColumn
        
        Private columnstKurz16 As Global.System.Data.DataColumn
        
        Private columnstKurz17 As Global.System.Data.DataColumn
        
        Private columnstKurz18 As Global.System.Data.DataColumn
        
        Private columndaLastWri As Global.System.Data.DataColumn
        
        Private columnboAmeInv As Global.System.Data.DataColumn
        
        Private columnstSour2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListOdds"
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
        Public ReadOnly Property stEvent_IDsakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstEvent_IDsaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stSaKa4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstSaKa4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property byIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbyIdent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurz01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurz01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurz02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurz02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurz03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurz03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurz04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurz04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurz05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurz05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurz06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurz06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurz07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurz07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurz08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurz08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurz09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurz09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurz10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurz10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurz11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurz11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurz12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurz12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurz13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurz13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurz14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurz14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurz15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurz15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurz16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurz16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurz17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurz17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurz18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurz18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property daLastWriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndaLastWri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boAmeInvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboAmeInv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stSour2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstSour2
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As ListOddsRow
            Get
                Return CType(Me.Rows(index),ListOddsRow)
            End Get
        End Property
        
        Public Event ListOddsRowChanging As ListOddsRowChangeEventHandler
        
        Public Event ListOddsRowChanged As ListOddsRowChangeEventHandler
        
    End Class
    
End Class
