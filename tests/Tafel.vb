Imports spellekesavond

' The jobs of the card table, each as a player does it, through the program's own window.
Public Class Tafel
    Implements IDisposable

    ''' <summary>
    ''' xUnit disposes the class after each test, so every group a test made through maak_groep is
    ''' removed before the next test starts. The work runs on the test thread: uitvoeren opens its
    ''' own connection and needs no window.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each groep As Integer In gemaakte_groepen
            ' With LEFT JOINs the group row is deleted even when it has no players or no deck yet,
            ' as with a group made but never dealt.
            uitvoeren("DELETE g, p, d FROM game_party g LEFT JOIN players p ON p.fk_game_party = g.id_game_party LEFT JOIN game_party_deck d ON d.fk_game_party = g.id_game_party WHERE g.id_game_party = @g", "@g", groep)
        Next
        ' gemaakte_groepen is a module field shared by all tests, so it is emptied here and the
        ' next test's Dispose does not delete these ids again.
        gemaakte_groepen.Clear()
    End Sub

    <Fact>
    Public Sub start_toont_venster_plaatje_en_serverpaneel()
        ' Every body that touches the window goes through OpUI, so it runs on the one STA thread
        ' that owns the window. A failed Assert comes back to xUnit wrapped in a new Exception.
        OpUI(Sub()
                 Dim frm As FRM_Matteke = start()
                 Assert.True(frm.Uo_gameplay1.pb_no_matteke_yet.Visible)
                 Assert.False(frm.Uo_gameplay1.Uo_matteke1.Visible)
                 Assert.True(frm.Uo_gameplay1.Uo_identiteit1.GRP_MySQL.Visible)
                 Assert.True(frm.AutoScroll)
             End Sub)
    End Sub

    <Fact>
    Public Sub verbinden_toont_de_groepen_en_de_poort_telt()
        Dim groep As Integer
        ' The group is made before connecting, through the test's own connection, so that it is
        ' already in the list that bt_connect fills.
        maak_groep(1, groep)
        OpUI(Sub()
                 Dim frm As FRM_Matteke = start()
                 With frm.Uo_gameplay1.Uo_identiteit1
                     .txt_hostname.Text = "127.0.0.1"
                     .nud_poort.Value = 3307
                     ' A closed port fails the connect: the panel's port reaches the connection.
                     class_MySQL_Connection.f_mysqldb_port = 3307
                     Assert.False(class_MySQL_Connection.connect_to_mysql_profile())
                     Assert.NotEqual(ConnectionState.Open, class_MySQL_Connection.global_mysql_connection_RW_HEARTBEAT.State)
                     ' Back on 3306, the usual MySQL port, so the button's connect reaches the
                     ' local server and the group panel replaces the server panel.
                     .nud_poort.Value = 3306
                     .bt_connect.PerformClick()
                     Assert.True(.gb_spel_gebruiker.Visible)
                     Assert.False(.GRP_MySQL.Visible)
                     Assert.Contains(.cb_spel.Items.Cast(Of list_storeid), Function(i) i.Nummer = groep)
                 End With
             End Sub)
    End Sub

    <Fact>
    Public Sub groep_en_speler_kiezen_opent_de_tafel()
        Dim groep, andere As Integer
        ' Two groups of different sizes make the player box show a different list after each
        ' choice of group.
        Dim ids() As Integer = maak_groep(2, groep)
        maak_groep(1, andere)
        OpUI(Sub()
                 Dim frm As FRM_Matteke = start()
                 With frm.Uo_gameplay1.Uo_identiteit1
                     .txt_hostname.Text = "127.0.0.1"
                     .bt_connect.PerformClick()
                     ' The box keeps the chosen group once its dummy entry is gone, so another can be chosen.
                     kies(.cb_spel, andere)
                     Assert.Equal(CType(.cb_spel.SelectedItem, list_storeid).Naam, .cb_spel.Text)
                     ' Two entries: the "Maak selectie..." entry and P1, the only player of the
                     ' other group.
                     Assert.Equal(2, .cb_speler.Items.Count)
                     kies(.cb_spel, groep)
                     Assert.Equal({"Maak selectie...", "P1", "P2"}, .cb_speler.Items.Cast(Of list_storeid).Select(Function(i) i.Naam))
                     ' A wrong password keeps the table closed; the right one opens it.
                     uitvoeren("UPDATE players SET paswoord = SHA2('geheim', 256) WHERE id_players = @id", "@id", ids(0))
                     .txt_paswoord.Text = "fout"
                     ' antwoord must be armed before kies, because the message box is modal. Its
                     ' 200 ms timer ticks inside the box's own message loop and clicks OK.
                     antwoord("OK")
                     kies(.cb_speler, ids(0))
                     Assert.Equal(0, .cb_speler.SelectedIndex)
                     Assert.True(.gb_spel_gebruiker.Visible)
                     ' With the wrong password the heartbeat timer stays off, so lees_tafel never
                     ' runs for this player.
                     Assert.False(.Uo_heartbeat1.Timer1.Enabled)
                     .txt_paswoord.Text = "geheim"
                     kies(.cb_speler, ids(0))
                     wacht(Function() frm.Uo_gameplay1.Uo_matteke1.Visible)
                     Assert.False(frm.Uo_gameplay1.pb_no_matteke_yet.Visible)
                     Assert.True(.Uo_heartbeat1.Visible)
                     Assert.False(.gb_spel_gebruiker.Visible)
                     ' maak_groep made P1 with is_mod = 1, which the title shows as MODERATOR.
                     Assert.EndsWith(" - P1/MODERATOR", frm.Text)
                     ' toon_player_rijen makes one uo_playerstatus per player of the group, and it
                     ' runs only on a tick, so the test waits for it.
                     wacht(Function() .Uo_heartbeat1.Controls.OfType(Of uo_playerstatus).Count = 2)
                 End With
             End Sub)
    End Sub

    <Fact>
    Public Sub tafel_volgen_namen_plaats_hand_en_beurt()
        OpUI(Sub()
                 Dim ids() As Integer = Nothing, groep As Integer
                 Dim frm As FRM_Matteke = gedeelde_tafel(4, 2, ids, groep)
                 Dim mat As uo_matteke = frm.Uo_gameplay1.Uo_matteke1
                 Dim hand As uo_mijn_hand = frm.Uo_gameplay1.Uo_identiteit1.Uo_heartbeat1.Uo_mijn_hand1
                 ' The names reach the mat on a tick, through my_players_changed, so the test
                 ' waits for D's name before reading A to C.
                 wacht(Function() mat.lb_player_D.Text = "P4")
                 Assert.Equal({"P1", "P2", "P3"}, {mat.lb_player_A.Text, mat.lb_player_B.Text, mat.lb_player_C.Text})
                 Assert.Equal(Color.Yellow, mat.lb_player_B.BackColor)
                 Assert.Equal(Color.DarkGreen, mat.lb_player_A.BackColor)
                 Assert.Equal("0 slagen", mat.lb_slagen_player_A.Text)
                 ' The trump lies at D's place, face down, before the first card.
                 Assert.True(mat.Afrik_player_D.Visible)
                 Assert.Equal("NO", mat.Afrik_player_D.Tag)
                 ' My 13 cards in deal order; A leads, so it is not my turn.
                 Assert.Equal(kaarten_van(groep, ids(1)), {hand.pb_kaart1, hand.pb_kaart2, hand.pb_kaart3, hand.pb_kaart4, hand.pb_kaart5, hand.pb_kaart6, hand.pb_kaart7,
                              hand.pb_kaart8, hand.pb_kaart9, hand.pb_kaart10, hand.pb_kaart11, hand.pb_kaart12, hand.pb_kaart13}.Select(Function(p) CInt(p.Tag.Nummer)))
                 Assert.False(hand.l_ben_ik_aan_zet)
                 ' A seated player's double-click on a name looks at nothing.
                 dubbelklik(mat.lb_player_A)
                 Assert.Equal(0L, waarde("SELECT SUM(pisser1_kaarten_gezien + pisser2_kaarten_gezien) FROM players WHERE fk_game_party = @g", "@g", groep))
                 ' A plays a card: it shows at A's place, the trump goes, and the turn is mine.
                 Dim kaart As Integer = kaarten_van(groep, ids(0))(0)
                 ' A's card is played straight into the database. The holder sits at seat 1, so
                 ' the first step gives (1 - 1 + 1) Mod 4 + 1 = 2. B has no card on the table, so
                 ' fk_aan_zet becomes P2, me.
                 functies.leg_kaart_op_tafel(groep, waarde("SELECT id_spel FROM game_party WHERE id_game_party = @g", "@g", groep), kaart)
                 ' The card and my turn reach the window only on a later tick, so the test waits
                 ' for both.
                 wacht(Function() mat.kaart_op_tafel_player_A.Visible And hand.l_ben_ik_aan_zet)
                 Assert.Equal(kaart, CInt(mat.kaart_op_tafel_player_A.Tag))
                 Assert.False(mat.Afrik_player_D.Visible)
                 Assert.Equal(hand.lb_color_aan_zet.BackColor, hand.BackColor)
             End Sub)
    End Sub

    <Fact>
    Public Sub kaart_spelen_en_terugnemen()
        OpUI(Sub()
                 Dim ids() As Integer = Nothing, groep As Integer
                 Dim frm As FRM_Matteke = gedeelde_tafel(4, 1, ids, groep)
                 Dim mat As uo_matteke = frm.Uo_gameplay1.Uo_matteke1
                 Dim hand As uo_mijn_hand = frm.Uo_gameplay1.Uo_identiteit1.Uo_heartbeat1.Uo_mijn_hand1
                 wacht(Function() hand.l_ben_ik_aan_zet)
                 Dim kaart As Integer = CInt(hand.pb_kaart3.Tag.Nummer)
                 dubbelklik(hand.pb_kaart3)
                 wacht(Function() mat.kaart_op_tafel_player_A.Visible)
                 Assert.Equal(kaart, CInt(mat.kaart_op_tafel_player_A.Tag))
                 Assert.Equal(ids(1), aan_zet(groep))
                 ' The tick sees op_tafel = 1 for the card, so the hand key changes and the hand
                 ' is redrawn with the card as played.
                 wacht(Function() CInt(hand.pb_kaart3.Tag.val1) = 0)
                 ' B's first card is played in the database. From seat 2 the first step gives seat
                 ' 3, and C has no card, so C gets the turn.
                 functies.leg_kaart_op_tafel(groep, hand.l_id_spel, kaarten_van(groep, ids(1))(0))
                 Assert.Equal(ids(2), aan_zet(groep))
                 ' Taken back: in my hand again and my turn.
                 dubbelklik(hand.pb_kaart3)
                 wacht(Function() Not mat.kaart_op_tafel_player_A.Visible And hand.l_ben_ik_aan_zet)
                 Assert.Equal(1L, CLng(hand.pb_kaart3.Tag.val1))
                 ' Played again, the turn passes over B, who has a card on the table, to C.
                 dubbelklik(hand.pb_kaart3)
                 Assert.Equal(ids(2), aan_zet(groep))
             End Sub)
    End Sub

    <Fact>
    Public Sub hand_open_op_tafel_gooien_en_terugnemen()
        OpUI(Sub()
                 Dim ids() As Integer = Nothing, groep As Integer
                 Dim frm As FRM_Matteke = gedeelde_tafel(4, 3, ids, groep)
                 Dim mat As uo_matteke = frm.Uo_gameplay1.Uo_matteke1
                 Dim hand As uo_mijn_hand = frm.Uo_gameplay1.Uo_identiteit1.Uo_heartbeat1.Uo_mijn_hand1
                 ' The "hand" choice stores mode 1, the current hand, through
                 ' gooi_kaarten_op_tafel.
                 hand.rb_kaarten_op_tafel_hand.Checked = True
                 ' The throw asks for confirmation in a modal box, so Yes is armed before the
                 ' click.
                 antwoord("Yes")
                 hand.bt_gooi_kaarten_op_tafel.PerformClick()
                 Assert.Equal(1L, waarde("SELECT kaarten_op_tafel FROM players WHERE id_players = @p", "@p", ids(2)))
                 ' The mat draws my open hand at C's place.
                 wacht(Function() mat.Uo_hand_op_tafel13.Visible)
                 ' The thirteenth open card is my last card in deal order.
                 Assert.Equal(kaarten_van(groep, ids(2))(12), CInt(mat.Uo_hand_op_tafel13.pb_kaart13.Tag.Nummer))
                 ' A second click stores the hand as closed again.
                 hand.bt_gooi_kaarten_op_tafel.PerformClick()
                 wacht(Function() Not mat.Uo_hand_op_tafel13.Visible)
                 Assert.Equal("Gooi kaarten op tafel", hand.bt_gooi_kaarten_op_tafel.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub troef_omdraaien()
        OpUI(Sub()
                 Dim ids() As Integer = Nothing, groep As Integer
                 Dim frm As FRM_Matteke = gedeelde_tafel(4, 1, ids, groep)
                 Dim mat As uo_matteke = frm.Uo_gameplay1.Uo_matteke1
                 ' The Tag flips only on a tick: tafel_sleutel holds afrik_open, so only a changed
                 ' key raises my_table_changed.
                 wacht(Function() "NO".Equals(mat.Afrik_player_D.Tag))
                 dubbelklik(mat.Afrik_player_D)
                 wacht(Function() "YES".Equals(mat.Afrik_player_D.Tag))
                 Assert.Equal(1L, waarde("SELECT afrik_open FROM game_party WHERE id_game_party = @g", "@g", groep))
                 dubbelklik(mat.Afrik_player_D)
                 wacht(Function() "NO".Equals(mat.Afrik_player_D.Tag))
             End Sub)
    End Sub

    <Fact>
    Public Sub pisser_bekijkt_de_kaarten_van_een_speler()
        OpUI(Sub()
                 Dim ids() As Integer = Nothing, groep As Integer
                 Dim frm As FRM_Matteke = gedeelde_tafel(5, 5, ids, groep)
                 Dim mat As uo_matteke = frm.Uo_gameplay1.Uo_matteke1
                 ' The wait also makes sure a tick has filled l_plaats_speler. Before that,
                 ' kaarten_bekijken would look up seat B as id 0.
                 wacht(Function() mat.lb_wie_ben_ik.Text = "Pisser 1" And mat.lb_player_B.Text = "P2")
                 ' From seat 5 the column is pisser(5 - 4), which is pisser1_kaarten_gezien, set
                 ' for B's player.
                 dubbelklik(mat.lb_player_B)
                 wacht(Function() mat.pb_pisser1_gezien_B.Visible And mat.Uo_hand_op_tafel12.Visible)
                 Assert.Equal(1L, waarde("SELECT pisser1_kaarten_gezien FROM players WHERE id_players = @p", "@p", ids(1)))
                 ' Only B's row changed; every other player of the group still has 0.
                 Assert.Equal(0L, waarde("SELECT SUM(pisser1_kaarten_gezien) FROM players WHERE id_players <> @p AND fk_game_party = @g", "@p", ids(1), "@g", groep))
                 Assert.False(mat.Uo_hand_op_tafel11.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub stemmen_voor_de_slag_en_wie_uitkomt()
        OpUI(Sub()
                 Dim ids() As Integer = Nothing, groep As Integer
                 Dim frm As FRM_Matteke = gedeelde_tafel(4, 1, ids, groep)
                 Dim mat As uo_matteke = frm.Uo_gameplay1.Uo_matteke1
                 Dim stemmen As uo_voting = frm.Uo_gameplay1.Uo_identiteit1.Uo_heartbeat1.Uo_voting1
                 Dim spel As Long = waarde("SELECT id_spel FROM game_party WHERE id_game_party = @g", "@g", groep)
                 For i As Integer = 0 To 3
                     functies.leg_kaart_op_tafel(groep, spel, kaarten_van(groep, ids(i))(0))
                 Next
                 ' After D's card every step finds a card: from seat 4 the steps reach seats 1, 2
                 ' and 3, which all have one. volgende_speler stays 0, so nobody has the turn.
                 Assert.Equal(0L, aan_zet(groep))
                 wacht(Function() mat.kaart_op_tafel_player_D.Visible And stemmen.rb_slag_player_C.Text = "P3")
                 ' Two others already voted C, one voted B: no trick yet.
                 uitvoeren("UPDATE players SET vote_slag = IF(volgorde = 4, @b, @c) WHERE fk_game_party = @g AND volgorde > 1", "@b", ids(1), "@c", ids(2), "@g", groep)
                 stemmen.rb_slag_player_C.PerformClick()
                 Assert.True(stemmen.rb_start_player_A.Visible And stemmen.lb_uitkomen.Visible)
                 Assert.Equal(0L, waarde("SELECT slagen FROM players WHERE id_players = @p", "@p", ids(2)))
                 ' The fourth vote agrees: C gets the trick, the table is cleared and C leads.
                 uitvoeren("UPDATE players SET vote_slag = @c WHERE id_players = @p", "@c", ids(2), "@p", ids(3))
                 stemmen.rb_slag_player_C.PerformClick()
                 stemmen.rb_slag_player_C.PerformClick()
                 ' C's unanimous vote adds one trick to C's slagen, marks the four table cards as
                 ' played, clears both vote columns and makes C lead, which also gives C the turn.
                 wacht(Function() mat.lb_slagen_player_C.Text = "1 slag" And Not mat.kaart_op_tafel_player_A.Visible)
                 Assert.Equal(ids(2), aan_zet(groep))
                 ' Of 52 dealt cards, four left the hands with the trick: 52 - 4 = 48.
                 Assert.Equal(48L, waarde("SELECT COUNT(*) FROM game_party_deck WHERE fk_game_party = @g AND nog_in_hand = 1", "@g", groep))
                 ' The win itself resets the buttons; a later tick resets them too, once the total
                 ' of tricks has changed.
                 Assert.False(stemmen.rb_slag_player_C.Checked Or stemmen.lb_uitkomen.Visible)
                 ' All four name D to lead.
                 uitvoeren("UPDATE players SET vote_uitkomen = @d WHERE fk_game_party = @g", "@d", ids(3), "@g", groep)
                 ' The trick click brings the lead buttons back, as before. My vote for A alone is
                 ' not unanimous, since the others' vote_slag is 0, so no trick is given.
                 stemmen.rb_slag_player_A.PerformClick()
                 ' My vote makes all four D, so moet_uitkomen stores D as the player who leads.
                 stemmen.rb_start_player_D.PerformClick()
                 Assert.Equal(ids(3), waarde("SELECT fk_moet_uitkomen FROM game_party WHERE id_game_party = @g", "@g", groep))
             End Sub)
    End Sub

    <Fact>
    Public Sub spelerslijst_en_wie_moet_uitkomen()
        OpUI(Sub()
                 Dim ids() As Integer = Nothing, groep As Integer
                 ' Five players, so one of them stays at seat 5 outside the game.
                 Dim frm As FRM_Matteke = gedeelde_tafel(5, 1, ids, groep)
                 Dim rijen As List(Of uo_playerstatus) = Nothing
                 wacht(Function()
                           rijen = frm.Uo_gameplay1.Uo_identiteit1.Uo_heartbeat1.Controls.OfType(Of uo_playerstatus).ToList()
                           ' lees_tafel orders by volgorde = 0, then by seat, so the seated
                           ' players come in seat order and seat 5 last. The rows only reflect the
                           ' seats after a tick.
                           Return rijen.Count = 5 AndAlso rijen(4).lb_user_speler_volgorde.Text = "5"
                       End Function)
                 ' The id depends on the database, so it is replaced by "1" to compare against one
                 ' fixed array.
                 Assert.Equal({"P1", "1", "1", "0"}, {rijen(0).lb_user.Text, rijen(0).lb_speler_ID.Text.Replace(CStr(ids(0)), "1"), rijen(0).lb_user_speler_volgorde.Text, rijen(0).lb_slagen_gewonnen.Text})
                 Assert.True(rijen(0).rb_moet_uitkomen.Checked And rijen(0).cb_user_huidig_spel.Checked)
                 ' cb_user_huidig_spel is checked only for seats 1 to 4.
                 Assert.False(rijen(4).cb_user_huidig_spel.Checked)
                 ' A left mouse-down on row C's radio raises change_moet_uitkomen.
                 ' player_change_moet_uitkomen passes it to moet_uitkomen, which sets both the
                 ' lead and the turn.
                 GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(rijen(2).rb_moet_uitkomen, {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
                 wacht(Function() rijen(2).rb_moet_uitkomen.Checked And Not rijen(0).rb_moet_uitkomen.Checked)
                 Assert.Equal(ids(2), aan_zet(groep))
             End Sub)
    End Sub

    <Fact>
    Public Sub volgorde_afpakken_en_delen()
        Dim groep As Integer
        Dim ids() As Integer = maak_groep(5, groep)
        OpUI(Sub()
                 Dim frm As FRM_Matteke = open_tafel(groep, ids(0))
                 Dim openen As spel_openen = frm.Uo_gameplay1.Uo_identiteit1.Uo_heartbeat1.Spel_openen1
                 wacht(Function() openen.p_game_party = groep)
                 ' Delen before there is a deck stores no trump, and the heartbeat reads the empty deal.
                 openen.bt_delen.PerformClick()
                 ' With no deck yet, Delen stores 0 as the trump for deal 1.
                 Assert.Equal(0L, waarde("SELECT fk_afrik FROM game_party WHERE id_game_party = @g AND id_spel = 1", "@g", groep))
                 wacht(Function() frm.Uo_gameplay1.Uo_identiteit1.Uo_heartbeat1.Uo_mijn_hand1.l_id_spel = 1)
                 Assert.True(frm.Visible And frm.Uo_gameplay1.Uo_matteke1.Visible)
                 openen.bt_bepaal_volgorde.PerformClick()
                 ' Bepaal volgorde seats all five players: seats 1 to 5 sum to 15.
                 Assert.Equal(15L, waarde("SELECT SUM(volgorde) FROM players WHERE fk_game_party = @g", "@g", groep))
                 ' The deck is laid out with each of the 52 positions used once.
                 Assert.Equal(52L, waarde("SELECT COUNT(DISTINCT plaats) FROM game_party_deck WHERE fk_game_party = @g", "@g", groep))
                 Dim speler_a As Long = waarde("SELECT id_players FROM players WHERE fk_game_party = @g AND volgorde = 1", "@g", groep)
                 Assert.Equal(speler_a, aan_zet(groep))
                 ' Afpakken 5: the top five cards go to the bottom.
                 Dim bovenste As Long = waarde("SELECT fk_kaart FROM game_party_deck WHERE fk_game_party = @g AND plaats = 1", "@g", groep)
                 Dim vijfde As Long = waarde("SELECT fk_kaart FROM game_party_deck WHERE fk_game_party = @g AND plaats = 5", "@g", groep)
                 Dim zesde As Long = waarde("SELECT fk_kaart FROM game_party_deck WHERE fk_game_party = @g AND plaats = 6", "@g", groep)
                 openen.trackbar_afpakken.Value = 5
                 Assert.Equal("Afpakken 5", openen.bt_afpakken.Text)
                 openen.bt_afpakken.PerformClick()
                 ' Cutting 5 moves positions 1 to 5 to 48 to 52 (p + 47), so the top card goes to
                 ' 48. Positions 6 to 52 move to p - 5, so the sixth card goes to 1.
                 Assert.Equal(48L, waarde("SELECT plaats FROM game_party_deck WHERE fk_game_party = @g AND fk_kaart = @k", "@g", groep, "@k", bovenste))
                 Assert.Equal(1L, waarde("SELECT plaats FROM game_party_deck WHERE fk_game_party = @g AND fk_kaart = @k", "@g", groep, "@k", zesde))
                 ' Delen: 13 each to A-D, one at a time; the last card is D's and the trump, face down.
                 uitvoeren("UPDATE players SET slagen = 3, vote_slag = 1, kaarten_op_tafel = 2, pisser2_kaarten_gezien = 1 WHERE fk_game_party = @g", "@g", groep)
                 openen.bt_delen.PerformClick()
                 Assert.Equal(4L, waarde("SELECT COUNT(DISTINCT fk_player) FROM game_party_deck WHERE fk_game_party = @g AND nog_in_hand = 1", "@g", groep))
                 Assert.Equal(13L, waarde("SELECT MAX(n) FROM (SELECT COUNT(*) n FROM game_party_deck WHERE fk_game_party = @g GROUP BY fk_player) x", "@g", groep))
                 ' The sixth card is now on top, so it is the first card dealt to A.
                 Assert.Equal(zesde, waarde("SELECT d.fk_kaart FROM game_party_deck d JOIN players p ON p.id_players = d.fk_player WHERE d.fk_game_party = @g AND p.volgorde = 1 ORDER BY d.plaats LIMIT 1", "@g", groep))
                 ' The fifth card now lies at 5 + 47 = 52, the last card dealt, and it becomes the
                 ' trump.
                 Assert.Equal(vijfde, waarde("SELECT fk_afrik FROM game_party WHERE id_game_party = @g AND afrik_open = 0", "@g", groep))
                 ' Dealt one at a time to A, B, C, D, position 52 goes to the fourth seat, since
                 ' 52 Mod 4 = 0.
                 Assert.Equal(4L, waarde("SELECT volgorde FROM players p JOIN game_party_deck d ON d.fk_player = p.id_players WHERE d.fk_game_party = @g AND d.plaats = 52", "@g", groep))
                 Assert.Equal(0L, waarde("SELECT SUM(slagen + vote_slag + kaarten_op_tafel + pisser2_kaarten_gezien) FROM players WHERE fk_game_party = @g", "@g", groep))
                 Assert.Equal(speler_a, aan_zet(groep))
             End Sub)
    End Sub

    <Fact>
    Public Sub groepsinstellingen_volgen_de_database()
        OpUI(Sub()
                 Dim ids() As Integer = Nothing, groep As Integer
                 Dim frm As FRM_Matteke = gedeelde_tafel(4, 1, ids, groep)
                 Dim mat As uo_matteke = frm.Uo_gameplay1.Uo_matteke1
                 Dim hartslag As uo_heartbeat = frm.Uo_gameplay1.Uo_identiteit1.Uo_heartbeat1
                 Dim hand As uo_mijn_hand = hartslag.Uo_mijn_hand1
                 ' With sorting on, lees_tafel orders my cards by fk_kaart, so my first card
                 ' becomes the one with the lowest id.
                 Dim eerste As Integer = kaarten_van(groep, ids(0)).Min()
                 uitvoeren("UPDATE game_party SET vuil_matteke = 1, icon_centen = 1, laatste_kaart_op_tafel_omdraaien = 1, tafel_plakt = 1, sorteer_hand_automatisch = 1 WHERE id_game_party = @g", "@g", groep)
                 wacht(Function() mat.is_vuil_matteke And hand.pb_icon_centen.Visible And hand.b_tafel_plakt And hartslag.b_auto_afrik_open And hartslag.b_auto_sort_hand, 15)
                 ' The trump shows face up and my hand is sorted.
                 wacht(Function() "YES".Equals(mat.Afrik_player_D.Tag) And CInt(hand.pb_kaart1.Tag.Nummer) = eerste)
                 ' The table sticks: a card on the table cannot be taken back.
                 dubbelklik(hand.pb_kaart1)
                 ' The first double-click plays the card, since A has the turn; the tick then
                 ' shows it as on the table.
                 wacht(Function() CInt(hand.pb_kaart1.Tag.val1) = 0)
                 dubbelklik(hand.pb_kaart1)
                 ' The second double-click leaves op_tafel at 1 while tafel_plakt is set.
                 Assert.Equal(1L, waarde("SELECT op_tafel FROM game_party_deck WHERE fk_game_party = @g AND fk_kaart = @k", "@g", groep, "@k", eerste))
                 uitvoeren("UPDATE game_party SET vuil_matteke = 0, icon_centen = 0, tafel_plakt = 0 WHERE id_game_party = @g", "@g", groep)
                 wacht(Function() Not mat.is_vuil_matteke And Not hand.pb_icon_centen.Visible And Not hand.b_tafel_plakt, 15)
             End Sub)
    End Sub
End Class
