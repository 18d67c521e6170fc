' Stand-in for the QS525 device: starts its SOAP host interface (DeviceHost) until Enter or kill.
' Usage: QS525Host.exe address port [serial] [passphrase]
Module Program
    Sub Main(ByVal args() As String)
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: QS525Host.exe address port [serial] [passphrase]")
            Environment.Exit(2)
        End If
        Dim host As New DeviceHost(args(0), CInt(args(1)), If(args.Length > 2, args(2), "QS525-0001"), If(args.Length > 3, args(3), DeviceHost.DEFAULT_PASSPHRASE))
        host.Log = True
        host.Start()
        Console.WriteLine("QS525 stand-in listening on " & args(0) & ":" & args(1))
        If Console.ReadLine() Is Nothing Then System.Threading.Thread.Sleep(System.Threading.Timeout.Infinite)
        host.Stop()
    End Sub
End Module
