Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Both check flags start False, so a check that never runs reads as not passed.
    ''' </summary>
    Private DLPSuccess As Boolean = False
    Private OscopeSuccess As Boolean = False
    Private testStatus As Boolean = True
    ''' <summary>
    ''' Each of the 24 slots holds "default" until a serial number is stored in it.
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
    ''' VB declares an upper bound here, so this array has 11 elements, indexed 0 to 10.
    ''' </summary>
    Private txMessage(10) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer adds no components, so only call Dispose when
        ' it is set. The base Dispose must run either way.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
