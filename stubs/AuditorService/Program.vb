' Starts the Auditor service stand-in (see AuditorServer.vb) on the prefix given as the first
' argument, by default http://127.0.0.1:8089/, and serves until the process is stopped.
Imports System.Threading

Module Program

    Sub Main(ByVal args As String())
        Dim prefix As String = If(args.Length > 0, args(0), "http://127.0.0.1:8089/")
        Using server As New AuditorServer(prefix)
            Console.WriteLine("Auditor service stand-in listening on " & prefix)
            Thread.Sleep(Timeout.Infinite)
        End Using
    End Sub

End Module
