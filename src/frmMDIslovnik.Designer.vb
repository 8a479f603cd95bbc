<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIslovnik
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
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.panLev = New System.Windows.Forms.Panel()
        Me.dgJazykPrv = New System.Windows.Forms.DataGridView()
        Me.panPra = New System.Windows.Forms.Panel()
        Me.dgJazykPos = New System.Windows.Forms.DataGridView()
        Me.panStrDol = New System.Windows.Forms.Panel()
        Me.labSouvisejici = New System.Windows.Forms.Label()
        Me.dgPolozkySouvisejici = New System.Windows.Forms.DataGridView()
        Me.dgPolozkaAkt = New System.Windows.Forms.DataGridView()
        Me.panStrHor = New System.Windows.Forms.Panel()
        Me.dgJazykStr = New System.Windows.Forms.DataGridView()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.panLev.SuspendLayout()
        CType(Me.dgJazykPrv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panPra.SuspendLayout()
        CType(Me.dgJazykPos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStrDol.SuspendLayout()
        CType(Me.dgPolozkySouvisejici, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgPolozkaAkt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStrHor.SuspendLayout()
        CType(Me.dgJazykStr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panLev
        '
        Me.panLev.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panLev.Controls.Add(Me.dgJazykPrv)
        Me.panLev.Location = New System.Drawing.Point(0, 0)
        Me.panLev.Name = "panLev"
        Me.panLev.Size = New System.Drawing.Size(200, 652)
        Me.panLev.TabIndex = 3
        '
        'dgJazykPrv
        '
        Me.dgJazykPrv.AllowUserToAddRows = False
        Me.dgJazykPrv.AllowUserToDeleteRows = False
        Me.dgJazykPrv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgJazykPrv.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Aquamarine
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgJazykPrv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgJazykPrv.ColumnHeadersHeight = 14
        Me.dgJazykPrv.Location = New System.Drawing.Point(9, 7)
        Me.dgJazykPrv.Name = "dgJazykPrv"
        Me.dgJazykPrv.ReadOnly = True
        Me.dgJazykPrv.RowHeadersVisible = False
        Me.dgJazykPrv.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.dgJazykPrv.RowTemplate.Height = 18
        Me.dgJazykPrv.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgJazykPrv.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgJazykPrv.Size = New System.Drawing.Size(184, 637)
        Me.dgJazykPrv.TabIndex = 2
        '
        'panPra
        '
        Me.panPra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panPra.Controls.Add(Me.dgJazykPos)
        Me.panPra.Location = New System.Drawing.Point(805, 0)
        Me.panPra.Name = "panPra"
        Me.panPra.Size = New System.Drawing.Size(200, 652)
        Me.panPra.TabIndex = 4
        '
        'dgJazykPos
        '
        Me.dgJazykPos.AllowUserToAddRows = False
        Me.dgJazykPos.AllowUserToDeleteRows = False
        Me.dgJazykPos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgJazykPos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgJazykPos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgJazykPos.ColumnHeadersHeight = 14
        Me.dgJazykPos.Location = New System.Drawing.Point(9, 7)
        Me.dgJazykPos.Name = "dgJazykPos"
        Me.dgJazykPos.ReadOnly = True
        Me.dgJazykPos.RowHeadersVisible = False
        Me.dgJazykPos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.dgJazykPos.RowTemplate.Height = 18
        Me.dgJazykPos.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgJazykPos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgJazykPos.Size = New System.Drawing.Size(184, 637)
        Me.dgJazykPos.TabIndex = 3
        '
        'panStrDol
        '
        Me.panStrDol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panStrDol.Controls.Add(Me.labSouvisejici)
        Me.panStrDol.Controls.Add(Me.dgPolozkySouvisejici)
        Me.panStrDol.Controls.Add(Me.dgPolozkaAkt)
        Me.panStrDol.Location = New System.Drawing.Point(201, 437)
        Me.panStrDol.Name = "panStrDol"
        Me.panStrDol.Size = New System.Drawing.Size(603, 215)
        Me.panStrDol.TabIndex = 5
        '
        'labSouvisejici
        '
        Me.labSouvisejici.AutoSize = True
        Me.labSouvisejici.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labSouvisejici.Location = New System.Drawing.Point(14, 65)
        Me.labSouvisejici.Name = "labSouvisejici"
        Me.labSouvisejici.Size = New System.Drawing.Size(106, 13)
        Me.labSouvisejici.TabIndex = 2
        Me.labSouvisejici.Text = "Související položky :"
        '
        'dgPolozkySouvisejici
        '
        Me.dgPolozkySouvisejici.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPolozkySouvisejici.Location = New System.Drawing.Point(5, 81)
        Me.dgPolozkySouvisejici.Name = "dgPolozkySouvisejici"
        Me.dgPolozkySouvisejici.RowTemplate.Height = 18
        Me.dgPolozkySouvisejici.Size = New System.Drawing.Size(592, 126)
        Me.dgPolozkySouvisejici.TabIndex = 1
        '
        'dgPolozkaAkt
        '
        Me.dgPolozkaAkt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPolozkaAkt.Location = New System.Drawing.Point(4, 6)
        Me.dgPolozkaAkt.MultiSelect = False
        Me.dgPolozkaAkt.Name = "dgPolozkaAkt"
        Me.dgPolozkaAkt.RowTemplate.Height = 47
        Me.dgPolozkaAkt.Size = New System.Drawing.Size(592, 47)
        Me.dgPolozkaAkt.TabIndex = 0
        '
        'panStrHor
        '
        Me.panStrHor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panStrHor.Controls.Add(Me.dgJazykStr)
        Me.panStrHor.Location = New System.Drawing.Point(403, 0)
        Me.panStrHor.Name = "panStrHor"
        Me.panStrHor.Size = New System.Drawing.Size(200, 437)
        Me.panStrHor.TabIndex = 6
        '
        'dgJazykStr
        '
        Me.dgJazykStr.AllowUserToAddRows = False
        Me.dgJazykStr.AllowUserToDeleteRows = False
        Me.dgJazykStr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgJazykStr.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgJazykStr.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dgJazykStr.ColumnHeadersHeight = 14
        Me.dgJazykStr.Location = New System.Drawing.Point(9, 7)
        Me.dgJazykStr.Name = "dgJazykStr"
        Me.dgJazykStr.ReadOnly = True
        Me.dgJazykStr.RowHeadersVisible = False
        Me.dgJazykStr.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.dgJazykStr.RowTemplate.Height = 18
        Me.dgJazykStr.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgJazykStr.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgJazykStr.Size = New System.Drawing.Size(184, 423)
        Me.dgJazykStr.TabIndex = 3
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'frmMDIslovnik
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1005, 652)
        Me.Controls.Add(Me.panStrHor)
        Me.Controls.Add(Me.panStrDol)
        Me.Controls.Add(Me.panPra)
        Me.Controls.Add(Me.panLev)
        Me.Name = "frmMDIslovnik"
        Me.Text = "Slovník pojmů - Sázení / Sport"
        Me.panLev.ResumeLayout(False)
        CType(Me.dgJazykPrv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panPra.ResumeLayout(False)
        CType(Me.dgJazykPos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStrDol.ResumeLayout(False)
        Me.panStrDol.PerformLayout()
        CType(Me.dgPolozkySouvisejici, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgPolozkaAkt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStrHor.ResumeLayout(False)
        CType(Me.dgJazykStr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panLev As System.Windows.Forms.Panel
    Friend WithEvents dgJazykPrv As System.Windows.Forms.DataGridView
    Friend WithEvents panPra As System.Windows.Forms.Panel
    Friend WithEvents panStrDol As System.Windows.Forms.Panel
    Friend WithEvents panStrHor As System.Windows.Forms.Panel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents dgJazykPos As System.Windows.Forms.DataGridView
    Friend WithEvents dgJazykStr As System.Windows.Forms.DataGridView
    Friend WithEvents labSouvisejici As System.Windows.Forms.Label
    Friend WithEvents dgPolozkySouvisejici As System.Windows.Forms.DataGridView
    Friend WithEvents dgPolozkaAkt As System.Windows.Forms.DataGridView

End Class
