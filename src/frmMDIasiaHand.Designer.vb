<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIasiaHand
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
        Me.GroupBoxIN = New System.Windows.Forms.GroupBox()
        Me.labDom_Hos = New System.Windows.Forms.Label()
        Me.butShow = New System.Windows.Forms.Button()
        Me.txtKurzIN = New System.Windows.Forms.TextBox()
        Me.cmbVysledek = New System.Windows.Forms.ComboBox()
        Me.cmbDruhKurzu = New System.Windows.Forms.ComboBox()
        Me.labDruhKurzu = New System.Windows.Forms.Label()
        Me.labKurz = New System.Windows.Forms.Label()
        Me.labVysledek = New System.Windows.Forms.Label()
        Me.labVkladIn = New System.Windows.Forms.Label()
        Me.txtVkladIN = New System.Windows.Forms.TextBox()
        Me.GroupBoxOUT = New System.Windows.Forms.GroupBox()
        Me.labText0 = New System.Windows.Forms.Label()
        Me.labText2 = New System.Windows.Forms.Label()
        Me.labText1 = New System.Windows.Forms.Label()
        Me.txtVklad2 = New System.Windows.Forms.TextBox()
        Me.txtVklad1 = New System.Windows.Forms.TextBox()
        Me.labHandicap = New System.Windows.Forms.Label()
        Me.labVklad = New System.Windows.Forms.Label()
        Me.txtHand2 = New System.Windows.Forms.TextBox()
        Me.txtHand1 = New System.Windows.Forms.TextBox()
        Me.labNum2 = New System.Windows.Forms.Label()
        Me.labNum1 = New System.Windows.Forms.Label()
        Me.labCelkVyhra = New System.Windows.Forms.Label()
        Me.txtCelkVyhra = New System.Windows.Forms.TextBox()
        Me.labNadpis1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBoxIN.SuspendLayout()
        Me.GroupBoxOUT.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxIN
        '
        Me.GroupBoxIN.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBoxIN.Controls.Add(Me.labDom_Hos)
        Me.GroupBoxIN.Controls.Add(Me.butShow)
        Me.GroupBoxIN.Controls.Add(Me.txtKurzIN)
        Me.GroupBoxIN.Controls.Add(Me.cmbVysledek)
        Me.GroupBoxIN.Controls.Add(Me.cmbDruhKurzu)
        Me.GroupBoxIN.Controls.Add(Me.labDruhKurzu)
        Me.GroupBoxIN.Controls.Add(Me.labKurz)
        Me.GroupBoxIN.Controls.Add(Me.labVysledek)
        Me.GroupBoxIN.Controls.Add(Me.txtVkladIN)
        Me.GroupBoxIN.Controls.Add(Me.labVkladIn)
        Me.GroupBoxIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxIN.Location = New System.Drawing.Point(38, 59)
        Me.GroupBoxIN.Name = "GroupBoxIN"
        Me.GroupBoxIN.Size = New System.Drawing.Size(318, 131)
        Me.GroupBoxIN.TabIndex = 0
        Me.GroupBoxIN.TabStop = False
        Me.GroupBoxIN.Text = " Asijský handicap : "
        '
        'labDom_Hos
        '
        Me.labDom_Hos.Location = New System.Drawing.Point(88, 76)
        Me.labDom_Hos.Name = "labDom_Hos"
        Me.labDom_Hos.Size = New System.Drawing.Size(86, 17)
        Me.labDom_Hos.TabIndex = 10
        Me.labDom_Hos.Text = "_1 ... Domácí"
        Me.labDom_Hos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'butShow
        '
        Me.butShow.Location = New System.Drawing.Point(232, 95)
        Me.butShow.Name = "butShow"
        Me.butShow.Size = New System.Drawing.Size(70, 24)
        Me.butShow.TabIndex = 9
        Me.butShow.Text = "Zobrazit"
        Me.butShow.UseVisualStyleBackColor = True
        '
        'txtKurzIN
        '
        Me.txtKurzIN.Location = New System.Drawing.Point(92, 20)
        Me.txtKurzIN.Name = "txtKurzIN"
        Me.txtKurzIN.Size = New System.Drawing.Size(44, 21)
        Me.txtKurzIN.TabIndex = 4
        Me.txtKurzIN.Text = "1,50"
        '
        'cmbVysledek
        '
        Me.cmbVysledek.FormattingEnabled = True
        Me.cmbVysledek.Location = New System.Drawing.Point(250, 54)
        Me.cmbVysledek.Name = "cmbVysledek"
        Me.cmbVysledek.Size = New System.Drawing.Size(60, 23)
        Me.cmbVysledek.TabIndex = 3
        '
        'cmbDruhKurzu
        '
        Me.cmbDruhKurzu.FormattingEnabled = True
        Me.cmbDruhKurzu.Location = New System.Drawing.Point(87, 54)
        Me.cmbDruhKurzu.Name = "cmbDruhKurzu"
        Me.cmbDruhKurzu.Size = New System.Drawing.Size(90, 23)
        Me.cmbDruhKurzu.TabIndex = 7
        '
        'labDruhKurzu
        '
        Me.labDruhKurzu.Location = New System.Drawing.Point(4, 57)
        Me.labDruhKurzu.Name = "labDruhKurzu"
        Me.labDruhKurzu.Size = New System.Drawing.Size(83, 17)
        Me.labDruhKurzu.TabIndex = 6
        Me.labDruhKurzu.Text = "Druh kurzu :"
        Me.labDruhKurzu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labKurz
        '
        Me.labKurz.Location = New System.Drawing.Point(34, 22)
        Me.labKurz.Name = "labKurz"
        Me.labKurz.Size = New System.Drawing.Size(61, 17)
        Me.labKurz.TabIndex = 5
        Me.labKurz.Text = "Kurz :"
        Me.labKurz.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labVysledek
        '
        Me.labVysledek.Location = New System.Drawing.Point(184, 57)
        Me.labVysledek.Name = "labVysledek"
        Me.labVysledek.Size = New System.Drawing.Size(69, 17)
        Me.labVysledek.TabIndex = 2
        Me.labVysledek.Text = "Výsledek :"
        Me.labVysledek.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labVkladIn
        '
        Me.labVkladIn.Location = New System.Drawing.Point(186, 22)
        Me.labVkladIn.Name = "labVkladIn"
        Me.labVkladIn.Size = New System.Drawing.Size(78, 17)
        Me.labVkladIn.TabIndex = 1
        Me.labVkladIn.Text = "Vklad :"
        Me.labVkladIn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtVkladIN
        '
        Me.txtVkladIN.Location = New System.Drawing.Point(262, 20)
        Me.txtVkladIN.Name = "txtVkladIN"
        Me.txtVkladIN.Size = New System.Drawing.Size(44, 21)
        Me.txtVkladIN.TabIndex = 0
        Me.txtVkladIN.Text = "100"
        '
        'GroupBoxOUT
        '
        Me.GroupBoxOUT.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBoxOUT.Controls.Add(Me.labText0)
        Me.GroupBoxOUT.Controls.Add(Me.labText2)
        Me.GroupBoxOUT.Controls.Add(Me.labText1)
        Me.GroupBoxOUT.Controls.Add(Me.txtVklad2)
        Me.GroupBoxOUT.Controls.Add(Me.txtVklad1)
        Me.GroupBoxOUT.Controls.Add(Me.labHandicap)
        Me.GroupBoxOUT.Controls.Add(Me.labVklad)
        Me.GroupBoxOUT.Controls.Add(Me.txtHand2)
        Me.GroupBoxOUT.Controls.Add(Me.txtHand1)
        Me.GroupBoxOUT.Controls.Add(Me.labNum2)
        Me.GroupBoxOUT.Controls.Add(Me.labNum1)
        Me.GroupBoxOUT.Controls.Add(Me.labCelkVyhra)
        Me.GroupBoxOUT.Controls.Add(Me.txtCelkVyhra)
        Me.GroupBoxOUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxOUT.Location = New System.Drawing.Point(19, 212)
        Me.GroupBoxOUT.Name = "GroupBoxOUT"
        Me.GroupBoxOUT.Size = New System.Drawing.Size(358, 117)
        Me.GroupBoxOUT.TabIndex = 1
        Me.GroupBoxOUT.TabStop = False
        Me.GroupBoxOUT.Text = " Výhry : "
        '
        'labText0
        '
        Me.labText0.Location = New System.Drawing.Point(9, 88)
        Me.labText0.Name = "labText0"
        Me.labText0.Size = New System.Drawing.Size(148, 18)
        Me.labText0.TabIndex = 14
        Me.labText0.Text = "Text0"
        Me.labText0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labText2
        '
        Me.labText2.Location = New System.Drawing.Point(195, 58)
        Me.labText2.Name = "labText2"
        Me.labText2.Size = New System.Drawing.Size(148, 18)
        Me.labText2.TabIndex = 13
        Me.labText2.Text = "Text2"
        '
        'labText1
        '
        Me.labText1.Location = New System.Drawing.Point(195, 33)
        Me.labText1.Name = "labText1"
        Me.labText1.Size = New System.Drawing.Size(148, 18)
        Me.labText1.TabIndex = 12
        Me.labText1.Text = "Text1"
        '
        'txtVklad2
        '
        Me.txtVklad2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtVklad2.Location = New System.Drawing.Point(128, 58)
        Me.txtVklad2.Name = "txtVklad2"
        Me.txtVklad2.Size = New System.Drawing.Size(61, 21)
        Me.txtVklad2.TabIndex = 11
        Me.txtVklad2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVklad1
        '
        Me.txtVklad1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtVklad1.Location = New System.Drawing.Point(128, 33)
        Me.txtVklad1.Name = "txtVklad1"
        Me.txtVklad1.Size = New System.Drawing.Size(61, 21)
        Me.txtVklad1.TabIndex = 10
        Me.txtVklad1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labHandicap
        '
        Me.labHandicap.Location = New System.Drawing.Point(60, 12)
        Me.labHandicap.Name = "labHandicap"
        Me.labHandicap.Size = New System.Drawing.Size(65, 17)
        Me.labHandicap.TabIndex = 9
        Me.labHandicap.Text = "Handicap"
        Me.labHandicap.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labVklad
        '
        Me.labVklad.Location = New System.Drawing.Point(127, 12)
        Me.labVklad.Name = "labVklad"
        Me.labVklad.Size = New System.Drawing.Size(69, 17)
        Me.labVklad.TabIndex = 8
        Me.labVklad.Text = "Vklad"
        Me.labVklad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtHand2
        '
        Me.txtHand2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtHand2.Location = New System.Drawing.Point(62, 58)
        Me.txtHand2.Name = "txtHand2"
        Me.txtHand2.Size = New System.Drawing.Size(59, 21)
        Me.txtHand2.TabIndex = 7
        Me.txtHand2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHand1
        '
        Me.txtHand1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtHand1.Location = New System.Drawing.Point(62, 33)
        Me.txtHand1.Name = "txtHand1"
        Me.txtHand1.Size = New System.Drawing.Size(59, 21)
        Me.txtHand1.TabIndex = 6
        Me.txtHand1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labNum2
        '
        Me.labNum2.Location = New System.Drawing.Point(41, 58)
        Me.labNum2.Name = "labNum2"
        Me.labNum2.Size = New System.Drawing.Size(17, 18)
        Me.labNum2.TabIndex = 5
        Me.labNum2.Text = "2)"
        '
        'labNum1
        '
        Me.labNum1.Location = New System.Drawing.Point(41, 33)
        Me.labNum1.Name = "labNum1"
        Me.labNum1.Size = New System.Drawing.Size(17, 18)
        Me.labNum1.TabIndex = 4
        Me.labNum1.Text = "1)"
        '
        'labCelkVyhra
        '
        Me.labCelkVyhra.Location = New System.Drawing.Point(156, 90)
        Me.labCelkVyhra.Name = "labCelkVyhra"
        Me.labCelkVyhra.Size = New System.Drawing.Size(118, 17)
        Me.labCelkVyhra.TabIndex = 3
        Me.labCelkVyhra.Text = "Celková výhra :"
        Me.labCelkVyhra.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCelkVyhra
        '
        Me.txtCelkVyhra.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtCelkVyhra.Location = New System.Drawing.Point(276, 88)
        Me.txtCelkVyhra.Name = "txtCelkVyhra"
        Me.txtCelkVyhra.Size = New System.Drawing.Size(68, 21)
        Me.txtCelkVyhra.TabIndex = 2
        Me.txtCelkVyhra.Text = "100"
        '
        'labNadpis1
        '
        Me.labNadpis1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labNadpis1.Location = New System.Drawing.Point(4, 17)
        Me.labNadpis1.Name = "labNadpis1"
        Me.labNadpis1.Size = New System.Drawing.Size(393, 21)
        Me.labNadpis1.TabIndex = 17
        Me.labNadpis1.Text = "Asijské handicapy"
        Me.labNadpis1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labNadpis1.UseWaitCursor = True
        '
        'Timer1
        '
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(35, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(324, 137)
        Me.Panel1.TabIndex = 34
        '
        'frmMDIasiaHand
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(402, 354)
        Me.Controls.Add(Me.labNadpis1)
        Me.Controls.Add(Me.GroupBoxOUT)
        Me.Controls.Add(Me.GroupBoxIN)
        Me.Controls.Add(Me.Panel1)
        Me.MaximumSize = New System.Drawing.Size(418, 390)
        Me.Name = "frmMDIasiaHand"
        Me.Text = "Asia"
        Me.GroupBoxIN.ResumeLayout(False)
        Me.GroupBoxIN.PerformLayout()
        Me.GroupBoxOUT.ResumeLayout(False)
        Me.GroupBoxOUT.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxIN As System.Windows.Forms.GroupBox
    Friend WithEvents txtVkladIN As System.Windows.Forms.TextBox
    Friend WithEvents labVysledek As System.Windows.Forms.Label
    Friend WithEvents labVkladIn As System.Windows.Forms.Label
    Friend WithEvents cmbVysledek As System.Windows.Forms.ComboBox
    Friend WithEvents labKurz As System.Windows.Forms.Label
    Friend WithEvents txtKurzIN As System.Windows.Forms.TextBox
    Friend WithEvents cmbDruhKurzu As System.Windows.Forms.ComboBox
    Friend WithEvents labDruhKurzu As System.Windows.Forms.Label
    Friend WithEvents butShow As System.Windows.Forms.Button
    Friend WithEvents GroupBoxOUT As System.Windows.Forms.GroupBox
    Friend WithEvents labCelkVyhra As System.Windows.Forms.Label
    Friend WithEvents txtCelkVyhra As System.Windows.Forms.TextBox
    Friend WithEvents labNadpis1 As System.Windows.Forms.Label
    Friend WithEvents labNum2 As System.Windows.Forms.Label
    Friend WithEvents labNum1 As System.Windows.Forms.Label
    Friend WithEvents txtHand2 As System.Windows.Forms.TextBox
    Friend WithEvents txtHand1 As System.Windows.Forms.TextBox
    Friend WithEvents labVklad As System.Windows.Forms.Label
    Friend WithEvents labHandicap As System.Windows.Forms.Label
    Friend WithEvents txtVklad2 As System.Windows.Forms.TextBox
    Friend WithEvents txtVklad1 As System.Windows.Forms.TextBox
    Friend WithEvents labText1 As System.Windows.Forms.Label
    Friend WithEvents labText2 As System.Windows.Forms.Label
    Friend WithEvents labText0 As System.Windows.Forms.Label
    Friend WithEvents labDom_Hos As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
