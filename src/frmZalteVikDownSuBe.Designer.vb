Partial Class frmZalteVikDownSuBe
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.labPopisSouteze = New System.Windows.Forms.Label
        Me.butDownload_CalcSureBets = New System.Windows.Forms.Button
        Me.cmbPopisSouteze = New System.Windows.Forms.ComboBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.labProbiha = New System.Windows.Forms.Label
        Me.butStop = New System.Windows.Forms.Button
        Me.GroupBoxKurzy = New System.Windows.Forms.GroupBox
        Me.chkJen1zapas = New System.Windows.Forms.CheckBox
        Me.rabKurzyVsech = New System.Windows.Forms.RadioButton
        Me.rabKurzyJenAkt = New System.Windows.Forms.RadioButton
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.GroupBoxVYPOCET = New System.Windows.Forms.GroupBox
        Me.GroupBoxEXCH = New System.Windows.Forms.GroupBox
        Me.optEXCHa_vcetNabidek_BL = New System.Windows.Forms.RadioButton
        Me.optEXCHn_pouzNabidek_BL = New System.Windows.Forms.RadioButton
        Me.optEXCH1_pouzNabidka_BL = New System.Windows.Forms.RadioButton
        Me.optEXCH0_jenNabidkyBAC = New System.Windows.Forms.RadioButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.GroupBoxKOMB = New System.Windows.Forms.GroupBox
        Me.optKOMBvyznHand = New System.Windows.Forms.RadioButton
        Me.optKOMBvcetHand = New System.Windows.Forms.RadioButton
        Me.optKOMBjenKLAS = New System.Windows.Forms.RadioButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.GroupBoxVYBER = New System.Windows.Forms.GroupBox
        Me.chkSkupKurGol = New System.Windows.Forms.CheckBox
        Me.chkSkupKurKon = New System.Windows.Forms.CheckBox
        Me.chkSkupKurSco = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.txtPopisZapasu = New System.Windows.Forms.TextBox
        Me.labPopisZapasu = New System.Windows.Forms.Label
        Me.butJenVypocet = New System.Windows.Forms.Button
        Me.cmbPristiZapasy = New System.Windows.Forms.ComboBox
        Me.labPristiZapasy = New System.Windows.Forms.Label
        Me.numDownZapasyOd15minUpDo = New System.Windows.Forms.NumericUpDown
        Me.txtDownZapasyOdHH = New System.Windows.Forms.TextBox
        Me.lblCasDvoj = New System.Windows.Forms.Label
        Me.txtDownZapasyOdMM = New System.Windows.Forms.TextBox
        Me.lblDownZapasyOD = New System.Windows.Forms.Label
        Me.numDownZapasyOd1minUpDo = New System.Windows.Forms.NumericUpDown
        Me.GroupBoxKurzy.SuspendLayout()
        Me.GroupBoxVYPOCET.SuspendLayout()
        Me.GroupBoxEXCH.SuspendLayout()
        Me.GroupBoxKOMB.SuspendLayout()
        Me.GroupBoxVYBER.SuspendLayout()
        CType(Me.numDownZapasyOd15minUpDo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDownZapasyOd1minUpDo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'labPopisSouteze
        '
        Me.labPopisSouteze.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPopisSouteze.Location = New System.Drawing.Point(2, 15)
        Me.labPopisSouteze.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labPopisSouteze.Name = "labPopisSouteze"
        Me.labPopisSouteze.Size = New System.Drawing.Size(210, 21)
        Me.labPopisSouteze.TabIndex = 1
        Me.labPopisSouteze.Text = "Popis soutěže :"
        Me.labPopisSouteze.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'butDownload_CalcSureBets
        '
        Me.butDownload_CalcSureBets.Location = New System.Drawing.Point(318, 351)
        Me.butDownload_CalcSureBets.Name = "butDownload_CalcSureBets"
        Me.butDownload_CalcSureBets.Size = New System.Drawing.Size(339, 31)
        Me.butDownload_CalcSureBets.TabIndex = 6
        Me.butDownload_CalcSureBets.Text = "Download && Výpočet Jistých sázek"
        Me.butDownload_CalcSureBets.UseVisualStyleBackColor = True
        '
        'cmbPopisSouteze
        '
        Me.cmbPopisSouteze.FormattingEnabled = True
        Me.cmbPopisSouteze.Location = New System.Drawing.Point(209, 15)
        Me.cmbPopisSouteze.Name = "cmbPopisSouteze"
        Me.cmbPopisSouteze.Size = New System.Drawing.Size(417, 24)
        Me.cmbPopisSouteze.TabIndex = 7
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(23, 426)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(618, 21)
        Me.ProgressBar1.TabIndex = 8
        '
        'labProbiha
        '
        Me.labProbiha.Location = New System.Drawing.Point(25, 402)
        Me.labProbiha.Name = "labProbiha"
        Me.labProbiha.Size = New System.Drawing.Size(614, 18)
        Me.labProbiha.TabIndex = 9
        Me.labProbiha.Text = "..."
        Me.labProbiha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'butStop
        '
        Me.butStop.Location = New System.Drawing.Point(261, 351)
        Me.butStop.Name = "butStop"
        Me.butStop.Size = New System.Drawing.Size(55, 31)
        Me.butStop.TabIndex = 62
        Me.butStop.Text = "Stop"
        Me.butStop.UseVisualStyleBackColor = True
        '
        'GroupBoxKurzy
        '
        Me.GroupBoxKurzy.Controls.Add(Me.chkJen1zapas)
        Me.GroupBoxKurzy.Controls.Add(Me.rabKurzyVsech)
        Me.GroupBoxKurzy.Controls.Add(Me.rabKurzyJenAkt)
        Me.GroupBoxKurzy.Location = New System.Drawing.Point(61, 90)
        Me.GroupBoxKurzy.Name = "GroupBoxKurzy"
        Me.GroupBoxKurzy.Size = New System.Drawing.Size(528, 62)
        Me.GroupBoxKurzy.TabIndex = 63
        Me.GroupBoxKurzy.TabStop = False
        '
        'chkJen1zapas
        '
        Me.chkJen1zapas.Location = New System.Drawing.Point(398, 35)
        Me.chkJen1zapas.Name = "chkJen1zapas"
        Me.chkJen1zapas.Size = New System.Drawing.Size(107, 23)
        Me.chkJen1zapas.TabIndex = 2
        Me.chkJen1zapas.Text = "jen 1 zápas"
        Me.chkJen1zapas.UseVisualStyleBackColor = True
        '
        'rabKurzyVsech
        '
        Me.rabKurzyVsech.Location = New System.Drawing.Point(10, 33)
        Me.rabKurzyVsech.Name = "rabKurzyVsech"
        Me.rabKurzyVsech.Size = New System.Drawing.Size(473, 23)
        Me.rabKurzyVsech.TabIndex = 1
        Me.rabKurzyVsech.Text = "Download kurzů - VŠECHNY sázkové kanceláře"
        Me.rabKurzyVsech.UseVisualStyleBackColor = True
        '
        'rabKurzyJenAkt
        '
        Me.rabKurzyJenAkt.Checked = True
        Me.rabKurzyJenAkt.Location = New System.Drawing.Point(11, 7)
        Me.rabKurzyJenAkt.Name = "rabKurzyJenAkt"
        Me.rabKurzyJenAkt.Size = New System.Drawing.Size(473, 21)
        Me.rabKurzyJenAkt.TabIndex = 0
        Me.rabKurzyJenAkt.TabStop = True
        Me.rabKurzyJenAkt.Text = "Download kurzů - JEN AKTIVNÍ sázkové kanceláře"
        Me.rabKurzyJenAkt.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel4.Location = New System.Drawing.Point(59, 87)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(532, 68)
        Me.Panel4.TabIndex = 64
        '
        'GroupBoxVYPOCET
        '
        Me.GroupBoxVYPOCET.Controls.Add(Me.GroupBoxEXCH)
        Me.GroupBoxVYPOCET.Controls.Add(Me.Panel3)
        Me.GroupBoxVYPOCET.Controls.Add(Me.GroupBoxKOMB)
        Me.GroupBoxVYPOCET.Controls.Add(Me.Panel2)
        Me.GroupBoxVYPOCET.Controls.Add(Me.GroupBoxVYBER)
        Me.GroupBoxVYPOCET.Controls.Add(Me.Panel1)
        Me.GroupBoxVYPOCET.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxVYPOCET.Location = New System.Drawing.Point(61, 165)
        Me.GroupBoxVYPOCET.Name = "GroupBoxVYPOCET"
        Me.GroupBoxVYPOCET.Size = New System.Drawing.Size(529, 168)
        Me.GroupBoxVYPOCET.TabIndex = 65
        Me.GroupBoxVYPOCET.TabStop = False
        Me.GroupBoxVYPOCET.Text = " Výpočet Jistých sázek "
        '
        'GroupBoxEXCH
        '
        Me.GroupBoxEXCH.Controls.Add(Me.optEXCHa_vcetNabidek_BL)
        Me.GroupBoxEXCH.Controls.Add(Me.optEXCHn_pouzNabidek_BL)
        Me.GroupBoxEXCH.Controls.Add(Me.optEXCH1_pouzNabidka_BL)
        Me.GroupBoxEXCH.Controls.Add(Me.optEXCH0_jenNabidkyBAC)
        Me.GroupBoxEXCH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxEXCH.Location = New System.Drawing.Point(368, 7)
        Me.GroupBoxEXCH.Name = "GroupBoxEXCH"
        Me.GroupBoxEXCH.Size = New System.Drawing.Size(146, 154)
        Me.GroupBoxEXCH.TabIndex = 62
        Me.GroupBoxEXCH.TabStop = False
        Me.GroupBoxEXCH.Text = " Sázkařské burzy : "
        '
        'optEXCHa_vcetNabidek_BL
        '
        Me.optEXCHa_vcetNabidek_BL.Location = New System.Drawing.Point(2, 115)
        Me.optEXCHa_vcetNabidek_BL.Name = "optEXCHa_vcetNabidek_BL"
        Me.optEXCHa_vcetNabidek_BL.Size = New System.Drawing.Size(140, 30)
        Me.optEXCHa_vcetNabidek_BL.TabIndex = 7
        Me.optEXCHa_vcetNabidek_BL.Text = "VČETNĚ VŠECH nabídek ->B,->L"
        Me.optEXCHa_vcetNabidek_BL.UseVisualStyleBackColor = True
        '
        'optEXCHn_pouzNabidek_BL
        '
        Me.optEXCHn_pouzNabidek_BL.Location = New System.Drawing.Point(2, 79)
        Me.optEXCHn_pouzNabidek_BL.Name = "optEXCHn_pouzNabidek_BL"
        Me.optEXCHn_pouzNabidek_BL.Size = New System.Drawing.Size(126, 30)
        Me.optEXCHn_pouzNabidek_BL.TabIndex = 6
        Me.optEXCHn_pouzNabidek_BL.Text = "+n POUŽITELNÝCH nabídek ->B, ->L"
        Me.optEXCHn_pouzNabidek_BL.UseVisualStyleBackColor = True
        '
        'optEXCH1_pouzNabidka_BL
        '
        Me.optEXCH1_pouzNabidka_BL.Checked = True
        Me.optEXCH1_pouzNabidka_BL.Location = New System.Drawing.Point(2, 47)
        Me.optEXCH1_pouzNabidka_BL.Name = "optEXCH1_pouzNabidka_BL"
        Me.optEXCH1_pouzNabidka_BL.Size = New System.Drawing.Size(133, 30)
        Me.optEXCH1_pouzNabidka_BL.TabIndex = 5
        Me.optEXCH1_pouzNabidka_BL.TabStop = True
        Me.optEXCH1_pouzNabidka_BL.Text = "+1 POUŽITELNÁ nabídka ->B, ->L"
        Me.optEXCH1_pouzNabidka_BL.UseVisualStyleBackColor = True
        '
        'optEXCH0_jenNabidkyBAC
        '
        Me.optEXCH0_jenNabidkyBAC.Location = New System.Drawing.Point(2, 16)
        Me.optEXCH0_jenNabidkyBAC.Name = "optEXCH0_jenNabidkyBAC"
        Me.optEXCH0_jenNabidkyBAC.Size = New System.Drawing.Size(109, 30)
        Me.optEXCH0_jenNabidkyBAC.TabIndex = 4
        Me.optEXCH0_jenNabidkyBAC.Text = "0 ... JEN nabídky BAC, LAY"
        Me.optEXCH0_jenNabidkyBAC.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel3.Location = New System.Drawing.Point(364, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(153, 162)
        Me.Panel3.TabIndex = 63
        '
        'GroupBoxKOMB
        '
        Me.GroupBoxKOMB.Controls.Add(Me.optKOMBvyznHand)
        Me.GroupBoxKOMB.Controls.Add(Me.optKOMBvcetHand)
        Me.GroupBoxKOMB.Controls.Add(Me.optKOMBjenKLAS)
        Me.GroupBoxKOMB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxKOMB.Location = New System.Drawing.Point(62, 29)
        Me.GroupBoxKOMB.Name = "GroupBoxKOMB"
        Me.GroupBoxKOMB.Size = New System.Drawing.Size(126, 123)
        Me.GroupBoxKOMB.TabIndex = 60
        Me.GroupBoxKOMB.TabStop = False
        Me.GroupBoxKOMB.Text = " Kombinace sázek : "
        '
        'optKOMBvyznHand
        '
        Me.optKOMBvyznHand.Location = New System.Drawing.Point(5, 50)
        Me.optKOMBvyznHand.Name = "optKOMBvyznHand"
        Me.optKOMBvyznHand.Size = New System.Drawing.Size(113, 30)
        Me.optKOMBvyznHand.TabIndex = 2
        Me.optKOMBvyznHand.Text = "+ VÝZNAMNÉ         s handicapy  "
        Me.optKOMBvyznHand.UseVisualStyleBackColor = True
        '
        'optKOMBvcetHand
        '
        Me.optKOMBvcetHand.Checked = True
        Me.optKOMBvcetHand.Location = New System.Drawing.Point(5, 85)
        Me.optKOMBvcetHand.Name = "optKOMBvcetHand"
        Me.optKOMBvcetHand.Size = New System.Drawing.Size(121, 30)
        Me.optKOMBvcetHand.TabIndex = 1
        Me.optKOMBvcetHand.TabStop = True
        Me.optKOMBvcetHand.Text = "VČETNĚ handicapů (VŠECHNY)"
        Me.optKOMBvcetHand.UseVisualStyleBackColor = True
        '
        'optKOMBjenKLAS
        '
        Me.optKOMBjenKLAS.Location = New System.Drawing.Point(5, 16)
        Me.optKOMBjenKLAS.Name = "optKOMBjenKLAS"
        Me.optKOMBjenKLAS.Size = New System.Drawing.Size(113, 30)
        Me.optKOMBjenKLAS.TabIndex = 0
        Me.optKOMBjenKLAS.Text = "JEN ( 1X2 ) KLASICKÉ"
        Me.optKOMBjenKLAS.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(59, 25)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(132, 131)
        Me.Panel2.TabIndex = 61
        '
        'GroupBoxVYBER
        '
        Me.GroupBoxVYBER.Controls.Add(Me.chkSkupKurGol)
        Me.GroupBoxVYBER.Controls.Add(Me.chkSkupKurKon)
        Me.GroupBoxVYBER.Controls.Add(Me.chkSkupKurSco)
        Me.GroupBoxVYBER.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxVYBER.Location = New System.Drawing.Point(209, 29)
        Me.GroupBoxVYBER.Name = "GroupBoxVYBER"
        Me.GroupBoxVYBER.Size = New System.Drawing.Size(139, 123)
        Me.GroupBoxVYBER.TabIndex = 58
        Me.GroupBoxVYBER.TabStop = False
        Me.GroupBoxVYBER.Text = " Výběr kurzů : "
        '
        'chkSkupKurGol
        '
        Me.chkSkupKurGol.Location = New System.Drawing.Point(10, 78)
        Me.chkSkupKurGol.Name = "chkSkupKurGol"
        Me.chkSkupKurGol.Size = New System.Drawing.Size(104, 34)
        Me.chkSkupKurGol.TabIndex = 4
        Me.chkSkupKurGol.Text = "Počet gólů"
        Me.chkSkupKurGol.UseVisualStyleBackColor = True
        '
        'chkSkupKurKon
        '
        Me.chkSkupKurKon.Checked = True
        Me.chkSkupKurKon.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSkupKurKon.Location = New System.Drawing.Point(10, 26)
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
        Me.chkSkupKurSco.Location = New System.Drawing.Point(10, 55)
        Me.chkSkupKurSco.Name = "chkSkupKurSco"
        Me.chkSkupKurSco.Size = New System.Drawing.Size(121, 19)
        Me.chkSkupKurSco.TabIndex = 2
        Me.chkSkupKurSco.Text = "Přesné výsledky"
        Me.chkSkupKurSco.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(206, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(145, 131)
        Me.Panel1.TabIndex = 59
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel5.Location = New System.Drawing.Point(59, 162)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(533, 174)
        Me.Panel5.TabIndex = 66
        '
        'txtPopisZapasu
        '
        Me.txtPopisZapasu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPopisZapasu.Location = New System.Drawing.Point(209, 47)
        Me.txtPopisZapasu.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPopisZapasu.Name = "txtPopisZapasu"
        Me.txtPopisZapasu.Size = New System.Drawing.Size(417, 23)
        Me.txtPopisZapasu.TabIndex = 67
        '
        'labPopisZapasu
        '
        Me.labPopisZapasu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPopisZapasu.Location = New System.Drawing.Point(2, 47)
        Me.labPopisZapasu.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labPopisZapasu.Name = "labPopisZapasu"
        Me.labPopisZapasu.Size = New System.Drawing.Size(211, 21)
        Me.labPopisZapasu.TabIndex = 68
        Me.labPopisZapasu.Text = "Popis zápasu :"
        Me.labPopisZapasu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'butJenVypocet
        '
        Me.butJenVypocet.Location = New System.Drawing.Point(4, 351)
        Me.butJenVypocet.Name = "butJenVypocet"
        Me.butJenVypocet.Size = New System.Drawing.Size(254, 31)
        Me.butJenVypocet.TabIndex = 69
        Me.butJenVypocet.Text = "Jen Výpočet jistých sázek"
        Me.butJenVypocet.UseVisualStyleBackColor = True
        '
        'cmbPristiZapasy
        '
        Me.cmbPristiZapasy.FormattingEnabled = True
        Me.cmbPristiZapasy.Location = New System.Drawing.Point(209, 69)
        Me.cmbPristiZapasy.Name = "cmbPristiZapasy"
        Me.cmbPristiZapasy.Size = New System.Drawing.Size(152, 24)
        Me.cmbPristiZapasy.TabIndex = 70
        '
        'labPristiZapasy
        '
        Me.labPristiZapasy.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPristiZapasy.Location = New System.Drawing.Point(2, 71)
        Me.labPristiZapasy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labPristiZapasy.Name = "labPristiZapasy"
        Me.labPristiZapasy.Size = New System.Drawing.Size(215, 21)
        Me.labPristiZapasy.TabIndex = 71
        Me.labPristiZapasy.Text = "Příští zápasy : "
        Me.labPristiZapasy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numDownZapasyOd15minUpDo
        '
        Me.numDownZapasyOd15minUpDo.Location = New System.Drawing.Point(607, 71)
        Me.numDownZapasyOd15minUpDo.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numDownZapasyOd15minUpDo.Name = "numDownZapasyOd15minUpDo"
        Me.numDownZapasyOd15minUpDo.Size = New System.Drawing.Size(18, 23)
        Me.numDownZapasyOd15minUpDo.TabIndex = 923
        Me.numDownZapasyOd15minUpDo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numDownZapasyOd15minUpDo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtDownZapasyOdHH
        '
        Me.txtDownZapasyOdHH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDownZapasyOdHH.Location = New System.Drawing.Point(534, 71)
        Me.txtDownZapasyOdHH.MaxLength = 2
        Me.txtDownZapasyOdHH.Name = "txtDownZapasyOdHH"
        Me.txtDownZapasyOdHH.Size = New System.Drawing.Size(20, 21)
        Me.txtDownZapasyOdHH.TabIndex = 921
        '
        'lblCasDvoj
        '
        Me.lblCasDvoj.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCasDvoj.Location = New System.Drawing.Point(556, 70)
        Me.lblCasDvoj.Name = "lblCasDvoj"
        Me.lblCasDvoj.Size = New System.Drawing.Size(8, 20)
        Me.lblCasDvoj.TabIndex = 925
        Me.lblCasDvoj.Text = ":"
        Me.lblCasDvoj.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDownZapasyOdMM
        '
        Me.txtDownZapasyOdMM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDownZapasyOdMM.Location = New System.Drawing.Point(564, 71)
        Me.txtDownZapasyOdMM.MaxLength = 2
        Me.txtDownZapasyOdMM.Name = "txtDownZapasyOdMM"
        Me.txtDownZapasyOdMM.Size = New System.Drawing.Size(20, 21)
        Me.txtDownZapasyOdMM.TabIndex = 922
        '
        'lblDownZapasyOD
        '
        Me.lblDownZapasyOD.Location = New System.Drawing.Point(364, 71)
        Me.lblDownZapasyOD.Name = "lblDownZapasyOD"
        Me.lblDownZapasyOD.Size = New System.Drawing.Size(171, 20)
        Me.lblDownZapasyOD.TabIndex = 924
        Me.lblDownZapasyOD.Text = "Příští zápasy OD :"
        Me.lblDownZapasyOD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numDownZapasyOd1minUpDo
        '
        Me.numDownZapasyOd1minUpDo.Location = New System.Drawing.Point(586, 71)
        Me.numDownZapasyOd1minUpDo.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numDownZapasyOd1minUpDo.Name = "numDownZapasyOd1minUpDo"
        Me.numDownZapasyOd1minUpDo.Size = New System.Drawing.Size(18, 23)
        Me.numDownZapasyOd1minUpDo.TabIndex = 926
        Me.numDownZapasyOd1minUpDo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numDownZapasyOd1minUpDo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'frmZalteVikDownSuBe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 456)
        Me.Controls.Add(Me.numDownZapasyOd1minUpDo)
        Me.Controls.Add(Me.numDownZapasyOd15minUpDo)
        Me.Controls.Add(Me.txtDownZapasyOdHH)
        Me.Controls.Add(Me.lblCasDvoj)
        Me.Controls.Add(Me.txtDownZapasyOdMM)
        Me.Controls.Add(Me.GroupBoxKurzy)
        Me.Controls.Add(Me.cmbPristiZapasy)
        Me.Controls.Add(Me.butJenVypocet)
        Me.Controls.Add(Me.txtPopisZapasu)
        Me.Controls.Add(Me.GroupBoxVYPOCET)
        Me.Controls.Add(Me.butStop)
        Me.Controls.Add(Me.labProbiha)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.cmbPopisSouteze)
        Me.Controls.Add(Me.butDownload_CalcSureBets)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.labPristiZapasy)
        Me.Controls.Add(Me.labPopisZapasu)
        Me.Controls.Add(Me.labPopisSouteze)
        Me.Controls.Add(Me.lblDownZapasyOD)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmZalteVikDownSuBe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Download kurzů - z www.sazkove-kurzy.example"
        Me.GroupBoxKurzy.ResumeLayout(False)
        Me.GroupBoxVYPOCET.ResumeLayout(False)
        Me.GroupBoxEXCH.ResumeLayout(False)
        Me.GroupBoxKOMB.ResumeLayout(False)
        Me.GroupBoxVYBER.ResumeLayout(False)
        CType(Me.numDownZapasyOd15minUpDo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDownZapasyOd1minUpDo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
