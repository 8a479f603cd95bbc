Option Strict Off
Option Explicit On

Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BookDataTable
        Inherits Global.System.Data.TypedTableBase(Of BookRow)
        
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
            attribute2.FixedValue = "BookDataTable"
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
    Partial Public Class ExchDataTable
        Inherits Global.System.Data.TypedTableBase(Of ExchRow)
        
        Private columnidAut As Global.System.Data.DataColumn
        
        Private columnstExch4 As Global.System.Data.DataColumn
        
        Private columnstExchName As Global.System.Data.DataColumn
        
        Private columnstExchCur As Global.System.Data.DataColumn
        
        Private columnstExchCur1ch As Global.System.Data.DataColumn
        
        Private columndbExchTax As Global.System.Data.DataColumn
        
        Private columnboExchAkt As Global.System.Data.DataColumn
        
        Private columnboExchDef As Global.System.Data.DataColumn
        
        Private columndbExchMin As Global.System.Data.DataColumn
        
        Private columninExchPrio As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Exch"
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
        Public ReadOnly Property stExch4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstExch4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stExchNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstExchName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stExchCurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstExchCur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stExchCur1chColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstExchCur1ch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbExchTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbExchTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boExchAktColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboExchAkt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boExchDefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboExchDef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbExchMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbExchMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inExchPrioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninExchPrio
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ExchRow
            Get
                Return CType(Me.Rows(index),ExchRow)
            End Get
        End Property
        
        Public Event ExchRowChanging As ExchRowChangeEventHandler
        
        Public Event ExchRowChanged As ExchRowChangeEventHandler
        
        Public Event ExchRowDeleting As ExchRowChangeEventHandler
        
        Public Event ExchRowDeleted As ExchRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddExchRow(ByVal row As ExchRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddExchRow(ByVal stExch4 As String, ByVal stExchName As String, ByVal stExchCur As String, ByVal stExchCur1ch As String, ByVal dbExchTax As Single, ByVal boExchAkt As Boolean, ByVal boExchDef As Boolean, ByVal dbExchMin As Single, ByVal inExchPrio As Long) As ExchRow
            Dim rowExchRow As ExchRow = CType(Me.NewRow,ExchRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, stExch4, stExchName, stExchCur, stExchCur1ch, dbExchTax, boExchAkt, boExchDef, dbExchMin, inExchPrio}
            rowExchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowExchRow)
            Return rowExchRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidAut(ByVal idAut As Long) As ExchRow
            Return CType(Me.Rows.Find(New Object() {idAut}),ExchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ExchDataTable = CType(MyBase.Clone,ExchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ExchDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidAut = MyBase.Columns("idAut")
            Me.columnstExch4 = MyBase.Columns("stExch4")
            Me.columnstExchName = MyBase.Columns("stExchName")
            Me.columnstExchCur = MyBase.Columns("stExchCur")
            Me.columnstExchCur1ch = MyBase.Columns("stExchCur1ch")
            Me.columndbExchTax = MyBase.Columns("dbExchTax")
            Me.columnboExchAkt = MyBase.Columns("boExchAkt")
            Me.columnboExchDef = MyBase.Columns("boExchDef")
            Me.columndbExchMin = MyBase.Columns("dbExchMin")
            Me.columninExchPrio = MyBase.Columns("inExchPrio")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidAut = New Global.System.Data.DataColumn("idAut", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut)
            Me.columnstExch4 = New Global.System.Data.DataColumn("stExch4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstExch4)
            Me.columnstExchName = New Global.System.Data.DataColumn("stExchName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstExchName)
            Me.columnstExchCur = New Global.System.Data.DataColumn("stExchCur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstExchCur)
            Me.columnstExchCur1ch = New Global.System.Data.DataColumn("stExchCur1ch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstExchCur1ch)
            Me.columndbExchTax = New Global.System.Data.DataColumn("dbExchTax", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbExchTax)
            Me.columnboExchAkt = New Global.System.Data.DataColumn("boExchAkt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboExchAkt)
            Me.columnboExchDef = New Global.System.Data.DataColumn("boExchDef", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboExchDef)
            Me.columndbExchMin = New Global.System.Data.DataColumn("dbExchMin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbExchMin)
            Me.columninExchPrio = New Global.System.Data.DataColumn("inExchPrio", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninExchPrio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidAut}, true))
            Me.columnidAut.AutoIncrement = true
            Me.columnidAut.AutoIncrementSeed = -1
            Me.columnidAut.AutoIncrementStep = -1
            Me.columnidAut.AllowDBNull = false
            Me.columnidAut.Unique = true
            Me.columnstExch4.MaxLength = 2147483647
            Me.columnstExchName.MaxLength = 2147483647
            Me.columnstExchCur.MaxLength = 2147483647
            Me.columnstExchCur1ch.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewExchRow() As ExchRow
            Return CType(Me.NewRow,ExchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ExchRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ExchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ExchRowChangedEvent) Is Nothing) Then
                RaiseEvent ExchRowChanged(Me, New ExchRowChangeEvent(CType(e.Row,ExchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ExchRowChangingEvent) Is Nothing) Then
                RaiseEvent ExchRowChanging(Me, New ExchRowChangeEvent(CType(e.Row,ExchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ExchRowDeletedEvent) Is Nothing) Then
                RaiseEvent ExchRowDeleted(Me, New ExchRowChangeEvent(CType(e.Row,ExchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ExchRowDeletingEvent) Is Nothing) Then
                RaiseEvent ExchRowDeleting(Me, New ExchRowChangeEvent(CType(e.Row,ExchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveExchRow(ByVal row As ExchRow)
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
            attribute2.FixedValue = "ExchDataTable"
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
    Partial Public Class View_ListMatch_OddsExch1DataTable
        Inherits Global.System.Data.TypedTableBase(Of View_ListMatch_OddsExch1Row)
        
        Private columnstEvent_ID As Global.System.Data.DataColumn
        
        Private columnstSport3 As Global.System.Data.DataColumn
        
        Private columnstLeague50 As Global.System.Data.DataColumn
        
        Private columnstMatch50 As Global.System.Data.DataColumn
        
        Private columndaDateTimeMatchUser As Global.System.Data.DataColumn
        
        Private columnidAut As Global.System.Data.DataColumn
        
        Private columnidAutListMatch As Global.System.Data.DataColumn
        
        Private columnstExch4 As Global.System.Data.DataColumn
        
        Private columninTypKurNum As Global.System.Data.DataColumn
        
        Private columnstTypKurTex16 As Global.System.Data.DataColumn
        
        Private columnsgAmoBAC As Global.System.Data.DataColumn
        
        Private columnsgAmoLAY As Global.System.Data.DataColumn
        
        Private columnsgAmoBAC1 As Global.System.Data.DataColumn
        
        Private columnsgAmoLAY1 As Global.System.Data.DataColumn
        
        Private columnsgAmoBAC2 As Global.System.Data.DataColumn
        
        Private columnsgAmoLAY2 As Global.System.Data.DataColumn
        
        Private columnstCur As Global.System.Data.DataColumn
        
        Private columnstSour2 As Global.System.Data.DataColumn
        
        Private columnstOddBAC As Global.System.Data.DataColumn
        
        Private columnstOddLAY As Global.System.Data.DataColumn
        
        Private columnstOddBAC1 As Global.System.Data.DataColumn
        
        Private columnstOddLAY1 As Global.System.Data.DataColumn
        
        Private columnstOddBAC2 As Global.System.Data.DataColumn
        
        Private columnstOddLAY2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "View_ListMatch_OddsExch1"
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
        Public ReadOnly Property stEvent_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstEvent_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stSport3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstSport3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stLeague50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstLeague50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stMatch50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstMatch50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property daDateTimeMatchUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndaDateTimeMatchUser
            End Get
        End Property
        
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
        Public ReadOnly Property sgAmoBACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgAmoBAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgAmoLAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgAmoLAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgAmoBAC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgAmoBAC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgAmoLAY1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgAmoLAY1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgAmoBAC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgAmoBAC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgAmoLAY2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgAmoLAY2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stCurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstCur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stSour2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstSour2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stOddBACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstOddBAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stOddLAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstOddLAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stOddBAC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstOddBAC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stOddLAY1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstOddLAY1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stOddBAC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstOddBAC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stOddLAY2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstOddLAY2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As View_ListMatch_OddsExch1Row
            Get
                Return CType(Me.Rows(index),View_ListMatch_OddsExch1Row)
            End Get
        End Property
        
        Public Event View_ListMatch_OddsExch1RowChanging As View_ListMatch_OddsExch1RowChangeEventHandler
        
    End Class
    
End Class
