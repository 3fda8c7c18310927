' Polls the game_party row of the current game for table settings and passes events between the
' identity panel and the mat control. While connected, Timer1_Tick counts ticks, and on every 50th
' it calls get_game_changes. That method reads seven columns, compares each with the last value
' cached in the l_ fields, and acts only when a value differs. Changes go to the mat, to the hand
' control inside the heartbeat panel and to the heartbeat itself. Table and player events from
' Uo_identiteit1 go on to Uo_matteke1, and clicks on the mat go back to the heartbeat.
Imports MySql.Data.MySqlClient

Public Class uo_gameplay
    Public b_ben_ik_moderator As Boolean = False
    ''' <summary>
    ''' Gates Timer1_Tick: while False, no ticks are counted and game_party is not polled.
    ''' </summary>
    Public b_are_we_connected As Boolean = False
    Public s_spelnaam As String = ""
    ''' <summary>
    ''' Id of the game_party row that get_game_changes reads.
    ''' </summary>
    Public l_spel_id As Long = 0
    Public s_spelernaam As String = ""
    Public l_speler_huidige_volgorde As Long = 0
    Public p_speler_id As Long = 0
    Public Shared p_laatste_kaart_op_tafel As Boolean = False
    Public l_is_speler_mod As Long = 0
    Public l_is_spel_met_pisser As Long = 0
    ''' <summary>
    ''' Values from the last poll. They start at 0 or empty, so a first poll that reads a nonzero
    ''' value calls its handler once. After that a handler runs only when the column changes.
    ''' </summary>
    Public l_vuil_matteke As Long = 0
    Public l_icon_centen As Long = 0
    Public l_credo As String = ""

    Public l_laatste_kaart_op_tafel As Integer = 0
    Public l_laatste_kaart_op_tafel_omdraaien As Integer = 0
    Public l_tafel_plakt As Integer = 0
    Public l_sorteer_hand_automatisch As Integer = 0

    Public Sub set_player_id(ByVal l_player_id As Integer)
        p_speler_id = l_player_id
    End Sub

    ''' <summary>
    ''' Counts ticks since the last poll and resets to 0 at 50.
    ''' </summary>
    Private timer1_ticks_gameplay As Long = 0
    Private timer1_ticks_heartbeat As Long = 0

    Private Sub get_game_changes(ByVal l_id_game_party As Long)
        Dim dataset_readers As MySqlDataReader
        Dim deze_command As New MySql.Data.MySqlClient.MySqlCommand
        Dim tmp_vuil_matteke As Long = 0
        Dim tmp_icon_centen As Long = 0
        Dim tmp_credo As String = ""

        Dim tmp_laatste_kaart_op_tafel As Integer = 0
        Dim tmp_laatste_kaart_op_tafel_omdraaien As Integer = 0
        Dim tmp_tafel_plakt As Integer = 0
        Dim tmp_sorteer_hand_automatisch As Integer = 0
        Dim active_sql As String = "select vuil_matteke, icon_centen, credo, laatste_kaart_op_tafel, " _
            & "laatste_kaart_op_tafel_omdraaien,tafel_plakt, sorteer_hand_automatisch  " _
            & "from game_party where id_game_party = @id_game_party"
        ' Runs on the shared read-write connection. The reader has to be closed before that
        ' connection can run another command, both here and in the Catch.
        deze_command.Connection = class_MySQL_Connection.global_mysql_connection_RW
        deze_command.CommandText = active_sql
        deze_command.Parameters.AddWithValue("@id_game_party", l_id_game_party)

        Try
            dataset_readers = deze_command.ExecuteReader
            ' If no row matches, the loop body never runs and every temp keeps its default, so
            ' changed caches fall back to 0 or empty and their handlers get the off value. If
            ' several rows came back, the last one would win.
            Do While dataset_readers.Read()

                ' A NULL column reads as 0 or empty, which is the same as off.
                If Not IsDBNull(dataset_readers.Item(0)) Then tmp_vuil_matteke = CLng(dataset_readers.Item(0)) Else tmp_vuil_matteke = 0
                If Not IsDBNull(dataset_readers.Item(1)) Then tmp_icon_centen = CLng(dataset_readers.Item(1)) Else tmp_icon_centen = 0
                If Not IsDBNull(dataset_readers.Item(2)) Then tmp_credo = CStr(dataset_readers.Item(2)) Else tmp_credo = ""
                If Not IsDBNull(dataset_readers.Item(3)) Then tmp_laatste_kaart_op_tafel = CInt(dataset_readers.Item(3)) Else tmp_laatste_kaart_op_tafel = 0
                If Not IsDBNull(dataset_readers.Item(4)) Then tmp_laatste_kaart_op_tafel_omdraaien = CInt(dataset_readers.Item(4)) Else tmp_laatste_kaart_op_tafel_omdraaien = 0
                If Not IsDBNull(dataset_readers.Item(5)) Then tmp_tafel_plakt = CInt(dataset_readers.Item(5)) Else tmp_tafel_plakt = 0
                If Not IsDBNull(dataset_readers.Item(6)) Then tmp_sorteer_hand_automatisch = CInt(dataset_readers.Item(6)) Else tmp_sorteer_hand_automatisch = 0


            Loop
            dataset_readers.Close()

            ' The handler runs before the cache is updated. If it throws, the old value stays and
            ' the change is tried again on the next poll.
            If l_vuil_matteke <> tmp_vuil_matteke Then
                vuil_matteke_aangepast(tmp_vuil_matteke)
                l_vuil_matteke = tmp_vuil_matteke
            End If

            If l_icon_centen <> tmp_icon_centen Then
                icon_centen_aangepast(tmp_icon_centen)
                l_icon_centen = tmp_icon_centen
            End If

            ' Credo and the last-card flag are only cached here, with no handler and no change on
            ' screen.
            If l_credo <> tmp_credo Then
                l_credo = tmp_credo
            End If

            If l_laatste_kaart_op_tafel <> tmp_laatste_kaart_op_tafel Then
                l_laatste_kaart_op_tafel = tmp_laatste_kaart_op_tafel
            End If

            ' Only the value 1 turns the automatic trump opening on. For example, a change from 0
            ' to 2 still calls auto_afrik_changed(False).
            If l_laatste_kaart_op_tafel_omdraaien <> tmp_laatste_kaart_op_tafel_omdraaien Then
                If tmp_laatste_kaart_op_tafel_omdraaien = 1 Then
                    auto_afrik_changed(True)
                Else
                    auto_afrik_changed(False)
                End If
                l_laatste_kaart_op_tafel_omdraaien = tmp_laatste_kaart_op_tafel_omdraaien
            End If

            If l_tafel_plakt <> tmp_tafel_plakt Then
                ' The second = is a comparison, so b_tafel_plakt is True only when the column is
                ' 1.
                Uo_identiteit1.Uo_heartbeat1.Uo_mijn_hand1.b_tafel_plakt = tmp_tafel_plakt = 1
                l_tafel_plakt = tmp_tafel_plakt
            End If

            If l_sorteer_hand_automatisch <> tmp_sorteer_hand_automatisch Then
                If tmp_sorteer_hand_automatisch = 1 Then
                    auto_sort_changed(True)
                Else
                    auto_sort_changed(False)
                End If
                l_sorteer_hand_automatisch = tmp_sorteer_hand_automatisch
            End If

        Catch ex As Exception
            ' The reader is closed, so the shared connection can read again; the error is only
            ' written to the console. Caches updated before the error keep their new values, and
            ' the rest are compared again on the next poll.
            If dataset_readers IsNot Nothing Then dataset_readers.Close()
            Console.WriteLine(Me.Name & " " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Like the dirty mat, any nonzero id shows the cent icon.
    ''' </summary>
    Public Sub icon_centen_aangepast(ByVal id_icon_centen As Long)
        ' As the dirty mat: any nonzero id shows the cent icon.
        Uo_identiteit1.Uo_heartbeat1.Uo_mijn_hand1.pb_icon_centen.Visible = id_icon_centen <> 0
    End Sub

    Public Sub auto_afrik_changed(ByVal i_auto_afrik As Boolean)
        Uo_identiteit1.Uo_heartbeat1.set_auto_afrik_open(i_auto_afrik)

    End Sub

    Public Sub auto_sort_changed(ByVal i_auto_sort_hand As Boolean)
        Uo_identiteit1.Uo_heartbeat1.set_auto_sort_hand(i_auto_sort_hand)
    End Sub

    ''' <summary>
    ''' A zero id shows a clean mat and any other id a dirty one.
    ''' </summary>
    Public Sub vuil_matteke_aangepast(ByVal id_vuil_matteke As Long)
        If id_vuil_matteke = 0 Then
            Uo_matteke1.set_vuil_matteke(False)
        Else
            Uo_matteke1.set_vuil_matteke(True)
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If b_are_we_connected = False Then Exit Sub
        timer1_ticks_heartbeat = timer1_ticks_heartbeat + 1
        timer1_ticks_gameplay = timer1_ticks_gameplay + 1
        ' At 50 ticks get_game_changes runs and the count starts again. The poll rate therefore
        ' depends on Timer1's interval.
        If timer1_ticks_heartbeat >= 50 Then
            timer1_ticks_heartbeat = 0
            get_game_changes(l_spel_id)
        End If
    End Sub

    ''' <summary>
    ''' The placeholder picture and the mat always have opposite visibility, so only one of them
    ''' shows at a time.
    ''' </summary>
    Private Sub Uo_identiteit1_show_the_game(l_show_the_game As Boolean) Handles Uo_identiteit1.show_the_game
        '' overzetten van dit event naar de enige uo_matteke.
        pb_no_matteke_yet.Visible = Not (l_show_the_game)
        Uo_matteke1.Visible = l_show_the_game
    End Sub

    ''' <summary>
    ''' The window title becomes titel_text, " - ", the player's name and, only when the mod flag is
    ''' 1, "/MODERATOR". For example, name X with flag 1 gives "titel_text - X/MODERATOR", and flag
    ''' 0 or 2 gives "titel_text - X".
    ''' </summary>
    Private Sub Uo_identiteit1_speler_geselecteerd(p_id_speler As Long, p_naam_speler As String, p_is_speler_mod As Long) Handles Uo_identiteit1.speler_geselecteerd
        Dim naam_is As String = ""
        If p_is_speler_mod = 1 Then
            naam_is = "/MODERATOR"
        Else
            naam_is = ""
        End If
        FRM_Matteke.Text = FRM_Matteke.titel_text & " - " & p_naam_speler & naam_is

    End Sub

    ''' <summary>
    ''' The table, the trump card, whether it is open and the count of unplayed cards are passed to
    ''' the mat unchanged.
    ''' </summary>
    Private Sub Uo_identiteit1_table_has_changed(ByVal STRUC_CURRENT_TABLE() As functies.STRUC_MY_TABLE, ByVal afrik As String, ByVal afrik_open As Boolean, aantal_ongespeelde_kaarten As Integer) Handles Uo_identiteit1.table_has_changed
        '' ingekomen command van een player: op te volgen in spel door matteke.
        Uo_matteke1.set_table(STRUC_CURRENT_TABLE, afrik, afrik_open, aantal_ongespeelde_kaarten)
    End Sub

    Private Sub Uo_identiteit1_players_has_changed(ByVal STRUC_CURRENT_PLAYERS() As functies.STRUC_CURRENT_PLAYERS) Handles Uo_identiteit1.players_has_changed
        Uo_matteke1.set_players(STRUC_CURRENT_PLAYERS)
    End Sub

    ''' <summary>
    ''' A click on the trump card on the mat goes back to the heartbeat, which decides what to show.
    ''' </summary>
    Private Sub Uo_matteke1_rik_geklikt(laten_zien As Boolean) Handles Uo_matteke1.rik_geklikt
        Uo_identiteit1.Uo_heartbeat1.rik_geklikt(laten_zien)
    End Sub

    ''' <summary>
    ''' Each of the four seat handlers forwards the click on its seat to the heartbeat method for
    ''' that same seat.
    ''' </summary>
    Private Sub Uo_matteke1_playerA_geklikt() Handles Uo_matteke1.playerA_geklikt
        Uo_identiteit1.Uo_heartbeat1.playerA_geklikt()
    End Sub

    Private Sub Uo_matteke1_playerB_geklikt() Handles Uo_matteke1.playerB_geklikt
        Uo_identiteit1.Uo_heartbeat1.playerB_geklikt()

    End Sub

    Private Sub Uo_matteke1_playerC_geklikt() Handles Uo_matteke1.playerC_geklikt
        Uo_identiteit1.Uo_heartbeat1.playerC_geklikt()

    End Sub

    Private Sub Uo_matteke1_playerD_geklikt() Handles Uo_matteke1.playerD_geklikt
        Uo_identiteit1.Uo_heartbeat1.playerD_geklikt()

    End Sub
End Class
