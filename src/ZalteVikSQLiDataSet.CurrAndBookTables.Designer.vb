Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CurrDataTable
        Inherits Global.System.Data.TypedTableBase(Of CurrRow)
        
        Public Event CurrRowDeleting As CurrRowChangeEventHandler
        
        Public Event CurrRowDeleted As CurrRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCurrRow(ByVal row As CurrRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCurrRow(ByVal boCurrOpt As Boolean, ByVal stCurr As String, ByVal dbRateFromEur As Single, ByVal dbRate_0 As Single, ByVal dbRate_1 As Single, ByVal dbRate_2 As Single) As CurrRow
            Dim rowCurrRow As CurrRow = CType(Me.NewRow,CurrRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, boCurrOpt, stCurr, dbRateFromEur, dbRate_0, dbRate_1, dbRate_2}
            rowCurrRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCurrRow)
            Return rowCurrRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidAut(ByVal idAut As Long) As CurrRow
            Return CType(Me.Rows.Find(New Object() {idAut}),CurrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CurrDataTable = CType(MyBase.Clone,CurrDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CurrDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidAut = MyBase.Columns("idAut")
            Me.columnboCurrOpt = MyBase.Columns("boCurrOpt")
            Me.columnstCurr = MyBase.Columns("stCurr")
            Me.columndbRateFromEur = MyBase.Columns("dbRateFromEur")
            Me.columndbRate_0 = MyBase.Columns("dbRate_0")
            Me.columndbRate_1 = MyBase.Columns("dbRate_1")
            Me.columndbRate_2 = MyBase.Columns("dbRate_2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidAut = New Global.System.Data.DataColumn("idAut", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut)
            Me.columnboCurrOpt = New Global.System.Data.DataColumn("boCurrOpt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboCurrOpt)
            Me.columnstCurr = New Global.System.Data.DataColumn("stCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstCurr)
            Me.columndbRateFromEur = New Global.System.Data.DataColumn("dbRateFromEur", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbRateFromEur)
            Me.columndbRate_0 = New Global.System.Data.DataColumn("dbRate_0", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbRate_0)
            Me.columndbRate_1 = New Global.System.Data.DataColumn("dbRate_1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbRate_1)
            Me.columndbRate_2 = New Global.System.Data.DataColumn("dbRate_2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbRate_2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidAut}, true))
            Me.columnidAut.AutoIncrement = true
            Me.columnidAut.AutoIncrementSeed = -1
            Me.columnidAut.AutoIncrementStep = -1
            Me.columnidAut.AllowDBNull = false
            Me.columnidAut.Unique = true
            Me.columnstCurr.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCurrRow() As CurrRow
            Return CType(Me.NewRow,CurrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CurrRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CurrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CurrRowChangedEvent) Is Nothing) Then
                RaiseEvent CurrRowChanged(Me, New CurrRowChangeEvent(CType(e.Row,CurrRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CurrRowChangingEvent) Is Nothing) Then
                RaiseEvent CurrRowChanging(Me, New CurrRowChangeEvent(CType(e.Row,CurrRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CurrRowDeletedEvent) Is Nothing) Then
                RaiseEvent CurrRowDeleted(Me, New CurrRowChangeEvent(CType(e.Row,CurrRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CurrRowDeletingEvent) Is Nothing) Then
                RaiseEvent CurrRowDeleting(Me, New CurrRowChangeEvent(CType(e.Row,CurrRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCurrRow(ByVal row As CurrRow)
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
            attribute2.FixedValue = "CurrDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BookDataTable
        Inherits Global.System.Data.TypedTableBase(Of BookRow)
        
        Private columnidAut As Global.System.Data.DataColumn
        
        Private columnstBook4 As Global.System.Data.DataColumn
        
        Private columnstBookName As Global.System.Data.DataColumn
        
        Private columnstBookCur As Global.System.Data.DataColumn
        
        Private columnstBookCur1ch As Global.System.Data.DataColumn
        
        Private columndbBookTax As Global.System.Data.DataColumn
        
        Private columnboBookAkt As Global.System.Data.DataColumn
        
        Private columnboBookDef As Global.System.Data.DataColumn
        
        Private columndbBookMin As Global.System.Data.DataColumn
        
        Private columninBookPrio As Global.System.Data.DataColumn
        
        Private columnboBookMY As Global.System.Data.DataColumn
        
        Private columnboBookSource1 As Global.System.Data.DataColumn
        
        Private columnboBookSource2 As Global.System.Data.DataColumn
        
        Private columnboBookSource3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Book"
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
        Public ReadOnly Property stBook4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstBook4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stBookNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstBookName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stBookCurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstBookCur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stBookCur1chColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstBookCur1ch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbBookTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbBookTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boBookAktColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboBookAkt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boBookDefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboBookDef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbBookMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbBookMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inBookPrioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninBookPrio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boBookMYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboBookMY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boBookSource1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnboBookSource1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boBookSource2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnboBookSource2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boBookSource3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnboBookSource3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BookRow
            Get
                Return CType(Me.Rows(index),BookRow)
            End Get
        End Property
        
        Public Event BookRowChanging As BookRowChangeEventHandler
        
        Public Event BookRowChanged As BookRowChangeEventHandler
        
        Public Event BookRowDeleting As BookRowChangeEventHandler
        
        Public Event BookRowDeleted As BookRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBookRow(ByVal row As BookRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBookRow(ByVal stBook4 As String, ByVal stBookName As String, ByVal stBookCur As String, ByVal stBookCur1ch As String, ByVal dbBookTax As Single, ByVal boBookAkt As Boolean, ByVal boBookDef As Boolean, ByVal dbBookMin As Single, ByVal inBookPrio As Long, ByVal boBookMY As Boolean, ByVal boBookSource1 As Boolean, ByVal boBookSource2 As Boolean, ByVal boBookSource3 As Boolean) As BookRow
            Dim rowBookRow As BookRow = CType(Me.NewRow,BookRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, stBook4, stBookName, stBookCur, stBookCur1ch, dbBookTax, boBookAkt, boBookDef, dbBookMin, inBookPrio, boBookMY, boBookSource1, boBookSource2, boBookSource3}
            rowBookRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBookRow)
            Return rowBookRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidAut(ByVal idAut As Long) As BookRow
            Return CType(Me.Rows.Find(New Object() {idAut}),BookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BookDataTable = CType(MyBase.Clone,BookDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BookDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidAut = MyBase.Columns("idAut")
            Me.columnstBook4 = MyBase.Columns("stBook4")
            Me.columnstBookName = MyBase.Columns("stBookName")
            Me.columnstBookCur = MyBase.Columns("stBookCur")
            Me.columnstBookCur1ch = MyBase.Columns("stBookCur1ch")
            Me.columndbBookTax = MyBase.Columns("dbBookTax")
            Me.columnboBookAkt = MyBase.Columns("boBookAkt")
            Me.columnboBookDef = MyBase.Columns("boBookDef")
            Me.columndbBookMin = MyBase.Columns("dbBookMin")
            Me.columninBookPrio = MyBase.Columns("inBookPrio")
            Me.columnboBookMY = MyBase.Columns("boBookMY")
            Me.columnboBookSource1 = MyBase.Columns("boBookSource1")
            Me.columnboBookSource2 = MyBase.Columns("boBookSource2")
            Me.columnboBookSource3 = MyBase.Columns("boBookSource3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidAut = New Global.System.Data.DataColumn("idAut", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut)
            Me.columnstBook4 = New Global.System.Data.DataColumn("stBook4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstBook4)
            Me.columnstBookName = New Global.System.Data.DataColumn("stBookName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstBookName)
            Me.columnstBookCur = New Global.System.Data.DataColumn("stBookCur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstBookCur)
            Me.columnstBookCur1ch = New Global.System.Data.DataColumn("stBookCur1ch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstBookCur1ch)
            Me.columndbBookTax = New Global.System.Data.DataColumn("dbBookTax", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbBookTax)
            Me.columnboBookAkt = New Global.System.Data.DataColumn("boBookAkt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboBookAkt)
            Me.columnboBookDef = New Global.System.Data.DataColumn("boBookDef", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboBookDef)
            Me.columndbBookMin = New Global.System.Data.DataColumn("dbBookMin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbBookMin)
            Me.columninBookPrio = New Global.System.Data.DataColumn("inBookPrio", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninBookPrio)
            Me.columnboBookMY = New Global.System.Data.DataColumn("boBookMY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboBookMY)
            Me.columnboBookSource1 = New Global.System.Data.DataColumn("boBookSource1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboBookSource1)
            Me.columnboBookSource2 = New Global.System.Data.DataColumn("boBookSource2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboBookSource2)
            Me.columnboBookSource3 = New Global.System.Data.DataColumn("boBookSource3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboBookSource3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidAut}, true))
            Me.columnidAut.AutoIncrement = true
            Me.columnidAut.AutoIncrementSeed = -1
            Me.columnidAut.AutoIncrementStep = -1
            Me.columnidAut.AllowDBNull = false
            Me.columnidAut.Unique = true
            Me.columnstBook4.MaxLength = 2147483647
            Me.columnstBookName.MaxLength = 2147483647
            Me.columnstBookCur.MaxLength = 2147483647
            Me.columnstBookCur1ch.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBookRow() As BookRow
            Return CType(Me.NewRow,BookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BookRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BookRowChangedEvent) Is Nothing) Then
                RaiseEvent BookRowChanged(Me, New BookRowChangeEvent(CType(e.Row,BookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BookRowChangingEvent) Is Nothing) Then
                RaiseEvent BookRowChanging(Me, New BookRowChangeEvent(CType(e.Row,BookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BookRowDeletedEvent) Is Nothing) Then
                RaiseEvent BookRowDeleted(Me, New BookRowChangeEvent(CType(e.Row,BookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BookRowDeletingEvent) Is Nothing) Then
                RaiseEvent BookRowDeleting(Me, New BookRowChangeEvent(CType(e.Row,BookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBookRow(ByVal row As BookRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
