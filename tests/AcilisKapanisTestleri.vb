''' <summary>
''' Checks that Form1 restores saved VB settings when it opens and writes them back when it closes,
''' using the Form1Testi base. Each test either stores settings under the product name or reads them
''' back, opens the form through Ac, and then checks position, animation step, toolbar dock side,
''' selected tab and panel heights. The first test keeps the launch log so it can see the profile
''' page start; the others let Ac clear it.
''' </summary>
Public Class AcilisKapanisTestleri
    Inherits Form1Testi

    <Fact>
    Sub Acilis_SurumProfilListelerPanellerVeKayitliAyarlar()
        SaveSetting(Program, Program, "Üst", "120")
        SaveSetting(Program, Program, "Sol", "140")
        SaveSetting(Program, Program, "pencere animasyon süresi", "25")
        SaveSetting(Program, Program, "Bar Yönü", "True")
        SaveSetting(Program, Program, "Tab index", "3")
        ' Passing False keeps the start-up launch line in the log for the Baslatildi check that
        ' follows.
        Ac(kayitBosalsin:=False)
        Assert.Equal("WIN10 UYGULAMALARI- V." & Application.ProductVersion, f.Text)
        Baslatildi("https://profil.example/id/yazar/")
        Assert.Equal({120, 140}, {f.Top, f.Left})
        Assert.Equal("25", f.ComboTS.Text)
        Assert.True(f.CheckBox1.Checked)
        Assert.Equal(DockStyle.Bottom, f.tsUstToolTipBar.Dock)
        Assert.Equal(3, f.TabControl1.SelectedIndex)
        Assert.Equal("Acil Programları.xml", f.DsyAdiCol.Text)
        Assert.Equal(8, f.ListView1.Items.Count)
        Dim sonCalisilan = CType(Ozel("LWSonCalisilanDsy"), ListView)
        Assert.Equal(IO.Directory.GetFiles(IO.Path.Combine(Klasor, "Yönetimsel Araçlar")).Length, sonCalisilan.Items.Count)
        Assert.Equal(Color.Red, f.Button3.BackColor)
        ' Four panels start collapsed at 0, while the CPL panel keeps growing after load, so its
        ' height is polled rather than read once.
        Assert.Equal({0, 0, 0, 0}, {f.PanelSySPro.Height, f.PanelDiskİşleri.Height, f.PanelBileşenHzm.Height, f.PanelEXEMSCPro.Height})
        Assert.True(Bekle(Function() f.PanelCPL.Height >= 250))
    End Sub

    <Fact>
    Sub Acilis_EkranDisiKonumGeriGetirilir()
        ' With -32000 on both axes the form is expected to fall back to 100 top and 500 left, and
        ' the unsaved step and tab fall back to 10 and 0.
        SaveSetting(Program, Program, "Üst", "-32000")
        SaveSetting(Program, Program, "Sol", "-32000")
        Ac()
        Assert.Equal({100, 500}, {f.Top, f.Left})
        Assert.Equal("10", f.ComboTS.Text)
        Assert.Equal(0, f.TabControl1.SelectedIndex)
    End Sub

    <Fact>
    Sub Kapanis_KonumSekmeAdimVeCubukYonunuKaydederSolarak()
        Ac()
        f.Top = 150
        f.Left = 160
        f.TabControl1.SelectedIndex = 3
        f.ComboTS.Text = "15"
        ' One flip docks the bar at the bottom, so closing must store Bar Yönü as True.
        f.CevirBtnMN.PerformClick()
        f.Close()
        Assert.Equal("150", GetSetting(Program, Program, "Üst"))
        Assert.Equal("160", GetSetting(Program, Program, "Sol"))
        Assert.Equal("3", GetSetting(Program, Program, "Tab index"))
        Assert.Equal("15", GetSetting(Program, Program, "pencere animasyon süresi"))
        Assert.Equal("True", GetSetting(Program, Program, "Bar Yönü"))
        ' Closing fades the window out, leaving opacity below 0.1.
        Assert.True(f.Opacity < 0.1)
    End Sub
End Class
