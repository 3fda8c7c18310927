Public Class spel_openen
    Public p_game_party As Long = 0

    ''' <summary>
    ''' Every player of the group gets a random seat (1-4 A-D, 5 and 6 the pissers), the group gets a
    ''' freshly shuffled deck, and seat A must lead.
    ''' </summary>
    Private Sub bt_bepaal_volgorde_Click(sender As Object, e As EventArgs) Handles bt_bepaal_volgorde.Click
        Dim willekeurig As New Random()
        Dim spelers As DataTable = sql_tabel(class_MySQL_Connection.global_mysql_connection_RW, "SELECT id_players FROM players WHERE fk_game_party = @party", "@party", p_game_party)
        Dim plaatsen As List(Of Integer) = Enumerable.Range(1, spelers.Rows.Count).OrderBy(Function(x) willekeurig.Next()).ToList()
        For i As Integer = 0 To spelers.Rows.Count - 1
            sql_uitvoeren("UPDATE players SET volgorde = @plaats WHERE id_players = @player", "@plaats", plaatsen(i), "@player", spelers.Rows(i)("id_players"))
        Next
        sql_uitvoeren("DELETE FROM game_party_deck WHERE fk_game_party = @party", "@party", p_game_party)
        Dim deck As List(Of Integer) = Enumerable.Range(1, 52).OrderBy(Function(x) willekeurig.Next()).ToList()
        For plaats As Integer = 1 To 52
            sql_uitvoeren("INSERT INTO game_party_deck (fk_game_party, fk_kaart, plaats) VALUES (@party, @kaart, @plaats)", "@party", p_game_party, "@kaart", deck(plaats - 1), "@plaats", plaats)
        Next
        moet_uitkomen(p_game_party, speler_op_plaats(1))
    End Sub

    ''' <summary>
    ''' The button shows how many cards Afpakken lifts, whenever the slider's value changes.
    ''' </summary>
    Private Sub trackbar_afpakken_Scroll(sender As Object, e As EventArgs) Handles trackbar_afpakken.Scroll, trackbar_afpakken.ValueChanged
        bt_afpakken.Text = "Afpakken " & trackbar_afpakken.Value
    End Sub

    ''' <summary>
    ''' Lifts as many cards as the slider says from the top of the deck and puts them at the bottom.
    ''' </summary>
    Private Sub bt_afpakken_Click(sender As Object, e As EventArgs) Handles bt_afpakken.Click
        sql_uitvoeren("UPDATE game_party_deck SET plaats = IF(plaats <= @aantal, plaats + 52 - @aantal, plaats - @aantal) WHERE fk_game_party = @party",
                      "@aantal", trackbar_afpakken.Value, "@party", p_game_party)
    End Sub

    ''' <summary>
    ''' A new deal: the deck in its order, one card at a time to A, B, C and D; the last card, D's, is
    ''' the trump, face down. Tricks, votes, open hands and looks are cleared and A leads.
    ''' </summary>
    Private Sub bt_delen_Click(sender As Object, e As EventArgs) Handles bt_delen.Click
        sql_uitvoeren("UPDATE game_party SET id_spel = id_spel + 1, afrik_open = 0, fk_afrik = IFNULL((SELECT fk_kaart FROM game_party_deck WHERE fk_game_party = @party AND plaats = 52), 0) WHERE id_game_party = @party",
                      "@party", p_game_party)
        sql_uitvoeren("UPDATE game_party_deck d JOIN game_party g ON g.id_game_party = d.fk_game_party JOIN players p ON p.fk_game_party = d.fk_game_party AND p.volgorde = MOD(d.plaats - 1, 4) + 1 " _
                      & "SET d.id_spel = g.id_spel, d.fk_player = p.id_players, d.nog_in_hand = 1, d.op_tafel = 0 WHERE d.fk_game_party = @party", "@party", p_game_party)
        sql_uitvoeren("UPDATE players SET slagen = 0, vote_slag = 0, vote_uitkomen = 0, kaarten_op_tafel = 0, pisser1_kaarten_gezien = 0, pisser2_kaarten_gezien = 0 WHERE fk_game_party = @party",
                      "@party", p_game_party)
        moet_uitkomen(p_game_party, speler_op_plaats(1))
    End Sub

    Private Function speler_op_plaats(ByVal plaats As Integer) As Long
        Dim spelers As DataTable = sql_tabel(class_MySQL_Connection.global_mysql_connection_RW, "SELECT id_players FROM players WHERE fk_game_party = @party AND volgorde = @plaats",
                                             "@party", p_game_party, "@plaats", plaats)
        Return If(spelers.Rows.Count = 0, 0, CLng(spelers.Rows(0)(0)))
    End Function

End Class

''' <summary>
''' Entry for list controls. Nummer carries the id, and val1/val2 are optional extra values that
''' default to 0.
''' </summary>
Public Class list_storeid
    Public Nummer As Long
    Public Naam As String
    Public val1 As Long
    Public val2 As Long

    Public Sub New(ByVal p_nummer As Integer, ByVal p_naam As String, Optional l_val1 As Long = 0, Optional l_val2 As Long = 0)
        Me.Nummer = p_nummer
        Me.Naam = p_naam
        Me.val1 = l_val1
        Me.val2 = l_val2
    End Sub

    ''' <summary>
    ''' List controls display an item's ToString, so the entry shows Naam.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.Naam
    End Function

End Class
