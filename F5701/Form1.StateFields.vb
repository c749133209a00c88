' Holds the form's shared state: flags, a counter and a notification count, folder and file paths
' for lookup tables and settings files, and a warning text. Every path starts from the folder
' holding the executable.
Imports System.IO
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports F5701_DLL
Partial Public Class Form1
    Inherits Form

    Private VALID_ADAPTER_CONNECTED As Boolean = False
    Private SETTING_DEFAULT_VALUES As Boolean = False
    Private CONTROL_CHANGED_VALUE As Boolean = False
    Private GUI_DISPLAYED As Boolean = False
    Private GUI_STARTING_UP As Boolean = True
    Private GAIN_LUT_COMMAND_EXECUTED As Boolean = False
    Private needsSpiConfiguration As Boolean = True
    Private SEND_SLIDER_DATA As Boolean = False
    ''' <summary>
    ''' Starts at -1 rather than 0.
    ''' </summary>
    Private _connectedInterfaceCount As Integer = -1
    Private showAddressChangeDialog As Boolean = True
    Private dutBindingSource As New BindingSource
    Private defaultLutPath As String = Path.GetDirectoryName(Application.ExecutablePath)
    ''' <summary>
    ''' Field initializers run in the order written, so defaultLutPath must stay declared above the
    ''' fields that copy it.
    ''' </summary>
    Private gainOpenPath As String = defaultLutPath
    Private biasOpenPath As String = defaultLutPath
    Private Const defaultF5701ZLGainLutName As String = "F5701ZL_Default_Lookup_Table.csv"
    ''' <summary>
    ''' If the executable sits in folder App, this gives App\F5701ZL_Default_Lookup_Table.csv.
    ''' </summary>
    Private defaultGainLutPath As String = Path.Combine(defaultLutPath, defaultF5701ZLGainLutName)
    Private gainLutOpenPath As String = defaultLutPath

    Private Const defaultSettingsFileName As String = "F5701ZL_Default_Settings.xml"
    Private defaultSettingsPath As String = Path.GetDirectoryName(Application.ExecutablePath)
    Private defaultSettingsFileNamePath As String = Path.Combine(defaultSettingsPath, defaultSettingsFileName)
    Private deviceSettingOpenPath As String = defaultSettingsPath
    ''' <summary>
    ''' Equal to IntPtr.Zero.
    ''' </summary>
    Private FORM_EMPTY_HANDLE As IntPtr = New IntPtr(0)
    Private RUNNING_MACRO As Boolean = False

    ''' <summary>
    ''' The vbCrLf joins break the text into eight lines when it is displayed.
    ''' </summary>
    Private warningMessage As String = "Warning: Register Configuration Files with supported Bias" + vbCrLf +
        "modes are supplied with the GUI. Consult your Elmerex" + vbCrLf +
        "Field Applications Engineer prior to modifying the" + vbCrLf +
        "configuration files and/or loading custom configuration" + vbCrLf +
        "files as this may result in unexpected chip performance" + vbCrLf +
        "and may not be supported by Elmerex." + vbCrLf +
        "Click OK to proceed at your own risk or" + vbCrLf +
        "Cancel to return to safety."
    Private tmrNotificationCount As Integer = 0

    ''' <summary>
    ''' The field initializers above have already run when InitializeComponent is called.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
