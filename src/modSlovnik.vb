Imports ZalteVik.modZapisDoAScribeFile
Imports ZalteVik.modProgressBar

''' <summary>
''' Builds a module-wide glossary table, wcSlovnikBase, that SubCreateFillSlovnikBase recreates from
''' scratch and fills with hard-coded entries numbered 1 to 190, one after another in id order. Each
''' entry starts with a call to FceDalRadSlovnikBase, which appends a row, converts the textual id
''' and priority to numbers, stores the group string and returns the new row's index. The caller
''' then writes three language texts and their three key columns into that same row, addressing
''' every cell by a column constant. The column constants also give the count passed to InitSR, so
''' they and the count must change together. The shared field loRad carries the index from the
''' helper to its return value, and wcSlovnikBase stays Nothing until the fill has run, so the fill
''' must come before any read of the table.
''' </summary>
Module modSlovnik
    ''' <summary>
    ''' Shared glossary table, Nothing until SubCreateFillSlovnikBase runs. Each run assigns a
    ''' brand-new instance, so a reference that other code copied before a rerun keeps pointing at
    ''' the old table and its old rows, while the module field points at the new one.
    ''' </summary>
    Public wcSlovnikBase As wc_PoleSR
    ''' <summary>
    ''' Column indices used as the first argument of Sl_bySlovA_Val. Index 0 is the id, 1 the
    ''' priority and 2 the group. For each language a text column is followed by its key column:
    ''' English at 3/4, German at 5/6 and Czech at 7/8. Every write in the fill routine goes through
    ''' these names rather than bare numbers, so renumbering a constant moves that data for all rows
    ''' at once.
    ''' </summary>
    Public Const bySlovnikSlo0idAut As Integer = 0
    ''' <summary>
    ''' The id column receives a Long and the priority column an Integer, both converted from
    ''' strings inside FceDalRadSlovnikBase. The group column and columns 3 to 8 receive strings
    ''' exactly as the literals are written.
    ''' </summary>
    Public Const bySlovnikSlo1inPrio As Integer = 1
    Public Const bySlovnikSlo2stSoSk As Integer = 2
    ''' <summary>
    ''' Text columns hold the display wording, often several synonyms joined by commas in one
    ''' string, e.g. "bookmaker, betting office, bookie". Nothing in this module splits or trims
    ''' them, so separators and spacing reach the table unchanged.
    ''' </summary>
    Public Const bySlovnikSlo3stEN As Integer = 3
    ''' <summary>
    ''' Key columns are written as empty strings in most rows. Where filled, they hold
    ''' comma-separated search phrases, often a rearranged or expanded form of the text in the
    ''' column before them. For example id 50 keeps "credit card" as text but "card, credit card" as
    ''' keys.
    ''' </summary>
    Public Const bySlovnikSlo4stKliceEN As Integer = 4
    Public Const bySlovnikSlo5stDE As Integer = 5
    Public Const bySlovnikSlo6stKliceDE As Integer = 6
    Public Const bySlovnikSlo7stCZ As Integer = 7
    Public Const bySlovnikSlo8stKliceCZ As Integer = 8
    ''' <summary>
    ''' Column count handed to InitSR. It is the highest index plus one (8 + 1 = 9). A new column
    ''' therefore needs both a new index constant and this count raised to match, or the layout
    ''' given to InitSR no longer covers every index the fill writes to.
    ''' </summary>
    Public Const bySlovnikSloPoc As Integer = 9

    ''' <summary>
    ''' Holds three independent strings, _stJaz0 to _stJaz2, set together by the constructor and
    ''' separately through the properties. No value is checked, so Nothing or an empty string is
    ''' stored just as it is passed. The fill routine in this module does not use the class.
    ''' </summary>
    Public Class clsRadekJazALL
        Private _stJaz0 As String
        Private _stJaz1 As String
        Private _stJaz2 As String

        ''' <summary>
        ''' Assigns the arguments strictly by position: the first to stJaz0, the second to stJaz1
        ''' and the third to stJaz2. If a call site swaps two arguments, the stored texts are
        ''' silently swapped, because nothing tells them apart.
        ''' </summary>
        Public Sub New(ByVal stJAZ_0 As String, ByVal stJAZ_1 As String, ByVal stJAZ_2 As String)
            _stJaz0 = stJAZ_0
            _stJaz1 = stJAZ_1
            _stJaz2 = stJAZ_2
        End Sub
        ''' <summary>
        ''' Plain read/write wrappers over the backing fields. Setting one property leaves the other
        ''' two fields untouched, and a get returns whatever was last stored, including Nothing.
        ''' </summary>
        Public Property stJaz0() As String
            Get
                Return _stJaz0
            End Get
            Set(ByVal Value As String)
                _stJaz0 = Value
            End Set
        End Property
        Public Property stJaz1() As String
            Get
                Return _stJaz1
            End Get
            Set(ByVal Value As String)
                _stJaz1 = Value
            End Set
        End Property
        Public Property stJaz2() As String
            Get
                Return _stJaz2
            End Get
            Set(ByVal Value As String)
                _stJaz2 = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A second table reference with its own layout constants below. The fill routine in this
    ''' module creates and fills only wcSlovnikBase, so this field stays Nothing unless other code
    ''' assigns it.
    ''' </summary>
    Public wcSlovnikWork As wc_PoleSR
    ''' <summary>
    ''' Layout for wcSlovnikWork in the same style as the base constants: index 0 and index 1, with
    ''' the count of 2 set one above the highest index.
    ''' </summary>
    Public Const bySlovWorkSlo0idAut As Integer = 0
    Public Const bySlovWorkSlo1stKey As Integer = 1
    Public Const bySlovWorkSloPoc As Integer = 2

    Private stObsExp As String
    Private stSaveFileSpec As String
    ''' <summary>
    ''' Scratch field that FceDalRadSlovnikBase overwrites on every call with the index of the row
    ''' it has just appended. Because it lives at module level, it still holds the last appended
    ''' index after the fill ends. Its value only means "the newest row" right after the helper sets
    ''' it.
    ''' </summary>
    Private loRad As Long

    ''' <summary>
    ''' Appends one row to wcSlovnikBase, fills its id, priority and group columns, and returns the
    ''' new row's index so the caller can finish the language columns. wcSlovnikBase must already be
    ''' created and initialised. If it is Nothing, the With block dereferences Nothing and throws
    ''' NullReferenceException. Example: ("10", "3", "BetTypes") stores 10 as a Long, 3 as an
    ''' Integer and "BetTypes" as text, then returns CountSR - 1 as counted after the append.
    ''' </summary>
    Private Function FceDalRadSlovnikBase(ByVal stId_AUT As String, ByVal stIn_PRIO As String, ByVal stSouv_SKUP As String) As Long
        With wcSlovnikBase
            ' AddSR must run before CountSR is read, because the new row's index is taken from the
            ' count after the append. Reading the count first would give the previous row's index,
            ' and the writes that follow would overwrite that older row instead.
            .AddSR()
            ' The last index after the append. With 9 rows already present, the count becomes 10
            ' and the new row sits at index 9. The code relies on AddSR adding exactly one row and
            ' placing it last.
            loRad = .CountSR - 1

            ' Starts at 0 and keeps that value if the conversion below fails.
            Dim loVal As Long
            ' CLng accepts the plain decimal strings used here, "1" to "190". It parses with the
            ' current culture and rounds fractions to the nearest even number, so "2.5" would give
            ' 2. A non-numeric or out-of-range string raises an exception. The Catch then reaches
            ' Stop, which breaks into the debugger, and once execution goes on, loVal still holds
            ' 0.
            Try : loVal = CLng(stId_AUT)
            Catch : Stop : End Try
            ' The id is written whether or not the conversion succeeded, so a bad id string still
            ' produces a row, with id 0. Ids are not checked for uniqueness: two calls with the
            ' same id string create two rows carrying the same id.
            .Sl_bySlovA_Val(bySlovnikSlo0idAut, loRad) = loVal

            ' The brackets make the keyword ByVal usable as a variable name. The variable holds
            ' the converted priority and starts at 0.
            Dim [byVal] As Integer
            ' Same pattern as the id. The table passes "1", "2" and "3", which CInt turns into 1,
            ' 2 and 3. A non-numeric string ends in Stop and leaves 0. A value beyond Integer
            ' range raises OverflowException, which the bare Catch also catches.
            Try : [byVal] = CInt(stIn_PRIO)
            Catch : Stop : End Try

            .Sl_bySlovA_Val(bySlovnikSlo1inPrio, loRad) = [byVal]
            ' The group is stored without trimming or splitting, so a value such as
            ' "Goals,BetTypes" stays one string in one column.
            .Sl_bySlovA_Val(bySlovnikSlo2stSoSk, loRad) = stSouv_SKUP

            ' Assigning to the function name sets the return value. Execution then runs to End
            ' Function and returns the same index that loRad holds.
            FceDalRadSlovnikBase = loRad
        End With
    End Function

    ''' <summary>
    ''' Rebuilds the glossary from nothing. It creates a new table, gives it the column layout, and
    ''' appends the entries in id order. Each entry is a helper call that appends the row and
    ''' returns its index into loBase, followed by six writes to columns 3 to 8 at that index. Every
    ''' value is a literal, so a rerun produces the same content in a fresh table and drops the
    ''' previous one. The routine returns nothing and reports no count; callers read the result
    ''' through wcSlovnikBase.
    ''' </summary>
    Public Sub SubCreateFillSlovnikBase()

        ' The new instance is assigned to the module field before anything else happens.
        ' FceDalRadSlovnikBase reaches the table through that same field, so every row appended
        ' during this run goes into this fresh table.
        wcSlovnikBase = New wc_PoleSR

        With wcSlovnikBase
            ' InitSR must come before the first AddSR. It receives the column count
            ' bySlovnikSloPoc (9) and two further arguments, 100 and 10, which are passed through
            ' unchanged to wc_PoleSR.
            .InitSR(bySlovnikSloPoc, 100, 10)

            ' Reassigned by every entry. The six writes after each helper call use it, so it must
            ' be refreshed by the helper before those writes. A block whose helper call is dropped
            ' would write its texts over the previous entry's row.
            Dim loBase As Long

            ' First entry. The id "1" becomes 1, and if the table holds no rows after InitSR, this
            ' row lands at index 0. Because the ids 1 to 190 are added in order, each row index is
            ' then the id minus 1; for example id 10 sits at index 9.
            loBase = FceDalRadSlovnikBase("1", "1", "Bookma")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "bookmaker, betting office, bookie"
            ' The empty key is written explicitly rather than left unset, so every row carries a
            ' string in all six language columns, not just in those that have content.
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Buchmacher, der Wettanbieter, das Wettbüro"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázková kancelář, bookmaker"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("2", "1", "Stake")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "event, betting event"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Ereignis, das Wettereignis"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázkařská příležitost/událost"
            ' The Czech key spells out both alternatives that the text joins with a slash,
            ' "příležitost/událost", as two complete phrases. The key column therefore holds each
            ' variant whole, while the text column keeps the short slashed form for display.
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = "sázkařská příležitost, sázkařská událost"

            loBase = FceDalRadSlovnikBase("3", "1", "Organiz")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "league"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Liga"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "liga"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("4", "1", "Quote")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "odd, price"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Quote"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "kurz"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            ' Group strings repeat across rows, and the table keeps id order rather than group
            ' order. The rows of one group are therefore scattered: "Bonus" appears at ids 5, 12
            ' and 13 so far, and at many later ids.
            loBase = FceDalRadSlovnikBase("5", "1", "Bonus")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "free bet"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "risikofreie Wette, freie Wette, die Freiwette, die Gratiswette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "volná sázka"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("6", "1", "Service")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "odds comparison"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Quotenvergleich"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "porovnání kurzů"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            ' "Bookma" again, as at id 1. Two rows may share a group and even overlapping wording,
            ' since "bookmaker" appears in both. Nothing here merges or rejects such rows; each
            ' stays a separate row with its own id.
            loBase = FceDalRadSlovnikBase("7", "1", "Bookma")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "online bookmaker, online bookie"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Online-Buchmacher"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "internetová sázková kancelář"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("8", "1", "Stake")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "betting market"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Wettmarkt"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázkový trh"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("9", "1", "Ticket")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "placing of bet"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Platzierung der Wette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "podání sázky"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            ' Priority "3" appears for the first time. CInt turns it into 3, and it goes into
            ' column 1 exactly like the 1s before it. Across the whole table the priorities used
            ' are 1, 2 and 3.
            loBase = FceDalRadSlovnikBase("10", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "longtime bet, outrights, ante-post bet, season bet"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Langzeitwette, die Ante-Post-Wette, die Saisonwette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "dlouhodobá sázka, sezónní sázka"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("11", "1", "Payment")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "deposit, bank deposit"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Einzahlung"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "vklad, bankovní vklad"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("12", "1", "Bonus")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "deposit bonus"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Einzahlungsbonus"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "vkladový bonus"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("13", "1", "Bonus")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "bonus"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            ' Grammar notes in parentheses, such as plural forms, are part of the stored text,
            ' because the literal goes into the column as written. A consumer that wants the bare
            ' word has to strip them itself.
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Bonus (pl. Bonusse/Boni)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "bonus"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            loBase = FceDalRadSlovnikBase("14", "1", "Betting")
            ' The space before the comma in "(am.) ," is stored as is. No write in this routine
            ' trims or normalises spacing, so text and key strings keep whatever spacing their
            ' literals have.
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "bettor (am.) , better"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Sportwetter, Spieler"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázející"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            ' Same group, "Ticket", as id 9 but with priority 3, which shows that priority belongs
            ' to each row, not to the group. Ids 15 and 16 both carry 3, while other Ticket rows
            ' carry 1.
            loBase = FceDalRadSlovnikBase("15", "3", "Ticket")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "commission"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Kommission"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "komise (srážka při podání sázky)"
            ' The Czech key rewrites the parenthesised explanation in the text as a second
            ' comma-separated phrase. Both "komise" and the longer description are thus present as
            ' separate keys.
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = "komise, srážka při podání sázky"

            loBase = FceDalRadSlovnikBase("16", "3", "Ticket")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "commission rate"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Kommissionsrate"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "procentuální sazba komise"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("17", "3", "Quote")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "odds format, odds description"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Quotenformat, die Quotendarstellung"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "formát kurzu, vyjádření kurzu"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            ' The first "Exchan" row. The group comes back at ids 97 to 100. With the id-minus-1
            ' rule those rows sit at indices 96 to 99, right after each other, while this one sits
            ' at index 17.
            loBase = FceDalRadSlovnikBase("18", "1", "Exchan")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "betting exchange"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Wettbörse"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázkařská burza"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            loBase = FceDalRadSlovnikBase("19", "1", "Rules")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "terms and conditions"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "AGB, allgemeine Geschäftsbedingungen"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "herní řád"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            loBase = FceDalRadSlovnikBase("20", "1", "Quote")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "betting odd, betting price"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Wettquote"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázkový kurz"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("21", "3", "Service")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "advertising"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Werbung"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "reklama, propagace"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            loBase = FceDalRadSlovnikBase("22", "1", "Betting")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "Live bet"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Inplay-Wette, die Livewette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázka naživo (Live)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            loBase = FceDalRadSlovnikBase("23", "1", "WinLost")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "Winner"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Sieger"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "vítěz"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            ' The first priority "2" row. Ids 24 and 25 are both WinLost with priority 2, while id
            ' 23, also WinLost, has priority 1, so priority can vary inside a single group.
            loBase = FceDalRadSlovnikBase("24", "2", "WinLost")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "relegation"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Abstieg , die Relegation"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sestup"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            loBase = FceDalRadSlovnikBase("25", "2", "WinLost")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "promotion"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Aufstieg"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "postup"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            loBase = FceDalRadSlovnikBase("26", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "under/over bet , U/O bet"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Unter/Überwette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázka pod/nad , sázka pod/přes"
            ' The Czech key reorders the words of the text so that the variant with "sázka" at the
            ' end is also present. The text column keeps the form with "sázka" first.
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = "pod/nad sázka, pod/přes sázka"

            loBase = FceDalRadSlovnikBase("27", "1", "Betting")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "online betting"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Online-Wetten"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "internetové sázení"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("28", "1", "Rules")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "rule, rules"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Regel, Regeln"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "pravidlo, pravidla"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            loBase = FceDalRadSlovnikBase("29", "1", "Rules")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "regulation"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Richtlinie"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "směrnice"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("30", "1", "Account")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "betting account"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Wettkonto"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázkařský účet"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("31", "1", "Ticket")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "amount (of deposit)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Betrag (vom Einsatz)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "částka (např. vkladu)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("32", "1", "Payment")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "option / choice for withdrawal"
            ' The English key expands "option / choice for withdrawal" into two full phrases. The
            ' German key below does the same for the slash compound, splitting it into two
            ' complete words.
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = "option for withdrawal, choice for withdrawal"
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Abhebung-/Auszahlungsmöglichkeit"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = "die Abhebungsmöglichkeit, Auszahlungsmöglichkeit"
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "možnost (výběru)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("33", "1", "Account")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "charge, fee"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Gebühr (pl. Gebühren)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "poplatek"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("34", "1", "Ticket")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "handling charge, handling fee"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Manipulationsgebühr"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "manipulační poplatek"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("35", "1", "Payment")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "withdrawal (from account), payout (of win)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Auszahlung"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "výběr, výplata"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("36", "1", "Limit")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "minimum stake"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Mindesteinsatz (pl. -einsätze)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "minimální vklad"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("37", "1", "Limit")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "maximum winning"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der maximaler Gewinn"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "maximální výhra"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("38", "1", "WinLost")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "win, winning (financial)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Gewinn"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "výhra"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("39", "1", "Settle")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "voiding of bet"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Annullieren von Wette, die Stornierung von Wette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "zrušení sázky, stornování sázky"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("40", "1", "Account")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "open (betting account)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "eröffnen (Wettkonto)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "otevřít účet (sázkařský)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("41", "1", "Ticket")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "place a bet"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "eine Wette abschliessen, platzieren"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "podat sázku, uzavřít sázku"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("42", "1", "Account")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "personal details, personal information, profil"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "persönliche Daten, persönliche Angaben"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "osobní data, osobní údaje"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("43", "1", "Account")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "registration, sign up"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Registrierung"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "registrace"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("44", "1", "Login")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "username"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Benutzername"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "uživatelské jméno"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("45", "1", "Login")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "password"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Passwort"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "heslo"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("46", "1", "Bonus")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "promotional bonus"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Werbebonus (pl. -bonusse, -boni)"
            ' The German key drops the plural note that the text carries in parentheses, so the
            ' key holds only the bare noun.
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = "der Werbebonus"
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "vstupní bonus, bonus pro nového sázejícího"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("47", "1", "Bonus")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "bonus conditions"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Bonusbedingungen"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "bonusové podmínky"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("48", "1", "Payment")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "deposit funds (at betting account)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "einzahlen (auf ein Wettkonto)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "vložit (na hráčský účet)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("49", "1", "Payment")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "option / choice for deposit"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = "option for deposit, choice for deposit"
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Einzahlungsmöglichkeit"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "možnost (vkladu)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("50", "1", "Payment")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "credit card"
            ' The key adds the shorter word "card" ahead of the full phrase. The Czech key below
            ' instead holds the phrase in both word orders.
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = "card, credit card"
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Kreditkarte"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "kreditní karta"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = "kreditní karta, karta kreditní"
            ' Ids 51 to 53 follow without blank lines between blocks. Layout has no effect on the
            ' result: each block still starts with its own helper call and writes only to the
            ' index that call returns.
            loBase = FceDalRadSlovnikBase("51", "1", "Payment")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "bank check"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Bankscheck"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "bankovní šek"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = "bankovní šek, šek bankovní"
            loBase = FceDalRadSlovnikBase("52", "1", "Payment")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "bank transfer"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = "bank transfer, transfer"
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Banküberweisung"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "bankovní převod"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = "bankovní převod, převod bankovní"
            loBase = FceDalRadSlovnikBase("53", "1", "Account")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "currency"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Währung"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "měna (hráčského účtu)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("54", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "double ???"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Zweierwette, die Doppelwette, die Kombiwette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "dvojnásobná sázka (kombinovaná)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""
            ' Ids 54 to 57 all use group "BetTypes" with priority 3. Under the id-minus-1 rule
            ' they fill indices 53 to 56 in a row.
            loBase = FceDalRadSlovnikBase("55", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "triple"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Dreierwette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "trojnásobná sázka"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""
            loBase = FceDalRadSlovnikBase("56", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "money line bet, straight bet"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Einzelwette, die Siegwette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "jednoduchá sázka"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""
            loBase = FceDalRadSlovnikBase("57", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "multiple bet, combined bet, accumulator, Parlay"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Kombinationswette, die Kombiwette, die Akkuwette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "kombinovaná sázka, AKO-sázka ???"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("58", "1", "Matemat")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "rounding, round-off"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Rundung"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "zaokrouhlení"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""
            loBase = FceDalRadSlovnikBase("59", "1", "Result")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "draw"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Unentschieden, das Remis"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "remíza, nerozhodně"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""
            loBase = FceDalRadSlovnikBase("60", "1", "Matemat")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "profit, net profit, net yield"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Profit, der Nettogewinn"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "zisk, čistá výhra"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("61", "1", "HomeAway")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "home"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "Heim-, der Gastgeber"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "domácí"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            ' Ids 62 and 63 are consecutive "Quote" rows with priority 3, matching the priority of
            ' id 17 in the same group. Other Quote rows, such as 4 and 20, carry priority 1.
            loBase = FceDalRadSlovnikBase("62", "3", "Quote")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "fractional (format)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "Bruchzahl- (das Bruchzahlformat)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "zlomkový (formát)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("63", "3", "Quote")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "decimal (format)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "dezimal (Format)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "desetinný (formát)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("64", "1", "Matemat")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "probability"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Wahrscheinlichkeit"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "pravděpodobnost"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("65", "1", "Matemat")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "potential"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "potenziell, potentiell"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "potenciální, možný"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("66", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "handicap, spread (am.)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Handicap"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "handicap"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("67", "3", "WinLost")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "outsider, underdog"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Aussenseiter, der Underdog"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "outsider"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("68", "1", "Result")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "ahead, advantage, lead"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Vorgabe, der Vorteil"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "náskok"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            ' The group holds two names joined by a comma, "Goals,BetTypes", stored as one string.
            ' An exact comparison against "Goals" or "BetTypes" alone does not equal this value.
            ' Only splitting on the comma reveals both names.
            loBase = FceDalRadSlovnikBase("69", "2", "Goals,BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "goal difference"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Tordifferenz"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "brankový rozdíl"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("70", "1", "Result")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "outcome"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Ausgang, mögliches Ergebnis"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "výstup (možný výsledek)"
            ' The Czech key holds the phrase in both orders, with the main word and its
            ' parenthesised partner swapped, while the text keeps a single order.
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = "možný výsledek (výstup), výstup (možný výsledek)"

            loBase = FceDalRadSlovnikBase("71", "1", "Result")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "margin, winning margin"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Differenz, der Gewinnvorsprung"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "rozdíl, náskok"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("72", "1", "Organiz")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "team"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Mannschaft"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "mužstvo"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("73", "1", "Organiz")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "contest, competition"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Wettbewerb, der Wettkampf"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "soutěž"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("74", "1", "Match")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "race"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Rennen"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "závod"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("75", "1", "Goals")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "goal"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Tor"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "branka, gól"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("76", "1", "Match")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "point"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Punkt"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "bod"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("77", "1", "Result")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "score"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Skore, der Spielstand"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "skóre, stav zápasu"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("78", "1", "Result")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "final result, end result"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Endresultat, das Endergebnis"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "konečný výsledek"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("79", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "no draw bet"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            ' A doubled quote inside a Visual Basic string literal produces one literal quote
            ' character. The stored German text therefore begins and ends its inner phrase with
            ' real quotation marks.
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = """kein Unentschieden"" Wette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázka bez remízy"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            ' HomeAway rows are ids 61, 80 and 183. Under the id-minus-1 rule they sit at indices
            ' 60, 79 and 182, scattered across the table like the other groups.
            loBase = FceDalRadSlovnikBase("80", "1", "HomeAway")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "away, visitors"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "Auswärts-, die Gäste"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "hostující, hosté"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("81", "1", "Betting")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "offer (of odds)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Angebot, das Wettangebot"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "nabídka (sázek)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("82", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "asian handicap"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Asian-Handicap"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "asijský handicap"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("83", "1", "Payment")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "payback"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Rückzahlung"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "vrácení (např. vkladu)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("84", "1", "WinLost")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "lose"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "verlieren"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "prohrát"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("85", "1", "WinLost")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "winning"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "gewinnend"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "vyhrávající"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("86", "1", "WinLost")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "losing"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "verlierend, der Verlierer"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "prohrávající"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("87", "3", "BetTypes")
            ' The same concept as id 26, with the words in the opposite order. Both rows remain,
            ' each with its own id and its own wording; nothing links or merges them.
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "over/under bet , O/U bet"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Über/Unterwette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "přes/pod , nad/pod sázka"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            loBase = FceDalRadSlovnikBase("88", "3", "Match")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "set"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Satz (pl. Sätze)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "set"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("89", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "type of bet, bet type"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Wettart, der Wetttyp"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "druh sázky, typ sázky"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("90", "1", "Account")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "betting account statement"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Wettkontoauszug"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "výpis z hráčského účtu"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("91", "1", "Bookma")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "provider"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Anbieter"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "poskytovatel, nabízející"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("92", "1", "Login")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "log-in, login, logon"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Einloggen"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "přihlášení, přilogování"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("93", "1", "Payment")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "payment"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Zahlung"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "platba"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("94", "1", "Ticket")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "bet slip, betting slip, coupon"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Ticket, der Wettschein, der Kupon, der Coupon"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázenka, tiket"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("95", "1", "Time")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "halftime, half"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Halbzeit"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "poločas"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("96", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "system bet"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Systemwette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "systémová sázka"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("97", "1", "Exchan")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "backing (on betting exchange)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Back-Wetten (an Wettbörse)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "backování (na sázkařské burze)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("98", "1", "Exchan")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "back teamX to win"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "backen (auf der Back-Seite auf TeamX wetten)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "backovat (vsadit na výhru týmuX)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("99", "1", "Exchan")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "laying (on betting exchange)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Lay-Wetten (an Wettbörse)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "layování (na sázkařské burze)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            ' The first three-digit id string. CLng handles it like the others, and the Long
            ' column has room for far larger ids, so new entries need no change to the conversion.
            loBase = FceDalRadSlovnikBase("100", "1", "Exchan")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "lay teamX to win"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "layen (auf der Lay-Seite gegen TeamX wetten)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "layovat (vsadit na NEvýhru týmuX)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            ' The group "Stack" occurs only on this row. A group string is whatever literal the
            ' entry passes; there is no list of allowed groups to check it against.
            loBase = FceDalRadSlovnikBase("101", "1", "Stack")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "demand (for an odd)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Nachfrage nach einer Wette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "poptávka (po sázce)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("102", "1", "Settle")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "settle (a bet)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "eine Wette auswerten"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "vyhodnotit (sázku)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            loBase = FceDalRadSlovnikBase("103", "1", "Quote")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "commission free odd"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "kommissionsfreie Quote"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "kurz snížený o komisní poplatek"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            loBase = FceDalRadSlovnikBase("104", "1", "Warnings")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "sending-off (football), penalty (hockey)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Platzverweis, die Verweisung"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "vyloučení"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            loBase = FceDalRadSlovnikBase("105", "1", "Warnings")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "red card"
            ' The English key holds the phrase in both word orders, "red card" and "card red". The
            ' yellow-card entry below follows the same pattern in all three key columns.
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = "red card, card red"
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "rote Karte"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = "rote Karte, Karte rote"
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "červená karta"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = "červená karta, karta červená"


            loBase = FceDalRadSlovnikBase("106", "1", "Warnings")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "yellow card"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = "yellow card, card yellow"
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "gelbe Karte"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = "gelbe Karte, Karte gelbe"
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "žlutá karta"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = "žlutá karta, karta žlutá"


            loBase = FceDalRadSlovnikBase("107", "1", "Matemat")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "profit indicator"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Profitindikator"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "ukazatel zisku"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("108", "1", "Matemat")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "profitability"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Rentabilitätsrate"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "výnosnost"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            loBase = FceDalRadSlovnikBase("109", "1", "Matemat")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "payout share"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Auszahlungsquote"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "výplatní podíl"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("110", "2", "Betting")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "risk, hazard"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Risiko, das Hasard"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "risk, riziko, hazard"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("111", "1", "Payment")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "voucher"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Gutschein"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "poukázka"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("112", "1", "Payment")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "redeem voucher"
            ' The English key adds the bare noun "voucher" ahead of the full action phrase. The
            ' Czech key below does the same with "poukázka" followed by both verb phrases.
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = "voucher, redeem voucher"
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "einlösen einen Gutschein"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "proplatit poukázku, zinkasovat poukázku"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = "poukázka, proplatit poukázku, zinkasovat poukázku"

            loBase = FceDalRadSlovnikBase("113", "1", "Account")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "affiliate program"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Affiliateprogramm, das Partnerprogramm"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "partnerský program, získávání sázejících"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("114", "1", "WinLost")
            ' The ellipsis character and the accented letters throughout depend on the compiler
            ' reading the source file in the right encoding. Otherwise these literals would be
            ' stored with different characters.
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "loss of …"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Verlust"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "ztráta"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("115", "1", "Warnings")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "warning"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Warnung"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "varování"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            ' WebPageAct rows, ids 116 to 119, 121, 122, 127 and 128, hold short verbs and nouns,
            ' with every key column empty. Id 120 between them uses the separate group "WebPage".
            loBase = FceDalRadSlovnikBase("116", "1", "WebPageAct")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "preview"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Sicht, die Einsicht"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "náhled"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("117", "1", "WebPageAct")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "overview"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Übersicht"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "přehled"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("118", "1", "WebPageAct")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "save"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "speichern"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "uložit"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("119", "1", "WebPageAct")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "select"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "auswählen"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "zvolit"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("120", "1", "WebPage")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "upcoming"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "nächste, kommend"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "příští, nadcházející"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("121", "1", "WebPageAct")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "customize"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "anpassen"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "přizpůsobit"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("122", "1", "WebPageAct")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "change"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "ändern"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "změnit"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("123", "1", "WebPage")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "popular, most popular"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "beliebt, der beliebteste, populär"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "oblíbený, nejoblíbenější"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("124", "1", "Match")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "match, game"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Spiel, das Match"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "zápas"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("125", "1", "Limit")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "limitation of stack"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Beschränkung, die Limitierung (des Einsatzes)"
            ' The German key turns the parenthesised qualifier of the text into two complete
            ' phrases, one per synonym, each ending in "des Einsatzes". The profit-limit entry
            ' later does the same with "des Gewinnes".
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = "Beschränkung des Einsatzes, Limitierung des Einsatzes"
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "omezení vkladu"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("126", "1", "Account")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "consent, permission"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Zustimmung, die Übereinstimmung"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "souhlas, odsouhlasení"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("127", "1", "WebPageAct")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "setting"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Einstellung"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "nastavení"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("128", "1", "WebPageAct")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "show, view"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "zeigen, abbilden, darstellen"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "ukázat, zobrazit"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("129", "1", "Organiz")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "horse race"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Rennen, das Pferderennen"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "dostih"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("130", "1", "Matemat")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "sure bet, surebet, arbitrage bet"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "sichere Wette, die Arbitragewette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "jistá sázka, arbitrážní sázka"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("131", "1", "Matemat")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "value bet"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Valuebet"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "výhodná sázka"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("132", "1", "Software")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "odds calculator, betting calculator"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Wettrechner"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "kalkulátor sázek"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("133", "1", "Bonus")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "sign-up bonus, bonus for registration"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Neukundenbonus, der Registrierungsbonus"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "bonus pro nového sázejícího, registrační bonus"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("134", "1", "Bonus")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "money back bonus"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Geldzurückbonus"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "bonus při prohrané sázce"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("135", "1", "Bonus")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "reload bonus"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            ' The German text is identical to that of id 12, and both rows are in group Bonus with
            ' priority 1. Only the id and the English and Czech wording tell the two rows apart.
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Einzahlungsbonus"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "bonus k příštímu vkladu"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("136", "1", "Bonus")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "refer-a-friend bonus, friendship bonus"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Freundschaftsbonus, Bonus für Anwerben der Neukunden"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "bonus za získání sázejícího"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("137", "1", "Betting")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "betting strategy, winning strategy"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Wettstrategie, die Gewinnstrategie"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázkařská strategie, výherní strategie"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("138", "1", "Stake")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "cover, coverage (of outcomes)"
            ' The English key rewrites "cover, coverage (of outcomes)" as two full phrases, each
            ' with its object attached, so the parentheses do not appear in the keys.
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = "cover outcomes, coverage of outcomes"
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "absichern, die Absicherung (der Ausgänge)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "pokrýt, pokrytí (možných výsledků)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("139", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "two-way bet, two-way handicap (asian)"
            ' The English key starts with "asian handicap", which is the whole English text of id
            ' 82. Keys of different rows can therefore overlap, and one phrase may lead to more
            ' than one entry.
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = "asian handicap, two-way bet, two-way handicap"
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die 2-Weg Wette, das Handicap (asiatisch), zweiwegig"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = "2-Weg Wette, das Handicap (asiatisch), zweiwegiges"
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "dvojcestná sázka, dvojcestný (asijský) handicap"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            loBase = FceDalRadSlovnikBase("140", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "three-way bet, three-way handicap"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die 3-Weg Wette, das Handicap (1X2), dreiwegig"
            ' This German key has no space after its last comma, unlike most key strings. The
            ' strings are stored exactly as written, so any reader of the column sees the
            ' separators in both forms.
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = "3-Weg Wette, das Handicap 1X2,dreiwegiges Handicap"
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "trojcestná sázka, trojcestný (1X2) handicap"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("141", "1", "Bonus")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "cash back"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "Geld zurück Garantie"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "záruka vrácení vkladu"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("142", "1", "Bonus")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "comeback bonus"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Comebackbonus (für passiven Spieler)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "bonus pro nesázejícího hráče"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("143", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "double chance"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "doppelte Chance (1X X2 12)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "dvojnásobná šance, dvojtip (1X X2 12)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            loBase = FceDalRadSlovnikBase("144", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "last minute bet"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Last Minute Wette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázka těsně před začátkem události"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("145", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "halftime / fulltime bet"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Halbzeit / Endstandwette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázka Poločas/Konec zápasu"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("146", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "Head to Head"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "Head to Head"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázka Head to Head (2 jednotlivci proti sobě)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("147", "1", "Services")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "liveticker"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Liveticker"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "web s průběžnými výsledky zápasů"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("148", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "place bet"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Platzwette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázka na umístění"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("149", "1", "Time")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "regular time (90 min)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "reguläre Spielzeit (90 Min)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "regulérní, normální hrací doba (90 min)"
            ' The Czech key expands the shared phrase "hrací doba (90 min)" onto each adjective,
            ' joined by a comma with no following space. The text keeps the shorter combined form.
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = "regulérní hrací doba (90 min),normální hrací doba (90 min)"

            loBase = FceDalRadSlovnikBase("150", "1", "Time")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "extra time (after 90 min)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Nachspielzeit (nach 90 Min)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "nastavení hrací doby (po 90 min)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("151", "1", "Time")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "over time (2x 15 min)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Verlängerung (2mal 15 Min)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "prodloužení hrací doby (2x 15 min)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            ' Another two-part group, "Result,WinLost", stored as one string like "Goals,BetTypes"
            ' earlier. Priority here is 1.
            loBase = FceDalRadSlovnikBase("152", "1", "Result,WinLost")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "win on penalties"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "nach Elfmeterschiessen gewinnen"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "vyhrát na penalty"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            loBase = FceDalRadSlovnikBase("153", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "result bet, correct score bet"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Resultatwette, die Ergebniswette"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázka na přesný výsledek"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("154", "1", "Bonus")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "rollover, ???"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Umsatz, die Umsatzbedingung"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "obrat, ???"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            ' The two "EvenOdd" rows are ids 155 and 179, at indices 154 and 178 under the
            ' id-minus-1 rule.
            loBase = FceDalRadSlovnikBase("155", "1", "EvenOdd")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "even"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "gerade"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sudý"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("156", "1", "Software")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "betting software"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Wettsoftware"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázkařský software, programy pro sázkaře"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("157", "1", "Results")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "livescore"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Zwischenstand"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "průběžný výsledek (zápasu)"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            loBase = FceDalRadSlovnikBase("158", "1", "Services")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "live stream"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Liveübertragung, Live Stream"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "přenos zápasu Live, Live stream"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("159", "1", "Matemat")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "profit margin, juice (am.)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Buchmachermarge, die Gewinnspanne"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "marže sázkové kanceláře"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("160", "1", "Betting")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "bet, wager (am.)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "wetten"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázet"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("161", "1", "Account")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "account balance"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Wettguthaben"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "peníze na sázkařském účtu"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            ' Group "Matemat", priority 1. Matemat rows are scattered across the table, at ids 58,
            ' 60, 64, 65, 107 to 109, 130, 131, 159 and this one.
            loBase = FceDalRadSlovnikBase("162", "1", "Matemat")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "banker"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Bank"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "tutovka"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("163", "1", "Betting")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "bet, sport bet, wager (am.), pick"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Wette, die Sportwette, der Tip"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázka, tip na sportovní událost"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = "sázka na sportovní událost, tip na sportovní událost"

            loBase = FceDalRadSlovnikBase("164", "1", "Services")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "sports bet board, sports bet forum"
            ' The English key adds the single words "forum" and "board" after the full phrases and
            ' uses commas without spaces. The German and Czech keys are empty.
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = "sports bet board,sports bet forum,forum,board"
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Sportwettenforum"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "fórum pro sportovní sázky"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("165", "1", "Betting")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "tipster"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Tipster"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "tipař, osoba nabízející tipy"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("166", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "goal bets, bets on number of goals"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Torwetten,die Torsummenwetten,die Wetten auf Anzahl der Tore"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázky na góly, sázky na počet gólů"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("167", "1", "Actions")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "penalty (kick)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Elfmeter"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "pokutový kop, penalta"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("168", "1", "Account")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "betting history / flow"
            ' The English key keeps parentheses inside each phrase, and the German key below
            ' places grammatical articles in parentheses directly after the nouns. The keys are
            ' literal strings, so those brackets are part of them.
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = "flow (of betting), history (of betting)"
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Verlauf / die Historie der Wetten"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = "Verlauf(der) von Wetten, Historie(die) von Wetten"
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "průběh sázek, historie sázek"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("169", "1", "Result")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "up to NN. Min"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "bis zu NN. Min"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "do NN. Min"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("170", "1", "Actions")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "kick-off"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Anstoss"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "výkop"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("171", "1", "Actions")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "corner , corner-kick"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Eckball, der Eckstoss"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "rohový kop, roh"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("172", "1", "Actions")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "kick"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Stoss"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "kop"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            ' Priority 2 with the two-part group "GoalScorer,BetTypes". Its English key
            ' "goalscorer" also appears inside the English key of id 174, one more case of keys
            ' overlapping between rows.
            loBase = FceDalRadSlovnikBase("173", "2", "GoalScorer,BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "first goalscorer"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = "goalscorer"
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "erster Torschütze"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "střelec prvního gólu"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("174", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "scorecast = goalscorer & score"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = "scorecast, goalscorer & score"
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Torschütze & Resultat"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "střelec gólu & přesný výsledek"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            ' Login rows are ids 44, 45, 92 and this one. Their keys are all empty, so only the
            ' text columns carry their wording.
            loBase = FceDalRadSlovnikBase("175", "1", "Login")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "log-out"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Ausloggen"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "odhlášení, odlogování"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("176", "1", "Ticket")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "stake (of a bet)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Einsatz, der Wetteinsatz"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "vklad sázky"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("177", "1", "Payment")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "bank account statement"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Kontoauszug, der Bankkontoauszug"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "výpis z bankovního účtu"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("178", "1", "Actions")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "throw-in"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Einwurf"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "vhození autu"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("179", "1", "EvenOdd")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "odd"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "ungerade"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "lichý"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            ' Same group and priority as id 173, but with an empty English key. A row gets key
            ' text only where its entry writes it.
            loBase = FceDalRadSlovnikBase("180", "2", "GoalScorer,BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "last goalscorer"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "letzter Torschütze"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "střelec posledního gólu"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("181", "1", "Goals")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "own goal"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "das Eigentor"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "vlastní gól, vlastní branka"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("182", "3", "BetTypes")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "bet on first goal"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Wette auf erstes Tor"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "sázka na první gól"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("183", "1", "HomeAway")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "home win, homevictory"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Heimsieg"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "domácí výhra"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("184", "1", "Actions")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "header"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Kopfball"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "hlavička, střela hlavou"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("185", "1", "Actions")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "free-kick"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Freistoss"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "volný kop"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("186", "1", "Limit")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "limitation of profit"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Beschränkung, die Limitierung (des Gewinnes)"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = "Beschränkung des Gewinnes, Limitierung des Gewinnes"
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "omezení výhry"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("187", "1", "Service")
            ' The English text "promotion" also belongs to id 25, which is in group WinLost with
            ' priority 2. This row is in group Service with priority 1. The two are told apart
            ' only by id, group, priority and the German and Czech wording.
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "promotion"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "die Promotion"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "reklamní kampaň, propagace"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("188", "3", "WinLost")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "favourite, favorit"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "der Favorit"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "favorit"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

            loBase = FceDalRadSlovnikBase("189", "1", "Quote")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "value odd"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "attraktive Quote"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "výhodný kurz"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""


            ' Last entry, id 190. If the rows were appended from an empty table, it sits at index
            ' 189 and the table ends with 190 rows. A new entry goes after this block with the
            ' next id string, "191", and follows the same pattern: one helper call, then six
            ' column writes using the returned index.
            loBase = FceDalRadSlovnikBase("190", "1", "Account")
            .Sl_bySlovA_Val(bySlovnikSlo3stEN, loBase) = "close (betting account)"
            .Sl_bySlovA_Val(bySlovnikSlo4stKliceEN, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo5stDE, loBase) = "schliessen Wettkonto"
            .Sl_bySlovA_Val(bySlovnikSlo6stKliceDE, loBase) = ""
            .Sl_bySlovA_Val(bySlovnikSlo7stCZ, loBase) = "uzavřít sázkařský účet"
            .Sl_bySlovA_Val(bySlovnikSlo8stKliceCZ, loBase) = ""

        End With
    End Sub
End Module
