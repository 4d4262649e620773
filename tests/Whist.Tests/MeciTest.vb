''' <summary>
''' Tests whole matches: the score table laid out for 3 to 6 players in either round order, a full
''' 3-player match run to its end with the result saved to whist_top.txt and shown, and a quit match
''' counted as interrupted. The Masa timer plays player 1 and closes dialogs, so the match started
''' in the second test finishes inside the menu click.
''' </summary>
Public Class MeciTest
    Inherits Masa

    <Theory>
    <InlineData(3, True)>
    <InlineData(4, False)>
    <InlineData(5, True)>
    <InlineData(6, False)>
    Public Sub joc_nou_deseneaza_tabelul_pentru_n_jucatori_cu_rundele_alese(n As Byte, joc_1_8_1 As Boolean)
        Pornire()
        If joc_1_8_1 Then optiuni.optiune_joc_1.Checked = True Else optiuni.optiune_joc_2.Checked = True
        nr_jucatori = n
        initializare_joc_nou()

        Dim capat As Byte = If(joc_1_8_1, 1, 8), mijloc As Byte = If(joc_1_8_1, 8, 1)
        Dim spre_mijloc = Enumerable.Range(2, 6).Select(Function(k) CByte(If(joc_1_8_1, k, 9 - k))).ToList()
        ' n rounds at the end size, sizes climbing to the middle, n rounds at the middle size,
        ' back down, n at the end: 3n + 12 rounds, so 21 for n = 3 and 30 for n = 6.
        Dim runde = Enumerable.Repeat(capat, n).Concat(spre_mijloc).Concat(Enumerable.Repeat(mijloc, n)).Concat(spre_mijloc.AsEnumerable().Reverse()).Concat(Enumerable.Repeat(capat, n)).ToList()
        Assert.Equal(runde.Count, CInt(nr_total_jocuri))
        ' Slots past the last round stay 0; index 0 is unused.
        Assert.Equal(runde.Concat(Enumerable.Repeat(CByte(0), 30 - runde.Count)), vector_numar_jocuri.Skip(1))
        Assert.Equal(runde.Select(Function(r) CStr(r)), Enumerable.Range(1, runde.Count).Select(Function(k) label_joc(k).Text))
        Assert.All(Enumerable.Range(1, 30), Sub(k) Assert.Equal(k <= runde.Count, label_joc(k).Visible))
        Assert.All(Enumerable.Range(1, 6), Sub(k) Assert.Equal(k <= n, label_tabel_jucator(k).Visible AndAlso label_jucator(k).Visible))
        Assert.All(Enumerable.Range(1, 18), Sub(k) Assert.Equal(k <= 3 * n, label_cap_tabel(k).Visible))
        ' Each missing player takes 70 px off the width: 910 for n = 3.
        Assert.Equal(1120 - (6 - n) * 70, masa.Width)
        Dim ultima_linie = linie_orizontala(32 - (6 - n) * 3)
        Assert.True(ultima_linie.Visible)
        Assert.All(label_legenda.Skip(1), Sub(legenda)
                                              Assert.True(legenda.Visible)
                                              Assert.InRange(legenda.Top, ultima_linie.Bottom, masa.ClientSize.Height - legenda.Height)
                                          End Sub)
        Assert.All({optiuni.frame_punctare, optiuni.frame_nume_jucatori, optiuni.frame_tip_joc, optiuni.optiune_joc_frunte, optiuni.optiune_premiere, optiuni.optiune_repetare}, Sub(c) Assert.False(c.Enabled))
        Assert.True(joc_inceput)
    End Sub

    <Fact>
    Public Sub meciul_se_incheie_cu_castigatorul_salvat_si_aratat_in_statistica()
        Pornire()
        optiuni.optiune_repetare.Checked = True
        ' Nimeni nu-si face licitatia in prima mana, deci se reimparte; mana noua nu mosteneste
        ' culorile jucate in cea aruncata.
        Array.Clear(vector_carti_date, 0, vector_carti_date.Length)
        Dim repetata = False, culori_la_repetare As Byte() = Nothing
        ' The handler spoils the first deal once player 1 has played, then records culoare_jucata
        ' at the first tick after the re-deal resets the tricks.
        AddHandler ceas.Tick, Sub()
                                  If Not repetata AndAlso vector_carti_date(1) <> 0 Then
                                      repetata = True
                                      For j = 1 To 3
                                          ' Nine tricks cannot match any bid in rounds of at most
                                          ' 8 cards, so every bid fails.
                                          vector_facute(j) = 9
                                      Next
                                  ElseIf repetata AndAlso culori_la_repetare Is Nothing AndAlso vector_facute(1) = 0 Then
                                      culori_la_repetare = culoare_jucata.ToArray()
                                  End If
                              End Sub
        ceas.Start()
        masa.menu_jucatori_3.PerformClick()
        Assert.Equal(New Byte() {0, 0, 0, 0}, culori_la_repetare)

        Dim scoruri = Enumerable.Range(1, 3).Select(Function(j) CInt(label_scor(20 * 6 + j).Text)).ToList()
        ' LastIndexOf gives a tie to the higher-numbered player.
        Dim maxim = scoruri.Max(), castigator = scoruri.LastIndexOf(maxim) + 1
        Dim top_salvat = IO.File.ReadAllLines(Cale("whist_top.txt"))
        Assert.Equal(CStr(Math.Max(maxim, 0)), top_salvat(0))
        Assert.Equal(If(maxim > 0, label_jucator(castigator).Text, ""), top_salvat(4))
        Assert.Equal({If(castigator = 1, "1", "0"), If(castigator = 1, "0", "1"), "0", "1"}, {top_salvat(8), top_salvat(12), top_salvat(16), top_salvat(20)})
        Assert.True(top.Visible)
        Assert.False(masa.Enabled)
        Assert.Equal({top_salvat(0), "1"}, {top.label_punctaj_maxim_3.Text, top.label_total_jocuri_3.Text})
        Assert.False(joc_inceput)
        ' Ce a blocat inceputul meciului, sfarsitul deblocheaza.
        Assert.All({optiuni.frame_punctare, optiuni.frame_nume_jucatori, optiuni.frame_tip_joc, optiuni.optiune_joc_frunte, optiuni.optiune_premiere, optiuni.optiune_repetare}, Sub(c) Assert.True(c.Enabled))
        ' Cu "repetare", fiecare runda punctata are cel putin o licitatie facuta.
        Assert.All(Enumerable.Range(0, 21), Sub(r) Assert.Contains(Enumerable.Range(1, 3).Select(Function(j) label_scor(r * 6 + j).BackColor), Function(c) c = Drawing.Color.Green OrElse c = Drawing.Color.Magenta))
    End Sub

    <Fact>
    Public Sub iesirea_din_meci_il_numara_intrerupt_si_in_total()
        Pornire()
        nr_jucatori = 4
        initializare_joc_nou()
        verificare_joc_inceput()
        Dim top_salvat = IO.File.ReadAllLines(Cale("whist_top.txt"))
        Assert.Equal({"1", "1"}, {top_salvat(17), top_salvat(21)})
        Assert.Equal({"1", "1"}, {top.label_intrerupte_4.Text, top.label_total_jocuri_4.Text})
    End Sub

End Class
