Partial Public Class frmMDIparent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Parses the next usable entry from the pipe-separated condition list in stPODMINKA, where
    ''' each entry reads "X&gt;=version:Y&gt;=version". stPODMINKA is consumed as it goes, so on
    ''' return it holds only the entries after the one used, and a caller can call again to get the
    ''' next. Example: "D&gt;=1.2:P&gt;=3.4|..." with chPROG_KOD "P" and boPGMtoMDB False gives
    ''' stVERZE_1 "1.2" and stVERZE_2 "3.4".
    ''' </summary>
    Private Sub DejUdaje1Podminky(ByVal boPGMtoMDB As Boolean, _
                                   ByVal chPROG_KOD As Char, _
                                   ByRef stPODMINKA As String, _
                                   ByRef stVERZE_1 As String, _
                                   ByRef stVERZE_2 As String)

        Dim inZnakPipe As Short
        Dim chI As Char 'intervaly "D" vs. "P"
        Dim chJ As Char 'intervaly "D" vs. "P"
        Dim stPodminkaJedna As String
        Dim stPodmintakD As String
        Dim stPodmintakP As String

' Every rejected or unmatched entry jumps back to this label, so the procedure walks the entries
' one by one until one is accepted or the list runs out.
SemJdiNajloop1:
        ' An empty list ends the search: stVERZE_1 gets "99.9.9", and stVERZE_2 keeps whatever the
        ' caller passed in.
        If stPODMINKA = "" Then
            stVERZE_1 = "99.9.9"
            Exit Sub
        End If
        '1) dány jsou propojovací závorky mezi různými podmínkami
        '2) zjištění polohy závorky v textu
        inZnakPipe = CShort(InStr(stPODMINKA, "|"))
        ' With no pipe left this is the last entry, so the whole remainder is taken and the list
        ' is cleared; the next pass back to the label then ends the search.
        If inZnakPipe = 0 Then
            stPodminkaJedna = Trim(stPODMINKA) 'Not Trim|StrConv(),VbProperCase
            stPODMINKA = ""
        Else
            ' Text before the first pipe is the current entry, and the text after it stays in
            ' stPODMINKA for later passes. For example "A|B|C" gives the entry "A" and leaves
            ' "B|C".
            stPodminkaJedna = Trim(Mid(stPODMINKA, 1, inZnakPipe - 1)) 'Not Trim|StrConv(),VbProperCase
            stPODMINKA = Trim(Mid(stPODMINKA, inZnakPipe + 1)) 'Not Trim|StrConv(),VbProperCase
        End If
        ' Blank entries, such as those from "||" or a trailing pipe, are skipped without any
        ' check.
        If stPodminkaJedna = "" Then
            GoTo SemJdiNajloop1
        End If
        ' The colon splits the entry into a left part and a right part.
        inZnakPipe = CShort(InStr(stPodminkaJedna, ":"))
        If inZnakPipe = 0 Then
            ' A malformed entry is skipped by jumping back to the label; when boVyvojProstr is
            ' set, it first halts at Stop in the debugger.
            If boVyvojProstr Then
                Stop
            End If
            GoTo SemJdiNajloop1
        End If
        ' The left part goes to stPodmintakD and the right part to stPodmintakP, both trimmed.
        stPodmintakD = Trim(Mid(stPodminkaJedna, 1, inZnakPipe - 1)) 'Not Trim|StrConv(),VbProperCase
        stPodmintakP = Trim(Mid(stPodminkaJedna, inZnakPipe + 1)) 'Not Trim|StrConv(),VbProperCase
        If stPodmintakD = "" Or stPodmintakP = "" Then
            If boVyvojProstr Then
                Stop
            End If
            GoTo SemJdiNajloop1
        End If
        ' Each part must have ">=" at characters 2 and 3, behind a single code letter, as in
        ' "D>=1.0".
        If Mid(stPodmintakD, 2, 2) <> ">=" Or Mid(stPodmintakP, 2, 2) <> ">=" Then
            If boVyvojProstr Then
                Stop
            End If
            GoTo SemJdiNajloop1
        End If

        ' The first character of each part is its code letter, which is compared below against "D"
        ' and chPROG_KOD.
        chI = CChar(Mid(stPodmintakD, 1, 1))
        chJ = CChar(Mid(stPodmintakP, 1, 1))
        ' At least one of the two sides must carry the code "D".
        If chI <> "D" And chJ <> "D" Then
            If boVyvojProstr Then
                Stop
            End If
            GoTo SemJdiNajloop1
        End If
        ' An entry that names chPROG_KOD on neither side is skipped quietly, with no Stop, even
        ' when boVyvojProstr is set.
        If Not (chI = chPROG_KOD Or chJ = chPROG_KOD) Then
            GoTo SemJdiNajloop1
        End If
        ' Direction rule: with boPGMtoMDB the right side must be "D", and without it the left side
        ' must be "D". In the example "D>=1.2:P>=3.4", only the call with boPGMtoMDB False accepts
        ' the entry.
        If boPGMtoMDB And chJ <> "D" Then
            If boVyvojProstr Then
                Stop
            End If
            GoTo SemJdiNajloop1
        ElseIf Not boPGMtoMDB And chI <> "D" Then
            If boVyvojProstr Then
                Stop
            End If
            GoTo SemJdiNajloop1
        End If
        ' The version text starts at character 4, after the letter and ">=". Trim removes spaces,
        ' so "P>= 3.4" gives "3.4".
        stVERZE_1 = Trim(Mid(stPodmintakD, 4))
        stVERZE_2 = Trim(Mid(stPodmintakP, 4))
        ' Both version texts must be non-empty for the entry to count as found.
        If stVERZE_1 = "" Or stVERZE_2 = "" Then
            If boVyvojProstr Then
                Stop
            End If
            GoTo SemJdiNajloop1
        End If
    End Sub

    ''' <summary>
    ''' Saves the main window's size to the current user's registry key Software\ZalteVik under
    ''' FormWidth and FormHeight, then ends the program.
    ''' </summary>
    Private Sub frmMDIparent_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim stGUIDvseho As String
        ' The key path built from this value is the same one the language buttons use to store
        ' Language, so size and language sit side by side.
        stGUIDvseho = "ZalteVik"

        'uložení velikosti okna
        modJazykyReg.FceZapisHodnotuRegCurrentUser("Software\" & stGUIDvseho, "FormWidth", CStr(Me.Width))
        ' Both writes must come before End, because End stops the process at once and nothing
        ' after it runs. The values stored are the Width and Height at the moment of closing.
        modJazykyReg.FceZapisHodnotuRegCurrentUser("Software\" & stGUIDvseho, "FormHeight", CStr(Me.Height))

        End

    End Sub

    '''' Oprogramu (BnfO)
    Private Sub Menu_Oprogramu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Oprogramu.Click
        ' ShowDialog makes the window modal, so the main window cannot be used until it closes.
        frmAboutProg.ShowDialog()
    End Sub

    Private Sub Menu_Ouzivateli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Ouzivateli.Click
        frmAboutUser.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the vendor page that matches the current interface language in the default browser. CZ
    ''' and DE each have their own page, and every other value of enJazykAkt gets the English page.
    ''' </summary>
    Private Sub MenuInternet_Click(sender As Object, e As EventArgs) Handles MenuInternet_ZalteVik.Click
        Select Case enJazykAkt
            Case enJazyk.enJazykCZ
                System.Diagnostics.Process.Start("http://www.vendor-site.example/cz") 'C Exe
            Case enJazyk.enJazykDE
                System.Diagnostics.Process.Start("http://www.vendor-site.example/de") 'C Exe
            Case Else
                System.Diagnostics.Process.Start("http://www.vendor-site.example/en") 'C Exe
        End Select
    End Sub

    Private Sub MenuInternetSportsPunter_XMLFeed_Click(sender As Object, e As EventArgs) Handles MenuInternetSportsPunter_XMLFeed.Click
        ' Process.Start given a URL passes it to the Windows shell, which opens it in the default
        ' browser.
        System.Diagnostics.Process.Start("http://www.sportspunter.com/betting?page=xml&websiteid=YOUR_WEBSITE_ID") 'C Exe
    End Sub
    Private Sub MenuInternetSportsPunter_SureBets_Click(sender As Object, e As EventArgs) Handles MenuInternetSportsPunter_SureBets.Click
        ' Same mechanism as the XML feed item; only the page parameter in the address differs.
        System.Diagnostics.Process.Start("http://www.sportspunter.com/betting?page=surebets&websiteid=YOUR_WEBSITE_ID") 'C Exe
    End Sub

    ''' <summary>
    ''' End stops the process straight away and does not raise FormClosing, so on this path the
    ''' window size is not written to the registry.
    ''' </summary>
    Private Sub MenuExit_Click(sender As Object, e As EventArgs) Handles MenuExit.Click
        End
    End Sub

    ''' <summary>
    ''' Guards the language switch. It returns True when no MDI child window is open. Otherwise it
    ''' shows a warning and returns False.
    ''' </summary>
    Private Function FceTestJsouMDIformulareOK() As Boolean
        Dim boVse_OK As Boolean

        boVse_OK = True
        If MdiChildren.Count > 0 Then
            boVse_OK = False
            ' The warning text goes through FceTextJA, so it appears in the current interface
            ' language.
            MsgBox(FceTextJA("Zavřete prosím nejprve podřízené formuláře !") & "!!", vbExclamation)
        End If

        Return boVse_OK
    End Function

    ''' <summary>
    ''' Builds "|name|name|" from the Name values of the open child windows. The pipes at both ends
    ''' let callers search for "|" &amp; name &amp; "|", which matches only a whole name. With no
    ''' children the result is just "|".
    ''' </summary>
    Private Function FceSeznFrmMDI() As String
        Dim stSeznFrmMDI As String
        Dim frmNAME As Form

        stSeznFrmMDI = "|"
        For Each frmNAME In MdiChildren
            stSeznFrmMDI = stSeznFrmMDI & frmNAME.Name & "|"
        Next

        Return stSeznFrmMDI
    End Function

    ' nastavení jazyka na CZ
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' Sequence for the first language button: refuse while child windows are open, run
        ' SubDEINITall, take the language from arJazykAkt(0), store it under Language in
        ' Software\ZalteVik, then reload the interface texts with SubNastavTextyJazAkt. The value
        ' is stored before the texts are reloaded.
        If Not FceTestJsouMDIformulareOK() Then
            Exit Sub
        End If

        '------ DEINITvše ------
        SubDEINITall()
        '------ DEINITvše ------

        enJazykAkt = FceStr2toEnJazyk(arJazykAkt(0))
        '----------------------------------
        FceZapisHodnotuRegCurrentUser("Software\ZalteVik", "Language", FceEnJazykToStr2(enJazykAkt))
        '----------------------------------
        SubNastavTextyJazAkt()
    End Sub

    ' nastavení jazyka na GB
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        ' Same sequence as the first language button; only the index into arJazykAkt differs, here
        ' 1.
        If Not FceTestJsouMDIformulareOK() Then
            Exit Sub
        End If

        '------ DEINITvše ------
        SubDEINITall()
        '------ DEINITvše ------

        enJazykAkt = FceStr2toEnJazyk(arJazykAkt(1))
        '----------------------------------
        FceZapisHodnotuRegCurrentUser("Software\ZalteVik", "Language", FceEnJazykToStr2(enJazykAkt))
        '----------------------------------
        SubNastavTextyJazAkt()
    End Sub

    ' nastavení jazyka na US
    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        ' Same sequence again, using index 2 of arJazykAkt.
        If Not FceTestJsouMDIformulareOK() Then
            Exit Sub
        End If

        '------ DEINITvše ------
        SubDEINITall()
        '------ DEINITvše ------

        enJazykAkt = FceStr2toEnJazyk(arJazykAkt(2))
        '----------------------------------
        FceZapisHodnotuRegCurrentUser("Software\ZalteVik", "Language", FceEnJazykToStr2(enJazykAkt))
        '----------------------------------
        SubNastavTextyJazAkt()
    End Sub

#Region "ASIA HAND"
    ''' <summary>
    ''' This value is used as both the minimum and the maximum width, so the window's width cannot
    ''' change.
    ''' </summary>

    ''' <summary>
    ''' Finds the first free window name by trying suffixes -1, 0, 1, 2 and 3 in order, then opens
    ''' that slot. A name is free when "|name|" is absent from the list of open child names.
    ''' Example: with "frmMDIasiaHand-1" and "frmMDIasiaHand0" open, index 1 is chosen. If all five
    ''' are open, the loop stops at 4 and nothing opens.
    ''' </summary>
    Private Sub MenuAsiaHand_Click(sender As Object, e As EventArgs) Handles MenuAsiaHand.Click
        Dim in_IND As Integer
        Dim stNAME_FORM As String
        Dim stSeznFrmMDI As String

        stSeznFrmMDI = FceSeznFrmMDI()

        in_IND = -1
        Do
            stNAME_FORM = "frmMDIasiaHand" & CStr(in_IND)
            ' CompareMethod.Text makes the name search ignore case.
            If InStr(stSeznFrmMDI, "|" & stNAME_FORM & "|", CompareMethod.Text) = 0 Then
                Call SubMenuAsiaHandClick(in_IND, stNAME_FORM, False)
                Exit Do
            End If
            in_IND += 1
Jediny_D3:
        Loop Until in_IND > 3

    End Sub

    ''' <summary>
    ''' Index -1 sets up and shows the default instance; any other index creates a new form and
    ''' stores it in arFrmMDIasiaHand. With boSHOW_DIALOG the default instance is not made an MDI
    ''' child, the main window is hidden and the form runs modally. The menu path always passes
    ''' False.
    ''' </summary>
    Private Sub SubMenuAsiaHandClick(ByVal in_IND As Integer, ByVal stNAME_FORM As String, ByVal boSHOW_DIALOG As Boolean)

        If in_IND = -1 Then
            If boSHOW_DIALOG Then
                frmMDIasiaHand.Name = "frmMDIasiaHand"
            Else
                frmMDIasiaHand.Name = stNAME_FORM
                frmMDIasiaHand.MdiParent = Me
            End If
            frmMDIasiaHand.WindowState = FormWindowState.Normal
            ' Equal minimum and maximum sizes fix the window at a single size.
            frmMDIasiaHand.MinimumSize = New Size(inFrmMDIasiaHandMinSizeWidth, 390)
            frmMDIasiaHand.MaximumSize = New Size(inFrmMDIasiaHandMinSizeWidth, 390)

            ' The default instance's title carries no number. Numbered instances get in_IND + 2,
            ' so index 0 is titled "2.ASIA" and index 3 is "5.ASIA".
            frmMDIasiaHand.Text = "ASIA : " & FceStr1charToUp(FceTextJA("Asijské handicapy")) 'Not Trim|StrConv(),VbProperCase

            If boSHOW_DIALOG Then
                ' The main window is hidden before ShowDialog, and ShowDialog blocks here until
                ' the dialog closes.
                Me.Hide()
                '-----------------------------------------------------------------------------------
                frmMDIasiaHand.ShowDialog()
                '-----------------------------------------------------------------------------------
            Else
                frmMDIasiaHand.Show()
            End If
        Else

            '-----------------
            arFrmMDIasiaHand(in_IND) = New ZalteVik.frmMDIasiaHand
            '-----------------
            arFrmMDIasiaHand(in_IND).Name = stNAME_FORM
            ' Setting MdiParent puts the window inside the main window, so it appears in
            ' MdiChildren and its name occupies that slot in later searches.
            arFrmMDIasiaHand(in_IND).MdiParent = Me
            arFrmMDIasiaHand(in_IND).WindowState = FormWindowState.Normal
            arFrmMDIasiaHand(in_IND).MinimumSize = New Size(inFrmMDIasiaHandMinSizeWidth, 390)
            arFrmMDIasiaHand(in_IND).MaximumSize = New Size(inFrmMDIasiaHandMinSizeWidth, 390)

            arFrmMDIasiaHand(in_IND).Text = (in_IND + 2).ToString & ".ASIA : " & FceStr1charToUp(FceTextJA("Asijské handicapy")) 'Not Trim|StrConv(),VbProperCase
            arFrmMDIasiaHand(in_IND).Show()
        End If

    End Sub

#End Region

#Region "KOEF_NAVR"
    ''' <summary>
    ''' Like the Asian handicap width, this is used as both the minimum and the maximum width.
    ''' </summary>

    ''' <summary>
    ''' Same slot search as MenuAsiaHand_Click, applied to frmMDIkoefNavr names, so at most five of
    ''' these windows are open.
    ''' </summary>
    Private Sub MenuKoefNavrat_Click(sender As Object, e As EventArgs) Handles MenuKoefNavrat.Click
        Dim in_IND As Integer
        Dim stNAME_FORM As String
        Dim stSeznFrmMDI As String

        stSeznFrmMDI = FceSeznFrmMDI()

        in_IND = -1
        Do
            stNAME_FORM = "frmMDIkoefNavr" & CStr(in_IND)
            If InStr(stSeznFrmMDI, "|" & stNAME_FORM & "|", CompareMethod.Text) = 0 Then
                Call SubMenuKoefNavratClick(in_IND, stNAME_FORM, False)
                Exit Do
            End If
            in_IND += 1
