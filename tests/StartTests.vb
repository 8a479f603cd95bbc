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

End Class
