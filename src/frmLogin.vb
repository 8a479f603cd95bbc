''' <summary>
''' Shows a login dialog for one account source, checks the entered credentials by downloading a
''' test feed and reports the outcome in two info boxes. The caller-visible fields carry the source
''' name, the remembered user name and the result in and out across showings. Load and Shown fill
''' captions and fields, the button or Enter key runs SubButLoginClick, and closing copies the
''' entries back to the fields. boLoginSent keeps a click from closing the form unless a login
''' succeeded during the current showing.
''' </summary>
Public Class frmLogin

    ''' <summary>
    ''' Public, so code outside the form can read them: stLoginSource is inserted into every caption
    ''' and message, and boLoginOK keeps the last login result between showings.
    ''' </summary>
    Public stLoginSource As String
    Public stLoginUserName As String
    Public stLoginPassword As String
    Public boLoginOK As Boolean

    Private boLoginSent As Boolean

    Function FceLoginOK() As Boolean
        Dim rv As Boolean

        ' rv is True whenever the active download mode is anything other than
        ' enKurzyDow_SportsPunter; in that mode it takes the stored boLoginOK.
        If frmZalteVikDown.enKurzyDowSlowTurboAkt <> frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_SportsPunter Then rv = True Else rv = boLoginOK
        If rv = False Then rv = True

        Return rv
    End Function

    Private Sub frmLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Reset on every load so an OK kept from an earlier showing cannot let the click handlers
        ' close the form before a new attempt.
        boLoginSent = False

        Me.Text = FceTextJA("Účet") & " " & stLoginSource & " :   LOGIN"
        labUserName.Text = FceTextJA("Uživatelské jméno") & " ( " & stLoginSource & " ) : "
        labPassword.Text = FceTextJA("Heslo") & " ( " & stLoginSource & " ) : "

        If boLoginOK = False Then
            txtInfo1.Text = ""
            txtInfo2.Text = ""
        Else
            txtInfo1.Text = "OK"
            txtInfo2.Text = ""
            txtInfo2.ForeColor = Color.Blue
        End If

    End Sub

    Private Sub frmLogin_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        butLogin.Visible = True

        If stLoginUserName <> "" Then
            txtUserName.Text = stLoginUserName
        Else
            ' With no remembered name, the box is prefilled only when boVyvojProstr is set.
            txtUserName.Text = IIf(boVyvojProstr, "testuser", "")
        End If

        If txtUserName.Text = "" Then
            txtUserName.Focus()
        Else
            txtPassword.Focus()
        End If

        ' Any language other than CZ or DE gets the English text.
        Select Case enJazykAkt
            Case enJazyk.enJazykCZ
                labInfo.Text = "Zde zadávané údaje (Uživatelské jméno a Heslo) nejsou nikam ukládány. Používají se jen pro přístup na " & stLoginSource & ", nejsou nikam jinam posílány ani jinak využívány."
            Case enJazyk.enJazykDE
                labInfo.Text = "Die hier angegebene Angaben (Benutzername und Passwort) werden nicht gespeichert. Sie werden nur für Zutritt auf " & stLoginSource & " benötigt und werden nicht weitergegeben oder anderweitig verwendet."
            Case Else
                labInfo.Text = "Entered username and password are not stored. They are used only for access to " & stLoginSource & " and are not used for any other purposes."
        End Select
        
    End Sub


    Private Sub frmLogin_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Copied back so the entries can be read from the public fields after the form closes; the
        ' password box is then emptied.
        stLoginUserName = txtUserName.Text
        stLoginPassword = txtPassword.Text

        txtPassword.Text = ""
    End Sub

    Private Sub butLogin_Click(sender As Object, e As EventArgs) Handles butLogin.Click
        SubButLoginClick()
    End Sub

    Private Sub SubButLoginClick()
        Dim St As String = ""
        Dim XmlDoc As String
        Dim rv As Byte
        Dim byDownStav As Byte

        boLoginSent = True

        ' Both values are trimmed and escaped, so spaces or characters such as & cannot break the
        ' query string.
        XmlDoc = "http://xml.sportspunter.com/xml?username=" & Uri.EscapeDataString(Trim(txtUserName.Text)) & "&password=" & Uri.EscapeDataString(Trim(txtPassword.Text)) & "&cid=1,38&format=xml&markets=matchup"

        ' An empty field skips the download; rv stays 0 here only so the block below can turn it
        ' into 2.
        If Trim(txtUserName.Text) = "" Or Trim(txtPassword.Text) = "" Then
            rv = 0
        Else
            rv = FceDownLoadObecX(XmlDoc, St, byDownStav, "gzip")
        End If


        ' Hidden after every attempt; clicking a text box brings it back.
        butLogin.Visible = False

        If rv = 0 Then

            ' Blank user name, blank password or the invalid-credentials text in the reply all
            ' give rv = 2. For example, a name without a password jumps to the label and yields 2.
            If Trim(txtUserName.Text) <> "" Then
                If Trim(txtPassword.Text) = "" Then GoTo miNeplatnyLoginHeslo
                If InStr(St, "INVALID USERNAME OR PASSWORD", CompareMethod.Text) > 0 Then GoTo miNeplatnyLoginHeslo
            Else
