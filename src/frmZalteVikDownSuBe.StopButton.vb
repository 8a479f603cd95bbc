Partial Public Class frmZalteVikDownSuBe
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stopping only sets the shared flag boStopGlobal to True; the handler halts nothing itself,
    ''' so a running download or calculation stops only when it reads the flag, and nothing here
    ''' sets it back to False.
    ''' </summary>
    Private Sub butStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butStop.Click
        'znamena KONEC !

        boStopGlobal = True

    End Sub

End Class
