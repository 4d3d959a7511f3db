' Sends one ICMP echo request over a raw IPv4 socket and times the answer. SetTarget resolves a
' host name or takes an IPHostEntry. Ping then builds the packet, fills in its checksum through
' Checksum, sends it, and polls until a reply arrives or the timeout passes. Ping returns the
' elapsed milliseconds or -1. It leaves the outcome in a shared PingReply that GetResult returns:
' the reply's type and code, or status 32769, 32770 or 32772 for the failures it detects.
Imports System.Net
Imports System.Net.Sockets
Imports System.text
Public NotInheritable Class PingClient
    ''' <summary>
    ''' Payload bytes after the 8-byte header; because it is a Byte, it stays within 0 to 255.
    ''' </summary>
    Private packetSize As Byte = 32
    Private receiveTimeout As Long = 500
    ''' <summary>
    ''' A single PingReply is kept across calls, and SetTarget and Ping overwrite its fields. A -1
    ''' for a missing target sets nothing, so the previous status stays in place.
    ''' </summary>
    Private result As PingReply = New PingReply()
    Private localHost As IPHostEntry = System.Net.Dns.GetHostEntry(Dns.GetHostName)
    Private targetHost As IPHostEntry = Nothing
#Region "常规属性"
    ''' <summary>
    ''' 获取ICMP超时时间（默认为500毫秒）
    ''' </summary>
    Public Function GetTimeoutMs() As Long
        Return receiveTimeout
    End Function
    Public Sub SetTimeoutMs(ByVal value As Long)
        receiveTimeout = value
    End Sub
    ''' <summary>
    ''' 获取数据包大小(实际将比设定值大8字节)
    ''' </summary>
    Public Function GetPacketSize() As Byte
        Return packetSize
    End Function
    Public Sub SetPacketSize(ByVal value As Byte)
        packetSize = value
    End Sub
    ''' <summary>
    ''' Both return 0, so the identifier and sequence fields of every request are zero.
    ''' </summary>
    Public Function GetIdentifier() As Byte
        Return 0
    End Function
    Public Function GetSequenceNumber() As Byte
        Return 0
    End Function
    ''' <summary>
    ''' 获取本机IPHostEntry实体
    ''' </summary>
    Public Function GetLocalHost() As IPHostEntry
        Return localHost
    End Function
    ''' <summary>
    ''' 获取目标IPHostEntry实体
    ''' </summary>
    Public Function GetTarget() As Object
        Return targetHost
    End Function
    ''' <summary>
    ''' A string is resolved through DNS, and a failure records status 32769 and clears the target.
    ''' An IPHostEntry is kept as it is, and any other type clears the target without a status.
    ''' Nothing throws, because GetType is called on it.
    ''' </summary>
    Public Sub SetTarget(ByVal value As Object)
        If value.GetType() Is GetType(String) Then
            Try
                targetHost = Dns.GetHostEntry(value)
            Catch ex As Exception
                targetHost = Nothing
                result.StatusCode = 32769
                result.StatusText = "无法解析目标主机" & value & "的信息。"
            End Try

        ElseIf value.GetType() Is GetType(IPHostEntry) Then
            targetHost = CType(value, IPHostEntry)
        Else
            targetHost = Nothing
        End If
    End Sub
#End Region
    Public Function Ping() As Long
        Dim receiveBuffer(255) As Byte
        Dim bytesRead As Integer = 0
        ' Needs a target set through SetTarget; without one, or without an IPv4 address for the
        ' IPv4 socket, Ping returns -1. Only the first IPv4 address is pinged.
        Dim target As IPAddress = If(targetHost Is Nothing, Nothing, Array.Find(targetHost.AddressList, Function(a As IPAddress) a.AddressFamily = AddressFamily.InterNetwork))
        If target Is Nothing Then Return -1
        Dim targetEndPoint As New IPEndPoint(target, 0)
        Dim replyEndPoint As EndPoint = targetEndPoint
        Dim localEndPoint As EndPoint = New IPEndPoint(localHost.AddressList(0), 0)
        ' Adds the 8-byte ICMP header and rounds up to an even size, leaving the stored size as it
        ' is: 32 gives 40.
        Dim packetLength As Integer = GetPacketSize() + 8
        If packetLength Mod 2 = 1 Then packetLength += 1
        Dim sendBuffer(packetLength - 1) As Byte
        ' Type 8 is an echo request. The code byte and the checksum bytes 2 and 3 stay 0, so the
        ' checksum is summed over a zeroed field.
        sendBuffer(0) = 8
        BitConverter.GetBytes(CType(GetIdentifier(), Int16)).CopyTo(sendBuffer, 4)
        BitConverter.GetBytes(CType(GetSequenceNumber(), Int16)).CopyTo(sendBuffer, 6)
        For i As Integer = 8 To packetLength - 1
            ' Byte i holds i Mod 8, so with the default 40 bytes the payload runs 0 through 7 four
            ' times.
            sendBuffer(i) = i Mod 8
        Next
        ' Array elements passed ByRef let Checksum write its result straight into the packet.
        Checksum(sendBuffer, packetLength, sendBuffer(2), sendBuffer(3))
        Dim icmpSocket As Socket = Nothing
        Try
            ' Raw ICMP sockets need administrator rights. A failure here lands in the Catch, which
            ' reports status 32770 with the error's message, and Ping returns -1.
            icmpSocket = New Socket(AddressFamily.InterNetwork, SocketType.Raw, ProtocolType.Icmp)
            icmpSocket.Blocking = True
            icmpSocket.SendTo(sendBuffer, 0, packetLength, SocketFlags.None, targetEndPoint)
            ' Timing starts after the send, so the result measures only the wait for a reply.
            Dim startTime As Integer = Environment.TickCount
            Do
                ' Keeps a Windows Forms UI responsive during the wait, but other UI events can
                ' also run inside Ping.
                System.Windows.Forms.Application.DoEvents()
                ' Waits at most 1 ms for a packet, so the loop keeps to the timeout.
                If icmpSocket.Poll(1000, SelectMode.SelectRead) Then bytesRead = icmpSocket.ReceiveFrom(receiveBuffer, SocketFlags.None, replyEndPoint)
                ' An echo request, such as this one seen again on the loopback, is no answer.
                If bytesRead > 0 AndAlso receiveBuffer(20) = 8 Then bytesRead = 0
            Loop While Not (bytesRead > 0 Or Environment.TickCount - startTime > GetTimeoutMs())
            ' Past the timeout reports status 32772 and returns -1.
            If Environment.TickCount - startTime > GetTimeoutMs() Then
                result.StatusCode = 32772
                result.StatusText = "超时。"
                Return -1
            End If
            Dim endTime As Integer = Environment.TickCount
            If bytesRead > 0 Then
                ' Raw receives include the IPv4 header. With a 20-byte header, byte 20 is the ICMP
                ' type of the reply and byte 21 its code.
                result.StatusCode = receiveBuffer(20) * 256 + receiveBuffer(21)
                Select Case receiveBuffer(20)
                    Case 0
                        result.StatusText = "未收到错误。"
                    Case 1
                        result.StatusText = "目标主机不可达。"
                    Case 2
                        result.StatusText = "目标网络不可达。"
                    Case 3
                        result.StatusText = "网络连接超时。"
                    Case 4
                        result.StatusText = "数据包太大。"
                    Case 5
                        result.StatusText = "错误的源地址。"
                    Case 6
                        result.StatusText = "目标网络不存在或关闭。"
                    Case 7
                        result.StatusText = "目标主机不存在或关闭。"
                    Case 8
                        result.StatusText = "错误的目标网络。"
                    Case 9
                        result.StatusText = "由于过滤，网络管理员关闭了目标主机访问。"
                    Case 10
                        result.StatusText = "由于过滤，网络管理员关闭了目标主机访问。"
                    Case 11
                        result.StatusText = "TOS 值错误。"
                    Case 12
                        result.StatusText = "由于过滤，网络管理员关闭了目标主机访问。"
                    Case 13
                        result.StatusText = "优先权关闭。"
                    Case 14
                        result.StatusText = "主机不存活。"
                    Case 15
                        result.StatusText = "优先权已设定。"
                    Case 16
                        result.StatusText = "优先权可能被撤除。"
                    Case 17
                        result.StatusText = "源于目的网络混乱。"
                    Case 18
                        result.StatusText = "主机查询时网络混乱。"
                    Case 19
                        result.StatusText = "保留响应状态码，退回低优先权。"
                    Case 20
                        result.StatusText = "与远程主机失去联系。"
                    Case 21
                        result.StatusText = "与远程网络失去联系。"
                    Case 22
                        result.StatusText = "与远程网络失去联系。"
                    Case Else
                        result.StatusText = "未知错误或状态。"
                End Select
            End If
            ' A reply within the same tick count gives 0.
            Return endTime - startTime
        Catch ex As Exception
            result.StatusCode = 32770
            result.StatusText = ex.Message
            Return -1
        Finally
            ' Runs on every return path, including the timeout and error returns.
            If icmpSocket IsNot Nothing Then icmpSocket.Close()
        End Try
    End Function
    ''' <summary>
    ''' 获取测试结果数据
    ''' </summary>
    Public Function GetResult() As PingReply
        Return result
    End Function
    ''' <summary>
    ''' Sums the buffer as big-endian 16-bit words, folds carries into the low 16 bits twice, and
    ''' complements the result. The length must be even, as Ping ensures, because data(i + 1) is
    ''' read. For the default packet, 0x0800 plus four times (0x0001 + 0x0203 + 0x0405 + 0x0607)
    ''' gives 0x3840, and its complement yields bytes 199 and 191.
    ''' </summary>
    Private Sub Checksum(ByRef data() As Byte, ByVal length As Integer, ByRef checksumHigh As Byte, ByRef checksumLow As Byte)
        Dim sum As Integer = 0
        For i As Integer = 0 To length - 1 Step 2
            sum += data(i) * 256 + data(i + 1)
        Next
        sum = (sum And 65535) + Fix(sum / 65536)
        sum = sum + CInt(Fix(sum / 65536))
        sum = Not (sum)
        checksumHigh = (sum And 65280) / 256
        checksumLow = sum And 255
    End Sub
    Public Structure PingReply
        Public StatusCode As Integer
        Public StatusText As String
    End Structure
End Class
