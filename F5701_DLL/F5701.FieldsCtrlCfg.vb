' Exposes the F5701 device's registers, GPIO lines and clock settings as properties, backed by
' private pvt_ fields that cache the last known value of each register field. Register getters
' refresh their cache from the device through a Read_ routine when IoInterface is open, and raise
' PropertyRead. Setters can refresh first through that Read_ routine when READ_MODIFY_WRITE is
' set, then update the cache and write the whole register back when the port is open, and raise
' PropertyChanged. LUT-entry update functions fill several cached fields at once from one entry
' and then perform a single register write. ConfigurePort prepares both FTDI MPSSE interfaces, and
' Close and Finalize shut them down. Reflection helpers read or write the pvt_ fields by name
' without touching the hardware.
Option Explicit On
Imports System.ComponentModel
Imports System.Reflection
Imports System.Runtime.CompilerServices

Partial Public Class F5701
    Implements INotifyPropertyChanged

#Region "NOTIFY PROPERTY CHANGED EVENT"

    ''' <summary>
    ''' CallerMemberName fills in the calling property's name, so a setter can call this with no
    ''' argument and listeners receive that property's name.
    ''' </summary>
    Private Sub NotifyPropertyChanged(<CallerMemberName()> Optional ByVal propertyName As String = Nothing)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Raises PropertyRead, an event separate from PropertyChanged, so listeners can tell a
    ''' register read apart from a value change; CallerMemberName supplies the getter's name the
    ''' same way.
    ''' </summary>
    Private Sub NotifyPropertyRead(<CallerMemberName()> Optional ByVal propertyName As String = Nothing)
        RaiseEvent PropertyRead(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
#End Region 'NOTIFY PROPERTY CHANGED EVENT

#Region "PROPERTIES AND CONSTRUCTS"
    ''' <summary>
    ''' Read-only identifier of this instance, returned from idValue.
    ''' </summary>
    Public ReadOnly Property ID As Guid
        Get
            Return idValue
        End Get
    End Property

    ' Indicates if IO Interface is opened
    Public Property IsOpen As Boolean
        Get
            ' Only a stored flag with no notification; the register accessors below test
            ' IoInterface.IsOpen rather than this value, so the two can disagree.
            Return _IsOpen
        End Get
        Set(value As Boolean)
            _IsOpen = value
        End Set
    End Property
#End Region 'PROPERTIES AND CONSTRUCTS

