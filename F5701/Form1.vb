' Declares the state of the main Windows Forms window: status-message and timing constants, a
' device object and a device list, timers, data bindings, string-keyed lookup tables, Type-valued
' fields, a queue of held-back slider changes, log windows, the receive-path tab controls and a
' Win32 window-lock import. The reflection import supplies the binding flags for name-based member
' lookups, and the interop import supplies the user32 declaration. Reference-typed fields here
' start as Nothing and the IntPtr starts as zero, so each must be assigned before it is read.
Imports System.Reflection
Imports System.Runtime.InteropServices

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Const PRODUCT_NAME As String = "mmWave Upconverter / Downconverter"
    Private Const COMPANY_URL As String = "http://www.elmerex.com"
    Private Const COMPANY_NAME As String = "Elmerex Electronics America, Inc."


    Private Const MESSAGE_SEARCHING_USB_BOARDS As String = "Searching for connected USB interface boards.  Please wait..."
    Private Const MESSAGE_CONNECTED_USB_BOARDS As String = "USB interface board connected."
    Private Const MESSAGE_NO_USB_BOARDS_DETECTED As String = "Please connect USB interface board."
    Private Const MESSAGE_NO_USB_DRIVER_DETECTED As String = "FTDI Drivers not found.  Please click the Help menu then select Install Drivers."

    'Binding flag for DLL access
    Private Const bindingFlag As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase

    ''' <summary>
    ''' Milliseconds, the unit of Windows.Forms.Timer.Interval, so 2500 means a scan every 2.5
    ''' seconds.
    ''' </summary>
    Private Const USB_HARDWARE_SCAN_INTERVAL_MS As Integer = 2500

    Friend WithEvents BindingSource1 As BindingSource
    ''' <summary>
    ''' WithEvents lets Handles clauses attach to this object's events, and assigning a new instance
    ''' to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Dut As F5701_DLL.F5701
    ''' <summary>
    ''' Windows.Forms timers raise Tick on the UI thread, so their handlers can update controls
    ''' directly without Invoke.
    ''' </summary>
    Friend WithEvents TmrDetectNotification As System.Windows.Forms.Timer
    Friend WithEvents TmrDutConnection As System.Windows.Forms.Timer

    Friend WithEvents TmrAutoClose As System.Windows.Forms.Timer
    Friend WithEvents TmrProgressBarClear As System.Windows.Forms.Timer

    Friend WithEvents TmrSliderDelaySend As System.Windows.Forms.Timer

    ''' <summary>
    ''' These hold a sender and EventArgs pair, the same shape as an event handler's arguments.
    ''' </summary>
    Private SliderDelaySender As Object
    Private sliderDelayEvent As EventArgs


    ''' <summary>
    ''' Declared WithEvents so Handles clauses can hook each Binding's Format and Parse events.
    ''' </summary>
    Friend WithEvents Binding_ch_pwd_1 As System.Windows.Forms.Binding
    Friend WithEvents Binding_vga_set_1 As System.Windows.Forms.Binding
    Friend WithEvents Binding_ps_set_1 As System.Windows.Forms.Binding

    ''' <summary>
    ''' Each key is a string that maps to a list of strings. These dictionaries stay Nothing until
    ''' they are constructed.
    ''' </summary>
    Private controlDictionaryToField As Dictionary(Of String, List(Of String))
    Private controlDictionaryDuplicates As Dictionary(Of String, List(Of String))
    Private controlDictionarySyncs As Dictionary(Of String, controlSync)
    Private controlDictionarySyncControls As Dictionary(Of String, List(Of String))
    Private controlDictionaryAllOnOffButtons As Dictionary(Of String, List(Of String))

    ''' <summary>
    ''' At class level, Dim declares a private instance field, so these Type values are per form and
    ''' unset until assigned.
    ''' </summary>
    Dim ME_TYPE As Type

    Dim TRACKBAR_TYPE As Type
    Dim IDT_TRACKBAR_TYPE As Type
    Dim CHECKBOX_TYPE As Type
    Dim NUMERIC_UPDOWN_TYPE As Type
    Dim COMBOBOX_TYPE As Type

    Dim INVERTED_CHECKBOX_TYPE As Type
    Dim CHECKBOX_LABEL_TYPE As Type
    Dim MENUITEM_TYPE As Type
    Dim LED_BULB_TYPE As Type

    Dim LABEL_TYPE As Type
    Dim DUT_TYPE As Type
    Dim BOOLEAN_TYPE As Type
    Dim BYTE_TYPE As Type
    Dim USHORT_TYPE As Type
    Dim SHORT_TYPE As Type
    Dim UINT16_TYPE As Type
    Dim INT16_TYPE As Type
    Dim UINT32_TYPE As Type
    Dim INT32_TYPE As Type
    Dim UINT64_TYPE As Type
    Dim INT64_TYPE As Type
    Dim INTEGER_TYPE As Type
    Dim DOUBLE_TYPE As Type
    Dim SINGLE_TYPE As Type
    Dim DECIMAL_TYPE As Type

    ''' <summary>
    ''' A Queue is first-in first-out, so held-back slider changes come out in the order they were
    ''' queued.
    ''' </summary>
    Dim SliderQueue As Queue(Of Slider_Queue)

    ''' <summary>
    ''' A slider change held back for TmrSliderDelaySend_Tick, which replays it through Control_ValueChanged.
    ''' </summary>
    Private Structure Slider_Queue
        ''' <summary>
        ''' Typed as Object so that any control type can be stored. Because Slider_Queue is a
        ''' structure, each dequeued item is a separate value.
        ''' </summary>
        Dim sliderControl As Object
        Dim e As EventArgs
    End Structure

    ''' <summary>
    ''' One entry per device object. The list is Nothing until it is created.
    ''' </summary>
    Dim dutList As List(Of F5701_DLL.F5701)

    Dim logBitFieldObj As LogWindow
    Dim logRegisterObj As LogWindow
    Dim logDegugRegisterObj As LogWindow

    Dim gainLut As F57xx_GainLut


    Dim FORM_HANDLE As IntPtr

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents btnRxWarmupAllOn As Button
    Friend WithEvents btnRxWarmupAllOff As Button
    Friend WithEvents btnRxEnableAllOn As Button
    Friend WithEvents btnRxEnableAllOff As Button
    Friend WithEvents chkRxBiasWarmupEn As CheckBox
    Friend WithEvents chkRxLoDriverWarmupEn As CheckBox
    Friend WithEvents chkRxMixerWarmupEn As CheckBox
    Friend WithEvents chkRxVgaBiasWarmupEn As CheckBox
    Friend WithEvents chkRxLna1WarmupEn As CheckBox
    Friend WithEvents chkRxLna2WarmupEn As CheckBox
    Friend WithEvents chkRxLoDriverEn As CheckBox
    Friend WithEvents chkRxBiasEn As CheckBox
    Friend WithEvents chkRxMixerEn As CheckBox
    Friend WithEvents chkRxVgaBiasEn As CheckBox
    Friend WithEvents chkRxLna1En As CheckBox
    Friend WithEvents chkRxLna2En As CheckBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents tabRxVgaFeSet As TabPage
    Friend WithEvents TableLayoutPanel17 As TableLayoutPanel
    Friend WithEvents trkRxVga1GainCtrl As calneTia
    Friend WithEvents trkRxVga2GainCtrl As calneTia
    Friend WithEvents trkFeRxVga1Bias As calneTia
    Friend WithEvents trkFeRxVga2Bias As calneTia
    Friend WithEvents Label57 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Label71 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents Label82 As Label
    Friend WithEvents Label83 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents Label107 As Label
    Friend WithEvents Label110 As Label
    Friend WithEvents Label111 As Label
    Friend WithEvents Label113 As Label
    Friend WithEvents Label117 As Label
    Friend WithEvents tabRxBias As TabPage
    Friend WithEvents tabRxCal As TabPage
    Friend WithEvents TableLayoutPanel24 As TableLayoutPanel
    Friend WithEvents ReceivePath24xPresetToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' EntryPoint names the exported function. VB requires an empty body for a DllImport function,
    ''' and the runtime forwards the call to user32. Windows allows only one locked window at a
    ''' time, and passing IntPtr.Zero releases the lock. The result is False when the call fails,
    ''' for example when another window already holds the lock.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="LockWindowUpdate")>
    Public Shared Function LockWindowUpdate(ByVal hWndLock As IntPtr) As Boolean
    End Function
End Class
