Imports System.ComponentModel
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Xml.Serialization
Imports System.Windows.Forms
Imports System.Math
Imports BitFields
Imports FT2232H

Partial Public Class F5701
    Implements INotifyPropertyChanged
#Region "Member Variables"
    Private idValue As Guid
    Private meType As Type
    ''' <summary>
    ''' Lookups with these flags search public and non-public instance members and ignore case.
    ''' Shared members are not found, and Consts count as shared, so none of the constants in this
    ''' class can be reached through them. Two members whose names differ only by case can no longer
    ''' be told apart.
    ''' </summary>
    Const bindingFlag As BindingFlags = BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
    ''' <summary>
    ''' A Public Const is copied into every assembly that reads it at compile time. Changing this
    ''' value has no effect on callers until they are rebuilt.
    ''' </summary>
    Public Const DEBUG As Boolean = True
    Public Const DIRECTION_OUTPUT As Byte = &H1
    Public Const DIRECTION_INPUT As Byte = &H0
    ''' <summary>
    ''' Default SPI clock in MHz, the same unit as the clock frequency fields below. It is far under
    ''' the 65MHz maximum quoted in the device info text.
    ''' </summary>
    Public Const DEFAULT_SPI_MPSSE_CLOCK_RATE_MHZ As Double = 1.0

    ''' <summary>
    ''' Each named variant text is two header lines, the part name and the settings line, followed
    ''' by the same eighteen feature lines as F5701ZL_DEVICE_INFO, giving 20 lines in all. Any edit
    ''' to the shared feature lines must be repeated in all twelve DEVICE_INFO constants, because
    ''' none of them is built from another.
    ''' </summary>
    Public Const F5701ZL_H8_DEVICE_INFO As String = "F5701ZL-H8" & vbNewLine &
            "28GHz RF 5GHz IF Settings" & vbNewLine &
        "Upconverter / Downconverter" & vbNewLine &
        "24.25GHz - 29.5GHz RF" & vbNewLine &
        "4GHz - 7GHz IF" & vbNewLine &
        "Low Side Injection" & vbNewLine &
        "Integrated 2x and 4x LO Multipliers" & vbNewLine &
        "" & vbNewLine &
        "Single Supply Operation" & vbNewLine &
        "VDD = 2.3 to 2.7 V" & vbNewLine &
        "" & vbNewLine &
        "SPI (Serial Peripheral Interface)" & vbNewLine &
        "3-bit Address / 1.8V IO" & vbNewLine &
        "65MHz Maximum Clock Rate" & vbNewLine &
        "" & vbNewLine &
        "Integrated TX/RX Switch" & vbNewLine &
        "Integrated Temperature Sensor" & vbNewLine &
        "128 State Gain LUT Memory" & vbNewLine &
        "Fast Gain LUT Control" & vbNewLine &
        "Image Reject Calibration"
    ''' <summary>
    ''' Differs from the H8 text only in the part name and the settings line, which reads 26GHz RF
    ''' instead of 28GHz RF.
    ''' </summary>
    Public Const F5701ZL_H6_DEVICE_INFO As String = "F5701ZL-H6" & vbNewLine &
            "26GHz RF 5GHz IF Settings" & vbNewLine &
        "Upconverter / Downconverter" & vbNewLine &
        "24.25GHz - 29.5GHz RF" & vbNewLine &
        "4GHz - 7GHz IF" & vbNewLine &
        "Low Side Injection" & vbNewLine &
        "Integrated 2x and 4x LO Multipliers" & vbNewLine &
        "" & vbNewLine &
        "Single Supply Operation" & vbNewLine &
        "VDD = 2.3 to 2.7 V" & vbNewLine &
        "" & vbNewLine &
        "SPI (Serial Peripheral Interface)" & vbNewLine &
        "3-bit Address / 1.8V IO" & vbNewLine &
        "65MHz Maximum Clock Rate" & vbNewLine &
        "" & vbNewLine &
        "Integrated TX/RX Switch" & vbNewLine &
        "Integrated Temperature Sensor" & vbNewLine &
        "128 State Gain LUT Memory" & vbNewLine &
        "Fast Gain LUT Control" & vbNewLine &
        "Image Reject Calibration"

    ''' <summary>
    ''' The only ZL variant whose settings line says High Linearity. The rest of the text matches
    ''' H6.
    ''' </summary>
    Public Const F5701ZL_H6H_DEVICE_INFO As String = "F5701ZL-H6H" & vbNewLine &
            "26GHz RF 5GHz IF High Linearity Settings" & vbNewLine &
        "Upconverter / Downconverter" & vbNewLine &
        "24.25GHz - 29.5GHz RF" & vbNewLine &
        "4GHz - 7GHz IF" & vbNewLine &
        "Low Side Injection" & vbNewLine &
        "Integrated 2x and 4x LO Multipliers" & vbNewLine &
        "" & vbNewLine &
        "Single Supply Operation" & vbNewLine &
        "VDD = 2.3 to 2.7 V" & vbNewLine &
        "" & vbNewLine &
        "SPI (Serial Peripheral Interface)" & vbNewLine &
        "3-bit Address / 1.8V IO" & vbNewLine &
        "65MHz Maximum Clock Rate" & vbNewLine &
        "" & vbNewLine &
        "Integrated TX/RX Switch" & vbNewLine &
        "Integrated Temperature Sensor" & vbNewLine &
        "128 State Gain LUT Memory" & vbNewLine &
        "Fast Gain LUT Control" & vbNewLine &
        "Image Reject Calibration"

    ''' <summary>
    ''' The L variants read 3GHz IF in the settings line where the H variants read 5GHz IF. The
    ''' feature lines that follow are unchanged.
    ''' </summary>
    Public Const F5701ZL_L8_DEVICE_INFO As String = "F5701ZL-L8" & vbNewLine &
            "28GHz RF 3GHz IF Settings" & vbNewLine &
        "Upconverter / Downconverter" & vbNewLine &
        "24.25GHz - 29.5GHz RF" & vbNewLine &
        "4GHz - 7GHz IF" & vbNewLine &
        "Low Side Injection" & vbNewLine &
        "Integrated 2x and 4x LO Multipliers" & vbNewLine &
        "" & vbNewLine &
        "Single Supply Operation" & vbNewLine &
        "VDD = 2.3 to 2.7 V" & vbNewLine &
        "" & vbNewLine &
        "SPI (Serial Peripheral Interface)" & vbNewLine &
        "3-bit Address / 1.8V IO" & vbNewLine &
        "65MHz Maximum Clock Rate" & vbNewLine &
        "" & vbNewLine &
        "Integrated TX/RX Switch" & vbNewLine &
        "Integrated Temperature Sensor" & vbNewLine &
        "128 State Gain LUT Memory" & vbNewLine &
        "Fast Gain LUT Control" & vbNewLine &
        "Image Reject Calibration"

    Public Const F5701ZL_L6_DEVICE_INFO As String = "F5701ZL-L6" & vbNewLine &
            "26GHz RF 3GHz IF Settings" & vbNewLine &
        "Upconverter / Downconverter" & vbNewLine &
        "24.25GHz - 29.5GHz RF" & vbNewLine &
        "4GHz - 7GHz IF" & vbNewLine &
        "Low Side Injection" & vbNewLine &
        "Integrated 2x and 4x LO Multipliers" & vbNewLine &
        "" & vbNewLine &
        "Single Supply Operation" & vbNewLine &
        "VDD = 2.3 to 2.7 V" & vbNewLine &
        "" & vbNewLine &
        "SPI (Serial Peripheral Interface)" & vbNewLine &
        "3-bit Address / 1.8V IO" & vbNewLine &
        "65MHz Maximum Clock Rate" & vbNewLine &
        "" & vbNewLine &
        "Integrated TX/RX Switch" & vbNewLine &
        "Integrated Temperature Sensor" & vbNewLine &
        "128 State Gain LUT Memory" & vbNewLine &
        "Fast Gain LUT Control" & vbNewLine &
        "Image Reject Calibration"

    ''' <summary>
    ''' Feature text only, without the part name and settings lines: eighteen lines joined by
    ''' vbNewLine. The empty string entries become blank separator lines, and there is no trailing
    ''' newline after the last line.
    ''' </summary>
    Public Const F5701ZL_DEVICE_INFO As String =
            "Upconverter / Downconverter" & vbNewLine &
        "24.25GHz - 29.5GHz RF" & vbNewLine &
        "4GHz - 7GHz IF" & vbNewLine &
        "Low Side Injection" & vbNewLine &
        "Integrated 2x and 4x LO Multipliers" & vbNewLine &
        "" & vbNewLine &
        "Single Supply Operation" & vbNewLine &
        "VDD = 2.3 to 2.7 V" & vbNewLine &
        "" & vbNewLine &
        "SPI (Serial Peripheral Interface)" & vbNewLine &
        "3-bit Address / 1.8V IO" & vbNewLine &
        "65MHz Maximum Clock Rate" & vbNewLine &
        "" & vbNewLine &
        "Integrated TX/RX Switch" & vbNewLine &
        "Integrated Temperature Sensor" & vbNewLine &
        "128 State Gain LUT Memory" & vbNewLine &
        "Fast Gain LUT Control" & vbNewLine &
        "Image Reject Calibration"

    ''' <summary>
    ''' The Y texts are identical to their ZL counterparts except for the part name on the first
    ''' line.
    ''' </summary>
    Public Const F5701Y_H8_DEVICE_INFO As String = "F5701Y-H8" & vbNewLine &
            "28GHz RF 5GHz IF Settings" & vbNewLine &
        "Upconverter / Downconverter" & vbNewLine &
        "24.25GHz - 29.5GHz RF" & vbNewLine &
        "4GHz - 7GHz IF" & vbNewLine &
        "Low Side Injection" & vbNewLine &
        "Integrated 2x and 4x LO Multipliers" & vbNewLine &
        "" & vbNewLine &
        "Single Supply Operation" & vbNewLine &
        "VDD = 2.3 to 2.7 V" & vbNewLine &
        "" & vbNewLine &
        "SPI (Serial Peripheral Interface)" & vbNewLine &
        "3-bit Address / 1.8V IO" & vbNewLine &
        "65MHz Maximum Clock Rate" & vbNewLine &
        "" & vbNewLine &
        "Integrated TX/RX Switch" & vbNewLine &
        "Integrated Temperature Sensor" & vbNewLine &
        "128 State Gain LUT Memory" & vbNewLine &
        "Fast Gain LUT Control" & vbNewLine &
        "Image Reject Calibration"

    Public Const F5701Y_H6_DEVICE_INFO As String = "F5701Y-H6" & vbNewLine &
            "26GHz RF 5GHz IF Settings" & vbNewLine &
        "Upconverter / Downconverter" & vbNewLine &
        "24.25GHz - 29.5GHz RF" & vbNewLine &
        "4GHz - 7GHz IF" & vbNewLine &
        "Low Side Injection" & vbNewLine &
        "Integrated 2x and 4x LO Multipliers" & vbNewLine &
        "" & vbNewLine &
        "Single Supply Operation" & vbNewLine &
        "VDD = 2.3 to 2.7 V" & vbNewLine &
        "" & vbNewLine &
        "SPI (Serial Peripheral Interface)" & vbNewLine &
        "3-bit Address / 1.8V IO" & vbNewLine &
        "65MHz Maximum Clock Rate" & vbNewLine &
        "" & vbNewLine &
        "Integrated TX/RX Switch" & vbNewLine &
        "Integrated Temperature Sensor" & vbNewLine &
        "128 State Gain LUT Memory" & vbNewLine &
        "Fast Gain LUT Control" & vbNewLine &
        "Image Reject Calibration"

    Public Const F5701Y_H6H_DEVICE_INFO As String = "F5701Y-H6H" & vbNewLine &
            "26GHz RF 5GHz IF High Linearity Settings" & vbNewLine &
        "Upconverter / Downconverter" & vbNewLine &
        "24.25GHz - 29.5GHz RF" & vbNewLine &
        "4GHz - 7GHz IF" & vbNewLine &
        "Low Side Injection" & vbNewLine &
        "Integrated 2x and 4x LO Multipliers" & vbNewLine &
        "" & vbNewLine &
        "Single Supply Operation" & vbNewLine &
        "VDD = 2.3 to 2.7 V" & vbNewLine &
        "" & vbNewLine &
        "SPI (Serial Peripheral Interface)" & vbNewLine &
        "3-bit Address / 1.8V IO" & vbNewLine &
        "65MHz Maximum Clock Rate" & vbNewLine &
        "" & vbNewLine &
        "Integrated TX/RX Switch" & vbNewLine &
        "Integrated Temperature Sensor" & vbNewLine &
        "128 State Gain LUT Memory" & vbNewLine &
        "Fast Gain LUT Control" & vbNewLine &
        "Image Reject Calibration"

    Public Const F5701Y_L8_DEVICE_INFO As String = "F5701Y-L8" & vbNewLine &
            "28GHz RF 3GHz IF Settings" & vbNewLine &
        "Upconverter / Downconverter" & vbNewLine &
        "24.25GHz - 29.5GHz RF" & vbNewLine &
        "4GHz - 7GHz IF" & vbNewLine &
        "Low Side Injection" & vbNewLine &
        "Integrated 2x and 4x LO Multipliers" & vbNewLine &
        "" & vbNewLine &
        "Single Supply Operation" & vbNewLine &
        "VDD = 2.3 to 2.7 V" & vbNewLine &
        "" & vbNewLine &
        "SPI (Serial Peripheral Interface)" & vbNewLine &
        "3-bit Address / 1.8V IO" & vbNewLine &
        "65MHz Maximum Clock Rate" & vbNewLine &
        "" & vbNewLine &
        "Integrated TX/RX Switch" & vbNewLine &
        "Integrated Temperature Sensor" & vbNewLine &
        "128 State Gain LUT Memory" & vbNewLine &
        "Fast Gain LUT Control" & vbNewLine &
        "Image Reject Calibration"

    Public Const F5701Y_L6_DEVICE_INFO As String = "F5701Y-L6" & vbNewLine &
            "26GHz RF 3GHz IF Settings" & vbNewLine &
        "Upconverter / Downconverter" & vbNewLine &
        "24.25GHz - 29.5GHz RF" & vbNewLine &
        "4GHz - 7GHz IF" & vbNewLine &
        "Low Side Injection" & vbNewLine &
        "Integrated 2x and 4x LO Multipliers" & vbNewLine &
        "" & vbNewLine &
        "Single Supply Operation" & vbNewLine &
        "VDD = 2.3 to 2.7 V" & vbNewLine &
        "" & vbNewLine &
        "SPI (Serial Peripheral Interface)" & vbNewLine &
        "3-bit Address / 1.8V IO" & vbNewLine &
        "65MHz Maximum Clock Rate" & vbNewLine &
        "" & vbNewLine &
        "Integrated TX/RX Switch" & vbNewLine &
        "Integrated Temperature Sensor" & vbNewLine &
        "128 State Gain LUT Memory" & vbNewLine &
        "Fast Gain LUT Control" & vbNewLine &
        "Image Reject Calibration"

    ''' <summary>
    ''' Same eighteen feature lines as F5701ZL_DEVICE_INFO, with no part name.
    ''' </summary>
    Public Const F5701Y_DEVICE_INFO As String =
            "Upconverter / Downconverter" & vbNewLine &
        "24.25GHz - 29.5GHz RF" & vbNewLine &
        "4GHz - 7GHz IF" & vbNewLine &
        "Low Side Injection" & vbNewLine &
        "Integrated 2x and 4x LO Multipliers" & vbNewLine &
        "" & vbNewLine &
        "Single Supply Operation" & vbNewLine &
        "VDD = 2.3 to 2.7 V" & vbNewLine &
        "" & vbNewLine &
        "SPI (Serial Peripheral Interface)" & vbNewLine &
        "3-bit Address / 1.8V IO" & vbNewLine &
        "65MHz Maximum Clock Rate" & vbNewLine &
        "" & vbNewLine &
        "Integrated TX/RX Switch" & vbNewLine &
        "Integrated Temperature Sensor" & vbNewLine &
        "128 State Gain LUT Memory" & vbNewLine &
        "Fast Gain LUT Control" & vbNewLine &
        "Image Reject Calibration"


    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until it is assigned.
    ''' </summary>
    Private DEVICES() As F5701.DeviceOptions

    'Fixed DEFAULT_FT_MPSSE_LOW_BUS_IDLE_xx values.
    'These values are actively assigned to GPIOL0-GPIOL3 in setupGPIO.
    Public Const DEFAULT_FT_MPSSE_LOW_BUS_IDLE_VALUE As Byte = &H8
    ''' <summary>
    ''' Direction byte for the low bus, with 1 for output and 0 for input as in DIRECTION_OUTPUT and
    ''' DIRECTION_INPUT. &amp;HFB is 1111_1011, so only bit 2 (MISO) is an input and every other pin
    ''' drives. PORT_D_DIRECTION has the same value and the two must agree.
    ''' </summary>
    Public Const DEFAULT_FT_MPSSE_LOW_BUS_IDLE_DIR As Byte = &HFB

    ''' <summary>
    ''' Level-shifter idle value. &amp;HFB drives every pin high except bit 2.
    ''' </summary>
    Public Const DEFAULT_FT_MPSSE_LEV_SHIFT_LOW_BUS_IDLE_VALUE As Byte = &HFB
    ''' <summary>
    ''' All eight level-shifter low-bus pins are outputs, so nothing on this bus is read as an input
    ''' at idle.
    ''' </summary>
    Public Const DEFAULT_FT_MPSSE_LEV_SHIFT_LOW_BUS_IDLE_DIR As Byte = &HFF

    'Default DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_xx values.
    'These values are actively assigned to GPIOH0-GPIOH3 in setupGPIO.

    'Level Shifter Default DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_xx values.
    'These values are actively assigned to GPIOH0-GPIOH3 in setupGPIO.

#Region "Board Specific GPIO default values"

    '''Chip Strobe
    'Device STROBE is GPIOL0 on FT2232 BUS 1
    ''' <summary>
    ''' Idle levels for the board GPIO lines. Strobe, TRX and standby idle low. The bit numbers that
    ''' place them on the bus are fields and are zero until assigned.
    ''' </summary>
    Const GPIO_STROBE_DEFAULT As Byte = &H0

    '''TX/RX
    'Device TRX is GPIOL1 on FT2232 BUS 1

    Const GPIO_TRX_DEFAULT As Byte = &H0

    '''Standby
    'Device Standby is GPIOL2 on FT2232 BUS 1


    Const GPIO_STANDBY_DEFAULT As Byte = &H0

    '''Device Reset
    'Device max7324 RESET is GPIOL4 on FT2232 BUS 2
    ''' <summary>
    ''' Reset is the only GPIO line that idles high. It also lives on the second FT2232 bus rather
    ''' than the first.
    ''' </summary>
    Const GPIO_RESET_DEFAULT As Byte = &H1


#End Region

    ''' <summary>
    ''' Indicates to the user interface that a valid F5701_DRIVER instance has been created
    ''' </summary>
    ''' <remarks></remarks>
    Public HasValidDriverHandle As Boolean


#Region "SPI Port Default and Direction Values"
    Private PORT_C_IDLE_VALUE As Byte
    Private PORT_D_IDLE_VALUE As Byte

    '''BUS D interfaces the AD5686R DAC.
    Const SPI_CS0_BIT_NUMBER As Byte = &H3
    ''' <summary>
    ''' MISO is the one input on this bus, which is why bit 2 is the only clear bit in
    ''' PORT_D_DIRECTION.
    ''' </summary>
    Const SPI_MISO_BIT_NUMBER As Byte = &H2
    Const SPI_MOSI_BIT_NUMBER As Byte = &H1
    ''' <summary>
    ''' SCLK sits on bit 0 and idles low, matching SPI mode 0 as the note on SPI_SCLK_DEFAULT says.
    ''' </summary>
    Const SPI_SCLK_BIT_NUMBER As Byte = &H0

    '''set CS0 high (idle) : chip select is active low
    '''Default All to low.
    Const SPI_CS0_DEFAULT As Byte = &H1
    'Input pullups/pulldowns not available - Default to low.
    Const SPI_MISO_DEFAULT As Byte = &H0
    'Default to low for all unused BUS D signals.
    Const SPI_MOSI_DEFAULT As Byte = &H0
    'Clock Idle low in mode 0.
    Const SPI_SCLK_DEFAULT As Byte = &H0

    '''Set the bus C GPIO direction for all Outputs
    Const PORT_C_DIRECTION As Byte = &HFF
    '''  module bus D direction
    Const PORT_D_DIRECTION As Byte = &HFB


#End Region

#Region "ADC Channel Constants"

    ''' <summary>
    ''' ADC channel numbers start at 1, not 0, and run to 16 (&amp;H10), matching the suffixes of
    ''' the DATA_ADC_CHN register fields and the DONE_n and VALUE_n shadows. A zero-based loop index
    ''' needs 1 added before use.
    ''' </summary>
    Const CHAN1 As Byte = &H1
    Const CHAN2 As Byte = &H2
    Const CHAN3 As Byte = &H3
    Const CHAN4 As Byte = &H4
    Const CHAN5 As Byte = &H5
    Const CHAN6 As Byte = &H6
    Const CHAN7 As Byte = &H7
    Const CHAN8 As Byte = &H8
    Const CHAN9 As Byte = &H9
    Const CHAN10 As Byte = &HA
    Const CHAN11 As Byte = &HB
    Const CHAN12 As Byte = &HC
    Const CHAN13 As Byte = &HD
    Const CHAN14 As Byte = &HE
    Const CHAN15 As Byte = &HF
    Const CHAN16 As Byte = &H10
