' Downloads reference lists from a fixed update site into the folder held in stAdr_Prog and tells
' the user in a message box whether each download worked. Each public SubAktu routine supplies one
' list's URL, target path and description to the private SubDownUpdateBIN, which does the
' download, finds a date for the file and picks the message. The module also holds public shared
' state (folder strings, time spans, a global stop flag) for other modules.
Option Explicit On
Imports System.IO

Module modDataZalteVik
    Public stPinnacleFeedTimeFOOlast As String

    Public stAdr_Impo As String
    Public stAdr_Curr As String
    Public stAdr_Book As String
    Public stAdr_Exch As String
    Public stAdr_Juic As String
    Public stAdr_Sure As String
    Public stAdr_Valu As String
    Public tsTimeSpanMin0_5dne As TimeSpan
    Public tsTimeSpanPlu0_5dne As TimeSpan
    Public tsTimeSpanMin1_03dne As TimeSpan
    Public tsTimeSpanPlu1_03dne As TimeSpan
    Public tsTimeSpanMin1_1hod As TimeSpan
    Public tsTimeSpanPlu1_1hod As TimeSpan
    Public boStopGlobal As Boolean

    ''' <summary>
    ''' FceDownLoadFileObec returns a byte code, and only 0 counts as success. Any other code is
    ''' shown in parentheses in the critical message. boZOBR_LastWrite chooses whether the date text
    ''' comes from the file system timestamp or from FceDatumBINfile.
    ''' </summary>
    Private Sub SubDownUpdateBIN(ByVal stHTTP_ADR As String, ByVal stSPEC_BinFILE As String, ByVal stPopis_FILE As String, ByVal boZOBR_LastWrite As Boolean)
        Dim buVystup As Byte
        Dim stDatumCasFile As String
        buVystup = modDataRutiny.FceDownLoadFileObec(stHTTP_ADR, stSPEC_BinFILE, "")
        ' The date is read whatever the download result, but only the success message shows it.
        ' The DateTime is turned into a String implicitly, so it takes the current culture's
        ' format.
        If boZOBR_LastWrite Then
            stDatumCasFile = File.GetLastWriteTime(stSPEC_BinFILE)
        Else
            stDatumCasFile = modDataRutiny.FceDatumBINfile(stSPEC_BinFILE)
        End If
        If buVystup = 0 Then
            ' The CR+LF pair puts the list description on its own line under the date.
            MsgBox(modJazykyReg.FceTextJA("ÚSPĚŠNÝ DOWNLOAD") & " " & modJazykyReg.FceTextJA("novější verze") & " ( " & stDatumCasFile & " )" & ChrW(13) + ChrW(10) + stPopis_FILE, MsgBoxStyle.Information)
        Else
            MsgBox(modJazykyReg.FceTextJA("NEÚSPĚŠNÝ DOWNLOAD") & "(" & buVystup & ") " & modJazykyReg.FceTextJA("novější verze") & " - " & stPopis_FILE, MsgBoxStyle.Critical)
        End If
    End Sub
    Public Sub SubAktuBookExch()
        ' Only this caller passes True, because the list is a .TXT file and its date is its last
        ' write time. Every .BIN list gets its date from FceDatumBINfile instead.
        SubDownUpdateBIN("http://www.updates.example/LM/Names_BookExch.TXT", stAdr_Prog & "\Names_BookExch.TXT", modJazykyReg.FceTextJA("Seznam") & " " & modJazykyReg.FceTextJA("sázkových kanceláří"), True)
    End Sub

    Public Sub SubAktuStates()
        SubDownUpdateBIN("http://www.updates.example/LM/Names_States.BIN", stAdr_Prog & "\Names_States.BIN", modJazykyReg.FceTextJA("Seznam") & " " & modJazykyReg.FceTextJA("států"), False)
    End Sub

    Public Sub SubAktuLeaguesFOO()
        SubDownUpdateBIN("http://www.updates.example/LM/Names_LeaguesFOO.BIN", stAdr_Prog & "\Names_LeaguesFOO.BIN", modJazykyReg.FceTextJA("Seznam") & " " & modJazykyReg.FceTextJA("soutěží") & " ( " & modJazykyReg.FceTextJA("Fotbal") & " )", False)
    End Sub
    Public Sub SubAktuLeaguesHOC()
        SubDownUpdateBIN("http://www.updates.example/LM/Names_LeaguesHOC.BIN", stAdr_Prog & "\Names_LeaguesHOC.BIN", modJazykyReg.FceTextJA("Seznam") & " " & modJazykyReg.FceTextJA("soutěží") & " ( " & modJazykyReg.FceTextJA("Hokej") & " )", False)
    End Sub
    Public Sub SubAktuTeamsFOO()
        SubDownUpdateBIN("http://www.updates.example/LM/Names_TeamsFOO.BIN", stAdr_Prog & "\Names_TeamsFOO.BIN", modJazykyReg.FceTextJA("Seznam") & " " & modJazykyReg.FceTextJA("mužstev") & " ( " & modJazykyReg.FceTextJA("Fotbal") & " )", False)
    End Sub
    Public Sub SubAktuTeamsHOC()
        SubDownUpdateBIN("http://www.updates.example/LM/Names_TeamsHOC.BIN", stAdr_Prog & "\Names_TeamsHOC.BIN", modJazykyReg.FceTextJA("Seznam") & " " & modJazykyReg.FceTextJA("mužstev") & " ( " & modJazykyReg.FceTextJA("Hokej") & " )", False)
    End Sub

End Module
