Partial Public Class frmMDIsureBets
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SubMoveResize runs on every tick, even when the form has neither moved nor changed size, so
    ''' it is called over and over with the same state.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        SubMoveResize()
    End Sub

    ''' <summary>
    ''' Resize also fires when the form is minimized or restored, not only when its edges are
    ''' dragged.
    ''' </summary>
    Private Sub frmMDIsureBets_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        SubMoveResize()
    End Sub

    ''' <summary>
    ''' Move fires when only Location changes, so layout reruns on a plain drag; all three handlers
    ''' share SubMoveResize, so a layout change made there applies to every trigger.
    ''' </summary>
    Private Sub frmMDIsureBets_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        SubMoveResize()
    End Sub

End Class
