' Stand-in for the TELLERIOData service, which is not to be had here. Serves the data file named
' by the first argument (default: TELLERIOData.xml beside the program) until it is stopped.
Module Program

    Public Const Address As String = "http://localhost:9595/TELLERIOData/TELLERIODataService.svc"

    Sub Main(ByVal args As String())
        Dim dataFile = If(args.Length > 0, args(0), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TELLERIOData.xml"))
        Using host As New ServiceHost(New TELLERIODataService(IO.Path.GetFullPath(dataFile)), New Uri(Address))
            host.AddServiceEndpoint(GetType(IIBSData), New WSHttpBinding(SecurityMode.None), "")
            host.Open()
            Console.WriteLine("TELLERIOData stand-in serving " & dataFile & " at " & Address)
            Threading.Thread.Sleep(Threading.Timeout.Infinite)
        End Using
    End Sub

End Module
