<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIoddsZobrExch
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
        Me.labLeague50 = New System.Windows.Forms.Label()
        Me.txtLeague50 = New System.Windows.Forms.TextBox()
        Me.dgSubMenu = New System.Windows.Forms.DataGridView()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.View_ListMatch_OddsExch1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZalteVikSQLiDataSet = New ZalteVik.ZalteVikSQLiDataSet()
        Me.View_ListMatch_OddsExch1TableAdapter = New ZalteVik.ZalteVikSQLiDataSetTableAdapters.View_ListMatch_OddsExch1TableAdapter()
        Me.TableAdapterManager = New ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager()
        Me.stEvent_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StExch4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StSport3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stMatch50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.daDateTimeMatchUser = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StTypKurTex16DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SgOddBACDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SgOddLAYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StLeague50DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdAutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdAutListMatchDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InTypKurNumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StCurDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SgAmoBACDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SgAmoLAYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StSour2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgSubMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View_ListMatch_OddsExch1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZalteVikSQLiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'labLeague50
        '
        Me.labLeague50.Location = New System.Drawing.Point(77, 25)
        Me.labLeague50.Name = "labLeague50"
        Me.labLeague50.Size = New System.Drawing.Size(108, 16)
        Me.labLeague50.TabIndex = 4
        Me.labLeague50.Text = "Soutěž :"
        Me.labLeague50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLeague50
        '
        Me.txtLeague50.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtLeague50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtLeague50.Location = New System.Drawing.Point(185, 22)
        Me.txtLeague50.Name = "txtLeague50"
        Me.txtLeague50.Size = New System.Drawing.Size(391, 22)
        Me.txtLeague50.TabIndex = 3
        '
        'dgSubMenu
        '
        Me.dgSubMenu.AllowDrop = True
        Me.dgSubMenu.AllowUserToAddRows = False
        Me.dgSubMenu.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgSubMenu.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgSubMenu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSubMenu.Location = New System.Drawing.Point(504, 196)
        Me.dgSubMenu.Name = "dgSubMenu"
        Me.dgSubMenu.ReadOnly = True
        Me.dgSubMenu.RowHeadersVisible = False
        Me.dgSubMenu.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dgSubMenu.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgSubMenu.Size = New System.Drawing.Size(332, 88)
        Me.dgSubMenu.TabIndex = 8
        Me.dgSubMenu.Visible = False
        '
        'Timer1
        '
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.stEvent_ID, Me.StExch4DataGridViewTextBoxColumn, Me.StSport3DataGridViewTextBoxColumn, Me.stMatch50, Me.daDateTimeMatchUser, Me.StTypKurTex16DataGridViewTextBoxColumn, Me.SgOddBACDataGridViewTextBoxColumn, Me.SgOddLAYDataGridViewTextBoxColumn, Me.StLeague50DataGridViewTextBoxColumn, Me.IdAutDataGridViewTextBoxColumn, Me.IdAutListMatchDataGridViewTextBoxColumn, Me.InTypKurNumDataGridViewTextBoxColumn, Me.StCurDataGridViewTextBoxColumn, Me.SgAmoBACDataGridViewTextBoxColumn, Me.SgAmoLAYDataGridViewTextBoxColumn, Me.StSour2DataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.View_ListMatch_OddsExch1BindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(6, 54)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 25
        Me.DataGridView1.RowTemplate.Height = 18
        Me.DataGridView1.Size = New System.Drawing.Size(821, 375)
        Me.DataGridView1.TabIndex = 9
        '
        'View_ListMatch_OddsExch1BindingSource
        '
        Me.View_ListMatch_OddsExch1BindingSource.DataMember = "View_ListMatch_OddsExch1"
        Me.View_ListMatch_OddsExch1BindingSource.DataSource = Me.ZalteVikSQLiDataSet
        '
        'ZalteVikSQLiDataSet
        '
        Me.ZalteVikSQLiDataSet.DataSetName = "ZalteVikSQLiDataSet"
        Me.ZalteVikSQLiDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'View_ListMatch_OddsExch1TableAdapter
        '
        Me.View_ListMatch_OddsExch1TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager._VerTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BookTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.CurrTableAdapter = Nothing
        Me.TableAdapterManager.ExchTableAdapter = Nothing
        Me.TableAdapterManager.OddsExchTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'stEvent_ID
        '
        Me.stEvent_ID.DataPropertyName = "stEvent_ID"
        Me.stEvent_ID.HeaderText = "#BetFair"
        Me.stEvent_ID.Name = "stEvent_ID"
        Me.stEvent_ID.ReadOnly = True
        Me.stEvent_ID.Width = 67
        '
        'StExch4DataGridViewTextBoxColumn
        '
        Me.StExch4DataGridViewTextBoxColumn.DataPropertyName = "stExch4"
        Me.StExch4DataGridViewTextBoxColumn.HeaderText = "Exch4"
        Me.StExch4DataGridViewTextBoxColumn.Name = "StExch4DataGridViewTextBoxColumn"
        Me.StExch4DataGridViewTextBoxColumn.ReadOnly = True
        Me.StExch4DataGridViewTextBoxColumn.Width = 45
        '
        'StSport3DataGridViewTextBoxColumn
        '
        Me.StSport3DataGridViewTextBoxColumn.DataPropertyName = "stSport3"
        Me.StSport3DataGridViewTextBoxColumn.HeaderText = "Sport"
        Me.StSport3DataGridViewTextBoxColumn.Name = "StSport3DataGridViewTextBoxColumn"
        Me.StSport3DataGridViewTextBoxColumn.ReadOnly = True
        Me.StSport3DataGridViewTextBoxColumn.Width = 38
        '
        'stMatch50
        '
        Me.stMatch50.DataPropertyName = "stMatch50"
        Me.stMatch50.HeaderText = "Zápas"
        Me.stMatch50.Name = "stMatch50"
        Me.stMatch50.Width = 270
        '
        'daDateTimeMatchUser
        '
        Me.daDateTimeMatchUser.DataPropertyName = "daDateTimeMatchUser"
        Me.daDateTimeMatchUser.HeaderText = "Datum Čas"
        Me.daDateTimeMatchUser.Name = "daDateTimeMatchUser"
        Me.daDateTimeMatchUser.Width = 92
        '
        'StTypKurTex16DataGridViewTextBoxColumn
        '
        Me.StTypKurTex16DataGridViewTextBoxColumn.DataPropertyName = "stTypKurTex16"
        Me.StTypKurTex16DataGridViewTextBoxColumn.HeaderText = "Typ Kurzu"
        Me.StTypKurTex16DataGridViewTextBoxColumn.Name = "StTypKurTex16DataGridViewTextBoxColumn"
        Me.StTypKurTex16DataGridViewTextBoxColumn.Width = 82
        '
        'SgOddBACDataGridViewTextBoxColumn
        '
        Me.SgOddBACDataGridViewTextBoxColumn.DataPropertyName = "stOddBAC"
        Me.SgOddBACDataGridViewTextBoxColumn.HeaderText = "Kurz BAC"
        Me.SgOddBACDataGridViewTextBoxColumn.Name = "SgOddBACDataGridViewTextBoxColumn"
        Me.SgOddBACDataGridViewTextBoxColumn.Width = 78
        '
        'SgOddLAYDataGridViewTextBoxColumn
        '
        Me.SgOddLAYDataGridViewTextBoxColumn.DataPropertyName = "stOddLAY"
        Me.SgOddLAYDataGridViewTextBoxColumn.HeaderText = "Kurz LAY"
        Me.SgOddLAYDataGridViewTextBoxColumn.Name = "SgOddLAYDataGridViewTextBoxColumn"
        Me.SgOddLAYDataGridViewTextBoxColumn.Width = 78
        '
        'StLeague50DataGridViewTextBoxColumn
        '
        Me.StLeague50DataGridViewTextBoxColumn.DataPropertyName = "stLeague50"
        Me.StLeague50DataGridViewTextBoxColumn.HeaderText = "stLeague50"
        Me.StLeague50DataGridViewTextBoxColumn.Name = "StLeague50DataGridViewTextBoxColumn"
        Me.StLeague50DataGridViewTextBoxColumn.Visible = False
        '
        'IdAutDataGridViewTextBoxColumn
        '
        Me.IdAutDataGridViewTextBoxColumn.DataPropertyName = "idAut"
        Me.IdAutDataGridViewTextBoxColumn.HeaderText = "idAut"
        Me.IdAutDataGridViewTextBoxColumn.Name = "IdAutDataGridViewTextBoxColumn"
        Me.IdAutDataGridViewTextBoxColumn.Visible = False
        '
        'IdAutListMatchDataGridViewTextBoxColumn
        '
        Me.IdAutListMatchDataGridViewTextBoxColumn.DataPropertyName = "idAutListMatch"
        Me.IdAutListMatchDataGridViewTextBoxColumn.HeaderText = "idAutListMatch"
        Me.IdAutListMatchDataGridViewTextBoxColumn.Name = "IdAutListMatchDataGridViewTextBoxColumn"
        Me.IdAutListMatchDataGridViewTextBoxColumn.Visible = False
        '
        'InTypKurNumDataGridViewTextBoxColumn
        '
        Me.InTypKurNumDataGridViewTextBoxColumn.DataPropertyName = "inTypKurNum"
        Me.InTypKurNumDataGridViewTextBoxColumn.HeaderText = "inTypKurNum"
        Me.InTypKurNumDataGridViewTextBoxColumn.Name = "InTypKurNumDataGridViewTextBoxColumn"
        Me.InTypKurNumDataGridViewTextBoxColumn.Visible = False
        '
        'StCurDataGridViewTextBoxColumn
        '
        Me.StCurDataGridViewTextBoxColumn.DataPropertyName = "stCur"
        Me.StCurDataGridViewTextBoxColumn.HeaderText = "stCur"
        Me.StCurDataGridViewTextBoxColumn.Name = "StCurDataGridViewTextBoxColumn"
        Me.StCurDataGridViewTextBoxColumn.Visible = False
        '
        'SgAmoBACDataGridViewTextBoxColumn
        '
        Me.SgAmoBACDataGridViewTextBoxColumn.DataPropertyName = "sgAmoBAC"
        Me.SgAmoBACDataGridViewTextBoxColumn.HeaderText = "sgAmoBAC"
        Me.SgAmoBACDataGridViewTextBoxColumn.Name = "SgAmoBACDataGridViewTextBoxColumn"
        Me.SgAmoBACDataGridViewTextBoxColumn.Visible = False
        '
        'SgAmoLAYDataGridViewTextBoxColumn
        '
        Me.SgAmoLAYDataGridViewTextBoxColumn.DataPropertyName = "sgAmoLAY"
        Me.SgAmoLAYDataGridViewTextBoxColumn.HeaderText = "sgAmoLAY"
        Me.SgAmoLAYDataGridViewTextBoxColumn.Name = "SgAmoLAYDataGridViewTextBoxColumn"
        Me.SgAmoLAYDataGridViewTextBoxColumn.Visible = False
        '
        'StSour2DataGridViewTextBoxColumn
        '
        Me.StSour2DataGridViewTextBoxColumn.DataPropertyName = "stSour2"
        Me.StSour2DataGridViewTextBoxColumn.HeaderText = "stSour2"
        Me.StSour2DataGridViewTextBoxColumn.Name = "StSour2DataGridViewTextBoxColumn"
        Me.StSour2DataGridViewTextBoxColumn.Visible = False
        '
        'frmMDIoddsZobrExch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(833, 432)
        Me.Controls.Add(Me.dgSubMenu)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.labLeague50)
        Me.Controls.Add(Me.txtLeague50)
        Me.KeyPreview = True
        Me.Name = "frmMDIoddsZobrExch"
        Me.Text = "frmMDIoddsZobrExch"
        CType(Me.dgSubMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View_ListMatch_OddsExch1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZalteVikSQLiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
    Friend WithEvents labLeague50 As System.Windows.Forms.Label
    Friend WithEvents txtLeague50 As System.Windows.Forms.TextBox
    Friend WithEvents dgSubMenu As System.Windows.Forms.DataGridView
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents stGameNum16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZalteVikSQLiDataSet As ZalteVik.ZalteVikSQLiDataSet
    Friend WithEvents View_ListMatch_OddsExch1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents View_ListMatch_OddsExch1TableAdapter As ZalteVik.ZalteVikSQLiDataSetTableAdapters.View_ListMatch_OddsExch1TableAdapter
    Friend WithEvents TableAdapterManager As ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager
    Friend WithEvents stEvent_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StExch4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StSport3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stMatch50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents daDateTimeMatchUser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StTypKurTex16DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SgOddBACDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SgOddLAYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StLeague50DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdAutDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdAutListMatchDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InTypKurNumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StCurDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SgAmoBACDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SgAmoLAYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StSour2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
