' Stand-in for Windows' explorer, which OblaVik runs as Shell("explorer <address>") to open a web page
' (the price list on 權限過期 OK, the vendor's links). It opens nothing: it appends the address it was
' asked to open, one line per start, to explorer.log in the working directory. Mono's Shell looks the
' program up on PATH by its bare name, so the script explorer beside it runs it; the README's start
' command and the tests put this folder on PATH.
Module Explorer
    Sub Main(args As String())
        IO.File.AppendAllText("explorer.log", String.Join(" ", args) & vbLf)
    End Sub
End Module
