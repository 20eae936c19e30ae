' Opens Windows tools, management consoles and Control Panel applets when the form's link labels,
' buttons and picture boxes are clicked. Most handlers build a ProcessStartInfo from a bare file
' name, or pass the name straight to Process.Start, and return at once without keeping the started
' process; the ipconfig console is the one that is waited on. Bare names such as notepad.exe rely
' on Windows finding them without a directory, while .msc consoles and .cpl applets are not
' programs and open only through the shell's file association. Two handlers reach their target
' indirectly, by writing a path into DurumLbl.Text and then calling DurumLbl_Click, and two
' picture boxes hand off to CtrAltDelFrm.TaskMgr_Calistir. Many handlers wrap the start in Try and
' show the failure message, while the rest let the exception leave the handler.
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports System.Net.WebRequestMethods
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows ipconfig output in a visible console and waits for it, unlike the other launchers in
    ''' this class, which start a process and return at once.
    ''' </summary>
    Private Sub KomutistemiLLbl_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles KomutistemiLLbl.LinkClicked
        ' The /K switch keeps the console open after ipconfig prints, so the window stays until
        ' the user closes it; the absolute path finds cmd.exe only when Windows is installed under
        ' C:\Windows.
        Dim proDuzenim As Process = Process.Start("C:\Windows\System32\cmd.exe", "/K ipconfig")
        ' WaitForExit blocks this handler, and with it the form's UI thread, until that console
        ' window is closed, so the form neither repaints nor responds to clicks in the meantime.
        proDuzenim.WaitForExit()
        ' Close releases the Process object's resources once the console has exited; it has no
        ' effect on the process, which has already ended by this point.
        proDuzenim.Close()
    End Sub

    ''' <summary>
    ''' Passes a script path through the status label to DurumLbl_Click, but only when a network is
    ''' reported available.
    ''' </summary>
    Private Sub IpVeMacAdresiLLbl_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles IpVeMacAdresiLLbl.LinkClicked
        ' The label is set before the availability check, so in the offline branch it still ends
        ' up showing the script path, even though DurumLbl_Click is then not called.
        DurumLbl.Text = UygulamaYolu & "\reg\ipconfig_all_komutu.vbs"
        ' IsAvailable is True when any network connection is up, including a local network with no
        ' Internet access, so the not-connected message appears only when no network at all is
        ' present.
        If My.Computer.Network.IsAvailable = True Then                           'Check If PC Is Online using My Computer Shell
            ' Repeats the assignment made just before the check, so the label's value does not
            ' change here.
            DurumLbl.Text = UygulamaYolu & "\reg\ipconfig_all_komutu.vbs"
            ' The click handler is invoked directly with this link's sender and
            ' LinkLabelLinkClickedEventArgs rather than a real click on the label, so any code
            ' there that casts sender or e must accept those types.
            DurumLbl_Click(sender, e)
        Else
            ' MsgBox shows the Turkish text with an OK button and the default caption; no state is
            ' changed on this path.
            MsgBox("Bilgisayarınız İnternete Bağlı Değil.")
        End If
    End Sub

    Private Sub SunucuAdresiLLbl_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles SunucuAdresiLLbl.LinkClicked
        If My.Computer.Network.IsAvailable = True Then                           'Check If PC Is Online using My Computer Shell
            ' nslookup is started with no arguments, so it runs interactively in its own console
            ' window and the handler does not wait for it.
            Dim Nameserver As New ProcessStartInfo("nslookup.exe")
            ' The Process returned by Start is discarded; nothing here waits on it, closes it or
            ' reads its output.
            Process.Start(Nameserver)
        Else
            MsgBox("Bilgisayarınız İnternete Bağlı Değil.")
        End If
    End Sub

    ''' <summary>
    ''' Both picture boxes delegate to the same CtrAltDelFrm routine, so changing that routine
    ''' changes what both clicks do.
    ''' </summary>
    Private Sub PictureBox18_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox18.Click
        CtrAltDelFrm.TaskMgr_Calistir()
    End Sub

    ''' <summary>
    ''' Behaves exactly like the PictureBox18 handler; the two controls are wired separately through
    ''' their own Handles clauses.
    ''' </summary>
    Private Sub PictureBox19_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox19.Click
        CtrAltDelFrm.TaskMgr_Calistir()
    End Sub

    Private Sub RenkYonetimiLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles RenkYonetimiLLbl.LinkClicked
        ' A ProcessStartInfo built from only a file name keeps every other setting at its default,
        ' so no arguments, working directory or window style are applied and the name alone
        ' decides what runs.
        Dim RenkYonetimi As New ProcessStartInfo("Colorcpl.exe") 'Renk Yönetimi 
        Process.Start(RenkYonetimi)
    End Sub

    Private Sub EkrRenkAyarıLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles EkrRenkAyarıLLbl.LinkClicked
        Dim EkranRenki As New ProcessStartInfo("dccw.exe") 'Ekran Rengi Ayarı
        Process.Start(EkranRenki)
    End Sub

    Private Sub AygıtEkleLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles AygıtEkleLLbl.LinkClicked
        Dim AygıtEkle As New ProcessStartInfo("DevicePairingWizard.exe") 'Aygıt Ekle
        Process.Start(AygıtEkle)
    End Sub

    Private Sub EkranOkuyucuLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles EkranOkuyucuLLbl.LinkClicked
        Dim EkranOkuyucu As New ProcessStartInfo("narrator.exe") 'Ekran Okuyucu
        Process.Start(EkranOkuyucu)
    End Sub

    Private Sub BileşenHizmLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles BileşenHizmLLbl.LinkClicked
        Dim BileşenHizmet As New ProcessStartInfo("dcomcnfg.exe") 'Bileşen Hizmetler
        Process.Start(BileşenHizmet)
    End Sub

    Private Sub SesKarıştLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SesKarıştLLbl.LinkClicked
        ' The Try covers both building the start information and starting the process; a failure
        ' such as a missing file is reported in a message box instead of escaping the handler.
        Try
            Dim SesKarıştırıcı As New ProcessStartInfo("SndVol.exe") 'Ses Karıştırıcırı 
            Process.Start(SesKarıştırıcı)
        Catch ex As Exception
            ' Only ex.Message is shown, so the user sees the system's error text without the
            ' exception type or stack trace.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub GnAnBilİşlLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles GnAnBilİşlLLbl.LinkClicked
        Dim GenisiletBilgİşlem As New ProcessStartInfo("xwizard.exe") 'Genişletilmiş Bilgi İşlem
        Process.Start(GenisiletBilgİşlem)
    End Sub

    Private Sub SysOZUzakLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SysOZUzakLLbl.LinkClicked
        Dim SistemOzU As New ProcessStartInfo("SystemPropertiesRemote.exe") 'Sistem Özellikleri Uzak
        Process.Start(SistemOzU)
    End Sub

    Private Sub WordLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles WordLLbl.LinkClicked
        Dim WindowsWordpad As New ProcessStartInfo("write.exe") 'Windows Wordpad
        Process.Start(WindowsWordpad)
    End Sub

    Private Sub GrvYoneticiBtn_Click(sender As Object, e As EventArgs) Handles GrvYoneticiBtn.Click
        ' Starts Task Manager directly by name, independently of the CtrAltDelFrm routine that the
        ' picture boxes call.
        Dim GorevYoneticisi As New ProcessStartInfo("taskmgr.exe") 'Görev Yöneticisi
        Process.Start(GorevYoneticisi)
    End Sub

    Private Sub DsyGezginiBtn_Click(sender As Object, e As EventArgs) Handles DsyGezginiBtn.Click
        ' Uses the string overload of Process.Start, which builds the start information from the
        ' name itself; the effect matches the ProcessStartInfo pattern used in the other handlers.
        Process.Start("userinit.exe")
    End Sub

    Private Sub KarakterEşlemLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles KarakterEşlemLLbl.LinkClicked
        Dim KarakterEslestir As New ProcessStartInfo("charmap.exe") 'Karakter Eşleme
        Process.Start(KarakterEslestir)
    End Sub

    Private Sub DsyŞifrelemeLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles DsyŞifrelemeLLbl.LinkClicked
        Dim SifreleDegistir As New ProcessStartInfo("rekeywiz.exe ") 'Şifreleme Değiştir
        Process.Start(SifreleDegistir)
    End Sub

    Private Sub OpenRequestLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles OpenRequestLLbl.LinkClicked
        Dim OpenRequest As New ProcessStartInfo("certreq.exe ") 'Open Request
        Process.Start(OpenRequest)
    End Sub

    Private Sub VarsayılanUygulamaLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles VarsayılanUygulamaLLbl.LinkClicked
        Dim VarsayılanUyguLaunch As New ProcessStartInfo("ComputerDefaults.exe") 'Varsayılan Uygulamayı Aç
        Process.Start(VarsayılanUyguLaunch)
    End Sub

    Private Sub HızlıYrdLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles HızlıYrdLinkLbl.LinkClicked
        Dim HızlıYardımIslemi As New ProcessStartInfo("quickassist.exe") 'Hızlı Yardım İş Başarmak
        Process.Start(HızlıYardımIslemi)
    End Sub

    Private Sub MadiaPlayerLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles MadiaPlayerLLbl.LinkClicked
        Dim WindowsMadiaPlayer As New ProcessStartInfo("dvdplay.exe") 'Media Player
        Process.Start(WindowsMadiaPlayer)
    End Sub

    Private Sub ÖzelDznlLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles ÖzelDznlLLbl.LinkClicked
        Dim ÖzelDuzenleme As New ProcessStartInfo("eudcedit.exe") 'Özel Düzenleme
        Process.Start(ÖzelDuzenleme)
    End Sub

    Private Sub OlayGoruntuleLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles OlayGoruntuleLLbl.LinkClicked
        Dim OlayGoruntuleyici As New ProcessStartInfo("eventvwr.exe") 'Olay Görüntüleyici
        Process.Start(OlayGoruntuleyici)
    End Sub

    Private Sub AdKaydediciLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles AdKaydediciLinkLbl.LinkClicked
        Dim AdimlariKaydedici As New ProcessStartInfo("psr.exe") 'Adımları Kaydedici
        Process.Start(AdimlariKaydedici)
    End Sub

    Private Sub DonanımEklShLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles DonanımEklShLinkLbl.LinkClicked
        Try
            Dim ShDonanımEkleme As New ProcessStartInfo("hdwwiz.exe") 'Donanım Ekleme Sihirbazı
            Process.Start(ShDonanımEkleme)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ISCSıLblLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles ISCSıLblLink.LinkClicked
        Try
            Dim ISCSILaunch As New ProcessStartInfo("iscsicpl.exe") 'ISCSI Başlatıcı
            Process.Start(ISCSILaunch)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub BuyutucuLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles BuyutucuLinkLbl.LinkClicked
        Try
            Dim BuyutucuLaunch As New ProcessStartInfo("Magnify.exe") 'Büyüteç Aç
            Process.Start(BuyutucuLaunch)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub MSDestekLinLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles MSDestekLinLbl.LinkClicked
        Try
            Dim MicrosoftDestekTanılama As New ProcessStartInfo("msdt.exe") 'Microsoft Destek Tanılama Aracı
            Process.Start(MicrosoftDestekTanılama)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PaintLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles PaintLinkLbl.LinkClicked
        Try
            Dim PaintKullanıcı As New ProcessStartInfo("mspaint.exe") 'Windows Paint Uygulaması
            Process.Start(PaintKullanıcı)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub UzakBglntLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles UzakBglntLinkLbl.LinkClicked
        Try
            Dim UzakBaGlantısı As New ProcessStartInfo("mstsc.exe") 'Uzak Bağlantısı
            Process.Start(UzakBaGlantısı)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub NotePadLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles NotePadLinkLbl.LinkClicked
        Try
            Dim NotePad As New ProcessStartInfo("notepad.exe") 'Windows Notepad
            Process.Start(NotePad)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ODBCLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles ODBCLinkLbl.LinkClicked
        Try
            Dim OdbcKaynagınıAdmin As New ProcessStartInfo("odbcad32.exe") 'ODBC Kaynagını Admin Olarak
            Process.Start(OdbcKaynagınıAdmin)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The fully qualified System.Exception and System.Windows.Forms.MessageBox are the same types
    ''' as the short names used in the neighbouring handlers.
    ''' </summary>
    Private Sub YazıcıKullLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles YazıcıKullLinkLbl.LinkClicked
        Try
            Dim YazicıKullanıcı As ProcessStartInfo = New ProcessStartInfo("printui.exe") 'Yazıcı (Printer) Kullanıcı Arabirimi
            Process.Start(YazicıKullanıcı)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Registers the tooltip text each time the pointer rests on the label.
    ''' </summary>
    Private Sub GörevYöneticiLLbl_MouseHover(sender As Object, e As EventArgs) Handles GörevYöneticiLLbl.MouseHover
        ' SetToolTip replaces any text already registered for this control on ToolTip1, so
        ' repeated hovers keep a single tooltip rather than adding new ones.
        ToolTip1.SetToolTip(Me.GörevYöneticiLLbl, " Uygulamak için Anahtara Tıkla ")
    End Sub

    Private Sub GorDilEkleLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles GorDilEkleLLbl.LinkClicked
        Dim GorDilEklemek As ProcessStartInfo = New ProcessStartInfo("lpksetup.exe") 'Windows Görüntü Dili Ekleme
        Process.Start(GorDilEklemek)
    End Sub

    Private Sub WinOzAçLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles WinOzAçLLbl.LinkClicked
        Dim WinOzelliklerAc As ProcessStartInfo = New ProcessStartInfo("OptionalFeatures.exe") 'Windows Özelliklerini Aç veya Kapat
        Process.Start(WinOzelliklerAc)
    End Sub

    Private Sub KlasörOluşShbLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles KlasörOluşShbLLbl.LinkClicked
        ' Unlike the bare names elsewhere, this is an absolute path, so the wizard is found only
        ' when Windows lives in C:\windows; letter case does not matter on Windows file systems.
        Dim KlasorOlusturmaSihir As ProcessStartInfo = New ProcessStartInfo("C:\windows\system32\shrpubw.exe") 'Klasör Oluşturma Sihirbazı
        Process.Start(KlasorOlusturmaSihir)
    End Sub
    Private Sub BilgsyaraYönetimiLLbl_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles BilgsyaraYönetimiLLbl.LinkClicked
        Try
            ' A .msc file is a console document rather than a program, so Process.Start can open
            ' it only through the shell's file association, which requires UseShellExecute to be
            ' True, as it is by default on .NET Framework.
            Process.Start("compmgmt.msc") 'Bilgisayar Yönetimi
        Catch ex As System.Exception
            ' This error box adds a caption and an error icon and places the system message on its
            ' own line after the Turkish prefix, unlike the plain message boxes used by most
            ' handlers.
            System.Windows.Forms.MessageBox.Show("Bir hata oluştu " & Environment.NewLine & ex.Message, "UygulamaBaşlat", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LblDiskBölümle_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles DiskBölümleLLbl.LinkClicked
        ' There is no Try block here, so a failure to open the disk console escapes the handler
        ' instead of being shown to the user.
        Dim DiskBolumLunche As New ProcessStartInfo("diskmgmt.msc") 'Disk Bölümle
        Process.Start(DiskBolumLunche)
    End Sub

    Private Sub AzmanLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles AzmanLinkLbl.LinkClicked
        Try
            Dim AzmanLaunch As ProcessStartInfo = New ProcessStartInfo("azman.msc") 'Azman
            Process.Start(AzmanLaunch)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SertifikalarLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SertifikalarLinkLbl.LinkClicked
        Try
            Dim SertifikalarLaunch As ProcessStartInfo = New ProcessStartInfo("certlm.msc") 'Sertifikalar
            Process.Start(SertifikalarLaunch)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub GecerliKullSertfLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles GecerliKullSertfLinkLbl.LinkClicked
        Try
            ' Uses the string overload with the same shell association as the certlm.msc link
            ' above, differing only in which certificate console it names.
            Process.Start("certmgr.msc") 'Geçerli Kullanıcı Sertifikaları
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub AygıtYntLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles AygıtYntLinkLbl.LinkClicked
        Try
            Dim AygıtYontLaunc As New ProcessStartInfo("devmgmt.msc") 'Aygıt Yöneticisi
            Process.Start(AygıtYontLaunc)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub YerelKullGrpLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles YerelKullGrpLinkLbl.LinkClicked
        Try
            Dim YerelKullGrpLaunch As New ProcessStartInfo("lusrmgr.msc") 'Yerel Kullanıcılar ve Gruplar
            Process.Start(YerelKullGrpLaunch)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PerformLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles PerformLinkLbl.LinkClicked
        Try
            Dim PerformLaunch As New ProcessStartInfo("perfmon.msc") 'Performans Görüntüleyme
            Process.Start(PerformLaunch)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub İlkeSonuçLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles İlkeSonuçLinkLbl.LinkClicked
        Try
            Dim IlkeSonuclariLaunc As New ProcessStartInfo("rsop.msc") 'İlkeler Sonuçları
            Process.Start(IlkeSonuclariLaunc)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub YazdırmaYontciLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles YazdırmaYontciLinkLbl.LinkClicked
        Try
            Dim YazdirmaYontcisiLaunch As New ProcessStartInfo("printmanagement.msc") 'Yazdırma Yönetimi
            Process.Start(YazdirmaYontcisiLaunch)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub HizmetlerLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles HizmetlerLinkLbl.LinkClicked
        Try
            Dim HizmetlerLaunch As New ProcessStartInfo("services.msc") 'Hizmetler
            Process.Start(HizmetlerLaunch)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SQLServerLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SQLServerLinkLbl.LinkClicked
        Try
            ' The console file name is fixed, so this works only on machines where that exact .msc
            ' file is installed and registered; anywhere else the Catch shows the exception
            ' message.
            Dim SQLServerYonetiminiLaunc As New ProcessStartInfo("SQLServerManager10.msc") 'SQL Server Yönetimini Aç
            Process.Start(SQLServerYonetiminiLaunc)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PlatformModuluLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles PlatformModuluLinkLbl.LinkClicked
        Try
            ' Follows the same shell-opened console pattern as its neighbours, with any start
            ' failure reported by the Catch below.
            Dim PlatformModuluLaunch As New ProcessStartInfo("tpm.msc")
            Process.Start(PlatformModuluLaunch)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub YerelGrpLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles YerelGrpLinkLbl.LinkClicked
        Try
            Dim YerelGrpLaunch As New ProcessStartInfo("gpedit.msc") 'Yerel Grup İlkeleri Düzen
            Process.Start(YerelGrpLaunch)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub WinDefenderLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles WinDefenderLinkLbl.LinkClicked
        Try
            Dim WinDefenderLaunch As New ProcessStartInfo("Wf.msc") 'Windows Güvenlik Duvarı ile Gelişmiş Güvenli Mod
            Process.Start(WinDefenderLaunch)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SesLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SesLLbl.LinkClicked
        ' A .cpl applet, like a .msc console, opens through the shell; with no Try block, a
        ' missing applet ends the handler with an exception.
        Dim SesLaunch As New ProcessStartInfo("mmsys.cpl") 'Ses
        Process.Start(SesLaunch)
    End Sub

    Private Sub FareLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles FareLLbl.LinkClicked
        Try
            Dim FareLaunch As New ProcessStartInfo("main.cpl") 'Fare
            Process.Start(FareLaunch)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SysGuvenlikMrkLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SysGuvenlikMrkLLbl.LinkClicked
        Dim WindowsDefenderLaunch As New ProcessStartInfo("wscui.cpl") 'Windows Güvenlik Merkezi
        Process.Start(WindowsDefenderLaunch)
    End Sub

    Private Sub IntOzellikGNLLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles IntOzellikGNLLLbl.LinkClicked
        ' Writes the applet's absolute path into the status label and hands it to DurumLbl_Click,
        ' the same route the ipconfig script link uses, instead of calling Process.Start here.
        DurumLbl.Text = "c:\windows\system32\inetcpl.cpl" 'Internet Seçenekleri
        ' Unlike the script link, this call is not guarded by a network check, so it runs whether
        ' or not a connection is available.
        DurumLbl_Click(sender, e)
    End Sub

    Private Sub SysOzelliklerBILADILLbl_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles SysOzelliklerBILADILLbl.LinkClicked
        Try
            ' Follows the same string overload and detailed error-box pattern as the Computer
            ' Management link, here applied to the System Properties applet.
            Process.Start("Sysdm.cpl") 'Sistem Özellikleri
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show("Bir hata oluştu " & Environment.NewLine & ex.Message, "UygulamaBaşlat", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub AygıtYöneticiLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles AygıtYöneticiLLbl.LinkClicked
        Dim HardwareWizardLaunch As New ProcessStartInfo("hdwwiz.cpl") 'Donanım Ekleme Sihirbazı
        Process.Start(HardwareWizardLaunch)
    End Sub

    Private Sub LblGüvenlikDuvarı_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles GüvenlikDuvarıLLbl.LinkClicked
        Try
            Dim GüvenlikduvarıLaunch As New ProcessStartInfo("Firewall.cpl") 'Güvenlik Duvarı
            Process.Start(GüvenlikduvarıLaunch)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub LblAğBağlantıları_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles AğBağlantılarıLLbl.LinkClicked
        ' AgBaglantiLinkLbl also opens ncpa.cpl; this handler lacks a Try block, so only the other
        ' one reports start failures in a message box.
        Dim AgBağlantıları As New ProcessStartInfo("ncpa.cpl") 'Ağ Bağlantıları
        Process.Start(AgBağlantıları)
    End Sub

    Private Sub LblGüçSeçenekleri_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles GüçSeçenekleriLLbl.LinkClicked
        Try
            Dim GucSecenekleriLaund As New ProcessStartInfo("powercfg.cpl") 'Güç Seçenekleri
            Process.Start(GucSecenekleriLaund)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub LblEkranÇözünürlüğü_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles EkranÇözünürlüğüLLbl.LinkClicked
        Try
            Dim EkranCozunurluguLaunch As New ProcessStartInfo("desk.cpl") 'Ekran Çözünürlüğünane Git
            Process.Start(EkranCozunurluguLaunch)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub BluetoothveChzLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles BluetoothveChzLinkLbl.LinkClicked
        Try
            Dim AygıtlaraBluetoothveChz As New ProcessStartInfo("bthprops.cpl") 'Bluetooth Ve Diğer Aygıtlara
            Process.Start(AygıtlaraBluetoothveChz)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub BolgeLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles BolgeLinkLbl.LinkClicked
        Try
            ' The explicit As ProcessStartInfo = New form behaves the same as the As New
            ' declarations used elsewhere in this class.
            Dim BolgeLaunch As ProcessStartInfo = New ProcessStartInfo("intl.cpl") 'Bölge
            Process.Start(BolgeLaunch)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub OyunKmndLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles OyunKmndLinkLbl.LinkClicked
        Try
            Dim OynBasKomut As New ProcessStartInfo("joy.cpl") 'Oyun Denetçleri
            Process.Start(OynBasKomut)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub AgBaglantiLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles AgBaglantiLinkLbl.LinkClicked
        Try
            ' Opens the same applet as the AğBağlantılarıLLbl handler above; the two differ only
            ' in how a start failure is handled.
            Dim AgBagLink As ProcessStartInfo = New ProcessStartInfo("ncpa.cpl") 'Ağ Bağlantıları
            Process.Start(AgBagLink)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
