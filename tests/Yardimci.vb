Imports System.Reflection

''' <summary>
''' Form1'i programın açtığı gibi açar ve bir kullanıcı gibi sürer: tıklar, olayları tetikler,
''' modal pencereleri yanıtlar, Windows kabuğunun yerine geçen kaydın (WINSHELL_LOG) satırlarını okur.
''' Her test kayıtlı ayarlar silinmiş olarak başlar.
''' </summary>
Public MustInherit Class Form1Testi
    Implements IDisposable

    ''' <summary>
    ''' The form under test; Ac replaces it and Dispose closes it after the test.
    ''' </summary>
    Protected f As Form1
    ''' <summary>
    ''' Path from WINSHELL_LOG where launched commands are recorded one per line; tests delete the
    ''' file to start from an empty log.
    ''' </summary>
    Protected Shared ReadOnly Kayit As String = Environment.GetEnvironmentVariable("WINSHELL_LOG")
    ''' <summary>
    ''' Settings use the product name as both the application and the section.
    ''' </summary>
    Protected Shared ReadOnly Program As String = Application.ProductName
    Protected Shared ReadOnly Klasor As String = Application.StartupPath

    ''' <summary>
    ''' xUnit makes a new instance for every test, so clearing settings here gives each test a clean
    ''' start; DeleteSetting throws ArgumentException when nothing is stored, and that is ignored.
    ''' </summary>
    Public Sub New()
        Try
            DeleteSetting(Program)
        Catch ex As ArgumentException
        End Try
    End Sub

    ''' <summary>Form1'i açar; açılışın profil sayfası satırı gelince kaydı (istenirse) boşaltır.</summary>
    Protected Sub Ac(Optional kayitBosalsin As Boolean = True)
        ' Removing the log before the form loads means only lines from this opening are seen.
        IO.File.Delete(Kayit)
        f = New Form1()
        f.Show()
        ' The form launches the profile page on load; waiting for that line before deleting the
        ' log keeps it out of the test's own checks.
        If kayitBosalsin Then
            Baslatildi("profil.example")
            KayitSil()
        End If
        ' Beklenmeyen bir ileti testi durdurmasın: iki saniyede kapanır, test kendi denetiminde kalır.
        Dim bekci As New Timer With {.Interval = 2000, .Enabled = True}
        ' Unlike Yanitla's timer, this one counts nothing; it cancels any modal form open at each
        ' tick.
        AddHandler bekci.Tick, Sub()
                                   For Each p As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                       If p.Modal Then p.DialogResult = DialogResult.Cancel
                                   Next
                               End Sub
        ' The watchdog timer is disposed with the form so it does not outlive the test.
        AddHandler f.FormClosed, Sub() bekci.Dispose()
        Pompala(300)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing before disposing lets closing handlers run as in a real shutdown.
        If f IsNot Nothing AndAlso Not f.IsDisposed Then f.Close()
        f?.Dispose()
    End Sub

    ''' <summary>
    ''' Keeps the message loop running for ms milliseconds, so timers and animations advance on the
    ''' test thread.
    ''' </summary>
    Protected Shared Sub Pompala(ms As Integer)
        Dim sw = Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
    End Sub

    ''' <summary>
    ''' Polls kosul while pumping messages, for up to 5000 ms by default; the final call decides the
    ''' result, so a condition that turns true right at the timeout still passes.
    ''' </summary>
    Protected Shared Function Bekle(kosul As Func(Of Boolean), Optional ms As Integer = 5000) As Boolean
        Dim sw = Stopwatch.StartNew()
        While Not kosul() AndAlso sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return kosul()
    End Function

    Protected Shared Function Satirlar() As String()
        ' A missing log means nothing has launched yet, and the empty array lets callers use
        ' Length or Any without a file check.
        If Not IO.File.Exists(Kayit) Then Return New String() {}
        Return IO.File.ReadAllLines(Kayit)
    End Function

    ''' <summary>Kabuğa verilen bir satır metni içerene dek bekler.</summary>
    Protected Shared Sub Baslatildi(metin As String)
        ' Matching is by substring, so a partial path such as System32/calc.exe is enough; a
        ' failure message lists the whole log joined by " | ".
        Assert.True(Bekle(Function() Satirlar().Any(Function(s) s.Contains(metin))),
                    metin & " başlatılmadı; kayıt: " & String.Join(" | ", Satirlar()))
    End Sub

    Protected Shared Sub KayitSil()
        ' The 50 ms pump lets a launch already under way write its line before the file is
        ' removed.
        Pompala(50)
        IO.File.Delete(Kayit)
    End Sub

    ''' <summary>Denetimin korumalı OnXxx yordamını çağırır, kullanıcının eylemi gibi.</summary>
    Protected Shared Sub Olay(hedef As Object, ad As String, e As EventArgs)
        ' The method is looked up by name and exact argument type, so e must be the precise
        ' EventArgs subclass that OnXxx takes; otherwise GetMethod returns Nothing and Invoke
        ' fails.
        hedef.GetType().GetMethod(ad, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic,
                                  Nothing, {e.GetType()}, Nothing).Invoke(hedef, {e})
    End Sub

    Protected Shared Sub Tikla(c As Control)
        If TypeOf c Is LinkLabel Then
            ' A LinkLabel raises LinkClicked rather than Click, so its first link is passed as the
            ' clicked one.
            Olay(c, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(DirectCast(c, LinkLabel).Links(0)))
        Else
            Olay(c, "OnClick", EventArgs.Empty)
        End If
    End Sub

    ''' <summary>Gerçek tuş basışı (xdotool), odaktaki pencereye.</summary>
    Protected Shared Sub Tus(tuslar As String)
        ' Waiting for xdotool and then pumping lets the form handle the key before the test goes
        ' on.
        Process.Start(New ProcessStartInfo("xdotool", "key " & tuslar) With {.UseShellExecute = False}).WaitForExit()
        Pompala(300)
    End Sub

    ''' <summary>Eylemin açtığı her modal pencereyi verilen yanıtla kapatır; kaç tane açıldığını döndürür.</summary>
    Protected Shared Function Yanitla(cevap As DialogResult, eylem As Action) As Integer
        Dim sayi = 0
        ' The 100 ms timer ticks on the UI thread inside the modal loop, so a box shown during
        ' eylem stays open until a tick sets its DialogResult.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each p As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                   If p.Modal Then
                                       sayi += 1
                                       p.DialogResult = cevap
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            eylem()
            ' The short pump after eylem catches a box that appears just after it returns.
            Pompala(50)
        Finally
            ' Disposing in Finally stops the timer even when eylem throws.
            t.Dispose()
        End Try
        Return sayi
    End Function

    ''' <summary>Form1'in Private bir denetimi (WithEvents alanlar özellik olarak derlenir).</summary>
    Protected Function Ozel(ad As String) As Object
        ' Only non-public instance properties are searched; a wrong name gives Nothing and
        ' GetValue then throws.
        Return GetType(Form1).GetProperty(ad, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
    End Function

    Protected Sub AlanAyarla(ad As String, deger As Object)
        ' Plain private fields such as VarsayilanYol and yükle are set through GetField.
        GetType(Form1).GetField(ad, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(f, deger)
    End Sub

    ''' <summary>Bir iletişim kutusunun ardındaki adımı çağırır.</summary>
    Protected Function Cagir(ad As String, ParamArray args() As Object) As Object
        ' Overloads are told apart only by parameter count; Single throws if no method or more
        ' than one matches, and an array argument must be wrapped in CObj to count as one.
        Return GetType(Form1).GetMethods(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public) _
            .Single(Function(m) m.Name = ad AndAlso m.GetParameters().Length = args.Length).Invoke(f, args)
    End Function

    Protected Function Adlar() As String()
        ' Sorting makes assertions independent of list order.
        Return f.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).OrderBy(Function(a) a).ToArray()
    End Function

    ''' <summary>Geçici bir klasörde verilen adlarla boş dosyalar yapar.</summary>
    Protected Shared Function GeciciDosyalar(ParamArray adlar() As String) As String
        ' A GUID in the folder name gives each call its own folder.
        Dim d = IO.Path.Combine(IO.Path.GetTempPath(), "w10t_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(d)
        For Each a In adlar
            ' Names may contain subfolders such as alt/b.exe, so the parent folder is created
            ' first; creating a folder that already exists does nothing.
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.Combine(d, a)))
            IO.File.WriteAllText(IO.Path.Combine(d, a), "")
        Next
        Return d
    End Function
End Class
