Option Strict Off
Option Explicit On

Partial Module modKurzyRutiny

    ''' <summary>
    ''' Builds the table in a fixed order. Whole odds come first, then halves, then the stepped
    ''' loops with denominators 4, 5, 8, 10, 20, 25, 40, 50 and 100, then single explicit entries.
    ''' Each later step skips any decimal key that already exists, so the earliest and smallest
    ''' denominator wins. For example, 1.50 keeps "1/2" and never becomes "2/4". The finished table
    ''' is then sorted on column 0.
    ''' </summary>
    Public Sub SubInitWcKurzyGB()

        'inicializace prohl§ëece Kurz§» pro sazkami ofici†ln រ kurzy hr†Ëe nab°zenÇ GB bookmakery
        wcKurzyGB = New wc_PoleSR : Dim re_KURZ As Double : Dim in_CYK As Integer : Dim ln_ID As Long : Dim ln_NEW As Long : Dim st_KURZ As String

        With wcKurzyGB

            .InitSR(2, 50, 10)

            ' Whole decimal odds 2 to 100 in steps of 1 map to "(d-1)/1". For example, 5 becomes
            ' "4/1". No lookup is needed because this is the first block.
            For in_CYK = 2 To 100

                .AddSR()
                ' The row just appended is the last one, so its index is CountSR - 1.
                ln_NEW = .CountSR - 1
                ' The three integer digits and three decimals give every key the same text shape.
                ' A lookup with FindSR only matches when the caller formats its value the same
                ' way.
                .Value(0, ln_NEW) = Format(in_CYK, "000.000")
                .Value(1, ln_NEW) = CStr(in_CYK - 1) & "/1"

            Next in_CYK

            ' From 102 to 200 only even odds are listed. For example, 150 becomes "149/1".
            For in_CYK = 102 To 200 Step 2

                .AddSR()
                ln_NEW = .CountSR - 1
                .Value(0, ln_NEW) = Format(in_CYK, "000.000")
                .Value(1, ln_NEW) = CStr(in_CYK - 1) & "/1"

            Next in_CYK

            ' From 205 to 500 the odds step by 5. For example, 250 becomes "249/1".
            For in_CYK = 205 To 500 Step 5

                .AddSR()
                ln_NEW = .CountSR - 1
                .Value(0, ln_NEW) = Format(in_CYK, "000.000")
                .Value(1, ln_NEW) = CStr(in_CYK - 1) & "/1"

            Next in_CYK

            ' From 510 to 1000 the odds step by 10.
            For in_CYK = 510 To 1000 Step 10

                .AddSR()
                ln_NEW = .CountSR - 1
                .Value(0, ln_NEW) = Format(in_CYK, "000.000")
                .Value(1, ln_NEW) = CStr(in_CYK - 1) & "/1"

            Next in_CYK

            ' Halves from 1.5 to 99.5 can never equal a whole number already stored, so they are
            ' added without a lookup.
            re_KURZ = 1.5

            Do

                .AddSR()
                ln_NEW = .CountSR - 1
                .Value(0, ln_NEW) = Format(re_KURZ, "000.000")
                ' The numerator is 2*(d-1), rounded by "#0" to a whole number. For example, 3.5
                ' gives "5/2".
                .Value(1, ln_NEW) = Format(2 * (re_KURZ - 1), "#0") & "/2"

                re_KURZ += 1

            Loop Until re_KURZ > 99.5

            ' Quarters from 1.25 to 49.75. Only those whose key is still missing are added. This
            ' leaves 1.25 as "1/4" and 1.75 as "3/4", while 1.5 and 2.0 keep their earlier
            ' fractions.
            re_KURZ = 1.25

            Do

                st_KURZ = Format(re_KURZ, "000.000")

                ' The key must be built with the same "000.000" format as the stored rows, or an
                ' existing entry would not be found.
                ln_ID = .FindSR(0, st_KURZ)

                ' The code treats a negative result as "not in the table yet".
                If ln_ID < 0 Then

                    'kurz zat°m v prohl§ëece nen› - dopln Ù »dky a nastav odpovÖdajŒcÇ vazbu
                    .AddSR()
                    ln_NEW = .CountSR - 1
                    .Value(0, ln_NEW) = Format(re_KURZ, "000.000")
                    ' Adding 0.25 repeatedly to a Double can leave a tiny residue. The "#0" format
                    ' rounds 4*(d-1) to a whole numerator, and the three-decimal key format
                    ' absorbs the same residue.
                    .Value(1, ln_NEW) = Format(4 * (re_KURZ - 1), "#0") & "/4"

                End If

                re_KURZ += 0.25

            Loop Until re_KURZ > 49.75

            ' Fifths from 1.2 to 29.8. Values already stored as halves or whole odds are kept. For
            ' example, 1.2 becomes "1/5", but 1.4 is stored as "2/5" and 1.5 keeps "1/2".
            re_KURZ = 1.2

            Do

                st_KURZ = Format(re_KURZ, "000.000")

                ln_ID = .FindSR(0, st_KURZ)

                If ln_ID < 0 Then

                    'kurz zat°m v prohl§ëece nen› - dopln Ù »dky a nastav odpovÖdajŒcÇ vazbu
                    .AddSR()
                    ln_NEW = .CountSR - 1
                    .Value(0, ln_NEW) = Format(re_KURZ, "000.000")
                    .Value(1, ln_NEW) = Format(5 * (re_KURZ - 1), "#0") & "/5"

                End If

                re_KURZ += 0.2

            Loop Until re_KURZ > 29.8

            ' Eighths up to 9.875. For example, 1.125 becomes "1/8" and 1.375 becomes "3/8", while
            ' 1.25 keeps its earlier "1/4".
            re_KURZ = 1.125

            Do

                st_KURZ = Format(re_KURZ, "000.000")

                ln_ID = .FindSR(0, st_KURZ)

                If ln_ID < 0 Then

                    'kurz zat°m v prohl§ëece nen› - dopln Ù »dky a nastav odpovÖdajŒcÇ vazbu
                    .AddSR()
                    ln_NEW = .CountSR - 1
                    .Value(0, ln_NEW) = Format(re_KURZ, "000.000")
                    .Value(1, ln_NEW) = Format(8 * (re_KURZ - 1), "#0") & "/8"

                End If

                re_KURZ += 0.125

            Loop Until re_KURZ > 9.875

            ' Tenths up to 9.9. For example, 1.1 becomes "1/10" and 1.3 becomes "3/10", because no
            ' smaller denominator has claimed them.
            re_KURZ = 1.1

            Do

                st_KURZ = Format(re_KURZ, "000.000")

                ln_ID = .FindSR(0, st_KURZ)

                If ln_ID < 0 Then

                    'kurz zat°m v prohl§ëece nen› - dopln Ù »dky a nastav odpovÖdajŒcÇ vazbu
                    .AddSR()
                    ln_NEW = .CountSR - 1
                    .Value(0, ln_NEW) = Format(re_KURZ, "000.000")
                    .Value(1, ln_NEW) = Format(10 * (re_KURZ - 1), "#0") & "/10"

                End If

                re_KURZ += 0.1

            Loop Until re_KURZ > 9.9

            ' Twentieths up to 4.95. For example, 1.05 becomes "1/20". Steps that land on tenths
            ' are skipped, because those keys already exist.
            re_KURZ = 1.05

            Do

                st_KURZ = Format(re_KURZ, "000.000")

                ln_ID = .FindSR(0, st_KURZ)

                If ln_ID < 0 Then

                    'kurz zat°m v prohl§ëece nen› - dopln Ù »dky a nastav odpovÖdajŒcÇ vazbu
                    .AddSR()
                    ln_NEW = .CountSR - 1
                    .Value(0, ln_NEW) = Format(re_KURZ, "000.000")
                    .Value(1, ln_NEW) = Format(20 * (re_KURZ - 1), "#0") & "/20"

                End If

                re_KURZ += 0.05

            Loop Until re_KURZ > 4.95

            ' Twenty-fifths up to 4.96. For example, 1.04 becomes "1/25".
            re_KURZ = 1.04

            Do

                st_KURZ = Format(re_KURZ, "000.000")

                ln_ID = .FindSR(0, st_KURZ)

                If ln_ID < 0 Then

                    'kurz zat°m v prohl§ëece nen› - dopln Ù »dky a nastav odpovÖdajŒcÇ vazbu
                    .AddSR()
                    ln_NEW = .CountSR - 1
                    .Value(0, ln_NEW) = Format(re_KURZ, "000.000")
                    .Value(1, ln_NEW) = Format(25 * (re_KURZ - 1), "#0") & "/25"

                End If

                re_KURZ += 0.04

            Loop Until re_KURZ > 4.96

            ' Fortieths up to 3.975. For example, 1.025 becomes "1/40".
            re_KURZ = 1.025

            Do

                st_KURZ = Format(re_KURZ, "000.000")

                ln_ID = .FindSR(0, st_KURZ)

                If ln_ID < 0 Then

                    'kurz zat°m v prohl§ëece nen› - dopln Ù »dky a nastav odpovÖdajŒcÇ vazbu
                    .AddSR()
                    ln_NEW = .CountSR - 1
                    .Value(0, ln_NEW) = Format(re_KURZ, "000.000")
                    .Value(1, ln_NEW) = Format(40 * (re_KURZ - 1), "#0") & "/40"

                End If

                re_KURZ += 0.025

            Loop Until re_KURZ > 3.975

            ' Fiftieths up to 3.98. For example, 1.02 becomes "1/50".
            re_KURZ = 1.02

            Do

                st_KURZ = Format(re_KURZ, "000.000")

                ln_ID = .FindSR(0, st_KURZ)

                If ln_ID < 0 Then

                    'kurz zat°m v prohl§ëece nen› - dopln Ù »dky a nastav odpovÖdajŒcÇ vazbu
                    .AddSR()
                    ln_NEW = .CountSR - 1
                    .Value(0, ln_NEW) = Format(re_KURZ, "000.000")
                    .Value(1, ln_NEW) = Format(50 * (re_KURZ - 1), "#0") & "/50"

                End If

                re_KURZ += 0.02

            Loop Until re_KURZ > 3.98

            ' Hundredths up to 2.99 fill every remaining two-decimal step. For example, 1.01
            ' becomes "1/100" and 1.03 becomes "3/100".
            re_KURZ = 1.01

            Do

                st_KURZ = Format(re_KURZ, "000.000")

                ln_ID = .FindSR(0, st_KURZ)

                If ln_ID < 0 Then

                    'kurz zat°m v prohl§ëece nen› - dopln Ù »dky a nastav odpovÖdajŒcÇ vazbu
                    .AddSR()
                    ln_NEW = .CountSR - 1
                    .Value(0, ln_NEW) = Format(re_KURZ, "000.000")
                    .Value(1, ln_NEW) = Format(100 * (re_KURZ - 1), "#0") & "/100"

                End If

                re_KURZ += 0.01

            Loop Until re_KURZ > 2.99

            ' Denominators that do not divide evenly are added with decimals already rounded to
            ' three places. They go through SubAddKurzGB, so a key that is already present keeps
            ' its first fraction.
            Call SubAddKurzGB(1.333R, "1/3")
            Call SubAddKurzGB(1.667R, "2/3")

            Call SubAddKurzGB(2.333R, "4/3")
            Call SubAddKurzGB(2.667R, "5/3")
            Call SubAddKurzGB(3.333R, "7/3")
            Call SubAddKurzGB(3.667R, "8/3")

            Call SubAddKurzGB(4.333R, "10/3")
            Call SubAddKurzGB(4.667R, "11/3")

            Call SubAddKurzGB(1.167R, "1/6")
            Call SubAddKurzGB(1.833R, "5/6")

            Call SubAddKurzGB(1.143R, "1/7")
            Call SubAddKurzGB(1.286R, "2/7")
            Call SubAddKurzGB(1.429R, "3/7")
            Call SubAddKurzGB(1.571R, "4/7")
            Call SubAddKurzGB(1.714R, "5/7")
            Call SubAddKurzGB(1.857R, "6/7")

            Call SubAddKurzGB(1.111R, "1/9")
            Call SubAddKurzGB(1.222R, "2/9")
            Call SubAddKurzGB(1.444R, "4/9")
            Call SubAddKurzGB(1.556R, "5/9")
            Call SubAddKurzGB(1.778R, "7/9")
            Call SubAddKurzGB(1.889R, "8/9")

            Call SubAddKurzGB(1.091R, "1/11")
            Call SubAddKurzGB(1.182R, "2/11")
            Call SubAddKurzGB(1.273R, "3/11")
            Call SubAddKurzGB(1.364R, "4/11")
            Call SubAddKurzGB(1.455R, "5/11")
            Call SubAddKurzGB(1.545R, "6/11")
            Call SubAddKurzGB(1.636R, "7/11")
            Call SubAddKurzGB(1.727R, "8/11")
            Call SubAddKurzGB(1.818R, "9/11")
            Call SubAddKurzGB(1.909R, "10/11")

            Call SubAddKurzGB(1.083R, "1/12")
            Call SubAddKurzGB(1.417R, "5/12")
            Call SubAddKurzGB(1.583R, "7/12")
            Call SubAddKurzGB(1.917R, "11/12")

            Call SubAddKurzGB(1.077R, "1/13")
            Call SubAddKurzGB(1.154R, "2/13")
            Call SubAddKurzGB(1.231R, "3/13")
            Call SubAddKurzGB(1.308R, "4/13")
            Call SubAddKurzGB(1.385R, "5/13")
            Call SubAddKurzGB(1.462R, "6/13")
            Call SubAddKurzGB(1.538R, "7/13")
            Call SubAddKurzGB(1.615R, "8/13")

            Call SubAddKurzGB(1.071R, "1/14")
            Call SubAddKurzGB(1.214R, "3/14")
            Call SubAddKurzGB(1.357R, "5/14")

            Call SubAddKurzGB(1.067R, "1/15")
            Call SubAddKurzGB(1.133R, "2/15")
            Call SubAddKurzGB(1.267R, "4/15")
            Call SubAddKurzGB(1.467R, "7/15")

            Call SubAddKurzGB(1.062R, "1/16")
            Call SubAddKurzGB(1.187R, "3/16")
            Call SubAddKurzGB(1.312R, "5/16")
            Call SubAddKurzGB(1.437R, "7/16")

            Call SubAddKurzGB(1.059R, "1/17")
            Call SubAddKurzGB(1.118R, "2/17")
            Call SubAddKurzGB(1.176R, "3/17")
            Call SubAddKurzGB(1.235R, "4/17")
            Call SubAddKurzGB(1.294R, "5/17")
            Call SubAddKurzGB(1.353R, "6/17")
            Call SubAddKurzGB(1.412R, "7/17")

            Call SubAddKurzGB(1.056R, "1/18")
            Call SubAddKurzGB(1.278R, "5/18")
            Call SubAddKurzGB(1.389R, "7/18")

            Call SubAddKurzGB(1.053R, "1/19")
            Call SubAddKurzGB(1.105R, "2/19")
            Call SubAddKurzGB(1.158R, "3/19")
            Call SubAddKurzGB(1.211R, "4/19")
            Call SubAddKurzGB(1.263R, "5/19")
            Call SubAddKurzGB(1.316R, "6/19")
            Call SubAddKurzGB(1.368R, "7/19")

            Call SubAddKurzGB(1.048R, "1/21")
            Call SubAddKurzGB(1.095R, "2/21")
            Call SubAddKurzGB(1.143R, "3/21")
            Call SubAddKurzGB(1.19R, "4/21")
            Call SubAddKurzGB(1.952R, "20/21")
            ' A repeated key such as 1.048 is ignored here, because SubAddKurzGB only adds missing
            ' keys.
            Call SubAddKurzGB(1.048R, "1/21")

            Call SubAddKurzGB(1.043R, "1/23")
            Call SubAddKurzGB(1.037R, "1/27")
            Call SubAddKurzGB(1.034R, "1/29")
            Call SubAddKurzGB(1.033R, "1/30")

            Call SubAddKurzGB(1.233R, "7/30")
            Call SubAddKurzGB(1.367R, "11/30")
            Call SubAddKurzGB(1.471R, "40/85")

            'setø†dØn› prohl§ëeky podle KurzHr
            .SortSR(0, 0, -999)

        End With

    End Sub

    ''' <summary>
    ''' Adds one decimal/fraction pair to the table only when the three-decimal key is absent, so
    ''' the first fraction stored for a key is never overwritten. It needs the table to exist first,
    ''' which SubInitWcKurzyGB arranges before calling it.
    ''' </summary>
    Private Sub SubAddKurzGB(ByVal dbKURZ_GB As Double, ByVal stKURZ_GB As String)

        'doplú»dek kurzu do prohl§ëeky bookmakersk§ch kurz§» uveden›ch britsk›m zp§sobem

        Dim ln_ID As Long : Dim st_KURZ As String

        With wcKurzyGB

            ' Rounding to three decimals means that, for example, 1.143 for "1/7" and a later
            ' 1.143 for "3/21" share one key. Only the first call takes effect.
            st_KURZ = Format(dbKURZ_GB, "000.000")

            ln_ID = .FindSR(0, st_KURZ)

            If ln_ID < 0 Then

                'kurz zat°m v prohl§ëece nen› - dopln Ù »dky a nastav odpovÖdajŒcÇ vazbu
                .AddSR()
                ln_ID = .CountSR - 1
                .Value(0, ln_ID) = st_KURZ
                .Value(1, ln_ID) = stKURZ_GB

            End If

        End With

    End Sub

    ''' <summary>
    ''' Returns the next price above reKURZ on the ladder, rounded to two decimals. The band with
    ''' the right step size is chosen first. The code then starts at the band's highest tick below
    ''' the next band and walks down one step at a time until the tick is at or below the input.
    ''' That tick plus one step is returned, so a value between ticks also moves up to the next
    ''' tick.
    ''' </summary>
    Public Function FceDejVysKurzBEFA(ByVal reKURZ As Single) As Single

        On Error Resume Next

        Dim reKROK As Single : Dim rePRED_KURZ As Single : Dim reDEJ_KURZ As Single

        ' Odds of 999.999 and above are capped at 1000.
        If reKURZ >= 999.999 Then

            reDEJ_KURZ = 1000

        ElseIf reKURZ >= 99.999 Then

            reKROK = 10

            ' For example, 100 walks down from 990 to 100 and returns 110. An input of 995 stops
            ' at 990 and returns 1000.
            rePRED_KURZ = 990

            Do
                ' The 0.001 tolerance covers Single rounding, both in the input and in the
                ' repeatedly decremented tick, so an exact tick such as 2.50 is still recognised
                ' as 2.50.
                If reKURZ >= rePRED_KURZ - 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ + reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ - reKROK
            Loop

        ElseIf reKURZ >= 49.999 Then

            'kurzy od 50 do 99.99 zvy₧ovat po p∞ti†ch
            reKROK = 5

            rePRED_KURZ = 95

            Do
                If reKURZ >= rePRED_KURZ - 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ + reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ - reKROK
            Loop

        ElseIf reKURZ >= 29.999 Then

            'kurzy od 30 do 49.99 zvy₧ovat po dvojk†ch
            reKROK = 2

            rePRED_KURZ = 48

            Do
                If reKURZ >= rePRED_KURZ - 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ + reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ - reKROK
            Loop

        ElseIf reKURZ >= 19.999 Then

            'kurzy od 20 do 29.99 zvy₧ovat po jedniƒk†ch
            reKROK = 1

            rePRED_KURZ = 29

            Do
                If reKURZ >= rePRED_KURZ - 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ + reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ - reKROK
            Loop

        ElseIf reKURZ >= 9.999 Then

            'kurzy od 10 do 19.99 zvy₧ovat po p∙lkach
            reKROK = 0.5

            rePRED_KURZ = 19.5

            Do
                If reKURZ >= rePRED_KURZ - 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ + reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ - reKROK
            Loop

        ElseIf reKURZ >= 5.999 Then

            reKROK = 0.2

            rePRED_KURZ = 9.8

            Do
                If reKURZ >= rePRED_KURZ - 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ + reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ - reKROK
            Loop

        ElseIf reKURZ >= 3.999 Then

            'kurzy od 4 do 5.99 zvy₧ovat po desetin†ch
            reKROK = 0.1

            rePRED_KURZ = 5.9

            Do
                If reKURZ >= rePRED_KURZ - 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ + reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ - reKROK
            Loop

        ElseIf reKURZ >= 2.999 Then

            'kurzy od 3 do 3.99 zvy₧ovat po dvacetin†ch
            reKROK = 0.05

            rePRED_KURZ = 3.95

            Do
                If reKURZ >= rePRED_KURZ - 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ + reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ - reKROK
            Loop

        ElseIf reKURZ >= 1.999 Then

            'kurzy od 2 do 2.99 zvy₧ovat po padesetin†ch
            reKROK = 0.02

            ' For example, 2.5 walks down from 2.98 to 2.50 and returns 2.52. An input of 2.51
            ' also stops at 2.50 and returns 2.52.
            rePRED_KURZ = 2.98

            Do
                If reKURZ >= rePRED_KURZ - 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ + reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ - reKROK
            Loop

        Else

            'kurzy od 1.01 do 1.99 zvy₧ovat po stotin†ch
            reKROK = 0.01

            ' This band also takes every input below 1.999. For example, 1.5 walks down to 1.50
            ' and returns 1.51, and 1.0 walks down to 1.00 and returns 1.01.
            rePRED_KURZ = 1.99

            Do
                If reKURZ >= rePRED_KURZ - 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ + reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ - reKROK
            Loop

        End If

        'vra₧ vy°öÝ kurz v BEFA variantÖ
        FceDejVysKurzBEFA = Math.Round(CDbl(reDEJ_KURZ), 2)

    End Function

    ''' <summary>
    ''' Returns the next price below reKURZ on the ladder, rounded to two decimals. It mirrors
    ''' FceDejVysKurzBEFA. Each band starts at its lowest tick and walks up until the tick is at or
    ''' above the input. That tick minus one step is returned, so a value between ticks also moves
    ''' down to the next tick.
    ''' </summary>
    Public Function FceDejNizKurzBEFA(ByVal reKURZ As Single) As Single

        On Error Resume Next

        Dim reKROK As Single : Dim rePRED_KURZ As Single : Dim reDEJ_KURZ As Single

        ' Anything at or below 1.011 stays at 1.01, the floor of the ladder.
        If reKURZ <= 1.011 Then

            reDEJ_KURZ = 1.01

        ElseIf reKURZ <= 2.001 Then

            'kurzy od 1.01 do 2.00 sni₧ovat po stotin†ch
            reKROK = 0.01

            ' For example, 1.5 walks up to 1.50 and returns 1.49, and 2.0 walks up to 2.00 and
            ' returns 1.99.
            rePRED_KURZ = 1.01

            Do
                ' The 0.001 tolerance lets an exact tick match despite Single rounding in the
                ' accumulated candidate.
                If reKURZ <= rePRED_KURZ + 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ - reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        ElseIf reKURZ <= 3.001 Then

            reKROK = 0.02

            ' For example, 2.5 walks up to 2.50 and returns 2.48, and 2.51 stops at 2.52 and
            ' returns 2.50. An input of 2.02 returns 2.00, which joins this band to the hundredths
            ' band.
            rePRED_KURZ = 2.02

            Do
                If reKURZ <= rePRED_KURZ + 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ - reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        ElseIf reKURZ <= 4.001 Then

            reKROK = 0.05

            rePRED_KURZ = 3.05

            Do
                If reKURZ <= rePRED_KURZ + 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ - reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        ElseIf reKURZ <= 6.001 Then

            'kurzy od 4.1 do 6.00 sni₧ovat po desetin†ch
            reKROK = 0.1

            rePRED_KURZ = 4.1

            Do
                If reKURZ <= rePRED_KURZ + 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ - reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        ElseIf reKURZ <= 10.001 Then

            reKROK = 0.2

            rePRED_KURZ = 6.2

            Do
                If reKURZ <= rePRED_KURZ + 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ - reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        ElseIf reKURZ <= 20.001 Then

            'kurzy od 10.5 do 20.00 sni₧ovat po p∙lk†ch
            reKROK = 0.5

            rePRED_KURZ = 10.5

            Do
                If reKURZ <= rePRED_KURZ + 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ - reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        ElseIf reKURZ <= 30.001 Then

            'kurzy od 21 do 30.00 sni₧ovat po jedniƒk†ch
            reKROK = 1

            rePRED_KURZ = 21

            Do
                If reKURZ <= rePRED_KURZ + 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ - reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        ElseIf reKURZ <= 50.001 Then

            'kurzy od 32.0 do 50.00 sni₧ovat po dvojk†ch
            reKROK = 2

            rePRED_KURZ = 32

            Do
                If reKURZ <= rePRED_KURZ + 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ - reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        ElseIf reKURZ <= 100.001 Then

            'kurzy od 55.0 do 100.00 sni₧ovat po p∞ti†ch
            reKROK = 5

            rePRED_KURZ = 55

            Do
                If reKURZ <= rePRED_KURZ + 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ - reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        ElseIf reKURZ <= 1000.001 Then

            reKROK = 10

            ' For example, 100.5 stops at 110 and returns 100, and 1000 walks up to 1000 and
            ' returns 990.
            rePRED_KURZ = 110

            Do
                If reKURZ <= rePRED_KURZ + 0.001 Then
                    reDEJ_KURZ = rePRED_KURZ - reKROK
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        Else

            ' Inputs above 1000.001 return 1000.
            reDEJ_KURZ = 1000

        End If

        'vra₧ ni₧öÝ kurz v BEFA variantÖ
        FceDejNizKurzBEFA = Math.Round(CDbl(reDEJ_KURZ), 2)

    End Function

    ''' <summary>
    ''' Rounds reKURZ to the nearest tick of its band, rounded to two decimals. Each band walks a
    ''' candidate boundary that lies half a step above each tick, until the input is at or below it.
    ''' It then returns the tick just below that boundary, so a value exactly halfway between two
    ''' ticks goes to the lower one.
    ''' </summary>
    Public Function FceDejZaokKurzBEFA(ByVal reKURZ As Single) As Single

        'funkce vracÚ zaokrouhlen› kurzu v BEFA standardu

        On Error Resume Next

        Dim reKROK As Single : Dim rePRED_KURZ As Single : Dim reDEJ_KURZ As Single

        ' Odds above 995 round to 1000.
        If reKURZ > 995 Then

            reDEJ_KURZ = 1000

        ElseIf reKURZ > 95 Then

            reKROK = 10

            ' Boundaries are 105, 115, and so on. For example, 96 gives 100 and 112 gives 110.
            rePRED_KURZ = 105

            Do
                If reKURZ <= rePRED_KURZ Then
                    ' The candidate is half a step above a tick, so subtracting half a step yields
                    ' that tick.
                    reDEJ_KURZ = rePRED_KURZ - (0.5 * reKROK)
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        ElseIf reKURZ > 47.5 Then

            'kurzy od 50 do 99.95 zaokrouhlovat po p∞ti†nc
            reKROK = 5

            rePRED_KURZ = 52.5

            Do
                If reKURZ <= rePRED_KURZ Then
                    reDEJ_KURZ = rePRED_KURZ - (0.5 * reKROK)
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        ElseIf reKURZ > 29 Then

            'kurzy od 30 do 49.5 zaokrouhlovat po dvojk†ch
            reKROK = 2

            rePRED_KURZ = 31

            Do
                If reKURZ <= rePRED_KURZ Then
                    reDEJ_KURZ = rePRED_KURZ - (0.5 * reKROK)
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        ElseIf reKURZ > 19.5 Then

            'kurzy od 20 do 28.5 zaokrouhlovat po jedniƒk†ch
            reKROK = 1

            rePRED_KURZ = 20.5

            Do
                If reKURZ <= rePRED_KURZ Then
                    reDEJ_KURZ = rePRED_KURZ - (0.5 * reKROK)
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        ElseIf reKURZ > 9.75 Then

            'kurzy od 10 do 19.45 zaokrouhlovat po p∙lk†ch
            reKROK = 0.5

            rePRED_KURZ = 10.25

            Do
                If reKURZ <= rePRED_KURZ Then
                    reDEJ_KURZ = rePRED_KURZ - (0.5 * reKROK)
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        ElseIf reKURZ > 5.9 Then

            reKROK = 0.2

            rePRED_KURZ = 6.1

            Do
                If reKURZ <= rePRED_KURZ Then
                    reDEJ_KURZ = rePRED_KURZ - (0.5 * reKROK)
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        ElseIf reKURZ > 3.95 Then

            'kurzy od 4 do 5.85 zaokrouhlovat po desetin†ch
            reKROK = 0.1

            rePRED_KURZ = 4.05

            Do
                If reKURZ <= rePRED_KURZ Then
                    reDEJ_KURZ = rePRED_KURZ - (0.5 * reKROK)
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        ElseIf reKURZ > 2.975 Then

            'kurzy od 3 do 3.925 zaokrouhlovat po dvacetin†ch
            reKROK = 0.05

            rePRED_KURZ = 3.025

            Do
                If reKURZ <= rePRED_KURZ Then
                    reDEJ_KURZ = rePRED_KURZ - (0.5 * reKROK)
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        ElseIf reKURZ > 1.99 Then

            'kurzy od 2 do 2.99 zaokrouhlovat po padesetin†ch
            reKROK = 0.02

            ' For example, 2.5 passes boundaries 2.01 through 2.49, stops at 2.51 and gives 2.50.
            ' An input of 2.515 stops at 2.53 and gives 2.52.
            rePRED_KURZ = 2.01

            Do
                If reKURZ <= rePRED_KURZ Then
                    reDEJ_KURZ = rePRED_KURZ - (0.5 * reKROK)
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        Else

            'kurzy od 1.01 do 1.985 zaokrouhlovat po stotin†ch
            reKROK = 0.01

            ' This band also takes every input up to 1.99, so anything at or below 1.015,
            ' including values under 1.01, rounds to 1.01.
            rePRED_KURZ = 1.015

            Do
                If reKURZ <= rePRED_KURZ Then
                    reDEJ_KURZ = rePRED_KURZ - (0.5 * reKROK)
                    Exit Do
                End If
                rePRED_KURZ = rePRED_KURZ + reKROK
            Loop

        End If

        'vra₧ zaokrouhlen› kurz v BEFA variantÖ
        FceDejZaokKurzBEFA = Math.Round(CDbl(reDEJ_KURZ), 2)

    End Function

    ''' <summary>
    ''' Counts the combinations by summing over every split (t, d, j) of byCELK_Poc into t triples,
    ''' d pairs and j singles within their maxima. Each split adds 3^t*C(TroMax,t) * 2^d*C(DvoMax,d)
    ''' * C(JedMax,j). For example, a total of 2 with all maxima 1 gives 3*2 + 3*1 + 2*1 = 11.
    ''' </summary>
    Public Function FceCelkPocKomb(ByVal byCELK_Poc As Byte, ByVal byTRO_Max As Byte, _
                                   ByVal byDVO_Max As Byte, ByVal byJED_Max As Byte) As Long

        'funkce vracÚ celkov² poËet kombinacÝ modelu symetrick²ch komplement†rnÝch bookmakerov²ch kurzÝ
        'zadanÚho v p°edan²ch parametrech 3*trojËat + 2*dvojËat + jedniËek

        Dim inTRO As Integer : Dim inDVO As Integer : Dim inJED As Integer : Dim inTRO_CIN As Integer
        Dim inDVO_CIN As Integer : Dim inTRO_COM As Integer : Dim lnPOC_KOM As Long

        lnPOC_KOM = 0

        'cyklus p°es vöechny kombinace trojËat, dvojËat a jedniËek
        For inTRO = 0 To byTRO_Max
            For inDVO = 0 To byDVO_Max
                For inJED = 0 To byJED_Max

                    ' Splits whose parts do not add up to the requested total are skipped. A total
                    ' larger than the three maxima combined therefore yields 0.
                    If inTRO + inDVO + inJED = byCELK_Poc Then

                        'kolika zp³sobi ₧e lze rozd∞lit trojËata
                        inTRO_CIN = 1 : If inTRO > 0 Then inTRO_CIN = CInt(FceZaklUmocni(3, CByte(inTRO)) * FcePocKomb(inTRO, byTRO_Max))

                        'kolika zp³sobi ₧e lze rozd∞lit dvojËata
                        inDVO_CIN = 1 : If inDVO > 0 Then inDVO_CIN = CInt(FceZaklUmocni(2, CByte(inDVO)) * FcePocKomb(inDVO, byDVO_Max))

                        'kolika zp³sobi ₧e lze rozd∞lit jedniËky
                        inTRO_COM = 1 : If inJED > 0 Then inTRO_COM = CInt(1 * FcePocKomb(inJED, byJED_Max))

                        'celkov² poËet kombinacÝ daûn²ch bookmaker skÎch symetrick²ch kurzÝ
                        lnPOC_KOM = lnPOC_KOM + (inTRO_CIN * inDVO_CIN * inTRO_COM)

                    End If

                Next inJED				'dalöÝ kombinace jedniËek
            Next inDVO				'dalöÝ kombinace dvojËat
        Next inTRO				'dalöÝ kombinace trojËat

        'vra₧ v²sledn² poËet komplement†rnÝch bookmaker skÎch symetrick²ch kurz·
        FceCelkPocKomb = lnPOC_KOM

    End Function

    ''' <summary>
    ''' Raises byZAKL to the power byMOCNINA by repeated multiplication into a Long. A power of 0
    ''' returns 1.
    ''' </summary>
    Private Function FceZaklUmocni(ByVal byZAKL As Byte, ByVal byMOCNINA As Byte) As Long

        'funkce vracÚ zadanou mocninu v²birov²ho prvku

        Dim lnVYSL As Long : Dim byMOC As Byte

        lnVYSL = 1
        ' Under Option Strict Off the Byte converts to Boolean, so only a nonzero power runs the
        ' loop.
        If byMOCNINA Then
            For byMOC = 1 To byMOCNINA
                lnVYSL = lnVYSL * byZAKL
            Next
        End If

        'vra₧ zadanou mocninu v²birov²ho prvku
        FceZaklUmocni = lnVYSL

    End Function

    ''' <summary>
    ''' Computes the binomial coefficient C(inMAX, inPOC) with text lists. The numerator factors are
    ''' inMAX down to inMAX-inPOC+1, and the denominator factors are 2 to inPOC. Factors that appear
    ''' in both lists are cancelled, and the rest are multiplied and divided in alternation. For
    ''' example, C(5,2) gives 5/2*4 = 10. An inPOC of 0 returns 1.
    ''' </summary>
    Private Function FcePocKomb(ByVal inPOC As Integer, ByVal inMAX As Integer) As Long

        'funkce vracÚ poËet kombinacÝ inPOC z inMAX

        Dim reVYS As Double : Dim stJED As String : Dim stDVO As String
        Dim stTMP_JED As String : Dim stTMP_DVO As String : Dim inMNG As Integer : Dim inPOZ_JE As Integer

        Dim inPRVEK As Integer : Dim inPOZIC_ As Integer

        ' Each list is written as "|a|b|...|" with a bar on both sides of every factor. A search
        ' for "|2|" can then never match inside "|12|".
        stDVO = "|" : stJED = "|"
        For inMNG = 1 To inPOC
            stJED = stJED & inMNG & "|" : stDVO = stDVO & (inMAX + 1 - inMNG) & "|"
        Next inMNG
        ' The factor 1 is removed from the denominators, because dividing by it changes nothing.
        stJED = Replace(stJED, "|1|", "|")

        ' inPOZIC_ always points at the bar that opens the current denominator factor.
        inPOZIC_ = 1
        Do
            inPOZ_JE = InStr(inPOZIC_ + 1, stJED, "|")
            If inPOZ_JE > 0 Then
                stTMP_JED = Mid(stJED, inPOZIC_, inPOZ_JE - inPOZIC_ + 1)
                ' The search looks for the same factor, with its bars, among the numerators.
                inPRVEK = InStr(stDVO, stTMP_JED)
                If inPRVEK > 0 Then
                    ' Each list drops one factor but keeps a single separating bar. For example,
                    ' removing "|4|" from "|5|4|3|" leaves "|5|3|". inPOZIC_ is not advanced,
                    ' because the next factor has moved into its place.
                    stDVO = Left(stDVO, inPRVEK - 1) & Mid(stDVO, inPRVEK + CStr(stTMP_JED).Length - 1)
                    stJED = Left(stJED, inPOZIC_ - 1) & Mid(stJED, inPOZ_JE)
                Else
                    inPOZIC_ = inPOZ_JE
                End If
            Else
                Exit Do
            End If
        Loop While inPOZ_JE

        ' Taking one numerator and one denominator per pass keeps the Double near the size of the
        ' result. For example, C(4,2) goes 4, then 2, then 6.
        reVYS = 1
        Try
            Do
                ' Both lists are consumed from the front. A list that is already down to "|"
                ' contributes nothing on later passes.
                inPOZ_JE = InStr(2, stDVO, "|")
                If inPOZ_JE > 0 Then
                    stTMP_DVO = Mid(stDVO, 2, inPOZ_JE - 2)
                    stDVO = Mid(stDVO, inPOZ_JE)
                    If CStr(stTMP_DVO) <> "" Then
                        inMNG = CInt(stTMP_DVO)
                        reVYS = reVYS * inMNG
                    End If
                End If
                inPOZ_JE = InStr(2, stJED, "|")
                If inPOZ_JE > 0 Then
                    stTMP_JED = Mid(stJED, 2, inPOZ_JE - 2)
                    stJED = Mid(stJED, inPOZ_JE)
                    If CStr(stTMP_JED) <> "" Then
                        inMNG = CInt(stTMP_JED)
                        reVYS = reVYS / inMNG
                    End If
                End If
            Loop While stDVO.Length > 1 Or stJED.Length > 1
        Catch
            ' Any failure while parsing or multiplying makes the count 0.
            reVYS = 0
        End Try

        FcePocKomb = CLng(reVYS)

    End Function

    ''' <summary>
    ''' Reduces the winnings part of back odds by a commission percentage. For example, odds 3.0
    ''' with 5 percent give 1 + 2*0.95 = 2.9. FceCiBACtoHrBAC is the inverse.
    ''' </summary>
    Public Function FceHrBACtoCiBAC(ByVal sgKURZ_HRU As Single, ByVal sgPROC_KomPopl As Single) As Single

        Try

            FceHrBACtoCiBAC = CSng(1 + ((sgKURZ_HRU - 1) * 0.01 * (100 - sgPROC_KomPopl)))

        Catch ex As Exception

            'v p°°pad∞ chyby je vrÆcena nulov† hodnota
            FceHrBACtoCiBAC = 0

        End Try

    End Function

    ''' <summary>
    ''' Converts back odds to the matching lay odds as d/(d-1). For example, 3.0 gives 1.5 and 2.0
    ''' gives 2.0.
    ''' </summary>
    Public Function FceHrBACtoHrLAY(ByVal sgKURZ_HRU As Single) As Single

        Try

            FceHrBACtoHrLAY = sgKURZ_HRU / (sgKURZ_HRU - 1)

        Catch ex As Exception

            'v p°°pad∞ chyby je vrÆcena nulov† hodnota
            FceHrBACtoHrLAY = 0

        End Try

    End Function

    ''' <summary>
    ''' Computes net lay odds after commission as 1 + k/(d-1), with k = (100-pct)/100. For example,
    ''' 3.0 with 5 percent gives 1 + 0.95/2 = 1.475.
    ''' </summary>
    Public Function FceHrBACtoCiLAY(ByVal sgKURZ_HRU As Single, ByVal sgPROC_KomPopl As Single) As Single

        Try

            FceHrBACtoCiLAY = CSng(1 + ((100 - sgPROC_KomPopl) * 0.01 / (sgKURZ_HRU - 1)))

        Catch ex As Exception

            'v p°°pad∞ chyby je vrÆcena nulov† hodnota
            FceHrBACtoCiLAY = 0

        End Try

    End Function

    ''' <summary>
    ''' Reverses FceHrBACtoCiBAC by dividing the winnings part by (100-pct)/100. For example, 2.9
    ''' with 5 percent gives 1 + 1.9/0.95 = 3.0.
    ''' </summary>
    Public Function FceCiBACtoHrBAC(ByVal sgKURZ_CIS As Single, ByVal sgPROC_KomPopl As Single) As Single

        'funkce p°evÆd∞jÝcÝ kurs bookmakera na kurs hrae v∞ci

        Try

            FceCiBACtoHrBAC = CSng(1 + ((sgKURZ_CIS - 1) * 100 / (100 - sgPROC_KomPopl)))

        Catch ex As Exception

            'v p°°pad∞ chyby je vrÆcena nulov† hodnota
            FceCiBACtoHrBAC = 0

        End Try

    End Function

    ''' <summary>
    ''' Works from net back odds straight to net lay odds. The factor k is applied twice, once to
    ''' undo the back commission and once to apply the lay commission.
    ''' </summary>
    Public Function FceCiBACtoCiLAY(ByVal sgKURZ_CIS As Single, ByVal sgPROC_KomPopl As Single) As Single

        'funkce p°evÆd∞jÝcÝ kurs bookmakera na kurs sÜzky bookmakera

        Try

            Dim sgZMENS_Komis As Single : sgZMENS_Komis = CSng((100 - sgPROC_KomPopl) * 0.01)

            ' For example, a net 2.9 with 5 percent gives 1 + 0.9025/1.9 = 1.475, which equals
            ' FceHrBACtoCiLAY(3.0, 5).
            FceCiBACtoCiLAY = 1 + (sgZMENS_Komis * sgZMENS_Komis / (sgKURZ_CIS - 1))

        Catch ex As Exception

            'v p°°pad∞ chyby je vrÆcena nulov† hodnota
            FceCiBACtoCiLAY = 0

        End Try

    End Function

    ''' <summary>
    ''' Gives the gross lay odds for net back odds.
    ''' </summary>
    Public Function FceCiBACtoHrLAY(ByVal sgKURZ_CIS As Single, ByVal sgPROC_KomPopl As Single) As Single

        Try

            Dim sgZMENS_Komis As Single : sgZMENS_Komis = CSng((100 - sgPROC_KomPopl) * 0.01)

            ' For example, a net 2.9 with 5 percent gives (1.9 + 0.95)/1.9 = 1.5, which matches
            ' FceHrBACtoHrLAY(3.0).
            FceCiBACtoHrLAY = (sgKURZ_CIS - 1 + sgZMENS_Komis) / (sgKURZ_CIS - 1)

        Catch ex As Exception

            'v p°°pad∞ chyby je vrÆcena nulov† hodnota
            FceCiBACtoHrLAY = 0

        End Try

    End Function

    ''' <summary>
    ''' Divides odds by (100 + tax)/100, taking the tax value for index shIn_SAKA from arSazKanTax.
    ''' For example, odds 2.1 with a tax of 5 give 2.0.
    ''' </summary>
    Public Function FceHrKURZtoCiKURZbook(ByVal sgKURZ_HRU As Single, _
                                           ByVal shIn_SAKA As Short) As Single

        'funkce p°epoËte kurz hraËe na kurz bookmakera pro zadanΩho sector

        Dim sgKOMIS As Single

        ' An index outside 0 to inIndBookmaMax uses a tax of 0, so the odds come back unchanged.
        If shIn_SAKA < 0 Or shIn_SAKA > inIndBookmaMax Then

            sgKOMIS = 0
        Else

            sgKOMIS = arSazKanTax(shIn_SAKA)
        End If

        FceHrKURZtoCiKURZbook = 100 * sgKURZ_HRU / (100 + sgKOMIS)

    End Function

    ''' <summary>
    ''' Adds shPosun to each ASCII digit and wraps inside '0' to '9', so 9 + 1 gives 0 and 0 - 1
    ''' gives 9. Any other character aborts and returns "", and an empty input also returns "". A
    ''' step that leaves the range maps to the opposite end, so only shifts of plus or minus one
    ''' wrap to the right digit.
    ''' </summary>
    Public Function FceZvysCyklNum(ByVal stRET As String, ByVal shPosun As Short) As String
        Dim byNumASC As Byte, chNumCHAR As Char, staRET As String, shI As Short
        staRET = ""
        For shI = 1 To Len(stRET)
            chNumCHAR = Mid(stRET, shI, 1)
            byNumASC = Asc(chNumCHAR)
            If byNumASC < 48 Or byNumASC > 57 Then
                If boVyvojProstr Then Stop
                Return ""
            Else
                byNumASC += shPosun
                If byNumASC < 48 Then byNumASC = 57
                If byNumASC > 57 Then byNumASC = 48
                staRET &= Chr(byNumASC)
            End If
        Next shI
        Return staRET
    End Function

    ''' <summary>
    ''' Encodes odds for FceDekodKurz: "0" for no odds, otherwise four digits (decimal part first,
    ''' then the whole part) with the marker "K" after as many digits as the whole part has, e.g.
    ''' 1.85 gives "8K501" and 12.5 gives "50K12". Four significant digits are kept.
    ''' </summary>
    Public Function FKK(ByVal sgKURZ As Single) As String
        Dim dbKURZ As Double, inCEL As Integer, stTMP As String
        If Not sgKURZ > 0 Then Return "0"
        For inCEL = 1 To 4
            dbKURZ = Math.Round(Math.Min(CDbl(sgKURZ), 9999.0), 4 - inCEL, MidpointRounding.AwayFromZero)
            If dbKURZ < 10 ^ inCEL Then Exit For
        Next
        stTMP = Replace(dbKURZ.ToString("F" & (4 - inCEL), Globalization.CultureInfo.InvariantCulture), ".", "")
        stTMP = Mid(stTMP, inCEL + 1) & Mid(stTMP, 1, inCEL)
        Return Mid(stTMP, 1, inCEL) & "K" & Mid(stTMP, inCEL + 1)
    End Function

    ''' <summary>
    ''' Decodes a five-character odds text. Exactly one character with a code above '9' may appear,
    ''' and it must not be in the first position. Its position k sets where the decimal separator
    ''' goes in the four remaining characters after FceZvysCyklNum processes them. Any other pattern
    ''' returns 0, and boNeNul_BACK reports whether the result is positive.
    ''' </summary>
    Public Function FceDekodKurz(ByVal st_KURZ As String, _
                             Optional ByRef boNeNul_BACK As Boolean = True) As Single

        'funkce p°evØd∞jÝcÝ znakov² ºetÿzec kurzu na adekvªtnÝ numerickΩ hodnoty

        Dim byZNAK As Byte : Dim byDATA As Byte : Dim chZNAK As Char : Dim stKURZ As String : Dim reKURZ As Single
        Dim inDAN_CYK As Integer : Dim stJMENO As String : Dim stTMP As String

        inDAN_CYK = 0 : stJMENO = ""

        ' Only the first five characters are examined.
        For byZNAK = 1 To 5 Step 1

            chZNAK = CChar(Mid(st_KURZ, byZNAK, 1))
            byDATA = CByte(Asc(chZNAK))

            ' A code above 57 is any character ranked after '9' in the character codes, such as a
            ' letter. All other characters are collected into stJMENO.
            If byDATA > 57 Then

                ' A marker in the first position, or a second marker, rejects the whole text.
                If byZNAK = 1 Or inDAN_CYK > 0 Then

                    ' Stop suspends execution in the debugger, but only when
                    ' modDatabase.boVyvojProstr is set.
                    If inDAN_CYK > 0 And modDatabase.boVyvojProstr Then Stop

                    reKURZ = 0 : GoTo NeNul

                Else

                    ' Remembers the marker's position k, which fixes the number of digits before
                    ' the separator.
                    inDAN_CYK = byZNAK

                End If

            Else

                stJMENO = stJMENO & CStr(chZNAK)

            End If

        Next byZNAK

        ' A text with no marker decodes to 0. The text "0" is the expected form of this and does
        ' not trigger the debugger Stop.
        If inDAN_CYK = 0 Then

            If modDatabase.boVyvojProstr And Not (st_KURZ = "0") Then Stop

            reKURZ = 0

        Else

            stTMP = FceZvysCyklNum(stJMENO, False)
            ' The last k-1 characters of stTMP form the whole part, and its first 5-k characters
            ' follow the separator. For example, with k = 3, characters 3 and 4 come before the
            ' separator and characters 1 and 2 after it.
            stKURZ = Mid(stTMP, 6 - inDAN_CYK, inDAN_CYK - 1) & CStr(modDataRutiny.chOddelDMok) & Mid(stTMP, 1, 5 - inDAN_CYK)

            Try

                ' The separator is modDataRutiny.chOddelDMok, so it should match the separator
                ' that CSng expects for the current culture.
                reKURZ = CSng(stKURZ)

            Catch ex As Exception

                reKURZ = 0
                If modDatabase.boVyvojProstr Then Stop

            End Try

        End If

NeNul:
        ' boNeNul_BACK is ByRef, so the caller learns whether decoding produced a usable value
        ' without comparing the result to 0.
        boNeNul_BACK = reKURZ > 0
        FceDekodKurz = reKURZ

    End Function


End Module
