''' <summary>
''' Runs the xunit console inside this process. The program under test reads the process's command
''' line, and any argument there starts it in tool mode, so the tests run from a command line with
''' no arguments; the console's own options come from the variable XUNIT_ARGS (e.g. -class ...).
''' The tests run in this application domain: unloading a separate one at the end can hang Mono
''' (a thread aborted inside the runtime's timer scheduler), and the process ends on the result.
''' </summary>
Module RunTests
    Sub Main()
        Dim stDir = AppDomain.CurrentDomain.BaseDirectory
        Dim arArg As New List(Of String) From {Path.Combine(stDir, "ZalteVik.Tests.exe"), "-appdomains", "denied"}
        Dim stVolby = Environment.GetEnvironmentVariable("XUNIT_ARGS")
        If stVolby <> "" Then arArg.AddRange(stVolby.Split(" "c))
        Environment.Exit(AppDomain.CurrentDomain.ExecuteAssembly(Path.Combine(stDir, "xunit.console.exe"), arArg.ToArray()))
    End Sub
End Module
