Imports rentaVex
Imports Xunit
Imports zalmeno.Device.QStation

''' <summary>
''' Runs only inside the test network namespace that test.sh makes: adapters 192.168.77.1/24 and
''' 192.168.78.1/24, and the QS525 stand-in (serial QS525-0077) at 192.168.77.2.
''' </summary>
<Trait("Category", "Netns")>
Public Class NetworkSearchTests

    ''' <summary>
    ''' The dialog answers pick the adapter with LOCAL_IP, and the search is expected to find the
    ''' device at DEVICE_IP.
    ''' </summary>
    Private Const LOCAL_IP As String = "192.168.77.1"
    Private Const DEVICE_IP As String = "192.168.77.2"

    ''' <summary>
    ''' The number that the adapter prompt lists before the adapter with this address.
    ''' </summary>
    Private Shared Function AdapterNumber(ByVal prompt As String, ByVal ip As String) As String
        ' The prompt may use either line break, so both separators are accepted. The adapter's
        ' number is the first space-separated word on the line just above its "IPv4: " line.
        Dim lines() As String = prompt.Split({vbCrLf, vbLf}, StringSplitOptions.None)
        Dim i As Integer = Array.IndexOf(lines, "IPv4: " & ip)
        Return lines(i - 1).Split(" "c)(0)
    End Function

    <Fact>
    Public Sub AutoResearchIP_finds_the_device_in_the_chosen_adapters_network()
        Dim device As New ComQS525()
        device.SetCulture("en")
        Dim progress As New List(Of Integer)
        AddHandler device.SearchProgessChanged, Sub(p) progress.Add(p)

        ' A prompt listing "IPv4:" lines is the adapter choice and gets LOCAL_IP's number. Every
        ' other input field gets the serial in lower case, which the search still matches.
        Using dialogs As New DialogAnswerer(Function(prompt) If(prompt.Contains("IPv4:"), AdapterNumber(prompt, LOCAL_IP), "qs525-0077"))
            Assert.Equal(DEVICE_IP, device.AutoResearchIP(True))
            ' The four dialogs come in a fixed order: the adapter list, the list of answering
            ' hosts with tab-separated addresses, the serial prompt and the result.
            Assert.Equal(4, dialogs.Texts.Count)
            Assert.Contains("Several network adapters are active:", dialogs.Texts(0))
            Assert.Contains(DEVICE_IP & vbTab, dialogs.Texts(1))
            Assert.Contains(LOCAL_IP & vbTab, dialogs.Texts(1))
            Assert.Contains("Please enter the serial number", dialogs.Texts(2))
            Assert.Contains("The device 'QS525-0077' was found at the address '" & DEVICE_IP & "'", dialogs.Texts(3))
        End Using
        Assert.Equal(5, progress.First())
        ' Progress starts at 5, and its last five reports are 50, 60, 80, 100 and 100, so 100 is
        ' reported twice at the end.
        Assert.Equal({50, 60, 80, 100, 100}, progress.Skip(progress.Count - 5).ToArray())
        Assert.Equal(DEVICE_IP, device.IP)
    End Sub

    <Fact>
    Public Sub IPscanner_lists_the_adapters_and_finds_the_hosts_that_answer()
        Dim scanner As New IPscanner()
        ' Exactly two adapters are active in the namespace, while GetNetworkadapters(False) below
        ' counts one more.
        Assert.Equal(2, scanner.CountActiveNetadapters)
        Dim index As Integer = Array.FindIndex(scanner.ActiveNetadapters, Function(a) a.IPv4Address = LOCAL_IP)
        Assert.True(scanner.SetDefinedNetadapter(index))
        ' Index 2 is out of range for two adapters and is refused with False rather than an
        ' exception.
        Assert.False(scanner.SetDefinedNetadapter(2))
        Assert.Equal(LOCAL_IP, scanner.GetDefinedNetadapter().IPv4Address)
        Assert.Equal(LOCAL_IP, scanner.LocalIP)
        Assert.True(scanner.IsLocalNetworkIP("192.168.77.200"))
        Assert.False(scanner.IsLocalNetworkIP("192.168.78.2"))
        Assert.Equal(2, IPscanner.GetNetworkadapterProperties().Length)
        Assert.Equal(3, IPscanner.GetNetworkadapters(False).Length)
        Assert.Contains("2 possibly active default adapters found!", IPscanner.ShowNetworkadapterProperties())
        Assert.Contains("DNS enabled", IPscanner.ShowNetworkadapterDnsConfiguration())

        Dim progress As New List(Of Integer)
        Dim finished As Boolean = False
        AddHandler scanner.Progress, Sub(p) progress.Add(p)
        AddHandler scanner.Finished, Sub(aborted, hostInfo) finished = Not hostInfo
        ' start returns only after the scan has finished, since finished and ResponseList are
        ' checked straight afterwards without waiting.
        scanner.start()
        Assert.True(finished)
        Assert.Equal({LOCAL_IP, DEVICE_IP}, scanner.ResponseList.OrderBy(Function(ip) ip).ToArray())
        Assert.Null(scanner.ResponseDetailList)
        Assert.Equal(10, progress.First())
        Assert.Equal(100, progress.Last())
    End Sub

End Class
