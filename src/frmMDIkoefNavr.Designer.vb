<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIkoefNavr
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel_0 = New System.Windows.Forms.Panel()
        Me.numUpDo0 = New System.Windows.Forms.NumericUpDown()
        Me.Panel_0Z = New System.Windows.Forms.Panel()
        Me.labKurz_0 = New System.Windows.Forms.Label()
        Me.Panel_0P = New System.Windows.Forms.Panel()
        Me.Panel_0L = New System.Windows.Forms.Panel()
        Me.cmbPoplKomi_0 = New System.Windows.Forms.ComboBox()
        Me.cmbBookExch_0 = New System.Windows.Forms.ComboBox()
        Me.txtKurz_0 = New System.Windows.Forms.TextBox()
        Me.Panel_1 = New System.Windows.Forms.Panel()
        Me.numUpDo1 = New System.Windows.Forms.NumericUpDown()
        Me.Panel_1Z = New System.Windows.Forms.Panel()
        Me.labKurz_1 = New System.Windows.Forms.Label()
        Me.Panel_1P = New System.Windows.Forms.Panel()
        Me.Panel_1L = New System.Windows.Forms.Panel()
        Me.cmbPoplKomi_1 = New System.Windows.Forms.ComboBox()
        Me.cmbBookExch_1 = New System.Windows.Forms.ComboBox()
        Me.txtKurz_1 = New System.Windows.Forms.TextBox()
        Me.Panel_2 = New System.Windows.Forms.Panel()
        Me.numUpDo2 = New System.Windows.Forms.NumericUpDown()
        Me.Panel_2Z = New System.Windows.Forms.Panel()
        Me.labKurz_2 = New System.Windows.Forms.Label()
        Me.Panel_2P = New System.Windows.Forms.Panel()
        Me.Panel_2L = New System.Windows.Forms.Panel()
        Me.cmbPoplKomi_2 = New System.Windows.Forms.ComboBox()
        Me.cmbBookExch_2 = New System.Windows.Forms.ComboBox()
        Me.txtKurz_2 = New System.Windows.Forms.TextBox()
        Me.Panel_3 = New System.Windows.Forms.Panel()
        Me.numUpDo3 = New System.Windows.Forms.NumericUpDown()
        Me.Panel_3Z = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.labKurz_3 = New System.Windows.Forms.Label()
        Me.Panel_3P = New System.Windows.Forms.Panel()
        Me.Panel_3L = New System.Windows.Forms.Panel()
        Me.cmbPoplKomi_3 = New System.Windows.Forms.ComboBox()
        Me.cmbBookExch_3 = New System.Windows.Forms.ComboBox()
        Me.txtKurz_3 = New System.Windows.Forms.TextBox()
        Me.Panel_4 = New System.Windows.Forms.Panel()
        Me.numUpDo4 = New System.Windows.Forms.NumericUpDown()
        Me.Panel_4Z = New System.Windows.Forms.Panel()
        Me.labKurz_4 = New System.Windows.Forms.Label()
        Me.Panel_4P = New System.Windows.Forms.Panel()
        Me.Panel_4L = New System.Windows.Forms.Panel()
        Me.cmbPoplKomi_4 = New System.Windows.Forms.ComboBox()
        Me.cmbBookExch_4 = New System.Windows.Forms.ComboBox()
        Me.txtKurz_4 = New System.Windows.Forms.TextBox()
        Me.Panel_5 = New System.Windows.Forms.Panel()
        Me.numUpDo5 = New System.Windows.Forms.NumericUpDown()
        Me.Panel_5Z = New System.Windows.Forms.Panel()
        Me.labKurz_5 = New System.Windows.Forms.Label()
        Me.Panel_5P = New System.Windows.Forms.Panel()
        Me.Panel_5L = New System.Windows.Forms.Panel()
        Me.cmbPoplKomi_5 = New System.Windows.Forms.ComboBox()
        Me.cmbBookExch_5 = New System.Windows.Forms.ComboBox()
        Me.txtKurz_5 = New System.Windows.Forms.TextBox()
        Me.Panel_6 = New System.Windows.Forms.Panel()
        Me.numUpDo6 = New System.Windows.Forms.NumericUpDown()
        Me.Panel_6Z = New System.Windows.Forms.Panel()
        Me.labKurz_6 = New System.Windows.Forms.Label()
        Me.Panel_6P = New System.Windows.Forms.Panel()
        Me.Panel_6L = New System.Windows.Forms.Panel()
        Me.cmbPoplKomi_6 = New System.Windows.Forms.ComboBox()
        Me.cmbBookExch_6 = New System.Windows.Forms.ComboBox()
        Me.txtKurz_6 = New System.Windows.Forms.TextBox()
        Me.Panel_7 = New System.Windows.Forms.Panel()
        Me.numUpDo7 = New System.Windows.Forms.NumericUpDown()
        Me.Panel_7Z = New System.Windows.Forms.Panel()
        Me.labKurz_7 = New System.Windows.Forms.Label()
        Me.Panel_7P = New System.Windows.Forms.Panel()
        Me.Panel_7L = New System.Windows.Forms.Panel()
        Me.cmbPoplKomi_7 = New System.Windows.Forms.ComboBox()
        Me.cmbBookExch_7 = New System.Windows.Forms.ComboBox()
        Me.txtKurz_7 = New System.Windows.Forms.TextBox()
        Me.Panel_8 = New System.Windows.Forms.Panel()
        Me.numUpDo8 = New System.Windows.Forms.NumericUpDown()
        Me.Panel_8Z = New System.Windows.Forms.Panel()
        Me.labKurz_8 = New System.Windows.Forms.Label()
        Me.Panel_8P = New System.Windows.Forms.Panel()
        Me.Panel_8L = New System.Windows.Forms.Panel()
        Me.cmbPoplKomi_8 = New System.Windows.Forms.ComboBox()
        Me.cmbBookExch_8 = New System.Windows.Forms.ComboBox()
        Me.txtKurz_8 = New System.Windows.Forms.TextBox()
        Me.butVypocti = New System.Windows.Forms.Button()
        Me.labVysledek = New System.Windows.Forms.Label()
        Me.butInfo = New System.Windows.Forms.Button()
        Me.labJineProc = New System.Windows.Forms.Label()
        Me.labNadpis = New System.Windows.Forms.Label()
        Me.butUloz = New System.Windows.Forms.Button()
        Me.butNacti = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel_0.SuspendLayout
        CType(Me.numUpDo0,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel_1.SuspendLayout
        CType(Me.numUpDo1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel_2.SuspendLayout
        CType(Me.numUpDo2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel_3.SuspendLayout
        CType(Me.numUpDo3,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel8.SuspendLayout
        Me.Panel_4.SuspendLayout
        CType(Me.numUpDo4,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel_5.SuspendLayout
        CType(Me.numUpDo5,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel_6.SuspendLayout
        CType(Me.numUpDo6,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel_7.SuspendLayout
        CType(Me.numUpDo7,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel_8.SuspendLayout
        CType(Me.numUpDo8,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'Timer1
        '
        '
        'Panel_0
        '
        Me.Panel_0.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_0.Controls.Add(Me.numUpDo0)
        Me.Panel_0.Controls.Add(Me.Panel_0Z)
        Me.Panel_0.Controls.Add(Me.labKurz_0)
        Me.Panel_0.Controls.Add(Me.Panel_0P)
        Me.Panel_0.Controls.Add(Me.Panel_0L)
        Me.Panel_0.Controls.Add(Me.cmbPoplKomi_0)
        Me.Panel_0.Controls.Add(Me.cmbBookExch_0)
        Me.Panel_0.Controls.Add(Me.txtKurz_0)
        Me.Panel_0.Location = New System.Drawing.Point(26, 40)
        Me.Panel_0.Name = "Panel_0"
        Me.Panel_0.Size = New System.Drawing.Size(449, 30)
        Me.Panel_0.TabIndex = 3
        Me.Panel_0.UseWaitCursor = true
        '
        'numUpDo0
        '
        Me.numUpDo0.Location = New System.Drawing.Point(98, 5)
        Me.numUpDo0.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo0.Name = "numUpDo0"
        Me.numUpDo0.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo0.TabIndex = 10
        Me.numUpDo0.UseWaitCursor = true
        Me.numUpDo0.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel_0Z
        '
        Me.Panel_0Z.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_0Z.Location = New System.Drawing.Point(431, 4)
        Me.Panel_0Z.Name = "Panel_0Z"
        Me.Panel_0Z.Size = New System.Drawing.Size(10, 21)
        Me.Panel_0Z.TabIndex = 9
        Me.Panel_0Z.UseWaitCursor = true
        '
        'labKurz_0
        '
        Me.labKurz_0.Location = New System.Drawing.Point(4, 6)
        Me.labKurz_0.Name = "labKurz_0"
        Me.labKurz_0.Size = New System.Drawing.Size(47, 18)
        Me.labKurz_0.TabIndex = 8
        Me.labKurz_0.Text = "1. kurz "
        Me.labKurz_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labKurz_0.UseWaitCursor = true
        '
        'Panel_0P
        '
        Me.Panel_0P.BackColor = System.Drawing.Color.DodgerBlue
        Me.Panel_0P.Location = New System.Drawing.Point(269, 4)
        Me.Panel_0P.Name = "Panel_0P"
        Me.Panel_0P.Size = New System.Drawing.Size(21, 21)
        Me.Panel_0P.TabIndex = 7
        Me.Panel_0P.UseWaitCursor = true
        '
        'Panel_0L
        '
        Me.Panel_0L.BackColor = System.Drawing.Color.LimeGreen
        Me.Panel_0L.Location = New System.Drawing.Point(117, 4)
        Me.Panel_0L.Name = "Panel_0L"
        Me.Panel_0L.Size = New System.Drawing.Size(25, 21)
        Me.Panel_0L.TabIndex = 6
        Me.Panel_0L.UseWaitCursor = true
        '
        'cmbPoplKomi_0
        '
        Me.cmbPoplKomi_0.Enabled = false
        Me.cmbPoplKomi_0.FormattingEnabled = true
        Me.cmbPoplKomi_0.Location = New System.Drawing.Point(291, 4)
        Me.cmbPoplKomi_0.Name = "cmbPoplKomi_0"
        Me.cmbPoplKomi_0.Size = New System.Drawing.Size(140, 21)
        Me.cmbPoplKomi_0.TabIndex = 5
        Me.cmbPoplKomi_0.UseWaitCursor = true
        '
        'cmbBookExch_0
        '
        Me.cmbBookExch_0.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBookExch_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBookExch_0.FormattingEnabled = true
        Me.cmbBookExch_0.Location = New System.Drawing.Point(142, 4)
        Me.cmbBookExch_0.Name = "cmbBookExch_0"
        Me.cmbBookExch_0.Size = New System.Drawing.Size(127, 21)
        Me.cmbBookExch_0.TabIndex = 4
        Me.cmbBookExch_0.UseWaitCursor = true
        '
        'txtKurz_0
        '
        Me.txtKurz_0.Location = New System.Drawing.Point(54, 4)
        Me.txtKurz_0.Name = "txtKurz_0"
        Me.txtKurz_0.Size = New System.Drawing.Size(43, 20)
        Me.txtKurz_0.TabIndex = 3
        Me.txtKurz_0.UseWaitCursor = true
        '
        'Panel_1
        '
        Me.Panel_1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_1.Controls.Add(Me.numUpDo1)
        Me.Panel_1.Controls.Add(Me.Panel_1Z)
        Me.Panel_1.Controls.Add(Me.labKurz_1)
        Me.Panel_1.Controls.Add(Me.Panel_1P)
        Me.Panel_1.Controls.Add(Me.Panel_1L)
        Me.Panel_1.Controls.Add(Me.cmbPoplKomi_1)
        Me.Panel_1.Controls.Add(Me.cmbBookExch_1)
        Me.Panel_1.Controls.Add(Me.txtKurz_1)
        Me.Panel_1.Location = New System.Drawing.Point(26, 70)
        Me.Panel_1.Name = "Panel_1"
        Me.Panel_1.Size = New System.Drawing.Size(449, 30)
        Me.Panel_1.TabIndex = 4
        Me.Panel_1.UseWaitCursor = true
        '
        'numUpDo1
        '
        Me.numUpDo1.Location = New System.Drawing.Point(98, 5)
        Me.numUpDo1.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo1.Name = "numUpDo1"
        Me.numUpDo1.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo1.TabIndex = 11
        Me.numUpDo1.UseWaitCursor = true
        Me.numUpDo1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel_1Z
        '
        Me.Panel_1Z.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_1Z.Location = New System.Drawing.Point(431, 4)
        Me.Panel_1Z.Name = "Panel_1Z"
        Me.Panel_1Z.Size = New System.Drawing.Size(10, 21)
        Me.Panel_1Z.TabIndex = 10
        Me.Panel_1Z.UseWaitCursor = true
        '
        'labKurz_1
        '
        Me.labKurz_1.Location = New System.Drawing.Point(4, 6)
        Me.labKurz_1.Name = "labKurz_1"
        Me.labKurz_1.Size = New System.Drawing.Size(47, 18)
        Me.labKurz_1.TabIndex = 8
        Me.labKurz_1.Text = "2. kurz "
        Me.labKurz_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labKurz_1.UseWaitCursor = true
        '
        'Panel_1P
        '
        Me.Panel_1P.BackColor = System.Drawing.Color.DodgerBlue
        Me.Panel_1P.Location = New System.Drawing.Point(269, 4)
        Me.Panel_1P.Name = "Panel_1P"
        Me.Panel_1P.Size = New System.Drawing.Size(21, 21)
        Me.Panel_1P.TabIndex = 7
        Me.Panel_1P.UseWaitCursor = true
        '
        'Panel_1L
        '
        Me.Panel_1L.BackColor = System.Drawing.Color.Coral
        Me.Panel_1L.Location = New System.Drawing.Point(117, 4)
        Me.Panel_1L.Name = "Panel_1L"
        Me.Panel_1L.Size = New System.Drawing.Size(25, 21)
        Me.Panel_1L.TabIndex = 6
        Me.Panel_1L.UseWaitCursor = true
        '
        'cmbPoplKomi_1
        '
        Me.cmbPoplKomi_1.Enabled = false
        Me.cmbPoplKomi_1.FormattingEnabled = true
        Me.cmbPoplKomi_1.Location = New System.Drawing.Point(291, 4)
        Me.cmbPoplKomi_1.Name = "cmbPoplKomi_1"
        Me.cmbPoplKomi_1.Size = New System.Drawing.Size(140, 21)
        Me.cmbPoplKomi_1.TabIndex = 5
        Me.cmbPoplKomi_1.UseWaitCursor = true
        '
        'cmbBookExch_1
        '
        Me.cmbBookExch_1.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBookExch_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBookExch_1.FormattingEnabled = true
        Me.cmbBookExch_1.Location = New System.Drawing.Point(142, 4)
        Me.cmbBookExch_1.Name = "cmbBookExch_1"
        Me.cmbBookExch_1.Size = New System.Drawing.Size(127, 21)
        Me.cmbBookExch_1.TabIndex = 4
        Me.cmbBookExch_1.UseWaitCursor = true
        '
        'txtKurz_1
        '
        Me.txtKurz_1.Location = New System.Drawing.Point(54, 4)
        Me.txtKurz_1.Name = "txtKurz_1"
        Me.txtKurz_1.Size = New System.Drawing.Size(43, 20)
        Me.txtKurz_1.TabIndex = 3
        Me.txtKurz_1.UseWaitCursor = true
        '
        'Panel_2
        '
        Me.Panel_2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_2.Controls.Add(Me.numUpDo2)
        Me.Panel_2.Controls.Add(Me.Panel_2Z)
        Me.Panel_2.Controls.Add(Me.labKurz_2)
        Me.Panel_2.Controls.Add(Me.Panel_2P)
        Me.Panel_2.Controls.Add(Me.Panel_2L)
        Me.Panel_2.Controls.Add(Me.cmbPoplKomi_2)
        Me.Panel_2.Controls.Add(Me.cmbBookExch_2)
        Me.Panel_2.Controls.Add(Me.txtKurz_2)
        Me.Panel_2.Location = New System.Drawing.Point(26, 100)
        Me.Panel_2.Name = "Panel_2"
        Me.Panel_2.Size = New System.Drawing.Size(449, 30)
        Me.Panel_2.TabIndex = 5
        Me.Panel_2.UseWaitCursor = true
        '
        'numUpDo2
        '
        Me.numUpDo2.Location = New System.Drawing.Point(98, 5)
        Me.numUpDo2.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo2.Name = "numUpDo2"
        Me.numUpDo2.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo2.TabIndex = 11
        Me.numUpDo2.UseWaitCursor = true
        Me.numUpDo2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel_2Z
        '
        Me.Panel_2Z.BackColor = System.Drawing.Color.LightGray
        Me.Panel_2Z.Location = New System.Drawing.Point(431, 4)
        Me.Panel_2Z.Name = "Panel_2Z"
        Me.Panel_2Z.Size = New System.Drawing.Size(10, 21)
        Me.Panel_2Z.TabIndex = 10
        Me.Panel_2Z.UseWaitCursor = true
        '
        'labKurz_2
        '
        Me.labKurz_2.Location = New System.Drawing.Point(4, 6)
        Me.labKurz_2.Name = "labKurz_2"
        Me.labKurz_2.Size = New System.Drawing.Size(47, 18)
        Me.labKurz_2.TabIndex = 8
        Me.labKurz_2.Text = "3. kurz "
        Me.labKurz_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labKurz_2.UseWaitCursor = true
        '
        'Panel_2P
        '
        Me.Panel_2P.BackColor = System.Drawing.Color.DodgerBlue
        Me.Panel_2P.Location = New System.Drawing.Point(269, 4)
        Me.Panel_2P.Name = "Panel_2P"
        Me.Panel_2P.Size = New System.Drawing.Size(21, 21)
        Me.Panel_2P.TabIndex = 7
        Me.Panel_2P.UseWaitCursor = true
        '
        'Panel_2L
        '
        Me.Panel_2L.BackColor = System.Drawing.Color.Coral
        Me.Panel_2L.Location = New System.Drawing.Point(117, 4)
        Me.Panel_2L.Name = "Panel_2L"
        Me.Panel_2L.Size = New System.Drawing.Size(25, 21)
        Me.Panel_2L.TabIndex = 6
        Me.Panel_2L.UseWaitCursor = true
        '
        'cmbPoplKomi_2
        '
        Me.cmbPoplKomi_2.Enabled = false
        Me.cmbPoplKomi_2.FormattingEnabled = true
        Me.cmbPoplKomi_2.Location = New System.Drawing.Point(291, 4)
        Me.cmbPoplKomi_2.Name = "cmbPoplKomi_2"
        Me.cmbPoplKomi_2.Size = New System.Drawing.Size(140, 21)
        Me.cmbPoplKomi_2.TabIndex = 5
        Me.cmbPoplKomi_2.UseWaitCursor = true
        '
        'cmbBookExch_2
        '
        Me.cmbBookExch_2.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBookExch_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBookExch_2.FormattingEnabled = true
        Me.cmbBookExch_2.Location = New System.Drawing.Point(142, 4)
        Me.cmbBookExch_2.Name = "cmbBookExch_2"
        Me.cmbBookExch_2.Size = New System.Drawing.Size(127, 21)
        Me.cmbBookExch_2.TabIndex = 4
        Me.cmbBookExch_2.UseWaitCursor = true
        '
        'txtKurz_2
        '
        Me.txtKurz_2.Location = New System.Drawing.Point(54, 4)
        Me.txtKurz_2.Name = "txtKurz_2"
        Me.txtKurz_2.Size = New System.Drawing.Size(43, 20)
        Me.txtKurz_2.TabIndex = 3
        Me.txtKurz_2.UseWaitCursor = true
        '
        'Panel_3
        '
        Me.Panel_3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_3.Controls.Add(Me.numUpDo3)
        Me.Panel_3.Controls.Add(Me.Panel_3Z)
        Me.Panel_3.Controls.Add(Me.Panel8)
        Me.Panel_3.Controls.Add(Me.labKurz_3)
        Me.Panel_3.Controls.Add(Me.Panel_3P)
        Me.Panel_3.Controls.Add(Me.Panel_3L)
        Me.Panel_3.Controls.Add(Me.cmbPoplKomi_3)
        Me.Panel_3.Controls.Add(Me.cmbBookExch_3)
        Me.Panel_3.Controls.Add(Me.txtKurz_3)
        Me.Panel_3.Location = New System.Drawing.Point(26, 130)
        Me.Panel_3.Name = "Panel_3"
        Me.Panel_3.Size = New System.Drawing.Size(449, 30)
        Me.Panel_3.TabIndex = 6
        Me.Panel_3.UseWaitCursor = true
        '
        'numUpDo3
        '
        Me.numUpDo3.Location = New System.Drawing.Point(98, 5)
        Me.numUpDo3.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo3.Name = "numUpDo3"
        Me.numUpDo3.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo3.TabIndex = 11
        Me.numUpDo3.UseWaitCursor = true
        Me.numUpDo3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel_3Z
        '
        Me.Panel_3Z.BackColor = System.Drawing.Color.Silver
        Me.Panel_3Z.Location = New System.Drawing.Point(431, 4)
        Me.Panel_3Z.Name = "Panel_3Z"
        Me.Panel_3Z.Size = New System.Drawing.Size(10, 21)
        Me.Panel_3Z.TabIndex = 10
        Me.Panel_3Z.UseWaitCursor = true
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label3)
        Me.Panel8.Controls.Add(Me.Panel9)
        Me.Panel8.Controls.Add(Me.Panel10)
        Me.Panel8.Controls.Add(Me.ComboBox5)
        Me.Panel8.Controls.Add(Me.ComboBox6)
        Me.Panel8.Controls.Add(Me.TextBox3)
        Me.Panel8.Location = New System.Drawing.Point(-1, -38)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(410, 30)
        Me.Panel8.TabIndex = 9
        Me.Panel8.UseWaitCursor = true
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(5, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 18)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "1. Kurz "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.UseWaitCursor = true
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Aquamarine
        Me.Panel9.Location = New System.Drawing.Point(251, 4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(21, 21)
        Me.Panel9.TabIndex = 7
        Me.Panel9.UseWaitCursor = true
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Coral
        Me.Panel10.Location = New System.Drawing.Point(99, 4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(25, 21)
        Me.Panel10.TabIndex = 6
        Me.Panel10.UseWaitCursor = true
        '
        'ComboBox5
        '
        Me.ComboBox5.Enabled = false
        Me.ComboBox5.FormattingEnabled = true
        Me.ComboBox5.Location = New System.Drawing.Point(273, 4)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(130, 21)
        Me.ComboBox5.TabIndex = 5
        Me.ComboBox5.UseWaitCursor = true
        '
        'ComboBox6
        '
        Me.ComboBox6.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = true
        Me.ComboBox6.Location = New System.Drawing.Point(124, 4)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(127, 21)
        Me.ComboBox6.TabIndex = 4
        Me.ComboBox6.UseWaitCursor = true
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(56, 4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(43, 20)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.UseWaitCursor = true
        '
        'labKurz_3
        '
        Me.labKurz_3.Location = New System.Drawing.Point(4, 6)
        Me.labKurz_3.Name = "labKurz_3"
        Me.labKurz_3.Size = New System.Drawing.Size(47, 18)
        Me.labKurz_3.TabIndex = 8
        Me.labKurz_3.Text = "4. kurz "
        Me.labKurz_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labKurz_3.UseWaitCursor = true
        '
        'Panel_3P
        '
        Me.Panel_3P.BackColor = System.Drawing.Color.DodgerBlue
        Me.Panel_3P.Location = New System.Drawing.Point(269, 4)
        Me.Panel_3P.Name = "Panel_3P"
        Me.Panel_3P.Size = New System.Drawing.Size(21, 21)
        Me.Panel_3P.TabIndex = 7
        Me.Panel_3P.UseWaitCursor = true
        '
        'Panel_3L
        '
        Me.Panel_3L.BackColor = System.Drawing.Color.Coral
        Me.Panel_3L.Location = New System.Drawing.Point(117, 4)
        Me.Panel_3L.Name = "Panel_3L"
        Me.Panel_3L.Size = New System.Drawing.Size(25, 21)
        Me.Panel_3L.TabIndex = 6
        Me.Panel_3L.UseWaitCursor = true
        '
        'cmbPoplKomi_3
        '
        Me.cmbPoplKomi_3.Enabled = false
        Me.cmbPoplKomi_3.FormattingEnabled = true
        Me.cmbPoplKomi_3.Location = New System.Drawing.Point(291, 4)
        Me.cmbPoplKomi_3.Name = "cmbPoplKomi_3"
        Me.cmbPoplKomi_3.Size = New System.Drawing.Size(140, 21)
        Me.cmbPoplKomi_3.TabIndex = 5
        Me.cmbPoplKomi_3.UseWaitCursor = true
        '
        'cmbBookExch_3
        '
        Me.cmbBookExch_3.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBookExch_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBookExch_3.FormattingEnabled = true
        Me.cmbBookExch_3.Location = New System.Drawing.Point(142, 4)
        Me.cmbBookExch_3.Name = "cmbBookExch_3"
        Me.cmbBookExch_3.Size = New System.Drawing.Size(127, 21)
        Me.cmbBookExch_3.TabIndex = 4
        Me.cmbBookExch_3.UseWaitCursor = true
        '
        'txtKurz_3
        '
        Me.txtKurz_3.Location = New System.Drawing.Point(54, 4)
        Me.txtKurz_3.Name = "txtKurz_3"
        Me.txtKurz_3.Size = New System.Drawing.Size(43, 20)
        Me.txtKurz_3.TabIndex = 3
        Me.txtKurz_3.UseWaitCursor = true
        '
        'Panel_4
        '
        Me.Panel_4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_4.Controls.Add(Me.numUpDo4)
        Me.Panel_4.Controls.Add(Me.Panel_4Z)
        Me.Panel_4.Controls.Add(Me.labKurz_4)
        Me.Panel_4.Controls.Add(Me.Panel_4P)
        Me.Panel_4.Controls.Add(Me.Panel_4L)
        Me.Panel_4.Controls.Add(Me.cmbPoplKomi_4)
        Me.Panel_4.Controls.Add(Me.cmbBookExch_4)
        Me.Panel_4.Controls.Add(Me.txtKurz_4)
        Me.Panel_4.Location = New System.Drawing.Point(26, 160)
        Me.Panel_4.Name = "Panel_4"
        Me.Panel_4.Size = New System.Drawing.Size(449, 30)
        Me.Panel_4.TabIndex = 7
        Me.Panel_4.UseWaitCursor = true
        '
        'numUpDo4
        '
        Me.numUpDo4.Location = New System.Drawing.Point(98, 5)
        Me.numUpDo4.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo4.Name = "numUpDo4"
        Me.numUpDo4.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo4.TabIndex = 11
        Me.numUpDo4.UseWaitCursor = true
        Me.numUpDo4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel_4Z
        '
        Me.Panel_4Z.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_4Z.Location = New System.Drawing.Point(431, 4)
        Me.Panel_4Z.Name = "Panel_4Z"
        Me.Panel_4Z.Size = New System.Drawing.Size(10, 21)
        Me.Panel_4Z.TabIndex = 10
        Me.Panel_4Z.UseWaitCursor = true
        '
        'labKurz_4
        '
        Me.labKurz_4.Location = New System.Drawing.Point(4, 6)
        Me.labKurz_4.Name = "labKurz_4"
        Me.labKurz_4.Size = New System.Drawing.Size(47, 18)
        Me.labKurz_4.TabIndex = 8
        Me.labKurz_4.Text = "5. kurz "
        Me.labKurz_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labKurz_4.UseWaitCursor = true
        '
        'Panel_4P
        '
        Me.Panel_4P.BackColor = System.Drawing.Color.DodgerBlue
        Me.Panel_4P.Location = New System.Drawing.Point(269, 4)
        Me.Panel_4P.Name = "Panel_4P"
        Me.Panel_4P.Size = New System.Drawing.Size(21, 21)
        Me.Panel_4P.TabIndex = 7
        Me.Panel_4P.UseWaitCursor = true
        '
        'Panel_4L
        '
        Me.Panel_4L.BackColor = System.Drawing.Color.Coral
        Me.Panel_4L.Location = New System.Drawing.Point(117, 4)
        Me.Panel_4L.Name = "Panel_4L"
        Me.Panel_4L.Size = New System.Drawing.Size(25, 21)
        Me.Panel_4L.TabIndex = 6
        Me.Panel_4L.UseWaitCursor = true
        '
        'cmbPoplKomi_4
        '
        Me.cmbPoplKomi_4.Enabled = false
        Me.cmbPoplKomi_4.FormattingEnabled = true
        Me.cmbPoplKomi_4.Location = New System.Drawing.Point(291, 4)
        Me.cmbPoplKomi_4.Name = "cmbPoplKomi_4"
        Me.cmbPoplKomi_4.Size = New System.Drawing.Size(140, 21)
        Me.cmbPoplKomi_4.TabIndex = 5
        Me.cmbPoplKomi_4.UseWaitCursor = true
        '
        'cmbBookExch_4
        '
        Me.cmbBookExch_4.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBookExch_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBookExch_4.FormattingEnabled = true
        Me.cmbBookExch_4.Location = New System.Drawing.Point(142, 4)
        Me.cmbBookExch_4.Name = "cmbBookExch_4"
        Me.cmbBookExch_4.Size = New System.Drawing.Size(127, 21)
        Me.cmbBookExch_4.TabIndex = 4
        Me.cmbBookExch_4.UseWaitCursor = true
        '
        'txtKurz_4
        '
        Me.txtKurz_4.Location = New System.Drawing.Point(54, 4)
        Me.txtKurz_4.Name = "txtKurz_4"
        Me.txtKurz_4.Size = New System.Drawing.Size(43, 20)
        Me.txtKurz_4.TabIndex = 3
        Me.txtKurz_4.UseWaitCursor = true
        '
        'Panel_5
        '
        Me.Panel_5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_5.Controls.Add(Me.numUpDo5)
        Me.Panel_5.Controls.Add(Me.Panel_5Z)
        Me.Panel_5.Controls.Add(Me.labKurz_5)
        Me.Panel_5.Controls.Add(Me.Panel_5P)
        Me.Panel_5.Controls.Add(Me.Panel_5L)
        Me.Panel_5.Controls.Add(Me.cmbPoplKomi_5)
        Me.Panel_5.Controls.Add(Me.cmbBookExch_5)
        Me.Panel_5.Controls.Add(Me.txtKurz_5)
        Me.Panel_5.Location = New System.Drawing.Point(26, 190)
        Me.Panel_5.Name = "Panel_5"
        Me.Panel_5.Size = New System.Drawing.Size(449, 30)
        Me.Panel_5.TabIndex = 8
        Me.Panel_5.UseWaitCursor = true
        '
        'numUpDo5
        '
        Me.numUpDo5.Location = New System.Drawing.Point(98, 5)
        Me.numUpDo5.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo5.Name = "numUpDo5"
        Me.numUpDo5.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo5.TabIndex = 11
        Me.numUpDo5.UseWaitCursor = true
        Me.numUpDo5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel_5Z
        '
        Me.Panel_5Z.BackColor = System.Drawing.Color.Gray
        Me.Panel_5Z.Location = New System.Drawing.Point(431, 4)
        Me.Panel_5Z.Name = "Panel_5Z"
        Me.Panel_5Z.Size = New System.Drawing.Size(10, 21)
        Me.Panel_5Z.TabIndex = 10
        Me.Panel_5Z.UseWaitCursor = true
        '
        'labKurz_5
        '
        Me.labKurz_5.Location = New System.Drawing.Point(4, 6)
        Me.labKurz_5.Name = "labKurz_5"
        Me.labKurz_5.Size = New System.Drawing.Size(47, 18)
        Me.labKurz_5.TabIndex = 8
        Me.labKurz_5.Text = "6. kurz "
        Me.labKurz_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labKurz_5.UseWaitCursor = true
        '
        'Panel_5P
        '
        Me.Panel_5P.BackColor = System.Drawing.Color.DodgerBlue
        Me.Panel_5P.Location = New System.Drawing.Point(269, 4)
        Me.Panel_5P.Name = "Panel_5P"
        Me.Panel_5P.Size = New System.Drawing.Size(21, 21)
        Me.Panel_5P.TabIndex = 7
        Me.Panel_5P.UseWaitCursor = true
        '
        'Panel_5L
        '
        Me.Panel_5L.BackColor = System.Drawing.Color.Coral
        Me.Panel_5L.Location = New System.Drawing.Point(117, 4)
        Me.Panel_5L.Name = "Panel_5L"
        Me.Panel_5L.Size = New System.Drawing.Size(25, 21)
        Me.Panel_5L.TabIndex = 6
        Me.Panel_5L.UseWaitCursor = true
        '
        'cmbPoplKomi_5
        '
        Me.cmbPoplKomi_5.Enabled = false
        Me.cmbPoplKomi_5.FormattingEnabled = true
        Me.cmbPoplKomi_5.Location = New System.Drawing.Point(291, 4)
        Me.cmbPoplKomi_5.Name = "cmbPoplKomi_5"
        Me.cmbPoplKomi_5.Size = New System.Drawing.Size(140, 21)
        Me.cmbPoplKomi_5.TabIndex = 5
        Me.cmbPoplKomi_5.UseWaitCursor = true
        '
        'cmbBookExch_5
        '
        Me.cmbBookExch_5.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBookExch_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBookExch_5.FormattingEnabled = true
        Me.cmbBookExch_5.Location = New System.Drawing.Point(142, 4)
        Me.cmbBookExch_5.Name = "cmbBookExch_5"
        Me.cmbBookExch_5.Size = New System.Drawing.Size(127, 21)
        Me.cmbBookExch_5.TabIndex = 4
        Me.cmbBookExch_5.UseWaitCursor = true
        '
        'txtKurz_5
        '
        Me.txtKurz_5.Location = New System.Drawing.Point(54, 4)
        Me.txtKurz_5.Name = "txtKurz_5"
        Me.txtKurz_5.Size = New System.Drawing.Size(43, 20)
        Me.txtKurz_5.TabIndex = 3
        Me.txtKurz_5.UseWaitCursor = true
        '
        'Panel_6
        '
        Me.Panel_6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_6.Controls.Add(Me.numUpDo6)
        Me.Panel_6.Controls.Add(Me.Panel_6Z)
        Me.Panel_6.Controls.Add(Me.labKurz_6)
        Me.Panel_6.Controls.Add(Me.Panel_6P)
        Me.Panel_6.Controls.Add(Me.Panel_6L)
        Me.Panel_6.Controls.Add(Me.cmbPoplKomi_6)
        Me.Panel_6.Controls.Add(Me.cmbBookExch_6)
        Me.Panel_6.Controls.Add(Me.txtKurz_6)
        Me.Panel_6.Location = New System.Drawing.Point(26, 220)
        Me.Panel_6.Name = "Panel_6"
        Me.Panel_6.Size = New System.Drawing.Size(449, 30)
        Me.Panel_6.TabIndex = 9
        Me.Panel_6.UseWaitCursor = true
        '
        'numUpDo6
        '
        Me.numUpDo6.Location = New System.Drawing.Point(98, 5)
        Me.numUpDo6.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo6.Name = "numUpDo6"
        Me.numUpDo6.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo6.TabIndex = 11
        Me.numUpDo6.UseWaitCursor = true
        Me.numUpDo6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel_6Z
        '
        Me.Panel_6Z.BackColor = System.Drawing.Color.DimGray
        Me.Panel_6Z.Location = New System.Drawing.Point(431, 4)
        Me.Panel_6Z.Name = "Panel_6Z"
        Me.Panel_6Z.Size = New System.Drawing.Size(10, 21)
        Me.Panel_6Z.TabIndex = 10
        Me.Panel_6Z.UseWaitCursor = true
        '
        'labKurz_6
        '
        Me.labKurz_6.Location = New System.Drawing.Point(4, 6)
        Me.labKurz_6.Name = "labKurz_6"
        Me.labKurz_6.Size = New System.Drawing.Size(47, 18)
        Me.labKurz_6.TabIndex = 8
        Me.labKurz_6.Text = "7. kurz "
        Me.labKurz_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labKurz_6.UseWaitCursor = true
        '
        'Panel_6P
        '
        Me.Panel_6P.BackColor = System.Drawing.Color.DodgerBlue
        Me.Panel_6P.Location = New System.Drawing.Point(269, 4)
        Me.Panel_6P.Name = "Panel_6P"
        Me.Panel_6P.Size = New System.Drawing.Size(21, 21)
        Me.Panel_6P.TabIndex = 7
        Me.Panel_6P.UseWaitCursor = true
        '
        'Panel_6L
        '
        Me.Panel_6L.BackColor = System.Drawing.Color.Coral
        Me.Panel_6L.Location = New System.Drawing.Point(117, 4)
        Me.Panel_6L.Name = "Panel_6L"
        Me.Panel_6L.Size = New System.Drawing.Size(25, 21)
        Me.Panel_6L.TabIndex = 6
        Me.Panel_6L.UseWaitCursor = true
        '
        'cmbPoplKomi_6
        '
        Me.cmbPoplKomi_6.Enabled = false
        Me.cmbPoplKomi_6.FormattingEnabled = true
        Me.cmbPoplKomi_6.Location = New System.Drawing.Point(291, 4)
        Me.cmbPoplKomi_6.Name = "cmbPoplKomi_6"
        Me.cmbPoplKomi_6.Size = New System.Drawing.Size(140, 21)
        Me.cmbPoplKomi_6.TabIndex = 5
        Me.cmbPoplKomi_6.UseWaitCursor = true
        '
        'cmbBookExch_6
        '
        Me.cmbBookExch_6.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBookExch_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBookExch_6.FormattingEnabled = true
        Me.cmbBookExch_6.Location = New System.Drawing.Point(142, 4)
        Me.cmbBookExch_6.Name = "cmbBookExch_6"
        Me.cmbBookExch_6.Size = New System.Drawing.Size(127, 21)
        Me.cmbBookExch_6.TabIndex = 4
        Me.cmbBookExch_6.UseWaitCursor = true
        '
        'txtKurz_6
        '
        Me.txtKurz_6.Location = New System.Drawing.Point(54, 4)
        Me.txtKurz_6.Name = "txtKurz_6"
        Me.txtKurz_6.Size = New System.Drawing.Size(43, 20)
        Me.txtKurz_6.TabIndex = 3
        Me.txtKurz_6.UseWaitCursor = true
        '
        'Panel_7
        '
        Me.Panel_7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_7.Controls.Add(Me.numUpDo7)
        Me.Panel_7.Controls.Add(Me.Panel_7Z)
        Me.Panel_7.Controls.Add(Me.labKurz_7)
        Me.Panel_7.Controls.Add(Me.Panel_7P)
        Me.Panel_7.Controls.Add(Me.Panel_7L)
        Me.Panel_7.Controls.Add(Me.cmbPoplKomi_7)
        Me.Panel_7.Controls.Add(Me.cmbBookExch_7)
        Me.Panel_7.Controls.Add(Me.txtKurz_7)
        Me.Panel_7.Location = New System.Drawing.Point(26, 250)
        Me.Panel_7.Name = "Panel_7"
        Me.Panel_7.Size = New System.Drawing.Size(449, 30)
        Me.Panel_7.TabIndex = 10
        Me.Panel_7.UseWaitCursor = true
        '
        'numUpDo7
        '
        Me.numUpDo7.Location = New System.Drawing.Point(98, 5)
        Me.numUpDo7.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo7.Name = "numUpDo7"
        Me.numUpDo7.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo7.TabIndex = 11
        Me.numUpDo7.UseWaitCursor = true
        Me.numUpDo7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel_7Z
        '
        Me.Panel_7Z.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel_7Z.Location = New System.Drawing.Point(431, 4)
        Me.Panel_7Z.Name = "Panel_7Z"
        Me.Panel_7Z.Size = New System.Drawing.Size(10, 21)
        Me.Panel_7Z.TabIndex = 10
        Me.Panel_7Z.UseWaitCursor = true
        '
        'labKurz_7
        '
        Me.labKurz_7.Location = New System.Drawing.Point(4, 6)
        Me.labKurz_7.Name = "labKurz_7"
        Me.labKurz_7.Size = New System.Drawing.Size(47, 18)
        Me.labKurz_7.TabIndex = 8
        Me.labKurz_7.Text = "8. kurz "
        Me.labKurz_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labKurz_7.UseWaitCursor = true
        '
        'Panel_7P
        '
        Me.Panel_7P.BackColor = System.Drawing.Color.DodgerBlue
        Me.Panel_7P.Location = New System.Drawing.Point(269, 4)
        Me.Panel_7P.Name = "Panel_7P"
        Me.Panel_7P.Size = New System.Drawing.Size(21, 21)
        Me.Panel_7P.TabIndex = 7
        Me.Panel_7P.UseWaitCursor = true
        '
        'Panel_7L
        '
        Me.Panel_7L.BackColor = System.Drawing.Color.Coral
        Me.Panel_7L.Location = New System.Drawing.Point(117, 4)
        Me.Panel_7L.Name = "Panel_7L"
        Me.Panel_7L.Size = New System.Drawing.Size(25, 21)
        Me.Panel_7L.TabIndex = 6
        Me.Panel_7L.UseWaitCursor = true
        '
        'cmbPoplKomi_7
        '
        Me.cmbPoplKomi_7.Enabled = false
        Me.cmbPoplKomi_7.FormattingEnabled = true
        Me.cmbPoplKomi_7.Location = New System.Drawing.Point(291, 4)
        Me.cmbPoplKomi_7.Name = "cmbPoplKomi_7"
        Me.cmbPoplKomi_7.Size = New System.Drawing.Size(140, 21)
        Me.cmbPoplKomi_7.TabIndex = 5
        Me.cmbPoplKomi_7.UseWaitCursor = true
        '
        'cmbBookExch_7
        '
        Me.cmbBookExch_7.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBookExch_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBookExch_7.FormattingEnabled = true
        Me.cmbBookExch_7.Location = New System.Drawing.Point(142, 4)
        Me.cmbBookExch_7.Name = "cmbBookExch_7"
        Me.cmbBookExch_7.Size = New System.Drawing.Size(127, 21)
        Me.cmbBookExch_7.TabIndex = 4
        Me.cmbBookExch_7.UseWaitCursor = true
        '
        'txtKurz_7
        '
        Me.txtKurz_7.Location = New System.Drawing.Point(54, 4)
        Me.txtKurz_7.Name = "txtKurz_7"
        Me.txtKurz_7.Size = New System.Drawing.Size(43, 20)
        Me.txtKurz_7.TabIndex = 3
        Me.txtKurz_7.UseWaitCursor = true
        '
        'Panel_8
        '
        Me.Panel_8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_8.Controls.Add(Me.numUpDo8)
        Me.Panel_8.Controls.Add(Me.Panel_8Z)
        Me.Panel_8.Controls.Add(Me.labKurz_8)
        Me.Panel_8.Controls.Add(Me.Panel_8P)
        Me.Panel_8.Controls.Add(Me.Panel_8L)
        Me.Panel_8.Controls.Add(Me.cmbPoplKomi_8)
        Me.Panel_8.Controls.Add(Me.cmbBookExch_8)
        Me.Panel_8.Controls.Add(Me.txtKurz_8)
        Me.Panel_8.Location = New System.Drawing.Point(26, 280)
        Me.Panel_8.Name = "Panel_8"
        Me.Panel_8.Size = New System.Drawing.Size(449, 30)
        Me.Panel_8.TabIndex = 11
        Me.Panel_8.UseWaitCursor = true
        '
        'numUpDo8
        '
        Me.numUpDo8.Location = New System.Drawing.Point(98, 5)
        Me.numUpDo8.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numUpDo8.Name = "numUpDo8"
        Me.numUpDo8.Size = New System.Drawing.Size(15, 20)
        Me.numUpDo8.TabIndex = 11
        Me.numUpDo8.UseWaitCursor = true
        Me.numUpDo8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel_8Z
        '
        Me.Panel_8Z.BackColor = System.Drawing.Color.Black
        Me.Panel_8Z.Location = New System.Drawing.Point(431, 4)
        Me.Panel_8Z.Name = "Panel_8Z"
        Me.Panel_8Z.Size = New System.Drawing.Size(10, 21)
        Me.Panel_8Z.TabIndex = 10
        Me.Panel_8Z.UseWaitCursor = true
        '
        'labKurz_8
        '
        Me.labKurz_8.Location = New System.Drawing.Point(4, 6)
        Me.labKurz_8.Name = "labKurz_8"
        Me.labKurz_8.Size = New System.Drawing.Size(47, 18)
        Me.labKurz_8.TabIndex = 8
        Me.labKurz_8.Text = "9. kurz "
        Me.labKurz_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labKurz_8.UseWaitCursor = true
        '
        'Panel_8P
        '
        Me.Panel_8P.BackColor = System.Drawing.Color.DodgerBlue
        Me.Panel_8P.Location = New System.Drawing.Point(269, 4)
        Me.Panel_8P.Name = "Panel_8P"
        Me.Panel_8P.Size = New System.Drawing.Size(21, 21)
        Me.Panel_8P.TabIndex = 7
        Me.Panel_8P.UseWaitCursor = true
        '
        'Panel_8L
        '
        Me.Panel_8L.BackColor = System.Drawing.Color.Coral
        Me.Panel_8L.Location = New System.Drawing.Point(117, 4)
        Me.Panel_8L.Name = "Panel_8L"
        Me.Panel_8L.Size = New System.Drawing.Size(25, 21)
        Me.Panel_8L.TabIndex = 6
        Me.Panel_8L.UseWaitCursor = true
        '
        'cmbPoplKomi_8
        '
        Me.cmbPoplKomi_8.Enabled = false
        Me.cmbPoplKomi_8.FormattingEnabled = true
        Me.cmbPoplKomi_8.Location = New System.Drawing.Point(291, 4)
        Me.cmbPoplKomi_8.Name = "cmbPoplKomi_8"
        Me.cmbPoplKomi_8.Size = New System.Drawing.Size(140, 21)
        Me.cmbPoplKomi_8.TabIndex = 5
        Me.cmbPoplKomi_8.UseWaitCursor = true
        '
        'cmbBookExch_8
        '
        Me.cmbBookExch_8.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBookExch_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBookExch_8.FormattingEnabled = true
        Me.cmbBookExch_8.Location = New System.Drawing.Point(142, 4)
        Me.cmbBookExch_8.Name = "cmbBookExch_8"
        Me.cmbBookExch_8.Size = New System.Drawing.Size(127, 21)
        Me.cmbBookExch_8.TabIndex = 4
        Me.cmbBookExch_8.UseWaitCursor = true
        '
        'txtKurz_8
        '
        Me.txtKurz_8.Location = New System.Drawing.Point(54, 4)
        Me.txtKurz_8.Name = "txtKurz_8"
        Me.txtKurz_8.Size = New System.Drawing.Size(43, 20)
        Me.txtKurz_8.TabIndex = 3
        Me.txtKurz_8.UseWaitCursor = true
        '
        'butVypocti
        '
        Me.butVypocti.Location = New System.Drawing.Point(106, 331)
        Me.butVypocti.Name = "butVypocti"
        Me.butVypocti.Size = New System.Drawing.Size(174, 23)
        Me.butVypocti.TabIndex = 12
        Me.butVypocti.Text = "Vypočti koeficient"
        Me.butVypocti.UseVisualStyleBackColor = true
        Me.butVypocti.UseWaitCursor = true
        '
        'labVysledek
        '
        Me.labVysledek.Font = New System.Drawing.Font("Microsoft Sans Serif", 11!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.labVysledek.Location = New System.Drawing.Point(111, 356)
        Me.labVysledek.Name = "labVysledek"
        Me.labVysledek.Size = New System.Drawing.Size(164, 27)
        Me.labVysledek.TabIndex = 13
        Me.labVysledek.Text = "KoefZobr"
        Me.labVysledek.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labVysledek.UseWaitCursor = true
        '
        'butInfo
        '
        Me.butInfo.Location = New System.Drawing.Point(33, 331)
        Me.butInfo.Name = "butInfo"
        Me.butInfo.Size = New System.Drawing.Size(57, 23)
        Me.butInfo.TabIndex = 14
        Me.butInfo.Text = "Info"
        Me.butInfo.UseVisualStyleBackColor = true
        Me.butInfo.UseWaitCursor = true
        Me.butInfo.Visible = false
        '
        'labJineProc
        '
        Me.labJineProc.Location = New System.Drawing.Point(268, 316)
        Me.labJineProc.Name = "labJineProc"
        Me.labJineProc.Size = New System.Drawing.Size(224, 12)
        Me.labJineProc.TabIndex = 15
        Me.labJineProc.Text = "( jiné % možno vepsat )"
        Me.labJineProc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labJineProc.UseWaitCursor = true
        '
        'labNadpis
        '
        Me.labNadpis.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.labNadpis.Location = New System.Drawing.Point(6, 9)
        Me.labNadpis.Name = "labNadpis"
        Me.labNadpis.Size = New System.Drawing.Size(325, 21)
        Me.labNadpis.TabIndex = 16
        Me.labNadpis.Text = "Výpočet koeficientu návratnosti"
        Me.labNadpis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labNadpis.UseWaitCursor = true
        '
        'butUloz
        '
        Me.butUloz.Location = New System.Drawing.Point(414, 9)
        Me.butUloz.Name = "butUloz"
        Me.butUloz.Size = New System.Drawing.Size(75, 23)
        Me.butUloz.TabIndex = 17
        Me.butUloz.Text = "Ulož"
        Me.butUloz.UseVisualStyleBackColor = true
        Me.butUloz.UseWaitCursor = true
        '
        'butNacti
        '
        Me.butNacti.Location = New System.Drawing.Point(335, 9)
        Me.butNacti.Name = "butNacti"
        Me.butNacti.Size = New System.Drawing.Size(75, 23)
        Me.butNacti.TabIndex = 18
        Me.butNacti.Text = "Načti"
        Me.butNacti.UseVisualStyleBackColor = true
        Me.butNacti.UseWaitCursor = true
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Panel1.Location = New System.Drawing.Point(21, 37)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(458, 276)
        Me.Panel1.TabIndex = 34
        Me.Panel1.UseWaitCursor = true
        '
        'frmMDIkoefNavr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(498, 384)
        Me.Controls.Add(Me.butNacti)
        Me.Controls.Add(Me.butUloz)
        Me.Controls.Add(Me.labNadpis)
        Me.Controls.Add(Me.labJineProc)
        Me.Controls.Add(Me.butInfo)
        Me.Controls.Add(Me.labVysledek)
        Me.Controls.Add(Me.butVypocti)
        Me.Controls.Add(Me.Panel_8)
        Me.Controls.Add(Me.Panel_7)
        Me.Controls.Add(Me.Panel_6)
        Me.Controls.Add(Me.Panel_5)
        Me.Controls.Add(Me.Panel_4)
        Me.Controls.Add(Me.Panel_3)
        Me.Controls.Add(Me.Panel_2)
        Me.Controls.Add(Me.Panel_1)
        Me.Controls.Add(Me.Panel_0)
        Me.Controls.Add(Me.Panel1)
        Me.KeyPreview = true
        Me.MinimumSize = New System.Drawing.Size(514, 420)
        Me.Name = "frmMDIkoefNavr"
        Me.Text = "Výpočet koeficientu návratnosti"
        Me.UseWaitCursor = true
        Me.Panel_0.ResumeLayout(false)
        Me.Panel_0.PerformLayout
        CType(Me.numUpDo0,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel_1.ResumeLayout(false)
        Me.Panel_1.PerformLayout
        CType(Me.numUpDo1,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel_2.ResumeLayout(false)
        Me.Panel_2.PerformLayout
        CType(Me.numUpDo2,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel_3.ResumeLayout(false)
        Me.Panel_3.PerformLayout
        CType(Me.numUpDo3,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel8.ResumeLayout(false)
        Me.Panel8.PerformLayout
        Me.Panel_4.ResumeLayout(false)
        Me.Panel_4.PerformLayout
        CType(Me.numUpDo4,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel_5.ResumeLayout(false)
        Me.Panel_5.PerformLayout
        CType(Me.numUpDo5,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel_6.ResumeLayout(false)
        Me.Panel_6.PerformLayout
        CType(Me.numUpDo6,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel_7.ResumeLayout(false)
        Me.Panel_7.PerformLayout
        CType(Me.numUpDo7,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel_8.ResumeLayout(false)
        Me.Panel_8.PerformLayout
        CType(Me.numUpDo8,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel_0 As System.Windows.Forms.Panel
    Friend WithEvents Panel_0L As System.Windows.Forms.Panel
    Friend WithEvents cmbPoplKomi_0 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBookExch_0 As System.Windows.Forms.ComboBox
    Friend WithEvents txtKurz_0 As System.Windows.Forms.TextBox
    Friend WithEvents Panel_0P As System.Windows.Forms.Panel
    Friend WithEvents labKurz_0 As System.Windows.Forms.Label
    Friend WithEvents Panel_1 As System.Windows.Forms.Panel
    Friend WithEvents labKurz_1 As System.Windows.Forms.Label
    Friend WithEvents Panel_1P As System.Windows.Forms.Panel
    Friend WithEvents Panel_1L As System.Windows.Forms.Panel
    Friend WithEvents cmbPoplKomi_1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBookExch_1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtKurz_1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel_2 As System.Windows.Forms.Panel
    Friend WithEvents labKurz_2 As System.Windows.Forms.Label
    Friend WithEvents Panel_2P As System.Windows.Forms.Panel
    Friend WithEvents Panel_2L As System.Windows.Forms.Panel
    Friend WithEvents cmbPoplKomi_2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBookExch_2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtKurz_2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel_3 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents labKurz_3 As System.Windows.Forms.Label
    Friend WithEvents Panel_3P As System.Windows.Forms.Panel
    Friend WithEvents Panel_3L As System.Windows.Forms.Panel
    Friend WithEvents cmbPoplKomi_3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBookExch_3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtKurz_3 As System.Windows.Forms.TextBox
    Friend WithEvents Panel_4 As System.Windows.Forms.Panel
    Friend WithEvents labKurz_4 As System.Windows.Forms.Label
    Friend WithEvents Panel_4P As System.Windows.Forms.Panel
    Friend WithEvents Panel_4L As System.Windows.Forms.Panel
    Friend WithEvents cmbPoplKomi_4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBookExch_4 As System.Windows.Forms.ComboBox
    Friend WithEvents txtKurz_4 As System.Windows.Forms.TextBox
    Friend WithEvents Panel_5 As System.Windows.Forms.Panel
    Friend WithEvents labKurz_5 As System.Windows.Forms.Label
    Friend WithEvents Panel_5P As System.Windows.Forms.Panel
    Friend WithEvents Panel_5L As System.Windows.Forms.Panel
    Friend WithEvents cmbPoplKomi_5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBookExch_5 As System.Windows.Forms.ComboBox
    Friend WithEvents txtKurz_5 As System.Windows.Forms.TextBox
    Friend WithEvents Panel_6 As System.Windows.Forms.Panel
    Friend WithEvents labKurz_6 As System.Windows.Forms.Label
    Friend WithEvents Panel_6P As System.Windows.Forms.Panel
    Friend WithEvents Panel_6L As System.Windows.Forms.Panel
    Friend WithEvents cmbPoplKomi_6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBookExch_6 As System.Windows.Forms.ComboBox
    Friend WithEvents txtKurz_6 As System.Windows.Forms.TextBox
    Friend WithEvents Panel_7 As System.Windows.Forms.Panel
    Friend WithEvents labKurz_7 As System.Windows.Forms.Label
    Friend WithEvents Panel_7P As System.Windows.Forms.Panel
    Friend WithEvents Panel_7L As System.Windows.Forms.Panel
    Friend WithEvents cmbPoplKomi_7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBookExch_7 As System.Windows.Forms.ComboBox
    Friend WithEvents txtKurz_7 As System.Windows.Forms.TextBox
    Friend WithEvents Panel_8 As System.Windows.Forms.Panel
    Friend WithEvents labKurz_8 As System.Windows.Forms.Label
    Friend WithEvents Panel_8P As System.Windows.Forms.Panel
    Friend WithEvents Panel_8L As System.Windows.Forms.Panel
    Friend WithEvents cmbPoplKomi_8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBookExch_8 As System.Windows.Forms.ComboBox
    Friend WithEvents txtKurz_8 As System.Windows.Forms.TextBox
    Friend WithEvents Panel_0Z As System.Windows.Forms.Panel
    Friend WithEvents Panel_1Z As System.Windows.Forms.Panel
    Friend WithEvents Panel_2Z As System.Windows.Forms.Panel
    Friend WithEvents Panel_3Z As System.Windows.Forms.Panel
    Friend WithEvents Panel_4Z As System.Windows.Forms.Panel
    Friend WithEvents Panel_5Z As System.Windows.Forms.Panel
    Friend WithEvents Panel_6Z As System.Windows.Forms.Panel
    Friend WithEvents Panel_7Z As System.Windows.Forms.Panel
    Friend WithEvents Panel_8Z As System.Windows.Forms.Panel
    Friend WithEvents butVypocti As System.Windows.Forms.Button
    Friend WithEvents labVysledek As System.Windows.Forms.Label
    Friend WithEvents butInfo As System.Windows.Forms.Button
    Friend WithEvents labJineProc As System.Windows.Forms.Label
    Friend WithEvents labNadpis As System.Windows.Forms.Label
    Friend WithEvents butUloz As System.Windows.Forms.Button
    Friend WithEvents butNacti As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents numUpDo0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUpDo1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUpDo2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUpDo3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUpDo4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUpDo5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUpDo6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUpDo7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUpDo8 As System.Windows.Forms.NumericUpDown
End Class
