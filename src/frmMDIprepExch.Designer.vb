<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIprepExch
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.labProcKomis = New System.Windows.Forms.Label
        Me.cmbProcKomis = New System.Windows.Forms.ComboBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.butShow = New System.Windows.Forms.Button
        Me.labJineProc = New System.Windows.Forms.Label
        Me.dg1hruby2cisteKurzy = New System.Windows.Forms.DataGridView
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.dg1hruby2cisteKurzy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.butShow)
        Me.Panel1.Controls.Add(Me.labJineProc)
        Me.Panel1.Controls.Add(Me.dg1hruby2cisteKurzy)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(259, 331)
        Me.Panel1.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.labProcKomis)
        Me.Panel3.Controls.Add(Me.cmbProcKomis)
        Me.Panel3.Location = New System.Drawing.Point(7, 7)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(243, 28)
        Me.Panel3.TabIndex = 35
        '
        'labProcKomis
        '
        Me.labProcKomis.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.labProcKomis.Location = New System.Drawing.Point(70, 5)
        Me.labProcKomis.Name = "labProcKomis"
        Me.labProcKomis.Size = New System.Drawing.Size(168, 16)
        Me.labProcKomis.TabIndex = 3
        Me.labProcKomis.Text = "Procento komisních poplatků"
        Me.labProcKomis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbProcKomis
        '
        Me.cmbProcKomis.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbProcKomis.FormattingEnabled = True
        Me.cmbProcKomis.Items.AddRange(New Object() {"5,00", "4,80", "4,60", "4,40", "4,20", "4,00", "3,80", "3,60", "3,40", "3,20", "3,00", "2,80", "2,60", "2,40", "2,20", "2,00"})
        Me.cmbProcKomis.Location = New System.Drawing.Point(5, 3)
        Me.cmbProcKomis.Name = "cmbProcKomis"
        Me.cmbProcKomis.Size = New System.Drawing.Size(59, 21)
        Me.cmbProcKomis.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(5, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(247, 32)
        Me.Panel2.TabIndex = 34
        '
        'butShow
        '
        Me.butShow.Location = New System.Drawing.Point(160, 41)
        Me.butShow.Name = "butShow"
        Me.butShow.Size = New System.Drawing.Size(94, 23)
        Me.butShow.TabIndex = 4
        Me.butShow.Text = "Zobrazit kurzy"
        Me.butShow.UseVisualStyleBackColor = True
        '
        'labJineProc
        '
        Me.labJineProc.Location = New System.Drawing.Point(3, 41)
        Me.labJineProc.Name = "labJineProc"
        Me.labJineProc.Size = New System.Drawing.Size(154, 13)
        Me.labJineProc.TabIndex = 3
        Me.labJineProc.Text = "( jiné % možno vepsat )"
        Me.labJineProc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dg1hruby2cisteKurzy
        '
        Me.dg1hruby2cisteKurzy.AllowUserToAddRows = False
        Me.dg1hruby2cisteKurzy.AllowUserToDeleteRows = False
        Me.dg1hruby2cisteKurzy.AllowUserToResizeColumns = False
        Me.dg1hruby2cisteKurzy.AllowUserToResizeRows = False
        Me.dg1hruby2cisteKurzy.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg1hruby2cisteKurzy.Location = New System.Drawing.Point(11, 70)
        Me.dg1hruby2cisteKurzy.Name = "dg1hruby2cisteKurzy"
        Me.dg1hruby2cisteKurzy.ReadOnly = True
        Me.dg1hruby2cisteKurzy.Size = New System.Drawing.Size(234, 244)
        Me.dg1hruby2cisteKurzy.TabIndex = 2
        '
        'frmMDIprepExch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(259, 331)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmMDIprepExch"
        Me.Text = "Prices of Betting exchange"
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.dg1hruby2cisteKurzy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dg1hruby2cisteKurzy As System.Windows.Forms.DataGridView
    Friend WithEvents labJineProc As System.Windows.Forms.Label
    Friend WithEvents butShow As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents labProcKomis As System.Windows.Forms.Label
    Friend WithEvents cmbProcKomis As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
