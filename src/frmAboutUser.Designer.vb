<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAboutUser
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
    Friend WithEvents TableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents labUser0 As System.Windows.Forms.Label
    Friend WithEvents labUser1 As System.Windows.Forms.Label
    Friend WithEvents labUser3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDescription As System.Windows.Forms.TextBox
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents labUser2 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAboutUser))
        Me.TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel
        Me.labUser4 = New System.Windows.Forms.Label
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.labUser0 = New System.Windows.Forms.Label
        Me.labUser1 = New System.Windows.Forms.Label
        Me.labUser2 = New System.Windows.Forms.Label
        Me.labUser3 = New System.Windows.Forms.Label
        Me.TextBoxDescription = New System.Windows.Forms.TextBox
        Me.OKButton = New System.Windows.Forms.Button
        Me.TableLayoutPanel.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel
        '
        Me.TableLayoutPanel.ColumnCount = 2
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.0!))
        Me.TableLayoutPanel.Controls.Add(Me.labUser4, 0, 4)
        Me.TableLayoutPanel.Controls.Add(Me.LogoPictureBox, 0, 0)
        Me.TableLayoutPanel.Controls.Add(Me.labUser0, 1, 0)
        Me.TableLayoutPanel.Controls.Add(Me.labUser1, 1, 1)
        Me.TableLayoutPanel.Controls.Add(Me.labUser2, 1, 2)
        Me.TableLayoutPanel.Controls.Add(Me.labUser3, 1, 3)
        Me.TableLayoutPanel.Controls.Add(Me.TextBoxDescription, 1, 5)
        Me.TableLayoutPanel.Controls.Add(Me.OKButton, 1, 6)
        Me.TableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel.Location = New System.Drawing.Point(9, 9)
        Me.TableLayoutPanel.Name = "TableLayoutPanel"
        Me.TableLayoutPanel.RowCount = 7
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.Size = New System.Drawing.Size(508, 258)
        Me.TableLayoutPanel.TabIndex = 0
        '
        'labUser4
        '
        Me.labUser4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.labUser4.Location = New System.Drawing.Point(173, 100)
        Me.labUser4.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.labUser4.MaximumSize = New System.Drawing.Size(0, 17)
        Me.labUser4.Name = "labUser4"
        Me.labUser4.Size = New System.Drawing.Size(332, 17)
        Me.labUser4.TabIndex = 1
        Me.labUser4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(3, 3)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.TableLayoutPanel.SetRowSpan(Me.LogoPictureBox, 6)
        Me.LogoPictureBox.Size = New System.Drawing.Size(161, 222)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 0
        Me.LogoPictureBox.TabStop = False
        '
        'labUser0
        '
        Me.labUser0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.labUser0.Location = New System.Drawing.Point(173, 0)
        Me.labUser0.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.labUser0.MaximumSize = New System.Drawing.Size(0, 17)
        Me.labUser0.Name = "labUser0"
        Me.labUser0.Size = New System.Drawing.Size(332, 17)
        Me.labUser0.TabIndex = 0
        Me.labUser0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labUser1
        '
        Me.labUser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.labUser1.Location = New System.Drawing.Point(173, 25)
        Me.labUser1.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.labUser1.MaximumSize = New System.Drawing.Size(0, 17)
        Me.labUser1.Name = "labUser1"
        Me.labUser1.Size = New System.Drawing.Size(332, 17)
        Me.labUser1.TabIndex = 0
        Me.labUser1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labUser2
        '
        Me.labUser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.labUser2.Location = New System.Drawing.Point(173, 50)
        Me.labUser2.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.labUser2.MaximumSize = New System.Drawing.Size(0, 17)
        Me.labUser2.Name = "labUser2"
        Me.labUser2.Size = New System.Drawing.Size(332, 17)
        Me.labUser2.TabIndex = 0
        Me.labUser2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labUser3
        '
        Me.labUser3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.labUser3.Location = New System.Drawing.Point(173, 75)
        Me.labUser3.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.labUser3.MaximumSize = New System.Drawing.Size(0, 17)
        Me.labUser3.Name = "labUser3"
        Me.labUser3.Size = New System.Drawing.Size(332, 17)
        Me.labUser3.TabIndex = 0
        Me.labUser3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxDescription
        '
        Me.TextBoxDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxDescription.Location = New System.Drawing.Point(173, 128)
        Me.TextBoxDescription.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.TextBoxDescription.Multiline = True
        Me.TextBoxDescription.Name = "TextBoxDescription"
        Me.TextBoxDescription.ReadOnly = True
        Me.TextBoxDescription.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxDescription.Size = New System.Drawing.Size(332, 97)
        Me.TextBoxDescription.TabIndex = 0
        Me.TextBoxDescription.TabStop = False
        '
        'OKButton
        '
        Me.OKButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OKButton.Location = New System.Drawing.Point(430, 232)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.TabIndex = 0
        Me.OKButton.Text = "&OK"
        '
        'frmAboutUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.OKButton
        Me.ClientSize = New System.Drawing.Size(526, 276)
        Me.Controls.Add(Me.TableLayoutPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAboutUser"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "O uživateli"
        Me.TableLayoutPanel.ResumeLayout(False)
        Me.TableLayoutPanel.PerformLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents labUser4 As System.Windows.Forms.Label

End Class
