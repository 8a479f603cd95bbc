Public NotInheritable Class frmAboutUser

    ''' <summary>
    ''' Runs once on load, filling the controls from flags and strings that are set before the
    ''' dialog opens.
    ''' </summary>
    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim boX As Boolean, stX As String

        ' The five labels are filled only for a registered user or for a bad or expired end date;
        ' otherwise they stay empty.
        boX = boRegistUziv Or boEndDateREGexp Or Not boEndDateREGok

        Me.Text = FceTextJA("O uživateli")
        labUser0.Text = CStr(IIf(boX, stDruhaKontRet, ""))
        labUser1.Text = CStr(IIf(boX, stTretiKontRet, ""))
        labUser2.Text = CStr(IIf(boX, stCtvrtyKontRet, ""))
        labUser3.Text = CStr(IIf(boX, stPataKontRet, ""))
        labUser4.Text = CStr(IIf(boX, stSesteKontRet, ""))

        ' The first true flag picks the message, so registration outweighs every error flag.
        If boRegistUziv Then
            stX = "PROFI = " & IIf(boProfi, "Y", "N")
        ElseIf boSpeckeyREGerr Then
            stX = FceTextJA("má NESPRÁVNÝ OBSAH !!!")
        ElseIf boEndDateREGexp Then
            stX = FceTextJA("PŘEKROČENO EndDate !!!")
        ElseIf Not boEndDateREGok Then
            stX = FceTextJA("má NESPRÁVNÉ EndDate !!!")
        ElseIf InStr(stSpecKeyREG, "????") = 0 Then
            stX = FceTextJA("má NESPRÁVNÝ OBSAH !!!")
        Else
            stX = FceTextJA("NEBYL NALEZEN !!!")
        End If

        TextBoxDescription.Text = FceTextJA("Soubor s klíčem") & " : " & _
                                   stSpecKeyREG & ControlChars.CrLf & _
                                   stX

    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        ' Escape also closes the dialog, because this button is the form's CancelButton.
        Me.Close()
    End Sub

End Class
