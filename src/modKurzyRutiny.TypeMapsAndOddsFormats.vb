Option Compare Binary
Option Explicit On
Option Strict Off

Partial Module modKurzyRutiny

#Region "DEKLARACE POUZITYCH MODULOVYCH PROMENNYCH"

    ''' <summary>
    ''' Upper bound of the range that FceUsedTypKurzuExchBAC excludes, starting at
    ''' ENtk.enExch1X2_od. It is also the upper bound of the candidates
    ''' SubNaplnArTypKurShowBaseOsta_Bac_Lay scans when choosing a preferred show type.
    ''' </summary>
    Public Const shTypKursu1X2_do As Integer = 43
    Public Const shTypKursu_do As Integer = shTypKursuMaxDef ' posledni ze vsech typu kurzu

#End Region

#Region "ZAKLADNI POMOCNE RUTINY PRO POUZITI KURZU"

    ''' <summary>
    ''' Parses the type from text, then swaps it for its complementary type when the side is
    ''' "-&gt;B" or "LAY". Unlike the numeric variant, only the lower bound enExchLE is checked
    ''' before the swap.
    ''' </summary>
    Public Function FceTypKurFrom_TKtexBacLay3(ByVal stTypKur_TEXT As String, ByVal stBAC_LAY3 As String) As modKurzyRutiny.ENtk

        Dim enTK_OUT As modKurzyRutiny.ENtk
        enTK_OUT = FceTextToTypKur(stTypKur_TEXT)
        If enTK_OUT >= ENtk.enExchLE AndAlso (stBAC_LAY3 = "->B" Or stBAC_LAY3 = "LAY") Then enTK_OUT = FceDejDoplKurz(enTK_OUT)
        FceTypKurFrom_TKtexBacLay3 = enTK_OUT

    End Function

    ''' <summary>
    ''' Same swap as the text variant, but applied only when the type lies inside
    ''' enExchLE..enExchL00_2; any other input is returned unchanged.
    ''' </summary>
    Public Function FceTypKurFrom_TKnumBacLay3(ByVal enTypKur_NUM As modKurzyRutiny.ENtk, ByVal stBAC_LAY3 As String) As modKurzyRutiny.ENtk

        Dim enTK_OUT As modKurzyRutiny.ENtk

        enTK_OUT = enTypKur_NUM
        If enTK_OUT >= ENtk.enExchLE AndAlso enTK_OUT <= ENtk.enExchL00_2 AndAlso (stBAC_LAY3 = "->B" Or stBAC_LAY3 = "LAY") Then enTK_OUT = FceDejDoplKurz(enTK_OUT)
        FceTypKurFrom_TKnumBacLay3 = enTK_OUT

    End Function

    ''' <summary>
    ''' Rebuilds all six lookup arrays in three passes: reset, fill from FceDejBaseShowTypKurViceEX,
    ''' then derive preferred show types. It must run before FceTypKurBase, FceTypKurShow or
    ''' FcePreferredSHOW return meaningful values.
    ''' </summary>
    Public Sub SubNaplnArTypKurShowBaseOsta_Bac_Lay()

        Dim enTypKurBase, enTypKurShow, enTypKurOsta, enTypKur_Bac, enTypKur_Lay As modKurzyRutiny.ENtk
        Dim shTypKursu As Short
        Dim stReport As String
        Dim stTypKur As String

        stReport = "|"
        ' Every slot, including those below enExchLE that the later loops skip, starts at -1 so
        ' unmapped types are recognisable.
        For shTypKursu = 0 To shTypKursu_do
            arTypKurShow(shTypKursu) = -1
            arTypKurBase(shTypKursu) = -1
            arTypKurOsta(shTypKursu) = -1
            arTypKur_Bac(shTypKursu) = -1
            arTypKur_Lay(shTypKursu) = -1
            arTypKurPreferShow(shTypKursu) = -1
        Next

        For shTypKursu = ENtk.enExchLE To shTypKursu_do
            ' The five variables are read after this call as the base, show, opposite, back and
            ' lay types for this index; negative values are not stored.
            FceDejBaseShowTypKurViceEX(shTypKursu, enTypKurBase, enTypKurShow, enTypKurOsta, enTypKur_Bac, enTypKur_Lay)
            If enTypKurBase > -1 Then arTypKurBase(shTypKursu) = enTypKurBase
            If enTypKurShow > -1 Then arTypKurShow(shTypKursu) = enTypKurShow
            ' The opposite type is kept only when it differs from both base and show. A type whose
            ' opposite equals itself therefore keeps -1 there.
            If enTypKurOsta > -1 Then
                If enTypKurOsta <> enTypKurBase And enTypKurOsta <> enTypKurShow Then arTypKurOsta(shTypKursu) = enTypKurOsta
            End If
            If enTypKur_Bac > -1 Then arTypKur_Bac(shTypKursu) = enTypKur_Bac
            If enTypKur_Lay > -1 Then arTypKur_Lay(shTypKursu) = enTypKur_Lay

            ' Development-only check. Each distinct show type is appended once to a pipe list,
            ' e.g. "|12|" then "|12|15|", with InStr on "|x|" preventing duplicates.
            If boVyvojProstr Then
                stTypKur = "|" & enTypKurShow & "|"
                If InStr(stReport, stTypKur) = 0 Then stReport = stReport & Mid(stTypKur, 2)
            End If

            ' After the last index, every show group is verified to map to exactly one base type;
            ' execution halts on Stop otherwise.
            If boVyvojProstr AndAlso shTypKursu = shTypKursu_do Then
                Dim shPohled As Short
                Dim shFrom As Short
                Dim stPart As String
                ' Dropping the leading pipe leaves "12|15|", so splitting on "|" yields each value
                ' and the trailing pipe ends the loop with an empty remainder.
                stReport = Mid(stReport, 2)
                Do
                    shFrom = InStr(stReport, "|")
                    If shFrom = 0 Then
                        stPart = stReport
                        stReport = ""
                    Else
                        stPart = Trim(Mid(stReport, 1, shFrom - 1))
                        stReport = Trim(Mid(stReport, shFrom + 1))
                    End If
                    Dim shpart As Short
                    If Not FceShortTryParseOK(stPart, shpart, 0) Then Stop

                    Dim stPart_2 As String
                    stPart_2 = "|"
                    ' Collects the distinct bases of all types sharing this show type into another
                    ' pipe list.
                    For shPohled = ENtk.enExchLE To shTypKursu_do
                        If FceTypKurShow(shPohled) = shpart Then
                            Dim stTypKur_2 As String
                            stTypKur_2 = "|" & arTypKurBase(shPohled) & "|"
                            If InStr(stPart_2, stTypKur_2) = 0 Then stPart_2 = stPart_2 & Mid(stTypKur_2, 2)
                        End If
                    Next shPohled
                    stPart_2 = Mid(stPart_2, 2)
                    ' With one base the list is like "7|", where the first pipe is at the last
                    ' position. With two, "7|9|" puts it at position 2 of 4, triggering Stop.
                    If InStr(stPart_2, "|") < stPart_2.Length Then Stop
                Loop While stReport <> ""
            End If
        Next shTypKursu

        Dim typ_kurzu As modKurzyRutiny.ENtk
        Dim typ As Short
        ' Third pass: the preferred show type defaults to the show type, but is replaced by any
        ' index in enExch1X2_do..shTypKursu1X2_do that has the same base. The loop runs upward, so
        ' the highest matching index wins.
        For shTypKursu = ENtk.enExchLE To shTypKursu_do
            typ_kurzu = FceTypKurBase(shTypKursu)
            ' Types whose base falls outside the exchange range get 0 instead of -1.
            If typ_kurzu < ENtk.enExchLE Then
                arTypKurPreferShow(shTypKursu) = 0
                Continue For
            End If
            arTypKurPreferShow(shTypKursu) = FceTypKurShow(shTypKursu)
            For typ = ENtk.enExch1X2_do To shTypKursu1X2_do
                If FceTypKurBase(typ) = typ_kurzu Then arTypKurPreferShow(shTypKursu) = typ
            Next
        Next shTypKursu

    End Sub

    ''' <summary>
    ''' Returns 0 outside enExchLE..enExchL00_2. Inside that range it returns the stored base, which
    ''' is -1 when none was set.
    ''' </summary>
    Public Function FceTypKurBase(ByVal enTKx As modKurzyRutiny.ENtk) As modKurzyRutiny.ENtk
        If enTKx < ENtk.enExchLE Or enTKx > ENtk.enExchL00_2 Then
            FceTypKurBase = 0
        Else
            FceTypKurBase = arTypKurBase(enTKx)
        End If
    End Function

    ''' <summary>
    ''' Falls back from show to base to opposite, so a type with only an opposite mapping still
    ''' yields something. The result is -1 when all three are unset.
    ''' </summary>
    Public Function FceTypKurShow(ByVal enTKx As modKurzyRutiny.ENtk) As modKurzyRutiny.ENtk

        If enTKx < ENtk.enExchLE Or enTKx > ENtk.enExchL00_2 Then
            FceTypKurShow = 0
        Else
            If arTypKurShow(enTKx) > -1 Then
                FceTypKurShow = arTypKurShow(enTKx)
            ElseIf arTypKurBase(enTKx) > -1 Then
                FceTypKurShow = arTypKurBase(enTKx)
            Else
                FceTypKurShow = arTypKurOsta(enTKx)
            End If
        End If

    End Function

    ''' <summary>
    ''' Reads the value set by the third pass of SubNaplnArTypKurShowBaseOsta_Bac_Lay, returning 0
    ''' outside the exchange range.
    ''' </summary>
    Public Function FcePreferredSHOW(ByVal enTKx As modKurzyRutiny.ENtk) As modKurzyRutiny.ENtk
        If enTKx < ENtk.enExchLE Or enTKx > ENtk.enExchL00_2 Then
            FcePreferredSHOW = 0
        Else
            FcePreferredSHOW = arTypKurPreferShow(enTKx)
        End If
    End Function


    ''' <summary>
    ''' True for every type except the WEIGHT_H..WEIGHT_A range and enScoJin.
    ''' </summary>
    Public Function FceUsedTypKurzuBook(ByVal enTYP_KUR As modKurzyRutiny.ENtk) As Boolean

        FceUsedTypKurzuBook = False
        If (enTYP_KUR >= ENtk.enWEIGHT_H And enTYP_KUR <= ENtk.enWEIGHT_A) Or enTYP_KUR = ENtk.enScoJin Then Exit Function
        FceUsedTypKurzuBook = True

    End Function

    ''' <summary>
    ''' Returns False as soon as any exclusion matches: the 1X2 range, the 44..115 range, the WEIGHT
    ''' range, or anything outside enExchLE..enExchL00_2. Only types passing all four checks return
    ''' True.
    ''' </summary>
    Public Function FceUsedTypKurzuExchBAC(ByVal enTYP_KUR As modKurzyRutiny.ENtk) As Boolean

        FceUsedTypKurzuExchBAC = False
        If (enTYP_KUR >= ENtk.enExch1X2_od And enTYP_KUR <= shTypKursu1X2_do) Then Exit Function
        If (enTYP_KUR >= shTypKursuHan3od And enTYP_KUR <= shTypKursuHan3do) Or (enTYP_KUR >= ENtk.enWEIGHT_H And enTYP_KUR <= ENtk.enWEIGHT_A) Then Exit Function
        If enTYP_KUR < ENtk.enExchLE Or enTYP_KUR > ENtk.enExchL00_2 Then Exit Function
        FceUsedTypKurzuExchBAC = True

    End Function

    ''' <summary>
    ''' True only for the listed enum values and the three inclusive ranges. The last range spans
    ''' from enHanOS2_1 up to enHanOD0_2H15.
    ''' </summary>
    Public Function FceAsi2wayBACK_TypKurzu(ByVal enTYP_KUR As modKurzyRutiny.ENtk) As Boolean

        FceAsi2wayBACK_TypKurzu = (enTYP_KUR = ENtk.enKonH00_1 Or enTYP_KUR = ENtk.enKonH00_2 Or (enTYP_KUR >= ENtk.enHanOS0_1 And enTYP_KUR <= ENtk.enHanOS0_4) Or
                                   (enTYP_KUR >= ENtk.enHanOS1_1 And enTYP_KUR <= ENtk.enHanOS1_4) Or (enTYP_KUR >= ENtk.enHanOS2_1 And enTYP_KUR <= ENtk.enHanOD0_2H15))

    End Function

    Public Enum enFormKurzu As Integer ' formaty kurzu, poradi jako v cmb/radcich frmMDIruznForm
        enFormKurzuEU = 0
        enFormKurzuGB = 1
        enFormKurzuUS = 2
        enFormKurzuMA = 3
        enFormKurzuHK = 4
        enFormKurzuIN = 5
    End Enum

    ''' <summary>
    ''' Localised display name of the odds format via FceTextJA; unknown values give " ??? ".
    ''' </summary>
    Public Function FceFormKurzuNazev(ByVal enFORM_KURZU As enFormKurzu) As String

        Select Case enFORM_KURZU
            Case modKurzyRutiny.enFormKurzu.enFormKurzuEU : FceFormKurzuNazev = FceTextJA("Evropský")
            Case modKurzyRutiny.enFormKurzu.enFormKurzuGB : FceFormKurzuNazev = FceTextJA("Britský")
            Case modKurzyRutiny.enFormKurzu.enFormKurzuUS : FceFormKurzuNazev = FceTextJA("Americký")
            Case modKurzyRutiny.enFormKurzu.enFormKurzuMA : FceFormKurzuNazev = FceTextJA("Malajský")
            Case modKurzyRutiny.enFormKurzu.enFormKurzuHK : FceFormKurzuNazev = FceTextJA("Hongkongský")
            Case modKurzyRutiny.enFormKurzu.enFormKurzuIN : FceFormKurzuNazev = FceTextJA("Indonéský")
            Case Else : FceFormKurzuNazev = " ??? "
        End Select

    End Function

    ''' <summary>
    ''' Localised hint text with the accepted value range of each format. Decimal points in it use
    ''' chOddelDMok so the hint matches the current separator.
    ''' </summary>
    Public Function FceFormKurzuInfo(ByVal enFORM_KURZU As enFormKurzu) As String

        Select Case enFORM_KURZU
            Case modKurzyRutiny.enFormKurzu.enFormKurzuEU : FceFormKurzuInfo = "( 1" & chOddelDMok & "01 " & FceTextJA("až") & " 100 )"
            Case modKurzyRutiny.enFormKurzu.enFormKurzuGB : FceFormKurzuInfo = "( 1/100 " & FceTextJA("až") & " 99/1 )"
            Case modKurzyRutiny.enFormKurzu.enFormKurzuUS : FceFormKurzuInfo = "( -10000 " & FceTextJA("až") & " +9900 )"
            Case modKurzyRutiny.enFormKurzu.enFormKurzuMA : FceFormKurzuInfo = "( +0" & chOddelDMok & "01" & FceTextJA("až") & " 1.00 ... -1.00 " & FceTextJA("až") & "-0" & chOddelDMok & "01 )"
            Case modKurzyRutiny.enFormKurzu.enFormKurzuHK : FceFormKurzuInfo = "( 0" & chOddelDMok & "01" & FceTextJA("až") & " 99 )"
            Case modKurzyRutiny.enFormKurzu.enFormKurzuIN : FceFormKurzuInfo = "( -100" & FceTextJA("až") & " 99 )"
            Case Else : FceFormKurzuInfo = "( ??? )"
        End Select

    End Function

