''' <summary>
''' Güç işlemleri: Windows'un shutdown.exe ve rundll32.exe araçlarıyla yapılır.
''' </summary>
Module Module1

    Public Sub WinYenidenBaslat()
        Shell("Shutdown -r -t 0")
    End Sub

    Public Sub WinKapat()
        Shell("Shutdown -s -t 0")
    End Sub

    Public Sub WinOturumKapat()
        Shell("Shutdown -l")
    End Sub

    Public Sub LockWorkStation()
        Shell("rundll32.exe user32.dll,LockWorkStation")
    End Sub
End Module
