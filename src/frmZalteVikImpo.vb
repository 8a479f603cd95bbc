''' <summary>
''' Drives a two-stage workflow on one file. The check button annotates every line through
''' SubWcTabImpKurzuFILL, writes the result as .IM_ and keeps its last write time in
''' daDatCasPrepisuBack, and only then enables the import group. Browsing, any change of the path
''' text and a detected outside edit all call SubImportAKTorPAS(False), which disables import and
''' clears that time. The import button compares the write time again before renaming the .IM_ to
''' .I__, so an import only follows a check of the same unchanged file.
''' </summary>
Public Class frmZalteVikImpo


    ' Datum / cas pri kontrole nacteneho importu 
    Private daDatCasPrepisuBack As DateTime


    Public Sub New()

        ' TOTO VOLÁ NÁVRH PLOCHY.
        InitializeComponent()

        ' PŘIDEJTE JAKÝKOLI KÓD INICIALIZACE POD VOLÁNÍ funkce InitializeComponent().

    End Sub
    ' Ignorovaná soutěž 
    Private shIgnoSout As Int16
    ' Ignorovaný zápas 
    Private shIgnoZapa As Int16
    ' Ignorovaný řádek s kurzy 
    Private shIgnoRadk As Int16
    ' Chybná věta - neznámý typ 
    Private shErr_NeznTypVety As Int16
    ' Chybějící věta 0
    Private shErr_ChybiVeta0 As Int16
    ' Neznámý sport u věty 0 
    Private shErr_NesprSport0 As Int16
    ' Chybějící věta 1 
    Private shErr_ChybiVeta1 As Int16
    ' Nesprávné nebo chybějící datum a čas věty 1 
    Private shErr_NesprDatum As Int16
    ' Chyba u věty 2 - nezn typ kurzu, nenum kurz, nespr kurz, nezn book 
    Private shErr_ChybVet2 As Int16

    Private stSeznStEventID_idAut As String

    ' Aktuální řádka webColl vět načtených kurzů 
    Private loRadKurBo As Int64

    ' Celkový počet řádek WebColl vět načtených kurzů
    Private loPocKurBo As Int64

    Public stVstupniSouborIMPO As String
    Public stVstupniParam_IMPO As String

    Private stTitleImpoKurz As String
    Private stTitleImpoKurzVolbaFile As String

    ''' <summary>
    ''' Codes of the most recent type 0 line. SubWcTabImpKurzuFILL writes them and reads them back
    ''' when a following type 1 line is matched against the database. Only the next type 0 line
    ''' replaces them, so they carry over from line to line and from one check to the next.
    ''' </summary>
    Public stKodSpo3veta0 As String = ""
    Public stKodSta3veta0 As String = ""
    Public stKodSou5veta0 As String = ""
    Public stKodWom3veta0 As String = ""

    ' NAČTENÍ FORMU
    Private Sub frmZalteVikImpo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Loads the ListMatch table before anything else runs on this screen. The match lookups
        ' later go through taListMatch scalar queries.
        taListMatch.Fill(ZalteVikSQLiDataSetMAIN.ListMatch)

        ' Built once from translated words and reused: the first is the window caption, the second
        ' the caption of the file dialog opened by SubBrowse.
        stTitleImpoKurz = FceTextJA("Import") & " " & FceTextJA("kurzů")
        stTitleImpoKurzVolbaFile = stTitleImpoKurz & " - " & FceTextJA("Volba").ToUpper & " " & FceTextJA("VSTUPNÍHO SOUBORU")
        Me.Text = stTitleImpoKurz

        butTest.Visible = boVyvojProstr
        butTest.Visible = False

        ' Pro jistotu vytvorit (pokud neexistuje) prislusnou adresarovou strukturu, kam se odklada cely zprac import kurzu 
        System.IO.Directory.CreateDirectory(stAdr_Impo)

        ' Nastaveni defaultni hodnoty pro vstupni IMPkurzu
        Dim stRetVariab_IMP As String
        Dim stRetVariab_IM_ As String
        stRetVariab_IMP = ""
        stRetVariab_IM_ = ""
        ' VSTUPNI IMPkurzu 
        If txtVstupIMPkurzu.Text = "" Then
            ' With an empty box the search runs in stAdr_Impo. A single .IMP wins, then a single
            ' .IM_. Otherwise the box gets the wildcard pattern, which FceVstupImpKurzuOK rejects,
            ' so the first check opens the file dialog.
            SubDejJedinySouborIM_IMP(stAdr_Impo & "\" & "*.IMP", stRetVariab_IMP, stRetVariab_IM_)
            If stRetVariab_IMP <> "" Then
                txtVstupIMPkurzu.Text = stRetVariab_IMP
            Else
                If stRetVariab_IM_ <> "" Then
                    txtVstupIMPkurzu.Text = stRetVariab_IM_
                Else
                    txtVstupIMPkurzu.Text = stAdr_Impo & "\" & "*.IMP"
                End If
            End If
        Else
            ' With a preset path the same search runs in its folder. When neither search finds
            ' exactly one file, or the input comes back unchanged, the box keeps its text.
            SubDejJedinySouborIM_IMP(txtVstupIMPkurzu.Text, stRetVariab_IMP, stRetVariab_IM_)
            If stRetVariab_IMP <> "" Then
                txtVstupIMPkurzu.Text = stRetVariab_IMP
            Else
                If stRetVariab_IM_ <> "" Then
                    txtVstupIMPkurzu.Text = stRetVariab_IM_
                End If
            End If
        End If

    End Sub

    ' ZOBRAZENÍ FORMU 
    Private Sub frmZalteVikImpo_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        ' Init list Soutezi, Zapasu a Tymu 
        ' Verze US 
        If Not FceInitNames_StatesLeaguesTeams(True, enJazykAkt) Then
            SubInitNames_StatesLeaguesTeamsERR(True, enJazykAkt)
            Me.Close()
            Exit Sub
        End If
        ' Verze NAT 
        If Not FceInitNames_StatesLeaguesTeams(False, enJazykAkt) Then
            SubInitNames_StatesLeaguesTeamsERR(False, enJazykAkt)
            Me.Close()
            Exit Sub
        End If

        ' The counts stay hidden and import stays disabled until a check has run. If either name
        ' list fails to load, the handler closes the form before it gets here.
        SubShowPocChyb(False)
        SubImportAKTorPAS(False)

    End Sub
    ' AKTivACE / PASivace IMPORTU 
    Private Sub SubImportAKTorPAS(ByVal boAKT As Boolean)
        ' Called with False by every path that can make the last check stale (new path, browse,
        ' outside edit, rename after import). It is called with True only at the end of
        ' butKontrola_Click.
        GroupBoxIMPORT.Enabled = boAKT
        PanelIMPORT.BackColor = IIf(boAKT, Color.Blue, Color.WhiteSmoke)
        ' Setting the value to Nothing makes the stored time DateTime.MinValue.
        ' FceEditaceOdPoslKontroly then reports any existing file as changed, so a stale check
        ' cannot let an import through.
        If Not boAKT Then
            ' Žádný datum / čas zpět 
            daDatCasPrepisuBack = Nothing
        End If
        butImport.Enabled = boAKT
    End Sub
    ' Zobraz / Nezobraz Pocty chyb 
    Private Sub SubShowPocChyb(ByVal boVISIB As Boolean)
        ' Each count label is emptied here, so a new check starts blank. SubWcTabImpKurzuFILL
        ' later writes only the counts that are not zero.
        labPocChyb0.Text = ""
        labPocChyb0.Visible = boVISIB
        labPopChyb0.Visible = boVISIB
        labPocChyb1.Text = ""
        labPocChyb1.Visible = boVISIB
        labPopChyb1.Visible = boVISIB
        labPocChyb2.Text = ""
        labPocChyb2.Visible = boVISIB
        labPopChyb2.Visible = boVISIB
        labPocChyb3.Text = ""
        labPocChyb3.Visible = boVISIB
        labPopChyb3.Visible = boVISIB
        labPocChyb4.Text = ""
        labPocChyb4.Visible = boVISIB
        labPopChyb4.Visible = boVISIB
        labPocChyb5.Text = ""
        labPocChyb5.Visible = boVISIB
        labPopChyb5.Visible = boVISIB
        labPocChyb6.Text = ""
        labPocChyb6.Visible = boVISIB
        labPopChyb6.Visible = boVISIB
        labPocChyb7.Text = ""
        labPocChyb7.Visible = boVISIB
        labPopChyb7.Visible = boVISIB
        labPocChyb8.Text = ""
        labPocChyb8.Visible = boVISIB
        labPopChyb8.Visible = boVISIB
        labPocChyb9.Text = ""
        labPocChyb9.Visible = boVISIB
        labPopChyb9.Visible = boVISIB
    End Sub

    ' UZAVŘENÍ FORMU
    Private Sub frmZalteVikImpo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Calls the same two clean-up routines that butKontrola_Click runs before each new check.
        SubWcTabImpKurzuZRUS()

        SubWcTabKurBoExZRUS()

    End Sub

    ''' <summary>
    ''' Picks a file to preset. Both searches list only the top-level files in the folder of
    ''' stDefault_IMP that match the wildcard, ignoring case. Example: a folder holding only x.IMP
    ''' gives stSpec_IMP = x.IMP and stSpec_IM_ = "". With a.IMP and b.IMP, stSpec_IMP is
    ''' stDefault_IMP itself. With no .IMP and one y.IM_, stSpec_IMP = "" and stSpec_IM_ = y.IM_.
    ''' With neither kind, both come back empty.
    ''' </summary>
    Private Sub SubDejJedinySouborIM_IMP(ByVal stDefault_IMP As String, ByRef stSpec_IMP As String, ByRef stSpec_IM_ As String)

        ' Navrácení JEDINÉHO souboru IMP anebo IM_ (predev IMP) 

        Dim stPATTERN_imp As String() = New String(0) {"*.IMP"}
        Dim stPATTERN_im_ As String() = New String(0) {"*.IM_"}

        Dim stDIRECTORY As String

        Dim stFOUNDfiles As System.Collections.ObjectModel.ReadOnlyCollection(Of String)

        Dim stFOUNDfileIMP As String
        Dim stFOUNDfileIM_ As String

        Dim shPocValidIMP As Int16

        ' ***********************************
        ' *** Hledani SOUBORU   (*.IMP)   *** 
        ' ***********************************

        stDIRECTORY = System.IO.Path.GetDirectoryName(stDefault_IMP)
        'FIND pod stDIRECTORY vsechny soubory, co jsou typu stPATTERN_imp, CASE Insensitive (=True)
        stFOUNDfiles = Microsoft.VisualBasic.FileIO.FileSystem.FindInFiles(stDIRECTORY, "", True, Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly, stPATTERN_imp)
        shPocValidIMP = 0
        ' The loop keeps the last file it sees; that value is only used when the count ends at
        ' exactly one.
        For Each stFOUNDfileIMP In stFOUNDfiles
            shPocValidIMP = shPocValidIMP + 1
            stSpec_IMP = stFOUNDfileIMP
        Next stFOUNDfileIMP
        stSpec_IM_ = ""
        ' Jen a jen JEDEN soubor
        If shPocValidIMP = 1 Then
            Exit Sub
        End If
        ' Je jich víc než ten jeden
        If shPocValidIMP > 1 Then
            ' With more than one .IMP the input itself is handed back. When the input holds a
            ' wildcard, the check later opens the file dialog.
            stSpec_IMP = stDefault_IMP
            Exit Sub
        End If

        ' *************************************
        ' *** Hledani SOUBORU   (*.IM_)     *** 
        ' *************************************

        stSpec_IMP = ""
        'FIND pod stDIRECTORY vsechny soubory, co jsou typu stPATTERN_im_, CASE Insensitive (=True)
        stFOUNDfiles = Microsoft.VisualBasic.FileIO.FileSystem.FindInFiles(stDIRECTORY, "", True, Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly, stPATTERN_im_)
        shPocValidIMP = 0
        For Each stFOUNDfileIM_ In stFOUNDfiles
            shPocValidIMP = shPocValidIMP + 1
            stSpec_IM_ = stFOUNDfileIM_
        Next stFOUNDfileIM_
        ' Jen a jen JEDEN soubor
        If shPocValidIMP = 1 Then
            Exit Sub
        End If
        ' Je jich víc než ten jeden
        If shPocValidIMP > 1 Then
            ' With several .IM_ files the input is returned with .IMP swapped for .IM_, ignoring
            ' case. Example: dir\*.IMP becomes dir\*.IM_.
            stSpec_IM_ = Replace(stDefault_IMP, ".IMP", ".IM_", , , CompareMethod.Text)
            Exit Sub
        End If

        ' IMP anebo IM_ není k dispozici 
        stSpec_IM_ = ""

    End Sub

    Private Sub butBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butBrowse.Click

        Call SubBrowse()

    End Sub

    ' FUNCE PRO VOLBU MISTA VSTUPNIHO SOUBORU
    Private Sub SubBrowse()
        Dim stNEWinDIR As String = ""

        ' The dialog starts in the folder of the current text. A cancelled dialog returns an empty
        ' result and keeps the old path, but import is disabled either way.
        stNEWinDIR = FceOpenDialFile(If(Trim(txtVstupIMPkurzu.Text) = "", "", System.IO.Path.GetDirectoryName(txtVstupIMPkurzu.Text)), stTitleImpoKurzVolbaFile, enFileTyp.enFileIM_IMP)

        If stNEWinDIR <> "" Then
            txtVstupIMPkurzu.Text = stNEWinDIR
        End If

        Call SubImportAKTorPAS(False)

    End Sub

    Private Sub txtVstupIMPkurzu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVstupIMPkurzu.TextChanged
        ' Every change of the path disables import and clears the stored time. This includes the
        ' changes made by code in SubWcTabImpKurzuFILL and butImport_Click.
        Call SubImportAKTorPAS(False)
    End Sub

    ' Fce pro kontrolu spravnosti zadaneho vstupniho IMPkurzu Souboru 
    Private Function FceVstupImpKurzuOK(ByVal stSpecVstupIMP_KURZU As String, Optional ByRef stSpecVstupIMP_KURZUback As String = "") As Boolean

        ' Jen a jen JMÉNO VE VSTUPNÍM PARAMETRU ("txtVstupIMPkurzu")

        Dim boOK As Boolean

        ' A wildcard means a search pattern, not a single file, so such a name fails at once.
        If InStr(stSpecVstupIMP_KURZU, "?") <> 0 OrElse InStr(stSpecVstupIMP_KURZU, "*") <> 0 OrElse Trim(stSpecVstupIMP_KURZU) = "" Then
            boOK = False
        Else
            boOK = True
        End If
        stSpecVstupIMP_KURZUback = ""
        If boOK Then
            ' JE to specifikační řetězec jména File 
            ' Jako první zkus zadaný soubor 
            boOK = System.IO.File.Exists(stSpecVstupIMP_KURZU)
            If boOK Then
                stSpecVstupIMP_KURZUback = stSpecVstupIMP_KURZU
            Else
                ' Zkusit ta jmena IMP <=> IM_
                Dim stDADRESAR As String = System.IO.Path.GetDirectoryName(stSpecVstupIMP_KURZU)
                Dim stEXTENZE As String = System.IO.Path.GetExtension(stSpecVstupIMP_KURZU)
                Dim stJMENAsouboru As String

                ' When the given name does not exist, its partner from the other stage is tried.
                ' Example: x.IMP is missing but x.IM_ exists, so the function returns True with
                ' x.IM_ in the ByRef result; the reverse works the same way. Any other extension
                ' returns False.
                If stEXTENZE.ToUpper = ".IMP" Then
                    stJMENAsouboru = System.IO.Path.GetFileNameWithoutExtension(stSpecVstupIMP_KURZU) & ".IM_"
                    stSpecVstupIMP_KURZUback = System.IO.Path.Combine(stDADRESAR, stJMENAsouboru)
                    boOK = System.IO.File.Exists(stSpecVstupIMP_KURZUback)
                    If Not boOK Then
                        stSpecVstupIMP_KURZUback = ""
                    End If
                ElseIf stEXTENZE.ToUpper = ".IM_" Then
                    stJMENAsouboru = System.IO.Path.GetFileNameWithoutExtension(stSpecVstupIMP_KURZU) & ".IMP"
                    stSpecVstupIMP_KURZUback = System.IO.Path.Combine(stDADRESAR, stJMENAsouboru)
                    boOK = System.IO.File.Exists(stSpecVstupIMP_KURZUback)
                    If Not boOK Then
                        stSpecVstupIMP_KURZUback = ""
                    End If
                End If
            End If
        End If
        FceVstupImpKurzuOK = boOK
    End Function

    ' Kontrola dat k importu
    Private Sub butKontrola_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butKontrola.Click

        Dim stSoubItem As String
        Dim stOBSAH_IMPkurzu As String

        stSoubItem = ""
        stOBSAH_IMPkurzu = ""
        stSeznStEventID_idAut = FceSeznListMatch(Nothing, Date.MaxValue)

        ' SPECIFIKACE VSTUPNIHO SOUBORU 
        If Not FceVstupImpKurzuOK(txtVstupIMPkurzu.Text) Then
            ' Pokud neni vstupni soubor k dispozici, vyhazuji browser 
            SubBrowse()
        End If

        ' This second test runs after a possible dialog. It also returns the file that actually
        ' exists, which may be the partner .IM_ or .IMP, in stSoubItem; that file is read and
        ' later replaced.
        If Not FceVstupImpKurzuOK(txtVstupIMPkurzu.Text, stSoubItem) Then
            ' chybi soubor, konec 
            Exit Sub
        End If

        ' Import is disabled before the read, so a failed read or an early exit never leaves a
        ' previous check's import enabled.
        Call SubImportAKTorPAS(False)

        ' NAČTENÍ obsahu Vstupního IMP kurzu do stOBSAH_IMPkurzu  
        If Not FceFileToStr(stSoubItem, stOBSAH_IMPkurzu) Then
            ' V případě nemožnosti načíst kontrolovaný vstupní soubor, konec 
            If boVyvojProstr Then
                System.Diagnostics.Debugger.Break()
            End If
            Exit Sub
        End If

        ' **************************************************************************
        ' *** Vymazani WebCol dat z pripadneho drivejsiho spusteni import kurzu  ***
        ' **************************************************************************

        Call SubWcTabImpKurzuZRUS()

        ' *************************************
        ' *** Vymazani WebCol dat exchg kurzu
        ' *************************************

        Call SubWcTabKurBoExZRUS()

        ' *************************************
        ' *** Inicializace WebCol dat pro nacteni vstupniho import kurzu
        ' *************************************

        Call SubWcTabImpKurzuINIT()

        ' *************************************
        ' *** Inicializace WebCol dat exchg kurzu
        ' *************************************

        Call SubWcTabKurBoExINIT()

        ' The labels are reset and shown before the fill. Description label 3 starts empty because
        ' it is only used for the no-error message.
        Call SubShowPocChyb(True)
        labPopChyb0.Text = "... " & FceTextJA("Počet") & " " & FceTextJA("ignorovaných soutěží")
        labPopChyb1.Text = "... " & FceTextJA("Počet") & " " & FceTextJA("ignorovaných zápasů")
        labPopChyb2.Text = "... " & FceTextJA("Počet") & " " & FceTextJA("ignorovaných řádků s kurzy")
        labPopChyb3.Text = ""
        labPopChyb4.Text = "... " & FceTextJA("Počet") & " " & FceTextJA("vět neznámého typu")
        labPopChyb5.Text = "... " & FceTextJA("Pro kolik vět typu") & " 2: " & FceTextJA("chybí věta") & " 0:"
        labPopChyb6.Text = "... " & FceTextJA("Pro kolik vět typu") & " 0: " & FceTextJA("neznámý sport")
        labPopChyb7.Text = "... " & FceTextJA("Pro kolik vět typu") & " 2: " & FceTextJA("chybí věta") & " 1:"
        labPopChyb8.Text = "... " & FceTextJA("Pro kolik vět typu") & " 1: " & FceTextJA("nesprávné Datum+Čas")
        labPopChyb9.Text = "... " & FceTextJA("Pro kolik vět typu") & " 2: " & FceTextJA("aspoň 1 chyba")


        ' daDatCasPrepisuBack is passed ByRef. The fill changes txtVstupIMPkurzu, and its
        ' TextChanged handler clears the time; the fill then stores the write time of the new
        ' .IM_, so this order matters.
        SubWcTabImpKurzuFILL(stOBSAH_IMPkurzu, stSoubItem, daDatCasPrepisuBack)


        ' Import is enabled only after the fill, because the fill's own change of the path text
        ' has just disabled it.
        Call SubImportAKTorPAS(True)


    End Sub


    ' EDITACE 
    Private Sub butZobrEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butZobrEdit.Click

        ' Zkopírováno přímo z Modus ha ještě nevím, jak to funguje jinak 
        Dim WinExeNotePad As System.Diagnostics.Process
        ' The parent of the system directory is the folder searched for NotePad.EXE. The handler
        ' blocks the UI thread until the editor closes, and any failure to start it or wait for it
        ' is ignored.
        Dim stDIRinSYSTEM32 As String
        stDIRinSYSTEM32 = System.IO.Directory.GetParent(System.Environment.SystemDirectory).FullName
        Try
            WinExeNotePad = System.Diagnostics.Process.Start(System.IO.Path.Combine(stDIRinSYSTEM32, "NotePad.EXE"), txtVstupIMPkurzu.Text)
            WinExeNotePad.WaitForExit()
            WinExeNotePad.Close()

        Catch ex As Exception

        End Try
        ' Pokud edičně ovlivněn - PAS 
        If FceEditaceOdPoslKontroly(txtVstupIMPkurzu.Text, daDatCasPrepisuBack) Then
            ' If the file's write time is now later than the last check's, import is disabled, so
            ' any edit needs a new check.
            Call SubImportAKTorPAS(False)
        End If

    End Sub


    ' Byl soubor zmenen od posledni kontroly (daDatCasPrepisuBack)? 
    Private Function FceEditaceOdPoslKontroly(ByVal stSPEC_IMP As String, ByVal daDatCasPrepisu_POSL As DateTime) As Boolean

        ' --- Vrací TRUE, pokud nechybí a byl editován  
        ' --- Vrací FALSE, pokud nebyl editován anebo vstupní soubor chybí 

        Dim daDatCasPrepis_AKT As DateTime
        Dim boReturn As Boolean


        boReturn = False
        Try
            ' The current write time is compared with the time saved by the last check; a file
            ' written since then gives True. When the saved value is DateTime.MinValue, as it is
            ' after SubImportAKTorPAS(False), any real write time is later and the result is True.
            daDatCasPrepis_AKT = System.IO.File.GetLastWriteTime(stSPEC_IMP)

            ' Zmena po posledni kontrole (provedena tento program NEBO manualne jinak)
            If daDatCasPrepis_AKT > daDatCasPrepisu_POSL Then
                boReturn = True
            End If
        Catch ex As Exception

            Exit Try

        End Try

        FceEditaceOdPoslKontroly = boReturn

    End Function

    ' Zápis dat do databáze 
    Private Sub butImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butImport.Click

        Dim boRenOK As Boolean
        Dim boDelOK As Boolean

        ' The import is refused when the checked file has been written since the check, whether by
        ' this screen or by another program. The comparison is the same one butZobrEdit_Click
        ' uses.
        If FceEditaceOdPoslKontroly(txtVstupIMPkurzu.Text, daDatCasPrepisuBack) Then
            Call SubImportAKTorPAS(False)
            MsgBox(FceTextJA("Soubor").ToUpper & " " & txtVstupIMPkurzu.Text & vbCrLf & " " & FceTextJA("BYL POZMĚNĚN") & " (" & FceTextJA("od poslední kontroly") & ") !!!", _
                   MsgBoxStyle.Critical)
            Exit Sub
        End If


        Dim stVstupIMP_KURZU As String
        Dim stFILEdir As String
        Dim stFILEnam As String
        Dim stFILEext As String
        Dim stNewFILEext As String
        Dim stNewFileSpec As String

        ' Nothing is renamed unless the user answers Yes.
        If MsgBox(FceTextJA("ZÁPIS / PŘEPIS") & " " & FceTextJA("načtených KURZŮ") & " -> " & FceTextJA("DATABÁZE"), _
                  MsgBoxStyle.YesNo, _
                  FceTextJA("ZÁPIS / PŘEPIS") & " " & FceTextJA("načtených KURZŮ") & " -> " & FceTextJA("DATABÁZE")) = MsgBoxResult.Yes Then

            With wcTabKurBo
                loPocKurBo = .CountSR()
                If loPocKurBo > 0 Then
                    If loPocKurBo > 1 Then
                        .SortVicSlSR(5, 6)
                    End If
                End If

                For loRadKurBo = 0 To loPocKurBo - 1

                Next loRadKurBo
            End With

            ' Rename vlastniho vstupniho souboru 
            stVstupIMP_KURZU = txtVstupIM_kurzu.Text
            ' The file to rename comes from the disabled box txtVstupIM_kurzu, which only
            ' SubWcTabImpKurzuFILL fills, with the path of the .IM_ it wrote. Example: dir\x.IM_
            ' becomes dir\x.I__.
            stFILEdir = System.IO.Path.GetDirectoryName(stVstupIMP_KURZU)
            stFILEnam = System.IO.Path.GetFileNameWithoutExtension(stVstupIMP_KURZU)
            stFILEext = System.IO.Path.GetExtension(stVstupIMP_KURZU)
            stNewFILEext = ".I__"
            stNewFileSpec = System.IO.Path.Combine(stFILEdir, stFILEnam & stNewFILEext.ToUpper)

            ' gui na nove jmeno 
            txtVstupIMPkurzu.Text = stNewFileSpec

            ' Ověření, zda nový SpecFile neexistuje, v kterém případě se vymaže 
            boDelOK = True
            ' An existing target is removed first because File.Move throws when the destination
            ' already exists.
            If System.IO.File.Exists(stNewFileSpec) Then
                Try
                    System.IO.File.Delete(stNewFileSpec)
                Catch ex As Exception
                    boDelOK = False
                End Try
            End If

            boRenOK = True
            Try
                System.IO.File.Move(stVstupIMP_KURZU, stNewFileSpec)
            Catch ex As Exception
                boRenOK = False
            End Try

            ' Writing the .I__ name into txtVstupIMPkurzu has already disabled import through
            ' TextChanged. A second Import click is therefore blocked even before the final
            ' SubImportAKTorPAS call.
            If boDelOK And boRenOK Then
                MsgBox(FceTextJA("Úspěšné přejmenování").ToUpper & _
                   " " & FceTextJA("souboru pro IMPORTU KURZŮ") & " - " & FceTextJA("Po importu").ToUpper & " ..." & vbCrLf & _
                   "( " & stNewFileSpec & " )", _
                   MsgBoxStyle.Information)
            Else
                If Not boDelOK Then
                    MsgBox(FceTextJA("NEúspěšný výmaz").ToUpper & _
                       " " & FceTextJA("souboru pro IMPORT KURZŮ") & " ..." & vbCrLf & _
                       "( " & stNewFileSpec & " )", _
                       MsgBoxStyle.Critical)
                End If
                If Not boRenOK Then
                    MsgBox(FceTextJA("Neúspěšné přejmenování").ToUpper & _
                       " " & FceTextJA("souboru pro IMPORT KURZŮ") & " - " & FceTextJA("Po importu").ToUpper & " ..." & vbCrLf & _
                       "( " & stNewFileSpec & " )", _
                       MsgBoxStyle.Critical)
                Else
                    MsgBox(FceTextJA("Úspěšné přejmenování").ToUpper & _
                       " " & FceTextJA("souboru pro IMPORT KURZŮ") & " - " & FceTextJA("Po importu").ToUpper & " ..." & vbCrLf & _
                       "( " & stNewFileSpec & " )", _
                       MsgBoxStyle.Information)
                End If
            End If

            ' PAS 
            Call SubImportAKTorPAS(False)

        End If

    End Sub


    ''' <summary>
    ''' Turns the whole file text into rows of wcTabImpKurzu, one per non-blank line, and turns
    ''' valid odds into rows of wcTabKurBo. Flags pass downward: a type 0 line sets the competition
    ''' state, a type 1 line sets the match state, and every type 2 line is judged by the latest of
    ''' both. Afterwards the method rebuilds the text from the rows, shows the counts, writes the
    ''' .IM_, and returns its path and write time through the ByRef arguments.
    ''' </summary>
    Private Sub SubWcTabImpKurzuFILL( _
        ByVal stOBSAH_IMPkurzu As String, _
        ByRef stSPEC_IMPkurzu As String, _
        ByRef daDatCasPrepisu_BACK As DateTime _
        )

        ' IDAUT nalezeneho zapasu 
        Dim loIdAutZapas As Int64
        Dim daDatCasZapasu As DateTime
        Dim siKURZ As Single
        Dim boSaKaNalez As Boolean

        ' Priznaky chyb (True = chyba) 
        Dim boNEZnTypVety As Boolean
        Dim boCHYBIVeta0 As Boolean
        Dim boNESPRspor0 As Boolean
        Dim boCHYBIVeta1 As Boolean
        Dim boNEZNsout As Boolean
        Dim boNEZPRACsout As Boolean
        Dim boNESPRdatUD As Boolean
        Dim boZAPAnenal As Boolean
        ' Priznaky ignorovani 
        Dim boIGNOradk As Boolean
        Dim boIGNOsout As Boolean
        Dim boIGNOzapa As Boolean

        Dim loRadImpKur As Int64
        Dim loPosicImpoKurz As Int64
        Dim shPos2 As Int16
        Dim shPos1 As Int16
        Dim stTypVety As String
        Dim obDoplTypu As Object = ""

        ' Cleared first, so a failed write returns no time left from an older check.
        daDatCasPrepisu_BACK = Nothing

        ' The counters start at zero on every check and are only raised in the annotation chain at
        ' the end of each line.
        shIgnoSout = 0
        shIgnoZapa = 0
        shIgnoRadk = 0
        shErr_NeznTypVety = 0
        shErr_ChybiVeta0 = 0
        shErr_NesprSport0 = 0
        shErr_ChybiVeta1 = 0
        shErr_NesprDatum = 0
        shErr_ChybVet2 = 0

        boCHYBIVeta0 = True
        boNESPRspor0 = True
        boCHYBIVeta1 = True
        boNEZNsout = True
        boNEZPRACsout = True
        boNESPRdatUD = True
        boZAPAnenal = True
        boIGNOsout = False
        boIGNOzapa = False
        boIGNOradk = False

        shIgnoSout = 0
        shIgnoZapa = 0
        shIgnoRadk = 0

        ProgressBar1.Visible = True
        ProgressBar1.Maximum = stOBSAH_IMPkurzu.Length + 1
        ProgressBar1.Value = 0

        Dim stTextChyby As String
        Dim stVeta2Nova As String
        Dim stObsahVety As String
        Dim stBlokVet As String
        Dim stBlok As String
        Dim stRadekInfo As String
        Dim stZnSCSOUB As String
        Dim arCasti() As String

        Dim boDelOK As Boolean
        Dim boNENUMkurz As Boolean
        Dim boNESPRkurz As Boolean
        Dim boNEZNbook As Boolean
        Dim boNEZNtypKurzu As Boolean
        Dim boZapisOK As Boolean

        Dim daDatCasVety1 As DateTime
        Dim loEventID As Int64

        Dim shIndex As Int16
        Dim shPos As Int16
        Dim shTypKurzu As Int16
        Dim shPocCasti As Int16

        Dim stFILEdir As String
        Dim stChybyVety2 As String
        Dim stNewFILEext As String
        Dim stFILEext As String
        Dim stFILEnam As String
        Dim stKurzText As String
        Dim stZacVety0 As String
        Dim stZacVety1 As String
        Dim stZacVety2 As String
        ' Zastupny retezec za "\;" 
        Dim stZastupStrednik As String
        Dim stPopDom As String
        Dim stTextDom As String
        Dim stPopHos As String
        Dim stTextHos As String
        Dim stKodBook4 As String
        Dim stNazevBook As String
        Dim stNewFileSpec As String
        Dim stTypKurzuText As String
        Dim stTextDomUC As String
        Dim stTextHosUC As String
        Dim stZkrDom5 As String
        Dim stZkrHos5 As String

        Dim shCsnPrio As Int16
        Dim stCsnPrio As String
        Dim stCsnVeta0 As String
        Dim stPomVeta0 As String
        Dim stKodSou5 As String
        Dim stKodSou5zkr As String
        Dim stKodSpo3 As String
        Dim stKodSta3 As String
        Dim stKodSta3zkr As String
        Dim stZkr35 As String
        Dim stKodWom3 As String
        Dim stPopSoutez As String
        Dim stTextSoutez As String

        ' Pozice datumu a EventID ve vete 1 
        Dim shPozDatCas As Int16
        Dim shPozEventID As Int16

        Dim stPopMatch As String
        Dim stCast0 As String
        Dim stCast1 As String
        Dim stCast2 As String
        Dim stCast3 As String

        Dim shUrovShody As Int16
        Dim stChyba As String

        ' Zakladni smycka nacteni vet 
        loPosicImpoKurz = 1

        Do While loPosicImpoKurz > 0

            ' StringTo returns the text from the current position up to the next CRLF. The loop
            ' relies on it moving loPosicImpoKurz forward and stops once that position has dropped
            ' to zero or below.
            stBlok = StringTo(loPosicImpoKurz, stOBSAH_IMPkurzu, vbCrLf)
            ProgressBar1.Value = CInt(loPosicImpoKurz)
            ' DoEvents lets the progress bar repaint while a long file is processed.
            Application.DoEvents()

            stBlokVet = stBlok

            ' Radka se svislici a pred ni nic - vynechat 
            shPos1 = InStr(stBlokVet, "|", Microsoft.VisualBasic.CompareMethod.Binary)
            ' Skips a line whose first "|" has only blanks before it; a line that starts with "|"
            ' is skipped too. The info lines this method writes into column 7 start this way, so a
            ' written .IM_ can be checked again without those lines being read as data.
            If shPos1 > 0 AndAlso Trim(Mid(stBlokVet, 1, shPos1 - 1)) = "" Then
                Continue Do
            End If

            ' Smazani komentare ve slozenych zavorkach 
            Do While True

                ' Removes brace comments from the right: it finds the last "}", then the last "{"
                ' before it, and drops both together with the text between. Example: "2: ABCD{x};
                ' T=1.5{!!!}" becomes "2: ABCD; T=1.5". This removes the annotations this method
                ' adds ({code}, {!!!}, {!!! ... !!!}) when a file is checked again. A "}" with no
                ' "{" before it, or a "}" at the first character, ends the removal and leaves any
                ' earlier pairs in place.
                shPos2 = InStrRev(stBlokVet, "}", , Microsoft.VisualBasic.CompareMethod.Binary)
                If shPos2 <= 1 Then
                    Exit Do
                Else
                    shPos1 = InStrRev(stBlokVet, "{", shPos2 - 1, CompareMethod.Binary)
                    If shPos1 > 0 Then
                        stBlokVet = Mid(stBlokVet, 1, shPos1 - 1) & Mid(stBlokVet, shPos2 + 1)
                    Else
                        Exit Do
                    End If
                End If

            Loop

            ' Vlastni ctena veta 
            stObsahVety = Trim(stBlokVet)

            ' Blank lines get type "9". They are never stored; they only take part in the
            ' separator logic.
            If stObsahVety = "" Then
                ' Prazdna radka 
                stZnSCSOUB = "    "
                stTypVety = "9"
            Else
                ' The colon counts only within the first five characters of the untrimmed line, so
                ' leading blanks count too. Example: "0: x" gives type "0", and "ABC:x" gives the
                ' marker "ABC:" with type X. A colon at position 1, or no colon at all, also gives
                ' X.
                shPos1 = InStr(stBlokVet, ":", Microsoft.VisualBasic.CompareMethod.Binary)
                If shPos1 > 5 Then
                    shPos1 = 0
                End If

                If shPos1 = 0 Then
                    stZnSCSOUB = "    "
                    stTypVety = "X"
                ElseIf shPos1 = 1 Then
                    stZnSCSOUB = ":    "
                    stTypVety = "X"
                Else
                    ' Typ vety pred dvojteckou 
                    stTypVety = Trim(Mid(stBlokVet, 1, shPos1 - 1))
                    stObsahVety = Trim(Mid(stBlokVet, shPos1 + 1))

                    If stTypVety.Length > 1 Then
                        ' Longer prefixes are cut to three characters and padded to four, so the
                        ' marker column stays aligned. Example: "ABCD: x" gets the marker "ABC:".
                        stZnSCSOUB = RPad(Trim(Mid(stTypVety, 1, 3)) & ":", 4)
                        stTypVety = "X"
                    ElseIf InStr("012", stTypVety, Microsoft.VisualBasic.CompareMethod.Binary) = 0 Then
                        stZnSCSOUB = stTypVety & ":  "
                        stTypVety = "X"
                    Else
                        stZnSCSOUB = stTypVety & ":  "
                    End If
                End If
            End If

            ' Both blank ("9") and X count as unknown here. Blank rows never reach the counters
            ' because only non-blank lines are stored.
            boNEZnTypVety = InStr("012", stTypVety, Microsoft.VisualBasic.CompareMethod.Binary) = 0

            ' Oddelovaci prazdna radka pred kazdou vetou 0 
            If wcTabImpKurzu.CountSR() = 0 Then
                ' The first stored row never gets a separator: leading blank lines are dropped,
                ' and the first type 0 line gets none. Each later type 0 line gets one "9" row
                ' before it, unless the last row already is one. That row has only column 0 set,
                ' so it becomes an empty line in the rebuilt text.
                If stTypVety = "9" Then
                    Continue Do
                End If
            ElseIf stTypVety = "0" AndAlso Mid(wcTabImpKurzu(0, wcTabImpKurzu.CountSR() - 1), 1, 1) <> "9" Then
                wcTabImpKurzu.AddSR()
                loRadImpKur = wcTabImpKurzu.CountSR() - 1
                wcTabImpKurzu(0, loRadImpKur) = "9"
            End If

            ' An escaped "\;" is swapped for the placeholder before the split on ";", and each
            ' part turns the placeholder back into ";". This way "\;" keeps a semicolon inside a
            ' field.
            stZastupStrednik = "/@\&"
            stRadekInfo = ""

            ' ==================== VETA 0 - SOUTEZ ==================== 
            If stTypVety = "0" Then
                ' A new competition resets everything beneath it. Its own line is now present,
                ' while sport, competition, match, date and match lookup go back to failed until
                ' later lines prove them. boIGNOradk is only set by type 2 lines.
                boCHYBIVeta0 = False
                boNESPRspor0 = True
                boCHYBIVeta1 = True
                boNEZNsout = True
                boNEZPRACsout = True
                boNESPRdatUD = True
                boZAPAnenal = True
                boIGNOsout = False
                boIGNOzapa = False
                obDoplTypu = ""

                stZacVety0 = Mid(stObsahVety, 1, 2)
                ' A leading "--", "- " or "-" marks the competition as ignored. The marker becomes
                ' "0:--" and the dash is replaced by blanks, so "-FOO;..." is written as a "0:--"
                ' line that is again read as an ignored type 0 line when the file is checked
                ' again.
                If stZacVety0 = "--" Or stZacVety0 = "- " Then
                    boIGNOsout = True
                    stZnSCSOUB = "0:--"
                    stObsahVety = "  " & Mid(stObsahVety, 3)
                ElseIf Mid(stObsahVety, 1, 1) = "-" Then
                    boIGNOsout = True
                    stZnSCSOUB = "0:--"
                    stObsahVety = "  " & Mid(stObsahVety, 2)
                End If

                stObsahVety = Replace(stObsahVety, "\;", stZastupStrednik)
                arCasti = stObsahVety.Split(";"c)
                shPocCasti = UBound(arCasti)

                stKodSpo3 = Trim(arCasti(0))
                ' Only "FOO" and "HOC", in either case, clear the sport error. Any other code is
                ' counted once, on this line.
                If InStr("|FOO|HOC|", "|" & stKodSpo3 & "|", CompareMethod.Text) > 0 Then
                    boNESPRspor0 = False
                End If

                ' Fields 1 to 3 are optional: the competition text (upper-cased through
                ' FceUCaseNahradDiakritOdd), the state code and the league code. Missing fields
                ' stay empty.
                stTextSoutez = ""
                If shPocCasti >= 1 Then
                    stTextSoutez = modSearchCom.FceUCaseNahradDiakritOdd(Replace(Trim(arCasti(1)), stZastupStrednik, ";"))
                End If
                stKodSta3 = ""
                If shPocCasti >= 2 Then
                    stKodSta3 = Replace(Trim(arCasti(2)), stZastupStrednik, ";")
                End If
                stKodSou5 = ""
                If shPocCasti >= 3 Then
                    stKodSou5 = Replace(Trim(arCasti(3)), stZastupStrednik, ";")
                End If

                stCsnPrio = ""
                stCsnVeta0 = ""
                stPopSoutez = ""
                stKodWom3 = ""
                stPomVeta0 = ""
                ' A non-empty result means the competition is known. Its first three characters
                ' fill an empty state code, and the text from the fifth character on fills an
                ' empty league code. Example: a result "CZE 1.L" fills "CZE" and "1.L".
                stZkr35 = FceSpoStaSouLeagToZkr35(stKodSpo3 = "HOC", stKodSta3, stKodSou5, stTextSoutez, stPopSoutez, stKodWom3, stCsnVeta0, stPomVeta0)
                If stZkr35 <> "" Then
                    boNEZNsout = False
                    stKodSta3zkr = Mid(stZkr35, 1, 3)
                    If stKodSta3 = "" Then
                        stKodSta3 = stKodSta3zkr
                    End If
                    stKodSou5zkr = Mid(stZkr35, 5)
                    If stKodSou5 = "" Then
                        stKodSou5 = stKodSou5zkr
                    End If
                Else
                    stKodSta3zkr = stKodSta3
                End If

                ' The priority letter comes from stCsnVeta0 when the lookup returned one,
                ' otherwise from FceStaSouWom_ToCsnPrio. Only its first character, upper-cased, is
                ' used.
                If stCsnVeta0 <> "" Then
                    stCsnPrio = Mid(stCsnVeta0, 1, 1).ToUpper
                Else
                    shCsnPrio = FceStaSouWom_ToCsnPrio(stKodSpo3 = "HOC", stKodSta3, stKodSou5, stKodWom3, stCsnPrio)
                    stCsnPrio = stCsnPrio.ToUpper
                End If

                ' C or S means known and processed. N means known but unprocessed, so every line
                ' under this competition is counted as ignored. Any other letter keeps the known
                ' or unknown result of the lookup above but clears the unprocessed flag. In every
                ' branch the zkr codes end up equal to the full codes.
                If stCsnPrio = "C" Or stCsnPrio = "S" Then
                    stKodSta3zkr = stKodSta3
                    stKodSou5zkr = stKodSou5
                    boNEZNsout = False
                    boNEZPRACsout = False
                ElseIf stCsnPrio = "N" Then
                    stKodSta3zkr = stKodSta3
                    stKodSou5zkr = stKodSou5
                    boNEZNsout = False
                Else
                    stKodSta3zkr = stKodSta3
                    stKodSou5zkr = stKodSou5
                    boNEZPRACsout = False
                End If

                ' The info line starts with blanks and "|" ("|-----" for an ignored competition,
                ' "|....." otherwise), so it is skipped when the written file is checked again.
                stRadekInfo = stPopSoutez & " ( " & stZkr35 & "," & stKodWom3 & " )"
                ' Published to the fields so that later type 1 lines search within this
                ' competition.
                stKodSpo3veta0 = stKodSpo3
                stKodSta3veta0 = stKodSta3
                stKodSou5veta0 = stKodSou5
                stKodWom3veta0 = stKodWom3
                If boIGNOsout Then
                    stRadekInfo = "    |-----" & stRadekInfo
                Else
                    stRadekInfo = "    |....." & stRadekInfo
                End If
            End If

            ' ==================== VETA 1 - ZAPAS ==================== 
            stZkrDom5 = ""
            ' Cleared for every line. Only a type 1 line fills them, and only a type 1 row copies
            ' them into columns 1 to 4.
            stZkrHos5 = ""
            stPopDom = ""
            stPopHos = ""
            If stTypVety = "1" Then
                boCHYBIVeta1 = False

                stZacVety1 = Mid(stObsahVety, 1, 2)
                ' The same dash rule as for competitions. A match stays ignored until the next
                ' type 1 or type 0 line, and type 2 lines under it take the match-ignored text.
                If stZacVety1 = "--" Or stZacVety1 = "- " Then
                    boIGNOzapa = True
                    stZnSCSOUB = "1:--"
                    stObsahVety = "  " & Mid(stObsahVety, 3)
                ElseIf Mid(stObsahVety, 1, 1) = "-" Then
                    boIGNOzapa = True
                    stZnSCSOUB = "1:--"
                    stObsahVety = "  " & Mid(stObsahVety, 2)
                Else
                    boIGNOzapa = False
                End If

                stCast0 = Replace(stObsahVety, "\;", stZastupStrednik)
                arCasti = stCast0.Split(";"c)
                shPocCasti = UBound(arCasti)

                ' A position of -1 means not found, and only parts 1 to 3 are searched. Example:
                ' "A - B; <date>; 123" puts the date at 1 and the event ID at 2, while "A; B;
                ' <date>" puts the date at 2.
                shPozDatCas = -1
                daDatCasVety1 = Nothing
                shPozEventID = -1
                loEventID = -1
                stCast0 = ""
                stCast1 = ""
                stCast2 = ""
                stCast3 = ""

                If shPocCasti >= 0 Then
                    stCast0 = Trim(Replace(arCasti(0), stZastupStrednik, ";"))
                End If
                If shPocCasti >= 1 Then
                    stCast1 = Trim(Replace(arCasti(1), stZastupStrednik, ";"))
                    If stCast1 <> "" AndAlso FceIsDatCas(stCast1, daDatCasVety1) Then
                        shPozDatCas = 1
                    End If
                End If
                If shPocCasti >= 2 Then
                    stCast2 = Trim(Replace(arCasti(2), stZastupStrednik, ";"))
                    If stCast2 <> "" Then
                        ' Each part is tried as a date first, as long as no date has been found
                        ' yet. A value that reads both as a date and as an ID therefore becomes
                        ' the date when it comes first.
                        If shPozDatCas = -1 AndAlso FceIsDatCas(stCast2, daDatCasVety1) Then
                            shPozDatCas = 2
                        ElseIf FceIsEventID(stCast2, loEventID) Then
                            shPozEventID = 2
                        End If
                    End If
                End If
                If shPocCasti >= 3 Then
                    stCast3 = Trim(Replace(arCasti(3), stZastupStrednik, ";"))
                    If stCast3 <> "" Then
                        If shPozDatCas = -1 AndAlso FceIsDatCas(stCast3, daDatCasVety1) Then
                            shPozDatCas = 3
                        ElseIf shPozEventID = -1 AndAlso FceIsEventID(stCast3, loEventID) Then
                            shPozEventID = 3
                        End If
                    End If
                End If

                ' With no date anywhere in parts 1 to 3, the line carries the date error.
                boNESPRdatUD = shPozDatCas < 0

                ' Domaci a hoste 
                stTextDom = Replace(arCasti(0), stZastupStrednik, ";")
                ' When the date is in part 1, part 0 holds both teams, split at the first " - ".
                ' Without " - " the whole part is the home team and the away team stays empty.
                ' Otherwise part 1 is the away team. The names keep their original blanks at this
                ' point.
                If shPozDatCas = 1 Or shPozEventID = 1 Then
                    stTextHos = ""
                    shPos = InStr(stTextDom, " - ")
                    If shPos > 0 Then
                        stTextHos = Mid(stTextDom, shPos + 3)
                        stTextDom = Mid(stTextDom, 1, shPos - 1)
                    End If
                Else
                    stTextHos = ""
                    If shPocCasti >= 1 Then
                        stTextHos = Replace(arCasti(1), stZastupStrednik, ";")
                    End If
                End If

                stPopMatch = ""
                ' Any earlier failure skips the database search and writes the line itself as a
                ' dashed info line. The failures are: an ignored competition or match, an unknown
                ' line, a missing or unknown competition, a wrong sport or a missing date.
                ' loIdAutZapas is only assigned below, so a skipped line leaves the previous value
                ' for the type 2 lines that follow.
                If boIGNOsout Or boIGNOzapa Or boNEZnTypVety Or boCHYBIVeta0 Or boNESPRspor0 Or boCHYBIVeta1 Or boNEZNsout Or boNEZPRACsout Or boNESPRdatUD Then
                    stRadekInfo = "    |-----" & Trim(stObsahVety)
                Else
                    If shPozEventID > 0 Then
                        ' Zapas zadan primo pres EventID 
                        Try
                            ' A direct event ID: the match description is split at " V " (any
                            ' case) or " @ ", both three characters long. Example: "A V B" gives
                            ' home "A" and away "B". Without a separator the whole text goes to
                            ' home and "???" to away. Any query failure sets the ID to -1.
                            stPopMatch = taListMatch.ScalarQueryIdAutTOstMatch50(loEventID)
                            loIdAutZapas = loEventID
                            shPos = InStr(stPopMatch, " V ", CompareMethod.Text)
                            If shPos = 0 Then
                                shPos = InStr(stPopMatch, " @ ")
                            End If
                            If shPos = 0 Then
                                stPopDom = stPopMatch
                                stPopHos = "???"
                            Else
                                stPopDom = Mid(stPopMatch, 1, shPos - 1)
                                stPopHos = Mid(stPopMatch, shPos + 3)
                            End If
                            stZkrDom5 = "???"
                            stZkrHos5 = "???"
                        Catch ex As Exception
                            loIdAutZapas = -1
                            stPopDom = "???"
                            stPopHos = "???"
                            stZkrDom5 = "???"
                            stZkrHos5 = "???"
                        End Try
                    Else
                        ' Hledani zapasu podle mustev a datumu 
                        shUrovShody = -1
                        ' The names are upper-cased through FceUCaseNahradDiakritOdd.
                        ' FceSpoStaSouZapasToIdAut then tries its steps with the codes of the last
                        ' type 0 line.
                        stTextDomUC = modSearchCom.FceUCaseNahradDiakritOdd(stTextDom)
                        stTextHosUC = modSearchCom.FceUCaseNahradDiakritOdd(stTextHos)
                        loIdAutZapas = FceSpoStaSouZapasToIdAut(stKodSpo3veta0, stKodSta3veta0, stKodSou5veta0, stKodWom3veta0, stTextDomUC, stTextHosUC, daDatCasVety1, daDatCasZapasu, stZkrDom5, stZkrHos5, stPopDom, stPopHos, stPopMatch, shUrovShody)
                    End If

                    ' A result of zero or less counts as not found. The "!!" info line starts with
                    ' "  |", so a later check skips it. Team abbreviations are added to the line
                    ' only when boVyvojProstr is set.
                    If loIdAutZapas <= 0 Then
                        stRadekInfo = "!! " & FceTextJA("Zápas") & " BetFair " & FceTextJA("Nenalezen").ToUpper & " - " & FceTextJA("Hledání").ToUpper & " " & FceTextJA("mužstev").ToUpper & ": " & FceTextJA("Domácí") & "(" & IIf(Not boVyvojProstr, "", stZkrDom5 & "=") & stPopDom & ") " & FceTextJA("Hosté") & "(" & IIf(Not boVyvojProstr, "", stZkrHos5 & "=") & stPopHos & ")"
                        stRadekInfo = "  |" & stRadekInfo
                    Else
                        boZAPAnenal = False
                        stRadekInfo = FceTextJA("Zápas") & " BetFair " & stPopMatch & IIf(Not boVyvojProstr, "", ": " & FceTextJA("Domácí") & "(" & stZkrDom5 & "=" & stPopDom & ") " & FceTextJA("Hosté") & "(" & stZkrHos5 & "=" & stPopHos & ")")
                        stRadekInfo = "    |" & stRadekInfo
                    End If
                End If
            End If

            ' ==================== VETA 2 - KURZY BOOKMAKERA ==================== 
            stKodBook4 = ""
            stChybyVety2 = ""
            stVeta2Nova = ""
            If stTypVety = "2" Then
                boNEZNbook = False

                ' The same dash rule applies to a single odds row, which then gets the "2:--"
                ' marker.
                stZacVety2 = Mid(stObsahVety, 1, 2)
                If stZacVety2 = "--" Or stZacVety2 = "- " Then
                    boIGNOradk = True
                    stZnSCSOUB = "2:--"
                    stObsahVety = "  " & Mid(stObsahVety, 3)
                ElseIf Mid(stObsahVety, 1, 1) = "-" Then
                    boIGNOradk = True
                    stZnSCSOUB = "2:--"
                    stObsahVety = "  " & Mid(stObsahVety, 2)
                Else
                    boIGNOradk = False
                End If

                stObsahVety = Replace(stObsahVety, "\;", stZastupStrednik)
                arCasti = stObsahVety.Split(";"c)
                shPocCasti = UBound(arCasti)

                arCasti(0) = Trim(Replace(arCasti(0), stZastupStrednik, ";"))
                ' Part 0 is the bookmaker. A 4-character name must appear between "|" marks in
                ' stHLEDseznZkr4_BookExch (any case) and is kept as its own code. Any other name
                ' is mapped by FceSaKaNazTo_SaKa4 and written back as "name{code}"; the braces
                ' make the code a comment when the file is checked again. An unknown name gets
                ' "{!!!}".
                stNazevBook = arCasti(0)
                stKodBook4 = ""
                If stNazevBook.Length = 4 Then
                    If InStr(stHLEDseznZkr4_BookExch, "|" & stNazevBook & "|", CompareMethod.Text) > 0 Then
                        stKodBook4 = stNazevBook
                        stVeta2Nova = stNazevBook
                    Else
                        stVeta2Nova = stNazevBook & "{!!!}"
                        boNEZNbook = True
                    End If
                Else
                    stKodBook4 = FceSaKaNazTo_SaKa4(stNazevBook, boSaKaNalez)
                    If boSaKaNalez Then
                        stVeta2Nova = stNazevBook & "{" & stKodBook4 & "}"
                    Else
                        stVeta2Nova = stNazevBook & "{!!!}"
                        boNEZNbook = True
                    End If
                End If

                ' Jednotlive kurzy TYP=KURZ 
                For shIndex = 1 To shPocCasti
                    ' Every part from 1 to the last is read as a TYPE=VALUE pair. Empty parts are
                    ' dropped from the rewritten line.
                    boNEZNtypKurzu = False
                    boNENUMkurz = False
                    boNESPRkurz = False
                    arCasti(shIndex) = Trim(Replace(arCasti(shIndex), stZastupStrednik, ";"))
                    If arCasti(shIndex) <> "" Then
                        shPos = InStr(arCasti(shIndex), "=")
                        ' Without "=" the whole part is taken as the type, and the empty value is
                        ' flagged as wrong.
                        If shPos = 0 Then
                            stTypKurzuText = Trim(arCasti(shIndex))
                            stKurzText = ""
                        Else
                            stTypKurzuText = Trim(Mid(arCasti(shIndex), 1, shPos - 1))
                            stKurzText = Trim(Mid(arCasti(shIndex), shPos + 1))
                        End If

                        shTypKurzu = FceTextToTypKur(stTypKurzuText)
                        If shTypKurzu <= 0 Then
                            boNEZNtypKurzu = True
                        End If

                        ' An empty value is wrong, and text that FceSingleTryParseOK rejects is
                        ' non-numeric. A value below 1.01 is wrong unless it is exactly 0.
                        ' Examples: "T=1.5" and "T=0" pass, "T=0.9" and "T=-2" are wrong, and
                        ' "T=x" is non-numeric.
                        If stKurzText = "" Then
                            boNESPRkurz = True
                        ElseIf Not FceSingleTryParseOK(stKurzText, siKURZ, 0) Then
                            boNENUMkurz = True
                        ElseIf siKURZ < 1.01 And Not siKURZ = 0 Then
                            boNESPRkurz = True
                        End If

                        stChyba = ""
                        If boNEZNtypKurzu Then
                            stChyba = ", " & FceTextJA("nezn.TYPkurzu")
                            ' Each error text is added only once per line, however many parts show
                            ' it.
                            If InStr(stChybyVety2, stChyba, CompareMethod.Text) = 0 Then
                                stChybyVety2 = stChybyVety2 & stChyba
                            End If
                        End If
                        If boNENUMkurz Then
                            stChyba = ", " & FceTextJA("nenum.KURZ")
                            If InStr(stChybyVety2, stChyba, CompareMethod.Text) = 0 Then
                                stChybyVety2 = stChybyVety2 & stChyba
                            End If
                        End If
                        If boNESPRkurz Then
                            stChyba = ", " & FceTextJA("nespr.KURZ")
                            If InStr(stChybyVety2, stChyba, CompareMethod.Text) = 0 Then
                                stChybyVety2 = stChybyVety2 & stChyba
                            End If
                        End If

                        ' stChyba holds the last error text set for this part, so it is empty only
                        ' when the part has none of the three errors. Only such parts of a known
                        ' bookmaker go to wcTabKurBo, and they keep their value without markers.
                        If Not boNEZNbook And stChyba = "" Then
                            stVeta2Nova = stVeta2Nova & "; " & Replace(stTypKurzuText, " ", "") & "=" & stKurzText
                            ' Zapis kurzu do WebColl kurzu bookmakeru 
                            wcTabKurBo.AddSR()
                            loRadKurBo = wcTabKurBo.CountSR() - 1
                            ' The columns are: 0 bookmaker code, 1 type number, 2 -1, 3 value, 4
                            ' empty, 5 match ID from the latest type 1 line, 8 "Y", 9 "N". Columns
                            ' 6 and 7 are keys with the type padded to three digits. Example: ABCD
                            ' with type 7 gives ABCD007 and 007ABCD.
                            wcTabKurBo(0, loRadKurBo) = stKodBook4
                            wcTabKurBo(1, loRadKurBo) = CStr(shTypKurzu)
                            wcTabKurBo(2, loRadKurBo) = CStr(-1)
                            wcTabKurBo(3, loRadKurBo) = CStr(siKURZ)
                            wcTabKurBo(4, loRadKurBo) = ""
                            wcTabKurBo(5, loRadKurBo) = CStr(loIdAutZapas)
                            wcTabKurBo(6, loRadKurBo) = stKodBook4 & Format(shTypKurzu, "000")
                            wcTabKurBo(7, loRadKurBo) = Format(shTypKurzu, "000") & stKodBook4
                            wcTabKurBo(8, loRadKurBo) = "Y"
                            wcTabKurBo(9, loRadKurBo) = "N"
                        Else
                            ' A failed part keeps its place in the line, with "{!!!}" after the
                            ' type or the value that failed.
                            stVeta2Nova = stVeta2Nova & "; " & Replace(stTypKurzuText, " ", "") & IIf(boNEZNtypKurzu, "{!!!}", "") & "=" & stKurzText & IIf(boNESPRkurz Or boNENUMkurz, "{!!!}", "")
                        End If
                    End If
                Next shIndex

                ' The bookmaker error is put first. The leading ", " is then cut and the list
                ' wrapped in braces. Example, with untranslated texts: ", nezn.BOOK, nenum.KURZ"
                ' becomes "{nezn.BOOK, nenum.KURZ}".
                If boNEZNbook Then
                    stChybyVety2 = ", " & FceTextJA("nezn.") & "BOOK" & stChybyVety2
                End If
                If stChybyVety2 <> "" Then
                    stChybyVety2 = "{" & Mid(stChybyVety2, 3) & "}"
                End If
                stObsahVety = stVeta2Nova
            End If

            ' ==================== TEXT CHYBY A ZAPIS RADKY ==================== 
            stTextChyby = ""
            ' The annotation follows a fixed priority: ignored competition, ignored match, ignored
            ' row, unprocessed competition, then the errors in order. Only the first that applies
            ' writes its text. Ignored and unprocessed lines bypass all error counters. Each
            ' ignore counter rises only on the line that carries the marker, while an unprocessed
            ' competition counts every one of its lines by type.
            If stTypVety <> "9" Then
                If boIGNOsout Then
                    If stTypVety = "0" Then
                        shIgnoSout = shIgnoSout + 1
                        stTextChyby = "{--- " & FceTextJA("Soutěž IGNOROVÁNA") & " ---}" & stChybyVety2
                    Else
                        stTextChyby = "  " & stChybyVety2 & "{--- " & FceTextJA("Soutěž IGNOROVÁNA") & " ---}"
                    End If
                ElseIf boIGNOzapa Then
                    If stTypVety = "1" Then
                        shIgnoZapa = shIgnoZapa + 1
                        stTextChyby = "{--- " & FceTextJA("Zápas IGNOROVÁN") & " ---}" & stChybyVety2
                    Else
                        stTextChyby = "  " & stChybyVety2 & "{--- " & FceTextJA("Zápas IGNOROVÁN") & " ---}"
                    End If
                ElseIf boIGNOradk Then
                    If stTypVety = "2" Then
                        shIgnoRadk = shIgnoRadk + 1
                        stTextChyby = "{--- " & FceTextJA("Řádek IGNOROVÁN") & " ---}" & stChybyVety2
                    End If
                ElseIf boNEZPRACsout Then
                    If stTypVety = "0" Then
                        shIgnoSout = shIgnoSout + 1
                    ElseIf stTypVety = "1" Then
                        shIgnoZapa = shIgnoZapa + 1
                    ElseIf stTypVety = "2" Then
                        shIgnoRadk = shIgnoRadk + 1
                    End If
                    stTextChyby = "{!!! " & FceTextJA("Nezpracovávaná soutěž") & " !!!}" & stChybyVety2
                Else
                    ' The type 2 error counter rises for any row with bookmaker or odds errors,
                    ' independently of the chain below.
                    If stChybyVety2 <> "" Then
                        shErr_ChybVet2 = shErr_ChybVet2 + 1
                    End If
                    If boNEZnTypVety Then
                        shErr_NeznTypVety = shErr_NeznTypVety + 1
                        stTextChyby = "{!!! " & FceTextJA("Neznámý typ věty") & " !!!}" & stChybyVety2
                    ElseIf boCHYBIVeta0 Then
                        If stTypVety = "2" Then
                            shErr_ChybiVeta0 = shErr_ChybiVeta0 + 1
                        End If
                        stTextChyby = "{!!! " & FceStr1charToUpZbPass(FceTextJA("chybí věta")) & " 0: !!!}" & stChybyVety2
                    ElseIf boNESPRspor0 Then
                        If stTypVety = "0" Then
                            shErr_NesprSport0 = shErr_NesprSport0 + 1
                        End If
                        stTextChyby = "{!!! " & FceStr1charToUpZbPass(FceTextJA("neznámý sport")) & " !!!}" & stChybyVety2
                    ElseIf boCHYBIVeta1 And Not stTypVety = "0" Then
                        If stTypVety = "2" Then
                            shErr_ChybiVeta1 = shErr_ChybiVeta1 + 1
                        End If
                        stTextChyby = "{!!! " & FceStr1charToUpZbPass(FceTextJA("chybí věta")) & " 1: !!!}" & stChybyVety2
                    ElseIf boNESPRdatUD And Not stTypVety = "0" Then
                        If stTypVety = "1" Then
                            shErr_NesprDatum = shErr_NesprDatum + 1
                        End If
                        stTextChyby = "{!!! " & FceStr1charToUpZbPass(FceTextJA("nesprávné Datum+Čas")) & " !!!}" & stChybyVety2
                    ElseIf Not stChybyVety2 = "" And stTypVety = "2" Then
                        stTextChyby = stChybyVety2
                    End If
                End If

                ' Row layout: column 0 is the type, column 5 the marker plus content, column 6 the
                ' same with the error text after the trimmed marker, and column 7 the info line.
                ' Columns 1 to 4 depend on the type: competition codes for type 0, team
                ' abbreviations and names for type 1, and errors, bookmaker code, rewritten line
                ' and match ID for type 2.
                wcTabImpKurzu.AddSR()
                loRadImpKur = wcTabImpKurzu.CountSR() - 1
                wcTabImpKurzu(0, loRadImpKur) = stTypVety & obDoplTypu
                wcTabImpKurzu(5, loRadImpKur) = stZnSCSOUB & stObsahVety
                If stTextChyby = "" Then
                    wcTabImpKurzu(6, loRadImpKur) = stZnSCSOUB & stObsahVety
                Else
                    wcTabImpKurzu(6, loRadImpKur) = Trim(stZnSCSOUB) & stTextChyby & " " & stObsahVety
                End If
                wcTabImpKurzu(7, loRadImpKur) = stRadekInfo
                Select Case stTypVety
                    Case "0"
                        wcTabImpKurzu(1, loRadImpKur) = stKodSpo3veta0
                        wcTabImpKurzu(2, loRadImpKur) = stKodSta3veta0
                        wcTabImpKurzu(3, loRadImpKur) = stKodSou5veta0
                        wcTabImpKurzu(4, loRadImpKur) = stKodWom3veta0
                    Case "1"
                        wcTabImpKurzu(1, loRadImpKur) = stZkrDom5
                        wcTabImpKurzu(2, loRadImpKur) = stZkrHos5
                        wcTabImpKurzu(3, loRadImpKur) = stPopDom
                        wcTabImpKurzu(4, loRadImpKur) = stPopHos
                    Case "2"
                        wcTabImpKurzu(1, loRadImpKur) = stChybyVety2
                        wcTabImpKurzu(2, loRadImpKur) = stKodBook4
                        wcTabImpKurzu(3, loRadImpKur) = stVeta2Nova
                        wcTabImpKurzu(4, loRadImpKur) = CStr(loIdAutZapas)
                End Select
            End If

            If loPosicImpoKurz <= 0 Then
                Exit Do
            End If
        Loop

        ' Sestaveni noveho (zkontrolovaneho) obsahu souboru 
        stOBSAH_IMPkurzu = ""
        ' The checked text puts each non-empty info line above its row. Separator rows become
        ' blank lines.
        For loRadImpKur = 0 To wcTabImpKurzu.CountSR() - 1
            If wcTabImpKurzu(7, loRadImpKur) <> "" Then
                stOBSAH_IMPkurzu = stOBSAH_IMPkurzu & wcTabImpKurzu(7, loRadImpKur) & vbCrLf
            End If
            stOBSAH_IMPkurzu = stOBSAH_IMPkurzu & wcTabImpKurzu(6, loRadImpKur) & vbCrLf
        Next loRadImpKur

        ' Pocty chyb 
        If shIgnoSout = 0 Then
            ' A zero count hides its description and leaves the count label empty.
            labPopChyb0.Text = ""
        Else
            labPocChyb0.Text = CStr(shIgnoSout)
        End If
        If shIgnoZapa = 0 Then
            labPopChyb1.Text = ""
        Else
            labPocChyb1.Text = CStr(shIgnoZapa)
        End If
        If shIgnoRadk = 0 Then
            labPopChyb2.Text = ""
        Else
            labPocChyb2.Text = CStr(shIgnoRadk)
        End If
        If shErr_NeznTypVety = 0 Then
            labPopChyb4.Text = ""
        Else
            labPocChyb4.Text = CStr(shErr_NeznTypVety)
        End If
        If shErr_ChybiVeta0 = 0 Then
            labPopChyb5.Text = ""
        Else
            labPocChyb5.Text = CStr(shErr_ChybiVeta0)
        End If
        If shErr_NesprSport0 = 0 Then
            labPopChyb6.Text = ""
        Else
            labPocChyb6.Text = CStr(shErr_NesprSport0)
        End If
        If shErr_ChybiVeta1 = 0 Then
            labPopChyb7.Text = ""
        Else
            labPocChyb7.Text = CStr(shErr_ChybiVeta1)
        End If
        If shErr_NesprDatum = 0 Then
            labPopChyb8.Text = ""
        Else
            labPocChyb8.Text = CStr(shErr_NesprDatum)
        End If
        If shErr_ChybVet2 = 0 Then
            labPopChyb9.Text = ""
        Else
            labPocChyb9.Text = CStr(shErr_ChybVet2)
        End If
        ' Label 3 shows the no-error message only when every counter is zero.
        If shIgnoSout = 0 And shIgnoZapa = 0 And shIgnoRadk = 0 AndAlso _
           (shErr_NeznTypVety = 0 And shErr_ChybiVeta0 = 0 And shErr_NesprSport0 = 0 And shErr_ChybiVeta1 = 0 And shErr_NesprDatum = 0 And shErr_ChybVet2 = 0) Then
            labPopChyb3.Text = FceTextJA("NEZJIŠTENY ŽÁDNÉ CHYBY") & " !!!"
        End If

        ' Zapis zkontrolovaneho souboru *.IM_ 
        stFILEdir = System.IO.Path.GetDirectoryName(stSPEC_IMPkurzu)
        ' The output keeps the folder and name and takes the .IM_ extension, so x.IMP gives x.IM_.
        ' Both path boxes receive it; through TextChanged this disables import and clears the
        ' stored time, which is set again below.
        stFILEnam = System.IO.Path.GetFileNameWithoutExtension(stSPEC_IMPkurzu)
        stFILEext = System.IO.Path.GetExtension(stSPEC_IMPkurzu)
        stNewFILEext = ".IM_"
        stNewFileSpec = System.IO.Path.Combine(stFILEdir, stFILEnam & stNewFILEext.ToUpper)
        txtVstupIMPkurzu.Text = stNewFileSpec
        txtVstupIM_kurzu.Text = stNewFileSpec

        ' Checking a .IM_ again overwrites it in place. Checking a .IMP writes the .IM_ first and
        ' deletes the .IMP only after a successful write.
        If stNewFileSpec.ToUpper = stSPEC_IMPkurzu.ToUpper Then
            boDelOK = True
            boZapisOK = FceStrToFile(stNewFileSpec, stOBSAH_IMPkurzu)
            If boZapisOK Then
                stSPEC_IMPkurzu = stNewFileSpec
            End If
        Else
            boDelOK = True
            boZapisOK = FceStrToFile(stNewFileSpec, stOBSAH_IMPkurzu)
            If boZapisOK Then
                Try
                    System.IO.File.Delete(stSPEC_IMPkurzu)
                Catch ex As Exception
                    boDelOK = False
                End Try
                stSPEC_IMPkurzu = stNewFileSpec
            End If
        End If

        If boZapisOK Then
            ' This write time is the value FceEditaceOdPoslKontroly compares against, both after
            ' an edit and before an import.
            daDatCasPrepisu_BACK = System.IO.File.GetLastWriteTime(stNewFileSpec)
        End If

        If boDelOK And boZapisOK Then
            MsgBox(FceTextJA("ÚSPĚŠNÝ ZÁPIS / PŘEPIS") & " " & FceTextJA("souboru pro IMPORT KURZŮ") & " ..." & vbCrLf & _
                   "( " & stNewFileSpec & " )", _
                   MsgBoxStyle.Information)
        Else
            If Not boDelOK Then
                MsgBox(FceTextJA("NEúspěšný výmaz").ToUpper & " " & FceTextJA("souboru pro IMPORT KURZŮ") & " ..." & vbCrLf & _
                       "( " & stSPEC_IMPkurzu & " )", _
                       MsgBoxStyle.Critical)
            End If
            If Not boZapisOK Then
                MsgBox(FceTextJA("NEúspěšný zápis").ToUpper & " " & FceTextJA("souboru pro IMPORT KURZŮ") & " - " & FceTextJA("Po kontrole").ToUpper & " ..." & vbCrLf & _
                       "( " & stNewFileSpec & " )", _
                       MsgBoxStyle.Critical)
            Else
                MsgBox(FceTextJA("Úspěšný zápis").ToUpper & " " & FceTextJA("souboru pro IMPORT KURZŮ") & " - " & FceTextJA("Po kontrole").ToUpper & " ..." & vbCrLf & _
                       "( " & stNewFileSpec & " )", _
                       MsgBoxStyle.Information)
            End If
        End If

        ProgressBar1.Visible = False

    End Sub

    ''' <summary>
    ''' Relies on Visual Basic's implicit conversion from string to Date, which follows the current
    ''' culture. Any exception gives False and leaves the ByRef date unchanged. Empty text is
    ''' refused without trying.
    ''' </summary>
    Private Function FceIsDatCas(ByVal stUDAJ As String, _
                                 ByRef daDAT_CAS As DateTime _
                                 ) As Boolean

        ' Vstupní stav - některý z chybových nastal 
        Dim boReturn As Boolean
        boReturn = False
        If stUDAJ <> "" Then
            Try
                daDAT_CAS = stUDAJ
                boReturn = True
            Catch ex As Exception
            End Try
        End If
        FceIsDatCas = boReturn

    End Function
    ' ================ FUNCE ================  => Boolean - Pokud je event  
    ' --- ====================================== - True: eventID 
    ' --- ====================================== - False: není eventID 
    Private Function FceIsEventID(ByVal stUDAJ As String, _
                                  ByRef loEventIDbefa As Int64 _
                                  ) As Boolean

        ' Vstupní stav - některý z chybových nastal 
        Dim boReturn As Boolean

        ' Only a whole number above zero counts as an event ID; "0" or "-5" give False.
        boReturn = False
        If stUDAJ <> "" Then
            If FceLongTryParseOK(stUDAJ, loEventIDbefa, 0) Then
                boReturn = (loEventIDbefa > 0)
            End If
        End If
        FceIsEventID = boReturn

    End Function

    Private Sub butTest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butTest.Click

        Dim dum As Byte

        Dim texta As Date
        Dim daMinCas As Date
        Dim daMaxCas As Date

        Dim loIdAutSouhlas As Int64

        Dim stKOD_Sta3 As String
        Dim stKOD_Sou5 As String

        Try
            texta = "22.07.2011 17:59"
        Catch ex As Exception
            System.Diagnostics.Debugger.Break()
        End Try

        dum = 2

        ' Inicializace lokalich promennych 
        loIdAutSouhlas = -1

        stKOD_Sou5 = "PRSpa"
        stKOD_Sta3 = "PRSla"

        ' rozmezi od stred + - 0,5 dne 
        daMinCas = texta + tsTimeSpanMin0_5dne
        daMaxCas = texta + tsTimeSpanPlu0_5dne

        Select Case dum

            Case 1
                ' 1 typ - Shoda vsech 
                loIdAutSouhlas = taListMatch.ScalarQueryB1_7idAut("FOO", daMinCas, daMaxCas, "M", stKOD_Sou5, stKOD_Sta3, "1.L", "CZE")

            Case 2
                ' rozmezi od stred + - 1 hod 
                daMinCas = texta + tsTimeSpanMin1_1hod
                daMaxCas = texta + tsTimeSpanPlu1_1hod
                loIdAutSouhlas = taListMatch.ScalarQueryA2idAut("FOO", daMinCas, daMaxCas, "M", "1.L", "CZE", stKOD_Sou5, stKOD_Sta3)

            Case 3

                If stKOD_Sta3 <> "" Then
                    daMinCas = texta + tsTimeSpanMin1_1hod
                    daMaxCas = texta + tsTimeSpanPlu1_1hod
                    loIdAutSouhlas = taListMatch.ScalarQueryB3_4idAut("FOO", daMinCas, daMaxCas, "M", stKOD_Sou5, "%", "1.L", "CZE")
                Else
                    ' 2 typ - L 5 6 7 vynech 
                End If


            Case 4


                If stKOD_Sou5 <> "" Then
                    daMinCas = texta + tsTimeSpanMin1_1hod
                    daMaxCas = texta + tsTimeSpanPlu1_1hod
                    loIdAutSouhlas = taListMatch.ScalarQueryB3_4idAut("FOO", daMinCas, daMaxCas, "M", "%", stKOD_Sta3, "1.L", "CZE")
                Else
                    ' 2 typ - L 5 6 7 vynech 
                End If


            Case 5

                ' 6 typ - HOSt 
                loIdAutSouhlas = taListMatch.ScalarQueryB1_7idAut("FOO", daMinCas, daMaxCas, "M", stKOD_Sou5, stKOD_Sta3, "%", "CZE")

            Case 6

                ' 7 typ - HOSt 
                loIdAutSouhlas = taListMatch.ScalarQueryB1_7idAut("FOO", daMinCas, daMaxCas, "%", stKOD_Sou5, stKOD_Sta3, "1.L", "CZE")

            Case 7

                ' 8 typ - Naboj = HOSt 
                loIdAutSouhlas = taListMatch.ScalarQueryB1_7idAut("FOO", daMinCas, daMaxCas, "M", stKOD_Sou5, stKOD_Sta3, "1.L", "%")

            Case 8
                ' 8 typ - SportWoman 
                loIdAutSouhlas = taListMatch.ScalarQueryC8_10idAut("FOO", daMinCas, daMaxCas, "M", stKOD_Sou5, stKOD_Sta3)

            Case 9

                ' rozmezi od stred + - 1 den 
                daMinCas = texta + tsTimeSpanMin1_03dne
                daMaxCas = texta + tsTimeSpanPlu1_03dne

                ' 9 typ - den pred a po 
                loIdAutSouhlas = taListMatch.ScalarQueryC8_10idAut("FOO", daMinCas, daMaxCas, "M", stKOD_Sou5, stKOD_Sta3)


            Case 10

                ' 10 typ - vsechno pres CAS 
                daMinCas = Date.MinValue
                daMaxCas = Date.MaxValue
                loIdAutSouhlas = taListMatch.ScalarQueryC8_10idAut("FOO", daMinCas, daMaxCas, "M", stKOD_Sou5, stKOD_Sta3)

        End Select

        System.Diagnostics.Debugger.Break()

    End Sub

    ' Fce pro nalezení IDAUT zapasu vypočteného z info o zapase 
    Public Function FceSpoStaSouZapasToIdAut(ByVal stKOD_Spo3 As String, ByVal stKOD_Sta3 As String, ByVal stKOD_Sou5 As String, ByVal stKOD_Wom3 As String, _
                                             ByVal stU_PopDOM As String, ByVal stU_PopHOS As String, ByVal daDAT_CASin As DateTime, _
                                             ByRef daDATcas_BACK As DateTime, _
                                             ByRef stZkrDom5_BACK As String, ByRef stZkrHos5_BACK As String, _
                                             ByRef stPopDom_40BACK As String, ByRef stPopHos_40BACK As String, _
                                             ByRef stPopMatch_BACK As String, _
                                             ByRef shUROVshody_Back As Int16 _
                                             ) As Int64

        Dim boSpo3isHokey As Boolean

        Dim daMinCas As DateTime
        Dim daMaxCas As DateTime

        Dim shStep As Int16

        Dim stKOD_Wom_P As String
        Dim stKOD_Sta_P As String
        Dim stKOD_Sou_P As String

        Dim stU_KurzTYP As String
        Dim stU_KurzKOD As String

        ' Navratova hodnota 
        Dim loIdAutZapas As Int64?

        ' Searches for the match in up to ten steps, each looser than the one before, and stops at
        ' the first positive ID. shUROVshody_Back gets the step number, or 99 when every step
        ' fails. Empty codes first get fixed defaults, so the queries never receive an empty
        ' woman, state or league code.
        If stKOD_Wom3 = "" Then
            stKOD_Wom3 = "M"
        End If

        If stKOD_Sta3 = "" Then
            stKOD_Sta3 = "WOR"
        End If

        If stKOD_Sou5 = "" Then
            stKOD_Sou5 = "1.L"
        End If

        stU_KurzKOD = ""
        stU_KurzTYP = ""

        boSpo3isHokey = stKOD_Spo3 = "HOC"

        ' Team names become 5-character abbreviations through FceSpoStaSouTeamTo_Zkr5, in the
        ' context of the competition. An empty name leaves the abbreviation and description empty.
        If stU_PopDOM = "" Then
            ' Nemam urceni DOMaciho tymu 
            stZkrDom5_BACK = ""
            stPopDom_40BACK = ""
        Else
            ' mam zadan DOMaci tym 
            ' Kod sportu, statu a leagu pro zjisteni spravne zkratky
            stKOD_Sta_P = stKOD_Sta3
            stKOD_Sou_P = stKOD_Sou5
            stKOD_Wom_P = stKOD_Wom3
            stZkrDom5_BACK = FceSpoStaSouTeamTo_Zkr5(boSpo3isHokey, stKOD_Sta_P, stKOD_Sou_P, stKOD_Wom_P, stU_PopDOM, stPopDom_40BACK, stU_KurzTYP)
        End If

        If stU_PopHOS = "" Then
            ' Nemam urceni HOSTujiciho tymu 
            stZkrHos5_BACK = ""
            stPopHos_40BACK = ""
        Else
            ' mam zadan HOSTujici tym 
            ' Kod sportu, statu a leagu pro zjisteni spravne zkratky
            stKOD_Sta_P = stKOD_Sta3
            stKOD_Sou_P = stKOD_Sou5
            stKOD_Wom_P = stKOD_Wom3
            stZkrHos5_BACK = FceSpoStaSouTeamTo_Zkr5(boSpo3isHokey, stKOD_Sta_P, stKOD_Sou_P, stKOD_Wom_P, stU_PopHOS, stPopHos_40BACK, stU_KurzTYP)
        End If

        ' *** Pozor maji masku s % kvuli [like] 
        stKOD_Sou_P = stKOD_Sou5 & "%"
        ' The trailing "%" lets the league and woman codes match as prefixes in the LIKE queries,
        ' so "M" becomes "M%". The state code stays exact until step 7 replaces it with "%".
        stKOD_Wom_P = stKOD_Wom3 & "%"

        shStep = 1

        ' Step 1 uses the 0_5dne window. Step 2 narrows it to the 1_1hod window, which steps 3 to
        ' 8 keep. Step 9 widens it to 1_03dne, and step 10 drops the time limit.
        daMinCas = daDAT_CASin + tsTimeSpanMin0_5dne
        daMaxCas = daDAT_CASin + tsTimeSpanPlu0_5dne

        Do

            Select Case shStep

                Case 1

                    ' 1 typ - Shoda vsech 
                    loIdAutZapas = taListMatch.ScalarQueryB1_7idAut(stKOD_Spo3, daMinCas, daMaxCas, stKOD_Wom_P, stZkrDom5_BACK, stZkrHos5_BACK, stKOD_Sou_P, stKOD_Sta3)

                Case 2

                    daMinCas = daDAT_CASin + tsTimeSpanMin1_1hod
                    daMaxCas = daDAT_CASin + tsTimeSpanPlu1_1hod

                    ' 11 typ - Shoda vsech - domaci a hoste prohozeni 
                    loIdAutZapas = taListMatch.ScalarQueryA2idAut(stKOD_Spo3, daMinCas, daMaxCas, stKOD_Wom_P, stKOD_Sou_P, stKOD_Sta3, stZkrDom5_BACK, stZkrHos5_BACK)


                Case 3

                    ' Step 3 runs only with an away abbreviation and then accepts any away team.
                    ' Step 4 needs a home abbreviation and accepts any home team. A skipped step
                    ' leaves the previous non-positive result, so the loop simply moves on.
                    If stZkrHos5_BACK <> "" Then
                        daMinCas = daDAT_CASin + tsTimeSpanMin1_1hod
                        daMaxCas = daDAT_CASin + tsTimeSpanPlu1_1hod
                        loIdAutZapas = taListMatch.ScalarQueryB3_4idAut(stKOD_Spo3, daMinCas, daMaxCas, stKOD_Wom_P, stZkrDom5_BACK, "%", stKOD_Sou_P, stKOD_Sta3)
                    Else
                    End If

                Case 4

                    If stZkrDom5_BACK <> "" Then
                        daMinCas = daDAT_CASin + tsTimeSpanMin1_1hod
                        daMaxCas = daDAT_CASin + tsTimeSpanPlu1_1hod
                        loIdAutZapas = taListMatch.ScalarQueryB3_4idAut(stKOD_Spo3, daMinCas, daMaxCas, stKOD_Wom_P, "%", stZkrHos5_BACK, stKOD_Sou_P, stKOD_Sta3)
                    Else
                    End If

                ' Steps 5 to 7 each relax one code to "%" while keeping both teams: first the
                ' league, then the woman code, then the state.
                Case 5

                    ' 6 typ - HOSt 
                    loIdAutZapas = taListMatch.ScalarQueryB1_7idAut(stKOD_Spo3, daMinCas, daMaxCas, stKOD_Wom_P, stZkrDom5_BACK, stZkrHos5_BACK, "%", stKOD_Sta3)

                Case 6

                    ' 7 typ - HOSt 
                    loIdAutZapas = taListMatch.ScalarQueryB1_7idAut(stKOD_Spo3, daMinCas, daMaxCas, "%", stZkrDom5_BACK, stZkrHos5_BACK, stKOD_Sou_P, stKOD_Sta3)

                Case 7

                    ' 8 typ - Naboj = WOMan 
                    loIdAutZapas = taListMatch.ScalarQueryB1_7idAut(stKOD_Spo3, daMinCas, daMaxCas, stKOD_Wom_P, stZkrDom5_BACK, stZkrHos5_BACK, stKOD_Sou_P, "%")

                ' Steps 8 to 10 ignore league and state and match only sport, woman code and
                ' teams. They search first within the current window, then within the 1_03dne
                ' window, then at any time.
                Case 8

                    ' 9 typ - jen sport, pohlavi a muzstva 
                    loIdAutZapas = taListMatch.ScalarQueryC8_10idAut(stKOD_Spo3, daMinCas, daMaxCas, stKOD_Wom_P, stZkrDom5_BACK, stZkrHos5_BACK)

                Case 9

                    daMinCas = daDAT_CASin + tsTimeSpanMin1_03dne
                    daMaxCas = daDAT_CASin + tsTimeSpanPlu1_03dne

                    ' 9 typ - den pred a po 
                    loIdAutZapas = taListMatch.ScalarQueryC8_10idAut(stKOD_Spo3, daMinCas, daMaxCas, stKOD_Wom_P, stZkrDom5_BACK, stZkrHos5_BACK)


                Case 10
                    ' 10 typ - vsechno pres CAS 
                    daMinCas = Date.MinValue
                    daMaxCas = Date.MaxValue
                    loIdAutZapas = taListMatch.ScalarQueryC8_10idAut(stKOD_Spo3, daMinCas, daMaxCas, stKOD_Wom_P, stZkrDom5_BACK, stZkrHos5_BACK)

            End Select

            ' The first positive ID wins. Example: a match found at step 6 returns its ID with
            ' shUROVshody_Back = 6.
            If loIdAutZapas > 0 Then
                Exit Do
            End If

            ' When step 10 also fails, the non-positive result is returned, the description is
            ' cleared and the input time is handed back as the match time.
            If shStep >= 10 Then
                ' Konec hledani, nenalezeno 
                shUROVshody_Back = 99
                stPopMatch_BACK = ""
                daDATcas_BACK = daDAT_CASin

                FceSpoStaSouZapasToIdAut = If(loIdAutZapas, 0)
                Exit Function
            Else
                shStep = shStep + 1
            End If


        Loop While True

        ' Nalezeno 
        shUROVshody_Back = shStep
        ' For a found match, the description and the time stored with it come from the database,
        ' not from the file line.
        stPopMatch_BACK = taListMatch.ScalarQueryIdAutTOstMatch50(loIdAutZapas)
        daDATcas_BACK = taListMatch.ScalarQueryIdAutTOdaDateTimeUser(loIdAutZapas)

        FceSpoStaSouZapasToIdAut = loIdAutZapas

    End Function

End Class
