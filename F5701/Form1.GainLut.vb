' Drives the gain lookup table pages of the main form. Entries come either from the in-memory
' table gainLut or, for the fast-gain controls, from the chip's LUT memory, and they are shown in
' three control sets: fast-gain, LUT editor and direct entry. Edited entries are saved back into
' gainLut. Single entries or the whole table are written to the chip at the address selected in
' cbChipAddress through Dut, and hardware paths first check Dut and gainLut and call OpenBoard.
' Any direct or activated entry write sets GAIN_LUT_COMMAND_EXECUTED, which
' TabPageBasicControl_Enter later uses to offer resetting the basic control pages from device
' defaults.
Imports System.IO
Imports System.Runtime.CompilerServices
Imports System.Threading
Imports F5701_DLL
Imports F5701_DLL.F5701

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns LUT editor editing on or off. All field boxes are enabled first. The values are then
    ''' reloaded from gainLut at the edited index, which drops unsaved edits. The receive/transmit
    ''' handler runs last, so it narrows the enabled set to the boxes that apply to the entry's
    ''' direction.
    ''' </summary>
    Private Sub ChkGainLutEditEn_CheckedChanged(sender As Object, e As EventArgs) Handles chkSramEditEn.CheckedChanged
        Dim enabled As Boolean = chkSramEditEn.Checked
        nudSramEditVga2Ctrl.Enabled = enabled
        nudSramEditVga1Ctrl.Enabled = enabled
        chkSramEditVgaSw3p5.Enabled = enabled
        chkSramEditVgaSw0p25.Enabled = enabled
        nudSramEditVga1Rtune.Enabled = enabled
        chkLblSramEditVga1PtPt2.Enabled = enabled
        nudSramEditFeLna2Fb.Enabled = enabled
        nudSramEditFeLna2Gain.Enabled = enabled
        nudSramEditFeLna1Gain.Enabled = enabled
        nudSramEditFeVga2Bias.Enabled = enabled
        nudSramEditFeVga1Bias.Enabled = enabled
        nudSramEditFeRfVgaGain.Enabled = enabled
        chkLblSramEditFeVga2PtPt2.Enabled = enabled
        btnLutEditCancel.Enabled = enabled
        UpdateLutEditGainLutTable()
        ' Called directly because reloading may leave the radio buttons unchanged and so raise no
        ' CheckedChanged. This keeps the enabled boxes in step with the new editing state.
        RbSramEditVgaRx_CheckedChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Receive or transmit entry: while editing, a receive entry takes the LNA boxes and a transmit entry the
    ''' RTUNE, PT_PT2 and RF VGA boxes, as LutEntryRxFe/RxVga and LutEntryTxFe/TxVga hold them.
    ''' </summary>
    Private Sub RbSramEditVgaRx_CheckedChanged(sender As Object, e As EventArgs) Handles rbSramEditVgaRx.CheckedChanged, rbSramEditVgaTx.CheckedChanged
        Dim isRx As Boolean = rbSramEditVgaRx.Checked
        Dim enabled As Boolean = chkSramEditEn.Checked
        ' Each of these seven boxes is enabled only when editing is on and the direction matches;
        ' with editing off all seven stay disabled whatever the direction.
        nudSramEditFeLna2Fb.Enabled = enabled And isRx
        nudSramEditFeLna2Gain.Enabled = enabled And isRx
        nudSramEditFeLna1Gain.Enabled = enabled And isRx
        nudSramEditVga1Rtune.Enabled = enabled And Not isRx
        chkLblSramEditVga1PtPt2.Enabled = enabled And Not isRx
        nudSramEditFeRfVgaGain.Enabled = enabled And Not isRx
        chkLblSramEditFeVga2PtPt2.Enabled = enabled And Not isRx
    End Sub

    ''' <summary>
    ''' Moving the editor index reloads the editor fields from gainLut, so edits not yet saved for
    ''' the previous index are discarded.
    ''' </summary>
    Private Sub NudGainLutEditIdx_ValueChanged(sender As Object, e As EventArgs) Handles trkSramEditLutIndex.ValueChanged
        UpdateLutEditGainLutTable()

    End Sub

    ''' <summary>
    ''' Refreshes the direct-entry controls from gainLut at the new index. With auto-send checked
    ''' they are then written straight to the SET registers, so moving the index programs the chip
    ''' at each step.
    ''' </summary>
    Private Sub TrkRegisterLutIndex_ValueChanged(sender As Object, e As EventArgs) Handles trkRegisterLutIndex.ValueChanged
        UpdateDirectGainLutTable()
        If chkDirectAutoSend.Checked Then UpdateDirectEntry()

    End Sub

    ''' <summary>
    ''' Writes the direct-entry controls as they stand, including hand edits made after the index
    ''' last changed.
    ''' </summary>
    Private Sub BtnDirectUpdateNow_Click(sender As Object, e As EventArgs) Handles btnDirectUpdateNow.Click
        UpdateDirectEntry()
    End Sub

    ''' <summary>
    ''' Reads the LUT register from the chip and shows LUT_PTR and LUT_TRN in their controls, without writing them
    ''' back.
    ''' </summary>
    Private Sub BtnLutRegisterRead_Click(sender As Object, e As EventArgs) Handles btnLutRegisterRead.Click
        ' Nothing is read without a device object. The value in checkBoard after OpenBoard is not
        ' inspected here.
        If IsNothing(Dut) Then Exit Sub
        Dim checkBoard As Boolean = False
        OpenBoard(checkBoard)
        Dim chipAddress As Integer = Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex))
        Try
            ' Fields are read and shown in turn. An exception ends the loop, so a failure on
            ' LUT_PTR leaves LUT_TRN unread.
            For Each fieldName In {"LUT_PTR", "LUT_TRN"}
                ShowFieldReadFromDevice(fieldName, chipAddress)
            Next
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                ' The inner exception's message is shown when there is one, otherwise the outer
                ' message.
                MessageBox.Show("Exception in reading hardware" & vbCrLf & If(IsNothing(ex.InnerException), ex.Message, ex.InnerException.Message))
            End Using
        End Try
    End Sub

    ''' <summary>
    ''' Loads the fast-gain controls from the chip's LUT memory at trkGainLutIndex for the given
    ''' direction, reading the FE and VGA halves separately. Unlike the other two refresh methods it
    ''' reads the device rather than gainLut, but gainLut must still be loaded for it to run.
    ''' </summary>
    Private Sub UpdateGainSelectionGainLutTableFromSRAM(ByRef TxRx As LUT_TXRX)
        If IsNothing(Dut) Then Exit Sub
        If IsNothing(gainLut) Then Exit Sub

        Dim fe As LutEntryFe
        Dim vga As LutEntryVga
        Dim idx As Byte = trkGainLutIndex.Value
        ' The combo item is assigned to a Byte by implicit conversion, so it must hold a value
        ' from 0 to 255.
        Dim addr As Byte = cbChipAddress.Items(cbChipAddress.SelectedIndex)

        ' Receive reads the Rx FE and VGA structures; any other value reads the Tx ones.
        If TxRx = LUT_TXRX.RX Then
            fe = Dut.ReadLocalLut_RxFeStruct(idx, addr)
            vga = Dut.ReadLocalLut_RxVgaStruct(idx, addr)
        Else
            fe = Dut.ReadLocalLut_TxFeStruct(idx, addr)
            vga = Dut.ReadLocalLut_TxVgaStruct(idx, addr)
        End If


        ' Numeric fields go through Convert.ToDecimal and flags through Convert.ToBoolean, where 0
        ' gives False and any nonzero value gives True. A value outside a NumericUpDown's Minimum
        ' to Maximum range throws ArgumentOutOfRangeException.
        nudFastGainVga2Ctrl.Value = Convert.ToDecimal(vga.Vga2CtrlValue)
        nudFastGainVga1Ctrl.Value = Convert.ToDecimal(vga.Vga1CtrlValue)
        chkLblFastGainVgaSw3p5.Checked = Convert.ToBoolean(vga.VgaSw3p5Value)
        chkLblFastGainVgaSw0p25.Checked = Convert.ToBoolean(vga.VgaSw0p25Value)
        nudFastGainVga1RTune.Value = Convert.ToDecimal(vga.Vga1RtuneValue)
        chkLblFastGainVga1PtPt2.Checked = Convert.ToBoolean(vga.Vga1PtPt2Value)
        nudFastGainLna2FB.Value = Convert.ToDecimal(fe.Lna2FbValue)
        nudFastGainLna2Gain.Value = Convert.ToDecimal(fe.Lna2GainValue)
        nudFastGainLna1Gain.Value = Convert.ToDecimal(fe.Lna1GainValue)
        nudFastGainVga2Bias.Value = Convert.ToDecimal(fe.Vga2BiasValue)
        nudFastGainVga1Bias.Value = Convert.ToDecimal(fe.Vga1BiasValue)
        nudFastGainRfVgaGain.Value = Convert.ToDecimal(fe.RfVgaGainValue)
        chkLblFastGainVga2PtPt2.Checked = Convert.ToBoolean(fe.Vga2PtPt2Value)

    End Sub

    ''' <summary>
    ''' Fills the LUT editor from gainLut at trkSramEditLutIndex, taking the FE and VGA halves from
    ''' the same index.
    ''' </summary>
    Private Sub UpdateLutEditGainLutTable()
        If IsNothing(Dut) Then Exit Sub
        If IsNothing(gainLut) Then Exit Sub

        Dim fe As LutEntryFe = gainLut.GetLookupTableFeEntry(trkSramEditLutIndex.Value)
        Dim vga As LutEntryVga = gainLut.GetLookupTableVgaEntry(trkSramEditLutIndex.Value)

        nudSramEditVga2Ctrl.Value = Convert.ToDecimal(vga.Vga2CtrlValue)
        nudSramEditVga1Ctrl.Value = Convert.ToDecimal(vga.Vga1CtrlValue)
        chkSramEditVgaSw3p5.Checked = Convert.ToBoolean(vga.VgaSw3p5Value)
        chkSramEditVgaSw0p25.Checked = Convert.ToBoolean(vga.VgaSw0p25Value)
        nudSramEditVga1Rtune.Value = Convert.ToDecimal(vga.Vga1RtuneValue)
        chkLblSramEditVga1PtPt2.Checked = Convert.ToBoolean(vga.Vga1PtPt2Value)
        nudSramEditFeLna2Fb.Value = Convert.ToDecimal(fe.Lna2FbValue)
        nudSramEditFeLna2Gain.Value = Convert.ToDecimal(fe.Lna2GainValue)
        nudSramEditFeLna1Gain.Value = Convert.ToDecimal(fe.Lna1GainValue)
        nudSramEditFeVga2Bias.Value = Convert.ToDecimal(fe.Vga2BiasValue)
        nudSramEditFeVga1Bias.Value = Convert.ToDecimal(fe.Vga1BiasValue)
        nudSramEditFeRfVgaGain.Value = Convert.ToDecimal(fe.RfVgaGainValue)
        chkLblSramEditFeVga2PtPt2.Checked = Convert.ToBoolean(fe.Vga2PtPt2Value)

        ' Direction comes from the FE half only. Checking a radio button raises
        ' RbSramEditVgaRx_CheckedChanged when its state changes, which updates which boxes are
        ' enabled.
        If fe.IsRx Then
            lblLutEditTxRx.Text = "RECEIVE"
            rbSramEditVgaRx.Checked = True
        Else
            lblLutEditTxRx.Text = "TRANSMIT"
            rbSramEditVgaTx.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Fills the direct-entry controls from gainLut at trkRegisterLutIndex. It only displays
    ''' values; writing is left to UpdateDirectEntry.
    ''' </summary>
    Private Sub UpdateDirectGainLutTable()
        If IsNothing(Dut) Then Exit Sub
        If IsNothing(gainLut) Then Exit Sub
        Dim fe As LutEntryFe = gainLut.GetLookupTableFeEntry(trkRegisterLutIndex.Value)
        Dim vga As LutEntryVga = gainLut.GetLookupTableVgaEntry(trkRegisterLutIndex.Value)

        nudDirectVga2Ctrl.Value = Convert.ToDecimal(vga.Vga2CtrlValue)
        nudDirectVga1Ctrl.Value = Convert.ToDecimal(vga.Vga1CtrlValue)
        chkDirectVgaSw3p5.Checked = Convert.ToBoolean(vga.VgaSw3p5Value)
        chkDirectVgaSw0p25.Checked = Convert.ToBoolean(vga.VgaSw0p25Value)
        nudDirectVga1Rtune.Value = Convert.ToDecimal(vga.Vga1RtuneValue)
        chkDirectVga1PtPt2.Checked = Convert.ToBoolean(vga.Vga1PtPt2Value)
        nudDirectFeLna2FB.Value = Convert.ToDecimal(fe.Lna2FbValue)
        nudDirectFeLna2Gain.Value = Convert.ToDecimal(fe.Lna2GainValue)
        nudDirectFeLna1Gain.Value = Convert.ToDecimal(fe.Lna1GainValue)
        nudDirectFeVga2Bias.Value = Convert.ToDecimal(fe.Vga2BiasValue)
        nudDirectFeVga1Bias.Value = Convert.ToDecimal(fe.Vga1BiasValue)
        nudDirectFeRfVgaGain.Value = Convert.ToDecimal(fe.RfVgaGainValue)
        chkDirectFeVga2PtPt2.Checked = Convert.ToBoolean(fe.Vga2PtPt2Value)

        ' The label follows the FE half's direction, the same flag UpdateDirectEntry uses when it
        ' writes.
        If fe.IsRx Then
            lblDirectTxRx.Text = "RECEIVE"
        Else
            lblDirectTxRx.Text = "TRANSMIT"
        End If

    End Sub

    ''' <summary>
    ''' Writes the whole table to the chip in two passes. Every VGA entry from 0 to LutVgaSize-1
    ''' goes first, then every FE entry from 0 to LutFeSize-1. Each entry goes to the Rx or Tx write
    ''' according to its own IsRx flag.
    ''' </summary>
    Public Sub WriteGainLutTableContinuous()
        If IsNothing(Dut) Then Exit Sub
        If IsNothing(gainLut) Then Exit Sub
        ' No write is attempted without a USB adapter.
        If Not VALID_ADAPTER_CONNECTED Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("No USB Interface adapter Is present." + vbCrLf + "Readback will be cancelled", "No USB Interface Adapter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If

        Dim success As Boolean = False
        OpenBoard(success)
        Dim writeFailed As Boolean = False

        Try
            ' Both timers are stopped while the writes run and restarted at the end, whether the
            ' writes succeed or fail.
            TmrProgressBarClear.Enabled = False
            ToolStripSentLabel.Text = "Programming Gain LUT Data..."
            ToolStripSentLabel.ForeColor = Color.Black
            ' DoEvents lets the new status text repaint before the blocking writes begin.
            Application.DoEvents()
            ToolStripProgressBar.Value = 0
            ToolStripProgressBar.Minimum = 0
            ToolStripProgressBar.Step = 1
            ToolStripProgressBar.Maximum = 256
            TmrAutoClose.Enabled = False

            ' The address is converted once here and reused for every write in both passes.
            Dim local_address As Byte = Convert.ToByte(cbChipAddress.Items(cbChipAddress.SelectedIndex))
            For index As Byte = 0 To (gainLut.LutVgaSize - 1)
                Dim vgaData As LutEntryVga = gainLut.GetLookupTableVgaEntry(index)
                If vgaData.IsRx Then
                    Dut.WriteLutRxVGAEntry(index, vgaData, local_address)
                Else
                    Dut.WriteLutTxVGAEntry(index, vgaData, local_address)
                End If
                ' Invoke runs the delegate on the form's thread and waits for it, so the progress
                ' update completes before the next entry is written.
                Me.Invoke(Sub()
                              UpdateProgressBar()
                          End Sub)

            Next
            Application.DoEvents()

            For index As Byte = 0 To (gainLut.LutFeSize - 1)
                Dim feData As LutEntryFe = gainLut.GetLookupTableFeEntry(index)
                If feData.IsRx Then
                    Dut.WriteLutRxFeEntry(index, feData, local_address)
                Else
                    Dut.WriteLutTxFeEntry(index, feData, local_address)
                End If
                Me.Invoke(Sub()
                              UpdateProgressBar()
                          End Sub)

            Next
            Application.DoEvents()
        Catch ex As Exception
            ' writeFailed stops the code after the Try from reporting success. Entries after the
            ' failing one are not written, because the exception leaves the loop.
            writeFailed = True
            ' When there is an inner exception, its message is logged (after RemoveTextUpToColon)
            ' and shown; otherwise the outer message is used the same way.
            If Not IsNothing(ex.InnerException) Then
                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Exception in writing Gain LUT entry to hardware" + vbNewLine + ex.InnerException.Message)
                    ResetFtdiBoardSyncGui()
                End Using
            Else
                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Exception in writing Gain LUT entry to hardware" + vbNewLine + ex.Message)
                    ResetFtdiBoardSyncGui()
                End Using
            End If
        End Try

        ' Forced to full after the loops only when every write completed.
        If Not writeFailed Then
            ToolStripProgressBar.Value = 256
            Me.Invoke(Sub()
                          UpdateProgressBar()
                      End Sub)
            ToolStripSentLabel.Text = "Gain LUT Data Programmed!"
        Else
            ToolStripSentLabel.Text = "Gain LUT Data programming failed."
        End If
        ToolStripSentLabel.ForeColor = Color.Black
        ' Turning the timer off and back on restarts its interval, so the final status text gets
        ' the full period before clearing.
        If TmrProgressBarClear.Enabled Then TmrProgressBarClear.Enabled = False
        TmrProgressBarClear.Enabled = True
        Me.Invoke(Sub()
                      UpdateTaskBar()
                  End Sub)
        TmrAutoClose.Enabled = True

    End Sub

    ''' <summary>
    ''' Writes table indexes 0 to 127, pairing the FE and VGA halves at each index. Each half goes
    ''' to its Rx or Tx write by its own IsRx flag. A 1 ms sleep follows each write, and each index
    ''' is logged and reported to the progress bar.
    ''' </summary>
    Public Sub WriteGainLutTable()
        If IsNothing(Dut) Then Exit Sub
        If IsNothing(gainLut) Then Exit Sub
        If Not VALID_ADAPTER_CONNECTED Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("No USB Interface adapter Is present." + vbCrLf + "Readback will be cancelled", "No USB Interface Adapter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If

        Dim success As Boolean = False
        OpenBoard(success)
        Dim writeFailed As Boolean = False

        TmrProgressBarClear.Enabled = False
        ' v is both the last index written and the bar's Maximum. The loop runs from 0 to v
        ' inclusive, which is 128 indexes.
        Dim v As Integer = 127
        ToolStripProgressBar.Value = 0
        ToolStripProgressBar.Minimum = 0
        ToolStripProgressBar.Step = 1
        ToolStripProgressBar.Maximum = v
        TmrAutoClose.Enabled = False

        Try
            ' gainLut was already checked on entry, so this test only repeats it.
            If Not IsNothing(gainLut) Then

                For l As Byte = 0 To CByte(v)
                    Dim feData As LutEntryFe = gainLut.GetLookupTableFeEntry(l)
                    Dim vgaData As LutEntryVga = gainLut.GetLookupTableVgaEntry(l)
                    If feData.IsRx Then
                        ' The chip address is converted again from the combo item on every write
                        ' rather than once before the loop.
                        Dut.WriteLutRxFeEntry(l, feData, Convert.ToByte(cbChipAddress.Items(cbChipAddress.SelectedIndex)))
                    Else
                        Dut.WriteLutTxFeEntry(l, feData, Convert.ToByte(cbChipAddress.Items(cbChipAddress.SelectedIndex)))

                    End If

                    ' A 1 ms pause separates each register write from the next one.
                    Thread.Sleep(1)
                    If vgaData.IsRx Then
                        Dut.WriteLutRxVGAEntry(l, vgaData, Convert.ToByte(cbChipAddress.Items(cbChipAddress.SelectedIndex)))
                    Else
                        Dut.WriteLutTxVGAEntry(l, vgaData, Convert.ToByte(cbChipAddress.Items(cbChipAddress.SelectedIndex)))
                    End If

                    Thread.Sleep(1)
                    ' One log entry per index, recorded only after both halves were written.
                    logBitFieldObj.AddFastBeamLocalLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), l)
                    Me.Invoke(Sub()
                                  UpdateProgressBar()
                              End Sub)
                    ' DoEvents keeps the window responsive through the 128-index loop.
                    Application.DoEvents()
                Next

            End If

        Catch ex As Exception
            writeFailed = True
            If Not IsNothing(ex.InnerException) Then
                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Exception in writing Gain LUT entry to hardware" + vbNewLine + ex.InnerException.Message)
                    ResetFtdiBoardSyncGui()
                End Using
            Else
                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Exception in writing Gain LUT entry to hardware" + vbNewLine + ex.Message)
                    ResetFtdiBoardSyncGui()
                End Using
            End If
        End Try

        ' Also reached after the Catch, so the status text and timers are set after a
        ' failed write too.
        Me.Invoke(Sub()
                      UpdateProgressBar()
                  End Sub)
        If Not writeFailed Then
            ToolStripSentLabel.Text = "Gain LUT Data Programmed!"
        Else
            ToolStripSentLabel.Text = "Gain LUT Data programming failed."
        End If
        ToolStripSentLabel.ForeColor = Color.Black
        If TmrProgressBarClear.Enabled Then TmrProgressBarClear.Enabled = False
        TmrProgressBarClear.Enabled = True
        Me.Invoke(Sub()
                      UpdateTaskBar()
                  End Sub)
        TmrAutoClose.Enabled = True

    End Sub

    ''' <summary>
    ''' Lets the user pick a CSV gain table. The chosen folder is kept in gainLutOpenPath for the
    ''' next dialog, even when the load then fails.
    ''' </summary>
    Private Sub OpenGainLutMenuItem_Click(sender As Object, e As EventArgs) Handles OpenGainLutMenuItem.Click
        Dim fileDialog As New System.Windows.Forms.OpenFileDialog With {
            .CheckFileExists = False,
            .AddExtension = True,
            .CheckPathExists = True,
            .Filter = "CSV Files (*.csv)|*.csv",
            .DefaultExt = ".csv",
            .SupportMultiDottedExtensions = True,
            .ValidateNames = True,
            .Title = "Select the Gain LUT file to load:",
            .InitialDirectory = gainLutOpenPath
        }

        ' Any result other than Cancel is treated as a chosen file.
        If fileDialog.ShowDialog() <> DialogResult.Cancel Then
            Dim FileName As String = fileDialog.FileName
            gainLutOpenPath = System.IO.Path.GetDirectoryName(FileName)
            Try
                ' gainLut is replaced only when the new table loaded; on failure the
                ' previously loaded table stays in use.
                Dim loadedLut As New F57xx_GainLut(FileName, Me)
                ' An empty LutFileName after construction counts as a failed load: the previous
                ' table stays and no success message is shown.
                If loadedLut.LutFileName = "" Then Exit Try
                gainLut = loadedLut
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Gain lookup table loaded successfully.", "Gain lookup table load completed", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Using
            Catch ex As Exception
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Unable to load the Gain lookup table file for the device selected." + vbNewLine + defaultGainLutPath +
                                    "Please make sure the file Is present.  Please restore the file Or reinstall the software." + vbNewLine + "The application will now exit.")
                End Using


            End Try
        End If

    End Sub

    ''' <summary>
    ''' Runs on every main tab change and returns unless the gain LUT tab is now selected. The
    ''' Include Gain LUT Data warning only informs; the inner LUT page is refreshed either way.
    ''' </summary>
    Private Sub TabPageGainLUT_Enter(sender As Object, e As EventArgs) Handles tabMainForm.SelectedIndexChanged
        If Not tabMainForm.SelectedTab.Name = tabPageGainLUT.Name Then Exit Sub
        If Not chkIncludeGainLUT.Checked Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("The 'Include Gain LUT Data' control is not currently checked." + vbNewLine +
                            "(Bottom of this GUI)." + vbNewLine +
                            "To use the Gain LUT, check 'Include Gain LUT Data' then click " + vbNewLine +
                            "'Program Recommended Values' Or use the 'Control' Menu" + vbNewLine +
                            "and select 'Program Gain Lookup Table' to load the device.", "Gain Lookup Table", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Using

        End If
        ' Only the direct-entry and editor pages are refreshed; any other inner page is left as it
        ' is.
        Select Case tabControlLut.SelectedTab.Name
            Case tabPageLutDirectEntry.Name
                UpdateDirectGainLutTable()
            Case tabPageLutEditor.Name
                UpdateLutEditGainLutTable()
        End Select

    End Sub


    ''' <summary>
    ''' Refreshes whichever inner LUT page became selected, in the same way as the main-tab handler.
    ''' </summary>
    Private Sub TabPageLuts_Enter(sender As Object, e As EventArgs) Handles tabControlLut.SelectedIndexChanged
        Select Case tabControlLut.SelectedTab.Name
            Case tabPageLutDirectEntry.Name
                UpdateDirectGainLutTable()
            Case tabPageLutEditor.Name
                UpdateLutEditGainLutTable()
        End Select

    End Sub
    ''' <summary>
    ''' Runs when the basic Rx or Tx VGA/FE page is entered after a gain LUT write has left those
    ''' controls out of step with the chip. On Yes, each control is set through
    ''' UpdateControlAndHardware to the device type's default register value. On No, the flag is
    ''' only cleared, so the question is not asked again until the next LUT write.
    ''' </summary>
    Private Sub TabPageBasicControl_Enter(sender As Object, e As EventArgs) Handles tabRxVgaFeSet.Enter,
    tabTxVgaFeSet.Enter

        If Not GAIN_LUT_COMMAND_EXECUTED Then Exit Sub


        Dim testresult As DialogResult = DialogResult.None
        Using New CenteredMessageBox(Me)
            testresult = MessageBox.Show("The controls on this page are now out of sync with device" + vbNewLine +
                                         "programmed state as Gain LUT mode has been used." + vbNewLine +
                                         "Do you want to program the controls to re-sync with" + vbNewLine +
                                         "the Device-under-test (recommended)?", "Controls out of sync warning", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        End Using

        If testresult = Windows.Forms.DialogResult.No Then
            GAIN_LUT_COMMAND_EXECUTED = False
            Exit Sub
        End If

        ' Defaults are picked from the text of the selected device type.
        Dim defaultReg As Dictionary(Of String, UShort) = Nothing


        ' Tests run in order on substrings of the device type text. The second test excludes names
        ' containing the H6H marker: those also contain the H6 marker and would otherwise take the
        ' H6 defaults instead of reaching their own branch.
        If cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("5701ZL_H8") Then
            defaultReg = Dut.GetDeviceDefaultsF5701ZL_H8()
        ElseIf cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("5701ZL_H6") AndAlso Not cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("5701ZL_H6H") Then
            defaultReg = Dut.GetDeviceDefaultsF5701ZL_H6()
        ElseIf cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("5701ZL_L8") Then
            defaultReg = Dut.GetDeviceDefaultsF5701ZL_L8()
        ElseIf cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("5701ZL_L6") Then
            defaultReg = Dut.GetDeviceDefaultsF5701ZL_L6()
        ElseIf cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("5701ZL_H6H") Then
            defaultReg = Dut.GetDeviceDefaultsF5701ZL_H6H()
        Else
            ' An unmatched type ends the method with the flag still set, so the prompt returns the
            ' next time one of these pages is entered.
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Unkown device type.  Please contact your Elmerex FAE for assistance.")
            End Using
            Exit Sub
        End If
        ' Every key must exist in the returned dictionary, or a KeyNotFoundException is thrown.
        ' Transmit fields are set first, then receive fields.
        UpdateControlAndHardware(trkTxFeRfVgaGain, defaultReg("pvt_TX_RFVGA_GAIN"))
        UpdateControlAndHardware(chkTxFeVga2PtPt2, defaultReg("pvt_TXVGA2_PT_PT2"))
        UpdateControlAndHardware(trkTxFeVga2Bias, defaultReg("pvt_TXVGA2_BIAS"))
        UpdateControlAndHardware(trkTxFeVga1Bias, defaultReg("pvt_TXVGA1_BIAS"))
        UpdateControlAndHardware(trkTxVgaVga1RTune, defaultReg("pvt_TXVGA1_RTUNE"))
        UpdateControlAndHardware(chkTxVgaVga1PtPt2, defaultReg("pvt_TXVGA1_PT_PT2"))
        UpdateControlAndHardware(trkTxVgaVga2Ctrl, defaultReg("pvt_TXVGA2_CTRL"))
        UpdateControlAndHardware(trkTxVgaVga1Ctrl, defaultReg("pvt_TXVGA1_CTRL"))
        UpdateControlAndHardware(chkTxVgaVgaSw3p5, defaultReg("pvt_TXVGA_SW_3P5"))
        UpdateControlAndHardware(chkTxVgaVgaSw0p25, defaultReg("pvt_TXVGA_SW_0P25"))
        UpdateControlAndHardware(nudFeRxLna2Fb, defaultReg("pvt_RX_LNA2_FB"))
        UpdateControlAndHardware(trkFeRxLna2Gain, defaultReg("pvt_RX_LNA2_GAIN"))
        UpdateControlAndHardware(cbFeRxLna1Gain, defaultReg("pvt_RX_LNA1_GAIN"))
        UpdateControlAndHardware(trkFeRxVga2Bias, defaultReg("pvt_RXVGA2_BIAS"))
        UpdateControlAndHardware(trkFeRxVga1Bias, defaultReg("pvt_RXVGA1_BIAS"))
        UpdateControlAndHardware(trkRxVga2GainCtrl, defaultReg("pvt_RXVGA2_CTRL"))
        UpdateControlAndHardware(trkRxVga1GainCtrl, defaultReg("pvt_RXVGA1_CTRL"))
        UpdateControlAndHardware(chkRx3p5dBAtten, defaultReg("pvt_RXVGA_SW_3P5"))
        UpdateControlAndHardware(chkRx0p25dBAtten, defaultReg("pvt_RXVGA_SW_0P25"))
        ' The flag is cleared only after all nineteen controls were set.
        GAIN_LUT_COMMAND_EXECUTED = False
    End Sub

    ''' <summary>
    ''' Sets a control to a register value and makes sure its change handling runs even when the
    ''' value is unchanged. Assigning an equal value raises no change event, so Control_ValueChanged
    ''' is called directly in that case. Matching compares the exact runtime type with the type
    ''' constants, so a control whose type matches none of them is left untouched.
    ''' </summary>
    Private Sub UpdateControlAndHardware(userControl As Object, value As UShort)
        Dim e As New System.EventArgs
        Dim control_type As Type = userControl.GetType
        If control_type = TRACKBAR_TYPE Then
            Dim cast_control As calneTia = userControl
            If cast_control.Value = value Then
                Control_ValueChanged(cast_control, e)
                Exit Sub
            Else
                ' A differing value is assigned, and the control's own change event follows from
                ' the assignment.
                cast_control.Value = value
            End If
            Exit Sub
        End If

        If control_type = NUMERIC_UPDOWN_TYPE Then
            Dim cast_control As NumericUpDown = userControl
            If cast_control.Value = value Then
                Control_ValueChanged(cast_control, e)
            Else
                cast_control.Value = value
            End If
            Exit Sub
        End If

        If control_type = CHECKBOX_LABEL_TYPE Then
            Dim cast_control As checkBoxWithLabel = userControl
            ' For flag controls the register value becomes a Boolean: 0 means unchecked and any
            ' nonzero value checked, so 1 and 3 both check the box.
            If cast_control.Checked = Convert.ToBoolean(value) Then
                Control_ValueChanged(cast_control, e)
            Else
                cast_control.Checked = Convert.ToBoolean(value)
            End If
            Exit Sub
        End If

        If control_type = CHECKBOX_TYPE Then
            Dim cast_control As CheckBox = userControl
            If cast_control.Checked = Convert.ToBoolean(value) Then
                Control_ValueChanged(cast_control, e)
            Else
                cast_control.Checked = Convert.ToBoolean(value)
            End If
            Exit Sub
        End If

        If control_type = COMBOBOX_TYPE Then
            Dim cast_control As ComboBox = userControl
            ' For a combo box the register value is the item index, so 2 selects the third item.
            If cast_control.SelectedIndex = value Then
                Control_ValueChanged(cast_control, e)
            Else
                cast_control.SelectedIndex = value
            End If
            Exit Sub
        End If

        If control_type = INVERTED_CHECKBOX_TYPE Then
            Dim cast_control As InvertedCheckbox = userControl
            If cast_control.Checked = Convert.ToBoolean(value) Then
                Control_ValueChanged(cast_control, e)
            Else
                cast_control.Checked = Convert.ToBoolean(value)
            End If

        End If

    End Sub
    ''' <summary>
    ''' Drops editor changes by reloading the saved entry from gainLut. Clearing the edit checkbox
    ''' then reloads once more and disables the fields.
    ''' </summary>
    Private Sub BtnGainLutEditCancel_Click(sender As Object, e As EventArgs) Handles btnLutEditCancel.Click
        UpdateLutEditGainLutTable()
        chkSramEditEn.Checked = False
    End Sub


    ''' <summary>
    ''' Saves the editor entry, writes it to the chip's LUT memory and switches the chip to it. The
    ''' latch checkbox chooses immediate load over buffered.
    ''' </summary>
    Private Sub BtnSaveProgramSramActivate_Click(sender As Object, e As EventArgs) Handles btnSaveProgramSramActivate.Click
        Dim latchState As LUT_LATCH_ENABLE
        If chkLblLatchState.Checked Then
            latchState = LUT_LATCH_ENABLE.IMMEDIATE_LOAD
        Else
            latchState = LUT_LATCH_ENABLE.BUFFER
        End If

        UpdateLutEntry(True, False, latchState)


    End Sub

    ''' <summary>
    ''' Saves the editor entry and writes it straight to the SET registers, without touching LUT
    ''' memory.
    ''' </summary>
    Private Sub BtnSaveProgramDirect_Click(sender As Object, e As EventArgs) Handles btnSaveProgramDirect.Click
        Dim latchState As LUT_LATCH_ENABLE
        If chkLblLatchState.Checked Then
            latchState = LUT_LATCH_ENABLE.IMMEDIATE_LOAD
        Else
            latchState = LUT_LATCH_ENABLE.BUFFER
        End If
        UpdateLutEntry(False, True, latchState)


    End Sub

    ''' <summary>
    ''' Saves the editor entry into gainLut only; nothing is sent to the chip, so the latch state
    ''' goes unused.
    ''' </summary>
    Private Sub BtnLutEditSave_Click(sender As Object, e As EventArgs) Handles btnLutEditSave.Click
        Dim latchState As LUT_LATCH_ENABLE
        If chkLblLatchState.Checked Then
            latchState = LUT_LATCH_ENABLE.IMMEDIATE_LOAD
        Else
            latchState = LUT_LATCH_ENABLE.BUFFER
        End If
        UpdateLutEntry(False, False, latchState)


    End Sub

    ''' <summary>
    ''' Saves the LUT editor's entry, a receive or transmit entry as rbSramEditVgaRx says, into the table in use at
    ''' the edited index. With saveToSram it is also written to the chip's LUT memory and selected there by a local
    ''' fast gain switch with the given latch state; with direct it is written to the VGA and front-end SET
    ''' registers.
    ''' </summary>
    Private Sub UpdateLutEntry(saveToSram As Boolean, direct As Boolean, latch As LUT_LATCH_ENABLE)
        If IsNothing(Dut) Or IsNothing(gainLut) Then Exit Sub
        Dim index As Byte = CByte(trkSramEditLutIndex.Value)
        ' Both halves take their direction from the editor's Rx radio button rather than from the
        ' entry stored at this index, so saving can turn a transmit entry into a receive entry.
        ' Checkboxes become 1 or 0.
        Dim vga As New LutEntryVga With {.IsRx = rbSramEditVgaRx.Checked,
            .Vga2CtrlValue = nudSramEditVga2Ctrl.Value, .Vga1CtrlValue = nudSramEditVga1Ctrl.Value,
            .VgaSw3p5Value = If(chkSramEditVgaSw3p5.Checked, 1, 0), .VgaSw0p25Value = If(chkSramEditVgaSw0p25.Checked, 1, 0),
            .Vga1RtuneValue = nudSramEditVga1Rtune.Value, .Vga1PtPt2Value = If(chkLblSramEditVga1PtPt2.Checked, 1, 0)}
        Dim fe As New LutEntryFe With {.IsRx = rbSramEditVgaRx.Checked,
            .Lna2FbValue = nudSramEditFeLna2Fb.Value, .Lna2GainValue = nudSramEditFeLna2Gain.Value, .Lna1GainValue = nudSramEditFeLna1Gain.Value,
            .Vga2BiasValue = nudSramEditFeVga2Bias.Value, .Vga1BiasValue = nudSramEditFeVga1Bias.Value,
            .RfVgaGainValue = nudSramEditFeRfVgaGain.Value, .Vga2PtPt2Value = If(chkLblSramEditFeVga2PtPt2.Checked, 1, 0)}
        ' The table is updated before any hardware write, so the saved values remain even if a
        ' write below throws.
        gainLut.Update(index, vga)
        gainLut.Update(index, fe)
        ToolStripSentLabel.Text = "Gain LUT Entry Saved!"

        If saveToSram Or direct Then
            Dim checkBoard As Boolean = False
            OpenBoard(checkBoard)
            Dim chipAddress As Byte = Convert.ToByte(cbChipAddress.Items(cbChipAddress.SelectedIndex))
            Try
                ' The VGA half is written before the FE half. The fast gain switch to this index
                ' comes after both, so it selects a fully written entry.
                If saveToSram Then
                    If vga.IsRx Then
                        Dut.WriteLutRxVGAEntry(index, vga, chipAddress)
                        Dut.WriteLutRxFeEntry(index, fe, chipAddress)
                    Else
                        Dut.WriteLutTxVGAEntry(index, vga, chipAddress)
                        Dut.WriteLutTxFeEntry(index, fe, chipAddress)
                    End If
                    Dut.WriteLocalFastGainSwitching(index, If(vga.IsRx, LUT_TXRX.RX, LUT_TXRX.TX), latch, chipAddress)
                    logBitFieldObj.SetFastBeamLocalLogEntry(LogWindow.ReadWriteEnum.WRITE, CInt(chipAddress), index)
                    ToolStripSentLabel.Text = "Gain LUT Entry Programmed And Activated!"
                End If
                ' When both flags are set, the direct write follows the LUT write and its status
                ' text replaces the earlier one.
                If direct Then
                    WriteDirectEntry(vga, fe)
                    ToolStripSentLabel.Text = "Gain LUT Entry Programmed Direct!"
                End If
                ' Reached only when no write threw; it marks the basic control pages as out of
                ' sync.
                GAIN_LUT_COMMAND_EXECUTED = True
            Catch ex As Exception
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Exception in writing Gain LUT entry to hardware" + vbNewLine + If(IsNothing(ex.InnerException), ex.Message, ex.InnerException.Message))
                End Using
            End Try
        End If
        ' Status colour and the clear timer are reset on every path, including a table-only save
        ' and a failed write.
        ToolStripSentLabel.ForeColor = Color.Black
        If TmrProgressBarClear.Enabled Then TmrProgressBarClear.Enabled = False
        TmrProgressBarClear.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes the Direct LUT Entry Select controls to the VGA and front-end SET registers, as a receive or transmit
    ''' entry as the table entry at the selected index is.
    ''' </summary>
    Private Sub UpdateDirectEntry()
        If IsNothing(Dut) Or IsNothing(gainLut) Then Exit Sub
        ' Direction comes from the stored FE entry at the index, not from any control, so direct
        ' edits cannot switch between receive and transmit.
        Dim isRx As Boolean = gainLut.GetLookupTableFeEntry(CByte(trkRegisterLutIndex.Value)).IsRx
        Dim vga As New LutEntryVga With {.IsRx = isRx,
            .Vga2CtrlValue = nudDirectVga2Ctrl.Value, .Vga1CtrlValue = nudDirectVga1Ctrl.Value,
            .VgaSw3p5Value = If(chkDirectVgaSw3p5.Checked, 1, 0), .VgaSw0p25Value = If(chkDirectVgaSw0p25.Checked, 1, 0),
            .Vga1RtuneValue = nudDirectVga1Rtune.Value, .Vga1PtPt2Value = If(chkDirectVga1PtPt2.Checked, 1, 0)}
        Dim fe As New LutEntryFe With {.IsRx = isRx,
            .Lna2FbValue = nudDirectFeLna2FB.Value, .Lna2GainValue = nudDirectFeLna2Gain.Value, .Lna1GainValue = nudDirectFeLna1Gain.Value,
            .Vga2BiasValue = nudDirectFeVga2Bias.Value, .Vga1BiasValue = nudDirectFeVga1Bias.Value,
            .RfVgaGainValue = nudDirectFeRfVgaGain.Value, .Vga2PtPt2Value = If(chkDirectFeVga2PtPt2.Checked, 1, 0)}
        Dim checkBoard As Boolean = False
        OpenBoard(checkBoard)
        Try
            ' Status text and timer updates sit inside the Try, so a failed write leaves the
            ' previous status text in place.
            WriteDirectEntry(vga, fe)
            GAIN_LUT_COMMAND_EXECUTED = True
            ToolStripSentLabel.Text = "Direct LUT Entry Programmed!"
            ToolStripSentLabel.ForeColor = Color.Black
            If TmrProgressBarClear.Enabled Then TmrProgressBarClear.Enabled = False
            TmrProgressBarClear.Enabled = True
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Exception in writing Gain LUT entry to hardware" + vbNewLine + If(IsNothing(ex.InnerException), ex.Message, ex.InnerException.Message))
            End Using
        End Try
    End Sub

    ''' <summary>
    ''' Writes a LUT entry to the receive or transmit VGA and FE SET registers and logs the fields written.
    ''' </summary>
    Private Sub WriteDirectEntry(vga As LutEntryVga, fe As LutEntryFe)
        ' Collects the field name and value pairs returned by the two SET updates, VGA first and
        ' then FE, for the direction given by the VGA half.
        Dim written As New List(Of KeyValuePair(Of String, UShort))
        If vga.IsRx Then
            written.AddRange(Dut.UpdateRxVgaSet(vga))
            written.AddRange(Dut.UpdateRxFeSet(fe))
        Else
            written.AddRange(Dut.UpdateTxVgaSet(vga))
            written.AddRange(Dut.UpdateTxFeSet(fe))
        End If
        Dim chipAddress As Integer = Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex))
        For Each kvp In written
            ' Keys starting with REGISTER are left out of the log. Every other pair is logged as a
            ' write at the chip address.
            If Not kvp.Key.StartsWith("REGISTER") Then logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, chipAddress, kvp.Key, kvp.Value)
        Next
    End Sub

End Class
