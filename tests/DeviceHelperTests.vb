Imports Xunit
Imports zalmeno.Device.QStation

Public Class DeviceHelperTests

    <Fact>
    Public Sub IsValidIPv4_accepts_four_octets_with_a_unicast_first_octet()
        ' The cases bound the accepted range. A first octet of 223 passes, while 0 and 224 fail.
        ' Three or five octets, an octet above 255 and a non-digit octet also fail.
        Assert.True(IPscanner.IsValidIPv4("192.168.1.2"))
        Assert.True(IPscanner.IsValidIPv4("223.255.255.0"))
        Assert.False(IPscanner.IsValidIPv4(""))
        Assert.False(IPscanner.IsValidIPv4("1.2.3"))
        Assert.False(IPscanner.IsValidIPv4("1.2.3.4.5"))
        Assert.False(IPscanner.IsValidIPv4("0.1.2.3"))
        Assert.False(IPscanner.IsValidIPv4("224.0.0.1"))
        Assert.False(IPscanner.IsValidIPv4("1.2.3.256"))
        Assert.False(IPscanner.IsValidIPv4("1.2.x.4"))
    End Sub

    <Fact>
    Public Sub IsPrivateIP_knows_the_three_private_ranges()
        ' Both edges of the 172 range are checked: second octets 16 and 31 count as private, and
        ' 32 does not. Loopback is not treated as private.
        Assert.True(IPscanner.IsPrivateIP("10.1.2.3"))
        Assert.True(IPscanner.IsPrivateIP("172.16.0.1"))
        Assert.True(IPscanner.IsPrivateIP("172.31.255.1"))
        Assert.False(IPscanner.IsPrivateIP("172.32.0.1"))
        Assert.True(IPscanner.IsPrivateIP("192.168.0.1"))
        Assert.False(IPscanner.IsPrivateIP("192.169.0.1"))
        Assert.False(IPscanner.IsPrivateIP("127.0.0.1"))
    End Sub

    <Fact>
    Public Sub SampleSyncronized_Square()
        ' 46340 squared is 2147395600, just below Integer.MaxValue of 2147483647, so a negative
        ' input close to the largest square that fits in an Integer still gives the exact result.
        Assert.Equal(144, New SampleSyncronized().Square(12))
        Assert.Equal(2147395600, New SampleSyncronized().Square(-46340))
    End Sub

End Class
