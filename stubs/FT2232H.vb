' STAND-IN: replaces the FT2232H USB adapter library (namespace FT2232H: FtdiMpsseSpi, IDTftdi) and FTDI's
' FTD2XX.FTDI.FT_DEVICE, which are not to be had here. It is compiled into the F5701 DLL project. It simulates
' one FT2232H board (serial SIM5701, channels SIM5701A and SIM5701B) and the converter chips behind its SPI
' channel: every frame F5701 sends is decoded and answered from simulated register and LUT memory.
' Which chip addresses (0..7) hold a chip is set by the environment variable F5701_SIM_CHIPS, a comma list
' such as "0,3"; without it one chip answers at address 0.
Option Strict On

Namespace Global.FT2232H

    Public Class IDTftdi
        Public Enum FT_ZALNORIA_DESCRIPTION
            DUAL_RS232_HS_A
            DUAL_RS232_HS_B
            FT_ZALNORIA_DESCRIPTION_5701
        End Enum

        Public Structure FTDI_BOARD_CONFIGURATION
            Public FT_MODEL As F5701_DLL.FTD2XX.FTDI.FT_DEVICE
            Public FT_DESCRIPTION As FT_ZALNORIA_DESCRIPTION
            Public FT_SPECIFY_SERIAL_NUMBER As Boolean
            Public FT_DESIRED_SERIAL As String
        End Structure
    End Class

    Public Class FtdiMpsseSpi
        Public Enum ChipSelect
            Cs0
        End Enum
        Public Enum SpiReadMode
            FOUR_WIRE
        End Enum
        Public Enum SpiReadBufferBit
            AC0
        End Enum
        Public Enum SpiActiveReadBufferState
            READ_ACTIVE_HIGH
        End Enum

        Private Const BOARD_SERIAL As String = "SIM5701"
        Private ReadOnly config As IDTftdi.FTDI_BOARD_CONFIGURATION
        Private pvt_isOpen As Boolean
        Private lowByte, highByte As Byte

        Public Property FT_MPSSE_LOW_BUS_IDLE_VALUE As Byte
        Public Property FT_MPSSE_LOW_BUS_IDLE_DIR As Byte
        Public Property FT_MPSSE_HIGH_BUS_IDLE_VALUE As Byte
        Public Property FT_MPSSE_HIGH_BUS_IDLE_DIR As Byte

        Public Sub New(config As IDTftdi.FTDI_BOARD_CONFIGURATION)
            Me.config = config
        End Sub

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return pvt_isOpen
            End Get
        End Property

        Public Sub Open()
            If config.FT_SPECIFY_SERIAL_NUMBER AndAlso config.FT_DESIRED_SERIAL <> BOARD_SERIAL & "A" AndAlso config.FT_DESIRED_SERIAL <> BOARD_SERIAL & "B" Then
                Throw New Exception("Unable to open device with serial number " & config.FT_DESIRED_SERIAL)
            End If
            pvt_isOpen = True
        End Sub

        Public Sub Close()
            pvt_isOpen = False
        End Sub

        Public Sub FlushBuffer()
        End Sub

        Public Sub SetMpsseSpiMode()
        End Sub

        Public Sub SetClockFrequencyMHz(frequencyMHz As Double)
        End Sub

        Public Sub SetMpsseGpioLowByte(value As Byte, direction As Byte)
            lowByte = value
        End Sub

        Public Sub SetMpsseGpioHighByte(value As Byte, direction As Byte)
            highByte = value
        End Sub

        Public Sub SetPortCHighByteBitValue(state As Boolean, bit As Byte)
            If state Then highByte = highByte Or CByte(1 << bit) Else highByte = highByte And Not CByte(1 << bit)
        End Sub

        Public Sub SetMpsseLowByteOutputsLow()
            lowByte = 0
        End Sub

        Public Sub SetMpsseHighByteOutputsLow()
            highByte = 0
        End Sub

        Public Sub GetNumberOfConnectedDevices(ByRef count As UInteger)
            ' One dual-channel board shows as two devices.
            count = 2
        End Sub

        Public Function GetSerialNumberArrayConfiguredDeviceType() As String()
            Return {BOARD_SERIAL}
        End Function

        Public Sub WriteSpiBytes(data() As Byte, length As UInteger, cs As ChipSelect)
            SimulatedChips.Transfer(data, CInt(length))
        End Sub

        Public Sub WriteSpiBits(data() As Byte, length As UInteger, cs As ChipSelect)
            SimulatedChips.Transfer(data, CInt(length))
        End Sub

        Public Function WriteSpiBytesWithReadback(data() As Byte, length As UInteger, cs As ChipSelect, Optional mode As SpiReadMode = SpiReadMode.FOUR_WIRE, Optional bufferBit As SpiReadBufferBit = SpiReadBufferBit.AC0, Optional n As Integer = 1, Optional state As SpiActiveReadBufferState = SpiActiveReadBufferState.READ_ACTIVE_HIGH) As Byte()
            Return SimulatedChips.Transfer(data, CInt(length))
        End Function
    End Class

    ''' <summary>
    ''' The chips on the simulated SPI bus: 128 16-bit registers and a VGA and an FE LUT of 128 entries per chip.
    ''' </summary>
    Friend NotInheritable Class SimulatedChips
        Private Const REG_LUT As Integer = 1, REG_CHIP_ID As Integer = 7, REG_ADC_SEL As Integer = 10, REG_ADC_CTRL As Integer = 11
        Private Const REG_PDET_SW_CTRL As Integer = 6, REG_TRX_ENABLE As Integer = 16, REG_TX_VGA_SET As Integer = 34, REG_TX_FE_SET As Integer = 35
        Private Const REG_DATA_ADC_CHN_0 As Integer = 79
        ' CHIP_ID: ID_CLASS 1 (bits 15..14), ID_FREQ 1 (13..12), BASE_REV 1 (11..8), METAL_REV 1 (7..4), VARIANTS 1 (3..0): F5701ZL_H8.
        Private Const CHIP_ID As UShort = &H5111US

        Private Class Chip
            Public Regs(127) As UShort
            Public Lut(1, 127) As UShort
        End Class

        Private Shared ReadOnly chips As New Dictionary(Of Integer, Chip)
        Private Shared ReadOnly sync As New Object

        Shared Sub New()
            Dim setting = Environment.GetEnvironmentVariable("F5701_SIM_CHIPS")
            If String.IsNullOrWhiteSpace(setting) Then setting = "0"
            For Each part In setting.Split(","c)
                Dim address = Integer.Parse(part.Trim)
                Dim chip As New Chip
                chip.Regs(REG_CHIP_ID) = CHIP_ID
                chips(address And 7) = chip
            Next
        End Sub

        ''' <summary>
        ''' Decodes one full-duplex SPI frame (header bits 7..5 give the mode) and returns what the bus clocked in.
        ''' </summary>
        Public Shared Function Transfer(data() As Byte, length As Integer) As Byte()
            Dim reply(length - 1) As Byte
            If length < 3 Then Return reply
            SyncLock sync
                Dim header = data(0)
                Select Case header >> 5
                    Case 0 ' local register read: header, chip, register, then two bytes per register
                        Dim chip = Find(data(1))
                        If chip Is Nothing Then Return Fill(reply)
                        For i = 0 To (length - 3) \ 2 - 1
                            Dim value = chip.Regs((data(2) + i) And 127)
                            reply(3 + 2 * i) = CByte(value >> 8)
                            reply(4 + 2 * i) = CByte(value And &HFF)
                        Next
                    Case 1 ' local register write: header, chip, register, then hi/lo per register
                        Dim chip = Find(data(1))
                        If chip Is Nothing Then Return Fill(reply)
                        WriteRegisters(chip, data(2), data, 3, length)
                    Case 3 ' global register write: header, register, then hi/lo per register
                        For Each chip In chips.Values
                            WriteRegisters(chip, data(1), data, 2, length)
                        Next
                    Case 4 ' global fast gain switch: TX/RX in bit 6 of byte 1, LUT entry in bits 7..1 of byte 2
                        For Each chip In chips.Values
                            SelectLutEntry(chip, (data(1) >> 6) And 1, data(2) >> 1)
                        Next
                    Case 5 ' local fast gain switch: TX/RX in bit 7 and chip in bits 6..0 of byte 1
                        Dim chip = Find(data(1))
                        If chip IsNot Nothing Then SelectLutEntry(chip, data(1) >> 7, data(2) >> 1)
                    Case 6 ' LUT write: C0 = VGA, C1 = FE; header, chip, entry, then hi/lo per entry
                        Dim chip = Find(data(1))
                        If chip Is Nothing Then Return Fill(reply)
                        For i = 0 To (length - 3) \ 2 - 1
                            chip.Lut(header And 1, (data(2) + i) And 127) = CUShort(data(3 + 2 * i)) << 8 Or data(4 + 2 * i)
                        Next
                    Case 7 ' LUT read: E0 = VGA, E1 = FE; the entry comes back in bytes 3 and 4
                        Dim chip = Find(data(1))
                        If chip Is Nothing Then Return Fill(reply)
                        If length >= 5 Then
                            Dim value = chip.Lut(header And 1, data(2) And 127)
                            reply(3) = CByte(value >> 8)
                            reply(4) = CByte(value And &HFF)
                        End If
                End Select
            End SyncLock
            Return reply
        End Function

        Private Shared Function Find(address As Byte) As Chip
            Dim chip As Chip = Nothing
            chips.TryGetValue(address And &H7F, chip)
            Return chip
        End Function

        Private Shared Function Fill(reply() As Byte) As Byte()
            For i = 0 To reply.Length - 1
                reply(i) = &HFF
            Next
            Return reply
        End Function

        Private Shared Sub WriteRegisters(chip As Chip, register As Byte, data() As Byte, first As Integer, length As Integer)
            For i = 0 To (length - first) \ 2 - 1
                Dim address = (register + i) And 127
                chip.Regs(address) = CUShort(data(first + 2 * i)) << 8 Or data(first + 1 + 2 * i)
                If address = REG_ADC_CTRL AndAlso (chip.Regs(address) And 1) = 1 Then Convert(chip)
            Next
        End Sub

        ''' <summary>
        ''' The selected entry shows in the LUT register: LUT_TRN in bit 11, LUT_PTR in bits 10..4.
        ''' </summary>
        Private Shared Sub SelectLutEntry(chip As Chip, txRx As Integer, entry As Integer)
            chip.Regs(REG_LUT) = CUShort((chip.Regs(REG_LUT) And Not &HFF0) Or (txRx << 11) Or ((entry And 127) << 4))
        End Sub

        ''' <summary>
        ''' ADC_START: each channel n selected in ADC_SEL (bit n-1) gets a 10-bit result in DATA_ADC_CHN_n with DONE
        ''' (bit 10) set. Channel 9 measures a die temperature that rises with the blocks enabled in TRX_ENABLE;
        ''' channel 1, the TX detector, follows the TX gain settings while TX_PDET_EN is set.
        ''' </summary>
        Private Shared Sub Convert(chip As Chip)
            Dim selected = chip.Regs(REG_ADC_SEL)
            For channel = 1 To 16
                If (selected >> (channel - 1) And 1) = 0 Then Continue For
                Dim value As Integer
                Select Case channel
                    Case 9
                        Dim dieTemperature = 25.0 + 0.75 * BitCount(chip.Regs(REG_TRX_ENABLE))
                        value = CInt(Math.Round((dieTemperature + 263.0) / 0.7715))
                    Case 1
                        If (chip.Regs(REG_PDET_SW_CTRL) And 1) = 1 Then
                            value = 60 + 12 * BitCount(chip.Regs(REG_TX_VGA_SET)) + 8 * BitCount(chip.Regs(REG_TX_FE_SET))
                        Else
                            value = 7
                        End If
                    Case Else
                        value = 100 + 20 * channel + 4 * BitCount(chip.Regs(REG_TRX_ENABLE))
                End Select
                chip.Regs(REG_DATA_ADC_CHN_0 + channel) = CUShort((1 << 10) Or (value And &H3FF))
            Next
        End Sub

        Private Shared Function BitCount(value As UShort) As Integer
            Dim count = 0
            For bit = 0 To 15
                count += (value >> bit) And 1
            Next
            Return count
        End Function
    End Class
End Namespace

Namespace FTD2XX
    Public Class FTDI
        Public Enum FT_DEVICE
            FT_DEVICE_2232H = 6
        End Enum
    End Class
End Namespace
