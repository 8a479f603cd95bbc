Option Strict Off
Option Explicit On

Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class View_ListMatch_OddsExch1DataTable
        Inherits Global.System.Data.TypedTableBase(Of View_ListMatch_OddsExch1Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event View_ListMatch_OddsExch1RowChanged As View_ListMatch_OddsExch1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event View_ListMatch_OddsExch1RowDeleting As View_ListMatch_OddsExch1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event View_ListMatch_OddsExch1RowDeleted As View_ListMatch_OddsExch1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Sub AddView_ListMatch_OddsExch1Row(ByVal row As View_ListMatch_OddsExch1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Function AddView_ListMatch_OddsExch1Row(ByVal stEvent_ID As String, ByVal stSport3 As String, ByVal stLeague50 As String, ByVal stMatch50 As String, ByVal daDateTimeMatchUser As Date, ByVal idAutListMatch As Long, ByVal stExch4 As String, ByVal inTypKurNum As Long, ByVal stTypKurTex16 As String, ByVal sgAmoBAC As String, ByVal sgAmoLAY As String, ByVal sgAmoBAC1 As String, ByVal sgAmoLAY1 As String, ByVal sgAmoBAC2 As String, ByVal sgAmoLAY2 As String, ByVal stCur As String, ByVal stSour2 As String, ByVal stOddBAC As String, ByVal stOddLAY As String, ByVal stOddBAC1 As String, ByVal stOddLAY1 As String, ByVal stOddBAC2 As String, ByVal stOddLAY2 As String) As View_ListMatch_OddsExch1Row
            Dim rowView_ListMatch_OddsExch1Row As View_ListMatch_OddsExch1Row = CType(Me.NewRow,View_ListMatch_OddsExch1Row)
            Dim columnValuesArray() As Object = New Object() {stEvent_ID, stSport3, stLeague50, stMatch50, daDateTimeMatchUser, Nothing, idAutListMatch, stExch4, inTypKurNum, stTypKurTex16, sgAmoBAC, sgAmoLAY, sgAmoBAC1, sgAmoLAY1, sgAmoBAC2, sgAmoLAY2, stCur, stSour2, stOddBAC, stOddLAY, stOddBAC1, stOddLAY1, stOddBAC2, stOddLAY2}
            rowView_ListMatch_OddsExch1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowView_ListMatch_OddsExch1Row)
            Return rowView_ListMatch_OddsExch1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function FindByidAut(ByVal idAut As Long) As View_ListMatch_OddsExch1Row
            Return CType(Me.Rows.Find(New Object() {idAut}),View_ListMatch_OddsExch1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As View_ListMatch_OddsExch1DataTable = CType(MyBase.Clone,View_ListMatch_OddsExch1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New View_ListMatch_OddsExch1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnstEvent_ID = MyBase.Columns("stEvent_ID")
            Me.columnstSport3 = MyBase.Columns("stSport3")
            Me.columnstLeague50 = MyBase.Columns("stLeague50")
            Me.columnstMatch50 = MyBase.Columns("stMatch50")
            Me.columndaDateTimeMatchUser = MyBase.Columns("daDateTimeMatchUser")
            Me.columnidAut = MyBase.Columns("idAut")
            Me.columnidAutListMatch = MyBase.Columns("idAutListMatch")
            Me.columnstExch4 = MyBase.Columns("stExch4")
            Me.columninTypKurNum = MyBase.Columns("inTypKurNum")
            Me.columnstTypKurTex16 = MyBase.Columns("stTypKurTex16")
            Me.columnsgAmoBAC = MyBase.Columns("sgAmoBAC")
            Me.columnsgAmoLAY = MyBase.Columns("sgAmoLAY")
            Me.columnsgAmoBAC1 = MyBase.Columns("sgAmoBAC1")
            Me.columnsgAmoLAY1 = MyBase.Columns("sgAmoLAY1")
            Me.columnsgAmoBAC2 = MyBase.Columns("sgAmoBAC2")
            Me.columnsgAmoLAY2 = MyBase.Columns("sgAmoLAY2")
            Me.columnstCur = MyBase.Columns("stCur")
            Me.columnstSour2 = MyBase.Columns("stSour2")
            Me.columnstOddBAC = MyBase.Columns("stOddBAC")
            Me.columnstOddLAY = MyBase.Columns("stOddLAY")
            Me.columnstOddBAC1 = MyBase.Columns("stOddBAC1")
            Me.columnstOddLAY1 = MyBase.Columns("stOddLAY1")
            Me.columnstOddBAC2 = MyBase.Columns("stOddBAC2")
            Me.columnstOddLAY2 = MyBase.Columns("stOddLAY2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            Me.columnstEvent_ID = New Global.System.Data.DataColumn("stEvent_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstEvent_ID)
            Me.columnstSport3 = New Global.System.Data.DataColumn("stSport3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstSport3)
            Me.columnstLeague50 = New Global.System.Data.DataColumn("stLeague50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstLeague50)
            Me.columnstMatch50 = New Global.System.Data.DataColumn("stMatch50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstMatch50)
            Me.columndaDateTimeMatchUser = New Global.System.Data.DataColumn("daDateTimeMatchUser", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndaDateTimeMatchUser)
            Me.columnidAut = New Global.System.Data.DataColumn("idAut", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut)
            Me.columnidAutListMatch = New Global.System.Data.DataColumn("idAutListMatch", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAutListMatch)
            Me.columnstExch4 = New Global.System.Data.DataColumn("stExch4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstExch4)
            Me.columninTypKurNum = New Global.System.Data.DataColumn("inTypKurNum", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninTypKurNum)
            Me.columnstTypKurTex16 = New Global.System.Data.DataColumn("stTypKurTex16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstTypKurTex16)
            Me.columnsgAmoBAC = New Global.System.Data.DataColumn("sgAmoBAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgAmoBAC)
            Me.columnsgAmoLAY = New Global.System.Data.DataColumn("sgAmoLAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgAmoLAY)
            Me.columnsgAmoBAC1 = New Global.System.Data.DataColumn("sgAmoBAC1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgAmoBAC1)
            Me.columnsgAmoLAY1 = New Global.System.Data.DataColumn("sgAmoLAY1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgAmoLAY1)
            Me.columnsgAmoBAC2 = New Global.System.Data.DataColumn("sgAmoBAC2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgAmoBAC2)
            Me.columnsgAmoLAY2 = New Global.System.Data.DataColumn("sgAmoLAY2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgAmoLAY2)
            Me.columnstCur = New Global.System.Data.DataColumn("stCur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstCur)
            Me.columnstSour2 = New Global.System.Data.DataColumn("stSour2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstSour2)
            Me.columnstOddBAC = New Global.System.Data.DataColumn("stOddBAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstOddBAC)
            Me.columnstOddLAY = New Global.System.Data.DataColumn("stOddLAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstOddLAY)
            Me.columnstOddBAC1 = New Global.System.Data.DataColumn("stOddBAC1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstOddBAC1)
            Me.columnstOddLAY1 = New Global.System.Data.DataColumn("stOddLAY1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstOddLAY1)
            Me.columnstOddBAC2 = New Global.System.Data.DataColumn("stOddBAC2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstOddBAC2)
            Me.columnstOddLAY2 = New Global.System.Data.DataColumn("stOddLAY2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstOddLAY2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidAut}, true))
            Me.columnstEvent_ID.MaxLength = 2147483647
            Me.columnstSport3.MaxLength = 2147483647
            Me.columnstLeague50.MaxLength = 2147483647
            Me.columnstMatch50.MaxLength = 2147483647
            Me.columnidAut.AutoIncrement = true
            Me.columnidAut.AutoIncrementSeed = -1
            Me.columnidAut.AutoIncrementStep = -1
            Me.columnidAut.AllowDBNull = false
            Me.columnidAut.Unique = true
            Me.columnstExch4.MaxLength = 2147483647
            Me.columnstTypKurTex16.MaxLength = 2147483647
            Me.columnsgAmoBAC.MaxLength = 2147483647
            Me.columnsgAmoLAY.MaxLength = 2147483647
            Me.columnsgAmoBAC1.MaxLength = 2147483647
            Me.columnsgAmoLAY1.MaxLength = 2147483647
            Me.columnsgAmoBAC2.MaxLength = 2147483647
            Me.columnsgAmoLAY2.MaxLength = 2147483647
            Me.columnstCur.MaxLength = 2147483647
            Me.columnstSour2.MaxLength = 2147483647
            Me.columnstOddBAC.MaxLength = 2147483647
            Me.columnstOddLAY.MaxLength = 2147483647
            Me.columnstOddBAC1.MaxLength = 2147483647
            Me.columnstOddLAY1.MaxLength = 2147483647
            Me.columnstOddBAC2.MaxLength = 2147483647
            Me.columnstOddLAY2.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function NewView_ListMatch_OddsExch1Row() As View_ListMatch_OddsExch1Row
            Return CType(Me.NewRow,View_ListMatch_OddsExch1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New View_ListMatch_OddsExch1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(View_ListMatch_OddsExch1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.View_ListMatch_OddsExch1RowChangedEvent) Is Nothing) Then
                RaiseEvent View_ListMatch_OddsExch1RowChanged(Me, New View_ListMatch_OddsExch1RowChangeEvent(CType(e.Row,View_ListMatch_OddsExch1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.View_ListMatch_OddsExch1RowChangingEvent) Is Nothing) Then
                RaiseEvent View_ListMatch_OddsExch1RowChanging(Me, New View_ListMatch_OddsExch1RowChangeEvent(CType(e.Row,View_ListMatch_OddsExch1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.View_ListMatch_OddsExch1RowDeletedEvent) Is Nothing) Then
                RaiseEvent View_ListMatch_OddsExch1RowDeleted(Me, New View_ListMatch_OddsExch1RowChangeEvent(CType(e.Row,View_ListMatch_OddsExch1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.View_ListMatch_OddsExch1RowDeletingEvent) Is Nothing) Then
                RaiseEvent View_ListMatch_OddsExch1RowDeleting(Me, New View_ListMatch_OddsExch1RowChangeEvent(CType(e.Row,View_ListMatch_OddsExch1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub RemoveView_ListMatch_OddsExch1Row(ByVal row As View_ListMatch_OddsExch1Row)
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
            attribute2.FixedValue = "View_ListMatch_OddsExch1DataTable"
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
    Partial Public Class ListMatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of ListMatchRow)
        
        Private columnidAut As Global.System.Data.DataColumn
        
        Private columnstEvent_ID As Global.System.Data.DataColumn
        
        Private columnstSport3 As Global.System.Data.DataColumn
        
        Private columnstKodSta3 As Global.System.Data.DataColumn
        
        Private columnstKodSou5 As Global.System.Data.DataColumn
        
        Private columnstKodWom3 As Global.System.Data.DataColumn
        
        Private columnstCSN As Global.System.Data.DataColumn
        
        Private columnshPrio As Global.System.Data.DataColumn
        
        Private columnstStates19 As Global.System.Data.DataColumn
        
        Private columnstLeague50 As Global.System.Data.DataColumn
        
        Private columnstSpo3Sta3Sou5Wom3 As Global.System.Data.DataColumn
        
        Private columndaDateTimeMatchGMT As Global.System.Data.DataColumn
        
        Private columndaDateTimeMatchUser As Global.System.Data.DataColumn
        
        Private columnstMatch50 As Global.System.Data.DataColumn
        
        Private columnreKoefReturn As Global.System.Data.DataColumn
        
        Private columnstOrder50 As Global.System.Data.DataColumn
        
        Private columnstZkrDom5 As Global.System.Data.DataColumn
        
        Private columnstZkrHos5 As Global.System.Data.DataColumn
        
        Private columninUrovSho As Global.System.Data.DataColumn
        
        Private columnstSour2 As Global.System.Data.DataColumn
        
        Private columnboDownCyk As Global.System.Data.DataColumn
        
        Private columnstHosteSort20 As Global.System.Data.DataColumn
        
        Private columnboAmeInv As Global.System.Data.DataColumn
        
        Private columnloPocOddsBookOrExch As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListMatch"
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
        Public ReadOnly Property stSport3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstSport3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property stKodSta3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKodSta3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property stKodSou5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKodSou5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property stKodWom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstKodWom3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property stCSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstCSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property shPrioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshPrio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property stStates19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstStates19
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
        Public ReadOnly Property stSpo3Sta3Sou5Wom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstSpo3Sta3Sou5Wom3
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
        Public ReadOnly Property stMatch50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstMatch50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property reKoefReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreKoefReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property stOrder50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstOrder50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property stZkrDom5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstZkrDom5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property stZkrHos5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstZkrHos5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property inUrovShoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninUrovSho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property stSour2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstSour2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property boDownCykColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboDownCyk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property stHosteSort20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstHosteSort20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property boAmeInvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboAmeInv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property loPocOddsBookOrExchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnloPocOddsBookOrExch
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ListMatchRow
            Get
                Return CType(Me.Rows(index),ListMatchRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event ListMatchRowChanging As ListMatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event ListMatchRowChanged As ListMatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event ListMatchRowDeleting As ListMatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event ListMatchRowDeleted As ListMatchRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Sub AddListMatchRow(ByVal row As ListMatchRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
