<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZalteVikDown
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
        Me.labPopisSouteze = New System.Windows.Forms.Label
        Me.labPopisZapasu = New System.Windows.Forms.Label
        Me.txtPopisZapasu = New System.Windows.Forms.TextBox
        Me.GroupBoxKurzy = New System.Windows.Forms.GroupBox
        Me.chkJen1zapas = New System.Windows.Forms.CheckBox
        Me.rabKurzyVsech = New System.Windows.Forms.RadioButton
        Me.rabKurzyJenAkt = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.butDownload = New System.Windows.Forms.Button
        Me.cmbPopisSouteze = New System.Windows.Forms.ComboBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.labProbiha = New System.Windows.Forms.Label
        Me.butStop = New System.Windows.Forms.Button
        Me.GroupBoxVYBER = New System.Windows.Forms.GroupBox
        Me.chkSkupKurGol = New System.Windows.Forms.CheckBox
        Me.chkSkupKurKon = New System.Windows.Forms.CheckBox
        Me.chkSkupKurSco = New System.Windows.Forms.CheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.labPristiZapasy = New System.Windows.Forms.Label
        Me.cmbPristiZapasy = New System.Windows.Forms.ComboBox
        Me.numDownZapasyOd15minUpDo = New System.Windows.Forms.NumericUpDown
        Me.txtDownZapasyOdHH = New System.Windows.Forms.TextBox
        Me.lblCasDvoj = New System.Windows.Forms.Label
        Me.txtDownZapasyOdMM = New System.Windows.Forms.TextBox
        Me.lblDownZapasyOD = New System.Windows.Forms.Label
        Me.numDownZapasyOd1minUpDo = New System.Windows.Forms.NumericUpDown
        Me.GroupBoxKurzy.SuspendLayout()
        Me.GroupBoxVYBER.SuspendLayout()
        CType(Me.numDownZapasyOd15minUpDo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDownZapasyOd1minUpDo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'labPopisSouteze
        '
        Me.labPopisSouteze.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPopisSouteze.Location = New System.Drawing.Point(2, 21)
        Me.labPopisSouteze.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labPopisSouteze.Name = "labPopisSouteze"
        Me.labPopisSouteze.Size = New System.Drawing.Size(222, 21)
        Me.labPopisSouteze.TabIndex = 1
        Me.labPopisSouteze.Text = "Popis soutěže :"
        Me.labPopisSouteze.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labPopisZapasu
        '
        Me.labPopisZapasu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPopisZapasu.Location = New System.Drawing.Point(5, 54)
        Me.labPopisZapasu.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labPopisZapasu.Name = "labPopisZapasu"
        Me.labPopisZapasu.Size = New System.Drawing.Size(219, 21)
        Me.labPopisZapasu.TabIndex = 3
        Me.labPopisZapasu.Text = "Popis zápasu :"
        Me.labPopisZapasu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPopisZapasu
        '
        Me.txtPopisZapasu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPopisZapasu.Location = New System.Drawing.Point(224, 53)
        Me.txtPopisZapasu.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPopisZapasu.Name = "txtPopisZapasu"
        Me.txtPopisZapasu.Size = New System.Drawing.Size(411, 23)
        Me.txtPopisZapasu.TabIndex = 2
        '
        'GroupBoxKurzy
        '
        Me.GroupBoxKurzy.Controls.Add(Me.chkJen1zapas)
        Me.GroupBoxKurzy.Controls.Add(Me.rabKurzyVsech)
        Me.GroupBoxKurzy.Controls.Add(Me.rabKurzyJenAkt)
        Me.GroupBoxKurzy.Location = New System.Drawing.Point(105, 98)
        Me.GroupBoxKurzy.Name = "GroupBoxKurzy"
        Me.GroupBoxKurzy.Size = New System.Drawing.Size(528, 62)
        Me.GroupBoxKurzy.TabIndex = 4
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
        Me.rabKurzyVsech.Text = "Download kurzů VŠECHNY sázkové kanceláře"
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
        Me.rabKurzyJenAkt.Text = "Download kurzů JEN AKTIVNÍCH sázkových kanceláří"
        Me.rabKurzyJenAkt.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel1.Location = New System.Drawing.Point(103, 95)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(533, 68)
        Me.Panel1.TabIndex = 5
        '
        'butDownload
        '
        Me.butDownload.Location = New System.Drawing.Point(504, 188)
        Me.butDownload.Name = "butDownload"
        Me.butDownload.Size = New System.Drawing.Size(131, 31)
        Me.butDownload.TabIndex = 6
        Me.butDownload.Text = "Download"
        Me.butDownload.UseVisualStyleBackColor = True
        '
        'cmbPopisSouteze
        '
        Me.cmbPopisSouteze.FormattingEnabled = True
        Me.cmbPopisSouteze.Location = New System.Drawing.Point(224, 21)
        Me.cmbPopisSouteze.Name = "cmbPopisSouteze"
        Me.cmbPopisSouteze.Size = New System.Drawing.Size(411, 24)
        Me.cmbPopisSouteze.TabIndex = 7
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(23, 272)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(618, 21)
        Me.ProgressBar1.TabIndex = 8
        '
        'labProbiha
        '
        Me.labProbiha.Location = New System.Drawing.Point(25, 246)
        Me.labProbiha.Name = "labProbiha"
        Me.labProbiha.Size = New System.Drawing.Size(614, 23)
        Me.labProbiha.TabIndex = 9
        Me.labProbiha.Text = "..."
        Me.labProbiha.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'butStop
        '
        Me.butStop.Location = New System.Drawing.Point(443, 188)
        Me.butStop.Name = "butStop"
        Me.butStop.Size = New System.Drawing.Size(55, 31)
        Me.butStop.TabIndex = 63
        Me.butStop.Text = "Stop"
        Me.butStop.UseVisualStyleBackColor = True
        '
        'GroupBoxVYBER
        '
        Me.GroupBoxVYBER.Controls.Add(Me.chkSkupKurGol)
        Me.GroupBoxVYBER.Controls.Add(Me.chkSkupKurKon)
        Me.GroupBoxVYBER.Controls.Add(Me.chkSkupKurSco)
        Me.GroupBoxVYBER.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxVYBER.Location = New System.Drawing.Point(107, 173)
        Me.GroupBoxVYBER.Name = "GroupBoxVYBER"
        Me.GroupBoxVYBER.Size = New System.Drawing.Size(325, 63)
        Me.GroupBoxVYBER.TabIndex = 64
        Me.GroupBoxVYBER.TabStop = False
        Me.GroupBoxVYBER.Text = " Výběr kurzů : "
        '
        'chkSkupKurGol
        '
        Me.chkSkupKurGol.Location = New System.Drawing.Point(183, 19)
        Me.chkSkupKurGol.Name = "chkSkupKurGol"
        Me.chkSkupKurGol.Size = New System.Drawing.Size(138, 32)
        Me.chkSkupKurGol.TabIndex = 4
        Me.chkSkupKurGol.Text = "Počet gólů"
        Me.chkSkupKurGol.UseVisualStyleBackColor = True
        '
        'chkSkupKurKon
        '
        Me.chkSkupKurKon.Checked = True
        Me.chkSkupKurKon.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSkupKurKon.Location = New System.Drawing.Point(9, 18)
        Me.chkSkupKurKon.Name = "chkSkupKurKon"
        Me.chkSkupKurKon.Size = New System.Drawing.Size(166, 19)
        Me.chkSkupKurKon.TabIndex = 3
        Me.chkSkupKurKon.Text = "Konečné výsledky"
        Me.chkSkupKurKon.UseVisualStyleBackColor = True
        '
        'chkSkupKurSco
        '
        Me.chkSkupKurSco.Checked = True
        Me.chkSkupKurSco.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSkupKurSco.Location = New System.Drawing.Point(9, 39)
        Me.chkSkupKurSco.Name = "chkSkupKurSco"
        Me.chkSkupKurSco.Size = New System.Drawing.Size(166, 19)
        Me.chkSkupKurSco.TabIndex = 2
        Me.chkSkupKurSco.Text = "Přesné výsledky"
        Me.chkSkupKurSco.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel2.Location = New System.Drawing.Point(104, 170)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(331, 69)
        Me.Panel2.TabIndex = 65
        '
        'labPristiZapasy
        '
        Me.labPristiZapasy.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPristiZapasy.Location = New System.Drawing.Point(5, 71)
        Me.labPristiZapasy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labPristiZapasy.Name = "labPristiZapasy"
        Me.labPristiZapasy.Size = New System.Drawing.Size(223, 21)
        Me.labPristiZapasy.TabIndex = 73
        Me.labPristiZapasy.Text = "Příští zápasy : "
        Me.labPristiZapasy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbPristiZapasy
        '
        Me.cmbPristiZapasy.FormattingEnabled = True
        Me.cmbPristiZapasy.Location = New System.Drawing.Point(221, 70)
        Me.cmbPristiZapasy.Name = "cmbPristiZapasy"
        Me.cmbPristiZapasy.Size = New System.Drawing.Size(138, 24)
        Me.cmbPristiZapasy.TabIndex = 72
        '
        'numDownZapasyOd15minUpDo
        '
        Me.numDownZapasyOd15minUpDo.Location = New System.Drawing.Point(617, 70)
        Me.numDownZapasyOd15minUpDo.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numDownZapasyOd15minUpDo.Name = "numDownZapasyOd15minUpDo"
        Me.numDownZapasyOd15minUpDo.Size = New System.Drawing.Size(18, 23)
        Me.numDownZapasyOd15minUpDo.TabIndex = 918
        Me.numDownZapasyOd15minUpDo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numDownZapasyOd15minUpDo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtDownZapasyOdHH
        '
        Me.txtDownZapasyOdHH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDownZapasyOdHH.Location = New System.Drawing.Point(544, 70)
        Me.txtDownZapasyOdHH.MaxLength = 3
        Me.txtDownZapasyOdHH.Name = "txtDownZapasyOdHH"
        Me.txtDownZapasyOdHH.Size = New System.Drawing.Size(20, 21)
        Me.txtDownZapasyOdHH.TabIndex = 916
        '
        'lblCasDvoj
        '
        Me.lblCasDvoj.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCasDvoj.Location = New System.Drawing.Point(566, 69)
        Me.lblCasDvoj.Name = "lblCasDvoj"
        Me.lblCasDvoj.Size = New System.Drawing.Size(8, 20)
        Me.lblCasDvoj.TabIndex = 920
        Me.lblCasDvoj.Text = ":"
        Me.lblCasDvoj.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDownZapasyOdMM
        '
        Me.txtDownZapasyOdMM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDownZapasyOdMM.Location = New System.Drawing.Point(574, 70)
        Me.txtDownZapasyOdMM.MaxLength = 2
        Me.txtDownZapasyOdMM.Name = "txtDownZapasyOdMM"
        Me.txtDownZapasyOdMM.Size = New System.Drawing.Size(20, 21)
        Me.txtDownZapasyOdMM.TabIndex = 917
        '
        'lblDownZapasyOD
        '
        Me.lblDownZapasyOD.Location = New System.Drawing.Point(363, 70)
        Me.lblDownZapasyOD.Name = "lblDownZapasyOD"
        Me.lblDownZapasyOD.Size = New System.Drawing.Size(184, 20)
        Me.lblDownZapasyOD.TabIndex = 919
        Me.lblDownZapasyOD.Text = "Příští zápasy OD :"
        Me.lblDownZapasyOD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numDownZapasyOd1minUpDo
        '
        Me.numDownZapasyOd1minUpDo.Location = New System.Drawing.Point(596, 70)
        Me.numDownZapasyOd1minUpDo.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numDownZapasyOd1minUpDo.Name = "numDownZapasyOd1minUpDo"
        Me.numDownZapasyOd1minUpDo.Size = New System.Drawing.Size(18, 23)
        Me.numDownZapasyOd1minUpDo.TabIndex = 921
        Me.numDownZapasyOd1minUpDo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numDownZapasyOd1minUpDo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'frmZalteVikDown
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 300)
        Me.Controls.Add(Me.numDownZapasyOd1minUpDo)
        Me.Controls.Add(Me.numDownZapasyOd15minUpDo)
        Me.Controls.Add(Me.txtDownZapasyOdHH)
        Me.Controls.Add(Me.lblCasDvoj)
        Me.Controls.Add(Me.txtDownZapasyOdMM)
        Me.Controls.Add(Me.cmbPristiZapasy)
        Me.Controls.Add(Me.GroupBoxVYBER)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.butStop)
        Me.Controls.Add(Me.labProbiha)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.cmbPopisSouteze)
        Me.Controls.Add(Me.butDownload)
        Me.Controls.Add(Me.GroupBoxKurzy)
        Me.Controls.Add(Me.txtPopisZapasu)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.labPopisSouteze)
        Me.Controls.Add(Me.labPopisZapasu)
        Me.Controls.Add(Me.labPristiZapasy)
        Me.Controls.Add(Me.lblDownZapasyOD)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmZalteVikDown"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Download kurzů - z www.ZalteVik.example"
        Me.GroupBoxKurzy.ResumeLayout(False)
        Me.GroupBoxVYBER.ResumeLayout(False)
        CType(Me.numDownZapasyOd15minUpDo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDownZapasyOd1minUpDo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents labPopisSouteze As System.Windows.Forms.Label
    Friend WithEvents labPopisZapasu As System.Windows.Forms.Label
    Friend WithEvents txtPopisZapasu As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxKurzy As System.Windows.Forms.GroupBox
    Friend WithEvents rabKurzyVsech As System.Windows.Forms.RadioButton
    Friend WithEvents rabKurzyJenAkt As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents chkJen1zapas As System.Windows.Forms.CheckBox
    Friend WithEvents butDownload As System.Windows.Forms.Button
    Friend WithEvents cmbPopisSouteze As System.Windows.Forms.ComboBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents labProbiha As System.Windows.Forms.Label
    Friend WithEvents butStop As System.Windows.Forms.Button
    Friend WithEvents GroupBoxVYBER As System.Windows.Forms.GroupBox
    Friend WithEvents chkSkupKurGol As System.Windows.Forms.CheckBox
    Friend WithEvents chkSkupKurKon As System.Windows.Forms.CheckBox
    Friend WithEvents chkSkupKurSco As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents labPristiZapasy As System.Windows.Forms.Label
    Friend WithEvents cmbPristiZapasy As System.Windows.Forms.ComboBox
    Friend WithEvents numDownZapasyOd15minUpDo As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtDownZapasyOdHH As System.Windows.Forms.TextBox
    Friend WithEvents lblCasDvoj As System.Windows.Forms.Label
    Friend WithEvents txtDownZapasyOdMM As System.Windows.Forms.TextBox
    Friend WithEvents lblDownZapasyOD As System.Windows.Forms.Label
    Friend WithEvents numDownZapasyOd1minUpDo As System.Windows.Forms.NumericUpDown
End Class
