''' <summary>
''' The player's own panel: my hand, the voting, opening a game and one row per player of the group.
''' Every Timer1 tick it reads the group's table on its own connection and passes what changed to the
''' mat, my hand, the voting panel and the player rows.
''' </summary>
Public Class uo_heartbeat
    Public l_game_party As Long = 0
    Public p_name_player As String = ""
    Public p_speler_id As Integer = 0
    ''' <summary>
    ''' While True the ticks read nothing; uo_identiteit clears it once a player is chosen.
    ''' </summary>
    Public is_initialising As Boolean = True
    Public b_auto_afrik_open As Boolean = False
    Public b_auto_sort_hand As Boolean = False
    Private mijn_plaats As Integer = 0
    Private b_game_shown As Boolean = False
    Private l_spelers_sleutel As String = ""
    Private l_tafel_sleutel As String = ""
    Private l_hand_sleutel As String = ""
    Private l_slagen_totaal As Integer = -1
    Private l_player_rijen As New List(Of uo_playerstatus)
    ''' <summary>
    ''' The seated players' ids, seat A to D, as the last tick read them.
    ''' </summary>
    Private l_plaats_speler(3) As Integer

    Event show_game(ByVal show_the_games As Boolean)
    Event my_table_changed(ByVal my_current_table() As functies.STRUC_MY_TABLE, ByVal afrik As String, ByVal afrik_open As Boolean, ByVal aantal_ongespeelde_kaarten As Integer)
    Event my_players_changed(ByVal my_current_players() As functies.STRUC_CURRENT_PLAYERS)

    Public Sub set_player_id(ByVal l_player_id As Integer)
        p_speler_id = l_player_id
        Uo_mijn_hand1.set_player_id(l_player_id)
    End Sub

    Public Sub set_auto_afrik_open(ByVal i_auto_afrik As Boolean)
        b_auto_afrik_open = i_auto_afrik
    End Sub

    Public Sub set_auto_sort_hand(ByVal i_auto_sort_hand As Boolean)
        b_auto_sort_hand = i_auto_sort_hand
    End Sub

    ''' <summary>
    ''' Turns the trump card face up (True) or down for the whole group.
    ''' </summary>
    Public Sub rik_geklikt(ByVal laten_zien As Boolean)
        sql_uitvoeren("UPDATE game_party SET afrik_open = @open WHERE id_game_party = @party", "@open", If(laten_zien, 1, 0), "@party", l_game_party)
    End Sub

    Public Sub playerA_geklikt()
        kaarten_bekijken(1)
    End Sub

    Public Sub playerB_geklikt()
        kaarten_bekijken(2)
    End Sub

    Public Sub playerC_geklikt()
        kaarten_bekijken(3)
    End Sub

    Public Sub playerD_geklikt()
        kaarten_bekijken(4)
    End Sub

    ''' <summary>
    ''' Pisser 1 (seat 5) or Pisser 2 (seat 6) looks at the cards of the player at the seat; a seated
    ''' player's double-click does nothing.
    ''' </summary>
    Private Sub kaarten_bekijken(ByVal plaats As Integer)
        If mijn_plaats = 5 Or mijn_plaats = 6 Then
            sql_uitvoeren("UPDATE players SET pisser" & (mijn_plaats - 4) & "_kaarten_gezien = 1 WHERE id_players = @player", "@player", l_plaats_speler(plaats - 1))
        End If
    End Sub

    Private Sub Uo_voting1_vote_slag(ByVal fk_player_slag As Integer) Handles Uo_voting1.vote_slag
        sql_uitvoeren("UPDATE players SET vote_slag = @vote WHERE id_players = @player", "@vote", fk_player_slag, "@player", p_speler_id)
        Dim winnaar As Long = eensgezind("vote_slag")
        If winnaar <> 0 Then
            sql_uitvoeren("UPDATE players SET slagen = slagen + 1 WHERE id_players = @player", "@player", winnaar)
            sql_uitvoeren("UPDATE game_party_deck d JOIN game_party g ON g.id_game_party = d.fk_game_party AND g.id_spel = d.id_spel " _
                          & "SET d.nog_in_hand = 0, d.op_tafel = 0 WHERE d.fk_game_party = @party AND d.op_tafel = 1", "@party", l_game_party)
            sql_uitvoeren("UPDATE players SET vote_slag = 0, vote_uitkomen = 0 WHERE fk_game_party = @party", "@party", l_game_party)
            moet_uitkomen(l_game_party, winnaar)
            Uo_voting1.reset_ALL_buttons()
        End If
    End Sub

    Private Sub Uo_voting1_vote_uitkomen(ByVal fk_player_uitkomen As Integer) Handles Uo_voting1.vote_uitkomen
        sql_uitvoeren("UPDATE players SET vote_uitkomen = @vote WHERE id_players = @player", "@vote", fk_player_uitkomen, "@player", p_speler_id)
        Dim leider As Long = eensgezind("vote_uitkomen")
        If leider <> 0 Then moet_uitkomen(l_game_party, leider)
    End Sub

    ''' <summary>
    ''' The player that all four seated players voted for in the column, or 0 while they differ.
    ''' </summary>
    Private Function eensgezind(ByVal kolom As String) As Long
        Dim stemmen As DataTable = sql_tabel(class_MySQL_Connection.global_mysql_connection_RW,
            "SELECT IF(COUNT(*) = 4 AND MIN(" & kolom & ") = MAX(" & kolom & "), MIN(" & kolom & "), 0) FROM players WHERE fk_game_party = @party AND volgorde BETWEEN 1 AND 4",
            "@party", l_game_party)
        Return CLng(stemmen.Rows(0)(0))
    End Function

    Private Sub player_change_moet_uitkomen(ByVal player_id As Integer, ByVal naam_player As String)
        moet_uitkomen(l_game_party, player_id)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If is_initialising Then Exit Sub
        Try
            lees_tafel()
        Catch ex As Exception
            ' As get_game_changes: the error goes to the console and the next tick reads again.
            Console.WriteLine(Me.Name & " " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the group, its players in seat order and the current deal's cards, and passes on what
    ''' changed since the last tick.
    ''' </summary>
    Private Sub lees_tafel()
        Dim verbinding As MySql.Data.MySqlClient.MySqlConnection = class_MySQL_Connection.global_mysql_connection_RW_HEARTBEAT
        Dim partij As DataTable = sql_tabel(verbinding, "SELECT g.id_spel, g.afrik_open, g.fk_aan_zet, g.fk_moet_uitkomen, IFNULL(k.kaart_naam, '') AS afrik " _
            & "FROM game_party g LEFT JOIN kaarten k ON k.id_kaart = g.fk_afrik WHERE g.id_game_party = @party", "@party", l_game_party)
        If partij.Rows.Count = 0 Then Exit Sub
        Dim spel As DataRow = partij.Rows(0)
        Dim id_spel As Long = CLng(spel("id_spel"))
        Dim spelers As DataTable = sql_tabel(verbinding, "SELECT id_players, player_naam, volgorde, slagen, kaarten_op_tafel, pisser1_kaarten_gezien, pisser2_kaarten_gezien " _
            & "FROM players WHERE fk_game_party = @party ORDER BY volgorde = 0, volgorde, player_naam", "@party", l_game_party)
        Dim kaarten As DataTable = sql_tabel(verbinding, "SELECT d.fk_kaart, k.kaart_naam, d.fk_player, d.nog_in_hand, d.op_tafel FROM game_party_deck d " _
            & "JOIN kaarten k ON k.id_kaart = d.fk_kaart WHERE d.fk_game_party = @party AND d.id_spel = @spel ORDER BY " & If(b_auto_sort_hand, "d.fk_kaart", "d.plaats"),
            "@party", l_game_party, "@spel", id_spel)

        ' All cards of the deal go to the mat for the open hands; mine still in hand go to my hand.
        Dim alle_kaarten(kaarten.Rows.Count - 1) As functies.STRUC_MY_HAND
        Dim mijn_kaarten As New List(Of functies.STRUC_MY_HAND)
        Dim aantal_ongespeelde_kaarten As Integer = 0
        Dim hand_sleutel As String = ""
        For i As Integer = 0 To kaarten.Rows.Count - 1
            With alle_kaarten(i)
                .kaart_id = CInt(kaarten.Rows(i)("fk_kaart"))
                .kaart_naam = CStr(kaarten.Rows(i)("kaart_naam"))
                .kaart_speler = CInt(kaarten.Rows(i)("fk_player"))
                .kaart_nog_in_hand = If(CInt(kaarten.Rows(i)("nog_in_hand")) = 1, "true", "false")
                .kaart_gespeeld_op_tafel = CInt(kaarten.Rows(i)("op_tafel"))
                If .kaart_nog_in_hand = "true" And .kaart_gespeeld_op_tafel = 0 Then aantal_ongespeelde_kaarten += 1
                If .kaart_speler = p_speler_id And .kaart_nog_in_hand = "true" Then
                    mijn_kaarten.Add(alle_kaarten(i))
                    hand_sleutel &= .kaart_id & "/" & .kaart_gespeeld_op_tafel & ";"
                End If
            End With
        Next

        ' Seats A to D, and the card each seated player has on the table.
        mijn_plaats = 0
        Dim slagen_totaal As Integer = 0
        For Each rij As DataRow In spelers.Rows
            If CInt(rij("id_players")) = p_speler_id Then mijn_plaats = CInt(rij("volgorde"))
            slagen_totaal += CInt(rij("slagen"))
        Next
        Dim spelers_op_mat(-1) As functies.STRUC_CURRENT_PLAYERS
        Dim tafel(-1) As functies.STRUC_MY_TABLE
        If spelers.Select("volgorde >= 1 AND volgorde <= 4").Length > 0 Then
            ReDim spelers_op_mat(3)
            ReDim tafel(3)
        End If
        Dim spelers_sleutel As String = mijn_plaats & "|"
        Dim tafel_sleutel As String = ""
        For plaats As Integer = 0 To spelers_op_mat.GetUpperBound(0)
            l_plaats_speler(plaats) = 0
            For Each rij As DataRow In spelers.Select("volgorde = " & (plaats + 1))
                l_plaats_speler(plaats) = CInt(rij("id_players"))
                With spelers_op_mat(plaats)
                    .player_id = CInt(rij("id_players"))
                    .player_naam = CStr(rij("player_naam"))
                    .player_slagen_gewonnen = CInt(rij("slagen"))
                    .alle_kaarten_bloot_op_tafel = CInt(rij("kaarten_op_tafel"))
                    .pisser1_kaarten_gezien = CInt(rij("pisser1_kaarten_gezien"))
                    .pisser2_kaarten_gezien = CInt(rij("pisser2_kaarten_gezien"))
                    spelers_sleutel &= .player_id & "/" & .player_naam & "/" & .player_slagen_gewonnen & "/" & .alle_kaarten_bloot_op_tafel & "/" & .pisser1_kaarten_gezien & "/" & .pisser2_kaarten_gezien & ";"
                End With
            Next
            tafel(plaats).player_id = spelers_op_mat(plaats).player_id
            tafel(plaats).player_naam = spelers_op_mat(plaats).player_naam
            For Each kaart As functies.STRUC_MY_HAND In alle_kaarten
                If kaart.kaart_speler = tafel(plaats).player_id And kaart.kaart_nog_in_hand = "true" And kaart.kaart_gespeeld_op_tafel = 1 Then
                    tafel(plaats).kaart_id = kaart.kaart_id
                    tafel(plaats).kaart_naam = kaart.kaart_naam
                End If
            Next
            tafel_sleutel &= tafel(plaats).player_id & "/" & tafel(plaats).player_naam & "/" & tafel(plaats).kaart_id & ";"
        Next
        For Each kaart As functies.STRUC_MY_HAND In alle_kaarten
            spelers_sleutel &= kaart.kaart_id & "/" & kaart.kaart_speler & "/" & kaart.kaart_nog_in_hand & "/" & kaart.kaart_gespeeld_op_tafel & ";"
        Next
        Dim afrik As String = CStr(spel("afrik"))
        Dim afrik_open As Boolean = CInt(spel("afrik_open")) = 1 Or b_auto_afrik_open
        tafel_sleutel &= afrik & "/" & afrik_open & "/" & aantal_ongespeelde_kaarten

        If Not b_game_shown Then
            b_game_shown = True
            RaiseEvent show_game(True)
        End If
        ' As the mat asks: my seat first, then all hands, then the players, then the table.
        If spelers_sleutel <> l_spelers_sleutel Then
            Dim mat As uo_matteke = FRM_Matteke.Uo_gameplay1.Uo_matteke1
            mat.set_wie_ben_ik(Choose(mijn_plaats + 1, "Onbekend", "A", "B", "C", "D", "Pisser 1", "Pisser 2"))
            mat.p_STRUC_ALL_HANDS = alle_kaarten
            RaiseEvent my_players_changed(spelers_op_mat)
            Uo_voting1.set_players(spelers_op_mat)
            l_spelers_sleutel = spelers_sleutel
        End If
        If tafel_sleutel <> l_tafel_sleutel Then
            RaiseEvent my_table_changed(tafel, afrik, afrik_open, aantal_ongespeelde_kaarten)
            l_tafel_sleutel = tafel_sleutel
        End If
        ' A trick won or a new deal clears the votes, so every voting panel starts again.
        If slagen_totaal <> l_slagen_totaal Then
            Uo_voting1.reset_ALL_buttons()
            l_slagen_totaal = slagen_totaal
        End If

        Uo_mijn_hand1.l_game_party = l_game_party
        Uo_mijn_hand1.l_id_spel = id_spel
        If hand_sleutel <> l_hand_sleutel Then
            Uo_mijn_hand1.set_my_hand(mijn_kaarten.ToArray())
            l_hand_sleutel = hand_sleutel
        End If
        Uo_mijn_hand1.ben_ik_aan_zet(CInt(spel("fk_aan_zet")) = p_speler_id And p_speler_id <> 0)
        Spel_openen1.p_game_party = l_game_party
        toon_player_rijen(spelers, CInt(spel("fk_moet_uitkomen")))
    End Sub

    ''' <summary>
    ''' One uo_playerstatus row per player of the group, in seat order.
    ''' </summary>
    Private Sub toon_player_rijen(ByVal spelers As DataTable, ByVal fk_moet_uitkomen As Integer)
        If l_player_rijen.Count <> spelers.Rows.Count Then
            For Each rij As uo_playerstatus In l_player_rijen
                Me.Controls.Remove(rij)
                rij.Dispose()
            Next
            l_player_rijen.Clear()
            For i As Integer = 0 To spelers.Rows.Count - 1
                Dim rij As New uo_playerstatus
                rij.Location = New Point(135, 472 + i * rij.Height)
                AddHandler rij.change_moet_uitkomen, AddressOf player_change_moet_uitkomen
                Me.Controls.Add(rij)
                l_player_rijen.Add(rij)
            Next
        End If
        For i As Integer = 0 To spelers.Rows.Count - 1
            Dim volgorde As Integer = CInt(spelers.Rows(i)("volgorde"))
            With l_player_rijen(i)
                .lb_user.Text = CStr(spelers.Rows(i)("player_naam"))
                .lb_speler_ID.Text = CStr(spelers.Rows(i)("id_players"))
                .lb_user_speler_volgorde.Text = CStr(volgorde)
                .lb_slagen_gewonnen.Text = CStr(spelers.Rows(i)("slagen"))
                .cb_user_spelkandidaat.Checked = volgorde >= 1 And volgorde <= 4
                .cb_user_huidig_spel.Checked = volgorde >= 1 And volgorde <= 4
                .rb_moet_uitkomen.Checked = CInt(spelers.Rows(i)("id_players")) = fk_moet_uitkomen
            End With
        Next
    End Sub
End Class
