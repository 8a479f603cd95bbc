Partial Class frmMDIoddsZobZal
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DataGridView0 = New System.Windows.Forms.DataGridView()
        Me.BoAnoNeDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.stSazKan4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StTypSazDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColOdd0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kon1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kon0DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kon2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColOdd1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kon10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kon02DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kon12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chFil = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KonP1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KonP2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdRaWCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdAutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._WorKon0BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZalteVikSQLiDataSet = New Global.ZalteVik.ZalteVikSQLiDataSet()
        Me.lblSorting0 = New System.Windows.Forms.Label()
        Me.optTri0i = New System.Windows.Forms.RadioButton()
        Me.optTri0h = New System.Windows.Forms.RadioButton()
        Me.optTri0g = New System.Windows.Forms.RadioButton()
        Me.optTri0f = New System.Windows.Forms.RadioButton()
        Me.optTri0e = New System.Windows.Forms.RadioButton()
        Me.optTri0d = New System.Windows.Forms.RadioButton()
        Me.optTri0c = New System.Windows.Forms.RadioButton()
        Me.optTri0b = New System.Windows.Forms.RadioButton()
        Me.optTri0a = New System.Windows.Forms.RadioButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lblSorting1 = New System.Windows.Forms.Label()
        Me.optTri1j = New System.Windows.Forms.RadioButton()
        Me.optTri1i = New System.Windows.Forms.RadioButton()
        Me.optTri1h = New System.Windows.Forms.RadioButton()
        Me.optTri1g = New System.Windows.Forms.RadioButton()
        Me.optTri1f = New System.Windows.Forms.RadioButton()
        Me.optTri1e = New System.Windows.Forms.RadioButton()
        Me.optTri1d = New System.Windows.Forms.RadioButton()
        Me.optTri1c = New System.Windows.Forms.RadioButton()
        Me.optTri1b = New System.Windows.Forms.RadioButton()
        Me.optTri1a = New System.Windows.Forms.RadioButton()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BoAnoNeDataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StTypSazDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StHandDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kon1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kon0DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kon2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kon10DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kon02DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kon12DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KonP1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KonP2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChFilDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdRaWCDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdAutDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._WorHan1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.optTri2r = New System.Windows.Forms.RadioButton()
        Me.optTri2q = New System.Windows.Forms.RadioButton()
        Me.optTri2p = New System.Windows.Forms.RadioButton()
        Me.optTri2o = New System.Windows.Forms.RadioButton()
        Me.optTri2n = New System.Windows.Forms.RadioButton()
        Me.optTri2m = New System.Windows.Forms.RadioButton()
        Me.optTri2l = New System.Windows.Forms.RadioButton()
        Me.optTri2k = New System.Windows.Forms.RadioButton()
        Me.optTri2j = New System.Windows.Forms.RadioButton()
        Me.optTri2i = New System.Windows.Forms.RadioButton()
        Me.optTri2h = New System.Windows.Forms.RadioButton()
        Me.optTri2g = New System.Windows.Forms.RadioButton()
        Me.optTri2f = New System.Windows.Forms.RadioButton()
        Me.optTri2e = New System.Windows.Forms.RadioButton()
        Me.optTri2d = New System.Windows.Forms.RadioButton()
        Me.optTri2c = New System.Windows.Forms.RadioButton()
        Me.optTri2b = New System.Windows.Forms.RadioButton()
        Me.optTri2a = New System.Windows.Forms.RadioButton()
        Me.lblSorting2 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.BoAnoNeDataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StTypSazDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sco0k0DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sco0k1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sco0k2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sco0k3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sco1k0DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sco1k1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sco1k2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sco1k3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sco2k0DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sco2k1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sco2k2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sco2k3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sco3k0DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sco3k1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sco3k2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sco3k3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScoOTHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdRaWCDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdAutDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._WorSco2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.optTri3g = New System.Windows.Forms.RadioButton()
        Me.lblSorting3 = New System.Windows.Forms.Label()
        Me.optTri3f = New System.Windows.Forms.RadioButton()
        Me.optTri3e = New System.Windows.Forms.RadioButton()
        Me.optTri3d = New System.Windows.Forms.RadioButton()
        Me.optTri3c = New System.Windows.Forms.RadioButton()
        Me.optTri3b = New System.Windows.Forms.RadioButton()
        Me.optTri3a = New System.Windows.Forms.RadioButton()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StTypSazDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StNumGoaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GoaLtNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stBack_YN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GoaGtNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GoaLtNDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GoaEqNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GoaGtNDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChFilDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdAutDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdRaWCDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BoAnoNeDataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me._WorGoa3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.butRefresh = New System.Windows.Forms.Button()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.labLeague = New System.Windows.Forms.Label()
        Me.labDatCas = New System.Windows.Forms.Label()
        Me.labMatch = New System.Windows.Forms.Label()
        Me.txtDatCas = New System.Windows.Forms.TextBox()
        Me.txtLeague = New System.Windows.Forms.TextBox()
        Me.txtMatch = New System.Windows.Forms.TextBox()
        Me.lblIdAutListMatch = New System.Windows.Forms.Label()
        Me.GroupBoxAKT_ALL = New System.Windows.Forms.GroupBox()
        Me.rabSaKaALL = New System.Windows.Forms.RadioButton()
        Me.rabSaKaJenAkt = New System.Windows.Forms.RadioButton()
        Me._WorKon0TableAdapter = New Global.ZalteVik.ZalteVikSQLiDataSetTableAdapters._WorKon0TableAdapter()
        Me.TableAdapterManager = New Global.ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager()
        Me._WorHan1TableAdapter = New Global.ZalteVik.ZalteVikSQLiDataSetTableAdapters._WorHan1TableAdapter()
        Me._WorSco2TableAdapter = New Global.ZalteVik.ZalteVikSQLiDataSetTableAdapters._WorSco2TableAdapter()
        Me._WorGoa3TableAdapter = New Global.ZalteVik.ZalteVikSQLiDataSetTableAdapters._WorGoa3TableAdapter()
        Me.labCekejteProsim = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._WorKon0BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZalteVikSQLiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._WorHan1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._WorSco2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._WorGoa3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxAKT_ALL.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.ItemSize = New System.Drawing.Size(200, 22)
        Me.TabControl1.Location = New System.Drawing.Point(3, 51)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(9)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(979, 559)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.DataGridView0)
        Me.TabPage1.Controls.Add(Me.lblSorting0)
        Me.TabPage1.Controls.Add(Me.optTri0i)
        Me.TabPage1.Controls.Add(Me.optTri0h)
        Me.TabPage1.Controls.Add(Me.optTri0g)
        Me.TabPage1.Controls.Add(Me.optTri0f)
        Me.TabPage1.Controls.Add(Me.optTri0e)
        Me.TabPage1.Controls.Add(Me.optTri0d)
        Me.TabPage1.Controls.Add(Me.optTri0c)
        Me.TabPage1.Controls.Add(Me.optTri0b)
        Me.TabPage1.Controls.Add(Me.optTri0a)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(9)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(9)
        Me.TabPage1.Size = New System.Drawing.Size(971, 529)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "                Kurzy ""1X2""               "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridView0
        '
        Me.DataGridView0.AllowUserToAddRows = False
        Me.DataGridView0.AllowUserToDeleteRows = False
        Me.DataGridView0.AutoGenerateColumns = False
        Me.DataGridView0.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView0.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BoAnoNeDataGridViewCheckBoxColumn, Me.stSazKan4, Me.StTypSazDataGridViewTextBoxColumn, Me.ColOdd0, Me.Kon1DataGridViewTextBoxColumn, Me.Kon0DataGridViewTextBoxColumn, Me.Kon2DataGridViewTextBoxColumn, Me.ColOdd1, Me.Kon10DataGridViewTextBoxColumn, Me.Kon02DataGridViewTextBoxColumn, Me.Kon12DataGridViewTextBoxColumn, Me.chFil, Me.KonP1DataGridViewTextBoxColumn, Me.KonP2DataGridViewTextBoxColumn, Me.StDeMeHhMmChanDataGridViewTextBoxColumn, Me.IdRaWCDataGridViewTextBoxColumn, Me.IdAutDataGridViewTextBoxColumn})
        Me.DataGridView0.DataSource = Me._WorKon0BindingSource
        Me.DataGridView0.Location = New System.Drawing.Point(5, 28)
        Me.DataGridView0.Name = "DataGridView0"
        Me.DataGridView0.RowHeadersWidth = 25
        Me.DataGridView0.RowTemplate.Height = 20
        Me.DataGridView0.Size = New System.Drawing.Size(961, 500)
        Me.DataGridView0.TabIndex = 1
        '
        'BoAnoNeDataGridViewCheckBoxColumn
        '
        Me.BoAnoNeDataGridViewCheckBoxColumn.DataPropertyName = "boAnoNe"
        Me.BoAnoNeDataGridViewCheckBoxColumn.HeaderText = "boAnoNe"
        Me.BoAnoNeDataGridViewCheckBoxColumn.Name = "BoAnoNeDataGridViewCheckBoxColumn"
        Me.BoAnoNeDataGridViewCheckBoxColumn.Visible = False
        '
        'stSazKan4
        '
        Me.stSazKan4.DataPropertyName = "stSazKan4"
        Me.stSazKan4.HeaderText = "Book"
        Me.stSazKan4.Name = "stSazKan4"
        Me.stSazKan4.Width = 96
        '
        'StTypSazDataGridViewTextBoxColumn
        '
        Me.StTypSazDataGridViewTextBoxColumn.DataPropertyName = "stTypSaz"
        Me.StTypSazDataGridViewTextBoxColumn.HeaderText = "Typ"
        Me.StTypSazDataGridViewTextBoxColumn.Name = "StTypSazDataGridViewTextBoxColumn"
        Me.StTypSazDataGridViewTextBoxColumn.Width = 80
        '
        'ColOdd0
        '
        Me.ColOdd0.DataPropertyName = "chFil"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ColOdd0.DefaultCellStyle = DataGridViewCellStyle1
        Me.ColOdd0.HeaderText = "="
        Me.ColOdd0.Name = "ColOdd0"
        Me.ColOdd0.ReadOnly = True
        Me.ColOdd0.Width = 16
        '
        'Kon1DataGridViewTextBoxColumn
        '
        Me.Kon1DataGridViewTextBoxColumn.DataPropertyName = "Kon1"
        Me.Kon1DataGridViewTextBoxColumn.HeaderText = "tip1"
        Me.Kon1DataGridViewTextBoxColumn.Name = "Kon1DataGridViewTextBoxColumn"
        Me.Kon1DataGridViewTextBoxColumn.Width = 89
        '
        'Kon0DataGridViewTextBoxColumn
        '
        Me.Kon0DataGridViewTextBoxColumn.DataPropertyName = "Kon0"
        Me.Kon0DataGridViewTextBoxColumn.HeaderText = "tip0"
        Me.Kon0DataGridViewTextBoxColumn.Name = "Kon0DataGridViewTextBoxColumn"
        Me.Kon0DataGridViewTextBoxColumn.Width = 89
        '
        'Kon2DataGridViewTextBoxColumn
        '
        Me.Kon2DataGridViewTextBoxColumn.DataPropertyName = "Kon2"
        Me.Kon2DataGridViewTextBoxColumn.HeaderText = "tip2"
        Me.Kon2DataGridViewTextBoxColumn.Name = "Kon2DataGridViewTextBoxColumn"
        Me.Kon2DataGridViewTextBoxColumn.Width = 89
        '
        'ColOdd1
        '
        Me.ColOdd1.DataPropertyName = "chFil"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ColOdd1.DefaultCellStyle = DataGridViewCellStyle2
        Me.ColOdd1.HeaderText = "="
        Me.ColOdd1.Name = "ColOdd1"
        Me.ColOdd1.ReadOnly = True
        Me.ColOdd1.Width = 16
        '
        'Kon10DataGridViewTextBoxColumn
        '
        Me.Kon10DataGridViewTextBoxColumn.DataPropertyName = "Kon10"
        Me.Kon10DataGridViewTextBoxColumn.HeaderText = "tip10"
        Me.Kon10DataGridViewTextBoxColumn.Name = "Kon10DataGridViewTextBoxColumn"
        Me.Kon10DataGridViewTextBoxColumn.Width = 89
        '
        'Kon02DataGridViewTextBoxColumn
        '
        Me.Kon02DataGridViewTextBoxColumn.DataPropertyName = "Kon02"
        Me.Kon02DataGridViewTextBoxColumn.HeaderText = "tip02"
        Me.Kon02DataGridViewTextBoxColumn.Name = "Kon02DataGridViewTextBoxColumn"
        Me.Kon02DataGridViewTextBoxColumn.Width = 89
        '
        'Kon12DataGridViewTextBoxColumn
        '
        Me.Kon12DataGridViewTextBoxColumn.DataPropertyName = "Kon12"
        Me.Kon12DataGridViewTextBoxColumn.HeaderText = "tip12"
        Me.Kon12DataGridViewTextBoxColumn.Name = "Kon12DataGridViewTextBoxColumn"
        Me.Kon12DataGridViewTextBoxColumn.Width = 89
        '
        'chFil
        '
        Me.chFil.DataPropertyName = "chFil"
        Me.chFil.HeaderText = "="
        Me.chFil.Name = "chFil"
        Me.chFil.Width = 16
        '
        'KonP1DataGridViewTextBoxColumn
        '
        Me.KonP1DataGridViewTextBoxColumn.DataPropertyName = "KonP1"
        Me.KonP1DataGridViewTextBoxColumn.HeaderText = "P1"
        Me.KonP1DataGridViewTextBoxColumn.Name = "KonP1DataGridViewTextBoxColumn"
        Me.KonP1DataGridViewTextBoxColumn.Width = 76
        '
        'KonP2DataGridViewTextBoxColumn
        '
        Me.KonP2DataGridViewTextBoxColumn.DataPropertyName = "KonP2"
        Me.KonP2DataGridViewTextBoxColumn.HeaderText = "P2"
        Me.KonP2DataGridViewTextBoxColumn.Name = "KonP2DataGridViewTextBoxColumn"
        Me.KonP2DataGridViewTextBoxColumn.Width = 76
        '
        'StDeMeHhMmChanDataGridViewTextBoxColumn
        '
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn.DataPropertyName = "stDe_Me_Hh_MmChan"
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn.HeaderText = "stDe_Me_Hh_MmChan"
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn.Name = "StDeMeHhMmChanDataGridViewTextBoxColumn"
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn.Visible = False
        '
        'IdRaWCDataGridViewTextBoxColumn
        '
        Me.IdRaWCDataGridViewTextBoxColumn.DataPropertyName = "idRaWC"
        Me.IdRaWCDataGridViewTextBoxColumn.HeaderText = "idRaWC"
        Me.IdRaWCDataGridViewTextBoxColumn.Name = "IdRaWCDataGridViewTextBoxColumn"
        Me.IdRaWCDataGridViewTextBoxColumn.Visible = False
        '
        'IdAutDataGridViewTextBoxColumn
        '
        Me.IdAutDataGridViewTextBoxColumn.DataPropertyName = "idAut"
        Me.IdAutDataGridViewTextBoxColumn.HeaderText = "idAut"
        Me.IdAutDataGridViewTextBoxColumn.Name = "IdAutDataGridViewTextBoxColumn"
        Me.IdAutDataGridViewTextBoxColumn.Visible = False
        '
        '_WorKon0BindingSource
        '
        Me._WorKon0BindingSource.DataMember = "_WorKon0"
        Me._WorKon0BindingSource.DataSource = Me.ZalteVikSQLiDataSet
        '
        'ZalteVikSQLiDataSet
        '
        Me.ZalteVikSQLiDataSet.DataSetName = "ZalteVikSQLiDataSet"
        Me.ZalteVikSQLiDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblSorting0
        '
        Me.lblSorting0.AutoSize = True
        Me.lblSorting0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSorting0.Location = New System.Drawing.Point(110, 8)
        Me.lblSorting0.Name = "lblSorting0"
        Me.lblSorting0.Size = New System.Drawing.Size(81, 13)
        Me.lblSorting0.TabIndex = 11
        Me.lblSorting0.Text = "<- Třídění ->"
        Me.lblSorting0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optTri0i
        '
        Me.optTri0i.AutoSize = True
        Me.optTri0i.Location = New System.Drawing.Point(872, 8)
        Me.optTri0i.Name = "optTri0i"
        Me.optTri0i.Size = New System.Drawing.Size(14, 13)
        Me.optTri0i.TabIndex = 10
        Me.optTri0i.TabStop = True
        Me.optTri0i.UseVisualStyleBackColor = True
        '
        'optTri0h
        '
        Me.optTri0h.AutoSize = True
        Me.optTri0h.Location = New System.Drawing.Point(796, 8)
        Me.optTri0h.Name = "optTri0h"
        Me.optTri0h.Size = New System.Drawing.Size(14, 13)
        Me.optTri0h.TabIndex = 9
        Me.optTri0h.TabStop = True
        Me.optTri0h.UseVisualStyleBackColor = True
        '
        'optTri0g
        '
        Me.optTri0g.AutoSize = True
        Me.optTri0g.Location = New System.Drawing.Point(700, 8)
        Me.optTri0g.Name = "optTri0g"
        Me.optTri0g.Size = New System.Drawing.Size(14, 13)
        Me.optTri0g.TabIndex = 8
        Me.optTri0g.TabStop = True
        Me.optTri0g.UseVisualStyleBackColor = True
        '
        'optTri0f
        '
        Me.optTri0f.AutoSize = True
        Me.optTri0f.Location = New System.Drawing.Point(611, 8)
        Me.optTri0f.Name = "optTri0f"
        Me.optTri0f.Size = New System.Drawing.Size(14, 13)
        Me.optTri0f.TabIndex = 7
        Me.optTri0f.TabStop = True
        Me.optTri0f.UseVisualStyleBackColor = True
        '
        'optTri0e
        '
        Me.optTri0e.AutoSize = True
        Me.optTri0e.Location = New System.Drawing.Point(521, 8)
        Me.optTri0e.Name = "optTri0e"
        Me.optTri0e.Size = New System.Drawing.Size(14, 13)
        Me.optTri0e.TabIndex = 6
        Me.optTri0e.TabStop = True
        Me.optTri0e.UseVisualStyleBackColor = True
        '
        'optTri0d
        '
        Me.optTri0d.AutoSize = True
        Me.optTri0d.Location = New System.Drawing.Point(412, 8)
        Me.optTri0d.Name = "optTri0d"
        Me.optTri0d.Size = New System.Drawing.Size(14, 13)
        Me.optTri0d.TabIndex = 5
        Me.optTri0d.TabStop = True
        Me.optTri0d.UseVisualStyleBackColor = True
        '
        'optTri0c
        '
        Me.optTri0c.AutoSize = True
        Me.optTri0c.Location = New System.Drawing.Point(324, 8)
        Me.optTri0c.Name = "optTri0c"
        Me.optTri0c.Size = New System.Drawing.Size(14, 13)
        Me.optTri0c.TabIndex = 4
        Me.optTri0c.TabStop = True
        Me.optTri0c.UseVisualStyleBackColor = True
        '
        'optTri0b
        '
        Me.optTri0b.AutoSize = True
        Me.optTri0b.Location = New System.Drawing.Point(231, 8)
        Me.optTri0b.Name = "optTri0b"
        Me.optTri0b.Size = New System.Drawing.Size(14, 13)
        Me.optTri0b.TabIndex = 3
        Me.optTri0b.TabStop = True
        Me.optTri0b.UseVisualStyleBackColor = True
        '
        'optTri0a
        '
        Me.optTri0a.AutoSize = True
        Me.optTri0a.Checked = True
        Me.optTri0a.Location = New System.Drawing.Point(45, 8)
        Me.optTri0a.Name = "optTri0a"
        Me.optTri0a.Size = New System.Drawing.Size(14, 13)
        Me.optTri0a.TabIndex = 2
        Me.optTri0a.TabStop = True
        Me.optTri0a.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.lblSorting1)
        Me.TabPage2.Controls.Add(Me.optTri1j)
        Me.TabPage2.Controls.Add(Me.optTri1i)
        Me.TabPage2.Controls.Add(Me.optTri1h)
        Me.TabPage2.Controls.Add(Me.optTri1g)
        Me.TabPage2.Controls.Add(Me.optTri1f)
        Me.TabPage2.Controls.Add(Me.optTri1e)
        Me.TabPage2.Controls.Add(Me.optTri1d)
        Me.TabPage2.Controls.Add(Me.optTri1c)
        Me.TabPage2.Controls.Add(Me.optTri1b)
        Me.TabPage2.Controls.Add(Me.optTri1a)
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(971, 529)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "             Kurzy ""HANdicapy""             "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'lblSorting1
        '
        Me.lblSorting1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSorting1.Location = New System.Drawing.Point(80, 7)
        Me.lblSorting1.Name = "lblSorting1"
        Me.lblSorting1.Size = New System.Drawing.Size(113, 13)
        Me.lblSorting1.TabIndex = 13
        Me.lblSorting1.Text = "<- Třídění ->"
        Me.lblSorting1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optTri1j
        '
        Me.optTri1j.AutoSize = True
        Me.optTri1j.Checked = True
        Me.optTri1j.Location = New System.Drawing.Point(869, 7)
        Me.optTri1j.Name = "optTri1j"
        Me.optTri1j.Size = New System.Drawing.Size(14, 13)
        Me.optTri1j.TabIndex = 12
        Me.optTri1j.TabStop = True
        Me.optTri1j.UseVisualStyleBackColor = True
        '
        'optTri1i
        '
        Me.optTri1i.AutoSize = True
        Me.optTri1i.Checked = True
        Me.optTri1i.Location = New System.Drawing.Point(790, 7)
        Me.optTri1i.Name = "optTri1i"
        Me.optTri1i.Size = New System.Drawing.Size(14, 13)
        Me.optTri1i.TabIndex = 11
        Me.optTri1i.TabStop = True
        Me.optTri1i.UseVisualStyleBackColor = True
        '
        'optTri1h
        '
        Me.optTri1h.AutoSize = True
        Me.optTri1h.Checked = True
        Me.optTri1h.Location = New System.Drawing.Point(712, 7)
        Me.optTri1h.Name = "optTri1h"
        Me.optTri1h.Size = New System.Drawing.Size(14, 13)
        Me.optTri1h.TabIndex = 10
        Me.optTri1h.TabStop = True
        Me.optTri1h.UseVisualStyleBackColor = True
        '
        'optTri1g
        '
        Me.optTri1g.AutoSize = True
        Me.optTri1g.Checked = True
        Me.optTri1g.Location = New System.Drawing.Point(625, 7)
        Me.optTri1g.Name = "optTri1g"
        Me.optTri1g.Size = New System.Drawing.Size(14, 13)
        Me.optTri1g.TabIndex = 9
        Me.optTri1g.TabStop = True
        Me.optTri1g.UseVisualStyleBackColor = True
        '
        'optTri1f
        '
        Me.optTri1f.AutoSize = True
        Me.optTri1f.Checked = True
        Me.optTri1f.Location = New System.Drawing.Point(546, 7)
        Me.optTri1f.Name = "optTri1f"
        Me.optTri1f.Size = New System.Drawing.Size(14, 13)
        Me.optTri1f.TabIndex = 8
        Me.optTri1f.TabStop = True
        Me.optTri1f.UseVisualStyleBackColor = True
        '
        'optTri1e
        '
        Me.optTri1e.AutoSize = True
        Me.optTri1e.Checked = True
        Me.optTri1e.Location = New System.Drawing.Point(465, 7)
        Me.optTri1e.Name = "optTri1e"
        Me.optTri1e.Size = New System.Drawing.Size(14, 13)
        Me.optTri1e.TabIndex = 7
        Me.optTri1e.TabStop = True
        Me.optTri1e.UseVisualStyleBackColor = True
        '
        'optTri1d
        '
        Me.optTri1d.AutoSize = True
        Me.optTri1d.Checked = True
        Me.optTri1d.Location = New System.Drawing.Point(364, 7)
        Me.optTri1d.Name = "optTri1d"
        Me.optTri1d.Size = New System.Drawing.Size(14, 13)
        Me.optTri1d.TabIndex = 6
        Me.optTri1d.TabStop = True
        Me.optTri1d.UseVisualStyleBackColor = True
        '
        'optTri1c
        '
        Me.optTri1c.AutoSize = True
        Me.optTri1c.Checked = True
        Me.optTri1c.Location = New System.Drawing.Point(282, 7)
        Me.optTri1c.Name = "optTri1c"
        Me.optTri1c.Size = New System.Drawing.Size(14, 13)
        Me.optTri1c.TabIndex = 5
        Me.optTri1c.TabStop = True
        Me.optTri1c.UseVisualStyleBackColor = True
        '
        'optTri1b
        '
        Me.optTri1b.AutoSize = True
        Me.optTri1b.Checked = True
        Me.optTri1b.Location = New System.Drawing.Point(206, 7)
        Me.optTri1b.Name = "optTri1b"
        Me.optTri1b.Size = New System.Drawing.Size(14, 13)
        Me.optTri1b.TabIndex = 4
        Me.optTri1b.TabStop = True
        Me.optTri1b.UseVisualStyleBackColor = True
        '
        'optTri1a
        '
        Me.optTri1a.AutoSize = True
        Me.optTri1a.Checked = True
        Me.optTri1a.Location = New System.Drawing.Point(44, 7)
        Me.optTri1a.Name = "optTri1a"
        Me.optTri1a.Size = New System.Drawing.Size(14, 13)
        Me.optTri1a.TabIndex = 3
        Me.optTri1a.TabStop = True
        Me.optTri1a.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BoAnoNeDataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn17, Me.StTypSazDataGridViewTextBoxColumn1, Me.StHandDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn23, Me.Kon1DataGridViewTextBoxColumn1, Me.Kon0DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn27, Me.Kon2DataGridViewTextBoxColumn1, Me.Kon10DataGridViewTextBoxColumn1, Me.Kon02DataGridViewTextBoxColumn1, Me.Kon12DataGridViewTextBoxColumn1, Me.KonP1DataGridViewTextBoxColumn1, Me.KonP2DataGridViewTextBoxColumn1, Me.ChFilDataGridViewTextBoxColumn1, Me.StDeMeHhMmChanDataGridViewTextBoxColumn1, Me.IdRaWCDataGridViewTextBoxColumn1, Me.IdAutDataGridViewTextBoxColumn1})
        Me.DataGridView1.DataSource = Me._WorHan1BindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(6, 28)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 25
        Me.DataGridView1.RowTemplate.Height = 20
        Me.DataGridView1.Size = New System.Drawing.Size(959, 494)
        Me.DataGridView1.TabIndex = 2
        '
        'BoAnoNeDataGridViewCheckBoxColumn1
        '
        Me.BoAnoNeDataGridViewCheckBoxColumn1.DataPropertyName = "boAnoNe"
        Me.BoAnoNeDataGridViewCheckBoxColumn1.HeaderText = "boAnoNe"
        Me.BoAnoNeDataGridViewCheckBoxColumn1.Name = "BoAnoNeDataGridViewCheckBoxColumn1"
        Me.BoAnoNeDataGridViewCheckBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "stSazKan4"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Book"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 90
        '
        'StTypSazDataGridViewTextBoxColumn1
        '
        Me.StTypSazDataGridViewTextBoxColumn1.DataPropertyName = "stTypSaz"
        Me.StTypSazDataGridViewTextBoxColumn1.HeaderText = "Typ"
        Me.StTypSazDataGridViewTextBoxColumn1.Name = "StTypSazDataGridViewTextBoxColumn1"
        Me.StTypSazDataGridViewTextBoxColumn1.Width = 54
        '
        'StHandDataGridViewTextBoxColumn
        '
        Me.StHandDataGridViewTextBoxColumn.DataPropertyName = "stHand"
        Me.StHandDataGridViewTextBoxColumn.HeaderText = "Handicap"
        Me.StHandDataGridViewTextBoxColumn.Name = "StHandDataGridViewTextBoxColumn"
        Me.StHandDataGridViewTextBoxColumn.Width = 70
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "chFil"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn23.HeaderText = "="
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 14
        '
        'Kon1DataGridViewTextBoxColumn1
        '
        Me.Kon1DataGridViewTextBoxColumn1.DataPropertyName = "Kon1"
        Me.Kon1DataGridViewTextBoxColumn1.HeaderText = "2-asi _1"
        Me.Kon1DataGridViewTextBoxColumn1.Name = "Kon1DataGridViewTextBoxColumn1"
        Me.Kon1DataGridViewTextBoxColumn1.Width = 82
        '
        'Kon0DataGridViewTextBoxColumn1
        '
        Me.Kon0DataGridViewTextBoxColumn1.DataPropertyName = "Kon0"
        Me.Kon0DataGridViewTextBoxColumn1.HeaderText = "2-asi _2"
        Me.Kon0DataGridViewTextBoxColumn1.Name = "Kon0DataGridViewTextBoxColumn1"
        Me.Kon0DataGridViewTextBoxColumn1.Width = 82
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "chFil"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn27.HeaderText = "="
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 14
        '
        'Kon2DataGridViewTextBoxColumn1
        '
        Me.Kon2DataGridViewTextBoxColumn1.DataPropertyName = "Kon2"
        Me.Kon2DataGridViewTextBoxColumn1.HeaderText = "3-han &1"
        Me.Kon2DataGridViewTextBoxColumn1.Name = "Kon2DataGridViewTextBoxColumn1"
        Me.Kon2DataGridViewTextBoxColumn1.Width = 82
        '
        'Kon10DataGridViewTextBoxColumn1
        '
        Me.Kon10DataGridViewTextBoxColumn1.DataPropertyName = "Kon10"
        Me.Kon10DataGridViewTextBoxColumn1.HeaderText = "3-han &X"
        Me.Kon10DataGridViewTextBoxColumn1.Name = "Kon10DataGridViewTextBoxColumn1"
        Me.Kon10DataGridViewTextBoxColumn1.Width = 82
        '
        'Kon02DataGridViewTextBoxColumn1
        '
        Me.Kon02DataGridViewTextBoxColumn1.DataPropertyName = "Kon02"
        Me.Kon02DataGridViewTextBoxColumn1.HeaderText = "3-han &2"
        Me.Kon02DataGridViewTextBoxColumn1.Name = "Kon02DataGridViewTextBoxColumn1"
        Me.Kon02DataGridViewTextBoxColumn1.Width = 82
        '
        'Kon12DataGridViewTextBoxColumn1
        '
        Me.Kon12DataGridViewTextBoxColumn1.DataPropertyName = "Kon12"
        Me.Kon12DataGridViewTextBoxColumn1.HeaderText = "3-han &1X"
        Me.Kon12DataGridViewTextBoxColumn1.Name = "Kon12DataGridViewTextBoxColumn1"
        Me.Kon12DataGridViewTextBoxColumn1.Width = 82
        '
        'KonP1DataGridViewTextBoxColumn1
        '
        Me.KonP1DataGridViewTextBoxColumn1.DataPropertyName = "KonP1"
        Me.KonP1DataGridViewTextBoxColumn1.HeaderText = "3-han &X2"
        Me.KonP1DataGridViewTextBoxColumn1.Name = "KonP1DataGridViewTextBoxColumn1"
        Me.KonP1DataGridViewTextBoxColumn1.Width = 82
        '
        'KonP2DataGridViewTextBoxColumn1
        '
        Me.KonP2DataGridViewTextBoxColumn1.DataPropertyName = "KonP2"
        Me.KonP2DataGridViewTextBoxColumn1.HeaderText = "3-han &12"
        Me.KonP2DataGridViewTextBoxColumn1.Name = "KonP2DataGridViewTextBoxColumn1"
        Me.KonP2DataGridViewTextBoxColumn1.Width = 82
        '
        'ChFilDataGridViewTextBoxColumn1
        '
        Me.ChFilDataGridViewTextBoxColumn1.DataPropertyName = "chFil"
        Me.ChFilDataGridViewTextBoxColumn1.HeaderText = "="
        Me.ChFilDataGridViewTextBoxColumn1.Name = "ChFilDataGridViewTextBoxColumn1"
        Me.ChFilDataGridViewTextBoxColumn1.Width = 14
        '
        'StDeMeHhMmChanDataGridViewTextBoxColumn1
        '
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn1.DataPropertyName = "stDe_Me_Hh_MmChan"
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn1.HeaderText = "stDe_Me_Hh_MmChan"
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn1.Name = "StDeMeHhMmChanDataGridViewTextBoxColumn1"
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn1.Visible = False
        '
        'IdRaWCDataGridViewTextBoxColumn1
        '
        Me.IdRaWCDataGridViewTextBoxColumn1.DataPropertyName = "idRaWC"
        Me.IdRaWCDataGridViewTextBoxColumn1.HeaderText = "idRaWC"
        Me.IdRaWCDataGridViewTextBoxColumn1.Name = "IdRaWCDataGridViewTextBoxColumn1"
        Me.IdRaWCDataGridViewTextBoxColumn1.Visible = False
        '
        'IdAutDataGridViewTextBoxColumn1
        '
        Me.IdAutDataGridViewTextBoxColumn1.DataPropertyName = "idAut"
        Me.IdAutDataGridViewTextBoxColumn1.HeaderText = "idAut"
        Me.IdAutDataGridViewTextBoxColumn1.Name = "IdAutDataGridViewTextBoxColumn1"
        Me.IdAutDataGridViewTextBoxColumn1.Visible = False
        '
        '_WorHan1BindingSource
        '
        Me._WorHan1BindingSource.DataMember = "_WorHan1"
        Me._WorHan1BindingSource.DataSource = Me.ZalteVikSQLiDataSet
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.optTri2r)
        Me.TabPage3.Controls.Add(Me.optTri2q)
        Me.TabPage3.Controls.Add(Me.optTri2p)
        Me.TabPage3.Controls.Add(Me.optTri2o)
        Me.TabPage3.Controls.Add(Me.optTri2n)
        Me.TabPage3.Controls.Add(Me.optTri2m)
        Me.TabPage3.Controls.Add(Me.optTri2l)
        Me.TabPage3.Controls.Add(Me.optTri2k)
        Me.TabPage3.Controls.Add(Me.optTri2j)
        Me.TabPage3.Controls.Add(Me.optTri2i)
        Me.TabPage3.Controls.Add(Me.optTri2h)
        Me.TabPage3.Controls.Add(Me.optTri2g)
        Me.TabPage3.Controls.Add(Me.optTri2f)
        Me.TabPage3.Controls.Add(Me.optTri2e)
        Me.TabPage3.Controls.Add(Me.optTri2d)
        Me.TabPage3.Controls.Add(Me.optTri2c)
        Me.TabPage3.Controls.Add(Me.optTri2b)
        Me.TabPage3.Controls.Add(Me.optTri2a)
        Me.TabPage3.Controls.Add(Me.lblSorting2)
        Me.TabPage3.Controls.Add(Me.DataGridView2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(971, 529)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "         Kurzy ""Přesné výsledky""         "
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'optTri2r
        '
        Me.optTri2r.AutoSize = True
        Me.optTri2r.Checked = True
        Me.optTri2r.Location = New System.Drawing.Point(911, 8)
        Me.optTri2r.Name = "optTri2r"
        Me.optTri2r.Size = New System.Drawing.Size(14, 13)
        Me.optTri2r.TabIndex = 30
        Me.optTri2r.TabStop = True
        Me.optTri2r.UseVisualStyleBackColor = True
        '
        'optTri2q
        '
        Me.optTri2q.AutoSize = True
        Me.optTri2q.Checked = True
        Me.optTri2q.Location = New System.Drawing.Point(868, 8)
        Me.optTri2q.Name = "optTri2q"
        Me.optTri2q.Size = New System.Drawing.Size(14, 13)
        Me.optTri2q.TabIndex = 29
        Me.optTri2q.TabStop = True
        Me.optTri2q.UseVisualStyleBackColor = True
        '
        'optTri2p
        '
        Me.optTri2p.AutoSize = True
        Me.optTri2p.Checked = True
        Me.optTri2p.Location = New System.Drawing.Point(822, 8)
        Me.optTri2p.Name = "optTri2p"
        Me.optTri2p.Size = New System.Drawing.Size(14, 13)
        Me.optTri2p.TabIndex = 28
        Me.optTri2p.TabStop = True
        Me.optTri2p.UseVisualStyleBackColor = True
        '
        'optTri2o
        '
        Me.optTri2o.AutoSize = True
        Me.optTri2o.Checked = True
        Me.optTri2o.Location = New System.Drawing.Point(776, 8)
        Me.optTri2o.Name = "optTri2o"
        Me.optTri2o.Size = New System.Drawing.Size(14, 13)
        Me.optTri2o.TabIndex = 27
        Me.optTri2o.TabStop = True
        Me.optTri2o.UseVisualStyleBackColor = True
        '
        'optTri2n
        '
        Me.optTri2n.AutoSize = True
        Me.optTri2n.Checked = True
        Me.optTri2n.Location = New System.Drawing.Point(730, 8)
        Me.optTri2n.Name = "optTri2n"
        Me.optTri2n.Size = New System.Drawing.Size(14, 13)
        Me.optTri2n.TabIndex = 26
        Me.optTri2n.TabStop = True
        Me.optTri2n.UseVisualStyleBackColor = True
        '
        'optTri2m
        '
        Me.optTri2m.AutoSize = True
        Me.optTri2m.Checked = True
        Me.optTri2m.Location = New System.Drawing.Point(685, 8)
        Me.optTri2m.Name = "optTri2m"
        Me.optTri2m.Size = New System.Drawing.Size(14, 13)
        Me.optTri2m.TabIndex = 25
        Me.optTri2m.TabStop = True
        Me.optTri2m.UseVisualStyleBackColor = True
        '
        'optTri2l
        '
        Me.optTri2l.AutoSize = True
        Me.optTri2l.Checked = True
        Me.optTri2l.Location = New System.Drawing.Point(638, 8)
        Me.optTri2l.Name = "optTri2l"
        Me.optTri2l.Size = New System.Drawing.Size(14, 13)
        Me.optTri2l.TabIndex = 24
        Me.optTri2l.TabStop = True
        Me.optTri2l.UseVisualStyleBackColor = True
        '
        'optTri2k
        '
        Me.optTri2k.AutoSize = True
        Me.optTri2k.Checked = True
        Me.optTri2k.Location = New System.Drawing.Point(592, 8)
        Me.optTri2k.Name = "optTri2k"
        Me.optTri2k.Size = New System.Drawing.Size(14, 13)
        Me.optTri2k.TabIndex = 23
        Me.optTri2k.TabStop = True
        Me.optTri2k.UseVisualStyleBackColor = True
        '
        'optTri2j
        '
        Me.optTri2j.AutoSize = True
        Me.optTri2j.Checked = True
        Me.optTri2j.Location = New System.Drawing.Point(547, 8)
        Me.optTri2j.Name = "optTri2j"
        Me.optTri2j.Size = New System.Drawing.Size(14, 13)
        Me.optTri2j.TabIndex = 22
        Me.optTri2j.TabStop = True
        Me.optTri2j.UseVisualStyleBackColor = True
        '
        'optTri2i
        '
        Me.optTri2i.AutoSize = True
        Me.optTri2i.Checked = True
        Me.optTri2i.Location = New System.Drawing.Point(501, 8)
        Me.optTri2i.Name = "optTri2i"
        Me.optTri2i.Size = New System.Drawing.Size(14, 13)
        Me.optTri2i.TabIndex = 21
        Me.optTri2i.TabStop = True
        Me.optTri2i.UseVisualStyleBackColor = True
        '
        'optTri2h
        '
        Me.optTri2h.AutoSize = True
        Me.optTri2h.Checked = True
        Me.optTri2h.Location = New System.Drawing.Point(455, 8)
        Me.optTri2h.Name = "optTri2h"
        Me.optTri2h.Size = New System.Drawing.Size(14, 13)
        Me.optTri2h.TabIndex = 20
        Me.optTri2h.TabStop = True
        Me.optTri2h.UseVisualStyleBackColor = True
        '
        'optTri2g
        '
        Me.optTri2g.AutoSize = True
        Me.optTri2g.Checked = True
        Me.optTri2g.Location = New System.Drawing.Point(409, 8)
        Me.optTri2g.Name = "optTri2g"
        Me.optTri2g.Size = New System.Drawing.Size(14, 13)
        Me.optTri2g.TabIndex = 19
        Me.optTri2g.TabStop = True
        Me.optTri2g.UseVisualStyleBackColor = True
        '
        'optTri2f
        '
        Me.optTri2f.AutoSize = True
        Me.optTri2f.Checked = True
        Me.optTri2f.Location = New System.Drawing.Point(364, 8)
        Me.optTri2f.Name = "optTri2f"
        Me.optTri2f.Size = New System.Drawing.Size(14, 13)
        Me.optTri2f.TabIndex = 18
        Me.optTri2f.TabStop = True
        Me.optTri2f.UseVisualStyleBackColor = True
        '
        'optTri2e
        '
        Me.optTri2e.AutoSize = True
        Me.optTri2e.Checked = True
        Me.optTri2e.Location = New System.Drawing.Point(316, 8)
        Me.optTri2e.Name = "optTri2e"
        Me.optTri2e.Size = New System.Drawing.Size(14, 13)
        Me.optTri2e.TabIndex = 17
        Me.optTri2e.TabStop = True
        Me.optTri2e.UseVisualStyleBackColor = True
        '
        'optTri2d
        '
        Me.optTri2d.AutoSize = True
        Me.optTri2d.Checked = True
        Me.optTri2d.Location = New System.Drawing.Point(270, 8)
        Me.optTri2d.Name = "optTri2d"
        Me.optTri2d.Size = New System.Drawing.Size(14, 13)
        Me.optTri2d.TabIndex = 16
        Me.optTri2d.TabStop = True
        Me.optTri2d.UseVisualStyleBackColor = True
        '
        'optTri2c
        '
        Me.optTri2c.AutoSize = True
        Me.optTri2c.Checked = True
        Me.optTri2c.Location = New System.Drawing.Point(224, 8)
        Me.optTri2c.Name = "optTri2c"
        Me.optTri2c.Size = New System.Drawing.Size(14, 13)
        Me.optTri2c.TabIndex = 15
        Me.optTri2c.TabStop = True
        Me.optTri2c.UseVisualStyleBackColor = True
        '
        'optTri2b
        '
        Me.optTri2b.AutoSize = True
        Me.optTri2b.Checked = True
        Me.optTri2b.Location = New System.Drawing.Point(179, 8)
        Me.optTri2b.Name = "optTri2b"
        Me.optTri2b.Size = New System.Drawing.Size(14, 13)
        Me.optTri2b.TabIndex = 14
        Me.optTri2b.TabStop = True
        Me.optTri2b.UseVisualStyleBackColor = True
        '
        'optTri2a
        '
        Me.optTri2a.AutoSize = True
        Me.optTri2a.Checked = True
        Me.optTri2a.Location = New System.Drawing.Point(33, 8)
        Me.optTri2a.Name = "optTri2a"
        Me.optTri2a.Size = New System.Drawing.Size(14, 13)
        Me.optTri2a.TabIndex = 13
        Me.optTri2a.TabStop = True
        Me.optTri2a.UseVisualStyleBackColor = True
        '
        'lblSorting2
        '
        Me.lblSorting2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSorting2.Location = New System.Drawing.Point(76, 8)
        Me.lblSorting2.Name = "lblSorting2"
        Me.lblSorting2.Size = New System.Drawing.Size(92, 13)
        Me.lblSorting2.TabIndex = 12
        Me.lblSorting2.Text = "<- Třídění ->"
        Me.lblSorting2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BoAnoNeDataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn33, Me.StTypSazDataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn39, Me.Sco0k0DataGridViewTextBoxColumn, Me.Sco0k1DataGridViewTextBoxColumn, Me.Sco0k2DataGridViewTextBoxColumn, Me.Sco0k3DataGridViewTextBoxColumn, Me.Sco1k0DataGridViewTextBoxColumn, Me.Sco1k1DataGridViewTextBoxColumn, Me.Sco1k2DataGridViewTextBoxColumn, Me.Sco1k3DataGridViewTextBoxColumn, Me.Sco2k0DataGridViewTextBoxColumn, Me.Sco2k1DataGridViewTextBoxColumn, Me.Sco2k2DataGridViewTextBoxColumn, Me.Sco2k3DataGridViewTextBoxColumn, Me.Sco3k0DataGridViewTextBoxColumn, Me.Sco3k1DataGridViewTextBoxColumn, Me.Sco3k2DataGridViewTextBoxColumn, Me.Sco3k3DataGridViewTextBoxColumn, Me.ScoOTHDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn43, Me.StDeMeHhMmChanDataGridViewTextBoxColumn2, Me.IdRaWCDataGridViewTextBoxColumn2, Me.IdAutDataGridViewTextBoxColumn2})
        Me.DataGridView2.DataSource = Me._WorSco2BindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(5, 28)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersWidth = 14
        Me.DataGridView2.RowTemplate.Height = 20
        Me.DataGridView2.Size = New System.Drawing.Size(961, 497)
        Me.DataGridView2.TabIndex = 2
        '
        'BoAnoNeDataGridViewCheckBoxColumn2
        '
        Me.BoAnoNeDataGridViewCheckBoxColumn2.DataPropertyName = "boAnoNe"
        Me.BoAnoNeDataGridViewCheckBoxColumn2.HeaderText = "boAnoNe"
        Me.BoAnoNeDataGridViewCheckBoxColumn2.Name = "BoAnoNeDataGridViewCheckBoxColumn2"
        Me.BoAnoNeDataGridViewCheckBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "stSazKan4"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Book"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 80
        '
        'StTypSazDataGridViewTextBoxColumn2
        '
        Me.StTypSazDataGridViewTextBoxColumn2.DataPropertyName = "stTypSaz"
        Me.StTypSazDataGridViewTextBoxColumn2.HeaderText = "Typ"
        Me.StTypSazDataGridViewTextBoxColumn2.Name = "StTypSazDataGridViewTextBoxColumn2"
        Me.StTypSazDataGridViewTextBoxColumn2.Width = 52
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "chFil"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn39.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn39.HeaderText = "="
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Width = 14
        '
        'Sco0k0DataGridViewTextBoxColumn
        '
        Me.Sco0k0DataGridViewTextBoxColumn.DataPropertyName = "Sco0k0"
        Me.Sco0k0DataGridViewTextBoxColumn.HeaderText = "0:0"
        Me.Sco0k0DataGridViewTextBoxColumn.Name = "Sco0k0DataGridViewTextBoxColumn"
        Me.Sco0k0DataGridViewTextBoxColumn.Width = 46
        '
        'Sco0k1DataGridViewTextBoxColumn
        '
        Me.Sco0k1DataGridViewTextBoxColumn.DataPropertyName = "Sco0k1"
        Me.Sco0k1DataGridViewTextBoxColumn.HeaderText = "0:1"
        Me.Sco0k1DataGridViewTextBoxColumn.Name = "Sco0k1DataGridViewTextBoxColumn"
        Me.Sco0k1DataGridViewTextBoxColumn.Width = 46
        '
        'Sco0k2DataGridViewTextBoxColumn
        '
        Me.Sco0k2DataGridViewTextBoxColumn.DataPropertyName = "Sco0k2"
        Me.Sco0k2DataGridViewTextBoxColumn.HeaderText = "0:2"
        Me.Sco0k2DataGridViewTextBoxColumn.Name = "Sco0k2DataGridViewTextBoxColumn"
        Me.Sco0k2DataGridViewTextBoxColumn.Width = 46
        '
        'Sco0k3DataGridViewTextBoxColumn
        '
        Me.Sco0k3DataGridViewTextBoxColumn.DataPropertyName = "Sco0k3"
        Me.Sco0k3DataGridViewTextBoxColumn.HeaderText = "0:3"
        Me.Sco0k3DataGridViewTextBoxColumn.Name = "Sco0k3DataGridViewTextBoxColumn"
        Me.Sco0k3DataGridViewTextBoxColumn.Width = 46
        '
        'Sco1k0DataGridViewTextBoxColumn
        '
        Me.Sco1k0DataGridViewTextBoxColumn.DataPropertyName = "Sco1k0"
        Me.Sco1k0DataGridViewTextBoxColumn.HeaderText = "1:0"
        Me.Sco1k0DataGridViewTextBoxColumn.Name = "Sco1k0DataGridViewTextBoxColumn"
        Me.Sco1k0DataGridViewTextBoxColumn.Width = 46
        '
        'Sco1k1DataGridViewTextBoxColumn
        '
        Me.Sco1k1DataGridViewTextBoxColumn.DataPropertyName = "Sco1k1"
        Me.Sco1k1DataGridViewTextBoxColumn.HeaderText = "1:1"
        Me.Sco1k1DataGridViewTextBoxColumn.Name = "Sco1k1DataGridViewTextBoxColumn"
        Me.Sco1k1DataGridViewTextBoxColumn.Width = 46
        '
        'Sco1k2DataGridViewTextBoxColumn
        '
        Me.Sco1k2DataGridViewTextBoxColumn.DataPropertyName = "Sco1k2"
        Me.Sco1k2DataGridViewTextBoxColumn.HeaderText = "1:2"
        Me.Sco1k2DataGridViewTextBoxColumn.Name = "Sco1k2DataGridViewTextBoxColumn"
        Me.Sco1k2DataGridViewTextBoxColumn.Width = 46
        '
        'Sco1k3DataGridViewTextBoxColumn
        '
        Me.Sco1k3DataGridViewTextBoxColumn.DataPropertyName = "Sco1k3"
        Me.Sco1k3DataGridViewTextBoxColumn.HeaderText = "1:3"
        Me.Sco1k3DataGridViewTextBoxColumn.Name = "Sco1k3DataGridViewTextBoxColumn"
        Me.Sco1k3DataGridViewTextBoxColumn.Width = 46
        '
        'Sco2k0DataGridViewTextBoxColumn
        '
        Me.Sco2k0DataGridViewTextBoxColumn.DataPropertyName = "Sco2k0"
        Me.Sco2k0DataGridViewTextBoxColumn.HeaderText = "2:0"
        Me.Sco2k0DataGridViewTextBoxColumn.Name = "Sco2k0DataGridViewTextBoxColumn"
        Me.Sco2k0DataGridViewTextBoxColumn.Width = 46
        '
        'Sco2k1DataGridViewTextBoxColumn
        '
        Me.Sco2k1DataGridViewTextBoxColumn.DataPropertyName = "Sco2k1"
        Me.Sco2k1DataGridViewTextBoxColumn.HeaderText = "2:1"
        Me.Sco2k1DataGridViewTextBoxColumn.Name = "Sco2k1DataGridViewTextBoxColumn"
        Me.Sco2k1DataGridViewTextBoxColumn.Width = 46
        '
        'Sco2k2DataGridViewTextBoxColumn
        '
        Me.Sco2k2DataGridViewTextBoxColumn.DataPropertyName = "Sco2k2"
        Me.Sco2k2DataGridViewTextBoxColumn.HeaderText = "2:2"
        Me.Sco2k2DataGridViewTextBoxColumn.Name = "Sco2k2DataGridViewTextBoxColumn"
        Me.Sco2k2DataGridViewTextBoxColumn.Width = 46
        '
        'Sco2k3DataGridViewTextBoxColumn
        '
        Me.Sco2k3DataGridViewTextBoxColumn.DataPropertyName = "Sco2k3"
        Me.Sco2k3DataGridViewTextBoxColumn.HeaderText = "2:3"
        Me.Sco2k3DataGridViewTextBoxColumn.Name = "Sco2k3DataGridViewTextBoxColumn"
        Me.Sco2k3DataGridViewTextBoxColumn.Width = 46
        '
        'Sco3k0DataGridViewTextBoxColumn
        '
        Me.Sco3k0DataGridViewTextBoxColumn.DataPropertyName = "Sco3k0"
        Me.Sco3k0DataGridViewTextBoxColumn.HeaderText = "3:0"
        Me.Sco3k0DataGridViewTextBoxColumn.Name = "Sco3k0DataGridViewTextBoxColumn"
        Me.Sco3k0DataGridViewTextBoxColumn.Width = 46
        '
        'Sco3k1DataGridViewTextBoxColumn
        '
        Me.Sco3k1DataGridViewTextBoxColumn.DataPropertyName = "Sco3k1"
        Me.Sco3k1DataGridViewTextBoxColumn.HeaderText = "3:1"
        Me.Sco3k1DataGridViewTextBoxColumn.Name = "Sco3k1DataGridViewTextBoxColumn"
        Me.Sco3k1DataGridViewTextBoxColumn.Width = 46
        '
        'Sco3k2DataGridViewTextBoxColumn
        '
        Me.Sco3k2DataGridViewTextBoxColumn.DataPropertyName = "Sco3k2"
        Me.Sco3k2DataGridViewTextBoxColumn.HeaderText = "3:2"
        Me.Sco3k2DataGridViewTextBoxColumn.Name = "Sco3k2DataGridViewTextBoxColumn"
        Me.Sco3k2DataGridViewTextBoxColumn.Width = 46
        '
        'Sco3k3DataGridViewTextBoxColumn
        '
        Me.Sco3k3DataGridViewTextBoxColumn.DataPropertyName = "Sco3k3"
        Me.Sco3k3DataGridViewTextBoxColumn.HeaderText = "3:3"
        Me.Sco3k3DataGridViewTextBoxColumn.Name = "Sco3k3DataGridViewTextBoxColumn"
        Me.Sco3k3DataGridViewTextBoxColumn.Width = 46
        '
        'ScoOTHDataGridViewTextBoxColumn
        '
        Me.ScoOTHDataGridViewTextBoxColumn.DataPropertyName = "ScoOTH"
        Me.ScoOTHDataGridViewTextBoxColumn.HeaderText = "Jiný"
        Me.ScoOTHDataGridViewTextBoxColumn.Name = "ScoOTHDataGridViewTextBoxColumn"
        Me.ScoOTHDataGridViewTextBoxColumn.Width = 46
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "chFil"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn43.HeaderText = "="
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Visible = False
        Me.DataGridViewTextBoxColumn43.Width = 14
        '
        'StDeMeHhMmChanDataGridViewTextBoxColumn2
        '
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn2.DataPropertyName = "stDe_Me_Hh_MmChan"
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn2.HeaderText = "stDe_Me_Hh_MmChan"
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn2.Name = "StDeMeHhMmChanDataGridViewTextBoxColumn2"
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn2.Visible = False
        '
        'IdRaWCDataGridViewTextBoxColumn2
        '
        Me.IdRaWCDataGridViewTextBoxColumn2.DataPropertyName = "idRaWC"
        Me.IdRaWCDataGridViewTextBoxColumn2.HeaderText = "idRaWC"
        Me.IdRaWCDataGridViewTextBoxColumn2.Name = "IdRaWCDataGridViewTextBoxColumn2"
        Me.IdRaWCDataGridViewTextBoxColumn2.Visible = False
        '
        'IdAutDataGridViewTextBoxColumn2
        '
        Me.IdAutDataGridViewTextBoxColumn2.DataPropertyName = "idAut"
        Me.IdAutDataGridViewTextBoxColumn2.HeaderText = "idAut"
        Me.IdAutDataGridViewTextBoxColumn2.Name = "IdAutDataGridViewTextBoxColumn2"
        Me.IdAutDataGridViewTextBoxColumn2.Visible = False
        '
        '_WorSco2BindingSource
        '
        Me._WorSco2BindingSource.DataMember = "_WorSco2"
        Me._WorSco2BindingSource.DataSource = Me.ZalteVikSQLiDataSet
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.optTri3g)
        Me.TabPage4.Controls.Add(Me.lblSorting3)
        Me.TabPage4.Controls.Add(Me.optTri3f)
        Me.TabPage4.Controls.Add(Me.optTri3e)
        Me.TabPage4.Controls.Add(Me.optTri3d)
        Me.TabPage4.Controls.Add(Me.optTri3c)
        Me.TabPage4.Controls.Add(Me.optTri3b)
        Me.TabPage4.Controls.Add(Me.optTri3a)
        Me.TabPage4.Controls.Add(Me.DataGridView3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(971, 529)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "         Kurzy ""Počty gólů""         "
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'optTri3g
        '
        Me.optTri3g.AutoSize = True
        Me.optTri3g.Location = New System.Drawing.Point(756, 8)
        Me.optTri3g.Name = "optTri3g"
        Me.optTri3g.Size = New System.Drawing.Size(14, 13)
        Me.optTri3g.TabIndex = 25
        Me.optTri3g.UseVisualStyleBackColor = True
        '
        'lblSorting3
        '
        Me.lblSorting3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSorting3.Location = New System.Drawing.Point(94, 7)
        Me.lblSorting3.Name = "lblSorting3"
        Me.lblSorting3.Size = New System.Drawing.Size(113, 13)
        Me.lblSorting3.TabIndex = 24
        Me.lblSorting3.Text = "<- Třídění ->"
        Me.lblSorting3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optTri3f
        '
        Me.optTri3f.AutoSize = True
        Me.optTri3f.Location = New System.Drawing.Point(666, 8)
        Me.optTri3f.Name = "optTri3f"
        Me.optTri3f.Size = New System.Drawing.Size(14, 13)
        Me.optTri3f.TabIndex = 19
        Me.optTri3f.UseVisualStyleBackColor = True
        '
        'optTri3e
        '
        Me.optTri3e.AutoSize = True
        Me.optTri3e.Location = New System.Drawing.Point(576, 8)
        Me.optTri3e.Name = "optTri3e"
        Me.optTri3e.Size = New System.Drawing.Size(14, 13)
        Me.optTri3e.TabIndex = 18
        Me.optTri3e.UseVisualStyleBackColor = True
        '
        'optTri3d
        '
        Me.optTri3d.AutoSize = True
        Me.optTri3d.Location = New System.Drawing.Point(461, 8)
        Me.optTri3d.Name = "optTri3d"
        Me.optTri3d.Size = New System.Drawing.Size(14, 13)
        Me.optTri3d.TabIndex = 17
        Me.optTri3d.UseVisualStyleBackColor = True
        '
        'optTri3c
        '
        Me.optTri3c.AutoSize = True
        Me.optTri3c.Location = New System.Drawing.Point(332, 8)
        Me.optTri3c.Name = "optTri3c"
        Me.optTri3c.Size = New System.Drawing.Size(14, 13)
        Me.optTri3c.TabIndex = 16
        Me.optTri3c.UseVisualStyleBackColor = True
        '
        'optTri3b
        '
        Me.optTri3b.AutoSize = True
        Me.optTri3b.Location = New System.Drawing.Point(229, 8)
        Me.optTri3b.Name = "optTri3b"
        Me.optTri3b.Size = New System.Drawing.Size(14, 13)
        Me.optTri3b.TabIndex = 15
        Me.optTri3b.UseVisualStyleBackColor = True
        '
        'optTri3a
        '
        Me.optTri3a.AutoSize = True
        Me.optTri3a.Checked = True
        Me.optTri3a.Location = New System.Drawing.Point(61, 8)
        Me.optTri3a.Name = "optTri3a"
        Me.optTri3a.Size = New System.Drawing.Size(14, 13)
        Me.optTri3a.TabIndex = 14
        Me.optTri3a.TabStop = True
        Me.optTri3a.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.StTypSazDataGridViewTextBoxColumn3, Me.StNumGoaDataGridViewTextBoxColumn, Me.Column1, Me.GoaLtNDataGridViewTextBoxColumn, Me.stBack_YN, Me.GoaGtNDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn18, Me.GoaLtNDataGridViewTextBoxColumn1, Me.GoaEqNDataGridViewTextBoxColumn, Me.GoaGtNDataGridViewTextBoxColumn1, Me.ChFilDataGridViewTextBoxColumn, Me.StDeMeHhMmChanDataGridViewTextBoxColumn3, Me.IdAutDataGridViewTextBoxColumn3, Me.IdRaWCDataGridViewTextBoxColumn3, Me.BoAnoNeDataGridViewCheckBoxColumn3})
        Me.DataGridView3.DataSource = Me._WorGoa3BindingSource
        Me.DataGridView3.Location = New System.Drawing.Point(6, 27)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowHeadersWidth = 25
        Me.DataGridView3.RowTemplate.Height = 20
        Me.DataGridView3.Size = New System.Drawing.Size(959, 494)
        Me.DataGridView3.TabIndex = 3
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "stSazKan4"
        Me.DataGridViewTextBoxColumn19.HeaderText = "stSazKan4"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'StTypSazDataGridViewTextBoxColumn3
        '
        Me.StTypSazDataGridViewTextBoxColumn3.DataPropertyName = "stTypSaz"
        Me.StTypSazDataGridViewTextBoxColumn3.HeaderText = "stTypSaz"
        Me.StTypSazDataGridViewTextBoxColumn3.Name = "StTypSazDataGridViewTextBoxColumn3"
        Me.StTypSazDataGridViewTextBoxColumn3.Width = 70
        '
        'StNumGoaDataGridViewTextBoxColumn
        '
        Me.StNumGoaDataGridViewTextBoxColumn.DataPropertyName = "stNumGoa"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.StNumGoaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.StNumGoaDataGridViewTextBoxColumn.HeaderText = "stNumGoa"
        Me.StNumGoaDataGridViewTextBoxColumn.Name = "StNumGoaDataGridViewTextBoxColumn"
        Me.StNumGoaDataGridViewTextBoxColumn.Width = 80
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "chFil"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column1.HeaderText = "="
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 30
        '
        'GoaLtNDataGridViewTextBoxColumn
        '
        Me.GoaLtNDataGridViewTextBoxColumn.DataPropertyName = "GoaLt_N"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.GoaLtNDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.GoaLtNDataGridViewTextBoxColumn.HeaderText = "< _N.nn"
        Me.GoaLtNDataGridViewTextBoxColumn.Name = "GoaLtNDataGridViewTextBoxColumn"
        Me.GoaLtNDataGridViewTextBoxColumn.Width = 90
        '
        'stBack_YN
        '
        Me.stBack_YN.DataPropertyName = "stBack_YN"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.stBack_YN.DefaultCellStyle = DataGridViewCellStyle10
        Me.stBack_YN.HeaderText = "Zpět"
        Me.stBack_YN.Name = "stBack_YN"
        Me.stBack_YN.Width = 40
        '
        'GoaGtNDataGridViewTextBoxColumn
        '
        Me.GoaGtNDataGridViewTextBoxColumn.DataPropertyName = "GoaGt_N"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.GoaGtNDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.GoaGtNDataGridViewTextBoxColumn.HeaderText = "> _N.nn"
        Me.GoaGtNDataGridViewTextBoxColumn.Name = "GoaGtNDataGridViewTextBoxColumn"
        Me.GoaGtNDataGridViewTextBoxColumn.Width = 90
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "chFil"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn18.HeaderText = "="
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 30
        '
        'GoaLtNDataGridViewTextBoxColumn1
        '
        Me.GoaLtNDataGridViewTextBoxColumn1.DataPropertyName = "GoaLtN"
        Me.GoaLtNDataGridViewTextBoxColumn1.HeaderText = "< N.00"
        Me.GoaLtNDataGridViewTextBoxColumn1.Name = "GoaLtNDataGridViewTextBoxColumn1"
        Me.GoaLtNDataGridViewTextBoxColumn1.Width = 90
        '
        'GoaEqNDataGridViewTextBoxColumn
        '
        Me.GoaEqNDataGridViewTextBoxColumn.DataPropertyName = "GoaEqN"
        Me.GoaEqNDataGridViewTextBoxColumn.HeaderText = "= N.00"
        Me.GoaEqNDataGridViewTextBoxColumn.Name = "GoaEqNDataGridViewTextBoxColumn"
        Me.GoaEqNDataGridViewTextBoxColumn.Width = 90
        '
        'GoaGtNDataGridViewTextBoxColumn1
        '
        Me.GoaGtNDataGridViewTextBoxColumn1.DataPropertyName = "GoaGtN"
        Me.GoaGtNDataGridViewTextBoxColumn1.HeaderText = "> N.00"
        Me.GoaGtNDataGridViewTextBoxColumn1.Name = "GoaGtNDataGridViewTextBoxColumn1"
        Me.GoaGtNDataGridViewTextBoxColumn1.Width = 90
        '
        'ChFilDataGridViewTextBoxColumn
        '
        Me.ChFilDataGridViewTextBoxColumn.DataPropertyName = "chFil"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ChFilDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.ChFilDataGridViewTextBoxColumn.HeaderText = "="
        Me.ChFilDataGridViewTextBoxColumn.Name = "ChFilDataGridViewTextBoxColumn"
        Me.ChFilDataGridViewTextBoxColumn.Width = 30
        '
        'StDeMeHhMmChanDataGridViewTextBoxColumn3
        '
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn3.DataPropertyName = "stDe_Me_Hh_MmChan"
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn3.HeaderText = "stDe_Me_Hh_MmChan"
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn3.Name = "StDeMeHhMmChanDataGridViewTextBoxColumn3"
        Me.StDeMeHhMmChanDataGridViewTextBoxColumn3.Visible = False
        '
        'IdAutDataGridViewTextBoxColumn3
        '
        Me.IdAutDataGridViewTextBoxColumn3.DataPropertyName = "idAut"
        Me.IdAutDataGridViewTextBoxColumn3.HeaderText = "idAut"
        Me.IdAutDataGridViewTextBoxColumn3.Name = "IdAutDataGridViewTextBoxColumn3"
        Me.IdAutDataGridViewTextBoxColumn3.Visible = False
        '
        'IdRaWCDataGridViewTextBoxColumn3
        '
        Me.IdRaWCDataGridViewTextBoxColumn3.DataPropertyName = "idRaWC"
        Me.IdRaWCDataGridViewTextBoxColumn3.HeaderText = "idRaWC"
        Me.IdRaWCDataGridViewTextBoxColumn3.Name = "IdRaWCDataGridViewTextBoxColumn3"
        Me.IdRaWCDataGridViewTextBoxColumn3.Visible = False
        '
        'BoAnoNeDataGridViewCheckBoxColumn3
        '
        Me.BoAnoNeDataGridViewCheckBoxColumn3.DataPropertyName = "boAnoNe"
        Me.BoAnoNeDataGridViewCheckBoxColumn3.HeaderText = "boAnoNe"
        Me.BoAnoNeDataGridViewCheckBoxColumn3.Name = "BoAnoNeDataGridViewCheckBoxColumn3"
        Me.BoAnoNeDataGridViewCheckBoxColumn3.Visible = False
        Me.BoAnoNeDataGridViewCheckBoxColumn3.Width = 60
        '
        '_WorGoa3BindingSource
        '
        Me._WorGoa3BindingSource.DataMember = "_WorGoa3"
        Me._WorGoa3BindingSource.DataSource = Me.ZalteVikSQLiDataSet
        '
        'butRefresh
        '
        Me.butRefresh.Location = New System.Drawing.Point(906, 3)
        Me.butRefresh.Name = "butRefresh"
        Me.butRefresh.Size = New System.Drawing.Size(63, 21)
        Me.butRefresh.TabIndex = 3
        Me.butRefresh.Text = "Refresh"
        Me.butRefresh.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(53, 7)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton1.TabIndex = 2
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "boAnoNe"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "boAnoNe"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "stSazKan4"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Book"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "stTypSaz"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Typ"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "chFil"
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn3.HeaderText = "="
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 20
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Kon1"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn4.HeaderText = "tip1"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 89
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Kon0"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn5.HeaderText = "tip0"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 89
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Kon2"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn6.HeaderText = "tip2"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 89
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "chFil"
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn7.HeaderText = "="
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 20
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Kon10"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn8.HeaderText = "tip10"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 89
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Kon02"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn9.HeaderText = "tip02"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 89
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Kon12"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn10.HeaderText = "tip12"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 89
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "chFil"
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn11.HeaderText = "="
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 20
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "KonP1"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn12.HeaderText = "KonP1"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 89
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "KonP2"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn13.HeaderText = "KonP2"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 89
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "stDe_Me_Hh_MmChan"
        Me.DataGridViewTextBoxColumn14.HeaderText = "stDe_Me_Hh_MmChan"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "idRaWC"
        Me.DataGridViewTextBoxColumn15.HeaderText = "idRaWC"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "idAut"
        Me.DataGridViewTextBoxColumn16.HeaderText = "idAut"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'labLeague
        '
        Me.labLeague.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labLeague.Location = New System.Drawing.Point(269, 28)
        Me.labLeague.Name = "labLeague"
        Me.labLeague.Size = New System.Drawing.Size(90, 21)
        Me.labLeague.TabIndex = 14
        Me.labLeague.Text = "Soutěž :"
        Me.labLeague.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labDatCas
        '
        Me.labDatCas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labDatCas.Location = New System.Drawing.Point(26, 28)
        Me.labDatCas.Name = "labDatCas"
        Me.labDatCas.Size = New System.Drawing.Size(72, 21)
        Me.labDatCas.TabIndex = 13
        Me.labDatCas.Text = "Datum, čas :"
        Me.labDatCas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labMatch
        '
        Me.labMatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labMatch.Location = New System.Drawing.Point(26, 4)
        Me.labMatch.Name = "labMatch"
        Me.labMatch.Size = New System.Drawing.Size(72, 21)
        Me.labMatch.TabIndex = 12
        Me.labMatch.Text = "Zápas :"
        Me.labMatch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDatCas
        '
        Me.txtDatCas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDatCas.Location = New System.Drawing.Point(100, 26)
        Me.txtDatCas.Name = "txtDatCas"
        Me.txtDatCas.Size = New System.Drawing.Size(163, 21)
        Me.txtDatCas.TabIndex = 11
        '
        'txtLeague
        '
        Me.txtLeague.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtLeague.Location = New System.Drawing.Point(360, 26)
        Me.txtLeague.Name = "txtLeague"
        Me.txtLeague.Size = New System.Drawing.Size(338, 21)
        Me.txtLeague.TabIndex = 10
        '
        'txtMatch
        '
        Me.txtMatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMatch.Location = New System.Drawing.Point(98, 2)
        Me.txtMatch.Name = "txtMatch"
        Me.txtMatch.Size = New System.Drawing.Size(296, 21)
        Me.txtMatch.TabIndex = 9
        '
        'lblIdAutListMatch
        '
        Me.lblIdAutListMatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIdAutListMatch.Location = New System.Drawing.Point(400, 4)
        Me.lblIdAutListMatch.Name = "lblIdAutListMatch"
        Me.lblIdAutListMatch.Size = New System.Drawing.Size(96, 21)
        Me.lblIdAutListMatch.TabIndex = 15
        Me.lblIdAutListMatch.Text = "#"
        Me.lblIdAutListMatch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBoxAKT_ALL
        '
        Me.GroupBoxAKT_ALL.Controls.Add(Me.rabSaKaALL)
        Me.GroupBoxAKT_ALL.Controls.Add(Me.rabSaKaJenAkt)
        Me.GroupBoxAKT_ALL.Location = New System.Drawing.Point(721, 29)
        Me.GroupBoxAKT_ALL.Name = "GroupBoxAKT_ALL"
        Me.GroupBoxAKT_ALL.Size = New System.Drawing.Size(249, 39)
        Me.GroupBoxAKT_ALL.TabIndex = 16
        Me.GroupBoxAKT_ALL.TabStop = False
        Me.GroupBoxAKT_ALL.Text = "  Výběr kurzů pro sázkové kanceláře  "
        '
        'rabSaKaALL
        '
        Me.rabSaKaALL.Location = New System.Drawing.Point(141, 15)
        Me.rabSaKaALL.Name = "rabSaKaALL"
        Me.rabSaKaALL.Size = New System.Drawing.Size(84, 22)
        Me.rabSaKaALL.TabIndex = 1
        Me.rabSaKaALL.Text = "VŠECHNY"
        Me.rabSaKaALL.UseVisualStyleBackColor = True
        '
        'rabSaKaJenAkt
        '
        Me.rabSaKaJenAkt.Checked = True
        Me.rabSaKaJenAkt.Location = New System.Drawing.Point(15, 15)
        Me.rabSaKaJenAkt.Name = "rabSaKaJenAkt"
        Me.rabSaKaJenAkt.Size = New System.Drawing.Size(103, 22)
        Me.rabSaKaJenAkt.TabIndex = 0
        Me.rabSaKaJenAkt.TabStop = True
        Me.rabSaKaJenAkt.Text = "JenAKTIVNÍ"
        Me.rabSaKaJenAkt.UseVisualStyleBackColor = True
        '
        '_WorKon0TableAdapter
        '
        Me._WorKon0TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager._VerTableAdapter = Nothing
        Me.TableAdapterManager._WorGoa3TableAdapter = Nothing
        Me.TableAdapterManager._WorHan1TableAdapter = Me._WorHan1TableAdapter
        Me.TableAdapterManager._WorKon0TableAdapter = Me._WorKon0TableAdapter
        Me.TableAdapterManager._WorSco2TableAdapter = Me._WorSco2TableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BetCombinTableAdapter = Nothing
        Me.TableAdapterManager.BookExchOtherTableAdapter = Nothing
        Me.TableAdapterManager.BookTableAdapter = Nothing
        Me.TableAdapterManager.CurrTableAdapter = Nothing
        Me.TableAdapterManager.ExchTableAdapter = Nothing
        Me.TableAdapterManager.KombTypSazTableAdapter = Nothing
        Me.TableAdapterManager.ListMatchTableAdapter = Nothing
        Me.TableAdapterManager.ListOddsTableAdapter = Nothing
        Me.TableAdapterManager.OddsExchTableAdapter = Nothing
        Me.TableAdapterManager.SureBetsBTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Global.ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        '_WorHan1TableAdapter
        '
        Me._WorHan1TableAdapter.ClearBeforeFill = True
        '
        '_WorSco2TableAdapter
        '
        Me._WorSco2TableAdapter.ClearBeforeFill = True
        '
        '_WorGoa3TableAdapter
        '
        Me._WorGoa3TableAdapter.ClearBeforeFill = True
        '
        'labCekejteProsim
        '
        Me.labCekejteProsim.ForeColor = System.Drawing.Color.Red
        Me.labCekejteProsim.Location = New System.Drawing.Point(574, 7)
        Me.labCekejteProsim.Name = "labCekejteProsim"
        Me.labCekejteProsim.Size = New System.Drawing.Size(124, 15)
        Me.labCekejteProsim.TabIndex = 17
        Me.labCekejteProsim.Text = "Čekejte prosím"
        Me.labCekejteProsim.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmMDIoddsZobZal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(986, 615)
        Me.Controls.Add(Me.labCekejteProsim)
        Me.Controls.Add(Me.GroupBoxAKT_ALL)
        Me.Controls.Add(Me.lblIdAutListMatch)
        Me.Controls.Add(Me.labDatCas)
        Me.Controls.Add(Me.labMatch)
        Me.Controls.Add(Me.txtDatCas)
        Me.Controls.Add(Me.txtLeague)
        Me.Controls.Add(Me.txtMatch)
        Me.Controls.Add(Me.butRefresh)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.labLeague)
        Me.Name = "frmMDIoddsZobZal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmMDIoddsZobZal"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DataGridView0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._WorKon0BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZalteVikSQLiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._WorHan1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._WorSco2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._WorGoa3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxAKT_ALL.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
