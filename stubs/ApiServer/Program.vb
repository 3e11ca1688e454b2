' Stand-in for the bank's API server: the console program that runs ApiHost.
Imports System.Threading

Module Program
    Sub Main(args As String())
        Dim port = 8080
        Dim dataFile = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data.json")
        Dim seedFile As String = Nothing
        Dim version = "1.2.6"
        Dim i = 0
        While i < args.Length
            Dim hasValue = i + 1 < args.Length
            Select Case args(i)
                Case "--port" : If hasValue Then port = Integer.Parse(args(i + 1)) : i += 1
                Case "--data" : If hasValue Then dataFile = args(i + 1) : i += 1
                Case "--seed" : If hasValue Then seedFile = args(i + 1) : i += 1
                Case "--version" : If hasValue Then version = args(i + 1) : i += 1
                Case Else
                    Console.WriteLine("Usage: ApiServer [--port N] [--data FILE] [--seed FILE] [--version V]")
                    Return
            End Select
            i += 1
        End While

        Dim host As New ApiHost(port, dataFile, seedFile, version)
        host.Start()
        Console.WriteLine("ApiServer listening on " & host.Address & "api (data: " & Path.GetFullPath(dataFile) & ")")
        If Console.IsInputRedirected Then
            Thread.Sleep(Timeout.Infinite)
        Else
            Console.WriteLine("Press Enter or Ctrl+C to stop.")
            Console.ReadLine()
        End If
        host.Stop()
    End Sub
End Module
