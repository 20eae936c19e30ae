' Bilgisayarın IP adreslerini gösterir
Set wmi = GetObject("winmgmts:\\.\root\cimv2")
Set adaptorler = wmi.ExecQuery("Select * From Win32_NetworkAdapterConfiguration Where IPEnabled = True")
metin = ""
For Each adaptor In adaptorler
    For Each adres In adaptor.IPAddress
        metin = metin & adaptor.Description & " : " & adres & vbCrLf
    Next
Next
MsgBox metin, vbInformation, "IP Adresi"
