''' <summary>
''' Runs the bidding round of a hand and computes the computer players' bids. motor_licitare clears
''' the bid and tricks-made arrays, then visits each seat from primul with wrap-around: seat 1 is
''' the human and is waited on through the shared gasit flag, other seats call licitare_robot.
''' licitare_robot reads the seat from the module-level liciteaza_jucator, picks a heuristic by hand
''' size from that seat's cards and the trump suit, and records the bid in vector_licitate and the
''' hand's label row. Whoever bids last is kept from making the bids total exactly the number of
''' cards.
''' </summary>
Module C_licitare_maini
    ''' <summary>
    ''' liciteaza_jucator is the seat now bidding and is advanced only by motor_licitare;
    ''' suma_licitate is recomputed before each use.
    ''' </summary>
    Dim liciteaza_jucator, suma_licitate As Byte
    ''' <summary>
    ''' Polled by the human's wait loop and also reused by licitare_robot as a scratch found-a-card
    ''' flag.
    ''' </summary>
    Public gasit As Boolean
    Public Sub motor_licitare()
        Dim contor_temporar, jucator, y, i As Byte
        Dim j As Integer
        ' All six slots are cleared even with fewer players, so stale values from a larger table
        ' cannot be summed.
        For contor_temporar = 1 To 6
            vector_licitate(contor_temporar) = 0
            vector_facute(contor_temporar) = 0
        Next contor_temporar

        'la fiecare joc
        liciteaza_jucator = primul
        Call asteptare()
        For jucator = 1 To nr_jucatori
            image_rand(liciteaza_jucator).Visible = True
            label_jucator(liciteaza_jucator).ForeColor = Color.Aqua
            If jucator = 1 Then image_dealer(liciteaza_jucator).Visible = True
            Select Case liciteaza_jucator
                Case 1 'pentru jucator
                    For contor_temporar = 0 To joc_curent
                        label_licitare_joc(contor_temporar).Visible = True
                    Next contor_temporar
                    If ultimul = 1 Then 'jucatorul este adversar, ca trebuie licitat inca o carte
                        suma_licitate = 0
                        For y = 1 To nr_jucatori
                            suma_licitate = suma_licitate + vector_licitate(y)
                        Next y
                        ' Greys out the one bid that would make all bids add up to joc_curent,
                        ' e.g. 5 cards with 3 already bid disables 2; the check keeps the index
                        ' from going negative when the others overbid.
                        If joc_curent >= suma_licitate Then
                            label_licitare_joc(joc_curent - suma_licitate).Enabled = False
                        End If
                    End If
                    gasit = True
                    ' Keeps the window responsive while blocking; the loop ends only once gasit is
                    ' set to False outside it.
                    Do
                        Application.DoEvents()
                    Loop While gasit = True
                Case Else
                    Call asteptare()
                    Call licitare_robot()
            End Select
            liciteaza_jucator = liciteaza_jucator + 1
            If liciteaza_jucator > nr_jucatori Then liciteaza_jucator = liciteaza_jucator - nr_jucatori
            For j = 1 To 6
                label_jucator(j).ForeColor = Color.Black
            Next j
        Next jucator
        For i = 1 To nr_jucatori
            image_rand(i).Visible = False
            image_dealer(i).Visible = False
        Next i

    End Sub
    Public Sub licitare_robot()
        Dim contor_temporar, i, i2 As Byte
        Dim valoare_aleatoare, valoare_in_plus_atu As Object
        Dim licitare_jucator As Byte = 0

        If joc_curent = 1 Then
            suma_licitate = 0
            For i = 1 To nr_jucatori
                suma_licitate = suma_licitate + vector_licitate(i)
            Next i

            ' A trump of 41 or higher earns a bid of 1, a lower trump only if nobody has bid yet;
            ' with optiune_joc_frunte checked this is replaced by a random bid of 1 about 30% of
            ' the time.
            If carti_jucatori(liciteaza_jucator, joc_curent) >= 41 And carti_jucatori(liciteaza_jucator, joc_curent) Mod 4 = atu Mod 4 Then 'licitare si pentru joc de frunte
                licitare_jucator = 1
            End If
            If carti_jucatori(liciteaza_jucator, joc_curent) < 41 And carti_jucatori(liciteaza_jucator, joc_curent) Mod 4 = atu Mod 4 And suma_licitate = 0 Then
                licitare_jucator = 1
            End If
            If forma_optiuni.optiune_joc_frunte.Checked = True Then
                valoare_aleatoare = Rnd() * 1
                If valoare_aleatoare >= 0.7 Then
                    licitare_jucator = 1
                Else
                    licitare_jucator = 0
                End If
            End If
        End If

        ' The 8-card hand has no trump: each card of 49 or above counts one, and each card from 45
        ' to 48 counts one when another card of its suit is held.
        If joc_curent = 8 Then
            For i = 1 To joc_curent
                If carti_jucatori(liciteaza_jucator, i) >= 49 Then
                    licitare_jucator = licitare_jucator + 1
                End If
                If carti_jucatori(liciteaza_jucator, i) >= 45 And carti_jucatori(liciteaza_jucator, i) <= 48 Then 'asi sau orice culoare fara atu
                    gasit = False
                    For i2 = 1 To joc_curent
                        If carti_jucatori(liciteaza_jucator, i2) Mod 4 = carti_jucatori(liciteaza_jucator, i) Mod 4 And i2 <> i Then
                            gasit = True
                        End If
                    Next i2
                    If gasit = True Then
                        licitare_jucator = licitare_jucator + 1
                    End If
                End If
            Next i
        End If

        ' Same rule as the one-card hand applied to both cards, so the bid here is at most 1.
        If joc_curent = 2 Then '**2 mana
            licitare_jucator = 0
            suma_licitate = 0
            For i = 1 To nr_jucatori
                suma_licitate = suma_licitate + vector_licitate(i)
            Next i
            For contor_temporar = 1 To joc_curent
                If carti_jucatori(liciteaza_jucator, contor_temporar) >= 41 And carti_jucatori(liciteaza_jucator, contor_temporar) Mod 4 = atu Mod 4 Then
                    licitare_jucator = 1
                End If
                If carti_jucatori(liciteaza_jucator, contor_temporar) < 41 And carti_jucatori(liciteaza_jucator, contor_temporar) Mod 4 = atu Mod 4 And suma_licitate = 0 Then
                    licitare_jucator = 1
                End If
            Next contor_temporar
        End If

        If joc_curent >= 3 And joc_curent <= 4 Then '**mana 3 si 4
            valoare_aleatoare = 0
            licitare_jucator = 0
            For contor_temporar = 1 To joc_curent
                ' Trumps of 41 or higher count 1 and trumps up to 41 count a half; a lone half
                ' rounds up to 1 and other totals are floored, e.g. trumps 44,30,25 give 2 and
                ' trumps 30,25,20 give 1.
                If carti_jucatori(liciteaza_jucator, contor_temporar) Mod 4 = atu Mod 4 And carti_jucatori(liciteaza_jucator, contor_temporar) >= 41 Then
                    valoare_aleatoare = valoare_aleatoare + 1
                End If
                If carti_jucatori(liciteaza_jucator, contor_temporar) Mod 4 = atu Mod 4 And carti_jucatori(liciteaza_jucator, contor_temporar) <= 41 Then
                    valoare_aleatoare = valoare_aleatoare + 0.5
                End If
            Next contor_temporar
            If valoare_aleatoare = 0.5 Then valoare_aleatoare = 1
            licitare_jucator = Int(valoare_aleatoare)
        End If

        If joc_curent >= 5 And joc_curent <= 6 Then '**mana 5 si 6
            valoare_aleatoare = 0
            For contor_temporar = 1 To joc_curent
                ' A non-trump card of 49 or above counts one only if no card of its suit below 49
                ' is held; each trump then adds a half and the halves are floored, so three trumps
                ' add 1.
                If carti_jucatori(liciteaza_jucator, contor_temporar) >= 49 And carti_jucatori(liciteaza_jucator, contor_temporar) Mod 4 <> atu Mod 4 Then 'as fara atu
                    gasit = False
                    For i2 = 1 To joc_curent
                        If carti_jucatori(liciteaza_jucator, i2) < 49 And carti_jucatori(liciteaza_jucator, i2) Mod 4 = carti_jucatori(liciteaza_jucator, contor_temporar) Mod 4 Then
                            gasit = True
                        End If
                    Next i2
                    If gasit = False Then 'adica nu mai e o carte mai mica de acea culoare
                        licitare_jucator = licitare_jucator + 1
                    End If
                End If
                If carti_jucatori(liciteaza_jucator, contor_temporar) Mod 4 = atu Mod 4 Then
                    valoare_aleatoare = valoare_aleatoare + 0.5
                End If
            Next contor_temporar
            valoare_aleatoare = Int(valoare_aleatoare)
            licitare_jucator = licitare_jucator + valoare_aleatoare
        End If

        If joc_curent = 7 Then '**mana 7
            valoare_aleatoare = 0
            For contor_temporar = 1 To joc_curent
                If carti_jucatori(liciteaza_jucator, contor_temporar) >= 45 And carti_jucatori(liciteaza_jucator, contor_temporar) Mod 4 <> atu Mod 4 Then '10 sau orice fara atu
                    gasit = False
                    For i2 = 1 To joc_curent
                        ' The low-card cutoff rises as players drop: 21 with 6 players, 29 with 4.
                        If carti_jucatori(liciteaza_jucator, i2) < 21 + (6 - nr_jucatori) * 4 And carti_jucatori(liciteaza_jucator, contor_temporar) Mod 4 = carti_jucatori(liciteaza_jucator, i2) Mod 4 Then 'adica mai avem alta carte sub 10
                            gasit = True
                        End If
                    Next i2
                    If gasit = False Then
                        valoare_aleatoare = valoare_aleatoare + 1
                    End If
                End If
            Next contor_temporar
            ' Two or more such unprotected high side cards count one less.
            If valoare_aleatoare >= 2 Then valoare_aleatoare = valoare_aleatoare - 1
            For contor_temporar = 1 To joc_curent
                If carti_jucatori(liciteaza_jucator, contor_temporar) >= 49 And carti_jucatori(liciteaza_jucator, contor_temporar) Mod 4 = atu Mod 4 Then
                    valoare_aleatoare = valoare_aleatoare + 1
                End If
            Next contor_temporar
            valoare_in_plus_atu = 0
            For contor_temporar = 1 To joc_curent
                If carti_jucatori(liciteaza_jucator, contor_temporar) < 49 And carti_jucatori(liciteaza_jucator, contor_temporar) Mod 4 = atu Mod 4 Then
                    valoare_in_plus_atu = valoare_in_plus_atu + 1
                End If
            Next contor_temporar
            ' Trumps under 49 add one each beyond the first two. Example with 4 players: bare 50
            ' and 46 in two side suits give 2-1 = 1, a trump 52 adds 1, trumps 30,26,22 add 1, bid
            ' 3.
            If valoare_in_plus_atu >= 2 Then valoare_in_plus_atu = valoare_in_plus_atu - 2
            licitare_jucator = valoare_aleatoare + valoare_in_plus_atu
        End If

        ' The bid is capped at the hand size before the last-bidder check.
        If licitare_jucator > joc_curent Then licitare_jucator = joc_curent
        If ultimul = liciteaza_jucator Then
            suma_licitate = 0
            For i = 1 To nr_jucatori
                suma_licitate = suma_licitate + vector_licitate(i)
            Next i
            If suma_licitate <= joc_curent Then
                ' The last bidder moves one step off the total that would equal joc_curent,
                ' downward unless that would go below 0: 5 cards and 3 already bid turn a bid of 2
                ' into 1, while others' bids summing to 5 turn 0 into 1.
                If joc_curent - suma_licitate = licitare_jucator Then
                    If licitare_jucator - 1 < 0 Then
                        licitare_jucator = licitare_jucator + 1
                    Else
                        licitare_jucator = licitare_jucator - 1
                    End If
                End If
            End If
        End If
        vector_licitate(liciteaza_jucator) = licitare_jucator
        ' Uses the same six-per-row label layout as the scoring code, with the Byte bid converted
        ' to text on assignment.
        label_licitare((contor_joc - 1) * 6 + liciteaza_jucator).Text = licitare_jucator
        label_licitare((contor_joc - 1) * 6 + liciteaza_jucator).Visible = True
        Call asteptare()
    End Sub
End Module