#End Region

#Region "Address properties - One for each Register"

#End Region

#Region "Register Read Comp Masks"
#End Region

#Region "Data Fields"
    '''Register data access objects.

    Private pvt_device As F5701.F5701_DEVICE

#Region "VDD member variables"

    ''' <summary>
    ''' GPIO line states held as UShort. They are zero until assigned, which matches the zero idle
    ''' defaults for TRX and standby.
    ''' </summary>
    Private pvt_TRX_GPIO As UShort
    Private pvt_VEFUSE_GPIO As UShort
    Private pvt_STANDBY_GPIO As UShort


    ''' <summary>
    ''' Separate read and write clock rates are kept alongside the general one, all in MHz and all
    ''' zero until set.
    ''' </summary>
    Private pvt_clockFrequencyMHz As Double
    Private pvt_readClockFrequencyMHz As Double
    Private pvt_writeClockFrequencyMHz As Double

#End Region

#End Region

    'Used to send SPI_Commands to the F5701_DLL board.
    Private IoInterface As FT2232H.FtdiMpsseSpi
    ''' <summary>
    ''' A second MPSSE SPI interface, with its own configuration below, for the level-shifter side.
    ''' It has its own set of LEV_SHIFT idle constants.
    ''' </summary>
    Private IoInterfaceLevShift As FT2232H.FtdiMpsseSpi
    Private IoConfiguration As FT2232H.IDTftdi.FTDI_BOARD_CONFIGURATION
    Private IoLevelShifterConfiguration As FT2232H.IDTftdi.FTDI_BOARD_CONFIGURATION

    ''' <summary>
    ''' Unsigned, so a queue length can never be negative. It is zero until set.
    ''' </summary>
    Private rxQueueLength As UInt32

