Public Class PingTests

   <Fact>
   Public Sub PingOfThisMachineReadsAReply()
      Dim p As New PingClient()
      ' The IPv4 socket pings the first IPv4 address.
      p.SetTarget(New IPHostEntry() With {.AddressList = {IPAddress.IPv6Loopback, IPAddress.Loopback}})
      Assert.True(p.Ping() >= 0)
      Assert.Equal("未收到错误。", p.GetResult().StatusText)
      ' The request seen again on the loopback is passed over for the echo reply, type 0 code 0,
      ' and each ping sends the same size, however often it is called.
      p.SetTarget("127.0.0.1")
      For i As Integer = 1 To 40
         Assert.True(p.Ping() >= 0)
         Assert.Equal(0, p.GetResult().StatusCode)
      Next
   End Sub

   <Fact>
   Public Sub AHostThatCannotBeResolvedIsReported()
      Dim p As New PingClient()
      p.SetTarget("no-such-host.invalid")
      Assert.Null(p.GetTarget())
      Assert.Equal(-1L, p.Ping())
      Assert.Equal(32769, p.GetResult().StatusCode)
      Assert.Equal("无法解析目标主机no-such-host.invalid的信息。", p.GetResult().StatusText)
   End Sub

End Class
