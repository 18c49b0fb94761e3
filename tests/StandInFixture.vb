Imports System.IO

' Starts the stand-in DataAccess service from stubs/ for the tests and stops it when they end.
Public Class StandInFixture
    Implements IDisposable

    Private ReadOnly service As Process

    Public Sub New()
        Dim bin As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Dim dll = Path.Combine(bin.Parent.Parent.Parent.Parent.FullName, "stubs", "bin", bin.Parent.Name, "net10.0", "DataAccessStandIn.dll")
        service = Process.Start(New ProcessStartInfo("dotnet", """" & dll & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Reading redirected output asynchronously keeps the pipe drained so the service cannot
        ' block on a full buffer.
        service.BeginOutputReadLine()
        Dim client As New DataAccess()
        ' Polls up to 100 times, 200 ms apart, about 20 seconds in all.
        For attempt = 1 To 100
            Try
                client.GetServerTime()
                Return
            Catch ex As System.Net.WebException
                Threading.Thread.Sleep(200)
            End Try
        Next
        Throw New TimeoutException("The stand-in did not answer at " & client.Url)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        service.Kill()
        ' Waits so the process has exited before disposal returns.
        service.WaitForExit()
    End Sub
End Class

''' <summary>
''' Test classes in the "StandIn" collection share one fixture instance.
''' </summary>
<CollectionDefinition("StandIn")>
Public Class StandInCollection
    Implements ICollectionFixture(Of StandInFixture)
End Class
