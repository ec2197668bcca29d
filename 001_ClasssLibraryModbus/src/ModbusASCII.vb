Imports System.Windows.Forms


Public Class ModbusASCII
    Inherits Modbus

    'Enumerations
    Enum Character1 As Byte
        ''' <summary>
        ''' Positions for the Integer overload of GetAsciiBytes: 0 and 1 select the two hex digits
        ''' of the high byte.
        ''' </summary>
        HighByte = 0
        LowByte = 1
    End Enum

    Enum Character2 As Byte
        ''' <summary>
        ''' 2 and 3 select the two hex digits of the low byte.
        ''' </summary>
        HighByte = 2
        LowByte = 3
    End Enum


    Enum ByteLocation As Byte

        ''' <summary>
        ''' These are indices into the decoded binary reply, where the address is at 0 because ':'
        ''' is dropped. Names share values because read, write-echo and exception replies lay out
        ''' their bytes differently.
        ''' </summary>
        AddressByte = 0
        CommandByte = 1
        RegisterByteHigh = 2
        RegisterByteLow = 3

        ReadDataByteCount = 2
        FirstReadDataByte = 3

        WriteDataByteCount = 3
        WriteDataByteHigh = 4
        WriteDataByteLow = 5

        ExceptionByte = 2

    End Enum


    'Variables and classes
    Protected Scp As New SerialCommPort
    Private _Port As Integer
    Private _Baud As Integer
    Private _Databits As Integer
    Private _Parity As SerialCommPort.DataParity
    Private _Stopbits As SerialCommPort.DataStopBit
    ''' <summary>
    ''' Hold-off after each received byte, in GetCurrentTime units. The Baud setter resets it to 1
    ''' on every accepted rate.
    ''' </summary>
    Private _ByteDelay As Double = 1
    Private _ResponseTimeout As Double = 2 'seconds

    'Properties
    Property Port() As Integer 'The serial port Modbus master will use - ie COM1, COM2 etc
        Get
            Return _Port
        End Get
        Set(ByVal Value As Integer)

            ' An invalid number only shows a message, and the previous port stays set on both this
            ' object and Scp.
            Select Case Value
                Case 1 To 16 'COM1 to COM16 are valid ports
                    _Port = Value
                    Scp.Port = Value
                Case Else
                    MessageBox.Show("Invalid port number!", "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End Select

        End Set
    End Property

    Property Baud() As Integer 'Data communication rate - bits per second
        Get
            Return _Baud
        End Get
        Set(ByVal Value As Integer)

            Select Case Value
                ' Any other rate leaves the previous rate in place.
                Case 1200, 4800, 9600, 19200, 38400, 115200
                    _Baud = Value
                    Scp.BaudRate = Value
                    _ByteDelay = 1
                Case Else

                    MessageBox.Show("Invalid baud rate!", "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End Select

        End Set
    End Property

    Property Databits() As Integer 'The number of data bits used in each character. (Normally 7 or 8)
        Get
            Return _Databits
        End Get
        Set(ByVal Value As Integer)

            Select Case Value
                ' Any other value leaves the previous setting in place.
                Case 7, 8 'Only 7 & 8 data bits allowed
                    _Databits = Value
                    Scp.DataBit = Value
                Case Else
                    MessageBox.Show("Invalid data bits!", "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End Select

        End Set
    End Property

    Property Parity() As SerialCommPort.DataParity 'Parity bit refers to error detecting process to ensure data packet transferred is without error
        Get
            Return _Parity
        End Get
        Set(ByVal Value As SerialCommPort.DataParity)
            ' There is no check here, and the value goes straight to Scp.
            _Parity = Value
            Scp.Parity = Value
        End Set
    End Property

    Property Stopbits() As SerialCommPort.DataStopBit 'The number of stop bits used to indicate the end of serial communication (normally 1 or 2)
        Get
            Return _Stopbits
        End Get
        Set(ByVal Value As SerialCommPort.DataStopBit)
            _Stopbits = Value
            Scp.StopBit = Value
        End Set
    End Property

    Property ResponseTimeout() As Double
        Get
            Return _ResponseTimeout
        End Get
        Set(ByVal Value As Double)
            _ResponseTimeout = Value
        End Set
    End Property

    'Subs & Functions
    Protected Overrides Sub BuildModbusMessage()

        'The procedures in this sub are described in detail in documentation!!!!!!!!

        Dim RawPacketLen As Integer 'Length of Modbus message (excluding STX delimiter, CR LF delimiters, & parity bytes)
        Dim RawPacket() As Byte 'Array to store Modbus message (excluding STX delimiter, CR LF delimiters, & parity bytes)
        Dim ByteCount As Integer = 0 'Number of bytes of Modbus readable message to be converted to ASCII bytes
        Dim Counter1 As Integer 'Counter
        Dim DataBytes As Integer 'Number of data bytes in a multiple write: 2 a register, 1 for each 8 coils

        'Define length of Modbus message (excluding STX delimiter, CR LF delimiters, & parity bytes)
        Select Case _CommandType

            ' A range Case matches by numeric value, so which commands land here depends on the
            ' order of the ModbusCommands members. Fixed frames are 7 binary bytes (address,
            ' function, four data bytes, LRC), which is 17 characters with ':' CR LF, hence the
            ' bounds 16 and 6. A command matching neither Case leaves RawPacket unallocated, and
            ' the assignments below throw.
            Case ModbusCommands.ReadCoilStatus To ModbusCommands.ForceSingleRegister, ModbusCommands.Diagnostic

                'The length (RawPacketLen) is defined based on the ModbusMessage
                'pdf (Called "Modbus Message Structure" or similar)
                RawPacketLen = 16

                'The Modbus Message stored in this char array excludes the STX delimiter, CR LF delimiters, &
                'the parity bytes.
                ReDim RawPacket(6)

            Case ModbusCommands.ForceMultipleCoils, ModbusCommands.PresetMultipleRegister

                ' The binary frame is address, function, register (2), quantity (2), byte count,
                ' D data bytes and the LRC, so 8 + D bytes. ASCII doubles that and adds ':', CR
                ' and LF, giving 19 + 2D characters and an upper bound of 18 + 2D. Example, two
                ' registers (D = 4): 12 bytes and 27 characters.
                DataBytes = If(_CommandType = ModbusCommands.ForceMultipleCoils, (_RegisterQuanity + 7) \ 8, 2 * _RegisterQuanity)
                RawPacketLen = 18 + (2 * DataBytes)
                ReDim RawPacket(7 + DataBytes)

        End Select

        'Resize array to store ASCII readable Modbus message
        ReDim _TransmittedPacket(RawPacketLen)

        'Add start character ':' (58 in the ASCII character set) to transmitted packet array
        _TransmittedPacket(0) = 58

        'Store Address & Function data into object
        RawPacket(0) = System.Convert.ToByte(_Address)
        RawPacket(1) = _CommandType

        'Populate data specific to relevent commands

        Select Case _CommandType

            Case ModbusCommands.ReadCoilStatus, ModbusCommands.ReadInputStatus, ModbusCommands.ReadHoldingRegisters, ModbusCommands.ReadInputRegisters
                'Add register and register quantity data to raw packet
                RawPacket(2) = System.Convert.ToByte(_Register \ 256)
                ' The high byte goes first and the low byte is the remainder. Example: 1000 gives
                ' 03 E8. _Register must be 0 to 65535, or Convert.ToByte throws.
                RawPacket(3) = System.Convert.ToByte(_Register - ((_Register \ 256) * 256))
                RawPacket(4) = System.Convert.ToByte(_RegisterQuanity \ 256)
                RawPacket(5) = System.Convert.ToByte(_RegisterQuanity - ((_RegisterQuanity \ 256) * 256))

            Case ModbusCommands.ForceSingleCoil, ModbusCommands.PresetSingleRegister
                'Add register and write data to raw packet
                RawPacket(2) = System.Convert.ToByte(_Register \ 256)
                RawPacket(3) = System.Convert.ToByte(_Register - ((_Register \ 256) * 256))

                ' Negative values become their 16-bit two's complement, so -1 becomes 65535 (FF
                ' FF). The adjusted value is written back into _WriteData. Values outside -65536
                ' to 65535 make Convert.ToByte throw.
                Dim negative As Boolean
                negative = _WriteData(0) < 0
                If negative Then _WriteData(0) += 65536

                RawPacket(4) = System.Convert.ToByte(_WriteData(0) \ 256)
                RawPacket(5) = System.Convert.ToByte(_WriteData(0) - ((_WriteData(0) \ 256) * 256))

            Case ModbusCommands.ForceMultipleCoils, ModbusCommands.PresetMultipleRegister
                'Add register, register quanity, write byte count & write data to raw packet
                RawPacket(2) = System.Convert.ToByte(_Register \ 256)
                RawPacket(3) = System.Convert.ToByte(_Register - ((_Register \ 256) * 256))
                RawPacket(4) = System.Convert.ToByte(_RegisterQuanity \ 256)
                RawPacket(5) = System.Convert.ToByte(_RegisterQuanity - ((_RegisterQuanity \ 256) * 256))
                RawPacket(6) = System.Convert.ToByte(DataBytes)

                Dim negative As Boolean
                For Counter1 = 0 To _RegisterQuanity - 1

                    If _CommandType = ModbusCommands.ForceMultipleCoils Then
                        ' Coils are packed eight to a byte, the first coil in the lowest bit, and
                        ' any value but 0 turns a coil on.
                        If _WriteData(Counter1) <> 0 Then RawPacket(Counter1 \ 8 + 7) = RawPacket(Counter1 \ 8 + 7) Or CByte(1 << (Counter1 Mod 8))
                        Continue For
                    End If

                    negative = _WriteData(Counter1) < 0
                    If negative Then _WriteData(Counter1) += 65536

                    'Thereafter, add individual write data bytes
                    RawPacket(Counter1 * 2 + 7) = System.Convert.ToByte(_WriteData(Counter1) \ 256)
                    ' Data starts after the byte count at index 6, and the last word ends at 6 +
                    ' 2N, just before the LRC slot.
                    RawPacket(Counter1 * 2 + 8) = System.Convert.ToByte(_WriteData(Counter1) - ((_WriteData(Counter1) \ 256) * 256))

                Next

            Case ModbusCommands.Diagnostic

                RawPacket(2) = System.Convert.ToByte(_SubFunction \ 256)
                RawPacket(3) = System.Convert.ToByte(_SubFunction - ((_SubFunction \ 256) * 256))

                ' Unlike the write cases, _WriteData(0) is not mapped here, so it must already be
                ' 0 to 65535.
                RawPacket(4) = System.Convert.ToByte(_WriteData(0) \ 256)
                RawPacket(5) = System.Convert.ToByte(_WriteData(0) - ((_WriteData(0) \ 256) * 256))

        End Select

        ' The last slot is still zero from the ReDim, so summing the whole array gives the LRC of
        ' the bytes before it. This must run before the ASCII conversion below, which reads this
        ' slot.
        RawPacket(RawPacket.Length - 1) = CalculateLRC(RawPacket)

        'Generate ASCII readable Modbus message
        ByteCount = 1 'First byte defined in _TransmittedPacket(0) as "58" is the start byte ':' in the ASCII character set
        ' Each binary byte becomes two hex characters from index 1 on. Example: 7 bytes fill 1 to
        ' 14, leaving 15 and 16 for CR LF.
        For Counter1 = 0 To RawPacket.Length - 1

            _TransmittedPacket(ByteCount) = GetAsciiBytes(RawPacket(Counter1), 0) 'High (left) byte
            ByteCount += 1

            _TransmittedPacket(ByteCount) = GetAsciiBytes(RawPacket(Counter1), 1) 'Low (right) byte
            ByteCount += 1

        Next

        'Carriage return & Line feed
        _TransmittedPacket(_TransmittedPacket.Length - 2) = System.Convert.ToByte(ControlChars.Cr)
        _TransmittedPacket(_TransmittedPacket.Length - 1) = System.Convert.ToByte(ControlChars.Lf)

    End Sub

    Protected Overrides Sub TransceiveModbusMessage()

        'The procedures in this sub are described in detail in documentation!!!!!!!!

        Const BROADCASTDELAY As Double = 0.2 ' seconds

        Dim ByteCount As Integer = -1 'Number of (Response) packet bytes from Modbus slave device
        Dim ByteFromComPort As Integer 'Number of bytes from serial port which are placed in Stream buffer
        Dim MaxResponseWaitTime As Double 'Maximum waiting time before timeout exceeded
        Dim StartWaitTime As Double 'Time waiting for Modbus response started
        Dim ResponseDeadline As Double 'Time at which waiting for Modbus response ends
        Dim HoldOffTime As Double 'Time used while waiting between receipt of response bytes
        Dim ModbusResponseHoldOff As Double 'Time waiting between receipt of response bytes

        'Since it is unclear as to how long a broadcast message may take to execute, no response is awaited. This is accommodated here 
        If _Address = 0 Then
            MaxResponseWaitTime = BROADCASTDELAY
            ' A broadcast is reported as success up front, and the timeout check below skips
            ' address 0.
            _TransactionSuccess = 0
        Else
            MaxResponseWaitTime = _ResponseTimeout
        End If

        ReDim _ReceivedPacket(0) 'Resize Modbus slave response data packet

        Scp.Open() 'Open serial port for communication

        If Not Scp.IsOpen Then
            'Failed to open serial port. Store error message & abort
            _TransactionSuccess = 7
            _ErrorMessageText = Scp.SerialCommPortError
            Exit Sub
        End If

        Scp.Write(_TransmittedPacket)
        ResponseDeadline = GetCurrentTime(StartWaitTime) + MaxResponseWaitTime
        ' Once any byte has arrived, ByteCount is 0 or more, so the inner loop runs only until the
        ' first frame ends. The deadline is checked only between hold-off windows, so the wait can
        ' run one _ByteDelay past it. A broadcast still waits at least one full _ByteDelay.
        Do While ByteCount < 0 And GetCurrentTime(StartWaitTime) < ResponseDeadline

            ModbusResponseHoldOff = GetCurrentTime(HoldOffTime) + _ByteDelay
            ' The hold-off window restarts on every byte, and the loop stops at the first LF (10),
            ' which ends an ASCII frame. _ReceivedPacket starts as one zero element, so this test
            ' is false before anything arrives, and the first byte received overwrites that
            ' element.
            Do While GetCurrentTime(HoldOffTime) < ModbusResponseHoldOff And _ReceivedPacket(_ReceivedPacket.Length - 1) <> 10

                ByteFromComPort = Scp.Read(1)
                If ByteFromComPort > 0 Then

                    'The length of ReceivedPacket() is not known, therefore ReDim has been used
                    'which clears stored data - therefore the Preserve command has been used.
                    'As each byte is received, ByteCount is incremented by one and a NEW byte
                    'is added to the array ReceivedPacket()
                    ByteCount += 1
                    ReDim Preserve _ReceivedPacket(ByteCount)

                    'Only the first character from the serial port input stream is read
                    _ReceivedPacket(ByteCount) = Scp.InputStream(0)

                    'Reset Modbus response waiting time if bytes are being received
                    ModbusResponseHoldOff = GetCurrentTime(HoldOffTime) + _ByteDelay

                End If

            Loop

        Loop

        If ByteCount < 0 And _Address <> 0 Then  'Modbus slave device has not responded in timely manner
            _TransactionSuccess = 1
        End If

        'Close serial port
        Scp.Close()

        'The procedures in this sub are described in detail in documentation!!!!!!!!

    End Sub

    ''' <summary>
    ''' Result codes set here: 2 LRC mismatch, 3 exception reply, 4 reply from another address, 5
    ''' frame too short or malformed.
    ''' </summary>
    Protected Overrides Sub DecodeModbusMessage()

        'The procedures in this sub are described in detail in documentation!!!!!!!!

        Dim ReadDataIndex As Byte

        ReDim _ReadData(0)
        ' -99999 marks that no data was decoded. Every early exit below leaves it in place, and
        ' the first decoded value overwrites it.
        _ReadData(0) = -99999

        Dim ReadDataCounter As Byte
        Dim counter As Integer
        Dim CharacterCounter As Integer

        ' Fewer than 3 characters cannot hold ':' plus CR LF.
        If _ReceivedPacket.Length < 3 Then
            _TransactionSuccess = 5
            Exit Sub
        End If

        If _ReceivedPacket(_ReceivedPacket.Length - 2) <> 13 Or _ReceivedPacket(_ReceivedPacket.Length - 1) <> 10 Then
            _TransactionSuccess = 5
            Exit Sub
        End If

        'Convert ASCII message into RTU
        CharacterCounter = 0
        Dim RawPacket(CharacterCounter) As Byte
        Dim RawPacketTotal As Byte
        Dim Instr As String

        ' Characters are paired from index 1, skipping the ':' at index 0, and pairing stops
        ' before CR LF. Example: a 17-character frame gives pairs 1-2 through 13-14, which is 7
        ' bytes.
        For counter = 1 To _ReceivedPacket.Length - 3 Step 2

            'The Instr variable concates two ascii bytes into one string
            Instr = (Chr(_ReceivedPacket(counter))) & (Chr(_ReceivedPacket(counter + 1)))
            ' A character that is not a hex digit makes HexToDec show a message and return 0 for
            ' that pair.
            RawPacket(CharacterCounter) = System.Convert.ToByte(HexToDec(Instr))

            CharacterCounter += 1
            ReDim Preserve RawPacket(CharacterCounter)

        Next

        'Check LRC. If incorrect, discard
        RawPacketTotal = CalculateLRC(RawPacket)
        ' RawPacket always ends with one extra zero element, because it grows one slot past each
        ' decoded pair. The LRC is therefore taken over every received byte, including the LRC
        ' that was sent. A valid frame sums to 0 modulo 256, so its LRC is 0 and matches that
        ' trailing zero. Example: 01 03 00 00 00 01 FB sums to &H100.
        If RawPacketTotal <> RawPacket(UBound(RawPacket)) Then
            _TransactionSuccess = 2
            Exit Sub
        End If

        If UBound(RawPacket) < ByteLocation.ExceptionByte Then
            _TransactionSuccess = 5
            Exit Sub
        End If

        'Check address
        If RawPacket(ByteLocation.AddressByte) <> _Address Then
            _TransactionSuccess = 4
            Exit Sub
        End If

        'Check function field
        If ((RawPacket(ByteLocation.CommandByte) And &H80) = 0) Then

            'Normal (no exception) response - proceed with decoding data
            Select Case RawPacket(ByteLocation.CommandByte)

                ' The Select uses the function code from the reply, not _CommandType.
                Case ModbusCommands.ReadCoilStatus, ModbusCommands.ReadInputStatus
                    'Load data into readdata variable & ensure array is sufficiently
                    'large to accommodate data

                    If CInt(RawPacket(ByteLocation.ReadDataByteCount)) + ByteLocation.FirstReadDataByte - 1 > UBound(RawPacket) Then
                        _TransactionSuccess = 5
                        Exit Sub
                    End If

                    ' The byte count N is at index 2 and the data runs from index 3 to 2 + N. Each
                    ' byte is stored as it is, so one _ReadData element holds eight packed coil or
                    ' input states.
                    For ReadDataCounter = ByteLocation.FirstReadDataByte To RawPacket(ByteLocation.ReadDataByteCount) + ByteLocation.FirstReadDataByte - 1

                        ReDim Preserve _ReadData(ReadDataIndex)
                        _ReadData(ReadDataIndex) = RawPacket(ReadDataCounter)
                        ReadDataIndex += 1

                    Next

                Case ModbusCommands.ReadHoldingRegisters, ModbusCommands.ReadInputRegisters
                    'Load data into readdata variable & ensure array is scufficiently
                    'large to accommodate data

                    If ByteLocation.FirstReadDataByte + ((CInt(RawPacket(ByteLocation.ReadDataByteCount)) + 1) \ 2) * 2 - 1 > UBound(RawPacket) Then
                        _TransactionSuccess = 5
                        Exit Sub
                    End If

                    ' The check above rounds an odd byte count up to whole registers. Example: a
                    ' count of 4 needs indices 3 to 6.
                    For ReadDataCounter = ByteLocation.FirstReadDataByte To RawPacket(ByteLocation.ReadDataByteCount) + ByteLocation.FirstReadDataByte - 1 Step 2

                        ReDim Preserve _ReadData(ReadDataIndex)
                        ' The big-endian word is read as signed 16-bit. Example: FF FE gives
                        ' 65534, stored as -2.
                        _ReadData(ReadDataIndex) = RawPacket(ReadDataCounter) * 256 + RawPacket(ReadDataCounter + 1)
                        If _ReadData(ReadDataIndex) > 32767 Then
                            _ReadData(ReadDataIndex) -= 65536
                        End If
                        ReadDataIndex += 1

                    Next

                Case ModbusCommands.ForceSingleCoil, ModbusCommands.PresetSingleRegister
                    'Load response for writing to registers
                    If UBound(RawPacket) < ByteLocation.WriteDataByteLow Then
                        _TransactionSuccess = 5
                        Exit Sub
                    End If
                    ' Single writes echo the value written, returned signed like register reads.
                    _WriteResponse = RawPacket(ByteLocation.WriteDataByteHigh) * 256 + RawPacket(ByteLocation.WriteDataByteLow)
                    If _WriteResponse > 32767 Then
                        _WriteResponse -= 65536
                    End If

                Case ModbusCommands.ForceMultipleCoils, ModbusCommands.PresetMultipleRegister
                    'Load response for writing to registers
                    If UBound(RawPacket) < ByteLocation.WriteDataByteLow Then
                        _TransactionSuccess = 5
                        Exit Sub
                    End If
                    ' For multiple writes, bytes 4-5 hold the quantity written, kept unsigned.
                    _WriteResponse = RawPacket(ByteLocation.WriteDataByteHigh) * 256 + RawPacket(ByteLocation.WriteDataByteLow)

                Case ModbusCommands.Diagnostic
                    'Load response for diagnostics
                    If UBound(RawPacket) < ByteLocation.WriteDataByteLow Then
                        _TransactionSuccess = 5
                        Exit Sub
                    End If
                    ' The echoed diagnostic data word is kept unsigned.
                    _DiagnosticResponse = RawPacket(ByteLocation.WriteDataByteHigh) * 256 + RawPacket(ByteLocation.WriteDataByteLow)

            End Select

        Else 'An exception has occurred

            ' Bit 7 of the function byte marked this reply as an exception, and the exception code
            ' follows the function byte.
            _ExceptionResponse = RawPacket(ByteLocation.ExceptionByte)
            _TransactionSuccess = 3

        End If

        'The procedures in this sub are described in detail in documentation!!!!!!!!

    End Sub

    ''' <summary>
    ''' The LRC is the two's complement of the byte sum modulo 256. Example: 01 03 00 00 00 01 sums
    ''' to 5, giving FB. An empty array gives 0.
    ''' </summary>
    Private Function CalculateLRC(ByVal Packet As Byte()) As Byte

        'The procedures in this Function are described in detail in documentation!!!!!!!!

        Dim RawPacketTotal As Integer = 0

        'Sum all Modbus message bytes
        For counter As Integer = 0 To Packet.Length - 1

            RawPacketTotal = (RawPacketTotal + Packet(counter)) And &HFF

        Next

        'Invert bits of summation & increment
        RawPacketTotal = 255 - RawPacketTotal
        Return System.Convert.ToByte((RawPacketTotal + 1) And &HFF)

    End Function

    ''' <summary>
    ''' Returns the ASCII code of the first (0) or second (1) uppercase hex digit of the byte. Any
    ''' other position returns 0.
    ''' </summary>
    Private Function GetAsciiBytes(ByVal character As Byte, ByVal BytePosition As Byte) As Byte

        'The procedures in this Function are described in detail in documentation!!!!!!!!

        Dim ConvertCharacter As String

        Select Case BytePosition

            Case 0 'High (left) byte
                ConvertCharacter = HexByte(character)
                Return (Asc(Mid(ConvertCharacter, 1, 1)))

            Case 1 'Low (right) byte
                ConvertCharacter = HexByte(character)
                Return (Asc(Mid(ConvertCharacter, 2, 1)))

        End Select

    End Function

    ''' <summary>
    ''' Positions 0 and 1 pick the digits of the high byte, and 2 and 3 those of the low byte,
    ''' matching Character1 and Character2. Example: 4660 (&amp;H1234) gives '1', '2', '3', '4'.
    ''' character must be 0 to 65535.
    ''' </summary>
    Private Function GetAsciiBytes(ByVal character As Integer, ByVal BytePosition As Byte) As Byte

        'The procedures in this Function are described in detail in documentation!!!!!!!!

        Dim ConvertCharacter As String

        Select Case BytePosition

            Case 0 'High (left) byte

                ConvertCharacter = HexByte(System.Convert.ToByte(character \ 256))
                Return (Asc(Mid(ConvertCharacter, 1, 1)))

            Case 1 'Low (right) byte

                ConvertCharacter = HexByte(System.Convert.ToByte(character \ 256))
                Return (Asc(Mid(ConvertCharacter, 2, 1)))

            Case 2 'High (left) byte

                ConvertCharacter = HexByte(System.Convert.ToByte(character - ((character \ 256) * 256)))
                Return (Asc(Mid(ConvertCharacter, 1, 1)))

            Case 3 'Low (right) byte

                ConvertCharacter = HexByte(System.Convert.ToByte(character - ((character \ 256) * 256)))
                Return (Asc(Mid(ConvertCharacter, 2, 1)))

        End Select

    End Function

    ''' <summary>
    ''' Hex gives no leading zero, so a single digit is padded: 10 gives "0A". A Byte never gives
    ''' more than two digits.
    ''' </summary>
    Private Function HexByte(ByVal character As Byte) As String

        'The procedures in this Function are described in detail in documentation!!!!!!!!

        Dim TempString As String = Hex(character)
        If Len(TempString) <> 2 Then TempString = "0" & TempString
        Return TempString

    End Function

    ''' <summary>
    ''' Accepts an optional "&amp;H" prefix and weights the digits from the right. Example: "1F"
    ''' gives 15 + 16 = 31. A non-hex character shows a message box and returns 0, and an empty
    ''' string also returns 0.
    ''' </summary>
    Private Function HexToDec(ByVal HexNum As String) As Long

        'The procedures in this Function are described in detail in documentation!!!!!!!!

        Dim DecNum As Long          ' Variable for the Dec value.
        Dim NumPower As Integer     ' Eg 16^0, 16^1,16^2...
        Dim Counter As Integer      ' Counter.
        Dim StringVar As String     ' Temporary string.
        Dim NumVal As Integer       ' Numeric value.

        If UCase(Mid(HexNum, 1, 2)) = "&H" Then
            HexNum = Mid(HexNum, 3)
        End If

        For Counter = Len(HexNum) To 1 Step -1

            StringVar = Mid(HexNum, Counter, 1)
            Select Case UCase(StringVar)

                Case "A"
                    NumVal = 10

                Case "B"
                    NumVal = 11

                Case "C"
                    NumVal = 12

                Case "D"
                    NumVal = 13

                Case "E"
                    NumVal = 14

                Case "F"
                    NumVal = 15

                Case "0" To "9"
                    NumVal = CInt(Val(StringVar))

                Case Else
                    MsgBox("Error in Hex string! (" & HexNum & ")")
                    Exit Function
            End Select

            ' Evaluate value & place into DecNum.
            DecNum = DecNum + NumVal * (16 ^ (Len(HexNum) - Counter))

        Next

        Return DecNum
    End Function

End Class
