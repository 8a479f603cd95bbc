Partial Class frmMDIeviSazek
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridViewEVIS = New System.Windows.Forms.DataGridView()
        Me.BetCombinBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZalteVikSQLiDataSet = New ZalteVik.ZalteVikSQLiDataSet()
        Me.butDetailKombSazek = New System.Windows.Forms.Button()
        Me.butDelete1row = New System.Windows.Forms.Button()
        Me.butDeleteNrows = New System.Windows.Forms.Button()
        Me.GroupBoxIN = New System.Windows.Forms.GroupBox()
        Me.cmbZaklTypKurzu = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBoxSkupKur = New System.Windows.Forms.GroupBox()
        Me.optSkupKurGol = New System.Windows.Forms.RadioButton()
        Me.optSkupKurKon = New System.Windows.Forms.RadioButton()
        Me.optSkupKurSco = New System.Windows.Forms.RadioButton()
        Me.butGenNovaKombSazek = New System.Windows.Forms.Button()
        Me.DataGridViewVSTUKO = New System.Windows.Forms.DataGridView()
        Me.StOddADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StOddBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StOddCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StOddDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StDescCombDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StOrder6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StKoefZlodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StRemVyrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COLidAut1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InEnTypKurADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InEnTypKurBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InEnTypKurCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InEnTypKurDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KombTypSazBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.labPocVet = New System.Windows.Forms.Label()
        Me.KombTypSazTableAdapter = New ZalteVik.ZalteVikSQLiDataSetTableAdapters.KombTypSazTableAdapter()
        Me.TableAdapterManager = New ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager()
        Me.BetCombinTableAdapter = New ZalteVik.ZalteVikSQLiDataSetTableAdapters.BetCombinTableAdapter()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stLeague50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COLidAut_ListMatch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.idAut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DbVsazVTOADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DbPrAfVTOADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StVyhTVTOADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StVyhOVTOADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StCodeCurVTOADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DbVsazVTOBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DbPrAfVTOBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StVyhTVTOBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StVyhOVTOBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StCodeCurVTOBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DbVsazVTOCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DbPrAfVTOCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StVyhTVTOCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StVyhOVTOCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StCodeCurVTOCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridViewEVIS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetCombinBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZalteVikSQLiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxIN.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBoxSkupKur.SuspendLayout()
        CType(Me.DataGridViewVSTUKO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KombTypSazBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewEVIS
        '
        Me.DataGridViewEVIS.AllowUserToAddRows = False
        Me.DataGridViewEVIS.AutoGenerateColumns = False
        Me.DataGridViewEVIS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.stLeague50, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.COLidAut_ListMatch, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.idAut, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DbVsazVTOADataGridViewTextBoxColumn, Me.DbPrAfVTOADataGridViewTextBoxColumn, Me.StVyhTVTOADataGridViewTextBoxColumn, Me.StVyhOVTOADataGridViewTextBoxColumn, Me.StCodeCurVTOADataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DbVsazVTOBDataGridViewTextBoxColumn, Me.DbPrAfVTOBDataGridViewTextBoxColumn, Me.StVyhTVTOBDataGridViewTextBoxColumn, Me.StVyhOVTOBDataGridViewTextBoxColumn, Me.StCodeCurVTOBDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DbVsazVTOCDataGridViewTextBoxColumn, Me.DbPrAfVTOCDataGridViewTextBoxColumn, Me.StVyhTVTOCDataGridViewTextBoxColumn, Me.StVyhOVTOCDataGridViewTextBoxColumn, Me.StCodeCurVTOCDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47})
        Me.DataGridViewEVIS.DataSource = Me.BetCombinBindingSource
        Me.DataGridViewEVIS.Location = New System.Drawing.Point(250, 8)
        Me.DataGridViewEVIS.Name = "DataGridViewEVIS"
        Me.DataGridViewEVIS.RowHeadersWidth = 28
        Me.DataGridViewEVIS.RowTemplate.Height = 18
        Me.DataGridViewEVIS.Size = New System.Drawing.Size(717, 600)
        Me.DataGridViewEVIS.TabIndex = 36
        '
        'BetCombinBindingSource
        '
        Me.BetCombinBindingSource.DataMember = "BetCombin"
        Me.BetCombinBindingSource.DataSource = Me.ZalteVikSQLiDataSet
        '
        'ZalteVikSQLiDataSet
        '
        Me.ZalteVikSQLiDataSet.DataSetName = "ZalteVikSQLiDataSet"
        Me.ZalteVikSQLiDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'butDetailKombSazek
        '
        Me.butDetailKombSazek.Location = New System.Drawing.Point(29, 239)
        Me.butDetailKombSazek.Name = "butDetailKombSazek"
        Me.butDetailKombSazek.Size = New System.Drawing.Size(183, 30)
        Me.butDetailKombSazek.TabIndex = 37
        Me.butDetailKombSazek.Text = "Detail kombinace sázek"
        Me.butDetailKombSazek.UseVisualStyleBackColor = True
        '
        'butDelete1row
        '
        Me.butDelete1row.Location = New System.Drawing.Point(29, 326)
        Me.butDelete1row.Name = "butDelete1row"
        Me.butDelete1row.Size = New System.Drawing.Size(183, 30)
        Me.butDelete1row.TabIndex = 38
        Me.butDelete1row.Text = "Odstranit 1 řádek"
        Me.butDelete1row.UseVisualStyleBackColor = True
        '
        'butDeleteNrows
        '
        Me.butDeleteNrows.Location = New System.Drawing.Point(29, 292)
        Me.butDeleteNrows.Name = "butDeleteNrows"
        Me.butDeleteNrows.Size = New System.Drawing.Size(183, 30)
        Me.butDeleteNrows.TabIndex = 39
        Me.butDeleteNrows.Text = "Odstranit N řádků"
        Me.butDeleteNrows.UseVisualStyleBackColor = True
        '
        'GroupBoxIN
        '
        Me.GroupBoxIN.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBoxIN.Controls.Add(Me.cmbZaklTypKurzu)
        Me.GroupBoxIN.Location = New System.Drawing.Point(23, 110)
        Me.GroupBoxIN.Name = "GroupBoxIN"
        Me.GroupBoxIN.Size = New System.Drawing.Size(198, 46)
        Me.GroupBoxIN.TabIndex = 40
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
        Me.cmbZaklTypKurzu.Size = New System.Drawing.Size(189, 24)
        Me.cmbZaklTypKurzu.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Controls.Add(Me.GroupBoxSkupKur)
        Me.Panel1.Location = New System.Drawing.Point(20, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(205, 151)
        Me.Panel1.TabIndex = 41
        '
        'GroupBoxSkupKur
        '
        Me.GroupBoxSkupKur.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBoxSkupKur.Controls.Add(Me.optSkupKurGol)
        Me.GroupBoxSkupKur.Controls.Add(Me.optSkupKurKon)
        Me.GroupBoxSkupKur.Controls.Add(Me.optSkupKurSco)
        Me.GroupBoxSkupKur.Location = New System.Drawing.Point(3, 4)
        Me.GroupBoxSkupKur.Name = "GroupBoxSkupKur"
        Me.GroupBoxSkupKur.Size = New System.Drawing.Size(198, 97)
        Me.GroupBoxSkupKur.TabIndex = 41
        Me.GroupBoxSkupKur.TabStop = False
        Me.GroupBoxSkupKur.Text = " Skupina kurzů : "
        '
        'optSkupKurGol
        '
        Me.optSkupKurGol.Location = New System.Drawing.Point(11, 66)
        Me.optSkupKurGol.Name = "optSkupKurGol"
        Me.optSkupKurGol.Size = New System.Drawing.Size(179, 20)
        Me.optSkupKurGol.TabIndex = 3
        Me.optSkupKurGol.Text = "Jen Počty gólů"
        Me.optSkupKurGol.UseVisualStyleBackColor = True
        '
        'optSkupKurKon
        '
        Me.optSkupKurKon.Checked = True
        Me.optSkupKurKon.Location = New System.Drawing.Point(11, 43)
        Me.optSkupKurKon.Name = "optSkupKurKon"
        Me.optSkupKurKon.Size = New System.Drawing.Size(179, 17)
        Me.optSkupKurKon.TabIndex = 1
        Me.optSkupKurKon.TabStop = True
        Me.optSkupKurKon.Text = "Jen Konečné výsledky"
        Me.optSkupKurKon.UseVisualStyleBackColor = True
        '
        'optSkupKurSco
        '
        Me.optSkupKurSco.Location = New System.Drawing.Point(11, 20)
        Me.optSkupKurSco.Name = "optSkupKurSco"
        Me.optSkupKurSco.Size = New System.Drawing.Size(179, 17)
        Me.optSkupKurSco.TabIndex = 0
        Me.optSkupKurSco.Text = "Jen Přesné výsledky"
        Me.optSkupKurSco.UseVisualStyleBackColor = True
        '
        'butGenNovaKombSazek
        '
        Me.butGenNovaKombSazek.Location = New System.Drawing.Point(16, 198)
        Me.butGenNovaKombSazek.Name = "butGenNovaKombSazek"
        Me.butGenNovaKombSazek.Size = New System.Drawing.Size(211, 34)
        Me.butGenNovaKombSazek.TabIndex = 42
        Me.butGenNovaKombSazek.Text = "Generovat novou kombinaci sázek"
        Me.butGenNovaKombSazek.UseVisualStyleBackColor = True
        '
        'DataGridViewVSTUKO
        '
        Me.DataGridViewVSTUKO.AllowUserToAddRows = False
        Me.DataGridViewVSTUKO.AutoGenerateColumns = False
        Me.DataGridViewVSTUKO.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewVSTUKO.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StOddADataGridViewTextBoxColumn, Me.StOddBDataGridViewTextBoxColumn, Me.StOddCDataGridViewTextBoxColumn, Me.StOddDDataGridViewTextBoxColumn, Me.StDescCombDataGridViewTextBoxColumn, Me.StOrder6DataGridViewTextBoxColumn, Me.StKoefZlodDataGridViewTextBoxColumn, Me.StRemVyrDataGridViewTextBoxColumn, Me.COLidAut1, Me.InEnTypKurADataGridViewTextBoxColumn, Me.InEnTypKurBDataGridViewTextBoxColumn, Me.InEnTypKurCDataGridViewTextBoxColumn, Me.InEnTypKurDDataGridViewTextBoxColumn})
        Me.DataGridViewVSTUKO.DataSource = Me.KombTypSazBindingSource
        Me.DataGridViewVSTUKO.Location = New System.Drawing.Point(234, 192)
        Me.DataGridViewVSTUKO.Name = "DataGridViewVSTUKO"
        Me.DataGridViewVSTUKO.RowHeadersWidth = 28
        Me.DataGridViewVSTUKO.RowTemplate.Height = 18
        Me.DataGridViewVSTUKO.Size = New System.Drawing.Size(450, 416)
        Me.DataGridViewVSTUKO.TabIndex = 43
        '
        'StOddADataGridViewTextBoxColumn
        '
        Me.StOddADataGridViewTextBoxColumn.DataPropertyName = "stOddA"
        Me.StOddADataGridViewTextBoxColumn.HeaderText = "stOddA"
        Me.StOddADataGridViewTextBoxColumn.Name = "StOddADataGridViewTextBoxColumn"
        '
        'StOddBDataGridViewTextBoxColumn
        '
        Me.StOddBDataGridViewTextBoxColumn.DataPropertyName = "stOddB"
        Me.StOddBDataGridViewTextBoxColumn.HeaderText = "stOddB"
        Me.StOddBDataGridViewTextBoxColumn.Name = "StOddBDataGridViewTextBoxColumn"
        '
        'StOddCDataGridViewTextBoxColumn
        '
        Me.StOddCDataGridViewTextBoxColumn.DataPropertyName = "stOddC"
        Me.StOddCDataGridViewTextBoxColumn.HeaderText = "stOddC"
        Me.StOddCDataGridViewTextBoxColumn.Name = "StOddCDataGridViewTextBoxColumn"
        '
        'StOddDDataGridViewTextBoxColumn
        '
        Me.StOddDDataGridViewTextBoxColumn.DataPropertyName = "stOddD"
        Me.StOddDDataGridViewTextBoxColumn.HeaderText = "stOddD"
        Me.StOddDDataGridViewTextBoxColumn.Name = "StOddDDataGridViewTextBoxColumn"
        '
        'StDescCombDataGridViewTextBoxColumn
        '
        Me.StDescCombDataGridViewTextBoxColumn.DataPropertyName = "stDescComb"
        Me.StDescCombDataGridViewTextBoxColumn.HeaderText = "stDescComb"
        Me.StDescCombDataGridViewTextBoxColumn.Name = "StDescCombDataGridViewTextBoxColumn"
        Me.StDescCombDataGridViewTextBoxColumn.Visible = False
        '
        'StOrder6DataGridViewTextBoxColumn
        '
        Me.StOrder6DataGridViewTextBoxColumn.DataPropertyName = "stOrder6"
        Me.StOrder6DataGridViewTextBoxColumn.HeaderText = "stOrder6"
        Me.StOrder6DataGridViewTextBoxColumn.Name = "StOrder6DataGridViewTextBoxColumn"
        Me.StOrder6DataGridViewTextBoxColumn.Visible = False
        '
        'StKoefZlodDataGridViewTextBoxColumn
        '
        Me.StKoefZlodDataGridViewTextBoxColumn.DataPropertyName = "stKoefZlod"
        Me.StKoefZlodDataGridViewTextBoxColumn.HeaderText = "stKoefZlod"
        Me.StKoefZlodDataGridViewTextBoxColumn.Name = "StKoefZlodDataGridViewTextBoxColumn"
        Me.StKoefZlodDataGridViewTextBoxColumn.Visible = False
        '
        'StRemVyrDataGridViewTextBoxColumn
        '
        Me.StRemVyrDataGridViewTextBoxColumn.DataPropertyName = "stRemVyr"
        Me.StRemVyrDataGridViewTextBoxColumn.HeaderText = "stRemVyr"
        Me.StRemVyrDataGridViewTextBoxColumn.Name = "StRemVyrDataGridViewTextBoxColumn"
        Me.StRemVyrDataGridViewTextBoxColumn.Visible = False
        '
        'COLidAut1
        '
        Me.COLidAut1.DataPropertyName = "idAut"
        Me.COLidAut1.HeaderText = "idAut"
        Me.COLidAut1.Name = "COLidAut1"
        Me.COLidAut1.ReadOnly = True
        Me.COLidAut1.Visible = False
        '
        'InEnTypKurADataGridViewTextBoxColumn
        '
        Me.InEnTypKurADataGridViewTextBoxColumn.DataPropertyName = "inEnTypKurA"
        Me.InEnTypKurADataGridViewTextBoxColumn.HeaderText = "inEnTypKurA"
        Me.InEnTypKurADataGridViewTextBoxColumn.Name = "InEnTypKurADataGridViewTextBoxColumn"
        Me.InEnTypKurADataGridViewTextBoxColumn.Visible = False
        '
        'InEnTypKurBDataGridViewTextBoxColumn
        '
        Me.InEnTypKurBDataGridViewTextBoxColumn.DataPropertyName = "inEnTypKurB"
        Me.InEnTypKurBDataGridViewTextBoxColumn.HeaderText = "inEnTypKurB"
        Me.InEnTypKurBDataGridViewTextBoxColumn.Name = "InEnTypKurBDataGridViewTextBoxColumn"
        Me.InEnTypKurBDataGridViewTextBoxColumn.Visible = False
        '
        'InEnTypKurCDataGridViewTextBoxColumn
        '
        Me.InEnTypKurCDataGridViewTextBoxColumn.DataPropertyName = "inEnTypKurC"
        Me.InEnTypKurCDataGridViewTextBoxColumn.HeaderText = "inEnTypKurC"
        Me.InEnTypKurCDataGridViewTextBoxColumn.Name = "InEnTypKurCDataGridViewTextBoxColumn"
        Me.InEnTypKurCDataGridViewTextBoxColumn.Visible = False
        '
        'InEnTypKurDDataGridViewTextBoxColumn
        '
        Me.InEnTypKurDDataGridViewTextBoxColumn.DataPropertyName = "inEnTypKurD"
        Me.InEnTypKurDDataGridViewTextBoxColumn.HeaderText = "inEnTypKurD"
        Me.InEnTypKurDDataGridViewTextBoxColumn.Name = "InEnTypKurDDataGridViewTextBoxColumn"
        Me.InEnTypKurDDataGridViewTextBoxColumn.Visible = False
        '
        'KombTypSazBindingSource
        '
        Me.KombTypSazBindingSource.DataMember = "KombTypSaz"
        Me.KombTypSazBindingSource.DataSource = Me.ZalteVikSQLiDataSet
        '
        'labPocVet
        '
        Me.labPocVet.Location = New System.Drawing.Point(105, 590)
        Me.labPocVet.Name = "labPocVet"
        Me.labPocVet.Size = New System.Drawing.Size(134, 16)
        Me.labPocVet.TabIndex = 44
        Me.labPocVet.Text = "0"
        Me.labPocVet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.TableAdapterManager.UpdateOrder = ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BetCombinTableAdapter
        '
        Me.BetCombinTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "daMatchStart"
        DataGridViewCellStyle1.Format = "dd.MM. HH:mm"
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn2.HeaderText = "daMatchStart"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'stLeague50
        '
        Me.stLeague50.DataPropertyName = "stLeague50"
        Me.stLeague50.HeaderText = "stLeague50"
        Me.stLeague50.Name = "stLeague50"
        Me.stLeague50.ReadOnly = True
        Me.stLeague50.Width = 195
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "stMatchDescr"
        Me.DataGridViewTextBoxColumn3.HeaderText = "stMatchDescr"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "stMatchDescr3"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn4.HeaderText = "Desc3"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 40
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "reKoefSum"
        Me.DataGridViewTextBoxColumn5.HeaderText = "reKoefSum"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "reVkladCelk"
        Me.DataGridViewTextBoxColumn6.HeaderText = "reVkladCelk"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 70
        '
        'COLidAut_ListMatch
        '
        Me.COLidAut_ListMatch.DataPropertyName = "idAut_ListMatch"
        Me.COLidAut_ListMatch.HeaderText = "idAut_ListMatch"
        Me.COLidAut_ListMatch.Name = "COLidAut_ListMatch"
        Me.COLidAut_ListMatch.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "reKoefMax"
        Me.DataGridViewTextBoxColumn7.HeaderText = "reKoefMax"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "reKoefMin"
        Me.DataGridViewTextBoxColumn8.HeaderText = "reKoefMin"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "stSaKa5A"
        Me.DataGridViewTextBoxColumn9.HeaderText = "stSaKa5A"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "inTypKurNumZaklA"
        Me.DataGridViewTextBoxColumn10.HeaderText = "inTypKurNumZaklA"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'idAut
        '
        Me.idAut.DataPropertyName = "idAut"
        Me.idAut.HeaderText = "idAut"
        Me.idAut.Name = "idAut"
        Me.idAut.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "inTypKurNumAktA"
        Me.DataGridViewTextBoxColumn11.HeaderText = "inTypKurNumAktA"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "stBacLay3AktA"
        Me.DataGridViewTextBoxColumn12.HeaderText = "stBacLay3AktA"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "reOddTickA"
        Me.DataGridViewTextBoxColumn13.HeaderText = "reOddTickA"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "dbAmountCurTickA"
        Me.DataGridViewTextBoxColumn14.HeaderText = "dbAmountCurTickA"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "byCheckUpDoA"
        Me.DataGridViewTextBoxColumn15.HeaderText = "byCheckUpDoA"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "stCodeCurTickA"
        Me.DataGridViewTextBoxColumn16.HeaderText = "stCodeCurTickA"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DbVsazVTOADataGridViewTextBoxColumn
        '
        Me.DbVsazVTOADataGridViewTextBoxColumn.DataPropertyName = "dbVsazVTOA"
        Me.DbVsazVTOADataGridViewTextBoxColumn.HeaderText = "dbVsazVTOA"
        Me.DbVsazVTOADataGridViewTextBoxColumn.Name = "DbVsazVTOADataGridViewTextBoxColumn"
        Me.DbVsazVTOADataGridViewTextBoxColumn.Visible = False
        '
        'DbPrAfVTOADataGridViewTextBoxColumn
        '
        Me.DbPrAfVTOADataGridViewTextBoxColumn.DataPropertyName = "dbPrAfVTOA"
        Me.DbPrAfVTOADataGridViewTextBoxColumn.HeaderText = "dbPrAfVTOA"
        Me.DbPrAfVTOADataGridViewTextBoxColumn.Name = "DbPrAfVTOADataGridViewTextBoxColumn"
        Me.DbPrAfVTOADataGridViewTextBoxColumn.Visible = False
        '
        'StVyhTVTOADataGridViewTextBoxColumn
        '
        Me.StVyhTVTOADataGridViewTextBoxColumn.DataPropertyName = "stVyhT_VTOA"
        Me.StVyhTVTOADataGridViewTextBoxColumn.HeaderText = "stVyhT_VTOA"
        Me.StVyhTVTOADataGridViewTextBoxColumn.Name = "StVyhTVTOADataGridViewTextBoxColumn"
        Me.StVyhTVTOADataGridViewTextBoxColumn.Visible = False
        '
        'StVyhOVTOADataGridViewTextBoxColumn
        '
        Me.StVyhOVTOADataGridViewTextBoxColumn.DataPropertyName = "stVyhO_VTOA"
        Me.StVyhOVTOADataGridViewTextBoxColumn.HeaderText = "stVyhO_VTOA"
        Me.StVyhOVTOADataGridViewTextBoxColumn.Name = "StVyhOVTOADataGridViewTextBoxColumn"
        Me.StVyhOVTOADataGridViewTextBoxColumn.Visible = False
        '
        'StCodeCurVTOADataGridViewTextBoxColumn
        '
        Me.StCodeCurVTOADataGridViewTextBoxColumn.DataPropertyName = "stCodeCurVTOA"
        Me.StCodeCurVTOADataGridViewTextBoxColumn.HeaderText = "stCodeCurVTOA"
        Me.StCodeCurVTOADataGridViewTextBoxColumn.Name = "StCodeCurVTOADataGridViewTextBoxColumn"
        Me.StCodeCurVTOADataGridViewTextBoxColumn.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "stSaKa5B"
        Me.DataGridViewTextBoxColumn17.HeaderText = "stSaKa5B"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "inTypKurNumZaklB"
        Me.DataGridViewTextBoxColumn18.HeaderText = "inTypKurNumZaklB"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "inTypKurNumAktB"
        Me.DataGridViewTextBoxColumn19.HeaderText = "inTypKurNumAktB"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "stBacLay3AktB"
        Me.DataGridViewTextBoxColumn20.HeaderText = "stBacLay3AktB"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "reOddTickB"
        Me.DataGridViewTextBoxColumn21.HeaderText = "reOddTickB"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "dbAmountCurTickB"
        Me.DataGridViewTextBoxColumn22.HeaderText = "dbAmountCurTickB"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "byCheckUpDoB"
        Me.DataGridViewTextBoxColumn23.HeaderText = "byCheckUpDoB"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "stCodeCurTickB"
        Me.DataGridViewTextBoxColumn24.HeaderText = "stCodeCurTickB"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DbVsazVTOBDataGridViewTextBoxColumn
        '
        Me.DbVsazVTOBDataGridViewTextBoxColumn.DataPropertyName = "dbVsazVTOB"
        Me.DbVsazVTOBDataGridViewTextBoxColumn.HeaderText = "dbVsazVTOB"
        Me.DbVsazVTOBDataGridViewTextBoxColumn.Name = "DbVsazVTOBDataGridViewTextBoxColumn"
        Me.DbVsazVTOBDataGridViewTextBoxColumn.Visible = False
        '
        'DbPrAfVTOBDataGridViewTextBoxColumn
        '
        Me.DbPrAfVTOBDataGridViewTextBoxColumn.DataPropertyName = "dbPrAfVTOB"
        Me.DbPrAfVTOBDataGridViewTextBoxColumn.HeaderText = "dbPrAfVTOB"
        Me.DbPrAfVTOBDataGridViewTextBoxColumn.Name = "DbPrAfVTOBDataGridViewTextBoxColumn"
        Me.DbPrAfVTOBDataGridViewTextBoxColumn.Visible = False
        '
        'StVyhTVTOBDataGridViewTextBoxColumn
        '
        Me.StVyhTVTOBDataGridViewTextBoxColumn.DataPropertyName = "stVyhT_VTOB"
        Me.StVyhTVTOBDataGridViewTextBoxColumn.HeaderText = "stVyhT_VTOB"
        Me.StVyhTVTOBDataGridViewTextBoxColumn.Name = "StVyhTVTOBDataGridViewTextBoxColumn"
        Me.StVyhTVTOBDataGridViewTextBoxColumn.Visible = False
        '
        'StVyhOVTOBDataGridViewTextBoxColumn
        '
        Me.StVyhOVTOBDataGridViewTextBoxColumn.DataPropertyName = "stVyhO_VTOB"
        Me.StVyhOVTOBDataGridViewTextBoxColumn.HeaderText = "stVyhO_VTOB"
        Me.StVyhOVTOBDataGridViewTextBoxColumn.Name = "StVyhOVTOBDataGridViewTextBoxColumn"
        Me.StVyhOVTOBDataGridViewTextBoxColumn.Visible = False
        '
        'StCodeCurVTOBDataGridViewTextBoxColumn
        '
        Me.StCodeCurVTOBDataGridViewTextBoxColumn.DataPropertyName = "stCodeCurVTOB"
        Me.StCodeCurVTOBDataGridViewTextBoxColumn.HeaderText = "stCodeCurVTOB"
        Me.StCodeCurVTOBDataGridViewTextBoxColumn.Name = "StCodeCurVTOBDataGridViewTextBoxColumn"
        Me.StCodeCurVTOBDataGridViewTextBoxColumn.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "stSaKa5C"
        Me.DataGridViewTextBoxColumn25.HeaderText = "stSaKa5C"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "inTypKurNumZaklC"
        Me.DataGridViewTextBoxColumn26.HeaderText = "inTypKurNumZaklC"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "inTypKurNumAktC"
        Me.DataGridViewTextBoxColumn27.HeaderText = "inTypKurNumAktC"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "stBacLay3AktC"
        Me.DataGridViewTextBoxColumn28.HeaderText = "stBacLay3AktC"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Visible = False
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "reOddTickC"
        Me.DataGridViewTextBoxColumn29.HeaderText = "reOddTickC"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "dbAmountCurTickC"
        Me.DataGridViewTextBoxColumn30.HeaderText = "dbAmountCurTickC"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Visible = False
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "byCheckUpDoC"
        Me.DataGridViewTextBoxColumn31.HeaderText = "byCheckUpDoC"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "stCodeCurTickC"
        Me.DataGridViewTextBoxColumn32.HeaderText = "stCodeCurTickC"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Visible = False
        '
        'DbVsazVTOCDataGridViewTextBoxColumn
        '
        Me.DbVsazVTOCDataGridViewTextBoxColumn.DataPropertyName = "dbVsazVTOC"
        Me.DbVsazVTOCDataGridViewTextBoxColumn.HeaderText = "dbVsazVTOC"
        Me.DbVsazVTOCDataGridViewTextBoxColumn.Name = "DbVsazVTOCDataGridViewTextBoxColumn"
        Me.DbVsazVTOCDataGridViewTextBoxColumn.Visible = False
        '
        'DbPrAfVTOCDataGridViewTextBoxColumn
        '
        Me.DbPrAfVTOCDataGridViewTextBoxColumn.DataPropertyName = "dbPrAfVTOC"
        Me.DbPrAfVTOCDataGridViewTextBoxColumn.HeaderText = "dbPrAfVTOC"
        Me.DbPrAfVTOCDataGridViewTextBoxColumn.Name = "DbPrAfVTOCDataGridViewTextBoxColumn"
        Me.DbPrAfVTOCDataGridViewTextBoxColumn.Visible = False
        '
        'StVyhTVTOCDataGridViewTextBoxColumn
        '
        Me.StVyhTVTOCDataGridViewTextBoxColumn.DataPropertyName = "stVyhT_VTOC"
        Me.StVyhTVTOCDataGridViewTextBoxColumn.HeaderText = "stVyhT_VTOC"
        Me.StVyhTVTOCDataGridViewTextBoxColumn.Name = "StVyhTVTOCDataGridViewTextBoxColumn"
        Me.StVyhTVTOCDataGridViewTextBoxColumn.Visible = False
        '
        'StVyhOVTOCDataGridViewTextBoxColumn
        '
        Me.StVyhOVTOCDataGridViewTextBoxColumn.DataPropertyName = "stVyhO_VTOC"
        Me.StVyhOVTOCDataGridViewTextBoxColumn.HeaderText = "stVyhO_VTOC"
        Me.StVyhOVTOCDataGridViewTextBoxColumn.Name = "StVyhOVTOCDataGridViewTextBoxColumn"
        Me.StVyhOVTOCDataGridViewTextBoxColumn.Visible = False
        '
        'StCodeCurVTOCDataGridViewTextBoxColumn
        '
        Me.StCodeCurVTOCDataGridViewTextBoxColumn.DataPropertyName = "stCodeCurVTOC"
        Me.StCodeCurVTOCDataGridViewTextBoxColumn.HeaderText = "stCodeCurVTOC"
        Me.StCodeCurVTOCDataGridViewTextBoxColumn.Name = "StCodeCurVTOCDataGridViewTextBoxColumn"
        Me.StCodeCurVTOCDataGridViewTextBoxColumn.Visible = False
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "stSaKa5D"
        Me.DataGridViewTextBoxColumn33.HeaderText = "stSaKa5D"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Visible = False
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "inTypKurNumZaklD"
        Me.DataGridViewTextBoxColumn34.HeaderText = "inTypKurNumZaklD"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Visible = False
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "inTypKurNumAktD"
        Me.DataGridViewTextBoxColumn35.HeaderText = "inTypKurNumAktD"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Visible = False
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "stBacLay3AktD"
        Me.DataGridViewTextBoxColumn36.HeaderText = "stBacLay3AktD"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Visible = False
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "reOddTickD"
        Me.DataGridViewTextBoxColumn37.HeaderText = "reOddTickD"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Visible = False
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "dbAmountCurTickD"
        Me.DataGridViewTextBoxColumn38.HeaderText = "dbAmountCurTickD"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Visible = False
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "byCheckUpDoD"
        Me.DataGridViewTextBoxColumn39.HeaderText = "byCheckUpDoD"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Visible = False
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "stCodeCurTickD"
        Me.DataGridViewTextBoxColumn40.HeaderText = "stCodeCurTickD"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Visible = False
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "dbVsazVTOD"
        Me.DataGridViewTextBoxColumn41.HeaderText = "dbVsazVTOD"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Visible = False
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "dbPrAfVTOD"
        Me.DataGridViewTextBoxColumn42.HeaderText = "dbPrAfVTOD"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Visible = False
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "stVyhT_VTOD"
        Me.DataGridViewTextBoxColumn43.HeaderText = "stVyhT_VTOD"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Visible = False
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "stVyhO_VTOD"
        Me.DataGridViewTextBoxColumn44.HeaderText = "stVyhO_VTOD"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Visible = False
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "stCodeCurVTOD"
        Me.DataGridViewTextBoxColumn45.HeaderText = "stCodeCurVTOD"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Visible = False
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "idAutMatch"
        Me.DataGridViewTextBoxColumn46.HeaderText = "idAutMatch"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Visible = False
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "inTipVyhratJenVklad_03"
        Me.DataGridViewTextBoxColumn47.HeaderText = "inTipVyhratJenVklad_03"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Visible = False
        '
        'frmMDIeviSazek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 615)
        Me.Controls.Add(Me.DataGridViewVSTUKO)
        Me.Controls.Add(Me.GroupBoxIN)
        Me.Controls.Add(Me.labPocVet)
        Me.Controls.Add(Me.butGenNovaKombSazek)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.butDeleteNrows)
        Me.Controls.Add(Me.butDelete1row)
        Me.Controls.Add(Me.butDetailKombSazek)
        Me.Controls.Add(Me.DataGridViewEVIS)
        Me.KeyPreview = True
        Me.Name = "frmMDIeviSazek"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Evidence kombinací sázek"
        CType(Me.DataGridViewEVIS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetCombinBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZalteVikSQLiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxIN.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBoxSkupKur.ResumeLayout(False)
        CType(Me.DataGridViewVSTUKO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KombTypSazBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
