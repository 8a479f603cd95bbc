<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIexch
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblDelRadek = New System.Windows.Forms.Label()
        Me.butOK = New System.Windows.Forms.Button()
        Me.butUloz = New System.Windows.Forms.Button()
        Me.butNacti = New System.Windows.Forms.Button()
        Me.butCancel = New System.Windows.Forms.Button()
        Me.DataGridViewEXCH = New System.Windows.Forms.DataGridView()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ExchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZalteVikSQLiDataSet = New ZalteVik.ZalteVikSQLiDataSet()
        Me.ExchTableAdapter = New ZalteVik.ZalteVikSQLiDataSetTableAdapters.ExchTableAdapter()
        Me.TableAdapterManager = New ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager()
        Me.StExchNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StExch4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StExchCurDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stExchCur1ch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DbExchTaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BoExchAktDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BoExchDefDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.DataGridViewEXCH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZalteVikSQLiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDelRadek
        '
        Me.lblDelRadek.Location = New System.Drawing.Point(267, 436)
        Me.lblDelRadek.Name = "lblDelRadek"
        Me.lblDelRadek.Size = New System.Drawing.Size(207, 19)
        Me.lblDelRadek.TabIndex = 16
        Me.lblDelRadek.Text = "<DEL> = Odstranit řádek"
        Me.lblDelRadek.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'butOK
        '
        Me.butOK.Location = New System.Drawing.Point(597, 430)
        Me.butOK.Name = "butOK"
        Me.butOK.Size = New System.Drawing.Size(55, 30)
        Me.butOK.TabIndex = 15
        Me.butOK.Text = "OK"
        Me.butOK.UseVisualStyleBackColor = True
        '
        'butUloz
        '
        Me.butUloz.Location = New System.Drawing.Point(156, 430)
        Me.butUloz.Name = "butUloz"
        Me.butUloz.Size = New System.Drawing.Size(98, 30)
        Me.butUloz.TabIndex = 14
        Me.butUloz.Text = "Ulož"
        Me.butUloz.UseVisualStyleBackColor = True
        '
        'butNacti
        '
        Me.butNacti.Location = New System.Drawing.Point(47, 430)
        Me.butNacti.Name = "butNacti"
        Me.butNacti.Size = New System.Drawing.Size(98, 30)
        Me.butNacti.TabIndex = 13
        Me.butNacti.Text = "Načti"
        Me.butNacti.UseVisualStyleBackColor = True
        '
        'butCancel
        '
        Me.butCancel.Location = New System.Drawing.Point(485, 430)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.Size = New System.Drawing.Size(98, 30)
        Me.butCancel.TabIndex = 12
        Me.butCancel.Text = "Zrušit"
        Me.butCancel.UseVisualStyleBackColor = True
        '
        'DataGridViewEXCH
        '
        Me.DataGridViewEXCH.AutoGenerateColumns = False
        Me.DataGridViewEXCH.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewEXCH.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StExchNameDataGridViewTextBoxColumn, Me.StExch4DataGridViewTextBoxColumn, Me.StExchCurDataGridViewTextBoxColumn, Me.stExchCur1ch, Me.DbExchTaxDataGridViewTextBoxColumn, Me.BoExchAktDataGridViewCheckBoxColumn, Me.BoExchDefDataGridViewCheckBoxColumn})
        Me.DataGridViewEXCH.DataSource = Me.ExchBindingSource
        Me.DataGridViewEXCH.Location = New System.Drawing.Point(47, 33)
        Me.DataGridViewEXCH.Name = "DataGridViewEXCH"
        Me.DataGridViewEXCH.Size = New System.Drawing.Size(605, 369)
        Me.DataGridViewEXCH.TabIndex = 11
        '
        'ExchBindingSource
        '
        Me.ExchBindingSource.DataMember = "Exch"
        Me.ExchBindingSource.DataSource = Me.ZalteVikSQLiDataSet
        '
        'ZalteVikSQLiDataSet
        '
        Me.ZalteVikSQLiDataSet.DataSetName = "ZalteVikSQLiDataSet"
        Me.ZalteVikSQLiDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExchTableAdapter
        '
        Me.ExchTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager._VerTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BookTableAdapter = Nothing
        Me.TableAdapterManager.CurrTableAdapter = Nothing
        Me.TableAdapterManager.ExchTableAdapter = Me.ExchTableAdapter
        Me.TableAdapterManager.UpdateOrder = ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'StExchNameDataGridViewTextBoxColumn
        '
        Me.StExchNameDataGridViewTextBoxColumn.DataPropertyName = "stExchName"
        Me.StExchNameDataGridViewTextBoxColumn.HeaderText = "Sázkařská burza(40zn)"
        Me.StExchNameDataGridViewTextBoxColumn.MaxInputLength = 40
        Me.StExchNameDataGridViewTextBoxColumn.MinimumWidth = 170
        Me.StExchNameDataGridViewTextBoxColumn.Name = "StExchNameDataGridViewTextBoxColumn"
        Me.StExchNameDataGridViewTextBoxColumn.Width = 185
        '
        'StExch4DataGridViewTextBoxColumn
        '
        Me.StExch4DataGridViewTextBoxColumn.DataPropertyName = "stExch4"
        Me.StExch4DataGridViewTextBoxColumn.HeaderText = "Exch(4zn)"
        Me.StExch4DataGridViewTextBoxColumn.MaxInputLength = 4
        Me.StExch4DataGridViewTextBoxColumn.MinimumWidth = 50
        Me.StExch4DataGridViewTextBoxColumn.Name = "StExch4DataGridViewTextBoxColumn"
        Me.StExch4DataGridViewTextBoxColumn.Width = 65
        '
        'StExchCurDataGridViewTextBoxColumn
        '
        Me.StExchCurDataGridViewTextBoxColumn.DataPropertyName = "stExchCur"
        Me.StExchCurDataGridViewTextBoxColumn.HeaderText = "Měna(3zn)"
        Me.StExchCurDataGridViewTextBoxColumn.MaxInputLength = 3
        Me.StExchCurDataGridViewTextBoxColumn.MinimumWidth = 50
        Me.StExchCurDataGridViewTextBoxColumn.Name = "StExchCurDataGridViewTextBoxColumn"
        Me.StExchCurDataGridViewTextBoxColumn.Width = 60
        '
        'stExchCur1ch
        '
        Me.stExchCur1ch.DataPropertyName = "stExchCur1ch"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.stExchCur1ch.DefaultCellStyle = DataGridViewCellStyle1
        Me.stExchCur1ch.HeaderText = "<"
        Me.stExchCur1ch.MaxInputLength = 1
        Me.stExchCur1ch.MinimumWidth = 20
        Me.stExchCur1ch.Name = "stExchCur1ch"
        Me.stExchCur1ch.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.stExchCur1ch.Width = 20
        '
        'DbExchTaxDataGridViewTextBoxColumn
        '
        Me.DbExchTaxDataGridViewTextBoxColumn.DataPropertyName = "dbExchTax"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DbExchTaxDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.DbExchTaxDataGridViewTextBoxColumn.HeaderText = "Poplatek[%]"
        Me.DbExchTaxDataGridViewTextBoxColumn.MinimumWidth = 60
        Me.DbExchTaxDataGridViewTextBoxColumn.Name = "DbExchTaxDataGridViewTextBoxColumn"
        Me.DbExchTaxDataGridViewTextBoxColumn.Width = 70
        '
        'BoExchAktDataGridViewCheckBoxColumn
        '
        Me.BoExchAktDataGridViewCheckBoxColumn.DataPropertyName = "boExchAkt"
        Me.BoExchAktDataGridViewCheckBoxColumn.HeaderText = "Aktivní"
        Me.BoExchAktDataGridViewCheckBoxColumn.MinimumWidth = 60
        Me.BoExchAktDataGridViewCheckBoxColumn.Name = "BoExchAktDataGridViewCheckBoxColumn"
        Me.BoExchAktDataGridViewCheckBoxColumn.Width = 70
        '
        'BoExchDefDataGridViewCheckBoxColumn
        '
        Me.BoExchDefDataGridViewCheckBoxColumn.DataPropertyName = "boExchDef"
        Me.BoExchDefDataGridViewCheckBoxColumn.HeaderText = "Defaultní"
        Me.BoExchDefDataGridViewCheckBoxColumn.MinimumWidth = 60
        Me.BoExchDefDataGridViewCheckBoxColumn.Name = "BoExchDefDataGridViewCheckBoxColumn"
        Me.BoExchDefDataGridViewCheckBoxColumn.Width = 70
        '
        'frmMDIexch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(698, 479)
        Me.Controls.Add(Me.lblDelRadek)
        Me.Controls.Add(Me.butOK)
        Me.Controls.Add(Me.butUloz)
        Me.Controls.Add(Me.butNacti)
        Me.Controls.Add(Me.butCancel)
        Me.Controls.Add(Me.DataGridViewEXCH)
        Me.Name = "frmMDIexch"
        Me.Text = "Exch"
        CType(Me.DataGridViewEXCH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZalteVikSQLiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblDelRadek As System.Windows.Forms.Label
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents butUloz As System.Windows.Forms.Button
    Friend WithEvents butNacti As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents DataGridViewEXCH As System.Windows.Forms.DataGridView
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ZalteVikSQLiDataSet As ZalteVik.ZalteVikSQLiDataSet
    Friend WithEvents ExchBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExchTableAdapter As ZalteVik.ZalteVikSQLiDataSetTableAdapters.ExchTableAdapter
    Friend WithEvents TableAdapterManager As ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager
    Friend WithEvents StExchNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StExch4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StExchCurDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stExchCur1ch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DbExchTaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BoExchAktDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BoExchDefDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
