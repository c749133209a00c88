' Holds the Form1 handlers for menus, buttons and selection boxes that drive the Dut object
' through the USB adapter board. They cover hardware and register resets, chip ID and SRAM reads,
' raw register access, settings files, SPI address and device-type detection, gain LUT index
' updates and presets. Most hardware actions follow one order: return early when Dut is Nothing,
' call OpenBoard, act on Dut, then record the action in one of three log windows. Register
' accesses that Dut raises as events go to logRegisterObj, field-level actions go to
' logBitFieldObj, and the register tab uses logDegugRegisterObj. Shared flags such as
' CONTROL_CHANGED_VALUE, GUI_DISPLAYED, GUI_STARTING_UP and showAddressChangeDialog stop changes
' made by code from sending writes or showing dialogs. Longer operations switch TmrAutoClose off
' while they run and back on afterwards.
Imports System.Xml
Imports System.Globalization

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Pulses the hardware reset line of the board, then asks whether to program defaults. A No
    ''' answer reads the chip back into the controls; a Yes answer programs the defaults and shows
    ''' the class values. Without Dut nothing happens, and without an adapter only an error box
    ''' appears.
    ''' </summary>
    Private Sub ResetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResetToolStripMenuItem.Click
        If Not IsNothing(Dut) Then
            If Not VALID_ADAPTER_CONNECTED Then
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("No USB Interface adapter is present." + vbCrLf + "Readback will be cancelled", "No USB Interface Adapter", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Using
            Else
                Dim myResult As DialogResult
                Using New CenteredMessageBox(Me)
                    myResult = MessageBox.Show("Do you want to reset all devices with the hardware reset pin?", "Confirm Reset", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                End Using
                ' The question offers only Yes and No, so any answer other than No goes on to the
                ' reset.
                If myResult <> DialogResult.No Then
                    Dim isSuppressed As Boolean = False
                    ' isSuppressed is set to False before every OpenBoard call in this handler, so
                    ' each call starts from the same value.
                    OpenBoard(isSuppressed)
                    ' If the board did not open, the handler ends without a reset and without any
                    ' message.
                    If Dut.IsOpen Then
                        ' After this pulse the controls may no longer match the chip. Each branch
                        ' below refreshes them: the No branch from the chip, the Yes branch from
                        ' the class values after programming.
                        Dut.ToggleResetLine()

                        Using New CenteredMessageBox(Me)
                            myResult = MessageBox.Show("Do you want to program all devices with the recommended default values?", "Program default values", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                        End Using

                        If myResult = DialogResult.No Then
                            isSuppressed = False
                            OpenBoard(isSuppressed)
                            SetControlsWithDeviceValues()
                            Using New CenteredMessageBox(Me)
                                MessageBox.Show("Reset complete.", "Done!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End Using
                        ElseIf myResult = DialogResult.Yes Then
                            isSuppressed = False
                            OpenBoard(isSuppressed)
                            ' The result only decides whether the success box is shown. No other
                            ' message appears here when it is False.
                            Dim success As Boolean = ProgramDeviceDefaults()
                            ' Runs whether or not programming succeeded, so the controls always
                            ' show the defaults held by Dut afterwards.
                            SetControlsWithClassValues()
                            If success Then
                                Using New CenteredMessageBox(Me)
                                    MessageBox.Show("Reset and Programming complete. Device programmed with default values.", "Done!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                End Using
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same dialog and refresh sequence as the menu reset. The reset itself goes
    ''' through the RESET property of Dut for the chip at the selected SPI address, not through the
    ''' board's reset line.
    ''' </summary>
    Private Sub BtnCtrlCfgReset_Click(sender As Object, e As EventArgs) Handles btnCtrlCfgReset.Click
        If Not IsNothing(Dut) Then
            If Not VALID_ADAPTER_CONNECTED Then
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("No USB Interface adapter is present." + vbCrLf + "Readback will be cancelled", "No USB Interface Adapter", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Using
            Else
                Dim myResult As DialogResult
                Using New CenteredMessageBox(Me)
                    myResult = MessageBox.Show("Do you want to reset the device with the RESET field in CTRL_CFG register?", "Confirm Reset", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                End Using
                If myResult <> DialogResult.No Then
                    Dim isSuppressed As Boolean = False
                    OpenBoard(isSuppressed)
                    If Dut.IsOpen Then
                        ' Assigning 1 to RESET is the whole reset step here, where the menu reset
                        ' pulses the hardware line instead.
                        Dut.RESET = 1

                        Using New CenteredMessageBox(Me)
                            myResult = MessageBox.Show("Do you want to program the device with the recommended default values?", "Program default values", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                        End Using

                        If myResult = DialogResult.No Then
                            isSuppressed = False
                            OpenBoard(isSuppressed)
                            SetControlsWithDeviceValues()
                            Using New CenteredMessageBox(Me)
                                MessageBox.Show("Reset complete.", "Done!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End Using
                        ElseIf myResult = DialogResult.Yes Then
                            isSuppressed = False
                            OpenBoard(isSuppressed)
                            Dim success As Boolean = ProgramDeviceDefaults()
                            SetControlsWithClassValues()
                            If success Then
                                Using New CenteredMessageBox(Me)
                                    MessageBox.Show("Reset and Programming complete. Device programmed with default values.", "Done!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                End Using
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the chip ID register of the selected chip and shows it whole and split into its fields.
    ''' </summary>
    Private Sub BtnReadChipId_Click(sender As Object, e As EventArgs) Handles btnReadChipId.Click
        If IsNothing(Dut) Then Exit Sub
        Try
            Dim checkBoard As Boolean = False
            ' The board is opened before the read. A failure at any step below, including the read
            ' itself, ends in the Catch.
            OpenBoard(checkBoard)
            ' The ID field boxes below are filled from Dut's own properties after this read, not
            ' by splitting chipId in this method.
            Dim chipId As UShort = Dut.ReadRegister(Dut.REG_CHIP_ID_ADDR)
            ' The chip address in the log comes from the selected combo item. With no selection,
            ' SelectedIndex is -1, Items throws, and the Catch reports it.
            logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), "CHIP_ID", chipId)
            ' Shown as four upper-case hex digits; for example 2623 appears as 0x0A3F.
            txtChipId.Text = String.Format("0x{0:X4}", chipId)
            txtIdClass.Text = Dut.ID_CLASS.ToString
            txtIdFreq.Text = Dut.ID_FREQ.ToString
            txtBaseRev.Text = Dut.BASE_REV.ToString
            txtMetalRev.Text = Dut.METAL_REV.ToString
            txtIdVariant.Text = Dut.VARIANTS.ToString
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("There was an exception reading current values from the chip." & vbCrLf & ex.Message, "Error reading values from device", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
        End Try
    End Sub

    ''' <summary>
    ''' Each Read button of the SRAM test shows its result read from the selected chip: the CRC, the done flag or the
    ''' error flag.
    ''' </summary>
    Private Sub BtnReadSram_Click(sender As Object, e As EventArgs) Handles btnReadSramCRC.Click, btnReadSramDone.Click, btnReadSramError.Click
        If IsNothing(Dut) Then Exit Sub
        Try
            Dim checkBoard As Boolean = False
            OpenBoard(checkBoard)
            ' The error flag is the default. Only the CRC and Done buttons change the field name
            ' and target box, so btnReadSramError keeps these values.
            Dim fieldName As String = "SRAM_ERR"
            Dim resultBox As NumericUpDown = nudSramErrors
            If sender Is btnReadSramCRC Then
                fieldName = "CRC_RESULT"
                resultBox = nudSramResult
            ElseIf sender Is btnReadSramDone Then
                fieldName = "SRAM_DONE"
                resultBox = nudSramDone
            End If
            ' Fields are read by name through GetPropertyValue, so each field name must match a
            ' property of Dut exactly.
            Dim value As UShort = Dut.GetPropertyValue(fieldName)
            logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), fieldName, value)
            ' A value outside the target box's Minimum..Maximum range makes the NumericUpDown
            ' throw, which lands in the Catch after the entry is already logged.
            resultBox.Value = value
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("There was an exception reading current values from the chip." & vbCrLf & ex.Message, "Error reading values from device", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
        End Try
    End Sub

    ''' <summary>
    ''' Pulses the STROBE line of the adapter board once.
    ''' </summary>
    Private Sub BtnToggleStrobe_Click(sender As Object, e As EventArgs) Handles btnToggleStrobe.Click
        If IsNothing(Dut) Then Exit Sub
        Dim checkBoard As Boolean = False
        ' Unlike the read buttons, there is no Try here, so an exception from OpenBoard or the
        ' toggle is not caught in this handler.
        OpenBoard(checkBoard)
        If Dut.IsOpen Then
            Dut.ToggleStrobeLine()
            ' Logged only when the board is open, so a pulse that was never sent leaves no log
            ' entry.
            logBitFieldObj.AddLogEntry("STROBE line toggled")
        End If
    End Sub

    ''' <summary>
    ''' With TRX_SEL on GPIO the TRX pin switches between transmit and receive, on REG the TRn field does; only the
    ''' box that switches can be changed.
    ''' </summary>
    Private Sub ChkLblCtrlCfgTrxSel2_CheckedChanged(sender As Object, e As EventArgs) Handles chkLblCtrlCfgTrxSel2.CheckedChanged
        chkTrxPin.Enabled = chkLblCtrlCfgTrxSel2.Checked
        chkLblCtrlCfgTrn2.Enabled = Not chkLblCtrlCfgTrxSel2.Checked
    End Sub

    ''' <summary>
    ''' Runs when a sync checkbox changes. Checking it ties the listed child controls to a master
    ''' control, so the master alone carries every field; unchecking gives each child its own field
    ''' again. sender must be a CheckBox whose Name is a key of controlDictionarySyncs. The master
    ''' and every child name must exist somewhere on the form, because Find(...)(0) throws when
    ''' nothing matches.
    ''' </summary>
    Private Sub UpdateControlsWithSync(sender As Object, e As EventArgs)
        ' Stays True for the whole rewiring and is cleared on both exits. Handlers that test it,
        ' such as TrkGainLutIndex_ValueChanged, therefore send nothing while values are copied.
        CONTROL_CHANGED_VALUE = True
        Dim cb As CheckBox = sender
        Dim csData As controlSync = controlDictionarySyncs(cb.Name)
        Dim tempControlName As String = csData.GetMasterControl
        ' Each SuspendLayout here and below is matched by a ResumeLayout both at the end of the
        ' method and in the Catch.
        Me.SuspendLayout()
        ' setup some local variabeles for ease of programming - master controls can only be a trackbar or a numericUpDown
        Dim tbMaster As calneTia = Nothing
        Dim nudMaster As NumericUpDown = Nothing
        Dim controlArray As Control() = Me.Controls.Find(tempControlName, True)
        Dim masterControl As Control = controlArray(0)
        Dim controlType = masterControl.GetType
        ' The exact runtime type is compared, so a control of a derived type matches neither
        ' branch and both master variables stay Nothing.
        If controlType = TRACKBAR_TYPE Then
            tbMaster = masterControl
        ElseIf controlType = NUMERIC_UPDOWN_TYPE Then
            nudMaster = masterControl
        End If
        masterControl.SuspendLayout()
        For Each childName As String In csData.GetChildControlNames
            Dim tControl As Control = Me.Controls.Find(childName, True)(0)
            tControl.SuspendLayout()
            ' While the box is checked, the children are disabled so only the master can be
            ' edited; unchecking enables them again.
            tControl.Enabled = Not cb.Checked
        Next

        ' break out the synchronization of controls using the mastering checkbox to determine the mapping
        If cb.Checked Then 'mapping controls together
            ' Records master name → child names. The unchecked branch removes this entry.
            controlDictionaryDuplicates(tempControlName) = csData.GetChildControlNames

            ' remap this control to update the register fields attached to this control only and not the child controls
            controlDictionaryToField(tempControlName) = New List(Of String) From {csData.GetMasterFieldName}

            ' now add the child controls fields to the list
            For Each tStr As String In csData.GetChildControlFields
                ' The master's list now starts with its own field and then holds every child
                ' field. For example, master field A with children B and C gives {A, B, C}, so a
                ' change on the master covers all three.
                controlDictionaryToField(tempControlName).Add(tStr)
            Next

            ' Now remove the child control name from the dictionary so that we never update the display fields when tied
            For Each tString As String In csData.GetChildControlNames
                ' Dictionary.Remove returns False for a missing key instead of throwing, so a
                ' child without an entry does no harm.
                controlDictionaryToField.Remove(tString)
            Next

            ' now add value changed event handler to the child controls to drive mastering actions
            Try
                ' Each child must be the same kind of control as the master. A child of the other
                ' kind reads from the master variable that was left Nothing, which throws into the
                ' Catch below.
                For Each myStr In csData.GetChildControlNames
                    Dim tControl As Control = Me.Controls.Find(myStr, True)(0)
                    Dim childControlType = tControl.GetType
                    If childControlType = TRACKBAR_TYPE Then
                        Dim tTrackbar As calneTia = tControl
                        ' The handler is detached before the value is copied, so the copy raises
                        ' no write of its own, and the child stays detached while tied. Detaching
                        ' a handler that is not attached does nothing.
                        RemoveHandler tTrackbar.ValueChanged, AddressOf Control_ValueChanged
                        tTrackbar.Value = tbMaster.Value
                    ElseIf childControlType = NUMERIC_UPDOWN_TYPE Then
                        Dim tNud As NumericUpDown = tControl
                        RemoveHandler tNud.ValueChanged, AddressOf Control_ValueChanged
                        tNud.Value = nudMaster.Value
                    End If
                Next
                ' Called directly so the tied fields receive the master's current value now
                ' instead of waiting for the next change.
                Control_ValueChanged(masterControl, e) ' handoff to master control for update of fields.
            Catch ex As Exception
                ' On failure the flag and layout are restored and the method leaves early.
                ' Children stay disabled, and any dictionary changes already made are kept.
                Using New CenteredMessageBox(Me)
                    MessageBox.Show(ex.Message)
                End Using
                CONTROL_CHANGED_VALUE = False
                masterControl.ResumeLayout(False)
                For Each resumeName As String In csData.GetChildControlNames
                    Me.Controls.Find(resumeName, True)(0).ResumeLayout(False)
                Next
                Me.ResumeLayout(True)
                Exit Sub
            End Try
        Else
            ' first remove the child controls fields list and add the master control field back
            controlDictionaryToField(tempControlName).Clear()
            ' The master goes back to carrying only its own field.
            controlDictionaryToField(tempControlName) = New List(Of String) From {csData.GetMasterFieldName}

            ' now add the child controls fields individually to the dictionary to attach to their own controls
            For Each tPair As controlFieldPair In csData.GetChildControlFieldPairs
                ' Each child gets its own field entry and its handler back. Handlers are attached
                ' without a check, relying on the checked branch having detached them, so the two
                ' branches must alternate.
                controlDictionaryToField(tPair.controlNameString) = New List(Of String) From {tPair.dutBitFieldName}
                Dim controlArray2 As Control() = Me.Controls.Find(tPair.controlNameString, True)
                Dim tControl As Control = controlArray2(0)
                Dim childType = tControl.GetType
                If childType = TRACKBAR_TYPE Then
                    Dim tTrackbar As calneTia = controlArray2(0)
                    AddHandler tTrackbar.ValueChanged, AddressOf Control_ValueChanged
                ElseIf childType = NUMERIC_UPDOWN_TYPE Then
                    Dim tNud As NumericUpDown = controlArray2(0)
                    AddHandler tNud.ValueChanged, AddressOf Control_ValueChanged
                End If
            Next
            ' now delete the mapped control reference
            Try
                controlDictionaryDuplicates.Remove(tempControlName)
            Catch
            End Try
        End If
        ' Children and master resume with False so no layout pass runs for each control; the
        ' single ResumeLayout(True) on the form does one pass for all of them.
        masterControl.ResumeLayout(False)
        For Each tString As String In csData.GetChildControlNames
            Dim tControlArray As Control() = Me.Controls.Find(tString, True)
            Dim tControl As Control = tControlArray(0)
            tControl.ResumeLayout(False)
        Next
        Me.ResumeLayout(True)
        CONTROL_CHANGED_VALUE = False
    End Sub

    Private Sub VerifyEveryWriteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VerifyEveryWriteToolStripMenuItem.Click
        ' The check mark is flipped here and copied to Dut. When Dut is Nothing only the mark
        ' changes.
        VerifyEveryWriteToolStripMenuItem.Checked = Not VerifyEveryWriteToolStripMenuItem.Checked
        If Not IsNothing(Dut) Then
            Dut.READBACK_EVERY_WRITE = VerifyEveryWriteToolStripMenuItem.Checked
        End If
    End Sub

    Private Sub BtnClearLog_Click(sender As Object, e As EventArgs) Handles btnClearFieldLog.Click
        logBitFieldObj.ClearLogDisplay()
    End Sub

    Private Sub BtnSaveLog_Click(sender As Object, e As EventArgs) Handles btnSaveFieldLog.Click
        Try
            ' Any exception from saving is shown to the user instead of ending the handler.
            logBitFieldObj.SaveLogFile()
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Exception in saving log file to disk." + vbCrLf + ex.Message, "Unable to save log file", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
        End Try
    End Sub

    ''' <summary>
    ''' Records every register write that Dut raises in the register log. The address is written as
    ''' two hex digits, so register 10 appears as 0x0A. The value is narrowed to UShort, so it must
    ''' fit in 0..65535.
    ''' </summary>
    Private Sub DutClass_registerWritten(sender As F5701_DLL.F5701, registerAddress As UInteger, registerValue As UInteger) Handles Dut.RegisterWritten
        logRegisterObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, CInt(sender.ChipAddress), $"0x{registerAddress:X2}", CUShort(registerValue))
        ' DoEvents lets the log window repaint during long sequences of register accesses. It also
        ' lets other queued UI input run in the middle of such a sequence.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Same format as the write entry, for every register read that Dut raises.
    ''' </summary>
    Private Sub DutClass_registerRead(sender As F5701_DLL.F5701, registerAddress As UInteger, registerValue As UInteger) Handles Dut.RegisterRead
        logRegisterObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, CInt(sender.ChipAddress), $"0x{registerAddress:X2}", CUShort(registerValue))
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Failed writes carry no value, only the chip address and register address.
    ''' </summary>
    Private Sub DutClass_registerWriteError(sender As F5701_DLL.F5701, registerAddress As UInteger) Handles Dut.RegisterWriteError
        logRegisterObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE_ERROR, CInt(sender.ChipAddress), $"0x{registerAddress:X2}")
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Failed reads are recorded the same way as failed writes, with no value.
    ''' </summary>
    Private Sub DutClass_registerReadError(sender As F5701_DLL.F5701, registerAddress As UInteger) Handles Dut.RegisterReadError
        logRegisterObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ_ERROR, CInt(sender.ChipAddress), $"0x{registerAddress:X2}")
        Application.DoEvents()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Application.Exit closes the form with CloseReason.ApplicationExitCall, so
        ' Form1_FormClosing does not ask the question a second time.
        Dim myResult As DialogResult = MessageBox.Show("Are you sure you want to exit?", "Exit Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If myResult = DialogResult.Yes Then
            Application.Exit()
        End If
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close started by the user, such as the title-bar button, is questioned. Closes by
        ' Application.Exit or by Windows pass straight through.
        If e.CloseReason = CloseReason.UserClosing Then
            Using New CenteredMessageBox(Me)
                Dim myResult As DialogResult = MessageBox.Show("Are you sure you want to exit?", "Exit Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If myResult = DialogResult.No Then
                    ' Setting Cancel keeps the form open.
                    e.Cancel = True
                End If
            End Using
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        ' The version shown is Application.ProductVersion of the running assembly; the title is
        ' built from COMPANY_NAME and PRODUCT_NAME.
        MessageBox.Show($"mmWave Upconverter / Downconverter Evaluation Software{vbCrLf}Version {Application.ProductVersion}{vbCrLf}Copyright © 2020-2024 Elmerex Electronics America, Inc.{vbCrLf}All rights reserved.{vbCrLf}{vbCrLf}http://www.elmerex.com", $"{COMPANY_NAME} {PRODUCT_NAME} Application Software")
    End Sub

    Private Sub InstallIODriversToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InstallIODriversToolStripMenuItem.Click
        Dim ftdiHelpForm As New FrmFtdiDriverHelp
        ' Shown modally, so the main form waits until the help form is closed.
        ftdiHelpForm.ShowDialog()
    End Sub

    Private Sub PbCompanyLogo_Click(sender As Object, e As EventArgs) Handles pbCompanyLogo.Click, toolStrLblWebLink.Click
        Try
            ' Serves both the logo and the status-bar link. A failure to open COMPANY_URL only
            ' goes to debug output, so the user sees nothing.
            Process.Start(COMPANY_URL)
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try
    End Sub

    Private Sub EVBConnectionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EVBConnectionsToolStripMenuItem.Click
        Dim ftdiHelpForm As New F57xxConnectionHelp
        ' Also modal, like the driver help form.
        ftdiHelpForm.ShowDialog()
    End Sub

    Private Sub BtnClearRegisterLog_Click(sender As Object, e As EventArgs) Handles btnClearRegisterLog.Click
        logRegisterObj.ClearLogDisplay()
    End Sub

    Private Sub BtnSaveRegisterLog_Click(sender As Object, e As EventArgs) Handles btnSaveRegisterLog.Click
        Try
            logRegisterObj.SaveLogFile()
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Exception in saving log file to disk." + vbCrLf + ex.Message, "Unable to save log file", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
        End Try
    End Sub

    ''' <summary>
    ''' Puts the address of the chosen register in the address box of the register read/write tab.
    ''' </summary>
    Private Sub CbRegisterNames_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbRegisterNames.SelectedIndexChanged
        ' The selected item's text is used as a property name on Dut whose value is that
        ' register's address. BtnReadAllRawRegisters_Click uses the same name-to-address lookup.
        If IsNothing(Dut) Or cbRegisterNames.SelectedIndex < 0 Then Exit Sub
        nudRegAddr.Value = Dut.GetPropertyValue(cbRegisterNames.Items(cbRegisterNames.SelectedIndex).ToString)
    End Sub

    ''' <summary>
    ''' Reads the register at nudRegAddr from the selected chip into nudRegValue and logs it.
    ''' </summary>
    Private Sub BtnReadRegister_Click(sender As Object, e As EventArgs) Handles btnReadRegister.Click
        If IsNothing(Dut) Then Exit Sub
        Try
            Dim checkBoard As Boolean = False
            OpenBoard(checkBoard)
            ' Narrowing the Decimal to Byte throws for values outside 0..255; the Catch reports
            ' it.
            Dim register As Byte = CByte(nudRegAddr.Value)
            Dim value As UShort = Dut.ReadRegister(register)
            ' Set before logging, so a value beyond nudRegValue's range throws here and the read
            ' is not logged in this tab.
            nudRegValue.Value = value
            ' The register is logged as 0xNN. The tab's own log also gets the chip address of the
            ' selected combo item.
            logDegugRegisterObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), String.Format("0x{0:X2}", register), value)
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("There was an exception reading current values from the chip." & vbCrLf & ex.Message, "Error reading values from device", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
        End Try
    End Sub

    ''' <summary>
    ''' Writes nudRegValue to the register at nudRegAddr of the selected chip and logs it.
    ''' </summary>
    Private Sub BtnWriteRegister_Click(sender As Object, e As EventArgs) Handles btnWriteRegister.Click
        If IsNothing(Dut) Then Exit Sub
        Try
            Dim checkBoard As Boolean = False
            OpenBoard(checkBoard)
            Dim register As Byte = CByte(nudRegAddr.Value)
            ' Narrowing to UShort throws for values above 65535, and nothing is written in that
            ' case.
            Dim value As UShort = CUShort(nudRegValue.Value)
            Dut.WriteRegister(register, value)
            logDegugRegisterObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), String.Format("0x{0:X2}", register), value)
        Catch ex As Exception
            ' When the exception wraps another one, the inner message is used in place of the
            ' outer one.
            Dim message As String = If(IsNothing(ex.InnerException), ex.Message, ex.InnerException.Message)
            ' Unlike the read handler, a failed write is also recorded in the tab's log.
            logDegugRegisterObj.AddLogEntry("Exception In writing hardware" & vbCrLf & message)
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Exception In writing hardware" & vbCrLf & message)
            End Using
        End Try
    End Sub

    ''' <summary>
    ''' Reads every register named in Dut.RegPropertyNames from the selected chip into the register read/write log.
    ''' </summary>
    Private Sub BtnReadAllRawRegisters_Click(sender As Object, e As EventArgs) Handles btnReadAllRawRegisters.Click
        If IsNothing(Dut) Then Exit Sub
        ' Disabled during the loop because the DoEvents calls in the register event handlers can
        ' process a second click part-way through.
        btnReadAllRawRegisters.Enabled = False
        Try
            Dim checkBoard As Boolean = False
            OpenBoard(checkBoard)
            ' Held off so that the board is not closed between the reads.
            TmrAutoClose.Enabled = False
            ' Read once, so every entry of this pass carries the same chip address.
            Dim chipAddress As Integer = Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex))
            For Each registerName In Dut.RegPropertyNames
                ' Each name is turned into its address through the matching property of Dut; the
                ' address must fit in a Byte.
                Dim register As Byte = CByte(Dut.GetPropertyValue(registerName))
                Dim value As UShort = Dut.ReadRegister(register)
                logDegugRegisterObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, chipAddress, registerName, value)
            Next
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("There was an exception reading current values from the chip." & vbCrLf & ex.Message, "Error reading values from device", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
        End Try
        ' These two lines sit after the Try, so the timer and button come back after a failure
        ' too.
        TmrAutoClose.Enabled = True
        btnReadAllRawRegisters.Enabled = True
    End Sub

    Private Sub BtnClearDebugRegLog_Click(sender As Object, e As EventArgs) Handles btnClearDebugRegLog.Click
        logDegugRegisterObj.ClearLogDisplay()
    End Sub

    Private Sub OpenSettingsFileMenuItem_Click(sender As Object, e As EventArgs) Handles OpenSettingsFileMenuItem.Click
        ' Loads an XML settings file into Dut, programs the chip, logs the field writes and shows
        ' the new values in the controls.
        If Not IsNothing(Dut) Then
            Dim tFD As OpenFileDialog = New OpenFileDialog With {
                .CheckFileExists = True,
                .AddExtension = True,
                .CheckPathExists = True,
                .Filter = "XML Files (*.xml)|*.xml",
                .DefaultExt = ".xml",
                .SupportMultiDottedExtensions = True,
                .ValidateNames = True,
                .Title = "Select the device settings file to load:",
                .InitialDirectory = deviceSettingOpenPath
            }
            ' Any result other than Cancel counts as a confirmed choice.
            If tFD.ShowDialog <> DialogResult.Cancel Then
                Dim fileName As String = tFD.FileName
                ' The chosen folder becomes the starting folder of the next open or save dialog,
                ' which share deviceSettingOpenPath.
                deviceSettingOpenPath = IO.Path.GetDirectoryName(fileName)
                Try
                    Dut.LoadSettingsFile(tFD.FileName)
                    Dut.ProgramDevice()
                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), "Programming device from settings file")
                    Dim isSuppressed As Boolean = False
                    OpenBoard(isSuppressed)
                    ' The name/value pairs returned by this ProgramDevice call are the ones
                    ' written to the log below.
                    Dim writeList As List(Of KeyValuePair(Of String, UShort)) = Dut.ProgramDevice()
                    For Each valuePair As KeyValuePair(Of String, UShort) In writeList
                        ' Entries whose name starts with REGISTER are left out, so only
                        ' field-level writes appear in the field log.
                        If Not valuePair.Key.StartsWith("REGISTER") Then
                            logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), valuePair.Key, valuePair.Value)
                        End If
                    Next
                    ' Runs only when loading and programming did not throw.
                    SetControlsWithClassValues()
                Catch ex As Exception
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("There was a problem loading the selected settings file." + vbCrLf + ex.Message + vbCrLf + "Please verify the settings file is present and has not been manually editied then try loading the file again.",
                                        "File Open Error",
                                        MessageBoxButtons.OK,
                                        MessageBoxIcon.Error)
                        ' Leaving inside Using still disposes the CenteredMessageBox, and the
                        ' success box below is skipped.
                        Exit Sub
                    End Using
                End Try
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Settings file loaded successfully.",
                                    "DUT Settings File Load Completed",
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Information)
                End Using
            End If
        End If
    End Sub

    Private Sub SaveSettingsFileMenuItem_Click(sender As Object, e As EventArgs) Handles SaveSettingsFileMenuItem.Click
        ' Writes Dut's current settings to an XML file the user chooses; an existing file name is
        ' accepted because CheckFileExists is off.
        If Not IsNothing(Dut) Then
            Dim tFD As SaveFileDialog = New SaveFileDialog With {
                .CheckFileExists = False,
                .AddExtension = True,
                .CheckPathExists = True,
                .Filter = "XML Files (*.xml)|*.xml",
                .DefaultExt = ".xml",
                .SupportMultiDottedExtensions = True,
                .ValidateNames = True,
                .Title = "Select the path and enter a filename for the device settings file to save:",
                .InitialDirectory = deviceSettingOpenPath
            }
            If tFD.ShowDialog <> DialogResult.Cancel Then
                Dim fileName As String = tFD.FileName
                ' The folder is remembered before the save is tried, so it is kept even when
                ' saving fails.
                deviceSettingOpenPath = IO.Path.GetDirectoryName(fileName)
                Try
                    Dut.SaveSettingsFile(tFD.FileName)
                Catch ex As Exception
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("There was a problem saving the settings file." + vbCrLf + ex.Message + vbCrLf + "Please verify the path you have selected has write privledges and try saving the file again.",
                                        "File Save Error",
                                        MessageBoxButtons.OK,
                                        MessageBoxIcon.Error)
                    End Using
                    ' Leaving here skips the success message.
                    Exit Sub
                End Try

                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Settings file saved successfully.",
                                    "Setings File Save Completed",
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Information)
                End Using

            End If
        End If
    End Sub

    Private Sub BtnSpiAddrSearch_Click(sender As Object, e As EventArgs) Handles btnSpiAddrSearch.Click
        btnSpiAddrSearch.Enabled = False
        ' The auto-close timer stays off for the whole search. It is switched back on at the end,
        ' even after an exception, because the Catch does not leave the Sub.
        TmrAutoClose.Enabled = False
        Try
            Dim isSuppressed As Boolean = False
            OpenBoard(isSuppressed)
            ' Cleared again after OpenBoard, so the timer is off during detection whatever state
            ' OpenBoard left it in.
            TmrAutoClose.Enabled = False
            ' Handled by count: none gives an error box; one is selected automatically when it is
            ' in the address list; with several, the user is told and must choose.
            Dim addressList As List(Of Byte) = Dut.AutoDetectChipAddress()
            If addressList.Count = 0 Then
                Using New CenteredMessageBox(Me)
                    MessageBox.Show($"Unable to locate any F57xx devices on the SPI bus.{vbCrLf}Please make sure the device is powered on and all cables are connected properly.", "Error identifying device address", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Using
            ElseIf addressList.Count = 1 Then
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Found one F57xx devices on the SPI bus at address " & addressList(0).ToString, "F57xx device found", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Using
                ' Matched by decimal text; for example, address 3 is looked up as "3". An address
                ' missing from the combo list is announced but not selected.
                Dim currentIndex As Integer = cbChipAddress.Items.IndexOf(addressList(0).ToString)
                If currentIndex > -1 Then
                    ' The flag is lowered only around the assignment because SelectedIndexChanged
                    ' runs within it; CbChipAddress_SelectedIndexChanged still sets
                    ' Dut.ChipAddress but shows no dialog.
                    showAddressChangeDialog = False
                    cbChipAddress.SelectedIndex = currentIndex
                    showAddressChangeDialog = True
                End If
            Else
                Dim addressString As String = ""
                ' Joins the addresses with commas, and the Substring below drops the trailing one;
                ' for example {1, 4} gives "1,4," and then "1,4".
                For i As Integer = 0 To addressList.Count - 1
                    addressString += addressList(i).ToString & ","
                Next
                Using New CenteredMessageBox(Me)
                    MessageBox.Show($"Multiple devices detected on the SPI bus at addresses " & addressString.Substring(0, addressString.Length - 1) & $".{vbCrLf}Please select the device you wish to use.", "Multiple devices found", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Using
            End If
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Unable to search the SPI bus for device addresses." & vbCrLf & ex.Message, "Error searching device address", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
        End Try
        btnSpiAddrSearch.Enabled = True
        TmrAutoClose.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads and writes go to the chip at the chosen SPI address. A choice made by the user is announced; the SPI
    ''' search lowers showAddressChangeDialog while it selects the address it found.
    ''' </summary>
    Private Sub CbChipAddress_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbChipAddress.SelectedIndexChanged
        ' The chip address is copied into Dut even when no dialog follows.
        If IsNothing(Dut) Or cbChipAddress.SelectedIndex < 0 Then Exit Sub
        Dut.ChipAddress = Convert.ToByte(cbChipAddress.Items(cbChipAddress.SelectedIndex))
        ' GUI_DISPLAYED keeps selections made before the form is shown from raising the dialog.
        If showAddressChangeDialog And GUI_DISPLAYED Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show($"Reads and writes now go to the device at SPI address {Dut.ChipAddress}.{vbCrLf}The controls still show the previous device's values; click Read Values to update them.", "Chip address changed", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' The SPI write clock rate follows the choice; OpenBoard applies it again to a newly set up board.
    ''' </summary>
    Private Sub CbChipWriteMHz_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbChipWriteMHz.SelectedIndexChanged
        If IsNothing(Dut) Or cbChipWriteMHz.SelectedIndex < 0 Then Exit Sub
        ' InvariantCulture makes "12.5" read as 12.5 whatever decimal separator Windows uses.
        Dut.WriteFrequencyMHz = Convert.ToDouble(cbChipWriteMHz.Items(cbChipWriteMHz.SelectedIndex), CultureInfo.InvariantCulture)
    End Sub

    ''' <summary>
    ''' The SPI read clock rate follows the choice; OpenBoard applies it again to a newly set up board.
    ''' </summary>
    Private Sub CbChipReadMHz_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbChipReadMHz.SelectedIndexChanged
        If IsNothing(Dut) Or cbChipReadMHz.SelectedIndex < 0 Then Exit Sub
        ' Parsed the same way as the write rate.
        Dut.ReadFrequencyMHz = Convert.ToDouble(cbChipReadMHz.Items(cbChipReadMHz.SelectedIndex), CultureInfo.InvariantCulture)
    End Sub

    ''' <summary>
    ''' Dut takes the chosen variant with its defaults, which the device info box and the controls then show.
    ''' </summary>
    Private Sub CbChipDeviceType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbChipDeviceType.SelectedIndexChanged
        If IsNothing(Dut) Or cbChipDeviceType.SelectedIndex < 0 Then Exit Sub
        Dim device As String = cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString
        ' SetDevice comes first so that both the info text and the controls reflect the newly
        ' chosen variant.
        Dut.SetDevice(device)
        rtbDeviceInfo.Text = Dut.GetDeviceInfo(device)
        SetControlsWithClassValues()
    End Sub

    Private Sub BtnAutoDetectDevice_Click(sender As Object, e As EventArgs) Handles btnAutoDetectDevice.Click
        ' Asks the chip which variant it is and selects that variant in cbChipDeviceType, which
        ' loads its defaults.
        btnAutoDetectDevice.Enabled = False
        TmrAutoClose.Enabled = False
        ' Turning off TmrDetectNotification and restoring the default back colour ends the
        ' notification on this button; only TmrAutoClose is switched back on at the end.
        TmrDetectNotification.Enabled = False
        btnAutoDetectDevice.BackColor = Color.FromKnownColor(KnownColor.Control)
        ' Kept so a detected variant that is already selected can still be applied below.
        Dim currenDeviceIndex As Integer = cbChipDeviceType.SelectedIndex
        Try
            Dim isSuppressed As Boolean = False
            OpenBoard(isSuppressed)
            ' Cleared again after OpenBoard, as in the SPI search.
            TmrAutoClose.Enabled = False
            Dim dutEnum As F5701_DLL.F5701.F5701_DEVICE = Dut.AutoDetectDevice()
            If Not (dutEnum = F5701_DLL.F5701.F5701_DEVICE.UNKNOWN) Then
                Dim newDeviceName As String = Dut.ConvertDeviceNameToString(dutEnum)
                Dim currentIndex As Integer = cbChipDeviceType.Items.IndexOf(newDeviceName)
                If currentIndex > -1 Then
                    If currentIndex = currenDeviceIndex Then
                        ' Setting SelectedIndex to its current value raises no
                        ' SelectedIndexChanged, so the handler is called directly to reload the
                        ' defaults.
                        CbChipDeviceType_SelectedIndexChanged(sender, e)
                    Else
                        cbChipDeviceType.SelectedIndex = currentIndex
                    End If
                Else
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show($"Unable to determine the type of device on the evaluation board.{vbCrLf}Please make sure the device Is powered on, the hardware serial address matches the GUI setting,{vbCrLf}And all cables are connected properly.", "Error identifying device type", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Using
                End If
            Else
                Using New CenteredMessageBox(Me)
                    MessageBox.Show($"Unable to determine the type of device on the evaluation board.{vbCrLf}Please make sure the device Is powered on, the hardware serial address matches the GUI setting,{vbCrLf}And all cables are connected properly.", "Error identifying device type", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Using
            End If
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Unable to detect the device type." & vbCrLf & ex.Message, "Error identifying device type", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
        End Try
        ' The button and timer come back after a failure too, because the Catch does not leave the
        ' method.
        TmrAutoClose.Enabled = True
        btnAutoDetectDevice.Enabled = True
    End Sub

    Private Sub TbBasicAdcOffsetTemp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbBasicAdcOffsetTemp.KeyPress, tbBasicAdcSlopeTemp.KeyPress, tbBasicAdcC0PDet.KeyPress, tbBasicAdcP0PDet.KeyPress
        ' Allows only '-' (45), '.' (46), the digits 48–57 and backspace (8). Everything else is
        ' swallowed, including ',' and 'e', and the control characters that Ctrl+C and Ctrl+V
        ' produce.
        Dim KeyAscii As Int32 = Asc(e.KeyChar)
        If ((KeyAscii > 44 And KeyAscii < 47) Or (KeyAscii > 47 And KeyAscii < 58) Or KeyAscii = 8) = False Then e.Handled = True
    End Sub

    Private Sub TbBasicAdcOffsetTemp_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles tbBasicAdcSlopeTemp.Validating, tbBasicAdcOffsetTemp.Validating, tbBasicAdcP0PDet.Validating, tbBasicAdcC0PDet.Validating
        ' sender is taken as a TextBoxEx, so only boxes of that type can use this handler.
        Dim tTB As TextBoxEx = sender
        Dim myDbl As Double = 0.0
        ' Parsed with InvariantCulture, so '.' is the decimal point. "2.5" passes, while "2.5.1"
        ' or a lone "-" fails.
        If Double.TryParse(tTB.Text, NumberStyles.Any, CultureInfo.InvariantCulture, myDbl) = False Then
            Using New CenteredMessageBox(Me)
                ' The text is selected so the user's next typing replaces it.
                tTB.SelectAll()
                MessageBox.Show($"Please check the data entered. It Is Not in the correct format.", "Invalid data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Cancel keeps the focus in the box until the text parses.
                e.Cancel = True
            End Using
        End If
    End Sub

    Private Sub TrkGainLutIndex_ValueChanged(sender As Object, e As EventArgs) Handles trkGainLutIndex.ValueChanged
        ' Sends the index only after start-up, outside sync rewiring, and only when
        ' chkGainLutAutoSend is checked; otherwise moving the trackbar only moves it.
        If GUI_DISPLAYED And Not GUI_STARTING_UP And Not CONTROL_CHANGED_VALUE Then
            If chkGainLutAutoSend.Checked Then
                BtnGainLutUpdateNow_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub BtnGainLutUpdateNow_Click(sender As Object, e As EventArgs) Handles btnGainLutUpdateNow.Click
        ' Even a click on the button does nothing until the form is shown and start-up has
        ' finished.
        If GUI_DISPLAYED And Not GUI_STARTING_UP Then
            If Not IsNothing(Dut) Then
                Try
                    Dim isSuppressed As Boolean = False
                    OpenBoard(isSuppressed)
                    ' get trackbar data
                    Dim gainLutNumber As Byte = trkGainLutIndex.Value
                    ' The board has already been opened at this point, so a missing gainLut ends
                    ' the handler after OpenBoard without sending anything.
                    If IsNothing(gainLut) Then
                        Exit Sub
                    End If
                    Dim Rx_Tx As F5701_DLL.F5701.LUT_TXRX
                    ' The direction comes from the LUT entry at the trackbar index, and the label
                    ' shows it in words.
                    If gainLut.GetLookupTableFeEntry(CByte(trkGainLutIndex.Value)).IsRx = True Then
                        Rx_Tx = F5701_DLL.F5701.LUT_TXRX.RX
                        lblLutEntryTxRx.Text = "RECEIVE"
                    Else
                        Rx_Tx = F5701_DLL.F5701.LUT_TXRX.TX
                        lblLutEntryTxRx.Text = "TRANSMIT"
                    End If
                    Dim chipAddress As Byte = Convert.ToByte(cbChipAddress.Items(cbChipAddress.SelectedIndex))

                    ' The local write goes to the selected chip address, while the global call
                    ' takes no chip address. Both load immediately; the global one has subarray
                    ' selection off and no LUT increment.
                    If rbGainLutLocal.Checked Then
                        Dut.WriteLocalFastGainSwitching(gainLutNumber, Rx_Tx, F5701_DLL.F5701.LUT_LATCH_ENABLE.IMMEDIATE_LOAD, chipAddress)
                        logBitFieldObj.SetFastBeamLocalLogEntry(LogWindow.ReadWriteEnum.WRITE, CInt(chipAddress), gainLutNumber)
                    Else
                        Dut.WriteGlobalFastGainSwitching(gainLutNumber, Rx_Tx, F5701_DLL.F5701.LUT_LATCH_ENABLE.IMMEDIATE_LOAD, F5701_DLL.F5701.SUBARRAY_ENABLE.DISABLED, 0, F5701_DLL.F5701.TOGGLE_ENABLE.NO_LUT_INCREMENT)
                        logBitFieldObj.SetFastBeamGlobalLogEntry(LogWindow.ReadWriteEnum.WRITE, gainLutNumber)
                    End If
                    ToolStripProgressBar.Maximum = 100
                    ' Set to 98 of 100 before UpdateProgressBar runs.
                    ToolStripProgressBar.Value = 98
                    ' Invoke called from the UI thread runs the delegate at once, before the next
                    ' line.
                    Invoke(Sub()
                               UpdateProgressBar()
                           End Sub)
                    ToolStripSentLabel.ForeColor = Color.Black
                    ToolStripSentLabel.Text = "Gain LUT Index Programmed!"
                    If TmrProgressBarClear.Enabled Then TmrProgressBarClear.Enabled = False
                    ' Turning the timer off and on again restarts its interval, so the status text
                    ' stays for a full period after each send.
                    TmrProgressBarClear.Enabled = True
                    If Not GAIN_LUT_COMMAND_EXECUTED Then GAIN_LUT_COMMAND_EXECUTED = True
                    ' When chkGainLutReadSRAM is checked, the table is refreshed from SRAM for the
                    ' same direction that was just sent.
                    If chkGainLutReadSRAM.Checked Then UpdateGainSelectionGainLutTableFromSRAM(Rx_Tx)
                Catch ex As Exception
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Unable to program the Gain LUT index." & vbCrLf & ex.Message, "Error programming Gain LUT index", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        ' Runs after the user dismisses the error box, because MessageBox.Show is
                        ' modal.
                        ResetFtdiBoardSyncGui()
                    End Using
                End Try
            End If
        End If
    End Sub

    Private Sub ProgramGainLutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProgramGainLutToolStripMenuItem.Click
        ' Hands the whole menu action to WriteGainLutTableContinuous.
        WriteGainLutTableContinuous()
    End Sub

    ''' <summary>
    ''' Presets menu: Standby sets STANDBY; the others put TRX under register control, leave standby, select the LO
    ''' multiplier (2X or 4X), enable the LO, choose transmit or receive (and the receive path) and enable the paths.
    ''' Each field goes through its control, so it is written to the chip and shown.
    ''' </summary>
    Private Sub PresetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StandbyPresetToolStripMenuItem.Click,
        Transmit2xPresetToolStripMenuItem.Click, Transmit4xPresetToolStripMenuItem.Click, Receive2xPresetToolStripMenuItem.Click,
        Receive4xPresetToolStripMenuItem.Click, ReceivePath22xPresetToolStripMenuItem.Click, ReceivePath24xPresetToolStripMenuItem.Click
        If sender Is StandbyPresetToolStripMenuItem Then
            ' Standby sets only STANDBY to 1 and leaves every other field as it was.
            UpdateControlAndHardware(chkLblCtrlCfgStandby, 1)
            Exit Sub
        End If
        ' Decoded from the sender. For example, ReceivePath24x gives transmit False, lo4x True and
        ' path2 True, which writes TRX_SEL 0, STANDBY 0, LO_SEL 1, LO_EN 1, RX_SEL 1, TRn 0 and
        ' TRX_EN 1 in that order.
        Dim transmit As Boolean = sender Is Transmit2xPresetToolStripMenuItem Or sender Is Transmit4xPresetToolStripMenuItem
        Dim lo4x As Boolean = sender Is Transmit4xPresetToolStripMenuItem Or sender Is Receive4xPresetToolStripMenuItem Or sender Is ReceivePath24xPresetToolStripMenuItem
        Dim path2 As Boolean = sender Is ReceivePath22xPresetToolStripMenuItem Or sender Is ReceivePath24xPresetToolStripMenuItem
        UpdateControlAndHardware(chkLblCtrlCfgTrxSel, 0)
        UpdateControlAndHardware(chkLblCtrlCfgStandby, 0)
        UpdateControlAndHardware(chkLblCtrlCfgLoSel, If(lo4x, 1, 0))
        UpdateControlAndHardware(chkLblCtrlCfgLoEn, 1)
        ' Receive presets set the receive path; transmit presets leave it at its previous value.
        If Not transmit Then UpdateControlAndHardware(chkLblRxSel, If(path2, 1, 0))
        UpdateControlAndHardware(chkLblCtrlCfgTrn, If(transmit, 1, 0))
        ' The paths are enabled last, after direction and LO settings are in place.
        UpdateControlAndHardware(chkCtrlCfgTrxEn, 1)
    End Sub

End Class
