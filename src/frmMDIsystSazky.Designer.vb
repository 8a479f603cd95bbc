<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIsystSazky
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
        Me.components = New System.ComponentModel.Container
        Me.GroupBoxIN = New System.Windows.Forms.GroupBox
        Me.butShow = New System.Windows.Forms.Button
        Me.NumericUpDownPocChyb1 = New System.Windows.Forms.NumericUpDown
        Me.labPocChyb = New System.Windows.Forms.Label
        Me.NumericUpDownPocSazek = New System.Windows.Forms.NumericUpDown
        Me.labOf = New System.Windows.Forms.Label
        Me.NumericUpDownSazekNaTiketu = New System.Windows.Forms.NumericUpDown
        Me.GroupBoxOUT = New System.Windows.Forms.GroupBox
        Me.labPocetSazenekVyhravajicich = New System.Windows.Forms.Label
        Me.txtTiketuVyhravajicich = New System.Windows.Forms.TextBox
        Me.labPocetSazenek = New System.Windows.Forms.Label
        Me.txtTiketu = New System.Windows.Forms.TextBox
        Me.labNadpis1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBoxIN.SuspendLayout()
        CType(Me.NumericUpDownPocChyb1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPocSazek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSazekNaTiketu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxOUT.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxIN
        '
        Me.GroupBoxIN.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBoxIN.Controls.Add(Me.butShow)
        Me.GroupBoxIN.Controls.Add(Me.NumericUpDownPocChyb1)
        Me.GroupBoxIN.Controls.Add(Me.labPocChyb)
        Me.GroupBoxIN.Controls.Add(Me.NumericUpDownPocSazek)
        Me.GroupBoxIN.Controls.Add(Me.labOf)
        Me.GroupBoxIN.Controls.Add(Me.NumericUpDownSazekNaTiketu)
        Me.GroupBoxIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxIN.Location = New System.Drawing.Point(16, 56)
        Me.GroupBoxIN.Name = "GroupBoxIN"
        Me.GroupBoxIN.Size = New System.Drawing.Size(273, 76)
        Me.GroupBoxIN.TabIndex = 0
        Me.GroupBoxIN.TabStop = False
        Me.GroupBoxIN.Text = " Systémová sázka : "
        '
        'butShow
        '
        Me.butShow.Location = New System.Drawing.Point(12, 45)
        Me.butShow.Name = "butShow"
        Me.butShow.Size = New System.Drawing.Size(70, 24)
        Me.butShow.TabIndex = 8
        Me.butShow.Text = "Zobrazit"
        Me.butShow.UseVisualStyleBackColor = True
        '
        'NumericUpDownPocChyb1
        '
        Me.NumericUpDownPocChyb1.Location = New System.Drawing.Point(221, 20)
        Me.NumericUpDownPocChyb1.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownPocChyb1.Name = "NumericUpDownPocChyb1"
        Me.NumericUpDownPocChyb1.Size = New System.Drawing.Size(34, 21)
        Me.NumericUpDownPocChyb1.TabIndex = 5
        '
        'labPocChyb
        '
        Me.labPocChyb.Location = New System.Drawing.Point(117, 20)
        Me.labPocChyb.Name = "labPocChyb"
        Me.labPocChyb.Size = New System.Drawing.Size(103, 20)
        Me.labPocChyb.TabIndex = 4
        Me.labPocChyb.Text = "Počet chyb :"
        Me.labPocChyb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDownPocSazek
        '
        Me.NumericUpDownPocSazek.Location = New System.Drawing.Point(75, 19)
        Me.NumericUpDownPocSazek.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownPocSazek.Name = "NumericUpDownPocSazek"
        Me.NumericUpDownPocSazek.Size = New System.Drawing.Size(33, 21)
        Me.NumericUpDownPocSazek.TabIndex = 2
        Me.NumericUpDownPocSazek.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'labOf
        '
        Me.labOf.Location = New System.Drawing.Point(46, 19)
        Me.labOf.Name = "labOf"
        Me.labOf.Size = New System.Drawing.Size(27, 20)
        Me.labOf.TabIndex = 1
        Me.labOf.Text = "von"
        Me.labOf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDownSazekNaTiketu
        '
        Me.NumericUpDownSazekNaTiketu.Location = New System.Drawing.Point(12, 19)
        Me.NumericUpDownSazekNaTiketu.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownSazekNaTiketu.Name = "NumericUpDownSazekNaTiketu"
        Me.NumericUpDownSazekNaTiketu.Size = New System.Drawing.Size(33, 21)
        Me.NumericUpDownSazekNaTiketu.TabIndex = 0
        Me.NumericUpDownSazekNaTiketu.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'GroupBoxOUT
        '
        Me.GroupBoxOUT.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBoxOUT.Controls.Add(Me.labPocetSazenekVyhravajicich)
        Me.GroupBoxOUT.Controls.Add(Me.txtTiketuVyhravajicich)
        Me.GroupBoxOUT.Controls.Add(Me.labPocetSazenek)
        Me.GroupBoxOUT.Controls.Add(Me.txtTiketu)
        Me.GroupBoxOUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxOUT.Location = New System.Drawing.Point(10, 162)
        Me.GroupBoxOUT.Name = "GroupBoxOUT"
        Me.GroupBoxOUT.Size = New System.Drawing.Size(286, 80)
        Me.GroupBoxOUT.TabIndex = 1
        Me.GroupBoxOUT.TabStop = False
        Me.GroupBoxOUT.Text = " Vygenerované sázenky : "
        '
        'labPocetSazenekVyhravajicich
        '
        Me.labPocetSazenekVyhravajicich.Location = New System.Drawing.Point(6, 48)
        Me.labPocetSazenekVyhravajicich.Name = "labPocetSazenekVyhravajicich"
        Me.labPocetSazenekVyhravajicich.Size = New System.Drawing.Size(188, 16)
        Me.labPocetSazenekVyhravajicich.TabIndex = 3
        Me.labPocetSazenekVyhravajicich.Text = "Počet vyhrávajících sázenek :"
        Me.labPocetSazenekVyhravajicich.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTiketuVyhravajicich
        '
        Me.txtTiketuVyhravajicich.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtTiketuVyhravajicich.Location = New System.Drawing.Point(194, 45)
        Me.txtTiketuVyhravajicich.Name = "txtTiketuVyhravajicich"
        Me.txtTiketuVyhravajicich.Size = New System.Drawing.Size(81, 21)
        Me.txtTiketuVyhravajicich.TabIndex = 2
        Me.txtTiketuVyhravajicich.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labPocetSazenek
        '
        Me.labPocetSazenek.Location = New System.Drawing.Point(44, 22)
        Me.labPocetSazenek.Name = "labPocetSazenek"
        Me.labPocetSazenek.Size = New System.Drawing.Size(150, 16)
        Me.labPocetSazenek.TabIndex = 1
        Me.labPocetSazenek.Text = "Počet sázenek :"
        Me.labPocetSazenek.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTiketu
        '
        Me.txtTiketu.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtTiketu.Location = New System.Drawing.Point(194, 19)
        Me.txtTiketu.Name = "txtTiketu"
        Me.txtTiketu.Size = New System.Drawing.Size(81, 21)
        Me.txtTiketu.TabIndex = 0
        Me.txtTiketu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labNadpis1
        '
        Me.labNadpis1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labNadpis1.Location = New System.Drawing.Point(3, 18)
        Me.labNadpis1.Name = "labNadpis1"
        Me.labNadpis1.Size = New System.Drawing.Size(301, 21)
        Me.labNadpis1.TabIndex = 17
        Me.labNadpis1.Text = "Systémové sázky"
        Me.labNadpis1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labNadpis1.UseWaitCursor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(13, 53)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(279, 82)
        Me.Panel1.TabIndex = 34
        '
        'frmMDIsystSazky
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(308, 256)
        Me.Controls.Add(Me.labNadpis1)
        Me.Controls.Add(Me.GroupBoxOUT)
        Me.Controls.Add(Me.GroupBoxIN)
        Me.Controls.Add(Me.Panel1)
        Me.MaximumSize = New System.Drawing.Size(324, 292)
        Me.Name = "frmMDIsystSazky"
        Me.Text = "frmMDIsystSazky"
        Me.GroupBoxIN.ResumeLayout(False)
        CType(Me.NumericUpDownPocChyb1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPocSazek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSazekNaTiketu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxOUT.ResumeLayout(False)
        Me.GroupBoxOUT.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxIN As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxOUT As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownPocSazek As System.Windows.Forms.NumericUpDown
    Friend WithEvents labOf As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSazekNaTiketu As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownPocChyb1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents labPocChyb As System.Windows.Forms.Label
    Friend WithEvents butShow As System.Windows.Forms.Button
    Friend WithEvents labPocetSazenek As System.Windows.Forms.Label
    Friend WithEvents txtTiketu As System.Windows.Forms.TextBox
    Friend WithEvents labPocetSazenekVyhravajicich As System.Windows.Forms.Label
    Friend WithEvents txtTiketuVyhravajicich As System.Windows.Forms.TextBox
    Friend WithEvents labNadpis1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
