' Stand-in for the instrument (a device): a Zalrinex host of type IRmax or ZALRINEX with its plug-in
' iModule, answering as a Modbus RTU slave on a pseudo-terminal it opens itself and links as
' /dev/ttyUSB<n>. The values it holds are set at start or written by the program; it measures nothing.
Imports System.Runtime.InteropServices
Imports System.Text
Imports RalvoTra.CommonFunctions

Module StandIn
    Const Usage = "mono Instrument.exe [--type IRmax|ZALRINEX] [--address 1] [--serial SI000001] [--version V1.05] [--link 0|/dev/ttyUSB0] [--gas 0] [--obscuration 0] [--loop 4] [--host-status 0] [--imodule-status1 0] [--imodule-status2 0]"
    Const O_RDWR = 2, O_NOCTTY = &H100

    Declare Function posix_openpt Lib "libc" (ByVal flags As Integer) As Integer
    Declare Function grantpt Lib "libc" (ByVal fd As Integer) As Integer
    Declare Function unlockpt Lib "libc" (ByVal fd As Integer) As Integer
    Declare Function ptsname Lib "libc" (ByVal fd As Integer) As IntPtr
    Declare Function open Lib "libc" (ByVal path As String, ByVal flags As Integer) As Integer
    Declare Function tcgetattr Lib "libc" (ByVal fd As Integer, <Out> ByVal termios As Byte()) As Integer
    Declare Sub cfmakeraw Lib "libc" (<[In], Out> ByVal termios As Byte())
    Declare Function tcsetattr Lib "libc" (ByVal fd As Integer, ByVal action As Integer, ByVal termios As Byte()) As Integer
    Declare Function read Lib "libc" (ByVal fd As Integer, <Out> ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
    Declare Function write Lib "libc" (ByVal fd As Integer, ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
    Declare Function readlink Lib "libc" (ByVal path As String, <Out> ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
    Declare Function symlink Lib "libc" (ByVal target As String, ByVal link As String) As Integer
    Declare Function unlink Lib "libc" (ByVal path As String) As Integer

    Function Main(ByVal args As String()) As Integer
        Dim o As New Dictionary(Of String, String)
        For i = 0 To args.Length - 1 Step 2
            If i + 1 >= args.Length OrElse Not Usage.Contains("[" & args(i) & " ") Then Return Fail("usage: " & Usage, 2)
            o(args(i)) = args(i + 1)
        Next
        Dim opt = Function(name As String, def As String) If(o.ContainsKey("--" & name), o("--" & name), def)
        Dim word = Function(name As String) As Byte()
                       Dim s = opt(name, "0")
                       Return U32(If(s.StartsWith("0x"), Convert.ToUInt32(s.Substring(2), 16), UInteger.Parse(s)))
                   End Function
        Dim kind = opt("type", "IRmax"), irmax = (kind = "IRmax"), address = CInt(opt("address", "1"))
        Dim serial = opt("serial", "SI000001"), link = opt("link", "0"), gas = CSng(Val(opt("gas", "0")))
        If Not irmax AndAlso kind <> "ZALRINEX" Then Return Fail("usage: " & Usage, 2)
        If link.All(AddressOf Char.IsDigit) Then link = "/dev/ttyUSB" & link

        Dim iModule As New ParamStore(1, New Dictionary(Of Integer, Byte()) From {
            {5, Ascii("IM" & serial, 16)}, {6, Ascii("LSA-940", 16)}, {13, U32(4660)},
            {1701, Sng(20)}, {1703, Sng(40)}, {1705, Sng(60)}, {1707, U16(1)}, {1720, Sng(0)},
            {2002, Ascii("Methane", 16)}, {2004, Sng(100)}})
        ' C data (little-endian fields): levels in % of range, FSD 16 mA (IRmax) or 100 mV per 100 %.
        Dim c = Enumerable.Repeat(CByte(255), 510).ToArray()
        Dim v = If(irmax, {-6.25F, -12.5F, -18.75F, -6.25F, 16, 1, -1.25F, 106.25F}, {-10.0F, -10, -50, -25, 100, 0, -2.5F, 110})
        For i = 0 To 4 : BitConverter.GetBytes(v(i)).CopyTo(c, 4 * i) : Next
        c(20) = CByte(v(5))
        BitConverter.GetBytes(v(6)).CopyTo(c, 22) : BitConverter.GetBytes(v(7)).CopyTo(c, 26)
        BitConverter.GetBytes(300).CopyTo(c, 30) : BitConverter.GetBytes(10.0F).CopyTo(c, 34)
        Ascii("Stand-in configuration", 32).CopyTo(c, 42)
        c(82) = 0 : c(83) = 0 : BitConverter.GetBytes(CShort(20)).CopyTo(c, 84) : c(86) = CByte(address)
        ' I data: UID, decimal places, zero suppression, name, units, calibration level, ambient level.
        Dim d = Enumerable.Repeat(CByte(255), 510).ToArray()
        BitConverter.GetBytes(4660).CopyTo(d, 0) : d(4) = 1 : d(5) = 1
        Ascii("Methane", 16).CopyTo(d, 6) : Ascii("%LEL", 16).CopyTo(d, 22)
        BitConverter.GetBytes(50.0F).CopyTo(d, 38) : BitConverter.GetBytes(0.0F).CopyTo(d, 42)
        Dim host As New ParamStore(address, New Dictionary(Of Integer, Byte()) From {
            {1, Ascii(kind, 16)}, {2, Ascii("Renriren", 16)}, {3, Ascii(opt("version", "V1.05"), 16)}, {4, Ascii(serial, 16)},
            {1001, c}, {1002, d}, {1405, U16(210)}, {1501, Sng(50)}, {1502, U32(0)}, {1503, Ascii("", 16)},
            {1504, U32(0)}, {1505, Ascii("", 16)}, {1601, Sng(gas)}, {1602, Sng(CSng(Val(opt("obscuration", "0"))))},
            {1603, Sng(If(o.ContainsKey("--loop"), CSng(Val(o("--loop"))), If(irmax, 4 + 0.16F * gas, gas)))}, {1604, U16(0)},
            {1605, word("host-status")}, {1606, word("imodule-status1")}, {1607, word("imodule-status2")},
            {2000, New Byte(127) {}}, {2501, U16(0)}, {2502, U16(1)}, {2503, Sng(0)}, {2504, U16(0)},
            {2505, U16(0)}, {2506, U16(-1)}, {2507, Sng(0)}, {2508, Sng(0)}}) With {.IModule = iModule}
        host.Fixed.UnionWith({1, 2, 3, 4, 1304, 1405, 1601, 1602, 1603, 1604, 1605, 1606, 1607, 2505, 2506})

        ' The pseudo-terminal, raw, with its slave end kept open so that reads never fail between the
        ' program's transactions; the link makes it one of the ports Mono lists.
        Dim master = posix_openpt(O_RDWR Or O_NOCTTY)
        If master < 0 OrElse grantpt(master) <> 0 OrElse unlockpt(master) <> 0 Then Return Fail("cannot open a pseudo-terminal")
        Dim pts = Marshal.PtrToStringAnsi(ptsname(master)), slave = open(pts, O_RDWR Or O_NOCTTY), t(511) As Byte
        If slave < 0 OrElse tcgetattr(slave, t) <> 0 Then Return Fail("cannot open " & pts)
        cfmakeraw(t)
        If tcsetattr(slave, 0, t) <> 0 Then Return Fail("cannot set " & pts & " raw")
        If readlink(link, t, New IntPtr(t.Length)).ToInt64() >= 0 Then unlink(link)   ' left by an earlier run
        If symlink(pts, link) <> 0 Then Return Fail("cannot create the link " & link)
        UnlinkOnSignal(link)
        Console.WriteLine("Instrument stand-in ready: {0} at address {1}, serial {2}, on {3} -> {4}", kind, address, serial, link, pts)
        Console.Out.Flush()

        ' Frames end where their function code says (FC03 8 bytes, FC16 9 + byte count); a pause of
        ' more than 100 ms starts a new frame.
        Dim pending As New List(Of Byte), last = Date.MinValue
        Do
            Dim got = CInt(read(master, t, New IntPtr(t.Length)))
            If got <= 0 Then Threading.Thread.Sleep(20) : Continue Do
            If (Now - last).TotalMilliseconds > 100 Then pending.Clear()
            last = Now
            pending.AddRange(t.Take(got))
            Do While pending.Count >= 8
                ' Any function code other than 03 or 16 empties the buffer and gets no reply,
                ' where a Modbus RTU slave answers with exception 01.
                Dim size = If(pending(1) = 3, 8, If(pending(1) = 16, 9 + pending(6), 0))
                If size = 0 Then pending.Clear()
                If pending.Count < size OrElse size = 0 Then Exit Do
                Dim reply = host.Process(pending.Take(size).ToArray())
                pending.RemoveRange(0, size)
                If reply IsNot Nothing Then write(master, reply, New IntPtr(reply.Length))
            Loop
        Loop
    End Function

    ' SIGHUP, SIGINT or SIGTERM remove the link and end the stand-in (Mono's UnixSignal, bound late).
    Sub UnlinkOnSignal(ByVal link As String)
        Dim t = Type.GetType("Mono.Unix.UnixSignal, Mono.Posix, Version=4.0.0.0, Culture=neutral, PublicKeyToken=0738eb9f132ed756")
        If t Is Nothing Then Return
        For Each s In {1, 2, 15}
            Dim u As Object = Activator.CreateInstance(t, [Enum].ToObject(t.Assembly.GetType("Mono.Unix.Native.Signum"), s))
            Dim watch As New Threading.Thread(Sub()
                                                   u.WaitOne()
                                                   unlink(link)
                                                   Environment.Exit(0)
                                               End Sub) With {.IsBackground = True}
            watch.Start()
        Next
    End Sub

    Function Fail(ByVal message As String, Optional ByVal code As Integer = 1) As Integer
        Console.Error.WriteLine(message)
        Return code
    End Function

    Function Ascii(ByVal s As String, ByVal length As Integer) As Byte()
        Return Encoding.ASCII.GetBytes(s.PadRight(length).Substring(0, length))
    End Function

    Function U16(ByVal v As Integer) As Byte()
        Return {CByte((v >> 8) And 255), CByte(v And 255)}
    End Function

    Function U32(ByVal v As UInteger) As Byte()
        Return BitConverter.GetBytes(v).Reverse().ToArray()
    End Function

    Function Sng(ByVal v As Single) As Byte()
        Return BitConverter.GetBytes(v).Reverse().ToArray()
    End Function

    Function ToSng(ByVal b As Byte()) As Single
        Return BitConverter.ToSingle(b.Take(4).Reverse().ToArray(), 0)
    End Function
End Module

' The parameters of one unit (the host, or the iModule behind it), as they travel: MSB first, except
' the raw little-endian C and I data images (1001, 1002).
Class ParamStore
    Const CountDown = 3                                                  ' seconds a zero or calibration takes
    Shared ReadOnly Through As New Dictionary(Of Integer, Integer) From {
        {1401, 2004}, {1402, 1701}, {1403, 1703}, {1404, 1705}, {1406, 13}, {1407, 1707}}
    Public P As Dictionary(Of Integer, Byte())
    Public Fixed As New HashSet(Of Integer)                              ' read-only (host)
    Public Address As Integer
    Public IModule As ParamStore                                         ' set on the host only
    Dim Section, Status As Integer, Erased As Boolean, Deadline As Date

    Sub New(ByVal address As Integer, ByVal params As Dictionary(Of Integer, Byte()))
        Me.Address = address : P = params : Status = 5
        P(1301) = U16(0) : P(1302) = U32(0) : P(1303) = U16(0) : P(1304) = U16(5)
    End Sub

    ' The reply to one RTU frame, or Nothing (silence) for a bad CRC or another slave address.
    Function Process(ByVal f As Byte()) As Byte()
        ' Frames for address 0 are dropped like those for any other address, whereas Modbus RTU
        ' slaves carry out a broadcast write sent to address 0, without replying.
        If f.Length < 8 OrElse f(0) <> Address OrElse
           CalculateCRC(f.Take(f.Length - 2).ToArray()) <> f(f.Length - 2) + 256 * f(f.Length - 1) Then Return Nothing
        Dim p = f(2) * 256 + f(3) + 1, n = f(4) * 256 + f(5), data As Byte() = Nothing, code = If(f(1) = 16, 3, 1)
        If f(1) = 3 Then
            code = Read(p, n, data)
            If code = 0 Then Return Framed(f(0), 3, {CByte(2 * n)}.Concat(data))
        ElseIf f(1) = 16 AndAlso n >= 1 AndAlso f(6) = 2 * n Then
            code = Write(p, f.Skip(7).Take(2 * n).ToArray())
            If code = 0 Then Return Framed(f(0), 16, f.Skip(2).Take(4))
        End If
        Return Framed(f(0), f(1) Or &H80, {CByte(code)})
    End Function

    Function Read(ByVal param As Integer, ByVal n As Integer, ByRef data As Byte()) As Integer
        If IModule IsNot Nothing AndAlso Through.ContainsKey(param) Then Return IModule.Read(Through(param), n, data)
        Dim v As Byte() = Nothing
        Select Case param
            Case 1304 : v = U16(Status)
            Case 2505 : v = U16(If(Now < Deadline, 1, 0))
            Case 2506 : v = U16(If(Deadline = Date.MinValue, -1, Math.Max(0, CInt(Math.Ceiling((Deadline - Now).TotalSeconds)))))
            Case Else : If Not P.TryGetValue(param, v) Then Return 2
        End Select
        If n < 1 OrElse n > 125 OrElse 2 * n > v.Length Then Return 3
        data = v.Take(2 * n).ToArray()
        Return 0
    End Function

    Function Write(ByVal param As Integer, ByVal d As Byte()) As Integer
        Dim v As Byte() = Nothing
        If IModule IsNot Nothing Then
            If Through.ContainsKey(param) Then Return If(param >= 1402 AndAlso param <= 1404, IModule.Write(Through(param), d), 3)
            If Not P.TryGetValue(param, v) Then Return 2
            If Fixed.Contains(param) OrElse d.Length > v.Length OrElse
               ((param = 1001 OrElse param = 1002) AndAlso Not (Erased AndAlso Section = param - 1000)) Then Return 3
        ElseIf Not P.TryGetValue(param, v) OrElse v.Length < d.Length Then
            v = New Byte(d.Length - 1) {} : P(param) = v                     ' the iModule keeps whatever is written
        End If
        Dim w = d(0) * 256 + d(1)
        Select Case param
            Case 1301 : Section = w
            Case 1303
                If w = 1 Then
                    Erased = True : Status = 5
                    If IModule IsNot Nothing AndAlso P.ContainsKey(1000 + Section) Then P(1000 + Section) = Enumerable.Repeat(CByte(255), 510).ToArray()
                ElseIf w = 2 AndAlso Erased Then
                    Erased = False : Status = 4                                 ' the code is kept, not checked
                End If
            Case 2000                                                           ' mailbox to the iModule
                If P(2501)(1) <> 2 Then Return 4
                Dim length = d(0) * 256 + d(1)
                Dim reply = If(length + 2 <= d.Length, IModule.Process(d.Skip(2).Take(length).ToArray()), Nothing)
                d = New Byte(127) {}
                If reply IsNot Nothing Then U16(reply.Length).Concat(reply).ToArray().CopyTo(d, 0)
            Case 2502 : If w < 2 Then d = U16(1)                               ' 0 and 1 both mean normal
            Case 2503 : P(2502) = U16(3)                                        ' a manual level means manual state
            Case 2504
                If w = 7 Then                                                   ' restart
                    If P(1001)(86) >= 1 AndAlso P(1001)(86) <= 247 Then Address = P(1001)(86)
                    P(2501) = U16(0) : P(2502) = U16(1)
                ElseIf w >= 1 AndAlso w <= 4 Then                               ' zero or calibration: passes
                    Deadline = Now.AddSeconds(CountDown)
                End If
            Case 2507, 2508 : d = Sng(ToSng(v) + ToSng(d))                      ' trims accumulate
        End Select
        d.CopyTo(v, 0)
        Return 0
    End Function

    Shared Function Framed(ByVal address As Byte, ByVal fc As Integer, ByVal rest As IEnumerable(Of Byte)) As Byte()
        Dim b = New Byte() {address, CByte(fc)}.Concat(rest).ToArray()
        Dim crc = CalculateCRC(b)
        Return b.Concat({CByte(crc And 255), CByte(crc >> 8)}).ToArray()
    End Function
End Class
