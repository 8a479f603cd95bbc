Partial Public Class frmMDIoddsZobZal
   Inherits System.Windows.Forms.Form

#Region "010 Formular"
#Region "PUBLIC Dim (009)"
#End Region 'PUBLIC Dim (009)

#Region "PRIVATE Dim (009)"
#End Region 'PRIVATE Dim (009)

#Region "Controls"
#End Region 'Controls

#Region "Sub Timer1_Tick"
   ''' <summary>
   ''' Re-runs the fit check on every tick, so the form also follows changes that raise none of its
   ''' own Move or Resize events.
   ''' </summary>
   Private Sub Timer1_Tick(ByVal sender As Object, _
   ByVal e As System.EventArgs) Handles Timer1.Tick
      SubMoveResize(False)
   End Sub
#End Region 'Sub Timer1_Tick

#Region "Sub frmMDIoddsZobZal_Resize"
   ''' <summary>
   ''' SubMoveResize itself sets Left, Top and Height, which raises Move and Resize again and
   ''' re-enters it with the new values.
   ''' </summary>
   Private Sub frmMDIoddsZobZal_Resize(ByVal sender As Object, _
   ByVal e As System.EventArgs) Handles Me.Resize
      SubMoveResize(False)
   End Sub
#End Region 'Sub frmMDIoddsZobZal_Resize

#Region "Sub frmMDIoddsZobZal_Move"
   Private Sub frmMDIoddsZobZal_Move(ByVal sender As Object, _
   ByVal e As System.EventArgs) Handles Me.Move
      SubMoveResize(False)
   End Sub
#End Region 'Sub frmMDIoddsZobZal_Move

