#Region "  Option  -  Import  -  Class  "

Option Explicit On
Option Infer Off

''' <summary>
''' Form that lists bet-type combinations with their return percentage, either for one match (when
''' the caller sets boVyvolZ_frmMDIseznZapa_VsKOKU before showing it) or for a test match. Option
''' changes either recompute at once (odds group, basic type) or only mark the form dirty
''' (selection, exchange, combination mode) until the recalculate button runs SubRefreshGrid. After
''' every SubKombTypSaz call the grid is refilled from the KombTypSaz table, so it shows whatever
''' that call left in the database. The record button copies the whole table into the SureBets
''' tables for the current event.
''' </summary>
Public Class frmMDIvstuKoKu

  ''' <summary>
  ''' Not set anywhere in this class; its value is forwarded unchanged to FceFrmSureBets_1to3 when a
  ''' new combination is opened for a row. False (TURBO) makes Shown read the match odds anew.
  ''' </summary>
  Public boUSEarBookmaKOKU As Boolean

#Region "  VYVOLATEL  -  PROMĚNNÉ  DO  frmMDIvstuKoKu  z  frmMDIseznZapa  -  tyto 9 promenne --- nesmi byt jako private, jinak nepripocitam vyvolatel do 9ti proměnných "

    ''' <summary>
    ''' Mode switch read by Shown, SubGenNovaKombSazek and the sort handlers. It must be set before
    ''' the form is shown, because Shown decides from it which panels are visible and which
    ''' generation path runs.
    ''' </summary>
    Public boVyvolZ_frmMDIseznZapa_VsKOKU As Boolean

    ''' <summary>
    ''' League text shown in txtLeague and written into the sure-bet header row and the combination
    ''' file header.
    ''' </summary>
    Public stLeague50_VsKOKU As String
    ''' <summary>
    ''' Match time in user time. The GMT time stored with sure bets is derived from it by
    ''' subtracting tsTimeSpanGMTtoUserCZkla.
    ''' </summary>
    Public daDateTimeMatchUser_VsKOKU As Date
    Public stMatch50_VsKOKU As String

    ''' <summary>
    ''' Key for deleting and inserting the SureBets A/B/C rows, and for finding the match odds in
    ''' ZalteVikTURBO download mode.
    ''' </summary>
    Public stEventID_VsKOKU As String   'Zkrácený název zápasu dle GMT - 50 zanku
    ''' <summary>
    ''' Shown in txtIDzapasu, passed into the combination file header, and used to look up the match
    ''' in the non-TURBO download mode.
    ''' </summary>
    Public loIdAutListMatch_VsKOKU As Long
    ''' <summary>
    ''' Resolved by FceSpoStaSouWom_ToIndRad_TABindeDown to the league row index used when odds are
    ''' reloaded. It is also stored in the SureBets A header row.
    ''' </summary>
    Public stSpo3Sta3Sou5Wom3_VsKOKU As String

    ''' <summary>
    ''' In test mode Shown forces this to False. The combination calls themselves take
    ''' optKOMBjenKLAS.Checked, not this field.
    ''' </summary>
    Public boJenKlas_1X2komb_VsKOKU As Boolean

#End Region

  ''' <summary>
  ''' Stays False from Load until the end of Shown. Every option and combo handler that recomputes
  ''' checks it first, so the Checked values Shown sets in code do not start extra, half-prepared
  ''' recalculations.
  ''' </summary>
  Dim boFormNaplnen As Boolean  'ABY NEDOSLO PRI NACTENI FORMULARE K PREPOMPAVANI
  ''' <summary>
  ''' Translated once in Load. It is written to labPocVet in red before each long computation, and
  ''' SubShowPocVet later replaces it with the black row count.
  ''' </summary>
  Dim stCekejteProsim As String
  ''' <summary>
  ''' Dirty flag for option changes that need the match odds reloaded. SubRefreshGrid reloads only
  ''' when it is True and clears it before reloading.
  ''' </summary>
  Dim boZmenaAKTsakaOrNab As Boolean

#Region "  Timer  -  procedura Resize Formu  "

  ''' <summary>
  ''' The periodic tick keeps the form within the MDI parent's limits even when only the parent was
  ''' resized, since Move and Resize of this form would not fire then.
  ''' </summary>
  Private Sub Timer1_Tick(ByVal sender As System.Object _
                          , ByVal e As System.EventArgs) _
          Handles Timer1.Tick
    ' False means the normal-state branch may shrink or move the form but never grows it.
    SubMoveResize(False)
  End Sub

  Private Sub frmMDIvstuKoKu_Resize(ByVal sender As Object _
                                    , ByVal e As System.EventArgs) _
          Handles Me.Resize
    SubMoveResize(False)
  End Sub

  Private Sub frmMDIvstuKoKu_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
    SubMoveResize(False)
  End Sub

  ''' <summary>
  ''' Keeps the form at least 990 px wide and 648 px high inside frmMDIparent. The form is moved
  ''' first, then shrunk, and maximized only when nothing else fits. boINIT allows growing to the
  ''' parent's free height once, at load. The grid and the row-count label always follow the final
  ''' form height.
  ''' </summary>
  Private Sub SubMoveResize(ByVal boINIT As Boolean)
    Dim intAddWiForm As Integer
    Dim intAddHeForm As Integer
    Dim stAddForm As String

    '__ Test Velikosti parentu MDI a diferenční rozdíly k velikostním limitům
    With frmMDIparent
      Dim stAddParent As String


      ' Negative positions are clamped first. This runs even in single-form mode, which exits
      ' right after.
      If Me.Left < 0 Then Me.Left = 0
      If Me.Top < 0 Then Me.Top = 0

      ' In single-form mode the grid height and label position below are not recalculated either.
      If frmMDIparent.boJen1Form Then Exit Sub 'KONEC

      stAddParent = "Wi=" & CStr(.Width) _
                    & " MinWi=" & CStr(990) _
                    & " He=" & CStr(.Height) _
                    & " MinHe=" & CStr(648)

      ' A maximized form is restored to Normal at full height 1999 px only when the parent has
      ' room for it: width at least 990+20 px and height at least 1999+68 px.
      If Me.WindowState = FormWindowState.Maximized Then
        intAddWiForm = .Width - 990 - 20
        intAddHeForm = .Height - 1999 - 68  'DEFAULT VELIKOST Hlavniho Formu .. toto je vyska s listem kombinaci typu sazek
        If intAddWiForm >= 0 And intAddHeForm >= 0 Then
          Me.WindowState = FormWindowState.Normal
          Me.Height = 1999
          Me.Top = 0
        End If
      ElseIf Me.WindowState = FormWindowState.Normal Then
        stAddParent = "Wi=" & CStr(.Width) _
                      & " MinWi=" & CStr(990) _
                      & " He=" & CStr(.Height) _
                      & " MinHe=" & CStr(648) _
                      & "Me.Top=" & CStr(Me.Top) _
                      & "Me.Left=" & CStr(Me.Left)

        ' The form height counts as at most 1999 px when computing the free space.
        stAddForm = CStr(Math.Min(Me.Height, 1999))

        ' Free space right and below, with 20 px and 68 px reserved for the parent frame. Example:
        ' parent 1050 wide with Left 100 gives 1050-990-20-100 = -60.
        intAddWiForm = .Width - 990 - 20 - Me.Left
        intAddHeForm = CInt(.Height - CDbl(stAddForm) - 68 - Me.Top)

        If intAddWiForm < 0 Or intAddHeForm < 0 Then
          Dim intAddModSizHe As Integer
          Dim intAddModSiz As Integer
          ' A horizontal shortfall is absorbed by moving left if that keeps Left at or above 0.
          ' Example: Left 100 and shortfall -60 give Left 40 and no remaining shortfall.
          If intAddWiForm < 0 And Me.Left + intAddWiForm >= 0 Then
            Me.Left += intAddWiForm
            intAddWiForm = 0
          End If
          ' A vertical shortfall is first taken from Top. Example: parent height 900, form 700,
          ' Top 200 gives 900-700-68-200 = -68; since 68 < 200, Top becomes 132 and nothing
          ' remains.
          If intAddHeForm < 0 And Me.Top + intAddHeForm >= 0 Then
            intAddModSiz = CInt(Me.Top)
            If Math.Abs(intAddHeForm) < intAddModSiz Then
              Me.Top += intAddHeForm
              intAddHeForm = 0
            Else
              Me.Top = 0
              intAddHeForm += intAddModSiz
              intAddModSizHe = CInt(Me.Height - 648)
              If intAddModSizHe > 0 Then
                If Math.Abs(intAddHeForm) < intAddModSizHe Then
                  Me.Height += intAddHeForm
                  intAddHeForm = 0
                End If
              End If
              intAddModSiz += intAddHeForm
            End If
          End If
          ' Whatever shortfall is left is taken from the height when the form stays taller than 33
          ' px. Example: -100 on a 700 px form gives 600.
          If intAddHeForm < 0 AndAlso Math.Abs(intAddHeForm) < Me.Height - 33 Then
            Me.Height += intAddHeForm
            intAddHeForm = 0
          End If
          ' If the form still does not fit either way, it is maximized, and the maximized branch
          ' restores it later once the parent is large enough.
          If intAddWiForm < 0 Or intAddHeForm < 0 Then Me.WindowState = FormWindowState.Maximized
        ElseIf boINIT And intAddHeForm > 0 Then
          Me.Height = Me.Height + intAddHeForm
        End If

      End If 'If Me.WindowState = FormWindowState.Normal Then


      '_Velikost DataGridView
      DataGridViewVSTUKO.Height = 599 + (Me.Height - 648)

      'Umístění labelu s počtem kurzů - na úroveň DataGridView
      labPocVet.Top = DataGridViewVSTUKO.Top + DataGridViewVSTUKO.Height - labPocVet.Height

    End With  'frmMDIparent
  End Sub

  Private Sub frmMDIvstuKoKu_FormClosed(ByVal sender As Object _
                                        , ByVal e As System.Windows.Forms.FormClosedEventArgs) _
          Handles Me.FormClosed
    ' Stops the resize ticks so they do not run against a closed form.
    Timer1.Enabled = False
  End Sub

#End Region

#Region "  OPEN -  Procedury při otevírání formuláře  "

  Private Sub frmMDIvstuKoKu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' The connection string must be set before the first Fill, so the adapter reads the current
    ' SQLite database and not the designer default.
    Me.KombTypSazTableAdapter.Connection.ConnectionString = modDatabase.stConnectionString_ZalteVikSQLiAktualni
    Me.KombTypSazTableAdapter.Fill(Me.ZalteVikSQLiDataSet.KombTypSaz)

    ' Blocks the option handlers until Shown has finished setting defaults.
    boFormNaplnen = False
    Me.Timer1.Enabled = True
    Me.ShowIcon = False
    ' True lets this first layout pass grow the form to the parent's free height.
    SubMoveResize(True)

    boZmenaAKTsakaOrNab = False
    ' The record button stays disabled until a grid built from the current options exists. Shown
    ' enables it only in match mode.
    butEvidSureBets.Enabled = False

#Region "  Text's  in  Form  "

    '__ Panel Výber kurzu
    GroupBoxIN.Text = " " & FceTextJA("Základní typ kurzu") & " : "    'ABY TO PEKNE STOJELO + 2 mezery z kazde strany - viz. .Size
    GroupBoxSkupKur.Text = " " & FceTextJA("Skupina kurzů") & " : "
    optSkupKurSco.Text = FceStr1charToUp(FceTextJA("jen")) & " " & FceTextJA("Přesné výsledky")
    optSkupKurKon.Text = FceStr1charToUp(FceTextJA("jen")) & " " & FceTextJA("Konečné výsledky")
    optSkupKurGol.Text = FceStr1charToUp(FceTextJA("jen")) & " " & FceTextJA("Počet gólů")
    ' The goal-count group is offered only when boProfi is set.
    optSkupKurGol.Enabled = boProfi
    GroupBoxSORT.Text = " " & FceTextJA("Třídění") & " : "
    optSortKombi.Text = FceTextJA("kombinace")
    optSortNavrat.Text = FceTextJA("Návratnost") & "[%]"
    butKombSazekExist1X2.Text = FceTextJA("Existující kombinace sázek")
    butGenNovaKombSazek.Text = FceTextJA("Generovat novou kombinaci sázek") _
                               & "              ( " _
                               & FceTextJA("pro aktuální řádek") _
                               & " )"
    With DataGridViewVSTUKO
      ' Only columns 0-3, 5 and 6 get translated headers. Column 4 (B/L letters) and the hidden
      ' idAut column keep their designer headers.
      .Columns(CInt(0)).HeaderText = FceTextJA("Sázka") & " A"
      .Columns(CInt(1)).HeaderText = FceTextJA("Sázka") & " B"
      .Columns(CInt(2)).HeaderText = FceTextJA("Sázka") & " C"
      .Columns(CInt(3)).HeaderText = FceTextJA("Sázka") & " D"
      .Columns(CInt(5)).HeaderText = FceTextJA("Návratnost") & "[%]"
      .Columns(CInt(6)).HeaderText = FceStr1charToUp(FceTextJA("jen")) & "Bac&Lay"
    End With 'DataGridViewVSTUKO

    'Radek Nahore a Nadpisy v tabulce s kurzy
    labLeague.Text = FceTextJA("Soutěž") & " : "
    labMatch.Text = FceTextJA("Zápas") & " : "
    labDatCas.Text = FceTextJA("Datum") & "+" & FceTextJA("Čas") & " : "
    labIDzapasu.Text = "ID " & FceTextJA("zápasu") & " : "

    '__ Panel: Sázkařské burzy
    GroupBoxEXCH.Text = " " & FceTextJA("Sázkařské burzy") & " : "
    optEXCH0_jenNabidkyBAC.Text = FceTextJA("jen").ToUpper _
                         & " " & FceTextJA("nabídky") & " BAC, LAY"
    ' Only the English caption gets extra spaces, so its line breaks like the other languages.
    optEXCH1_pouzNabidka_BL.Text = "+1 " & FceTextJA("POUŽITELNÁ nabídka") _
                                 & IIf(enJazykAkt = enJazyk.enJazykEN, "     ", "") _
                                 & " ->B, ->L"
    optEXCHn_pouzNabidek_BL.Text = "+n " & FceTextJA("POUŽITELNÝCH nabídek") & " ->B, ->L"
    optEXCHa_vcetNabidek_BL.Text = FceTextJA("VČETNĚ VŠECH nabídek") & " ->B,->L"

    'GroupBoxVYBER
    GroupBoxVYBER.Text = " " & FceTextJA("Výběr") & " " & FceTextJA("kurzů") & " : "
    optVYBERjenAKTsaka.Text = FceTextJA("jen aktivní").ToUpper & " (Book/Exch)"
    optVYBERvsechnySAKA.Text = FceTextJA("všechny").ToUpper & " (Book/Exch)"
    chkSkupKurKon.Text = FceTextJA("Konečné výsledky")
    chkSkupKurSco.Text = FceTextJA("Přesné výsledky")
    chkSkupKurGol.Text = FceTextJA("Počet gólů")
    chkSkupKurGol.Enabled = boProfi

    'GroupBoxKOMB
    GroupBoxKOMB.Text = FceTextJA("Kombinace sázek") & " :"
    optKOMBjenKLAS.Text = FceTextJA("JEN (1X2) KLASICKÉ") & " ..."
    ' Per-language padding for the two-line radio caption. A language not listed keeps the
    ' designer text.
    Select Case enJazykAkt
      Case enJazyk.enJazykCZ
        optKOMBvyznHand.Text = "+ " & FceTextJA("významné").ToUpper _
                               & "        " & FceTextJA("s handicapy")
      Case enJazyk.enJazykDE
        optKOMBvyznHand.Text = "+ " & FceTextJA("významné").ToUpper _
                               & "  " & FceTextJA("s handicapy")
      Case enJazyk.enJazykEN
        optKOMBvyznHand.Text = "+ " & FceTextJA("významné").ToUpper _
                               & "   " & FceTextJA("s handicapy")
    End Select
    optKOMBvcetHand.Text = FceTextJA("VČETNĚ handicapů") & " ..."
    'butPrepocitat
    If enJazykAkt = enJazyk.enJazykDE Then
      butPrepocitat.Text = Trim(FceTextJA(" kombinace")) _
                           & " " & FceTextJA("Přepočítat")
    Else
      butPrepocitat.Text = FceTextJA("Přepočítat") & FceTextJA(" kombinace")
    End If

    'GroupBoxSKUP_KURZU
    butEvidSureBets.Text = "" & FceTextJA("Evidovat kombinace") _
                           & vbCrLf & "( " _
                           & FceTextJA("Jisté sázky") _
                           & " " & FceTextJA("pro zápas") _
                           & " )"

    '------ private konstanty ---- globalni konstanty
    stCekejteProsim = FceTextJA("Čekejte prosím") & " ..."

#End Region


  End Sub

  ''' <summary>
  ''' Finishes setup once the form is visible. Match mode generates and sorts combinations by
  ''' return. Test mode restores the last used odds group and basic type and generates combinations
  ''' for them. Both paths end by enabling the option handlers.
  ''' </summary>
  Private Sub frmMDIvstuKoKu_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

    'SKRYJ NAZVY Z SEQNAM - protoze jsou nacteny z vyvolavace
    txtMatch.Visible = boVyvolZ_frmMDIseznZapa_VsKOKU
    labMatch.Visible = boVyvolZ_frmMDIseznZapa_VsKOKU
    txtLeague.Visible = boVyvolZ_frmMDIseznZapa_VsKOKU
    labLeague.Visible = boVyvolZ_frmMDIseznZapa_VsKOKU
    txtDatCas.Visible = boVyvolZ_frmMDIseznZapa_VsKOKU
    labDatCas.Visible = boVyvolZ_frmMDIseznZapa_VsKOKU
    txtIDzapasu.Visible = boVyvolZ_frmMDIseznZapa_VsKOKU
    labIDzapasu.Visible = boVyvolZ_frmMDIseznZapa_VsKOKU
    ' The odds-group and basic-type pickers and the two file buttons are for test mode only. The
    ' match fields and sort options are for match mode only.
    Me.Panel1.Visible = Not boVyvolZ_frmMDIseznZapa_VsKOKU
    Me.GroupBoxIN.Visible = Not boVyvolZ_frmMDIseznZapa_VsKOKU
    butGenNovaKombSazek.Visible = Not boVyvolZ_frmMDIseznZapa_VsKOKU
    butKombSazekExist1X2.Visible = Not boVyvolZ_frmMDIseznZapa_VsKOKU

    GroupBoxSORT.Visible = boVyvolZ_frmMDIseznZapa_VsKOKU

    If boVyvolZ_frmMDIseznZapa_VsKOKU Then
      txtMatch.Text = Me.stMatch50_VsKOKU
      txtLeague.Text = Me.stLeague50_VsKOKU
      ' Same format that SubGenNovaKombSazek later slices by fixed character positions.
      txtDatCas.Text = Format(daDateTimeMatchUser_VsKOKU, "dd.MM.yyyy HH:mm")
      txtIDzapasu.Text = CStr(Me.loIdAutListMatch_VsKOKU)

      butEvidSureBets.Visible = True

      Me.boJenKlas_1X2komb_VsKOKU = Me.boJenKlas_1X2komb_VsKOKU

      GroupBoxKOMB.Visible = True
      ' These defaults match the arguments of the first SubKombTypSaz call below: classic only,
      ' final and exact results on, goal counts on.
      optKOMBjenKLAS.Checked = True
      chkSkupKurKon.Checked = True
      chkSkupKurSco.Checked = True

      GroupBoxVYBER.Visible = True
      optVYBERjenAKTsaka.Checked = True

      PanelEXCH.Visible = True
      PanelVYBER.Visible = True
      PanelKOMB.Visible = True

      ' The module-level exchange mode is set directly, because the option handler that would set
      ' it returns early while boFormNaplnen is False.
      optEXCH1_pouzNabidka_BL.Checked = True
      enEXCH01nA_nabidky_BLfrm = enEXCH01nA_Nabidky_BLtyp.enEXCH1_pouzNabidka_BL

      butPrepocitat.Visible = True

      'GENEROVANI KOMBINACI typu SAZEK
      labPocVet.Text = stCekejteProsim
      labPocVet.ForeColor = Drawing.Color.Red
      ' Refresh paints the red wait text before the long computation blocks the UI thread.
      Me.Refresh()

      ' The second argument, -1, and the trailing 0 differ from the test-mode calls, which pass a
      ' concrete basic type and omit the last argument.
      SubKombTypSaz(enSubKombTypSaz_Rezim.enDY_ZERO_puvKURY_nepriprav _
                    , -1 _
                    , optKOMBjenKLAS.Checked _
                    , True _
                    , True _
                    , True _
                    , enEXCH01nA_nabidky_BLfrm _
                    , 0)

      optSkupKurSco.Checked = True 'VOLBA SKUPINY KURZU
      enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursuSco
      ' -1 is kept as the last basic type. If test mode opens later, it sees this negative value
      ' and clears and re-prepares the combination table.
      shTypKurzuPrvPOSL = -1    'UVODNI PRVNI NASTAVENI ............PUVODNE BYLO = 1

      FcePrepisParamVer_shTypKurzuPRV(shTypKurzuPrvPOSL)

      optSortNavrat.Checked = True 'PRO HLAVNI FORM frmMDIseznZapa
      ' Sorted by return descending, to match optSortNavrat checked on the line above.
      KombTypSazTableAdapter.FillBy_stKoefZlodDESC(Me.ZalteVikSQLiDataSet.KombTypSaz)    'NUTNE VOLAT ZVLAST - Pri Berse opacne spatne - sort opacne point
      SubShowPocVet()

      ' The grid now matches the options, so nothing is dirty and recording is allowed. Without
      ' the odds in the arrays (TURBO keeps none in the database) they are read from the league.
      Me.boZmenaAKTsakaOrNab = False
      If Not Me.boUSEarBookmaKOKU Then SubRefreshGrid(True)
      butEvidSureBets.Enabled = True

    Else
      labPocVet.Text = stCekejteProsim
      labPocVet.ForeColor = Drawing.Color.Red
      Me.Refresh()

      butEvidSureBets.Visible = False

      ' Test mode always starts with all handicaps, exchange mode +1 and all bookmakers/exchanges,
      ' whatever was chosen before.
      Me.boJenKlas_1X2komb_VsKOKU = False
      optKOMBjenKLAS.Checked = False
      optKOMBvcetHand.Checked = True
      optEXCH1_pouzNabidka_BL.Checked = True
      enEXCH01nA_nabidky_BLfrm = enEXCH01nA_Nabidky_BLtyp.enEXCH1_pouzNabidka_BL
      optVYBERvsechnySAKA.Checked = True

      'DEFAULT PRIPRAVNE FUNKCE DLE TYPU KOMBINACI SAZEK
      GroupBoxEXCH.Visible = False
      GroupBoxVYBER.Visible = False
      GroupBoxKOMB.Visible = False
      PanelEXCH.Visible = False
      PanelVYBER.Visible = False
      PanelKOMB.Visible = False
      butPrepocitat.Visible = False

      '====================================== P Ř I P R A V N E   F U N K C E ==========================================
      If shTypKurzuPrvPOSL < 0 Then 'P Ř I P R A V N Ě:  SPOLECNY RADEK POD HLAVICKU PRO KURZY ZBURZ


        KombTypSazTableAdapter.DeleteQuery_ALL()

        If enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursuSco _
           Or enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursuGol Then 'ZDE JE JEN OMEZENO ON CHANGE NASTAVENIM VYPLNIT VIDITELNE POLE SELECTINDEX=0
          shTypKurzuPrvPOSL = 1
        Else
          shTypKurzuPrvPOSL = 38
        End If

      End If

      '_____________________________________________________________



      Select Case enSkupKurzuCmbPOSL
        Case enSkupKursu.enSkupKursuSco
          optSkupKurSco.Checked = True
          System.Windows.Forms.Application.DoEvents()
          SubKombTypSaz(enSubKombTypSaz_Rezim.enDY_ZERO_puvKury_s_SubZAC_1x2komb _
                        , shTypKurzuPrvPOSL _
                        , optKOMBjenKLAS.Checked _
                        , False _
                        , True _
                        , False _
                        , enEXCH01nA_nabidky_BLfrm)

        Case enSkupKursu.enSkupKursuGol
          optSkupKurGol.Checked = True
          System.Windows.Forms.Application.DoEvents()
          enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursuGol

          ' Goal-count generation passes False, False, True for the final, exact and goal flags.
          ' The combo is refilled only after this call.
          SubKombTypSaz(enSubKombTypSaz_Rezim.enDY_ZERO_puvKury_s_SubZAC_1x2komb _
                        , shTypKurzuPrvPOSL _
                        , optKOMBjenKLAS.Checked _
                        , False _
                        , False _
                        , True _
                        , enEXCH01nA_nabidky_BLfrm)

          '____________________________!!!!!!!_________________
          'PRED SubNaplnComboboxZaklTypKurzu je nutne vytvorit polozky TYAK()  - tj po volani SubKombTypSaz
          SubNaplnComboboxZaklTypKurzu(cmbZaklTypKurzu, True, True)

        ' The handicap group Han3 is shown and stored as the final-result group.
        Case enSkupKursu.enSkupKursu1X2, enSkupKursu.enSkupKursuHan3
          optSkupKurKon.Checked = True
          System.Windows.Forms.Application.DoEvents()
          enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursu1X2

          SubKombTypSaz(enSubKombTypSaz_Rezim.enDY_ZERO_puvKury_s_SubZAC_1x2komb _
                        , shTypKurzuPrvPOSL _
                        , optKOMBjenKLAS.Checked _
                        , True _
                        , False _
                        , False _
                        , enEXCH01nA_nabidky_BLfrm)

          '____________________________!!!!!!!_________________
          SubNaplnComboboxZaklTypKurzu(cmbZaklTypKurzu, False, True) 'PRED SubNaplnComboboxZaklTypKurzu je nutne vytvorit polozky TYAK()  - tj po volani SubKombTypSaz

        Case Else
          optSkupKurKon.Checked = True
          System.Windows.Forms.Application.DoEvents()
          enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursu1X2

          SubKombTypSaz(enSubKombTypSaz_Rezim.enDY_ZERO_puvKury_s_SubZAC_1x2komb _
                        , shTypKurzuPrvPOSL _
                        , optKOMBjenKLAS.Checked _
                        , True _
                        , False _
                        , False _
                        , enEXCH01nA_nabidky_BLfrm)


          SubNaplnComboboxZaklTypKurzu(cmbZaklTypKurzu, False, True) 'PRED SubNaplnComboboxZaklTypKurzu je nutne vytvorit polozky TYAK()  - tj po volani SubKombTypSaz

      End Select

      '__Vzdy musis obskatat tabulku s polickami ROK.GOA nebo ROK.HAN
      KombTypSazTableAdapter.Fill(Me.ZalteVikSQLiDataSet.KombTypSaz)


      ' Exact results have no basic-type choice, so the combo is hidden. The other groups select
      ' the combo entry for the remembered type.
      If enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursuSco Then
        cmbZaklTypKurzu.Visible = False
      Else
        cmbZaklTypKurzu.Visible = True
        SubNastavSelectIndexComboBoxu(cmbZaklTypKurzu, shTypKurzuPrvPOSL)   'POSTAVENI SELECTINDEXU S HODNOTOU=CmbZaklTypKurzu.Items(1) na  "38.1X22" === ROCNI DATA a ne CTVRTLETNI "38.1X2.Q2-4rotate(ROK)"
      End If
      SubShowPocVet()

    End If 'If boVyvolZ_frmMDIseznZapa_VsKOKU Then

    '======SPOLECNE=========

    boFormNaplnen = True
    SubAktuZobrTlac()

  End Sub

  ''' <summary>
  ''' The count comes from the form's bound KombTypSaz table, so it is correct only after a Fill.
  ''' The black colour also clears the red wait state.
  ''' </summary>
  Private Sub SubShowPocVet()
    labPocVet.Text = CStr(Me.ZalteVikSQLiDataSet.KombTypSaz.Count)
    labPocVet.ForeColor = Drawing.Color.Black
  End Sub

  Private Sub SubAktuZobrTlac()
    butKombSazekExist1X2.Visible = Not boVyvolZ_frmMDIseznZapa_VsKOKU
    ' Generating a new combination needs a grid row, so the button shows only when the table has
    ' rows.
    butGenNovaKombSazek.Visible = Me.ZalteVikSQLiDataSet.KombTypSaz.Count > 0
  End Sub

#End Region  'OPEN  -  Procedury při otevírání formuláře

  '__Select button for optSkupKurCut    - jen Kconec nebo jen Sco vysledky
  Private Sub optSkupKurSco_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles optSkupKurSco.CheckedChanged
    If boFormNaplnen = False Then Exit Sub


    cmbZaklTypKurzu.Visible = Not optSkupKurSco.Checked
    If optSkupKurSco.Checked = True Then

      labPocVet.Text = stCekejteProsim
      labPocVet.ForeColor = Drawing.Color.Red
      Me.Refresh()
      enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursuSco
      ' Exact results always restart from basic type 3 and leave the combo untouched, since it is
      ' hidden in this group.
      shTypKurzuPrvPOSL = 3
      SubKombTypSaz(enSubKombTypSaz_Rezim.enDY_ZERO_puvKury_s_SubZAC_1x2komb _
                    , shTypKurzuPrvPOSL _
                    , optKOMBjenKLAS.Checked _
                    , False _
                    , True _
                    , False _
                    , enEXCH01nA_nabidky_BLfrm)
      FcePrepisParamVer_shTypKurzuPRV(shTypKurzuPrvPOSL)

      KombTypSazTableAdapter.Fill(Me.ZalteVikSQLiDataSet.KombTypSaz)
      SubShowPocVet()
    End If
    SubAktuZobrTlac()


  End Sub

  Private Sub optSkupKurKon_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles optSkupKurKon.CheckedChanged

    If boFormNaplnen = False Then Exit Sub


    cmbZaklTypKurzu.Visible = Not optSkupKurSco.Checked
    If optSkupKurKon.Checked = True Then


      labPocVet.Text = stCekejteProsim
      labPocVet.ForeColor = Drawing.Color.Red
      Me.Refresh()
      ' The combo is refilled and reset to type 38 only when coming from another group.
      ' Re-entering the same group keeps the current type.
      If enSkupKurzuCmbPOSL <> enSkupKursu.enSkupKursu1X2 Then
        enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursu1X2
        SubNaplnComboboxZaklTypKurzu(cmbZaklTypKurzu, False, False)
        shTypKurzuPrvPOSL = 38
        SubNastavSelectIndexComboBoxu(cmbZaklTypKurzu, shTypKurzuPrvPOSL)
      End If
      SubKombTypSaz(enSubKombTypSaz_Rezim.enDY_ZERO_puvKury_s_SubZAC_1x2komb _
                    , shTypKurzuPrvPOSL _
                    , optKOMBjenKLAS.Checked _
                    , True _
                    , False _
                    , False _
                    , enEXCH01nA_nabidky_BLfrm)
      FcePrepisParamVer_shTypKurzuPRV(shTypKurzuPrvPOSL)
      KombTypSazTableAdapter.Fill(Me.ZalteVikSQLiDataSet.KombTypSaz)
      SubShowPocVet()
    End If
    SubAktuZobrTlac()
  End Sub

  Private Sub optSkupKurGol_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles optSkupKurGol.CheckedChanged

    If boFormNaplnen = False Then Exit Sub


    cmbZaklTypKurzu.Visible = Not optSkupKurSco.Checked
    If optSkupKurGol.Checked = True Then


      labPocVet.Text = stCekejteProsim
      labPocVet.ForeColor = Drawing.Color.Red
      Me.Refresh()
      If enSkupKurzuCmbPOSL <> enSkupKursu.enSkupKursuGol Then
        enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursuGol
        ' The goal-count list is loaded and index 1 is selected together with type 1, so the combo
        ' and the stored type agree.
        SubNaplnComboboxZaklTypKurzu(cmbZaklTypKurzu, True, False)
        shTypKurzuPrvPOSL = 1
        cmbZaklTypKurzu.SelectedIndex = 1
      End If
      SubKombTypSaz(enSubKombTypSaz_Rezim.enDY_ZERO_puvKury_s_SubZAC_1x2komb _
                    , shTypKurzuPrvPOSL _
                    , optKOMBjenKLAS.Checked _
                    , False _
                    , False _
                    , True _
                    , enEXCH01nA_nabidky_BLfrm)

      FcePrepisParamVer_shTypKurzuPRV(shTypKurzuPrvPOSL)
      KombTypSazTableAdapter.Fill(Me.ZalteVikSQLiDataSet.KombTypSaz)
      SubShowPocVet()
    End If
    SubAktuZobrTlac()

  End Sub

  '__ Select Vlastni Typ Kurzu
  Private Sub cmbZaklTypKurzu_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) _
          Handles cmbZaklTypKurzu.DropDownClosed

    If boFormNaplnen = False Then Exit Sub

    With cmbZaklTypKurzu
      'UZIVATELES
      If enSkupKurzuCmbPOSL = enSkupKursu.enSkupKursu1X2 Then
        ' Indexes 0 and 1 are used directly as the type number. Example: index 1 gives type 1.
        ' Later entries are converted from their text by FceTextToTypKur.
        If .SelectedIndex <= 1 Then
          shTypKurzuPrvPOSL = CShort(.SelectedIndex)
        Else
          shTypKurzuPrvPOSL = CShort(FceTextToTypKur(CStr(.SelectedItem)))
        End If

        labPocVet.Text = stCekejteProsim
        labPocVet.ForeColor = Drawing.Color.Red
        Me.Refresh()
        ' The final-result group generates with flags True, False, False. The goal group below
        ' uses False, False, True.
        SubKombTypSaz(enSubKombTypSaz_Rezim.enDY_ZERO_puvKury_s_SubZAC_1x2komb _
                      , shTypKurzuPrvPOSL _
                      , optKOMBjenKLAS.Checked _
                      , True _
                      , False _
                      , False _
                      , enEXCH01nA_nabidky_BLfrm)
      Else
        If .SelectedIndex <= 1 Then
          shTypKurzuPrvPOSL = CShort(.SelectedIndex)
        Else
          shTypKurzuPrvPOSL = CShort(FceTextToTypKur(CStr(.SelectedItem)))
        End If

        labPocVet.Text = stCekejteProsim
        labPocVet.ForeColor = Drawing.Color.Red
        Me.Refresh()
        SubKombTypSaz(enSubKombTypSaz_Rezim.enDY_ZERO_puvKury_s_SubZAC_1x2komb _
                      , shTypKurzuPrvPOSL _
                      , optKOMBjenKLAS.Checked _
                      , False _
                      , False _
                      , True _
                      , enEXCH01nA_nabidky_BLfrm)
      End If

      FcePrepisParamVer_shTypKurzuPRV(shTypKurzuPrvPOSL)
      KombTypSazTableAdapter.Fill(Me.ZalteVikSQLiDataSet.KombTypSaz)
      SubShowPocVet()
      SubAktuZobrTlac()
    End With 'With cmbZaklTypKurzu
  End Sub

  ''' <summary>
  ''' Sorting applies only in match mode, where the sort box is visible. The table is re-read from
  ''' the database instead of re-sorting the bound rows.
  ''' </summary>
  Private Sub optSortKombi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
          Handles optSortKombi.Click

    If boFormNaplnen = False Then Exit Sub

    If boVyvolZ_frmMDIseznZapa_VsKOKU = False Then Exit Sub

    KombTypSazTableAdapter.Fill(Me.ZalteVikSQLiDataSet.KombTypSaz)
    SubShowPocVet()
    SubAktuZobrTlac()

  End Sub

  Private Sub optSortNavrat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
          Handles optSortNavrat.Click

    If boFormNaplnen = False Then Exit Sub

    If boVyvolZ_frmMDIseznZapa_VsKOKU = False Then Exit Sub

    ' FillBy_stKoefZlodDESC returns the rows ordered by return, highest first.
    KombTypSazTableAdapter.FillBy_stKoefZlodDESC(Me.ZalteVikSQLiDataSet.KombTypSaz)
    SubShowPocVet()
    SubAktuZobrTlac()

  End Sub

