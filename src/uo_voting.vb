''' <summary>
''' Lets the user pick at most one of four players in each of two rows of radio buttons and reports
''' each pick, or its withdrawal as 0, through vote_slag and vote_uitkomen. set_players has to run
''' first, because it puts each player's name on a slag button and the player's id into the Tag of
''' both rows, and the handlers raise that Tag. The start row stays hidden until a slag button is
''' chosen. Withdrawing the slag choice clears and hides both rows through reset_ALL_buttons. Each
''' handler keeps its row exclusive itself and treats a second click on the chosen button as a
''' withdrawal.
''' </summary>
Public Class uo_voting
    ''' <summary>
    ''' Mono's RadioButton turns Checked over before Click, AutoCheck off or not; the click handlers
    ''' turn it back first, so that they read the choice from before the click.
    ''' </summary>
    Private ReadOnly b_mono_draait_om As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    Public Event vote_slag(ByVal fk_player_slag As Integer)
    Public Event vote_uitkomen(ByVal fk_player_uitkomen As Integer)

    ''' <summary>
    ''' Unchecks all eight buttons and hides the start row with its label. It raises no event, so a
    ''' uitkomen vote cleared here is not reported on its own; only the slag handlers' vote_slag(0)
    ''' follows it.
    ''' </summary>
    Public Sub reset_ALL_buttons()
        rb_slag_player_A.Checked = False
        rb_slag_player_B.Checked = False
        rb_slag_player_C.Checked = False
        rb_slag_player_D.Checked = False

        rb_start_player_A.Checked = False
        rb_start_player_B.Checked = False
        rb_start_player_C.Checked = False
        rb_start_player_D.Checked = False

        rb_start_player_A.Visible = False
        rb_start_player_B.Visible = False
        rb_start_player_C.Visible = False
        rb_start_player_D.Visible = False

        lb_uitkomen.Visible = False
    End Sub

    ''' <summary>
    ''' Shows the start buttons and their label, which reset_ALL_buttons hides again.
    ''' </summary>
    Public Sub show_START_buttons_start()
        rb_start_player_A.Visible = True
        rb_start_player_B.Visible = True
        rb_start_player_C.Visible = True
        rb_start_player_D.Visible = True

        lb_uitkomen.Visible = True
    End Sub

    Public Sub set_players(ByVal STRUC_CURRENT_PLAYERS() As functies.STRUC_CURRENT_PLAYERS)
        ' GetUpperBound gives the last index, so four players give 3 and an empty array gives -1,
        ' which skips the loop. Entries past index 3 match no Case. With fewer than four players,
        ' the unused buttons keep their earlier text and Tag.
        Dim max_players As Integer = STRUC_CURRENT_PLAYERS.GetUpperBound(0)
        For i As Integer = 0 To max_players
            Select Case i
                Case 0
                    rb_slag_player_A.Text = STRUC_CURRENT_PLAYERS(i).player_naam
                    rb_slag_player_A.Tag = STRUC_CURRENT_PLAYERS(i).player_id
                    ' The start buttons get only the id, not the name, so their own text stays as
                    ' set elsewhere.
                    rb_start_player_A.Tag = STRUC_CURRENT_PLAYERS(i).player_id
                Case 1
                    rb_slag_player_B.Text = STRUC_CURRENT_PLAYERS(i).player_naam
                    rb_slag_player_B.Tag = STRUC_CURRENT_PLAYERS(i).player_id
                    rb_start_player_B.Tag = STRUC_CURRENT_PLAYERS(i).player_id
                Case 2
                    rb_slag_player_C.Text = STRUC_CURRENT_PLAYERS(i).player_naam
                    rb_slag_player_C.Tag = STRUC_CURRENT_PLAYERS(i).player_id
                    rb_start_player_C.Tag = STRUC_CURRENT_PLAYERS(i).player_id
                Case 3
                    rb_slag_player_D.Text = STRUC_CURRENT_PLAYERS(i).player_naam
                    rb_slag_player_D.Tag = STRUC_CURRENT_PLAYERS(i).player_id
                    rb_start_player_D.Tag = STRUC_CURRENT_PLAYERS(i).player_id
            End Select
        Next
    End Sub

    Private Sub rb_slag_player_A_Click(sender As Object, e As EventArgs) Handles rb_slag_player_A.Click
        ' After this line, sender.checked holds the state from before the click on both runtimes.
        ' Because sender is Object, checked and tag are reached by late binding.
        If b_mono_draait_om Then sender.checked = Not sender.checked
        ' Unchecked before the click means a new choice: check it, uncheck the other three and
        ' raise the id from Tag. For example, a Tag of 7 raises vote_slag(7).
        If sender.checked = False Then
            sender.checked = True
            rb_slag_player_B.Checked = False
            rb_slag_player_C.Checked = False
            rb_slag_player_D.Checked = False
            RaiseEvent vote_slag(sender.tag)
            ' Only a chosen slag opens the start row for the uitkomen vote.
            show_START_buttons_start()
        Else
            ' A second click on the chosen button withdraws the vote. Both rows reset and 0 is
            ' raised as the no-choice value.
            reset_ALL_buttons()
            RaiseEvent vote_slag(0)
        End If
    End Sub

    ''' <summary>
    ''' Works the same as the A handler, with B as the clicked button.
    ''' </summary>
    Private Sub rb_slag_player_B_Click(sender As Object, e As EventArgs) Handles rb_slag_player_B.Click
        If b_mono_draait_om Then sender.checked = Not sender.checked
        If sender.checked = False Then
            sender.checked = True
            rb_slag_player_A.Checked = False
            rb_slag_player_C.Checked = False
            rb_slag_player_D.Checked = False
            RaiseEvent vote_slag(sender.tag)
            show_START_buttons_start()
        Else
            reset_ALL_buttons()
            RaiseEvent vote_slag(0)
        End If
    End Sub

    ''' <summary>
    ''' Works the same as the A handler, with C as the clicked button.
    ''' </summary>
    Private Sub rb_slag_player_C_Click(sender As Object, e As EventArgs) Handles rb_slag_player_C.Click
        If b_mono_draait_om Then sender.checked = Not sender.checked
        If sender.checked = False Then
            sender.checked = True
            rb_slag_player_A.Checked = False
            rb_slag_player_B.Checked = False
            rb_slag_player_D.Checked = False
            RaiseEvent vote_slag(sender.tag)
            show_START_buttons_start()
        Else
            reset_ALL_buttons()
            RaiseEvent vote_slag(0)
        End If
    End Sub

    ''' <summary>
    ''' Works the same as the A handler, with D as the clicked button.
    ''' </summary>
    Private Sub rb_slag_player_D_Click(sender As Object, e As EventArgs) Handles rb_slag_player_D.Click
        If b_mono_draait_om Then sender.checked = Not sender.checked
        If sender.checked = False Then
            sender.checked = True
            rb_slag_player_A.Checked = False
            rb_slag_player_B.Checked = False
            rb_slag_player_C.Checked = False
            RaiseEvent vote_slag(sender.tag)
            show_START_buttons_start()
        Else
            reset_ALL_buttons()
            RaiseEvent vote_slag(0)
        End If
    End Sub

    ''' <summary>
    ''' Uses the same toggle as the slag handlers, but a second click unchecks only this button and
    ''' raises vote_uitkomen(0). The slag choice and the visible start row stay as they are.
    ''' </summary>
    Private Sub rb_start_player_A_Click(sender As Object, e As EventArgs) Handles rb_start_player_A.Click
        If b_mono_draait_om Then sender.checked = Not sender.checked
        If sender.checked = False Then
            sender.checked = True
            rb_start_player_B.Checked = False
            rb_start_player_C.Checked = False
            rb_start_player_D.Checked = False
            RaiseEvent vote_uitkomen(sender.tag)
        Else
            sender.checked = False
            RaiseEvent vote_uitkomen(0)
        End If
    End Sub

    ''' <summary>
    ''' Works the same as the start A handler, with B as the clicked button.
    ''' </summary>
    Private Sub rb_start_player_B_Click(sender As Object, e As EventArgs) Handles rb_start_player_B.Click
        If b_mono_draait_om Then sender.checked = Not sender.checked
        If sender.checked = False Then
            sender.checked = True
            rb_start_player_A.Checked = False
            rb_start_player_C.Checked = False
            rb_start_player_D.Checked = False
            RaiseEvent vote_uitkomen(sender.tag)
        Else
            sender.checked = False
            RaiseEvent vote_uitkomen(0)
        End If
    End Sub

    ''' <summary>
    ''' Works the same as the start A handler, with C as the clicked button.
    ''' </summary>
    Private Sub rb_start_player_C_Click(sender As Object, e As EventArgs) Handles rb_start_player_C.Click
        If b_mono_draait_om Then sender.checked = Not sender.checked
        If sender.checked = False Then
            sender.checked = True
            rb_start_player_A.Checked = False
            rb_start_player_B.Checked = False
            rb_start_player_D.Checked = False
            RaiseEvent vote_uitkomen(sender.tag)
        Else
            sender.checked = False
            RaiseEvent vote_uitkomen(0)
        End If
    End Sub

    ''' <summary>
    ''' Works the same as the start A handler, with D as the clicked button.
    ''' </summary>
    Private Sub rb_start_player_D_Click(sender As Object, e As EventArgs) Handles rb_start_player_D.Click
        If b_mono_draait_om Then sender.checked = Not sender.checked
        If sender.checked = False Then
            sender.checked = True
            rb_start_player_A.Checked = False
            rb_start_player_B.Checked = False
            rb_start_player_C.Checked = False
            RaiseEvent vote_uitkomen(sender.tag)
        Else
            sender.checked = False
            RaiseEvent vote_uitkomen(0)
        End If
    End Sub

    Private Sub uo_voting_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
