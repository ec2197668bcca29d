Module DLP_Main_Module
    Private TempString As String
    Private DeviceIndex As Integer
    Private ID As Integer
    Private VidPid As String
    Private TempSerialNumber As String
    Private TempDescription As String

    Private lngFT_Type As Integer
    ''' <summary>
    ''' Opens the interface by description, sets 115200 baud with 8 data bits, 1 stop bit, no parity
    ''' and RTS/CTS flow control, raises RTS and DTR, then closes it. DLPSuccess is set only on the
    ''' last line, and every failure exits leaving it as the caller passed it, so the caller must
    ''' start it at False.
    ''' </summary>
    Sub DLPInitialize1(ByRef DLPSuccess As Boolean)

        ' Each step shows a modal box, so the routine waits for the operator between queries.
        FT_Status = FT_GetNumberOfDevices(FT_Device_Count, vbNullChar, &H80000000)
        If FT_Status <> FT_OK Then
            Exit Sub
        Else
            MessageBox.Show(FT_Device_Count, "Device Count")
        End If

        'Assign space in TempString that is large enough to hold return serial number.
        TempString = Space(16)
        ' Index 2 is fixed here, so the serial number and the description below come from the
        ' same device.
        DeviceIndex = 2
        ' The 16-character buffer must hold the serial number plus its null
        ' terminator. The text is cut at the first Chr(0): "AB12" & Chr(0) & padding gives InStr 5
        ' and keeps 4 characters, "AB12". If no Chr(0) is present, InStr returns 0 and Left$ gets
        ' -1, which raises ArgumentException.
        FT_Status = FT_GetDeviceString(DeviceIndex, TempString, &H40000001)
        If FT_Status <> FT_OK Then
            Exit Sub
        End If

        'Now receive a valid ASCII serial number returned from FT_GetDeviceInfo.
        'All strings returned from the DLL library are null terminated.
        FT_Serial_Number = Microsoft.VisualBasic.Left$(TempString, InStr(1, TempString, Chr(0), 0) - 1)
        MessageBox.Show(FT_Serial_Number, "Serial Number")

        'Return the device description string from an indexed device.
        'Do this by setting the FT_OPEN_BY_DESCRIPTION flag.

        'TempString = new string . . . this nulls the existing value in TempString.
        'If this is not done then Left$ is applied and more data is written to TempString,
        'Revenant counts of Serial Number may be displayed. FT_GetDeviceString loads
        'TempString with data, overwriting any existing data for itself and length, required.
        TempString = Space(64)
        FT_Status = FT_GetDeviceString(DeviceIndex, TempString, &H40000002)
        If FT_Status <> FT_OK Then
            Exit Sub
        End If

        'The return value of TempString will contain the device description.
        FT_Description = Microsoft.VisualBasic.Left$(TempString, InStr(1, TempString, Chr(0), 0) - 1)
        MessageBox.Show(FT_Description, "Description")

        ' Opening by the description just read selects the device whose description matches that
        ' text.
        FT_Status = FT_OpenByDescription(FT_Description, FT_OPEN_BY_DESCRIPTION, FT_Handle)
        If FT_Status <> FT_OK Then
            MsgBox("Failed to open device.")
            Exit Sub
        End If

        ' Reset runs before any link setting, so the settings below are applied after it.
        FT_Status = FT_ResetDevice(FT_Handle)
        If FT_Status <> FT_OK Then
            MsgBox("Failed to Reset device.")
            MessageBox.Show(FT_Status)
            FT_Close(FT_Handle)
            Exit Sub
        End If
        '*** Set Baud Rate ***
        FT_Status = FT_SetBaudRate(FT_Handle, 115200)
        If FT_Status <> FT_OK Then
            MsgBox("Failed to set baud rate.")
            FT_Close(FT_Handle)
            Exit Sub
        End If

        '*** Set Parameters ***
        FT_Status = FT_SetDataCharacteristics(FT_Handle, FT_BITS_8, FT_STOP_BITS_1, FT_PARITY_NONE)
        If FT_Status <> FT_OK Then
            MsgBox("Failed to set parameters.")
            FT_Close(FT_Handle)
            Exit Sub
        End If

        '*** Set Flow Control ***
        FT_Status = FT_SetFlowControl(FT_Handle, FT_FLOW_RTS_CTS, 0, 0)
        If FT_Status <> FT_OK Then
            MsgBox("Failed to set flow control.")
            FT_Close(FT_Handle)
            Exit Sub
        End If

        '*** Set Initial RTS Control ***
        FT_Status = FT_SetRts(FT_Handle)
        If FT_Status <> FT_OK Then
            MsgBox("Failed to set RTS.")
            FT_Close(FT_Handle)
            Exit Sub
        End If

        '*** Set Initial DTR Control ***
        FT_Status = FT_SetDtr(FT_Handle)
        If FT_Status <> FT_OK Then
            MsgBox("Failed to set DTR.")
            FT_Close(FT_Handle)
            Exit Sub
        End If
        '*** Close the port ***
        FT_Close(FT_Handle)
        DLPSuccess = True
    End Sub
    ''' <summary>
    ''' Same sequence as DLPInitialize1 except the serial number and description are read from
    ''' index 3.
    ''' </summary>
    Sub DLPInitialize2(ByRef DLPSuccess As Boolean)

        FT_Status = FT_GetNumberOfDevices(FT_Device_Count, vbNullChar, &H80000000)
        If FT_Status <> FT_OK Then
            Exit Sub
        Else
            MessageBox.Show(FT_Device_Count, "Device Count")
        End If

        'Assign space in TempString that is large enough to hold return serial number.
        TempString = Space(16)
        DeviceIndex = 3
        FT_Status = FT_GetDeviceString(DeviceIndex, TempString, &H40000001)
        If FT_Status <> FT_OK Then
            Exit Sub
        End If

        'Now receive a valid ASCII serial number returned from FT_GetDeviceInfo.
        'All strings returned from the DLL library are null terminated.
        FT_Serial_Number = Microsoft.VisualBasic.Left$(TempString, InStr(1, TempString, Chr(0), 0) - 1)
        MessageBox.Show(FT_Serial_Number, "Serial Number")

        'Return the device description string from an indexed device.
        'Do this by setting the FT_OPEN_BY_DESCRIPTION flag.

        'TempString = new string . . . this nulls the existing value in TempString.
        'If this is not done then Left$ is applied and more data is written to TempString,
        'Revenant counts of Serial Number may be displayed. FT_GetDeviceString loads
        'TempString with data, overwriting any existing data for itself and length, required.
        TempString = Space(64)
        FT_Status = FT_GetDeviceString(DeviceIndex, TempString, &H40000002)
        If FT_Status <> FT_OK Then
            Exit Sub
        End If

        'The return value of TempString will contain the device description.
        FT_Description = Microsoft.VisualBasic.Left$(TempString, InStr(1, TempString, Chr(0), 0) - 1)
        MessageBox.Show(FT_Description, "Description")

        FT_Status = FT_OpenByDescription(FT_Description, FT_OPEN_BY_DESCRIPTION, FT_Handle)
        If FT_Status <> FT_OK Then
            MsgBox("Failed to open device.")
            Exit Sub
        End If

        FT_Status = FT_ResetDevice(FT_Handle)
        If FT_Status <> FT_OK Then
            MsgBox("Failed to Reset device.")
            MessageBox.Show(FT_Status)
            FT_Close(FT_Handle)
            Exit Sub
        End If
        '*** Set Baud Rate ***
        FT_Status = FT_SetBaudRate(FT_Handle, 115200)
        If FT_Status <> FT_OK Then
            MsgBox("Failed to set baud rate.")
            FT_Close(FT_Handle)
            Exit Sub
        End If

        '*** Set Parameters ***
        FT_Status = FT_SetDataCharacteristics(FT_Handle, FT_BITS_8, FT_STOP_BITS_1, FT_PARITY_NONE)
        If FT_Status <> FT_OK Then
            MsgBox("Failed to set parameters.")
            FT_Close(FT_Handle)
            Exit Sub
        End If

        '*** Set Flow Control ***
        FT_Status = FT_SetFlowControl(FT_Handle, FT_FLOW_RTS_CTS, 0, 0)
        If FT_Status <> FT_OK Then
            MsgBox("Failed to set flow control.")
            FT_Close(FT_Handle)
            Exit Sub
        End If

        '*** Set Initial RTS Control ***
        FT_Status = FT_SetRts(FT_Handle)
        If FT_Status <> FT_OK Then
            MsgBox("Failed to set RTS.")
            FT_Close(FT_Handle)
            Exit Sub
        End If

        '*** Set Initial DTR Control ***
        FT_Status = FT_SetDtr(FT_Handle)
        If FT_Status <> FT_OK Then
            MsgBox("Failed to set DTR.")
            FT_Close(FT_Handle)
            Exit Sub
        End If
        '*** Close the port ***
        FT_Close(FT_Handle)
        DLPSuccess = True
    End Sub

End Module
