Option Strict Off
Option Explicit On

Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _WorGoa3DataTable
        Inherits Global.System.Data.TypedTableBase(Of _WorGoa3Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._WorGoa3RowChangedEvent) Is Nothing) Then
                RaiseEvent _WorGoa3RowChanged(Me, New _WorGoa3RowChangeEvent(CType(e.Row,_WorGoa3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._WorGoa3RowChangingEvent) Is Nothing) Then
                RaiseEvent _WorGoa3RowChanging(Me, New _WorGoa3RowChangeEvent(CType(e.Row,_WorGoa3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._WorGoa3RowDeletedEvent) Is Nothing) Then
                RaiseEvent _WorGoa3RowDeleted(Me, New _WorGoa3RowChangeEvent(CType(e.Row,_WorGoa3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._WorGoa3RowDeletingEvent) Is Nothing) Then
                RaiseEvent _WorGoa3RowDeleting(Me, New _WorGoa3RowChangeEvent(CType(e.Row,_WorGoa3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub Remove_WorGoa3Row(ByVal row As _WorGoa3Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
            attribute2.FixedValue = "_WorGoa3DataTable"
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
    Partial Public Class SureBetsAbookDataTable
        Inherits Global.System.Data.TypedTableBase(Of SureBetsAbookRow)
        
        Private columnidAut As Global.System.Data.DataColumn
        
        Private columnstEvent_ID As Global.System.Data.DataColumn
        
        Private columnidAut_ListMatch As Global.System.Data.DataColumn
        
        Private columnstSpo3Sta3Sou5Wom3 As Global.System.Data.DataColumn
        
        Private columnstLeague50 As Global.System.Data.DataColumn
        
        Private columnstMatch50 As Global.System.Data.DataColumn
        
        Private columndaDateTimeMatchGMT As Global.System.Data.DataColumn
        
        Private columndaDateTimeMatchUser As Global.System.Data.DataColumn
        
        Private columnstTypKomb As Global.System.Data.DataColumn
        
        Private columnstParVyp As Global.System.Data.DataColumn
        
        Private columninDavkaKomb As Global.System.Data.DataColumn
        
        Private columnshTypKurNumZakl As Global.System.Data.DataColumn
        
        Private columnstTypKurTexZakl As Global.System.Data.DataColumn
        
        Private columnsgKoefReturnMAX As Global.System.Data.DataColumn
        
        Private columnsgKoefReturnMaxN As Global.System.Data.DataColumn
        
        Private columnsgKoefReturnMax1 As Global.System.Data.DataColumn
        
        Private columnsgKoefReturnMax0 As Global.System.Data.DataColumn
        
        Private columndaDateTimeMatchVyp As Global.System.Data.DataColumn
        
        Private columnidAut_SureBetsA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SureBetsAbook"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property idAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidAut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property stEvent_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstEvent_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property idAut_ListMatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidAut_ListMatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property stSpo3Sta3Sou5Wom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstSpo3Sta3Sou5Wom3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property stLeague50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstLeague50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property stMatch50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstMatch50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property daDateTimeMatchGMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndaDateTimeMatchGMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property daDateTimeMatchUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndaDateTimeMatchUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property stTypKombColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstTypKomb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property stParVypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstParVyp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property inDavkaKombColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninDavkaKomb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property shTypKurNumZaklColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshTypKurNumZakl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property stTypKurTexZaklColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstTypKurTexZakl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property sgKoefReturnMAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKoefReturnMAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property sgKoefReturnMaxNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKoefReturnMaxN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property sgKoefReturnMax1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKoefReturnMax1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property sgKoefReturnMax0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKoefReturnMax0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property daDateTimeMatchVypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndaDateTimeMatchVyp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property idAut_SureBetsAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidAut_SureBetsA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SureBetsAbookRow
            Get
                Return CType(Me.Rows(index),SureBetsAbookRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event SureBetsAbookRowChanging As SureBetsAbookRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event SureBetsAbookRowChanged As SureBetsAbookRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event SureBetsAbookRowDeleting As SureBetsAbookRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event SureBetsAbookRowDeleted As SureBetsAbookRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Sub AddSureBetsAbookRow(ByVal row As SureBetsAbookRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Function AddSureBetsAbookRow( _
                    ByVal stEvent_ID As String,  _
                    ByVal idAut_ListMatch As Long,  _
                    ByVal stSpo3Sta3Sou5Wom3 As String,  _
                    ByVal stLeague50 As String,  _
                    ByVal stMatch50 As String,  _
                    ByVal daDateTimeMatchGMT As Date,  _
                    ByVal daDateTimeMatchUser As Date,  _
                    ByVal stTypKomb As String,  _
                    ByVal stParVyp As String,  _
                    ByVal inDavkaKomb As Long,  _
                    ByVal shTypKurNumZakl As Long,  _
                    ByVal stTypKurTexZakl As String,  _
                    ByVal sgKoefReturnMAX As Single,  _
                    ByVal sgKoefReturnMaxN As Single,  _
                    ByVal sgKoefReturnMax1 As Single,  _
                    ByVal sgKoefReturnMax0 As Single,  _
                    ByVal daDateTimeMatchVyp As Date,  _
                    ByVal idAut_SureBetsA As String) As SureBetsAbookRow
            Dim rowSureBetsAbookRow As SureBetsAbookRow = CType(Me.NewRow,SureBetsAbookRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, stEvent_ID, idAut_ListMatch, stSpo3Sta3Sou5Wom3, stLeague50, stMatch50, daDateTimeMatchGMT, daDateTimeMatchUser, stTypKomb, stParVyp, inDavkaKomb, shTypKurNumZakl, stTypKurTexZakl, sgKoefReturnMAX, sgKoefReturnMaxN, sgKoefReturnMax1, sgKoefReturnMax0, daDateTimeMatchVyp, idAut_SureBetsA}
            rowSureBetsAbookRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSureBetsAbookRow)
            Return rowSureBetsAbookRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function FindByidAut(ByVal idAut As Long) As SureBetsAbookRow
            Return CType(Me.Rows.Find(New Object() {idAut}),SureBetsAbookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SureBetsAbookDataTable = CType(MyBase.Clone,SureBetsAbookDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SureBetsAbookDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidAut = MyBase.Columns("idAut")
            Me.columnstEvent_ID = MyBase.Columns("stEvent_ID")
            Me.columnidAut_ListMatch = MyBase.Columns("idAut_ListMatch")
            Me.columnstSpo3Sta3Sou5Wom3 = MyBase.Columns("stSpo3Sta3Sou5Wom3")
            Me.columnstLeague50 = MyBase.Columns("stLeague50")
            Me.columnstMatch50 = MyBase.Columns("stMatch50")
            Me.columndaDateTimeMatchGMT = MyBase.Columns("daDateTimeMatchGMT")
            Me.columndaDateTimeMatchUser = MyBase.Columns("daDateTimeMatchUser")
            Me.columnstTypKomb = MyBase.Columns("stTypKomb")
            Me.columnstParVyp = MyBase.Columns("stParVyp")
            Me.columninDavkaKomb = MyBase.Columns("inDavkaKomb")
            Me.columnshTypKurNumZakl = MyBase.Columns("shTypKurNumZakl")
            Me.columnstTypKurTexZakl = MyBase.Columns("stTypKurTexZakl")
            Me.columnsgKoefReturnMAX = MyBase.Columns("sgKoefReturnMAX")
            Me.columnsgKoefReturnMaxN = MyBase.Columns("sgKoefReturnMaxN")
            Me.columnsgKoefReturnMax1 = MyBase.Columns("sgKoefReturnMax1")
            Me.columnsgKoefReturnMax0 = MyBase.Columns("sgKoefReturnMax0")
            Me.columndaDateTimeMatchVyp = MyBase.Columns("daDateTimeMatchVyp")
            Me.columnidAut_SureBetsA = MyBase.Columns("idAut_SureBetsA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidAut = New Global.System.Data.DataColumn("idAut", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut)
            Me.columnstEvent_ID = New Global.System.Data.DataColumn("stEvent_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstEvent_ID)
            Me.columnidAut_ListMatch = New Global.System.Data.DataColumn("idAut_ListMatch", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut_ListMatch)
            Me.columnstSpo3Sta3Sou5Wom3 = New Global.System.Data.DataColumn("stSpo3Sta3Sou5Wom3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstSpo3Sta3Sou5Wom3)
            Me.columnstLeague50 = New Global.System.Data.DataColumn("stLeague50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstLeague50)
            Me.columnstMatch50 = New Global.System.Data.DataColumn("stMatch50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstMatch50)
            Me.columndaDateTimeMatchGMT = New Global.System.Data.DataColumn("daDateTimeMatchGMT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndaDateTimeMatchGMT)
            Me.columndaDateTimeMatchUser = New Global.System.Data.DataColumn("daDateTimeMatchUser", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndaDateTimeMatchUser)
            Me.columnstTypKomb = New Global.System.Data.DataColumn("stTypKomb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstTypKomb)
            Me.columnstParVyp = New Global.System.Data.DataColumn("stParVyp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstParVyp)
            Me.columninDavkaKomb = New Global.System.Data.DataColumn("inDavkaKomb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninDavkaKomb)
            Me.columnshTypKurNumZakl = New Global.System.Data.DataColumn("shTypKurNumZakl", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshTypKurNumZakl)
            Me.columnstTypKurTexZakl = New Global.System.Data.DataColumn("stTypKurTexZakl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstTypKurTexZakl)
            Me.columnsgKoefReturnMAX = New Global.System.Data.DataColumn("sgKoefReturnMAX", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKoefReturnMAX)
            Me.columnsgKoefReturnMaxN = New Global.System.Data.DataColumn("sgKoefReturnMaxN", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKoefReturnMaxN)
            Me.columnsgKoefReturnMax1 = New Global.System.Data.DataColumn("sgKoefReturnMax1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKoefReturnMax1)
            Me.columnsgKoefReturnMax0 = New Global.System.Data.DataColumn("sgKoefReturnMax0", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKoefReturnMax0)
            Me.columndaDateTimeMatchVyp = New Global.System.Data.DataColumn("daDateTimeMatchVyp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndaDateTimeMatchVyp)
            Me.columnidAut_SureBetsA = New Global.System.Data.DataColumn("idAut_SureBetsA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut_SureBetsA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidAut}, true))
            Me.columnidAut.AutoIncrement = true
            Me.columnidAut.AutoIncrementSeed = -1
            Me.columnidAut.AutoIncrementStep = -1
            Me.columnidAut.AllowDBNull = false
            Me.columnidAut.Unique = true
            Me.columnstEvent_ID.MaxLength = 2147483647
            Me.columnstSpo3Sta3Sou5Wom3.MaxLength = 2147483647
            Me.columnstLeague50.MaxLength = 2147483647
            Me.columnstMatch50.MaxLength = 2147483647
            Me.columnstTypKomb.MaxLength = 2147483647
            Me.columnstParVyp.MaxLength = 2147483647
            Me.columnstTypKurTexZakl.MaxLength = 2147483647
            Me.columnidAut_SureBetsA.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function NewSureBetsAbookRow() As SureBetsAbookRow
            Return CType(Me.NewRow,SureBetsAbookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SureBetsAbookRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SureBetsAbookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SureBetsAbookRowChangedEvent) Is Nothing) Then
                RaiseEvent SureBetsAbookRowChanged(Me, New SureBetsAbookRowChangeEvent(CType(e.Row,SureBetsAbookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SureBetsAbookRowChangingEvent) Is Nothing) Then
                RaiseEvent SureBetsAbookRowChanging(Me, New SureBetsAbookRowChangeEvent(CType(e.Row,SureBetsAbookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SureBetsAbookRowDeletedEvent) Is Nothing) Then
                RaiseEvent SureBetsAbookRowDeleted(Me, New SureBetsAbookRowChangeEvent(CType(e.Row,SureBetsAbookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SureBetsAbookRowDeletingEvent) Is Nothing) Then
                RaiseEvent SureBetsAbookRowDeleting(Me, New SureBetsAbookRowChangeEvent(CType(e.Row,SureBetsAbookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub RemoveSureBetsAbookRow(ByVal row As SureBetsAbookRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
