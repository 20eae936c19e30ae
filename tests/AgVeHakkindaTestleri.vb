''' <summary>
''' Tests the network, console and web links and the scrolling label. Links that depend on the
''' network go through AgaBagli, which accepts either outcome. With a network, no dialog appears and
''' the target is logged. Without one, a single message box appears and nothing is launched.
''' </summary>
Public Class AgVeHakkindaTestleri
    Inherits Form1Testi

    ''' <summary>Bağlantı yoksa yalnız "İnternete Bağlı Değil" iletisi çıkar, hiçbir şey başlatılmaz.</summary>
    Private Sub AgaBagli(l As LinkLabel, hedef As String)
        KayitSil()
        Dim ileti = Yanitla(DialogResult.OK, Sub() Tikla(l))
        If My.Computer.Network.IsAvailable Then
            Assert.Equal(0, ileti)
            Baslatildi(hedef)
        Else
            Assert.Equal(1, ileti)
            ' The 300 ms pump gives a late launch time to reach the log before it is checked as
            ' empty.
            Pompala(300)
            Assert.Empty(Satirlar())
        End If
    End Sub

    <Fact>
    Sub Ag_IpBetikleriNslookupVeIpconfigKonsolu()
        Ac()
        AgaBagli(f.IPAdresiGörLLbl, "IP_Goster.vbs")
        AgaBagli(f.IpVeMacAdresiLLbl, "ipconfig_all_komutu.vbs")
        AgaBagli(f.SunucuAdresiLLbl, "nslookup.exe")
        KayitSil()
        ' Konsol kapanana dek bekler: dönüşte satır yazılmış olmalı.
        Tikla(f.KomutistemiLLbl)
        Assert.Contains(Satirlar(), Function(s) s.EndsWith("cmd.exe /K ipconfig"))
    End Sub

    <Fact>
    Sub WebBaglantilari_AdresleriAcar()
        Ac()
        AgaBagli(f.SitemLLbl, "https://profil.example/id/yazar/")
        AgaBagli(f.LinkLabel1, "https://kod.example/yazar-dev")
    End Sub

    <Fact>
    Sub KayanYazi_HerTurdaRenkDegistirir()
        Ac()
        Dim yazi = f.LblKayanYazı
        Dim renkler As New List(Of Color)
        For tur = 1 To 2
            ' Placing the label just above the top restarts a pass; the colour read once it passes
            ' 300 belongs to that pass, expected red first and then spring green.
            yazi.Top = -yazi.Height + 3
            Assert.True(Bekle(Function() yazi.Top > 300))
            renkler.Add(yazi.ForeColor)
        Next
        Assert.Equal({Color.Red, Color.SpringGreen}, renkler)
    End Sub
End Class
