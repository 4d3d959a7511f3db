Public Class PingTests

   <Fact>
   Public Sub PingOfThisMachineReadsAReply()
      Dim p As New PingClient()
      p.SetTarget("127.0.0.1")
      Assert.True(p.Ping() >= 0)
      Assert.NotNull(p.GetResult().StatusText)
   End Sub

   <Fact>
   Public Sub AHostThatCannotBeResolvedIsReported()
      Dim p As New PingClient()
      p.SetTarget("no-such-host.invalid")
      Assert.Null(p.GetTarget())
      Assert.Equal(32769, p.GetResult().StatusCode)
      Assert.Equal("无法解析目标主机no-such-host.invalid的信息。", p.GetResult().StatusText)
   End Sub

End Class
