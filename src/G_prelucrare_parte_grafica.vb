''' <summary>
''' Clears and rebuilds the score table on forma_masa for the current player count. stergere_tabel
''' hides every label, line and card image and restores the sizes of the six-player layout.
''' afisare_tabel shows only what nr_jucatori players need, taking 45 off heights and 70 off widths
''' for each player short of six. afisare_tabel sets some horizontal lines to height 2 and only
''' stergere_tabel sets them back to 1, so a redraw relies on stergere_tabel running first or the
''' old thick lines remain.
''' </summary>
Module G_prelucrare_parte_grafica


    Sub stergere_tabel()
        'Stergerea elementelor din formularul de masa
        Dim i As Integer
        ' The loops cover the largest table: 30 * 6 = 180 cells in each label array, and 6 player
        ' labels.
        For i = 1 To 30 * 6
            label_licitare(i).Visible = False
            label_licitare(i).Text = 0
            label_facute(i).Visible = False
            label_facute(i).Text = 0
            label_scor(i).Visible = False
            label_scor(i).BackColor = Color.Transparent
        Next
        For i = 1 To 6
            label_tabel_jucator(i).Visible = False
            label_jucator(i).Visible = False
        Next
        For i = 1 To 6 * 3
            label_cap_tabel(i).Visible = False
        Next
        For i = 0 To 19
            linie_verticala(i).Height = 469
            If i = 0 Or (i <> 0 And (i - 1) / 3 = Int((i - 1) / 3)) Then linie_verticala(i).Height = 469 + 2 * 9
            linie_verticala(i).Visible = False
        Next
        For i = 0 To 32
            linie_orizontala(i).Width = 431
            If i = 1 Then linie_orizontala(i).Width = 415
            linie_orizontala(i).Visible = False
            If i > 2 Then linie_orizontala(i).Height = 1
        Next
        For i = 1 To 30
            label_joc(i).Text = 0
            label_joc(i).Visible = False
        Next
        For i = 1 To 6 * 8
            image_carti_jucatori(i).Image = picture_carti(55).Image
            image_carti_jucatori(i).Visible = False
        Next
        For i = 1 To 6
            image_rand(i).Visible = False
        Next
        For i = 1 To 6
            image_carti_decartate(i).Visible = False
        Next
        forma_masa.image_carti_atu.Visible = False
        forma_masa.label_atu.Visible = False
        For i = 0 To 8
            label_licitare_joc(i).Visible = False
        Next
        For i = 1 To 4
            label_legenda(i).Visible = False
        Next
        forma_masa.shape_masa.Visible = False

    End Sub

    Sub afisare_tabel()
        'Afisarea elementelor din formularul de masa'
        Dim i As Byte
        For i = 1 To nr_jucatori
            label_tabel_jucator(i).Visible = True
        Next
        For i = 1 To nr_jucatori
            label_jucator(i).Visible = True
        Next
        forma_masa.label_atu.Visible = True
        For i = 1 To (3 * nr_jucatori)
            label_cap_tabel(i).Visible = True
        Next
        For i = 0 To (3 * nr_jucatori + 1)
            linie_verticala(i).Height = 469 - (6 - nr_jucatori) * 45
            ' For 4 players, ordinary lines get 469 - 2 * 45 = 379 and framing lines get 487 - 90
            ' = 397.
            If i = 0 Or (i <> 0 And (i - 1) / 3 = Int((i - 1) / 3)) Then linie_verticala(i).Height = 487 - (6 - nr_jucatori) * 45
            linie_verticala(i).Visible = True
        Next
        For i = 0 To 32 - (6 - nr_jucatori) * 3
            linie_orizontala(i).Width = 431 - (6 - nr_jucatori) * 70
            If i = 1 Then linie_orizontala(i).Width = 415 - (6 - nr_jucatori) * 70
            linie_orizontala(i).Visible = True
        Next
        ' After the loop i is one past the last line drawn, so i - 1 is the bottom line, 23 for 3
        ' players.
        linie_orizontala(i - 1).Height = 2
        ' For 3 players the thick lines are 5, 11, 14 and 20.
        linie_orizontala(nr_jucatori + 2).Height = 2
        linie_orizontala(nr_jucatori + 8).Height = 2
        linie_orizontala(2 * nr_jucatori + 8).Height = 2
        linie_orizontala(2 * nr_jucatori + 14).Height = 2
        ' 12 + 3 per player: 21 games for 3 players, 30 for 6.
        For i = 1 To nr_total_jocuri
            label_joc(i).Text = vector_numar_jocuri(i)
        Next
        For i = 1 To nr_total_jocuri
            label_joc(i).Visible = True
        Next
        forma_masa.WindowState = FormWindowState.Normal
        forma_masa.Width = 1120 - (6 - nr_jucatori) * 70
        ' Centres the narrowed form on the primary screen. With 3 players the width is 910, and on
        ' a screen 1920 wide Left = 960 - 455 = 505.
        forma_masa.Left = CInt(Screen.PrimaryScreen.Bounds.Width / 2 - forma_masa.Width / 2)
        For i = 1 To 4
            ' The legend stands under the table, which grows 45 for each player above three.
            label_legenda(i).Top = 548 - (6 - nr_jucatori) * 45
            label_legenda(i).Visible = True
        Next
        forma_masa.shape_masa.Visible = True

    End Sub

End Module
