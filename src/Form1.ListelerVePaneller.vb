' Manages the main form's program list and its sliding panels. The list is filled from an XML
' favourites file (ListeYukle) or from installed-program entries in the registry
' (RegisterdenYukle), and Listeyikaydet writes it back to XML. The selected row's path is kept in
' LblSecilenLink, and double-click or the run menu passes that path to Process.Start. Shared
' fields carry state between steps: VarsayilanYol holds the current XML path, Dsy_mi_Dzn_mi tells
' ListeYukle to take that path from OpenFileDialog1, and SecilenSatir holds the randomly chosen
' row. Five panels open and close through the Balon1 to Balon5 flags and five timers, and the
' remaining link labels start Windows tools.
Imports Microsoft.Win32
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Diagnostics
Imports Microsoft.VisualBasic.Devices
Imports System.Drawing
Imports System.Xml
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "LİSTELER"

#Region "LİSTVİEW KODLARI"
    ''' <summary>
    ''' Starts whatever path ListView1_Click or SatirSec last put in LblSecilenLink, not the clicked
    ''' row directly. A failed start shows the error together with that path.
    ''' </summary>
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Try
            Process.Start(LblSecilenLink.Text)
        Catch Ex As Exception
            MessageBox.Show(Ex.Message & "  " & LblSecilenLink.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Every row is checked, so with several rows selected the last selected one wins. Each run
    ''' fills the path label, the "index - name" label and the preview icon.
    ''' </summary>
    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click

        ' If the icon cannot be extracted, for example because the path no longer exists, Resume
        ' Next lets the labels keep the values already set for that row.
        On Error Resume Next
        Dim fi As ListViewItem
        For i = 0 To ListView1.Items.Count - 1
            fi = ListView1.Items(i)
            If fi.Selected = True Then
                LblSecilenLink.Text = ListView1.Items(i).SubItems(1).Text
                indLbl.Text = i & " - " & ListView1.Items(i).SubItems(0).Text
                LinkPic.Image = System.Drawing.Icon.ExtractAssociatedIcon(ListView1.Items(i).SubItems(1).Text).ToBitmap
            End If

        Next
    End Sub
    ''' <summary>
    ''' A right click switches to Tile view, but only while the box is checked. A middle click
    ''' switches to SmallIcon either way, and a left click is left to the CheckedChanged/Click
    ''' handler.
    ''' </summary>
    Private Sub ChkListView_MouseDown(sender As Object, e As MouseEventArgs) Handles ChkListView.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            If ChkListView.Checked = True Then
                ListView1.View = View.Tile
                ChkListView.Image = ImageLstView.Images("Ayrıntılar.png")
            End If
        End If
        If e.Button = System.Windows.Forms.MouseButtons.Middle Then
            ListView1.View = View.SmallIcon
            ChkListView.Image = ImageLstView.Images("Liste.png")
        End If

        ListView1.Refresh()
    End Sub

    ''' <summary>
    ''' This handler is bound to both CheckedChanged and Click, so one click that toggles the box
    ''' can apply the same view twice. Checked gives Details view and unchecked gives List view,
    ''' each with its matching button image.
    ''' </summary>
    Private Sub ChkListView_CheckedChanged(sender As Object, e As EventArgs) Handles ChkListView.CheckedChanged, ChkListView.Click
        If ChkListView.Checked = True Then
            ListView1.View = View.Details
            ChkListView.Image = ImageLstView.Images("Ayrıntılar.png")
        Else
            ListView1.View = View.List
            ChkListView.Image = ImageLstView.Images("Liste.png")
        End If
        ListView1.Refresh()
    End Sub
    Private Sub FarkliSaklaBtn_Click(sender As Object, e As EventArgs) Handles FarkliSaklaBtn.Click


        ' FarklıSakla replaces this file name with DsyAdiCol.Text before the dialog opens.
        SaveFileDialog1.FileName = My.Settings.XmlFileName
        FarklıSakla()
    End Sub
    ''' <summary>
    ''' The Dsy_Farkli_Sakla flag is raised first. It drops back to False only once Listeyikaydet
    ''' has opened its writer, so a cancelled dialog leaves it True.
    ''' </summary>
    Sub FarklıSakla()
        Dsy_Farkli_Sakla = True
        Try
            SaveFileDialog1.Title = "Favori Dosyanı Farklı Sakla"
            SaveFileDialog1.Filter = "Favoriler Dosyası (*.xml)|*.xml"
            SaveFileDialog1.InitialDirectory = Application.StartupPath & "\XML"
            SaveFileDialog1.FileName = DsyAdiCol.Text
            Dim Sonuc As DialogResult = SaveFileDialog1.ShowDialog()
            If Sonuc = DialogResult.OK Then
                ' Save-as retargets VarsayilanYol, so later plain saves and loads use the newly
                ' chosen file.
                VarsayilanYol = SaveFileDialog1.FileName
                Listeyikaydet()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes every row to VarsayilanYol, overwriting that file. The output is a root ParçaAdı
    ''' element holding one ParçaAdı element per row, each with a ParçaAdı child (the row text) and
    ''' a Yol child (the path in SubItems(1)). ListeYukle reads this shape back.
    ''' </summary>
    Public Sub Listeyikaydet()
        ' The label shows the full target path after any save, not only the file name.
        DsyAdiCol.Text = VarsayilanYol
        Dim xmlYazici As XmlTextWriter = Nothing
        Try

            xmlYazici = New XmlTextWriter(VarsayilanYol, System.Text.Encoding.UTF8)
            Dsy_Farkli_Sakla = False
            With xmlYazici

                .Formatting = Formatting.Indented
                .WriteStartDocument()
                .WriteStartElement("ParçaAdı")


                Dim item As ListViewItem
                ' Every row needs a second column, because SubItems(1) is read for the Yol
                ' element.
                For Each item In ListView1.Items

                    .WriteStartElement("ParçaAdı")
                    .WriteElementString("ParçaAdı", item.Text)
                    .WriteElementString("Yol", item.SubItems(1).Text)
                    .WriteEndElement()
                Next
                .WriteEndElement()
                .WriteEndDocument()
                .Flush()
                ' Close runs inside the With block on success. The Catch closes the writer only
                ' when an exception occurred, so a failed save can leave a partly written file.
                .Close()
            End With
        Catch ex As Exception
            If xmlYazici IsNot Nothing Then xmlYazici.Close()
            Debug.WriteLine(ex.Message)
            MessageBox.Show(ex.Message)
            Debug.WriteLine(ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Rows are removed from the last index down, so removing one row never shifts the index of a
    ''' row still to be visited.
    ''' </summary>
    Private Sub SilBtn_Click(sender As Object, e As EventArgs) Handles SilBtn.Click
        On Error Resume Next
        Dim i As Int32
        For i = ListView1.Items.Count - 1 To 0 Step -1
            ListView1.Items.RemoveAt(i)
        Next
        LinkPic.Image = Nothing
        DsyAdiCol.Text = ""
        indLbl.Text = ""
    End Sub
    ''' <summary>
    ''' Reads the XML with a forward-only reader and keeps the name of the last opened element, so
    ''' each text node is classified by the element it sits in. A row is added only when a Yol text
    ''' arrives, so a record without Yol adds nothing.
    ''' </summary>
    Private Sub ListeYukle()
        Cursor.Current = Cursors.AppStarting
        Dim xmlOkuyucu As XmlTextReader = Nothing
        Try
            ListView1.Items.Clear()
            ' When the open dialog started this load, the path comes from OpenFileDialog1. The
            ' flag is then cleared, so later loads use VarsayilanYol as it stands.
            If Dsy_mi_Dzn_mi = True Then VarsayilanYol = OpenFileDialog1.FileName
            Dsy_mi_Dzn_mi = False
            xmlOkuyucu = New XmlTextReader(VarsayilanYol)
            ' With no resolver, the reader does not fetch DTDs or external entities referenced by
            ' the file.
            xmlOkuyucu.XmlResolver = Nothing
            xmlOkuyucu.MoveToContent()

            Dim elementAdi As String = ""
            Dim satirAcildi As Boolean = True
            Dim li As ListViewItem = Nothing

            While xmlOkuyucu.Read()

                If satirAcildi Then
                    li = New ListViewItem()
                    satirAcildi = False
                End If

                Select Case xmlOkuyucu.NodeType

                    Case XmlNodeType.Element
                        elementAdi = xmlOkuyucu.Name

                    Case XmlNodeType.Text

                        ' Only Yol text adds a row, and the visible text is the file name taken
                        ' from the path, not this ParçaAdı value.
                        If elementAdi = "ParçaAdı" Then
                            li.Text = xmlOkuyucu.Value
                        End If

                        If elementAdi = "Yol" Then

                            Dim sDosyaAdi As String = System.IO.Path.GetFileName(xmlOkuyucu.Value)
                            ' Uninstallers are dropped case-insensitively by file name. For
                            ' example, "unins000.exe" gives "UNINS" as its first five letters, so
                            ' it is skipped, and so are UNWISE.exe, uninstall.exe and
                            ' uninstal.exe.
                            If UCase("UNWISE.exe") = UCase(sDosyaAdi) Or UCase("uninstall.exe") = UCase(sDosyaAdi) Or UCase("uninstal.exe") = UCase(sDosyaAdi) Or UCase("unins") = Mid(UCase(sDosyaAdi), 1, 5) Then

                                Continue While
                            End If

                            ' The new row's image comes from GetIcon with imageList1, and the full
                            ' path goes into SubItems(1), which the click, run and folder handlers
                            ' all read.
                            Dim item As ListViewItem = ListView1.Items.Add(sDosyaAdi, GetIcon(xmlOkuyucu.Value, imageList1))

                            ' intIndex counts the rows added by loads. It is never reset here, so
                            ' it keeps growing across loads.
                            intIndex += 1
                            ' A program that no longer exists keeps its row; only its icon is
                            ' skipped, so the rest of the list still loads.
                            If File.Exists(xmlOkuyucu.Value) Then LinkPic.Image = System.Drawing.Icon.ExtractAssociatedIcon(xmlOkuyucu.Value).ToBitmap
                            item.SubItems.Add(xmlOkuyucu.Value)

                            satirAcildi = True
                        End If

                End Select
            End While
            xmlOkuyucu.Close()
            ' Once loading ends, one random row is selected, so the run button already has a
            ' target.
            SatirSec()
        Catch ex As Exception
            If xmlOkuyucu IsNot Nothing Then xmlOkuyucu.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Selects one random row, scrolls it to the top and copies its path into LblSecilenLink. With
    ''' an empty list it returns before Random.Next is called.
    ''' </summary>
    Private Sub SatirSec()
        On Error Resume Next
        Dim n As Int32
        Dim item As ListViewItem
        Dim Rnd As New Random
        n = ListView1.Items.Count
        If n = 0 Then Exit Sub
        ' Random.Next(max) returns 0 to max-1, so any row from 0 to Count-1 can be picked.
        SecilenSatir = Rnd.Next(ListView1.Items.Count)
        item = ListView1.Items(SecilenSatir)


        item.Selected = True
        ListView1.TopItem = ListView1.Items(SecilenSatir)
        LblSecilenLink.Text = ListView1.Items(SecilenSatir).SubItems(1).Text
        ' Focus is given to the list so the selected row is drawn highlighted.
        ListView1.Focus()
    End Sub
    Private Sub EXEListEkleBtn_Click(sender As Object, e As EventArgs) Handles EXEListEkleBtn.Click

        OpenFileDialog1.Title = "EXE Listesi Ekle"
        OpenFileDialog1.Filter = "Favori EXE Dosyaları (*.xml)|*.xml"
        OpenFileDialog1.InitialDirectory = Application.StartupPath & "\XML"
        OpenFileDialog1.FileName = ""
        Dim Sonuc As DialogResult
        Sonuc = OpenFileDialog1.ShowDialog()

        If Sonuc = DialogResult.OK Then
            Cursor.Current = Cursors.AppStarting
            ' The flag tells ListeYukle to read its path from OpenFileDialog1.FileName, which here
            ' is the same value just stored in VarsayilanYol.
            Dsy_mi_Dzn_mi = True
            VarsayilanYol = OpenFileDialog1.FileName
            ' Only the file name is shown in the label, while VarsayilanYol keeps the full path
            ' for loading and saving.
            DsyAdiCol.Text = System.IO.Path.GetFileName(OpenFileDialog1.FileName)
            ListeYukle()

        End If
    End Sub


    Private Sub RegdenYukleBtn_Click(sender As Object, e As EventArgs) Handles RegdenYukleBtn.Click
        ' PerformClick runs SilBtn's handler first, so registry results replace the list instead
        ' of being appended to it.
        SilBtn.PerformClick()
        RegisterdenYukle()
    End Sub
    ''' <summary>
    ''' Walks each subkey of the machine-wide Uninstall key. Entries that have a DisplayName without
    ''' "Hotfix", "Security Update" or "Update for" are kept (the match is case-sensitive), and a
    ''' kept entry whose DisplayIcon names an existing file is added through DosyalariYukle.
    ''' </summary>
    Sub RegisterdenYukle()
        Cursor.Current = Cursors.AppStarting
        Try
            LinkPic.BringToFront()
            DsyAdiCol.Text = "     HKLM Alt anahtarlarından Alınan "
            Dim regkey As RegistryKey
            Dim sAnaKey As String = "Software\Microsoft\Windows\CurrentVersion\Uninstall"

            Dim sAltKey As RegistryKey
            Dim sIsim, sUninst As String
            Dim bYaz As Boolean

            ' OpenSubKey returns Nothing when the key is missing, and the next line then throws.
            ' The Catch below reports that case.
            regkey = My.Computer.Registry.LocalMachine.OpenSubKey(sAnaKey)
            Dim sAltAnahtarlar As String() = regkey.GetSubKeyNames()
            For Each subkey As String In sAltAnahtarlar
                sAltKey = regkey.OpenSubKey(subkey)
                ' A missing DisplayName gives the empty default, and such entries are skipped
                ' entirely.
                sIsim = sAltKey.GetValue("DisplayName", "")
                If sIsim <> ("") Then
                    bYaz = True
                    If (sIsim.IndexOf("Hotfix") = -1) Then
                    Else
                        bYaz = False
                    End If
                    If (sIsim.IndexOf("Security Update") = -1) Then
                    Else
                        bYaz = False
                    End If
                    If (sIsim.IndexOf("Update for") = -1) Then
                    Else
                        bYaz = False
                    End If
                    If (bYaz) Then
                        sUninst = sAltKey.GetValue("DisplayIcon")
                        ' In VB, comparing a String with Nothing is also true for an empty string,
                        ' so both a missing and an empty DisplayIcon are skipped.
                        If Not sUninst = Nothing Then
                            ' DisplayIcon is used as a file path once its icon index suffix and
                            ' quotes are dropped: "C:\App\a.exe",0 gives C:\App\a.exe.
                            sUninst = System.Text.RegularExpressions.Regex.Replace(sUninst, ",\s*-?\d+$", "").Trim(""""c)
                            If File.Exists(sUninst) Then
                                ' DosyalariYukle skips uninstallers by the icon's file name.
                                'Array Oluştur ve diziyi Listview1`'in içine aktar.
                                DosyalariYukle({sUninst})
                            End If
                        End If

                    End If
                End If
                ' Each subkey is closed before the next is opened, so one handle is held at a time
                ' besides the parent key.
                sAltKey.Close()
            Next
            regkey.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & "Nesne başvurusu bir nesnenin örneğine ayarlanamadı")
        End Try
    End Sub

    Private Sub DsyDznAc_Click(sender As Object, e As EventArgs) Handles DsyDznAc.Click
        Try
            ' FocusedItem is Nothing when no row has focus. The resulting exception is caught and
            ' shown.
            Dim yol As String = ListView1.Items(ListView1.FocusedItem.Index).SubItems(1).Text
            Dim boslukReg As Integer = yol.LastIndexOf("\")
            ' The result keeps everything up to and including the last backslash. For
            ' "C:\App\a.exe" the backslash index is 6, so Mid takes 7 characters and gives
            ' "C:\App\". A path without a backslash gives an empty string.
            Dim yolSon As String = Mid$(ListView1.Items(ListView1.FocusedItem.Index).SubItems(1).Text, 1, boslukReg + 1)
            Process.Start("Explorer", yolSon)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub UygulamayiCalistirMn_Click(sender As Object, e As EventArgs) Handles UygulamayiCalistirMn.Click
        ' The menu reuses the double-click handler, so it also starts the path in LblSecilenLink.
        ListView1_DoubleClick(sender, e)
    End Sub
    Private Sub SatirSilMn_Click(sender As Object, e As EventArgs) Handles SatirSilMn.Click
        ListedenSatırSil()
    End Sub

#End Region

#End Region

#Region "PANELLER"

    ''' <summary>
    ''' The five toggles share one pattern: opening a panel raises its flag and clears the other
    ''' four, so at most one flag is True, and a second call on an open panel clears its own flag.
    ''' Each toggle also enables the panel's timer, which does the actual resizing.
    ''' </summary>
    Private Sub SistemProLbl()
        KynTimer1.Enabled = True
        If Balon1 = False Then
            Balon2 = False
            Balon3 = False
            Balon4 = False
            Balon5 = False
            Balon1 = True
        Else
            Balon1 = False
        End If
    End Sub
    Private Sub DiskİşlemLbl()
        KynTimer2.Enabled = True
        If Balon2 = False Then
            Balon1 = False
            Balon3 = False
            Balon4 = False
            Balon5 = False
            Balon2 = True
        Else
            Balon2 = False
        End If
    End Sub
    Private Sub BileşenHzmLbl()
        KynTimer3.Enabled = True
        If Balon3 = False Then
            Balon1 = False
            Balon2 = False
            Balon4 = False
            Balon5 = False
            Balon3 = True
        Else
            Balon3 = False
        End If
    End Sub
    Private Sub ExeProgramLbl()
        KynTimer4.Enabled = True
        If Balon4 = False Then
            Balon1 = False
            Balon2 = False
            Balon3 = False
            Balon5 = False
            Balon4 = True
        Else
            Balon4 = False
        End If
    End Sub
    Private Sub CplPro()
        KynTimer5.Enabled = True
        If Balon5 = False Then
            Balon1 = False
            Balon2 = False
            Balon3 = False
            Balon4 = False
            Balon5 = True
        Else
            Balon5 = False
        End If
    End Sub

    ''' <summary>
    ''' Panel heights change by PncSüresi per tick, growing while the flag is True and shrinking
    ''' while it is False. Growth stops once the height reaches panelBoyu, so with panelBoyu 200 and
    ''' a step of 20 the panel opens in 10 ticks. This timer waits only for the disk, component and
    ''' EXE panels to be closed, and it snaps the CPL panel to 0 itself.
    ''' </summary>
    Private Sub KynTimer1_Tick(sender As Object, e As EventArgs) Handles KynTimer1.Tick
        If PanelDiskİşleri.Height = 0 And PanelBileşenHzm.Height = 0 And PanelEXEMSCPro.Height = 0 Then
            If Balon1 = True Then
                If PanelCPL.Height > 0 Then
                    PanelCPL.Height = 0
                End If
                If PanelSySPro.Height < panelBoyu Then
                    PanelSySPro.Height = PanelSySPro.Height + PncSüresi
                Else
                End If
            Else
                If PanelSySPro.Height > 0 Then
                    PanelSySPro.Height = PanelSySPro.Height - PncSüresi
                End If
            End If
        End If
    End Sub
    Private Sub KynTimer2_Tick(sender As Object, e As EventArgs) Handles KynTimer2.Tick
        ' Each of the other timers waits until all four other panels have height 0, so a newly
        ' chosen panel starts growing only after the previous one has fully closed.
        If PanelSySPro.Height = 0 And PanelBileşenHzm.Height = 0 And PanelEXEMSCPro.Height = 0 And PanelCPL.Height = 0 Then
            If Balon2 = True Then
                If PanelDiskİşleri.Height < panelBoyu Then
                    PanelDiskİşleri.Height = PanelDiskİşleri.Height + PncSüresi
                Else
                End If
            Else
                If PanelDiskİşleri.Height > 0 Then
                    PanelDiskİşleri.Height = PanelDiskİşleri.Height - PncSüresi
                End If
            End If
        End If
    End Sub
    Private Sub KynTimer3_Tick(sender As Object, e As EventArgs) Handles KynTimer3.Tick
        If PanelSySPro.Height = 0 And PanelDiskİşleri.Height = 0 And PanelEXEMSCPro.Height = 0 And PanelCPL.Height = 0 Then
            If Balon3 = True Then
                If PanelBileşenHzm.Height < panelBoyu Then
                    PanelBileşenHzm.Height = PanelBileşenHzm.Height + PncSüresi
                Else
                End If
            Else
                If PanelBileşenHzm.Height > 0 Then
                    PanelBileşenHzm.Height = PanelBileşenHzm.Height - PncSüresi
                End If
            End If
        End If
    End Sub
    Private Sub KynTimer4_Tick(sender As Object, e As EventArgs) Handles KynTimer4.Tick
        If PanelSySPro.Height = 0 And PanelDiskİşleri.Height = 0 And PanelBileşenHzm.Height = 0 And PanelCPL.Height = 0 Then
            If Balon4 = True Then
                If PanelEXEMSCPro.Height < panelBoyu Then
                    PanelEXEMSCPro.Height = PanelEXEMSCPro.Height + PncSüresi
                Else
                End If
            Else
                If PanelEXEMSCPro.Height > 0 Then
                    PanelEXEMSCPro.Height = PanelEXEMSCPro.Height - PncSüresi
                End If
            End If
        End If
    End Sub
    Private Sub KynTimer5_Tick(sender As Object, e As EventArgs) Handles KynTimer5.Tick
        If PanelSySPro.Height = 0 And PanelDiskİşleri.Height = 0 And PanelBileşenHzm.Height = 0 And PanelEXEMSCPro.Height = 0 Then

            If Balon5 = True Then
                If PanelCPL.Height < panelBoyu Then
                    PanelCPL.Height = PanelCPL.Height + PncSüresi

                End If
            Else
                If PanelCPL.Height > 0 Then
                    PanelCPL.Height = PanelCPL.Height - PncSüresi
                    ' After a shrinking step, a height equal to panelBoyu is set straight to 0.
                    If PanelCPL.Height = panelBoyu Then PanelCPL.Height = 0
                End If
            End If
        End If
    End Sub
    Private Sub LblMnSys_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LblMnSys.LinkClicked
        SistemProLbl()
    End Sub
    Private Sub LblDiskİşlem_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LblDiskİşlem.LinkClicked
        DiskİşlemLbl()
    End Sub
    Private Sub LblBileşenHzm_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LblBileşenHzm.LinkClicked
        BileşenHzmLbl()
    End Sub
    Private Sub ExeProLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles ExeProLinkLbl.LinkClicked
        ExeProgramLbl()
    End Sub
    Private Sub LblCpl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LblCpl.LinkClicked
        CplPro()
    End Sub

#Region "PANEL TOOLTİP MENÜ"
    ''' <summary>
    ''' Hovering over a toolbar item calls the same toggle as clicking its label. Entering the same
    ''' item twice therefore closes the panel it opened.
    ''' </summary>
    Private Sub TsSYSMn_MouseEnter(sender As Object, e As EventArgs) Handles TsSYSMn.MouseEnter
        SistemProLbl()
    End Sub
    Private Sub TsIkonMN_MouseEnter(sender As Object, e As EventArgs) Handles TsIkonMN.MouseEnter
        DiskİşlemLbl()
    End Sub
    Private Sub TsRadioBtnMN_MouseEnter(sender As Object, e As EventArgs) Handles TsRadioBtnMN.MouseEnter
        BileşenHzmLbl()
    End Sub
    Private Sub TsSeçeneklerMN_MouseEnter(sender As Object, e As EventArgs) Handles TsSeçeneklerMN.MouseEnter
        ExeProgramLbl()
    End Sub
    Private Sub TsHkkMN_MouseEnter(sender As Object, e As EventArgs) Handles TsHkkMN.MouseEnter
        CplPro()
    End Sub
    Private Sub ComboTS_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboTS.SelectedIndexChanged
        ' The combo text is converted implicitly into the per-tick step, so a larger value opens
        ' and closes the panels faster.
        PncSüresi = ComboTS.Text
    End Sub
#End Region

#Region "PANELLER ALT YAN GÖRÜNÜM"

    ''' <summary>
    ''' Flipping the check box hands the work to CheckBox1_CheckedChanged, which moves the bar.
    ''' </summary>
    Private Sub CevirBtnMN_Click(sender As Object, e As EventArgs) Handles CevirBtnMN.Click
        If CheckBox1.Checked = False Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Checked docks the toolbar at the bottom with the wider panel widths, and unchecked docks it
    ''' at the top with the narrower widths. The chosen direction is then stored with SaveSetting
    ''' under the "Bar Yönü" key.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            FlowLayoutPanel1.Top = 7
            FlowLayoutPanel1.BringToFront()
            tsUstToolTipBar.Width = 38
            CevirBtnMN.Image = imUstAlt.Images(0)
            tsUstToolTipBar.Dock = DockStyle.Bottom
            tsUstToolTipBar.SendToBack()
            LblVePanelYanBoyu()
        Else
            tsUstToolTipBar.Dock = DockStyle.Top
            CevirBtnMN.Image = imUstAlt.Images(1)
            tsUstToolTipBar.SendToBack()
            FlowLayoutPanel1.Top = 38
            tsUstToolTipBar.Height = 32
            LblVePanelUstBoyu()
        End If
        SaveSetting(Application.ProductName, Application.ProductName, "Bar Yönü", CheckBox1.Checked)
    End Sub

    ''' <summary>
    ''' The bottom-bar layout uses width 491 for all five panels and their five link labels, and
    ''' LblVePanelUstBoyu uses 486 for the top-bar layout. The two methods must list the same
    ''' controls.
    ''' </summary>
    Private Sub LblVePanelYanBoyu()
        PanelSySPro.Width = 491
        PanelDiskİşleri.Width = 491
        PanelBileşenHzm.Width = 491
        PanelEXEMSCPro.Width = 491
        PanelCPL.Width = 491
        LblMnSys.Width = 491
        LblDiskİşlem.Width = 491
        LblBileşenHzm.Width = 491
        ExeProLinkLbl.Width = 491
        LblCpl.Width = 491

    End Sub
    Private Sub LblVePanelUstBoyu()
        PanelSySPro.Width = 486
        PanelDiskİşleri.Width = 486
        PanelBileşenHzm.Width = 486
        PanelEXEMSCPro.Width = 486
        PanelCPL.Width = 486
        LblMnSys.Width = 486
        LblDiskİşlem.Width = 486
        LblBileşenHzm.Width = 486
        ExeProLinkLbl.Width = 486
        LblCpl.Width = 486
    End Sub
    Private Sub KlasörSeçenekleriLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles KlasörSeçenekleriLLbl.LinkClicked
        On Error Resume Next
        ' The shortcut path is placed in DurumLbl.Text before DurumLbl_Click runs, so that handler
        ' sees this text.
        DurumLbl.Text = UygulamaYolu & "\reg\KlasorSecenekleri.lnk"
        DurumLbl_Click(sender, e)

    End Sub
    ''' <summary>
    ''' TaskMngKapalı records the current state: each click calls the opposite CtrAltDelFrm method,
    ''' flips the flag, and updates the label text and indicator pictures to match.
    ''' </summary>
    Private Sub GörevYöneticiLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles GörevYöneticiLLbl.LinkClicked
        If TaskMngKapalı = False Then
            CtrAltDelFrm.TaskMng_KodunuKilitle()
            GörevYöneticiLLbl.Enabled = True
            PictureBox18.Visible = True
            PictureBox18.BringToFront()
            GörevYöneticiLLbl.Text = "Görev Yönetici PASİF"
            TaskMngKapalı = True
        Else
            GörevYöneticiLLbl.Text = "Görev Yönetici AKTİF"
            CtrAltDelFrm.TaskMng_KodunuAc()
            GörevYöneticiLLbl.Enabled = True
            PictureBox18.Visible = False
            PictureBox19.Visible = True
            PictureBox19.BringToFront()
            TaskMngKapalı = False
        End If
    End Sub
    Private Sub LblIPAdresiGör_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles IPAdresiGörLLbl.LinkClicked
        On Error Resume Next
        ' The script runs only when a network connection is reported. Otherwise a message is shown
        ' and nothing starts.
        If My.Computer.Network.IsAvailable = True Then
            DurumLbl.Text = UygulamaYolu & "\reg\IP_Goster.vbs"
            DurumLbl_Click(sender, e)
        Else
            MsgBox("Bilgisayarınız İnternete Bağlı Değil.")
        End If
    End Sub
    Private Sub EkranKlavyesiLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles EkranKlavyesiLLbl.LinkClicked
        On Error Resume Next
        Dim ProcsInfo As New ProcessStartInfo("osk.exe")
        Process.Start(ProcsInfo)
    End Sub

#Region "Denetim Masası Sistem Linkleri"

    ''' <summary>
    ''' The handlers in this region each start one Windows tool. Most pass a bare executable name,
    ''' while WorkFolders uses an absolute System32 path and the user accounts link passes
    ''' "userpasswords" to control. Only some of them catch a start failure and show its message.
    ''' </summary>
    Private Sub SysBilgisiLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SysBilgisiLLbl.LinkClicked
        Dim ProcsInfo As New ProcessStartInfo("msinfo32.exe")
        Process.Start(ProcsInfo)
    End Sub
    Private Sub SysYapılanmaLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SysYapılanmaLLbl.LinkClicked
        Dim ProcsInfo As New ProcessStartInfo("msconfig.exe")
        Process.Start(ProcsInfo)
    End Sub
    Private Sub SysOzDonanımLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SysOzDonanımLLbl.LinkClicked
        Dim ProcsInfo As New ProcessStartInfo("SystemPropertiesHardware.exe")
        Process.Start(ProcsInfo)

    End Sub
    Private Sub UACLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles UACLLbl.LinkClicked
        Dim ProcsInfo As New ProcessStartInfo("UserAccountControlSettings.exe")
        Process.Start(ProcsInfo)
    End Sub
    Private Sub HesapParolaLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles HesapParolaLLbl.LinkClicked
        Try
            Dim ProcsInfo As New ProcessStartInfo("Netplwiz.exe")
            Process.Start(ProcsInfo)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub KullHesaplarıLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles KullHesaplarıLLbl.LinkClicked

        ' This opens the user accounts dialog through the control command with the userpasswords
        ' argument, not through an executable of its own.
        Process.Start("control", "userpasswords")
    End Sub
    Private Sub KonsolLinkLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles KonsolLinkLbl.LinkClicked

        Try
            Dim ProcsInfo As New ProcessStartInfo("mmc.exe")
            Process.Start(ProcsInfo)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub DeoplananParolaLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles DeoplananParolaLLbl.LinkClicked
        Dim ProcsInfo As New ProcessStartInfo("credwiz.exe")
        Process.Start(ProcsInfo)
    End Sub
    Private Sub DiskBirleştirLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles DiskBirleştirLLbl.LinkClicked
        Try
            Process.Start("dfrgui.exe")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub DiskTemizleLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles DiskTemizleLLbl.LinkClicked
        Dim ProcsInfo As New ProcessStartInfo("cleanmgr.exe")
        Process.Start(ProcsInfo)
    End Sub
    Private Sub VerimizleLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles VerimizleLLbl.LinkClicked
        Try
            Dim ProcsInfo As New ProcessStartInfo("perfmon.exe")
            Process.Start(ProcsInfo)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub WnBellekTanılaLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles WnBellekTanılaLLbl.LinkClicked
        Dim ProcsInfo As New ProcessStartInfo("MdSched.exe")
        Process.Start(ProcsInfo)
    End Sub
    Private Sub ErişimKolaylığıLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles ErişimKolaylığıLLbl.LinkClicked
        Dim ProcsInfo As New ProcessStartInfo("Utilman.exe")
        Process.Start(ProcsInfo)
    End Sub
    Private Sub UzaktanErişimLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles UzaktanErişimLLbl.LinkClicked
        Dim ProcsInfo As New ProcessStartInfo("msra.exe")
        Process.Start(ProcsInfo)
    End Sub
    Private Sub CalışmaKlasorlLLb_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles CalışmaKlasorlLLb.LinkClicked
        Dim ProcsInfo As New ProcessStartInfo("C:\windows\system32\WorkFolders.exe")
        Process.Start(ProcsInfo)
    End Sub
    Private Sub BlutoothDsyAktarLLbl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles BlutoothDsyAktarLLbl.LinkClicked
        Try
            ' The name is given without an extension, and a failure is shown in an error box
            ' titled "UygulamaBaşlat".
            Process.Start("fsquirt")
        Catch ex As Exception
            MessageBox.Show("Bir hata oluştu " + Environment.NewLine + ex.Message, "UygulamaBaşlat", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region
#End Region

#End Region
End Class
