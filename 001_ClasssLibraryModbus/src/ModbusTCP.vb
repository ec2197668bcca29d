Imports System.Net.Sockets
Imports System.Net
Imports System.Windows.Forms


Public Class ModbusTCP
    Inherits Modbus

    ''' <summary>
    ''' Same layout as the ASCII indices, shifted by six for the header at 0-5 (transaction id,
    ''' protocol id, length). The unit address is at index 6.
    ''' </summary>
    Enum ByteLocation As Byte

        AddressByte = 6
        CommandByte = 7
        RegisterByteHigh = 8
        RegisterByteLow = 9

        ReadDataByteCount = 8
        FirstReadDataByte = 9

        WriteDataByteCount = 9
        WriteDataByteHigh = 10
        WriteDataByteLow = 11

        ExceptionByte = 8

    End Enum

    'Variables and classes
    Private _TcpIdentifier As Byte
    Private _IpAddress As String
    ''' <summary>
    ''' 502 is the registered Modbus TCP port.
    ''' </summary>
    Private _TcpPort As Integer = 502
    Private MbTcpnetworkStream As Sockets.NetworkStream
    Private _MbTcpTimeout As Double = 2 'seconds

    ''' <summary>
    ''' TcpClient.Active and TcpClient.Client are protected, and this subclass exposes them.
    ''' </summary>
    Class MyTcpClient : Inherits TcpClient

        Public Function ConnectionActive() As Boolean

            Return MyBase.Active

        End Function

        Public Function GetSocket() As System.Net.Sockets.Socket

            Return MyBase.Client

        End Function

    End Class

    'Properties
    Property IpAddress() As String
        Get
            Return (_IpAddress)
        End Get
        Set(ByVal Value As String)
            _IpAddress = Value
        End Set
    End Property

    'Subs & Functions
    Protected Overrides Sub BuildModbusMessage()

        'The procedures in this sub are described in detail in documentation!!!!!!!!

        Dim LastByteIndex As Integer

        'Define length of the packet. Byte 5 holds the number of bytes which follow it,
        'up to and including the last data byte of the corresponding message.
        Select Case _CommandType
            ' Fixed frames are the 6 header bytes, address, function and four data bytes, so
            ' indices 0 to 11.
            Case                   _
                ModbusCommands.ReadCoilStatus To ModbusCommands.ForceSingleRegister, ModbusCommands.Diagnostic

                'See comments in ModbusASCII when defining Modbus packet length
                LastByteIndex = 11

            ' Multiple writes add a byte count at 12 and D data bytes, 2 a register or 1 for each
            ' 8 coils, ending at 12 + D. Example, three registers: LastByteIndex is 18, giving 19
            ' bytes.
            Case ModbusCommands.ForceMultipleCoils, ModbusCommands.PresetMultipleRegister

                'See comments in ModbusASCII when defining the Modbus packet length
                LastByteIndex = 12 + If(_CommandType = ModbusCommands.ForceMultipleCoils, (_RegisterQuanity + 7) \ 8, 2 * _RegisterQuanity)

        End Select

        ' Every index up to LastByteIndex is rewritten below, so Preserve carries no old bytes into
        ' the frame. A command matching neither Case leaves LastByteIndex at 0, and the writes past
        ' index 0 throw.
        ReDim Preserve _TransmittedPacket(LastByteIndex)

        'Transaction identifier high byte
        _TransmittedPacket(0) = 0

        'Transaction identifier low byte - from 0-255 (wrapped back to 0 again) - this 
        'byte ensures that a response, if any, is matched correctly. Each
        'transmission of data is to increase by one - check here if the byte is 255. If so, reload with zero.
        If _TcpIdentifier = &HFF Then
            ' The identifier persists across calls on this instance, so the first request sends 1
            ' and the count wraps from 255 to 0.
            _TcpIdentifier = 0
        Else
            _TcpIdentifier += 1
        End If

        _TransmittedPacket(1) = _TcpIdentifier

        'Protocol identifier - always 0 for Modbus messages
        _TransmittedPacket(2) = 0
        _TransmittedPacket(3) = 0

        'Length high byte
        _TransmittedPacket(4) = 0

        'TCP/IP has inbuilt error checking - refer to TCP/IP protocol
        'so no need for error packet, etc
        _TransmittedPacket(5) = CByte(LastByteIndex - 5) 'MB end address minus TCP header information (bytes 0-5 inclusisve)
        ' The length above counts this address byte through index LastByteIndex, so
        ' LastByteIndex - 5 bytes, for example 6 for fixed frames. It stays under 256, hence the
        ' zero high byte.
        _TransmittedPacket(6) = System.Convert.ToByte(_Address) 'Modbus address is immediately after the MbTcp "packet length"

        'Function code - immediately after mobus address
        _TransmittedPacket(7) = _CommandType

        'Data section which relates to specific command being executed
        Select Case _CommandType

            Case ModbusCommands.ReadCoilStatus, ModbusCommands.ReadInputStatus, ModbusCommands.ReadHoldingRegisters, ModbusCommands.ReadInputRegisters
                'Add register and register quantity data to raw packet
                _TransmittedPacket(8) = System.Convert.ToByte(_Register \ 256)
                _TransmittedPacket(9) = System.Convert.ToByte(_Register - ((_Register \ 256) * 256))
                _TransmittedPacket(10) = System.Convert.ToByte(_RegisterQuanity \ 256)
                _TransmittedPacket(11) = System.Convert.ToByte(_RegisterQuanity - ((_RegisterQuanity \ 256) * 256))

            Case ModbusCommands.ForceSingleCoil, ModbusCommands.PresetSingleRegister
                'Add register and write data to raw packet
                _TransmittedPacket(8) = System.Convert.ToByte(_Register \ 256)
                _TransmittedPacket(9) = System.Convert.ToByte(_Register - ((_Register \ 256) * 256))

                Dim negative As Boolean
                negative = _WriteData(0) < 0
                ' Negative values become their 16-bit two's complement, written back into
                ' _WriteData. Example: -1 becomes FF FF.
                If negative Then _WriteData(0) += 65536

                _TransmittedPacket(10) = System.Convert.ToByte(_WriteData(0) \ 256)
                _TransmittedPacket(11) = System.Convert.ToByte(_WriteData(0) - ((_WriteData(0) \ 256) * 256))

            Case ModbusCommands.ForceMultipleCoils, ModbusCommands.PresetMultipleRegister
                'Add register, register quanity, write byte count & write data to raw packet
                _TransmittedPacket(8) = System.Convert.ToByte(_Register \ 256)
                _TransmittedPacket(9) = System.Convert.ToByte(_Register - ((_Register \ 256) * 256))
                _TransmittedPacket(10) = System.Convert.ToByte(_RegisterQuanity \ 256)
                _TransmittedPacket(11) = System.Convert.ToByte(_RegisterQuanity - ((_RegisterQuanity \ 256) * 256))
                _TransmittedPacket(12) = System.Convert.ToByte(LastByteIndex - 12)

                Dim negative As Boolean
                For cnt As Integer = 0 To _RegisterQuanity - 1

                    If _CommandType = ModbusCommands.ForceMultipleCoils Then
                        ' Coils are packed eight to a byte, the first coil in the lowest bit, and
                        ' any value but 0 turns a coil on. Each data byte starts from 0.
                        If cnt Mod 8 = 0 Then _TransmittedPacket(cnt \ 8 + 13) = 0
                        If _WriteData(cnt) <> 0 Then _TransmittedPacket(cnt \ 8 + 13) = _TransmittedPacket(cnt \ 8 + 13) Or CByte(1 << (cnt Mod 8))
                        Continue For
                    End If

                    negative = _WriteData(cnt) < 0
                    If negative Then _WriteData(cnt) += 65536

                    'Thereafter, add individual write data bytes
                    _TransmittedPacket(cnt * 2 + 13) = System.Convert.ToByte(_WriteData(cnt) \ 256)
                    _TransmittedPacket(cnt * 2 + 14) = System.Convert.ToByte(_WriteData(cnt) - ((_WriteData(cnt) \ 256) * 256))

                Next
            Case ModbusCommands.Diagnostic

                _TransmittedPacket(8) = System.Convert.ToByte(_SubFunction \ 256)
                _TransmittedPacket(9) = System.Convert.ToByte(_SubFunction - ((_SubFunction \ 256) * 256))

                ' _WriteData(0) is not mapped here, so it must already be 0 to 65535.
                _TransmittedPacket(10) = System.Convert.ToByte(_WriteData(0) \ 256)
                _TransmittedPacket(11) = System.Convert.ToByte(_WriteData(0) - ((_WriteData(0) \ 256) * 256))

        End Select

        'The procedures in this sub are described in detail in documentation!!!!!!!!

    End Sub

    ''' <summary>
    ''' Results set here: 0 full frame received, 1 frame incomplete at the deadline, 6 connection or
    ''' stream error.
    ''' </summary>
    Protected Overrides Sub TransceiveModbusMessage()

        'The procedures in this sub are described in detail in documentation!!!!!!!!

        Dim CurrentTime As Double
        Dim ResponseDeadline As Double

        'Function Used to read data from Modbus slave device via LAN
        Dim ByteLen As Integer
        Dim ByteArray() As Byte
        Dim ByteTcp As Integer
        Dim TcpByteCnt As Integer
        Dim BytesRead As Integer

        'Create byte arrays for temporary and permanent storage of data
        Dim Temp(300) As Byte
        ' Only the low length byte at index 5 is used, so a reply is at most 255 + 6 = 261 bytes,
        ' which fits these buffers. Example: a length of 6 gives 12 bytes.
        ByteArray = New Byte(300) {}

        'Set all counters etc to zero before receiving data packet
        ByteLen = -1
        TcpByteCnt = 0

        'Resize Modbus slave response data packet
        ByteTcp = -1
        ReDim _ReceivedPacket(0)

        'Create NEW TcpClient
        Dim client As New MyTcpClient
        ' Read blocks for up to 10 s, and the _MbTcpTimeout deadline is checked only between
        ' reads. A device that stays silent therefore ends in a read timeout, handled by the outer
        ' Catch as result 6 rather than 1.
        client.ReceiveTimeout = 10000
        client.SendTimeout = 10000

        'Attempt to connect with transfered data - use try & catch if
        'exceptions occur such as;
        '1.   host name unkown
        '2.   PC not connected to LAN
        '3.   Modbus slave device turned off or not connected
        'When an exception occurs, the error text is stored & structure
        'ends after the Catch statement has completed

        Try

            client.Connect(_IpAddress, _TcpPort)
            MbTcpnetworkStream = client.GetStream
            ' Disables Nagle's algorithm so the short request is sent without delay.
            client.NoDelay = True

        Catch err As Exception

            ' Unknown host, no route or refused connection end here as result 6, with the
            ' exception text kept.
            _ErrorMessageText = (System.Convert.ToString(err))
            client.Close()
            _TransactionSuccess = 6
            Exit Sub

        End Try

        'Write data to stream using MbTcpNetworkStream
        Try

            If (MbTcpnetworkStream.CanWrite And MbTcpnetworkStream.CanRead) Then

                MbTcpnetworkStream.Write(_TransmittedPacket, 0, _TransmittedPacket.Length)

                'Wait for response & time out if it does not occur

                ResponseDeadline = GetCurrentTime(CurrentTime) + _MbTcpTimeout
                ' One byte per Read means TcpByteCnt reaches exactly 6 before ByteLen is set, so
                ' reading never goes past the frame. A length field of 0 ends the loop at 6 bytes,
                ' and decoding then rejects the reply as too short. If the peer closes, Read
                ' returns 0 and the loop spins until the deadline, giving result 1.
                Do While GetCurrentTime(CurrentTime) < ResponseDeadline And Not (TcpByteCnt = ByteLen)

                    'Use a do loop to continually read stream until data
                    'has been put into the array - a count with CounterInt
                    BytesRead = MbTcpnetworkStream.Read(Temp, 0, 1)
                    TcpByteCnt += BytesRead

                    For CounterInt As Integer = 0 To BytesRead - 1

                        ByteTcp += 1
                        ByteArray(ByteTcp) = Temp(CounterInt)

                    Next

                    'Once in the above DO loop, wait for the correct number
                    'of bytes to arrive before exiting the loop & moving
                    'on to convert data. To do this, the length of the received
                    'array must be evaluated. After 6 bytes, "MbTcpVarDataPacketLengthLow"
                    'can be used to calculate total number of expected bytes
                    If TcpByteCnt >= 6 And ByteLen = -1 Then
                        'Find varibale Modbus packet length - note that this is the
                        'complete packet length which includes 6 bytes before the data
                        'packet begins. For this reason an additional 6 bytes are added
                        ByteLen = ByteArray(5) + 6
                    End If

                Loop

                'If the expected number of bytes have been received then
                'continue - otherwise flag a failure to receive
                'any data (also a time-out)
                If TcpByteCnt = ByteLen Then

                    'Redim ByteArray to remove unwanted bytes
                    ReDim Preserve ByteArray((ByteLen - 1))
                    'Format array to be returned
                    ReDim _ReceivedPacket((ByteLen - 1))
                    _ReceivedPacket = ByteArray

                    _TransactionSuccess = 0

                Else

                    _TransactionSuccess = 1

                End If

            Else

                If MbTcpnetworkStream.CanRead = False Then

                    client.Close()
                    MbTcpnetworkStream.Close()

                ElseIf MbTcpnetworkStream.CanWrite = False Then

                    client.Close()
                    MbTcpnetworkStream.Close()

                End If

            End If

            'Close connection with server
            client.Close()
            'Close network stream
            MbTcpnetworkStream.Close()

        Catch err As Exception

            ' Errors after connecting, including read timeouts, show a message box and set result
            ' 6.
            MessageBox.Show(System.Convert.ToString(err))
            client.Close()
            MbTcpnetworkStream.Close()
            _TransactionSuccess = 6

        End Try

    End Sub

    Protected Overrides Sub DecodeModbusMessage()

        'The procedures in this sub are described in detail in documentation!!!!!!!!

        Dim counter As Integer
        Dim ReadDataCounter As Integer
        Dim FirstReadDataByte As Integer
        Dim LastStatusDataByte As Integer
        Dim LastRegisterDataByte As Integer

        'Redim _ReadData to default ByteListenError
        ReDim _ReadData(0)
        ' -99999 marks that no data was decoded, and it remains after any early exit.
        _ReadData(0) = -99999

        ' Fewer than 8 bytes cannot hold the address and function at indices 6 and 7.
        If _ReceivedPacket.Length < 8 Then
            _TransactionSuccess = 5
            Exit Sub
        End If

        'Check address
        If _ReceivedPacket(ByteLocation.AddressByte) <> _Address Then
            _TransactionSuccess = 4
            Exit Sub
        End If

        'Check function field
        If ((_ReceivedPacket(ByteLocation.CommandByte) And &H80) = 0) Then

            'Normal (no exception) response - proceed with decoding data
            Select Case _ReceivedPacket(ByteLocation.CommandByte)

                Case ModbusCommands.ReadCoilStatus, ModbusCommands.ReadInputStatus
                    'Load data into readdata variable & ensure array is sufficiently
                    'large to accommodate data

                    FirstReadDataByte = ByteLocation.FirstReadDataByte
                    ' Example: a byte count of 2 gives data indices 9 and 10.
                    LastStatusDataByte = _ReceivedPacket(ByteLocation.ReadDataByteCount) + ByteLocation.FirstReadDataByte - 1

                    If LastStatusDataByte > UBound(_ReceivedPacket) Then
                        _TransactionSuccess = 5
                        Exit Sub
                    End If

                    For ReadDataCounter = FirstReadDataByte To LastStatusDataByte

                        ReDim Preserve _ReadData(counter)
                        _ReadData(counter) = _ReceivedPacket(ReadDataCounter)
                        counter += 1

                    Next

                Case ModbusCommands.ReadHoldingRegisters, ModbusCommands.ReadInputRegisters
                    'Load data into readdata variable & ensure array is sufficiently
                    'large to accommodate data

                    FirstReadDataByte = ByteLocation.FirstReadDataByte
                    LastRegisterDataByte = System.Convert.ToInt16(_ReceivedPacket(ByteLocation.ReadDataByteCount)) + ByteLocation.FirstReadDataByte - 1

                    ' An odd byte count is rounded up to whole registers. Example: a count of 3
                    ' gives a last index of 11, but the loop also reads 12, so index 12 must
                    ' exist.
                    If FirstReadDataByte + ((LastRegisterDataByte - FirstReadDataByte + 2) \ 2) * 2 - 1 > UBound(_ReceivedPacket) Then
                        _TransactionSuccess = 5
                        Exit Sub
                    End If

                    For ReadDataCounter = FirstReadDataByte To LastRegisterDataByte Step 2

                        ReDim Preserve _ReadData(counter)
                        ' The big-endian word is read as signed 16-bit, so FF FE is stored as -2.
                        _ReadData(counter) = _ReceivedPacket(ReadDataCounter) * 256 + _ReceivedPacket(ReadDataCounter + 1)
                        If _ReadData(counter) > 32767 Then
                            _ReadData(counter) -= 65536
                        End If
                        counter += 1

                    Next

                Case ModbusCommands.ForceSingleCoil, ModbusCommands.PresetSingleRegister
                    'Load response for writing to registers
                    If UBound(_ReceivedPacket) < ByteLocation.WriteDataByteLow Then
                        _TransactionSuccess = 5
                        Exit Sub
                    End If
                    ' Single writes echo the value written, returned signed.
                    _WriteResponse = _ReceivedPacket(ByteLocation.WriteDataByteHigh) * 256 + _ReceivedPacket(ByteLocation.WriteDataByteLow)

                    If _WriteResponse > 32767 Then
                        _WriteResponse -= 65536
                    End If

                Case ModbusCommands.ForceMultipleCoils, ModbusCommands.PresetMultipleRegister
                    'Load response for writing to registers
                    If UBound(_ReceivedPacket) < ByteLocation.WriteDataByteLow Then
                        _TransactionSuccess = 5
                        Exit Sub
                    End If
                    ' Bytes 10-11 hold the quantity written, kept unsigned.
                    _WriteResponse = _ReceivedPacket(ByteLocation.WriteDataByteHigh) * 256 + _ReceivedPacket(ByteLocation.WriteDataByteLow)

                Case ModbusCommands.Diagnostic
                    'Load response for diagnostics
                    If UBound(_ReceivedPacket) < ByteLocation.WriteDataByteLow Then
                        _TransactionSuccess = 5
                        Exit Sub
                    End If
                    ' The echoed diagnostic data word is kept unsigned.
                    _DiagnosticResponse = _ReceivedPacket(ByteLocation.WriteDataByteHigh) * 256 + _ReceivedPacket(ByteLocation.WriteDataByteLow)

            End Select

        Else

            'An exception has occurred
            If UBound(_ReceivedPacket) >= ByteLocation.ExceptionByte Then
                ' This byte is read only when the reply reaches this index. Otherwise
                ' _ExceptionResponse keeps its previous value, and the result is still 3.
                _ExceptionResponse = _ReceivedPacket(ByteLocation.ExceptionByte)
            End If
            _TransactionSuccess = 3

        End If

        'The procedures in this sub are described in detail in documentation!!!!!!!!

    End Sub

End Class
