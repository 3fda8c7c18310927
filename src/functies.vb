Imports MySql.Data.MySqlClient

''' <summary>
''' The table as the heartbeat reads it and the controls draw it, and the calls that change it:
''' a card on the table or back in the hand, a hand thrown open, and who must lead.
''' </summary>
Public Module functies

    ''' <summary>
    ''' One seat on the mat: its player and the card that player has on the table (kaart_id 0 when
    ''' none).
    ''' </summary>
    Public Structure STRUC_MY_TABLE
        Public player_id As Integer
        Public player_naam As String
        Public kaart_id As Integer
        Public kaart_naam As String
    End Structure

    Public Structure STRUC_CURRENT_PLAYERS
        Public player_id As Integer
        Public player_naam As String
        Public player_slagen_gewonnen As Integer
        ''' <summary>
        ''' 0 hand closed, 1 the current hand open on the table, 2 the hand as dealt.
        ''' </summary>
        Public alle_kaarten_bloot_op_tafel As Integer
        Public pisser1_kaarten_gezien As Integer
        Public pisser2_kaarten_gezien As Integer
    End Structure

    ''' <summary>
    ''' One card of the current deal. kaart_nog_in_hand is "true" or "false"; kaart_gespeeld_op_tafel
    ''' is 1 while the card lies on the table.
    ''' </summary>
    Public Structure STRUC_MY_HAND
        Public kaart_id As Integer
        Public kaart_naam As String
        Public kaart_speler As Integer
        Public kaart_nog_in_hand As String
        Public kaart_gespeeld_op_tafel As Integer
    End Structure

    ''' <summary>
    ''' Lays the card on the table and passes the turn to the next seat A, B, C, D, A that has no card
    ''' on the table; nobody has the turn once all four have one.
    ''' </summary>
    Public Sub leg_kaart_op_tafel(ByVal game_party As Long, ByVal id_spel As Long, ByVal kaart_id As Long)
        sql_uitvoeren("UPDATE game_party_deck SET op_tafel = 1 WHERE fk_game_party = @party AND id_spel = @spel AND fk_kaart = @kaart AND nog_in_hand = 1",
                      "@party", game_party, "@spel", id_spel, "@kaart", kaart_id)
        Dim spelers As DataTable = sql_tabel(class_MySQL_Connection.global_mysql_connection_RW,
            "SELECT p.id_players, p.volgorde, (SELECT COUNT(*) FROM game_party_deck d WHERE d.fk_game_party = @party AND d.id_spel = @spel AND d.fk_player = p.id_players AND d.op_tafel = 1 AND d.nog_in_hand = 1) AS op_tafel, " _
            & "(SELECT d.fk_player FROM game_party_deck d WHERE d.fk_game_party = @party AND d.id_spel = @spel AND d.fk_kaart = @kaart) AS houder " _
            & "FROM players p WHERE p.fk_game_party = @party AND p.volgorde BETWEEN 1 AND 4",
            "@party", game_party, "@spel", id_spel, "@kaart", kaart_id)
        Dim volgende_speler As Long = 0
        Dim houder_plaats As Integer = 0
        For Each rij As DataRow In spelers.Rows
            If CLng(rij("id_players")) = CLng(rij("houder")) Then houder_plaats = CInt(rij("volgorde"))
        Next
        For stap As Integer = 1 To 3
            Dim plaats As Integer = (houder_plaats - 1 + stap) Mod 4 + 1
            Dim rijen() As DataRow = spelers.Select("volgorde = " & plaats & " AND op_tafel = 0")
            If rijen.Length > 0 Then
                volgende_speler = CLng(rijen(0)("id_players"))
                Exit For
            End If
        Next
        sql_uitvoeren("UPDATE game_party SET fk_aan_zet = @speler WHERE id_game_party = @party", "@speler", volgende_speler, "@party", game_party)
    End Sub

    ''' <summary>
    ''' Takes the card off the table into its holder's hand again; the turn is the holder's.
    ''' </summary>
    Public Sub haal_kaart_van_tafel(ByVal game_party As Long, ByVal id_spel As Long, ByVal kaart_id As Long)
        sql_uitvoeren("UPDATE game_party_deck SET op_tafel = 0 WHERE fk_game_party = @party AND id_spel = @spel AND fk_kaart = @kaart",
                      "@party", game_party, "@spel", id_spel, "@kaart", kaart_id)
        sql_uitvoeren("UPDATE game_party SET fk_aan_zet = (SELECT fk_player FROM game_party_deck WHERE fk_game_party = @party AND id_spel = @spel AND fk_kaart = @kaart) WHERE id_game_party = @party",
                      "@party", game_party, "@spel", id_spel, "@kaart", kaart_id)
    End Sub

    ''' <summary>
    ''' Stores how the player's hand lies open on the table: 0 not, 1 the current hand, 2 as dealt.
    ''' </summary>
    Public Sub gooi_kaarten_op_tafel(ByVal player_id As Long, ByVal mode As Integer)
        sql_uitvoeren("UPDATE players SET kaarten_op_tafel = @mode WHERE id_players = @player", "@mode", mode, "@player", player_id)
    End Sub

    ''' <summary>
    ''' The player must lead, and so has the turn.
    ''' </summary>
    Public Sub moet_uitkomen(ByVal game_party As Long, ByVal player_id As Long)
        sql_uitvoeren("UPDATE game_party SET fk_moet_uitkomen = @player, fk_aan_zet = @player WHERE id_game_party = @party", "@player", player_id, "@party", game_party)
    End Sub

    ''' <summary>
    ''' Runs a statement on the read/write connection; waarden holds name, value, name, value, ...
    ''' </summary>
    Public Sub sql_uitvoeren(ByVal sql As String, ParamArray waarden() As Object)
        maak_command(class_MySQL_Connection.global_mysql_connection_RW, sql, waarden).ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Reads a query into a table, so that no reader stays open on the shared connection.
    ''' </summary>
    Public Function sql_tabel(ByVal verbinding As MySqlConnection, ByVal sql As String, ParamArray waarden() As Object) As DataTable
        Dim tabel As New DataTable
        Using adapter As New MySqlDataAdapter(maak_command(verbinding, sql, waarden))
            adapter.Fill(tabel)
        End Using
        Return tabel
    End Function

    Private Function maak_command(ByVal verbinding As MySqlConnection, ByVal sql As String, ByVal waarden() As Object) As MySqlCommand
        Dim deze_command As New MySqlCommand(sql, verbinding)
        For i As Integer = 0 To waarden.Length - 2 Step 2
            deze_command.Parameters.AddWithValue(CStr(waarden(i)), waarden(i + 1))
        Next
        Return deze_command
    End Function

End Module
