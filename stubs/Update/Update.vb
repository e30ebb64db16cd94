' Stand-in for the product's online updater, WelviTixBrokerUpdate.exe, which OblaVik starts from its own
' folder after moving OblaVik.exe into Backup (UpdatetOnline, 軟體更新 OK). It downloads nothing: it records
' its start in WelviTixBrokerUpdate.log beside it and puts Backup/OblaVik.exe back, so the program starts again.
Module Update
    Sub Main()
        Dim Here As String = AppDomain.CurrentDomain.BaseDirectory
        IO.File.AppendAllText(Here & "WelviTixBrokerUpdate.log", Now.ToString("yyyy/MM/dd HH:mm:ss") & " 啟動" & vbLf)
        If IO.File.Exists(Here & "Backup/OblaVik.exe") Then IO.File.Move(Here & "Backup/OblaVik.exe", Here & "OblaVik.exe")
    End Sub
End Module