#Region "F5701_DLL Protected Data Fields"

#Region "Register Fields Declares all the fields in the object."
    ' FIELD Names are based off of the register field name in the app note or the datasheet version.
    ' These names are then generally used throughout code.
    ' Naming follows a convention: <PREFIX><Register Acronym><bit number>_<field name>
    ' - <PREFIX> always pvt
    ' - <Register Acronym> is the as the register name, ie CHIP_FLAGS_STATUS_REG1 becomes CHIP_FLAGS_STATUS_REG1.
    ' - bit number : is the bit number indicating the poistion of the LSB.
    ' - '_' Underscore is used as a delimiter before the field name.  If multibit, the left to right positions should be listed L to R; ie B3_B2, B4_B2_B0.
    ' - <field name> is the name of the remaining portion of the field.  ie if name is OVERVOLTAGE_OR_TEMPERATURE_BACKUP_FLAGS, value would be OVERVOLTAGE_OR_TEMPERATURE_BACKUP_FLAGS.
    ' -----------------------------------------------------
    ' Name Schema : (from AD9915 spreadsheet)
    '<REGISTER NAME>.<NUM_BITS_IN_FIELD>, <BIT_POSITION_OF_LSB>
    ' AD9915 Naming Scheme
    '*Register Access
    'IO_TEST - MSB_first. R/W.
    'IO_TEST.MSB_FIRST, 0
    'SCAN_MODE - READ_ONLY.
    '*Power On Reset
    'RESET.1, 30, AO
    'RSV_CTRL_CFG_4 - (tie to 1'b0’), 29:27
    'RSV_CTRL_CFG_3 - (tie to 1’b1), 26. ->This should be a secondary GPIO. STANDBY.
    'RSV_CTRL_CFG_12 – 13, 15:2. ->This bit 2 should be a SHIFTREG[0]. Does not appear to have a definition
    '*Control Word Operation
    'STANDBY.1, 5, R/W .O
    'SA_IDX.4, 1:4, R/W . IBB Filter Stage Address Index
    'RSV_IBB.1, 0, Reserved
    '*STROBE Control
    'STROBE_PROG.4, 30:27,
    'LO_SEL_PROG.2, 25:24,
    'LO_EN_PROG.1,23
    '*TX_RX Control
    'TRX_SEL_PROG.2, 22:21 T/RX Frontend Select
    'TRN_PROG.1, 20 TX/ON(1)'RX(0) Mode
    'TRX_EN_PROG.1, 19
    'RSV_TRX.1, 18
    '*Memory Control
    'LUT_TRN.1, 17 LUT Operation
    'LUT_PTR.7, 16:10 LUT Pointer
    'RSV_LUT.4, 9:6 Reserved
    'LUT_SCLK.1, 5 SCLK Filtering
    'RSV_LUT.3, 4:2 Reserved
    '*OTP Control
    'OTP_UCOR.1, 1 OTP Data Update
    'OTP_COR.1, 0 OTP Data Correctable Status

    'RSV_SHIFTREG.4, 31:28
    'SHIFTREG_ADDR_EN.1, 27 Address Shift/Reset
    'SHIFTREG_ADDR_EN.1, 26 Address Enable
    'SHIFTREG_ADDR_PROG.5, 25:21 Address Count
    'RSV_SHIFTREG.6, 20:15 Reserved
    'SCTAT_CTRL.4, 14:11 PTAT Sensor Slope Control
    'SCTAT_TRIM.5, 10:6 PTAT Sensor Trim
    'SCTAT_EN.1, 5 PTAT Control Enable
    'PTAT2_SLOPE.1, 4 PTAT Sensor Slope Default
    'PTADJ.1, 3 PTAT Bias Adjust
    'VBG_SEL.2, 2:1 BG Buffer Bias
    'MBIAS_EN.1, 0 Main Bias Control Enable
    'RSV_SENS_CTRL.8, 15:8 Reserved
    'TSCORE_SEL.2, 7:6 PTAT Sensor Slope Control for CTAT Sensor
    'TSENS_EN.1, 5 Temp Sensor Enable
    'PD_BIAS_BUF_PROF.1, 4 LO Detector Buffer PTAT Current Profile
    'PD_BIAS_BUF_CTRL.3, 3:1 LO Detector Buffer PTAT Adjust
    'PD_BIAS_PROF.1, 0 LO Detector PTAT Current Profile
    'PD_BIAS_CTRL.3, 7:5 LO Detector PTAT Adjust
    'PD_BIAS_EN.1, 4 LO Detector Enable
    'TSENS_CHOPPER_EN.1, 3 Temp Sensor Chopper Enable
    'RSV_PDET_SW_CTRL.4, 2:0 Reserved for I2C
    'RXSW_BIAS.7, 15:9 Receive 50 Ohm Termination Switch Bias Adjust
    'RSV_PDET_SW_CTRL.5, 8:4 Reserved
    'TX_PDET_ATEST.3, 3:1 LO Detector Bufffer Enable
    'TX_PDET_RANGE.1, 2 Transmitter Detector Range Adjust
    'TX_PDET_AMPEN.1, 1 Transmitter Detector Amplifier Enable
    'TX_PDET_EN.1, 0 Transmitter Detector Enable
    'ID_CLASS.4, 31:28 Product Customer/ID
    'ID_FREQ.4, 27:24 Product Frequency Band ID
    'BASE_REV.4, 23:20 Product Base Revision
    'METAL_REV.4, 19:16 Metal Revision
    'VARIANTS.16, 15:0 Product Variants
    'RSV_BIST.8, 31:24 Reserved
    'SRAM_DONE.1, 23 ADC Done Configuration (1: ADC Offchip Readout, 0: ADC Internal Storage)
    'SRAM_ERR.1, 22 SRAM ECC Correctable Error
    'RSV_BIST.3, 21:19 Reserved
    'SRAM_CRC.1, 18 Cyclical Redundancy Check Enable
    'SRAM_BIST.1, 17 SRAM Initialized
    'SRAM_INIT.1, 16 SRAM Built-In Self Test Enabled
    'CRC_RESULT.16, 15:0 Cyclic Redundancy Check Page Result
    'ADC_BG.1, 31 Band Gap Voltage Measurement
    'ADC_PT2.1, 30 Bipolar PTAT(2) Sensor Measurement
    'ADC_PT.1, 29 Bipolar PTAT Sensor Measurement
    'ADC_EXDAC.1, 28 TX IDAC Measurement (Differential)
    'ADC_IXDAC.1, 27 TX QDAC Measurement (Differential)
    'ADC_DVDD_BY_4.1, 26 VDD (DVDD Supply Level / 4) Measurement
    'ADC_VDD_BY_5.1, 25 VDD (AVDD Supply Level / 5) Measurement
    'ADC_TSENS.1, 24 Internal Temperature Measurement
    'ADC_TX_PD_HWDIFF.1, 23 TX Complex Detector Measurement
    'ADC_RXLO_PDREF.1, 22 RXLO Detector Ref Measurement
    'ADC_TXLO_PDREF.1, 21 TXLO Detector Ref Measurement
    'ADC_TX_PDREF.1, 20 TX Detector Ref Measurement
    'ADC_AOUT.1, 19 Analog Mux Output Measurement
    'ADC_RXLO_PD.1, 18 RXLO Detector Output Measurement
    'ADC_TXLO_PD.1, 17 TXLO Detector Output Measurement
    'ADC_TX_PD.1, 16 TX Detector Measurement
    'RSV_ADC_CTRL.5, 15:11 Reserved
    'I_TEST_EXT.1, 10 ADC Reference
    'PD_DIFF_MODE.1, 9 Detector Diff Mode
    'OSC_FREQ.1, 8 Clock Oscillator Freq Adj
    'OSC_EN.1, 7 Clock Oscillator Enable
    'AOUT_SEL.5, 6:2 Analog OUTPUT Control
    'AOUT_EN.1, 1 Analog output Enable
    'LSB_SEL.1, 0 ADC Clock LSB
    'CHOPPER_EN.1, 31 ADC Chopper Enable
    'ADC_I_2X.1, 30 ADC Bias Current 2x
    'ADC_START.1, 29 ADC Convert Start
    'RSV_ADC_CLK.14, 28:15 Reserved
    'ADC_AVG.3, 14:12 ADC Averaging
    'BASE_CLK_CTRL.2, 11:10 Read/Write Clock Control
    'ADC_CLK_HIGH.5, 9:5 ADC Clock Period High
    'ADC_CLK_LOW.5, 4:0 ADC Clock Period Low
    'OTP_FSM_START.1, 15 OTP FSM Start
    'OTP_ECC_DIS.1, 14 OPT ECC Disable
    'OTP_DIN_LATCH.1, 13 OTP D_DIN_LATCH
    'OTP_WR_BIT.1, 12 OTP WR_BIT
    'OTP_RW_ADDRESS.5, 11:7 OTP RW_ADDRESS[4:0]
    'OTP_PROG.1, 6 OTP PROG Enable
    'OTP_POR.1, 5 POR Written
    'OTP_CUR.1, 4 Current Read Pulse
    'OTP_READ.1, 3 Read
    'OTP_EN.3, 2:0 OTP Enable
    'OTP_ECC_UCOR.1, 1:1 OTP ECC Correctable Error
    'OTP_ECC_COR.1, 0:0 OTP ECC Correctable Error
    'RSV_PCM_CTRL.14, 31:18 Reserved
    'PCM_CLK_DIV.2, 17:16 Clock Divider
    'PCM_CH_SEL.4, 15:12 Select PCM Measurement Channel
    'PCM_START.1, 11 Start PCM Measurement
    '__RSV_PDEET_CONFIG.7, 0:10
    'TX_BIAS_EN.1, 9:9 TX Bias Enable
    'TX_PA_EN.1, 8:8 TX PA Enable
    'TX_DRV_EN.1, 7:7 TX Driver Enable
    'TX_MXR_EN.1, 6:6 Tx Mixer Enable
    'TX_LO_DRV_EN.1, 5:5 Tx LO Driver Enable
    'TXVGA_BIAS_EN.1, 4:4 Tx VGA Bias Enable
    'TXVGA2_EN.1, 3:3 Tx VGA2 Enable
    'TXVGA1_EN.1, 2:2 Tx VGA1 Enable
    'RX_BIAS_EN.1, 9:9 RX Bias Enable
    'RX_LNA1_EN.1, 8:8 RX LNA1 Enable
    'RX_LNA2_EN.1, 7:7 RX LNA2 Enable
    'RX_MXR_EN.1, 6:6 RX Mixer Enable
    'RX_LO_DRV_EN.1, 5:5 RX LO Driber Enable
    'RXVGA_BIAS_EN.1, 4:4 RX VGA Bias Enable
    'RXVGA2_EN.1, 3:3 RX VGA2 Enable
    'RXVGA1_EN.1, 2:2 RX VGA1 Enable
    'TX_BIAS_WU.1, 1:1 TX Bias warmup
    'TX_PA_WU.1, 1:1 TX PA warmup
    'TX_DRV_WU.1, 1:1 TX Driver warmup
    'TX_MXR_WU.1, 1:1 TX Mixer warmup
    'TX_LO_DRV_WU.1, 1:1 TX LO Driver warmup
    'TXVGA_BIAS_WU.1, 1:1 TX VGA Bias warmup
    'TXVGA2_WU.1, 1:1 TXVGA2 warmup
    'TXVGA1_WU.1, 1:1 TXVGA1 warmup
    'RX_BIAS_WU.1, 1:1 RX Bias warmup
    'RX_LNA1_WU.1, 1:1 RX LNA1 warmup
    'RX_LNA2_WU.1, 1:1 RX LNA2 warmup
    'RX_MXR_WU.1, 1:1 RX Mixer warmup
    'RX_LO_DRV_WU.1, 1:1 RX LO Driver warmup
    'RXVGA_BIAS_WU.1, 1:1 RX VGA Bias warmup
    'RXVGA2_WU.1, 1:1 RXVGA2 warmup
    'RXVGA1_WU.1, 1:1 RXVGA1 warmup
    'ENV_EN.1, 31 Envelope Detector Enable
    'ENV_GAIN.1, 30 Envelope Detector Gain
    'ENV_DET_CTRL.8, 29:22 Envelope Detector Amplifier Bias
    'ENV_CH_CTRL.1, 29 Channel Stage Bias
    'ENV_BUFF_CTRL.1, 29 Output Buffer Bias Control
    'ENV_AMP_CTRL.1, 29 Amplifier Stage Bias
    'ENV_BUFF2_CTRL.1, 29 2nd Stage Output Buffer Bias
    'RSV_SPARE.22, 21:0 Reserved
    'RSV_DATA_PCMN_1.8, 31:24 Reserved
    'DATA_CH1_1.8, 23:16 PCM System Voltage Byte 1
    'RSV_DATA_PCMN_2.8, 15:8 Reserved
    'DATA_CH1_2.8, 7:0 PCM System Voltage Byte 2
    'RSV_DATA_PCMN_3.4, 15:12 Reserved
    'DATA_CH1_3.4, 11:8 PCM System Voltage Byte 3
    'DATA_OTP_REG1_1.8, 23:16 OTP Data Cell Upper Byte for Address 1
    'DATA_OTP_REG0_1.8, 7:0 OTP Data Cell Lower Byte for Address 1
    'DATA_OTP_REG1_2.8, 15:8 OTP Data Cell Upper Byte for Address 2
    'DATA_OTP_REG0_2.8, 7:0 OTP Data Cell Lower Byte for Address 2
    'DATA_OTP_REG1_3.8, 15:8 OTP Data Cell Upper Byte for Address 3
    'DATA_OTP_REG0_3.8, 7:0 OTP Data Cell Lower Byte for Address 3
    'DATA_OTP_REG1_4.8, 15:8 OTP Data Cell Upper Byte for Address 4
    'DATA_OTP_REG0_4.8, 7:0 OTP Data Cell Lower Byte for Address 4
    'DATA_OTP_REG1_5.8, 15:8 OTP Data Cell Upper Byte for Address 5
    'DATA_OTP_REG0_5.8, 7:0 OTP Data Cell Lower Byte for Address 5
    'DATA_OTP_REG1_6.8, 15:8 OTP Data Cell Upper Byte for Address 6
    'DATA_OTP_REG0_6.8, 7:0 OTP Data Cell Lower Byte for Address 6
    'DATA_OTP_REG1_7.8, 15:8 OTP Data Cell Upper Byte for Address 7
    'DATA_OTP_REG0_7.8, 7:0 OTP Data Cell Lower Byte for Address 7
    'DATA_OTP_REG1_8.7, 15:8 OTP Data Cell Upper Byte for Address 8
    'DATA_OTP_REG0_8.7, 7:0 OTP Data Cell Lower Byte for Address 8
    'RSV_RX_VGA_SET.7, 15:9 Reserved
    'RXVGA2_CTRL.2, 8:7 Rx VGA2 Control
    'RXVGA1_CTRL.1, 6:6 Rx VGA1 Control
    'RXVGA_SW_3P5.1, 5:5 Rx VGA 3.5dB Step Switch
    'RXVGA_SW_0P25.1, 4:4 Rx VGA 0.25dB Step Switch
    'RX_LNA2_FB.1, 3:3 LNA2 Feedback Resistor
    'RX_LNA2_GAIN.1, 2:2 LNA2 Gain
    'RX_LNA1_GAIN.1, 1:1 LNA1 Gain
    'RSV_RX_FE_SET_7.1, 0:0 Reserved
    'RXVGA2_BIAS.3, 15:13 Rx VGA2 Bias Adjust
    'RXVGA1_BIAS.3, 12:10 Rx VGA1 Bias Adjust
    'TXVGA1_RTUNE.1, 9:9
    'TXVGA1_PT_PT2.1, 15:15
    'TXVGA2_CTRL.2, 8:8
    'TXVGA1_CTRL.1, 7:7
    'TXVGA_SW_3P5.1, 5:5 Tx VGA 3.5dB Step Switch
    'TXVGA_SW_0P25.1, 4:4 Tx VGA 0.25dB Step Switch
    'RSV_TX_FE_SET.3, 3:1 Reserve
    'TX_RFVGA_GAIN.1, 0:0
    'TXVGA2_PT_PT2.1, 15:15
    'TXVGA2_BIAS.3, 12:10
    'TXVGA1_BIAS.3, 11:9
    'RX_BALUN_CTUNE.3, 5:3 RX Balun Tune
    'RX_LNA1_CTUNE.3, 2:0 RX LNA1 Tune Setting
    'RX_LNA1_RTUNE.1, 9:9
    'RX_LNA1_CASC_BIAS.3, 8:6 Cascode Bias
    'RX_LNA1_BIAS.6, 5:0 RX LNA1 Bias
    'RX_LNA_PT_PT2_BG.2, 15:14 Alt Bias
    'RX_BIAS.1, 8:8 RX Common Control
    'RSV_RX_LNA2_BIAS.6, 7:2 RX LNA2 Reserve
    'RX_SEL.1, 1:1 RX LNA2 Input Select
    'RX_LNA2_CTUNE.3, 13:11 LNA Tuning
    'RX_LNA2_RTUNE.1, 10:10 Load Resistor Tune
    'RX_LNA2_CASC_BIAS.3, 9:7 Cascode Bias
    'RX_LNA2_BIAS.6, 6:1 RX LNA2 Bias
    'RSV_RX_MIX_BIAS.4, 12:9 Reserved
    'RX_MIX_LOBIAS.1, 8:8 RX Mixer LO Bias (LO Resistor Ratio)
    'RX_MIX_FEED.1, 6:6 Mixer Feedback Resistor Control
    'RX_MIX_PT_PT2_BG.2, 5:4 Bias resistor control
    'RX_MIX_BIAS.4, 3:0 RX Mixer DC Bias Current Control
    'RSV_RX_MIX_DAC.3, 11:9 Reserved
    'RX_DAC_VCM_RANGE.1, 8:8 CM Range Control
    'RX_DAC_VCM_CMN.1, 7:7 CMN Readback
    'RX_MIX_DAC_VCM.5, 6:2 DAC Common-Mode Voltage Control
    'RX_MIX_DAC.2, 1:0 Differential DC Offset Current at Mixer Output
    'RSV_RX_LODRV_BIAS.1, 15:15 Reserved
    'RX_LODRV_VCASC.1, 14:14 Valid input for Cascode
    'RX_LODRV_QCTUNE.1, 13:13 CTUNE for Q path
    'RX_LODRV_ICTUNE.1, 12:12 CTUNE for I path
    'RX_LODRV_PT_PT2_BG.2, 9:8 Alt Bias
    'RX_LODRV_QBIAS.4, 7:4 Q path DC Bias Current
    'RX_LODRV_IBIAS.4, 3:0 I path DC Bias Current
    'RSV_RX_LOPPF_DAC.5, 15:11 Reserved
    'RX_LOPPF_DAC_VCM.5, 10:6 CMCTRL Input
    'RX_LOPPF_DAC.6, 5:0 DAC Input
    'RSV_RX_PPF.2, 15:14
    'RX_IFPPF_CTUNE2.1, 12:12
    'RX_IFPPF_CTUNE1.4, 11:8
    'RSV_RX_SPARE.7, 7:1
    'RX_SPARE_BIT0.1, 0:0
    'RSV_RX_VGA.1, 15:15
    'RXVGA2_CTUNE_SEC.5, 14:10
    'RXVGA2_CTUNE_PRI.5, 9:5
    'RXVGA1_CTUNE.5, 4:0
    'RXVGA2_PT_PT2.2, 15:14
    'RXVGA1_PT_PT2.2, 13:12
    'RXVGA_BIAS.3, 10:8
    'RSV_TX_PA_BIAS.2, 15:14 Reserved
    'TX_PA_RFFB_CTRL.1, 13:13 PA Rfb Resistor
    'TX_PA_BG_PT.2, 12:11 Alt Bias
    'TX_PA_OUT_MATCH.2, 10:9 PA Output Matching
    'TX_PA_CASC_CAP.2, 8:7 Cascode Cap
    'TX_PA_CASC_BIAS.1, 6:6 PA Cascode Bias
    'TX_PA_BIAS_R.1, 5:5 PA Bias Resistor
    'TX_PA_BIAS.5, 4:0 PA Bias
    'TX_DRV_PT_PT2_BG.2, 13:12 Alt Bias
    'TX_DRV_INTER_MATCH.2, 10:9 Interstage Matching
    'TX_DRV_IN_MATCH.4, 8:5 Input Matching
    'TX_DRV_CASC_BIAS.1, 4:4 Casc Bias
    'TX_DRV_BIAS.4, 3:0 Driver Bias
    'TX_BIAS.1, 8:8 Common Bias Control
    'RSV_TX_RFVGA.2, 15:14 Reserved
    'TX_RFVGA_EN.1, 13:13
    'TX_RFVGA_RDAMP.1, 12:12 Damp
    'TX_RFVGA_PT_PT2_BG.2, 11:10 Alt Bias
    'TX_RFVGA_VCASC.2, 9:8
    'TX_RFVGA_BIAS.4, 7:4 Input Bias
    'TX_PA_OUT_MATCH2.2, 3:2 Output Matching
    'TX_IFPPF_CTUNE.4, 1:0 CTUNE I
    'TX_MXR_VCASC.2, 15:14 CTUNE Q
    'TX_MXR_PT_PT2_BG.2, 13:12 Alt Bias
    'TX_MXR_CTUNE.3, 11:9 CTUNE I
    'TX_MXR_RTUNE.1, 8:8 CTUNE Q
    'TX_MXRI_BIAS.4, 7:4 DC Bias Control for I path
    'TX_MXRQ_BIAS.4, 3:0 DC Bias Control for Q path
    'RSV_TX_LODRV_BIAS.2, 15:14 Reserved
    'TX_LO_PT_PT2_BG.2, 13:12 Alt Bias
    'TX_LODRV_CTUNEQ.3, 11:9 CTUNE Q
    'TX_LODRV_VCASC.2, 8:7 Cascode
    'TX_LODRV_CTUNEI.3, 6:4 CTUNE I
    'TX_LODRV_QBIAS.4, 3:2 DC Bias Control for Q path
    'TX_LODRV_IBIAS.4, 1:0 DC Bias Control for I path
    'RSV_TX_QDAC.2, 15:14 Reserved
    'TX_LO_VCM_RANGE.1, 13:13 DAC VCM Control
    'TX_DAC_VCM_CMN.1, 12:12 DAC VCM RB MUX
    'TX_DACQ_VCM.5, 11:7 DAC Q VCM Control
    'TX_DACQ.7, 6:0 DAC Q Input
    'RSV_TX_IDAC.2, 15:14 Reserved
    'TX_DACI_VCM.5, 13:9 DAC I VCM Control
    'TX_DACI.7, 8:2 DAC I Input
    'RSV_TX_SPARE.4, 1:0 Reserved
    'RSV_TX_VGA.2, 15:14
    'TXVGA2_SEC_CTUNE.1, 13:13
    'TXVGA2_PRI_CTUNE.3, 12:10
    'TXVGA1_SEC_CTUNE.1, 9:9
    'TXVGA1_PRI_CTUNE.3, 8:6
    'TXVGA_BIAS.3, 5:3
    'TXVGA_SW_3P5.1, 2:2 VGA ATTN
    'TXVGA_SW_0P25.1, 1:1
    'TX_VGA_ATTN.1, 0:0 Trim
    'RSV_RXLO_CT.2, 15:14 Reserved
    'RXLO_BUF_CASC.1, 13:13
    'RXLO_BUF_PT_PT2_BG.2, 12:11 Alt Bias
    'RXLO_MULT_PT_PT2_BG.2, 10:9 Alt Bias
    'RXLO_CH_BIAS.1, 8:8 Common Bias Control
    'RXLO_VGA_CTRL.2, 7:6 Gain Control
    'RXLO_CT_4X.1, 2:2 Spare Tune
    'RXLO_CT_2X.2, 1:0 Spare Tune
    'RSV_RXLO_BIAS.4, 15:12 Reserved
    'RXLO_VGA_BIAS.3, 11:9 Bias Control
    'RXLO_BIAS_BUF.4, 8:5 Bias Control
    'RXLO_BIAS_BUF_10G.1, 4:4 Bias Control
    'RXLO_BIAS_2X.2, 3:2 Spare Bias
    'RXLO_BIAS_4X.2, 1:0 Spare Bias
    'RSV_RXLO_SPARE.2, 15:14 Reserved
    'RXLO_VGA_CTUNE.2, 13:12 LO Amplifier Tune
    'RXLO_BIAS_INBUFF.2, 11:10 Tunes the input buffer impedance. Useful for low input power applications.
    'RXLO_DCOUP_EN.1, 9:9 Enables the DC coupling circuit for operation with sq. wave Lo
    'RXLO_MIXDRV_BIAS.5, 8:4 Tunes the drivability of the LO Mix. Use for low input power applications.
    'RXLO_DRVSUP.4, 3:0 Improves the drivability of the LO Mix. Use for low input power applications.

    Protected pvt_IO_TEST As UShort
    ''' <summary>
    ''' Shadow copies of the register bitfields, one UShort per field. They are Protected, so
    ''' derived classes can set them directly without going through any property setter.
    ''' </summary>
    Protected pvt_SCAN_MODE As UShort
    Protected pvt_RESET As UShort
    Protected pvt_RSV_CTRL_CFG_12 As UShort
    Protected pvt_STANDBY As UShort
    Protected pvt_SA_IDX As UShort
    Protected pvt_STROBE_PROG As UShort
    Protected pvt_LO_SEL As UShort
    Protected pvt_LO_EN As UShort
    Protected pvt_TRX_SEL As UShort
    Protected pvt_TRN As UShort
    Protected pvt_TRX_EN As UShort
    Protected pvt_RSV_LUT As UShort
    Protected pvt_LUT_TRN As UShort
    Protected pvt_LUT_PTR As UShort
    Protected pvt_RSV_LUT_0_3 As UShort
    Protected pvt_RSV_SHIFTREG As UShort
    Protected pvt_OTP_UCOR As UShort
    Protected pvt_OTP_COR As UShort
    Protected pvt_SHIFTREG_ADDR_EN As UShort
    Protected pvt_SHIFTREG_ADDR_PROG As UShort
    Protected pvt_SCTAT_CTRL As UShort
    Protected pvt_SCTAT_TRIM As UShort
    Protected pvt_SCTAT_EN As UShort
    Protected pvt_PTAT2_SLOPE As UShort
    Protected pvt_PTADJ As UShort
    Protected pvt_VBG_SEL As UShort
    Protected pvt_MBIAS_EN As UShort
    Protected pvt_RSV_SENS_CTRL As UShort
    Protected pvt_TSCORE_SEL As UShort
    Protected pvt_TSENS_EN As UShort
    Protected pvt_PD_BIAS_BUF_PROF As UShort
    Protected pvt_PD_BIAS_BUF_CTRL As UShort
    Protected pvt_PD_BIAS_PROF As UShort
    Protected pvt_PD_BIAS_CTRL As UShort
    Protected pvt_PD_BIAS_EN As UShort
    Protected pvt_TSENS_CHOPPER_EN As UShort
    Protected pvt_RSV_PDET_SW_CTRL As UShort
    Protected pvt_RXSW_BIAS As UShort
    Protected pvt_RSV_PDET_SW_CTRL_7_11 As UShort
    Protected pvt_TX_PDET_ATEST As UShort
    Protected pvt_TX_PDET_RANGE As UShort
    Protected pvt_TX_PDET_AMPEN As UShort
    Protected pvt_TX_PDET_EN As UShort
    Protected pvt_ID_CLASS As UShort
    Protected pvt_ID_FREQ As UShort
    Protected pvt_BASE_REV As UShort
    Protected pvt_METAL_REV As UShort
    ''' <summary>
    ''' VARIANTS is listed as 16 bits wide, so it fills the whole UShort.
    ''' </summary>
    Protected pvt_VARIANTS As UShort
    Protected pvt_RSV_BIST As UShort
    Protected pvt_SRAM_DONE As UShort
    Protected pvt_SRAM_ERR As UShort
    Protected pvt_RSV_BIST_3 As UShort
    Protected pvt_SRAM_CRC As UShort
    Protected pvt_SRAM_BIST As UShort
    Protected pvt_SRAM_INIT As UShort
    ''' <summary>
    ''' CRC_RESULT is listed as 16 bits wide, so it fills the whole UShort.
    ''' </summary>
    Protected pvt_CRC_RESULT As UShort
    Protected pvt_ADC_BG As UShort
    Protected pvt_ADC_PT2 As UShort
    Protected pvt_ADC_PT As UShort
    Protected pvt_ADC_RXDACM As UShort
    Protected pvt_ADC_RXDACP As UShort
    Protected pvt_ADC_DVDD_BY_4 As UShort
    Protected pvt_ADC_VDD_BY_5 As UShort
    Protected pvt_ADC_TSENS As UShort
    Protected pvt_ADC_TX_PD_HWDIFF As UShort
    Protected pvt_ADC_RXLO_PDREF As UShort
    Protected pvt_ADC_TXLO_PDREF As UShort
    Protected pvt_ADC_TX_PDREF As UShort
    Protected pvt_ADC_AOUT As UShort
    Protected pvt_ADC_RXLO_PD As UShort
    Protected pvt_ADC_TXLO_PD As UShort
    Protected pvt_ADC_TX_PD As UShort
    Protected pvt_RSV_ADC_CTRL As UShort
    Protected pvt_I_TEST_EXT As UShort
    Protected pvt_PD_DIFF_MODE As UShort
    Protected pvt_OSC_FREQ As UShort
    Protected pvt_OSC_EN As UShort
    Protected pvt_AOUT_SEL As UShort
    Protected pvt_AOUT_EN As UShort
    Protected pvt_LSB_SEL As UShort
    Protected pvt_CHOPPER_EN As UShort
    Protected pvt_ADC_I_2X As UShort
    Protected pvt_ADC_START As UShort
    Protected pvt_RSV_ADC_CLK As UShort
    Protected pvt_ADC_AVG As UShort
    Protected pvt_BASE_CLK_CTRL As UShort
    Protected pvt_ADC_CLK_HIGH As UShort
    Protected pvt_ADC_CLK_LOW As UShort
    Protected pvt_OTP_FSM_START As UShort
    Protected pvt_OTP_ECC_DIS As UShort
    Protected pvt_OTP_DIN_LATCH As UShort
    Protected pvt_OTP_WR_BIT As UShort
    Protected pvt_OTP_RW_ADDRESS As UShort
    Protected pvt_OTP_PROG As UShort
    Protected pvt_OTP_POR As UShort
    Protected pvt_OTP_CUR As UShort
    Protected pvt_OTP_READ As UShort
    Protected pvt_OTP_EN As UShort
    Protected pvt_OTP_ECC_UCOR As UShort
    Protected pvt_OTP_ECC_COR As UShort
    Protected pvt_RSV_PCM_CTRL As UShort
    Protected pvt_PCM_CLK_DIV As UShort
    Protected pvt_PCM_CH_SEL As UShort
    Protected pvt_PCM_START As UShort
    Protected pvt_TX_BIAS_EN As UShort
    Protected pvt_TX_PA_EN As UShort
    Protected pvt_TX_DRV_EN As UShort
    Protected pvt_TX_MXR_EN As UShort
    Protected pvt_TX_LO_DRV_EN As UShort
    Protected pvt_TXVGA_BIAS_EN As UShort
    Protected pvt_TXVGA2_EN As UShort
    Protected pvt_TXVGA1_EN As UShort
    Protected pvt_RX_BIAS_EN As UShort
    Protected pvt_RX_LNA1_EN As UShort
    Protected pvt_RX_LNA2_EN As UShort
    Protected pvt_RX_MXR_EN As UShort
    Protected pvt_RX_LO_DRV_EN As UShort
    Protected pvt_RXVGA_BIAS_EN As UShort
    Protected pvt_RXVGA2_EN As UShort
    Protected pvt_RXVGA1_EN As UShort
    Protected pvt_TX_BIAS_WU As UShort
    Protected pvt_TX_PA_WU As UShort
    Protected pvt_TX_DRV_WU As UShort
    Protected pvt_TX_MXR_WU As UShort
    Protected pvt_TX_LO_DRV_WU As UShort
    Protected pvt_TXVGA_BIAS_WU As UShort
    Protected pvt_TXVGA2_WU As UShort
    Protected pvt_TXVGA1_WU As UShort
    Protected pvt_RX_BIAS_WU As UShort
    Protected pvt_RX_LNA1_WU As UShort
    Protected pvt_RX_LNA2_WU As UShort
    Protected pvt_RX_MXR_WU As UShort
    Protected pvt_RX_LO_DRV_WU As UShort
    Protected pvt_RXVGA_BIAS_WU As UShort
    Protected pvt_RXVGA2_WU As UShort
    Protected pvt_RXVGA1_WU As UShort
    Protected pvt_ENV_EN As UShort
    Protected pvt_ENV_GAIN As UShort
    Protected pvt_ENV_DET_CTRL As UShort
    Protected pvt_ENV_CH_CTRL As UShort
    Protected pvt_ENV_BUFF_CTRL As UShort
    Protected pvt_ENV_AMP_CTRL As UShort
    Protected pvt_ENV_BUFF2_CTRL As UShort
    Protected pvt_RSV_SPARE As UShort
    ''' <summary>
    ''' The PCM system voltage is held in three parts of 8, 8 and 4 bits, 20 bits in total. The
    ''' reserved field in each register is shadowed separately.
    ''' </summary>
    Protected pvt_RSV_DATA_PCMN_1 As UShort
    Protected pvt_DATA_CH1_1 As UShort
    Protected pvt_RSV_DATA_PCMN_2 As UShort
    Protected pvt_DATA_CH1_2 As UShort
    Protected pvt_RSV_DATA_PCMN_3 As UShort
    Protected pvt_DATA_CH1_3 As UShort
    ''' <summary>
    ''' Each OTP address has an upper byte (REG1) and a lower byte (REG0). The full cell is REG1 *
    ''' 256 + REG0, so REG1 = &amp;H12 and REG0 = &amp;H34 give &amp;H1234.
    ''' </summary>
    Protected pvt_DATA_OTP_REG1_1 As UShort
    Protected pvt_DATA_OTP_REG0_1 As UShort
    Protected pvt_DATA_OTP_REG1_2 As UShort
    Protected pvt_DATA_OTP_REG0_2 As UShort
    Protected pvt_DATA_OTP_REG1_3 As UShort
    Protected pvt_DATA_OTP_REG0_3 As UShort
    Protected pvt_DATA_OTP_REG1_4 As UShort
    Protected pvt_DATA_OTP_REG0_4 As UShort
    Protected pvt_DATA_OTP_REG1_5 As UShort
    Protected pvt_DATA_OTP_REG0_5 As UShort
    Protected pvt_DATA_OTP_REG1_6 As UShort
    Protected pvt_DATA_OTP_REG0_6 As UShort
    Protected pvt_DATA_OTP_REG1_7 As UShort
    Protected pvt_DATA_OTP_REG0_7 As UShort
    Protected pvt_DATA_OTP_REG1_8 As UShort
    Protected pvt_DATA_OTP_REG0_8 As UShort
    Protected pvt_RSV_RX_VGA_SET As UShort
    Protected pvt_RXVGA2_CTRL As UShort
    Protected pvt_RXVGA1_CTRL As UShort
    ''' <summary>
    ''' RXVGA_SW_3P5 and RXVGA_SW_0P25 are the 3.5 dB and 0.25 dB step switches of the Rx VGA, one
    ''' bit each.
    ''' </summary>
    Protected pvt_RXVGA_SW_3P5 As UShort
    Protected pvt_RXVGA_SW_0P25 As UShort
    Protected pvt_RX_LNA2_FB As UShort
    Protected pvt_RX_LNA2_GAIN As UShort
    Protected pvt_RX_LNA1_GAIN As UShort
    Protected pvt_RSV_RX_FE_SET_7 As UShort
    Protected pvt_RXVGA2_BIAS As UShort
    Protected pvt_RXVGA1_BIAS As UShort
    Protected pvt_TXVGA1_RTUNE As UShort
    Protected pvt_TXVGA1_PT_PT2 As UShort
    Protected pvt_TXVGA2_CTRL As UShort
    Protected pvt_TXVGA1_CTRL As UShort
    ''' <summary>
    ''' The Tx VGA has the same pair of 3.5 dB and 0.25 dB step switches as the Rx side.
    ''' </summary>
    Protected pvt_TXVGA_SW_3P5 As UShort
    Protected pvt_TXVGA_SW_0P25 As UShort
    Protected pvt_RSV_TX_FE_SET As UShort
    Protected pvt_TX_RFVGA_GAIN As UShort
    Protected pvt_TXVGA2_PT_PT2 As UShort
    Protected pvt_TXVGA2_BIAS As UShort
    Protected pvt_TXVGA1_BIAS As UShort
    Protected pvt_RX_BALUN_CTUNE As UShort
    Protected pvt_RX_LNA1_CTUNE As UShort
    Protected pvt_RX_LNA1_RTUNE As UShort
    Protected pvt_RX_LNA1_CASC_BIAS As UShort
    Protected pvt_RX_LNA1_BIAS As UShort
    Protected pvt_RX_LNA_PT_PT2_BG As UShort
    Protected pvt_RX_BIAS As UShort
    Protected pvt_RSV_RX_LNA2_BIAS As UShort
    Protected pvt_RX_SEL As UShort
    Protected pvt_RX_LNA2_CTUNE As UShort
    Protected pvt_RX_LNA2_RTUNE As UShort
    Protected pvt_RX_LNA2_CASC_BIAS As UShort
    Protected pvt_RX_LNA2_BIAS As UShort
    Protected pvt_RSV_RX_MIX_BIAS As UShort
    Protected pvt_RX_MIX_LOBIAS As UShort
    Protected pvt_RX_MIX_FEED As UShort
    Protected pvt_RX_MIX_PT_PT2_BG As UShort
    Protected pvt_RX_MIX_BIAS As UShort
    Protected pvt_RSV_RX_MIX_DAC As UShort
    Protected pvt_RX_DAC_VCM_RANGE As UShort
    Protected pvt_RX_DAC_VCM_CMN As UShort
    Protected pvt_RX_MIX_DAC_VCM As UShort
    Protected pvt_RX_MIX_DAC As UShort
    Protected pvt_RSV_RX_LODRV_BIAS As UShort
    Protected pvt_RX_LODRV_VCASC As UShort
    Protected pvt_RX_LODRV_QCTUNE As UShort
    Protected pvt_RX_LODRV_ICTUNE As UShort
    Protected pvt_RX_LODRV_PT_PT2_BG As UShort
    Protected pvt_RX_LODRV_QBIAS As UShort
    Protected pvt_RX_LODRV_IBIAS As UShort
    Protected pvt_RSV_RX_LOPPF_DAC As UShort
    Protected pvt_RX_LOPPF_DAC_VCM As UShort
    Protected pvt_RX_LOPPF_DAC As UShort
    Protected pvt_RSV_RX_PPF As UShort
    Protected pvt_RX_IFPPF_CTUNE2 As UShort
    Protected pvt_RX_IFPPF_CTUNE1 As UShort
    Protected pvt_RSV_RX_SPARE As UShort
    Protected pvt_RSV_RX_VGA As UShort
    Protected pvt_RXVGA2_CTUNE_SEC As UShort
    Protected pvt_RXVGA2_CTUNE_PRI As UShort
    Protected pvt_RXVGA1_CTUNE As UShort
    Protected pvt_RXVGA2_PT_PT2 As UShort
    Protected pvt_RXVGA1_PT_PT2 As UShort
    Protected pvt_RXVGA_BIAS As UShort
    Protected pvt_RSV_TX_PA_BIAS As UShort
    Protected pvt_TX_PA_RFFB_CTRL As UShort
    Protected pvt_TX_PA_BG_PT As UShort
    Protected pvt_TX_PA_OUT_MATCH As UShort
    Protected pvt_TX_PA_CASC_CAP As UShort
    Protected pvt_TX_PA_CASC_BIAS As UShort
    Protected pvt_TX_PA_BIAS_R As UShort
    Protected pvt_TX_PA_BIAS As UShort
    Protected pvt_TX_DRV_PT_PT2_BG As UShort
    Protected pvt_TX_DRV_INTER_MATCH As UShort
    Protected pvt_TX_DRV_IN_MATCH As UShort
    Protected pvt_TX_DRV_CASC_BIAS As UShort
    Protected pvt_TX_DRV_BIAS As UShort
    Protected pvt_TX_BIAS As UShort
    Protected pvt_RSV_TX_RFVGA As UShort
    Protected pvt_TX_RFVGA_EN As UShort
    Protected pvt_TX_RFVGA_RDAMP As UShort
    Protected pvt_TX_RFVGA_PT_PT2_BG As UShort
    Protected pvt_TX_RFVGA_VCASC As UShort
    Protected pvt_TX_RFVGA_BIAS As UShort
    Protected pvt_TX_PA_OUT_MATCH2 As UShort
    Protected pvt_TX_IFPPF_CTUNE As UShort
    Protected pvt_TX_MXR_VCASC As UShort
    Protected pvt_TX_MXR_PT_PT2_BG As UShort
    Protected pvt_TX_MXR_CTUNE As UShort
    Protected pvt_TX_MXR_RTUNE As UShort
    Protected pvt_TX_MXRI_BIAS As UShort
    Protected pvt_TX_MXRQ_BIAS As UShort
    Protected pvt_RSV_TX_LODRV_BIAS As UShort
    Protected pvt_TX_LO_PT_PT2_BG As UShort
    Protected pvt_TX_LODRV_CTUNEQ As UShort
    Protected pvt_TX_LODRV_VCASC As UShort
    Protected pvt_TX_LODRV_CTUNEI As UShort
    Protected pvt_TX_LODRV_QBIAS As UShort
    Protected pvt_TX_LODRV_IBIAS As UShort
    Protected pvt_RSV_TX_QDAC As UShort
    Protected pvt_TX_LO_VCM_RANGE As UShort
    Protected pvt_TX_DAC_VCM_CMN As UShort
    Protected pvt_TX_DACQ_VCM As UShort
    Protected pvt_TX_DACQ As UShort
    Protected pvt_RSV_TX_IDAC As UShort
    Protected pvt_TX_DACI_VCM As UShort
    Protected pvt_TX_DACI As UShort
    Protected pvt_RSV_TX_SPARE As UShort
    Protected pvt_RSV_TX_VGA As UShort
    Protected pvt_TXVGA2_SEC_CTUNE As UShort
    Protected pvt_TXVGA2_PRI_CTUNE As UShort
    Protected pvt_TXVGA1_SEC_CTUNE As UShort
    Protected pvt_TXVGA1_PRI_CTUNE As UShort
    Protected pvt_TXVGA_BIAS As UShort
    Protected pvt_RSV_RXLO_CT As UShort
    Protected pvt_RXLO_BUF_CASC As UShort
    Protected pvt_RXLO_BUF_PT_PT2_BG As UShort
    Protected pvt_RXLO_MULT_PT_PT2_BG As UShort
    Protected pvt_RXLO_CH_BIAS As UShort
    Protected pvt_RXLO_VGA_CTRL As UShort
    Protected pvt_RXLO_CT_4X As UShort
    Protected pvt_RSV_RXLO_BIAS As UShort
    Protected pvt_RXLO_VGA_BIAS As UShort
    Protected pvt_RXLO_BIAS_BUF As UShort
    Protected pvt_RXLO_BIAS_BUF_10G As UShort
    Protected pvt_RXLO_BIAS_2X As UShort
    Protected pvt_RXLO_BIAS_4X As UShort
    Protected pvt_RSV_RXLO_SPARE As UShort
    Protected pvt_RXLO_MULT_CTUNE As UShort
    Protected pvt_RXLO_VGA_CTUNE As UShort
    Protected pvt_RXLO_BIAS_INBUFF As UShort
    Protected pvt_RSV_TXLO_CT As UShort
    Protected pvt_TXLO_BUF_CASC As UShort
    Protected pvt_TXLO_BUF_PT_PT2_BG As UShort
    Protected pvt_TXLO_MULT_PT_PT2_BG As UShort
    Protected pvt_TXLO_CH_BIAS As UShort
    Protected pvt_TXLO_VGA_CTRL As UShort
    Protected pvt_TXLO_CT_4X As UShort
    Protected pvt_RSV_TXLO_BIAS As UShort
    Protected pvt_TXLO_BIAS_VGA As UShort
    Protected pvt_TXLO_BIAS_BUF As UShort
    Protected pvt_TXLO_BIAS_BUF_10G As UShort
    Protected pvt_TXLO_BIAS_2X As UShort
    Protected pvt_TXLO_BIAS_4X As UShort
    Protected pvt_RSV_TXLO_SPARE As UShort
    Protected pvt_TXLO_MULT_CTUNE As UShort
    Protected pvt_TXLO_VGA_CTUNE As UShort
    Protected pvt_TXLO_BIAS_INBUFF As UShort
    ''' <summary>
    ''' Each of the 16 ADC channel registers has three shadows: a reserved part, a DONE flag and a
    ''' VALUE. Channel n pairs with CHANn and _REG_DATA_ADC_CHN_n_ADDR.
    ''' </summary>
    Protected pvt_RSV_DATA_ADC_CHN_1 As UShort
    Protected pvt_DONE_1 As UShort
    Protected pvt_VALUE_1 As UShort
    Protected pvt_RSV_DATA_ADC_CHN_2 As UShort
    Protected pvt_DONE_2 As UShort
    Protected pvt_VALUE_2 As UShort
    Protected pvt_RSV_DATA_ADC_CHN_3 As UShort
    Protected pvt_DONE_3 As UShort
    Protected pvt_VALUE_3 As UShort
    Protected pvt_RSV_DATA_ADC_CHN_4 As UShort
    Protected pvt_DONE_4 As UShort
    Protected pvt_VALUE_4 As UShort
    Protected pvt_RSV_DATA_ADC_CHN_5 As UShort
    Protected pvt_DONE_5 As UShort
    Protected pvt_VALUE_5 As UShort
    Protected pvt_RSV_DATA_ADC_CHN_6 As UShort
    Protected pvt_DONE_6 As UShort
    Protected pvt_VALUE_6 As UShort
    Protected pvt_RSV_DATA_ADC_CHN_7 As UShort
    Protected pvt_DONE_7 As UShort
    Protected pvt_VALUE_7 As UShort
    Protected pvt_RSV_DATA_ADC_CHN_8 As UShort
    Protected pvt_DONE_8 As UShort
    Protected pvt_VALUE_8 As UShort
    Protected pvt_RSV_DATA_ADC_CHN_9 As UShort
    Protected pvt_DONE_9 As UShort
    Protected pvt_VALUE_9 As UShort
    Protected pvt_RSV_DATA_ADC_CHN_10 As UShort
    Protected pvt_DONE_10 As UShort
    Protected pvt_VALUE_10 As UShort
    Protected pvt_RSV_DATA_ADC_CHN_11 As UShort
    Protected pvt_DONE_11 As UShort
    Protected pvt_VALUE_11 As UShort
    Protected pvt_RSV_DATA_ADC_CHN_12 As UShort
    Protected pvt_DONE_12 As UShort
    Protected pvt_VALUE_12 As UShort
    Protected pvt_RSV_DATA_ADC_CHN_13 As UShort
    Protected pvt_DONE_13 As UShort
    Protected pvt_VALUE_13 As UShort
    Protected pvt_RSV_DATA_ADC_CHN_14 As UShort
    Protected pvt_DONE_14 As UShort
    Protected pvt_VALUE_14 As UShort
    Protected pvt_RSV_DATA_ADC_CHN_15 As UShort
    Protected pvt_DONE_15 As UShort
    Protected pvt_VALUE_15 As UShort
    Protected pvt_RSV_DATA_ADC_CHN_16 As UShort
    Protected pvt_DONE_16 As UShort
    Protected pvt_VALUE_16 As UShort

#End Region

#End Region

    ''' <summary>
    ''' Booleans default to False, so readback after each write stays off until this is set.
    ''' </summary>
    Private pvt_readbackEveryWrite As Boolean