#Region "Sub SubMoveResize"
   ''' <summary>
   ''' Keeps the form inside frmMDIparent. A maximized form is restored to a height of 1999 at the
   ''' top once the parent has room; a normal form is first moved left or up, then reduced in
   ''' height, and maximized if it still does not fit. boINIT is True only from Load, where spare
   ''' vertical room is also used to grow the form. The tab control and grids are always resized
   ''' last, from the final height.
   ''' </summary>
   Private Sub SubMoveResize(ByVal boINIT As Boolean)
      Dim frmMDIdefDef As frmMDIparent = frmMDIparent
      ' The clamp to non-negative coordinates runs before the boJen1Form exit, so it applies in
      ' that mode too.
      If Me.Left < 0 Then Me.Left = 0
      If Me.Top < 0 Then Me.Top = 0
      If frmMDIparent.boJen1Form Then Exit Sub
      Dim stDebug As String =
      "Wi=" + CStr(frmMDIdefDef.Width) +
      " MinWi=" + CStr(1002) +
      " He=" + CStr(frmMDIdefDef.Height) +
      " MinHe=" + CStr(647)
      If Me.WindowState = FormWindowState.Maximized Then
         Dim inHorVodor As Integer
         Dim inVerVodor As Integer
         ' Example: parent 1100 by 2100 gives 1100-1002-20 = 78 and 2100-1999-64-2 = 35; both are
         ' non-negative, so the form leaves the maximized state.
         inHorVodor = frmMDIdefDef.Width - 1002 - byTabGridSlo20scoJIN
         inVerVodor = frmMDIdefDef.Height - 1999 - 64 - 2   '+ 08bf 2010.09.25 prohlubne !!!
         If inHorVodor >= 0 And inVerVodor >= 0 Then
            Me.WindowState = FormWindowState.Normal
            Me.Height = 1999
            Me.Top = 0        '08bf 2010.09.25 = 0
         End If
      ElseIf Me.WindowState = FormWindowState.Normal Then
         stDebug =
         "Wi=" + CStr(frmMDIdefDef.Width) +
         " MinWi=" + CStr(1002) +
         " He=" + CStr(frmMDIdefDef.Height) +
         " MinHe=" + CStr(647) +
         "Me.Top=" + CStr(Me.Top) +
         "Me.Left=" + CStr(Me.Left)
         ' Heights above 1999 are checked as 1999; the value goes through a string and back
         ' through CDbl.
         Dim stZobrazHe As String = CStr(Math.Min(Me.Height, 1999))
         Dim inHorVodor As Integer
         Dim inVerVodor As Integer
         ' Negative means overrun. Example: parent width 1100 and Left 100 give 1100-1002-20-100 =
         ' -22, so Left becomes 78 and no horizontal overrun is left.
         inHorVodor = frmMDIdefDef.Width - 1002 - byTabGridSlo20scoJIN - Me.Left
         inVerVodor = CInt(frmMDIdefDef.Height - CDbl(stZobrazHe) - 64 - Me.Top - 2)
         If inHorVodor < 0 Or inVerVodor < 0 Then
            ' The form is moved left only if Left stays at least 0; otherwise the horizontal
            ' overrun remains and leads to maximizing below.
            If inHorVodor < 0 And (Me.Left + inHorVodor) >= 0 Then
               Me.Left = Me.Left + inHorVodor
               inHorVodor = 0
            End If
            ' Moving up is tried only when Top covers the whole overrun; a larger overrun skips
            ' this block, leaves Top as it is and goes straight to the height reduction.
            If inVerVodor < 0 And (Me.Top + inVerVodor) >= 0 Then
               Dim inMeTop As Integer = Me.Top
               ' Example: Top 50 and overrun -30 give Top 20 and no overrun left.
               If Math.Abs(inVerVodor) < inMeTop Then
                  Me.Top = Me.Top + inVerVodor
                  inVerVodor = 0
               Else
                  ' With the guard above, this branch is reached only when the overrun equals Top
                  ' exactly, so Top becomes 0 and the remaining overrun is 0.
                  Me.Top = 0
                  inVerVodor = inVerVodor + inMeTop    '+ 09bb
                  Dim inMeMoreHe As Integer = Me.Height - 647
                  If inMeMoreHe > 0 AndAlso Math.Abs(inVerVodor) < inMeMoreHe Then
                     Me.Height = Me.Height + inVerVodor
                     inVerVodor = 0
                  End If
                  inMeTop = inMeTop + inVerVodor
               End If
            End If
            ' Example: Height 800 and overrun -100 give 100 < 450, so Height becomes 700; an
            ' overrun of 450 or more is left as it is.
            If inVerVodor < 0 And Math.Abs(inVerVodor) < Me.Height - 350 Then
               Me.Height = Me.Height + inVerVodor
               inVerVodor = 0
            End If
            ' Any overrun still left maximizes the form; a later call restores it once the parent
            ' is large enough.
            If inHorVodor < 0 Or inVerVodor < 0 Then
               Me.WindowState = FormWindowState.Maximized
            End If
         Else
            ' The form grows to fill free vertical room only during Load; later Move and Resize
            ' calls never enlarge it.
            If boINIT And inVerVodor > 0 Then Me.Height += inVerVodor
         End If
      End If
      ' Child heights follow the form's height relative to 647. Example: Height 747 gives
      ' TabControl1 659 and each grid 600; a form shorter than 647 shrinks them below those base
      ' sizes.
      TabControl1.Height = 559 + (Me.Height - 647)
      DataGridView0.Height = 500 + (Me.Height - 647)
      DataGridView1.Height = 500 + (Me.Height - 647)
      DataGridView2.Height = 500 + (Me.Height - 647)
      DataGridView3.Height = 500 + (Me.Height - 647)
      frmMDIdefDef = Nothing
   End Sub
#End Region 'Sub SubMoveResize

   Private Sub frmMDIoddsZobZal_FormClosed(ByVal sender As Object, _
   ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
      ' The timer is stopped first so a tick cannot call SubMoveResize while the form is being
      ' torn down.
      Timer1.Enabled = False
      Try
         ' Any exception from EraseSR is ignored, including the one raised when wcTabGrid was
         ' never created; in this class it is created only by FceNaplnKurBacLayToWCokTURBO.
         wcTabGrid.EraseSR()
      Catch ex As Exception
      End Try
      wcTabGrid = Nothing

      ' Paired with the three INIT calls in Load and in the TURBO read.
      SubWcTabSeZaZRUS()      '07bj 2010.09.05
      SubWcTabKurBookZRUS()   '07bk 2010.09.05
      SubWcTabKurExchZRUS()   '09be 2010.08.15
   End Sub

#Region "Sub Form_Load"
   ''' <summary>
   ''' The steps run in a set order: shared tables are initialised, the four working tables are
   ''' loaded, the timer starts, the form is fitted with boINIT, texts are localised, the match
   ''' fields are shown, the radio buttons are set, one full refresh reads data, and only then is
   ''' boFormLoaded set to True.
   ''' </summary>
   Private Sub frmMDIoddsZobZal_Load(ByVal eventSender As System.Object, _
   ByVal eventArgs As System.EventArgs) Handles MyBase.Load
      boFormLoaded = False
      SubWcTabSeZaINIT()      '07bj 2010.09.05
      SubWcTabKurBookINIT()   '07bj 2010.09.05
      SubWcTabKurExchINIT()   '09be 2010.08.15

      ' The Refresh button is hidden in SLOW mode, where SubRefresh also skips refreshing the tab
      ' that was filled last.
      butRefresh.Visible = (frmZalteVikDown.enKurzyDowSlowTurboAkt <> _
      frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW)
      ' Each adapter gets the connection string before its Fill, so all four read the same
      ' database.
      _WorKon0TableAdapter.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
      _WorKon0TableAdapter.Fill(Me.ZalteVikSQLiDataSet._WorKon0)
      _WorHan1TableAdapter.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
      _WorHan1TableAdapter.Fill(Me.ZalteVikSQLiDataSet._WorHan1)
      _WorSco2TableAdapter.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
      _WorSco2TableAdapter.Fill(Me.ZalteVikSQLiDataSet._WorSco2)
      _WorGoa3TableAdapter.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
      _WorGoa3TableAdapter.Fill(Me.ZalteVikSQLiDataSet._WorGoa3)

      Timer1.Enabled = True
      Me.ShowIcon = False
      ' Called with boINIT True, so the form may also grow to fill free height here.
      SubMoveResize(True)
      '09paab ----->
      Me.Text = UCase(FceTextJA("Kurzy") & " " & FceTextJA("pro zápas"))
      labMatch.Text = FceTextJA("Zápas")
      labLeague.Text = FceTextJA("Soutěž") & " : "
      labDatCas.Text = FceTextJA("Datum") & ", " & FceTextJA("Čas") & " :"
      ' FceCenterStr pads each caption with spaces to 41 characters.
      TabControl1.TabPages(0).Text = FceCenterStr(FceTextJA("Kurzy") & " ""1X2""", 41, " "c)
      TabControl1.TabPages(1).Text = FceCenterStr(FceTextJA("Kurzy") & " """ & FceTextJA("Handicap") & """", 41, " "c)
      TabControl1.TabPages(2).Text = FceCenterStr(FceTextJA("Kurzy") & " """ & FceTextJA("Přesné výsledky") & """", 41, " "c)
      Dim stExchNad As String
      If boProfi Then
         stExchNad = FceTextJA("Kurzy") & " """ & FceTextJA("Počet gólů") & """"
      Else
         stExchNad = """" & FceTextJA("Počet gólů") & """ - " & _
         FceTextJA("jen") & " PROFI"   '09pab 2010.06.04
      End If
      TabControl1.TabPages(3).Text = FceCenterStr(stExchNad, 41, " "c)

      ' stExchNad is reused here for the text of all four sorting labels.
      stExchNad = "<- " & FceTextJA("Třídění") & " ->"
      lblSorting0.Text = stExchNad
      lblSorting1.Text = stExchNad
      lblSorting2.Text = stExchNad
      lblSorting3.Text = stExchNad
      GroupBoxAKT_ALL.Text = " " & FceTextJA("Výběr") & " " & _
      FceTextJA("kurzů") & " " & FceTextJA("pro sázkové kanceláře") & " "
      rabSaKaJenAkt.Text = UCase(FceTextJA("jen aktivní"))
      rabSaKaALL.Text = UCase(FceTextJA("všechny"))
      '09paae <-----
      With DataGridView0
         ' Only columns 4 to 6 and 8 to 10 get new headers; column 7 keeps its designer text.
         If enJazykAkt = enJazyk.enJazykDE Then
            .Columns(4).HeaderText = "Tipp1"  '06aj
            .Columns(5).HeaderText = "TippX"  '06aj
            .Columns(6).HeaderText = "Tipp2"  '06aj
            .Columns(8).HeaderText = "Tipp1X" '06ak
            .Columns(9).HeaderText = "TippX2" '06ak
            .Columns(10).HeaderText = "Tipp12" '06ak
         Else
            .Columns(4).HeaderText = "tip1"   '06aj
            .Columns(5).HeaderText = "tipX"   '06aj
            .Columns(6).HeaderText = "tip2"   '06aj
            .Columns(8).HeaderText = "tip1X"  '06ak
            .Columns(9).HeaderText = "tipX2"  '06ak
            .Columns(10).HeaderText = "tip12" '06ak
         End If
      End With
      DataGridView2.Columns(byTabGridSlo20scoJIN).HeaderText = FceTextJA("Jiný")   '09pad 2010.06.14
      DataGridView3.Columns(5).HeaderText = FceTextJA("zpět")

      stCekejteProsim = FceTextJA("Čekejte prosím") + " ..."   '09pab 2010.05.29
      labCekejteProsim.Text = ""

      ' Prevents a non-pro user from opening on tab 3; tab 0 is shown instead.
      If Not boProfi And inResOrDet_ZOBZAL = 3 Then inResOrDet_ZOBZAL = 0

      ' -1 matches no tab index, so the first SubRefresh cannot take the same-tab early exit.
      shTabIndPOSLback = -1   '07ar LASTBACK↕back prom.zmena tabindex odeber
      TabControl1.SelectedIndex = inResOrDet_ZOBZAL
      lblIdAutListMatch.Text = "# " & CStr(loIdAutListMatch_ZOBZAL)
      txtMatch.Text = stMatch50_ZOBZAL
      txtLeague.Text = stLeague50_ZOBZAL
      Dim stDatMatch As String = Format(daDateTimeMatchUser_ZOBZAL, "dd.MM.yyyy HH:mm")
      txtDatCas.Text = stDatMatch      '06al

      stSeznStEventID_idAut_ZOBZAL = FceSeznListMatch(Date.MinValue, Date.MaxValue)

      byTrid0akt = 0
      byTrid1akt = 0
      byTrid2akt = 0
      byTrid3akt = 0

      ' These assignments happen while boFormLoaded is False, so their CheckedChanged handlers
      ' exit and the single refresh below does the work.
      rabSaKaJenAkt.Checked = boJenAKT_ZOBZAL
      rabSaKaALL.Checked = Not boJenAKT_ZOBZAL
      ' boVCETNE_CTENI True forces the data read; shTabIndPOSLback is passed ByRef and holds this
      ' tab afterwards.
      SubRefresh(True, CShort(TabControl1.SelectedIndex), boJenAKT_ZOBZAL, shTabIndPOSLback)  '07ar LASTBACK↕back prom.zmena tabindex parametr

      boFormLoaded = True

   End Sub
#End Region 'Sub Form_Load

#Region "Sub TabControl1_SelectedIndexChanged"
   Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, _
   ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
      ' Setting SelectedIndex back raises this handler again with the previous tab, which
      ' refreshes that tab; in SLOW mode that refresh returns early.
      If TabControl1.SelectedIndex = 3 And Not boProfi Then
         TabControl1.SelectedIndex = shTabIndPOSLback
         Exit Sub
      End If   '07ap 2010.10.09 prom.zmena tabindex

      ' A tab switch refreshes without reading, so the grid is built from the tables and match row
      ' kept from the last read.
      SubRefresh(False, CShort(TabControl1.SelectedIndex), boJenAKT_ZOBZAL, shTabIndPOSLback)  '07ar LASTBACK↕back podst.prom.zmena tabindex parametr
   End Sub
#End Region 'Sub TabControl1_SelectedIndexChanged

#Region "Sub _CheckedChanged"
   ''' <summary>
   ''' Both handlers read rabSaKaJenAkt.Checked, so either gives the same value; one click raises
   ''' CheckedChanged on both buttons, and each ends in a SubRefresh that reads the data.
   ''' </summary>
   Private Sub rabSaKaJenAkt_CheckedChanged(ByVal sender As Object, _
   ByVal e As System.EventArgs) Handles rabSaKaJenAkt.CheckedChanged
      If Not boFormLoaded Then Exit Sub
      boJenAKT_ZOBZAL = rabSaKaJenAkt.Checked

      SubRefresh(True, CShort(TabControl1.SelectedIndex), boJenAKT_ZOBZAL, shTabIndPOSLback)  '07ar LASTBACK↕back prom.zmena tabindex parametr
   End Sub

   Private Sub rabSaKaALL_CheckedChanged(ByVal sender As Object, _
   ByVal e As System.EventArgs) Handles rabSaKaALL.CheckedChanged
      If Not boFormLoaded Then Exit Sub
      boJenAKT_ZOBZAL = rabSaKaJenAkt.Checked

      SubRefresh(True, CShort(TabControl1.SelectedIndex), boJenAKT_ZOBZAL, shTabIndPOSLback)  '07ar LASTBACK↕back prom.zmena tabindex parametr
   End Sub
#End Region 'Sub _CheckedChanged

#Region "Sub butRefresh_Click"
   ''' <summary>
   ''' Re-reads the data for the current tab with the current filter.
   ''' </summary>
   Private Sub butRefresh_Click(ByVal sender As Object, _
   ByVal e As System.EventArgs) Handles butRefresh.Click
      SubRefresh(True, CShort(TabControl1.SelectedIndex), boJenAKT_ZOBZAL, shTabIndPOSLback)  '07ar LASTBACK↕back prom.zmena tabindex parametr
   End Sub