#Region "  SUB  -  GENERUJ NOVOU KOMBINACI SAZEK   "

  ''' <summary>
  ''' The hidden idAut column identifies the row, so this works under either sort order.
  ''' </summary>
  Private Sub DataGridViewVSTUKO_DoubleClick(ByVal sender As Object _
                                             , ByVal e As System.EventArgs) Handles DataGridViewVSTUKO.DoubleClick
    If DataGridViewVSTUKO.CurrentRow Is Nothing Then Exit Sub
    SubGenNovaKombSazek(CInt(DataGridViewVSTUKO.CurrentRow.Cells("idAut").Value))
  End Sub

  Private Sub butGenNovaKombSazek_Click(ByVal sender As Object _
                                        , ByVal e As System.EventArgs) Handles butGenNovaKombSazek.Click
    SubGenNovaKombSazek(CInt(DataGridViewVSTUKO.CurrentRow.Cells("idAut").Value))
  End Sub

  ''' <summary>
  ''' Opens a file dialog for a saved combination file. On success, the chosen file and the second
  ''' path output of FceFileToStrOpenDial are passed to FceFrmSureBets_1to3.
  ''' </summary>
  Private Sub butKombSazekExist1X2_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
          Handles butKombSazekExist1X2.Click
    Dim stExHDlgF_Fi As String = ""
    Dim stAdruS As String = ""

    If FceFileToStrOpenDial(stExHDlgF_Fi, stAdr_Sure, stAdruS _
                            , FceTextJA("NAČTENÍ OBSAHU FORMULÁŘE") _
                            & " " & FceTextJA("z textového souboru") _
                            , enFileTyp.enFile1X2) Then
      With frmMDIsureBets
        frmMDIparent.FceFrmSureBets_1to3(False, False, 0, "", "", "", "", stExHDlgF_Fi, stAdruS, "", "")
      End With
    End If

  End Sub

  ''' <summary>
  ''' Builds a new combination file for one KombTypSaz row and opens it through the parent form. It
  ''' writes one header and one line per leg: A and B always, C and D only when their type code is
  ''' above 0. Test mode uses arKurTest odds in EUR. Match mode takes the best bookmaker or exchange
  ''' odds for each leg.
  ''' </summary>
  Private Sub SubGenNovaKombSazek(ByVal id_AUT As Integer)

    ' A separate adapter and table read all rows fresh from the database, so the row is found by
    ' idAut independently of the grid's sort and binding.
    Dim taCurr As New ZalteVikSQLiDataSetTableAdapters.KombTypSazTableAdapter
    Dim daCurrListOddsRow As New ZalteVikSQLiDataSet.KombTypSazDataTable
    taCurr.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
    taCurr.Fill(daCurrListOddsRow)
    SubShowPocVet()
    Dim drCurr As ZalteVikSQLiDataSet.KombTypSazRow

    Dim enBookExch As ENtk
    Dim enIdAutCurr As ENtk
    'PUVODNI KURZY
    Dim stTypKurz As String
    Dim sgOddsCurr As Single
    Dim sgNavrat As Single
    Dim sgKurzFCE As Single

    Dim stTypKur_FCE As String
    Dim inEnBexCur As Short

    Dim inEnBexCurCHANGE As Short
    Dim enIdAutCurrCHANGE As ENtk
    Dim stTypKurzCHANGE As String
    Dim sgOddsCurrCHANGE As Single
    Dim sgNavratCHANGE As Single

    Dim shTYAKA, shTYAKB, shTYAKC, shTYAKD As Short
    Dim st_BL_abcd As String
    Dim stKonstHeaderSure As String

    Dim stLeague As String
    Dim stMatch As String
    Dim stDatCas As String
    Dim stTypKurz_A As String
    Dim stTypKurz_B As String
    Dim stTypKurz_C As String
    Dim stTypKurz_D As String

    stTypKurz = ""
    stTypKurzCHANGE = ""

    With Me.DataGridViewVSTUKO
      ' The four leg type codes and the letters of legs switched to the exchange offer are read
      ' from this one row.
      drCurr = daCurrListOddsRow.FindByidAut(id_AUT)
      shTYAKA = CShort(drCurr("inEnTypKurA"))
      shTYAKB = CShort(drCurr("inEnTypKurB"))
      shTYAKC = CShort(drCurr("inEnTypKurC"))
      shTYAKD = CShort(drCurr("inEnTypKurD"))
      st_BL_abcd = drCurr.st_BL_abcd
    End With 'Me.DataGridViewVSTUKO

    stDatCas = ""
    stLeague = ""
    stMatch = ""
    stTypKurz_A = ""
    stTypKurz_B = ""
    stTypKurz_C = ""
    stTypKurz_D = ""

    If boVyvolZ_frmMDIseznZapa_VsKOKU Then 'POKUD JE VYVOLANO ze seznzap
      ' The fixed "dd.MM.yyyy HH:mm" layout is what the Mid calls below depend on. Day is
      ' characters 1-2, month 4-5, year 7-10, hour 12-13 and minute 15-16.
      stDatCas = Format(daDateTimeMatchUser_VsKOKU, "dd.MM.yyyy HH:mm")
      stMatch = Me.stMatch50_VsKOKU
      stLeague = Me.stLeague50_VsKOKU
    Else 'pokud je vyvolano z hlavniho menu

      ' Test mode has no real match, so it uses today at 17:00 and a generic home-away title in
      ' the current language.
      stDatCas = Format(Today, "dd.MM.yyyy 17:00")
      Select Case enJazykAkt
        Case enJazyk.enJazykCZ
          stMatch = "Domácí - Hosté"
        Case enJazyk.enJazykDE
          stMatch = "Gastgeber - Gäste"
        Case Else ':   .enJazykEN
          stMatch = "Home - Away"
      End Select
      stLeague = ""

    End If ' If  ... = True Then

    ' -1 and the empty third text are passed as they stand. loIdAutListMatch_VsKOKU goes in even
    ' in test mode.
    stKonstHeaderSure = frmMDIsureBets.FceGenerujHlavickuVstupSouboruSURE(Mid(stDatCas, 1, 2), Mid(stDatCas, 4, 2), Mid(stDatCas, 7, 4), Mid(stDatCas, 12, 2), Mid(stDatCas, 15, 2), -1 _
                                                          , stLeague, "", stMatch, loIdAutListMatch_VsKOKU)

    If boVyvolZ_frmMDIseznZapa_VsKOKU = False Then 'pokud je vyvolano z hlavniho menu
      ' Test-mode legs get labels BooX, BooY, BooZ (C and D both use BooZ) and the test odds for
      ' their type code.
      stTypKurz_A = "~" & FceTypKurText(CType(shTYAKA, ENtk)) & "~BooX"
      frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stKonstHeaderSure, 0, stTypKurz_A _
                                                 , CStr(arKurTest(shTYAKA)) _
                                                 , "0" _
                                                 , "EUR" _
                                                 , "N" _
                                                 , "EUR" _
                                                 , "0" _
                                                 , "" _
                                                 , "")
    Else
      ' arTypKurBase maps the leg type to its base type. SubMaxKurzBookExchBASE_ToTypKurKURZ fills
      ' the by-reference outputs with the default choice and, separately, the CHANGE alternative.
      enIdAutCurr = CType(arTypKurBase(CInt(shTYAKA)), ENtk)
      SubMaxKurzBookExchBASE_ToTypKurKURZ(False, enIdAutCurr _
                                          , inEnBexCur _
                                          , enBookExch _
                                          , stTypKurz, sgOddsCurr, sgNavrat _
                                          , sgKurzFCE _
                                          , True _
                                          , inEnBexCurCHANGE _
                                          , enIdAutCurrCHANGE _
                                          , stTypKurzCHANGE _
                                          , sgOddsCurrCHANGE _
                                          , sgNavratCHANGE _
                                          , False)

      ' A leg uses the CHANGE values only when its letter is in st_BL_abcd and the CHANGE channel
      ' is not -999. Example: with "AC", legs A and C switch and B and D keep the default.
      If InStr(st_BL_abcd, "A") = 0 OrElse inEnBexCurCHANGE = -999 Then
        stTypKur_FCE = FceTypKurText(enBookExch)
      Else
        stTypKur_FCE = FceTypKurText(enIdAutCurrCHANGE)
        stTypKurz = stTypKurzCHANGE
        inEnBexCur = inEnBexCurCHANGE
        sgOddsCurr = sgOddsCurrCHANGE
      End If


      ' The leg text is type, tilde, type name, tilde, short channel name. The channel code is
      ' used for both currency fields.
      stTypKurz_A = stTypKurz & "~" & stTypKur_FCE & "~" & FceSazKanNazZkr5(inEnBexCur)
      frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stKonstHeaderSure, 0, stTypKurz_A _
                                                 , CStr(sgOddsCurr) _
                                                 , "0" _
                                                 , FceSazKanKod_MeShIn(inEnBexCur) _
                                                 , "N" _
                                                 , FceSazKanKod_MeShIn(inEnBexCur) _
                                                 , "0" _
                                                 , "" _
                                                 , "")

    End If
    If boVyvolZ_frmMDIseznZapa_VsKOKU = False Then 'pokud je vyvolano z hlavniho menu
      stTypKurz_B = "~" & FceTypKurText(CType(shTYAKB, ENtk)) & "~BooY"
      frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stKonstHeaderSure, 1, stTypKurz_B _
                                                          , CStr(arKurTest(shTYAKB)) _
                                                          , "0" _
                                                          , "EUR" _
                                                          , "N" _
                                                          , "EUR" _
                                                          , "0" _
                                                          , "" _
                                                          , "")
    Else
      ' The outputs are shared by all four legs and overwritten by each call, so each leg line
      ' must be written before the next call.
      enIdAutCurr = CType(arTypKurBase(shTYAKB), ENtk)
      SubMaxKurzBookExchBASE_ToTypKurKURZ(False, enIdAutCurr _
                                          , inEnBexCur _
                                          , enBookExch _
                                          , stTypKurz, sgOddsCurr, sgNavrat _
                                          , sgKurzFCE _
                                          , True _
                                          , inEnBexCurCHANGE _
                                          , enIdAutCurrCHANGE _
                                          , stTypKurzCHANGE _
                                          , sgOddsCurrCHANGE _
                                          , sgNavratCHANGE _
                                          , False)
      If InStr(st_BL_abcd, "B") = 0 OrElse inEnBexCurCHANGE = -999 Then
        stTypKur_FCE = FceTypKurText(enBookExch)
      Else
        stTypKur_FCE = FceTypKurText(enIdAutCurrCHANGE)
        stTypKurz = stTypKurzCHANGE
        inEnBexCur = inEnBexCurCHANGE
        sgOddsCurr = sgOddsCurrCHANGE
      End If

      stTypKurz_B = stTypKurz & "~" & stTypKur_FCE & "~" & FceSazKanNazZkr5(inEnBexCur)
      frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stKonstHeaderSure, 1, stTypKurz_B _
                                        , CStr(sgOddsCurr) _
                                        , "0" _
                                        , FceSazKanKod_MeShIn(inEnBexCur) _
                                        , "N" _
                                        , FceSazKanKod_MeShIn(inEnBexCur) _
                                        , "0" _
                                        , "" _
                                        , "")
    End If
    ' A code of 0 or less means the combination has no leg C.
    If shTYAKC > 0 Then
      If boVyvolZ_frmMDIseznZapa_VsKOKU = False Then 'pokud je vyvolano z hlavniho menu
        stTypKurz_C = "~" & FceTypKurText(CType(shTYAKC, ENtk)) & "~BooZ"
        frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stKonstHeaderSure, 2, stTypKurz_C _
                                                   , CStr(arKurTest(shTYAKC)) _
                                                   , "0" _
                                                   , "EUR" _
                                                   , "N" _
                                                   , "EUR" _
                                                   , "0" _
                                                   , "" _
                                                   , "")
      Else

        enIdAutCurr = CType(arTypKurBase(shTYAKC), ENtk)

        SubMaxKurzBookExchBASE_ToTypKurKURZ(False, enIdAutCurr _
                                          , inEnBexCur _
                                          , enBookExch _
                                          , stTypKurz, sgOddsCurr, sgNavrat _
                                          , sgKurzFCE _
                                          , True _
                                          , inEnBexCurCHANGE _
                                          , enIdAutCurrCHANGE _
                                          , stTypKurzCHANGE _
                                          , sgOddsCurrCHANGE _
                                          , sgNavratCHANGE _
                                          , False)

        If InStr(st_BL_abcd, "C") = 0 OrElse inEnBexCurCHANGE = -999 Then
          stTypKur_FCE = FceTypKurText(enBookExch)
        Else
          stTypKur_FCE = FceTypKurText(enIdAutCurrCHANGE)
          stTypKurz = stTypKurzCHANGE
          inEnBexCur = inEnBexCurCHANGE
          sgOddsCurr = sgOddsCurrCHANGE
        End If


        stTypKurz_C = stTypKurz & "~" & stTypKur_FCE & "~" & FceSazKanNazZkr5(inEnBexCur)
        frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stKonstHeaderSure, 2, stTypKurz_C _
                                          , CStr(sgOddsCurr) _
                                          , "0" _
                                          , FceSazKanKod_MeShIn(inEnBexCur) _
                                          , "N" _
                                          , FceSazKanKod_MeShIn(inEnBexCur) _
                                          , "0" _
                                          , "" _
                                          , "")

      End If

    End If
    ' Same rule for leg D. Line indexes 0-3 keep the legs in A-D order in the file.
    If shTYAKD > 0 Then
      If boVyvolZ_frmMDIseznZapa_VsKOKU = False Then 'pokud je vyvolano z hlavniho menu
        stTypKurz_D = "~" & FceTypKurText(CType(shTYAKD, ENtk)) & "~BooZ"
        frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stKonstHeaderSure, 3, stTypKurz_D _
                                                   , CStr(arKurTest(shTYAKD)) _
                                                   , "0" _
                                                   , "EUR" _
                                                   , "N" _
                                                   , "EUR" _
                                                   , "0" _
                                                   , "" _
                                                   , "")
      Else
        enIdAutCurr = CType(arTypKurBase(shTYAKD), ENtk)

        SubMaxKurzBookExchBASE_ToTypKurKURZ(False, enIdAutCurr _
                                          , inEnBexCur _
                                          , enBookExch _
                                          , stTypKurz, sgOddsCurr, sgNavrat _
                                          , sgKurzFCE _
                                          , True _
                                          , inEnBexCurCHANGE _
                                          , enIdAutCurrCHANGE _
                                          , stTypKurzCHANGE _
                                          , sgOddsCurrCHANGE _
                                          , sgNavratCHANGE _
                                          , False)

        If InStr(st_BL_abcd, "D") = 0 OrElse inEnBexCurCHANGE = -999 Then
          stTypKur_FCE = FceTypKurText(enBookExch)
        Else
          stTypKur_FCE = FceTypKurText(enIdAutCurrCHANGE)
          stTypKurz = stTypKurzCHANGE
          inEnBexCur = inEnBexCurCHANGE
          sgOddsCurr = sgOddsCurrCHANGE
        End If

        stTypKurz_D = stTypKurz & "~" & stTypKur_FCE & "~" & FceSazKanNazZkr5(inEnBexCur)
        frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stKonstHeaderSure, 3, stTypKurz_D _
                                         , CStr(sgOddsCurr) _
                                         , "0" _
                                         , FceSazKanKod_MeShIn(inEnBexCur) _
                                         , "N" _
                                         , FceSazKanKod_MeShIn(inEnBexCur) _
                                         , "0" _
                                         , "" _
                                         , "")
      End If

    End If 'If shTYAKA>0 Then() Else BEZ PRIPOJENI .. MUSI BYT S=HEADER KOMB a s 1 RADKEM

    With frmMDIparent
      ' Opens the sure-bets form with only the header text built here and the leg lines appended
      ' above.
      .FceFrmSureBets_1to3(False, boUSEarBookmaKOKU, 0, , , , stKonstHeaderSure)
    End With ' frmMDIparent

  End Sub

#End Region  'Generuj novou kombinaci

  ''' <summary>
  ''' A change in bookmaker/exchange selection needs fresh odds, so the flag is set and recording
  ''' waits until the next recalculation.
  ''' </summary>
  Private Sub optVYBERjenAKTsaka_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
          Handles optVYBERjenAKTsaka.CheckedChanged
    If boFormNaplnen = False Then Exit Sub

    boZmenaAKTsakaOrNab = True
    butEvidSureBets.Enabled = False

  End Sub

  Private Sub optVYBERvsechnySAKA_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
          Handles optVYBERvsechnySAKA.CheckedChanged
    If boFormNaplnen = False Then Exit Sub

    boZmenaAKTsakaOrNab = True
    butEvidSureBets.Enabled = False

  End Sub

  Private Sub chkSkupKurKon_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
          Handles chkSkupKurKon.CheckedChanged

    If boFormNaplnen = False Then Exit Sub

    ' At least one odds group must stay checked. Unchecking the last one re-checks it, which runs
    ' this handler once more.
    If chkSkupKurKon.Checked = False And chkSkupKurSco.Checked = False And chkSkupKurGol.Checked = False Then
      chkSkupKurKon.Checked = True
    End If

    boZmenaAKTsakaOrNab = True
    butEvidSureBets.Enabled = False

  End Sub

  Private Sub chkSkupKurSco_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
          Handles chkSkupKurSco.CheckedChanged
    If boFormNaplnen = False Then Exit Sub

    If chkSkupKurKon.Checked = False And chkSkupKurSco.Checked = False And chkSkupKurGol.Checked = False Then
      chkSkupKurSco.Checked = True
    End If

    boZmenaAKTsakaOrNab = True
    butEvidSureBets.Enabled = False

  End Sub

  Private Sub chkSkupKurGol_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
          Handles chkSkupKurGol.CheckedChanged
    If boFormNaplnen = False Then Exit Sub

    If chkSkupKurKon.Checked = False And chkSkupKurSco.Checked = False And chkSkupKurGol.Checked = False Then
      chkSkupKurGol.Checked = True
    End If

    boZmenaAKTsakaOrNab = True
    butEvidSureBets.Enabled = False

  End Sub

  ''' <summary>
  ''' Unlike the other handlers, these do not check boFormNaplnen. Shown's own Checked changes also
  ''' disable the button, and match mode re-enables it at the end of Shown.
  ''' </summary>
  Private Sub optKOMBjenKLAS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
          Handles optKOMBjenKLAS.CheckedChanged
    butEvidSureBets.Enabled = False
  End Sub

  Private Sub optKOMBvyznHand_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
          Handles optKOMBvyznHand.CheckedChanged
    butEvidSureBets.Enabled = False
  End Sub

  Private Sub optKOMBvcetHand_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
          Handles optKOMBvcetHand.CheckedChanged
    butEvidSureBets.Enabled = False
  End Sub

  Private Sub optEXCH0_jenNabidkyBAC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
          Handles optEXCH0_jenNabidkyBAC.CheckedChanged

    If boFormNaplnen = False Then Exit Sub

    ' The module-level mode set here is used by later SubKombTypSaz calls and stored in the
    ' summary of recorded sure bets.
    enEXCH01nA_nabidky_BLfrm = enEXCH01nA_Nabidky_BLtyp.enEXCH0_jenNabidkyBAC
    boZmenaAKTsakaOrNab = True
    butEvidSureBets.Enabled = False

  End Sub

  Private Sub optEXCH1_pouzNabidka_BL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
          Handles optEXCH1_pouzNabidka_BL.CheckedChanged

    If boFormNaplnen = False Then Exit Sub

    enEXCH01nA_nabidky_BLfrm = enEXCH01nA_Nabidky_BLtyp.enEXCH1_pouzNabidka_BL
    boZmenaAKTsakaOrNab = True
    butEvidSureBets.Enabled = False

  End Sub

  Private Sub optEXCHn_pouzNabidek_BL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
          Handles optEXCHn_pouzNabidek_BL.CheckedChanged

    If boFormNaplnen = False Then Exit Sub

    enEXCH01nA_nabidky_BLfrm = enEXCH01nA_Nabidky_BLtyp.enEXCHn_pouzNabidek_BL 'OD 1,2,3,..,n - omezeno na vysi typku-tip
    boZmenaAKTsakaOrNab = True
    butEvidSureBets.Enabled = False

  End Sub

  Private Sub optEXCHy_vcetNabidek_BL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
          Handles optEXCHa_vcetNabidek_BL.CheckedChanged

    If boFormNaplnen = False Then Exit Sub

    enEXCH01nA_nabidky_BLfrm = enEXCH01nA_Nabidky_BLtyp.enEXCHa_vcetNabidek_BL
    boZmenaAKTsakaOrNab = True
    butEvidSureBets.Enabled = False

  End Sub

  ''' <summary>
  ''' The dirty flag decides whether odds are reloaded before regeneration. The button is enabled
  ''' afterwards even if loading reported an error.
  ''' </summary>
  Private Sub butPrepocitat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
          Handles butPrepocitat.Click
    SubRefreshGrid(boZmenaAKTsakaOrNab)
    butEvidSureBets.Enabled = True  'ZBYTECNE, ALE JE TO JE POJISTKA VE FUNKCI SubRefreshGrid ()
  End Sub

  ''' <summary>
  ''' Optionally reloads the match odds, then regenerates the combinations from the current options
  ''' and refills the grid in the chosen order. Combination generation runs even when the league or
  ''' match was not found.
  ''' </summary>
  Private Sub SubRefreshGrid(boZMENA_AKTsaka_orNAB As Boolean)
    labPocVet.Text = stCekejteProsim
    labPocVet.ForeColor = Drawing.Color.Red
    Me.Refresh()

    If boZMENA_AKTsaka_orNAB Then  'pro ZMENA_AKTsaka_orNAB = Nahrej nove .benx.bac.select stav ancient z BeOptimDown  = VCETNE SELECT BOOK/EXCH ..paradox
      ' Cleared before the long reload. If it were cleared afterwards, an error path could leave
      ' it set and trigger the reload again on every recalculation.
      boZmenaAKTsakaOrNab = False 'NULUJ HNED - POKUD NEUDELAS CHYBU FREEZ ZNOVU VOLANIM SubRefreshGrid(boZmenaAKTsakaOrNab)
      Dim boOK As Boolean
      Dim inRadMatch As Long = -1
      ' -1 for the match row means not found until FceZalteVikTURBO_SportsPunter_CtiSoutez sets
      ' it.
      Dim inRadLea As Long = FceSpoStaSouWom_ToIndRad_TABindeDown(stSpo3Sta3Sou5Wom3_VsKOKU)    'POZICA SOUTEZE V wc_PoleSR = TABindeDown = Poradi v seznam soutezi - "seznSouNavrSORT" = tabIndexu
      Dim stEventIdHledej As String

      ' The working tables for matches, bookmaker odds and exchange odds are reset before the
      ' league is read again.
      SubWcTabSeZaINIT()
      SubWcTabKurBookINIT()
      SubWcTabKurExchINIT()

      'GENERUJ WC_TABULKU KURZU PRO ISKOMY match - potrebuji i pro Sem z dwscmb.. FIND ORIGIN SLOUPCE
      If frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO Then
        'stEventID_VsKOKU  EventID = je unicka hodnota jako "1629177"
        stEventIdHledej = stEventID_VsKOKU
      Else
        Dim stSPidPLAY0idma10 As String = ""
        Dim stIdAutListMatch_VsKOKU As String = ""
        Dim stIdAutGMT_VsKOKU As String = ""
        'TOTO PLATI 100% - ABIOR JSOU PREPOCATY S 1 HODINU - GMT PLATI PRO ABIOR RANG(0) - NEMA DUPLICITY
        If Not frmMDIseznZapa.FceDejUdajLiMaIdAut_ToZkrDom_ZkrHos_GMT(loIdAutListMatch_VsKOKU, stSPidPLAY0idma10, stIdAutListMatch_VsKOKU, stIdAutGMT_VsKOKU) Then
          stSPidPLAY0idma10 = ""
        Else
          'GMT MUSI BYT SELECT IDAUT
          stSPidPLAY0idma10 = "|h" & stSPidPLAY0idma10 & "|a" & stIdAutListMatch_VsKOKU & "|GMT" & stIdAutGMT_VsKOKU & "|"    'POZOR: TATO PROMENNA MUZE BYT i "" @ NENI ZARUKA JSOU DULEZITE PODMINKY
        End If
        stEventIdHledej = stSPidPLAY0idma10    'PRO TEST HLEDEJ PODLE HODNOTY pro PLAY0idMAT_InsertSe = stPLAY0idMAT_InsertSe tj="|h2519428|a25606238|GMT89122|"
      End If

      With frmZalteVikDownSuBe
        boOK = .FceZalteVikTURBO_SportsPunter_CtiSoutez(True, True _
                                                        , frmZalteVikDown.enKurzyDowSlowTurboAkt _
                                                        , wcTabIndeDown _
                                                        , inRadLea _
                                                        , , , True _
                                                        , True _
                                                        , True _
                                                        , False _
                                                        , , stSpo3Sta3Sou5Wom3_VsKOKU _
                                                        , stEventIdHledej _
                                                        , inRadMatch _
                                                        )
        ' A False result means the league was not read. A negative match row means the league was
        ' read but this match was not in it.
        If boOK = False Then
          MsgBox(FceTextJA("Soutěž NENALEZENA"), MsgBoxStyle.Critical)
        Else
          If inRadMatch < 0 Then
            boOK = False
            MsgBox(FceTextJA("Kurzy pro Zápas NENALEZENY"), MsgBoxStyle.Critical)
          Else
            Dim inStaZap As Long = 0
            'GENERUJ WC_TABULKU KURZU PRO ISKOMY match - potrebuji i pro Sem z dwscmb.. FIND ORIGIN SLOUPCE
            SubFillArKurBookma(True, stEventID_VsKOKU, inRadMatch _
                               , optVYBERjenAKTsaka.Checked _
                               , False _
                               , inStaZap)
            SubFillArBacLayExchan(True _
                                  , loIdAutListMatch_VsKOKU _
                                  , inRadMatch _
                                  , optVYBERjenAKTsaka.Checked _
                                  , enEXCH01nA_Nabidky_BLtyp.enEXCH1_pouzNabidka_BL _
                                  , inStaZap)

            ' The parent receives the match data with the league name prefixed by
            ' FceAddZlevaSpo3_ToStLeague50.
            frmMDIparent.SubFrmMDIvstuKoKuClick(True _
                                              , Me.stMatch50_VsKOKU, FceAddZlevaSpo3_ToStLeague50(stSpo3Sta3Sou5Wom3_VsKOKU, Me.stLeague50_VsKOKU) _
                                              , daDateTimeMatchUser_VsKOKU, stEventID_VsKOKU _
                                              , loIdAutListMatch_VsKOKU, stSpo3Sta3Sou5Wom3_VsKOKU _
                                              , True _
                                              , True)
          End If
        End If
      End With
    End If

    'GENERUJ KOMBINACI typu SAZEK
    SubKombTypSaz(enSubKombTypSaz_Rezim.enDY_ZERO_puvKURY_nepriprav _
                  , CShort(IIf(Me.optKOMBvyznHand.Checked, 0, -1)) _
                  , Me.optKOMBjenKLAS.Checked _
                  , Me.chkSkupKurKon.Checked _
                  , Me.chkSkupKurSco.Checked _
                  , Me.chkSkupKurGol.Checked _
                  , enEXCH01nA_nabidky_BLfrm)
    FcePrepisParamVer_shTypKurzuPRV(-1)

    ' The refill follows the current sort radio, so recalculation keeps the user's order.
    If optSortNavrat.Checked Then
      KombTypSazTableAdapter.FillBy_stKoefZlodDESC(Me.ZalteVikSQLiDataSet.KombTypSaz)    'NUTNE VOLAT ZVLAST - Pri Berse opacne spatne - sort opacne point
    Else
      KombTypSazTableAdapter.Fill(Me.ZalteVikSQLiDataSet.KombTypSaz)
    End If
    SubShowPocVet()
    SubAktuZobrTlac()

  End Sub

