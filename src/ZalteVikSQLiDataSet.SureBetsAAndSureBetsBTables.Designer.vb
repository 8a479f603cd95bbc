Option Strict Off
Option Explicit On

Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SureBetsADataTable
        Inherits Global.System.Data.TypedTableBase(Of SureBetsARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSureBetsARow(ByVal row As SureBetsARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSureBetsARow( _
                    ByVal stEvent_ID As String,  _
                    ByVal idAut_ListMatch As Long,  _
                    ByVal stSpo3Sta3Sou5Wom3 As String,  _
                    ByVal stLeague50 As String,  _
                    ByVal stMatch50 As String,  _
                    ByVal daDateTimeMatchGMT As Date,  _
                    ByVal stTypKomb As String,  _
                    ByVal inDavkaKomb As Long,  _
                    ByVal daDateTimeMatchUser As Date,  _
                    ByVal sgKoefReturnMAX As Single,  _
                    ByVal daDateTimeMatchVyp As Date,  _
                    ByVal stParVyp As String,  _
                    ByVal shTypKurNumZakl As Long,  _
                    ByVal stTypKurTexZakl As String,  _
                    ByVal sgKoefReturnMaxN As Single,  _
                    ByVal sgKoefReturnMax1 As Single,  _
                    ByVal sgKoefReturnMax0 As Single) As SureBetsARow
            Dim rowSureBetsARow As SureBetsARow = CType(Me.NewRow,SureBetsARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, stEvent_ID, idAut_ListMatch, stSpo3Sta3Sou5Wom3, stLeague50, stMatch50, daDateTimeMatchGMT, stTypKomb, inDavkaKomb, daDateTimeMatchUser, sgKoefReturnMAX, daDateTimeMatchVyp, stParVyp, shTypKurNumZakl, stTypKurTexZakl, sgKoefReturnMaxN, sgKoefReturnMax1, sgKoefReturnMax0}
            rowSureBetsARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSureBetsARow)
            Return rowSureBetsARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidAut(ByVal idAut As Long) As SureBetsARow
            Return CType(Me.Rows.Find(New Object() {idAut}),SureBetsARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SureBetsADataTable = CType(MyBase.Clone,SureBetsADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SureBetsADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidAut = MyBase.Columns("idAut")
            Me.columnstEvent_ID = MyBase.Columns("stEvent_ID")
            Me.columnidAut_ListMatch = MyBase.Columns("idAut_ListMatch")
            Me.columnstSpo3Sta3Sou5Wom3 = MyBase.Columns("stSpo3Sta3Sou5Wom3")
            Me.columnstLeague50 = MyBase.Columns("stLeague50")
            Me.columnstMatch50 = MyBase.Columns("stMatch50")
            Me.columndaDateTimeMatchGMT = MyBase.Columns("daDateTimeMatchGMT")
            Me.columnstTypKomb = MyBase.Columns("stTypKomb")
            Me.columninDavkaKomb = MyBase.Columns("inDavkaKomb")
            Me.columndaDateTimeMatchUser = MyBase.Columns("daDateTimeMatchUser")
            Me.columnsgKoefReturnMAX = MyBase.Columns("sgKoefReturnMAX")
            Me.columndaDateTimeMatchVyp = MyBase.Columns("daDateTimeMatchVyp")
            Me.columnstParVyp = MyBase.Columns("stParVyp")
            Me.columnshTypKurNumZakl = MyBase.Columns("shTypKurNumZakl")
            Me.columnstTypKurTexZakl = MyBase.Columns("stTypKurTexZakl")
            Me.columnsgKoefReturnMaxN = MyBase.Columns("sgKoefReturnMaxN")
            Me.columnsgKoefReturnMax1 = MyBase.Columns("sgKoefReturnMax1")
            Me.columnsgKoefReturnMax0 = MyBase.Columns("sgKoefReturnMax0")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            Me.columnstTypKomb = New Global.System.Data.DataColumn("stTypKomb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstTypKomb)
            Me.columninDavkaKomb = New Global.System.Data.DataColumn("inDavkaKomb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninDavkaKomb)
            Me.columndaDateTimeMatchUser = New Global.System.Data.DataColumn("daDateTimeMatchUser", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndaDateTimeMatchUser)
            Me.columnsgKoefReturnMAX = New Global.System.Data.DataColumn("sgKoefReturnMAX", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKoefReturnMAX)
            Me.columndaDateTimeMatchVyp = New Global.System.Data.DataColumn("daDateTimeMatchVyp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndaDateTimeMatchVyp)
            Me.columnstParVyp = New Global.System.Data.DataColumn("stParVyp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstParVyp)
            Me.columnshTypKurNumZakl = New Global.System.Data.DataColumn("shTypKurNumZakl", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshTypKurNumZakl)
            Me.columnstTypKurTexZakl = New Global.System.Data.DataColumn("stTypKurTexZakl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstTypKurTexZakl)
            Me.columnsgKoefReturnMaxN = New Global.System.Data.DataColumn("sgKoefReturnMaxN", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKoefReturnMaxN)
            Me.columnsgKoefReturnMax1 = New Global.System.Data.DataColumn("sgKoefReturnMax1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKoefReturnMax1)
            Me.columnsgKoefReturnMax0 = New Global.System.Data.DataColumn("sgKoefReturnMax0", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKoefReturnMax0)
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSureBetsARow() As SureBetsARow
            Return CType(Me.NewRow,SureBetsARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SureBetsARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SureBetsARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SureBetsARowChangedEvent) Is Nothing) Then
                RaiseEvent SureBetsARowChanged(Me, New SureBetsARowChangeEvent(CType(e.Row,SureBetsARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SureBetsARowChangingEvent) Is Nothing) Then
                RaiseEvent SureBetsARowChanging(Me, New SureBetsARowChangeEvent(CType(e.Row,SureBetsARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SureBetsARowDeletedEvent) Is Nothing) Then
                RaiseEvent SureBetsARowDeleted(Me, New SureBetsARowChangeEvent(CType(e.Row,SureBetsARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SureBetsARowDeletingEvent) Is Nothing) Then
                RaiseEvent SureBetsARowDeleting(Me, New SureBetsARowChangeEvent(CType(e.Row,SureBetsARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSureBetsARow(ByVal row As SureBetsARow)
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
            attribute2.FixedValue = "SureBetsADataTable"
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
    Partial Public Class SureBetsBDataTable
        Inherits Global.System.Data.TypedTableBase(Of SureBetsBRow)
        
        Private columnidAut As Global.System.Data.DataColumn
        
        Private columnstEvent_ID As Global.System.Data.DataColumn
        
        Private columnidAut_SureBetsA As Global.System.Data.DataColumn
        
        Private columnshTypKurNumA As Global.System.Data.DataColumn
        
        Private columnstTypKurTexA As Global.System.Data.DataColumn
        
        Private columnshTypKurNumB As Global.System.Data.DataColumn
        
        Private columnstTypKurTexB As Global.System.Data.DataColumn
        
        Private columnshTypKurNumC As Global.System.Data.DataColumn
        
        Private columnstTypKurTexC As Global.System.Data.DataColumn
        
        Private columnshTypKurNumD As Global.System.Data.DataColumn
        
        Private columnstTypKurTexD As Global.System.Data.DataColumn
        
        Private columnsgKoefReturn As Global.System.Data.DataColumn
        
        Private columnstTypKomb As Global.System.Data.DataColumn
        
        Private columnst_BL_01nA As Global.System.Data.DataColumn
        
        Private columnst_BL_abcd As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SureBetsB"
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
        Public ReadOnly Property idAut_SureBetsAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidAut_SureBetsA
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
        Public ReadOnly Property sgKoefReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKoefReturn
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SureBetsBRow
            Get
                Return CType(Me.Rows(index),SureBetsBRow)
            End Get
        End Property
        
        Public Event SureBetsBRowChanging As SureBetsBRowChangeEventHandler
        
        Public Event SureBetsBRowChanged As SureBetsBRowChangeEventHandler
        
        Public Event SureBetsBRowDeleting As SureBetsBRowChangeEventHandler
        
        Public Event SureBetsBRowDeleted As SureBetsBRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSureBetsBRow(ByVal row As SureBetsBRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSureBetsBRow( _
                    ByVal stEvent_ID As String,  _
                    ByVal idAut_SureBetsA As Long,  _
                    ByVal shTypKurNumA As Long,  _
                    ByVal stTypKurTexA As String,  _
                    ByVal shTypKurNumB As Long,  _
                    ByVal stTypKurTexB As String,  _
                    ByVal shTypKurNumC As Long,  _
                    ByVal stTypKurTexC As String,  _
                    ByVal shTypKurNumD As Long,  _
                    ByVal stTypKurTexD As String,  _
                    ByVal sgKoefReturn As Single,  _
                    ByVal stTypKomb As String,  _
                    ByVal st_BL_01nA As String,  _
                    ByVal st_BL_abcd As String,  _
                    ByVal sgKoefReturn0 As Single,  _
                    ByVal sgKurzCisA As Single,  _
                    ByVal sgKurzCisB As Single,  _
                    ByVal sgKurzCisC As Single,  _
                    ByVal sgKurzCisD As Single,  _
                    ByVal st_BOOK_abcd As String,  _
                    ByVal sgKurzCisAbez_BL As Single,  _
                    ByVal sgKurzCisBbez_BL As Single,  _
                    ByVal sgKurzCisCbez_BL As Single,  _
                    ByVal sgKurzCisDbez_BL As Single) As SureBetsBRow
            Dim rowSureBetsBRow As SureBetsBRow = CType(Me.NewRow,SureBetsBRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, stEvent_ID, idAut_SureBetsA, shTypKurNumA, stTypKurTexA, shTypKurNumB, stTypKurTexB, shTypKurNumC, stTypKurTexC, shTypKurNumD, stTypKurTexD, sgKoefReturn, stTypKomb, st_BL_01nA, st_BL_abcd, sgKoefReturn0, sgKurzCisA, sgKurzCisB, sgKurzCisC, sgKurzCisD, st_BOOK_abcd, sgKurzCisAbez_BL, sgKurzCisBbez_BL, sgKurzCisCbez_BL, sgKurzCisDbez_BL}
            rowSureBetsBRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSureBetsBRow)
            Return rowSureBetsBRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidAut(ByVal idAut As Long) As SureBetsBRow
            Return CType(Me.Rows.Find(New Object() {idAut}),SureBetsBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SureBetsBDataTable = CType(MyBase.Clone,SureBetsBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SureBetsBDataTable()
        End Function
        
    End Class
    
End Class
