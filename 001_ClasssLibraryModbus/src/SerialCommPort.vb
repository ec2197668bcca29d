Imports System.IO.Ports

''' <summary>
''' The serial port a Modbus master talks through. Settings take effect at the next Open.
''' </summary>
Public Class SerialCommPort

    'Enumerations
    Enum DataParity
        None = System.IO.Ports.Parity.None
        Odd = System.IO.Ports.Parity.Odd
        Even = System.IO.Ports.Parity.Even
    End Enum

    Enum DataStopBit
        One = System.IO.Ports.StopBits.One
        Two = System.IO.Ports.StopBits.Two
    End Enum

    'Variables
    Private _SerialPort As SerialPort
    Private _Port As Integer = 1
    Private _BaudRate As Integer = 9600
    Private _DataBit As Integer = 8
    Private _Parity As DataParity = DataParity.None
    Private _StopBit As DataStopBit = DataStopBit.One
    Private _InputStream() As Byte
    Private _SerialCommPortError As String = ""

    'Properties
    Property Port() As Integer 'n opens COMn
        Get
            Return _Port
        End Get
        Set(ByVal Value As Integer)
            _Port = Value
        End Set
    End Property

    Property BaudRate() As Integer
        Get
            Return _BaudRate
        End Get
        Set(ByVal Value As Integer)
            _BaudRate = Value
        End Set
    End Property

    Property DataBit() As Integer
        Get
            Return _DataBit
        End Get
        Set(ByVal Value As Integer)
            _DataBit = Value
        End Set
    End Property

    Property Parity() As DataParity
        Get
            Return _Parity
        End Get
        Set(ByVal Value As DataParity)
            _Parity = Value
        End Set
    End Property

    Property StopBit() As DataStopBit
        Get
            Return _StopBit
        End Get
        Set(ByVal Value As DataStopBit)
            _StopBit = Value
        End Set
    End Property

    ReadOnly Property IsOpen() As Boolean
        Get
            Return _SerialPort IsNot Nothing AndAlso _SerialPort.IsOpen
        End Get
    End Property

    ''' <summary>
    ''' The bytes moved by the last Read.
    ''' </summary>
    ReadOnly Property InputStream() As Byte()
        Get
            Return _InputStream
        End Get
    End Property

    ReadOnly Property SerialCommPortError() As String
        Get
            Return _SerialCommPortError
        End Get
    End Property

    'Subs & Functions
    ''' <summary>
    ''' A failure leaves IsOpen False and its text in SerialCommPortError.
    ''' </summary>
    Sub Open()

        _SerialCommPortError = ""
        Try
            _SerialPort = New SerialPort("COM" & _Port, _BaudRate, _Parity, _DataBit, _StopBit)
            _SerialPort.Open()
        Catch err As Exception
            _SerialCommPortError = err.Message
        End Try

    End Sub

    Sub Write(ByVal Data As Byte())

        _SerialPort.Write(Data, 0, Data.Length)

    End Sub

    ''' <summary>
    ''' Moves up to Count bytes already received into InputStream and returns how many; 0 at once
    ''' when none waits.
    ''' </summary>
    Function Read(ByVal Count As Integer) As Integer

        Dim Waiting As Integer = Math.Min(Count, _SerialPort.BytesToRead)
        If Waiting = 0 Then Return 0
        ReDim _InputStream(Waiting - 1)
        Return _SerialPort.Read(_InputStream, 0, Waiting)

    End Function

    Sub Close()

        _SerialPort.Close()

    End Sub

End Class
