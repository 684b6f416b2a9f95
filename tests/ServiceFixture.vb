' Starts the TELLERIOData stand-in on its shipped data for the tests that talk to the service.
Public Class ServiceFixture
    Implements IDisposable

    Private ReadOnly service As Process

    Public Sub New()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TELLERIODataService.exe")
        service = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' It prints one line once it listens.
        service.StandardOutput.ReadLine()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        service.Kill()
        service.Dispose()
    End Sub

End Class

<CollectionDefinition("service")>
Public Class ServiceCollection
    Implements ICollectionFixture(Of ServiceFixture)
End Class
