Imports FtdiSharp
Imports System.ComponentModel
Imports System.Threading
Imports System.Reflection

Partial Public Class F5701
    Implements INotifyPropertyChanged



    ''' <summary>
    ''' Writes a value to a register in the F5701, and propagates the written value to all entries in the LUT.
    ''' </summary>
    ''' <param name="registerAddress">8-bit address of the 9-bit register value to be written.</param>
    ''' <param name="values">Array of 9-bit values to be written to consecutive registers.</param>
    ''' <param name="chipAddr">Chip Address to write the registers to.  SPI bus allows for 128 independent modules to be attached to the bus.</param>
    ''' <remarks></remarks>
    Public Sub WriteRegisterGlobal(registerAddress As UInteger, values() As UInteger, Optional rfLoad As RF_LOAD = RF_LOAD.IMMEDIATE_LOAD, Optional subArrayEnable As Boolean = False, Optional subArrayIndex As Byte = 0, Optional ByVal chipAddr As Byte = 255)
        ' 255 means "use ChipAddress", so an explicit chip address of 255 can never be requested.
        If chipAddr = 255 Then chipAddr = ChipAddress
        'Don't bother running all the code if the interface is closed.
        If IoInterface.IsOpen = False Then Return

        'Keep track of what has changed.
        Dim currentChanges As New List(Of KeyValuePair(Of UInteger, UInteger))

        ' Frame length is 2 + 2 per value. Example: 3 values give 8 bytes. The global write has no
        ' chip address byte.
        Dim blockToSend(2 + 2 * values.Length - 1) As Byte
        ' Header byte layout: fixed bits &H60, rfLoad bit 0 in bit 4, subArrayEnable in bit 3,
        ' subArrayIndex in bits 2..0. CByte(True) is 255 in Visual Basic, so the And 1 is what
        ' reduces it to one bit. Example: rfLoad 1, enabled, index 5 gives &H60 Or &H10 Or &H08 Or
        ' &H05 = &H7D.
        blockToSend(0) = &H60 Or ((rfLoad And 1) << 4) Or ((CByte(subArrayEnable) And 1) << 3) Or (subArrayIndex And 7)
        ' Only 7 address bits are sent, so register addresses above 127 wrap.
        blockToSend(1) = registerAddress And &H7F

        Dim count As Integer = 2
        Dim i As Integer
        For i = 0 To values.Length - 1
            currentChanges.Add(New KeyValuePair(Of UInteger, UInteger)(registerAddress + i, values(i)))
            ' Values go high byte first. A 9-bit value like &H1A5 sends &H01 then &HA5. Bits above
            ' 15 are dropped.
            blockToSend(count) = (values(i) And &HFF00) >> 8
            blockToSend(count + 1) = values(i) And &HFF
            count = count + 2
        Next

        ' The bus clock is reprogrammed only when the current rate differs from the write rate, so
        ' repeated writes skip the change.
        If pvt_writeClockFrequencyMHz <> pvt_clockFrequencyMHz Then
            Me.ClockFrequencyMHz = pvt_writeClockFrequencyMHz
        End If

        IoInterface.WriteSpiBytesWithReadback(blockToSend, blockToSend.Length, ChipSelect)

    End Sub

    ''' <summary>
    ''' Reads and returns the value of the register specified.  Raises a RegisterRead event on the F5701.
    ''' </summary>
    ''' <param name="registerAddress">Address of the register to be read.</param>
    ''' <param name="chipAddr">SPI bus allows up to 128 independent modules to be attached to the bus.  The default address is 0.</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ReadRegister(registerAddress As Byte, Optional ByRef ChipAddr As Byte = 255, Optional ByRef RaiseReadEvent As Boolean = True) As UShort

        ' ChipAddr is ByRef, so when the caller passes 255 their variable is overwritten with
        ' ChipAddress.
        If ChipAddr = 255 Then ChipAddr = ChipAddress

        Return ReadRegister(registerAddress, 1, ChipAddr, RaiseReadEvent)(0)
    End Function
    Public Function ReadRegister(RegisterAddress As Byte, ByRef Length As Integer, Optional ByRef ChipAddr As Byte = 255, Optional ByRef RaiseReadEvent As Boolean = True) As UShort()

        If ChipAddr = 255 Then ChipAddr = ChipAddress

        If IoInterface.IsOpen = False Then
            Return New UShort(Length - 1) {}
        End If

        ' Frame length is 3 + 2 * Length bytes: opcode, chip address and register address, then
        ' two clocked bytes per register. Example: Length 1 gives 5 bytes.
        Dim blockToSend(2 + 2 * Length) As Byte
        blockToSend(0) = &H0
        blockToSend(1) = ChipAddr And &H7F

        blockToSend(2) = RegisterAddress And &H7F


        'Sets the clock frequency if it has not already been set to the readFrequencyMHz value.
        If pvt_readClockFrequencyMHz <> pvt_clockFrequencyMHz Then
            Me.ClockFrequencyMHz = pvt_readClockFrequencyMHz
        End If

        Dim rxData As Byte() = Nothing

        'sometimes the F5701 doesn't reset the read back properly, the following loop ensures that we don't 
        'recieve that.
        Dim InvalidDataRead As Boolean = False
        Dim attemptCount As Integer = 1
        ' Up to 100 attempts, each re-sending the whole frame, with a 20 ms sleep after every
        ' rejected reply, so an unresponsive chip costs about two seconds before the exception.
        Do
            'Reads the data from the F5701
            rxData = IoInterface.WriteSpiBytesWithReadback(blockToSend, blockToSend.Length, ChipSelect)

            'Checks that a valid response has been read.
            If ((rxData(0) = 0) Or (rxData(0) = 255)) AndAlso (rxData(1) = 0 Or rxData(1) = 255) Then
                'Valid Response
                InvalidDataRead = False
                Exit Do
            Else
                ' A reply is accepted only when each of the first two received bytes is all zeros
                ' or all ones. Any other pattern is treated as a stale readback and the frame is
                ' sent again.
                InvalidDataRead = True
                'Response is not correct and the chip is not responding.
                'Seems to be an issue on the first read, so it is ignored.
                Thread.Sleep(20)
            End If
            attemptCount = attemptCount + 1
        Loop While attemptCount <= 100

        ' The error event is raised before the throw, so handlers see the failing address even
        ' when the caller catches the exception.
        If InvalidDataRead Then
            RaiseEvent RegisterReadError(Me, RegisterAddress)
            Throw New Exception("Unable to read from the F5701")
        End If


        'Parse the data that is returned
        Dim returnValue(Length - 1) As UShort
        ' Register data starts at byte 3 because bytes 0..2 were clocked in while the header went
        ' out.
        Dim readCount As Integer = 3

        For i = 0 To Length - 1
            ' Each register is two bytes, high byte first. Example: &H01, &H2C gives &H12C.
            returnValue(i) = (rxData(readCount) And &HFF) << 8 Or (rxData(readCount + 1))
            If RaiseReadEvent Then
                ' Registers are read consecutively, so the event reports RegisterAddress + i for
                ' each entry.
                RaiseEvent RegisterRead(Me, RegisterAddress + i, returnValue(i))
            End If
            readCount = readCount + 2
        Next

        Return returnValue
    End Function


    Public Sub WriteLutTxFeEntry(LutAddress As Byte, LutFeEntry As LutEntryFe, Optional ByVal ChipAddr As Byte = 255)
        If ChipAddr = 255 Then ChipAddr = ChipAddress

        WriteLutTxFE(LutAddress, LutFeEntry.RfVgaGainValue, LutFeEntry.Vga2PtPt2Value, LutFeEntry.Vga2BiasValue, LutFeEntry.Vga1BiasValue, ChipAddr)
    End Sub

    Public Sub WriteLutTxFE(LutAddress As Byte, RfVgaGainValue As Byte, Vga2PtPt2Value As Byte, Vga2BiasValue As Byte, Vga1BiasValue As Byte, Optional ByVal ChipAddr As Byte = 255)
        'Writes a value to an entry in the LUT.
        ' RxFeLutEntry returns a UInt16 containing all the bits that need to be written to the specified LUT location.
        ' LutAddress specifies the 7-bit address of the LUT to be written.
        ' ChipAddress specifies the ID of the chip to be written.

        If ChipAddr = 255 Then ChipAddr = ChipAddress

        If IoInterface.IsOpen = False Then Return
        Dim blockToSend(4) As Byte
        ' Tx and Rx front-end entries share opcode &HC1; only the bit layout of the two data bytes
        ' differs. Reads use the matching &HE1.
        blockToSend(0) = &HC1
        blockToSend(1) = ChipAddr And &H7F
        blockToSend(2) = LutAddress And &H7F

        blockToSend(3) = (RfVgaGainValue And &HF)
        ' Data byte 4 packs Vga2PtPt2 in bit 7, Vga2Bias in bits 6..4 and Vga1Bias in bits 3..0.
        ' Example: 1, 3, 9 gives &H80 Or &H30 Or &H09 = &HB9.
        blockToSend(4) = ((Vga2PtPt2Value And 1) << 7) Or ((Vga2BiasValue And 7) << 4) Or (Vga1BiasValue And 15)

        If pvt_writeClockFrequencyMHz <> pvt_clockFrequencyMHz Then
            Me.ClockFrequencyMHz = pvt_writeClockFrequencyMHz
        End If

        Dim Failed As Boolean = False
        Dim i As Integer = 1

        Do
            Failed = False

            IoInterface.WriteSpiBytes(blockToSend, blockToSend.Length, ChipSelect)

            ' If the device is not set to re readback every write then just exit
            If Not READBACK_EVERY_WRITE Then
                ' With READBACK_EVERY_WRITE off, the entry is written once and nothing is
                ' verified.
                Exit Do
            End If

            Dim value As LutEntryTxFe
            'read back the lut entry and check that it is correct. 
            value = Me.ReadLocalLut_TxFeStruct(LutAddress, ChipAddr)

            ' Corrects issue on the first read of the device.
            If Not (value.RfVgaGainValue = RfVgaGainValue) Or Not (value.Vga2PtPt2Value = Vga2PtPt2Value) Or Not (value.Vga2BiasValue = Vga2BiasValue) Or Not (value.Vga1BiasValue = Vga1BiasValue) Then
                ' On a mismatch the entry is read a second time before the attempt is counted as
                ' failed.
                value = Me.ReadLocalLut_TxFeStruct(LutAddress, ChipAddr)
            End If

            ' Readback is compared with the unmasked arguments, so every argument must already fit
            ' its field width for the comparison to match.
            If Not (value.RfVgaGainValue = RfVgaGainValue) Or Not (value.Vga2PtPt2Value = Vga2PtPt2Value) Or Not (value.Vga2BiasValue = Vga2BiasValue) Or Not (value.Vga1BiasValue = Vga1BiasValue) Then
                Failed = True
            Else
                Failed = False
                ' A verified write leaves at once. After five failed attempts the loop ends and
                ' the sub returns without an exception.
                Exit Sub
            End If
            i += 1
        Loop While i <= 5


    End Sub

    Public Sub WriteLutRxFeEntry(lutAddress As Byte, lutFeEntry As LutEntryFe, Optional ByVal chipAddr As Byte = 255)
        If chipAddr = 255 Then chipAddr = ChipAddress
        WriteLutRxFE(lutAddress, lutFeEntry.Lna2FbValue, lutFeEntry.Lna2GainValue, lutFeEntry.Lna1GainValue, lutFeEntry.Vga2BiasValue, lutFeEntry.Vga1BiasValue, chipAddr)
    End Sub
    Public Sub WriteLutRxFE(ByVal lutAddress As Byte, Lna2FbValue As Byte, Lna2GainValue As Byte, Lna1GainValue As Byte, ByVal vga2BiasValue As Byte, ByVal vga1BiasValue As Byte, ByVal chipAddr As Byte)
        'Writes a value to an entry in the LUT.
        ' RxFeLutEntry returns a UInt16 containing all the bits that need to be written to the specified LUT location.
        ' LutAddress specifies the 7-bit address of the LUT to be written.
        ' ChipAddress specifies the ID of the chip to be written.

        If chipAddr = 255 Then chipAddr = ChipAddress

        If IoInterface.IsOpen = False Then Exit Sub
        Dim blockToSend(4) As Byte
        blockToSend(0) = &HC1
        blockToSend(1) = chipAddr And &H7F
        blockToSend(2) = lutAddress And &H7F

        ' Data byte 3 packs Lna2Fb in bits 7..6, Lna2Gain in bits 5..2 and Lna1Gain in bits 1..0.
        ' Example: 2, 10, 1 gives &H80 Or &H28 Or &H01 = &HA9. ReadLocalLut_RxFeStruct reads back
        ' with masks &HC000, &H3C00 and &H300.
        blockToSend(3) = ((Lna2FbValue And 3) << 6) Or ((Lna2GainValue And 15) << 2) Or (Lna1GainValue And 3)
        blockToSend(4) = ((vga2BiasValue And 7) << 4) Or (vga1BiasValue And 15)

        If pvt_writeClockFrequencyMHz <> pvt_clockFrequencyMHz Then
            Me.ClockFrequencyMHz = pvt_writeClockFrequencyMHz
        End If


        Dim Failed As Boolean = False
        Dim i As Integer = 1

        Do
            Failed = False

            IoInterface.WriteSpiBytes(blockToSend, blockToSend.Length, ChipSelect)

            ' If the device is not set to re readback every write then just exit
            If Not READBACK_EVERY_WRITE Then
                Exit Do
            End If

            Dim value As LutEntryRxFe


            'read back the lut entry and check that it is correct. 
            value = Me.ReadLocalLut_RxFeStruct(lutAddress, chipAddr)

            ' Corrects issue on the first read of the device.
            If Not (value.Lna2FbValue = Lna2FbValue) Or Not (value.Lna2GainValue = Lna2GainValue) Or Not (value.Lna1GainValue = Lna1GainValue) Or Not (value.Vga2BiasValue = vga2BiasValue) Or Not (value.Vga1BiasValue = vga1BiasValue) Then
                value = Me.ReadLocalLut_RxFeStruct(lutAddress, chipAddr)
            End If

            If Not (value.Lna2FbValue = Lna2FbValue) Or Not (value.Lna2GainValue = Lna2GainValue) Or Not (value.Lna1GainValue = Lna1GainValue) Or Not (value.Vga2BiasValue = vga2BiasValue) Or Not (value.Vga1BiasValue = vga1BiasValue) Then
                Failed = True
            Else
                Failed = False
                Exit Sub
            End If
            i += 1
        Loop While i <= 5

    End Sub

    Public Sub WriteLutTxVGAEntry(lutAddress As Byte, lutVgaEntry As LutEntryVga, Optional ByVal chipAddr As Byte = 255)
        If chipAddr = 255 Then chipAddr = ChipAddress

        WriteLutTxVGA(lutAddress, lutVgaEntry.Vga1RtuneValue, lutVgaEntry.Vga1PtPt2Value, lutVgaEntry.Vga2CtrlValue, lutVgaEntry.Vga1CtrlValue, lutVgaEntry.VgaSw3p5Value, lutVgaEntry.VgaSw0p25Value, chipAddr)
    End Sub
    Public Sub WriteLutTxVGA(LutAddress As Byte, Vga1RtuneValue As Byte, Vga1PtPt2Value As Byte, Vga2CtrlValue As Byte, Vga1CtrlValue As Byte, VgaSw3p5Value As Byte, VgaSw0p25Value As Byte, Optional ByVal ChipAddr As Byte = 255)
        'Writes a value to an entry in the LUT.
        ' TxVgaLutEntry returns a UInt16 containing all the bits that need to be written to the specified LUT location.
        ' LutAddress specifies the 7-bit address of the LUT to be written.
        ' ChipAddress specifies the ID of the chip to be written.


        If ChipAddr = 255 Then ChipAddr = ChipAddress
        If IoInterface.IsOpen = False Then Exit Sub
        Dim blockToSend(4) As Byte
        blockToSend(0) = &HC0
        blockToSend(1) = ChipAddr And &H7F
        blockToSend(2) = LutAddress And &H7F

        ' Vga2CtrlValue is a 5-bit field split across both data bytes: bits 4..1 go to bits 3..0
        ' here and bit 0 goes to bit 7 of the next byte. Example: &H13 gives (&H12 >> 1) = &H09
        ' here and &H80 below. ReadLocalLut_TxVgaStruct rebuilds it with mask &HF80.
        blockToSend(3) = ((Vga1RtuneValue And 7) << 5) Or ((Vga1PtPt2Value And 1) << 4) Or ((Vga2CtrlValue And 30) >> 1)
        blockToSend(4) = ((Vga2CtrlValue And 1) << 7) Or ((Vga1CtrlValue And 31) << 2) Or ((VgaSw3p5Value And 1) << 1) Or (VgaSw0p25Value And 1)

        If pvt_writeClockFrequencyMHz <> pvt_clockFrequencyMHz Then
            Me.ClockFrequencyMHz = pvt_writeClockFrequencyMHz
        End If

        Dim Failed As Boolean = False
        Dim i As Integer = 1

        Do
            Failed = False

            IoInterface.WriteSpiBytes(blockToSend, blockToSend.Length, ChipSelect)

            ' If the device is not set to re readback every write then just exit
            If Not READBACK_EVERY_WRITE Then
                Exit Do
            End If

            Dim value As LutEntryTxVga


            'read back the lut entry and check that it is correct. 
            value = Me.ReadLocalLut_TxVgaStruct(LutAddress, ChipAddr)

            ' Corrects issue on the first read of the device.
            If Not (value.Vga1RtuneValue = Vga1RtuneValue) Or Not (value.Vga1PtPt2Value = Vga1PtPt2Value) Or Not (value.Vga2CtrlValue = Vga2CtrlValue) Or Not (value.Vga1CtrlValue = Vga1CtrlValue) Or Not (value.VgaSw3p5Value = VgaSw3p5Value) Or Not (value.VgaSw0p25Value = VgaSw0p25Value) Then
                value = Me.ReadLocalLut_TxVgaStruct(LutAddress, ChipAddr)
            End If

            If Not (value.Vga1RtuneValue = Vga1RtuneValue) Or Not (value.Vga1PtPt2Value = Vga1PtPt2Value) Or Not (value.Vga2CtrlValue = Vga2CtrlValue) Or Not (value.Vga1CtrlValue = Vga1CtrlValue) Or Not (value.VgaSw3p5Value = VgaSw3p5Value) Or Not (value.VgaSw0p25Value = VgaSw0p25Value) Then
                Failed = True
            Else
                Failed = False
                Exit Sub
            End If
            i += 1
        Loop While i <= 5

    End Sub


    Public Sub WriteLutRxVGAEntry(lutAddress As Byte, lutVgaEntry As LutEntryVga, Optional ByVal chipAddr As Byte = 255)
        If chipAddr = 255 Then chipAddr = ChipAddress
        WriteLutRxVGA(lutAddress, lutVgaEntry.Vga2CtrlValue, lutVgaEntry.Vga1CtrlValue, lutVgaEntry.VgaSw3p5Value, lutVgaEntry.VgaSw0p25Value, chipAddr)
    End Sub
    Public Sub WriteLutRxVGA(LutAddress As Byte, Vga2CtrlValue As Byte, Vga1CtrlValue As Byte, VgaSw3p5Value As Byte, VgaSw0p25Value As Byte, Optional ByVal ChipAddr As Byte = 255)
        'Writes a value to an entry in the LUT.
        ' RxVgaLutEntry returns a UInt16 containing all the bits that need to be written to the specified LUT location.
        ' LutAddress specifies the 7-bit address of the LUT to be written.
        ' ChipAddress specifies the ID of the chip to be written.


        If ChipAddr = 255 Then ChipAddr = ChipAddress

        If IoInterface.IsOpen = False Then Exit Sub

        Dim blockToSend(4) As Byte
        blockToSend(0) = &HC0
        blockToSend(1) = ChipAddr And &H7F
        blockToSend(2) = LutAddress And &H7F

        ' Same layout as the Tx VGA entry, with the upper four bits of byte 3 left zero.
        blockToSend(3) = ((Vga2CtrlValue And 30) >> 1)
        blockToSend(4) = ((Vga2CtrlValue And 1) << 7) Or ((Vga1CtrlValue And 31) << 2) Or ((VgaSw3p5Value And 1) << 1) Or (VgaSw0p25Value And 1)

        If pvt_writeClockFrequencyMHz <> pvt_clockFrequencyMHz Then
            Me.ClockFrequencyMHz = pvt_writeClockFrequencyMHz
        End If

        Dim Failed As Boolean = False
        Dim i As Integer = 1

        Do
            Failed = False

            IoInterface.WriteSpiBytes(blockToSend, blockToSend.Length, ChipSelect)

            ' If the device is not set to re readback every write then just exit
            If Not READBACK_EVERY_WRITE Then
                Exit Do
            End If

            Dim value As LutEntryRxVga


            'read back the lut entry and check that it is correct.               
            value = Me.ReadLocalLut_RxVgaStruct(LutAddress, ChipAddr)

            ' Corrects issue on the first read of the device.
            If Not (value.Vga2CtrlValue = Vga2CtrlValue) Or Not (value.Vga1CtrlValue = Vga1CtrlValue) Or Not (value.VgaSw3p5Value = VgaSw3p5Value) Or Not (value.VgaSw0p25Value = VgaSw0p25Value) Then
                value = Me.ReadLocalLut_RxVgaStruct(LutAddress, ChipAddr)
            End If

            If Not (value.Vga2CtrlValue = Vga2CtrlValue) Or Not (value.Vga1CtrlValue = Vga1CtrlValue) Or Not (value.VgaSw3p5Value = VgaSw3p5Value) Or Not (value.VgaSw0p25Value = VgaSw0p25Value) Then
                Failed = True
            Else
                Failed = False
                Exit Sub
            End If
            i += 1
        Loop While i <= 5

    End Sub

    Public Sub ProgramLutLocal()

    End Sub

    Public Sub WriteLutLocal(lutAddress As Byte, lutFe As LUT_TYPE, lutData As UInt16(), Optional ByVal chipAddr As Byte = 255)
        'Writes the data values into successive LUT locations.  Note that it does not check the maximum number of LUT locations
        ' and can cause unexpected behaviour if incorrectly used.
        If IoInterface.IsOpen = False Then Exit Sub

        Dim length As Integer = lutData.Length

        If chipAddr = 255 Then chipAddr = ChipAddress

        ' Frame is 3 header bytes plus 2 per entry. Example: 4 entries give 11 bytes. Entries are
        ' written to consecutive LUT locations starting at lutAddress.
        Dim blockToSend(1 + 2 + 2 * length - 1) As Byte
        blockToSend(0) = &HC0
        blockToSend(1) = chipAddr And &H7F
        blockToSend(2) = (lutAddress And &H7F)

        Dim count As Integer = 3
        Dim i As Integer
        For i = 0 To lutData.Length - 1
            blockToSend(count) = (lutData(i) And &HFF00) >> 8
            blockToSend(count + 1) = lutData(i) And &HFF
            count = count + 2
        Next

        If pvt_writeClockFrequencyMHz <> pvt_clockFrequencyMHz Then
            Me.ClockFrequencyMHz = pvt_writeClockFrequencyMHz
        End If

        IoInterface.WriteSpiBytes(blockToSend, blockToSend.Length, ChipSelect)
        Return
    End Sub

    'Writes a local fast gain switching word over the bus.
    Public Sub WriteLocalFastGainSwitching(lutAddress As Byte, txRx As LUT_TXRX, latchEnable As LUT_LATCH_ENABLE, Optional ByVal chipAddr As Byte = 255)
        If chipAddr = 255 Then chipAddr = ChipAddress
        'Writes the gain change address to the LUT bus.
        If IoInterface.IsOpen = False Then Exit Sub

        Dim blockToSend(2) As Byte
        blockToSend(0) = &HA0 Or latchEnable

        ' txRx goes in bit 7 above the 7-bit chip address.
        blockToSend(1) = (txRx << 7) Or (chipAddr And &H7F)
        ' The 7-bit LUT address occupies bits 7..1 and bit 0 is zero. Example: address 5 sends
        ' &H0A.
        blockToSend(2) = (lutAddress And &H7F) << 1

        If pvt_writeClockFrequencyMHz <> pvt_clockFrequencyMHz Then
            Me.ClockFrequencyMHz = pvt_writeClockFrequencyMHz
        End If

        IoInterface.WriteSpiBytes(blockToSend, blockToSend.Length, ChipSelect)
        Return
    End Sub

    'Writes instructions to the gain modes to change the active Gain LUT Address on the next clock tick.
    Public Sub WriteGlobalFastGainSwitching(lutAddress As Byte, txRx As LUT_TXRX, Optional latchEnable As LUT_LATCH_ENABLE = LUT_LATCH_ENABLE.IMMEDIATE_LOAD, Optional SubArrayEnable As SUBARRAY_ENABLE = SUBARRAY_ENABLE.DISABLED, Optional SubArrayIndex As Byte = 0, Optional ToggleEnable As TOGGLE_ENABLE = TOGGLE_ENABLE.NO_LUT_INCREMENT)
        If IoInterface.IsOpen = False Then Exit Sub
        'Writes the next LUT gain change to the LUT bus.

        Dim blockToSend(2) As Byte
        ' In Visual Basic, << binds tighter than Or, so each field is shifted before it is
        ' combined.
        blockToSend(0) = &H80 Or ToggleEnable << 4 Or SubArrayEnable << 3 Or (SubArrayIndex And &H7)
        ' txRx is in bit 6 and latchEnable in bit 5. No chip address is sent, so every chip on the
        ' bus acts on this frame.
        blockToSend(1) = (txRx << 6) Or (latchEnable << 5)
        blockToSend(2) = (lutAddress And &H7F) << 1


        If pvt_writeClockFrequencyMHz <> pvt_clockFrequencyMHz Then
            Me.ClockFrequencyMHz = pvt_writeClockFrequencyMHz
        End If

        IoInterface.WriteSpiBytes(blockToSend, blockToSend.Length, ChipSelect)
        Return
    End Sub

    Public Sub WriteGainLutModeGlobalToggleModeNextLut()
        If IoInterface.IsOpen = False Then Exit Sub
        'Writes the next LUT gain change to the LUT bus.

        Dim blockToSend(1) As Byte
        ' Only works for Toggle Mode 1,2 and 3

        If pvt_writeClockFrequencyMHz <> pvt_clockFrequencyMHz Then
            Me.ClockFrequencyMHz = pvt_writeClockFrequencyMHz
        End If

        IoInterface.WriteSpiBits(blockToSend, blockToSend.Length, ChipSelect)

    End Sub

    ' This reads back a Lut Struct off the chip and reads it into the corresponding struct. 
    Public Function ReadLocalLut_TxVgaStruct(lutAddress As Byte, chipAddress As Byte) As LutEntryTxVga
        If IoInterface.IsOpen = False Then Return Nothing

        Dim blockToSend(4) As Byte
        ' &HE0 reads back VGA entries written with &HC0. Bytes 3 and 4 carry the entry while the
        ' header is clocked out.
        blockToSend(0) = &HE0
        blockToSend(1) = chipAddress And &H7F
        blockToSend(2) = lutAddress And &H7F

        If pvt_readClockFrequencyMHz <> pvt_clockFrequencyMHz Then
            Me.ClockFrequencyMHz = pvt_readClockFrequencyMHz
        End If

        Dim rxData As Byte() = IoInterface.WriteSpiBytesWithReadback(blockToSend, blockToSend.Length, ChipSelect)

        ' The entry word is rebuilt high byte first, matching the write layout.
        Dim value As UInt16 = CUShort(rxData(3)) << 8 Or rxData(4)

        Dim returnValue As New LutEntryTxVga
        ' Example: word &HB2C9 gives Rtune 5, PtPt2 1, Vga2Ctrl 5, Vga1Ctrl 18, Sw3p5 0 and Sw0p25
        ' 1.
        returnValue.Vga1RtuneValue = (value And &HE000) >> 13
        returnValue.Vga1PtPt2Value = (value And &H1000) >> 12
        returnValue.Vga2CtrlValue = (value And &HF80) >> 7
        returnValue.Vga1CtrlValue = (value And &H7C) >> 2
        returnValue.VgaSw3p5Value = (value And &H2) >> 1
        returnValue.VgaSw0p25Value = (value And &H1) >> 0

        Return returnValue
    End Function

    Public Function ReadLocalLut_RxVgaStruct(lutAddress As Byte, chipAddress As Byte) As LutEntryRxVga
        If IoInterface.IsOpen = False Then Return Nothing

        Dim blockToSend(4) As Byte
        blockToSend(0) = &HE0
        blockToSend(1) = chipAddress And &H7F
        blockToSend(2) = lutAddress And &H7F

        If pvt_readClockFrequencyMHz <> pvt_clockFrequencyMHz Then
            Me.ClockFrequencyMHz = pvt_readClockFrequencyMHz
        End If

        Dim rxData As Byte() = IoInterface.WriteSpiBytesWithReadback(blockToSend, blockToSend.Length, ChipSelect)

        Dim value As UInt16 = CUShort(rxData(3)) << 8 Or rxData(4)

        Dim returnValue As New LutEntryRxVga
        returnValue.Vga2CtrlValue = (value And &HF80) >> 7
        returnValue.Vga1CtrlValue = (value And &H7C) >> 2
        returnValue.VgaSw3p5Value = (value And &H2) >> 1
        returnValue.VgaSw0p25Value = (value And &H1) >> 0

        Return returnValue

    End Function

    Public Function ReadLocalLut_RxFeStruct(lutAddress As Byte, chipAddress As Byte) As LutEntryRxFe
        If IoInterface.IsOpen = False Then Return Nothing

        Dim blockToSend(4) As Byte
        blockToSend(0) = &HE1
        blockToSend(1) = chipAddress And &H7F
        blockToSend(2) = lutAddress And &H7F

        If pvt_readClockFrequencyMHz <> pvt_clockFrequencyMHz Then
            Me.ClockFrequencyMHz = pvt_readClockFrequencyMHz
        End If

        Dim rxData As Byte() = IoInterface.WriteSpiBytesWithReadback(blockToSend, blockToSend.Length, ChipSelect)

        Dim value As UInt16 = CUShort(rxData(3)) << 8 Or rxData(4)

        Dim returnValue As New LutEntryRxFe
        returnValue.Lna2FbValue = (value And &HC000) >> 14
        returnValue.Lna2GainValue = (value And &H3C00) >> 10
        returnValue.Lna1GainValue = (value And &H300) >> 8
        returnValue.Vga2BiasValue = (value And &H70) >> 4
        returnValue.Vga1BiasValue = (value And &HF) >> 0

        Return returnValue

    End Function


    Public Function ReadLocalLut_TxFeStruct(lutAddress As Byte, chipAddress As Byte) As LutEntryTxFe
        If IoInterface.IsOpen = False Then Return Nothing

        Dim blockToSend(4) As Byte
        blockToSend(0) = &HE1
        blockToSend(1) = chipAddress And &H7F
        blockToSend(2) = lutAddress And &H7F

        If pvt_readClockFrequencyMHz <> pvt_clockFrequencyMHz Then
            Me.ClockFrequencyMHz = pvt_readClockFrequencyMHz
        End If

        Dim rxData As Byte() = IoInterface.WriteSpiBytesWithReadback(blockToSend, blockToSend.Length, ChipSelect)

        Dim value As UInt16 = CUShort(rxData(3)) << 8 Or rxData(4)

        Dim returnValue As New LutEntryTxFe
        ' RfVgaGain comes from bits 11..8, which is the low nibble of data byte 3 in WriteLutTxFE.
        returnValue.RfVgaGainValue = (value And &HF00) >> 8
        returnValue.Vga2PtPt2Value = (value And &H80) >> 7
        returnValue.Vga2BiasValue = (value And &H70) >> 4
        returnValue.Vga1BiasValue = (value And &HF) >> 0

        Return returnValue
    End Function


    Private Sub SetVariableByStringName(ByRef name As String, ByRef channel As Integer, ByRef value As UInt16)

        ' The field name is built as name, an underscore, then the channel. Example: "X" with
        ' channel 2 becomes "X_2".
        Dim RegisterName As String = name & "_" & channel.ToString

        ' The lookup is case-insensitive and covers public and private instance fields. meType
        ' must be set first. If no field has this name, GetField returns Nothing and SetValue
        ' throws. The field must accept a UInt16.
        meType.GetField(RegisterName, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase Or BindingFlags.NonPublic).SetValue(Me, value)

    End Sub
End Class
