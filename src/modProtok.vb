Option Explicit On
Option Strict On
Option Infer Off

Imports System.IO

Public Module modProtok
    ''' <summary>
    ''' Only enCIN_0begin is handled differently, and the other values just append.
    ''' </summary>
    Public Enum enCIN_0to9typ As Integer
        enCIN_0begin = 0
        enCIN_1ana = 1
        enCIN_9end = 9
    End Enum

    ' Protokolovací rutiny
    Public Sub SubProt0ujeteKurzy(ByVal enCIN As enCIN_0to9typ _
        , ByVal st_SAKA4 As String, ByVal st_TEXT As String)
        Dim stFullFilename As String
        Dim btCountUP As Byte

        ' Outside the developer environment nothing is logged at all.
        If modDatabase.boVyvojProstr = False Then Exit Sub
        ' Protokoluj čas provádění 0ujetí kurzů
        stFullFilename = modDataZalteVik.stAdr_Impo & _
            "\0ujeteKurzy.PRT"  ' Add file name.

        ' A begin call deletes the old log first; if both texts are empty it only resets the file.
        If enCIN = enCIN_0to9typ.enCIN_0begin Then
            Try
                File.Delete(stFullFilename)
            Catch ex As Exception
                If modDatabase.boVyvojProstr Then Stop
            End Try
            If st_SAKA4 = "" And st_TEXT = "" Then Exit Sub
        End If

        ' After a failed append the code waits 333 ms and tries again, up to three more times,
        ' making four attempts in all, and then stops in the debugger.
        btCountUP = 3
TryAgain:

        Try
            IO.File.AppendAllText(stFullFilename,
                  st_SAKA4 & " : " & st_TEXT & vbCrLf)
        Catch ex As Exception
            If btCountUP > 0 Then
                Call modDataRutiny.CekatMSec(333)
                btCountUP -= CByte(1)
                GoTo TryAgain
            Else
                If modDatabase.boVyvojProstr Then Stop
            End If
        End Try

    End Sub

End Module
