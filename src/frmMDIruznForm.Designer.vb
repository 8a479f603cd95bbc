<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIruznForm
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.labNadpis1 = New System.Windows.Forms.Label()
        Me.GroupBoxIN = New System.Windows.Forms.GroupBox()
        Me.labRiskToWin = New System.Windows.Forms.Label()
        Me.butPrepocti = New System.Windows.Forms.Button()
        Me.labKurzIN = New System.Windows.Forms.Label()
        Me.txtKurzIN = New System.Windows.Forms.TextBox()
        Me.cmbFormatIN = New System.Windows.Forms.ComboBox()
        Me.GroupBoxOUT = New System.Windows.Forms.GroupBox()
        Me.labKurzOut4 = New System.Windows.Forms.Label()
        Me.txtKurzOut4 = New System.Windows.Forms.TextBox()
        Me.labKurzOut3 = New System.Windows.Forms.Label()
        Me.txtKurzOut3 = New System.Windows.Forms.TextBox()
        Me.labKurzOut2 = New System.Windows.Forms.Label()
        Me.txtKurzOut2 = New System.Windows.Forms.TextBox()
        Me.labKurzOut1 = New System.Windows.Forms.Label()
        Me.txtKurzOut1 = New System.Windows.Forms.TextBox()
        Me.labKurzOut0 = New System.Windows.Forms.Label()
        Me.txtKurzOut0 = New System.Windows.Forms.TextBox()
        Me.labNadpis2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBoxIN.SuspendLayout()
        Me.GroupBoxOUT.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        '
        'labNadpis1
        '
        Me.labNadpis1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labNadpis1.Location = New System.Drawing.Point(2, 9)
        Me.labNadpis1.Name = "labNadpis1"
        Me.labNadpis1.Size = New System.Drawing.Size(354, 21)
        Me.labNadpis1.TabIndex = 16
        Me.labNadpis1.Text = "Přepočty Kurzů"
        Me.labNadpis1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labNadpis1.UseWaitCursor = True
        '
        'GroupBoxIN
        '
        Me.GroupBoxIN.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBoxIN.Controls.Add(Me.labRiskToWin)
        Me.GroupBoxIN.Controls.Add(Me.butPrepocti)
        Me.GroupBoxIN.Controls.Add(Me.labKurzIN)
        Me.GroupBoxIN.Controls.Add(Me.txtKurzIN)
        Me.GroupBoxIN.Controls.Add(Me.cmbFormatIN)
        Me.GroupBoxIN.Location = New System.Drawing.Point(16, 63)
        Me.GroupBoxIN.Name = "GroupBoxIN"
        Me.GroupBoxIN.Size = New System.Drawing.Size(334, 76)
        Me.GroupBoxIN.TabIndex = 17
        Me.GroupBoxIN.TabStop = False
        Me.GroupBoxIN.Text = "  Vstupní hodnota pro přepočet :  "
        Me.GroupBoxIN.UseWaitCursor = True
        '
        'labRiskToWin
        '
        Me.labRiskToWin.Location = New System.Drawing.Point(185, 48)
        Me.labRiskToWin.Name = "labRiskToWin"
        Me.labRiskToWin.Size = New System.Drawing.Size(144, 17)
        Me.labRiskToWin.TabIndex = 4
        Me.labRiskToWin.Text = "Risk_To_Win"
        Me.labRiskToWin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labRiskToWin.UseWaitCursor = True
        '
        'butPrepocti
        '
        Me.butPrepocti.Location = New System.Drawing.Point(210, 17)
        Me.butPrepocti.Name = "butPrepocti"
        Me.butPrepocti.Size = New System.Drawing.Size(116, 24)
        Me.butPrepocti.TabIndex = 3
        Me.butPrepocti.Text = "Přepočti kurz"
        Me.butPrepocti.UseVisualStyleBackColor = True
        Me.butPrepocti.UseWaitCursor = True
        '
        'labKurzIN
        '
        Me.labKurzIN.Location = New System.Drawing.Point(6, 46)
        Me.labKurzIN.Name = "labKurzIN"
        Me.labKurzIN.Size = New System.Drawing.Size(104, 18)
        Me.labKurzIN.TabIndex = 2
        Me.labKurzIN.Text = "Kurz :"
        Me.labKurzIN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.labKurzIN.UseWaitCursor = True
        '
        'txtKurzIN
        '
        Me.txtKurzIN.Location = New System.Drawing.Point(110, 46)
        Me.txtKurzIN.Name = "txtKurzIN"
        Me.txtKurzIN.Size = New System.Drawing.Size(69, 20)
        Me.txtKurzIN.TabIndex = 1
        Me.txtKurzIN.UseWaitCursor = True
        '
        'cmbFormatIN
        '
        Me.cmbFormatIN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFormatIN.FormattingEnabled = True
        Me.cmbFormatIN.Items.AddRange(New Object() {"Americký (decimální)", "Britský (zlomkový)", "Evropský (decimální)", ""})
        Me.cmbFormatIN.Location = New System.Drawing.Point(46, 20)
        Me.cmbFormatIN.Name = "cmbFormatIN"
        Me.cmbFormatIN.Size = New System.Drawing.Size(145, 21)
        Me.cmbFormatIN.TabIndex = 0
        Me.cmbFormatIN.UseWaitCursor = True
        '
        'GroupBoxOUT
        '
        Me.GroupBoxOUT.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBoxOUT.Controls.Add(Me.labKurzOut4)
        Me.GroupBoxOUT.Controls.Add(Me.txtKurzOut4)
        Me.GroupBoxOUT.Controls.Add(Me.labKurzOut3)
        Me.GroupBoxOUT.Controls.Add(Me.txtKurzOut3)
        Me.GroupBoxOUT.Controls.Add(Me.labKurzOut2)
        Me.GroupBoxOUT.Controls.Add(Me.txtKurzOut2)
        Me.GroupBoxOUT.Controls.Add(Me.labKurzOut1)
        Me.GroupBoxOUT.Controls.Add(Me.txtKurzOut1)
        Me.GroupBoxOUT.Controls.Add(Me.labKurzOut0)
        Me.GroupBoxOUT.Controls.Add(Me.txtKurzOut0)
        Me.GroupBoxOUT.Location = New System.Drawing.Point(73, 154)
        Me.GroupBoxOUT.Name = "GroupBoxOUT"
        Me.GroupBoxOUT.Size = New System.Drawing.Size(277, 195)
        Me.GroupBoxOUT.TabIndex = 18
        Me.GroupBoxOUT.TabStop = False
        Me.GroupBoxOUT.Text = " Přepočet kurzu do jiných formátů vyjádření "
        Me.GroupBoxOUT.UseWaitCursor = True
        '
        'labKurzOut4
        '
        Me.labKurzOut4.Location = New System.Drawing.Point(68, 163)
        Me.labKurzOut4.Name = "labKurzOut4"
        Me.labKurzOut4.Size = New System.Drawing.Size(123, 18)
        Me.labKurzOut4.TabIndex = 12
        Me.labKurzOut4.Text = "Formát kurzu4 :"
        Me.labKurzOut4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.labKurzOut4.UseWaitCursor = True
        '
        'txtKurzOut4
        '
        Me.txtKurzOut4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtKurzOut4.Location = New System.Drawing.Point(193, 163)
        Me.txtKurzOut4.Name = "txtKurzOut4"
        Me.txtKurzOut4.ReadOnly = True
        Me.txtKurzOut4.Size = New System.Drawing.Size(69, 20)
        Me.txtKurzOut4.TabIndex = 11
        Me.txtKurzOut4.UseWaitCursor = True
        '
        'labKurzOut3
        '
        Me.labKurzOut3.Location = New System.Drawing.Point(68, 129)
        Me.labKurzOut3.Name = "labKurzOut3"
        Me.labKurzOut3.Size = New System.Drawing.Size(123, 18)
        Me.labKurzOut3.TabIndex = 10
        Me.labKurzOut3.Text = "Formát kurzu3 :"
        Me.labKurzOut3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.labKurzOut3.UseWaitCursor = True
        '
        'txtKurzOut3
        '
        Me.txtKurzOut3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtKurzOut3.Location = New System.Drawing.Point(193, 129)
        Me.txtKurzOut3.Name = "txtKurzOut3"
        Me.txtKurzOut3.ReadOnly = True
        Me.txtKurzOut3.Size = New System.Drawing.Size(69, 20)
        Me.txtKurzOut3.TabIndex = 9
        Me.txtKurzOut3.UseWaitCursor = True
        '
        'labKurzOut2
        '
        Me.labKurzOut2.Location = New System.Drawing.Point(68, 95)
        Me.labKurzOut2.Name = "labKurzOut2"
        Me.labKurzOut2.Size = New System.Drawing.Size(123, 18)
        Me.labKurzOut2.TabIndex = 8
        Me.labKurzOut2.Text = "Formát kurzu2 :"
        Me.labKurzOut2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.labKurzOut2.UseWaitCursor = True
        '
        'txtKurzOut2
        '
        Me.txtKurzOut2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtKurzOut2.Location = New System.Drawing.Point(193, 95)
        Me.txtKurzOut2.Name = "txtKurzOut2"
        Me.txtKurzOut2.ReadOnly = True
        Me.txtKurzOut2.Size = New System.Drawing.Size(69, 20)
        Me.txtKurzOut2.TabIndex = 7
        Me.txtKurzOut2.UseWaitCursor = True
        '
        'labKurzOut1
        '
        Me.labKurzOut1.Location = New System.Drawing.Point(68, 61)
        Me.labKurzOut1.Name = "labKurzOut1"
        Me.labKurzOut1.Size = New System.Drawing.Size(123, 18)
        Me.labKurzOut1.TabIndex = 6
        Me.labKurzOut1.Text = "Formát kurzu1 :"
        Me.labKurzOut1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.labKurzOut1.UseWaitCursor = True
        '
        'txtKurzOut1
        '
        Me.txtKurzOut1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtKurzOut1.Location = New System.Drawing.Point(193, 61)
        Me.txtKurzOut1.Name = "txtKurzOut1"
        Me.txtKurzOut1.ReadOnly = True
        Me.txtKurzOut1.Size = New System.Drawing.Size(69, 20)
        Me.txtKurzOut1.TabIndex = 5
        Me.txtKurzOut1.UseWaitCursor = True
        '
        'labKurzOut0
        '
        Me.labKurzOut0.Location = New System.Drawing.Point(68, 27)
        Me.labKurzOut0.Name = "labKurzOut0"
        Me.labKurzOut0.Size = New System.Drawing.Size(123, 18)
        Me.labKurzOut0.TabIndex = 4
        Me.labKurzOut0.Text = "Formát kurzu0 :"
        Me.labKurzOut0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.labKurzOut0.UseWaitCursor = True
        '
        'txtKurzOut0
        '
        Me.txtKurzOut0.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtKurzOut0.Location = New System.Drawing.Point(193, 27)
        Me.txtKurzOut0.Name = "txtKurzOut0"
        Me.txtKurzOut0.ReadOnly = True
        Me.txtKurzOut0.Size = New System.Drawing.Size(69, 20)
        Me.txtKurzOut0.TabIndex = 3
        Me.txtKurzOut0.UseWaitCursor = True
        '
        'labNadpis2
        '
        Me.labNadpis2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labNadpis2.Location = New System.Drawing.Point(3, 31)
        Me.labNadpis2.Name = "labNadpis2"
        Me.labNadpis2.Size = New System.Drawing.Size(354, 19)
        Me.labNadpis2.TabIndex = 19
        Me.labNadpis2.Text = "( různé formáty )"
        Me.labNadpis2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labNadpis2.UseWaitCursor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(13, 60)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(340, 82)
        Me.Panel1.TabIndex = 34
        Me.Panel1.UseWaitCursor = True
        '
        'frmMDIruznForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(361, 355)
        Me.Controls.Add(Me.labNadpis2)
        Me.Controls.Add(Me.GroupBoxOUT)
        Me.Controls.Add(Me.GroupBoxIN)
        Me.Controls.Add(Me.labNadpis1)
        Me.Controls.Add(Me.Panel1)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(377, 391)
        Me.Name = "frmMDIruznForm"
        Me.Text = "Přepočty kurzů - různé formáty"
        Me.UseWaitCursor = True
        Me.GroupBoxIN.ResumeLayout(False)
        Me.GroupBoxIN.PerformLayout()
        Me.GroupBoxOUT.ResumeLayout(False)
        Me.GroupBoxOUT.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents labNadpis1 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxIN As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxOUT As System.Windows.Forms.GroupBox
    Friend WithEvents cmbFormatIN As System.Windows.Forms.ComboBox
    Friend WithEvents labKurzIN As System.Windows.Forms.Label
    Friend WithEvents txtKurzIN As System.Windows.Forms.TextBox
    Friend WithEvents butPrepocti As System.Windows.Forms.Button
    Friend WithEvents labKurzOut0 As System.Windows.Forms.Label
    Friend WithEvents txtKurzOut0 As System.Windows.Forms.TextBox
    Friend WithEvents labKurzOut2 As System.Windows.Forms.Label
    Friend WithEvents txtKurzOut2 As System.Windows.Forms.TextBox
    Friend WithEvents labKurzOut1 As System.Windows.Forms.Label
    Friend WithEvents txtKurzOut1 As System.Windows.Forms.TextBox
    Friend WithEvents labKurzOut4 As System.Windows.Forms.Label
    Friend WithEvents txtKurzOut4 As System.Windows.Forms.TextBox
    Friend WithEvents labKurzOut3 As System.Windows.Forms.Label
    Friend WithEvents txtKurzOut3 As System.Windows.Forms.TextBox
    Friend WithEvents labNadpis2 As System.Windows.Forms.Label
    Friend WithEvents labRiskToWin As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
