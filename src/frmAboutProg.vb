''' <summary>
''' About dialog; all captions are filled when the form loads, replacing the designer texts.
''' </summary>
Public NotInheritable Class frmAboutProg

    ''' <summary>
    ''' Fills the captions from the version strings in modDatabase and the boDemo flag.
    ''' </summary>
    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ApplicationTitle As String
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = FceTextJA("O programu")
        ' Inicializace informací o verzi ve dialogovém okně verze.
        Me.LabelProductName.Text = FceTextJA("Verze") & IIf(boDemo, "DEMO : ", " : ") & modDatabase.stPgmVer & " (Program ZalteVik.EXE)"
        ' boDemo picks which database file name is shown next to the database version.
        Me.LabelVersion.Text = FceTextJA("Verze") & " : " & modDatabase.stMdbVer & " (Database " & IIf(boDemo, "ZalteVik_demo.DB)", "ZalteVik.DB)")
        Me.LabelCopyright.Text = "Copyright : © 2011"
        Me.LabelCompanyName.Text = "Company Name : Sample Vendor"
        ' The assembly description replaces the resource text that the designer loads.
        Me.TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    ''' <summary>
    ''' Escape also closes the dialog, because this button is the form's CancelButton with
    ''' DialogResult Cancel.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
