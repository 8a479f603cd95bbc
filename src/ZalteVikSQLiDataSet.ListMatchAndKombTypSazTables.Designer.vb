Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ListMatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of ListMatchRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddListMatchRow( _
                    ByVal stEvent_ID As String,  _
                    ByVal stSport3 As String,  _
                    ByVal stKodSta3 As String,  _
                    ByVal stKodSou5 As String,  _
                    ByVal stKodWom3 As String,  _
                    ByVal stCSN As String,  _
                    ByVal shPrio As Long,  _
                    ByVal stStates19 As String,  _
                    ByVal stLeague50 As String,  _
                    ByVal stSpo3Sta3Sou5Wom3 As String,  _
                    ByVal daDateTimeMatchGMT As Date,  _
                    ByVal daDateTimeMatchUser As Date,  _
                    ByVal stMatch50 As String,  _
                    ByVal reKoefReturn As Single,  _
                    ByVal stOrder50 As String,  _
                    ByVal stZkrDom5 As String,  _
                    ByVal stZkrHos5 As String,  _
                    ByVal inUrovSho As Long,  _
                    ByVal stSour2 As String,  _
                    ByVal boDownCyk As Boolean,  _
                    ByVal stHosteSort20 As String,  _
                    ByVal boAmeInv As Boolean,  _
                    ByVal loPocOddsBookOrExch As Decimal) As ListMatchRow
            Dim rowListMatchRow As ListMatchRow = CType(Me.NewRow,ListMatchRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, stEvent_ID, stSport3, stKodSta3, stKodSou5, stKodWom3, stCSN, shPrio, stStates19, stLeague50, stSpo3Sta3Sou5Wom3, daDateTimeMatchGMT, daDateTimeMatchUser, stMatch50, reKoefReturn, stOrder50, stZkrDom5, stZkrHos5, inUrovSho, stSour2, boDownCyk, stHosteSort20, boAmeInv, loPocOddsBookOrExch}
            rowListMatchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListMatchRow)
            Return rowListMatchRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidAut(ByVal idAut As Long) As ListMatchRow
            Return CType(Me.Rows.Find(New Object() {idAut}),ListMatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListMatchDataTable = CType(MyBase.Clone,ListMatchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListMatchDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidAut = MyBase.Columns("idAut")
            Me.columnstEvent_ID = MyBase.Columns("stEvent_ID")
            Me.columnstSport3 = MyBase.Columns("stSport3")
            Me.columnstKodSta3 = MyBase.Columns("stKodSta3")
            Me.columnstKodSou5 = MyBase.Columns("stKodSou5")
            Me.columnstKodWom3 = MyBase.Columns("stKodWom3")
            Me.columnstCSN = MyBase.Columns("stCSN")
            Me.columnshPrio = MyBase.Columns("shPrio")
            Me.columnstStates19 = MyBase.Columns("stStates19")
            Me.columnstLeague50 = MyBase.Columns("stLeague50")
            Me.columnstSpo3Sta3Sou5Wom3 = MyBase.Columns("stSpo3Sta3Sou5Wom3")
            Me.columndaDateTimeMatchGMT = MyBase.Columns("daDateTimeMatchGMT")
            Me.columndaDateTimeMatchUser = MyBase.Columns("daDateTimeMatchUser")
            Me.columnstMatch50 = MyBase.Columns("stMatch50")
            Me.columnreKoefReturn = MyBase.Columns("reKoefReturn")
            Me.columnstOrder50 = MyBase.Columns("stOrder50")
            Me.columnstZkrDom5 = MyBase.Columns("stZkrDom5")
            Me.columnstZkrHos5 = MyBase.Columns("stZkrHos5")
            Me.columninUrovSho = MyBase.Columns("inUrovSho")
            Me.columnstSour2 = MyBase.Columns("stSour2")
            Me.columnboDownCyk = MyBase.Columns("boDownCyk")
            Me.columnstHosteSort20 = MyBase.Columns("stHosteSort20")
            Me.columnboAmeInv = MyBase.Columns("boAmeInv")
            Me.columnloPocOddsBookOrExch = MyBase.Columns("loPocOddsBookOrExch")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidAut = New Global.System.Data.DataColumn("idAut", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut)
            Me.columnstEvent_ID = New Global.System.Data.DataColumn("stEvent_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstEvent_ID)
            Me.columnstSport3 = New Global.System.Data.DataColumn("stSport3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstSport3)
            Me.columnstKodSta3 = New Global.System.Data.DataColumn("stKodSta3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKodSta3)
            Me.columnstKodSou5 = New Global.System.Data.DataColumn("stKodSou5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKodSou5)
            Me.columnstKodWom3 = New Global.System.Data.DataColumn("stKodWom3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKodWom3)
            Me.columnstCSN = New Global.System.Data.DataColumn("stCSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstCSN)
            Me.columnshPrio = New Global.System.Data.DataColumn("shPrio", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshPrio)
            Me.columnstStates19 = New Global.System.Data.DataColumn("stStates19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstStates19)
            Me.columnstLeague50 = New Global.System.Data.DataColumn("stLeague50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstLeague50)
            Me.columnstSpo3Sta3Sou5Wom3 = New Global.System.Data.DataColumn("stSpo3Sta3Sou5Wom3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstSpo3Sta3Sou5Wom3)
            Me.columndaDateTimeMatchGMT = New Global.System.Data.DataColumn("daDateTimeMatchGMT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndaDateTimeMatchGMT)
            Me.columndaDateTimeMatchUser = New Global.System.Data.DataColumn("daDateTimeMatchUser", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndaDateTimeMatchUser)
            Me.columnstMatch50 = New Global.System.Data.DataColumn("stMatch50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstMatch50)
            Me.columnreKoefReturn = New Global.System.Data.DataColumn("reKoefReturn", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreKoefReturn)
            Me.columnstOrder50 = New Global.System.Data.DataColumn("stOrder50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstOrder50)
            Me.columnstZkrDom5 = New Global.System.Data.DataColumn("stZkrDom5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstZkrDom5)
            Me.columnstZkrHos5 = New Global.System.Data.DataColumn("stZkrHos5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstZkrHos5)
            Me.columninUrovSho = New Global.System.Data.DataColumn("inUrovSho", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninUrovSho)
            Me.columnstSour2 = New Global.System.Data.DataColumn("stSour2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstSour2)
            Me.columnboDownCyk = New Global.System.Data.DataColumn("boDownCyk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboDownCyk)
            Me.columnstHosteSort20 = New Global.System.Data.DataColumn("stHosteSort20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstHosteSort20)
            Me.columnboAmeInv = New Global.System.Data.DataColumn("boAmeInv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboAmeInv)
            Me.columnloPocOddsBookOrExch = New Global.System.Data.DataColumn("loPocOddsBookOrExch", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloPocOddsBookOrExch)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidAut}, true))
            Me.columnidAut.AutoIncrement = true
            Me.columnidAut.AutoIncrementSeed = -1
            Me.columnidAut.AutoIncrementStep = -1
            Me.columnidAut.AllowDBNull = false
            Me.columnidAut.Unique = true
            Me.columnstEvent_ID.MaxLength = 2147483647
            Me.columnstSport3.MaxLength = 2147483647
            Me.columnstKodSta3.MaxLength = 2147483647
            Me.columnstKodSou5.MaxLength = 2147483647
            Me.columnstKodWom3.MaxLength = 2147483647
            Me.columnstCSN.MaxLength = 2147483647
            Me.columnstStates19.MaxLength = 2147483647
            Me.columnstLeague50.MaxLength = 2147483647
            Me.columnstSpo3Sta3Sou5Wom3.MaxLength = 2147483647
            Me.columnstMatch50.MaxLength = 2147483647
            Me.columnstOrder50.MaxLength = 2147483647
            Me.columnstZkrDom5.MaxLength = 2147483647
            Me.columnstZkrHos5.MaxLength = 2147483647
            Me.columnstSour2.MaxLength = 2147483647
            Me.columnstHosteSort20.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewListMatchRow() As ListMatchRow
            Return CType(Me.NewRow,ListMatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListMatchRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListMatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ListMatchRowChanged(Me, New ListMatchRowChangeEvent(CType(e.Row,ListMatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ListMatchRowChanging(Me, New ListMatchRowChangeEvent(CType(e.Row,ListMatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ListMatchRowDeleted(Me, New ListMatchRowChangeEvent(CType(e.Row,ListMatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ListMatchRowDeleting(Me, New ListMatchRowChangeEvent(CType(e.Row,ListMatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveListMatchRow(ByVal row As ListMatchRow)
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
            attribute2.FixedValue = "ListMatchDataTable"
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
    Partial Public Class KombTypSazDataTable
        Inherits Global.System.Data.TypedTableBase(Of KombTypSazRow)
        
        Private columnidAut As Global.System.Data.DataColumn
        
        Private columninEnTypKurA As Global.System.Data.DataColumn
        
        Private columnstOddA As Global.System.Data.DataColumn
        
        Private columninEnTypKurB As Global.System.Data.DataColumn
        
        Private columnstOddB As Global.System.Data.DataColumn
        
        Private columninEnTypKurC As Global.System.Data.DataColumn
        
        Private columnstOddC As Global.System.Data.DataColumn
        
        Private columninEnTypKurD As Global.System.Data.DataColumn
        
        Private columnstOddD As Global.System.Data.DataColumn
        
        Private columnstDescComb As Global.System.Data.DataColumn
        
        Private columnstOrder6 As Global.System.Data.DataColumn
        
        Private columnstKoefZlod As Global.System.Data.DataColumn
        
        Private columnstRemVyr As Global.System.Data.DataColumn
        
        Private columnst_BL_abcd As Global.System.Data.DataColumn
        
        Private columnstKoefZlod0 As Global.System.Data.DataColumn
        
        Private columnsgKurzCisA As Global.System.Data.DataColumn
        
        Private columnsgKurzCisB As Global.System.Data.DataColumn
        
        Private columnsgKurzCisC As Global.System.Data.DataColumn
        
        Private columnsgKurzCisD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "KombTypSaz"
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
        Public ReadOnly Property inEnTypKurAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninEnTypKurA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stOddAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstOddA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inEnTypKurBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninEnTypKurB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stOddBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstOddB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inEnTypKurCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninEnTypKurC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stOddCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstOddC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inEnTypKurDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninEnTypKurD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stOddDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstOddD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stDescCombColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstDescComb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stOrder6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstOrder6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKoefZlodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKoefZlod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stRemVyrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstRemVyr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property st_BL_abcdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnst_BL_abcd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stKoefZlod0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKoefZlod0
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As KombTypSazRow
            Get
                Return CType(Me.Rows(index),KombTypSazRow)
            End Get
        End Property
        
        Public Event KombTypSazRowChanging As KombTypSazRowChangeEventHandler
        
        Public Event KombTypSazRowChanged As KombTypSazRowChangeEventHandler
        
        Public Event KombTypSazRowDeleting As KombTypSazRowChangeEventHandler
        
        Public Event KombTypSazRowDeleted As KombTypSazRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddKombTypSazRow(ByVal row As KombTypSazRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddKombTypSazRow( _
                    ByVal inEnTypKurA As Long,  _
                    ByVal stOddA As String,  _
                    ByVal inEnTypKurB As Long,  _
                    ByVal stOddB As String,  _
                    ByVal inEnTypKurC As Long,  _
                    ByVal stOddC As String,  _
                    ByVal inEnTypKurD As Long,  _
                    ByVal stOddD As String,  _
                    ByVal stDescComb As String,  _
                    ByVal stOrder6 As String,  _
                    ByVal stKoefZlod As String,  _
                    ByVal stRemVyr As String,  _
                    ByVal st_BL_abcd As String,  _
                    ByVal stKoefZlod0 As String,  _
                    ByVal sgKurzCisA As Single,  _
                    ByVal sgKurzCisB As Single,  _
                    ByVal sgKurzCisC As Single,  _
                    ByVal sgKurzCisD As Single) As KombTypSazRow
            Dim rowKombTypSazRow As KombTypSazRow = CType(Me.NewRow,KombTypSazRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, inEnTypKurA, stOddA, inEnTypKurB, stOddB, inEnTypKurC, stOddC, inEnTypKurD, stOddD, stDescComb, stOrder6, stKoefZlod, stRemVyr, st_BL_abcd, stKoefZlod0, sgKurzCisA, sgKurzCisB, sgKurzCisC, sgKurzCisD}
            rowKombTypSazRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKombTypSazRow)
            Return rowKombTypSazRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidAut(ByVal idAut As Long) As KombTypSazRow
            Return CType(Me.Rows.Find(New Object() {idAut}),KombTypSazRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KombTypSazDataTable = CType(MyBase.Clone,KombTypSazDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KombTypSazDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidAut = MyBase.Columns("idAut")
            Me.columninEnTypKurA = MyBase.Columns("inEnTypKurA")
            Me.columnstOddA = MyBase.Columns("stOddA")
            Me.columninEnTypKurB = MyBase.Columns("inEnTypKurB")
            Me.columnstOddB = MyBase.Columns("stOddB")
            Me.columninEnTypKurC = MyBase.Columns("inEnTypKurC")
            Me.columnstOddC = MyBase.Columns("stOddC")
            Me.columninEnTypKurD = MyBase.Columns("inEnTypKurD")
            Me.columnstOddD = MyBase.Columns("stOddD")
            Me.columnstDescComb = MyBase.Columns("stDescComb")
            Me.columnstOrder6 = MyBase.Columns("stOrder6")
            Me.columnstKoefZlod = MyBase.Columns("stKoefZlod")
            Me.columnstRemVyr = MyBase.Columns("stRemVyr")
            Me.columnst_BL_abcd = MyBase.Columns("st_BL_abcd")
            Me.columnstKoefZlod0 = MyBase.Columns("stKoefZlod0")
            Me.columnsgKurzCisA = MyBase.Columns("sgKurzCisA")
            Me.columnsgKurzCisB = MyBase.Columns("sgKurzCisB")
            Me.columnsgKurzCisC = MyBase.Columns("sgKurzCisC")
            Me.columnsgKurzCisD = MyBase.Columns("sgKurzCisD")
        End Sub
        
    End Class
    
End Class
