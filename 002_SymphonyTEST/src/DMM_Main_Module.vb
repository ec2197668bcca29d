''' <summary>
''' Takes one DC voltage reading from a GPIB meter at address 22 and returns it through a ByRef
''' Single. Both subs run the same fixed exchange: select and initialize the board, reset the meter,
''' configure DC voltage with range 30.0 and resolution 0.1, send READ?, read the reply into a
''' 100-character buffer, then clear status with *CLS. Every step checks iberr, and on any nonzero
''' value it shows a message box and exits, so the caller's variable keeps whatever it held before.
''' The two subs differ only in name and in the spacing of their messages.
''' </summary>
Module DMM_Main_Module

    ''' <summary>
    ''' DMMReturnVoltage is written only after the reset, the configure, the read and the *CLS all
    ''' succeed. A caller can tell failure from success only by setting the variable to a known
    ''' value before the call.
    ''' </summary>
    Sub PhaseVoltageMeasure(ByRef DMMReturnVoltage As Single)
        ' This example parses strings and numbers from the instruments
        ' and reports their values

        Const SPRINT_SIZE As Integer = 100

        Dim Digit As Integer
        Dim V As Single
        Dim SINT As String
        Dim Address As Integer
        Dim Board As Integer
        Dim ibsta As Integer
        Dim iberr As Integer
        Dim ibcntl As Integer
        Dim StringInput As String
        Dim StringLength As Short
        Dim StringOutput As String
        Dim VSplit As Object
        Dim I As Object
        Dim FoundStr As Object
        Dim MinVal As Object

        Address = 22
        Call boardselect(Board)

        ' Without a board the sub exits here, so nothing is sent to address 22 and nothing is
        ' initialized.
        If GpibBoardPresent() Then
            Call initialize(Board, 0)
        Else
            MsgBox("Invalid GPIB interface card.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        StringOutput = "*RST"
        Call send(Address, StringOutput, iberr)

        If iberr Then
            MsgBox("Error in writing the string command to the GPIB instrument. HP DMM", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        ' Range 30.0 with resolution 0.1 is sent after *RST and before READ?, so the reading uses
        ' this setup rather than the reset state.
        StringOutput = "CONFIGURE:VOLTAGE:DC 30.0, 0.1"

        Call send(Address, StringOutput, iberr)

        If iberr Then
            MsgBox("Error in writing the string command to the GPIB instrument.   HP DMM", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        StringOutput = "READ?"

        Call send(Address, StringOutput, iberr)

        If iberr Then
            MsgBox("Error in writing the string command to the GPIB instrument.    HP DMM", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        ' SINT is filled to SPRINT_SIZE characters, and that same size is passed to IEenter as the
        ' limit for the reply.
        SINT = Space(SPRINT_SIZE)

        Call IEenter(SINT, SPRINT_SIZE, Digit, Address, iberr)

        If iberr Then
            MsgBox("Error in reading the response string from the GPIB instrument.    HP DMM", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        StringOutput = "*CLS"

        Call send(Address, StringOutput, iberr)

        ' A failure here discards the reading already held in SINT, because the sub exits before
        ' the assignment below.
        If iberr Then
            MsgBox("Error in writing the string command to the GPIB instrument.    HP DMM", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        ' This is an implicit String-to-Single conversion. A reply such as "+1.20000000E+01"
        ' becomes 12.0, while non-numeric text raises InvalidCastException rather than setting
        ' iberr.
        DMMReturnVoltage = SINT

    End Sub

    ''' <summary>
    ''' Same sequence as PhaseVoltageMeasure, range 30.0 and resolution 0.1, for the 12 V supply.
    ''' </summary>
    Sub Measure12V(ByRef DMMReturnVoltage As Single)
        ' This example parses strings and numbers from the instruments
        ' and reports their values

        Const SPRINT_SIZE As Integer = 100

        Dim Digit As Integer
        Dim V As Single
        Dim SINT As String
        Dim Address As Integer
        Dim Board As Integer
        Dim ibsta As Integer
        Dim iberr As Integer
        Dim ibcntl As Integer
        Dim StringInput As String
        Dim StringLength As Short
        Dim StringOutput As String
        Dim VSplit As Object
        Dim I As Object
        Dim FoundStr As Object
        Dim MinVal As Object

        Address = 22
        Call boardselect(Board)

        If GpibBoardPresent() Then
            Call initialize(Board, 0)
        Else
            MsgBox("Invalid GPIB interface card.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        StringOutput = "*RST"
        Call send(Address, StringOutput, iberr)

        If iberr Then
            MsgBox("Error in writing the string command to the GPIB instrument.    HP DMM", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        StringOutput = "CONFIGURE:VOLTAGE:DC 30.0, 0.1"

        Call send(Address, StringOutput, iberr)

        If iberr Then
            MsgBox("Error in writing the string command to the GPIB instrument.     HP DMM", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        StringOutput = "READ?"

        Call send(Address, StringOutput, iberr)

        If iberr Then
            MsgBox("Error in writing the string command to the GPIB instrument.     HP DMM", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        SINT = Space(SPRINT_SIZE)

        Call IEenter(SINT, SPRINT_SIZE, Digit, Address, iberr)

        If iberr Then
            MsgBox("Error in reading the response string from the GPIB instrument.    HP DMM", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        StringOutput = "*CLS"

        Call send(Address, StringOutput, iberr)

        If iberr Then
            MsgBox("Error in writing the string command to the GPIB instrument.     HP DMM", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        ' The same conversion and failure behaviour apply as in PhaseVoltageMeasure.
        DMMReturnVoltage = SINT

    End Sub
End Module
