''' <summary>
''' UnZipRun - stand-in for the separate installer UnZipRun.EXE, which is not part of ZalteVik's source. When a
''' program package ZalteVik_new.ZIP waits in the program folder, the start (frmMDIparent) renames it ZalteVik_old.ZIP,
''' starts this program from the program folder with one argument and ends. The argument
''' "20|PROG\ZalteVik.EXE|PROG\ZalteVik_old.ZIP|PROG|PROG\ZalteVik.EXE" holds the seconds to wait for the calling
''' program, the calling program, the package, the folder to unpack it into and the program to start afterwards.
''' UnZipRun waits up to those seconds until no program of the caller's name runs (under Mono every process is named
''' after the runtime, so the caller's file name is looked for in each command line), unpacks the package into the
''' folder (files there are overwritten) and starts the program again. Under Mono the argument arrives without its
''' backslashes, so each file is taken as the name after the folder and found there in any letter case; started by
''' such a path, the runtime does not look for assemblies beside it, so only the framework's own are used.
''' </summary>
Module UnZipRun

    Sub Main(ByVal args() As String)
        Dim arArg() As String = String.Join(" ", args).Split("|"c)
        Dim stDir As String = arArg(3)
        Dim FceJmeno = Function(st As String) st.Substring(stDir.Length).TrimStart("\"c)
        Dim FceSoubor = Function(st As String) Directory.GetFiles(stDir).First(Function(f) String.Equals(Path.GetFileName(f), FceJmeno(st), StringComparison.OrdinalIgnoreCase))

        Dim daKonec As Date = Date.Now.AddSeconds(CInt(arArg(0)))
        Dim stVolajici As String = FceJmeno(arArg(1))
        Dim FceVolajici = Function(p As Process)
                              Try
                                  Return File.ReadAllText("/proc/" & p.Id & "/cmdline").Split(ChrW(0)).Any(Function(a) String.Equals(Path.GetFileName(a), stVolajici, StringComparison.OrdinalIgnoreCase))
                              Catch ex As Exception
                                  Return False
                              End Try
                          End Function
        Do While Process.GetProcesses().Any(FceVolajici) AndAlso Date.Now < daKonec
            Threading.Thread.Sleep(200)
        Loop
        Using zip As ZipArchive = ZipFile.OpenRead(FceSoubor(arArg(2)))
            For Each en As ZipArchiveEntry In zip.Entries.Where(Function(x) x.Name <> "")
                Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(stDir, en.FullName)))
                en.ExtractToFile(Path.Combine(stDir, en.FullName), True)
            Next
        End Using
        Process.Start(FceSoubor(arArg(4)))
    End Sub

End Module