#Region "NOT REGISTERS"

    ''' <summary>
    ''' Drives the TRX pin on port C when the interface is open and caches the value in either case.
    ''' Any nonzero value drives the line high: setting 5 gives CBool(5) = True, SetTRXLine stores
    ''' its own converted value, and then the raw 5 overwrites the cache.
    ''' </summary>
    Public Property TRX_GPIO As UInt16
        Get
            Return pvt_TRX_GPIO
        End Get
        Set(value As UInt16)
            If IoInterface.IsOpen Then
                SetTRXLine(CBool(value))
            End If
            ' Stored after the hardware call so the raw value set by the caller replaces whatever
            ' SetTRXLine cached.
            pvt_TRX_GPIO = value
            NotifyPropertyChanged()
        End Set
    End Property

    ''' <summary>
    ''' Works like TRX_GPIO but for the line driven through SetVefulseLine; a closed interface only
    ''' updates the cache and the notification.
    ''' </summary>
    Public Property VEFUSE_GPIO As UInt16
        Get
            Return pvt_VEFUSE_GPIO
        End Get
        Set(value As UInt16)
            If IoInterface.IsOpen Then
                SetVefulseLine(CBool(value))
            End If
            pvt_VEFUSE_GPIO = value
            NotifyPropertyChanged()
        End Set
    End Property

    ''' <summary>
    ''' Controls the physical standby pin, which is separate from the STANDBY register field in
    ''' CTRL_CFG below.
    ''' </summary>
    Public Property STANDBY_GPIO As UInt16
        Get
            Return pvt_STANDBY_GPIO
        End Get
        Set(value As UInt16)
            If IoInterface.IsOpen Then
                SetStandbyLine(CBool(value))
            End If
            pvt_STANDBY_GPIO = value
            NotifyPropertyChanged()
        End Set
    End Property

    ''' <summary>
    ''' Only stores the value; unlike ClockFrequencyMHz, no hardware call is made and no change
    ''' notification is raised.
    ''' </summary>
    Public Property ReadFrequencyMHz As Double
        Get
            Return pvt_readClockFrequencyMHz
        End Get
        Set(value As Double)
            pvt_readClockFrequencyMHz = value
        End Set
    End Property

    Public Property WriteFrequencyMHz As Double
        Get
            Return pvt_writeClockFrequencyMHz
        End Get
        Set(value As Double)
            pvt_writeClockFrequencyMHz = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the register properties, the setter calls IoInterface directly without checking
    ''' whether it is open, and no change notification is raised.
    ''' </summary>
    Public Property ClockFrequencyMHz As Double
        Get
            Return pvt_clockFrequencyMHz
        End Get
        Set(value As Double)
            ' The interface is updated before the cached value, so if this call throws, the cache
            ' keeps the previous frequency.
            IoInterface.SetClockFrequencyMHz(value)
            pvt_clockFrequencyMHz = value
        End Set
    End Property

#End Region

#Region "REGISTERS"

#Region "LUT ENTRY UPDATES"

    ''' <summary>
    ''' Copies the VGA fields of one LUT entry into the TX cache, then writes them in one register
    ''' operation and returns the name/value pairs that Write_TX_VGA_SET produces. No IsOpen test is
    ''' made here, and no change notifications are raised for the individual fields.
    ''' </summary>
    Public Function UpdateTxVgaSet(ByRef vgaEntry As LutEntryVga) As List(Of KeyValuePair(Of String, UInt16))
        pvt_TXVGA1_RTUNE = vgaEntry.Vga1RtuneValue
        pvt_TXVGA1_PT_PT2 = vgaEntry.Vga1PtPt2Value
        pvt_TXVGA2_CTRL = vgaEntry.Vga2CtrlValue
        pvt_TXVGA1_CTRL = vgaEntry.Vga1CtrlValue
        pvt_TXVGA_SW_3P5 = vgaEntry.VgaSw3p5Value
        pvt_TXVGA_SW_0P25 = vgaEntry.VgaSw0p25Value
        ' Every cached field above must be assigned before this call, because the write takes its
        ' content from the cache.
        Return Write_TX_VGA_SET()
    End Function

    ''' <summary>
    ''' RX counterpart of UpdateTxVgaSet; it reads the same LutEntryVga fields except the two Vga1
    ''' RTUNE and PT_PT2 values.
    ''' </summary>
    Public Function UpdateRxVgaSet(ByRef vgaEntry As LutEntryVga) As List(Of KeyValuePair(Of String, UInt16))
        pvt_RXVGA2_CTRL = vgaEntry.Vga2CtrlValue
        pvt_RXVGA1_CTRL = vgaEntry.Vga1CtrlValue
        pvt_RXVGA_SW_0P25 = vgaEntry.VgaSw0p25Value
        pvt_RXVGA_SW_3P5 = vgaEntry.VgaSw3p5Value
        Return Write_RX_VGA_SET()
    End Function

    ''' <summary>
    ''' Fills the TX front-end cache from the entry's RF VGA gain, VGA2 PT_PT2 and both bias values,
    ''' then writes them together.
    ''' </summary>
    Public Function UpdateTxFeSet(ByRef feEntry As LutEntryFe) As List(Of KeyValuePair(Of String, UInt16))
        pvt_TX_RFVGA_GAIN = feEntry.RfVgaGainValue
        pvt_TXVGA2_PT_PT2 = feEntry.Vga2PtPt2Value
        pvt_TXVGA2_BIAS = feEntry.Vga2BiasValue
        pvt_TXVGA1_BIAS = feEntry.Vga1BiasValue
        Return Write_TX_FE_SET()
    End Function

    ''' <summary>
    ''' Fills the RX front-end cache from the entry's two LNA gains, the LNA2 feedback value and
    ''' both VGA bias values, then writes them together.
    ''' </summary>
    Public Function UpdateRxFeSet(ByRef feEntry As LutEntryFe) As List(Of KeyValuePair(Of String, UInt16))
        pvt_RX_LNA2_FB = feEntry.Lna2FbValue
        pvt_RX_LNA2_GAIN = feEntry.Lna2GainValue
        pvt_RX_LNA1_GAIN = feEntry.Lna1GainValue
        pvt_RXVGA2_BIAS = feEntry.Vga2BiasValue
        pvt_RXVGA1_BIAS = feEntry.Vga1BiasValue
        Return Write_RX_FE_SET()
    End Function

