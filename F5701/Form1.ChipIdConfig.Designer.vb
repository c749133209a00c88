Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'TabPageStrobe
        '
        Me.TabPageStrobe.Location = New System.Drawing.Point(4, 4)
        Me.TabPageStrobe.Name = "TabPageStrobe"
        Me.TabPageStrobe.Size = New System.Drawing.Size(481, 62)
        Me.TabPageStrobe.TabIndex = 2
        Me.TabPageStrobe.Text = "STROBE"
        Me.TabPageStrobe.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel42
        '
        Me.TableLayoutPanel42.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel42.ColumnCount = 5
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel42.Controls.Add(Me.Label287, 0, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.cbCtrlCfgStrobeProg2, 0, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.Label302, 1, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.btnToggleStrobe, 1, 1)
        Me.TableLayoutPanel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel42.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel42.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel42.Name = "TableLayoutPanel42"
        Me.TableLayoutPanel42.RowCount = 2
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel42.Size = New System.Drawing.Size(481, 62)
        Me.TableLayoutPanel42.TabIndex = 2
        '
        'Label287
        '
        Me.Label287.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label287.AutoSize = True
        Me.Label287.Location = New System.Drawing.Point(5, 2)
        Me.Label287.MinimumSize = New System.Drawing.Size(90, 15)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(90, 15)
        Me.Label287.TabIndex = 120
        Me.Label287.Text = "STROBE PIN"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbCtrlCfgStrobeProg2
        '
        Me.cbCtrlCfgStrobeProg2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbCtrlCfgStrobeProg2.FormattingEnabled = True
        Me.cbCtrlCfgStrobeProg2.Items.AddRange(New Object() {"0: Latch Buf", "1: TRX Tog", "2: TRX Tog", "3: TRX Tog", "4: LUT Inc", "5: LUT Inc", "6: LUT Inc"})
        Me.cbCtrlCfgStrobeProg2.Location = New System.Drawing.Point(4, 29)
        Me.cbCtrlCfgStrobeProg2.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.cbCtrlCfgStrobeProg2.MinimumSize = New System.Drawing.Size(70, 0)
        Me.cbCtrlCfgStrobeProg2.Name = "cbCtrlCfgStrobeProg2"
        Me.cbCtrlCfgStrobeProg2.Size = New System.Drawing.Size(90, 21)
        Me.cbCtrlCfgStrobeProg2.TabIndex = 119
        Me.cbCtrlCfgStrobeProg2.Text = "0: Latch Buf"
        Me.ToolTip1.SetToolTip(Me.cbCtrlCfgStrobeProg2, "CTRL_CFG[7:5] STROBE_PRG")
        '
        'Label302
        '
        Me.Label302.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label302.AutoSize = True
        Me.Label302.Location = New System.Drawing.Point(100, 2)
        Me.Label302.MinimumSize = New System.Drawing.Size(90, 15)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(90, 15)
        Me.Label302.TabIndex = 113
        Me.Label302.Text = "STROBE GPIO"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnToggleStrobe
        '
        Me.btnToggleStrobe.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnToggleStrobe.Location = New System.Drawing.Point(111, 22)
        Me.btnToggleStrobe.Margin = New System.Windows.Forms.Padding(0)
        Me.btnToggleStrobe.Name = "btnToggleStrobe"
        Me.btnToggleStrobe.Size = New System.Drawing.Size(64, 35)
        Me.btnToggleStrobe.TabIndex = 121
        Me.btnToggleStrobe.Text = "Toggle" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Strobe"
        Me.ToolTip1.SetToolTip(Me.btnToggleStrobe, "STRB PIN D7 GPIO")
        Me.btnToggleStrobe.UseVisualStyleBackColor = True
        '
        'tabMainForm
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.tabMainForm, 4)
        Me.tabMainForm.Controls.Add(Me.tabPageBlockDiagram)
        Me.tabMainForm.Controls.Add(Me.tabPageChipControls)
        Me.tabMainForm.Controls.Add(Me.tabPageTransmitControls)
        Me.tabMainForm.Controls.Add(Me.tabPageReceiveControls)
        Me.tabMainForm.Controls.Add(Me.tabPageSensorControls)
        Me.tabMainForm.Controls.Add(Me.tabPageGainLUT)
        Me.tabMainForm.Controls.Add(Me.tabPageLog)
        Me.tabMainForm.Controls.Add(Me.tabPageRegisterLog)
        Me.tabMainForm.Controls.Add(Me.tabAdvRegRw)
        Me.tabMainForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabMainForm.Location = New System.Drawing.Point(3, 3)
        Me.tabMainForm.Name = "tabMainForm"
        Me.tabMainForm.Padding = New System.Drawing.Point(0, 0)
        Me.tabMainForm.SelectedIndex = 0
        Me.tabMainForm.Size = New System.Drawing.Size(738, 459)
        Me.tabMainForm.TabIndex = 4
        '
        'tabPageBlockDiagram
        '
        Me.tabPageBlockDiagram.BackColor = System.Drawing.Color.White
        Me.tabPageBlockDiagram.Controls.Add(Me.pbBlockDiagram)
        Me.tabPageBlockDiagram.Controls.Add(Me.hiddenTabControl)
        Me.tabPageBlockDiagram.Location = New System.Drawing.Point(4, 22)
        Me.tabPageBlockDiagram.Name = "tabPageBlockDiagram"
        Me.tabPageBlockDiagram.Size = New System.Drawing.Size(730, 433)
        Me.tabPageBlockDiagram.TabIndex = 4
        Me.tabPageBlockDiagram.Text = "Block Diagram"
        '
        'pbBlockDiagram
        '
        Me.pbBlockDiagram.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbBlockDiagram.Image = My.Resources.Resources.F5701_Block_Diagram
        Me.pbBlockDiagram.Location = New System.Drawing.Point(0, 0)
        Me.pbBlockDiagram.Name = "pbBlockDiagram"
        Me.pbBlockDiagram.Size = New System.Drawing.Size(730, 433)
        Me.pbBlockDiagram.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbBlockDiagram.TabIndex = 0
        Me.pbBlockDiagram.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbBlockDiagram, "ELMEREX F5701! ")
        '
        'hiddenTabControl
        '
        Me.hiddenTabControl.Location = New System.Drawing.Point(25, 25)
        Me.hiddenTabControl.Name = "hiddenTabControl"
        Me.hiddenTabControl.SelectedIndex = 0
        Me.hiddenTabControl.Size = New System.Drawing.Size(200, 100)
        Me.hiddenTabControl.TabIndex = 1
        Me.hiddenTabControl.Visible = False
        '
        'tabPageChipControls
        '
        Me.tabPageChipControls.Controls.Add(Me.TabControl1)
        Me.tabPageChipControls.Location = New System.Drawing.Point(4, 22)
        Me.tabPageChipControls.Name = "tabPageChipControls"
        Me.tabPageChipControls.Size = New System.Drawing.Size(192, 74)
        Me.tabPageChipControls.TabIndex = 12
        Me.tabPageChipControls.Text = "Chip Configuration"
        Me.tabPageChipControls.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageChipID)
        Me.TabControl1.Controls.Add(Me.TabPageCtrlCfg)
        Me.TabControl1.Controls.Add(Me.TabPageMbias)
        Me.TabControl1.Controls.Add(Me.TabPageBist)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(192, 74)
        Me.TabControl1.TabIndex = 2
        '
        'TabPageChipID
        '
        Me.TabPageChipID.Controls.Add(Me.TableLayoutPanel35)
        Me.TabPageChipID.Location = New System.Drawing.Point(4, 22)
        Me.TabPageChipID.Name = "TabPageChipID"
        Me.TabPageChipID.Size = New System.Drawing.Size(184, 48)
        Me.TabPageChipID.TabIndex = 3
        Me.TabPageChipID.Text = "CHIP ID"
        Me.TabPageChipID.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel35
        '
        Me.TableLayoutPanel35.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel35.ColumnCount = 4
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel35.Controls.Add(Me.txtChipId, 1, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.Label203, 0, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.txtIdVariant, 1, 6)
        Me.TableLayoutPanel35.Controls.Add(Me.txtMetalRev, 1, 5)
        Me.TableLayoutPanel35.Controls.Add(Me.txtBaseRev, 1, 4)
        Me.TableLayoutPanel35.Controls.Add(Me.txtIdFreq, 1, 3)
        Me.TableLayoutPanel35.Controls.Add(Me.Label467, 3, 2)
        Me.TableLayoutPanel35.Controls.Add(Me.Label475, 0, 2)
        Me.TableLayoutPanel35.Controls.Add(Me.Label476, 0, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label477, 1, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label478, 3, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label479, 0, 3)
        Me.TableLayoutPanel35.Controls.Add(Me.Label480, 3, 3)
        Me.TableLayoutPanel35.Controls.Add(Me.Label481, 0, 4)
        Me.TableLayoutPanel35.Controls.Add(Me.Label483, 3, 4)
        Me.TableLayoutPanel35.Controls.Add(Me.Label488, 0, 5)
        Me.TableLayoutPanel35.Controls.Add(Me.Label489, 3, 5)
        Me.TableLayoutPanel35.Controls.Add(Me.Label490, 0, 6)
        Me.TableLayoutPanel35.Controls.Add(Me.Label491, 3, 6)
        Me.TableLayoutPanel35.Controls.Add(Me.btnReadChipId, 1, 7)
        Me.TableLayoutPanel35.Controls.Add(Me.txtIdClass, 1, 2)
        Me.TableLayoutPanel35.Controls.Add(Me.Label492, 3, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.Label296, 2, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label303, 2, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.Label304, 2, 2)
        Me.TableLayoutPanel35.Controls.Add(Me.Label305, 2, 3)
        Me.TableLayoutPanel35.Controls.Add(Me.Label327, 2, 4)
        Me.TableLayoutPanel35.Controls.Add(Me.Label335, 2, 5)
        Me.TableLayoutPanel35.Controls.Add(Me.Label523, 2, 6)
        Me.TableLayoutPanel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel35.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel35.Name = "TableLayoutPanel35"
        Me.TableLayoutPanel35.RowCount = 8
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel35.Size = New System.Drawing.Size(184, 48)
        Me.TableLayoutPanel35.TabIndex = 4
        '
        'txtChipId
        '
        Me.txtChipId.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtChipId.Enabled = False
        Me.txtChipId.Location = New System.Drawing.Point(151, 39)
        Me.txtChipId.Name = "txtChipId"
        Me.txtChipId.Size = New System.Drawing.Size(60, 20)
        Me.txtChipId.TabIndex = 30
        Me.txtChipId.Text = "UKN"
        Me.txtChipId.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtChipId, "CHIP_ID[15:0]")
        '
        'Label203
        '
        Me.Label203.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(8, 36)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(110, 1)
        Me.Label203.TabIndex = 29
        Me.Label203.Text = "CHIP_ID_REGISTER"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtIdVariant
        '
        Me.txtIdVariant.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtIdVariant.Enabled = False
        Me.txtIdVariant.Location = New System.Drawing.Point(151, 24)
        Me.txtIdVariant.Name = "txtIdVariant"
        Me.txtIdVariant.Size = New System.Drawing.Size(60, 20)
        Me.txtIdVariant.TabIndex = 28
        Me.txtIdVariant.Text = "UKN"
        Me.txtIdVariant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtIdVariant, "CHIP_ID[3:0] VARIANTS")
        '
        'txtMetalRev
        '
        Me.txtMetalRev.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtMetalRev.Enabled = False
        Me.txtMetalRev.Location = New System.Drawing.Point(151, 27)
        Me.txtMetalRev.Name = "txtMetalRev"
        Me.txtMetalRev.Size = New System.Drawing.Size(60, 20)
        Me.txtMetalRev.TabIndex = 27
        Me.txtMetalRev.Text = "UKN"
        Me.txtMetalRev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtMetalRev, "CHIP_ID[7:4] METAL_REV")
        '
        'txtBaseRev
        '
        Me.txtBaseRev.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBaseRev.Enabled = False
        Me.txtBaseRev.Location = New System.Drawing.Point(151, 30)
        Me.txtBaseRev.Name = "txtBaseRev"
        Me.txtBaseRev.Size = New System.Drawing.Size(60, 20)
        Me.txtBaseRev.TabIndex = 26
        Me.txtBaseRev.Text = "UKN"
        Me.txtBaseRev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtBaseRev, "CHIP_ID[11:8] BASE_REV")
        '
        'txtIdFreq
        '
        Me.txtIdFreq.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtIdFreq.Enabled = False
        Me.txtIdFreq.Location = New System.Drawing.Point(151, 33)
        Me.txtIdFreq.Name = "txtIdFreq"
        Me.txtIdFreq.Size = New System.Drawing.Size(60, 20)
        Me.txtIdFreq.TabIndex = 25
        Me.txtIdFreq.Text = "UKN"
        Me.txtIdFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtIdFreq, "CHIP_ID[13:12] ID_FREQ")
        '
        'Label467
        '
        Me.Label467.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label467.AutoSize = True
        Me.Label467.Location = New System.Drawing.Point(345, 33)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(1, 1)
        Me.Label467.TabIndex = 8
        Me.Label467.Text = "ID Class of connected device." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Beamformer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Up-Down" &
    " Converter"
        Me.Label467.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label475
        '
        Me.Label475.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label475.AutoSize = True
        Me.Label475.Location = New System.Drawing.Point(34, 33)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(58, 1)
        Me.Label475.TabIndex = 6
        Me.Label475.Text = "ID_CLASS"
        Me.Label475.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label476
        '
        Me.Label476.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label476.AutoSize = True
        Me.Label476.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label476.Location = New System.Drawing.Point(28, 11)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(70, 13)
        Me.Label476.TabIndex = 0
        Me.Label476.Text = "Field Name"
        Me.Label476.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label477
        '
        Me.Label477.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label477.AutoSize = True
        Me.Label477.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label477.Location = New System.Drawing.Point(157, 11)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(47, 13)
        Me.Label477.TabIndex = 1
        Me.Label477.Text = "Control"
        Me.Label477.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label478
        '
        Me.Label478.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label478.AutoSize = True
        Me.Label478.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label478.Location = New System.Drawing.Point(345, 11)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(1, 13)
        Me.Label478.TabIndex = 2
        Me.Label478.Text = "Description"
        Me.Label478.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label479
        '
        Me.Label479.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label479.AutoSize = True
        Me.Label479.Location = New System.Drawing.Point(36, 30)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(53, 1)
        Me.Label479.TabIndex = 3
        Me.Label479.Text = "ID_FREQ"
        Me.Label479.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label480
        '
        Me.Label480.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label480.AutoSize = True
        Me.Label480.Location = New System.Drawing.Point(345, 30)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(1, 1)
        Me.Label480.TabIndex = 5
        Me.Label480.Text = "Frequency of connected device." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = 26GHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = 28GHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 = 39GHz"
        Me.Label480.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label481
        '
        Me.Label481.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label481.AutoSize = True
        Me.Label481.Location = New System.Drawing.Point(31, 27)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(63, 1)
        Me.Label481.TabIndex = 10
        Me.Label481.Text = "BASE_REV"
        '
        'Label483
        '
        Me.Label483.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label483.AutoSize = True
        Me.Label483.Location = New System.Drawing.Point(345, 27)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(1, 1)
        Me.Label483.TabIndex = 18
        Me.Label483.Text = "Base revision of connected device." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = V1XY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 = V2XY"
        '
        'Label488
        '
        Me.Label488.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label488.AutoSize = True
        Me.Label488.Location = New System.Drawing.Point(27, 24)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(71, 1)
        Me.Label488.TabIndex = 11
        Me.Label488.Text = "METAL_REV"
        '
        'Label489
        '
        Me.Label489.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label489.AutoSize = True
        Me.Label489.Location = New System.Drawing.Point(345, 24)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(1, 1)
        Me.Label489.TabIndex = 20
        Me.Label489.Text = "Metal revision of connected device." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "X in V1XY"
        '
        'Label490
        '
        Me.Label490.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label490.AutoSize = True
        Me.Label490.Location = New System.Drawing.Point(32, 21)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(61, 1)
        Me.Label490.TabIndex = 21
        Me.Label490.Text = "VARIANTS"
        '
        'Label491
        '
        Me.Label491.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label491.AutoSize = True
        Me.Label491.Location = New System.Drawing.Point(345, 21)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(1, 1)
        Me.Label491.TabIndex = 22
        Me.Label491.Text = "Variant of connected device." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y in V1XY"
        '
        'btnReadChipId
        '
        Me.btnReadChipId.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnReadChipId.Location = New System.Drawing.Point(131, 21)
        Me.btnReadChipId.MinimumSize = New System.Drawing.Size(90, 25)
        Me.btnReadChipId.Name = "btnReadChipId"
        Me.btnReadChipId.Size = New System.Drawing.Size(100, 25)
        Me.btnReadChipId.TabIndex = 23
        Me.btnReadChipId.Text = "Read Chip ID"
        Me.btnReadChipId.UseVisualStyleBackColor = True
        '
        'txtIdClass
        '
        Me.txtIdClass.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtIdClass.Enabled = False
        Me.txtIdClass.Location = New System.Drawing.Point(151, 36)
        Me.txtIdClass.Name = "txtIdClass"
        Me.txtIdClass.Size = New System.Drawing.Size(60, 20)
        Me.txtIdClass.TabIndex = 24
        Me.txtIdClass.Text = "UKN"
        Me.txtIdClass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtIdClass, "CHIP_ID[15:14] ID_CLASS")
        '
        'Label492
        '
        Me.Label492.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label492.AutoSize = True
        Me.Label492.Location = New System.Drawing.Point(345, 36)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(1, 1)
        Me.Label492.TabIndex = 31
        Me.Label492.Text = "CHIP_ID Register Value"
        Me.Label492.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label296
        '
        Me.Label296.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.Location = New System.Drawing.Point(262, 11)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(54, 13)
        Me.Label296.TabIndex = 32
        Me.Label296.Text = "Register"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label303
        '
        Me.Label303.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label303.AutoSize = True
        Me.Label303.Location = New System.Drawing.Point(264, 36)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(49, 1)
        Me.Label303.TabIndex = 33
        Me.Label303.Text = "CHIP_ID"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label304
        '
        Me.Label304.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label304.AutoSize = True
        Me.Label304.Location = New System.Drawing.Point(264, 33)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(49, 1)
        Me.Label304.TabIndex = 34
        Me.Label304.Text = "CHIP_ID"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label305
        '
        Me.Label305.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label305.AutoSize = True
        Me.Label305.Location = New System.Drawing.Point(264, 30)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(49, 1)
        Me.Label305.TabIndex = 35
        Me.Label305.Text = "CHIP_ID"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label327
        '
        Me.Label327.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label327.AutoSize = True
        Me.Label327.Location = New System.Drawing.Point(264, 27)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(49, 1)
        Me.Label327.TabIndex = 36
        Me.Label327.Text = "CHIP_ID"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label335
        '
        Me.Label335.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label335.AutoSize = True
        Me.Label335.Location = New System.Drawing.Point(264, 24)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(49, 1)
        Me.Label335.TabIndex = 37
        Me.Label335.Text = "CHIP_ID"
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label523
        '
        Me.Label523.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label523.AutoSize = True
        Me.Label523.Location = New System.Drawing.Point(264, 21)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(49, 1)
        Me.Label523.TabIndex = 38
        Me.Label523.Text = "CHIP_ID"
        Me.Label523.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPageCtrlCfg
        '
        Me.TabPageCtrlCfg.Controls.Add(Me.TableLayoutPanel6)
        Me.TabPageCtrlCfg.Location = New System.Drawing.Point(4, 22)
        Me.TabPageCtrlCfg.Name = "TabPageCtrlCfg"
        Me.TabPageCtrlCfg.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageCtrlCfg.Size = New System.Drawing.Size(184, 48)
        Me.TabPageCtrlCfg.TabIndex = 0
        Me.TabPageCtrlCfg.Text = "Config"
        Me.TabPageCtrlCfg.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel6.ColumnCount = 4
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.cbCtrlCfgStrobeProg, 1, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.chkCtrlCfgTrxEn, 1, 9)
        Me.TableLayoutPanel6.Controls.Add(Me.chkLblCtrlCfgTrn, 1, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.Label103, 3, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label104, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label39, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label40, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label41, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.lblMbBgSelectName, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.lblMbBgSelectDesc, 3, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.chkLblCtrlCfgStandby, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.lblMbPtAdjName, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.nudCtrlCfgSaIdx, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.lblMbPtAdjDesc, 3, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.lblMbRSelectName, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.lblMbRSelectDesc, 3, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.Label42, 0, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.Label43, 0, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.Label114, 0, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.chkLblCtrlCfgLoSel, 1, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.chkLblCtrlCfgLoEn, 1, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.chkLblCtrlCfgTrxSel, 1, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.Label215, 3, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.Label216, 3, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.Label217, 3, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.Label309, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label310, 2, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label311, 2, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Label312, 2, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.Label313, 2, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.Label314, 2, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.Label315, 2, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.Label316, 2, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.Label146, 0, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.Label169, 2, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.Label171, 0, 9)
        Me.TableLayoutPanel6.Controls.Add(Me.Label174, 2, 9)
        Me.TableLayoutPanel6.Controls.Add(Me.Label175, 3, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.Label181, 3, 9)
        Me.TableLayoutPanel6.Controls.Add(Me.btnCtrlCfgReset, 1, 1)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 10
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(178, 42)
        Me.TableLayoutPanel6.TabIndex = 1
        '
        'cbCtrlCfgStrobeProg
        '
        Me.cbCtrlCfgStrobeProg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbCtrlCfgStrobeProg.FormattingEnabled = True
        Me.cbCtrlCfgStrobeProg.Items.AddRange(New Object() {"000: Latch Buf", "001: TRX Tog", "010: TRX Tog", "011: TRX Tog", "100: LUT Inc", "101: LUT Inc", "110: LUT Inc"})
        Me.cbCtrlCfgStrobeProg.Location = New System.Drawing.Point(89, 39)
        Me.cbCtrlCfgStrobeProg.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.cbCtrlCfgStrobeProg.MinimumSize = New System.Drawing.Size(70, 0)
        Me.cbCtrlCfgStrobeProg.Name = "cbCtrlCfgStrobeProg"
        Me.cbCtrlCfgStrobeProg.Size = New System.Drawing.Size(110, 21)
        Me.cbCtrlCfgStrobeProg.TabIndex = 60
        Me.cbCtrlCfgStrobeProg.Text = "000: Latch Buf"
        Me.ToolTip1.SetToolTip(Me.cbCtrlCfgStrobeProg, "CTRL_CFG[7:5] STROBE_PROG")
        '
        'chkCtrlCfgTrxEn
        '
        Me.chkCtrlCfgTrxEn.Checked = False
        Me.chkCtrlCfgTrxEn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkCtrlCfgTrxEn.Inverted = False
        Me.chkCtrlCfgTrxEn.Location = New System.Drawing.Point(84, 47)
        Me.chkCtrlCfgTrxEn.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkCtrlCfgTrxEn.Name = "chkCtrlCfgTrxEn"
        Me.chkCtrlCfgTrxEn.SeparateLabel = True
        Me.chkCtrlCfgTrxEn.Size = New System.Drawing.Size(119, 30)
        Me.chkCtrlCfgTrxEn.TabIndex = 58
        Me.chkCtrlCfgTrxEn.TextCheckbox = ""
        Me.chkCtrlCfgTrxEn.TextChecked = "Enable Sig Paths"
        Me.chkCtrlCfgTrxEn.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkCtrlCfgTrxEn.TextUnchecked = "Disable Sig Paths"
        Me.ToolTip1.SetToolTip(Me.chkCtrlCfgTrxEn, "CTRL_CFG[0] TRX_EN")
        Me.chkCtrlCfgTrxEn.ToolTipCheckBoxHint = "CTRL_CFG[0] TRX_EN"
        Me.chkCtrlCfgTrxEn.ToolTipHints = "CTRL_CFG[0] TRX_EN"
        '
        'chkLblCtrlCfgTrn
        '
        Me.chkLblCtrlCfgTrn.Checked = False
        Me.chkLblCtrlCfgTrn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkLblCtrlCfgTrn.Inverted = False
        Me.chkLblCtrlCfgTrn.Location = New System.Drawing.Point(84, 46)
        Me.chkLblCtrlCfgTrn.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblCtrlCfgTrn.Name = "chkLblCtrlCfgTrn"
        Me.chkLblCtrlCfgTrn.SeparateLabel = True
        Me.chkLblCtrlCfgTrn.Size = New System.Drawing.Size(119, 30)
        Me.chkLblCtrlCfgTrn.TabIndex = 57
        Me.chkLblCtrlCfgTrn.TextCheckbox = ""
        Me.chkLblCtrlCfgTrn.TextChecked = "TX Enabled"
        Me.chkLblCtrlCfgTrn.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblCtrlCfgTrn.TextUnchecked = "RX Enabled"
        Me.ToolTip1.SetToolTip(Me.chkLblCtrlCfgTrn, "CTRL_CFG[1] TRn")
        Me.chkLblCtrlCfgTrn.ToolTipCheckBoxHint = "CTRL_CFG[1] TRn"
        Me.chkLblCtrlCfgTrn.ToolTipHints = "CTRL_CFG[1] TRn"
        '
        'Label103
        '
        Me.Label103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label103.Location = New System.Drawing.Point(300, 36)
        Me.Label103.MinimumSize = New System.Drawing.Size(351, 20)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(351, 20)
        Me.Label103.TabIndex = 11
        Me.Label103.Text = "Software RESET of the chip"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label104.Location = New System.Drawing.Point(6, 36)
        Me.Label104.MinimumSize = New System.Drawing.Size(70, 17)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(70, 17)
        Me.Label104.TabIndex = 9
        Me.Label104.Text = "RESET"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(6, 3)
        Me.Label39.MinimumSize = New System.Drawing.Size(70, 30)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(70, 30)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "Field Name"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(84, 3)
        Me.Label40.MinimumSize = New System.Drawing.Size(69, 30)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(119, 30)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "Control"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(300, 3)
        Me.Label41.MinimumSize = New System.Drawing.Size(416, 30)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(416, 30)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "Description"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMbBgSelectName
        '
        Me.lblMbBgSelectName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMbBgSelectName.Location = New System.Drawing.Point(6, 37)
        Me.lblMbBgSelectName.MinimumSize = New System.Drawing.Size(70, 17)
        Me.lblMbBgSelectName.Name = "lblMbBgSelectName"
        Me.lblMbBgSelectName.Size = New System.Drawing.Size(70, 17)
        Me.lblMbBgSelectName.TabIndex = 17
        Me.lblMbBgSelectName.Text = "STANDBY"
        Me.lblMbBgSelectName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMbBgSelectDesc
        '
        Me.lblMbBgSelectDesc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMbBgSelectDesc.Location = New System.Drawing.Point(300, 37)
        Me.lblMbBgSelectDesc.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lblMbBgSelectDesc.Name = "lblMbBgSelectDesc"
        Me.lblMbBgSelectDesc.Size = New System.Drawing.Size(100, 13)
        Me.lblMbBgSelectDesc.TabIndex = 22
        Me.lblMbBgSelectDesc.Text = "Standby Control 0: Normal Operation 1: STANDBY irrespective of STANDBY_SEL"
        Me.lblMbBgSelectDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkLblCtrlCfgStandby
        '
        Me.chkLblCtrlCfgStandby.Checked = False
        Me.chkLblCtrlCfgStandby.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkLblCtrlCfgStandby.Inverted = False
        Me.chkLblCtrlCfgStandby.Location = New System.Drawing.Point(84, 40)
        Me.chkLblCtrlCfgStandby.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblCtrlCfgStandby.Name = "chkLblCtrlCfgStandby"
        Me.chkLblCtrlCfgStandby.SeparateLabel = True
        Me.chkLblCtrlCfgStandby.Size = New System.Drawing.Size(119, 30)
        Me.chkLblCtrlCfgStandby.TabIndex = 30
        Me.chkLblCtrlCfgStandby.TextCheckbox = ""
        Me.chkLblCtrlCfgStandby.TextChecked = "Standby"
        Me.chkLblCtrlCfgStandby.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblCtrlCfgStandby.TextUnchecked = "Operation"
        Me.ToolTip1.SetToolTip(Me.chkLblCtrlCfgStandby, "CTRL_CFG[11] STANDBY")
        Me.chkLblCtrlCfgStandby.ToolTipCheckBoxHint = "CTRL_CFG[11] STANDBY"
        Me.chkLblCtrlCfgStandby.ToolTipHints = "CTRL_CFG[11] STANDBY"
        '
        'lblMbPtAdjName
        '
        Me.lblMbPtAdjName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMbPtAdjName.Location = New System.Drawing.Point(6, 38)
        Me.lblMbPtAdjName.MinimumSize = New System.Drawing.Size(70, 17)
        Me.lblMbPtAdjName.Name = "lblMbPtAdjName"
        Me.lblMbPtAdjName.Size = New System.Drawing.Size(70, 17)
        Me.lblMbPtAdjName.TabIndex = 16
        Me.lblMbPtAdjName.Text = "SA_IDX"
        Me.lblMbPtAdjName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudCtrlCfgSaIdx
        '
        Me.nudCtrlCfgSaIdx.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudCtrlCfgSaIdx.Location = New System.Drawing.Point(123, 41)
        Me.nudCtrlCfgSaIdx.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudCtrlCfgSaIdx.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudCtrlCfgSaIdx.Name = "nudCtrlCfgSaIdx"
        Me.nudCtrlCfgSaIdx.Size = New System.Drawing.Size(40, 20)
        Me.nudCtrlCfgSaIdx.TabIndex = 29
        Me.nudCtrlCfgSaIdx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudCtrlCfgSaIdx, "CTRL_CFG[10:8] SA_IDX ")
        '
        'lblMbPtAdjDesc
        '
        Me.lblMbPtAdjDesc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMbPtAdjDesc.Location = New System.Drawing.Point(300, 38)
        Me.lblMbPtAdjDesc.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lblMbPtAdjDesc.Name = "lblMbPtAdjDesc"
        Me.lblMbPtAdjDesc.Size = New System.Drawing.Size(100, 13)
        Me.lblMbPtAdjDesc.TabIndex = 19
        Me.lblMbPtAdjDesc.Text = "Sub-array Index"
        Me.lblMbPtAdjDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMbRSelectName
        '
        Me.lblMbRSelectName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMbRSelectName.Location = New System.Drawing.Point(6, 39)
        Me.lblMbRSelectName.MinimumSize = New System.Drawing.Size(70, 17)
        Me.lblMbRSelectName.Name = "lblMbRSelectName"
        Me.lblMbRSelectName.Size = New System.Drawing.Size(70, 17)
        Me.lblMbRSelectName.TabIndex = 18
        Me.lblMbRSelectName.Text = "STROBE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PROG"
        Me.lblMbRSelectName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMbRSelectDesc
        '
        Me.lblMbRSelectDesc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMbRSelectDesc.Location = New System.Drawing.Point(300, 39)
        Me.lblMbRSelectDesc.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lblMbRSelectDesc.Name = "lblMbRSelectDesc"
        Me.lblMbRSelectDesc.Size = New System.Drawing.Size(100, 13)
        Me.lblMbRSelectDesc.TabIndex = 23
        Me.lblMbRSelectDesc.Text = "Strobe Pin Functionality"
        Me.lblMbRSelectDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label42.Location = New System.Drawing.Point(6, 40)
        Me.Label42.MinimumSize = New System.Drawing.Size(70, 17)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(70, 17)
        Me.Label42.TabIndex = 34
        Me.Label42.Text = "LO_SEL"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Location = New System.Drawing.Point(6, 41)
        Me.Label43.MinimumSize = New System.Drawing.Size(70, 17)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(70, 17)
        Me.Label43.TabIndex = 35
        Me.Label43.Text = "LO_EN"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label114.Location = New System.Drawing.Point(6, 42)
        Me.Label114.MinimumSize = New System.Drawing.Size(70, 17)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(70, 17)
        Me.Label114.TabIndex = 36
        Me.Label114.Text = "TRX_SEL"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkLblCtrlCfgLoSel
        '
        Me.chkLblCtrlCfgLoSel.Checked = False
        Me.chkLblCtrlCfgLoSel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkLblCtrlCfgLoSel.Inverted = False
        Me.chkLblCtrlCfgLoSel.Location = New System.Drawing.Point(84, 43)
        Me.chkLblCtrlCfgLoSel.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblCtrlCfgLoSel.Name = "chkLblCtrlCfgLoSel"
        Me.chkLblCtrlCfgLoSel.SeparateLabel = True
        Me.chkLblCtrlCfgLoSel.Size = New System.Drawing.Size(119, 30)
        Me.chkLblCtrlCfgLoSel.TabIndex = 37
        Me.chkLblCtrlCfgLoSel.TextCheckbox = ""
        Me.chkLblCtrlCfgLoSel.TextChecked = "LO 4X"
        Me.chkLblCtrlCfgLoSel.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblCtrlCfgLoSel.TextUnchecked = "LO 2X"
        Me.ToolTip1.SetToolTip(Me.chkLblCtrlCfgLoSel, "CTRL_CFG[4] LO_SEL")
        Me.chkLblCtrlCfgLoSel.ToolTipCheckBoxHint = "CTRL_CFG[4] LO_SEL"
        Me.chkLblCtrlCfgLoSel.ToolTipHints = "CTRL_CFG[4] LO_SEL"
        '
        'chkLblCtrlCfgLoEn
        '
        Me.chkLblCtrlCfgLoEn.Checked = False
        Me.chkLblCtrlCfgLoEn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkLblCtrlCfgLoEn.Inverted = False
        Me.chkLblCtrlCfgLoEn.Location = New System.Drawing.Point(84, 44)
        Me.chkLblCtrlCfgLoEn.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblCtrlCfgLoEn.Name = "chkLblCtrlCfgLoEn"
        Me.chkLblCtrlCfgLoEn.SeparateLabel = True
        Me.chkLblCtrlCfgLoEn.Size = New System.Drawing.Size(119, 30)
        Me.chkLblCtrlCfgLoEn.TabIndex = 38
        Me.chkLblCtrlCfgLoEn.TextCheckbox = ""
        Me.chkLblCtrlCfgLoEn.TextChecked = "LO Enabled"
        Me.chkLblCtrlCfgLoEn.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblCtrlCfgLoEn.TextUnchecked = "LO Disabled"
        Me.ToolTip1.SetToolTip(Me.chkLblCtrlCfgLoEn, "CTRL_CFG[3] LO_EN")
        Me.chkLblCtrlCfgLoEn.ToolTipCheckBoxHint = "CTRL_CFG[3] LO_EN"
        Me.chkLblCtrlCfgLoEn.ToolTipHints = "CTRL_CFG[3] LO_EN"
        '
        'chkLblCtrlCfgTrxSel
        '
        Me.chkLblCtrlCfgTrxSel.Checked = False
        Me.chkLblCtrlCfgTrxSel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkLblCtrlCfgTrxSel.Inverted = False
        Me.chkLblCtrlCfgTrxSel.Location = New System.Drawing.Point(84, 45)
        Me.chkLblCtrlCfgTrxSel.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblCtrlCfgTrxSel.Name = "chkLblCtrlCfgTrxSel"
        Me.chkLblCtrlCfgTrxSel.SeparateLabel = True
        Me.chkLblCtrlCfgTrxSel.Size = New System.Drawing.Size(119, 30)
        Me.chkLblCtrlCfgTrxSel.TabIndex = 39
        Me.chkLblCtrlCfgTrxSel.TextCheckbox = ""
        Me.chkLblCtrlCfgTrxSel.TextChecked = "External GPIO"
        Me.chkLblCtrlCfgTrxSel.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblCtrlCfgTrxSel.TextUnchecked = "Internal Signal"
        Me.ToolTip1.SetToolTip(Me.chkLblCtrlCfgTrxSel, "CTRL_CFG[2] TRX_SEL")
        Me.chkLblCtrlCfgTrxSel.ToolTipCheckBoxHint = "CTRL_CFG[2] TRX_SEL"
        Me.chkLblCtrlCfgTrxSel.ToolTipHints = "CTRL_CFG[2] TRX_SEL"
        '
        'Label215
        '
        Me.Label215.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label215.Location = New System.Drawing.Point(300, 40)
        Me.Label215.MinimumSize = New System.Drawing.Size(83, 13)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(83, 13)
        Me.Label215.TabIndex = 40
        Me.Label215.Text = "LO Select 0: LO 2X 1: LO 4X"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label216
        '
        Me.Label216.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label216.Location = New System.Drawing.Point(300, 41)
        Me.Label216.MinimumSize = New System.Drawing.Size(86, 13)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(86, 13)
        Me.Label216.TabIndex = 41
        Me.Label216.Text = "LO Path Enable"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label217
        '
        Me.Label217.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label217.Location = New System.Drawing.Point(300, 42)
        Me.Label217.MinimumSize = New System.Drawing.Size(115, 13)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(115, 13)
        Me.Label217.TabIndex = 42
        Me.Label217.Text = "TRX Select 0: Uses internal signal for TRX toggle " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   1: Uses extenral TRX pin for TR" &
    "X toggle "
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label309
        '
        Me.Label309.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label309.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.Location = New System.Drawing.Point(212, 3)
        Me.Label309.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(79, 30)
        Me.Label309.TabIndex = 43
        Me.Label309.Text = "Register"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label310
        '
        Me.Label310.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label310.Location = New System.Drawing.Point(212, 36)
        Me.Label310.MinimumSize = New System.Drawing.Size(65, 15)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(79, 15)
        Me.Label310.TabIndex = 44
        Me.Label310.Text = "CTRL_CFG"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label311
        '
        Me.Label311.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label311.Location = New System.Drawing.Point(212, 37)
        Me.Label311.MinimumSize = New System.Drawing.Size(62, 13)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(79, 13)
        Me.Label311.TabIndex = 45
        Me.Label311.Text = "CTRL_CFG"
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label312
        '
        Me.Label312.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label312.Location = New System.Drawing.Point(212, 38)
        Me.Label312.MinimumSize = New System.Drawing.Size(62, 13)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(79, 13)
        Me.Label312.TabIndex = 46
        Me.Label312.Text = "CTRL_CFG"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label313
        '
        Me.Label313.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label313.Location = New System.Drawing.Point(212, 39)
        Me.Label313.MinimumSize = New System.Drawing.Size(62, 13)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(79, 13)
        Me.Label313.TabIndex = 47
        Me.Label313.Text = "CTRL_CFG"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label314
        '
        Me.Label314.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label314.Location = New System.Drawing.Point(212, 40)
        Me.Label314.MinimumSize = New System.Drawing.Size(62, 13)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(79, 13)
        Me.Label314.TabIndex = 48
        Me.Label314.Text = "CTRL_CFG"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label315
        '
        Me.Label315.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label315.Location = New System.Drawing.Point(212, 41)
        Me.Label315.MinimumSize = New System.Drawing.Size(62, 13)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(79, 13)
        Me.Label315.TabIndex = 49
        Me.Label315.Text = "CTRL_CFG"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label316
        '
        Me.Label316.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label316.Location = New System.Drawing.Point(212, 42)
        Me.Label316.MinimumSize = New System.Drawing.Size(62, 13)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(79, 13)
        Me.Label316.TabIndex = 50
        Me.Label316.Text = "CTRL_CFG"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label146
        '
        Me.Label146.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label146.Location = New System.Drawing.Point(6, 43)
        Me.Label146.MinimumSize = New System.Drawing.Size(70, 17)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(70, 17)
        Me.Label146.TabIndex = 51
        Me.Label146.Text = "TRn"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label169
        '
        Me.Label169.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label169.Location = New System.Drawing.Point(212, 43)
        Me.Label169.MinimumSize = New System.Drawing.Size(69, 13)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(79, 13)
        Me.Label169.TabIndex = 52
        Me.Label169.Text = "CTRL_CFG"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label171
        '
        Me.Label171.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label171.Location = New System.Drawing.Point(6, 44)
        Me.Label171.MinimumSize = New System.Drawing.Size(70, 17)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(70, 17)
        Me.Label171.TabIndex = 53
        Me.Label171.Text = "TRX_EN"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Me.Label174.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label174.Location = New System.Drawing.Point(212, 44)
        Me.Label174.MinimumSize = New System.Drawing.Size(70, 13)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(79, 13)
        Me.Label174.TabIndex = 54
        Me.Label174.Text = "CTRL_CFG"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label175
        '
        Me.Label175.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label175.Location = New System.Drawing.Point(300, 43)
        Me.Label175.MinimumSize = New System.Drawing.Size(176, 13)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(176, 13)
        Me.Label175.TabIndex = 55
        Me.Label175.Text = "TR Select 0: RX Enabled 1: TX Enabled"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label181
        '
        Me.Label181.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label181.Location = New System.Drawing.Point(300, 44)
        Me.Label181.MinimumSize = New System.Drawing.Size(177, 13)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(177, 13)
        Me.Label181.TabIndex = 56
        Me.Label181.Text = "TRX Enable 0: Disable Signal Paths 1: Enable Signal Paths"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCtrlCfgReset
        '
        Me.btnCtrlCfgReset.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnCtrlCfgReset.Location = New System.Drawing.Point(116, 39)
        Me.btnCtrlCfgReset.MinimumSize = New System.Drawing.Size(55, 25)
        Me.btnCtrlCfgReset.Name = "btnCtrlCfgReset"
        Me.btnCtrlCfgReset.Size = New System.Drawing.Size(55, 25)
        Me.btnCtrlCfgReset.TabIndex = 59
        Me.btnCtrlCfgReset.Text = "RESET"
        Me.ToolTip1.SetToolTip(Me.btnCtrlCfgReset, "CTRL_CFG[13] RESET")
        Me.btnCtrlCfgReset.UseVisualStyleBackColor = True
        '
        'TabPageMbias
        '
        Me.TabPageMbias.Controls.Add(Me.TableLayoutPanel32)
        Me.TabPageMbias.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMbias.Name = "TabPageMbias"
        Me.TabPageMbias.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMbias.Size = New System.Drawing.Size(184, 48)
        Me.TabPageMbias.TabIndex = 1
        Me.TabPageMbias.Text = "Master Bias"
        Me.TabPageMbias.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel32
        '
        Me.TableLayoutPanel32.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel32.ColumnCount = 4
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel32.Controls.Add(Me.Label421, 4, 5)
        Me.TableLayoutPanel32.Controls.Add(Me.Label398, 2, 5)
        Me.TableLayoutPanel32.Controls.Add(Me.nudMbiasPtAdj, 1, 5)
        Me.TableLayoutPanel32.Controls.Add(Me.Label397, 0, 5)
        Me.TableLayoutPanel32.Controls.Add(Me.nudMbiasPtat2Slope, 1, 4)
        Me.TableLayoutPanel32.Controls.Add(Me.nudMbiasSctatCtrl, 1, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.chkLblMbiasMbiasEn, 1, 7)
    End Sub

End Class
