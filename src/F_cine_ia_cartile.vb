Module F_cine_ia_cartile


    Sub cine_le_ia()

        Dim jucator As Byte
        Dim puncte_carte, cine_a_iesit As Byte

        puncte_carte = vector_carti_date(prima_mana)
        cine_a_iesit = prima_mana

        'zona de stabilire a jucatoriului jucator  care a pus cartea cea mai mare (aceasta va lua cartea din culoarea jucata
        For jucator = 1 To nr_jucatori
            If vector_carti_date(jucator) > puncte_carte And vector_carti_date(jucator) Mod 4 = puncte_carte Mod 4 Then
                puncte_carte = vector_carti_date(jucator)
                cine_a_iesit = jucator
            End If
        Next jucator

        Dim carte_de_atu As Byte
        'zona de gasire a cartilor de atu. Partida va fi stienta de cine a iesit cel mai mare atu.
        For jucator = 1 To nr_jucatori
            If vector_carti_date(jucator) Mod 4 = atu Mod 4 And vector_carti_date(jucator) <> 0 And atu <> 0 Then
                carte_de_atu = vector_carti_date(jucator)
                cine_a_iesit = jucator
            End If
        Next jucator

        For jucator = 1 To nr_jucatori
            If vector_carti_date(jucator) Mod 4 = atu Mod 4 And vector_carti_date(jucator) <> 0 And atu <> 0 AndAlso vector_carti_date(jucator) > carte_de_atu Then
                carte_de_atu = vector_carti_date(jucator)
                cine_a_iesit = jucator
            End If
        Next jucator

        For jucator = 1 To nr_jucatori
            image_carti_decartate(jucator).Visible = False
            image_carti_decartate(jucator).Image = picture_carti(55).Image
            image_rand(jucator).Visible = False
        Next jucator

        vector_facute(cine_a_iesit) += 1
        For jucator = 1 To nr_jucatori
            label_facute((contor_joc - 1) * 6 + jucator).Text = vector_facute(jucator)
            label_facute((contor_joc - 1) * 6 + jucator).Visible = True
        Next

        prima_mana = cine_a_iesit
        ultimul = prima_mana + nr_jucatori - 1
        If ultimul > nr_jucatori Then
            ultimul -= nr_jucatori
        End If

    End Sub

End Module
