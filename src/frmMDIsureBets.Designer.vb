Partial Class frmMDIsureBets
    Inherits System.Windows.Forms.Form

    'POZOR: Následující procedura je vyžadována Návrhářem formulářů systému Windows
    'Může být upravována pomocí Návrháře formulářů systému Windows.  
    'Neupravujte, pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.grbSazka0 = New System.Windows.Forms.GroupBox
        Me.lblKurzPom0 = New System.Windows.Forms.Label
        Me.butInfoA = New System.Windows.Forms.Button
        Me.txtVyhrEur0 = New System.Windows.Forms.TextBox
        Me.lblKurz0 = New System.Windows.Forms.Label
        Me.lblVsazenoVto0 = New System.Windows.Forms.Label
        Me.lblSAKAtypKur0 = New System.Windows.Forms.Label
        Me.txtVyhraDet0 = New System.Windows.Forms.TextBox
        Me.numUpDoVsazVto0 = New System.Windows.Forms.NumericUpDown
        Me.lblVyhraVtoO0 = New System.Windows.Forms.Label
        Me.lblVsazEur0 = New System.Windows.Forms.Label
        Me.lblBonusyFreeB0 = New System.Windows.Forms.Label
        Me.lblVyhraVtoT0 = New System.Windows.Forms.Label
        Me.lblKoeZloSaKa0 = New System.Windows.Forms.Label
        Me.lblVyhraVto0 = New System.Windows.Forms.Label
        Me.chkMeUpDo0 = New System.Windows.Forms.CheckBox
        Me.lblKod_MeVto0 = New System.Windows.Forms.Label
        Me.lblVsazMe0 = New System.Windows.Forms.Label
        Me.lblTypKurzuInfo0 = New System.Windows.Forms.Label
        Me.numKurzUpDo0 = New System.Windows.Forms.NumericUpDown
        Me.lblCastka_Kod_Me0 = New System.Windows.Forms.Label
        Me.txtKoeZloSaKa0 = New System.Windows.Forms.TextBox
        Me.txtVyhO_Vto0 = New System.Windows.Forms.TextBox
        Me.txtVyhT_Vto0 = New System.Windows.Forms.TextBox
        Me.txtVsazVto0 = New System.Windows.Forms.TextBox
        Me.txtVsazMe0 = New System.Windows.Forms.TextBox
        Me.txtHodKur0 = New System.Windows.Forms.TextBox
        Me.cmbSAKAtypKur0 = New System.Windows.Forms.ComboBox
        Me.cmbBoEx0 = New System.Windows.Forms.ComboBox
        Me.lblVyhrEur0 = New System.Windows.Forms.Label
        Me.lblCastkaFix0 = New System.Windows.Forms.Label
        Me.lblBonusySeparH0 = New System.Windows.Forms.Label
        Me.lblBonusySeparD0 = New System.Windows.Forms.Label
        Me.lblO0 = New System.Windows.Forms.Label
        Me.lblT0 = New System.Windows.Forms.Label
        Me.grbSazka1 = New System.Windows.Forms.GroupBox
        Me.lblKurzPom1 = New System.Windows.Forms.Label
        Me.butInfoB = New System.Windows.Forms.Button
        Me.txtVyhrEur1 = New System.Windows.Forms.TextBox
        Me.lblKurz1 = New System.Windows.Forms.Label
        Me.lblVsazenoVto1 = New System.Windows.Forms.Label
        Me.txtVyhraDet1 = New System.Windows.Forms.TextBox
        Me.numUpDoVsazVto1 = New System.Windows.Forms.NumericUpDown
        Me.lblVyhraVtoO1 = New System.Windows.Forms.Label
        Me.lblVsazEur1 = New System.Windows.Forms.Label
        Me.lblBonusyFreeB1 = New System.Windows.Forms.Label
        Me.lblVyhraVto1 = New System.Windows.Forms.Label
        Me.lblKoeZloSaKa1 = New System.Windows.Forms.Label
        Me.lblVyhraVtoT1 = New System.Windows.Forms.Label
        Me.chkMeUpDo1 = New System.Windows.Forms.CheckBox
        Me.lblKod_MeVto1 = New System.Windows.Forms.Label
        Me.lblCastkaFix1 = New System.Windows.Forms.Label
        Me.lblVsazMe1 = New System.Windows.Forms.Label
        Me.lblTypKurzuInfo1 = New System.Windows.Forms.Label
        Me.numKurzUpDo1 = New System.Windows.Forms.NumericUpDown
        Me.lblCastka_Kod_Me1 = New System.Windows.Forms.Label
        Me.txtKoeZloSaKa1 = New System.Windows.Forms.TextBox
        Me.txtVyhO_Vto1 = New System.Windows.Forms.TextBox
        Me.txtVyhT_Vto1 = New System.Windows.Forms.TextBox
        Me.txtVsazVto1 = New System.Windows.Forms.TextBox
        Me.txtVsazMe1 = New System.Windows.Forms.TextBox
        Me.txtHodKur1 = New System.Windows.Forms.TextBox
        Me.cmbSAKAtypKur1 = New System.Windows.Forms.ComboBox
        Me.cmbBoEx1 = New System.Windows.Forms.ComboBox
        Me.lblVyhrEur1 = New System.Windows.Forms.Label
        Me.lblBonusySeparH1 = New System.Windows.Forms.Label
        Me.lblBonusySeparD1 = New System.Windows.Forms.Label
        Me.lblO1 = New System.Windows.Forms.Label
        Me.lblT1 = New System.Windows.Forms.Label
        Me.lblSAKAtypKur1 = New System.Windows.Forms.Label
        Me.grbSazka2 = New System.Windows.Forms.GroupBox
        Me.lblKurzPom2 = New System.Windows.Forms.Label
        Me.butInfoC = New System.Windows.Forms.Button
        Me.txtVyhrEur2 = New System.Windows.Forms.TextBox
        Me.lblKurz2 = New System.Windows.Forms.Label
        Me.lblVsazenoVto2 = New System.Windows.Forms.Label
        Me.lblSAKAtypKur2 = New System.Windows.Forms.Label
        Me.txtVyhraDet2 = New System.Windows.Forms.TextBox
        Me.numUpDoVsazVto2 = New System.Windows.Forms.NumericUpDown
        Me.lblVyhraVtoO2 = New System.Windows.Forms.Label
        Me.lblVsazEur2 = New System.Windows.Forms.Label
        Me.lblBonusyFreeB2 = New System.Windows.Forms.Label
        Me.lblVyhraVto2 = New System.Windows.Forms.Label
        Me.lblKoeZloSaKa2 = New System.Windows.Forms.Label
        Me.lblVyhraVtoT2 = New System.Windows.Forms.Label
        Me.chkMeUpDo2 = New System.Windows.Forms.CheckBox
        Me.lblKod_MeVto2 = New System.Windows.Forms.Label
        Me.lblCastkaFix2 = New System.Windows.Forms.Label
        Me.lblVsazMe2 = New System.Windows.Forms.Label
        Me.lblTypKurzuInfo2 = New System.Windows.Forms.Label
        Me.numKurzUpDo2 = New System.Windows.Forms.NumericUpDown
        Me.lblCastka_Kod_Me2 = New System.Windows.Forms.Label
        Me.txtKoeZloSaKa2 = New System.Windows.Forms.TextBox
        Me.txtVyhO_Vto2 = New System.Windows.Forms.TextBox
        Me.txtVyhT_Vto2 = New System.Windows.Forms.TextBox
        Me.txtVsazVto2 = New System.Windows.Forms.TextBox
        Me.txtVsazMe2 = New System.Windows.Forms.TextBox
        Me.txtHodKur2 = New System.Windows.Forms.TextBox
        Me.cmbSAKAtypKur2 = New System.Windows.Forms.ComboBox
        Me.cmbBoEx2 = New System.Windows.Forms.ComboBox
        Me.lblVyhrEur2 = New System.Windows.Forms.Label
        Me.lblBonusySeparH2 = New System.Windows.Forms.Label
        Me.lblBonusySeparD2 = New System.Windows.Forms.Label
        Me.lblO2 = New System.Windows.Forms.Label
        Me.lblT02 = New System.Windows.Forms.Label
        Me.grbSazka3 = New System.Windows.Forms.GroupBox
        Me.lblKurzPom3 = New System.Windows.Forms.Label
        Me.butInfoD = New System.Windows.Forms.Button
        Me.txtVyhrEur3 = New System.Windows.Forms.TextBox
        Me.lblKurz3 = New System.Windows.Forms.Label
        Me.lblVsazenoVto3 = New System.Windows.Forms.Label
        Me.lblSAKAtypKur3 = New System.Windows.Forms.Label
        Me.txtVyhraDet3 = New System.Windows.Forms.TextBox
        Me.numUpDoVsazVto3 = New System.Windows.Forms.NumericUpDown
        Me.lblVyhraVtoO3 = New System.Windows.Forms.Label
        Me.lblVsazEur3 = New System.Windows.Forms.Label
        Me.lblBonusyFreeB3 = New System.Windows.Forms.Label
        Me.lblVyhraVto3 = New System.Windows.Forms.Label
        Me.lblKoeZloSaKa3 = New System.Windows.Forms.Label
        Me.lblVyhraVtoT3 = New System.Windows.Forms.Label
        Me.chkMeUpDo3 = New System.Windows.Forms.CheckBox
        Me.lblKod_MeVto3 = New System.Windows.Forms.Label
        Me.lblCastkaFix3 = New System.Windows.Forms.Label
        Me.lblVsazMe3 = New System.Windows.Forms.Label
        Me.lblTypKurzuInfo3 = New System.Windows.Forms.Label
        Me.numKurzUpDo3 = New System.Windows.Forms.NumericUpDown
        Me.lblCastka_Kod_Me3 = New System.Windows.Forms.Label
        Me.txtKoeZloSaKa3 = New System.Windows.Forms.TextBox
        Me.txtVyhO_Vto3 = New System.Windows.Forms.TextBox
        Me.txtVyhT_Vto3 = New System.Windows.Forms.TextBox
        Me.txtVsazVto3 = New System.Windows.Forms.TextBox
        Me.txtVsazMe3 = New System.Windows.Forms.TextBox
        Me.txtHodKur3 = New System.Windows.Forms.TextBox
        Me.cmbSAKAtypKur3 = New System.Windows.Forms.ComboBox
        Me.cmbBoEx3 = New System.Windows.Forms.ComboBox
        Me.lblVyhrEur3 = New System.Windows.Forms.Label
        Me.lblBonusySeparH3 = New System.Windows.Forms.Label
        Me.lblBonusySeparD3 = New System.Windows.Forms.Label
        Me.lblO3 = New System.Windows.Forms.Label
        Me.lblT3 = New System.Windows.Forms.Label
        Me.grbCelkem = New System.Windows.Forms.GroupBox
        Me.lblCelkVyhraEurCom = New System.Windows.Forms.Label
        Me.txtCelkVyhraEurCom = New System.Windows.Forms.TextBox
        Me.txtCelkKoefZlodCom = New System.Windows.Forms.TextBox
        Me.lblCelkKoefZlodCom = New System.Windows.Forms.Label
        Me.txtCelkVsazEurCom = New System.Windows.Forms.TextBox
        Me.lblCelkVsazEurCom = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PanelHlav = New System.Windows.Forms.Panel
        Me.txtLeague50 = New System.Windows.Forms.TextBox
        Me.lblLeague50 = New System.Windows.Forms.Label
        Me.lblIDzapasu = New System.Windows.Forms.Label
        Me.txtTipVyhratJEN_VKLAD_03 = New System.Windows.Forms.TextBox
        Me.num15minUpDo = New System.Windows.Forms.NumericUpDown
        Me.num1denUpDo = New System.Windows.Forms.NumericUpDown
        Me.txtMatchDescr = New System.Windows.Forms.TextBox
        Me.lblMatchDescr2 = New System.Windows.Forms.Label
        Me.txtMatchDescr3 = New System.Windows.Forms.TextBox
        Me.cmdStartZitra = New System.Windows.Forms.Button
        Me.cmdStartDnes = New System.Windows.Forms.Button
        Me.txtMatchStartCasHH = New System.Windows.Forms.TextBox
        Me.lblCasDvoj = New System.Windows.Forms.Label
        Me.txtMatchStartCasMM = New System.Windows.Forms.TextBox
        Me.txtMatchStartDatYYYY = New System.Windows.Forms.TextBox
        Me.cmbMatchStartDatMes = New System.Windows.Forms.ComboBox
        Me.txtMatchStartDatDD = New System.Windows.Forms.TextBox
        Me.lblMatchStartDatum = New System.Windows.Forms.Label
        Me.lblMatchStart = New System.Windows.Forms.Label
        Me.lblMatchDescr = New System.Windows.Forms.Label
        Me.grbKorVsaz = New System.Windows.Forms.GroupBox
        Me.cmd10Min = New System.Windows.Forms.Button
        Me.cmd10Plu = New System.Windows.Forms.Button
        Me.cmd5Min = New System.Windows.Forms.Button
        Me.cmd5Plu = New System.Windows.Forms.Button
        Me.cmd3Min = New System.Windows.Forms.Button
        Me.cmd3Plu = New System.Windows.Forms.Button
        Me.cmd1Min = New System.Windows.Forms.Button
        Me.cmd1Plu = New System.Windows.Forms.Button
        Me.cmd01Min = New System.Windows.Forms.Button
        Me.cmd01Plu = New System.Windows.Forms.Button
        Me.cmd001Min = New System.Windows.Forms.Button
        Me.cmdVsazCelkSUMA = New System.Windows.Forms.Button
        Me.panJednVkl = New System.Windows.Forms.Panel
        Me.optJednVklEUR = New System.Windows.Forms.RadioButton
        Me.optJednVklProc = New System.Windows.Forms.RadioButton
        Me.cmd001Plu = New System.Windows.Forms.Button
        Me.txtDesCislo = New System.Windows.Forms.TextBox
        Me.cmdVsazCelkKOEF = New System.Windows.Forms.Button
        Me.cmdVyrovnat = New System.Windows.Forms.Button
        Me.cmdDefault = New System.Windows.Forms.Button
        Me.lblDesCislo = New System.Windows.Forms.Label
        Me.txtVstup = New System.Windows.Forms.TextBox
        Me.lblVstup = New System.Windows.Forms.Label
        Me.GroupBoxT1X2 = New System.Windows.Forms.GroupBox
        Me.butUlozT1X2 = New System.Windows.Forms.Button
        Me.butUlozJakoT1X2 = New System.Windows.Forms.Button
        Me.butNactiT1X2 = New System.Windows.Forms.Button
        Me.GroupBoxEVIS = New System.Windows.Forms.GroupBox
        Me.butUlozJakoEVIS = New System.Windows.Forms.Button
        Me.butUlozEVIS = New System.Windows.Forms.Button
        Me.grbSazka0.SuspendLayout()
        CType(Me.numUpDoVsazVto0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKurzUpDo0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSazka1.SuspendLayout()
        CType(Me.numUpDoVsazVto1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKurzUpDo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSazka2.SuspendLayout()
        CType(Me.numUpDoVsazVto2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKurzUpDo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSazka3.SuspendLayout()
        CType(Me.numUpDoVsazVto3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKurzUpDo3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbCelkem.SuspendLayout()
        Me.PanelHlav.SuspendLayout()
        CType(Me.num15minUpDo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num1denUpDo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbKorVsaz.SuspendLayout()
        Me.panJednVkl.SuspendLayout()
        Me.GroupBoxT1X2.SuspendLayout()
        Me.GroupBoxEVIS.SuspendLayout()
        Me.SuspendLayout()
        'grbSazka0
        Me.grbSazka0.BackColor = System.Drawing.SystemColors.ControlLight
        Me.grbSazka0.Controls.Add(Me.lblKurzPom0)
        Me.grbSazka0.Controls.Add(Me.butInfoA)
        Me.grbSazka0.Controls.Add(Me.txtVyhrEur0)
        Me.grbSazka0.Controls.Add(Me.lblKurz0)
        Me.grbSazka0.Controls.Add(Me.lblVsazenoVto0)
        Me.grbSazka0.Controls.Add(Me.lblSAKAtypKur0)
        Me.grbSazka0.Controls.Add(Me.txtVyhraDet0)
        Me.grbSazka0.Controls.Add(Me.numUpDoVsazVto0)
        Me.grbSazka0.Controls.Add(Me.lblVyhraVtoO0)
        Me.grbSazka0.Controls.Add(Me.lblVsazEur0)
        Me.grbSazka0.Controls.Add(Me.lblBonusyFreeB0)
        Me.grbSazka0.Controls.Add(Me.lblVyhraVtoT0)
        Me.grbSazka0.Controls.Add(Me.lblKoeZloSaKa0)
        Me.grbSazka0.Controls.Add(Me.lblVyhraVto0)
        Me.grbSazka0.Controls.Add(Me.chkMeUpDo0)
        Me.grbSazka0.Controls.Add(Me.lblKod_MeVto0)
        Me.grbSazka0.Controls.Add(Me.lblVsazMe0)
        Me.grbSazka0.Controls.Add(Me.lblTypKurzuInfo0)
        Me.grbSazka0.Controls.Add(Me.numKurzUpDo0)
        Me.grbSazka0.Controls.Add(Me.lblCastka_Kod_Me0)
        Me.grbSazka0.Controls.Add(Me.txtKoeZloSaKa0)
        Me.grbSazka0.Controls.Add(Me.txtVyhO_Vto0)
        Me.grbSazka0.Controls.Add(Me.txtVyhT_Vto0)
        Me.grbSazka0.Controls.Add(Me.txtVsazVto0)
        Me.grbSazka0.Controls.Add(Me.txtVsazMe0)
        Me.grbSazka0.Controls.Add(Me.txtHodKur0)
        Me.grbSazka0.Controls.Add(Me.cmbSAKAtypKur0)
        Me.grbSazka0.Controls.Add(Me.cmbBoEx0)
        Me.grbSazka0.Controls.Add(Me.lblVyhrEur0)
        Me.grbSazka0.Controls.Add(Me.lblCastkaFix0)
        Me.grbSazka0.Controls.Add(Me.lblBonusySeparH0)
        Me.grbSazka0.Controls.Add(Me.lblBonusySeparD0)
        Me.grbSazka0.Controls.Add(Me.lblO0)
        Me.grbSazka0.Controls.Add(Me.lblT0)
        Me.grbSazka0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grbSazka0.Location = New System.Drawing.Point(2, 69)
        Me.grbSazka0.Name = "grbSazka0"
        Me.grbSazka0.Size = New System.Drawing.Size(243, 246)
        Me.grbSazka0.TabIndex = 100
        Me.grbSazka0.TabStop = False
        Me.grbSazka0.Text = " Sázka ""A"" "
        Me.grbSazka0.Visible = False
        'lblKurzPom0
        Me.lblKurzPom0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKurzPom0.Location = New System.Drawing.Point(128, 71)
        Me.lblKurzPom0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKurzPom0.Name = "lblKurzPom0"
        Me.lblKurzPom0.Size = New System.Drawing.Size(59, 16)
        Me.lblKurzPom0.TabIndex = 15
        Me.lblKurzPom0.Text = "N.nn"
        Me.lblKurzPom0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'butInfoA
        Me.butInfoA.ForeColor = System.Drawing.Color.Blue
        Me.butInfoA.Location = New System.Drawing.Point(160, 0)
        Me.butInfoA.Name = "butInfoA"
        Me.butInfoA.Size = New System.Drawing.Size(40, 25)
        Me.butInfoA.TabIndex = 917
        Me.butInfoA.Text = "Info"
        Me.butInfoA.UseVisualStyleBackColor = True
        'txtVyhrEur0
        Me.txtVyhrEur0.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtVyhrEur0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVyhrEur0.Location = New System.Drawing.Point(75, 178)
        Me.txtVyhrEur0.Name = "txtVyhrEur0"
        Me.txtVyhrEur0.Size = New System.Drawing.Size(53, 21)
        Me.txtVyhrEur0.TabIndex = 196
        'lblKurz0
        Me.lblKurz0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKurz0.Location = New System.Drawing.Point(147, 30)
        Me.lblKurz0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKurz0.Name = "lblKurz0"
        Me.lblKurz0.Size = New System.Drawing.Size(36, 16)
        Me.lblKurz0.TabIndex = 12
        Me.lblKurz0.Text = "Kurz"
        Me.lblKurz0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblVsazenoVto0
        Me.lblVsazenoVto0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVsazenoVto0.Location = New System.Drawing.Point(2, 113)
        Me.lblVsazenoVto0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVsazenoVto0.Name = "lblVsazenoVto0"
        Me.lblVsazenoVto0.Size = New System.Drawing.Size(52, 16)
        Me.lblVsazenoVto0.TabIndex = 200
        Me.lblVsazenoVto0.Text = "Vsazeno"
        Me.lblVsazenoVto0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVsazenoVto0.Visible = False
        'lblSAKAtypKur0
        Me.lblSAKAtypKur0.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblSAKAtypKur0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSAKAtypKur0.Location = New System.Drawing.Point(19, 15)
        Me.lblSAKAtypKur0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSAKAtypKur0.Name = "lblSAKAtypKur0"
        Me.lblSAKAtypKur0.Size = New System.Drawing.Size(136, 19)
        Me.lblSAKAtypKur0.TabIndex = 916
        Me.lblSAKAtypKur0.Text = "cmbSAKAtypKur0"
        Me.lblSAKAtypKur0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtVyhraDet0
        Me.txtVyhraDet0.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtVyhraDet0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVyhraDet0.Location = New System.Drawing.Point(3, 204)
        Me.txtVyhraDet0.Multiline = True
        Me.txtVyhraDet0.Name = "txtVyhraDet0"
        Me.txtVyhraDet0.Size = New System.Drawing.Size(237, 37)
        Me.txtVyhraDet0.TabIndex = 913
        Me.txtVyhraDet0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'numUpDoVsazVto0
        Me.numUpDoVsazVto0.Location = New System.Drawing.Point(1, 152)
        Me.numUpDoVsazVto0.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDoVsazVto0.Name = "numUpDoVsazVto0"
        Me.numUpDoVsazVto0.Size = New System.Drawing.Size(18, 22)
        Me.numUpDoVsazVto0.TabIndex = 912
        Me.numUpDoVsazVto0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numUpDoVsazVto0.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numUpDoVsazVto0.Visible = False
        'lblVyhraVtoO0
        Me.lblVyhraVtoO0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyhraVtoO0.Location = New System.Drawing.Point(180, 144)
        Me.lblVyhraVtoO0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVyhraVtoO0.Name = "lblVyhraVtoO0"
        Me.lblVyhraVtoO0.Size = New System.Drawing.Size(60, 16)
        Me.lblVyhraVtoO0.TabIndex = 199
        Me.lblVyhraVtoO0.Text = "Výhra O"
        Me.lblVyhraVtoO0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVyhraVtoO0.Visible = False
        'lblVsazEur0
        Me.lblVsazEur0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVsazEur0.Location = New System.Drawing.Point(181, 87)
        Me.lblVsazEur0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVsazEur0.Name = "lblVsazEur0"
        Me.lblVsazEur0.Size = New System.Drawing.Size(59, 16)
        Me.lblVsazEur0.TabIndex = 26
        Me.lblVsazEur0.Text = "Vsaz Eur"
        Me.lblVsazEur0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblBonusyFreeB0
        Me.lblBonusyFreeB0.AutoSize = True
        Me.lblBonusyFreeB0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBonusyFreeB0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBonusyFreeB0.Location = New System.Drawing.Point(5, 97)
        Me.lblBonusyFreeB0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBonusyFreeB0.Name = "lblBonusyFreeB0"
        Me.lblBonusyFreeB0.Size = New System.Drawing.Size(127, 13)
        Me.lblBonusyFreeB0.TabIndex = 24
        Me.lblBonusyFreeB0.Text = "Bonusy, Free, Další :"
        Me.lblBonusyFreeB0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBonusyFreeB0.Visible = False
        'lblVyhraVtoT0
        Me.lblVyhraVtoT0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyhraVtoT0.Location = New System.Drawing.Point(180, 121)
        Me.lblVyhraVtoT0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVyhraVtoT0.Name = "lblVyhraVtoT0"
        Me.lblVyhraVtoT0.Size = New System.Drawing.Size(60, 16)
        Me.lblVyhraVtoT0.TabIndex = 22
        Me.lblVyhraVtoT0.Text = "Výhra T"
        Me.lblVyhraVtoT0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVyhraVtoT0.Visible = False
        'lblKoeZloSaKa0
        Me.lblKoeZloSaKa0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKoeZloSaKa0.Location = New System.Drawing.Point(134, 181)
        Me.lblKoeZloSaKa0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKoeZloSaKa0.Name = "lblKoeZloSaKa0"
        Me.lblKoeZloSaKa0.Size = New System.Drawing.Size(48, 16)
        Me.lblKoeZloSaKa0.TabIndex = 20
        Me.lblKoeZloSaKa0.Text = "Koef[%]"
        Me.lblKoeZloSaKa0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblVyhraVto0
        Me.lblVyhraVto0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyhraVto0.Location = New System.Drawing.Point(52, 129)
        Me.lblVyhraVto0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVyhraVto0.Name = "lblVyhraVto0"
        Me.lblVyhraVto0.Size = New System.Drawing.Size(43, 16)
        Me.lblVyhraVto0.TabIndex = 19
        Me.lblVyhraVto0.Text = "Výhra"
        Me.lblVyhraVto0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVyhraVto0.Visible = False
        'chkMeUpDo0
        Me.chkMeUpDo0.Location = New System.Drawing.Point(222, 11)
        Me.chkMeUpDo0.Name = "chkMeUpDo0"
        Me.chkMeUpDo0.Size = New System.Drawing.Size(16, 20)
        Me.chkMeUpDo0.TabIndex = 114
        Me.chkMeUpDo0.Text = "Fix"
        Me.chkMeUpDo0.UseVisualStyleBackColor = True
        'lblKod_MeVto0
        Me.lblKod_MeVto0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKod_MeVto0.Location = New System.Drawing.Point(22, 149)
        Me.lblKod_MeVto0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKod_MeVto0.Name = "lblKod_MeVto0"
        Me.lblKod_MeVto0.Size = New System.Drawing.Size(35, 16)
        Me.lblKod_MeVto0.TabIndex = 18
        Me.lblKod_MeVto0.Text = "[Eur]"
        Me.lblKod_MeVto0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKod_MeVto0.Visible = False
        'lblVsazMe0
        Me.lblVsazMe0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVsazMe0.Location = New System.Drawing.Point(181, 71)
        Me.lblVsazMe0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVsazMe0.Name = "lblVsazMe0"
        Me.lblVsazMe0.Size = New System.Drawing.Size(61, 16)
        Me.lblVsazMe0.TabIndex = 16
        Me.lblVsazMe0.Text = "Vsaz Me"
        Me.lblVsazMe0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblTypKurzuInfo0
        Me.lblTypKurzuInfo0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTypKurzuInfo0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTypKurzuInfo0.Location = New System.Drawing.Point(3, 71)
        Me.lblTypKurzuInfo0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTypKurzuInfo0.Name = "lblTypKurzuInfo0"
        Me.lblTypKurzuInfo0.Size = New System.Drawing.Size(120, 16)
        Me.lblTypKurzuInfo0.TabIndex = 14
        Me.lblTypKurzuInfo0.Text = "ABC1234"
        Me.lblTypKurzuInfo0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'numKurzUpDo0
        Me.numKurzUpDo0.Location = New System.Drawing.Point(128, 25)
        Me.numKurzUpDo0.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numKurzUpDo0.Name = "numKurzUpDo0"
        Me.numKurzUpDo0.Size = New System.Drawing.Size(18, 22)
        Me.numKurzUpDo0.TabIndex = 112
        Me.numKurzUpDo0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numKurzUpDo0.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'lblCastka_Kod_Me0
        Me.lblCastka_Kod_Me0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCastka_Kod_Me0.Location = New System.Drawing.Point(178, 30)
        Me.lblCastka_Kod_Me0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCastka_Kod_Me0.Name = "lblCastka_Kod_Me0"
        Me.lblCastka_Kod_Me0.Size = New System.Drawing.Size(67, 16)
        Me.lblCastka_Kod_Me0.TabIndex = 13
        Me.lblCastka_Kod_Me0.Text = "Částka[Eur]"
        Me.lblCastka_Kod_Me0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'txtKoeZloSaKa0
        Me.txtKoeZloSaKa0.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtKoeZloSaKa0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKoeZloSaKa0.Location = New System.Drawing.Point(182, 178)
        Me.txtKoeZloSaKa0.Name = "txtKoeZloSaKa0"
        Me.txtKoeZloSaKa0.Size = New System.Drawing.Size(50, 21)
        Me.txtKoeZloSaKa0.TabIndex = 193
        Me.txtKoeZloSaKa0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtVyhO_Vto0
        Me.txtVyhO_Vto0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVyhO_Vto0.Location = New System.Drawing.Point(104, 140)
        Me.txtVyhO_Vto0.Name = "txtVyhO_Vto0"
        Me.txtVyhO_Vto0.Size = New System.Drawing.Size(76, 21)
        Me.txtVyhO_Vto0.TabIndex = 176
        Me.txtVyhO_Vto0.Visible = False
        'txtVyhT_Vto0
        Me.txtVyhT_Vto0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVyhT_Vto0.Location = New System.Drawing.Point(104, 117)
        Me.txtVyhT_Vto0.Name = "txtVyhT_Vto0"
        Me.txtVyhT_Vto0.Size = New System.Drawing.Size(76, 21)
        Me.txtVyhT_Vto0.TabIndex = 174
        Me.txtVyhT_Vto0.Visible = False
        'txtVsazVto0
        Me.txtVsazVto0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVsazVto0.Location = New System.Drawing.Point(1, 130)
        Me.txtVsazVto0.Name = "txtVsazVto0"
        Me.txtVsazVto0.Size = New System.Drawing.Size(48, 21)
        Me.txtVsazVto0.TabIndex = 172
        Me.txtVsazVto0.Visible = False
        'txtVsazMe0
        Me.txtVsazMe0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVsazMe0.Location = New System.Drawing.Point(188, 48)
        Me.txtVsazMe0.Name = "txtVsazMe0"
        Me.txtVsazMe0.Size = New System.Drawing.Size(54, 21)
        Me.txtVsazMe0.TabIndex = 138
        Me.txtVsazMe0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtHodKur0
        Me.txtHodKur0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtHodKur0.Location = New System.Drawing.Point(149, 48)
        Me.txtHodKur0.Name = "txtHodKur0"
        Me.txtHodKur0.Size = New System.Drawing.Size(40, 21)
        Me.txtHodKur0.TabIndex = 136
        Me.txtHodKur0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'cmbSAKAtypKur0
        Me.cmbSAKAtypKur0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbSAKAtypKur0.FormattingEnabled = True
        Me.cmbSAKAtypKur0.Location = New System.Drawing.Point(0, 47)
        Me.cmbSAKAtypKur0.Name = "cmbSAKAtypKur0"
        Me.cmbSAKAtypKur0.Size = New System.Drawing.Size(150, 23)
        Me.cmbSAKAtypKur0.TabIndex = 134
        'cmbBoEx0
        Me.cmbBoEx0.DropDownWidth = 50
        Me.cmbBoEx0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbBoEx0.FormattingEnabled = True
        Me.cmbBoEx0.Location = New System.Drawing.Point(0, 23)
        Me.cmbBoEx0.Name = "cmbBoEx0"
        Me.cmbBoEx0.Size = New System.Drawing.Size(18, 23)
        Me.cmbBoEx0.TabIndex = 132
        'lblVyhrEur0
        Me.lblVyhrEur0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyhrEur0.Location = New System.Drawing.Point(5, 181)
        Me.lblVyhrEur0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVyhrEur0.Name = "lblVyhrEur0"
        Me.lblVyhrEur0.Size = New System.Drawing.Size(71, 16)
        Me.lblVyhrEur0.TabIndex = 21
        Me.lblVyhrEur0.Text = "Výhra[Eur]"
        Me.lblVyhrEur0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblCastkaFix0
        Me.lblCastkaFix0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCastkaFix0.Location = New System.Drawing.Point(201, 12)
        Me.lblCastkaFix0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCastkaFix0.Name = "lblCastkaFix0"
        Me.lblCastkaFix0.Size = New System.Drawing.Size(22, 16)
        Me.lblCastkaFix0.TabIndex = 17
        Me.lblCastkaFix0.Text = "Fix"
        Me.lblCastkaFix0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblBonusySeparH0
        Me.lblBonusySeparH0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBonusySeparH0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBonusySeparH0.Location = New System.Drawing.Point(80, 100)
        Me.lblBonusySeparH0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBonusySeparH0.Name = "lblBonusySeparH0"
        Me.lblBonusySeparH0.Size = New System.Drawing.Size(160, 16)
        Me.lblBonusySeparH0.TabIndex = 25
        Me.lblBonusySeparH0.Text = "--------------------------------------------------"
        Me.lblBonusySeparH0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblBonusySeparH0.Visible = False
        'lblBonusySeparD0
        Me.lblBonusySeparD0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBonusySeparD0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBonusySeparD0.Location = New System.Drawing.Point(-7, 161)
        Me.lblBonusySeparD0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBonusySeparD0.Name = "lblBonusySeparD0"
        Me.lblBonusySeparD0.Size = New System.Drawing.Size(247, 16)
        Me.lblBonusySeparD0.TabIndex = 27
        Me.lblBonusySeparD0.Text = "------------------------------------------------------------------------------------" & _
            "------"
        Me.lblBonusySeparD0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBonusySeparD0.Visible = False
        'lblO0
        Me.lblO0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblO0.Location = New System.Drawing.Point(90, 142)
        Me.lblO0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblO0.Name = "lblO0"
        Me.lblO0.Size = New System.Drawing.Size(18, 16)
        Me.lblO0.TabIndex = 198
        Me.lblO0.Text = "O:"
        Me.lblO0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblO0.Visible = False
        'lblT0
        Me.lblT0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblT0.Location = New System.Drawing.Point(90, 119)
        Me.lblT0.Margin = New System.Windows.Forms.Padding(0)
        Me.lblT0.Name = "lblT0"
        Me.lblT0.Size = New System.Drawing.Size(18, 16)
        Me.lblT0.TabIndex = 197
        Me.lblT0.Text = "T:"
        Me.lblT0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblT0.Visible = False
        'grbSazka1
        Me.grbSazka1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.grbSazka1.Controls.Add(Me.lblKurzPom1)
        Me.grbSazka1.Controls.Add(Me.butInfoB)
        Me.grbSazka1.Controls.Add(Me.txtVyhrEur1)
        Me.grbSazka1.Controls.Add(Me.lblKurz1)
        Me.grbSazka1.Controls.Add(Me.lblVsazenoVto1)
        Me.grbSazka1.Controls.Add(Me.txtVyhraDet1)
        Me.grbSazka1.Controls.Add(Me.numUpDoVsazVto1)
        Me.grbSazka1.Controls.Add(Me.lblVyhraVtoO1)
        Me.grbSazka1.Controls.Add(Me.lblVsazEur1)
        Me.grbSazka1.Controls.Add(Me.lblBonusyFreeB1)
        Me.grbSazka1.Controls.Add(Me.lblVyhraVto1)
        Me.grbSazka1.Controls.Add(Me.lblKoeZloSaKa1)
        Me.grbSazka1.Controls.Add(Me.lblVyhraVtoT1)
        Me.grbSazka1.Controls.Add(Me.chkMeUpDo1)
        Me.grbSazka1.Controls.Add(Me.lblKod_MeVto1)
        Me.grbSazka1.Controls.Add(Me.lblCastkaFix1)
        Me.grbSazka1.Controls.Add(Me.lblVsazMe1)
        Me.grbSazka1.Controls.Add(Me.lblTypKurzuInfo1)
        Me.grbSazka1.Controls.Add(Me.numKurzUpDo1)
        Me.grbSazka1.Controls.Add(Me.lblCastka_Kod_Me1)
        Me.grbSazka1.Controls.Add(Me.txtKoeZloSaKa1)
        Me.grbSazka1.Controls.Add(Me.txtVyhO_Vto1)
        Me.grbSazka1.Controls.Add(Me.txtVyhT_Vto1)
        Me.grbSazka1.Controls.Add(Me.txtVsazVto1)
        Me.grbSazka1.Controls.Add(Me.txtVsazMe1)
        Me.grbSazka1.Controls.Add(Me.txtHodKur1)
        Me.grbSazka1.Controls.Add(Me.cmbSAKAtypKur1)
        Me.grbSazka1.Controls.Add(Me.cmbBoEx1)
        Me.grbSazka1.Controls.Add(Me.lblVyhrEur1)
        Me.grbSazka1.Controls.Add(Me.lblBonusySeparH1)
        Me.grbSazka1.Controls.Add(Me.lblBonusySeparD1)
        Me.grbSazka1.Controls.Add(Me.lblO1)
        Me.grbSazka1.Controls.Add(Me.lblT1)
        Me.grbSazka1.Controls.Add(Me.lblSAKAtypKur1)
        Me.grbSazka1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grbSazka1.Location = New System.Drawing.Point(248, 69)
        Me.grbSazka1.Name = "grbSazka1"
        Me.grbSazka1.Size = New System.Drawing.Size(243, 246)
        Me.grbSazka1.TabIndex = 200
        Me.grbSazka1.TabStop = False
        Me.grbSazka1.Text = " Sázka ""B"" "
        Me.grbSazka1.Visible = False
        'lblKurzPom1
        Me.lblKurzPom1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKurzPom1.Location = New System.Drawing.Point(128, 71)
        Me.lblKurzPom1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKurzPom1.Name = "lblKurzPom1"
        Me.lblKurzPom1.Size = New System.Drawing.Size(59, 16)
        Me.lblKurzPom1.TabIndex = 38
        Me.lblKurzPom1.Text = "N.nn"
        Me.lblKurzPom1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'butInfoB
        Me.butInfoB.ForeColor = System.Drawing.Color.Blue
        Me.butInfoB.Location = New System.Drawing.Point(160, 0)
        Me.butInfoB.Name = "butInfoB"
        Me.butInfoB.Size = New System.Drawing.Size(40, 25)
        Me.butInfoB.TabIndex = 918
        Me.butInfoB.Text = "Info"
        Me.butInfoB.UseVisualStyleBackColor = True
        'txtVyhrEur1
        Me.txtVyhrEur1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtVyhrEur1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVyhrEur1.Location = New System.Drawing.Point(74, 178)
        Me.txtVyhrEur1.Name = "txtVyhrEur1"
        Me.txtVyhrEur1.Size = New System.Drawing.Size(53, 21)
        Me.txtVyhrEur1.TabIndex = 296
        'lblKurz1
        Me.lblKurz1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKurz1.Location = New System.Drawing.Point(147, 30)
        Me.lblKurz1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKurz1.Name = "lblKurz1"
        Me.lblKurz1.Size = New System.Drawing.Size(36, 16)
        Me.lblKurz1.TabIndex = 35
        Me.lblKurz1.Text = "Kurz"
        Me.lblKurz1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblVsazenoVto1
        Me.lblVsazenoVto1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVsazenoVto1.Location = New System.Drawing.Point(2, 113)
        Me.lblVsazenoVto1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVsazenoVto1.Name = "lblVsazenoVto1"
        Me.lblVsazenoVto1.Size = New System.Drawing.Size(52, 16)
        Me.lblVsazenoVto1.TabIndex = 300
        Me.lblVsazenoVto1.Text = "Vsazeno"
        Me.lblVsazenoVto1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVsazenoVto1.Visible = False
        'txtVyhraDet1
        Me.txtVyhraDet1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtVyhraDet1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVyhraDet1.Location = New System.Drawing.Point(3, 204)
        Me.txtVyhraDet1.Multiline = True
        Me.txtVyhraDet1.Name = "txtVyhraDet1"
        Me.txtVyhraDet1.Size = New System.Drawing.Size(237, 37)
        Me.txtVyhraDet1.TabIndex = 914
        Me.txtVyhraDet1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'numUpDoVsazVto1
        Me.numUpDoVsazVto1.Location = New System.Drawing.Point(1, 152)
        Me.numUpDoVsazVto1.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDoVsazVto1.Name = "numUpDoVsazVto1"
        Me.numUpDoVsazVto1.Size = New System.Drawing.Size(18, 22)
        Me.numUpDoVsazVto1.TabIndex = 912
        Me.numUpDoVsazVto1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numUpDoVsazVto1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numUpDoVsazVto1.Visible = False
        'lblVyhraVtoO1
        Me.lblVyhraVtoO1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyhraVtoO1.Location = New System.Drawing.Point(180, 144)
        Me.lblVyhraVtoO1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVyhraVtoO1.Name = "lblVyhraVtoO1"
        Me.lblVyhraVtoO1.Size = New System.Drawing.Size(60, 16)
        Me.lblVyhraVtoO1.TabIndex = 299
        Me.lblVyhraVtoO1.Text = "Výhra O"
        Me.lblVyhraVtoO1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVyhraVtoO1.Visible = False
        'lblVsazEur1
        Me.lblVsazEur1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVsazEur1.Location = New System.Drawing.Point(181, 87)
        Me.lblVsazEur1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVsazEur1.Name = "lblVsazEur1"
        Me.lblVsazEur1.Size = New System.Drawing.Size(59, 16)
        Me.lblVsazEur1.TabIndex = 49
        Me.lblVsazEur1.Text = "Vsaz Eur"
        Me.lblVsazEur1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblBonusyFreeB1
        Me.lblBonusyFreeB1.AutoSize = True
        Me.lblBonusyFreeB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBonusyFreeB1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBonusyFreeB1.Location = New System.Drawing.Point(5, 97)
        Me.lblBonusyFreeB1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBonusyFreeB1.Name = "lblBonusyFreeB1"
        Me.lblBonusyFreeB1.Size = New System.Drawing.Size(127, 13)
        Me.lblBonusyFreeB1.TabIndex = 47
        Me.lblBonusyFreeB1.Text = "Bonusy, Free, Další :"
        Me.lblBonusyFreeB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBonusyFreeB1.Visible = False
        'lblVyhraVto1
        Me.lblVyhraVto1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyhraVto1.Location = New System.Drawing.Point(52, 129)
        Me.lblVyhraVto1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVyhraVto1.Name = "lblVyhraVto1"
        Me.lblVyhraVto1.Size = New System.Drawing.Size(43, 16)
        Me.lblVyhraVto1.TabIndex = 45
        Me.lblVyhraVto1.Text = "Výhra"
        Me.lblVyhraVto1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVyhraVto1.Visible = False
        'lblKoeZloSaKa1
        Me.lblKoeZloSaKa1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKoeZloSaKa1.Location = New System.Drawing.Point(134, 181)
        Me.lblKoeZloSaKa1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKoeZloSaKa1.Name = "lblKoeZloSaKa1"
        Me.lblKoeZloSaKa1.Size = New System.Drawing.Size(48, 16)
        Me.lblKoeZloSaKa1.TabIndex = 43
        Me.lblKoeZloSaKa1.Text = "Koef[%]"
        Me.lblKoeZloSaKa1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblVyhraVtoT1
        Me.lblVyhraVtoT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyhraVtoT1.Location = New System.Drawing.Point(180, 121)
        Me.lblVyhraVtoT1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVyhraVtoT1.Name = "lblVyhraVtoT1"
        Me.lblVyhraVtoT1.Size = New System.Drawing.Size(60, 16)
        Me.lblVyhraVtoT1.TabIndex = 42
        Me.lblVyhraVtoT1.Text = "Výhra T"
        Me.lblVyhraVtoT1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVyhraVtoT1.Visible = False
        'chkMeUpDo1
        Me.chkMeUpDo1.Location = New System.Drawing.Point(222, 11)
        Me.chkMeUpDo1.Name = "chkMeUpDo1"
        Me.chkMeUpDo1.Size = New System.Drawing.Size(16, 20)
        Me.chkMeUpDo1.TabIndex = 214
        Me.chkMeUpDo1.Text = "Fix"
        Me.chkMeUpDo1.UseVisualStyleBackColor = True
        'lblKod_MeVto1
        Me.lblKod_MeVto1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKod_MeVto1.Location = New System.Drawing.Point(22, 149)
        Me.lblKod_MeVto1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKod_MeVto1.Name = "lblKod_MeVto1"
        Me.lblKod_MeVto1.Size = New System.Drawing.Size(35, 16)
        Me.lblKod_MeVto1.TabIndex = 41
        Me.lblKod_MeVto1.Text = "[Eur]"
        Me.lblKod_MeVto1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKod_MeVto1.Visible = False
        'lblCastkaFix1
        Me.lblCastkaFix1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCastkaFix1.Location = New System.Drawing.Point(201, 12)
        Me.lblCastkaFix1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCastkaFix1.Name = "lblCastkaFix1"
        Me.lblCastkaFix1.Size = New System.Drawing.Size(22, 16)
        Me.lblCastkaFix1.TabIndex = 40
        Me.lblCastkaFix1.Text = "Fix"
        Me.lblCastkaFix1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblVsazMe1
        Me.lblVsazMe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVsazMe1.Location = New System.Drawing.Point(181, 71)
        Me.lblVsazMe1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVsazMe1.Name = "lblVsazMe1"
        Me.lblVsazMe1.Size = New System.Drawing.Size(61, 16)
        Me.lblVsazMe1.TabIndex = 39
        Me.lblVsazMe1.Text = "Vsaz Me"
        Me.lblVsazMe1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblTypKurzuInfo1
        Me.lblTypKurzuInfo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTypKurzuInfo1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTypKurzuInfo1.Location = New System.Drawing.Point(3, 71)
        Me.lblTypKurzuInfo1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTypKurzuInfo1.Name = "lblTypKurzuInfo1"
        Me.lblTypKurzuInfo1.Size = New System.Drawing.Size(120, 16)
        Me.lblTypKurzuInfo1.TabIndex = 37
        Me.lblTypKurzuInfo1.Text = "ABC1234"
        Me.lblTypKurzuInfo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'numKurzUpDo1
        Me.numKurzUpDo1.Location = New System.Drawing.Point(128, 25)
        Me.numKurzUpDo1.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numKurzUpDo1.Name = "numKurzUpDo1"
        Me.numKurzUpDo1.Size = New System.Drawing.Size(18, 22)
        Me.numKurzUpDo1.TabIndex = 212
        Me.numKurzUpDo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numKurzUpDo1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'lblCastka_Kod_Me1
        Me.lblCastka_Kod_Me1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCastka_Kod_Me1.Location = New System.Drawing.Point(177, 30)
        Me.lblCastka_Kod_Me1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCastka_Kod_Me1.Name = "lblCastka_Kod_Me1"
        Me.lblCastka_Kod_Me1.Size = New System.Drawing.Size(67, 16)
        Me.lblCastka_Kod_Me1.TabIndex = 36
        Me.lblCastka_Kod_Me1.Text = "Částka[Eur]"
        Me.lblCastka_Kod_Me1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'txtKoeZloSaKa1
        Me.txtKoeZloSaKa1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtKoeZloSaKa1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKoeZloSaKa1.Location = New System.Drawing.Point(182, 178)
        Me.txtKoeZloSaKa1.Name = "txtKoeZloSaKa1"
        Me.txtKoeZloSaKa1.Size = New System.Drawing.Size(50, 21)
        Me.txtKoeZloSaKa1.TabIndex = 293
        Me.txtKoeZloSaKa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtVyhO_Vto1
        Me.txtVyhO_Vto1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVyhO_Vto1.Location = New System.Drawing.Point(104, 140)
        Me.txtVyhO_Vto1.Name = "txtVyhO_Vto1"
        Me.txtVyhO_Vto1.Size = New System.Drawing.Size(76, 21)
        Me.txtVyhO_Vto1.TabIndex = 276
        Me.txtVyhO_Vto1.Visible = False
        'txtVyhT_Vto1
        Me.txtVyhT_Vto1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVyhT_Vto1.Location = New System.Drawing.Point(104, 117)
        Me.txtVyhT_Vto1.Name = "txtVyhT_Vto1"
        Me.txtVyhT_Vto1.Size = New System.Drawing.Size(76, 21)
        Me.txtVyhT_Vto1.TabIndex = 274
        Me.txtVyhT_Vto1.Visible = False
        'txtVsazVto1
        Me.txtVsazVto1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVsazVto1.Location = New System.Drawing.Point(1, 130)
        Me.txtVsazVto1.Name = "txtVsazVto1"
        Me.txtVsazVto1.Size = New System.Drawing.Size(48, 21)
        Me.txtVsazVto1.TabIndex = 272
        Me.txtVsazVto1.Visible = False
        'txtVsazMe1
        Me.txtVsazMe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVsazMe1.Location = New System.Drawing.Point(188, 48)
        Me.txtVsazMe1.Name = "txtVsazMe1"
        Me.txtVsazMe1.Size = New System.Drawing.Size(54, 21)
        Me.txtVsazMe1.TabIndex = 238
        Me.txtVsazMe1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtHodKur1
        Me.txtHodKur1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtHodKur1.Location = New System.Drawing.Point(149, 48)
        Me.txtHodKur1.Name = "txtHodKur1"
        Me.txtHodKur1.Size = New System.Drawing.Size(40, 21)
        Me.txtHodKur1.TabIndex = 236
        Me.txtHodKur1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'cmbSAKAtypKur1
        Me.cmbSAKAtypKur1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbSAKAtypKur1.FormattingEnabled = True
        Me.cmbSAKAtypKur1.Location = New System.Drawing.Point(0, 47)
        Me.cmbSAKAtypKur1.Name = "cmbSAKAtypKur1"
        Me.cmbSAKAtypKur1.Size = New System.Drawing.Size(150, 23)
        Me.cmbSAKAtypKur1.TabIndex = 234
        'cmbBoEx1
        Me.cmbBoEx1.DropDownWidth = 50
        Me.cmbBoEx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbBoEx1.FormattingEnabled = True
        Me.cmbBoEx1.Location = New System.Drawing.Point(0, 23)
        Me.cmbBoEx1.Name = "cmbBoEx1"
        Me.cmbBoEx1.Size = New System.Drawing.Size(18, 23)
        Me.cmbBoEx1.TabIndex = 232
        'lblVyhrEur1
        Me.lblVyhrEur1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyhrEur1.Location = New System.Drawing.Point(4, 181)
        Me.lblVyhrEur1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVyhrEur1.Name = "lblVyhrEur1"
        Me.lblVyhrEur1.Size = New System.Drawing.Size(71, 16)
        Me.lblVyhrEur1.TabIndex = 44
        Me.lblVyhrEur1.Text = "Výhra[Eur]"
        Me.lblVyhrEur1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblBonusySeparH1
        Me.lblBonusySeparH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBonusySeparH1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBonusySeparH1.Location = New System.Drawing.Point(80, 100)
        Me.lblBonusySeparH1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBonusySeparH1.Name = "lblBonusySeparH1"
        Me.lblBonusySeparH1.Size = New System.Drawing.Size(160, 16)
        Me.lblBonusySeparH1.TabIndex = 48
        Me.lblBonusySeparH1.Text = "--------------------------------------------------"
        Me.lblBonusySeparH1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblBonusySeparH1.Visible = False
        'lblBonusySeparD1
        Me.lblBonusySeparD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBonusySeparD1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBonusySeparD1.Location = New System.Drawing.Point(-6, 161)
        Me.lblBonusySeparD1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBonusySeparD1.Name = "lblBonusySeparD1"
        Me.lblBonusySeparD1.Size = New System.Drawing.Size(247, 16)
        Me.lblBonusySeparD1.TabIndex = 50
        Me.lblBonusySeparD1.Text = "------------------------------------------------------------------------------------" & _
            "------"
        Me.lblBonusySeparD1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBonusySeparD1.Visible = False
        'lblO1
        Me.lblO1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblO1.Location = New System.Drawing.Point(90, 142)
        Me.lblO1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblO1.Name = "lblO1"
        Me.lblO1.Size = New System.Drawing.Size(18, 16)
        Me.lblO1.TabIndex = 298
        Me.lblO1.Text = "O:"
        Me.lblO1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblO1.Visible = False
        'lblT1
        Me.lblT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblT1.Location = New System.Drawing.Point(90, 119)
        Me.lblT1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.Size = New System.Drawing.Size(18, 16)
        Me.lblT1.TabIndex = 297
        Me.lblT1.Text = "T:"
        Me.lblT1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblT1.Visible = False
        'lblSAKAtypKur1
        Me.lblSAKAtypKur1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblSAKAtypKur1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSAKAtypKur1.Location = New System.Drawing.Point(19, 15)
        Me.lblSAKAtypKur1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSAKAtypKur1.Name = "lblSAKAtypKur1"
        Me.lblSAKAtypKur1.Size = New System.Drawing.Size(136, 19)
        Me.lblSAKAtypKur1.TabIndex = 915
        Me.lblSAKAtypKur1.Text = "cmbSAKAtypKur1"
        Me.lblSAKAtypKur1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'grbSazka2
        Me.grbSazka2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.grbSazka2.Controls.Add(Me.lblKurzPom2)
        Me.grbSazka2.Controls.Add(Me.butInfoC)
        Me.grbSazka2.Controls.Add(Me.txtVyhrEur2)
        Me.grbSazka2.Controls.Add(Me.lblKurz2)
        Me.grbSazka2.Controls.Add(Me.lblVsazenoVto2)
        Me.grbSazka2.Controls.Add(Me.lblSAKAtypKur2)
        Me.grbSazka2.Controls.Add(Me.txtVyhraDet2)
        Me.grbSazka2.Controls.Add(Me.numUpDoVsazVto2)
        Me.grbSazka2.Controls.Add(Me.lblVyhraVtoO2)
        Me.grbSazka2.Controls.Add(Me.lblVsazEur2)
        Me.grbSazka2.Controls.Add(Me.lblBonusyFreeB2)
        Me.grbSazka2.Controls.Add(Me.lblVyhraVto2)
        Me.grbSazka2.Controls.Add(Me.lblKoeZloSaKa2)
        Me.grbSazka2.Controls.Add(Me.lblVyhraVtoT2)
        Me.grbSazka2.Controls.Add(Me.chkMeUpDo2)
        Me.grbSazka2.Controls.Add(Me.lblKod_MeVto2)
        Me.grbSazka2.Controls.Add(Me.lblCastkaFix2)
        Me.grbSazka2.Controls.Add(Me.lblVsazMe2)
        Me.grbSazka2.Controls.Add(Me.lblTypKurzuInfo2)
        Me.grbSazka2.Controls.Add(Me.numKurzUpDo2)
        Me.grbSazka2.Controls.Add(Me.lblCastka_Kod_Me2)
        Me.grbSazka2.Controls.Add(Me.txtKoeZloSaKa2)
        Me.grbSazka2.Controls.Add(Me.txtVyhO_Vto2)
        Me.grbSazka2.Controls.Add(Me.txtVyhT_Vto2)
        Me.grbSazka2.Controls.Add(Me.txtVsazVto2)
        Me.grbSazka2.Controls.Add(Me.txtVsazMe2)
        Me.grbSazka2.Controls.Add(Me.txtHodKur2)
        Me.grbSazka2.Controls.Add(Me.cmbSAKAtypKur2)
        Me.grbSazka2.Controls.Add(Me.cmbBoEx2)
        Me.grbSazka2.Controls.Add(Me.lblVyhrEur2)
        Me.grbSazka2.Controls.Add(Me.lblBonusySeparH2)
        Me.grbSazka2.Controls.Add(Me.lblBonusySeparD2)
        Me.grbSazka2.Controls.Add(Me.lblO2)
        Me.grbSazka2.Controls.Add(Me.lblT02)
        Me.grbSazka2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grbSazka2.Location = New System.Drawing.Point(494, 69)
        Me.grbSazka2.Name = "grbSazka2"
        Me.grbSazka2.Size = New System.Drawing.Size(243, 246)
        Me.grbSazka2.TabIndex = 300
        Me.grbSazka2.TabStop = False
        Me.grbSazka2.Text = " Sázka ""C"" "
        Me.grbSazka2.Visible = False
        'lblKurzPom2
        Me.lblKurzPom2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKurzPom2.Location = New System.Drawing.Point(128, 71)
        Me.lblKurzPom2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKurzPom2.Name = "lblKurzPom2"
        Me.lblKurzPom2.Size = New System.Drawing.Size(59, 16)
        Me.lblKurzPom2.TabIndex = 38
        Me.lblKurzPom2.Text = "N.nn"
        Me.lblKurzPom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'butInfoC
        Me.butInfoC.ForeColor = System.Drawing.Color.Blue
        Me.butInfoC.Location = New System.Drawing.Point(160, 0)
        Me.butInfoC.Name = "butInfoC"
        Me.butInfoC.Size = New System.Drawing.Size(40, 25)
        Me.butInfoC.TabIndex = 918
        Me.butInfoC.Text = "Info"
        Me.butInfoC.UseVisualStyleBackColor = True
        'txtVyhrEur2
        Me.txtVyhrEur2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtVyhrEur2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVyhrEur2.Location = New System.Drawing.Point(74, 178)
        Me.txtVyhrEur2.Name = "txtVyhrEur2"
        Me.txtVyhrEur2.Size = New System.Drawing.Size(53, 21)
        Me.txtVyhrEur2.TabIndex = 396
        'lblKurz2
        Me.lblKurz2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKurz2.Location = New System.Drawing.Point(147, 30)
        Me.lblKurz2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKurz2.Name = "lblKurz2"
        Me.lblKurz2.Size = New System.Drawing.Size(36, 16)
        Me.lblKurz2.TabIndex = 35
        Me.lblKurz2.Text = "Kurz"
        Me.lblKurz2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblVsazenoVto2
        Me.lblVsazenoVto2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVsazenoVto2.Location = New System.Drawing.Point(2, 113)
        Me.lblVsazenoVto2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVsazenoVto2.Name = "lblVsazenoVto2"
        Me.lblVsazenoVto2.Size = New System.Drawing.Size(52, 16)
        Me.lblVsazenoVto2.TabIndex = 400
        Me.lblVsazenoVto2.Text = "Vsazeno"
        Me.lblVsazenoVto2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVsazenoVto2.Visible = False
        'lblSAKAtypKur2
        Me.lblSAKAtypKur2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblSAKAtypKur2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSAKAtypKur2.Location = New System.Drawing.Point(19, 15)
        Me.lblSAKAtypKur2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSAKAtypKur2.Name = "lblSAKAtypKur2"
        Me.lblSAKAtypKur2.Size = New System.Drawing.Size(136, 19)
        Me.lblSAKAtypKur2.TabIndex = 917
        Me.lblSAKAtypKur2.Text = "cmbSAKAtypKur2"
        Me.lblSAKAtypKur2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtVyhraDet2
        Me.txtVyhraDet2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtVyhraDet2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVyhraDet2.Location = New System.Drawing.Point(3, 204)
        Me.txtVyhraDet2.Multiline = True
        Me.txtVyhraDet2.Name = "txtVyhraDet2"
        Me.txtVyhraDet2.Size = New System.Drawing.Size(237, 37)
        Me.txtVyhraDet2.TabIndex = 914
        Me.txtVyhraDet2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'numUpDoVsazVto2
        Me.numUpDoVsazVto2.Location = New System.Drawing.Point(1, 152)
        Me.numUpDoVsazVto2.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDoVsazVto2.Name = "numUpDoVsazVto2"
        Me.numUpDoVsazVto2.Size = New System.Drawing.Size(18, 22)
        Me.numUpDoVsazVto2.TabIndex = 912
        Me.numUpDoVsazVto2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numUpDoVsazVto2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numUpDoVsazVto2.Visible = False
        'lblVyhraVtoO2
        Me.lblVyhraVtoO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyhraVtoO2.Location = New System.Drawing.Point(180, 144)
        Me.lblVyhraVtoO2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVyhraVtoO2.Name = "lblVyhraVtoO2"
        Me.lblVyhraVtoO2.Size = New System.Drawing.Size(60, 16)
        Me.lblVyhraVtoO2.TabIndex = 399
        Me.lblVyhraVtoO2.Text = "Výhra O"
        Me.lblVyhraVtoO2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVyhraVtoO2.Visible = False
        'lblVsazEur2
        Me.lblVsazEur2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVsazEur2.Location = New System.Drawing.Point(181, 87)
        Me.lblVsazEur2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVsazEur2.Name = "lblVsazEur2"
        Me.lblVsazEur2.Size = New System.Drawing.Size(59, 16)
        Me.lblVsazEur2.TabIndex = 49
        Me.lblVsazEur2.Text = "Vsaz Eur"
        Me.lblVsazEur2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblBonusyFreeB2
        Me.lblBonusyFreeB2.AutoSize = True
        Me.lblBonusyFreeB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBonusyFreeB2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBonusyFreeB2.Location = New System.Drawing.Point(5, 97)
        Me.lblBonusyFreeB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBonusyFreeB2.Name = "lblBonusyFreeB2"
        Me.lblBonusyFreeB2.Size = New System.Drawing.Size(127, 13)
        Me.lblBonusyFreeB2.TabIndex = 47
        Me.lblBonusyFreeB2.Text = "Bonusy, Free, Další :"
        Me.lblBonusyFreeB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBonusyFreeB2.Visible = False
        'lblVyhraVto2
        Me.lblVyhraVto2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyhraVto2.Location = New System.Drawing.Point(52, 129)
        Me.lblVyhraVto2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVyhraVto2.Name = "lblVyhraVto2"
        Me.lblVyhraVto2.Size = New System.Drawing.Size(43, 16)
        Me.lblVyhraVto2.TabIndex = 45
        Me.lblVyhraVto2.Text = "Výhra"
        Me.lblVyhraVto2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVyhraVto2.Visible = False
        'lblKoeZloSaKa2
        Me.lblKoeZloSaKa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKoeZloSaKa2.Location = New System.Drawing.Point(134, 181)
        Me.lblKoeZloSaKa2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKoeZloSaKa2.Name = "lblKoeZloSaKa2"
        Me.lblKoeZloSaKa2.Size = New System.Drawing.Size(48, 16)
        Me.lblKoeZloSaKa2.TabIndex = 43
        Me.lblKoeZloSaKa2.Text = "Koef[%]"
        Me.lblKoeZloSaKa2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblVyhraVtoT2
        Me.lblVyhraVtoT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyhraVtoT2.Location = New System.Drawing.Point(180, 121)
        Me.lblVyhraVtoT2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVyhraVtoT2.Name = "lblVyhraVtoT2"
        Me.lblVyhraVtoT2.Size = New System.Drawing.Size(60, 16)
        Me.lblVyhraVtoT2.TabIndex = 42
        Me.lblVyhraVtoT2.Text = "Výhra T"
        Me.lblVyhraVtoT2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVyhraVtoT2.Visible = False
        'chkMeUpDo2
        Me.chkMeUpDo2.Location = New System.Drawing.Point(222, 11)
        Me.chkMeUpDo2.Name = "chkMeUpDo2"
        Me.chkMeUpDo2.Size = New System.Drawing.Size(16, 20)
        Me.chkMeUpDo2.TabIndex = 314
        Me.chkMeUpDo2.Text = "Fix"
        Me.chkMeUpDo2.UseVisualStyleBackColor = True
        'lblKod_MeVto2
        Me.lblKod_MeVto2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKod_MeVto2.Location = New System.Drawing.Point(22, 149)
        Me.lblKod_MeVto2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKod_MeVto2.Name = "lblKod_MeVto2"
        Me.lblKod_MeVto2.Size = New System.Drawing.Size(35, 16)
        Me.lblKod_MeVto2.TabIndex = 41
        Me.lblKod_MeVto2.Text = "[Eur]"
        Me.lblKod_MeVto2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKod_MeVto2.Visible = False
        'lblCastkaFix2
        Me.lblCastkaFix2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCastkaFix2.Location = New System.Drawing.Point(201, 12)
        Me.lblCastkaFix2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCastkaFix2.Name = "lblCastkaFix2"
        Me.lblCastkaFix2.Size = New System.Drawing.Size(22, 16)
        Me.lblCastkaFix2.TabIndex = 40
        Me.lblCastkaFix2.Text = "Fix"
        Me.lblCastkaFix2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblVsazMe2
        Me.lblVsazMe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVsazMe2.Location = New System.Drawing.Point(181, 71)
        Me.lblVsazMe2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVsazMe2.Name = "lblVsazMe2"
        Me.lblVsazMe2.Size = New System.Drawing.Size(61, 16)
        Me.lblVsazMe2.TabIndex = 39
        Me.lblVsazMe2.Text = "Vsaz Me"
        Me.lblVsazMe2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblTypKurzuInfo2
        Me.lblTypKurzuInfo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTypKurzuInfo2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTypKurzuInfo2.Location = New System.Drawing.Point(3, 71)
        Me.lblTypKurzuInfo2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTypKurzuInfo2.Name = "lblTypKurzuInfo2"
        Me.lblTypKurzuInfo2.Size = New System.Drawing.Size(120, 16)
        Me.lblTypKurzuInfo2.TabIndex = 37
        Me.lblTypKurzuInfo2.Text = "ABC1234"
        Me.lblTypKurzuInfo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'numKurzUpDo2
        Me.numKurzUpDo2.Location = New System.Drawing.Point(128, 25)
        Me.numKurzUpDo2.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numKurzUpDo2.Name = "numKurzUpDo2"
        Me.numKurzUpDo2.Size = New System.Drawing.Size(18, 22)
        Me.numKurzUpDo2.TabIndex = 312
        Me.numKurzUpDo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numKurzUpDo2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'lblCastka_Kod_Me2
        Me.lblCastka_Kod_Me2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCastka_Kod_Me2.Location = New System.Drawing.Point(177, 30)
        Me.lblCastka_Kod_Me2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCastka_Kod_Me2.Name = "lblCastka_Kod_Me2"
        Me.lblCastka_Kod_Me2.Size = New System.Drawing.Size(67, 16)
        Me.lblCastka_Kod_Me2.TabIndex = 36
        Me.lblCastka_Kod_Me2.Text = "Částka[Eur]"
        Me.lblCastka_Kod_Me2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'txtKoeZloSaKa2
        Me.txtKoeZloSaKa2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtKoeZloSaKa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKoeZloSaKa2.Location = New System.Drawing.Point(182, 178)
        Me.txtKoeZloSaKa2.Name = "txtKoeZloSaKa2"
        Me.txtKoeZloSaKa2.Size = New System.Drawing.Size(50, 21)
        Me.txtKoeZloSaKa2.TabIndex = 393
        Me.txtKoeZloSaKa2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtVyhO_Vto2
        Me.txtVyhO_Vto2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVyhO_Vto2.Location = New System.Drawing.Point(104, 140)
        Me.txtVyhO_Vto2.Name = "txtVyhO_Vto2"
        Me.txtVyhO_Vto2.Size = New System.Drawing.Size(76, 21)
        Me.txtVyhO_Vto2.TabIndex = 376
        Me.txtVyhO_Vto2.Visible = False
        'txtVyhT_Vto2
        Me.txtVyhT_Vto2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVyhT_Vto2.Location = New System.Drawing.Point(104, 117)
        Me.txtVyhT_Vto2.Name = "txtVyhT_Vto2"
        Me.txtVyhT_Vto2.Size = New System.Drawing.Size(76, 21)
        Me.txtVyhT_Vto2.TabIndex = 374
        Me.txtVyhT_Vto2.Visible = False
        'txtVsazVto2
        Me.txtVsazVto2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVsazVto2.Location = New System.Drawing.Point(1, 130)
        Me.txtVsazVto2.Name = "txtVsazVto2"
        Me.txtVsazVto2.Size = New System.Drawing.Size(48, 21)
        Me.txtVsazVto2.TabIndex = 372
        Me.txtVsazVto2.Visible = False
        'txtVsazMe2
        Me.txtVsazMe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVsazMe2.Location = New System.Drawing.Point(188, 48)
        Me.txtVsazMe2.Name = "txtVsazMe2"
        Me.txtVsazMe2.Size = New System.Drawing.Size(54, 21)
        Me.txtVsazMe2.TabIndex = 338
        Me.txtVsazMe2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtHodKur2
        Me.txtHodKur2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtHodKur2.Location = New System.Drawing.Point(149, 48)
        Me.txtHodKur2.Name = "txtHodKur2"
        Me.txtHodKur2.Size = New System.Drawing.Size(40, 21)
        Me.txtHodKur2.TabIndex = 336
        Me.txtHodKur2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'cmbSAKAtypKur2
        Me.cmbSAKAtypKur2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbSAKAtypKur2.FormattingEnabled = True
        Me.cmbSAKAtypKur2.Location = New System.Drawing.Point(0, 47)
        Me.cmbSAKAtypKur2.Name = "cmbSAKAtypKur2"
        Me.cmbSAKAtypKur2.Size = New System.Drawing.Size(150, 23)
        Me.cmbSAKAtypKur2.TabIndex = 334
        'cmbBoEx2
        Me.cmbBoEx2.DropDownWidth = 50
        Me.cmbBoEx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbBoEx2.FormattingEnabled = True
        Me.cmbBoEx2.Location = New System.Drawing.Point(0, 23)
        Me.cmbBoEx2.Name = "cmbBoEx2"
        Me.cmbBoEx2.Size = New System.Drawing.Size(18, 23)
        Me.cmbBoEx2.TabIndex = 332
        'lblVyhrEur2
        Me.lblVyhrEur2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyhrEur2.Location = New System.Drawing.Point(4, 181)
        Me.lblVyhrEur2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVyhrEur2.Name = "lblVyhrEur2"
        Me.lblVyhrEur2.Size = New System.Drawing.Size(71, 16)
        Me.lblVyhrEur2.TabIndex = 44
        Me.lblVyhrEur2.Text = "Výhra[Eur]"
        Me.lblVyhrEur2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblBonusySeparH2
        Me.lblBonusySeparH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBonusySeparH2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBonusySeparH2.Location = New System.Drawing.Point(80, 100)
        Me.lblBonusySeparH2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBonusySeparH2.Name = "lblBonusySeparH2"
        Me.lblBonusySeparH2.Size = New System.Drawing.Size(160, 16)
        Me.lblBonusySeparH2.TabIndex = 48
        Me.lblBonusySeparH2.Text = "--------------------------------------------------"
        Me.lblBonusySeparH2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblBonusySeparH2.Visible = False
        'lblBonusySeparD2
        Me.lblBonusySeparD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBonusySeparD2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBonusySeparD2.Location = New System.Drawing.Point(-6, 161)
        Me.lblBonusySeparD2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBonusySeparD2.Name = "lblBonusySeparD2"
        Me.lblBonusySeparD2.Size = New System.Drawing.Size(247, 16)
        Me.lblBonusySeparD2.TabIndex = 50
        Me.lblBonusySeparD2.Text = "------------------------------------------------------------------------------------" & _
            "------"
        Me.lblBonusySeparD2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBonusySeparD2.Visible = False
        'lblO2
        Me.lblO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblO2.Location = New System.Drawing.Point(90, 142)
        Me.lblO2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblO2.Name = "lblO2"
        Me.lblO2.Size = New System.Drawing.Size(18, 16)
        Me.lblO2.TabIndex = 398
        Me.lblO2.Text = "O:"
        Me.lblO2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblO2.Visible = False
        'lblT02
        Me.lblT02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblT02.Location = New System.Drawing.Point(90, 119)
        Me.lblT02.Margin = New System.Windows.Forms.Padding(0)
        Me.lblT02.Name = "lblT02"
        Me.lblT02.Size = New System.Drawing.Size(18, 16)
        Me.lblT02.TabIndex = 397
        Me.lblT02.Text = "T:"
        Me.lblT02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblT02.Visible = False
        'grbSazka3
        Me.grbSazka3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.grbSazka3.Controls.Add(Me.lblKurzPom3)
        Me.grbSazka3.Controls.Add(Me.butInfoD)
        Me.grbSazka3.Controls.Add(Me.txtVyhrEur3)
        Me.grbSazka3.Controls.Add(Me.lblKurz3)
        Me.grbSazka3.Controls.Add(Me.lblVsazenoVto3)
        Me.grbSazka3.Controls.Add(Me.lblSAKAtypKur3)
        Me.grbSazka3.Controls.Add(Me.txtVyhraDet3)
        Me.grbSazka3.Controls.Add(Me.numUpDoVsazVto3)
        Me.grbSazka3.Controls.Add(Me.lblVyhraVtoO3)
        Me.grbSazka3.Controls.Add(Me.lblVsazEur3)
        Me.grbSazka3.Controls.Add(Me.lblBonusyFreeB3)
        Me.grbSazka3.Controls.Add(Me.lblVyhraVto3)
        Me.grbSazka3.Controls.Add(Me.lblKoeZloSaKa3)
        Me.grbSazka3.Controls.Add(Me.lblVyhraVtoT3)
        Me.grbSazka3.Controls.Add(Me.chkMeUpDo3)
        Me.grbSazka3.Controls.Add(Me.lblKod_MeVto3)
        Me.grbSazka3.Controls.Add(Me.lblCastkaFix3)
        Me.grbSazka3.Controls.Add(Me.lblVsazMe3)
        Me.grbSazka3.Controls.Add(Me.lblTypKurzuInfo3)
        Me.grbSazka3.Controls.Add(Me.numKurzUpDo3)
        Me.grbSazka3.Controls.Add(Me.lblCastka_Kod_Me3)
        Me.grbSazka3.Controls.Add(Me.txtKoeZloSaKa3)
        Me.grbSazka3.Controls.Add(Me.txtVyhO_Vto3)
        Me.grbSazka3.Controls.Add(Me.txtVyhT_Vto3)
        Me.grbSazka3.Controls.Add(Me.txtVsazVto3)
        Me.grbSazka3.Controls.Add(Me.txtVsazMe3)
        Me.grbSazka3.Controls.Add(Me.txtHodKur3)
        Me.grbSazka3.Controls.Add(Me.cmbSAKAtypKur3)
        Me.grbSazka3.Controls.Add(Me.cmbBoEx3)
        Me.grbSazka3.Controls.Add(Me.lblVyhrEur3)
        Me.grbSazka3.Controls.Add(Me.lblBonusySeparH3)
        Me.grbSazka3.Controls.Add(Me.lblBonusySeparD3)
        Me.grbSazka3.Controls.Add(Me.lblO3)
        Me.grbSazka3.Controls.Add(Me.lblT3)
        Me.grbSazka3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grbSazka3.Location = New System.Drawing.Point(741, 69)
        Me.grbSazka3.Name = "grbSazka3"
        Me.grbSazka3.Size = New System.Drawing.Size(243, 246)
        Me.grbSazka3.TabIndex = 400
        Me.grbSazka3.TabStop = False
        Me.grbSazka3.Text = " Sázka ""D"" "
        Me.grbSazka3.Visible = False
        'lblKurzPom3
        Me.lblKurzPom3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKurzPom3.Location = New System.Drawing.Point(128, 71)
        Me.lblKurzPom3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKurzPom3.Name = "lblKurzPom3"
        Me.lblKurzPom3.Size = New System.Drawing.Size(59, 16)
        Me.lblKurzPom3.TabIndex = 38
        Me.lblKurzPom3.Text = "N.nn"
        Me.lblKurzPom3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'butInfoD
        Me.butInfoD.ForeColor = System.Drawing.Color.Blue
        Me.butInfoD.Location = New System.Drawing.Point(160, 0)
        Me.butInfoD.Name = "butInfoD"
        Me.butInfoD.Size = New System.Drawing.Size(40, 25)
        Me.butInfoD.TabIndex = 918
        Me.butInfoD.Text = "Info"
        Me.butInfoD.UseVisualStyleBackColor = True
        'txtVyhrEur3
        Me.txtVyhrEur3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtVyhrEur3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVyhrEur3.Location = New System.Drawing.Point(74, 178)
        Me.txtVyhrEur3.Name = "txtVyhrEur3"
        Me.txtVyhrEur3.Size = New System.Drawing.Size(53, 21)
        Me.txtVyhrEur3.TabIndex = 496
        'lblKurz3
        Me.lblKurz3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKurz3.Location = New System.Drawing.Point(147, 30)
        Me.lblKurz3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKurz3.Name = "lblKurz3"
        Me.lblKurz3.Size = New System.Drawing.Size(36, 16)
        Me.lblKurz3.TabIndex = 35
        Me.lblKurz3.Text = "Kurz"
        Me.lblKurz3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblVsazenoVto3
        Me.lblVsazenoVto3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVsazenoVto3.Location = New System.Drawing.Point(2, 113)
        Me.lblVsazenoVto3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVsazenoVto3.Name = "lblVsazenoVto3"
        Me.lblVsazenoVto3.Size = New System.Drawing.Size(52, 16)
        Me.lblVsazenoVto3.TabIndex = 500
        Me.lblVsazenoVto3.Text = "Vsazeno"
        Me.lblVsazenoVto3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVsazenoVto3.Visible = False
        'lblSAKAtypKur3
        Me.lblSAKAtypKur3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblSAKAtypKur3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSAKAtypKur3.Location = New System.Drawing.Point(19, 15)
        Me.lblSAKAtypKur3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSAKAtypKur3.Name = "lblSAKAtypKur3"
        Me.lblSAKAtypKur3.Size = New System.Drawing.Size(136, 19)
        Me.lblSAKAtypKur3.TabIndex = 917
        Me.lblSAKAtypKur3.Text = "cmbSAKAtypKur3"
        Me.lblSAKAtypKur3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtVyhraDet3
        Me.txtVyhraDet3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtVyhraDet3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVyhraDet3.Location = New System.Drawing.Point(3, 204)
        Me.txtVyhraDet3.Multiline = True
        Me.txtVyhraDet3.Name = "txtVyhraDet3"
        Me.txtVyhraDet3.Size = New System.Drawing.Size(237, 37)
        Me.txtVyhraDet3.TabIndex = 914
        Me.txtVyhraDet3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'numUpDoVsazVto3
        Me.numUpDoVsazVto3.Location = New System.Drawing.Point(1, 152)
        Me.numUpDoVsazVto3.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDoVsazVto3.Name = "numUpDoVsazVto3"
        Me.numUpDoVsazVto3.Size = New System.Drawing.Size(18, 22)
        Me.numUpDoVsazVto3.TabIndex = 912
        Me.numUpDoVsazVto3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numUpDoVsazVto3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numUpDoVsazVto3.Visible = False
        'lblVyhraVtoO3
        Me.lblVyhraVtoO3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyhraVtoO3.Location = New System.Drawing.Point(180, 144)
        Me.lblVyhraVtoO3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVyhraVtoO3.Name = "lblVyhraVtoO3"
        Me.lblVyhraVtoO3.Size = New System.Drawing.Size(60, 16)
        Me.lblVyhraVtoO3.TabIndex = 499
        Me.lblVyhraVtoO3.Text = "Výhra O"
        Me.lblVyhraVtoO3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVyhraVtoO3.Visible = False
        'lblVsazEur3
        Me.lblVsazEur3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVsazEur3.Location = New System.Drawing.Point(181, 87)
        Me.lblVsazEur3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVsazEur3.Name = "lblVsazEur3"
        Me.lblVsazEur3.Size = New System.Drawing.Size(59, 16)
        Me.lblVsazEur3.TabIndex = 49
        Me.lblVsazEur3.Text = "Vsaz Eur"
        Me.lblVsazEur3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblBonusyFreeB3
        Me.lblBonusyFreeB3.AutoSize = True
        Me.lblBonusyFreeB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBonusyFreeB3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBonusyFreeB3.Location = New System.Drawing.Point(5, 97)
        Me.lblBonusyFreeB3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBonusyFreeB3.Name = "lblBonusyFreeB3"
        Me.lblBonusyFreeB3.Size = New System.Drawing.Size(127, 13)
        Me.lblBonusyFreeB3.TabIndex = 47
        Me.lblBonusyFreeB3.Text = "Bonusy, Free, Další :"
        Me.lblBonusyFreeB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBonusyFreeB3.Visible = False
        'lblVyhraVto3
        Me.lblVyhraVto3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyhraVto3.Location = New System.Drawing.Point(52, 129)
        Me.lblVyhraVto3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVyhraVto3.Name = "lblVyhraVto3"
        Me.lblVyhraVto3.Size = New System.Drawing.Size(43, 16)
        Me.lblVyhraVto3.TabIndex = 45
        Me.lblVyhraVto3.Text = "Výhra"
        Me.lblVyhraVto3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVyhraVto3.Visible = False
        'lblKoeZloSaKa3
        Me.lblKoeZloSaKa3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKoeZloSaKa3.Location = New System.Drawing.Point(134, 181)
        Me.lblKoeZloSaKa3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKoeZloSaKa3.Name = "lblKoeZloSaKa3"
        Me.lblKoeZloSaKa3.Size = New System.Drawing.Size(48, 16)
        Me.lblKoeZloSaKa3.TabIndex = 43
        Me.lblKoeZloSaKa3.Text = "Koef[%]"
        Me.lblKoeZloSaKa3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblVyhraVtoT3
        Me.lblVyhraVtoT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyhraVtoT3.Location = New System.Drawing.Point(180, 121)
        Me.lblVyhraVtoT3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVyhraVtoT3.Name = "lblVyhraVtoT3"
        Me.lblVyhraVtoT3.Size = New System.Drawing.Size(60, 16)
        Me.lblVyhraVtoT3.TabIndex = 42
        Me.lblVyhraVtoT3.Text = "Výhra T"
        Me.lblVyhraVtoT3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVyhraVtoT3.Visible = False
        'chkMeUpDo3
        Me.chkMeUpDo3.Location = New System.Drawing.Point(222, 11)
        Me.chkMeUpDo3.Name = "chkMeUpDo3"
        Me.chkMeUpDo3.Size = New System.Drawing.Size(16, 20)
        Me.chkMeUpDo3.TabIndex = 414
        Me.chkMeUpDo3.Text = "Fix"
        Me.chkMeUpDo3.UseVisualStyleBackColor = True
        'lblKod_MeVto3
        Me.lblKod_MeVto3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKod_MeVto3.Location = New System.Drawing.Point(22, 149)
        Me.lblKod_MeVto3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKod_MeVto3.Name = "lblKod_MeVto3"
        Me.lblKod_MeVto3.Size = New System.Drawing.Size(35, 16)
        Me.lblKod_MeVto3.TabIndex = 41
        Me.lblKod_MeVto3.Text = "[Eur]"
        Me.lblKod_MeVto3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKod_MeVto3.Visible = False
        'lblCastkaFix3
        Me.lblCastkaFix3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCastkaFix3.Location = New System.Drawing.Point(201, 12)
        Me.lblCastkaFix3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCastkaFix3.Name = "lblCastkaFix3"
        Me.lblCastkaFix3.Size = New System.Drawing.Size(22, 16)
        Me.lblCastkaFix3.TabIndex = 40
        Me.lblCastkaFix3.Text = "Fix"
        Me.lblCastkaFix3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblVsazMe3
        Me.lblVsazMe3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVsazMe3.Location = New System.Drawing.Point(181, 71)
        Me.lblVsazMe3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVsazMe3.Name = "lblVsazMe3"
        Me.lblVsazMe3.Size = New System.Drawing.Size(61, 16)
        Me.lblVsazMe3.TabIndex = 39
        Me.lblVsazMe3.Text = "Vsaz Me"
        Me.lblVsazMe3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblTypKurzuInfo3
        Me.lblTypKurzuInfo3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTypKurzuInfo3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTypKurzuInfo3.Location = New System.Drawing.Point(3, 71)
        Me.lblTypKurzuInfo3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTypKurzuInfo3.Name = "lblTypKurzuInfo3"
        Me.lblTypKurzuInfo3.Size = New System.Drawing.Size(120, 16)
        Me.lblTypKurzuInfo3.TabIndex = 37
        Me.lblTypKurzuInfo3.Text = "ABC1234"
        Me.lblTypKurzuInfo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'numKurzUpDo3
        Me.numKurzUpDo3.Location = New System.Drawing.Point(128, 25)
        Me.numKurzUpDo3.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numKurzUpDo3.Name = "numKurzUpDo3"
        Me.numKurzUpDo3.Size = New System.Drawing.Size(18, 22)
        Me.numKurzUpDo3.TabIndex = 412
        Me.numKurzUpDo3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numKurzUpDo3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'lblCastka_Kod_Me3
        Me.lblCastka_Kod_Me3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCastka_Kod_Me3.Location = New System.Drawing.Point(177, 30)
        Me.lblCastka_Kod_Me3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCastka_Kod_Me3.Name = "lblCastka_Kod_Me3"
        Me.lblCastka_Kod_Me3.Size = New System.Drawing.Size(67, 16)
        Me.lblCastka_Kod_Me3.TabIndex = 36
        Me.lblCastka_Kod_Me3.Text = "Částka[Eur]"
        Me.lblCastka_Kod_Me3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'txtKoeZloSaKa3
        Me.txtKoeZloSaKa3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtKoeZloSaKa3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKoeZloSaKa3.Location = New System.Drawing.Point(182, 178)
        Me.txtKoeZloSaKa3.Name = "txtKoeZloSaKa3"
        Me.txtKoeZloSaKa3.Size = New System.Drawing.Size(50, 21)
        Me.txtKoeZloSaKa3.TabIndex = 493
        Me.txtKoeZloSaKa3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtVyhO_Vto3
        Me.txtVyhO_Vto3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVyhO_Vto3.Location = New System.Drawing.Point(104, 140)
        Me.txtVyhO_Vto3.Name = "txtVyhO_Vto3"
        Me.txtVyhO_Vto3.Size = New System.Drawing.Size(76, 21)
        Me.txtVyhO_Vto3.TabIndex = 476
        Me.txtVyhO_Vto3.Visible = False
        'txtVyhT_Vto3
        Me.txtVyhT_Vto3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVyhT_Vto3.Location = New System.Drawing.Point(104, 117)
        Me.txtVyhT_Vto3.Name = "txtVyhT_Vto3"
        Me.txtVyhT_Vto3.Size = New System.Drawing.Size(76, 21)
        Me.txtVyhT_Vto3.TabIndex = 474
        Me.txtVyhT_Vto3.Visible = False
        'txtVsazVto3
        Me.txtVsazVto3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVsazVto3.Location = New System.Drawing.Point(1, 130)
        Me.txtVsazVto3.Name = "txtVsazVto3"
        Me.txtVsazVto3.Size = New System.Drawing.Size(48, 21)
        Me.txtVsazVto3.TabIndex = 472
        Me.txtVsazVto3.Visible = False
        'txtVsazMe3
        Me.txtVsazMe3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVsazMe3.Location = New System.Drawing.Point(188, 48)
        Me.txtVsazMe3.Name = "txtVsazMe3"
        Me.txtVsazMe3.Size = New System.Drawing.Size(54, 21)
        Me.txtVsazMe3.TabIndex = 438
        Me.txtVsazMe3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtHodKur3
        Me.txtHodKur3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtHodKur3.Location = New System.Drawing.Point(149, 48)
        Me.txtHodKur3.Name = "txtHodKur3"
        Me.txtHodKur3.Size = New System.Drawing.Size(40, 21)
        Me.txtHodKur3.TabIndex = 436
        Me.txtHodKur3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'cmbSAKAtypKur3
        Me.cmbSAKAtypKur3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbSAKAtypKur3.FormattingEnabled = True
        Me.cmbSAKAtypKur3.Location = New System.Drawing.Point(0, 47)
        Me.cmbSAKAtypKur3.Name = "cmbSAKAtypKur3"
        Me.cmbSAKAtypKur3.Size = New System.Drawing.Size(150, 23)
        Me.cmbSAKAtypKur3.TabIndex = 434
        'cmbBoEx3
        Me.cmbBoEx3.DropDownWidth = 50
        Me.cmbBoEx3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbBoEx3.FormattingEnabled = True
        Me.cmbBoEx3.Location = New System.Drawing.Point(0, 23)
        Me.cmbBoEx3.Name = "cmbBoEx3"
        Me.cmbBoEx3.Size = New System.Drawing.Size(18, 23)
        Me.cmbBoEx3.TabIndex = 432
        'lblVyhrEur3
        Me.lblVyhrEur3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyhrEur3.Location = New System.Drawing.Point(4, 181)
        Me.lblVyhrEur3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVyhrEur3.Name = "lblVyhrEur3"
        Me.lblVyhrEur3.Size = New System.Drawing.Size(71, 16)
        Me.lblVyhrEur3.TabIndex = 44
        Me.lblVyhrEur3.Text = "Výhra[Eur]"
        Me.lblVyhrEur3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblBonusySeparH3
        Me.lblBonusySeparH3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBonusySeparH3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBonusySeparH3.Location = New System.Drawing.Point(80, 100)
        Me.lblBonusySeparH3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBonusySeparH3.Name = "lblBonusySeparH3"
        Me.lblBonusySeparH3.Size = New System.Drawing.Size(160, 16)
        Me.lblBonusySeparH3.TabIndex = 48
        Me.lblBonusySeparH3.Text = "--------------------------------------------------"
        Me.lblBonusySeparH3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblBonusySeparH3.Visible = False
        'lblBonusySeparD3
        Me.lblBonusySeparD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBonusySeparD3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBonusySeparD3.Location = New System.Drawing.Point(-6, 161)
        Me.lblBonusySeparD3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBonusySeparD3.Name = "lblBonusySeparD3"
        Me.lblBonusySeparD3.Size = New System.Drawing.Size(247, 16)
        Me.lblBonusySeparD3.TabIndex = 50
        Me.lblBonusySeparD3.Text = "------------------------------------------------------------------------------------" & _
            "------"
        Me.lblBonusySeparD3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBonusySeparD3.Visible = False
        'lblO3
        Me.lblO3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblO3.Location = New System.Drawing.Point(90, 142)
        Me.lblO3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblO3.Name = "lblO3"
        Me.lblO3.Size = New System.Drawing.Size(18, 16)
        Me.lblO3.TabIndex = 498
        Me.lblO3.Text = "O:"
        Me.lblO3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblO3.Visible = False
        'lblT3
        Me.lblT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblT3.Location = New System.Drawing.Point(90, 119)
        Me.lblT3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblT3.Name = "lblT3"
        Me.lblT3.Size = New System.Drawing.Size(18, 16)
        Me.lblT3.TabIndex = 497
        Me.lblT3.Text = "T:"
        Me.lblT3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblT3.Visible = False
        'grbCelkem
        Me.grbCelkem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.grbCelkem.Controls.Add(Me.lblCelkVyhraEurCom)
        Me.grbCelkem.Controls.Add(Me.txtCelkVyhraEurCom)
        Me.grbCelkem.Controls.Add(Me.txtCelkKoefZlodCom)
        Me.grbCelkem.Controls.Add(Me.lblCelkKoefZlodCom)
        Me.grbCelkem.Controls.Add(Me.txtCelkVsazEurCom)
        Me.grbCelkem.Controls.Add(Me.lblCelkVsazEurCom)
        Me.grbCelkem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grbCelkem.Location = New System.Drawing.Point(682, 321)
        Me.grbCelkem.Name = "grbCelkem"
        Me.grbCelkem.Size = New System.Drawing.Size(300, 80)
        Me.grbCelkem.TabIndex = 900
        Me.grbCelkem.TabStop = False
        Me.grbCelkem.Text = " CELKEM : Sázky A+B+C+D"
        Me.grbCelkem.Visible = False
        'lblCelkVyhraEurCom
        Me.lblCelkVyhraEurCom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCelkVyhraEurCom.Location = New System.Drawing.Point(102, 20)
        Me.lblCelkVyhraEurCom.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCelkVyhraEurCom.Name = "lblCelkVyhraEurCom"
        Me.lblCelkVyhraEurCom.Size = New System.Drawing.Size(90, 16)
        Me.lblCelkVyhraEurCom.TabIndex = 24
        Me.lblCelkVyhraEurCom.Text = "Výhra[Eur]"
        Me.lblCelkVyhraEurCom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtCelkVyhraEurCom
        Me.txtCelkVyhraEurCom.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtCelkVyhraEurCom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCelkVyhraEurCom.Location = New System.Drawing.Point(108, 50)
        Me.txtCelkVyhraEurCom.Name = "txtCelkVyhraEurCom"
        Me.txtCelkVyhraEurCom.Size = New System.Drawing.Size(79, 21)
        Me.txtCelkVyhraEurCom.TabIndex = 903
        'txtCelkKoefZlodCom
        Me.txtCelkKoefZlodCom.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtCelkKoefZlodCom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCelkKoefZlodCom.Location = New System.Drawing.Point(208, 50)
        Me.txtCelkKoefZlodCom.Name = "txtCelkKoefZlodCom"
        Me.txtCelkKoefZlodCom.Size = New System.Drawing.Size(79, 21)
        Me.txtCelkKoefZlodCom.TabIndex = 902
        'lblCelkKoefZlodCom
        Me.lblCelkKoefZlodCom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCelkKoefZlodCom.Location = New System.Drawing.Point(198, 14)
        Me.lblCelkKoefZlodCom.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCelkKoefZlodCom.Name = "lblCelkKoefZlodCom"
        Me.lblCelkKoefZlodCom.Size = New System.Drawing.Size(102, 28)
        Me.lblCelkKoefZlodCom.TabIndex = 21
        Me.lblCelkKoefZlodCom.Text = "Koeficient NÁVRATNOST [%]"
        Me.lblCelkKoefZlodCom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtCelkVsazEurCom
        Me.txtCelkVsazEurCom.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtCelkVsazEurCom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCelkVsazEurCom.Location = New System.Drawing.Point(15, 50)
        Me.txtCelkVsazEurCom.Name = "txtCelkVsazEurCom"
        Me.txtCelkVsazEurCom.Size = New System.Drawing.Size(79, 21)
        Me.txtCelkVsazEurCom.TabIndex = 901
        'lblCelkVsazEurCom
        Me.lblCelkVsazEurCom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCelkVsazEurCom.Location = New System.Drawing.Point(9, 20)
        Me.lblCelkVsazEurCom.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCelkVsazEurCom.Name = "lblCelkVsazEurCom"
        Me.lblCelkVsazEurCom.Size = New System.Drawing.Size(92, 16)
        Me.lblCelkVsazEurCom.TabIndex = 19
        Me.lblCelkVsazEurCom.Text = "Vsazeno[Eur]"
        Me.lblCelkVsazEurCom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'PanelHlav
        Me.PanelHlav.Controls.Add(Me.txtLeague50)
        Me.PanelHlav.Controls.Add(Me.lblIDzapasu)
        Me.PanelHlav.Controls.Add(Me.txtTipVyhratJEN_VKLAD_03)
        Me.PanelHlav.Controls.Add(Me.num15minUpDo)
        Me.PanelHlav.Controls.Add(Me.num1denUpDo)
        Me.PanelHlav.Controls.Add(Me.txtMatchDescr)
        Me.PanelHlav.Controls.Add(Me.lblMatchDescr2)
        Me.PanelHlav.Controls.Add(Me.txtMatchDescr3)
        Me.PanelHlav.Controls.Add(Me.cmdStartZitra)
        Me.PanelHlav.Controls.Add(Me.cmdStartDnes)
        Me.PanelHlav.Controls.Add(Me.txtMatchStartCasHH)
        Me.PanelHlav.Controls.Add(Me.lblCasDvoj)
        Me.PanelHlav.Controls.Add(Me.txtMatchStartCasMM)
        Me.PanelHlav.Controls.Add(Me.txtMatchStartDatYYYY)
        Me.PanelHlav.Controls.Add(Me.cmbMatchStartDatMes)
        Me.PanelHlav.Controls.Add(Me.txtMatchStartDatDD)
        Me.PanelHlav.Controls.Add(Me.lblMatchStartDatum)
        Me.PanelHlav.Controls.Add(Me.lblMatchStart)
        Me.PanelHlav.Controls.Add(Me.lblLeague50)
        Me.PanelHlav.Controls.Add(Me.lblMatchDescr)
        Me.PanelHlav.Location = New System.Drawing.Point(5, 0)
        Me.PanelHlav.Name = "PanelHlav"
        Me.PanelHlav.Size = New System.Drawing.Size(979, 64)
        Me.PanelHlav.TabIndex = 901
        Me.PanelHlav.Visible = False
        'txtLeague50
        Me.txtLeague50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtLeague50.Location = New System.Drawing.Point(608, 37)
        Me.txtLeague50.MaxLength = 50
        Me.txtLeague50.Name = "txtLeague50"
        Me.txtLeague50.Size = New System.Drawing.Size(247, 21)
        Me.txtLeague50.TabIndex = 921
        'lblLeague50
        Me.lblLeague50.Location = New System.Drawing.Point(432, 37)
        Me.lblLeague50.Name = "lblLeague50"
        Me.lblLeague50.Size = New System.Drawing.Size(177, 20)
        Me.lblLeague50.TabIndex = 922
        Me.lblLeague50.Text = "Popis soutěže:"
        Me.lblLeague50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblIDzapasu
        Me.lblIDzapasu.Location = New System.Drawing.Point(859, 37)
        Me.lblIDzapasu.Name = "lblIDzapasu"
        Me.lblIDzapasu.Size = New System.Drawing.Size(76, 20)
        Me.lblIDzapasu.TabIndex = 920
        Me.lblIDzapasu.Text = "#"
        Me.lblIDzapasu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtTipVyhratJEN_VKLAD_03
        Me.txtTipVyhratJEN_VKLAD_03.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtTipVyhratJEN_VKLAD_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtTipVyhratJEN_VKLAD_03.Location = New System.Drawing.Point(959, 6)
        Me.txtTipVyhratJEN_VKLAD_03.MaxLength = 3
        Me.txtTipVyhratJEN_VKLAD_03.Name = "txtTipVyhratJEN_VKLAD_03"
        Me.txtTipVyhratJEN_VKLAD_03.ReadOnly = True
        Me.txtTipVyhratJEN_VKLAD_03.Size = New System.Drawing.Size(17, 21)
        Me.txtTipVyhratJEN_VKLAD_03.TabIndex = 919
        Me.txtTipVyhratJEN_VKLAD_03.Visible = False
        'num15minUpDo
        Me.num15minUpDo.Location = New System.Drawing.Point(441, 18)
        Me.num15minUpDo.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.num15minUpDo.Name = "num15minUpDo"
        Me.num15minUpDo.Size = New System.Drawing.Size(18, 20)
        Me.num15minUpDo.TabIndex = 911
        Me.num15minUpDo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num15minUpDo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'num1denUpDo
        Me.num1denUpDo.Location = New System.Drawing.Point(262, 18)
        Me.num1denUpDo.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.num1denUpDo.Name = "num1denUpDo"
        Me.num1denUpDo.Size = New System.Drawing.Size(18, 20)
        Me.num1denUpDo.TabIndex = 906
        Me.num1denUpDo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num1denUpDo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'txtMatchDescr
        Me.txtMatchDescr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMatchDescr.Location = New System.Drawing.Point(608, 13)
        Me.txtMatchDescr.MaxLength = 50
        Me.txtMatchDescr.Name = "txtMatchDescr"
        Me.txtMatchDescr.Size = New System.Drawing.Size(346, 21)
        Me.txtMatchDescr.TabIndex = 914
        'lblMatchDescr2
        Me.lblMatchDescr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMatchDescr2.Location = New System.Drawing.Point(939, 36)
        Me.lblMatchDescr2.Name = "lblMatchDescr2"
        Me.lblMatchDescr2.Size = New System.Drawing.Size(8, 20)
        Me.lblMatchDescr2.TabIndex = 918
        Me.lblMatchDescr2.Text = "+"
        Me.lblMatchDescr2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtMatchDescr3
        Me.txtMatchDescr3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtMatchDescr3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMatchDescr3.Location = New System.Drawing.Point(948, 37)
        Me.txtMatchDescr3.MaxLength = 3
        Me.txtMatchDescr3.Name = "txtMatchDescr3"
        Me.txtMatchDescr3.ReadOnly = True
        Me.txtMatchDescr3.Size = New System.Drawing.Size(27, 21)
        Me.txtMatchDescr3.TabIndex = 916
        'cmdStartZitra
        Me.cmdStartZitra.Location = New System.Drawing.Point(281, 29)
        Me.cmdStartZitra.Name = "cmdStartZitra"
        Me.cmdStartZitra.Size = New System.Drawing.Size(63, 20)
        Me.cmdStartZitra.TabIndex = 908
        Me.cmdStartZitra.Text = "Zítra"
        Me.cmdStartZitra.UseVisualStyleBackColor = True
        'cmdStartDnes
        Me.cmdStartDnes.Location = New System.Drawing.Point(281, 7)
        Me.cmdStartDnes.Name = "cmdStartDnes"
        Me.cmdStartDnes.Size = New System.Drawing.Size(63, 20)
        Me.cmdStartDnes.TabIndex = 907
        Me.cmdStartDnes.Text = "Dnes"
        Me.cmdStartDnes.UseVisualStyleBackColor = True
        'txtMatchStartCasHH
        Me.txtMatchStartCasHH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMatchStartCasHH.Location = New System.Drawing.Point(389, 18)
        Me.txtMatchStartCasHH.MaxLength = 2
        Me.txtMatchStartCasHH.Name = "txtMatchStartCasHH"
        Me.txtMatchStartCasHH.Size = New System.Drawing.Size(20, 21)
        Me.txtMatchStartCasHH.TabIndex = 909
        'lblCasDvoj
        Me.lblCasDvoj.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCasDvoj.Location = New System.Drawing.Point(411, 17)
        Me.lblCasDvoj.Name = "lblCasDvoj"
        Me.lblCasDvoj.Size = New System.Drawing.Size(8, 20)
        Me.lblCasDvoj.TabIndex = 915
        Me.lblCasDvoj.Text = ":"
        Me.lblCasDvoj.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtMatchStartCasMM
        Me.txtMatchStartCasMM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMatchStartCasMM.Location = New System.Drawing.Point(419, 18)
        Me.txtMatchStartCasMM.MaxLength = 2
        Me.txtMatchStartCasMM.Name = "txtMatchStartCasMM"
        Me.txtMatchStartCasMM.Size = New System.Drawing.Size(20, 21)
        Me.txtMatchStartCasMM.TabIndex = 910
        'txtMatchStartDatYYYY
        Me.txtMatchStartDatYYYY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMatchStartDatYYYY.Location = New System.Drawing.Point(222, 18)
        Me.txtMatchStartDatYYYY.MaxLength = 4
        Me.txtMatchStartDatYYYY.Name = "txtMatchStartDatYYYY"
        Me.txtMatchStartDatYYYY.Size = New System.Drawing.Size(39, 21)
        Me.txtMatchStartDatYYYY.TabIndex = 905
        'cmbMatchStartDatMes
        Me.cmbMatchStartDatMes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbMatchStartDatMes.FormattingEnabled = True
        Me.cmbMatchStartDatMes.Location = New System.Drawing.Point(173, 18)
        Me.cmbMatchStartDatMes.Name = "cmbMatchStartDatMes"
        Me.cmbMatchStartDatMes.Size = New System.Drawing.Size(49, 23)
        Me.cmbMatchStartDatMes.TabIndex = 904
        'txtMatchStartDatDD
        Me.txtMatchStartDatDD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMatchStartDatDD.Location = New System.Drawing.Point(147, 18)
        Me.txtMatchStartDatDD.MaxLength = 2
        Me.txtMatchStartDatDD.Name = "txtMatchStartDatDD"
        Me.txtMatchStartDatDD.Size = New System.Drawing.Size(25, 21)
        Me.txtMatchStartDatDD.TabIndex = 903
        'lblMatchStartDatum
        Me.lblMatchStartDatum.Location = New System.Drawing.Point(3, 18)
        Me.lblMatchStartDatum.Name = "lblMatchStartDatum"
        Me.lblMatchStartDatum.Size = New System.Drawing.Size(143, 20)
        Me.lblMatchStartDatum.TabIndex = 912
        Me.lblMatchStartDatum.Text = "Začátek zápasu - Datum :"
        Me.lblMatchStartDatum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblMatchStart
        Me.lblMatchStart.Location = New System.Drawing.Point(347, 18)
        Me.lblMatchStart.Name = "lblMatchStart"
        Me.lblMatchStart.Size = New System.Drawing.Size(39, 20)
        Me.lblMatchStart.TabIndex = 913
        Me.lblMatchStart.Text = "Čas :"
        Me.lblMatchStart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblMatchDescr
        Me.lblMatchDescr.Location = New System.Drawing.Point(470, 13)
        Me.lblMatchDescr.Name = "lblMatchDescr"
        Me.lblMatchDescr.Size = New System.Drawing.Size(139, 20)
        Me.lblMatchDescr.TabIndex = 917
        Me.lblMatchDescr.Text = "Popis zápasu:"
        Me.lblMatchDescr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'grbKorVsaz
        Me.grbKorVsaz.BackColor = System.Drawing.SystemColors.ControlLight
        Me.grbKorVsaz.Controls.Add(Me.cmd10Min)
        Me.grbKorVsaz.Controls.Add(Me.cmd10Plu)
        Me.grbKorVsaz.Controls.Add(Me.cmd5Min)
        Me.grbKorVsaz.Controls.Add(Me.cmd5Plu)
        Me.grbKorVsaz.Controls.Add(Me.cmd3Min)
        Me.grbKorVsaz.Controls.Add(Me.cmd3Plu)
        Me.grbKorVsaz.Controls.Add(Me.cmd1Min)
        Me.grbKorVsaz.Controls.Add(Me.cmd1Plu)
        Me.grbKorVsaz.Controls.Add(Me.cmd01Min)
        Me.grbKorVsaz.Controls.Add(Me.cmd01Plu)
        Me.grbKorVsaz.Controls.Add(Me.cmd001Min)
        Me.grbKorVsaz.Controls.Add(Me.cmdVsazCelkSUMA)
        Me.grbKorVsaz.Controls.Add(Me.panJednVkl)
        Me.grbKorVsaz.Controls.Add(Me.cmd001Plu)
        Me.grbKorVsaz.Controls.Add(Me.txtDesCislo)
        Me.grbKorVsaz.Controls.Add(Me.cmdVsazCelkKOEF)
        Me.grbKorVsaz.Controls.Add(Me.cmdVyrovnat)
        Me.grbKorVsaz.Controls.Add(Me.cmdDefault)
        Me.grbKorVsaz.Controls.Add(Me.lblDesCislo)
        Me.grbKorVsaz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grbKorVsaz.Location = New System.Drawing.Point(2, 320)
        Me.grbKorVsaz.Name = "grbKorVsaz"
        Me.grbKorVsaz.Size = New System.Drawing.Size(402, 123)
        Me.grbKorVsaz.TabIndex = 902
        Me.grbKorVsaz.TabStop = False
        Me.grbKorVsaz.Text = " Korekce vkladů sázek "
        Me.grbKorVsaz.Visible = False
        'cmd10Min
        Me.cmd10Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmd10Min.Location = New System.Drawing.Point(201, 95)
        Me.cmd10Min.Name = "cmd10Min"
        Me.cmd10Min.Size = New System.Drawing.Size(36, 22)
        Me.cmd10Min.TabIndex = 20
        Me.cmd10Min.Text = "-10"
        Me.cmd10Min.UseVisualStyleBackColor = True
        'cmd10Plu
        Me.cmd10Plu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmd10Plu.Location = New System.Drawing.Point(201, 71)
        Me.cmd10Plu.Name = "cmd10Plu"
        Me.cmd10Plu.Size = New System.Drawing.Size(36, 22)
        Me.cmd10Plu.TabIndex = 19
        Me.cmd10Plu.Text = "+10"
        Me.cmd10Plu.UseVisualStyleBackColor = True
        'cmd5Min
        Me.cmd5Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmd5Min.Location = New System.Drawing.Point(162, 95)
        Me.cmd5Min.Name = "cmd5Min"
        Me.cmd5Min.Size = New System.Drawing.Size(36, 22)
        Me.cmd5Min.TabIndex = 18
        Me.cmd5Min.Text = "-5€"
        Me.cmd5Min.UseVisualStyleBackColor = True
        'cmd5Plu
        Me.cmd5Plu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmd5Plu.Location = New System.Drawing.Point(162, 71)
        Me.cmd5Plu.Name = "cmd5Plu"
        Me.cmd5Plu.Size = New System.Drawing.Size(36, 22)
        Me.cmd5Plu.TabIndex = 17
        Me.cmd5Plu.Text = "+5€"
        Me.cmd5Plu.UseVisualStyleBackColor = True
        'cmd3Min
        Me.cmd3Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmd3Min.Location = New System.Drawing.Point(123, 95)
        Me.cmd3Min.Name = "cmd3Min"
        Me.cmd3Min.Size = New System.Drawing.Size(36, 22)
        Me.cmd3Min.TabIndex = 16
        Me.cmd3Min.Text = "-3€"
        Me.cmd3Min.UseVisualStyleBackColor = True
        'cmd3Plu
        Me.cmd3Plu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmd3Plu.Location = New System.Drawing.Point(123, 71)
        Me.cmd3Plu.Name = "cmd3Plu"
        Me.cmd3Plu.Size = New System.Drawing.Size(36, 22)
        Me.cmd3Plu.TabIndex = 15
        Me.cmd3Plu.Text = "+3€"
        Me.cmd3Plu.UseVisualStyleBackColor = True
        'cmd1Min
        Me.cmd1Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmd1Min.Location = New System.Drawing.Point(201, 41)
        Me.cmd1Min.Name = "cmd1Min"
        Me.cmd1Min.Size = New System.Drawing.Size(36, 22)
        Me.cmd1Min.TabIndex = 14
        Me.cmd1Min.Text = "-1€"
        Me.cmd1Min.UseVisualStyleBackColor = True
        'cmd1Plu
        Me.cmd1Plu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmd1Plu.Location = New System.Drawing.Point(201, 17)
        Me.cmd1Plu.Name = "cmd1Plu"
        Me.cmd1Plu.Size = New System.Drawing.Size(36, 22)
        Me.cmd1Plu.TabIndex = 13
        Me.cmd1Plu.Text = "+1€"
        Me.cmd1Plu.UseVisualStyleBackColor = True
        'cmd01Min
        Me.cmd01Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmd01Min.Location = New System.Drawing.Point(162, 41)
        Me.cmd01Min.Name = "cmd01Min"
        Me.cmd01Min.Size = New System.Drawing.Size(36, 22)
        Me.cmd01Min.TabIndex = 12
        Me.cmd01Min.Text = "-0.1"
        Me.cmd01Min.UseVisualStyleBackColor = True
        'cmd01Plu
        Me.cmd01Plu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmd01Plu.Location = New System.Drawing.Point(162, 17)
        Me.cmd01Plu.Name = "cmd01Plu"
        Me.cmd01Plu.Size = New System.Drawing.Size(36, 22)
        Me.cmd01Plu.TabIndex = 11
        Me.cmd01Plu.Text = "+0.1"
        Me.cmd01Plu.UseVisualStyleBackColor = True
        'cmd001Min
        Me.cmd001Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmd001Min.Location = New System.Drawing.Point(119, 41)
        Me.cmd001Min.Name = "cmd001Min"
        Me.cmd001Min.Size = New System.Drawing.Size(43, 22)
        Me.cmd001Min.TabIndex = 10
        Me.cmd001Min.Text = "-0.01"
        Me.cmd001Min.UseVisualStyleBackColor = True
        'cmdVsazCelkSUMA
        Me.cmdVsazCelkSUMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdVsazCelkSUMA.Location = New System.Drawing.Point(256, 12)
        Me.cmdVsazCelkSUMA.Name = "cmdVsazCelkSUMA"
        Me.cmdVsazCelkSUMA.Size = New System.Drawing.Size(140, 36)
        Me.cmdVsazCelkSUMA.TabIndex = 3
        Me.cmdVsazCelkSUMA.Text = "Vsazeno Celkem SUM"
        Me.cmdVsazCelkSUMA.UseVisualStyleBackColor = True
        'panJednVkl
        Me.panJednVkl.Controls.Add(Me.optJednVklEUR)
        Me.panJednVkl.Controls.Add(Me.optJednVklProc)
        Me.panJednVkl.Location = New System.Drawing.Point(240, 48)
        Me.panJednVkl.Name = "panJednVkl"
        Me.panJednVkl.Size = New System.Drawing.Size(46, 33)
        Me.panJednVkl.TabIndex = 9
        'optJednVklEUR
        Me.optJednVklEUR.Checked = True
        Me.optJednVklEUR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optJednVklEUR.Location = New System.Drawing.Point(3, 2)
        Me.optJednVklEUR.Name = "optJednVklEUR"
        Me.optJednVklEUR.Size = New System.Drawing.Size(41, 15)
        Me.optJednVklEUR.TabIndex = 9
        Me.optJednVklEUR.TabStop = True
        Me.optJednVklEUR.Text = "Eur"
        Me.optJednVklEUR.UseVisualStyleBackColor = True
        'optJednVklProc
        Me.optJednVklProc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optJednVklProc.Location = New System.Drawing.Point(3, 16)
        Me.optJednVklProc.Name = "optJednVklProc"
        Me.optJednVklProc.Size = New System.Drawing.Size(41, 15)
        Me.optJednVklProc.TabIndex = 10
        Me.optJednVklProc.Text = " %"
        Me.optJednVklProc.UseVisualStyleBackColor = True
        'cmd001Plu
        Me.cmd001Plu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmd001Plu.Location = New System.Drawing.Point(119, 17)
        Me.cmd001Plu.Name = "cmd001Plu"
        Me.cmd001Plu.Size = New System.Drawing.Size(43, 22)
        Me.cmd001Plu.TabIndex = 6
        Me.cmd001Plu.Text = "+0.01"
        Me.cmd001Plu.UseVisualStyleBackColor = True
        'txtDesCislo
        Me.txtDesCislo.Location = New System.Drawing.Point(340, 53)
        Me.txtDesCislo.Name = "txtDesCislo"
        Me.txtDesCislo.Size = New System.Drawing.Size(53, 22)
        Me.txtDesCislo.TabIndex = 4
        Me.txtDesCislo.Visible = False
        'cmdVsazCelkKOEF
        Me.cmdVsazCelkKOEF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdVsazCelkKOEF.Location = New System.Drawing.Point(256, 81)
        Me.cmdVsazCelkKOEF.Name = "cmdVsazCelkKOEF"
        Me.cmdVsazCelkKOEF.Size = New System.Drawing.Size(140, 36)
        Me.cmdVsazCelkKOEF.TabIndex = 2
        Me.cmdVsazCelkKOEF.Text = "Vsazeno Celkem * KOEF"
        Me.cmdVsazCelkKOEF.UseVisualStyleBackColor = True
        'cmdVyrovnat
        Me.cmdVyrovnat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdVyrovnat.Location = New System.Drawing.Point(3, 71)
        Me.cmdVyrovnat.Name = "cmdVyrovnat"
        Me.cmdVyrovnat.Size = New System.Drawing.Size(114, 36)
        Me.cmdVyrovnat.TabIndex = 1
        Me.cmdVyrovnat.Text = "Vyrovnat Koef[%]"
        Me.cmdVyrovnat.UseVisualStyleBackColor = True
        'cmdDefault
        Me.cmdDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdDefault.Location = New System.Drawing.Point(4, 26)
        Me.cmdDefault.Name = "cmdDefault"
        Me.cmdDefault.Size = New System.Drawing.Size(114, 36)
        Me.cmdDefault.TabIndex = 0
        Me.cmdDefault.Text = "Vklad CELKEM    60 EUR"
        Me.cmdDefault.UseVisualStyleBackColor = True
        'lblDesCislo
        Me.lblDesCislo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDesCislo.Location = New System.Drawing.Point(255, 55)
        Me.lblDesCislo.Name = "lblDesCislo"
        Me.lblDesCislo.Size = New System.Drawing.Size(91, 17)
        Me.lblDesCislo.TabIndex = 5
        Me.lblDesCislo.Text = "Des.číslo : "
        Me.lblDesCislo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDesCislo.Visible = False
        'txtVstup
        Me.txtVstup.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtVstup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVstup.Location = New System.Drawing.Point(605, 411)
        Me.txtVstup.MaxLength = 2
        Me.txtVstup.Name = "txtVstup"
        Me.txtVstup.ReadOnly = True
        Me.txtVstup.Size = New System.Drawing.Size(377, 21)
        Me.txtVstup.TabIndex = 921
        Me.txtVstup.Visible = False
        'lblVstup
        Me.lblVstup.Location = New System.Drawing.Point(533, 410)
        Me.lblVstup.Name = "lblVstup"
        Me.lblVstup.Size = New System.Drawing.Size(69, 20)
        Me.lblVstup.TabIndex = 922
        Me.lblVstup.Text = "Vstup:"
        Me.lblVstup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVstup.Visible = False
        'GroupBoxT1X2
        Me.GroupBoxT1X2.Controls.Add(Me.butUlozT1X2)
        Me.GroupBoxT1X2.Controls.Add(Me.butUlozJakoT1X2)
        Me.GroupBoxT1X2.Controls.Add(Me.butNactiT1X2)
        Me.GroupBoxT1X2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxT1X2.Location = New System.Drawing.Point(411, 321)
        Me.GroupBoxT1X2.Name = "GroupBoxT1X2"
        Me.GroupBoxT1X2.Size = New System.Drawing.Size(115, 119)
        Me.GroupBoxT1X2.TabIndex = 924
        Me.GroupBoxT1X2.TabStop = False
        Me.GroupBoxT1X2.Text = " Soubor  *.1X2 "
        'butUlozT1X2
        Me.butUlozT1X2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butUlozT1X2.Location = New System.Drawing.Point(20, 21)
        Me.butUlozT1X2.Name = "butUlozT1X2"
        Me.butUlozT1X2.Size = New System.Drawing.Size(75, 23)
        Me.butUlozT1X2.TabIndex = 899
        Me.butUlozT1X2.Text = "Ulož"
        Me.butUlozT1X2.UseVisualStyleBackColor = True
        Me.butUlozT1X2.UseWaitCursor = True
        Me.butUlozT1X2.Visible = False
        'butUlozJakoT1X2
        Me.butUlozJakoT1X2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butUlozJakoT1X2.Location = New System.Drawing.Point(3, 49)
        Me.butUlozJakoT1X2.Name = "butUlozJakoT1X2"
        Me.butUlozJakoT1X2.Size = New System.Drawing.Size(109, 23)
        Me.butUlozJakoT1X2.TabIndex = 898
        Me.butUlozJakoT1X2.Text = "Ulož Jako NOVÝ"
        Me.butUlozJakoT1X2.UseVisualStyleBackColor = True
        Me.butUlozJakoT1X2.UseWaitCursor = True
        Me.butUlozJakoT1X2.Visible = False
        'butNactiT1X2
        Me.butNactiT1X2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butNactiT1X2.Location = New System.Drawing.Point(20, 88)
        Me.butNactiT1X2.Name = "butNactiT1X2"
        Me.butNactiT1X2.Size = New System.Drawing.Size(75, 23)
        Me.butNactiT1X2.TabIndex = 897
        Me.butNactiT1X2.Text = "Načti"
        Me.butNactiT1X2.UseVisualStyleBackColor = True
        Me.butNactiT1X2.UseWaitCursor = True
        Me.butNactiT1X2.Visible = False
        'GroupBoxEVIS
        Me.GroupBoxEVIS.Controls.Add(Me.butUlozJakoEVIS)
        Me.GroupBoxEVIS.Controls.Add(Me.butUlozEVIS)
        Me.GroupBoxEVIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxEVIS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxEVIS.Location = New System.Drawing.Point(531, 321)
        Me.GroupBoxEVIS.Name = "GroupBoxEVIS"
        Me.GroupBoxEVIS.Size = New System.Drawing.Size(148, 81)
        Me.GroupBoxEVIS.TabIndex = 925
        Me.GroupBoxEVIS.TabStop = False
        Me.GroupBoxEVIS.Text = "  Evidence sázek  "
        'butUlozJakoEVIS
        Me.butUlozJakoEVIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butUlozJakoEVIS.Location = New System.Drawing.Point(6, 49)
        Me.butUlozJakoEVIS.Name = "butUlozJakoEVIS"
        Me.butUlozJakoEVIS.Size = New System.Drawing.Size(125, 23)
        Me.butUlozJakoEVIS.TabIndex = 925
        Me.butUlozJakoEVIS.Text = "Ulož Jako NOVÝ"
        Me.butUlozJakoEVIS.UseVisualStyleBackColor = True
        Me.butUlozJakoEVIS.UseWaitCursor = True
        Me.butUlozJakoEVIS.Visible = False
        'butUlozEVIS
        Me.butUlozEVIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butUlozEVIS.Location = New System.Drawing.Point(31, 21)
        Me.butUlozEVIS.Name = "butUlozEVIS"
        Me.butUlozEVIS.Size = New System.Drawing.Size(75, 23)
        Me.butUlozEVIS.TabIndex = 924
        Me.butUlozEVIS.Text = "Ulož"
        Me.butUlozEVIS.UseVisualStyleBackColor = True
        Me.butUlozEVIS.UseWaitCursor = True
        Me.butUlozEVIS.Visible = False
        'frmMDIsureBets
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(988, 447)
        Me.Controls.Add(Me.GroupBoxEVIS)
        Me.Controls.Add(Me.GroupBoxT1X2)
        Me.Controls.Add(Me.txtVstup)
        Me.Controls.Add(Me.grbKorVsaz)
        Me.Controls.Add(Me.PanelHlav)
        Me.Controls.Add(Me.grbCelkem)
        Me.Controls.Add(Me.grbSazka3)
        Me.Controls.Add(Me.grbSazka2)
        Me.Controls.Add(Me.grbSazka1)
        Me.Controls.Add(Me.grbSazka0)
        Me.Controls.Add(Me.lblVstup)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(0, 300)
        Me.Name = "frmMDIsureBets"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Výhodné sázky"
        Me.ToolTip1.SetToolTip(Me, "Výhra EUR")
        Me.grbSazka0.ResumeLayout(False)
        Me.grbSazka0.PerformLayout()
        CType(Me.numUpDoVsazVto0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKurzUpDo0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSazka1.ResumeLayout(False)
        Me.grbSazka1.PerformLayout()
        CType(Me.numUpDoVsazVto1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKurzUpDo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSazka2.ResumeLayout(False)
        Me.grbSazka2.PerformLayout()
        CType(Me.numUpDoVsazVto2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKurzUpDo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSazka3.ResumeLayout(False)
        Me.grbSazka3.PerformLayout()
        CType(Me.numUpDoVsazVto3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKurzUpDo3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbCelkem.ResumeLayout(False)
        Me.grbCelkem.PerformLayout()
        Me.PanelHlav.ResumeLayout(False)
        Me.PanelHlav.PerformLayout()
        CType(Me.num15minUpDo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num1denUpDo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbKorVsaz.ResumeLayout(False)
        Me.grbKorVsaz.PerformLayout()
        Me.panJednVkl.ResumeLayout(False)
        Me.GroupBoxT1X2.ResumeLayout(False)
        Me.GroupBoxEVIS.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
