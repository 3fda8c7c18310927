''' <summary>
''' A user control that shows one player's hand in thirteen picture boxes and turns double-clicks
''' and button presses into calls to game routines outside the class. The owner fills the identity
''' fields and calls set_my_hand, which stores a list_storeid in each box's Tag. The double-click
''' handlers later read that Tag to decide whether a card may be played or asked back from the
''' table. ben_ik_aan_zet sets the turn flag and background colour, and each double-click that plays
''' a card clears the flag again, which locks the hand until the owner grants the next turn. The
''' toggle button keeps its state in its own caption, and afrik_omdraaien hands the thirteenth box's
''' image to subscribers.
''' </summary>
Public Class uo_mijn_hand
    Public l_real_userid As Long = 0
    ''' <summary>
    ''' Player id passed to gooi_kaarten_op_tafel by the toggle button. It is set through
    ''' set_player_id, or directly because the field is public.
    ''' </summary>
    Public p_id_player As Integer = 0
    ''' <summary>
    ''' Passed unchanged, together with l_id_spel, to leg_kaart_op_tafel and haal_kaart_van_tafel.
    ''' Both stay 0 until the owner assigns them, so they must be filled before a card is
    ''' double-clicked.
    ''' </summary>
    Public l_game_party As Long = 0
    Public l_id_spel As Long = 0
    ''' <summary>
    ''' Written through set_afrik_status; the class itself only stores the value for the owner to
    ''' read.
    ''' </summary>
    Public afrik_is_momenteel_zichtbaar As Boolean = False
    Public afrik_ligt_op_tafel As Boolean = False
    ''' <summary>
    ''' Carries the image that bt_afrik_omdraaien_Click takes from pb_kaart13.
    ''' </summary>
    Event afrik_omdraaien(ByVal current_image As Image)
    ''' <summary>
    ''' Decides in every double-click handler between playing a card and asking for one back.
    ''' ben_ik_aan_zet sets it, and a play clears it.
    ''' </summary>
    Public l_ben_ik_aan_zet As Boolean = False
    ''' <summary>
    ''' When True, a double-click made while not on turn cannot call haal_kaart_van_tafel. Only code
    ''' outside the class sets it.
    ''' </summary>
    Public b_tafel_plakt As Boolean = False

    ''' <summary>
    ''' Declared as a Function but returns nothing useful; callers use it only for the assignment.
    ''' </summary>
    Public Function set_afrik_status(zichtbaar As Boolean)
        afrik_is_momenteel_zichtbaar = zichtbaar
    End Function
    ''' <summary>
    ''' Like set_afrik_status, this only stores the flag for later reading by the owner.
    ''' </summary>
    Public Function set_afrik_ligt_op_tafel(ligt_op_tafel As Boolean)
        afrik_ligt_op_tafel = ligt_op_tafel
    End Function
    Public Sub set_player_id(l_player_id As Integer)
        p_id_player = l_player_id
    End Sub
    ''' <summary>
    ''' Sends whatever image set_my_hand last put in the thirteenth box: either the card face or the
    ''' back image when that card is marked as played. Sends Nothing if the resource lookup found no
    ''' image.
    ''' </summary>
    Private Sub bt_afrik_omdraaien_Click(sender As Object, e As EventArgs)
        RaiseEvent afrik_omdraaien(pb_kaart13.Image)
    End Sub
    ''' <summary>
    ''' Keeps the turn flag and the control's colour in step, so the colour always shows which
    ''' branch a double-click will take.
    ''' </summary>
    Public Sub ben_ik_aan_zet(ben_ik_aan_zet As Boolean)
        If ben_ik_aan_zet Then
            l_ben_ik_aan_zet = True
            ' The colour is copied from a label, so the turn colours are chosen in the designer
            ' rather than in code.
            Me.BackColor = lb_color_aan_zet.BackColor
        Else
            l_ben_ik_aan_zet = False
            Me.BackColor = lb_color_niet_aan_zet.BackColor
        End If

    End Sub
    ''' <summary>
    ''' Redraws all thirteen boxes from the array: entry i-1 feeds box i. Entries past the
    ''' thirteenth are ignored. The array must not be Nothing, because GetUpperBound would then
    ''' throw. It is never reassigned, so ByRef has no effect on the caller.
    ''' </summary>
    Public Function set_my_hand(ByRef STRUC_MY_CURRENT_HAND() As STRUC_MY_HAND)
        ' Number of entries in the array. For a 10-card array, GetUpperBound(0) is 9, so total is
        ' 10 and boxes 11 to 13 take the empty branch. An empty array gives -1 + 1 = 0, which
        ' hides every box.
        Dim total = STRUC_MY_CURRENT_HAND.GetUpperBound(0) + 1
        ' Select Case maps the loop counter to a box, because each box is a separate named
        ' control. Every case runs the same steps on its own box.
        For i = 1 To 13
            Select Case i
                Case 1
                    With pb_kaart1
                        ' A new tag is built on every refresh so no card number from an earlier
                        ' hand stays on a box. All four constructor values start at zero, and only
                        ' Nummer and val1 are written below.
                        Dim mystoreid As New list_storeid(0, 0, 0, 0)
                        ' True when the hand has fewer than i cards, for example i = 11 with total
                        ' = 10.
                        If total < i Then
                            .Image = My.Resources.Achterkant
                            ' Nummer stays 0 here, and a 0 number makes both branches of the
                            ' double-click handlers do nothing.
                            mystoreid.val1 = 0

                            .Tag = mystoreid
                            ' The box is hidden as well as blanked, so an empty slot can neither
                            ' be seen nor double-clicked.
                            .Visible = False
                        Else
                            ' The card id is kept in the tag because the double-click handlers
                            ' send this number, not the image, to the game routines.
                            mystoreid.Nummer = STRUC_MY_CURRENT_HAND(i - 1).kaart_id
                            ' A card already played still holds its slot and its id but shows the
                            ' back image. val1 = 0 marks it as played, and that is the only state
                            ' in which a double-click made off turn asks for it back.
                            If STRUC_MY_CURRENT_HAND(i - 1).kaart_gespeeld_op_tafel Then
                                mystoreid.val1 = 0
                                .Image = My.Resources.Achterkant
                            Else
                                ' val1 = 1 marks a card still in hand. The off-turn branch of the
                                ' handlers skips it.
                                mystoreid.val1 = 1
                                ' kaart_naam must match a resource name exactly.
                                ' ResourceManager.GetObject returns Nothing for an unknown name,
                                ' and the box then shows no picture while still carrying the card
                                ' id.
                                .Image = My.Resources.ResourceManager.GetObject(STRUC_MY_CURRENT_HAND(i - 1).kaart_naam)
                            End If
                            .Tag = mystoreid
                            ' Made visible again because an earlier, shorter hand may have hidden
                            ' this box.
                            .Visible = True
                        End If
                    End With
                ' Same steps as case 1, applied to the second box with entry 1.
                Case 2
                    With pb_kaart2
                        Dim mystoreid As New list_storeid(0, 0, 0, 0)
                        If total < i Then
                            .Image = My.Resources.Achterkant
                            mystoreid.val1 = 0

                            .Tag = mystoreid
                            .Visible = False
                        Else
                            mystoreid.Nummer = STRUC_MY_CURRENT_HAND(i - 1).kaart_id
                            If STRUC_MY_CURRENT_HAND(i - 1).kaart_gespeeld_op_tafel Then
                                mystoreid.val1 = 0
                                .Image = My.Resources.Achterkant
                            Else
                                mystoreid.val1 = 1
                                .Image = My.Resources.ResourceManager.GetObject(STRUC_MY_CURRENT_HAND(i - 1).kaart_naam)
                            End If
                            .Tag = mystoreid
                            .Visible = True
                        End If
                    End With
                Case 3
                    With pb_kaart3
                        Dim mystoreid As New list_storeid(0, 0, 0, 0)
                        If total < i Then
                            .Image = My.Resources.Achterkant
                            mystoreid.val1 = 0

                            .Tag = mystoreid
                            .Visible = False
                        Else
                            mystoreid.Nummer = STRUC_MY_CURRENT_HAND(i - 1).kaart_id
                            If STRUC_MY_CURRENT_HAND(i - 1).kaart_gespeeld_op_tafel Then
                                mystoreid.val1 = 0
                                .Image = My.Resources.Achterkant
                            Else
                                mystoreid.val1 = 1
                                .Image = My.Resources.ResourceManager.GetObject(STRUC_MY_CURRENT_HAND(i - 1).kaart_naam)
                            End If
                            .Tag = mystoreid
                            .Visible = True
                        End If
                    End With
                Case 4
                    With pb_kaart4
                        Dim mystoreid As New list_storeid(0, 0, 0, 0)
                        If total < i Then
                            .Image = My.Resources.Achterkant
                            mystoreid.val1 = 0

                            .Tag = mystoreid
                            .Visible = False
                        Else
                            mystoreid.Nummer = STRUC_MY_CURRENT_HAND(i - 1).kaart_id
                            If STRUC_MY_CURRENT_HAND(i - 1).kaart_gespeeld_op_tafel Then
                                mystoreid.val1 = 0
                                .Image = My.Resources.Achterkant
                            Else
                                mystoreid.val1 = 1
                                .Image = My.Resources.ResourceManager.GetObject(STRUC_MY_CURRENT_HAND(i - 1).kaart_naam)
                            End If
                            .Tag = mystoreid
                            .Visible = True
                        End If
                    End With
                Case 5
                    With pb_kaart5
                        Dim mystoreid As New list_storeid(0, 0, 0, 0)
                        If total < i Then
                            .Image = My.Resources.Achterkant
                            mystoreid.val1 = 0

                            .Tag = mystoreid
                            .Visible = False
                        Else
                            mystoreid.Nummer = STRUC_MY_CURRENT_HAND(i - 1).kaart_id
                            If STRUC_MY_CURRENT_HAND(i - 1).kaart_gespeeld_op_tafel Then
                                mystoreid.val1 = 0
                                .Image = My.Resources.Achterkant
                            Else
                                mystoreid.val1 = 1
                                .Image = My.Resources.ResourceManager.GetObject(STRUC_MY_CURRENT_HAND(i - 1).kaart_naam)
                            End If
                            .Tag = mystoreid
                            .Visible = True
                        End If
                    End With
                Case 6
                    With pb_kaart6
                        Dim mystoreid As New list_storeid(0, 0, 0, 0)
                        If total < i Then
                            .Image = My.Resources.Achterkant
                            mystoreid.val1 = 0

                            .Tag = mystoreid
                            .Visible = False
                        Else
                            mystoreid.Nummer = STRUC_MY_CURRENT_HAND(i - 1).kaart_id
                            If STRUC_MY_CURRENT_HAND(i - 1).kaart_gespeeld_op_tafel Then
                                mystoreid.val1 = 0
                                .Image = My.Resources.Achterkant
                            Else
                                mystoreid.val1 = 1
                                .Image = My.Resources.ResourceManager.GetObject(STRUC_MY_CURRENT_HAND(i - 1).kaart_naam)
                            End If
                            .Tag = mystoreid
                            .Visible = True
                        End If
                    End With
                Case 7
                    With pb_kaart7
                        Dim mystoreid As New list_storeid(0, 0, 0, 0)
                        If total < i Then
                            .Image = My.Resources.Achterkant
                            mystoreid.val1 = 0

                            .Tag = mystoreid
                            .Visible = False
                        Else
                            mystoreid.Nummer = STRUC_MY_CURRENT_HAND(i - 1).kaart_id
                            If STRUC_MY_CURRENT_HAND(i - 1).kaart_gespeeld_op_tafel Then
                                mystoreid.val1 = 0
                                .Image = My.Resources.Achterkant
                            Else
                                mystoreid.val1 = 1
                                .Image = My.Resources.ResourceManager.GetObject(STRUC_MY_CURRENT_HAND(i - 1).kaart_naam)
                            End If
                            .Tag = mystoreid
                            .Visible = True
                        End If
                    End With
                Case 8
                    With pb_kaart8
                        Dim mystoreid As New list_storeid(0, 0, 0, 0)
                        If total < i Then
                            .Image = My.Resources.Achterkant
                            mystoreid.val1 = 0

                            .Tag = mystoreid
                            .Visible = False
                        Else
                            mystoreid.Nummer = STRUC_MY_CURRENT_HAND(i - 1).kaart_id
                            If STRUC_MY_CURRENT_HAND(i - 1).kaart_gespeeld_op_tafel Then
                                mystoreid.val1 = 0
                                .Image = My.Resources.Achterkant
                            Else
                                mystoreid.val1 = 1
                                .Image = My.Resources.ResourceManager.GetObject(STRUC_MY_CURRENT_HAND(i - 1).kaart_naam)
                            End If
                            .Tag = mystoreid
                            .Visible = True
                        End If
                    End With
                Case 9
                    With pb_kaart9
                        Dim mystoreid As New list_storeid(0, 0, 0, 0)
                        If total < i Then
                            .Image = My.Resources.Achterkant
                            mystoreid.val1 = 0

                            .Tag = mystoreid
                            .Visible = False
                        Else
                            mystoreid.Nummer = STRUC_MY_CURRENT_HAND(i - 1).kaart_id
                            If STRUC_MY_CURRENT_HAND(i - 1).kaart_gespeeld_op_tafel Then
                                mystoreid.val1 = 0
                                .Image = My.Resources.Achterkant
                            Else
                                mystoreid.val1 = 1
                                .Image = My.Resources.ResourceManager.GetObject(STRUC_MY_CURRENT_HAND(i - 1).kaart_naam)
                            End If
                            .Tag = mystoreid
                            .Visible = True
                        End If
                    End With
                Case 10
                    With pb_kaart10
                        Dim mystoreid As New list_storeid(0, 0, 0, 0)
                        If total < i Then
                            .Image = My.Resources.Achterkant
                            mystoreid.val1 = 0

                            .Tag = mystoreid
                            .Visible = False
                        Else
                            mystoreid.Nummer = STRUC_MY_CURRENT_HAND(i - 1).kaart_id
                            If STRUC_MY_CURRENT_HAND(i - 1).kaart_gespeeld_op_tafel Then
                                mystoreid.val1 = 0
                                .Image = My.Resources.Achterkant
                            Else
                                mystoreid.val1 = 1
                                .Image = My.Resources.ResourceManager.GetObject(STRUC_MY_CURRENT_HAND(i - 1).kaart_naam)
                            End If
                            .Tag = mystoreid
                            .Visible = True
                        End If
                    End With
                Case 11
                    With pb_kaart11
                        Dim mystoreid As New list_storeid(0, 0, 0, 0)
                        If total < i Then
                            .Image = My.Resources.Achterkant
                            mystoreid.val1 = 0

                            .Tag = mystoreid
                            .Visible = False
                        Else
                            mystoreid.Nummer = STRUC_MY_CURRENT_HAND(i - 1).kaart_id
                            If STRUC_MY_CURRENT_HAND(i - 1).kaart_gespeeld_op_tafel Then
                                mystoreid.val1 = 0
                                .Image = My.Resources.Achterkant
                            Else
                                mystoreid.val1 = 1
                                .Image = My.Resources.ResourceManager.GetObject(STRUC_MY_CURRENT_HAND(i - 1).kaart_naam)
                            End If
                            .Tag = mystoreid
                            .Visible = True
                        End If
                    End With
                Case 12
                    With pb_kaart12
                        Dim mystoreid As New list_storeid(0, 0, 0, 0)
                        If total < i Then
                            .Image = My.Resources.Achterkant
                            mystoreid.val1 = 0

                            .Tag = mystoreid
                            .Visible = False
                        Else
                            mystoreid.Nummer = STRUC_MY_CURRENT_HAND(i - 1).kaart_id
                            If STRUC_MY_CURRENT_HAND(i - 1).kaart_gespeeld_op_tafel Then
                                mystoreid.val1 = 0
                                .Image = My.Resources.Achterkant
                            Else
                                mystoreid.val1 = 1
                                .Image = My.Resources.ResourceManager.GetObject(STRUC_MY_CURRENT_HAND(i - 1).kaart_naam)
                            End If
                            .Tag = mystoreid
                            .Visible = True
                        End If
                    End With
                ' The last box; its image is the one bt_afrik_omdraaien_Click sends with
                ' afrik_omdraaien.
                Case 13
                    With pb_kaart13
                        Dim mystoreid As New list_storeid(0, 0, 0, 0)
                        ' For the thirteenth box this is true for any hand of fewer than 13 cards,
                        ' which hides the box and leaves its image as the back.
                        If total < i Then
                            .Image = My.Resources.Achterkant
                            mystoreid.val1 = 0

                            .Tag = mystoreid
                            .Visible = False
                        Else
                            mystoreid.Nummer = STRUC_MY_CURRENT_HAND(i - 1).kaart_id
                            If STRUC_MY_CURRENT_HAND(i - 1).kaart_gespeeld_op_tafel Then
                                mystoreid.val1 = 0
                                .Image = My.Resources.Achterkant
                            Else
                                mystoreid.val1 = 1
                                .Image = My.Resources.ResourceManager.GetObject(STRUC_MY_CURRENT_HAND(i - 1).kaart_naam)
                            End If
                            .Tag = mystoreid
                            .Visible = True
                        End If
                    End With
            End Select
        Next i
    End Function

    ''' <summary>
    ''' On turn, a double-click plays the card in this box. Off turn, it asks for the card back if
    ''' it is marked as played and the table allows it. Tag is read late-bound, so set_my_hand must
    ''' have run first; otherwise Tag is Nothing and reading nummer throws.
    ''' </summary>
    Private Sub pb_kaart1_DoubleClick(sender As Object, e As EventArgs) Handles pb_kaart1.DoubleClick
        With pb_kaart1
            If l_ben_ik_aan_zet Then
                ' Hidden or empty slots carry number 0, so nothing is played from them.
                If Not (.Tag.nummer = 0) Then
                    ' The flag is cleared before the call, so a quick second double-click falls
                    ' into the off-turn branch instead of playing another card. The background
                    ' colour stays until the owner calls ben_ik_aan_zet again.
                    l_ben_ik_aan_zet = False
                    ' The card is identified only by the number from the tag, together with the
                    ' party and game ids the owner set.
                    leg_kaart_op_tafel(l_game_party, l_id_spel, .Tag.nummer)
                End If
            Else
                ' All three conditions must hold: a real card (number above 0), marked as played
                ' (val1 = 0), and b_tafel_plakt not set. VB's And evaluates every operand, which
                ' is harmless here because each one is a plain field read.
                If .Tag.nummer > 0 And .Tag.val1 = 0 And Not b_tafel_plakt Then haal_kaart_van_tafel(l_game_party, l_id_spel, .Tag.nummer)

            End If
        End With
    End Sub
    ''' <summary>
    ''' Same rules as the first box's handler, applied to the tag of the second box.
    ''' </summary>
    Private Sub pb_kaart2_DoubleClick(sender As Object, e As EventArgs) Handles pb_kaart2.DoubleClick
        With pb_kaart2
            If l_ben_ik_aan_zet Then
                If Not (.Tag.nummer = 0) Then
                    l_ben_ik_aan_zet = False
                    leg_kaart_op_tafel(l_game_party, l_id_spel, .Tag.nummer)
                End If
            Else
                If .Tag.nummer > 0 And .Tag.val1 = 0 And Not b_tafel_plakt Then haal_kaart_van_tafel(l_game_party, l_id_spel, .Tag.nummer)

            End If
        End With
    End Sub
    ''' <summary>
    ''' Same play or take-back logic for the third box. Only the control differs.
    ''' </summary>
    Private Sub pb_kaart3_DoubleClick(sender As Object, e As EventArgs) Handles pb_kaart3.DoubleClick
        With pb_kaart3
            If l_ben_ik_aan_zet Then
                If Not (.Tag.nummer = 0) Then
                    l_ben_ik_aan_zet = False
                    leg_kaart_op_tafel(l_game_party, l_id_spel, .Tag.nummer)
                End If
            Else
                If .Tag.nummer > 0 And .Tag.val1 = 0 And Not b_tafel_plakt Then haal_kaart_van_tafel(l_game_party, l_id_spel, .Tag.nummer)

            End If
        End With
    End Sub
    Private Sub pb_kaart4_DoubleClick(sender As Object, e As EventArgs) Handles pb_kaart4.DoubleClick
        With pb_kaart4
            If l_ben_ik_aan_zet Then
                If Not (.Tag.nummer = 0) Then
                    l_ben_ik_aan_zet = False
                    leg_kaart_op_tafel(l_game_party, l_id_spel, .Tag.nummer)
                End If
            Else
                If .Tag.nummer > 0 And .Tag.val1 = 0 And Not b_tafel_plakt Then haal_kaart_van_tafel(l_game_party, l_id_spel, .Tag.nummer)

            End If
        End With
    End Sub
    Private Sub pb_kaart5_DoubleClick(sender As Object, e As EventArgs) Handles pb_kaart5.DoubleClick
        With pb_kaart5
            If l_ben_ik_aan_zet Then
                If Not (.Tag.nummer = 0) Then
                    l_ben_ik_aan_zet = False
                    leg_kaart_op_tafel(l_game_party, l_id_spel, .Tag.nummer)
                End If
            Else
                If .Tag.nummer > 0 And .Tag.val1 = 0 And Not b_tafel_plakt Then haal_kaart_van_tafel(l_game_party, l_id_spel, .Tag.nummer)

            End If
        End With
    End Sub
    Private Sub pb_kaart6_DoubleClick(sender As Object, e As EventArgs) Handles pb_kaart6.DoubleClick
        With pb_kaart6
            If l_ben_ik_aan_zet Then
                If Not (.Tag.nummer = 0) Then
                    l_ben_ik_aan_zet = False
                    leg_kaart_op_tafel(l_game_party, l_id_spel, .Tag.nummer)
                End If
            Else
                If .Tag.nummer > 0 And .Tag.val1 = 0 And Not b_tafel_plakt Then haal_kaart_van_tafel(l_game_party, l_id_spel, .Tag.nummer)

            End If
        End With
    End Sub
    ''' <summary>
    ''' Seventh box. It behaves the same as every other handler and depends on set_my_hand having
    ''' filled its Tag.
    ''' </summary>
    Private Sub pb_kaart7_DoubleClick(sender As Object, e As EventArgs) Handles pb_kaart7.DoubleClick
        With pb_kaart7
            If l_ben_ik_aan_zet Then
                If Not (.Tag.nummer = 0) Then
                    l_ben_ik_aan_zet = False
                    leg_kaart_op_tafel(l_game_party, l_id_spel, .Tag.nummer)
                End If
            Else
                If .Tag.nummer > 0 And .Tag.val1 = 0 And Not b_tafel_plakt Then haal_kaart_van_tafel(l_game_party, l_id_spel, .Tag.nummer)

            End If
        End With
    End Sub
    Private Sub pb_kaart8_DoubleClick(sender As Object, e As EventArgs) Handles pb_kaart8.DoubleClick
        With pb_kaart8
            If l_ben_ik_aan_zet Then
                If Not (.Tag.nummer = 0) Then
                    l_ben_ik_aan_zet = False
                    leg_kaart_op_tafel(l_game_party, l_id_spel, .Tag.nummer)
                End If
            Else
                If .Tag.nummer > 0 And .Tag.val1 = 0 And Not b_tafel_plakt Then haal_kaart_van_tafel(l_game_party, l_id_spel, .Tag.nummer)

            End If
        End With
    End Sub
    Private Sub pb_kaart9_DoubleClick(sender As Object, e As EventArgs) Handles pb_kaart9.DoubleClick
        With pb_kaart9
            If l_ben_ik_aan_zet Then
                If Not (.Tag.nummer = 0) Then
                    l_ben_ik_aan_zet = False
                    leg_kaart_op_tafel(l_game_party, l_id_spel, .Tag.nummer)
                End If
            Else
                If .Tag.nummer > 0 And .Tag.val1 = 0 And Not b_tafel_plakt Then haal_kaart_van_tafel(l_game_party, l_id_spel, .Tag.nummer)

            End If
        End With
    End Sub
    Private Sub pb_kaart10_DoubleClick(sender As Object, e As EventArgs) Handles pb_kaart10.DoubleClick
        With pb_kaart10
            If l_ben_ik_aan_zet Then
                If Not (.Tag.nummer = 0) Then
                    l_ben_ik_aan_zet = False
                    leg_kaart_op_tafel(l_game_party, l_id_spel, .Tag.nummer)
                End If
            Else
                If .Tag.nummer > 0 And .Tag.val1 = 0 And Not b_tafel_plakt Then haal_kaart_van_tafel(l_game_party, l_id_spel, .Tag.nummer)

            End If
        End With
    End Sub
    Private Sub pb_kaart11_DoubleClick(sender As Object, e As EventArgs) Handles pb_kaart11.DoubleClick
        With pb_kaart11
            If l_ben_ik_aan_zet Then
                If Not (.Tag.nummer = 0) Then
                    l_ben_ik_aan_zet = False
                    leg_kaart_op_tafel(l_game_party, l_id_spel, .Tag.nummer)
                End If
            Else
                If .Tag.nummer > 0 And .Tag.val1 = 0 And Not b_tafel_plakt Then haal_kaart_van_tafel(l_game_party, l_id_spel, .Tag.nummer)

            End If
        End With
    End Sub
    Private Sub pb_kaart12_DoubleClick(sender As Object, e As EventArgs) Handles pb_kaart12.DoubleClick
        With pb_kaart12
            If l_ben_ik_aan_zet Then
                If Not (.Tag.nummer = 0) Then
                    l_ben_ik_aan_zet = False
                    leg_kaart_op_tafel(l_game_party, l_id_spel, .Tag.nummer)
                End If
            Else
                If .Tag.nummer > 0 And .Tag.val1 = 0 And Not b_tafel_plakt Then haal_kaart_van_tafel(l_game_party, l_id_spel, .Tag.nummer)

            End If
        End With
    End Sub
    ''' <summary>
    ''' The thirteenth box follows the same rules. It is also the box whose image afrik_omdraaien
    ''' sends.
    ''' </summary>
    Private Sub pb_kaart13_DoubleClick(sender As Object, e As EventArgs) Handles pb_kaart13.DoubleClick
        With pb_kaart13
            If l_ben_ik_aan_zet Then
                If Not (.Tag.nummer = 0) Then
                    ' As in the other handlers, the turn is given up before the card is sent.
                    l_ben_ik_aan_zet = False
                    leg_kaart_op_tafel(l_game_party, l_id_spel, .Tag.nummer)
                End If
            Else
                ' The take-back request is allowed only when the card shows its back (val1 = 0)
                ' and the table does not stick.
                If .Tag.nummer > 0 And .Tag.val1 = 0 And Not b_tafel_plakt Then haal_kaart_van_tafel(l_game_party, l_id_spel, .Tag.nummer)

            End If
        End With
    End Sub

    ''' <summary>
    ''' A two-state toggle whose current state is its own caption. The first press shows the cards
    ''' in the mode picked by the radio buttons, and the next press takes them back with mode 0.
    ''' </summary>
    Private Sub bt_gooi_kaarten_op_tafel_Click(sender As Object, e As EventArgs) Handles bt_gooi_kaarten_op_tafel.Click
        ' Compares against the exact caption. Changing the button's text in the designer or here
        ' without changing this literal would make every press take the take-back branch.
        If sender.text = "Gooi kaarten op tafel" Then
            ' One of the two radio buttons must be checked before anything is shown. Otherwise the
            ' user gets a message and the caption stays the same.
            If rb_kaarten_op_tafel_gedeeld.Checked Or rb_kaarten_op_tafel_hand.Checked Then
                ' A confirmation is needed because the action makes the cards visible to every
                ' player. Answering No leaves both the state and the caption unchanged.
                If MsgBox("Ben je zeker dat je je kaarten voor iedereen zichtbaar op tafel wilt gooien?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' The hand option sends mode 1, and the other checked option (the shared one)
                    ' sends mode 2.
                    If rb_kaarten_op_tafel_hand.Checked Then
                        gooi_kaarten_op_tafel(p_id_player, 1)
                    Else
                        gooi_kaarten_op_tafel(p_id_player, 2)
                    End If

                    ' The caption switches only after the call has been made, so it moves the
                    ' toggle into its take-back state.
                    sender.text = "Neem kaarten terug van tafel"
                End If
            Else
                MsgBox("Gelieve eerst een selectie te maken van wat je wilt laten zien")
            End If
        Else
            ' Mode 0 is sent without a confirmation or a radio button check, and the caption is
            ' put back so the next press starts the show branch again.
            gooi_kaarten_op_tafel(p_id_player, 0)
            sender.text = "Gooi kaarten op tafel"
        End If
    End Sub
End Class
