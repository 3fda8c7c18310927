''' <summary>
''' Shows one player's cards in a row of thirteen picture boxes, pb_kaart1 to pb_kaart13.
''' set_my_hand first counts the matching cards in the passed array. It then walks the array again,
''' giving each matching card the next slot number, and passes that slot and the count to set_cards;
''' every slot after the last card gets a filler call. set_cards picks the box for the slot and
''' compares the slot with the count. If the slot is within the count it shows a face or back image
''' and tags the box with the card id and val1 = 1; otherwise it hides the box with val1 = 0.
''' </summary>
Public Class uo_hand_op_tafel


    ''' <summary>
    ''' Mode 1 keeps only cards of my_user_id whose kaart_nog_in_hand holds the string "true"; mode
    ''' 2 keeps every card of that player. Any other mode leaves the count at zero, and the second
    ''' Select has no matching Case, so no picture box is touched at all.
    ''' </summary>
    Public Function set_my_hand(ByRef STRUC_MY_CURRENT_HAND() As STRUC_MY_HAND, my_user_id As Integer, show_full_or_hand As Integer)


        'show_full_or_hand  = 1, to show only my hand in the hand box (that is not played yet)        = True
        'show_full_or_hand = 2, to show all my cards = my_hand and my_table 


        Dim how_many_cards As Long = 0
        ' The count must be complete before any box is drawn, because every set_cards call below
        ' compares its slot number against this total to decide whether the box is shown.
        Select Case show_full_or_hand
            Case 2
                For i = 0 To STRUC_MY_CURRENT_HAND.GetUpperBound(0)
                    ' For example, a 52-entry array in which 13 entries carry my_user_id gives
                    ' how_many_cards = 13, wherever those entries sit in the array.
                    If STRUC_MY_CURRENT_HAND(i).kaart_speler = my_user_id Then how_many_cards += 1
                Next
            Case 1
                For i = 0 To STRUC_MY_CURRENT_HAND.GetUpperBound(0)
                    ' The hand flag is compared as text, so only the exact string "true" counts;
                    ' both conditions are always evaluated because And does not short-circuit.
                    If STRUC_MY_CURRENT_HAND(i).kaart_speler = my_user_id And STRUC_MY_CURRENT_HAND(i).kaart_nog_in_hand = "true" Then how_many_cards += 1
                Next
            Case Else
                how_many_cards = 0

        End Select

        ' The second pass must use the same filter as the count above, so that teller ends equal
        ' to how_many_cards and each filler slot lands past the count.
        Select Case show_full_or_hand
            Case 2
                ' teller is the 1-based slot number. It rises only for matching cards, so the
                ' cards fill slots 1, 2, 3… in array order with no gaps, however the entries are
                ' spread through the array.
                Dim teller = 0
                'set my hand-cards on == true OR on the table == false
                For i = 0 To STRUC_MY_CURRENT_HAND.GetUpperBound(0)
                    If STRUC_MY_CURRENT_HAND(i).kaart_speler = my_user_id Then
                        teller += 1
                        ' In this mode every card of the player is drawn face up, whether it is
                        ' still in the hand or not.
                        set_cards(teller, how_many_cards, STRUC_MY_CURRENT_HAND(i).kaart_id, STRUC_MY_CURRENT_HAND(i).kaart_naam, "kaart")
                    End If
                Next
                ' Filler starts right after the last used slot. For example, 9 cards give fillers
                ' for slots 10 to 13; with 13 or more cards the loop below runs zero times.
                Dim volgnummer = teller + 1
                'set not showing hand-cards for the rest
                For i = volgnummer To 13
                    ' Because i is always greater than how_many_cards here, set_cards takes its
                    ' hide branch, so the "rug" argument and the "0" id have no visible effect.
                    ' The string "0" converts to the Integer 0.
                    set_cards(i, how_many_cards, "0", "0", "rug")
                Next

            Case 1

                ' Slot numbering restarts at zero for this mode, just as in mode 2.
                Dim teller = 0
                'set my hand-cards on == true OR on the table == false
                For i = 0 To STRUC_MY_CURRENT_HAND.GetUpperBound(0)
                    ' Same condition as the counting pass for mode 1, which keeps teller and
                    ' how_many_cards in step.
                    If STRUC_MY_CURRENT_HAND(i).kaart_speler = my_user_id And STRUC_MY_CURRENT_HAND(i).kaart_nog_in_hand = "true" Then
                        teller += 1
                        ' A card still marked as in hand but flagged as played on the table keeps
                        ' its slot and its id in the tag, but is drawn with the back image instead
                        ' of its face.
                        If STRUC_MY_CURRENT_HAND(i).kaart_gespeeld_op_tafel = 1 Then
                            set_cards(teller, how_many_cards, STRUC_MY_CURRENT_HAND(i).kaart_id, STRUC_MY_CURRENT_HAND(i).kaart_naam, "rug")
                        Else
                            set_cards(teller, how_many_cards, STRUC_MY_CURRENT_HAND(i).kaart_id, STRUC_MY_CURRENT_HAND(i).kaart_naam, "kaart")
                        End If
                    End If
                Next
                ' As in mode 2, this is one past the last filled slot, so the fillers below always
                ' fall outside the count and are hidden.
                Dim volgnummer = teller + 1
                'set not showing hand-cards for the rest
                For i = volgnummer To 13
                    set_cards(i, how_many_cards, "0", "0", "rug")
                Next
        End Select


    End Function

    ''' <summary>
    ''' volgnummer selects the box (1 to 13). A value outside that range matches no Case, so the
    ''' call does nothing, and cards beyond the thirteenth are never shown. aantal_kaarten is the
    ''' total from set_my_hand.
    ''' </summary>
    Public Function set_cards(volgnummer As Integer, aantal_kaarten As Integer, kaart_id As Integer, kaart_naam As String, is_kaart_of_rug As String)

        ' Every Case runs the same steps; only the target picture box differs.
        Select Case volgnummer
            Case 1
                Dim pic As PictureBox = pb_kaart1
                ' A new tag object is built on each call, so whatever tag the box held before is
                ' replaced, not updated.
                Dim idtje As New list_storeid(0, 0, 0, 0)

                ' For example, with aantal_kaarten = 9, slot 5 is shown and slot 10 is hidden.
                If aantal_kaarten >= volgnummer Then
                    idtje.Nummer = kaart_id
                    ' val1 = 1 marks the box as holding a card. The hide branch sets val1 = 0, so
                    ' code that reads the tag can tell used slots from empty ones.
                    idtje.val1 = 1

                    If is_kaart_of_rug = "rug" Then
                        pic.Image = My.Resources.Achterkant
                    Else
                        ' The image is looked up by the card's resource name.
                        ' ResourceManager.GetObject returns Nothing for an unknown name, which
                        ' leaves the box without an image.
                        pic.Image = My.Resources.ResourceManager.GetObject(kaart_naam)
                    End If
                    pic.Tag = idtje
                    ' Raises the shown box above its sibling controls in z-order.
                    pic.BringToFront()
                    pic.Visible = True
                Else
                    ' A hidden box still gets the back image and a tag whose Nummer stays 0, so it
                    ' holds no stale card when it is shown again.
                    pic.Image = My.Resources.Achterkant
                    idtje.val1 = 0
                    pic.Tag = idtje
                    pic.Visible = False
                End If
                ' This clears only the local reference; the form's pb_kaart1 field is untouched.
                pic = Nothing
            ' Slot 2, pb_kaart2: the same show or hide rule as slot 1.
            Case 2
                Dim pic As PictureBox = pb_kaart2
                Dim idtje As New list_storeid(0, 0, 0, 0)
                If aantal_kaarten >= volgnummer Then
                    idtje.Nummer = kaart_id
                    idtje.val1 = 1

                    If is_kaart_of_rug = "rug" Then
                        pic.Image = My.Resources.Achterkant
                    Else
                        pic.Image = My.Resources.ResourceManager.GetObject(kaart_naam)
                    End If
                    pic.Tag = idtje
                    pic.BringToFront()
                    pic.Visible = True
                Else
                    pic.Image = My.Resources.Achterkant
                    idtje.val1 = 0
                    pic.Tag = idtje
                    pic.Visible = False
                End If
                pic = Nothing
            Case 3
                Dim pic As PictureBox = pb_kaart3
                Dim idtje As New list_storeid(0, 0, 0, 0)
                If aantal_kaarten >= volgnummer Then
                    idtje.Nummer = kaart_id
                    idtje.val1 = 1

                    If is_kaart_of_rug = "rug" Then
                        pic.Image = My.Resources.Achterkant
                    Else
                        pic.Image = My.Resources.ResourceManager.GetObject(kaart_naam)
                    End If
                    pic.Tag = idtje
                    pic.BringToFront()
                    pic.Visible = True
                Else
                    pic.Image = My.Resources.Achterkant
                    idtje.val1 = 0
                    pic.Tag = idtje
                    pic.Visible = False
                End If
                pic = Nothing
            ' Slot 4. Each slot's visibility depends only on its own number against
            ' aantal_kaarten, not on the state of the neighbouring boxes.
            Case 4
                Dim pic As PictureBox = pb_kaart4
                Dim idtje As New list_storeid(0, 0, 0, 0)
                If aantal_kaarten >= volgnummer Then
                    idtje.Nummer = kaart_id
                    idtje.val1 = 1

                    If is_kaart_of_rug = "rug" Then
                        pic.Image = My.Resources.Achterkant
                    Else
                        pic.Image = My.Resources.ResourceManager.GetObject(kaart_naam)
                    End If
                    pic.Tag = idtje
                    pic.BringToFront()
                    pic.Visible = True
                Else
                    pic.Image = My.Resources.Achterkant
                    idtje.val1 = 0
                    pic.Tag = idtje
                    pic.Visible = False
                End If
                pic = Nothing
            Case 5
                Dim pic As PictureBox = pb_kaart5
                Dim idtje As New list_storeid(0, 0, 0, 0)
                If aantal_kaarten >= volgnummer Then
                    idtje.Nummer = kaart_id
                    idtje.val1 = 1

                    If is_kaart_of_rug = "rug" Then
                        pic.Image = My.Resources.Achterkant
                    Else
                        pic.Image = My.Resources.ResourceManager.GetObject(kaart_naam)
                    End If
                    pic.Tag = idtje
                    pic.BringToFront()
                    pic.Visible = True
                Else
                    pic.Image = My.Resources.Achterkant
                    idtje.val1 = 0
                    pic.Tag = idtje
                    pic.Visible = False
                End If
                pic = Nothing
            Case 6
                Dim pic As PictureBox = pb_kaart6
                Dim idtje As New list_storeid(0, 0, 0, 0)
                If aantal_kaarten >= volgnummer Then
                    idtje.Nummer = kaart_id
                    idtje.val1 = 1

                    If is_kaart_of_rug = "rug" Then
                        pic.Image = My.Resources.Achterkant
                    Else
                        pic.Image = My.Resources.ResourceManager.GetObject(kaart_naam)
                    End If
                    pic.Tag = idtje
                    pic.BringToFront()
                    pic.Visible = True
                Else
                    pic.Image = My.Resources.Achterkant
                    idtje.val1 = 0
                    pic.Tag = idtje
                    pic.Visible = False
                End If
                pic = Nothing
            ' Slot 7, pb_kaart7, follows the same rule.
            Case 7
                Dim pic As PictureBox = pb_kaart7
                Dim idtje As New list_storeid(0, 0, 0, 0)
                If aantal_kaarten >= volgnummer Then
                    idtje.Nummer = kaart_id
                    idtje.val1 = 1

                    If is_kaart_of_rug = "rug" Then
                        pic.Image = My.Resources.Achterkant
                    Else
                        pic.Image = My.Resources.ResourceManager.GetObject(kaart_naam)
                    End If
                    pic.Tag = idtje
                    pic.BringToFront()
                    pic.Visible = True
                Else
                    pic.Image = My.Resources.Achterkant
                    idtje.val1 = 0
                    pic.Tag = idtje
                    pic.Visible = False
                End If
                pic = Nothing
            Case 8
                Dim pic As PictureBox = pb_kaart8
                Dim idtje As New list_storeid(0, 0, 0, 0)
                If aantal_kaarten >= volgnummer Then
                    idtje.Nummer = kaart_id
                    idtje.val1 = 1

                    If is_kaart_of_rug = "rug" Then
                        pic.Image = My.Resources.Achterkant
                    Else
                        pic.Image = My.Resources.ResourceManager.GetObject(kaart_naam)
                    End If
                    pic.Tag = idtje
                    pic.BringToFront()
                    pic.Visible = True
                Else
                    pic.Image = My.Resources.Achterkant
                    idtje.val1 = 0
                    pic.Tag = idtje
                    pic.Visible = False
                End If
                pic = Nothing
            Case 9
                Dim pic As PictureBox = pb_kaart9
                Dim idtje As New list_storeid(0, 0, 0, 0)
                If aantal_kaarten >= volgnummer Then
                    idtje.Nummer = kaart_id
                    idtje.val1 = 1

                    If is_kaart_of_rug = "rug" Then
                        pic.Image = My.Resources.Achterkant
                    Else
                        pic.Image = My.Resources.ResourceManager.GetObject(kaart_naam)
                    End If
                    pic.Tag = idtje
                    pic.BringToFront()
                    pic.Visible = True
                Else
                    pic.Image = My.Resources.Achterkant
                    idtje.val1 = 0
                    pic.Tag = idtje
                    pic.Visible = False
                End If
                pic = Nothing
            ' Slot 10, pb_kaart10. It is the first filler slot when nine cards are shown.
            Case 10
                Dim pic As PictureBox = pb_kaart10
                Dim idtje As New list_storeid(0, 0, 0, 0)
                If aantal_kaarten >= volgnummer Then
                    idtje.Nummer = kaart_id
                    idtje.val1 = 1

                    If is_kaart_of_rug = "rug" Then
                        pic.Image = My.Resources.Achterkant
                    Else
                        pic.Image = My.Resources.ResourceManager.GetObject(kaart_naam)
                    End If
                    pic.Tag = idtje
                    pic.BringToFront()
                    pic.Visible = True
                Else
                    pic.Image = My.Resources.Achterkant
                    idtje.val1 = 0
                    pic.Tag = idtje
                    pic.Visible = False
                End If
                pic = Nothing
            Case 11
                Dim pic As PictureBox = pb_kaart11
                Dim idtje As New list_storeid(0, 0, 0, 0)
                If aantal_kaarten >= volgnummer Then
                    idtje.Nummer = kaart_id
                    idtje.val1 = 1

                    If is_kaart_of_rug = "rug" Then
                        pic.Image = My.Resources.Achterkant
                    Else
                        pic.Image = My.Resources.ResourceManager.GetObject(kaart_naam)
                    End If
                    pic.Tag = idtje
                    pic.BringToFront()
                    pic.Visible = True
                Else
                    pic.Image = My.Resources.Achterkant
                    idtje.val1 = 0
                    pic.Tag = idtje
                    pic.Visible = False
                End If
                pic = Nothing
            Case 12
                Dim pic As PictureBox = pb_kaart12
                Dim idtje As New list_storeid(0, 0, 0, 0)
                If aantal_kaarten >= volgnummer Then
                    idtje.Nummer = kaart_id
                    idtje.val1 = 1

                    If is_kaart_of_rug = "rug" Then
                        pic.Image = My.Resources.Achterkant
                    Else
                        pic.Image = My.Resources.ResourceManager.GetObject(kaart_naam)
                    End If
                    pic.Tag = idtje
                    pic.BringToFront()
                    pic.Visible = True
                Else
                    pic.Image = My.Resources.Achterkant
                    idtje.val1 = 0
                    pic.Tag = idtje
                    pic.Visible = False
                End If
                pic = Nothing
            ' Slot 13 is the last box, matching the upper bound of the filler loops in
            ' set_my_hand; it is shown only when the player has at least 13 matching cards.
            Case 13
                Dim pic As PictureBox = pb_kaart13
                Dim idtje As New list_storeid(0, 0, 0, 0)
                If aantal_kaarten >= volgnummer Then
                    idtje.Nummer = kaart_id
                    idtje.val1 = 1

                    If is_kaart_of_rug = "rug" Then
                        pic.Image = My.Resources.Achterkant
                    Else
                        pic.Image = My.Resources.ResourceManager.GetObject(kaart_naam)
                    End If
                    pic.Tag = idtje
                    pic.BringToFront()
                    pic.Visible = True
                Else
                    pic.Image = My.Resources.Achterkant
                    idtje.val1 = 0
                    pic.Tag = idtje
                    pic.Visible = False
                End If
                pic = Nothing
        End Select
    End Function

End Class
