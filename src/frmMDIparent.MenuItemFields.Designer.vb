Partial Class frmMDIparent
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuSourceZalteVikSLOW As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSourceSportsPunter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuLogin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCurr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuDownloadJisteSazkyProZapas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSourceZalteVikTURBO As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuVyhodneSazkyPro_1BOOKproSoutez As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuVyhodneSazkyPro_1BOOKproPristiZapasy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InternetSportsPuntercomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuInternetSportsPunter_XMLFeed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuInternetSportsPunter_SureBets As System.Windows.Forms.ToolStripMenuItem
End Class