#End Region 'LUT ENTRY UPDATES


#Region "REGISTER - CTRL_CFG 00"

    ''' <summary>
    ''' Write-only field of CTRL_CFG: setting it writes the whole register when the port is open,
    ''' and no getter exists to read it back.
    ''' </summary>
    Public Overridable WriteOnly Property IO_TEST As UInt16
        Set(value As UInt16)
            pvt_IO_TEST = value
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged()
        End Set
    End Property

    Public Overridable WriteOnly Property SCAN_MODE As UInt16
        Set(value As UInt16)
            pvt_SCAN_MODE = value
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged()
        End Set
    End Property

    ''' <summary>
    ''' Setting RESET sends the register with the given value, then clears the cached field.
    ''' </summary>
    Public Overridable WriteOnly Property RESET As UInt16
        Set(value As UInt16)
            pvt_RESET = value
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            ' Cleared after the write, so the cache never keeps a nonzero reset value and a later
            ' CTRL_CFG write triggered by another field starts from 0 here.
            pvt_RESET = 0
            NotifyPropertyChanged()
        End Set
    End Property

    ''' <summary>
    ''' Pattern used by every read/write register field below: the getter refreshes all CTRL_CFG
    ''' fields from the device when open, and otherwise returns the last cached value.
    ''' </summary>
    Public Overridable Property RSV_CTRL_CFG_12 As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_CTRL_CFG()
            End If
            NotifyPropertyRead()
            Return pvt_RSV_CTRL_CFG_12
        End Get
        Set(value As UInt16)
            ' With READ_MODIFY_WRITE set, every field is reloaded from the device first, so the
            ' write that follows keeps the chip's current values in the other fields. This refresh
            ' depends only on the flag, not on IoInterface.IsOpen.
            If READ_MODIFY_WRITE Then
                Read_CTRL_CFG()
            End If
            pvt_RSV_CTRL_CFG_12 = value
            ' The whole register goes out, built from all cached CTRL_CFG fields, not just this
            ' one.
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged()
        End Set
    End Property

    ''' <summary>
    ''' Register field inside CTRL_CFG, separate from the STANDBY_GPIO pin property above.
    ''' </summary>
    Public Overridable Property STANDBY As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_CTRL_CFG()
            End If
            NotifyPropertyRead()
            Return pvt_STANDBY
        End Get
        Set(value As UInt16)
            If READ_MODIFY_WRITE Then
                Read_CTRL_CFG()
            End If
            pvt_STANDBY = value
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged()
        End Set
    End Property

    ''' <summary>
    ''' Same read-refresh and write-back pattern as the other CTRL_CFG fields; because each getter
    ''' calls Read_CTRL_CFG, reading several fields in turn produces one device read per field.
    ''' </summary>
    Public Overridable Property SA_IDX As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_CTRL_CFG()
            End If
            NotifyPropertyRead()
            Return pvt_SA_IDX
        End Get
        Set(value As UInt16)
            If READ_MODIFY_WRITE Then
                Read_CTRL_CFG()
            End If
            pvt_SA_IDX = value
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged()
        End Set
    End Property

    Public Overridable Property STROBE_PROG As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_CTRL_CFG()
            End If
            NotifyPropertyRead()
            Return pvt_STROBE_PROG
        End Get
        Set(value As UInt16)
            If READ_MODIFY_WRITE Then
                Read_CTRL_CFG()
            End If
            pvt_STROBE_PROG = value
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged()
        End Set
    End Property

    Public Overridable Property LO_SEL As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_CTRL_CFG()
            End If
            NotifyPropertyRead()
            Return pvt_LO_SEL
        End Get
        Set(value As UInt16)
            If READ_MODIFY_WRITE Then
                Read_CTRL_CFG()
            End If
            pvt_LO_SEL = value
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged()
        End Set
    End Property

    Public Overridable Property LO_EN As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_CTRL_CFG()
            End If
            NotifyPropertyRead()
            Return pvt_LO_EN
        End Get
        Set(value As UInt16)
            If READ_MODIFY_WRITE Then
                Read_CTRL_CFG()
            End If
            pvt_LO_EN = value
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged()
        End Set
    End Property

    Public Overridable Property TRX_SEL As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_CTRL_CFG()
            End If
            NotifyPropertyRead()
            Return pvt_TRX_SEL
        End Get
        Set(value As UInt16)
            If READ_MODIFY_WRITE Then
                Read_CTRL_CFG()
            End If
            pvt_TRX_SEL = value
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged()
        End Set
    End Property

    Public Overridable Property TRN As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_CTRL_CFG()
            End If
            NotifyPropertyRead()
            Return pvt_TRN
        End Get
        Set(value As UInt16)
            If READ_MODIFY_WRITE Then
                Read_CTRL_CFG()
            End If
            pvt_TRN = value
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged()
        End Set
    End Property

    ''' <summary>
    ''' Last CTRL_CFG field; like the others, it shares the same register write, so changing any one
    ''' field resends the values cached for all of them.
    ''' </summary>
    Public Overridable Property TRX_EN As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_CTRL_CFG()
            End If
            NotifyPropertyRead()
            Return pvt_TRX_EN
        End Get
        Set(value As UInt16)
            If READ_MODIFY_WRITE Then
                Read_CTRL_CFG()
            End If
            pvt_TRX_EN = value
            If IoInterface.IsOpen Then
                Write_CTRL_CFG()
            End If
            NotifyPropertyChanged()
        End Set
    End Property

