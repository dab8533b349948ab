Public Class ChoosePlayers

    Private Sub ChoosePlayers_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' The default instance is shown again for every new game, so the current types are read
        ' each time it appears.
        If Not Visible Then Return
        cmb_blue.SelectedItem = PlayerSequence(0).myTypeOfPlayer
        cmb_yellow.SelectedItem = PlayerSequence(1).myTypeOfPlayer
    End Sub

    Private Sub btn_ok_Click(sender As Object, e As EventArgs) Handles btn_ok.Click
        PlayerSequence(0).myTypeOfPlayer = CStr(cmb_blue.SelectedItem)
        PlayerSequence(1).myTypeOfPlayer = CStr(cmb_yellow.SelectedItem)
        Close()
    End Sub

    Private Sub btn_cancel_Click(sender As Object, e As EventArgs) Handles btn_cancel.Click
        ' PlayerSequence is left as it was. The caller reads the flag and clears it.
        Init.CancelWasPressed = True
        Close()
    End Sub
End Class
