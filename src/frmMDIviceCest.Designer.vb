<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIviceCest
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
        Me.txtTrojtipu = New System.Windows.Forms.TextBox
        Me.labPocTrojtipu = New System.Windows.Forms.Label
        Me.txtDvojtipu = New System.Windows.Forms.TextBox
        Me.labPocDvojtipu = New System.Windows.Forms.Label
        Me.GroupBoxOUT = New System.Windows.Forms.GroupBox
        Me.labPocetSazenek = New System.Windows.Forms.Label
        Me.txtTiketu = New System.Windows.Forms.TextBox
        Me.labNadpis1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBoxIN.SuspendLayout()
        Me.GroupBoxOUT.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxIN
        '
        Me.GroupBoxIN.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBoxIN.Controls.Add(Me.butShow)
        Me.GroupBoxIN.Controls.Add(Me.txtTrojtipu)
        Me.GroupBoxIN.Controls.Add(Me.labPocTrojtipu)
        Me.GroupBoxIN.Controls.Add(Me.txtDvojtipu)
        Me.GroupBoxIN.Controls.Add(Me.labPocDvojtipu)
        Me.GroupBoxIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxIN.Location = New System.Drawing.Point(16, 56)
        Me.GroupBoxIN.Name = "GroupBoxIN"
        Me.GroupBoxIN.Size = New System.Drawing.Size(452, 76)
        Me.GroupBoxIN.TabIndex = 0
        Me.GroupBoxIN.TabStop = False
        Me.GroupBoxIN.Text = " Vícecestná sázka : "
        '
        'butShow
        '
        Me.butShow.Location = New System.Drawing.Point(12, 45)
        Me.butShow.Name = "butShow"
        Me.butShow.Size = New System.Drawing.Size(70, 24)
        Me.butShow.TabIndex = 4
        Me.butShow.Text = "Zobrazit"
        Me.butShow.UseVisualStyleBackColor = True
        '
        'txtTrojtipu
        '
        Me.txtTrojtipu.Location = New System.Drawing.Point(390, 19)
        Me.txtTrojtipu.Name = "txtTrojtipu"
        Me.txtTrojtipu.Size = New System.Drawing.Size(40, 21)
        Me.txtTrojtipu.TabIndex = 3
        Me.txtTrojtipu.Text = "1"
        Me.txtTrojtipu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labPocTrojtipu
        '
        Me.labPocTrojtipu.Location = New System.Drawing.Point(222, 20)
        Me.labPocTrojtipu.Name = "labPocTrojtipu"
        Me.labPocTrojtipu.Size = New System.Drawing.Size(166, 20)
        Me.labPocTrojtipu.TabIndex = 2
        Me.labPocTrojtipu.Text = "Počet trojtipů :"
        Me.labPocTrojtipu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDvojtipu
        '
        Me.txtDvojtipu.Location = New System.Drawing.Point(174, 19)
        Me.txtDvojtipu.Name = "txtDvojtipu"
        Me.txtDvojtipu.Size = New System.Drawing.Size(40, 21)
        Me.txtDvojtipu.TabIndex = 1
        Me.txtDvojtipu.Text = "2"
        Me.txtDvojtipu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labPocDvojtipu
        '
        Me.labPocDvojtipu.Location = New System.Drawing.Point(6, 20)
        Me.labPocDvojtipu.Name = "labPocDvojtipu"
        Me.labPocDvojtipu.Size = New System.Drawing.Size(166, 20)
        Me.labPocDvojtipu.TabIndex = 0
        Me.labPocDvojtipu.Text = "Počet dvojtipů :"
        Me.labPocDvojtipu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBoxOUT
        '
        Me.GroupBoxOUT.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBoxOUT.Controls.Add(Me.labPocetSazenek)
        Me.GroupBoxOUT.Controls.Add(Me.txtTiketu)
        Me.GroupBoxOUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxOUT.Location = New System.Drawing.Point(10, 162)
        Me.GroupBoxOUT.Name = "GroupBoxOUT"
        Me.GroupBoxOUT.Size = New System.Drawing.Size(464, 54)
        Me.GroupBoxOUT.TabIndex = 1
        Me.GroupBoxOUT.TabStop = False
        Me.GroupBoxOUT.Text = " Vygenerované sázenky : "
        '
        'labPocetSazenek
        '
        Me.labPocetSazenek.Location = New System.Drawing.Point(44, 22)
        Me.labPocetSazenek.Name = "labPocetSazenek"
        Me.labPocetSazenek.Size = New System.Drawing.Size(250, 16)
        Me.labPocetSazenek.TabIndex = 1
        Me.labPocetSazenek.Text = "Počet sázenek :"
        Me.labPocetSazenek.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTiketu
        '
        Me.txtTiketu.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtTiketu.Location = New System.Drawing.Point(296, 19)
        Me.txtTiketu.Name = "txtTiketu"
        Me.txtTiketu.Size = New System.Drawing.Size(120, 21)
        Me.txtTiketu.TabIndex = 0
        Me.txtTiketu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labNadpis1
        '
        Me.labNadpis1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labNadpis1.Location = New System.Drawing.Point(3, 18)
        Me.labNadpis1.Name = "labNadpis1"
        Me.labNadpis1.Size = New System.Drawing.Size(478, 21)
        Me.labNadpis1.TabIndex = 17
        Me.labNadpis1.Text = "Vícecestné sázky"
        Me.labNadpis1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(13, 53)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(458, 82)
        Me.Panel1.TabIndex = 34
        '
        'frmMDIviceCest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(484, 264)
        Me.Controls.Add(Me.labNadpis1)
        Me.Controls.Add(Me.GroupBoxOUT)
        Me.Controls.Add(Me.GroupBoxIN)
        Me.Controls.Add(Me.Panel1)
        Me.MaximumSize = New System.Drawing.Size(500, 300)
        Me.Name = "frmMDIviceCest"
        Me.Text = "frmMDIviceCest"
        Me.GroupBoxIN.ResumeLayout(False)
        Me.GroupBoxIN.PerformLayout()
        Me.GroupBoxOUT.ResumeLayout(False)
        Me.GroupBoxOUT.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxIN As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxOUT As System.Windows.Forms.GroupBox
    Friend WithEvents labPocDvojtipu As System.Windows.Forms.Label
    Friend WithEvents txtDvojtipu As System.Windows.Forms.TextBox
    Friend WithEvents labPocTrojtipu As System.Windows.Forms.Label
    Friend WithEvents txtTrojtipu As System.Windows.Forms.TextBox
    Friend WithEvents butShow As System.Windows.Forms.Button
    Friend WithEvents labPocetSazenek As System.Windows.Forms.Label
    Friend WithEvents txtTiketu As System.Windows.Forms.TextBox
    Friend WithEvents labNadpis1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
