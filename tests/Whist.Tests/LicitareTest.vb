''' <summary>
''' Tests computer bidding for hand sizes 1 to 8 and the rule that the last bidder may not bring the
''' bid total to the number of cards, with the human or a computer bidding last.
''' </summary>
Public Class LicitareTest
    Inherits Masa

    ''' <summary>Atu e de culoarea 1 (29, 33, ... 49); jucatorul 2 liciteaza primul, omul ultimul.</summary>
    <Theory>
    <InlineData(1, "45", 1)>
    <InlineData(2, "37 50", 1)>
    <InlineData(4, "49 33 29 50", 2)>
    <InlineData(5, "51 50 34 29 33", 2)>
    <InlineData(7, "52 49 47 30 31 35 29", 3)>
    <InlineData(8, "52 51 48 44 47 30 29 35", 4)>
    Public Sub calculatorul_liciteaza_dupa_regulile_rundei(carti As Byte, mana As String, asteptat As Byte)
        Pornire()
        Runda(3, carti)
        atu = If(carti = 8, 0, 41)
        primul = 2
        ultimul = 1
        Impart(2, mana)
        ceas.Start()
        motor_licitare()
        Assert.Equal(asteptat, vector_licitate(2))
        Assert.Equal(CStr(asteptat), label_licitare(2).Text)
        ' Whatever the bids, their sum never equals the cards dealt.
        Assert.NotEqual(CInt(carti), vector_licitate.Sum(Function(l) CInt(l)))
    End Sub

    <Fact>
    Public Sub ultimul_la_licitatie_nu_poate_face_totalul_egal_cu_cartile()
        Pornire()
        Runda(3, 2)
        atu = 41
        Impart(2, "45 30")
        ceas.Start()

        ' Omul ultimul: numarul care ar face totalul e oprit.
        primul = 2
        ultimul = 1
        licitatie_om = 1
        motor_licitare()
        ' Players 2 and 3 bid 1 and 0, so a human 1 would total 2; it is blocked and the timer
        ' bids 2.
        Assert.Equal({1}, licitatii_oprite)
        Assert.Equal({2, 1, 0}, {vector_licitate(1), vector_licitate(2), vector_licitate(3)})
        Assert.Equal("2", label_licitare(1).Text)

        ' Calculatorul ultimul: licitatia lui se muta.
        primul = 3
        ultimul = 2
        motor_licitare()
        Assert.Empty(licitatii_oprite)
        ' With player 2 last, its former 1 would total 2 again, so it bids 0.
        Assert.Equal({1, 0, 0}, {vector_licitate(1), vector_licitate(2), vector_licitate(3)})
    End Sub

End Class
