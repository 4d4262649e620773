''' <summary>
''' Scores one round for every player and later picks the end-of-game winner. calculare_punctaj
''' reads each player's bid (vector_licitate) and tricks taken (vector_facute). It writes a running
''' total into column contor_joc of scor_jucatori, built on column contor_joc - 1, and updates a
''' per-player streak. It then colours and fills that round's score labels. cautare_scor_castigator
''' reads column nr_total_jocuri, updates vector_top counters and the record, then refreshes and
''' saves them.
''' </summary>
Module E_calculare_punctaj_jucatori
    ''' <summary>
    ''' Streak per player (index 1..6): positive counts consecutive exact bids, negative counts
    ''' consecutive misses.
    ''' </summary>
    Dim vector_premiere(6) As Integer
    ''' <summary>
    ''' Running totals per player and round; column 0 is never written here, so round 1 builds on
    ''' zero.
    ''' </summary>
    Dim scor_jucatori(6, 30) As Integer


    Sub calculare_punctaj()
        Dim jucator As Integer
        Dim diferenta As Byte
        For jucator = 1 To nr_jucatori
            ' On round 1 streaks are cleared (repeated per player, which is harmless), and the
            ' streak updates below are skipped.
            If joc_curent = 1 Then
                resetare_vector_premiere()
            End If
            'daca am li`ciat cat am i`cat
            If vector_licitate(jucator) = vector_facute(jucator) Then
                If optiune_punctare(1).Checked = True Then
                    ' Example: bid 3 and made 3 gives 2*3+1 = 7. If neither option is checked,
                    ' this column stays unwritten.
                    scor_jucatori(jucator, contor_joc) = scor_jucatori(jucator, contor_joc - 1) + 2 * vector_licitate(jucator) + 1
                End If

                If optiune_punctare(2).Checked = True Then
                    ' Example: bid 3 and made 3 gives 5+3 = 8.
                    scor_jucatori(jucator, contor_joc) = scor_jucatori(jucator, contor_joc - 1) + 5 + vector_licitate(jucator)
                End If

                If joc_curent <> 1 Then
                    ' A hit after a run of misses restarts the streak at 0 before counting it.
                    If vector_premiere(jucator) < 0 Then
                        vector_premiere(jucator) = 0
                    End If
                    vector_premiere(jucator) = vector_premiere(jucator) + 1
                End If

            Else
                'daca am mai stricat sau mai putin
                If vector_facute(jucator) > vector_licitate(jucator) Then
                    ' The two checks give the absolute difference, e.g. bid 2 and made 5 loses 3.
                    diferenta = vector_facute(jucator) - vector_licitate(jucator)
                End If
                If vector_facute(jucator) < vector_licitate(jucator) Then
                    diferenta = vector_licitate(jucator) - vector_facute(jucator)
                End If

                scor_jucatori(jucator, contor_joc) = scor_jucatori(jucator, contor_joc - 1) - diferenta
                If joc_curent <> 1 Then
                    If vector_premiere(jucator) > 0 Then
                        vector_premiere(jucator) = 0
                    End If
                    vector_premiere(jucator) = vector_premiere(jucator) - 1
                End If
            End If
        Next jucator

        For jucator = 1 To nr_jucatori
            If vector_facute(jucator) = vector_licitate(jucator) Then
                ' Labels sit six per round row, e.g. round 3, player 2 uses index 14.
                label_scor(((contor_joc - 1) * 6) + jucator).BackColor = Color.Green
            Else
                label_scor(((contor_joc - 1) * 6) + jucator).BackColor = Color.Red
            End If
        Next jucator

        If forma_optiuni.optiune_premiere.Checked = True Then
            For jucator = 1 To nr_jucatori
                ' This runs after the green/red pass, so a bonus or penalty colour replaces it and
                ' the streak restarts.
                If vector_premiere(jucator) = 5 Then
                    vector_premiere(jucator) = 0
                    scor_jucatori(jucator, contor_joc) = scor_jucatori(jucator, contor_joc) + 10
                    label_scor(((contor_joc - 1) * 6) + jucator).BackColor = Color.Magenta
                End If
                If vector_premiere(jucator) = -5 Then
                    vector_premiere(jucator) = 0
                    scor_jucatori(jucator, contor_joc) = scor_jucatori(jucator, contor_joc) - 10
                    label_scor(((contor_joc - 1) * 6) + jucator).BackColor = Color.Yellow
                End If
            Next jucator
        End If

        For jucator = 1 To nr_jucatori
            label_scor(((contor_joc - 1) * 6) + jucator).Text = scor_jucatori(jucator, contor_joc)
            label_scor(((contor_joc - 1) * 6) + jucator).Visible = True
        Next jucator

    End Sub

    Sub resetare_vector_premiere()
        Dim count As Byte
        For count = 1 To 6
            vector_premiere(count) = 0
        Next
    End Sub


    Sub cautare_scor_castigator()
        ' With >=, the last player tied on the top score wins.
        Dim scor_maxim As Integer = scor_jucatori(1, nr_total_jocuri)
        Dim castigator_joc As Byte = 1
        For jucator = 1 To nr_jucatori
            If scor_jucatori(jucator, nr_total_jocuri) >= scor_maxim Then
                scor_maxim = scor_jucatori(jucator, nr_total_jocuri)
                castigator_joc = jucator
            End If
        Next

        If castigator_joc = 1 Then
            vector_top(6 + nr_jucatori) += 1
        Else
            vector_top(10 + nr_jucatori) += 1
        End If

        vector_top(18 + nr_jucatori) += 1

        ' With 4 players the record score sits in slot 2 and its holder's name in slot 6.
        If scor_maxim > vector_top(nr_jucatori - 2) Then
            'daca avem un nou record
            vector_top(nr_jucatori - 2) = scor_maxim
            vector_top(2 + nr_jucatori) = text_nume_jucatori(castigator_joc).Text
        End If

        ' The table is refreshed before it is saved.
        actualizare_top_joc()
        salvare_top_joc()
    End Sub


End Module
