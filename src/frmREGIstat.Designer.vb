<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegiStat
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBoxREGI = New System.Windows.Forms.GroupBox()
        Me.labAME = New System.Windows.Forms.Label()
        Me.optREGIamerika = New System.Windows.Forms.RadioButton()
        Me.optREGIasie = New System.Windows.Forms.RadioButton()
        Me.optREGIafrika = New System.Windows.Forms.RadioButton()
        Me.optREGIevropa = New System.Windows.Forms.RadioButton()
        Me.labEUR = New System.Windows.Forms.Label()
        Me.labAFR = New System.Windows.Forms.Label()
        Me.labASI = New System.Windows.Forms.Label()
        Me.dgStaty = New System.Windows.Forms.DataGridView()
        Me.optSORTnazev = New System.Windows.Forms.RadioButton()
        Me.optSORTkody = New System.Windows.Forms.RadioButton()
        Me.butOK = New System.Windows.Forms.Button()
        Me.txtRegSta8 = New System.Windows.Forms.TextBox()
        Me.txtRegSta7 = New System.Windows.Forms.TextBox()
        Me.txtRegSta6 = New System.Windows.Forms.TextBox()
        Me.txtRegSta5 = New System.Windows.Forms.TextBox()
        Me.txtRegSta4 = New System.Windows.Forms.TextBox()
        Me.txtRegSta3 = New System.Windows.Forms.TextBox()
        Me.txtRegSta2 = New System.Windows.Forms.TextBox()
        Me.txtRegSta1 = New System.Windows.Forms.TextBox()
        Me.txtRegSta0 = New System.Windows.Forms.TextBox()
        Me.GroupBoxREGI.SuspendLayout()
        CType(Me.dgStaty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBoxREGI
        '
        Me.GroupBoxREGI.Controls.Add(Me.labAME)
        Me.GroupBoxREGI.Controls.Add(Me.optREGIamerika)
        Me.GroupBoxREGI.Controls.Add(Me.optREGIasie)
        Me.GroupBoxREGI.Controls.Add(Me.optREGIafrika)
        Me.GroupBoxREGI.Controls.Add(Me.optREGIevropa)
        Me.GroupBoxREGI.Controls.Add(Me.labEUR)
        Me.GroupBoxREGI.Controls.Add(Me.labAFR)
        Me.GroupBoxREGI.Controls.Add(Me.labASI)
        Me.GroupBoxREGI.Location = New System.Drawing.Point(23, 17)
        Me.GroupBoxREGI.Name = "GroupBoxREGI"
        Me.GroupBoxREGI.Size = New System.Drawing.Size(218, 83)
        Me.GroupBoxREGI.TabIndex = 0
        Me.GroupBoxREGI.TabStop = False
        Me.GroupBoxREGI.Text = " Region : "
        '
        'labAME
        '
        Me.labAME.Location = New System.Drawing.Point(116, 49)
        Me.labAME.Name = "labAME"
        Me.labAME.Size = New System.Drawing.Size(33, 17)
        Me.labAME.TabIndex = 7
        Me.labAME.Text = "AME"
        Me.labAME.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'optREGIamerika
        '
        Me.optREGIamerika.Location = New System.Drawing.Point(149, 48)
        Me.optREGIamerika.Name = "optREGIamerika"
        Me.optREGIamerika.Size = New System.Drawing.Size(63, 17)
        Me.optREGIamerika.TabIndex = 3
        Me.optREGIamerika.Text = "Amerika"
        Me.optREGIamerika.UseVisualStyleBackColor = True
        '
        'optREGIasie
        '
        Me.optREGIasie.Location = New System.Drawing.Point(149, 21)
        Me.optREGIasie.Name = "optREGIasie"
        Me.optREGIasie.Size = New System.Drawing.Size(63, 17)
        Me.optREGIasie.TabIndex = 2
        Me.optREGIasie.Text = "Asie"
        Me.optREGIasie.UseVisualStyleBackColor = True
        '
        'optREGIafrika
        '
        Me.optREGIafrika.Location = New System.Drawing.Point(40, 48)
        Me.optREGIafrika.Name = "optREGIafrika"
        Me.optREGIafrika.Size = New System.Drawing.Size(62, 17)
        Me.optREGIafrika.TabIndex = 1
        Me.optREGIafrika.Text = "Afrika"
        Me.optREGIafrika.UseVisualStyleBackColor = True
        '
        'optREGIevropa
        '
        Me.optREGIevropa.Checked = True
        Me.optREGIevropa.Location = New System.Drawing.Point(40, 21)
        Me.optREGIevropa.Name = "optREGIevropa"
        Me.optREGIevropa.Size = New System.Drawing.Size(62, 17)
        Me.optREGIevropa.TabIndex = 0
        Me.optREGIevropa.TabStop = True
        Me.optREGIevropa.Text = "Evropa"
        Me.optREGIevropa.UseVisualStyleBackColor = True
        '
        'labEUR
        '
        Me.labEUR.Location = New System.Drawing.Point(8, 21)
        Me.labEUR.Name = "labEUR"
        Me.labEUR.Size = New System.Drawing.Size(33, 17)
        Me.labEUR.TabIndex = 4
        Me.labEUR.Text = "EUR"
        Me.labEUR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labAFR
        '
        Me.labAFR.Location = New System.Drawing.Point(8, 48)
        Me.labAFR.Name = "labAFR"
        Me.labAFR.Size = New System.Drawing.Size(33, 17)
        Me.labAFR.TabIndex = 5
        Me.labAFR.Text = "AFR"
        Me.labAFR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labASI
        '
        Me.labASI.Location = New System.Drawing.Point(115, 21)
        Me.labASI.Name = "labASI"
        Me.labASI.Size = New System.Drawing.Size(33, 17)
        Me.labASI.TabIndex = 6
        Me.labASI.Text = "ASI"
        Me.labASI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgStaty
        '
        Me.dgStaty.AllowUserToAddRows = False
        Me.dgStaty.AllowUserToDeleteRows = False
        Me.dgStaty.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgStaty.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgStaty.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.dgStaty.ColumnHeadersHeight = 14
        Me.dgStaty.Location = New System.Drawing.Point(15, 132)
        Me.dgStaty.Name = "dgStaty"
        Me.dgStaty.ReadOnly = True
        Me.dgStaty.RowHeadersVisible = False
        Me.dgStaty.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.dgStaty.RowTemplate.Height = 18
        Me.dgStaty.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgStaty.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgStaty.Size = New System.Drawing.Size(242, 433)
        Me.dgStaty.TabIndex = 4
        '
        'optSORTnazev
        '
        Me.optSORTnazev.Checked = True
        Me.optSORTnazev.Location = New System.Drawing.Point(150, 108)
        Me.optSORTnazev.Name = "optSORTnazev"
        Me.optSORTnazev.Size = New System.Drawing.Size(112, 18)
        Me.optSORTnazev.TabIndex = 12
        Me.optSORTnazev.TabStop = True
        Me.optSORTnazev.Text = "podle Názvů"
        Me.optSORTnazev.UseVisualStyleBackColor = True
        '
        'optSORTkody
        '
        Me.optSORTkody.Location = New System.Drawing.Point(31, 108)
        Me.optSORTkody.Name = "optSORTkody"
        Me.optSORTkody.Size = New System.Drawing.Size(104, 18)
        Me.optSORTkody.TabIndex = 11
        Me.optSORTkody.Text = "podle Kódů"
        Me.optSORTkody.UseVisualStyleBackColor = True
        '
        'butOK
        '
        Me.butOK.Location = New System.Drawing.Point(194, 603)
        Me.butOK.Name = "butOK"
        Me.butOK.Size = New System.Drawing.Size(46, 23)
        Me.butOK.TabIndex = 13
        Me.butOK.Text = "OK"
        Me.butOK.UseVisualStyleBackColor = True
        '
        'txtRegSta8
        '
        Me.txtRegSta8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRegSta8.Location = New System.Drawing.Point(102, 627)
        Me.txtRegSta8.Name = "txtRegSta8"
        Me.txtRegSta8.ReadOnly = True
        Me.txtRegSta8.Size = New System.Drawing.Size(34, 20)
        Me.txtRegSta8.TabIndex = 25
        '
        'txtRegSta7
        '
        Me.txtRegSta7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRegSta7.Location = New System.Drawing.Point(65, 627)
        Me.txtRegSta7.Name = "txtRegSta7"
        Me.txtRegSta7.ReadOnly = True
        Me.txtRegSta7.Size = New System.Drawing.Size(34, 20)
        Me.txtRegSta7.TabIndex = 24
        '
        'txtRegSta6
        '
        Me.txtRegSta6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRegSta6.Location = New System.Drawing.Point(28, 627)
        Me.txtRegSta6.Name = "txtRegSta6"
        Me.txtRegSta6.ReadOnly = True
        Me.txtRegSta6.Size = New System.Drawing.Size(34, 20)
        Me.txtRegSta6.TabIndex = 23
        '
        'txtRegSta5
        '
        Me.txtRegSta5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRegSta5.Location = New System.Drawing.Point(102, 603)
        Me.txtRegSta5.Name = "txtRegSta5"
        Me.txtRegSta5.ReadOnly = True
        Me.txtRegSta5.Size = New System.Drawing.Size(34, 20)
        Me.txtRegSta5.TabIndex = 22
        '
        'txtRegSta4
        '
        Me.txtRegSta4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRegSta4.Location = New System.Drawing.Point(65, 603)
        Me.txtRegSta4.Name = "txtRegSta4"
        Me.txtRegSta4.ReadOnly = True
        Me.txtRegSta4.Size = New System.Drawing.Size(34, 20)
        Me.txtRegSta4.TabIndex = 21
        '
        'txtRegSta3
        '
        Me.txtRegSta3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRegSta3.Location = New System.Drawing.Point(28, 603)
        Me.txtRegSta3.Name = "txtRegSta3"
        Me.txtRegSta3.ReadOnly = True
        Me.txtRegSta3.Size = New System.Drawing.Size(34, 20)
        Me.txtRegSta3.TabIndex = 20
        '
        'txtRegSta2
        '
        Me.txtRegSta2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRegSta2.Location = New System.Drawing.Point(102, 579)
        Me.txtRegSta2.Name = "txtRegSta2"
        Me.txtRegSta2.ReadOnly = True
        Me.txtRegSta2.Size = New System.Drawing.Size(34, 20)
        Me.txtRegSta2.TabIndex = 19
        '
        'txtRegSta1
        '
        Me.txtRegSta1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRegSta1.Location = New System.Drawing.Point(65, 579)
        Me.txtRegSta1.Name = "txtRegSta1"
        Me.txtRegSta1.ReadOnly = True
        Me.txtRegSta1.Size = New System.Drawing.Size(34, 20)
        Me.txtRegSta1.TabIndex = 18
        '
        'txtRegSta0
        '
        Me.txtRegSta0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRegSta0.Location = New System.Drawing.Point(28, 579)
        Me.txtRegSta0.Name = "txtRegSta0"
        Me.txtRegSta0.ReadOnly = True
        Me.txtRegSta0.Size = New System.Drawing.Size(34, 20)
        Me.txtRegSta0.TabIndex = 17
        '
        'frmRegiStat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(272, 655)
        Me.Controls.Add(Me.txtRegSta8)
        Me.Controls.Add(Me.txtRegSta7)
        Me.Controls.Add(Me.txtRegSta6)
        Me.Controls.Add(Me.txtRegSta5)
        Me.Controls.Add(Me.txtRegSta4)
        Me.Controls.Add(Me.txtRegSta3)
        Me.Controls.Add(Me.txtRegSta2)
        Me.Controls.Add(Me.txtRegSta1)
        Me.Controls.Add(Me.txtRegSta0)
        Me.Controls.Add(Me.butOK)
        Me.Controls.Add(Me.optSORTnazev)
        Me.Controls.Add(Me.optSORTkody)
        Me.Controls.Add(Me.dgStaty)
        Me.Controls.Add(Me.GroupBoxREGI)
        Me.Name = "frmRegiStat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "  Volba Regiony / Státy : "
        Me.GroupBoxREGI.ResumeLayout(False)
        CType(Me.dgStaty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBoxREGI As System.Windows.Forms.GroupBox
    Friend WithEvents optREGIasie As System.Windows.Forms.RadioButton
    Friend WithEvents optREGIafrika As System.Windows.Forms.RadioButton
    Friend WithEvents optREGIevropa As System.Windows.Forms.RadioButton
    Friend WithEvents optREGIamerika As System.Windows.Forms.RadioButton
    Friend WithEvents dgStaty As System.Windows.Forms.DataGridView
    Friend WithEvents optSORTnazev As System.Windows.Forms.RadioButton
    Friend WithEvents optSORTkody As System.Windows.Forms.RadioButton
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents txtRegSta8 As System.Windows.Forms.TextBox
    Friend WithEvents txtRegSta7 As System.Windows.Forms.TextBox
    Friend WithEvents txtRegSta6 As System.Windows.Forms.TextBox
    Friend WithEvents txtRegSta5 As System.Windows.Forms.TextBox
    Friend WithEvents txtRegSta4 As System.Windows.Forms.TextBox
    Friend WithEvents txtRegSta3 As System.Windows.Forms.TextBox
    Friend WithEvents txtRegSta2 As System.Windows.Forms.TextBox
    Friend WithEvents txtRegSta1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRegSta0 As System.Windows.Forms.TextBox
    Friend WithEvents labEUR As System.Windows.Forms.Label
    Friend WithEvents labAME As System.Windows.Forms.Label
    Friend WithEvents labAFR As System.Windows.Forms.Label
    Friend WithEvents labASI As System.Windows.Forms.Label
End Class
