' Stand-in for a Modbus slave device, so that the library's masters have something to talk to.
' One unit (address 1) with 100 coils and 100 registers. It answers Modbus TCP on 127.0.0.1:502
' and Modbus ASCII on 127.0.0.1:5020, a plain byte stream that socat bridges to a pseudo-terminal.
' Function codes 1 to 6, 8, 15 and 16; an address outside the table gets exception 02, an unknown
' function exception 01. A request for another unit, or with a bad LRC, gets no reply; a
' broadcast (unit 0) is carried out without a reply. Unit 3 is a slow device on the same table:
' it answers only after 1.5 s.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module ModbusSlave

    Const UnitAddress As Byte = 1
    Const SlowUnitAddress As Byte = 3
    Const TableSize As Integer = 100

    Private Coils(TableSize - 1) As Boolean
    Private Registers(TableSize - 1) As Integer

    Sub Main()

        'Start state: odd coils on, each register holding its own address
        For i As Integer = 0 To TableSize - 1
            Coils(i) = (i Mod 2 = 1)
            Registers(i) = i
        Next

        Listen(502, AddressOf ServeTcp)
        Listen(5020, AddressOf ServeAscii)
        Console.WriteLine("Modbus slave, unit " & UnitAddress & ": TCP on 127.0.0.1:502, ASCII on 127.0.0.1:5020")
        Thread.Sleep(Timeout.Infinite)

    End Sub

    Private Sub Listen(ByVal Port As Integer, ByVal Serve As Action(Of NetworkStream))

        Dim Listener As New TcpListener(IPAddress.Loopback, Port)
        Listener.Start()
        Dim Acceptor As New Thread(
            Sub()
                Do
                    Dim Client As TcpClient = Listener.AcceptTcpClient()
                    Dim Worker As New Thread(
                        Sub()
                            Try
                                Serve(Client.GetStream())
                            Catch err As Exception
                                'The master went away
                            End Try
                            Client.Close()
                        End Sub)
                    Worker.IsBackground = True
                    Worker.Start()
                Loop
            End Sub)
        Acceptor.IsBackground = True
        Acceptor.Start()

    End Sub

    ''' <summary>
    ''' Modbus TCP: a 7-byte header (transaction, protocol, length, unit) and then the PDU.
    ''' </summary>
    Private Sub ServeTcp(ByVal Stream As NetworkStream)

        Dim Header(6) As Byte
        Do While ReadFully(Stream, Header)
            Dim Pdu(Header(4) * 256 + Header(5) - 2) As Byte
            If Not ReadFully(Stream, Pdu) Then Exit Do
            Dim Reply As Byte() = Answer(Header(6), Pdu)
            If Reply IsNot Nothing Then
                Dim Frame(6 + Reply.Length) As Byte
                Array.Copy(Header, Frame, 4)
                Frame(4) = CByte((Reply.Length + 1) \ 256)
                Frame(5) = CByte((Reply.Length + 1) Mod 256)
                Frame(6) = Header(6)
                Array.Copy(Reply, 0, Frame, 7, Reply.Length)
                Stream.Write(Frame, 0, Frame.Length)
            End If
        Loop

    End Sub

    ''' <summary>
    ''' Modbus ASCII: ':' then hex pairs of unit, PDU and LRC, ended by CR LF.
    ''' </summary>
    Private Sub ServeAscii(ByVal Stream As NetworkStream)

        Dim Line As New Text.StringBuilder
        Dim Single1(0) As Byte
        Do While ReadFully(Stream, Single1)
            If Single1(0) = Asc(":") Then Line.Clear()
            If Single1(0) <> 10 Then
                Line.Append(Chr(Single1(0)))
                Continue Do
            End If
            Dim Request As String = Line.ToString().TrimEnd(ControlChars.Cr)
            Line.Clear()
            If Not Request.StartsWith(":") OrElse Request.Length < 7 OrElse Request.Length Mod 2 = 0 Then Continue Do
            Dim Bytes((Request.Length - 1) \ 2 - 1) As Byte
            Try
                For i As Integer = 0 To Bytes.Length - 1
                    Bytes(i) = Convert.ToByte(Request.Substring(1 + 2 * i, 2), 16)
                Next
            Catch err As FormatException
                Continue Do
            End Try
            If Lrc(Bytes, Bytes.Length) <> 0 Then Continue Do
            Dim Pdu(Bytes.Length - 3) As Byte
            Array.Copy(Bytes, 1, Pdu, 0, Pdu.Length)
            Dim Reply As Byte() = Answer(Bytes(0), Pdu)
            If Reply IsNot Nothing Then
                Dim Frame(Reply.Length + 1) As Byte
                Frame(0) = Bytes(0)
                Array.Copy(Reply, 0, Frame, 1, Reply.Length)
                Frame(Frame.Length - 1) = Lrc(Frame, Frame.Length - 1)
                Dim Out As String = ":" & BitConverter.ToString(Frame).Replace("-", "") & vbCrLf
                Dim OutBytes As Byte() = Text.Encoding.ASCII.GetBytes(Out)
                Stream.Write(OutBytes, 0, OutBytes.Length)
            End If
        Loop

    End Sub

    ''' <summary>
    ''' Carries out one request PDU and returns the reply PDU, or Nothing when no reply is due.
    ''' </summary>
    Private Function Answer(ByVal Unit As Byte, ByVal Pdu As Byte()) As Byte()

        If Unit <> UnitAddress And Unit <> SlowUnitAddress And Unit <> 0 Then Return Nothing
        If Unit = SlowUnitAddress Then Thread.Sleep(1500)
        If Pdu.Length < 5 Then Return Nothing

        Dim Func As Byte = Pdu(0)
        Dim First As Integer = Pdu(1) * 256 + Pdu(2)
        Dim Value As Integer = Pdu(3) * 256 + Pdu(4)
        Dim Reply As Byte()

        SyncLock Registers
            Select Case Func

                Case 1, 2 'Read coils, read inputs: packed eight to a byte, lowest first
                    If Value < 1 Or First + Value > TableSize Then Return Refuse(Unit, Func, 2)
                    ReDim Reply(1 + (Value + 7) \ 8)
                    Reply(1) = CByte((Value + 7) \ 8)
                    For i As Integer = 0 To Value - 1
                        If Coils(First + i) Then Reply(2 + i \ 8) = Reply(2 + i \ 8) Or CByte(1 << (i Mod 8))
                    Next

                Case 3, 4 'Read holding registers, read input registers
                    If Value < 1 Or First + Value > TableSize Then Return Refuse(Unit, Func, 2)
                    ReDim Reply(1 + 2 * Value)
                    Reply(1) = CByte(2 * Value)
                    For i As Integer = 0 To Value - 1
                        Reply(2 + 2 * i) = CByte(Registers(First + i) \ 256)
                        Reply(3 + 2 * i) = CByte(Registers(First + i) Mod 256)
                    Next

                Case 5 'Force single coil: FF00 on, 0000 off
                    If First >= TableSize Then Return Refuse(Unit, Func, 2)
                    If Value <> &HFF00 And Value <> 0 Then Return Refuse(Unit, Func, 3)
                    Coils(First) = (Value = &HFF00)
                    Reply = Pdu

                Case 6 'Preset single register
                    If First >= TableSize Then Return Refuse(Unit, Func, 2)
                    Registers(First) = Value
                    Reply = Pdu

                Case 8 'Diagnostic: the sub-function and its data come back as sent
                    Reply = Pdu

                Case 15, 16 'Force multiple coils, preset multiple registers
                    If Value < 1 Or First + Value > TableSize Then Return Refuse(Unit, Func, 2)
                    Dim Needed As Integer = If(Func = 15, (Value + 7) \ 8, 2 * Value)
                    If Pdu.Length < 6 OrElse Pdu(5) < Needed OrElse Pdu.Length < 6 + Pdu(5) Then Return Refuse(Unit, Func, 3)
                    For i As Integer = 0 To Value - 1
                        If Func = 15 Then
                            Coils(First + i) = (Pdu(6 + i \ 8) And (1 << (i Mod 8))) <> 0
                        Else
                            Registers(First + i) = Pdu(6 + 2 * i) * 256 + Pdu(7 + 2 * i)
                        End If
                    Next
                    ReDim Reply(4)
                    Array.Copy(Pdu, Reply, 5)

                Case Else
                    Return Refuse(Unit, Func, 1)

            End Select
        End SyncLock

        Reply(0) = Func
        If Unit = 0 Then Return Nothing
        Return Reply

    End Function

    Private Function Refuse(ByVal Unit As Byte, ByVal Func As Byte, ByVal Code As Byte) As Byte()

        If Unit = 0 Then Return Nothing
        Return New Byte() {CByte(Func Or &H80), Code}

    End Function

    ''' <summary>
    ''' Two's complement of the byte sum of the first Count bytes; 0 over a whole valid frame.
    ''' </summary>
    Private Function Lrc(ByVal Bytes As Byte(), ByVal Count As Integer) As Byte

        Dim Sum As Integer = 0
        For i As Integer = 0 To Count - 1
            Sum = (Sum + Bytes(i)) And &HFF
        Next
        Return CByte((256 - Sum) And &HFF)

    End Function

    Private Function ReadFully(ByVal Stream As NetworkStream, ByVal Buffer As Byte()) As Boolean

        Dim Done As Integer = 0
        Do While Done < Buffer.Length
            Dim Count As Integer = Stream.Read(Buffer, Done, Buffer.Length - Done)
            If Count = 0 Then Return False
            Done += Count
        Loop
        Return True

    End Function

End Module
