''' <summary>
''' Holds the game options and the high-score table in two module arrays and moves them between form
''' controls and two text files in the startup folder, one value per line. Each set runs the same
''' cycle: citire_... with 1 fills the array from the file and with 2 from the controls,
''' actualizare_... pushes the array into the controls, and salvare_... writes it back. Reading puts
''' line n at index n and writing emits indexes 1 upward, so file order and array layout must stay
''' aligned.
''' </summary>
Module H_prelucrare_fisiere
    ''' <summary>
    ''' Only indexes 1 to 13 are used: 1 is the scoring choice, 2 to 5 are checkbox states, 6 is the
    ''' animation choice, 7 is the game choice and 8 to 13 are the six player names. The array has
    ''' no declared type, so after a file load every element is text.
    ''' </summary>
    Public vector_optiuni(13) 'Vector care contine optiuni privind ecranul de joc (animatie, pachet carti), prelucrat in sub rutine'
    ''' <summary>
    ''' There are four entries per statistic, one for each table of 3 to 6 players. For n players,
    ''' statistic k (0 to 5 in the order punctaj_maxim, nume_jucator, victorii, infrangeri,
    ''' intrerupte, total_jocuri) sits at 4k + n - 2, so total games for 4 players is 22.
    ''' </summary>
    Public vector_top(24) 'Vector care contine celulele din Top'
    Sub citire_fisier_sau_forma_optiuni(nr_crt) 'Procedura care preia informatii din fisier'
        Dim fisier_date As System.IO.StreamReader
        Dim i As Byte
        Select Case nr_crt
            Case 1
                fisier_date = New System.IO.StreamReader(Application.StartupPath & "\whist.txt")
                i = 0
                ' Each line goes to the next index from 1, so the file must list values in the
                ' order salvare_optiuni_joc writes them.
                While fisier_date.Peek <> -1
                    i = i + 1
                    vector_optiuni(i) = fisier_date.ReadLine()
                End While
                fisier_date.Close()
                pachet_carti_ales = 1
            Case 2 'Citire date din forma optiuni
                For i = 1 To 2
                    ' Stores the index of the checked button; if none is checked the previous
                    ' value stays.
                    If optiune_punctare(i).Checked = True Then vector_optiuni(1) = i
                Next
                ' Checked states are stored as Booleans, and WriteLine saves them as the text True
                ' or False.
                vector_optiuni(2) = forma_optiuni.optiune_joc_frunte.Checked
                vector_optiuni(3) = forma_optiuni.optiune_premiere.Checked
                vector_optiuni(4) = forma_optiuni.optiune_repetare.Checked
                vector_optiuni(5) = forma_optiuni.optiune_viteza.Checked
                For i = 1 To 3
                    If optiune_animatie(i).Checked = True Then vector_optiuni(6) = i
                Next
                For i = 1 To 2
                    If optiune_joc(i).Checked = True Then vector_optiuni(7) = i
                Next
                For i = 1 To 6
                    vector_optiuni(7 + i) = text_nume_jucatori(i).Text
                Next
        End Select
    End Sub
    Sub salvare_optiuni_joc()
        Dim fisier_date As System.IO.StreamWriter
        fisier_date = IO.File.CreateText(Application.StartupPath & "\whist.txt")
        fisier_date.WriteLine(vector_optiuni(1))
        fisier_date.WriteLine(vector_optiuni(2))
        fisier_date.WriteLine(vector_optiuni(3))
        fisier_date.WriteLine(vector_optiuni(4))
        fisier_date.WriteLine(vector_optiuni(5))
        fisier_date.WriteLine(vector_optiuni(6))
        fisier_date.WriteLine(vector_optiuni(7))
        fisier_date.WriteLine(vector_optiuni(8))
        fisier_date.WriteLine(vector_optiuni(9))
        fisier_date.WriteLine(vector_optiuni(10))
        fisier_date.WriteLine(vector_optiuni(11))
        fisier_date.WriteLine(vector_optiuni(12))
        fisier_date.WriteLine(vector_optiuni(13))
        fisier_date.Close()

    End Sub
    Sub actualizare_optiuni_joc()
        ' Values used as indexes must fall within the control arrays: 1 to 2 for scoring and game,
        ' 1 to 3 for animation. Text loaded from the file is converted on use, and so is
        ' True/False text assigned to Checked.
        optiune_punctare(vector_optiuni(1)).Checked = True
        forma_optiuni.optiune_joc_frunte.Checked = vector_optiuni(2)
        forma_optiuni.optiune_premiere.Checked = vector_optiuni(3)
        forma_optiuni.optiune_repetare.Checked = vector_optiuni(4)
        forma_optiuni.optiune_viteza.Checked = vector_optiuni(5)
        optiune_animatie(vector_optiuni(6)).Checked = True
        optiune_joc(vector_optiuni(7)).Checked = True
        Dim k As Byte
        For k = 1 To 6
            text_nume_jucatori(k).Text = vector_optiuni(k + 7)
            ' Each name goes to the options text box and to both table labels, so the table
            ' headers follow the saved names.
            label_tabel_jucator(k).Text = vector_optiuni(k + 7)
            label_jucator(k).Text = vector_optiuni(k + 7)
        Next
    End Sub
    Sub citire_fisier_sau_forma_top(nr_crt)
        Dim fisier_date As System.IO.StreamReader
        Dim i As Byte
        Select Case nr_crt
            Case 1
                fisier_date = New System.IO.StreamReader(Application.StartupPath & "\whist_top.txt")
                i = 0
                ' Same line-to-index rule as whist.txt, and salvare_top_joc writes 24 lines.
                While fisier_date.Peek <> -1
                    i = i + 1
                    vector_top(i) = fisier_date.ReadLine()
                End While
                fisier_date.Close()
            Case 2
                ' Only label slots 3 to 6 are read, one per player count.
                vector_top(1) = label_punctaj_maxim(3).Text
                vector_top(2) = label_punctaj_maxim(4).Text
                vector_top(3) = label_punctaj_maxim(5).Text
                vector_top(4) = label_punctaj_maxim(6).Text
                vector_top(5) = label_nume_jucator(3).Text
                vector_top(6) = label_nume_jucator(4).Text
                vector_top(7) = label_nume_jucator(5).Text
                vector_top(8) = label_nume_jucator(6).Text
                vector_top(9) = label_victorii(3).Text
                vector_top(10) = label_victorii(4).Text
                vector_top(11) = label_victorii(5).Text
                vector_top(12) = label_victorii(6).Text
                vector_top(13) = label_infrangeri(3).Text
                vector_top(14) = label_infrangeri(4).Text
                vector_top(15) = label_infrangeri(5).Text
                vector_top(16) = label_infrangeri(6).Text
                vector_top(17) = label_intrerupte(3).Text
                vector_top(18) = label_intrerupte(4).Text
                vector_top(19) = label_intrerupte(5).Text
                vector_top(20) = label_intrerupte(6).Text
                vector_top(21) = label_total_jocuri(3).Text
                vector_top(22) = label_total_jocuri(4).Text
                vector_top(23) = label_total_jocuri(5).Text
                vector_top(24) = label_total_jocuri(6).Text
        End Select
    End Sub
    Sub actualizare_top_joc()
        label_punctaj_maxim(3).Text = vector_top(1)
        label_punctaj_maxim(4).Text = vector_top(2)
        label_punctaj_maxim(5).Text = vector_top(3)
        label_punctaj_maxim(6).Text = vector_top(4)
        label_nume_jucator(3).Text = vector_top(5)
        label_nume_jucator(4).Text = vector_top(6)
        label_nume_jucator(5).Text = vector_top(7)
        label_nume_jucator(6).Text = vector_top(8)
        label_victorii(3).Text = vector_top(9)
        label_victorii(4).Text = vector_top(10)
        label_victorii(5).Text = vector_top(11)
        label_victorii(6).Text = vector_top(12)
        label_infrangeri(3).Text = vector_top(13)
        label_infrangeri(4).Text = vector_top(14)
        label_infrangeri(5).Text = vector_top(15)
        label_infrangeri(6).Text = vector_top(16)
        label_intrerupte(3).Text = vector_top(17)
        label_intrerupte(4).Text = vector_top(18)
        label_intrerupte(5).Text = vector_top(19)
        label_intrerupte(6).Text = vector_top(20)
        label_total_jocuri(3).Text = vector_top(21)
        label_total_jocuri(4).Text = vector_top(22)
        label_total_jocuri(5).Text = vector_top(23)
        label_total_jocuri(6).Text = vector_top(24)
    End Sub
    Sub salvare_top_joc()
        Dim fisier_date As System.IO.StreamWriter
        ' CreateText replaces any existing file, so the file holds just the current vector_top.
        fisier_date = IO.File.CreateText(Application.StartupPath & "\whist_top.txt")
        fisier_date.WriteLine(vector_top(1))
        fisier_date.WriteLine(vector_top(2))
        fisier_date.WriteLine(vector_top(3))
        fisier_date.WriteLine(vector_top(4))
        fisier_date.WriteLine(vector_top(5))
        fisier_date.WriteLine(vector_top(6))
        fisier_date.WriteLine(vector_top(7))
        fisier_date.WriteLine(vector_top(8))
        fisier_date.WriteLine(vector_top(9))
        fisier_date.WriteLine(vector_top(10))
        fisier_date.WriteLine(vector_top(11))
        fisier_date.WriteLine(vector_top(12))
        fisier_date.WriteLine(vector_top(13))
        fisier_date.WriteLine(vector_top(14))
        fisier_date.WriteLine(vector_top(15))
        fisier_date.WriteLine(vector_top(16))
        fisier_date.WriteLine(vector_top(17))
        fisier_date.WriteLine(vector_top(18))
        fisier_date.WriteLine(vector_top(19))
        fisier_date.WriteLine(vector_top(20))
        fisier_date.WriteLine(vector_top(21))
        fisier_date.WriteLine(vector_top(22))
        fisier_date.WriteLine(vector_top(23))
        fisier_date.WriteLine(vector_top(24))
        fisier_date.Close()
    End Sub
End Module
