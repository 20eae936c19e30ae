' Event handlers for the main form: link labels launch Windows tools and a web link, picture boxes
' run power and session actions, and a timer scrolls a label upward while cycling its colour.
' Restart and shutdown run only after the user answers Yes, while sleep, lock and logoff run at
' once. Pressing Delete in the list view removes the selected rows and reselects a neighbour
' through the shared eleman field. The BiosHelp.chm file in the startup folder opens from four
' routes: a button click, a right-click on that button, Ctrl+X on the tab control, and Ctrl+Y from
' any focused control.
Imports Microsoft.Win32
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Drawing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows Form Tasarımcısı tarafından gerekli

    Private WithEvents columnHeader1 As System.Windows.Forms.ColumnHeader

    Private Sub YerBilgisiLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles YerBilgisiLinkLbl.LinkClicked
        Try
            ' The shell resolves the control panel file by name, and any launch error is shown in
            ' a message box instead of ending the program.
            Dim sAppUrl As New ProcessStartInfo("telephon.cpl")
            Process.Start(sAppUrl)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ' Windows Aktivasyonu İşlemi
    Private Sub WinEtkinleştirLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles WinEtkinleştirLLbl.LinkClicked
        Try
            Dim sAppUrl As New ProcessStartInfo("C:\windows\system32\slui.exe")
            Process.Start(sAppUrl)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ' Windows Antivirüs Taraması Smile
    Private Sub KÖtüAmçProTemzlmLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles KÖtüAmçProTemzlmLLbl.LinkClicked
        Try
            Dim sAppUrl As New ProcessStartInfo("C:\windows\system32\MRT.exe")
            Process.Start(sAppUrl)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub TmrKY_Tick(sender As Object, e As EventArgs) Handles TmrKY.Tick
        Static say As Object = 1 '// Bu değişkenin  ilk değeriyle bir defa atanacağını belirtiyor....
        If (LblKayanYazı.Top = -LblKayanYazı.Height) Then
            ' say steps 2, 3, 4, 5, then wraps to 1 on the next pass, because a value of 5 is
            ' reset to 0 before the increment.
            If (say >= 5) Then
                say = 0
            End If
            say += 1
            If (LblKayanYazı.Top >= -300) Then
                ' The tests overwrite each other in order, so the last true one wins: 2 gives red,
                ' 3 spring green, 4 cyan and 5 orange, while 1 keeps the previous colour.
                If (say > 1) Then
                    LblKayanYazı.ForeColor = Color.Red
                End If

                If (say > 2) Then
                    LblKayanYazı.ForeColor = Color.SpringGreen
                End If
                If (say > 3) Then
                    LblKayanYazı.ForeColor = Color.Cyan
                End If
                If (say > 4) Then
                    LblKayanYazı.ForeColor = Color.Orange
                End If
                If (say > 5) Then
                    LblKayanYazı.ForeColor = Color.Lime
                End If
                ' Once the label has scrolled fully above the top edge, it restarts below at this
                ' fixed position.
                LblKayanYazı.Location = New Point(220, 400)
            End If
        Else
            If LblKayanYazı.Top = (-LblKayanYazı.Height) Then
            End If
            ' Top is an Integer, so the result is rounded back: 400 - 1.3 = 398.7 becomes 399. The
            ' label therefore moves one pixel per tick and lands exactly on -Height, which the
            ' equality test above needs.
            LblKayanYazı.Top -= 1.3
        End If
    End Sub

    Private Sub YenidenPic_Click(sender As Object, e As EventArgs) Handles YenidenPic.Click
        Dim result As DialogResult = MessageBox.Show("Yeniden Başlatılsın mı?", "Yeniden Başlat", MessageBoxButtons.YesNo)
        ' WinYenidenBaslat is called only on Yes; No leaves the machine untouched.
        If result = Windows.Forms.DialogResult.Yes Then
            Call WinYenidenBaslat() ' Module1 Üzerindeki Kod ile Yeniden Başlatma Yapıyoruz
        End If
    End Sub

    Private Sub uykuPic_Click(sender As Object, e As EventArgs) Handles uykuPic.Click
        ' Unlike restart and shutdown, this runs the shutdown command with -h without asking
        ' first.
        Shell("Shutdown -h")
    End Sub

    Private Sub KilitlePic_Click(sender As Object, e As EventArgs) Handles KilitlePic.Click
        LockWorkStation()
    End Sub

    Private Sub OturumKptPic_Click(sender As Object, e As EventArgs) Handles OturumKptPic.Click
        WinOturumKapat()
    End Sub

    Private Sub KapatPic_Click(sender As Object, e As EventArgs) Handles KapatPic.Click
        Dim result As DialogResult = MessageBox.Show("Bilgisayar Kapatılsın mı?", "Kapat", MessageBoxButtons.YesNo)
        If result = Windows.Forms.DialogResult.Yes Then
            Call WinKapat()
        End If
    End Sub


    Private Sub KapatPic_MouseHover(sender As Object, e As EventArgs) Handles KapatPic.MouseHover
        ToolTip1.SetToolTip(KapatPic, "Bilgisayarı  Kapat")
    End Sub

    Private Sub OturumKptPic_MouseHover(sender As Object, e As EventArgs) Handles OturumKptPic.MouseHover
        ToolTip1.SetToolTip(OturumKptPic, "Oturumu Kapat")
    End Sub

    Private Sub KilitlePic_MouseHover(sender As Object, e As EventArgs) Handles KilitlePic.MouseHover
        ToolTip1.SetToolTip(KilitlePic, "Bilgisayarı kilitle")
    End Sub

    Private Sub uykuPic_MouseHover(sender As Object, e As EventArgs) Handles uykuPic.MouseHover
        ToolTip1.SetToolTip(uykuPic, "Uyku Moduna Geç")
    End Sub

    Private Sub YenidenPic_MouseHover(sender As Object, e As EventArgs) Handles YenidenPic.MouseHover
        ToolTip1.SetToolTip(YenidenPic, "Bilgisayarı Yeniden Başlat")
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Without a network connection the user is told and the link is not opened.
        If My.Computer.Network.IsAvailable Then
        Else
            MsgBox("Bilgisayarınız İnternete Bağlı Değil.")
            Exit Sub
        End If

        ' LinkData is whatever was attached to the clicked link and is passed to the shell to
        ' open.
        Process.Start(e.Link.LinkData)
    End Sub


    Private Sub ListView1_KeyDown(sender As Object, e As KeyEventArgs) Handles ListView1.KeyDown
        If e.KeyCode = Keys.Delete Then
            Call ListedenSatırSil()
        End If

    End Sub
    Public Sub ListedenSatırSil()

        ' Any error in the steps below is skipped and execution continues with the next statement,
        ' for example when no row is left to select.
        On Error Resume Next
        Dim secilenIndex As Integer
        Dim secilenler As ListView.SelectedIndexCollection = ListView1.SelectedIndices

        ' From the highest index down, so the indexes still to remove stay valid.
        For Each secilenIndex In secilenler.Cast(Of Integer).OrderByDescending(Function(s) s).ToArray()
            ListView1.Items.RemoveAt(secilenIndex)
        Next
        ' After the loop this holds the lowest removed index. The previous row gets selected,
        ' clamped to 0, so removing row 3 selects row 2 and removing row 0 selects the new row 0.
        If secilenIndex = 0 Then secilenIndex = 0
        secilenIndex -= 1
        If secilenIndex = -1 Then secilenIndex = 0
        ' Both headers display the reselected index computed above, not a count of rows.
        columnHeader1.Text = "Adı :" & " " & " (" & secilenIndex & " " & " Kayıt sayısı)"
        ColumnHeader2.Text = "Yol " & " " & "(" & secilenIndex & " " & ".Satır seçili)"

        ' Selecting the row and focusing the list lets repeated Delete presses keep removing rows
        ' one after another.
        eleman = ListView1.Items(secilenIndex)
        eleman.Selected = True
        ListView1.Focus()

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub Hkk_Click(sender As Object, e As EventArgs) Handles Hkk.Click

    End Sub

    Private Sub UEFBtn_Click(sender As Object, e As EventArgs) Handles UEFBtn.Click
        System.Diagnostics.Process.Start(Application.StartupPath & "\BiosHelp.chm")
    End Sub

    Private Sub TabControl1_KeyDown(sender As Object, e As KeyEventArgs) Handles TabControl1.KeyDown
        ' KeyData must equal Control plus X exactly, so Ctrl+Shift+X does not open the help.
        If e.KeyData = (Keys.X Or Keys.Control) Then
            System.Diagnostics.Process.Start(Application.StartupPath & "\BiosHelp.chm")
        End If
    End Sub

    Protected Overrides Function ProcessKeyPreview(ByRef m As System.Windows.Forms.Message) As Boolean
        ' &H100 is WM_KEYDOWN; the form sees it before the focused child control does.
        If (m.Msg = &H100) Then
            Dim key As Keys = CType(m.WParam, Keys)
            If (key = Keys.Y) And (My.Computer.Keyboard.CtrlKeyDown) Then
                System.Diagnostics.Process.Start(Application.StartupPath & "\BiosHelp.chm")
                ' Returning True consumes Ctrl+Y so the child control never receives it; every
                ' other key continues to the base handling.
                Return True

            End If

        End If
        Return MyBase.ProcessKeyPreview(m)

    End Function

    Private Sub UEFBtn_MouseDown(sender As Object, e As MouseEventArgs) Handles UEFBtn.MouseDown
        If e.Button = MouseButtons.Right Then
            ' Only a right-button press opens the help here; a left click is handled by
            ' UEFBtn_Click.
            System.Diagnostics.Process.Start(Application.StartupPath & "\BiosHelp.chm")
        End If

    End Sub

    'Form, bileşen listesini temizlemek için dispose yöntemini geçersiz kılar.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Designer components are released only on an explicit dispose, and the Finally block
            ' still runs the base Dispose if that throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
