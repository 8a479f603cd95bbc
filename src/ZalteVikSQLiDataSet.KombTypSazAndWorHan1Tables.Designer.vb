Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KombTypSazDataTable
        Inherits Global.System.Data.TypedTableBase(Of KombTypSazRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidAut = New Global.System.Data.DataColumn("idAut", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut)
            Me.columninEnTypKurA = New Global.System.Data.DataColumn("inEnTypKurA", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninEnTypKurA)
            Me.columnstOddA = New Global.System.Data.DataColumn("stOddA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstOddA)
            Me.columninEnTypKurB = New Global.System.Data.DataColumn("inEnTypKurB", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninEnTypKurB)
            Me.columnstOddB = New Global.System.Data.DataColumn("stOddB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstOddB)
            Me.columninEnTypKurC = New Global.System.Data.DataColumn("inEnTypKurC", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninEnTypKurC)
            Me.columnstOddC = New Global.System.Data.DataColumn("stOddC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstOddC)
            Me.columninEnTypKurD = New Global.System.Data.DataColumn("inEnTypKurD", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninEnTypKurD)
            Me.columnstOddD = New Global.System.Data.DataColumn("stOddD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstOddD)
            Me.columnstDescComb = New Global.System.Data.DataColumn("stDescComb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstDescComb)
            Me.columnstOrder6 = New Global.System.Data.DataColumn("stOrder6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstOrder6)
            Me.columnstKoefZlod = New Global.System.Data.DataColumn("stKoefZlod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKoefZlod)
            Me.columnstRemVyr = New Global.System.Data.DataColumn("stRemVyr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstRemVyr)
            Me.columnst_BL_abcd = New Global.System.Data.DataColumn("st_BL_abcd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst_BL_abcd)
            Me.columnstKoefZlod0 = New Global.System.Data.DataColumn("stKoefZlod0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstKoefZlod0)
            Me.columnsgKurzCisA = New Global.System.Data.DataColumn("sgKurzCisA", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKurzCisA)
            Me.columnsgKurzCisB = New Global.System.Data.DataColumn("sgKurzCisB", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKurzCisB)
            Me.columnsgKurzCisC = New Global.System.Data.DataColumn("sgKurzCisC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKurzCisC)
            Me.columnsgKurzCisD = New Global.System.Data.DataColumn("sgKurzCisD", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgKurzCisD)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidAut}, true))
            Me.columnidAut.AutoIncrement = true
            Me.columnidAut.AutoIncrementSeed = -1
            Me.columnidAut.AutoIncrementStep = -1
            Me.columnidAut.AllowDBNull = false
            Me.columnidAut.Unique = true
            Me.columnstOddA.MaxLength = 2147483647
            Me.columnstOddB.MaxLength = 2147483647
            Me.columnstOddC.MaxLength = 2147483647
            Me.columnstOddD.MaxLength = 2147483647
            Me.columnstDescComb.MaxLength = 2147483647
            Me.columnstOrder6.MaxLength = 2147483647
            Me.columnstKoefZlod.MaxLength = 2147483647
            Me.columnstRemVyr.MaxLength = 2147483647
            Me.columnst_BL_abcd.MaxLength = 2147483647
            Me.columnstKoefZlod0.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewKombTypSazRow() As KombTypSazRow
            Return CType(Me.NewRow,KombTypSazRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KombTypSazRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KombTypSazRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KombTypSazRowChangedEvent) Is Nothing) Then
                RaiseEvent KombTypSazRowChanged(Me, New KombTypSazRowChangeEvent(CType(e.Row,KombTypSazRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KombTypSazRowChangingEvent) Is Nothing) Then
                RaiseEvent KombTypSazRowChanging(Me, New KombTypSazRowChangeEvent(CType(e.Row,KombTypSazRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KombTypSazRowDeletedEvent) Is Nothing) Then
                RaiseEvent KombTypSazRowDeleted(Me, New KombTypSazRowChangeEvent(CType(e.Row,KombTypSazRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KombTypSazRowDeletingEvent) Is Nothing) Then
                RaiseEvent KombTypSazRowDeleting(Me, New KombTypSazRowChangeEvent(CType(e.Row,KombTypSazRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveKombTypSazRow(ByVal row As KombTypSazRow)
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
            attribute2.FixedValue = "KombTypSazDataTable"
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
    Partial Public Class _WorHan1DataTable
        Inherits Global.System.Data.TypedTableBase(Of _WorHan1Row)
        
        Private columnidAut As Global.System.Data.DataColumn
        
        Private columnstSazKan4 As Global.System.Data.DataColumn
        
        Private columnboAnoNe As Global.System.Data.DataColumn
        
        Private columnstTypSaz As Global.System.Data.DataColumn
        
        Private columnstHand As Global.System.Data.DataColumn
        
        Private columnKon1 As Global.System.Data.DataColumn
        
        Private columnKon0 As Global.System.Data.DataColumn
        
        Private columnKon2 As Global.System.Data.DataColumn
        
        Private columnKon10 As Global.System.Data.DataColumn
        
        Private columnKon02 As Global.System.Data.DataColumn
        
        Private columnKon12 As Global.System.Data.DataColumn
        
        Private columnKonP1 As Global.System.Data.DataColumn
        
        Private columnKonP2 As Global.System.Data.DataColumn
        
        Private columnstDe_Me_Hh_MmChan As Global.System.Data.DataColumn
        
        Private columnidRaWC As Global.System.Data.DataColumn
        
        Private columnchFil As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_WorHan1"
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
        Public ReadOnly Property stSazKan4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstSazKan4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boAnoNeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboAnoNe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stTypSazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstTypSaz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stHandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstHand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKon1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kon0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKon0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKon2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kon10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKon10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kon02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKon02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kon12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKon12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KonP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKonP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KonP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKonP2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _WorHan1Row
            Get
                Return CType(Me.Rows(index),_WorHan1Row)
            End Get
        End Property
        
        Public Event _WorHan1RowChanging As _WorHan1RowChangeEventHandler
        
        Public Event _WorHan1RowChanged As _WorHan1RowChangeEventHandler
        
        Public Event _WorHan1RowDeleting As _WorHan1RowChangeEventHandler
        
        Public Event _WorHan1RowDeleted As _WorHan1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add_WorHan1Row(ByVal row As _WorHan1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add_WorHan1Row(ByVal stSazKan4 As String, ByVal boAnoNe As Boolean, ByVal stTypSaz As String, ByVal stHand As String, ByVal Kon1 As String, ByVal Kon0 As String, ByVal Kon2 As String, ByVal Kon10 As String, ByVal Kon02 As String, ByVal Kon12 As String, ByVal KonP1 As String, ByVal KonP2 As String, ByVal stDe_Me_Hh_MmChan As String, ByVal idRaWC As Long, ByVal chFil As String) As _WorHan1Row
            Dim row_WorHan1Row As _WorHan1Row = CType(Me.NewRow,_WorHan1Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, stSazKan4, boAnoNe, stTypSaz, stHand, Kon1, Kon0, Kon2, Kon10, Kon02, Kon12, KonP1, KonP2, stDe_Me_Hh_MmChan, idRaWC, chFil}
            row_WorHan1Row.ItemArray = columnValuesArray
            Me.Rows.Add(row_WorHan1Row)
            Return row_WorHan1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidAut(ByVal idAut As Long) As _WorHan1Row
            Return CType(Me.Rows.Find(New Object() {idAut}),_WorHan1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _WorHan1DataTable = CType(MyBase.Clone,_WorHan1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _WorHan1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidAut = MyBase.Columns("idAut")
            Me.columnstSazKan4 = MyBase.Columns("stSazKan4")
            Me.columnboAnoNe = MyBase.Columns("boAnoNe")
            Me.columnstTypSaz = MyBase.Columns("stTypSaz")
            Me.columnstHand = MyBase.Columns("stHand")
            Me.columnKon1 = MyBase.Columns("Kon1")
            Me.columnKon0 = MyBase.Columns("Kon0")
            Me.columnKon2 = MyBase.Columns("Kon2")
            Me.columnKon10 = MyBase.Columns("Kon10")
            Me.columnKon02 = MyBase.Columns("Kon02")
            Me.columnKon12 = MyBase.Columns("Kon12")
            Me.columnKonP1 = MyBase.Columns("KonP1")
            Me.columnKonP2 = MyBase.Columns("KonP2")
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
            Me.columnstHand = New Global.System.Data.DataColumn("stHand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstHand)
            Me.columnKon1 = New Global.System.Data.DataColumn("Kon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKon1)
            Me.columnKon0 = New Global.System.Data.DataColumn("Kon0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKon0)
            Me.columnKon2 = New Global.System.Data.DataColumn("Kon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKon2)
            Me.columnKon10 = New Global.System.Data.DataColumn("Kon10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKon10)
            Me.columnKon02 = New Global.System.Data.DataColumn("Kon02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKon02)
            Me.columnKon12 = New Global.System.Data.DataColumn("Kon12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKon12)
            Me.columnKonP1 = New Global.System.Data.DataColumn("KonP1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKonP1)
            Me.columnKonP2 = New Global.System.Data.DataColumn("KonP2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKonP2)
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
            Me.columnstHand.MaxLength = 2147483647
            Me.columnKon1.MaxLength = 2147483647
            Me.columnKon0.MaxLength = 2147483647
            Me.columnKon2.MaxLength = 2147483647
            Me.columnKon10.MaxLength = 2147483647
            Me.columnKon02.MaxLength = 2147483647
            Me.columnKon12.MaxLength = 2147483647
            Me.columnKonP1.MaxLength = 2147483647
            Me.columnKonP2.MaxLength = 2147483647
            Me.columnstDe_Me_Hh_MmChan.MaxLength = 2147483647
            Me.columnchFil.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New_WorHan1Row() As _WorHan1Row
            Return CType(Me.NewRow,_WorHan1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _WorHan1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_WorHan1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._WorHan1RowChangedEvent) Is Nothing) Then
                RaiseEvent _WorHan1RowChanged(Me, New _WorHan1RowChangeEvent(CType(e.Row,_WorHan1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._WorHan1RowChangingEvent) Is Nothing) Then
                RaiseEvent _WorHan1RowChanging(Me, New _WorHan1RowChangeEvent(CType(e.Row,_WorHan1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._WorHan1RowDeletedEvent) Is Nothing) Then
                RaiseEvent _WorHan1RowDeleted(Me, New _WorHan1RowChangeEvent(CType(e.Row,_WorHan1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._WorHan1RowDeletingEvent) Is Nothing) Then
                RaiseEvent _WorHan1RowDeleting(Me, New _WorHan1RowChangeEvent(CType(e.Row,_WorHan1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove_WorHan1Row(ByVal row As _WorHan1Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
