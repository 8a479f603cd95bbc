<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIvstuKoKu
  Inherits System.Windows.Forms.Form

  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    Try
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      MyBase.Dispose(disposing)
    End Try
  End Sub

  Private components As System.ComponentModel.IContainer

  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Me.GroupBoxIN = New System.Windows.Forms.GroupBox()
    Me.cmbZaklTypKurzu = New System.Windows.Forms.ComboBox()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.GroupBoxSkupKur = New System.Windows.Forms.GroupBox()
    Me.optSkupKurGol = New System.Windows.Forms.RadioButton()
    Me.optSkupKurKon = New System.Windows.Forms.RadioButton()
    Me.optSkupKurSco = New System.Windows.Forms.RadioButton()
    Me.DataGridViewVSTUKO = New System.Windows.Forms.DataGridView()
    Me.KombTypSazBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.ZalteVikSQLiDataSet = New ZalteVik.ZalteVikSQLiDataSet()
    Me.butGenNovaKombSazek = New System.Windows.Forms.Button()
    Me.butKombSazekExist1X2 = New System.Windows.Forms.Button()
    Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
    Me.labLeague = New System.Windows.Forms.Label()
    Me.labDatCas = New System.Windows.Forms.Label()
    Me.labMatch = New System.Windows.Forms.Label()
    Me.txtDatCas = New System.Windows.Forms.TextBox()
    Me.txtLeague = New System.Windows.Forms.TextBox()
    Me.txtMatch = New System.Windows.Forms.TextBox()
    Me.GroupBoxSORT = New System.Windows.Forms.GroupBox()
    Me.optSortNavrat = New System.Windows.Forms.RadioButton()
    Me.optSortKombi = New System.Windows.Forms.RadioButton()
    Me.labPocVet = New System.Windows.Forms.Label()
    Me.txtIDzapasu = New System.Windows.Forms.TextBox()
    Me.labIDzapasu = New System.Windows.Forms.Label()
    Me.butPrepocitat = New System.Windows.Forms.Button()
    Me.GroupBoxKOMB = New System.Windows.Forms.GroupBox()
    Me.optKOMBvyznHand = New System.Windows.Forms.RadioButton()
    Me.optKOMBvcetHand = New System.Windows.Forms.RadioButton()
    Me.optKOMBjenKLAS = New System.Windows.Forms.RadioButton()
    Me.PanelKOMB = New System.Windows.Forms.Panel()
    Me.GroupBoxEXCH = New System.Windows.Forms.GroupBox()
    Me.optEXCH1_pouzNabidka_BL = New System.Windows.Forms.RadioButton()
    Me.optEXCHa_vcetNabidek_BL = New System.Windows.Forms.RadioButton()
    Me.optEXCH0_jenNabidkyBAC = New System.Windows.Forms.RadioButton()
    Me.optEXCHn_pouzNabidek_BL = New System.Windows.Forms.RadioButton()
    Me.PanelEXCH = New System.Windows.Forms.Panel()
    Me.GroupBoxVYBER = New System.Windows.Forms.GroupBox()
    Me.chkSkupKurGol = New System.Windows.Forms.CheckBox()
    Me.chkSkupKurKon = New System.Windows.Forms.CheckBox()
    Me.chkSkupKurSco = New System.Windows.Forms.CheckBox()
    Me.optVYBERvsechnySAKA = New System.Windows.Forms.RadioButton()
    Me.optVYBERjenAKTsaka = New System.Windows.Forms.RadioButton()
    Me.PanelVYBER = New System.Windows.Forms.Panel()
    Me.KombTypSazTableAdapter = New ZalteVik.ZalteVikSQLiDataSetTableAdapters.KombTypSazTableAdapter()
    Me.TableAdapterManager = New ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager()
    Me.butEvidSureBets = New System.Windows.Forms.Button()
    Me.StOddADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.StOddBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.StOddCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.StOddDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.COLst_BL_abcd = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.stKoefZlod = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.stKoefZlod0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.idAut = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.GroupBoxIN.SuspendLayout()
    Me.Panel1.SuspendLayout()
    Me.GroupBoxSkupKur.SuspendLayout()
    CType(Me.DataGridViewVSTUKO, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KombTypSazBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ZalteVikSQLiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBoxSORT.SuspendLayout()
    Me.GroupBoxKOMB.SuspendLayout()
    Me.GroupBoxEXCH.SuspendLayout()
    Me.GroupBoxVYBER.SuspendLayout()
    Me.SuspendLayout()
    '
    'GroupBoxIN
    '
    Me.GroupBoxIN.BackColor = System.Drawing.SystemColors.ControlLight
    Me.GroupBoxIN.Controls.Add(Me.cmbZaklTypKurzu)
    Me.GroupBoxIN.Location = New System.Drawing.Point(10, 108)
    Me.GroupBoxIN.Name = "GroupBoxIN"
    Me.GroupBoxIN.Size = New System.Drawing.Size(199, 46)
    Me.GroupBoxIN.TabIndex = 36
    Me.GroupBoxIN.TabStop = False
    Me.GroupBoxIN.Text = " Základní typ kurzu : "
    '
    'cmbZaklTypKurzu
    '
    Me.cmbZaklTypKurzu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbZaklTypKurzu.DropDownWidth = 94
    Me.cmbZaklTypKurzu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.cmbZaklTypKurzu.FormattingEnabled = True
    Me.cmbZaklTypKurzu.Location = New System.Drawing.Point(4, 19)
    Me.cmbZaklTypKurzu.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
    Me.cmbZaklTypKurzu.Name = "cmbZaklTypKurzu"
    Me.cmbZaklTypKurzu.Size = New System.Drawing.Size(190, 24)
    Me.cmbZaklTypKurzu.TabIndex = 0
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Panel1.Controls.Add(Me.GroupBoxSkupKur)
    Me.Panel1.Location = New System.Drawing.Point(7, 9)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(205, 149)
    Me.Panel1.TabIndex = 37
    '
    'GroupBoxSkupKur
    '
    Me.GroupBoxSkupKur.BackColor = System.Drawing.SystemColors.ControlLight
    Me.GroupBoxSkupKur.Controls.Add(Me.optSkupKurGol)
    Me.GroupBoxSkupKur.Controls.Add(Me.optSkupKurKon)
    Me.GroupBoxSkupKur.Controls.Add(Me.optSkupKurSco)
    Me.GroupBoxSkupKur.Location = New System.Drawing.Point(3, 4)
    Me.GroupBoxSkupKur.Name = "GroupBoxSkupKur"
    Me.GroupBoxSkupKur.Size = New System.Drawing.Size(199, 95)
    Me.GroupBoxSkupKur.TabIndex = 37
    Me.GroupBoxSkupKur.TabStop = False
    Me.GroupBoxSkupKur.Text = " Základní typ kurzu : "
    '
    'optSkupKurGol
    '
    Me.optSkupKurGol.Location = New System.Drawing.Point(12, 64)
    Me.optSkupKurGol.Name = "optSkupKurGol"
    Me.optSkupKurGol.Size = New System.Drawing.Size(179, 20)
    Me.optSkupKurGol.TabIndex = 2
    Me.optSkupKurGol.Text = "Jen Počty gólů"
    Me.optSkupKurGol.UseVisualStyleBackColor = True
    '
    'optSkupKurKon
    '
    Me.optSkupKurKon.Checked = True
    Me.optSkupKurKon.Location = New System.Drawing.Point(11, 42)
    Me.optSkupKurKon.Name = "optSkupKurKon"
    Me.optSkupKurKon.Size = New System.Drawing.Size(179, 20)
    Me.optSkupKurKon.TabIndex = 1
    Me.optSkupKurKon.TabStop = True
    Me.optSkupKurKon.Text = "Jen Konečné výsledky"
    Me.optSkupKurKon.UseVisualStyleBackColor = True
    '
    'optSkupKurSco
    '
    Me.optSkupKurSco.Location = New System.Drawing.Point(11, 19)
    Me.optSkupKurSco.Name = "optSkupKurSco"
    Me.optSkupKurSco.Size = New System.Drawing.Size(179, 20)
    Me.optSkupKurSco.TabIndex = 0
    Me.optSkupKurSco.Text = "Jen Přesné výsledky"
    Me.optSkupKurSco.UseVisualStyleBackColor = True
    '
    'DataGridViewVSTUKO
    '
    Me.DataGridViewVSTUKO.AllowUserToAddRows = False
    Me.DataGridViewVSTUKO.AutoGenerateColumns = False
    Me.DataGridViewVSTUKO.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DataGridViewVSTUKO.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StOddADataGridViewTextBoxColumn, Me.StOddBDataGridViewTextBoxColumn, Me.StOddCDataGridViewTextBoxColumn, Me.StOddDDataGridViewTextBoxColumn, Me.COLst_BL_abcd, Me.stKoefZlod, Me.stKoefZlod0, Me.idAut})
    Me.DataGridViewVSTUKO.DataSource = Me.KombTypSazBindingSource
    Me.DataGridViewVSTUKO.Location = New System.Drawing.Point(443, 5)
    Me.DataGridViewVSTUKO.Name = "DataGridViewVSTUKO"
    Me.DataGridViewVSTUKO.RowHeadersWidth = 25
    Me.DataGridViewVSTUKO.RowTemplate.Height = 18
    Me.DataGridViewVSTUKO.Size = New System.Drawing.Size(527, 600)
    Me.DataGridViewVSTUKO.TabIndex = 38
    '
    'KombTypSazBindingSource
    '
    Me.KombTypSazBindingSource.DataMember = "KombTypSaz"
    Me.KombTypSazBindingSource.DataSource = Me.ZalteVikSQLiDataSet
    '
    'ZalteVikSQLiDataSet
    '
    Me.ZalteVikSQLiDataSet.DataSetName = "ZalteVikSQLiDataSet"
    Me.ZalteVikSQLiDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'butGenNovaKombSazek
    '
    Me.butGenNovaKombSazek.Location = New System.Drawing.Point(222, 44)
    Me.butGenNovaKombSazek.Name = "butGenNovaKombSazek"
    Me.butGenNovaKombSazek.Size = New System.Drawing.Size(211, 41)
    Me.butGenNovaKombSazek.TabIndex = 40
    Me.butGenNovaKombSazek.Text = "Generovat novou kombinaci sázek      " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  (pro aktuální řádek)"
    Me.butGenNovaKombSazek.UseVisualStyleBackColor = True
    '
    'butKombSazekExist1X2
    '
    Me.butKombSazekExist1X2.Location = New System.Drawing.Point(222, 9)
    Me.butKombSazekExist1X2.Name = "butKombSazekExist1X2"
    Me.butKombSazekExist1X2.Size = New System.Drawing.Size(211, 34)
    Me.butKombSazekExist1X2.TabIndex = 41
    Me.butKombSazekExist1X2.Text = "Existující kombinace sázek *.1X2"
    Me.butKombSazekExist1X2.UseVisualStyleBackColor = True
    '
    'labLeague
    '
    Me.labLeague.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.labLeague.Location = New System.Drawing.Point(15, 185)
    Me.labLeague.Name = "labLeague"
    Me.labLeague.Size = New System.Drawing.Size(88, 21)
    Me.labLeague.TabIndex = 47
    Me.labLeague.Text = "Soutěž :"
    Me.labLeague.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'labDatCas
    '
    Me.labDatCas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.labDatCas.Location = New System.Drawing.Point(14, 261)
    Me.labDatCas.Name = "labDatCas"
    Me.labDatCas.Size = New System.Drawing.Size(87, 20)
    Me.labDatCas.TabIndex = 46
    Me.labDatCas.Text = "Datum+čas :"
    Me.labDatCas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'labMatch
    '
    Me.labMatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.labMatch.Location = New System.Drawing.Point(15, 221)
    Me.labMatch.Name = "labMatch"
    Me.labMatch.Size = New System.Drawing.Size(85, 21)
    Me.labMatch.TabIndex = 45
    Me.labMatch.Text = "Zápas :"
    Me.labMatch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'txtDatCas
    '
    Me.txtDatCas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.txtDatCas.Location = New System.Drawing.Point(100, 260)
    Me.txtDatCas.Name = "txtDatCas"
    Me.txtDatCas.Size = New System.Drawing.Size(163, 21)
    Me.txtDatCas.TabIndex = 44
    '
    'txtLeague
    '
    Me.txtLeague.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.txtLeague.Location = New System.Drawing.Point(100, 184)
    Me.txtLeague.Name = "txtLeague"
    Me.txtLeague.Size = New System.Drawing.Size(333, 21)
    Me.txtLeague.TabIndex = 43
    '
    'txtMatch
    '
    Me.txtMatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.txtMatch.Location = New System.Drawing.Point(100, 222)
    Me.txtMatch.Name = "txtMatch"
    Me.txtMatch.Size = New System.Drawing.Size(333, 21)
    Me.txtMatch.TabIndex = 42
    '
    'GroupBoxSORT
    '
    Me.GroupBoxSORT.Controls.Add(Me.optSortNavrat)
    Me.GroupBoxSORT.Controls.Add(Me.optSortKombi)
    Me.GroupBoxSORT.Location = New System.Drawing.Point(285, 106)
    Me.GroupBoxSORT.Name = "GroupBoxSORT"
    Me.GroupBoxSORT.Size = New System.Drawing.Size(148, 70)
    Me.GroupBoxSORT.TabIndex = 48
    Me.GroupBoxSORT.TabStop = False
    Me.GroupBoxSORT.Text = " Třídění : "
    '
    'optSortNavrat
    '
    Me.optSortNavrat.Location = New System.Drawing.Point(13, 46)
    Me.optSortNavrat.Name = "optSortNavrat"
    Me.optSortNavrat.Size = New System.Drawing.Size(125, 19)
    Me.optSortNavrat.TabIndex = 1
    Me.optSortNavrat.Text = "Návratnost[%]"
    Me.optSortNavrat.UseVisualStyleBackColor = True
    '
    'optSortKombi
    '
    Me.optSortKombi.Checked = True
    Me.optSortKombi.Location = New System.Drawing.Point(13, 21)
    Me.optSortKombi.Name = "optSortKombi"
    Me.optSortKombi.Size = New System.Drawing.Size(125, 19)
    Me.optSortKombi.TabIndex = 0
    Me.optSortKombi.TabStop = True
    Me.optSortKombi.Text = "kombinace"
    Me.optSortKombi.UseVisualStyleBackColor = True
    '
    'labPocVet
    '
    Me.labPocVet.Location = New System.Drawing.Point(280, 586)
    Me.labPocVet.Name = "labPocVet"
    Me.labPocVet.Size = New System.Drawing.Size(144, 16)
    Me.labPocVet.TabIndex = 49
    Me.labPocVet.Text = "0"
    Me.labPocVet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'txtIDzapasu
    '
    Me.txtIDzapasu.BackColor = System.Drawing.SystemColors.ControlLight
    Me.txtIDzapasu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.txtIDzapasu.Location = New System.Drawing.Point(102, 297)
    Me.txtIDzapasu.Name = "txtIDzapasu"
    Me.txtIDzapasu.Size = New System.Drawing.Size(163, 21)
    Me.txtIDzapasu.TabIndex = 50
    '
    'labIDzapasu
    '
    Me.labIDzapasu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.labIDzapasu.Location = New System.Drawing.Point(14, 298)
    Me.labIDzapasu.Name = "labIDzapasu"
    Me.labIDzapasu.Size = New System.Drawing.Size(87, 20)
    Me.labIDzapasu.TabIndex = 51
    Me.labIDzapasu.Text = "ID zápasu :"
    Me.labIDzapasu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'butPrepocitat
    '
    Me.butPrepocitat.Location = New System.Drawing.Point(281, 494)
    Me.butPrepocitat.Name = "butPrepocitat"
    Me.butPrepocitat.Size = New System.Drawing.Size(152, 35)
    Me.butPrepocitat.TabIndex = 55
    Me.butPrepocitat.Text = "Přepočítat kombinace"
    Me.butPrepocitat.UseVisualStyleBackColor = True
    '
    'GroupBoxKOMB
    '
    Me.GroupBoxKOMB.Controls.Add(Me.optKOMBvyznHand)
    Me.GroupBoxKOMB.Controls.Add(Me.optKOMBvcetHand)
    Me.GroupBoxKOMB.Controls.Add(Me.optKOMBjenKLAS)
    Me.GroupBoxKOMB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.GroupBoxKOMB.Location = New System.Drawing.Point(157, 348)
    Me.GroupBoxKOMB.Name = "GroupBoxKOMB"
    Me.GroupBoxKOMB.Size = New System.Drawing.Size(123, 124)
    Me.GroupBoxKOMB.TabIndex = 59
    Me.GroupBoxKOMB.TabStop = False
    Me.GroupBoxKOMB.Text = " Kombinace sázek : "
    '
    'optKOMBvyznHand
    '
    Me.optKOMBvyznHand.Location = New System.Drawing.Point(4, 50)
    Me.optKOMBvyznHand.Name = "optKOMBvyznHand"
    Me.optKOMBvyznHand.Size = New System.Drawing.Size(119, 30)
    Me.optKOMBvyznHand.TabIndex = 2
    Me.optKOMBvyznHand.Text = "+ VÝZNAMNÉ         s handicapy  "
    Me.optKOMBvyznHand.UseVisualStyleBackColor = True
    '
    'optKOMBvcetHand
    '
    Me.optKOMBvcetHand.Checked = True
    Me.optKOMBvcetHand.Location = New System.Drawing.Point(4, 90)
    Me.optKOMBvcetHand.Name = "optKOMBvcetHand"
    Me.optKOMBvcetHand.Size = New System.Drawing.Size(119, 30)
    Me.optKOMBvcetHand.TabIndex = 1
    Me.optKOMBvcetHand.TabStop = True
    Me.optKOMBvcetHand.Text = "VČETNĚ handicapů (VŠECHNY)"
    Me.optKOMBvcetHand.UseVisualStyleBackColor = True
    '
    'optKOMBjenKLAS
    '
    Me.optKOMBjenKLAS.Location = New System.Drawing.Point(4, 16)
    Me.optKOMBjenKLAS.Name = "optKOMBjenKLAS"
    Me.optKOMBjenKLAS.Size = New System.Drawing.Size(119, 30)
    Me.optKOMBjenKLAS.TabIndex = 0
    Me.optKOMBjenKLAS.Text = "JEN ( 1X2 ) KLASICKÉ"
    Me.optKOMBjenKLAS.UseVisualStyleBackColor = True
    '
    'PanelKOMB
    '
    Me.PanelKOMB.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.PanelKOMB.Location = New System.Drawing.Point(154, 345)
    Me.PanelKOMB.Name = "PanelKOMB"
    Me.PanelKOMB.Size = New System.Drawing.Size(129, 131)
    Me.PanelKOMB.TabIndex = 60
    '
    'GroupBoxEXCH
    '
    Me.GroupBoxEXCH.Controls.Add(Me.optEXCH1_pouzNabidka_BL)
    Me.GroupBoxEXCH.Controls.Add(Me.optEXCHa_vcetNabidek_BL)
    Me.GroupBoxEXCH.Controls.Add(Me.optEXCH0_jenNabidkyBAC)
    Me.GroupBoxEXCH.Controls.Add(Me.optEXCHn_pouzNabidek_BL)
    Me.GroupBoxEXCH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.GroupBoxEXCH.Location = New System.Drawing.Point(291, 324)
    Me.GroupBoxEXCH.Name = "GroupBoxEXCH"
    Me.GroupBoxEXCH.Size = New System.Drawing.Size(146, 148)
    Me.GroupBoxEXCH.TabIndex = 61
    Me.GroupBoxEXCH.TabStop = False
    Me.GroupBoxEXCH.Text = " Sázkařské burzy : "
    '
    'optEXCH1_pouzNabidka_BL
    '
    Me.optEXCH1_pouzNabidka_BL.Checked = True
    Me.optEXCH1_pouzNabidka_BL.Location = New System.Drawing.Point(3, 49)
    Me.optEXCH1_pouzNabidka_BL.Name = "optEXCH1_pouzNabidka_BL"
    Me.optEXCH1_pouzNabidka_BL.Size = New System.Drawing.Size(133, 30)
    Me.optEXCH1_pouzNabidka_BL.TabIndex = 2
    Me.optEXCH1_pouzNabidka_BL.TabStop = True
    Me.optEXCH1_pouzNabidka_BL.Text = "+1 POUŽITELNÁ    nabídka ->B, ->L"
    Me.optEXCH1_pouzNabidka_BL.UseVisualStyleBackColor = True
    '
    'optEXCHa_vcetNabidek_BL
    '
    Me.optEXCHa_vcetNabidek_BL.Location = New System.Drawing.Point(3, 116)
    Me.optEXCHa_vcetNabidek_BL.Name = "optEXCHa_vcetNabidek_BL"
    Me.optEXCHa_vcetNabidek_BL.Size = New System.Drawing.Size(140, 30)
    Me.optEXCHa_vcetNabidek_BL.TabIndex = 1
    Me.optEXCHa_vcetNabidek_BL.Text = "VČETNĚ VŠECH       nabídek ->B,->L"
    Me.optEXCHa_vcetNabidek_BL.UseVisualStyleBackColor = True
    '
    'optEXCH0_jenNabidkyBAC
    '
    Me.optEXCH0_jenNabidkyBAC.Location = New System.Drawing.Point(3, 16)
    Me.optEXCH0_jenNabidkyBAC.Name = "optEXCH0_jenNabidkyBAC"
    Me.optEXCH0_jenNabidkyBAC.Size = New System.Drawing.Size(109, 30)
    Me.optEXCH0_jenNabidkyBAC.TabIndex = 0
    Me.optEXCH0_jenNabidkyBAC.Text = "0 ... JEN nabídky BAC, LAY"
    Me.optEXCH0_jenNabidkyBAC.UseVisualStyleBackColor = True
    '
    'optEXCHn_pouzNabidek_BL
    '
    Me.optEXCHn_pouzNabidek_BL.Location = New System.Drawing.Point(3, 82)
    Me.optEXCHn_pouzNabidek_BL.Name = "optEXCHn_pouzNabidek_BL"
    Me.optEXCHn_pouzNabidek_BL.Size = New System.Drawing.Size(126, 30)
    Me.optEXCHn_pouzNabidek_BL.TabIndex = 3
    Me.optEXCHn_pouzNabidek_BL.Text = "+n POUŽITELNÝCH nabídek ->B, ->L"
    Me.optEXCHn_pouzNabidek_BL.UseVisualStyleBackColor = True
    '
    'PanelEXCH
    '
    Me.PanelEXCH.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.PanelEXCH.Location = New System.Drawing.Point(288, 320)
    Me.PanelEXCH.Name = "PanelEXCH"
    Me.PanelEXCH.Size = New System.Drawing.Size(152, 156)
    Me.PanelEXCH.TabIndex = 62
    '
    'GroupBoxVYBER
    '
    Me.GroupBoxVYBER.Controls.Add(Me.chkSkupKurGol)
    Me.GroupBoxVYBER.Controls.Add(Me.chkSkupKurKon)
    Me.GroupBoxVYBER.Controls.Add(Me.chkSkupKurSco)
    Me.GroupBoxVYBER.Controls.Add(Me.optVYBERvsechnySAKA)
    Me.GroupBoxVYBER.Controls.Add(Me.optVYBERjenAKTsaka)
    Me.GroupBoxVYBER.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.GroupBoxVYBER.Location = New System.Drawing.Point(7, 335)
    Me.GroupBoxVYBER.Name = "GroupBoxVYBER"
    Me.GroupBoxVYBER.Size = New System.Drawing.Size(139, 138)
    Me.GroupBoxVYBER.TabIndex = 63
    Me.GroupBoxVYBER.TabStop = False
    Me.GroupBoxVYBER.Text = " Výběr kurzů : "
    '
    'chkSkupKurGol
    '
    Me.chkSkupKurGol.Location = New System.Drawing.Point(13, 118)
    Me.chkSkupKurGol.Name = "chkSkupKurGol"
    Me.chkSkupKurGol.Size = New System.Drawing.Size(121, 19)
    Me.chkSkupKurGol.TabIndex = 5
    Me.chkSkupKurGol.Text = "Počet gólů"
    Me.chkSkupKurGol.UseVisualStyleBackColor = True
    '
    'chkSkupKurKon
    '
    Me.chkSkupKurKon.Checked = True
    Me.chkSkupKurKon.CheckState = System.Windows.Forms.CheckState.Checked
    Me.chkSkupKurKon.Location = New System.Drawing.Point(13, 77)
    Me.chkSkupKurKon.Name = "chkSkupKurKon"
    Me.chkSkupKurKon.Size = New System.Drawing.Size(121, 19)
    Me.chkSkupKurKon.TabIndex = 3
    Me.chkSkupKurKon.Text = "Konečné výsledky"
    Me.chkSkupKurKon.UseVisualStyleBackColor = True
    '
    'chkSkupKurSco
    '
    Me.chkSkupKurSco.Checked = True
    Me.chkSkupKurSco.CheckState = System.Windows.Forms.CheckState.Checked
    Me.chkSkupKurSco.Location = New System.Drawing.Point(13, 98)
    Me.chkSkupKurSco.Name = "chkSkupKurSco"
    Me.chkSkupKurSco.Size = New System.Drawing.Size(121, 19)
    Me.chkSkupKurSco.TabIndex = 2
    Me.chkSkupKurSco.Text = "Přesné výsledky"
    Me.chkSkupKurSco.UseVisualStyleBackColor = True
    '
    'optVYBERvsechnySAKA
    '
    Me.optVYBERvsechnySAKA.Location = New System.Drawing.Point(13, 46)
    Me.optVYBERvsechnySAKA.Name = "optVYBERvsechnySAKA"
    Me.optVYBERvsechnySAKA.Size = New System.Drawing.Size(99, 30)
    Me.optVYBERvsechnySAKA.TabIndex = 1
    Me.optVYBERvsechnySAKA.Text = "VŠECHNY (Book/Exch)"
    Me.optVYBERvsechnySAKA.UseVisualStyleBackColor = True
    '
    'optVYBERjenAKTsaka
    '
    Me.optVYBERjenAKTsaka.Checked = True
    Me.optVYBERjenAKTsaka.Location = New System.Drawing.Point(13, 16)
    Me.optVYBERjenAKTsaka.Name = "optVYBERjenAKTsaka"
    Me.optVYBERjenAKTsaka.Size = New System.Drawing.Size(99, 30)
    Me.optVYBERjenAKTsaka.TabIndex = 0
    Me.optVYBERjenAKTsaka.TabStop = True
    Me.optVYBERjenAKTsaka.Text = "JEN AKTIVNÍ (Book/Exch)"
    Me.optVYBERjenAKTsaka.UseVisualStyleBackColor = True
    '
    'PanelVYBER
    '
    Me.PanelVYBER.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.PanelVYBER.Location = New System.Drawing.Point(4, 331)
    Me.PanelVYBER.Name = "PanelVYBER"
    Me.PanelVYBER.Size = New System.Drawing.Size(145, 146)
    Me.PanelVYBER.TabIndex = 64
    '
    'KombTypSazTableAdapter
    '
    Me.KombTypSazTableAdapter.ClearBeforeFill = True
    '
    'TableAdapterManager
    '
    Me.TableAdapterManager._VerTableAdapter = Nothing
    Me.TableAdapterManager._WorGoa3TableAdapter = Nothing
    Me.TableAdapterManager._WorHan1TableAdapter = Nothing
    Me.TableAdapterManager._WorKon0TableAdapter = Nothing
    Me.TableAdapterManager._WorSco2TableAdapter = Nothing
    Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
    Me.TableAdapterManager.BetCombinTableAdapter = Nothing
    Me.TableAdapterManager.BookExchOtherTableAdapter = Nothing
    Me.TableAdapterManager.BookTableAdapter = Nothing
    Me.TableAdapterManager.CurrTableAdapter = Nothing
    Me.TableAdapterManager.ExchTableAdapter = Nothing
    Me.TableAdapterManager.KombTypSazTableAdapter = Me.KombTypSazTableAdapter
    Me.TableAdapterManager.ListMatchTableAdapter = Nothing
    Me.TableAdapterManager.ListOddsTableAdapter = Nothing
    Me.TableAdapterManager.OddsExchTableAdapter = Nothing
    Me.TableAdapterManager.SureBetsAbookTableAdapter = Nothing
    Me.TableAdapterManager.SureBetsBbookTableAdapter = Nothing
    Me.TableAdapterManager.SureBetsBTableAdapter = Nothing
    Me.TableAdapterManager.SureBetsCTableAdapter = Nothing
    Me.TableAdapterManager.SureBetsDTableAdapter = Nothing
    Me.TableAdapterManager.UpdateOrder = ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
    Me.TableAdapterManager.ValuBets1BookTableAdapter = Nothing
    '
    'butEvidSureBets
    '
    Me.butEvidSureBets.Location = New System.Drawing.Point(281, 535)
    Me.butEvidSureBets.Name = "butEvidSureBets"
    Me.butEvidSureBets.Size = New System.Drawing.Size(152, 42)
    Me.butEvidSureBets.TabIndex = 65
    Me.butEvidSureBets.Text = "      Evidovat kombinace        ( jisté sázky pro zápas )"
    Me.butEvidSureBets.UseVisualStyleBackColor = True
    '
    'StOddADataGridViewTextBoxColumn
    '
    Me.StOddADataGridViewTextBoxColumn.DataPropertyName = "stOddA"
    Me.StOddADataGridViewTextBoxColumn.HeaderText = "SázkaA"
    Me.StOddADataGridViewTextBoxColumn.MinimumWidth = 50
    Me.StOddADataGridViewTextBoxColumn.Name = "StOddADataGridViewTextBoxColumn"
    Me.StOddADataGridViewTextBoxColumn.ReadOnly = True
    Me.StOddADataGridViewTextBoxColumn.Width = 71
    '
    'StOddBDataGridViewTextBoxColumn
    '
    Me.StOddBDataGridViewTextBoxColumn.DataPropertyName = "stOddB"
    Me.StOddBDataGridViewTextBoxColumn.HeaderText = "SázkaB"
    Me.StOddBDataGridViewTextBoxColumn.MinimumWidth = 50
    Me.StOddBDataGridViewTextBoxColumn.Name = "StOddBDataGridViewTextBoxColumn"
    Me.StOddBDataGridViewTextBoxColumn.ReadOnly = True
    Me.StOddBDataGridViewTextBoxColumn.Width = 71
    '
    'StOddCDataGridViewTextBoxColumn
    '
    Me.StOddCDataGridViewTextBoxColumn.DataPropertyName = "stOddC"
    Me.StOddCDataGridViewTextBoxColumn.HeaderText = "SázkaC"
    Me.StOddCDataGridViewTextBoxColumn.MinimumWidth = 50
    Me.StOddCDataGridViewTextBoxColumn.Name = "StOddCDataGridViewTextBoxColumn"
    Me.StOddCDataGridViewTextBoxColumn.ReadOnly = True
    Me.StOddCDataGridViewTextBoxColumn.Width = 71
    '
    'StOddDDataGridViewTextBoxColumn
    '
    Me.StOddDDataGridViewTextBoxColumn.DataPropertyName = "stOddD"
    Me.StOddDDataGridViewTextBoxColumn.HeaderText = "SázkaD"
    Me.StOddDDataGridViewTextBoxColumn.MinimumWidth = 50
    Me.StOddDDataGridViewTextBoxColumn.Name = "StOddDDataGridViewTextBoxColumn"
    Me.StOddDDataGridViewTextBoxColumn.ReadOnly = True
    Me.StOddDDataGridViewTextBoxColumn.Width = 71
    '
    'COLst_BL_abcd
    '
    Me.COLst_BL_abcd.DataPropertyName = "st_BL_abcd"
    DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.COLst_BL_abcd.DefaultCellStyle = DataGridViewCellStyle1
    Me.COLst_BL_abcd.HeaderText = "->B/->L"
    Me.COLst_BL_abcd.Name = "COLst_BL_abcd"
    Me.COLst_BL_abcd.Width = 45
    '
    'stKoefZlod
    '
    Me.stKoefZlod.DataPropertyName = "stKoefZlod"
    Me.stKoefZlod.HeaderText = "Návratnost[%]"
    Me.stKoefZlod.MinimumWidth = 80
    Me.stKoefZlod.Name = "stKoefZlod"
    Me.stKoefZlod.ReadOnly = True
    Me.stKoefZlod.Width = 80
    '
    'stKoefZlod0
    '
    Me.stKoefZlod0.DataPropertyName = "stKoefZlod0"
    DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    Me.stKoefZlod0.DefaultCellStyle = DataGridViewCellStyle2
    Me.stKoefZlod0.HeaderText = "JenBac&Lay"
    Me.stKoefZlod0.Name = "stKoefZlod0"
    Me.stKoefZlod0.Width = 73
    '
    'idAut
    '
    Me.idAut.DataPropertyName = "idAut"
    Me.idAut.HeaderText = "idAut"
    Me.idAut.Name = "idAut"
    Me.idAut.ReadOnly = True
    Me.idAut.Visible = False
    '
    'frmMDIvstuKoKu
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(974, 615)
    Me.Controls.Add(Me.GroupBoxIN)
    Me.Controls.Add(Me.butEvidSureBets)
    Me.Controls.Add(Me.GroupBoxVYBER)
    Me.Controls.Add(Me.PanelVYBER)
    Me.Controls.Add(Me.GroupBoxEXCH)
    Me.Controls.Add(Me.PanelEXCH)
    Me.Controls.Add(Me.GroupBoxKOMB)
    Me.Controls.Add(Me.PanelKOMB)
    Me.Controls.Add(Me.butPrepocitat)
    Me.Controls.Add(Me.txtIDzapasu)
    Me.Controls.Add(Me.labIDzapasu)
    Me.Controls.Add(Me.labPocVet)
    Me.Controls.Add(Me.GroupBoxSORT)
    Me.Controls.Add(Me.txtDatCas)
    Me.Controls.Add(Me.txtLeague)
    Me.Controls.Add(Me.txtMatch)
    Me.Controls.Add(Me.butKombSazekExist1X2)
    Me.Controls.Add(Me.butGenNovaKombSazek)
    Me.Controls.Add(Me.DataGridViewVSTUKO)
    Me.Controls.Add(Me.labLeague)
    Me.Controls.Add(Me.labMatch)
    Me.Controls.Add(Me.labDatCas)
    Me.Controls.Add(Me.Panel1)
    Me.Name = "frmMDIvstuKoKu"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
    Me.Text = "frmMDIvstuKoKu"
    Me.GroupBoxIN.ResumeLayout(False)
    Me.Panel1.ResumeLayout(False)
    Me.GroupBoxSkupKur.ResumeLayout(False)
    CType(Me.DataGridViewVSTUKO, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KombTypSazBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ZalteVikSQLiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBoxSORT.ResumeLayout(False)
    Me.GroupBoxKOMB.ResumeLayout(False)
    Me.GroupBoxEXCH.ResumeLayout(False)
    Me.GroupBoxVYBER.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents GroupBoxIN As System.Windows.Forms.GroupBox
  Friend WithEvents cmbZaklTypKurzu As System.Windows.Forms.ComboBox
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents DataGridViewVSTUKO As System.Windows.Forms.DataGridView
  Friend WithEvents butGenNovaKombSazek As System.Windows.Forms.Button
  Friend WithEvents butKombSazekExist1X2 As System.Windows.Forms.Button
  Friend WithEvents Timer1 As System.Windows.Forms.Timer
  Friend WithEvents labLeague As System.Windows.Forms.Label
  Friend WithEvents labDatCas As System.Windows.Forms.Label
  Friend WithEvents labMatch As System.Windows.Forms.Label
  Friend WithEvents txtDatCas As System.Windows.Forms.TextBox
  Friend WithEvents txtLeague As System.Windows.Forms.TextBox
  Friend WithEvents txtMatch As System.Windows.Forms.TextBox
  Friend WithEvents GroupBoxSORT As System.Windows.Forms.GroupBox
  Friend WithEvents optSortNavrat As System.Windows.Forms.RadioButton
  Friend WithEvents optSortKombi As System.Windows.Forms.RadioButton
  Friend WithEvents labPocVet As System.Windows.Forms.Label
  Friend WithEvents GroupBoxSkupKur As System.Windows.Forms.GroupBox
  Friend WithEvents optSkupKurSco As System.Windows.Forms.RadioButton
  Friend WithEvents optSkupKurKon As System.Windows.Forms.RadioButton
  Friend WithEvents txtIDzapasu As System.Windows.Forms.TextBox
  Friend WithEvents labIDzapasu As System.Windows.Forms.Label
  Friend WithEvents ZalteVikSQLiDataSet As ZalteVik.ZalteVikSQLiDataSet
  Friend WithEvents KombTypSazBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents KombTypSazTableAdapter As ZalteVik.ZalteVikSQLiDataSetTableAdapters.KombTypSazTableAdapter
  Friend WithEvents TableAdapterManager As ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager
  Friend WithEvents StRemiVyrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents butPrepocitat As System.Windows.Forms.Button
  Friend WithEvents GroupBoxKOMB As System.Windows.Forms.GroupBox
  Friend WithEvents optKOMBvyznHand As System.Windows.Forms.RadioButton
  Friend WithEvents optKOMBvcetHand As System.Windows.Forms.RadioButton
  Friend WithEvents optKOMBjenKLAS As System.Windows.Forms.RadioButton
  Friend WithEvents PanelKOMB As System.Windows.Forms.Panel
  Friend WithEvents GroupBoxEXCH As System.Windows.Forms.GroupBox
  Friend WithEvents optEXCHa_vcetNabidek_BL As System.Windows.Forms.RadioButton
  Friend WithEvents optEXCH0_jenNabidkyBAC As System.Windows.Forms.RadioButton
  Friend WithEvents PanelEXCH As System.Windows.Forms.Panel
  Friend WithEvents GroupBoxVYBER As System.Windows.Forms.GroupBox
  Friend WithEvents chkSkupKurKon As System.Windows.Forms.CheckBox
  Friend WithEvents chkSkupKurSco As System.Windows.Forms.CheckBox
  Friend WithEvents optVYBERvsechnySAKA As System.Windows.Forms.RadioButton
  Friend WithEvents optVYBERjenAKTsaka As System.Windows.Forms.RadioButton
  Friend WithEvents PanelVYBER As System.Windows.Forms.Panel
  Friend WithEvents butEvidSureBets As System.Windows.Forms.Button
  Friend WithEvents optEXCH1_pouzNabidka_BL As System.Windows.Forms.RadioButton
  Friend WithEvents optEXCHn_pouzNabidek_BL As System.Windows.Forms.RadioButton
  Friend WithEvents optSkupKurGol As System.Windows.Forms.RadioButton
  Friend WithEvents chkSkupKurGol As System.Windows.Forms.CheckBox
  Friend WithEvents StOddADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents StOddBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents StOddCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents StOddDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents COLst_BL_abcd As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents stKoefZlod As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents stKoefZlod0 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents idAut As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
