Imports Microsoft.Win32

Public Class FavoriTestleri
    Inherits Form1Testi

    ''' <summary>Açılıştan sonra kullanıcı gibi listenin sekmesine geçer (ilk geliş varsayılan listeyi yükler).</summary>
    Private Sub AcListe()
        Ac()
        f.TabControl1.SelectedIndex = 1
    End Sub

    <Fact>
    Sub VarsayilanListe_SekmeyeHerIkinciGelisteYuklenir()
        Ac()
        ' Clearing first shows that the tab switch loads the eight defaults, not Ac.
        f.ListView1.Items.Clear()
        f.TabControl1.SelectedIndex = 1
        Assert.Equal(8, f.ListView1.Items.Count)
        ' SilBtn empties the list, the name label and the link picture together.
        f.SilBtn.PerformClick()
        Assert.Empty(f.ListView1.Items)
        Assert.Equal("", f.DsyAdiCol.Text)
        Assert.Null(f.LinkPic.Image)
        ' gel leaves tab 1 and comes back; the first return must leave the list empty and the
        ' second must reload all eight, so loading happens on every second arrival.
        Dim gel = Sub()
                      f.TabControl1.SelectedIndex = 0
                      f.TabControl1.SelectedIndex = 1
                  End Sub
        gel()
        Assert.Empty(f.ListView1.Items)
        gel()
        Assert.Equal(8, f.ListView1.Items.Count)
    End Sub

    <Fact>
    Sub Liste_XmlOlarakSaklanirVeBaskaListeOlarakYuklenir()
        AcListe()
        ' The files are empty; only their names and paths matter to the list.
        Dim d = GeciciDosyalar("a.exe", "b.com")
        Dim yollar = {IO.Path.Combine(d, "a.exe"), IO.Path.Combine(d, "b.com")}
        f.SilBtn.PerformClick()
        ' CObj makes ParamArray pass the array as one argument, so Cagir looks for a one-parameter
        ' DosyalariYukle instead of a two-parameter one.
        Cagir("DosyalariYukle", CObj(yollar))
        Dim xml = IO.Path.Combine(d, "liste.xml")
        ' FarklıSakla'nın dosya seçiminden sonraki adımı
        AlanAyarla("VarsayilanYol", xml)
        f.Listeyikaydet()
        ' After saving, the name label shows the full XML path.
        Assert.Equal(xml, f.DsyAdiCol.Text)
        f.SilBtn.PerformClick()
        ' EXEListEkleBtn'in dosya seçiminden sonraki adımı
        f.Dsy_mi_Dzn_mi = True
        f.OpenFileDialog1.FileName = xml
        Cagir("ListeYukle")
        ' After an XML load the names keep their extensions, whereas DosyalariYukle drops them
        ' (see the next test).
        Assert.Equal({"a.exe", "b.com"}, Adlar())
        ' List order is not fixed, so paths are sorted before comparing, just as Adlar sorts
        ' names.
        Assert.Equal(yollar, f.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text).OrderBy(Function(y) y))
        Assert.Contains(f.LblSecilenLink.Text, yollar)
    End Sub

    <Fact>
    Sub ListeYukleyiciler_KaldiricilariAtlar()
        AcListe()
        ' Four of the six names are uninstallers in mixed case (unins000, UNWISE, uninstall,
        ' Uninstal); only iyi and kurulum may remain, without extension.
        Dim d = GeciciDosyalar("iyi.exe", "unins000.exe", "UNWISE.EXE", "uninstall.exe", "Uninstal.exe", "kurulum.exe")
        f.SilBtn.PerformClick()
        Cagir("DosyalariYukle", CObj(IO.Directory.GetFiles(d)))
        Assert.Equal({"iyi", "kurulum"}, Adlar())
        ' Süzülmemiş bir XML listesi, programın kendi yazıcısıyla
        f.ListView1.Items.Clear()
        ' Rows are added by hand here, so the saved XML holds all six files and each XML loader
        ' must filter the list again.
        For Each yol In IO.Directory.GetFiles(d)
            f.ListView1.Items.Add(IO.Path.GetFileName(yol)).SubItems.Add(yol)
        Next
        Dim xml = IO.Path.Combine(d, "hepsi.xml")
        AlanAyarla("VarsayilanYol", xml)
        f.Listeyikaydet()
        f.Dsy_mi_Dzn_mi = True
        f.OpenFileDialog1.FileName = xml
        Cagir("ListeYukle")
        Assert.Equal({"iyi.exe", "kurulum.exe"}, Adlar())
        ' With yükle set, ListedenYukle must again give exactly the two names, with no rows left
        ' over from the earlier load.
        AlanAyarla("yükle", True)
        Cagir("ListedenYukle")
        Assert.Equal({"iyi.exe", "kurulum.exe"}, Adlar())
    End Sub

    <Fact>
    Sub ListeYukleyiciler_BozukDosyadaVeEksikProgramda()
        AcListe()
        ' bozuk.xml is an empty file, so each XML loader must show exactly one message box and
        ' leave the list empty.
        Dim d = GeciciDosyalar("bozuk.xml", "a.exe", "b.exe")
        Dim xml = IO.Path.Combine(d, "bozuk.xml")
        f.Dsy_mi_Dzn_mi = True
        f.OpenFileDialog1.FileName = xml
        Assert.Equal(1, Yanitla(DialogResult.OK, Sub() Cagir("ListeYukle")))
        Assert.Empty(f.ListView1.Items)
        AlanAyarla("yükle", True)
        AlanAyarla("VarsayilanYol", xml)
        Assert.Equal(1, Yanitla(DialogResult.OK, Sub() Cagir("ListedenYukle")))
        Assert.Empty(f.ListView1.Items)
        ' Ortadaki programı kaldırılmış bir liste: hepsi yüklenir.
        For Each ad In {"a.exe", "yok.exe", "b.exe"}
            ' yok.exe is never created, so that row points at a path that does not exist.
            f.ListView1.Items.Add(ad).SubItems.Add(IO.Path.Combine(d, ad))
        Next
        xml = IO.Path.Combine(d, "eksik.xml")
        AlanAyarla("VarsayilanYol", xml)
        f.Listeyikaydet()
        f.Dsy_mi_Dzn_mi = True
        f.OpenFileDialog1.FileName = xml
        ' The message-box count is ignored; what matters is that all three rows load, sorted by
        ' name.
        Yanitla(DialogResult.OK, Sub() Cagir("ListeYukle"))
        Assert.Equal({"a.exe", "b.exe", "yok.exe"}, Adlar())
        ' Clearing first makes the next check depend only on ListedenYukle, which reads eksik.xml
        ' through VarsayilanYol.
        f.ListView1.Items.Clear()
        Yanitla(DialogResult.OK, Sub() Cagir("ListedenYukle"))
        Assert.Equal({"a.exe", "b.exe", "yok.exe"}, Adlar())
    End Sub

    <Fact>
    Sub TumExeler_SecilenKlasorVeAltKlasorlerinden()
        AcListe()
        ' The tree holds exes at the root, in alt and in kilitli, plus an uninstaller and a text
        ' file; only a and b are expected, because c.txt is not an exe, unins000 is filtered and
        ' kilitli cannot be read.
        Dim d = GeciciDosyalar("a.exe", "alt/b.exe", "alt/unins000.exe", "c.txt", "kilitli/c.exe")
        f.SilBtn.PerformClick()
        f.KlasorGosterFBD.SelectedPath = d
        ' Okunamayan bir alt klasör atlanır (root her klasörü okur: bu iş parçacığı nobody olarak okur).
        Dim kilitli = IO.Path.Combine(d, "kilitli")
        ' chmod 000 alone would not stop root, so the thread's file-system uid is also switched to
        ' 65534; Finally restores the uid and the folder mode even if the assertion fails.
        Process.Start("chmod", "000 " & kilitli).WaitForExit()
        Dim fsuid = setfsuid(65534)
        Try
            ' The unreadable folder must produce exactly one message box.
            Assert.Equal(1, Yanitla(DialogResult.OK, Sub() f.TumProgramBtn.PerformClick()))
        Finally
            setfsuid(fsuid)
            Process.Start("chmod", "755 " & kilitli).WaitForExit()
        End Try
        Assert.Equal({"a", "b"}, Adlar())
        ' The name label shows the chosen folder's last path segment.
        Assert.Equal(IO.Path.GetFileName(d), f.DsyAdiCol.Text)
    End Sub

    ''' <summary>
    ''' libc setfsuid sets the calling thread's file-system user id and returns the previous one,
    ''' which the Finally block passes back.
    ''' </summary>
    Private Declare Function setfsuid Lib "libc" (fsuid As Integer) As Integer

    <Fact>
    Sub Registry_UninstallAnahtarlariSuzulerekYuklenir()
        AcListe()
        Dim d = GeciciDosyalar("uygulama.exe", "yama.exe", "unins000.exe", "sirali.exe", "arac.exe")
        Dim ana = "Software\Microsoft\Windows\CurrentVersion\Uninstall\"
        ' Rejected entries are names starting with Hotfix, Security Update or Update for Windows,
        ' one with no icon, one whose icon file is missing, one with an empty name, and one whose
        ' icon is an uninstaller. Kept entries are a plain path, a quoted path with a ,0 suffix,
        ' and a name containing Uninstaller whose icon is an ordinary exe, so only the icon file
        ' name decides the uninstaller filter.
        Dim girdiler = {
            {"W10T Uygulama", "Deneme Uygulaması", IO.Path.Combine(d, "uygulama.exe")},
            {"W10T Hotfix", "Hotfix for Windows (KB1)", IO.Path.Combine(d, "yama.exe")},
            {"W10T Guvenlik", "Security Update for Windows (KB2)", IO.Path.Combine(d, "yama.exe")},
            {"W10T Guncelleme", "Update for Windows (KB3)", IO.Path.Combine(d, "yama.exe")},
            {"W10T Simgesiz", "Simgesiz Uygulama", Nothing},
            {"W10T Eksik", "Eksik Simge", IO.Path.Combine(d, "yok.exe")},
            {"W10T Adsiz", "", IO.Path.Combine(d, "yama.exe")},
            {"W10T Kaldirici", "Deneme Kaldırıcı", IO.Path.Combine(d, "unins000.exe")},
            {"W10T Sirali", "Simge Sıralı", """" & IO.Path.Combine(d, "sirali.exe") & """,0"},
            {"W10T Unins Adli", "Uninstaller Aracı", IO.Path.Combine(d, "arac.exe")}}
        Try
            ' Keys are written under HKLM; the cleanup deletes them with throwOnMissingSubKey
            ' False, so a setup that stopped partway still cleans up.
            For i = 0 To girdiler.GetLength(0) - 1
                Using k = Registry.LocalMachine.CreateSubKey(ana & girdiler(i, 0))
                    k.SetValue("DisplayName", girdiler(i, 1))
                    If girdiler(i, 2) IsNot Nothing Then k.SetValue("DisplayIcon", girdiler(i, 2))
                End Using
            Next
            Assert.Equal(0, Yanitla(DialogResult.OK, Sub() f.RegdenYukleBtn.PerformClick()))
            ' Only rows whose path lies in the temp folder are compared, because the machine's own
            ' uninstall entries load too.
            Dim buradan = f.ListView1.Items.Cast(Of ListViewItem).Where(Function(i) i.SubItems(1).Text.StartsWith(d))
            Assert.Equal({"arac", "sirali", "uygulama"}, buradan.Select(Function(i) i.Text).OrderBy(Function(a) a))
        Finally
            For i = 0 To girdiler.GetLength(0) - 1
                Registry.LocalMachine.DeleteSubKey(ana & girdiler(i, 0), False)
            Next
        End Try
    End Sub

    <Fact>
    Sub Del_SeciliSatiriSilerVeOncekiniSecer()
        AcListe()
        ' The default row texts are copied so each deletion can be mirrored on the expected list.
        Dim once = f.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToList()
        f.ListView1.Items(3).Selected = True
        Olay(f.ListView1, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        once.RemoveAt(3)
        Assert.Equal(once, f.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
        ' Deleting row 3 with the Delete key must leave the row before it, index 2, selected.
        Assert.Equal({2}, f.ListView1.SelectedIndices.Cast(Of Integer))
        ' The menu item then deletes that newly selected row 2.
        f.SatirSilMn.PerformClick()
        once.RemoveAt(2)
        Assert.Equal(once, f.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
        ' Birden çok seçili satır
        f.ListView1.SelectedItems.Clear()
        f.ListView1.Items(0).Selected = True
        f.ListView1.Items(2).Selected = True
        f.ListView1.Items(3).Selected = True
        Olay(f.ListView1, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        ' Removing from the highest index down keeps the lower indices valid: 3, then 2, then 0.
        once.RemoveAt(3)
        once.RemoveAt(2)
        once.RemoveAt(0)
        Assert.Equal(once, f.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
    End Sub

    <Fact>
    Sub SeciliSatir_CalistirilirVeKlasoruAcilir()
        AcListe()
        Dim satir = f.ListView1.Items(1)
        satir.Selected = True
        ' Row 1 of the defaults is expected to be calc.exe; both selection and focus are set
        ' before the click.
        f.ListView1.FocusedItem = satir
        Olay(f.ListView1, "OnClick", EventArgs.Empty)
        Assert.Equal("C:\Windows\System32\calc.exe", f.LblSecilenLink.Text)
        Assert.Equal("1 - calc.exe", f.indLbl.Text)
        KayitSil()
        ' The log is cleared before each launch route, so each check sees only its own line.
        Olay(f.ListView1, "OnDoubleClick", EventArgs.Empty)
        Baslatildi("System32/calc.exe")
        KayitSil()
        f.UygulamayiCalistirMn.PerformClick()
        Baslatildi("System32/calc.exe")
        ' Mono, Process argümanlarındaki ters bölüyü kaçış sayar ("C:\Windows\System32\" açılamaz):
        ' klasör açma burada ters bölüsüz bir yolla denenir; klasör kısmı boş kalır.
        Dim d = GeciciDosyalar("a.exe")
        Cagir("DosyalariYukle", CObj({IO.Path.Combine(d, "a.exe")}))
        ' The file just loaded is the last row; focusing it gives the folder action a path without
        ' backslashes.
        f.ListView1.FocusedItem = f.ListView1.Items(f.ListView1.Items.Count - 1)
        KayitSil()
        Assert.Equal(0, Yanitla(DialogResult.OK, Sub() f.DsyDznAc.PerformClick()))
        ' The log must hold exactly one line, Explorer, and nothing else.
        Assert.True(Bekle(Function() Satirlar().SequenceEqual({"Explorer"})))
    End Sub

    <Fact>
    Sub Gorunumler_AyrintiListeDoseKucukSimge()
        AcListe()
        ' The check box switches between List and Details; a right mouse-down on it picks Tile and
        ' a middle one picks SmallIcon.
        f.ChkListView.Checked = False
        Assert.Equal(View.List, f.ListView1.View)
        f.ChkListView.Checked = True
        Assert.Equal(View.Details, f.ListView1.View)
        Olay(f.ChkListView, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 2, 2, 0))
        Assert.Equal(View.Tile, f.ListView1.View)
        Olay(f.ChkListView, "OnMouseDown", New MouseEventArgs(MouseButtons.Middle, 1, 2, 2, 0))
        Assert.Equal(View.SmallIcon, f.ListView1.View)
    End Sub
End Class
