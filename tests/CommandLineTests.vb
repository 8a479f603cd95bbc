Imports System.Threading

''' <summary>
''' Tool mode: ZalteVik.exe started with a keyword opens that one tool window; a wrong keyword gets
''' the program's own error message. The program runs as its own process under the same X display.
''' </summary>
Public Class CommandLineTests

    Private Shared Function SpustProgram(stArg As String) As Process
        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ZalteVik.exe") & """ " & stArg)
        psi.UseShellExecute = False
        psi.WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory
        Return Process.Start(psi)
    End Function

    ''' <summary>Waits for a top-level window whose title has one of the texts; gives the title.</summary>
    Private Shared Function CekejNaOkno(ParamArray arText() As String) As String
        For i = 1 To 120
            Dim psi As New ProcessStartInfo("xwininfo", "-root -tree")
            psi.UseShellExecute = False
            psi.RedirectStandardOutput = True
            psi.RedirectStandardError = True
            Using p = Process.Start(psi)
                Dim stVystup = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                For Each stRadek In stVystup.Split(ControlChars.Lf)
                    For Each stText In arText
                        If stRadek.Contains(stText) Then Return stRadek
                    Next
                Next
            End Using
            Thread.Sleep(500)
        Next
        Return ""
    End Function

    <Fact>
    Public Sub KeywordOpensItsToolAndWrongKeywordIsRefused()
        Dim p = SpustProgram("ASIA")
        Try
            Assert.Contains("""ASIA : ", CekejNaOkno("""ASIA : "))
        Finally
            p.Kill()
        End Try
        p = SpustProgram("BLAH")
        Try
            Assert.NotEqual("", CekejNaOkno("READING - ENTRY PARAMETERS", "EINLESEN von", "VSTUPN"))
            Assert.False(p.HasExited)
        Finally
            p.Kill()
        End Try
    End Sub

End Class
