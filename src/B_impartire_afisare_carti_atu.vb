''' <summary>
''' Deals a hand: draws joc_curent distinct cards per player from a deck of nr_jucatori*8 cards,
''' turns up a trump card when one is left, sorts each hand, then redraws the table images. Dealing
''' and display start at primul and wrap round the seats, while sorting walks seats 1 to
''' nr_jucatori. The results land in the shared carti_jucatori and atu, which bidding and play read;
''' atu stays 0 in the 8-card hand.
''' </summary>
Module B_impartire_afisare_carti_atu
    Public Sub impartire_carti_si_atu() 'jucatorul curent il prinde pe primul
        Dim repetare As Boolean
        Dim cartea_aleasa, cartea_atu, schimb As Byte
        Dim i, contor_temporar, contor_culoare As Byte
        Dim contor_jucator, contor_carte As Byte
        ' Marks which of the 1..nr_jucatori*8 draw slots are taken; being local, every call starts
        ' from a full deck.
        Dim cartea_situata(48) As Boolean
        Dim carti_temporar(8), carti_culoare(8) As Byte

        'generarea cartilor jucatorilor si atu
        forma_masa.image_carti_atu.Visible = False
        jucator_curent = primul
        For contor_jucator = 1 To nr_jucatori
            For contor_carte = 1 To joc_curent
                Do
                    cartea_aleasa = Int(Rnd() * (nr_jucatori * 8)) + 1
                Loop While cartea_situata(cartea_aleasa) = True
                cartea_situata(cartea_aleasa) = True
                ' Taken slots are redrawn, then the slot is shifted to the top of a 1..52
                ' numbering: with 6 players slots 1..48 become 5..52, with 4 players slots 1..32
                ' become 21..52.
                cartea_aleasa = cartea_aleasa + 52 - nr_jucatori * 8
                carti_jucatori(jucator_curent, contor_carte) = cartea_aleasa
            Next contor_carte
            jucator_curent = jucator_curent + 1
            If jucator_curent > nr_jucatori Then jucator_curent = jucator_curent - nr_jucatori
        Next contor_jucator
        atu = 0
        ' With 8 cards each, all nr_jucatori*8 cards are already dealt, so the draw loop below
        ' could never find a free slot; that hand gets no trump.
        If joc_curent <> 8 Then
            Do
                cartea_atu = Int(Rnd() * (nr_jucatori * 8)) + 1
            Loop While cartea_situata(cartea_atu) = True
            cartea_situata(cartea_atu) = True
            cartea_atu = cartea_atu + 52 - nr_jucatori * 8
            atu = cartea_atu
        End If
        forma_masa.image_carti_atu.Image = picture_carti(55).Image
        ' Each card pack occupies 55 consecutive picture slots, so the chosen pack shifts the
        ' index by (pachet_carti_ales - 1) * 55; image 55 stays when there is no trump.
        If joc_curent <> 8 Then forma_masa.image_carti_atu.Image = picture_carti(atu + (pachet_carti_ales - 1) * 55).Image
        forma_masa.image_carti_atu.Visible = True

        'ordonarea cartilor jucatorilor
        For contor_jucator = 1 To nr_jucatori
            ' ReDim zeroes both buffers, so the previous player's cards cannot linger past
            ' joc_curent.
            ReDim carti_temporar(8)
            ReDim carti_culoare(8)
            contor_culoare = 0
            For contor_carte = 1 To joc_curent
                carti_temporar(contor_carte) = carti_jucatori(contor_jucator, contor_carte)
            Next contor_carte 'gata copierea culorilor existente

            ' Grouping by suit (card Mod 4, suits 0 to 3) keeps the dealt order inside each suit,
            ' e.g. 30,17,45,22 becomes 17,45,30,22.
            For contor_temporar = 0 To 3
                For contor_carte = 1 To joc_curent 'cautam carti
                    If carti_temporar(contor_carte) Mod 4 = contor_temporar Then
                        contor_culoare = contor_culoare + 1
                        carti_culoare(contor_culoare) = carti_temporar(contor_carte)
                    End If
                Next contor_carte
            Next contor_temporar

            Do
                repetare = False
                For i = 1 To joc_curent - 1
                    ' Suits are already contiguous, so swapping only same-suit neighbours sorts
                    ' each suit high to low without mixing groups: 17,45,30,22 ends as
                    ' 45,17,30,22.
                    If carti_culoare(i) < carti_culoare(i + 1) And carti_culoare(i) Mod 4 = carti_culoare(i + 1) Mod 4 Then
                        repetare = True
                        schimb = carti_culoare(i)
                        carti_culoare(i) = carti_culoare(i + 1)
                        carti_culoare(i + 1) = schimb
                    End If
                Next i
            Loop While repetare = True

            For contor_carte = 1 To joc_curent 'am sortat
                carti_jucatori(contor_jucator, contor_carte) = carti_culoare(contor_carte)
            Next contor_carte
        Next contor_jucator

        'afisarea cartilor
        For contor_carte = 1 To 48
            image_carti_jucatori(contor_carte).Visible = False
            image_carti_jucatori(contor_carte).Image = picture_carti(55).Image
        Next contor_carte

        jucator_curent = primul
        For contor_jucator = 1 To nr_jucatori
            For contor_carte = 1 To joc_curent
                ' In the one-card hand with optiune_joc_frunte checked, seat 1 sees every other
                ' seat's card but not its own; otherwise only seat 1's faces are drawn and the
                ' rest keep image 55.
                If joc_curent = 1 And forma_optiuni.optiune_joc_frunte.Checked = True Then
                    If jucator_curent <> 1 Then
                        ' Each seat owns eight image slots, (seat - 1) * 8 + card.
                        image_carti_jucatori((jucator_curent - 1) * 8 + contor_carte).Image = picture_carti(carti_jucatori(jucator_curent, contor_carte) + (pachet_carti_ales - 1) * 55).Image
                    End If
                Else
                    If jucator_curent = 1 Then
                        image_carti_jucatori((jucator_curent - 1) * 8 + contor_carte).Image = picture_carti(carti_jucatori(jucator_curent, contor_carte) + (pachet_carti_ales - 1) * 55).Image
                    End If
                End If
                image_carti_jucatori((jucator_curent - 1) * 8 + contor_carte).Visible = True
                If forma_optiuni.optiune_viteza.Checked = True Then
                    Call asteptare_impartire_carti()
                End If
            Next contor_carte
            jucator_curent = jucator_curent + 1
            If jucator_curent > nr_jucatori Then jucator_curent = jucator_curent - nr_jucatori
        Next contor_jucator
    End Sub
End Module
