Imports Microsoft.Win32

Public Class SistemTestleri
    Inherits Form1Testi

    <Fact>
    Sub SistemProgramlari_HerDugmeAraciniBaslatir()
        Ac()
        ' Each expected string only has to appear inside the logged line, so arguments such as
        ' /e,/select,c: must match exactly as written.
        Dim beklenen As New Dictionary(Of Button, String) From {
            {f.BuBilgisayarBtn, "explorer.exe /e,/select,c:"}, {f.AygıtVeYazıcıBtn, "control printers"},
            {f.DenetimMasasıBtn, "control.exe"}, {f.HesamMkBtn, "calc.exe"}, {f.TarihSaatBtn, "timedate.cpl"},
            {f.SysGeriYükleBtn, "rstrui.exe"}, {f.GörselAyarBtn, "SystemPropertiesPerformance.exe"},
            {f.BluetoothBtn, "fsquirt"}, {f.ProgKaldırBtn, "appwiz.cpl"}, {f.YedekleGeriYukleBtn, "sdclt.exe"},
            {f.GüvenlikDuvarıiBtn, "Firewall.cpl"}, {f.KurtarmaSrcBtn, "RecoveryDrive.exe"},
            {f.GrvYoneticiBtn, "taskmgr.exe"}, {f.DsyGezginiBtn, "userinit.exe"}}
        ' Each button must open no message box; the log is cleared first so an earlier line cannot
        ' satisfy the check.
        For Each b In beklenen
            KayitSil()
            Assert.Equal(0, Yanitla(DialogResult.OK, Sub() b.Key.PerformClick()))
            Baslatildi(b.Value)
        Next
    End Sub

    <Fact>
    Sub Win10Kisayollari_SoruylaVeMasaustuSimgeleri()
        Ac()
        ' OSFullName burada "Unix": Form1_Load'daki listede olmayan sürümde iki Win10 düğmesi kapalıdır.
        Assert.False(f.Win10AyarBtn.Enabled)
        Assert.False(f.Win10BaslangicMnBtn.Enabled)
        f.eskSimgeBtn.PerformClick()
        Baslatildi("MasaustuSimgeAyarlari.lnk")
        KayitSil()
        ' The handler is called directly because the button is disabled here; it asks first, so No
        ' must launch nothing after a 300 ms wait and Yes launches the shortcut.
        Assert.Equal(1, Yanitla(DialogResult.No, Sub() Cagir("Win10BaslangicMnBtn_Click", f, EventArgs.Empty)))
        Pompala(300)
        Assert.Empty(Satirlar())
        Assert.Equal(1, Yanitla(DialogResult.Yes, Sub() Cagir("Win10BaslangicMnBtn_Click", f, EventArgs.Empty)))
        Baslatildi("Gelişmiş Başlangıç Menüsü.lnk")
        Cagir("Win10AyarBtn_Click", f, EventArgs.Empty)
        Baslatildi("Ayarlar.lnk")
    End Sub

    <Fact>
    Sub GucResimleri_SorudanSonraYenidenBaslatKapat()
        Ac()
        ' Restart and shut down each ask once; sleep, lock and sign-out launch without a question.
        Assert.Equal(1, Yanitla(DialogResult.No, Sub() Tikla(f.YenidenPic)))
        Assert.Equal(1, Yanitla(DialogResult.No, Sub() Tikla(f.KapatPic)))
        Pompala(300)
        Assert.Empty(Satirlar())
        Yanitla(DialogResult.Yes, Sub() Tikla(f.YenidenPic))
        Baslatildi("Shutdown -r")
        Yanitla(DialogResult.Yes, Sub() Tikla(f.KapatPic))
        Baslatildi("Shutdown -s")
        Tikla(f.uykuPic)
        Baslatildi("Shutdown -h")
        Tikla(f.KilitlePic)
        Baslatildi("rundll32.exe user32.dll,LockWorkStation")
        Tikla(f.OturumKptPic)
        Baslatildi("Shutdown -l")
    End Sub

    <Fact>
    Sub GorevYoneticisi_AnahtarIlkeyiKoyarKaldirir()
        Ac()
        ' ilke reads the DisableTaskMgr policy, or Nothing when it is absent; each link click
        ' switches it between 1 and 0 and updates the label and the warning picture.
        Dim ilke = Function() Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System", "DisableTaskMgr", Nothing)
        Tikla(f.GörevYöneticiLLbl)
        Assert.Equal(1, ilke())
        Assert.Equal("Görev Yönetici PASİF", f.GörevYöneticiLLbl.Text)
        Assert.True(f.PictureBox18.Visible)
        Tikla(f.GörevYöneticiLLbl)
        Assert.Equal(0, ilke())
        Assert.Equal("Görev Yönetici AKTİF", f.GörevYöneticiLLbl.Text)
        Assert.False(f.PictureBox18.Visible)
        ' Both pictures launch taskmgr whatever the policy value is.
        Tikla(f.PictureBox18)
        Baslatildi("taskmgr.exe")
        KayitSil()
        Tikla(f.PictureBox19)
        Baslatildi("taskmgr.exe")
    End Sub

    <Fact>
    Sub BiosYardimi_DugmeSagTikCtrlYVeSekmelerdeCtrlX()
        Ac()
        ' Four routes must each open the help file: a button click, a right mouse-down, Ctrl+Y
        ' with the button focused and Ctrl+X with the tab control focused.
        f.UEFBtn.PerformClick()
        Baslatildi("BiosHelp.chm")
        KayitSil()
        Olay(f.UEFBtn, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
        Baslatildi("BiosHelp.chm")
        KayitSil()
        ' xdotool sends keys to the focused window, so the form is activated first.
        f.Activate()
        f.UEFBtn.Focus()
        Tus("ctrl+y")
        Baslatildi("BiosHelp.chm")
        KayitSil()
        f.TabControl1.Focus()
        Tus("ctrl+x")
        Baslatildi("BiosHelp.chm")
    End Sub

    <Fact>
    Sub EtkinlestirmeVeKotuAmacliYazilimAraci()
        Ac()
        ' Neither click is wrapped in Yanitla, so only Ac's two-second watchdog would close an
        ' unexpected box.
        Tikla(f.WinEtkinleştirLLbl)
        Baslatildi("slui.exe")
        Tikla(f.KÖtüAmçProTemzlmLLbl)
        Baslatildi("MRT.exe")
    End Sub
End Class