Jediny_D4:
        Loop Until in_IND > 3

    End Sub

    ''' <summary>
    ''' Same structure as SubMenuAsiaHandClick: the default instance for index -1, a new form
    ''' otherwise. The size is fixed on both axes, with a height of 420.
    ''' </summary>
    Private Sub SubMenuKoefNavratClick(ByVal in_IND As Integer, ByVal stNAME_FORM As String, ByVal boSHOW_DIALOG As Boolean)

        If in_IND = -1 Then
            If boSHOW_DIALOG Then
                frmMDIkoefNavr.Name = "frmMDIkoefNavr"
            Else
                frmMDIkoefNavr.Name = stNAME_FORM
                frmMDIkoefNavr.MdiParent = Me
            End If
            frmMDIkoefNavr.WindowState = FormWindowState.Normal
            frmMDIkoefNavr.MinimumSize = New Size(inFrmMDIkoefNavrMinSizeWidth, 420)
            frmMDIkoefNavr.MaximumSize = New Size(inFrmMDIkoefNavrMinSizeWidth, 420)

            frmMDIkoefNavr.Text = "JUIC : " & FceStr1charToUp(FceTextJA("Koeficient návratnosti")) 'Not Trim|StrConv(),VbProperCase

            If boSHOW_DIALOG Then
                Me.Hide()
                '-----------------------------------------------------------------------------------
                frmMDIkoefNavr.ShowDialog()
                '-----------------------------------------------------------------------------------
            Else
                frmMDIkoefNavr.Show()
            End If
        Else

            '-----------------
            arFrmMDIkoefNavr(in_IND) = New ZalteVik.frmMDIkoefNavr
            '-----------------
            arFrmMDIkoefNavr(in_IND).Name = stNAME_FORM
            ' As a child of the main window, the form's name is listed by FceSeznFrmMDI and blocks
            ' this slot.
            arFrmMDIkoefNavr(in_IND).MdiParent = Me
            arFrmMDIkoefNavr(in_IND).WindowState = FormWindowState.Normal
            arFrmMDIkoefNavr(in_IND).MinimumSize = New Size(inFrmMDIkoefNavrMinSizeWidth, 420)
            arFrmMDIkoefNavr(in_IND).MaximumSize = New Size(inFrmMDIkoefNavrMinSizeWidth, 420)

            ' The numbered title uses in_IND + 2, for example "2.JUIC :" for index 0.
            arFrmMDIkoefNavr(in_IND).Text = (in_IND + 2).ToString & ".JUIC :" & FceStr1charToUp(FceTextJA("Koeficient návratnosti")) 'Not Trim|StrConv(),VbProperCase
            arFrmMDIkoefNavr(in_IND).Show()
        End If

    End Sub

