<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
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
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.labUserName = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.labPassword = New System.Windows.Forms.Label()
        Me.butLogin = New System.Windows.Forms.Button()
        Me.txtInfo2 = New System.Windows.Forms.TextBox()
        Me.labInfo = New System.Windows.Forms.Label()
        Me.txtInfo1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtUserName
        '
        Me.txtUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtUserName.Location = New System.Drawing.Point(301, 41)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(145, 23)
        Me.txtUserName.TabIndex = 0
        '
        'labUserName
        '
        Me.labUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labUserName.Location = New System.Drawing.Point(6, 42)
        Me.labUserName.Name = "labUserName"
        Me.labUserName.Size = New System.Drawing.Size(302, 17)
        Me.labUserName.TabIndex = 1
        Me.labUserName.Text = "UserName ( BetFair ) : "
        Me.labUserName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(301, 86)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(145, 26)
        Me.txtPassword.TabIndex = 2
        '
        'labPassword
        '
        Me.labPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labPassword.Location = New System.Drawing.Point(6, 88)
        Me.labPassword.Name = "labPassword"
        Me.labPassword.Size = New System.Drawing.Size(302, 17)
        Me.labPassword.TabIndex = 3
        Me.labPassword.Text = "Password ( BetFair ) : "
        Me.labPassword.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'butLogin
        '
        Me.butLogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butLogin.Location = New System.Drawing.Point(469, 131)
        Me.butLogin.Name = "butLogin"
        Me.butLogin.Size = New System.Drawing.Size(83, 31)
        Me.butLogin.TabIndex = 4
        Me.butLogin.Text = "Login"
        Me.butLogin.UseVisualStyleBackColor = True
        '
        'txtInfo2
        '
        Me.txtInfo2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtInfo2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInfo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtInfo2.Location = New System.Drawing.Point(7, 152)
        Me.txtInfo2.Multiline = True
        Me.txtInfo2.Name = "txtInfo2"
        Me.txtInfo2.ReadOnly = True
        Me.txtInfo2.Size = New System.Drawing.Size(455, 20)
        Me.txtInfo2.TabIndex = 5
        Me.txtInfo2.Text = "Info2"
        Me.txtInfo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labInfo
        '
        Me.labInfo.Location = New System.Drawing.Point(4, 171)
        Me.labInfo.Name = "labInfo"
        Me.labInfo.Size = New System.Drawing.Size(557, 49)
        Me.labInfo.TabIndex = 6
        Me.labInfo.Text = "Info o Username, Password"
        Me.labInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtInfo1
        '
        Me.txtInfo1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtInfo1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInfo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtInfo1.Location = New System.Drawing.Point(7, 127)
        Me.txtInfo1.Multiline = True
        Me.txtInfo1.Name = "txtInfo1"
        Me.txtInfo1.ReadOnly = True
        Me.txtInfo1.Size = New System.Drawing.Size(455, 20)
        Me.txtInfo1.TabIndex = 7
        Me.txtInfo1.Text = "Info1"
        Me.txtInfo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(567, 225)
        Me.Controls.Add(Me.txtInfo1)
        Me.Controls.Add(Me.labInfo)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.butLogin)
        Me.Controls.Add(Me.labPassword)
        Me.Controls.Add(Me.labUserName)
        Me.Controls.Add(Me.txtInfo2)
        Me.KeyPreview = True
        Me.Name = "frmLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmLogin"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents labUserName As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents labPassword As System.Windows.Forms.Label
    Friend WithEvents butLogin As System.Windows.Forms.Button
    Friend WithEvents txtInfo2 As System.Windows.Forms.TextBox
    Friend WithEvents labInfo As System.Windows.Forms.Label
    Friend WithEvents txtInfo1 As System.Windows.Forms.TextBox
End Class