#Region "Property Change Notification Handling"
    ''' <summary>
    ''' Property Change Notification Setup.
    '''  When a property is changed the event is raised with the name of the property and the register value.
    ''' </summary>
    ''' <remarks></remarks>
    Public Event PropertyRead As PropertyChangedEventHandler
    ''' <summary>
    ''' Windows Forms data binding listens to this event through INotifyPropertyChanged. Bound
    ''' controls only refresh when it is raised with the exact property name.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Register Written Notification Setup.
    ''' </summary>
    ''' <remarks></remarks>
    Public Event RegisterWritten As RegisterWrittenEventHandler
    ''' <summary>
    ''' Register Write Error Notification Setup.
    ''' </summary>
    ''' <remarks></remarks>
    Public Event RegisterWriteError As RegisterWriteErrorEventHandler
    ''' <summary>
    ''' Register Read Notification Setup.
    ''' </summary>
    ''' <remarks></remarks>
    Public Event RegisterRead As RegisterReadEventHandler

    ''' <summary>
    ''' Register Read Error Notification Setup.
    ''' </summary>
    ''' <remarks></remarks>
    Public Event RegisterReadError As RegisterReadErrorEventHandler

#End Region

#Region "Setting File Support"

    ''' <summary>
    ''' Nothing until a list is created, as with _RegPropertyNames.
    ''' </summary>
    Private settingsFileFields As List(Of String)

#End Region

    ''' <summary>
    ''' False by default, so the interface counts as closed until it is explicitly opened.
    ''' </summary>
    Private _IsOpen As Boolean

#End Region

End Class
