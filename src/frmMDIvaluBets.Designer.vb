Partial Class frmMDIvaluBets
    Inherits System.Windows.Forms.Form

    'NOTA: Následující procedura je vyžadována Návrhářem formulářů systému Windows
    'Může být modifikována pomocí Návrháře formulářů systému Windows.  
    'Neupravovat v editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBoxIN = New System.Windows.Forms.GroupBox()
        Me.NumUpDownBASE = New System.Windows.Forms.NumericUpDown()
        Me.txtZaklHodnKurzu = New System.Windows.Forms.TextBox()
        Me.cmbZaklTypKurzu = New System.Windows.Forms.ComboBox()
        Me.lblZaklHodnKurzu = New System.Windows.Forms.Label()
        Me.labZaklTypKurzu = New System.Windows.Forms.Label()
        Me.butNacti = New System.Windows.Forms.Button()
        Me.butUloz = New System.Windows.Forms.Button()
        Me.GroupBoxBAC = New System.Windows.Forms.GroupBox()
        Me.NumUpDownBAC = New System.Windows.Forms.NumericUpDown()
        Me.txtTypKurzuBAC = New System.Windows.Forms.TextBox()
        Me.txtHodKurzuBAC = New System.Windows.Forms.TextBox()
        Me.txtCistyKurzBAC = New System.Windows.Forms.TextBox()
        Me.labProcKomisBAC = New System.Windows.Forms.Label()
        Me.cmbProcKomisBAC = New System.Windows.Forms.ComboBox()
        Me.labCistyKurzBAC = New System.Windows.Forms.Label()
        Me.labKurzBAC = New System.Windows.Forms.Label()
        Me.GroupBoxLAY = New System.Windows.Forms.GroupBox()
        Me.txtCistyKurzLAY = New System.Windows.Forms.TextBox()
        Me.NumUpDownLAY = New System.Windows.Forms.NumericUpDown()
        Me.txtTypKurzuLAY = New System.Windows.Forms.TextBox()
        Me.txtHodKurzuLAY = New System.Windows.Forms.TextBox()
        Me.labProcKomisLAY = New System.Windows.Forms.Label()
        Me.cmbProcKomisLAY = New System.Windows.Forms.ComboBox()
        Me.labCistyKurzLAY = New System.Windows.Forms.Label()
        Me.labKurzLAY = New System.Windows.Forms.Label()
        Me.GroupBox0 = New System.Windows.Forms.GroupBox()
        Me.labKomis0a = New System.Windows.Forms.Label()
        Me.numUpDo0c = New System.Windows.Forms.NumericUpDown()
        Me.numUpDo0b = New System.Windows.Forms.NumericUpDown()
        Me.numUpDo0a = New System.Windows.Forms.NumericUpDown()
        Me.txtCistyKurz0 = New System.Windows.Forms.TextBox()
        Me.butCalcVkla0 = New System.Windows.Forms.Button()
        Me.labKomis0c = New System.Windows.Forms.Label()
        Me.labKurz0c = New System.Windows.Forms.Label()
        Me.labKomis0b = New System.Windows.Forms.Label()
        Me.labKurz0b = New System.Windows.Forms.Label()
        Me.labKurz0a = New System.Windows.Forms.Label()
        Me.txtKurz0c = New System.Windows.Forms.TextBox()
        Me.cmbKomis0c = New System.Windows.Forms.ComboBox()
        Me.labTyKu0c2 = New System.Windows.Forms.Label()
        Me.labTyKu0c1 = New System.Windows.Forms.Label()
        Me.labTyKu0c0 = New System.Windows.Forms.Label()
        Me.txtKurz0b = New System.Windows.Forms.TextBox()
        Me.cmbKomis0b = New System.Windows.Forms.ComboBox()
        Me.labTyKu0b2 = New System.Windows.Forms.Label()
        Me.labTyKu0b1 = New System.Windows.Forms.Label()
        Me.labTyKu0b0 = New System.Windows.Forms.Label()
        Me.txtKurz0a = New System.Windows.Forms.TextBox()
        Me.cmbKomis0a = New System.Windows.Forms.ComboBox()
        Me.labTyKu0a2 = New System.Windows.Forms.Label()
        Me.labTyKu0a1 = New System.Windows.Forms.Label()
        Me.labTyKu0a0 = New System.Windows.Forms.Label()
        Me.labCistyKurz0 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.labKomis1a = New System.Windows.Forms.Label()
        Me.numUpDo1c = New System.Windows.Forms.NumericUpDown()
        Me.numUpDo1b = New System.Windows.Forms.NumericUpDown()
        Me.numUpDo1a = New System.Windows.Forms.NumericUpDown()
        Me.txtCistyKurz1 = New System.Windows.Forms.TextBox()
        Me.butCalcVkla1 = New System.Windows.Forms.Button()
        Me.labKomis1c = New System.Windows.Forms.Label()
        Me.labKurz1c = New System.Windows.Forms.Label()
        Me.labKomis1b = New System.Windows.Forms.Label()
        Me.labKurz1b = New System.Windows.Forms.Label()
        Me.labKurz1a = New System.Windows.Forms.Label()
        Me.txtKurz1c = New System.Windows.Forms.TextBox()
        Me.cmbKomis1c = New System.Windows.Forms.ComboBox()
        Me.labTyKu1c2 = New System.Windows.Forms.Label()
        Me.labTyKu1c1 = New System.Windows.Forms.Label()
        Me.labTyKu1c0 = New System.Windows.Forms.Label()
        Me.txtKurz1b = New System.Windows.Forms.TextBox()
        Me.cmbKomis1b = New System.Windows.Forms.ComboBox()
        Me.labTyKu1b2 = New System.Windows.Forms.Label()
        Me.labTyKu1b1 = New System.Windows.Forms.Label()
        Me.labTyKu1b0 = New System.Windows.Forms.Label()
        Me.txtKurz1a = New System.Windows.Forms.TextBox()
        Me.cmbKomis1a = New System.Windows.Forms.ComboBox()
        Me.labTyKu1a2 = New System.Windows.Forms.Label()
        Me.labTyKu1a1 = New System.Windows.Forms.Label()
        Me.labTyKu1a0 = New System.Windows.Forms.Label()
        Me.labCistyKurz1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.labKomis2a = New System.Windows.Forms.Label()
        Me.numUpDo2c = New System.Windows.Forms.NumericUpDown()
        Me.numUpDo2b = New System.Windows.Forms.NumericUpDown()
        Me.numUpDo2a = New System.Windows.Forms.NumericUpDown()
        Me.txtCistyKurz2 = New System.Windows.Forms.TextBox()
        Me.butCalcVkla2 = New System.Windows.Forms.Button()
        Me.labKomis2c = New System.Windows.Forms.Label()
        Me.labKurz2c = New System.Windows.Forms.Label()
        Me.labKomis2b = New System.Windows.Forms.Label()
        Me.labKurz2b = New System.Windows.Forms.Label()
        Me.labKurz2a = New System.Windows.Forms.Label()
        Me.txtKurz2c = New System.Windows.Forms.TextBox()
        Me.cmbKomis2c = New System.Windows.Forms.ComboBox()
        Me.labTyKu2c2 = New System.Windows.Forms.Label()
        Me.labTyKu2c1 = New System.Windows.Forms.Label()
        Me.labTyKu2c0 = New System.Windows.Forms.Label()
        Me.txtKurz2b = New System.Windows.Forms.TextBox()
        Me.cmbKomis2b = New System.Windows.Forms.ComboBox()
        Me.labTyKu2b2 = New System.Windows.Forms.Label()
        Me.labTyKu2b1 = New System.Windows.Forms.Label()
        Me.labTyKu2b0 = New System.Windows.Forms.Label()
        Me.txtKurz2a = New System.Windows.Forms.TextBox()
        Me.cmbKomis2a = New System.Windows.Forms.ComboBox()
        Me.labTyKu2a2 = New System.Windows.Forms.Label()
        Me.labTyKu2a1 = New System.Windows.Forms.Label()
        Me.labTyKu2a0 = New System.Windows.Forms.Label()
        Me.labCistyKurz2 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.labKomis3a = New System.Windows.Forms.Label()
        Me.numUpDo3c = New System.Windows.Forms.NumericUpDown()
        Me.numUpDo3b = New System.Windows.Forms.NumericUpDown()
        Me.numUpDo3a = New System.Windows.Forms.NumericUpDown()
        Me.txtCistyKurz3 = New System.Windows.Forms.TextBox()
        Me.butCalcVkla3 = New System.Windows.Forms.Button()
        Me.labKomis3c = New System.Windows.Forms.Label()
        Me.labKurz3c = New System.Windows.Forms.Label()
        Me.labKomis3b = New System.Windows.Forms.Label()
        Me.labKurz3b = New System.Windows.Forms.Label()
        Me.labKurz3a = New System.Windows.Forms.Label()
        Me.txtKurz3c = New System.Windows.Forms.TextBox()
        Me.cmbKomis3c = New System.Windows.Forms.ComboBox()
        Me.labTyKu3c2 = New System.Windows.Forms.Label()
        Me.labTyKu3c1 = New System.Windows.Forms.Label()
        Me.labTyKu3c0 = New System.Windows.Forms.Label()
        Me.txtKurz3b = New System.Windows.Forms.TextBox()
        Me.cmbKomis3b = New System.Windows.Forms.ComboBox()
        Me.labTyKu3b2 = New System.Windows.Forms.Label()
        Me.labTyKu3b1 = New System.Windows.Forms.Label()
        Me.labTyKu3b0 = New System.Windows.Forms.Label()
        Me.txtKurz3a = New System.Windows.Forms.TextBox()
        Me.cmbKomis3a = New System.Windows.Forms.ComboBox()
        Me.labTyKu3a2 = New System.Windows.Forms.Label()
        Me.labTyKu3a1 = New System.Windows.Forms.Label()
        Me.labTyKu3a0 = New System.Windows.Forms.Label()
        Me.labCistyKurz3 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.labKomis4a = New System.Windows.Forms.Label()
        Me.numUpDo4c = New System.Windows.Forms.NumericUpDown()
        Me.numUpDo4b = New System.Windows.Forms.NumericUpDown()
        Me.numUpDo4a = New System.Windows.Forms.NumericUpDown()
        Me.txtCistyKurz4 = New System.Windows.Forms.TextBox()
        Me.butCalcVkla4 = New System.Windows.Forms.Button()
        Me.labKomis4c = New System.Windows.Forms.Label()
        Me.labKurz4c = New System.Windows.Forms.Label()
        Me.labKomis4b = New System.Windows.Forms.Label()
        Me.labKurz4b = New System.Windows.Forms.Label()
        Me.labKurz4a = New System.Windows.Forms.Label()
        Me.txtKurz4c = New System.Windows.Forms.TextBox()
        Me.cmbKomis4c = New System.Windows.Forms.ComboBox()
        Me.labTyKu4c2 = New System.Windows.Forms.Label()
        Me.labTyKu4c1 = New System.Windows.Forms.Label()
        Me.labTyKu4c0 = New System.Windows.Forms.Label()
        Me.txtKurz4b = New System.Windows.Forms.TextBox()
        Me.cmbKomis4b = New System.Windows.Forms.ComboBox()
        Me.labTyKu4b2 = New System.Windows.Forms.Label()
        Me.labTyKu4b1 = New System.Windows.Forms.Label()
        Me.labTyKu4b0 = New System.Windows.Forms.Label()
        Me.txtKurz4a = New System.Windows.Forms.TextBox()
        Me.cmbKomis4a = New System.Windows.Forms.ComboBox()
        Me.labTyKu4a2 = New System.Windows.Forms.Label()
        Me.labTyKu4a1 = New System.Windows.Forms.Label()
        Me.labTyKu4a0 = New System.Windows.Forms.Label()
        Me.labCistyKurz4 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.labKomis5a = New System.Windows.Forms.Label()
        Me.numUpDo5c = New System.Windows.Forms.NumericUpDown()
        Me.numUpDo5b = New System.Windows.Forms.NumericUpDown()
        Me.numUpDo5a = New System.Windows.Forms.NumericUpDown()
        Me.txtCistyKurz5 = New System.Windows.Forms.TextBox()
        Me.butCalcVkla5 = New System.Windows.Forms.Button()
        Me.labKomis5c = New System.Windows.Forms.Label()
        Me.labKurz5c = New System.Windows.Forms.Label()
        Me.labKomis5b = New System.Windows.Forms.Label()
        Me.labKurz5b = New System.Windows.Forms.Label()
        Me.labKurz5a = New System.Windows.Forms.Label()
        Me.txtKurz5c = New System.Windows.Forms.TextBox()
        Me.cmbKomis5c = New System.Windows.Forms.ComboBox()
        Me.labTyKu5c2 = New System.Windows.Forms.Label()
        Me.labTyKu5c1 = New System.Windows.Forms.Label()
        Me.labTyKu5c0 = New System.Windows.Forms.Label()
        Me.txtKurz5b = New System.Windows.Forms.TextBox()
        Me.cmbKomis5b = New System.Windows.Forms.ComboBox()
        Me.labTyKu5b2 = New System.Windows.Forms.Label()
        Me.labTyKu5b1 = New System.Windows.Forms.Label()
        Me.labTyKu5b0 = New System.Windows.Forms.Label()
        Me.txtKurz5a = New System.Windows.Forms.TextBox()
        Me.cmbKomis5a = New System.Windows.Forms.ComboBox()
        Me.labTyKu5a2 = New System.Windows.Forms.Label()
        Me.labTyKu5a1 = New System.Windows.Forms.Label()
        Me.labTyKu5a0 = New System.Windows.Forms.Label()
        Me.labCistyKurz5 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.labKomis7a = New System.Windows.Forms.Label()
        Me.numUpDo7c = New System.Windows.Forms.NumericUpDown()
        Me.numUpDo7b = New System.Windows.Forms.NumericUpDown()
        Me.numUpDo7a = New System.Windows.Forms.NumericUpDown()
        Me.txtCistyKurz7 = New System.Windows.Forms.TextBox()
        Me.butCalcVkla7 = New System.Windows.Forms.Button()
        Me.labKomis7c = New System.Windows.Forms.Label()
        Me.labKurz7c = New System.Windows.Forms.Label()
        Me.labKomis7b = New System.Windows.Forms.Label()
        Me.labKurz7b = New System.Windows.Forms.Label()
        Me.labKurz7a = New System.Windows.Forms.Label()
        Me.txtKurz7c = New System.Windows.Forms.TextBox()
        Me.cmbKomis7c = New System.Windows.Forms.ComboBox()
        Me.labTyKu7c2 = New System.Windows.Forms.Label()
        Me.labTyKu7c1 = New System.Windows.Forms.Label()
        Me.labTyKu7c0 = New System.Windows.Forms.Label()
        Me.txtKurz7b = New System.Windows.Forms.TextBox()
        Me.cmbKomis7b = New System.Windows.Forms.ComboBox()
        Me.labTyKu7b2 = New System.Windows.Forms.Label()
        Me.labTyKu7b1 = New System.Windows.Forms.Label()
        Me.labTyKu7b0 = New System.Windows.Forms.Label()
        Me.txtKurz7a = New System.Windows.Forms.TextBox()
        Me.cmbKomis7a = New System.Windows.Forms.ComboBox()
        Me.labTyKu7a2 = New System.Windows.Forms.Label()
        Me.labTyKu7a1 = New System.Windows.Forms.Label()
        Me.labTyKu7a0 = New System.Windows.Forms.Label()
        Me.labCistyKurz7 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.labKomis6a = New System.Windows.Forms.Label()
        Me.numUpDo6c = New System.Windows.Forms.NumericUpDown()
        Me.numUpDo6b = New System.Windows.Forms.NumericUpDown()
        Me.numUpDo6a = New System.Windows.Forms.NumericUpDown()
        Me.txtCistyKurz6 = New System.Windows.Forms.TextBox()
        Me.butCalcVkla6 = New System.Windows.Forms.Button()
        Me.labKomis6c = New System.Windows.Forms.Label()
        Me.labKurz6c = New System.Windows.Forms.Label()
        Me.labKomis6b = New System.Windows.Forms.Label()
        Me.labKurz6b = New System.Windows.Forms.Label()
        Me.labKurz6a = New System.Windows.Forms.Label()
        Me.txtKurz6c = New System.Windows.Forms.TextBox()
        Me.cmbKomis6c = New System.Windows.Forms.ComboBox()
        Me.labTyKu6c2 = New System.Windows.Forms.Label()
        Me.labTyKu6c1 = New System.Windows.Forms.Label()
        Me.labTyKu6c0 = New System.Windows.Forms.Label()
        Me.txtKurz6b = New System.Windows.Forms.TextBox()
        Me.cmbKomis6b = New System.Windows.Forms.ComboBox()
        Me.labTyKu6b2 = New System.Windows.Forms.Label()
        Me.labTyKu6b1 = New System.Windows.Forms.Label()
        Me.labTyKu6b0 = New System.Windows.Forms.Label()
        Me.txtKurz6a = New System.Windows.Forms.TextBox()
        Me.cmbKomis6a = New System.Windows.Forms.ComboBox()
        Me.labTyKu6a2 = New System.Windows.Forms.Label()
        Me.labTyKu6a1 = New System.Windows.Forms.Label()
        Me.labTyKu6a0 = New System.Windows.Forms.Label()
        Me.labCistyKurz6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.labRov0 = New System.Windows.Forms.Label()
        Me.labRovBAC = New System.Windows.Forms.Label()
        Me.labRovLAY = New System.Windows.Forms.Label()
        Me.labRov1 = New System.Windows.Forms.Label()
        Me.labRov2 = New System.Windows.Forms.Label()
        Me.labRov3 = New System.Windows.Forms.Label()
        Me.labRov4 = New System.Windows.Forms.Label()
        Me.labRov5 = New System.Windows.Forms.Label()
        Me.labRov6 = New System.Windows.Forms.Label()
        Me.labRov7 = New System.Windows.Forms.Label()
        Me.butNuluj = New System.Windows.Forms.Button()
        Me.GroupBoxIN.SuspendLayout()
        CType(Me.NumUpDownBASE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxBAC.SuspendLayout()
        CType(Me.NumUpDownBAC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxLAY.SuspendLayout()
        CType(Me.NumUpDownLAY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox0.SuspendLayout()
        CType(Me.numUpDo0c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDo0b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDo0a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.numUpDo1c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDo1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDo1a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.numUpDo2c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDo2b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDo2a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.numUpDo3c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDo3b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDo3a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.numUpDo4c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDo4b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDo4a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.numUpDo5c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDo5b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDo5a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.numUpDo7c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDo7b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDo7a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.numUpDo6c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDo6b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUpDo6a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBoxIN
        '
        Me.GroupBoxIN.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBoxIN.Controls.Add(Me.NumUpDownBASE)
        Me.GroupBoxIN.Controls.Add(Me.txtZaklHodnKurzu)
        Me.GroupBoxIN.Controls.Add(Me.cmbZaklTypKurzu)
        Me.GroupBoxIN.Controls.Add(Me.lblZaklHodnKurzu)
        Me.GroupBoxIN.Controls.Add(Me.labZaklTypKurzu)
        Me.GroupBoxIN.Location = New System.Drawing.Point(9, 19)
        Me.GroupBoxIN.Name = "GroupBoxIN"
        Me.GroupBoxIN.Size = New System.Drawing.Size(208, 87)
        Me.GroupBoxIN.TabIndex = 0
        Me.GroupBoxIN.TabStop = False
        Me.GroupBoxIN.Text = " Základní typ a hodnota kurzu : "
        '
        'NumUpDownBASE
        '
        Me.NumUpDownBASE.Location = New System.Drawing.Point(176, 57)
        Me.NumUpDownBASE.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumUpDownBASE.Name = "NumUpDownBASE"
        Me.NumUpDownBASE.Size = New System.Drawing.Size(19, 20)
        Me.NumUpDownBASE.TabIndex = 10
        Me.NumUpDownBASE.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtZaklHodnKurzu
        '
        Me.txtZaklHodnKurzu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZaklHodnKurzu.Location = New System.Drawing.Point(111, 55)
        Me.txtZaklHodnKurzu.Name = "txtZaklHodnKurzu"
        Me.txtZaklHodnKurzu.Size = New System.Drawing.Size(87, 22)
        Me.txtZaklHodnKurzu.TabIndex = 3
        Me.txtZaklHodnKurzu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbZaklTypKurzu
        '
        Me.cmbZaklTypKurzu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbZaklTypKurzu.DropDownWidth = 94
        Me.cmbZaklTypKurzu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbZaklTypKurzu.FormattingEnabled = True
        Me.cmbZaklTypKurzu.Location = New System.Drawing.Point(80, 23)
        Me.cmbZaklTypKurzu.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.cmbZaklTypKurzu.Name = "cmbZaklTypKurzu"
        Me.cmbZaklTypKurzu.Size = New System.Drawing.Size(118, 24)
        Me.cmbZaklTypKurzu.TabIndex = 0
        '
        'lblZaklHodnKurzu
        '
        Me.lblZaklHodnKurzu.Location = New System.Drawing.Point(7, 55)
        Me.lblZaklHodnKurzu.Name = "lblZaklHodnKurzu"
        Me.lblZaklHodnKurzu.Size = New System.Drawing.Size(105, 18)
        Me.lblZaklHodnKurzu.TabIndex = 2
        Me.lblZaklHodnKurzu.Text = "Hodnota kurzu :"
        Me.lblZaklHodnKurzu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labZaklTypKurzu
        '
        Me.labZaklTypKurzu.Location = New System.Drawing.Point(7, 25)
        Me.labZaklTypKurzu.Name = "labZaklTypKurzu"
        Me.labZaklTypKurzu.Size = New System.Drawing.Size(73, 18)
        Me.labZaklTypKurzu.TabIndex = 1
        Me.labZaklTypKurzu.Text = "Typ :"
        Me.labZaklTypKurzu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'butNacti
        '
        Me.butNacti.Location = New System.Drawing.Point(884, 19)
        Me.butNacti.Name = "butNacti"
        Me.butNacti.Size = New System.Drawing.Size(80, 23)
        Me.butNacti.TabIndex = 20
        Me.butNacti.Text = "Načti"
        Me.butNacti.UseVisualStyleBackColor = True
        Me.butNacti.UseWaitCursor = True
        '
        'butUloz
        '
        Me.butUloz.Location = New System.Drawing.Point(884, 51)
        Me.butUloz.Name = "butUloz"
        Me.butUloz.Size = New System.Drawing.Size(80, 23)
        Me.butUloz.TabIndex = 19
        Me.butUloz.Text = "Ulož"
        Me.butUloz.UseVisualStyleBackColor = True
        Me.butUloz.UseWaitCursor = True
        '
        'GroupBoxBAC
        '
        Me.GroupBoxBAC.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBoxBAC.Controls.Add(Me.NumUpDownBAC)
        Me.GroupBoxBAC.Controls.Add(Me.txtTypKurzuBAC)
        Me.GroupBoxBAC.Controls.Add(Me.txtHodKurzuBAC)
        Me.GroupBoxBAC.Controls.Add(Me.txtCistyKurzBAC)
        Me.GroupBoxBAC.Controls.Add(Me.labProcKomisBAC)
        Me.GroupBoxBAC.Controls.Add(Me.cmbProcKomisBAC)
        Me.GroupBoxBAC.Controls.Add(Me.labCistyKurzBAC)
        Me.GroupBoxBAC.Controls.Add(Me.labKurzBAC)
        Me.GroupBoxBAC.Location = New System.Drawing.Point(247, 19)
        Me.GroupBoxBAC.Name = "GroupBoxBAC"
        Me.GroupBoxBAC.Size = New System.Drawing.Size(295, 87)
        Me.GroupBoxBAC.TabIndex = 23
        Me.GroupBoxBAC.TabStop = False
        Me.GroupBoxBAC.Text = "Sázkařská burza (PŘIJMOUT = BACK) "
        '
        'NumUpDownBAC
        '
        Me.NumUpDownBAC.Location = New System.Drawing.Point(148, 26)
        Me.NumUpDownBAC.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumUpDownBAC.Name = "NumUpDownBAC"
        Me.NumUpDownBAC.Size = New System.Drawing.Size(15, 20)
        Me.NumUpDownBAC.TabIndex = 9
        Me.NumUpDownBAC.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtTypKurzuBAC
        '
        Me.txtTypKurzuBAC.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtTypKurzuBAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtTypKurzuBAC.Location = New System.Drawing.Point(4, 23)
        Me.txtTypKurzuBAC.Name = "txtTypKurzuBAC"
        Me.txtTypKurzuBAC.Size = New System.Drawing.Size(70, 22)
        Me.txtTypKurzuBAC.TabIndex = 8
        Me.txtTypKurzuBAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHodKurzuBAC
        '
        Me.txtHodKurzuBAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtHodKurzuBAC.Location = New System.Drawing.Point(111, 23)
        Me.txtHodKurzuBAC.Name = "txtHodKurzuBAC"
        Me.txtHodKurzuBAC.Size = New System.Drawing.Size(37, 22)
        Me.txtHodKurzuBAC.TabIndex = 4
        Me.txtHodKurzuBAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCistyKurzBAC
        '
        Me.txtCistyKurzBAC.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtCistyKurzBAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCistyKurzBAC.Location = New System.Drawing.Point(220, 52)
        Me.txtCistyKurzBAC.Name = "txtCistyKurzBAC"
        Me.txtCistyKurzBAC.Size = New System.Drawing.Size(59, 22)
        Me.txtCistyKurzBAC.TabIndex = 6
        Me.txtCistyKurzBAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labProcKomisBAC
        '
        Me.labProcKomisBAC.BackColor = System.Drawing.SystemColors.ControlLight
        Me.labProcKomisBAC.Location = New System.Drawing.Point(231, 23)
        Me.labProcKomisBAC.Name = "labProcKomisBAC"
        Me.labProcKomisBAC.Size = New System.Drawing.Size(59, 21)
        Me.labProcKomisBAC.TabIndex = 3
        Me.labProcKomisBAC.Text = "% komis"
        Me.labProcKomisBAC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbProcKomisBAC
        '
        Me.cmbProcKomisBAC.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbProcKomisBAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbProcKomisBAC.FormattingEnabled = True
        Me.cmbProcKomisBAC.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbProcKomisBAC.Location = New System.Drawing.Point(169, 23)
        Me.cmbProcKomisBAC.Name = "cmbProcKomisBAC"
        Me.cmbProcKomisBAC.Size = New System.Drawing.Size(59, 24)
        Me.cmbProcKomisBAC.TabIndex = 2
        '
        'labCistyKurzBAC
        '
        Me.labCistyKurzBAC.BackColor = System.Drawing.SystemColors.ControlLight
        Me.labCistyKurzBAC.Location = New System.Drawing.Point(10, 52)
        Me.labCistyKurzBAC.Name = "labCistyKurzBAC"
        Me.labCistyKurzBAC.Size = New System.Drawing.Size(208, 20)
        Me.labCistyKurzBAC.TabIndex = 5
        Me.labCistyKurzBAC.Text = "Čistý_kurz BAC : "
        Me.labCistyKurzBAC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labKurzBAC
        '
        Me.labKurzBAC.BackColor = System.Drawing.SystemColors.ControlLight
        Me.labKurzBAC.Location = New System.Drawing.Point(78, 23)
        Me.labKurzBAC.Name = "labKurzBAC"
        Me.labKurzBAC.Size = New System.Drawing.Size(37, 22)
        Me.labKurzBAC.TabIndex = 7
        Me.labKurzBAC.Text = "Kurz:"
        Me.labKurzBAC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBoxLAY
        '
        Me.GroupBoxLAY.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBoxLAY.Controls.Add(Me.txtCistyKurzLAY)
        Me.GroupBoxLAY.Controls.Add(Me.NumUpDownLAY)
        Me.GroupBoxLAY.Controls.Add(Me.txtTypKurzuLAY)
        Me.GroupBoxLAY.Controls.Add(Me.txtHodKurzuLAY)
        Me.GroupBoxLAY.Controls.Add(Me.labProcKomisLAY)
        Me.GroupBoxLAY.Controls.Add(Me.cmbProcKomisLAY)
        Me.GroupBoxLAY.Controls.Add(Me.labCistyKurzLAY)
        Me.GroupBoxLAY.Controls.Add(Me.labKurzLAY)
        Me.GroupBoxLAY.Location = New System.Drawing.Point(567, 19)
        Me.GroupBoxLAY.Name = "GroupBoxLAY"
        Me.GroupBoxLAY.Size = New System.Drawing.Size(295, 87)
        Me.GroupBoxLAY.TabIndex = 24
        Me.GroupBoxLAY.TabStop = False
        Me.GroupBoxLAY.Text = "Sázkařská burza (NABÍDNOUT = LAY)  "
        '
        'txtCistyKurzLAY
        '
        Me.txtCistyKurzLAY.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtCistyKurzLAY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCistyKurzLAY.Location = New System.Drawing.Point(224, 52)
        Me.txtCistyKurzLAY.Name = "txtCistyKurzLAY"
        Me.txtCistyKurzLAY.Size = New System.Drawing.Size(59, 22)
        Me.txtCistyKurzLAY.TabIndex = 6
        Me.txtCistyKurzLAY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumUpDownLAY
        '
        Me.NumUpDownLAY.Location = New System.Drawing.Point(148, 26)
        Me.NumUpDownLAY.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumUpDownLAY.Name = "NumUpDownLAY"
        Me.NumUpDownLAY.Size = New System.Drawing.Size(15, 20)
        Me.NumUpDownLAY.TabIndex = 9
        Me.NumUpDownLAY.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtTypKurzuLAY
        '
        Me.txtTypKurzuLAY.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtTypKurzuLAY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtTypKurzuLAY.Location = New System.Drawing.Point(4, 23)
        Me.txtTypKurzuLAY.Name = "txtTypKurzuLAY"
        Me.txtTypKurzuLAY.Size = New System.Drawing.Size(70, 22)
        Me.txtTypKurzuLAY.TabIndex = 8
        Me.txtTypKurzuLAY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHodKurzuLAY
        '
        Me.txtHodKurzuLAY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtHodKurzuLAY.Location = New System.Drawing.Point(111, 23)
        Me.txtHodKurzuLAY.Name = "txtHodKurzuLAY"
        Me.txtHodKurzuLAY.Size = New System.Drawing.Size(37, 22)
        Me.txtHodKurzuLAY.TabIndex = 4
        Me.txtHodKurzuLAY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labProcKomisLAY
        '
        Me.labProcKomisLAY.BackColor = System.Drawing.SystemColors.ControlLight
        Me.labProcKomisLAY.Location = New System.Drawing.Point(231, 23)
        Me.labProcKomisLAY.Name = "labProcKomisLAY"
        Me.labProcKomisLAY.Size = New System.Drawing.Size(59, 21)
        Me.labProcKomisLAY.TabIndex = 3
        Me.labProcKomisLAY.Text = "% komis"
        Me.labProcKomisLAY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbProcKomisLAY
        '
        Me.cmbProcKomisLAY.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbProcKomisLAY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbProcKomisLAY.FormattingEnabled = True
        Me.cmbProcKomisLAY.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbProcKomisLAY.Location = New System.Drawing.Point(169, 23)
        Me.cmbProcKomisLAY.Name = "cmbProcKomisLAY"
        Me.cmbProcKomisLAY.Size = New System.Drawing.Size(59, 24)
        Me.cmbProcKomisLAY.TabIndex = 2
        '
        'labCistyKurzLAY
        '
        Me.labCistyKurzLAY.BackColor = System.Drawing.SystemColors.ControlLight
        Me.labCistyKurzLAY.Location = New System.Drawing.Point(11, 52)
        Me.labCistyKurzLAY.Name = "labCistyKurzLAY"
        Me.labCistyKurzLAY.Size = New System.Drawing.Size(212, 20)
        Me.labCistyKurzLAY.TabIndex = 5
        Me.labCistyKurzLAY.Text = "Čistý kurz LAY : "
        Me.labCistyKurzLAY.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labKurzLAY
        '
        Me.labKurzLAY.BackColor = System.Drawing.SystemColors.ControlLight
        Me.labKurzLAY.Location = New System.Drawing.Point(78, 23)
        Me.labKurzLAY.Name = "labKurzLAY"
        Me.labKurzLAY.Size = New System.Drawing.Size(37, 22)
        Me.labKurzLAY.TabIndex = 7
        Me.labKurzLAY.Text = "Kurz:"
        Me.labKurzLAY.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox0
        '
        Me.GroupBox0.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox0.Controls.Add(Me.labKomis0a)
        Me.GroupBox0.Controls.Add(Me.numUpDo0c)
        Me.GroupBox0.Controls.Add(Me.numUpDo0b)
        Me.GroupBox0.Controls.Add(Me.numUpDo0a)
        Me.GroupBox0.Controls.Add(Me.txtCistyKurz0)
        Me.GroupBox0.Controls.Add(Me.butCalcVkla0)
        Me.GroupBox0.Controls.Add(Me.labKomis0c)
        Me.GroupBox0.Controls.Add(Me.labKurz0c)
        Me.GroupBox0.Controls.Add(Me.labKomis0b)
        Me.GroupBox0.Controls.Add(Me.labKurz0b)
        Me.GroupBox0.Controls.Add(Me.labKurz0a)
        Me.GroupBox0.Controls.Add(Me.txtKurz0c)
        Me.GroupBox0.Controls.Add(Me.cmbKomis0c)
        Me.GroupBox0.Controls.Add(Me.labTyKu0c2)
        Me.GroupBox0.Controls.Add(Me.labTyKu0c1)
        Me.GroupBox0.Controls.Add(Me.labTyKu0c0)
        Me.GroupBox0.Controls.Add(Me.txtKurz0b)
        Me.GroupBox0.Controls.Add(Me.cmbKomis0b)
        Me.GroupBox0.Controls.Add(Me.labTyKu0b2)
        Me.GroupBox0.Controls.Add(Me.labTyKu0b1)
        Me.GroupBox0.Controls.Add(Me.labTyKu0b0)
        Me.GroupBox0.Controls.Add(Me.txtKurz0a)
        Me.GroupBox0.Controls.Add(Me.cmbKomis0a)
        Me.GroupBox0.Controls.Add(Me.labTyKu0a2)
        Me.GroupBox0.Controls.Add(Me.labTyKu0a1)
        Me.GroupBox0.Controls.Add(Me.labTyKu0a0)
        Me.GroupBox0.Controls.Add(Me.labCistyKurz0)
        Me.GroupBox0.Location = New System.Drawing.Point(5, 135)
        Me.GroupBox0.Name = "GroupBox0"
        Me.GroupBox0.Size = New System.Drawing.Size(115, 429)
        Me.GroupBox0.TabIndex = 25
        Me.GroupBox0.TabStop = False
        Me.GroupBox0.Text = " Kombinace 0 "
        '
        'labKomis0a
        '
        Me.labKomis0a.Location = New System.Drawing.Point(53, 97)
        Me.labKomis0a.Name = "labKomis0a"
        Me.labKomis0a.Size = New System.Drawing.Size(59, 14)
        Me.labKomis0a.TabIndex = 24
        Me.labKomis0a.Text = "% komis"
        Me.labKomis0a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numUpDo0c
        '
        Me.numUpDo0c.Location = New System.Drawing.Point(38, 287)
        Me.numUpDo0c.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo0c.Name = "numUpDo0c"
        Me.numUpDo0c.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo0c.TabIndex = 30
        Me.numUpDo0c.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numUpDo0b
        '
        Me.numUpDo0b.Location = New System.Drawing.Point(39, 180)
        Me.numUpDo0b.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo0b.Name = "numUpDo0b"
        Me.numUpDo0b.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo0b.TabIndex = 29
        Me.numUpDo0b.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numUpDo0a
        '
        Me.numUpDo0a.Location = New System.Drawing.Point(40, 77)
        Me.numUpDo0a.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo0a.Name = "numUpDo0a"
        Me.numUpDo0a.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo0a.TabIndex = 12
        Me.numUpDo0a.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtCistyKurz0
        '
        Me.txtCistyKurz0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCistyKurz0.Location = New System.Drawing.Point(24, 361)
        Me.txtCistyKurz0.Name = "txtCistyKurz0"
        Me.txtCistyKurz0.Size = New System.Drawing.Size(65, 22)
        Me.txtCistyKurz0.TabIndex = 33
        Me.txtCistyKurz0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'butCalcVkla0
        '
        Me.butCalcVkla0.Location = New System.Drawing.Point(4, 387)
        Me.butCalcVkla0.Name = "butCalcVkla0"
        Me.butCalcVkla0.Size = New System.Drawing.Size(105, 38)
        Me.butCalcVkla0.TabIndex = 31
        Me.butCalcVkla0.Text = "Kalkulátor vkladů"
        Me.butCalcVkla0.UseVisualStyleBackColor = True
        '
        'labKomis0c
        '
        Me.labKomis0c.Location = New System.Drawing.Point(53, 308)
        Me.labKomis0c.Name = "labKomis0c"
        Me.labKomis0c.Size = New System.Drawing.Size(59, 14)
        Me.labKomis0c.TabIndex = 28
        Me.labKomis0c.Text = "% komis"
        Me.labKomis0c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz0c
        '
        Me.labKurz0c.Location = New System.Drawing.Point(3, 308)
        Me.labKurz0c.Name = "labKurz0c"
        Me.labKurz0c.Size = New System.Drawing.Size(48, 14)
        Me.labKurz0c.TabIndex = 27
        Me.labKurz0c.Text = "Kurz :"
        Me.labKurz0c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKomis0b
        '
        Me.labKomis0b.Location = New System.Drawing.Point(52, 199)
        Me.labKomis0b.Name = "labKomis0b"
        Me.labKomis0b.Size = New System.Drawing.Size(59, 14)
        Me.labKomis0b.TabIndex = 26
        Me.labKomis0b.Text = "% komis"
        Me.labKomis0b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz0b
        '
        Me.labKurz0b.Location = New System.Drawing.Point(2, 199)
        Me.labKurz0b.Name = "labKurz0b"
        Me.labKurz0b.Size = New System.Drawing.Size(48, 14)
        Me.labKurz0b.TabIndex = 25
        Me.labKurz0b.Text = "Kurz :"
        Me.labKurz0b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz0a
        '
        Me.labKurz0a.Location = New System.Drawing.Point(3, 97)
        Me.labKurz0a.Name = "labKurz0a"
        Me.labKurz0a.Size = New System.Drawing.Size(48, 14)
        Me.labKurz0a.TabIndex = 23
        Me.labKurz0a.Text = "Kurz :"
        Me.labKurz0a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz0c
        '
        Me.txtKurz0c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz0c.Location = New System.Drawing.Point(0, 285)
        Me.txtKurz0c.Name = "txtKurz0c"
        Me.txtKurz0c.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz0c.TabIndex = 22
        Me.txtKurz0c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis0c
        '
        Me.cmbKomis0c.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis0c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis0c.FormattingEnabled = True
        Me.cmbKomis0c.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis0c.Location = New System.Drawing.Point(58, 285)
        Me.cmbKomis0c.Name = "cmbKomis0c"
        Me.cmbKomis0c.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis0c.TabIndex = 21
        '
        'labTyKu0c2
        '
        Me.labTyKu0c2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu0c2.Location = New System.Drawing.Point(7, 267)
        Me.labTyKu0c2.Name = "labTyKu0c2"
        Me.labTyKu0c2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu0c2.TabIndex = 20
        Me.labTyKu0c2.Text = "TypKur"
        Me.labTyKu0c2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu0c1
        '
        Me.labTyKu0c1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu0c1.Location = New System.Drawing.Point(7, 248)
        Me.labTyKu0c1.Name = "labTyKu0c1"
        Me.labTyKu0c1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu0c1.TabIndex = 19
        Me.labTyKu0c1.Text = "TypKur"
        Me.labTyKu0c1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu0c0
        '
        Me.labTyKu0c0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu0c0.Location = New System.Drawing.Point(7, 230)
        Me.labTyKu0c0.Name = "labTyKu0c0"
        Me.labTyKu0c0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu0c0.TabIndex = 18
        Me.labTyKu0c0.Text = "TypKur"
        Me.labTyKu0c0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz0b
        '
        Me.txtKurz0b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz0b.Location = New System.Drawing.Point(0, 178)
        Me.txtKurz0b.Name = "txtKurz0b"
        Me.txtKurz0b.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz0b.TabIndex = 17
        Me.txtKurz0b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis0b
        '
        Me.cmbKomis0b.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis0b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis0b.FormattingEnabled = True
        Me.cmbKomis0b.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis0b.Location = New System.Drawing.Point(58, 178)
        Me.cmbKomis0b.Name = "cmbKomis0b"
        Me.cmbKomis0b.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis0b.TabIndex = 16
        '
        'labTyKu0b2
        '
        Me.labTyKu0b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu0b2.Location = New System.Drawing.Point(7, 160)
        Me.labTyKu0b2.Name = "labTyKu0b2"
        Me.labTyKu0b2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu0b2.TabIndex = 15
        Me.labTyKu0b2.Text = "TypKur"
        Me.labTyKu0b2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu0b1
        '
        Me.labTyKu0b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu0b1.Location = New System.Drawing.Point(7, 141)
        Me.labTyKu0b1.Name = "labTyKu0b1"
        Me.labTyKu0b1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu0b1.TabIndex = 14
        Me.labTyKu0b1.Text = "TypKur"
        Me.labTyKu0b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu0b0
        '
        Me.labTyKu0b0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu0b0.Location = New System.Drawing.Point(7, 123)
        Me.labTyKu0b0.Name = "labTyKu0b0"
        Me.labTyKu0b0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu0b0.TabIndex = 13
        Me.labTyKu0b0.Text = "TypKur"
        Me.labTyKu0b0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz0a
        '
        Me.txtKurz0a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz0a.Location = New System.Drawing.Point(0, 75)
        Me.txtKurz0a.Name = "txtKurz0a"
        Me.txtKurz0a.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz0a.TabIndex = 11
        Me.txtKurz0a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis0a
        '
        Me.cmbKomis0a.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis0a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis0a.FormattingEnabled = True
        Me.cmbKomis0a.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis0a.Location = New System.Drawing.Point(58, 75)
        Me.cmbKomis0a.Name = "cmbKomis0a"
        Me.cmbKomis0a.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis0a.TabIndex = 10
        '
        'labTyKu0a2
        '
        Me.labTyKu0a2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu0a2.Location = New System.Drawing.Point(7, 57)
        Me.labTyKu0a2.Name = "labTyKu0a2"
        Me.labTyKu0a2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu0a2.TabIndex = 2
        Me.labTyKu0a2.Text = "TypKur"
        Me.labTyKu0a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu0a1
        '
        Me.labTyKu0a1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu0a1.Location = New System.Drawing.Point(7, 38)
        Me.labTyKu0a1.Name = "labTyKu0a1"
        Me.labTyKu0a1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu0a1.TabIndex = 1
        Me.labTyKu0a1.Text = "TypKur"
        Me.labTyKu0a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu0a0
        '
        Me.labTyKu0a0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu0a0.Location = New System.Drawing.Point(7, 20)
        Me.labTyKu0a0.Name = "labTyKu0a0"
        Me.labTyKu0a0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu0a0.TabIndex = 0
        Me.labTyKu0a0.Text = "TypKur"
        Me.labTyKu0a0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labCistyKurz0
        '
        Me.labCistyKurz0.Location = New System.Drawing.Point(4, 344)
        Me.labCistyKurz0.Name = "labCistyKurz0"
        Me.labCistyKurz0.Size = New System.Drawing.Size(109, 19)
        Me.labCistyKurz0.TabIndex = 32
        Me.labCistyKurz0.Text = "Čistý kurz CELKEM"
        Me.labCistyKurz0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox1.Controls.Add(Me.labKomis1a)
        Me.GroupBox1.Controls.Add(Me.numUpDo1c)
        Me.GroupBox1.Controls.Add(Me.numUpDo1b)
        Me.GroupBox1.Controls.Add(Me.numUpDo1a)
        Me.GroupBox1.Controls.Add(Me.txtCistyKurz1)
        Me.GroupBox1.Controls.Add(Me.butCalcVkla1)
        Me.GroupBox1.Controls.Add(Me.labKomis1c)
        Me.GroupBox1.Controls.Add(Me.labKurz1c)
        Me.GroupBox1.Controls.Add(Me.labKomis1b)
        Me.GroupBox1.Controls.Add(Me.labKurz1b)
        Me.GroupBox1.Controls.Add(Me.labKurz1a)
        Me.GroupBox1.Controls.Add(Me.txtKurz1c)
        Me.GroupBox1.Controls.Add(Me.cmbKomis1c)
        Me.GroupBox1.Controls.Add(Me.labTyKu1c2)
        Me.GroupBox1.Controls.Add(Me.labTyKu1c1)
        Me.GroupBox1.Controls.Add(Me.labTyKu1c0)
        Me.GroupBox1.Controls.Add(Me.txtKurz1b)
        Me.GroupBox1.Controls.Add(Me.cmbKomis1b)
        Me.GroupBox1.Controls.Add(Me.labTyKu1b2)
        Me.GroupBox1.Controls.Add(Me.labTyKu1b1)
        Me.GroupBox1.Controls.Add(Me.labTyKu1b0)
        Me.GroupBox1.Controls.Add(Me.txtKurz1a)
        Me.GroupBox1.Controls.Add(Me.cmbKomis1a)
        Me.GroupBox1.Controls.Add(Me.labTyKu1a2)
        Me.GroupBox1.Controls.Add(Me.labTyKu1a1)
        Me.GroupBox1.Controls.Add(Me.labTyKu1a0)
        Me.GroupBox1.Controls.Add(Me.labCistyKurz1)
        Me.GroupBox1.Location = New System.Drawing.Point(128, 135)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(115, 429)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Kombinace 1 "
        '
        'labKomis1a
        '
        Me.labKomis1a.Location = New System.Drawing.Point(54, 98)
        Me.labKomis1a.Name = "labKomis1a"
        Me.labKomis1a.Size = New System.Drawing.Size(59, 14)
        Me.labKomis1a.TabIndex = 48
        Me.labKomis1a.Text = "% komis"
        Me.labKomis1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numUpDo1c
        '
        Me.numUpDo1c.Location = New System.Drawing.Point(39, 288)
        Me.numUpDo1c.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo1c.Name = "numUpDo1c"
        Me.numUpDo1c.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo1c.TabIndex = 54
        Me.numUpDo1c.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numUpDo1b
        '
        Me.numUpDo1b.Location = New System.Drawing.Point(40, 181)
        Me.numUpDo1b.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo1b.Name = "numUpDo1b"
        Me.numUpDo1b.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo1b.TabIndex = 53
        Me.numUpDo1b.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numUpDo1a
        '
        Me.numUpDo1a.Location = New System.Drawing.Point(41, 78)
        Me.numUpDo1a.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo1a.Name = "numUpDo1a"
        Me.numUpDo1a.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo1a.TabIndex = 36
        Me.numUpDo1a.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtCistyKurz1
        '
        Me.txtCistyKurz1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCistyKurz1.Location = New System.Drawing.Point(24, 361)
        Me.txtCistyKurz1.Name = "txtCistyKurz1"
        Me.txtCistyKurz1.Size = New System.Drawing.Size(65, 22)
        Me.txtCistyKurz1.TabIndex = 57
        Me.txtCistyKurz1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'butCalcVkla1
        '
        Me.butCalcVkla1.Location = New System.Drawing.Point(4, 387)
        Me.butCalcVkla1.Name = "butCalcVkla1"
        Me.butCalcVkla1.Size = New System.Drawing.Size(105, 38)
        Me.butCalcVkla1.TabIndex = 55
        Me.butCalcVkla1.Text = "Kalkulátor vkladů"
        Me.butCalcVkla1.UseVisualStyleBackColor = True
        '
        'labKomis1c
        '
        Me.labKomis1c.Location = New System.Drawing.Point(54, 309)
        Me.labKomis1c.Name = "labKomis1c"
        Me.labKomis1c.Size = New System.Drawing.Size(59, 14)
        Me.labKomis1c.TabIndex = 52
        Me.labKomis1c.Text = "% komis"
        Me.labKomis1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz1c
        '
        Me.labKurz1c.Location = New System.Drawing.Point(4, 309)
        Me.labKurz1c.Name = "labKurz1c"
        Me.labKurz1c.Size = New System.Drawing.Size(48, 14)
        Me.labKurz1c.TabIndex = 51
        Me.labKurz1c.Text = "Kurz :"
        Me.labKurz1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKomis1b
        '
        Me.labKomis1b.Location = New System.Drawing.Point(53, 200)
        Me.labKomis1b.Name = "labKomis1b"
        Me.labKomis1b.Size = New System.Drawing.Size(59, 14)
        Me.labKomis1b.TabIndex = 50
        Me.labKomis1b.Text = "% komis"
        Me.labKomis1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz1b
        '
        Me.labKurz1b.Location = New System.Drawing.Point(3, 200)
        Me.labKurz1b.Name = "labKurz1b"
        Me.labKurz1b.Size = New System.Drawing.Size(48, 14)
        Me.labKurz1b.TabIndex = 49
        Me.labKurz1b.Text = "Kurz :"
        Me.labKurz1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz1a
        '
        Me.labKurz1a.Location = New System.Drawing.Point(4, 98)
        Me.labKurz1a.Name = "labKurz1a"
        Me.labKurz1a.Size = New System.Drawing.Size(48, 14)
        Me.labKurz1a.TabIndex = 47
        Me.labKurz1a.Text = "Kurz :"
        Me.labKurz1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz1c
        '
        Me.txtKurz1c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz1c.Location = New System.Drawing.Point(1, 286)
        Me.txtKurz1c.Name = "txtKurz1c"
        Me.txtKurz1c.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz1c.TabIndex = 46
        Me.txtKurz1c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis1c
        '
        Me.cmbKomis1c.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis1c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis1c.FormattingEnabled = True
        Me.cmbKomis1c.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis1c.Location = New System.Drawing.Point(59, 286)
        Me.cmbKomis1c.Name = "cmbKomis1c"
        Me.cmbKomis1c.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis1c.TabIndex = 45
        '
        'labTyKu1c2
        '
        Me.labTyKu1c2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu1c2.Location = New System.Drawing.Point(7, 268)
        Me.labTyKu1c2.Name = "labTyKu1c2"
        Me.labTyKu1c2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu1c2.TabIndex = 44
        Me.labTyKu1c2.Text = "TypKur"
        Me.labTyKu1c2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu1c1
        '
        Me.labTyKu1c1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu1c1.Location = New System.Drawing.Point(7, 249)
        Me.labTyKu1c1.Name = "labTyKu1c1"
        Me.labTyKu1c1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu1c1.TabIndex = 43
        Me.labTyKu1c1.Text = "TypKur"
        Me.labTyKu1c1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu1c0
        '
        Me.labTyKu1c0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu1c0.Location = New System.Drawing.Point(7, 231)
        Me.labTyKu1c0.Name = "labTyKu1c0"
        Me.labTyKu1c0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu1c0.TabIndex = 42
        Me.labTyKu1c0.Text = "TypKur"
        Me.labTyKu1c0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz1b
        '
        Me.txtKurz1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz1b.Location = New System.Drawing.Point(1, 179)
        Me.txtKurz1b.Name = "txtKurz1b"
        Me.txtKurz1b.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz1b.TabIndex = 41
        Me.txtKurz1b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis1b
        '
        Me.cmbKomis1b.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis1b.FormattingEnabled = True
        Me.cmbKomis1b.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis1b.Location = New System.Drawing.Point(59, 179)
        Me.cmbKomis1b.Name = "cmbKomis1b"
        Me.cmbKomis1b.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis1b.TabIndex = 40
        '
        'labTyKu1b2
        '
        Me.labTyKu1b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu1b2.Location = New System.Drawing.Point(7, 161)
        Me.labTyKu1b2.Name = "labTyKu1b2"
        Me.labTyKu1b2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu1b2.TabIndex = 39
        Me.labTyKu1b2.Text = "TypKur"
        Me.labTyKu1b2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu1b1
        '
        Me.labTyKu1b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu1b1.Location = New System.Drawing.Point(7, 142)
        Me.labTyKu1b1.Name = "labTyKu1b1"
        Me.labTyKu1b1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu1b1.TabIndex = 38
        Me.labTyKu1b1.Text = "TypKur"
        Me.labTyKu1b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu1b0
        '
        Me.labTyKu1b0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu1b0.Location = New System.Drawing.Point(7, 124)
        Me.labTyKu1b0.Name = "labTyKu1b0"
        Me.labTyKu1b0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu1b0.TabIndex = 37
        Me.labTyKu1b0.Text = "TypKur"
        Me.labTyKu1b0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz1a
        '
        Me.txtKurz1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz1a.Location = New System.Drawing.Point(1, 76)
        Me.txtKurz1a.Name = "txtKurz1a"
        Me.txtKurz1a.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz1a.TabIndex = 35
        Me.txtKurz1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis1a
        '
        Me.cmbKomis1a.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis1a.FormattingEnabled = True
        Me.cmbKomis1a.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis1a.Location = New System.Drawing.Point(59, 76)
        Me.cmbKomis1a.Name = "cmbKomis1a"
        Me.cmbKomis1a.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis1a.TabIndex = 34
        '
        'labTyKu1a2
        '
        Me.labTyKu1a2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu1a2.Location = New System.Drawing.Point(7, 58)
        Me.labTyKu1a2.Name = "labTyKu1a2"
        Me.labTyKu1a2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu1a2.TabIndex = 33
        Me.labTyKu1a2.Text = "TypKur"
        Me.labTyKu1a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu1a1
        '
        Me.labTyKu1a1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu1a1.Location = New System.Drawing.Point(7, 39)
        Me.labTyKu1a1.Name = "labTyKu1a1"
        Me.labTyKu1a1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu1a1.TabIndex = 32
        Me.labTyKu1a1.Text = "TypKur"
        Me.labTyKu1a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu1a0
        '
        Me.labTyKu1a0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu1a0.Location = New System.Drawing.Point(7, 21)
        Me.labTyKu1a0.Name = "labTyKu1a0"
        Me.labTyKu1a0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu1a0.TabIndex = 31
        Me.labTyKu1a0.Text = "TypKur"
        Me.labTyKu1a0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labCistyKurz1
        '
        Me.labCistyKurz1.Location = New System.Drawing.Point(4, 344)
        Me.labCistyKurz1.Name = "labCistyKurz1"
        Me.labCistyKurz1.Size = New System.Drawing.Size(109, 19)
        Me.labCistyKurz1.TabIndex = 56
        Me.labCistyKurz1.Text = "Čistý kurz CELKEM"
        Me.labCistyKurz1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox2.Controls.Add(Me.labKomis2a)
        Me.GroupBox2.Controls.Add(Me.numUpDo2c)
        Me.GroupBox2.Controls.Add(Me.numUpDo2b)
        Me.GroupBox2.Controls.Add(Me.numUpDo2a)
        Me.GroupBox2.Controls.Add(Me.txtCistyKurz2)
        Me.GroupBox2.Controls.Add(Me.butCalcVkla2)
        Me.GroupBox2.Controls.Add(Me.labKomis2c)
        Me.GroupBox2.Controls.Add(Me.labKurz2c)
        Me.GroupBox2.Controls.Add(Me.labKomis2b)
        Me.GroupBox2.Controls.Add(Me.labKurz2b)
        Me.GroupBox2.Controls.Add(Me.labKurz2a)
        Me.GroupBox2.Controls.Add(Me.txtKurz2c)
        Me.GroupBox2.Controls.Add(Me.cmbKomis2c)
        Me.GroupBox2.Controls.Add(Me.labTyKu2c2)
        Me.GroupBox2.Controls.Add(Me.labTyKu2c1)
        Me.GroupBox2.Controls.Add(Me.labTyKu2c0)
        Me.GroupBox2.Controls.Add(Me.txtKurz2b)
        Me.GroupBox2.Controls.Add(Me.cmbKomis2b)
        Me.GroupBox2.Controls.Add(Me.labTyKu2b2)
        Me.GroupBox2.Controls.Add(Me.labTyKu2b1)
        Me.GroupBox2.Controls.Add(Me.labTyKu2b0)
        Me.GroupBox2.Controls.Add(Me.txtKurz2a)
        Me.GroupBox2.Controls.Add(Me.cmbKomis2a)
        Me.GroupBox2.Controls.Add(Me.labTyKu2a2)
        Me.GroupBox2.Controls.Add(Me.labTyKu2a1)
        Me.GroupBox2.Controls.Add(Me.labTyKu2a0)
        Me.GroupBox2.Controls.Add(Me.labCistyKurz2)
        Me.GroupBox2.Location = New System.Drawing.Point(251, 135)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(115, 429)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Kombinace 2 "
        '
        'labKomis2a
        '
        Me.labKomis2a.Location = New System.Drawing.Point(54, 101)
        Me.labKomis2a.Name = "labKomis2a"
        Me.labKomis2a.Size = New System.Drawing.Size(59, 14)
        Me.labKomis2a.TabIndex = 48
        Me.labKomis2a.Text = "% komis"
        Me.labKomis2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numUpDo2c
        '
        Me.numUpDo2c.Location = New System.Drawing.Point(39, 291)
        Me.numUpDo2c.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo2c.Name = "numUpDo2c"
        Me.numUpDo2c.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo2c.TabIndex = 54
        Me.numUpDo2c.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numUpDo2b
        '
        Me.numUpDo2b.Location = New System.Drawing.Point(40, 184)
        Me.numUpDo2b.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo2b.Name = "numUpDo2b"
        Me.numUpDo2b.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo2b.TabIndex = 53
        Me.numUpDo2b.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numUpDo2a
        '
        Me.numUpDo2a.Location = New System.Drawing.Point(41, 81)
        Me.numUpDo2a.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo2a.Name = "numUpDo2a"
        Me.numUpDo2a.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo2a.TabIndex = 36
        Me.numUpDo2a.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtCistyKurz2
        '
        Me.txtCistyKurz2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCistyKurz2.Location = New System.Drawing.Point(24, 361)
        Me.txtCistyKurz2.Name = "txtCistyKurz2"
        Me.txtCistyKurz2.Size = New System.Drawing.Size(65, 22)
        Me.txtCistyKurz2.TabIndex = 58
        Me.txtCistyKurz2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'butCalcVkla2
        '
        Me.butCalcVkla2.Location = New System.Drawing.Point(4, 387)
        Me.butCalcVkla2.Name = "butCalcVkla2"
        Me.butCalcVkla2.Size = New System.Drawing.Size(105, 38)
        Me.butCalcVkla2.TabIndex = 56
        Me.butCalcVkla2.Text = "Kalkulátor vkladů"
        Me.butCalcVkla2.UseVisualStyleBackColor = True
        '
        'labKomis2c
        '
        Me.labKomis2c.Location = New System.Drawing.Point(54, 312)
        Me.labKomis2c.Name = "labKomis2c"
        Me.labKomis2c.Size = New System.Drawing.Size(59, 14)
        Me.labKomis2c.TabIndex = 52
        Me.labKomis2c.Text = "% komis"
        Me.labKomis2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz2c
        '
        Me.labKurz2c.Location = New System.Drawing.Point(4, 312)
        Me.labKurz2c.Name = "labKurz2c"
        Me.labKurz2c.Size = New System.Drawing.Size(48, 14)
        Me.labKurz2c.TabIndex = 51
        Me.labKurz2c.Text = "Kurz :"
        Me.labKurz2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKomis2b
        '
        Me.labKomis2b.Location = New System.Drawing.Point(53, 203)
        Me.labKomis2b.Name = "labKomis2b"
        Me.labKomis2b.Size = New System.Drawing.Size(59, 14)
        Me.labKomis2b.TabIndex = 50
        Me.labKomis2b.Text = "% komis"
        Me.labKomis2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz2b
        '
        Me.labKurz2b.Location = New System.Drawing.Point(3, 203)
        Me.labKurz2b.Name = "labKurz2b"
        Me.labKurz2b.Size = New System.Drawing.Size(48, 14)
        Me.labKurz2b.TabIndex = 49
        Me.labKurz2b.Text = "Kurz :"
        Me.labKurz2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz2a
        '
        Me.labKurz2a.Location = New System.Drawing.Point(4, 101)
        Me.labKurz2a.Name = "labKurz2a"
        Me.labKurz2a.Size = New System.Drawing.Size(48, 14)
        Me.labKurz2a.TabIndex = 47
        Me.labKurz2a.Text = "Kurz :"
        Me.labKurz2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz2c
        '
        Me.txtKurz2c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz2c.Location = New System.Drawing.Point(1, 289)
        Me.txtKurz2c.Name = "txtKurz2c"
        Me.txtKurz2c.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz2c.TabIndex = 46
        Me.txtKurz2c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis2c
        '
        Me.cmbKomis2c.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis2c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis2c.FormattingEnabled = True
        Me.cmbKomis2c.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis2c.Location = New System.Drawing.Point(59, 289)
        Me.cmbKomis2c.Name = "cmbKomis2c"
        Me.cmbKomis2c.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis2c.TabIndex = 45
        '
        'labTyKu2c2
        '
        Me.labTyKu2c2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu2c2.Location = New System.Drawing.Point(7, 271)
        Me.labTyKu2c2.Name = "labTyKu2c2"
        Me.labTyKu2c2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu2c2.TabIndex = 44
        Me.labTyKu2c2.Text = "TypKur"
        Me.labTyKu2c2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu2c1
        '
        Me.labTyKu2c1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu2c1.Location = New System.Drawing.Point(7, 252)
        Me.labTyKu2c1.Name = "labTyKu2c1"
        Me.labTyKu2c1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu2c1.TabIndex = 43
        Me.labTyKu2c1.Text = "TypKur"
        Me.labTyKu2c1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu2c0
        '
        Me.labTyKu2c0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu2c0.Location = New System.Drawing.Point(7, 234)
        Me.labTyKu2c0.Name = "labTyKu2c0"
        Me.labTyKu2c0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu2c0.TabIndex = 42
        Me.labTyKu2c0.Text = "TypKur"
        Me.labTyKu2c0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz2b
        '
        Me.txtKurz2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz2b.Location = New System.Drawing.Point(1, 182)
        Me.txtKurz2b.Name = "txtKurz2b"
        Me.txtKurz2b.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz2b.TabIndex = 41
        Me.txtKurz2b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis2b
        '
        Me.cmbKomis2b.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis2b.FormattingEnabled = True
        Me.cmbKomis2b.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis2b.Location = New System.Drawing.Point(59, 182)
        Me.cmbKomis2b.Name = "cmbKomis2b"
        Me.cmbKomis2b.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis2b.TabIndex = 40
        '
        'labTyKu2b2
        '
        Me.labTyKu2b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu2b2.Location = New System.Drawing.Point(7, 164)
        Me.labTyKu2b2.Name = "labTyKu2b2"
        Me.labTyKu2b2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu2b2.TabIndex = 39
        Me.labTyKu2b2.Text = "TypKur"
        Me.labTyKu2b2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu2b1
        '
        Me.labTyKu2b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu2b1.Location = New System.Drawing.Point(7, 145)
        Me.labTyKu2b1.Name = "labTyKu2b1"
        Me.labTyKu2b1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu2b1.TabIndex = 38
        Me.labTyKu2b1.Text = "TypKur"
        Me.labTyKu2b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu2b0
        '
        Me.labTyKu2b0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu2b0.Location = New System.Drawing.Point(7, 127)
        Me.labTyKu2b0.Name = "labTyKu2b0"
        Me.labTyKu2b0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu2b0.TabIndex = 37
        Me.labTyKu2b0.Text = "TypKur"
        Me.labTyKu2b0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz2a
        '
        Me.txtKurz2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz2a.Location = New System.Drawing.Point(1, 79)
        Me.txtKurz2a.Name = "txtKurz2a"
        Me.txtKurz2a.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz2a.TabIndex = 35
        Me.txtKurz2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis2a
        '
        Me.cmbKomis2a.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis2a.FormattingEnabled = True
        Me.cmbKomis2a.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis2a.Location = New System.Drawing.Point(59, 79)
        Me.cmbKomis2a.Name = "cmbKomis2a"
        Me.cmbKomis2a.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis2a.TabIndex = 34
        '
        'labTyKu2a2
        '
        Me.labTyKu2a2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu2a2.Location = New System.Drawing.Point(7, 61)
        Me.labTyKu2a2.Name = "labTyKu2a2"
        Me.labTyKu2a2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu2a2.TabIndex = 33
        Me.labTyKu2a2.Text = "TypKur"
        Me.labTyKu2a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu2a1
        '
        Me.labTyKu2a1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu2a1.Location = New System.Drawing.Point(7, 42)
        Me.labTyKu2a1.Name = "labTyKu2a1"
        Me.labTyKu2a1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu2a1.TabIndex = 32
        Me.labTyKu2a1.Text = "TypKur"
        Me.labTyKu2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu2a0
        '
        Me.labTyKu2a0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu2a0.Location = New System.Drawing.Point(7, 24)
        Me.labTyKu2a0.Name = "labTyKu2a0"
        Me.labTyKu2a0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu2a0.TabIndex = 31
        Me.labTyKu2a0.Text = "TypKur"
        Me.labTyKu2a0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labCistyKurz2
        '
        Me.labCistyKurz2.Location = New System.Drawing.Point(4, 344)
        Me.labCistyKurz2.Name = "labCistyKurz2"
        Me.labCistyKurz2.Size = New System.Drawing.Size(109, 19)
        Me.labCistyKurz2.TabIndex = 57
        Me.labCistyKurz2.Text = "Čistý kurz CELKEM"
        Me.labCistyKurz2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox3.Controls.Add(Me.labKomis3a)
        Me.GroupBox3.Controls.Add(Me.numUpDo3c)
        Me.GroupBox3.Controls.Add(Me.numUpDo3b)
        Me.GroupBox3.Controls.Add(Me.numUpDo3a)
        Me.GroupBox3.Controls.Add(Me.txtCistyKurz3)
        Me.GroupBox3.Controls.Add(Me.butCalcVkla3)
        Me.GroupBox3.Controls.Add(Me.labKomis3c)
        Me.GroupBox3.Controls.Add(Me.labKurz3c)
        Me.GroupBox3.Controls.Add(Me.labKomis3b)
        Me.GroupBox3.Controls.Add(Me.labKurz3b)
        Me.GroupBox3.Controls.Add(Me.labKurz3a)
        Me.GroupBox3.Controls.Add(Me.txtKurz3c)
        Me.GroupBox3.Controls.Add(Me.cmbKomis3c)
        Me.GroupBox3.Controls.Add(Me.labTyKu3c2)
        Me.GroupBox3.Controls.Add(Me.labTyKu3c1)
        Me.GroupBox3.Controls.Add(Me.labTyKu3c0)
        Me.GroupBox3.Controls.Add(Me.txtKurz3b)
        Me.GroupBox3.Controls.Add(Me.cmbKomis3b)
        Me.GroupBox3.Controls.Add(Me.labTyKu3b2)
        Me.GroupBox3.Controls.Add(Me.labTyKu3b1)
        Me.GroupBox3.Controls.Add(Me.labTyKu3b0)
        Me.GroupBox3.Controls.Add(Me.txtKurz3a)
        Me.GroupBox3.Controls.Add(Me.cmbKomis3a)
        Me.GroupBox3.Controls.Add(Me.labTyKu3a2)
        Me.GroupBox3.Controls.Add(Me.labTyKu3a1)
        Me.GroupBox3.Controls.Add(Me.labTyKu3a0)
        Me.GroupBox3.Controls.Add(Me.labCistyKurz3)
        Me.GroupBox3.Location = New System.Drawing.Point(374, 135)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(115, 429)
        Me.GroupBox3.TabIndex = 28
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Kombinace 3 "
        '
        'labKomis3a
        '
        Me.labKomis3a.Location = New System.Drawing.Point(54, 99)
        Me.labKomis3a.Name = "labKomis3a"
        Me.labKomis3a.Size = New System.Drawing.Size(59, 14)
        Me.labKomis3a.TabIndex = 48
        Me.labKomis3a.Text = "% komis"
        Me.labKomis3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numUpDo3c
        '
        Me.numUpDo3c.Location = New System.Drawing.Point(39, 289)
        Me.numUpDo3c.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo3c.Name = "numUpDo3c"
        Me.numUpDo3c.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo3c.TabIndex = 54
        Me.numUpDo3c.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numUpDo3b
        '
        Me.numUpDo3b.Location = New System.Drawing.Point(40, 182)
        Me.numUpDo3b.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo3b.Name = "numUpDo3b"
        Me.numUpDo3b.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo3b.TabIndex = 53
        Me.numUpDo3b.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numUpDo3a
        '
        Me.numUpDo3a.Location = New System.Drawing.Point(41, 79)
        Me.numUpDo3a.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo3a.Name = "numUpDo3a"
        Me.numUpDo3a.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo3a.TabIndex = 36
        Me.numUpDo3a.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtCistyKurz3
        '
        Me.txtCistyKurz3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCistyKurz3.Location = New System.Drawing.Point(24, 361)
        Me.txtCistyKurz3.Name = "txtCistyKurz3"
        Me.txtCistyKurz3.Size = New System.Drawing.Size(65, 22)
        Me.txtCistyKurz3.TabIndex = 58
        Me.txtCistyKurz3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'butCalcVkla3
        '
        Me.butCalcVkla3.Location = New System.Drawing.Point(4, 387)
        Me.butCalcVkla3.Name = "butCalcVkla3"
        Me.butCalcVkla3.Size = New System.Drawing.Size(105, 38)
        Me.butCalcVkla3.TabIndex = 56
        Me.butCalcVkla3.Text = "Kalkulátor vkladů"
        Me.butCalcVkla3.UseVisualStyleBackColor = True
        '
        'labKomis3c
        '
        Me.labKomis3c.Location = New System.Drawing.Point(54, 310)
        Me.labKomis3c.Name = "labKomis3c"
        Me.labKomis3c.Size = New System.Drawing.Size(59, 14)
        Me.labKomis3c.TabIndex = 52
        Me.labKomis3c.Text = "% komis"
        Me.labKomis3c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz3c
        '
        Me.labKurz3c.Location = New System.Drawing.Point(4, 310)
        Me.labKurz3c.Name = "labKurz3c"
        Me.labKurz3c.Size = New System.Drawing.Size(48, 14)
        Me.labKurz3c.TabIndex = 51
        Me.labKurz3c.Text = "Kurz :"
        Me.labKurz3c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKomis3b
        '
        Me.labKomis3b.Location = New System.Drawing.Point(53, 201)
        Me.labKomis3b.Name = "labKomis3b"
        Me.labKomis3b.Size = New System.Drawing.Size(59, 14)
        Me.labKomis3b.TabIndex = 50
        Me.labKomis3b.Text = "% komis"
        Me.labKomis3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz3b
        '
        Me.labKurz3b.Location = New System.Drawing.Point(3, 201)
        Me.labKurz3b.Name = "labKurz3b"
        Me.labKurz3b.Size = New System.Drawing.Size(48, 14)
        Me.labKurz3b.TabIndex = 49
        Me.labKurz3b.Text = "Kurz :"
        Me.labKurz3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz3a
        '
        Me.labKurz3a.Location = New System.Drawing.Point(4, 99)
        Me.labKurz3a.Name = "labKurz3a"
        Me.labKurz3a.Size = New System.Drawing.Size(48, 14)
        Me.labKurz3a.TabIndex = 47
        Me.labKurz3a.Text = "Kurz :"
        Me.labKurz3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz3c
        '
        Me.txtKurz3c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz3c.Location = New System.Drawing.Point(1, 287)
        Me.txtKurz3c.Name = "txtKurz3c"
        Me.txtKurz3c.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz3c.TabIndex = 46
        Me.txtKurz3c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis3c
        '
        Me.cmbKomis3c.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis3c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis3c.FormattingEnabled = True
        Me.cmbKomis3c.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis3c.Location = New System.Drawing.Point(59, 287)
        Me.cmbKomis3c.Name = "cmbKomis3c"
        Me.cmbKomis3c.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis3c.TabIndex = 45
        '
        'labTyKu3c2
        '
        Me.labTyKu3c2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu3c2.Location = New System.Drawing.Point(7, 269)
        Me.labTyKu3c2.Name = "labTyKu3c2"
        Me.labTyKu3c2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu3c2.TabIndex = 44
        Me.labTyKu3c2.Text = "TypKur"
        Me.labTyKu3c2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu3c1
        '
        Me.labTyKu3c1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu3c1.Location = New System.Drawing.Point(7, 250)
        Me.labTyKu3c1.Name = "labTyKu3c1"
        Me.labTyKu3c1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu3c1.TabIndex = 43
        Me.labTyKu3c1.Text = "TypKur"
        Me.labTyKu3c1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu3c0
        '
        Me.labTyKu3c0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu3c0.Location = New System.Drawing.Point(7, 232)
        Me.labTyKu3c0.Name = "labTyKu3c0"
        Me.labTyKu3c0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu3c0.TabIndex = 42
        Me.labTyKu3c0.Text = "TypKur"
        Me.labTyKu3c0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz3b
        '
        Me.txtKurz3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz3b.Location = New System.Drawing.Point(1, 180)
        Me.txtKurz3b.Name = "txtKurz3b"
        Me.txtKurz3b.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz3b.TabIndex = 41
        Me.txtKurz3b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis3b
        '
        Me.cmbKomis3b.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis3b.FormattingEnabled = True
        Me.cmbKomis3b.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis3b.Location = New System.Drawing.Point(59, 180)
        Me.cmbKomis3b.Name = "cmbKomis3b"
        Me.cmbKomis3b.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis3b.TabIndex = 40
        '
        'labTyKu3b2
        '
        Me.labTyKu3b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu3b2.Location = New System.Drawing.Point(7, 162)
        Me.labTyKu3b2.Name = "labTyKu3b2"
        Me.labTyKu3b2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu3b2.TabIndex = 39
        Me.labTyKu3b2.Text = "TypKur"
        Me.labTyKu3b2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu3b1
        '
        Me.labTyKu3b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu3b1.Location = New System.Drawing.Point(7, 143)
        Me.labTyKu3b1.Name = "labTyKu3b1"
        Me.labTyKu3b1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu3b1.TabIndex = 38
        Me.labTyKu3b1.Text = "TypKur"
        Me.labTyKu3b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu3b0
        '
        Me.labTyKu3b0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu3b0.Location = New System.Drawing.Point(7, 125)
        Me.labTyKu3b0.Name = "labTyKu3b0"
        Me.labTyKu3b0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu3b0.TabIndex = 37
        Me.labTyKu3b0.Text = "TypKur"
        Me.labTyKu3b0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz3a
        '
        Me.txtKurz3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz3a.Location = New System.Drawing.Point(1, 77)
        Me.txtKurz3a.Name = "txtKurz3a"
        Me.txtKurz3a.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz3a.TabIndex = 35
        Me.txtKurz3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis3a
        '
        Me.cmbKomis3a.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis3a.FormattingEnabled = True
        Me.cmbKomis3a.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis3a.Location = New System.Drawing.Point(59, 77)
        Me.cmbKomis3a.Name = "cmbKomis3a"
        Me.cmbKomis3a.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis3a.TabIndex = 34
        '
        'labTyKu3a2
        '
        Me.labTyKu3a2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu3a2.Location = New System.Drawing.Point(7, 59)
        Me.labTyKu3a2.Name = "labTyKu3a2"
        Me.labTyKu3a2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu3a2.TabIndex = 33
        Me.labTyKu3a2.Text = "TypKur"
        Me.labTyKu3a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu3a1
        '
        Me.labTyKu3a1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu3a1.Location = New System.Drawing.Point(7, 40)
        Me.labTyKu3a1.Name = "labTyKu3a1"
        Me.labTyKu3a1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu3a1.TabIndex = 32
        Me.labTyKu3a1.Text = "TypKur"
        Me.labTyKu3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu3a0
        '
        Me.labTyKu3a0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu3a0.Location = New System.Drawing.Point(7, 22)
        Me.labTyKu3a0.Name = "labTyKu3a0"
        Me.labTyKu3a0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu3a0.TabIndex = 31
        Me.labTyKu3a0.Text = "TypKur"
        Me.labTyKu3a0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labCistyKurz3
        '
        Me.labCistyKurz3.Location = New System.Drawing.Point(4, 344)
        Me.labCistyKurz3.Name = "labCistyKurz3"
        Me.labCistyKurz3.Size = New System.Drawing.Size(109, 19)
        Me.labCistyKurz3.TabIndex = 57
        Me.labCistyKurz3.Text = "Čistý kurz CELKEM"
        Me.labCistyKurz3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox4.Controls.Add(Me.labKomis4a)
        Me.GroupBox4.Controls.Add(Me.numUpDo4c)
        Me.GroupBox4.Controls.Add(Me.numUpDo4b)
        Me.GroupBox4.Controls.Add(Me.numUpDo4a)
        Me.GroupBox4.Controls.Add(Me.txtCistyKurz4)
        Me.GroupBox4.Controls.Add(Me.butCalcVkla4)
        Me.GroupBox4.Controls.Add(Me.labKomis4c)
        Me.GroupBox4.Controls.Add(Me.labKurz4c)
        Me.GroupBox4.Controls.Add(Me.labKomis4b)
        Me.GroupBox4.Controls.Add(Me.labKurz4b)
        Me.GroupBox4.Controls.Add(Me.labKurz4a)
        Me.GroupBox4.Controls.Add(Me.txtKurz4c)
        Me.GroupBox4.Controls.Add(Me.cmbKomis4c)
        Me.GroupBox4.Controls.Add(Me.labTyKu4c2)
        Me.GroupBox4.Controls.Add(Me.labTyKu4c1)
        Me.GroupBox4.Controls.Add(Me.labTyKu4c0)
        Me.GroupBox4.Controls.Add(Me.txtKurz4b)
        Me.GroupBox4.Controls.Add(Me.cmbKomis4b)
        Me.GroupBox4.Controls.Add(Me.labTyKu4b2)
        Me.GroupBox4.Controls.Add(Me.labTyKu4b1)
        Me.GroupBox4.Controls.Add(Me.labTyKu4b0)
        Me.GroupBox4.Controls.Add(Me.txtKurz4a)
        Me.GroupBox4.Controls.Add(Me.cmbKomis4a)
        Me.GroupBox4.Controls.Add(Me.labTyKu4a2)
        Me.GroupBox4.Controls.Add(Me.labTyKu4a1)
        Me.GroupBox4.Controls.Add(Me.labTyKu4a0)
        Me.GroupBox4.Controls.Add(Me.labCistyKurz4)
        Me.GroupBox4.Location = New System.Drawing.Point(497, 135)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(115, 429)
        Me.GroupBox4.TabIndex = 29
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = " Kombinace 4 "
        '
        'labKomis4a
        '
        Me.labKomis4a.Location = New System.Drawing.Point(54, 100)
        Me.labKomis4a.Name = "labKomis4a"
        Me.labKomis4a.Size = New System.Drawing.Size(59, 14)
        Me.labKomis4a.TabIndex = 48
        Me.labKomis4a.Text = "% komis"
        Me.labKomis4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numUpDo4c
        '
        Me.numUpDo4c.Location = New System.Drawing.Point(39, 290)
        Me.numUpDo4c.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo4c.Name = "numUpDo4c"
        Me.numUpDo4c.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo4c.TabIndex = 54
        Me.numUpDo4c.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numUpDo4b
        '
        Me.numUpDo4b.Location = New System.Drawing.Point(40, 183)
        Me.numUpDo4b.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo4b.Name = "numUpDo4b"
        Me.numUpDo4b.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo4b.TabIndex = 53
        Me.numUpDo4b.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numUpDo4a
        '
        Me.numUpDo4a.Location = New System.Drawing.Point(41, 80)
        Me.numUpDo4a.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo4a.Name = "numUpDo4a"
        Me.numUpDo4a.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo4a.TabIndex = 36
        Me.numUpDo4a.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtCistyKurz4
        '
        Me.txtCistyKurz4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCistyKurz4.Location = New System.Drawing.Point(24, 361)
        Me.txtCistyKurz4.Name = "txtCistyKurz4"
        Me.txtCistyKurz4.Size = New System.Drawing.Size(65, 22)
        Me.txtCistyKurz4.TabIndex = 58
        Me.txtCistyKurz4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'butCalcVkla4
        '
        Me.butCalcVkla4.Location = New System.Drawing.Point(4, 387)
        Me.butCalcVkla4.Name = "butCalcVkla4"
        Me.butCalcVkla4.Size = New System.Drawing.Size(105, 38)
        Me.butCalcVkla4.TabIndex = 56
        Me.butCalcVkla4.Text = "Kalkulátor vkladů"
        Me.butCalcVkla4.UseVisualStyleBackColor = True
        '
        'labKomis4c
        '
        Me.labKomis4c.Location = New System.Drawing.Point(54, 311)
        Me.labKomis4c.Name = "labKomis4c"
        Me.labKomis4c.Size = New System.Drawing.Size(59, 14)
        Me.labKomis4c.TabIndex = 52
        Me.labKomis4c.Text = "% komis"
        Me.labKomis4c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz4c
        '
        Me.labKurz4c.Location = New System.Drawing.Point(4, 311)
        Me.labKurz4c.Name = "labKurz4c"
        Me.labKurz4c.Size = New System.Drawing.Size(48, 14)
        Me.labKurz4c.TabIndex = 51
        Me.labKurz4c.Text = "Kurz :"
        Me.labKurz4c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKomis4b
        '
        Me.labKomis4b.Location = New System.Drawing.Point(53, 202)
        Me.labKomis4b.Name = "labKomis4b"
        Me.labKomis4b.Size = New System.Drawing.Size(59, 14)
        Me.labKomis4b.TabIndex = 50
        Me.labKomis4b.Text = "% komis"
        Me.labKomis4b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz4b
        '
        Me.labKurz4b.Location = New System.Drawing.Point(3, 202)
        Me.labKurz4b.Name = "labKurz4b"
        Me.labKurz4b.Size = New System.Drawing.Size(48, 14)
        Me.labKurz4b.TabIndex = 49
        Me.labKurz4b.Text = "Kurz :"
        Me.labKurz4b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz4a
        '
        Me.labKurz4a.Location = New System.Drawing.Point(4, 100)
        Me.labKurz4a.Name = "labKurz4a"
        Me.labKurz4a.Size = New System.Drawing.Size(48, 14)
        Me.labKurz4a.TabIndex = 47
        Me.labKurz4a.Text = "Kurz :"
        Me.labKurz4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz4c
        '
        Me.txtKurz4c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz4c.Location = New System.Drawing.Point(1, 288)
        Me.txtKurz4c.Name = "txtKurz4c"
        Me.txtKurz4c.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz4c.TabIndex = 46
        Me.txtKurz4c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis4c
        '
        Me.cmbKomis4c.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis4c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis4c.FormattingEnabled = True
        Me.cmbKomis4c.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis4c.Location = New System.Drawing.Point(59, 288)
        Me.cmbKomis4c.Name = "cmbKomis4c"
        Me.cmbKomis4c.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis4c.TabIndex = 45
        '
        'labTyKu4c2
        '
        Me.labTyKu4c2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu4c2.Location = New System.Drawing.Point(7, 270)
        Me.labTyKu4c2.Name = "labTyKu4c2"
        Me.labTyKu4c2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu4c2.TabIndex = 44
        Me.labTyKu4c2.Text = "TypKur"
        Me.labTyKu4c2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu4c1
        '
        Me.labTyKu4c1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu4c1.Location = New System.Drawing.Point(7, 251)
        Me.labTyKu4c1.Name = "labTyKu4c1"
        Me.labTyKu4c1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu4c1.TabIndex = 43
        Me.labTyKu4c1.Text = "TypKur"
        Me.labTyKu4c1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu4c0
        '
        Me.labTyKu4c0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu4c0.Location = New System.Drawing.Point(7, 233)
        Me.labTyKu4c0.Name = "labTyKu4c0"
        Me.labTyKu4c0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu4c0.TabIndex = 42
        Me.labTyKu4c0.Text = "TypKur"
        Me.labTyKu4c0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz4b
        '
        Me.txtKurz4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz4b.Location = New System.Drawing.Point(1, 181)
        Me.txtKurz4b.Name = "txtKurz4b"
        Me.txtKurz4b.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz4b.TabIndex = 41
        Me.txtKurz4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis4b
        '
        Me.cmbKomis4b.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis4b.FormattingEnabled = True
        Me.cmbKomis4b.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis4b.Location = New System.Drawing.Point(59, 181)
        Me.cmbKomis4b.Name = "cmbKomis4b"
        Me.cmbKomis4b.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis4b.TabIndex = 40
        '
        'labTyKu4b2
        '
        Me.labTyKu4b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu4b2.Location = New System.Drawing.Point(7, 163)
        Me.labTyKu4b2.Name = "labTyKu4b2"
        Me.labTyKu4b2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu4b2.TabIndex = 39
        Me.labTyKu4b2.Text = "TypKur"
        Me.labTyKu4b2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu4b1
        '
        Me.labTyKu4b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu4b1.Location = New System.Drawing.Point(7, 144)
        Me.labTyKu4b1.Name = "labTyKu4b1"
        Me.labTyKu4b1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu4b1.TabIndex = 38
        Me.labTyKu4b1.Text = "TypKur"
        Me.labTyKu4b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu4b0
        '
        Me.labTyKu4b0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu4b0.Location = New System.Drawing.Point(7, 126)
        Me.labTyKu4b0.Name = "labTyKu4b0"
        Me.labTyKu4b0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu4b0.TabIndex = 37
        Me.labTyKu4b0.Text = "TypKur"
        Me.labTyKu4b0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz4a
        '
        Me.txtKurz4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz4a.Location = New System.Drawing.Point(1, 78)
        Me.txtKurz4a.Name = "txtKurz4a"
        Me.txtKurz4a.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz4a.TabIndex = 35
        Me.txtKurz4a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis4a
        '
        Me.cmbKomis4a.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis4a.FormattingEnabled = True
        Me.cmbKomis4a.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis4a.Location = New System.Drawing.Point(59, 78)
        Me.cmbKomis4a.Name = "cmbKomis4a"
        Me.cmbKomis4a.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis4a.TabIndex = 34
        '
        'labTyKu4a2
        '
        Me.labTyKu4a2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu4a2.Location = New System.Drawing.Point(7, 60)
        Me.labTyKu4a2.Name = "labTyKu4a2"
        Me.labTyKu4a2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu4a2.TabIndex = 33
        Me.labTyKu4a2.Text = "TypKur"
        Me.labTyKu4a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu4a1
        '
        Me.labTyKu4a1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu4a1.Location = New System.Drawing.Point(7, 41)
        Me.labTyKu4a1.Name = "labTyKu4a1"
        Me.labTyKu4a1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu4a1.TabIndex = 32
        Me.labTyKu4a1.Text = "TypKur"
        Me.labTyKu4a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu4a0
        '
        Me.labTyKu4a0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu4a0.Location = New System.Drawing.Point(7, 23)
        Me.labTyKu4a0.Name = "labTyKu4a0"
        Me.labTyKu4a0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu4a0.TabIndex = 31
        Me.labTyKu4a0.Text = "TypKur"
        Me.labTyKu4a0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labCistyKurz4
        '
        Me.labCistyKurz4.Location = New System.Drawing.Point(4, 344)
        Me.labCistyKurz4.Name = "labCistyKurz4"
        Me.labCistyKurz4.Size = New System.Drawing.Size(109, 19)
        Me.labCistyKurz4.TabIndex = 57
        Me.labCistyKurz4.Text = "Čistý kurz CELKEM"
        Me.labCistyKurz4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox5.Controls.Add(Me.labKomis5a)
        Me.GroupBox5.Controls.Add(Me.numUpDo5c)
        Me.GroupBox5.Controls.Add(Me.numUpDo5b)
        Me.GroupBox5.Controls.Add(Me.numUpDo5a)
        Me.GroupBox5.Controls.Add(Me.txtCistyKurz5)
        Me.GroupBox5.Controls.Add(Me.butCalcVkla5)
        Me.GroupBox5.Controls.Add(Me.labKomis5c)
        Me.GroupBox5.Controls.Add(Me.labKurz5c)
        Me.GroupBox5.Controls.Add(Me.labKomis5b)
        Me.GroupBox5.Controls.Add(Me.labKurz5b)
        Me.GroupBox5.Controls.Add(Me.labKurz5a)
        Me.GroupBox5.Controls.Add(Me.txtKurz5c)
        Me.GroupBox5.Controls.Add(Me.cmbKomis5c)
        Me.GroupBox5.Controls.Add(Me.labTyKu5c2)
        Me.GroupBox5.Controls.Add(Me.labTyKu5c1)
        Me.GroupBox5.Controls.Add(Me.labTyKu5c0)
        Me.GroupBox5.Controls.Add(Me.txtKurz5b)
        Me.GroupBox5.Controls.Add(Me.cmbKomis5b)
        Me.GroupBox5.Controls.Add(Me.labTyKu5b2)
        Me.GroupBox5.Controls.Add(Me.labTyKu5b1)
        Me.GroupBox5.Controls.Add(Me.labTyKu5b0)
        Me.GroupBox5.Controls.Add(Me.txtKurz5a)
        Me.GroupBox5.Controls.Add(Me.cmbKomis5a)
        Me.GroupBox5.Controls.Add(Me.labTyKu5a2)
        Me.GroupBox5.Controls.Add(Me.labTyKu5a1)
        Me.GroupBox5.Controls.Add(Me.labTyKu5a0)
        Me.GroupBox5.Controls.Add(Me.labCistyKurz5)
        Me.GroupBox5.Location = New System.Drawing.Point(620, 135)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(115, 429)
        Me.GroupBox5.TabIndex = 30
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = " Kombinace 5 "
        '
        'labKomis5a
        '
        Me.labKomis5a.Location = New System.Drawing.Point(54, 102)
        Me.labKomis5a.Name = "labKomis5a"
        Me.labKomis5a.Size = New System.Drawing.Size(59, 14)
        Me.labKomis5a.TabIndex = 48
        Me.labKomis5a.Text = "% komis"
        Me.labKomis5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numUpDo5c
        '
        Me.numUpDo5c.Location = New System.Drawing.Point(39, 292)
        Me.numUpDo5c.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo5c.Name = "numUpDo5c"
        Me.numUpDo5c.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo5c.TabIndex = 54
        Me.numUpDo5c.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numUpDo5b
        '
        Me.numUpDo5b.Location = New System.Drawing.Point(40, 185)
        Me.numUpDo5b.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo5b.Name = "numUpDo5b"
        Me.numUpDo5b.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo5b.TabIndex = 53
        Me.numUpDo5b.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numUpDo5a
        '
        Me.numUpDo5a.Location = New System.Drawing.Point(41, 82)
        Me.numUpDo5a.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo5a.Name = "numUpDo5a"
        Me.numUpDo5a.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo5a.TabIndex = 36
        Me.numUpDo5a.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtCistyKurz5
        '
        Me.txtCistyKurz5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCistyKurz5.Location = New System.Drawing.Point(24, 361)
        Me.txtCistyKurz5.Name = "txtCistyKurz5"
        Me.txtCistyKurz5.Size = New System.Drawing.Size(65, 22)
        Me.txtCistyKurz5.TabIndex = 58
        Me.txtCistyKurz5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'butCalcVkla5
        '
        Me.butCalcVkla5.Location = New System.Drawing.Point(4, 387)
        Me.butCalcVkla5.Name = "butCalcVkla5"
        Me.butCalcVkla5.Size = New System.Drawing.Size(105, 38)
        Me.butCalcVkla5.TabIndex = 56
        Me.butCalcVkla5.Text = "Kalkulátor vkladů"
        Me.butCalcVkla5.UseVisualStyleBackColor = True
        '
        'labKomis5c
        '
        Me.labKomis5c.Location = New System.Drawing.Point(54, 313)
        Me.labKomis5c.Name = "labKomis5c"
        Me.labKomis5c.Size = New System.Drawing.Size(59, 14)
        Me.labKomis5c.TabIndex = 52
        Me.labKomis5c.Text = "% komis"
        Me.labKomis5c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz5c
        '
        Me.labKurz5c.Location = New System.Drawing.Point(4, 313)
        Me.labKurz5c.Name = "labKurz5c"
        Me.labKurz5c.Size = New System.Drawing.Size(48, 14)
        Me.labKurz5c.TabIndex = 51
        Me.labKurz5c.Text = "Kurz :"
        Me.labKurz5c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKomis5b
        '
        Me.labKomis5b.Location = New System.Drawing.Point(53, 204)
        Me.labKomis5b.Name = "labKomis5b"
        Me.labKomis5b.Size = New System.Drawing.Size(59, 14)
        Me.labKomis5b.TabIndex = 50
        Me.labKomis5b.Text = "% komis"
        Me.labKomis5b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz5b
        '
        Me.labKurz5b.Location = New System.Drawing.Point(3, 204)
        Me.labKurz5b.Name = "labKurz5b"
        Me.labKurz5b.Size = New System.Drawing.Size(48, 14)
        Me.labKurz5b.TabIndex = 49
        Me.labKurz5b.Text = "Kurz :"
        Me.labKurz5b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz5a
        '
        Me.labKurz5a.Location = New System.Drawing.Point(4, 102)
        Me.labKurz5a.Name = "labKurz5a"
        Me.labKurz5a.Size = New System.Drawing.Size(48, 14)
        Me.labKurz5a.TabIndex = 47
        Me.labKurz5a.Text = "Kurz :"
        Me.labKurz5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz5c
        '
        Me.txtKurz5c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz5c.Location = New System.Drawing.Point(1, 290)
        Me.txtKurz5c.Name = "txtKurz5c"
        Me.txtKurz5c.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz5c.TabIndex = 46
        Me.txtKurz5c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis5c
        '
        Me.cmbKomis5c.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis5c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis5c.FormattingEnabled = True
        Me.cmbKomis5c.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis5c.Location = New System.Drawing.Point(59, 290)
        Me.cmbKomis5c.Name = "cmbKomis5c"
        Me.cmbKomis5c.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis5c.TabIndex = 45
        '
        'labTyKu5c2
        '
        Me.labTyKu5c2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu5c2.Location = New System.Drawing.Point(7, 272)
        Me.labTyKu5c2.Name = "labTyKu5c2"
        Me.labTyKu5c2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu5c2.TabIndex = 44
        Me.labTyKu5c2.Text = "TypKur"
        Me.labTyKu5c2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu5c1
        '
        Me.labTyKu5c1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu5c1.Location = New System.Drawing.Point(7, 253)
        Me.labTyKu5c1.Name = "labTyKu5c1"
        Me.labTyKu5c1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu5c1.TabIndex = 43
        Me.labTyKu5c1.Text = "TypKur"
        Me.labTyKu5c1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu5c0
        '
        Me.labTyKu5c0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu5c0.Location = New System.Drawing.Point(7, 235)
        Me.labTyKu5c0.Name = "labTyKu5c0"
        Me.labTyKu5c0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu5c0.TabIndex = 42
        Me.labTyKu5c0.Text = "TypKur"
        Me.labTyKu5c0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz5b
        '
        Me.txtKurz5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz5b.Location = New System.Drawing.Point(1, 183)
        Me.txtKurz5b.Name = "txtKurz5b"
        Me.txtKurz5b.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz5b.TabIndex = 41
        Me.txtKurz5b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis5b
        '
        Me.cmbKomis5b.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis5b.FormattingEnabled = True
        Me.cmbKomis5b.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis5b.Location = New System.Drawing.Point(59, 183)
        Me.cmbKomis5b.Name = "cmbKomis5b"
        Me.cmbKomis5b.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis5b.TabIndex = 40
        '
        'labTyKu5b2
        '
        Me.labTyKu5b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu5b2.Location = New System.Drawing.Point(7, 165)
        Me.labTyKu5b2.Name = "labTyKu5b2"
        Me.labTyKu5b2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu5b2.TabIndex = 39
        Me.labTyKu5b2.Text = "TypKur"
        Me.labTyKu5b2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu5b1
        '
        Me.labTyKu5b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu5b1.Location = New System.Drawing.Point(7, 146)
        Me.labTyKu5b1.Name = "labTyKu5b1"
        Me.labTyKu5b1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu5b1.TabIndex = 38
        Me.labTyKu5b1.Text = "TypKur"
        Me.labTyKu5b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu5b0
        '
        Me.labTyKu5b0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu5b0.Location = New System.Drawing.Point(7, 128)
        Me.labTyKu5b0.Name = "labTyKu5b0"
        Me.labTyKu5b0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu5b0.TabIndex = 37
        Me.labTyKu5b0.Text = "TypKur"
        Me.labTyKu5b0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz5a
        '
        Me.txtKurz5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz5a.Location = New System.Drawing.Point(1, 80)
        Me.txtKurz5a.Name = "txtKurz5a"
        Me.txtKurz5a.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz5a.TabIndex = 35
        Me.txtKurz5a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis5a
        '
        Me.cmbKomis5a.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis5a.FormattingEnabled = True
        Me.cmbKomis5a.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis5a.Location = New System.Drawing.Point(59, 80)
        Me.cmbKomis5a.Name = "cmbKomis5a"
        Me.cmbKomis5a.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis5a.TabIndex = 34
        '
        'labTyKu5a2
        '
        Me.labTyKu5a2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu5a2.Location = New System.Drawing.Point(7, 62)
        Me.labTyKu5a2.Name = "labTyKu5a2"
        Me.labTyKu5a2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu5a2.TabIndex = 33
        Me.labTyKu5a2.Text = "TypKur"
        Me.labTyKu5a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu5a1
        '
        Me.labTyKu5a1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu5a1.Location = New System.Drawing.Point(7, 43)
        Me.labTyKu5a1.Name = "labTyKu5a1"
        Me.labTyKu5a1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu5a1.TabIndex = 32
        Me.labTyKu5a1.Text = "TypKur"
        Me.labTyKu5a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu5a0
        '
        Me.labTyKu5a0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu5a0.Location = New System.Drawing.Point(7, 25)
        Me.labTyKu5a0.Name = "labTyKu5a0"
        Me.labTyKu5a0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu5a0.TabIndex = 31
        Me.labTyKu5a0.Text = "TypKur"
        Me.labTyKu5a0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labCistyKurz5
        '
        Me.labCistyKurz5.Location = New System.Drawing.Point(4, 344)
        Me.labCistyKurz5.Name = "labCistyKurz5"
        Me.labCistyKurz5.Size = New System.Drawing.Size(109, 19)
        Me.labCistyKurz5.TabIndex = 57
        Me.labCistyKurz5.Text = "Čistý kurz CELKEM"
        Me.labCistyKurz5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox7.Controls.Add(Me.labKomis7a)
        Me.GroupBox7.Controls.Add(Me.numUpDo7c)
        Me.GroupBox7.Controls.Add(Me.numUpDo7b)
        Me.GroupBox7.Controls.Add(Me.numUpDo7a)
        Me.GroupBox7.Controls.Add(Me.txtCistyKurz7)
        Me.GroupBox7.Controls.Add(Me.butCalcVkla7)
        Me.GroupBox7.Controls.Add(Me.labKomis7c)
        Me.GroupBox7.Controls.Add(Me.labKurz7c)
        Me.GroupBox7.Controls.Add(Me.labKomis7b)
        Me.GroupBox7.Controls.Add(Me.labKurz7b)
        Me.GroupBox7.Controls.Add(Me.labKurz7a)
        Me.GroupBox7.Controls.Add(Me.txtKurz7c)
        Me.GroupBox7.Controls.Add(Me.cmbKomis7c)
        Me.GroupBox7.Controls.Add(Me.labTyKu7c2)
        Me.GroupBox7.Controls.Add(Me.labTyKu7c1)
        Me.GroupBox7.Controls.Add(Me.labTyKu7c0)
        Me.GroupBox7.Controls.Add(Me.txtKurz7b)
        Me.GroupBox7.Controls.Add(Me.cmbKomis7b)
        Me.GroupBox7.Controls.Add(Me.labTyKu7b2)
        Me.GroupBox7.Controls.Add(Me.labTyKu7b1)
        Me.GroupBox7.Controls.Add(Me.labTyKu7b0)
        Me.GroupBox7.Controls.Add(Me.txtKurz7a)
        Me.GroupBox7.Controls.Add(Me.cmbKomis7a)
        Me.GroupBox7.Controls.Add(Me.labTyKu7a2)
        Me.GroupBox7.Controls.Add(Me.labTyKu7a1)
        Me.GroupBox7.Controls.Add(Me.labTyKu7a0)
        Me.GroupBox7.Controls.Add(Me.labCistyKurz7)
        Me.GroupBox7.Location = New System.Drawing.Point(866, 135)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(115, 429)
        Me.GroupBox7.TabIndex = 31
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = " Kombinace 7 "
        '
        'labKomis7a
        '
        Me.labKomis7a.Location = New System.Drawing.Point(54, 103)
        Me.labKomis7a.Name = "labKomis7a"
        Me.labKomis7a.Size = New System.Drawing.Size(59, 14)
        Me.labKomis7a.TabIndex = 48
        Me.labKomis7a.Text = "% komis"
        Me.labKomis7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numUpDo7c
        '
        Me.numUpDo7c.Location = New System.Drawing.Point(39, 293)
        Me.numUpDo7c.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo7c.Name = "numUpDo7c"
        Me.numUpDo7c.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo7c.TabIndex = 54
        Me.numUpDo7c.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numUpDo7b
        '
        Me.numUpDo7b.Location = New System.Drawing.Point(40, 186)
        Me.numUpDo7b.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo7b.Name = "numUpDo7b"
        Me.numUpDo7b.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo7b.TabIndex = 53
        Me.numUpDo7b.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numUpDo7a
        '
        Me.numUpDo7a.Location = New System.Drawing.Point(41, 83)
        Me.numUpDo7a.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo7a.Name = "numUpDo7a"
        Me.numUpDo7a.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo7a.TabIndex = 36
        Me.numUpDo7a.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtCistyKurz7
        '
        Me.txtCistyKurz7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCistyKurz7.Location = New System.Drawing.Point(24, 361)
        Me.txtCistyKurz7.Name = "txtCistyKurz7"
        Me.txtCistyKurz7.Size = New System.Drawing.Size(65, 22)
        Me.txtCistyKurz7.TabIndex = 58
        Me.txtCistyKurz7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'butCalcVkla7
        '
        Me.butCalcVkla7.Location = New System.Drawing.Point(4, 387)
        Me.butCalcVkla7.Name = "butCalcVkla7"
        Me.butCalcVkla7.Size = New System.Drawing.Size(105, 38)
        Me.butCalcVkla7.TabIndex = 56
        Me.butCalcVkla7.Text = "Kalkulátor vkladů"
        Me.butCalcVkla7.UseVisualStyleBackColor = True
        '
        'labKomis7c
        '
        Me.labKomis7c.Location = New System.Drawing.Point(54, 314)
        Me.labKomis7c.Name = "labKomis7c"
        Me.labKomis7c.Size = New System.Drawing.Size(59, 14)
        Me.labKomis7c.TabIndex = 52
        Me.labKomis7c.Text = "% komis"
        Me.labKomis7c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz7c
        '
        Me.labKurz7c.Location = New System.Drawing.Point(4, 314)
        Me.labKurz7c.Name = "labKurz7c"
        Me.labKurz7c.Size = New System.Drawing.Size(48, 14)
        Me.labKurz7c.TabIndex = 51
        Me.labKurz7c.Text = "Kurz :"
        Me.labKurz7c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKomis7b
        '
        Me.labKomis7b.Location = New System.Drawing.Point(53, 205)
        Me.labKomis7b.Name = "labKomis7b"
        Me.labKomis7b.Size = New System.Drawing.Size(59, 14)
        Me.labKomis7b.TabIndex = 50
        Me.labKomis7b.Text = "% komis"
        Me.labKomis7b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz7b
        '
        Me.labKurz7b.Location = New System.Drawing.Point(3, 205)
        Me.labKurz7b.Name = "labKurz7b"
        Me.labKurz7b.Size = New System.Drawing.Size(48, 14)
        Me.labKurz7b.TabIndex = 49
        Me.labKurz7b.Text = "Kurz :"
        Me.labKurz7b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz7a
        '
        Me.labKurz7a.Location = New System.Drawing.Point(4, 103)
        Me.labKurz7a.Name = "labKurz7a"
        Me.labKurz7a.Size = New System.Drawing.Size(48, 14)
        Me.labKurz7a.TabIndex = 47
        Me.labKurz7a.Text = "Kurz :"
        Me.labKurz7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz7c
        '
        Me.txtKurz7c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz7c.Location = New System.Drawing.Point(1, 291)
        Me.txtKurz7c.Name = "txtKurz7c"
        Me.txtKurz7c.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz7c.TabIndex = 46
        Me.txtKurz7c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis7c
        '
        Me.cmbKomis7c.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis7c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis7c.FormattingEnabled = True
        Me.cmbKomis7c.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis7c.Location = New System.Drawing.Point(59, 291)
        Me.cmbKomis7c.Name = "cmbKomis7c"
        Me.cmbKomis7c.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis7c.TabIndex = 45
        '
        'labTyKu7c2
        '
        Me.labTyKu7c2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu7c2.Location = New System.Drawing.Point(7, 273)
        Me.labTyKu7c2.Name = "labTyKu7c2"
        Me.labTyKu7c2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu7c2.TabIndex = 44
        Me.labTyKu7c2.Text = "TypKur"
        Me.labTyKu7c2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu7c1
        '
        Me.labTyKu7c1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu7c1.Location = New System.Drawing.Point(7, 254)
        Me.labTyKu7c1.Name = "labTyKu7c1"
        Me.labTyKu7c1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu7c1.TabIndex = 43
        Me.labTyKu7c1.Text = "TypKur"
        Me.labTyKu7c1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu7c0
        '
        Me.labTyKu7c0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu7c0.Location = New System.Drawing.Point(7, 236)
        Me.labTyKu7c0.Name = "labTyKu7c0"
        Me.labTyKu7c0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu7c0.TabIndex = 42
        Me.labTyKu7c0.Text = "TypKur"
        Me.labTyKu7c0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz7b
        '
        Me.txtKurz7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz7b.Location = New System.Drawing.Point(1, 184)
        Me.txtKurz7b.Name = "txtKurz7b"
        Me.txtKurz7b.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz7b.TabIndex = 41
        Me.txtKurz7b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis7b
        '
        Me.cmbKomis7b.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis7b.FormattingEnabled = True
        Me.cmbKomis7b.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis7b.Location = New System.Drawing.Point(59, 184)
        Me.cmbKomis7b.Name = "cmbKomis7b"
        Me.cmbKomis7b.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis7b.TabIndex = 40
        '
        'labTyKu7b2
        '
        Me.labTyKu7b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu7b2.Location = New System.Drawing.Point(7, 166)
        Me.labTyKu7b2.Name = "labTyKu7b2"
        Me.labTyKu7b2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu7b2.TabIndex = 39
        Me.labTyKu7b2.Text = "TypKur"
        Me.labTyKu7b2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu7b1
        '
        Me.labTyKu7b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu7b1.Location = New System.Drawing.Point(7, 147)
        Me.labTyKu7b1.Name = "labTyKu7b1"
        Me.labTyKu7b1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu7b1.TabIndex = 38
        Me.labTyKu7b1.Text = "TypKur"
        Me.labTyKu7b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu7b0
        '
        Me.labTyKu7b0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu7b0.Location = New System.Drawing.Point(7, 129)
        Me.labTyKu7b0.Name = "labTyKu7b0"
        Me.labTyKu7b0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu7b0.TabIndex = 37
        Me.labTyKu7b0.Text = "TypKur"
        Me.labTyKu7b0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz7a
        '
        Me.txtKurz7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz7a.Location = New System.Drawing.Point(1, 81)
        Me.txtKurz7a.Name = "txtKurz7a"
        Me.txtKurz7a.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz7a.TabIndex = 35
        Me.txtKurz7a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis7a
        '
        Me.cmbKomis7a.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis7a.FormattingEnabled = True
        Me.cmbKomis7a.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis7a.Location = New System.Drawing.Point(59, 81)
        Me.cmbKomis7a.Name = "cmbKomis7a"
        Me.cmbKomis7a.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis7a.TabIndex = 34
        '
        'labTyKu7a2
        '
        Me.labTyKu7a2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu7a2.Location = New System.Drawing.Point(7, 63)
        Me.labTyKu7a2.Name = "labTyKu7a2"
        Me.labTyKu7a2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu7a2.TabIndex = 33
        Me.labTyKu7a2.Text = "TypKur"
        Me.labTyKu7a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu7a1
        '
        Me.labTyKu7a1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu7a1.Location = New System.Drawing.Point(7, 44)
        Me.labTyKu7a1.Name = "labTyKu7a1"
        Me.labTyKu7a1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu7a1.TabIndex = 32
        Me.labTyKu7a1.Text = "TypKur"
        Me.labTyKu7a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu7a0
        '
        Me.labTyKu7a0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu7a0.Location = New System.Drawing.Point(7, 26)
        Me.labTyKu7a0.Name = "labTyKu7a0"
        Me.labTyKu7a0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu7a0.TabIndex = 31
        Me.labTyKu7a0.Text = "TypKur"
        Me.labTyKu7a0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labCistyKurz7
        '
        Me.labCistyKurz7.Location = New System.Drawing.Point(4, 344)
        Me.labCistyKurz7.Name = "labCistyKurz7"
        Me.labCistyKurz7.Size = New System.Drawing.Size(109, 19)
        Me.labCistyKurz7.TabIndex = 57
        Me.labCistyKurz7.Text = "Čistý kurz CELKEM"
        Me.labCistyKurz7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox6.Controls.Add(Me.labKomis6a)
        Me.GroupBox6.Controls.Add(Me.numUpDo6c)
        Me.GroupBox6.Controls.Add(Me.numUpDo6b)
        Me.GroupBox6.Controls.Add(Me.numUpDo6a)
        Me.GroupBox6.Controls.Add(Me.txtCistyKurz6)
        Me.GroupBox6.Controls.Add(Me.butCalcVkla6)
        Me.GroupBox6.Controls.Add(Me.labKomis6c)
        Me.GroupBox6.Controls.Add(Me.labKurz6c)
        Me.GroupBox6.Controls.Add(Me.labKomis6b)
        Me.GroupBox6.Controls.Add(Me.labKurz6b)
        Me.GroupBox6.Controls.Add(Me.labKurz6a)
        Me.GroupBox6.Controls.Add(Me.txtKurz6c)
        Me.GroupBox6.Controls.Add(Me.cmbKomis6c)
        Me.GroupBox6.Controls.Add(Me.labTyKu6c2)
        Me.GroupBox6.Controls.Add(Me.labTyKu6c1)
        Me.GroupBox6.Controls.Add(Me.labTyKu6c0)
        Me.GroupBox6.Controls.Add(Me.txtKurz6b)
        Me.GroupBox6.Controls.Add(Me.cmbKomis6b)
        Me.GroupBox6.Controls.Add(Me.labTyKu6b2)
        Me.GroupBox6.Controls.Add(Me.labTyKu6b1)
        Me.GroupBox6.Controls.Add(Me.labTyKu6b0)
        Me.GroupBox6.Controls.Add(Me.txtKurz6a)
        Me.GroupBox6.Controls.Add(Me.cmbKomis6a)
        Me.GroupBox6.Controls.Add(Me.labTyKu6a2)
        Me.GroupBox6.Controls.Add(Me.labTyKu6a1)
        Me.GroupBox6.Controls.Add(Me.labTyKu6a0)
        Me.GroupBox6.Controls.Add(Me.labCistyKurz6)
        Me.GroupBox6.Location = New System.Drawing.Point(743, 135)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(115, 429)
        Me.GroupBox6.TabIndex = 32
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = " Kombinace 6 "
        '
        'labKomis6a
        '
        Me.labKomis6a.Location = New System.Drawing.Point(54, 103)
        Me.labKomis6a.Name = "labKomis6a"
        Me.labKomis6a.Size = New System.Drawing.Size(59, 14)
        Me.labKomis6a.TabIndex = 48
        Me.labKomis6a.Text = "% komis"
        Me.labKomis6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numUpDo6c
        '
        Me.numUpDo6c.Location = New System.Drawing.Point(39, 293)
        Me.numUpDo6c.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo6c.Name = "numUpDo6c"
        Me.numUpDo6c.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo6c.TabIndex = 54
        Me.numUpDo6c.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numUpDo6b
        '
        Me.numUpDo6b.Location = New System.Drawing.Point(40, 186)
        Me.numUpDo6b.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo6b.Name = "numUpDo6b"
        Me.numUpDo6b.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo6b.TabIndex = 53
        Me.numUpDo6b.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numUpDo6a
        '
        Me.numUpDo6a.Location = New System.Drawing.Point(41, 83)
        Me.numUpDo6a.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo6a.Name = "numUpDo6a"
        Me.numUpDo6a.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo6a.TabIndex = 36
        Me.numUpDo6a.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtCistyKurz6
        '
        Me.txtCistyKurz6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCistyKurz6.Location = New System.Drawing.Point(24, 361)
        Me.txtCistyKurz6.Name = "txtCistyKurz6"
        Me.txtCistyKurz6.Size = New System.Drawing.Size(65, 22)
        Me.txtCistyKurz6.TabIndex = 58
        Me.txtCistyKurz6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'butCalcVkla6
        '
        Me.butCalcVkla6.Location = New System.Drawing.Point(4, 387)
        Me.butCalcVkla6.Name = "butCalcVkla6"
        Me.butCalcVkla6.Size = New System.Drawing.Size(105, 38)
        Me.butCalcVkla6.TabIndex = 56
        Me.butCalcVkla6.Text = "Kalkulátor vkladů"
        Me.butCalcVkla6.UseVisualStyleBackColor = True
        '
        'labKomis6c
        '
        Me.labKomis6c.Location = New System.Drawing.Point(54, 314)
        Me.labKomis6c.Name = "labKomis6c"
        Me.labKomis6c.Size = New System.Drawing.Size(59, 14)
        Me.labKomis6c.TabIndex = 52
        Me.labKomis6c.Text = "% komis"
        Me.labKomis6c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz6c
        '
        Me.labKurz6c.Location = New System.Drawing.Point(4, 314)
        Me.labKurz6c.Name = "labKurz6c"
        Me.labKurz6c.Size = New System.Drawing.Size(48, 14)
        Me.labKurz6c.TabIndex = 51
        Me.labKurz6c.Text = "Kurz :"
        Me.labKurz6c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKomis6b
        '
        Me.labKomis6b.Location = New System.Drawing.Point(53, 205)
        Me.labKomis6b.Name = "labKomis6b"
        Me.labKomis6b.Size = New System.Drawing.Size(59, 14)
        Me.labKomis6b.TabIndex = 50
        Me.labKomis6b.Text = "% komis"
        Me.labKomis6b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz6b
        '
        Me.labKurz6b.Location = New System.Drawing.Point(3, 205)
        Me.labKurz6b.Name = "labKurz6b"
        Me.labKurz6b.Size = New System.Drawing.Size(48, 14)
        Me.labKurz6b.TabIndex = 49
        Me.labKurz6b.Text = "Kurz :"
        Me.labKurz6b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labKurz6a
        '
        Me.labKurz6a.Location = New System.Drawing.Point(4, 103)
        Me.labKurz6a.Name = "labKurz6a"
        Me.labKurz6a.Size = New System.Drawing.Size(48, 14)
        Me.labKurz6a.TabIndex = 47
        Me.labKurz6a.Text = "Kurz :"
        Me.labKurz6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz6c
        '
        Me.txtKurz6c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz6c.Location = New System.Drawing.Point(1, 291)
        Me.txtKurz6c.Name = "txtKurz6c"
        Me.txtKurz6c.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz6c.TabIndex = 46
        Me.txtKurz6c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis6c
        '
        Me.cmbKomis6c.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis6c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis6c.FormattingEnabled = True
        Me.cmbKomis6c.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis6c.Location = New System.Drawing.Point(59, 291)
        Me.cmbKomis6c.Name = "cmbKomis6c"
        Me.cmbKomis6c.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis6c.TabIndex = 45
        '
        'labTyKu6c2
        '
        Me.labTyKu6c2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu6c2.Location = New System.Drawing.Point(7, 273)
        Me.labTyKu6c2.Name = "labTyKu6c2"
        Me.labTyKu6c2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu6c2.TabIndex = 44
        Me.labTyKu6c2.Text = "TypKur"
        Me.labTyKu6c2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu6c1
        '
        Me.labTyKu6c1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu6c1.Location = New System.Drawing.Point(7, 254)
        Me.labTyKu6c1.Name = "labTyKu6c1"
        Me.labTyKu6c1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu6c1.TabIndex = 43
        Me.labTyKu6c1.Text = "TypKur"
        Me.labTyKu6c1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu6c0
        '
        Me.labTyKu6c0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu6c0.Location = New System.Drawing.Point(7, 236)
        Me.labTyKu6c0.Name = "labTyKu6c0"
        Me.labTyKu6c0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu6c0.TabIndex = 42
        Me.labTyKu6c0.Text = "TypKur"
        Me.labTyKu6c0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz6b
        '
        Me.txtKurz6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz6b.Location = New System.Drawing.Point(1, 184)
        Me.txtKurz6b.Name = "txtKurz6b"
        Me.txtKurz6b.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz6b.TabIndex = 41
        Me.txtKurz6b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis6b
        '
        Me.cmbKomis6b.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis6b.FormattingEnabled = True
        Me.cmbKomis6b.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis6b.Location = New System.Drawing.Point(59, 184)
        Me.cmbKomis6b.Name = "cmbKomis6b"
        Me.cmbKomis6b.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis6b.TabIndex = 40
        '
        'labTyKu6b2
        '
        Me.labTyKu6b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu6b2.Location = New System.Drawing.Point(7, 166)
        Me.labTyKu6b2.Name = "labTyKu6b2"
        Me.labTyKu6b2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu6b2.TabIndex = 39
        Me.labTyKu6b2.Text = "TypKur"
        Me.labTyKu6b2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu6b1
        '
        Me.labTyKu6b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu6b1.Location = New System.Drawing.Point(7, 147)
        Me.labTyKu6b1.Name = "labTyKu6b1"
        Me.labTyKu6b1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu6b1.TabIndex = 38
        Me.labTyKu6b1.Text = "TypKur"
        Me.labTyKu6b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu6b0
        '
        Me.labTyKu6b0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu6b0.Location = New System.Drawing.Point(7, 129)
        Me.labTyKu6b0.Name = "labTyKu6b0"
        Me.labTyKu6b0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu6b0.TabIndex = 37
        Me.labTyKu6b0.Text = "TypKur"
        Me.labTyKu6b0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKurz6a
        '
        Me.txtKurz6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKurz6a.Location = New System.Drawing.Point(1, 81)
        Me.txtKurz6a.Name = "txtKurz6a"
        Me.txtKurz6a.Size = New System.Drawing.Size(37, 22)
        Me.txtKurz6a.TabIndex = 35
        Me.txtKurz6a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKomis6a
        '
        Me.cmbKomis6a.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbKomis6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKomis6a.FormattingEnabled = True
        Me.cmbKomis6a.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00"})
        Me.cmbKomis6a.Location = New System.Drawing.Point(59, 81)
        Me.cmbKomis6a.Name = "cmbKomis6a"
        Me.cmbKomis6a.Size = New System.Drawing.Size(53, 24)
        Me.cmbKomis6a.TabIndex = 34
        '
        'labTyKu6a2
        '
        Me.labTyKu6a2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu6a2.Location = New System.Drawing.Point(7, 63)
        Me.labTyKu6a2.Name = "labTyKu6a2"
        Me.labTyKu6a2.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu6a2.TabIndex = 33
        Me.labTyKu6a2.Text = "TypKur"
        Me.labTyKu6a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu6a1
        '
        Me.labTyKu6a1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu6a1.Location = New System.Drawing.Point(7, 44)
        Me.labTyKu6a1.Name = "labTyKu6a1"
        Me.labTyKu6a1.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu6a1.TabIndex = 32
        Me.labTyKu6a1.Text = "TypKur"
        Me.labTyKu6a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTyKu6a0
        '
        Me.labTyKu6a0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labTyKu6a0.Location = New System.Drawing.Point(7, 26)
        Me.labTyKu6a0.Name = "labTyKu6a0"
        Me.labTyKu6a0.Size = New System.Drawing.Size(100, 15)
        Me.labTyKu6a0.TabIndex = 31
        Me.labTyKu6a0.Text = "TypKur"
        Me.labTyKu6a0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labCistyKurz6
        '
        Me.labCistyKurz6.Location = New System.Drawing.Point(4, 344)
        Me.labCistyKurz6.Name = "labCistyKurz6"
        Me.labCistyKurz6.Size = New System.Drawing.Size(109, 19)
        Me.labCistyKurz6.TabIndex = 57
        Me.labCistyKurz6.Text = "Čistý kurz CELKEM"
        Me.labCistyKurz6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(5, 15)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(216, 94)
        Me.Panel1.TabIndex = 33
        '
        'labRov0
        '
        Me.labRov0.BackColor = System.Drawing.SystemColors.ControlLight
        Me.labRov0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labRov0.Location = New System.Drawing.Point(56, 115)
        Me.labRov0.Name = "labRov0"
        Me.labRov0.Size = New System.Drawing.Size(14, 14)
        Me.labRov0.TabIndex = 34
        Me.labRov0.Text = "="
        Me.labRov0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labRovBAC
        '
        Me.labRovBAC.BackColor = System.Drawing.SystemColors.ControlLight
        Me.labRovBAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labRovBAC.Location = New System.Drawing.Point(228, 58)
        Me.labRovBAC.Name = "labRovBAC"
        Me.labRovBAC.Size = New System.Drawing.Size(14, 14)
        Me.labRovBAC.TabIndex = 35
        Me.labRovBAC.Text = "="
        Me.labRovBAC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labRovLAY
        '
        Me.labRovLAY.BackColor = System.Drawing.SystemColors.ControlLight
        Me.labRovLAY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labRovLAY.Location = New System.Drawing.Point(547, 58)
        Me.labRovLAY.Name = "labRovLAY"
        Me.labRovLAY.Size = New System.Drawing.Size(14, 14)
        Me.labRovLAY.TabIndex = 36
        Me.labRovLAY.Text = "="
        Me.labRovLAY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labRov1
        '
        Me.labRov1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.labRov1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labRov1.Location = New System.Drawing.Point(179, 115)
        Me.labRov1.Name = "labRov1"
        Me.labRov1.Size = New System.Drawing.Size(14, 14)
        Me.labRov1.TabIndex = 37
        Me.labRov1.Text = "="
        Me.labRov1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labRov2
        '
        Me.labRov2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.labRov2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labRov2.Location = New System.Drawing.Point(302, 115)
        Me.labRov2.Name = "labRov2"
        Me.labRov2.Size = New System.Drawing.Size(14, 14)
        Me.labRov2.TabIndex = 38
        Me.labRov2.Text = "="
        Me.labRov2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labRov3
        '
        Me.labRov3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.labRov3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labRov3.Location = New System.Drawing.Point(425, 115)
        Me.labRov3.Name = "labRov3"
        Me.labRov3.Size = New System.Drawing.Size(14, 14)
        Me.labRov3.TabIndex = 39
        Me.labRov3.Text = "="
        Me.labRov3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labRov4
        '
        Me.labRov4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.labRov4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labRov4.Location = New System.Drawing.Point(548, 115)
        Me.labRov4.Name = "labRov4"
        Me.labRov4.Size = New System.Drawing.Size(14, 14)
        Me.labRov4.TabIndex = 40
        Me.labRov4.Text = "="
        Me.labRov4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labRov5
        '
        Me.labRov5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.labRov5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labRov5.Location = New System.Drawing.Point(671, 115)
        Me.labRov5.Name = "labRov5"
        Me.labRov5.Size = New System.Drawing.Size(14, 14)
        Me.labRov5.TabIndex = 41
        Me.labRov5.Text = "="
        Me.labRov5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labRov6
        '
        Me.labRov6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.labRov6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labRov6.Location = New System.Drawing.Point(794, 115)
        Me.labRov6.Name = "labRov6"
        Me.labRov6.Size = New System.Drawing.Size(14, 14)
        Me.labRov6.TabIndex = 42
        Me.labRov6.Text = "="
        Me.labRov6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labRov7
        '
        Me.labRov7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.labRov7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labRov7.Location = New System.Drawing.Point(917, 115)
        Me.labRov7.Name = "labRov7"
        Me.labRov7.Size = New System.Drawing.Size(14, 14)
        Me.labRov7.TabIndex = 43
        Me.labRov7.Text = "="
        Me.labRov7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'butNuluj
        '
        Me.butNuluj.Location = New System.Drawing.Point(884, 83)
        Me.butNuluj.Name = "butNuluj"
        Me.butNuluj.Size = New System.Drawing.Size(80, 23)
        Me.butNuluj.TabIndex = 44
        Me.butNuluj.Text = "Nuluj"
        Me.butNuluj.UseVisualStyleBackColor = True
        Me.butNuluj.UseWaitCursor = True
        '
        'frmMDIvaluBets
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(988, 569)
        Me.Controls.Add(Me.butNuluj)
        Me.Controls.Add(Me.labRov7)
        Me.Controls.Add(Me.labRov6)
        Me.Controls.Add(Me.labRov5)
        Me.Controls.Add(Me.labRov4)
        Me.Controls.Add(Me.labRov3)
        Me.Controls.Add(Me.labRov2)
        Me.Controls.Add(Me.labRov1)
        Me.Controls.Add(Me.labRovLAY)
        Me.Controls.Add(Me.labRovBAC)
        Me.Controls.Add(Me.labRov0)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox0)
        Me.Controls.Add(Me.GroupBoxLAY)
        Me.Controls.Add(Me.GroupBoxBAC)
        Me.Controls.Add(Me.butNacti)
        Me.Controls.Add(Me.butUloz)
        Me.Controls.Add(Me.GroupBoxIN)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmMDIvaluBets"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "VALU - Výhodné sázky"
        Me.GroupBoxIN.ResumeLayout(False)
        Me.GroupBoxIN.PerformLayout()
        CType(Me.NumUpDownBASE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxBAC.ResumeLayout(False)
        Me.GroupBoxBAC.PerformLayout()
        CType(Me.NumUpDownBAC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxLAY.ResumeLayout(False)
        Me.GroupBoxLAY.PerformLayout()
        CType(Me.NumUpDownLAY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox0.ResumeLayout(False)
        Me.GroupBox0.PerformLayout()
        CType(Me.numUpDo0c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDo0b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDo0a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.numUpDo1c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDo1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDo1a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.numUpDo2c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDo2b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDo2a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.numUpDo3c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDo3b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDo3a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.numUpDo4c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDo4b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDo4a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.numUpDo5c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDo5b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDo5a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.numUpDo7c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDo7b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDo7a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.numUpDo6c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDo6b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUpDo6a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
