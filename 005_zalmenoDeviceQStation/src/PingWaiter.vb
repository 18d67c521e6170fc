' Pings one address on a background thread and lets the caller poll the outcome through read-only
' properties. start resets the state and launches the thread. DoPing sets Response on success,
' optionally resolves a host name through DNS, and sets Ready when it finishes so pollers know
' when to stop waiting.
Imports System.Threading

Public Class PingWaiter
    ''' <summary>
    ''' The thread is created with the instance, so start can run only once per PingWaiter, because
    ''' starting a started thread throws.
    ''' </summary>
    Private _pingThread As New Thread(AddressOf DoPing)
    Private _ip As New IPInfo
    Private _createhostinfo As Boolean
    Private _ready As Boolean
    Private _response As Boolean
    Private Structure IPInfo
        Public IPAddress As String
        Public HostName As String
    End Structure

    Public Sub start(ByVal endpoint As String, Optional ByVal requestHostInfo As Boolean = False)
        _ready = False
        _response = False
        _ip.IPAddress = endpoint
        _ip.HostName = ""
        _createhostinfo = requestHostInfo

        _pingThread.Start()
    End Sub

    Public ReadOnly Property Ready() As Boolean
        Get
            Return _ready
        End Get
    End Property

    Public ReadOnly Property HostName() As String
        Get
            Return _ip.HostName
        End Get
    End Property
    Public ReadOnly Property IPAddress() As String
        Get
            Return _ip.IPAddress
        End Get
    End Property

    Public ReadOnly Property Response() As Boolean
        Get
            Return _response
        End Get
    End Property

    Private Sub DoPing()
        Dim ping As New System.Net.NetworkInformation.Ping
        Try
            If ping.Send(_ip.IPAddress).Status = Net.NetworkInformation.IPStatus.Success Then
                _ready = True
                _response = True
                If _createhostinfo Then
                    ResolveHostName()
                End If
            End If
        Catch ex As Exception
        Finally
            ' This is set in Finally so that Ready turns True even when Send throws, and Response
            ' then stays False.
            _ready = True
            ping.Dispose()
        End Try
    End Sub
    Private Sub ResolveHostName()
        Try
            Dim ip As System.Net.IPHostEntry
            ip = System.Net.Dns.GetHostEntry(_ip.IPAddress)
            _ip.HostName = ip.HostName

        Catch ex As Exception
            ' A lookup failure raised as SocketException is marked n/a, and any other exception is
            ' marked n/a - error.
            If TypeOf ex Is System.Net.Sockets.SocketException Then
                _ip.HostName = "n/a"
            Else
                _ip.HostName = "n/a - error"
            End If
        End Try
    End Sub
End Class
