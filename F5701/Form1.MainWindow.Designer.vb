Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.txtRegisterRdWrLog, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.cbRegisterNames, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label29, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label30, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.nudRegValue, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label120, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.btnReadRegister, 3, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.nudRegAddr, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label213, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label214, 5, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.btnWriteRegister, 5, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label33, 4, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label35, 6, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.btnReadAllRawRegisters, 4, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.btnClearDebugRegLog, 6, 1)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 3
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.389671!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.61033!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(186, 68)
        Me.TableLayoutPanel7.TabIndex = 1
        '
        'txtRegisterRdWrLog
        '
        Me.txtRegisterRdWrLog.BackColor = System.Drawing.SystemColors.Window
        Me.TableLayoutPanel7.SetColumnSpan(Me.txtRegisterRdWrLog, 7)
        Me.txtRegisterRdWrLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRegisterRdWrLog.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegisterRdWrLog.HideSelection = False
        Me.txtRegisterRdWrLog.Location = New System.Drawing.Point(3, 32)
        Me.txtRegisterRdWrLog.Margin = New System.Windows.Forms.Padding(0)
        Me.txtRegisterRdWrLog.MaxLength = 25000
        Me.txtRegisterRdWrLog.Name = "txtRegisterRdWrLog"
        Me.txtRegisterRdWrLog.ReadOnly = True
        Me.txtRegisterRdWrLog.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txtRegisterRdWrLog.Size = New System.Drawing.Size(183, 33)
        Me.txtRegisterRdWrLog.TabIndex = 18
        Me.txtRegisterRdWrLog.Text = ""
        '
        'cbRegisterNames
        '
        Me.cbRegisterNames.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbRegisterNames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRegisterNames.FormattingEnabled = True
        Me.cbRegisterNames.Location = New System.Drawing.Point(6, 29)
        Me.cbRegisterNames.Name = "cbRegisterNames"
        Me.cbRegisterNames.Size = New System.Drawing.Size(144, 21)
        Me.cbRegisterNames.TabIndex = 0
        '
        'Label29
        '
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(6, 3)
        Me.Label29.MinimumSize = New System.Drawing.Size(82, 13)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(144, 20)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Register Names"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(159, 3)
        Me.Label30.MinimumSize = New System.Drawing.Size(104, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(119, 20)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "Register Addr (0x)"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudRegValue
        '
        Me.nudRegValue.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRegValue.Hexadecimal = True
        Me.nudRegValue.Location = New System.Drawing.Point(306, 29)
        Me.nudRegValue.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudRegValue.MinimumSize = New System.Drawing.Size(81, 0)
        Me.nudRegValue.Name = "nudRegValue"
        Me.nudRegValue.Size = New System.Drawing.Size(81, 20)
        Me.nudRegValue.TabIndex = 4
        Me.nudRegValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label120
        '
        Me.Label120.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(287, 3)
        Me.Label120.MinimumSize = New System.Drawing.Size(104, 13)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(119, 20)
        Me.Label120.TabIndex = 5
        Me.Label120.Text = "Register Value (0x)"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReadRegister
        '
        Me.btnReadRegister.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnReadRegister.Location = New System.Drawing.Point(415, 29)
        Me.btnReadRegister.MinimumSize = New System.Drawing.Size(50, 25)
        Me.btnReadRegister.Name = "btnReadRegister"
        Me.btnReadRegister.Size = New System.Drawing.Size(50, 25)
        Me.btnReadRegister.TabIndex = 6
        Me.btnReadRegister.Text = "Read"
        Me.btnReadRegister.UseVisualStyleBackColor = True
        '
        'nudRegAddr
        '
        Me.nudRegAddr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRegAddr.Hexadecimal = True
        Me.nudRegAddr.Location = New System.Drawing.Point(180, 29)
        Me.nudRegAddr.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudRegAddr.MinimumSize = New System.Drawing.Size(77, 0)
        Me.nudRegAddr.Name = "nudRegAddr"
        Me.nudRegAddr.Size = New System.Drawing.Size(77, 20)
        Me.nudRegAddr.TabIndex = 8
        Me.nudRegAddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label213
        '
        Me.Label213.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(415, 3)
        Me.Label213.MinimumSize = New System.Drawing.Size(33, 13)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(33, 20)
        Me.Label213.TabIndex = 9
        Me.Label213.Text = "Read"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label214
        '
        Me.Label214.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(294, 3)
        Me.Label214.MinimumSize = New System.Drawing.Size(32, 13)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(32, 20)
        Me.Label214.TabIndex = 10
        Me.Label214.Text = "Write"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnWriteRegister
        '
        Me.btnWriteRegister.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnWriteRegister.Location = New System.Drawing.Point(294, 29)
        Me.btnWriteRegister.MinimumSize = New System.Drawing.Size(50, 25)
        Me.btnWriteRegister.Name = "btnWriteRegister"
        Me.btnWriteRegister.Size = New System.Drawing.Size(50, 25)
        Me.btnWriteRegister.TabIndex = 7
        Me.btnWriteRegister.Text = "Write"
        Me.btnWriteRegister.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(364, 3)
        Me.Label33.MinimumSize = New System.Drawing.Size(47, 13)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(47, 20)
        Me.Label33.TabIndex = 11
        Me.Label33.Text = "Read All"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(243, 3)
        Me.Label35.MinimumSize = New System.Drawing.Size(31, 13)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(31, 20)
        Me.Label35.TabIndex = 15
        Me.Label35.Text = "Clear"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReadAllRawRegisters
        '
        Me.btnReadAllRawRegisters.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnReadAllRawRegisters.Location = New System.Drawing.Point(364, 29)
        Me.btnReadAllRawRegisters.MinimumSize = New System.Drawing.Size(69, 25)
        Me.btnReadAllRawRegisters.Name = "btnReadAllRawRegisters"
        Me.btnReadAllRawRegisters.Size = New System.Drawing.Size(69, 25)
        Me.btnReadAllRawRegisters.TabIndex = 16
        Me.btnReadAllRawRegisters.Text = "Read All"
        Me.btnReadAllRawRegisters.UseVisualStyleBackColor = True
        '
        'btnClearDebugRegLog
        '
        Me.btnClearDebugRegLog.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClearDebugRegLog.Location = New System.Drawing.Point(243, 29)
        Me.btnClearDebugRegLog.MinimumSize = New System.Drawing.Size(50, 25)
        Me.btnClearDebugRegLog.Name = "btnClearDebugRegLog"
        Me.btnClearDebugRegLog.Size = New System.Drawing.Size(50, 25)
        Me.btnClearDebugRegLog.TabIndex = 17
        Me.btnClearDebugRegLog.Text = "Clear"
        Me.btnClearDebugRegLog.UseVisualStyleBackColor = True
        '
        'chkIncludeGainLUT
        '
        Me.chkIncludeGainLUT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkIncludeGainLUT.AutoSize = True
        Me.chkIncludeGainLUT.Checked = True
        Me.chkIncludeGainLUT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel3.SetColumnSpan(Me.chkIncludeGainLUT, 3)
        Me.chkIncludeGainLUT.Location = New System.Drawing.Point(578, 465)
        Me.chkIncludeGainLUT.Margin = New System.Windows.Forms.Padding(0)
        Me.chkIncludeGainLUT.Name = "chkIncludeGainLUT"
        Me.chkIncludeGainLUT.Size = New System.Drawing.Size(136, 15)
        Me.chkIncludeGainLUT.TabIndex = 94
        Me.chkIncludeGainLUT.Text = "Include Gain LUT Data"
        Me.chkIncludeGainLUT.UseVisualStyleBackColor = True
        '
        'btnReadDevice
        '
        Me.btnReadDevice.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnReadDevice.Location = New System.Drawing.Point(554, 488)
        Me.btnReadDevice.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.btnReadDevice.MinimumSize = New System.Drawing.Size(50, 38)
        Me.btnReadDevice.Name = "btnReadDevice"
        Me.btnReadDevice.Size = New System.Drawing.Size(50, 38)
        Me.btnReadDevice.TabIndex = 99
        Me.btnReadDevice.Text = "Read" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Values"
        Me.ToolTip1.SetToolTip(Me.btnReadDevice, "UPDATES THE GUI WITH CURRENT HADRWARE VALUES")
        Me.btnReadDevice.UseVisualStyleBackColor = True
        '
        'btnUpdateDevice
        '
        Me.btnUpdateDevice.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnUpdateDevice.Location = New System.Drawing.Point(612, 488)
        Me.btnUpdateDevice.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.btnUpdateDevice.MinimumSize = New System.Drawing.Size(60, 38)
        Me.btnUpdateDevice.Name = "btnUpdateDevice"
        Me.btnUpdateDevice.Size = New System.Drawing.Size(60, 38)
        Me.btnUpdateDevice.TabIndex = 100
        Me.btnUpdateDevice.Text = "Program" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Values"
        Me.ToolTip1.SetToolTip(Me.btnUpdateDevice, "UPDATES THE HARDWARE WITH CURRENT GUI VALUES")
        Me.btnUpdateDevice.UseVisualStyleBackColor = True
        '
        'btnSetDefaults
        '
        Me.btnSetDefaults.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSetDefaults.Location = New System.Drawing.Point(679, 488)
        Me.btnSetDefaults.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.btnSetDefaults.MinimumSize = New System.Drawing.Size(60, 38)
        Me.btnSetDefaults.Name = "btnSetDefaults"
        Me.btnSetDefaults.Size = New System.Drawing.Size(60, 38)
        Me.btnSetDefaults.TabIndex = 7
        Me.btnSetDefaults.Text = "Program" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Defaults"
        Me.ToolTip1.SetToolTip(Me.btnSetDefaults, "UPDATES THE HARDWARE WITH RECOMMENDED VALUES")
        Me.btnSetDefaults.UseVisualStyleBackColor = True
        '
        'mainStatusStrip
        '
        Me.mainStatusStrip.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.mainStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStrLblWebLink, Me.toolStrLblConnectionStatus, Me.ToolStripSentLabel, Me.ToolStripProgressBar})
        Me.mainStatusStrip.Location = New System.Drawing.Point(0, 559)
        Me.mainStatusStrip.Name = "mainStatusStrip"
        Me.mainStatusStrip.Size = New System.Drawing.Size(964, 22)
        Me.mainStatusStrip.TabIndex = 6
        Me.mainStatusStrip.Text = "StatusStrip1"
        '
        'toolStrLblWebLink
        '
        Me.toolStrLblWebLink.IsLink = True
        Me.toolStrLblWebLink.Name = "toolStrLblWebLink"
        Me.toolStrLblWebLink.Size = New System.Drawing.Size(138, 17)
        Me.toolStrLblWebLink.Text = COMPANY_URL
        Me.toolStrLblWebLink.ToolTipText = "www.elmerex.com"
        '
        'toolStrLblConnectionStatus
        '
        Me.toolStrLblConnectionStatus.Name = "toolStrLblConnectionStatus"
        Me.toolStrLblConnectionStatus.Size = New System.Drawing.Size(623, 17)
        Me.toolStrLblConnectionStatus.Spring = True
        Me.toolStrLblConnectionStatus.Text = "Application starting up... please wait..."
        '
        'ToolStripSentLabel
        '
        Me.ToolStripSentLabel.Name = "ToolStripSentLabel"
        Me.ToolStripSentLabel.Size = New System.Drawing.Size(86, 17)
        Me.ToolStripSentLabel.Text = "Value Updated!"
        '
        'ToolStripProgressBar
        '
        Me.ToolStripProgressBar.MarqueeAnimationSpeed = 1
        Me.ToolStripProgressBar.Name = "ToolStripProgressBar"
        Me.ToolStripProgressBar.Size = New System.Drawing.Size(100, 16)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ControlToolStripMenuItem, Me.PresetsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(964, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenSettingsFileMenuItem, Me.ToolStripSeparator6, Me.SaveSettingsFileMenuItem, Me.ToolStripSeparator5, Me.OpenGainLutMenuItem, Me.ToolStripSeparator7, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'OpenSettingsFileMenuItem
        '
        Me.OpenSettingsFileMenuItem.Name = "OpenSettingsFileMenuItem"
        Me.OpenSettingsFileMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.OpenSettingsFileMenuItem.Text = "&Load Device Settings File ..."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(213, 6)
        '
        'SaveSettingsFileMenuItem
        '
        Me.SaveSettingsFileMenuItem.Name = "SaveSettingsFileMenuItem"
        Me.SaveSettingsFileMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.SaveSettingsFileMenuItem.Text = "&Save Device Settings File ..."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(213, 6)
        '
        'OpenGainLutMenuItem
        '
        Me.OpenGainLutMenuItem.Name = "OpenGainLutMenuItem"
        Me.OpenGainLutMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.OpenGainLutMenuItem.Text = "Load &Gain Lookup Table ..."
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(213, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ControlToolStripMenuItem
        '
        Me.ControlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetToolStripMenuItem, Me.ToolStripSeparator3, Me.VerifyEveryWriteToolStripMenuItem, Me.ToolStripSeparator8, Me.ProgramGainLutToolStripMenuItem})
        Me.ControlToolStripMenuItem.Name = "ControlToolStripMenuItem"
        Me.ControlToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ControlToolStripMenuItem.Text = "&Control"
        '
        'ResetToolStripMenuItem
        '
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ResetToolStripMenuItem.Text = "Reset"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(235, 6)
        '
        'VerifyEveryWriteToolStripMenuItem
        '
        Me.VerifyEveryWriteToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VerifyEveryWriteToolStripMenuItem.Name = "VerifyEveryWriteToolStripMenuItem"
        Me.VerifyEveryWriteToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.VerifyEveryWriteToolStripMenuItem.Text = "Verify SPI Writes with Readback"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(235, 6)
        '
        'ProgramGainLutToolStripMenuItem
        '
        Me.ProgramGainLutToolStripMenuItem.Name = "ProgramGainLutToolStripMenuItem"
        Me.ProgramGainLutToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ProgramGainLutToolStripMenuItem.Text = "Program &Gain Lookup Table"
        '
        'PresetsToolStripMenuItem
        '
        Me.PresetsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StandbyPresetToolStripMenuItem, Me.ToolStripSeparator10, Me.TransmitPresetToolStripMenuItem, Me.ToolStripSeparator4, Me.ReceivePresetToolStripMenuItem, Me.ToolStripSeparator9, Me.Receive2PresetToolStripMenuItem})
        Me.PresetsToolStripMenuItem.Name = "PresetsToolStripMenuItem"
        Me.PresetsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.PresetsToolStripMenuItem.Text = "&Presets"
        '
        'StandbyPresetToolStripMenuItem
        '
        Me.StandbyPresetToolStripMenuItem.Name = "StandbyPresetToolStripMenuItem"
        Me.StandbyPresetToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.StandbyPresetToolStripMenuItem.Text = "&Standby"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(147, 6)
        '
        'TransmitPresetToolStripMenuItem
        '
        Me.TransmitPresetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Transmit2xPresetToolStripMenuItem, Me.Transmit4xPresetToolStripMenuItem})
        Me.TransmitPresetToolStripMenuItem.Name = "TransmitPresetToolStripMenuItem"
        Me.TransmitPresetToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.TransmitPresetToolStripMenuItem.Text = "&Transmit"
        '
        'Transmit2xPresetToolStripMenuItem
        '
        Me.Transmit2xPresetToolStripMenuItem.Name = "Transmit2xPresetToolStripMenuItem"
        Me.Transmit2xPresetToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.Transmit2xPresetToolStripMenuItem.Text = "Transmit LO 2X"
        '
        'Transmit4xPresetToolStripMenuItem
        '
        Me.Transmit4xPresetToolStripMenuItem.Name = "Transmit4xPresetToolStripMenuItem"
        Me.Transmit4xPresetToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.Transmit4xPresetToolStripMenuItem.Text = "Transmit LO 4X"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(147, 6)
        '
        'ReceivePresetToolStripMenuItem
        '
        Me.ReceivePresetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Receive2xPresetToolStripMenuItem, Me.Receive4xPresetToolStripMenuItem})
        Me.ReceivePresetToolStripMenuItem.Name = "ReceivePresetToolStripMenuItem"
        Me.ReceivePresetToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ReceivePresetToolStripMenuItem.Text = "&Receive"
        '
        'Receive2xPresetToolStripMenuItem
        '
        Me.Receive2xPresetToolStripMenuItem.Name = "Receive2xPresetToolStripMenuItem"
        Me.Receive2xPresetToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.Receive2xPresetToolStripMenuItem.Text = "Receive LO 2X"
        '
        'Receive4xPresetToolStripMenuItem
        '
        Me.Receive4xPresetToolStripMenuItem.Name = "Receive4xPresetToolStripMenuItem"
        Me.Receive4xPresetToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.Receive4xPresetToolStripMenuItem.Text = "Receive LO 4X"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(147, 6)
        '
        'Receive2PresetToolStripMenuItem
        '
        Me.Receive2PresetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReceivePath22xPresetToolStripMenuItem, Me.ReceivePath24xPresetToolStripMenuItem})
        Me.Receive2PresetToolStripMenuItem.Name = "Receive2PresetToolStripMenuItem"
        Me.Receive2PresetToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.Receive2PresetToolStripMenuItem.Text = "Receive &Path 2"
        '
        'ReceivePath22xPresetToolStripMenuItem
        '
        Me.ReceivePath22xPresetToolStripMenuItem.Name = "ReceivePath22xPresetToolStripMenuItem"
        Me.ReceivePath22xPresetToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ReceivePath22xPresetToolStripMenuItem.Text = "Receive Path 2 LO 2X"
        '
        'ReceivePath24xPresetToolStripMenuItem
        '
        Me.ReceivePath24xPresetToolStripMenuItem.Name = "ReceivePath24xPresetToolStripMenuItem"
        Me.ReceivePath24xPresetToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ReceivePath24xPresetToolStripMenuItem.Text = "Receive Path 2 LO 4X"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ToolStripSeparator1, Me.InstallIODriversToolStripMenuItem, Me.ToolStripSeparator2, Me.EVBConnectionsToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(161, 6)
        '
        'InstallIODriversToolStripMenuItem
        '
        Me.InstallIODriversToolStripMenuItem.Name = "InstallIODriversToolStripMenuItem"
        Me.InstallIODriversToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.InstallIODriversToolStripMenuItem.Text = "&Install IO Drivers"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(161, 6)
        '
        'EVBConnectionsToolStripMenuItem
        '
        Me.EVBConnectionsToolStripMenuItem.Name = "EVBConnectionsToolStripMenuItem"
        Me.EVBConnectionsToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.EVBConnectionsToolStripMenuItem.Text = "EVB &Connections"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.pbCompanyLogo, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox2, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel12, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 24)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(220, 535)
        Me.TableLayoutPanel1.TabIndex = 8
        '
        'pbCompanyLogo
        '
        Me.pbCompanyLogo.BackColor = System.Drawing.Color.White
        Me.pbCompanyLogo.BackgroundImage = CType(resources.GetObject("pbCompanyLogo.BackgroundImage"), System.Drawing.Image)
        Me.pbCompanyLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbCompanyLogo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbCompanyLogo.Location = New System.Drawing.Point(3, 3)
        Me.pbCompanyLogo.Name = "pbCompanyLogo"
        Me.pbCompanyLogo.Size = New System.Drawing.Size(214, 44)
        Me.pbCompanyLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbCompanyLogo.TabIndex = 0
        Me.pbCompanyLogo.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(3, 53)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(214, 129)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Communication Configuration"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.cbChipWriteMHz, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.cbChipReadMHz, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label97, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblAdapterSn, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cbAdapterSerialNumbers, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.cbChipAddress, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label98, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label135, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label136, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label56, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.btnSpiAddrSearch, 3, 4)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(208, 110)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'cbChipWriteMHz
        '
        Me.cbChipWriteMHz.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbChipWriteMHz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChipWriteMHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbChipWriteMHz.FormattingEnabled = True
        Me.cbChipWriteMHz.Location = New System.Drawing.Point(1, 82)
        Me.cbChipWriteMHz.Margin = New System.Windows.Forms.Padding(1)
        Me.cbChipWriteMHz.Name = "cbChipWriteMHz"
        Me.cbChipWriteMHz.Size = New System.Drawing.Size(50, 23)
        Me.cbChipWriteMHz.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.cbChipWriteMHz, "SPI WRITE CLOCK RATE (MHz)")
        '
        'cbChipReadMHz
        '
        Me.cbChipReadMHz.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbChipReadMHz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChipReadMHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbChipReadMHz.FormattingEnabled = True
        Me.cbChipReadMHz.Location = New System.Drawing.Point(53, 82)
        Me.cbChipReadMHz.Margin = New System.Windows.Forms.Padding(1)
        Me.cbChipReadMHz.Name = "cbChipReadMHz"
        Me.cbChipReadMHz.Size = New System.Drawing.Size(50, 23)
        Me.cbChipReadMHz.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.cbChipReadMHz, "SPI READ CLOCK RATE (MHz)")
        '
        'Label97
        '
        Me.Label97.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label97.Location = New System.Drawing.Point(3, 61)
        Me.Label97.MinimumSize = New System.Drawing.Size(45, 16)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(45, 16)
        Me.Label97.TabIndex = 6
        Me.Label97.Text = "Write Spd"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdapterSn
        '
        Me.lblAdapterSn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel2.SetColumnSpan(Me.lblAdapterSn, 4)
        Me.lblAdapterSn.Location = New System.Drawing.Point(32, 1)
        Me.lblAdapterSn.Name = "lblAdapterSn"
        Me.lblAdapterSn.Size = New System.Drawing.Size(143, 13)
        Me.lblAdapterSn.TabIndex = 0
        Me.lblAdapterSn.Text = "USB Interface Serial Number"
        '
        'cbAdapterSerialNumbers
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.cbAdapterSerialNumbers, 4)
        Me.cbAdapterSerialNumbers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbAdapterSerialNumbers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAdapterSerialNumbers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAdapterSerialNumbers.FormattingEnabled = True
        Me.cbAdapterSerialNumbers.Items.AddRange(New Object() {"None"})
        Me.cbAdapterSerialNumbers.Location = New System.Drawing.Point(3, 18)
        Me.cbAdapterSerialNumbers.MaxDropDownItems = 20
        Me.cbAdapterSerialNumbers.Name = "cbAdapterSerialNumbers"
        Me.cbAdapterSerialNumbers.Size = New System.Drawing.Size(202, 24)
        Me.cbAdapterSerialNumbers.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cbAdapterSerialNumbers, "SERIAL NUMBER OF USB INTERFACE BOARD")
        '
        'cbChipAddress
        '
        Me.cbChipAddress.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbChipAddress.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChipAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbChipAddress.FormattingEnabled = True
        Me.cbChipAddress.Location = New System.Drawing.Point(105, 82)
        Me.cbChipAddress.Margin = New System.Windows.Forms.Padding(1)
        Me.cbChipAddress.Name = "cbChipAddress"
        Me.cbChipAddress.Size = New System.Drawing.Size(43, 23)
        Me.cbChipAddress.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.cbChipAddress, "SERIAL CHIP ADDRESS")
        '
        'Label98
        '
        Me.Label98.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label98.Location = New System.Drawing.Point(107, 61)
        Me.Label98.MinimumSize = New System.Drawing.Size(39, 16)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(39, 16)
        Me.Label98.TabIndex = 4
        Me.Label98.Text = "Addr"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label135.Location = New System.Drawing.Point(55, 61)
        Me.Label135.MinimumSize = New System.Drawing.Size(45, 16)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(45, 16)
        Me.Label135.TabIndex = 9
        Me.Label135.Text = "Read Spd"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label136
        '
        Me.Label136.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label136, 4)
        Me.Label136.Location = New System.Drawing.Point(21, 45)
        Me.Label136.MinimumSize = New System.Drawing.Size(166, 16)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(166, 16)
        Me.Label136.TabIndex = 10
        Me.Label136.Text = "SPI Communication Programming Settings"
        '
        'Label56
        '
        Me.Label56.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label56.Location = New System.Drawing.Point(154, 62)
        Me.Label56.MinimumSize = New System.Drawing.Size(49, 13)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(49, 13)
        Me.Label56.TabIndex = 11
        Me.Label56.Text = "Discover"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSpiAddrSearch
        '
        Me.btnSpiAddrSearch.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSpiAddrSearch.Location = New System.Drawing.Point(152, 81)
        Me.btnSpiAddrSearch.Name = "btnSpiAddrSearch"
        Me.btnSpiAddrSearch.Size = New System.Drawing.Size(53, 24)
        Me.btnSpiAddrSearch.TabIndex = 12
        Me.btnSpiAddrSearch.Text = "Search"
        Me.btnSpiAddrSearch.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rtbDeviceInfo)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(3, 238)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(214, 294)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Device Description"
        '
        'rtbDeviceInfo
        '
        Me.rtbDeviceInfo.BackColor = System.Drawing.SystemColors.Window
        Me.rtbDeviceInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbDeviceInfo.Location = New System.Drawing.Point(3, 16)
        Me.rtbDeviceInfo.Name = "rtbDeviceInfo"
        Me.rtbDeviceInfo.ReadOnly = True
        Me.rtbDeviceInfo.Size = New System.Drawing.Size(208, 275)
        Me.rtbDeviceInfo.TabIndex = 3
        Me.rtbDeviceInfo.Text = resources.GetString("rtbDeviceInfo.Text")
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 2
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.cbChipDeviceType, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label105, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.btnAutoDetectDevice, 1, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label137, 1, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(3, 188)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 2
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(214, 44)
        Me.TableLayoutPanel12.TabIndex = 5
        '
        'cbChipDeviceType
        '
        Me.cbChipDeviceType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbChipDeviceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChipDeviceType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbChipDeviceType.FormattingEnabled = True
        Me.cbChipDeviceType.Location = New System.Drawing.Point(3, 18)
        Me.cbChipDeviceType.Name = "cbChipDeviceType"
        Me.cbChipDeviceType.Size = New System.Drawing.Size(104, 24)
        Me.cbChipDeviceType.TabIndex = 8
        '
        'Label105
        '
        Me.Label105.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label105.Location = New System.Drawing.Point(11, 1)
        Me.Label105.MinimumSize = New System.Drawing.Size(88, 13)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(88, 13)
        Me.Label105.TabIndex = 0
        Me.Label105.Text = "Device Selection"
        '
        'btnAutoDetectDevice
        '
        Me.btnAutoDetectDevice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAutoDetectDevice.Enabled = False
        Me.btnAutoDetectDevice.Location = New System.Drawing.Point(113, 18)
        Me.btnAutoDetectDevice.Name = "btnAutoDetectDevice"
        Me.btnAutoDetectDevice.Size = New System.Drawing.Size(98, 24)
        Me.btnAutoDetectDevice.TabIndex = 9
        Me.btnAutoDetectDevice.Text = "Detect"
        Me.btnAutoDetectDevice.UseVisualStyleBackColor = True
        '
        'Label137
        '
        Me.Label137.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label137.Location = New System.Drawing.Point(130, 1)
        Me.Label137.MinimumSize = New System.Drawing.Size(64, 13)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(64, 13)
        Me.Label137.TabIndex = 10
        Me.Label137.Text = "Auto Detect"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 100
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 20
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.UseAnimation = False
        Me.ToolTip1.UseFading = False
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(964, 581)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.mainStatusStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Elmerex F5701 Upconverter / Downconverter Evaluation System"
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TabControlMultiUse.ResumeLayout(False)
        Me.TabPageSwTrxConfig.ResumeLayout(False)
        Me.TableLayoutPanel43.ResumeLayout(False)
        Me.TableLayoutPanel43.PerformLayout()
        Me.TabPageGpioConfig.ResumeLayout(False)
        Me.TableLayoutPanel44.ResumeLayout(False)
        Me.TableLayoutPanel44.PerformLayout()
        Me.TabPageStrobe.ResumeLayout(False)
        Me.TableLayoutPanel42.ResumeLayout(False)
        Me.TableLayoutPanel42.PerformLayout()
        Me.tabMainForm.ResumeLayout(False)
        Me.tabPageBlockDiagram.ResumeLayout(False)
        CType(Me.pbBlockDiagram, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageChipControls.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageChipID.ResumeLayout(False)
        Me.TableLayoutPanel35.ResumeLayout(False)
        Me.TableLayoutPanel35.PerformLayout()
        Me.TabPageCtrlCfg.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.nudCtrlCfgSaIdx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageMbias.ResumeLayout(False)
        Me.TableLayoutPanel32.ResumeLayout(False)
        CType(Me.nudMbiasPtAdj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMbiasPtat2Slope, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMbiasSctatCtrl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMbiasSctatTrim, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageBist.ResumeLayout(False)
        Me.tlpChipCtrlSRAM.ResumeLayout(False)
        Me.tlpChipCtrlSRAM.PerformLayout()
        Me.TableLayoutPanel39.ResumeLayout(False)
        CType(Me.nudSramResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel38.ResumeLayout(False)
        CType(Me.nudSramDone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel37.ResumeLayout(False)
        CType(Me.nudSramErrors, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.tabPageTransmitControls.ResumeLayout(False)
        Me.tabTransmitControls.ResumeLayout(False)
        Me.tabTxEnWarmup.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        Me.tabTxVgaFeSet.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.tabTxBias.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel41.ResumeLayout(False)
        CType(Me.nudTxDrvCascBias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTxPaBias, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


End Class