#Region "   TLACITKO  -  E v i d o v a t   Kombinace - KOMB Co a Spolu vybere z list kurzu v gridu (nad cenou) nejvhodnejsi kombinace - kurzy"

  ''' <summary>
  ''' Records the whole combination list for the current event as a new batch. It clears the event's
  ''' old A, B, C and D rows, inserts one A header, then passes all rows through the shared
  ''' wcTabZapSuBe table to the B and C inserts, and the match odds to D when not SLOW. It uses
  ''' the table contents, not the grid order or filter.
  ''' </summary>
  Private Sub butEvidSureBets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
          Handles butEvidSureBets.Click
    'LOOP LISTAX radek DO DB SureBets_A

    'GRID vybere z listu kurzu podezřele a vhodne kombinace ze strednimi kurzy a navratnosti do DB kombinace

#Region "   SUREBETS  -  ditinova - dataset jen pro ten radek - vytvor a invalidate v ditinove tabulce"

    Dim inKlasKombA As Integer
    Try
      ' The batch number is the highest stored one plus 1. Any exception from the query or its
      ' conversion starts at batch 1.
      inKlasKombA = CInt(modDatabase.taSureBetsA.ScalarQueryMAX_inDavkaKomb())
      inKlasKombA = inKlasKombA + 1
    Catch ex As Exception
      inKlasKombA = 1
    End Try

    ' Summary text of the current options, stored with the header so the recorded batch shows what
    ' produced it.
    Dim stEvidKomb As String = FceParVyp_SloTUR(enEXCH01nA_nabidky_BLfrm _
                                                , Me.optKOMBjenKLAS.Checked _
                                                , Me.optKOMBvyznHand.Checked _
                                                , Me.optKOMBvcetHand.Checked _
                                                , Me.optVYBERjenAKTsaka.Checked _
                                                , Me.chkSkupKurKon.Checked _
                                                , Me.chkSkupKurSco.Checked _
                                                , frmZalteVikDown.enKurzyDowSlowTurboAkt)

    ' Each delete has its own Try, so a failure in one table still lets the others be cleared.
    ' Outside the development setup the error is ignored.
    Try
      Call modDatabase.taSureBetsA.DeleteQuery_StEvent_IdEQ(Me.stEventID_VsKOKU)
    Catch ExC As Exception
      If boVyvojProstr Then Stop
    End Try
    'MOhEs TO BYT I TOTO 3 mazat
    Try
      Call modDatabase.taSureBetsB.DeleteQuery_StEvent_IdEQ(Me.stEventID_VsKOKU)
    Catch ExC As Exception
      If boVyvojProstr Then Stop
    End Try
    Try
      Call modDatabase.taSureBetsC.DeleteQuery_StEvent_IdEQ(Me.stEventID_VsKOKU)
    Catch ExC As Exception
      If boVyvojProstr Then Stop
    End Try
    Try
      Call modDatabase.taSureBetsD.DeleteQuery_stEvent_IdEQ(Me.stEventID_VsKOKU)
    Catch ExC As Exception
      If boVyvojProstr Then Stop
    End Try

    Dim sgNabizecSkor As Single = 0
    Dim sgDomacSkor As Single = 0
    Try
      'nejprve insertni hlavicku kombinace..ale WorA a WorH necham na updatu prazdne .: v InsertSureBetsB_UpdateSureBetsA jen updatuji
      modDatabase.taSureBetsA.InsertQuery(Me.stEventID_VsKOKU, Me.loIdAutListMatch_VsKOKU _
                                          , Me.stSpo3Sta3Sou5Wom3_VsKOKU, Me.stLeague50_VsKOKU, Me.stMatch50_VsKOKU _
                                          , Me.daDateTimeMatchUser_VsKOKU - tsTimeSpanGMTtoUserCZkla, Me.daDateTimeMatchUser_VsKOKU _
                                          , "" _
                                          , stEvidKomb _
                                          , inKlasKombA _
                                          , 0 _
                                          , 0 _
                                          , 0 _
                                          , 0 _
                                          , Now)
    Catch ex As Exception
      If boVyvojProstr Then Stop
      Exit Sub
    End Try

    Dim loIdAutSureBetsA As Long
    Try
      ' The highest idAut is taken as the header just inserted. If the query throws, no B, C or D
      ' rows are written.
      loIdAutSureBetsA = CLng(modDatabase.taSureBetsA.ScalarQueryMAX_idAut())
    Catch ex As Exception
      If boVyvojProstr Then Stop
      Exit Sub
    End Try

