Partial Class frmMDIeviSureBets
    Inherits System.Windows.Forms.Form

    'Kod vytvořený v Návrháři oken systému Windows Form

    'POZNÁMKA: následující postup je vyžadován pro Návrhář oken systému Windows Form
    'Může být upraven pomocí Návrháře oken systému Windows Form. 
    'Neupravujte pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.DataGridViewSureBetsA = New System.Windows.Forms.DataGridView
        Me.COLstEvent_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLdaDateTimeMatchUser = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLstLeague50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLstMatch50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLinDavkaKomb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLdaDateTimeMatchVyp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLsgKoefReturnMAX = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLsgKoefReturnMaxN = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLsgKoefReturnMax1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLsgKoefReturnMax0 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLidAut = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLstTypKomb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLstSpo3Sta3Sou5Wom3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLdaDateTimeMatchGMT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLidAutListMatch = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLstParVyp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SureBetsABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZalteVikSQLiDataSet = New ZalteVikSQLiDataSet
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.GroupBox1BOOK = New System.Windows.Forms.GroupBox
        Me.txtKurzMAX = New System.Windows.Forms.TextBox
        Me.txtKurzMIN = New System.Windows.Forms.TextBox
        Me.labInfo_1BOOKdol = New System.Windows.Forms.Label
        Me.rab1BOOK_proZapasyODted = New System.Windows.Forms.RadioButton
        Me.rab1BOOK_proCisloDavkyOdDo = New System.Windows.Forms.RadioButton
        Me.butVypocet = New System.Windows.Forms.Button
        Me.cmb1BOOK = New System.Windows.Forms.ComboBox
        Me.labInfo_1BOOKhor = New System.Windows.Forms.Label
        Me.labVet = New System.Windows.Forms.Label
        Me.labAND = New System.Windows.Forms.Label
        Me.chkBezSazek2WAY = New System.Windows.Forms.CheckBox
        Me.labKurz = New System.Windows.Forms.Label
        Me.GroupBoxVYMAZ = New System.Windows.Forms.GroupBox
        Me.butVymaz = New System.Windows.Forms.Button
        Me.rabVYMAZjenAktRadek = New System.Windows.Forms.RadioButton
        Me.rabVYMAZodRadkuDavka = New System.Windows.Forms.RadioButton
        Me.rabVYMAZodRadkuZap = New System.Windows.Forms.RadioButton
        Me.rabVYMAZodRadkuVyp = New System.Windows.Forms.RadioButton
        Me.GroupBoxZAPIS = New System.Windows.Forms.GroupBox
        Me.txtSureBetsMatchMAX = New System.Windows.Forms.TextBox
        Me.txtKoefReturnMin = New System.Windows.Forms.TextBox
        Me.labSureBetsMatchMAX = New System.Windows.Forms.Label
        Me.labKoefReturnMin = New System.Windows.Forms.Label
        Me.GroupBoxSORT = New System.Windows.Forms.GroupBox
        Me.labPocVet = New System.Windows.Forms.Label
        Me.rabSortDatCasMatch = New System.Windows.Forms.RadioButton
        Me.rabSortCisloDavky = New System.Windows.Forms.RadioButton
        Me.rabSortKoefReturnBacLay = New System.Windows.Forms.RadioButton
        Me.rabSortKoefReturnMAX = New System.Windows.Forms.RadioButton
        Me.rabSortDatCasVyp = New System.Windows.Forms.RadioButton
        Me.DataGridViewSureBetsB = New System.Windows.Forms.DataGridView
        Me.COLstTypKurTexA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLstTypKurTexB = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLstTypKurTexC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLstTypKurTexD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLst_BL_01nA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLst_BL_abcd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLsgKoefReturn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.sgKoefReturn0 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLidAutB = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLstEvent_IDb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLidAutSureBetsA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLshTypKurNumA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLshTypKurNumB = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLshTypKurNumC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COLshTypKurNumD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SureBetsBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBoxVYBER = New System.Windows.Forms.GroupBox
        Me.chkVyberDatCasMatchOdTED = New System.Windows.Forms.CheckBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SureBetsATableAdapter = New ZalteVik.ZalteVikSQLiDataSetTableAdapters.SureBetsATableAdapter
        Me.TableAdapterManager = New ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager
        Me.SureBetsBTableAdapter = New ZalteVik.ZalteVikSQLiDataSetTableAdapters.SureBetsBTableAdapter
        Me.but1BOOK = New System.Windows.Forms.Button
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridViewSureBetsA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SureBetsABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZalteVikSQLiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1BOOK.SuspendLayout()
        Me.GroupBoxVYMAZ.SuspendLayout()
        Me.GroupBoxZAPIS.SuspendLayout()
        Me.GroupBoxSORT.SuspendLayout()
        CType(Me.DataGridViewSureBetsB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SureBetsBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxVYBER.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridViewSureBetsA)
        Me.SplitContainer1.Panel1MinSize = 80
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SplitContainer1.Panel2.Controls.Add(Me.ProgressBar1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox1BOOK)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBoxVYMAZ)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBoxZAPIS)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBoxSORT)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridViewSureBetsB)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBoxVYBER)
        Me.SplitContainer1.Panel2MinSize = 150
        Me.SplitContainer1.Size = New System.Drawing.Size(964, 613)
        Me.SplitContainer1.SplitterDistance = 297
        Me.SplitContainer1.TabIndex = 0
        '
        'DataGridViewSureBetsA
        '
        Me.DataGridViewSureBetsA.AllowUserToAddRows = False
        Me.DataGridViewSureBetsA.AutoGenerateColumns = False
        Me.DataGridViewSureBetsA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSureBetsA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COLstEvent_ID, Me.COLdaDateTimeMatchUser, Me.COLstLeague50, Me.COLstMatch50, Me.COLinDavkaKomb, Me.COLdaDateTimeMatchVyp, Me.COLsgKoefReturnMAX, Me.COLsgKoefReturnMaxN, Me.COLsgKoefReturnMax1, Me.COLsgKoefReturnMax0, Me.COLidAut, Me.COLstTypKomb, Me.COLstSpo3Sta3Sou5Wom3, Me.COLdaDateTimeMatchGMT, Me.COLidAutListMatch, Me.COLstParVyp})
        Me.DataGridViewSureBetsA.DataSource = Me.SureBetsABindingSource
        Me.DataGridViewSureBetsA.Location = New System.Drawing.Point(4, 3)
        Me.DataGridViewSureBetsA.Name = "DataGridViewSureBetsA"
        Me.DataGridViewSureBetsA.RowHeadersWidth = 20
        Me.DataGridViewSureBetsA.RowTemplate.Height = 18
        Me.DataGridViewSureBetsA.Size = New System.Drawing.Size(956, 76)
        Me.DataGridViewSureBetsA.TabIndex = 0
        '
        'COLstEvent_ID
        '
        Me.COLstEvent_ID.DataPropertyName = "stEvent_ID"
        Me.COLstEvent_ID.HeaderText = "#BetFair"
        Me.COLstEvent_ID.Name = "COLstEvent_ID"
        Me.COLstEvent_ID.ReadOnly = True
        Me.COLstEvent_ID.Width = 60
        '
        'COLdaDateTimeMatchUser
        '
        Me.COLdaDateTimeMatchUser.DataPropertyName = "daDateTimeMatchUser"
        Me.COLdaDateTimeMatchUser.HeaderText = "Datum, Čas"
        Me.COLdaDateTimeMatchUser.Name = "COLdaDateTimeMatchUser"
        Me.COLdaDateTimeMatchUser.ReadOnly = True
        Me.COLdaDateTimeMatchUser.Width = 93
        '
        'COLstLeague50
        '
        Me.COLstLeague50.DataPropertyName = "stLeague50"
        Me.COLstLeague50.HeaderText = "League"
        Me.COLstLeague50.Name = "COLstLeague50"
        Me.COLstLeague50.ReadOnly = True
        Me.COLstLeague50.Width = 213
        '
        'COLstMatch50
        '
        Me.COLstMatch50.DataPropertyName = "stMatch50"
        Me.COLstMatch50.HeaderText = "Match"
        Me.COLstMatch50.Name = "COLstMatch50"
        Me.COLstMatch50.ReadOnly = True
        Me.COLstMatch50.Width = 166
        '
        'COLinDavkaKomb
        '
        Me.COLinDavkaKomb.DataPropertyName = "inDavkaKomb"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.COLinDavkaKomb.DefaultCellStyle = DataGridViewCellStyle1
        Me.COLinDavkaKomb.HeaderText = "Dávka"
        Me.COLinDavkaKomb.Name = "COLinDavkaKomb"
        Me.COLinDavkaKomb.ReadOnly = True
        Me.COLinDavkaKomb.Width = 40
        '
        'COLdaDateTimeMatchVyp
        '
        Me.COLdaDateTimeMatchVyp.DataPropertyName = "daDateTimeMatchVyp"
        DataGridViewCellStyle2.Format = "dd.MM. HH:mm"
        Me.COLdaDateTimeMatchVyp.DefaultCellStyle = DataGridViewCellStyle2
        Me.COLdaDateTimeMatchVyp.HeaderText = "Výpočet"
        Me.COLdaDateTimeMatchVyp.Name = "COLdaDateTimeMatchVyp"
        Me.COLdaDateTimeMatchVyp.ReadOnly = True
        Me.COLdaDateTimeMatchVyp.Width = 75
        '
        'COLsgKoefReturnMAX
        '
        Me.COLsgKoefReturnMAX.DataPropertyName = "sgKoefReturnMAX"
        Me.COLsgKoefReturnMAX.HeaderText = "MAX.[%]"
        Me.COLsgKoefReturnMAX.Name = "COLsgKoefReturnMAX"
        Me.COLsgKoefReturnMAX.ReadOnly = True
        Me.COLsgKoefReturnMAX.Width = 54
        '
        'COLsgKoefReturnMaxN
        '
        Me.COLsgKoefReturnMaxN.DataPropertyName = "sgKoefReturnMaxN"
        Me.COLsgKoefReturnMaxN.FillWeight = 50.0!
        Me.COLsgKoefReturnMaxN.HeaderText = "2 ->B/->L"
        Me.COLsgKoefReturnMaxN.Name = "COLsgKoefReturnMaxN"
        Me.COLsgKoefReturnMaxN.ReadOnly = True
        Me.COLsgKoefReturnMaxN.Width = 75
        '
        'COLsgKoefReturnMax1
        '
        Me.COLsgKoefReturnMax1.DataPropertyName = "sgKoefReturnMax1"
        Me.COLsgKoefReturnMax1.FillWeight = 50.0!
        Me.COLsgKoefReturnMax1.HeaderText = "1 ->B/->L"
        Me.COLsgKoefReturnMax1.Name = "COLsgKoefReturnMax1"
        Me.COLsgKoefReturnMax1.ReadOnly = True
        Me.COLsgKoefReturnMax1.Width = 75
        '
        'COLsgKoefReturnMax0
        '
        Me.COLsgKoefReturnMax0.DataPropertyName = "sgKoefReturnMax0"
        Me.COLsgKoefReturnMax0.HeaderText = "Bac&Lay[%]"
        Me.COLsgKoefReturnMax0.Name = "COLsgKoefReturnMax0"
        Me.COLsgKoefReturnMax0.ReadOnly = True
        Me.COLsgKoefReturnMax0.Width = 65
        '
        'COLidAut
        '
        Me.COLidAut.DataPropertyName = "idAut"
        Me.COLidAut.HeaderText = "idAut"
        Me.COLidAut.Name = "COLidAut"
        Me.COLidAut.Visible = False
        '
        'COLstTypKomb
        '
        Me.COLstTypKomb.DataPropertyName = "stTypKomb"
        Me.COLstTypKomb.HeaderText = "Komb"
        Me.COLstTypKomb.Name = "COLstTypKomb"
        Me.COLstTypKomb.Visible = False
        Me.COLstTypKomb.Width = 40
        '
        'COLstSpo3Sta3Sou5Wom3
        '
        Me.COLstSpo3Sta3Sou5Wom3.DataPropertyName = "stSpo3Sta3Sou5Wom3"
        Me.COLstSpo3Sta3Sou5Wom3.HeaderText = "stSpo3Sta3Sou5Wom3"
        Me.COLstSpo3Sta3Sou5Wom3.Name = "COLstSpo3Sta3Sou5Wom3"
        Me.COLstSpo3Sta3Sou5Wom3.Visible = False
        '
        'COLdaDateTimeMatchGMT
        '
        Me.COLdaDateTimeMatchGMT.DataPropertyName = "daDateTimeMatchGMT"
        Me.COLdaDateTimeMatchGMT.HeaderText = "daDateTimeMatchGMT"
        Me.COLdaDateTimeMatchGMT.Name = "COLdaDateTimeMatchGMT"
        Me.COLdaDateTimeMatchGMT.Visible = False
        '
        'COLidAutListMatch
        '
        Me.COLidAutListMatch.DataPropertyName = "idAut_ListMatch"
        Me.COLidAutListMatch.HeaderText = "idAut_ListMatch"
        Me.COLidAutListMatch.Name = "COLidAutListMatch"
        Me.COLidAutListMatch.Visible = False
        '
        'COLstParVyp
        '
        Me.COLstParVyp.DataPropertyName = "stParVyp"
        Me.COLstParVyp.HeaderText = "stParVyp"
        Me.COLstParVyp.Name = "COLstParVyp"
        Me.COLstParVyp.Visible = False
        '
        'SureBetsABindingSource
        '
        Me.SureBetsABindingSource.DataMember = "SureBetsA"
        Me.SureBetsABindingSource.DataSource = Me.ZalteVikSQLiDataSet
        '
        'ZalteVikSQLiDataSet
        '
        Me.ZalteVikSQLiDataSet.DataSetName = "ZalteVikSQLiDataSet"
        Me.ZalteVikSQLiDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(398, 223)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(288, 20)
        Me.ProgressBar1.TabIndex = 8
        '
        'GroupBox1BOOK
        '
        Me.GroupBox1BOOK.Controls.Add(Me.txtKurzMAX)
        Me.GroupBox1BOOK.Controls.Add(Me.txtKurzMIN)
        Me.GroupBox1BOOK.Controls.Add(Me.labInfo_1BOOKdol)
        Me.GroupBox1BOOK.Controls.Add(Me.rab1BOOK_proZapasyODted)
        Me.GroupBox1BOOK.Controls.Add(Me.rab1BOOK_proCisloDavkyOdDo)
        Me.GroupBox1BOOK.Controls.Add(Me.butVypocet)
        Me.GroupBox1BOOK.Controls.Add(Me.cmb1BOOK)
        Me.GroupBox1BOOK.Controls.Add(Me.labInfo_1BOOKhor)
        Me.GroupBox1BOOK.Controls.Add(Me.labVet)
        Me.GroupBox1BOOK.Controls.Add(Me.labAND)
        Me.GroupBox1BOOK.Controls.Add(Me.chkBezSazek2WAY)
        Me.GroupBox1BOOK.Controls.Add(Me.labKurz)
        Me.GroupBox1BOOK.Location = New System.Drawing.Point(7, 211)
        Me.GroupBox1BOOK.Name = "GroupBox1BOOK"
        Me.GroupBox1BOOK.Size = New System.Drawing.Size(369, 90)
        Me.GroupBox1BOOK.TabIndex = 6
        Me.GroupBox1BOOK.TabStop = False
        Me.GroupBox1BOOK.Text = " Jisté sázky pro 1 sázkovou kancelář : "
        '
        'txtKurzMAX
        '
        Me.txtKurzMAX.Location = New System.Drawing.Point(331, 34)
        Me.txtKurzMAX.Name = "txtKurzMAX"
        Me.txtKurzMAX.Size = New System.Drawing.Size(29, 20)
        Me.txtKurzMAX.TabIndex = 11
        '
        'txtKurzMIN
        '
        Me.txtKurzMIN.Location = New System.Drawing.Point(251, 34)
        Me.txtKurzMIN.Name = "txtKurzMIN"
        Me.txtKurzMIN.Size = New System.Drawing.Size(29, 20)
        Me.txtKurzMIN.TabIndex = 10
        '
        'labInfo_1BOOKdol
        '
        Me.labInfo_1BOOKdol.Location = New System.Drawing.Point(7, 71)
        Me.labInfo_1BOOKdol.Name = "labInfo_1BOOKdol"
        Me.labInfo_1BOOKdol.Size = New System.Drawing.Size(189, 14)
        Me.labInfo_1BOOKdol.TabIndex = 9
        Me.labInfo_1BOOKdol.Text = "pro zápasy ..."
        Me.labInfo_1BOOKdol.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rab1BOOK_proZapasyODted
        '
        Me.rab1BOOK_proZapasyODted.Checked = True
        Me.rab1BOOK_proZapasyODted.Location = New System.Drawing.Point(6, 15)
        Me.rab1BOOK_proZapasyODted.Name = "rab1BOOK_proZapasyODted"
        Me.rab1BOOK_proZapasyODted.Size = New System.Drawing.Size(181, 18)
        Me.rab1BOOK_proZapasyODted.TabIndex = 8
        Me.rab1BOOK_proZapasyODted.TabStop = True
        Me.rab1BOOK_proZapasyODted.Text = "pro Datum,čas Zápasu od TEĎ"
        Me.rab1BOOK_proZapasyODted.UseVisualStyleBackColor = True
        '
        'rab1BOOK_proCisloDavkyOdDo
        '
        Me.rab1BOOK_proCisloDavkyOdDo.Location = New System.Drawing.Point(6, 34)
        Me.rab1BOOK_proCisloDavkyOdDo.Name = "rab1BOOK_proCisloDavkyOdDo"
        Me.rab1BOOK_proCisloDavkyOdDo.Size = New System.Drawing.Size(172, 18)
        Me.rab1BOOK_proCisloDavkyOdDo.TabIndex = 7
        Me.rab1BOOK_proCisloDavkyOdDo.Text = "pro Číslo dávky OD-DO"
        Me.rab1BOOK_proCisloDavkyOdDo.UseVisualStyleBackColor = True
        '
        'butVypocet
        '
        Me.butVypocet.Location = New System.Drawing.Point(288, 61)
        Me.butVypocet.Name = "butVypocet"
        Me.butVypocet.Size = New System.Drawing.Size(76, 23)
        Me.butVypocet.TabIndex = 6
        Me.butVypocet.Text = "Výpočet"
        Me.butVypocet.UseVisualStyleBackColor = True
        '
        'cmb1BOOK
        '
        Me.cmb1BOOK.FormattingEnabled = True
        Me.cmb1BOOK.Location = New System.Drawing.Point(197, 10)
        Me.cmb1BOOK.Name = "cmb1BOOK"
        Me.cmb1BOOK.Size = New System.Drawing.Size(163, 21)
        Me.cmb1BOOK.TabIndex = 1
        '
        'labInfo_1BOOKhor
        '
        Me.labInfo_1BOOKhor.Location = New System.Drawing.Point(7, 54)
        Me.labInfo_1BOOKhor.Name = "labInfo_1BOOKhor"
        Me.labInfo_1BOOKhor.Size = New System.Drawing.Size(185, 14)
        Me.labInfo_1BOOKhor.TabIndex = 0
        Me.labInfo_1BOOKhor.Text = "Výpočet jistých sázek"
        Me.labInfo_1BOOKhor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labVet
        '
        Me.labVet.Location = New System.Drawing.Point(229, 36)
        Me.labVet.Name = "labVet"
        Me.labVet.Size = New System.Drawing.Size(24, 15)
        Me.labVet.TabIndex = 13
        Me.labVet.Text = " >="
        Me.labVet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labAND
        '
        Me.labAND.Location = New System.Drawing.Point(282, 36)
        Me.labAND.Name = "labAND"
        Me.labAND.Size = New System.Drawing.Size(45, 15)
        Me.labAND.TabIndex = 12
        Me.labAND.Text = "AND <="
        Me.labAND.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkBezSazek2WAY
        '
        Me.chkBezSazek2WAY.Location = New System.Drawing.Point(199, 58)
        Me.chkBezSazek2WAY.Name = "chkBezSazek2WAY"
        Me.chkBezSazek2WAY.Size = New System.Drawing.Size(89, 30)
        Me.chkBezSazek2WAY.TabIndex = 15
        Me.chkBezSazek2WAY.Text = "bez sázek 2WAY"
        Me.chkBezSazek2WAY.UseVisualStyleBackColor = True
        '
        'labKurz
        '
        Me.labKurz.Location = New System.Drawing.Point(196, 36)
        Me.labKurz.Name = "labKurz"
        Me.labKurz.Size = New System.Drawing.Size(42, 15)
        Me.labKurz.TabIndex = 14
        Me.labKurz.Text = "Kurz :"
        Me.labKurz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxVYMAZ
        '
        Me.GroupBoxVYMAZ.Controls.Add(Me.butVymaz)
        Me.GroupBoxVYMAZ.Controls.Add(Me.rabVYMAZjenAktRadek)
        Me.GroupBoxVYMAZ.Controls.Add(Me.rabVYMAZodRadkuDavka)
        Me.GroupBoxVYMAZ.Controls.Add(Me.rabVYMAZodRadkuZap)
        Me.GroupBoxVYMAZ.Controls.Add(Me.rabVYMAZodRadkuVyp)
        Me.GroupBoxVYMAZ.Location = New System.Drawing.Point(7, 151)
        Me.GroupBoxVYMAZ.Name = "GroupBoxVYMAZ"
        Me.GroupBoxVYMAZ.Size = New System.Drawing.Size(369, 59)
        Me.GroupBoxVYMAZ.TabIndex = 5
        Me.GroupBoxVYMAZ.TabStop = False
        Me.GroupBoxVYMAZ.Text = " Výmaz : "
        '
        'butVymaz
        '
        Me.butVymaz.Location = New System.Drawing.Point(302, 31)
        Me.butVymaz.Name = "butVymaz"
        Me.butVymaz.Size = New System.Drawing.Size(63, 23)
        Me.butVymaz.TabIndex = 5
        Me.butVymaz.Text = "Výmaz"
        Me.butVymaz.UseVisualStyleBackColor = True
        '
        'rabVYMAZjenAktRadek
        '
        Me.rabVYMAZjenAktRadek.Location = New System.Drawing.Point(200, 36)
        Me.rabVYMAZjenAktRadek.Name = "rabVYMAZjenAktRadek"
        Me.rabVYMAZjenAktRadek.Size = New System.Drawing.Size(100, 18)
        Me.rabVYMAZjenAktRadek.TabIndex = 6
        Me.rabVYMAZjenAktRadek.Text = "jen akt.řádek"
        Me.rabVYMAZjenAktRadek.UseVisualStyleBackColor = True
        '
        'rabVYMAZodRadkuDavka
        '
        Me.rabVYMAZodRadkuDavka.Location = New System.Drawing.Point(200, 14)
        Me.rabVYMAZodRadkuDavka.Name = "rabVYMAZodRadkuDavka"
        Me.rabVYMAZodRadkuDavka.Size = New System.Drawing.Size(163, 17)
        Me.rabVYMAZodRadkuDavka.TabIndex = 4
        Me.rabVYMAZodRadkuDavka.Text = "od akt.řádku Dávka"
        Me.rabVYMAZodRadkuDavka.UseVisualStyleBackColor = True
        '
        'rabVYMAZodRadkuZap
        '
        Me.rabVYMAZodRadkuZap.Checked = True
        Me.rabVYMAZodRadkuZap.Location = New System.Drawing.Point(4, 14)
        Me.rabVYMAZodRadkuZap.Name = "rabVYMAZodRadkuZap"
        Me.rabVYMAZodRadkuZap.Size = New System.Drawing.Size(193, 18)
        Me.rabVYMAZodRadkuZap.TabIndex = 3
        Me.rabVYMAZodRadkuZap.TabStop = True
        Me.rabVYMAZodRadkuZap.Text = "od akt.řádku Čas zápasu"
        Me.rabVYMAZodRadkuZap.UseVisualStyleBackColor = True
        '
        'rabVYMAZodRadkuVyp
        '
        Me.rabVYMAZodRadkuVyp.Location = New System.Drawing.Point(4, 36)
        Me.rabVYMAZodRadkuVyp.Name = "rabVYMAZodRadkuVyp"
        Me.rabVYMAZodRadkuVyp.Size = New System.Drawing.Size(193, 18)
        Me.rabVYMAZodRadkuVyp.TabIndex = 2
        Me.rabVYMAZodRadkuVyp.Text = "od akt.řádku Čas výpočtu"
        Me.rabVYMAZodRadkuVyp.UseVisualStyleBackColor = True
        '
        'GroupBoxZAPIS
        '
        Me.GroupBoxZAPIS.Controls.Add(Me.txtSureBetsMatchMAX)
        Me.GroupBoxZAPIS.Controls.Add(Me.txtKoefReturnMin)
        Me.GroupBoxZAPIS.Controls.Add(Me.labSureBetsMatchMAX)
        Me.GroupBoxZAPIS.Controls.Add(Me.labKoefReturnMin)
        Me.GroupBoxZAPIS.Location = New System.Drawing.Point(7, 109)
        Me.GroupBoxZAPIS.Name = "GroupBoxZAPIS"
        Me.GroupBoxZAPIS.Size = New System.Drawing.Size(369, 42)
        Me.GroupBoxZAPIS.TabIndex = 4
        Me.GroupBoxZAPIS.TabStop = False
        Me.GroupBoxZAPIS.Text = " Zápis : "
        '
        'txtSureBetsMatchMAX
        '
        Me.txtSureBetsMatchMAX.Location = New System.Drawing.Point(325, 14)
        Me.txtSureBetsMatchMAX.Name = "txtSureBetsMatchMAX"
        Me.txtSureBetsMatchMAX.Size = New System.Drawing.Size(26, 20)
        Me.txtSureBetsMatchMAX.TabIndex = 3
        '
        'txtKoefReturnMin
        '
        Me.txtKoefReturnMin.Location = New System.Drawing.Point(147, 14)
        Me.txtKoefReturnMin.Name = "txtKoefReturnMin"
        Me.txtKoefReturnMin.Size = New System.Drawing.Size(34, 20)
        Me.txtKoefReturnMin.TabIndex = 1
        '
        'labSureBetsMatchMAX
        '
        Me.labSureBetsMatchMAX.Location = New System.Drawing.Point(185, 16)
        Me.labSureBetsMatchMAX.Name = "labSureBetsMatchMAX"
        Me.labSureBetsMatchMAX.Size = New System.Drawing.Size(144, 14)
        Me.labSureBetsMatchMAX.TabIndex = 2
        Me.labSureBetsMatchMAX.Text = "Jistých sázek/zápas <="
        Me.labSureBetsMatchMAX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labKoefReturnMin
        '
        Me.labKoefReturnMin.Location = New System.Drawing.Point(5, 16)
        Me.labKoefReturnMin.Name = "labKoefReturnMin"
        Me.labKoefReturnMin.Size = New System.Drawing.Size(145, 14)
        Me.labKoefReturnMin.TabIndex = 0
        Me.labKoefReturnMin.Text = "Koeficient návratnosti >="
        Me.labKoefReturnMin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBoxSORT
        '
        Me.GroupBoxSORT.Controls.Add(Me.labPocVet)
        Me.GroupBoxSORT.Controls.Add(Me.rabSortDatCasMatch)
        Me.GroupBoxSORT.Controls.Add(Me.rabSortCisloDavky)
        Me.GroupBoxSORT.Controls.Add(Me.rabSortKoefReturnBacLay)
        Me.GroupBoxSORT.Controls.Add(Me.rabSortKoefReturnMAX)
        Me.GroupBoxSORT.Controls.Add(Me.rabSortDatCasVyp)
        Me.GroupBoxSORT.Location = New System.Drawing.Point(7, 1)
        Me.GroupBoxSORT.Name = "GroupBoxSORT"
        Me.GroupBoxSORT.Size = New System.Drawing.Size(369, 71)
        Me.GroupBoxSORT.TabIndex = 3
        Me.GroupBoxSORT.TabStop = False
        Me.GroupBoxSORT.Text = " Třídění : "
        '
        'labPocVet
        '
        Me.labPocVet.Location = New System.Drawing.Point(316, 12)
        Me.labPocVet.Name = "labPocVet"
        Me.labPocVet.Size = New System.Drawing.Size(47, 14)
        Me.labPocVet.TabIndex = 8
        Me.labPocVet.Text = "NNNN"
        Me.labPocVet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rabSortDatCasMatch
        '
        Me.rabSortDatCasMatch.Checked = True
        Me.rabSortDatCasMatch.Location = New System.Drawing.Point(7, 12)
        Me.rabSortDatCasMatch.Name = "rabSortDatCasMatch"
        Me.rabSortDatCasMatch.Size = New System.Drawing.Size(181, 18)
        Me.rabSortDatCasMatch.TabIndex = 5
        Me.rabSortDatCasMatch.TabStop = True
        Me.rabSortDatCasMatch.Text = "Datum,čas Zápasu"
        Me.rabSortDatCasMatch.UseVisualStyleBackColor = True
        '
        'rabSortCisloDavky
        '
        Me.rabSortCisloDavky.Location = New System.Drawing.Point(191, 12)
        Me.rabSortCisloDavky.Name = "rabSortCisloDavky"
        Me.rabSortCisloDavky.Size = New System.Drawing.Size(117, 18)
        Me.rabSortCisloDavky.TabIndex = 4
        Me.rabSortCisloDavky.Text = "Číslo dávky"
        Me.rabSortCisloDavky.UseVisualStyleBackColor = True
        '
        'rabSortKoefReturnBacLay
        '
        Me.rabSortKoefReturnBacLay.Location = New System.Drawing.Point(191, 48)
        Me.rabSortKoefReturnBacLay.Name = "rabSortKoefReturnBacLay"
        Me.rabSortKoefReturnBacLay.Size = New System.Drawing.Size(172, 18)
        Me.rabSortKoefReturnBacLay.TabIndex = 3
        Me.rabSortKoefReturnBacLay.Text = "Návratnost jenBac&&Lay[%]"
        Me.rabSortKoefReturnBacLay.UseVisualStyleBackColor = True
        '
        'rabSortKoefReturnMAX
        '
        Me.rabSortKoefReturnMAX.Location = New System.Drawing.Point(191, 30)
        Me.rabSortKoefReturnMAX.Name = "rabSortKoefReturnMAX"
        Me.rabSortKoefReturnMAX.Size = New System.Drawing.Size(172, 18)
        Me.rabSortKoefReturnMAX.TabIndex = 2
        Me.rabSortKoefReturnMAX.Text = "Návratnost MAX[%]"
        Me.rabSortKoefReturnMAX.UseVisualStyleBackColor = True
        '
        'rabSortDatCasVyp
        '
        Me.rabSortDatCasVyp.Location = New System.Drawing.Point(7, 30)
        Me.rabSortDatCasVyp.Name = "rabSortDatCasVyp"
        Me.rabSortDatCasVyp.Size = New System.Drawing.Size(181, 18)
        Me.rabSortDatCasVyp.TabIndex = 1
        Me.rabSortDatCasVyp.Text = "Datum,čas Výpočtu"
        Me.rabSortDatCasVyp.UseVisualStyleBackColor = True
        '
        'DataGridViewSureBetsB
        '
        Me.DataGridViewSureBetsB.AllowUserToAddRows = False
        Me.DataGridViewSureBetsB.AutoGenerateColumns = False
        Me.DataGridViewSureBetsB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSureBetsB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COLstTypKurTexA, Me.COLstTypKurTexB, Me.COLstTypKurTexC, Me.COLstTypKurTexD, Me.COLst_BL_01nA, Me.COLst_BL_abcd, Me.COLsgKoefReturn, Me.sgKoefReturn0, Me.COLidAutB, Me.COLstEvent_IDb, Me.COLidAutSureBetsA, Me.COLshTypKurNumA, Me.COLshTypKurNumB, Me.COLshTypKurNumC, Me.COLshTypKurNumD})
        Me.DataGridViewSureBetsB.DataSource = Me.SureBetsBBindingSource
        Me.DataGridViewSureBetsB.Location = New System.Drawing.Point(380, 5)
        Me.DataGridViewSureBetsB.Name = "DataGridViewSureBetsB"
        Me.DataGridViewSureBetsB.RowHeadersWidth = 20
        Me.DataGridViewSureBetsB.RowTemplate.Height = 18
        Me.DataGridViewSureBetsB.Size = New System.Drawing.Size(580, 200)
        Me.DataGridViewSureBetsB.TabIndex = 0
        '
        'COLstTypKurTexA
        '
        Me.COLstTypKurTexA.DataPropertyName = "stTypKurTexA"
        Me.COLstTypKurTexA.HeaderText = "SázkaA"
        Me.COLstTypKurTexA.Name = "COLstTypKurTexA"
        Me.COLstTypKurTexA.Width = 82
        '
        'COLstTypKurTexB
        '
        Me.COLstTypKurTexB.DataPropertyName = "stTypKurTexB"
        Me.COLstTypKurTexB.HeaderText = "SázkaB"
        Me.COLstTypKurTexB.Name = "COLstTypKurTexB"
        Me.COLstTypKurTexB.Width = 82
        '
        'COLstTypKurTexC
        '
        Me.COLstTypKurTexC.DataPropertyName = "stTypKurTexC"
        Me.COLstTypKurTexC.HeaderText = "SázkaC"
        Me.COLstTypKurTexC.Name = "COLstTypKurTexC"
        Me.COLstTypKurTexC.Width = 82
        '
        'COLstTypKurTexD
        '
        Me.COLstTypKurTexD.DataPropertyName = "stTypKurTexD"
        Me.COLstTypKurTexD.HeaderText = "SázkaD"
        Me.COLstTypKurTexD.Name = "COLstTypKurTexD"
        Me.COLstTypKurTexD.Width = 77
        '
        'COLst_BL_01nA
        '
        Me.COLst_BL_01nA.DataPropertyName = "st_BL_01nA"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.COLst_BL_01nA.DefaultCellStyle = DataGridViewCellStyle3
        Me.COLst_BL_01nA.HeaderText = "->B/->L"
        Me.COLst_BL_01nA.Name = "COLst_BL_01nA"
        Me.COLst_BL_01nA.Width = 47
        '
        'COLst_BL_abcd
        '
        Me.COLst_BL_abcd.DataPropertyName = "st_BL_abcd"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.COLst_BL_abcd.DefaultCellStyle = DataGridViewCellStyle4
        Me.COLst_BL_abcd.HeaderText = "ABCD"
        Me.COLst_BL_abcd.Name = "COLst_BL_abcd"
        Me.COLst_BL_abcd.Width = 38
        '
        'COLsgKoefReturn
        '
        Me.COLsgKoefReturn.DataPropertyName = "sgKoefReturn"
        Me.COLsgKoefReturn.HeaderText = "Návratnost[%]"
        Me.COLsgKoefReturn.Name = "COLsgKoefReturn"
        Me.COLsgKoefReturn.Width = 80
        '
        'sgKoefReturn0
        '
        Me.sgKoefReturn0.DataPropertyName = "sgKoefReturn0"
        Me.sgKoefReturn0.HeaderText = "Bac&Lay"
        Me.sgKoefReturn0.Name = "sgKoefReturn0"
        Me.sgKoefReturn0.Width = 53
        '
        'COLidAutB
        '
        Me.COLidAutB.DataPropertyName = "idAut"
        Me.COLidAutB.HeaderText = "idAut"
        Me.COLidAutB.Name = "COLidAutB"
        Me.COLidAutB.Visible = False
        '
        'COLstEvent_IDb
        '
        Me.COLstEvent_IDb.DataPropertyName = "stEvent_ID"
        Me.COLstEvent_IDb.HeaderText = "stEvent_ID"
        Me.COLstEvent_IDb.Name = "COLstEvent_IDb"
        Me.COLstEvent_IDb.Visible = False
        '
        'COLidAutSureBetsA
        '
        Me.COLidAutSureBetsA.DataPropertyName = "idAut_SureBetsA"
        Me.COLidAutSureBetsA.HeaderText = "idAut_SureBetsA"
        Me.COLidAutSureBetsA.Name = "COLidAutSureBetsA"
        Me.COLidAutSureBetsA.Visible = False
        '
        'COLshTypKurNumA
        '
        Me.COLshTypKurNumA.DataPropertyName = "shTypKurNumA"
        Me.COLshTypKurNumA.HeaderText = "shTypKurNumA"
        Me.COLshTypKurNumA.Name = "COLshTypKurNumA"
        Me.COLshTypKurNumA.Visible = False
        '
        'COLshTypKurNumB
        '
        Me.COLshTypKurNumB.DataPropertyName = "shTypKurNumB"
        Me.COLshTypKurNumB.HeaderText = "shTypKurNumB"
        Me.COLshTypKurNumB.Name = "COLshTypKurNumB"
        Me.COLshTypKurNumB.Visible = False
        '
        'COLshTypKurNumC
        '
        Me.COLshTypKurNumC.DataPropertyName = "shTypKurNumC"
        Me.COLshTypKurNumC.HeaderText = "shTypKurNumC"
        Me.COLshTypKurNumC.Name = "COLshTypKurNumC"
        Me.COLshTypKurNumC.Visible = False
        '
        'COLshTypKurNumD
        '
        Me.COLshTypKurNumD.DataPropertyName = "shTypKurNumD"
        Me.COLshTypKurNumD.HeaderText = "shTypKurNumD"
        Me.COLshTypKurNumD.Name = "COLshTypKurNumD"
        Me.COLshTypKurNumD.Visible = False
        '
        'SureBetsBBindingSource
        '
        Me.SureBetsBBindingSource.DataMember = "SureBetsB"
        Me.SureBetsBBindingSource.DataSource = Me.ZalteVikSQLiDataSet
        '
        'GroupBoxVYBER
        '
        Me.GroupBoxVYBER.Controls.Add(Me.but1BOOK)
        Me.GroupBoxVYBER.Controls.Add(Me.chkVyberDatCasMatchOdTED)
        Me.GroupBoxVYBER.Location = New System.Drawing.Point(7, 71)
        Me.GroupBoxVYBER.Name = "GroupBoxVYBER"
        Me.GroupBoxVYBER.Size = New System.Drawing.Size(369, 38)
        Me.GroupBoxVYBER.TabIndex = 7
        Me.GroupBoxVYBER.TabStop = False
        Me.GroupBoxVYBER.Text = " Výběr : "
        '
        'chkVyberDatCasMatchOdTED
        '
        Me.chkVyberDatCasMatchOdTED.Checked = True
        Me.chkVyberDatCasMatchOdTED.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkVyberDatCasMatchOdTED.Location = New System.Drawing.Point(8, 16)
        Me.chkVyberDatCasMatchOdTED.Name = "chkVyberDatCasMatchOdTED"
        Me.chkVyberDatCasMatchOdTED.Size = New System.Drawing.Size(184, 16)
        Me.chkVyberDatCasMatchOdTED.TabIndex = 4
        Me.chkVyberDatCasMatchOdTED.Text = "Datum,čas Zápasu od TEĎ"
        Me.chkVyberDatCasMatchOdTED.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        '
        'SureBetsATableAdapter
        '
        Me.SureBetsATableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.CurrTableAdapter = Nothing
        Me.TableAdapterManager.ExchTableAdapter = Nothing
        Me.TableAdapterManager.KombTypSazTableAdapter = Nothing
        Me.TableAdapterManager.ListMatchTableAdapter = Nothing
        Me.TableAdapterManager.ListOddsTableAdapter = Nothing
        Me.TableAdapterManager.OddsExchTableAdapter = Nothing
        Me.TableAdapterManager.SureBetsAbookTableAdapter = Nothing
        Me.TableAdapterManager.SureBetsBbookTableAdapter = Nothing
        Me.TableAdapterManager.SureBetsBTableAdapter = Nothing
        Me.TableAdapterManager.SureBetsCTableAdapter = Nothing
        Me.TableAdapterManager.SureBetsDTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SureBetsBTableAdapter
        '
        Me.SureBetsBTableAdapter.ClearBeforeFill = True
        '
        'but1BOOK
        '
        Me.but1BOOK.Location = New System.Drawing.Point(309, 13)
        Me.but1BOOK.Name = "but1BOOK"
        Me.but1BOOK.Size = New System.Drawing.Size(53, 21)
        Me.but1BOOK.TabIndex = 5
        Me.but1BOOK.Text = "1BOOK"
        Me.but1BOOK.UseVisualStyleBackColor = True
        '
        'frmMDIeviSureBets
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(964, 613)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "frmMDIeviSureBets"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmMDIeviSureBets"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridViewSureBetsA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SureBetsABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZalteVikSQLiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1BOOK.ResumeLayout(False)
        Me.GroupBox1BOOK.PerformLayout()
        Me.GroupBoxVYMAZ.ResumeLayout(False)
        Me.GroupBoxZAPIS.ResumeLayout(False)
        Me.GroupBoxZAPIS.PerformLayout()
        Me.GroupBoxSORT.ResumeLayout(False)
        CType(Me.DataGridViewSureBetsB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SureBetsBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxVYBER.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
