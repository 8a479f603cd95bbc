Partial Class frmMDIseznZapa
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridViewSEZA = New System.Windows.Forms.DataGridView()
        Me.ListMatchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZalteVikSQLiDataSet = New ZalteVik.ZalteVikSQLiDataSet()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBoxSORT = New System.Windows.Forms.GroupBox()
        Me.optSortHoste = New System.Windows.Forms.RadioButton()
        Me.optSortDomaci = New System.Windows.Forms.RadioButton()
        Me.optSortSoutez = New System.Windows.Forms.RadioButton()
        Me.optSortDatCas = New System.Windows.Forms.RadioButton()
        Me.GroupBoxVYBER = New System.Windows.Forms.GroupBox()
        Me.labPopSta = New System.Windows.Forms.Label()
        Me.butRegStaDel = New System.Windows.Forms.Button()
        Me.butRegStaPlus = New System.Windows.Forms.Button()
        Me.txtRegSta8 = New System.Windows.Forms.TextBox()
        Me.txtRegSta7 = New System.Windows.Forms.TextBox()
        Me.txtRegSta6 = New System.Windows.Forms.TextBox()
        Me.txtRegSta5 = New System.Windows.Forms.TextBox()
        Me.txtRegSta4 = New System.Windows.Forms.TextBox()
        Me.txtRegSta3 = New System.Windows.Forms.TextBox()
        Me.txtRegSta2 = New System.Windows.Forms.TextBox()
        Me.txtRegSta1 = New System.Windows.Forms.TextBox()
        Me.txtRegSta0 = New System.Windows.Forms.TextBox()
        Me.labRegioStaty = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.txtPriorita = New System.Windows.Forms.TextBox()
        Me.optJenHOC_odTed = New System.Windows.Forms.RadioButton()
        Me.optJenFOO_odTed = New System.Windows.Forms.RadioButton()
        Me.optALL = New System.Windows.Forms.RadioButton()
        Me.optDatCasOdTed = New System.Windows.Forms.RadioButton()
        Me.labPriorita = New System.Windows.Forms.Label()
        Me.labPocVet = New System.Windows.Forms.Label()
        Me.dgSubMenu = New System.Windows.Forms.DataGridView()
        Me.butDeleteNrows = New System.Windows.Forms.Button()
        Me.butDelete1row = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.labFaze = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBoxAktuLIMA = New System.Windows.Forms.GroupBox()
        Me.labAktuNaplLIMA1 = New System.Windows.Forms.Label()
        Me.labAktuNaplLIMA2 = New System.Windows.Forms.Label()
        Me.panDownload_ZalteVikLIMA = New System.Windows.Forms.Panel()
        Me.butDownload_ZalteVikLIMAhoc = New System.Windows.Forms.Button()
        Me.butDownload_ZalteVikLIMAfoo = New System.Windows.Forms.Button()
        Me.labDownload_ZalteVikLIMA = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ListMatchTableAdapter = New ZalteVik.ZalteVikSQLiDataSetTableAdapters.ListMatchTableAdapter()
        Me.TableAdapterManager = New ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager()
        Me.idAut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stEvent_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.daDateTimeMatchUser = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stSport3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stLeague50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.shPrio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stMatch50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stStates19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReKoefReturnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StOrder50DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridViewSEZA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListMatchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZalteVikSQLiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSORT.SuspendLayout()
        Me.GroupBoxVYBER.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgSubMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBoxAktuLIMA.SuspendLayout()
        Me.panDownload_ZalteVikLIMA.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridViewSEZA
        '
        Me.DataGridViewSEZA.AllowUserToAddRows = False
        Me.DataGridViewSEZA.AllowUserToResizeRows = False
        Me.DataGridViewSEZA.AutoGenerateColumns = False
        Me.DataGridViewSEZA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSEZA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.idAut, Me.stEvent_ID, Me.daDateTimeMatchUser, Me.stSport3, Me.stLeague50, Me.shPrio, Me.stMatch50, Me.stStates19, Me.ReKoefReturnDataGridViewTextBoxColumn, Me.StOrder50DataGridViewTextBoxColumn})
        Me.DataGridViewSEZA.DataSource = Me.ListMatchBindingSource
        Me.DataGridViewSEZA.Location = New System.Drawing.Point(211, 2)
        Me.DataGridViewSEZA.Name = "DataGridViewSEZA"
        Me.DataGridViewSEZA.RowHeadersWidth = 12
        Me.DataGridViewSEZA.RowTemplate.Height = 18
        Me.DataGridViewSEZA.Size = New System.Drawing.Size(772, 607)
        Me.DataGridViewSEZA.TabIndex = 1
        '
        'ListMatchBindingSource
        '
        Me.ListMatchBindingSource.DataMember = "ListMatch"
        Me.ListMatchBindingSource.DataSource = Me.ZalteVikSQLiDataSet
        '
        'ZalteVikSQLiDataSet
        '
        Me.ZalteVikSQLiDataSet.DataSetName = "ZalteVikSQLiDataSet"
        Me.ZalteVikSQLiDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBoxSORT
        '
        Me.GroupBoxSORT.Controls.Add(Me.optSortHoste)
        Me.GroupBoxSORT.Controls.Add(Me.optSortDomaci)
        Me.GroupBoxSORT.Controls.Add(Me.optSortSoutez)
        Me.GroupBoxSORT.Controls.Add(Me.optSortDatCas)
        Me.GroupBoxSORT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxSORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxSORT.Location = New System.Drawing.Point(23, 262)
        Me.GroupBoxSORT.Name = "GroupBoxSORT"
        Me.GroupBoxSORT.Size = New System.Drawing.Size(178, 59)
        Me.GroupBoxSORT.TabIndex = 2
        Me.GroupBoxSORT.TabStop = False
        Me.GroupBoxSORT.Text = "Třídění"
        '
        'optSortHoste
        '
        Me.optSortHoste.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optSortHoste.Location = New System.Drawing.Point(94, 36)
        Me.optSortHoste.Name = "optSortHoste"
        Me.optSortHoste.Size = New System.Drawing.Size(79, 17)
        Me.optSortHoste.TabIndex = 3
        Me.optSortHoste.Text = "Hosté"
        Me.optSortHoste.UseVisualStyleBackColor = True
        '
        'optSortDomaci
        '
        Me.optSortDomaci.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optSortDomaci.Location = New System.Drawing.Point(94, 17)
        Me.optSortDomaci.Name = "optSortDomaci"
        Me.optSortDomaci.Size = New System.Drawing.Size(79, 17)
        Me.optSortDomaci.TabIndex = 2
        Me.optSortDomaci.Text = "Domácí"
        Me.optSortDomaci.UseVisualStyleBackColor = True
        '
        'optSortSoutez
        '
        Me.optSortSoutez.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optSortSoutez.Location = New System.Drawing.Point(7, 37)
        Me.optSortSoutez.Name = "optSortSoutez"
        Me.optSortSoutez.Size = New System.Drawing.Size(88, 17)
        Me.optSortSoutez.TabIndex = 1
        Me.optSortSoutez.Text = "Soutěž"
        Me.optSortSoutez.UseVisualStyleBackColor = True
        '
        'optSortDatCas
        '
        Me.optSortDatCas.Checked = True
        Me.optSortDatCas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optSortDatCas.Location = New System.Drawing.Point(7, 18)
        Me.optSortDatCas.Name = "optSortDatCas"
        Me.optSortDatCas.Size = New System.Drawing.Size(88, 17)
        Me.optSortDatCas.TabIndex = 0
        Me.optSortDatCas.TabStop = True
        Me.optSortDatCas.Text = "Datum+Čas"
        Me.optSortDatCas.UseVisualStyleBackColor = True
        '
        'GroupBoxVYBER
        '
        Me.GroupBoxVYBER.Controls.Add(Me.labPopSta)
        Me.GroupBoxVYBER.Controls.Add(Me.butRegStaDel)
        Me.GroupBoxVYBER.Controls.Add(Me.butRegStaPlus)
        Me.GroupBoxVYBER.Controls.Add(Me.txtRegSta8)
        Me.GroupBoxVYBER.Controls.Add(Me.txtRegSta7)
        Me.GroupBoxVYBER.Controls.Add(Me.txtRegSta6)
        Me.GroupBoxVYBER.Controls.Add(Me.txtRegSta5)
        Me.GroupBoxVYBER.Controls.Add(Me.txtRegSta4)
        Me.GroupBoxVYBER.Controls.Add(Me.txtRegSta3)
        Me.GroupBoxVYBER.Controls.Add(Me.txtRegSta2)
        Me.GroupBoxVYBER.Controls.Add(Me.txtRegSta1)
        Me.GroupBoxVYBER.Controls.Add(Me.txtRegSta0)
        Me.GroupBoxVYBER.Controls.Add(Me.labRegioStaty)
        Me.GroupBoxVYBER.Controls.Add(Me.NumericUpDown1)
        Me.GroupBoxVYBER.Controls.Add(Me.txtPriorita)
        Me.GroupBoxVYBER.Controls.Add(Me.optJenHOC_odTed)
        Me.GroupBoxVYBER.Controls.Add(Me.optJenFOO_odTed)
        Me.GroupBoxVYBER.Controls.Add(Me.optALL)
        Me.GroupBoxVYBER.Controls.Add(Me.optDatCasOdTed)
        Me.GroupBoxVYBER.Controls.Add(Me.labPriorita)
        Me.GroupBoxVYBER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxVYBER.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxVYBER.Location = New System.Drawing.Point(21, 331)
        Me.GroupBoxVYBER.Name = "GroupBoxVYBER"
        Me.GroupBoxVYBER.Size = New System.Drawing.Size(180, 249)
        Me.GroupBoxVYBER.TabIndex = 4
        Me.GroupBoxVYBER.TabStop = False
        Me.GroupBoxVYBER.Text = " Výběr vět"
        '
        'labPopSta
        '
        Me.labPopSta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPopSta.Location = New System.Drawing.Point(8, 229)
        Me.labPopSta.Name = "labPopSta"
        Me.labPopSta.Size = New System.Drawing.Size(165, 17)
        Me.labPopSta.TabIndex = 19
        '
        'butRegStaDel
        '
        Me.butRegStaDel.Location = New System.Drawing.Point(147, 181)
        Me.butRegStaDel.Name = "butRegStaDel"
        Me.butRegStaDel.Size = New System.Drawing.Size(18, 22)
        Me.butRegStaDel.TabIndex = 18
        Me.butRegStaDel.Text = "-"
        Me.butRegStaDel.UseVisualStyleBackColor = True
        '
        'butRegStaPlus
        '
        Me.butRegStaPlus.Location = New System.Drawing.Point(147, 155)
        Me.butRegStaPlus.Name = "butRegStaPlus"
        Me.butRegStaPlus.Size = New System.Drawing.Size(18, 22)
        Me.butRegStaPlus.TabIndex = 17
        Me.butRegStaPlus.Text = "+"
        Me.butRegStaPlus.UseVisualStyleBackColor = True
        '
        'txtRegSta8
        '
        Me.txtRegSta8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRegSta8.Location = New System.Drawing.Point(93, 204)
        Me.txtRegSta8.Name = "txtRegSta8"
        Me.txtRegSta8.Size = New System.Drawing.Size(34, 20)
        Me.txtRegSta8.TabIndex = 16
        '
        'txtRegSta7
        '
        Me.txtRegSta7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRegSta7.Location = New System.Drawing.Point(56, 204)
        Me.txtRegSta7.Name = "txtRegSta7"
        Me.txtRegSta7.Size = New System.Drawing.Size(34, 20)
        Me.txtRegSta7.TabIndex = 15
        '
        'txtRegSta6
        '
        Me.txtRegSta6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRegSta6.Location = New System.Drawing.Point(19, 204)
        Me.txtRegSta6.Name = "txtRegSta6"
        Me.txtRegSta6.Size = New System.Drawing.Size(34, 20)
        Me.txtRegSta6.TabIndex = 14
        '
        'txtRegSta5
        '
        Me.txtRegSta5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRegSta5.Location = New System.Drawing.Point(93, 180)
        Me.txtRegSta5.Name = "txtRegSta5"
        Me.txtRegSta5.Size = New System.Drawing.Size(34, 20)
        Me.txtRegSta5.TabIndex = 13
        '
        'txtRegSta4
        '
        Me.txtRegSta4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRegSta4.Location = New System.Drawing.Point(56, 180)
        Me.txtRegSta4.Name = "txtRegSta4"
        Me.txtRegSta4.Size = New System.Drawing.Size(34, 20)
        Me.txtRegSta4.TabIndex = 12
        '
        'txtRegSta3
        '
        Me.txtRegSta3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRegSta3.Location = New System.Drawing.Point(19, 180)
        Me.txtRegSta3.Name = "txtRegSta3"
        Me.txtRegSta3.Size = New System.Drawing.Size(34, 20)
        Me.txtRegSta3.TabIndex = 11
        '
        'txtRegSta2
        '
        Me.txtRegSta2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRegSta2.Location = New System.Drawing.Point(93, 156)
        Me.txtRegSta2.Name = "txtRegSta2"
        Me.txtRegSta2.Size = New System.Drawing.Size(34, 20)
        Me.txtRegSta2.TabIndex = 10
        '
        'txtRegSta1
        '
        Me.txtRegSta1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRegSta1.Location = New System.Drawing.Point(56, 156)
        Me.txtRegSta1.Name = "txtRegSta1"
        Me.txtRegSta1.Size = New System.Drawing.Size(34, 20)
        Me.txtRegSta1.TabIndex = 9
        '
        'txtRegSta0
        '
        Me.txtRegSta0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRegSta0.Location = New System.Drawing.Point(19, 156)
        Me.txtRegSta0.Name = "txtRegSta0"
        Me.txtRegSta0.Size = New System.Drawing.Size(34, 20)
        Me.txtRegSta0.TabIndex = 8
        '
        'labRegioStaty
        '
        Me.labRegioStaty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labRegioStaty.Location = New System.Drawing.Point(6, 140)
        Me.labRegioStaty.Name = "labRegioStaty"
        Me.labRegioStaty.Size = New System.Drawing.Size(128, 17)
        Me.labRegioStaty.TabIndex = 7
        Me.labRegioStaty.Text = "Regiony, Státy : "
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(113, 113)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(17, 20)
        Me.NumericUpDown1.TabIndex = 6
        '
        'txtPriorita
        '
        Me.txtPriorita.Location = New System.Drawing.Point(95, 113)
        Me.txtPriorita.MaxLength = 1
        Me.txtPriorita.Name = "txtPriorita"
        Me.txtPriorita.Size = New System.Drawing.Size(16, 20)
        Me.txtPriorita.TabIndex = 5
        Me.txtPriorita.Text = "3"
        Me.txtPriorita.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'optJenHOC_odTed
        '
        Me.optJenHOC_odTed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optJenHOC_odTed.Location = New System.Drawing.Point(23, 87)
        Me.optJenHOC_odTed.Name = "optJenHOC_odTed"
        Me.optJenHOC_odTed.Size = New System.Drawing.Size(153, 17)
        Me.optJenHOC_odTed.TabIndex = 3
        Me.optJenHOC_odTed.Text = "jen HOC - od TEĎ"
        Me.optJenHOC_odTed.UseVisualStyleBackColor = True
        '
        'optJenFOO_odTed
        '
        Me.optJenFOO_odTed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optJenFOO_odTed.Location = New System.Drawing.Point(23, 63)
        Me.optJenFOO_odTed.Name = "optJenFOO_odTed"
        Me.optJenFOO_odTed.Size = New System.Drawing.Size(153, 17)
        Me.optJenFOO_odTed.TabIndex = 2
        Me.optJenFOO_odTed.Text = "jen FOO - od TEĎ"
        Me.optJenFOO_odTed.UseVisualStyleBackColor = True
        '
        'optALL
        '
        Me.optALL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optALL.Location = New System.Drawing.Point(24, 18)
        Me.optALL.Name = "optALL"
        Me.optALL.Size = New System.Drawing.Size(153, 17)
        Me.optALL.TabIndex = 1
        Me.optALL.Text = "všechny"
        Me.optALL.UseVisualStyleBackColor = True
        '
        'optDatCasOdTed
        '
        Me.optDatCasOdTed.Checked = True
        Me.optDatCasOdTed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optDatCasOdTed.Location = New System.Drawing.Point(24, 40)
        Me.optDatCasOdTed.Name = "optDatCasOdTed"
        Me.optDatCasOdTed.Size = New System.Drawing.Size(153, 17)
        Me.optDatCasOdTed.TabIndex = 0
        Me.optDatCasOdTed.TabStop = True
        Me.optDatCasOdTed.Text = "od TEĎ"
        Me.optDatCasOdTed.UseVisualStyleBackColor = True
        '
        'labPriorita
        '
        Me.labPriorita.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPriorita.Location = New System.Drawing.Point(32, 114)
        Me.labPriorita.Name = "labPriorita"
        Me.labPriorita.Size = New System.Drawing.Size(66, 17)
        Me.labPriorita.TabIndex = 4
        Me.labPriorita.Text = "Priorita >= "
        Me.labPriorita.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labPocVet
        '
        Me.labPocVet.Location = New System.Drawing.Point(72, 588)
        Me.labPocVet.Name = "labPocVet"
        Me.labPocVet.Size = New System.Drawing.Size(134, 16)
        Me.labPocVet.TabIndex = 5
        Me.labPocVet.Text = "0"
        Me.labPocVet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgSubMenu
        '
        Me.dgSubMenu.AllowDrop = True
        Me.dgSubMenu.AllowUserToAddRows = False
        Me.dgSubMenu.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgSubMenu.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgSubMenu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSubMenu.Location = New System.Drawing.Point(5, 614)
        Me.dgSubMenu.Name = "dgSubMenu"
        Me.dgSubMenu.ReadOnly = True
        Me.dgSubMenu.RowHeadersVisible = False
        Me.dgSubMenu.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dgSubMenu.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgSubMenu.Size = New System.Drawing.Size(332, 95)
        Me.dgSubMenu.TabIndex = 6
        Me.dgSubMenu.Visible = False
        '
        'butDeleteNrows
        '
        Me.butDeleteNrows.Location = New System.Drawing.Point(50, 199)
        Me.butDeleteNrows.Name = "butDeleteNrows"
        Me.butDeleteNrows.Size = New System.Drawing.Size(110, 26)
        Me.butDeleteNrows.TabIndex = 8
        Me.butDeleteNrows.Text = "Odstranit N řádků"
        Me.butDeleteNrows.UseVisualStyleBackColor = True
        '
        'butDelete1row
        '
        Me.butDelete1row.Location = New System.Drawing.Point(50, 226)
        Me.butDelete1row.Name = "butDelete1row"
        Me.butDelete1row.Size = New System.Drawing.Size(110, 26)
        Me.butDelete1row.TabIndex = 9
        Me.butDelete1row.Text = "Odstranit 1 řádek"
        Me.butDelete1row.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(230, 585)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(738, 18)
        Me.ProgressBar1.TabIndex = 10
        '
        'labFaze
        '
        Me.labFaze.Location = New System.Drawing.Point(250, 573)
        Me.labFaze.Name = "labFaze"
        Me.labFaze.Size = New System.Drawing.Size(71, 19)
        Me.labFaze.TabIndex = 11
        Me.labFaze.Text = "Fáze :  I / N"
        Me.labFaze.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Controls.Add(Me.GroupBoxAktuLIMA)
        Me.Panel1.Location = New System.Drawing.Point(2, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(206, 191)
        Me.Panel1.TabIndex = 38
        '
        'GroupBoxAktuLIMA
        '
        Me.GroupBoxAktuLIMA.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxAktuLIMA.Controls.Add(Me.labAktuNaplLIMA1)
        Me.GroupBoxAktuLIMA.Controls.Add(Me.labAktuNaplLIMA2)
        Me.GroupBoxAktuLIMA.Controls.Add(Me.panDownload_ZalteVikLIMA)
        Me.GroupBoxAktuLIMA.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBoxAktuLIMA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxAktuLIMA.Location = New System.Drawing.Point(4, 4)
        Me.GroupBoxAktuLIMA.Name = "GroupBoxAktuLIMA"
        Me.GroupBoxAktuLIMA.Size = New System.Drawing.Size(199, 183)
        Me.GroupBoxAktuLIMA.TabIndex = 13
        Me.GroupBoxAktuLIMA.TabStop = False
        '
        'labAktuNaplLIMA1
        '
        Me.labAktuNaplLIMA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labAktuNaplLIMA1.Location = New System.Drawing.Point(4, 7)
        Me.labAktuNaplLIMA1.Name = "labAktuNaplLIMA1"
        Me.labAktuNaplLIMA1.Size = New System.Drawing.Size(190, 22)
        Me.labAktuNaplLIMA1.TabIndex = 0
        Me.labAktuNaplLIMA1.Text = "Naplnění"
        Me.labAktuNaplLIMA1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labAktuNaplLIMA2
        '
        Me.labAktuNaplLIMA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labAktuNaplLIMA2.Location = New System.Drawing.Point(15, 25)
        Me.labAktuNaplLIMA2.Name = "labAktuNaplLIMA2"
        Me.labAktuNaplLIMA2.Size = New System.Drawing.Size(163, 31)
        Me.labAktuNaplLIMA2.TabIndex = 1
        Me.labAktuNaplLIMA2.Text = "     ( Aktualizace )       seznamu zápasů"
        Me.labAktuNaplLIMA2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'panDownload_ZalteVikLIMA
        '
        Me.panDownload_ZalteVikLIMA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panDownload_ZalteVikLIMA.Controls.Add(Me.butDownload_ZalteVikLIMAhoc)
        Me.panDownload_ZalteVikLIMA.Controls.Add(Me.butDownload_ZalteVikLIMAfoo)
        Me.panDownload_ZalteVikLIMA.Controls.Add(Me.labDownload_ZalteVikLIMA)
        Me.panDownload_ZalteVikLIMA.Location = New System.Drawing.Point(4, 60)
        Me.panDownload_ZalteVikLIMA.Name = "panDownload_ZalteVikLIMA"
        Me.panDownload_ZalteVikLIMA.Size = New System.Drawing.Size(191, 115)
        Me.panDownload_ZalteVikLIMA.TabIndex = 10
        '
        'butDownload_ZalteVikLIMAhoc
        '
        Me.butDownload_ZalteVikLIMAhoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butDownload_ZalteVikLIMAhoc.Location = New System.Drawing.Point(96, 42)
        Me.butDownload_ZalteVikLIMAhoc.Name = "butDownload_ZalteVikLIMAhoc"
        Me.butDownload_ZalteVikLIMAhoc.Size = New System.Drawing.Size(88, 30)
        Me.butDownload_ZalteVikLIMAhoc.TabIndex = 10
        Me.butDownload_ZalteVikLIMAhoc.Text = "Hokej"
        Me.butDownload_ZalteVikLIMAhoc.UseVisualStyleBackColor = True
        '
        'butDownload_ZalteVikLIMAfoo
        '
        Me.butDownload_ZalteVikLIMAfoo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butDownload_ZalteVikLIMAfoo.Location = New System.Drawing.Point(4, 42)
        Me.butDownload_ZalteVikLIMAfoo.Name = "butDownload_ZalteVikLIMAfoo"
        Me.butDownload_ZalteVikLIMAfoo.Size = New System.Drawing.Size(88, 30)
        Me.butDownload_ZalteVikLIMAfoo.TabIndex = 9
        Me.butDownload_ZalteVikLIMAfoo.Text = "Fotbal"
        Me.butDownload_ZalteVikLIMAfoo.UseVisualStyleBackColor = True
        '
        'labDownload_ZalteVikLIMA
        '
        Me.labDownload_ZalteVikLIMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labDownload_ZalteVikLIMA.Location = New System.Drawing.Point(3, 2)
        Me.labDownload_ZalteVikLIMA.Name = "labDownload_ZalteVikLIMA"
        Me.labDownload_ZalteVikLIMA.Size = New System.Drawing.Size(183, 34)
        Me.labDownload_ZalteVikLIMA.TabIndex = 0
        Me.labDownload_ZalteVikLIMA.Text = "Download ze serveru www.oddsserver.example"
        Me.labDownload_ZalteVikLIMA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel2.Location = New System.Drawing.Point(21, 260)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(182, 63)
        Me.Panel2.TabIndex = 39
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel3.Location = New System.Drawing.Point(19, 329)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(184, 253)
        Me.Panel3.TabIndex = 40
        '
        'ListMatchTableAdapter
        '
        Me.ListMatchTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.KombTypSazTableAdapter = Nothing
        Me.TableAdapterManager.ListMatchTableAdapter = Me.ListMatchTableAdapter
        Me.TableAdapterManager.ListOddsTableAdapter = Nothing
        Me.TableAdapterManager.OddsExchTableAdapter = Nothing
        Me.TableAdapterManager.SureBetsAbookTableAdapter = Nothing
        Me.TableAdapterManager.SureBetsBbookTableAdapter = Nothing
        Me.TableAdapterManager.SureBetsBTableAdapter = Nothing
        Me.TableAdapterManager.SureBetsCTableAdapter = Nothing
        Me.TableAdapterManager.SureBetsDTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'idAut
        '
        Me.idAut.DataPropertyName = "idAut"
        Me.idAut.HeaderText = "idAut"
        Me.idAut.Name = "idAut"
        Me.idAut.Visible = False
        '
        'stEvent_ID
        '
        Me.stEvent_ID.DataPropertyName = "stEvent_ID"
        Me.stEvent_ID.HeaderText = "#BetFair"
        Me.stEvent_ID.Name = "stEvent_ID"
        Me.stEvent_ID.ReadOnly = True
        Me.stEvent_ID.Width = 61
        '
        'daDateTimeMatchUser
        '
        Me.daDateTimeMatchUser.DataPropertyName = "daDateTimeMatchUser"
        Me.daDateTimeMatchUser.HeaderText = "Datum+Čas"
        Me.daDateTimeMatchUser.Name = "daDateTimeMatchUser"
        Me.daDateTimeMatchUser.Width = 92
        '
        'stSport3
        '
        Me.stSport3.DataPropertyName = "stSport3"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.stSport3.DefaultCellStyle = DataGridViewCellStyle3
        Me.stSport3.HeaderText = "Sport"
        Me.stSport3.Name = "stSport3"
        Me.stSport3.Width = 34
        '
        'stLeague50
        '
        Me.stLeague50.DataPropertyName = "stLeague50"
        Me.stLeague50.HeaderText = "Soutěž"
        Me.stLeague50.Name = "stLeague50"
        Me.stLeague50.Width = 234
        '
        'shPrio
        '
        Me.shPrio.DataPropertyName = "shPrio"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.shPrio.DefaultCellStyle = DataGridViewCellStyle1
        Me.shPrio.HeaderText = "Pr"
        Me.shPrio.Name = "shPrio"
        Me.shPrio.Width = 22
        '
        'stMatch50
        '
        Me.stMatch50.DataPropertyName = "stMatch50"
        Me.stMatch50.HeaderText = "Zápas"
        Me.stMatch50.Name = "stMatch50"
        Me.stMatch50.Width = 198
        '
        'stStates19
        '
        Me.stStates19.DataPropertyName = "stStates19"
        Me.stStates19.HeaderText = "Stát(y)"
        Me.stStates19.Name = "stStates19"
        '
        'ReKoefReturnDataGridViewTextBoxColumn
        '
        Me.ReKoefReturnDataGridViewTextBoxColumn.DataPropertyName = "reKoefReturn"
        Me.ReKoefReturnDataGridViewTextBoxColumn.HeaderText = "reKoefReturn"
        Me.ReKoefReturnDataGridViewTextBoxColumn.Name = "ReKoefReturnDataGridViewTextBoxColumn"
        Me.ReKoefReturnDataGridViewTextBoxColumn.Visible = False
        '
        'StOrder50DataGridViewTextBoxColumn
        '
        Me.StOrder50DataGridViewTextBoxColumn.DataPropertyName = "stOrder50"
        Me.StOrder50DataGridViewTextBoxColumn.HeaderText = "stOrder50"
        Me.StOrder50DataGridViewTextBoxColumn.Name = "StOrder50DataGridViewTextBoxColumn"
        Me.StOrder50DataGridViewTextBoxColumn.Visible = False
        '
        'frmMDIseznZapa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(986, 611)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.labFaze)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.butDelete1row)
        Me.Controls.Add(Me.butDeleteNrows)
        Me.Controls.Add(Me.labPocVet)
        Me.Controls.Add(Me.GroupBoxVYBER)
        Me.Controls.Add(Me.GroupBoxSORT)
        Me.Controls.Add(Me.DataGridViewSEZA)
        Me.Controls.Add(Me.dgSubMenu)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.KeyPreview = True
        Me.Name = "frmMDIseznZapa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Seznam zápasů"
        CType(Me.DataGridViewSEZA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListMatchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZalteVikSQLiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSORT.ResumeLayout(False)
        Me.GroupBoxVYBER.ResumeLayout(False)
        Me.GroupBoxVYBER.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgSubMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBoxAktuLIMA.ResumeLayout(False)
        Me.panDownload_ZalteVikLIMA.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
