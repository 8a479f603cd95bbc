Partial Public Class ZalteVikSQLiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BetCombinDataTable
        Inherits Global.System.Data.TypedTableBase(Of BetCombinRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reVkladCelkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreVkladCelk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reKoefMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreKoefMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reKoefMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreKoefMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stSaKa5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstSaKa5A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inTypKurNumZaklAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninTypKurNumZaklA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inTypKurNumAktAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninTypKurNumAktA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stBacLay3AktAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstBacLay3AktA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reOddTickAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreOddTickA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbAmountCurTickAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbAmountCurTickA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property byCheckUpDoAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbyCheckUpDoA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stCodeCurTickAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstCodeCurTickA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbVsazVTOAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbVsazVTOA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbPrAfVTOAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbPrAfVTOA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stVyhT_VTOAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstVyhT_VTOA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stVyhO_VTOAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstVyhO_VTOA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stCodeCurVTOAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstCodeCurVTOA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stSaKa5BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstSaKa5B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inTypKurNumZaklBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninTypKurNumZaklB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inTypKurNumAktBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninTypKurNumAktB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stBacLay3AktBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstBacLay3AktB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reOddTickBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreOddTickB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbAmountCurTickBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbAmountCurTickB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property byCheckUpDoBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbyCheckUpDoB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stCodeCurTickBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstCodeCurTickB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbVsazVTOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbVsazVTOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbPrAfVTOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbPrAfVTOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stVyhT_VTOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstVyhT_VTOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stVyhO_VTOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstVyhO_VTOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stCodeCurVTOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstCodeCurVTOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stSaKa5CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstSaKa5C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inTypKurNumZaklCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninTypKurNumZaklC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inTypKurNumAktCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninTypKurNumAktC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stBacLay3AktCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstBacLay3AktC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reOddTickCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreOddTickC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbAmountCurTickCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbAmountCurTickC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property byCheckUpDoCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbyCheckUpDoC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stCodeCurTickCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstCodeCurTickC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbVsazVTOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbVsazVTOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbPrAfVTOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbPrAfVTOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stVyhT_VTOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstVyhT_VTOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stVyhO_VTOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstVyhO_VTOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stCodeCurVTOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstCodeCurVTOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stSaKa5DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstSaKa5D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inTypKurNumZaklDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninTypKurNumZaklD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inTypKurNumAktDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninTypKurNumAktD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stBacLay3AktDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstBacLay3AktD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reOddTickDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreOddTickD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbAmountCurTickDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbAmountCurTickD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property byCheckUpDoDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbyCheckUpDoD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stCodeCurTickDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstCodeCurTickD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbVsazVTODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbVsazVTOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbPrAfVTODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbPrAfVTOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stVyhT_VTODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstVyhT_VTOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stVyhO_VTODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstVyhO_VTOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stCodeCurVTODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstCodeCurVTOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idAutMatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidAutMatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inTipVyhratJenVklad_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columninTipVyhratJenVklad_03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stLeague50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstLeague50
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BetCombinRow
            Get
                Return CType(Me.Rows(index),BetCombinRow)
            End Get
        End Property
        
        Public Event BetCombinRowChanging As BetCombinRowChangeEventHandler
        
        Public Event BetCombinRowChanged As BetCombinRowChangeEventHandler
        
        Public Event BetCombinRowDeleting As BetCombinRowChangeEventHandler
        
        Public Event BetCombinRowDeleted As BetCombinRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBetCombinRow(ByVal row As BetCombinRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBetCombinRow( _
                    ByVal idAut_ListMatch As Long,  _
                    ByVal daMatchStart As Date,  _
                    ByVal stMatchDescr As String,  _
                    ByVal stMatchDescr3 As String,  _
                    ByVal reKoefSum As Single,  _
                    ByVal reVkladCelk As Single,  _
                    ByVal reKoefMax As Single,  _
                    ByVal reKoefMin As Single,  _
                    ByVal stSaKa5A As String,  _
                    ByVal inTypKurNumZaklA As Long,  _
                    ByVal inTypKurNumAktA As Long,  _
                    ByVal stBacLay3AktA As String,  _
                    ByVal reOddTickA As Single,  _
                    ByVal dbAmountCurTickA As Single,  _
                    ByVal byCheckUpDoA As Long,  _
                    ByVal stCodeCurTickA As String,  _
                    ByVal dbVsazVTOA As Single,  _
                    ByVal dbPrAfVTOA As Single,  _
                    ByVal stVyhT_VTOA As String,  _
                    ByVal stVyhO_VTOA As String,  _
                    ByVal stCodeCurVTOA As String,  _
                    ByVal stSaKa5B As String,  _
                    ByVal inTypKurNumZaklB As Long,  _
                    ByVal inTypKurNumAktB As Long,  _
                    ByVal stBacLay3AktB As String,  _
                    ByVal reOddTickB As Single,  _
                    ByVal dbAmountCurTickB As Single,  _
                    ByVal byCheckUpDoB As Long,  _
                    ByVal stCodeCurTickB As String,  _
                    ByVal dbVsazVTOB As Single,  _
                    ByVal dbPrAfVTOB As Single,  _
                    ByVal stVyhT_VTOB As String,  _
                    ByVal stVyhO_VTOB As String,  _
                    ByVal stCodeCurVTOB As String,  _
                    ByVal stSaKa5C As String,  _
                    ByVal inTypKurNumZaklC As Long,  _
                    ByVal inTypKurNumAktC As Long,  _
                    ByVal stBacLay3AktC As String,  _
                    ByVal reOddTickC As Single,  _
                    ByVal dbAmountCurTickC As Single,  _
                    ByVal byCheckUpDoC As Long,  _
                    ByVal stCodeCurTickC As String,  _
                    ByVal dbVsazVTOC As Single,  _
                    ByVal dbPrAfVTOC As Single,  _
                    ByVal stVyhT_VTOC As String,  _
                    ByVal stVyhO_VTOC As String,  _
                    ByVal stCodeCurVTOC As String,  _
                    ByVal stSaKa5D As String,  _
                    ByVal inTypKurNumZaklD As Long,  _
                    ByVal inTypKurNumAktD As Long,  _
                    ByVal stBacLay3AktD As String,  _
                    ByVal reOddTickD As Single,  _
                    ByVal dbAmountCurTickD As Single,  _
                    ByVal byCheckUpDoD As Long,  _
                    ByVal stCodeCurTickD As String,  _
                    ByVal dbVsazVTOD As Single,  _
                    ByVal dbPrAfVTOD As Single,  _
                    ByVal stVyhT_VTOD As String,  _
                    ByVal stVyhO_VTOD As String,  _
                    ByVal stCodeCurVTOD As String,  _
                    ByVal idAutMatch As Long,  _
                    ByVal inTipVyhratJenVklad_03 As Long,  _
                    ByVal stLeague50 As String) As BetCombinRow
            Dim rowBetCombinRow As BetCombinRow = CType(Me.NewRow,BetCombinRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idAut_ListMatch, daMatchStart, stMatchDescr, stMatchDescr3, reKoefSum, reVkladCelk, reKoefMax, reKoefMin, stSaKa5A, inTypKurNumZaklA, inTypKurNumAktA, stBacLay3AktA, reOddTickA, dbAmountCurTickA, byCheckUpDoA, stCodeCurTickA, dbVsazVTOA, dbPrAfVTOA, stVyhT_VTOA, stVyhO_VTOA, stCodeCurVTOA, stSaKa5B, inTypKurNumZaklB, inTypKurNumAktB, stBacLay3AktB, reOddTickB, dbAmountCurTickB, byCheckUpDoB, stCodeCurTickB, dbVsazVTOB, dbPrAfVTOB, stVyhT_VTOB, stVyhO_VTOB, stCodeCurVTOB, stSaKa5C, inTypKurNumZaklC, inTypKurNumAktC, stBacLay3AktC, reOddTickC, dbAmountCurTickC, byCheckUpDoC, stCodeCurTickC, dbVsazVTOC, dbPrAfVTOC, stVyhT_VTOC, stVyhO_VTOC, stCodeCurVTOC, stSaKa5D, inTypKurNumZaklD, inTypKurNumAktD, stBacLay3AktD, reOddTickD, dbAmountCurTickD, byCheckUpDoD, stCodeCurTickD, dbVsazVTOD, dbPrAfVTOD, stVyhT_VTOD, stVyhO_VTOD, stCodeCurVTOD, idAutMatch, inTipVyhratJenVklad_03, stLeague50}
            rowBetCombinRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBetCombinRow)
            Return rowBetCombinRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidAut(ByVal idAut As Long) As BetCombinRow
            Return CType(Me.Rows.Find(New Object() {idAut}),BetCombinRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BetCombinDataTable = CType(MyBase.Clone,BetCombinDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BetCombinDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidAut = MyBase.Columns("idAut")
            Me.columnidAut_ListMatch = MyBase.Columns("idAut_ListMatch")
            Me.columndaMatchStart = MyBase.Columns("daMatchStart")
            Me.columnstMatchDescr = MyBase.Columns("stMatchDescr")
            Me.columnstMatchDescr3 = MyBase.Columns("stMatchDescr3")
            Me.columnreKoefSum = MyBase.Columns("reKoefSum")
            Me.columnreVkladCelk = MyBase.Columns("reVkladCelk")
            Me.columnreKoefMax = MyBase.Columns("reKoefMax")
            Me.columnreKoefMin = MyBase.Columns("reKoefMin")
            Me.columnstSaKa5A = MyBase.Columns("stSaKa5A")
            Me.columninTypKurNumZaklA = MyBase.Columns("inTypKurNumZaklA")
            Me.columninTypKurNumAktA = MyBase.Columns("inTypKurNumAktA")
            Me.columnstBacLay3AktA = MyBase.Columns("stBacLay3AktA")
            Me.columnreOddTickA = MyBase.Columns("reOddTickA")
            Me.columndbAmountCurTickA = MyBase.Columns("dbAmountCurTickA")
            Me.columnbyCheckUpDoA = MyBase.Columns("byCheckUpDoA")
            Me.columnstCodeCurTickA = MyBase.Columns("stCodeCurTickA")
            Me.columndbVsazVTOA = MyBase.Columns("dbVsazVTOA")
            Me.columndbPrAfVTOA = MyBase.Columns("dbPrAfVTOA")
            Me.columnstVyhT_VTOA = MyBase.Columns("stVyhT_VTOA")
            Me.columnstVyhO_VTOA = MyBase.Columns("stVyhO_VTOA")
            Me.columnstCodeCurVTOA = MyBase.Columns("stCodeCurVTOA")
            Me.columnstSaKa5B = MyBase.Columns("stSaKa5B")
            Me.columninTypKurNumZaklB = MyBase.Columns("inTypKurNumZaklB")
            Me.columninTypKurNumAktB = MyBase.Columns("inTypKurNumAktB")
            Me.columnstBacLay3AktB = MyBase.Columns("stBacLay3AktB")
            Me.columnreOddTickB = MyBase.Columns("reOddTickB")
            Me.columndbAmountCurTickB = MyBase.Columns("dbAmountCurTickB")
            Me.columnbyCheckUpDoB = MyBase.Columns("byCheckUpDoB")
            Me.columnstCodeCurTickB = MyBase.Columns("stCodeCurTickB")
            Me.columndbVsazVTOB = MyBase.Columns("dbVsazVTOB")
            Me.columndbPrAfVTOB = MyBase.Columns("dbPrAfVTOB")
            Me.columnstVyhT_VTOB = MyBase.Columns("stVyhT_VTOB")
            Me.columnstVyhO_VTOB = MyBase.Columns("stVyhO_VTOB")
            Me.columnstCodeCurVTOB = MyBase.Columns("stCodeCurVTOB")
            Me.columnstSaKa5C = MyBase.Columns("stSaKa5C")
            Me.columninTypKurNumZaklC = MyBase.Columns("inTypKurNumZaklC")
            Me.columninTypKurNumAktC = MyBase.Columns("inTypKurNumAktC")
            Me.columnstBacLay3AktC = MyBase.Columns("stBacLay3AktC")
            Me.columnreOddTickC = MyBase.Columns("reOddTickC")
            Me.columndbAmountCurTickC = MyBase.Columns("dbAmountCurTickC")
            Me.columnbyCheckUpDoC = MyBase.Columns("byCheckUpDoC")
            Me.columnstCodeCurTickC = MyBase.Columns("stCodeCurTickC")
            Me.columndbVsazVTOC = MyBase.Columns("dbVsazVTOC")
            Me.columndbPrAfVTOC = MyBase.Columns("dbPrAfVTOC")
            Me.columnstVyhT_VTOC = MyBase.Columns("stVyhT_VTOC")
            Me.columnstVyhO_VTOC = MyBase.Columns("stVyhO_VTOC")
            Me.columnstCodeCurVTOC = MyBase.Columns("stCodeCurVTOC")
            Me.columnstSaKa5D = MyBase.Columns("stSaKa5D")
            Me.columninTypKurNumZaklD = MyBase.Columns("inTypKurNumZaklD")
            Me.columninTypKurNumAktD = MyBase.Columns("inTypKurNumAktD")
            Me.columnstBacLay3AktD = MyBase.Columns("stBacLay3AktD")
            Me.columnreOddTickD = MyBase.Columns("reOddTickD")
            Me.columndbAmountCurTickD = MyBase.Columns("dbAmountCurTickD")
            Me.columnbyCheckUpDoD = MyBase.Columns("byCheckUpDoD")
            Me.columnstCodeCurTickD = MyBase.Columns("stCodeCurTickD")
            Me.columndbVsazVTOD = MyBase.Columns("dbVsazVTOD")
            Me.columndbPrAfVTOD = MyBase.Columns("dbPrAfVTOD")
            Me.columnstVyhT_VTOD = MyBase.Columns("stVyhT_VTOD")
            Me.columnstVyhO_VTOD = MyBase.Columns("stVyhO_VTOD")
            Me.columnstCodeCurVTOD = MyBase.Columns("stCodeCurVTOD")
            Me.columnidAutMatch = MyBase.Columns("idAutMatch")
            Me.columninTipVyhratJenVklad_03 = MyBase.Columns("inTipVyhratJenVklad_03")
            Me.columnstLeague50 = MyBase.Columns("stLeague50")
        End Sub
        
    End Class
    
End Class
