Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'trkTxVgaVga2Ctrl
        '
        Me.trkTxVgaVga2Ctrl.Size = New System.Drawing.Size(150, 35)
        Me.trkTxVgaVga2Ctrl.SkippedValues = Nothing
        Me.trkTxVgaVga2Ctrl.SkipValues = False
        Me.trkTxVgaVga2Ctrl.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkTxVgaVga2Ctrl.TabIndex = 1
        Me.trkTxVgaVga2Ctrl.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkTxVgaVga2Ctrl.TextBoxDataType = calneTia.eTextBoxDataType.Int
        Me.trkTxVgaVga2Ctrl.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkTxVgaVga2Ctrl.textBoxForeColor = System.Drawing.Color.Black
        Me.trkTxVgaVga2Ctrl.textBoxformatString = ""
        Me.trkTxVgaVga2Ctrl.textBoxName = Nothing
        Me.trkTxVgaVga2Ctrl.TextBoxSize = New System.Drawing.Size(34, 20)
        Me.trkTxVgaVga2Ctrl.textBoxStringPrepend = ""
        Me.trkTxVgaVga2Ctrl.TickInterval = 4
        Me.trkTxVgaVga2Ctrl.TickOffset = 3
        Me.trkTxVgaVga2Ctrl.TickThickness = 1!
        Me.trkTxVgaVga2Ctrl.TickType = gTrackBar.eTickType.Down_Left
        Me.trkTxVgaVga2Ctrl.TickWidth = 7
        Me.ToolTip1.SetToolTip(Me.trkTxVgaVga2Ctrl, "TX_VGA_SET[11:7] TXVGA2_CTRL")
        Me.trkTxVgaVga2Ctrl.ToolTipHints = ""
        Me.trkTxVgaVga2Ctrl.Value = 0
        Me.trkTxVgaVga2Ctrl.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'Label90
        '
        Me.Label90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label90.Location = New System.Drawing.Point(6, 54)
        Me.Label90.MinimumSize = New System.Drawing.Size(113, 13)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(169, 13)
        Me.Label90.TabIndex = 9
        Me.Label90.Text = "TXVGA1_CTRL"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trkTxVgaVga1Ctrl
        '
        Me.trkTxVgaVga1Ctrl.ChangeIncrement = 1
        Me.trkTxVgaVga1Ctrl.ChangeLarge = 4
        Me.trkTxVgaVga1Ctrl.ChangeSmall = 1
        Me.trkTxVgaVga1Ctrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkTxVgaVga1Ctrl.Location = New System.Drawing.Point(181, 54)
        Me.trkTxVgaVga1Ctrl.Margin = New System.Windows.Forms.Padding(0)
        Me.trkTxVgaVga1Ctrl.maxValue = 31
        Me.trkTxVgaVga1Ctrl.MinimumSize = New System.Drawing.Size(150, 35)
        Me.trkTxVgaVga1Ctrl.minValue = 0
        Me.trkTxVgaVga1Ctrl.Name = "trkTxVgaVga1Ctrl"
        Me.trkTxVgaVga1Ctrl.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkTxVgaVga1Ctrl.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkTxVgaVga1Ctrl.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkTxVgaVga1Ctrl.Size = New System.Drawing.Size(150, 35)
        Me.trkTxVgaVga1Ctrl.SkippedValues = Nothing
        Me.trkTxVgaVga1Ctrl.SkipValues = False
        Me.trkTxVgaVga1Ctrl.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkTxVgaVga1Ctrl.TabIndex = 0
        Me.trkTxVgaVga1Ctrl.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkTxVgaVga1Ctrl.TextBoxDataType = calneTia.eTextBoxDataType.Int
        Me.trkTxVgaVga1Ctrl.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkTxVgaVga1Ctrl.textBoxForeColor = System.Drawing.Color.Black
        Me.trkTxVgaVga1Ctrl.textBoxformatString = ""
        Me.trkTxVgaVga1Ctrl.textBoxName = Nothing
        Me.trkTxVgaVga1Ctrl.TextBoxSize = New System.Drawing.Size(34, 20)
        Me.trkTxVgaVga1Ctrl.textBoxStringPrepend = ""
        Me.trkTxVgaVga1Ctrl.TickInterval = 4
        Me.trkTxVgaVga1Ctrl.TickOffset = 3
        Me.trkTxVgaVga1Ctrl.TickThickness = 1!
        Me.trkTxVgaVga1Ctrl.TickType = gTrackBar.eTickType.Down_Left
        Me.trkTxVgaVga1Ctrl.TickWidth = 7
        Me.ToolTip1.SetToolTip(Me.trkTxVgaVga1Ctrl, "TX_VGA_SET[6:2] TXVGA1_CTRL")
        Me.trkTxVgaVga1Ctrl.ToolTipHints = ""
        Me.trkTxVgaVga1Ctrl.Value = 0
        Me.trkTxVgaVga1Ctrl.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'Label165
        '
        Me.Label165.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label165.Location = New System.Drawing.Point(6, 62)
        Me.Label165.MinimumSize = New System.Drawing.Size(135, 13)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(169, 13)
        Me.Label165.TabIndex = 13
        Me.Label165.Text = "TXVGA_SW_0p25"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkTxVgaVgaSw0p25
        '
        Me.chkTxVgaVgaSw0p25.Checked = False
        Me.chkTxVgaVgaSw0p25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkTxVgaVgaSw0p25.Inverted = False
        Me.chkTxVgaVgaSw0p25.Location = New System.Drawing.Point(184, 65)
        Me.chkTxVgaVgaSw0p25.MinimumSize = New System.Drawing.Size(100, 35)
        Me.chkTxVgaVgaSw0p25.Name = "chkTxVgaVgaSw0p25"
        Me.chkTxVgaVgaSw0p25.SeparateLabel = True
        Me.chkTxVgaVgaSw0p25.Size = New System.Drawing.Size(100, 35)
        Me.chkTxVgaVgaSw0p25.TabIndex = 43
        Me.chkTxVgaVgaSw0p25.TextCheckbox = ""
        Me.chkTxVgaVgaSw0p25.TextChecked = "Atten Disabled (High Gain)"
        Me.chkTxVgaVgaSw0p25.TextDisplayLocation = checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkTxVgaVgaSw0p25.TextUnchecked = "Atten Enabled (Low Gain)"
        Me.ToolTip1.SetToolTip(Me.chkTxVgaVgaSw0p25, "TX_VGA_SET[0] TXVGA_SW_0p25")
        Me.chkTxVgaVgaSw0p25.ToolTipCheckBoxHint = ""
        Me.chkTxVgaVgaSw0p25.ToolTipHints = ""
        '
        'Label237
        '
        Me.Label237.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label237.Location = New System.Drawing.Point(-117, 62)
        Me.Label237.MinimumSize = New System.Drawing.Size(76, 13)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(94, 13)
        Me.Label237.TabIndex = 36
        Me.Label237.Text = "TX_VGA_SET"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label227
        '
        Me.Label227.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label227.Location = New System.Drawing.Point(-14, 62)
        Me.Label227.MinimumSize = New System.Drawing.Size(141, 13)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(194, 13)
        Me.Label227.TabIndex = 26
        Me.Label227.Text = "Removes 0.25dB Attenuator"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label223
        '
        Me.Label223.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label223.Location = New System.Drawing.Point(-14, 54)
        Me.Label223.MinimumSize = New System.Drawing.Size(154, 13)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(194, 13)
        Me.Label223.TabIndex = 22
        Me.Label223.Text = "TX VGA1 Amplifier Gain Setting"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label164
        '
        Me.Label164.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label164.Location = New System.Drawing.Point(-14, 46)
        Me.Label164.MinimumSize = New System.Drawing.Size(148, 13)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(194, 13)
        Me.Label164.TabIndex = 135
        Me.Label164.Text = "TX VGA1 PTAT / PTAT^2 Setting"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trkTxFeRfVgaGain
        '
        Me.trkTxFeRfVgaGain.ChangeIncrement = 1
        Me.trkTxFeRfVgaGain.ChangeLarge = 4
        Me.trkTxFeRfVgaGain.ChangeSmall = 1
        Me.trkTxFeRfVgaGain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkTxFeRfVgaGain.Location = New System.Drawing.Point(181, 26)
        Me.trkTxFeRfVgaGain.Margin = New System.Windows.Forms.Padding(0)
        Me.trkTxFeRfVgaGain.maxValue = 15
        Me.trkTxFeRfVgaGain.MinimumSize = New System.Drawing.Size(150, 35)
        Me.trkTxFeRfVgaGain.minValue = 0
        Me.trkTxFeRfVgaGain.Name = "trkTxFeRfVgaGain"
        Me.trkTxFeRfVgaGain.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkTxFeRfVgaGain.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkTxFeRfVgaGain.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkTxFeRfVgaGain.Size = New System.Drawing.Size(150, 35)
        Me.trkTxFeRfVgaGain.SkippedValues = Nothing
        Me.trkTxFeRfVgaGain.SkipValues = False
        Me.trkTxFeRfVgaGain.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkTxFeRfVgaGain.TabIndex = 136
        Me.trkTxFeRfVgaGain.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkTxFeRfVgaGain.TextBoxDataType = calneTia.eTextBoxDataType.Int
        Me.trkTxFeRfVgaGain.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkTxFeRfVgaGain.textBoxForeColor = System.Drawing.Color.Black
        Me.trkTxFeRfVgaGain.textBoxformatString = ""
        Me.trkTxFeRfVgaGain.textBoxName = Nothing
        Me.trkTxFeRfVgaGain.TextBoxSize = New System.Drawing.Size(34, 20)
        Me.trkTxFeRfVgaGain.textBoxStringPrepend = ""
        Me.trkTxFeRfVgaGain.TickInterval = 2
        Me.trkTxFeRfVgaGain.TickOffset = 3
        Me.trkTxFeRfVgaGain.TickThickness = 1!
        Me.trkTxFeRfVgaGain.TickType = gTrackBar.eTickType.Down_Left
        Me.trkTxFeRfVgaGain.TickWidth = 7
        Me.ToolTip1.SetToolTip(Me.trkTxFeRfVgaGain, "TX_FE_SET[11:8] TX_RFVGA_GAIN")
        Me.trkTxFeRfVgaGain.ToolTipHints = ""
        Me.trkTxFeRfVgaGain.Value = 0
        Me.trkTxFeRfVgaGain.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'Label458
        '
        Me.Label458.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label458.Location = New System.Drawing.Point(6, 26)
        Me.Label458.MinimumSize = New System.Drawing.Size(75, 13)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(169, 13)
        Me.Label458.TabIndex = 132
        Me.Label458.Text = "TX_RFVGA_GAIN"
        Me.Label458.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabTxBias
        '
        Me.tabTxBias.Controls.Add(Me.TabControl4)
        Me.tabTxBias.Location = New System.Drawing.Point(4, 22)
        Me.tabTxBias.Margin = New System.Windows.Forms.Padding(0)
        Me.tabTxBias.Name = "tabTxBias"
        Me.tabTxBias.Size = New System.Drawing.Size(192, 74)
        Me.tabTxBias.TabIndex = 3
        Me.tabTxBias.Text = "Bias"
        Me.tabTxBias.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage2)
        Me.TabControl4.Controls.Add(Me.TabPage1)
        Me.TabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl4.Location = New System.Drawing.Point(0, 0)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(192, 74)
        Me.TabControl4.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel41)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(184, 48)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "PA, RFVGA, MIX"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel41
        '
        Me.TableLayoutPanel41.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel41.ColumnCount = 7
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel41.Controls.Add(Me.Label570, 0, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.Label571, 1, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.Label572, 4, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.Label573, 5, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.nudTxDrvCascBias, 1, 7)
        Me.TableLayoutPanel41.Controls.Add(Me.Label590, 0, 7)
        Me.TableLayoutPanel41.Controls.Add(Me.Label591, 0, 6)
        Me.TableLayoutPanel41.Controls.Add(Me.Label592, 0, 5)
        Me.TableLayoutPanel41.Controls.Add(Me.nudTxPaBias, 1, 5)
        Me.TableLayoutPanel41.Controls.Add(Me.nudTxPaCascBias, 1, 4)
        Me.TableLayoutPanel41.Controls.Add(Me.Label593, 0, 4)
        Me.TableLayoutPanel41.Controls.Add(Me.Label594, 0, 3)
        Me.TableLayoutPanel41.Controls.Add(Me.nudTxPaCascCap, 1, 3)
        Me.TableLayoutPanel41.Controls.Add(Me.Label595, 0, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.chkTxPaBgPt, 1, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.Label596, 0, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.Label597, 2, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.Label598, 6, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.Label600, 2, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.Label601, 2, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.Label602, 2, 3)
        Me.TableLayoutPanel41.Controls.Add(Me.Label603, 2, 4)
        Me.TableLayoutPanel41.Controls.Add(Me.Label604, 2, 5)
        Me.TableLayoutPanel41.Controls.Add(Me.Label605, 2, 6)
        Me.TableLayoutPanel41.Controls.Add(Me.Label606, 2, 7)
        Me.TableLayoutPanel41.Controls.Add(Me.Label613, 2, 8)
        Me.TableLayoutPanel41.Controls.Add(Me.Label612, 2, 9)
        Me.TableLayoutPanel41.Controls.Add(Me.Label589, 0, 8)
        Me.TableLayoutPanel41.Controls.Add(Me.Label588, 0, 9)
        Me.TableLayoutPanel41.Controls.Add(Me.nudTxChBias, 1, 9)
        Me.TableLayoutPanel41.Controls.Add(Me.nuxTxDrvBias, 1, 8)
        Me.TableLayoutPanel41.Controls.Add(Me.Label587, 4, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.Label586, 4, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.Label611, 6, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.Label610, 6, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.Label585, 4, 3)
        Me.TableLayoutPanel41.Controls.Add(Me.nudTxRfVgaVCasc, 5, 3)
        Me.TableLayoutPanel41.Controls.Add(Me.Label609, 6, 3)
        Me.TableLayoutPanel41.Controls.Add(Me.Label584, 4, 4)
        Me.TableLayoutPanel41.Controls.Add(Me.nudTxRfVgaBias, 5, 4)
        Me.TableLayoutPanel41.Controls.Add(Me.Label607, 6, 4)
        Me.TableLayoutPanel41.Controls.Add(Me.Label583, 4, 5)
        Me.TableLayoutPanel41.Controls.Add(Me.Label608, 6, 5)
        Me.TableLayoutPanel41.Controls.Add(Me.nudTxMxrQBias, 5, 7)
        Me.TableLayoutPanel41.Controls.Add(Me.Label581, 4, 7)
        Me.TableLayoutPanel41.Controls.Add(Me.Label615, 6, 7)
        Me.TableLayoutPanel41.Controls.Add(Me.Label582, 4, 6)
        Me.TableLayoutPanel41.Controls.Add(Me.nudTxMxrIBias, 5, 6)
        Me.TableLayoutPanel41.Controls.Add(Me.Label614, 6, 6)
        Me.TableLayoutPanel41.Controls.Add(Me.cbTxDrvPtPt2Bg, 1, 6)
        Me.TableLayoutPanel41.Controls.Add(Me.cbTxMxrPtPt2Bg, 5, 5)
        Me.TableLayoutPanel41.Controls.Add(Me.chkTxRfVgaEn, 5, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.cbTxRfVgaPtPt2Bg, 5, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.nudTxPaRfFbCtrl, 1, 1)
        Me.TableLayoutPanel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel41.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel41.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel41.Name = "TableLayoutPanel41"
        Me.TableLayoutPanel41.RowCount = 10
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel41.Size = New System.Drawing.Size(178, 42)
        Me.TableLayoutPanel41.TabIndex = 1
        '
        'Label570
        '
        Me.Label570.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label570.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label570.Location = New System.Drawing.Point(5, 2)
        Me.Label570.MinimumSize = New System.Drawing.Size(66, 13)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(144, 20)
        Me.Label570.TabIndex = 0
        Me.Label570.Text = "Field Name"
        Me.Label570.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label571
        '
        Me.Label571.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label571.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label571.Location = New System.Drawing.Point(157, 2)
        Me.Label571.MinimumSize = New System.Drawing.Size(40, 13)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(40, 20)
        Me.Label571.TabIndex = 1
        Me.Label571.Text = "Control"
        Me.Label571.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label572
        '
        Me.Label572.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label572.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label572.Location = New System.Drawing.Point(96, 2)
        Me.Label572.MinimumSize = New System.Drawing.Size(66, 13)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(144, 20)
        Me.Label572.TabIndex = 18
        Me.Label572.Text = "Field Name"
        Me.Label572.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label573
        '
        Me.Label573.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label573.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label573.Location = New System.Drawing.Point(248, 2)
        Me.Label573.MinimumSize = New System.Drawing.Size(40, 13)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(40, 20)
        Me.Label573.TabIndex = 27
        Me.Label573.Text = "Control"
        Me.Label573.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudTxDrvCascBias
        '
        Me.nudTxDrvCascBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxDrvCascBias.Location = New System.Drawing.Point(157, 39)
        Me.nudTxDrvCascBias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxDrvCascBias.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxDrvCascBias.Name = "nudTxDrvCascBias"
        Me.nudTxDrvCascBias.Size = New System.Drawing.Size(40, 20)
        Me.nudTxDrvCascBias.TabIndex = 8
        Me.nudTxDrvCascBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxDrvCascBias, "TX_DRV_BIAS[9:7] TX_DRV_CASC_BIAS")
        '
        'Label590
        '
        Me.Label590.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label590.Location = New System.Drawing.Point(13, 36)
        Me.Label590.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label590.Name = "Label590"
        Me.Label590.Size = New System.Drawing.Size(127, 20)
        Me.Label590.TabIndex = 15
        Me.Label590.Text = "TX_DRV_CASC_BIAS"
        Me.Label590.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label591
        '
        Me.Label591.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label591.Location = New System.Drawing.Point(13, 34)
        Me.Label591.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(127, 20)
        Me.Label591.TabIndex = 14
        Me.Label591.Text = "TX_DRV_PT_PT2_BG"
        Me.Label591.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label592
        '
        Me.Label592.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label592.Location = New System.Drawing.Point(22, 32)
        Me.Label592.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(110, 20)
        Me.Label592.TabIndex = 13
        Me.Label592.Text = "TX_PA_BIAS"
        Me.Label592.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudTxPaBias
        '
        Me.nudTxPaBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxPaBias.Location = New System.Drawing.Point(157, 35)
        Me.nudTxPaBias.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudTxPaBias.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxPaBias.Name = "nudTxPaBias"
        Me.nudTxPaBias.Size = New System.Drawing.Size(40, 20)
        Me.nudTxPaBias.TabIndex = 5
        Me.nudTxPaBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxPaBias, "TX_PA_BIAS[3:0] TX_PA_BIAS")
        '
        'nudTxPaCascBias
        '
        Me.nudTxPaCascBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxPaCascBias.Location = New System.Drawing.Point(157, 33)
        Me.nudTxPaCascBias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxPaCascBias.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxPaCascBias.Name = "nudTxPaCascBias"
        Me.nudTxPaCascBias.Size = New System.Drawing.Size(40, 20)
        Me.nudTxPaCascBias.TabIndex = 4
        Me.nudTxPaCascBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxPaCascBias, "TX_PA_BIAS[8:6] TX_PA_CASC_BIAS")
        '
        'Label593
        '
        Me.Label593.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label593.Location = New System.Drawing.Point(22, 30)
        Me.Label593.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label593.Name = "Label593"
        Me.Label593.Size = New System.Drawing.Size(110, 20)
        Me.Label593.TabIndex = 12
        Me.Label593.Text = "TX_PA_CASC_BIAS"
        Me.Label593.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label594
        '
        Me.Label594.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label594.Location = New System.Drawing.Point(22, 28)
        Me.Label594.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label594.Name = "Label594"
        Me.Label594.Size = New System.Drawing.Size(110, 20)
        Me.Label594.TabIndex = 11
        Me.Label594.Text = "TX_PA_CASC_CAP"
        Me.Label594.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudTxPaCascCap
        '
        Me.nudTxPaCascCap.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxPaCascCap.Location = New System.Drawing.Point(157, 31)
        Me.nudTxPaCascCap.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxPaCascCap.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxPaCascCap.Name = "nudTxPaCascCap"
        Me.nudTxPaCascCap.Size = New System.Drawing.Size(40, 20)
        Me.nudTxPaCascCap.TabIndex = 3
        Me.nudTxPaCascCap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxPaCascCap, "TX_PA_BIAS[10:9] TX_PA_CASC_CAP")
        '
        'Label595
        '
        Me.Label595.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label595.Location = New System.Drawing.Point(22, 26)
        Me.Label595.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label595.Name = "Label595"
        Me.Label595.Size = New System.Drawing.Size(110, 20)
        Me.Label595.TabIndex = 10
        Me.Label595.Text = "TX_PA_BG_PT"
        Me.Label595.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkTxPaBgPt
        '
        Me.chkTxPaBgPt.Checked = False
        Me.chkTxPaBgPt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkTxPaBgPt.Inverted = False
        Me.chkTxPaBgPt.Location = New System.Drawing.Point(157, 29)
        Me.chkTxPaBgPt.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkTxPaBgPt.Name = "chkTxPaBgPt"
        Me.chkTxPaBgPt.SeparateLabel = True
        Me.chkTxPaBgPt.Size = New System.Drawing.Size(50, 30)
        Me.chkTxPaBgPt.TabIndex = 2
        Me.chkTxPaBgPt.TextCheckbox = ""
        Me.chkTxPaBgPt.TextChecked = "BG"
        Me.chkTxPaBgPt.TextDisplayLocation = checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkTxPaBgPt.TextUnchecked = "PTAT"
        Me.ToolTip1.SetToolTip(Me.chkTxPaBgPt, "TX_PA_BIAS[13] TX_PA_BG_PT")
        Me.chkTxPaBgPt.ToolTipCheckBoxHint = ""
        Me.chkTxPaBgPt.ToolTipHints = ""
        '
        'Label596
        '
        Me.Label596.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label596.Location = New System.Drawing.Point(22, 24)
        Me.Label596.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label596.Name = "Label596"
        Me.Label596.Size = New System.Drawing.Size(110, 20)
        Me.Label596.TabIndex = 22
        Me.Label596.Text = "TX_PA_RFFB_CTRL"
        Me.Label596.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label597
        '
        Me.Label597.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label597.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label597.Location = New System.Drawing.Point(-11, 2)
        Me.Label597.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label597.Name = "Label597"
        Me.Label597.Size = New System.Drawing.Size(94, 20)
        Me.Label597.TabIndex = 50
        Me.Label597.Text = "Register"
        Me.Label597.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label598
        '
        Me.Label598.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label598.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label598.Location = New System.Drawing.Point(80, 2)
        Me.Label598.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label598.Name = "Label598"
        Me.Label598.Size = New System.Drawing.Size(94, 20)
        Me.Label598.TabIndex = 51
        Me.Label598.Text = "Register"
        Me.Label598.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label600
        '
        Me.Label600.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label600.Location = New System.Drawing.Point(-11, 24)
        Me.Label600.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label600.Name = "Label600"
        Me.Label600.Size = New System.Drawing.Size(100, 20)
        Me.Label600.TabIndex = 53
        Me.Label600.Text = "TX_PA_BIAS"
        Me.Label600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label601
        '
        Me.Label601.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label601.Location = New System.Drawing.Point(-11, 26)
        Me.Label601.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(100, 20)
        Me.Label601.TabIndex = 54
        Me.Label601.Text = "TX_PA_BIAS"
        Me.Label601.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label602
        '
        Me.Label602.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label602.Location = New System.Drawing.Point(-11, 28)
        Me.Label602.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(100, 20)
        Me.Label602.TabIndex = 55
        Me.Label602.Text = "TX_PA_BIAS"
        Me.Label602.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label603
        '
        Me.Label603.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label603.Location = New System.Drawing.Point(-11, 30)
        Me.Label603.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(100, 20)
        Me.Label603.TabIndex = 56
        Me.Label603.Text = "TX_PA_BIAS"
        Me.Label603.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label604
        '
        Me.Label604.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label604.Location = New System.Drawing.Point(-11, 32)
        Me.Label604.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label604.Name = "Label604"
        Me.Label604.Size = New System.Drawing.Size(100, 20)
        Me.Label604.TabIndex = 57
        Me.Label604.Text = "TX_PA_BIAS"
        Me.Label604.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label605
        '
        Me.Label605.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label605.Location = New System.Drawing.Point(-11, 34)
        Me.Label605.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label605.Name = "Label605"
        Me.Label605.Size = New System.Drawing.Size(100, 20)
        Me.Label605.TabIndex = 58
        Me.Label605.Text = "TX_DRV_BIAS"
        Me.Label605.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label606
        '
        Me.Label606.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label606.Location = New System.Drawing.Point(-11, 36)
        Me.Label606.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(100, 20)
        Me.Label606.TabIndex = 59
        Me.Label606.Text = "TX_DRV_BIAS"
        Me.Label606.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label613
        '
        Me.Label613.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label613.Location = New System.Drawing.Point(-11, 38)
        Me.Label613.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(100, 20)
        Me.Label613.TabIndex = 66
        Me.Label613.Text = "TX_DRV_BIAS"
        Me.Label613.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label612
        '
        Me.Label612.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label612.Location = New System.Drawing.Point(-11, 40)
        Me.Label612.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(100, 20)
        Me.Label612.TabIndex = 65
        Me.Label612.Text = "TX_DRV_BIAS"
        Me.Label612.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label589
        '
        Me.Label589.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label589.Location = New System.Drawing.Point(22, 38)
        Me.Label589.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(110, 20)
        Me.Label589.TabIndex = 16
        Me.Label589.Text = "TX_DRV_BIAS"
        Me.Label589.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label588
        '
        Me.Label588.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label588.Location = New System.Drawing.Point(22, 40)
        Me.Label588.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(110, 20)
        Me.Label588.TabIndex = 17
        Me.Label588.Text = "TX_BIAS"
        Me.Label588.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudTxChBias
        '
        Me.nudTxChBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxChBias.Location = New System.Drawing.Point(157, 43)
        Me.nudTxChBias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxChBias.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxChBias.Name = "nudTxChBias"
        Me.nudTxChBias.Size = New System.Drawing.Size(40, 20)
        Me.nudTxChBias.TabIndex = 9
        Me.nudTxChBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxChBias, "TX_DRV_BIAS[2:0] TX_BIAS")
        '
        'nuxTxDrvBias
        '
        Me.nuxTxDrvBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nuxTxDrvBias.Location = New System.Drawing.Point(157, 41)
        Me.nuxTxDrvBias.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nuxTxDrvBias.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nuxTxDrvBias.Name = "nuxTxDrvBias"
        Me.nuxTxDrvBias.Size = New System.Drawing.Size(40, 20)
        Me.nuxTxDrvBias.TabIndex = 7
        Me.nuxTxDrvBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nuxTxDrvBias, "TX_DRV_BIAS[6:3] TX_DRV_BIAS")
        '
        'Label587
        '
        Me.Label587.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label587.Location = New System.Drawing.Point(113, 24)
        Me.Label587.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label587.Name = "Label587"
        Me.Label587.Size = New System.Drawing.Size(110, 20)
        Me.Label587.TabIndex = 19
        Me.Label587.Text = "TX_RFVGA_EN"
        Me.Label587.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label586
        '
        Me.Label586.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label586.Location = New System.Drawing.Point(96, 26)
        Me.Label586.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label586.Name = "Label586"
        Me.Label586.Size = New System.Drawing.Size(144, 20)
        Me.Label586.TabIndex = 21
        Me.Label586.Text = "TX_RFVGA_PT_PT2_BG"
        Me.Label586.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label611
        '
        Me.Label611.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label611.Location = New System.Drawing.Point(80, 24)
        Me.Label611.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label611.Name = "Label611"
        Me.Label611.Size = New System.Drawing.Size(100, 20)
        Me.Label611.TabIndex = 64
        Me.Label611.Text = "TX_RFVGA"
        Me.Label611.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label610
        '
        Me.Label610.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label610.Location = New System.Drawing.Point(80, 26)
        Me.Label610.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label610.Name = "Label610"
        Me.Label610.Size = New System.Drawing.Size(100, 20)
        Me.Label610.TabIndex = 63
        Me.Label610.Text = "TX_RFVGA"
        Me.Label610.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label585
        '
        Me.Label585.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label585.Location = New System.Drawing.Point(113, 28)
        Me.Label585.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label585.Name = "Label585"
        Me.Label585.Size = New System.Drawing.Size(110, 20)
        Me.Label585.TabIndex = 30
        Me.Label585.Text = "TX_RFVGA_VCASC"
        Me.Label585.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudTxRfVgaVCasc
        '
        Me.nudTxRfVgaVCasc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxRfVgaVCasc.Location = New System.Drawing.Point(248, 31)
        Me.nudTxRfVgaVCasc.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxRfVgaVCasc.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxRfVgaVCasc.Name = "nudTxRfVgaVCasc"
        Me.nudTxRfVgaVCasc.Size = New System.Drawing.Size(40, 20)
        Me.nudTxRfVgaVCasc.TabIndex = 44
        Me.nudTxRfVgaVCasc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxRfVgaVCasc, "TX_RFVGA[4:3] TX_RFVGA_VCASC")
        '
        'Label609
        '
        Me.Label609.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label609.Location = New System.Drawing.Point(80, 28)
        Me.Label609.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label609.Name = "Label609"
        Me.Label609.Size = New System.Drawing.Size(100, 20)
        Me.Label609.TabIndex = 62
        Me.Label609.Text = "TX_RFVGA"
        Me.Label609.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label584
        '
        Me.Label584.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label584.Location = New System.Drawing.Point(113, 30)
        Me.Label584.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label584.Name = "Label584"
        Me.Label584.Size = New System.Drawing.Size(110, 20)
        Me.Label584.TabIndex = 20
        Me.Label584.Text = "TX_RFVGA_BIAS"
        Me.Label584.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudTxRfVgaBias
        '
        Me.nudTxRfVgaBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxRfVgaBias.Location = New System.Drawing.Point(248, 33)
        Me.nudTxRfVgaBias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxRfVgaBias.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxRfVgaBias.Name = "nudTxRfVgaBias"
        Me.nudTxRfVgaBias.Size = New System.Drawing.Size(40, 20)
        Me.nudTxRfVgaBias.TabIndex = 41
        Me.nudTxRfVgaBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxRfVgaBias, "TX_RFVGA[2:0] TX_RFVGA_BIAS")
        '
        'Label607
        '
        Me.Label607.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label607.Location = New System.Drawing.Point(80, 30)
        Me.Label607.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label607.Name = "Label607"
        Me.Label607.Size = New System.Drawing.Size(100, 20)
        Me.Label607.TabIndex = 60
        Me.Label607.Text = "TX_RFVGA"
        Me.Label607.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label583
        '
        Me.Label583.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label583.Location = New System.Drawing.Point(104, 32)
        Me.Label583.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label583.Name = "Label583"
        Me.Label583.Size = New System.Drawing.Size(127, 20)
        Me.Label583.TabIndex = 26
        Me.Label583.Text = "TX_MXR_PT_PT2_BG"
        Me.Label583.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label608
        '
        Me.Label608.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label608.Location = New System.Drawing.Point(80, 32)
        Me.Label608.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label608.Name = "Label608"
        Me.Label608.Size = New System.Drawing.Size(100, 20)
        Me.Label608.TabIndex = 61
        Me.Label608.Text = "TX_MIX_BIAS"
        Me.Label608.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudTxMxrQBias
        '
        Me.nudTxMxrQBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxMxrQBias.Location = New System.Drawing.Point(248, 39)
        Me.nudTxMxrQBias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxMxrQBias.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxMxrQBias.Name = "nudTxMxrQBias"
        Me.nudTxMxrQBias.Size = New System.Drawing.Size(40, 20)
        Me.nudTxMxrQBias.TabIndex = 40
        Me.nudTxMxrQBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxMxrQBias, "TX_MIX_BIAS[2:0] TX_MXRQ_BIAS")
        '
        'Label581
        '
        Me.Label581.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label581.Location = New System.Drawing.Point(113, 36)
        Me.Label581.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label581.Name = "Label581"
        Me.Label581.Size = New System.Drawing.Size(110, 20)
        Me.Label581.TabIndex = 24
        Me.Label581.Text = "TX_MXRQ_BIAS"
        Me.Label581.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label615
        '
        Me.Label615.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label615.Location = New System.Drawing.Point(80, 36)
        Me.Label615.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label615.Name = "Label615"
        Me.Label615.Size = New System.Drawing.Size(100, 20)
        Me.Label615.TabIndex = 68
        Me.Label615.Text = "TX_MIX_BIAS"
        Me.Label615.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label582
        '
        Me.Label582.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label582.Location = New System.Drawing.Point(113, 34)
        Me.Label582.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label582.Name = "Label582"
        Me.Label582.Size = New System.Drawing.Size(110, 20)
        Me.Label582.TabIndex = 23
        Me.Label582.Text = "TX_MXRI_BIAS"
        Me.Label582.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudTxMxrIBias
        '
        Me.nudTxMxrIBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxMxrIBias.Location = New System.Drawing.Point(248, 37)
        Me.nudTxMxrIBias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxMxrIBias.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxMxrIBias.Name = "nudTxMxrIBias"
        Me.nudTxMxrIBias.Size = New System.Drawing.Size(40, 20)
        Me.nudTxMxrIBias.TabIndex = 42
        Me.nudTxMxrIBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxMxrIBias, "TX_MIX_BIAS[5:3] TX_MXRI_BIAS")
        '
        'Label614
        '
        Me.Label614.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label614.Location = New System.Drawing.Point(80, 34)
        Me.Label614.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label614.Name = "Label614"
        Me.Label614.Size = New System.Drawing.Size(100, 20)
        Me.Label614.TabIndex = 67
        Me.Label614.Text = "TX_MIX_BIAS"
        Me.Label614.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbTxDrvPtPt2Bg
        '
        Me.cbTxDrvPtPt2Bg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbTxDrvPtPt2Bg.FormattingEnabled = True
        Me.cbTxDrvPtPt2Bg.Items.AddRange(New Object() {"00:  PTAT", "01:  PTAT^2", "10:  BG", "11:  UKN"})
        Me.cbTxDrvPtPt2Bg.Location = New System.Drawing.Point(157, 37)
        Me.cbTxDrvPtPt2Bg.MinimumSize = New System.Drawing.Size(85, 0)
        Me.cbTxDrvPtPt2Bg.Name = "cbTxDrvPtPt2Bg"
        Me.cbTxDrvPtPt2Bg.Size = New System.Drawing.Size(85, 21)
        Me.cbTxDrvPtPt2Bg.TabIndex = 103
        Me.cbTxDrvPtPt2Bg.Text = "00:  PTAT"
        Me.ToolTip1.SetToolTip(Me.cbTxDrvPtPt2Bg, "TX_DRV_BIAS[15:14] TX_DRV_PT_PT2_BG")
        '
        'cbTxMxrPtPt2Bg
        '
        Me.cbTxMxrPtPt2Bg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbTxMxrPtPt2Bg.FormattingEnabled = True
        Me.cbTxMxrPtPt2Bg.Items.AddRange(New Object() {"00:  PTAT", "01:  PTAT^2", "10:  BG", "11:  UKN"})
        Me.cbTxMxrPtPt2Bg.Location = New System.Drawing.Point(248, 35)
        Me.cbTxMxrPtPt2Bg.MinimumSize = New System.Drawing.Size(85, 0)
        Me.cbTxMxrPtPt2Bg.Name = "cbTxMxrPtPt2Bg"
        Me.cbTxMxrPtPt2Bg.Size = New System.Drawing.Size(85, 21)
        Me.cbTxMxrPtPt2Bg.TabIndex = 104
        Me.cbTxMxrPtPt2Bg.Text = "00:  PTAT"
        Me.ToolTip1.SetToolTip(Me.cbTxMxrPtPt2Bg, "TX_MIX_BIAS[10:9] TX_MXR_PT_PT2_BG")
        '
        'chkTxRfVgaEn
        '
        Me.chkTxRfVgaEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxRfVgaEn.Checked = False
        Me.chkTxRfVgaEn.Inverted = False
        Me.chkTxRfVgaEn.Location = New System.Drawing.Point(248, 27)
        Me.chkTxRfVgaEn.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkTxRfVgaEn.Name = "chkTxRfVgaEn"
        Me.chkTxRfVgaEn.SeparateLabel = True
        Me.chkTxRfVgaEn.Size = New System.Drawing.Size(50, 30)
        Me.chkTxRfVgaEn.TabIndex = 105
        Me.chkTxRfVgaEn.TextCheckbox = ""
        Me.chkTxRfVgaEn.TextChecked = "Enabled"
        Me.chkTxRfVgaEn.TextDisplayLocation = checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkTxRfVgaEn.TextUnchecked = "Disabled"
        Me.ToolTip1.SetToolTip(Me.chkTxRfVgaEn, "TX_RFVGA[8] TX_RFVGA_EN")
        Me.chkTxRfVgaEn.ToolTipCheckBoxHint = ""
        Me.chkTxRfVgaEn.ToolTipHints = ""
        '
        'cbTxRfVgaPtPt2Bg
        '
        Me.cbTxRfVgaPtPt2Bg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbTxRfVgaPtPt2Bg.FormattingEnabled = True
        Me.cbTxRfVgaPtPt2Bg.Items.AddRange(New Object() {"00:  PTAT", "01:  PTAT^2", "10:  BG", "11:  UKN"})
        Me.cbTxRfVgaPtPt2Bg.Location = New System.Drawing.Point(248, 29)
        Me.cbTxRfVgaPtPt2Bg.MinimumSize = New System.Drawing.Size(85, 0)
        Me.cbTxRfVgaPtPt2Bg.Name = "cbTxRfVgaPtPt2Bg"
        Me.cbTxRfVgaPtPt2Bg.Size = New System.Drawing.Size(85, 21)
        Me.cbTxRfVgaPtPt2Bg.TabIndex = 106
        Me.cbTxRfVgaPtPt2Bg.Text = "00:  PTAT"
        Me.ToolTip1.SetToolTip(Me.cbTxRfVgaPtPt2Bg, "TX_RFVGA[6:5] TX_RFVGA_PT_PT2_BG")
        '
        'nudTxPaRfFbCtrl
        '
        Me.nudTxPaRfFbCtrl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxPaRfFbCtrl.Location = New System.Drawing.Point(157, 27)
        Me.nudTxPaRfFbCtrl.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTxPaRfFbCtrl.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxPaRfFbCtrl.Name = "nudTxPaRfFbCtrl"
        Me.nudTxPaRfFbCtrl.Size = New System.Drawing.Size(40, 20)
        Me.nudTxPaRfFbCtrl.TabIndex = 107
        Me.nudTxPaRfFbCtrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxPaRfFbCtrl, "TX_PA_BIAS[14] TX_PA_RFFB_CTRL")
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel20)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(184, 48)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "VGA, LO"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel20.ColumnCount = 7
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.Label242, 0, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label243, 1, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label252, 4, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label261, 5, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label254, 4, 6)
        Me.TableLayoutPanel20.Controls.Add(Me.nudTxLoBiasInBuff, 5, 6)
        Me.TableLayoutPanel20.Controls.Add(Me.nudTxLoBias4X, 5, 5)
        Me.TableLayoutPanel20.Controls.Add(Me.Label263, 4, 5)
        Me.TableLayoutPanel20.Controls.Add(Me.Label255, 4, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.nudTxLoBias2X, 5, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.nudTxLoBiasBuf10G, 5, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.Label253, 4, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.nudTxLoBiasBuf, 5, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.nudTxLoBiasVga, 5, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.Label251, 4, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.Label250, 4, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.nudTxLoChBias, 1, 7)
        Me.TableLayoutPanel20.Controls.Add(Me.Label249, 0, 7)
        Me.TableLayoutPanel20.Controls.Add(Me.Label248, 0, 6)
        Me.TableLayoutPanel20.Controls.Add(Me.Label247, 0, 5)
        Me.TableLayoutPanel20.Controls.Add(Me.Label246, 0, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.Label245, 0, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.nudTxLoDrvIBias, 1, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.Label244, 0, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.Label256, 0, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.Label285, 2, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label286, 6, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label288, 2, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.Label289, 2, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.Label290, 2, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.Label291, 2, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.Label292, 2, 5)
        Me.TableLayoutPanel20.Controls.Add(Me.Label293, 2, 6)
        Me.TableLayoutPanel20.Controls.Add(Me.Label294, 2, 7)
        Me.TableLayoutPanel20.Controls.Add(Me.Label295, 6, 6)
        Me.TableLayoutPanel20.Controls.Add(Me.Label297, 6, 5)
        Me.TableLayoutPanel20.Controls.Add(Me.Label298, 6, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.Label299, 6, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.Label300, 6, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.Label301, 6, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.nudTxVgaBias, 1, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.nudTxLoDrvQBias, 1, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.cbTxLoVgaPtPt2Bg, 1, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.cbTxLoBufPtPt2Bg, 1, 5)
        Me.TableLayoutPanel20.Controls.Add(Me.cbTxLoMultPtPt2Bg, 1, 6)
        Me.TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel20.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 8
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(178, 42)
        Me.TableLayoutPanel20.TabIndex = 0
        '
        'Label242
        '
        Me.Label242.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(5, 2)
        Me.Label242.MinimumSize = New System.Drawing.Size(66, 13)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(144, 20)
        Me.Label242.TabIndex = 0
        Me.Label242.Text = "Field Name"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label243
        '
        Me.Label243.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(157, 2)
        Me.Label243.MinimumSize = New System.Drawing.Size(40, 13)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(40, 20)
        Me.Label243.TabIndex = 1
        Me.Label243.Text = "Control"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label252
        '
        Me.Label252.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(96, 2)
        Me.Label252.MinimumSize = New System.Drawing.Size(66, 13)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(144, 20)
        Me.Label252.TabIndex = 18
        Me.Label252.Text = "Field Name"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label261
        '
        Me.Label261.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(248, 2)
        Me.Label261.MinimumSize = New System.Drawing.Size(40, 13)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(40, 20)
        Me.Label261.TabIndex = 27
        Me.Label261.Text = "Control"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label254
        '
        Me.Label254.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label254.Location = New System.Drawing.Point(98, 34)
        Me.Label254.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(140, 20)
        Me.Label254.TabIndex = 20
        Me.Label254.Text = "TXLO_BIAS_INBUFF"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudTxLoBiasInBuff
        '
        Me.nudTxLoBiasInBuff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxLoBiasInBuff.Location = New System.Drawing.Point(248, 37)
        Me.nudTxLoBiasInBuff.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxLoBiasInBuff.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxLoBiasInBuff.Name = "nudTxLoBiasInBuff"
        Me.nudTxLoBiasInBuff.Size = New System.Drawing.Size(40, 20)
        Me.nudTxLoBiasInBuff.TabIndex = 41
    End Sub

End Class
