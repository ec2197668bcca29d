''' <summary>
''' Both masters against the Modbus slave stand-in that stubs/run starts: unit 1 (and unit 3, slow),
''' coils with odd addresses on, each register holding its own address. Over ASCII it answers on
''' COM1 in the run folder. Each test keeps to registers and coils of its own.
''' </summary>
Public Class ModbusTests

    <Theory, InlineData("TCP"), InlineData("ASCII")>
    Public Sub ReadsHoldingRegisters(ByVal Transport As String)
        Dim Master As Modbus = Connect(Transport, ModbusCommands.ReadHoldingRegisters, 10)
        Master.RegisterQuanity = 3
        Master.ProcessModbusMessage()
        Assert.Equal(0, Master.TransactionSuccess)
        Assert.Equal({10, 11, 12}, Master.ReadData)
    End Sub

    <Theory, InlineData("TCP"), InlineData("ASCII")>
    Public Sub ReadsCoilsPackedEightToAByte(ByVal Transport As String)
        Dim Master As Modbus = Connect(Transport, ModbusCommands.ReadCoilStatus, 0)
        Master.RegisterQuanity = 10
        Master.ProcessModbusMessage()
        Assert.Equal(0, Master.TransactionSuccess)
        ' Odd coils are on and packed from the lowest bit up. Coils 0 to 7 set bits 1, 3, 5 and 7,
        ' giving &HAA. Of coils 8 and 9 only coil 9 is on, giving bit 1, which is &H2.
        Assert.Equal({&HAA, &H2}, Master.ReadData)
    End Sub

    <Theory, InlineData("TCP", 20), InlineData("ASCII", 21)>
    Public Sub WritesOneRegister(ByVal Transport As String, ByVal Register As Integer)
        Dim Master As Modbus = Connect(Transport, ModbusCommands.PresetSingleRegister, Register)
        ' The test expects -2 to come back as -2 both from the echo and from the read-back, not as
        ' its 16-bit pattern.
        Master.WriteData = {-2}
        Master.ProcessModbusMessage()
        Assert.Equal(0, Master.TransactionSuccess)
        Assert.Equal(-2, Master.WriteResponse)
        Assert.Equal({-2}, ReadBack(Master, 1))
    End Sub

    <Theory, InlineData("TCP", 30), InlineData("ASCII", 35)>
    Public Sub WritesSeveralRegisters(ByVal Transport As String, ByVal Register As Integer)
        Dim Master As Modbus = Connect(Transport, ModbusCommands.PresetMultipleRegister, Register)
        Master.RegisterQuanity = 3
        Master.WriteData = {7, -8, 9}
        Master.ProcessModbusMessage()
        Assert.Equal(0, Master.TransactionSuccess)
        ' For a multiple write, WriteResponse holds the quantity written (3), not a written value.
        Assert.Equal(3, Master.WriteResponse)
        Assert.Equal({7, -8, 9}, ReadBack(Master, 3))
    End Sub

    <Fact>
    Public Sub AsciiPresetsSixtyRegistersInOneWrite()
        Dim Master As Modbus = Connect("ASCII", ModbusCommands.PresetMultipleRegister, 40)
        ' Sixty values, 1000 to 1059, sent as one preset request.
        Dim Values As Integer() = Enumerable.Range(1000, 60).ToArray()
        Master.RegisterQuanity = 60
        Master.WriteData = Values
        Master.ProcessModbusMessage()
        Assert.Equal(0, Master.TransactionSuccess)
        Assert.Equal(Values, ReadBack(Master, 60))
    End Sub

    <Theory, InlineData("TCP", 20), InlineData("ASCII", 40)>
    Public Sub ForcesSeveralCoilsPackedEightToAByte(ByVal Transport As String, ByVal Coil As Integer)
        Dim Master As Modbus = Connect(Transport, ModbusCommands.ForceMultipleCoils, Coil)
        Master.RegisterQuanity = 10
        ' Any nonzero entry counts as on. Coils 0, 3 and 4 give &H19 (1 + 8 + 16). Coil 8 and coil
        ' 9, whose value is &HFF00, give &H3.
        Master.WriteData = {1, 0, 0, 1, 1, 0, 0, 0, 1, &HFF00}
        Master.ProcessModbusMessage()
        Assert.Equal(0, Master.TransactionSuccess)
        Assert.Equal(10, Master.WriteResponse)
        ' Register and RegisterQuanity carry over, so this reads back the same ten coils.
        Master.CommandType = ModbusCommands.ReadCoilStatus
        Master.ProcessModbusMessage()
        Assert.Equal({&H19, &H3}, Master.ReadData)
    End Sub

    <Theory, InlineData("TCP"), InlineData("ASCII")>
    Public Sub DiagnosticEchoesItsData(ByVal Transport As String)
        Dim Master As Modbus = Connect(Transport, ModbusCommands.Diagnostic, 0)
        Master.SubFunction = 0
        Master.WriteData = {&HA55A}
        Master.ProcessModbusMessage()
        Assert.Equal(0, Master.TransactionSuccess)
        ' Sub-function 0 returns the data it was sent, and the test expects it unchanged in
        ' DiagnosticResponse.
        Assert.Equal(&HA55A, Master.DiagnosticResponse)
    End Sub

    <Theory, InlineData("TCP"), InlineData("ASCII")>
    Public Sub ExceptionReplyGivesResult3AndItsCode(ByVal Transport As String)
        Dim Master As Modbus = Connect(Transport, ModbusCommands.ReadHoldingRegisters, 150)
        Master.RegisterQuanity = 1
        Master.ProcessModbusMessage()
        Assert.Equal(3, Master.TransactionSuccess)
        Assert.Equal(2, Master.ExceptionResponse)
    End Sub

    <Fact>
    Public Sub AsciiNoReplyGivesResult1AndTheNextReplyResetsIt()
        Dim Master As Modbus = Connect("ASCII", ModbusCommands.ReadHoldingRegisters, 10)
        Master.RegisterQuanity = 1
        ' No unit answers at address 2, so the result is 1. The next call succeeds because
        ' ProcessModbusMessage clears the result before each transaction.
        Master.Address = 2
        Master.ProcessModbusMessage()
        Assert.Equal(1, Master.TransactionSuccess)
        Master.Address = 1
        Master.ProcessModbusMessage()
        Assert.Equal(0, Master.TransactionSuccess)
    End Sub

    <Fact>
    Public Sub AsciiWaitsForASlowUnitUpToItsResponseTimeout()
        Dim Master As Modbus = Connect("ASCII", ModbusCommands.ReadHoldingRegisters, 13)
        ' Unit 3 answers late, so the read succeeds only if ResponseTimeout is raised to cover its
        ' delay.
        CType(Master, ModbusASCII).ResponseTimeout = 3
        Master.Address = 3
        Master.RegisterQuanity = 1
        Master.ProcessModbusMessage()
        Assert.Equal(0, Master.TransactionSuccess)
        Assert.Equal({13}, Master.ReadData)
    End Sub

    <Fact>
    Public Sub AsciiBroadcastIsCarriedOutWithoutAReply()
        Dim Master As Modbus = Connect("ASCII", ModbusCommands.PresetSingleRegister, 39)
        ' Address 0 broadcasts, and ProcessModbusMessage skips decoding. The result therefore
        ' stays 0, and a read from unit 1 shows the write took effect.
        Master.Address = 0
        Master.WriteData = {5}
        Master.ProcessModbusMessage()
        Assert.Equal(0, Master.TransactionSuccess)
        Master.Address = 1
        Assert.Equal({5}, ReadBack(Master, 1))
    End Sub

    <Fact>
    Public Sub TcpWithNoListenerGivesResult6()
        Dim Master As Modbus = Connect("TCP", ModbusCommands.ReadHoldingRegisters, 0)
        CType(Master, ModbusTCP).IpAddress = "127.0.0.2"
        Master.RegisterQuanity = 1
        Master.ProcessModbusMessage()
        Assert.Equal(6, Master.TransactionSuccess)
        Assert.NotEmpty(Master.ErrorMessageText)
    End Sub

    <Fact>
    Public Sub AsciiPortThatWillNotOpenGivesResult7()
        Dim Master As Modbus = Connect("ASCII", ModbusCommands.ReadHoldingRegisters, 0)
        ' COM2 will not open, which gives result 7 with the port's error text.
        CType(Master, ModbusASCII).Port = 2
        Master.RegisterQuanity = 1
        Master.ProcessModbusMessage()
        Assert.Equal(7, Master.TransactionSuccess)
        Assert.NotEmpty(Master.ErrorMessageText)
    End Sub

    ''' <summary>
    ''' Replies to reading one register of unit 1. 01 03 02 00 05 has the LRC F5.
    ''' </summary>
    <Theory>
    <InlineData(":0103020005F4", 2)>
    <InlineData(":0203020005F4", 4)>
    <InlineData(":0103060005F1", 5)>
    <InlineData("", 5)>
    Public Sub AsciiDecodeRejectsABadReply(ByVal Frame As String, ByVal Result As Integer)
        ' The correct LRC is F5, so F4 gives 2. Address 02 sums to F4, so it passes the LRC check
        ' and fails as another address (4). A byte count of 6 with only two data bytes gives 5,
        ' and so does an empty frame. A rejected reply is expected to leave ReadData as {-99999}.
        Dim Master As New FedASCII With {.Frame = Frame & vbCrLf}
        Fill(Master)
        Master.ProcessModbusMessage()
        Assert.Equal(Result, Master.TransactionSuccess)
        Assert.Equal({-99999}, Master.ReadData)
    End Sub

    <Theory>
    <InlineData("0001000000050203020005", 4)>
    <InlineData("00010000000301030400", 5)>
    <InlineData("00010000000101", 5)>
    Public Sub TcpDecodeRejectsABadReply(ByVal Frame As String, ByVal Result As Integer)
        ' Each hex pair becomes one byte. The first frame has a header of transaction 1, protocol
        ' 0 and length 5, then unit 2, which gives 4. The second declares 4 data bytes but carries
        ' one, and the third holds only the unit byte: both give 5.
        Dim Master As New FedTCP With {.Frame = Enumerable.Range(0, Frame.Length \ 2).Select(Function(i) Convert.ToByte(Frame.Substring(2 * i, 2), 16)).ToArray()}
        Fill(Master)
        Master.ProcessModbusMessage()
        Assert.Equal(Result, Master.TransactionSuccess)
        Assert.Equal({-99999}, Master.ReadData)
    End Sub

    Private Function Connect(ByVal Transport As String, ByVal Command As ModbusCommands, ByVal Register As Integer) As Modbus
        Dim Master As Modbus
        If Transport = "TCP" Then
            Master = New ModbusTCP With {.IpAddress = "127.0.0.1"}
        Else
            Master = New ModbusASCII With {.Port = 1}
        End If
        Master.Address = 1
        Master.CommandType = Command
        Master.Register = Register
        Return Master
    End Function

    ''' <summary>
    ''' This sets up the one-register read of unit 1 that the fed frames reply to.
    ''' </summary>
    Private Sub Fill(ByVal Master As Modbus)
        Master.Address = 1
        Master.CommandType = ModbusCommands.ReadHoldingRegisters
        Master.RegisterQuanity = 1
    End Sub

    ''' <summary>
    ''' Register is left as the test set it. A failed read-back fails the test here rather than
    ''' returning stale data.
    ''' </summary>
    Private Function ReadBack(ByVal Master As Modbus, ByVal Quantity As Integer) As Integer()
        Master.CommandType = ModbusCommands.ReadHoldingRegisters
        Master.RegisterQuanity = Quantity
        Master.ProcessModbusMessage()
        Assert.Equal(0, Master.TransactionSuccess)
        Return Master.ReadData
    End Function

    ''' <summary>
    ''' Hands the decoder a received frame instead of using the port.
    ''' </summary>
    Private Class FedASCII
        Inherits ModbusASCII
        Public Frame As String
        ''' <summary>
        ''' Only the transceive step is replaced. BuildModbusMessage and DecodeModbusMessage still
        ''' run, and the result stays 0 so the decoder is reached.
        ''' </summary>
        Protected Overrides Sub TransceiveModbusMessage()
            _ReceivedPacket = Text.Encoding.ASCII.GetBytes(Frame)
        End Sub
    End Class

    Private Class FedTCP
        Inherits ModbusTCP
        Public Frame As Byte()
        ''' <summary>
        ''' The byte frame becomes the received packet as given, with no socket opened.
        ''' </summary>
        Protected Overrides Sub TransceiveModbusMessage()
            _ReceivedPacket = Frame
        End Sub
    End Class

End Class
