''' <summary>
''' Tests dealing: hands and trump card are distinct codes from the top 8n of the deck, each hand is
''' sorted into suit runs, trump exists only below 8 cards, and card faces follow the face-up
''' option.
''' </summary>
Public Class ImpartireTest
    Inherits Masa

    <Theory>
    <InlineData(4, 5)>
    <InlineData(6, 8)>
    Public Sub impartirea_da_carti_distincte_grupate_pe_culori_si_atu_doar_sub_8_carti(n As Byte, carti As Byte)
        Pornire()
        Runda(n, carti)
        impartire_carti_si_atu()

        Dim maini = Enumerable.Range(1, n).Select(Function(j) Enumerable.Range(1, carti).Select(Function(k) CInt(carti_jucatori(j, k))).ToList()).ToList()
        Dim toate = maini.SelectMany(Function(m) m).Concat(If(carti = 8, {}, {CInt(atu)})).ToList()
        Assert.Equal(toate.Count, toate.Distinct().Count())
        ' A deck for n players spans codes 53 - 8n to 52, so 21 to 52 for n = 4.
        Assert.All(toate, Sub(c) Assert.InRange(c, 53 - n * 8, 52))
        Assert.Equal(carti = 8, atu = 0)
        Assert.Same(picture_carti(If(carti = 8, 55, atu)).Image, masa.image_carti_atu.Image)
        For Each mana In maini
            Dim culori = mana.Select(Function(c) c Mod 4).ToList()
            ' Suit changes equal distinct suits, so each suit forms one run; the next check makes
            ' codes fall inside a run.
            Assert.Equal(culori.Distinct().Count(), Enumerable.Range(0, carti).Count(Function(k) k = 0 OrElse culori(k) <> culori(k - 1)))
            Assert.All(Enumerable.Range(1, carti - 1), Sub(k) Assert.True(culori(k) <> culori(k - 1) OrElse mana(k) < mana(k - 1)))
        Next
        For j = 1 To n
            For k = 1 To 8
                Dim imagine = image_carti_jucatori((j - 1) * 8 + k)
                Assert.Equal(k <= carti, imagine.Visible)
                If k <= carti Then Assert.Same(picture_carti(If(j = 1, carti_jucatori(1, k), 55)).Image, imagine.Image)
            Next
        Next
    End Sub

    <Fact>
    Public Sub cu_cartile_pe_frunte_runda_de_1_arata_cartile_celorlalti_dar_nu_pe_a_lui()
        Pornire()
        optiuni.optiune_joc_frunte.Checked = True
        Runda(3, 1)
        impartire_carti_si_atu()
        Assert.Same(picture_carti(55).Image, image_carti_jucatori(1).Image)
        ' Slots 9 and 17 are the first slots of players 2 and 3, (j - 1) * 8 + 1.
        Assert.Same(picture_carti(carti_jucatori(2, 1)).Image, image_carti_jucatori(9).Image)
        Assert.Same(picture_carti(carti_jucatori(3, 1)).Image, image_carti_jucatori(17).Image)
    End Sub

End Class
