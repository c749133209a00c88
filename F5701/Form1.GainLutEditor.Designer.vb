Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        '
        'lblLutEntryTxRx
        '
        Me.lblLutEntryTxRx.Size = New System.Drawing.Size(34, 1)
        Me.lblLutEntryTxRx.TabIndex = 108
        Me.lblLutEntryTxRx.Text = "TRANSMIT"
        Me.lblLutEntryTxRx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblLutEntryTxRx, "GUI SW Placeholder Only")
        '
        'Label142
        '
        Me.Label142.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label142.Location = New System.Drawing.Point(98, 28)
        Me.Label142.MinimumSize = New System.Drawing.Size(89, 26)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(89, 26)
        Me.Label142.TabIndex = 89
        Me.Label142.Text = "RX_LNA1_GAIN"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label399
        '
        Me.Label399.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label399.Location = New System.Drawing.Point(98, 26)
        Me.Label399.MinimumSize = New System.Drawing.Size(65, 13)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(65, 13)
        Me.Label399.TabIndex = 125
        Me.Label399.Text = "RX_LNA2_FB"
        Me.Label399.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkLblFastGainVga1PtPt2
        '
        Me.chkLblFastGainVga1PtPt2.Checked = False
        Me.chkLblFastGainVga1PtPt2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkLblFastGainVga1PtPt2.Enabled = False
        Me.chkLblFastGainVga1PtPt2.Inverted = False
        Me.chkLblFastGainVga1PtPt2.Location = New System.Drawing.Point(46, 32)
        Me.chkLblFastGainVga1PtPt2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLblFastGainVga1PtPt2.MinimumSize = New System.Drawing.Size(140, 30)
        Me.chkLblFastGainVga1PtPt2.Name = "chkLblFastGainVga1PtPt2"
        Me.chkLblFastGainVga1PtPt2.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkLblFastGainVga1PtPt2.SeparateLabel = True
        Me.chkLblFastGainVga1PtPt2.Size = New System.Drawing.Size(140, 30)
        Me.chkLblFastGainVga1PtPt2.TabIndex = 123
        Me.chkLblFastGainVga1PtPt2.TextCheckbox = ""
        Me.chkLblFastGainVga1PtPt2.TextChecked = "PTAT^2"
        Me.chkLblFastGainVga1PtPt2.TextDisplayLocation = checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblFastGainVga1PtPt2.TextUnchecked = "PTAT"
        Me.chkLblFastGainVga1PtPt2.ToolTipCheckBoxHint = ""
        Me.chkLblFastGainVga1PtPt2.ToolTipHints = ""
        '
        'Label401
        '
        Me.Label401.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label401.Location = New System.Drawing.Point(98, 27)
        Me.Label401.MinimumSize = New System.Drawing.Size(65, 13)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(65, 13)
        Me.Label401.TabIndex = 127
        Me.Label401.Text = "RX_LNA2_GAIN"
        Me.Label401.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudFastGainLna1Gain
        '
        Me.nudFastGainLna1Gain.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudFastGainLna1Gain.Enabled = False
        Me.nudFastGainLna1Gain.Location = New System.Drawing.Point(141, 31)
        Me.nudFastGainLna1Gain.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudFastGainLna1Gain.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudFastGainLna1Gain.Name = "nudFastGainLna1Gain"
        Me.nudFastGainLna1Gain.Size = New System.Drawing.Size(50, 20)
        Me.nudFastGainLna1Gain.TabIndex = 104
        Me.nudFastGainLna1Gain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudFastGainVga2Bias
        '
        Me.nudFastGainVga2Bias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudFastGainVga2Bias.Enabled = False
        Me.nudFastGainVga2Bias.Location = New System.Drawing.Point(141, 32)
        Me.nudFastGainVga2Bias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudFastGainVga2Bias.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudFastGainVga2Bias.Name = "nudFastGainVga2Bias"
        Me.nudFastGainVga2Bias.Size = New System.Drawing.Size(50, 20)
        Me.nudFastGainVga2Bias.TabIndex = 105
        Me.nudFastGainVga2Bias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudFastGainVga1Bias
        '
        Me.nudFastGainVga1Bias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudFastGainVga1Bias.Enabled = False
        Me.nudFastGainVga1Bias.Location = New System.Drawing.Point(141, 33)
        Me.nudFastGainVga1Bias.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudFastGainVga1Bias.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudFastGainVga1Bias.Name = "nudFastGainVga1Bias"
        Me.nudFastGainVga1Bias.Size = New System.Drawing.Size(50, 20)
        Me.nudFastGainVga1Bias.TabIndex = 106
        Me.nudFastGainVga1Bias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label405
        '
        Me.Label405.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label405.Location = New System.Drawing.Point(98, 32)
        Me.Label405.MinimumSize = New System.Drawing.Size(65, 13)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(65, 13)
        Me.Label405.TabIndex = 128
        Me.Label405.Text = "TX_VGA2_PT_PT2"
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkLblFastGainVga2PtPt2
        '
        Me.chkLblFastGainVga2PtPt2.Checked = False
        Me.chkLblFastGainVga2PtPt2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkLblFastGainVga2PtPt2.Enabled = False
        Me.chkLblFastGainVga2PtPt2.Inverted = False
        Me.chkLblFastGainVga2PtPt2.Location = New System.Drawing.Point(138, 32)
        Me.chkLblFastGainVga2PtPt2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLblFastGainVga2PtPt2.MinimumSize = New System.Drawing.Size(140, 30)
        Me.chkLblFastGainVga2PtPt2.Name = "chkLblFastGainVga2PtPt2"
        Me.chkLblFastGainVga2PtPt2.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkLblFastGainVga2PtPt2.SeparateLabel = True
        Me.chkLblFastGainVga2PtPt2.Size = New System.Drawing.Size(140, 30)
        Me.chkLblFastGainVga2PtPt2.TabIndex = 126
        Me.chkLblFastGainVga2PtPt2.TextCheckbox = ""
        Me.chkLblFastGainVga2PtPt2.TextChecked = "PTAT^2"
        Me.chkLblFastGainVga2PtPt2.TextDisplayLocation = checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblFastGainVga2PtPt2.TextUnchecked = "PTAT"
        Me.chkLblFastGainVga2PtPt2.ToolTipCheckBoxHint = ""
        Me.chkLblFastGainVga2PtPt2.ToolTipHints = ""
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel25.ColumnCount = 1
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel25.Controls.Add(Me.trkGainLutIndex, 0, 2)
        Me.TableLayoutPanel25.Controls.Add(Me.TableLayoutPanel22, 0, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.Label363, 0, 1)
        Me.TableLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel25.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.RowCount = 3
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(184, 16)
        Me.TableLayoutPanel25.TabIndex = 1
        '
        'trkGainLutIndex
        '
        Me.trkGainLutIndex.BackColor = System.Drawing.Color.White
        Me.trkGainLutIndex.ChangeIncrement = 1
        Me.trkGainLutIndex.ChangeLarge = 4
        Me.trkGainLutIndex.ChangeSmall = 1
        Me.trkGainLutIndex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkGainLutIndex.Location = New System.Drawing.Point(3, 17)
        Me.trkGainLutIndex.Margin = New System.Windows.Forms.Padding(0)
        Me.trkGainLutIndex.maxValue = 127
        Me.trkGainLutIndex.MinimumSize = New System.Drawing.Size(698, 35)
        Me.trkGainLutIndex.minValue = 0
        Me.trkGainLutIndex.Name = "trkGainLutIndex"
        Me.trkGainLutIndex.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkGainLutIndex.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkGainLutIndex.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkGainLutIndex.Size = New System.Drawing.Size(698, 35)
        Me.trkGainLutIndex.SkippedValues = Nothing
        Me.trkGainLutIndex.SkipValues = False
        Me.trkGainLutIndex.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkGainLutIndex.TabIndex = 32
        Me.trkGainLutIndex.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkGainLutIndex.TextBoxDataType = calneTia.eTextBoxDataType.Int
        Me.trkGainLutIndex.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkGainLutIndex.textBoxForeColor = System.Drawing.Color.Black
        Me.trkGainLutIndex.textBoxformatString = ""
        Me.trkGainLutIndex.textBoxName = Nothing
        Me.trkGainLutIndex.TextBoxSize = New System.Drawing.Size(34, 20)
        Me.trkGainLutIndex.textBoxStringPrepend = ""
        Me.trkGainLutIndex.TickInterval = 8
        Me.trkGainLutIndex.TickOffset = 3
        Me.trkGainLutIndex.TickThickness = 1.0!
        Me.trkGainLutIndex.TickType = gTrackBar.eTickType.Down_Left
        Me.trkGainLutIndex.TickWidth = 7
        Me.trkGainLutIndex.ToolTipHints = ""
        Me.trkGainLutIndex.Value = 0
        Me.trkGainLutIndex.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel22.ColumnCount = 3
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33332!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel22.Controls.Add(Me.btnGainLutUpdateNow, 2, 2)
        Me.TableLayoutPanel22.Controls.Add(Me.chkGainLutAutoSend, 2, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.Label153, 0, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.TableLayoutPanel21, 0, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.Label154, 2, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.Label151, 1, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.Panel4, 1, 1)
        Me.TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 3
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(172, 1)
        Me.TableLayoutPanel22.TabIndex = 0
        '
        'btnGainLutUpdateNow
        '
        Me.btnGainLutUpdateNow.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnGainLutUpdateNow.Location = New System.Drawing.Point(115, 13)
        Me.btnGainLutUpdateNow.Margin = New System.Windows.Forms.Padding(0)
        Me.btnGainLutUpdateNow.MinimumSize = New System.Drawing.Size(87, 25)
        Me.btnGainLutUpdateNow.Name = "btnGainLutUpdateNow"
        Me.btnGainLutUpdateNow.Size = New System.Drawing.Size(87, 25)
        Me.btnGainLutUpdateNow.TabIndex = 1
        Me.btnGainLutUpdateNow.Text = "Update SRAM Now"
        Me.btnGainLutUpdateNow.UseVisualStyleBackColor = True
        '
        'chkGainLutAutoSend
        '
        Me.chkGainLutAutoSend.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkGainLutAutoSend.AutoSize = True
        Me.chkGainLutAutoSend.Checked = True
        Me.chkGainLutAutoSend.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGainLutAutoSend.Location = New System.Drawing.Point(115, 21)
        Me.chkGainLutAutoSend.Margin = New System.Windows.Forms.Padding(0)
        Me.chkGainLutAutoSend.Name = "chkGainLutAutoSend"
        Me.chkGainLutAutoSend.Size = New System.Drawing.Size(54, 1)
        Me.chkGainLutAutoSend.TabIndex = 0
        Me.chkGainLutAutoSend.Text = "Auto Update"
        Me.chkGainLutAutoSend.UseVisualStyleBackColor = True
        '
        'Label153
        '
        Me.Label153.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(6, 3)
        Me.Label153.MinimumSize = New System.Drawing.Size(155, 17)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(155, 17)
        Me.Label153.TabIndex = 38
        Me.Label153.Text = " Programming Mode"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel21.ColumnCount = 3
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel21.Controls.Add(Me.Panel3, 1, 0)
        Me.TableLayoutPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(3, 21)
        Me.TableLayoutPanel21.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 1
        Me.TableLayoutPanel22.SetRowSpan(Me.TableLayoutPanel21, 2)
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(53, 1)
        Me.TableLayoutPanel21.TabIndex = 42
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rbGainLutLocal)
        Me.Panel3.Controls.Add(Me.rbGainLutLGlobal)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(17, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.TableLayoutPanel21.SetRowSpan(Me.Panel3, 2)
        Me.Panel3.Size = New System.Drawing.Size(17, 1)
        Me.Panel3.TabIndex = 2
        '
        'rbGainLutLocal
        '
        Me.rbGainLutLocal.AutoSize = True
        Me.rbGainLutLocal.Checked = True
        Me.rbGainLutLocal.Location = New System.Drawing.Point(9, 4)
        Me.rbGainLutLocal.Name = "rbGainLutLocal"
        Me.rbGainLutLocal.Size = New System.Drawing.Size(51, 17)
        Me.rbGainLutLocal.TabIndex = 0
        Me.rbGainLutLocal.TabStop = True
        Me.rbGainLutLocal.Text = "Local"
        Me.rbGainLutLocal.UseVisualStyleBackColor = True
        '
        'rbGainLutLGlobal
        '
        Me.rbGainLutLGlobal.AutoSize = True
        Me.rbGainLutLGlobal.Location = New System.Drawing.Point(9, 26)
        Me.rbGainLutLGlobal.Name = "rbGainLutLGlobal"
        Me.rbGainLutLGlobal.Size = New System.Drawing.Size(55, 17)
        Me.rbGainLutLGlobal.TabIndex = 1
        Me.rbGainLutLGlobal.Text = "Global"
        Me.rbGainLutLGlobal.UseVisualStyleBackColor = True
        '
        'Label154
        '
        Me.Label154.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(118, 3)
        Me.Label154.MinimumSize = New System.Drawing.Size(134, 17)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(134, 17)
        Me.Label154.TabIndex = 39
        Me.Label154.Text = "SPI Programmming"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label151
        '
        Me.Label151.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(62, 3)
        Me.Label151.MinimumSize = New System.Drawing.Size(119, 17)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(119, 17)
        Me.Label151.TabIndex = 73
        Me.Label151.Text = "Display Update"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.chkGainLutReadSRAM)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(59, 21)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.TableLayoutPanel22.SetRowSpan(Me.Panel4, 2)
        Me.Panel4.Size = New System.Drawing.Size(53, 1)
        Me.Panel4.TabIndex = 74
        '
        'chkGainLutReadSRAM
        '
        Me.chkGainLutReadSRAM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkGainLutReadSRAM.AutoSize = True
        Me.chkGainLutReadSRAM.Checked = True
        Me.chkGainLutReadSRAM.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGainLutReadSRAM.Location = New System.Drawing.Point(-21, -10)
        Me.chkGainLutReadSRAM.Name = "chkGainLutReadSRAM"
        Me.chkGainLutReadSRAM.Size = New System.Drawing.Size(111, 17)
        Me.chkGainLutReadSRAM.TabIndex = 72
        Me.chkGainLutReadSRAM.Text = "Auto Read SRAM"
        Me.chkGainLutReadSRAM.UseVisualStyleBackColor = True
        '
        'Label363
        '
        Me.Label363.BackColor = System.Drawing.Color.White
        Me.Label363.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label363.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.Location = New System.Drawing.Point(6, -1)
        Me.Label363.MinimumSize = New System.Drawing.Size(692, 15)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(692, 15)
        Me.Label363.TabIndex = 73
        Me.Label363.Text = "Gain LUT Index Slider Selection"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabPageLutEditor
        '
        Me.tabPageLutEditor.Controls.Add(Me.TableLayoutPanel15)
        Me.tabPageLutEditor.Location = New System.Drawing.Point(4, 22)
        Me.tabPageLutEditor.Name = "tabPageLutEditor"
        Me.tabPageLutEditor.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageLutEditor.Size = New System.Drawing.Size(184, 48)
        Me.tabPageLutEditor.TabIndex = 1
        Me.tabPageLutEditor.Text = "LUT Editor"
        Me.tabPageLutEditor.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 1
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.TableLayoutPanel16, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.TableLayoutPanel26, 0, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 2
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(178, 42)
        Me.TableLayoutPanel15.TabIndex = 0
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel16.ColumnCount = 5
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.Label184, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label189, 1, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label190, 3, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label198, 4, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label221, 3, 4)
        Me.TableLayoutPanel16.Controls.Add(Me.nudSramEditFeVga2Bias, 4, 4)
        Me.TableLayoutPanel16.Controls.Add(Me.nudSramEditFeVga1Bias, 4, 5)
        Me.TableLayoutPanel16.Controls.Add(Me.Label260, 3, 5)
        Me.TableLayoutPanel16.Controls.Add(Me.Label400, 3, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.nudSramEditFeLna2Fb, 4, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label402, 3, 6)
        Me.TableLayoutPanel16.Controls.Add(Me.Label404, 3, 7)
        Me.TableLayoutPanel16.Controls.Add(Me.chkLblSramEditFeVga2PtPt2, 4, 7)
        Me.TableLayoutPanel16.Controls.Add(Me.nudSramEditFeRfVgaGain, 4, 6)
        Me.TableLayoutPanel16.Controls.Add(Me.Label209, 3, 3)
        Me.TableLayoutPanel16.Controls.Add(Me.Label211, 3, 2)
        Me.TableLayoutPanel16.Controls.Add(Me.nudSramEditFeLna1Gain, 4, 3)
        Me.TableLayoutPanel16.Controls.Add(Me.nudSramEditFeLna2Gain, 4, 2)
        Me.TableLayoutPanel16.Controls.Add(Me.chkLblSramEditVga1PtPt2, 1, 7)
        Me.TableLayoutPanel16.Controls.Add(Me.nudSramEditVga1Rtune, 1, 6)
        Me.TableLayoutPanel16.Controls.Add(Me.chkSramEditVgaSw3p5, 1, 5)
        Me.TableLayoutPanel16.Controls.Add(Me.chkSramEditVgaSw0p25, 1, 4)
        Me.TableLayoutPanel16.Controls.Add(Me.nudSramEditVga1Ctrl, 1, 3)
        Me.TableLayoutPanel16.Controls.Add(Me.nudSramEditVga2Ctrl, 1, 2)
        Me.TableLayoutPanel16.Controls.Add(Me.Label186, 0, 7)
        Me.TableLayoutPanel16.Controls.Add(Me.Label188, 0, 6)
        Me.TableLayoutPanel16.Controls.Add(Me.Label205, 0, 5)
        Me.TableLayoutPanel16.Controls.Add(Me.Label207, 0, 4)
        Me.TableLayoutPanel16.Controls.Add(Me.Label187, 0, 3)
        Me.TableLayoutPanel16.Controls.Add(Me.Label185, 0, 2)
        Me.TableLayoutPanel16.Controls.Add(Me.lblLutEditTxRx, 1, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label406, 0, 1)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(3, 103)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 8
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(172, 1)
        Me.TableLayoutPanel16.TabIndex = 5
        '
        'Label184
        '
        Me.Label184.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(6, 3)
        Me.Label184.MinimumSize = New System.Drawing.Size(6, 15)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(31, 20)
        Me.Label184.TabIndex = 69
        Me.Label184.Text = "VGA Field Name"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label189
        '
        Me.Label189.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(46, 3)
        Me.Label189.MinimumSize = New System.Drawing.Size(6, 15)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(31, 20)
        Me.Label189.TabIndex = 75
        Me.Label189.Text = "Value"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Me.Label190.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(92, 3)
        Me.Label190.MinimumSize = New System.Drawing.Size(6, 15)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(31, 20)
        Me.Label190.TabIndex = 76
        Me.Label190.Text = "FE Field Name"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label198
        '
        Me.Label198.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(132, 3)
        Me.Label198.MinimumSize = New System.Drawing.Size(6, 15)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(34, 20)
        Me.Label198.TabIndex = 77
        Me.Label198.Text = "Value"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label221
        '
        Me.Label221.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label221.Location = New System.Drawing.Point(92, 17)
        Me.Label221.MinimumSize = New System.Drawing.Size(150, 20)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(150, 20)
        Me.Label221.TabIndex = 91
        Me.Label221.Text = "VGA2_BIAS"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudSramEditFeVga2Bias
        '
        Me.nudSramEditFeVga2Bias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudSramEditFeVga2Bias.Enabled = False
        Me.nudSramEditFeVga2Bias.Location = New System.Drawing.Point(132, 20)
        Me.nudSramEditFeVga2Bias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudSramEditFeVga2Bias.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudSramEditFeVga2Bias.Name = "nudSramEditFeVga2Bias"
        Me.nudSramEditFeVga2Bias.Size = New System.Drawing.Size(50, 20)
        Me.nudSramEditFeVga2Bias.TabIndex = 105
        Me.nudSramEditFeVga2Bias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudSramEditFeVga1Bias
        '
        Me.nudSramEditFeVga1Bias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudSramEditFeVga1Bias.Enabled = False
        Me.nudSramEditFeVga1Bias.Location = New System.Drawing.Point(132, 17)
        Me.nudSramEditFeVga1Bias.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudSramEditFeVga1Bias.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudSramEditFeVga1Bias.Name = "nudSramEditFeVga1Bias"
        Me.nudSramEditFeVga1Bias.Size = New System.Drawing.Size(50, 20)
        Me.nudSramEditFeVga1Bias.TabIndex = 106
        Me.nudSramEditFeVga1Bias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label260
        '
        Me.Label260.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label260.Location = New System.Drawing.Point(92, 14)
        Me.Label260.MinimumSize = New System.Drawing.Size(150, 20)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(150, 20)
        Me.Label260.TabIndex = 92
        Me.Label260.Text = "VGA1_BIAS"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label400
        '
        Me.Label400.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label400.Location = New System.Drawing.Point(92, 26)
        Me.Label400.MinimumSize = New System.Drawing.Size(150, 20)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(150, 20)
        Me.Label400.TabIndex = 115
        Me.Label400.Text = "RX LNA2_FB"
        Me.Label400.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudSramEditFeLna2Fb
        '
        Me.nudSramEditFeLna2Fb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudSramEditFeLna2Fb.Enabled = False
        Me.nudSramEditFeLna2Fb.Location = New System.Drawing.Point(132, 29)
        Me.nudSramEditFeLna2Fb.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudSramEditFeLna2Fb.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudSramEditFeLna2Fb.Name = "nudSramEditFeLna2Fb"
        Me.nudSramEditFeLna2Fb.Size = New System.Drawing.Size(50, 20)
        Me.nudSramEditFeLna2Fb.TabIndex = 116
        Me.nudSramEditFeLna2Fb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label402
        '
        Me.Label402.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label402.Location = New System.Drawing.Point(92, 11)
        Me.Label402.MinimumSize = New System.Drawing.Size(150, 20)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(150, 20)
        Me.Label402.TabIndex = 117
        Me.Label402.Text = "TX RF VGA GAIN"
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label404
        '
        Me.Label404.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label404.Location = New System.Drawing.Point(92, 8)
        Me.Label404.MinimumSize = New System.Drawing.Size(150, 20)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(150, 20)
        Me.Label404.TabIndex = 118
        Me.Label404.Text = "TX VGA2 PT_PT2"
        Me.Label404.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkLblSramEditFeVga2PtPt2
        '
        Me.chkLblSramEditFeVga2PtPt2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblSramEditFeVga2PtPt2.Checked = False
        Me.chkLblSramEditFeVga2PtPt2.Enabled = False
        Me.chkLblSramEditFeVga2PtPt2.Inverted = False
        Me.chkLblSramEditFeVga2PtPt2.Location = New System.Drawing.Point(129, 8)
        Me.chkLblSramEditFeVga2PtPt2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLblSramEditFeVga2PtPt2.MinimumSize = New System.Drawing.Size(140, 30)
        Me.chkLblSramEditFeVga2PtPt2.Name = "chkLblSramEditFeVga2PtPt2"
        Me.chkLblSramEditFeVga2PtPt2.SeparateLabel = True
        Me.chkLblSramEditFeVga2PtPt2.Size = New System.Drawing.Size(140, 30)
        Me.chkLblSramEditFeVga2PtPt2.TabIndex = 119
        Me.chkLblSramEditFeVga2PtPt2.TextCheckbox = ""
        Me.chkLblSramEditFeVga2PtPt2.TextChecked = "PTAT^2"
        Me.chkLblSramEditFeVga2PtPt2.TextDisplayLocation = checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblSramEditFeVga2PtPt2.TextUnchecked = "PTAT"
        Me.chkLblSramEditFeVga2PtPt2.ToolTipCheckBoxHint = ""
        Me.chkLblSramEditFeVga2PtPt2.ToolTipHints = ""
        '
        'nudSramEditFeRfVgaGain
        '
        Me.nudSramEditFeRfVgaGain.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudSramEditFeRfVgaGain.Enabled = False
        Me.nudSramEditFeRfVgaGain.Location = New System.Drawing.Point(132, 14)
        Me.nudSramEditFeRfVgaGain.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudSramEditFeRfVgaGain.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudSramEditFeRfVgaGain.Name = "nudSramEditFeRfVgaGain"
        Me.nudSramEditFeRfVgaGain.Size = New System.Drawing.Size(50, 20)
        Me.nudSramEditFeRfVgaGain.TabIndex = 120
        Me.nudSramEditFeRfVgaGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label209
        '
        Me.Label209.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label209.Location = New System.Drawing.Point(92, 20)
        Me.Label209.MinimumSize = New System.Drawing.Size(150, 20)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(150, 20)
        Me.Label209.TabIndex = 89
        Me.Label209.Text = "RX LNA1_GAIN"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label211
        '
        Me.Label211.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label211.Location = New System.Drawing.Point(92, 23)
        Me.Label211.MinimumSize = New System.Drawing.Size(150, 20)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(150, 20)
        Me.Label211.TabIndex = 90
        Me.Label211.Text = "RX LNA2_GAIN"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudSramEditFeLna1Gain
        '
        Me.nudSramEditFeLna1Gain.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudSramEditFeLna1Gain.Enabled = False
        Me.nudSramEditFeLna1Gain.Location = New System.Drawing.Point(132, 23)
        Me.nudSramEditFeLna1Gain.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudSramEditFeLna1Gain.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudSramEditFeLna1Gain.Name = "nudSramEditFeLna1Gain"
        Me.nudSramEditFeLna1Gain.Size = New System.Drawing.Size(50, 20)
        Me.nudSramEditFeLna1Gain.TabIndex = 114
        Me.nudSramEditFeLna1Gain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudSramEditFeLna2Gain
        '
        Me.nudSramEditFeLna2Gain.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudSramEditFeLna2Gain.Enabled = False
        Me.nudSramEditFeLna2Gain.Location = New System.Drawing.Point(132, 26)
        Me.nudSramEditFeLna2Gain.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudSramEditFeLna2Gain.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudSramEditFeLna2Gain.Name = "nudSramEditFeLna2Gain"
        Me.nudSramEditFeLna2Gain.Size = New System.Drawing.Size(50, 20)
        Me.nudSramEditFeLna2Gain.TabIndex = 104
        Me.nudSramEditFeLna2Gain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkLblSramEditVga1PtPt2
        '
        Me.chkLblSramEditVga1PtPt2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblSramEditVga1PtPt2.Checked = False
        Me.chkLblSramEditVga1PtPt2.Enabled = False
        Me.chkLblSramEditVga1PtPt2.Inverted = False
        Me.chkLblSramEditVga1PtPt2.Location = New System.Drawing.Point(43, 8)
        Me.chkLblSramEditVga1PtPt2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLblSramEditVga1PtPt2.MinimumSize = New System.Drawing.Size(140, 30)
        Me.chkLblSramEditVga1PtPt2.Name = "chkLblSramEditVga1PtPt2"
        Me.chkLblSramEditVga1PtPt2.SeparateLabel = True
        Me.chkLblSramEditVga1PtPt2.Size = New System.Drawing.Size(140, 30)
        Me.chkLblSramEditVga1PtPt2.TabIndex = 122
        Me.chkLblSramEditVga1PtPt2.TextCheckbox = ""
        Me.chkLblSramEditVga1PtPt2.TextChecked = "PTAT^2"
        Me.chkLblSramEditVga1PtPt2.TextDisplayLocation = checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblSramEditVga1PtPt2.TextUnchecked = "PTAT"
        Me.chkLblSramEditVga1PtPt2.ToolTipCheckBoxHint = ""
        Me.chkLblSramEditVga1PtPt2.ToolTipHints = ""
        '
        'nudSramEditVga1Rtune
        '
        Me.nudSramEditVga1Rtune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudSramEditVga1Rtune.Enabled = False
        Me.nudSramEditVga1Rtune.Location = New System.Drawing.Point(46, 14)
        Me.nudSramEditVga1Rtune.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudSramEditVga1Rtune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudSramEditVga1Rtune.Name = "nudSramEditVga1Rtune"
        Me.nudSramEditVga1Rtune.Size = New System.Drawing.Size(50, 20)
        Me.nudSramEditVga1Rtune.TabIndex = 121
        Me.nudSramEditVga1Rtune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkSramEditVgaSw3p5
        '
        Me.chkSramEditVgaSw3p5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkSramEditVgaSw3p5.Checked = False
        Me.chkSramEditVgaSw3p5.Enabled = False
        Me.chkSramEditVgaSw3p5.Inverted = False
        Me.chkSramEditVgaSw3p5.Location = New System.Drawing.Point(43, 14)
        Me.chkSramEditVgaSw3p5.Margin = New System.Windows.Forms.Padding(0)
        Me.chkSramEditVgaSw3p5.MinimumSize = New System.Drawing.Size(140, 30)
        Me.chkSramEditVgaSw3p5.Name = "chkSramEditVgaSw3p5"
        Me.chkSramEditVgaSw3p5.SeparateLabel = True
        Me.chkSramEditVgaSw3p5.Size = New System.Drawing.Size(140, 30)
        Me.chkSramEditVgaSw3p5.TabIndex = 99
        Me.chkSramEditVgaSw3p5.TextCheckbox = ""
        Me.chkSramEditVgaSw3p5.TextChecked = "Atten Disabled (High Gain)"
        Me.chkSramEditVgaSw3p5.TextDisplayLocation = checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkSramEditVgaSw3p5.TextUnchecked = "Atten Enabled (Low Gain)"
        Me.chkSramEditVgaSw3p5.ToolTipCheckBoxHint = ""
        Me.chkSramEditVgaSw3p5.ToolTipHints = ""
        '
        'chkSramEditVgaSw0p25
        '
        Me.chkSramEditVgaSw0p25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkSramEditVgaSw0p25.Checked = False
        Me.chkSramEditVgaSw0p25.Enabled = False
        Me.chkSramEditVgaSw0p25.Inverted = False
        Me.chkSramEditVgaSw0p25.Location = New System.Drawing.Point(43, 17)
        Me.chkSramEditVgaSw0p25.Margin = New System.Windows.Forms.Padding(0)
        Me.chkSramEditVgaSw0p25.MinimumSize = New System.Drawing.Size(140, 30)
        Me.chkSramEditVgaSw0p25.Name = "chkSramEditVgaSw0p25"
        Me.chkSramEditVgaSw0p25.SeparateLabel = True
        Me.chkSramEditVgaSw0p25.Size = New System.Drawing.Size(140, 30)
        Me.chkSramEditVgaSw0p25.TabIndex = 100
        Me.chkSramEditVgaSw0p25.TextCheckbox = ""
        Me.chkSramEditVgaSw0p25.TextChecked = "Atten Disabled (High Gain)"
        Me.chkSramEditVgaSw0p25.TextDisplayLocation = checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkSramEditVgaSw0p25.TextUnchecked = "Atten Enabled (Low Gain)"
        Me.chkSramEditVgaSw0p25.ToolTipCheckBoxHint = ""
        Me.chkSramEditVgaSw0p25.ToolTipHints = ""
        '
        'nudSramEditVga1Ctrl
        '
        Me.nudSramEditVga1Ctrl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudSramEditVga1Ctrl.Enabled = False
        Me.nudSramEditVga1Ctrl.Location = New System.Drawing.Point(46, 23)
        Me.nudSramEditVga1Ctrl.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.nudSramEditVga1Ctrl.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudSramEditVga1Ctrl.Name = "nudSramEditVga1Ctrl"
        Me.nudSramEditVga1Ctrl.Size = New System.Drawing.Size(50, 20)
        Me.nudSramEditVga1Ctrl.TabIndex = 103
        Me.nudSramEditVga1Ctrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudSramEditVga2Ctrl
        '
        Me.nudSramEditVga2Ctrl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudSramEditVga2Ctrl.Enabled = False
        Me.nudSramEditVga2Ctrl.Location = New System.Drawing.Point(46, 26)
        Me.nudSramEditVga2Ctrl.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.nudSramEditVga2Ctrl.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudSramEditVga2Ctrl.Name = "nudSramEditVga2Ctrl"
        Me.nudSramEditVga2Ctrl.Size = New System.Drawing.Size(50, 20)
        Me.nudSramEditVga2Ctrl.TabIndex = 102
        Me.nudSramEditVga2Ctrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label186
        '
        Me.Label186.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label186.Location = New System.Drawing.Point(6, 8)
        Me.Label186.MinimumSize = New System.Drawing.Size(150, 15)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(150, 15)
        Me.Label186.TabIndex = 11
        Me.Label186.Text = "VGA1PT_PT2"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Me.Label188.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label188.Location = New System.Drawing.Point(6, 11)
        Me.Label188.MinimumSize = New System.Drawing.Size(150, 15)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(150, 15)
        Me.Label188.TabIndex = 9
        Me.Label188.Text = "TX VGA1_RTUNE"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label205
        '
        Me.Label205.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label205.Location = New System.Drawing.Point(6, 14)
        Me.Label205.MinimumSize = New System.Drawing.Size(150, 15)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(150, 15)
        Me.Label205.TabIndex = 86
        Me.Label205.Text = "VGA_SW_3P5"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label207
        '
        Me.Label207.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label207.Location = New System.Drawing.Point(6, 17)
        Me.Label207.MinimumSize = New System.Drawing.Size(150, 15)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(150, 15)
        Me.Label207.TabIndex = 87
        Me.Label207.Text = "VGA_SW_0P25"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label187
        '
        Me.Label187.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label187.Location = New System.Drawing.Point(6, 20)
        Me.Label187.MinimumSize = New System.Drawing.Size(150, 15)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(150, 15)
        Me.Label187.TabIndex = 10
        Me.Label187.Text = "VGA1_CTRL"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label185
        '
        Me.Label185.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label185.Location = New System.Drawing.Point(6, 23)
        Me.Label185.MinimumSize = New System.Drawing.Size(150, 15)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(150, 15)
        Me.Label185.TabIndex = 8
        Me.Label185.Text = "VGA2_CTRL"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLutEditTxRx
        '
        Me.lblLutEditTxRx.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblLutEditTxRx.AutoSize = True
        Me.lblLutEditTxRx.Location = New System.Drawing.Point(46, 26)
        Me.lblLutEditTxRx.Name = "lblLutEditTxRx"
        Me.lblLutEditTxRx.Size = New System.Drawing.Size(31, 1)
        Me.lblLutEditTxRx.TabIndex = 124
        Me.lblLutEditTxRx.Text = "TRANSMIT"
        Me.lblLutEditTxRx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label406
        '
        Me.Label406.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label406.Location = New System.Drawing.Point(6, 26)
        Me.Label406.MinimumSize = New System.Drawing.Size(89, 26)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(89, 26)
        Me.Label406.TabIndex = 123
        Me.Label406.Text = "TX / RX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(FROM LUT FILE)"
        Me.Label406.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel26
        '
        Me.TableLayoutPanel26.ColumnCount = 4
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel26.Controls.Add(Me.trkSramEditLutIndex, 0, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.btnSaveProgramSramActivate, 3, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.btnLutEditCancel, 2, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.btnSaveProgramDirect, 2, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.btnLutEditSave, 3, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.TableLayoutPanel28, 1, 0)
        Me.TableLayoutPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.RowCount = 2
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(172, 94)
        Me.TableLayoutPanel26.TabIndex = 6
        '
        'trkSramEditLutIndex
        '
        Me.trkSramEditLutIndex.BackColor = System.Drawing.Color.White
        Me.trkSramEditLutIndex.ChangeIncrement = 1
        Me.trkSramEditLutIndex.ChangeLarge = 4
        Me.trkSramEditLutIndex.ChangeSmall = 1
        Me.trkSramEditLutIndex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkSramEditLutIndex.Location = New System.Drawing.Point(0, 0)
        Me.trkSramEditLutIndex.Margin = New System.Windows.Forms.Padding(0)
        Me.trkSramEditLutIndex.maxValue = 127
        Me.trkSramEditLutIndex.MinimumSize = New System.Drawing.Size(1, 59)
        Me.trkSramEditLutIndex.minValue = 0
        Me.trkSramEditLutIndex.Name = "trkSramEditLutIndex"
        Me.trkSramEditLutIndex.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkSramEditLutIndex.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TableLayoutPanel26.SetRowSpan(Me.trkSramEditLutIndex, 2)
        Me.trkSramEditLutIndex.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkSramEditLutIndex.Size = New System.Drawing.Size(1, 94)
        Me.trkSramEditLutIndex.SkippedValues = Nothing
        Me.trkSramEditLutIndex.SkipValues = False
        Me.trkSramEditLutIndex.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkSramEditLutIndex.TabIndex = 35
        Me.trkSramEditLutIndex.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkSramEditLutIndex.TextBoxDataType = calneTia.eTextBoxDataType.Int
        Me.trkSramEditLutIndex.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkSramEditLutIndex.textBoxForeColor = System.Drawing.Color.Black
        Me.trkSramEditLutIndex.textBoxformatString = ""
        Me.trkSramEditLutIndex.textBoxName = Nothing
        Me.trkSramEditLutIndex.TextBoxSize = New System.Drawing.Size(34, 20)
        Me.trkSramEditLutIndex.textBoxStringPrepend = ""
        Me.trkSramEditLutIndex.TickInterval = 8
        Me.trkSramEditLutIndex.TickOffset = 3
        Me.trkSramEditLutIndex.TickThickness = 1.0!
        Me.trkSramEditLutIndex.TickType = gTrackBar.eTickType.Down_Left
        Me.trkSramEditLutIndex.TickWidth = 7
        Me.trkSramEditLutIndex.ToolTipHints = ""
        Me.trkSramEditLutIndex.Value = 0
        Me.trkSramEditLutIndex.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'btnSaveProgramSramActivate
        '
        Me.btnSaveProgramSramActivate.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSaveProgramSramActivate.Location = New System.Drawing.Point(73, 3)
        Me.btnSaveProgramSramActivate.Name = "btnSaveProgramSramActivate"
        Me.btnSaveProgramSramActivate.Size = New System.Drawing.Size(88, 50)
        Me.btnSaveProgramSramActivate.TabIndex = 74
        Me.btnSaveProgramSramActivate.Text = "Save and Program " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data To SRAM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and " &
    "activate"
        Me.btnSaveProgramSramActivate.UseVisualStyleBackColor = True
        '
        'btnLutEditCancel
        '
        Me.btnLutEditCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnLutEditCancel.Location = New System.Drawing.Point(-42, 63)
        Me.btnLutEditCancel.Name = "btnLutEditCancel"
        Me.btnLutEditCancel.Size = New System.Drawing.Size(98, 24)
        Me.btnLutEditCancel.TabIndex = 98
        Me.btnLutEditCancel.Text = "Cancel Edit"
        Me.btnLutEditCancel.UseVisualStyleBackColor = True
        '
        'btnSaveProgramDirect
        '
        Me.btnSaveProgramDirect.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSaveProgramDirect.Location = New System.Drawing.Point(-40, 3)
        Me.btnSaveProgramDirect.Name = "btnSaveProgramDirect"
        Me.btnSaveProgramDirect.Size = New System.Drawing.Size(93, 50)
        Me.btnSaveProgramDirect.TabIndex = 101
        Me.btnSaveProgramDirect.Text = "Save and Program " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data Direct"
        Me.btnSaveProgramDirect.UseVisualStyleBackColor = True
        '
        'btnLutEditSave
        '
        Me.btnLutEditSave.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnLutEditSave.Location = New System.Drawing.Point(71, 63)
        Me.btnLutEditSave.Name = "btnLutEditSave"
        Me.btnLutEditSave.Size = New System.Drawing.Size(92, 23)
        Me.btnLutEditSave.TabIndex = 100
        Me.btnLutEditSave.Text = "Save Changes"
        Me.btnLutEditSave.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel28
        '
        Me.TableLayoutPanel28.ColumnCount = 1
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.Controls.Add(Me.rbSramEditVgaTx, 0, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.rbSramEditVgaRx, 0, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.chkSramEditEn, 0, 3)
        Me.TableLayoutPanel28.Controls.Add(Me.chkLblLatchState, 0, 2)
        Me.TableLayoutPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(-148, 0)
        Me.TableLayoutPanel28.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel28.RowCount = 4
        Me.TableLayoutPanel26.SetRowSpan(Me.TableLayoutPanel28, 2)
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(100, 94)
        Me.TableLayoutPanel28.TabIndex = 123
        '
        'rbSramEditVgaTx
        '
        Me.rbSramEditVgaTx.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.rbSramEditVgaTx.AutoSize = True
        Me.rbSramEditVgaTx.Location = New System.Drawing.Point(17, 3)
        Me.rbSramEditVgaTx.Name = "rbSramEditVgaTx"
        Me.rbSramEditVgaTx.Size = New System.Drawing.Size(65, 17)
        Me.rbSramEditVgaTx.TabIndex = 0
        Me.rbSramEditVgaTx.TabStop = True
        Me.rbSramEditVgaTx.Text = "Transmit"
        Me.rbSramEditVgaTx.UseVisualStyleBackColor = True
        '
        'rbSramEditVgaRx
        '
        Me.rbSramEditVgaRx.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.rbSramEditVgaRx.AutoSize = True
        Me.rbSramEditVgaRx.Checked = True
        Me.rbSramEditVgaRx.Location = New System.Drawing.Point(17, 26)
        Me.rbSramEditVgaRx.Name = "rbSramEditVgaRx"
        Me.rbSramEditVgaRx.Size = New System.Drawing.Size(65, 17)
        Me.rbSramEditVgaRx.TabIndex = 1
        Me.rbSramEditVgaRx.TabStop = True
        Me.rbSramEditVgaRx.Text = "Receive"
        Me.rbSramEditVgaRx.UseVisualStyleBackColor = True
        '
        'chkSramEditEn
        '
        Me.chkSramEditEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkSramEditEn.Location = New System.Drawing.Point(10, 73)
        Me.chkSramEditEn.Name = "chkSramEditEn"
        Me.chkSramEditEn.Size = New System.Drawing.Size(80, 17)
        Me.chkSramEditEn.TabIndex = 99
        Me.chkSramEditEn.Text = "Enable Edit"
        Me.chkSramEditEn.UseVisualStyleBackColor = True
        '
        'chkLblLatchState
        '
        Me.chkLblLatchState.Checked = True
        Me.chkLblLatchState.Inverted = False
        Me.chkLblLatchState.Location = New System.Drawing.Point(3, 49)
        Me.chkLblLatchState.MinimumSize = New System.Drawing.Size(50, 18)
        Me.chkLblLatchState.Name = "chkLblLatchState"
        Me.chkLblLatchState.SeparateLabel = False
        Me.chkLblLatchState.Size = New System.Drawing.Size(94, 18)
        Me.chkLblLatchState.TabIndex = 100
        Me.chkLblLatchState.TextCheckbox = "Immediate"
        Me.chkLblLatchState.TextChecked = "Immediate"
        Me.chkLblLatchState.TextDisplayLocation = checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblLatchState.TextUnchecked = "Buffeed"
        Me.chkLblLatchState.ToolTipCheckBoxHint = ""
        Me.chkLblLatchState.ToolTipHints = ""
        '
        'tabPageLutDirectEntry
        '
        Me.tabPageLutDirectEntry.Controls.Add(Me.TableLayoutPanel29)
        Me.tabPageLutDirectEntry.Location = New System.Drawing.Point(4, 22)
        Me.tabPageLutDirectEntry.Name = "tabPageLutDirectEntry"
        Me.tabPageLutDirectEntry.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageLutDirectEntry.Size = New System.Drawing.Size(184, 48)
        Me.tabPageLutDirectEntry.TabIndex = 2
        Me.tabPageLutDirectEntry.Text = "Direct LUT Entry Select"
        Me.tabPageLutDirectEntry.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel29
        '
        Me.TableLayoutPanel29.ColumnCount = 1
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel29.Controls.Add(Me.TableLayoutPanel30, 0, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.TableLayoutPanel31, 0, 0)
        Me.TableLayoutPanel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        Me.TableLayoutPanel29.RowCount = 2
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(178, 42)
        Me.TableLayoutPanel29.TabIndex = 3
        '
        'TableLayoutPanel30
        '
        Me.TableLayoutPanel30.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel30.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel30.ColumnCount = 5
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel30.Controls.Add(Me.Label182, 0, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.Label341, 0, 2)
        Me.TableLayoutPanel30.Controls.Add(Me.Label376, 0, 3)
        Me.TableLayoutPanel30.Controls.Add(Me.Label390, 1, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.Label391, 3, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.Label392, 4, 0)
    End Sub
End Class
