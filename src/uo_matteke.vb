''' <summary>
''' A user control that draws a four-seat card table and reports double-clicks on it to the host
''' form. set_players fills seats A to D from a players array by position. It stores each player_id
''' in that seat label's Tag and works out, per seat, a flag that decides whether that seat's hand
''' is shown face-up. set_table later matches played cards to seats by comparing player_id with
''' those Tags, so set_players has to run first for any card to land. set_wie_ben_ik stores the
''' viewer name that set_players reads, and set_all_cards redraws the four hand controls from the
''' flags of the last set_players call.
''' </summary>
Public Class uo_matteke
    Public is_afrik_nodig As Boolean = False
    ''' <summary>
    ''' Written only by set_vuil_matteke, which also swaps the background image so the flag and the
    ''' picture stay in step.
    ''' </summary>
    Public is_vuil_matteke As Boolean = False
    Public is_pisser_aanwezig As Boolean = False
    ''' <summary>
    ''' Per-seat flag for seats A to D. Zero hides that seat's hand control, and any other value is
    ''' passed unchanged to set_my_hand as its third argument. It is written by set_players and read
    ''' by both set_players and set_all_cards.
    ''' </summary>
    Public playerA_alle_kaarten_bloot_op_tafel As Integer = 0
    Public playerB_alle_kaarten_bloot_op_tafel As Integer = 0
    Public playerC_alle_kaarten_bloot_op_tafel As Integer = 0
    Public playerD_alle_kaarten_bloot_op_tafel As Integer = 0

    ''' <summary>
    ''' laten_zien is True when the Afrik picture currently shows the card back (Tag "NO") and False
    ''' when it shows the face (Tag "YES"); see Afrik_player_D_DoubleClick.
    ''' </summary>
    Public Event rik_geklikt(ByVal laten_zien As Boolean)
    Public Event playerA_geklikt()
    Public Event playerB_geklikt()
    Public Event playerC_geklikt()
    Public Event playerD_geklikt()

    ''' <summary>
    ''' Starts as an empty array and is never assigned in this class. set_players passes it to the
    ''' hand controls, so the host must fill it before calling set_players. set_all_cards does not
    ''' update it.
    ''' </summary>
    Public p_STRUC_ALL_HANDS() As functies.STRUC_MY_HAND = {}
    ''' <summary>
    ''' The default "Onbekend" matches none of set_players' viewer cases, so the flag logic there
    ''' treats the control as having no known viewer until set_wie_ben_ik is called with a listed
    ''' name.
    ''' </summary>
    Public p_wie_ben_ik As String = "Onbekend"

    ''' <summary>
    ''' Only six names do anything. "Pisser 1" and "Pisser 2" show the name label in lime or fuchsia
    ''' and leave all four seats dark green. "A" to "D" hide the name label and paint only that seat
    ''' yellow. Any other name changes neither the colours nor p_wie_ben_ik.
    ''' </summary>
    Public Sub set_wie_ben_ik(ByVal naam As String)
        Select Case naam
            Case "Pisser 1"
                lb_wie_ben_ik.ForeColor = Color.Lime
                lb_wie_ben_ik.Text = naam
                lb_wie_ben_ik.Visible = True
                lb_player_A.BackColor = Color.DarkGreen
                lb_player_B.BackColor = Color.DarkGreen
                lb_player_C.BackColor = Color.DarkGreen
                lb_player_D.BackColor = Color.DarkGreen
                p_wie_ben_ik = naam

            Case "Pisser 2"
                lb_wie_ben_ik.ForeColor = Color.Fuchsia
                lb_wie_ben_ik.Text = naam
                lb_wie_ben_ik.Visible = True
                lb_player_A.BackColor = Color.DarkGreen
                lb_player_B.BackColor = Color.DarkGreen
                lb_player_C.BackColor = Color.DarkGreen
                lb_player_D.BackColor = Color.DarkGreen
                p_wie_ben_ik = naam

            Case "A"
                lb_wie_ben_ik.Visible = False
                lb_player_A.BackColor = Color.Yellow
                lb_player_B.BackColor = Color.DarkGreen
                lb_player_C.BackColor = Color.DarkGreen
                lb_player_D.BackColor = Color.DarkGreen
                p_wie_ben_ik = naam

            Case "B"
                lb_wie_ben_ik.Visible = False
                lb_player_A.BackColor = Color.DarkGreen
                lb_player_B.BackColor = Color.Yellow
                lb_player_C.BackColor = Color.DarkGreen
                lb_player_D.BackColor = Color.DarkGreen
                p_wie_ben_ik = naam
            Case "C"
                lb_wie_ben_ik.Visible = False
                lb_player_A.BackColor = Color.DarkGreen
                lb_player_B.BackColor = Color.DarkGreen
                lb_player_C.BackColor = Color.Yellow
                lb_player_D.BackColor = Color.DarkGreen
                p_wie_ben_ik = naam
            Case "D"
                lb_wie_ben_ik.Visible = False
                lb_player_A.BackColor = Color.DarkGreen
                lb_player_B.BackColor = Color.DarkGreen
                lb_player_C.BackColor = Color.DarkGreen
                lb_player_D.BackColor = Color.Yellow
                p_wie_ben_ik = naam
        End Select
    End Sub

    ''' <summary>
    ''' Stores the flag and picks the table image: the plain image when is_nodig is False, the other
    ''' image when True.
    ''' </summary>
    Public Function set_vuil_matteke(ByVal is_nodig As Boolean)
        is_vuil_matteke = is_nodig
        If Not is_vuil_matteke Then
            pb_matteke.Image = My.Resources.proper_Kaartmatteke_V5_klein_logo
        Else
            pb_matteke.Image = My.Resources.vuil_Kaartmatteke_V5
        End If
    End Function

    ''' <summary>
    ''' Redraws the cards lying on the table. Each entry is matched to a seat by comparing its
    ''' player_id with the seat label's Tag, which set_players fills. An entry with kaart_id 0
    ''' clears that seat's card, and any other id loads the resource named kaart_naam. The matched
    ''' seat's label text is also replaced by player_naam. Entries whose player_id matches no Tag
    ''' are ignored. The Afrik picture is shown only before any card has been played.
    ''' </summary>
    Public Sub set_table(ByVal STRUC_CURRENT_TABLE() As functies.STRUC_MY_TABLE, ByVal afrik As String, ByVal afrik_open As Boolean, ByVal aantal_ongespeelde_kaarten As Integer)

        ' All four cards are hidden first, so a seat with no entry in the array shows nothing left
        ' over from the previous call.
        kaart_op_tafel_player_A.Visible = False
        kaart_op_tafel_player_B.Visible = False
        kaart_op_tafel_player_C.Visible = False
        kaart_op_tafel_player_D.Visible = False

        ' For an empty array GetUpperBound(0) is -1, so the loop body never runs and all four
        ' seats stay hidden.
        For i As Integer = 0 To STRUC_CURRENT_TABLE.GetUpperBound(0)
            With STRUC_CURRENT_TABLE(i)
                If .player_id = lb_player_A.Tag Then
                    ' A cleared seat gets the back image and Tag 0, so its Tag never holds a stale
                    ' card id.
                    If .kaart_id = 0 Then
                        kaart_op_tafel_player_A.Visible = False
                        kaart_op_tafel_player_A.Image = My.Resources.Achterkant
                        kaart_op_tafel_player_A.Tag = 0
                    Else
                        ' ResourceManager.GetObject returns Nothing for an unknown name, so a bad
                        ' kaart_naam leaves a visible picture with no image.
                        kaart_op_tafel_player_A.Image = My.Resources.ResourceManager.GetObject(.kaart_naam)
                        ' The Tag keeps the numeric card id next to the picture.
                        kaart_op_tafel_player_A.Tag = .kaart_id
                        kaart_op_tafel_player_A.Visible = True
                    End If
                    lb_player_A.Text = .player_naam

                ElseIf .player_id = lb_player_B.Tag Then
                    If .kaart_id = 0 Then
                        kaart_op_tafel_player_B.Visible = False
                        kaart_op_tafel_player_B.Image = My.Resources.Achterkant
                        kaart_op_tafel_player_B.Tag = 0
                    Else
                        kaart_op_tafel_player_B.Image = My.Resources.ResourceManager.GetObject(.kaart_naam)
                        kaart_op_tafel_player_B.Tag = .kaart_id
                        kaart_op_tafel_player_B.Visible = True
                    End If
                    lb_player_B.Text = .player_naam

                ElseIf .player_id = lb_player_C.Tag Then
                    If .kaart_id = 0 Then
                        kaart_op_tafel_player_C.Visible = False
                        kaart_op_tafel_player_C.Image = My.Resources.Achterkant
                        kaart_op_tafel_player_C.Tag = 0
                    Else
                        kaart_op_tafel_player_C.Image = My.Resources.ResourceManager.GetObject(.kaart_naam)
                        kaart_op_tafel_player_C.Tag = .kaart_id
                        kaart_op_tafel_player_C.Visible = True
                    End If
                    lb_player_C.Text = .player_naam

                ElseIf .player_id = lb_player_D.Tag Then
                    If .kaart_id = 0 Then
                        kaart_op_tafel_player_D.Visible = False
                        kaart_op_tafel_player_D.Image = My.Resources.Achterkant
                        kaart_op_tafel_player_D.Tag = 0
                    Else
                        kaart_op_tafel_player_D.Image = My.Resources.ResourceManager.GetObject(.kaart_naam)
                        kaart_op_tafel_player_D.Tag = .kaart_id
                        kaart_op_tafel_player_D.Visible = True
                    End If
                    lb_player_D.Text = .player_naam

                End If
            End With
        Next

        ' The Afrik picture appears only when exactly 52 cards are unplayed and no seat shows a
        ' card. Example: with 52 unplayed but a card shown for seat B, it is hidden. With 51
        ' unplayed it is hidden even if the table is empty. Because And rather than AndAlso is
        ' used, every condition is evaluated.
        If aantal_ongespeelde_kaarten = 52 And kaart_op_tafel_player_A.Visible = False And kaart_op_tafel_player_B.Visible = False And kaart_op_tafel_player_C.Visible = False And kaart_op_tafel_player_D.Visible = False Then
            ' The Tag records which face is showing, "YES" for the image named by afrik and "NO"
            ' for the back. The double-click handler reads only this Tag, not the image.
            If afrik_open Then
                Afrik_player_D.Image = My.Resources.ResourceManager.GetObject(afrik)
                Afrik_player_D.Tag = "YES"
            Else
                Afrik_player_D.Image = My.Resources.Achterkant
                Afrik_player_D.Tag = "NO"
            End If
            Afrik_player_D.Visible = True
        Else
            Afrik_player_D.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Array index 0 to 3 maps to seats A to D, and entries after index 3 are ignored. With fewer
    ''' than four entries, the remaining seats keep their text, Tag and flag from earlier calls. The
    ''' seat Tags set here are the keys set_table and the hand controls use.
    ''' </summary>
    Public Sub set_players(ByVal STRUC_CURRENT_PLAYERS() As functies.STRUC_CURRENT_PLAYERS)

        ' Layout is suspended while up to four seats change many label texts and visibilities,
        ' then resumed once at the end.
        Me.SuspendLayout()

        For i As Integer = 0 To STRUC_CURRENT_PLAYERS.GetUpperBound(0)
            Select Case i
                Case 0
                    lb_player_A.Text = STRUC_CURRENT_PLAYERS(i).player_naam
                    lb_player_A.Tag = STRUC_CURRENT_PLAYERS(i).player_id
                    ' Singular only for exactly 1: 1 gives "1 slag", while 0 gives "0 slagen" and
                    ' 5 gives "5 slagen".
                    Select Case STRUC_CURRENT_PLAYERS(i).player_slagen_gewonnen
                        Case 1
                            lb_slagen_player_A.Text = STRUC_CURRENT_PLAYERS(i).player_slagen_gewonnen & " slag"
                        Case Else
                            lb_slagen_player_A.Text = STRUC_CURRENT_PLAYERS(i).player_slagen_gewonnen & " slagen"
                    End Select
                    ' Each marker picture is shown when the matching count is above zero, whatever
                    ' the viewer is.
                    If STRUC_CURRENT_PLAYERS(i).pisser1_kaarten_gezien > 0 Then
                        pb_pisser1_gezien_A.Visible = True
                    Else
                        pb_pisser1_gezien_A.Visible = False
                    End If
                    If STRUC_CURRENT_PLAYERS(i).pisser2_kaarten_gezien > 0 Then
                        pb_pisser2_gezien_A.Visible = True
                    Else
                        pb_pisser2_gezien_A.Visible = False
                    End If

                    ' For viewer "A" to "D" the flag is copied from alle_kaarten_bloot_op_tafel.
                    ' For "Pisser 1" or "Pisser 2" it becomes 1 when that viewer's own count is
                    ' above zero, else 0. Example: viewer "Pisser 2" and pisser2_kaarten_gezien 3
                    ' gives 1, so the hand is shown. Any other viewer name leaves seat A's flag at
                    ' its previous value.
                    Select Case p_wie_ben_ik
                        Case "A", "B", "C", "D"
                            playerA_alle_kaarten_bloot_op_tafel = STRUC_CURRENT_PLAYERS(i).alle_kaarten_bloot_op_tafel
                        Case "Pisser 1"
                            If STRUC_CURRENT_PLAYERS(i).pisser1_kaarten_gezien > 0 Then
                                playerA_alle_kaarten_bloot_op_tafel = 1
                            Else
                                playerA_alle_kaarten_bloot_op_tafel = 0
                            End If
                        Case "Pisser 2"
                            If STRUC_CURRENT_PLAYERS(i).pisser2_kaarten_gezien > 0 Then
                                playerA_alle_kaarten_bloot_op_tafel = 1
                            Else
                                playerA_alle_kaarten_bloot_op_tafel = 0
                            End If
                    End Select


                Case 1
                    lb_player_B.Text = STRUC_CURRENT_PLAYERS(i).player_naam
                    lb_player_B.Tag = STRUC_CURRENT_PLAYERS(i).player_id
                    Select Case STRUC_CURRENT_PLAYERS(i).player_slagen_gewonnen
                        Case 1
                            lb_slagen_player_B.Text = STRUC_CURRENT_PLAYERS(i).player_slagen_gewonnen & " slag"
                        Case Else
                            lb_slagen_player_B.Text = STRUC_CURRENT_PLAYERS(i).player_slagen_gewonnen & " slagen"
                    End Select
                    ' The raw value is assigned before the viewer Select, so the "Pisser" cases
                    ' below overwrite it. For a viewer name outside that Select, this value
                    ' stands.
                    playerB_alle_kaarten_bloot_op_tafel = STRUC_CURRENT_PLAYERS(i).alle_kaarten_bloot_op_tafel

                    If STRUC_CURRENT_PLAYERS(i).pisser1_kaarten_gezien > 0 Then
                        pb_pisser1_gezien_B.Visible = True
                    Else
                        pb_pisser1_gezien_B.Visible = False
                    End If
                    If STRUC_CURRENT_PLAYERS(i).pisser2_kaarten_gezien > 0 Then
                        pb_pisser2_gezien_B.Visible = True
                    Else
                        pb_pisser2_gezien_B.Visible = False
                    End If

                    ' Same viewer rule as seat A: raw value for "A" to "D", and 1 or 0 from the
                    ' viewer's own count for "Pisser 1" or "Pisser 2".
                    Select Case p_wie_ben_ik
                        Case "A", "B", "C", "D"
                            playerB_alle_kaarten_bloot_op_tafel = STRUC_CURRENT_PLAYERS(i).alle_kaarten_bloot_op_tafel
                        Case "Pisser 1"
                            If STRUC_CURRENT_PLAYERS(i).pisser1_kaarten_gezien > 0 Then
                                playerB_alle_kaarten_bloot_op_tafel = 1
                            Else
                                playerB_alle_kaarten_bloot_op_tafel = 0
                            End If
                        Case "Pisser 2"
                            If STRUC_CURRENT_PLAYERS(i).pisser2_kaarten_gezien > 0 Then
                                playerB_alle_kaarten_bloot_op_tafel = 1
                            Else
                                playerB_alle_kaarten_bloot_op_tafel = 0
                            End If
                    End Select

                Case 2
                    lb_player_C.Text = STRUC_CURRENT_PLAYERS(i).player_naam
                    lb_player_C.Tag = STRUC_CURRENT_PLAYERS(i).player_id
                    Select Case STRUC_CURRENT_PLAYERS(i).player_slagen_gewonnen
                        Case 1
                            lb_slagen_player_C.Text = STRUC_CURRENT_PLAYERS(i).player_slagen_gewonnen & " slag"
                        Case Else
                            lb_slagen_player_C.Text = STRUC_CURRENT_PLAYERS(i).player_slagen_gewonnen & " slagen"
                    End Select
                    ' As for seat B, the raw value set here is overwritten by the viewer Select
                    ' only for the two "Pisser" names.
                    playerC_alle_kaarten_bloot_op_tafel = STRUC_CURRENT_PLAYERS(i).alle_kaarten_bloot_op_tafel
                    If STRUC_CURRENT_PLAYERS(i).pisser1_kaarten_gezien > 0 Then
                        pb_pisser1_gezien_C.Visible = True
                    Else
                        pb_pisser1_gezien_C.Visible = False
                    End If
                    If STRUC_CURRENT_PLAYERS(i).pisser2_kaarten_gezien > 0 Then
                        pb_pisser2_gezien_C.Visible = True
                    Else
                        pb_pisser2_gezien_C.Visible = False
                    End If

                    Select Case p_wie_ben_ik
                        Case "A", "B", "C", "D"
                            playerC_alle_kaarten_bloot_op_tafel = STRUC_CURRENT_PLAYERS(i).alle_kaarten_bloot_op_tafel
                        Case "Pisser 1"
                            If STRUC_CURRENT_PLAYERS(i).pisser1_kaarten_gezien > 0 Then
                                playerC_alle_kaarten_bloot_op_tafel = 1
                            Else
                                playerC_alle_kaarten_bloot_op_tafel = 0
                            End If
                        Case "Pisser 2"
                            If STRUC_CURRENT_PLAYERS(i).pisser2_kaarten_gezien > 0 Then
                                playerC_alle_kaarten_bloot_op_tafel = 1
                            Else
                                playerC_alle_kaarten_bloot_op_tafel = 0
                            End If
                    End Select

                Case 3
                    lb_player_D.Text = STRUC_CURRENT_PLAYERS(i).player_naam
                    lb_player_D.Tag = STRUC_CURRENT_PLAYERS(i).player_id
                    Select Case STRUC_CURRENT_PLAYERS(i).player_slagen_gewonnen
                        Case 1
                            lb_slagen_player_D.Text = STRUC_CURRENT_PLAYERS(i).player_slagen_gewonnen & " slag"
                        Case Else
                            lb_slagen_player_D.Text = STRUC_CURRENT_PLAYERS(i).player_slagen_gewonnen & " slagen"
                    End Select
                    ' Seat D follows the same order: raw value first, then the viewer rule below.
                    playerD_alle_kaarten_bloot_op_tafel = STRUC_CURRENT_PLAYERS(i).alle_kaarten_bloot_op_tafel
                    If STRUC_CURRENT_PLAYERS(i).pisser1_kaarten_gezien > 0 Then
                        pb_pisser1_gezien_D.Visible = True
                    Else
                        pb_pisser1_gezien_D.Visible = False
                    End If
                    If STRUC_CURRENT_PLAYERS(i).pisser2_kaarten_gezien > 0 Then
                        pb_pisser2_gezien_D.Visible = True
                    Else
                        pb_pisser2_gezien_D.Visible = False
                    End If

                    Select Case p_wie_ben_ik
                        Case "A", "B", "C", "D"
                            playerD_alle_kaarten_bloot_op_tafel = STRUC_CURRENT_PLAYERS(i).alle_kaarten_bloot_op_tafel
                        Case "Pisser 1"
                            If STRUC_CURRENT_PLAYERS(i).pisser1_kaarten_gezien > 0 Then
                                playerD_alle_kaarten_bloot_op_tafel = 1
                            Else
                                playerD_alle_kaarten_bloot_op_tafel = 0
                            End If
                        Case "Pisser 2"
                            If STRUC_CURRENT_PLAYERS(i).pisser2_kaarten_gezien > 0 Then
                                playerD_alle_kaarten_bloot_op_tafel = 1
                            Else
                                playerD_alle_kaarten_bloot_op_tafel = 0
                            End If
                    End Select


            End Select
        Next

        ' Runs after all seats are filled, so the Tag passed here is this call's player_id. Each
        ' seat with a nonzero flag gets its hand from p_STRUC_ALL_HANDS and is shown, and each
        ' zero flag hides that seat's hand control.
        If playerA_alle_kaarten_bloot_op_tafel = 0 Then
            Uo_hand_op_tafel11.Visible = False
        Else
            Uo_hand_op_tafel11.set_my_hand(p_STRUC_ALL_HANDS, lb_player_A.Tag, playerA_alle_kaarten_bloot_op_tafel)
            Uo_hand_op_tafel11.Visible = True
        End If
        If playerB_alle_kaarten_bloot_op_tafel = 0 Then
            Uo_hand_op_tafel12.Visible = False
        Else
            Uo_hand_op_tafel12.set_my_hand(p_STRUC_ALL_HANDS, lb_player_B.Tag, playerB_alle_kaarten_bloot_op_tafel)
            Uo_hand_op_tafel12.Visible = True
        End If
        If playerC_alle_kaarten_bloot_op_tafel = 0 Then
            Uo_hand_op_tafel13.Visible = False
        Else
            Uo_hand_op_tafel13.set_my_hand(p_STRUC_ALL_HANDS, lb_player_C.Tag, playerC_alle_kaarten_bloot_op_tafel)
            Uo_hand_op_tafel13.Visible = True
        End If
        If playerD_alle_kaarten_bloot_op_tafel = 0 Then
            Uo_hand_op_tafel14.Visible = False
        Else
            Uo_hand_op_tafel14.set_my_hand(p_STRUC_ALL_HANDS, lb_player_D.Tag, playerD_alle_kaarten_bloot_op_tafel)
            Uo_hand_op_tafel14.Visible = True
        End If

        ' Pairs the SuspendLayout at the top so the control lays itself out once with all changes
        ' applied.
        Me.ResumeLayout()


    End Sub

    ''' <summary>
    ''' Redraws the four hand controls from the given array without recomputing the flags. Which
    ''' seats show a hand therefore depends on the last set_players call, and before any call all
    ''' flags are 0, so every hand is hidden. The array is not stored into p_STRUC_ALL_HANDS, so a
    ''' later set_players call draws from that field again.
    ''' </summary>
    Public Sub set_all_cards(ByVal STRUC_ALL_HANDS() As functies.STRUC_MY_HAND)
        If playerA_alle_kaarten_bloot_op_tafel = 0 Then
            Uo_hand_op_tafel11.Visible = False
        Else
            Uo_hand_op_tafel11.set_my_hand(STRUC_ALL_HANDS, lb_player_A.Tag, playerA_alle_kaarten_bloot_op_tafel)
            Uo_hand_op_tafel11.Visible = True
        End If
        If playerB_alle_kaarten_bloot_op_tafel = 0 Then
            Uo_hand_op_tafel12.Visible = False
        Else
            Uo_hand_op_tafel12.set_my_hand(STRUC_ALL_HANDS, lb_player_B.Tag, playerB_alle_kaarten_bloot_op_tafel)
            Uo_hand_op_tafel12.Visible = True
        End If
        If playerC_alle_kaarten_bloot_op_tafel = 0 Then
            Uo_hand_op_tafel13.Visible = False
        Else
            Uo_hand_op_tafel13.set_my_hand(STRUC_ALL_HANDS, lb_player_C.Tag, playerC_alle_kaarten_bloot_op_tafel)
            Uo_hand_op_tafel13.Visible = True
        End If
        If playerD_alle_kaarten_bloot_op_tafel = 0 Then
            Uo_hand_op_tafel14.Visible = False
        Else
            Uo_hand_op_tafel14.set_my_hand(STRUC_ALL_HANDS, lb_player_D.Tag, playerD_alle_kaarten_bloot_op_tafel)
            Uo_hand_op_tafel14.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The event has no arguments, so the host tells seats apart by which of the four events fires.
    ''' The player behind the seat can be found from the label Tag that set_players set.
    ''' </summary>
    Private Sub lb_player_A_DoubleClick(sender As Object, e As EventArgs) Handles lb_player_A.DoubleClick
        RaiseEvent playerA_geklikt()
    End Sub

    Private Sub lb_player_B_DoubleClick(sender As Object, e As EventArgs) Handles lb_player_B.DoubleClick
        RaiseEvent playerB_geklikt()
    End Sub

    Private Sub lb_player_C_DoubleClick(sender As Object, e As EventArgs) Handles lb_player_C.DoubleClick
        RaiseEvent playerC_geklikt()
    End Sub

    Private Sub lb_player_D_DoubleClick(sender As Object, e As EventArgs) Handles lb_player_D.DoubleClick
        RaiseEvent playerD_geklikt()
    End Sub

    Private Sub Afrik_player_D_DoubleClick(sender As Object, e As EventArgs) Handles Afrik_player_D.DoubleClick
        ' Tag is read late-bound from sender. "YES" (face showing) raises False, and any other
        ' value, including "NO", raises True, so the event asks for the opposite of what is
        ' currently shown.
        If sender.tag = "YES" Then
            RaiseEvent rik_geklikt(False)
        Else
            RaiseEvent rik_geklikt(True)
        End If

    End Sub

End Class
