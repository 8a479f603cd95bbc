' Builds rows of the helper table wcTabPomVaBe from the tip types held in arEnTksav. SubRadVaBe
' expands one type into up to three related types through FceDejBaseShowTypKurViceEX and passes
' each one to SubRadVaBe1. SubRadVaBe1 collects a set number of filled slots and scores them with
' FceEnTkToPrio. It then adds one row, unless the same combination is already recorded in
' stSeznKombBaseVaBe. FceNatrid puts the tip list into a fixed order, so the duplicate check
' ignores the order in which the tips were picked.
Partial Module modKurzyRutinyPlus

    Private Sub SubRadVaBe(inPOC As Integer, enTKsum1 As ENtk)
        If (True) Then 'jd novej verzie
            Dim enTKsVsp As ENtk, enTKsMax As ENtk, enTKsStr As ENtk
            Call FceDejBaseShowTypKurViceEX(enTKsum1, enTKsVsp, enTKsStr, enTKsMax)
            'nejde o "vylepsenie" ale o "tlmenie" - niekedy mozes chciet dat rad jedneho typu VIACKRAT - v rutine
            'ze najprv niekoho vypustis - a potom niekam namapujes VIAC svojich tipov
            Call SubRadVaBe1(inPOC, enTKsVsp)
            ' A value of -1 means there is no type, and these checks stop the same type from being
            ' passed a second time.
            If enTKsStr > -1 And enTKsStr <> enTKsVsp Then Call SubRadVaBe1(inPOC, enTKsStr)
            If enTKsMax > -1 And enTKsMax <> enTKsVsp And enTKsMax <> enTKsStr Then Call SubRadVaBe1(inPOC, enTKsMax)
        End If
    End Sub

    Private Sub SubRadVaBe1(inPOC As Integer, enTKsum1 As ENtk)
        Dim enTKsVsp As ENtk, enTKsMax As ENtk, stSeznTIP As String = ""
        Dim loSumaPrio As Integer = 0, snPOCpom As Integer = inPOC
        ' A negative inPOC takes the last |inPOC| filled slots of arEnTksav, scanning down from
        ' index 3; a positive inPOC takes the first ones, scanning up from index 0.
        Dim boLep As Boolean = (inPOC < 0) : If boLep Then snPOCpom = Math.Abs(inPOC)
        Dim inIDX As Integer = 0, inPOCnal As Integer = 0
        Dim enTmpDummy1 As ENtk, enTmpDummy2 As ENtk, enTmpDummy3 As ENtk
        If boLep Then
            inIDX = 3 : Do While (inIDX >= 0) AndAlso (inPOCnal < snPOCpom)
                If arEnTksav(inIDX) > -1 Then
                    Call FceDejBaseShowTypKurViceEX(arEnTksav(inIDX), enTKsVsp, enTKsMax, enTmpDummy3, enTmpDummy1, enTmpDummy2)
                    ' Adding each tip at the front keeps the list in slot order even though the
                    ' scan runs backwards.
                    stSeznTIP = CStr(enTKsVsp) & "," & stSeznTIP
                    loSumaPrio += FceEnTkToPrio(Math.Min(enTKsVsp, Math.Min(enTKsMax, arEnTksav(inIDX))))
                    inPOCnal += 1 : End If : inIDX -= 1 : Loop
        Else
            inIDX = 0 : Do While (inIDX <= 3) AndAlso (inPOCnal < snPOCpom)
                If arEnTksav(inIDX) > -1 Then
                    Call FceDejBaseShowTypKurViceEX(arEnTksav(inIDX), enTKsVsp, enTKsMax, enTmpDummy1, enTmpDummy2, enTmpDummy3)
                    stSeznTIP = stSeznTIP & CStr(enTKsVsp) & ","
                    loSumaPrio += FceEnTkToPrio(Math.Min(enTKsVsp, Math.Min(enTKsMax, arEnTksav(inIDX))))
                    inPOCnal += 1 : End If : inIDX += 1 : Loop : End If
        ' If there are fewer filled slots than requested, no row is added.
        If inPOCnal < snPOCpom Then Exit Sub
        ' For example, three tips whose priorities sum to 30 give 30 + 200 * 1 = 230.
        If (snPOCpom > 2) And (loSumaPrio > 3) Then loSumaPrio += 200 * (snPOCpom - 2)
        ' The key is the three-digit type plus the sorted list, e.g. "|005_12,3,7,|". It is stored
        ' without its leading "|", so one entry's trailing "|" acts as the next entry's leading
        ' one.
        Dim stKey As String = "|" & Format(CInt(enTKsum1), "000") & "_" & FceNatrid(stSeznTIP) & "|"
        If InStr(stSeznKombBaseVaBe, stKey, vbTextCompare) > 0 Then Exit Sub 'vynechavame identicke rady
        stSeznKombBaseVaBe = stSeznKombBaseVaBe & Mid(stKey, 2)
        With wcTabPomVaBe
            .AddSR() : loAktRadVaBe = .CountSR - 1
            ' Column 0 looks like "005_0230"; the zero padding makes text order match number
            ' order. Column 1 keeps the tips in pick order, not the sorted order used in the key.
            .Item(0, loAktRadVaBe) = Format(CInt(enTKsum1), "000") & "_" & Format(loSumaPrio, "0000")
            .Item(1, loAktRadVaBe) = stSeznTIP
        End With
    End Sub

    ''' <summary>
    ''' Ranges are tested from top to bottom, and values that fall in no range (e.g. 140 or 200) get
    ''' 99.
    ''' </summary>
    Private Function FceEnTkToPrio(enAKT As ENtk) As Integer
        Select Case enAKT
            Case Is <= 35 : Return 10
            'O2.5: viac => menej
            Case Is <= 40 : Return 1
            'GG/NG viac => menej (kto to tipuje?)
            Case Is <= 43 : Return 1
            Case 116 To 137 : Return 20
            'CS0 = vsetky moznosti
            Case 44 To 79 : Return 30
            Case 154 To 177 : Return 50
            'CW 117-132, CL (ri) 100-115, RC 85-99, RW 68-83, MS 156-167 (blbost) 
            Case 80 To 115 : Return 70
            Case Else : Return 99
        End Select
    End Function

    ''' <summary>
    ''' Splits a comma-terminated list into three pieces, each keeping its comma, with any fourth
    ''' item staying joined to the third. It returns them in ascending text order, so "3,12,7,"
    ''' becomes "12,3,7,".
    ''' </summary>
    Private Function FceNatrid(stSEZN_TypKUR As String) As String
        Dim ina As Short, ls1 As String, ls2 As String, ls3 As String, ls4 As String
        ina = InStr(stSEZN_TypKUR, ",") : If ina = 0 Then
            If boVyvojProstr Then Stop
            Return stSEZN_TypKUR
        Else
            ls1 = Mid(stSEZN_TypKUR, 1, ina) : stSEZN_TypKUR = Mid(stSEZN_TypKUR, ina + 1)
            ina = InStr(stSEZN_TypKUR, ",") : If ina = 0 Then
                If boVyvojProstr Then Stop
                ls2 = stSEZN_TypKUR : ls3 = ""
            Else
                ls2 = Mid(stSEZN_TypKUR, 1, ina) : ls3 = Mid(stSEZN_TypKUR, ina + 1) : End If
            ' These three compare-and-swap steps leave the largest piece in ls1 and the smallest
            ' in ls3.
            If ls3 > ls2 Then ls4 = ls3 : ls3 = ls2 : ls2 = ls4
            If ls2 > ls1 Then ls4 = ls2 : ls2 = ls1 : ls1 = ls4
            If ls3 > ls2 Then ls4 = ls3 : ls3 = ls2 : ls2 = ls4
            Return ls3 & ls2 & ls1 : End If
    End Function

End Module
