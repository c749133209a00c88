Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Me.TableLayoutPanel30.Controls.Add(Me.nudDirectVga2Ctrl, 1, 2)
        Me.TableLayoutPanel30.Controls.Add(Me.nudDirectVga1Ctrl, 1, 3)
        Me.TableLayoutPanel30.Controls.Add(Me.nudDirectFeVga2Bias, 4, 4)
        Me.TableLayoutPanel30.Controls.Add(Me.nudDirectFeVga1Bias, 4, 5)
        Me.TableLayoutPanel30.Controls.Add(Me.nudDirectFeRfVgaGain, 4, 6)
        Me.TableLayoutPanel30.Controls.Add(Me.Label393, 0, 4)
        Me.TableLayoutPanel30.Controls.Add(Me.Label394, 0, 5)
        Me.TableLayoutPanel30.Controls.Add(Me.chkDirectVgaSw3p5, 1, 4)
        Me.TableLayoutPanel30.Controls.Add(Me.chkDirectVgaSw0p25, 1, 5)
        Me.TableLayoutPanel30.Controls.Add(Me.Label407, 0, 6)
        Me.TableLayoutPanel30.Controls.Add(Me.Label408, 0, 7)
        Me.TableLayoutPanel30.Controls.Add(Me.nudDirectVga1Rtune, 1, 6)
        Me.TableLayoutPanel30.Controls.Add(Me.Label156, 0, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.lblDirectTxRx, 1, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.Label411, 3, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.Label412, 3, 2)
        Me.TableLayoutPanel30.Controls.Add(Me.Label410, 3, 3)
        Me.TableLayoutPanel30.Controls.Add(Me.Label364, 3, 4)
        Me.TableLayoutPanel30.Controls.Add(Me.Label377, 3, 5)
        Me.TableLayoutPanel30.Controls.Add(Me.Label409, 3, 6)
        Me.TableLayoutPanel30.Controls.Add(Me.btnDirectUpdateNow, 4, 8)
        Me.TableLayoutPanel30.Controls.Add(Me.Label413, 3, 7)
        Me.TableLayoutPanel30.Controls.Add(Me.chkDirectAutoSend, 3, 8)
        Me.TableLayoutPanel30.Controls.Add(Me.chkDirectVga1PtPt2, 1, 7)
        Me.TableLayoutPanel30.Controls.Add(Me.chkDirectFeVga2PtPt2, 4, 7)
        Me.TableLayoutPanel30.Controls.Add(Me.nudDirectFeLna2FB, 4, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.nudDirectFeLna2Gain, 4, 2)
        Me.TableLayoutPanel30.Controls.Add(Me.nudDirectFeLna1Gain, 4, 3)
        Me.TableLayoutPanel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel30.Location = New System.Drawing.Point(3, 11)
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        Me.TableLayoutPanel30.RowCount = 9
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.Size = New System.Drawing.Size(172, 28)
        Me.TableLayoutPanel30.TabIndex = 0
        '
        'Label182
        '
        Me.Label182.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(6, 6)
        Me.Label182.MinimumSize = New System.Drawing.Size(99, 13)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(99, 13)
        Me.Label182.TabIndex = 69
        Me.Label182.Text = "VGA Field Name"
        '
        'Label341
        '
        Me.Label341.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label341.Location = New System.Drawing.Point(6, 24)
        Me.Label341.MinimumSize = New System.Drawing.Size(69, 13)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(69, 13)
        Me.Label341.TabIndex = 8
        Me.Label341.Text = "VGA2_CTRL"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label376
        '
        Me.Label376.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label376.Location = New System.Drawing.Point(6, 22)
        Me.Label376.MinimumSize = New System.Drawing.Size(69, 13)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(69, 13)
        Me.Label376.TabIndex = 10
        Me.Label376.Text = "VGA1_CTRL"
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label390
        '
        Me.Label390.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label390.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label390.Location = New System.Drawing.Point(46, 6)
        Me.Label390.MinimumSize = New System.Drawing.Size(39, 13)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(39, 13)
        Me.Label390.TabIndex = 75
        Me.Label390.Text = "Value"
        '
        'Label391
        '
        Me.Label391.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label391.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label391.Location = New System.Drawing.Point(92, 6)
        Me.Label391.MinimumSize = New System.Drawing.Size(89, 13)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(89, 13)
        Me.Label391.TabIndex = 76
        Me.Label391.Text = "FE Field Name"
        '
        'Label392
        '
        Me.Label392.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label392.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label392.Location = New System.Drawing.Point(132, 6)
        Me.Label392.MinimumSize = New System.Drawing.Size(39, 13)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(39, 13)
        Me.Label392.TabIndex = 77
        Me.Label392.Text = "Value"
        '
        'nudDirectVga2Ctrl
        '
        Me.nudDirectVga2Ctrl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudDirectVga2Ctrl.Enabled = False
        Me.nudDirectVga2Ctrl.Location = New System.Drawing.Point(46, 27)
        Me.nudDirectVga2Ctrl.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.nudDirectVga2Ctrl.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudDirectVga2Ctrl.Name = "nudDirectVga2Ctrl"
        Me.nudDirectVga2Ctrl.Size = New System.Drawing.Size(50, 20)
        Me.nudDirectVga2Ctrl.TabIndex = 102
        Me.nudDirectVga2Ctrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudDirectVga1Ctrl
        '
        Me.nudDirectVga1Ctrl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudDirectVga1Ctrl.Enabled = False
        Me.nudDirectVga1Ctrl.Location = New System.Drawing.Point(46, 25)
        Me.nudDirectVga1Ctrl.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.nudDirectVga1Ctrl.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudDirectVga1Ctrl.Name = "nudDirectVga1Ctrl"
        Me.nudDirectVga1Ctrl.Size = New System.Drawing.Size(50, 20)
        Me.nudDirectVga1Ctrl.TabIndex = 103
        Me.nudDirectVga1Ctrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudDirectFeVga2Bias
        '
        Me.nudDirectFeVga2Bias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudDirectFeVga2Bias.Enabled = False
        Me.nudDirectFeVga2Bias.Location = New System.Drawing.Point(132, 23)
        Me.nudDirectFeVga2Bias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudDirectFeVga2Bias.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudDirectFeVga2Bias.Name = "nudDirectFeVga2Bias"
        Me.nudDirectFeVga2Bias.Size = New System.Drawing.Size(50, 20)
        Me.nudDirectFeVga2Bias.TabIndex = 104
        Me.nudDirectFeVga2Bias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudDirectFeVga1Bias
        '
        Me.nudDirectFeVga1Bias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudDirectFeVga1Bias.Enabled = False
        Me.nudDirectFeVga1Bias.Location = New System.Drawing.Point(132, 21)
        Me.nudDirectFeVga1Bias.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudDirectFeVga1Bias.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudDirectFeVga1Bias.Name = "nudDirectFeVga1Bias"
        Me.nudDirectFeVga1Bias.Size = New System.Drawing.Size(50, 20)
        Me.nudDirectFeVga1Bias.TabIndex = 105
        Me.nudDirectFeVga1Bias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudDirectFeRfVgaGain
        '
        Me.nudDirectFeRfVgaGain.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudDirectFeRfVgaGain.Enabled = False
        Me.nudDirectFeRfVgaGain.Location = New System.Drawing.Point(132, 19)
        Me.nudDirectFeRfVgaGain.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudDirectFeRfVgaGain.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudDirectFeRfVgaGain.Name = "nudDirectFeRfVgaGain"
        Me.nudDirectFeRfVgaGain.Size = New System.Drawing.Size(50, 20)
        Me.nudDirectFeRfVgaGain.TabIndex = 106
        Me.nudDirectFeRfVgaGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label393
        '
        Me.Label393.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label393.Location = New System.Drawing.Point(6, 20)
        Me.Label393.MinimumSize = New System.Drawing.Size(78, 13)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(78, 13)
        Me.Label393.TabIndex = 86
        Me.Label393.Text = "VGA_SW_3P5"
        Me.Label393.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label394
        '
        Me.Label394.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label394.Location = New System.Drawing.Point(6, 18)
        Me.Label394.MinimumSize = New System.Drawing.Size(84, 13)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(84, 13)
        Me.Label394.TabIndex = 87
        Me.Label394.Text = "VGA_SW_0P25"
        Me.Label394.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkDirectVgaSw3p5
        '
        Me.chkDirectVgaSw3p5.Checked = False
        Me.chkDirectVgaSw3p5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkDirectVgaSw3p5.Enabled = False
        Me.chkDirectVgaSw3p5.Inverted = False
        Me.chkDirectVgaSw3p5.Location = New System.Drawing.Point(46, 23)
        Me.chkDirectVgaSw3p5.MinimumSize = New System.Drawing.Size(160, 30)
        Me.chkDirectVgaSw3p5.Name = "chkDirectVgaSw3p5"
        Me.chkDirectVgaSw3p5.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkDirectVgaSw3p5.SeparateLabel = True
        Me.chkDirectVgaSw3p5.Size = New System.Drawing.Size(160, 30)
        Me.chkDirectVgaSw3p5.TabIndex = 99
        Me.chkDirectVgaSw3p5.TextCheckbox = ""
        Me.chkDirectVgaSw3p5.TextChecked = "Atten Disabled (High Gain)"
        Me.chkDirectVgaSw3p5.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkDirectVgaSw3p5.TextUnchecked = "Atten Enabled (Low Gain)"
        Me.chkDirectVgaSw3p5.ToolTipCheckBoxHint = ""
        Me.chkDirectVgaSw3p5.ToolTipHints = ""
        '
        'chkDirectVgaSw0p25
        '
        Me.chkDirectVgaSw0p25.Checked = False
        Me.chkDirectVgaSw0p25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkDirectVgaSw0p25.Enabled = False
        Me.chkDirectVgaSw0p25.Inverted = False
        Me.chkDirectVgaSw0p25.Location = New System.Drawing.Point(46, 21)
        Me.chkDirectVgaSw0p25.MinimumSize = New System.Drawing.Size(160, 30)
        Me.chkDirectVgaSw0p25.Name = "chkDirectVgaSw0p25"
        Me.chkDirectVgaSw0p25.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkDirectVgaSw0p25.SeparateLabel = True
        Me.chkDirectVgaSw0p25.Size = New System.Drawing.Size(160, 30)
        Me.chkDirectVgaSw0p25.TabIndex = 100
        Me.chkDirectVgaSw0p25.TextCheckbox = ""
        Me.chkDirectVgaSw0p25.TextChecked = "Atten Disabled (High Gain)"
        Me.chkDirectVgaSw0p25.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkDirectVgaSw0p25.TextUnchecked = "Atten Enabled (Low Gain)"
        Me.chkDirectVgaSw0p25.ToolTipCheckBoxHint = ""
        Me.chkDirectVgaSw0p25.ToolTipHints = ""
        '
        'Label407
        '
        Me.Label407.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label407.Location = New System.Drawing.Point(6, 16)
        Me.Label407.MinimumSize = New System.Drawing.Size(63, 13)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(63, 13)
        Me.Label407.TabIndex = 109
        Me.Label407.Text = "TX VGA1_RTUNE"
        Me.Label407.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label408
        '
        Me.Label408.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label408.Location = New System.Drawing.Point(6, 14)
        Me.Label408.MinimumSize = New System.Drawing.Size(63, 13)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(63, 13)
        Me.Label408.TabIndex = 110
        Me.Label408.Text = "VGA1_PT_PT2"
        Me.Label408.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudDirectVga1Rtune
        '
        Me.nudDirectVga1Rtune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudDirectVga1Rtune.Enabled = False
        Me.nudDirectVga1Rtune.Location = New System.Drawing.Point(46, 19)
        Me.nudDirectVga1Rtune.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudDirectVga1Rtune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudDirectVga1Rtune.Name = "nudDirectVga1Rtune"
        Me.nudDirectVga1Rtune.Size = New System.Drawing.Size(50, 20)
        Me.nudDirectVga1Rtune.TabIndex = 125
        Me.nudDirectVga1Rtune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label156
        '
        Me.Label156.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label156.Location = New System.Drawing.Point(6, 26)
        Me.Label156.MinimumSize = New System.Drawing.Size(89, 26)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(89, 26)
        Me.Label156.TabIndex = 107
        Me.Label156.Text = "TX / RX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(FROM LUT FILE)"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDirectTxRx
        '
        Me.lblDirectTxRx.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblDirectTxRx.AutoSize = True
        Me.lblDirectTxRx.Location = New System.Drawing.Point(46, 26)
        Me.lblDirectTxRx.Name = "lblDirectTxRx"
        Me.lblDirectTxRx.Size = New System.Drawing.Size(31, 1)
        Me.lblDirectTxRx.TabIndex = 108
        Me.lblDirectTxRx.Text = "TRANSMIT"
        Me.lblDirectTxRx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label411
        '
        Me.Label411.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label411.Location = New System.Drawing.Point(92, 26)
        Me.Label411.MinimumSize = New System.Drawing.Size(65, 13)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(65, 13)
        Me.Label411.TabIndex = 133
        Me.Label411.Text = "RX_LNA2_FB"
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label412
        '
        Me.Label412.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label412.Location = New System.Drawing.Point(92, 24)
        Me.Label412.MinimumSize = New System.Drawing.Size(65, 13)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(65, 13)
        Me.Label412.TabIndex = 134
        Me.Label412.Text = "RX_LNA2_GAIN"
        Me.Label412.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label410
        '
        Me.Label410.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label410.Location = New System.Drawing.Point(92, 22)
        Me.Label410.MinimumSize = New System.Drawing.Size(89, 26)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(89, 26)
        Me.Label410.TabIndex = 129
        Me.Label410.Text = "RX_LNA1_GAIN"
        Me.Label410.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label364
        '
        Me.Label364.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label364.Location = New System.Drawing.Point(92, 20)
        Me.Label364.MinimumSize = New System.Drawing.Size(105, 26)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(105, 26)
        Me.Label364.TabIndex = 130
        Me.Label364.Text = "VGA2_BIAS"
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label377
        '
        Me.Label377.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label377.Location = New System.Drawing.Point(92, 18)
        Me.Label377.MinimumSize = New System.Drawing.Size(65, 13)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(65, 13)
        Me.Label377.TabIndex = 131
        Me.Label377.Text = "VGA1_BIAS"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label409
        '
        Me.Label409.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label409.Location = New System.Drawing.Point(92, 16)
        Me.Label409.MinimumSize = New System.Drawing.Size(65, 13)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(65, 13)
        Me.Label409.TabIndex = 132
        Me.Label409.Text = "TX_RF_VGA_GAIN"
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDirectUpdateNow
        '
        Me.btnDirectUpdateNow.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDirectUpdateNow.Location = New System.Drawing.Point(129, 12)
        Me.btnDirectUpdateNow.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDirectUpdateNow.MinimumSize = New System.Drawing.Size(87, 24)
        Me.btnDirectUpdateNow.Name = "btnDirectUpdateNow"
        Me.btnDirectUpdateNow.Size = New System.Drawing.Size(87, 24)
        Me.btnDirectUpdateNow.TabIndex = 1
        Me.btnDirectUpdateNow.Text = "Update SET/FE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registers Now"
        Me.btnDirectUpdateNow.UseVisualStyleBackColor = True
        '
        'Label413
        '
        Me.Label413.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label413.Location = New System.Drawing.Point(92, 14)
        Me.Label413.MinimumSize = New System.Drawing.Size(65, 13)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(65, 13)
        Me.Label413.TabIndex = 135
        Me.Label413.Text = "TX_VGA2_PT_PT2"
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkDirectAutoSend
        '
        Me.chkDirectAutoSend.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkDirectAutoSend.AutoSize = True
        Me.chkDirectAutoSend.Checked = True
        Me.chkDirectAutoSend.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDirectAutoSend.Location = New System.Drawing.Point(92, 15)
        Me.chkDirectAutoSend.Name = "chkDirectAutoSend"
        Me.chkDirectAutoSend.Size = New System.Drawing.Size(31, 14)
        Me.chkDirectAutoSend.TabIndex = 0
        Me.chkDirectAutoSend.Text = "Auto Update"
        Me.chkDirectAutoSend.UseVisualStyleBackColor = True
        '
        'chkDirectVga1PtPt2
        '
        Me.chkDirectVga1PtPt2.Checked = False
        Me.chkDirectVga1PtPt2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkDirectVga1PtPt2.Enabled = False
        Me.chkDirectVga1PtPt2.Inverted = False
        Me.chkDirectVga1PtPt2.Location = New System.Drawing.Point(43, 14)
        Me.chkDirectVga1PtPt2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkDirectVga1PtPt2.MinimumSize = New System.Drawing.Size(140, 30)
        Me.chkDirectVga1PtPt2.Name = "chkDirectVga1PtPt2"
        Me.chkDirectVga1PtPt2.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkDirectVga1PtPt2.SeparateLabel = True
        Me.chkDirectVga1PtPt2.Size = New System.Drawing.Size(140, 30)
        Me.chkDirectVga1PtPt2.TabIndex = 137
        Me.chkDirectVga1PtPt2.TextCheckbox = ""
        Me.chkDirectVga1PtPt2.TextChecked = "PTAT^2"
        Me.chkDirectVga1PtPt2.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkDirectVga1PtPt2.TextUnchecked = "PTAT"
        Me.chkDirectVga1PtPt2.ToolTipCheckBoxHint = ""
        Me.chkDirectVga1PtPt2.ToolTipHints = ""
        '
        'chkDirectFeVga2PtPt2
        '
        Me.chkDirectFeVga2PtPt2.Checked = False
        Me.chkDirectFeVga2PtPt2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkDirectFeVga2PtPt2.Enabled = False
        Me.chkDirectFeVga2PtPt2.Inverted = False
        Me.chkDirectFeVga2PtPt2.Location = New System.Drawing.Point(129, 14)
        Me.chkDirectFeVga2PtPt2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkDirectFeVga2PtPt2.MinimumSize = New System.Drawing.Size(140, 30)
        Me.chkDirectFeVga2PtPt2.Name = "chkDirectFeVga2PtPt2"
        Me.chkDirectFeVga2PtPt2.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkDirectFeVga2PtPt2.SeparateLabel = True
        Me.chkDirectFeVga2PtPt2.Size = New System.Drawing.Size(140, 30)
        Me.chkDirectFeVga2PtPt2.TabIndex = 136
        Me.chkDirectFeVga2PtPt2.TextCheckbox = ""
        Me.chkDirectFeVga2PtPt2.TextChecked = "PTAT^2"
        Me.chkDirectFeVga2PtPt2.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkDirectFeVga2PtPt2.TextUnchecked = "PTAT"
        Me.chkDirectFeVga2PtPt2.ToolTipCheckBoxHint = ""
        Me.chkDirectFeVga2PtPt2.ToolTipHints = ""
        '
        'nudDirectFeLna2FB
        '
        Me.nudDirectFeLna2FB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudDirectFeLna2FB.Enabled = False
        Me.nudDirectFeLna2FB.Location = New System.Drawing.Point(132, 29)
        Me.nudDirectFeLna2FB.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudDirectFeLna2FB.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudDirectFeLna2FB.Name = "nudDirectFeLna2FB"
        Me.nudDirectFeLna2FB.Size = New System.Drawing.Size(50, 20)
        Me.nudDirectFeLna2FB.TabIndex = 138
        Me.nudDirectFeLna2FB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudDirectFeLna2Gain
        '
        Me.nudDirectFeLna2Gain.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudDirectFeLna2Gain.Enabled = False
        Me.nudDirectFeLna2Gain.Location = New System.Drawing.Point(132, 27)
        Me.nudDirectFeLna2Gain.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudDirectFeLna2Gain.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudDirectFeLna2Gain.Name = "nudDirectFeLna2Gain"
        Me.nudDirectFeLna2Gain.Size = New System.Drawing.Size(50, 20)
        Me.nudDirectFeLna2Gain.TabIndex = 139
        Me.nudDirectFeLna2Gain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudDirectFeLna1Gain
        '
        Me.nudDirectFeLna1Gain.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudDirectFeLna1Gain.Enabled = False
        Me.nudDirectFeLna1Gain.Location = New System.Drawing.Point(132, 25)
        Me.nudDirectFeLna1Gain.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudDirectFeLna1Gain.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudDirectFeLna1Gain.Name = "nudDirectFeLna1Gain"
        Me.nudDirectFeLna1Gain.Size = New System.Drawing.Size(50, 20)
        Me.nudDirectFeLna1Gain.TabIndex = 140
        Me.nudDirectFeLna1Gain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TableLayoutPanel31
        '
        Me.TableLayoutPanel31.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel31.ColumnCount = 1
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.Controls.Add(Me.trkRegisterLutIndex, 0, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.Label403, 0, 0)
        Me.TableLayoutPanel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel31.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        Me.TableLayoutPanel31.RowCount = 2
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel31.Size = New System.Drawing.Size(172, 2)
        Me.TableLayoutPanel31.TabIndex = 1
        '
        'trkRegisterLutIndex
        '
        Me.trkRegisterLutIndex.AutoSize = True
        Me.trkRegisterLutIndex.BackColor = System.Drawing.Color.White
        Me.trkRegisterLutIndex.ChangeIncrement = 1
        Me.trkRegisterLutIndex.ChangeLarge = 4
        Me.trkRegisterLutIndex.ChangeSmall = 1
        Me.trkRegisterLutIndex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkRegisterLutIndex.Location = New System.Drawing.Point(3, 26)
        Me.trkRegisterLutIndex.Margin = New System.Windows.Forms.Padding(0)
        Me.trkRegisterLutIndex.maxValue = 127
        Me.trkRegisterLutIndex.minValue = 0
        Me.trkRegisterLutIndex.Name = "trkRegisterLutIndex"
        Me.trkRegisterLutIndex.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkRegisterLutIndex.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkRegisterLutIndex.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkRegisterLutIndex.Size = New System.Drawing.Size(166, 1)
        Me.trkRegisterLutIndex.SkippedValues = Nothing
        Me.trkRegisterLutIndex.SkipValues = False
        Me.trkRegisterLutIndex.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkRegisterLutIndex.TabIndex = 32
        Me.trkRegisterLutIndex.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkRegisterLutIndex.TextBoxDataType = F5701.calneTia.eTextBoxDataType.Int
        Me.trkRegisterLutIndex.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkRegisterLutIndex.textBoxForeColor = System.Drawing.Color.Black
        Me.trkRegisterLutIndex.textBoxformatString = ""
        Me.trkRegisterLutIndex.textBoxName = Nothing
        Me.trkRegisterLutIndex.TextBoxSize = New System.Drawing.Size(34, 20)
        Me.trkRegisterLutIndex.textBoxStringPrepend = ""
        Me.trkRegisterLutIndex.TickInterval = 8
        Me.trkRegisterLutIndex.TickOffset = 3
        Me.trkRegisterLutIndex.TickThickness = 1.0!
        Me.trkRegisterLutIndex.TickType = F5701.gTrackBar.eTickType.Down_Left
        Me.trkRegisterLutIndex.TickWidth = 7
        Me.trkRegisterLutIndex.ToolTipHints = ""
        Me.trkRegisterLutIndex.Value = 0
        Me.trkRegisterLutIndex.ValueDivisior = F5701.gTrackBar.eValueDivisor.e1
        '
        'Label403
        '
        Me.Label403.BackColor = System.Drawing.Color.White
        Me.Label403.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label403.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label403.Location = New System.Drawing.Point(6, 3)
        Me.Label403.MinimumSize = New System.Drawing.Size(692, 20)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(692, 20)
        Me.Label403.TabIndex = 73
        Me.Label403.Text = "Direct Gain LUT (Non-SRAM) Index Slider Selection"
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPageLutRegister
        '
        Me.TabPageLutRegister.Controls.Add(Me.TableLayoutPanel4)
        Me.TabPageLutRegister.Location = New System.Drawing.Point(4, 22)
        Me.TabPageLutRegister.Name = "TabPageLutRegister"
        Me.TabPageLutRegister.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageLutRegister.Size = New System.Drawing.Size(184, 48)
        Me.TabPageLutRegister.TabIndex = 3
        Me.TabPageLutRegister.Text = "LUT Register"
        Me.TabPageLutRegister.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel33, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(178, 42)
        Me.TableLayoutPanel4.TabIndex = 4
        '
        'TableLayoutPanel33
        '
        Me.TableLayoutPanel33.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel33.ColumnCount = 4
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 400.0!))
        Me.TableLayoutPanel33.Controls.Add(Me.Label620, 3, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.Label623, 3, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.Label619, 0, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.Label429, 2, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.Label395, 0, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.Label396, 2, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.Label599, 0, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.Label616, 1, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.Label617, 3, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.Label618, 2, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.btnLutRegisterRead, 1, 3)
        Me.TableLayoutPanel33.Controls.Add(Me.nudLutPtr, 1, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.chkLblLutTrn, 1, 1)
        Me.TableLayoutPanel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel33.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel33.Name = "TableLayoutPanel33"
        Me.TableLayoutPanel33.RowCount = 4
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel33.Size = New System.Drawing.Size(172, 10)
        Me.TableLayoutPanel33.TabIndex = 1
        '
        'Label620
        '
        Me.Label620.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label620.Location = New System.Drawing.Point(-228, 21)
        Me.Label620.MinimumSize = New System.Drawing.Size(176, 13)
        Me.Label620.Name = "Label620"
        Me.Label620.Size = New System.Drawing.Size(394, 13)
        Me.Label620.TabIndex = 110
        Me.Label620.Text = "Updates when Global or Local FBS command is issued." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "When written to, chann" &
    "el SET reg buffers are loaded with the LUT data."
        Me.Label620.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label623
        '
        Me.Label623.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label623.Location = New System.Drawing.Point(-228, 26)
        Me.Label623.MinimumSize = New System.Drawing.Size(176, 13)
        Me.Label623.Name = "Label623"
        Me.Label623.Size = New System.Drawing.Size(394, 13)
        Me.Label623.TabIndex = 109
        Me.Label623.Text = "TR Select 0: RX Enabled 1: TX Enabled"
        Me.Label623.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label619
        '
        Me.Label619.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label619.Location = New System.Drawing.Point(6, 21)
        Me.Label619.MinimumSize = New System.Drawing.Size(70, 17)
        Me.Label619.Name = "Label619"
        Me.Label619.Size = New System.Drawing.Size(104, 17)
        Me.Label619.TabIndex = 107
        Me.Label619.Text = "LUT_PTR"
        Me.Label619.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label429
        '
        Me.Label429.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label429.Location = New System.Drawing.Point(222, 21)
        Me.Label429.MinimumSize = New System.Drawing.Size(65, 15)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(65, 15)
        Me.Label429.TabIndex = 106
        Me.Label429.Text = "LUT"
        Me.Label429.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label395
        '
        Me.Label395.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label395.Location = New System.Drawing.Point(6, 26)
        Me.Label395.MinimumSize = New System.Drawing.Size(70, 17)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(104, 17)
        Me.Label395.TabIndex = 104
        Me.Label395.Text = "TRn"
        Me.Label395.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label396
        '
        Me.Label396.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label396.Location = New System.Drawing.Point(222, 26)
        Me.Label396.MinimumSize = New System.Drawing.Size(65, 15)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(65, 15)
        Me.Label396.TabIndex = 105
        Me.Label396.Text = "LUT"
        Me.Label396.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label599
        '
        Me.Label599.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label599.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label599.Location = New System.Drawing.Point(23, 3)
        Me.Label599.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Label599.Name = "Label599"
        Me.Label599.Size = New System.Drawing.Size(70, 20)
        Me.Label599.TabIndex = 78
        Me.Label599.Text = "Field Name"
        Me.Label599.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label616
        '
        Me.Label616.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label616.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label616.Location = New System.Drawing.Point(119, 3)
        Me.Label616.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Label616.Name = "Label616"
        Me.Label616.Size = New System.Drawing.Size(94, 20)
        Me.Label616.TabIndex = 79
        Me.Label616.Text = "Control"
        Me.Label616.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label617
        '
        Me.Label617.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label617.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label617.Location = New System.Drawing.Point(-228, 3)
        Me.Label617.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Label617.Name = "Label617"
        Me.Label617.Size = New System.Drawing.Size(394, 20)
        Me.Label617.TabIndex = 80
        Me.Label617.Text = "Description"
        Me.Label617.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label618
        '
        Me.Label618.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label618.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label618.Location = New System.Drawing.Point(222, 3)
        Me.Label618.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Label618.Name = "Label618"
        Me.Label618.Size = New System.Drawing.Size(70, 20)
        Me.Label618.TabIndex = 81
        Me.Label618.Text = "Register"
        Me.Label618.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLutRegisterRead
        '
        Me.btnLutRegisterRead.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnLutRegisterRead.Location = New System.Drawing.Point(129, 19)
        Me.btnLutRegisterRead.MinimumSize = New System.Drawing.Size(74, 23)
        Me.btnLutRegisterRead.Name = "btnLutRegisterRead"
        Me.btnLutRegisterRead.Size = New System.Drawing.Size(74, 23)
        Me.btnLutRegisterRead.TabIndex = 76
        Me.btnLutRegisterRead.Text = "Read"
        Me.btnLutRegisterRead.UseVisualStyleBackColor = True
        '
        'nudLutPtr
        '
        Me.nudLutPtr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudLutPtr.Enabled = False
        Me.nudLutPtr.Location = New System.Drawing.Point(136, 24)
        Me.nudLutPtr.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.nudLutPtr.Name = "nudLutPtr"
        Me.nudLutPtr.Size = New System.Drawing.Size(59, 20)
        Me.nudLutPtr.TabIndex = 82
        Me.nudLutPtr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkLblLutTrn
        '
        Me.chkLblLutTrn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblLutTrn.Checked = False
        Me.chkLblLutTrn.Enabled = False
        Me.chkLblLutTrn.Inverted = False
        Me.chkLblLutTrn.Location = New System.Drawing.Point(128, 26)
        Me.chkLblLutTrn.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLblLutTrn.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblLutTrn.Name = "chkLblLutTrn"
        Me.chkLblLutTrn.SeparateLabel = True
        Me.chkLblLutTrn.Size = New System.Drawing.Size(75, 30)
        Me.chkLblLutTrn.TabIndex = 103
        Me.chkLblLutTrn.TextCheckbox = "TRn"
        Me.chkLblLutTrn.TextChecked = "TX Enabled"
        Me.chkLblLutTrn.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblLutTrn.TextUnchecked = "RX Enabled"
        Me.ToolTip1.SetToolTip(Me.chkLblLutTrn, "CTRL_CFG[1] TRn")
        Me.chkLblLutTrn.ToolTipCheckBoxHint = "CTRL_CFG[1] TRn"
        Me.chkLblLutTrn.ToolTipHints = "CTRL_CFG[1] TRn"
        '
        'tabPageLog
        '
        Me.tabPageLog.Controls.Add(Me.TableLayoutPanel10)
        Me.tabPageLog.Location = New System.Drawing.Point(4, 22)
        Me.tabPageLog.Name = "tabPageLog"
        Me.tabPageLog.Size = New System.Drawing.Size(192, 74)
        Me.tabPageLog.TabIndex = 8
        Me.tabPageLog.Text = "BitField Log"
        Me.tabPageLog.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 7
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.btnReadAllBitField, 1, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.btnUpdateAllBitField, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.btnSaveFieldLog, 6, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.btnClearFieldLog, 5, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label126, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label127, 2, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label128, 3, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label129, 4, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label130, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.txtBitFieldLog, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.chkEnableBitFieldLog, 3, 2)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 3
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(192, 74)
        Me.TableLayoutPanel10.TabIndex = 0
        '
        'btnReadAllBitField
        '
        Me.TableLayoutPanel10.SetColumnSpan(Me.btnReadAllBitField, 2)
        Me.btnReadAllBitField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReadAllBitField.Location = New System.Drawing.Point(150, 42)
        Me.btnReadAllBitField.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.btnReadAllBitField.Name = "btnReadAllBitField"
        Me.btnReadAllBitField.Size = New System.Drawing.Size(120, 29)
        Me.btnReadAllBitField.TabIndex = 10
        Me.btnReadAllBitField.Text = "Read All From Device"
        Me.btnReadAllBitField.UseVisualStyleBackColor = True
        '
        'btnUpdateAllBitField
        '
        Me.btnUpdateAllBitField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdateAllBitField.Location = New System.Drawing.Point(10, 42)
        Me.btnUpdateAllBitField.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.btnUpdateAllBitField.Name = "btnUpdateAllBitField"
        Me.btnUpdateAllBitField.Size = New System.Drawing.Size(120, 29)
        Me.btnUpdateAllBitField.TabIndex = 9
        Me.btnUpdateAllBitField.Text = "Write All To Device"
        Me.btnUpdateAllBitField.UseVisualStyleBackColor = True
        Me.btnUpdateAllBitField.Visible = False
        '
        'btnSaveFieldLog
        '
        Me.btnSaveFieldLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSaveFieldLog.Location = New System.Drawing.Point(342, 42)
        Me.btnSaveFieldLog.Name = "btnSaveFieldLog"
        Me.btnSaveFieldLog.Size = New System.Drawing.Size(1, 29)
        Me.btnSaveFieldLog.TabIndex = 0
        Me.btnSaveFieldLog.Text = "Save Log"
        Me.btnSaveFieldLog.UseVisualStyleBackColor = True
        '
        'btnClearFieldLog
        '
        Me.btnClearFieldLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClearFieldLog.Location = New System.Drawing.Point(488, 42)
        Me.btnClearFieldLog.Name = "btnClearFieldLog"
        Me.btnClearFieldLog.Size = New System.Drawing.Size(1, 29)
        Me.btnClearFieldLog.TabIndex = 1
        Me.btnClearFieldLog.Text = "Clear Log"
        Me.btnClearFieldLog.UseVisualStyleBackColor = True
        '
        'Label126
        '
        Me.Label126.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label126.Location = New System.Drawing.Point(3, 0)
        Me.Label126.MinimumSize = New System.Drawing.Size(134, 17)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(134, 17)
        Me.Label126.TabIndex = 3
        Me.Label126.Text = "Time Stamp"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label127
        '
        Me.Label127.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label127.Location = New System.Drawing.Point(213, 0)
        Me.Label127.MinimumSize = New System.Drawing.Size(64, 17)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(64, 17)
        Me.Label127.TabIndex = 4
        Me.Label127.Text = "SPI Addr"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label128
        '
        Me.Label128.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label128.Location = New System.Drawing.Point(283, 0)
        Me.Label128.MinimumSize = New System.Drawing.Size(154, 17)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(154, 17)
        Me.Label128.TabIndex = 5
        Me.Label128.Text = "Device Field Name"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label129
        '
        Me.Label129.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label129.Location = New System.Drawing.Point(443, 0)
        Me.Label129.MinimumSize = New System.Drawing.Size(39, 17)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(39, 17)
        Me.Label129.TabIndex = 6
        Me.Label129.Text = "Value"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label130
        '
        Me.Label130.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label130.Location = New System.Drawing.Point(143, 0)
        Me.Label130.MinimumSize = New System.Drawing.Size(64, 17)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(64, 17)
        Me.Label130.TabIndex = 7
        Me.Label130.Text = "RD/ WR"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtBitFieldLog
        '
        Me.txtBitFieldLog.BackColor = System.Drawing.SystemColors.Window
        Me.TableLayoutPanel10.SetColumnSpan(Me.txtBitFieldLog, 7)
        Me.txtBitFieldLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBitFieldLog.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBitFieldLog.HideSelection = False
        Me.txtBitFieldLog.Location = New System.Drawing.Point(0, 17)
        Me.txtBitFieldLog.Margin = New System.Windows.Forms.Padding(0)
        Me.txtBitFieldLog.MaxLength = 25000
        Me.txtBitFieldLog.Name = "txtBitFieldLog"
        Me.txtBitFieldLog.ReadOnly = True
        Me.txtBitFieldLog.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txtBitFieldLog.Size = New System.Drawing.Size(193, 22)
        Me.txtBitFieldLog.TabIndex = 8
        Me.txtBitFieldLog.Text = ""
        '
        'chkEnableBitFieldLog
        '
        Me.chkEnableBitFieldLog.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkEnableBitFieldLog.AutoSize = True
        Me.TableLayoutPanel10.SetColumnSpan(Me.chkEnableBitFieldLog, 2)
        Me.chkEnableBitFieldLog.Location = New System.Drawing.Point(324, 48)
        Me.chkEnableBitFieldLog.Name = "chkEnableBitFieldLog"
        Me.chkEnableBitFieldLog.Size = New System.Drawing.Size(117, 17)
        Me.chkEnableBitFieldLog.TabIndex = 11
        Me.chkEnableBitFieldLog.Text = "Enable BitField Log"
        Me.chkEnableBitFieldLog.UseVisualStyleBackColor = True
        '
        'tabPageRegisterLog
        '
        Me.tabPageRegisterLog.Controls.Add(Me.TableLayoutPanel11)
        Me.tabPageRegisterLog.Location = New System.Drawing.Point(4, 22)
        Me.tabPageRegisterLog.Name = "tabPageRegisterLog"
        Me.tabPageRegisterLog.Size = New System.Drawing.Size(192, 74)
        Me.tabPageRegisterLog.TabIndex = 9
        Me.tabPageRegisterLog.Text = "Register Log"
        Me.tabPageRegisterLog.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 7
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.btnReadAllRegister, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.btnUpdateAllRegister, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.btnSaveRegisterLog, 6, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.btnClearRegisterLog, 5, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.Label106, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label131, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label132, 3, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label133, 4, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label134, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.txtRegisterLog, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.chkEnableRegLog, 3, 2)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 3
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(192, 74)
        Me.TableLayoutPanel11.TabIndex = 1
        '
        'btnReadAllRegister
        '
        Me.TableLayoutPanel11.SetColumnSpan(Me.btnReadAllRegister, 2)
        Me.btnReadAllRegister.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReadAllRegister.Location = New System.Drawing.Point(150, 42)
        Me.btnReadAllRegister.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.btnReadAllRegister.Name = "btnReadAllRegister"
        Me.btnReadAllRegister.Size = New System.Drawing.Size(120, 29)
        Me.btnReadAllRegister.TabIndex = 9
        Me.btnReadAllRegister.Text = "Read All From Device"
        Me.btnReadAllRegister.UseVisualStyleBackColor = True
        '
        'btnUpdateAllRegister
        '
        Me.btnUpdateAllRegister.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdateAllRegister.Location = New System.Drawing.Point(10, 42)
        Me.btnUpdateAllRegister.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.btnUpdateAllRegister.Name = "btnUpdateAllRegister"
        Me.btnUpdateAllRegister.Size = New System.Drawing.Size(120, 29)
        Me.btnUpdateAllRegister.TabIndex = 8
        Me.btnUpdateAllRegister.Text = "Write All To Device"
        Me.btnUpdateAllRegister.UseVisualStyleBackColor = True
        Me.btnUpdateAllRegister.Visible = False
        '
        'btnSaveRegisterLog
        '
        Me.btnSaveRegisterLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSaveRegisterLog.Location = New System.Drawing.Point(342, 42)
        Me.btnSaveRegisterLog.Name = "btnSaveRegisterLog"
        Me.btnSaveRegisterLog.Size = New System.Drawing.Size(1, 29)
        Me.btnSaveRegisterLog.TabIndex = 0
        Me.btnSaveRegisterLog.Text = "Save Log"
        Me.btnSaveRegisterLog.UseVisualStyleBackColor = True
        '
        'btnClearRegisterLog
        '
        Me.btnClearRegisterLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClearRegisterLog.Location = New System.Drawing.Point(488, 42)
        Me.btnClearRegisterLog.Name = "btnClearRegisterLog"
        Me.btnClearRegisterLog.Size = New System.Drawing.Size(1, 29)
        Me.btnClearRegisterLog.TabIndex = 1
        Me.btnClearRegisterLog.Text = "Clear Log"
        Me.btnClearRegisterLog.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label106.Location = New System.Drawing.Point(3, 0)
        Me.Label106.MinimumSize = New System.Drawing.Size(134, 17)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(134, 17)
        Me.Label106.TabIndex = 3
        Me.Label106.Text = "Time Stamp"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Me.Label131.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label131.Location = New System.Drawing.Point(213, 0)
        Me.Label131.MinimumSize = New System.Drawing.Size(64, 17)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(64, 17)
        Me.Label131.TabIndex = 4
        Me.Label131.Text = "SPI Addr"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label132.Location = New System.Drawing.Point(283, 0)
        Me.Label132.MinimumSize = New System.Drawing.Size(154, 17)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(154, 17)
        Me.Label132.TabIndex = 5
        Me.Label132.Text = "Register Address"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label133
        '
        Me.Label133.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label133.Location = New System.Drawing.Point(443, 0)
        Me.Label133.MinimumSize = New System.Drawing.Size(39, 17)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(39, 17)
        Me.Label133.TabIndex = 6
        Me.Label133.Text = "Value"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label134.Location = New System.Drawing.Point(143, 0)
        Me.Label134.MinimumSize = New System.Drawing.Size(64, 17)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(64, 17)
        Me.Label134.TabIndex = 7
        Me.Label134.Text = "RD/ WR"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtRegisterLog
        '
        Me.txtRegisterLog.BackColor = System.Drawing.SystemColors.Window
        Me.TableLayoutPanel11.SetColumnSpan(Me.txtRegisterLog, 7)
        Me.txtRegisterLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRegisterLog.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegisterLog.HideSelection = False
        Me.txtRegisterLog.Location = New System.Drawing.Point(0, 17)
        Me.txtRegisterLog.Margin = New System.Windows.Forms.Padding(0)
        Me.txtRegisterLog.MaxLength = 25000
        Me.txtRegisterLog.Name = "txtRegisterLog"
        Me.txtRegisterLog.ReadOnly = True
        Me.txtRegisterLog.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txtRegisterLog.Size = New System.Drawing.Size(193, 22)
        Me.txtRegisterLog.TabIndex = 10
        Me.txtRegisterLog.Text = ""
        '
        'chkEnableRegLog
        '
        Me.chkEnableRegLog.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkEnableRegLog.AutoSize = True
        Me.TableLayoutPanel11.SetColumnSpan(Me.chkEnableRegLog, 2)
        Me.chkEnableRegLog.Location = New System.Drawing.Point(322, 48)
        Me.chkEnableRegLog.Name = "chkEnableRegLog"
        Me.chkEnableRegLog.Size = New System.Drawing.Size(120, 17)
        Me.chkEnableRegLog.TabIndex = 11
        Me.chkEnableRegLog.Text = "Enable Regster Log"
        Me.chkEnableRegLog.UseVisualStyleBackColor = True
        '
        'tabAdvRegRw
        '
        Me.tabAdvRegRw.Controls.Add(Me.TableLayoutPanel7)
        Me.tabAdvRegRw.Location = New System.Drawing.Point(4, 22)
        Me.tabAdvRegRw.Name = "tabAdvRegRw"
        Me.tabAdvRegRw.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAdvRegRw.Size = New System.Drawing.Size(192, 74)
        Me.tabAdvRegRw.TabIndex = 14
        Me.tabAdvRegRw.Text = "Register RW"
        Me.tabAdvRegRw.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel7.ColumnCount = 7
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
    End Sub

End Class
