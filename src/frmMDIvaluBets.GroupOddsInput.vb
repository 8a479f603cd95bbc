Imports System.ComponentModel
Imports System.IO

Imports ZalteVik.modJazykyReg
Imports ZalteVik.modDataZalteVik
Imports ZalteVik.modDataRutiny

Partial Public Class frmMDIvaluBets
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Steps the LAY odd in txtHodKurzuLAY up or down by one notch per spinner click. The spinner
    ''' only detects clicks: it rests at 1, an up click moves it to 2 and a down click to 0. The
    ''' handler turns that into a call to SubHodKurUpDo, then puts the spinner back to 1, so it
    ''' never stays at 0 or 2.
    ''' </summary>
    Private Sub NumUpDownLAY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumUpDownLAY.ValueChanged
        With NumUpDownLAY
            ' Value 2 means the up arrow was pressed from the resting value 1, so True is passed.
            ' The -1, -1 pair stands where the grouped odds pass a position and a group number,
            ' which keeps this odd apart from the eight groups.
            If .Value = 2 Then
                SubHodKurUpDo(True, txtHodKurzuLAY, -1, -1)
            End If

            ' Value 0 means a down click from the resting value 1, so the same routine is called
            ' with False.
            If .Value = 0 Then
                SubHodKurUpDo(False, txtHodKurzuLAY, -1, -1)
            End If

            ' Going back to 1 lets the next click in either direction register again. The
            ' assignment raises ValueChanged once more, but at value 1 neither branch runs, so the
            ' re-entry stops there. Example: the spinner rests at 1, an up click gives 2,
            ' SubHodKurUpDo(True, ...) runs, the value is reset to 1, and the second event does
            ' nothing.
            .Value = 1
        End With

    End Sub


#Region "txtKurz0a_Validating"

    ''' <summary>
    ''' All 24 group odds boxes share FceTxtBox_ValidatingOK; each handler only hands it its own
    ''' box. When the check fails, setting e.Cancel keeps focus in the box, so the user cannot move
    ''' on from an entry the check rejects. A new odds box needs both a handler like this one and a
    ''' LostFocus handler like the ones below.
    ''' </summary>
    Private Sub txtKurz0a_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz0a.Validating
        ' Only the Boolean result of the check is used here: True lets focus leave, False cancels
        ' the move.
        If Not FceTxtBox_ValidatingOK(txtKurz0a) Then e.Cancel = True
    End Sub
#End Region
#Region "txtKurz0b_Validating"

    Private Sub txtKurz0b_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz0b.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz0b) Then e.Cancel = True
    End Sub
#End Region
#Region "txtKurz0c_Validating"

    Private Sub txtKurz0c_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz0c.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz0c) Then e.Cancel = True
    End Sub
#End Region


#Region "txtKurz1a_Validating"

    ''' <summary>
    ''' Group 1 repeats the same check. The boxes are named txtKurz followed by the group digit 0 to
    ''' 7 and the position letter a, b or c, so the 24 handlers cover every combination once.
    ''' </summary>
    Private Sub txtKurz1a_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz1a.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz1a) Then e.Cancel = True
    End Sub
#End Region
#Region "txtKurz1b_Validating"

    Private Sub txtKurz1b_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz1b.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz1b) Then e.Cancel = True
    End Sub
#End Region
#Region "txtKurz1c_Validating"

    Private Sub txtKurz1c_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz1c.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz1c) Then e.Cancel = True
    End Sub
#End Region


#Region "txtKurz2a_Validating"

    Private Sub txtKurz2a_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz2a.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz2a) Then e.Cancel = True
    End Sub
#End Region
#Region "txtKurz2b_Validating"

    Private Sub txtKurz2b_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz2b.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz2b) Then e.Cancel = True
    End Sub
#End Region
#Region "txtKurz2c_Validating"

    Private Sub txtKurz2c_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz2c.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz2c) Then e.Cancel = True
    End Sub
#End Region


