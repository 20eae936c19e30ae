''' <summary>
''' Tests the folder-category buttons, which fill LWSonCalisilanDsy from a folder under the start-up
''' path and mark the active button red. Selecting an item copies its path and index into labels, a
''' double-click launches its shortcut, and a missing folder leaves the list empty.
''' </summary>
Public Class OzelKlasorTestleri
    Inherits Form1Testi

    <Fact>
    Sub Kategori_ListelerSecerCalistirirVeKlasorleriAcar()
        Ac()
        Dim liste = CType(Ozel("LWSonCalisilanDsy"), ListView)
        f.Button4.PerformClick()
        Assert.Equal(Color.Red, f.Button4.BackColor)
        Assert.Equal(Color.Transparent, f.Button3.BackColor)
        ' Names are compared without extension and sorted, because the list shows base names in no
        ' fixed order.
        Dim beklenen = IO.Directory.GetFiles(IO.Path.Combine(Klasor, "Denetim Masası")).Select(Function(d) IO.Path.GetFileNameWithoutExtension(d))
        Assert.Equal(beklenen.OrderBy(Function(a) a), liste.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).OrderBy(Function(a) a))
        liste.Items(2).Selected = True
        Assert.Equal(liste.Items(2).SubItems(1).Text, f.LblLink.Text)
        Assert.Equal("2 - " & liste.Items(2).Text, f.Lblindex.Text)
        Olay(liste, "OnDoubleClick", EventArgs.Empty)
        Baslatildi(liste.Items(2).Text & ".lnk")
        f.Button6.PerformClick()
        Baslatildi("GodMode.{ED7BA470-8E54-465E-825C-99712043E01C}")
        f.Button7.PerformClick()
        Baslatildi(Klasor)
    End Sub

    <Fact>
    Sub Kategori_EksikKlasorBosListeBirakir()
        Ac()
        f.LinkYol = "Olmayan Klasör"
        f.ListeyeAl()
        Assert.Empty(CType(Ozel("LWSonCalisilanDsy"), ListView).Items)
    End Sub
End Class
