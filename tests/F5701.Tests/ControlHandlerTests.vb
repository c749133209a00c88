''' <summary>
''' The left panel, register, chip ID, SRAM test, strobe, TRX and preset controls of Form1, used as a user would; what
''' reaches the simulated chips is read back through a second F5701 on the same board.
''' </summary>
Public Class ControlHandlerTests
    ''' <summary>
    ''' Register 19 appears as 0x13 in the register log. The simulated chip stores any 16-bit value
    ''' written to it and changes it only when a write covers it, so each test can use it as scratch
    ''' space.
    ''' </summary>
    Private Const REG_SPARE As Byte = 19

    <Fact>
    Public Sub ChosenAdapterIsTheBoardOpenedNext()
        Using driver As New FormDriver()
            driver.Form.cbAdapterSerialNumbers.Items.Add("OTHER")
            driver.Form.cbAdapterSerialNumbers.SelectedItem = "OTHER"
            ' The stub's Open throws unless the serial is SIM5701A or SIM5701B, so opening OTHERB
            ' fails and leaves exactly one message. Choosing SIM5701 afterwards opens without
            ' adding another, which the single-message check relies on.
            driver.Click(driver.Form.btnReadRegister)
            Assert.Contains(driver.Messages, Function(m) m.Contains("OTHERB"))
            driver.Form.cbAdapterSerialNumbers.SelectedItem = "SIM5701"
            driver.Click(driver.Form.btnReadRegister)
            Assert.True(driver.Dut().IsOpen)
            Assert.Single(driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ChosenChipAddressTakesTheNextRead()
        Dim probe = DeviceTests.OpenBoard()
        ' Chip 0 gets 0x1111 and chip 5 gets 0x5555, so 0x5555 can only come back if the form
        ' addressed chip 5. Address 5 must be listed in F5701_SIM_CHIPS. Otherwise Find returns
        ' Nothing, the write is dropped, and every reply byte is 0xFF, so the read gives 0xFFFF.
        probe.WriteRegister(REG_SPARE, &H1111US, , 0)
        probe.ChipAddress = 5
        probe.WriteRegister(REG_SPARE, &H5555US, , 5)
        Using driver As New FormDriver()
            driver.Form.cbChipAddress.SelectedItem = "5"
            driver.Form.nudRegAddr.Value = REG_SPARE
            driver.Click(driver.Form.btnReadRegister)
            Assert.Equal(CDec(&H5555), driver.Form.nudRegValue.Value)
            Assert.Contains(driver.Messages, Function(m) m.Contains("SPI address 5"))
            ' After a board reset, the device must still use the address chosen in the combo.
            driver.Form.ResetFtdiBoardSyncGui()
            Assert.Equal(5, CInt(driver.Dut().ChipAddress))
        End Using
        probe.Close()
    End Sub

    <Fact>
    Public Sub ClockRateCombosSetTheSpiRates()
        Using driver As New FormDriver()
            ' The stub's SetClockFrequencyMHz ignores its argument, so only the F5701 properties
            ' can show the chosen rates.
            driver.Form.cbChipWriteMHz.SelectedItem = "10"
            driver.Form.cbChipReadMHz.SelectedItem = "5"
            Assert.Equal(10.0, driver.Dut().WriteFrequencyMHz)
            Assert.Equal(5.0, driver.Dut().ReadFrequencyMHz)
        End Using
    End Sub

    <Fact>
    Public Sub SearchFindsTheSimulatedChips()
        Using driver As New FormDriver()
            ' An address with no simulated chip gets all-0xFF replies. The expected list "0,5"
            ' holds only when F5701_SIM_CHIPS lists exactly those two addresses.
            driver.Click(driver.Form.btnSpiAddrSearch)
            Assert.Contains(driver.Messages, Function(m) m.Contains("addresses 0,5."))
        End Using
    End Sub

    <Fact>
    Public Sub DeviceTypeShowsItsDefaultsAndDetectNamesTheSimulatedVariant()
        Using driver As New FormDriver()
            ' Choosing a type only shows its stored info and defaults. Auto-detect reads CHIP_ID
            ' 0x5111, which the simulated chip is given at creation, and must name F5701ZL_H8
            ' without logging any message.
            driver.Form.cbChipDeviceType.SelectedItem = "F5701ZL_L8"
            Assert.Equal(driver.Dut().GetDeviceInfo("F5701ZL_L8"), driver.Form.rtbDeviceInfo.Text)
            Assert.Equal(CInt(driver.Dut().GetDeviceDefaultsF5701ZL_L8()("pvt_RXLO_CT_4X")), CInt(driver.Form.nudRxLoCt4x.Value))
            driver.Click(driver.Form.btnAutoDetectDevice)
            Assert.Equal("F5701ZL_H8", driver.Form.cbChipDeviceType.Text)
            Assert.Equal(driver.Dut().GetDeviceInfo("F5701ZL_H8"), driver.Form.rtbDeviceInfo.Text)
            Assert.Equal(CInt(driver.Dut().GetDeviceDefaultsF5701ZL_H8()("pvt_RXLO_CT_4X")), CInt(driver.Form.nudRxLoCt4x.Value))
            Assert.Empty(driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub RegisterTabWritesAndReadsARawRegister()
        Dim probe = DeviceTests.OpenBoard()
        Using driver As New FormDriver()
            ' The register name selects address 19. The log lines then show chip 0x00, register
            ' 0x13 and the value, with any run of spaces between the fields.
            driver.Form.cbRegisterNames.SelectedItem = "REG_SPARE_ADDR"
            Assert.Equal(CDec(REG_SPARE), driver.Form.nudRegAddr.Value)
            driver.Form.nudRegValue.Value = &HA5C3
            driver.Click(driver.Form.btnWriteRegister)
            Assert.Equal(&HA5C3US, probe.ReadRegister(REG_SPARE))
            probe.WriteRegister(REG_SPARE, &H3C5AUS)
            driver.Click(driver.Form.btnReadRegister)
            Assert.Equal(CDec(&H3C5A), driver.Form.nudRegValue.Value)
            Dim log = driver.Form.txtRegisterRdWrLog.Text
            Assert.Matches("WRITE +0x00 +0x13 +0xA5C3", log)
            Assert.Matches("READ +0x00 +0x13 +0x3C5A", log)
        End Using
        probe.Close()
    End Sub

    <Fact>
    Public Sub ReadAllLogsEveryNamedRegisterAndClearEmptiesTheLog()
        Using driver As New FormDriver()
            ' Read All must log one READ line per name in RegPropertyNames. The chip ID line ends
            ' in 0x5111 because every simulated chip starts with that value in register 7.
            driver.Click(driver.Form.btnReadAllRawRegisters)
            Dim lines = driver.Form.txtRegisterRdWrLog.Lines.Where(Function(l) l.Contains(" READ ")).ToList
            Assert.Equal(driver.Dut().RegPropertyNames.Count, lines.Count)
            Assert.Contains(lines, Function(l) l.EndsWith("REG_CHIP_ID_ADDR     0x5111 "))
            driver.Click(driver.Form.btnClearDebugRegLog)
            Assert.Equal("", driver.Form.txtRegisterRdWrLog.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ReadChipIdShowsTheIdFieldsOfTheChip()
        Using driver As New FormDriver()
            driver.Click(driver.Form.btnReadChipId)
            ' 0x5111 is 01 01 0001 0001 0001 in binary. Splitting it at bits 15..14, 13..12,
            ' 11..8, 7..4 and 3..0 gives 1 in each of the five ID fields.
            Assert.Equal("0x5111", driver.Form.txtChipId.Text)
            Assert.Equal({"1", "1", "1", "1", "1"}, {driver.Form.txtIdClass.Text, driver.Form.txtIdFreq.Text, driver.Form.txtBaseRev.Text,
                                                     driver.Form.txtMetalRev.Text, driver.Form.txtIdVariant.Text})
        End Using
    End Sub

    <Fact>
    Public Sub SramReadButtonsShowCrcDoneAndError()
        Dim probe = DeviceTests.OpenBoard()
        ' BIST 0x80 must read as Done 1 with Errors 0, and 0x40 as Errors 1. The test therefore
        ' pins Done to bit 7 and Error to bit 6 as the form decodes them.
        probe.WriteRegister(probe.REG_CRC_RESULT_ADDR, &HBEEFUS)
        probe.WriteRegister(probe.REG_BIST_ADDR, &H80US)
        Using driver As New FormDriver()
            driver.Click(driver.Form.btnReadSramCRC)
            driver.Click(driver.Form.btnReadSramDone)
            driver.Click(driver.Form.btnReadSramError)
            Assert.Equal({CDec(&HBEEF), 1D, 0D}, {driver.Form.nudSramResult.Value, driver.Form.nudSramDone.Value, driver.Form.nudSramErrors.Value})
            probe.WriteRegister(probe.REG_BIST_ADDR, &H40US)
            driver.Click(driver.Form.btnReadSramError)
            Assert.Equal(1D, driver.Form.nudSramErrors.Value)
        End Using
        probe.Close()
    End Sub

    <Fact>
    Public Sub ToggleStrobeLogsThePulse()
        Using driver As New FormDriver()
            ' The bit-field log is turned on before the click, and the strobe's entry is looked
            ' for in that log's text.
            driver.Form.chkEnableBitFieldLog.Checked = True
            driver.Click(driver.Form.btnToggleStrobe)
            Assert.Contains("STROBE line toggled", driver.Form.txtBitFieldLog.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TrxSelectEnablesTheBoxThatSwitchesTxRx()
        Using driver As New FormDriver()
            ' One TRX_SEL box is checked and the other cleared. The test therefore relies on the
            ' two boxes being kept in step, each change swapping which of chkTrxPin and
            ' chkLblCtrlCfgTrn2 is enabled.
            driver.Form.chkLblCtrlCfgTrxSel2.Checked = True
            Assert.True(driver.Form.chkTrxPin.Enabled)
            Assert.False(driver.Form.chkLblCtrlCfgTrn2.Enabled)
            driver.Form.chkLblCtrlCfgTrxSel.Checked = False
            Assert.False(driver.Form.chkTrxPin.Enabled)
            Assert.True(driver.Form.chkLblCtrlCfgTrn2.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TemperatureRadioShowsAverageOrMedian()
        Using driver As New FormDriver()
            ' The simulated die temperature is steady, so a measurement's average and median agree; set two apart.
            GetType(Form1).GetField("tempAdcAverage", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(driver.Form, 401UI)
            GetType(Form1).GetField("tempAdcMedian", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(driver.Form, 399US)
            driver.Form.rbAdvTempAvgAvg.PerformClick()
            Assert.Equal("401", driver.Form.tbBasicAdcDigValTemp.Text)
            driver.Form.rbAdvTempAvgMean.PerformClick()
            Assert.Equal("399", driver.Form.tbBasicAdcDigValTemp.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PresetsReachTheChipAndTheControls()
        Dim probe = DeviceTests.OpenBoard()
        Using driver As New FormDriver()
            ' CTRL_CFG: STANDBY bit 11, LO_SEL 4, LO_EN 3, TRX_SEL 2, TRn 1, TRX_EN 0.
            driver.Form.Transmit4xPresetToolStripMenuItem.PerformClick()
            ' Mask 0x81F keeps STANDBY and the low five bits. Transmit gives 0x1B, that is LO_SEL,
            ' LO_EN, TRn and TRX_EN.
            Assert.Equal(&H1BUS, probe.ReadRegister(probe.REG_CTRL_CFG_ADDR) And &H81FUS)
            Assert.True(driver.Form.chkLblCtrlCfgTrn2.Checked)
            driver.Form.ReceivePath22xPresetToolStripMenuItem.PerformClick()
            ' Receive gives 0x9: TRn and LO_SEL are cleared, while LO_EN and TRX_EN stay set.
            Assert.Equal(&H9US, probe.ReadRegister(probe.REG_CTRL_CFG_ADDR) And &H81FUS)
            Assert.Equal(1US, probe.RX_SEL)
            Assert.True(driver.Form.chkLblRxSel.Checked)
            driver.Form.StandbyPresetToolStripMenuItem.PerformClick()
            ' Standby keeps the receive bits and adds bit 11, so 0x009 becomes 0x809.
            Assert.Equal(&H809US, probe.ReadRegister(probe.REG_CTRL_CFG_ADDR) And &H81FUS)
            Assert.Empty(driver.Messages)
        End Using
        probe.Close()
    End Sub
End Class