#Region "txtKurz3a_Validating"

    Private Sub txtKurz3a_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz3a.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz3a) Then e.Cancel = True
    End Sub
#End Region
#Region "txtKurz3b_Validating"

    Private Sub txtKurz3b_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz3b.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz3b) Then e.Cancel = True
    End Sub
#End Region
#Region "txtKurz3c_Validating"

    Private Sub txtKurz3c_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz3c.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz3c) Then e.Cancel = True
    End Sub
#End Region


#Region "txtKurz4a_Validating"

    Private Sub txtKurz4a_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz4a.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz4a) Then e.Cancel = True
    End Sub
#End Region
#Region "txtKurz4b_Validating"

    Private Sub txtKurz4b_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz4b.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz4b) Then e.Cancel = True
    End Sub
#End Region
#Region "txtKurz4c_Validating"

    Private Sub txtKurz4c_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz4c.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz4c) Then e.Cancel = True
    End Sub
#End Region


#Region "txtKurz5a_Validating"

    Private Sub txtKurz5a_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz5a.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz5a) Then e.Cancel = True
    End Sub
#End Region
#Region "txtKurz5b_Validating"

    Private Sub txtKurz5b_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz5b.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz5b) Then e.Cancel = True
    End Sub
#End Region
#Region "txtKurz5c_Validating"

    Private Sub txtKurz5c_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz5c.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz5c) Then e.Cancel = True
    End Sub
#End Region


#Region "txtKurz6a_Validating"

    Private Sub txtKurz6a_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz6a.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz6a) Then e.Cancel = True
    End Sub
#End Region
#Region "txtKurz6b_Validating"

    Private Sub txtKurz6b_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz6b.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz6b) Then e.Cancel = True
    End Sub
#End Region
#Region "txtKurz6c_Validating"

    Private Sub txtKurz6c_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz6c.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz6c) Then e.Cancel = True
    End Sub
#End Region


#Region "txtKurz7a_Validating"

    Private Sub txtKurz7a_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz7a.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz7a) Then e.Cancel = True
    End Sub
#End Region
#Region "txtKurz7b_Validating"

    Private Sub txtKurz7b_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz7b.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz7b) Then e.Cancel = True
    End Sub
#End Region
#Region "txtKurz7c_Validating"

    Private Sub txtKurz7c_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKurz7c.Validating
        If Not FceTxtBox_ValidatingOK(txtKurz7c) Then e.Cancel = True
    End Sub
