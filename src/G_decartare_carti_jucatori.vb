''' <summary>
''' Plays one trick. motor_decartare walks the seats once, starting from prima_mana. Seat 1 picks a
''' card through its card images while the loop pumps events until decartare_carte turns True. Every
''' other seat calls decartare_robot. decartare_robot reads the table cards in vector_carti_date,
''' the hand in carti_jucatori and the bid-versus-taken counts, then builds candidate cards and
''' walks a priority chain that jumps to aplica_carte. aplica_carte writes the chosen card to the
''' table, updates the images and zeroes the hand slot, so later seats in the same trick see it.
''' </summary>
Module G_decartare_carti_jucatori


    ''' <summary>
    ''' Seat whose turn it is; starts at prima_mana and wraps from nr_jucatori back to 1.
    ''' </summary>
    Dim decarteaza_jucator As Byte
    ''' <summary>
    ''' Polled by seat 1's wait loop, which only ends once other code sets this to True after the
    ''' human picks a card.
    ''' </summary>
    Public decartare_carte As Boolean
    ''' <summary>
    ''' Hand slot of the card most recently played by decartare_robot, copied from
    ''' carte_trage_pozitia.
    ''' </summary>
    Public pozitie_carte_decartata As Byte


    ''' <summary>
    ''' Runs the trick's turns in seat order; seat 1 waits for input, other seats decide immediately
    ''' through decartare_robot.
    ''' </summary>
    Sub motor_decartare()
        decarteaza_jucator = prima_mana

        ' Clears all six table slots so that, during this trick, seats that have not played yet
        ' read as 0 in decartare_robot's scans of vector_carti_date.
        For i_dec As Integer = 1 To 6
            vector_carti_date(i_dec) = 0
        Next

        asteptare()

        ' i_dec counts turns, not seats; the seat comes from decarteaza_jucator. With 4 players
        ' and prima_mana = 3 the order is 3, 4, 1, 2.
        For i_dec As Integer = 1 To nr_jucatori
            label_jucator(decarteaza_jucator).ForeColor = Color.Aqua
            image_rand(decarteaza_jucator).Visible = True

            ' Only on the first turn, so the dealer marker appears on the leading seat.
            If i_dec = 1 Then
                image_dealer(decarteaza_jucator).Visible = True
            End If

            Select Case decarteaza_jucator
                Case 1
                    ' Images 1 to 8 are seat 1's hand, because a seat's images start at 8 * (seat
                    ' - 1) + 1.
                    For c_dec = 1 To 8
                        image_carti_jucatori(c_dec).Enabled = True
                    Next
                    decartare_carte = False
                    ' DoEvents lets click handlers run inside this loop; without it the flag could
                    ' never change and the form would freeze.
                    Do Until decartare_carte = True
                        Application.DoEvents()
                    Loop
                Case Else
                    asteptare()
                    decartare_robot(decarteaza_jucator)
            End Select

            decarteaza_jucator += 1
            ' Wraps past the last seat; with 4 players, seat 5 becomes 1.
            If decarteaza_jucator > nr_jucatori Then decarteaza_jucator = decarteaza_jucator - nr_jucatori
            asteptare()

            ' Resets all six labels whatever nr_jucatori is, clearing the Aqua highlight before
            ' the next turn.
            For c_dec = 1 To 6
                label_jucator(c_dec).ForeColor = Color.Black
            Next

        Next

        ' Hides the turn and dealer markers once every seat has played.
        For i_dec = 1 To nr_jucatori
            image_rand(i_dec).Visible = False
            image_dealer(i_dec).Visible = False
        Next

        asteptare()
    End Sub

    ''' <summary>
    ''' Chooses and plays a card for a computer seat. Every branch either jumps to aplica_carte or
    ''' falls through to it, with carte_trage possibly still 0 if no rule matched.
    ''' </summary>
    Sub decartare_robot(ByVal jucator_curent)
        Dim carte_atu As Byte
        Dim vector_carti_culoare(8) As Byte
        Dim vector_carti_culoare_pozitii(8) As Byte
        Dim nr_carti_culoare, nr_carti_atu As Byte
        Dim ordonat As Boolean
        Dim carte_mare_mana, carte_mare_mana_pozitie, carte_mica_mana, carte_mica_mana_pozitie As Byte
        Dim vector_carti_atu(8), vector_carti_atu_pozitii(8) As Byte
        Dim carte_cea_mai_mare, carte_sub_prag, carte_sub_prag_pozitie, carte_singura, carte_singura_pozitie As Byte
        Dim carte_singura_neatu, carte_singura_neatu_pozitie, ultima_carte, ultima_carte_pozitie As Byte
        Dim carte_trage, carte_trage_pozitia As Byte
        Dim carte_sub_culoare_nejucata, carte_sub_culoare_nejucata_pozitie As Byte
        Dim carte_temp, valoare_aleatoare As Byte
        Dim i_dec, i_dec_c As Byte

        ' The arrays run from 0 to 8; index 0 is unused and slots 1 to 8 mirror hand positions.
        For i_dec = 1 To 8
            vector_carti_culoare(i_dec) = 0
            vector_carti_culoare_pozitii(i_dec) = 0
            vector_carti_atu(i_dec) = 0
            vector_carti_atu_pozitii(i_dec) = 0
        Next

        carte_trage = 0
        carte_singura_neatu = 0
        carte_singura_neatu_pozitie = 0
        carte_cea_mai_mare = 0
        carte_atu = 0
        carte_mare_mana = 0
        carte_mica_mana = 0
        carte_singura = 0
        carte_sub_prag = 0
        ultima_carte = 0
        carte_trage_pozitia = 0
        carte_mare_mana_pozitie = 0
        carte_mica_mana_pozitie = 0
        carte_singura_pozitie = 0
        carte_sub_prag_pozitie = 0
        ultima_carte_pozitie = 0
        carte_sub_culoare_nejucata = 0
        carte_sub_culoare_nejucata_pozitie = 0

        ' Highest card on the table in the led suit, seeded with the leader's card. When this seat
        ' leads, the slot is still 0 from motor_decartare's clearing.
        carte_cea_mai_mare = vector_carti_date(prima_mana)

        For i_dec = 1 To nr_jucatori
            ' Only cards whose Mod 4 matches the seed can raise it. Example: seed 22 (Mod 4 = 2)
            ' and table cards 30 and 27: 30 matches and is larger, 27 has Mod 4 = 3 and is
            ' skipped, so the result is 30.
            If carte_cea_mai_mare Mod 4 = vector_carti_date(i_dec) Mod 4 And vector_carti_date(i_dec) > carte_cea_mai_mare Then carte_cea_mai_mare = vector_carti_date(i_dec)
        Next

        ' carte_atu ends as the highest atu card on the table, or 0 if none has been played or the
        ' round has no atu. The second pass raises whatever the first pass picked.
        For i_dec = 1 To nr_jucatori
            If vector_carti_date(i_dec) Mod 4 = atu Mod 4 And atu <> 0 Then carte_atu = vector_carti_date(i_dec)
        Next

        For i_dec = 1 To nr_jucatori
            If vector_carti_date(i_dec) Mod 4 = atu Mod 4 And atu <> 0 And vector_carti_date(i_dec) > carte_atu Then carte_atu = vector_carti_date(i_dec)
        Next

        'ia cartile din culoarea ceruta
        nr_carti_culoare = 0
        ' Scans only slots 1 to joc_curent; slots holding 0 were already played and are excluded.
        For i_dec = 1 To joc_curent
            If vector_carti_date(prima_mana) Mod 4 = carti_jucatori(jucator_curent, i_dec) Mod 4 And carti_jucatori(jucator_curent, i_dec) <> 0 Then
                nr_carti_culoare = nr_carti_culoare + 1
                vector_carti_culoare(nr_carti_culoare) = carti_jucatori(jucator_curent, i_dec)
                vector_carti_culoare_pozitii(nr_carti_culoare) = i_dec
            End If
        Next

        ' With a single card the inner loop is empty and the pass ends at once.
        If nr_carti_culoare <> 0 Then
            Do
                ordonat = True
                For i_dec = 1 To nr_carti_culoare - 1
                    ' Ascending bubble sort. Each swap moves the slot number along with its card,
                    ' so vector_carti_culoare_pozitii(k) stays the hand slot of vector_carti_culoare(k).
                    ' Zeros past nr_carti_culoare stay outside the sorted range, so index 1 holds the
                    ' lowest card.
                    If vector_carti_culoare(i_dec) > vector_carti_culoare(i_dec + 1) Then ordonat = False : carte_temp = vector_carti_culoare(i_dec) : vector_carti_culoare(i_dec) = vector_carti_culoare(i_dec + 1) : vector_carti_culoare(i_dec + 1) = carte_temp : carte_temp = vector_carti_culoare_pozitii(i_dec) : vector_carti_culoare_pozitii(i_dec) = vector_carti_culoare_pozitii(i_dec + 1) : vector_carti_culoare_pozitii(i_dec + 1) = carte_temp
                Next
            Loop Until ordonat = True
        End If

        'ia cartile de atu
        nr_carti_atu = 0
        ' When atu is 0 nothing is collected, so vector_carti_atu(1) = 0 is the signal for "no atu
        ' held" used below.
        For i_dec = 1 To joc_curent
            If atu Mod 4 = carti_jucatori(jucator_curent, i_dec) Mod 4 And carti_jucatori(jucator_curent, i_dec) <> 0 And atu <> 0 Then
                nr_carti_atu = nr_carti_atu + 1
                vector_carti_atu(nr_carti_atu) = carti_jucatori(jucator_curent, i_dec)
                vector_carti_atu_pozitii(nr_carti_atu) = i_dec
            End If
        Next

        ' Same paired bubble sort as the led-suit cards; afterwards vector_carti_atu(1) is the
        ' lowest atu card and the last nonzero entry is the highest.
        If nr_carti_atu <> 0 Then
            Do
                ordonat = True
                For i_dec = 1 To nr_carti_atu - 1
                    If vector_carti_atu(i_dec) > vector_carti_atu(i_dec + 1) Then ordonat = False : carte_temp = vector_carti_atu(i_dec) : vector_carti_atu(i_dec) = vector_carti_atu(i_dec + 1) : vector_carti_atu(i_dec + 1) = carte_temp : carte_temp = vector_carti_atu_pozitii(i_dec) : vector_carti_atu_pozitii(i_dec) = vector_carti_atu_pozitii(i_dec + 1) : vector_carti_atu_pozitii(i_dec + 1) = carte_temp
                Next
            Loop Until ordonat = True
        End If

        ' Highest card in hand. Slot 1 is the seed even if it is empty, since a 0 never wins the
        ' strict > test.
        carte_mare_mana = carti_jucatori(jucator_curent, 1)
        carte_mare_mana_pozitie = 1
        For i_dec = 1 To joc_curent
            If carti_jucatori(jucator_curent, i_dec) > carte_mare_mana Then carte_mare_mana = carti_jucatori(jucator_curent, i_dec) : carte_mare_mana_pozitie = i_dec
        Next

        ' The minimum needs a nonzero seed, so the last nonempty slot is taken first. Example:
        ' hand 0, 33, 12, 40 gives seed 40 (slot 4), then the second pass lowers it to 12 (slot
        ' 3).
        For i_dec = 1 To joc_curent
            If carti_jucatori(jucator_curent, i_dec) <> 0 Then carte_mica_mana = carti_jucatori(jucator_curent, i_dec) : carte_mica_mana_pozitie = i_dec
        Next

        For i_dec = 1 To joc_curent
            If carti_jucatori(jucator_curent, i_dec) <> 0 And carti_jucatori(jucator_curent, i_dec) < carte_mica_mana Then carte_mica_mana = carti_jucatori(jucator_curent, i_dec) : carte_mica_mana_pozitie = i_dec
        Next

        For i_dec = 1 To joc_curent
            ordonat = False
            For i_dec_c = 1 To joc_curent
                ' A card passes when no other card in the hand shares its suit, and the last
                ' passing slot wins. Empty slots are skipped.
                If i_dec <> i_dec_c And carti_jucatori(jucator_curent, i_dec) <> 0 And carti_jucatori(jucator_curent, i_dec_c) <> 0 And carti_jucatori(jucator_curent, i_dec) Mod 4 = carti_jucatori(jucator_curent, i_dec_c) Mod 4 Then ordonat = True
            Next
            ' carte_singura_neatu is set only when the singleton's suit differs from atu Mod 4,
            ' and it stays 0 when every singleton is atu.
            If ordonat = False And carti_jucatori(jucator_curent, i_dec) <> 0 Then
                carte_singura = carti_jucatori(jucator_curent, i_dec)
                carte_singura_pozitie = i_dec
                If carte_singura Mod 4 <> atu Mod 4 Then
                    carte_singura_neatu = carte_singura
                    carte_singura_neatu_pozitie = i_dec
                End If
            End If
        Next

        For i_dec = 1 To joc_curent
            ' Threshold is 25 + (6 - nr_jucatori) * 4: 25 with six players, 33 with four. Each
            ' pair of cards under it overwrites the result with the lower of the two, so the last
            ' pair compared decides. Example with threshold 25 and hand 10, 20: the final pair
            ' (20, 10) leaves 10.
            If carti_jucatori(jucator_curent, i_dec) < 25 + (6 - nr_jucatori) * 4 And carti_jucatori(jucator_curent, i_dec) <> 0 Then
                For i_dec_c = 1 To joc_curent
                    If i_dec <> i_dec_c And carti_jucatori(jucator_curent, i_dec_c) <> 0 And carti_jucatori(jucator_curent, i_dec_c) < 25 + (6 - nr_jucatori) * 4 Then
                        If carti_jucatori(jucator_curent, i_dec_c) > carti_jucatori(jucator_curent, i_dec) Then
                            carte_sub_prag = carti_jucatori(jucator_curent, i_dec)
                            carte_sub_prag_pozitie = i_dec
                        Else
                            carte_sub_prag = carti_jucatori(jucator_curent, i_dec_c)
                            carte_sub_prag_pozitie = i_dec_c
                        End If
                    End If
                Next
            End If
        Next

        ' Last nonempty slot; the final fallback, so a card is found whenever the hand is not
        ' empty.
        For i_dec = 1 To joc_curent
            If carti_jucatori(jucator_curent, i_dec) <> 0 Then ultima_carte = carti_jucatori(jucator_curent, i_dec) : ultima_carte_pozitie = i_dec
        Next

        ' For each card under the threshold whose suit has culoare_jucata = 0, records the last
        ' card of any suit in the hand that is lower than it; later qualifying cards overwrite
        ' earlier results.
        For i_dec = 1 To joc_curent
            If carti_jucatori(jucator_curent, i_dec) < 25 + (6 - nr_jucatori) * 4 And carti_jucatori(jucator_curent, i_dec) <> 0 Then
                If culoare_jucata(carti_jucatori(jucator_curent, i_dec) Mod 4) = 0 Then
                    For i_dec_c = 1 To joc_curent
                        If carti_jucatori(jucator_curent, i_dec_c) <> 0 And carti_jucatori(jucator_curent, i_dec_c) < carti_jucatori(jucator_curent, i_dec) Then carte_sub_culoare_nejucata = carti_jucatori(jucator_curent, i_dec_c) : carte_sub_culoare_nejucata_pozitie = i_dec_c
                    Next
                End If
            End If
        Next

        'cu prima
        If jucator_curent = prima_mana Then
            ' Leader who has taken fewer tricks than bid.
            If vector_licitate(jucator_curent) > vector_facute(jucator_curent) Then
                ' Leads a non-atu singleton, except when joc_curent is 8.
                If joc_curent <> 8 And carte_singura_neatu <> 0 Then
                    carte_trage = carte_singura_neatu
                    carte_trage_pozitia = carte_singura_neatu_pozitie
                    GoTo aplica_carte
                Else
                    For i_dec = 1 To joc_curent
                        ' Keeps the last slot holding a card of 49 or more.
                        If carti_jucatori(jucator_curent, i_dec) >= 49 Then carte_trage = carti_jucatori(jucator_curent, i_dec) : carte_trage_pozitia = i_dec
                    Next

                    If carte_trage <> 0 Then GoTo aplica_carte

                    ' Rnd is below 1 and assigning to a Byte rounds, so the value is 0 or 1, and
                    ' the >= 0.5 test passes roughly half the time.
                    valoare_aleatoare = Rnd() * 1
                    If valoare_aleatoare >= 0.5 Then
                        For i_dec = 1 To joc_curent
                            ' A card from 45 to 48 whose suit has popa_major = 1 selects that
                            ' suit. The inner loop then plays the last slot whose card shares that
                            ' suit, which may be a different card.
                            If carti_jucatori(jucator_curent, i_dec) >= 45 And carti_jucatori(jucator_curent, i_dec) <= 48 AndAlso popa_major(carti_jucatori(jucator_curent, i_dec) Mod 4) = 1 Then
                                For i_dec_c = 1 To joc_curent
                                    If carti_jucatori(jucator_curent, i_dec) Mod 4 = carti_jucatori(jucator_curent, i_dec_c) Mod 4 Then carte_trage = carti_jucatori(jucator_curent, i_dec_c) : carte_trage_pozitia = i_dec_c
                                Next
                            End If
                        Next
                    End If

                    If carte_trage <> 0 Then GoTo aplica_carte

                    ' Leads a singleton only while also holding atu and playing with an atu.
                    If vector_carti_atu(1) <> 0 And carte_singura <> 0 And atu <> 0 Then
                        carte_trage = carte_singura
                        carte_trage_pozitia = carte_singura_pozitie
                    End If

                    If carte_trage <> 0 Then GoTo aplica_carte

                    ' Next come the lowest atu card, the highest card in hand, then the last card,
                    ' each tried only if nothing was picked yet.
                    If vector_carti_atu(1) <> 0 Then carte_trage = vector_carti_atu(1) : carte_trage_pozitia = vector_carti_atu_pozitii(1)
                    If carte_trage <> 0 Then GoTo aplica_carte
                    If carte_mare_mana <> 0 Then carte_trage = carte_mare_mana : carte_trage_pozitia = carte_mare_mana_pozitie
                    If carte_trage <> 0 Then GoTo aplica_carte
                    If ultima_carte <> 0 Then carte_trage = ultima_carte : carte_trage_pozitia = ultima_carte_pozitie
                    If carte_trage <> 0 Then GoTo aplica_carte
                End If
            End If

            ' Leader who has reached the bid. Half the time it plays the highest atu card, the
            ' last nonzero entry of the sorted array; otherwise it moves on to low cards.
            If vector_licitate(jucator_curent) <= vector_facute(jucator_curent) Then
                If vector_carti_atu(1) <> 0 Then
                    valoare_aleatoare = Rnd() * 1
                    If valoare_aleatoare >= 0.5 Then
                        For i_dec = 1 To joc_curent
                            If vector_carti_atu(i_dec) <> 0 Then carte_trage = vector_carti_atu(i_dec) : carte_trage_pozitia = vector_carti_atu_pozitii(i_dec)
                        Next
                    End If
                End If

                If carte_trage <> 0 Then GoTo aplica_carte
                ' A singleton counts here only when it is under the threshold, and it is tried
                ' before carte_sub_culoare_nejucata, carte_sub_prag, the lowest card and the last
                ' card.
                If carte_singura <> 0 And carte_singura < 25 + (6 - nr_jucatori) * 4 Then carte_trage = carte_singura : carte_trage_pozitia = carte_singura_pozitie
                If carte_trage <> 0 Then GoTo aplica_carte
                If carte_sub_culoare_nejucata <> 0 Then carte_trage = carte_sub_culoare_nejucata : carte_trage_pozitia = carte_sub_culoare_nejucata_pozitie
                If carte_trage <> 0 Then GoTo aplica_carte
                If carte_sub_prag <> 0 Then carte_trage = carte_sub_prag : carte_trage_pozitia = carte_sub_prag_pozitie
                If carte_trage <> 0 Then GoTo aplica_carte
                If carte_mica_mana <> 0 Then carte_trage = carte_mica_mana : carte_trage_pozitia = carte_mica_mana_pozitie
                If carte_trage <> 0 Then GoTo aplica_carte
                If ultima_carte <> 0 Then carte_trage = ultima_carte : carte_trage_pozitia = ultima_carte_pozitie
                If carte_trage <> 0 Then GoTo aplica_carte
            End If
        End If

        'daca nu e prima
        If jucator_curent <> prima_mana Then
            ' Follower who still needs tricks.
            If vector_licitate(jucator_curent) > vector_facute(jucator_curent) Then
                ' When atu is already on the table, plays low in the led suit: the lowest card, or
                ' the second lowest when holding three or more. Example: sorted 14, 22, 38 gives
                ' 22.
                If carte_atu <> 0 Then
                    carte_trage = vector_carti_culoare(1)
                    carte_trage_pozitia = vector_carti_culoare_pozitii(1)
                    If vector_carti_culoare(3) <> 0 Then carte_trage = vector_carti_culoare(2) : carte_trage_pozitia = vector_carti_culoare_pozitii(2)
                End If

                If carte_trage <> 0 Then GoTo aplica_carte
                For i_dec = 1 To joc_curent
                    ' Entries past nr_carti_culoare are 0, so scanning up to joc_curent adds
                    ' nothing beyond the collected cards.
                    If vector_carti_culoare(i_dec) >= 49 Then carte_trage = vector_carti_culoare(i_dec) : carte_trage_pozitia = vector_carti_culoare_pozitii(i_dec)
                Next
                If carte_trage <> 0 Then GoTo aplica_carte

                For i_dec = 1 To joc_curent
                    ' A card from 45 to 48 in the led suit qualifies only if its suit has
                    ' popa_major = 1 and it beats carte_cea_mai_mare.
                    If vector_carti_culoare(i_dec) >= 45 And vector_carti_culoare(i_dec) <= 48 AndAlso (popa_major(vector_carti_culoare(i_dec) Mod 4) = 1 And vector_carti_culoare(i_dec) > carte_cea_mai_mare) Then
                        carte_trage = vector_carti_culoare(i_dec)
                        carte_trage_pozitia = vector_carti_culoare_pozitii(i_dec)
                    End If
                Next

                If carte_trage <> 0 Then GoTo aplica_carte
                ' Starts from the lowest led-suit card. Because the array is sorted, the loop ends
                ' on the highest card that beats the table. Example: 14, 30, 38 against 28 gives
                ' 38.
                If vector_carti_culoare(1) <> 0 Then
                    carte_trage = vector_carti_culoare(1)
                    carte_trage_pozitia = vector_carti_culoare_pozitii(1)

                    For i_dec = 1 To joc_curent
                        If vector_carti_culoare(i_dec) <> 0 And vector_carti_culoare(i_dec) > carte_cea_mai_mare Then
                            carte_trage = vector_carti_culoare(i_dec)
                            carte_trage_pozitia = vector_carti_culoare_pozitii(i_dec)
                        End If
                    Next
                End If

                If carte_trage <> 0 Then GoTo aplica_carte

                ' Without a led-suit card: plays the highest atu card above carte_atu, or the
                ' lowest atu card when none is higher.
                If vector_carti_atu(1) <> 0 And atu <> 0 Then
                    carte_trage = vector_carti_atu(1)
                    carte_trage_pozitia = vector_carti_atu_pozitii(1)

                    For i_dec = 1 To joc_curent
                        If vector_carti_atu(i_dec) <> 0 And vector_carti_atu(i_dec) > carte_atu Then
                            carte_trage = vector_carti_atu(i_dec)
                            carte_trage_pozitia = vector_carti_atu_pozitii(i_dec)
                        End If
                    Next
                End If

                If carte_trage <> 0 Then GoTo aplica_carte

                valoare_aleatoare = Rnd() * 1
                If valoare_aleatoare >= 0.5 Then
                    ' Half the time, prefers the carte_sub_culoare_nejucata card over the lowest card
                    ' held.
                    If carte_sub_culoare_nejucata <> 0 Then carte_trage = carte_sub_culoare_nejucata : carte_trage_pozitia = carte_sub_culoare_nejucata_pozitie
                End If
                If carte_trage <> 0 Then GoTo aplica_carte

                If carte_mica_mana <> 0 Then carte_trage = carte_mica_mana : carte_trage_pozitia = carte_mica_mana_pozitie
                If carte_trage <> 0 Then GoTo aplica_carte
                If ultima_carte <> 0 Then carte_trage = ultima_carte : carte_trage_pozitia = ultima_carte_pozitie
                If carte_trage <> 0 Then GoTo aplica_carte

            End If

            ' Follower who has reached the bid.
            If vector_licitate(jucator_curent) <= vector_facute(jucator_curent) Then
                ' With atu on the table, the loop keeps the last nonzero sorted entry, which is
                ' the highest led-suit card.
                If carte_atu <> 0 Then
                    For i_dec = 1 To joc_curent
                        If vector_carti_culoare(i_dec) <> 0 Then carte_trage = vector_carti_culoare(i_dec) : carte_trage_pozitia = vector_carti_culoare_pozitii(i_dec)
                    Next
                End If

                If carte_trage = 0 Then
                    ' Otherwise it plays the highest led-suit card below carte_cea_mai_mare, or
                    ' the lowest one when none is below.
                    If vector_carti_culoare(1) <> 0 Then
                        carte_trage = vector_carti_culoare(1)
                        carte_trage_pozitia = vector_carti_culoare_pozitii(1)

                        For i_dec = 1 To joc_curent
                            If vector_carti_culoare(i_dec) <> 0 And vector_carti_culoare(i_dec) < carte_cea_mai_mare Then
                                carte_trage = vector_carti_culoare(i_dec)
                                carte_trage_pozitia = vector_carti_culoare_pozitii(i_dec)
                            End If
                        Next
                    End If

                    If carte_trage = 0 Then
                        If vector_carti_atu(1) <> 0 Then
                            For i_dec = 1 To joc_curent
                                ' Highest atu card under carte_atu; when carte_atu is 0 nothing
                                ' qualifies and the lowest atu card follows.
                                If vector_carti_atu(i_dec) <> 0 And vector_carti_atu(i_dec) < carte_atu Then
                                    carte_trage = vector_carti_atu(i_dec)
                                    carte_trage_pozitia = vector_carti_atu_pozitii(i_dec)
                                End If
                            Next
                        End If

                        If carte_trage = 0 Then
                            If vector_carti_atu(1) <> 0 Then
                                carte_trage = vector_carti_atu(1)
                                carte_trage_pozitia = vector_carti_atu_pozitii(1)
                            End If

                            If carte_trage = 0 Then
                                ' Last resorts, in order: highest card, a singleton, then the last
                                ' nonempty slot.
                                If carte_mare_mana <> 0 Then
                                    carte_trage = carte_mare_mana
                                    carte_trage_pozitia = carte_mare_mana_pozitie
                                End If

                                If carte_trage = 0 Then
                                    If carte_singura <> 0 Then
                                        carte_trage = carte_singura
                                        carte_trage_pozitia = carte_singura_pozitie
                                    End If

                                    If carte_trage = 0 Then
                                        If ultima_carte <> 0 Then
                                            carte_trage = ultima_carte
                                            carte_trage_pozitia = ultima_carte_pozitie
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

aplica_carte:
        ' The table slot is what later seats read as vector_carti_date in this same trick.
        vector_carti_date(jucator_curent) = carte_trage
        pozitie_carte_decartata = carte_trage_pozitia
        ' Each deck choice offsets by 52 images; card 30 with pachet_carti_ales = 2 uses image 82.
        image_carti_decartate(jucator_curent).Image = picture_carti(vector_carti_date(jucator_curent) + (pachet_carti_ales - 1) * 52).Image
        image_carti_decartate(jucator_curent).Visible = True
        ' Hand images are 8 per seat; seat 3, slot 5 is image 21.
        image_carti_jucatori(8 * (jucator_curent - 1) + carte_trage_pozitia).Visible = False
        ' A zero slot is skipped by every scan above, so this card cannot be chosen again.
        carti_jucatori(jucator_curent, carte_trage_pozitia) = 0
        ' Marks the led suit as played. The culoare_jucata test in the carte_sub_culoare_nejucata
        ' scan reads this on later calls.
        culoare_jucata(vector_carti_date(prima_mana) Mod 4) = 1

    End Sub

End Module