miNeplatnyLoginHeslo:
                rv = 2
            End If

            ' Checked after the credential test, so a reply containing both words anywhere, in any
            ' case, overrides 2 with 1. St is empty when no download ran, so this never fires
            ' then.
            If InStr(St, "ACCESS", CompareMethod.Text) > 0 And InStr(St, "DENIED", CompareMethod.Text) > 0 Then
                rv = 1
            End If
        End If

        If rv = 0 Then
            txtInfo1.ForeColor = Color.Blue
            txtInfo2.ForeColor = Color.Blue

            txtInfo1.Text = "OK"
            txtInfo2.Text = ""

            boLoginOK = True

            Exit Sub
        End If

        boLoginOK = False

        txtInfo1.ForeColor = Color.Red
        txtInfo2.ForeColor = Color.Red

        ' A nonzero download result skips the checks above; only a value of 1 shows the access
        ' message, and any other value shows the wrong-input message.
        If rv = 1 Then
            txtInfo1.Text = FceTextJA("NEÚSPĚŠNÝ DOWNLOAD")
            txtInfo2.Text = "( Access denied / Expired ) !!!"
        Else
            txtInfo1.Text = FceTextJA("Nesprávné zadání")
            txtInfo2.Text = UCase(FceTextJA("Uživatelské jméno")) & " / " & UCase(FceTextJA("Heslo")) & " !!!"
        End If

        txtUserName.Focus()
    End Sub

    Private Sub frmLogin_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter Then
            SubButLoginClick()
            e.SuppressKeyPress = True
            e.Handled = True

            ' The form closes only if this attempt succeeded, because SubButLoginClick rewrites
            ' txtInfo1 first.
            If txtInfo1.Text = "OK" Then Me.Close()

        End If
    End Sub

    Private Sub txtInfo_MouseClick(sender As Object, e As MouseEventArgs) Handles txtInfo2.MouseClick
        ' Closes only after a successful attempt in this showing; otherwise clears the messages so
        ' the user can retry.
        If boLoginOK And boLoginSent = True Then
            Me.Close()
        Else
            txtInfo1.Text = ""
            txtInfo2.Text = ""
            butLogin.Visible = True
        End If
    End Sub

    Private Sub txtUserName_MouseClick(sender As Object, e As MouseEventArgs) Handles txtUserName.MouseClick
        If boLoginOK And boLoginSent = True Then
            Me.Close()
        Else
            txtInfo1.Text = ""
            txtInfo2.Text = ""
            butLogin.Visible = True
        End If
    End Sub
    
    Private Sub txtPassword_MouseClick(sender As Object, e As MouseEventArgs) Handles txtPassword.MouseClick
        If boLoginOK And boLoginSent = True Then
            Me.Close()
        Else
            txtInfo1.Text = ""
            txtInfo2.Text = ""
            butLogin.Visible = True
        End If
    End Sub
End Class
