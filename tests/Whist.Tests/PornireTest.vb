''' <summary>
''' Tests startup and the side windows: Load binds the control arrays to the designer controls and
''' the names from whist.txt, the statistics window shows whist_top.txt and only hides on close, and
''' moving over the bare table resets hover colours.
''' </summary>
Public Class PornireTest
    Inherits Masa

    <Fact>
    Public Sub load_umple_vectorii_si_pune_pe_masa_numele_din_whist_txt()
        IO.File.WriteAllLines(Cale("whist.txt"), {"1", "False", "False", "False", "False", "3", "1", "ANA", "DAN", "ION", "EVA", "RADU", "MIHAI"})
        Pornire()
        ' The arrays hold the designer controls themselves, indexed by their name suffix.
        Assert.Same(masa.image_carti_jucatori_48, image_carti_jucatori(48))
        Assert.Same(masa.label_licitare_joc_0, label_licitare_joc(0))
        Assert.Same(optiuni.picture_carti_55, picture_carti(55))
        Assert.Same(top.label_total_jocuri_6, label_total_jocuri(6))
        Assert.Equal({"ANA", "DAN", "ION", "EVA", "RADU", "MIHAI"}, Enumerable.Range(1, 6).Select(Function(k) label_jucator(k).Text))
        Assert.Equal("RADU", label_tabel_jucator(5).Text)
    End Sub

    <Fact>
    Public Sub statistica_arata_whist_top_txt_si_inchiderea_reda_masa()
        IO.File.WriteAllLines(Cale("whist_top.txt"), Enumerable.Range(1, 24).Select(Function(k) If(k >= 5 AndAlso k <= 8, "N" & k, CStr(k))))
        Pornire()
        masa.menu_top.PerformClick()
        Dim fereastra = top
        Assert.True(fereastra.Visible)
        Assert.False(masa.Enabled)
        Assert.Equal({"1", "N8", "11", "16", "19", "24"}, {fereastra.label_punctaj_maxim_3.Text, fereastra.label_nume_jucator_6.Text, fereastra.label_victorii_5.Text, fereastra.label_infrangeri_6.Text, fereastra.label_intrerupte_5.Text, fereastra.label_total_jocuri_6.Text})
        fereastra.Close()
        Assert.False(fereastra.Visible)
        Assert.True(masa.Enabled)
        ' Closing only hides the window, so the same undisposed instance remains.
        Assert.Same(fereastra, top)
        Assert.False(fereastra.IsDisposed)
    End Sub

    <Fact>
    Public Sub miscarea_pe_masa_goala_readuce_culorile_numerelor_si_ale_site_ului()
        Pornire()
        Dim miscare As New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0)
        Ridica(label_licitare_joc(0), "OnMouseMove", miscare)
        Ridica(masa.label_site, "OnMouseMove", miscare)
        ' Hovering colours the bid number red and the site label blue.
        Assert.Equal({Drawing.Color.Red, Drawing.Color.Blue}, {label_licitare_joc(0).ForeColor, masa.label_site.ForeColor})
        Ridica(masa, "OnMouseMove", miscare)
        Assert.Equal({Drawing.Color.Black, Drawing.Color.Black}, {label_licitare_joc(0).ForeColor, masa.label_site.ForeColor})
    End Sub

End Class
