Imports ICSharpCode.SharpZipLib.Zip

Partial Public Class frmMDIparent
    Inherits System.Windows.Forms.Form

#Region " Gui Designer "

#End Region


End Class