#End Region

#Region "ODDS_ZOBR_EXCH"
    ''' <summary>
    ''' The width is fixed through this constant, while the height can grow from
    ''' inFrmMDIoddsZobrExchMinSizeHeight up to 1999.
    ''' </summary>

    ''' <summary>
    ''' Public entry for opening an exchange-odds window for a given event. It does nothing unless
    ''' frmLogin.FceLoginOK returns True. It then picks the first free slot exactly as the menu
    ''' handlers do and passes boSHOW_DIALOG and the event data through unchanged.
    ''' </summary>
    Public Sub SubMenuKurzyProZapasyExchClickPom(ByVal boSHOW_DIALOG As Boolean, ByVal stEVENT_ID As String,
                                                  ByVal loIdAutListMatchOR_AllPROC As Long, ByVal stLEAGUE_50 As String)
        Dim in_IND As Integer
        Dim stNAME_FORM As String
        Dim stSeznFrmMDI As String

        If Not frmLogin.FceLoginOK() Then Exit Sub

        stSeznFrmMDI = FceSeznFrmMDI()

        in_IND = -1
        Do
            stNAME_FORM = "frmMDIoddsZobrExch" & CStr(in_IND)
            If InStr(stSeznFrmMDI, "|" & stNAME_FORM & "|", CompareMethod.Text) = 0 Then
                Call SubMenuKurzyProZapasyExchClick(in_IND, stNAME_FORM, boSHOW_DIALOG, stEVENT_ID,
                                                    loIdAutListMatchOR_AllPROC, stLEAGUE_50)
                Exit Do
            End If
            in_IND += 1
Jediny_D5:
        Loop Until in_IND > 3

    End Sub

    ''' <summary>
    ''' Repeats the login check, so this step is guarded even when it is reached without the
    ''' caller's check.
    ''' </summary>
    Private Sub SubMenuKurzyProZapasyExchClick(ByVal in_IND As Integer, ByVal stNAME_FORM As String, ByVal boSHOW_DIALOG As Boolean, ByVal stEVENT_ID As String,
                                               ByVal loIdAutListMatchOR_AllPROC As Long, ByVal stLEAGUE_50 As String)

        If Not frmLogin.FceLoginOK() Then
            Exit Sub
        End If
        If in_IND = -1 Then
            If boSHOW_DIALOG Then
                frmMDIoddsZobrExch.Name = "frmMDIoddsZobrExch"
            Else
                frmMDIoddsZobrExch.Name = stNAME_FORM
                frmMDIoddsZobrExch.MdiParent = Me
            End If
            frmMDIoddsZobrExch.WindowState = FormWindowState.Normal
            frmMDIoddsZobrExch.MinimumSize = New Size(inFrmMDIoddsZobrExchMinSizeWidth, inFrmMDIoddsZobrExchMinSizeHeight)
            ' The maximum height of 1999 lets the window be stretched vertically while its width
            ' stays fixed.
            frmMDIoddsZobrExch.MaximumSize = New Size(inFrmMDIoddsZobrExchMinSizeWidth, 1999)
            frmMDIoddsZobrExch.Text = "ODDE : " & FceTextJA("Kurzy") & " " & FceTextJA("sázkařských burz") 'Not Trim|StrConv(),VbProperCase
            ' The event, match and league values are set on the form before Show, so they are
            ' already there when the form's Load runs on its first display.
            frmMDIoddsZobrExch.stEventID_OddsZobrExch = stEVENT_ID
            frmMDIoddsZobrExch.loIdAutListMatch_OddsZobrExch = loIdAutListMatchOR_AllPROC
            frmMDIoddsZobrExch.stLeague50_OddsZobrExch = stLEAGUE_50

            If boSHOW_DIALOG Then
                Me.Hide()
                '-----------------------------------------------------------------------------------
                frmMDIoddsZobrExch.ShowDialog()
                '-----------------------------------------------------------------------------------
            Else
                frmMDIoddsZobrExch.Show()
            End If
        Else

            '-----------------
            arFrmMDIoddsZobrExch(in_IND) = New frmMDIoddsZobrExch
            '-----------------
            arFrmMDIoddsZobrExch(in_IND).Name = stNAME_FORM
            arFrmMDIoddsZobrExch(in_IND).MdiParent = Me
            arFrmMDIoddsZobrExch(in_IND).WindowState = FormWindowState.Normal
            arFrmMDIoddsZobrExch(in_IND).MinimumSize = New Size(inFrmMDIoddsZobrExchMinSizeWidth, inFrmMDIoddsZobrExchMinSizeHeight)
            arFrmMDIoddsZobrExch(in_IND).MaximumSize = New Size(inFrmMDIoddsZobrExchMinSizeWidth, 1999)
            ' Numbered instances get the same three values as the default instance, and their
            ' title number is in_IND + 2.
            arFrmMDIoddsZobrExch(in_IND).Text = (in_IND + 2).ToString & ".ODDE : " & FceTextJA("Kurzy") & " " & FceTextJA("sázkařských burz") 'Not Trim|StrConv(),VbProperCase
            arFrmMDIoddsZobrExch(in_IND).stEventID_OddsZobrExch = stEVENT_ID
            arFrmMDIoddsZobrExch(in_IND).loIdAutListMatch_OddsZobrExch = loIdAutListMatchOR_AllPROC
            arFrmMDIoddsZobrExch(in_IND).stLeague50_OddsZobrExch = stLEAGUE_50

            arFrmMDIoddsZobrExch(in_IND).Show()
        End If

    End Sub

#End Region

#Region "ODDS_ZOBR_ZAL"
    ''' <summary>
    ''' This constant is only the minimum height; the width is the literal 1002 on both size bounds.
    ''' </summary>

    ''' <summary>
    ''' Public entry for opening a match-odds window. It checks the login, finds the first free slot
    ''' from -1 to 3, and forwards every match parameter unchanged. If all slots are taken, no
    ''' window opens.
    ''' </summary>
    Public Sub SubMenuKurzyProZapas1ClickPom(ByVal boSHOW_DIALOG As Boolean, ByVal loIdAut_LISTmatch As Long, ByVal stEvent_ID As String,
                                             ByVal shTABind As Short, ByVal stLEAGUE_50 As String, ByVal stMATCH_50 As String,
                                             ByVal daDateTime_MATCHuser As Date, ByVal stSPO3STA3_SOU5WOM3 As String, ByVal boJenAKT_SAKA As Boolean)
        Dim in_IND As Integer
        Dim stNAME_FORM As String
        Dim stSeznFrmMDI As String

        If Not frmLogin.FceLoginOK() Then Exit Sub

        stSeznFrmMDI = FceSeznFrmMDI()

        in_IND = -1
        Do
            stNAME_FORM = "frmMDIoddsZobZal" & CStr(in_IND)
            If InStr(stSeznFrmMDI, "|" & stNAME_FORM & "|", CompareMethod.Text) = 0 Then
                Call SubMenuKurzyProZapas1Click(in_IND, stNAME_FORM, boSHOW_DIALOG, loIdAut_LISTmatch, stEvent_ID,
                                                shTABind, stLEAGUE_50, stMATCH_50, daDateTime_MATCHuser, stSPO3STA3_SOU5WOM3,
                                                boJenAKT_SAKA)
                Exit Do
            End If
            in_IND += 1
Jediny_D2:
        Loop Until in_IND > 3

    End Sub

    ''' <summary>
    ''' Same pattern as the exchange-odds window: a second login check, the default instance for
    ''' index -1, a new form otherwise. All eight match values are copied into the form's _ZOBZAL
    ''' fields before it is shown.
    ''' </summary>
    Private Sub SubMenuKurzyProZapas1Click(ByVal in_IND As Integer, ByVal stNAME_FORM As String, ByVal boSHOW_DIALOG As Boolean,
                                           ByVal loIdAut_LISTmatch As Long, ByVal stEvent_ID As String, ByVal shTABind As Short,
                                           ByVal stLEAGUE_50 As String, ByVal stMATCH_50 As String, ByVal daDateTime_MATCHuser As Date,
                                           ByVal stSPO3STA3_SOU5WOM3 As String, ByVal boJenAKT_SAKA As Boolean)

        If Not frmLogin.FceLoginOK() Then Exit Sub
        If in_IND = -1 Then
            If boSHOW_DIALOG Then
                frmMDIoddsZobZal.Name = "frmMDIoddsZobZal"
            Else
                frmMDIoddsZobZal.Name = stNAME_FORM
                frmMDIoddsZobZal.MdiParent = Me
            End If
            frmMDIoddsZobZal.WindowState = FormWindowState.Normal
            ' The width is fixed at 1002, and the height may range from
            ' inFrmMDIoddsZobZalMinSizeHeight to 1999.
            frmMDIoddsZobZal.MinimumSize = New Size(1002, inFrmMDIoddsZobZalMinSizeHeight)
            frmMDIoddsZobZal.MaximumSize = New Size(1002, 1999)
            frmMDIoddsZobZal.Text = "ODD1 : " & FceTextJA("Kurzy") & " " & FceTextJA("pro zápas") 'Not Trim|StrConv(),VbProperCase
            frmMDIoddsZobZal.loIdAutListMatch_ZOBZAL = loIdAut_LISTmatch
            frmMDIoddsZobZal.stEventID_ZOBZAL = stEvent_ID
            ' The Short shTABind is stored in inResOrDet_ZOBZAL.
            frmMDIoddsZobZal.inResOrDet_ZOBZAL = shTABind
            frmMDIoddsZobZal.stLeague50_ZOBZAL = stLEAGUE_50
            frmMDIoddsZobZal.stMatch50_ZOBZAL = stMATCH_50
            frmMDIoddsZobZal.daDateTimeMatchUser_ZOBZAL = daDateTime_MATCHuser
            frmMDIoddsZobZal.stSpo3Sta3Sou5Wom3_ZOBZAL = stSPO3STA3_SOU5WOM3
            frmMDIoddsZobZal.boJenAKT_ZOBZAL = boJenAKT_SAKA

            If boSHOW_DIALOG Then
                Me.Hide()
                '-----------------------------------------------------------------------------------
                frmMDIoddsZobZal.ShowDialog()
                '-----------------------------------------------------------------------------------
            Else
                frmMDIoddsZobZal.Show()
            End If
        Else

            '-----------------
            arFrmMDIoddsZobZal(in_IND) = New ZalteVik.frmMDIoddsZobZal
            '-----------------
            arFrmMDIoddsZobZal(in_IND).Name = stNAME_FORM
            arFrmMDIoddsZobZal(in_IND).MdiParent = Me
            arFrmMDIoddsZobZal(in_IND).WindowState = FormWindowState.Normal
            arFrmMDIoddsZobZal(in_IND).MinimumSize = New Size(1002, inFrmMDIoddsZobZalMinSizeHeight)
            arFrmMDIoddsZobZal(in_IND).MaximumSize = New Size(1002, 1999)
            ' The numbered title uses in_IND + 2, matching the other window kinds.
            arFrmMDIoddsZobZal(in_IND).Text = (in_IND + 2).ToString & ".ODD1 : " & FceTextJA("Kurzy") & " " & FceTextJA("pro zápas") 'Not Trim|StrConv(),VbProperCase
            arFrmMDIoddsZobZal(in_IND).loIdAutListMatch_ZOBZAL = loIdAut_LISTmatch
            arFrmMDIoddsZobZal(in_IND).stEventID_ZOBZAL = stEvent_ID
            arFrmMDIoddsZobZal(in_IND).inResOrDet_ZOBZAL = shTABind
            arFrmMDIoddsZobZal(in_IND).stLeague50_ZOBZAL = stLEAGUE_50
            arFrmMDIoddsZobZal(in_IND).stMatch50_ZOBZAL = stMATCH_50
            arFrmMDIoddsZobZal(in_IND).daDateTimeMatchUser_ZOBZAL = daDateTime_MATCHuser
            arFrmMDIoddsZobZal(in_IND).stSpo3Sta3Sou5Wom3_ZOBZAL = stSPO3STA3_SOU5WOM3
            arFrmMDIoddsZobZal(in_IND).boJenAKT_ZOBZAL = boJenAKT_SAKA

            arFrmMDIoddsZobZal(in_IND).Show()
        End If

    End Sub

