<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIvyhSazky1Book
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBoxVYBER = New System.Windows.Forms.GroupBox()
        Me.butStop = New System.Windows.Forms.Button()
        Me.rabALL = New System.Windows.Forms.RadioButton()
        Me.rabJen3WAY = New System.Windows.Forms.RadioButton()
        Me.rabJen2WAY = New System.Windows.Forms.RadioButton()
        Me.labCekejteProsim = New System.Windows.Forms.Label()
        Me.butVypocet = New System.Windows.Forms.Button()
        Me.txtKurzMAX = New System.Windows.Forms.TextBox()
        Me.txtKurzMIN = New System.Windows.Forms.TextBox()
        Me.labVet = New System.Windows.Forms.Label()
        Me.labAND = New System.Windows.Forms.Label()
        Me.labKurz = New System.Windows.Forms.Label()
        Me.chkSkupKurGol = New System.Windows.Forms.CheckBox()
        Me.chkSkupKurKon = New System.Windows.Forms.CheckBox()
        Me.chkSkupKurSco = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.labSeznVybrBook = New System.Windows.Forms.Label()
        Me.butBookNul = New System.Windows.Forms.Button()
        Me.butBookDel = New System.Windows.Forms.Button()
        Me.butBookPlus = New System.Windows.Forms.Button()
        Me.cmb1BOOK = New System.Windows.Forms.ComboBox()
        Me.numDownZapasyOd1minUpDo = New System.Windows.Forms.NumericUpDown()
        Me.numDownZapasyOd15minUpDo = New System.Windows.Forms.NumericUpDown()
        Me.txtDownZapasyOdHH = New System.Windows.Forms.TextBox()
        Me.lblCasDvoj = New System.Windows.Forms.Label()
        Me.txtDownZapasyOdMM = New System.Windows.Forms.TextBox()
        Me.cmbPristiZapasy = New System.Windows.Forms.ComboBox()
        Me.cmbPopisSouteze = New System.Windows.Forms.ComboBox()
        Me.labPristiZapasy = New System.Windows.Forms.Label()
        Me.labPopisSouteze = New System.Windows.Forms.Label()
        Me.lblDownZapasyOD = New System.Windows.Forms.Label()
        Me.lab1Book = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ValuBets1BookBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZalteVikSQLiDataSet = New ZalteVik.ZalteVikSQLiDataSet()
        Me.rabSortLeague_ProcNetWin = New System.Windows.Forms.RadioButton()
        Me.rabSortMatch_ProcNetWin = New System.Windows.Forms.RadioButton()
        Me.rabSortDatTim = New System.Windows.Forms.RadioButton()
        Me.rabSortTypKur = New System.Windows.Forms.RadioButton()
        Me.rabSortNWay = New System.Windows.Forms.RadioButton()
        Me.rabSortKurz = New System.Windows.Forms.RadioButton()
        Me.rabSortNetWin = New System.Windows.Forms.RadioButton()
        Me.rabSortBook = New System.Windows.Forms.RadioButton()
        Me.ValuBets1BookTableAdapter = New ZalteVik.ZalteVikSQLiDataSetTableAdapters.ValuBets1BookTableAdapter()
        Me.TableAdapterManager = New ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager()
        Me.rabSortMatch_Typ = New System.Windows.Forms.RadioButton()
        Me.rabSortMatch_Kurz = New System.Windows.Forms.RadioButton()
        Me.rabSortLeague_Typ = New System.Windows.Forms.RadioButton()
        Me.rabSortLeague_Kurz = New System.Windows.Forms.RadioButton()
        Me.StLeague50DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StMatch50DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DaDateTimeMatchUserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stTypKurTex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StTypKurTexDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stBookVyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StKurzZobrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SgProcNetWinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdAutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdAutListMatchDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StEventIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DaDateTimeMatchGMTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShTypKurNumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SgKurzBookDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBoxVYBER.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.numDownZapasyOd1minUpDo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDownZapasyOd15minUpDo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValuBets1BookBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZalteVikSQLiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        '
        'GroupBoxVYBER
        '
        Me.GroupBoxVYBER.Controls.Add(Me.butStop)
        Me.GroupBoxVYBER.Controls.Add(Me.rabALL)
        Me.GroupBoxVYBER.Controls.Add(Me.rabJen3WAY)
        Me.GroupBoxVYBER.Controls.Add(Me.rabJen2WAY)
        Me.GroupBoxVYBER.Controls.Add(Me.labCekejteProsim)
        Me.GroupBoxVYBER.Controls.Add(Me.butVypocet)
        Me.GroupBoxVYBER.Controls.Add(Me.txtKurzMAX)
        Me.GroupBoxVYBER.Controls.Add(Me.txtKurzMIN)
        Me.GroupBoxVYBER.Controls.Add(Me.labVet)
        Me.GroupBoxVYBER.Controls.Add(Me.labAND)
        Me.GroupBoxVYBER.Controls.Add(Me.labKurz)
        Me.GroupBoxVYBER.Controls.Add(Me.chkSkupKurGol)
        Me.GroupBoxVYBER.Controls.Add(Me.chkSkupKurKon)
        Me.GroupBoxVYBER.Controls.Add(Me.chkSkupKurSco)
        Me.GroupBoxVYBER.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxVYBER.Location = New System.Drawing.Point(9, 108)
        Me.GroupBoxVYBER.Name = "GroupBoxVYBER"
        Me.GroupBoxVYBER.Size = New System.Drawing.Size(773, 84)
        Me.GroupBoxVYBER.TabIndex = 60
        Me.GroupBoxVYBER.TabStop = False
        Me.GroupBoxVYBER.Text = " Výběr kurzů : "
        '
        'butStop
        '
        Me.butStop.Location = New System.Drawing.Point(709, 17)
        Me.butStop.Name = "butStop"
        Me.butStop.Size = New System.Drawing.Size(55, 27)
        Me.butStop.TabIndex = 959
        Me.butStop.Text = "Stop"
        Me.butStop.UseVisualStyleBackColor = True
        '
        'rabALL
        '
        Me.rabALL.AutoSize = True
        Me.rabALL.Checked = True
        Me.rabALL.Location = New System.Drawing.Point(180, 60)
        Me.rabALL.Name = "rabALL"
        Me.rabALL.Size = New System.Drawing.Size(105, 19)
        Me.rabALL.TabIndex = 958
        Me.rabALL.TabStop = True
        Me.rabALL.Text = "2WAY , 3+WAY"
        Me.rabALL.UseVisualStyleBackColor = True
        '
        'rabJen3WAY
        '
        Me.rabJen3WAY.AutoSize = True
        Me.rabJen3WAY.Location = New System.Drawing.Point(180, 39)
        Me.rabJen3WAY.Name = "rabJen3WAY"
        Me.rabJen3WAY.Size = New System.Drawing.Size(165, 19)
        Me.rabJen3WAY.TabIndex = 957
        Me.rabJen3WAY.Text = "jen 3+ WAY (>=trojcestné)"
        Me.rabJen3WAY.UseVisualStyleBackColor = True
        '
        'rabJen2WAY
        '
        Me.rabJen2WAY.AutoSize = True
        Me.rabJen2WAY.Location = New System.Drawing.Point(180, 18)
        Me.rabJen2WAY.Name = "rabJen2WAY"
        Me.rabJen2WAY.Size = New System.Drawing.Size(149, 19)
        Me.rabJen2WAY.TabIndex = 956
        Me.rabJen2WAY.Text = "jen 2 WAY (dvojcestné)"
        Me.rabJen2WAY.UseVisualStyleBackColor = True
        '
        'labCekejteProsim
        '
        Me.labCekejteProsim.ForeColor = System.Drawing.Color.Red
        Me.labCekejteProsim.Location = New System.Drawing.Point(527, 53)
        Me.labCekejteProsim.Name = "labCekejteProsim"
        Me.labCekejteProsim.Size = New System.Drawing.Size(139, 23)
        Me.labCekejteProsim.TabIndex = 955
        Me.labCekejteProsim.Text = "Čekejte"
        Me.labCekejteProsim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'butVypocet
        '
        Me.butVypocet.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butVypocet.Location = New System.Drawing.Point(672, 47)
        Me.butVypocet.Name = "butVypocet"
        Me.butVypocet.Size = New System.Drawing.Size(93, 30)
        Me.butVypocet.TabIndex = 954
        Me.butVypocet.Text = "Výpočet"
        Me.butVypocet.UseVisualStyleBackColor = True
        '
        'txtKurzMAX
        '
        Me.txtKurzMAX.Location = New System.Drawing.Point(518, 19)
        Me.txtKurzMAX.Name = "txtKurzMAX"
        Me.txtKurzMAX.Size = New System.Drawing.Size(29, 21)
        Me.txtKurzMAX.TabIndex = 949
        '
        'txtKurzMIN
        '
        Me.txtKurzMIN.Location = New System.Drawing.Point(426, 19)
        Me.txtKurzMIN.Name = "txtKurzMIN"
        Me.txtKurzMIN.Size = New System.Drawing.Size(29, 21)
        Me.txtKurzMIN.TabIndex = 948
        '
        'labVet
        '
        Me.labVet.Location = New System.Drawing.Point(404, 21)
        Me.labVet.Name = "labVet"
        Me.labVet.Size = New System.Drawing.Size(24, 15)
        Me.labVet.TabIndex = 951
        Me.labVet.Text = " >="
        Me.labVet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labAND
        '
        Me.labAND.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labAND.Location = New System.Drawing.Point(461, 21)
        Me.labAND.Name = "labAND"
        Me.labAND.Size = New System.Drawing.Size(54, 15)
        Me.labAND.TabIndex = 950
        Me.labAND.Text = "AND <="
        Me.labAND.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labKurz
        '
        Me.labKurz.Location = New System.Drawing.Point(364, 21)
        Me.labKurz.Name = "labKurz"
        Me.labKurz.Size = New System.Drawing.Size(42, 15)
        Me.labKurz.TabIndex = 952
        Me.labKurz.Text = "Kurz :"
        Me.labKurz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkSkupKurGol
        '
        Me.chkSkupKurGol.Location = New System.Drawing.Point(10, 60)
        Me.chkSkupKurGol.Name = "chkSkupKurGol"
        Me.chkSkupKurGol.Size = New System.Drawing.Size(181, 22)
        Me.chkSkupKurGol.TabIndex = 4
        Me.chkSkupKurGol.Text = "Počet gólů"
        Me.chkSkupKurGol.UseVisualStyleBackColor = True
        '
        'chkSkupKurKon
        '
        Me.chkSkupKurKon.Checked = True
        Me.chkSkupKurKon.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSkupKurKon.Location = New System.Drawing.Point(10, 18)
        Me.chkSkupKurKon.Name = "chkSkupKurKon"
        Me.chkSkupKurKon.Size = New System.Drawing.Size(181, 22)
        Me.chkSkupKurKon.TabIndex = 3
        Me.chkSkupKurKon.Text = "Konečné výsledky"
        Me.chkSkupKurKon.UseVisualStyleBackColor = True
        '
        'chkSkupKurSco
        '
        Me.chkSkupKurSco.Checked = True
        Me.chkSkupKurSco.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSkupKurSco.Location = New System.Drawing.Point(10, 39)
        Me.chkSkupKurSco.Name = "chkSkupKurSco"
        Me.chkSkupKurSco.Size = New System.Drawing.Size(181, 22)
        Me.chkSkupKurSco.TabIndex = 2
        Me.chkSkupKurSco.Text = "Přesné výsledky"
        Me.chkSkupKurSco.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(6, 104)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(780, 92)
        Me.Panel1.TabIndex = 61
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.labSeznVybrBook)
        Me.GroupBox1.Controls.Add(Me.butBookNul)
        Me.GroupBox1.Controls.Add(Me.butBookDel)
        Me.GroupBox1.Controls.Add(Me.butBookPlus)
        Me.GroupBox1.Controls.Add(Me.cmb1BOOK)
        Me.GroupBox1.Controls.Add(Me.numDownZapasyOd1minUpDo)
        Me.GroupBox1.Controls.Add(Me.numDownZapasyOd15minUpDo)
        Me.GroupBox1.Controls.Add(Me.txtDownZapasyOdHH)
        Me.GroupBox1.Controls.Add(Me.lblCasDvoj)
        Me.GroupBox1.Controls.Add(Me.txtDownZapasyOdMM)
        Me.GroupBox1.Controls.Add(Me.cmbPristiZapasy)
        Me.GroupBox1.Controls.Add(Me.cmbPopisSouteze)
        Me.GroupBox1.Controls.Add(Me.labPristiZapasy)
        Me.GroupBox1.Controls.Add(Me.labPopisSouteze)
        Me.GroupBox1.Controls.Add(Me.lblDownZapasyOD)
        Me.GroupBox1.Controls.Add(Me.lab1Book)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(9, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(773, 85)
        Me.GroupBox1.TabIndex = 62
        Me.GroupBox1.TabStop = False
        '
        'labSeznVybrBook
        '
        Me.labSeznVybrBook.Location = New System.Drawing.Point(429, 66)
        Me.labSeznVybrBook.Name = "labSeznVybrBook"
        Me.labSeznVybrBook.Size = New System.Drawing.Size(340, 16)
        Me.labSeznVybrBook.TabIndex = 944
        Me.labSeznVybrBook.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'butBookNul
        '
        Me.butBookNul.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butBookNul.Location = New System.Drawing.Point(409, 61)
        Me.butBookNul.Name = "butBookNul"
        Me.butBookNul.Size = New System.Drawing.Size(18, 22)
        Me.butBookNul.TabIndex = 943
        Me.butBookNul.Text = "0"
        Me.butBookNul.UseVisualStyleBackColor = True
        '
        'butBookDel
        '
        Me.butBookDel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butBookDel.Location = New System.Drawing.Point(388, 61)
        Me.butBookDel.Name = "butBookDel"
        Me.butBookDel.Size = New System.Drawing.Size(18, 22)
        Me.butBookDel.TabIndex = 942
        Me.butBookDel.Text = "-"
        Me.butBookDel.UseVisualStyleBackColor = True
        '
        'butBookPlus
        '
        Me.butBookPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butBookPlus.Location = New System.Drawing.Point(367, 61)
        Me.butBookPlus.Name = "butBookPlus"
        Me.butBookPlus.Size = New System.Drawing.Size(18, 22)
        Me.butBookPlus.TabIndex = 941
        Me.butBookPlus.Text = "+"
        Me.butBookPlus.UseVisualStyleBackColor = True
        '
        'cmb1BOOK
        '
        Me.cmb1BOOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmb1BOOK.FormattingEnabled = True
        Me.cmb1BOOK.Location = New System.Drawing.Point(212, 59)
        Me.cmb1BOOK.Name = "cmb1BOOK"
        Me.cmb1BOOK.Size = New System.Drawing.Size(152, 23)
        Me.cmb1BOOK.TabIndex = 939
        '
        'numDownZapasyOd1minUpDo
        '
        Me.numDownZapasyOd1minUpDo.Location = New System.Drawing.Point(589, 33)
        Me.numDownZapasyOd1minUpDo.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numDownZapasyOd1minUpDo.Name = "numDownZapasyOd1minUpDo"
        Me.numDownZapasyOd1minUpDo.Size = New System.Drawing.Size(18, 20)
        Me.numDownZapasyOd1minUpDo.TabIndex = 938
        Me.numDownZapasyOd1minUpDo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numDownZapasyOd1minUpDo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numDownZapasyOd15minUpDo
        '
        Me.numDownZapasyOd15minUpDo.Location = New System.Drawing.Point(610, 33)
        Me.numDownZapasyOd15minUpDo.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numDownZapasyOd15minUpDo.Name = "numDownZapasyOd15minUpDo"
        Me.numDownZapasyOd15minUpDo.Size = New System.Drawing.Size(18, 20)
        Me.numDownZapasyOd15minUpDo.TabIndex = 935
        Me.numDownZapasyOd15minUpDo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numDownZapasyOd15minUpDo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtDownZapasyOdHH
        '
        Me.txtDownZapasyOdHH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDownZapasyOdHH.Location = New System.Drawing.Point(537, 33)
        Me.txtDownZapasyOdHH.MaxLength = 2
        Me.txtDownZapasyOdHH.Name = "txtDownZapasyOdHH"
        Me.txtDownZapasyOdHH.Size = New System.Drawing.Size(20, 21)
        Me.txtDownZapasyOdHH.TabIndex = 933
        '
        'lblCasDvoj
        '
        Me.lblCasDvoj.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCasDvoj.Location = New System.Drawing.Point(559, 32)
        Me.lblCasDvoj.Name = "lblCasDvoj"
        Me.lblCasDvoj.Size = New System.Drawing.Size(8, 20)
        Me.lblCasDvoj.TabIndex = 937
        Me.lblCasDvoj.Text = ":"
        Me.lblCasDvoj.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDownZapasyOdMM
        '
        Me.txtDownZapasyOdMM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDownZapasyOdMM.Location = New System.Drawing.Point(567, 33)
        Me.txtDownZapasyOdMM.MaxLength = 2
        Me.txtDownZapasyOdMM.Name = "txtDownZapasyOdMM"
        Me.txtDownZapasyOdMM.Size = New System.Drawing.Size(20, 21)
        Me.txtDownZapasyOdMM.TabIndex = 934
        '
        'cmbPristiZapasy
        '
        Me.cmbPristiZapasy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbPristiZapasy.FormattingEnabled = True
        Me.cmbPristiZapasy.Location = New System.Drawing.Point(212, 31)
        Me.cmbPristiZapasy.Name = "cmbPristiZapasy"
        Me.cmbPristiZapasy.Size = New System.Drawing.Size(152, 23)
        Me.cmbPristiZapasy.TabIndex = 931
        '
        'cmbPopisSouteze
        '
        Me.cmbPopisSouteze.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbPopisSouteze.FormattingEnabled = True
        Me.cmbPopisSouteze.Location = New System.Drawing.Point(212, 5)
        Me.cmbPopisSouteze.Name = "cmbPopisSouteze"
        Me.cmbPopisSouteze.Size = New System.Drawing.Size(417, 23)
        Me.cmbPopisSouteze.TabIndex = 928
        '
        'labPristiZapasy
        '
        Me.labPristiZapasy.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPristiZapasy.Location = New System.Drawing.Point(5, 32)
        Me.labPristiZapasy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labPristiZapasy.Name = "labPristiZapasy"
        Me.labPristiZapasy.Size = New System.Drawing.Size(215, 21)
        Me.labPristiZapasy.TabIndex = 932
        Me.labPristiZapasy.Text = "Příští zápasy : "
        Me.labPristiZapasy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labPopisSouteze
        '
        Me.labPopisSouteze.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPopisSouteze.Location = New System.Drawing.Point(5, 5)
        Me.labPopisSouteze.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labPopisSouteze.Name = "labPopisSouteze"
        Me.labPopisSouteze.Size = New System.Drawing.Size(210, 21)
        Me.labPopisSouteze.TabIndex = 927
        Me.labPopisSouteze.Text = "Popis soutěže :"
        Me.labPopisSouteze.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDownZapasyOD
        '
        Me.lblDownZapasyOD.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDownZapasyOD.Location = New System.Drawing.Point(367, 33)
        Me.lblDownZapasyOD.Name = "lblDownZapasyOD"
        Me.lblDownZapasyOD.Size = New System.Drawing.Size(168, 20)
        Me.lblDownZapasyOD.TabIndex = 936
        Me.lblDownZapasyOD.Text = "Příští zápasy OD :"
        Me.lblDownZapasyOD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lab1Book
        '
        Me.lab1Book.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lab1Book.Location = New System.Drawing.Point(5, 60)
        Me.lab1Book.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lab1Book.Name = "lab1Book"
        Me.lab1Book.Size = New System.Drawing.Size(215, 21)
        Me.lab1Book.TabIndex = 940
        Me.lab1Book.Text = "Sázková kancelář : "
        Me.lab1Book.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(6, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(780, 93)
        Me.Panel2.TabIndex = 63
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StLeague50DataGridViewTextBoxColumn, Me.StMatch50DataGridViewTextBoxColumn, Me.DaDateTimeMatchUserDataGridViewTextBoxColumn, Me.stTypKurTex, Me.StTypKurTexDataGridViewTextBoxColumn, Me.stBookVyp, Me.StKurzZobrDataGridViewTextBoxColumn, Me.SgProcNetWinDataGridViewTextBoxColumn, Me.IdAutDataGridViewTextBoxColumn, Me.IdAutListMatchDataGridViewTextBoxColumn, Me.StEventIDDataGridViewTextBoxColumn, Me.DaDateTimeMatchGMTDataGridViewTextBoxColumn, Me.ShTypKurNumDataGridViewTextBoxColumn, Me.SgKurzBookDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.ValuBets1BookBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(2, 222)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 24
        Me.DataGridView1.RowTemplate.Height = 18
        Me.DataGridView1.Size = New System.Drawing.Size(841, 375)
        Me.DataGridView1.TabIndex = 64
        '
        'ValuBets1BookBindingSource
        '
        Me.ValuBets1BookBindingSource.DataMember = "ValuBets1Book"
        Me.ValuBets1BookBindingSource.DataSource = Me.ZalteVikSQLiDataSet
        '
        'ZalteVikSQLiDataSet
        '
        Me.ZalteVikSQLiDataSet.DataSetName = "ZalteVikSQLiDataSet"
        Me.ZalteVikSQLiDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rabSortLeague_ProcNetWin
        '
        Me.rabSortLeague_ProcNetWin.AutoSize = True
        Me.rabSortLeague_ProcNetWin.Location = New System.Drawing.Point(30, 202)
        Me.rabSortLeague_ProcNetWin.Name = "rabSortLeague_ProcNetWin"
        Me.rabSortLeague_ProcNetWin.Size = New System.Drawing.Size(58, 17)
        Me.rabSortLeague_ProcNetWin.TabIndex = 65
        Me.rabSortLeague_ProcNetWin.Text = "+%max"
        Me.rabSortLeague_ProcNetWin.UseVisualStyleBackColor = True
        '
        'rabSortMatch_ProcNetWin
        '
        Me.rabSortMatch_ProcNetWin.AutoSize = True
        Me.rabSortMatch_ProcNetWin.Location = New System.Drawing.Point(272, 202)
        Me.rabSortMatch_ProcNetWin.Name = "rabSortMatch_ProcNetWin"
        Me.rabSortMatch_ProcNetWin.Size = New System.Drawing.Size(58, 17)
        Me.rabSortMatch_ProcNetWin.TabIndex = 66
        Me.rabSortMatch_ProcNetWin.Text = "+%max"
        Me.rabSortMatch_ProcNetWin.UseVisualStyleBackColor = True
        '
        'rabSortDatTim
        '
        Me.rabSortDatTim.AutoSize = True
        Me.rabSortDatTim.Location = New System.Drawing.Point(482, 202)
        Me.rabSortDatTim.Name = "rabSortDatTim"
        Me.rabSortDatTim.Size = New System.Drawing.Size(14, 13)
        Me.rabSortDatTim.TabIndex = 67
        Me.rabSortDatTim.UseVisualStyleBackColor = True
        '
        'rabSortTypKur
        '
        Me.rabSortTypKur.AutoSize = True
        Me.rabSortTypKur.Location = New System.Drawing.Point(562, 202)
        Me.rabSortTypKur.Name = "rabSortTypKur"
        Me.rabSortTypKur.Size = New System.Drawing.Size(14, 13)
        Me.rabSortTypKur.TabIndex = 68
        Me.rabSortTypKur.UseVisualStyleBackColor = True
        '
        'rabSortNWay
        '
        Me.rabSortNWay.AutoSize = True
        Me.rabSortNWay.Location = New System.Drawing.Point(616, 202)
        Me.rabSortNWay.Name = "rabSortNWay"
        Me.rabSortNWay.Size = New System.Drawing.Size(14, 13)
        Me.rabSortNWay.TabIndex = 69
        Me.rabSortNWay.UseVisualStyleBackColor = True
        '
        'rabSortKurz
        '
        Me.rabSortKurz.AutoSize = True
        Me.rabSortKurz.Location = New System.Drawing.Point(721, 202)
        Me.rabSortKurz.Name = "rabSortKurz"
        Me.rabSortKurz.Size = New System.Drawing.Size(14, 13)
        Me.rabSortKurz.TabIndex = 70
        Me.rabSortKurz.UseVisualStyleBackColor = True
        '
        'rabSortNetWin
        '
        Me.rabSortNetWin.AutoSize = True
        Me.rabSortNetWin.Checked = True
        Me.rabSortNetWin.Location = New System.Drawing.Point(799, 202)
        Me.rabSortNetWin.Name = "rabSortNetWin"
        Me.rabSortNetWin.Size = New System.Drawing.Size(14, 13)
        Me.rabSortNetWin.TabIndex = 71
        Me.rabSortNetWin.TabStop = True
        Me.rabSortNetWin.UseVisualStyleBackColor = True
        '
        'rabSortBook
        '
        Me.rabSortBook.AutoSize = True
        Me.rabSortBook.Location = New System.Drawing.Point(650, 202)
        Me.rabSortBook.Name = "rabSortBook"
        Me.rabSortBook.Size = New System.Drawing.Size(14, 13)
        Me.rabSortBook.TabIndex = 72
        Me.rabSortBook.UseVisualStyleBackColor = True
        '
        'ValuBets1BookTableAdapter
        '
        Me.ValuBets1BookTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ListMatchTableAdapter = Nothing
        Me.TableAdapterManager.ListOddsTableAdapter = Nothing
        Me.TableAdapterManager.OddsExchTableAdapter = Nothing
        Me.TableAdapterManager.SureBetsAbookTableAdapter = Nothing
        Me.TableAdapterManager.SureBetsBbookTableAdapter = Nothing
        Me.TableAdapterManager.SureBetsBTableAdapter = Nothing
        Me.TableAdapterManager.SureBetsCTableAdapter = Nothing
        Me.TableAdapterManager.SureBetsDTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.ValuBets1BookTableAdapter = Me.ValuBets1BookTableAdapter
        '
        'rabSortMatch_Typ
        '
        Me.rabSortMatch_Typ.AutoSize = True
        Me.rabSortMatch_Typ.Location = New System.Drawing.Point(332, 202)
        Me.rabSortMatch_Typ.Name = "rabSortMatch_Typ"
        Me.rabSortMatch_Typ.Size = New System.Drawing.Size(49, 17)
        Me.rabSortMatch_Typ.TabIndex = 73
        Me.rabSortMatch_Typ.Text = "+Typ"
        Me.rabSortMatch_Typ.UseVisualStyleBackColor = True
        '
        'rabSortMatch_Kurz
        '
        Me.rabSortMatch_Kurz.AutoSize = True
        Me.rabSortMatch_Kurz.Location = New System.Drawing.Point(389, 202)
        Me.rabSortMatch_Kurz.Name = "rabSortMatch_Kurz"
        Me.rabSortMatch_Kurz.Size = New System.Drawing.Size(52, 17)
        Me.rabSortMatch_Kurz.TabIndex = 74
        Me.rabSortMatch_Kurz.Text = "+Kurz"
        Me.rabSortMatch_Kurz.UseVisualStyleBackColor = True
        '
        'rabSortLeague_Typ
        '
        Me.rabSortLeague_Typ.AutoSize = True
        Me.rabSortLeague_Typ.Location = New System.Drawing.Point(111, 202)
        Me.rabSortLeague_Typ.Name = "rabSortLeague_Typ"
        Me.rabSortLeague_Typ.Size = New System.Drawing.Size(49, 17)
        Me.rabSortLeague_Typ.TabIndex = 75
        Me.rabSortLeague_Typ.Text = "+Typ"
        Me.rabSortLeague_Typ.UseVisualStyleBackColor = True
        '
        'rabSortLeague_Kurz
        '
        Me.rabSortLeague_Kurz.AutoSize = True
        Me.rabSortLeague_Kurz.Location = New System.Drawing.Point(193, 202)
        Me.rabSortLeague_Kurz.Name = "rabSortLeague_Kurz"
        Me.rabSortLeague_Kurz.Size = New System.Drawing.Size(52, 17)
        Me.rabSortLeague_Kurz.TabIndex = 76
        Me.rabSortLeague_Kurz.Text = "+Kurz"
        Me.rabSortLeague_Kurz.UseVisualStyleBackColor = True
        '
        'StLeague50DataGridViewTextBoxColumn
        '
        Me.StLeague50DataGridViewTextBoxColumn.DataPropertyName = "stLeague50"
        Me.StLeague50DataGridViewTextBoxColumn.HeaderText = "Soutěž"
        Me.StLeague50DataGridViewTextBoxColumn.Name = "StLeague50DataGridViewTextBoxColumn"
        Me.StLeague50DataGridViewTextBoxColumn.Width = 240
        '
        'StMatch50DataGridViewTextBoxColumn
        '
        Me.StMatch50DataGridViewTextBoxColumn.DataPropertyName = "stMatch50"
        Me.StMatch50DataGridViewTextBoxColumn.HeaderText = "Zápas"
        Me.StMatch50DataGridViewTextBoxColumn.Name = "StMatch50DataGridViewTextBoxColumn"
        Me.StMatch50DataGridViewTextBoxColumn.Width = 180
        '
        'DaDateTimeMatchUserDataGridViewTextBoxColumn
        '
        Me.DaDateTimeMatchUserDataGridViewTextBoxColumn.DataPropertyName = "daDateTimeMatchUser"
        DataGridViewCellStyle1.Format = "dd.MM HH:mm"
        Me.DaDateTimeMatchUserDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.DaDateTimeMatchUserDataGridViewTextBoxColumn.HeaderText = "Datum, Čas"
        Me.DaDateTimeMatchUserDataGridViewTextBoxColumn.Name = "DaDateTimeMatchUserDataGridViewTextBoxColumn"
        Me.DaDateTimeMatchUserDataGridViewTextBoxColumn.Width = 85
        '
        'stTypKurTex
        '
        Me.stTypKurTex.DataPropertyName = "stTypKurTex"
        Me.stTypKurTex.HeaderText = "Typ kurzu"
        Me.stTypKurTex.Name = "stTypKurTex"
        Me.stTypKurTex.Width = 78
        '
        'StTypKurTexDataGridViewTextBoxColumn
        '
        Me.StTypKurTexDataGridViewTextBoxColumn.DataPropertyName = "stTypKurWAY"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.StTypKurTexDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.StTypKurTexDataGridViewTextBoxColumn.HeaderText = "2/3"
        Me.StTypKurTexDataGridViewTextBoxColumn.Name = "StTypKurTexDataGridViewTextBoxColumn"
        Me.StTypKurTexDataGridViewTextBoxColumn.Width = 25
        '
        'stBookVyp
        '
        Me.stBookVyp.DataPropertyName = "stBookVyp"
        Me.stBookVyp.HeaderText = "Book"
        Me.stBookVyp.Name = "stBookVyp"
        Me.stBookVyp.Width = 45
        '
        'StKurzZobrDataGridViewTextBoxColumn
        '
        Me.StKurzZobrDataGridViewTextBoxColumn.DataPropertyName = "stKurzZobr"
        Me.StKurzZobrDataGridViewTextBoxColumn.HeaderText = "Kurz (max)"
        Me.StKurzZobrDataGridViewTextBoxColumn.Name = "StKurzZobrDataGridViewTextBoxColumn"
        Me.StKurzZobrDataGridViewTextBoxColumn.Width = 105
        '
        'SgProcNetWinDataGridViewTextBoxColumn
        '
        Me.SgProcNetWinDataGridViewTextBoxColumn.DataPropertyName = "sgProcNetWin"
        Me.SgProcNetWinDataGridViewTextBoxColumn.HeaderText = "%max"
        Me.SgProcNetWinDataGridViewTextBoxColumn.Name = "SgProcNetWinDataGridViewTextBoxColumn"
        Me.SgProcNetWinDataGridViewTextBoxColumn.Width = 40
        '
        'IdAutDataGridViewTextBoxColumn
        '
        Me.IdAutDataGridViewTextBoxColumn.DataPropertyName = "idAut"
        Me.IdAutDataGridViewTextBoxColumn.HeaderText = "idAut"
        Me.IdAutDataGridViewTextBoxColumn.Name = "IdAutDataGridViewTextBoxColumn"
        Me.IdAutDataGridViewTextBoxColumn.Visible = False
        '
        'IdAutListMatchDataGridViewTextBoxColumn
        '
        Me.IdAutListMatchDataGridViewTextBoxColumn.DataPropertyName = "idAut_ListMatch"
        Me.IdAutListMatchDataGridViewTextBoxColumn.HeaderText = "idAut_ListMatch"
        Me.IdAutListMatchDataGridViewTextBoxColumn.Name = "IdAutListMatchDataGridViewTextBoxColumn"
        Me.IdAutListMatchDataGridViewTextBoxColumn.Visible = False
        '
        'StEventIDDataGridViewTextBoxColumn
        '
        Me.StEventIDDataGridViewTextBoxColumn.DataPropertyName = "stEvent_ID"
        Me.StEventIDDataGridViewTextBoxColumn.HeaderText = "stEvent_ID"
        Me.StEventIDDataGridViewTextBoxColumn.Name = "StEventIDDataGridViewTextBoxColumn"
        Me.StEventIDDataGridViewTextBoxColumn.Visible = False
        '
        'DaDateTimeMatchGMTDataGridViewTextBoxColumn
        '
        Me.DaDateTimeMatchGMTDataGridViewTextBoxColumn.DataPropertyName = "daDateTimeMatchGMT"
        Me.DaDateTimeMatchGMTDataGridViewTextBoxColumn.HeaderText = "daDateTimeMatchGMT"
        Me.DaDateTimeMatchGMTDataGridViewTextBoxColumn.Name = "DaDateTimeMatchGMTDataGridViewTextBoxColumn"
        Me.DaDateTimeMatchGMTDataGridViewTextBoxColumn.Visible = False
        '
        'ShTypKurNumDataGridViewTextBoxColumn
        '
        Me.ShTypKurNumDataGridViewTextBoxColumn.DataPropertyName = "shTypKurNum"
        Me.ShTypKurNumDataGridViewTextBoxColumn.HeaderText = "shTypKurNum"
        Me.ShTypKurNumDataGridViewTextBoxColumn.Name = "ShTypKurNumDataGridViewTextBoxColumn"
        Me.ShTypKurNumDataGridViewTextBoxColumn.Visible = False
        '
        'SgKurzBookDataGridViewTextBoxColumn
        '
        Me.SgKurzBookDataGridViewTextBoxColumn.DataPropertyName = "sgKurzBook"
        Me.SgKurzBookDataGridViewTextBoxColumn.HeaderText = "Kurz"
        Me.SgKurzBookDataGridViewTextBoxColumn.Name = "SgKurzBookDataGridViewTextBoxColumn"
        Me.SgKurzBookDataGridViewTextBoxColumn.Visible = False
        Me.SgKurzBookDataGridViewTextBoxColumn.Width = 45
        '
        'frmMDIvyhSazky1Book
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(844, 602)
        Me.Controls.Add(Me.rabSortLeague_Kurz)
        Me.Controls.Add(Me.rabSortLeague_Typ)
        Me.Controls.Add(Me.rabSortMatch_Kurz)
        Me.Controls.Add(Me.rabSortMatch_Typ)
        Me.Controls.Add(Me.rabSortBook)
        Me.Controls.Add(Me.rabSortNetWin)
        Me.Controls.Add(Me.rabSortKurz)
        Me.Controls.Add(Me.rabSortNWay)
        Me.Controls.Add(Me.rabSortTypKur)
        Me.Controls.Add(Me.rabSortDatTim)
        Me.Controls.Add(Me.rabSortMatch_ProcNetWin)
        Me.Controls.Add(Me.rabSortLeague_ProcNetWin)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBoxVYBER)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmMDIvyhSazky1Book"
        Me.Text = "frmMDIvyhSazky1Book"
        Me.GroupBoxVYBER.ResumeLayout(False)
        Me.GroupBoxVYBER.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.numDownZapasyOd1minUpDo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDownZapasyOd15minUpDo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValuBets1BookBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZalteVikSQLiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBoxVYBER As System.Windows.Forms.GroupBox
    Friend WithEvents chkSkupKurGol As System.Windows.Forms.CheckBox
    Friend WithEvents chkSkupKurKon As System.Windows.Forms.CheckBox
    Friend WithEvents chkSkupKurSco As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents numDownZapasyOd1minUpDo As System.Windows.Forms.NumericUpDown
    Friend WithEvents numDownZapasyOd15minUpDo As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtDownZapasyOdHH As System.Windows.Forms.TextBox
    Friend WithEvents lblCasDvoj As System.Windows.Forms.Label
    Friend WithEvents txtDownZapasyOdMM As System.Windows.Forms.TextBox
    Friend WithEvents cmbPristiZapasy As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPopisSouteze As System.Windows.Forms.ComboBox
    Friend WithEvents labPristiZapasy As System.Windows.Forms.Label
    Friend WithEvents labPopisSouteze As System.Windows.Forms.Label
    Friend WithEvents lblDownZapasyOD As System.Windows.Forms.Label
    Friend WithEvents cmb1BOOK As System.Windows.Forms.ComboBox
    Friend WithEvents txtKurzMAX As System.Windows.Forms.TextBox
    Friend WithEvents txtKurzMIN As System.Windows.Forms.TextBox
    Friend WithEvents labVet As System.Windows.Forms.Label
    Friend WithEvents labAND As System.Windows.Forms.Label
    Friend WithEvents labKurz As System.Windows.Forms.Label
    Friend WithEvents lab1Book As System.Windows.Forms.Label
    Friend WithEvents labCekejteProsim As System.Windows.Forms.Label
    Friend WithEvents butVypocet As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents rabALL As System.Windows.Forms.RadioButton
    Friend WithEvents rabJen3WAY As System.Windows.Forms.RadioButton
    Friend WithEvents rabJen2WAY As System.Windows.Forms.RadioButton
    Friend WithEvents ZalteVikSQLiDataSet As ZalteVik.ZalteVikSQLiDataSet
    Friend WithEvents ValuBets1BookBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ValuBets1BookTableAdapter As ZalteVik.ZalteVikSQLiDataSetTableAdapters.ValuBets1BookTableAdapter
    Friend WithEvents TableAdapterManager As ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ByTypKurWAYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents butStop As System.Windows.Forms.Button
    Friend WithEvents rabSortLeague_ProcNetWin As System.Windows.Forms.RadioButton
    Friend WithEvents rabSortMatch_ProcNetWin As System.Windows.Forms.RadioButton
    Friend WithEvents rabSortDatTim As System.Windows.Forms.RadioButton
    Friend WithEvents rabSortTypKur As System.Windows.Forms.RadioButton
    Friend WithEvents rabSortNWay As System.Windows.Forms.RadioButton
    Friend WithEvents rabSortKurz As System.Windows.Forms.RadioButton
    Friend WithEvents rabSortNetWin As System.Windows.Forms.RadioButton
    Friend WithEvents butBookDel As System.Windows.Forms.Button
    Friend WithEvents butBookPlus As System.Windows.Forms.Button
    Friend WithEvents butBookNul As System.Windows.Forms.Button
    Friend WithEvents labSeznVybrBook As System.Windows.Forms.Label
    Friend WithEvents rabSortBook As System.Windows.Forms.RadioButton
    Friend WithEvents rabSortMatch_Typ As System.Windows.Forms.RadioButton
    Friend WithEvents rabSortMatch_Kurz As System.Windows.Forms.RadioButton
    Friend WithEvents rabSortLeague_Typ As System.Windows.Forms.RadioButton
    Friend WithEvents rabSortLeague_Kurz As System.Windows.Forms.RadioButton
    Friend WithEvents StLeague50DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StMatch50DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DaDateTimeMatchUserDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stTypKurTex As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StTypKurTexDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stBookVyp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StKurzZobrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SgProcNetWinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdAutDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdAutListMatchDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StEventIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DaDateTimeMatchGMTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShTypKurNumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SgKurzBookDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
