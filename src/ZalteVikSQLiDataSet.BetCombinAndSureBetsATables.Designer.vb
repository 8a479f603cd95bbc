Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BetCombinDataTable
        Inherits Global.System.Data.TypedTableBase(Of BetCombinRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidAut = New Global.System.Data.DataColumn("idAut", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut)
            Me.columnidAut_ListMatch = New Global.System.Data.DataColumn("idAut_ListMatch", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut_ListMatch)
            Me.columndaMatchStart = New Global.System.Data.DataColumn("daMatchStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndaMatchStart)
            Me.columnstMatchDescr = New Global.System.Data.DataColumn("stMatchDescr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstMatchDescr)
            Me.columnstMatchDescr3 = New Global.System.Data.DataColumn("stMatchDescr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstMatchDescr3)
            Me.columnreKoefSum = New Global.System.Data.DataColumn("reKoefSum", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreKoefSum)
            Me.columnreVkladCelk = New Global.System.Data.DataColumn("reVkladCelk", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreVkladCelk)
            Me.columnreKoefMax = New Global.System.Data.DataColumn("reKoefMax", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreKoefMax)
            Me.columnreKoefMin = New Global.System.Data.DataColumn("reKoefMin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreKoefMin)
            Me.columnstSaKa5A = New Global.System.Data.DataColumn("stSaKa5A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstSaKa5A)
            Me.columninTypKurNumZaklA = New Global.System.Data.DataColumn("inTypKurNumZaklA", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninTypKurNumZaklA)
            Me.columninTypKurNumAktA = New Global.System.Data.DataColumn("inTypKurNumAktA", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninTypKurNumAktA)
            Me.columnstBacLay3AktA = New Global.System.Data.DataColumn("stBacLay3AktA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstBacLay3AktA)
            Me.columnreOddTickA = New Global.System.Data.DataColumn("reOddTickA", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreOddTickA)
            Me.columndbAmountCurTickA = New Global.System.Data.DataColumn("dbAmountCurTickA", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbAmountCurTickA)
            Me.columnbyCheckUpDoA = New Global.System.Data.DataColumn("byCheckUpDoA", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbyCheckUpDoA)
            Me.columnstCodeCurTickA = New Global.System.Data.DataColumn("stCodeCurTickA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstCodeCurTickA)
            Me.columndbVsazVTOA = New Global.System.Data.DataColumn("dbVsazVTOA", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbVsazVTOA)
            Me.columndbPrAfVTOA = New Global.System.Data.DataColumn("dbPrAfVTOA", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbPrAfVTOA)
            Me.columnstVyhT_VTOA = New Global.System.Data.DataColumn("stVyhT_VTOA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstVyhT_VTOA)
            Me.columnstVyhO_VTOA = New Global.System.Data.DataColumn("stVyhO_VTOA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstVyhO_VTOA)
            Me.columnstCodeCurVTOA = New Global.System.Data.DataColumn("stCodeCurVTOA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstCodeCurVTOA)
            Me.columnstSaKa5B = New Global.System.Data.DataColumn("stSaKa5B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstSaKa5B)
            Me.columninTypKurNumZaklB = New Global.System.Data.DataColumn("inTypKurNumZaklB", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninTypKurNumZaklB)
            Me.columninTypKurNumAktB = New Global.System.Data.DataColumn("inTypKurNumAktB", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninTypKurNumAktB)
            Me.columnstBacLay3AktB = New Global.System.Data.DataColumn("stBacLay3AktB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstBacLay3AktB)
            Me.columnreOddTickB = New Global.System.Data.DataColumn("reOddTickB", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreOddTickB)
            Me.columndbAmountCurTickB = New Global.System.Data.DataColumn("dbAmountCurTickB", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbAmountCurTickB)
            Me.columnbyCheckUpDoB = New Global.System.Data.DataColumn("byCheckUpDoB", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbyCheckUpDoB)
            Me.columnstCodeCurTickB = New Global.System.Data.DataColumn("stCodeCurTickB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstCodeCurTickB)
            Me.columndbVsazVTOB = New Global.System.Data.DataColumn("dbVsazVTOB", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbVsazVTOB)
            Me.columndbPrAfVTOB = New Global.System.Data.DataColumn("dbPrAfVTOB", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbPrAfVTOB)
            Me.columnstVyhT_VTOB = New Global.System.Data.DataColumn("stVyhT_VTOB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstVyhT_VTOB)
            Me.columnstVyhO_VTOB = New Global.System.Data.DataColumn("stVyhO_VTOB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstVyhO_VTOB)
            Me.columnstCodeCurVTOB = New Global.System.Data.DataColumn("stCodeCurVTOB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstCodeCurVTOB)
            Me.columnstSaKa5C = New Global.System.Data.DataColumn("stSaKa5C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstSaKa5C)
            Me.columninTypKurNumZaklC = New Global.System.Data.DataColumn("inTypKurNumZaklC", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninTypKurNumZaklC)
            Me.columninTypKurNumAktC = New Global.System.Data.DataColumn("inTypKurNumAktC", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninTypKurNumAktC)
            Me.columnstBacLay3AktC = New Global.System.Data.DataColumn("stBacLay3AktC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstBacLay3AktC)
            Me.columnreOddTickC = New Global.System.Data.DataColumn("reOddTickC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreOddTickC)
            Me.columndbAmountCurTickC = New Global.System.Data.DataColumn("dbAmountCurTickC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbAmountCurTickC)
            Me.columnbyCheckUpDoC = New Global.System.Data.DataColumn("byCheckUpDoC", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbyCheckUpDoC)
            Me.columnstCodeCurTickC = New Global.System.Data.DataColumn("stCodeCurTickC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstCodeCurTickC)
            Me.columndbVsazVTOC = New Global.System.Data.DataColumn("dbVsazVTOC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbVsazVTOC)
            Me.columndbPrAfVTOC = New Global.System.Data.DataColumn("dbPrAfVTOC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbPrAfVTOC)
            Me.columnstVyhT_VTOC = New Global.System.Data.DataColumn("stVyhT_VTOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstVyhT_VTOC)
            Me.columnstVyhO_VTOC = New Global.System.Data.DataColumn("stVyhO_VTOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstVyhO_VTOC)
            Me.columnstCodeCurVTOC = New Global.System.Data.DataColumn("stCodeCurVTOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstCodeCurVTOC)
            Me.columnstSaKa5D = New Global.System.Data.DataColumn("stSaKa5D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstSaKa5D)
            Me.columninTypKurNumZaklD = New Global.System.Data.DataColumn("inTypKurNumZaklD", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninTypKurNumZaklD)
            Me.columninTypKurNumAktD = New Global.System.Data.DataColumn("inTypKurNumAktD", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninTypKurNumAktD)
            Me.columnstBacLay3AktD = New Global.System.Data.DataColumn("stBacLay3AktD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstBacLay3AktD)
            Me.columnreOddTickD = New Global.System.Data.DataColumn("reOddTickD", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreOddTickD)
            Me.columndbAmountCurTickD = New Global.System.Data.DataColumn("dbAmountCurTickD", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbAmountCurTickD)
            Me.columnbyCheckUpDoD = New Global.System.Data.DataColumn("byCheckUpDoD", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbyCheckUpDoD)
            Me.columnstCodeCurTickD = New Global.System.Data.DataColumn("stCodeCurTickD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstCodeCurTickD)
            Me.columndbVsazVTOD = New Global.System.Data.DataColumn("dbVsazVTOD", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbVsazVTOD)
            Me.columndbPrAfVTOD = New Global.System.Data.DataColumn("dbPrAfVTOD", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbPrAfVTOD)
            Me.columnstVyhT_VTOD = New Global.System.Data.DataColumn("stVyhT_VTOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstVyhT_VTOD)
            Me.columnstVyhO_VTOD = New Global.System.Data.DataColumn("stVyhO_VTOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstVyhO_VTOD)
            Me.columnstCodeCurVTOD = New Global.System.Data.DataColumn("stCodeCurVTOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstCodeCurVTOD)
            Me.columnidAutMatch = New Global.System.Data.DataColumn("idAutMatch", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAutMatch)
            Me.columninTipVyhratJenVklad_03 = New Global.System.Data.DataColumn("inTipVyhratJenVklad_03", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninTipVyhratJenVklad_03)
            Me.columnstLeague50 = New Global.System.Data.DataColumn("stLeague50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstLeague50)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidAut}, true))
            Me.columnidAut.AutoIncrement = true
            Me.columnidAut.AutoIncrementSeed = -1
            Me.columnidAut.AutoIncrementStep = -1
            Me.columnidAut.AllowDBNull = false
            Me.columnidAut.Unique = true
            Me.columnstMatchDescr.MaxLength = 2147483647
            Me.columnstMatchDescr3.MaxLength = 2147483647
            Me.columnstSaKa5A.MaxLength = 2147483647
            Me.columnstBacLay3AktA.MaxLength = 2147483647
            Me.columnstCodeCurTickA.MaxLength = 2147483647
            Me.columnstVyhT_VTOA.MaxLength = 2147483647
            Me.columnstVyhO_VTOA.MaxLength = 2147483647
            Me.columnstCodeCurVTOA.MaxLength = 2147483647
            Me.columnstSaKa5B.MaxLength = 2147483647
            Me.columnstBacLay3AktB.MaxLength = 2147483647
            Me.columnstCodeCurTickB.MaxLength = 2147483647
            Me.columnstVyhT_VTOB.MaxLength = 2147483647
            Me.columnstVyhO_VTOB.MaxLength = 2147483647
            Me.columnstCodeCurVTOB.MaxLength = 2147483647
            Me.columnstSaKa5C.MaxLength = 2147483647
            Me.columnstBacLay3AktC.MaxLength = 2147483647
            Me.columnstCodeCurTickC.MaxLength = 2147483647
            Me.columnstVyhT_VTOC.MaxLength = 2147483647
            Me.columnstVyhO_VTOC.MaxLength = 2147483647
            Me.columnstCodeCurVTOC.MaxLength = 2147483647
            Me.columnstSaKa5D.MaxLength = 2147483647
            Me.columnstBacLay3AktD.MaxLength = 2147483647
            Me.columnstCodeCurTickD.MaxLength = 2147483647
            Me.columnstVyhT_VTOD.MaxLength = 2147483647
            Me.columnstVyhO_VTOD.MaxLength = 2147483647
            Me.columnstCodeCurVTOD.MaxLength = 2147483647
            Me.columnstLeague50.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBetCombinRow() As BetCombinRow
            Return CType(Me.NewRow,BetCombinRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BetCombinRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BetCombinRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BetCombinRowChangedEvent) Is Nothing) Then
                RaiseEvent BetCombinRowChanged(Me, New BetCombinRowChangeEvent(CType(e.Row,BetCombinRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BetCombinRowChangingEvent) Is Nothing) Then
                RaiseEvent BetCombinRowChanging(Me, New BetCombinRowChangeEvent(CType(e.Row,BetCombinRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BetCombinRowDeletedEvent) Is Nothing) Then
                RaiseEvent BetCombinRowDeleted(Me, New BetCombinRowChangeEvent(CType(e.Row,BetCombinRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BetCombinRowDeletingEvent) Is Nothing) Then
                RaiseEvent BetCombinRowDeleting(Me, New BetCombinRowChangeEvent(CType(e.Row,BetCombinRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBetCombinRow(ByVal row As BetCombinRow)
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
            attribute2.FixedValue = "BetCombinDataTable"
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
    Partial Public Class SureBetsADataTable
        Inherits Global.System.Data.TypedTableBase(Of SureBetsARow)
        
        Private columnidAut As Global.System.Data.DataColumn
        
        Private columnstEvent_ID As Global.System.Data.DataColumn
        
        Private columnidAut_ListMatch As Global.System.Data.DataColumn
        
        Private columnstSpo3Sta3Sou5Wom3 As Global.System.Data.DataColumn
        
        Private columnstLeague50 As Global.System.Data.DataColumn
        
        Private columnstMatch50 As Global.System.Data.DataColumn
        
        Private columndaDateTimeMatchGMT As Global.System.Data.DataColumn
        
        Private columnstTypKomb As Global.System.Data.DataColumn
        
        Private columninDavkaKomb As Global.System.Data.DataColumn
        
        Private columndaDateTimeMatchUser As Global.System.Data.DataColumn
        
        Private columnsgKoefReturnMAX As Global.System.Data.DataColumn
        
        Private columndaDateTimeMatchVyp As Global.System.Data.DataColumn
        
        Private columnstParVyp As Global.System.Data.DataColumn
        
        Private columnshTypKurNumZakl As Global.System.Data.DataColumn
        
        Private columnstTypKurTexZakl As Global.System.Data.DataColumn
        
        Private columnsgKoefReturnMaxN As Global.System.Data.DataColumn
        
        Private columnsgKoefReturnMax1 As Global.System.Data.DataColumn
        
        Private columnsgKoefReturnMax0 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SureBetsA"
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
        Public ReadOnly Property stSpo3Sta3Sou5Wom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstSpo3Sta3Sou5Wom3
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
        Public ReadOnly Property daDateTimeMatchGMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndaDateTimeMatchGMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stTypKombColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstTypKomb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inDavkaKombColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninDavkaKomb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property daDateTimeMatchUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndaDateTimeMatchUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgKoefReturnMAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKoefReturnMAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property daDateTimeMatchVypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndaDateTimeMatchVyp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stParVypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstParVyp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property shTypKurNumZaklColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshTypKurNumZakl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stTypKurTexZaklColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstTypKurTexZakl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgKoefReturnMaxNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKoefReturnMaxN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgKoefReturnMax1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKoefReturnMax1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sgKoefReturnMax0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgKoefReturnMax0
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SureBetsARow
            Get
                Return CType(Me.Rows(index),SureBetsARow)
            End Get
        End Property
        
        Public Event SureBetsARowChanging As SureBetsARowChangeEventHandler
        
        Public Event SureBetsARowChanged As SureBetsARowChangeEventHandler
        
        Public Event SureBetsARowDeleting As SureBetsARowChangeEventHandler
        
        Public Event SureBetsARowDeleted As SureBetsARowChangeEventHandler
        
    End Class
    
End Class
