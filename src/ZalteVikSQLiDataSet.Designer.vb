Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ZalteVikSQLiDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Private table_Ver As _VerDataTable
    
    Private tableCurr As CurrDataTable
    
    Private tableBook As BookDataTable
    
    Private tableExch As ExchDataTable
    
    Private tableView_ListMatch_OddsExch1 As View_ListMatch_OddsExch1DataTable
    
    Private tableListMatch As ListMatchDataTable
    
    Private tableKombTypSaz As KombTypSazDataTable
    
    Private table_WorHan1 As _WorHan1DataTable
    
    Private table_WorKon0 As _WorKon0DataTable
    
    Private table_WorSco2 As _WorSco2DataTable
    
    Private tableListOdds As ListOddsDataTable
    
    Private tableOddsExch As OddsExchDataTable
    
    Private tableBookExchOther As BookExchOtherDataTable
    
    Private tableView_ListMatch_ListOdds1 As View_ListMatch_ListOdds1DataTable
    
    Private tableBetCombin As BetCombinDataTable
    
    Private tableSureBetsA As SureBetsADataTable
    
    Private tableSureBetsB As SureBetsBDataTable
    
    Private table_WorGoa3 As _WorGoa3DataTable
    
    Private tableSureBetsAbook As SureBetsAbookDataTable
    
    Private tableSureBetsBbook As SureBetsBbookDataTable
    
    Private tableSureBetsC As SureBetsCDataTable
    
    Private tableSureBetsD As SureBetsDDataTable
    
    Private tableValuBets1Book As ValuBets1BookDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If Not (ds.Tables("_Ver") Is Nothing) Then
                MyBase.Tables.Add(New _VerDataTable(ds.Tables("_Ver")))
            End If
            If Not (ds.Tables("Curr") Is Nothing) Then
                MyBase.Tables.Add(New CurrDataTable(ds.Tables("Curr")))
            End If
            If Not (ds.Tables("Book") Is Nothing) Then
                MyBase.Tables.Add(New BookDataTable(ds.Tables("Book")))
            End If
            If Not (ds.Tables("Exch") Is Nothing) Then
                MyBase.Tables.Add(New ExchDataTable(ds.Tables("Exch")))
            End If
            If Not (ds.Tables("View_ListMatch_OddsExch1") Is Nothing) Then
                MyBase.Tables.Add(New View_ListMatch_OddsExch1DataTable(ds.Tables("View_ListMatch_OddsExch1")))
            End If
            If Not (ds.Tables("ListMatch") Is Nothing) Then
                MyBase.Tables.Add(New ListMatchDataTable(ds.Tables("ListMatch")))
            End If
            If Not (ds.Tables("KombTypSaz") Is Nothing) Then
                MyBase.Tables.Add(New KombTypSazDataTable(ds.Tables("KombTypSaz")))
            End If
            If Not (ds.Tables("_WorHan1") Is Nothing) Then
                MyBase.Tables.Add(New _WorHan1DataTable(ds.Tables("_WorHan1")))
            End If
            If Not (ds.Tables("_WorKon0") Is Nothing) Then
                MyBase.Tables.Add(New _WorKon0DataTable(ds.Tables("_WorKon0")))
            End If
            If Not (ds.Tables("_WorSco2") Is Nothing) Then
                MyBase.Tables.Add(New _WorSco2DataTable(ds.Tables("_WorSco2")))
            End If
            If Not (ds.Tables("ListOdds") Is Nothing) Then
                MyBase.Tables.Add(New ListOddsDataTable(ds.Tables("ListOdds")))
            End If
            If Not (ds.Tables("OddsExch") Is Nothing) Then
                MyBase.Tables.Add(New OddsExchDataTable(ds.Tables("OddsExch")))
            End If
            If Not (ds.Tables("BookExchOther") Is Nothing) Then
                MyBase.Tables.Add(New BookExchOtherDataTable(ds.Tables("BookExchOther")))
            End If
            If Not (ds.Tables("View_ListMatch_ListOdds1") Is Nothing) Then
                MyBase.Tables.Add(New View_ListMatch_ListOdds1DataTable(ds.Tables("View_ListMatch_ListOdds1")))
            End If
            If Not (ds.Tables("BetCombin") Is Nothing) Then
                MyBase.Tables.Add(New BetCombinDataTable(ds.Tables("BetCombin")))
            End If
            If Not (ds.Tables("SureBetsA") Is Nothing) Then
                MyBase.Tables.Add(New SureBetsADataTable(ds.Tables("SureBetsA")))
            End If
            If Not (ds.Tables("SureBetsB") Is Nothing) Then
                MyBase.Tables.Add(New SureBetsBDataTable(ds.Tables("SureBetsB")))
            End If
            If Not (ds.Tables("_WorGoa3") Is Nothing) Then
                MyBase.Tables.Add(New _WorGoa3DataTable(ds.Tables("_WorGoa3")))
            End If
            If Not (ds.Tables("SureBetsAbook") Is Nothing) Then
                MyBase.Tables.Add(New SureBetsAbookDataTable(ds.Tables("SureBetsAbook")))
            End If
            If Not (ds.Tables("SureBetsBbook") Is Nothing) Then
                MyBase.Tables.Add(New SureBetsBbookDataTable(ds.Tables("SureBetsBbook")))
            End If
            If Not (ds.Tables("SureBetsC") Is Nothing) Then
                MyBase.Tables.Add(New SureBetsCDataTable(ds.Tables("SureBetsC")))
            End If
            If Not (ds.Tables("SureBetsD") Is Nothing) Then
                MyBase.Tables.Add(New SureBetsDDataTable(ds.Tables("SureBetsD")))
            End If
            If Not (ds.Tables("ValuBets1Book") Is Nothing) Then
                MyBase.Tables.Add(New ValuBets1BookDataTable(ds.Tables("ValuBets1Book")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Ver() As _VerDataTable
        Get
            Return Me.table_Ver
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Curr() As CurrDataTable
        Get
            Return Me.tableCurr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Book() As BookDataTable
        Get
            Return Me.tableBook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Exch() As ExchDataTable
        Get
            Return Me.tableExch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_ListMatch_OddsExch1() As View_ListMatch_OddsExch1DataTable
        Get
            Return Me.tableView_ListMatch_OddsExch1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ListMatch() As ListMatchDataTable
        Get
            Return Me.tableListMatch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KombTypSaz() As KombTypSazDataTable
        Get
            Return Me.tableKombTypSaz
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _WorHan1() As _WorHan1DataTable
        Get
            Return Me.table_WorHan1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _WorKon0() As _WorKon0DataTable
        Get
            Return Me.table_WorKon0
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _WorSco2() As _WorSco2DataTable
        Get
            Return Me.table_WorSco2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ListOdds() As ListOddsDataTable
        Get
            Return Me.tableListOdds
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OddsExch() As OddsExchDataTable
        Get
            Return Me.tableOddsExch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BookExchOther() As BookExchOtherDataTable
        Get
            Return Me.tableBookExchOther
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_ListMatch_ListOdds1() As View_ListMatch_ListOdds1DataTable
        Get
            Return Me.tableView_ListMatch_ListOdds1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BetCombin() As BetCombinDataTable
        Get
            Return Me.tableBetCombin
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SureBetsA() As SureBetsADataTable
        Get
            Return Me.tableSureBetsA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SureBetsB() As SureBetsBDataTable
        Get
            Return Me.tableSureBetsB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _WorGoa3() As _WorGoa3DataTable
        Get
            Return Me.table_WorGoa3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SureBetsAbook() As SureBetsAbookDataTable
        Get
            Return Me.tableSureBetsAbook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SureBetsBbook() As SureBetsBbookDataTable
        Get
            Return Me.tableSureBetsBbook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SureBetsC() As SureBetsCDataTable
        Get
            Return Me.tableSureBetsC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SureBetsD() As SureBetsDDataTable
        Get
            Return Me.tableSureBetsD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ValuBets1Book() As ValuBets1BookDataTable
        Get
            Return Me.tableValuBets1Book
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ZalteVikSQLiDataSet = CType(MyBase.Clone,ZalteVikSQLiDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If Not (ds.Tables("_Ver") Is Nothing) Then
                MyBase.Tables.Add(New _VerDataTable(ds.Tables("_Ver")))
            End If
            If Not (ds.Tables("Curr") Is Nothing) Then
                MyBase.Tables.Add(New CurrDataTable(ds.Tables("Curr")))
            End If
            If Not (ds.Tables("Book") Is Nothing) Then
                MyBase.Tables.Add(New BookDataTable(ds.Tables("Book")))
            End If
            If Not (ds.Tables("Exch") Is Nothing) Then
                MyBase.Tables.Add(New ExchDataTable(ds.Tables("Exch")))
            End If
            If Not (ds.Tables("View_ListMatch_OddsExch1") Is Nothing) Then
                MyBase.Tables.Add(New View_ListMatch_OddsExch1DataTable(ds.Tables("View_ListMatch_OddsExch1")))
            End If
            If Not (ds.Tables("ListMatch") Is Nothing) Then
                MyBase.Tables.Add(New ListMatchDataTable(ds.Tables("ListMatch")))
            End If
            If Not (ds.Tables("KombTypSaz") Is Nothing) Then
                MyBase.Tables.Add(New KombTypSazDataTable(ds.Tables("KombTypSaz")))
            End If
            If Not (ds.Tables("_WorHan1") Is Nothing) Then
                MyBase.Tables.Add(New _WorHan1DataTable(ds.Tables("_WorHan1")))
            End If
            If Not (ds.Tables("_WorKon0") Is Nothing) Then
                MyBase.Tables.Add(New _WorKon0DataTable(ds.Tables("_WorKon0")))
            End If
            If Not (ds.Tables("_WorSco2") Is Nothing) Then
                MyBase.Tables.Add(New _WorSco2DataTable(ds.Tables("_WorSco2")))
            End If
            If Not (ds.Tables("ListOdds") Is Nothing) Then
                MyBase.Tables.Add(New ListOddsDataTable(ds.Tables("ListOdds")))
            End If
            If Not (ds.Tables("OddsExch") Is Nothing) Then
                MyBase.Tables.Add(New OddsExchDataTable(ds.Tables("OddsExch")))
            End If
            If Not (ds.Tables("BookExchOther") Is Nothing) Then
                MyBase.Tables.Add(New BookExchOtherDataTable(ds.Tables("BookExchOther")))
            End If
            If Not (ds.Tables("View_ListMatch_ListOdds1") Is Nothing) Then
                MyBase.Tables.Add(New View_ListMatch_ListOdds1DataTable(ds.Tables("View_ListMatch_ListOdds1")))
            End If
            If Not (ds.Tables("BetCombin") Is Nothing) Then
                MyBase.Tables.Add(New BetCombinDataTable(ds.Tables("BetCombin")))
            End If
            If Not (ds.Tables("SureBetsA") Is Nothing) Then
                MyBase.Tables.Add(New SureBetsADataTable(ds.Tables("SureBetsA")))
            End If
            If Not (ds.Tables("SureBetsB") Is Nothing) Then
                MyBase.Tables.Add(New SureBetsBDataTable(ds.Tables("SureBetsB")))
            End If
            If Not (ds.Tables("_WorGoa3") Is Nothing) Then
                MyBase.Tables.Add(New _WorGoa3DataTable(ds.Tables("_WorGoa3")))
            End If
            If Not (ds.Tables("SureBetsAbook") Is Nothing) Then
                MyBase.Tables.Add(New SureBetsAbookDataTable(ds.Tables("SureBetsAbook")))
            End If
            If Not (ds.Tables("SureBetsBbook") Is Nothing) Then
                MyBase.Tables.Add(New SureBetsBbookDataTable(ds.Tables("SureBetsBbook")))
            End If
            If Not (ds.Tables("SureBetsC") Is Nothing) Then
                MyBase.Tables.Add(New SureBetsCDataTable(ds.Tables("SureBetsC")))
            End If
            If Not (ds.Tables("SureBetsD") Is Nothing) Then
                MyBase.Tables.Add(New SureBetsDDataTable(ds.Tables("SureBetsD")))
            End If
            If Not (ds.Tables("ValuBets1Book") Is Nothing) Then
                MyBase.Tables.Add(New ValuBets1BookDataTable(ds.Tables("ValuBets1Book")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.table_Ver = CType(MyBase.Tables("_Ver"),_VerDataTable)
        If (initTable = true) Then
            If Not (Me.table_Ver Is Nothing) Then
                Me.table_Ver.InitVars
            End If
        End If
        Me.tableCurr = CType(MyBase.Tables("Curr"),CurrDataTable)
        If (initTable = true) Then
            If Not (Me.tableCurr Is Nothing) Then
                Me.tableCurr.InitVars
            End If
        End If
        Me.tableBook = CType(MyBase.Tables("Book"),BookDataTable)
        If (initTable = true) Then
            If Not (Me.tableBook Is Nothing) Then
                Me.tableBook.InitVars
            End If
        End If
        Me.tableExch = CType(MyBase.Tables("Exch"),ExchDataTable)
        If (initTable = true) Then
            If Not (Me.tableExch Is Nothing) Then
                Me.tableExch.InitVars
            End If
        End If
        Me.tableView_ListMatch_OddsExch1 = CType(MyBase.Tables("View_ListMatch_OddsExch1"),View_ListMatch_OddsExch1DataTable)
        If (initTable = true) Then
            If Not (Me.tableView_ListMatch_OddsExch1 Is Nothing) Then
                Me.tableView_ListMatch_OddsExch1.InitVars
            End If
        End If
        Me.tableListMatch = CType(MyBase.Tables("ListMatch"),ListMatchDataTable)
        If (initTable = true) Then
            If Not (Me.tableListMatch Is Nothing) Then
                Me.tableListMatch.InitVars
            End If
        End If
        Me.tableKombTypSaz = CType(MyBase.Tables("KombTypSaz"),KombTypSazDataTable)
        If (initTable = true) Then
            If Not (Me.tableKombTypSaz Is Nothing) Then
                Me.tableKombTypSaz.InitVars
            End If
        End If
        Me.table_WorHan1 = CType(MyBase.Tables("_WorHan1"),_WorHan1DataTable)
        If (initTable = true) Then
            If Not (Me.table_WorHan1 Is Nothing) Then
                Me.table_WorHan1.InitVars
            End If
        End If
        Me.table_WorKon0 = CType(MyBase.Tables("_WorKon0"),_WorKon0DataTable)
        If (initTable = true) Then
            If Not (Me.table_WorKon0 Is Nothing) Then
                Me.table_WorKon0.InitVars
            End If
        End If
        Me.table_WorSco2 = CType(MyBase.Tables("_WorSco2"),_WorSco2DataTable)
        If (initTable = true) Then
            If Not (Me.table_WorSco2 Is Nothing) Then
                Me.table_WorSco2.InitVars
            End If
        End If
        Me.tableListOdds = CType(MyBase.Tables("ListOdds"),ListOddsDataTable)
        If (initTable = true) Then
            If Not (Me.tableListOdds Is Nothing) Then
                Me.tableListOdds.InitVars
            End If
        End If
        Me.tableOddsExch = CType(MyBase.Tables("OddsExch"),OddsExchDataTable)
        If (initTable = true) Then
            If Not (Me.tableOddsExch Is Nothing) Then
                Me.tableOddsExch.InitVars
            End If
        End If
        Me.tableBookExchOther = CType(MyBase.Tables("BookExchOther"),BookExchOtherDataTable)
        If (initTable = true) Then
            If Not (Me.tableBookExchOther Is Nothing) Then
                Me.tableBookExchOther.InitVars
            End If
        End If
        Me.tableView_ListMatch_ListOdds1 = CType(MyBase.Tables("View_ListMatch_ListOdds1"),View_ListMatch_ListOdds1DataTable)
        If (initTable = true) Then
            If Not (Me.tableView_ListMatch_ListOdds1 Is Nothing) Then
                Me.tableView_ListMatch_ListOdds1.InitVars
            End If
        End If
        Me.tableBetCombin = CType(MyBase.Tables("BetCombin"),BetCombinDataTable)
        If (initTable = true) Then
            If Not (Me.tableBetCombin Is Nothing) Then
                Me.tableBetCombin.InitVars
            End If
        End If
        Me.tableSureBetsA = CType(MyBase.Tables("SureBetsA"),SureBetsADataTable)
        If (initTable = true) Then
            If Not (Me.tableSureBetsA Is Nothing) Then
                Me.tableSureBetsA.InitVars
            End If
        End If
        Me.tableSureBetsB = CType(MyBase.Tables("SureBetsB"),SureBetsBDataTable)
        If (initTable = true) Then
            If Not (Me.tableSureBetsB Is Nothing) Then
                Me.tableSureBetsB.InitVars
            End If
        End If
        Me.table_WorGoa3 = CType(MyBase.Tables("_WorGoa3"),_WorGoa3DataTable)
        If (initTable = true) Then
            If Not (Me.table_WorGoa3 Is Nothing) Then
                Me.table_WorGoa3.InitVars
            End If
        End If
        Me.tableSureBetsAbook = CType(MyBase.Tables("SureBetsAbook"),SureBetsAbookDataTable)
        If (initTable = true) Then
            If Not (Me.tableSureBetsAbook Is Nothing) Then
                Me.tableSureBetsAbook.InitVars
            End If
        End If
        Me.tableSureBetsBbook = CType(MyBase.Tables("SureBetsBbook"),SureBetsBbookDataTable)
        If (initTable = true) Then
            If Not (Me.tableSureBetsBbook Is Nothing) Then
                Me.tableSureBetsBbook.InitVars
            End If
        End If
        Me.tableSureBetsC = CType(MyBase.Tables("SureBetsC"),SureBetsCDataTable)
        If (initTable = true) Then
            If Not (Me.tableSureBetsC Is Nothing) Then
                Me.tableSureBetsC.InitVars
            End If
        End If
        Me.tableSureBetsD = CType(MyBase.Tables("SureBetsD"),SureBetsDDataTable)
        If (initTable = true) Then
            If Not (Me.tableSureBetsD Is Nothing) Then
                Me.tableSureBetsD.InitVars
            End If
        End If
        Me.tableValuBets1Book = CType(MyBase.Tables("ValuBets1Book"),ValuBets1BookDataTable)
        If (initTable = true) Then
            If Not (Me.tableValuBets1Book Is Nothing) Then
                Me.tableValuBets1Book.InitVars
            End If
        End If
    End Sub
    
End Class
