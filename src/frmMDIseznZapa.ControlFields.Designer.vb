Partial Class frmMDIseznZapa
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewSEZA As System.Windows.Forms.DataGridView
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents StLeagueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DaDateTimeMatchDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StMatchDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBoxSORT As System.Windows.Forms.GroupBox
    Friend WithEvents optSortDomaci As System.Windows.Forms.RadioButton
    Friend WithEvents optSortSoutez As System.Windows.Forms.RadioButton
    Friend WithEvents optSortDatCas As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxVYBER As System.Windows.Forms.GroupBox
    Friend WithEvents optDatCasOdTed As System.Windows.Forms.RadioButton
    Friend WithEvents optALL As System.Windows.Forms.RadioButton
    Friend WithEvents labPocVet As System.Windows.Forms.Label
    Friend WithEvents optJenHOC_odTed As System.Windows.Forms.RadioButton
    Friend WithEvents optJenFOO_odTed As System.Windows.Forms.RadioButton
    Friend WithEvents dgSubMenu As System.Windows.Forms.DataGridView
    Friend WithEvents butDeleteNrows As System.Windows.Forms.Button
    Friend WithEvents butDelete1row As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents labFaze As System.Windows.Forms.Label
    Friend WithEvents stGameNum16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stLeague12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtPriorita As System.Windows.Forms.TextBox
    Friend WithEvents labPriorita As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents optSortHoste As System.Windows.Forms.RadioButton
    Friend WithEvents txtRegSta1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRegSta0 As System.Windows.Forms.TextBox
    Friend WithEvents labRegioStaty As System.Windows.Forms.Label
    Friend WithEvents txtRegSta8 As System.Windows.Forms.TextBox
    Friend WithEvents txtRegSta7 As System.Windows.Forms.TextBox
    Friend WithEvents txtRegSta6 As System.Windows.Forms.TextBox
    Friend WithEvents txtRegSta5 As System.Windows.Forms.TextBox
    Friend WithEvents txtRegSta4 As System.Windows.Forms.TextBox
    Friend WithEvents txtRegSta3 As System.Windows.Forms.TextBox
    Friend WithEvents txtRegSta2 As System.Windows.Forms.TextBox
    Friend WithEvents butRegStaPlus As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBoxAktuLIMA As System.Windows.Forms.GroupBox
    Friend WithEvents labAktuNaplLIMA1 As System.Windows.Forms.Label

End Class
