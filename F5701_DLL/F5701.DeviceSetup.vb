' Sets up, opens and programs an F5701 part over two FTDI MPSSE SPI connections: a main interface
' and a level-shifter interface. InstantiateIoInterface builds both interfaces and, if that
' succeeds, loads the GPIO idle values and directions. Each Open overload closes or rebuilds the
' two interfaces and opens them. It sets IsOpen True only after both are open, and may then call
' ConfigurePort. SetDevice loads a device type's register defaults and records the type in
' pvt_device, SetDeviceDefaults reloads from pvt_device, and ProgramDevice writes the cached
' register values in a fixed order. The auto-detect functions test a spare register with a bit
' pattern while READBACK_EVERY_WRITE is held False.
Imports System.ComponentModel
Imports IDTftdi

Partial Public Class F5701
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Stores both configurations and builds one FtdiMpsseSpi per configuration without opening
    ''' either. Construction failures are shown to the user in a message box rather than thrown, so
    ''' a caller learns of them only through HasValidDriverHandle. If the first constructor succeeds
    ''' and the second throws, IoInterface is set while IoInterfaceLevShift stays Nothing; the Open
    ''' overloads later build any interface that is still Nothing.
    ''' </summary>
    Private Sub InstantiateIoInterface(ByRef IoConfiguration As FTDI_BOARD_CONFIGURATION, ByRef IoLevelShifterConfiguration As FTDI_BOARD_CONFIGURATION)
        ' meType and the 1.0 MHz clock frequency are set before the Try, so they hold even when
        ' the driver fails to load.
        Me.meType = Me.GetType
        Me.pvt_clockFrequencyMHz = 1.0
        Me.IoConfiguration = IoConfiguration
        Me.IoLevelShifterConfiguration = IoLevelShifterConfiguration
        Try
            Me.IoInterface = New FtdiMpsseSpi(IoConfiguration)
            Me.IoInterfaceLevShift = New FtdiMpsseSpi(IoLevelShifterConfiguration)
        Catch ex As Exception
            ' The three branches are told apart only by the start of the exception message: the
            ' driver library failed to load, a function in that library failed to load, or
            ' anything else. Every branch clears HasValidDriverHandle.
            If ex.Message.StartsWith("Failed to load FTD2XX.DLL") Then
                System.Windows.Forms.MessageBox.Show(ex.Message & vbCrLf & "Please insure the FTDI Drivers have been installed and the ZALNORIA adapter is plugged in to the USB port." & vbCrLf & "For help installing the drivers, please click on the Help menu then select Install Drivers.")
                Me.HasValidDriverHandle = False
            ElseIf ex.Message.StartsWith("Failed to load function") Then
                System.Windows.Forms.MessageBox.Show("There is a versioning issue with the FTDI driver and this application." & vbCrLf & "Please contact ZALNORIA with the following error information:" _
                                                     & vbCrLf & ex.Message)
                Me.HasValidDriverHandle = False
            Else
                System.Windows.Forms.MessageBox.Show("Please contact ZALNORIA with the following error information:" & vbCrLf & ex.Message)
                Me.HasValidDriverHandle = False
            End If
        End Try

        ' Each catch branch clears HasValidDriverHandle, so this block is skipped after any
        ' construction failure and never touches an interface that may still be Nothing. Nothing
        ' in this method sets the flag True.
        If Me.HasValidDriverHandle Then
            ' Must run before the assignments below, because PORT_C_IDLE_VALUE and
            ' PORT_D_IDLE_VALUE are read from the fields this call fills.
            Me.CalculateGpioDefaultIdleValues()

            Me.IoInterface.FT_MPSSE_HIGH_BUS_IDLE_VALUE = PORT_C_IDLE_VALUE
            Me.IoInterface.FT_MPSSE_HIGH_BUS_IDLE_DIR = DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_DIR 'Idle value for Port C direction is output on the pin as a 1
            Me.IoInterface.FT_MPSSE_LOW_BUS_IDLE_VALUE = PORT_D_IDLE_VALUE
            ' &HFB is 11111011 in binary, so every low-bus direction bit except bit 2 is set.
            Me.IoInterface.FT_MPSSE_LOW_BUS_IDLE_DIR = &HFB
            Me.IoInterfaceLevShift.FT_MPSSE_HIGH_BUS_IDLE_VALUE = DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_VALUE
            Me.IoInterfaceLevShift.FT_MPSSE_HIGH_BUS_IDLE_DIR = DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_DIR 'Idle value for Port C direction is output on the pin as a 1
            ' The level shifter's low bus idles at the same &HFB pattern used above as the main
            ' low-bus direction, and its direction mask &HFF sets all eight bits.
            Me.IoInterfaceLevShift.FT_MPSSE_LOW_BUS_IDLE_VALUE = &HFB
            Me.IoInterfaceLevShift.FT_MPSSE_LOW_BUS_IDLE_DIR = &HFF
        End If
    End Sub

    ''' <summary>
    ''' Builds the port C idle byte from the GPIO bit numbers. Because ^ binds tighter than *, each
    ''' term is 2^bit times its level. The three terms multiplied by 0 give 0, so only the reset bit
    ''' ends up set. For example, a RESET_GPIO_BIT_NUMBER of 3 gives 2^3*1 = 8. CByte needs a value
    ''' from 0 to 255, so a bit number above 7 raises an overflow.
    ''' </summary>
    Private Sub CalculateGpioDefaultIdleValues()
        Me.PORT_C_IDLE_VALUE = CByte(2 ^ Me.STROBE_GPIO_BIT_NUMBER * 0) Or
                               CByte(2 ^ Me.TRX_GPIO_BIT_NUMBER * 0) Or
                               CByte(2 ^ Me.STANDBY_GPIO_BIT_NUMBER * 0) Or
                               CByte(2 ^ Me.RESET_GPIO_BIT_NUMBER * 1)
        ' Port D idles with only bit 3 set, since 8 = 2^3.
        Me.PORT_D_IDLE_VALUE = 8
    End Sub

    ''' <summary>
    ''' Clears the readback flag and the TRX and standby GPIO levels, then loads the F5701ZL_H8
    ''' register defaults. It leaves pvt_device unchanged.
    ''' </summary>
    Private Sub SetDefaultValue()
        Me.READBACK_EVERY_WRITE = False
        Me.TRX_GPIO = 0
        Me.STANDBY_GPIO = 0
        Me.SetDeviceDefaultsF5701ZL_H8()
    End Sub

    ''' <summary>
    ''' Reuses existing interface objects: an open one is closed and reopened on the same object,
    ''' and one that is Nothing is built from the stored configuration. The main interface is opened
    ''' before the level shifter, and ConfigurePort always runs last.
    ''' </summary>
    Public Sub Open()
        'Ms.1 'Close port if open.
        If IsNothing(Me.IoInterface) Then
            Me.IoInterface = New FtdiMpsseSpi(Me.IoConfiguration)
        Else
            ' IsOpen is cleared as soon as a port is closed, so if either Open call below then
            ' throws, IsOpen stays False instead of reporting the earlier open state.
            If Me.IoInterface.IsOpen Then
                Me.IoInterface.Close()
                Me.IsOpen = False
            End If
        End If
        Me.IoInterface.Open()

        If IsNothing(Me.IoInterfaceLevShift) Then
            Me.IoInterfaceLevShift = New FtdiMpsseSpi(Me.IoLevelShifterConfiguration)
        Else
            'Close port if open.
            If Me.IoInterfaceLevShift.IsOpen Then
                Me.IoInterfaceLevShift.Close()
                Me.IsOpen = False
            End If
        End If
        'Open IO level shifter FTDI port
        Me.IoInterfaceLevShift.Open()
        ' Set only after both ports have opened, so ConfigurePort below runs with both interfaces
        ' open.
        Me.IsOpen = True

        Me.ConfigurePort()
    End Sub

    ''' <summary>
    ''' With configurePort True, both interfaces are closed if open, replaced by new objects built
    ''' from the stored configurations, and ConfigurePort runs at the end. With False, existing
    ''' objects are closed and reopened as they are, and no configuration is sent. The main
    ''' interface is handled before the level shifter.
    ''' </summary>
    Public Sub Open(ByRef configurePort As Boolean)
        'Ms.1 'Close port if open.
        If IsNothing(Me.IoInterface) Then
            'Instantiate IoInterface if Nothing
            Me.IoInterface = New FtdiMpsseSpi(Me.IoConfiguration)
        Else
            If configurePort Then
                If Me.IoInterface.IsOpen Then
                    'Close port if open.
                    Me.IoInterface.Close()
                    Me.IsOpen = False
                End If

                ' A new object is built even when the old one was already closed, so the Open
                ' below always runs on an instance made from the stored configuration.
                Me.IoInterface = New FtdiMpsseSpi(Me.IoConfiguration)
            Else
                'Close port if open.
                If Me.IoInterface.IsOpen Then
                    Me.IoInterface.Close()
                    Me.IsOpen = False
                End If
            End If
        End If

        'Open IO FTDI port
        Me.IoInterface.Open()

        If IsNothing(Me.IoInterfaceLevShift) Then
            'Instantiate IoInterface level shifter if Nothing
            Me.IoInterfaceLevShift = New FtdiMpsseSpi(Me.IoLevelShifterConfiguration)
        Else
            If configurePort Then
                If Me.IoInterfaceLevShift.IsOpen Then
                    'Close port if open.
                    Me.IoInterfaceLevShift.Close()
                    Me.IsOpen = False
                End If

                Me.IoInterfaceLevShift = New FtdiMpsseSpi(Me.IoLevelShifterConfiguration)
            Else
                'Close port if open.
                If Me.IoInterfaceLevShift.IsOpen Then
                    Me.IoInterfaceLevShift.Close()
                    Me.IsOpen = False
                End If
            End If
        End If

        'Open IO level shifter FTDI port
        Me.IoInterfaceLevShift.Open()
        Me.IsOpen = True

        ' A reopen with configurePort False leaves the port settings as the objects already hold
        ' them.
        If configurePort Then
            Me.ConfigurePort()
        End If
    End Sub

    ''' <summary>
    ''' Handles the level shifter first, then the main interface built from the supplied
    ''' ioConfiguration. An existing interface is replaced only if it was open. One that exists but
    ''' is closed is reopened as it stands, so ioConfiguration is not applied in that case.
    ''' ConfigurePort always runs once both ports are open.
    ''' </summary>
    Public Sub Open(ByRef ioConfiguration As FTDI_BOARD_CONFIGURATION)
        'Close level shifter port if open.
        If IsNothing(Me.IoInterfaceLevShift) Then
            'Instantiate IoInterface level shifter if Nothing
            Me.IoInterfaceLevShift = New FtdiMpsseSpi(Me.IoLevelShifterConfiguration)
        Else
            If Me.IoInterfaceLevShift.IsOpen Then
                'Close port if open.
                Me.IoInterfaceLevShift.Close()
                Me.IsOpen = False
                ' The replacement is built from the stored level-shifter configuration, since this
                ' overload is not given one.
                Me.IoInterfaceLevShift = New FtdiMpsseSpi(Me.IoLevelShifterConfiguration)
            End If
        End If

        'Open IO level shifter FTDI port
        Me.IoInterfaceLevShift.Open()

        'Close user selection port if open.
        If IsNothing(Me.IoInterface) Then
            'Instantiate IoInterface if Nothing
            Me.IoInterface = New FtdiMpsseSpi(ioConfiguration)
        Else
            If Me.IoInterface.IsOpen Then
                'Close port if open.
                Me.IoInterface.Close()
                Me.IsOpen = False
                ' ioConfiguration is used for the new object but is not copied into
                ' Me.IoConfiguration, so overloads that read the stored configuration still see
                ' the old one.
                Me.IoInterface = New FtdiMpsseSpi(ioConfiguration)
            End If
        End If

        'Open User Selection FTDI port
        Me.IoInterface.Open()
        Me.IsOpen = True
        Me.ConfigurePort()
    End Sub

    ''' <summary>
    ''' Follows the same close, rebuild and reopen rules as Open(configurePort), but builds the new
    ''' objects from the supplied configurations and opens the level shifter before the main
    ''' interface. The supplied configurations are not stored in IoConfiguration or
    ''' IoLevelShifterConfiguration. When configurePort is False and an interface already exists,
    ''' its supplied configuration is not used.
    ''' </summary>
    Public Sub Open(ByRef ioConfiguration As FTDI_BOARD_CONFIGURATION, ByRef ioLevelShifterConfiguration As FTDI_BOARD_CONFIGURATION, ByVal configurePort As Boolean)
        If IsNothing(Me.IoInterfaceLevShift) Then
            'Instantiate IoInterface level shifter if Nothing
            Me.IoInterfaceLevShift = New FtdiMpsseSpi(ioLevelShifterConfiguration)
        Else
            If configurePort Then
                If Me.IoInterfaceLevShift.IsOpen Then
                    'Close port if open.
                    Me.IoInterfaceLevShift.Close()
                    Me.IsOpen = False
                End If

                Me.IoInterfaceLevShift = New FtdiMpsseSpi(ioLevelShifterConfiguration)
            Else
                'Close port if open.
                If Me.IoInterfaceLevShift.IsOpen Then
                    Me.IoInterfaceLevShift.Close()
                    Me.IsOpen = False
                End If
            End If
        End If

        'Ms.2 Open IO level shifter FTDI port
        Me.IoInterfaceLevShift.Open()

        If IsNothing(Me.IoInterface) Then
            'Instantiate IoInterface if Nothing
            Me.IoInterface = New FtdiMpsseSpi(ioConfiguration)
        Else
            If configurePort Then
                If Me.IoInterface.IsOpen Then
                    'Close port if open.
                    Me.IoInterface.Close()
                    Me.IsOpen = False
                End If

                Me.IoInterface = New FtdiMpsseSpi(ioConfiguration)
            Else
                'Close port if open.
                If Me.IoInterface.IsOpen Then
                    Me.IoInterface.Close()
                    Me.IsOpen = False
                End If
            End If
        End If

        'Ms.3 'Open IO FTDI port
        Me.IoInterface.Open()
        ' Reached only when both Open calls return without throwing.
        Me.IsOpen = True

        If configurePort Then
            Me.ConfigurePort()
        End If
    End Sub

    ''' <summary>
    ''' Maps a device enum value to its info string field. UNKNOWN, or any other value without a
    ''' case, throws instead of returning Nothing.
    ''' </summary>
    Public Function GetDeviceInfo(ByVal device As F5701.F5701_DEVICE) As String
        Dim result As String = Nothing
        Select Case device
            Case F5701.F5701_DEVICE.F5701ZL_H8
                result = Me.F5701ZL_H8_DEVICE_INFO
            Case F5701.F5701_DEVICE.F5701ZL_H6
                result = Me.F5701ZL_H6_DEVICE_INFO
            Case F5701.F5701_DEVICE.F5701ZL_H6H
                result = Me.F5701ZL_H6H_DEVICE_INFO
            Case F5701.F5701_DEVICE.F5701ZL_L8
                result = Me.F5701ZL_L8_DEVICE_INFO
            Case F5701.F5701_DEVICE.F5701ZL_L6
                result = Me.F5701ZL_L6_DEVICE_INFO
            Case F5701.F5701_DEVICE.F5701Y_H8
                result = Me.F5701Y_H8_DEVICE_INFO
            Case F5701.F5701_DEVICE.F5701Y_H6
                result = Me.F5701Y_H6_DEVICE_INFO
            Case F5701.F5701_DEVICE.F5701Y_H6H
                result = Me.F5701Y_H6H_DEVICE_INFO
            Case F5701.F5701_DEVICE.F5701Y_L8
                result = Me.F5701Y_L8_DEVICE_INFO
            Case F5701.F5701_DEVICE.F5701Y_L6
                result = Me.F5701Y_L6_DEVICE_INFO
            Case Else
                Throw New System.Exception("F5701.vb Unknown type of device.")
        End Select
        Return result
    End Function

    ''' <summary>
    ''' The string matches only when it equals an enum member's ToString name, such as "F5701ZL_H6".
    ''' Any other text, "UNKNOWN" included, throws.
    ''' </summary>
    Public Function GetDeviceInfo(ByVal device As String) As String
        Dim result As String = Nothing
        Select Case device
            Case F5701.F5701_DEVICE.F5701ZL_H8.ToString
                result = Me.F5701ZL_H8_DEVICE_INFO
            Case F5701.F5701_DEVICE.F5701ZL_H6.ToString
                result = Me.F5701ZL_H6_DEVICE_INFO
            Case F5701.F5701_DEVICE.F5701ZL_H6H.ToString
                result = Me.F5701ZL_H6H_DEVICE_INFO
            Case F5701.F5701_DEVICE.F5701ZL_L8.ToString
                result = Me.F5701ZL_L8_DEVICE_INFO
            Case F5701.F5701_DEVICE.F5701ZL_L6.ToString
                result = Me.F5701ZL_L6_DEVICE_INFO
            Case F5701.F5701_DEVICE.F5701Y_H8.ToString
                result = Me.F5701Y_H8_DEVICE_INFO
            Case F5701.F5701_DEVICE.F5701Y_H6.ToString
                result = Me.F5701Y_H6_DEVICE_INFO
            Case F5701.F5701_DEVICE.F5701Y_H6H.ToString
                result = Me.F5701Y_H6H_DEVICE_INFO
            Case F5701.F5701_DEVICE.F5701Y_L8.ToString
                result = Me.F5701Y_L8_DEVICE_INFO
            Case F5701.F5701_DEVICE.F5701Y_L6.ToString
                result = Me.F5701Y_L6_DEVICE_INFO
            Case Else
                Throw New System.Exception("F5701.vb Unknown type of device.")
        End Select
        Return result
    End Function

    ''' <summary>
    ''' Loads the type's register defaults before recording the type in pvt_device, so if the
    ''' defaults call throws, pvt_device keeps its previous type. UNKNOWN throws.
    ''' </summary>
    Public Sub SetDevice(ByVal device As F5701.F5701_DEVICE)
        Select Case device
            Case F5701.F5701_DEVICE.F5701ZL_H8
                Me.SetDeviceDefaultsF5701ZL_H8()
                Me.pvt_device = F5701.F5701_DEVICE.F5701ZL_H8
            Case F5701.F5701_DEVICE.F5701ZL_H6
                Me.SetDeviceDefaultsF5701ZL_H6()
                Me.pvt_device = F5701.F5701_DEVICE.F5701ZL_H6
            Case F5701.F5701_DEVICE.F5701ZL_H6H
                Me.SetDeviceDefaultsF5701ZL_H6H()
                Me.pvt_device = F5701.F5701_DEVICE.F5701ZL_H6H
            Case F5701.F5701_DEVICE.F5701ZL_L8
                Me.SetDeviceDefaultsF5701ZL_L8()
                Me.pvt_device = F5701.F5701_DEVICE.F5701ZL_L8
            Case F5701.F5701_DEVICE.F5701ZL_L6
                Me.SetDeviceDefaultsF5701ZL_L6()
                Me.pvt_device = F5701.F5701_DEVICE.F5701ZL_L6
            Case F5701.F5701_DEVICE.F5701Y_H8
                Me.SetDeviceDefaultsF5701Y_H8()
                Me.pvt_device = F5701.F5701_DEVICE.F5701Y_H8
            Case F5701.F5701_DEVICE.F5701Y_H6
                Me.SetDeviceDefaultsF5701Y_H6()
                Me.pvt_device = F5701.F5701_DEVICE.F5701Y_H6
            Case F5701.F5701_DEVICE.F5701Y_H6H
                Me.SetDeviceDefaultsF5701Y_H6H()
                Me.pvt_device = F5701.F5701_DEVICE.F5701Y_H6H
            Case F5701.F5701_DEVICE.F5701Y_L8
                Me.SetDeviceDefaultsF5701Y_L8()
                Me.pvt_device = F5701.F5701_DEVICE.F5701Y_L8
            Case F5701.F5701_DEVICE.F5701Y_L6
                Me.SetDeviceDefaultsF5701Y_L6()
                Me.pvt_device = F5701.F5701_DEVICE.F5701Y_L6
            Case Else
                Throw New System.Exception("F5701.vb Unknown type of device.")
        End Select
    End Sub

    ''' <summary>
    ''' Accepts the same names as GetDeviceInfo(String) and, once a name matches, acts like the enum
    ''' overload.
    ''' </summary>
    Public Sub SetDevice(ByVal device As String)
        Select Case device
            Case F5701.F5701_DEVICE.F5701ZL_H8.ToString
                Me.SetDeviceDefaultsF5701ZL_H8()
                Me.pvt_device = F5701.F5701_DEVICE.F5701ZL_H8
            Case F5701.F5701_DEVICE.F5701ZL_H6.ToString
                Me.SetDeviceDefaultsF5701ZL_H6()
                Me.pvt_device = F5701.F5701_DEVICE.F5701ZL_H6
            Case F5701.F5701_DEVICE.F5701ZL_H6H.ToString
                Me.SetDeviceDefaultsF5701ZL_H6H()
                Me.pvt_device = F5701.F5701_DEVICE.F5701ZL_H6H
            Case F5701.F5701_DEVICE.F5701ZL_L8.ToString
                Me.SetDeviceDefaultsF5701ZL_L8()
                Me.pvt_device = F5701.F5701_DEVICE.F5701ZL_L8
            Case F5701.F5701_DEVICE.F5701ZL_L6.ToString
                Me.SetDeviceDefaultsF5701ZL_L6()
                Me.pvt_device = F5701.F5701_DEVICE.F5701ZL_L6
            Case F5701.F5701_DEVICE.F5701Y_H8.ToString
                Me.SetDeviceDefaultsF5701Y_H8()
                Me.pvt_device = F5701.F5701_DEVICE.F5701Y_H8
            Case F5701.F5701_DEVICE.F5701Y_H6.ToString
                Me.SetDeviceDefaultsF5701Y_H6()
                Me.pvt_device = F5701.F5701_DEVICE.F5701Y_H6
            Case F5701.F5701_DEVICE.F5701Y_H6H.ToString
                Me.SetDeviceDefaultsF5701Y_H6H()
                Me.pvt_device = F5701.F5701_DEVICE.F5701Y_H6H
            Case F5701.F5701_DEVICE.F5701Y_L8.ToString
                Me.SetDeviceDefaultsF5701Y_L8()
                Me.pvt_device = F5701.F5701_DEVICE.F5701Y_L8
            Case F5701.F5701_DEVICE.F5701Y_L6.ToString
                Me.SetDeviceDefaultsF5701Y_L6()
                Me.pvt_device = F5701.F5701_DEVICE.F5701Y_L6
            Case Else
                Throw New System.Exception("F5701.vb Unknown type of device.")
        End Select
    End Sub

    ''' <summary>
    ''' Reloads the defaults for the type held in pvt_device. It throws when pvt_device holds
    ''' UNKNOWN or any type without a case, so SetDevice must have recorded a known type first.
    ''' </summary>
    Public Sub SetDeviceDefaults()
        Select Case Me.pvt_device
            Case F5701.F5701_DEVICE.F5701ZL_H8
                Me.SetDeviceDefaultsF5701ZL_H8()
            Case F5701.F5701_DEVICE.F5701ZL_H6
                Me.SetDeviceDefaultsF5701ZL_H6()
            Case F5701.F5701_DEVICE.F5701ZL_H6H
                Me.SetDeviceDefaultsF5701ZL_H6H()
            Case F5701.F5701_DEVICE.F5701ZL_L8
                Me.SetDeviceDefaultsF5701ZL_L8()
            Case F5701.F5701_DEVICE.F5701ZL_L6
                Me.SetDeviceDefaultsF5701ZL_L6()
            Case F5701.F5701_DEVICE.F5701Y_H8
                Me.SetDeviceDefaultsF5701Y_H8()
            Case F5701.F5701_DEVICE.F5701Y_H6
                Me.SetDeviceDefaultsF5701Y_H6()
            Case F5701.F5701_DEVICE.F5701Y_H6H
                Me.SetDeviceDefaultsF5701Y_H6H()
            Case F5701.F5701_DEVICE.F5701Y_L8
                Me.SetDeviceDefaultsF5701Y_L8()
            Case F5701.F5701_DEVICE.F5701Y_L6
                Me.SetDeviceDefaultsF5701Y_L6()
            Case Else
                Throw New System.Exception("F5701.vb Unknown type of device.")
        End Select
    End Sub

    ''' <summary>
    ''' Returns an empty array instead of Nothing when no interface has been built, so callers can
    ''' loop over the result without a null check.
    ''' </summary>
    Public Function GetSerialNumberArrayConfiguredDeviceType() As String()
        Dim result As String()
        If IsNothing(Me.IoInterface) Then
            result = {}
        Else
            result = Me.IoInterface.GetSerialNumberArrayConfiguredDeviceType()
        End If

        Return result
    End Function

    ''' <summary>
    ''' Reports 0 when no interface exists; otherwise the interface fills adapterCount.
    ''' </summary>
    Public Sub GetNumberOfConnectedDevices(ByRef adapterCount As UInteger)
        If IsNothing(Me.IoInterface) Then
            adapterCount = 0
        Else
            Me.IoInterface.GetNumberOfConnectedDevices(adapterCount)
        End If
    End Sub

    ''' <summary>
    ''' Overwrites the cached register values with the defaults for pvt_device before writing, so
    ''' any values changed since are lost. It throws through SetDeviceDefaults if pvt_device is not
    ''' a known type.
    ''' </summary>
    Public Function ProgramDeviceDefaults() As List(Of KeyValuePair(Of String, UShort))
        Me.SetDeviceDefaults()
        Return Me.ProgramDevice()
    End Function

    ''' <summary>
    ''' Writes each register group from its cached values and gathers the pairs each Write_ call
    ''' returns. The list from Write_CTRL_CFG becomes the result and each later list is appended to
    ''' it. The returned entries therefore follow the call order below, and reordering these calls
    ''' reorders both the writes and the result.
    ''' </summary>
    Public Function ProgramDevice() As List(Of KeyValuePair(Of String, UShort))
        Dim result As List(Of KeyValuePair(Of String, UShort)) = Me.Write_CTRL_CFG()
        result.AddRange(Me.Write_LUT)
        result.AddRange(Me.Write_MBIAS)
        result.AddRange(Me.Write_SENS_CTRL)
        result.AddRange(Me.Write_PDET_SW_CTRL)
        result.AddRange(Me.Write_ADC_SEL)
        result.AddRange(Me.Write_ADC_CTRL)
        result.AddRange(Me.Write_ADC_CLK)
        result.AddRange(Me.Write_PCM_CTRL)
        result.AddRange(Me.Write_TRX_ENABLE)
        result.AddRange(Me.Write_TRX_WARMUP)
        result.AddRange(Me.Write_ENV_DET)
        result.AddRange(Me.Write_RX_VGA_SET)
        result.AddRange(Me.Write_RX_FE_SET)
        result.AddRange(Me.Write_TX_VGA_SET)
        result.AddRange(Me.Write_TX_FE_SET)
        result.AddRange(Me.Write_RX_LNA1_BIAS)
        result.AddRange(Me.Write_RX_LNA2_BIAS)
        result.AddRange(Me.Write_RX_MIX_BIAS)
        result.AddRange(Me.Write_RX_MIX_DAC)
        result.AddRange(Me.Write_RX_LODRV_BIAS)
        result.AddRange(Me.Write_RX_LOPPF_DAC)
        result.AddRange(Me.Write_RX_PPF)
        result.AddRange(Me.Write_RX_SPARE)
        result.AddRange(Me.Write_RX_VGA)
        result.AddRange(Me.Write_TX_PA_BIAS)
        result.AddRange(Me.Write_TX_DRV_BIAS)
        result.AddRange(Me.Write_TX_RFVGA)
        result.AddRange(Me.Write_TX_MIX_BIAS)
        result.AddRange(Me.Write_TX_LODRV_BIAS)
        result.AddRange(Me.Write_TX_QDAC)
        result.AddRange(Me.Write_TX_IDAC)
        result.AddRange(Me.Write_TX_SPARE)
        result.AddRange(Me.Write_TX_VGA)
        result.AddRange(Me.Write_RXLO_CT)
        result.AddRange(Me.Write_RXLO_BIAS)
        result.AddRange(Me.Write_RXLO_SPARE)
        result.AddRange(Me.Write_TXLO_CT)
        result.AddRange(Me.Write_TXLO_BIAS)
        result.AddRange(Me.Write_TXLO_SPARE)
        Return result
    End Function

    ''' <summary>
    ''' Probes chip addresses 0 to 7 with a write and read-back test on RSV_TXLO_SPARE. The result
    ''' holds every address that answered correctly. It is empty when none did or the port is
    ''' missing or closed. ChipAddress and READBACK_EVERY_WRITE are restored before returning.
    ''' </summary>
    Public Function AutoDetectChipAddress() As List(Of Byte)
        Dim result As New List(Of Byte)
        Dim originalCachedChipAddress As Byte = Me.ChipAddress
        Dim originalCachedReadbackEveryWrite As Boolean = Me.READBACK_EVERY_WRITE
        ' Held False during the probe, so the only check on each test value is the explicit read
        ' that follows its write.
        Me.READBACK_EVERY_WRITE = False
        If Not IsNothing(Me.IoInterface) AndAlso Me.IoInterface.IsOpen Then
            ' The Byte loop tests eight addresses, 0 to 7. Each pass sets ChipAddress so that the
            ' RSV_TXLO_SPARE write and read go to that address.
            For chipAddress As Byte = 0 To 7
                Me.ChipAddress = chipAddress
                ' An exception at one address is dropped by the empty Catch, so that address is
                ' left out and the loop moves on to the next.
                Try
                    ' Walking-one pattern: the first seven values each set one bit, from bit 0
                    ' (&H1) to bit 6 (&H40). The final &H0 checks that those bits clear again and
                    ' leaves the register at 0 on a chip that responds. An address is added only
                    ' if all eight reads match.
                    Dim valueArray = {&H1US, &H2US, &H4US, &H8US, &H10US, &H20US, &H40US, &H0US}
                    Dim deviceFound As Boolean = True
                    For Each value In valueArray
                        Me.RSV_TXLO_SPARE = value
                        Dim readValue As UInt16 = Me.RSV_TXLO_SPARE
                        If value <> readValue Then
                            deviceFound = False
                            Exit For
                        End If
                    Next

                    If deviceFound = True Then
                        result.Add(chipAddress)
                    End If
                Catch ex As Exception

                End Try
            Next
        End If

        Me.ChipAddress = originalCachedChipAddress
        Me.READBACK_EVERY_WRITE = originalCachedReadbackEveryWrite
        Return result
    End Function

    ''' <summary>
    ''' Runs the same walking-one test as AutoDetectChipAddress, but only at the current
    ''' ChipAddress, then reads identity fields and looks them up in DEVICES. Every exit path
    ''' restores READBACK_EVERY_WRITE. A missing or closed port, a pattern mismatch, no matching
    ''' entry and any exception all return UNKNOWN rather than throwing.
    ''' </summary>
    Public Function AutoDetectDevice() As F5701.F5701_DEVICE
        Dim originalCachedReadbackEveryWrite As Boolean = Me.READBACK_EVERY_WRITE
        Me.READBACK_EVERY_WRITE = False
        If Not IsNothing(Me.IoInterface) AndAlso Me.IoInterface.IsOpen Then
            Try
                Dim valueArray = {&H1US, &H2US, &H4US, &H8US, &H10US, &H20US, &H40US, &H0US}
                For Each value In valueArray
                    Me.RSV_TXLO_SPARE = value
                    Dim readValue As UInt16 = Me.RSV_TXLO_SPARE
                    ' A single mismatch ends detection at once with UNKNOWN, and no identity
                    ' fields are read.
                    If value <> readValue Then
                        Me.READBACK_EVERY_WRITE = originalCachedReadbackEveryWrite
                        Return F5701.F5701_DEVICE.UNKNOWN
                    End If
                Next

                ' Only ID_FREQ is read through its property here. The class, base revision, metal
                ' revision and variant values are taken from the pvt_ fields as they stand at this
                ' point.
                Dim deviceId As UInt16 = Me.ID_FREQ
                Dim idClass As UInt16 = Me.pvt_ID_CLASS
                Dim baseRev As UInt16 = Me.pvt_BASE_REV
                Dim metalRev As UInt16 = Me.pvt_METAL_REV
                Dim variants As UInt16 = Me.pvt_VARIANTS
                ' DEVICE_TYPE starts as UNKNOWN in this probe because the matching DEVICES entry
                ' supplies the type.
                Dim partOption As New DeviceOptions With {.ID_CLASS = idClass,
                                                          .ID_FREQ = deviceId,
                                                          .BASE_REV = baseRev,
                                                          .METAL_REV = metalRev,
                                                          .VARIANTS = variants,
                                                          .DEVICE_TYPE = F5701.F5701_DEVICE.UNKNOWN}
                ' The first DEVICES entry for which partOption.Equals returns True supplies the
                ' result, so when two entries could match, their order in DEVICES decides.
                For Each device In DEVICES
                    If partOption.Equals(device) Then
                        Me.READBACK_EVERY_WRITE = originalCachedReadbackEveryWrite
                        Return device.DEVICE_TYPE
                    End If
                Next
                Me.READBACK_EVERY_WRITE = originalCachedReadbackEveryWrite
                Return F5701.F5701_DEVICE.UNKNOWN
            Catch ex As Exception
                Me.READBACK_EVERY_WRITE = originalCachedReadbackEveryWrite
                Return F5701.F5701_DEVICE.UNKNOWN
            End Try
        End If
        Me.READBACK_EVERY_WRITE = originalCachedReadbackEveryWrite
        Return F5701.F5701_DEVICE.UNKNOWN
    End Function

End Class