#End Region 'REGISTER - CTRL_CFG 00


#Region "REGISTER - LUT"

    ''' <summary>
    ''' Reserved LUT bits can only be read: a read refreshes the whole LUT register cache when the
    ''' port is open.
    ''' </summary>
    Public Overridable ReadOnly Property RSV_LUT As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_LUT()
            End If
            NotifyPropertyRead()
            Return pvt_RSV_LUT
        End Get
    End Property

    ''' <summary>
    ''' LUT fields follow the CTRL_CFG pattern, using Read_LUT and Write_LUT instead.
    ''' </summary>
    Public Overridable Property LUT_TRN As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_LUT()
            End If
            NotifyPropertyRead()
            Return pvt_LUT_TRN
        End Get
        Set(value As UInt16)
            If READ_MODIFY_WRITE Then
                Read_LUT()
            End If
            pvt_LUT_TRN = value
            If IoInterface.IsOpen Then
                Write_LUT()
            End If
            NotifyPropertyChanged()
        End Set
    End Property

    ''' <summary>
    ''' Sets the LUT pointer field; with READ_MODIFY_WRITE set, LUT_TRN is reloaded from the device
    ''' first, so the write keeps its device value.
    ''' </summary>
    Public Overridable Property LUT_PTR As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_LUT()
            End If
            NotifyPropertyRead()
            Return pvt_LUT_PTR
        End Get
        Set(value As UInt16)
            If READ_MODIFY_WRITE Then
                Read_LUT()
            End If
            pvt_LUT_PTR = value
            If IoInterface.IsOpen Then
                Write_LUT()
            End If
            NotifyPropertyChanged()
        End Set
    End Property

    Public Overridable ReadOnly Property RSV_LUT_0_3 As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_LUT()
            End If
            NotifyPropertyRead()
            Return pvt_RSV_LUT_0_3
        End Get
    End Property

#End Region 'REGISTER - LUT


#Region "REGISTER - SHIFTREG"

    ''' <summary>
    ''' SHIFTREG fields are mostly read-only; each getter re-reads the entire register when open.
    ''' </summary>
    Public Overridable ReadOnly Property RSV_SHIFTREG As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_SHIFTREG()
            End If
            NotifyPropertyRead()
            Return pvt_RSV_SHIFTREG
        End Get
    End Property

    ''' <summary>
    ''' Read-only; the value comes from the most recent Read_SHIFTREG while the port is open, or
    ''' from the cache otherwise.
    ''' </summary>
    Public Overridable ReadOnly Property OTP_UCOR As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_SHIFTREG()
            End If
            NotifyPropertyRead()
            Return pvt_OTP_UCOR
        End Get
    End Property

    Public Overridable ReadOnly Property OTP_COR As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_SHIFTREG()
            End If
            NotifyPropertyRead()
            Return pvt_OTP_COR
        End Get
    End Property

    Public Overridable ReadOnly Property SHIFTREG_ADDR_EN As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_SHIFTREG()
            End If
            NotifyPropertyRead()
            Return pvt_SHIFTREG_ADDR_EN
        End Get
    End Property

    ''' <summary>
    ''' The only writable SHIFTREG field; with no getter, the stored value can be read only through
    ''' GetClassVariableValue.
    ''' </summary>
    Public Overridable WriteOnly Property SHIFTREG_ADDR_PROG As UInt16
        Set(value As UInt16)
            pvt_SHIFTREG_ADDR_PROG = value
            If IoInterface.IsOpen Then
                Write_SHIFTREG()
            End If
            NotifyPropertyChanged()
        End Set
    End Property

