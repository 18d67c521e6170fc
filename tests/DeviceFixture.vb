Imports Xunit

''' <summary>
''' QS525 stand-ins on loopback addresses: .1 and .4 take the driver's passphrase, .2 another one,
''' and nothing listens on .3.
''' </summary>
Public Class DeviceFixture
    Implements IDisposable

    Public Const MAIN_IP As String = "127.0.0.1"
    Public Const OTHER_PASSPHRASE_IP As String = "127.0.0.2"
    Public Const SILENT_IP As String = "127.0.0.3"
    Public Const VENDOR_IP As String = "127.0.0.4"
    ''' <summary>
    ''' Only the hosts started in the constructor are kept here, so Dispose stops exactly those. No
    ''' host is created for SILENT_IP, so a connection attempt there finds no listener.
    ''' </summary>
    Private ReadOnly _hosts As New List(Of QS525Host.DeviceHost)

    Public Sub New()
        ' All hosts share one port and differ only in address, serial and passphrase, so each test
        ' picks the behaviour it needs by address alone.
        _hosts.Add(New QS525Host.DeviceHost(MAIN_IP, 1257, "QS525-0001", QS525Host.DeviceHost.DEFAULT_PASSPHRASE))
        _hosts.Add(New QS525Host.DeviceHost(OTHER_PASSPHRASE_IP, 1257, "QS525-0002", "another passphrase"))
        _hosts.Add(New QS525Host.DeviceHost(VENDOR_IP, 1257, "QS525-0004", QS525Host.DeviceHost.DEFAULT_PASSPHRASE))
        _hosts.ForEach(Sub(h) h.Start())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _hosts.ForEach(Sub(h) h.Stop())
    End Sub
End Class

''' <summary>
''' xUnit creates one DeviceFixture for all classes marked with this collection name, so the hosts
''' are started once and disposed after the last of those tests.
''' </summary>
<CollectionDefinition("Device")>
Public Class DeviceCollection
    Implements ICollectionFixture(Of DeviceFixture)
End Class
