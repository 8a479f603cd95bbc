<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIcurr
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
        Me.GroupBoxCURR = New System.Windows.Forms.GroupBox()
        Me.lblZavGBPtoCU4 = New System.Windows.Forms.Label()
        Me.lblZavUSDtoCU4 = New System.Windows.Forms.Label()
        Me.lblZavCU4toGBP = New System.Windows.Forms.Label()
        Me.lblZavUSDtoGBP = New System.Windows.Forms.Label()
        Me.lblZavCU4toUSD = New System.Windows.Forms.Label()
        Me.lblZavGBPtoUSD = New System.Windows.Forms.Label()
        Me.lblZavCU4toEUR = New System.Windows.Forms.Label()
        Me.lblZavGBPtoEUR = New System.Windows.Forms.Label()
        Me.lblKurzUSDtoEUR = New System.Windows.Forms.Label()
        Me.txtKurzUSDtoEUR = New System.Windows.Forms.TextBox()
        Me.lblKurzCU4toEUR = New System.Windows.Forms.Label()
        Me.txtKurzCU4toEUR = New System.Windows.Forms.TextBox()
        Me.lblKurzGBPtoEUR = New System.Windows.Forms.Label()
        Me.txtKurzGBPtoEUR = New System.Windows.Forms.TextBox()
        Me.lblKurzCU4toUSD = New System.Windows.Forms.Label()
        Me.txtKurzCU4toUSD = New System.Windows.Forms.TextBox()
        Me.lblKurzGBPtoUSD = New System.Windows.Forms.Label()
        Me.txtKurzGBPtoUSD = New System.Windows.Forms.TextBox()
        Me.lblKurzCU4toGBP = New System.Windows.Forms.Label()
        Me.txtKurzCU4toGBP = New System.Windows.Forms.TextBox()
        Me.lblKurzUSDtoGBP = New System.Windows.Forms.Label()
        Me.txtKurzUSDtoGBP = New System.Windows.Forms.TextBox()
        Me.lblKurzGBPtoCU4 = New System.Windows.Forms.Label()
        Me.txtKurzGBPtoCU4 = New System.Windows.Forms.TextBox()
        Me.lblKurzUSDtoCU4 = New System.Windows.Forms.Label()
        Me.txtKurzUSDtoCU4 = New System.Windows.Forms.TextBox()
        Me.lblKurzEURtoCU4 = New System.Windows.Forms.Label()
        Me.txtKurzEURtoCU4 = New System.Windows.Forms.TextBox()
        Me.lblKurzEURtoGBP = New System.Windows.Forms.Label()
        Me.txtKurzEURtoGBP = New System.Windows.Forms.TextBox()
        Me.lblKurzEURtoUSD = New System.Windows.Forms.Label()
        Me.txtKurzEURtoUSD = New System.Windows.Forms.TextBox()
        Me.lblKurzEURtoEUR = New System.Windows.Forms.Label()
        Me.txtKurzEURtoEUR = New System.Windows.Forms.TextBox()
        Me.txtBoxCu4 = New System.Windows.Forms.TextBox()
        Me.txtBoxGBP = New System.Windows.Forms.TextBox()
        Me.txtBoxUSD = New System.Windows.Forms.TextBox()
        Me.txtBoxEUR = New System.Windows.Forms.TextBox()
        Me.optCU4 = New System.Windows.Forms.RadioButton()
        Me.optGBP = New System.Windows.Forms.RadioButton()
        Me.optUSD = New System.Windows.Forms.RadioButton()
        Me.optEUR = New System.Windows.Forms.RadioButton()
        Me.lblZavUSDtoEUR = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.butCancel = New System.Windows.Forms.Button()
        Me.butNacti = New System.Windows.Forms.Button()
        Me.butUloz = New System.Windows.Forms.Button()
        Me.butOK = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBoxCURR.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxCURR
        '
        Me.GroupBoxCURR.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBoxCURR.Controls.Add(Me.lblZavGBPtoCU4)
        Me.GroupBoxCURR.Controls.Add(Me.lblZavUSDtoCU4)
        Me.GroupBoxCURR.Controls.Add(Me.lblZavCU4toGBP)
        Me.GroupBoxCURR.Controls.Add(Me.lblZavUSDtoGBP)
        Me.GroupBoxCURR.Controls.Add(Me.lblZavCU4toUSD)
        Me.GroupBoxCURR.Controls.Add(Me.lblZavGBPtoUSD)
        Me.GroupBoxCURR.Controls.Add(Me.lblZavCU4toEUR)
        Me.GroupBoxCURR.Controls.Add(Me.lblZavGBPtoEUR)
        Me.GroupBoxCURR.Controls.Add(Me.lblKurzUSDtoEUR)
        Me.GroupBoxCURR.Controls.Add(Me.txtKurzUSDtoEUR)
        Me.GroupBoxCURR.Controls.Add(Me.lblKurzCU4toEUR)
        Me.GroupBoxCURR.Controls.Add(Me.txtKurzCU4toEUR)
        Me.GroupBoxCURR.Controls.Add(Me.lblKurzGBPtoEUR)
        Me.GroupBoxCURR.Controls.Add(Me.txtKurzGBPtoEUR)
        Me.GroupBoxCURR.Controls.Add(Me.lblKurzCU4toUSD)
        Me.GroupBoxCURR.Controls.Add(Me.txtKurzCU4toUSD)
        Me.GroupBoxCURR.Controls.Add(Me.lblKurzGBPtoUSD)
        Me.GroupBoxCURR.Controls.Add(Me.txtKurzGBPtoUSD)
        Me.GroupBoxCURR.Controls.Add(Me.lblKurzCU4toGBP)
        Me.GroupBoxCURR.Controls.Add(Me.txtKurzCU4toGBP)
        Me.GroupBoxCURR.Controls.Add(Me.lblKurzUSDtoGBP)
        Me.GroupBoxCURR.Controls.Add(Me.txtKurzUSDtoGBP)
        Me.GroupBoxCURR.Controls.Add(Me.lblKurzGBPtoCU4)
        Me.GroupBoxCURR.Controls.Add(Me.txtKurzGBPtoCU4)
        Me.GroupBoxCURR.Controls.Add(Me.lblKurzUSDtoCU4)
        Me.GroupBoxCURR.Controls.Add(Me.txtKurzUSDtoCU4)
        Me.GroupBoxCURR.Controls.Add(Me.lblKurzEURtoCU4)
        Me.GroupBoxCURR.Controls.Add(Me.txtKurzEURtoCU4)
        Me.GroupBoxCURR.Controls.Add(Me.lblKurzEURtoGBP)
        Me.GroupBoxCURR.Controls.Add(Me.txtKurzEURtoGBP)
        Me.GroupBoxCURR.Controls.Add(Me.lblKurzEURtoUSD)
        Me.GroupBoxCURR.Controls.Add(Me.txtKurzEURtoUSD)
        Me.GroupBoxCURR.Controls.Add(Me.lblKurzEURtoEUR)
        Me.GroupBoxCURR.Controls.Add(Me.txtKurzEURtoEUR)
        Me.GroupBoxCURR.Controls.Add(Me.txtBoxCu4)
        Me.GroupBoxCURR.Controls.Add(Me.txtBoxGBP)
        Me.GroupBoxCURR.Controls.Add(Me.txtBoxUSD)
        Me.GroupBoxCURR.Controls.Add(Me.txtBoxEUR)
        Me.GroupBoxCURR.Controls.Add(Me.optCU4)
        Me.GroupBoxCURR.Controls.Add(Me.optGBP)
        Me.GroupBoxCURR.Controls.Add(Me.optUSD)
        Me.GroupBoxCURR.Controls.Add(Me.optEUR)
        Me.GroupBoxCURR.Controls.Add(Me.lblZavUSDtoEUR)
        Me.GroupBoxCURR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxCURR.Location = New System.Drawing.Point(4, 5)
        Me.GroupBoxCURR.Name = "GroupBoxCURR"
        Me.GroupBoxCURR.Size = New System.Drawing.Size(517, 224)
        Me.GroupBoxCURR.TabIndex = 0
        Me.GroupBoxCURR.TabStop = False
        '
        'lblZavGBPtoCU4
        '
        Me.lblZavGBPtoCU4.Location = New System.Drawing.Point(301, 188)
        Me.lblZavGBPtoCU4.Name = "lblZavGBPtoCU4"
        Me.lblZavGBPtoCU4.Size = New System.Drawing.Size(20, 22)
        Me.lblZavGBPtoCU4.TabIndex = 42
        Me.lblZavGBPtoCU4.Text = "( "
        Me.lblZavGBPtoCU4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZavUSDtoCU4
        '
        Me.lblZavUSDtoCU4.Location = New System.Drawing.Point(301, 166)
        Me.lblZavUSDtoCU4.Name = "lblZavUSDtoCU4"
        Me.lblZavUSDtoCU4.Size = New System.Drawing.Size(20, 22)
        Me.lblZavUSDtoCU4.TabIndex = 41
        Me.lblZavUSDtoCU4.Text = "( "
        Me.lblZavUSDtoCU4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZavCU4toGBP
        '
        Me.lblZavCU4toGBP.Location = New System.Drawing.Point(301, 143)
        Me.lblZavCU4toGBP.Name = "lblZavCU4toGBP"
        Me.lblZavCU4toGBP.Size = New System.Drawing.Size(20, 22)
        Me.lblZavCU4toGBP.TabIndex = 40
        Me.lblZavCU4toGBP.Text = "( "
        Me.lblZavCU4toGBP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZavUSDtoGBP
        '
        Me.lblZavUSDtoGBP.Location = New System.Drawing.Point(301, 122)
        Me.lblZavUSDtoGBP.Name = "lblZavUSDtoGBP"
        Me.lblZavUSDtoGBP.Size = New System.Drawing.Size(20, 22)
        Me.lblZavUSDtoGBP.TabIndex = 39
        Me.lblZavUSDtoGBP.Text = "( "
        Me.lblZavUSDtoGBP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZavCU4toUSD
        '
        Me.lblZavCU4toUSD.Location = New System.Drawing.Point(301, 103)
        Me.lblZavCU4toUSD.Name = "lblZavCU4toUSD"
        Me.lblZavCU4toUSD.Size = New System.Drawing.Size(20, 22)
        Me.lblZavCU4toUSD.TabIndex = 38
        Me.lblZavCU4toUSD.Text = "( "
        Me.lblZavCU4toUSD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZavGBPtoUSD
        '
        Me.lblZavGBPtoUSD.Location = New System.Drawing.Point(301, 81)
        Me.lblZavGBPtoUSD.Name = "lblZavGBPtoUSD"
        Me.lblZavGBPtoUSD.Size = New System.Drawing.Size(20, 22)
        Me.lblZavGBPtoUSD.TabIndex = 37
        Me.lblZavGBPtoUSD.Text = "( "
        Me.lblZavGBPtoUSD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZavCU4toEUR
        '
        Me.lblZavCU4toEUR.Location = New System.Drawing.Point(301, 58)
        Me.lblZavCU4toEUR.Name = "lblZavCU4toEUR"
        Me.lblZavCU4toEUR.Size = New System.Drawing.Size(20, 22)
        Me.lblZavCU4toEUR.TabIndex = 36
        Me.lblZavCU4toEUR.Text = "( "
        Me.lblZavCU4toEUR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZavGBPtoEUR
        '
        Me.lblZavGBPtoEUR.Location = New System.Drawing.Point(301, 37)
        Me.lblZavGBPtoEUR.Name = "lblZavGBPtoEUR"
        Me.lblZavGBPtoEUR.Size = New System.Drawing.Size(20, 22)
        Me.lblZavGBPtoEUR.TabIndex = 35
        Me.lblZavGBPtoEUR.Text = "( "
        Me.lblZavGBPtoEUR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKurzUSDtoEUR
        '
        Me.lblKurzUSDtoEUR.Location = New System.Drawing.Point(368, 16)
        Me.lblKurzUSDtoEUR.Name = "lblKurzUSDtoEUR"
        Me.lblKurzUSDtoEUR.Size = New System.Drawing.Size(127, 22)
        Me.lblKurzUSDtoEUR.TabIndex = 33
        Me.lblKurzUSDtoEUR.Text = "Kurz EUR / 1 Usd  )"
        Me.lblKurzUSDtoEUR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKurzUSDtoEUR
        '
        Me.txtKurzUSDtoEUR.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtKurzUSDtoEUR.Location = New System.Drawing.Point(319, 16)
        Me.txtKurzUSDtoEUR.Name = "txtKurzUSDtoEUR"
        Me.txtKurzUSDtoEUR.Size = New System.Drawing.Size(49, 22)
        Me.txtKurzUSDtoEUR.TabIndex = 32
        Me.txtKurzUSDtoEUR.Text = "0,75"
        Me.txtKurzUSDtoEUR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKurzCU4toEUR
        '
        Me.lblKurzCU4toEUR.Location = New System.Drawing.Point(368, 58)
        Me.lblKurzCU4toEUR.Name = "lblKurzCU4toEUR"
        Me.lblKurzCU4toEUR.Size = New System.Drawing.Size(127, 22)
        Me.lblKurzCU4toEUR.TabIndex = 31
        Me.lblKurzCU4toEUR.Text = "Kurz EUR / 1 ???  )"
        Me.lblKurzCU4toEUR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKurzCU4toEUR
        '
        Me.txtKurzCU4toEUR.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtKurzCU4toEUR.Location = New System.Drawing.Point(319, 58)
        Me.txtKurzCU4toEUR.Name = "txtKurzCU4toEUR"
        Me.txtKurzCU4toEUR.Size = New System.Drawing.Size(49, 22)
        Me.txtKurzCU4toEUR.TabIndex = 30
        Me.txtKurzCU4toEUR.Text = "0,0417"
        Me.txtKurzCU4toEUR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKurzGBPtoEUR
        '
        Me.lblKurzGBPtoEUR.Location = New System.Drawing.Point(368, 37)
        Me.lblKurzGBPtoEUR.Name = "lblKurzGBPtoEUR"
        Me.lblKurzGBPtoEUR.Size = New System.Drawing.Size(127, 22)
        Me.lblKurzGBPtoEUR.TabIndex = 29
        Me.lblKurzGBPtoEUR.Text = "Kurz EUR / 1 Gbp  )"
        Me.lblKurzGBPtoEUR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKurzGBPtoEUR
        '
        Me.txtKurzGBPtoEUR.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtKurzGBPtoEUR.Location = New System.Drawing.Point(319, 37)
        Me.txtKurzGBPtoEUR.Name = "txtKurzGBPtoEUR"
        Me.txtKurzGBPtoEUR.Size = New System.Drawing.Size(49, 22)
        Me.txtKurzGBPtoEUR.TabIndex = 28
        Me.txtKurzGBPtoEUR.Text = "1,25"
        Me.txtKurzGBPtoEUR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKurzCU4toUSD
        '
        Me.lblKurzCU4toUSD.Location = New System.Drawing.Point(368, 103)
        Me.lblKurzCU4toUSD.Name = "lblKurzCU4toUSD"
        Me.lblKurzCU4toUSD.Size = New System.Drawing.Size(127, 22)
        Me.lblKurzCU4toUSD.TabIndex = 27
        Me.lblKurzCU4toUSD.Text = "Kurz USD / 1 ???  )"
        Me.lblKurzCU4toUSD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKurzCU4toUSD
        '
        Me.txtKurzCU4toUSD.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtKurzCU4toUSD.Location = New System.Drawing.Point(319, 103)
        Me.txtKurzCU4toUSD.Name = "txtKurzCU4toUSD"
        Me.txtKurzCU4toUSD.Size = New System.Drawing.Size(49, 22)
        Me.txtKurzCU4toUSD.TabIndex = 26
        Me.txtKurzCU4toUSD.Text = "0,0556"
        Me.txtKurzCU4toUSD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKurzGBPtoUSD
        '
        Me.lblKurzGBPtoUSD.Location = New System.Drawing.Point(368, 81)
        Me.lblKurzGBPtoUSD.Name = "lblKurzGBPtoUSD"
        Me.lblKurzGBPtoUSD.Size = New System.Drawing.Size(127, 22)
        Me.lblKurzGBPtoUSD.TabIndex = 25
        Me.lblKurzGBPtoUSD.Text = "Kurz USD / 1 Gbp  )"
        Me.lblKurzGBPtoUSD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKurzGBPtoUSD
        '
        Me.txtKurzGBPtoUSD.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtKurzGBPtoUSD.Location = New System.Drawing.Point(319, 81)
        Me.txtKurzGBPtoUSD.Name = "txtKurzGBPtoUSD"
        Me.txtKurzGBPtoUSD.Size = New System.Drawing.Size(49, 22)
        Me.txtKurzGBPtoUSD.TabIndex = 24
        Me.txtKurzGBPtoUSD.Text = "1,667"
        Me.txtKurzGBPtoUSD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKurzCU4toGBP
        '
        Me.lblKurzCU4toGBP.Location = New System.Drawing.Point(368, 143)
        Me.lblKurzCU4toGBP.Name = "lblKurzCU4toGBP"
        Me.lblKurzCU4toGBP.Size = New System.Drawing.Size(127, 22)
        Me.lblKurzCU4toGBP.TabIndex = 23
        Me.lblKurzCU4toGBP.Text = "Kurz GBP / 1 ???  )"
        Me.lblKurzCU4toGBP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKurzCU4toGBP
        '
        Me.txtKurzCU4toGBP.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtKurzCU4toGBP.Location = New System.Drawing.Point(319, 143)
        Me.txtKurzCU4toGBP.Name = "txtKurzCU4toGBP"
        Me.txtKurzCU4toGBP.Size = New System.Drawing.Size(49, 22)
        Me.txtKurzCU4toGBP.TabIndex = 22
        Me.txtKurzCU4toGBP.Text = "0,0333"
        Me.txtKurzCU4toGBP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKurzUSDtoGBP
        '
        Me.lblKurzUSDtoGBP.Location = New System.Drawing.Point(368, 122)
        Me.lblKurzUSDtoGBP.Name = "lblKurzUSDtoGBP"
        Me.lblKurzUSDtoGBP.Size = New System.Drawing.Size(127, 22)
        Me.lblKurzUSDtoGBP.TabIndex = 21
        Me.lblKurzUSDtoGBP.Text = "Kurz GBP / 1 Usd  )"
        Me.lblKurzUSDtoGBP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKurzUSDtoGBP
        '
        Me.txtKurzUSDtoGBP.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtKurzUSDtoGBP.Location = New System.Drawing.Point(319, 122)
        Me.txtKurzUSDtoGBP.Name = "txtKurzUSDtoGBP"
        Me.txtKurzUSDtoGBP.Size = New System.Drawing.Size(49, 22)
        Me.txtKurzUSDtoGBP.TabIndex = 20
        Me.txtKurzUSDtoGBP.Text = "0,600"
        Me.txtKurzUSDtoGBP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKurzGBPtoCU4
        '
        Me.lblKurzGBPtoCU4.Location = New System.Drawing.Point(368, 188)
        Me.lblKurzGBPtoCU4.Name = "lblKurzGBPtoCU4"
        Me.lblKurzGBPtoCU4.Size = New System.Drawing.Size(127, 22)
        Me.lblKurzGBPtoCU4.TabIndex = 19
        Me.lblKurzGBPtoCU4.Text = "Kurz ??? / 1 Gbp  )"
        Me.lblKurzGBPtoCU4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKurzGBPtoCU4
        '
        Me.txtKurzGBPtoCU4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtKurzGBPtoCU4.Location = New System.Drawing.Point(319, 188)
        Me.txtKurzGBPtoCU4.Name = "txtKurzGBPtoCU4"
        Me.txtKurzGBPtoCU4.Size = New System.Drawing.Size(49, 22)
        Me.txtKurzGBPtoCU4.TabIndex = 18
        Me.txtKurzGBPtoCU4.Text = "30,00"
        Me.txtKurzGBPtoCU4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKurzUSDtoCU4
        '
        Me.lblKurzUSDtoCU4.Location = New System.Drawing.Point(368, 166)
        Me.lblKurzUSDtoCU4.Name = "lblKurzUSDtoCU4"
        Me.lblKurzUSDtoCU4.Size = New System.Drawing.Size(127, 22)
        Me.lblKurzUSDtoCU4.TabIndex = 17
        Me.lblKurzUSDtoCU4.Text = "Kurz ??? / 1 Usd  )"
        Me.lblKurzUSDtoCU4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKurzUSDtoCU4
        '
        Me.txtKurzUSDtoCU4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtKurzUSDtoCU4.Location = New System.Drawing.Point(319, 166)
        Me.txtKurzUSDtoCU4.Name = "txtKurzUSDtoCU4"
        Me.txtKurzUSDtoCU4.Size = New System.Drawing.Size(49, 22)
        Me.txtKurzUSDtoCU4.TabIndex = 16
        Me.txtKurzUSDtoCU4.Text = "18,00"
        Me.txtKurzUSDtoCU4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKurzEURtoCU4
        '
        Me.lblKurzEURtoCU4.Location = New System.Drawing.Point(125, 175)
        Me.lblKurzEURtoCU4.Name = "lblKurzEURtoCU4"
        Me.lblKurzEURtoCU4.Size = New System.Drawing.Size(127, 22)
        Me.lblKurzEURtoCU4.TabIndex = 15
        Me.lblKurzEURtoCU4.Text = "Kurz ??? / 1 Eur :"
        Me.lblKurzEURtoCU4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtKurzEURtoCU4
        '
        Me.txtKurzEURtoCU4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtKurzEURtoCU4.Location = New System.Drawing.Point(253, 175)
        Me.txtKurzEURtoCU4.Name = "txtKurzEURtoCU4"
        Me.txtKurzEURtoCU4.Size = New System.Drawing.Size(46, 22)
        Me.txtKurzEURtoCU4.TabIndex = 14
        Me.txtKurzEURtoCU4.Text = "24,00"
        Me.txtKurzEURtoCU4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKurzEURtoGBP
        '
        Me.lblKurzEURtoGBP.Location = New System.Drawing.Point(125, 131)
        Me.lblKurzEURtoGBP.Name = "lblKurzEURtoGBP"
        Me.lblKurzEURtoGBP.Size = New System.Drawing.Size(127, 22)
        Me.lblKurzEURtoGBP.TabIndex = 13
        Me.lblKurzEURtoGBP.Text = "Kurz GBP / 1 Eur :"
        Me.lblKurzEURtoGBP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtKurzEURtoGBP
        '
        Me.txtKurzEURtoGBP.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtKurzEURtoGBP.Location = New System.Drawing.Point(253, 131)
        Me.txtKurzEURtoGBP.Name = "txtKurzEURtoGBP"
        Me.txtKurzEURtoGBP.Size = New System.Drawing.Size(46, 22)
        Me.txtKurzEURtoGBP.TabIndex = 12
        Me.txtKurzEURtoGBP.Text = "0,800"
        Me.txtKurzEURtoGBP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKurzEURtoUSD
        '
        Me.lblKurzEURtoUSD.Location = New System.Drawing.Point(125, 91)
        Me.lblKurzEURtoUSD.Name = "lblKurzEURtoUSD"
        Me.lblKurzEURtoUSD.Size = New System.Drawing.Size(127, 22)
        Me.lblKurzEURtoUSD.TabIndex = 11
        Me.lblKurzEURtoUSD.Text = "Kurz USD / 1 Eur :"
        Me.lblKurzEURtoUSD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtKurzEURtoUSD
        '
        Me.txtKurzEURtoUSD.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtKurzEURtoUSD.Location = New System.Drawing.Point(253, 91)
        Me.txtKurzEURtoUSD.Name = "txtKurzEURtoUSD"
        Me.txtKurzEURtoUSD.Size = New System.Drawing.Size(46, 22)
        Me.txtKurzEURtoUSD.TabIndex = 10
        Me.txtKurzEURtoUSD.Text = "1.333"
        Me.txtKurzEURtoUSD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKurzEURtoEUR
        '
        Me.lblKurzEURtoEUR.Location = New System.Drawing.Point(125, 49)
        Me.lblKurzEURtoEUR.Name = "lblKurzEURtoEUR"
        Me.lblKurzEURtoEUR.Size = New System.Drawing.Size(127, 22)
        Me.lblKurzEURtoEUR.TabIndex = 9
        Me.lblKurzEURtoEUR.Text = "Kurz EUR / 1 Eur :"
        Me.lblKurzEURtoEUR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtKurzEURtoEUR
        '
        Me.txtKurzEURtoEUR.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtKurzEURtoEUR.Location = New System.Drawing.Point(253, 49)
        Me.txtKurzEURtoEUR.Name = "txtKurzEURtoEUR"
        Me.txtKurzEURtoEUR.ReadOnly = True
        Me.txtKurzEURtoEUR.Size = New System.Drawing.Size(46, 22)
        Me.txtKurzEURtoEUR.TabIndex = 8
        Me.txtKurzEURtoEUR.Text = "1.000"
        Me.txtKurzEURtoEUR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBoxCu4
        '
        Me.txtBoxCu4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtBoxCu4.Location = New System.Drawing.Point(78, 175)
        Me.txtBoxCu4.Name = "txtBoxCu4"
        Me.txtBoxCu4.Size = New System.Drawing.Size(37, 22)
        Me.txtBoxCu4.TabIndex = 7
        Me.txtBoxCu4.Text = "???"
        Me.txtBoxCu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBoxGBP
        '
        Me.txtBoxGBP.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtBoxGBP.Location = New System.Drawing.Point(78, 131)
        Me.txtBoxGBP.Name = "txtBoxGBP"
        Me.txtBoxGBP.Size = New System.Drawing.Size(37, 22)
        Me.txtBoxGBP.TabIndex = 6
        Me.txtBoxGBP.Text = "GBP"
        Me.txtBoxGBP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBoxUSD
        '
        Me.txtBoxUSD.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtBoxUSD.Location = New System.Drawing.Point(78, 91)
        Me.txtBoxUSD.Name = "txtBoxUSD"
        Me.txtBoxUSD.Size = New System.Drawing.Size(37, 22)
        Me.txtBoxUSD.TabIndex = 5
        Me.txtBoxUSD.Text = "USD"
        Me.txtBoxUSD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBoxEUR
        '
        Me.txtBoxEUR.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtBoxEUR.Location = New System.Drawing.Point(78, 49)
        Me.txtBoxEUR.Name = "txtBoxEUR"
        Me.txtBoxEUR.Size = New System.Drawing.Size(37, 22)
        Me.txtBoxEUR.TabIndex = 4
        Me.txtBoxEUR.Text = "EUR"
        Me.txtBoxEUR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'optCU4
        '
        Me.optCU4.Location = New System.Drawing.Point(50, 175)
        Me.optCU4.Name = "optCU4"
        Me.optCU4.Size = New System.Drawing.Size(16, 19)
        Me.optCU4.TabIndex = 3
        Me.optCU4.UseVisualStyleBackColor = True
        '
        'optGBP
        '
        Me.optGBP.Location = New System.Drawing.Point(50, 133)
        Me.optGBP.Name = "optGBP"
        Me.optGBP.Size = New System.Drawing.Size(16, 19)
        Me.optGBP.TabIndex = 2
        Me.optGBP.UseVisualStyleBackColor = True
        '
        'optUSD
        '
        Me.optUSD.Location = New System.Drawing.Point(50, 91)
        Me.optUSD.Name = "optUSD"
        Me.optUSD.Size = New System.Drawing.Size(16, 19)
        Me.optUSD.TabIndex = 1
        Me.optUSD.UseVisualStyleBackColor = True
        '
        'optEUR
        '
        Me.optEUR.Checked = True
        Me.optEUR.Location = New System.Drawing.Point(50, 49)
        Me.optEUR.Name = "optEUR"
        Me.optEUR.Size = New System.Drawing.Size(16, 19)
        Me.optEUR.TabIndex = 0
        Me.optEUR.TabStop = True
        Me.optEUR.UseVisualStyleBackColor = True
        '
        'lblZavUSDtoEUR
        '
        Me.lblZavUSDtoEUR.Location = New System.Drawing.Point(301, 16)
        Me.lblZavUSDtoEUR.Name = "lblZavUSDtoEUR"
        Me.lblZavUSDtoEUR.Size = New System.Drawing.Size(20, 22)
        Me.lblZavUSDtoEUR.TabIndex = 34
        Me.lblZavUSDtoEUR.Text = "( "
        Me.lblZavUSDtoEUR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Controls.Add(Me.GroupBoxCURR)
        Me.Panel1.Location = New System.Drawing.Point(33, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(526, 234)
        Me.Panel1.TabIndex = 1
        '
        'butCancel
        '
        Me.butCancel.Location = New System.Drawing.Point(389, 259)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.Size = New System.Drawing.Size(98, 30)
        Me.butCancel.TabIndex = 2
        Me.butCancel.Text = "Zrušit"
        Me.butCancel.UseVisualStyleBackColor = True
        '
        'butNacti
        '
        Me.butNacti.Location = New System.Drawing.Point(34, 259)
        Me.butNacti.Name = "butNacti"
        Me.butNacti.Size = New System.Drawing.Size(98, 30)
        Me.butNacti.TabIndex = 3
        Me.butNacti.Text = "Načti"
        Me.butNacti.UseVisualStyleBackColor = True
        '
        'butUloz
        '
        Me.butUloz.Location = New System.Drawing.Point(143, 259)
        Me.butUloz.Name = "butUloz"
        Me.butUloz.Size = New System.Drawing.Size(98, 30)
        Me.butUloz.TabIndex = 4
        Me.butUloz.Text = "Ulož"
        Me.butUloz.UseVisualStyleBackColor = True
        '
        'butOK
        '
        Me.butOK.Location = New System.Drawing.Point(503, 259)
        Me.butOK.Name = "butOK"
        Me.butOK.Size = New System.Drawing.Size(55, 30)
        Me.butOK.TabIndex = 5
        Me.butOK.Text = "OK"
        Me.butOK.UseVisualStyleBackColor = True
        '
        'frmMDIcurr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(603, 301)
        Me.Controls.Add(Me.butOK)
        Me.Controls.Add(Me.butUloz)
        Me.Controls.Add(Me.butNacti)
        Me.Controls.Add(Me.butCancel)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.Name = "frmMDIcurr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Curr"
        Me.GroupBoxCURR.ResumeLayout(False)
        Me.GroupBoxCURR.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxCURR As System.Windows.Forms.GroupBox
    Friend WithEvents txtBoxEUR As System.Windows.Forms.TextBox
    Friend WithEvents optCU4 As System.Windows.Forms.RadioButton
    Friend WithEvents optGBP As System.Windows.Forms.RadioButton
    Friend WithEvents optUSD As System.Windows.Forms.RadioButton
    Friend WithEvents optEUR As System.Windows.Forms.RadioButton
    Friend WithEvents txtBoxCu4 As System.Windows.Forms.TextBox
    Friend WithEvents txtBoxGBP As System.Windows.Forms.TextBox
    Friend WithEvents txtBoxUSD As System.Windows.Forms.TextBox
    Friend WithEvents txtKurzEURtoEUR As System.Windows.Forms.TextBox
    Friend WithEvents lblKurzEURtoEUR As System.Windows.Forms.Label
    Friend WithEvents lblKurzEURtoUSD As System.Windows.Forms.Label
    Friend WithEvents txtKurzEURtoUSD As System.Windows.Forms.TextBox
    Friend WithEvents lblKurzEURtoCU4 As System.Windows.Forms.Label
    Friend WithEvents txtKurzEURtoCU4 As System.Windows.Forms.TextBox
    Friend WithEvents lblKurzEURtoGBP As System.Windows.Forms.Label
    Friend WithEvents txtKurzEURtoGBP As System.Windows.Forms.TextBox
    Friend WithEvents lblKurzUSDtoCU4 As System.Windows.Forms.Label
    Friend WithEvents txtKurzUSDtoCU4 As System.Windows.Forms.TextBox
    Friend WithEvents lblKurzCU4toEUR As System.Windows.Forms.Label
    Friend WithEvents txtKurzCU4toEUR As System.Windows.Forms.TextBox
    Friend WithEvents lblKurzGBPtoEUR As System.Windows.Forms.Label
    Friend WithEvents txtKurzGBPtoEUR As System.Windows.Forms.TextBox
    Friend WithEvents lblKurzCU4toUSD As System.Windows.Forms.Label
    Friend WithEvents txtKurzCU4toUSD As System.Windows.Forms.TextBox
    Friend WithEvents lblKurzGBPtoUSD As System.Windows.Forms.Label
    Friend WithEvents txtKurzGBPtoUSD As System.Windows.Forms.TextBox
    Friend WithEvents lblKurzCU4toGBP As System.Windows.Forms.Label
    Friend WithEvents txtKurzCU4toGBP As System.Windows.Forms.TextBox
    Friend WithEvents lblKurzUSDtoGBP As System.Windows.Forms.Label
    Friend WithEvents txtKurzUSDtoGBP As System.Windows.Forms.TextBox
    Friend WithEvents lblKurzGBPtoCU4 As System.Windows.Forms.Label
    Friend WithEvents txtKurzGBPtoCU4 As System.Windows.Forms.TextBox
    Friend WithEvents lblKurzUSDtoEUR As System.Windows.Forms.Label
    Friend WithEvents txtKurzUSDtoEUR As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents butNacti As System.Windows.Forms.Button
    Friend WithEvents butUloz As System.Windows.Forms.Button
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents lblZavUSDtoEUR As System.Windows.Forms.Label
    Friend WithEvents lblZavGBPtoCU4 As System.Windows.Forms.Label
    Friend WithEvents lblZavUSDtoCU4 As System.Windows.Forms.Label
    Friend WithEvents lblZavCU4toGBP As System.Windows.Forms.Label
    Friend WithEvents lblZavUSDtoGBP As System.Windows.Forms.Label
    Friend WithEvents lblZavCU4toUSD As System.Windows.Forms.Label
    Friend WithEvents lblZavGBPtoUSD As System.Windows.Forms.Label
    Friend WithEvents lblZavCU4toEUR As System.Windows.Forms.Label
    Friend WithEvents lblZavGBPtoEUR As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
