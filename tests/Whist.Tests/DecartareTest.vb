''' <summary>
''' Tests card play: a human card that breaks the follow-suit or trump rule is refused, a trick goes
''' to the highest trump or else the highest card of the led suit, and a computer player that still
''' needs a trick picks its card; suit is the card code Mod 4.
''' </summary>
Public Class DecartareTest
    Inherits Masa

    <Fact>
    Public Sub omul_nu_poate_lasa_culoarea_ceruta_nici_atuul()
        Pornire()
        Runda(3, 2)
        ' Trump 41 is suit 1 and player 2's lead 50 is suit 2.
        atu = 41
        prima_mana = 2
        vector_carti_date(2) = 50
        ceas.Start()

        ' Holding 34 of suit 2, clicking 31 (suit 3) in slot 2 is refused with one dialog.
        Impart(1, "34 31")
        Clic(image_carti_jucatori(2))
        Assert.Single(dialoguri)
        Assert.Equal(31, CInt(carti_jucatori(1, 2)))

        ' Without suit 2 but with trump 33, playing 31 is still refused.
        Impart(1, "33 31")
        Clic(image_carti_jucatori(2))
        Assert.Equal(2, dialoguri.Count)
        Assert.Equal(31, CInt(carti_jucatori(1, 2)))

        Clic(image_carti_jucatori(1))
        Assert.Equal(2, dialoguri.Count)
        Assert.True(decartare_carte)
        Assert.Equal({33, 0}, {CInt(vector_carti_date(1)), CInt(carti_jucatori(1, 1))})
        Assert.False(image_carti_jucatori(1).Visible)
        Assert.Same(picture_carti(33).Image, image_carti_decartate(1).Image)
    End Sub

    ''' <summary>Atu e de culoarea 1; jucatorul 2 deschide cu 50 (culoarea 2).</summary>
    <Theory>
    <InlineData("33 35", "45 39", 33, 45, 1)>
    <InlineData("51 43", "42 30", 51, 42, 2)>
    Public Sub levata_o_ia_atuul_cel_mai_mare_altfel_cartea_cea_mai_mare_din_culoare(mana_3 As String, mana_om As String, carte_3 As Integer, carte_om As Integer, castigator As Integer)
        Pornire()
        Runda(3, 2)
        atu = 41
        prima_mana = 2
        Impart(2, "0 50")
        Impart(3, mana_3)
        Impart(1, mana_om)
        ceas.Start()
        motor_decartare()
        Assert.Equal({50, carte_3, carte_om}, {CInt(vector_carti_date(2)), CInt(vector_carti_date(3)), CInt(vector_carti_date(1))})
        ' In row 1 both players trump and 45 beats 33; in row 2 nobody trumps and 50 beats 42 in
        ' suit 2.
        cine_le_ia()
        Assert.Equal(castigator, CInt(prima_mana))
        Assert.Equal(1, CInt(vector_facute(castigator)))
        Assert.Equal("1", label_facute(castigator).Text)
    End Sub

    ''' <summary>Calculatorul (jucatorul 2) mai vrea o levata; 0 e un loc gol in mana.</summary>
    <Theory>
    <InlineData(41, 3, "38 0 33", 0, 38)>
    <InlineData(0, 8, "32 44 51", 36, 44)>
    Public Sub calculatorul_care_mai_vrea_levate_deschide_cu_cartea_singura_si_fara_atu_incearca_sa_ia(atu_runda As Byte, carti As Byte, mana As String, carte_deschisa As Byte, asteptat As Integer)
        Pornire()
        Runda(3, carti)
        atu = atu_runda
        prima_mana = If(carte_deschisa = 0, 2, 1)
        vector_carti_date(1) = carte_deschisa
        vector_licitate(2) = 1
        Impart(2, mana)
        ' Player 2 bid 1 and has no trick yet; in row 2 only 44 of suit 0 beats the lead 36, and
        ' 32 would lose.
        decartare_robot(2)
        Assert.Equal(asteptat, CInt(vector_carti_date(2)))
    End Sub

End Class
