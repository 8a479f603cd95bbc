Imports System.Data.DataRelation
Imports System.Data.SqlClient
Imports System.Windows.Forms.CheckState

Imports System.Windows.Forms.SendKeys
Imports System.Drawing.Size
Imports System.Drawing.Brushes
Imports System.Drawing.Font
Imports System.Drawing.Color

Imports VB = Microsoft.VisualBasic
Imports File = System.IO.File
Imports System.IO
Imports System.Data.SQLite

Partial Public Class frmMDIparent
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Implements the main MDI window's menu behaviour. SubSetMenuJaz builds every menu caption
    ''' from Czech phrase keys passed through FceTextJA, and it disables professional-only items
    ''' when boProfi is False. Most click handlers first require frmLogin.FceLoginOK, then set
    ''' fields on a shared form instance (frmZalteVikDown, frmZalteVikDownSuBe, frmAktuSoftware)
    ''' before showing it, so each handler assigns every field it relies on. Value-bet windows for
    ''' one bookmaker can be open up to five at once: the default instance plus four kept in
    ''' arFrmMDIvyhSazky1Book, chosen by the first form name not already among the open MDI
    ''' children. The match-specific sure-bet path first refreshes listMatch counts, then opens the
    ''' match list.
    ''' </summary>
    Public Sub SubSetMenuJaz()


        With Me

            ' Every call overwrites every caption, so calling it again after the language changes
            ' refreshes the whole menu.
            .MenuNastaveni.Text = FceTextJA("Nastavení")
            .MenuAktualniKurzy.Text = FceTextJA("Aktuální kurzy")
            .MenuVyhodneSazky.Text = FceTextJA("Výhodné sázky")
            .MenuJisteSazky.Text = FceTextJA("Jisté sázky")

            .MenuNastroje.Text = FceTextJA("Nástroje")
            .MenuSlovnik.Text = FceTextJA("Slovník")

            .MenuCurr.Text = FceTextJA("Měny - směnné kurzy")
            .MenuBook.Text = FceTextJA("Sázkové kanceláře")
            .MenuExch.Text = FceTextJA("Sázkařské burzy")
            .MenuStaty.Text = FceTextJA("Státy")

            ' The region codes stay as literal text and only the region name after the dash is
            ' translated, e.g. "EUR - " followed by the translated continent word.
            .MenuStatyAFR.Text = "AFR - " & FceTextJA("Afrika")
            .MenuStatyAME.Text = "AME - " & FceTextJA("Amerika")
            .MenuStatyASI.Text = "ASI - " & FceTextJA("Asie")
            .MenuStatyEUR.Text = "EUR - " & FceTextJA("Evropa")

            ' Two separately translated words joined by a comma and a space.
            .MenuSoutTeam.Text = FceTextJA("Soutěže") & ", " & FceTextJA("Mužstva")
            .MenuSoutTeamFOO.Text = "FOO - " & FceTextJA("Fotbal")
            .MenuSoutTeamHOC.Text = "HOC - " & FceTextJA("Hokej")

            .MenuCasovaZona.Text = FceTextJA("Časová zóna")
            .MenuLetniCas.Text = FceTextJA("LETNÍ ČAS (+1 hod)")

            ' The source name after the colon is literal text; only "Zdroj kurzů" goes through
            ' FceTextJA.
            .MenuSourceZalteVikSLOW.Text = FceTextJA("Zdroj kurzů") & " : ZalteVik.com SLOW"
            ' This item is hidden on every call, but its caption is still kept current.
            .MenuSourceZalteVikSLOW.Visible = False  ' do budoucna nevyužijeme pro ZalteVik, slow varianta již není ....
            .MenuSourceZalteVikTURBO.Text = FceTextJA("Zdroj kurzů") & " : ZalteVik.com"
            .MenuSourceSportsPunter.Text = FceTextJA("Zdroj kurzů") & " : SportsPunter.com"
            .MenuAktualizaceSoftware1.Text = FceTextJA("Aktualizace Software")
            .MenuExit.Text = FceTextJA("Konec")

            .MenuSeznamZapasu.Text = FceTextJA("Seznam") & " " & FceTextJA("zápasů")

            .MenuDownloadKurzuProSoutez.Text = FceTextJA("Download") & " " & FceTextJA("kurzů") & " - " & FceTextJA("pro") & " " & FceTextJA("Soutěž")
            ' Hidden here, so this competition download is never reachable from the menu through
            ' this method.
            .MenuDownloadKurzuProSoutez.Visible = False
            ' When boProfi is False, IIf appends a translated "(jen PROFI)" suffix and the next
            ' lines disable the item; when True it appends an empty string. IIf evaluates both
            ' branches, which is harmless because each only builds text.
            .MenuDownloadKurzuProPristiZapasy.Text = FceTextJA("Download") & " " & FceTextJA("kurzů") & " - " & FceTextJA("pro") & " " & FceTextJA("Příští zápasy") & IIf(boProfi = True, "", " (" & FceTextJA("jen") & " PROFI)")
            .MenuDownloadKurzuProPristiZapasy.Visible = False
            .MenuDownloadKurzuProPristiZapasy.Enabled = boProfi

            .MenuKurzyProZapasy.Text = FceTextJA("Kurzy") & " " & FceTextJA("pro zápasy")  ' MDI + Jazyk

            .MenuImportKurzu.Text = FceTextJA("Import") & " " & FceTextJA("kurzů")

            .MenuVyhodneSazkyPro_1BOOKproSoutez.Text = FceTextJA("Výhodné sázky") & " " & FceTextJA("sázkových kanceláří") & " - " & FceTextJA("pro") & " " & FceTextJA("Soutěž")
            .MenuVyhodneSazkyPro_1BOOKproPristiZapasy.Text = FceTextJA("Výhodné sázky") & " " & FceTextJA("sázkových kanceláří") & " - " & FceTextJA("pro") & " " & FceTextJA("Příští zápasy") & IIf(boProfi = True, "", " (" & FceTextJA("jen") & " PROFI)")
            .MenuVyhodneSazkyPro_1BOOKproPristiZapasy.Enabled = boProfi
            .MenuVyhodneSazkyObecne.Text = FceTextJA("Výhodné sázky") & " - " & FceTextJA("obecné")
            .MenuVyhodneSazkyProZapas.Text = FceTextJA("Výhodné sázky") & " - " & FceTextJA("pro") & " " & FceTextJA("Zápas")   ' MDI + Jazyk

            .MenuJenDownSuBeProSoutez.Text = FceTextJA("Download") & " " & FceTextJA("kurzů") & " - " & FceTextJA("pro") & " " & FceTextJA("Soutěž")
            ' The same boProfi rule applies to every "next matches" entry: a suffix when not
            ' professional, plus Enabled tied to boProfi.
            .MenuJenDownSuBeProPristiZapasy.Text = FceTextJA("Download") & " " & FceTextJA("kurzů") & " - " & FceTextJA("pro") & " " & FceTextJA("Příští zápasy") & IIf(boProfi = True, "", " (" & FceTextJA("jen") & " PROFI)")
            .MenuJenDownSuBeProPristiZapasy.Enabled = boProfi

            .MenuDownloadJisteSazkyProSoutez.Text = FceTextJA("Download") & " + " & FceTextJA("Jisté sázky") & " " & FceTextJA("pro") & " " & FceTextJA("Soutěž")
            .MenuDownloadJisteSazkyProPristiZapasy.Text = FceTextJA("Download") & " + " & FceTextJA("Jisté sázky") & " " & FceTextJA("pro") & " " & FceTextJA("Příští zápasy") & IIf(boProfi = True, "", " (" & FceTextJA("jen") & " PROFI)")
            .MenuDownloadJisteSazkyProPristiZapasy.Enabled = boProfi
            .MenuDownloadJisteSazkyProZapas.Text = FceTextJA("Download") & " + " & FceTextJA("Jisté sázky") & " " & FceTextJA("pro") & " " & FceTextJA("Zápas")  ' MDI + Jazyk
            ' The match-specific entry is enabled regardless of boProfi, unlike its next-matches
            ' neighbour.
            .MenuDownloadJisteSazkyProZapas.Enabled = True

            .MenuVypocetJisteSazkyProSoutez.Text = FceTextJA("Jisté sázky") & " - " & FceTextJA("Výpočet") & " " & FceTextJA("pro") & " " & FceTextJA("Soutěž")
            .MenuVypocetJisteSazkyProPristiZapasy.Text = FceTextJA("Jisté sázky") & " - " & FceTextJA("Výpočet") & " " & FceTextJA("pro") & " " & FceTextJA("Příští zápasy") & IIf(boProfi = True, "", " (" & FceTextJA("jen") & " PROFI)")
            .MenuVypocetJisteSazkyProPristiZapasy.Enabled = boProfi
            .MenuVypocetJisteSazkyProZapas.Text = FceTextJA("Jisté sázky") & " - " & FceTextJA("Výpočet") & " " & FceTextJA("pro") & " " & FceTextJA("Zápas")  ' MDI + Jazyk

            .MenuJisteSazkyObecne.Text = FceTextJA("Jisté sázky") & " - " & FceTextJA("obecné")

            .MenuEvidenceJistychSazek.Text = FceTextJA("Evidence Jistých sázek")   ' MDI + Jazyk
            .MenuEvidenceJistychSazek_1BOOK.Text = FceTextJA("Evidence Jistých sázek") & " - " & FceTextJA("pro 1 sázkovou kancelář")   ' MDI + Jazyk

            .MenuEviSazek.Text = FceTextJA("Evidence sázek")  ' MDI + Jazyk
            .MenuEviKombinaciSazek.Text = FceTextJA("Evidence kombinací sázek")  ' MDI + Jazyk
            .MenuEviJistychSazek.Text = FceTextJA("Evidence Jistých sázek")  ' MDI + Jazyk
            .MenuEviJistychSazek_1BOOK.Text = FceTextJA("Evidence Jistých sázek") & " - " & FceTextJA("pro 1 sázkovou kancelář")  ' MDI + Jazyk
            .MenuKoefNavrat.Text = FceTextJA("Koeficient návratnosti")  ' MDI + Jazyk

            .MenuPrepKurzuSazkBurz.Text = FceTextJA("Přepočty kurzů") & " - " & FceTextJA("Sázkařské burzy")   ' MDI + Jazyk
            .MenuPrepKurzuRuznForm.Text = FceTextJA("Přepočty kurzů") & " - " & FceTextJA("různé Formáty")   ' MDI + Jazyk

            .MenuAsiaHand.Text = FceTextJA("Asijské handicapy")
            .MenuSystSazky.Text = FceTextJA("Systémové sázky")
            .MenuViceCest.Text = FceTextJA("Vícecestné sázky")

            ' The product name is appended untranslated.
            .Menu_Oprogramu.Text = FceTextJA("O programu") & " ZalteVik"
            .Menu_Ouzivateli.Text = FceTextJA("O uživateli")

            ' The "XML-" prefix is literal; only the words are translated.
            .MenuInternetSportsPunter_XMLFeed.Text = "XML-" & FceTextJA("Kurzy") & " (" & FceTextJA("předplatné") & ")"
            .MenuInternetSportsPunter_SureBets.Text = FceTextJA("Jisté sázky") & " - " & FceTextJA("servis")

            .MenuAktualizaceSoftware2.Text = FceTextJA("Aktualizace Software")

        End With

    End Sub

    ''' <summary>
    ''' Both update menu items run the same routine with the same argument, so they behave
    ''' identically.
    ''' </summary>
    Private Sub MenuAktualizaceSoftware1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuAktualizaceSoftware1.Click
        Call SubAktualizaceSoftware(False)
    End Sub

    Private Sub MenuAktualizaceSoftware2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuAktualizaceSoftware2.Click
        Call SubAktualizaceSoftware(False)
    End Sub

    ''' <summary>
    ''' The flag is copied into frmAktuSoftware; both shown callers pass False.
    ''' </summary>
    Private Sub SubAktualizaceSoftware(ByVal boWcTabInd_EXISTS As Boolean)
        With frmAktuSoftware
            ' Forced to False before every show, so the update form always starts with this flag
            ' cleared.
            .boJalmeVoFAIR_ASW = False
            .boWcTabIndExists_ASW = boWcTabInd_EXISTS
            ' Modal; control returns here only after the update window closes.
            .ShowDialog()
        End With
    End Sub


    ''' <summary>
    ''' Recalculates listMatch.loPocOddsBookOrExch with one of two table-adapter queries, chosen by
    ''' which odds source is active.
    ''' </summary>
    Private Sub SubSetListMatch_loPocOddsBookExch()

        ' Any failure of either update is caught, so callers carry on without knowing whether the
        ' update ran.
        Try

            ' přenesení listMatch.loPocOddsBookOrExch z ODD1 do ODD0
            '   provádíme cíleně v celé tomto procesu i později, jelikož do ODD0 ... nám jdou i nové zápasy a položky od bookers, které bychom přes connections neznali
            '   lze udělat jen od verze 1.0.4.85, tj. pro nějaké ODD1 vyplněný formát, nikoliv IS NULL
            '   pro starší data, kdy bylo .loPocOddsBookOrExch IS NULL  a .loPocOddsBookOrExch nastaveno přes connections, musíme updatovat query trochu odlišně

            ' nastaveno jen pro verzi 1.1.1.01 a vyšší

            ' rozlišení SLOW verze / TURBO verze - update .loPocOddsBookOrExch dělána různě

            If frmZalteVikDown.enKurzyDowSlowTurboAkt <> frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW Then

                ' Taken for every download source value except enKurzyDow_ZalteVikSLOW.
                Call modDatabase.taListMatch.UpdateQuerySet_loPocOddsBookOrExchEQ_111()

            Else

                ' Taken only when the active source is enKurzyDow_ZalteVikSLOW.
                Call modDatabase.taListMatch.UpdateQuerySet_loPocOddsBookOrExch()

            End If

        Catch ex As Exception

            ' In the development environment Stop breaks into the debugger; otherwise the
            ' exception is dropped.
            If boVyvojProstr = True Then Stop

        End Try


    End Sub


    ''' <summary>
    ''' This item is hidden by SubSetMenuJaz; it uses the same competition mode as
    ''' MenuJenDownSuBeProSoutez.
    ''' </summary>
    Private Sub MenuDownloadKurzuProSoutez_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuDownloadKurzuProSoutez.Click
        Call SubJenDownloadKurzu(frmZalteVikDown.enBOD_RezimZapSoutTyp.enBOD_DownZapasySouteze)

    End Sub

    ''' <summary>
    ''' Hidden as well; it uses the same next-matches mode as MenuJenDownSuBeProPristiZapasy.
    ''' </summary>
    Private Sub MenuDownloadKurzuProPristiZapasy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuDownloadKurzuProPristiZapasy.Click
        Call SubJenDownloadKurzu(frmZalteVikDown.enBOD_RezimZapSoutTyp.enBOD_DownPristiZapasy)

    End Sub


    Private Sub MenuJenDownSuBeProSoutez_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuJenDownSuBeProSoutez.Click
        Call SubJenDownloadKurzu(frmZalteVikDown.enBOD_RezimZapSoutTyp.enBOD_DownZapasySouteze)
    End Sub

    Private Sub MenuJenDownSuBeProPristiZapasy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuJenDownSuBeProPristiZapasy.Click
        Call SubJenDownloadKurzu(frmZalteVikDown.enBOD_RezimZapSoutTyp.enBOD_DownPristiZapasy)
    End Sub


    ''' <summary>
    ''' Opens the odds download dialog in the given mode. The name initialisation runs before the
    ''' login check, so it takes place even when login fails.
    ''' </summary>
    Private Sub SubJenDownloadKurzu(ByVal enBOD_ZapSout As frmZalteVikDown.enBOD_RezimZapSoutTyp)

        ' mini OPT
        '   protože vyhledání názvů států ligy a datab týmů ("opt" - optimalizace) je časově náročné (až 15 sec.)
        '   lze to však provádět předem pro celou databázi bez omezení velikosti tabulky ---> opt
        ' tuto mini optimalizace spouštíme na zatím nejasném místě, ale dříve než začnou probíhat threads a attachovat databáze
        Call modSearchCom.FceInitNames_StatesLeaguesTeams(False, enJazykAkt)

        ' kontrola, zda je user Login
        If frmLogin.FceLoginOK() = False Then Exit Sub


        ' The text filters are cleared and loBOD_idAut is set to -1, so no competition or event is
        ' preselected. Without this, a value left on the shared form by an earlier use would
        ' narrow this download.
        With frmZalteVikDown
            .enBOD_RezimZapSout = enBOD_ZapSout
            .stBOD_Spo3Sta3Sou5Wom3 = ""    ' STATE LEAGUE TEAM
            .stBOD_Event_ID = ""       ' EVENT_ID
            .loBOD_idAut = -1

            .stBOD_PopisSouteze = ""    ' STATE LEAGUE TEAM
            .stBOD_PopisZapasu = ""       ' EVENT_ID

            ' Modal, so the main window is blocked until the download form closes.
            .ShowDialog()
        End With


    End Sub

    Private Sub MenuImportKurzu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuImportKurzu.Click

        ' Opens the import dialog modally, with no login check, unlike the download entries.
        frmZalteVikImpo.ShowDialog()
    End Sub

    ''' <summary>
    ''' The four sure-bet handlers set identical options and differ only in the enBODSB_RezimZapSout
    ''' value; this one uses competition download plus calculation.
    ''' </summary>
    Private Sub MenuDownloadJisteSazkyProSoutez_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuDownloadJisteSazkyProSoutez.Click

        ' kontrola, zda je user Login
        If frmLogin.FceLoginOK() = False Then Exit Sub


        With frmZalteVikDownSuBe
            .enBODSB_RezimZapSout = frmZalteVikDownSuBe.enBODSB_RezimZapSoutTyp.enBODSB_DownVypZapasySouteze
            .stBODSB_Spo3Sta3Sou5Wom3 = ""    ' STATE LEAGUE TEAM
            .stBODSB_PopisZapasu = "" ' podsázkový název zápasu
            .boBODSB_VYBERjenAKTsaka = True
            .boBODSB_SkupKurKon = True  ' TRUE....skupinovat kurzy bookmakerů s konstantním skóre, FALSE....jen konkrétní opti skóre
            .boBODSB_SkupKurSco = True  ' TRUE....skupinovat kurzy bookmakerů se shodným skóre MEZi SO SEBOU, FALSE....bez skupinování shodného skóre
            .boBODSB_KOMBjenKLAS = False    ' TRUE....jen klasické Back kurzy, FALSE....i Lay kurzy
            .boBODSB_KOMBvyznHand = True
            .boBODSB_KOMBvcetHand = False
            ' Written without a leading dot, so this sets a variable outside frmZalteVikDownSuBe,
            ' and the change is not limited to that form.
            enEXCH01nA_nabidky_BLfrm = enEXCH01nA_Nabidky_BLtyp.enEXCH1_pouzNabidka_BL
            .boBODSB_ZobrFrmEviSureBets = True
            ' Not modal: the main window stays usable, and clicking again while the form is open
            ' changes the fields of that same open instance.
            .Show()
        End With

    End Sub

    ''' <summary>
    ''' Refreshes the odds counts before the match list opens, so the list is built after the update
    ''' has run.
    ''' </summary>
    Private Sub MenuDownloadJisteSazkyProZapas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuDownloadJisteSazkyProZapas.Click

        ' kontrola, zda je user Login
        If frmLogin.FceLoginOK() = False Then Exit Sub


        ' přenesení listMatch.loPocOddsBookOrExch z ODD1 do ODD0
        '   provádíme cíleně v celé tomto procesu i později, jelikož do ODD0 ... nám jdou i nové zápasy a položky od bookers, které bychom přes connections neznali
        '   lze udělat jen od verze 1.0.4.85, tj. pro nějaké ODD1 vyplněný formát, nikoliv IS NULL
        '   pro starší data, kdy bylo .loPocOddsBookOrExch IS NULL  a .loPocOddsBookOrExch nastaveno přes connections, musíme updatovat query trochu odlišně
        Call SubSetListMatch_loPocOddsBookExch()

        ' tady nastavíme rozdělení MDI Match..... aneb ......
        Call SubMenuSeznamZapasu_Click(frmMDIseznZapa.enRezimSeznZapa.enRezimSeznZapa_JisSazProZapa, CInt(1)) ' jelikož 1 je už evidentně reálně přiřazena pro "created" forms v The Application Events .....

    End Sub


    ''' <summary>
    ''' Same settings as the competition handler, but in next-matches download-and-calculate mode,
    ''' which SubSetMenuJaz enables only when boProfi is True.
    ''' </summary>
    Private Sub MenuDownloadJisteSazkyProPristiZapasy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuDownloadJisteSazkyProPristiZapasy.Click

        ' kontrola, zda je user Login
        If frmLogin.FceLoginOK() = False Then Exit Sub

        With frmZalteVikDownSuBe
            .enBODSB_RezimZapSout = frmZalteVikDownSuBe.enBODSB_RezimZapSoutTyp.enBODSB_DownVypPristiZapasy
            .stBODSB_Spo3Sta3Sou5Wom3 = ""    ' STATE LEAGUE TEAM
            .stBODSB_PopisZapasu = "" ' podsázkový název zápasu
            .boBODSB_VYBERjenAKTsaka = True
            .boBODSB_SkupKurKon = True  ' TRUE....skupinovat kurzy bookmakerů s konstantním skóre, FALSE....jen konkrétní opti skóre
            .boBODSB_SkupKurSco = True  ' TRUE....skupinovat kurzy bookmakerů se shodným skóre MEZi SO SEBOU, FALSE....bez skupinování shodného skóre
            .boBODSB_KOMBjenKLAS = False    ' TRUE....jen klasické Back kurzy, FALSE....i Lay kurzy
            .boBODSB_KOMBvyznHand = True
            .boBODSB_KOMBvcetHand = False
            enEXCH01nA_nabidky_BLfrm = enEXCH01nA_Nabidky_BLtyp.enEXCH1_pouzNabidka_BL
            .boBODSB_ZobrFrmEviSureBets = True
            .Show()
        End With

    End Sub


    ''' <summary>
    ''' Calculation-only mode for a competition; otherwise identical to the download variants.
    ''' </summary>
    Private Sub MenuVypocetJisteSazkyProSoutez_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuVypocetJisteSazkyProSoutez.Click

        ' kontrola, zda je user Login
        If frmLogin.FceLoginOK() = False Then Exit Sub

        With frmZalteVikDownSuBe
            .enBODSB_RezimZapSout = frmZalteVikDownSuBe.enBODSB_RezimZapSoutTyp.enBODSB_VypZapasySouteze
            .stBODSB_Spo3Sta3Sou5Wom3 = ""    ' STATE LEAGUE TEAM
            .stBODSB_PopisZapasu = "" ' podsázkový název zápasu
            .boBODSB_VYBERjenAKTsaka = True
            .boBODSB_SkupKurKon = True  ' TRUE....skupinovat kurzy bookmakerů s konstantním skóre, FALSE....jen konkrétní opti skóre
            .boBODSB_SkupKurSco = True  ' TRUE....skupinovat kurzy bookmakerů se shodným skóre MEZi SO SEBOU, FALSE....bez skupinování shodného skóre
            .boBODSB_KOMBjenKLAS = False    ' TRUE....jen klasické Back kurzy, FALSE....i Lay kurzy
            .boBODSB_KOMBvyznHand = True
            .boBODSB_KOMBvcetHand = False
            enEXCH01nA_nabidky_BLfrm = enEXCH01nA_Nabidky_BLtyp.enEXCH1_pouzNabidka_BL
            .boBODSB_ZobrFrmEviSureBets = True
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Calculation-only mode for next matches; its menu item is enabled only when boProfi is True.
    ''' </summary>
    Private Sub MenuVypocetJisteSazkyProPristiZapasy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuVypocetJisteSazkyProPristiZapasy.Click

        ' kontrola, zda je user Login
        If frmLogin.FceLoginOK() = False Then Exit Sub

        With frmZalteVikDownSuBe
            .enBODSB_RezimZapSout = frmZalteVikDownSuBe.enBODSB_RezimZapSoutTyp.enBODSB_VypPristiZapasy
            .stBODSB_Spo3Sta3Sou5Wom3 = ""    ' STATE LEAGUE TEAM
            .stBODSB_PopisZapasu = "" ' podsázkový název zápasu
            .boBODSB_VYBERjenAKTsaka = True
            .boBODSB_SkupKurKon = True  ' TRUE....skupinovat kurzy bookmakerů s konstantním skóre, FALSE....jen konkrétní opti skóre
            .boBODSB_SkupKurSco = True  ' TRUE....skupinovat kurzy bookmakerů se shodným skóre MEZi SO SEBOU, FALSE....bez skupinování shodného skóre
            .boBODSB_KOMBjenKLAS = False    ' TRUE....jen klasické Back kurzy, FALSE....i Lay kurzy
            .boBODSB_KOMBvyznHand = True
            .boBODSB_KOMBvcetHand = False
            enEXCH01nA_nabidky_BLfrm = enEXCH01nA_Nabidky_BLtyp.enEXCH1_pouzNabidka_BL
            .boBODSB_ZobrFrmEviSureBets = True
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' True selects competition mode; the empty string leaves the competition filter blank.
    ''' </summary>
    Private Sub MenuVyhodneSazkyPro_1BOOKproSoutez_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuVyhodneSazkyPro_1BOOKproSoutez.Click
        Call SubMenuVyhodneSazkyPro_1BOOKClickPom(True, "")
    End Sub

    ''' <summary>
    ''' False selects next-matches mode, again with no competition filter.
    ''' </summary>
    Private Sub MenuVyhodneSazkyPro_1BOOKproPristiZapasy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuVyhodneSazkyPro_1BOOKproPristiZapasy.Click
        Call SubMenuVyhodneSazkyPro_1BOOKClickPom(False, "")
    End Sub


    ''' <summary>
    ''' Public, so other code can open a value-bet window with a preset competition filter. It finds
    ''' the first free window slot and creates that window.
    ''' </summary>
    Public Sub SubMenuVyhodneSazkyPro_1BOOKClickPom(ByVal bo_SOUTEZ As Boolean, ByVal stSPO3STA3_SOU5WOM3 As String)
        'Toto formulář s touto položkou možno mít opakovaně otevřen, proto následující kontrola
        ' nelze použít kontrolu Form.vbWidowMode = vbStateMaximized,  nelze použít kontrolu Me.MinimumSize protože ....muže být newMinimumSize
        ' proto hledat jakou položku .... lze použít kontrolu  Form.vbWidowsState = vbNormal
        ' kontrola, zda tato položka už je aktivní, pokud ano, tak provést jen refresh

        ' kontrola, zda je user Login
        If frmLogin.FceLoginOK() = False Then Exit Sub

        Dim stFrMditemNamePom As String
        ' A snapshot of the names of the open MDI children. The search below expects each name
        ' enclosed in | characters, so "|frmMDIvyhSazky1Book1|" cannot match inside
        ' "|frmMDIvyhSazky1Book-1|".
        Dim stSitemList_Pom As String = FceSeznFrmMDI()
        Dim indFrmMDI As Integer

        ' Tries indices -1 to 3 in order and opens the first free one, so at most five such
        ' windows exist. With all five open, the loop ends and nothing happens, not even a
        ' refresh.
        For indFrmMDI = -1 To 3

            ' The index is joined as is, so -1 gives "frmMDIvyhSazky1Book-1", the name reserved
            ' for the default instance.
            stFrMditemNamePom = "frmMDIvyhSazky1Book" & indFrmMDI

            ' The comparison ignores case. Any non-zero position counts as found, and the empty
            ' Then branch moves on to the next index.
            If InStr(stSitemList_Pom, "|" & stFrMditemNamePom & "|", CompareMethod.Text) Then

            Else
                'Položka zatím nezobrazena, proto zobrazit
                Call SubMenuVyhodneSazkyPro_1BOOKClick(indFrmMDI, stFrMditemNamePom, False, bo_SOUTEZ, stSPO3STA3_SOU5WOM3)
                ' Stops after opening one window, so one click never creates more than one.
                Exit Sub
            End If

        Next

    End Sub


    ''' <summary>
    ''' Index -1 reuses the default frmMDIvyhSazky1Book instance; indices 0 to 3 create new
    ''' instances in arFrmMDIvyhSazky1Book.
    ''' </summary>
    Private Sub SubMenuVyhodneSazkyPro_1BOOKClick(ByVal in_IND As Integer, ByVal stNAME_FORM As String, _
        ByVal boSHOW_DIALOG As Boolean, ByVal bo_SOUTEZ As Boolean, ByVal stSPO3STA3_SOU5WOM3 As String)
        ' Toto formulář s touto položkou možno mít opakovaně otevřen

        If in_IND = -1 Then

            ' vytvoření prvního formuláře

            If boSHOW_DIALOG = True Then
                ' In dialog mode no MdiParent is set, because Windows Forms cannot show an MDI
                ' child as a modal dialog.
                frmMDIvyhSazky1Book.Name = "frmMDIvyhSazky1Book"
            Else
                ' The slot name must match what FceSeznFrmMDI reports; otherwise the free-slot
                ' search would reopen this slot.
                frmMDIvyhSazky1Book.Name = stNAME_FORM
                frmMDIvyhSazky1Book.MdiParent = Me
            End If
            frmMDIvyhSazky1Book.WindowState = FormWindowState.Normal
            frmMDIvyhSazky1Book.MinimumSize = New Size(inFrmMDIvyhSazky1BookMinSizeWidth, inFrmMDIvyhSazky1BookMinSizeHeight)
            ' The minimum and maximum widths are equal, so the width is fixed; the height may
            ' range from the minimum up to 1999.
            frmMDIvyhSazky1Book.MaximumSize = New Size(inFrmMDIvyhSazky1BookMinSizeWidth, 1999)

            ' The first window's title has no number prefix; the numbered titles start at 2 for
            ' the array windows.
            frmMDIvyhSazky1Book.Text = "ODD1 : " & FceTextJA("Kurzy") & " " & FceTextJA("pro zápas")
            frmMDIvyhSazky1Book.boSoutez_VYHSAZ1 = bo_SOUTEZ
            frmMDIvyhSazky1Book.stSpo3Sta3Sou5Wom3_VYHSAZ1 = stSPO3STA3_SOU5WOM3

            If boSHOW_DIALOG = True Then
                ' The main window is hidden before the modal dialog. Both shown callers pass
                ' False, so they take the non-modal branch instead.
                Me.Hide()
                frmMDIvyhSazky1Book.ShowDialog()
            Else
                frmMDIvyhSazky1Book.Show()
            End If


        Else
            'ostatní formuláře
            arFrmMDIvyhSazky1Book(in_IND) = New frmMDIvyhSazky1Book()
            ' A new instance replaces whatever reference was already in this array slot.
            arFrmMDIvyhSazky1Book(in_IND).Name = stNAME_FORM
            arFrmMDIvyhSazky1Book(in_IND).MdiParent = Me
            arFrmMDIvyhSazky1Book(in_IND).WindowState = FormWindowState.Normal
            arFrmMDIvyhSazky1Book(in_IND).MinimumSize = New Size(inFrmMDIvyhSazky1BookMinSizeWidth, inFrmMDIvyhSazky1BookMinSizeHeight)
            arFrmMDIvyhSazky1Book(in_IND).MaximumSize = New Size(inFrmMDIvyhSazky1BookMinSizeWidth, 1999)

            ' The title number is in_IND + 2: index 0 gives "2.ODD1 : ..." and index 3 gives
            ' "5.ODD1 : ...", continuing after the unnumbered default window.
            arFrmMDIvyhSazky1Book(in_IND).Text = (in_IND + 2) & ".ODD1 : " & FceTextJA("Kurzy") & " " & FceTextJA("pro zápas")
            arFrmMDIvyhSazky1Book(in_IND).boSoutez_VYHSAZ1 = bo_SOUTEZ
            arFrmMDIvyhSazky1Book(in_IND).stSpo3Sta3Sou5Wom3_VYHSAZ1 = stSPO3STA3_SOU5WOM3
            ' Always non-modal here; this branch ignores boSHOW_DIALOG.
            arFrmMDIvyhSazky1Book(in_IND).Show()

        End If

    End Sub

End Class
