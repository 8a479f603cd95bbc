Option Strict Off
Option Explicit On

Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OddsExchDataTable
        Inherits Global.System.Data.TypedTableBase(Of OddsExchRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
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
            Me.columnstOddBAC = New Global.System.Data.DataColumn("stOddBAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstOddBAC)
            Me.columnsgAmoBAC = New Global.System.Data.DataColumn("sgAmoBAC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgAmoBAC)
            Me.columnstCur = New Global.System.Data.DataColumn("stCur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstCur)
            Me.columnstOddLAY = New Global.System.Data.DataColumn("stOddLAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstOddLAY)
            Me.columnsgAmoLAY = New Global.System.Data.DataColumn("sgAmoLAY", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgAmoLAY)
            Me.columnstSour2 = New Global.System.Data.DataColumn("stSour2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstSour2)
            Me.columnboAmeInv = New Global.System.Data.DataColumn("boAmeInv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboAmeInv)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidAut}, true))
            Me.columnidAut.AutoIncrement = true
            Me.columnidAut.AutoIncrementSeed = -1
            Me.columnidAut.AutoIncrementStep = -1
            Me.columnidAut.AllowDBNull = false
            Me.columnidAut.Unique = true
            Me.columnstExch4.MaxLength = 2147483647
            Me.columnstTypKurTex16.MaxLength = 2147483647
            Me.columnstOddBAC.MaxLength = 2147483647
            Me.columnstCur.MaxLength = 2147483647
            Me.columnstOddLAY.MaxLength = 2147483647
            Me.columnstSour2.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOddsExchRow() As OddsExchRow
            Return CType(Me.NewRow,OddsExchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OddsExchRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OddsExchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OddsExchRowChangedEvent) Is Nothing) Then
                RaiseEvent OddsExchRowChanged(Me, New OddsExchRowChangeEvent(CType(e.Row,OddsExchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OddsExchRowChangingEvent) Is Nothing) Then
                RaiseEvent OddsExchRowChanging(Me, New OddsExchRowChangeEvent(CType(e.Row,OddsExchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OddsExchRowDeletedEvent) Is Nothing) Then
                RaiseEvent OddsExchRowDeleted(Me, New OddsExchRowChangeEvent(CType(e.Row,OddsExchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OddsExchRowDeletingEvent) Is Nothing) Then
                RaiseEvent OddsExchRowDeleting(Me, New OddsExchRowChangeEvent(CType(e.Row,OddsExchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOddsExchRow(ByVal row As OddsExchRow)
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
            attribute2.FixedValue = "OddsExchDataTable"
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
    Partial Public Class BookExchOtherDataTable
        Inherits Global.System.Data.TypedTableBase(Of BookExchOtherRow)
        
        Private columnidAut As Global.System.Data.DataColumn
        
        Private columnstSakaZkr5 As Global.System.Data.DataColumn
        
        Private columnstSaKaUpl As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BookExchOther"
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
        Public ReadOnly Property stSakaZkr5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstSakaZkr5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stSaKaUplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstSaKaUpl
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BookExchOtherRow
            Get
                Return CType(Me.Rows(index),BookExchOtherRow)
            End Get
        End Property
        
        Public Event BookExchOtherRowChanging As BookExchOtherRowChangeEventHandler
        
        Public Event BookExchOtherRowChanged As BookExchOtherRowChangeEventHandler
        
        Public Event BookExchOtherRowDeleting As BookExchOtherRowChangeEventHandler
        
        Public Event BookExchOtherRowDeleted As BookExchOtherRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBookExchOtherRow(ByVal row As BookExchOtherRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBookExchOtherRow(ByVal stSakaZkr5 As String, ByVal stSaKaUpl As String) As BookExchOtherRow
            Dim rowBookExchOtherRow As BookExchOtherRow = CType(Me.NewRow,BookExchOtherRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, stSakaZkr5, stSaKaUpl}
            rowBookExchOtherRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBookExchOtherRow)
            Return rowBookExchOtherRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidAut(ByVal idAut As Long) As BookExchOtherRow
            Return CType(Me.Rows.Find(New Object() {idAut}),BookExchOtherRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BookExchOtherDataTable = CType(MyBase.Clone,BookExchOtherDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BookExchOtherDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidAut = MyBase.Columns("idAut")
            Me.columnstSakaZkr5 = MyBase.Columns("stSakaZkr5")
            Me.columnstSaKaUpl = MyBase.Columns("stSaKaUpl")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidAut = New Global.System.Data.DataColumn("idAut", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidAut)
            Me.columnstSakaZkr5 = New Global.System.Data.DataColumn("stSakaZkr5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstSakaZkr5)
            Me.columnstSaKaUpl = New Global.System.Data.DataColumn("stSaKaUpl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstSaKaUpl)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidAut}, true))
            Me.columnidAut.AutoIncrement = true
            Me.columnidAut.AutoIncrementSeed = -1
            Me.columnidAut.AutoIncrementStep = -1
            Me.columnidAut.AllowDBNull = false
            Me.columnidAut.Unique = true
            Me.columnstSakaZkr5.MaxLength = 2147483647
            Me.columnstSaKaUpl.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBookExchOtherRow() As BookExchOtherRow
            Return CType(Me.NewRow,BookExchOtherRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BookExchOtherRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BookExchOtherRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BookExchOtherRowChangedEvent) Is Nothing) Then
                RaiseEvent BookExchOtherRowChanged(Me, New BookExchOtherRowChangeEvent(CType(e.Row,BookExchOtherRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BookExchOtherRowChangingEvent) Is Nothing) Then
                RaiseEvent BookExchOtherRowChanging(Me, New BookExchOtherRowChangeEvent(CType(e.Row,BookExchOtherRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BookExchOtherRowDeletedEvent) Is Nothing) Then
                RaiseEvent BookExchOtherRowDeleted(Me, New BookExchOtherRowChangeEvent(CType(e.Row,BookExchOtherRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BookExchOtherRowDeletingEvent) Is Nothing) Then
                RaiseEvent BookExchOtherRowDeleting(Me, New BookExchOtherRowChangeEvent(CType(e.Row,BookExchOtherRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBookExchOtherRow(ByVal row As BookExchOtherRow)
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
            attribute2.FixedValue = "BookExchOtherDataTable"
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
    Partial Public Class View_ListMatch_ListOdds1DataTable
        Inherits Global.System.Data.TypedTableBase(Of View_ListMatch_ListOdds1Row)
        
        Private _column_stEvent_ID_ As Global.System.Data.DataColumn
        
        Private _column_stSport3_ As Global.System.Data.DataColumn
        
        Private _column_stLeague50_ As Global.System.Data.DataColumn
        
        Private _column_stMatch50_ As Global.System.Data.DataColumn
        
        Private _column_daDateTimeMatchUser_ As Global.System.Data.DataColumn
        
        Private _column_idAut_ As Global.System.Data.DataColumn
        
        Private _column_idAutListMatch_ As Global.System.Data.DataColumn
        
        Private _column_stExch4_ As Global.System.Data.DataColumn
        
        Private _column_inTypKurNum_ As Global.System.Data.DataColumn
        
        Private _column_stTypKurTex16_ As Global.System.Data.DataColumn
        
        Private _column_stOddBAC_ As Global.System.Data.DataColumn
        
        Private _column_sgAmoBAC_ As Global.System.Data.DataColumn
        
        Private _column_stOddLAY_ As Global.System.Data.DataColumn
        
        Private _column_sgAmoLAY_ As Global.System.Data.DataColumn
        
        Private _column_stOddBAC1_ As Global.System.Data.DataColumn
        
        Private _column_sgAmoBAC1_ As Global.System.Data.DataColumn
        
        Private _column_stOddLAY1_ As Global.System.Data.DataColumn
        
        Private _column_sgAmoLAY1_ As Global.System.Data.DataColumn
        
        Private _column_stOddBAC2_ As Global.System.Data.DataColumn
        
        Private _column_sgAmoBAC2_ As Global.System.Data.DataColumn
        
        Private _column_stOddLAY2_ As Global.System.Data.DataColumn
        
        Private _column_sgAmoLAY2_ As Global.System.Data.DataColumn
        
        Private _column_stCur_ As Global.System.Data.DataColumn
        
        Private _column_stSour2_ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "View_ListMatch_ListOdds1"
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
        Public ReadOnly Property __stEvent_ID_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_stEvent_ID_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __stSport3_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_stSport3_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __stLeague50_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_stLeague50_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __stMatch50_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_stMatch50_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __daDateTimeMatchUser_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_daDateTimeMatchUser_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __idAut_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_idAut_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __idAutListMatch_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_idAutListMatch_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __stExch4_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_stExch4_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __inTypKurNum_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_inTypKurNum_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __stTypKurTex16_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_stTypKurTex16_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __stOddBAC_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column_stOddBAC_
            End Get
        End Property
        
        Public Event View_ListMatch_ListOdds1RowChanging As View_ListMatch_ListOdds1RowChangeEventHandler
        
        Public Event View_ListMatch_ListOdds1RowChanged As View_ListMatch_ListOdds1RowChangeEventHandler
        
        Public Event View_ListMatch_ListOdds1RowDeleting As View_ListMatch_ListOdds1RowChangeEventHandler
        
        Public Event View_ListMatch_ListOdds1RowDeleted As View_ListMatch_ListOdds1RowChangeEventHandler
        
    End Class
    
End Class
