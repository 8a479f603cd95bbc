<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfoSureBets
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
        Me.labZapas = New System.Windows.Forms.Label()
        Me.txtTeam1 = New System.Windows.Forms.TextBox()
        Me.txtTeam2 = New System.Windows.Forms.TextBox()
        Me.labVsadit = New System.Windows.Forms.Label()
        Me.txtVsadit1 = New System.Windows.Forms.TextBox()
        Me.txtVyhraDet = New System.Windows.Forms.TextBox()
        Me.labVyhraDet = New System.Windows.Forms.Label()
        Me.txtVsadit2 = New System.Windows.Forms.TextBox()
        Me.txtVklad = New System.Windows.Forms.TextBox()
        Me.labVklad = New System.Windows.Forms.Label()
        Me.labVkladMena = New System.Windows.Forms.Label()
        Me.labRuceniMena = New System.Windows.Forms.Label()
        Me.txtRuceni = New System.Windows.Forms.TextBox()
        Me.labRuceni = New System.Windows.Forms.Label()
        Me.labCoverOutcome = New System.Windows.Forms.Label()
        Me.labBookExchNazUpl = New System.Windows.Forms.Label()
        Me.labBookExch = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'labZapas
        '
        Me.labZapas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labZapas.Location = New System.Drawing.Point(6, 41)
        Me.labZapas.Name = "labZapas"
        Me.labZapas.Size = New System.Drawing.Size(57, 19)
        Me.labZapas.TabIndex = 0
        Me.labZapas.Text = "Zápas : "
        Me.labZapas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTeam1
        '
        Me.txtTeam1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtTeam1.Location = New System.Drawing.Point(60, 40)
        Me.txtTeam1.Name = "txtTeam1"
        Me.txtTeam1.Size = New System.Drawing.Size(162, 21)
        Me.txtTeam1.TabIndex = 1
        '
        'txtTeam2
        '
        Me.txtTeam2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtTeam2.Location = New System.Drawing.Point(60, 63)
        Me.txtTeam2.Name = "txtTeam2"
        Me.txtTeam2.Size = New System.Drawing.Size(162, 21)
        Me.txtTeam2.TabIndex = 2
        '
        'labVsadit
        '
        Me.labVsadit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labVsadit.Location = New System.Drawing.Point(6, 111)
        Me.labVsadit.Name = "labVsadit"
        Me.labVsadit.Size = New System.Drawing.Size(57, 19)
        Me.labVsadit.TabIndex = 3
        Me.labVsadit.Text = "Vsadit : "
        Me.labVsadit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtVsadit1
        '
        Me.txtVsadit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVsadit1.Location = New System.Drawing.Point(60, 110)
        Me.txtVsadit1.Name = "txtVsadit1"
        Me.txtVsadit1.Size = New System.Drawing.Size(162, 21)
        Me.txtVsadit1.TabIndex = 4
        '
        'txtVyhraDet
        '
        Me.txtVyhraDet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVyhraDet.Location = New System.Drawing.Point(3, 235)
        Me.txtVyhraDet.Multiline = True
        Me.txtVyhraDet.Name = "txtVyhraDet"
        Me.txtVyhraDet.Size = New System.Drawing.Size(221, 76)
        Me.txtVyhraDet.TabIndex = 5
        '
        'labVyhraDet
        '
        Me.labVyhraDet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labVyhraDet.Location = New System.Drawing.Point(12, 213)
        Me.labVyhraDet.Name = "labVyhraDet"
        Me.labVyhraDet.Size = New System.Drawing.Size(60, 19)
        Me.labVyhraDet.TabIndex = 6
        Me.labVyhraDet.Text = "Výhra : "
        Me.labVyhraDet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVsadit2
        '
        Me.txtVsadit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVsadit2.Location = New System.Drawing.Point(18, 134)
        Me.txtVsadit2.Name = "txtVsadit2"
        Me.txtVsadit2.Size = New System.Drawing.Size(204, 21)
        Me.txtVsadit2.TabIndex = 7
        Me.txtVsadit2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVklad
        '
        Me.txtVklad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVklad.Location = New System.Drawing.Point(115, 165)
        Me.txtVklad.Name = "txtVklad"
        Me.txtVklad.Size = New System.Drawing.Size(75, 21)
        Me.txtVklad.TabIndex = 9
        Me.txtVklad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labVklad
        '
        Me.labVklad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labVklad.Location = New System.Drawing.Point(12, 165)
        Me.labVklad.Name = "labVklad"
        Me.labVklad.Size = New System.Drawing.Size(106, 19)
        Me.labVklad.TabIndex = 8
        Me.labVklad.Text = "Vklad : "
        Me.labVklad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labVkladMena
        '
        Me.labVkladMena.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labVkladMena.Location = New System.Drawing.Point(192, 166)
        Me.labVkladMena.Name = "labVkladMena"
        Me.labVkladMena.Size = New System.Drawing.Size(30, 19)
        Me.labVkladMena.TabIndex = 10
        Me.labVkladMena.Text = "Eur"
        Me.labVkladMena.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labRuceniMena
        '
        Me.labRuceniMena.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labRuceniMena.Location = New System.Drawing.Point(192, 193)
        Me.labRuceniMena.Name = "labRuceniMena"
        Me.labRuceniMena.Size = New System.Drawing.Size(30, 19)
        Me.labRuceniMena.TabIndex = 13
        Me.labRuceniMena.Text = "Eur"
        Me.labRuceniMena.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRuceni
        '
        Me.txtRuceni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRuceni.ForeColor = System.Drawing.Color.Fuchsia
        Me.txtRuceni.Location = New System.Drawing.Point(115, 192)
        Me.txtRuceni.Name = "txtRuceni"
        Me.txtRuceni.Size = New System.Drawing.Size(75, 21)
        Me.txtRuceni.TabIndex = 12
        Me.txtRuceni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labRuceni
        '
        Me.labRuceni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labRuceni.Location = New System.Drawing.Point(12, 192)
        Me.labRuceni.Name = "labRuceni"
        Me.labRuceni.Size = New System.Drawing.Size(106, 19)
        Me.labRuceni.TabIndex = 11
        Me.labRuceni.Text = "Ručení : "
        Me.labRuceni.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labCoverOutcome
        '
        Me.labCoverOutcome.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labCoverOutcome.ForeColor = System.Drawing.Color.Blue
        Me.labCoverOutcome.Location = New System.Drawing.Point(62, 86)
        Me.labCoverOutcome.Name = "labCoverOutcome"
        Me.labCoverOutcome.Size = New System.Drawing.Size(159, 20)
        Me.labCoverOutcome.TabIndex = 14
        Me.labCoverOutcome.Text = "pokrýt TipX"
        Me.labCoverOutcome.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labBookExchNazUpl
        '
        Me.labBookExchNazUpl.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labBookExchNazUpl.ForeColor = System.Drawing.Color.Blue
        Me.labBookExchNazUpl.Location = New System.Drawing.Point(4, 17)
        Me.labBookExchNazUpl.Name = "labBookExchNazUpl"
        Me.labBookExchNazUpl.Size = New System.Drawing.Size(216, 20)
        Me.labBookExchNazUpl.TabIndex = 15
        Me.labBookExchNazUpl.Text = "Úplný název"
        Me.labBookExchNazUpl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labBookExch
        '
        Me.labBookExch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labBookExch.Location = New System.Drawing.Point(14, 1)
        Me.labBookExch.Name = "labBookExch"
        Me.labBookExch.Size = New System.Drawing.Size(153, 19)
        Me.labBookExch.TabIndex = 16
        Me.labBookExch.Text = "Sázková kancelář : "
        Me.labBookExch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmInfoSureBets
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(227, 315)
        Me.Controls.Add(Me.labBookExch)
        Me.Controls.Add(Me.labBookExchNazUpl)
        Me.Controls.Add(Me.labCoverOutcome)
        Me.Controls.Add(Me.labRuceniMena)
        Me.Controls.Add(Me.txtRuceni)
        Me.Controls.Add(Me.labVkladMena)
        Me.Controls.Add(Me.txtVklad)
        Me.Controls.Add(Me.labVklad)
        Me.Controls.Add(Me.txtVsadit2)
        Me.Controls.Add(Me.labVyhraDet)
        Me.Controls.Add(Me.txtVyhraDet)
        Me.Controls.Add(Me.txtVsadit1)
        Me.Controls.Add(Me.labVsadit)
        Me.Controls.Add(Me.txtTeam2)
        Me.Controls.Add(Me.txtTeam1)
        Me.Controls.Add(Me.labZapas)
        Me.Controls.Add(Me.labRuceni)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInfoSureBets"
        Me.Text = "Info - SureBets"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents labZapas As System.Windows.Forms.Label
    Friend WithEvents txtTeam1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTeam2 As System.Windows.Forms.TextBox
    Friend WithEvents labVsadit As System.Windows.Forms.Label
    Friend WithEvents txtVsadit1 As System.Windows.Forms.TextBox
    Friend WithEvents txtVyhraDet As System.Windows.Forms.TextBox
    Friend WithEvents labVyhraDet As System.Windows.Forms.Label
    Friend WithEvents txtVsadit2 As System.Windows.Forms.TextBox
    Friend WithEvents txtVklad As System.Windows.Forms.TextBox
    Friend WithEvents labVklad As System.Windows.Forms.Label
    Friend WithEvents labVkladMena As System.Windows.Forms.Label
    Friend WithEvents labRuceniMena As System.Windows.Forms.Label
    Friend WithEvents txtRuceni As System.Windows.Forms.TextBox
    Friend WithEvents labRuceni As System.Windows.Forms.Label
    Friend WithEvents labCoverOutcome As System.Windows.Forms.Label
    Friend WithEvents labBookExchNazUpl As System.Windows.Forms.Label
    Friend WithEvents labBookExch As System.Windows.Forms.Label
End Class
