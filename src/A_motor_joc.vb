''' <summary>
''' Runs a whole match: for each scheduled hand it deals, takes bids, plays one trick per card and
''' scores, then passes the lead one seat on. It sets the shared globals the other routines read,
''' joc_curent for the hand size and contor_joc for the score label row. With the replay option on,
''' a hand in which nobody made exactly their bid is cleared and redealt instead of scored. After
''' the last hand it re-enables the options, finds the winner and shows the results form.
''' </summary>
Module A_motor_joc
    Public Sub motor_joc()
        Call initializare_joc_nou()
        Dim joc As Byte
        Dim contor_temporar, jucator, i As Integer
        Dim repetare_mana As Boolean

        For joc = 1 To nr_total_jocuri 'clasica
            contor_joc = contor_joc + 1
            joc_curent = vector_numar_jocuri(joc)
' A replayed hand jumps back here without advancing contor_joc, so it redeals into the same score
' row with the played-suit trackers cleared.
Refacere_mana:
            For i = 0 To 3
                popa_major(i) = 0
                culoare_jucata(i) = 0
            Next
            Call impartire_carti_si_atu()
            Call motor_licitare()
            For contor_temporar = 1 To joc_curent
                Call motor_decartare()
                Call cine_le_ia()
            Next contor_temporar

            forma_masa.image_carti_atu.Visible = False
            If forma_optiuni.optiune_repetare.Checked = True Then
                repetare_mana = False
                For jucator = 1 To nr_jucatori
                    ' A single player hitting their bid exactly is enough to score the hand; it is
                    ' replayed only when every player missed.
                    If vector_facute(jucator) = vector_licitate(jucator) Then
                        repetare_mana = True
                    End If
                Next jucator
                If repetare_mana = True Then GoTo Atribuire_puncte
                MsgBox("Se repeta aceasta mana !")
                For jucator = 1 To nr_jucatori
                    ' Labels are laid out six per hand row whatever the player count, e.g. hand 3,
                    ' player 2 uses index (3-1)*6+2 = 14.
                    label_licitare((contor_joc - 1) * 6 + jucator).Text = "0"
                    label_facute((contor_joc - 1) * 6 + jucator).Text = "0"
                    label_licitare((contor_joc - 1) * 6 + jucator).Visible = False
                    label_facute((contor_joc - 1) * 6 + jucator).Visible = False
                Next jucator
                GoTo Refacere_mana
            Else 'daca nu e optiunea de repetare bifata
Atribuire_puncte:   Call calculare_punctaj()
            End If
            ' The lead moves one seat on with wrap-around and ultimul becomes the seat before it,
            ' e.g. with 4 players primul 4 becomes 1 and ultimul 4.
            primul = primul + 1
            If primul > nr_jucatori Then primul = primul - nr_jucatori
            prima_mana = primul
            ultimul = primul - 1
            If ultimul < 1 Then ultimul = nr_jucatori
        Next joc
        forma_optiuni.frame_punctare.Enabled = True
        forma_optiuni.frame_nume_jucatori.Enabled = True
        forma_optiuni.frame_tip_joc.Enabled = True
        forma_optiuni.optiune_joc_frunte.Enabled = True
        forma_optiuni.optiune_premiere.Enabled = True
        forma_optiuni.optiune_repetare.Enabled = True
        forma_masa.image_carti_atu.Visible = False
        forma_masa.label_atu.Visible = False
        For jucator = 1 To 6
            label_jucator(jucator).Visible = False
        Next jucator
        Call cautare_scor_castigator()
        joc_inceput = False
        forma_top.Visible = True
        forma_masa.Enabled = False

    End Sub
End Module