#End Region


    ''' <summary>
    ''' Leaving any group odds box recomputes the results through SubVypZobFrmValuBetsKOMB. The
    ''' first argument is the group number 0 to 7 and the second is the position in the group (a=0,
    ''' b=1, c=2); the third is always 0 in these handlers. This order is group first, which is the
    ''' reverse of the index pair the spinners pass to SubHodKurUpDo.
    ''' </summary>
    Private Sub txtKurz0a_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz0a.LostFocus
        SubVypZobFrmValuBetsKOMB(0, 0, 0)
    End Sub
    ''' <summary>
    ''' Position b of group 0 passes (0, 1, 0); position c passes (0, 2, 0).
    ''' </summary>
    Private Sub txtKurz0b_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz0b.LostFocus
        SubVypZobFrmValuBetsKOMB(0, 1, 0)
    End Sub
    Private Sub txtKurz0c_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz0c.LostFocus
        SubVypZobFrmValuBetsKOMB(0, 2, 0)
    End Sub

    ''' <summary>
    ''' Group 1 calls the same routine with 1 as the group number. The pattern continues up to group
    ''' 7, always with positions 0, 1 and 2 for a, b and c.
    ''' </summary>
    Private Sub txtKurz1a_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz1a.LostFocus
        SubVypZobFrmValuBetsKOMB(1, 0, 0)
    End Sub
    Private Sub txtKurz1b_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz1b.LostFocus
        SubVypZobFrmValuBetsKOMB(1, 1, 0)
    End Sub
    Private Sub txtKurz1c_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz1c.LostFocus
        SubVypZobFrmValuBetsKOMB(1, 2, 0)
    End Sub

    Private Sub txtKurz2a_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz2a.LostFocus
        SubVypZobFrmValuBetsKOMB(2, 0, 0)
    End Sub
    Private Sub txtKurz2b_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz2b.LostFocus
        SubVypZobFrmValuBetsKOMB(2, 1, 0)
    End Sub
    Private Sub txtKurz2c_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz2c.LostFocus
        SubVypZobFrmValuBetsKOMB(2, 2, 0)
    End Sub

    Private Sub txtKurz3a_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz3a.LostFocus
        SubVypZobFrmValuBetsKOMB(3, 0, 0)
    End Sub
    Private Sub txtKurz3b_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz3b.LostFocus
        SubVypZobFrmValuBetsKOMB(3, 1, 0)
    End Sub
    Private Sub txtKurz3c_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz3c.LostFocus
        SubVypZobFrmValuBetsKOMB(3, 2, 0)
    End Sub

    Private Sub txtKurz4a_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz4a.LostFocus
        SubVypZobFrmValuBetsKOMB(4, 0, 0)
    End Sub
    Private Sub txtKurz4b_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz4b.LostFocus
        SubVypZobFrmValuBetsKOMB(4, 1, 0)
    End Sub
    Private Sub txtKurz4c_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz4c.LostFocus
        SubVypZobFrmValuBetsKOMB(4, 2, 0)
    End Sub

    Private Sub txtKurz5a_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz5a.LostFocus
        SubVypZobFrmValuBetsKOMB(5, 0, 0)
    End Sub
    Private Sub txtKurz5b_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz5b.LostFocus
        SubVypZobFrmValuBetsKOMB(5, 1, 0)
    End Sub
    Private Sub txtKurz5c_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz5c.LostFocus
        SubVypZobFrmValuBetsKOMB(5, 2, 0)
    End Sub

    Private Sub txtKurz6a_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz6a.LostFocus
        SubVypZobFrmValuBetsKOMB(6, 0, 0)
    End Sub
    Private Sub txtKurz6b_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz6b.LostFocus
        SubVypZobFrmValuBetsKOMB(6, 1, 0)
    End Sub
    Private Sub txtKurz6c_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz6c.LostFocus
        SubVypZobFrmValuBetsKOMB(6, 2, 0)
    End Sub

    ''' <summary>
    ''' Group 7 is the last group; its three boxes pass (7, 0, 0), (7, 1, 0) and (7, 2, 0).
    ''' </summary>
    Private Sub txtKurz7a_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz7a.LostFocus
        SubVypZobFrmValuBetsKOMB(7, 0, 0)
    End Sub
    Private Sub txtKurz7b_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz7b.LostFocus
        SubVypZobFrmValuBetsKOMB(7, 1, 0)
    End Sub
    Private Sub txtKurz7c_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKurz7c.LostFocus
        SubVypZobFrmValuBetsKOMB(7, 2, 0)
    End Sub



#Region "txtKurz0a_UpDo_ValueChanged"

    ''' <summary>
    ''' Each group odd has its own spinner, named numUpDo plus the same digit and letter, and it
    ''' works like the LAY spinner above. Here the third argument of SubHodKurUpDo is the position
    ''' (0 for a) and the fourth is the group (0), so txtKurz0a maps to (0, 0).
    ''' </summary>
    Private Sub numUpDo0a_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo0a.ValueChanged
        With numUpDo0a
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz0a, 0, 0)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz0a, 0, 0)
            End If

            ' Resetting inside the With block raises this same handler once more with value 1, and
            ' that call passes through both tests without acting.
            .Value = 1
        End With
    End Sub

#End Region
#Region "txtKurz0b_UpDo_ValueChanged"

    ''' <summary>
    ''' Position b of group 0 passes 1 as the position and keeps 0 as the group.
    ''' </summary>
    Private Sub numUpDo0b_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo0b.ValueChanged
        With numUpDo0b
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz0b, 1, 0)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz0b, 1, 0)
            End If

            .Value = 1
        End With
    End Sub

