''' <summary>
''' The start installs a downloaded program package: it hands ZalteVik_new.ZIP to the installer UnZipRun.EXE of the
''' program folder (the stand-in stubs/UnZipRun), which unpacks it there and starts the program again. The program
''' runs from a copy of the test output folder (the program folder of the tests).
''' </summary>
Public Class UnZipRunTests

    <Fact>
    Public Sub StartInstallsPackageAndComesUpAgain()
        Dim stTest = AppDomain.CurrentDomain.BaseDirectory
        Dim stProg = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "zv_unzip_" & Guid.NewGuid().ToString("N"))).FullName
        Dim pZnovu As Process = Nothing
        Try
            For Each stSoub In {"*.dll", "*.exe", "*.EXE", "*.config", "Names_*"}.SelectMany(Function(m) Directory.GetFiles(stTest, m))
                File.Copy(stSoub, Path.Combine(stProg, Path.GetFileName(stSoub)))
            Next
            Directory.CreateDirectory(Path.Combine(stProg, "_DATA"))
            File.Copy(Path.Combine(stTest, "_DATA", "zaltevik.DB"), Path.Combine(stProg, "_DATA", "zaltevik.DB"))
            ' the downloaded package holds a file the program folder has not
            Using zip As New ICSharpCode.SharpZipLib.Zip.ZipOutputStream(File.Create(Path.Combine(stProg, "ZalteVik_new.ZIP")))
                zip.PutNextEntry(New ICSharpCode.SharpZipLib.Zip.ZipEntry("Novinka.TXT"))
                zip.Write({49}, 0, 1)
            End Using
            Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(stProg, "ZalteVik.exe") & """") With {.UseShellExecute = False}
            psi.EnvironmentVariables("HOME") = stProg
            Using p = Process.Start(psi)
                If Not p.WaitForExit(60000) Then p.Kill()
                p.WaitForExit()
            End Using
            ' the program comes up again from the program folder: a process whose command line ends with it
            For i = 1 To 600
                For Each p In Process.GetProcesses()
                    Try
                        If File.ReadAllText("/proc/" & p.Id & "/cmdline").EndsWith(Path.Combine(stProg, "ZalteVik.exe") & vbNullChar) Then pZnovu = p
                    Catch ex As IOException
                    End Try
                Next
                If pZnovu IsNot Nothing Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.NotNull(pZnovu)
            Assert.Equal("1", File.ReadAllText(Path.Combine(stProg, "Novinka.TXT")))
        Finally
            If pZnovu IsNot Nothing Then pZnovu.Kill() : pZnovu.WaitForExit()
            Directory.Delete(stProg, True)
        End Try
    End Sub

End Class