#End Region 'REGISTER - SHIFTREG


#Region "REGISTER - MBIAS"

    ''' <summary>
    ''' MBIAS fields use the same read-modify-write pattern through Read_MBIAS and Write_MBIAS.
    ''' </summary>
    Public Overridable Property SCTAT_CTRL As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_MBIAS()
            End If
            NotifyPropertyRead()
            Return pvt_SCTAT_CTRL
        End Get
        Set(value As UInt16)
            If READ_MODIFY_WRITE Then
                Read_MBIAS()
            End If
            pvt_SCTAT_CTRL = value
            If IoInterface.IsOpen Then
                Write_MBIAS()
            End If
            NotifyPropertyChanged()
        End Set
    End Property

    Public Overridable Property SCTAT_TRIM As UInt16
        Get
            If IoInterface.IsOpen Then
                Read_MBIAS()
            End If
            NotifyPropertyRead()
            Return pvt_SCTAT_TRIM
        End Get
        Set(value As UInt16)
            If READ_MODIFY_WRITE Then
                Read_MBIAS()
            End If
            pvt_SCTAT_TRIM = value
            If IoInterface.IsOpen Then
                Write_MBIAS()
            End If
            NotifyPropertyChanged()
        End Set
    End Property

#End Region 'REGISTER - MBIAS


#Region "PORT CONFIGURATIONS"

#End Region 'PORT CONFIGURATIONS


#Region "CLASS LEVEL FUNCTIONS"

    ' Configures the IO port. Note that the IsOpen check is not made since the port may be opened separately from the DLL
    Public Sub ConfigurePort()
        ' Configures the main interface for SPI first, then clears any pending MPSSE commands so
        ' that older queued bytes do not mix with the setup that follows.
        IoInterface.SetMpsseSpiMode()
        ' Flush MPSSE command buffer
        IoInterface.FlushBuffer()

        ' Set clock frequency divisors for ADS5281
        ClockFrequencyMHz = 1
        ' Assigning the property has already sent 1 MHz to IoInterface; this passes the same value
        ' to it a second time.
        IoInterface.SetClockFrequencyMHz(ClockFrequencyMHz)
        ' 3.0. store idle values and directions for task-based reconfiguration value restoration
        IoInterface.FT_MPSSE_LOW_BUS_IDLE_VALUE = PORT_D_IDLE_VALUE
        ' The idle values and directions are stored on the interface before the pins are driven,
        ' so later reconfiguration can return the pins to these same states.
        IoInterface.FT_MPSSE_LOW_BUS_IDLE_DIR = 251
        IoInterface.FT_MPSSE_HIGH_BUS_IDLE_VALUE = PORT_C_IDLE_VALUE
        IoInterface.FT_MPSSE_HIGH_BUS_IDLE_DIR = DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_DIR
        ' kill the keeper outputs
        IoInterface.SetMpsseGpioLowByte(PORT_D_IDLE_VALUE, 251)
        ' The stored idle states are actually applied to both GPIO bytes here.
        IoInterface.SetMpsseGpioHighByte(PORT_C_IDLE_VALUE, DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_DIR)

        ' The level-shift interface goes through the same sequence of SPI mode, flush, clock and
        ' idle states.
        IoInterfaceLevShift.SetMpsseSpiMode()
        ' Flush MPSSE command buffer
        IoInterfaceLevShift.FlushBuffer()


        ' Uses the ClockFrequencyMHz value set above, so both interfaces run at the same clock.
        IoInterfaceLevShift.SetClockFrequencyMHz(ClockFrequencyMHz)
        ' 3.1 initialize ctrl-cfg port classes
        IoInterfaceLevShift.FT_MPSSE_HIGH_BUS_IDLE_VALUE = DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_VALUE
        IoInterfaceLevShift.FT_MPSSE_HIGH_BUS_IDLE_DIR = DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_DIR
        ' The low-byte idle values here are literal constants, while the high byte uses the named
        ' defaults.
        IoInterfaceLevShift.FT_MPSSE_LOW_BUS_IDLE_VALUE = 251
        IoInterfaceLevShift.FT_MPSSE_LOW_BUS_IDLE_DIR = 255
        ' kill the keeper outputs
        IoInterfaceLevShift.SetMpsseGpioLowByte(251, 255)
        IoInterfaceLevShift.SetMpsseGpioHighByte(DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_VALUE, DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_DIR)
    End Sub

    ''' <summary>
    ''' Closes each interface only if it exists and is open, so calling Close twice or before
    ''' opening does nothing harmful; IsOpen is cleared in either case.
    ''' </summary>
    Public Sub Close()
        If Not IsNothing(IoInterface) AndAlso IoInterface.IsOpen Then
            IoInterface.Close()
        End If
        If Not IsNothing(IoInterfaceLevShift) AndAlso IoInterfaceLevShift.IsOpen Then
            IoInterfaceLevShift.Close()
        End If
        ' Update connection status indicator
        IsOpen = False
    End Sub

    ' In order to keep track of the open status, the finalize function must be overridden. 
    ' Ensures IO port is closed when class is orphaned and garbage collected.
    Protected Overrides Sub Finalize()
        ' Exceptions are swallowed because an exception escaping a finalizer ends the process in
        ' .NET, and the port may already be in any state during garbage collection.
        If Not IsNothing(IoInterface) AndAlso IoInterface.IsOpen Then
            Try
                IoInterface.Close()
            Catch ex As Exception
            End Try
        End If
        If Not IsNothing(IoInterfaceLevShift) AndAlso IoInterfaceLevShift.IsOpen Then
            Try
                IoInterfaceLevShift.Close()
            Catch ex As Exception
            End Try
        End If
        ' Update connection status indicator
        IsOpen = False
    End Sub

    ' Returns the 2-byte value of a particular variable listed in the data sheet
    Public Function GetPropertyValue(ByRef propertyName As String) As UInt16
        ' Get property info
        Dim meProperty As PropertyInfo = meType.GetProperty(propertyName.ToUpper,
                    BindingFlags.IgnoreCase Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)

        ' Throw exception if field not found
        If IsNothing(meProperty) Then Throw New Exception("Unknown variable name")

        ' Return field value
        Return meProperty.GetValue(Me)
    End Function

    ' Returns the 2-byte value of a particular variable embedded within the class
    Public Function GetClassVariableValue(ByRef registerName As String) As UInt16
        ' Get property info
        Dim meField As FieldInfo = meType.GetField(String.Format("pvt_{0}", registerName.ToUpper),
                    BindingFlags.IgnoreCase Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)

        ' Throw exception if field not found
        If IsNothing(meField) Then Throw New Exception("Unknown variable name")

        ' Return field value
        Return meField.GetValue(Me)
    End Function

    ' Returns whether or not a variable exists inside the class
    Public Function ClassVariableExists(ByRef fieldName As String) As Boolean
        ' Get property info
        Dim meField As FieldInfo = meType.GetField(String.Format("pvt_{0}", fieldName.ToUpper),
                    BindingFlags.IgnoreCase Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)

        ' Return false if field not found
        If IsNothing(meField) Then Return False

        ' Names map onto fields as "pvt_" plus the uppercased name, so "lo_sel" finds pvt_LO_SEL.
        ' GetClassVariableValue and SetClassVariableValue use the same rule, read or change only
        ' the cache, and make no device access or notification. GetPropertyValue, in contrast,
        ' calls a property's getter and so can read from the device and raise PropertyRead, while
        ' a write-only property such as RESET has no getter and makes it throw. A value whose type
        ' does not match the field makes SetValue throw.
        Return True
    End Function

    ' Sets a register value directly through reflection
    Public Sub SetClassVariableValue(ByRef fieldName As String, ByRef value As UInt16)
        ' Get property info
        Dim meField As FieldInfo = meType.GetField(String.Format("pvt_{0}", fieldName.ToUpper),
                                                   BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        ' Throw exception if field not found
        If IsNothing(meField) Then Throw New Exception("Unknown variable name")

        ' Set private field, which does not sends packets, or else Notify property changed
        meField.SetValue(Me, value)
    End Sub

    ' Sets a register value directly through reflection
    Public Sub SetClassVariableValue(ByRef fieldName As String, ByRef value As Double)
        ' Get property info
        Dim meField As FieldInfo = meType.GetField(String.Format("pvt_{0}", fieldName),
                                                   BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        ' Throw exception if field not found
        If IsNothing(meField) Then Throw New Exception("Unknown variable name")

        ' Set private field, which does not sends packets, or else Notify property changed
        meField.SetValue(Me, value)
    End Sub


#End Region 'CLASS LEVEL FUNCTIONS


#Region "GPIO CONTROL FUNCTIONS"

    ''' <summary>
    ''' Drives the reset bit low, then high, which leaves the line high; there is no IsOpen check,
    ''' and no cached state is updated.
    ''' </summary>
    Public Sub ToggleResetLine()
        IoInterface.SetPortCHighByteBitValue(False, RESET_GPIO_BIT_NUMBER)
        IoInterface.SetPortCHighByteBitValue(True, RESET_GPIO_BIT_NUMBER)
    End Sub

    ''' <summary>
    ''' Produces a low-high-low pulse, which leaves the strobe line low.
    ''' </summary>
    Public Sub ToggleStrobeLine()
        IoInterface.SetPortCHighByteBitValue(False, STROBE_GPIO_BIT_NUMBER)
        IoInterface.SetPortCHighByteBitValue(True, STROBE_GPIO_BIT_NUMBER)
        IoInterface.SetPortCHighByteBitValue(False, STROBE_GPIO_BIT_NUMBER)
    End Sub

    ''' <summary>
    ''' Drives the reset bit only; unlike the other Set*Line routines, no cached value is stored.
    ''' </summary>
    Public Sub SetResetLine(ByRef state As Boolean)
        IoInterface.SetPortCHighByteBitValue(state, RESET_GPIO_BIT_NUMBER)
    End Sub

    ''' <summary>
    ''' Drives the standby pin directly and keeps pvt_STANDBY_GPIO in step without raising
    ''' PropertyChanged, so bound views are not told about the change.
    ''' </summary>
    Public Sub SetStandbyLine(ByRef state As Boolean)
        IoInterface.SetPortCHighByteBitValue(state, STANDBY_GPIO_BIT_NUMBER)
        ' Converting the Boolean gives 0 for False and a nonzero value for True, so code that
        ' tests this field for zero gets the right line state.
        pvt_STANDBY_GPIO = CUShort(state)
    End Sub

    ''' <summary>
    ''' Same as SetStandbyLine, for the TRX bit and its pvt_TRX_GPIO cache.
    ''' </summary>
    Public Sub SetTRXLine(ByRef state As Boolean)
        IoInterface.SetPortCHighByteBitValue(state, TRX_GPIO_BIT_NUMBER)
        pvt_TRX_GPIO = CUShort(state)
    End Sub

    ' Write to EFUSE Ground resistive pull-down.
    Public Sub SetVefulseLine(ByRef state As Boolean)
        ' Uses the bit number held in STROBE_GPIO_BIT_NUMBER, the same bit that ToggleStrobeLine
        ' pulses, so this call and the strobe pulses act on one pin.
        IoInterface.SetPortCHighByteBitValue(state, STROBE_GPIO_BIT_NUMBER)
        pvt_VEFUSE_GPIO = CUShort(state)
    End Sub

    ' Sets all configuration pin values low
    Public Sub SetAllGpioLow()
        ' Both MPSSE bytes of the main interface are cleared, including pins that have no cached
        ' field here; the level-shift interface is not touched.
        IoInterface.SetMpsseLowByteOutputsLow()
        IoInterface.SetMpsseHighByteOutputsLow()
        ' The three cached pin values are reset to match the hardware, but no PropertyChanged is
        ' raised for them.
        pvt_TRX_GPIO = 0
        pvt_STANDBY_GPIO = 0
        pvt_VEFUSE_GPIO = 0
    End Sub

#End Region 'GPIO CONTROL FUNCTIONS


#End Region 'REGISTERS

End Class 'F5701.vb
