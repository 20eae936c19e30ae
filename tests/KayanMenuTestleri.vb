''' <summary>
''' Drives the sliding panels and the toolbar flip button. Each panel opens from a label click or a
''' toolbar hover. The yalniz check waits until that panel reaches the given height while every
''' other panel sits at 0, so at most one panel is expected open at a time. The step chosen in
''' ComboTS sets the final height, and the flip button saves its dock side to settings.
''' </summary>
Public Class KayanMenuTestleri
    Inherits Form1Testi

    <Fact>
    Sub Paneller_BirSeferdeBiriSecilenAdimlaAcilir()
        ' Sekme hiç gösterilmeden sürülür: Mono'nun X11 sürücüsü 0 px pencere tutamaz (README).
        Ac()
        Dim paneller = {f.PanelSySPro, f.PanelDiskİşleri, f.PanelBileşenHzm, f.PanelEXEMSCPro, f.PanelCPL}
        ' yalniz polls through Bekle because heights are still animating when it starts.
        Dim yalniz = Function(p As Panel, boy As Integer) Bekle(Function() p.Height = boy AndAlso paneller.All(Function(q) q Is p OrElse q.Height = 0))
        ' The CPL panel opens by itself after start-up and settles at 250.
        Assert.True(yalniz(f.PanelCPL, 250))
        f.ComboTS.SelectedIndex = f.ComboTS.Items.IndexOf("15")
        ' 15'lik adımla boy 0, 15 … 240, 255 olur.
        Tikla(f.LblMnSys)
        Assert.True(yalniz(f.PanelSySPro, 255))
        Olay(f.TsIkonMN, "OnMouseEnter", EventArgs.Empty)
        Assert.True(yalniz(f.PanelDiskİşleri, 255))
        Tikla(f.LblBileşenHzm)
        Assert.True(yalniz(f.PanelBileşenHzm, 255))
        Olay(f.TsSeçeneklerMN, "OnMouseEnter", EventArgs.Empty)
        Assert.True(yalniz(f.PanelEXEMSCPro, 255))
        Olay(f.TsHkkMN, "OnMouseEnter", EventArgs.Empty)
        Assert.True(yalniz(f.PanelCPL, 255))
        ' Clicking the label of the CPL panel, which is already open, closes it, leaving all five
        ' panels at 0.
        Tikla(f.LblCpl)
        Assert.True(Bekle(Function() paneller.All(Function(q) q.Height = 0)))
    End Sub

    <Fact>
    Sub CevirDugmesi_CubuguAltaVeUsteTasirVeHatirlar()
        Ac()
        Assert.Equal(DockStyle.Top, f.tsUstToolTipBar.Dock)
        f.CevirBtnMN.PerformClick()
        Assert.Equal(DockStyle.Bottom, f.tsUstToolTipBar.Dock)
        ' The flow panel moves from 38 to 7 when the bar docks at the bottom and moves back when
        ' it returns to the top.
        Assert.Equal(7, f.FlowLayoutPanel1.Top)
        Assert.Equal("True", GetSetting(Program, Program, "Bar Yönü"))
        f.CevirBtnMN.PerformClick()
        Assert.Equal(DockStyle.Top, f.tsUstToolTipBar.Dock)
        Assert.Equal(38, f.FlowLayoutPanel1.Top)
        Assert.Equal("False", GetSetting(Program, Program, "Bar Yönü"))
    End Sub

    <Fact>
    Sub PanelBaglantilari_HerBiriAraciniBaslatir()
        Ac()
        ' Ağ bağlantısına bakan üç bağlantı AgVeHakkindaTestleri'nde.
        Dim agli = {f.IPAdresiGörLLbl, f.IpVeMacAdresiLLbl, f.SunucuAdresiLLbl}
        Dim baslayan As New Dictionary(Of String, String)
        For Each p In {f.PanelSySPro, f.PanelDiskİşleri, f.PanelBileşenHzm, f.PanelEXEMSCPro, f.PanelCPL}
            For Each l In p.Controls.OfType(Of LinkLabel)().Except(agli)
                KayitSil()
                Assert.Equal(0, Yanitla(DialogResult.OK, Sub() Tikla(l)))
                Assert.True(Bekle(Function() Satirlar().Length = 1), l.Name & " başlatmadı")
                baslayan(l.Name) = Satirlar()(0)
            Next
        Next
        ' With the three network links excluded, 81 links are expected across the five panels,
        ' each logging exactly one launch line keyed by control name.
        Assert.Equal(81, baslayan.Count)
        Assert.EndsWith("certmgr.msc", baslayan("GecerliKullSertfLinkLbl"))
        Assert.EndsWith("devmgmt.msc", baslayan("AygıtYntLinkLbl"))
    End Sub
End Class
