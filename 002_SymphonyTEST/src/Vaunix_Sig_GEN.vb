Imports System.Runtime.InteropServices

Module Vaunix_Sig_GEN

    'vnx_fsynsth.dll
    'Frequency synthesizer APIs
    '-----------------------------------------------
    'Value of Parameters

    'if a "bool" then turn on / set to 1 / high
    'SWP_MODE  -> Sweep / hop across the range at the selected speed
    ' -> just hop across the range

    'SWP_DIR  -> Sweep up
    ' -> Sweep down

    'SWP_CONTROL -> Start a sweep 
    ' -> Stop / reset a sweep

    'Most of the functions won't work unless you activate a device that is connected

    'connected devices can be opened or closed at will


    'Status codes returned from the API functions
    Private Const STATUS_OK = &H0                  'On success    
    ''' <summary>
    ''' These codes have the top bit set, so VB reads them as negative Integer values. They can be
    ''' compared directly with the Integer results of the declarations below.
    ''' </summary>
    Private Const BAD_PARAMETER = &H80010000       'Parameter or value out of range      
    Private Const BAD_HID_IO = &H80020000          'Error reading or writing from USB device
    Private Const DEVICE_NOT_READY = &H80030000    'Device of requested function is not ready       
    Private Const INVALID_DEVID = &H80000000    'Invalid devID supplied        

    'Device status codes
    Private Const DEV_CONNECTED = &H01       'Set if the device is currently connected
    ''' <summary>
    ''' The status and sweep values 1, 2, 4, 8 and 16 are separate bits. Test them with And, since
    ''' several can be set in one status word.
    ''' </summary>
    Private Const DEV_OPENED = &H02    'Set if the device is currently opened and available for use

    'Sweep Parameters
    Private Const SWP_ACTIVE = &H04    'Set if the sweep is currently active
    Private Const SWP_UP = &H08    'Set if sweeping up, clear if sweeping down
    Private Const SWP_REPEAT = &H10    'Set if repeat, clear if only executing once


    Public Declare Sub fnLSG_SetTestMode Lib "vnx_fsynsth.dll" Alias "_fnLSG_SetTestMode@4" (ByVal testmode As Integer)
    Public Declare Function fnLSG_GetNumDevices Lib "vnx_fsynsth.dll" Alias "_fnLSG_GetNumDevices@0" () As Integer
    ''' <summary>
    ''' The buffer this pointer addresses is unmanaged memory owned by the caller. It must stay
    ''' allocated until the call returns.
    ''' </summary>
    Public Declare Function fnLSG_GetDevInfo Lib "vnx_fsynsth.dll" Alias "_fnLSG_GetDevInfo@4" (ByVal ActiveDevices As IntPtr) As Integer
    Public Declare Function fnLSG_GetDeviceStatus Lib "vnx_fsynsth.dll" Alias "_fnLSG_GetDeviceStatus@4" (ByVal deviceID As Integer) As Integer
    ''' <summary>
    ''' VBByRefStr lets the DLL write into the string in place. The string passed in must already be
    ''' long enough to hold the model name.
    ''' </summary>
    Public Declare Function fnLSG_GetModelName Lib "vnx_fsynsth.dll" Alias "_fnLSG_GetModelName@8" (ByVal deviceID As Integer, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef modelname As String) As Integer

    'Basic Action functions
    Public Declare Function fnLSG_InitDevice Lib "vnx_fsynsth.dll" Alias "_fnLSG_InitDevice@4" (ByVal deviceID As Integer) As Integer
    Public Declare Function fnLSG_CloseDevice Lib "vnx_fsynsth.dll" Alias "_fnLSG_CloseDevice@4" (ByVal deviceID As Integer) As Integer
    Public Declare Function fnLSG_GetSerialNumber Lib "vnx_fsynsth.dll" Alias "_fnLSG_GetSerialNumber@4" (ByVal deviceID As Integer) As Integer

    'Basic operating functions
    Public Declare Function fnLSG_SetFrequency Lib "vnx_fsynsth.dll" Alias "_fnLSG_SetFrequency@8" (ByVal deviceID As Integer, ByVal frequency As Integer) As Integer
    Public Declare Function fnLSG_SetStartFrequency Lib "vnx_fsynsth.dll" Alias "_fnLSG_SetStartFrequency@8" (ByVal deviceID As Integer, ByVal startfrequency As Integer) As Integer
    Public Declare Function fnLSG_SetEndFrequency Lib "vnx_fsynsth.dll" Alias "_fnLSG_SetEndFrequency@8" (ByVal deviceID As Integer, ByVal endfrequency As Integer) As Integer
    Public Declare Function fnLSG_SetFrequencyStep Lib "vnx_fsynsth.dll" Alias "_fnLSG_SetFrequencyStep@8" (ByVal deviceID As Integer, ByVal frequencystep As Integer) As Integer
    Public Declare Function fnLSG_SetDwellTime Lib "vnx_fsynsth.dll" Alias "_fnLSG_SetDwellTime@8" (ByVal deviceID As Integer, ByVal dwelltime As Integer) As Integer
    Public Declare Function fnLSG_SetPowerLevel Lib "vnx_fsynsth.dll" Alias "_fnLSG_SetPowerLevel@8" (ByVal deviceID As Integer, ByVal powerlevel As Integer) As Integer
    Public Declare Function fnLSG_SetRFOn Lib "vnx_fsynsth.dll" Alias "_fnLSG_SetRFOn@8" (ByVal deviceID As Integer, ByVal rf_on As Integer) As Integer
    Public Declare Function fnLSG_SetSweepDirection Lib "vnx_fsynsth.dll" Alias "_fnLSG_SetSweepDirection@8" (ByVal deviceID As Integer, ByVal ramp_up As Integer) As Integer
    Public Declare Function fnLSG_SetSweepMode Lib "vnx_fsynsth.dll" Alias "_fnLSG_SetSweepMode@8" (ByVal deviceID As Integer, ByVal ramp_mode As Integer) As Integer
    Public Declare Function fnLSG_StartSweep Lib "vnx_fsynsth.dll" Alias "_fnLSG_StartSweep@8" (ByVal deviceID As Integer, ByVal start_sweep As Integer) As Integer
    Public Declare Function fnLSG_SetUseInternalRef Lib "vnx_fsynsth.dll" Alias "_fnLSG_SetUseInternalRef@8" (ByVal deviceID As Integer, ByVal internal As Integer) As Integer
    Public Declare Function fnLSG_SaveSettings Lib "vnx_fsynsth.dll" Alias "_fnLSG_SaveSettings@4" (ByVal deviceID As Integer) As Integer
    Public Declare Function fnLSG_GetFrequency Lib "vnx_fsynsth.dll" Alias "_fnLSG_GetFrequency@4" (ByVal deviceID As Integer) As Integer
    Public Declare Function fnLSG_GetStartFrequency Lib "vnx_fsynsth.dll" Alias "_fnLSG_GetStartFrequency@4" (ByVal deviceID As Integer) As Integer
    Public Declare Function fnLSG_GetEndFrequency Lib "vnx_fsynsth.dll" Alias "_fnLSG_GetEndFrequency@4" (ByVal deviceID As Integer) As Integer
    Public Declare Function fnLSG_GetDwellTime Lib "vnx_fsynsth.dll" Alias "_fnLSG_GetDwellTime@4" (ByVal deviceID As Integer) As Integer
    ''' <summary>
    ''' Unlike the other entries, this alias has no fnLSG prefix.
    ''' </summary>
    Public Declare Function fnLSG_GetFrequencyStep Lib "vnx_fsynsth.dll" Alias "_GetFrequencyStep@4" (ByVal deviceID As Integer) As Integer
    Public Declare Function fnLSG_GetRF_On Lib "vnx_fsynsth.dll" Alias "_fnLSG_GetRF_On@4" (ByVal deviceID As Integer) As Integer
    Public Declare Function fnLSG_GetUseInternalRef Lib "vnx_fsynsth.dll" Alias "_fnLSG_GetUseInternalRef@4" (ByVal deviceID As Integer) As Integer
    Public Declare Function fnLSG_GetMaxFreq Lib "vnx_fsynsth.dll" Alias "_fnLSG_GetMaxFreq@4" (ByVal deviceID As Integer) As Integer
    Public Declare Function fnLSG_GetMinFreq Lib "vnx_fsynsth.dll" Alias "_fnLSG_GetMinFreq@4" (ByVal deviceID As Integer) As Integer
    Public Declare Function fnLSG_GetMinPwr Lib "vnx_fsynsth.dll" Alias "_fnLSG_GetMinPwr@4" (ByVal deviceID As Integer) As Integer
    Public Declare Function fnLSG_GetMaxPwr Lib "vnx_fsynsth.dll" Alias "_fnLSG_GetMaxPwr@4" (ByVal deviceID As Integer) As Integer
    Public Declare Function fnLSG_GetPowerLevel Lib "vnx_fsynsth.dll" Alias "_fnLSG_GetPowerLevel@4" (ByVal deviceID As Integer) As Integer

    '---------------------    
End Module
