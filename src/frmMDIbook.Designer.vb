<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIbook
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridViewBOOK = New System.Windows.Forms.DataGridView()
        Me.butOK = New System.Windows.Forms.Button()
        Me.butUloz = New System.Windows.Forms.Button()
        Me.butNacti = New System.Windows.Forms.Button()
        Me.butCancel = New System.Windows.Forms.Button()
        Me.lblDelRadek = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ZalteVikSQLiDataSet = New ZalteVik.ZalteVikSQLiDataSet()
        Me.BookBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BookTableAdapter1 = New ZalteVik.ZalteVikSQLiDataSetTableAdapters.BookTableAdapter()
        Me.TableAdapterManager1 = New ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stBookCur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.st1ch = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DbBookTaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BoBookAktDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.DataGridViewBOOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZalteVikSQLiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BookBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewBOOK
        '
        Me.DataGridViewBOOK.AutoGenerateColumns = False
        Me.DataGridViewBOOK.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewBOOK.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn1, Me.stBookCur, Me.st1ch, Me.DbBookTaxDataGridViewTextBoxColumn, Me.BoBookAktDataGridViewCheckBoxColumn, Me.DataGridViewCheckBoxColumn1})
        Me.DataGridViewBOOK.DataSource = Me.BookBindingSource1
        Me.DataGridViewBOOK.Location = New System.Drawing.Point(40, 31)
        Me.DataGridViewBOOK.Name = "DataGridViewBOOK"
        Me.DataGridViewBOOK.Size = New System.Drawing.Size(605, 369)
        Me.DataGridViewBOOK.TabIndex = 0
        '
        'butOK
        '
        Me.butOK.Location = New System.Drawing.Point(590, 425)
        Me.butOK.Name = "butOK"
        Me.butOK.Size = New System.Drawing.Size(55, 30)
        Me.butOK.TabIndex = 9
        Me.butOK.Text = "OK"
        Me.butOK.UseVisualStyleBackColor = True
        '
        'butUloz
        '
        Me.butUloz.Location = New System.Drawing.Point(149, 425)
        Me.butUloz.Name = "butUloz"
        Me.butUloz.Size = New System.Drawing.Size(98, 30)
        Me.butUloz.TabIndex = 8
        Me.butUloz.Text = "Ulož"
        Me.butUloz.UseVisualStyleBackColor = True
        '
        'butNacti
        '
        Me.butNacti.Location = New System.Drawing.Point(40, 425)
        Me.butNacti.Name = "butNacti"
        Me.butNacti.Size = New System.Drawing.Size(98, 30)
        Me.butNacti.TabIndex = 7
        Me.butNacti.Text = "Načti"
        Me.butNacti.UseVisualStyleBackColor = True
        '
        'butCancel
        '
        Me.butCancel.Location = New System.Drawing.Point(478, 425)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.Size = New System.Drawing.Size(98, 30)
        Me.butCancel.TabIndex = 6
        Me.butCancel.Text = "Zrušit"
        Me.butCancel.UseVisualStyleBackColor = True
        '
        'lblDelRadek
        '
        Me.lblDelRadek.Location = New System.Drawing.Point(260, 431)
        Me.lblDelRadek.Name = "lblDelRadek"
        Me.lblDelRadek.Size = New System.Drawing.Size(207, 19)
        Me.lblDelRadek.TabIndex = 10
        Me.lblDelRadek.Text = "<DEL> = Odstranit řádek"
        Me.lblDelRadek.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        '
        'ZalteVikSQLiDataSet
        '
        Me.ZalteVikSQLiDataSet.DataSetName = "ZalteVikSQLiDataSet"
        Me.ZalteVikSQLiDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BookBindingSource1
        '
        Me.BookBindingSource1.DataMember = "Book"
        Me.BookBindingSource1.DataSource = Me.ZalteVikSQLiDataSet
        '
        'BookTableAdapter1
        '
        Me.BookTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1._VerTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.BookTableAdapter = Me.BookTableAdapter1
        Me.TableAdapterManager1.CurrTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "stBookName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Sázková kancelář (40zn.)"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 40
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 170
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 185
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "stBook4"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Book(4zn)"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ToolTipText = "Zkratka (4znaky) pro sázkovou kancelář"
        Me.DataGridViewTextBoxColumn1.Width = 65
        '
        'stBookCur
        '
        Me.stBookCur.DataPropertyName = "stBookCur"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.stBookCur.DefaultCellStyle = DataGridViewCellStyle1
        Me.stBookCur.HeaderText = "Měna(3zn)"
        Me.stBookCur.MaxInputLength = 3
        Me.stBookCur.MinimumWidth = 50
        Me.stBookCur.Name = "stBookCur"
        Me.stBookCur.Width = 60
        '
        'st1ch
        '
        Me.st1ch.DataPropertyName = "stBookCur1ch"
        Me.st1ch.HeaderText = "<"
        Me.st1ch.MinimumWidth = 20
        Me.st1ch.Name = "st1ch"
        Me.st1ch.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.st1ch.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.st1ch.Text = "<"
        Me.st1ch.Width = 20
        '
        'DbBookTaxDataGridViewTextBoxColumn
        '
        Me.DbBookTaxDataGridViewTextBoxColumn.DataPropertyName = "dbBookTax"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DbBookTaxDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.DbBookTaxDataGridViewTextBoxColumn.HeaderText = "Poplatek[%]"
        Me.DbBookTaxDataGridViewTextBoxColumn.MinimumWidth = 60
        Me.DbBookTaxDataGridViewTextBoxColumn.Name = "DbBookTaxDataGridViewTextBoxColumn"
        Me.DbBookTaxDataGridViewTextBoxColumn.Width = 70
        '
        'BoBookAktDataGridViewCheckBoxColumn
        '
        Me.BoBookAktDataGridViewCheckBoxColumn.DataPropertyName = "boBookAkt"
        Me.BoBookAktDataGridViewCheckBoxColumn.HeaderText = "Aktivní"
        Me.BoBookAktDataGridViewCheckBoxColumn.MinimumWidth = 60
        Me.BoBookAktDataGridViewCheckBoxColumn.Name = "BoBookAktDataGridViewCheckBoxColumn"
        Me.BoBookAktDataGridViewCheckBoxColumn.Width = 70
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "boBookDef"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.NullValue = "False"
        Me.DataGridViewCheckBoxColumn1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Defaultní"
        Me.DataGridViewCheckBoxColumn1.MinimumWidth = 60
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 70
        '
        'frmMDIbook
        '
        Me.ClientSize = New System.Drawing.Size(698, 477)
        Me.Controls.Add(Me.lblDelRadek)
        Me.Controls.Add(Me.butOK)
        Me.Controls.Add(Me.butUloz)
        Me.Controls.Add(Me.butNacti)
        Me.Controls.Add(Me.butCancel)
        Me.Controls.Add(Me.DataGridViewBOOK)
        Me.Name = "frmMDIbook"
        CType(Me.DataGridViewBOOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZalteVikSQLiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BookBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BookBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BookTableAdapter As ZalteVik.ZalteVikSQLiDataSetTableAdapters.BookTableAdapter
    Friend WithEvents TableAdapterManager As ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager
    Friend WithEvents StBook4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StBookNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents boBookAkt As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BoBookDefDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewBOOK As System.Windows.Forms.DataGridView
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents butUloz As System.Windows.Forms.Button
    Friend WithEvents butNacti As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents lblDelRadek As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ZalteVikSQLiDataSet As ZalteVik.ZalteVikSQLiDataSet
    Friend WithEvents BookBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents BookTableAdapter1 As ZalteVik.ZalteVikSQLiDataSetTableAdapters.BookTableAdapter
    Friend WithEvents TableAdapterManager1 As ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stBookCur As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents st1ch As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DbBookTaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BoBookAktDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
