''' <summary>
''' Modbus function codes. ForceSingleRegister shares 6 with PresetSingleRegister, so the range
''' ReadCoilStatus To ForceSingleRegister covers every fixed-length request.
''' </summary>
Public Enum ModbusCommands As Byte
    ReadCoilStatus = 1
    ReadInputStatus = 2
    ReadHoldingRegisters = 3
    ReadInputRegisters = 4
    ForceSingleCoil = 5
    PresetSingleRegister = 6
    ForceSingleRegister = 6
    Diagnostic = 8
    ForceMultipleCoils = 15
    PresetMultipleRegister = 16
End Enum
