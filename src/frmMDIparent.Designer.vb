Partial Class frmMDIparent
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.MenuNastaveni = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCurr = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuBook = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuExch = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStaty = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStatyAFR = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStatyAME = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStatyASI = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStatyEUR = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSoutTeam = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSoutTeamFOO = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSoutTeamHOC = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCasovaZona = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZoneMi11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZoneMi10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZoneMi9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZoneMi8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZoneMi7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZoneMi6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZoneMi5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZoneMi4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZoneMi3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZoneMi2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZoneMi1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZonePl0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZonePl1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZonePl2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZonePl3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZonePl4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZonePl5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZonePl6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZonePl7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZonePl8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZonePl9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZonePl10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZonePl11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTimeZonePl12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuLetniCas = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuNastOdd1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSourceZalteVikSLOW = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSourceZalteVikTURBO = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSourceSportsPunter = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuLogin = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuNastOdd2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAktualizaceSoftware1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAktualniKurzy = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSeznamZapasu = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuDownloadKurzuProSoutez = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuDownloadKurzuProPristiZapasy = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuKurzyProZapasy = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuImportKurzu = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuVyhodneSazky = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuVyhodneSazkyPro_1BOOKproSoutez = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuVyhodneSazkyPro_1BOOKproPristiZapasy = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuVyhodneSazkyProZapas = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuVyhodneSazkyObecne = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuJisteSazky = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuJenDownSuBeProSoutez = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuJenDownSuBeProPristiZapasy = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuDownloadJisteSazkyProSoutez = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuDownloadJisteSazkyProPristiZapasy = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuDownloadJisteSazkyProZapas = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuVypocetJisteSazkyProSoutez = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuVypocetJisteSazkyProPristiZapasy = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuVypocetJisteSazkyProZapas = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuEvidenceJistychSazek = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuEvidenceJistychSazek_1BOOK = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuJisteSazkyObecne = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuEviSazek = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuEviKombinaciSazek = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuEviJistychSazek = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuEviJistychSazek_1BOOK = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuNastroje = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuKoefNavrat = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuPrepKurzuSazkBurz = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuPrepKurzuRuznForm = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAsiaHand = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSystSazky = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuViceCest = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSlovnik = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Oprogramu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Ouzivateli = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuInternet_ZalteVik = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternetSportsPuntercomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuInternetSportsPunter_XMLFeed = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuInternetSportsPunter_SureBets = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAktualizaceSoftware2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtVer = New System.Windows.Forms.Button()
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuNastaveni, Me.MenuAktualniKurzy, Me.MenuVyhodneSazky, Me.MenuJisteSazky, Me.MenuEviSazek, Me.MenuNastroje, Me.MenuSlovnik, Me.MenuHelp})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1008, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'MenuNastaveni
        '
        Me.MenuNastaveni.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCurr, Me.MenuBook, Me.MenuExch, Me.MenuStaty, Me.MenuSoutTeam, Me.MenuCasovaZona, Me.MenuNastOdd1, Me.MenuSourceZalteVikSLOW, Me.MenuSourceZalteVikTURBO, Me.MenuSourceSportsPunter, Me.MenuLogin, Me.MenuNastOdd2, Me.MenuAktualizaceSoftware1, Me.MenuExit})
        Me.MenuNastaveni.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.MenuNastaveni.Name = "MenuNastaveni"
        Me.MenuNastaveni.Size = New System.Drawing.Size(71, 20)
        Me.MenuNastaveni.Text = "Nastavení"
        '
        'MenuCurr
        '
        Me.MenuCurr.Name = "MenuCurr"
        Me.MenuCurr.Size = New System.Drawing.Size(256, 22)
        Me.MenuCurr.Text = "Měny - směnné kurzy"
        '
        'MenuBook
        '
        Me.MenuBook.Name = "MenuBook"
        Me.MenuBook.Size = New System.Drawing.Size(256, 22)
        Me.MenuBook.Text = "Sázkové kanceláře"
        '
        'MenuExch
        '
        Me.MenuExch.Name = "MenuExch"
        Me.MenuExch.Size = New System.Drawing.Size(256, 22)
        Me.MenuExch.Text = "Sázkařské burzy"
        '
        'MenuStaty
        '
        Me.MenuStaty.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuStatyAFR, Me.MenuStatyAME, Me.MenuStatyASI, Me.MenuStatyEUR})
        Me.MenuStaty.Name = "MenuStaty"
        Me.MenuStaty.Size = New System.Drawing.Size(256, 22)
        Me.MenuStaty.Text = "Státy"
        '
        'MenuStatyAFR
        '
        Me.MenuStatyAFR.Name = "MenuStatyAFR"
        Me.MenuStatyAFR.Size = New System.Drawing.Size(154, 22)
        Me.MenuStatyAFR.Text = "AFR - Afrika"
        '
        'MenuStatyAME
        '
        Me.MenuStatyAME.Name = "MenuStatyAME"
        Me.MenuStatyAME.Size = New System.Drawing.Size(154, 22)
        Me.MenuStatyAME.Text = "AME - Amerika"
        '
        'MenuStatyASI
        '
        Me.MenuStatyASI.Name = "MenuStatyASI"
        Me.MenuStatyASI.Size = New System.Drawing.Size(154, 22)
        Me.MenuStatyASI.Text = "ASI - Asie"
        '
        'MenuStatyEUR
        '
        Me.MenuStatyEUR.Name = "MenuStatyEUR"
        Me.MenuStatyEUR.Size = New System.Drawing.Size(154, 22)
        Me.MenuStatyEUR.Text = "EUR - Evropa"
        '
        'MenuSoutTeam
        '
        Me.MenuSoutTeam.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuSoutTeamFOO, Me.MenuSoutTeamHOC})
        Me.MenuSoutTeam.Name = "MenuSoutTeam"
        Me.MenuSoutTeam.Size = New System.Drawing.Size(256, 22)
        Me.MenuSoutTeam.Text = "Soutěže, Mužstva"
        '
        'MenuSoutTeamFOO
        '
        Me.MenuSoutTeamFOO.Name = "MenuSoutTeamFOO"
        Me.MenuSoutTeamFOO.Size = New System.Drawing.Size(142, 22)
        Me.MenuSoutTeamFOO.Text = "FOO - Fotbal"
        '
        'MenuSoutTeamHOC
        '
        Me.MenuSoutTeamHOC.Name = "MenuSoutTeamHOC"
        Me.MenuSoutTeamHOC.Size = New System.Drawing.Size(142, 22)
        Me.MenuSoutTeamHOC.Text = "HOC - Hokej"
        '
        'MenuCasovaZona
        '
        Me.MenuCasovaZona.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuTimeZoneMi11, Me.MenuTimeZoneMi10, Me.MenuTimeZoneMi9, Me.MenuTimeZoneMi8, Me.MenuTimeZoneMi7, Me.MenuTimeZoneMi6, Me.MenuTimeZoneMi5, Me.MenuTimeZoneMi4, Me.MenuTimeZoneMi3, Me.MenuTimeZoneMi2, Me.MenuTimeZoneMi1, Me.MenuTimeZonePl0, Me.MenuTimeZonePl1, Me.MenuTimeZonePl2, Me.MenuTimeZonePl3, Me.MenuTimeZonePl4, Me.MenuTimeZonePl5, Me.MenuTimeZonePl6, Me.MenuTimeZonePl7, Me.MenuTimeZonePl8, Me.MenuTimeZonePl9, Me.MenuTimeZonePl10, Me.MenuTimeZonePl11, Me.MenuTimeZonePl12, Me.MenuLetniCas})
        Me.MenuCasovaZona.Name = "MenuCasovaZona"
        Me.MenuCasovaZona.Size = New System.Drawing.Size(256, 22)
        Me.MenuCasovaZona.Text = "Časová zóna"
        '
        'MenuTimeZoneMi11
        '
        Me.MenuTimeZoneMi11.Name = "MenuTimeZoneMi11"
        Me.MenuTimeZoneMi11.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZoneMi11.Text = "-11 = Midway Islands Time MIT"
        '
        'MenuTimeZoneMi10
        '
        Me.MenuTimeZoneMi10.Name = "MenuTimeZoneMi10"
        Me.MenuTimeZoneMi10.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZoneMi10.Text = "-10 = Hawaii Standard Time HST"
        '
        'MenuTimeZoneMi9
        '
        Me.MenuTimeZoneMi9.Name = "MenuTimeZoneMi9"
        Me.MenuTimeZoneMi9.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZoneMi9.Text = "-9 = Alaska Standard Time AST"
        '
        'MenuTimeZoneMi8
        '
        Me.MenuTimeZoneMi8.Name = "MenuTimeZoneMi8"
        Me.MenuTimeZoneMi8.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZoneMi8.Text = "-8 = Pacific Standard Time PST"
        '
        'MenuTimeZoneMi7
        '
        Me.MenuTimeZoneMi7.Name = "MenuTimeZoneMi7"
        Me.MenuTimeZoneMi7.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZoneMi7.Text = "-7 = Phoenix Standard Time PNT"
        '
        'MenuTimeZoneMi6
        '
        Me.MenuTimeZoneMi6.Name = "MenuTimeZoneMi6"
        Me.MenuTimeZoneMi6.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZoneMi6.Text = "-6 = Central Standard Time CST"
        '
        'MenuTimeZoneMi5
        '
        Me.MenuTimeZoneMi5.Name = "MenuTimeZoneMi5"
        Me.MenuTimeZoneMi5.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZoneMi5.Text = "-5 = Eastern Standard Time EST"
        '
        'MenuTimeZoneMi4
        '
        Me.MenuTimeZoneMi4.Name = "MenuTimeZoneMi4"
        Me.MenuTimeZoneMi4.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZoneMi4.Text = "-4 = Puerto Rico Time PRT"
        '
        'MenuTimeZoneMi3
        '
        Me.MenuTimeZoneMi3.Name = "MenuTimeZoneMi3"
        Me.MenuTimeZoneMi3.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZoneMi3.Text = "-3 = Brazil Eastern Time BET"
        '
        'MenuTimeZoneMi2
        '
        Me.MenuTimeZoneMi2.Name = "MenuTimeZoneMi2"
        Me.MenuTimeZoneMi2.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZoneMi2.Text = "-2 = "
        '
        'MenuTimeZoneMi1
        '
        Me.MenuTimeZoneMi1.Name = "MenuTimeZoneMi1"
        Me.MenuTimeZoneMi1.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZoneMi1.Text = "-1 = Central Africa Standard Time CAT"
        '
        'MenuTimeZonePl0
        '
        Me.MenuTimeZonePl0.Name = "MenuTimeZonePl0"
        Me.MenuTimeZonePl0.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZonePl0.Text = "0 = Greenwich Mean Time GMT"
        '
        'MenuTimeZonePl1
        '
        Me.MenuTimeZonePl1.Checked = True
        Me.MenuTimeZonePl1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuTimeZonePl1.Name = "MenuTimeZonePl1"
        Me.MenuTimeZonePl1.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZonePl1.Text = "+1 = European Central Time ECT"
        '
        'MenuTimeZonePl2
        '
        Me.MenuTimeZonePl2.Name = "MenuTimeZonePl2"
        Me.MenuTimeZonePl2.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZonePl2.Text = "+2 = Eastern European Time EET"
        '
        'MenuTimeZonePl3
        '
        Me.MenuTimeZonePl3.Name = "MenuTimeZonePl3"
        Me.MenuTimeZonePl3.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZonePl3.Text = "+3 = Eastern African Time EAT"
        '
        'MenuTimeZonePl4
        '
        Me.MenuTimeZonePl4.Name = "MenuTimeZonePl4"
        Me.MenuTimeZonePl4.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZonePl4.Text = "+4 = Near East Time NET"
        '
        'MenuTimeZonePl5
        '
        Me.MenuTimeZonePl5.Name = "MenuTimeZonePl5"
        Me.MenuTimeZonePl5.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZonePl5.Text = "+5 = Pakistan Lahore Time PLT"
        '
        'MenuTimeZonePl6
        '
        Me.MenuTimeZonePl6.Name = "MenuTimeZonePl6"
        Me.MenuTimeZonePl6.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZonePl6.Text = "+6 = Bangladesh Standard Time BST"
        '
        'MenuTimeZonePl7
        '
        Me.MenuTimeZonePl7.Name = "MenuTimeZonePl7"
        Me.MenuTimeZonePl7.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZonePl7.Text = "+7 = Vietnam Standard Time VST "
        '
        'MenuTimeZonePl8
        '
        Me.MenuTimeZonePl8.Name = "MenuTimeZonePl8"
        Me.MenuTimeZonePl8.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZonePl8.Text = "+8 = China Taiwan Time CTT"
        '
        'MenuTimeZonePl9
        '
        Me.MenuTimeZonePl9.Name = "MenuTimeZonePl9"
        Me.MenuTimeZonePl9.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZonePl9.Text = "+9 = Japan Standard Time JST"
        '
        'MenuTimeZonePl10
        '
        Me.MenuTimeZonePl10.Name = "MenuTimeZonePl10"
        Me.MenuTimeZonePl10.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZonePl10.Text = "+10 = Australia Eastern Time AET"
        '
        'MenuTimeZonePl11
        '
        Me.MenuTimeZonePl11.Name = "MenuTimeZonePl11"
        Me.MenuTimeZonePl11.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZonePl11.Text = "+11 = Solomon Standard Time SST"
        '
        'MenuTimeZonePl12
        '
        Me.MenuTimeZonePl12.Name = "MenuTimeZonePl12"
        Me.MenuTimeZonePl12.Size = New System.Drawing.Size(282, 22)
        Me.MenuTimeZonePl12.Text = "+12 = New Zealand Standard Time NST"
        '
        'MenuLetniCas
        '
        Me.MenuLetniCas.Checked = True
        Me.MenuLetniCas.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuLetniCas.Name = "MenuLetniCas"
        Me.MenuLetniCas.Size = New System.Drawing.Size(282, 22)
        Me.MenuLetniCas.Text = "LETNÍ ČAS (+1 hod)"
        '
        'MenuNastOdd1
        '
        Me.MenuNastOdd1.Enabled = False
        Me.MenuNastOdd1.Name = "MenuNastOdd1"
        Me.MenuNastOdd1.Size = New System.Drawing.Size(256, 22)
        Me.MenuNastOdd1.Text = "----------------------------------"
        '
        'MenuSourceZalteVikSLOW
        '
        Me.MenuSourceZalteVikSLOW.Name = "MenuSourceZalteVikSLOW"
        Me.MenuSourceZalteVikSLOW.Size = New System.Drawing.Size(256, 22)
        Me.MenuSourceZalteVikSLOW.Text = "Zdroj kurzů : ZalteVik.example SLOW"
        '
        'MenuSourceZalteVikTURBO
        '
        Me.MenuSourceZalteVikTURBO.Checked = True
        Me.MenuSourceZalteVikTURBO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuSourceZalteVikTURBO.Name = "MenuSourceZalteVikTURBO"
        Me.MenuSourceZalteVikTURBO.Size = New System.Drawing.Size(256, 22)
        Me.MenuSourceZalteVikTURBO.Text = "Zdroj kurzů : ZalteVik.example"
        '
        'MenuSourceSportsPunter
        '
        Me.MenuSourceSportsPunter.Name = "MenuSourceSportsPunter"
        Me.MenuSourceSportsPunter.Size = New System.Drawing.Size(256, 22)
        Me.MenuSourceSportsPunter.Text = "Zdroj kurzů : SportsPunter.com"
        '
        'MenuLogin
        '
        Me.MenuLogin.Name = "MenuLogin"
        Me.MenuLogin.Size = New System.Drawing.Size(256, 22)
        Me.MenuLogin.Text = "Login"
        '
        'MenuNastOdd2
        '
        Me.MenuNastOdd2.Enabled = False
        Me.MenuNastOdd2.Name = "MenuNastOdd2"
        Me.MenuNastOdd2.Size = New System.Drawing.Size(256, 22)
        Me.MenuNastOdd2.Text = "----------------------------------"
        '
        'MenuAktualizaceSoftware1
        '
        Me.MenuAktualizaceSoftware1.Name = "MenuAktualizaceSoftware1"
        Me.MenuAktualizaceSoftware1.Size = New System.Drawing.Size(256, 22)
        Me.MenuAktualizaceSoftware1.Text = "Aktualizace software"
        '
        'MenuExit
        '
        Me.MenuExit.Name = "MenuExit"
        Me.MenuExit.Size = New System.Drawing.Size(256, 22)
        Me.MenuExit.Text = "Konec"
        '
        'MenuAktualniKurzy
        '
        Me.MenuAktualniKurzy.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuSeznamZapasu, Me.MenuDownloadKurzuProSoutez, Me.MenuDownloadKurzuProPristiZapasy, Me.MenuKurzyProZapasy, Me.MenuImportKurzu})
        Me.MenuAktualniKurzy.Name = "MenuAktualniKurzy"
        Me.MenuAktualniKurzy.Size = New System.Drawing.Size(94, 20)
        Me.MenuAktualniKurzy.Text = "Aktuální kurzy"
        '
        'MenuSeznamZapasu
        '
        Me.MenuSeznamZapasu.Name = "MenuSeznamZapasu"
        Me.MenuSeznamZapasu.Size = New System.Drawing.Size(256, 22)
        Me.MenuSeznamZapasu.Text = "Seznam zápasů"
        '
        'MenuDownloadKurzuProSoutez
        '
        Me.MenuDownloadKurzuProSoutez.Name = "MenuDownloadKurzuProSoutez"
        Me.MenuDownloadKurzuProSoutez.Size = New System.Drawing.Size(256, 22)
        Me.MenuDownloadKurzuProSoutez.Text = "Download kurzů - pro Soutěž"
        '
        'MenuDownloadKurzuProPristiZapasy
        '
        Me.MenuDownloadKurzuProPristiZapasy.Name = "MenuDownloadKurzuProPristiZapasy"
        Me.MenuDownloadKurzuProPristiZapasy.Size = New System.Drawing.Size(256, 22)
        Me.MenuDownloadKurzuProPristiZapasy.Text = "Download kurzů - pro Příští zápasy"
        '
        'MenuKurzyProZapasy
        '
        Me.MenuKurzyProZapasy.Name = "MenuKurzyProZapasy"
        Me.MenuKurzyProZapasy.Size = New System.Drawing.Size(256, 22)
        Me.MenuKurzyProZapasy.Text = "Kurzy pro zápasy"
        '
        'MenuImportKurzu
        '
        Me.MenuImportKurzu.Name = "MenuImportKurzu"
        Me.MenuImportKurzu.Size = New System.Drawing.Size(256, 22)
        Me.MenuImportKurzu.Text = "Import kurzů"
        Me.MenuImportKurzu.Visible = False
        '
        'MenuVyhodneSazky
        '
        Me.MenuVyhodneSazky.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuVyhodneSazkyPro_1BOOKproSoutez, Me.MenuVyhodneSazkyPro_1BOOKproPristiZapasy, Me.MenuVyhodneSazkyProZapas, Me.MenuVyhodneSazkyObecne})
        Me.MenuVyhodneSazky.Name = "MenuVyhodneSazky"
        Me.MenuVyhodneSazky.Size = New System.Drawing.Size(97, 20)
        Me.MenuVyhodneSazky.Text = "Výhodné sázky"
        '
        'MenuVyhodneSazkyPro_1BOOKproSoutez
        '
        Me.MenuVyhodneSazkyPro_1BOOKproSoutez.Name = "MenuVyhodneSazkyPro_1BOOKproSoutez"
        Me.MenuVyhodneSazkyPro_1BOOKproSoutez.Size = New System.Drawing.Size(355, 22)
        Me.MenuVyhodneSazkyPro_1BOOKproSoutez.Text = "Výhodné sázky sázkových kanceláří - pro Soutěž"
        '
        'MenuVyhodneSazkyPro_1BOOKproPristiZapasy
        '
        Me.MenuVyhodneSazkyPro_1BOOKproPristiZapasy.Name = "MenuVyhodneSazkyPro_1BOOKproPristiZapasy"
        Me.MenuVyhodneSazkyPro_1BOOKproPristiZapasy.Size = New System.Drawing.Size(355, 22)
        Me.MenuVyhodneSazkyPro_1BOOKproPristiZapasy.Text = "Výhodné sázky sázkových kanceláří - pro Příští zápasy"
        '
        'MenuVyhodneSazkyProZapas
        '
        Me.MenuVyhodneSazkyProZapas.Name = "MenuVyhodneSazkyProZapas"
        Me.MenuVyhodneSazkyProZapas.Size = New System.Drawing.Size(355, 22)
        Me.MenuVyhodneSazkyProZapas.Text = "Výhodné sázky - pro zápas"
        '
        'MenuVyhodneSazkyObecne
        '
        Me.MenuVyhodneSazkyObecne.Name = "MenuVyhodneSazkyObecne"
        Me.MenuVyhodneSazkyObecne.Size = New System.Drawing.Size(355, 22)
        Me.MenuVyhodneSazkyObecne.Text = "Výhodné sázky - obecné"
        '
        'MenuJisteSazky
        '
        Me.MenuJisteSazky.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuJenDownSuBeProSoutez, Me.MenuJenDownSuBeProPristiZapasy, Me.MenuDownloadJisteSazkyProSoutez, Me.MenuDownloadJisteSazkyProPristiZapasy, Me.MenuDownloadJisteSazkyProZapas, Me.MenuVypocetJisteSazkyProSoutez, Me.MenuVypocetJisteSazkyProPristiZapasy, Me.MenuVypocetJisteSazkyProZapas, Me.MenuEvidenceJistychSazek, Me.MenuEvidenceJistychSazek_1BOOK, Me.MenuJisteSazkyObecne})
        Me.MenuJisteSazky.Name = "MenuJisteSazky"
        Me.MenuJisteSazky.Size = New System.Drawing.Size(72, 20)
        Me.MenuJisteSazky.Text = "Jisté sázky"
        '
        'MenuJenDownSuBeProSoutez
        '
        Me.MenuJenDownSuBeProSoutez.Name = "MenuJenDownSuBeProSoutez"
        Me.MenuJenDownSuBeProSoutez.Size = New System.Drawing.Size(329, 22)
        Me.MenuJenDownSuBeProSoutez.Text = "Download kurzů - pro Soutěž"
        '
        'MenuJenDownSuBeProPristiZapasy
        '
        Me.MenuJenDownSuBeProPristiZapasy.Name = "MenuJenDownSuBeProPristiZapasy"
        Me.MenuJenDownSuBeProPristiZapasy.Size = New System.Drawing.Size(329, 22)
        Me.MenuJenDownSuBeProPristiZapasy.Text = "Download kurzů - pro Příští zápasy"
        '
        'MenuDownloadJisteSazkyProSoutez
        '
        Me.MenuDownloadJisteSazkyProSoutez.Name = "MenuDownloadJisteSazkyProSoutez"
        Me.MenuDownloadJisteSazkyProSoutez.Size = New System.Drawing.Size(329, 22)
        Me.MenuDownloadJisteSazkyProSoutez.Text = "Download + Jisté sázky pro soutěž"
        '
        'MenuDownloadJisteSazkyProPristiZapasy
        '
        Me.MenuDownloadJisteSazkyProPristiZapasy.Name = "MenuDownloadJisteSazkyProPristiZapasy"
        Me.MenuDownloadJisteSazkyProPristiZapasy.Size = New System.Drawing.Size(329, 22)
        Me.MenuDownloadJisteSazkyProPristiZapasy.Text = "Download + Jisté sázky pro příští zápasy"
        '
        'MenuDownloadJisteSazkyProZapas
        '
        Me.MenuDownloadJisteSazkyProZapas.Name = "MenuDownloadJisteSazkyProZapas"
        Me.MenuDownloadJisteSazkyProZapas.Size = New System.Drawing.Size(329, 22)
        Me.MenuDownloadJisteSazkyProZapas.Text = "Download + Jisté sázky pro zápas"
        '
        'MenuVypocetJisteSazkyProSoutez
        '
        Me.MenuVypocetJisteSazkyProSoutez.Name = "MenuVypocetJisteSazkyProSoutez"
        Me.MenuVypocetJisteSazkyProSoutez.Size = New System.Drawing.Size(329, 22)
        Me.MenuVypocetJisteSazkyProSoutez.Text = "Jisté sázky - Výpočet pro soutěž"
        '
        'MenuVypocetJisteSazkyProPristiZapasy
        '
        Me.MenuVypocetJisteSazkyProPristiZapasy.Name = "MenuVypocetJisteSazkyProPristiZapasy"
        Me.MenuVypocetJisteSazkyProPristiZapasy.Size = New System.Drawing.Size(329, 22)
        Me.MenuVypocetJisteSazkyProPristiZapasy.Text = "Jisté sázky - Výpočet pro příští zápasy"
        '
        'MenuVypocetJisteSazkyProZapas
        '
        Me.MenuVypocetJisteSazkyProZapas.Name = "MenuVypocetJisteSazkyProZapas"
        Me.MenuVypocetJisteSazkyProZapas.Size = New System.Drawing.Size(329, 22)
        Me.MenuVypocetJisteSazkyProZapas.Text = "Jisté sázky -Výpočet pro zápas"
        '
        'MenuEvidenceJistychSazek
        '
        Me.MenuEvidenceJistychSazek.Name = "MenuEvidenceJistychSazek"
        Me.MenuEvidenceJistychSazek.Size = New System.Drawing.Size(329, 22)
        Me.MenuEvidenceJistychSazek.Text = "Evidence jistých sázek"
        '
        'MenuEvidenceJistychSazek_1BOOK
        '
        Me.MenuEvidenceJistychSazek_1BOOK.Name = "MenuEvidenceJistychSazek_1BOOK"
        Me.MenuEvidenceJistychSazek_1BOOK.Size = New System.Drawing.Size(329, 22)
        Me.MenuEvidenceJistychSazek_1BOOK.Text = "Evidence jistých sázek - pro 1 sázkovou kancelář "
        '
        'MenuJisteSazkyObecne
        '
        Me.MenuJisteSazkyObecne.Name = "MenuJisteSazkyObecne"
        Me.MenuJisteSazkyObecne.Size = New System.Drawing.Size(329, 22)
        Me.MenuJisteSazkyObecne.Text = "Jisté sázky - obecné"
        '
        'MenuEviSazek
        '
        Me.MenuEviSazek.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuEviKombinaciSazek, Me.MenuEviJistychSazek, Me.MenuEviJistychSazek_1BOOK})
        Me.MenuEviSazek.Name = "MenuEviSazek"
        Me.MenuEviSazek.Size = New System.Drawing.Size(97, 20)
        Me.MenuEviSazek.Text = "Evidence sázek"
        '
        'MenuEviKombinaciSazek
        '
        Me.MenuEviKombinaciSazek.Name = "MenuEviKombinaciSazek"
        Me.MenuEviKombinaciSazek.Size = New System.Drawing.Size(329, 22)
        Me.MenuEviKombinaciSazek.Text = "Evidence kombinací sázek"
        '
        'MenuEviJistychSazek
        '
        Me.MenuEviJistychSazek.Name = "MenuEviJistychSazek"
        Me.MenuEviJistychSazek.Size = New System.Drawing.Size(329, 22)
        Me.MenuEviJistychSazek.Text = "Evidence jistých sázek"
        '
        'MenuEviJistychSazek_1BOOK
        '
        Me.MenuEviJistychSazek_1BOOK.Name = "MenuEviJistychSazek_1BOOK"
        Me.MenuEviJistychSazek_1BOOK.Size = New System.Drawing.Size(329, 22)
        Me.MenuEviJistychSazek_1BOOK.Text = "Evidence jistých sázek - pro 1 sázkovou kancelář "
        '
        'MenuNastroje
        '
        Me.MenuNastroje.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuKoefNavrat, Me.MenuPrepKurzuSazkBurz, Me.MenuPrepKurzuRuznForm, Me.MenuAsiaHand, Me.MenuSystSazky, Me.MenuViceCest})
        Me.MenuNastroje.Name = "MenuNastroje"
        Me.MenuNastroje.Size = New System.Drawing.Size(63, 20)
        Me.MenuNastroje.Text = "Nástroje"
        '
        'MenuKoefNavrat
        '
        Me.MenuKoefNavrat.Name = "MenuKoefNavrat"
        Me.MenuKoefNavrat.Size = New System.Drawing.Size(246, 22)
        Me.MenuKoefNavrat.Text = "Koeficient návratnosti"
        '
        'MenuPrepKurzuSazkBurz
        '
        Me.MenuPrepKurzuSazkBurz.Name = "MenuPrepKurzuSazkBurz"
        Me.MenuPrepKurzuSazkBurz.Size = New System.Drawing.Size(246, 22)
        Me.MenuPrepKurzuSazkBurz.Text = "Přepočty kurzů - Sázkařské burzy"
        '
        'MenuPrepKurzuRuznForm
        '
        Me.MenuPrepKurzuRuznForm.Name = "MenuPrepKurzuRuznForm"
        Me.MenuPrepKurzuRuznForm.Size = New System.Drawing.Size(246, 22)
        Me.MenuPrepKurzuRuznForm.Text = "Přepočty kurzů - různé Formáty"
        '
        'MenuAsiaHand
        '
        Me.MenuAsiaHand.Name = "MenuAsiaHand"
        Me.MenuAsiaHand.Size = New System.Drawing.Size(246, 22)
        Me.MenuAsiaHand.Text = "Asijské handicapy"
        '
        'MenuSystSazky
        '
        Me.MenuSystSazky.Name = "MenuSystSazky"
        Me.MenuSystSazky.Size = New System.Drawing.Size(246, 22)
        Me.MenuSystSazky.Text = "Systémové sázky"
        '
        'MenuViceCest
        '
        Me.MenuViceCest.Name = "MenuViceCest"
        Me.MenuViceCest.Size = New System.Drawing.Size(246, 22)
        Me.MenuViceCest.Text = "Vicecestné sázky"
        '
        'MenuSlovnik
        '
        Me.MenuSlovnik.Name = "MenuSlovnik"
        Me.MenuSlovnik.Size = New System.Drawing.Size(57, 20)
        Me.MenuSlovnik.Text = "Slovník"
        '
        'MenuHelp
        '
        Me.MenuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator8, Me.Menu_Oprogramu, Me.Menu_Ouzivateli, Me.MenuInternet_ZalteVik, Me.InternetSportsPuntercomToolStripMenuItem, Me.MenuAktualizaceSoftware2})
        Me.MenuHelp.Name = "MenuHelp"
        Me.MenuHelp.Size = New System.Drawing.Size(44, 20)
        Me.MenuHelp.Text = "Help"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(248, 6)
        '
        'Menu_Oprogramu
        '
        Me.Menu_Oprogramu.Name = "Menu_Oprogramu"
        Me.Menu_Oprogramu.Size = New System.Drawing.Size(251, 22)
        Me.Menu_Oprogramu.Text = "O programu ZalteVik"
        '
        'Menu_Ouzivateli
        '
        Me.Menu_Ouzivateli.Name = "Menu_Ouzivateli"
        Me.Menu_Ouzivateli.Size = New System.Drawing.Size(251, 22)
        Me.Menu_Ouzivateli.Text = "O uživateli"
        '
        'MenuInternet_ZalteVik
        '
        Me.MenuInternet_ZalteVik.Name = "MenuInternet_ZalteVik"
        Me.MenuInternet_ZalteVik.Size = New System.Drawing.Size(251, 22)
        Me.MenuInternet_ZalteVik.Text = "Internet - www.ZalteVik.example"
        '
        'InternetSportsPuntercomToolStripMenuItem
        '
        Me.InternetSportsPuntercomToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuInternetSportsPunter_XMLFeed, Me.MenuInternetSportsPunter_SureBets})
        Me.InternetSportsPuntercomToolStripMenuItem.Name = "InternetSportsPuntercomToolStripMenuItem"
        Me.InternetSportsPuntercomToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.InternetSportsPuntercomToolStripMenuItem.Text = "Internet - www.SportsPunter.com"
        '
        'MenuInternetSportsPunter_XMLFeed
        '
        Me.MenuInternetSportsPunter_XMLFeed.Name = "MenuInternetSportsPunter_XMLFeed"
        Me.MenuInternetSportsPunter_XMLFeed.Size = New System.Drawing.Size(200, 22)
        Me.MenuInternetSportsPunter_XMLFeed.Text = "XML - feed (předplatné)"
        '
        'MenuInternetSportsPunter_SureBets
        '
        Me.MenuInternetSportsPunter_SureBets.Name = "MenuInternetSportsPunter_SureBets"
        Me.MenuInternetSportsPunter_SureBets.Size = New System.Drawing.Size(200, 22)
        Me.MenuInternetSportsPunter_SureBets.Text = "Jisté sázky - servis"
        '
        'MenuAktualizaceSoftware2
        '
        Me.MenuAktualizaceSoftware2.Name = "MenuAktualizaceSoftware2"
        Me.MenuAktualizaceSoftware2.Size = New System.Drawing.Size(251, 22)
        Me.MenuAktualizaceSoftware2.Text = "Aktualizace software"
        '
        'ToolStrip
        '
        Me.ToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSeparator9, Me.ToolStripSeparator11, Me.ToolStripSeparator10, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator1})
        Me.ToolStrip.Location = New System.Drawing.Point(870, 0)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(105, 25)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.en
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.de
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = My.Resources.Resources.cz
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'txtVer
        '
        Me.txtVer.Location = New System.Drawing.Point(938, 641)
        Me.txtVer.Name = "txtVer"
        Me.txtVer.Size = New System.Drawing.Size(58, 24)
        Me.txtVer.TabIndex = 12
        Me.txtVer.UseVisualStyleBackColor = True
        Me.txtVer.Visible = False
        '
        'frmMDIparent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(1008, 677)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.txtVer)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "frmMDIparent"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Program ZalteVik"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
