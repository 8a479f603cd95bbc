<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAktuSoftware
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
        Me.labNumPopis0 = New System.Windows.Forms.Label
        Me.labPC0 = New System.Windows.Forms.Label
        Me.txtPC0 = New System.Windows.Forms.TextBox
        Me.txtInt0 = New System.Windows.Forms.TextBox
        Me.labInt0 = New System.Windows.Forms.Label
        Me.butAktualizovat0 = New System.Windows.Forms.Button
        Me.butAktualizovat1 = New System.Windows.Forms.Button
        Me.txtInt1 = New System.Windows.Forms.TextBox
        Me.labInt1 = New System.Windows.Forms.Label
        Me.txtPC1 = New System.Windows.Forms.TextBox
        Me.labPC1 = New System.Windows.Forms.Label
        Me.labNumPopis1 = New System.Windows.Forms.Label
        Me.butAktualizovat2 = New System.Windows.Forms.Button
        Me.txtInt2 = New System.Windows.Forms.TextBox
        Me.labInt2 = New System.Windows.Forms.Label
        Me.txtPC2 = New System.Windows.Forms.TextBox
        Me.labPC2 = New System.Windows.Forms.Label
        Me.labNumPopis2 = New System.Windows.Forms.Label
        Me.butAktualizovat3 = New System.Windows.Forms.Button
        Me.txtInt3 = New System.Windows.Forms.TextBox
        Me.labInt3 = New System.Windows.Forms.Label
        Me.txtPC3 = New System.Windows.Forms.TextBox
        Me.labPC3 = New System.Windows.Forms.Label
        Me.labNumPopis3 = New System.Windows.Forms.Label
        Me.butAktualizovat4 = New System.Windows.Forms.Button
        Me.txtInt4 = New System.Windows.Forms.TextBox
        Me.labInt4 = New System.Windows.Forms.Label
        Me.txtPC4 = New System.Windows.Forms.TextBox
        Me.labPC4 = New System.Windows.Forms.Label
        Me.labNumPopis4 = New System.Windows.Forms.Label
        Me.butAktualizovat5 = New System.Windows.Forms.Button
        Me.txtInt5 = New System.Windows.Forms.TextBox
        Me.labInt5 = New System.Windows.Forms.Label
        Me.txtPC5 = New System.Windows.Forms.TextBox
        Me.labPC5 = New System.Windows.Forms.Label
        Me.labNumPopis5 = New System.Windows.Forms.Label
        Me.butAktualizovat6 = New System.Windows.Forms.Button
        Me.txtInt6 = New System.Windows.Forms.TextBox
        Me.labInt6 = New System.Windows.Forms.Label
        Me.txtPC6 = New System.Windows.Forms.TextBox
        Me.labPC6 = New System.Windows.Forms.Label
        Me.labNumPopis6 = New System.Windows.Forms.Label
        Me.butAktualizovat7 = New System.Windows.Forms.Button
        Me.txtInt7 = New System.Windows.Forms.TextBox
        Me.labInt7 = New System.Windows.Forms.Label
        Me.txtPC7 = New System.Windows.Forms.TextBox
        Me.labPC7 = New System.Windows.Forms.Label
        Me.labNumPopis7 = New System.Windows.Forms.Label
        Me.panAktu0 = New System.Windows.Forms.Panel
        Me.panAktu1 = New System.Windows.Forms.Panel
        Me.panAktu2 = New System.Windows.Forms.Panel
        Me.panAktu3 = New System.Windows.Forms.Panel
        Me.panAktu4 = New System.Windows.Forms.Panel
        Me.panAktu5 = New System.Windows.Forms.Panel
        Me.panAktu6 = New System.Windows.Forms.Panel
        Me.panAktu7 = New System.Windows.Forms.Panel
        Me.labProbiha = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'labNumPopis0
        '
        Me.labNumPopis0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labNumPopis0.Location = New System.Drawing.Point(11, 16)
        Me.labNumPopis0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labNumPopis0.Name = "labNumPopis0"
        Me.labNumPopis0.Size = New System.Drawing.Size(519, 28)
        Me.labNumPopis0.TabIndex = 0
        Me.labNumPopis0.Text = "1) Program ZalteVik.EXE  ( ZalteVik_new.ZIP )"
        Me.labNumPopis0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labPC0
        '
        Me.labPC0.AutoSize = True
        Me.labPC0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPC0.Location = New System.Drawing.Point(43, 50)
        Me.labPC0.Name = "labPC0"
        Me.labPC0.Size = New System.Drawing.Size(34, 17)
        Me.labPC0.TabIndex = 1
        Me.labPC0.Text = "PC :"
        Me.labPC0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPC0
        '
        Me.txtPC0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPC0.Location = New System.Drawing.Point(78, 46)
        Me.txtPC0.Name = "txtPC0"
        Me.txtPC0.ReadOnly = True
        Me.txtPC0.Size = New System.Drawing.Size(172, 23)
        Me.txtPC0.TabIndex = 2
        '
        'txtInt0
        '
        Me.txtInt0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtInt0.Location = New System.Drawing.Point(344, 46)
        Me.txtInt0.Name = "txtInt0"
        Me.txtInt0.ReadOnly = True
        Me.txtInt0.Size = New System.Drawing.Size(172, 23)
        Me.txtInt0.TabIndex = 4
        '
        'labInt0
        '
        Me.labInt0.AutoSize = True
        Me.labInt0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labInt0.Location = New System.Drawing.Point(278, 50)
        Me.labInt0.Name = "labInt0"
        Me.labInt0.Size = New System.Drawing.Size(64, 17)
        Me.labInt0.TabIndex = 3
        Me.labInt0.Text = "Internet :"
        Me.labInt0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'butAktualizovat0
        '
        Me.butAktualizovat0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butAktualizovat0.Location = New System.Drawing.Point(552, 46)
        Me.butAktualizovat0.Name = "butAktualizovat0"
        Me.butAktualizovat0.Size = New System.Drawing.Size(119, 27)
        Me.butAktualizovat0.TabIndex = 5
        Me.butAktualizovat0.Text = "Aktualizovat"
        Me.butAktualizovat0.UseVisualStyleBackColor = True
        '
        'butAktualizovat1
        '
        Me.butAktualizovat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butAktualizovat1.Location = New System.Drawing.Point(552, 112)
        Me.butAktualizovat1.Name = "butAktualizovat1"
        Me.butAktualizovat1.Size = New System.Drawing.Size(119, 27)
        Me.butAktualizovat1.TabIndex = 11
        Me.butAktualizovat1.Text = "Aktualisieren"
        Me.butAktualizovat1.UseVisualStyleBackColor = True
        '
        'txtInt1
        '
        Me.txtInt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtInt1.Location = New System.Drawing.Point(344, 112)
        Me.txtInt1.Name = "txtInt1"
        Me.txtInt1.ReadOnly = True
        Me.txtInt1.Size = New System.Drawing.Size(172, 23)
        Me.txtInt1.TabIndex = 10
        '
        'labInt1
        '
        Me.labInt1.AutoSize = True
        Me.labInt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labInt1.Location = New System.Drawing.Point(278, 116)
        Me.labInt1.Name = "labInt1"
        Me.labInt1.Size = New System.Drawing.Size(64, 17)
        Me.labInt1.TabIndex = 9
        Me.labInt1.Text = "Internet :"
        Me.labInt1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPC1
        '
        Me.txtPC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPC1.Location = New System.Drawing.Point(78, 112)
        Me.txtPC1.Name = "txtPC1"
        Me.txtPC1.ReadOnly = True
        Me.txtPC1.Size = New System.Drawing.Size(172, 23)
        Me.txtPC1.TabIndex = 8
        '
        'labPC1
        '
        Me.labPC1.AutoSize = True
        Me.labPC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPC1.Location = New System.Drawing.Point(43, 116)
        Me.labPC1.Name = "labPC1"
        Me.labPC1.Size = New System.Drawing.Size(34, 17)
        Me.labPC1.TabIndex = 7
        Me.labPC1.Text = "PC :"
        Me.labPC1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labNumPopis1
        '
        Me.labNumPopis1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labNumPopis1.Location = New System.Drawing.Point(11, 82)
        Me.labNumPopis1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labNumPopis1.Name = "labNumPopis1"
        Me.labNumPopis1.Size = New System.Drawing.Size(519, 28)
        Me.labNumPopis1.TabIndex = 6
        Me.labNumPopis1.Text = "2) Databáze ZalteVik.MDB  ( ZalteVik_new.BIN )"
        Me.labNumPopis1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'butAktualizovat2
        '
        Me.butAktualizovat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butAktualizovat2.Location = New System.Drawing.Point(552, 212)
        Me.butAktualizovat2.Name = "butAktualizovat2"
        Me.butAktualizovat2.Size = New System.Drawing.Size(119, 27)
        Me.butAktualizovat2.TabIndex = 17
        Me.butAktualizovat2.Text = "Aktualizovat"
        Me.butAktualizovat2.UseVisualStyleBackColor = True
        '
        'txtInt2
        '
        Me.txtInt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtInt2.Location = New System.Drawing.Point(344, 212)
        Me.txtInt2.Name = "txtInt2"
        Me.txtInt2.ReadOnly = True
        Me.txtInt2.Size = New System.Drawing.Size(172, 23)
        Me.txtInt2.TabIndex = 16
        '
        'labInt2
        '
        Me.labInt2.AutoSize = True
        Me.labInt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labInt2.Location = New System.Drawing.Point(278, 216)
        Me.labInt2.Name = "labInt2"
        Me.labInt2.Size = New System.Drawing.Size(64, 17)
        Me.labInt2.TabIndex = 15
        Me.labInt2.Text = "Internet :"
        Me.labInt2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPC2
        '
        Me.txtPC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPC2.Location = New System.Drawing.Point(78, 212)
        Me.txtPC2.Name = "txtPC2"
        Me.txtPC2.ReadOnly = True
        Me.txtPC2.Size = New System.Drawing.Size(172, 23)
        Me.txtPC2.TabIndex = 14
        '
        'labPC2
        '
        Me.labPC2.AutoSize = True
        Me.labPC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPC2.Location = New System.Drawing.Point(43, 216)
        Me.labPC2.Name = "labPC2"
        Me.labPC2.Size = New System.Drawing.Size(34, 17)
        Me.labPC2.TabIndex = 13
        Me.labPC2.Text = "PC :"
        Me.labPC2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labNumPopis2
        '
        Me.labNumPopis2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labNumPopis2.Location = New System.Drawing.Point(11, 182)
        Me.labNumPopis2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labNumPopis2.Name = "labNumPopis2"
        Me.labNumPopis2.Size = New System.Drawing.Size(519, 28)
        Me.labNumPopis2.TabIndex = 12
        Me.labNumPopis2.Text = "3) Seznam států ( Names_States.bin )"
        Me.labNumPopis2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'butAktualizovat3
        '
        Me.butAktualizovat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butAktualizovat3.Location = New System.Drawing.Point(552, 270)
        Me.butAktualizovat3.Name = "butAktualizovat3"
        Me.butAktualizovat3.Size = New System.Drawing.Size(119, 27)
        Me.butAktualizovat3.TabIndex = 23
        Me.butAktualizovat3.Text = "Aktualizovat"
        Me.butAktualizovat3.UseVisualStyleBackColor = True
        '
        'txtInt3
        '
        Me.txtInt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtInt3.Location = New System.Drawing.Point(344, 270)
        Me.txtInt3.Name = "txtInt3"
        Me.txtInt3.ReadOnly = True
        Me.txtInt3.Size = New System.Drawing.Size(172, 23)
        Me.txtInt3.TabIndex = 22
        '
        'labInt3
        '
        Me.labInt3.AutoSize = True
        Me.labInt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labInt3.Location = New System.Drawing.Point(278, 274)
        Me.labInt3.Name = "labInt3"
        Me.labInt3.Size = New System.Drawing.Size(64, 17)
        Me.labInt3.TabIndex = 21
        Me.labInt3.Text = "Internet :"
        Me.labInt3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPC3
        '
        Me.txtPC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPC3.Location = New System.Drawing.Point(78, 270)
        Me.txtPC3.Name = "txtPC3"
        Me.txtPC3.ReadOnly = True
        Me.txtPC3.Size = New System.Drawing.Size(172, 23)
        Me.txtPC3.TabIndex = 20
        '
        'labPC3
        '
        Me.labPC3.AutoSize = True
        Me.labPC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPC3.Location = New System.Drawing.Point(43, 274)
        Me.labPC3.Name = "labPC3"
        Me.labPC3.Size = New System.Drawing.Size(34, 17)
        Me.labPC3.TabIndex = 19
        Me.labPC3.Text = "PC :"
        Me.labPC3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labNumPopis3
        '
        Me.labNumPopis3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labNumPopis3.Location = New System.Drawing.Point(11, 240)
        Me.labNumPopis3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labNumPopis3.Name = "labNumPopis3"
        Me.labNumPopis3.Size = New System.Drawing.Size(519, 28)
        Me.labNumPopis3.TabIndex = 18
        Me.labNumPopis3.Text = "4) Seznam soutěží Fotbal ( Names_LeaguesFOO.bin )"
        Me.labNumPopis3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'butAktualizovat4
        '
        Me.butAktualizovat4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butAktualizovat4.Location = New System.Drawing.Point(552, 329)
        Me.butAktualizovat4.Name = "butAktualizovat4"
        Me.butAktualizovat4.Size = New System.Drawing.Size(119, 27)
        Me.butAktualizovat4.TabIndex = 29
        Me.butAktualizovat4.Text = "Aktualizovat"
        Me.butAktualizovat4.UseVisualStyleBackColor = True
        '
        'txtInt4
        '
        Me.txtInt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtInt4.Location = New System.Drawing.Point(344, 329)
        Me.txtInt4.Name = "txtInt4"
        Me.txtInt4.ReadOnly = True
        Me.txtInt4.Size = New System.Drawing.Size(172, 23)
        Me.txtInt4.TabIndex = 28
        '
        'labInt4
        '
        Me.labInt4.AutoSize = True
        Me.labInt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labInt4.Location = New System.Drawing.Point(278, 333)
        Me.labInt4.Name = "labInt4"
        Me.labInt4.Size = New System.Drawing.Size(64, 17)
        Me.labInt4.TabIndex = 27
        Me.labInt4.Text = "Internet :"
        Me.labInt4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPC4
        '
        Me.txtPC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPC4.Location = New System.Drawing.Point(78, 329)
        Me.txtPC4.Name = "txtPC4"
        Me.txtPC4.ReadOnly = True
        Me.txtPC4.Size = New System.Drawing.Size(172, 23)
        Me.txtPC4.TabIndex = 26
        '
        'labPC4
        '
        Me.labPC4.AutoSize = True
        Me.labPC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPC4.Location = New System.Drawing.Point(43, 333)
        Me.labPC4.Name = "labPC4"
        Me.labPC4.Size = New System.Drawing.Size(34, 17)
        Me.labPC4.TabIndex = 25
        Me.labPC4.Text = "PC :"
        Me.labPC4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labNumPopis4
        '
        Me.labNumPopis4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labNumPopis4.Location = New System.Drawing.Point(11, 298)
        Me.labNumPopis4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labNumPopis4.Name = "labNumPopis4"
        Me.labNumPopis4.Size = New System.Drawing.Size(519, 28)
        Me.labNumPopis4.TabIndex = 24
        Me.labNumPopis4.Text = "5) Seznam soutěží Hokej ( Names_LeaguesHOC.bin )"
        Me.labNumPopis4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'butAktualizovat5
        '
        Me.butAktualizovat5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butAktualizovat5.Location = New System.Drawing.Point(552, 386)
        Me.butAktualizovat5.Name = "butAktualizovat5"
        Me.butAktualizovat5.Size = New System.Drawing.Size(119, 27)
        Me.butAktualizovat5.TabIndex = 35
        Me.butAktualizovat5.Text = "Aktualizovat"
        Me.butAktualizovat5.UseVisualStyleBackColor = True
        '
        'txtInt5
        '
        Me.txtInt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtInt5.Location = New System.Drawing.Point(344, 386)
        Me.txtInt5.Name = "txtInt5"
        Me.txtInt5.ReadOnly = True
        Me.txtInt5.Size = New System.Drawing.Size(172, 23)
        Me.txtInt5.TabIndex = 34
        '
        'labInt5
        '
        Me.labInt5.AutoSize = True
        Me.labInt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labInt5.Location = New System.Drawing.Point(278, 390)
        Me.labInt5.Name = "labInt5"
        Me.labInt5.Size = New System.Drawing.Size(64, 17)
        Me.labInt5.TabIndex = 33
        Me.labInt5.Text = "Internet :"
        Me.labInt5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPC5
        '
        Me.txtPC5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPC5.Location = New System.Drawing.Point(78, 386)
        Me.txtPC5.Name = "txtPC5"
        Me.txtPC5.ReadOnly = True
        Me.txtPC5.Size = New System.Drawing.Size(172, 23)
        Me.txtPC5.TabIndex = 32
        '
        'labPC5
        '
        Me.labPC5.AutoSize = True
        Me.labPC5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPC5.Location = New System.Drawing.Point(43, 390)
        Me.labPC5.Name = "labPC5"
        Me.labPC5.Size = New System.Drawing.Size(34, 17)
        Me.labPC5.TabIndex = 31
        Me.labPC5.Text = "PC :"
        Me.labPC5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labNumPopis5
        '
        Me.labNumPopis5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labNumPopis5.Location = New System.Drawing.Point(11, 356)
        Me.labNumPopis5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labNumPopis5.Name = "labNumPopis5"
        Me.labNumPopis5.Size = New System.Drawing.Size(519, 28)
        Me.labNumPopis5.TabIndex = 30
        Me.labNumPopis5.Text = "6) Seznam mužstev Fotbal ( Names_TeamsFOO.bin )"
        Me.labNumPopis5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'butAktualizovat6
        '
        Me.butAktualizovat6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butAktualizovat6.Location = New System.Drawing.Point(552, 445)
        Me.butAktualizovat6.Name = "butAktualizovat6"
        Me.butAktualizovat6.Size = New System.Drawing.Size(119, 27)
        Me.butAktualizovat6.TabIndex = 41
        Me.butAktualizovat6.Text = "Aktualizovat"
        Me.butAktualizovat6.UseVisualStyleBackColor = True
        '
        'txtInt6
        '
        Me.txtInt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtInt6.Location = New System.Drawing.Point(344, 445)
        Me.txtInt6.Name = "txtInt6"
        Me.txtInt6.ReadOnly = True
        Me.txtInt6.Size = New System.Drawing.Size(172, 23)
        Me.txtInt6.TabIndex = 40
        '
        'labInt6
        '
        Me.labInt6.AutoSize = True
        Me.labInt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labInt6.Location = New System.Drawing.Point(278, 449)
        Me.labInt6.Name = "labInt6"
        Me.labInt6.Size = New System.Drawing.Size(64, 17)
        Me.labInt6.TabIndex = 39
        Me.labInt6.Text = "Internet :"
        Me.labInt6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPC6
        '
        Me.txtPC6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPC6.Location = New System.Drawing.Point(78, 445)
        Me.txtPC6.Name = "txtPC6"
        Me.txtPC6.ReadOnly = True
        Me.txtPC6.Size = New System.Drawing.Size(172, 23)
        Me.txtPC6.TabIndex = 38
        '
        'labPC6
        '
        Me.labPC6.AutoSize = True
        Me.labPC6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPC6.Location = New System.Drawing.Point(43, 449)
        Me.labPC6.Name = "labPC6"
        Me.labPC6.Size = New System.Drawing.Size(34, 17)
        Me.labPC6.TabIndex = 37
        Me.labPC6.Text = "PC :"
        Me.labPC6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labNumPopis6
        '
        Me.labNumPopis6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labNumPopis6.Location = New System.Drawing.Point(11, 414)
        Me.labNumPopis6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labNumPopis6.Name = "labNumPopis6"
        Me.labNumPopis6.Size = New System.Drawing.Size(519, 28)
        Me.labNumPopis6.TabIndex = 36
        Me.labNumPopis6.Text = "7) Seznam mužstev Hokej ( Names_TeamsHOC.bin )"
        Me.labNumPopis6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'butAktualizovat7
        '
        Me.butAktualizovat7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butAktualizovat7.Location = New System.Drawing.Point(552, 504)
        Me.butAktualizovat7.Name = "butAktualizovat7"
        Me.butAktualizovat7.Size = New System.Drawing.Size(119, 27)
        Me.butAktualizovat7.TabIndex = 47
        Me.butAktualizovat7.Text = "Aktualizovat"
        Me.butAktualizovat7.UseVisualStyleBackColor = True
        '
        'txtInt7
        '
        Me.txtInt7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtInt7.Location = New System.Drawing.Point(344, 504)
        Me.txtInt7.Name = "txtInt7"
        Me.txtInt7.ReadOnly = True
        Me.txtInt7.Size = New System.Drawing.Size(172, 23)
        Me.txtInt7.TabIndex = 46
        '
        'labInt7
        '
        Me.labInt7.AutoSize = True
        Me.labInt7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labInt7.Location = New System.Drawing.Point(278, 508)
        Me.labInt7.Name = "labInt7"
        Me.labInt7.Size = New System.Drawing.Size(64, 17)
        Me.labInt7.TabIndex = 45
        Me.labInt7.Text = "Internet :"
        Me.labInt7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPC7
        '
        Me.txtPC7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPC7.Location = New System.Drawing.Point(78, 504)
        Me.txtPC7.Name = "txtPC7"
        Me.txtPC7.ReadOnly = True
        Me.txtPC7.Size = New System.Drawing.Size(172, 23)
        Me.txtPC7.TabIndex = 44
        '
        'labPC7
        '
        Me.labPC7.AutoSize = True
        Me.labPC7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPC7.Location = New System.Drawing.Point(43, 508)
        Me.labPC7.Name = "labPC7"
        Me.labPC7.Size = New System.Drawing.Size(34, 17)
        Me.labPC7.TabIndex = 43
        Me.labPC7.Text = "PC :"
        Me.labPC7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labNumPopis7
        '
        Me.labNumPopis7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labNumPopis7.Location = New System.Drawing.Point(11, 472)
        Me.labNumPopis7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labNumPopis7.Name = "labNumPopis7"
        Me.labNumPopis7.Size = New System.Drawing.Size(519, 28)
        Me.labNumPopis7.TabIndex = 42
        Me.labNumPopis7.Text = "8) Seznam sázkových kanceláří, sázkařských burz ( Names_BookExch.txt )"
        Me.labNumPopis7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panAktu0
        '
        Me.panAktu0.BackColor = System.Drawing.Color.Red
        Me.panAktu0.Location = New System.Drawing.Point(532, 53)
        Me.panAktu0.Name = "panAktu0"
        Me.panAktu0.Size = New System.Drawing.Size(15, 15)
        Me.panAktu0.TabIndex = 48
        '
        'panAktu1
        '
        Me.panAktu1.BackColor = System.Drawing.Color.Red
        Me.panAktu1.Location = New System.Drawing.Point(532, 119)
        Me.panAktu1.Name = "panAktu1"
        Me.panAktu1.Size = New System.Drawing.Size(15, 15)
        Me.panAktu1.TabIndex = 49
        '
        'panAktu2
        '
        Me.panAktu2.BackColor = System.Drawing.Color.Red
        Me.panAktu2.Location = New System.Drawing.Point(532, 218)
        Me.panAktu2.Name = "panAktu2"
        Me.panAktu2.Size = New System.Drawing.Size(15, 15)
        Me.panAktu2.TabIndex = 50
        '
        'panAktu3
        '
        Me.panAktu3.BackColor = System.Drawing.Color.Red
        Me.panAktu3.Location = New System.Drawing.Point(532, 276)
        Me.panAktu3.Name = "panAktu3"
        Me.panAktu3.Size = New System.Drawing.Size(15, 15)
        Me.panAktu3.TabIndex = 51
        '
        'panAktu4
        '
        Me.panAktu4.BackColor = System.Drawing.Color.Red
        Me.panAktu4.Location = New System.Drawing.Point(532, 336)
        Me.panAktu4.Name = "panAktu4"
        Me.panAktu4.Size = New System.Drawing.Size(15, 15)
        Me.panAktu4.TabIndex = 52
        '
        'panAktu5
        '
        Me.panAktu5.BackColor = System.Drawing.Color.Red
        Me.panAktu5.Location = New System.Drawing.Point(532, 392)
        Me.panAktu5.Name = "panAktu5"
        Me.panAktu5.Size = New System.Drawing.Size(15, 15)
        Me.panAktu5.TabIndex = 53
        '
        'panAktu6
        '
        Me.panAktu6.BackColor = System.Drawing.Color.Red
        Me.panAktu6.Location = New System.Drawing.Point(532, 451)
        Me.panAktu6.Name = "panAktu6"
        Me.panAktu6.Size = New System.Drawing.Size(15, 15)
        Me.panAktu6.TabIndex = 54
        '
        'panAktu7
        '
        Me.panAktu7.BackColor = System.Drawing.Color.Red
        Me.panAktu7.Location = New System.Drawing.Point(532, 511)
        Me.panAktu7.Name = "panAktu7"
        Me.panAktu7.Size = New System.Drawing.Size(15, 15)
        Me.panAktu7.TabIndex = 55
        '
        'labProbiha
        '
        Me.labProbiha.Location = New System.Drawing.Point(61, 545)
        Me.labProbiha.Name = "labProbiha"
        Me.labProbiha.Size = New System.Drawing.Size(551, 26)
        Me.labProbiha.TabIndex = 56
        Me.labProbiha.Text = "..."
        Me.labProbiha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmAktuSoftware
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(682, 581)
        Me.Controls.Add(Me.labProbiha)
        Me.Controls.Add(Me.panAktu7)
        Me.Controls.Add(Me.panAktu6)
        Me.Controls.Add(Me.panAktu5)
        Me.Controls.Add(Me.panAktu4)
        Me.Controls.Add(Me.panAktu3)
        Me.Controls.Add(Me.panAktu2)
        Me.Controls.Add(Me.panAktu1)
        Me.Controls.Add(Me.panAktu0)
        Me.Controls.Add(Me.txtInt7)
        Me.Controls.Add(Me.txtInt6)
        Me.Controls.Add(Me.txtInt5)
        Me.Controls.Add(Me.txtInt4)
        Me.Controls.Add(Me.txtInt3)
        Me.Controls.Add(Me.txtInt2)
        Me.Controls.Add(Me.txtInt1)
        Me.Controls.Add(Me.txtInt0)
        Me.Controls.Add(Me.butAktualizovat7)
        Me.Controls.Add(Me.txtPC7)
        Me.Controls.Add(Me.labNumPopis7)
        Me.Controls.Add(Me.butAktualizovat6)
        Me.Controls.Add(Me.txtPC6)
        Me.Controls.Add(Me.labNumPopis6)
        Me.Controls.Add(Me.butAktualizovat5)
        Me.Controls.Add(Me.txtPC5)
        Me.Controls.Add(Me.labNumPopis5)
        Me.Controls.Add(Me.butAktualizovat4)
        Me.Controls.Add(Me.txtPC4)
        Me.Controls.Add(Me.labNumPopis4)
        Me.Controls.Add(Me.butAktualizovat3)
        Me.Controls.Add(Me.txtPC3)
        Me.Controls.Add(Me.labNumPopis3)
        Me.Controls.Add(Me.butAktualizovat2)
        Me.Controls.Add(Me.txtPC2)
        Me.Controls.Add(Me.labNumPopis2)
        Me.Controls.Add(Me.butAktualizovat1)
        Me.Controls.Add(Me.txtPC1)
        Me.Controls.Add(Me.labNumPopis1)
        Me.Controls.Add(Me.butAktualizovat0)
        Me.Controls.Add(Me.txtPC0)
        Me.Controls.Add(Me.labNumPopis0)
        Me.Controls.Add(Me.labPC7)
        Me.Controls.Add(Me.labPC6)
        Me.Controls.Add(Me.labPC5)
        Me.Controls.Add(Me.labPC4)
        Me.Controls.Add(Me.labPC3)
        Me.Controls.Add(Me.labPC2)
        Me.Controls.Add(Me.labPC1)
        Me.Controls.Add(Me.labPC0)
        Me.Controls.Add(Me.labInt7)
        Me.Controls.Add(Me.labInt6)
        Me.Controls.Add(Me.labInt5)
        Me.Controls.Add(Me.labInt4)
        Me.Controls.Add(Me.labInt3)
        Me.Controls.Add(Me.labInt2)
        Me.Controls.Add(Me.labInt1)
        Me.Controls.Add(Me.labInt0)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmAktuSoftware"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Aktualizace Software"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents labNumPopis0 As System.Windows.Forms.Label
    Friend WithEvents labPC0 As System.Windows.Forms.Label
    Friend WithEvents txtPC0 As System.Windows.Forms.TextBox
    Friend WithEvents txtInt0 As System.Windows.Forms.TextBox
    Friend WithEvents labInt0 As System.Windows.Forms.Label
    Friend WithEvents butAktualizovat0 As System.Windows.Forms.Button
    Friend WithEvents butAktualizovat1 As System.Windows.Forms.Button
    Friend WithEvents txtInt1 As System.Windows.Forms.TextBox
    Friend WithEvents labInt1 As System.Windows.Forms.Label
    Friend WithEvents txtPC1 As System.Windows.Forms.TextBox
    Friend WithEvents labPC1 As System.Windows.Forms.Label
    Friend WithEvents labNumPopis1 As System.Windows.Forms.Label
    Friend WithEvents butAktualizovat2 As System.Windows.Forms.Button
    Friend WithEvents txtInt2 As System.Windows.Forms.TextBox
    Friend WithEvents labInt2 As System.Windows.Forms.Label
    Friend WithEvents txtPC2 As System.Windows.Forms.TextBox
    Friend WithEvents labPC2 As System.Windows.Forms.Label
    Friend WithEvents labNumPopis2 As System.Windows.Forms.Label
    Friend WithEvents butAktualizovat3 As System.Windows.Forms.Button
    Friend WithEvents txtInt3 As System.Windows.Forms.TextBox
    Friend WithEvents labInt3 As System.Windows.Forms.Label
    Friend WithEvents txtPC3 As System.Windows.Forms.TextBox
    Friend WithEvents labPC3 As System.Windows.Forms.Label
    Friend WithEvents labNumPopis3 As System.Windows.Forms.Label
    Friend WithEvents butAktualizovat4 As System.Windows.Forms.Button
    Friend WithEvents txtInt4 As System.Windows.Forms.TextBox
    Friend WithEvents labInt4 As System.Windows.Forms.Label
    Friend WithEvents txtPC4 As System.Windows.Forms.TextBox
    Friend WithEvents labPC4 As System.Windows.Forms.Label
    Friend WithEvents labNumPopis4 As System.Windows.Forms.Label
    Friend WithEvents butAktualizovat5 As System.Windows.Forms.Button
    Friend WithEvents txtInt5 As System.Windows.Forms.TextBox
    Friend WithEvents labInt5 As System.Windows.Forms.Label
    Friend WithEvents txtPC5 As System.Windows.Forms.TextBox
    Friend WithEvents labPC5 As System.Windows.Forms.Label
    Friend WithEvents labNumPopis5 As System.Windows.Forms.Label
    Friend WithEvents butAktualizovat6 As System.Windows.Forms.Button
    Friend WithEvents txtInt6 As System.Windows.Forms.TextBox
    Friend WithEvents labInt6 As System.Windows.Forms.Label
    Friend WithEvents txtPC6 As System.Windows.Forms.TextBox
    Friend WithEvents labPC6 As System.Windows.Forms.Label
    Friend WithEvents labNumPopis6 As System.Windows.Forms.Label
    Friend WithEvents butAktualizovat7 As System.Windows.Forms.Button
    Friend WithEvents txtInt7 As System.Windows.Forms.TextBox
    Friend WithEvents labInt7 As System.Windows.Forms.Label
    Friend WithEvents txtPC7 As System.Windows.Forms.TextBox
    Friend WithEvents labPC7 As System.Windows.Forms.Label
    Friend WithEvents labNumPopis7 As System.Windows.Forms.Label
    Friend WithEvents panAktu0 As System.Windows.Forms.Panel
    Friend WithEvents panAktu1 As System.Windows.Forms.Panel
    Friend WithEvents panAktu2 As System.Windows.Forms.Panel
    Friend WithEvents panAktu3 As System.Windows.Forms.Panel
    Friend WithEvents panAktu4 As System.Windows.Forms.Panel
    Friend WithEvents panAktu5 As System.Windows.Forms.Panel
    Friend WithEvents panAktu6 As System.Windows.Forms.Panel
    Friend WithEvents panAktu7 As System.Windows.Forms.Panel
    Friend WithEvents labProbiha As System.Windows.Forms.Label
End Class
