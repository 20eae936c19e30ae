' Code behind the main launcher form: it restores window position, tab and animation settings from
' the per-user VB settings store on load and saves them back on close. It fills two list views:
' one from the files of a folder under the startup path chosen by three category buttons, the
' other from an XML favourites file or from chosen executables with their icons. Many buttons
' start Windows tools directly or via DurumLbl_Click, which launches whatever path DurumLbl
' currently shows. Shared fields such as intIndex, yükle and VarsayilanYol carry state between
' these loaders.
Imports Microsoft.Win32
Imports System.IO
Imports System.Xml

Partial Public Class Form1
    Inherits Form

    Dim TaskMngKapalı As Boolean = False
    Public UygulamaYolu As String = Application.StartupPath
    ''' <summary>
    ''' Count of rows added to ListView1 so far; GetIcon returns it as the image index, and callers
    ''' increment it right after each added row.
    ''' </summary>
    Dim intIndex As Integer = 0

    ''' <summary>
    ''' Row that ListeyeAl selects after refilling LWSonCalisilanDsy; it stays 0 in this code, so
    ''' the first file is selected.
    ''' </summary>
    Dim SecilenSatir As Integer = 0
    Dim Dsy_Farkli_Sakla As Boolean = True
    ''' <summary>
    ''' Path ListedenYukle reads; it is replaced with the default XML path or the dialog's file name
    ''' before any read.
    ''' </summary>
    Dim VarsayilanYol As String = Application.StartupPath & "\FavExeListesi.xml"
    ''' <summary>
    ''' Toggled each time the second tab is selected, so the XML list reloads on every other visit.
    ''' </summary>
    Dim yükle As Boolean = False
    Dim panelBoyu As Integer = 250

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Negative coordinates are reset so a window left off-screen is not saved that way;
        ' Form1_Load applies the same rule when reading them back.
        If Me.Top < 0 Or Me.Left < 0 Then
            Me.Top = 100
            Me.Left = 500
        End If
        SaveSetting(Application.ProductName, Application.ProductName, "Üst", CStr(Me.Top))
        SaveSetting(Application.ProductName, Application.ProductName, "Sol", CStr(Me.Left))
        SaveSetting(Application.ProductName, Application.ProductName, "Tab index", CStr(TabControl1.SelectedIndex))
        SaveSetting(Application.ProductName, Application.ProductName, "pencere animasyon süresi", ComboTS.Text)
        ' Runs 65 times (rate 130, 128, … 2), about 13 ms each, for a fade-out of under a second;
        ' Opacity clamps values above 1, so the first steps stay fully opaque.
        For rate As Integer = 130 To 1 Step -2
            Me.Opacity = rate / 100
            System.Threading.Thread.Sleep(13)
        Next
    End Sub
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        LWSonCalisilanDsy.Focus()
    End Sub
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Process.Start("https://profil.example/id/yazar/")
        LblKayanYazı.Location = New Point(227, 600)
        Dim key As RegistryKey
        Dim subKey As String = "Software\Microsoft\Windows\CurrentVersion\Policies\System"

        key = Registry.CurrentUser.CreateSubKey(subKey)
        key.GetValue("DisableTaskMgr", 0)
        key.Close()

        ' Lets the form see key presses before the focused control.
        KeyPreview = True
        Me.Text = "WIN10 UYGULAMALARI- V." + Application.ProductVersion

        ' GetSetting returns text that VB converts implicitly to the integer position; 300 and 500
        ' are the defaults when nothing was saved yet.
        Me.Top = GetSetting(Application.ProductName, Application.ProductName, "Üst", CStr(300))
        Me.Left = GetSetting(Application.ProductName, Application.ProductName, "Sol", CStr(500))
        If Me.Top < 0 Or Me.Left < 0 Then
            Me.Top = 100
            Me.Left = 500
        End If
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        Cursor.Current = Cursors.AppStarting
        SitemLLbl.Text = "STEAM"
        LinkLabel1.Text = "GİTHUB"
        SitemLLbl.Links.Add(0, SitemLLbl.Text.Length, "https://profil.example/id/yazar/")
        LinkLabel1.Links.Add(0, LinkLabel1.Text.Length, "https://kod.example/yazar-dev")

        ' Only these three exact OS name strings keep the two Windows 10 buttons enabled; any
        ' other name disables them.
        Select Case My.Computer.Info.OSFullName
            Case "Microsoft Windows 8.1 Single Language", "Microsoft Windows 8 Single Language", "Microsoft Windows 10 Pro"
            Case Else
                Win10AyarBtn.Enabled = False
                Win10BaslangicMnBtn.Enabled = False
        End Select
        'Sonçalıştırılan Dosyalar ListView Header Gizle
        LWSonCalisilanDsy.HeaderStyle = ColumnHeaderStyle.None

        ' Fills the left list once from the admin tools folder; Button3_Click below repeats this
        ' and also sets the button colours and header.
        LinkYol = "Yönetimsel Araçlar"
        ListeyeAl()

        ' yükle is still False here, so this loads the default XML under the XML folder.
        ListedenYukle()

        ListView1.SmallImageList = imageList1
        ListView1.StateImageList = imageList1

        ToolTip1.SetToolTip(RegdenYukleBtn, " Registerden (Software\Microsoft\Windows\CurrentVersion\Uninstall)" & vbCrLf & " HKLM Anahtar dosyaları yüklenir ")
        ToolTip1.SetToolTip(EXEListEkleBtn, " Favori olarak Sakladığınız " & vbCrLf & "(*.XML) Listesi seçerek Yükleyebilirsiniz ")
        ToolTip1.SetToolTip(FarkliSaklaBtn, " Liste Farklı bir isimle Saklanır ")
        ToolTip1.SetToolTip(SilBtn, " Liste Silinir. " & vbCrLf & "TekSatır için DEL tuşunu Kullanın ")
        ToolTip1.SetToolTip(ChkListView, " Ayrıntılı ve Liste halinde izleme ")
        ToolTip1.SetToolTip(CokluDsyYukle, " Çoklu (*.exe,*.cpl,*.com,*.msc,*.lnk) Dosyaları Yüklenir ")
        ToolTip1.SetToolTip(UEFBtn, "UEFI-BIOS Hakkında Bilgi > CTRL+Y")
        ToolTip1.SetToolTip(SysOZKorumaLLbl, "Sistemi Geri Yüklemeyi Yapılandır" & vbCrLf & "Sistemi Geri Yüklemeyi Aç")

        ' Selects the first category as if its button were clicked.
        Button3_Click(sender, e)

        ' Defaults to "10" when never saved; an empty saved value is replaced by 20 before being
        ' converted into PncSüresi.
        ComboTS.Text = GetSetting(Application.ProductName, Application.ProductName, "pencere animasyon süresi", CStr(10))
        If ComboTS.Text = "" Then
            ComboTS.Text = 20
        End If
        PncSüresi = CInt(ComboTS.Text)

        PanelDiskİşleri.Height = 0
        PanelBileşenHzm.Height = 0
        PanelEXEMSCPro.Height = 0
        PanelCPL.Height = 0
        PanelSySPro.Height = 0
        KynTimer5.Enabled = True

        LblVePanelUstBoyu()
        CplPro()
        CheckBox1.Checked = CBool(GetSetting(Application.ProductName, Application.ProductName, "Bar Yönü", CStr(False)))
        ' Restored last; moving to the second tab here raises TabControl1_SelectedIndexChanged and
        ' its reload toggle.
        TabControl1.SelectedIndex = GetSetting(Application.ProductName, Application.ProductName, "Tab index", CStr(0))
    End Sub

#Region "Form1 - Tab1 = Sistem Programları"
    Private Sub ListeYukle(lst As ListBox, typ As Type)
        ' Binds the member names of the given enum type as the list's items.
        lst.DataSource = [Enum].GetNames(typ)
    End Sub
    Private Sub BuBilgisayarBtn_Click(sender As Object, e As EventArgs) Handles BuBilgisayarBtn.Click
        ' Opens Explorer with drive C: selected.
        Process.Start("explorer.exe", "/e,/select,c:")
    End Sub
    Private Sub AygıtVeYazıcıBtn_Click(sender As Object, e As EventArgs) Handles AygıtVeYazıcıBtn.Click
        Process.Start("control", "printers")
        'Control.exe Printers/Yazıcılar ve Tarayıcılar
    End Sub
    Private Sub DenetimMasasıBtn_Click(sender As Object, e As EventArgs) Handles DenetimMasasıBtn.Click
        Process.Start("control.exe")
    End Sub
    Private Sub HesamMkBtn_Click(sender As Object, e As EventArgs) Handles HesamMkBtn.Click
        Dim startInfo As ProcessStartInfo
        startInfo = New ProcessStartInfo("calc.exe")
        Process.Start(startInfo)
    End Sub
    Private Sub TarihSaatBtn_Click(sender As Object, e As EventArgs) Handles TarihSaatBtn.Click
        Try
            Dim startInfo As ProcessStartInfo
            startInfo = New ProcessStartInfo("timedate.cpl") 'Date ve Time Aç
            Process.Start(startInfo)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub Win10BaslangicMnBtn_Click(sender As Object, e As EventArgs) Handles Win10BaslangicMnBtn.Click
        Dim Result As DialogResult
        Result = MessageBox.Show("WIN 10 Başlangıç Menüsü Başlatılsın mı?" & vbCrLf & " " & vbCrLf & " Lütfen Yardım kısmını okuyunuz " & vbCrLf & " İşlem Yapmayacaksanız (Hayır) ı seçiniz !", "WIN 10 Başlangıç Menü İşlemleri", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        ' Only a Yes answer launches the shortcut; DurumLbl_Click starts whatever path DurumLbl
        ' holds.
        If Result = DialogResult.Yes Then
            DurumLbl.Text = Application.StartupPath & "\reg\Gelişmiş Başlangıç Menüsü.lnk"
            DurumLbl_Click(sender, e)
        End If
    End Sub
    Private Sub Win10AyarBtn_Click(sender As Object, e As EventArgs) Handles Win10AyarBtn.Click
        Try
            ' Start errors are handled inside DurumLbl_Click with On Error Resume Next, so
            ' failures to start are ignored there.
            DurumLbl.Text = Application.StartupPath & "\reg\Ayarlar.lnk"
            DurumLbl_Click(sender, e)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub SysGeriYükleBtn_Click(sender As Object, e As EventArgs) Handles SysGeriYükleBtn.Click
        Try
            Process.Start("rstrui.exe")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub GörselAyarBtn_Click(sender As Object, e As EventArgs) Handles GörselAyarBtn.Click
        Try
            Dim startInfo As ProcessStartInfo
            startInfo = New ProcessStartInfo("SystemPropertiesPerformance.exe")
            Process.Start(startInfo)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub BluetoothBtn_Click(sender As Object, e As EventArgs) Handles BluetoothBtn.Click
        Try
            Process.Start("fsquirt")
        Catch ex As Exception
            MessageBox.Show("Bir hata oluştu " & Environment.NewLine & ex.Message, "UygulamaBaşlat", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub eskSimgeBtn_Click(sender As Object, e As EventArgs) Handles eskSimgeBtn.Click
        On Error Resume Next
        ' The shortcut is reached through DurumLbl like the other shortcuts kept under the reg
        ' folder.
        DurumLbl.Text = (UygulamaYolu & "\reg\MasaustuSimgeAyarlari.lnk")
        DurumLbl_Click(sender, e)
    End Sub
    Private Sub ProgKaldırBtn_Click(sender As Object, e As EventArgs) Handles ProgKaldırBtn.Click
        'Kontrol paneli\Programlar\Programlar ve Özellikler Aç
        Try
            Process.Start("appwiz.cpl")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub SysOZKorumaLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SysOZKorumaLLbl.LinkClicked
        Dim startInfo As ProcessStartInfo
        startInfo = New ProcessStartInfo("SystemPropertiesProtection.exe")
        Process.Start(startInfo)
    End Sub
    Private Sub SysOZGlişmşLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SysOZGlişmşLLbl.LinkClicked
        Dim startInfo As ProcessStartInfo
        startInfo = New ProcessStartInfo("SystemPropertiesAdvanced.exe")
        Process.Start(startInfo)
    End Sub
    Private Sub YedekleGeriYukleBtn_Click(sender As Object, e As EventArgs) Handles YedekleGeriYukleBtn.Click
        Dim startInfo As ProcessStartInfo
        startInfo = New ProcessStartInfo("C:\windows\system32\sdclt.exe")
        Process.Start(startInfo)
    End Sub
    Private Sub GüvenlikDuvarıiBtn_Click(sender As Object, e As EventArgs) Handles GüvenlikDuvarıiBtn.Click
        Dim startInfo As ProcessStartInfo
        startInfo = New ProcessStartInfo("c:\windows\system32\Firewall.cpl")
        Process.Start(startInfo)
    End Sub
    Private Sub KurtarmaSrcBtn_Click(sender As Object, e As EventArgs) Handles KurtarmaSrcBtn.Click
        Dim startInfo As ProcessStartInfo
        startInfo = New ProcessStartInfo("C:\windows\system32\RecoveryDrive.exe")
        Process.Start(startInfo)
    End Sub
    Private Sub SysGeriYükleBtn_MouseHover(sender As Object, e As EventArgs) Handles SysGeriYükleBtn.MouseHover
        ToolTip1.SetToolTip(SysGeriYükleBtn, "Bilgisayar Sisteminizi " & vbCrLf & "Önceki bir duruma yükleyin")
    End Sub
#End Region

#Region "Form1 - Tab2 = Gelişmiş Yönetim"

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Only the second tab (index 1) reacts. Each visit flips yükle: a visit with yükle False
        ' reloads the default XML and sets it True; the next visit only moves the scrolling label
        ' and sets it False.
        If TabControl1.SelectedIndex = 1 Then

            If yükle = False Then
                ListedenYukle()
                yükle = True
            Else
                yükle = False
                LblKayanYazı.Location = New Point(227, 480)
            End If
        End If
    End Sub

    Private Sub ListedenYukle()

        Cursor.Current = Cursors.AppStarting
        Dim xdoc As XmlTextReader = Nothing
        Try

            ' With yükle False the dialog's file name is reset to the default list, so an earlier
            ' chosen file is not reused.
            If yükle = False Then
                OpenFileDialog1.FileName = Application.StartupPath & "\XML\Acil Programları.xml"
                DsyAdiCol.Text = "Acil Programları.xml"
                VarsayilanYol = OpenFileDialog1.FileName
            End If

            ListView1.Items.Clear()
            ' Dsy_mi_Dzn_mi marks that the dialog holds a newly chosen file; it is cleared right
            ' away so later loads go back to the stored path.
            If Dsy_mi_Dzn_mi = True Then
                VarsayilanYol = OpenFileDialog1.FileName
            End If
            Dsy_mi_Dzn_mi = False
            xdoc = New XmlTextReader(VarsayilanYol)
            ' No resolver, so external entities or DTDs referenced by the file are not fetched.
            xdoc.XmlResolver = Nothing
            xdoc.MoveToContent()

            ' Alan holds the name of the last element start seen, so a text node is attributed to
            ' the element it sits in.
            Dim Alan As String = ""
            Dim RecBasla As Boolean = True
            Dim anaDugum As ListViewItem = Nothing

            Do While (xdoc.Read())
                If RecBasla Then
                    anaDugum = New ListViewItem()

                    RecBasla = False
                End If
                Select Case xdoc.NodeType
                    Case XmlNodeType.Element
                        Alan = xdoc.Name
                    Case XmlNodeType.Text
                        ' Text under a ParçaAdı element goes into anaDugum's caption.
                        If Alan = "ParçaAdı" Then anaDugum.Text = xdoc.Value
                        If Alan = "Yol" Then
                            Dim sDosyaAdi As String = IO.Path.GetFileName(xdoc.Value)
                            If UCase("UNWISE.exe") = UCase(sDosyaAdi) Or UCase("uninstall.exe") = UCase(sDosyaAdi) Or UCase("uninstal.exe") = UCase(sDosyaAdi) Or UCase("unins") = Mid(UCase(sDosyaAdi), 1, 5) Then
                                'Kaldır ve unist.exe eşleşirse ata
                            Else
                                ' The row shows the file name with its extension; GetIcon adds the
                                ' icon to imageList1 and returns intIndex, the next image slot,
                                ' before it is incremented.
                                Dim item As ListViewItem = ListView1.Items.Add(sDosyaAdi, GetIcon(xdoc.Value, imageList1))
                                intIndex += 1
                                ' LinkPic ends up showing the icon of the last existing path added.
                                If File.Exists(xdoc.Value) Then LinkPic.Image = Icon.ExtractAssociatedIcon(xdoc.Value).ToBitmap
                                item.SubItems.Add(xdoc.Value)

                                ' Starts a fresh anaDugum for the next record after each added
                                ' path.
                                RecBasla = True
                            End If
                        End If
                End Select
            Loop
            ' Any error, such as a missing file or bad XML, is shown and the reader closed. Rows
            ' added before the error stay in the list.
            xdoc.Close()
        Catch ex As Exception
            If xdoc IsNot Nothing Then xdoc.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' butonrengi then BtnTransparan leaves all three category buttons transparent; the clicked
        ' one is then marked red.
        butonrengi()
        BtnTransparan()
        Button3.BackColor = Color.Red
        LWSonCalisilanDsy.BackColor = Color.GhostWhite

        ' LinkYol names the subfolder of the startup folder that ListeyeAl lists; the same text
        ' becomes the column header.
        LinkYol = "Yönetimsel Araçlar"
        columnHeader1.Text = LinkYol
        ListeyeAl()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        butonrengi()
        BtnTransparan()
        Button4.BackColor = Color.Red
        LWSonCalisilanDsy.BackColor = SystemColors.Info
        LinkYol = "Denetim Masası"
        columnHeader1.Text = LinkYol
        ListeyeAl()
        LWSonCalisilanDsy.Focus()

    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        butonrengi()
        BtnTransparan()
        Button5.BackColor = Color.Red
        LWSonCalisilanDsy.BackColor = Color.Linen
        LinkYol = "Win Klasörleri"
        columnHeader1.Text = LinkYol
        ListeyeAl()
        LWSonCalisilanDsy.Focus()

    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            ' A start error is shown to the user rather than thrown.
            Process.Start("GodMode.{ED7BA470-8E54-465E-825C-99712043E01C}")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Process.Start(Application.StartupPath)
    End Sub
    ''' <summary>
    ''' Clears the highlight of all three category buttons before one is marked.
    ''' </summary>
    Private Sub BtnTransparan()
        Button3.BackColor = Color.Transparent
        Button4.BackColor = Color.Transparent
        Button5.BackColor = Color.Transparent
    End Sub
    Private Sub butonrengi()
        Button3.BackColor = Color.Gainsboro
        Button4.BackColor = Color.Gainsboro
        Button5.BackColor = Color.Gainsboro
    End Sub

    Private Sub Button3_MouseHover(sender As Object, e As EventArgs) Handles Button3.MouseHover
        ToolTip1.SetToolTip(Button3, "Yönetimsel Araçlar")
    End Sub
    Private Sub Button4_MouseHover(sender As Object, e As EventArgs) Handles Button4.MouseHover
        ToolTip1.SetToolTip(Button4, "Denetim Masası Araçları")
    End Sub
    Private Sub Button5_MouseHover(sender As Object, e As EventArgs) Handles Button5.MouseHover
        ToolTip1.SetToolTip(Button5, "Windows Klasörleri")
    End Sub
    Private Sub Button6_MouseHover(sender As Object, e As EventArgs) Handles Button6.MouseHover
        ToolTip1.SetToolTip(Button6, "Tüm Yönetimsel Araçlar( GodMode.{ED7BA470-8E54-465E-825C-99712043E01C})")
    End Sub
    Private Sub Button7_MouseHover(sender As Object, e As EventArgs) Handles Button7.MouseHover
        ToolTip1.SetToolTip(Button7, "Dosya Konumunu  Aç")
    End Sub
    Private Sub SitemLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SitemLLbl.LinkClicked
        ' Checks only that a network is available; the address comes from the link data added in
        ' Form1_Load.
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("Bilgisayarınız İnternete Bağlı Değil.")
        Else
            System.Diagnostics.Process.Start(e.Link.LinkData)
        End If
    End Sub
    Private Sub eskSimgeBtn_MouseHover(sender As Object, e As EventArgs) Handles eskSimgeBtn.MouseHover
        ToolTip1.SetToolTip(eskSimgeBtn, "MasaÜstü Simge Ayarları" & vbCrLf & "1- Bilgisayar" & vbCrLf & "2- Kullanıcı Dosyaları " & vbCrLf & "3- Geri Dönüşüm Kutusu" & vbCrLf & "4_ Ağ" & vbCrLf & "5- Denetim Masası" & vbCrLf & "İkonları eklenip kaldırılır")
    End Sub
    ''' <summary>
    ''' Shared launcher: other handlers put a path into DurumLbl.Text and call this. On Error Resume
    ''' Next means a missing or bad path ends silently.
    ''' </summary>
    Private Sub DurumLbl_Click(sender As Object, e As EventArgs) Handles DurumLbl.Click
        On Error Resume Next
        Cursor.Current = Cursors.AppStarting
        Process.Start(DurumLbl.Text)
    End Sub
    ''' <summary>
    ''' LblLink holds the full path of the selected row, set by
    ''' LWSonCalisilanDsy_SelectedIndexChanged; only Win32 start errors are caught and shown.
    ''' </summary>
    Private Sub LWSonCalisilanDsy_DoubleClick(sender As Object, e As EventArgs) Handles LWSonCalisilanDsy.DoubleClick
        Try
            System.Diagnostics.Process.Start(LblLink.Text)
        Catch ex As System.ComponentModel.Win32Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists only files directly in the folder named by LinkYol under the startup path, with no
    ''' subfolders. Each row shows the name without extension and keeps the full path as subitem 1.
    ''' </summary>
    Sub ListeyeAl()
        Try
            Cursor.Current = Cursors.AppStarting

            LWSonCalisilanDsy.Items.Clear()

            Dim theItem As ListViewItem

            For Each dosya As String In Directory.GetFiles(Application.StartupPath & "\" & LinkYol)
                theItem = LWSonCalisilanDsy.Items.Add(IO.Path.GetFileNameWithoutExtension(dosya))
                theItem.SubItems.Add(dosya)
            Next

            'Seçilen Satır
            eleman = LWSonCalisilanDsy.Items.Item(SecilenSatir)
            ' Selecting the row raises SelectedIndexChanged, which fills LblLink and Lblindex. An
            ' empty or missing folder throws here or earlier, and the empty Catch leaves the list
            ' empty without a message.
            eleman.Selected = True

        Catch ex As Exception

        End Try
    End Sub

    Private Sub LWSonCalisilanDsy_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LWSonCalisilanDsy.SelectedIndexChanged
        Dim Sira As Integer
        Dim Satir As ListViewItem

        ' Walks every row, so with several selected the last one wins. Row 2 named "Hizmetler"
        ' gives Lblindex "2 - Hizmetler".
        For Sira = 0 To LWSonCalisilanDsy.Items.Count - 1
            Satir = Me.LWSonCalisilanDsy.Items(Sira)
            If Satir.Selected = True Then
                LblLink.Text = LWSonCalisilanDsy.Items(Sira).SubItems(1).Text
                Lblindex.Text = Sira & " - " & LWSonCalisilanDsy.Items(Sira).SubItems(0).Text
            End If
        Next
    End Sub
#End Region


#Region "Dosyaları yükle"

    ''' <summary>
    ''' Several files can be picked. Each is passed to DosyalariYukle as its own one-element array,
    ''' so the rows are added in the dialog's order.
    ''' </summary>
    Private Sub CokluDsyYukle_Click(sender As Object, e As EventArgs) Handles CokluDsyYukle.Click

        OpenFileDialog1.Title = "EXE Çoklu Dosyası seçin"
        OpenFileDialog1.Filter = "LİNK Dosyası (*.lnk)|*.lnk|MSC Dosya (*.msc)|*.msc|EXE Dosyası (*.exe)|*.exe|CPL Dosyası (*.cpl)|*.cpl"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Multiselect = True
        ' Opens where the last folder browse ended, if any.
        OpenFileDialog1.InitialDirectory = KlasorGosterFBD.SelectedPath

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            DsyAdiCol.Text = "  Çoklu Dosya Yükleme"

            For i As Integer = 0 To OpenFileDialog1.FileNames.Length - 1
                DosyalariYukle({OpenFileDialog1.FileNames(i)})
            Next
        End If
    End Sub
    ''' <summary>
    ''' Each row's text is the name with its extension removed by Replace. "setup.exe" becomes
    ''' "setup", while "unins000.exe" becomes "unins000" and is skipped like in ListedenYukle.
    ''' </summary>
    Private Sub DosyalariYukle(ByVal dosyalar As String())
        For Each dosya As String In dosyalar
            Dim info = New FileInfo(dosya)
            Dim sonuc As String = info.Name.Replace(info.Extension, "")

            If UCase("UNWISE") = UCase(sonuc) Or UCase("uninstall") = UCase(sonuc) Or UCase("uninstal") = UCase(sonuc) Or UCase("unins") = Mid(UCase(sonuc), 1, 5) Then
                'Kaldır ve unist.exe eşleşirse ata
            Else
                ' GetIcon runs before intIndex += 1, so the nth row added (counting from 0) gets
                ' image index n, matching the nth image added to imageList1.
                Dim item As ListViewItem = ListView1.Items.Add(sonuc, GetIcon(info.FullName, imageList1))

                ' Overwritten for every file, so LinkPic ends up showing the last one's icon.
                LinkPic.Image = Icon.ExtractAssociatedIcon(info.FullName).ToBitmap
                item.SubItems.Add(info.FullName)
                intIndex += 1
            End If
        Next
    End Sub
    'Dosya ikonunu çek.
    Private Function GetIcon(ByVal strFileName As String, ByVal imglName As ImageList) As Integer
        ' Stays 0 when extraction fails; the error is shown and row 0's image is used.
        Dim IconIndex As Integer = 0
        Try
            ' Images are requested at 32-bit colour depth so icon transparency is kept.
            imglName.ColorDepth = ColorDepth.Depth32Bit

            Dim Icon As Icon = Icon.ExtractAssociatedIcon(strFileName)
            imglName.Images.Add(Icon)
            IconIndex = intIndex

        Catch objException As Exception

            MessageBox.Show(objException.Message, "Error", _
                   MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return IconIndex
    End Function
    Private Sub TumProgramBtn_Click(sender As Object, e As EventArgs) Handles TumProgramBtn.Click
        Try
            Dim klsr As FolderBrowserDialog = KlasorGosterFBD
            ' The folder dialog starts at the desktop; the chosen folder also becomes the start
            ' folder of CokluDsyYukle's file dialog.
            klsr.RootFolder = System.Environment.SpecialFolder.Desktop

            If klsr.ShowDialog = DialogResult.OK Then
                Cursor.Current = Cursors.AppStarting

                Dim lsttemp As New List(Of String)

                Dim di = New DirectoryInfo(klsr.SelectedPath)
                DsyAdiCol.Text = IO.Path.GetFileName(klsr.SelectedPath)

                ' Every subfolder is read on its own, so one that can't be read is skipped and
                ' the rest still loads.
                Dim dosyalar As New List(Of FileInfo)
                ' Breadth-first walk: each folder is dequeued, its *.exe files are collected and
                ' its subfolders queued, until none are left.
                Dim klasorler As New Queue(Of DirectoryInfo)({di})
                Do While klasorler.Count > 0
                    Dim klasor As DirectoryInfo = klasorler.Dequeue()
                    Try
                        dosyalar.AddRange(klasor.GetFiles("*.exe"))
                        For Each altKlasor As DirectoryInfo In klasor.GetDirectories()
                            klasorler.Enqueue(altKlasor)
                        Next
                    Catch ex As UnauthorizedAccessException
                    End Try
                Loop
                ' Paths are gathered first and passed to DosyalariYukle in one call, which drops
                ' uninstaller names and adds the rest to ListView1.
                For Each dosya As FileInfo In dosyalar
                    If dosya.FullName = "'unins*.exe" Then
                        MsgBox(dosya.FullName)
                    Else
                        lsttemp.Add(dosya.FullName)
                    End If
                Next

                ' Any other exception in the walk or the load is swallowed by the outer Catch,
                ' with no message.
                DosyalariYukle(lsttemp.ToArray)
            End If

        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
