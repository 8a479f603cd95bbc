<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZalteVikImpo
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
        Me.GroupBoxKONTROLA = New System.Windows.Forms.GroupBox()
        Me.labPopChyb9 = New System.Windows.Forms.Label()
        Me.labPocChyb9 = New System.Windows.Forms.Label()
        Me.labPopChyb8 = New System.Windows.Forms.Label()
        Me.labPocChyb8 = New System.Windows.Forms.Label()
        Me.labPopChyb7 = New System.Windows.Forms.Label()
        Me.labPocChyb7 = New System.Windows.Forms.Label()
        Me.labPopChyb6 = New System.Windows.Forms.Label()
        Me.labPocChyb6 = New System.Windows.Forms.Label()
        Me.labPopChyb5 = New System.Windows.Forms.Label()
        Me.labPocChyb5 = New System.Windows.Forms.Label()
        Me.labPopChyb4 = New System.Windows.Forms.Label()
        Me.labPocChyb4 = New System.Windows.Forms.Label()
        Me.labPopChyb3 = New System.Windows.Forms.Label()
        Me.labPocChyb3 = New System.Windows.Forms.Label()
        Me.labPopChyb2 = New System.Windows.Forms.Label()
        Me.labPocChyb2 = New System.Windows.Forms.Label()
        Me.labPopChyb1 = New System.Windows.Forms.Label()
        Me.labPocChyb1 = New System.Windows.Forms.Label()
        Me.labPopChyb0 = New System.Windows.Forms.Label()
        Me.labPocChyb0 = New System.Windows.Forms.Label()
        Me.butTest = New System.Windows.Forms.Button()
        Me.butZobrEdit = New System.Windows.Forms.Button()
        Me.butBrowse = New System.Windows.Forms.Button()
        Me.butKontrola = New System.Windows.Forms.Button()
        Me.labVstupIMPkurzu = New System.Windows.Forms.Label()
        Me.txtVstupIMPkurzu = New System.Windows.Forms.TextBox()
        Me.PanelKONTROLA = New System.Windows.Forms.Panel()
        Me.GroupBoxIMPORT = New System.Windows.Forms.GroupBox()
        Me.butImport = New System.Windows.Forms.Button()
        Me.labVstupIM_kurzu = New System.Windows.Forms.Label()
        Me.txtVstupIM_kurzu = New System.Windows.Forms.TextBox()
        Me.PanelIMPORT = New System.Windows.Forms.Panel()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GroupBoxKONTROLA.SuspendLayout()
        Me.GroupBoxIMPORT.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxKONTROLA
        '
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPopChyb9)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPocChyb9)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPopChyb8)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPocChyb8)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPopChyb7)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPocChyb7)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPopChyb6)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPocChyb6)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPopChyb5)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPocChyb5)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPopChyb4)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPocChyb4)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPopChyb3)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPocChyb3)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPopChyb2)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPocChyb2)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPopChyb1)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPocChyb1)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPopChyb0)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labPocChyb0)
        Me.GroupBoxKONTROLA.Controls.Add(Me.butTest)
        Me.GroupBoxKONTROLA.Controls.Add(Me.butZobrEdit)
        Me.GroupBoxKONTROLA.Controls.Add(Me.butBrowse)
        Me.GroupBoxKONTROLA.Controls.Add(Me.butKontrola)
        Me.GroupBoxKONTROLA.Controls.Add(Me.labVstupIMPkurzu)
        Me.GroupBoxKONTROLA.Controls.Add(Me.txtVstupIMPkurzu)
        Me.GroupBoxKONTROLA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxKONTROLA.Location = New System.Drawing.Point(37, 32)
        Me.GroupBoxKONTROLA.Name = "GroupBoxKONTROLA"
        Me.GroupBoxKONTROLA.Size = New System.Drawing.Size(806, 260)
        Me.GroupBoxKONTROLA.TabIndex = 29
        Me.GroupBoxKONTROLA.TabStop = False
        Me.GroupBoxKONTROLA.Text = "  KONTROLA OBSAHU VSTUPNÍHO SOUBORU S KURZY :  "
        '
        'labPopChyb9
        '
        Me.labPopChyb9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPopChyb9.Location = New System.Drawing.Point(480, 228)
        Me.labPopChyb9.Name = "labPopChyb9"
        Me.labPopChyb9.Size = New System.Drawing.Size(320, 23)
        Me.labPopChyb9.TabIndex = 56
        Me.labPopChyb9.Text = "... Popis typu chyby 9"
        Me.labPopChyb9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labPocChyb9
        '
        Me.labPocChyb9.ForeColor = System.Drawing.Color.Red
        Me.labPocChyb9.Location = New System.Drawing.Point(427, 228)
        Me.labPocChyb9.Name = "labPocChyb9"
        Me.labPocChyb9.Size = New System.Drawing.Size(54, 23)
        Me.labPocChyb9.TabIndex = 55
        Me.labPocChyb9.Text = "NNN"
        Me.labPocChyb9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labPopChyb8
        '
        Me.labPopChyb8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPopChyb8.Location = New System.Drawing.Point(480, 205)
        Me.labPopChyb8.Name = "labPopChyb8"
        Me.labPopChyb8.Size = New System.Drawing.Size(320, 23)
        Me.labPopChyb8.TabIndex = 54
        Me.labPopChyb8.Text = "... Popis typu chyby 8"
        Me.labPopChyb8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labPocChyb8
        '
        Me.labPocChyb8.ForeColor = System.Drawing.Color.Red
        Me.labPocChyb8.Location = New System.Drawing.Point(427, 205)
        Me.labPocChyb8.Name = "labPocChyb8"
        Me.labPocChyb8.Size = New System.Drawing.Size(54, 23)
        Me.labPocChyb8.TabIndex = 53
        Me.labPocChyb8.Text = "NNN"
        Me.labPocChyb8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labPopChyb7
        '
        Me.labPopChyb7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPopChyb7.Location = New System.Drawing.Point(480, 182)
        Me.labPopChyb7.Name = "labPopChyb7"
        Me.labPopChyb7.Size = New System.Drawing.Size(320, 23)
        Me.labPopChyb7.TabIndex = 52
        Me.labPopChyb7.Text = "... Popis typu chyby 7"
        Me.labPopChyb7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labPocChyb7
        '
        Me.labPocChyb7.ForeColor = System.Drawing.Color.Red
        Me.labPocChyb7.Location = New System.Drawing.Point(427, 182)
        Me.labPocChyb7.Name = "labPocChyb7"
        Me.labPocChyb7.Size = New System.Drawing.Size(54, 23)
        Me.labPocChyb7.TabIndex = 51
        Me.labPocChyb7.Text = "NNN"
        Me.labPocChyb7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labPopChyb6
        '
        Me.labPopChyb6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPopChyb6.Location = New System.Drawing.Point(480, 159)
        Me.labPopChyb6.Name = "labPopChyb6"
        Me.labPopChyb6.Size = New System.Drawing.Size(320, 23)
        Me.labPopChyb6.TabIndex = 50
        Me.labPopChyb6.Text = "... Popis typu chyby 6"
        Me.labPopChyb6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labPocChyb6
        '
        Me.labPocChyb6.ForeColor = System.Drawing.Color.Red
        Me.labPocChyb6.Location = New System.Drawing.Point(427, 159)
        Me.labPocChyb6.Name = "labPocChyb6"
        Me.labPocChyb6.Size = New System.Drawing.Size(54, 23)
        Me.labPocChyb6.TabIndex = 49
        Me.labPocChyb6.Text = "NNN"
        Me.labPocChyb6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labPopChyb5
        '
        Me.labPopChyb5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPopChyb5.Location = New System.Drawing.Point(480, 136)
        Me.labPopChyb5.Name = "labPopChyb5"
        Me.labPopChyb5.Size = New System.Drawing.Size(320, 23)
        Me.labPopChyb5.TabIndex = 48
        Me.labPopChyb5.Text = "... Popis typu chyby 5"
        Me.labPopChyb5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labPocChyb5
        '
        Me.labPocChyb5.ForeColor = System.Drawing.Color.Red
        Me.labPocChyb5.Location = New System.Drawing.Point(427, 136)
        Me.labPocChyb5.Name = "labPocChyb5"
        Me.labPocChyb5.Size = New System.Drawing.Size(54, 23)
        Me.labPocChyb5.TabIndex = 47
        Me.labPocChyb5.Text = "NNN"
        Me.labPocChyb5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labPopChyb4
        '
        Me.labPopChyb4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPopChyb4.Location = New System.Drawing.Point(480, 113)
        Me.labPopChyb4.Name = "labPopChyb4"
        Me.labPopChyb4.Size = New System.Drawing.Size(320, 23)
        Me.labPopChyb4.TabIndex = 46
        Me.labPopChyb4.Text = "... Popis typu chyby 4"
        Me.labPopChyb4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labPocChyb4
        '
        Me.labPocChyb4.ForeColor = System.Drawing.Color.Red
        Me.labPocChyb4.Location = New System.Drawing.Point(427, 113)
        Me.labPocChyb4.Name = "labPocChyb4"
        Me.labPocChyb4.Size = New System.Drawing.Size(54, 23)
        Me.labPocChyb4.TabIndex = 45
        Me.labPocChyb4.Text = "NNN"
        Me.labPocChyb4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labPopChyb3
        '
        Me.labPopChyb3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPopChyb3.Location = New System.Drawing.Point(480, 90)
        Me.labPopChyb3.Name = "labPopChyb3"
        Me.labPopChyb3.Size = New System.Drawing.Size(320, 23)
        Me.labPopChyb3.TabIndex = 44
        Me.labPopChyb3.Text = "... Popis typu chyby 3"
        Me.labPopChyb3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labPocChyb3
        '
        Me.labPocChyb3.ForeColor = System.Drawing.Color.Red
        Me.labPocChyb3.Location = New System.Drawing.Point(427, 90)
        Me.labPocChyb3.Name = "labPocChyb3"
        Me.labPocChyb3.Size = New System.Drawing.Size(54, 23)
        Me.labPocChyb3.TabIndex = 43
        Me.labPocChyb3.Text = "NNN"
        Me.labPocChyb3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labPopChyb2
        '
        Me.labPopChyb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPopChyb2.Location = New System.Drawing.Point(480, 67)
        Me.labPopChyb2.Name = "labPopChyb2"
        Me.labPopChyb2.Size = New System.Drawing.Size(320, 23)
        Me.labPopChyb2.TabIndex = 42
        Me.labPopChyb2.Text = "... Popis typu chyby 2"
        Me.labPopChyb2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labPocChyb2
        '
        Me.labPocChyb2.ForeColor = System.Drawing.Color.ForestGreen
        Me.labPocChyb2.Location = New System.Drawing.Point(427, 67)
        Me.labPocChyb2.Name = "labPocChyb2"
        Me.labPocChyb2.Size = New System.Drawing.Size(54, 23)
        Me.labPocChyb2.TabIndex = 41
        Me.labPocChyb2.Text = "NNN"
        Me.labPocChyb2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labPopChyb1
        '
        Me.labPopChyb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPopChyb1.Location = New System.Drawing.Point(480, 44)
        Me.labPopChyb1.Name = "labPopChyb1"
        Me.labPopChyb1.Size = New System.Drawing.Size(320, 23)
        Me.labPopChyb1.TabIndex = 40
        Me.labPopChyb1.Text = "... Popis typu chyby 1"
        Me.labPopChyb1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labPocChyb1
        '
        Me.labPocChyb1.ForeColor = System.Drawing.Color.ForestGreen
        Me.labPocChyb1.Location = New System.Drawing.Point(427, 44)
        Me.labPocChyb1.Name = "labPocChyb1"
        Me.labPocChyb1.Size = New System.Drawing.Size(54, 23)
        Me.labPocChyb1.TabIndex = 39
        Me.labPocChyb1.Text = "NNN"
        Me.labPocChyb1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labPopChyb0
        '
        Me.labPopChyb0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPopChyb0.Location = New System.Drawing.Point(480, 21)
        Me.labPopChyb0.Name = "labPopChyb0"
        Me.labPopChyb0.Size = New System.Drawing.Size(320, 23)
        Me.labPopChyb0.TabIndex = 38
        Me.labPopChyb0.Text = "... Popis typu chyby 0"
        Me.labPopChyb0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labPocChyb0
        '
        Me.labPocChyb0.ForeColor = System.Drawing.Color.ForestGreen
        Me.labPocChyb0.Location = New System.Drawing.Point(427, 21)
        Me.labPocChyb0.Name = "labPocChyb0"
        Me.labPocChyb0.Size = New System.Drawing.Size(54, 23)
        Me.labPocChyb0.TabIndex = 37
        Me.labPocChyb0.Text = "NNN"
        Me.labPocChyb0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'butTest
        '
        Me.butTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butTest.Location = New System.Drawing.Point(7, 226)
        Me.butTest.Name = "butTest"
        Me.butTest.Size = New System.Drawing.Size(75, 27)
        Me.butTest.TabIndex = 36
        Me.butTest.Text = "Test"
        Me.butTest.UseVisualStyleBackColor = True
        '
        'butZobrEdit
        '
        Me.butZobrEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butZobrEdit.Location = New System.Drawing.Point(147, 164)
        Me.butZobrEdit.Name = "butZobrEdit"
        Me.butZobrEdit.Size = New System.Drawing.Size(151, 27)
        Me.butZobrEdit.TabIndex = 33
        Me.butZobrEdit.Text = "Zobrazit / Editovat"
        Me.butZobrEdit.UseVisualStyleBackColor = True
        '
        'butBrowse
        '
        Me.butBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butBrowse.Location = New System.Drawing.Point(337, 81)
        Me.butBrowse.Name = "butBrowse"
        Me.butBrowse.Size = New System.Drawing.Size(75, 27)
        Me.butBrowse.TabIndex = 31
        Me.butBrowse.Text = "Browse"
        Me.butBrowse.UseVisualStyleBackColor = True
        '
        'butKontrola
        '
        Me.butKontrola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butKontrola.Location = New System.Drawing.Point(338, 164)
        Me.butKontrola.Name = "butKontrola"
        Me.butKontrola.Size = New System.Drawing.Size(75, 27)
        Me.butKontrola.TabIndex = 32
        Me.butKontrola.Text = "Kontrola"
        Me.butKontrola.UseVisualStyleBackColor = True
        '
        'labVstupIMPkurzu
        '
        Me.labVstupIMPkurzu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labVstupIMPkurzu.Location = New System.Drawing.Point(1, 84)
        Me.labVstupIMPkurzu.Name = "labVstupIMPkurzu"
        Me.labVstupIMPkurzu.Size = New System.Drawing.Size(336, 21)
        Me.labVstupIMPkurzu.TabIndex = 30
        Me.labVstupIMPkurzu.Text = "IMPORT KURZŮ - vstupní soubor *.IMP :"
        Me.labVstupIMPkurzu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtVstupIMPkurzu
        '
        Me.txtVstupIMPkurzu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVstupIMPkurzu.Location = New System.Drawing.Point(14, 113)
        Me.txtVstupIMPkurzu.Name = "txtVstupIMPkurzu"
        Me.txtVstupIMPkurzu.Size = New System.Drawing.Size(399, 23)
        Me.txtVstupIMPkurzu.TabIndex = 29
        '
        'PanelKONTROLA
        '
        Me.PanelKONTROLA.BackColor = System.Drawing.Color.Blue
        Me.PanelKONTROLA.Location = New System.Drawing.Point(34, 29)
        Me.PanelKONTROLA.Name = "PanelKONTROLA"
        Me.PanelKONTROLA.Size = New System.Drawing.Size(812, 266)
        Me.PanelKONTROLA.TabIndex = 30
        '
        'GroupBoxIMPORT
        '
        Me.GroupBoxIMPORT.Controls.Add(Me.butImport)
        Me.GroupBoxIMPORT.Controls.Add(Me.labVstupIM_kurzu)
        Me.GroupBoxIMPORT.Controls.Add(Me.txtVstupIM_kurzu)
        Me.GroupBoxIMPORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxIMPORT.Location = New System.Drawing.Point(37, 362)
        Me.GroupBoxIMPORT.Name = "GroupBoxIMPORT"
        Me.GroupBoxIMPORT.Size = New System.Drawing.Size(806, 103)
        Me.GroupBoxIMPORT.TabIndex = 31
        Me.GroupBoxIMPORT.TabStop = False
        Me.GroupBoxIMPORT.Text = "  IMPORT = NAČTENÍ KURZŮ + jejich ZÁPIS DO DATABÁZE  :   "
        '
        'butImport
        '
        Me.butImport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butImport.Location = New System.Drawing.Point(698, 51)
        Me.butImport.Name = "butImport"
        Me.butImport.Size = New System.Drawing.Size(75, 27)
        Me.butImport.TabIndex = 32
        Me.butImport.Text = "Import"
        Me.butImport.UseVisualStyleBackColor = True
        '
        'labVstupIM_kurzu
        '
        Me.labVstupIM_kurzu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labVstupIM_kurzu.Location = New System.Drawing.Point(28, 35)
        Me.labVstupIM_kurzu.Name = "labVstupIM_kurzu"
        Me.labVstupIM_kurzu.Size = New System.Drawing.Size(336, 21)
        Me.labVstupIM_kurzu.TabIndex = 30
        Me.labVstupIM_kurzu.Text = "ZKONTROLOVÁN - vstupní soubor *.IM_ :"
        Me.labVstupIM_kurzu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtVstupIM_kurzu
        '
        Me.txtVstupIM_kurzu.Enabled = False
        Me.txtVstupIM_kurzu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVstupIM_kurzu.Location = New System.Drawing.Point(23, 64)
        Me.txtVstupIM_kurzu.Name = "txtVstupIM_kurzu"
        Me.txtVstupIM_kurzu.Size = New System.Drawing.Size(399, 23)
        Me.txtVstupIM_kurzu.TabIndex = 29
        '
        'PanelIMPORT
        '
        Me.PanelIMPORT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelIMPORT.Location = New System.Drawing.Point(34, 359)
        Me.PanelIMPORT.Name = "PanelIMPORT"
        Me.PanelIMPORT.Size = New System.Drawing.Size(812, 109)
        Me.PanelIMPORT.TabIndex = 32
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(145, 315)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(568, 22)
        Me.ProgressBar1.TabIndex = 36
        '
        'frmZalteVikImpo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(889, 497)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GroupBoxIMPORT)
        Me.Controls.Add(Me.PanelIMPORT)
        Me.Controls.Add(Me.GroupBoxKONTROLA)
        Me.Controls.Add(Me.PanelKONTROLA)
        Me.Name = "frmZalteVikImpo"
        Me.Text = "frmZalteVikImpo"
        Me.GroupBoxKONTROLA.ResumeLayout(False)
        Me.GroupBoxKONTROLA.PerformLayout()
        Me.GroupBoxIMPORT.ResumeLayout(False)
        Me.GroupBoxIMPORT.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxKONTROLA As System.Windows.Forms.GroupBox
    Friend WithEvents butKontrola As System.Windows.Forms.Button
    Friend WithEvents labVstupIMPkurzu As System.Windows.Forms.Label
    Friend WithEvents txtVstupIMPkurzu As System.Windows.Forms.TextBox
    Friend WithEvents butBrowse As System.Windows.Forms.Button
    Friend WithEvents PanelKONTROLA As System.Windows.Forms.Panel
    Friend WithEvents GroupBoxIMPORT As System.Windows.Forms.GroupBox
    Friend WithEvents butImport As System.Windows.Forms.Button
    Friend WithEvents labVstupIM_kurzu As System.Windows.Forms.Label
    Friend WithEvents txtVstupIM_kurzu As System.Windows.Forms.TextBox
    Friend WithEvents PanelIMPORT As System.Windows.Forms.Panel
    Friend WithEvents butZobrEdit As System.Windows.Forms.Button
    Friend WithEvents butTest As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents labPopChyb0 As System.Windows.Forms.Label
    Friend WithEvents labPocChyb0 As System.Windows.Forms.Label
    Friend WithEvents labPopChyb5 As System.Windows.Forms.Label
    Friend WithEvents labPocChyb5 As System.Windows.Forms.Label
    Friend WithEvents labPopChyb4 As System.Windows.Forms.Label
    Friend WithEvents labPocChyb4 As System.Windows.Forms.Label
    Friend WithEvents labPopChyb3 As System.Windows.Forms.Label
    Friend WithEvents labPocChyb3 As System.Windows.Forms.Label
    Friend WithEvents labPopChyb2 As System.Windows.Forms.Label
    Friend WithEvents labPocChyb2 As System.Windows.Forms.Label
    Friend WithEvents labPopChyb1 As System.Windows.Forms.Label
    Friend WithEvents labPocChyb1 As System.Windows.Forms.Label
    Friend WithEvents labPopChyb9 As System.Windows.Forms.Label
    Friend WithEvents labPocChyb9 As System.Windows.Forms.Label
    Friend WithEvents labPopChyb8 As System.Windows.Forms.Label
    Friend WithEvents labPocChyb8 As System.Windows.Forms.Label
    Friend WithEvents labPopChyb7 As System.Windows.Forms.Label
    Friend WithEvents labPocChyb7 As System.Windows.Forms.Label
    Friend WithEvents labPopChyb6 As System.Windows.Forms.Label
    Friend WithEvents labPocChyb6 As System.Windows.Forms.Label
End Class