#End Region

#Region "PREP_EXCH"

    ''' <summary>
    ''' Same slot search as the other menu handlers, applied to frmMDIprepExch names, and always
    ''' without a dialog.
    ''' </summary>
    Private Sub MenuPrepKurzuSazkBurz_Click(sender As Object, e As EventArgs) Handles MenuPrepKurzuSazkBurz.Click
        Dim in_IND As Integer
        Dim stNAME_FORM As String
        Dim stSeznFrmMDI As String

        stSeznFrmMDI = FceSeznFrmMDI()

        in_IND = -1
        Do
            stNAME_FORM = "frmMDIprepExch" & CStr(in_IND)
            If InStr(stSeznFrmMDI, "|" & stNAME_FORM & "|", CompareMethod.Text) = 0 Then
                Call SubMenuPrepKurzuSazkBurzClick(in_IND, stNAME_FORM, False)
                Exit Do
            End If
            in_IND += 1
Jediny_D6:
        Loop Until in_IND > 3

    End Sub

    ''' <summary>
    ''' Same structure as the other window openers: the default instance for index -1, a new form
    ''' stored in arFrmMDIprepExch otherwise.
    ''' </summary>
    Private Sub SubMenuPrepKurzuSazkBurzClick(ByVal in_IND As Integer, ByVal stNAME_FORM As String, ByVal boSHOW_DIALOG As Boolean)

        If in_IND = -1 Then
            If boSHOW_DIALOG Then
                frmMDIprepExch.Name = "frmMDIprepExch"
            Else
                frmMDIprepExch.Name = stNAME_FORM
                frmMDIprepExch.MdiParent = Me
            End If
            frmMDIprepExch.WindowState = FormWindowState.Normal
            frmMDIprepExch.MinimumSize = New Size(inFrmMDIprepExchMinSizeWidth, inFrmMDIprepExchMinSizeHeight)
            frmMDIprepExch.MaximumSize = New Size(inFrmMDIprepExchMinSizeWidth, 1999)

            ' Replace shortens every case-insensitive occurrence of "Betting exchange" in the
            ' translated text to "Exchange", starting at character 1 with no limit on the count
            ' (-1). A translation without that phrase passes through unchanged.
            frmMDIprepExch.Text = "EXCH : " & FceTextJA("Kurzy") & " " & Replace(FceTextJA("sázkařské burzy"), "Betting exchange", "Exchange", 1, -1, CompareMethod.Text) 'Not Trim|StrConv(),VbProperCase

            If boSHOW_DIALOG Then
                Me.Hide()
                '-----------------------------------------------------------------------------------
                frmMDIprepExch.ShowDialog()
                '-----------------------------------------------------------------------------------
            Else
                frmMDIprepExch.Show()
            End If
        Else

            '-----------------
            arFrmMDIprepExch(in_IND) = New ZalteVik.frmMDIprepExch
            '-----------------
            arFrmMDIprepExch(in_IND).Name = stNAME_FORM
            arFrmMDIprepExch(in_IND).MdiParent = Me
            arFrmMDIprepExch(in_IND).WindowState = FormWindowState.Normal
            arFrmMDIprepExch(in_IND).MinimumSize = New Size(inFrmMDIprepExchMinSizeWidth, inFrmMDIprepExchMinSizeHeight)
            arFrmMDIprepExch(in_IND).MaximumSize = New Size(inFrmMDIprepExchMinSizeWidth, 1999)

            ' Here Replace runs over the whole joined title, "Kurzy" part included, rather than
            ' only over the second text.
            arFrmMDIprepExch(in_IND).Text = (in_IND + 2).ToString & ".EXCH : " & Replace(FceTextJA("Kurzy") & " " & FceTextJA("Sázkařské burzy"), "Betting exchange", "Exchange", 1, -1, CompareMethod.Text)  'Not Trim|StrConv(),VbProperCase
            arFrmMDIprepExch(in_IND).Show()
        End If

    End Sub

#End Region


End Class
