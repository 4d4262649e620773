''' <summary>
''' Sets up the shared state for a new match of a card game and binds numbered arrays to the
''' controls of three forms. initializare_vectori_grafici copies control references from forma_top,
''' forma_masa and forma_optiuni into module-level arrays, so other code can reach each control by
''' an index instead of by name. initializare_joc_nou locks the option controls, draws a random
''' first seat, sizes the match from nr_jucatori and fills vector_numar_jocuri in one of two
''' mirrored orders chosen by optiune_joc(1). It must run after initializare_vectori_grafici and
''' after nr_jucatori is set, because it reads optiune_joc(1) and bases every index on the player
''' count.
''' </summary>
Module A_initializare_program

    ''' <summary>
    ''' Starts a match in a fixed order. The check call runs first, then the table labels are shown,
    ''' the option controls are locked and joc_inceput is raised. Next the first seat is drawn at
    ''' random, nr_total_jocuri is derived from nr_jucatori, and vector_numar_jocuri is cleared and
    ''' refilled with one count per game. Finally the game counter is zeroed and the table is
    ''' cleared and drawn again. Precondition: nr_jucatori is at most 6, because the highest slot
    ''' written is 3 × nr_jucatori + 12 and the array stops at 30. Also optiune_joc(1) must already
    ''' be bound, or the Select Case throws NullReferenceException.
    ''' </summary>
    Sub initializare_joc_nou()
        '''''''''''''''''''''' initializarea a toate variabilele necesare unui joc nou

        '''' initializare starea general a jocului
        ''''''''''''''''''''''''''''''''

        Call I_parte_comuna.verificare_joc_inceput()

        ' These two forma_masa labels are made visible only after the check call has returned.
        ' Nothing in this module hides them again, so they stay visible for the rest of the
        ' session unless another routine changes them.
        forma_masa.label_site.Visible = True
        forma_masa.label_mesaj.Visible = True

        ' The scoring, player-name and game-type frames and three single options are disabled for
        ' the match, so the user cannot edit them while it runs. No routine in this module enables
        ' them again.
        forma_optiuni.frame_punctare.Enabled = False
        forma_optiuni.frame_nume_jucatori.Enabled = False
        forma_optiuni.frame_tip_joc.Enabled = False
        forma_optiuni.optiune_joc_frunte.Enabled = False
        forma_optiuni.optiune_premiere.Enabled = False
        forma_optiuni.optiune_repetare.Enabled = False

        ' The flag is raised only after verificare_joc_inceput has run, so that call still sees
        ' the value the flag had before this match began.
        joc_inceput = True

        ''' initializare prima mana 

        primul = Int(Rnd() * nr_jucatori) + 1
        ' primul was set just above to Int(Rnd() * nr_jucatori) + 1. Rnd returns a value from 0 up
        ' to but not including 1, so the seat always falls between 1 and nr_jucatori. Example with
        ' four players: Rnd 0.74 gives Int(2.96) + 1 = 3. prima_mana receives the same starting
        ' seat, so the two hold equal values at the start of every match.
        prima_mana = primul
        ' ultimul is the seat just before primul going round the table. The literal 1 is an
        ' Integer, so the subtraction is done as Integer and primul = 1 gives 0 instead of failing
        ' on a Byte. The next line turns that 0 into the last seat. Example with four players:
        ' primul 3 gives ultimul 2, and primul 1 gives 0, which wraps to 4.
        ultimul = primul - 1
        If ultimul < 1 Then ultimul = nr_jucatori

        ' The formula equals 3 × nr_jucatori + 12, exactly the number of slots the layout below
        ' fills: three blocks of nr_jucatori slots plus two ramps of six slots. Three players give
        ' 21, four give 24, five give 27 and six give 30. Thirty is the upper bound of
        ' vector_numar_jocuri and label_joc. A seventh player would give 33, and the fill below
        ' would write past the end of the array with IndexOutOfRangeException.
        nr_total_jocuri = 21 + (nr_jucatori - 3) * 3

        ' Every slot from 1 to 30 is zeroed, so counts left from an earlier, larger match do not
        ' remain beyond the new nr_total_jocuri. Slot 0 is never written or cleared by this
        ' routine.
        For i = 1 To 30
            vector_numar_jocuri(i) = 0
        Next i

        '''' initializare tip_joc            
        '''''''''''''''''''''''''''''''''''''''''
        E_calculare_punctaj_jucatori.resetare_vector_premiere()

        '''Optiuni initializate dupa pozitia primului jucator

        Select Case optiune_joc(1).Checked

            ' With optiune_joc(1) unchecked, the counts start high, fall to 1 and climb back. Five
            ' blocks are laid end to end: nr_jucatori slots of 8, six slots running 7 down to 2,
            ' nr_jucatori slots of 1, six slots running 2 up to 7, and nr_jucatori slots of 8.
            ' Example with three players: 8 8 8 7 6 5 4 3 2 1 1 1 2 3 4 5 6 7 8 8 8, which is 21
            ' entries and reads the same backwards. This branch also runs when neither option
            ' button is checked.
            Case False

                '' initializare vectorul numar jocuri
                For k = 1 To nr_jucatori
                    ' One loop over k fills all three equal-value blocks. Each write goes to a
                    ' different block, so the order of the three lines inside the loop does not
                    ' matter. This first block covers slots 1 to nr_jucatori.
                    vector_numar_jocuri(k) = 8
                    ' The closing block sits at offsets 2n + 13 to 3n + 12, and its last slot is
                    ' exactly nr_total_jocuri. With four players that is slots 21 to 24.
                    vector_numar_jocuri(nr_jucatori * 2 + 12 + k) = 8
                    ' The middle block runs from n + 7 to 2n + 6, between the two six-slot ramps,
                    ' and holds the lowest count. With four players it covers slots 11 to 14.
                    vector_numar_jocuri(nr_jucatori + 6 + k) = 1
                Next k

                ' The two ramps fill the gaps the blocks leave. The first ramp starts right after
                ' the opening block at n + 1, and the second starts right after the middle block
                ' at 2n + 7.
                For i = 1 To 6
                    ' Falling ramp: i from 1 to 6 writes 7, 6, 5, 4, 3, 2 into slots n + 1 to n +
                    ' 6. With four players that is slots 5 to 10, so it leads straight into the
                    ' middle block of ones.
                    vector_numar_jocuri(nr_jucatori + i) = 8 - i
                    ' Rising ramp: i + 1 writes 2 up to 7 into slots 2n + 7 to 2n + 12. With four
                    ' players that is slots 15 to 20, just before the closing block of eights.
                    vector_numar_jocuri(nr_jucatori * 2 + 6 + i) = i + 1
                Next

            ' optiune_joc(1) checked.
            Case True

                ''initializare vectorul numar jocuri
                For k = 1 To nr_jucatori
                    ' With optiune_joc(1) checked, the same five slot ranges get mirrored values:
                    ' the outer blocks hold 1, the middle block holds 8, and the ramps climb 2 to
                    ' 7 and then fall 7 to 2. Example with three players: 1 1 1 2 3 4 5 6 7 8 8 8
                    ' 7 6 5 4 3 2 1 1 1. Both branches use identical offsets, so either one fills
                    ' precisely slots 1 to nr_total_jocuri.
                    vector_numar_jocuri(k) = 1
                    ' The closing block of ones ends at nr_total_jocuri, the same slot that the
                    ' other branch fills with 8.
                    vector_numar_jocuri(nr_jucatori * 2 + 12 + k) = 1
                    ' The middle block of eights, from n + 7 to 2n + 6, is the peak of this order.
                    vector_numar_jocuri(nr_jucatori + 6 + k) = 8
                Next k

                For i = 1 To 6
                    ' Rising ramp: 2 up to 7 in slots n + 1 to n + 6. With four players that is
                    ' slots 5 to 10.
                    vector_numar_jocuri(nr_jucatori + i) = i + 1
                    ' Falling ramp: 7 down to 2 in slots 2n + 7 to 2n + 12. It mirrors the rising
                    ' ramp, so the whole sequence is symmetric around its middle, as in the other
                    ' branch.
                    vector_numar_jocuri(nr_jucatori * 2 + 6 + i) = 8 - i
                Next
        End Select

        ''''' Initializare g¿niri care se pot face in continuare 

        contor_joc = 0

        ' By this point contor_joc has been reset to 0 and vector_numar_jocuri refilled, so the
        ' table routines see the new match's values. The clearing call comes before the drawing
        ' call.
        Call G_prelucrare_parte_grafica.stergere_tabel()
        Call G_prelucrare_parte_grafica.afisare_tabel()

    End Sub


    ''' <summary>
    ''' Binds numbered slots of the module arrays to individually named controls, using the default
    ''' instances of forma_top, forma_masa and forma_optiuni. Each slot index matches the numeric
    ''' suffix of its control, so label_scor(k) refers to label_scor_k. Any slot not assigned here
    ''' stays Nothing, and code that touches such a slot throws NullReferenceException. This routine
    ''' must run before initializare_joc_nou, which tests optiune_joc(1).
    ''' </summary>
    Sub initializare_vectori_grafici()

        '''''''''''''''''''' initializarea vectorilor pentru formele de Setari_imagini(Tabel de punctaj_jucatori)
        '' Initializare vectori tabel de punctaj_jucatori 

        label_punctaj_maxim(3) = forma_top.label_punctaj_maxim_3
        ' The forma_top arrays are bound only in slots 3 to 6, following the control suffixes, so
        ' slots 0 to 2 of each array stay Nothing. Code that reads these arrays has to keep its
        ' index within 3 to 6.
        label_punctaj_maxim(4) = forma_top.label_punctaj_maxim_4
        label_punctaj_maxim(5) = forma_top.label_punctaj_maxim_5
        label_punctaj_maxim(6) = forma_top.label_punctaj_maxim_6

        ' The name column uses the same 3 to 6 indexing as the maximum-score column.
        label_nume_jucator(3) = forma_top.label_nume_jucator_3
        label_nume_jucator(4) = forma_top.label_nume_jucator_4
        label_nume_jucator(5) = forma_top.label_nume_jucator_5
        label_nume_jucator(6) = forma_top.label_nume_jucator_6

        ' The victory, loss, interrupted and total columns repeat the same four-slot pattern. A
        ' new column would need its own array field plus four assignments in this style.
        label_victorii(3) = forma_top.label_victorii_3
        label_victorii(4) = forma_top.label_victorii_4
        label_victorii(5) = forma_top.label_victorii_5
        label_victorii(6) = forma_top.label_victorii_6

        label_infrangeri(3) = forma_top.label_infrangeri_3
        label_infrangeri(4) = forma_top.label_infrangeri_4
        label_infrangeri(5) = forma_top.label_infrangeri_5
        label_infrangeri(6) = forma_top.label_infrangeri_6

        label_intrerupte(3) = forma_top.label_intrerupte_3
        label_intrerupte(4) = forma_top.label_intrerupte_4
        label_intrerupte(5) = forma_top.label_intrerupte_5
        label_intrerupte(6) = forma_top.label_intrerupte_6

        label_total_jocuri(3) = forma_top.label_total_jocuri_3
        label_total_jocuri(4) = forma_top.label_total_jocuri_4
        label_total_jocuri(5) = forma_top.label_total_jocuri_5
        label_total_jocuri(6) = forma_top.label_total_jocuri_6


        '''''''''''''''''''''''''' Initializarea vectorilor pentru formele de masa
        ''''' Initializare vecitori masa

        image_carti_jucatori(1) = forma_masa.image_carti_jucatori_1
        ' image_carti_jucatori gets 48 picture boxes in slots 1 to 48. 48 is 6 × 8, the same seat
        ' and card bounds that carti_jucatori is declared with.
        image_carti_jucatori(2) = forma_masa.image_carti_jucatori_2
        image_carti_jucatori(3) = forma_masa.image_carti_jucatori_3
        image_carti_jucatori(4) = forma_masa.image_carti_jucatori_4
        image_carti_jucatori(5) = forma_masa.image_carti_jucatori_5
        image_carti_jucatori(6) = forma_masa.image_carti_jucatori_6
        image_carti_jucatori(7) = forma_masa.image_carti_jucatori_7
        image_carti_jucatori(8) = forma_masa.image_carti_jucatori_8
        image_carti_jucatori(9) = forma_masa.image_carti_jucatori_9
        image_carti_jucatori(10) = forma_masa.image_carti_jucatori_10
        image_carti_jucatori(11) = forma_masa.image_carti_jucatori_11
        image_carti_jucatori(12) = forma_masa.image_carti_jucatori_12
        image_carti_jucatori(13) = forma_masa.image_carti_jucatori_13
        image_carti_jucatori(14) = forma_masa.image_carti_jucatori_14
        image_carti_jucatori(15) = forma_masa.image_carti_jucatori_15
        image_carti_jucatori(16) = forma_masa.image_carti_jucatori_16
        image_carti_jucatori(17) = forma_masa.image_carti_jucatori_17
        image_carti_jucatori(18) = forma_masa.image_carti_jucatori_18
        image_carti_jucatori(19) = forma_masa.image_carti_jucatori_19
        image_carti_jucatori(20) = forma_masa.image_carti_jucatori_20
        image_carti_jucatori(21) = forma_masa.image_carti_jucatori_21
        image_carti_jucatori(22) = forma_masa.image_carti_jucatori_22
        image_carti_jucatori(23) = forma_masa.image_carti_jucatori_23
        image_carti_jucatori(24) = forma_masa.image_carti_jucatori_24
        image_carti_jucatori(25) = forma_masa.image_carti_jucatori_25
        image_carti_jucatori(26) = forma_masa.image_carti_jucatori_26
        image_carti_jucatori(27) = forma_masa.image_carti_jucatori_27
        image_carti_jucatori(28) = forma_masa.image_carti_jucatori_28
        image_carti_jucatori(29) = forma_masa.image_carti_jucatori_29
        image_carti_jucatori(30) = forma_masa.image_carti_jucatori_30
        image_carti_jucatori(31) = forma_masa.image_carti_jucatori_31
        image_carti_jucatori(32) = forma_masa.image_carti_jucatori_32
        image_carti_jucatori(33) = forma_masa.image_carti_jucatori_33
        image_carti_jucatori(34) = forma_masa.image_carti_jucatori_34
        image_carti_jucatori(35) = forma_masa.image_carti_jucatori_35
        image_carti_jucatori(36) = forma_masa.image_carti_jucatori_36
        image_carti_jucatori(37) = forma_masa.image_carti_jucatori_37
        image_carti_jucatori(38) = forma_masa.image_carti_jucatori_38
        image_carti_jucatori(39) = forma_masa.image_carti_jucatori_39
        image_carti_jucatori(40) = forma_masa.image_carti_jucatori_40
        image_carti_jucatori(41) = forma_masa.image_carti_jucatori_41
        image_carti_jucatori(42) = forma_masa.image_carti_jucatori_42
        image_carti_jucatori(43) = forma_masa.image_carti_jucatori_43
        image_carti_jucatori(44) = forma_masa.image_carti_jucatori_44
        image_carti_jucatori(45) = forma_masa.image_carti_jucatori_45
        image_carti_jucatori(46) = forma_masa.image_carti_jucatori_46
        image_carti_jucatori(47) = forma_masa.image_carti_jucatori_47
        image_carti_jucatori(48) = forma_masa.image_carti_jucatori_48

        ' One discard picture box per seat, in slots 1 to 6, the same seat range used by
        ' vector_licitate and vector_facute.
        image_carti_decartate(1) = forma_masa.carti_decartate_1
        image_carti_decartate(2) = forma_masa.carti_decartate_2
        image_carti_decartate(3) = forma_masa.carti_decartate_3
        image_carti_decartate(4) = forma_masa.carti_decartate_4
        image_carti_decartate(5) = forma_masa.carti_decartate_5
        image_carti_decartate(6) = forma_masa.carti_decartate_6

        ' label_licitare, label_scor and label_facute each take 180 labels in slots 1 to 180. 180
        ' is 30 × 6, the largest game count times the largest seat count that this module handles.
        label_licitare(1) = forma_masa.label_licitare_1
        label_licitare(2) = forma_masa.label_licitare_2
        label_licitare(3) = forma_masa.label_licitare_3
        label_licitare(4) = forma_masa.label_licitare_4
        label_licitare(5) = forma_masa.label_licitare_5
        label_licitare(6) = forma_masa.label_licitare_6
        label_licitare(7) = forma_masa.label_licitare_7
        label_licitare(8) = forma_masa.label_licitare_8
        label_licitare(9) = forma_masa.label_licitare_9
        label_licitare(10) = forma_masa.label_licitare_10
        label_licitare(11) = forma_masa.label_licitare_11
        label_licitare(12) = forma_masa.label_licitare_12
        label_licitare(13) = forma_masa.label_licitare_13
        label_licitare(14) = forma_masa.label_licitare_14
        label_licitare(15) = forma_masa.label_licitare_15
        label_licitare(16) = forma_masa.label_licitare_16
        label_licitare(17) = forma_masa.label_licitare_17
        label_licitare(18) = forma_masa.label_licitare_18
        label_licitare(19) = forma_masa.label_licitare_19
        label_licitare(20) = forma_masa.label_licitare_20
        label_licitare(21) = forma_masa.label_licitare_21
        label_licitare(22) = forma_masa.label_licitare_22
        label_licitare(23) = forma_masa.label_licitare_23
        label_licitare(24) = forma_masa.label_licitare_24
        label_licitare(25) = forma_masa.label_licitare_25
        label_licitare(26) = forma_masa.label_licitare_26
        label_licitare(27) = forma_masa.label_licitare_27
        label_licitare(28) = forma_masa.label_licitare_28
        label_licitare(29) = forma_masa.label_licitare_29
        label_licitare(30) = forma_masa.label_licitare_30
        label_licitare(31) = forma_masa.label_licitare_31
        label_licitare(32) = forma_masa.label_licitare_32
        label_licitare(33) = forma_masa.label_licitare_33
        label_licitare(34) = forma_masa.label_licitare_34
        label_licitare(35) = forma_masa.label_licitare_35
        label_licitare(36) = forma_masa.label_licitare_36
        label_licitare(37) = forma_masa.label_licitare_37
        label_licitare(38) = forma_masa.label_licitare_38
        label_licitare(39) = forma_masa.label_licitare_39
        label_licitare(40) = forma_masa.label_licitare_40
        label_licitare(41) = forma_masa.label_licitare_41
        label_licitare(42) = forma_masa.label_licitare_42
        label_licitare(43) = forma_masa.label_licitare_43
        label_licitare(44) = forma_masa.label_licitare_44
        label_licitare(45) = forma_masa.label_licitare_45
        label_licitare(46) = forma_masa.label_licitare_46
        label_licitare(47) = forma_masa.label_licitare_47
        label_licitare(48) = forma_masa.label_licitare_48
        label_licitare(49) = forma_masa.label_licitare_49
        label_licitare(50) = forma_masa.label_licitare_50
        label_licitare(51) = forma_masa.label_licitare_51
        label_licitare(52) = forma_masa.label_licitare_52
        label_licitare(53) = forma_masa.label_licitare_53
        label_licitare(54) = forma_masa.label_licitare_54
        label_licitare(55) = forma_masa.label_licitare_55
        label_licitare(56) = forma_masa.label_licitare_56
        label_licitare(57) = forma_masa.label_licitare_57
        label_licitare(58) = forma_masa.label_licitare_58
        label_licitare(59) = forma_masa.label_licitare_59
        label_licitare(60) = forma_masa.label_licitare_60
        label_licitare(61) = forma_masa.label_licitare_61
        label_licitare(62) = forma_masa.label_licitare_62
        label_licitare(63) = forma_masa.label_licitare_63
        label_licitare(64) = forma_masa.label_licitare_64
        label_licitare(65) = forma_masa.label_licitare_65
        label_licitare(66) = forma_masa.label_licitare_66
        label_licitare(67) = forma_masa.label_licitare_67
        label_licitare(68) = forma_masa.label_licitare_68
        label_licitare(69) = forma_masa.label_licitare_69
        label_licitare(70) = forma_masa.label_licitare_70
        label_licitare(71) = forma_masa.label_licitare_71
        label_licitare(72) = forma_masa.label_licitare_72
        label_licitare(73) = forma_masa.label_licitare_73
        label_licitare(74) = forma_masa.label_licitare_74
        label_licitare(75) = forma_masa.label_licitare_75
        label_licitare(76) = forma_masa.label_licitare_76
        label_licitare(77) = forma_masa.label_licitare_77
        label_licitare(78) = forma_masa.label_licitare_78
        label_licitare(79) = forma_masa.label_licitare_79
        label_licitare(80) = forma_masa.label_licitare_80
        label_licitare(81) = forma_masa.label_licitare_81
        label_licitare(82) = forma_masa.label_licitare_82
        label_licitare(83) = forma_masa.label_licitare_83
        label_licitare(84) = forma_masa.label_licitare_84
        label_licitare(85) = forma_masa.label_licitare_85
        label_licitare(86) = forma_masa.label_licitare_86
        label_licitare(87) = forma_masa.label_licitare_87
        label_licitare(88) = forma_masa.label_licitare_88
        label_licitare(89) = forma_masa.label_licitare_89
        label_licitare(90) = forma_masa.label_licitare_90
        label_licitare(91) = forma_masa.label_licitare_91
        label_licitare(92) = forma_masa.label_licitare_92
        label_licitare(93) = forma_masa.label_licitare_93
        label_licitare(94) = forma_masa.label_licitare_94
        label_licitare(95) = forma_masa.label_licitare_95
        label_licitare(96) = forma_masa.label_licitare_96
        label_licitare(97) = forma_masa.label_licitare_97
        label_licitare(98) = forma_masa.label_licitare_98
        label_licitare(99) = forma_masa.label_licitare_99
        label_licitare(100) = forma_masa.label_licitare_100
        label_licitare(101) = forma_masa.label_licitare_101
        label_licitare(102) = forma_masa.label_licitare_102
        label_licitare(103) = forma_masa.label_licitare_103
        label_licitare(104) = forma_masa.label_licitare_104
        label_licitare(105) = forma_masa.label_licitare_105
        label_licitare(106) = forma_masa.label_licitare_106
        label_licitare(107) = forma_masa.label_licitare_107
        label_licitare(108) = forma_masa.label_licitare_108
        label_licitare(109) = forma_masa.label_licitare_109
        label_licitare(110) = forma_masa.label_licitare_110
        label_licitare(111) = forma_masa.label_licitare_111
        label_licitare(112) = forma_masa.label_licitare_112
        label_licitare(113) = forma_masa.label_licitare_113
        label_licitare(114) = forma_masa.label_licitare_114
        label_licitare(115) = forma_masa.label_licitare_115
        label_licitare(116) = forma_masa.label_licitare_116
        label_licitare(117) = forma_masa.label_licitare_117
        label_licitare(118) = forma_masa.label_licitare_118
        label_licitare(119) = forma_masa.label_licitare_119
        label_licitare(120) = forma_masa.label_licitare_120
        label_licitare(121) = forma_masa.label_licitare_121
        label_licitare(122) = forma_masa.label_licitare_122
        label_licitare(123) = forma_masa.label_licitare_123
        label_licitare(124) = forma_masa.label_licitare_124
        label_licitare(125) = forma_masa.label_licitare_125
        label_licitare(126) = forma_masa.label_licitare_126
        label_licitare(127) = forma_masa.label_licitare_127
        label_licitare(128) = forma_masa.label_licitare_128
        label_licitare(129) = forma_masa.label_licitare_129
        label_licitare(130) = forma_masa.label_licitare_130
        label_licitare(131) = forma_masa.label_licitare_131
        label_licitare(132) = forma_masa.label_licitare_132
        label_licitare(133) = forma_masa.label_licitare_133
        label_licitare(134) = forma_masa.label_licitare_134
        label_licitare(135) = forma_masa.label_licitare_135
        label_licitare(136) = forma_masa.label_licitare_136
        label_licitare(137) = forma_masa.label_licitare_137
        label_licitare(138) = forma_masa.label_licitare_138
        label_licitare(139) = forma_masa.label_licitare_139
        label_licitare(140) = forma_masa.label_licitare_140
        label_licitare(141) = forma_masa.label_licitare_141
        label_licitare(142) = forma_masa.label_licitare_142
        label_licitare(143) = forma_masa.label_licitare_143
        label_licitare(144) = forma_masa.label_licitare_144
        label_licitare(145) = forma_masa.label_licitare_145
        label_licitare(146) = forma_masa.label_licitare_146
        label_licitare(147) = forma_masa.label_licitare_147
        label_licitare(148) = forma_masa.label_licitare_148
        label_licitare(149) = forma_masa.label_licitare_149
        label_licitare(150) = forma_masa.label_licitare_150
        label_licitare(151) = forma_masa.label_licitare_151
        label_licitare(152) = forma_masa.label_licitare_152
        label_licitare(153) = forma_masa.label_licitare_153
        label_licitare(154) = forma_masa.label_licitare_154
        label_licitare(155) = forma_masa.label_licitare_155
        label_licitare(156) = forma_masa.label_licitare_156
        label_licitare(157) = forma_masa.label_licitare_157
        label_licitare(158) = forma_masa.label_licitare_158
        label_licitare(159) = forma_masa.label_licitare_159
        label_licitare(160) = forma_masa.label_licitare_160
        label_licitare(161) = forma_masa.label_licitare_161
        label_licitare(162) = forma_masa.label_licitare_162
        label_licitare(163) = forma_masa.label_licitare_163
        label_licitare(164) = forma_masa.label_licitare_164
        label_licitare(165) = forma_masa.label_licitare_165
        label_licitare(166) = forma_masa.label_licitare_166
        label_licitare(167) = forma_masa.label_licitare_167
        label_licitare(168) = forma_masa.label_licitare_168
        label_licitare(169) = forma_masa.label_licitare_169
        label_licitare(170) = forma_masa.label_licitare_170
        label_licitare(171) = forma_masa.label_licitare_171
        label_licitare(172) = forma_masa.label_licitare_172
        label_licitare(173) = forma_masa.label_licitare_173
        label_licitare(174) = forma_masa.label_licitare_174
        label_licitare(175) = forma_masa.label_licitare_175
        label_licitare(176) = forma_masa.label_licitare_176
        label_licitare(177) = forma_masa.label_licitare_177
        label_licitare(178) = forma_masa.label_licitare_178
        label_licitare(179) = forma_masa.label_licitare_179
        label_licitare(180) = forma_masa.label_licitare_180


        ' label_scor has the same 1 to 180 span as label_licitare. All three arrays are filled in
        ' the same numeric order, so slot k in each refers to the control with suffix k.
        label_scor(1) = forma_masa.label_scor_1
        label_scor(2) = forma_masa.label_scor_2
        label_scor(3) = forma_masa.label_scor_3
        label_scor(4) = forma_masa.label_scor_4
        label_scor(5) = forma_masa.label_scor_5
        label_scor(6) = forma_masa.label_scor_6
        label_scor(7) = forma_masa.label_scor_7
        label_scor(8) = forma_masa.label_scor_8
        label_scor(9) = forma_masa.label_scor_9
        label_scor(10) = forma_masa.label_scor_10
        label_scor(11) = forma_masa.label_scor_11
        label_scor(12) = forma_masa.label_scor_12
        label_scor(13) = forma_masa.label_scor_13
        label_scor(14) = forma_masa.label_scor_14
        label_scor(15) = forma_masa.label_scor_15
        label_scor(16) = forma_masa.label_scor_16
        label_scor(17) = forma_masa.label_scor_17
        label_scor(18) = forma_masa.label_scor_18
        label_scor(19) = forma_masa.label_scor_19
        label_scor(20) = forma_masa.label_scor_20
        label_scor(21) = forma_masa.label_scor_21
        label_scor(22) = forma_masa.label_scor_22
        label_scor(23) = forma_masa.label_scor_23
        label_scor(24) = forma_masa.label_scor_24
        label_scor(25) = forma_masa.label_scor_25
        label_scor(26) = forma_masa.label_scor_26
        label_scor(27) = forma_masa.label_scor_27
        label_scor(28) = forma_masa.label_scor_28
        label_scor(29) = forma_masa.label_scor_29
        label_scor(30) = forma_masa.label_scor_30
        label_scor(31) = forma_masa.label_scor_31
        label_scor(32) = forma_masa.label_scor_32
        label_scor(33) = forma_masa.label_scor_33
        label_scor(34) = forma_masa.label_scor_34
        label_scor(35) = forma_masa.label_scor_35
        label_scor(36) = forma_masa.label_scor_36
        label_scor(37) = forma_masa.label_scor_37
        label_scor(38) = forma_masa.label_scor_38
        label_scor(39) = forma_masa.label_scor_39
        label_scor(40) = forma_masa.label_scor_40
        label_scor(41) = forma_masa.label_scor_41
        label_scor(42) = forma_masa.label_scor_42
        label_scor(43) = forma_masa.label_scor_43
        label_scor(44) = forma_masa.label_scor_44
        label_scor(45) = forma_masa.label_scor_45
        label_scor(46) = forma_masa.label_scor_46
        label_scor(47) = forma_masa.label_scor_47
        label_scor(48) = forma_masa.label_scor_48
        label_scor(49) = forma_masa.label_scor_49
        label_scor(50) = forma_masa.label_scor_50
        label_scor(51) = forma_masa.label_scor_51
        label_scor(52) = forma_masa.label_scor_52
        label_scor(53) = forma_masa.label_scor_53
        label_scor(54) = forma_masa.label_scor_54
        label_scor(55) = forma_masa.label_scor_55
        label_scor(56) = forma_masa.label_scor_56
        label_scor(57) = forma_masa.label_scor_57
        label_scor(58) = forma_masa.label_scor_58
        label_scor(59) = forma_masa.label_scor_59
        label_scor(60) = forma_masa.label_scor_60
        label_scor(61) = forma_masa.label_scor_61
        label_scor(62) = forma_masa.label_scor_62
        label_scor(63) = forma_masa.label_scor_63
        label_scor(64) = forma_masa.label_scor_64
        label_scor(65) = forma_masa.label_scor_65
        label_scor(66) = forma_masa.label_scor_66
        label_scor(67) = forma_masa.label_scor_67
        label_scor(68) = forma_masa.label_scor_68
        label_scor(69) = forma_masa.label_scor_69
        label_scor(70) = forma_masa.label_scor_70
        label_scor(71) = forma_masa.label_scor_71
        label_scor(72) = forma_masa.label_scor_72
        label_scor(73) = forma_masa.label_scor_73
        label_scor(74) = forma_masa.label_scor_74
        label_scor(75) = forma_masa.label_scor_75
        label_scor(76) = forma_masa.label_scor_76
        label_scor(77) = forma_masa.label_scor_77
        label_scor(78) = forma_masa.label_scor_78
        label_scor(79) = forma_masa.label_scor_79
        label_scor(80) = forma_masa.label_scor_80
        label_scor(81) = forma_masa.label_scor_81
        label_scor(82) = forma_masa.label_scor_82
        label_scor(83) = forma_masa.label_scor_83
        label_scor(84) = forma_masa.label_scor_84
        label_scor(85) = forma_masa.label_scor_85
        label_scor(86) = forma_masa.label_scor_86
        label_scor(87) = forma_masa.label_scor_87
        label_scor(88) = forma_masa.label_scor_88
        label_scor(89) = forma_masa.label_scor_89
        label_scor(90) = forma_masa.label_scor_90
        label_scor(91) = forma_masa.label_scor_91
        label_scor(92) = forma_masa.label_scor_92
        label_scor(93) = forma_masa.label_scor_93
        label_scor(94) = forma_masa.label_scor_94
        label_scor(95) = forma_masa.label_scor_95
        label_scor(96) = forma_masa.label_scor_96
        label_scor(97) = forma_masa.label_scor_97
        label_scor(98) = forma_masa.label_scor_98
        label_scor(99) = forma_masa.label_scor_99
        label_scor(100) = forma_masa.label_scor_100
        label_scor(101) = forma_masa.label_scor_101
        label_scor(102) = forma_masa.label_scor_102
        label_scor(103) = forma_masa.label_scor_103
        label_scor(104) = forma_masa.label_scor_104
        label_scor(105) = forma_masa.label_scor_105
        label_scor(106) = forma_masa.label_scor_106
        label_scor(107) = forma_masa.label_scor_107
        label_scor(108) = forma_masa.label_scor_108
        label_scor(109) = forma_masa.label_scor_109
        label_scor(110) = forma_masa.label_scor_110
        label_scor(111) = forma_masa.label_scor_111
        label_scor(112) = forma_masa.label_scor_112
        label_scor(113) = forma_masa.label_scor_113
        label_scor(114) = forma_masa.label_scor_114
        label_scor(115) = forma_masa.label_scor_115
        label_scor(116) = forma_masa.label_scor_116
        label_scor(117) = forma_masa.label_scor_117
        label_scor(118) = forma_masa.label_scor_118
        label_scor(119) = forma_masa.label_scor_119
        label_scor(120) = forma_masa.label_scor_120
        label_scor(121) = forma_masa.label_scor_121
        label_scor(122) = forma_masa.label_scor_122
        label_scor(123) = forma_masa.label_scor_123
        label_scor(124) = forma_masa.label_scor_124
        label_scor(125) = forma_masa.label_scor_125
        label_scor(126) = forma_masa.label_scor_126
        label_scor(127) = forma_masa.label_scor_127
        label_scor(128) = forma_masa.label_scor_128
        label_scor(129) = forma_masa.label_scor_129
        label_scor(130) = forma_masa.label_scor_130
        label_scor(131) = forma_masa.label_scor_131
        label_scor(132) = forma_masa.label_scor_132
        label_scor(133) = forma_masa.label_scor_133
        label_scor(134) = forma_masa.label_scor_134
        label_scor(135) = forma_masa.label_scor_135
        label_scor(136) = forma_masa.label_scor_136
        label_scor(137) = forma_masa.label_scor_137
        label_scor(138) = forma_masa.label_scor_138
        label_scor(139) = forma_masa.label_scor_139
        label_scor(140) = forma_masa.label_scor_140
        label_scor(141) = forma_masa.label_scor_141
        label_scor(142) = forma_masa.label_scor_142
        label_scor(143) = forma_masa.label_scor_143
        label_scor(144) = forma_masa.label_scor_144
        label_scor(145) = forma_masa.label_scor_145
        label_scor(146) = forma_masa.label_scor_146
        label_scor(147) = forma_masa.label_scor_147
        label_scor(148) = forma_masa.label_scor_148
        label_scor(149) = forma_masa.label_scor_149
        label_scor(150) = forma_masa.label_scor_150
        label_scor(151) = forma_masa.label_scor_151
        label_scor(152) = forma_masa.label_scor_152
        label_scor(153) = forma_masa.label_scor_153
        label_scor(154) = forma_masa.label_scor_154
        label_scor(155) = forma_masa.label_scor_155
        label_scor(156) = forma_masa.label_scor_156
        label_scor(157) = forma_masa.label_scor_157
        label_scor(158) = forma_masa.label_scor_158
        label_scor(159) = forma_masa.label_scor_159
        label_scor(160) = forma_masa.label_scor_160
        label_scor(161) = forma_masa.label_scor_161
        label_scor(162) = forma_masa.label_scor_162
        label_scor(163) = forma_masa.label_scor_163
        label_scor(164) = forma_masa.label_scor_164
        label_scor(165) = forma_masa.label_scor_165
        label_scor(166) = forma_masa.label_scor_166
        label_scor(167) = forma_masa.label_scor_167
        label_scor(168) = forma_masa.label_scor_168
        label_scor(169) = forma_masa.label_scor_169
        label_scor(170) = forma_masa.label_scor_170
        label_scor(171) = forma_masa.label_scor_171
        label_scor(172) = forma_masa.label_scor_172
        label_scor(173) = forma_masa.label_scor_173
        label_scor(174) = forma_masa.label_scor_174
        label_scor(175) = forma_masa.label_scor_175
        label_scor(176) = forma_masa.label_scor_176
        label_scor(177) = forma_masa.label_scor_177
        label_scor(178) = forma_masa.label_scor_178
        label_scor(179) = forma_masa.label_scor_179
        label_scor(180) = forma_masa.label_scor_180

        ' This is the last of the three 180-label arrays. If its bound changes, the field
        ' declaration below must change with it; otherwise an assignment past the bound throws
        ' IndexOutOfRangeException.
        label_facute(1) = forma_masa.label_facute_1
        label_facute(2) = forma_masa.label_facute_2
        label_facute(3) = forma_masa.label_facute_3
        label_facute(4) = forma_masa.label_facute_4
        label_facute(5) = forma_masa.label_facute_5
        label_facute(6) = forma_masa.label_facute_6
        label_facute(7) = forma_masa.label_facute_7
        label_facute(8) = forma_masa.label_facute_8
        label_facute(9) = forma_masa.label_facute_9
        label_facute(10) = forma_masa.label_facute_10
        label_facute(11) = forma_masa.label_facute_11
        label_facute(12) = forma_masa.label_facute_12
        label_facute(13) = forma_masa.label_facute_13
        label_facute(14) = forma_masa.label_facute_14
        label_facute(15) = forma_masa.label_facute_15
        label_facute(16) = forma_masa.label_facute_16
        label_facute(17) = forma_masa.label_facute_17
        label_facute(18) = forma_masa.label_facute_18
        label_facute(19) = forma_masa.label_facute_19
        label_facute(20) = forma_masa.label_facute_20
        label_facute(21) = forma_masa.label_facute_21
        label_facute(22) = forma_masa.label_facute_22
        label_facute(23) = forma_masa.label_facute_23
        label_facute(24) = forma_masa.label_facute_24
        label_facute(25) = forma_masa.label_facute_25
        label_facute(26) = forma_masa.label_facute_26
        label_facute(27) = forma_masa.label_facute_27
        label_facute(28) = forma_masa.label_facute_28
        label_facute(29) = forma_masa.label_facute_29
        label_facute(30) = forma_masa.label_facute_30
        label_facute(31) = forma_masa.label_facute_31
        label_facute(32) = forma_masa.label_facute_32
        label_facute(33) = forma_masa.label_facute_33
        label_facute(34) = forma_masa.label_facute_34
        label_facute(35) = forma_masa.label_facute_35
        label_facute(36) = forma_masa.label_facute_36
        label_facute(37) = forma_masa.label_facute_37
        label_facute(38) = forma_masa.label_facute_38
        label_facute(39) = forma_masa.label_facute_39
        label_facute(40) = forma_masa.label_facute_40
        label_facute(41) = forma_masa.label_facute_41
        label_facute(42) = forma_masa.label_facute_42
        label_facute(43) = forma_masa.label_facute_43
        label_facute(44) = forma_masa.label_facute_44
        label_facute(45) = forma_masa.label_facute_45
        label_facute(46) = forma_masa.label_facute_46
        label_facute(47) = forma_masa.label_facute_47
        label_facute(48) = forma_masa.label_facute_48
        label_facute(49) = forma_masa.label_facute_49
        label_facute(50) = forma_masa.label_facute_50
        label_facute(51) = forma_masa.label_facute_51
        label_facute(52) = forma_masa.label_facute_52
        label_facute(53) = forma_masa.label_facute_53
        label_facute(54) = forma_masa.label_facute_54
        label_facute(55) = forma_masa.label_facute_55
        label_facute(56) = forma_masa.label_facute_56
        label_facute(57) = forma_masa.label_facute_57
        label_facute(58) = forma_masa.label_facute_58
        label_facute(59) = forma_masa.label_facute_59
        label_facute(60) = forma_masa.label_facute_60
        label_facute(61) = forma_masa.label_facute_61
        label_facute(62) = forma_masa.label_facute_62
        label_facute(63) = forma_masa.label_facute_63
        label_facute(64) = forma_masa.label_facute_64
        label_facute(65) = forma_masa.label_facute_65
        label_facute(66) = forma_masa.label_facute_66
        label_facute(67) = forma_masa.label_facute_67
        label_facute(68) = forma_masa.label_facute_68
        label_facute(69) = forma_masa.label_facute_69
        label_facute(70) = forma_masa.label_facute_70
        label_facute(71) = forma_masa.label_facute_71
        label_facute(72) = forma_masa.label_facute_72
        label_facute(73) = forma_masa.label_facute_73
        label_facute(74) = forma_masa.label_facute_74
        label_facute(75) = forma_masa.label_facute_75
        label_facute(76) = forma_masa.label_facute_76
        label_facute(77) = forma_masa.label_facute_77
        label_facute(78) = forma_masa.label_facute_78
        label_facute(79) = forma_masa.label_facute_79
        label_facute(80) = forma_masa.label_facute_80
        label_facute(81) = forma_masa.label_facute_81
        label_facute(82) = forma_masa.label_facute_82
        label_facute(83) = forma_masa.label_facute_83
        label_facute(84) = forma_masa.label_facute_84
        label_facute(85) = forma_masa.label_facute_85
        label_facute(86) = forma_masa.label_facute_86
        label_facute(87) = forma_masa.label_facute_87
        label_facute(88) = forma_masa.label_facute_88
        label_facute(89) = forma_masa.label_facute_89
        label_facute(90) = forma_masa.label_facute_90
        label_facute(91) = forma_masa.label_facute_91
        label_facute(92) = forma_masa.label_facute_92
        label_facute(93) = forma_masa.label_facute_93
        label_facute(94) = forma_masa.label_facute_94
        label_facute(95) = forma_masa.label_facute_95
        label_facute(96) = forma_masa.label_facute_96
        label_facute(97) = forma_masa.label_facute_97
        label_facute(98) = forma_masa.label_facute_98
        label_facute(99) = forma_masa.label_facute_99
        label_facute(100) = forma_masa.label_facute_100
        label_facute(101) = forma_masa.label_facute_101
        label_facute(102) = forma_masa.label_facute_102
        label_facute(103) = forma_masa.label_facute_103
        label_facute(104) = forma_masa.label_facute_104
        label_facute(105) = forma_masa.label_facute_105
        label_facute(106) = forma_masa.label_facute_106
        label_facute(107) = forma_masa.label_facute_107
        label_facute(108) = forma_masa.label_facute_108
        label_facute(109) = forma_masa.label_facute_109
        label_facute(110) = forma_masa.label_facute_110
        label_facute(111) = forma_masa.label_facute_111
        label_facute(112) = forma_masa.label_facute_112
        label_facute(113) = forma_masa.label_facute_113
        label_facute(114) = forma_masa.label_facute_114
        label_facute(115) = forma_masa.label_facute_115
        label_facute(116) = forma_masa.label_facute_116
        label_facute(117) = forma_masa.label_facute_117
        label_facute(118) = forma_masa.label_facute_118
        label_facute(119) = forma_masa.label_facute_119
        label_facute(120) = forma_masa.label_facute_120
        label_facute(121) = forma_masa.label_facute_121
        label_facute(122) = forma_masa.label_facute_122
        label_facute(123) = forma_masa.label_facute_123
        label_facute(124) = forma_masa.label_facute_124
        label_facute(125) = forma_masa.label_facute_125
        label_facute(126) = forma_masa.label_facute_126
        label_facute(127) = forma_masa.label_facute_127
        label_facute(128) = forma_masa.label_facute_128
        label_facute(129) = forma_masa.label_facute_129
        label_facute(130) = forma_masa.label_facute_130
        label_facute(131) = forma_masa.label_facute_131
        label_facute(132) = forma_masa.label_facute_132
        label_facute(133) = forma_masa.label_facute_133
        label_facute(134) = forma_masa.label_facute_134
        label_facute(135) = forma_masa.label_facute_135
        label_facute(136) = forma_masa.label_facute_136
        label_facute(137) = forma_masa.label_facute_137
        label_facute(138) = forma_masa.label_facute_138
        label_facute(139) = forma_masa.label_facute_139
        label_facute(140) = forma_masa.label_facute_140
        label_facute(141) = forma_masa.label_facute_141
        label_facute(142) = forma_masa.label_facute_142
        label_facute(143) = forma_masa.label_facute_143
        label_facute(144) = forma_masa.label_facute_144
        label_facute(145) = forma_masa.label_facute_145
        label_facute(146) = forma_masa.label_facute_146
        label_facute(147) = forma_masa.label_facute_147
        label_facute(148) = forma_masa.label_facute_148
        label_facute(149) = forma_masa.label_facute_149
        label_facute(150) = forma_masa.label_facute_150
        label_facute(151) = forma_masa.label_facute_151
        label_facute(152) = forma_masa.label_facute_152
        label_facute(153) = forma_masa.label_facute_153
        label_facute(154) = forma_masa.label_facute_154
        label_facute(155) = forma_masa.label_facute_155
        label_facute(156) = forma_masa.label_facute_156
        label_facute(157) = forma_masa.label_facute_157
        label_facute(158) = forma_masa.label_facute_158
        label_facute(159) = forma_masa.label_facute_159
        label_facute(160) = forma_masa.label_facute_160
        label_facute(161) = forma_masa.label_facute_161
        label_facute(162) = forma_masa.label_facute_162
        label_facute(163) = forma_masa.label_facute_163
        label_facute(164) = forma_masa.label_facute_164
        label_facute(165) = forma_masa.label_facute_165
        label_facute(166) = forma_masa.label_facute_166
        label_facute(167) = forma_masa.label_facute_167
        label_facute(168) = forma_masa.label_facute_168
        label_facute(169) = forma_masa.label_facute_169
        label_facute(170) = forma_masa.label_facute_170
        label_facute(171) = forma_masa.label_facute_171
        label_facute(172) = forma_masa.label_facute_172
        label_facute(173) = forma_masa.label_facute_173
        label_facute(174) = forma_masa.label_facute_174
        label_facute(175) = forma_masa.label_facute_175
        label_facute(176) = forma_masa.label_facute_176
        label_facute(177) = forma_masa.label_facute_177
        label_facute(178) = forma_masa.label_facute_178
        label_facute(179) = forma_masa.label_facute_179
        label_facute(180) = forma_masa.label_facute_180

        ' Four legend labels on the table form, in slots 1 to 4.
        label_legenda(1) = forma_masa.label_legenda_1
        label_legenda(2) = forma_masa.label_legenda_2
        label_legenda(3) = forma_masa.label_legenda_3
        label_legenda(4) = forma_masa.label_legenda_4

        ' One dealer marker per seat, in slots 1 to 6.
        image_dealer(1) = forma_masa.image_dealer_1
        image_dealer(2) = forma_masa.image_dealer_2
        image_dealer(3) = forma_masa.image_dealer_3
        image_dealer(4) = forma_masa.image_dealer_4
        image_dealer(5) = forma_masa.image_dealer_5
        image_dealer(6) = forma_masa.image_dealer_6


        ' One turn marker per seat, in slots 1 to 6, indexed in step with image_dealer.
        image_rand(1) = forma_masa.image_rand_1
        image_rand(2) = forma_masa.image_rand_2
        image_rand(3) = forma_masa.image_rand_3
        image_rand(4) = forma_masa.image_rand_4
        image_rand(5) = forma_masa.image_rand_5
        image_rand(6) = forma_masa.image_rand_6


        ' Unlike most arrays here, label_licitare_joc starts at slot 0 and runs to 8, so it holds
        ' nine labels. Loops over it must include slot 0.
        label_licitare_joc(0) = forma_masa.label_licitare_joc_0
        label_licitare_joc(1) = forma_masa.label_licitare_joc_1
        label_licitare_joc(2) = forma_masa.label_licitare_joc_2
        label_licitare_joc(3) = forma_masa.label_licitare_joc_3
        label_licitare_joc(4) = forma_masa.label_licitare_joc_4
        label_licitare_joc(5) = forma_masa.label_licitare_joc_5
        label_licitare_joc(6) = forma_masa.label_licitare_joc_6
        label_licitare_joc(7) = forma_masa.label_licitare_joc_7
        label_licitare_joc(8) = forma_masa.label_licitare_joc_8


        ' linie_orizontala also uses slot 0 and holds 33 GroupBox references, in slots 0 to 32.
        linie_orizontala(0) = forma_masa.linie_orizontala_0
        linie_orizontala(1) = forma_masa.linie_orizontala_1
        linie_orizontala(2) = forma_masa.linie_orizontala_2
        linie_orizontala(3) = forma_masa.linie_orizontala_3
        linie_orizontala(4) = forma_masa.linie_orizontala_4
        linie_orizontala(5) = forma_masa.linie_orizontala_5
        linie_orizontala(6) = forma_masa.linie_orizontala_6
        linie_orizontala(7) = forma_masa.linie_orizontala_7
        linie_orizontala(8) = forma_masa.linie_orizontala_8
        linie_orizontala(9) = forma_masa.linie_orizontala_9
        linie_orizontala(10) = forma_masa.linie_orizontala_10
        linie_orizontala(11) = forma_masa.linie_orizontala_11
        linie_orizontala(12) = forma_masa.linie_orizontala_12
        linie_orizontala(13) = forma_masa.linie_orizontala_13
        linie_orizontala(14) = forma_masa.linie_orizontala_14
        linie_orizontala(15) = forma_masa.linie_orizontala_15
        linie_orizontala(16) = forma_masa.linie_orizontala_16
        linie_orizontala(17) = forma_masa.linie_orizontala_17
        linie_orizontala(18) = forma_masa.linie_orizontala_18
        linie_orizontala(19) = forma_masa.linie_orizontala_19
        linie_orizontala(20) = forma_masa.linie_orizontala_20
        linie_orizontala(21) = forma_masa.linie_orizontala_21
        linie_orizontala(22) = forma_masa.linie_orizontala_22
        linie_orizontala(23) = forma_masa.linie_orizontala_23
        linie_orizontala(24) = forma_masa.linie_orizontala_24
        linie_orizontala(25) = forma_masa.linie_orizontala_25
        linie_orizontala(26) = forma_masa.linie_orizontala_26
        linie_orizontala(27) = forma_masa.linie_orizontala_27
        linie_orizontala(28) = forma_masa.linie_orizontala_28
        linie_orizontala(29) = forma_masa.linie_orizontala_29
        linie_orizontala(30) = forma_masa.linie_orizontala_30
        linie_orizontala(31) = forma_masa.linie_orizontala_31
        linie_orizontala(32) = forma_masa.linie_orizontala_32


        ' linie_verticala holds 20 labels, in slots 0 to 19, and also includes slot 0.
        linie_verticala(0) = forma_masa.linie_verticala_0
        linie_verticala(1) = forma_masa.linie_verticala_1
        linie_verticala(2) = forma_masa.linie_verticala_2
        linie_verticala(3) = forma_masa.linie_verticala_3
        linie_verticala(4) = forma_masa.linie_verticala_4
        linie_verticala(5) = forma_masa.linie_verticala_5
        linie_verticala(6) = forma_masa.linie_verticala_6
        linie_verticala(7) = forma_masa.linie_verticala_7
        linie_verticala(8) = forma_masa.linie_verticala_8
        linie_verticala(9) = forma_masa.linie_verticala_9
        linie_verticala(10) = forma_masa.linie_verticala_10
        linie_verticala(11) = forma_masa.linie_verticala_11
        linie_verticala(12) = forma_masa.linie_verticala_12
        linie_verticala(13) = forma_masa.linie_verticala_13
        linie_verticala(14) = forma_masa.linie_verticala_14
        linie_verticala(15) = forma_masa.linie_verticala_15
        linie_verticala(16) = forma_masa.linie_verticala_16
        linie_verticala(17) = forma_masa.linie_verticala_17
        linie_verticala(18) = forma_masa.linie_verticala_18
        linie_verticala(19) = forma_masa.linie_verticala_19

        ' label_joc spans slots 1 to 30, the same range over which vector_numar_jocuri is cleared,
        ' so one label exists for each game up to the six-player total of 30.
        label_joc(1) = forma_masa.label_joc_1
        label_joc(2) = forma_masa.label_joc_2
        label_joc(3) = forma_masa.label_joc_3
        label_joc(4) = forma_masa.label_joc_4
        label_joc(5) = forma_masa.label_joc_5
        label_joc(6) = forma_masa.label_joc_6
        label_joc(7) = forma_masa.label_joc_7
        label_joc(8) = forma_masa.label_joc_8
        label_joc(9) = forma_masa.label_joc_9
        label_joc(10) = forma_masa.label_joc_10
        label_joc(11) = forma_masa.label_joc_11
        label_joc(12) = forma_masa.label_joc_12
        label_joc(13) = forma_masa.label_joc_13
        label_joc(14) = forma_masa.label_joc_14
        label_joc(15) = forma_masa.label_joc_15
        label_joc(16) = forma_masa.label_joc_16
        label_joc(17) = forma_masa.label_joc_17
        label_joc(18) = forma_masa.label_joc_18
        label_joc(19) = forma_masa.label_joc_19
        label_joc(20) = forma_masa.label_joc_20
        label_joc(21) = forma_masa.label_joc_21
        label_joc(22) = forma_masa.label_joc_22
        label_joc(23) = forma_masa.label_joc_23
        label_joc(24) = forma_masa.label_joc_24
        label_joc(25) = forma_masa.label_joc_25
        label_joc(26) = forma_masa.label_joc_26
        label_joc(27) = forma_masa.label_joc_27
        label_joc(28) = forma_masa.label_joc_28
        label_joc(29) = forma_masa.label_joc_29
        label_joc(30) = forma_masa.label_joc_30

        ' Eighteen header labels in slots 1 to 18, all bound from forma_masa.
        label_cap_tabel(1) = forma_masa.label_cap_tabel_1
        label_cap_tabel(2) = forma_masa.label_cap_tabel_2
        label_cap_tabel(3) = forma_masa.label_cap_tabel_3
        label_cap_tabel(4) = forma_masa.label_cap_tabel_4
        label_cap_tabel(5) = forma_masa.label_cap_tabel_5
        label_cap_tabel(6) = forma_masa.label_cap_tabel_6
        label_cap_tabel(7) = forma_masa.label_cap_tabel_7
        label_cap_tabel(8) = forma_masa.label_cap_tabel_8
        label_cap_tabel(9) = forma_masa.label_cap_tabel_9
        label_cap_tabel(10) = forma_masa.label_cap_tabel_10
        label_cap_tabel(11) = forma_masa.label_cap_tabel_11
        label_cap_tabel(12) = forma_masa.label_cap_tabel_12
        label_cap_tabel(13) = forma_masa.label_cap_tabel_13
        label_cap_tabel(14) = forma_masa.label_cap_tabel_14
        label_cap_tabel(15) = forma_masa.label_cap_tabel_15
        label_cap_tabel(16) = forma_masa.label_cap_tabel_16
        label_cap_tabel(17) = forma_masa.label_cap_tabel_17
        label_cap_tabel(18) = forma_masa.label_cap_tabel_18

        ' Six player labels on the table form, in slots 1 to 6.
        label_jucator(1) = forma_masa.label_jucator_1
        label_jucator(2) = forma_masa.label_jucator_2
        label_jucator(3) = forma_masa.label_jucator_3
        label_jucator(4) = forma_masa.label_jucator_4
        label_jucator(5) = forma_masa.label_jucator_5
        label_jucator(6) = forma_masa.label_jucator_6

        ' Six table name labels in slots 1 to 6. These are separate controls from label_jucator.
        label_tabel_jucator(1) = forma_masa.label_tabel_jucator_1
        label_tabel_jucator(2) = forma_masa.label_tabel_jucator_2
        label_tabel_jucator(3) = forma_masa.label_tabel_jucator_3
        label_tabel_jucator(4) = forma_masa.label_tabel_jucator_4
        label_tabel_jucator(5) = forma_masa.label_tabel_jucator_5
        label_tabel_jucator(6) = forma_masa.label_tabel_jucator_6


        '' Initializarea vectorilor pentru formele de optiuni 
        optiune_punctare(1) = forma_optiuni.optiune_punctare_1
        ' Binding of the forma_optiuni arrays starts here. The two scoring buttons take slots 1
        ' and 2.
        optiune_punctare(2) = forma_optiuni.optiune_punctare_2

        ' optiune_joc(1) is the button that initializare_joc_nou tests to choose the order of
        ' vector_numar_jocuri. Until this line runs the slot is Nothing, and that test would throw
        ' NullReferenceException.
        optiune_joc(1) = forma_optiuni.optiune_joc_1
        optiune_joc(2) = forma_optiuni.optiune_joc_2

        ' Three animation buttons, in slots 1 to 3.
        optiune_animatie(1) = forma_optiuni.optiune_animatie_1
        optiune_animatie(2) = forma_optiuni.optiune_animatie_2
        optiune_animatie(3) = forma_optiuni.optiune_animatie_3

        ' Name labels for six players, in slots 1 to 6.
        label_nume_jucatori(1) = forma_optiuni.label_nume_jucatori_1
        label_nume_jucatori(2) = forma_optiuni.label_nume_jucatori_2
        label_nume_jucatori(3) = forma_optiuni.label_nume_jucatori_3
        label_nume_jucatori(4) = forma_optiuni.label_nume_jucatori_4
        label_nume_jucatori(5) = forma_optiuni.label_nume_jucatori_5
        label_nume_jucatori(6) = forma_optiuni.label_nume_jucatori_6

        ' text_nume_jucatori(k) is indexed in step with label_nume_jucatori(k), also 1 to 6.
        text_nume_jucatori(1) = forma_optiuni.text_nume_jucatori_1
        text_nume_jucatori(2) = forma_optiuni.text_nume_jucatori_2
        text_nume_jucatori(3) = forma_optiuni.text_nume_jucatori_3
        text_nume_jucatori(4) = forma_optiuni.text_nume_jucatori_4
        text_nume_jucatori(5) = forma_optiuni.text_nume_jucatori_5
        text_nume_jucatori(6) = forma_optiuni.text_nume_jucatori_6

        ' picture_carti takes 55 picture boxes in slots 1 to 55. That fills the declared bound of
        ' 55 completely, except for slot 0.
        picture_carti(1) = forma_optiuni.picture_carti_1
        picture_carti(2) = forma_optiuni.picture_carti_2
        picture_carti(3) = forma_optiuni.picture_carti_3
        picture_carti(4) = forma_optiuni.picture_carti_4
        picture_carti(5) = forma_optiuni.picture_carti_5
        picture_carti(6) = forma_optiuni.picture_carti_6
        picture_carti(7) = forma_optiuni.picture_carti_7
        picture_carti(8) = forma_optiuni.picture_carti_8
        picture_carti(9) = forma_optiuni.picture_carti_9
        picture_carti(10) = forma_optiuni.picture_carti_10
        picture_carti(11) = forma_optiuni.picture_carti_11
        picture_carti(12) = forma_optiuni.picture_carti_12
        picture_carti(13) = forma_optiuni.picture_carti_13
        picture_carti(14) = forma_optiuni.picture_carti_14
        picture_carti(15) = forma_optiuni.picture_carti_15
        picture_carti(16) = forma_optiuni.picture_carti_16
        picture_carti(17) = forma_optiuni.picture_carti_17
        picture_carti(18) = forma_optiuni.picture_carti_18
        picture_carti(19) = forma_optiuni.picture_carti_19
        picture_carti(20) = forma_optiuni.picture_carti_20
        picture_carti(21) = forma_optiuni.picture_carti_21
        picture_carti(22) = forma_optiuni.picture_carti_22
        picture_carti(23) = forma_optiuni.picture_carti_23
        picture_carti(24) = forma_optiuni.picture_carti_24
        picture_carti(25) = forma_optiuni.picture_carti_25
        picture_carti(26) = forma_optiuni.picture_carti_26
        picture_carti(27) = forma_optiuni.picture_carti_27
        picture_carti(28) = forma_optiuni.picture_carti_28
        picture_carti(29) = forma_optiuni.picture_carti_29
        picture_carti(30) = forma_optiuni.picture_carti_30
        picture_carti(31) = forma_optiuni.picture_carti_31
        picture_carti(32) = forma_optiuni.picture_carti_32
        picture_carti(33) = forma_optiuni.picture_carti_33
        picture_carti(34) = forma_optiuni.picture_carti_34
        picture_carti(35) = forma_optiuni.picture_carti_35
        picture_carti(36) = forma_optiuni.picture_carti_36
        picture_carti(37) = forma_optiuni.picture_carti_37
        picture_carti(38) = forma_optiuni.picture_carti_38
        picture_carti(39) = forma_optiuni.picture_carti_39
        picture_carti(40) = forma_optiuni.picture_carti_40
        picture_carti(41) = forma_optiuni.picture_carti_41
        picture_carti(42) = forma_optiuni.picture_carti_42
        picture_carti(43) = forma_optiuni.picture_carti_43
        picture_carti(44) = forma_optiuni.picture_carti_44
        picture_carti(45) = forma_optiuni.picture_carti_45
        picture_carti(46) = forma_optiuni.picture_carti_46
        picture_carti(47) = forma_optiuni.picture_carti_47
        picture_carti(48) = forma_optiuni.picture_carti_48
        picture_carti(49) = forma_optiuni.picture_carti_49
        picture_carti(50) = forma_optiuni.picture_carti_50
        picture_carti(51) = forma_optiuni.picture_carti_51
        picture_carti(52) = forma_optiuni.picture_carti_52
        picture_carti(53) = forma_optiuni.picture_carti_53
        picture_carti(54) = forma_optiuni.picture_carti_54
        picture_carti(55) = forma_optiuni.picture_carti_55

    End Sub

    ''' <summary>
    ''' Fields default to 0, which is outside the 1 to 3 range named in its own comment, until
    ''' something assigns this field.
    ''' </summary>
    Public pachet_carti_ales As Byte ''retine o valoare 1,2 sau 3 corespunzatoare tipului de carti de joc selectat
    ''' <summary>
    ''' Most of the work in initializare_joc_nou depends on this value. The first seat is drawn from
    ''' 1 to nr_jucatori, nr_total_jocuri becomes 3 × nr_jucatori + 12, and a value above 6 would
    ''' push the writes to vector_numar_jocuri past slot 30.
    ''' </summary>
    Public nr_jucatori As Byte ''numarul de jucatori in jocul actual
    ''' <summary>
    ''' initializare_joc_nou sets this to True only after verificare_joc_inceput has run. Nothing in
    ''' this module sets it back to False.
    ''' </summary>
    Public joc_inceput As Boolean ''true daca s-a inceput'un joc
    ''' <summary>
    ''' Copied from primul when a match starts, so the two begin equal.
    ''' </summary>
    Public prima_mana As Byte '' retine pozitia de unde incepe prima mana(necesar pt tip jocul normal)
    ''' <summary>
    ''' A random seat from 1 to nr_jucatori, drawn once per match in initializare_joc_nou.
    ''' </summary>
    Public primul As Byte '' retine pozitia jucatorului ce primeste prima sa carte in prima mana 
    ''' <summary>
    ''' As set here, this is the seat before primul going round the table: primul − 1, or
    ''' nr_jucatori when primul is 1.
    ''' </summary>
    Public ultimul As Byte '' retine pozitia jucatorului primul in primul 
    ''' <summary>
    ''' Derived as 3 × nr_jucatori + 12, which gives 21 for three players up to 30 for six. It is
    ''' also the last slot of vector_numar_jocuri that initializare_joc_nou fills.
    ''' </summary>
    Public nr_total_jocuri As Byte '' numarul total de jocuri realizate intr-un intreg meci
    ''' <summary>
    ''' Reset to 0 at the start of each match, before the table is cleared and drawn again.
    ''' </summary>
    Public contor_joc As Byte '' nr curent al jocului aflat pe masa
    Public joc_curent As Byte '' nr jocului ce se va juca curent pe masa = vector_joc(contor_joc)
    Public atu As Byte '' culoarea carte din mana curenta pe masa     
    Public jucator_curent As Byte '' retine pozitia jucatorului curent
    ''' <summary>
    ''' The bound of 30 gives slots 0 to 30. After initializare_joc_nou, slots 1 to nr_total_jocuri
    ''' hold counts from 1 to 8, higher slots hold 0, and slot 0 is left untouched.
    ''' </summary>
    Public vector_numar_jocuri(30) As Byte '' numarul de mani jucate in fiecare joc
    ''' <summary>
    ''' A two-dimensional Byte array with bounds 6 and 8, so its indices run 0 to 6 by 0 to 8.
    ''' </summary>
    Public carti_jucatori(6, 8) As Byte '' matricea cartilor fiecarui jucator
    ''' <summary>
    ''' The bound of 6 gives slots 0 to 6, enough for seats numbered 1 to 6.
    ''' </summary>
    Public vector_licitate(6) As Byte '' vectorul numarului de mani licitate de fiecare jucator in partida curenta
    ''' <summary>
    ''' Uses the same seat indexing as vector_licitate.
    ''' </summary>
    Public vector_facute(6) As Byte '' vectorul numarului de mani facute de fiecare jucator in partida curenta
    ''' <summary>
    ''' The bound of 3 gives four slots, 0 to 3.
    ''' </summary>
    Public culoare_jucata(3) As Byte '' vectorului culorilor jucate in mana curenta 
    ''' <summary>
    ''' Also has four slots, 0 to 3, matching culoare_jucata.
    ''' </summary>
    Public popa_major(3) As Byte '' vectorul cartilor cu valoarea cea mai mare dintr-o culoare
    ''' <summary>
    ''' One entry per seat, in slots 0 to 6.
    ''' </summary>
    Public vector_carti_date(6) As Byte '' vectorul cartilor cate ii sunt date fiecaruit jucator(util numai in tipul de joc renunta-le)

    ''Vectorii de parte grafica 
    Public image_carti_jucatori(48) As PictureBox '' vectorul de reprezentare a imaginilor cu cartile jucatorilor
    ''' <summary>
    ''' Bound 6; initializare_vectori_grafici fills slots 1 to 6 and leaves slot 0 as Nothing.
    ''' </summary>
    Public image_carti_decartate(6) As PictureBox '' vectorul de reprezentare a imaginilor cu cartile jucatorilor decartate pe masa si punctaje
    ''' <summary>
    ''' All three 180-bound label arrays are filled from 1 to 180 by initializare_vectori_grafici,
    ''' which leaves slot 0 as Nothing.
    ''' </summary>
    Public label_licitare(180) As Label ''  vectorul de reprezentare a licitarilor, galbenuseeli, punctajelor si vectorului de puteri
    ''' <summary>
    ''' Same bound and fill range as label_licitare.
    ''' </summary>
    Public label_facute(180) As Label ''  vectorul de reprezentare a licitarilor,galbenuseeli, punctajelor de pe masa si a vectorului 
    ''' <summary>
    ''' Same bound and fill range as label_licitare and label_facute.
    ''' </summary>
    Public label_scor(180) As Label ''  vectorul de reprezentare a licitarilor, galbenuseeli, punctajelor de pe masa si a vectorului
    ''' <summary>
    ''' Only slots 3 to 6 are bound, from forma_top; slots 0 to 2 stay Nothing.
    ''' </summary>
    Public label_nume_jucator(6) As Label ''  vectorul de reprezentare al  numelui jucatorilor in tabelul de punctaj => Setari_imagini
    ''' <summary>
    ''' Bound from forma_top in slots 3 to 6, like label_nume_jucator.
    ''' </summary>
    Public label_punctaj_maxim(6) As Label '' vectorul de reprezentare al punctajului maxim de joc in tabelul de punctaj => Setari_imagini
    ''' <summary>
    ''' Bound from forma_top in slots 3 to 6.
    ''' </summary>
    Public label_victorii(6) As Label '' vectorul de reprezentare al nr victoriilor in tabelul de punctaj => Setari_imagini
    ''' <summary>
    ''' Bound from forma_top in slots 3 to 6.
    ''' </summary>
    Public label_infrangeri(6) As Label '' vectorul de reprezentare al infrangerilor in tabelul de punctaj => Setari_imagini
    ''' <summary>
    ''' Bound from forma_top in slots 3 to 6.
    ''' </summary>
    Public label_intrerupte(6) As Label '' vectorul de reprezentare al intreruperilor in tabelul de punctaj => Setari_imagini
    ''' <summary>
    ''' The last of the forma_top arrays, also bound only in slots 3 to 6.
    ''' </summary>
    Public label_total_jocuri(6) As Label '' -- II -- total jocuri in tabelul de punctaj => Setari_imagini
    ''' <summary>
    ''' Bound 4; slots 1 to 4 are filled from forma_masa.
    ''' </summary>
    Public label_legenda(4) As Label '' bloacul de legenda-"Rand"-"Dealer"-"Pachet carti" de jos => Setari_imagini
    ''' <summary>
    ''' Slots 1 to 6 are filled from forma_masa.
    ''' </summary>
    Public label_tabel_jucator(6) As Label '' vectorul de reprezentare al numelui jucatorilor in capul fiecarui tabel de punctaj_jucatori => Setari_imagini
    ''' <summary>
    ''' Slots 1 to 6 are filled from forma_optiuni.
    ''' </summary>
    Public label_nume_jucatori(6) As Label '' vectorul de reprezentare a numelor jucatorilor in forma de Setari_imagini
    ''' <summary>
    ''' Slots 1 and 2 are bound; slot 0 stays Nothing.
    ''' </summary>
    Public optiune_punctare(2) As RadioButton '' bloacul optiunilor punctaj => Setari_imagini
    ''' <summary>
    ''' Slots 1 and 2 are bound. In this module initializare_joc_nou reads only the Checked state of
    ''' slot 1.
    ''' </summary>
    Public optiune_joc(2) As RadioButton '' bloacul optiunilor tip joc => Setari_imagini
    ''' <summary>
    ''' Slots 1 to 3 are bound from forma_optiuni.
    ''' </summary>
    Public optiune_animatie(3) As RadioButton '' bloacul optiunilor animatie => Setari_imagini
    ''' <summary>
    ''' Text boxes 1 to 6 from forma_optiuni, indexed in step with label_nume_jucatori.
    ''' </summary>
    Public text_nume_jucatori(6) As TextBox '' vectorul de reprezentare in forma de Setari_imagini a numelor jucatorilor => Setari_imagini
    ''' <summary>
    ''' Bound 18; every slot from 1 to 18 is filled from forma_masa.
    ''' </summary>
    Public label_cap_tabel(18) As Label '' vectorul de reprezentare al capului de tabel din tabelele de punctaj_jucatori => Setari_imagini
    ''' <summary>
    ''' Bound 30, like vector_numar_jocuri, and filled in slots 1 to 30.
    ''' </summary>
    Public label_joc(30) As Label '' vectorul de reprezentare al numarului de mani facute in fiecare joc 
    ''' <summary>
    ''' Bound 8 with slot 0 in use, giving nine labels in slots 0 to 8.
    ''' </summary>
    Public label_licitare_joc(8) As Label '' vectorul de reprezentare a numarului de mani licitate in fiecare joc(tabelul de punctaj_jucatori)
    ''' <summary>
    ''' Typed as GroupBox, not Label, so every control stored here must be a GroupBox. Slots 0 to 32
    ''' are all bound.
    ''' </summary>
    Public linie_orizontala(32) As GroupBox '' vectorul de reprezentare a liniilor orizontale de separatie a nr jocului,numelui jucatorului,licitari, facute, puncte dela un jucator la altul
    ''' <summary>
    ''' Typed as Label; slots 0 to 19 are all bound.
    ''' </summary>
    Public linie_verticala(19) As Label '' vectorul de reprezentare a liniilor verticale de separatie a numelui jucatorului,licitari, facute, puncte dela un jucator la altul
    ''' <summary>
    ''' Six dealer markers, in slots 1 to 6.
    ''' </summary>
    Public image_dealer(6) As PictureBox '' vectorul de reprezentare a pozitiei dealerului curent
    ''' <summary>
    ''' Six turn markers, in slots 1 to 6, parallel to image_dealer.
    ''' </summary>
    Public image_rand(6) As PictureBox '' vectorul de reprezentare a pozitiei randului curent
    ''' <summary>
    ''' Bound 55; slots 1 to 55 are filled from forma_optiuni.
    ''' </summary>
    Public picture_carti(55) As PictureBox ''  vectorul de reprezentare a cartilor ce pot fi alese pt jocul nou
    ''' <summary>
    ''' Six Label references from forma_masa, in slots 1 to 6, with slot 0 left as Nothing.
    ''' </summary>
    Public label_jucator(6) As Label

End Module