#End Region

#Region "   SUREBETS  -   vyplneni wcTabZapSuBe"

    '**PLNI SE wcTabZapSuBe
    wcTabZapSuBe = New wc_PoleSR
    ' 22 matches the columns 0 to 21 written for every row below.
    wcTabZapSuBe.InitSR(22, 50, 10)

    Dim daCurrListOddsRow As New ZalteVikSQLiDataSet.KombTypSazDataTable
    Dim taCurr As New ZalteVikSQLiDataSetTableAdapters.KombTypSazTableAdapter
    taCurr.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
    ' All KombTypSaz rows are read fresh from the database, one working-table row each.
    taCurr.Fill(daCurrListOddsRow)
    Dim row As ZalteVikSQLiDataSet.KombTypSazRow
    For Each row In daCurrListOddsRow

      Dim shEnTypKurA As Short = CShort(row.inEnTypKurA)
      Dim stOddA As String = CStr(row.stOddA)
      Dim sgKurzCisA As Single = row.sgKurzCisA
      Dim shEnTypKurB As Short = CShort(row.inEnTypKurB)
      Dim stOddB As String = CStr(row.stOddB)
      Dim sgKurzCisB As Single = row.sgKurzCisB
      Dim shEnTypKurC As Short = CShort(row.inEnTypKurC)
      Dim stOddC As String = CStr(row.stOddC)
      Dim sgKurzCisC As Single = row.sgKurzCisC
      Dim shEnTypKurD As Short = CShort(row.inEnTypKurD)
      Dim stOddD As String = CStr(row.stOddD)
      Dim sgKurzCisD As Single = row.sgKurzCisD
      Dim stKoefZlod As String = row.stKoefZlod
      Dim stKoefZlod0 As String = CStr(row.stKoefZlod0)
      Dim stCoFind As String = CStr(row.st_BL_abcd)

      With wcTabZapSuBe
        .AddSR()
        ' AddSR has just appended a row, so its index is the count minus one.
        Dim loJeTotoLi_lo_idAutA As Long = .CountSR - 1
        wcTabZapSuBe(0, loJeTotoLi_lo_idAutA) = stKoefZlod
        wcTabZapSuBe(1, loJeTotoLi_lo_idAutA) = stKoefZlod0

        wcTabZapSuBe(2, loJeTotoLi_lo_idAutA) = CStr(shEnTypKurA)
        wcTabZapSuBe(3, loJeTotoLi_lo_idAutA) = CStr(stOddA)
        wcTabZapSuBe(4, loJeTotoLi_lo_idAutA) = CStr(sgKurzCisA)
        ' The score columns 5, 9, 13 and 17 always get 0 here, since both score variables are
        ' never changed. Columns 19-21 stay empty.
        wcTabZapSuBe(5, loJeTotoLi_lo_idAutA) = CStr(sgNabizecSkor)
        wcTabZapSuBe(6, loJeTotoLi_lo_idAutA) = CStr(shEnTypKurB)
        wcTabZapSuBe(7, loJeTotoLi_lo_idAutA) = CStr(stOddB)
        wcTabZapSuBe(8, loJeTotoLi_lo_idAutA) = CStr(sgKurzCisB)
        wcTabZapSuBe(9, loJeTotoLi_lo_idAutA) = CStr(sgDomacSkor)
        wcTabZapSuBe(10, loJeTotoLi_lo_idAutA) = CStr(shEnTypKurC)
        wcTabZapSuBe(11, loJeTotoLi_lo_idAutA) = CStr(stOddC)
        wcTabZapSuBe(12, loJeTotoLi_lo_idAutA) = CStr(sgKurzCisC)
        wcTabZapSuBe(13, loJeTotoLi_lo_idAutA) = CStr(sgNabizecSkor)
        wcTabZapSuBe(14, loJeTotoLi_lo_idAutA) = CStr(shEnTypKurD)
        wcTabZapSuBe(15, loJeTotoLi_lo_idAutA) = CStr(stOddD)
        wcTabZapSuBe(16, loJeTotoLi_lo_idAutA) = CStr(sgKurzCisD)
        wcTabZapSuBe(17, loJeTotoLi_lo_idAutA) = CStr(sgDomacSkor)
        ' The B/L letters are copied so the insert knows which legs used the exchange alternative.
        wcTabZapSuBe(18, loJeTotoLi_lo_idAutA) = CStr(stCoFind)
        wcTabZapSuBe(19, loJeTotoLi_lo_idAutA) = ""
        wcTabZapSuBe(20, loJeTotoLi_lo_idAutA) = ""
        wcTabZapSuBe(21, loJeTotoLi_lo_idAutA) = ""

      End With

    Next row

    Dim stKonstHeaderSure As String = ""
    ' Uses the filled wcTabZapSuBe and the header id found above to write B rows and update the A
    ' header.
    ZalteVik.frmZalteVikDownSuBe.SubInsertSureBetsB_UpdateSureBetsA(False _
                                                                    , Me.stEventID_VsKOKU, loIdAutSureBetsA _
                                                                   , True _
                                                                   , stKonstHeaderSure)
#End Region

    ZalteVik.frmZalteVikDownSuBe.SubInsertSureBetsC(Me.stEventID_VsKOKU _
                                                  , loIdAutSureBetsA _
                                                  , "")

    ' Not SLOW: the odds of the match are only in the league tables in memory, so they go to
    ' SureBetsD, from which the register opens the combinations again.
    If frmZalteVikDown.enKurzyDowSlowTurboAkt <> frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW AndAlso wcTabSeZa IsNot Nothing Then
      ZalteVik.frmZalteVikDownSuBe.SubInsertSureBetsD(Me.stEventID_VsKOKU, loIdAutSureBetsA, wcTabSeZa.FindSR(0, Me.stEventID_VsKOKU), stKonstHeaderSure)
    End If

    Try
      ' The shared working table is released afterwards. Any error while erasing it is ignored.
      wcTabZapSuBe.EraseSR()
      wcTabZapSuBe = Nothing
    Catch exX As Exception
    End Try

  End Sub

#End Region

End Class
#End Region
