Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Windows Form Tasarımcısı için gerekli
    'NOT: Aşağıdaki yordam Windows Form Tasarımcısı için gereklidir
    'Windows Form Tasarımcısı kullanılarak değiştirilebilir.
    'Kod düzenleyicisini kullanarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.OzelKlasorler = New System.Windows.Forms.TabPage()
        Me.ListeTab = New System.Windows.Forms.TabPage()
        Me.KayanMnTab = New System.Windows.Forms.TabPage()
        Me.Hkk = New System.Windows.Forms.TabPage()
        Me.BuBilgisayarBtn = New System.Windows.Forms.Button()
        Me.AygıtVeYazıcıBtn = New System.Windows.Forms.Button()
        Me.DenetimMasasıBtn = New System.Windows.Forms.Button()
        Me.HesamMkBtn = New System.Windows.Forms.Button()
        Me.TarihSaatBtn = New System.Windows.Forms.Button()
        Me.SysGeriYükleBtn = New System.Windows.Forms.Button()
        Me.GörselAyarBtn = New System.Windows.Forms.Button()
        Me.BluetoothBtn = New System.Windows.Forms.Button()
        Me.ProgKaldırBtn = New System.Windows.Forms.Button()
        Me.YedekleGeriYukleBtn = New System.Windows.Forms.Button()
        Me.GüvenlikDuvarıiBtn = New System.Windows.Forms.Button()
        Me.KurtarmaSrcBtn = New System.Windows.Forms.Button()
        Me.GrvYoneticiBtn = New System.Windows.Forms.Button()
        Me.DsyGezginiBtn = New System.Windows.Forms.Button()
        Me.Win10AyarBtn = New System.Windows.Forms.Button()
        Me.Win10BaslangicMnBtn = New System.Windows.Forms.Button()
        Me.eskSimgeBtn = New System.Windows.Forms.Button()
        Me.UEFBtn = New System.Windows.Forms.Button()
        Me.YenidenPic = New System.Windows.Forms.PictureBox()
        Me.uykuPic = New System.Windows.Forms.PictureBox()
        Me.KilitlePic = New System.Windows.Forms.PictureBox()
        Me.OturumKptPic = New System.Windows.Forms.PictureBox()
        Me.KapatPic = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.GörevYöneticiLLbl = New System.Windows.Forms.LinkLabel()
        Me.WinEtkinleştirLLbl = New System.Windows.Forms.LinkLabel()
        Me.KÖtüAmçProTemzlmLLbl = New System.Windows.Forms.LinkLabel()
        Me.DurumLbl = New System.Windows.Forms.Label()
        Me.OzelKlasörPaneli = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.LWSonCalisilanDsy = New System.Windows.Forms.ListView()
        Me.columnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.LblLink = New System.Windows.Forms.Label()
        Me.Lblindex = New System.Windows.Forms.Label()
        Me.EXEListEkleBtn = New System.Windows.Forms.Button()
        Me.CokluDsyYukle = New System.Windows.Forms.Button()
        Me.TumProgramBtn = New System.Windows.Forms.Button()
        Me.RegdenYukleBtn = New System.Windows.Forms.Button()
        Me.FarkliSaklaBtn = New System.Windows.Forms.Button()
        Me.SilBtn = New System.Windows.Forms.Button()
        Me.ChkListView = New System.Windows.Forms.CheckBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.DsyAdiCol = New System.Windows.Forms.ColumnHeader()
        Me.DsyYoluCol = New System.Windows.Forms.ColumnHeader()
        Me.LinkPic = New System.Windows.Forms.PictureBox()
        Me.indLbl = New System.Windows.Forms.Label()
        Me.LblSecilenLink = New System.Windows.Forms.Label()
        Me.UygulamayiCalistirMn = New System.Windows.Forms.ToolStripMenuItem()
        Me.SatirSilMn = New System.Windows.Forms.ToolStripMenuItem()
        Me.DsyDznAc = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsUstToolTipBar = New System.Windows.Forms.ToolStrip()
        Me.TsSYSMn = New System.Windows.Forms.ToolStripButton()
        Me.TsIkonMN = New System.Windows.Forms.ToolStripButton()
        Me.TsRadioBtnMN = New System.Windows.Forms.ToolStripButton()
        Me.TsSeçeneklerMN = New System.Windows.Forms.ToolStripButton()
        Me.TsHkkMN = New System.Windows.Forms.ToolStripButton()
        Me.CevirBtnMN = New System.Windows.Forms.ToolStripButton()
        Me.ComboTS = New System.Windows.Forms.ToolStripComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.LblMnSys = New System.Windows.Forms.LinkLabel()
        Me.PanelSySPro = New System.Windows.Forms.Panel()
        Me.SysBilgisiLLbl = New System.Windows.Forms.LinkLabel()
        Me.SysYapılanmaLLbl = New System.Windows.Forms.LinkLabel()
        Me.SysOzDonanımLLbl = New System.Windows.Forms.LinkLabel()
        Me.SysOZKorumaLLbl = New System.Windows.Forms.LinkLabel()
        Me.SysOZGlişmşLLbl = New System.Windows.Forms.LinkLabel()
        Me.SysOZUzakLLbl = New System.Windows.Forms.LinkLabel()
        Me.UACLLbl = New System.Windows.Forms.LinkLabel()
        Me.HesapParolaLLbl = New System.Windows.Forms.LinkLabel()
        Me.KullHesaplarıLLbl = New System.Windows.Forms.LinkLabel()
        Me.DeoplananParolaLLbl = New System.Windows.Forms.LinkLabel()
        Me.VerimizleLLbl = New System.Windows.Forms.LinkLabel()
        Me.WnBellekTanılaLLbl = New System.Windows.Forms.LinkLabel()
        Me.ErişimKolaylığıLLbl = New System.Windows.Forms.LinkLabel()
        Me.UzaktanErişimLLbl = New System.Windows.Forms.LinkLabel()
        Me.EkranKlavyesiLLbl = New System.Windows.Forms.LinkLabel()
        Me.CalışmaKlasorlLLb = New System.Windows.Forms.LinkLabel()
        Me.BlutoothDsyAktarLLbl = New System.Windows.Forms.LinkLabel()
        Me.KlasörSeçenekleriLLbl = New System.Windows.Forms.LinkLabel()
        Me.LblDiskİşlem = New System.Windows.Forms.LinkLabel()
        Me.PanelDiskİşleri = New System.Windows.Forms.Panel()
        Me.DiskBölümleLLbl = New System.Windows.Forms.LinkLabel()
        Me.DiskTemizleLLbl = New System.Windows.Forms.LinkLabel()
        Me.DiskBirleştirLLbl = New System.Windows.Forms.LinkLabel()
        Me.KlasörOluşShbLLbl = New System.Windows.Forms.LinkLabel()
        Me.DsyŞifrelemeLLbl = New System.Windows.Forms.LinkLabel()
        Me.IPAdresiGörLLbl = New System.Windows.Forms.LinkLabel()
        Me.IpVeMacAdresiLLbl = New System.Windows.Forms.LinkLabel()
        Me.SunucuAdresiLLbl = New System.Windows.Forms.LinkLabel()
        Me.KomutistemiLLbl = New System.Windows.Forms.LinkLabel()
        Me.LblBileşenHzm = New System.Windows.Forms.LinkLabel()
        Me.PanelBileşenHzm = New System.Windows.Forms.Panel()
        Me.BileşenHizmLLbl = New System.Windows.Forms.LinkLabel()
        Me.RenkYonetimiLLbl = New System.Windows.Forms.LinkLabel()
        Me.EkrRenkAyarıLLbl = New System.Windows.Forms.LinkLabel()
        Me.AygıtEkleLLbl = New System.Windows.Forms.LinkLabel()
        Me.EkranOkuyucuLLbl = New System.Windows.Forms.LinkLabel()
        Me.SesKarıştLLbl = New System.Windows.Forms.LinkLabel()
        Me.GnAnBilİşlLLbl = New System.Windows.Forms.LinkLabel()
        Me.KarakterEşlemLLbl = New System.Windows.Forms.LinkLabel()
        Me.VarsayılanUygulamaLLbl = New System.Windows.Forms.LinkLabel()
        Me.HızlıYrdLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.ÖzelDznlLLbl = New System.Windows.Forms.LinkLabel()
        Me.DonanımEklShLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.ISCSıLblLink = New System.Windows.Forms.LinkLabel()
        Me.BuyutucuLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.GorDilEkleLLbl = New System.Windows.Forms.LinkLabel()
        Me.WinOzAçLLbl = New System.Windows.Forms.LinkLabel()
        Me.OlayGoruntuleLLbl = New System.Windows.Forms.LinkLabel()
        Me.AdKaydediciLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.ExeProLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.PanelEXEMSCPro = New System.Windows.Forms.Panel()
        Me.WordLLbl = New System.Windows.Forms.LinkLabel()
        Me.NotePadLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.PaintLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.MadiaPlayerLLbl = New System.Windows.Forms.LinkLabel()
        Me.UzakBglntLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.MSDestekLinLbl = New System.Windows.Forms.LinkLabel()
        Me.ODBCLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.YazıcıKullLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.OpenRequestLLbl = New System.Windows.Forms.LinkLabel()
        Me.KonsolLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.BilgsyaraYönetimiLLbl = New System.Windows.Forms.LinkLabel()
        Me.AzmanLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.SertifikalarLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.GecerliKullSertfLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.AygıtYntLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.YerelKullGrpLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.PerformLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.İlkeSonuçLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.YazdırmaYontciLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.HizmetlerLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.SQLServerLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.PlatformModuluLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.YerelGrpLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.WinDefenderLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.LblCpl = New System.Windows.Forms.LinkLabel()
        Me.PanelCPL = New System.Windows.Forms.Panel()
        Me.SesLLbl = New System.Windows.Forms.LinkLabel()
        Me.FareLLbl = New System.Windows.Forms.LinkLabel()
        Me.SysGuvenlikMrkLLbl = New System.Windows.Forms.LinkLabel()
        Me.IntOzellikGNLLLbl = New System.Windows.Forms.LinkLabel()
        Me.SysOzelliklerBILADILLbl = New System.Windows.Forms.LinkLabel()
        Me.AygıtYöneticiLLbl = New System.Windows.Forms.LinkLabel()
        Me.GüvenlikDuvarıLLbl = New System.Windows.Forms.LinkLabel()
        Me.AğBağlantılarıLLbl = New System.Windows.Forms.LinkLabel()
        Me.GüçSeçenekleriLLbl = New System.Windows.Forms.LinkLabel()
        Me.EkranÇözünürlüğüLLbl = New System.Windows.Forms.LinkLabel()
        Me.BluetoothveChzLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.BolgeLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.OyunKmndLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.AgBaglantiLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.YerBilgisiLinkLbl = New System.Windows.Forms.LinkLabel()
        Me.LblKayanYazı = New System.Windows.Forms.Label()
        Me.SitemLLbl = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.imageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageLstView = New System.Windows.Forms.ImageList(Me.components)
        Me.imUstAlt = New System.Windows.Forms.ImageList(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.KynTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.KynTimer2 = New System.Windows.Forms.Timer(Me.components)
        Me.KynTimer3 = New System.Windows.Forms.Timer(Me.components)
        Me.KynTimer4 = New System.Windows.Forms.Timer(Me.components)
        Me.KynTimer5 = New System.Windows.Forms.Timer(Me.components)
        Me.TmrKY = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.KlasorGosterFBD = New System.Windows.Forms.FolderBrowserDialog()
        Me.TabControl1.SuspendLayout()
        Me.OzelKlasorler.SuspendLayout()
        Me.ListeTab.SuspendLayout()
        Me.KayanMnTab.SuspendLayout()
        Me.Hkk.SuspendLayout()
        Me.OzelKlasörPaneli.SuspendLayout()
        Me.tsUstToolTipBar.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.PanelSySPro.SuspendLayout()
        Me.PanelDiskİşleri.SuspendLayout()
        Me.PanelBileşenHzm.SuspendLayout()
        Me.PanelEXEMSCPro.SuspendLayout()
        Me.PanelCPL.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.YenidenPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uykuPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KilitlePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OturumKptPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KapatPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinkPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.OzelKlasorler)
        Me.TabControl1.Controls.Add(Me.ListeTab)
        Me.TabControl1.Controls.Add(Me.KayanMnTab)
        Me.TabControl1.Controls.Add(Me.Hkk)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(524, 600)
        Me.TabControl1.TabIndex = 0
        '
        'OzelKlasorler
        '
        Me.OzelKlasorler.Controls.Add(Me.BuBilgisayarBtn)
        Me.OzelKlasorler.Controls.Add(Me.AygıtVeYazıcıBtn)
        Me.OzelKlasorler.Controls.Add(Me.DenetimMasasıBtn)
        Me.OzelKlasorler.Controls.Add(Me.HesamMkBtn)
        Me.OzelKlasorler.Controls.Add(Me.TarihSaatBtn)
        Me.OzelKlasorler.Controls.Add(Me.SysGeriYükleBtn)
        Me.OzelKlasorler.Controls.Add(Me.GörselAyarBtn)
        Me.OzelKlasorler.Controls.Add(Me.BluetoothBtn)
        Me.OzelKlasorler.Controls.Add(Me.ProgKaldırBtn)
        Me.OzelKlasorler.Controls.Add(Me.YedekleGeriYukleBtn)
        Me.OzelKlasorler.Controls.Add(Me.GüvenlikDuvarıiBtn)
        Me.OzelKlasorler.Controls.Add(Me.KurtarmaSrcBtn)
        Me.OzelKlasorler.Controls.Add(Me.GrvYoneticiBtn)
        Me.OzelKlasorler.Controls.Add(Me.DsyGezginiBtn)
        Me.OzelKlasorler.Controls.Add(Me.Win10AyarBtn)
        Me.OzelKlasorler.Controls.Add(Me.Win10BaslangicMnBtn)
        Me.OzelKlasorler.Controls.Add(Me.eskSimgeBtn)
        Me.OzelKlasorler.Controls.Add(Me.UEFBtn)
        Me.OzelKlasorler.Controls.Add(Me.YenidenPic)
        Me.OzelKlasorler.Controls.Add(Me.uykuPic)
        Me.OzelKlasorler.Controls.Add(Me.KilitlePic)
        Me.OzelKlasorler.Controls.Add(Me.OturumKptPic)
        Me.OzelKlasorler.Controls.Add(Me.KapatPic)
        Me.OzelKlasorler.Controls.Add(Me.PictureBox18)
        Me.OzelKlasorler.Controls.Add(Me.PictureBox19)
        Me.OzelKlasorler.Controls.Add(Me.GörevYöneticiLLbl)
        Me.OzelKlasorler.Controls.Add(Me.WinEtkinleştirLLbl)
        Me.OzelKlasorler.Controls.Add(Me.KÖtüAmçProTemzlmLLbl)
        Me.OzelKlasorler.Controls.Add(Me.DurumLbl)
        Me.OzelKlasorler.Controls.Add(Me.OzelKlasörPaneli)
        Me.OzelKlasorler.Location = New System.Drawing.Point(4, 22)
        Me.OzelKlasorler.Name = "OzelKlasorler"
        Me.OzelKlasorler.Padding = New System.Windows.Forms.Padding(3)
        Me.OzelKlasorler.Size = New System.Drawing.Size(516, 574)
        Me.OzelKlasorler.TabIndex = 0
        Me.OzelKlasorler.Text = "Sistem Programları"
        '
        'ListeTab
        '
        Me.ListeTab.Controls.Add(Me.EXEListEkleBtn)
        Me.ListeTab.Controls.Add(Me.CokluDsyYukle)
        Me.ListeTab.Controls.Add(Me.TumProgramBtn)
        Me.ListeTab.Controls.Add(Me.RegdenYukleBtn)
        Me.ListeTab.Controls.Add(Me.FarkliSaklaBtn)
        Me.ListeTab.Controls.Add(Me.SilBtn)
        Me.ListeTab.Controls.Add(Me.ChkListView)
        Me.ListeTab.Controls.Add(Me.ListView1)
        Me.ListeTab.Controls.Add(Me.LinkPic)
        Me.ListeTab.Controls.Add(Me.indLbl)
        Me.ListeTab.Controls.Add(Me.LblSecilenLink)
        Me.ListeTab.Location = New System.Drawing.Point(4, 22)
        Me.ListeTab.Name = "ListeTab"
        Me.ListeTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ListeTab.Size = New System.Drawing.Size(516, 574)
        Me.ListeTab.TabIndex = 1
        Me.ListeTab.Text = "Favori Programlar"
        '
        'KayanMnTab
        '
        Me.KayanMnTab.Controls.Add(Me.tsUstToolTipBar)
        Me.KayanMnTab.Controls.Add(Me.CheckBox1)
        Me.KayanMnTab.Controls.Add(Me.FlowLayoutPanel1)
        Me.KayanMnTab.Location = New System.Drawing.Point(4, 22)
        Me.KayanMnTab.Name = "KayanMnTab"
        Me.KayanMnTab.Padding = New System.Windows.Forms.Padding(3)
        Me.KayanMnTab.Size = New System.Drawing.Size(516, 574)
        Me.KayanMnTab.TabIndex = 2
        Me.KayanMnTab.Text = "Kayan Menü"
        '
        'Hkk
        '
        Me.Hkk.Controls.Add(Me.LblKayanYazı)
        Me.Hkk.Controls.Add(Me.SitemLLbl)
        Me.Hkk.Controls.Add(Me.LinkLabel1)
        Me.Hkk.Location = New System.Drawing.Point(4, 22)
        Me.Hkk.Name = "Hkk"
        Me.Hkk.Padding = New System.Windows.Forms.Padding(3)
        Me.Hkk.Size = New System.Drawing.Size(516, 574)
        Me.Hkk.TabIndex = 3
        Me.Hkk.Text = "Hakkında"
        '
        'BuBilgisayarBtn
        '
        Me.BuBilgisayarBtn.Location = New System.Drawing.Point(8, 8)
        Me.BuBilgisayarBtn.Name = "BuBilgisayarBtn"
        Me.BuBilgisayarBtn.Size = New System.Drawing.Size(120, 34)
        Me.BuBilgisayarBtn.TabIndex = 0
        Me.BuBilgisayarBtn.Text = "Bu Bilgisayar"
        '
        'AygıtVeYazıcıBtn
        '
        Me.AygıtVeYazıcıBtn.Location = New System.Drawing.Point(134, 8)
        Me.AygıtVeYazıcıBtn.Name = "AygıtVeYazıcıBtn"
        Me.AygıtVeYazıcıBtn.Size = New System.Drawing.Size(120, 34)
        Me.AygıtVeYazıcıBtn.TabIndex = 1
        Me.AygıtVeYazıcıBtn.Text = "Aygıtlar ve Yazıcılar"
        '
        'DenetimMasasıBtn
        '
        Me.DenetimMasasıBtn.Location = New System.Drawing.Point(260, 8)
        Me.DenetimMasasıBtn.Name = "DenetimMasasıBtn"
        Me.DenetimMasasıBtn.Size = New System.Drawing.Size(120, 34)
        Me.DenetimMasasıBtn.TabIndex = 2
        Me.DenetimMasasıBtn.Text = "Denetim Masası"
        '
        'HesamMkBtn
        '
        Me.HesamMkBtn.Location = New System.Drawing.Point(386, 8)
        Me.HesamMkBtn.Name = "HesamMkBtn"
        Me.HesamMkBtn.Size = New System.Drawing.Size(120, 34)
        Me.HesamMkBtn.TabIndex = 3
        Me.HesamMkBtn.Text = "Hesap Makinesi"
        '
        'TarihSaatBtn
        '
        Me.TarihSaatBtn.Location = New System.Drawing.Point(8, 48)
        Me.TarihSaatBtn.Name = "TarihSaatBtn"
        Me.TarihSaatBtn.Size = New System.Drawing.Size(120, 34)
        Me.TarihSaatBtn.TabIndex = 4
        Me.TarihSaatBtn.Text = "Tarih ve Saat"
        '
        'SysGeriYükleBtn
        '
        Me.SysGeriYükleBtn.Location = New System.Drawing.Point(134, 48)
        Me.SysGeriYükleBtn.Name = "SysGeriYükleBtn"
        Me.SysGeriYükleBtn.Size = New System.Drawing.Size(120, 34)
        Me.SysGeriYükleBtn.TabIndex = 5
        Me.SysGeriYükleBtn.Text = "Sistem Geri Yükleme"
        '
        'GörselAyarBtn
        '
        Me.GörselAyarBtn.Location = New System.Drawing.Point(260, 48)
        Me.GörselAyarBtn.Name = "GörselAyarBtn"
        Me.GörselAyarBtn.Size = New System.Drawing.Size(120, 34)
        Me.GörselAyarBtn.TabIndex = 6
        Me.GörselAyarBtn.Text = "Performans Seçenekleri"
        '
        'BluetoothBtn
        '
        Me.BluetoothBtn.Location = New System.Drawing.Point(386, 48)
        Me.BluetoothBtn.Name = "BluetoothBtn"
        Me.BluetoothBtn.Size = New System.Drawing.Size(120, 34)
        Me.BluetoothBtn.TabIndex = 7
        Me.BluetoothBtn.Text = "Bluetooth Dosya Aktarımı"
        '
        'ProgKaldırBtn
        '
        Me.ProgKaldırBtn.Location = New System.Drawing.Point(8, 88)
        Me.ProgKaldırBtn.Name = "ProgKaldırBtn"
        Me.ProgKaldırBtn.Size = New System.Drawing.Size(120, 34)
        Me.ProgKaldırBtn.TabIndex = 8
        Me.ProgKaldırBtn.Text = "Programlar ve Özellikler"
        '
        'YedekleGeriYukleBtn
        '
        Me.YedekleGeriYukleBtn.Location = New System.Drawing.Point(134, 88)
        Me.YedekleGeriYukleBtn.Name = "YedekleGeriYukleBtn"
        Me.YedekleGeriYukleBtn.Size = New System.Drawing.Size(120, 34)
        Me.YedekleGeriYukleBtn.TabIndex = 9
        Me.YedekleGeriYukleBtn.Text = "Yedekle ve Geri Yükle"
        '
        'GüvenlikDuvarıiBtn
        '
        Me.GüvenlikDuvarıiBtn.Location = New System.Drawing.Point(260, 88)
        Me.GüvenlikDuvarıiBtn.Name = "GüvenlikDuvarıiBtn"
        Me.GüvenlikDuvarıiBtn.Size = New System.Drawing.Size(120, 34)
        Me.GüvenlikDuvarıiBtn.TabIndex = 10
        Me.GüvenlikDuvarıiBtn.Text = "Güvenlik Duvarı"
        '
        'KurtarmaSrcBtn
        '
        Me.KurtarmaSrcBtn.Location = New System.Drawing.Point(386, 88)
        Me.KurtarmaSrcBtn.Name = "KurtarmaSrcBtn"
        Me.KurtarmaSrcBtn.Size = New System.Drawing.Size(120, 34)
        Me.KurtarmaSrcBtn.TabIndex = 11
        Me.KurtarmaSrcBtn.Text = "Kurtarma Sürücüsü"
        '
        'GrvYoneticiBtn
        '
        Me.GrvYoneticiBtn.Location = New System.Drawing.Point(8, 128)
        Me.GrvYoneticiBtn.Name = "GrvYoneticiBtn"
        Me.GrvYoneticiBtn.Size = New System.Drawing.Size(120, 34)
        Me.GrvYoneticiBtn.TabIndex = 12
        Me.GrvYoneticiBtn.Text = "Görev Yöneticisi"
        '
        'DsyGezginiBtn
        '
        Me.DsyGezginiBtn.Location = New System.Drawing.Point(134, 128)
        Me.DsyGezginiBtn.Name = "DsyGezginiBtn"
        Me.DsyGezginiBtn.Size = New System.Drawing.Size(120, 34)
        Me.DsyGezginiBtn.TabIndex = 13
        Me.DsyGezginiBtn.Text = "Dosya Gezgini"
        '
        'Win10AyarBtn
        '
        Me.Win10AyarBtn.Location = New System.Drawing.Point(260, 128)
        Me.Win10AyarBtn.Name = "Win10AyarBtn"
        Me.Win10AyarBtn.Size = New System.Drawing.Size(120, 34)
        Me.Win10AyarBtn.TabIndex = 14
        Me.Win10AyarBtn.Text = "Win10 Ayarlar"
        '
        'Win10BaslangicMnBtn
        '
        Me.Win10BaslangicMnBtn.Location = New System.Drawing.Point(386, 128)
        Me.Win10BaslangicMnBtn.Name = "Win10BaslangicMnBtn"
        Me.Win10BaslangicMnBtn.Size = New System.Drawing.Size(120, 34)
        Me.Win10BaslangicMnBtn.TabIndex = 15
        Me.Win10BaslangicMnBtn.Text = "Gelişmiş Başlangıç"
        '
        'eskSimgeBtn
        '
        Me.eskSimgeBtn.Location = New System.Drawing.Point(8, 168)
        Me.eskSimgeBtn.Name = "eskSimgeBtn"
        Me.eskSimgeBtn.Size = New System.Drawing.Size(120, 34)
        Me.eskSimgeBtn.TabIndex = 16
        Me.eskSimgeBtn.Text = "Masaüstü Simgeleri"
        '
        'UEFBtn
        '
        Me.UEFBtn.Location = New System.Drawing.Point(134, 168)
        Me.UEFBtn.Name = "UEFBtn"
        Me.UEFBtn.Size = New System.Drawing.Size(120, 34)
        Me.UEFBtn.TabIndex = 17
        Me.UEFBtn.Text = "UEFI-BIOS Yardım"
        '
        'YenidenPic
        '
        Me.YenidenPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.YenidenPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.YenidenPic.Location = New System.Drawing.Point(8, 212)
        Me.YenidenPic.Name = "YenidenPic"
        Me.YenidenPic.Size = New System.Drawing.Size(40, 40)
        '
        'uykuPic
        '
        Me.uykuPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uykuPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uykuPic.Location = New System.Drawing.Point(56, 212)
        Me.uykuPic.Name = "uykuPic"
        Me.uykuPic.Size = New System.Drawing.Size(40, 40)
        '
        'KilitlePic
        '
        Me.KilitlePic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KilitlePic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KilitlePic.Location = New System.Drawing.Point(104, 212)
        Me.KilitlePic.Name = "KilitlePic"
        Me.KilitlePic.Size = New System.Drawing.Size(40, 40)
        '
        'OturumKptPic
        '
        Me.OturumKptPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OturumKptPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OturumKptPic.Location = New System.Drawing.Point(152, 212)
        Me.OturumKptPic.Name = "OturumKptPic"
        Me.OturumKptPic.Size = New System.Drawing.Size(40, 40)
        '
        'KapatPic
        '
        Me.KapatPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KapatPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KapatPic.Location = New System.Drawing.Point(200, 212)
        Me.KapatPic.Name = "KapatPic"
        Me.KapatPic.Size = New System.Drawing.Size(40, 40)
        '
        'PictureBox18
        '
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox18.Location = New System.Drawing.Point(260, 212)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox18.Visible = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox19.Location = New System.Drawing.Point(260, 212)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(40, 40)
        '
        'GörevYöneticiLLbl
        '
        Me.GörevYöneticiLLbl.AutoSize = True
        Me.GörevYöneticiLLbl.Location = New System.Drawing.Point(306, 224)
        Me.GörevYöneticiLLbl.Name = "GörevYöneticiLLbl"
        Me.GörevYöneticiLLbl.Text = "Görev Yönetici AKTİF"
        '
        'WinEtkinleştirLLbl
        '
        Me.WinEtkinleştirLLbl.AutoSize = True
        Me.WinEtkinleştirLLbl.Location = New System.Drawing.Point(8, 262)
        Me.WinEtkinleştirLLbl.Name = "WinEtkinleştirLLbl"
        Me.WinEtkinleştirLLbl.Text = "Windows Etkinleştirme"
        '
        'KÖtüAmçProTemzlmLLbl
        '
        Me.KÖtüAmçProTemzlmLLbl.AutoSize = True
        Me.KÖtüAmçProTemzlmLLbl.Location = New System.Drawing.Point(200, 262)
        Me.KÖtüAmçProTemzlmLLbl.Name = "KÖtüAmçProTemzlmLLbl"
        Me.KÖtüAmçProTemzlmLLbl.Text = "Kötü Amaçlı Yazılım Temizleme Aracı"
        '
        'DurumLbl
        '
        Me.DurumLbl.AutoEllipsis = True
        Me.DurumLbl.Location = New System.Drawing.Point(8, 282)
        Me.DurumLbl.Name = "DurumLbl"
        Me.DurumLbl.Size = New System.Drawing.Size(500, 18)
        Me.DurumLbl.TabIndex = 23
        '
        'OzelKlasörPaneli
        '
        Me.OzelKlasörPaneli.Controls.Add(Me.Button3)
        Me.OzelKlasörPaneli.Controls.Add(Me.Button4)
        Me.OzelKlasörPaneli.Controls.Add(Me.Button5)
        Me.OzelKlasörPaneli.Controls.Add(Me.Button6)
        Me.OzelKlasörPaneli.Controls.Add(Me.Button7)
        Me.OzelKlasörPaneli.Controls.Add(Me.LWSonCalisilanDsy)
        Me.OzelKlasörPaneli.Controls.Add(Me.LblLink)
        Me.OzelKlasörPaneli.Controls.Add(Me.Lblindex)
        Me.OzelKlasörPaneli.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OzelKlasörPaneli.Location = New System.Drawing.Point(8, 304)
        Me.OzelKlasörPaneli.Name = "OzelKlasörPaneli"
        Me.OzelKlasörPaneli.Size = New System.Drawing.Size(500, 262)
        Me.OzelKlasörPaneli.TabIndex = 24
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(4, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 34)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Yönetimsel Araçlar"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(4, 42)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 34)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "Denetim Masası"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(4, 80)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(120, 34)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = "Win Klasörleri"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(4, 118)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(120, 34)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "GodMode"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(4, 156)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(120, 34)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = "Program Klasörü"
        '
        'LWSonCalisilanDsy
        '
        Me.LWSonCalisilanDsy.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.columnHeader1, Me.ColumnHeader2})
        Me.LWSonCalisilanDsy.FullRowSelect = True
        Me.LWSonCalisilanDsy.HideSelection = False
        Me.LWSonCalisilanDsy.Location = New System.Drawing.Point(130, 4)
        Me.LWSonCalisilanDsy.Name = "LWSonCalisilanDsy"
        Me.LWSonCalisilanDsy.MultiSelect = False
        Me.LWSonCalisilanDsy.Size = New System.Drawing.Size(364, 210)
        Me.LWSonCalisilanDsy.TabIndex = 5
        Me.LWSonCalisilanDsy.UseCompatibleStateImageBehavior = False
        Me.LWSonCalisilanDsy.View = System.Windows.Forms.View.Details
        '
        'columnHeader1
        '
        Me.columnHeader1.Text = "Yönetimsel Araçlar"
        Me.columnHeader1.Name = "columnHeader1"
        Me.columnHeader1.Width = 160
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Yol"
        Me.ColumnHeader2.Name = "ColumnHeader2"
        Me.ColumnHeader2.Width = 200
        '
        'LblLink
        '
        Me.LblLink.AutoEllipsis = True
        Me.LblLink.Location = New System.Drawing.Point(130, 218)
        Me.LblLink.Name = "LblLink"
        Me.LblLink.Size = New System.Drawing.Size(364, 18)
        Me.LblLink.TabIndex = 6
        '
        'Lblindex
        '
        Me.Lblindex.AutoEllipsis = True
        Me.Lblindex.Location = New System.Drawing.Point(130, 238)
        Me.Lblindex.Name = "Lblindex"
        Me.Lblindex.Size = New System.Drawing.Size(364, 18)
        Me.Lblindex.TabIndex = 7
        '
        'EXEListEkleBtn
        '
        Me.EXEListEkleBtn.Location = New System.Drawing.Point(6, 6)
        Me.EXEListEkleBtn.Name = "EXEListEkleBtn"
        Me.EXEListEkleBtn.Size = New System.Drawing.Size(80, 30)
        Me.EXEListEkleBtn.TabIndex = 0
        Me.EXEListEkleBtn.Text = "Liste Yükle"
        '
        'CokluDsyYukle
        '
        Me.CokluDsyYukle.Location = New System.Drawing.Point(90, 6)
        Me.CokluDsyYukle.Name = "CokluDsyYukle"
        Me.CokluDsyYukle.Size = New System.Drawing.Size(80, 30)
        Me.CokluDsyYukle.TabIndex = 1
        Me.CokluDsyYukle.Text = "Dosya Ekle"
        '
        'TumProgramBtn
        '
        Me.TumProgramBtn.Location = New System.Drawing.Point(174, 6)
        Me.TumProgramBtn.Name = "TumProgramBtn"
        Me.TumProgramBtn.Size = New System.Drawing.Size(80, 30)
        Me.TumProgramBtn.TabIndex = 2
        Me.TumProgramBtn.Text = "Klasörden EXE"
        '
        'RegdenYukleBtn
        '
        Me.RegdenYukleBtn.Location = New System.Drawing.Point(258, 6)
        Me.RegdenYukleBtn.Name = "RegdenYukleBtn"
        Me.RegdenYukleBtn.Size = New System.Drawing.Size(80, 30)
        Me.RegdenYukleBtn.TabIndex = 3
        Me.RegdenYukleBtn.Text = "Kayıt Defteri"
        '
        'FarkliSaklaBtn
        '
        Me.FarkliSaklaBtn.Location = New System.Drawing.Point(342, 6)
        Me.FarkliSaklaBtn.Name = "FarkliSaklaBtn"
        Me.FarkliSaklaBtn.Size = New System.Drawing.Size(80, 30)
        Me.FarkliSaklaBtn.TabIndex = 4
        Me.FarkliSaklaBtn.Text = "Farklı Sakla"
        '
        'SilBtn
        '
        Me.SilBtn.Location = New System.Drawing.Point(426, 6)
        Me.SilBtn.Name = "SilBtn"
        Me.SilBtn.Size = New System.Drawing.Size(80, 30)
        Me.SilBtn.TabIndex = 5
        Me.SilBtn.Text = "Listeyi Sil"
        '
        'ChkListView
        '
        Me.ChkListView.AutoSize = True
        Me.ChkListView.Checked = True
        Me.ChkListView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkListView.Location = New System.Drawing.Point(6, 42)
        Me.ChkListView.Name = "ChkListView"
        Me.ChkListView.TabIndex = 6
        Me.ChkListView.Text = "Ayrıntılı Görünüm"
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.DsyAdiCol, Me.DsyYoluCol})
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView1.FullRowSelect = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(6, 66)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(502, 428)
        Me.ListView1.TabIndex = 7
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UygulamayiCalistirMn, Me.SatirSilMn, Me.DsyDznAc})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(191, 70)
        '
        'DsyAdiCol
        '
        Me.DsyAdiCol.Text = "Acil Programları.xml"
        Me.DsyAdiCol.Name = "DsyAdiCol"
        Me.DsyAdiCol.Width = 180
        '
        'DsyYoluCol
        '
        Me.DsyYoluCol.Text = "Yol"
        Me.DsyYoluCol.Name = "DsyYoluCol"
        Me.DsyYoluCol.Width = 300
        '
        'LinkPic
        '
        Me.LinkPic.Location = New System.Drawing.Point(6, 500)
        Me.LinkPic.Name = "LinkPic"
        Me.LinkPic.Size = New System.Drawing.Size(32, 32)
        Me.LinkPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'indLbl
        '
        Me.indLbl.AutoEllipsis = True
        Me.indLbl.Location = New System.Drawing.Point(44, 500)
        Me.indLbl.Name = "indLbl"
        Me.indLbl.Size = New System.Drawing.Size(464, 18)
        Me.indLbl.TabIndex = 8
        '
        'LblSecilenLink
        '
        Me.LblSecilenLink.AutoEllipsis = True
        Me.LblSecilenLink.Location = New System.Drawing.Point(44, 520)
        Me.LblSecilenLink.Name = "LblSecilenLink"
        Me.LblSecilenLink.Size = New System.Drawing.Size(464, 18)
        Me.LblSecilenLink.TabIndex = 9
        '
        'UygulamayiCalistirMn
        '
        Me.UygulamayiCalistirMn.Name = "UygulamayiCalistirMn"
        Me.UygulamayiCalistirMn.Size = New System.Drawing.Size(190, 22)
        Me.UygulamayiCalistirMn.Text = "Uygulamayı Çalıştır"
        '
        'SatirSilMn
        '
        Me.SatirSilMn.Name = "SatirSilMn"
        Me.SatirSilMn.Size = New System.Drawing.Size(190, 22)
        Me.SatirSilMn.Text = "Satırı Sil"
        '
        'DsyDznAc
        '
        Me.DsyDznAc.Name = "DsyDznAc"
        Me.DsyDznAc.Size = New System.Drawing.Size(190, 22)
        Me.DsyDznAc.Text = "Dosya Konumunu Aç"
        '
        'tsUstToolTipBar
        '
        Me.tsUstToolTipBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsSYSMn, Me.TsIkonMN, Me.TsRadioBtnMN, Me.TsSeçeneklerMN, Me.TsHkkMN, Me.CevirBtnMN, Me.ComboTS})
        Me.tsUstToolTipBar.Location = New System.Drawing.Point(3, 3)
        Me.tsUstToolTipBar.Name = "tsUstToolTipBar"
        Me.tsUstToolTipBar.Size = New System.Drawing.Size(510, 32)
        Me.tsUstToolTipBar.TabIndex = 0
        '
        'TsSYSMn
        '
        Me.TsSYSMn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TsSYSMn.Name = "TsSYSMn"
        Me.TsSYSMn.Size = New System.Drawing.Size(60, 29)
        Me.TsSYSMn.Text = "Sistem"
        '
        'TsIkonMN
        '
        Me.TsIkonMN.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TsIkonMN.Name = "TsIkonMN"
        Me.TsIkonMN.Size = New System.Drawing.Size(60, 29)
        Me.TsIkonMN.Text = "Disk / Ağ"
        '
        'TsRadioBtnMN
        '
        Me.TsRadioBtnMN.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TsRadioBtnMN.Name = "TsRadioBtnMN"
        Me.TsRadioBtnMN.Size = New System.Drawing.Size(60, 29)
        Me.TsRadioBtnMN.Text = "Bileşenler"
        '
        'TsSeçeneklerMN
        '
        Me.TsSeçeneklerMN.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TsSeçeneklerMN.Name = "TsSeçeneklerMN"
        Me.TsSeçeneklerMN.Size = New System.Drawing.Size(60, 29)
        Me.TsSeçeneklerMN.Text = "EXE / MSC"
        '
        'TsHkkMN
        '
        Me.TsHkkMN.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TsHkkMN.Name = "TsHkkMN"
        Me.TsHkkMN.Size = New System.Drawing.Size(60, 29)
        Me.TsHkkMN.Text = "CPL"
        '
        'CevirBtnMN
        '
        Me.CevirBtnMN.Name = "CevirBtnMN"
        Me.CevirBtnMN.Size = New System.Drawing.Size(60, 29)
        Me.CevirBtnMN.Text = "Çevir"
        Me.CevirBtnMN.ToolTipText = "Menü çubuğunu alta / üste taşı"
        '
        'ComboTS
        '
        Me.ComboTS.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "50"})
        Me.ComboTS.Name = "ComboTS"
        Me.ComboTS.Size = New System.Drawing.Size(60, 32)
        Me.ComboTS.ToolTipText = "Pencere animasyon adımı"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(400, 546)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "Menü altta"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.LblMnSys)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelSySPro)
        Me.FlowLayoutPanel1.Controls.Add(Me.LblDiskİşlem)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelDiskİşleri)
        Me.FlowLayoutPanel1.Controls.Add(Me.LblBileşenHzm)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelBileşenHzm)
        Me.FlowLayoutPanel1.Controls.Add(Me.ExeProLinkLbl)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelEXEMSCPro)
        Me.FlowLayoutPanel1.Controls.Add(Me.LblCpl)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelCPL)
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 38)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(510, 500)
        Me.FlowLayoutPanel1.TabIndex = 1
        Me.FlowLayoutPanel1.WrapContents = False
        '
        'LblMnSys
        '
        Me.LblMnSys.BackColor = System.Drawing.Color.Gainsboro
        Me.LblMnSys.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblMnSys.Location = New System.Drawing.Point(3, 0)
        Me.LblMnSys.Name = "LblMnSys"
        Me.LblMnSys.Size = New System.Drawing.Size(486, 24)
        Me.LblMnSys.TabIndex = 0
        Me.LblMnSys.TabStop = True
        Me.LblMnSys.Text = "Sistem Araçları"
        Me.LblMnSys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelSySPro
        '
        Me.PanelSySPro.Controls.Add(Me.SysBilgisiLLbl)
        Me.PanelSySPro.Controls.Add(Me.SysYapılanmaLLbl)
        Me.PanelSySPro.Controls.Add(Me.SysOzDonanımLLbl)
        Me.PanelSySPro.Controls.Add(Me.SysOZKorumaLLbl)
        Me.PanelSySPro.Controls.Add(Me.SysOZGlişmşLLbl)
        Me.PanelSySPro.Controls.Add(Me.SysOZUzakLLbl)
        Me.PanelSySPro.Controls.Add(Me.UACLLbl)
        Me.PanelSySPro.Controls.Add(Me.HesapParolaLLbl)
        Me.PanelSySPro.Controls.Add(Me.KullHesaplarıLLbl)
        Me.PanelSySPro.Controls.Add(Me.DeoplananParolaLLbl)
        Me.PanelSySPro.Controls.Add(Me.VerimizleLLbl)
        Me.PanelSySPro.Controls.Add(Me.WnBellekTanılaLLbl)
        Me.PanelSySPro.Controls.Add(Me.ErişimKolaylığıLLbl)
        Me.PanelSySPro.Controls.Add(Me.UzaktanErişimLLbl)
        Me.PanelSySPro.Controls.Add(Me.EkranKlavyesiLLbl)
        Me.PanelSySPro.Controls.Add(Me.CalışmaKlasorlLLb)
        Me.PanelSySPro.Controls.Add(Me.BlutoothDsyAktarLLbl)
        Me.PanelSySPro.Controls.Add(Me.KlasörSeçenekleriLLbl)
        Me.PanelSySPro.Location = New System.Drawing.Point(3, 24)
        Me.PanelSySPro.Name = "PanelSySPro"
        Me.PanelSySPro.Size = New System.Drawing.Size(486, 250)
        Me.PanelSySPro.TabIndex = 1
        '
        'SysBilgisiLLbl
        '
        Me.SysBilgisiLLbl.AutoSize = True
        Me.SysBilgisiLLbl.Location = New System.Drawing.Point(6, 6)
        Me.SysBilgisiLLbl.Name = "SysBilgisiLLbl"
        Me.SysBilgisiLLbl.Text = "Sistem Bilgisi"
        '
        'SysYapılanmaLLbl
        '
        Me.SysYapılanmaLLbl.AutoSize = True
        Me.SysYapılanmaLLbl.Location = New System.Drawing.Point(6, 32)
        Me.SysYapılanmaLLbl.Name = "SysYapılanmaLLbl"
        Me.SysYapılanmaLLbl.Text = "Sistem Yapılandırması"
        '
        'SysOzDonanımLLbl
        '
        Me.SysOzDonanımLLbl.AutoSize = True
        Me.SysOzDonanımLLbl.Location = New System.Drawing.Point(6, 58)
        Me.SysOzDonanımLLbl.Name = "SysOzDonanımLLbl"
        Me.SysOzDonanımLLbl.Text = "Donanım Özellikleri"
        '
        'SysOZKorumaLLbl
        '
        Me.SysOZKorumaLLbl.AutoSize = True
        Me.SysOZKorumaLLbl.Location = New System.Drawing.Point(6, 84)
        Me.SysOZKorumaLLbl.Name = "SysOZKorumaLLbl"
        Me.SysOZKorumaLLbl.Text = "Sistem Koruması"
        '
        'SysOZGlişmşLLbl
        '
        Me.SysOZGlişmşLLbl.AutoSize = True
        Me.SysOZGlişmşLLbl.Location = New System.Drawing.Point(6, 110)
        Me.SysOZGlişmşLLbl.Name = "SysOZGlişmşLLbl"
        Me.SysOZGlişmşLLbl.Text = "Gelişmiş Sistem Ayarları"
        '
        'SysOZUzakLLbl
        '
        Me.SysOZUzakLLbl.AutoSize = True
        Me.SysOZUzakLLbl.Location = New System.Drawing.Point(6, 136)
        Me.SysOZUzakLLbl.Name = "SysOZUzakLLbl"
        Me.SysOZUzakLLbl.Text = "Sistem Özellikleri Uzak"
        '
        'UACLLbl
        '
        Me.UACLLbl.AutoSize = True
        Me.UACLLbl.Location = New System.Drawing.Point(166, 6)
        Me.UACLLbl.Name = "UACLLbl"
        Me.UACLLbl.Text = "Kullanıcı Hesabı Denetimi"
        '
        'HesapParolaLLbl
        '
        Me.HesapParolaLLbl.AutoSize = True
        Me.HesapParolaLLbl.Location = New System.Drawing.Point(166, 32)
        Me.HesapParolaLLbl.Name = "HesapParolaLLbl"
        Me.HesapParolaLLbl.Text = "Hesap Parolaları"
        '
        'KullHesaplarıLLbl
        '
        Me.KullHesaplarıLLbl.AutoSize = True
        Me.KullHesaplarıLLbl.Location = New System.Drawing.Point(166, 58)
        Me.KullHesaplarıLLbl.Name = "KullHesaplarıLLbl"
        Me.KullHesaplarıLLbl.Text = "Kullanıcı Hesapları"
        '
        'DeoplananParolaLLbl
        '
        Me.DeoplananParolaLLbl.AutoSize = True
        Me.DeoplananParolaLLbl.Location = New System.Drawing.Point(166, 84)
        Me.DeoplananParolaLLbl.Name = "DeoplananParolaLLbl"
        Me.DeoplananParolaLLbl.Text = "Depolanan Parolalar"
        '
        'VerimizleLLbl
        '
        Me.VerimizleLLbl.AutoSize = True
        Me.VerimizleLLbl.Location = New System.Drawing.Point(166, 110)
        Me.VerimizleLLbl.Name = "VerimizleLLbl"
        Me.VerimizleLLbl.Text = "Performans İzleyicisi"
        '
        'WnBellekTanılaLLbl
        '
        Me.WnBellekTanılaLLbl.AutoSize = True
        Me.WnBellekTanılaLLbl.Location = New System.Drawing.Point(166, 136)
        Me.WnBellekTanılaLLbl.Name = "WnBellekTanılaLLbl"
        Me.WnBellekTanılaLLbl.Text = "Windows Bellek Tanılama"
        '
        'ErişimKolaylığıLLbl
        '
        Me.ErişimKolaylığıLLbl.AutoSize = True
        Me.ErişimKolaylığıLLbl.Location = New System.Drawing.Point(326, 6)
        Me.ErişimKolaylığıLLbl.Name = "ErişimKolaylığıLLbl"
        Me.ErişimKolaylığıLLbl.Text = "Erişim Kolaylığı"
        '
        'UzaktanErişimLLbl
        '
        Me.UzaktanErişimLLbl.AutoSize = True
        Me.UzaktanErişimLLbl.Location = New System.Drawing.Point(326, 32)
        Me.UzaktanErişimLLbl.Name = "UzaktanErişimLLbl"
        Me.UzaktanErişimLLbl.Text = "Uzaktan Yardım"
        '
        'EkranKlavyesiLLbl
        '
        Me.EkranKlavyesiLLbl.AutoSize = True
        Me.EkranKlavyesiLLbl.Location = New System.Drawing.Point(326, 58)
        Me.EkranKlavyesiLLbl.Name = "EkranKlavyesiLLbl"
        Me.EkranKlavyesiLLbl.Text = "Ekran Klavyesi"
        '
        'CalışmaKlasorlLLb
        '
        Me.CalışmaKlasorlLLb.AutoSize = True
        Me.CalışmaKlasorlLLb.Location = New System.Drawing.Point(326, 84)
        Me.CalışmaKlasorlLLb.Name = "CalışmaKlasorlLLb"
        Me.CalışmaKlasorlLLb.Text = "Çalışma Klasörleri"
        '
        'BlutoothDsyAktarLLbl
        '
        Me.BlutoothDsyAktarLLbl.AutoSize = True
        Me.BlutoothDsyAktarLLbl.Location = New System.Drawing.Point(326, 110)
        Me.BlutoothDsyAktarLLbl.Name = "BlutoothDsyAktarLLbl"
        Me.BlutoothDsyAktarLLbl.Text = "Bluetooth Dosya Aktarımı"
        '
        'KlasörSeçenekleriLLbl
        '
        Me.KlasörSeçenekleriLLbl.AutoSize = True
        Me.KlasörSeçenekleriLLbl.Location = New System.Drawing.Point(326, 136)
        Me.KlasörSeçenekleriLLbl.Name = "KlasörSeçenekleriLLbl"
        Me.KlasörSeçenekleriLLbl.Text = "Klasör Seçenekleri"
        '
        'LblDiskİşlem
        '
        Me.LblDiskİşlem.BackColor = System.Drawing.Color.Gainsboro
        Me.LblDiskİşlem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblDiskİşlem.Location = New System.Drawing.Point(3, 0)
        Me.LblDiskİşlem.Name = "LblDiskİşlem"
        Me.LblDiskİşlem.Size = New System.Drawing.Size(486, 24)
        Me.LblDiskİşlem.TabIndex = 2
        Me.LblDiskİşlem.TabStop = True
        Me.LblDiskİşlem.Text = "Disk ve Ağ İşlemleri"
        Me.LblDiskİşlem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelDiskİşleri
        '
        Me.PanelDiskİşleri.Controls.Add(Me.DiskBölümleLLbl)
        Me.PanelDiskİşleri.Controls.Add(Me.DiskTemizleLLbl)
        Me.PanelDiskİşleri.Controls.Add(Me.DiskBirleştirLLbl)
        Me.PanelDiskİşleri.Controls.Add(Me.KlasörOluşShbLLbl)
        Me.PanelDiskİşleri.Controls.Add(Me.DsyŞifrelemeLLbl)
        Me.PanelDiskİşleri.Controls.Add(Me.IPAdresiGörLLbl)
        Me.PanelDiskİşleri.Controls.Add(Me.IpVeMacAdresiLLbl)
        Me.PanelDiskİşleri.Controls.Add(Me.SunucuAdresiLLbl)
        Me.PanelDiskİşleri.Controls.Add(Me.KomutistemiLLbl)
        Me.PanelDiskİşleri.Location = New System.Drawing.Point(3, 24)
        Me.PanelDiskİşleri.Name = "PanelDiskİşleri"
        Me.PanelDiskİşleri.Size = New System.Drawing.Size(486, 250)
        Me.PanelDiskİşleri.TabIndex = 3
        '
        'DiskBölümleLLbl
        '
        Me.DiskBölümleLLbl.AutoSize = True
        Me.DiskBölümleLLbl.Location = New System.Drawing.Point(6, 6)
        Me.DiskBölümleLLbl.Name = "DiskBölümleLLbl"
        Me.DiskBölümleLLbl.Text = "Disk Bölümle"
        '
        'DiskTemizleLLbl
        '
        Me.DiskTemizleLLbl.AutoSize = True
        Me.DiskTemizleLLbl.Location = New System.Drawing.Point(6, 32)
        Me.DiskTemizleLLbl.Name = "DiskTemizleLLbl"
        Me.DiskTemizleLLbl.Text = "Disk Temizleme"
        '
        'DiskBirleştirLLbl
        '
        Me.DiskBirleştirLLbl.AutoSize = True
        Me.DiskBirleştirLLbl.Location = New System.Drawing.Point(6, 58)
        Me.DiskBirleştirLLbl.Name = "DiskBirleştirLLbl"
        Me.DiskBirleştirLLbl.Text = "Disk Birleştir"
        '
        'KlasörOluşShbLLbl
        '
        Me.KlasörOluşShbLLbl.AutoSize = True
        Me.KlasörOluşShbLLbl.Location = New System.Drawing.Point(166, 6)
        Me.KlasörOluşShbLLbl.Name = "KlasörOluşShbLLbl"
        Me.KlasörOluşShbLLbl.Text = "Klasör Oluşturma Sihirbazı"
        '
        'DsyŞifrelemeLLbl
        '
        Me.DsyŞifrelemeLLbl.AutoSize = True
        Me.DsyŞifrelemeLLbl.Location = New System.Drawing.Point(166, 32)
        Me.DsyŞifrelemeLLbl.Name = "DsyŞifrelemeLLbl"
        Me.DsyŞifrelemeLLbl.Text = "Şifreleme Değiştir"
        '
        'IPAdresiGörLLbl
        '
        Me.IPAdresiGörLLbl.AutoSize = True
        Me.IPAdresiGörLLbl.Location = New System.Drawing.Point(166, 58)
        Me.IPAdresiGörLLbl.Name = "IPAdresiGörLLbl"
        Me.IPAdresiGörLLbl.Text = "IP Adresini Gör"
        '
        'IpVeMacAdresiLLbl
        '
        Me.IpVeMacAdresiLLbl.AutoSize = True
        Me.IpVeMacAdresiLLbl.Location = New System.Drawing.Point(326, 6)
        Me.IpVeMacAdresiLLbl.Name = "IpVeMacAdresiLLbl"
        Me.IpVeMacAdresiLLbl.Text = "IP ve MAC Adresi"
        '
        'SunucuAdresiLLbl
        '
        Me.SunucuAdresiLLbl.AutoSize = True
        Me.SunucuAdresiLLbl.Location = New System.Drawing.Point(326, 32)
        Me.SunucuAdresiLLbl.Name = "SunucuAdresiLLbl"
        Me.SunucuAdresiLLbl.Text = "Sunucu Adresi (nslookup)"
        '
        'KomutistemiLLbl
        '
        Me.KomutistemiLLbl.AutoSize = True
        Me.KomutistemiLLbl.Location = New System.Drawing.Point(326, 58)
        Me.KomutistemiLLbl.Name = "KomutistemiLLbl"
        Me.KomutistemiLLbl.Text = "Komut İstemi (ipconfig)"
        '
        'LblBileşenHzm
        '
        Me.LblBileşenHzm.BackColor = System.Drawing.Color.Gainsboro
        Me.LblBileşenHzm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblBileşenHzm.Location = New System.Drawing.Point(3, 0)
        Me.LblBileşenHzm.Name = "LblBileşenHzm"
        Me.LblBileşenHzm.Size = New System.Drawing.Size(486, 24)
        Me.LblBileşenHzm.TabIndex = 4
        Me.LblBileşenHzm.TabStop = True
        Me.LblBileşenHzm.Text = "Bileşen Hizmetleri ve Donatılar"
        Me.LblBileşenHzm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelBileşenHzm
        '
        Me.PanelBileşenHzm.Controls.Add(Me.BileşenHizmLLbl)
        Me.PanelBileşenHzm.Controls.Add(Me.RenkYonetimiLLbl)
        Me.PanelBileşenHzm.Controls.Add(Me.EkrRenkAyarıLLbl)
        Me.PanelBileşenHzm.Controls.Add(Me.AygıtEkleLLbl)
        Me.PanelBileşenHzm.Controls.Add(Me.EkranOkuyucuLLbl)
        Me.PanelBileşenHzm.Controls.Add(Me.SesKarıştLLbl)
        Me.PanelBileşenHzm.Controls.Add(Me.GnAnBilİşlLLbl)
        Me.PanelBileşenHzm.Controls.Add(Me.KarakterEşlemLLbl)
        Me.PanelBileşenHzm.Controls.Add(Me.VarsayılanUygulamaLLbl)
        Me.PanelBileşenHzm.Controls.Add(Me.HızlıYrdLinkLbl)
        Me.PanelBileşenHzm.Controls.Add(Me.ÖzelDznlLLbl)
        Me.PanelBileşenHzm.Controls.Add(Me.DonanımEklShLinkLbl)
        Me.PanelBileşenHzm.Controls.Add(Me.ISCSıLblLink)
        Me.PanelBileşenHzm.Controls.Add(Me.BuyutucuLinkLbl)
        Me.PanelBileşenHzm.Controls.Add(Me.GorDilEkleLLbl)
        Me.PanelBileşenHzm.Controls.Add(Me.WinOzAçLLbl)
        Me.PanelBileşenHzm.Controls.Add(Me.OlayGoruntuleLLbl)
        Me.PanelBileşenHzm.Controls.Add(Me.AdKaydediciLinkLbl)
        Me.PanelBileşenHzm.Location = New System.Drawing.Point(3, 24)
        Me.PanelBileşenHzm.Name = "PanelBileşenHzm"
        Me.PanelBileşenHzm.Size = New System.Drawing.Size(486, 250)
        Me.PanelBileşenHzm.TabIndex = 5
        '
        'BileşenHizmLLbl
        '
        Me.BileşenHizmLLbl.AutoSize = True
        Me.BileşenHizmLLbl.Location = New System.Drawing.Point(6, 6)
        Me.BileşenHizmLLbl.Name = "BileşenHizmLLbl"
        Me.BileşenHizmLLbl.Text = "Bileşen Hizmetler"
        '
        'RenkYonetimiLLbl
        '
        Me.RenkYonetimiLLbl.AutoSize = True
        Me.RenkYonetimiLLbl.Location = New System.Drawing.Point(6, 32)
        Me.RenkYonetimiLLbl.Name = "RenkYonetimiLLbl"
        Me.RenkYonetimiLLbl.Text = "Renk Yönetimi"
        '
        'EkrRenkAyarıLLbl
        '
        Me.EkrRenkAyarıLLbl.AutoSize = True
        Me.EkrRenkAyarıLLbl.Location = New System.Drawing.Point(6, 58)
        Me.EkrRenkAyarıLLbl.Name = "EkrRenkAyarıLLbl"
        Me.EkrRenkAyarıLLbl.Text = "Ekran Rengi Ayarı"
        '
        'AygıtEkleLLbl
        '
        Me.AygıtEkleLLbl.AutoSize = True
        Me.AygıtEkleLLbl.Location = New System.Drawing.Point(6, 84)
        Me.AygıtEkleLLbl.Name = "AygıtEkleLLbl"
        Me.AygıtEkleLLbl.Text = "Aygıt Ekle"
        '
        'EkranOkuyucuLLbl
        '
        Me.EkranOkuyucuLLbl.AutoSize = True
        Me.EkranOkuyucuLLbl.Location = New System.Drawing.Point(6, 110)
        Me.EkranOkuyucuLLbl.Name = "EkranOkuyucuLLbl"
        Me.EkranOkuyucuLLbl.Text = "Ekran Okuyucu"
        '
        'SesKarıştLLbl
        '
        Me.SesKarıştLLbl.AutoSize = True
        Me.SesKarıştLLbl.Location = New System.Drawing.Point(6, 136)
        Me.SesKarıştLLbl.Name = "SesKarıştLLbl"
        Me.SesKarıştLLbl.Text = "Ses Karıştırıcı"
        '
        'GnAnBilİşlLLbl
        '
        Me.GnAnBilİşlLLbl.AutoSize = True
        Me.GnAnBilİşlLLbl.Location = New System.Drawing.Point(166, 6)
        Me.GnAnBilİşlLLbl.Name = "GnAnBilİşlLLbl"
        Me.GnAnBilİşlLLbl.Text = "Genişletilmiş Bilgi İşlem"
        '
        'KarakterEşlemLLbl
        '
        Me.KarakterEşlemLLbl.AutoSize = True
        Me.KarakterEşlemLLbl.Location = New System.Drawing.Point(166, 32)
        Me.KarakterEşlemLLbl.Name = "KarakterEşlemLLbl"
        Me.KarakterEşlemLLbl.Text = "Karakter Eşleme"
        '
        'VarsayılanUygulamaLLbl
        '
        Me.VarsayılanUygulamaLLbl.AutoSize = True
        Me.VarsayılanUygulamaLLbl.Location = New System.Drawing.Point(166, 58)
        Me.VarsayılanUygulamaLLbl.Name = "VarsayılanUygulamaLLbl"
        Me.VarsayılanUygulamaLLbl.Text = "Varsayılan Uygulamalar"
        '
        'HızlıYrdLinkLbl
        '
        Me.HızlıYrdLinkLbl.AutoSize = True
        Me.HızlıYrdLinkLbl.Location = New System.Drawing.Point(166, 84)
        Me.HızlıYrdLinkLbl.Name = "HızlıYrdLinkLbl"
        Me.HızlıYrdLinkLbl.Text = "Hızlı Yardım"
        '
        'ÖzelDznlLLbl
        '
        Me.ÖzelDznlLLbl.AutoSize = True
        Me.ÖzelDznlLLbl.Location = New System.Drawing.Point(166, 110)
        Me.ÖzelDznlLLbl.Name = "ÖzelDznlLLbl"
        Me.ÖzelDznlLLbl.Text = "Özel Düzenleme"
        '
        'DonanımEklShLinkLbl
        '
        Me.DonanımEklShLinkLbl.AutoSize = True
        Me.DonanımEklShLinkLbl.Location = New System.Drawing.Point(166, 136)
        Me.DonanımEklShLinkLbl.Name = "DonanımEklShLinkLbl"
        Me.DonanımEklShLinkLbl.Text = "Donanım Ekleme Sihirbazı"
        '
        'ISCSıLblLink
        '
        Me.ISCSıLblLink.AutoSize = True
        Me.ISCSıLblLink.Location = New System.Drawing.Point(326, 6)
        Me.ISCSıLblLink.Name = "ISCSıLblLink"
        Me.ISCSıLblLink.Text = "ISCSI Başlatıcı"
        '
        'BuyutucuLinkLbl
        '
        Me.BuyutucuLinkLbl.AutoSize = True
        Me.BuyutucuLinkLbl.Location = New System.Drawing.Point(326, 32)
        Me.BuyutucuLinkLbl.Name = "BuyutucuLinkLbl"
        Me.BuyutucuLinkLbl.Text = "Büyüteç"
        '
        'GorDilEkleLLbl
        '
        Me.GorDilEkleLLbl.AutoSize = True
        Me.GorDilEkleLLbl.Location = New System.Drawing.Point(326, 58)
        Me.GorDilEkleLLbl.Name = "GorDilEkleLLbl"
        Me.GorDilEkleLLbl.Text = "Görüntü Dili Ekleme"
        '
        'WinOzAçLLbl
        '
        Me.WinOzAçLLbl.AutoSize = True
        Me.WinOzAçLLbl.Location = New System.Drawing.Point(326, 84)
        Me.WinOzAçLLbl.Name = "WinOzAçLLbl"
        Me.WinOzAçLLbl.Text = "Windows Özellikleri"
        '
        'OlayGoruntuleLLbl
        '
        Me.OlayGoruntuleLLbl.AutoSize = True
        Me.OlayGoruntuleLLbl.Location = New System.Drawing.Point(326, 110)
        Me.OlayGoruntuleLLbl.Name = "OlayGoruntuleLLbl"
        Me.OlayGoruntuleLLbl.Text = "Olay Görüntüleyici"
        '
        'AdKaydediciLinkLbl
        '
        Me.AdKaydediciLinkLbl.AutoSize = True
        Me.AdKaydediciLinkLbl.Location = New System.Drawing.Point(326, 136)
        Me.AdKaydediciLinkLbl.Name = "AdKaydediciLinkLbl"
        Me.AdKaydediciLinkLbl.Text = "Adımları Kaydedici"
        '
        'ExeProLinkLbl
        '
        Me.ExeProLinkLbl.BackColor = System.Drawing.Color.Gainsboro
        Me.ExeProLinkLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ExeProLinkLbl.Location = New System.Drawing.Point(3, 0)
        Me.ExeProLinkLbl.Name = "ExeProLinkLbl"
        Me.ExeProLinkLbl.Size = New System.Drawing.Size(486, 24)
        Me.ExeProLinkLbl.TabIndex = 6
        Me.ExeProLinkLbl.TabStop = True
        Me.ExeProLinkLbl.Text = "EXE ve MSC Programları"
        Me.ExeProLinkLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelEXEMSCPro
        '
        Me.PanelEXEMSCPro.Controls.Add(Me.WordLLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.NotePadLinkLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.PaintLinkLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.MadiaPlayerLLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.UzakBglntLinkLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.MSDestekLinLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.ODBCLinkLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.YazıcıKullLinkLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.OpenRequestLLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.KonsolLinkLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.BilgsyaraYönetimiLLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.AzmanLinkLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.SertifikalarLinkLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.GecerliKullSertfLinkLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.AygıtYntLinkLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.YerelKullGrpLinkLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.PerformLinkLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.İlkeSonuçLinkLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.YazdırmaYontciLinkLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.HizmetlerLinkLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.SQLServerLinkLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.PlatformModuluLinkLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.YerelGrpLinkLbl)
        Me.PanelEXEMSCPro.Controls.Add(Me.WinDefenderLinkLbl)
        Me.PanelEXEMSCPro.Location = New System.Drawing.Point(3, 24)
        Me.PanelEXEMSCPro.Name = "PanelEXEMSCPro"
        Me.PanelEXEMSCPro.Size = New System.Drawing.Size(486, 250)
        Me.PanelEXEMSCPro.TabIndex = 7
        '
        'WordLLbl
        '
        Me.WordLLbl.AutoSize = True
        Me.WordLLbl.Location = New System.Drawing.Point(6, 6)
        Me.WordLLbl.Name = "WordLLbl"
        Me.WordLLbl.Text = "Windows Wordpad"
        '
        'NotePadLinkLbl
        '
        Me.NotePadLinkLbl.AutoSize = True
        Me.NotePadLinkLbl.Location = New System.Drawing.Point(6, 32)
        Me.NotePadLinkLbl.Name = "NotePadLinkLbl"
        Me.NotePadLinkLbl.Text = "Windows Notepad"
        '
        'PaintLinkLbl
        '
        Me.PaintLinkLbl.AutoSize = True
        Me.PaintLinkLbl.Location = New System.Drawing.Point(6, 58)
        Me.PaintLinkLbl.Name = "PaintLinkLbl"
        Me.PaintLinkLbl.Text = "Paint"
        '
        'MadiaPlayerLLbl
        '
        Me.MadiaPlayerLLbl.AutoSize = True
        Me.MadiaPlayerLLbl.Location = New System.Drawing.Point(6, 84)
        Me.MadiaPlayerLLbl.Name = "MadiaPlayerLLbl"
        Me.MadiaPlayerLLbl.Text = "Media Player"
        '
        'UzakBglntLinkLbl
        '
        Me.UzakBglntLinkLbl.AutoSize = True
        Me.UzakBglntLinkLbl.Location = New System.Drawing.Point(6, 110)
        Me.UzakBglntLinkLbl.Name = "UzakBglntLinkLbl"
        Me.UzakBglntLinkLbl.Text = "Uzak Bağlantısı"
        '
        'MSDestekLinLbl
        '
        Me.MSDestekLinLbl.AutoSize = True
        Me.MSDestekLinLbl.Location = New System.Drawing.Point(6, 136)
        Me.MSDestekLinLbl.Name = "MSDestekLinLbl"
        Me.MSDestekLinLbl.Text = "Destek Tanılama Aracı"
        '
        'ODBCLinkLbl
        '
        Me.ODBCLinkLbl.AutoSize = True
        Me.ODBCLinkLbl.Location = New System.Drawing.Point(6, 162)
        Me.ODBCLinkLbl.Name = "ODBCLinkLbl"
        Me.ODBCLinkLbl.Text = "ODBC Veri Kaynakları"
        '
        'YazıcıKullLinkLbl
        '
        Me.YazıcıKullLinkLbl.AutoSize = True
        Me.YazıcıKullLinkLbl.Location = New System.Drawing.Point(6, 188)
        Me.YazıcıKullLinkLbl.Name = "YazıcıKullLinkLbl"
        Me.YazıcıKullLinkLbl.Text = "Yazıcı Arabirimi"
        '
        'OpenRequestLLbl
        '
        Me.OpenRequestLLbl.AutoSize = True
        Me.OpenRequestLLbl.Location = New System.Drawing.Point(166, 6)
        Me.OpenRequestLLbl.Name = "OpenRequestLLbl"
        Me.OpenRequestLLbl.Text = "Open Request"
        '
        'KonsolLinkLbl
        '
        Me.KonsolLinkLbl.AutoSize = True
        Me.KonsolLinkLbl.Location = New System.Drawing.Point(166, 32)
        Me.KonsolLinkLbl.Name = "KonsolLinkLbl"
        Me.KonsolLinkLbl.Text = "Yönetim Konsolu"
        '
        'BilgsyaraYönetimiLLbl
        '
        Me.BilgsyaraYönetimiLLbl.AutoSize = True
        Me.BilgsyaraYönetimiLLbl.Location = New System.Drawing.Point(166, 58)
        Me.BilgsyaraYönetimiLLbl.Name = "BilgsyaraYönetimiLLbl"
        Me.BilgsyaraYönetimiLLbl.Text = "Bilgisayar Yönetimi"
        '
        'AzmanLinkLbl
        '
        Me.AzmanLinkLbl.AutoSize = True
        Me.AzmanLinkLbl.Location = New System.Drawing.Point(166, 84)
        Me.AzmanLinkLbl.Name = "AzmanLinkLbl"
        Me.AzmanLinkLbl.Text = "Azman"
        '
        'SertifikalarLinkLbl
        '
        Me.SertifikalarLinkLbl.AutoSize = True
        Me.SertifikalarLinkLbl.Location = New System.Drawing.Point(166, 110)
        Me.SertifikalarLinkLbl.Name = "SertifikalarLinkLbl"
        Me.SertifikalarLinkLbl.Text = "Sertifikalar"
        '
        'GecerliKullSertfLinkLbl
        '
        Me.GecerliKullSertfLinkLbl.AutoSize = True
        Me.GecerliKullSertfLinkLbl.Location = New System.Drawing.Point(166, 136)
        Me.GecerliKullSertfLinkLbl.Name = "GecerliKullSertfLinkLbl"
        Me.GecerliKullSertfLinkLbl.Text = "Kullanıcı Sertifikaları"
        '
        'AygıtYntLinkLbl
        '
        Me.AygıtYntLinkLbl.AutoSize = True
        Me.AygıtYntLinkLbl.Location = New System.Drawing.Point(166, 162)
        Me.AygıtYntLinkLbl.Name = "AygıtYntLinkLbl"
        Me.AygıtYntLinkLbl.Text = "Aygıt Yöneticisi"
        '
        'YerelKullGrpLinkLbl
        '
        Me.YerelKullGrpLinkLbl.AutoSize = True
        Me.YerelKullGrpLinkLbl.Location = New System.Drawing.Point(166, 188)
        Me.YerelKullGrpLinkLbl.Name = "YerelKullGrpLinkLbl"
        Me.YerelKullGrpLinkLbl.Text = "Yerel Kullanıcılar ve Gruplar"
        '
        'PerformLinkLbl
        '
        Me.PerformLinkLbl.AutoSize = True
        Me.PerformLinkLbl.Location = New System.Drawing.Point(326, 6)
        Me.PerformLinkLbl.Name = "PerformLinkLbl"
        Me.PerformLinkLbl.Text = "Performans Görüntüleme"
        '
        'İlkeSonuçLinkLbl
        '
        Me.İlkeSonuçLinkLbl.AutoSize = True
        Me.İlkeSonuçLinkLbl.Location = New System.Drawing.Point(326, 32)
        Me.İlkeSonuçLinkLbl.Name = "İlkeSonuçLinkLbl"
        Me.İlkeSonuçLinkLbl.Text = "İlke Sonuçları"
        '
        'YazdırmaYontciLinkLbl
        '
        Me.YazdırmaYontciLinkLbl.AutoSize = True
        Me.YazdırmaYontciLinkLbl.Location = New System.Drawing.Point(326, 58)
        Me.YazdırmaYontciLinkLbl.Name = "YazdırmaYontciLinkLbl"
        Me.YazdırmaYontciLinkLbl.Text = "Yazdırma Yönetimi"
        '
        'HizmetlerLinkLbl
        '
        Me.HizmetlerLinkLbl.AutoSize = True
        Me.HizmetlerLinkLbl.Location = New System.Drawing.Point(326, 84)
        Me.HizmetlerLinkLbl.Name = "HizmetlerLinkLbl"
        Me.HizmetlerLinkLbl.Text = "Hizmetler"
        '
        'SQLServerLinkLbl
        '
        Me.SQLServerLinkLbl.AutoSize = True
        Me.SQLServerLinkLbl.Location = New System.Drawing.Point(326, 110)
        Me.SQLServerLinkLbl.Name = "SQLServerLinkLbl"
        Me.SQLServerLinkLbl.Text = "SQL Server Yönetimi"
        '
        'PlatformModuluLinkLbl
        '
        Me.PlatformModuluLinkLbl.AutoSize = True
        Me.PlatformModuluLinkLbl.Location = New System.Drawing.Point(326, 136)
        Me.PlatformModuluLinkLbl.Name = "PlatformModuluLinkLbl"
        Me.PlatformModuluLinkLbl.Text = "Güvenilir Platform Modülü"
        '
        'YerelGrpLinkLbl
        '
        Me.YerelGrpLinkLbl.AutoSize = True
        Me.YerelGrpLinkLbl.Location = New System.Drawing.Point(326, 162)
        Me.YerelGrpLinkLbl.Name = "YerelGrpLinkLbl"
        Me.YerelGrpLinkLbl.Text = "Yerel Grup İlkeleri"
        '
        'WinDefenderLinkLbl
        '
        Me.WinDefenderLinkLbl.AutoSize = True
        Me.WinDefenderLinkLbl.Location = New System.Drawing.Point(326, 188)
        Me.WinDefenderLinkLbl.Name = "WinDefenderLinkLbl"
        Me.WinDefenderLinkLbl.Text = "Gelişmiş Güvenlik Duvarı"
        '
        'LblCpl
        '
        Me.LblCpl.BackColor = System.Drawing.Color.Gainsboro
        Me.LblCpl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblCpl.Location = New System.Drawing.Point(3, 0)
        Me.LblCpl.Name = "LblCpl"
        Me.LblCpl.Size = New System.Drawing.Size(486, 24)
        Me.LblCpl.TabIndex = 8
        Me.LblCpl.TabStop = True
        Me.LblCpl.Text = "Denetim Masası Öğeleri (CPL)"
        Me.LblCpl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelCPL
        '
        Me.PanelCPL.Controls.Add(Me.SesLLbl)
        Me.PanelCPL.Controls.Add(Me.FareLLbl)
        Me.PanelCPL.Controls.Add(Me.SysGuvenlikMrkLLbl)
        Me.PanelCPL.Controls.Add(Me.IntOzellikGNLLLbl)
        Me.PanelCPL.Controls.Add(Me.SysOzelliklerBILADILLbl)
        Me.PanelCPL.Controls.Add(Me.AygıtYöneticiLLbl)
        Me.PanelCPL.Controls.Add(Me.GüvenlikDuvarıLLbl)
        Me.PanelCPL.Controls.Add(Me.AğBağlantılarıLLbl)
        Me.PanelCPL.Controls.Add(Me.GüçSeçenekleriLLbl)
        Me.PanelCPL.Controls.Add(Me.EkranÇözünürlüğüLLbl)
        Me.PanelCPL.Controls.Add(Me.BluetoothveChzLinkLbl)
        Me.PanelCPL.Controls.Add(Me.BolgeLinkLbl)
        Me.PanelCPL.Controls.Add(Me.OyunKmndLinkLbl)
        Me.PanelCPL.Controls.Add(Me.AgBaglantiLinkLbl)
        Me.PanelCPL.Controls.Add(Me.YerBilgisiLinkLbl)
        Me.PanelCPL.Location = New System.Drawing.Point(3, 24)
        Me.PanelCPL.Name = "PanelCPL"
        Me.PanelCPL.Size = New System.Drawing.Size(486, 250)
        Me.PanelCPL.TabIndex = 9
        '
        'SesLLbl
        '
        Me.SesLLbl.AutoSize = True
        Me.SesLLbl.Location = New System.Drawing.Point(6, 6)
        Me.SesLLbl.Name = "SesLLbl"
        Me.SesLLbl.Text = "Ses"
        '
        'FareLLbl
        '
        Me.FareLLbl.AutoSize = True
        Me.FareLLbl.Location = New System.Drawing.Point(6, 32)
        Me.FareLLbl.Name = "FareLLbl"
        Me.FareLLbl.Text = "Fare"
        '
        'SysGuvenlikMrkLLbl
        '
        Me.SysGuvenlikMrkLLbl.AutoSize = True
        Me.SysGuvenlikMrkLLbl.Location = New System.Drawing.Point(6, 58)
        Me.SysGuvenlikMrkLLbl.Name = "SysGuvenlikMrkLLbl"
        Me.SysGuvenlikMrkLLbl.Text = "Güvenlik Merkezi"
        '
        'IntOzellikGNLLLbl
        '
        Me.IntOzellikGNLLLbl.AutoSize = True
        Me.IntOzellikGNLLLbl.Location = New System.Drawing.Point(6, 84)
        Me.IntOzellikGNLLLbl.Name = "IntOzellikGNLLLbl"
        Me.IntOzellikGNLLLbl.Text = "Internet Seçenekleri"
        '
        'SysOzelliklerBILADILLbl
        '
        Me.SysOzelliklerBILADILLbl.AutoSize = True
        Me.SysOzelliklerBILADILLbl.Location = New System.Drawing.Point(6, 110)
        Me.SysOzelliklerBILADILLbl.Name = "SysOzelliklerBILADILLbl"
        Me.SysOzelliklerBILADILLbl.Text = "Sistem Özellikleri"
        '
        'AygıtYöneticiLLbl
        '
        Me.AygıtYöneticiLLbl.AutoSize = True
        Me.AygıtYöneticiLLbl.Location = New System.Drawing.Point(166, 6)
        Me.AygıtYöneticiLLbl.Name = "AygıtYöneticiLLbl"
        Me.AygıtYöneticiLLbl.Text = "Donanım Ekleme Sihirbazı"
        '
        'GüvenlikDuvarıLLbl
        '
        Me.GüvenlikDuvarıLLbl.AutoSize = True
        Me.GüvenlikDuvarıLLbl.Location = New System.Drawing.Point(166, 32)
        Me.GüvenlikDuvarıLLbl.Name = "GüvenlikDuvarıLLbl"
        Me.GüvenlikDuvarıLLbl.Text = "Güvenlik Duvarı"
        '
        'AğBağlantılarıLLbl
        '
        Me.AğBağlantılarıLLbl.AutoSize = True
        Me.AğBağlantılarıLLbl.Location = New System.Drawing.Point(166, 58)
        Me.AğBağlantılarıLLbl.Name = "AğBağlantılarıLLbl"
        Me.AğBağlantılarıLLbl.Text = "Ağ Bağlantıları"
        '
        'GüçSeçenekleriLLbl
        '
        Me.GüçSeçenekleriLLbl.AutoSize = True
        Me.GüçSeçenekleriLLbl.Location = New System.Drawing.Point(166, 84)
        Me.GüçSeçenekleriLLbl.Name = "GüçSeçenekleriLLbl"
        Me.GüçSeçenekleriLLbl.Text = "Güç Seçenekleri"
        '
        'EkranÇözünürlüğüLLbl
        '
        Me.EkranÇözünürlüğüLLbl.AutoSize = True
        Me.EkranÇözünürlüğüLLbl.Location = New System.Drawing.Point(166, 110)
        Me.EkranÇözünürlüğüLLbl.Name = "EkranÇözünürlüğüLLbl"
        Me.EkranÇözünürlüğüLLbl.Text = "Ekran Çözünürlüğü"
        '
        'BluetoothveChzLinkLbl
        '
        Me.BluetoothveChzLinkLbl.AutoSize = True
        Me.BluetoothveChzLinkLbl.Location = New System.Drawing.Point(326, 6)
        Me.BluetoothveChzLinkLbl.Name = "BluetoothveChzLinkLbl"
        Me.BluetoothveChzLinkLbl.Text = "Bluetooth ve Aygıtlar"
        '
        'BolgeLinkLbl
        '
        Me.BolgeLinkLbl.AutoSize = True
        Me.BolgeLinkLbl.Location = New System.Drawing.Point(326, 32)
        Me.BolgeLinkLbl.Name = "BolgeLinkLbl"
        Me.BolgeLinkLbl.Text = "Bölge"
        '
        'OyunKmndLinkLbl
        '
        Me.OyunKmndLinkLbl.AutoSize = True
        Me.OyunKmndLinkLbl.Location = New System.Drawing.Point(326, 58)
        Me.OyunKmndLinkLbl.Name = "OyunKmndLinkLbl"
        Me.OyunKmndLinkLbl.Text = "Oyun Denetleyicileri"
        '
        'AgBaglantiLinkLbl
        '
        Me.AgBaglantiLinkLbl.AutoSize = True
        Me.AgBaglantiLinkLbl.Location = New System.Drawing.Point(326, 84)
        Me.AgBaglantiLinkLbl.Name = "AgBaglantiLinkLbl"
        Me.AgBaglantiLinkLbl.Text = "Ağ Bağlantı Ayarları"
        '
        'YerBilgisiLinkLbl
        '
        Me.YerBilgisiLinkLbl.AutoSize = True
        Me.YerBilgisiLinkLbl.Location = New System.Drawing.Point(326, 110)
        Me.YerBilgisiLinkLbl.Name = "YerBilgisiLinkLbl"
        Me.YerBilgisiLinkLbl.Text = "Telefon ve Modem"
        '
        'LblKayanYazı
        '
        Me.LblKayanYazı.AutoSize = True
        Me.LblKayanYazı.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LblKayanYazı.Location = New System.Drawing.Point(227, 600)
        Me.LblKayanYazı.Name = "LblKayanYazı"
        Me.LblKayanYazı.TabIndex = 0
        Me.LblKayanYazı.Text = "WIN10 UYGULAMALARI" & vbCrLf & vbCrLf & "Windows araçları" & vbCrLf & "tek pencerede" & vbCrLf & vbCrLf & "Sistem Programları" & vbCrLf & "Favori Programlar" & vbCrLf & "Kayan Menü" & vbCrLf & vbCrLf & "İyi çalışmalar"
        '
        'SitemLLbl
        '
        Me.SitemLLbl.AutoSize = True
        Me.SitemLLbl.Location = New System.Drawing.Point(12, 12)
        Me.SitemLLbl.Name = "SitemLLbl"
        Me.SitemLLbl.TabIndex = 1
        Me.SitemLLbl.TabStop = True
        Me.SitemLLbl.Text = "Profil"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 36)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Kod"
        '
        'imageList1
        '
        Me.imageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imageList1.ImageSize = New System.Drawing.Size(16, 16)
        '
        'ImageLstView
        '
        Me.ImageLstView.Images.Add("Ayrıntılar.png", New System.Drawing.Bitmap(16, 16))
        Me.ImageLstView.Images.Add("Liste.png", New System.Drawing.Bitmap(16, 16))
        '
        'imUstAlt
        '
        Me.imUstAlt.Images.Add(New System.Drawing.Bitmap(16, 16))
        Me.imUstAlt.Images.Add(New System.Drawing.Bitmap(16, 16))
        '
        'KynTimer1
        '
        Me.KynTimer1.Interval = 10
        '
        'KynTimer2
        '
        Me.KynTimer2.Interval = 10
        '
        'KynTimer3
        '
        Me.KynTimer3.Interval = 10
        '
        'KynTimer4
        '
        Me.KynTimer4.Interval = 10
        '
        'KynTimer5
        '
        Me.KynTimer5.Interval = 10
        '
        'TmrKY
        '
        Me.TmrKY.Enabled = True
        Me.TmrKY.Interval = 30
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 600)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "WIN10 UYGULAMALARI"
        Me.TabControl1.ResumeLayout(False)
        Me.PanelCPL.ResumeLayout(False)
        Me.PanelCPL.PerformLayout()
        Me.PanelEXEMSCPro.ResumeLayout(False)
        Me.PanelEXEMSCPro.PerformLayout()
        Me.PanelBileşenHzm.ResumeLayout(False)
        Me.PanelBileşenHzm.PerformLayout()
        Me.PanelDiskİşleri.ResumeLayout(False)
        Me.PanelDiskİşleri.PerformLayout()
        Me.PanelSySPro.ResumeLayout(False)
        Me.PanelSySPro.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.tsUstToolTipBar.ResumeLayout(False)
        Me.tsUstToolTipBar.PerformLayout()
        Me.OzelKlasörPaneli.ResumeLayout(False)
        Me.OzelKlasörPaneli.PerformLayout()
        Me.Hkk.ResumeLayout(False)
        Me.Hkk.PerformLayout()
        Me.KayanMnTab.ResumeLayout(False)
        Me.KayanMnTab.PerformLayout()
        Me.ListeTab.ResumeLayout(False)
        Me.ListeTab.PerformLayout()
        Me.OzelKlasorler.ResumeLayout(False)
        Me.OzelKlasorler.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.YenidenPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uykuPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KilitlePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OturumKptPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KapatPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinkPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ımageList1 As System.Windows.Forms.ImageList
    Friend WithEvents SilBtn As System.Windows.Forms.Button
    Friend WithEvents LblSecilenLink As System.Windows.Forms.Label
    Friend WithEvents KlasorGosterFBD As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents LinkPic As System.Windows.Forms.PictureBox
    Friend WithEvents ImageLstView As System.Windows.Forms.ImageList
    Friend WithEvents TumProgramBtn As System.Windows.Forms.Button
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents CokluDsyYukle As System.Windows.Forms.Button
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents DsyAdiCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents DsyYoluCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents IkonluLstPanel As System.Windows.Forms.Panel
    Friend WithEvents KayanMnTab As System.Windows.Forms.TabPage
    Friend WithEvents imUstSol As System.Windows.Forms.ImageList
    Friend WithEvents imUstAlt As System.Windows.Forms.ImageList
    Friend WithEvents tsUstToolTipBar As System.Windows.Forms.ToolStrip
    Friend WithEvents TsSYSMn As System.Windows.Forms.ToolStripButton
    Friend WithEvents TsIkonMN As System.Windows.Forms.ToolStripButton
    Friend WithEvents TsRadioBtnMN As System.Windows.Forms.ToolStripButton
    Friend WithEvents TsSeçeneklerMN As System.Windows.Forms.ToolStripButton
    Friend WithEvents TsHkkMN As System.Windows.Forms.ToolStripButton
    Friend WithEvents CevirBtnMN As System.Windows.Forms.ToolStripButton
    Friend WithEvents ComboTS As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ımageList2 As System.Windows.Forms.ImageList
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LblMnSys As System.Windows.Forms.LinkLabel
    Friend WithEvents PanelSySPro As System.Windows.Forms.Panel
    Friend WithEvents LblDiskİşlem As System.Windows.Forms.LinkLabel
    Friend WithEvents PanelDiskİşleri As System.Windows.Forms.Panel
    Friend WithEvents LblBileşenHzm As System.Windows.Forms.LinkLabel
    Friend WithEvents PanelBileşenHzm As System.Windows.Forms.Panel
    Friend WithEvents ExeProLinkLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents PanelEXEMSCPro As System.Windows.Forms.Panel
    Friend WithEvents LblCpl As System.Windows.Forms.LinkLabel
    Friend WithEvents KynTimer1 As System.Windows.Forms.Timer
    Friend WithEvents KynTimer2 As System.Windows.Forms.Timer
    Friend WithEvents KynTimer3 As System.Windows.Forms.Timer
    Friend WithEvents KynTimer4 As System.Windows.Forms.Timer
    Friend WithEvents KynTimer5 As System.Windows.Forms.Timer
    Friend WithEvents PanelCPL As System.Windows.Forms.Panel
    Friend WithEvents DeoplananParolaLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents KullHesaplarıLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents HesapParolaLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents AygıtYöneticiLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents UACLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox74 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents BilgsyaraYönetimiLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents KlasörSeçenekleriLLbl As System.Windows.Forms.LinkLabel
End Class
