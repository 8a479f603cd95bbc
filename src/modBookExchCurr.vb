Option Strict Off
Option Explicit On

Imports System.Data.SQLite
Imports System.Runtime.InteropServices

''' <summary>
''' Keeps the global lookup tables of betting exchanges, bookmakers and currencies that the rest of
''' the program reads by index. FceInitCtiCurr, FceInitCtiExch and FceInitCtiBook fill them from the
''' database and must run in that order. The currency pass sets the extra currency the other two
''' accept, and the bookmaker pass places its rows directly after the exchanges in the same
''' arSazKan* arrays. FceIndBooExc and its two helpers turn a short code into an index: non-negative
''' for configured entries, negative for unknown entries they append to arNnExBo* and save through
''' taBookExchOther, and -999 when unresolved. The getters accept either sign, and
''' FceSaKaNazTo_SaKa4 builds an unused four-letter code for a full name not found in wcTabBookExch.
''' </summary>
Module modBookExchCurr

    Public Const inIndExchanMin As Integer = 0 'index první Burzy
    Public inIndExchanMax As Integer 'index poslední Burzy
    Public inIndBookmaMin As Integer 'index první Sázkovky
    Public inIndBookmaMax As Integer 'index poslední Sázkovky
    ''' <summary>
    ''' Highest usable index of the arSazKan* arrays; exchanges and bookmakers share these 50 slots
    ''' (0..49), with exchanges first.
    ''' </summary>
    Public Const inIndBookmaDef As Integer = 49 'MAX. počet položek Book., Exch, Soft, NN-Book., NN-Exch 

    Public inExchDef As Integer 'index defaultní Burzy pro nabídku
    Public inBookDef As Integer 'index defaultní Sázkovky pro nabídku
    ''' <summary>
    ''' Pipe-delimited uppercase codes such as "|ABCD|EFGH|", the format FceInitCtiExch and
    ''' FceInitCtiBook build.
    ''' </summary>
    Public stSeznExchAktMain As String 'sţznam Zkratek AKTIVNÍCH Sázkařských Burz
    Public stSeznBookAktMain As String 'sţznam Zkratek AKTIVNÍCH Sázkových Kanceláří

    ''' <summary>
    ''' Unknown entries share arNnExBo*: exchanges run from here to inIndNnExchMax, then bookmakers
    ''' up to inIndNnBookMax; a Max below its Min means that section is empty.
    ''' </summary>
    Public inIndNnExchMin As Object = 1 'index první NeNašich Burzy
    Public inIndNnExchMax As Integer 'index poslední NeNašich Burzy
    Public inIndNnBookMin As Integer 'index první  NeNašich Sázkovky
    Public inIndNnBookMax As Integer 'index poslední NeNašich Sázkovky
    ''' <summary>
    ''' Highest index of arNnExBo*; index 0 is never filled because both sections start at 1.
    ''' </summary>
    Public Const inIndNnExBoDef As Integer = 199 'MAX. počet položek NěNašich BooExch

    ''' <summary>
    ''' Empties both unknown sections; starting both at 1 puts the bookmaker section right after the
    ''' empty exchange one, which FceIndExchan relies on when it shifts bookmakers up.
    ''' </summary>
    Public Sub SubInitNnExBo()
        inIndNnExchMin = 1 'index první NeNašich Burzy
        inIndNnExchMax = 0 'index poslední NeNašich Burzy
        inIndNnBookMin = 1 'index první  NeNašich Sázkovky
        inIndNnBookMax = 0 'index poslední NeNašich Sázkovky
    End Sub

    ''' <summary>
    ''' Slots 0–3 hold EUR, USD, GBP and the extra currency, as filled by FceInitCtiCurr.
    ''' </summary>
    Public arKurzEURtoCUR(3) As Double 'aktuální kurz CUR k EUR
    ''' <summary>
    ''' For each currency slot, the three rates read from dbRate_0..dbRate_2.
    ''' </summary>
    Public arKurzPom03_02(3, 2) As Double 'Pomocné převodní kurzy 0-3

    ''' <summary>
    ''' Filled for both exchanges and bookmakers; FceKoefDanBacLayExch turns it into a fraction.
    ''' </summary>
    Public arSazKanTax(inIndBookmaDef) As Single 'Sazební poplatek v %
    Public arSazKanKod_Me(inIndBookmaDef) As String 'KódMěny
    Public arSazKanNazZkr(inIndBookmaDef) As String ' KrátkýNázev sázkové kanceláře
    Public arSazKanNazUpl(inIndBookmaDef) As String ' Úplný Název sázkové kanceláře

    ''' <summary>
    ''' FceIndExchan and FceIndBookma return negated indexes into these arrays for entries not in
    ''' arSazKan*.
    ''' </summary>
    Public arNnExBoNazZkr(inIndNnExBoDef) As String ' KrátkýNázev NeNašehoSa-kanceláře 
    Public arNnExBoNazUpl(inIndNnExBoDef) As String ' Úplný Název NeNašehoSa-kanceláře

    Public arSazKanAktiv(inIndBookmaDef) As Boolean 'True = sázková Kancelář se nabízí k používání

    ''' <summary>
    ''' Slot (0–3) of the currency flagged boCurrOpt; 0, meaning EUR, by default.
    ''' </summary>
    Public byCurrOpt As Byte
    ''' <summary>
    ''' Extra currency code: three characters when set by FceInitCtiCurr, otherwise "???".
    ''' boMenaCU4_Akt says whether it is valid.
    ''' </summary>
    Public stMenaCU4_Akt As String
    Public boMenaCU4_Akt As Boolean

    ''' <summary>
    ''' Dispatches on a leading minus after trimming: "-ABCD" is looked up as an exchange and "ABCD"
    ''' as a bookmaker. Returns a non-negative index for a configured entry, a negative one for an
    ''' unknown entry and -999 when the code could not be resolved.
    ''' </summary>
    Public Function FceIndBooExc(ByVal st_SAKA As String, ByRef stNazUpl_SAKAback As String) As Short
        Dim in_SAKAback As Short
        in_SAKAback = -999
        If Mid(Trim(st_SAKA), 1, 1) = "-" Then
            'exchange
            in_SAKAback = FceIndExchan(st_SAKA, stNazUpl_SAKAback)
        Else
            'book
            in_SAKAback = FceIndBookma(st_SAKA, stNazUpl_SAKAback)
        End If
        FceIndBooExc = in_SAKAback
    End Function

    ''' <summary>
    ''' Resolves an exchange code to an index and returns its full name through stNazUpl_EXCHback.
    ''' An unknown code is added to the unknown-exchange section and saved to BookExchOther when a
    ''' name is available for it.
    ''' </summary>
    Public Function FceIndExchan(ByVal st_EXCH As String, ByRef stNazUpl_EXCHback As String) As Short
        Dim boBreak As Boolean
        Dim in_EXCHback As Short

        Dim st_Ucase_CELE4 As String
        Dim st_Ucase4 As String
        ' A non-empty name from the caller counts as already known. The database lookup is
        ' skipped, and that name is stored and inserted as the full name.
        boBreak = Not (stNazUpl_EXCHback = "")

        st_Ucase_CELE4 = Trim(st_EXCH)
        ' Drops one leading minus and keeps at most four characters, uppercased: "-abcd " trims to
        ' "-abcd" and becomes "ABCD".
        st_Ucase4 = UCase(IIf(Mid(st_Ucase_CELE4, 1, 1) = "-", Mid(st_Ucase_CELE4, 2, 4), Mid(st_Ucase_CELE4, 1, 4)))

        Dim inI01 As Short
        ' Configured exchanges occupy 0..inIndExchanMax of arSazKan*, so a match here returns a
        ' non-negative index.
        For inI01 = inIndExchanMin To inIndExchanMax
            If UCase(arSazKanNazZkr(inI01)) = st_Ucase4 Then
                stNazUpl_EXCHback = arSazKanNazUpl(inI01)
                in_EXCHback = inI01
                Return in_EXCHback
            End If
        Next

        ' Unknown exchanges come back negated, so slot 2 of arNnExBo* is returned as -2. Slot 0 is
        ' never used, which keeps 0 meaning a configured entry.
        For inI01 = inIndNnExchMin To inIndNnExchMax
            If UCase(arNnExBoNazZkr(inI01)) = st_Ucase4 Then
                stNazUpl_EXCHback = arNnExBoNazUpl(inI01)
                in_EXCHback = -inI01
                Return in_EXCHback
            End If
        Next

        Dim st_DB_EXCH_NazUplCELE As String
        Dim firstinsertnotupdate As Boolean

        st_DB_EXCH_NazUplCELE = ""
        ' Both unknown sections share the 0..199 arrays, with bookmakers after exchanges, so
        ' inIndNnBookMax is the last used slot. At 199 nothing more can be added and the result is
        ' -999, though the full name may still be filled for the caller.
        If inIndNnBookMax >= inIndNnExBoDef Then

            in_EXCHback = -999
            If boBreak = False Then
                'předchozí chování
                Try
                    ' Exchanges are keyed in BookExchOther by the code with its minus, e.g.
                    ' "-ABCD".
                    st_DB_EXCH_NazUplCELE = modDatabase.taBookExchOther.ScalarQuery_BookExchOther("-" & st_Ucase4)
                    stNazUpl_EXCHback = st_DB_EXCH_NazUplCELE
                Catch expErr00 As Exception
                    ' If the database query throws, the full name is taken from wcTabBookExch
                    ' instead, and a non-empty result is treated like a caller-supplied name.
                    stNazUpl_EXCHback = FceSaKa_Saka4ToNaz(st_Ucase4) 'FceSaKaToNaz - ASI MÉ ŘEŠENÍ - asi smírnější než rezignovat
                    If stNazUpl_EXCHback <> "" Then
                        boBreak = True 'uţ existuje + naplnil jsem stNAZ_SaKa
                    End If
                End Try
            End If

        Else

            firstinsertnotupdate = False
            If boBreak = False Then

                'Funguje i pro situaci, kdy uţ existuje a pouze aktualizuju - týká se pro TipsFaceTV! 
                Try
                    st_DB_EXCH_NazUplCELE = modDatabase.taBookExchOther.ScalarQuery_BookExchOther("-" & st_Ucase4)
                    ' Set only after the query returns without throwing; its result then serves as
                    ' the full name.
                    firstinsertnotupdate = True
                    stNazUpl_EXCHback = st_DB_EXCH_NazUplCELE
                Catch expErr01 As Exception
                    stNazUpl_EXCHback = FceSaKa_Saka4ToNaz(st_Ucase4) 'FceSaKaToNaz' - ASI MÉ ŘEŠENÍ - asi smírnější než rezignovat
                    If stNazUpl_EXCHback <> "" Then
                        boBreak = True 'uţ existuje + naplnil jsem stNAZ_SaKa
                    End If
                End Try

            End If

            ' With no caller name, no wcTabBookExch name and no successful query, nothing is
            ' recorded and -999 is returned.
            If (boBreak = False) And (firstinsertnotupdate = False) Then
                in_EXCHback = -999
            Else

                'Přidám nový záznam do poľe **************************************************************************************
                Dim inI02 As Short
                ' Moves every unknown bookmaker up one slot. Walking downward copies each entry
                ' before it is overwritten, and this frees the slot just after the last unknown
                ' exchange. Example: exchanges 1..1 and bookmakers 2..3 become exchanges 1..2 and
                ' bookmakers 3..4, with the new exchange at 2.
                For inI02 = inIndNnBookMax To inIndNnBookMin Step -1
                    arNnExBoNazZkr(inI02 + 1) = arNnExBoNazZkr(inI02)
                    arNnExBoNazUpl(inI02 + 1) = arNnExBoNazUpl(inI02)
                Next
                ' All three bounds move together so the sections stay contiguous; the full-table
                ' check above keeps inIndNnBookMax at most 199 after this.
                inIndNnBookMax = inIndNnBookMax + 1
                inIndNnBookMin = inIndNnBookMin + 1
                inIndNnExchMax = inIndNnExchMax + 1
                ' The trimmed four-letter code compared above is stored, without the leading
                ' minus.
                arNnExBoNazZkr(inIndNnExchMax) = st_Ucase4

                ' The full name comes from the caller or wcTabBookExch when boBreak is set, and
                ' otherwise from the database query.
                arNnExBoNazUpl(inIndNnExchMax) = IIf(boBreak, stNazUpl_EXCHback, st_DB_EXCH_NazUplCELE)
                in_EXCHback = -inIndNnExchMax

                ' A name read from the database is already stored there, so only a name from the
                ' caller or from wcTabBookExch is written back.
                If boBreak = False Then
                    stNazUpl_EXCHback = st_DB_EXCH_NazUplCELE
                Else
                    ' firstinsertnotupdate is set only by a successful query. Without it a new row
                    ' is inserted; with it an existing row is updated only when the stored name
                    ' differs.
                    If firstinsertnotupdate = False Then
                        Try
                            ' Database errors here are swallowed; they only stop in the debugger
                            ' when boVyvojProstr is set.
                            modDatabase.taBookExchOther.InsertQuery_BookExchOther("-" & st_Ucase4, stNazUpl_EXCHback)
                        Catch expErr02 As Exception
                            ' chyba DB
                            If boVyvojProstr Then Stop
                        End Try
                    Else
                        If stNazUpl_EXCHback <> st_DB_EXCH_NazUplCELE Then
                            Try
                                modDatabase.taBookExchOther.UpdateQuery_BookExchOther(stNazUpl_EXCHback, "-" & st_Ucase4)
                            Catch expErr02 As Exception
                                ' chyba DB
                                If boVyvojProstr Then Stop
                            End Try
                        End If
                    End If
                End If

            End If

        End If

        FceIndExchan = in_EXCHback

    End Function

    ''' <summary>
    ''' Same lookup and recording as FceIndExchan, but for bookmakers. No minus is stripped, the
    ''' database key is the argument exactly as passed, and a new unknown bookmaker is simply
    ''' appended because the bookmaker section ends arNnExBo*.
    ''' </summary>
    Public Function FceIndBookma(ByVal stBOOK As String, ByRef stNazUpl_BOOKback As String) As Short
        Dim boBreak As Boolean
        Dim in_BOOKback As Short

        Dim st_Ucase_CELE4 As String
        Dim st_Ucase4 As String
        boBreak = Not (stNazUpl_BOOKback = "")

        st_Ucase_CELE4 = Trim(stBOOK)
        ' At most four trimmed, uppercased characters are compared, so "abcdef" matches a stored
        ' "ABCD".
        st_Ucase4 = UCase(Mid(st_Ucase_CELE4, 1, 4))

        Dim inI01 As Short
        For inI01 = inIndBookmaMin To inIndBookmaMax
            If UCase(arSazKanNazZkr(inI01)) = st_Ucase4 Then
                stNazUpl_BOOKback = arSazKanNazUpl(inI01)
                in_BOOKback = inI01
                Return in_BOOKback
            End If
        Next

        ' A match among unknown bookmakers is returned negated, like unknown exchanges.
        For inI01 = inIndNnBookMin To inIndNnBookMax
            If UCase(arNnExBoNazZkr(inI01)) = st_Ucase4 Then
                stNazUpl_BOOKback = arNnExBoNazUpl(inI01)
                in_BOOKback = -inI01
                Return in_BOOKback
            End If
        Next

        ' ******** Metoda 4 SAKA Beru Ĺpln² UP-N┴ZEV ********************************************************

        Dim st_DB_Book_NazUplCELE As String
        Dim firstinsertnotupdate As Boolean

        st_DB_Book_NazUplCELE = ""
        ' A full table (inIndNnBookMax at 199) gives -999, but the name lookups below may still
        ' fill stNazUpl_BOOKback.
        If inIndNnBookMax >= inIndNnExBoDef Then

            in_BOOKback = -999
            If boBreak = False Then
                'předchozí chování
                Try
                    ' Unlike the in-memory search, which uses the trimmed four-character code, the
                    ' database lookup uses the raw argument as its key.
                    st_DB_Book_NazUplCELE = modDatabase.taBookExchOther.ScalarQuery_BookExchOther(stBOOK)
                    stNazUpl_BOOKback = st_DB_Book_NazUplCELE
                Catch expErr00 As Exception
                    stNazUpl_BOOKback = FceSaKa_Saka4ToNaz(st_Ucase4) 'FceSaKaToNaz - ASI MÉ ŘEŠENÍ - asi smírnější než rezignovat
                    If stNazUpl_BOOKback <> "" Then
                        boBreak = True 'uţ existuje + naplnil jsem stNAZ_SaKa
                    End If
                End Try
            End If

        Else

            firstinsertnotupdate = False
            If boBreak = False Then

                'Funguje i pro situaci, kdy uţ existuje a pouze aktualizuju - týká se pro TipsFaceTV! ***********
                Try
                    st_DB_Book_NazUplCELE = modDatabase.taBookExchOther.ScalarQuery_BookExchOther(stBOOK)
                    firstinsertnotupdate = True
                    stNazUpl_BOOKback = st_DB_Book_NazUplCELE
                Catch expErr01 As Exception
                    stNazUpl_BOOKback = FceSaKa_Saka4ToNaz(st_Ucase4) 'FceSaKaToNaz' - ASI MÉ ŘEŠENÍ - asi smírnější než rezignovat
                    If stNazUpl_BOOKback <> "" Then
                        boBreak = True 'uţ existuje + naplnil jsem stNAZ_SaKa
                    End If
                End Try

            End If

            If (boBreak = False) And (firstinsertnotupdate = False) Then
                in_BOOKback = -999
            Else

                'Přidám nový záznam do poľe **************************************************************************************
                inIndNnBookMax = inIndNnBookMax + 1
                arNnExBoNazZkr(inIndNnBookMax) = stBOOK
                arNnExBoNazUpl(inIndNnBookMax) = IIf(boBreak, stNazUpl_BOOKback, st_DB_Book_NazUplCELE)
                in_BOOKback = -inIndNnBookMax

                If boBreak = False Then
                    stNazUpl_BOOKback = st_DB_Book_NazUplCELE
                Else
                    If firstinsertnotupdate = False Then
                        Try
                            modDatabase.taBookExchOther.InsertQuery_BookExchOther(stBOOK, stNazUpl_BOOKback)
                        Catch expErr02 As Exception
                            ' chyba DB
                            If boVyvojProstr Then Stop
                        End Try
                    Else
                        If stNazUpl_BOOKback <> st_DB_Book_NazUplCELE Then
                            Try
                                modDatabase.taBookExchOther.UpdateQuery_BookExchOther(stNazUpl_BOOKback, stBOOK)
                            Catch expErr02 As Exception
                                ' chyba DB
                                If boVyvojProstr Then Stop
                            End Try
                        End If
                    End If
                End If

            End If

        End If

        FceIndBookma = in_BOOKback

    End Function

    ''' <summary>
    ''' An index is an exchange when it lies in 0..inIndExchanMax or, negated, in
    ''' inIndNnExchMin..inIndNnExchMax; bookmaker indexes and -999 give False.
    ''' </summary>
    Public Function FceSaKaIsExchan(ByVal shIND_SAKA As Short) As Boolean
        Dim boExch As Boolean

        boExch = (shIND_SAKA >= 0) And (shIND_SAKA <= inIndExchanMax)
        If (boExch = False) And (shIND_SAKA < 0) Then
            'NěNašiSa-kancelář
            shIND_SAKA = System.Math.Abs(shIND_SAKA)
            boExch = (shIND_SAKA >= inIndNnExchMin) And (shIND_SAKA <= inIndNnExchMax)
        End If

        FceSaKaIsExchan = boExch
    End Function

    ''' <summary>
    ''' Positive indexes read arSazKanNazZkr and negative ones read arNnExBoNazZkr at the absolute
    ''' value. Anything past the last bookmaker in either table gives "????".
    ''' </summary>
    Public Function FceSazKanNazZkr4(ByVal shIND_SAKA As Short) As String
        '  Vrací    - krátký název
        FceSazKanNazZkr4 = ""

        If shIND_SAKA >= 0 Then
            If shIND_SAKA > inIndBookmaMax Then

                Return "????"
            End If
            Return arSazKanNazZkr(shIND_SAKA)
        End If

        shIND_SAKA = System.Math.Abs(shIND_SAKA)

        ' inIndNnBookMax bounds both unknown sections because bookmakers follow exchanges, so
        ' -999, beyond the 199 slots, returns "????".
        If shIND_SAKA > inIndNnBookMax Then
            Return "????"
        End If

        Return arNnExBoNazZkr(shIND_SAKA)

    End Function

    ''' <summary>
    ''' Like FceSazKanNazZkr4 but marks exchanges with a leading minus, the form FceIndBooExc
    ''' accepts: a configured exchange "ABCD" returns "-ABCD".
    ''' </summary>
    Public Function FceSazKanNazZkr5(ByVal shIND_SAKA As Short) As String
        '  Vrací    - krátký název

        If shIND_SAKA >= 0 Then
            If shIND_SAKA > inIndBookmaMax Then
                Return "????"
            End If
            If shIND_SAKA <= inIndExchanMax Then
                Return "-" & arSazKanNazZkr(shIND_SAKA)
            End If
            Return arSazKanNazZkr(shIND_SAKA)
        End If

        shIND_SAKA = System.Math.Abs(shIND_SAKA)

        If shIND_SAKA > inIndNnBookMax Then
            Return "????"
        End If
        ' Negative indexes up to inIndNnExchMax are unknown exchanges, because that section starts
        ' at 1 and comes before the bookmakers.
        If shIND_SAKA <= inIndNnExchMax Then
            Return "-" & arNnExBoNazZkr(shIND_SAKA)
        End If

        Return arNnExBoNazZkr(shIND_SAKA)

    End Function

    ''' <summary>
    ''' Full-name counterpart of FceSazKanNazZkr4, with the same "????" bounds.
    ''' </summary>
    Public Function FceSazKanNazUpl(ByVal shIND_SAKA As Short) As String
        '  Vrací    - úplný název
        If shIND_SAKA >= 0 Then
            If shIND_SAKA > inIndBookmaMax Then
                Return "????"
            End If
            Return arSazKanNazUpl(shIND_SAKA)
        End If

        shIND_SAKA = System.Math.Abs(shIND_SAKA)

        If shIND_SAKA > inIndNnBookMax Then
            Return "????"
        End If

        FceSazKanNazUpl = arNnExBoNazUpl(shIND_SAKA)

        ' An unknown entry recorded without a name falls back to its stored short code.
        If FceSazKanNazUpl = "" Then 'ASI MÉ ŘEŠENÍ - asi smírnější než řešit
            FceSazKanNazUpl = arNnExBoNazZkr(shIND_SAKA)
        End If

    End Function

    ''' <summary>
    ''' Prefixes the full name with a minus only for exchanges, as decided by FceSaKaIsExchan; a
    ''' bookmaker's name is returned unchanged.
    ''' </summary>
    Public Function FceSazKanNazUpl_MinExchan(ByVal shIND_SAKA As Short) As String
        ' Mím pro ekd-Exchan ""
        Dim boExchan As Boolean

        boExchan = FceSaKaIsExchan(shIND_SAKA)

        FceSazKanNazUpl_MinExchan = IIf(boExchan, "-", "") & FceSazKanNazUpl(shIND_SAKA)

    End Function

    ''' <summary>
    ''' Unknown entries carry no currency and are reported as EUR. A non-negative index is used
    ''' directly, so it must lie within the 0..49 array.
    ''' </summary>
    Public Function FceSazKanKod_MeShIn(ByVal shIN_SAKA As Short) As String
        'Vrací       - kód měny
        If shIN_SAKA < 0 Then
            Return "EUR"
        End If

        Return arSazKanKod_Me(shIN_SAKA)
    End Function

    ''' <summary>
    ''' The fee is stored in percent; unknown and out-of-range indexes give 0.
    ''' </summary>
    Public Function FceSazKanTaxShIn(ByVal shIN_SAKA As Short) As Single
        'Vrací       - % poplatek
        If (shIN_SAKA < 0) Or (shIN_SAKA > inIndBookmaMax) Then
            Return 0.0#
        End If

        Return arSazKanTax(shIN_SAKA)
    End Function

    Public Function FceKoefDanBacLayExch(ByVal shIND_SAKA As Short) As Single
        If (shIND_SAKA < 0) Or (shIND_SAKA > inIndBookmaMax) Then
            Return 0.0#
        End If
        ' Turns the percent fee into a fraction: a stored 5 gives 0.05.
        Return 0.01 * arSazKanTax(shIND_SAKA)
    End Function

    ''' <summary>
    ''' Unknown and out-of-range entries are never active.
    ''' </summary>
    Public Function FceSazKanAktiv(ByVal shIND_SAKA As Short) As Boolean
        'Vrací       - True pokud je SK Aktivní, jinak False
        If (shIND_SAKA < 0) Or (shIND_SAKA > inIndBookmaMax) Then
            Return False
        End If
        Return arSazKanAktiv(shIND_SAKA)
    End Function

    ''' <summary>
    ''' Reloads the exchange section 0..inIndExchanMax of arSazKan* from the Exch table and returns
    ''' the active codes through stSEZN_ExchAKT. It returns False on a failed fill, too many rows,
    ''' no rows, an error while reading rows or an unknown currency code. FceInitCtiBook must run
    ''' afterwards because bookmakers are placed from inIndExchanMax+1.
    ''' </summary>
    Public Function FceInitCtiExch(ByRef stSEZN_ExchAKT As String) As Boolean
        Dim boInitOK As Boolean
        boInitOK = True
        stSEZN_ExchAKT = "|"

        Try
            Dim tableExch As New ZalteVikSQLiDataSet.ExchDataTable
            Try
                taExch.Fill(tableExch)
            Catch expErr As Exception
                MsgBox(modJazykyReg.FceTextJA("NEÚSPĚŠNÉ otevření") & " " & modJazykyReg.FceTextJA("DATABÁZE") & " !!!" & vbCrLf & "( " & modDatabase.stPathMdb & " - Exch )", vbCritical)
                ' chyba DB
                If boVyvojProstr Then Stop
                ' A failed fill reports the database path and returns before any array is touched.
                Return False
            End Try

            Dim inI01 As Integer
            ' Clears all 50 slots, bookmakers included, until FceInitCtiBook refills them;
            ' arSazKanAktiv is left as it was.
            For inI01 = 0 To inIndBookmaDef
                arSazKanTax(inI01) = 0.0#
                arSazKanNazZkr(inI01) = ""
                arSazKanKod_Me(inI01) = ""
                arSazKanNazUpl(inI01) = ""
            Next inI01

            ' Starts at -1 so the first row lands at index 0. An empty table leaves it at -1,
            ' which is caught below.
            inIndExchanMax = inIndExchanMin - 1

            Dim stSEZN_Exch As String
            Dim boExchAkt As Boolean
            Dim boExchDef As Boolean
            Dim dbEx_Tax As Double
            Dim stMeKod_Me As String
            Dim stNazev As String

            ' -1 means no default has been seen yet. The last row with boExchDef wins, and 0 is
            ' used when no row has it.
            inExchDef = -1

            For Each rowActExch As ZalteVikSQLiDataSet.ExchRow In tableExch.Rows

                boExchAkt = CType(rowActExch("boExchAkt"), Boolean)

                ' Counting continues past the limit, but rows beyond index 49 are not stored and
                ' fail the load. The message appears once, when the count first reaches index 50.
                inIndExchanMax = inIndExchanMax + 1
                If inIndExchanMax > inIndBookmaDef Then
                    boInitOK = False

                    If inIndExchanMax = 50 Then
                        MsgBox(modJazykyReg.FceTextJA("POVOLENO maximálně") & " " & inIndBookmaDef & " " & modJazykyReg.FceTextJA("sázkových kanceláří a burz") & " !!!", vbCritical)
                    End If

                Else

                    ' The active list keeps the whole stExch4 value, while the table below keeps
                    ' only its first four characters.
                    stSEZN_Exch = rowActExch("stExch4")
                    If boExchAkt Then
                        stSEZN_ExchAKT = stSEZN_ExchAKT & UCase(stSEZN_Exch) & "|"
                    End If

                    stNazev = rowActExch("stExchName")
                    stMeKod_Me = rowActExch("stExchCur")
                    ' A fee that cannot be converted to a number becomes 0 instead of failing the
                    ' load.
                    Try
                        dbEx_Tax = CType(rowActExch("dbExchTax"), Double)
                    Catch exp As Exception
                        dbEx_Tax = 0.0#
                    End Try

                    boExchDef = CType(rowActExch("boExchDef"), Boolean)
                    If boExchDef Then
                        inExchDef = inIndExchanMax
                    End If

                    ' Codes are cut to four characters to match the four-character comparison in
                    ' FceIndExchan; currency codes are uppercased.
                    arSazKanNazZkr(inIndExchanMax) = Mid(stSEZN_Exch, 1, 4)
                    arSazKanNazUpl(inIndExchanMax) = stNazev
                    arSazKanKod_Me(inIndExchanMax) = UCase(Mid(stMeKod_Me, 1, 4))
                    arSazKanTax(inIndExchanMax) = dbEx_Tax
                    arSazKanAktiv(inIndExchanMax) = boExchAkt
                End If

            Next

        Catch expErr As Exception
            ' Any exception inside the loop, such as a column value that cannot be converted,
            ' fails the load without a message.
            boInitOK = False
        End Try

        If boInitOK Then

            ' With no exchange at all, the load fails and a default exchange row is inserted so a
            ' later load finds one; an insert error is ignored.
            If inIndExchanMax < 0 Then

                boInitOK = False
                MsgBox(modJazykyReg.FceTextJA("musí být minimálně").ToUpper & " - 1 " & modJazykyReg.FceTextJA("AKTIVNÍ sázkařská burza") & " !!!", vbCritical)

                Try
                    modDatabase.taExch.InsertQuery("BEFA", "BetFair", "EUR", " ", "5", True, True, 0, 0)
                Catch expErr2 As Exception
                    ' chyba DB
                    If boVyvojProstr Then Stop
                End Try
            Else
                If inExchDef < 0 Then
                    inExchDef = 0
                End If
            End If

            ' *** KONTROLA správnosti NAZVŮ MĚN ****
            Dim boMsgBox_A As Boolean = False
            ' Allowed codes are EUR, USD, GBP and the extra currency from FceInitCtiCurr. A stored
            ' "usd" passes because it was uppercased above, but "USD " with a trailing space does
            ' not.
            Dim stSezZnamMen As String = "|EUR|USD|GBP|"
            If boMenaCU4_Akt Then stSezZnamMen = stSezZnamMen & stMenaCU4_Akt & "|"
            If inIndExchanMax > inIndBookmaDef Then inIndExchanMax = inIndBookmaDef 'jen pro jistotu = tu uţ málem 
            Dim inI As Integer
            For inI = inIndExchanMin To inIndExchanMax

                If InStr(stSezZnamMen, "|" & arSazKanKod_Me(inI) & "|") = 0 Then
                    boInitOK = False
                    ' Only the first unknown currency is shown, but every unknown one keeps the
                    ' result False.
                    If boMsgBox_A = False Then
                        boMsgBox_A = True
                        MsgBox(modJazykyReg.FceTextJA("NEZNÁMÝ KÓD MĚNY") & " '" & arSazKanKod_Me(inI) & "' " & modJazykyReg.FceTextJA("v tabulce") & " " & modJazykyReg.FceTextJA("Sázkařské burzy") & " (Book) !!!", MsgBoxStyle.Critical)
                    End If
                End If

            Next inI

        End If

        FceInitCtiExch = boInitOK

    End Function

    ''' <summary>
    ''' Fills the bookmaker section of arSazKan* directly after the exchanges and returns the active
    ''' codes through stSEZN_BookAKT. It relies on inIndExchanMax from FceInitCtiExch: with three
    ''' exchanges at 0..2, bookmakers start at 3 and at most 47 fit before index 49.
    ''' </summary>
    Public Function FceInitCtiBook(ByRef stSEZN_BookAKT As String) As Boolean
        Dim boInitOK As Boolean
        boInitOK = True
        stSEZN_BookAKT = "|"

        Try
            Dim tableBook As New ZalteVikSQLiDataSet.BookDataTable
            Try
                taBook.Fill(tableBook)
            Catch expErr As Exception
                MsgBox(modJazykyReg.FceTextJA("NEÚSPĚŠNÉ otevření") & " " & modJazykyReg.FceTextJA("DATABÁZE") & " !!!" & vbCrLf & "( " & modDatabase.stPathMdb & " - Book )", vbCritical)
                ' chyba DB
                If boVyvojProstr Then Stop
                Return False
            End Try

            Dim inI01 As Integer
            ' Clears only the slots above the exchanges, arSazKanAktiv included, so the exchange
            ' data loaded before is kept.
            For inI01 = inIndExchanMax + 1 To inIndBookmaDef
                arSazKanTax(inI01) = 0.0#
                arSazKanNazZkr(inI01) = ""
                arSazKanKod_Me(inI01) = ""
                arSazKanAktiv(inI01) = False
                arSazKanNazUpl(inI01) = ""
            Next inI01

            ' inIndBookmaMax starts one below inIndBookmaMin, so an empty table leaves it equal to
            ' inIndExchanMax, the condition tested below.
            inIndBookmaMin = inIndExchanMax + 1
            inIndBookmaMax = inIndExchanMax
            ' inBookDef starts on the last exchange, outside the bookmaker range, and is moved to
            ' inIndBookmaMin below when no row is marked default.
            inBookDef = inIndExchanMax

            Dim stSEZN_Book As String
            Dim boBookAkt As Boolean
            Dim boBookDef As Boolean
            Dim dbEx_Tax As Double
            Dim stMeKod_Me As String
            Dim stNazev As String

            For Each rowActBook As ZalteVikSQLiDataSet.BookRow In tableBook.Rows

                boBookAkt = CType(rowActBook("boBookAkt"), Boolean)

                inIndBookmaMax = inIndBookmaMax + 1
                If inIndBookmaMax > inIndBookmaDef Then
                    boInitOK = False

                    ' The shared limit counts exchanges too, so the message appears when the
                    ' combined index first reaches 50.
                    If inIndBookmaMax = 50 Then
                        MsgBox(modJazykyReg.FceTextJA("POVOLENO maximálně") & " " & inIndBookmaDef & " " & modJazykyReg.FceTextJA("sázkových kanceláří a burz") & " !!!", vbCritical)
                    End If

                Else

                    stSEZN_Book = rowActBook("stBook4")
                    If boBookAkt Then
                        stSEZN_BookAKT = stSEZN_BookAKT & UCase(stSEZN_Book) & "|"
                    End If

                    stNazev = rowActBook("stBookName")
                    stMeKod_Me = rowActBook("stBookCur")
                    Try
                        dbEx_Tax = CType(rowActBook("dbBookTax"), Double)
                    Catch exp As Exception
                        dbEx_Tax = 0.0#
                    End Try

                    boBookDef = CType(rowActBook("boBookDef"), Boolean)
                    If boBookDef Then
                        inBookDef = inIndBookmaMax
                    End If

                    arSazKanNazZkr(inIndBookmaMax) = Mid(stSEZN_Book, 1, 4)
                    arSazKanNazUpl(inIndBookmaMax) = stNazev
                    arSazKanKod_Me(inIndBookmaMax) = UCase(Mid(stMeKod_Me, 1, 4))
                    arSazKanTax(inIndBookmaMax) = dbEx_Tax
                    arSazKanAktiv(inIndBookmaMax) = boBookAkt

                End If

            Next

        Catch expErr As Exception
            boInitOK = False
        End Try

        If boInitOK Then

            ' With no bookmaker rows, the load fails and a default bookmaker row is inserted for
            ' the next load.
            If inIndBookmaMax <= inIndExchanMax Then
                boInitOK = False
                MsgBox(modJazykyReg.FceTextJA("musí být minimálně").ToUpper & " - 1 " & modJazykyReg.FceTextJA("AKTIVNÍ sázková kancelář") & " !!!", vbCritical)

                Try
                    modDatabase.taBook.InsertQuery("PINA", "PinnacleSports", "EUR", " ", "0", True, True, 0, 0)
                Catch expErr2 As Exception
                    ' chyba DB
                    If boVyvojProstr Then Stop
                End Try
            Else
                If inBookDef < inIndBookmaMin Then inBookDef = inIndBookmaMin
            End If

            Dim boMsgBox_A As Boolean = False
            ' Same currency check as for exchanges, over the bookmaker range only.
            Dim stSezZnamMen As String = "|EUR|USD|GBP|"
            If boMenaCU4_Akt Then stSezZnamMen = stSezZnamMen & stMenaCU4_Akt & "|"
            If inIndBookmaMax > inIndBookmaDef Then inIndBookmaMax = inIndBookmaDef 'jen pro jistotu = tu uţ málem 
            Dim inI As Integer
            For inI = inIndBookmaMin To inIndBookmaMax

                If InStr(stSezZnamMen, "|" & arSazKanKod_Me(inI) & "|") = 0 Then
                    boInitOK = False
                    If boMsgBox_A = False Then
                        boMsgBox_A = True
                        MsgBox(modJazykyReg.FceTextJA("NEZNÁMÝ KÓD MĚNY") & " '" & arSazKanKod_Me(inI) & "' " & modJazykyReg.FceTextJA("v tabulce") & " " & modJazykyReg.FceTextJA("Sázkové kanceláře") & " (Book) !!!", MsgBoxStyle.Critical)
                    End If
                End If

            Next inI

        End If

        FceInitCtiBook = boInitOK
    End Function

    ''' <summary>
    ''' Finds the wcTabBookExch row whose column 0 equals the code and returns its column 1, or an
    ''' empty string when FindSR returns a negative index.
    ''' </summary>
    Public Function FceSaKa_Saka4ToNaz(ByVal stSaKa_4 As String) As String
        Dim stNAZ_SaKa As String
        Dim inII_book As Long
        With wcTabBookExch
            inII_book = .FindSR(0, stSaKa_4)
            If inII_book < 0 Then
                stNAZ_SaKa = ""
            Else
                stNAZ_SaKa = .Item(1, inII_book)
            End If
        End With
        Return stNAZ_SaKa
    End Function

    ''' <summary>
    ''' Maps a full name to a four-letter code and reports through boNALEZ_wcTabBookExch whether it
    ''' came from wcTabBookExch. A row that passes FceTestShodDefTea1_3 against columns 3, 4 and 5
    ''' joined with backslashes supplies its column 0. Otherwise an unused code is built from
    ''' letters of the name. A generated code is not added to wcTabBookExch here.
    ''' </summary>
    Public Function FceSaKaNazTo_SaKa4(ByVal stNAZ_SaKa As String, ByRef boNALEZ_wcTabBookExch As Boolean) As String

        ' ======= POMOCNÁ FCE Z FCE FceNajdiSaKaFTP() - ŘEŠ. KONT. PROBLÉMŮ SE STAHOVÁNÍM SOUBORU KURZŮ ===========

        Dim inII_book, inII_IndBook As Long
        Dim stNAZ_DB_SaKOA As String
        Dim stNAZ_SaKa_UCase As String
        Dim stSazKanJakNazev As String = ""
        boNALEZ_wcTabBookExch = False

        Dim stNAZ_SaKOAFULL_UCase As String = Trim(stNAZ_SaKa).ToUpper
        ' ===============     Řešení pokud je v BO_Table BookExch,
        ' kde v poli Name je obsaţeno přesně  jako ND_NAZ v Tipsport-TeplýchCcCc, pak stačí brát, pokud je to unikátní
        With wcTabBookExch
            ' The first row matched wins, so it decides among several matching rows.
            inII_IndBook = .CountSR()
            If inII_IndBook > 0 Then
                For inII_book = 0 To .CountSR - 1
                    If FceTestShodDefTea1_3(stNAZ_SaKOAFULL_UCase, UCase(.Item(3, inII_book)) & "\" & UCase(.Item(4, inII_book)) & "\" & UCase(.Item(5, inII_book)), "") Then
                        stSazKanJakNazev = .Item(0, inII_book)
                        boNALEZ_wcTabBookExch = True
                        GoTo KonecKdyvtomo
                    End If
                Next inII_book
            End If
        End With

        ' From here the code is built from the name as reduced by FceJenZnaky09_azAZ; the
        ' uppercased copy drives the length checks.
        stNAZ_SaKa = FceJenZnaky09_azAZ(stNAZ_SaKa)
        stNAZ_SaKa_UCase = UCase(stNAZ_SaKa)

        ' ============ Řešení pokud NENÍ v ////// wcBookExch /////, tak si podle pravidel doplnit zkratku a dát do wcBookExch

        Dim stSEZNczStrcAktBook_4 As String
        stSEZNczStrcAktBook_4 = "|"

        ' Collects every existing code as "|CODE|CODE|" so a candidate can be tested as a whole
        ' code, pipes included.
        With wcTabBookExch
            For inII_book = 0 To .CountSR - 1
                stNAZ_DB_SaKOA = .Item(1, inII_book)
                stSEZNczStrcAktBook_4 = stSEZNczStrcAktBook_4 & UCase(.Item(0, inII_book)) & "|"
            Next inII_book
        End With

        Dim boJizPokusil As Boolean = False

        Dim inIcyklA As Short
        Dim stSaKOATPismena As String
        Dim inIndexStr_stNAZ_SaKOAUp01 As Short
        Dim inIndexStr_stNAZ_SaKOAUp02 As Short
        Dim inIndexStr_stNAZ_SaKOAUp03 As Short
        Dim inDelkaNAZ_SaKOAUpl As Short
        Dim inIndexStr_stNAZ_SaKOAUp04 As Short

        ' Runs at most twice. The seventh step either restarts once with a padded copy of the name
        ' or gives up and returns "WXYZ".
        Do


            ' Steps 1–6 pick three letter positions, and each later character of the name is tried
            ' as the fourth letter. Example: for "ALPHABET", step 1 tries ALPH, ALPA, ALPB, ALPE
            ' and ALPT and returns the first one not yet used; step 2 starts from "ALH".
            For inIcyklA = 1 To 7

                Select Case inIcyklA
                    Case 1
                        stSaKOATPismena = "123"
                    Case 2
                        stSaKOATPismena = "124"
                    Case 3
                        stSaKOATPismena = "125"
                    Case 4
                        stSaKOATPismena = "134"
                    Case 5
                        stSaKOATPismena = "135"
                    Case 6
                        stSaKOATPismena = "145"
                    Case Else

                        ' On the second pass spaces are removed from the uppercased copy and a
                        ' 26-letter tail is appended. This lengthens it, so the length test
                        ' below admits more patterns; the letters are read from this copy
                        ' as well.
                        If boJizPokusil = False Then
                            ' vyřadím z long SaKa mezery
                            stNAZ_SaKa_UCase = Replace(stNAZ_SaKa_UCase, " ", "") & "XYZABCDEFGHIJKLMNOPQRSTUVW"
                            boJizPokusil = True
                            ' Continue Do jumps to the loop condition, which is now True, so the
                            ' steps restart from 1.
                            Continue Do
                        Else
                            ' poslední Šance

                            stSazKanJakNazev = "WXYZ"

                            GoTo KonecKdyvtomo
                        End If


                End Select

                inIndexStr_stNAZ_SaKOAUp01 = CShort(Mid(stSaKOATPismena, 1, 1))
                inIndexStr_stNAZ_SaKOAUp02 = CShort(Mid(stSaKOATPismena, 2, 1))
                inIndexStr_stNAZ_SaKOAUp03 = CShort(Mid(stSaKOATPismena, 3, 1))

                inDelkaNAZ_SaKOAUpl = stNAZ_SaKa_UCase.Length
                ' A pattern applies only when its third position lies before the end of the name,
                ' leaving a character for the fourth letter. "ABC" fits no pattern, and "ABCD"
                ' fits only step 1.
                If inIndexStr_stNAZ_SaKOAUp03 >= inDelkaNAZ_SaKOAUpl Then  ' Index 3 je v krati
                    '  Případ gde uţ jsou zkratky 4 A ve stSEZNczStrcAktBO_4 Nepouţity
                Else
                    ' Index 3 je v (<) pokusím se uhádnout
                    stSaKOATPismena = "|" & UCase(Mid(stNAZ_SaKa_UCase, inIndexStr_stNAZ_SaKOAUp01, 1) & Mid(stNAZ_SaKa_UCase, inIndexStr_stNAZ_SaKOAUp02, 1) & Mid(stNAZ_SaKa_UCase, inIndexStr_stNAZ_SaKOAUp03, 1))

                    ' The fourth letter is searched from just after the third position to the end
                    ' of the name.
                    For inIndexStr_stNAZ_SaKOAUp04 = inIndexStr_stNAZ_SaKOAUp03 + 1 To inDelkaNAZ_SaKOAUpl
                        stSazKanJakNazev = stSaKOATPismena & Mid(stNAZ_SaKa_UCase, inIndexStr_stNAZ_SaKOAUp04, 1).ToUpper & "|"

                        ' The comparison ignores case, and the surrounding pipes keep a candidate
                        ' from matching across two neighbouring codes.
                        If InStr(stSEZNczStrcAktBook_4, stSazKanJakNazev, CompareMethod.Text) = 0 Then
                            ' jedná sa o poslední Upper, ale uţ nebylo nikdy pouţito
                            stSazKanJakNazev = Replace(stSazKanJakNazev, "|", "")

                            GoTo KonecKdyvtomo

                        End If

                    Next inIndexStr_stNAZ_SaKOAUp04

                End If

            Next inIcyklA

        Loop While boJizPokusil = True


KonecKdyvtomo:
        Return stSazKanJakNazev
    End Function

    ''' <summary>
    ''' Resets all four currency slots, sets the preferred currency to slot 0 and clears the extra
    ''' currency, so a reload starts empty.
    ''' </summary>
    Public Sub SubNulujCurr()
        Dim inI01 As Integer
        For inI01 = 0 To 3
            arKurzEURtoCUR(inI01) = 0.0#
            arKurzPom03_02(inI01, 0) = 0.0#
            arKurzPom03_02(inI01, 1) = 0.0#
            arKurzPom03_02(inI01, 2) = 0.0#
        Next

        byCurrOpt = 0
        ' "???" with boMenaCU4_Akt False means no extra currency has been accepted.
        stMenaCU4_Akt = "???"
        boMenaCU4_Akt = False

    End Sub

    ''' <summary>
    ''' Reads the Curr table into the rate arrays: EUR in slot 0, USD in 1, GBP in 2 and the first
    ''' other currency in 3. It succeeds only when EUR, USD and GBP all appear with a positive
    ''' dbRateFromEur; the extra currency is optional. It must run before FceInitCtiExch and
    ''' FceInitCtiBook, whose currency checks accept stMenaCU4_Akt.
    ''' </summary>
    Public Function FceInitCtiCurr() As Boolean
        Dim boEURok As Boolean = False
        Dim boUSDok As Boolean = False
        Dim boGBPok As Boolean = False
        Dim boInitOK As Boolean = False

        Try
            Dim tableCurr As New ZalteVikSQLiDataSet.CurrDataTable
            Try
                taCurr.Fill(tableCurr)
            Catch expErr As Exception
                MsgBox(modJazykyReg.FceTextJA("NEÚSPĚŠNÉ otevření") & " " & modJazykyReg.FceTextJA("DATABÁZE") & " !!!" & vbCrLf & "( " & modDatabase.stPathMdb & " - Curr )", vbCritical)
                ' chyba DB
                If boVyvojProstr Then Stop
                Return False
            End Try

            'nuluju proměnné
            SubNulujCurr()

            Dim boCurrOpt As Boolean
            Dim dbRate_ As Double()
            ReDim dbRate_(2)
            Dim dbRateFromEur As Double

            Dim stCurr As String

            ' byCurrOpt ends as the slot of the last row flagged boCurrOpt; a flagged other
            ' currency counts only if it is the one taken into slot 3.
            For Each rowActCurr As ZalteVikSQLiDataSet.CurrRow In tableCurr

                boCurrOpt = CType(rowActCurr("boCurrOpt"), Boolean)
                stCurr = rowActCurr("stCurr")

                ' An unconvertible rate becomes 0, which leaves that currency's ok flag False.
                Try
                    dbRateFromEur = CType(rowActCurr("dbRateFromEur"), Double)
                Catch exp As Exception
                    dbRateFromEur = 0.0#
                End Try

                'podklady pro výpočet dbRateFromEur
                Try
                    dbRate_(0) = CType(rowActCurr("dbRate_0"), Double)
                Catch exp As Exception
                    dbRate_(0) = 0.0#
                End Try

                Try
                    dbRate_(1) = CType(rowActCurr("dbRate_1"), Double)
                Catch exp As Exception
                    dbRate_(1) = 0.0#
                End Try

                Try
                    dbRate_(2) = CType(rowActCurr("dbRate_2"), Double)
                Catch exp As Exception
                    dbRate_(2) = 0.0#
                End Try

                ' Codes match case-insensitively, and a later row for EUR, USD or GBP overwrites
                ' the earlier row's rates.
                Select Case stCurr.ToUpper
                    Case "EUR"
                        If dbRateFromEur > 0.0# Then boEURok = True
                        If boCurrOpt Then byCurrOpt = 0
                        arKurzEURtoCUR(0) = dbRateFromEur
                        arKurzPom03_02(0, 0) = dbRate_(0)
                        arKurzPom03_02(0, 1) = dbRate_(1)
                        arKurzPom03_02(0, 2) = dbRate_(2)

                    Case "USD"
                        If dbRateFromEur > 0.0# Then boUSDok = True
                        If boCurrOpt Then byCurrOpt = 1
                        arKurzEURtoCUR(1) = dbRateFromEur
                        arKurzPom03_02(1, 0) = dbRate_(0)
                        arKurzPom03_02(1, 1) = dbRate_(1)
                        arKurzPom03_02(1, 2) = dbRate_(2)

                    Case "GBP"
                        If dbRateFromEur > 0.0# Then boGBPok = True
                        If boCurrOpt Then byCurrOpt = 2
                        arKurzEURtoCUR(2) = dbRateFromEur
                        arKurzPom03_02(2, 0) = dbRate_(0)
                        arKurzPom03_02(2, 1) = dbRate_(1)
                        arKurzPom03_02(2, 2) = dbRate_(2)

                    Case Else
                        ' Only the first usable other currency is kept; later ones are ignored.
                        If boMenaCU4_Akt = False Then
                            ' Question marks and surrounding spaces are removed and the result is
                            ' forced to three characters: "czkk" becomes "CZK" and "ch" becomes
                            ' "CHX". "???" leaves an empty code, so that row is skipped and the
                            ' next other currency can still be taken.
                            stMenaCU4_Akt = Trim(Replace(stCurr.ToUpper, "?", ""))
                            If stMenaCU4_Akt = "" Then
                                stMenaCU4_Akt = "???"
                            Else
                                boMenaCU4_Akt = True
                                stMenaCU4_Akt = Mid(stMenaCU4_Akt & "XXX", 1, 3)
                                If boCurrOpt Then byCurrOpt = 3
                                arKurzEURtoCUR(3) = dbRateFromEur
                                arKurzPom03_02(3, 0) = dbRate_(0)
                                arKurzPom03_02(3, 1) = dbRate_(1)
                                arKurzPom03_02(3, 2) = dbRate_(2)
                            End If

                        End If

                End Select

            Next

        Catch expErr As Exception
            ' Any error while reading rows fails the load, though the rates already copied stay in
            ' the arrays.
            boEURok = False
            boUSDok = False
            boGBPok = False
        End Try

        ' All three base currencies need a positive rate.
        boInitOK = (boEURok And boUSDok And boGBPok)

        Return boInitOK
    End Function

End Module
