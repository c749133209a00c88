Imports F5701_DLL

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' F5701 as the program drives it, against the simulated board and chip in stubs/.
''' </summary>
Public Class DeviceTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new DeviceTests for each test, so each test gets its own freshly opened
    ''' handle, and Dispose closes it even when the test fails.
    ''' </summary>
    Private ReadOnly dut As F5701_DLL.F5701

    Public Sub New()
        dut = OpenBoard()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        dut.Close()
    End Sub

    ''' <summary>
    ''' Opens the first listed board by serial & "A" (SPI) and serial & "B" (level shifter), as Form1.OpenBoard does.
    ''' </summary>
    Friend Shared Function OpenBoard() As F5701_DLL.F5701
        Dim device As New F5701_DLL.F5701()
        ' Index 0 takes the first listed serial, so the tests need at least one board listed.
        Dim serial = device.GetSerialNumberArrayConfiguredDeviceType()(0)
        device.Open(Channel(serial & "A"), Channel(serial & "B"), True)
        Return device
    End Function

    ''' <summary>
    ''' The configuration picks the port by serial, so the name passed in (base serial plus a
    ''' channel letter) alone decides which port opens; model and description stay fixed.
    ''' </summary>
    Private Shared Function Channel(serial As String) As IDTftdi.FTDI_BOARD_CONFIGURATION
        Return New IDTftdi.FTDI_BOARD_CONFIGURATION With {.FT_SPECIFY_SERIAL_NUMBER = True, .FT_DESIRED_SERIAL = serial,
            .FT_MODEL = FTD2XX.FTDI.FT_DEVICE.FT_DEVICE_2232H, .FT_DESCRIPTION = IDTftdi.FT_ZALNORIA_DESCRIPTION.FT_ZALNORIA_DESCRIPTION_5701}
    End Function

    <Fact>
    Public Sub BoardOpensBySerialClosesAndReopens()
        Dim count As UInteger
        ' The count comes back through the argument: it starts at 0, so the assert below can only
        ' pass if the call fills it in.
        dut.GetNumberOfConnectedDevices(count)
        Assert.True(count > 0)
        Assert.True(dut.IsOpen)
        dut.Close()
        Assert.False(dut.IsOpen)
        dut.Open()
        Assert.True(dut.IsOpen)
        Dim serial = dut.GetSerialNumberArrayConfiguredDeviceType()(0)
        ' No channel carries the letter X, so this open must throw; any exception type passes.
        Assert.ThrowsAny(Of Exception)(Sub() dut.Open(Channel(serial & "X"), Channel(serial & "B"), True))
    End Sub

    <Fact>
    Public Sub ProgramDeviceDefaultsReachesTheChip()
        dut.SetDevice(F5701_DLL.F5701.F5701_DEVICE.F5701ZL_H6H)
        ' The returned pairs are kept so the check below can find the spare register among what
        ' was sent.
        Dim written = dut.ProgramDeviceDefaults()
        Dim defaults = dut.GetDeviceDefaultsF5701ZL_H6H()
        ' A second handle on the same board reads the chip itself, so a match shows the defaults
        ' reached the chip and not only dut's own state.
        Dim second = OpenBoard()
        Try
            ' Defaults are keyed by a pvt_ prefixed name, while the properties drop the prefix.
            Assert.Equal(defaults("pvt_TX_DRV_BIAS"), second.TX_DRV_BIAS)
            Assert.Equal(defaults("pvt_RXVGA2_CTUNE_PRI"), second.RXVGA2_CTUNE_PRI)
            Assert.Equal(defaults("pvt_PD_BIAS_BUF_CTRL"), second.PD_BIAS_BUF_CTRL)
            Assert.Equal(defaults("pvt_RX_MIX_DAC"), second.RX_MIX_DAC)
            Assert.Equal(defaults("pvt_TXLO_BIAS_INBUFF"), second.TXLO_BIAS_INBUFF)
            ' A pair keyed REGISTER carries a register address as its value, here the spare
            ' register's.
            Assert.Contains(New KeyValuePair(Of String, UShort)("REGISTER", dut.REG_TXLO_SPARE_ADDR), written)
        Finally
            ' Finally closes the second handle even when an assertion throws, so a failure here
            ' doesn't leave it open for the next test.
            second.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FieldSetThroughPropertyReadsBackAndResetPassesReadback()
        dut.SA_IDX = 5
        Dim second = OpenBoard()
        Try
            ' SA_IDX sits in bits 8 to 10 of the control register: 5 << 8 = &H500, and the &H700
            ' mask strips the other fields.
            Assert.Equal(&H500US, dut.ReadRegister(dut.REG_CTRL_CFG_ADDR) And &H700US)
            Assert.Equal(5US, second.SA_IDX)
            dut.READBACK_EVERY_WRITE = True
            dut.RESET = 1
            ' The wider &H2700 mask adds bit 13, which RESET = 1 sets: &H2000 Or &H500 = &H2500,
            ' so the reset field is written without clearing SA_IDX.
            Assert.Equal(&H2500US, dut.ReadRegister(dut.REG_CTRL_CFG_ADDR) And &H2700US)
            Assert.Equal(5US, second.SA_IDX)
            ' No chip answers at address 1, so both registers read back &HFFFF: the first matches, the second fails.
            Dim failed As UInteger = 0
            ' The handler keeps the address handed to it; failed stays 0 if the event is never
            ' raised.
            AddHandler dut.RegisterWriteError, Sub(sender, address) failed = address
            ' The array fills consecutive registers from REG_SPARE_ADDR on chip address 1, with
            ' READBACK_EVERY_WRITE still on from above.
            Assert.ThrowsAny(Of Exception)(Sub() dut.WriteRegister(dut.REG_SPARE_ADDR, {&HFFFFUS, 0US}, , 1))
            Assert.Equal(dut.REG_SPARE_ADDR + 1UI, failed)
        Finally
            second.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SettingsFileRestoresTheSavedFields()
        Dim file = IO.Path.GetTempFileName()
        Try
            ' These values differ from the ones set after the save, so a load that changed nothing
            ' would fail the check.
            dut.TX_DRV_BIAS = 6 : dut.RXVGA1_CTRL = 17 : dut.ADC_AVG = 5
            WithoutMessageBox(Sub() dut.SaveSettingsFile(file))
            dut.TX_DRV_BIAS = 2 : dut.RXVGA1_CTRL = 3 : dut.ADC_AVG = 1
            WithoutMessageBox(Sub() dut.LoadSettingsFile(file))
            ' The check reads the chip through a second handle, so the loaded fields are
            ' programmed before it.
            dut.ProgramDevice()
            Dim second = OpenBoard()
            Assert.Equal({6US, 17US, 5US}, {second.TX_DRV_BIAS, second.RXVGA1_CTRL, second.ADC_AVG})
            second.Close()
        Finally
            ' Finally removes the temp file whether or not the asserts pass.
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub GainLutEntriesReadBackAndFastGainSelectShowsInLutRegister()
        ' Per the asserts below, the values after the index land in Vga2Ctrl, Vga1Ctrl, VgaSw3p5
        ' and VgaSw0p25, in that order.
        dut.WriteLutRxVGA(3, 19, 22, 1, 0)
        dut.WriteLutTxVGA(4, 5, 1, 19, 18, 0, 1)
        ' Six values follow the index, but only the first five are checked below; the trailing 255
        ' is never read back.
        dut.WriteLutRxFE(5, 2, 10, 1, 3, 9, 255)
        dut.WriteLutTxFE(6, 9, 1, 3, 9)
        ' Each reader fetches the entry at an index from the chip at dut.ChipAddress and splits it
        ' into named fields.
        Dim rxVga = dut.ReadLocalLut_RxVgaStruct(3, dut.ChipAddress)
        Dim txVga = dut.ReadLocalLut_TxVgaStruct(4, dut.ChipAddress)
        Dim rxFe = dut.ReadLocalLut_RxFeStruct(5, dut.ChipAddress)
        Dim txFe = dut.ReadLocalLut_TxFeStruct(6, dut.ChipAddress)
        Assert.Equal(New Byte() {19, 22, 1, 0}, {rxVga.Vga2CtrlValue, rxVga.Vga1CtrlValue, rxVga.VgaSw3p5Value, rxVga.VgaSw0p25Value})
        Assert.Equal(New Byte() {5, 1, 19, 18, 0, 1}, {txVga.Vga1RtuneValue, txVga.Vga1PtPt2Value, txVga.Vga2CtrlValue, txVga.Vga1CtrlValue, txVga.VgaSw3p5Value, txVga.VgaSw0p25Value})
        Assert.Equal(New Byte() {2, 10, 1, 3, 9}, {rxFe.Lna2FbValue, rxFe.Lna2GainValue, rxFe.Lna1GainValue, rxFe.Vga2BiasValue, rxFe.Vga1BiasValue})
        Assert.Equal(New Byte() {9, 1, 3, 9}, {txFe.RfVgaGainValue, txFe.Vga2PtPt2Value, txFe.Vga2BiasValue, txFe.Vga1BiasValue})

        ' TX sets LUT_TRN to 1 and RX sets it to 0, and LUT_PTR takes the index in both the local
        ' and the global call.
        dut.WriteLocalFastGainSwitching(101, F5701_DLL.F5701.LUT_TXRX.TX, F5701_DLL.F5701.LUT_LATCH_ENABLE.IMMEDIATE_LOAD)
        Assert.Equal({1US, 101US}, {dut.LUT_TRN, dut.LUT_PTR})
        dut.WriteGlobalFastGainSwitching(106, F5701_DLL.F5701.LUT_TXRX.RX)
        Assert.Equal({0US, 106US}, {dut.LUT_TRN, dut.LUT_PTR})
    End Sub

    <Fact>
    Public Sub AnExplicitChipAddressReadsAndWritesThatChipAlone()
        ' The fourth argument is the chip address; the later write of 0 to chip 0 would overwrite
        ' this value if the address were ignored.
        dut.WriteRegister(dut.REG_SPARE_ADDR, &H5A5AUS, , 5)
        dut.WriteRegister(dut.REG_SPARE_ADDR, 0US, , 0)
        Assert.Equal(&H5A5AUS, dut.ReadRegister(dut.REG_SPARE_ADDR, CByte(5)))
        dut.READBACK_EVERY_WRITE = True
        ' Entry 3 gets different Vga2Ctrl values on chips 0 and 5 (2 and 19), so each read below
        ' shows which chip a write reached.
        dut.WriteLutRxVGA(3, 2, 2, 0, 0, 0)
        dut.WriteLutRxVGA(3, 19, 22, 1, 0, 5)
        ' WriteLutLocal takes raw VGA words: 19 << 7 = &H980 reads back as Vga2CtrlValue 19, so
        ' that field starts at bit 7.
        dut.WriteLutLocal(4, F5701_DLL.F5701.LUT_TYPE.VGA, {19US << 7}, 5)
        Assert.Equal(New Byte() {19, 2, 19}, {dut.ReadLocalLut_RxVgaStruct(3, 5).Vga2CtrlValue, dut.ReadLocalLut_RxVgaStruct(3, 0).Vga2CtrlValue,
                                            dut.ReadLocalLut_RxVgaStruct(4, 5).Vga2CtrlValue})
    End Sub

    <Fact>
    Public Sub AutoDetectFindsTheSimulatedChipsAndTheirVariant()
        Dim setting = Environment.GetEnvironmentVariable("F5701_SIM_CHIPS")
        If String.IsNullOrWhiteSpace(setting) Then setting = "0"
        ' Each listed number is masked to 3 bits, duplicates are dropped and the rest sorted: "9,
        ' 2,1" gives 1, 2, 1 and then {1, 2}. An unset or blank variable means chip 0 alone.
        Dim expected = setting.Split(","c).Select(Function(part) CByte(Integer.Parse(part.Trim) And 7)).Distinct().OrderBy(Function(a) a).ToList()
        Assert.Equal(expected, dut.AutoDetectChipAddress())
        ' The variant is read from the highest detected address.
        dut.ChipAddress = expected.Last()
        Assert.Equal(F5701_DLL.F5701.F5701_DEVICE.F5701ZL_H8, dut.AutoDetectDevice())
    End Sub

    <Fact>
    Public Sub AdcConversionOfTheTemperatureChannel()
        ' With channel 9 cleared first, a nonzero value and a set DONE bit can only come from this
        ' conversion.
        dut.WriteRegister(dut.REG_DATA_ADC_CHN_9_ADDR, 0US)
        dut.ADC_TSENS = 1
        dut.ADC_START = 1
        Assert.NotEqual(0US, dut.VALUE_9)
        Assert.Equal(1US, dut.DONE_9)
    End Sub

    <Fact>
    Public Sub RegisterEventsCarryAddressAndValue()
        Dim written As New List(Of KeyValuePair(Of UInteger, UInteger))
        Dim read As New List(Of KeyValuePair(Of Byte, UShort))
        ' The two events carry different types: writes give a UInteger address and value, reads a
        ' Byte address and a UShort value.
        AddHandler dut.RegisterWritten, Sub(sender, address, value) written.Add(New KeyValuePair(Of UInteger, UInteger)(address, value))
        AddHandler dut.RegisterRead, Sub(sender, address, value) read.Add(New KeyValuePair(Of Byte, UShort)(address, value))
        dut.RSV_SPARE = &HBEEFUS
        Assert.Equal(&HBEEFUS, dut.RSV_SPARE)
        ' Assert.Equal on sequences also compares lengths, so the set must raise exactly one write
        ' event and the get exactly one read event.
        Assert.Equal({New KeyValuePair(Of UInteger, UInteger)(dut.REG_SPARE_ADDR, &HBEEFUI)}, written)
        Assert.Equal({New KeyValuePair(Of Byte, UShort)(dut.REG_SPARE_ADDR, &HBEEFUS)}, read)
    End Sub

    ''' <summary>
    ''' The settings-file calls report failures only in a modal message box; a box left open fails the test.
    ''' </summary>
    Private Shared Sub WithoutMessageBox(action As Action)
        ' Task.Run puts the action on a pool thread. Wait returns False if it has not finished
        ' within 20 seconds, and that fails the assert.
        Assert.True(Task.Run(action).Wait(20000), "a message box was shown")
    End Sub
End Class
