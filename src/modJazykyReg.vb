Imports System.Globalization
Imports Microsoft.Win32

''' <summary>
''' Shared settings state for the whole program lives in these public module fields.
''' SubCtiNastavRegistryAndProg fills them from HKEY_CURRENT_USER at start-up, and the form code
''' then reads them directly. The language held in enJazykAkt drives every text returned by FceText
''' and FceTextJA, and also drives the flag buttons that SubNastavTextyJazAkt sets. Call
''' SubNastavTextyJazAkt only after the language has been settled.
''' </summary>
Module modJazykyReg
    ''' <summary>
    ''' Decimal separator in use. SubCtiNastavRegistryAndProg takes it from the SeparDec registry
    ''' value. When the program's subkey cannot be used, the default is the first character of the
    ''' current culture's currency decimal separator.
    ''' </summary>
    Public chOddelDMakt As Char
    ''' <summary>
    ''' shTimeZone is parsed from the TimeZone registry text, whose stored default is "+1", with 1
    ''' passed to the parser as well. boLetniCas is False only when the SummerTime text starts with
    ''' "N" or "n".
    ''' </summary>
    Public shTimeZone As Short, boLetniCas As Boolean, tsTimeSpanGMTtoUserCZkla As TimeSpan
    ''' <summary>
    ''' Raw registry text of the minimum return coefficient. It is kept so the text can be shown or
    ''' saved again, while the number that is actually used goes into sgKoefReturnMINakt.
    ''' </summary>
    Public stKoefReturnMIN As String
    ''' <summary>
    ''' Fallback used when frmMDIeviSureBets.FceKoefReturnMinOK rejects the stored text. It matches
    ''' the "95.0" text written as the registry default on first run.
    ''' </summary>
    Public Const sgKoefReturnMINdef As Single = 95.0
    ''' <summary>
    ''' Raw registry text of the maximum number of sure bets per match. It is validated into
    ''' shSureBetsMatchMAXakt.
    ''' </summary>
    Public stSureBetsMatchMAX As String
    ''' <summary>
    ''' Fallback used when frmMDIeviSureBets.FceSureBetsMatchOK rejects the stored text. It equals
    ''' the "20" written as the registry default.
    ''' </summary>
    Public Const shSureBetsMatchMAXdef As Short = 20
    ''' <summary>
    ''' Working numeric values of the two thresholds. After start-up each holds either the validated
    ''' registry value or its *def constant.
    ''' </summary>
    Public sgKoefReturnMINakt As Single, shSureBetsMatchMAXakt As Short
    ''' <summary>
    ''' A VB array bound is an upper index, so arJazykAkt has three slots, 0 to 2. Slot 0 holds the
    ''' current language code and slots 1 and 2 hold the other two. The array is sized once when the
    ''' module initialises, so assigning inJazykMax later does not resize it.
    ''' </summary>
    Public inJazykMax As Integer = 2, arJazykAkt(inJazykMax) As String

    ''' <summary>
    ''' Converts a language enum to the two-letter code stored in the Language registry value. Every
    ''' value other than Czech or German gives "EN", so the result is always one of "CZ", "DE" or
    ''' "EN", which FceStr2toEnJazyk can read back.
    ''' </summary>
    Public Function FceEnJazykToStr2(ByVal en_JAZYK As enJazyk) As String
        '----------------------------------------------------------------------------------------
        Dim stJaz As String

        Select Case en_JAZYK
            Case enJazyk.enJazykCZ : stJaz = "CZ"
            Case enJazyk.enJazykDE : stJaz = "DE"

            ' English is the catch-all, so an unexpected enum value still produces a code that can
            ' be stored.
            Case Else : stJaz = "EN"
        End Select

        FceEnJazykToStr2 = stJaz
    End Function
    ''' <summary>
    ''' Inverse of FceEnJazykToStr2. Only the first two characters count, without regard to case.
    ''' For example, "de-AT" gives "de", then "DE", then German. Anything unrecognised, including a
    ''' culture-style "cs", becomes English.
    ''' </summary>
    Public Function FceStr2toEnJazyk(ByVal stJAZ_Str2 As String) As enJazyk
        '------------------------------------------------------------------
        Dim enJaz As enJazyk, stJAZ_x2 As String

        ' Left returns the whole string when it is shorter than two characters, and an empty
        ' string for Nothing. Short, empty or missing codes therefore reach Case Else and select
        ' English.
        stJAZ_x2 = Left(stJAZ_Str2, 2)

        ' Upper-casing makes "cz", "Cz" and "CZ" equivalent, so a value edited by hand in the
        ' registry still selects the intended language.
        Select Case stJAZ_x2.ToUpper
            Case "DE" : enJaz = enJazyk.enJazykDE
            Case "CZ" : enJaz = enJazyk.enJazykCZ

            Case Else : enJaz = enJazyk.enJazykEN
        End Select

        FceStr2toEnJazyk = enJaz
    End Function
    ''' <summary>
    ''' Returns the argument that matches the global enJazykAkt: stCS for Czech, stEN for English,
    ''' stDE for German. Callers such as FceTextJA pass all three translations in that fixed order.
    ''' </summary>
    Public Function FceText(ByVal stCS As String, ByVal stEN As String, ByVal stDE As String) As String
        '------------------------------------------------------------------------------------------------
        Dim st As String = ""

        Select Case enJazykAkt
            Case enJazyk.enJazykCZ : st = stCS
            Case enJazyk.enJazykEN : st = stEN
            Case enJazyk.enJazykDE : st = stDE

            ' An enJazykAkt outside the three known values makes every translated text come back
            ' as "???jaz", which makes an unset language easy to see on screen.
            Case Else : st = "???jaz"
        End Select

        FceText = st
    End Function

    ''' <summary>
    ''' Shows the current language's flag on ToolStripButton1 and the other two flags on
    ''' ToolStripButton2 and ToolStripButton3. It records the order in arJazykAkt and finally lets
    ''' frmMDIparent.SubSetMenuJaz update the menu. Run it after enJazykAkt has been assigned, for
    ''' example after SubCtiNastavRegistryAndProg or after the user picks a language.
    ''' </summary>
    Public Sub SubNastavTextyJazAkt()
        '----------------------------
        Dim i As Integer, x As Integer, JeJazUZ As Boolean
        Dim ByWow As System.Windows.Forms.Button

        ' Slot 0 and the main button show the active language. If enJazykAkt matches none of the
        ' cases, both keep their previous contents.
        Select Case enJazykAkt
            Case enJazyk.enJazykEN
                arJazykAkt(0) = "EN"
                frmMDIparent.ToolStripButton1.Image = My.Resources.en

            Case enJazyk.enJazykDE
                arJazykAkt(0) = "DE"
                frmMDIparent.ToolStripButton1.Image = My.Resources.de
            Case enJazyk.enJazykCZ
                arJazykAkt(0) = "CZ"
                frmMDIparent.ToolStripButton1.Image = My.Resources.cz
        End Select

        ' x starts at 1 because slot 0 is already taken. The loop puts the two inactive languages
        ' into slots 1 and 2, always in the order EN, DE, CZ. For example, with German active the
        ' array becomes {"DE", "EN", "CZ"}, and with English active it becomes {"EN", "DE", "CZ"}.
        JeJazUZ = False : x = 1
        ' Here i is not an array index. It walks the fixed language order 0 = EN, 1 = DE, 2 = CZ,
        ' while x is the next free slot.
        For i = 0 To inJazykMax
            Select Case i
                Case 0
                    If enJazykAkt = enJazyk.enJazykEN Then
                        ' The active language is skipped without advancing x, so no slot is left
                        ' empty between the two inactive ones.
                        JeJazUZ = True : Continue For
                    Else
                        ' An inactive language takes the next free slot, and x moves on. After all
                        ' three passes x has reached 3.
                        arJazykAkt(x) = "EN" : x = x + 1 : Continue For
                    End If
                Case 1
                    If enJazykAkt = enJazyk.enJazykDE Then
                        JeJazUZ = True : Continue For
                    Else
                        arJazykAkt(x) = "DE" : x = x + 1 : Continue For
                    End If
                Case 2
                    If enJazykAkt = enJazyk.enJazykCZ Then
                        JeJazUZ = True : Continue For
                    Else
                        arJazykAkt(x) = "CZ" : x = x + 1 : Continue For
                    End If
            End Select
        Next

        ' A throwaway Button is created on each pass only to hold the resource image. The image is
        ' then copied onto the matching toolstrip button.
        For i = 0 To inJazykMax : ByWow = New Windows.Forms.Button
            Select Case arJazykAkt(i)
                Case "EN" : ByWow.Image = My.Resources.en
                Case "DE" : ByWow.Image = My.Resources.de
                Case "CZ" : ByWow.Image = My.Resources.cz

                ' Each slot is expected to contain one of the three codes. Any other text reaches
                ' a Stop statement.
                Case Else : Stop
            End Select
            ' Slot 0 is skipped because ToolStripButton1 already received the active flag in the
            ' Select above. Only slots 1 and 2 are copied to the secondary buttons.
            If i > 0 Then
                Select Case i
                    Case 1 : frmMDIparent.ToolStripButton2.Image = ByWow.Image
                    Case 2 : frmMDIparent.ToolStripButton3.Image = ByWow.Image

                    Case Else : Stop
                End Select
            End If
        Next

        ' The menu is refreshed after all three buttons show the new order.
        frmMDIparent.SubSetMenuJaz()
    End Sub

    ''' <summary>
    ''' Loads every user setting through FceTestCtiNeboVytvorKlicHodnotu, which writes the given
    ''' default whenever a value is missing. The first run therefore fills the registry with
    ''' defaults. The method also sets the module fields, the odds source on frmZalteVikDown and the
    ''' size of the main window. The OS language is worked out first because it is the default for
    ''' the Language value.
    ''' </summary>
    Public Sub SubCtiNastavRegistryAndProg()
        '----------------------------------
        Dim rk1 As System.Globalization.CultureInfo, ch As Char, enJaz_OS As enJazyk
        Dim stTimeZone As String, stLetniCas As String, stSource As String, stJazyk_CZENsep1 As String, stJazyk_CZENsep2 As String, stJazyk_CZENsep3 As String, stJazyk_CZENsep4 As String

        ' CChar keeps only the first character of the separator string. For example, a Czech
        ' culture gives ',' and en-US gives '.'. This character is the default for SeparDec.
        rk1 = System.Globalization.CultureInfo.CurrentCulture : ch = CChar(rk1.NumberFormat.CurrencyDecimalSeparator)
        ' The Select has only Case Else, so the If chain always runs. The culture is recognised by
        ' substrings of its English name. For example, "Czech (Czech Republic)" gives Czech,
        ' "German (Switzerland)" gives German, and "Slovak (Slovakia)" falls through to English.
        Select Case rk1.EnglishName.ToUpper
            Case Else
                If rk1.EnglishName.ToUpper.IndexOf("CZECH") >= 0 Then
                    enJaz_OS = enJazyk.enJazykCZ
                ElseIf rk1.EnglishName.ToUpper.IndexOf("GERMAN") >= 0 Or rk1.EnglishName.ToUpper.IndexOf("AUSTRIA") > 0 Then
                    enJaz_OS = enJazyk.enJazykDE
                Else
                    enJaz_OS = enJazyk.enJazykEN
                End If
        End Select

        '   REG: Time zone 
        stTimeZone = FceTestCtiNeboVytvorKlicHodnotu("SOFTWARE", "ZalteVik", "TimeZone", "+1") : FceShortTryParseOK(stTimeZone, shTimeZone, 1)

        '   REG: Zapnuty LETNI CAS - L / N
        stLetniCas = FceTestCtiNeboVytvorKlicHodnotu("SOFTWARE", "ZalteVik", "SummerTime", "N")
        ' Only the first non-blank character matters, without regard to case. "N", "n" and "No"
        ' turn summer time off, while "L", "Y" or any other leading character turns it on.
        If UCase(Mid(Trim(stLetniCas), 1, 1)) = "N" Then : boLetniCas = False : Else : boLetniCas = True : End If

        '   REG: Zdroj kurzu - turbo nebo slow
        stSource = FceTestCtiNeboVytvorKlicHodnotu("SOFTWARE", "ZalteVik", "Source", "1")
        ' The string is compared with numeric Case values. "2" selects the third source type, "0"
        ' selects the SLOW type, and any other number, including the stored default "1", selects
        ' the TURBO type. byZalteVik0_Turbo1SpoPun2 mirrors the same choice as 0, 1 or 2, so the
        ' two fields must always be set together.
        Select Case stSource
            Case 2 : frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_SportsPunter : frmZalteVikDown.byZalteVik0_Turbo1SpoPun2 = 2
            Case 0 : frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW : frmZalteVikDown.byZalteVik0_Turbo1SpoPun2 = 0
            Case Else : frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO : frmZalteVikDown.byZalteVik0_Turbo1SpoPun2 = 1
        End Select

        '   REG: jazyk CZ-..
        stJazyk_CZENsep1 = FceTestCtiNeboVytvorKlicHodnotu("SOFTWARE", "ZalteVik", "Language", FceEnJazykToStr2(enJaz_OS))
        ' The default for a new Language value is the OS language code, so the first run stores
        ' the Windows language. Later runs follow the saved choice even if the Windows culture
        ' changes. An unrecognised saved code becomes English through FceStr2toEnJazyk.
        If stJazyk_CZENsep1 Is Nothing Then : enJazykAkt = enJaz_OS : Else : enJazykAkt = FceStr2toEnJazyk(stJazyk_CZENsep1) : End If

        '   REG: Oddelovac desetinnych mist
        stJazyk_CZENsep2 = FceTestCtiNeboVytvorKlicHodnotu("SOFTWARE", "ZalteVik", "SeparDec", ch)
        ' CChar takes the first character of the stored text, so a value such as ", " still gives
        ' ','. The culture separator ch is used only when the lookup yields Nothing.
        If stJazyk_CZENsep2 Is Nothing Then : chOddelDMakt = ch : Else : chOddelDMakt = CChar(stJazyk_CZENsep2) : End If

        '   REG: koefreturnMIN
        stKoefReturnMIN = FceTestCtiNeboVytvorKlicHodnotu("SOFTWARE", "ZalteVik", "KoefReturnMIN", "95.0")
        ' The default is put in place only when FceKoefReturnMinOK returns False. On True,
        ' sgKoefReturnMINakt keeps whatever FceKoefReturnMinOK left in it.
        If Not frmMDIeviSureBets.FceKoefReturnMinOK(stKoefReturnMIN, sgKoefReturnMINakt) Then sgKoefReturnMINakt = sgKoefReturnMINdef

        '   REG: SureBetsMatchMAX
        stSureBetsMatchMAX = FceTestCtiNeboVytvorKlicHodnotu("SOFTWARE", "ZalteVik", "SureBetsMatchMAX", "20")
        ' Same pattern as above. The default of 20 is put in place only when FceSureBetsMatchOK
        ' returns False.
        If Not frmMDIeviSureBets.FceSureBetsMatchOK(stSureBetsMatchMAX, shSureBetsMatchMAXakt) Then shSureBetsMatchMAXakt = shSureBetsMatchMAXdef

        ' die Einstellungen des Programms
        stJazyk_CZENsep3 = FceTestCtiNeboVytvorKlicHodnotu("SOFTWARE", "ZalteVik", "FormWidth", CStr(1024))
        ' Width is parsed by FceIntegerTryParseOK, with 1024 passed alongside. The literal 1024 is
        ' assigned directly only when the lookup returns Nothing.
        If stJazyk_CZENsep3 Is Nothing Then : inFormWidth = 1024 : Else : FceIntegerTryParseOK(stJazyk_CZENsep3, inFormWidth, 1024)
        End If
        ' Math.Max sets a floor on the window width. A stored width of 800 opens at 1024 and a
        ' stored 1280 opens at 1280. inFormWidth itself keeps the smaller stored number.
        frmMDIparent.Width = Math.Max(inFormWidth, 1024)

        stJazyk_CZENsep4 = FceTestCtiNeboVytvorKlicHodnotu("SOFTWARE", "ZalteVik", "FormHeight", CStr(715))
        If stJazyk_CZENsep4 Is Nothing Then : inFormHeight = 715 : Else : FceIntegerTryParseOK(stJazyk_CZENsep4, inFormHeight, 715)
        End If
        ' Height gets the same floor at 715. A stored 600 opens at 715 and a stored 900 at 900.
        ' inFormHeight keeps the value that was parsed.
        frmMDIparent.Height = Math.Max(inFormHeight, 715)
    End Sub

    ''' <summary>
    ''' Reads one string value from HKEY_CURRENT_USER\stVetevEX\stVetevMOJE. It first makes sure
    ''' that subkey exists, and it writes stRetHOD when the value is missing or empty. The result is
    ''' either the stored text or stRetHOD. Registry failures show a message box and are never
    ''' raised to the caller, so callers receive a usable string.
    ''' </summary>
    Public Function FceTestCtiNeboVytvorKlicHodnotu(ByVal stVetevEX As String, ByVal stVetevMOJE As String, ByVal stJmenoHOD As String, ByVal stRetHOD As String) As String
        '-----------------------------------------------------------------------------------------------------------------------------------------------------------
        Dim st As String = Nothing, stCTECI As String
        Dim rk As RegistryKey, stPodklic As String

        ' The subkey names come back as one "|"-delimited string, such as "|A|B|". On failure the
        ' result is Nothing, which is treated as an empty list, and the subkey is then created.
        stPodklic = FceSeznamPodklicuCurrentUser(stVetevEX)
        If stPodklic Is Nothing Then : stPodklic = "" : End If

        ' The pipes on both sides make this a whole-name test that ignores case. For example,
        ' searching "|AB|" in "|XABY|AB|" matches only the second entry, not the "AB" inside
        ' "XABY".
        If stPodklic.IndexOf("|" & stVetevMOJE & "|", StringComparison.CurrentCultureIgnoreCase) < 0 Then
            ' If creation succeeds, the new name is appended in the same "NAME|" form, so the
            ' second test below passes. If creation fails, the creator has already shown a
            ' message, the test fails again, and the default is returned without reading anything.
            If FceVytvorPodklicCurrentUserOK(stVetevEX, stVetevMOJE) = True Then
                '...... nutny vstup do registru - novez podklic ...... 
                stPodklic = stPodklic & stVetevMOJE.ToUpper & "|"

            End If
        End If

        ' When the subkey is unavailable, the caller gets the default straight away. Nothing is
        ' read from or written to the registry.
        If stPodklic.IndexOf("|" & stVetevMOJE & "|", StringComparison.CurrentCultureIgnoreCase) < 0 Then
            st = stRetHOD
        Else
            '...... Cteni pozadovaneho podklice ...... 
            stCTECI = ""

            Try
                ' The key is opened read-only. A missing key, a denied access or a non-readable
                ' value raises an exception inside the Try, which leaves stCTECI as "" and leads
                ' into the write-default branch below.
                rk = Registry.CurrentUser.OpenSubKey(stVetevEX & "\" & stVetevMOJE, False)

                ' GetValue returns Nothing for an absent value name, and the next line turns that
                ' into "". Absent values and empty values are then handled the same way.
                stCTECI = rk.GetValue(stJmenoHOD)
                If stCTECI Is Nothing Then : stCTECI = "" : End If
                rk.Close()
            Catch
            End Try

            ' An empty stored string counts as missing and is overwritten with the default. No
            ' setting can therefore be kept empty.
            If stCTECI <> "" Then
                st = stCTECI
            Else
                ' The default is written and echoed back, or Nothing comes back after a message
                ' box. Either way the caller gets stRetHOD. Whether the write succeeded only
                ' matters on the next start, when the stored value is read back.
                stCTECI = FceZapisHodnotuRegCurrentUser(stVetevEX & "\" & stVetevMOJE, stJmenoHOD, stRetHOD)

                If stCTECI Is Nothing Then : stCTECI = "" : End If

                If stCTECI <> "" Then
                    st = stCTECI
                Else
                    st = stRetHOD
                End If
            End If
        End If

        FceTestCtiNeboVytvorKlicHodnotu = st
    End Function
    ''' <summary>
    ''' Opens stVetevEX under HKEY_CURRENT_USER for writing and calls CreateSubKey, which also
    ''' succeeds when the subkey already exists. It returns True on success. If the parent key is
    ''' missing or not writable, an exception is caught, a message is shown and False is returned.
    ''' </summary>
    Private Function FceVytvorPodklicCurrentUserOK(ByVal stVetevEX As String, ByVal stVetevNEW As String) As Boolean
        '------------------------------------------------------------------------------------------------------
        Dim rk As RegistryKey, boPROVEZENO As Boolean

        Try
            rk = Registry.CurrentUser.OpenSubKey(stVetevEX, True)
            rk = rk.CreateSubKey(stVetevNEW)
            boPROVEZENO = True
        Catch
            boPROVEZENO = False

            ' The message parts go through FceTextJA, so they appear in the current language. The
            ' Czech keys used here must stay spelled exactly as they are in FceTextJA.
            MsgBox(FceTextJA("Neúspěšné vytvoření podklíče") & " " & stVetevNEW & " " & FceTextJA("v klíči registru HKEY_CURRENT_USER") & " : " & stVetevEX, MsgBoxStyle.Critical)
        End Try

        FceVytvorPodklicCurrentUserOK = boPROVEZENO
    End Function
    ''' <summary>
    ''' Writes stRet_HOD as a string value under HKEY_CURRENT_USER\stVETEV and returns the written
    ''' text, or Nothing after a message box on failure. The key must already exist, because
    ''' OpenSubKey does not create it.
    ''' </summary>
    Public Function FceZapisHodnotuRegCurrentUser(ByVal stVETEV As String, ByVal stJmeno_HOD As String, ByVal stRet_HOD As String) As String
        '----------------------------------------------------------------------------------------------------------------------------------
        Dim rk As RegistryKey, st As String

        st = Nothing

        Try
            ' OpenSubKey returns Nothing for a missing key, so SetValue then throws. The Catch
            ' turns that into the error message and a Nothing result.
            rk = Registry.CurrentUser.OpenSubKey(stVETEV, True)
            rk.SetValue(stJmeno_HOD, stRet_HOD)
            ' Closing the key writes the value out at once (Mono saves registry keys later otherwise, too late
            ' for a value written just before End).
            rk.Close()
            st = stRet_HOD
        Catch
            MsgBox(FceTextJA("Neúspěšný zápis/přepis parametru") & " " & stJmeno_HOD & " " & FceTextJA("v klíči registru HKEY_CURRENT_USER") & " : " & stVETEV, MsgBoxStyle.Critical)
        End Try

        FceZapisHodnotuRegCurrentUser = st
    End Function
    ''' <summary>
    ''' Builds a "|"-delimited list of the immediate subkey names of HKEY_CURRENT_USER\stVetevEX.
    ''' For example, subkeys A and B give "|A|B|", no subkeys give "|", and any failure gives
    ''' Nothing after a message box.
    ''' </summary>
    Private Function FceSeznamPodklicuCurrentUser(ByVal stVetevEX As String) As String
        '----------------------------------------------------------------------------
        'prohledani podklicu HKEY_CURRENT_USER
        Dim rkAKT As RegistryKey, stParam As String, stPodklic As String

        ' Nothing is set as the result before the Try. Any exception before the final assignment
        ' therefore leaves Nothing, which callers read as "no list".
        FceSeznamPodklicuCurrentUser = Nothing

        ' The leading pipe means the first name is bracketed as well, which keeps the "|name|"
        ' search in FceTestCtiNeboVytvorKlicHodnotu valid for every entry.
        stParam = "|"

        Try
            rkAKT = Registry.CurrentUser.OpenSubKey(stVetevEX, False)

            For Each stPodklic In rkAKT.GetSubKeyNames
                stParam = stParam & stPodklic & "|"
            Next

            rkAKT.Close()
            FceSeznamPodklicuCurrentUser = stParam
        Catch
            MsgBox(FceTextJA("Neúspěšné zjištění podklíčů") & " " & FceTextJA("v klíči registru HKEY_CURRENT_USER") & " : " & vbCrLf & stVetevEX, MsgBoxStyle.Critical)
        End Try
    End Function

    ''' <summary>
    ''' Translates a Czech text used as the lookup key into the active language via FceText. The
    ''' Czech key itself is passed as the Czech text. The key must be spelled exactly as a Case
    ''' label, spaces and diacritics included. For example, "Zápas", "zápasu" and "zápasů" are three
    ''' separate entries, and " kombinace" with a leading space differs from "kombinace".
    ''' </summary>
    Public Function FceTextJA(ByVal stTextCS As String) As String
        '-----------------------------------------------------
        Dim st As String

        Select Case stTextCS
            ' For example, with German active, FceTextJA("Internetové připojení") becomes
            ' FceText("Internetové připojení", "Internet connection", "Internetanschluss") and
            ' returns "Internetanschluss".
            Case "Optimalizace kombinace sázek" : st = FceText(stTextCS, "Optimization of bet combination", "Optimierung von Wettkombination")
            Case "Internetové připojení" : st = FceText(stTextCS, "Internet connection", "Internetanschluss")

            ' Several entries for one word exist because Czech case endings change the key.
            ' "Program" and "programu" give "Program" and "of program" in English.
            Case "Program" : st = FceText(stTextCS, "Program", "Programm")
            Case "programu" : st = FceText(stTextCS, "of program", "vom Programm")
            Case "pro PROGRAM" : st = FceText(stTextCS, "for PROGRAM", "für PROGRAMM")
            Case "Spusťte program ZalteVik.EXE znovu" : st = FceText(stTextCS, "Start again program ZalteVik", "Starten Sie Programm ZalteVik nochmals")
            Case "O programu" : st = FceText(stTextCS, "About program", "Über Programm")

            ' User and login texts. The Czech key is returned unchanged when Czech is active, so
            ' the key text itself is what Czech users see.
            Case "O uživateli" : st = FceText(stTextCS, "About user", "Über Benutzer")
            Case "Uživatelské jméno" : st = FceText(stTextCS, "Username", "Benutzername")
            Case "Heslo" : st = FceText(stTextCS, "Password", "Passwort")

            ' Version texts. Some English and German results are identical to each other, yet all
            ' three arguments are still passed, because FceText always chooses by position.
            Case "Verze" : st = FceText(stTextCS, "Version", "Version")
            Case "Číslo verze" : st = FceText(stTextCS, "Version number", "Versionsnummer")
            Case "Nová verze" : st = FceText(stTextCS, "new version", "Neue Version")
            Case "novější verze" : st = FceText(stTextCS, "of newer version", "von neueren Version")

            ' Batch-number texts. Entries beginning with a lower-case word are meant to be joined
            ' after other translated fragments, as the registry message boxes above do.
            Case "Dávka" : st = FceText(stTextCS, "Batch", "Stapel")
            Case "Číslo dávky" : st = FceText(stTextCS, "Batch number", "Stapelsnummer")
            Case "s číslem dávky" : st = FceText(stTextCS, "with Batch number", "mit Stapelsnummer")

            ' Abbreviation and sort-order labels. "Zkratka" and "zkratku" are separate keys that
            ' give different English forms.
            Case "Zkratka" : st = FceText(stTextCS, "Abbreviation", "Abkürzung")
            Case "zkratku" : st = FceText(stTextCS, "abbreviation", "Abkürzung")
            Case "podle Zkratky" : st = FceText(stTextCS, "by Abbreviation", "nach Abkürzung")
            Case "podle Názvu" : st = FceText(stTextCS, "by Name", "nach Namen")

            ' Input-parameter and input-file texts, with one key for each Czech grammatical form.
            Case "Parametry" : st = FceText(stTextCS, "Parameters", "die Parameter")
            Case "VSTUPNÍ PARAMETR" : st = FceText(stTextCS, "ENTRY PARAMETER", "EINTRITTSPARAMETER")
            Case "VSTUPNÍ SOUBOR" : st = FceText(stTextCS, "ENTRY FILE", "EINTRITTSDATEI")
            Case "VSTUPNÍHO SOUBORU" : st = FceText(stTextCS, "of ENTRY FILE", "von EINTRITTSDATEI")
            Case "NEJDE O VSTUPNÍ SOUBOR" : st = FceText(stTextCS, "THAT is NOT an ENTRY FILE", "ES GEHT NICHT um EINTRITTSDATEI")
            Case "NAČÍTÁNÍ VSTUPNÍCH PARAMETRŮ" : st = FceText(stTextCS, "READING - ENTRY PARAMETERS", "EINLESEN von EINTRITTSPARAMETERN")
            ' The next four keys are the ones the registry helpers in this module pass to
            ' FceTextJA. Renaming them here without changing those calls would turn their error
            ' messages into "???".
            Case "v klíči registru HKEY_CURRENT_USER" : st = FceText(stTextCS, "in key of register HKEY_CURRENT_USER", "im Schlüssel von HKEY_CURRENT_USER")
            Case "Neúspěšné vytvoření podklíče" : st = FceText(stTextCS, "Unsuccesful creation of a subkey", "Unerfolgreiche Öffnung von Unterschlüssel")
            Case "Neúspěšné zjištění podklíčů" : st = FceText(stTextCS, "Unsuccesful search of subkeys", "Unerfolgreiche Auffinden von Unterschlüsseln")
            Case "Neúspěšný zápis/přepis parametru" : st = FceText(stTextCS, "Unsuccesful Writing/overwriting of parameter", "Unerfolgreicher Eintrag/Überschreiben vom Parameter")

            ' Import and processing-stage labels. For example, FceTextJA("Fáze") gives "Stage" in
            ' English and "Phase" in German.
            Case "Vstup" : st = FceText(stTextCS, "Input", "Eingabe")
            Case "Import" : st = FceText(stTextCS, "Import", "Import")
            Case "Po importu" : st = FceText(stTextCS, "After import", "Nach Import")
            Case "Po kontrole" : st = FceText(stTextCS, "After checking", "Nach Kontrolle")
            Case "Naplnění" : st = FceText(stTextCS, "Filling", "Füllen")
            Case "Fáze" : st = FceText(stTextCS, "Stage", "Phase")
            Case "Aktivace" : st = FceText(stTextCS, "Activation", "Aktivierung")
            Case "Aktivita" : st = FceText(stTextCS, "Activity", "Aktivität")

            ' Update texts for the software and for the league and match lists.
            Case "Aktualizace" : st = FceText(stTextCS, "Update", "Aktualisierung")
            Case "Aktualizace Software" : st = FceText(stTextCS, "Software Update", "Aktualisierung Software")
            Case "seznamu soutěží" : st = FceText(stTextCS, "of List of leagues", "der Liste von Ligen")
            Case "seznamu zápasů" : st = FceText(stTextCS, "of List of matches", "der Liste von Spielen")

            ' File reading and writing texts. Upper-case keys such as "ZÁPIS / PŘEPIS" are
            ' distinct from mixed-case keys such as "Zápis".
            Case "Soubor" : st = FceText(stTextCS, "File", "Datei")
            Case "XML souboru" : st = FceText(stTextCS, "of XML file", "von XML Datei")
            Case "Soubor s klíčem" : st = FceText(stTextCS, "File with key", "Datei mit Schlüssel")
            Case "ZÁPIS / PŘEPIS" : st = FceText(stTextCS, "WRITING / REWRITE", "EINTRAG / UMSCHREIBEN")
            Case "ÚSPĚŠNÝ ZÁPIS / PŘEPIS" : st = FceText(stTextCS, "SUCCESSFUL WRITING / REWRITE", "ERFOLGREICHER EINTRAG / UMSCHREIBEN")
            Case "ZÁPIS OBSAHU FORMULÁŘE" : st = FceText(stTextCS, "WRITING of FORM'S CONTENT", "EINTRAG vom INHALT des FORMULARS")
            Case "NAČTENÍ" : st = FceText(stTextCS, "READING", "EINLESEN")
            Case "NAČTENÍ SOUBORU" : st = FceText(stTextCS, "READING of FILE", "EINLESEN von DATEI")
            Case "NAČTENÍ OBSAHU FORMULÁŘE" : st = FceText(stTextCS, "READING of FORM'S CONTENT", "EINLESEN vom INHALT des FORMULARS")
            Case "do textového souboru" : st = FceText(stTextCS, "into text file", "in Textdatei")
            Case "z textového souboru" : st = FceText(stTextCS, "from text file", "aus Textdatei")
            Case "Manuálně" : st = FceText(stTextCS, "Manually", "Manuell")
            Case "Automaticky" : st = FceText(stTextCS, "Automatically", "Automatisch")

            ' Download status texts. "Downloady", "Download" and "Downloadu" all become forms of
            ' "Herunterladen" in German.
            Case "Cyklické downloady" : st = FceText(stTextCS, "Cyclic downloads", "Zyklische Herunterladen")
            Case "Downloady" : st = FceText(stTextCS, "Downloads", "Herunterladen")
            Case "Download" : st = FceText(stTextCS, "Download", "Herunterladen")
            Case "Downloadu" : st = FceText(stTextCS, "of Download", "vom Herunterladen")
            Case "mezi downloady" : st = FceText(stTextCS, "between downloads", "zwischen Downloads")
            Case "ze serveru" : st = FceText(stTextCS, "from server", "vom Server")
            Case "ÚSPĚŠNÝ DOWNLOAD" : st = FceText(stTextCS, "SUCCESSFUL DOWNLOAD", "ERFOLGREICHes HERUNTERLADEN")
            Case "NEÚSPĚŠNÝ DOWNLOAD" : st = FceText(stTextCS, "UNSUCCESSFUL DOWNLOAD", "UNERFOLGREICHes HERUNTERLADEN")
            Case "NEÚSPĚŠNÁ INICIALIZACE" : st = FceText(stTextCS, "UNSUCCESSFUL INITIALISATION", "UNERFOLGREICHe INITIALISIERUNG")

            ' Failure and success wording for open, read, write and erase. The capitalisation
            ' inside each key must match the caller's text exactly.
            Case "NEÚSPĚŠNÉ otevření" : st = FceText(stTextCS, "UNSUCCESSFUL open", "UNERFOLGREICHES Öffnen")
            Case "NEúspěšné načtení" : st = FceText(stTextCS, "Unsuccesful reading", "UNerfolgreiches Einlesen")
            Case "NEúspěšný zápis" : st = FceText(stTextCS, "Unsuccesful writing", "UNerfolgreicher Eintrag")
            Case "NEúspěšný výmaz" : st = FceText(stTextCS, "Unsuccesful erasure", "UNerfolgreiches Löschen")
            Case "Výmaz" : st = FceText(stTextCS, "Erasure", "Löschen")
            Case "Konec zápisu" : st = FceText(stTextCS, "End - Record", "Ende - Eintrag")
            Case "Zápis" : st = FceText(stTextCS, "Record", "Eintrag")
            Case "Úspěšný zápis" : st = FceText(stTextCS, "Successful writing", "Erfolgreicher Eintrag")
            Case "Zpracování" : st = FceText(stTextCS, "Processing", "Verarbeitung")

            ' A single long explanatory sentence is its own key, so the caller must pass the full
            ' Czech sentence unchanged.
            Case "je to nutné, aby fungovaly downloady kurzů z www.ZalteVik.com" : st = FceText(stTextCS, "It is necessary for functionality of downloads of prices from www.odds-download.example", "Es ist nötig für Funktionsfähigkeit des Herunterladens von Quoten von www.odds-download.example")

            ' A fixed not-found warning, including its trailing punctuation in every language.
            Case "Zvolená položka nebyla nalezena !!!" : st = FceText(stTextCS, "Selected item wasn't found !!!", "Ausgewahlter Posten wurde nicht gefunden !!!")

            ' Short connecting words. "z" and "Z" are separate keys that give "of" and "FROM" in
            ' English.
            Case "z" : st = FceText(stTextCS, "of", "von")
            Case "Z" : st = FceText(stTextCS, "FROM", "AUS")
            Case "až" : st = FceText(stTextCS, "to", "bis")

            ' Range and restriction words used to build labels such as from–to ranges.
            Case "pro" : st = FceText(stTextCS, "for", "für")
            Case "jen" : st = FceText(stTextCS, "only", "nur")
            Case "od TEĎ" : st = FceText(stTextCS, "from NOW", "ab JETZT")
            Case "od" : st = FceText(stTextCS, "from", "ab")
            Case "do" : st = FceText(stTextCS, "to", "bis")
            Case "OD-DO" : st = FceText(stTextCS, "FROM-TO", "VON-BIS")

            ' Character-count labels, including the abbreviated forms.
            Case "Znak" : st = FceText(stTextCS, "Char.", "Zeich.")
            Case "zn" : st = FceText(stTextCS, "ch.", "z.")
            Case "(4 znaky)" : st = FceText(stTextCS, "(4 characters)", "(4 Zeichen)")

            ' Input-validation and rename or login result texts.
            Case "Zadání parametrů" : st = FceText(stTextCS, "Input of parameters", "Eingabe von Parametern")
            Case "SPRÁVNÉ ZADÁNÍ" : st = FceText(stTextCS, "CORRECT INPUT", "KORREKTE EINGABE")
            Case "Nesprávné zadání" : st = FceText(stTextCS, "Incorrect input", "Unkorrekte Eingabe")
            Case "Neúspěšné přejmenování" : st = FceText(stTextCS, "Unsuccessful renaming", "Unerfolgreiches Umbenennen")
            Case "Úspěšné přejmenování" : st = FceText(stTextCS, "Successful renaming", "Erfolgreiches Umbenennen")
            Case "Neúspěšné přihlášení" : st = FceText(stTextCS, "Unsuccessful Login", "Unerfolgreiches Anmelden")

            ' Database texts. The three version-transition questions are complete sentences with
            ' their question marks.
            Case "DATABÁZE" : st = FceText(stTextCS, "DATABASE", "DATENBANK")
            Case "databáze" : st = FceText(stTextCS, "of database", "von Datenbank")
            Case "pro DATABÁZI" : st = FceText(stTextCS, "for DATABASE", "für DATENBANK")
            Case "PŘECHOD NA NOVĚJŠÍ verzi DATABÁZE ?" : st = FceText(stTextCS, "TRANSITION TO A NEWER version of DATABASE ?", "ÜBERGANG zu einer NEUEREN Version von DATENBANK ?")
            Case "POUŽÍT PRÁZDNOU DATABÁZI (stejné verze) ??" : st = FceText(stTextCS, "TO USE AN EMPTY DATABASE (the same version) ??", "LEERE DATENBANK (gleiche Version) BENUTZEN ??")
            Case "PŘECHOD NA STARŠÍ verzi DATABÁZE ???" : st = FceText(stTextCS, "TRANSITION TO AN OLDER version of DATABASE ???", "ÜBERGANG zu einer ÄLTEREN Version von DATENBANK ???")

            ' Not-found and invalid-content texts. Each keeps its exclamation marks in every
            ' language.
            Case "NEBYLA NALEZENA !!!" : st = FceText(stTextCS, "WAS NOT FOUND !!!", "WURDE NICHT GEFUNDEN !!!")
            Case "NEBYL NALEZEN !!!" : st = FceText(stTextCS, "WAS NOT FOUND !!!", "WURDE NICHT GEFUNDEN !!!")
            Case "NEBYL ZADÁN !!!" : st = FceText(stTextCS, "WAS NOT ENTERED !!!", "WURDE NICHT ANGEGEBEN !!!")
            Case "je prázdný" : st = FceText(stTextCS, "is empty", "ist leer")
            Case "JE NESPRÁVNÝ !!!" : st = FceText(stTextCS, "IS INCORRECT !!!", "IST FALSCH !!!")
            Case "má NESPRÁVNÝ OBSAH !!!" : st = FceText(stTextCS, "has INCORRECT CONTENT !!!", "hat FALSCHEN INHALT !!!")
            Case "má NESPRÁVNÉ EndDate !!!" : st = FceText(stTextCS, "has INCORRECT EndDate !!!", "hat FALSCHES EndDate !!!")
            Case "PŘEKROČENO EndDate !!!" : st = FceText(stTextCS, "EndDate is EXPIRED !!!", "EndDate ist ABGELAUFEN !!!")
            Case "NESPRÁVNÉ DATUM+ČAS" : st = FceText(stTextCS, "INCORRECT DATE+TIME", "FALSCHES DATUM+ZEIT")
            Case "BYLO NEÚSPĚŠNÉ !!!" : st = FceText(stTextCS, "WAS UNSUCCESSFUL !!!", "WAR UNERFOLGREICH !!!")
            Case "BYLO NEÚSPĚŠNÉ !!!" : st = FceText(stTextCS, "WAS UNSUCCESSFUL !!!", "WAR UNERFOLGREICH !!!")

            ' Limit wording for messages about allowed minimum and maximum values.
            Case "POVOLENO maximálně" : st = FceText(stTextCS, "ALLOVED a maximum", "ERLAUBT maximal")
            Case "minimálně" : st = FceText(stTextCS, "minimum", "minimal")
            Case "musí být minimálně" : st = FceText(stTextCS, "have to be minimum", "muss minimal sein")
            Case "BYL DOKONČEN" : st = FceText(stTextCS, "WAS COMPLETED", "WURDE BEENDET")
            Case "BYL POZMĚNĚN" : st = FceText(stTextCS, "WAS CHANGED", "WURDE GEÄNDERT")
            Case "od poslední kontroly" : st = FceText(stTextCS, "from last checking", "seit letzter Kontrolle")

            ' Settings-dialog labels, including the time-zone and summer-time captions tied to
            ' shTimeZone and boLetniCas.
            Case "Nastavení" : st = FceText(stTextCS, "Settings", "Einstellungen")
            Case "Časová zóna" : st = FceText(stTextCS, "Time zone", "Zeitzone")
            Case "LETNÍ ČAS (+1 hod)" : st = FceText(stTextCS, "SUMMER TIME (+1 hour)", "SOMMERZEIT (+1 Stunde)")

            ' Rate units. The Czech keys begin with "/" while the English and German results use
            ' words instead.
            Case "/ hod." : st = FceText(stTextCS, "per hour", "pro Stunde")
            Case "/ 5min." : st = FceText(stTextCS, "per 5 min", "pro 5 Min.")

            ' Bet category and register labels, including the sure-bets texts related to
            ' shSureBetsMatchMAXakt.
            Case "bez sázek" : st = FceText(stTextCS, "without bets", "ohne Wetten")
            Case "Výhodné sázky" : st = FceText(stTextCS, "Value bets", "Attraktive Wetten")
            Case "Jisté sázky" : st = FceText(stTextCS, "Sure bets", "Sichere Wetten")
            Case "Evidence sázek" : st = FceText(stTextCS, "Register of bets", "Register von Wetten")
            Case "Evidence kombinací sázek" : st = FceText(stTextCS, "Register of betting odds combinations", "Register von Wettkombinationen")
            Case "Evidence Jistých sázek" : st = FceText(stTextCS, "Register of Sure bets", "Register von sicheren Wetten")
            Case "jistých sázek" : st = FceText(stTextCS, "of sure bets", "von sicheren Wetten")
            Case "Jistých sázek/zápas" : st = FceText(stTextCS, "Sure bets for match", "Sichere Wetten pro Spiel")

            ' Tools and dictionary labels.
            Case "Evidovat kombinace" : st = FceText(stTextCS, "Register Sure bets", "Kombinationen Registrieren")
            Case "Nástroje" : st = FceText(stTextCS, "Tools", "Werkzeuge")
            Case "Slovník" : st = FceText(stTextCS, "Dictionary", "Wörterbuch")
            Case "Slovník pojmů" : st = FceText(stTextCS, "Dictionary of terms", "Wörterbuch von Begriffen")
            Case "Seznam" : st = FceText(stTextCS, "List", "Verzeichnis")

            ' Help, info and navigation labels. "Help" is the same in all three languages.
            Case "Help" : st = FceText(stTextCS, "Help", "Help")
            Case "Informace" : st = FceText(stTextCS, "Info", "Informationen")
            Case "servis" : st = FceText(stTextCS, "service", "Service")
            Case "předplatné" : st = FceText(stTextCS, "subscription", "Abonnement")
            Case "zpět" : st = FceText(stTextCS, "back", "zur.")
            Case "Konec" : st = FceText(stTextCS, "End", "Ende")

            ' Return-coefficient texts, which belong with the sgKoefReturnMINakt threshold.
            Case "Návratnost" : st = FceText(stTextCS, "Return", "Rückfluss")
            Case "Koeficient návratnosti" : st = FceText(stTextCS, "Coefficient of return", "RückflussKoeffizient")
            Case "Koef." : st = FceText(stTextCS, "Coeff.", "Koeff.")
            Case "Výpočet" : st = FceText(stTextCS, "Calculation", "Berechnung")
            Case "výpočtu" : st = FceText(stTextCS, "of calculation", "von Berechnung")
            Case "Výpočet koeficientu návratnosti" : st = FceText(stTextCS, "Calculation of return's coefficient", "Berechnung vom RückflussKoeffizient")
            Case "Vypočti koeficient" : st = FceText(stTextCS, "Calculate coefficient", "Koeffizient berechnen")
            Case "Koeficient" : st = FceText(stTextCS, "Coefficient", "Koeffizient")
            Case "Koef" : st = FceText(stTextCS, "Coef", "Koef")

            ' Offer-filter labels: usable offers, all offers, or offers including handicaps.
            Case "POUŽITELNÁ nabídka" : st = FceText(stTextCS, "USABLE offer", "VERWENDBARES Angebot")
            Case "POUŽITELNÝCH nabídek" : st = FceText(stTextCS, "USABLE offers", "VERWENDBARE Angebote")
            Case "VČETNĚ VŠECH nabídek" : st = FceText(stTextCS, "INCLUSIVE of ALL offers", "EINSCHLIEßLICH ALLEr Angebote")
            Case "VČETNĚ handicapů" : st = FceText(stTextCS, "INCLUSIVE of handicaps", "EINSCHLIEßLICH Handicaps")

            ' Handicap, system-bet and multiple-way bet names, with singular and plural as
            ' separate keys.
            Case "Handicap" : st = FceText(stTextCS, "Handicap", "Handicap")
            Case "s Handicapem" : st = FceText(stTextCS, "with Handicap", "mit Handicap")
            Case "s handicapy" : st = FceText(stTextCS, "with Handicaps", "mit Handicaps")
            Case "JEN (1X2) KLASICKÉ" : st = FceText(stTextCS, "ONLY (1X2) CLASSIC", "NUR (1X2) KLASISCHE")
            Case "Asijský handicap" : st = FceText(stTextCS, "Asian handicap", "Asian-Handicap")
            Case "Asijské handicapy" : st = FceText(stTextCS, "Asian handicaps", "Asian-Handicaps")
            Case "Systémová sázka" : st = FceText(stTextCS, "System bet", "Systemwette")
            Case "Systémové sázky" : st = FceText(stTextCS, "System bets", "Systemwetten")
            Case "Vícecestná sázka" : st = FceText(stTextCS, "Multiple-way (system)bet", "Mehrweg(system)wette")
            Case "Vícecestné sázky" : st = FceText(stTextCS, "Multiple-way (system)bets", "Mehrweg(system)wetten")

            ' Two-way and three-way bet adjectives.
            Case "dvojcestné" : st = FceText(stTextCS, "two-way bets", "zweiwegige")
            Case "trojcestné" : st = FceText(stTextCS, "three-way bets", "dreiwegige")

            ' Basic bet nouns. "Sázky" gives "Bets" in English and "Wetten" in German.
            Case "Sázka" : st = FceText(stTextCS, "Bet", "Wette")
            Case "Sázky" : st = FceText(stTextCS, "Bets", "Wetten")
            Case "Ostatní sázky" : st = FceText(stTextCS, "Other bets", "andere Wetten")
            Case "Sázení" : st = FceText(stTextCS, "Betting", "Wetten")

            ' Bookmaker texts. In German the singular and plural both give "Buchmacher".
            Case "Sázková kancelář" : st = FceText(stTextCS, "Bookmaker", "Buchmacher")
            Case "Sázkové kanceláře" : st = FceText(stTextCS, "Bookmakers", "Buchmacher")
            Case "sázkových kanceláří" : st = FceText(stTextCS, "of Bookmakers", "von Buchmachern")
            Case "pro sázkovou kancelář" : st = FceText(stTextCS, "for Bookmaker", "für Buchmacher")
            Case "pro 1 sázkovou kancelář" : st = FceText(stTextCS, "for 1 Bookmaker", "für 1 Buchmacher")
            Case "pro sázkové kanceláře" : st = FceText(stTextCS, "for Bookmakers", "für Buchmacher")
            Case "AKTIVNÍ sázková kancelář" : st = FceText(stTextCS, "ACTIVE Bookmaker", "AKTIVER Buchmacher")

            ' Betting-exchange texts. The lower-case "sázkařské burzy" key gives a genitive form,
            ' not the plural of the capitalised key.
            Case "AKTIVNÍ sázkařská burza" : st = FceText(stTextCS, "ACTIVE Betting exchange", "AKTIVE Wettbörse")
            Case "Sázkařská burza" : st = FceText(stTextCS, "Betting exchange", "Wettbörse")
            Case "Sázkařské burzy" : st = FceText(stTextCS, "Betting exchanges", "Wettbörsen")
            Case "sázkařské burzy" : st = FceText(stTextCS, "of Betting exchange", "von Wettbörse")
            Case "sázkařských burz" : st = FceText(stTextCS, "of Betting exchanges", "von Wettbörsen")
            Case "pro sázkařskou burzu" : st = FceText(stTextCS, "for Betting exchange", "für Wettbörse")
            Case "sázkových kanceláří a burz" : st = FceText(stTextCS, "of Bookmakers and Betting exchanges", "von Buchmachern und Wettbörsen")

            ' Account and exchange-action texts such as accepting and offering a bet.
            Case "Sázkařský účet" : st = FceText(stTextCS, "Betting account", "Wettkonto")
            Case "Účet" : st = FceText(stTextCS, "Account", "Konto")
            Case "PŘIJMOUT" : st = FceText(stTextCS, "TO ACCEPT", "ANNEHMEN")
            Case "NABÍDNOUT" : st = FceText(stTextCS, "TO OFFER", "ANBIETEN")
            Case "Vsazeno" : st = FceText(stTextCS, "Wagered", "Gewettet")
            Case "vsadit" : st = FceText(stTextCS, "to bet", "wetten")
            Case "pokrýt" : st = FceText(stTextCS, "cover", "absichern")
            Case "ručení" : st = FceText(stTextCS, "liability", "Garantie")
            Case "% komis" : st = FceText(stTextCS, "% commiss", "% Kommiss")

            ' Import statistics texts that count records, leagues, matches and rows, whether
            ' ignored or processed.
            Case "chybí věta" : st = FceText(stTextCS, "missing record", "fehlt Satz")
            Case "Pro kolik vět typu" : st = FceText(stTextCS, "For how much of records of type", "Für wieviel Sätze vom Typ")
            Case "Počet" : st = FceText(stTextCS, "Number of", "Anzahl von")
            Case "vět neznámého typu" : st = FceText(stTextCS, "records of unknown type", "Sätze vom Typ")
            Case "Neznámý typ věty" : st = FceText(stTextCS, "Unknown type of record", "Unbekannter Typ vom Satz")
            Case "Nezpracovávaná soutěž" : st = FceText(stTextCS, "Unprocessed league", "Unverarbeiteter Wettbewerb")
            Case "Soutěž IGNOROVÁNA" : st = FceText(stTextCS, "IGNORED league", "Wettbewerb IGNORIERT")
            Case "ignorovaných soutěží" : st = FceText(stTextCS, "ignored leagues", "ignorierten Wettbewerben")
            Case "Zápas IGNOROVÁN" : st = FceText(stTextCS, "IGNORED match", "Spiel IGNORIERT")
            Case "ZÁPASŮ IGNOROVÁNO" : st = FceText(stTextCS, "MATCHES IGNORED", "SPIELE IGNORIERT")
            Case "ignorovaných zápasů" : st = FceText(stTextCS, "ignored matches", "ignorierten Spielen")
            Case "Řádek IGNOROVÁN" : st = FceText(stTextCS, "IGNORED row", "Zeile IGNORIERT")
            Case "ignorovaných řádků s kurzy" : st = FceText(stTextCS, "ignored rows with odds", "ignorierten Zeilen mit Quoten")
            Case "ŘÁDKŮ IGNOROVÁNO" : st = FceText(stTextCS, "ROWS IGNORED", "ZEILEN IGNORIERT")
            Case "ŘÁDKŮ ZPRACOVÁNO" : st = FceText(stTextCS, "ROWS PROCESSED", "ZEILEN VERARBEITET")
            Case "gólů" : st = FceText(stTextCS, "goals", "Tore")
            Case "Počet gólů" : st = FceText(stTextCS, "Number of goals", "Anzahl der Tore")
            Case "Počet chyb" : st = FceText(stTextCS, "Number of errors", "Anzahl der Fehler")

            ' Ticket-count texts for generated and winning tickets.
            Case "Počet sázenek" : st = FceText(stTextCS, "Number of tickets", "Anzahl der Wettscheine")
            Case "Počet dvojtipů" : st = FceText(stTextCS, "Number of 2-way bets", "Anzahl von Zweiwegen")
            Case "Počet trojtipů" : st = FceText(stTextCS, "Number of 3-way bets", "Anzahl von Dreiwegen")
            Case "Počet vyhrávajících sázenek" : st = FceText(stTextCS, "Number of winning tickets", "Anzahl der Gewinnwettscheine")
            Case "Vygenerované sázenky" : st = FceText(stTextCS, "Generated tickets", "Generierte Wettscheine")

            ' Stake, fee and payback amount texts.
            Case "Popl" : st = FceText(stTextCS, "Fee", "Geb.")
            Case "Částka" : st = FceText(stTextCS, "Amount", "Betrag")
            Case "Částky" : st = FceText(stTextCS, "Amounts", "Beträge")
            Case "VKLAD" : st = FceText(stTextCS, "STACK", "EINZ.")
            Case "vklad" : st = FceText(stTextCS, "stack", "Einzahlung")
            Case "povolen JEN CELKOVÝ VKLAD do MAX." : st = FceText(stTextCS, "Allowed ONLY TOTALSTACK to MAX.", "Erlaubt NUR GESAMTEINZAHLUNG bis MAX.")
            Case "VRÁCENÍ VKLADU" : st = FceText(stTextCS, "PAYBACK(VOID)", "RÜCKZAHLUNG")
            Case "Kalkulátor vkladů" : st = FceText(stTextCS, "Calculator-Stacks", "Kalkulator - Einzahlungen")
            Case "Korekce vkladů sázek" : st = FceText(stTextCS, "Correction of stacks", "Korrektur der Wetteinzahlungen")

            ' Totals and win/loss labels.
            Case "Bonusy" : st = FceText(stTextCS, "Bonuses", "Bonusse")
            Case "CELKEM" : st = FceText(stTextCS, "TOTAL", "GESAMT")
            Case "Celková výhra" : st = FceText(stTextCS, "Total win", "Gesamtgewinn")
            Case "Výhry" : st = FceText(stTextCS, "Wins", "Gewinne")
            Case "VÝHRA" : st = FceText(stTextCS, "WIN", "GEWINN")
            Case "výh." : st = FceText(stTextCS, "win", "gew.")
            Case "PROHRA" : st = FceText(stTextCS, "LOSS", "VERLUST")

            ' Match-result label.
            Case "Výsledek" : st = FceText(stTextCS, "Final score", "Resultat")

            ' Match texts in many Czech case forms. Each form needs its own entry for the caller's
            ' exact text to match.
            Case "Zápas" : st = FceText(stTextCS, "Match", "Spiel")
            Case "zápasu" : st = FceText(stTextCS, "of match", "vom Spiel")
            Case "zápasů" : st = FceText(stTextCS, "of matches", "von Spielen")
            Case "před zápasem" : st = FceText(stTextCS, "before match", "vor dem Spiel")
            Case "pro zápasy" : st = FceText(stTextCS, "for matches", "für Spiele")
            Case "pro příští zápasy" : st = FceText(stTextCS, "for next matches", "für nächste Spiele")
            Case "Příští zápasy" : st = FceText(stTextCS, "Next matches", "Nächste Spiele")
            Case "do" : st = FceText(stTextCS, "up to", "bis")
            Case "pro zápas" : st = FceText(stTextCS, "for match", "für Spiel")
            Case "pro 1 zápas" : st = FceText(stTextCS, "for 1 match", "für 1 Spiel")
            Case "pro aktuální zápas" : st = FceText(stTextCS, "for current match", "für aktuelles Spiel")
            Case "označených zápasů" : st = FceText(stTextCS, "checked matches", "markierte Spiele")
            Case "pro označené zápasy" : st = FceText(stTextCS, "for checked matches", "für markierte Spiele")
            Case "Popis zápasu" : st = FceText(stTextCS, "Description of match", "Beschreibung vom Spiel")
            Case "evidované zápasy se začátkem" : st = FceText(stTextCS, "registered matches with start", "registrierte Spiele mit Anfang")
            Case "evidované sázky se začátkem" : st = FceText(stTextCS, "registered bets with start", "registrierte Wetten mit Anfang")
            Case "Začátek zápasu" : st = FceText(stTextCS, "Start of match", "Anfang vom Spiel")
            Case "DOPLNĚNO ZÁPASŮ" : st = FceText(stTextCS, "INSERTED MATCHES", "NEUEINGETRAGENE SPIELE")
            Case "PŘEPSÁNO ZÁPASŮ" : st = FceText(stTextCS, "OVERWRITTEN MATCHES", "UMGESCHRIEBENE SPIELE")
            Case "ZRUŠENO ZÁPASŮ" : st = FceText(stTextCS, "DELETED MATCHES", "GELÖSCHTE SPIELE")
            Case "UKONČENÝCH ZÁPASŮ" : st = FceText(stTextCS, "COMPLETED MATCHES", "BEENDETE SPIELE")
            Case "CHYBNÝCH ZÁPASŮ" : st = FceText(stTextCS, "INCORRECT MATCHES", "FEHLERHAFTE SPIELE")
            Case "EXISTUJÍCÍ ZÁPASY" : st = FceText(stTextCS, "EXISTING MATCHES", "BESTEHENDE SPIELE")

            ' Relative day names.
            Case "Zítra" : st = FceText(stTextCS, "Tomorrow", "Morgen")
            Case "Dnes" : st = FceText(stTextCS, "Today", "Heute")

            ' Date and time labels and the invalid date+time message.
            Case "Datum" : st = FceText(stTextCS, "Date", "Datum")
            Case "Čas" : st = FceText(stTextCS, "Time", "Zeit")
            Case "nesprávné Datum+Čas" : st = FceText(stTextCS, "Date+Time incorrect", "Datum+Zeit fehlerhaft")
            Case "Datum+Čas zahájení" : st = FceText(stTextCS, "Date+Time of match", "Datum+Zeit vom Anfang")

            ' League texts, each Czech case form listed separately.
            Case "pro zápas, soutěž..." : st = FceText(stTextCS, "for match, league...", "für Spiel, Wettbewerb...")
            Case "pro soutěž" : st = FceText(stTextCS, "for league", "für Wettbewerb")
            Case "Soutěž" : st = FceText(stTextCS, "League", "Wettbewerb")
            Case "Soutěže" : st = FceText(stTextCS, "Leagues", "Wettbewerbe")
            Case "soutěže" : st = FceText(stTextCS, "of league", "vom Wettbewerb")
            Case "soutěží" : st = FceText(stTextCS, "of leagues", "von Wettbewerben")
            Case "Popis soutěže" : st = FceText(stTextCS, "Description of league", "Beschreibung vom Wettbewerb")
            Case "Soutěž NENALEZENA" : st = FceText(stTextCS, "League NOT FOUND", "Wettbewerb wurde NICHT GEFUNDEN")

            ' Odds-not-found message and country and region names.
            Case "Kurzy pro Zápas NENALEZENY" : st = FceText(stTextCS, "Odds for Match NOT FOUND", "Quoten für Spiel wurden NICHT GEFUNDEN")
            Case "Státy" : st = FceText(stTextCS, "States", "Staaten")
            Case "Stát" : st = FceText(stTextCS, "State", "Staat")
            Case "států" : st = FceText(stTextCS, "of states", "von Staaten")
            Case "Region" : st = FceText(stTextCS, "Region", "Region")
            Case "Regiony" : st = FceText(stTextCS, "Regions", "Regionen")
            Case "Evropa" : st = FceText(stTextCS, "Europe", "Europa")
            Case "Asie" : st = FceText(stTextCS, "Asia", "Asien")
            Case "Afrika" : st = FceText(stTextCS, "Africa", "Afrika")
            Case "Amerika" : st = FceText(stTextCS, "America", "Amerika")

            ' Team labels. In German the singular and plural both give "Team" and "Teams".
            Case "Mužstvo" : st = FceText(stTextCS, "Team", "Team")
            Case "Mužstva" : st = FceText(stTextCS, "Teams", "Teams")
            Case "mužstev" : st = FceText(stTextCS, "of teams", "von Teams")

            ' Home, away and draw labels and odds/exchange-rate words.
            Case "Domácí" : st = FceText(stTextCS, "Home", "Heim-")
            Case "Hosté" : st = FceText(stTextCS, "Away", "Gäste")
            Case "Remíza" : st = FceText(stTextCS, "The Draw", "Unentschieden")
            Case "s kurzy" : st = FceText(stTextCS, "with prices", "mit Quoten")
            Case "KURZ" : st = FceText(stTextCS, "rate", "Kurs")
            Case "směnných kurzů" : st = FceText(stTextCS, "of exchange rates", "von Wechselkursen")

            ' Odds-source and bet-type labels, related to the source chosen from the Source
            ' registry value.
            Case "Zdroj kurzů" : st = FceText(stTextCS, "Source of odds", "Quelle von Quoten")
            Case "Aktuální kurzy" : st = FceText(stTextCS, "Current prices", "Aktuelle Quoten")
            Case "Druh kurzu" : st = FceText(stTextCS, "Bet type", "Wetttyp")
            Case "Typ" : st = FceText(stTextCS, "Type", "Typ")
            Case "Typ kurzu" : st = FceText(stTextCS, "Bet type", "Wetttyp")
            Case "Základní typ kurzu" : st = FceText(stTextCS, "Basic bet type", "Grundwetttyp")
            Case "Skupina kurzů" : st = FceText(stTextCS, "Group of bet types", "Gruppe von Wetttypen")

            ' Short markers for unknown or invalid prices and for results that were not found.
            Case "nezn." : st = FceText(stTextCS, "unknown", "unbekannt")
            Case "nenum.KURZ" : st = FceText(stTextCS, "nonnumer.PRICE", "unnumer.QUOTE")
            Case "nespr.KURZ" : st = FceText(stTextCS, "wrong PRICE", "falsche QUOTE")
            Case "nezn.TYPkurzu" : st = FceText(stTextCS, "wrongTYPEofPRICE", "falschTYPofQUOTE")
            Case "Nenalezen" : st = FceText(stTextCS, "Not found", "Nicht gefunden")
            Case "Nenalezen žádný zápas" : st = FceText(stTextCS, "No match found", "Kein Spiel gefunden")
            Case "Nenalezeny žádné kurzy pro zápas" : st = FceText(stTextCS, "Not found any odds for event", "Es wurden keine Quoten für Spiel gefunden")
            Case "Přesné výsledky" : st = FceText(stTextCS, "Correct scores", "Resultatwetten")
            Case "Konečné výsledky" : st = FceText(stTextCS, "'End results' bets", "Endstandwetten")

            ' Combination-filter and combination-importance labels.
            Case "jen aktivní" : st = FceText(stTextCS, "only active", "nur aktive")
            Case "kombinace" : st = FceText(stTextCS, "combination", "Kombination")
            Case " kombinace" : st = FceText(stTextCS, " combinations", " Kombinationen")
            Case "kombinace kurzů" : st = FceText(stTextCS, "of betting odds combination", "von Quotenkombination")
            Case "významné" : st = FceText(stTextCS, "important", "bedeutende")
            Case "významné kombinace" : st = FceText(stTextCS, "important combinations", "bedeutende Kombinationen")
            Case "jen velmi významné" : st = FceText(stTextCS, "only very important", "nur sehr bedeutende")
            Case "zrušit nabídku kombinací" : st = FceText(stTextCS, "Cancel odds combinations offer", "Angebot von Quotenkombinationen löschen")
            Case "nabídky" : st = FceText(stTextCS, "offers", "Angebote")

            ' Odds-combination form texts, prices and gross/net price labels.
            Case "Kombinace sázek" : st = FceText(stTextCS, "Odds combinations", "Wettkombinationen")
            Case "Nová kombinace sázek" : st = FceText(stTextCS, "New odds combination", "Neue Wettkombination")
            Case "Existující kombinace sázek" : st = FceText(stTextCS, "Existing odds combination", "Existierende Wettkombinationen")
            Case "Generovat novou kombinaci sázek" : st = FceText(stTextCS, "Generate new odds combination", "Eine neue Wettkombination Generieren")
            Case "Detail kombinace sázek" : st = FceText(stTextCS, "Detail of odds combination", "Detail von Wettkombination")
            Case "Detail" : st = FceText(stTextCS, "Detail", "Detail")
            Case "Detaily" : st = FceText(stTextCS, "Details", "Details")
            Case "Přehled" : st = FceText(stTextCS, "Overview", "Übersicht")
            Case "Kurzy" : st = FceText(stTextCS, "Prices", "Quoten")
            Case "kurz" : st = FceText(stTextCS, "price", "Quote")
            Case "kurzů" : st = FceText(stTextCS, "of prices", "von Quoten")
            Case "načtených kurzů" : st = FceText(stTextCS, "of read prices", "von eingelesenen Quoten")
            Case "souboru pro IMPORT KURZŮ" : st = FceText(stTextCS, "of file for import of prices", "von Datei für Import von Quoten")
            Case "Čistý kurz" : st = FceText(stTextCS, "Net price", "Nettoquote")
            Case "čis" : st = FceText(stTextCS, "net", "net")
            Case "Kurz HRUBÝ" : st = FceText(stTextCS, "GROSS price", "BRUTTO quote")
            Case "Hodnota kurzu" : st = FceText(stTextCS, "Value of price", "Wert von Quote")
            Case "Nenumerická hodnota" : st = FceText(stTextCS, "Non-numerical value", "Unnumerischer Wert")
            Case "Nesprávná hodnota" : st = FceText(stTextCS, "Incorrect value", "Falscher Wert")
            Case "Priorita" : st = FceText(stTextCS, "Priority", "Priorität")

            ' Handling-fee and commission-fee texts, including the 0..5 range message.
            Case "Poplatek" : st = FceText(stTextCS, "fee", "Gebühr")
            Case "manip.poplatek" : st = FceText(stTextCS, "handling fee", "Manipulationsgebühr")
            Case "manipulačního poplatku" : st = FceText(stTextCS, "of handling fee", "vom Manipulationsgebühr")
            Case "komis.poplatek" : st = FceText(stTextCS, "commission fee", "Kommissionsgebühr")
            Case "komisního poplatku" : st = FceText(stTextCS, "of commission fee", "vom Kommissionsgebühr")
            Case "Procento komisních poplatků" : st = FceText(stTextCS, "Commission rate", "Kommissionssatz")
            Case "( jiné % možno vepsat )" : st = FceText(stTextCS, "(it is possible to type another %)", "(möglich ein anderes % tippen)")
            Case "musí být 0..5" : st = FceText(stTextCS, "has to be 0..5", "muss 0..5 sein")

            ' Odds-format conversion and currency texts, with the currency-code error message.
            Case "Různé formáty kurzů" : st = FceText(stTextCS, "Various odds formats", "Verschiedene Quotenformate")
            Case "různé Formáty" : st = FceText(stTextCS, "various Formats", "verschiedene Formate")
            Case "Přepočty kurzů" : st = FceText(stTextCS, "Conversions of prices", "Quotenumrechnungen")
            Case "Přepočty formátů kurzů" : st = FceText(stTextCS, "Conversions - Odds formats", "Umrechnungen von Quotenformaten")
            Case "Přepočti kurz" : st = FceText(stTextCS, "Conversion", "Umrechnen")
            Case "Přepočítat" : st = FceText(stTextCS, "Recalculate", "Umrechnen")
            Case "Měny - směnné kurzy" : st = FceText(stTextCS, "Currencies - exchange rates", "Währungen - Wechselkurse")
            Case "Měna" : st = FceText(stTextCS, "Curr.", "Währ.")
            Case "měny" : st = FceText(stTextCS, "of currency", "von Währung")
            Case "Měna účtu" : st = FceText(stTextCS, "Account's urrency", "Kontowährung")
            Case "NEZNÁMÝ KÓD MĚNY" : st = FceText(stTextCS, "UNKNOW CODE FOR CURRENCY", "UNBEKANNTer KODE FÜR WÄHRUNG")
            Case "Kód" : st = FceText(stTextCS, "Code", "Code")
            Case "podle Kódu" : st = FceText(stTextCS, "by Code", "nach Code")

            ' Registration-state texts.
            Case "NEREGISTROVÁN" : st = FceText(stTextCS, "UNREGISTERED", "NICHT REGISTRIERT")
            Case "NEREGISTROVANÝ UŽIVATEL" : st = FceText(stTextCS, "UNREGISTERED USER", "NICHT REGISTRIERTER BENUTZER")

            ' Odds-format names shown in the conversion form.
            Case "Vstupní hodnota pro přepočet" : st = FceText(stTextCS, "Input price for conversion", "Eintrittsquote für Umrechnung")
            Case "Přepočet kurzu do jiných formátů" : st = FceText(stTextCS, "Conversion of price -> another formats", "Umrechnung von Quote -> andere Formate")
            Case "Formát" : st = FceText(stTextCS, "Format", "Format")
            Case "Des.číslo" : st = FceText(stTextCS, "Decim.numb", "Dezim.num.")
            Case "decimální" : st = FceText(stTextCS, "decimal", "Dezimal-")
            Case "zlomkový" : st = FceText(stTextCS, "fractional", "Bruchformat")
            Case "Evropský" : st = FceText(stTextCS, "European", "Europäisch")
            Case "Britský" : st = FceText(stTextCS, "British", "Britisch")
            Case "Americký" : st = FceText(stTextCS, "American", "Amerikanisch")
            Case "Malajský" : st = FceText(stTextCS, "Malayan", "Malaiisch")
            Case "Hongkongský" : st = FceText(stTextCS, "Hong Kong", "Hongkong")
            Case "Indonéský" : st = FceText(stTextCS, "Indonesian", "Indonesisch")

            ' General labels such as active, default, division by zero and error counts.
            Case "Afrika" : st = FceText(stTextCS, "Africa", "Afrika")
            Case "Amerika" : st = FceText(stTextCS, "America", "Amerika")
            Case "Asie" : st = FceText(stTextCS, "Asia", "Asien")
            Case "Evropa" : st = FceText(stTextCS, "Europe", "Europa")
            Case "Aktivní" : st = FceText(stTextCS, "active", "aktiv")
            Case "Defaultní" : st = FceText(stTextCS, "default", "implizit")
            Case "Dělení 0" : st = FceText(stTextCS, "Division/0", "Division/0")
            Case "Nenumer" : st = FceText(stTextCS, "Unnumer.", "Unnumer.")
            Case "Chyba" : st = FceText(stTextCS, "Error", "Fehler")
            Case "aspoň 1 chyba" : st = FceText(stTextCS, "at least 1 error", "wenigstens 1 Fehler")
            Case "NEZJIŠTENY ŽÁDNÉ CHYBY" : st = FceText(stTextCS, "NO ERRORS FOUND", "KEINE FEHLER GEFUNDEN")

            ' Generic qualifiers.
            Case "obecné" : st = FceText(stTextCS, "general", "allgemein")
            Case "Jiný" : st = FceText(stTextCS, "Other", "Andere")
            Case "Další" : st = FceText(stTextCS, "Others", "Weitere")
            Case "poslední" : st = FceText(stTextCS, "the last", "der letzte")

            ' Sport names. "Hokej" and "Fotbal" are also the keys
            ' SubInitNames_StatesLeaguesTeamsERR uses for its messages.
            Case "neznámý sport" : st = FceText(stTextCS, "unknown sport", "unbekannter Sport")
            Case "Sport" : st = FceText(stTextCS, "Sport", "Sport")
            Case "Fotbal" : st = FceText(stTextCS, "Football", "Fussball")
            Case "Hokej" : st = FceText(stTextCS, "Ice hockey", "Eishockey")
            Case "Pohár" : st = FceText(stTextCS, "Cup", "Pokal")

            ' Form-handling prompts, each a complete question or instruction.
            Case "Formulář" : st = FceText(stTextCS, "Form", "Formular")
            Case "Vyvolat formulář pro pořízení ?" : st = FceText(stTextCS, "Would you like to activate editing form ?", "Möchten Sie ein Formular für Editierung erstellen ?")
            Case "Opustit formulář bez zápisu dat ?" : st = FceText(stTextCS, "Leave form without writing any data ?", "Formular ohne Dateneintrag verlassen ?")
            Case "Zavřete prosím nejprve podřízené formuláře !" : st = FceText(stTextCS, "Please close first subordinate forms !", "Schliessen Sie bitte zuerst untergeordnete Formulare !")

            ' Button captions for read, save, clear, search, sort, select and cancel.
            Case "Načti" : st = FceText(stTextCS, "Read", "Einlesen")
            Case "Ulož" : st = FceText(stTextCS, "Save", "Speichern")
            Case "Jako NOVÝ" : st = FceText(stTextCS, "As NEW", "Als NEU")
            Case "Nuluj" : st = FceText(stTextCS, "Clear", "Ausleeren")
            Case "Hledání" : st = FceText(stTextCS, "Search", "Suchen")
            Case "Třídění" : st = FceText(stTextCS, "Sorting", "Sortierung")
            Case "Volba" : st = FceText(stTextCS, "Choice", "Wahl")
            Case "Výběr" : st = FceText(stTextCS, "Selection", "Auswahl")
            Case "vše" : st = FceText(stTextCS, "all", "alles")
            Case "všechny" : st = FceText(stTextCS, "all", "alle")
            Case "Dosadit" : st = FceText(stTextCS, "Set", "Einsetzen")
            Case "Vyrovnat" : st = FceText(stTextCS, "Equalize", "Ausgleichen")
            Case "Aktualizovat" : st = FceText(stTextCS, "Update", "Aktualisieren")
            Case "Zrušit" : st = FceText(stTextCS, "Cancel", "Stornieren")

            ' Yes/no prompts. The letter hints change with the language, so A/N becomes Y/N or
            ' J/N.
            Case "Opakovat A/N" : st = FceText(stTextCS, "Retry Y/N", "Wiederholen J/N")
            Case "Ukončit A/N" : st = FceText(stTextCS, "Terminate Y/N", "Beenden J/N")

            ' Pause and cycle labels for repeated downloads.
            Case "Pauza" : st = FceText(stTextCS, "Break", "Pause")
            Case "jen 1" : st = FceText(stTextCS, "only 1", "nur 1")
            Case "cyklus" : st = FceText(stTextCS, "cycle", "Zyklus")
            Case "opakované cykly" : st = FceText(stTextCS, "repeated cycles", "wiederholte Zyklen")

            ' Row-deletion and display texts for tables.
            Case "Odstranit N řádků" : st = FceText(stTextCS, "Delete N rows", "Löschen N Zeilen")
            Case "Odstranit 1 řádek" : st = FceText(stTextCS, "Delete 1 row", "Löschen 1 Zeile")
            Case "Odstranit aktuální řádek" : st = FceText(stTextCS, "Delete current row", "Löschen aktuelle Zeile")
            Case "pro aktuální řádek" : st = FceText(stTextCS, "for current row", "für aktuelle Zeile")
            Case "jen akt.řádek" : st = FceText(stTextCS, "only curr.row", "nur akt.Zeile")
            Case "od akt.řádku" : st = FceText(stTextCS, "from curr.row", "ab akt.Zeile")
            Case "OPRAVDU" : st = FceText(stTextCS, "REALLY", "WIRKLICH")
            Case "OPRAVDU ODSTRANIT" : st = FceText(stTextCS, "REALLY REMOVE", "WIRKLICH LÖSCHEN")
            Case "Zobrazit" : st = FceText(stTextCS, "Show", "Zeigen")
            Case "Zobrazit kurzy" : st = FceText(stTextCS, "Show prices", "Quoten zeigen")
            Case "Odstranit kurzy" : st = FceText(stTextCS, "Delete prices", "Quoten löschen")
            Case "v tabulce" : st = FceText(stTextCS, "in table", "in Tabelle")

            ' Language names, as used for the language choice.
            Case "Anglicky" : st = FceText(stTextCS, "English", "Englisch")
            Case "Německy" : st = FceText(stTextCS, "German", "Deutsch")
            Case "Česky" : st = FceText(stTextCS, "Czech", "Tschechisch")
            Case "Související položky" : st = FceText(stTextCS, "Related terms", "Zusammenhängende Begriffe")

            ' Exit confirmation and wait message.
            Case "SKONČIT ( Ano / Ne )" : st = FceText(stTextCS, "TERMINATE ( Yes / No )", "SCHLUSS MACHEN ( Ja / Nein )")
            Case "Čekejte prosím" : st = FceText(stTextCS, "Wait please", "Warten Sie, bitte")

            ' Any key without a matching Case gives "???" in every language. When boVyvojProstr is
            ' True, execution also breaks at Stop.
            Case Else
                st = stTextCS
                st = "???"
                If boVyvojProstr Then : Stop
                End If
        End Select

        FceTextJA = st
    End Function
    ''' <summary>
    ''' Reports failed name-list initialisations. A negative enInitedNames_* value counts as a
    ''' failure. The states list is always checked. boHOC selects which league and team lists are
    ''' checked: True for hockey, False for football. Each failure shows its own critical message
    ''' box.
    ''' </summary>
    Public Sub SubInitNames_StatesLeaguesTeamsERR(ByVal boHOC As Boolean, ByVal enJAZ As enJazyk)
        '------------------------------------------------------------------------------------------

        If enInitedNames_StatesJAZ < 0 Then
            ' The message is put together from FceTextJA fragments, with the related stSpecNames_*
            ' text after a line break. For example, in English a failed states list starts with
            ' "UNSUCCESSFUL INITIALISATION (List of states".
            MsgBox(FceTextJA("NEÚSPĚŠNÁ INICIALIZACE") & " (" & FceTextJA("Seznam") & " " & FceTextJA("států") & ") !!!" & vbCrLf & "( " & stSpecNames_States & " )", MsgBoxStyle.Critical)
        End If
        ' The hockey league list is reported only for a hockey call. For a football call a
        ' negative hockey value is not shown.
        If enInitedNames_LeaguesHocJAZ < 0 And boHOC Then
            MsgBox(FceTextJA("NEÚSPĚŠNÁ INICIALIZACE") & " (" & FceTextJA("Seznam") & " " & FceTextJA("soutěží") & " - " & FceTextJA("Hokej") & " !!!" & vbCrLf & "( " & stSpecNames_LeaguesHOC & " )", MsgBoxStyle.Critical)
        End If
        ' The football league list is reported only when boHOC is False.
        If enInitedNames_LeaguesFooJAZ < 0 And boHOC = False Then
            MsgBox(FceTextJA("NEÚSPĚŠNÁ INICIALIZACE") & " (" & FceTextJA("Seznam") & " " & FceTextJA("soutěží") & " - " & FceTextJA("Fotbal") & " !!!" & vbCrLf & "( " & stSpecNames_LeaguesFOO & " )", MsgBoxStyle.Critical)
        End If
        ' The hockey team list follows the same boHOC rule as the hockey league list.
        If enInitedNames_TeamsHocJAZ < 0 And boHOC Then
            MsgBox(FceTextJA("NEÚSPĚŠNÁ INICIALIZACE") & " (" & FceTextJA("Seznam") & " " & FceTextJA("mužstev") & " - " & FceTextJA("Hokej") & " !!!" & vbCrLf & "( " & stSpecNames_TeamsHOC & " )", MsgBoxStyle.Critical)
        End If
        ' The football team list is reported only for a football call. A football call can
        ' therefore show up to three boxes: states, leagues and teams.
        If enInitedNames_TeamsFooJAZ < 0 And boHOC = False Then
            MsgBox(FceTextJA("NEÚSPĚŠNÁ INICIALIZACE") & " (" & FceTextJA("Seznam") & " " & FceTextJA("mužstev") & " - " & FceTextJA("Fotbal") & " !!!" & vbCrLf & "( " & stSpecNames_TeamsFOO & " )", MsgBoxStyle.Critical)
        End If
    End Sub

End Module
