Imports System.Data.SQLite
Imports ZalteVik.My

''' <summary>
''' Software update (Nastavení › Aktualizace software) and the update step of the start, against the stand-in's
''' update index. They write into the program folder, so the program runs in child processes started from a copy
''' of the test output folder (the program folder of the tests).
''' </summary>
Public Class UpdateTests

    ''' <summary>Answers every message box with Yes or OK.</summary>
    Private Shared Function FceOdpovidac() As Timer
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                     f.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Yes" OrElse b.Text = "OK").PerformClick()
                                 Next
                             End Sub
        tmr.Start()
        Return tmr
    End Function

    ''' <summary>
    ''' On the PC the list of states and the database are older than the index says. The start takes the list;
    ''' the update window shows the PC side of every row and its Update downloads the database; the next start
    ''' swaps that database in. With the states list older again, its Update shows the new PC date at once.
    ''' </summary>
    <Fact>
    Public Sub UpdateWindowAndNextStartTakeNewerFiles()
        Select Case Environment.GetEnvironmentVariable("ZV_AKTU")
            Case "Okno"
                Dim arPC As String() = Nothing, stPC2 As String = ""
                Using odp = FceOdpovidac(), tmr As New Timer With {.Interval = 100}
                    MyProject.Forms.frmMDIparent.Show()
                    Assert.Equal("2024/01/01 00:00", FceDatumBINfile(Path.Combine(stAdr_Prog, "Names_States.BIN")))
                    File.Copy(Path.Combine(stAdr_Prog, "Names_States.BIN_2023"), Path.Combine(stAdr_Prog, "Names_States.BIN"), True)
                    AddHandler tmr.Tick, Sub()
                                             Dim frm = Application.OpenForms.OfType(Of frmAktuSoftware).FirstOrDefault()
                                             If frm Is Nothing OrElse frm.txtInt1.Text = "" Then Exit Sub
                                             tmr.Stop()
                                             arPC = Enumerable.Range(0, 8).Select(Function(i) frm.Controls.Find("txtPC" & i, True)(0).Text).ToArray()
                                             frm.butAktualizovat1.PerformClick()
                                             frm.butAktualizovat2.PerformClick()
                                             stPC2 = frm.txtPC2.Text
                                             frm.Close()
                                         End Sub
                    tmr.Start()
                    SubMenu("MenuAktualizaceSoftware1")
                End Using
                MyProject.Forms.frmAktuSoftware.Dispose()
                Assert.DoesNotContain("", arPC)
                Assert.Equal("2024/01/01 00:00", stPC2)
                Environment.Exit(0)
            Case "Start"
                Using odp = FceOdpovidac()
                    MyProject.Forms.frmMDIparent.Show()
                End Using
                Assert.Equal("01.3.6", modDatabase.stMdbVer)
                Environment.Exit(0)
        End Select
        Dim stTest = AppDomain.CurrentDomain.BaseDirectory
        Dim stProg = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "zv_aktu_" & Guid.NewGuid().ToString("N"))).FullName
        Dim stHome = Directory.CreateDirectory(Path.Combine(stProg, "home")).FullName
        ' the stand-in of tests/run serves stubs/bin/Debug/data; the newer database is the shipped one
        Dim stUPG = Directory.CreateDirectory(Path.Combine(stTest, "..", "..", "..", "stubs", "bin", "Debug", "data", "www.updates.example", "UPG")).FullName
        Try
            For Each stSoub In {"*.dll", "*.exe", "*.config", "Names_*"}.SelectMany(Function(m) Directory.GetFiles(stTest, m))
                File.Copy(stSoub, Path.Combine(stProg, Path.GetFileName(stSoub)))
            Next
            Directory.CreateDirectory(Path.Combine(stProg, "_DATA"))
            File.Copy(Path.Combine(stTest, "_DATA", "zaltevik.DB"), Path.Combine(stProg, "_DATA", "zaltevik.DB"))
            File.Copy(Path.Combine(stTest, "_DATA", "zaltevik.DB"), Path.Combine(stUPG, "ZALTEVIK_NEW.BIN"))
            Using con As New SQLiteConnection("data source=" & Path.Combine(stProg, "_DATA", "zaltevik.DB"))
                con.Open()
                Dim cmd As New SQLiteCommand("UPDATE _Ver SET stVer = '01.3.5'", con)
                cmd.ExecuteNonQuery()
            End Using
            Dim stStates = Path.Combine(stProg, "Names_States.BIN")
            Dim byStates = File.ReadAllBytes(stStates)
            Text.Encoding.ASCII.GetBytes("2023").CopyTo(byStates, byStates.Length - 16)
            File.WriteAllBytes(stStates, byStates)
            File.Copy(stStates, stStates & "_2023")
            For Each stKrok In {"Okno", "Start"}
                Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(stProg, "ZalteVik.Tests.exe") & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}
                psi.EnvironmentVariables("XUNIT_ARGS") = "-method ZalteVik.Tests.UpdateTests.UpdateWindowAndNextStartTakeNewerFiles"
                psi.EnvironmentVariables("ZV_AKTU") = stKrok
                psi.EnvironmentVariables("HOME") = stHome
                Using p = Process.Start(psi)
                    Dim tVystup = p.StandardOutput.ReadToEndAsync()
                    If Not p.WaitForExit(90000) Then p.Kill()
                    p.WaitForExit()
                    Assert.True(p.ExitCode = 0, stKrok & ": " & tVystup.Result)
                End Using
            Next
        Finally
            Directory.Delete(stUPG, True)
            Directory.Delete(stProg, True)
        End Try
    End Sub

End Class
