Imports ClasssLibraryModbus

''' <summary>
''' Reads holding registers 0 to 3 of unit 1, writes register 2 and reads it back: over Modbus TCP
''' to 127.0.0.1, then over Modbus ASCII on COM1.
''' </summary>
Module Example

    ''' <summary>
    ''' Both masters go through the same Run, so the three transactions depend only on the Modbus
    ''' base class. Each master is given only the transport settings it needs here.
    ''' </summary>
    Sub Main()

        Dim Tcp As New ModbusTCP
        Tcp.IpAddress = "127.0.0.1"
        Run("TCP", Tcp)

        Dim Ascii As New ModbusASCII
        Ascii.Port = 1
        Ascii.Baud = 9600
        Ascii.Databits = 8
        Run("ASCII", Ascii)

    End Sub

    ''' <summary>
    ''' One master is reused for three transactions. Each ProcessModbusMessage call uses whatever
    ''' properties are set at that moment. Any property not reassigned carries over from the call
    ''' before: Address stays 1 for all three.
    ''' </summary>
    Private Sub Run(ByVal Name As String, ByVal Master As Modbus)

        Master.Address = 1
        Master.CommandType = ModbusCommands.ReadHoldingRegisters
        Master.Register = 0
        Master.RegisterQuanity = 4
        Master.ProcessModbusMessage()
        Console.WriteLine(Name & " read registers 0-3: TransactionSuccess " & Master.TransactionSuccess & ", values " & String.Join(" ", Master.ReadData))

        Master.CommandType = ModbusCommands.PresetSingleRegister
        Master.Register = 2
        ' A single-register preset uses WriteData(0) as the value, and the reply's echo lands in
        ' WriteResponse.
        Master.WriteData = New Integer() {1234}
        Master.ProcessModbusMessage()
        Console.WriteLine(Name & " write 1234 to register 2: TransactionSuccess " & Master.TransactionSuccess & ", echoed " & Master.WriteResponse)

        Master.CommandType = ModbusCommands.ReadHoldingRegisters
        ' Register is still 2 from the write above, so this single read returns the value just
        ' written.
        Master.RegisterQuanity = 1
        Master.ProcessModbusMessage()
        Console.WriteLine(Name & " read register 2: TransactionSuccess " & Master.TransactionSuccess & ", value " & Master.ReadData(0))

    End Sub

End Module
