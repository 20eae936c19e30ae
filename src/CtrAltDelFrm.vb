Imports Microsoft.Win32

''' <summary>
''' Görev Yöneticisi ilkesi. Form1 bu formu varsayılan örneği üzerinden çağırır
''' (CtrAltDelFrm.TaskMng_KodunuKilitle() gibi); form gösterilmez.
''' </summary>
Public Class CtrAltDelFrm
    Inherits System.Windows.Forms.Form

    Private Const IlkeAnahtari As String = "Software\Microsoft\Windows\CurrentVersion\Policies\System"

    'Görev Yöneticisini kapatır: HKCU\...\Policies\System DisableTaskMgr = 1
    Public Sub TaskMng_KodunuKilitle()
        TaskMgrIlkesi(1)
    End Sub

    'Görev Yöneticisini açar: DisableTaskMgr = 0
    Public Sub TaskMng_KodunuAc()
        TaskMgrIlkesi(0)
    End Sub

    Public Sub TaskMgr_Calistir()
        Process.Start("taskmgr.exe")
    End Sub

    Private Sub TaskMgrIlkesi(deger As Integer)
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(IlkeAnahtari)
            key.SetValue("DisableTaskMgr", deger, RegistryValueKind.DWord)
        End Using
    End Sub
End Class
