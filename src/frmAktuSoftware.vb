' Lets the user compare, for each updatable item (the program, the database, and the lists of
' states, leagues, teams and bookmakers), the version on the PC with the one offered on the
' Internet, and then fetch that item. The caller sets boJalmeVoFAIR_ASW and boWcTabIndExists_ASW
' before the form loads. Load prepares the shared wcTabIndTxt table unless it already exists, and
' FormClosed removes it only in that same case. After Shown sets the captions, SubFrmShown reads
' the table through FceCtiTabIndTxtOK and has SubShowInd paint one row per index, coloured by the
' matching boAktu..._REG flag. Buttons 0 and 1 download a file after a Yes/No prompt; the other
' buttons run an update routine and then repaint every row.
Option Explicit On

Imports System
Imports System.Data.OleDb
Imports System.Diagnostics
Imports System.Math
Imports System.IO

Public Class frmAktuSoftware

    ''' <summary>
    ''' Set by the caller before Load. True hides the eighth row (bookmaker list), names the program
    ''' JalmeVoFAIR instead of ZalteVik, and limits the row loop to indices 0..6.
    ''' </summary>
    Public boJalmeVoFAIR_ASW As Boolean     'JalmeVoFAIR_ASW
    ''' <summary>
    ''' Set by the caller. True means wcTabIndTxt is already prepared elsewhere, so Load skips
    ''' SubWcTabIndTxtINIT and FormClosed skips SubWcTabIndTxtZRUS.
    ''' </summary>
    Public boWcTabIndExists_ASW As Boolean  'wcTabIndTxt EXISTUJE

    Private Sub frmAktuSoftware_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        labProbiha.Text = FceTextJA("Aktivace") + " - " + FceTextJA("Internetové připojení").ToUpper + " ..."
        ' Only the program and database flags are cleared here; the other six _REG flags keep
        ' whatever values they already hold.
        boAktuNewPGM_REG = False
        boAktuNewMDB_REG = False
        Me.Text = FceTextJA("Aktualizace Software")
        '
        If Not boWcTabIndExists_ASW Then
            ' Paired with SubWcTabIndTxtZRUS in FormClosed, which runs under the same condition,
            ' so this form creates and removes the table only when the caller did not supply it.
            SubWcTabIndTxtINIT() 'begin
        End If
        '
        labNumPopis7.Visible = Not boJalmeVoFAIR_ASW
        labPC7.Visible = Not boJalmeVoFAIR_ASW
        labInt7.Visible = Not boJalmeVoFAIR_ASW
        txtPC7.Visible = Not boJalmeVoFAIR_ASW
        txtInt7.Visible = Not boJalmeVoFAIR_ASW
        panAktu7.Visible = Not boJalmeVoFAIR_ASW
        butAktualizovat7.Visible = Not boJalmeVoFAIR_ASW
        ' In the demo version the program and database downloads are disabled, while the list
        ' buttons stay available.
        butAktualizovat0.Enabled = Not boDemo                  'DemoVersion
        butAktualizovat1.Enabled = Not boDemo                  'DemoVersion
    End Sub

    Private Sub frmAktuSoftware_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        '
        If Not boJalmeVoFAIR_ASW Then
            labNumPopis0.Text = "1) " + FceTextJA("Program") + " ZalteVik.EXE  ( ZalteVik_new.ZIP )"
        Else
            labNumPopis0.Text = "1) " + FceTextJA("Program") + " JalmeVoFAIR.EXE  ( JalmeVoFAIR_new.ZIP )"
        End If
        ' The extension depends on loPgmVer. For example, 10204 gives MDB, while 10205 or higher
        ' gives DB.
        labNumPopis1.Text = "2) " + FceStr1charToUp(FceTextJA("DATABÁZE")) + " ZalteVik." & IIf(loPgmVer < 10205, "MDB", "DB") & "  ( ZalteVik_new.BIN )"
        labNumPopis2.Text = "3) " + FceTextJA("Seznam") + " " + FceTextJA("států") + " ( Names_States.bin )"
        labNumPopis3.Text = "4) " + FceTextJA("Seznam") + " " + FceTextJA("soutěží") + " " + FceTextJA("Fotbal") + " ( Names_LeaguesFOO.bin )"
        labNumPopis4.Text = "5) " + FceTextJA("Seznam") + " " + FceTextJA("soutěží") + " " + FceTextJA("Hokej") + " ( Names_LeaguesHOC.bin )"
        labNumPopis5.Text = "6) " + FceTextJA("Seznam") + " " + FceTextJA("mužstev") + " " + FceTextJA("Fotbal") + " ( Names_TeamsFOO.bin )"
        labNumPopis6.Text = "7) " + FceTextJA("Seznam") + " " + FceTextJA("mužstev") + " " + FceTextJA("Hokej") + " ( Names_TeamsHOC.bin )"
        labNumPopis7.Text = "8) " + FceTextJA("Seznam") + " " + FceTextJA("sázkových kanceláří") + " ( Names_BookExch.txt )"
        '
        Dim StrText As String = FceTextJA("Aktualizovat")
        butAktualizovat0.Text = StrText
        butAktualizovat1.Text = StrText
        butAktualizovat2.Text = StrText
        butAktualizovat3.Text = StrText
        butAktualizovat4.Text = StrText
        butAktualizovat5.Text = StrText
        butAktualizovat6.Text = StrText
        butAktualizovat7.Text = StrText
        ' DoEvents lets the new captions and the status text paint before SubFrmShown runs on the
        ' same thread.
        Application.DoEvents()
        '
        SubFrmShown()
        '
        labProbiha.Text = ""
        ' Repaints once more so that the cleared status label is shown.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reads the item table and repaints every row. The list buttons also call it after their
    ''' update, so the colours reflect the new state. If the read fails it shows an error and closes
    ''' the form, and no row is painted.
    ''' </summary>
    Private Sub SubFrmShown()
        ' The extra parentheses around boJalmeVoFAIR_ASW pass it by value, so the called function
        ' cannot change the field even if that parameter is ByRef.
        If Not FceCtiTabIndTxtOK((boJalmeVoFAIR_ASW),
                              boAktuNewPGM_REG,
                              boAktuNewMDB_REG,
                              boAktuStates_REG,
                              boAktuLeaFoo_REG,
                              boAktuLeaHoc_REG,
                              boAktuTeaFoo_REG,
                              boAktuTeaHoc_REG,
                              boAktuBooExc_REG) Then
            '
            MsgBox(FceTextJA("NEÚSPĚŠNÝ DOWNLOAD") + " / " + FceTextJA("Internetové připojení").ToUpper, MsgBoxStyle.Critical)
            ' Closing raises FormClosed, which removes the table if this form created it.
            Me.Close()
        Else
            '
            For shIND As Short = 0 To IIf(boJalmeVoFAIR_ASW, 6, 7)
                '
                Select Case shIND
                    ' Index i uses table row i, its two text boxes, its panel and its _REG flag.
                    ' For example, 3 is the football league list and is coloured by
                    ' boAktuLeaFoo_REG.
                    Case 0 : Call SubShowInd(shIND, txtPC0, txtInt0, panAktu0, boAktuNewPGM_REG)
                    Case 1 : Call SubShowInd(shIND, txtPC1, txtInt1, panAktu1, boAktuNewMDB_REG)
                    Case 2 : Call SubShowInd(shIND, txtPC2, txtInt2, panAktu2, boAktuStates_REG)
                    Case 3 : Call SubShowInd(shIND, txtPC3, txtInt3, panAktu3, boAktuLeaFoo_REG)
                    Case 4 : Call SubShowInd(shIND, txtPC4, txtInt4, panAktu4, boAktuLeaHoc_REG)
                    Case 5 : Call SubShowInd(shIND, txtPC5, txtInt5, panAktu5, boAktuTeaFoo_REG)
                    Case 6 : Call SubShowInd(shIND, txtPC6, txtInt6, panAktu6, boAktuTeaHoc_REG)
                    Case 7
                        ' For the JalmeVoFAIR variant the loop already ends at 6, so this check
                        ' only repeats the loop bound.
                        If Not boJalmeVoFAIR_ASW Then
                            Call SubShowInd(shIND, txtPC7, txtInt7, panAktu7, boAktuBooExc_REG)
                        End If
                    Case Else
                        ' Indices outside 0..7 stop in the debugger only when boVyvojProstr is
                        ' set; otherwise they are ignored.
                        If boVyvojProstr Then                 'DesignMode 
                            Debugger.Break()            'Stop
                        End If
                End Select
                '
            Next shIND
            '
            butAktualizovat0.Focus()
            '
        End If
    End Sub

    '..............................................
    Private Sub SubShowInd(ByVal shIND As Short, ByVal txtPC As TextBox, ByVal txtINT As TextBox, ByVal panAKTU As Panel, _
                           ByVal boAKTU_GreenRed As Boolean)
        ' Column 6 of row shIND gives the version shown as PC, and column 12 gives the Internet
        ' one.
        With wcTabIndTxt
            txtPC.Text = .Item(6, shIND)
            txtINT.Text = .Item(12, shIND)
            ' The panel is green when the flag is True and red otherwise. IIf returns Object,
            ' hence the CType back to Color.
            panAKTU.BackColor = CType(IIf(boAKTU_GreenRed, Color.Green, Color.Red), Color)
        End With
    End Sub
    '..............................................

    Private Sub frmAktuSoftware_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Uses the same condition as the INIT call in Load, so a table supplied by the caller
        ' outlives the form.
        If Not boWcTabIndExists_ASW Then
            Call SubWcTabIndTxtZRUS() 'end
        End If
    End Sub

    ''' <summary>
    ''' Asks, in the current language, whether to download the program package described by table
    ''' row 0. It reports success or the numeric error code.
    ''' </summary>
    Private Sub butAktualizovat0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAktualizovat0.Click
        Dim shRET As Byte
        Dim strRETEZ As String = ""
        Dim strText As String
        Dim strProgNam As String = IIf(boJalmeVoFAIR_ASW, "JalmeVoFAIR", "ZalteVik")
        Dim strVER As String
        With wcTabIndTxt
            ' A language other than these three leaves strRETEZ empty and strVER unset, so the
            ' prompt shows no text.
            Select Case enJazykAkt
                Case enJazyk.enJazykCZ
                    ' Versions are compared as text, character by character. PC 2.05 against
                    ' Internet 2.04 gives STARŠÍ (older), because the offered file is older than
                    ' the one on the PC. Equal text gives STEJNÉ.
                    strVER = IIf(txtPC0.Text > txtInt0.Text, "STARŠÍ", IIf(txtPC0.Text = txtInt0.Text, "STEJNÉ", "NOVĚJŠÍ"))
                    strRETEZ = "Instalace nové verze programu bude zahájena při příštím startu programu " + strProgNam + "." + vbCrLf + _
                    vbCrLf + "Stáhnout a umístit soubor " + strVER + " verze programu pro instalaci A/N ?"
                Case enJazyk.enJazykEN
                    strVER = IIf(txtPC0.Text > txtInt0.Text, "OLDER", IIf(txtPC0.Text = txtInt0.Text, "EQUAL", "NEWER"))
                    strRETEZ = "Installation of the new version will be initiated next time you launch the program " + strProgNam + ".EXE." + vbCrLf + _
                    vbCrLf + "Download and place file " + strVER + " version's of program for installation Y/N ?"
                Case enJazyk.enJazykDE
                    strVER = IIf(txtPC0.Text > txtInt0.Text, "ÄLTERER", IIf(txtPC0.Text = txtInt0.Text, "GLEICHER", "NEUER"))
                    strRETEZ = "Installation einer neuen Version vom Programm wird beim nächsten Start vom Programm " + strProgNam + " durchgeführt." + vbCrLf + _
                    vbCrLf + "Herunterladen und platzieren Datei von " + strVER + " Version des Programmms für Installation J/N ?"
            End Select
            '
            If MsgBoxResult.Yes = MsgBox(strRETEZ, MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo) Then
                ' Row 0 supplies the local target in column 0, and the server folder and file name
                ' in columns 7 and 2 of the URL.
                Dim strFil2Move As String = .Item(0, 0)
                strRETEZ = "http://www.updates.example" + .Item(7, 0) + "/" + .Item(2, 0)   '"ZalteVik_new.ZIP"
                ' A return of 0 means success; any other value is shown to the user as the error
                ' code.
                shRET = FceDownLoadFileObec(strRETEZ, strFil2Move, "")
                If shRET = 0 Then
                    strText = FceTextJA("ÚSPĚŠNÝ DOWNLOAD") + " - " + FceTextJA("Nová verze") + " " + FceTextJA("programu") + " " + strProgNam
                    MsgBox(strText, MsgBoxStyle.Information)
                Else
                    strText = FceTextJA("NEÚSPĚŠNÝ DOWNLOAD") + " - " + FceTextJA("Chyba") + "(" + shRET.ToString() + ") !!!"
                    MsgBox(strText, MsgBoxStyle.Critical)
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Follows the same flow as button 0 but for table row 1, the database. The prompt warns that
    ''' the listed tables are restored once the new database is used.
    ''' </summary>
    Private Sub butAktualizovat1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAktualizovat1.Click
        Dim shRET As Byte
        Dim strRETEZ As String = ""
        Dim strText As String
        Dim strProgNam As String = IIf(boJalmeVoFAIR_ASW, "JalmeVoFAIR", "ZalteVik")
        Dim strVER As String
        With wcTabIndTxt
            Select Case enJazykAkt
                Case enJazyk.enJazykCZ
                    strVER = IIf(txtPC1.Text > txtInt1.Text, "STARŠÍ", IIf(txtPC1.Text = txtInt1.Text, "STEJNÉ", "NOVĚJŠÍ"))
                    strRETEZ = "Nová databáze bude použita při příštím startu programu " + strProgNam + "." + vbCrLf + _
                    "Obnoven bude obsah tabulek ""Měny - směnné kurzy"", ""Sázkové kanceláře"", ""Sázkařské burzy"" " + _
                    ".Do ukončení programu si můžete vytvořit vlastní kopie zvolených tabulek." + vbCrLf + _
                    vbCrLf + "Stáhnout a umístit soubor " + strVER + " verze databáze A/N ?"
                Case enJazyk.enJazykEN
                    strVER = IIf(txtPC1.Text > txtInt1.Text, "OLDER", IIf(txtPC1.Text = txtInt1.Text, "EQUAL", "NEWER"))
                    strRETEZ = "New database will be used next time you launch the program " + strProgNam + "." + vbCrLf + _
                    "The content of following tables will be restored: ""Currencies - exchange rates"", ""Bookmakers"", ""Betting exchanges"" " + _
                    ".Until the closure of the program, you can create your own copies of chosen tables." + vbCrLf + _
                    vbCrLf + "Download and place file " + strVER + " version's of database Y/N ?"
                Case enJazyk.enJazykDE
                    strVER = IIf(txtPC1.Text > txtInt1.Text, "ÄLTERER", IIf(txtPC1.Text = txtInt1.Text, "GLEICHER", "NEUERER"))
                    strRETEZ = "Neue Datenbank wird beim nächsten Start vom Programm " + strProgNam + " benutzt." + vbCrLf + _
                    "Inhalt von folgenden Tabellen wird erneut werden: ""Währungen - Wechselkurse"", ""Buchmacher"", ""Wettbörsen"" " + _
                    ".Bis Ende vom Programm können Sie Ihre eigene Kopien von gewählten Tabellen anfertigen lassen." + vbCrLf + _
                    vbCrLf + "Eine Datei " + strVER + " Version von Datenbank herunterladen und platzieren J/N ?"
            End Select
            '
            If MsgBoxResult.Yes = MsgBox(strRETEZ, MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo) Then
                ' Row 1 supplies the target path in column 0, the server folder in column 7 and
                ' the file name in column 2.
                Dim strFil2Move As String = .Item(0, 1)
                strRETEZ = "http://www.updates.example" + .Item(7, 1) + "/" + .Item(2, 1)    '"ZalteVik_new.BIN" 
                shRET = FceDownLoadFileObec(strRETEZ, strFil2Move, "")
                ' Neither download button calls SubFrmShown afterwards, so the row colours stay as
                ' they were until a list button or a new opening repaints them.
                If shRET = 0 Then
                    strText = FceTextJA("ÚSPĚŠNÝ DOWNLOAD") + " - " + FceTextJA("Nová verze") + " " + FceTextJA("databáze")
                    MsgBox(strText, MsgBoxStyle.Information)
                Else
                    strText = FceTextJA("NEÚSPĚŠNÝ DOWNLOAD") + " - " + FceTextJA("Chyba") + "(" + shRET.ToString() + ") !!!"
                    MsgBox(strText, MsgBoxStyle.Critical)
                End If
            End If
        End With
    End Sub

    Private Sub butAktualizovat2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAktualizovat2.Click
        ' Each list button runs its update routine and then calls SubFrmShown to re-read the table
        ' and repaint all rows. This one covers the state list in row 2.
        Call SubAktuStates()
        Call SubFrmShown()
    End Sub

    Private Sub butAktualizovat3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAktualizovat3.Click
        ' Football leagues, table row 3.
        Call SubAktuLeaguesFOO()
        Call SubFrmShown()
    End Sub

    Private Sub butAktualizovat4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAktualizovat4.Click
        ' Hockey leagues, table row 4.
        Call SubAktuLeaguesHOC()
        Call SubFrmShown()
    End Sub

    Private Sub butAktualizovat5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAktualizovat5.Click
        ' Football teams, table row 5.
        Call SubAktuTeamsFOO()
        Call SubFrmShown()
    End Sub

    Private Sub butAktualizovat6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAktualizovat6.Click
        ' Hockey teams, table row 6.
        Call SubAktuTeamsHOC()
        Call SubFrmShown()
    End Sub

    Private Sub butAktualizovat7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAktualizovat7.Click
        ' Bookmakers, table row 7. This button is hidden in the JalmeVoFAIR variant.
        Call SubAktuBookExch()
        Call SubFrmShown()
    End Sub

End Class
