<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIstates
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
		Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.labSeznStatu = New System.Windows.Forms.Label
		Me.labRegion = New System.Windows.Forms.Label
		Me.DataGridView1 = New System.Windows.Forms.DataGridView
		Me.optSORTzkrat = New System.Windows.Forms.RadioButton
		Me.optSORTnazev = New System.Windows.Forms.RadioButton
		Me.butDetail = New System.Windows.Forms.Button
		CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'Timer1
		'
		'
		'labSeznStatu
		'
		Me.labSeznStatu.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.labSeznStatu.Location = New System.Drawing.Point(14, 15)
		Me.labSeznStatu.Name = "labSeznStatu"
		Me.labSeznStatu.Size = New System.Drawing.Size(245, 22)
		Me.labSeznStatu.TabIndex = 1
		Me.labSeznStatu.Text = "Seznam STÁTŮ :"
		Me.labSeznStatu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'labRegion
		'
		Me.labRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.labRegion.Location = New System.Drawing.Point(259, 15)
		Me.labRegion.Name = "labRegion"
		Me.labRegion.Size = New System.Drawing.Size(156, 22)
		Me.labRegion.TabIndex = 2
		Me.labRegion.Text = "EUR - Evropa"
		Me.labRegion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'DataGridView1
		'
		Me.DataGridView1.AllowUserToAddRows = False
		Me.DataGridView1.AllowUserToDeleteRows = False
		DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
		DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
		Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.DataGridView1.Location = New System.Drawing.Point(29, 56)
		Me.DataGridView1.MultiSelect = False
		Me.DataGridView1.Name = "DataGridView1"
		Me.DataGridView1.ReadOnly = True
		DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
		DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
		DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
		Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle3
		Me.DataGridView1.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.DataGridView1.Size = New System.Drawing.Size(470, 510)
		Me.DataGridView1.TabIndex = 3
		'
		'optSORTzkrat
		'
		Me.optSORTzkrat.Location = New System.Drawing.Point(29, 581)
		Me.optSORTzkrat.Name = "optSORTzkrat"
		Me.optSORTzkrat.Size = New System.Drawing.Size(116, 18)
		Me.optSORTzkrat.TabIndex = 4
		Me.optSORTzkrat.Text = "podle Zkratek"
		Me.optSORTzkrat.UseVisualStyleBackColor = True
		'
		'optSORTnazev
		'
		Me.optSORTnazev.Checked = True
		Me.optSORTnazev.Location = New System.Drawing.Point(167, 581)
		Me.optSORTnazev.Name = "optSORTnazev"
		Me.optSORTnazev.Size = New System.Drawing.Size(128, 18)
		Me.optSORTnazev.TabIndex = 5
		Me.optSORTnazev.TabStop = True
		Me.optSORTnazev.Text = "podle Názvů"
		Me.optSORTnazev.UseVisualStyleBackColor = True
		'
		'butDetail
		'
		Me.butDetail.Location = New System.Drawing.Point(309, 576)
		Me.butDetail.Name = "butDetail"
		Me.butDetail.Size = New System.Drawing.Size(190, 29)
		Me.butDetail.TabIndex = 12
		Me.butDetail.Text = "Detail"
		Me.butDetail.UseVisualStyleBackColor = True
		'
		'frmMDIstates
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(534, 614)
		Me.Controls.Add(Me.butDetail)
		Me.Controls.Add(Me.labSeznStatu)
		Me.Controls.Add(Me.optSORTnazev)
		Me.Controls.Add(Me.optSORTzkrat)
		Me.Controls.Add(Me.DataGridView1)
		Me.Controls.Add(Me.labRegion)
		Me.Name = "frmMDIstates"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Seznam států"
		CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents labSeznStatu As System.Windows.Forms.Label
	Friend WithEvents labRegion As System.Windows.Forms.Label
	Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
	Friend WithEvents optSORTzkrat As System.Windows.Forms.RadioButton
	Friend WithEvents optSORTnazev As System.Windows.Forms.RadioButton
	Friend WithEvents butDetail As System.Windows.Forms.Button
End Class
