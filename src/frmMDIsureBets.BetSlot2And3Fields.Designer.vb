Partial Class frmMDIsureBets
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbSAKAtypKur1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBoEx1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblKurz1 As System.Windows.Forms.Label
    Friend WithEvents lblVyhrEur1 As System.Windows.Forms.Label
    Friend WithEvents lblVyhraVto2 As System.Windows.Forms.Label
    Friend WithEvents lblKoeZloSaKa2 As System.Windows.Forms.Label
    Friend WithEvents lblVyhraVtoT2 As System.Windows.Forms.Label
    Friend WithEvents chkMeUpDo2 As System.Windows.Forms.CheckBox
    Friend WithEvents lblKod_MeVto2 As System.Windows.Forms.Label
    Friend WithEvents lblCastkaFix2 As System.Windows.Forms.Label
    Friend WithEvents lblVsazMe2 As System.Windows.Forms.Label
    Friend WithEvents lblKurzPom2 As System.Windows.Forms.Label
    Friend WithEvents lblTypKurzuInfo2 As System.Windows.Forms.Label
    Friend WithEvents numKurzUpDo2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCastka_Kod_Me2 As System.Windows.Forms.Label
    Friend WithEvents txtVyhrEur2 As System.Windows.Forms.TextBox
    Friend WithEvents txtKoeZloSaKa2 As System.Windows.Forms.TextBox
    Friend WithEvents txtVyhO_Vto2 As System.Windows.Forms.TextBox
    Friend WithEvents txtVyhT_Vto2 As System.Windows.Forms.TextBox
    Friend WithEvents txtVsazVto2 As System.Windows.Forms.TextBox
    Friend WithEvents txtVsazMe2 As System.Windows.Forms.TextBox
    Friend WithEvents txtHodKur2 As System.Windows.Forms.TextBox
    Friend WithEvents cmbSAKAtypKur2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBoEx2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblKurz2 As System.Windows.Forms.Label
    Friend WithEvents lblVyhrEur2 As System.Windows.Forms.Label
    Friend WithEvents lblVyhraVto3 As System.Windows.Forms.Label
    Friend WithEvents lblKoeZloSaKa3 As System.Windows.Forms.Label
    Friend WithEvents lblVyhraVtoT3 As System.Windows.Forms.Label
    Friend WithEvents chkMeUpDo3 As System.Windows.Forms.CheckBox
    Friend WithEvents lblKod_MeVto3 As System.Windows.Forms.Label
    Friend WithEvents lblCastkaFix3 As System.Windows.Forms.Label
    Friend WithEvents lblVsazMe3 As System.Windows.Forms.Label
    Friend WithEvents lblKurzPom3 As System.Windows.Forms.Label
    Friend WithEvents lblTypKurzuInfo3 As System.Windows.Forms.Label
    Friend WithEvents numKurzUpDo3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCastka_Kod_Me3 As System.Windows.Forms.Label
    Friend WithEvents txtVyhrEur3 As System.Windows.Forms.TextBox
    Friend WithEvents txtKoeZloSaKa3 As System.Windows.Forms.TextBox
    Friend WithEvents txtVyhO_Vto3 As System.Windows.Forms.TextBox
    Friend WithEvents txtVyhT_Vto3 As System.Windows.Forms.TextBox
    Friend WithEvents txtVsazVto3 As System.Windows.Forms.TextBox
    Friend WithEvents txtVsazMe3 As System.Windows.Forms.TextBox
    Friend WithEvents txtHodKur3 As System.Windows.Forms.TextBox
End Class
