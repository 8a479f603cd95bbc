Imports System.Threading
Imports ZalteVik.My

''' <summary>The start: frmMDIparent's Load against the program folder the build lays out.</summary>
Public Class StartTests

    ''' <summary>
    ''' Ends the test run when the start does not come back, as happens when a message box waits
    ''' for an answer nobody gives.
    ''' </summary>
    Friend Shared Function Watchdog(inSekund As Integer) As CancellationTokenSource
        Dim cts As New CancellationTokenSource()
        Dim th As New Thread(Sub()
                                 If Not cts.Token.WaitHandle.WaitOne(inSekund * 1000) Then
                                     Console.Error.WriteLine("The start did not come back: a message box is waiting.")
                                     Environment.Exit(3)
                                 End If
                             End Sub)
        th.IsBackground = True
        th.Start()
        Return cts
    End Function

    <Fact>
    Public Sub StartShowsMainWindowWithMenus()
        Dim hlidac = Watchdog(120)
        Try
            Dim frm = MyProject.Forms.frmMDIparent
            frm.Show()
            Application.DoEvents()
            Assert.True(frm.Visible)
            Assert.True(frm.IsMdiContainer)
            Assert.True(frm.MenuStrip.Visible)
            Assert.True(frm.MenuStrip.Items.Count >= 8)
            Assert.True(frm.ToolStrip.Visible)
            Assert.True(File.Exists(modDatabase.stPathMdb))
        Finally
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>
    ''' The version conditions the start reads: an entry without a colon, or with "D" on the wrong side for
    ''' the direction asked, is skipped and the next entry is used.
    ''' </summary>
    <Fact>
    Public Sub VersionConditionsSkipMalformedEntries()
        Dim mi = GetType(frmMDIparent).GetMethod("DejUdaje1Podminky", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each stChybna In {"B>=01.0.0", "D>=01.0.0:B>=02.0.0"}
            Dim arg() As Object = {True, "B"c, stChybna & "|B>=01.5.0:D>=01.4.0", "", ""}
            mi.Invoke(MyProject.Forms.frmMDIparent, arg)
            Assert.Equal({"", "01.5.0", "01.4.0"}, {CStr(arg(2)), CStr(arg(3)), CStr(arg(4))})
        Next
    End Sub

End Class
