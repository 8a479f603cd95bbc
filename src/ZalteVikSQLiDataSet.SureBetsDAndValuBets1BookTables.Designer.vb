Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SureBetsDDataTable
        Inherits Global.System.Data.TypedTableBase(Of SureBetsDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SureBetsDRowChangingEvent) Is Nothing) Then
                RaiseEvent SureBetsDRowChanging(Me, New SureBetsDRowChangeEvent(CType(e.Row,SureBetsDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SureBetsDRowDeletedEvent) Is Nothing) Then
                RaiseEvent SureBetsDRowDeleted(Me, New SureBetsDRowChangeEvent(CType(e.Row,SureBetsDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SureBetsDRowDeletingEvent) Is Nothing) Then
                RaiseEvent SureBetsDRowDeleting(Me, New SureBetsDRowChangeEvent(CType(e.Row,SureBetsDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSureBetsDRow(ByVal row As SureBetsDRow)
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
            attribute2.FixedValue = "SureBetsDDataTable"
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
    Public Class ValuBets1BookDataTable
        Inherits Global.System.Data.TypedTableBase(Of ValuBets1BookRow)
        
        Private columnidAut As Global.System.Data.DataColumn
        
        Private columnstEvent_ID As Global.System.Data.DataColumn
        
        Private columnidAut_ListMatch As Global.System.Data.DataColumn
        
        Private columndaDateTimeMatchGMT As Global.System.Data.DataColumn
        
        Private columndaDateTimeMatchUser As Global.System.Data.DataColumn
        
        Private columnstLeague50 As Global.System.Data.DataColumn
        
        Private columnstMatch50 As Global.System.Data.DataColumn
        
        Private columnshTypKurNum As Global.System.Data.DataColumn
        
        Private columnstTypKurTex As Global.System.Data.DataColumn
        
        Private columnsgKurzBook As Global.System.Data.DataColumn
        
        Private columnstKurzZobr As Global.System.Data.DataColumn
        
        Private columnsgProcNetWin As Global.System.Data.DataColumn
        
        Private columnstRezerva1 As Global.System.Data.DataColumn
        
        Private columnstRezerva2 As Global.System.Data.DataColumn
        
        Private columnstRezerva3 As Global.System.Data.DataColumn
        
        Private columnstTypKurWAY As Global.System.Data.DataColumn
        
        Private columnstBookVyp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ValuBets1Book"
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
        Public ReadOnly Property idAut_ListMatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidAut_ListMatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property daDateTimeMatchGMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndaDateTimeMatchGMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property daDateTimeMatchUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndaDateTimeMatchUser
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
        Public ReadOnly Property shTypKurNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshTypKurNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stTypKurTexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstTypKurTex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgKurzBookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKurzBook
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKurzZobrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKurzZobr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgProcNetWinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgProcNetWin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stRezerva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstRezerva1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stRezerva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstRezerva2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stRezerva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstRezerva3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stTypKurWAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstTypKurWAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stBookVypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstBookVyp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ValuBets1BookRow
            Get
                Return CType(Me.Rows(index),ValuBets1BookRow)
            End Get
        End Property
        
        Public Event ValuBets1BookRowChanging As ValuBets1BookRowChangeEventHandler
        
        Public Event ValuBets1BookRowChanged As ValuBets1BookRowChangeEventHandler
        
        Public Event ValuBets1BookRowDeleting As ValuBets1BookRowChangeEventHandler
        
        Public Event ValuBets1BookRowDeleted As ValuBets1BookRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddValuBets1BookRow(ByVal row As ValuBets1BookRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddValuBets1BookRow( _
                    ByVal stEvent_ID As String,  _
                    ByVal idAut_ListMatch As Long,  _
                    ByVal daDateTimeMatchGMT As Date,  _
                    ByVal daDateTimeMatchUser As Date,  _
                    ByVal stLeague50 As String,  _
                    ByVal stMatch50 As String,  _
                    ByVal shTypKurNum As Long,  _
                    ByVal stTypKurTex As String,  _
                    ByVal sgKurzBook As String,  _
                    ByVal stKurzZobr As String,  _
                    ByVal sgProcNetWin As Single,  _
                    ByVal stRezerva1 As String,  _
                    ByVal stRezerva2 As String,  _
                    ByVal stRezerva3 As String,  _
                    ByVal stTypKurWAY As String,  _
                    ByVal stBookVyp As String) As ValuBets1BookRow
            Dim rowValuBets1BookRow As ValuBets1BookRow = CType(Me.NewRow,ValuBets1BookRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, stEvent_ID, idAut_ListMatch, daDateTimeMatchGMT, daDateTimeMatchUser, stLeague50, stMatch50, shTypKurNum, stTypKurTex, sgKurzBook, stKurzZobr, sgProcNetWin, stRezerva1, stRezerva2, stRezerva3, stTypKurWAY, stBookVyp}
            rowValuBets1BookRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowValuBets1BookRow)
            Return rowValuBets1BookRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidAut(ByVal idAut As Long) As ValuBets1BookRow
            Return CType(Me.Rows.Find(New Object() {idAut}),ValuBets1BookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ValuBets1BookDataTable = CType(MyBase.Clone,ValuBets1BookDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ValuBets1BookDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidAut = MyBase.Columns("idAut")
            Me.columnstEvent_ID = MyBase.Columns("stEvent_ID")
            Me.columnidAut_ListMatch = MyBase.Columns("idAut_ListMatch")
            Me.columndaDateTimeMatchGMT = MyBase.Columns("daDateTimeMatchGMT")
            Me.columndaDateTimeMatchUser = MyBase.Columns("daDateTimeMatchUser")
            Me.columnstLeague50 = MyBase.Columns("stLeague50")
            Me.columnstMatch50 = MyBase.Columns("stMatch50")
            Me.columnshTypKurNum = MyBase.Columns("shTypKurNum")
            Me.columnstTypKurTex = MyBase.Columns("stTypKurTex")
            Me.columnsgKurzBook = MyBase.Columns("sgKurzBook")
            Me.columnstKurzZobr = MyBase.Columns("stKurzZobr")
            Me.columnsgProcNetWin = MyBase.Columns("sgProcNetWin")
            Me.columnstRezerva1 = MyBase.Columns("stRezerva1")
            Me.columnstRezerva2 = MyBase.Columns("stRezerva2")
            Me.columnstRezerva3 = MyBase.Columns("stRezerva3")
            Me.columnstTypKurWAY = MyBase.Columns("stTypKurWAY")
            Me.columnstBookVyp = MyBase.Columns("stBookVyp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidAut = New Global.System.Data.DataColumn("idAut", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut)
            Me.columnstEvent_ID = New Global.System.Data.DataColumn("stEvent_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstEvent_ID)
            Me.columnidAut_ListMatch = New Global.System.Data.DataColumn("idAut_ListMatch", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut_ListMatch)
            Me.columndaDateTimeMatchGMT = New Global.System.Data.DataColumn("daDateTimeMatchGMT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndaDateTimeMatchGMT)
            Me.columndaDateTimeMatchUser = New Global.System.Data.DataColumn("daDateTimeMatchUser", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndaDateTimeMatchUser)
            Me.columnstLeague50 = New Global.System.Data.DataColumn("stLeague50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstLeague50)
            Me.columnstMatch50 = New Global.System.Data.DataColumn("stMatch50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstMatch50)
            Me.columnshTypKurNum = New Global.System.Data.DataColumn("shTypKurNum", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshTypKurNum)
            Me.columnstTypKurTex = New Global.System.Data.DataColumn("stTypKurTex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstTypKurTex)
            Me.columnsgKurzBook = New Global.System.Data.DataColumn("sgKurzBook", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKurzBook)
            Me.columnstKurzZobr = New Global.System.Data.DataColumn("stKurzZobr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKurzZobr)
            Me.columnsgProcNetWin = New Global.System.Data.DataColumn("sgProcNetWin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgProcNetWin)
            Me.columnstRezerva1 = New Global.System.Data.DataColumn("stRezerva1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstRezerva1)
            Me.columnstRezerva2 = New Global.System.Data.DataColumn("stRezerva2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstRezerva2)
            Me.columnstRezerva3 = New Global.System.Data.DataColumn("stRezerva3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstRezerva3)
            Me.columnstTypKurWAY = New Global.System.Data.DataColumn("stTypKurWAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstTypKurWAY)
            Me.columnstBookVyp = New Global.System.Data.DataColumn("stBookVyp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstBookVyp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidAut}, true))
            Me.columnidAut.AutoIncrement = true
            Me.columnidAut.AutoIncrementSeed = -1
            Me.columnidAut.AutoIncrementStep = -1
            Me.columnidAut.AllowDBNull = false
            Me.columnidAut.Unique = true
            Me.columnstEvent_ID.MaxLength = 2147483647
            Me.columnstLeague50.MaxLength = 2147483647
            Me.columnstMatch50.MaxLength = 2147483647
            Me.columnstTypKurTex.MaxLength = 2147483647
            Me.columnsgKurzBook.MaxLength = 2147483647
            Me.columnstKurzZobr.MaxLength = 2147483647
            Me.columnstRezerva1.MaxLength = 2147483647
            Me.columnstRezerva2.MaxLength = 2147483647
            Me.columnstRezerva3.MaxLength = 2147483647
            Me.columnstTypKurWAY.MaxLength = 2147483647
            Me.columnstBookVyp.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewValuBets1BookRow() As ValuBets1BookRow
            Return CType(Me.NewRow,ValuBets1BookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ValuBets1BookRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ValuBets1BookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ValuBets1BookRowChangedEvent) Is Nothing) Then
                RaiseEvent ValuBets1BookRowChanged(Me, New ValuBets1BookRowChangeEvent(CType(e.Row,ValuBets1BookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ValuBets1BookRowChangingEvent) Is Nothing) Then
                RaiseEvent ValuBets1BookRowChanging(Me, New ValuBets1BookRowChangeEvent(CType(e.Row,ValuBets1BookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ValuBets1BookRowDeletedEvent) Is Nothing) Then
                RaiseEvent ValuBets1BookRowDeleted(Me, New ValuBets1BookRowChangeEvent(CType(e.Row,ValuBets1BookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ValuBets1BookRowDeletingEvent) Is Nothing) Then
                RaiseEvent ValuBets1BookRowDeleting(Me, New ValuBets1BookRowChangeEvent(CType(e.Row,ValuBets1BookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveValuBets1BookRow(ByVal row As ValuBets1BookRow)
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
            attribute2.FixedValue = "ValuBets1BookDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class _VerRow
        Inherits Global.System.Data.DataRow
        
        Private table_Ver As _VerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Ver = CType(Me.Table,_VerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAut() As Long
            Get
                Return CType(Me(Me.table_Ver.idAutColumn),Long)
            End Get
            Set
                Me(Me.table_Ver.idAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stVer() As String
            Get
                Try 
                    Return CType(Me(Me.table_Ver.stVerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stVer' in table '_Ver' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_Ver.stVerColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