#End Region 'Sub butRefresh_Click

#Region "ele Sub _CheckedChanged & Sub butRefresh_Click"
   ''' <summary>
   ''' Shows the wait text, clears and reloads the tab's working table, fills the shared arrays
   ''' through the SLOW or TURBO routine, and on success sorts and exports them into that tab's
   ''' table. In SLOW mode, a refresh of the tab filled last without reading returns at once.
   ''' </summary>
   Private Sub SubRefresh(ByVal boVCETNE_CTENI As Boolean, ByVal shSel_INDEX As Short, _
   ByVal boJenAKT_SaKa As Boolean, ByRef shTabIndPOSL_BACK As Short)   '07ar LASTBACK↕back prom.zmena tabindex parametr V1
      If Not boVCETNE_CTENI AndAlso shSel_INDEX = shTabIndPOSL_BACK AndAlso _
      frmZalteVikDown.enKurzyDowSlowTurboAkt = _
      frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW Then
         labCekejteProsim.Text = ""   '09pab 2010.05.29 $Ex0h$ - smaz
         ' DoEvents lets the label repaint before the long work; it also processes pending input,
         ' so other handlers can run at this point.
         Application.DoEvents()
         Exit Sub
      End If

      labCekejteProsim.Text = stCekejteProsim   '09pab 2010.05.29 $Ex0h$ - napis
      Application.DoEvents()   '09pac 2010.05.29 $Ex0h$
      ' Recorded before the fill, so the tab counts as filled last even if the fill fails.
      shTabIndPOSL_BACK = shSel_INDEX  '07ar LASTBACK↕back prom.zmena tabindex prirazeni
      Select Case shSel_INDEX
         Case 0
            ' The working table is emptied through DeleteQuery_ALL and the DataSet table is
            ' reloaded from it before new rows are exported.
            _WorKon0TableAdapter.DeleteQuery_ALL()
            _WorKon0TableAdapter.Fill(Me.ZalteVikSQLiDataSet._WorKon0)
         Case 1
            _WorHan1TableAdapter.DeleteQuery_ALL()
            _WorHan1TableAdapter.Fill(Me.ZalteVikSQLiDataSet._WorHan1)
         Case 2
            _WorSco2TableAdapter.DeleteQuery_ALL()
            _WorSco2TableAdapter.Fill(Me.ZalteVikSQLiDataSet._WorSco2)
         Case 3
            _WorGoa3TableAdapter.DeleteQuery_ALL()
            _WorGoa3TableAdapter.Fill(Me.ZalteVikSQLiDataSet._WorGoa3)
      End Select

      Dim boNaplnOK As Boolean
      If frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW Then
         boNaplnOK = FceNaplnKurBacLayToWCokSLOW(boVCETNE_CTENI, shSel_INDEX, boJenAKT_SaKa)
      Else
         boNaplnOK = FceNaplnKurBacLayToWCokTURBO(boVCETNE_CTENI, shSel_INDEX, boJenAKT_SaKa)
      End If
      ' On failure nothing is exported, and the tab shows the table as reloaded just above.
      If boNaplnOK Then
         Select Case shSel_INDEX
            Case 0
               SubSortWcTab_EXPto_WorXxxN(0, byTrid0akt)
            Case 1
               SubSortWcTab_EXPto_WorXxxN(1, byTrid1akt)
            Case 2
               SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
            Case 3
               SubSortWcTab_EXPto_WorXxxN(3, byTrid3akt)
         End Select
      End If
      labCekejteProsim.Text = ""   '09pab 2010.05.29 $Ex0h$ - smaz
      Application.DoEvents()   '09pac 2010.05.29 $Ex0h$
   End Sub
#End Region 'ele Sub _CheckedChanged & Sub butRefresh_Click

#Region "Fce FceNaplnKurBacLayToWCokTURBO"
   ''' <summary>
   ''' Builds a fresh wcTabGrid and zeroes the per-index arrays. When boVCETNE_CTENI is True it
   ''' re-reads the competition into wcTabKurBo and wcTabKurEx and gets the match row key. It then
   ''' walks the bookmaker rows and the exchange rows of that match in groups, one group per
   ''' 4-character code. Each group is gathered into the arrays and handed to its grid routine once
   ''' the code changes. Returns True only when the read succeeded or was not requested.
   ''' </summary>
   Private Function FceNaplnKurBacLayToWCokTURBO(ByVal boVCETNE_CTENI As Boolean, ByVal shTAB_Ind As Short, _
   ByVal boJEN_AKT As Boolean) As Boolean   '08ab 2010.10.11 frm.TURBO.ZOBRAZ.ZAL.
      Dim boGridNapln As Boolean = False
      wcTabGrid = New wc_PoleSR
      wcTabGrid.InitSR(23, 5, 5)
      Dim sh2 As Short
      ' Only column 0 of arKurBookma is cleared.
      For sh2 = 0 To 262
         arKurBookma(sh2, 0) = 0
      Next sh2
      For sh2 = 0 To 262   '09be-
         arBLaExchan(sh2, 0) = 0
         ar_BlExchan(sh2, 0) = 0
         arBLoExchan(sh2) = 0
         aroBlExchan(sh2) = 0
      Next sh2   '09be+

      Dim stBookkTeK As String
      Dim stBookkTeD As String = ""
      Dim boNECTIBook As Boolean = True
      Dim boOKVyt As Boolean = True
      Dim sh As Short
      Dim sinKurz As Single

      Dim boNECTIExch As Boolean = True
      Dim stExchTeK As String
      Dim stExchTeD As String

      ' Without reading, the tables and loRadAktSeZa_ZOBZAL from the previous read are used as
      ' they are.
      If boVCETNE_CTENI Then
         ' -1 stays unchanged if the read finds no match, which is checked below.
         loRadAktSeZa_ZOBZAL = -1
         Dim loRadAktWCindeDown As Long = FceSpoStaSouWom_ToIndRad_TABindeDown(stSpo3Sta3Sou5Wom3_ZOBZAL)
         SubWcTabSeZaINIT()
         SubWcTabKurBookINIT()
         SubWcTabKurExchINIT()

         Dim stEventID As String
         ' In TURBO mode the stored event ID is used; otherwise a key such as "|hABC|aXYZ|GMT1|"
         ' is built from the looked-up home, away and GMT values, or an empty key when the lookup
         ' fails.
         If frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO Then
            stEventID = stEventID_ZOBZAL
         Else
            Dim stDomaci As String = ""
            Dim stHoste As String = ""
            Dim stGMT As String = ""
            Dim stEventID_idAut As String
            If Not frmMDIseznZapa.FceDejUdajLiMaIdAut_ToZkrDom_ZkrHos_GMT(loIdAutListMatch_ZOBZAL, _
            stDomaci, stHoste, stGMT) Then
               stEventID_idAut = ""   'SELHAL
            Else
               stEventID_idAut = "|h" & stDomaci & "|a" & stHoste & "|GMT" & stGMT & "|"
            End If
            stEventID = stEventID_idAut
         End If

         Dim boSerial0Turbo1 As Boolean = True
         Dim boNaplnWCokBook As Boolean = True
         Dim boZapisDB As Boolean = False
         boOKVyt = frmZalteVikDownSuBe.FceZalteVikTURBO_SportsPunter_CtiSoutez( _
         boSerial0Turbo1, boNaplnWCokBook, _
         frmZalteVikDown.enKurzyDowSlowTurboAkt, wcTabIndeDown, _
         loRadAktWCindeDown, Date.MinValue, Date.MaxValue, True, True, True, boJEN_AKT, Nothing, _
         stSpo3Sta3Sou5Wom3_ZOBZAL, _
         stEventID, _
         loRadAktSeZa_ZOBZAL)   '07bv 2010.10.25+ 07co 2010.10.06 + 07bv 2010.10.05 + 07bq+09.17 07be 2010.08.20

         ' The two failures give different messages; both leave boOKVyt False, so no grid is built
         ' and the function returns False.
         If Not boOKVyt Then
            MsgBox(FceTextJA("Soutěž NENALEZENA"), MsgBoxStyle.Critical)
         ElseIf loRadAktSeZa_ZOBZAL < 0 Then
            boOKVyt = False
            MsgBox(FceTextJA("Kurzy pro Zápas NENALEZENY"), MsgBoxStyle.Critical)
         End If
      End If

      If boOKVyt Then
         boGridNapln = True
         stBookkTeD = ""
         With wcTabKurBo
            Dim inPoc As Long = .CountSR   'bPoc omezovač - jeden Bookmaker může mít mnoho řádků v tabulce DOWNLOADED!!!
            ' FindSR gives the first row whose column 2 equals the match key; the loop stops at
            ' the first row with another key, so only the unbroken run of rows starting there is
            ' read.
            Dim inInd As Long = .FindSR(2, loRadAktSeZa_ZOBZAL)
            If inInd >= 0 Then
               Do
                  ' Rows are grouped by the first 4 characters of column 0, compared without
                  ' regard to case.
                  stBookkTeK = Mid(.Item(0, inInd), 1, 4)
                  If UCase(stBookkTeK) <> UCase(stBookkTeD) Then
                     ' The previous group is handed over only when it was not skipped and had a
                     ' code.
                     If (boNECTIBook = False) AndAlso (stBookkTeD <> "") Then SubZpracKurBookmaToWcTabGrid(shTAB_Ind, stBookkTeD)
                     If stBookkTeK = "" Then
                        boNECTIBook = True
                     Else
                        Dim BookkName As String = ""
                        Dim incISOnum As Short = FceIndBookma(stBookkTeK, BookkName)
                        ' A group is skipped when its code is empty, or when active-only is on and
                        ' the code, bounded by "|", is not in stSeznBookAktMain.
                        boNECTIBook = (boJEN_AKT AndAlso InStr(stSeznBookAktMain, "|" & stBookkTeK & "|", CompareMethod.Text) <= 0)   '01 pridano a boJEN_AKT
                     End If
                     stBookkTeD = stBookkTeK
                     For sh2 = 0 To 262
                        arKurBookma(sh2, 0) = 0
                     Next sh2
                  End If
                  ' A row is used only when column 1 parses to an index from 3 to 262 and column 3
                  ' parses to a price; other rows are ignored, and with boVyvojProstr set, Stop
                  ' breaks into the debugger.
                  If boNECTIBook Then
                  ElseIf Not FceShortTryParseOK(.Item(1, inInd), sh, 0) Then
                     If boVyvojProstr Then Stop
                     sh = 0
                  ElseIf sh < 3 Then
                     If boVyvojProstr Then Stop
                  ElseIf sh > 262 Then
                     If boVyvojProstr Then Stop
                  ElseIf Not FceSingleTryParseOK(.Item(3, inInd), sinKurz, 0) Then
                     If boVyvojProstr Then Stop
                  Else
                     ' A later row with the same index in the same group overwrites the earlier
                     ' price.
                     arKurBookma(sh, 0) = sinKurz
                  End If
                  inInd += 1
               Loop While inInd < inPoc AndAlso CDbl(.Item(2, inInd)) = loRadAktSeZa_ZOBZAL
            End If
         End With
         ' The last group is handed over after the loop, because no code change follows it.
         If boNECTIBook = False AndAlso Not stBookkTeD = "" Then SubZpracKurBookmaToWcTabGrid(shTAB_Ind, stBookkTeD)

         stExchTeD = ""
         stExchTeK = ""
         With wcTabKurEx
            Dim inPoc As Long = .CountSR   'bPoc omezovač - jeden Bookmaker může mít mnoho řádků v tabulce DOWNLOADED!!!
            Dim inInd As Long = .FindSR(2, loRadAktSeZa_ZOBZAL)
            If inInd >= 0 Then
               Do
                  ' Exchange rows use the same grouping, skip rule and per-group reset as the
                  ' bookmaker rows, the skip rule against the active exchanges (stSeznExchAktMain).
                  stExchTeK = Mid(.Item(0, inInd), 1, 4)
                  If UCase(stExchTeK) <> UCase(stExchTeD) Then
                     If boNECTIExch = False AndAlso Not stExchTeD = "" Then SubZpracBL_ExchanToWcTabGrid(shTAB_Ind, stExchTeD)
                     If stExchTeK = "" Then
                        boNECTIExch = True
                     Else
                        Dim BookkName As String = ""
                        Dim incISOnum As Short = FceIndBookma(stExchTeK, BookkName)
                        boNECTIExch = (boJEN_AKT AndAlso InStr(stSeznExchAktMain, "|" & stExchTeK & "|", CompareMethod.Text) <= 0)   '01 pridano a boJEN_AKT
                     End If
                     stExchTeD = stExchTeK
                     For sh2 = 0 To 262
                        arBLaExchan(sh2, 0) = 0
                        ar_BlExchan(sh2, 0) = 0
                        arBLoExchan(sh2) = 0
                        aroBlExchan(sh2) = 0
                     Next sh2
                  End If
                  If boNECTIExch Then
                  ElseIf Not FceShortTryParseOK(.Item(1, inInd), sh2, 0) Then
                     If boVyvojProstr Then Stop
                     sh2 = 0
                  Else
                     ' A lay price in column 3 or a back price in column 6 that does not parse
                     ' counts as 0; the row is passed on only if at least one of them is above 0.
                     Dim sin3_lay As Single
                     If Not FceSingleTryParseOK(.Item(3, inInd), sin3_lay, 0) Then
                        If boVyvojProstr Then Stop
                        sin3_lay = 0
                     End If
                     Dim sin6_bac As Single
                     If Not FceSingleTryParseOK(.Item(6, inInd), sin6_bac, 0) Then
                        If boVyvojProstr Then Stop
                        sin6_bac = 0
                     End If
                     If sin3_lay > 0 OrElse sin6_bac > 0 Then
                        SubZpracKurzTOarKurBacLaySlowTurbo(sh2, sin3_lay, sin6_bac)   '09pau 2010.10.15
                     End If
                  End If
                  inInd += 1
               Loop While inInd < inPoc AndAlso CDbl(.Item(2, inInd)) = loRadAktSeZa_ZOBZAL
            End If
         End With
         ' Hands over the last exchange group, which no code change follows.
         If boNECTIExch = False AndAlso Not stExchTeD = "" Then SubZpracBL_ExchanToWcTabGrid(shTAB_Ind, stExchTeD)
      End If

      ' True exactly when boOKVyt held after the optional read.
      Return boGridNapln
   End Function
#End Region 'Fce FceNaplnKurBacLayToWCokTURBO
#End Region 'Formular
End Class 'frmMDIoddsZobZal
