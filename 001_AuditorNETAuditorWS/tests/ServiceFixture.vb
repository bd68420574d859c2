Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports AuditorService

''' <summary>
''' Starts the Auditor service stand-in in this process, on a free loopback port.
''' </summary>
Public Class ServiceFixture
    Implements IDisposable

    Public ReadOnly Url As String = "http://127.0.0.1:" & FreePort() & "/"
    Private ReadOnly server As New AuditorServer(Url)

    Public Shared Function FreePort() As Integer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Dispose()
    End Sub

    ''' <summary>
    ''' Starts an async Rx submit and waits for its SubmitSendRxCompleted event.
    ''' </summary>
    Public Shared Function CompleteRx(ByVal service As Auditor, ByVal start As Action) As SubmitSendRxCompletedEventArgs
        Dim args As SubmitSendRxCompletedEventArgs = Nothing
        Dim done As New ManualResetEventSlim
        AddHandler service.SubmitSendRxCompleted, Sub(sender, e)
                                                      args = e
                                                      done.Set()
                                                  End Sub
        start()
        Assert.True(done.Wait(TimeSpan.FromSeconds(30)), "SubmitSendRxCompleted was not raised")
        Return args
    End Function

End Class