#End Region
#Region "txtKurz0c_UpDo_ValueChanged"

    Private Sub numUpDo0c_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo0c.ValueChanged
        With numUpDo0c
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz0c, 2, 0)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz0c, 2, 0)
            End If

            .Value = 1
        End With
    End Sub

#End Region


#Region "txtKurz1a_UpDo_ValueChanged"

    ''' <summary>
    ''' From group 1 on, the fourth argument carries the group number: txtKurz1a passes (0, 1),
    ''' txtKurz1b passes (1, 1) and txtKurz1c passes (2, 1).
    ''' </summary>
    Private Sub numUpDo1a_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo1a.ValueChanged
        With numUpDo1a
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz1a, 0, 1)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz1a, 0, 1)
            End If

            .Value = 1
        End With
    End Sub

#End Region
#Region "txtKurz1b_UpDo_ValueChanged"

    Private Sub numUpDo1b_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo1b.ValueChanged
        With numUpDo1b
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz1b, 1, 1)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz1b, 1, 1)
            End If

            .Value = 1
        End With
    End Sub

#End Region
#Region "txtKurz1c_UpDo_ValueChanged"

    Private Sub numUpDo1c_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo1c.ValueChanged
        With numUpDo1c
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz1c, 2, 1)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz1c, 2, 1)
            End If

            .Value = 1
        End With
    End Sub

#End Region


