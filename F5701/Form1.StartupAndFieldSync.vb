' Wires the form's controls to the F5701 device object and keeps the two in step in both
' directions. Form1_Load builds the dictionaries, timers and logs and hooks the controls named in
' controlDictionaryToField to Control_ValueChanged. That handler mirrors the value to duplicate
' controls, opens the board through OpenBoard and writes each mapped property by reflection, while
' device PropertyChanged events flow back through DutClass_ValueChanged into the controls. Two
' shared flags stop echo loops: CONTROL_CHANGED_VALUE hides the device's own notifications while
' the form writes, and SETTING_DEFAULT_VALUES makes Control_ValueChanged ignore values the form
' sets itself. The board-polling and flashing timers only start in Form1_Shown, after Form1_Load
' has created everything they use.
Imports F5701_DLL
Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Globalization
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'When loading default values we don't want to sends a bunch of control value update commands to the device.

    'ensure the control values don't get overwritten before the GUI is seen.


    ''' <summary>
    ''' When a control value is changed among duplicate controls, copy value to matching controls.
    ''' </summary>
    Private Sub AddDuplicateControl(ByRef Control1Name As String, ByVal Control2Name As String)

        ' A blank name on either side leaves the dictionary untouched, so no control is ever
        ' paired with an empty name.
        If Control1Name = "" Or Control2Name = "" Then
            Exit Sub
        End If

        ' Each side gets a fresh one-entry list that replaces any earlier one, so a control keeps
        ' one duplicate: pairing A with B and then A with C leaves A mapped to C, C to A, and B
        ' still mapped to A.
        controlDictionaryDuplicates(Control1Name) = New List(Of String) From {Control2Name}
        controlDictionaryDuplicates(Control2Name) = New List(Of String) From {Control1Name}
    End Sub



    'control type definitions for casting
    Private ZALNORIA_TRACKBAR_TYPE As Type

    ''' <summary>
    ''' Sets or clears every control listed for the clicked button in
    ''' controlDictionaryAllOnOffButtons, and does nothing until Form1_Shown has set GUI_DISPLAYED.
    ''' </summary>
    Private Sub ButtonOnOff_Click(ByVal sender As Object, ByVal e As EventArgs)

        If GUI_DISPLAYED Then
            Try
                Dim btnClicked As Button = CType(sender, Button)
                Dim bTurnOnAll As Boolean = False

                ' The case-insensitive test matches "on" anywhere in the button's name; any other
                ' name means turn everything off.
                If btnClicked.Name.ToLower().Contains("on") Then
                    bTurnOnAll = True
                End If


                Dim tArgs As EventArgs = New EventArgs()
                ' An unregistered button name throws KeyNotFoundException here, which lands in the
                ' Catch below and resets the board.
                Dim list As List(Of String) = controlDictionaryAllOnOffButtons(btnClicked.Name)

                For Each item In list

                    'find the control based on string
                    Dim ctrl = Controls.Find(item, True)(0)

                    Dim tType = ctrl.GetType()
                    ' These are exact type comparisons: a control whose type only derives from one
                    ' of these classes matches no branch and is skipped.
                    If (tType Is INVERTED_CHECKBOX_TYPE) Then

                        Dim bValue = Not bTurnOnAll 'inverted checkbox, we want to clear it's value to emable bits...
                        Dim ctrlCheckbox As InvertedCheckbox = CType(ctrl, InvertedCheckbox)
                        ' A disabled inverted box is touched only when bValue is True, that is
                        ' when turning all off; with Enabled False and bTurnOnAll True, bValue is
                        ' False and the box is left as it is.
                        If ctrlCheckbox.Enabled OrElse bValue Then
                            ' Checked is assigned only when it differs, so CheckedChanged fires
                            ' only for boxes that really change.
                            If ctrlCheckbox.Checked <> bValue Then
                                ctrlCheckbox.Checked = bValue

                            End If


                            ' After a gain table command the write is forced through
                            ' Control_ValueChanged even when the box already held the wanted value
                            ' and no CheckedChanged fired.
                            If GAIN_LUT_COMMAND_EXECUTED Then
                                Control_ValueChanged(ctrlCheckbox, tArgs)

                            End If

                        End If

                    ElseIf (tType Is CHECKBOX_TYPE) Then

                        Dim ctrlCheckbox As CheckBox = CType(ctrl, CheckBox)
                        ' Plain and labelled checkboxes get no forced write: only a real change
                        ' raises CheckedChanged, which Form1_Load hooks to Control_ValueChanged
                        ' for mapped controls.
                        If ctrlCheckbox.Checked <> bTurnOnAll Then
                            ctrlCheckbox.Checked = bTurnOnAll


                        End If

                    ElseIf (tType Is CHECKBOX_LABEL_TYPE) Then


                        Dim ctrlCheckbox = CType(ctrl, checkBoxWithLabel)
                        If ctrlCheckbox.Checked <> bTurnOnAll Then
                            ctrlCheckbox.Checked = bTurnOnAll
                        End If


                    End If
                Next item

            Catch ex As Exception
                ' The inner exception's message is shown when there is one; either way the board
                ' is then reset and resynced to defaults.
                If IsNothing(ex.InnerException) Then
                    Using cwin As New CenteredMessageBox(Me)
                        MessageBox.Show("Exception In writing hardware" & vbCrLf & ex.Message)
                        ResetFtdiBoardSyncGui()
                    End Using
                Else
                    Using cwin As New CenteredMessageBox(Me)
                        MessageBox.Show("Exception In writing hardware" & vbCrLf & ex.InnerException.Message)
                        ResetFtdiBoardSyncGui()
                    End Using

                End If
            End Try


            ' GAIN_LUT_COMMAND_EXECUTED covers a single click: it is cleared after the pass, even
            ' when the pass failed.
            If GAIN_LUT_COMMAND_EXECUTED Then
                GAIN_LUT_COMMAND_EXECUTED = False
            End If

        End If

    End Sub


    ''' <summary>
    ''' Creates what the rest of Form1 expects to exist: the device object, timers, logs, the control dictionaries
    ''' and the selection lists, then loads the default gain lookup table.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' While this is set, Control_ValueChanged returns at once, so the selections made below
        ' don't write to the device.
        GUI_STARTING_UP = True

        ' Every slider on the form is a calneTia.
        TRACKBAR_TYPE = GetType(calneTia)
        ' These Type fields feed the exact-type Is tests in ButtonOnOff_Click,
        ' DutClass_ValueChanged and Control_ValueChanged, so they must be set before any of those
        ' run.
        ZALNORIA_TRACKBAR_TYPE = GetType(calneTia)
        NUMERIC_UPDOWN_TYPE = GetType(NumericUpDown)
        CHECKBOX_TYPE = GetType(CheckBox)
        INVERTED_CHECKBOX_TYPE = GetType(InvertedCheckbox)
        CHECKBOX_LABEL_TYPE = GetType(checkBoxWithLabel)
        COMBOBOX_TYPE = GetType(ComboBox)

        ' Every lookup elsewhere in this file assumes these dictionaries exist before any handler
        ' runs; controlDictionaryDuplicates is filled through AddDuplicateControl.
        controlDictionaryToField = New Dictionary(Of String, List(Of String))
        controlDictionaryDuplicates = New Dictionary(Of String, List(Of String))
        controlDictionarySyncs = New Dictionary(Of String, controlSync)
        controlDictionarySyncControls = New Dictionary(Of String, List(Of String))
        controlDictionaryAllOnOffButtons = New Dictionary(Of String, List(Of String))
        ' SliderQueue holds slider changes until TmrSliderDelaySend replays them.
        SliderQueue = New Queue(Of Slider_Queue)

        ' dutList starts with this single device object, and ResetFtdiBoardSyncGui keeps it that
        ' way when it swaps Dut for a new one.
        Dut = New F5701_DLL.F5701
        dutList = New List(Of F5701_DLL.F5701) From {Dut}

        ' Intervals in ms: 500 for the button flash, 1000 before an idle board is closed, 2000
        ' before the status bar is cleared, and 250 of slider quiet before a send. None of them
        ' runs yet; Form1_Shown starts the polling and flashing ones.
        TmrDetectNotification = New Timer With {.Interval = 500}
        TmrDutConnection = New Timer With {.Interval = USB_HARDWARE_SCAN_INTERVAL_MS}
        TmrAutoClose = New Timer With {.Interval = 1000}
        TmrProgressBarClear = New Timer With {.Interval = 2000}
        TmrSliderDelaySend = New Timer With {.Interval = 250}

        ' Each log is tied to its text box and its enable checkbox.
        logBitFieldObj = New LogWindow(Me, txtBitFieldLog, chkEnableBitFieldLog)
        logRegisterObj = New LogWindow(Me, txtRegisterLog, chkEnableRegLog)
        ' The register read/write tab has no enable box: its log is always on.
        logDegugRegisterObj = New LogWindow(Me, txtRegisterRdWrLog, New CheckBox With {.Checked = True})

        ' Each key of controlDictionaryToField must name a control on the form, or
        ' Controls.Find(...)(0) below throws and the load fails.
        DefineDutControlToFieldNames()
        For Each controlName In controlDictionaryToField.Keys
            Dim ctrl As Control = Controls.Find(controlName, True)(0)
            ' The event hooked depends on the control type, but all of them lead to
            ' Control_ValueChanged; controls of any other type get no handler.
            If TypeOf ctrl Is calneTia Then
                AddHandler CType(ctrl, calneTia).ValueChanged, AddressOf Control_ValueChanged
            ElseIf TypeOf ctrl Is NumericUpDown Then
                AddHandler CType(ctrl, NumericUpDown).ValueChanged, AddressOf Control_ValueChanged
            ElseIf TypeOf ctrl Is CheckBox Then
                AddHandler CType(ctrl, CheckBox).CheckedChanged, AddressOf Control_ValueChanged
            ElseIf TypeOf ctrl Is checkBoxWithLabel Then
                AddHandler CType(ctrl, checkBoxWithLabel).CheckedChanged, AddressOf Control_ValueChanged
            ElseIf TypeOf ctrl Is ComboBox Then
                AddHandler CType(ctrl, ComboBox).SelectedIndexChanged, AddressOf Control_ValueChanged
            End If
        Next

        ' The address entries are "0" to "7". Their text is later converted to a number for the
        ' device and for the log entries.
        cbChipAddress.Items.AddRange({"0", "1", "2", "3", "4", "5", "6", "7"})
        cbChipAddress.SelectedIndex = 0
        ' Clock rates are stored as text in MHz, and OpenBoard parses them with the invariant
        ' culture, so "0.5" reads the same under any locale. Index 1 selects 1 MHz for both
        ' directions.
        Dim spiClockRatesMHz As String() = {"0.5", "1", "2", "5", "10", "15", "30"}
        cbChipWriteMHz.Items.AddRange(spiClockRatesMHz)
        cbChipReadMHz.Items.AddRange(spiClockRatesMHz)
        cbChipWriteMHz.SelectedIndex = 1
        cbChipReadMHz.SelectedIndex = 1
        ' Register names and device types come from the F5701 object, so Dut must already exist
        ' here; both lists start on their first entry.
        cbRegisterNames.Items.AddRange(Dut.RegPropertyNames.ToArray)
        cbRegisterNames.SelectedIndex = 0
        cbChipDeviceType.Items.AddRange(Dut.SUPPORTED_DEVICES)
        cbChipDeviceType.SelectedIndex = 0

        ' A missing or unreadable default gain table is logged and the form still loads.
        Try
            gainLut = New F57xx_GainLut(defaultGainLutPath, Me)
        Catch ex As Exception
            logBitFieldObj.AddLogEntry("Unable to load the default gain lookup table " & defaultGainLutPath & vbCrLf & ex.Message)
        End Try

        ' Cleared last, so every selection above is made with Control_ValueChanged muted.
        GUI_STARTING_UP = False
    End Sub

    ''' <summary>
    ''' Copies the verify-every-write menu state to the device and sets GUI_DISPLAYED, which
    ''' unblocks OpenBoard and ButtonOnOff_Click. It then starts board polling and the button flash.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dut.READBACK_EVERY_WRITE = VerifyEveryWriteToolStripMenuItem.Checked

        GUI_DISPLAYED = True

        TmrDutConnection.Enabled = True
        TmrDetectNotification.Enabled = True


    End Sub

    ''' <summary>
    ''' Recovers from a hardware error: discards the device object, builds a new one from the
    ''' current chip address and device type, reopens the board with full SPI setup and programs
    ''' defaults.
    ''' </summary>
    Public Sub ResetFtdiBoardSyncGui()

        MessageBox.Show("Due To the previous hardware Error, the USB Interface Board must be reinitialized." & vbCrLf & "This will force a hardware reset, program Default values And resync the GUI To defaults.", "Hardware Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        ' The old board may be in any state, so a failed Close is ignored.
        Try
            Dut.Close()
        Catch ex As Exception
        End Try

        'create a new instance of Dut. 
        Dut = New F5701_DLL.F5701
        ' Dut is used in a Handles clause, so it is a WithEvents field and DutClass_ValueChanged
        ' follows the new instance. The address text "0" to "7" converts straight to a byte.
        Dut.ChipAddress = Convert.ToByte(cbChipAddress.SelectedItem)

        'theoretically unnecessary, but lets be safe...
        VerifyEveryWriteToolStripMenuItem.Checked = False
        Dut.READBACK_EVERY_WRITE = False

        'theoretically unnecessary, but lets be safe...
        Try
            ' A failed SetDevice is ignored so the reset still goes on.
            Dut.SetDevice(cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString)
        Catch ex As Exception
        End Try


        ' dutList again holds only the new instance.
        dutList.Clear()
        dutList.Add(Dut)

        ' Makes the next OpenBoard do a full open and reapply the clock rates.
        needsSpiConfiguration = True

        ' With False, the board opens only when GUI_DISPLAYED is set and an adapter other than
        ' "None" is selected; the reset line is toggled only if that open worked.
        OpenBoard(False)
        If Dut.IsOpen Then
            'reset the coontrol reset line to put all controls in default mode
            Dut.ToggleResetLine()
        End If

        'put all of the board control values to the device's default state
        ProgramDeviceDefaults()

    End Sub

    ''' <summary>
    ''' if there is 1/more interface board, display the serial number and 
    ''' open the board.
    ''' </summary>
    Public Sub OpenBoard(Optional ByRef overrideGuiDisplayed As Boolean = False)
        'open the port
        If (GUI_DISPLAYED AndAlso cbAdapterSerialNumbers.SelectedIndex > -1 AndAlso String.Compare(cbAdapterSerialNumbers.Items(cbAdapterSerialNumbers.SelectedIndex).ToString, "NONE", True) <> 0) Or (overrideGuiDisplayed AndAlso cbAdapterSerialNumbers.SelectedIndex > -1 AndAlso String.Compare(cbAdapterSerialNumbers.Items(cbAdapterSerialNumbers.SelectedIndex).ToString, "NONE", True) <> 0) Then

            ' Reached only when the form is shown (or overrideGuiDisplayed is True), an adapter is
            ' selected and it isn't "NONE" in any case. The auto-close timer is stopped so it
            ' can't close the board mid-open.
            TmrAutoClose.Enabled = False

            If Not Dut.IsOpen Then
                Try
                    'since we are a single channel device, there must be 2 separate serial numbers associated with 1 adapter board.
                    Dim ftBoardChA As IDTftdi.FTDI_BOARD_CONFIGURATION = New IDTftdi.FTDI_BOARD_CONFIGURATION
                    Dim ftBoardChB As IDTftdi.FTDI_BOARD_CONFIGURATION = New IDTftdi.FTDI_BOARD_CONFIGURATION

                    ftBoardChA.FT_SPECIFY_SERIAL_NUMBER = True
                    ' One adapter serial shows up as two FTDI channels: serial "X" gives "XA" for
                    ' channel A and "XB" for channel B, both of the FT2232H model.
                    ftBoardChA.FT_DESIRED_SERIAL = ([String].Concat(cbAdapterSerialNumbers.Items(cbAdapterSerialNumbers.SelectedIndex).ToString, "A"))
                    ftBoardChA.FT_MODEL = FTD2XX.FTDI.FT_DEVICE.FT_DEVICE_2232H
                    ftBoardChA.FT_DESCRIPTION = IDTftdi.FT_ZALNORIA_DESCRIPTION.FT_ZALNORIA_DESCRIPTION_5701

                    ftBoardChB.FT_SPECIFY_SERIAL_NUMBER = True
                    ftBoardChB.FT_DESIRED_SERIAL = [String].Concat(cbAdapterSerialNumbers.Items(cbAdapterSerialNumbers.SelectedIndex).ToString, "B")
                    ftBoardChB.FT_MODEL = FTD2XX.FTDI.FT_DEVICE.FT_DEVICE_2232H
                    ftBoardChB.FT_DESCRIPTION = IDTftdi.FT_ZALNORIA_DESCRIPTION.FT_ZALNORIA_DESCRIPTION_5701

                    ' The full open with True runs only when needsSpiConfiguration is set. The
                    ' clock rates are applied only if that open succeeded, and the flag is cleared
                    ' whenever Open returns without throwing.
                    If needsSpiConfiguration = True Then
                        Dut.Open(ftBoardChA, ftBoardChB, True)


                        If Dut.IsOpen AndAlso cbChipWriteMHz.SelectedIndex > -1 Then
                            Dut.WriteFrequencyMHz = Convert.ToDouble(cbChipWriteMHz.Items(cbChipWriteMHz.SelectedIndex), CultureInfo.InvariantCulture)
                            Dut.ReadFrequencyMHz = Convert.ToDouble(cbChipReadMHz.Items(cbChipReadMHz.SelectedIndex), CultureInfo.InvariantCulture)
                        End If
                        needsSpiConfiguration = False
                    Else
                        ' Otherwise the board is opened with False, and the clock rates are not
                        ' reapplied.
                        Dut.Open(ftBoardChA, ftBoardChB, False)
                    End If

                Catch ex As Exception
                    ' Open errors are logged and shown but, unlike write errors, don't reset the
                    ' board.
                    If Not IsNothing(ex.InnerException) Then
                        logBitFieldObj.AddLogEntry("Software exception detected. Please notify Application Support." & vbCrLf & ex.InnerException.Message)
                        Using cwin As New CenteredMessageBox(Me)
                            MessageBox.Show("Software exception detected" & vbCrLf & ex.InnerException.Message)
                        End Using
                    Else
                        logBitFieldObj.AddLogEntry("Software exception detected. Please notify Application Support." & vbCrLf & ex.Message)
                        Using cwin As New CenteredMessageBox(Me)
                            MessageBox.Show("Software exception detected." & vbCrLf & ex.Message)
                        End Using
                    End If

                End Try

            End If

            ' Restarting the one-second auto-close countdown here closes the board a second after
            ' the most recent successful OpenBoard call, so a run of edits keeps it open: writes
            ' at 0 ms and 800 ms close it at about 1800 ms.
            TmrAutoClose.Enabled = True

        End If

    End Sub


    ''' <summary>
    ''' Replays queued slider changes once 250 ms pass without a new one.
    ''' </summary>
    Private Sub TmrSliderDelaySend_Tick(sender As Object, e As EventArgs) Handles TmrSliderDelaySend.Tick
        If SliderQueue.Count > 0 Then
            ' The count is fixed when the loop starts and every queued change is replayed in
            ' order. Control_ValueChanged reads the slider's present value, so five queued moves
            ' write that same final value five times.
            For i = 1 To SliderQueue.Count
                Dim sInfo As Slider_Queue = SliderQueue.Dequeue
                ' SEND_SLIDER_DATA makes Control_ValueChanged write instead of queueing the change
                ' again.
                SEND_SLIDER_DATA = True


                ' Stopping the timer makes the replay run once per burst; the next slider move
                ' restarts it.
                TmrSliderDelaySend.Enabled = False

                Control_ValueChanged(sInfo.sliderControl, sInfo.e)

                SEND_SLIDER_DATA = False

            Next
        End If
    End Sub


    ''' <summary>
    ''' A one-shot clear, two seconds after a read or write pass. The sent label is hidden by
    ''' painting its text in the connection label's background colour, and the progress bar is
    ''' emptied.
    ''' </summary>
    Private Sub TmrProgressBarClear_Tick(sender As Object, e As EventArgs) Handles TmrProgressBarClear.Tick
        ToolStripSentLabel.ForeColor = toolStrLblConnectionStatus.BackColor
        ToolStripSentLabel.Invalidate()

        TmrProgressBarClear.Enabled = False

        ToolStripProgressBar.Value = 0
        ToolStripProgressBar.Invalidate()

        ' DoEvents lets the invalidated parts repaint right away.
        Application.DoEvents()

    End Sub


    ''' <summary>
    ''' Advances the status-bar progress one step, never past its maximum, and repaints it.
    ''' </summary>
    Private Sub UpdateProgressBar()
        ' Setting Value above Maximum throws ArgumentOutOfRangeException, hence the guard. Refresh
        ' repaints at once while a long loop holds the UI thread.
        If ToolStripProgressBar.Value < ToolStripProgressBar.Maximum Then ToolStripProgressBar.Value += 1
        mainStatusStrip.Refresh()
    End Sub

    ''' <summary>
    ''' Repaints the status bar so that a new status text shows at once.
    ''' </summary>
    Private Sub UpdateTaskBar()
        ToolStripSentLabel.Invalidate()
        mainStatusStrip.Refresh()
    End Sub

    ''' <summary>
    ''' A one-shot timer: it fires one second after OpenBoard last re-armed it and closes the board
    ''' if it is open.
    ''' </summary>
    Private Sub TmrAutoClose_Tick(sender As Object, e As EventArgs) Handles TmrAutoClose.Tick
        TmrAutoClose.Enabled = False
        If Dut.IsOpen Then
            Dut.Close()
        End If

    End Sub

    ''' <summary>
    ''' Flashes the auto-detect button every 500 ms: odd counts paint it OrangeRed and even counts
    ''' restore the default colour, so count 1 is red and count 2 is plain.
    ''' </summary>
    Private Sub TmrDetectNotification_Tick(sender As Object, e As EventArgs) Handles TmrDetectNotification.Tick
        tmrNotificationCount = tmrNotificationCount + 1
        ' After 500 ticks, about 250 seconds, the flashing stops and the button is left in its
        ' default colour.
        If tmrNotificationCount > 500 Then
            TmrDetectNotification.Enabled = False
            btnAutoDetectDevice.BackColor = Color.FromKnownColor(KnownColor.Control)
        Else

            If (tmrNotificationCount And 1) = 1 Then
                btnAutoDetectDevice.BackColor = Color.OrangeRed
            Else
                btnAutoDetectDevice.BackColor = Color.FromKnownColor(KnownColor.Control)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Polls the driver every USB_HARDWARE_SCAN_INTERVAL_MS and reacts only when the number of
    ''' connected interface boards changes.
    ''' </summary>
    Private Sub TmrDutConnection_Tick(sender As Object, e As EventArgs) Handles TmrDutConnection.Tick
        If IsNothing(Dut) Then
            Exit Sub
        End If
        Try
            If Dut.HasValidDriverHandle Then

                Dim iedsDeviceCount As UInt32 = Nothing
                Dut.GetNumberOfConnectedDevices(iedsDeviceCount)

                ' A change, such as a board plugged in or pulled, closes the board and forces a
                ' full SPI setup. It then refreshes the serial list, records the new count and
                ' reopens with overrideGuiDisplayed True.
                If _connectedInterfaceCount <> iedsDeviceCount Then
                    If Dut.IsOpen Then
                        Dut.Close()
                    End If

                    needsSpiConfiguration = True

                    UpdateInterfaceSerialNumberComboBox()

                    _connectedInterfaceCount = CInt(iedsDeviceCount)

                    String.Format("{0} USB Interface boards were detected.", iedsDeviceCount)
                    logBitFieldObj.AddLogEntry(String.Format("{0} USB Interface boards were detected.", iedsDeviceCount))

                    OpenBoard(True)
                End If
            Else

                ' Without a valid driver handle, the serial list shows one placeholder entry and
                ' auto-detect is disabled.
                VALID_ADAPTER_CONNECTED = False

                cbAdapterSerialNumbers.Items.Clear()
                cbAdapterSerialNumbers.Items.Add("USB Interface Drivers Not Found")
                cbAdapterSerialNumbers.SelectedIndex = 0
                btnAutoDetectDevice.Enabled = False

                toolStrLblConnectionStatus.Text = MESSAGE_NO_USB_DRIVER_DETECTED
            End If
        Catch ex As Exception
            ' A failed poll leaves the stored count unchanged, so the next tick tries again, and
            ' it forces a full setup on the next open.
            toolStrLblConnectionStatus.Text = "Unable To poll the FTDI USB Device For number Of connected devices."
            needsSpiConfiguration = True
        End Try


    End Sub


    ''' <summary>
    ''' Refills the adapter list from the serial numbers of boards of the configured device type.
    ''' </summary>
    Private Sub UpdateInterfaceSerialNumberComboBox()
        toolStrLblConnectionStatus.Text = MESSAGE_SEARCHING_USB_BOARDS

        ' Refresh paints the searching message before the query, which may be slow.
        mainStatusStrip.Refresh()

        Dim serialNumArray As String()
        Try
            serialNumArray = Dut.GetSerialNumberArrayConfiguredDeviceType()
        Catch ex As Exception
            ' A failing query is treated the same as finding no boards.
            serialNumArray = {}
        End Try
        If serialNumArray.Length > 0 Then

            cbAdapterSerialNumbers.Items.Clear()
            For Each su In serialNumArray
                cbAdapterSerialNumbers.Items.Add(su)
            Next
            ' Selecting the first serial raises CbAdapterSerialNumbers_SelectedIndexChanged, which
            ' closes any open board and sets needsSpiConfiguration.
            cbAdapterSerialNumbers.SelectedIndex = 0

            VALID_ADAPTER_CONNECTED = True
            toolStrLblConnectionStatus.Text = MESSAGE_CONNECTED_USB_BOARDS

            btnAutoDetectDevice.Enabled = True

        Else

            VALID_ADAPTER_CONNECTED = False

            cbAdapterSerialNumbers.Items.Clear()
            ' OpenBoard refuses to open this entry, because it compares the selection
            ' case-insensitively with "NONE".
            cbAdapterSerialNumbers.Items.Add("None")
            cbAdapterSerialNumbers.SelectedIndex = 0
            btnAutoDetectDevice.Enabled = False
            toolStrLblConnectionStatus.Text = MESSAGE_NO_USB_BOARDS_DETECTED

        End If


    End Sub

    ''' <summary>
    ''' The chosen adapter board is the one OpenBoard opens next: the open board is closed, and the flag makes the
    ''' next open set up the new board's ports, SPI and clock rates instead of reopening the old ones.
    ''' </summary>
    Private Sub CbAdapterSerialNumbers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbAdapterSerialNumbers.SelectedIndexChanged
        ' Guards selection changes raised before Form1_Load has created Dut.
        If IsNothing(Dut) Then Exit Sub
        If Dut.IsOpen Then
            Dut.Close()
        End If
        needsSpiConfiguration = True
    End Sub


    ''' <summary>
    ''' Copies the sender's selected index to each duplicate combo box, so each duplicate needs at
    ''' least as many items as that index requires.
    ''' </summary>
    Private Sub UpdateDuplicateComboBoxes(ByRef senderControl As ComboBox, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)

        If updateOnlyChildControlValues Then
            ' With the flag set, each duplicate's own SelectedIndexChanged call returns at once in
            ' Control_ValueChanged, so only the sender's fields get written.
            SETTING_DEFAULT_VALUES = True
        End If

        'This reduces flickering of the UI, pausing the layout logic
        Me.SuspendLayout()

        senderControl.SuspendLayout()

        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, ComboBox).SuspendLayout()

        Next
        ' Layout stays suspended on every control until all values are set, so the form lays out
        ' once.
        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, ComboBox).SelectedIndex = senderControl.SelectedIndex

        Next


        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, ComboBox).ResumeLayout(False)
        Next

        senderControl.ResumeLayout(False)
        Me.ResumeLayout(True)

        ' Refresh repaints at once instead of waiting for the message loop.
        Me.Refresh()

        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub
    ''' <summary>
    ''' Each duplicate takes the sender's Checked, and the shared flag keeps their CheckedChanged
    ''' handlers from writing to the device.
    ''' </summary>
    Private Sub UpdateDuplicateCheckboxes(ByRef senderControl As CheckBox, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)

        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = True
        End If

        'This reduces flickering of the UI, pausing the layout logic
        Me.SuspendLayout()

        senderControl.SuspendLayout()

        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, CheckBox).SuspendLayout()

        Next


        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, CheckBox).Checked = senderControl.Checked

        Next

        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, CheckBox).ResumeLayout(False)
        Next

        senderControl.ResumeLayout(False)
        Me.ResumeLayout(True)

        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub

    ''' <summary>
    ''' Both sides are InvertedCheckbox, so Checked is copied as-is and both show the same inverted
    ''' state.
    ''' </summary>
    Private Sub UpdateDuplicateCheckboxes(ByRef senderControl As InvertedCheckbox, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)

        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = True
        End If

        'This reduces flickering of the UI, pausing the layout logic
        Me.SuspendLayout()

        senderControl.SuspendLayout()

        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, InvertedCheckbox).SuspendLayout()

        Next


        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, InvertedCheckbox).Checked = senderControl.Checked

        Next

        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, InvertedCheckbox).ResumeLayout(False)
        Next

        senderControl.ResumeLayout(False)
        Me.ResumeLayout(True)

        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub

    ''' <summary>
    ''' Every name in controlList must belong to a checkBoxWithLabel, or the cast throws.
    ''' </summary>
    Private Sub UpdateDuplicateCheckboxes(ByRef senderControl As checkBoxWithLabel, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)

        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = True
        End If

        'This reduces flickering of the UI, pausing the layout logic
        Me.SuspendLayout()

        senderControl.SuspendLayout()

        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, checkBoxWithLabel).SuspendLayout()

        Next


        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, checkBoxWithLabel).Checked = senderControl.Checked

        Next

        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, checkBoxWithLabel).ResumeLayout(False)
        Next

        senderControl.ResumeLayout(False)
        Me.ResumeLayout(True)

        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub

    ''' <summary>
    ''' Every name in controlList must belong to a gTrackBar, or the cast throws.
    ''' </summary>
    Private Sub UpdateDuplicateTrackbars(ByRef senderControl As gTrackBar, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)

        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = True
        End If

        'This reduces flickering of the UI, pausing the layout logic
        Me.SuspendLayout()

        senderControl.SuspendLayout()


        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, gTrackBar).SuspendLayout()
        Next

        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, gTrackBar).Value = senderControl.Value
        Next

        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, gTrackBar).ResumeLayout(False)
        Next

        senderControl.ResumeLayout(False)
        Me.ResumeLayout(True)

        Me.Refresh()

        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub

    ''' <summary>
    ''' Control_ValueChanged reaches this only on the replay from TmrSliderDelaySend, so duplicate
    ''' sliders catch up after the 250 ms quiet period.
    ''' </summary>
    Private Sub UpdateDuplicateTrackbars(ByRef senderControl As calneTia, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)

        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = True
        End If

        'This reduces flickering of the UI, pausing the layout logic
        Me.SuspendLayout()

        senderControl.SuspendLayout()


        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, calneTia).SuspendLayout()
        Next

        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, calneTia).Value = senderControl.Value
        Next

        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, calneTia).ResumeLayout(False)
        Next

        senderControl.ResumeLayout(False)
        Me.ResumeLayout(True)

        Me.Refresh()

        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub


    ''' <summary>
    ''' NumericUpDown.Value throws ArgumentOutOfRangeException outside Minimum to Maximum, so each
    ''' duplicate's range must hold the sender's value.
    ''' </summary>
    Private Sub UpdateDuplicateNumericUpDowns(ByRef senderControl As NumericUpDown, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)
        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = True
        End If

        'This reduces flickering of the UI, pausing the layout logic
        Me.SuspendLayout()

        senderControl.SuspendLayout()

        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, NumericUpDown).SuspendLayout()

        Next

        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, NumericUpDown).Value = senderControl.Value

        Next

        For Each item In controlList
            Dim ctrl = Controls.Find(item, True)(0)
            CType(ctrl, NumericUpDown).ResumeLayout(False)
        Next

        senderControl.ResumeLayout(False)
        Me.ResumeLayout(True)

        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub


    ''' <summary>
    ''' Pushes a device property change into every control mapped to that field.
    ''' </summary>
    Public Sub DutClass_ValueChanged(sender As Object, e As EventArgs) Handles Dut.PropertyChanged

        ' WriteControlValueToFields sets this while the form writes, so changes the form itself
        ' caused aren't echoed back into the controls.
        If CONTROL_CHANGED_VALUE Then
            Exit Sub
        End If

        Dim zalnoria_dut As F5701_DLL.F5701 = CType(sender, F5701_DLL.F5701)
        Dim pName As String = CType(e, PropertyChangedEventArgs).PropertyName
        Dim pValue As UShort = Nothing

        Try
            ' The value comes back as a UShort. A failure is logged and shown, and the controls
            ' are left untouched.
            pValue = zalnoria_dut.GetClassVariableValue(pName)

        Catch ex As Exception

            If Not IsNothing(ex.InnerException) Then
                logBitFieldObj.AddLogEntry("Software exception detected. Please notify Application Support." & vbCrLf & ex.InnerException.Message)
                Using cwin As New CenteredMessageBox(Me)
                    MessageBox.Show("Software exception detected" & vbCrLf & ex.InnerException.Message)
                End Using
            Else
                logBitFieldObj.AddLogEntry("Software exception detected. Please notify Application Support." & vbCrLf & ex.Message)
                Using cwin As New CenteredMessageBox(Me)
                    MessageBox.Show("Software exception detected." & vbCrLf & ex.Message)
                End Using
            End If

            Exit Sub
        End Try

        For Each kvp As KeyValuePair(Of String, List(Of String)) In controlDictionaryToField
            'you need a resource string here to fully decouple that data from this function
            'if a controls listof classvariables value array contains the Pname then update the form controls

            For Each sFieldName In kvp.Value
                ' Field names match ignoring case, and one field may update several controls.
                If String.Equals(sFieldName, pName, StringComparison.OrdinalIgnoreCase) Then

                    'if class value changes, we don't need to send another data update command to the device.
                    SETTING_DEFAULT_VALUES = True

                    Dim ctrl = Controls.Find(kvp.Key, True)(0)
                    Dim ctrlType = ctrl.GetType()

                    If (ctrlType Is TRACKBAR_TYPE) Then
                        CType(ctrl, calneTia).Value = pValue
                    ElseIf (ctrlType Is ZALNORIA_TRACKBAR_TYPE) Then
                        CType(ctrl, calneTia).Value = pValue

                    ElseIf (ctrlType Is NUMERIC_UPDOWN_TYPE) Then
                        ' The value must lie within the control's Minimum to Maximum, or the
                        ' assignment throws.
                        CType(ctrl, NumericUpDown).Value = CType(pValue, Integer)
                    ElseIf (ctrlType Is CHECKBOX_LABEL_TYPE) Then
                        ' Any nonzero value checks the box: 0 clears it, while 1 or 2 checks it.
                        CType(ctrl, checkBoxWithLabel).Checked = Convert.ToBoolean(pValue)

                    ElseIf (ctrlType Is CHECKBOX_TYPE) Then
                        CType(ctrl, CheckBox).Checked = Convert.ToBoolean(pValue)

                    ElseIf (ctrlType Is INVERTED_CHECKBOX_TYPE) Then
                        CType(ctrl, InvertedCheckbox).Checked = Convert.ToBoolean(pValue)

                    ElseIf (ctrlType Is COMBOBOX_TYPE) Then
                        ' The value is used as the item index, so it must be below the item count.
                        CType(ctrl, ComboBox).SelectedIndex = pValue
                    End If

                    ' The flag is cleared after each control.
                    SETTING_DEFAULT_VALUES = False

                End If
            Next
        Next


    End Sub

    ''' <summary>
    ''' Joined to every control in controlDictionaryToField: writes the control's value to each F5701 field mapped
    ''' to it (the property setter writes the register), mirrors it to the control's duplicates and logs the write.
    ''' Slider changes are held in SliderQueue until TmrSliderDelaySend_Tick replays them with SEND_SLIDER_DATA set.
    ''' Nothing happens while values are being loaded into the controls.
    ''' </summary>
    Private Sub Control_ValueChanged(sender As Object, e As EventArgs)
        ' Returns at once while values are being loaded, during startup, or before the device
        ' object exists.
        If SETTING_DEFAULT_VALUES Or GUI_STARTING_UP Or IsNothing(Dut) Then Exit Sub
        Dim ctrl As Control = CType(sender, Control)
        Dim fieldNames As List(Of String) = Nothing
        ' Controls with no field mapping are ignored.
        If Not controlDictionaryToField.TryGetValue(ctrl.Name, fieldNames) Then Exit Sub

        ' Only the exact calneTia type is queued, and only when this isn't the replay from
        ' TmrSliderDelaySend_Tick.
        If ctrl.GetType Is TRACKBAR_TYPE AndAlso Not SEND_SLIDER_DATA Then
            SliderQueue.Enqueue(New Slider_Queue With {.sliderControl = sender, .e = e})
            ' Restarting the timer sends the slider once it has come to rest.
            TmrSliderDelaySend.Enabled = False
            TmrSliderDelaySend.Enabled = True
            Exit Sub
        End If

        Dim duplicates As List(Of String) = Nothing
        ' Duplicates are mirrored on screen first. TypeOf also matches derived types and the first
        ' true branch wins, so InvertedCheckbox is tested ahead of CheckBox.
        If controlDictionaryDuplicates.TryGetValue(ctrl.Name, duplicates) Then
            If TypeOf ctrl Is calneTia Then
                UpdateDuplicateTrackbars(CType(ctrl, calneTia), duplicates)
            ElseIf TypeOf ctrl Is NumericUpDown Then
                UpdateDuplicateNumericUpDowns(CType(ctrl, NumericUpDown), duplicates)
            ElseIf TypeOf ctrl Is InvertedCheckbox Then
                UpdateDuplicateCheckboxes(CType(ctrl, InvertedCheckbox), duplicates)
            ElseIf TypeOf ctrl Is CheckBox Then
                UpdateDuplicateCheckboxes(CType(ctrl, CheckBox), duplicates)
            ElseIf TypeOf ctrl Is checkBoxWithLabel Then
                UpdateDuplicateCheckboxes(CType(ctrl, checkBoxWithLabel), duplicates)
            ElseIf TypeOf ctrl Is ComboBox Then
                UpdateDuplicateComboBoxes(CType(ctrl, ComboBox), duplicates)
            End If
        End If

        Dim checkBoard As Boolean = False
        ' False means the board opens only once the form is shown; each call also restarts the
        ' auto-close countdown.
        OpenBoard(checkBoard)
        Try
            ' A failed write is logged and shown, then the board is reset and resynced to
            ' defaults.
            WriteControlValueToFields(ctrl, fieldNames)
        Catch ex As Exception
            Dim message As String = If(IsNothing(ex.InnerException), ex.Message, ex.InnerException.Message)
            logBitFieldObj.AddLogEntry("Exception In writing hardware" & vbCrLf & message)
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Exception In writing hardware" & vbCrLf & message)
            End Using
            ResetFtdiBoardSyncGui()
        End Try
    End Sub

    ''' <summary>
    ''' The field value a control shows: the slider or up/down value, 1 for a checked box (an InvertedCheckbox
    ''' through its inverting Checked), or the combo box index.
    ''' </summary>
    Private Function GetControlValue(ctrl As Control) As UShort
        ' CUShort rounds a fractional up/down value to the nearest even integer, so 2.5 gives 2
        ' and 3.5 gives 4. It throws OverflowException below 0 or above 65535.
        If TypeOf ctrl Is calneTia Then Return CUShort(CType(ctrl, calneTia).Value)
        If TypeOf ctrl Is NumericUpDown Then Return CUShort(CType(ctrl, NumericUpDown).Value)
        ' InvertedCheckbox is tested before CheckBox because the first TypeOf match wins.
        If TypeOf ctrl Is InvertedCheckbox Then Return If(CType(ctrl, InvertedCheckbox).Checked, 1US, 0US)
        If TypeOf ctrl Is CheckBox Then Return If(CType(ctrl, CheckBox).Checked, 1US, 0US)
        If TypeOf ctrl Is checkBoxWithLabel Then Return If(CType(ctrl, checkBoxWithLabel).Checked, 1US, 0US)
        ' Anything else is taken as a ComboBox: other types fail the cast, and an empty selection
        ' (-1) overflows CUShort.
        Return CUShort(CType(ctrl, ComboBox).SelectedIndex)
    End Function

    ''' <summary>
    ''' Sets each writable F5701 property named in fieldNames to the control's value and logs it. Read-only fields
    ''' are only shown, never written.
    ''' </summary>
    Private Sub WriteControlValueToFields(ctrl As Control, fieldNames As List(Of String))
        ' The value is read once, so every field gets the same value; the chip address only goes
        ' into the log.
        Dim value As UShort = GetControlValue(ctrl)
        Dim chipAddress As Integer = Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex))
        ' The flag mutes DutClass_ValueChanged while the setters run. Finally clears it even when
        ' a setter throws, or later device changes would never reach the controls.
        CONTROL_CHANGED_VALUE = True
        Try
            ' Iterates over a copy of the list.
            For Each fieldName In fieldNames.ToList
                Dim fieldProperty = Dut.GetType.GetProperty(fieldName, bindingFlag)
                ' Names with no matching property, or with a read-only one, are skipped silently.
                If IsNothing(fieldProperty) OrElse Not fieldProperty.CanWrite Then Continue For
                ' Convert.ChangeType fits the value to the property's type: 1 becomes True for a
                ' Boolean property, while 300 put into a Byte property throws OverflowException.
                fieldProperty.SetValue(Dut, Convert.ChangeType(value, fieldProperty.PropertyType))
                logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, chipAddress, fieldName, value)
            Next
        Finally
            CONTROL_CHANGED_VALUE = False
        End Try
    End Sub

    ''' <summary>
    ''' Shows in every mapped control the value F5701 holds for its field, without writing anything back.
    ''' </summary>
    Private Sub SetControlsWithClassValues()
        ' With CONTROL_CHANGED_VALUE clear, DutClass_ValueChanged copies each value into its
        ' controls under SETTING_DEFAULT_VALUES, so nothing is written.
        If IsNothing(Dut) Then Exit Sub
        For Each fieldName In MappedFieldNames()
            DutClass_ValueChanged(Dut, New PropertyChangedEventArgs(fieldName))
        Next
    End Sub

    ''' <summary>
    ''' Reads every mapped field from the chip through its property getter, logs it and shows it in its controls.
    ''' </summary>
    Private Sub SetControlsWithDeviceValues()
        If IsNothing(Dut) Then Exit Sub
        ' Without an adapter the readback is refused with a message.
        If Not VALID_ADAPTER_CONNECTED Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("No USB Interface adapter is present." + vbCrLf + "Readback will be cancelled", "No USB Interface Adapter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If
        Dim checkBoard As Boolean = False
        ' Opens the board if needed, then stops auto-close so the board stays open for the whole
        ' pass.
        OpenBoard(checkBoard)
        TmrAutoClose.Enabled = False
        Dim chipAddress As Integer = Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex))
        Dim fieldNames As List(Of String) = MappedFieldNames()
        ' The bar spans every distinct mapped field but steps only for readable ones, so it may
        ' stop short of full.
        ToolStripProgressBar.Maximum = fieldNames.Count
        ToolStripProgressBar.Value = 0
        Try
            For Each fieldName In fieldNames
                Dim fieldProperty = Dut.GetType.GetProperty(fieldName, bindingFlag)
                If IsNothing(fieldProperty) OrElse Not fieldProperty.CanRead Then Continue For
                ' The first failing read ends the pass; read errors are logged and shown without a
                ' board reset.
                ShowFieldReadFromDevice(fieldName, chipAddress)
                UpdateProgressBar()
            Next
            ToolStripSentLabel.Text = "Device Values Read!"
            ToolStripSentLabel.ForeColor = Color.Black
        Catch ex As Exception
            Dim message As String = If(IsNothing(ex.InnerException), ex.Message, ex.InnerException.Message)
            logBitFieldObj.AddAddressedLogEntry(chipAddress, logBitFieldObj.RemoveTextUpToColon(message))
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Exception in reading hardware" & vbCrLf & message)
            End Using
        End Try
        ' Disabling the timer first restarts the two-second clear countdown from now.
        If TmrProgressBarClear.Enabled Then TmrProgressBarClear.Enabled = False
        TmrProgressBarClear.Enabled = True
        ' Re-armed so the board closes one second after the pass.
        TmrAutoClose.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads one field from the chip through its property getter, logs it and shows it in the controls mapped to it.
    ''' </summary>
    Private Sub ShowFieldReadFromDevice(fieldName As String, chipAddress As Integer)
        ' The log entry takes its value from GetPropertyValue; DutClass_ValueChanged then fills
        ' the controls through GetClassVariableValue.
        logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, chipAddress, fieldName, Dut.GetPropertyValue(fieldName))
        DutClass_ValueChanged(Dut, New PropertyChangedEventArgs(fieldName))
    End Sub

    ''' <summary>
    ''' Writes every mapped field to the chip from its control, with progress and log.
    ''' </summary>
    Private Sub SetClassValuesWithControlValues()
        If Not VALID_ADAPTER_CONNECTED Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("No USB Interface adapter is present." & vbCrLf & "Writing will be cancelled", "No USB Interface Adapter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If
        TmrAutoClose.Enabled = False
        ' One progress step per mapped control, so 40 entries give a maximum of 40.
        ToolStripProgressBar.Maximum = controlDictionaryToField.Count
        ToolStripProgressBar.Value = 0
        Try
            ' Walks a copy of the entries. Each control writes all its fields, so a field shared
            ' by two controls is written twice, and the one later in dictionary order wins.
            For Each kvp In controlDictionaryToField.ToList
                WriteControlValueToFields(Controls.Find(kvp.Key, True)(0), kvp.Value)
                UpdateProgressBar()
            Next
            ToolStripSentLabel.Text = "Device Values Programmed!"
            ToolStripSentLabel.ForeColor = Color.Black
        Catch ex As Exception
            Dim message As String = If(IsNothing(ex.InnerException), ex.Message, ex.InnerException.Message)
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Exception in writing hardware" & vbCrLf & message)
            End Using
            ' The first failing write stops the pass and resets the board, which also programs
            ' defaults.
            ResetFtdiBoardSyncGui()
        End Try
        If TmrProgressBarClear.Enabled Then TmrProgressBarClear.Enabled = False
        TmrProgressBarClear.Enabled = True
        TmrAutoClose.Enabled = True
    End Sub

    ''' <summary>
    ''' Each field mapped to a control, once.
    ''' </summary>
    Private Function MappedFieldNames() As List(Of String)
        ' Flattens every control's field list and drops repeats ignoring case: lists {"GainA"} and
        ' {"gaina", "GainB"} give one entry for GainA plus one for GainB.
        Return controlDictionaryToField.Values.SelectMany(Function(fields) fields).Distinct(StringComparer.OrdinalIgnoreCase).ToList
    End Function

End Class
