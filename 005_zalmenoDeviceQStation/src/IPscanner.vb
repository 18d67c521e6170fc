Imports System.Net.Sockets
Imports System.Net.Dns
Imports System.Net

''' <summary>
''' Handler for IP-scan events in a local network
''' </summary>
''' <remarks></remarks>
Public Class IPscanner

#Region "Events"
    ''' <summary>
    ''' Scan finished
    ''' </summary>
    ''' <param name="aborted">Scan Canceled / aborted</param>
    ''' <param name="hostInfoCreated">DNS-Info included</param>
    ''' <remarks></remarks>
    Public Event Finished(ByVal aborted As Boolean, ByVal hostInfoCreated As Boolean)
    ''' <summary>
    ''' Current progress of IP-scan (in percent)
    ''' </summary>
    ''' <param name="statusPercent">0-100</param>
    ''' <remarks></remarks>
    Public Event Progress(ByVal statusPercent As Integer)
#End Region

    Private _requestHostInfo As Boolean

    ''' <summary>
    ''' Array with all existing local network adapter
    ''' </summary>
    ''' <remarks></remarks>
    Private _activeNetadapters() As NetworkAdapterProperties
    Private _indexDefinedAdapter As Integer
    Private _localIP As String

    Private _responseList As GenericList
    Private _responseDetailList As GenericList

    ''' <summary>
    ''' Properties local network adapter
    ''' </summary>
    ''' <remarks></remarks>
    Public Structure NetworkAdapterProperties
        Dim Description As String
        Dim IPv4Address As String
        Dim BytesReceived As Long
        Dim BytesSent As Long
    End Structure

    Public Sub New()
        MyBase.New()
        Try
            _activeNetadapters = Nothing
            _indexDefinedAdapter = -1
            _localIP = ""

            ' Exceptions from the adapter search are swallowed so the object can still be created;
            ' LocalIP is then empty.
            Me.AutoSearchLocalIP()
        Catch ex As Exception
            ' do nothing. we are fine, perhaps some other adapter will fire up and call AutoSearchLocalIP
        End Try

        ' Created after the Try so ResponseList and ResponseDetailList always have a list, even
        ' when the search threw.
        _responseDetailList = New GenericList
        _responseList = New GenericList
    End Sub

    ''' <summary>
    ''' Determines the local IP with the highest data throughput (bytesReceived)
    ''' </summary>
    ''' <returns>Priotity PrivateIPs Array of Networkadapters </returns>
    ''' <remarks></remarks>
    Private Function GetLocalIP() As NetworkAdapterProperties()
        Try
            Dim properties() As NetworkAdapterProperties = GetNetworkadapterProperties(True)
            If Not properties Is Nothing Then
                Dim properties_IPv4() As NetworkAdapterProperties
                Dim np, cnt As Integer
                Dim np_IPv4 As NetworkAdapterProperties
                ' Only read after the first private adapter has set it.
                Dim bytesIN As Long = 0
                np = -1

                For cnt = 0 To properties.Count - 1

                    np_IPv4 = properties(cnt)
                    If IsPrivateIP(np_IPv4.IPv4Address) Then

                        ' set default if nothing defined
                        If np < 0 Then
                            bytesIN = np_IPv4.BytesReceived
                            np = cnt

                            ' reset default to adapter with highest traffic
                        ElseIf np_IPv4.BytesReceived > bytesIN Then
                            bytesIN = np_IPv4.BytesReceived
                            np = cnt
                        End If
                    End If
                Next

                ' prioritize IP with current highest traffic on first place
                ReDim properties_IPv4(properties.Count - 1)

                ' np = 0 means the busiest private adapter is already first, and np = -1 means no
                ' private adapter was found. In both cases the list is returned in its original
                ' order.
                If np > 0 Then

                    ' Moves the busiest adapter to the front and keeps the others in their
                    ' relative order. Example: adapters A, B, C with C busiest gives C, A, B.
                    properties_IPv4(0) = properties(np)
                    Dim i, cnt2 As Integer
                    ' Starts at 0 so the first copied adapter lands at index 1, after the busiest
                    ' one.
                    i = 0
                    For cnt2 = 0 To properties.Count - 1
                        If Not cnt2 = np Then
                            i = i + 1
                            properties_IPv4(i) = properties(cnt2)
                        End If
                    Next
                Else
                    properties_IPv4 = properties
                End If

                Return properties_IPv4
            End If
        Catch ex As Exception
            Throw
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' List count of "active" local networkadapters.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Count of network adapter. Check for possible adapter usage</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property CountActiveNetadapters() As Integer
        Get
            If Not _activeNetadapters Is Nothing Then
                Return _activeNetadapters.Count
            End If
            ' 0 when no adapters were detected.
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' All "active" local networkadapter (*hope so*)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ActiveNetadapters() As NetworkAdapterProperties()
        Get
            Return _activeNetadapters
        End Get
    End Property

    ''' <summary>
    ''' Currently defined local networkadapter
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetDefinedNetadapter() As NetworkAdapterProperties
        If Not _activeNetadapters Is Nothing Then
            If _indexDefinedAdapter >= 0 Then
                ' Falling off the end returns an empty structure when no adapter is defined.
                Return _activeNetadapters(_indexDefinedAdapter)
            End If
        End If
    End Function

    ''' <summary>
    ''' Defines the local networkadapter to use
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetDefinedNetadapter(ByVal adapterIndex As Integer) As Boolean
        If Not _activeNetadapters Is Nothing Then
            ' Valid indices are 0 to UBound. The index refers to ActiveNetadapters, which puts the
            ' busiest private adapter first.
            If (adapterIndex >= 0) And (adapterIndex <= UBound(_activeNetadapters)) Then
                _indexDefinedAdapter = adapterIndex
                ' Also changes LocalIP, so the next scan uses this adapter's subnet.
                _localIP = _activeNetadapters(adapterIndex).IPv4Address
                Return True
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' Search for active local IP (first active network adaper)
    ''' </summary>
    ''' <returns>String array of detected, local IP-addresses or Nothing (if the search fails)</returns>
    ''' <remarks></remarks>
    Public Function AutoSearchLocalIP() As String()
        Try
            Dim ips() As String = Nothing

            ' Reset local IP
            _activeNetadapters = Nothing
            ' Reset first so that a failed search leaves no adapter or IP from an earlier run.
            _indexDefinedAdapter = -1
            _localIP = ""


            ' First try: find the default network adapter
            _activeNetadapters = GetLocalIP()
            If Not _activeNetadapters Is Nothing Then

                Dim np As NetworkAdapterProperties
                Dim cnt As Integer = 0
                _indexDefinedAdapter = cnt
                ' After GetLocalIP the busiest private adapter is at index 0, so it becomes the
                ' defined adapter.
                _localIP = _activeNetadapters(0).IPv4Address

                ReDim ips(_activeNetadapters.Count - 1)
                For cnt = 0 To _activeNetadapters.Count - 1
                    np = _activeNetadapters(cnt)
                    ips(cnt) = np.IPv4Address
                Next
                Return ips

            Else

                ' Second try: get any network adapter (need to be set up manually by setting the LocalIP property!)
                Dim entry As IPHostEntry = GetHostEntry(GetHostName())
                ' Fallback when no active adapter with IPv4 was found: takes the first IPv4
                ' address of the host name. _activeNetadapters stays Nothing, so
                ' GetDefinedNetadapter returns an empty structure and SetDefinedNetadapter returns
                ' False.
                For Each ip As IPAddress In entry.AddressList()
                    If ip.AddressFamily = AddressFamily.InterNetwork Then

                        ReDim ips(0)
                        ips(0) = ip.ToString
                        _localIP = ip.ToString
                        Return ips

                    End If
                Next

            End If

        Catch ex As Exception
            Throw
        End Try

        ' Reached when neither adapters nor host IPv4 addresses were found; _localIP stays empty
        ' and start then reports the missing LocalIP.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns is a IPv4 address is valid
    ''' </summary>
    ''' <param name="ipAddress">192.168.1.2</param>
    ''' <returns>True/False</returns>
    ''' <remarks></remarks>
    Public Shared Function IsValidIPv4(ByVal ipAddress As String) As Boolean

        ' A Nothing argument throws here rather than returning False.
        If ipAddress.Length = 0 Then Return False

        Dim octets() As String = ipAddress.Split(".")
        If octets.Count <> 4 Then Return False

        Dim i, cnt As Integer
        For cnt = 0 To 3
            If Int32.TryParse(octets(cnt), i) Then
                If Not (i >= 0 And i <= 255) Then Return False
                ' The first octet must be 1 to 223, so 0.x.x.x and multicast or reserved addresses
                ' from 224 upward are rejected.
                If cnt = 0 And (i = 0 Or i > 223) Then Return False
            Else
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Returns is a IPv4 address is a local network address, depending on the detected IPv4 Address
    ''' </summary>
    ''' <param name="ipAddress">192.168.1.2</param>
    ''' <returns>True/False</returns>
    ''' <remarks></remarks>
    Public Function IsLocalNetworkIP(ByVal ipAddress As String) As Boolean
        ' Returns False while no local IP is known, for example when AutoSearchLocalIP found none.
        If (Me.IsValidIPv4(ipAddress) And _localIP.Length > 0 And Me.IsValidIPv4(_localIP)) Then
            Dim probeIP() As String = ipAddress.Split(".")
            Dim hostIP() As String = _localIP.Split(".")

            If probeIP.Count = 4 And hostIP.Count = 4 Then
                If probeIP(0) = hostIP(0) AndAlso probeIP(1) = hostIP(1) AndAlso probeIP(2) = hostIP(2) Then
                    Return True
                End If
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' Returns is a IPv4 address is a private (*internal*) IP address
    ''' </summary>
    ''' <param name="CheckIP">192.168.1.2</param>
    ''' <returns>True/False</returns>
    ''' <remarks></remarks>
    Public Shared Function IsPrivateIP(ByVal CheckIP As String) As Boolean
        ' The input needs a dot and numeric first and second octets; otherwise Substring or the
        ' conversion throws instead of returning False.
        Dim oct1 As Integer = CType(CheckIP.Substring(0, CheckIP.IndexOf(".")), Integer)
        Dim oct2 As Integer = CType(CheckIP.Split(".")(1), Integer)
        ' Recognizes the private ranges 10.x.x.x, 172.16.x.x to 172.31.x.x and 192.168.x.x.
        ' Everything else, including loopback, returns False.
        Select Case oct1
            Case 10
                Return True
            Case 172
                If oct2 >= 16 And oct2 <= 31 Then
                    Return True
                End If
            Case 192
                If oct2 = 168 Then
                    Return True
                End If
        End Select

        Return False
    End Function

    ''' <summary>
    ''' Returns the addresses of network adapters.
    ''' </summary>
    ''' <returns>String with network adapter names and adresses</returns>
    ''' <remarks></remarks>
    Public Shared Function ShowNetworkadapterDnsConfiguration() As String
        Try
            Dim strOutput As String = ""
            Dim nics() As System.Net.NetworkInformation.NetworkInterface = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
            For Each netwInterface In nics
                Dim props As System.Net.NetworkInformation.IPInterfaceProperties = netwInterface.GetIPProperties()

                strOutput = strOutput & netwInterface.Description & vbCrLf
                strOutput = strOutput & String.Format("  DNS suffix................................. :{0} ", props.DnsSuffix) & vbCrLf
                strOutput = strOutput & String.Format("  DNS enabled ............................. : {0} ", props.IsDnsEnabled.ToString) & vbCrLf
                strOutput = strOutput & String.Format("  Dynamically configured DNS .............. : {0}", props.IsDynamicDnsEnabled.ToString) & vbCrLf

                strOutput = strOutput & vbCrLf
            Next
            Return strOutput

        Catch ex As Exception
            ' Errors are returned as text, so callers cannot tell them apart from a configuration
            ' listing.
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Returns all existing local network adapters
    ''' </summary>
    ''' <param name="onlyActiveAdapters">optional default=True</param>
    ''' <returns>Array NetworkInterface</returns>
    ''' <remarks></remarks>
    Public Shared Function GetNetworkadapters(Optional ByVal onlyActiveAdapters As Boolean = True) _
                As System.Net.NetworkInformation.NetworkInterface()

        Dim activeAdapters() As System.Net.NetworkInformation.NetworkInterface
        Dim adapters() As System.Net.NetworkInformation.NetworkInterface = Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
        activeAdapters = Nothing

        ' Get properties only for active adapters
        If Not onlyActiveAdapters Then
            ' Without the filter every interface is returned, including loopback and tunnels.
            Return adapters
        Else
            Dim cntAdapter As Integer = 0
            If Not adapters Is Nothing Then
                For Each NetAdapter As System.Net.NetworkInformation.NetworkInterface In adapters

                    ' Filter out inactive, secondary and loopback adapters.
                    If NetAdapter.OperationalStatus = Net.NetworkInformation.OperationalStatus.Up And _
                        Not NetAdapter.NetworkInterfaceType = Net.NetworkInformation.NetworkInterfaceType.Tunnel And _
                        Not NetAdapter.NetworkInterfaceType = Net.NetworkInformation.NetworkInterfaceType.Loopback Then

                        ' The first match creates the array, later matches grow it by one. With no
                        ' match the function returns Nothing, not an empty array.
                        If cntAdapter = 0 Then
                            ReDim activeAdapters(cntAdapter)
                        Else
                            ReDim Preserve activeAdapters(cntAdapter)
                        End If

                        activeAdapters(cntAdapter) = NetAdapter
                        cntAdapter = cntAdapter + 1
                    End If

                Next
            End If
        End If
        Return activeAdapters
    End Function


    ''' <summary>
    ''' Returns all existing local network adapter properties
    ''' </summary>
    ''' <param name="onlyActiveAdapters">optional default=True</param>
    ''' <returns>Array NetworkAdapterProperties</returns>
    ''' <remarks></remarks>
    Public Shared Function GetNetworkadapterProperties(Optional ByVal onlyActiveAdapters As Boolean = True) _
            As NetworkAdapterProperties()

        Dim netadapterProperties() As NetworkAdapterProperties = Nothing
        Dim adapters() As System.Net.NetworkInformation.NetworkInterface = GetNetworkadapters(onlyActiveAdapters)

        If Not adapters Is Nothing Then
            Dim cntAdapter As Integer = 0
            For Each NetAdapter As System.Net.NetworkInformation.NetworkInterface In adapters

                ' Adapters without IPv4 are skipped, so indices here do not match those of
                ' GetNetworkadapters.
                If NetAdapter.Supports(System.Net.NetworkInformation.NetworkInterfaceComponent.IPv4) Then
                    Dim adapterProperties As System.Net.NetworkInformation.IPInterfaceProperties = NetAdapter.GetIPProperties()
                    Dim UnicastIPs As Net.NetworkInformation.UnicastIPAddressInformationCollection = adapterProperties.UnicastAddresses

                    If UnicastIPs.Count > 0 Then
                        For Each uIP As Net.NetworkInformation.UnicastIPAddressInformation In UnicastIPs
                            If uIP.Address.AddressFamily = Net.Sockets.AddressFamily.InterNetwork Then

                                If cntAdapter = 0 Then
                                    ReDim netadapterProperties(cntAdapter)
                                Else
                                    ReDim Preserve netadapterProperties(cntAdapter)
                                End If

                                netadapterProperties(cntAdapter).IPv4Address = uIP.Address.ToString
                                netadapterProperties(cntAdapter).Description = NetAdapter.Description
                                netadapterProperties(cntAdapter).BytesReceived = NetAdapter.GetIPv4Statistics.BytesReceived
                                netadapterProperties(cntAdapter).BytesSent = NetAdapter.GetIPv4Statistics.BytesSent
                                cntAdapter = cntAdapter + 1
                                ' Only the first IPv4 address of each adapter is recorded.
                                Exit For
                            End If
                        Next
                    End If
                End If

            Next
        End If
        ' Nothing when no adapter has an IPv4 address.
        Return netadapterProperties
    End Function

    ''' <summary>
    ''' Returns properties of all "active" local networkadapter (*hope so*)
    ''' </summary>
    ''' <returns>Description of the network adapters or error.message</returns>
    ''' <remarks></remarks>
    Public Shared Function ShowNetworkadapterProperties() As String
        Dim out As String = ""
        Dim defaultAdaptersFound As Integer = 0

        Try
            ' Search for adapters that maybe active
            Dim adapters() As System.Net.NetworkInformation.NetworkInterface = GetNetworkadapters(False)
            If Not adapters Is Nothing Then
                For Each NetAdapter As System.Net.NetworkInformation.NetworkInterface In adapters

                    ' Get properties of current adapter
                    Dim adapterProperties As System.Net.NetworkInformation.IPInterfaceProperties = NetAdapter.GetIPProperties()

                    ' Get properties of all unicast IP Addresses of this adapter
                    Dim UnicastIPs As Net.NetworkInformation.UnicastIPAddressInformationCollection = adapterProperties.UnicastAddresses

                    ' Add description and type of this adapter.
                    out = out & NetAdapter.Description & Microsoft.VisualBasic.vbCrLf

                    out = out & "IPv4: "
                    Dim CurrentIP As String = "undefined"
                    If UnicastIPs.Count > 0 Then
                        ' Search ipv4 in list for CurrentIP !
                        For Each uIP As Net.NetworkInformation.UnicastIPAddressInformation In _
                          UnicastIPs
                            If (uIP.Address.AddressFamily = Net.Sockets.AddressFamily.InterNetwork) Then
                                CurrentIP = uIP.Address.ToString()
                                Exit For
                            End If
                        Next
                    End If
                    out = out & CurrentIP & vbCrLf

                    out = out & "Bytes received: " & NetAdapter.GetIPv4Statistics.BytesReceived.ToString & vbCrLf

                    ' somehow qstations seems to have lan1+2 on both ... => Suche default akzeptiert nur 1. Netzwerkkarte ------------
                    If (NetAdapter.OperationalStatus = Net.NetworkInformation.OperationalStatus.Up And _
                        Not NetAdapter.NetworkInterfaceType = Net.NetworkInformation.NetworkInterfaceType.Tunnel And _
                        Not NetAdapter.NetworkInterfaceType = Net.NetworkInformation.NetworkInterfaceType.Loopback _
                        And NetAdapter.Supports(System.Net.NetworkInformation.NetworkInterfaceComponent.IPv4)) Then
                        ' Reuses CurrentIP as the label text; the extra vbCrLf below leaves a
                        ' blank line between adapters.
                        CurrentIP = "(*auto detect active default adapter)" & vbCrLf

                        ' count possible default adapters
                        defaultAdaptersFound = defaultAdaptersFound + 1
                    Else
                        CurrentIP = "(*inactive adapter)" & vbCrLf
                    End If
                    out = out & CurrentIP & vbCrLf
                    ' ------------

                Next

                out = out & defaultAdaptersFound.ToString & " possibly active default adapters found!"

            Else
                out = "No local network adapters found!"
            End If

        Catch ex As Exception
            out = ex.Message
        End Try

        Return out
    End Function

    ''' <summary>
    ''' Run IP scan
    ''' </summary>
    ''' <param name="requestHostInfo">optional default=False. DNS-Resolution of IP address is time-consumption! </param>
    ''' <returns>Returns True (aborted) or False (completed)</returns>
    ''' <remarks></remarks>
    Public Function start(Optional ByVal requestHostInfo As Boolean = False) As Boolean
        Dim aborted As Boolean
        Dim prefix As String = ""
        Dim n As Integer = 0

        Try
            _requestHostInfo = requestHostInfo
            Dim lst As New List(Of PingWaiter)     ' list of all objects that are started here
            Dim ips(255) As PingWaiter
            Dim cnt As Integer = 0


            ' Reset list
            _responseList = New GenericList
            _responseDetailList = New GenericList

            ' get IP part
            If LocalIP.Length <= 0 Then Throw New ArgumentException("Eigenschaft ""LocalIP"" nicht festgelegt.")
            Dim parts() As String = _localIP.Split(".")
            For Each part As String In parts

                ' Break if initial IP (.1) still read
                If n = 3 Then Exit For

                prefix = prefix & part
                prefix = prefix & "."
                n = n + 1
            Next

            ' Signal Scan Initialisation
            RaiseEvent Progress(10)


            ' Start scanning
            For Each ip As PingWaiter In ips
                ' Assigning the loop variable does not store the object in ips. The array only
                ' fixes the count at 256 (ips(255) spans 0 to 255), so lst is what holds the
                ' started pings and is polled below.
                ip = New PingWaiter
                lst.Add(ip)
                ip.start(prefix & cnt, _requestHostInfo)

                cnt = cnt + 1
            Next

            ' Wait for the scan to complete or timeout
            Dim allReady As Boolean = False
            cnt = 0
            ' Polls once a second for at most 8 rounds, so start blocks the calling thread for
            ' about 8 seconds in the worst case. After the initial 10, progress runs 20, 30 ...
            ' 90.
            Do
                cnt = cnt + 1
                Threading.Thread.Sleep(1000)
                allReady = True

                For Each ip As PingWaiter In lst
                    If Not ip.Ready Then
                        allReady = False
                        Exit For
                    End If
                Next

                RaiseEvent Progress((cnt + 1) * 10)
            Loop Until allReady = True Or cnt >= 8

            ' True when at least one ping was still not ready after the last round; the responses
            ' gathered below are then partial.
            aborted = Not allReady

            ' Get the response values
            For Each ip As PingWaiter In lst
                If ip.Response Then

                    ' Collect IPs in GenericList lstIP
                    _responseList.AddItem(ip.IPAddress)

                    ' Detail entries exist only when host names were requested; each is IP, tab,
                    ' host name.
                    If _requestHostInfo Then
                        _responseDetailList.AddItem(ip.IPAddress & vbTab & ip.HostName)
                    End If

                End If
            Next

            ' Scan Completed. Set Progress to max.
            RaiseEvent Progress(100)
            RaiseEvent Finished(aborted, _requestHostInfo)

            lst.Clear()

        Catch ex As Exception
            ' On any exception a message box is shown, Finished is not raised and True (aborted)
            ' is returned.
            aborted = True
            MsgBox(ex.Message)
        End Try
        Return aborted

    End Function

    ''' <summary>
    ''' After scan - returning the local detected local IP
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property LocalIP() As String
        Get
            Return _localIP
        End Get
    End Property

    ''' <summary>
    ''' After scan - returning the found responses
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ResponseList() As String()
        Get
            ' Nothing when no host responded.
            Return _responseList.GetList
        End Get
    End Property

    ''' <summary>
    ''' After scan - Response list with IP and DNS hostname
    ''' </summary>
    ''' <value></value>
    ''' <returns>List with entries of IP, tab and hostname</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ResponseDetailList() As String()
        Get
            Return _responseDetailList.GetList
        End Get
    End Property

    Private Class GenericList
        Private lst() As String
        Private cnt As Integer
        ''' <summary>
        ''' List to collect String values
        ''' </summary>
        ''' <param name="value">Add String to internal tmp List</param>
        ''' <remarks></remarks>
        Public Sub AddItem(ByVal value As String)
            ' ReDim Preserve copies the array on every add, growing it by one element.
            ReDim Preserve lst(cnt)
            lst(cnt) = value
            cnt = cnt + 1
        End Sub

        ''' <summary>
        ''' Get generic list of strings
        ''' </summary>
        ''' <returns>Nothing if the list is empty, else the list</returns>
        ''' <remarks></remarks>
        Public Function GetList() As String()
            ' Returns the internal array itself, not a copy.
            If cnt <= 0 Then Return Nothing Else Return lst
        End Function

        Public Sub New()
            lst = Nothing
            cnt = 0
        End Sub
    End Class

End Class
