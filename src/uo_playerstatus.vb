''' <summary>
''' Shows one player's status: a checkbox colours the player's name green or orange, and pressing
''' the unselected radio button while the player is in the current game raises an event with the
''' player's id and name.
''' </summary>
Public Class uo_playerstatus


    Private Sub cb_user_spelkandidaat_CheckedChanged(sender As Object, e As EventArgs) Handles cb_user_spelkandidaat.CheckedChanged

        If sender.checked Then
            lb_user.ForeColor = Color.Green
        Else

            lb_user.ForeColor = Color.Orange
        End If

    End Sub
    Public Event change_moet_uitkomen(player_id As Integer, naam_player As String)

    Private Sub rb_moet_uitkomen_MouseDown(sender As Object, e As MouseEventArgs) Handles rb_moet_uitkomen.MouseDown

        ' MouseDown runs before the click selects the radio button, so this only reacts to presses
        ' on an unselected button.
        If sender.checked = False Then
            If cb_user_huidig_spel.Checked = True Then


                ' CInt throws if the id label's text is not numeric.
                RaiseEvent change_moet_uitkomen(CInt(lb_speler_ID.Text), lb_user.Text)
            End If

        End If

    End Sub
End Class
