''' <summary>
''' The register-field controls and the jobs that move their values between the window and the simulated chip,
''' driven through Form1 and checked on the chip through a second F5701 on the same board (chip).
''' </summary>
Public Class FieldControlTests

    <Fact>
    Public Sub ChangedControlsReachTheChipAndTheirMirrorsFollow()
        ' Each test drives its own Form1, and the second handle chip reads the same simulated
        ' board, so the asserts see what reached the chip.
        Using driver As New FormDriver()
            Dim chip = DeviceTests.OpenBoard()
            Dim form = driver.Form
            ' The bit-field log is turned on first so the TX_PA_BIAS write below leaves a line to
            ' find.
            form.chkEnableBitFieldLog.Checked = True
            form.nudTxPaBias.Value = 9
            ' cbAdcAvg2 is one of three combo boxes for ADC_AVG, so cbAdcAvg and cbAdcAvg3 must
            ' follow it. The index is the field value: index 3 gives ADC_AVG 3.
            form.cbAdcAvg2.SelectedIndex = 3
            ' Inverting the current state forces a change whatever the box started as.
            form.chkLblCtrlCfgTrn2.Checked = Not form.chkLblCtrlCfgTrn2.Checked
            form.cbCtrlCfgStrobeProg.SelectedIndex = 1
            form.nudAdcClkHigh.Value = 12
            Assert.Equal(9, CInt(chip.TX_PA_BIAS))
            Assert.Equal(12, CInt(chip.ADC_CLK_HIGH))
            Assert.Equal({3, 3, 3}, {form.cbAdcAvg.SelectedIndex, form.cbAdcAvg3.SelectedIndex, CInt(chip.ADC_AVG)})
            Assert.Equal(form.chkLblCtrlCfgTrn2.Checked, form.chkLblCtrlCfgTrn.Checked)
            Assert.Equal(If(form.chkLblCtrlCfgTrn.Checked, 1, 0), CInt(chip.TRN))
            Assert.Equal(1, form.cbCtrlCfgStrobeProg2.SelectedIndex)
            ' The log line names the field and shows its value as four hex digits.
            Assert.Contains("TX_PA_BIAS     0x0009", form.txtBitFieldLog.Text)
            ' A slider is sent once it has come to rest.
            form.trkTxVgaVga1Ctrl.Value = If(chip.TXVGA1_CTRL = 17, 16, 17)
            ' The send happens on the form's timer, so the message loop runs before the check.
            driver.Pump(600)
            Assert.Equal(form.trkTxVgaVga1Ctrl.Value, CInt(chip.TXVGA1_CTRL))
        End Using
    End Sub

    <Fact>
    Public Sub ReadValuesAndReadAllShowWhatTheChipHolds()
        Using driver As New FormDriver()
            Dim chip = DeviceTests.OpenBoard()
            driver.Form.chkEnableBitFieldLog.Checked = True
            ' The value is written through the second handle, behind the form, so the control can
            ' only show 5 after reading the chip.
            chip.TX_PA_BIAS = 5
            driver.Click(driver.Form.btnReadDevice)
            Assert.Equal(5D, driver.Form.nudTxPaBias.Value)
            chip.TX_PA_BIAS = 6
            driver.Click(driver.Form.btnReadAllBitField)
            Assert.Equal(6D, driver.Form.nudTxPaBias.Value)
            ' The log line carries the direction, 0x00, the field name and the value read.
            Assert.Contains("READ    0x00           TX_PA_BIAS     0x0006", driver.Form.txtBitFieldLog.Text)
            Assert.Empty(driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ProgramValuesWritesEveryControlToTheChip()
        Using driver As New FormDriver()
            Dim chip = DeviceTests.OpenBoard()
            driver.Form.nudTxPaBias.Value = 3
            driver.Form.cbAdcAvg.SelectedIndex = 2
            ' The chip gets values unlike the controls', so the click must overwrite both.
            chip.TX_PA_BIAS = 12
            chip.ADC_AVG = 5
            driver.Click(driver.Form.btnUpdateDevice)
            Assert.Equal({3, 2}, {CInt(chip.TX_PA_BIAS), CInt(chip.ADC_AVG)})
            Assert.Equal("Device Values Programmed!", driver.Form.ToolStripSentLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ProgramDefaultsWritesTheDefaultsAndTheGainLutWhenIncluded()
        Using driver As New FormDriver()
            Dim chip = DeviceTests.OpenBoard()
            ' The default comes from dut's H8 table, and one less puts the control off it.
            Dim defaultBias = driver.Dut().GetDeviceDefaultsF5701ZL_H8()("pvt_TX_PA_BIAS")
            driver.Form.nudTxPaBias.Value = defaultBias - 1
            ' Zeroing RX FE entry 0 on the chip gives a known 0 to compare against after each
            ' click.
            chip.WriteLutRxFeEntry(0, New F5701_DLL.F5701.LutEntryFe With {.IsRx = True}, 0)
            driver.Form.chkIncludeGainLUT.Checked = False
            driver.Click(driver.Form.btnSetDefaults)
            Assert.Equal({defaultBias, defaultBias}, {chip.TX_PA_BIAS, CUShort(driver.Form.nudTxPaBias.Value)})
            Assert.Equal({31, 31}, {driver.Form.trkRxVga1GainCtrl.Value, driver.Form.trkRxVga2GainCtrl.Value})
            ' With the gain LUT excluded, entry 0 keeps the 0 written above.
            Assert.Equal(0, CInt(chip.ReadLocalLut_RxFeStruct(0, 0).Lna2GainValue))
            driver.Form.chkIncludeGainLUT.Checked = True
            driver.Click(driver.Form.btnSetDefaults)
            ' Entry 0 now reads 14 instead of 0, so this time the gain table went to the chip
            ' along with the defaults.
            Assert.Equal(14, CInt(chip.ReadLocalLut_RxFeStruct(0, 0).Lna2GainValue))
            Assert.Empty(driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ReadAllRegistersAndRegisterEventsGoToTheRegisterLogWhenEnabled()
        Using driver As New FormDriver()
            Dim log = driver.Form.txtRegisterLog
            driver.Form.chkEnableRegLog.Checked = True
            driver.Click(driver.Form.btnReadAllRegister)
            ' The read-all leaves exactly 63 lines containing READ in the log.
            Assert.Equal(63, log.Lines.Count(Function(line) line.Contains(" READ ")))
            Assert.Contains("0x07     0x5111", log.Text)
            log.Clear()
            driver.Form.chkEnableRegLog.Checked = False
            ' Switching between 7 and 8 makes sure a register write happens while the log is off,
            ' and the log must stay empty through it.
            driver.Form.nudTxPaBias.Value = If(driver.Form.nudTxPaBias.Value = 7, 8, 7)
            Assert.Equal("", log.Text)
            driver.Form.chkEnableRegLog.Checked = True
            driver.Form.nudTxPaBias.Value = 4
            Assert.Contains("WRITE    0x00", log.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetMenuProgramsTheDefaultsOrShowsTheChip()
        Using driver As New FormDriver()
            Dim chip = DeviceTests.OpenBoard()
            Dim defaultBias = driver.Dut().GetDeviceDefaultsF5701ZL_H8()("pvt_TX_PA_BIAS")
            driver.Form.nudTxPaBias.Value = defaultBias - 1
            ' Boxes with a Yes button take queued answers in turn: the first Yes confirms the
            ' reset, the second accepts the programming.
            driver.Answers.Enqueue(DialogResult.Yes)
            driver.Answers.Enqueue(DialogResult.Yes)
            driver.Form.ResetToolStripMenuItem.PerformClick()
            Assert.Equal({defaultBias, defaultBias}, {chip.TX_PA_BIAS, CUShort(driver.Form.nudTxPaBias.Value)})
            Assert.Contains("Reset and Programming complete", driver.Messages.Last)
            ' The chip now holds a value unlike the default.
            chip.TX_PA_BIAS = 11
            driver.Answers.Enqueue(DialogResult.Yes)
            ' With Yes then No, the reset goes ahead but programming is declined, and the control
            ' shows the chip's 11 rather than the default.
            driver.Answers.Enqueue(DialogResult.No)
            driver.Form.ResetToolStripMenuItem.PerformClick()
            Assert.Equal(11D, driver.Form.nudTxPaBias.Value)
            Assert.Contains("Reset complete.", driver.Messages.Last)
        End Using
    End Sub

    <Fact>
    Public Sub ResetButtonWritesTheResetFieldOnlyWhenConfirmed()
        Using driver As New FormDriver()
            Dim chip = DeviceTests.OpenBoard()
            ' Clearing the control register makes the reset bit's state readable afterwards.
            chip.WriteRegister(chip.REG_CTRL_CFG_ADDR, 0US)
            driver.Answers.Enqueue(DialogResult.No)
            driver.Click(driver.Form.btnCtrlCfgReset)
            ' After No the register is still 0, and the confirmation box is the only message.
            Assert.Equal(0, CInt(chip.ReadRegister(chip.REG_CTRL_CFG_ADDR, CByte(0), False)))
            Assert.Single(driver.Messages)
            chip.TX_PA_BIAS = 10
            driver.Answers.Enqueue(DialogResult.Yes)
            driver.Answers.Enqueue(DialogResult.No)
            driver.Click(driver.Form.btnCtrlCfgReset)
            ' &H2000 is the bit RESET sets, and after Yes it is on. The No to the second question
            ' leaves the form showing the chip's 10.
            Assert.Equal(&H2000, chip.ReadRegister(chip.REG_CTRL_CFG_ADDR, CByte(0), False) And &H2000)
            Assert.Equal(10D, driver.Form.nudTxPaBias.Value)
            Assert.Contains("Reset complete.", driver.Messages.Last)
        End Using
    End Sub

    <Fact>
    Public Sub VerifyWritesWithReadbackReadsEachWriteBack()
        Using driver As New FormDriver()
            driver.Form.chkEnableRegLog.Checked = True
            ' The menu item toggles both its check mark and dut's READBACK_EVERY_WRITE.
            driver.Form.VerifyEveryWriteToolStripMenuItem.PerformClick()
            Assert.True(driver.Form.VerifyEveryWriteToolStripMenuItem.Checked AndAlso driver.Dut().READBACK_EVERY_WRITE)
            driver.Form.nudTxPaBias.Value = If(driver.Form.nudTxPaBias.Value = 7, 8, 7)
            ' With verification on, the TX_PA_BIAS write is followed by a READ in the register
            ' log.
            Assert.Contains(" READ ", driver.Form.txtRegisterLog.Text)
            driver.Form.VerifyEveryWriteToolStripMenuItem.PerformClick()
            Assert.False(driver.Form.VerifyEveryWriteToolStripMenuItem.Checked OrElse driver.Dut().READBACK_EVERY_WRITE)
        End Using
    End Sub

    <Fact>
    Public Sub AllOnAndAllOffButtonsSwitchTheirGroupOnTheChip()
        Using driver As New FormDriver()
            Dim chip = DeviceTests.OpenBoard()
            ' Both are private dictionaries of Form1. groups maps each All On/Off button to its
            ' check boxes, and fields maps each box to field names, of which the first is checked.
            Dim groups = driver.Field(Of Dictionary(Of String, List(Of String)))("controlDictionaryAllOnOffButtons")
            Dim fields = driver.Field(Of Dictionary(Of String, List(Of String)))("controlDictionaryToField")
            For Each group In {"TxWarmup", "TxEnable", "RxWarmup", "RxEnable"}
                For Each turnOn In {True, False}
                    ' Names are built as btn + group + All + On or Off, e.g. btnTxWarmupAllOn.
                    Dim buttonName = "btn" & group & "All" & If(turnOn, "On", "Off")
                    ' Controls.Find with True searches nested containers; Click also brings up the
                    ' tab holding the button.
                    driver.Click(CType(driver.Form.Controls.Find(buttonName, True)(0), Button))
                    For Each boxName In groups(buttonName)
                        Assert.Equal(turnOn, CType(driver.Form.Controls.Find(boxName, True)(0), CheckBox).Checked)
                        ' GetPropertyValue reads a field by name from the chip, so each box's
                        ' field must read 1 after On and 0 after Off.
                        Assert.Equal(If(turnOn, 1, 0), CInt(chip.GetPropertyValue(fields(boxName)(0))))
                    Next
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SettingsSavedThenLoadedReachTheChipAndTheControls()
        ' A GUID in N form (32 hex digits) makes the file name unique for each run.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "F5701_settings_" & Guid.NewGuid.ToString("N") & ".xml")
        Using driver As New FormDriver()
            Dim chip = DeviceTests.OpenBoard()
            driver.Form.nudTxPaBias.Value = 6
            driver.Form.cbAdcAvg.SelectedIndex = 4
            ' The dialog is modal, so the answer is armed before the click, and the timer fills it
            ' in while the click waits.
            AnswerFileDialog(path)
            driver.Form.SaveSettingsFileMenuItem.PerformClick()
            Assert.Contains("Settings file saved successfully.", driver.Messages.Last)
            driver.Form.nudTxPaBias.Value = 2
            driver.Form.cbAdcAvg.SelectedIndex = 1
            AnswerFileDialog(path)
            driver.Form.OpenSettingsFileMenuItem.PerformClick()
            Assert.Contains("Settings file loaded successfully.", driver.Messages.Last)
            ' cbAdcAvg2 mirrors cbAdcAvg, so the loaded 4 shows there as well as on the chip.
            Assert.Equal({6, 4, 4}, {CInt(driver.Form.nudTxPaBias.Value), driver.Form.cbAdcAvg2.SelectedIndex, CInt(chip.ADC_AVG)})
            Assert.Equal(6, CInt(chip.TX_PA_BIAS))
        End Using
        IO.File.Delete(path)
    End Sub

    ''' <summary>
    ''' Answers the next file dialog as a user does: types the path into the file name box and presses Save or Open.
    ''' </summary>
    Friend Shared Sub AnswerFileDialog(path As String)
        ' The timer polls every 100 ms until the dialog opens.
        Dim answer As New Timer With {.Interval = 100}
        AddHandler answer.Tick,
            Sub()
                ' The dialog is found among the open forms by its type name; until it appears,
                ' each tick does nothing.
                Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType.Name = "DialogForm")
                If dialog Is Nothing Then Exit Sub
                ' Disposing stops the timer, so one call answers exactly one dialog.
                answer.Dispose()
                ' The file name box is the combo box of exactly that type with DropDown style;
                ' subclasses and drop-down lists are passed over.
                dialog.Controls.OfType(Of ComboBox).First(Function(c) c.GetType Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                ' Matching either caption lets the same helper serve both save and open dialogs.
                dialog.Controls.OfType(Of Button).First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
            End Sub
        answer.Start()
    End Sub

    <Fact>
    Public Sub MeasureTemperatureAndPowerDetectorFromTheChipAdc()
        Using driver As New FormDriver()
            Dim chip = DeviceTests.OpenBoard()
            Dim form = driver.Form
            ' Programming the defaults first gives both measures a known starting setup.
            driver.Click(form.btnSetDefaults)
            ' A conversion started by hand earlier leaves ADC start on; the measure still starts its own.
            form.chkAdcCtrlAdcStart.Checked = True
            ' With both data registers zeroed, nonzero values below can only come from these
            ' measures.
            chip.WriteRegister(chip.REG_DATA_ADC_CHN_9_ADDR, 0US)
            chip.WriteRegister(chip.REG_DATA_ADC_CHN_1_ADDR, 0US)
            driver.Click(form.btnAdcMeasTemp)
            driver.Click(form.btnAdcMeasPowerDet)
            Dim temperatureAdc = chip.VALUE_9, detectorAdc = chip.VALUE_1
            Assert.True(temperatureAdc > 0 AndAlso detectorAdc > 0)
            ' The temperature shown is ADC × 0.7715 − 263 to two decimals: an ADC of 400 gives
            ' 308.6 − 263 = 45.60.
            Assert.Equal({temperatureAdc.ToString, (temperatureAdc * 0.7715 - 263).ToString("##0.00")}, {form.tbBasicAdcDigValTemp.Text, form.tbBasicAdcValueTemp.Text})
            ' The detector result is 14.89 + 10.152 × log10(ADC / 1023). A full-scale 1023 gives
            ' 14.89, and lower readings give less.
            Assert.Equal({detectorAdc.ToString, (14.89 + 1.0152 * 10 * Math.Log10(detectorAdc / 1023)).ToString("##0.00")}, {form.tbBasicAdcDigValPDet.Text, form.txtPdetResult.Text})
            ' The setup is taken down again after each measure.
            Assert.Equal({0, 0}, {CInt(chip.ADC_TSENS), CInt(chip.TX_PDET_EN)})
            Assert.Empty(driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub CalibrationConstantsRefuseTextThatIsNotANumber()
        Using driver As New FormDriver()
            driver.Form.tbBasicAdcOffsetTemp.Text = "-26x"
            ' ValidateChildren returns False when a control rejects its text, and a single box
            ' reports the error.
            Assert.False(driver.Form.ValidateChildren())
            Assert.Contains("It Is Not in the correct format.", driver.Messages.Single)
            driver.Form.tbBasicAdcOffsetTemp.Text = "-262.5"
            Assert.True(driver.Form.ValidateChildren())
            ' The valid text adds no box, so the count stays at one.
            Assert.Single(driver.Messages)
        End Using
    End Sub
End Class
