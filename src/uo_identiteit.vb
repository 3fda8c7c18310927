Imports MySql.Data.MySqlClient
''' <summary>
''' A user control that takes the user from a database connection, to choosing a game party, to
''' choosing and verifying a player, and then hands over to the heartbeat child control. Connecting
''' fills the game list, choosing a game fills the player list for that game, and choosing a player
''' with the right password hides the selection group and starts the heartbeat timer. Each choice is
''' copied into FRM_Matteke.Uo_gameplay1 and raised as an event, and the heartbeat's own events are
''' passed on unchanged to the host. Each combo starts with a "Maak selectie..." entry with ID 0,
''' and a per-combo initialising flag makes the change handlers ignore changes the code itself
''' makes.
''' </summary>
Public Class uo_identiteit
    Dim b_is_connected As Boolean = False
    ''' <summary>
    ''' True while index 0 of the combo holds the ID 0 entry; it is cleared once that entry is
    ''' removed, so the removal happens at most once per fill.
    ''' </summary>
    Dim cb_spel_dummy_aanwezig As Boolean = False
    Dim cb_speler_dummy_aanwezig As Boolean = False
    ''' <summary>
    ''' Both start True, so change events raised before a list is first filled are ignored.
    ''' </summary>
    Dim cb_spel_is_initialising As Boolean = True
    Dim cb_speler_is_initialising As Boolean = True
    ''' <summary>
    ''' An ID of 0 together with an empty name means nothing is chosen.
    ''' </summary>
    Dim p_spel_id As Integer = 0
    Dim p_spel_naam As String = ""
    Dim p_speler_id As Integer = 0
    Dim p_speler_naam As String = ""
    Event show_the_game(ByVal l_show_the_game As Boolean)
    Event spel_geselecteerd(ByVal p_id_spel As Long, ByVal p_naam_spel As String)
    Event speler_geselecteerd(ByVal p_id_speler As Long, ByVal p_naam_speler As String, ByVal p_is_speler_mod As Long)
    Event table_has_changed(ByVal STRUC_CURRENT_TABLE() As functies.STRUC_MY_TABLE, ByVal afrik As String, ByVal afrik_open As Boolean, ByVal aantal_ongespeelde_kaarten As Integer)
    Event players_has_changed(ByVal STRUC_CURRENT_PLAYERS() As functies.STRUC_CURRENT_PLAYERS)
    ''' <summary>
    ''' Only acts while the caption reads "Verbinden"; after a successful connect the caption
    ''' becomes "Verbreken", and clicks in that state pass through this handler without effect.
    ''' </summary>
    Private Sub bt_connect_Click(sender As Object, e As EventArgs) Handles bt_connect.Click
        If bt_connect.Text = "Verbinden" Then
            Try
                class_MySQL_Connection.f_mysqlhost = txt_hostname.Text
                class_MySQL_Connection.f_mysqldb_port = nud_poort.Value
                ' Host and port are assigned before the connect call so that call sees them; its
                ' Boolean result decides whether to go on.
                b_is_connected = class_MySQL_Connection.connect_to_mysql_profile("meh")
                If b_is_connected = False Then
                    ' On a failed connect this shows a message and then End stops the whole
                    ' application, so the Catch only handles exceptions thrown by the calls
                    ' themselves.
                    MsgBox("Connectie mislukt")
                    End
                End If
                fill_cb_spel()
                bt_connect.Text = "Verbreken"
                FRM_Matteke.Uo_gameplay1.b_are_we_connected = True
                ' The selection group takes the MySQL group's position, so it appears in the same
                ' place once that group is hidden.
                gb_spel_gebruiker.Top = GRP_MySQL.Top
                gb_spel_gebruiker.Left = GRP_MySQL.Left
                GRP_MySQL.Hide()
                gb_spel_gebruiker.Show()
            Catch ex As Exception
                MessageBox.Show("An error has occured!" & vbNewLine & vbNewLine & "Unable to establish a connection to " & txt_hostname.Text & vbNewLine & ex.Message, "error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                FRM_Matteke.Uo_gameplay1.b_are_we_connected = False
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the game list: the ID 0 entry first, then each row ordered by name. Unlike
    ''' fill_cb_speler it does not raise the initialising flag itself, so the selection of index 0
    ''' below is ignored only while the flag is still True, as it is on the first call.
    ''' </summary>
    Public Sub fill_cb_spel()
        Dim mysqlquerystring = "SELECT id_game_party idee, naam_game_party kolom from game_party order by kolom asc"
        Dim mySqlReader As MySqlDataReader
        cb_spel.Enabled = True
        Dim mySqlCommando As New MySqlCommand
        mySqlCommando.Connection = class_MySQL_Connection.global_mysql_connection_RW
        mySqlCommando.CommandText = mysqlquerystring
        Try
            cb_spel.Items.Clear()
            cb_spel.Items.Add(New list_storeid(0, "Maak selectie...", 0, 0))
            cb_spel_dummy_aanwezig = True
            mySqlReader = mySqlCommando.ExecuteReader
            Do While mySqlReader.Read
                ' A NULL ID reads as 0 and a NULL name as "", so such rows fail the test below and
                ' are skipped; for example a row (7, "Zondag") is added, while (NULL, "Zondag") is
                ' not.
                Dim l_id As Long = If(IsDBNull(mySqlReader(0)) = False, CLng(mySqlReader(0)), 0) ' record-ID in de database
                Dim s_string As String = If(IsDBNull(mySqlReader(1)) = False, mySqlReader(1), "") ' de naam van het spel
                If l_id <> 0 And s_string <> "" Then
                    cb_spel.Items.Add(New list_storeid(l_id, s_string, 0, 0))
                End If
            Loop
            mySqlReader.Close()
        Catch ex As Exception
            ' The reader is still Nothing when ExecuteReader itself threw.
            If mySqlReader IsNot Nothing Then mySqlReader.Close()
            Console.WriteLine(Name + " " + ex.Message)
            MsgBox("cb_spel " + ex.Message)
        End Try
        If cb_spel.Items.Count > 0 Then
            cb_spel.SelectedIndex = 0
        End If
        cb_spel_is_initialising = False
    End Sub

    Private Sub cb_spel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb_spel.SelectedIndexChanged
        If cb_spel.SelectedIndex <> -1 Then
            If cb_spel_is_initialising = False Then
                ' ID 0 is the "Maak selectie..." entry, so choosing it clears the game on this
                ' control and on the gameplay control.
                If cb_spel.Items(cb_spel.SelectedIndex).nummer.ToString = 0 Then
                    p_spel_id = 0
                    p_spel_naam = ""
                    FRM_Matteke.Uo_gameplay1.l_spel_id = p_spel_id
                    FRM_Matteke.Uo_gameplay1.s_spelnaam = p_spel_naam

                Else
                    p_spel_id = cb_spel.Items(cb_spel.SelectedIndex).nummer
                    p_spel_naam = cb_spel.Items(cb_spel.SelectedIndex).naam.ToString
                    FRM_Matteke.Uo_gameplay1.l_spel_id = p_spel_id
                    FRM_Matteke.Uo_gameplay1.s_spelnaam = p_spel_naam
                End If
                ' The first real choice removes the ID 0 entry; the flag keeps this handler from
                ' running again for the change RemoveAt causes, and the combo text is then set
                ' back to the chosen name.
                If cb_spel_dummy_aanwezig Then
                    If cb_spel.SelectedIndex <> 0 Then
                        ' Mono raises SelectedIndexChanged for the dummy while removing it, and then shows the wrong entry.
                        cb_spel_is_initialising = True
                        cb_spel.Items.RemoveAt(0)
                        cb_spel.Text = p_spel_naam
                        cb_spel_is_initialising = False
                        cb_spel_dummy_aanwezig = False
                    End If
                End If
                ' The heartbeat gets the game ID before the event is raised, and the player list
                ' is then refilled for that game. The password box is cleared so a password typed
                ' earlier is not used for the new list.
                Uo_heartbeat1.l_game_party = p_spel_id
                RaiseEvent spel_geselecteerd(p_spel_id, p_spel_naam)
                fill_cb_speler(p_spel_id)
                cb_speler.Visible = True
                lb_speler_naam.Visible = True
                lb_speler_password.Visible = True
                txt_paswoord.Text = ""
                txt_paswoord.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as fill_cb_spel, but filtered on the game ID through a parameter. The flag is
    ''' raised first, so Clear and the selection of index 0 do not run the change handler.
    ''' </summary>
    Public Sub fill_cb_speler(ByVal l_spel As Long)
        cb_speler_is_initialising = True
        Dim mysqlquerystring = "SELECT id_players idee, player_naam kolom, is_mod  from players where fk_game_party = @l_spel order by kolom asc"
        Dim mySqlReader As MySqlDataReader
        cb_speler.Enabled = True
        Dim mySqlCommando As New MySqlCommand
        mySqlCommando.Connection = class_MySQL_Connection.global_mysql_connection_RW
        mySqlCommando.CommandText = mysqlquerystring
        mySqlCommando.Parameters.AddWithValue("@l_spel", l_spel)
        Try
            cb_speler.Items.Clear()
            cb_speler.Items.Add(New list_storeid(0, "Maak selectie...", 0, 0))
            cb_speler_dummy_aanwezig = True
            mySqlReader = mySqlCommando.ExecuteReader
            Do While mySqlReader.Read
                Dim l_id As Long
                Dim s_string As String
                Dim l_is_speler_mod As Long
                l_id = If(IsDBNull(mySqlReader(0)) = False, CLng(mySqlReader(0)), 0)
                s_string = If(IsDBNull(mySqlReader(1)) = False, mySqlReader(1), "")
                ' A NULL is_mod becomes 0. The value goes in as the item's third constructor
                ' argument and is read back as val1 when the player is chosen.
                l_is_speler_mod = If(IsDBNull(mySqlReader(2)) = False, mySqlReader(2), 0)
                If l_id <> 0 And s_string <> "" Then
                    cb_speler.Items.Add(New list_storeid(l_id, s_string, l_is_speler_mod, 0))
                End If
            Loop
            mySqlReader.Close()
        Catch ex As Exception
            If mySqlReader IsNot Nothing Then mySqlReader.Close()
            Console.WriteLine(Name + " " + ex.Message)
            MsgBox("cb_speler " + ex.Message)
        End Try
        If cb_speler.Items.Count > 0 Then
            cb_speler.SelectedIndex = 0
        End If
        cb_speler_is_initialising = False
    End Sub ' fill_cb_speler


    ''' <summary>
    ''' The password is checked when a player is chosen, so it must be typed before the choice is
    ''' made.
    ''' </summary>
    Private Sub cb_speler_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb_speler.SelectedIndexChanged
        If cb_speler.SelectedIndex <> -1 Then
            If cb_speler_is_initialising = False Then
                If cb_speler.Items(cb_speler.SelectedIndex).nummer.ToString = 0 Then
                    lb_speler_password.Visible = True
                    txt_paswoord.Text = ""
                    txt_paswoord.Visible = True
                    p_speler_id = 0
                    p_speler_naam = ""
                    FRM_Matteke.Uo_gameplay1.set_player_id(p_speler_id)
                    FRM_Matteke.Uo_gameplay1.s_spelernaam = p_speler_naam
                    FRM_Matteke.Uo_gameplay1.l_is_speler_mod = 0
                Else
                    ' The database hashes the typed text with SHA2 at 256 bits and compares it
                    ' with the stored paswoord; no matching row means the password is wrong.
                    If sql_tabel(class_MySQL_Connection.global_mysql_connection_RW, "SELECT id_players FROM players WHERE id_players = @id AND paswoord = SHA2(@paswoord, 256)",
                                 "@id", cb_speler.Items(cb_speler.SelectedIndex).nummer, "@paswoord", txt_paswoord.Text).Rows.Count = 0 Then
                        MsgBox("Verkeerd paswoord")
                        ' Back to the dummy entry, so the player can be chosen again once the password is typed.
                        cb_speler_is_initialising = True
                        ' The selection is moved to index 0 under the flag, so this handler does
                        ' not run for that change.
                        cb_speler.SelectedIndex = 0
                        cb_speler_is_initialising = False
                        Exit Sub
                    End If
                    p_speler_id = cb_speler.Items(cb_speler.SelectedIndex).nummer
                    p_speler_naam = cb_speler.Items(cb_speler.SelectedIndex).naam.ToString
                    FRM_Matteke.Uo_gameplay1.set_player_id(p_speler_id)
                    FRM_Matteke.Uo_gameplay1.s_spelernaam = p_speler_naam
                    FRM_Matteke.Uo_gameplay1.l_is_speler_mod = cb_speler.Items(cb_speler.SelectedIndex).val1
                End If
                ' Same one-time removal of the ID 0 entry as for the game list; here the text is
                ' not set back.
                If cb_speler_dummy_aanwezig Then
                    If cb_speler.SelectedIndex <> 0 Then
                        ' Mono raises SelectedIndexChanged for the dummy while removing it.
                        cb_speler_is_initialising = True
                        cb_speler.Items.RemoveAt(0)
                        cb_speler_is_initialising = False
                        cb_speler_dummy_aanwezig = False
                    End If
                End If
                ' After a valid choice the selection group is hidden and the heartbeat gets the
                ' player name and ID before its timer is enabled at 500 ms and the control is
                ' shown.
                RaiseEvent speler_geselecteerd(p_speler_id, p_speler_naam, FRM_Matteke.Uo_gameplay1.l_is_speler_mod)
                gb_spel_gebruiker.Hide()
                Uo_heartbeat1.p_name_player = p_speler_naam
                Uo_heartbeat1.set_player_id(p_speler_id)
                Uo_heartbeat1.is_initialising = False
                Uo_heartbeat1.Timer1.Interval = 500
                Uo_heartbeat1.Timer1.Enabled = True
                Uo_heartbeat1.Show()
            End If
        End If
    End Sub


    ''' <summary>
    ''' The heartbeat's events are raised again unchanged, so the host only has to handle this
    ''' control's events.
    ''' </summary>
    Private Sub Uo_heartbeat1_show_game(show_the_games As Boolean) Handles Uo_heartbeat1.show_game
        RaiseEvent show_the_game(show_the_games)
    End Sub

    Private Sub Uo_heartbeat1_my_table_changed(my_current_table() As functies.STRUC_MY_TABLE, afrik As String, afrik_open As Boolean, aantal_ongespeelde_kaarten As Integer) Handles Uo_heartbeat1.my_table_changed
        RaiseEvent table_has_changed(my_current_table, afrik, afrik_open, aantal_ongespeelde_kaarten)
    End Sub

    Private Sub Uo_heartbeat1_my_players_changed(my_current_players() As functies.STRUC_CURRENT_PLAYERS) Handles Uo_heartbeat1.my_players_changed
        RaiseEvent players_has_changed(my_current_players)
    End Sub
End Class
