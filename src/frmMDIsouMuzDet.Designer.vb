<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIsouMuzDet
    Inherits System.Windows.Forms.Form

    'Form combines the original (not reorganized) form frmSouMuzDet
    'form level variable declarations are placed at start of file frmMDIsouMuzDet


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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.labSeznTeamHLAV = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBoxSPO = New System.Windows.Forms.GroupBox
        Me.optSPOhoc = New System.Windows.Forms.RadioButton
        Me.optSPOfoo = New System.Windows.Forms.RadioButton
        Me.GroupBoxSORT = New System.Windows.Forms.GroupBox
        Me.optSORTnazev = New System.Windows.Forms.RadioButton
        Me.optSORTkody = New System.Windows.Forms.RadioButton
        Me.labSeznTeamPOM = New System.Windows.Forms.Label
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSPO.SuspendLayout()
        Me.GroupBoxSORT.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(13, 49)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DataGridView1.Size = New System.Drawing.Size(444, 613)
        Me.DataGridView1.TabIndex = 0
        '
        'labSeznTeamHLAV
        '
        Me.labSeznTeamHLAV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labSeznTeamHLAV.Location = New System.Drawing.Point(6, 5)
        Me.labSeznTeamHLAV.Name = "labSeznTeamHLAV"
        Me.labSeznTeamHLAV.Size = New System.Drawing.Size(449, 22)
        Me.labSeznTeamHLAV.TabIndex = 7
        Me.labSeznTeamHLAV.Text = "Seznam MUŽSTEV"
        Me.labSeznTeamHLAV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        '
        'GroupBoxSPO
        '
        Me.GroupBoxSPO.Controls.Add(Me.optSPOhoc)
        Me.GroupBoxSPO.Controls.Add(Me.optSPOfoo)
        Me.GroupBoxSPO.Location = New System.Drawing.Point(280, 669)
        Me.GroupBoxSPO.Name = "GroupBoxSPO"
        Me.GroupBoxSPO.Size = New System.Drawing.Size(187, 27)
        Me.GroupBoxSPO.TabIndex = 13
        Me.GroupBoxSPO.TabStop = False
        '
        'optSPOhoc
        '
        Me.optSPOhoc.Checked = True
        Me.optSPOhoc.Location = New System.Drawing.Point(103, 4)
        Me.optSPOhoc.Name = "optSPOhoc"
        Me.optSPOhoc.Size = New System.Drawing.Size(85, 18)
        Me.optSPOhoc.TabIndex = 10
        Me.optSPOhoc.TabStop = True
        Me.optSPOhoc.Text = "Hokej"
        Me.optSPOhoc.UseVisualStyleBackColor = True
        '
        'optSPOfoo
        '
        Me.optSPOfoo.Location = New System.Drawing.Point(4, 4)
        Me.optSPOfoo.Name = "optSPOfoo"
        Me.optSPOfoo.Size = New System.Drawing.Size(67, 18)
        Me.optSPOfoo.TabIndex = 9
        Me.optSPOfoo.Text = "Fotbal"
        Me.optSPOfoo.UseVisualStyleBackColor = True
        '
        'GroupBoxSORT
        '
        Me.GroupBoxSORT.Controls.Add(Me.optSORTnazev)
        Me.GroupBoxSORT.Controls.Add(Me.optSORTkody)
        Me.GroupBoxSORT.Location = New System.Drawing.Point(13, 669)
        Me.GroupBoxSORT.Name = "GroupBoxSORT"
        Me.GroupBoxSORT.Size = New System.Drawing.Size(202, 27)
        Me.GroupBoxSORT.TabIndex = 14
        Me.GroupBoxSORT.TabStop = False
        '
        'optSORTnazev
        '
        Me.optSORTnazev.Location = New System.Drawing.Point(99, 4)
        Me.optSORTnazev.Name = "optSORTnazev"
        Me.optSORTnazev.Size = New System.Drawing.Size(107, 18)
        Me.optSORTnazev.TabIndex = 13
        Me.optSORTnazev.Text = "podle Názvů"
        Me.optSORTnazev.UseVisualStyleBackColor = True
        '
        'optSORTkody
        '
        Me.optSORTkody.Checked = True
        Me.optSORTkody.Location = New System.Drawing.Point(4, 4)
        Me.optSORTkody.Name = "optSORTkody"
        Me.optSORTkody.Size = New System.Drawing.Size(97, 18)
        Me.optSORTkody.TabIndex = 14
        Me.optSORTkody.TabStop = True
        Me.optSORTkody.Text = "podle Kódů"
        Me.optSORTkody.UseVisualStyleBackColor = True
        '
        'labSeznTeamPOM
        '
        Me.labSeznTeamPOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labSeznTeamPOM.Location = New System.Drawing.Point(4, 29)
        Me.labSeznTeamPOM.Name = "labSeznTeamPOM"
        Me.labSeznTeamPOM.Size = New System.Drawing.Size(371, 17)
        Me.labSeznTeamPOM.TabIndex = 15
        Me.labSeznTeamPOM.Text = "( ENG = Anglie )"
        Me.labSeznTeamPOM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmMDIsouMuzDet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(471, 694)
        Me.Controls.Add(Me.labSeznTeamPOM)
        Me.Controls.Add(Me.GroupBoxSPO)
        Me.Controls.Add(Me.GroupBoxSORT)
        Me.Controls.Add(Me.labSeznTeamHLAV)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "frmMDIsouMuzDet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmMDIsouMuzDet"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSPO.ResumeLayout(False)
        Me.GroupBoxSORT.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents labSeznTeamHLAV As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBoxSPO As System.Windows.Forms.GroupBox
    Friend WithEvents optSPOhoc As System.Windows.Forms.RadioButton
    Friend WithEvents optSPOfoo As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxSORT As System.Windows.Forms.GroupBox
    Friend WithEvents optSORTnazev As System.Windows.Forms.RadioButton
    Friend WithEvents optSORTkody As System.Windows.Forms.RadioButton
    Friend WithEvents labSeznTeamPOM As System.Windows.Forms.Label
End Class
