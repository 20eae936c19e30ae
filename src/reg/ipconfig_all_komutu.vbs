' Komut isteminde ipconfig /all çalıştırır; pencere açık kalır
Set kabuk = CreateObject("WScript.Shell")
kabuk.Run "cmd.exe /k ipconfig /all", 1, False
