Imports System.Net
Imports System.Net.Sockets
Imports System.text
Public NotInheritable Class PingClient
    Private mystreaminglen As Byte = 32
    Private myrecivetimeout As Long = 500
    Private myicmpdata As PingReply = New PingReply()
    ''' <summary>
    ''' Resolved once at construction, so a DNS failure here throws from the constructor.
    ''' </summary>
    Private defhostent As IPHostEntry = System.Net.Dns.GetHostEntry(Dns.GetHostName)
    Private _hostent As IPHostEntry = Nothing
#Region "常规属性"
    ''' <summary>
    ''' 获取ICMP超时时间（默认为500毫秒）
    ''' </summary>
    Public Function GetTimeoutMs() As Long
        Return myrecivetimeout
    End Function
    Public Sub SetTimeoutMs(ByVal value As Long)
        myrecivetimeout = value
    End Sub
    ''' <summary>
    ''' 获取数据包大小(实际将比设定值大8字节)
    ''' </summary>
    Public Function GetTtl() As Byte
        Return mystreaminglen
    End Function
    Public Sub SetTtl(ByVal value As Byte)
        mystreaminglen = value
    End Sub
    Public Function GetEchoType() As Byte
        Return 0
    End Function
    Public Function GetEchoCode() As Byte
        Return 0
    End Function
    ''' <summary>
    ''' 获取本机IPHostEntry实体
    ''' </summary>
    Public Function GetLocalHost() As IPHostEntry
        Return defhostent
    End Function
    ''' <summary>
    ''' 获取目标IPHostEntry实体
    ''' </summary>
    Public Function GetTarget() As Object
        Return _hostent
    End Function
    Public Sub SetTarget(ByVal value As Object)
        ' Strings are resolved through DNS, IPHostEntry values are taken as is, and anything else
        ' clears the target. A Nothing argument throws on GetType.
        If value.GetType.ToString.ToLower = "system.string" Then
            Try
                _hostent = Dns.GetHostEntry(value)
            Catch ex As Exception
                _hostent = Nothing
                myicmpdata.StatusCode = 32769
                myicmpdata.StatusText = "无法解析目标主机" & value & "的信息。"
            End Try

        ElseIf value.GetType.ToString.ToLower = "system.net.iphostentry" Then
            _hostent = CType(value, IPHostEntry)
        Else
            _hostent = Nothing
        End If
    End Sub
#End Region
    Public Function Ping() As Long
        Dim mylargebyobj(255) As Byte
        Dim iEndRead As Integer = 0
        ' Needs a target set through SetTarget; without one, or without an IPv4 address for the
        ' IPv4 socket, Ping returns -1. Only the first IPv4 address is pinged.
        Dim target As IPAddress = If(_hostent Is Nothing, Nothing, Array.Find(_hostent.AddressList, Function(a As IPAddress) a.AddressFamily = AddressFamily.InterNetwork))
        If target Is Nothing Then Return -1
        Dim icmprequest As New IPEndPoint(target, 0)
        Dim icmpback As EndPoint = icmprequest
        Dim myIPEndPoint As EndPoint = New IPEndPoint(defhostent.AddressList(0), 0)
        ' Adds the 8-byte ICMP header and rounds up to an even size, leaving the stored size as it
        ' is: 32 gives 40.
        Dim packetlen As Integer = GetTtl() + 8
        If packetlen Mod 2 = 1 Then packetlen += 1
        Dim icmpsendbuff(packetlen - 1) As Byte
        icmpsendbuff(0) = CType(8, Byte)
        ' Bytes 4 to 7 hold the identifier and sequence fields, both written as zero. Bytes 2 and
        ' 3 stay zero until the checksum fills them.
        BitConverter.GetBytes(CType(GetEchoType(), Int16)).CopyTo(icmpsendbuff, 4)
        BitConverter.GetBytes(CType(GetEchoCode(), Int16)).CopyTo(icmpsendbuff, 6)
        For ii As Integer = 8 To packetlen - 1
            icmpsendbuff(ii) = CType(ii Mod 8, Byte)
        Next
        Crc16(icmpsendbuff, packetlen, icmpsendbuff(2), icmpsendbuff(3))
        Dim catosock As Socket = Nothing
        Try
            ' Raw ICMP sockets need administrator rights. A failure here lands in the Catch, which
            ' reports status 32770 with the error's message, and Ping returns -1.
            catosock = New Socket(AddressFamily.InterNetwork, SocketType.Raw, ProtocolType.Icmp)
            catosock.Blocking = True
            catosock.SendTo(icmpsendbuff, 0, packetlen, SocketFlags.None, icmprequest)
            Dim prestarttime As Integer = Environment.TickCount
            Do
                System.Windows.Forms.Application.DoEvents()
                ' Waits at most 1 ms for a packet, so the loop keeps to the timeout.
                If catosock.Poll(1000, SelectMode.SelectRead) Then iEndRead = catosock.ReceiveFrom(mylargebyobj, SocketFlags.None, icmpback)
                ' An echo request, such as this one seen again on the loopback, is no answer.
                If iEndRead > 0 AndAlso mylargebyobj(20) = 8 Then iEndRead = 0
            Loop While Not (iEndRead > 0 Or Environment.TickCount - prestarttime > GetTimeoutMs())
            ' Past the timeout reports status 32772 and returns -1.
            If Environment.TickCount - prestarttime > GetTimeoutMs() Then
                myicmpdata.StatusCode = 32772
                myicmpdata.StatusText = "超时。"
                Return -1
            End If
            Dim poststarttime As Integer = Environment.TickCount
            If iEndRead > 0 Then
                ' Raw receives include the IPv4 header. With a 20-byte header, byte 20 is the ICMP
                ' type of the reply and byte 21 its code.
                myicmpdata.StatusCode = mylargebyobj(20) * 256 + mylargebyobj(21)
                Select Case mylargebyobj(20)
                    Case 0
                        myicmpdata.StatusText = "未收到错误。"
                    Case 1
                        myicmpdata.StatusText = "目标主机不可达。"
                    Case 2
                        myicmpdata.StatusText = "目标网络不可达。"
                    Case 3
                        myicmpdata.StatusText = "网络连接超时。"
                    Case 4
                        myicmpdata.StatusText = "数据包太大。"
                    Case 5
                        myicmpdata.StatusText = "错误的源地址。"
                    Case 6
                        myicmpdata.StatusText = "目标网络不存在或关闭。"
                    Case 7
                        myicmpdata.StatusText = "目标主机不存在或关闭。"
                    Case 8
                        myicmpdata.StatusText = "错误的目标网络。"
                    Case 9
                        myicmpdata.StatusText = "由于过滤，网络管理员关闭了目标主机访问。"
                    Case 10
                        myicmpdata.StatusText = "由于过滤，网络管理员关闭了目标主机访问。"
                    Case 11
                        myicmpdata.StatusText = "TOS 值错误。"
                    Case 12
                        myicmpdata.StatusText = "由于过滤，网络管理员关闭了目标主机访问。"
                    Case 13
                        myicmpdata.StatusText = "优先权关闭。"
                    Case 14
                        myicmpdata.StatusText = "主机不存活。"
                    Case 15
                        myicmpdata.StatusText = "优先权已设定。"
                    Case 16
                        myicmpdata.StatusText = "优先权可能被撤除。"
                    Case 17
                        myicmpdata.StatusText = "源于目的网络混乱。"
                    Case 18
                        myicmpdata.StatusText = "主机查询时网络混乱。"
                    Case 19
                        myicmpdata.StatusText = "保留响应状态码，退回低优先权。"
                    Case 20
                        myicmpdata.StatusText = "与远程主机失去联系。"
                    Case 21
                        myicmpdata.StatusText = "与远程网络失去联系。"
                    Case 22
                        myicmpdata.StatusText = "与远程网络失去联系。"
                    Case Else
                        myicmpdata.StatusText = "未知错误或状态。"
                End Select
            End If
            Return CType(poststarttime - prestarttime, Long)
        Catch ex As Exception
            myicmpdata.StatusCode = 32770
            myicmpdata.StatusText = ex.Message
            Return -1
        Finally
            If catosock IsNot Nothing Then catosock.Close()
        End Try
    End Function
    ''' <summary>
    ''' 获取测试结果数据
    ''' </summary>
    Public Function GetResult() As PingReply
        Return myicmpdata
    End Function
    ''' <summary>
    ''' Ones' complement sum of big-endian 16-bit words with the carries folded back, then inverted.
    ''' The length must be even, or the loop reads past the end.
    ''' </summary>
    Private Sub Crc16(ByRef MyDataArray() As Byte, ByVal MyArrayLen As Integer, ByRef MyDataArrayCRCHi As Byte, ByRef MyDataArrayCRCLo As Byte)
        Dim MyCRC As Integer = 0
        For tmpCRCint As Integer = 0 To MyArrayLen - 1 Step 2
            MyCRC += CInt(MyDataArray(tmpCRCint) * 256 + CType((MyDataArray(tmpCRCint + 1)), Byte))
        Next
        ' Folds the carry bits into the low 16 bits, e.g. 0x1FFFE becomes 0xFFFE + 1 = 0xFFFF. The
        ' second fold catches a carry from this one.
        MyCRC = CType(MyCRC And 65535, Integer) + Fix(MyCRC / 65536)
        MyCRC = MyCRC + CInt(Fix(MyCRC / 65536))
        MyCRC = Not (MyCRC)
        MyDataArrayCRCHi = CType((MyCRC And 65280) / 256, Byte)
        MyDataArrayCRCLo = CType((MyCRC And 255), Byte)
    End Sub
    Public Structure PingReply
        Public StatusCode As Integer
        Public StatusText As String
    End Structure
End Class
