''' <summary>
''' Tests scoring: a made bid earns 2n + 1 or n + 5 depending on the scoring option, a missed one
''' loses the difference, and five made or missed rounds in a row move the total by a further 10
''' when premiums are on.
''' </summary>
Public Class PunctajTest
    Inherits Masa

    Private Shared Sub Runda_punctata(runda As Byte, licitate As Byte(), facute As Byte())
        contor_joc = runda
        For j = 1 To 3
            vector_licitate(j) = licitate(j - 1)
            vector_facute(j) = facute(j - 1)
        Next
        calculare_punctaj()
    End Sub

    Private Shared Function Scor(runda As Integer, jucator As Integer) As Label
        ' Each round takes a row of 6 labels.
        Return label_scor((runda - 1) * 6 + jucator)
    End Function

    <Theory>
    <InlineData(1, "5 -1 -3", "6 -3 0")>
    <InlineData(2, "7 -1 -3", "12 -3 3")>
    Public Sub licitatia_facuta_aduce_2n_plus_1_sau_n_plus_5_iar_cea_ratata_pierde_diferenta(punctare As Integer, runda_1 As String, runda_2 As String)
        Pornire()
        optiune_punctare(punctare).Checked = True
        Runda(3, 3)
        Runda_punctata(1, {2, 1, 0}, {2, 0, 3})
        Runda_punctata(2, {0, 2, 1}, {0, 0, 1})
        ' Option 1, round 1: 2 * 2 + 1 = 5, 0 - 1 = -1, 0 - 3 = -3; round 2 adds 1, -2 and 3 for
        ' 6, -3 and 0.
        Assert.Equal(runda_1, String.Join(" ", Enumerable.Range(1, 3).Select(Function(j) Scor(1, j).Text)))
        Assert.Equal(runda_2, String.Join(" ", Enumerable.Range(1, 3).Select(Function(j) Scor(2, j).Text)))
        Assert.Equal({Drawing.Color.Green, Drawing.Color.Red, Drawing.Color.Red, Drawing.Color.Green, Drawing.Color.Red, Drawing.Color.Green}, {Scor(1, 1).BackColor, Scor(1, 2).BackColor, Scor(1, 3).BackColor, Scor(2, 1).BackColor, Scor(2, 2).BackColor, Scor(2, 3).BackColor})
    End Sub

    <Theory>
    <InlineData(True, "15 -15", "Magenta Yellow")>
    <InlineData(False, "5 -5", "Green Red")>
    Public Sub cinci_runde_la_rand_facute_sau_ratate_dau_10_puncte_cu_premiere(premiere As Boolean, scoruri As String, culori As String)
        Pornire()
        optiuni.optiune_premiere.Checked = premiere
        Runda(3, 3)
        For runda As Byte = 1 To 5
            Runda_punctata(runda, {0, 1, 0}, {0, 0, 0})
        Next
        ' Player 1 makes 0 five times (+1 each) and player 2 misses by 1 five times; the premium
        ' moves the fifth totals from 5 and -5 to 15 and -15.
        Assert.Equal(scoruri, Scor(5, 1).Text & " " & Scor(5, 2).Text)
        Assert.Equal(culori, Scor(5, 1).BackColor.Name & " " & Scor(5, 2).BackColor.Name)
        Assert.Equal("4 -4", Scor(4, 1).Text & " " & Scor(4, 2).Text)
    End Sub

End Class
