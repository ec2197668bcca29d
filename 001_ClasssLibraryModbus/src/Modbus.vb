''' <summary>
''' Base of the Modbus masters. A subclass builds, sends and decodes the frame of its transport;
''' ProcessModbusMessage runs one transaction through them.
''' </summary>
Public MustInherit Class Modbus

    'Variables
    Protected _Address As Integer
    Protected _CommandType As ModbusCommands
    Protected _Register As Integer
    Protected _RegisterQuanity As Integer
    Protected _SubFunction As Integer
    Protected _WriteData() As Integer
    Protected _ReadData() As Integer
    Protected _WriteResponse As Integer
    Protected _DiagnosticResponse As Integer
    Protected _ExceptionResponse As Integer
    ''' <summary>
    ''' 0 success, 1 no reply, 2 LRC mismatch, 3 exception reply, 4 reply from another address,
    ''' 5 frame too short or malformed, 6 connection error, 7 serial port would not open.
    ''' </summary>
    Protected _TransactionSuccess As Integer
    Protected _ErrorMessageText As String
    Protected _TransmittedPacket() As Byte
    Protected _ReceivedPacket() As Byte

    'Properties
    Property Address() As Integer 'Modbus slave address, 0 broadcasts
        Get
            Return _Address
        End Get
        Set(ByVal Value As Integer)
            _Address = Value
        End Set
    End Property

    Property CommandType() As ModbusCommands
        Get
            Return _CommandType
        End Get
        Set(ByVal Value As ModbusCommands)
            _CommandType = Value
        End Set
    End Property

    Property Register() As Integer 'First register or coil addressed
        Get
            Return _Register
        End Get
        Set(ByVal Value As Integer)
            _Register = Value
        End Set
    End Property

    Property RegisterQuanity() As Integer 'Number of registers or coils to read or write
        Get
            Return _RegisterQuanity
        End Get
        Set(ByVal Value As Integer)
            _RegisterQuanity = Value
        End Set
    End Property

    Property SubFunction() As Integer 'Diagnostic sub-function
        Get
            Return _SubFunction
        End Get
        Set(ByVal Value As Integer)
            _SubFunction = Value
        End Set
    End Property

    Property WriteData() As Integer()
        Get
            Return _WriteData
        End Get
        Set(ByVal Value As Integer())
            _WriteData = Value
        End Set
    End Property

    ReadOnly Property ReadData() As Integer()
        Get
            Return _ReadData
        End Get
    End Property

    ReadOnly Property WriteResponse() As Integer
        Get
            Return _WriteResponse
        End Get
    End Property

    ReadOnly Property DiagnosticResponse() As Integer
        Get
            Return _DiagnosticResponse
        End Get
    End Property

    ReadOnly Property ExceptionResponse() As Integer
        Get
            Return _ExceptionResponse
        End Get
    End Property

    ReadOnly Property TransactionSuccess() As Integer
        Get
            Return _TransactionSuccess
        End Get
    End Property

    ReadOnly Property ErrorMessageText() As String
        Get
            Return _ErrorMessageText
        End Get
    End Property

    'Subs & Functions
    Public Sub ProcessModbusMessage()

        _TransactionSuccess = 0
        BuildModbusMessage()
        TransceiveModbusMessage()
        'A broadcast gets no reply to decode
        If _TransactionSuccess = 0 And _Address <> 0 Then DecodeModbusMessage()

    End Sub

    Protected MustOverride Sub BuildModbusMessage()
    Protected MustOverride Sub TransceiveModbusMessage()
    Protected MustOverride Sub DecodeModbusMessage()

    ''' <summary>
    ''' Seconds from a fixed start, stored into CurrentTime and returned.
    ''' </summary>
    Protected Function GetCurrentTime(ByRef CurrentTime As Double) As Double

        CurrentTime = Stopwatch.GetTimestamp() / Stopwatch.Frequency
        Return CurrentTime

    End Function

End Class