#Region "txtKurz2a_UpDo_ValueChanged"

    ''' <summary>
    ''' Group 2 follows the same mapping: position first, group 2 second.
    ''' </summary>
    Private Sub numUpDo2a_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo2a.ValueChanged
        With numUpDo2a
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz2a, 0, 2)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz2a, 0, 2)
            End If

            .Value = 1
        End With
    End Sub

#End Region
#Region "txtKurz2b_UpDo_ValueChanged"

    Private Sub numUpDo2b_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo2b.ValueChanged
        With numUpDo2b
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz2b, 1, 2)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz2b, 1, 2)
            End If

            .Value = 1
        End With
    End Sub

#End Region
#Region "txtKurz2c_UpDo_ValueChanged"

    Private Sub numUpDo2c_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo2c.ValueChanged
        With numUpDo2c
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz2c, 2, 2)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz2c, 2, 2)
            End If

            .Value = 1
        End With
    End Sub

#End Region


#Region "txtKurz3a_UpDo_ValueChanged"

    Private Sub numUpDo3a_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo3a.ValueChanged
        With numUpDo3a
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz3a, 0, 3)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz3a, 0, 3)
            End If

            .Value = 1
        End With
    End Sub

#End Region
#Region "txtKurz3b_UpDo_ValueChanged"

    Private Sub numUpDo3b_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo3b.ValueChanged
        With numUpDo3b
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz3b, 1, 3)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz3b, 1, 3)
            End If

            .Value = 1
        End With
    End Sub

#End Region
#Region "txtKurz3c_UpDo_ValueChanged"

    Private Sub numUpDo3c_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo3c.ValueChanged
        With numUpDo3c
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz3c, 2, 3)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz3c, 2, 3)
            End If

            .Value = 1
        End With
    End Sub

#End Region


#Region "txtKurz4a_UpDo_ValueChanged"

    Private Sub numUpDo4a_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo4a.ValueChanged
        With numUpDo4a
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz4a, 0, 4)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz4a, 0, 4)
            End If

            .Value = 1
        End With
    End Sub

#End Region
#Region "txtKurz4b_UpDo_ValueChanged"

    Private Sub numUpDo4b_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo4b.ValueChanged
        With numUpDo4b
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz4b, 1, 4)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz4b, 1, 4)
            End If

            .Value = 1
        End With
    End Sub

#End Region
#Region "txtKurz4c_UpDo_ValueChanged"

    Private Sub numUpDo4c_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo4c.ValueChanged
        With numUpDo4c
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz4c, 2, 4)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz4c, 2, 4)
            End If

            .Value = 1
        End With
    End Sub

#End Region


#Region "txtKurz5a_UpDo_ValueChanged"

    Private Sub numUpDo5a_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo5a.ValueChanged
        With numUpDo5a
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz5a, 0, 5)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz5a, 0, 5)
            End If

            .Value = 1
        End With
    End Sub

#End Region
#Region "txtKurz5b_UpDo_ValueChanged"

    Private Sub numUpDo5b_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo5b.ValueChanged
        With numUpDo5b
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz5b, 1, 5)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz5b, 1, 5)
            End If

            .Value = 1
        End With
    End Sub

#End Region
#Region "txtKurz5c_UpDo_ValueChanged"

    Private Sub numUpDo5c_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo5c.ValueChanged
        With numUpDo5c
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz5c, 2, 5)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz5c, 2, 5)
            End If

            .Value = 1
        End With
    End Sub

#End Region


#Region "txtKurz6a_UpDo_ValueChanged"

    Private Sub numUpDo6a_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo6a.ValueChanged
        With numUpDo6a
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz6a, 0, 6)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz6a, 0, 6)
            End If

            .Value = 1
        End With
    End Sub

#End Region
#Region "txtKurz6b_UpDo_ValueChanged"

    Private Sub numUpDo6b_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo6b.ValueChanged
        With numUpDo6b
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz6b, 1, 6)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz6b, 1, 6)
            End If

            .Value = 1
        End With
    End Sub

#End Region
#Region "txtKurz6c_UpDo_ValueChanged"

    Private Sub numUpDo6c_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo6c.ValueChanged
        With numUpDo6c
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz6c, 2, 6)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz6c, 2, 6)
            End If

            .Value = 1
        End With
    End Sub

#End Region


#Region "txtKurz7a_UpDo_ValueChanged"

    ''' <summary>
    ''' Group 7 is the last group; its spinners pass group 7 with positions 0, 1 and 2, the same
    ''' mapping as groups 0 to 6.
    ''' </summary>
    Private Sub numUpDo7a_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo7a.ValueChanged
        With numUpDo7a
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz7a, 0, 7)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz7a, 0, 7)
            End If

            .Value = 1
        End With
    End Sub

#End Region
#Region "txtKurz7b_UpDo_ValueChanged"

    Private Sub numUpDo7b_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo7b.ValueChanged
        With numUpDo7b
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz7b, 1, 7)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz7b, 1, 7)
            End If

            .Value = 1
        End With
    End Sub

#End Region
#Region "txtKurz7c_UpDo_ValueChanged"

    Private Sub numUpDo7c_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numUpDo7c.ValueChanged
        With numUpDo7c
            If .Value = 2 Then
                SubHodKurUpDo(True, txtKurz7c, 2, 7)
            End If

            If .Value = 0 Then
                SubHodKurUpDo(False, txtKurz7c, 2, 7)
            End If

            .Value = 1
        End With
    End Sub

#End Region


#Region "butUloz_Click"
    ''' <summary>
    ''' Saves the form's inputs as semicolon-separated text through a save dialog. The whole text is
    ''' built in toWriteTXT first: a header line, one line each for the base odd, the back odd and
    ''' the lay odd, then one line for each group that has at least one odd type above 0. Only after
    ''' that is the text handed to FceStrToFileSaveDial. That call's string result decides whether
    ''' the handler stops or reports success.
    ''' </summary>
    Private Sub butUloz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butUloz.Click
        Dim vysl As String
        Dim bZap As Boolean
        Dim stFile As String
        Dim toWriteTXT As String

        ' The folder stAdr_Valu is created before the dialog opens. Directory.CreateDirectory does
        ' nothing if the folder already exists, so repeated saves do not fail at this step.
        Directory.CreateDirectory(stAdr_Valu)

        ' This default file name is offered in the dialog, together with the folder stAdr_Valu and
        ' the file type enFileTyp.enFile1X2.
        stFile = "Valu0000.1X2"
        ' The first line holds the marker VALU in single quotes. Every line after it ends with
        ' vbCrLf, so the lines always stay separate.
        toWriteTXT = "'VALU'" & vbCrLf
        ' Each data line is a tag followed by fields, and each field is closed by a semicolon, so
        ' a line ends in a semicolon before the line break. Example: combo text X and value 1.85
        ' give IN;X;1.85;
        toWriteTXT &= "IN;" & cmbZaklTypKurzu.Text & ";" & txtZaklHodnKurzu.Text & ";" & vbCrLf
        ' The BAC and LAY lines have the same shape: the odd text first, then the commission text
        ' from its combo box. For example, odd 2.10 with commission 5 gives BAC;2.10;5; The texts
        ' are written exactly as they appear in the controls, with no reformatting.
        toWriteTXT &= "BAC;" & txtHodKurzuBAC.Text & ";" & cmbProcKomisBAC.Text & ";" & vbCrLf
        toWriteTXT &= "LAY;" & txtHodKurzuLAY.Text & ";" & cmbProcKomisLAY.Text & ";" & vbCrLf

        'ukládání kurzů skupiny 0
        If arSaveTypKurzu(0, 0) > 0 Or arSaveTypKurzu(0, 1) > 0 Or arSaveTypKurzu(0, 2) > 0 Then
            ' A group is written only if arSaveTypKurzu, indexed by group and then position, holds
            ' a value above 0 for at least one of the group's three odds. If all three are 0 or
            ' below, the group leaves no line. SubExpRadFrmValuBets receives the running text, the
            ' tag GB0 and, for each position a, b and c in turn, its type code, odd text and
            ' commission text.
            SubExpRadFrmValuBets(toWriteTXT, "GB0", arSaveTypKurzu(0, 0), txtKurz0a.Text, cmbKomis0a.Text, _
                                 arSaveTypKurzu(0, 1), txtKurz0b.Text, cmbKomis0b.Text, _
                                 arSaveTypKurzu(0, 2), txtKurz0c.Text, cmbKomis0c.Text)
        End If

        'ukládání kurzů skupiny 1
        If arSaveTypKurzu(1, 0) > 0 Or arSaveTypKurzu(1, 1) > 0 Or arSaveTypKurzu(1, 2) > 0 Then
            ' Group 1 uses the same test and layout with the tag GB1 and its own odds and
            ' commission boxes.
            SubExpRadFrmValuBets(toWriteTXT, "GB1", arSaveTypKurzu(1, 0), txtKurz1a.Text, cmbKomis1a.Text, _
                                 arSaveTypKurzu(1, 1), txtKurz1b.Text, cmbKomis1b.Text, _
                                 arSaveTypKurzu(1, 2), txtKurz1c.Text, cmbKomis1c.Text)
        End If

        'ukládání kurzů skupiny 2
        If arSaveTypKurzu(2, 0) > 0 Or arSaveTypKurzu(2, 1) > 0 Or arSaveTypKurzu(2, 2) > 0 Then
            ' Groups 2 to 7 repeat the test with the tags GB2 to GB7 and the odds boxes of their
            ' own group. The written groups therefore appear in ascending order, and groups that
            ' are skipped leave gaps in the numbering.
            SubExpRadFrmValuBets(toWriteTXT, "GB2", arSaveTypKurzu(2, 0), txtKurz2a.Text, cmbKomis2a.Text, _
                                 arSaveTypKurzu(2, 1), txtKurz2b.Text, cmbKomis2b.Text, _
                                 arSaveTypKurzu(2, 2), txtKurz2c.Text, cmbKomis2c.Text)
        End If

        'ukládání kurzů skupiny 3
        If arSaveTypKurzu(3, 0) > 0 Or arSaveTypKurzu(3, 1) > 0 Or arSaveTypKurzu(3, 2) > 0 Then
            SubExpRadFrmValuBets(toWriteTXT, "GB3", arSaveTypKurzu(3, 0), txtKurz3a.Text, cmbKomis3a.Text, _
                                 arSaveTypKurzu(3, 1), txtKurz3b.Text, cmbKomis3b.Text, _
                                 arSaveTypKurzu(3, 2), txtKurz3c.Text, cmbKomis3c.Text)
        End If

        'ukládání kurzů skupiny 4
        If arSaveTypKurzu(4, 0) > 0 Or arSaveTypKurzu(4, 1) > 0 Or arSaveTypKurzu(4, 2) > 0 Then
            SubExpRadFrmValuBets(toWriteTXT, "GB4", arSaveTypKurzu(4, 0), txtKurz4a.Text, cmbKomis4a.Text, _
                                 arSaveTypKurzu(4, 1), txtKurz4b.Text, cmbKomis4b.Text, _
                                 arSaveTypKurzu(4, 2), txtKurz4c.Text, cmbKomis4c.Text)
        End If

        'ukládání kurzů skupiny 5
        If arSaveTypKurzu(5, 0) > 0 Or arSaveTypKurzu(5, 1) > 0 Or arSaveTypKurzu(5, 2) > 0 Then
            SubExpRadFrmValuBets(toWriteTXT, "GB5", arSaveTypKurzu(5, 0), txtKurz5a.Text, cmbKomis5a.Text, _
                                 arSaveTypKurzu(5, 1), txtKurz5b.Text, cmbKomis5b.Text, _
                                 arSaveTypKurzu(5, 2), txtKurz5c.Text, cmbKomis5c.Text)
        End If

        'ukládání kurzů skupiny 6
        If arSaveTypKurzu(6, 0) > 0 Or arSaveTypKurzu(6, 1) > 0 Or arSaveTypKurzu(6, 2) > 0 Then
            SubExpRadFrmValuBets(toWriteTXT, "GB6", arSaveTypKurzu(6, 0), txtKurz6a.Text, cmbKomis6a.Text, _
                                 arSaveTypKurzu(6, 1), txtKurz6b.Text, cmbKomis6b.Text, _
                                 arSaveTypKurzu(6, 2), txtKurz6c.Text, cmbKomis6c.Text)
        End If

        'ukládání kurzů skupiny 7
        If arSaveTypKurzu(7, 0) > 0 Or arSaveTypKurzu(7, 1) > 0 Or arSaveTypKurzu(7, 2) > 0 Then
            ' Group 7 is the last possible group line, and nothing else is added to the text after
            ' it.
            SubExpRadFrmValuBets(toWriteTXT, "GB7", arSaveTypKurzu(7, 0), txtKurz7a.Text, cmbKomis7a.Text, _
                                 arSaveTypKurzu(7, 1), txtKurz7b.Text, cmbKomis7b.Text, _
                                 arSaveTypKurzu(7, 2), txtKurz7c.Text, cmbKomis7c.Text)
        End If


        ' The text goes to the save dialog only at this point, together with the folder, the
        ' default name, a caption joined from two FceTextJA texts, and the file type. bZap is
        ' filled in by this call and read below.
        vysl = FceStrToFileSaveDial(toWriteTXT, stAdr_Valu, stFile, FceTextJA("ZÁPIS OBSAHU FORMULÁŘE") & " " & _
                                    FceTextJA("do textového souboru"), bZap, enFileTyp.enFile1X2)
        ' An empty result ends the handler with no message.
        If vysl = "" Then Exit Sub

        ' The success message appears only when bZap comes back False; otherwise the handler ends
        ' silently after the call. The message text is followed by vysl, and stTitleValuBets is
        ' used as the caption of the box.
        If Not bZap Then
            MsgBox(FceTextJA("Úspěšný zápis") & " " & FceTextJA("do textového souboru") _
                & vysl & " !!!", MsgBoxStyle.Information, stTitleValuBets)
        End If
    End Sub
#End Region

End Class
