''' <summary>
''' Tests the options dialog: reopening it shows the stored values, OK applies names to the table,
''' Cancel reverts edits, and Save writes whist.txt, which the next startup reads.
''' </summary>
Public Class OptiuniTest
    Inherits Masa

    <Fact>
    Public Sub inchisa_si_redeschisa_arata_optiunile_curente_si_ok_le_aplica()
        ' The last six lines of whist.txt are the player names in order.
        IO.File.WriteAllLines(Cale("whist.txt"), {"2", "True", "False", "False", "False", "1", "2", "ANA", "DAN", "ION", "EVA", "RADU", "MIHAI"})
        Pornire()
        masa.menu_personalizare.PerformClick()
        ' Closing the dialog gives control back to the table.
        optiuni.Close()
        Assert.True(masa.Enabled)
        masa.menu_personalizare.PerformClick()
        Assert.Equal("DAN", optiuni.text_nume_jucatori_2.Text)
        Assert.True(optiuni.optiune_punctare_2.Checked)
        Assert.True(optiuni.optiune_joc_frunte.Checked)
        optiuni.text_nume_jucatori_2.Text = "VLAD"
        ' OK hides the dialog and renames both the player label and the table header.
        optiuni.buton_ok_optiuni.PerformClick()
        Assert.False(optiuni.Visible)
        Assert.Equal("VLAD", label_jucator(2).Text)
        Assert.Equal("VLAD", label_tabel_jucator(2).Text)
    End Sub

    <Fact>
    Public Sub anulare_revine_iar_salvare_scrie_whist_txt_citit_la_pornirea_urmatoare()
        Pornire()
        masa.menu_personalizare.PerformClick()
        optiuni.text_nume_jucatori_3.Text = "X"
        optiuni.optiune_premiere.Checked = True
        ' Cancel drops both edits, in the dialog and on the table.
        optiuni.buton_anulare_optiuni.PerformClick()
        Assert.False(optiuni.Visible)
        Assert.True(masa.Enabled)
        Assert.Equal("COMP 2", optiuni.text_nume_jucatori_3.Text)
        Assert.False(optiuni.optiune_premiere.Checked)
        Assert.Equal("COMP 2", label_jucator(3).Text)

        masa.menu_personalizare.PerformClick()
        optiuni.text_nume_jucatori_3.Text = "Y"
        optiuni.optiune_animatie_1.Checked = True
        optiuni.optiune_joc_2.Checked = True
        optiuni.buton_salvare_optiuni.PerformClick()
        Assert.Equal("Y", label_jucator(3).Text)
        ' Names left unedited are written with their defaults.
        Assert.Equal({"1", "False", "False", "False", "False", "1", "2", "HUMAN", "COMP 1", "Y", "COMP 3", "COMP 4", "COMP 5"}, IO.File.ReadAllLines(Cale("whist.txt")))

        ' A fresh startup reads the saved file back into the table and the dialog.
        Pornire()
        Assert.Equal("Y", label_jucator(3).Text)
        Assert.True(optiuni.optiune_animatie_1.Checked)
        Assert.True(optiuni.optiune_joc_2.Checked)
    End Sub

End Class
