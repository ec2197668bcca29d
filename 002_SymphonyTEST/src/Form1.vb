' Holds the state a 24-unit test form keeps between runs and creates and disposes the form itself.
' The state covers pass flags, serial numbers, model and tester text, measured electrical values,
' an integer message buffer, indicator colours and log paths. The constructor builds the controls
' through InitializeComponent, and Dispose releases the component container before handing off to
' the base form. Each per-unit value sits in its own numbered field from 1 to 24 rather than in an
' array, so code handling one unit must name the matching numbered field.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container whose contents Dispose releases; it may be Nothing, which Dispose checks before
    ''' use.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' DLPSuccess and OscopeSuccess start False while testStatus starts True, so the starting
    ''' values differ between the two kinds of flag.
    ''' </summary>
    Private DLPSuccess As Boolean = False
    Private OscopeSuccess As Boolean = False
    Private testStatus As Boolean = True
    ''' <summary>
    ''' The thread of the last run that Start Test began.
    ''' </summary>
    Private testThread As System.Threading.Thread
    ''' <summary>
    ''' Each of the 24 serial slots starts as the literal text default rather than Nothing, so
    ''' reading an unset slot yields that text instead of a null reference.
    ''' </summary>
    Private serialNumber1 As String = "default"
    Private serialNumber2 As String = "default"
    Private serialNumber3 As String = "default"
    Private serialNumber4 As String = "default"
    Private serialNumber5 As String = "default"
    Private serialNumber6 As String = "default"
    Private serialNumber7 As String = "default"
    Private serialNumber8 As String = "default"
    Private serialNumber9 As String = "default"
    Private serialNumber10 As String = "default"
    Private serialNumber11 As String = "default"
    Private serialNumber12 As String = "default"
    Private serialNumber13 As String = "default"
    Private serialNumber14 As String = "default"
    Private serialNumber15 As String = "default"
    Private serialNumber16 As String = "default"
    Private serialNumber17 As String = "default"
    Private serialNumber18 As String = "default"
    Private serialNumber19 As String = "default"
    Private serialNumber20 As String = "default"
    Private serialNumber21 As String = "default"
    Private serialNumber22 As String = "default"
    Private serialNumber23 As String = "default"
    Private serialNumber24 As String = "default"
    Private ModelNumber As String = "default"
    Private TesterName As String = "default"
    ''' <summary>
    ''' Every reading starts at zero, so a stored 0 looks the same as a reading that was never
    ''' taken.
    ''' </summary>
    Private MeasurementVoltage5v1500 As Single = 0
    Private MeasurementVoltage12v1500 As Single = 0
    Private MeasurementVoltageTXVOC1500 As Single = 0

    Private MeasurementVoltage5v As Single = 0
    Private MeasurementCurrent5v As Single = 0
    Private MeasurementVoltage12v As Single = 0
    Private MeasurementCurrent12v As Single = 0
    Private MeasurementFrequency As Single = 0
    Private MeasurementVPP_H As Single = 0
    Private MeasurementVPP_L As Single = 0
    Private MeasurementRiseTime As Single = 0

    ''' <summary>
    ''' A Visual Basic array declared with (10) has an upper bound of 10, so this buffer holds 11
    ''' integers at indices 0 through 10.
    ''' </summary>
    Private txMessage(10) As Integer

    Private PowerMEAS1 As Single = 0
    Private FrequencyMEAS1 As Single = 0
    Private PhaseVoltage1 As Single = 0
    Private dummy As Integer

    ''' <summary>
    ''' Indicator colours that UpdateGUI paints onto Button1 to Button24; DimGray is unlit.
    ''' </summary>
    Private Color_Change1 As Color = Color.DimGray
    Private Color_Change2 As Color = Color.DimGray
    Private Color_Change3 As Color = Color.DimGray
    Private Color_Change4 As Color = Color.DimGray
    Private Color_Change5 As Color = Color.DimGray
    Private Color_Change6 As Color = Color.DimGray
    Private Color_Change7 As Color = Color.DimGray
    Private Color_Change8 As Color = Color.DimGray
    Private Color_Change9 As Color = Color.DimGray
    Private Color_Change10 As Color = Color.DimGray
    Private Color_Change11 As Color = Color.DimGray
    Private Color_Change12 As Color = Color.DimGray
    Private Color_Change13 As Color = Color.DimGray
    Private Color_Change14 As Color = Color.DimGray
    Private Color_Change15 As Color = Color.DimGray
    Private Color_Change16 As Color = Color.DimGray
    Private Color_Change17 As Color = Color.DimGray
    Private Color_Change18 As Color = Color.DimGray
    Private Color_Change19 As Color = Color.DimGray
    Private Color_Change20 As Color = Color.DimGray
    Private Color_Change21 As Color = Color.DimGray
    Private Color_Change22 As Color = Color.DimGray
    Private Color_Change23 As Color = Color.DimGray
    Private Color_Change24 As Color = Color.DimGray

    ''' <summary>
    ''' The 24 unit logs, set by GetFilePath.
    ''' </summary>
    Private PATH1 As String
    Private PATH2 As String
    Private PATH3 As String
    Private PATH4 As String
    Private PATH5 As String
    Private PATH6 As String
    Private PATH7 As String
    Private PATH8 As String
    Private PATH9 As String
    Private PATH10 As String
    Private PATH11 As String
    Private PATH12 As String
    Private PATH13 As String
    Private PATH14 As String
    Private PATH15 As String
    Private PATH16 As String
    Private PATH17 As String
    Private PATH18 As String
    Private PATH19 As String
    Private PATH20 As String
    Private PATH21 As String
    Private PATH22 As String
    Private PATH23 As String
    Private PATH24 As String

    ''' <summary>
    ''' InitializeComponent runs first so the form's controls exist before any other code in the
    ''' form touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso skips the right-hand test when disposing is False, so the container is released
        ' only on an explicit Dispose call, and only when it was actually created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs on every path, whether or not the container was released, so the
        ' form's own resources are always handed on.
        MyBase.Dispose(disposing)
    End Sub

End Class
