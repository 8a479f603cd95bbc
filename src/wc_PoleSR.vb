''' <summary>
''' Table of text cells addressed as (column, row), both 0-based. InitSR sets the column count,
''' AddSR appends one empty row at the end, so the new row is CountSR - 1. Every cell name below
''' (Item, Value, SR_A, Hodnota ...) reads and writes the same store.
''' </summary>
Public Class wc_PoleSR
    Private inPocSlo As Integer
    Private inPrirustek As Integer
    Private loPocRad As Long
    Private lsRadky As New List(Of String())

    ''' <summary>
    ''' Sets the column count and drops all rows. inPocRadku rows are held ready (a row there reads
    ''' "" before AddSR reaches it, as the start reads rows 0 and 1 of wcTabIndTxt); when AddSR
    ''' runs past them, inPrirustekRad more are made.
    ''' </summary>
    Public Sub InitSR(ByVal inPocSloupcu As Integer, ByVal inPocRadku As Integer, ByVal inPrirustekRad As Integer)
        inPocSlo = inPocSloupcu
        inPrirustek = inPrirustekRad
        loPocRad = 0
        lsRadky = New List(Of String())
        SubPridejRadky(inPocRadku)
    End Sub

    Private Sub SubPridejRadky(ByVal inPoc As Integer)
        For inRad As Integer = 1 To inPoc
            Dim arRadek(inPocSlo - 1) As String
            For inSlo As Integer = 0 To inPocSlo - 1 : arRadek(inSlo) = "" : Next
            lsRadky.Add(arRadek)
        Next
    End Sub

    ''' <summary>Appends one row at the end (row CountSR - 1) with every cell "".</summary>
    Public Sub AddSR()
        If loPocRad >= lsRadky.Count Then SubPridejRadky(Math.Max(inPrirustek, 1))
        For inSlo As Integer = 0 To inPocSlo - 1 : lsRadky(CInt(loPocRad))(inSlo) = "" : Next
        loPocRad += 1
    End Sub

    Public ReadOnly Property CountSR() As Long
        Get
            Return loPocRad
        End Get
    End Property

    ''' <summary>Drops all rows and keeps the columns.</summary>
    Public Sub EmptySR()
        loPocRad = 0
    End Sub

    ''' <summary>Drops all rows and the columns; InitSR starts the table again.</summary>
    Public Sub EraseSR()
        lsRadky = New List(Of String())
        loPocRad = 0
        inPocSlo = 0
    End Sub

    ''' <summary>
    ''' Removes row loRad; the later rows move up by one. The only caller passes True for
    ''' boPosunRadky.
    ''' </summary>
    Public Sub RemoveSR(ByVal loRad As Long, ByVal boPosunRadky As Boolean)
        lsRadky.RemoveAt(CInt(loRad))
        loPocRad -= 1
    End Sub

    ''' <summary>First row whose column inSlo holds the text stHledat, or -1.</summary>
    Public Function FindSR(ByVal inSlo As Integer, ByVal stHledat As String) As Long
        For inRad As Integer = 0 To CInt(loPocRad) - 1
            If lsRadky(inRad)(inSlo) = stHledat Then Return inRad
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Sorts rows loOd to loDo (a negative loDo is the last row) by the text of column inSlo,
    ''' ascending and binary; rows with equal keys keep their order.
    ''' </summary>
    Public Sub SortSR(ByVal inSlo As Integer, Optional ByVal loOd As Long = 0, Optional ByVal loDo As Long = -999)
        If loDo < 0 Then loDo = loPocRad - 1
        SubTridSR(loOd, loDo, inSlo)
    End Sub

    ''' <summary>
    ''' Sorts all rows by column inKlic1, then by column inKlic2. A negative key sorts its column
    ''' descending; a key past the last column (e.g. 256) is no key.
    ''' </summary>
    Public Sub SortVicSlSR(ByVal inKlic1 As Integer, ByVal inKlic2 As Integer)
        SubTridSR(0, loPocRad - 1, inKlic1, inKlic2)
    End Sub

    Private Sub SubTridSR(ByVal loOd As Long, ByVal loDo As Long, ByVal ParamArray arKlice() As Integer)
        If loDo <= loOd Then Exit Sub
        Dim inPoc As Integer = CInt(loDo - loOd + 1)
        Dim arTrid As String()() = lsRadky.GetRange(CInt(loOd), inPoc).OrderBy(Function(ar) ar, _
                Comparer(Of String()).Create(Function(arA, arB) FceSrovnejRadky(arA, arB, arKlice))).ToArray()
        lsRadky.RemoveRange(CInt(loOd), inPoc)
        lsRadky.InsertRange(CInt(loOd), arTrid)
    End Sub

    Private Function FceSrovnejRadky(ByVal arA() As String, ByVal arB() As String, ByVal arKlice() As Integer) As Integer
        For Each inKlic As Integer In arKlice
            Dim inSlo As Integer = Math.Abs(inKlic)
            If inSlo < inPocSlo Then
                Dim inVysl As Integer = String.CompareOrdinal(arA(inSlo), arB(inSlo))
                If inVysl <> 0 Then Return If(inKlic < 0, -inVysl, inVysl)
            End If
        Next
        Return 0
    End Function

    ''' <summary>The cell (inSlo, loRad); Nothing is stored as "".</summary>
    Default Public Property Item(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return lsRadky(CInt(loRad))(inSlo)
        End Get
        Set(ByVal vNewValue As String)
            lsRadky(CInt(loRad))(inSlo) = If(vNewValue, "")
        End Set
    End Property

    ' The other names the callers use for the same cell.
    Public Property Value(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property SR_A(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property Cells(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property Arr(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property t(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property It(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property SUffic_PR(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property Cell(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property Hodnota(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property s(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property Sa(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property POL(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property TextMatrix(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property SR(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property CellVal(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property strSR(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property CellSR(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property rPOLE(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property ArrSR(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
    Public Property Sl_bySlovA_Val(ByVal inSlo As Integer, ByVal loRad As Long) As String
        Get
            Return Item(inSlo, loRad)
        End Get
        Set(ByVal vNewValue As String)
            Item(inSlo, loRad) = vNewValue
        End Set
    End Property
End Class