#End Region

#Region "FUNKCE PRO VZAJEMNY PREPOCET EU GB HK MA US CELSIA"

    ''' <summary>
    ''' Finds the table entry nearest to the decimal odds. The scan stops at the first entry not
    ''' below the input, then steps back one when the input lies below the midpoint with the
    ''' previous entry. For example, with neighbours 1.5 and 2.0, an input of 1.7 is under 1.75 and
    ''' picks 1.5.
    ''' </summary>
    Public Function FceKurzEUtoGB(ByVal dbKurz_EU As Double) As String

        Dim wcPoleSR As wc_PoleSR
        wcPoleSR = wcKurzyGB

        Dim stRetn As String
        Dim frLetfBOM As Single
        Dim frLoopTOP As Single
        Dim lnPosition As Long
        Dim lnCountSR As Long

        If Not FceSingleTryParseOK(wcPoleSR(0, 0), frLetfBOM, 0) Then Stop
        lnCountSR = wcPoleSR.CountSR
        For lnPosition = 1 To lnCountSR - 1
            If Not FceSingleTryParseOK(wcPoleSR(0, lnPosition), frLoopTOP, 0) Then Stop
            If dbKurz_EU <= frLoopTOP Then
                If dbKurz_EU < 0.5 * (frLetfBOM + frLoopTOP) Then
                    lnPosition = lnPosition - 1
                End If
                Exit For
            End If
            frLetfBOM = frLoopTOP
        Next lnPosition
        ' If the input exceeds every entry, the For loop exits with lnPosition = lnCountSR, so it
        ' is clamped to the last entry.
        If lnPosition > lnCountSR - 1 Then lnPosition = lnCountSR - 1
        stRetn = wcPoleSR(1, lnPosition)
        FceKurzEUtoGB = stRetn

        wcPoleSR = Nothing

    End Function

    ''' <summary>
    ''' Decimal to American. Below 2, e.g. 1.5, it gives 100 / (1 - 1.5) = -200; above 2, e.g. 3.0,
    ''' it gives 100 * 2 = 200; exactly 2 gives 100. byZAOK_0234 values 2, 3 or 4 round to that many
    ''' decimals away from zero, and any other value leaves the result unrounded.
    ''' </summary>
    Public Function FceKurzEUtoUS(ByVal dbKurz_EU As Double, ByVal byZAOK_0234 As Byte) As Double

        Try
            If dbKurz_EU < 2 Then
                FceKurzEUtoUS = 100.0 / (1.0 - dbKurz_EU)
            ElseIf dbKurz_EU > 2 Then
                FceKurzEUtoUS = 100.0 * (dbKurz_EU - 1.0)
            Else
                FceKurzEUtoUS = 100.0
            End If
        Catch
            FceKurzEUtoUS = 0.0
        End Try

        Select Case byZAOK_0234
            Case 2 : FceKurzEUtoUS = Math.Round(FceKurzEUtoUS, 2, MidpointRounding.AwayFromZero)
            Case 3 : FceKurzEUtoUS = Math.Round(FceKurzEUtoUS, 3, MidpointRounding.AwayFromZero)
            Case 4 : FceKurzEUtoUS = Math.Round(FceKurzEUtoUS, 4, MidpointRounding.AwayFromZero)
        End Select

    End Function

    ''' <summary>
    ''' Decimal to Malaysian. Up to 2, e.g. 1.8, it gives 0.8; above 2, e.g. 3.0, it gives 1 / (1 -
    ''' 3) = -0.5. Rounding works as in FceKurzEUtoUS.
    ''' </summary>
    Public Function FceKurzEUtoMA(ByVal dbKurz_EU As Double, ByVal byZAOK_0234 As Byte) As Double
        Try
            If dbKurz_EU <= 2.0 Then
                FceKurzEUtoMA = dbKurz_EU - 1.0
            Else
                FceKurzEUtoMA = 1.0 / (1.0 - dbKurz_EU)
            End If
        Catch
            FceKurzEUtoMA = 0.0
        End Try

        Select Case byZAOK_0234
            Case 2 : FceKurzEUtoMA = Math.Round(FceKurzEUtoMA, 2, MidpointRounding.AwayFromZero)
            Case 3 : FceKurzEUtoMA = Math.Round(FceKurzEUtoMA, 3, MidpointRounding.AwayFromZero)
            Case 4 : FceKurzEUtoMA = Math.Round(FceKurzEUtoMA, 4, MidpointRounding.AwayFromZero)
        End Select

    End Function

    ''' <summary>
    ''' Hong Kong odds are the decimal odds minus the stake, e.g. 2.5 becomes 1.5, with no branch
    ''' for any range.
    ''' </summary>
    Public Function FceKurzEUtoHK(ByVal dbKurz_EU As Double, ByVal byZAOK_0234 As Byte) As Double

        FceKurzEUtoHK = dbKurz_EU - 1.0

        Select Case byZAOK_0234
            Case 2 : FceKurzEUtoHK = Math.Round(FceKurzEUtoHK, 2, MidpointRounding.AwayFromZero)
            Case 3 : FceKurzEUtoHK = Math.Round(FceKurzEUtoHK, 3, MidpointRounding.AwayFromZero)
            Case 4 : FceKurzEUtoHK = Math.Round(FceKurzEUtoHK, 4, MidpointRounding.AwayFromZero)
        End Select

    End Function

    ''' <summary>
    ''' Decimal to Indonesian. Below 2, e.g. 1.5, it gives 1 / (1 - 1.5) = -2; from 2 up, e.g. 3.0,
    ''' it gives 2.
    ''' </summary>
    Public Function FceKurzEUtoIN(ByVal dbKurz_EU As Double, ByVal byZAOK_0234 As Byte) As Double
        Try
            If dbKurz_EU < 2.0 Then
                FceKurzEUtoIN = 1.0 / (1.0 - dbKurz_EU)
            Else
                FceKurzEUtoIN = dbKurz_EU - 1.0
            End If
        Catch
            FceKurzEUtoIN = 0.0
        End Try

        Select Case byZAOK_0234
            Case 2 : FceKurzEUtoIN = Math.Round(FceKurzEUtoIN, 2, MidpointRounding.AwayFromZero)
            Case 3 : FceKurzEUtoIN = Math.Round(FceKurzEUtoIN, 3, MidpointRounding.AwayFromZero)
            Case 4 : FceKurzEUtoIN = Math.Round(FceKurzEUtoIN, 4, MidpointRounding.AwayFromZero)
        End Select

    End Function

    ''' <summary>
    ''' Fractional text to decimal. "5/2" splits at the slash into 5 and 2, giving 1 + 2.5 = 3.5.
    ''' Text without a slash, or with a side that fails to parse, returns 0.
    ''' </summary>
    Public Function FceKurzGBtoEU(ByVal stKurz_GB As String, ByVal byZAOK_0234 As Byte) As Double

        Dim dbLft, dbRgt, dbRetn As Double
        Dim shfrm As Integer

        Try
            dbRetn = 0.0
            shfrm = InStr(stKurz_GB, "/")
            If shfrm > 0 Then
                If FceDoubleTryParseOK(Mid(stKurz_GB, 1, shfrm - 1), dbLft, 0) Then
                    If FceDoubleTryParseOK(Mid(stKurz_GB, shfrm + 1), dbRgt, 0) Then
                        dbRetn = 1.0 + dbLft / dbRgt
                    End If
                End If
            End If
        Catch
            dbRetn = 0.0
        End Try

        Select Case byZAOK_0234
            Case 2 : FceKurzGBtoEU = Math.Round(dbRetn, 2, MidpointRounding.AwayFromZero)
            Case 3 : FceKurzGBtoEU = Math.Round(dbRetn, 3, MidpointRounding.AwayFromZero)
            Case 4 : FceKurzGBtoEU = Math.Round(dbRetn, 4, MidpointRounding.AwayFromZero)
            Case Else : FceKurzGBtoEU = dbRetn
        End Select

    End Function

    ''' <summary>
    ''' American to decimal, the inverse of FceKurzEUtoUS. For example, -200 gives 1 - 100 / -200 =
    ''' 1.5, +150 gives 2.5, and 0 is treated as even money, 2.0.
    ''' </summary>
    Public Function FceKurzUStoEU(ByVal dbKurz_US As Double, ByVal byZAOK_0234 As Byte) As Double

        Try
            If dbKurz_US < 0.0 Then
                FceKurzUStoEU = 1.0 - 100.0 / dbKurz_US
            ElseIf dbKurz_US > 0.0 Then
                FceKurzUStoEU = 1.0 + dbKurz_US * 0.01
            Else
                FceKurzUStoEU = 2.0
            End If
        Catch ex As Exception
            FceKurzUStoEU = 0.0
        End Try

        Select Case byZAOK_0234
            Case 2 : FceKurzUStoEU = Math.Round(FceKurzUStoEU, 2, MidpointRounding.AwayFromZero)
            Case 3 : FceKurzUStoEU = Math.Round(FceKurzUStoEU, 3, MidpointRounding.AwayFromZero)
            Case 4 : FceKurzUStoEU = Math.Round(FceKurzUStoEU, 4, MidpointRounding.AwayFromZero)
        End Select

    End Function

    ''' <summary>
    ''' Malaysian to decimal. Negative values invert, e.g. -0.5 gives 1 + 2 = 3.0; zero and positive
    ''' values just add the stake, e.g. 0.8 gives 1.8.
    ''' </summary>
    Public Function FceKurzMAtoEU(ByVal dbKurz_MA As Double, ByVal byZAOK_0234 As Byte) As Double

        Try
            If dbKurz_MA < 0.0 Then
                FceKurzMAtoEU = 1.0 - 1.0 / dbKurz_MA
            Else
                FceKurzMAtoEU = 1.0 + dbKurz_MA
            End If
        Catch ex As Exception
            FceKurzMAtoEU = 0.0
        End Try

        Select Case byZAOK_0234
            Case 2 : FceKurzMAtoEU = Math.Round(FceKurzMAtoEU, 2, MidpointRounding.AwayFromZero)
            Case 3 : FceKurzMAtoEU = Math.Round(FceKurzMAtoEU, 3, MidpointRounding.AwayFromZero)
            Case 4 : FceKurzMAtoEU = Math.Round(FceKurzMAtoEU, 4, MidpointRounding.AwayFromZero)
            Case Else : FceKurzMAtoEU = FceKurzMAtoEU
        End Select

    End Function

    ''' <summary>
    ''' Adds the stake back, e.g. 1.5 gives 2.5. The addition is repeated in each rounding branch
    ''' because no intermediate variable is used.
    ''' </summary>
    Public Function FceKurzHKtoEU(ByVal dbKurz_HK As Double, ByVal byZAOK_0234 As Byte) As Double

        Select Case byZAOK_0234
            Case 2 : FceKurzHKtoEU = Math.Round(dbKurz_HK + 1.0, 2, MidpointRounding.AwayFromZero)
            Case 3 : FceKurzHKtoEU = Math.Round(dbKurz_HK + 1.0, 3, MidpointRounding.AwayFromZero)
            Case 4 : FceKurzHKtoEU = Math.Round(dbKurz_HK + 1.0, 4, MidpointRounding.AwayFromZero)
            Case Else : FceKurzHKtoEU = dbKurz_HK + 1.0
        End Select

    End Function

    ''' <summary>
    ''' Indonesian to decimal. -2 gives 1 - 1 / -2 = 1.5, and 2 gives 3.0, mirroring FceKurzEUtoIN.
    ''' </summary>
    Public Function FceKurzINtoEU(ByVal dbKurz_IN As Double, ByVal byZAOK_0234 As Byte) As Double
        Try
            If dbKurz_IN < 0.0 Then
                FceKurzINtoEU = 1.0 - 1.0 / dbKurz_IN
            Else
                FceKurzINtoEU = 1.0 + dbKurz_IN
            End If
        Catch ex As Exception
            FceKurzINtoEU = 0.0
        End Try

        Select Case byZAOK_0234
            Case 2 : FceKurzINtoEU = Math.Round(FceKurzINtoEU, 2, MidpointRounding.AwayFromZero)
            Case 3 : FceKurzINtoEU = Math.Round(FceKurzINtoEU, 3, MidpointRounding.AwayFromZero)
            Case 4 : FceKurzINtoEU = Math.Round(FceKurzINtoEU, 4, MidpointRounding.AwayFromZero)
            Case Else : FceKurzINtoEU = FceKurzINtoEU
        End Select

    End Function

#End Region

End Module
