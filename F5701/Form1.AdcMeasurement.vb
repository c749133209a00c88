' Runs on-chip ADC measurements from the form's buttons: a temperature reading, a power-detector
' (PDET) reading, and bulk register or bit-field read, write and default-programming actions. Each
' measurement handler first checks bias and standby controls and refuses to run if any would block
' a measurement. It then ticks the form's controls into a measurement configuration, samples the
' ADC value field several times while toggling ADC start around each read, and reduces the samples
' to an average and a median. Finally it converts the median to a displayed result and unticks the
' controls it enabled. The bulk handlers open the board with OpenBoard, act through Dut, log each
' access and drive the shared ToolStrip progress bar and clear timer.
Imports System.Globalization

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Temperature measurement: checks preconditions, configures the sensor through the form's
    ''' controls, takes nudBasicAdcTempCount samples of VALUE_9, then shows the average or median
    ''' and a temperature converted from the median with the slope and offset text boxes.
    ''' </summary>
    Private Sub BtnBasicAdcMeasTemp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdcMeasTemp.Click
        Dim USE_FAKE_VALUES As Boolean = False
        ' Each of the three guards shows a message and leaves early; because Exit Sub sits inside
        ' the Using block, the CenteredMessageBox is still disposed on the way out.
        If chkLblMbiasMbiasEn.Checked = False Or chkLblMbiasMbiasEn2.Checked = False Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("MBIAS_EN register field Is currently disabled which prevents the DUT from making temperature measurements.")
                btnAdcMeasTemp.Enabled = True
                Exit Sub
            End Using
        End If

        If chkStandbyPin.Checked = True Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("STANBDBY_GPIO Is currently Set which prevents the DUT from making temperature measurements.")
                btnAdcMeasTemp.Enabled = True
                Exit Sub
            End Using
        End If

        If chkLblCtrlCfgStandby2.Checked = True Or chkLblCtrlCfgStandby.Checked = True Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("STANDBY register field Is currently enaled which prevents the DUT from making temperature measurements.")
                btnAdcMeasTemp.Enabled = True
                Exit Sub
            End Using
        End If

        ' Outputs are cleared first so an earlier result does not stay on screen if this run fails
        ' or Dut is Nothing.
        tbBasicAdcDigValTemp.Text = ""
        tbBasicAdcValueTemp.Text = ""
        ' With no Dut, nothing is measured and only the button is re-enabled below.
        If Not IsNothing(Dut) Then
            Dim checkBoard As Boolean = False
            OpenBoard(checkBoard)
            Try

                ' Each setup step changes a control only if it is not already in the wanted state,
                ' and calls DoEvents so queued messages from that change are handled before the
                ' next step.
                If chkTsensEn.Checked = False Then
                    chkTsensEn.Checked = True
                    Application.DoEvents()
                End If

                If chkTseneCoreSel.Checked = False Then
                    chkTseneCoreSel.Checked = True
                    Application.DoEvents()
                End If

                ' The oscillator frequency combo is forced to its third entry (index 2) for the
                ' measurement; it is not restored afterwards.
                If Not cbOscFreq.SelectedIndex = 2 Then
                    cbOscFreq.SelectedIndex = 2
                    Application.DoEvents()
                End If

                If chkChopperEn.Checked = False Then
                    chkChopperEn.Checked = True
                    Application.DoEvents()
                End If

                If chkOscEn.Checked = False Then
                    chkOscEn.Checked = True
                    Application.DoEvents()
                End If

                If chkAdcSelTSens.Checked = False Then
                    chkAdcSelTSens.Checked = True
                    Application.DoEvents()
                End If

                ' ADC start is cleared before the loop because every pass sets it before reading
                ' and clears it after, so each sample begins from the cleared state.
                If chkAdcCtrlAdcStart.Checked = True Then
                    chkAdcCtrlAdcStart.Checked = False
                    Application.DoEvents()
                End If

                Dim valueAdc As UInt16
                Dim sumADC As UInt32 = 0
                ' The upper bound is the count minus one, so the array holds exactly
                ' nudBasicAdcTempCount samples; a count of 8 gives indices 0 to 7.
                Dim adcRead(Convert.ToInt32(nudBasicAdcTempCount.Value - 1)) As UInt16
                For i As Integer = 0 To Convert.ToInt32(nudBasicAdcTempCount.Value - 1)
                    If chkAdcCtrlAdcStart.Checked = False Then
                        chkAdcCtrlAdcStart.Checked = True
                        Application.DoEvents()
                    End If
                    ' USE_FAKE_VALUES is False in this method, so the Else branch, a direct read
                    ' of Dut.VALUE_9, is the one that runs.
                    If USE_FAKE_VALUES Then
                        Dim donebit As Boolean = False
                        Dim measCompleted As UInt16 = 0
                        For DoneBitChecks As Integer = 1 To 25
                            measCompleted = Dut.DONE_9
                            logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), "DONE_9", measCompleted)
                            If measCompleted > 0 Then
                                donebit = True
                                Exit For
                            End If
                            System.Threading.Thread.Sleep(2)
                        Next

                        If Not donebit Then
                            Using New CenteredMessageBox(Me)
                                MessageBox.Show("Unable To read sensor measurement complete bit from DUT")
                            End Using
                            btnAdcMeasTemp.Enabled = True
                            Exit Sub
                        End If
                        valueAdc = Dut.GetClassVariableValue("VALUE_9")
                        logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), "VALUE_9", valueAdc)
                    Else
                        valueAdc = Dut.VALUE_9
                        logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), "VALUE_9", valueAdc)
                    End If
                    adcRead(i) = valueAdc
                    ' The sum is UInt32 so that many 16-bit samples can be added without leaving
                    ' the type's range.
                    sumADC = sumADC + valueAdc

                    If chkAdcCtrlAdcStart.Checked = True Then
                        chkAdcCtrlAdcStart.Checked = False
                        Application.DoEvents()
                    End If

                Next

                ' The "/" operator gives a Double and CUInt rounds it to a whole number: a sum of
                ' 1001 over 4 samples is 250.25, stored as 250.
                Dim valueAdcAvg As UInt32
                'Divide by total measureent to get average.
                valueAdcAvg = CUInt(sumADC / CUInt(adcRead.Count))

                'Sort the array in order to get a middle value
                System.Array.Sort(adcRead)

                ' Median of the sorted samples. Even count 4: Round(4/2) is 2, so elements 1 and 2
                ' are averaged, [10,12,16,20] gives (12+16)/2 = 14. Odd count 5: Floor(5/2) is 2,
                ' the middle element.
                Dim adcMidValue As UInt16
                If adcRead.Count Mod 2 = 0 Then 'if the adcRead.count mod 2 = 0, then the array is even and integer devision will truncate so we need to do some calcs
                    adcMidValue = (adcRead(Math.Round(adcRead.Count / 2) - 1) + adcRead(Math.Round(adcRead.Count / 2))) / 2
                Else
                    adcMidValue = adcRead(Math.Floor(adcRead.Count / 2)) 'Otherwise just take the value given by the division
                End If

                ' Slope and offset are parsed with the current culture; text that does not parse
                ' throws, and the Catch below reports it.
                Dim adcSlopeTemp As Double
                Dim adcOffsetTemp As Double
                adcSlopeTemp = Double.Parse(tbBasicAdcSlopeTemp.Text)
                adcOffsetTemp = Double.Parse(tbBasicAdcOffsetTemp.Text)

                ' Both statistics are stored so RbAdvTemp_CheckedChanged can switch the displayed
                ' digital value later without measuring again.
                tempAdcAverage = valueAdcAvg
                tempAdcMedian = adcMidValue
                If rbAdvTempAvgAvg.Checked Then
                    tbBasicAdcDigValTemp.Text = valueAdcAvg.ToString
                Else
                    tbBasicAdcDigValTemp.Text = adcMidValue.ToString
                End If

                Dim adcConvertedValue As Double

                ' The converted temperature always uses the median, whichever radio button is
                ' selected. Example: median 2000, slope 0.05, offset -40 gives 60.00.
                adcConvertedValue = (adcMidValue * adcSlopeTemp) + adcOffsetTemp

                ' The format shows two decimals and at least one integer digit, so 5.5 shows as
                ' 5.50.
                tbBasicAdcValueTemp.Text = String.Format("{0:##0.00}", adcConvertedValue)

                ' Teardown unticks the controls that setup ticked. It sits inside the Try block,
                ' so an exception earlier in the block skips it and leaves them ticked.
                If chkAdcSelTSens.Checked Then
                    chkAdcSelTSens.Checked = False
                    Application.DoEvents()
                End If

                If chkOscEn.Checked Then
                    chkOscEn.Checked = False
                    Application.DoEvents()
                End If

                If chkTsensEn.Checked Then
                    chkTsensEn.Checked = False
                    Application.DoEvents()
                End If

                If chkTseneCoreSel.Checked Then
                    chkTseneCoreSel.Checked = False
                    Application.DoEvents()
                End If


            Catch ex As Exception
                ' The inner exception's message is preferred when present; otherwise the
                ' exception's own message is logged and shown.
                If Not IsNothing(ex.InnerException) Then
                    logBitFieldObj.AddLogEntry("Software exception detected. Please notify Application Support." & vbCrLf & ex.InnerException.Message)
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Software exception detected" & vbCrLf & ex.InnerException.Message)
                    End Using
                Else
                    logBitFieldObj.AddLogEntry("Software exception detected. Please notify Application Support." & vbCrLf & ex.Message)
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Software exception detected." & vbCrLf & ex.Message)
                    End Using
                End If
            End Try
        End If
        ' Reached after a run with or without Dut, and after a caught exception; the guard exits
        ' above re-enable the button themselves.
        btnAdcMeasTemp.Enabled = True
        btnAdcMeasTemp.Focus()
    End Sub

    ''' <summary>
    ''' The average and the median of the last temperature measurement, kept for the Avg/Median radio buttons.
    ''' </summary>
    Private tempAdcAverage As UInt32
    Private tempAdcMedian As UInt16

    ''' <summary>
    ''' The digital value box shows the last temperature measurement's average or median, as the radio buttons say.
    ''' </summary>
    Private Sub RbAdvTempAvg_CheckedChanged(sender As Object, e As EventArgs) Handles rbAdvTempAvgAvg.CheckedChanged, rbAdvTempAvgMean.CheckedChanged
        ' Both radio buttons raise this handler, so one selection change can run it twice; each
        ' run writes the same text. Before any measurement both stored values are 0.
        If rbAdvTempAvgAvg.Checked Then
            tbBasicAdcDigValTemp.Text = tempAdcAverage.ToString
        Else
            tbBasicAdcDigValTemp.Text = tempAdcMedian.ToString
        End If
    End Sub

    ''' <summary>
    ''' Power-detector measurement: same guards and sampling loop as the temperature handler, but on
    ''' VALUE_1 with the PDET enables and both PDET ADC selects, and a logarithmic conversion of the
    ''' median using the P0 and C0 text boxes.
    ''' </summary>
    Private Sub BtnAdcMeasPdet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdcMeasPowerDet.Click
        Dim USE_FAKE_VALUES As Boolean = False
        ' Same three preconditions as the temperature measurement, each leaving early with a
        ' message.
        If chkLblMbiasMbiasEn.Checked = False Or chkLblMbiasMbiasEn2.Checked = False Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("MBIAS_EN register field Is currently disabled which prevents the DUT from making PDET measurements.")
                btnAdcMeasPowerDet.Enabled = True
                Exit Sub
            End Using
        End If

        If chkStandbyPin.Checked = True Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("STANBDBY_GPIO Is currently Set which prevents the DUT from making PDET measurements.")
                btnAdcMeasPowerDet.Enabled = True
                Exit Sub
            End Using
        End If

        If chkLblCtrlCfgStandby2.Checked = True Or chkLblCtrlCfgStandby.Checked = True Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("STANDBY register field Is currently enaled which prevents the DUT from making PDET measurements.")
                btnAdcMeasPowerDet.Enabled = True
                Exit Sub
            End Using
        End If
        tbBasicAdcDigValPDet.Text = ""
        txtPdetResult.Text = ""
        If Not IsNothing(Dut) Then
            Dim checkBoard As Boolean = False
            OpenBoard(checkBoard)
            Try
                ' Setup ticks the PDET bias, TX PDET enable and both PDET ADC selects, then the
                ' same oscillator, chopper and ADC start steps as the temperature path.
                If chkPdetBiasEn.Checked = False Then
                    chkPdetBiasEn.Checked = True
                    Application.DoEvents()
                End If
                If chkTxPdetEn.Checked = False Then
                    chkTxPdetEn.Checked = True
                    Application.DoEvents()
                End If
                If chkAdcSelTxPdRef.Checked = False Then
                    chkAdcSelTxPdRef.Checked = True
                    Application.DoEvents()
                End If
                If chkAdcSelTxPd.Checked = False Then
                    chkAdcSelTxPd.Checked = True
                    Application.DoEvents()
                End If
                If Not cbOscFreq.SelectedIndex = 2 Then
                    cbOscFreq.SelectedIndex = 2
                    Application.DoEvents()
                End If
                If chkChopperEn.Checked = False Then
                    chkChopperEn.Checked = True
                    Application.DoEvents()
                End If
                If chkOscEn.Checked = False Then
                    chkOscEn.Checked = True
                    Application.DoEvents()
                End If
                If chkAdcCtrlAdcStart.Checked = True Then
                    chkAdcCtrlAdcStart.Checked = False
                    Application.DoEvents()
                End If

                Dim valueAdc As UInt16
                Dim sumADC As UInt32 = 0
                ' The sample count comes from nudBasicAdcPDetCount; the array holds exactly that
                ' many values.
                Dim adcRead(Convert.ToInt32(nudBasicAdcPDetCount.Value - 1)) As UInt16
                For i As Integer = 0 To Convert.ToInt32(nudBasicAdcPDetCount.Value - 1)
                    If chkAdcCtrlAdcStart.Checked = False Then
                        chkAdcCtrlAdcStart.Checked = True
                        Application.DoEvents()
                    End If
                    ' USE_FAKE_VALUES is False here too, so each sample is the direct Dut.VALUE_1
                    ' read in the Else branch.
                    If USE_FAKE_VALUES = True Then
                        Dim donebit As Boolean = False
                        Dim measCompleted As UInt16 = 0
                        For DoneBitChecks As Integer = 1 To 25
                            measCompleted = Dut.DONE_1
                            logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), "DONE_9", measCompleted)
                            If measCompleted > 0 Then
                                donebit = True
                                Exit For
                            End If
                            System.Threading.Thread.Sleep(2)
                        Next

                        If Not donebit Then
                            Using New CenteredMessageBox(Me)
                                MessageBox.Show("Unable To read sensor measurement complete bit from DUT")
                            End Using
                            btnAdcMeasPowerDet.Enabled = True
                            Exit Sub
                        End If
                        valueAdc = Dut.GetClassVariableValue("VALUE_1")
                        logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), "VALUE_1", valueAdc)
                    Else
                        valueAdc = Dut.VALUE_1
                        logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), "VALUE_1", valueAdc)
                    End If

                    adcRead(i) = valueAdc
                    sumADC = sumADC + valueAdc
                    If chkAdcCtrlAdcStart.Checked = True Then
                        chkAdcCtrlAdcStart.Checked = False
                        Application.DoEvents()
                    End If
                Next

                ' Average and median are computed exactly as in the temperature handler, and
                ' nothing is stored for later redisplay.
                Dim valueAdcAvg As UInt32
                'Divide by total measureent to get average.
                valueAdcAvg = CUInt(sumADC / CUInt(adcRead.Count))

                'Sort the array in order to get a middle value
                Array.Sort(adcRead)

                Dim adcMidValue As UInt16
                If adcRead.Count Mod 2 = 0 Then 'if the adcRead.count mod 2 = 0, then the array is even and integer devision will truncate so we need to do some calcs
                    adcMidValue = (adcRead(Math.Round(adcRead.Count / 2) - 1) + adcRead(Math.Round(adcRead.Count / 2))) / 2
                Else
                    adcMidValue = adcRead(Math.Floor(adcRead.Count / 2)) 'Otherwise just take the value given by the division
                End If

                Dim adcP0PDet As Double, adcC0PDet As Double
                Dim pdetResults As Double
                ' P0 and C0 are parsed with the invariant culture, so "0.5" is read the same way
                ' on any system locale.
                adcP0PDet = Double.Parse(tbBasicAdcP0PDet.Text, CultureInfo.InvariantCulture)
                adcC0PDet = Double.Parse(tbBasicAdcC0PDet.Text, CultureInfo.InvariantCulture)
                If rbAdvPDetAvgAvg.Checked Then
                    tbBasicAdcDigValPDet.Text = valueAdcAvg.ToString
                Else
                    tbBasicAdcDigValPDet.Text = adcMidValue.ToString
                End If

                ' Result = P0 + C0 * 10 * log10(median / 1023). Median 1023 gives log 0, so the
                ' result is P0; median 512 gives about -0.3006, so with C0 = 1 the result is about
                ' P0 - 3.01. A median of 0 makes Log10 return negative infinity instead of
                ' throwing.
                pdetResults = adcP0PDet + adcC0PDet * 10 * (Math.Log10(adcMidValue / 1023))
                txtPdetResult.Text = String.Format("{0:##0.00}", pdetResults)

                ' Teardown unticks the oscillator, bias, both selects and TX PDET enable; the
                ' chopper and oscillator frequency stay as setup left them.
                If chkOscEn.Checked Then
                    chkOscEn.Checked = False
                    Application.DoEvents()
                End If
                If chkPdetBiasEn.Checked Then
                    chkPdetBiasEn.Checked = False
                    Application.DoEvents()
                End If
                If chkAdcSelTxPdRef.Checked Then
                    chkAdcSelTxPdRef.Checked = False
                    Application.DoEvents()
                End If
                If chkAdcSelTxPd.Checked Then
                    chkAdcSelTxPd.Checked = False
                    Application.DoEvents()
                End If
                If chkTxPdetEn.Checked Then
                    chkTxPdetEn.Checked = False
                    Application.DoEvents()
                End If
            Catch ex As Exception
                If Not IsNothing(ex.InnerException) Then
                    logBitFieldObj.AddLogEntry("Software exception detected. Please notify Application Support." & vbCrLf & ex.InnerException.Message)
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Software exception detected" & vbCrLf & ex.InnerException.Message)
                    End Using
                Else
                    logBitFieldObj.AddLogEntry("Software exception detected. Please notify Application Support." & vbCrLf & ex.Message)
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Software exception detected." & vbCrLf & ex.Message)
                    End Using
                End If
            End Try
        End If
        btnAdcMeasPowerDet.Enabled = True
        btnAdcMeasPowerDet.Focus()
    End Sub
    ''' <summary>
    ''' Walks the whole control tree depth first, switching on double buffering for every descendant
    ''' control of the one passed in.
    ''' </summary>
    Private Sub DoubleBufferControls(ByVal control As Control)
        For Each ctrl As Control In control.Controls
            SetDoubleBuffered(ctrl)
            If ctrl.Controls.Count > 0 Then
                DoubleBufferControls(ctrl)
            End If
        Next
    End Sub

    ''' <summary>
    ''' DoubleBuffered is looked up by reflection with public and non-public instance flags, because
    ''' on Control it is a protected property not reachable from outside; controls whose type has no
    ''' such property are skipped.
    ''' </summary>
    Private Sub SetDoubleBuffered(ByVal control As Control)
        Dim prop As Reflection.PropertyInfo = control.GetType().GetProperty("DoubleBuffered", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase Or System.Reflection.BindingFlags.Public)
        If Not prop Is Nothing Then
            prop.SetValue(control, True)
        End If
    End Sub

    ''' <summary>
    ''' Writes defaults to the device, logs every field written, advances the progress bar, then
    ''' refreshes the GUI from the class values. Returns False when no adapter is present or the
    ''' write throws; otherwise, including when Dut is Nothing, it returns True.
    ''' </summary>
    Private Function ProgramDeviceDefaults() As Boolean
        If Not IsNothing(Dut) Then
            ' The Return inside the Using block still disposes the CenteredMessageBox before
            ' leaving.
            If VALID_ADAPTER_CONNECTED = False Then
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("No USB Interface adapter is present." & vbCrLf &
                                    "Writing will be cancelled", "No USB Interface Adapter", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End Using
            End If


            Dim checkBoard As Boolean = False
            OpenBoard(checkBoard)
            ' The auto-close timer is held off while programming; it is turned back on only at the
            ' end of the success path.
            TmrAutoClose.Enabled = False
            logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), "Programming device with default values")

            Try
                ' Dut.ProgramDeviceDefaults returns the name and value pairs it wrote, which are
                ' used here only for logging and progress.
                Dim listOfClassVariables As Generic.List(Of KeyValuePair(Of String, UInt16)) = Dut.ProgramDeviceDefaults()

                Dim entries As Integer = listOfClassVariables.Count

                ' The bar's maximum is the full entry count, but entries skipped below do not
                ' advance it, so it may not reach the maximum before being reset to 98 of 100.
                ToolStripProgressBar.Maximum = entries
                ToolStripProgressBar.Value = 0

                Invoke(Sub() UpdateProgressBar())

                For Each kvp In listOfClassVariables
                    ' Entries whose name begins with "REGISTER" are neither logged nor counted
                    ' toward progress.
                    If Not kvp.Key.StartsWith("REGISTER") Then
                        logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), kvp.Key, kvp.Value)
                        Invoke(Sub() UpdateProgressBar())
                        Application.DoEvents()
                    End If
                Next
                Application.DoEvents()
                ' The bar is rescaled to 100 and set to 98 as the finished state for the clear
                ' timer to remove.
                ToolStripProgressBar.Maximum = 100
                ToolStripProgressBar.Value = 98
                Invoke(Sub() UpdateProgressBar())

                ToolStripSentLabel.Text = "Device Values Programmed!"
                ToolStripSentLabel.ForeColor = Drawing.Color.Black
                ' Turning the clear timer off before turning it on restarts its interval, so the
                ' finished bar and label stay visible for a full period.
                If TmrProgressBarClear.Enabled = True Then
                    TmrProgressBarClear.Enabled = False
                End If
                Application.DoEvents()
                TmrProgressBarClear.Enabled = True

                SetControlsWithClassValues() 'then set the gui control values with the class values
            Catch ex As Exception
                ' On failure the message is logged with the text up to its colon removed, shown to
                ' the user, and the board and GUI sync state is reset.
                If Not IsNothing(ex.InnerException) Then
                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Exception in writing hardware" & vbCrLf & ex.InnerException.Message)
                        ResetFtdiBoardSyncGui()
                    End Using
                Else
                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Exception in writing hardware" & vbCrLf & ex.Message)
                        ResetFtdiBoardSyncGui()
                    End Using
                End If
                ' The Catch path re-enables the defaults button and returns before the gain LUT
                ' write and before the auto-close timer is enabled again.
                btnSetDefaults.Enabled = True
                Return False
            End Try
            ' The gain LUT is written only after the default fields succeeded and only when its
            ' checkbox is ticked.
            If chkIncludeGainLUT.Checked Then
                WriteGainLutTableContinuous()
            End If
            TmrAutoClose.Enabled = True

        End If
        ' Also reached when Dut is Nothing, in which case nothing was written.
        Return True
    End Function

    ''' <summary>
    ''' Focus moves to the block diagram and the button is disabled while programming runs; the
    ''' Boolean result is not used.
    ''' </summary>
    Private Sub BtnSetDefaults_Click(sender As Object, e As EventArgs) Handles btnSetDefaults.Click
        pbBlockDiagram.Focus()
        btnSetDefaults.Enabled = False
        ProgramDeviceDefaults()
        btnSetDefaults.Enabled = True

    End Sub

    Private Sub BtnReadDevice_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReadDevice.Click
        btnReadDevice.Enabled = False

        ' SETTING_DEFAULT_VALUES stays True while the controls are filled from the device and is
        ' cleared afterwards.
        SETTING_DEFAULT_VALUES = True
        Dim checkBoard As Boolean = False
        OpenBoard(checkBoard)
        SetControlsWithDeviceValues()

        btnReadDevice.Enabled = True
        SETTING_DEFAULT_VALUES = False
        btnReadDevice.Focus()
    End Sub

    ''' <summary>
    ''' Handles three buttons but disables and re-enables only btnUpdateAllRegister; the class
    ''' values are written from the controls only when Dut exists.
    ''' </summary>
    Private Sub BtnUpdateAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUpdateAllRegister.Click, btnUpdateAllBitField.Click, btnUpdateDevice.Click
        btnUpdateAllRegister.Enabled = False

        If Not IsNothing(Dut) Then
            Dim checkBoard As Boolean = False
            OpenBoard(checkBoard)
            SetClassValuesWithControlValues()
        End If
        btnUpdateAllRegister.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads a fixed list of register addresses from the selected chip, logging each value and
    ''' advancing the progress bar; the Finally block re-enables the button whether the reads
    ''' succeed or throw.
    ''' </summary>
    Private Sub BtnReadAllRegisters_Click(sender As Object, e As EventArgs) Handles btnReadAllRegister.Click
        Try
            btnReadAllRegister.Enabled = False
            If Not IsNothing(Dut) Then

                ToolStripProgressBar.Value = 0
                ToolStripProgressBar.Minimum = 0
                ToolStripProgressBar.Step = 1

                ToolStripSentLabel.Text = "Reading all registers..."
                Application.DoEvents()

                Dim checkBoard As Boolean = False
                OpenBoard(checkBoard)

                Dim registerList As Generic.List(Of Byte) = New Generic.List(Of Byte)

                ' Five address ranges are collected: 0x00-0x12, 0x20-0x2C, 0x30-0x38, 0x40-0x45
                ' and 0x50-0x5F, 63 addresses in all, which also sets the bar's maximum.
                For i As Byte = 0 To &H12
                    registerList.Add(i)
                Next

                For i As Byte = &H20 To &H2C
                    registerList.Add(i)
                Next

                For i As Byte = &H30 To &H38
                    registerList.Add(i)
                Next

                For i As Byte = &H40 To &H45
                    registerList.Add(i)
                Next

                For i As Byte = &H50 To &H5F
                    registerList.Add(i)
                Next

                ' The chip address is the selected item in the address combo converted to a Byte.
                Dim address As Byte = CByte(cbChipAddress.Items(cbChipAddress.SelectedIndex))
                ToolStripProgressBar.Maximum = registerList.Count


                For Each register As Byte In registerList
                    ' Each value is logged against the register address formatted as two hex
                    ' digits, so register 10 appears as 0x0A.
                    Dim value As UInt16 = Dut.ReadRegister(register, address, False)
                    logRegisterObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, CInt(address), String.Format("0x{0:X2}", register), value)

                    Invoke(Sub() UpdateProgressBar())
                Next


                ' The bar is then set to 98 of 100 as the finished state, as in
                ' ProgramDeviceDefaults.
                ToolStripProgressBar.Maximum = 100
                ToolStripProgressBar.Value = 98
                Invoke(Sub() UpdateProgressBar())

                ToolStripSentLabel.ForeColor = Drawing.Color.Black
                ToolStripSentLabel.Text = "Registers read!"
                Application.DoEvents()

                ' Restarting the clear timer gives the finished display a full interval before it
                ' is cleared.
                If TmrProgressBarClear.Enabled = True Then
                    TmrProgressBarClear.Enabled = False
                End If
                TmrProgressBarClear.Enabled = True
            End If
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("There was an exception reading current values from the chip." & vbCrLf & ex.Message, "Error reading values from device", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
        Finally
            ' Runs after success, after a caught exception and when Dut is Nothing.
            btnReadAllRegister.Enabled = True
        End Try
    End Sub


    ''' <summary>
    ''' Refreshes every bit-field control from the device, with the same progress, status label and
    ''' clear-timer handling as the register read.
    ''' </summary>
    Private Sub BtnReadAllBitFields_Click(sender As Object, e As EventArgs) Handles btnReadAllBitField.Click
        Try
            btnReadAllBitField.Enabled = False
            If Not IsNothing(Dut) Then

                ToolStripProgressBar.Value = 0
                ToolStripProgressBar.Minimum = 0
                ToolStripProgressBar.Step = 1

                ToolStripSentLabel.Text = "Reading all bit fields..."
                Application.DoEvents()

                Dim checkBoard As Boolean = False
                OpenBoard(checkBoard)

                ' All reading happens in SetControlsWithDeviceValues, so the bar is not stepped
                ' per field here; only the finished 98 of 100 state is shown.
                SetControlsWithDeviceValues()

                ToolStripProgressBar.Maximum = 100
                ToolStripProgressBar.Value = 98
                Invoke(Sub() UpdateProgressBar())

                ToolStripSentLabel.ForeColor = Drawing.Color.Black
                ToolStripSentLabel.Text = "Bit fields read!"
                Application.DoEvents()

                If TmrProgressBarClear.Enabled = True Then
                    TmrProgressBarClear.Enabled = False
                End If
                TmrProgressBarClear.Enabled = True
            End If
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("There was an exception reading current values from the chip." & vbCrLf & ex.Message, "Error reading values from device", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
        Finally
            btnReadAllBitField.Enabled = True
        End Try
    End Sub

End Class
