Imports RalvoTra
Imports System.IO.Ports

Namespace Global.DetectorsPC.Devices

    ''' <summary>
    ''' Modbus RTU master, 9600 8N1. The port is opened for each transaction, one transaction per
    ''' port at a time (mutList). Addresses are 1-based parameter numbers, as in the frame builders.
    ''' </summary>
    Public Class ModbusClass
        Private Const ReplyTimeout As Integer = 400

        Public Function IsSomethingThere(ByVal PortName As String, ByVal Index As Integer) As Boolean
            Try
                ' Any well-formed answer counts, an exception reply included.
                Return Transact(PortName, CreateReadMessageWrap(Index, 1, 1), 7) IsNot Nothing
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function CheckForInstrument(ByVal PortName As String, ByVal Index As Integer, ByRef InstrumentType As String, ByRef Manufacturer As String, ByRef VersionNumber As String, ByRef SerialNumber As String) As Boolean
            Dim found(3) As String
            Try
                For param As Integer = 1 To 4
                    Dim data As Byte() = ReadRegisters(PortName, Index, param, 8)
                    If data Is Nothing Then Return False
                    found(param - 1) = StringFromBytes(data, 0, data.Length).Trim()
                Next
                InstrumentType = found(0)
                Manufacturer = found(1)
                VersionNumber = found(2)
                SerialNumber = found(3)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function areYouthere(ByVal PortName As String, ByVal Index As Integer, ByVal SerialNumber As String) As Boolean
            Try
                Dim data As Byte() = ReadRegisters(PortName, Index, 4, 8)
                Return data IsNot Nothing AndAlso StringFromBytes(data, 0, data.Length).Trim() = SerialNumber.Trim()
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>FC03: the data bytes (MSB first), or Nothing when there is no valid answer.</summary>
        Friend Function ReadRegisters(ByVal PortName As String, ByVal Index As Integer, ByVal Register As Integer, ByVal Count As Integer) As Byte()
            Dim reply As Byte() = Transact(PortName, CreateReadMessageWrap(Index, Register, Count), 5 + 2 * Count)
            If reply Is Nothing OrElse reply(1) <> 3 OrElse reply(2) <> 2 * Count Then Return Nothing
            Return CropArray(reply, 3, 2 * Count)
        End Function

        ''' <summary>FC16 of data.Length \ 2 registers; True when the slave acknowledges.</summary>
        Friend Function WriteRegisters(ByVal PortName As String, ByVal Index As Integer, ByVal Register As Integer, ByVal Data As Byte()) As Boolean
            If Data Is Nothing OrElse Data.Length < 2 Then Return False
            Dim reply As Byte() = Transact(PortName, CreateWriteMessageWrap(Data, Index, Register, Data.Length \ 2), 8)
            Return reply IsNot Nothing AndAlso reply(1) = 16
        End Function

        ''' <summary>
        ''' Unwraps a frame built by CreateRead/WriteMessageWrap (length prefix, pad), sends it and
        ''' returns the reply when its CRC, slave and function code match; Nothing otherwise.
        ''' </summary>
        Private Function Transact(ByVal PortName As String, ByVal Wrapped As Byte(), ByVal ReplyLength As Integer) As Byte()
            Dim portMutex As Threading.Mutex
            SyncLock mutList
                If Not mutList.ContainsKey(PortName) Then mutList.Add(PortName, New Threading.Mutex())
                portMutex = mutList(PortName)
            End SyncLock
            portMutex.WaitOne()
            Try
                Dim request As Byte() = UnwrapFrame(Wrapped)
                Dim reply(ReplyLength - 1) As Byte
                Dim got As Integer = 0
                Using port As New SerialPort(PortName, 9600, Parity.None, 8, StopBits.One)
                    port.ReadTimeout = ReplyTimeout
                    port.WriteTimeout = ReplyTimeout
                    port.Open()
                    port.DiscardInBuffer()
                    port.Write(request, 0, request.Length)
                    ' DataReceived is never raised on Mono: Read blocks until data or ReadTimeout.
                    Do While got < reply.Length
                        got += port.Read(reply, got, reply.Length - got)
                        If got >= 2 AndAlso (reply(1) And &H80) <> 0 AndAlso reply.Length > 5 Then ReDim Preserve reply(4)
                    Loop
                End Using
                If Not CheckCRC(reply) OrElse reply(0) <> request(0) OrElse (reply(1) And &H7F) <> request(1) Then Return Nothing
                Return reply
            Catch ex As Exception
                Return Nothing
            Finally
                portMutex.ReleaseMutex()
            End Try
        End Function

        Friend Shared Function UnwrapFrame(ByVal Wrapped As Byte()) As Byte()
            Return CropArray(Wrapped, 2, Wrapped(0) * 256 + Wrapped(1))
        End Function

        Friend Shared Function CheckCRC(ByVal Frame As Byte()) As Boolean
            If Frame.Length < 4 Then Return False
            Dim crc As Integer = CalculateCRC(CropArray(Frame, 0, Frame.Length - 2))
            Return crc = Frame(Frame.Length - 2) + Frame(Frame.Length - 1) * 256
        End Function
    End Class

End Namespace
