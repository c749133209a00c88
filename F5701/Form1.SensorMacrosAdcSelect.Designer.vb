Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.Controls.Add(Me.Label267, 9, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label266, 5, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label697, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label700, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.cbAdcAvg2, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.cbAdcAvg3, 2, 3)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 5
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(716, 401)
        Me.TableLayoutPanel5.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rbAdvPDetAvgAvg)
        Me.Panel1.Controls.Add(Me.rbAdvPDetAvgMean)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(315, 120)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.MinimumSize = New System.Drawing.Size(65, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(65, 48)
        Me.Panel1.TabIndex = 86
        '
        'rbAdvPDetAvgAvg
        '
        Me.rbAdvPDetAvgAvg.AutoSize = True
        Me.rbAdvPDetAvgAvg.Location = New System.Drawing.Point(3, 23)
        Me.rbAdvPDetAvgAvg.Name = "rbAdvPDetAvgAvg"
        Me.rbAdvPDetAvgAvg.Size = New System.Drawing.Size(44, 17)
        Me.rbAdvPDetAvgAvg.TabIndex = 1
        Me.rbAdvPDetAvgAvg.Text = "Avg"
        Me.rbAdvPDetAvgAvg.UseVisualStyleBackColor = True
        '
        'rbAdvPDetAvgMean
        '
        Me.rbAdvPDetAvgMean.AutoSize = True
        Me.rbAdvPDetAvgMean.Checked = True
        Me.rbAdvPDetAvgMean.Location = New System.Drawing.Point(3, 5)
        Me.rbAdvPDetAvgMean.Name = "rbAdvPDetAvgMean"
        Me.rbAdvPDetAvgMean.Size = New System.Drawing.Size(60, 17)
        Me.rbAdvPDetAvgMean.TabIndex = 0
        Me.rbAdvPDetAvgMean.TabStop = True
        Me.rbAdvPDetAvgMean.Text = "Median"
        Me.rbAdvPDetAvgMean.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label60.Location = New System.Drawing.Point(664, 120)
        Me.Label60.MinimumSize = New System.Drawing.Size(21, 13)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(46, 48)
        Me.Label60.TabIndex = 93
        Me.Label60.Text = "dBm"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label59.Location = New System.Drawing.Point(6, 120)
        Me.Label59.MinimumSize = New System.Drawing.Size(34, 13)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(49, 48)
        Me.Label59.TabIndex = 86
        Me.Label59.Text = "PDet"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Location = New System.Drawing.Point(6, 36)
        Me.Label22.MinimumSize = New System.Drawing.Size(34, 13)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 48)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Temp"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(587, 3)
        Me.Label24.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(70, 30)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "Calibrated"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(520, 8)
        Me.Label25.MinimumSize = New System.Drawing.Size(58, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(58, 20)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "Offset"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(453, 8)
        Me.Label26.MinimumSize = New System.Drawing.Size(58, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(58, 20)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "Slope"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(64, 3)
        Me.Label27.MinimumSize = New System.Drawing.Size(71, 26)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(71, 30)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "Start"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(6, 3)
        Me.Label28.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(49, 30)
        Me.Label28.TabIndex = 14
        Me.Label28.Text = "Chan"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAdcMeasTemp
        '
        Me.btnAdcMeasTemp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAdcMeasTemp.Location = New System.Drawing.Point(66, 47)
        Me.btnAdcMeasTemp.Margin = New System.Windows.Forms.Padding(5)
        Me.btnAdcMeasTemp.MinimumSize = New System.Drawing.Size(60, 25)
        Me.btnAdcMeasTemp.Name = "btnAdcMeasTemp"
        Me.btnAdcMeasTemp.Size = New System.Drawing.Size(60, 25)
        Me.btnAdcMeasTemp.TabIndex = 16
        Me.btnAdcMeasTemp.Text = "Measure"
        Me.ToolTip1.SetToolTip(Me.btnAdcMeasTemp, "ADC_CTRL[0] ADC_START")
        Me.btnAdcMeasTemp.UseVisualStyleBackColor = True
        '
        'tbBasicAdcSlopeTemp
        '
        Me.tbBasicAdcSlopeTemp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.tbBasicAdcSlopeTemp.Location = New System.Drawing.Point(457, 50)
        Me.tbBasicAdcSlopeTemp.Margin = New System.Windows.Forms.Padding(0)
        Me.tbBasicAdcSlopeTemp.MinimumSize = New System.Drawing.Size(50, 20)
        Me.tbBasicAdcSlopeTemp.Name = "tbBasicAdcSlopeTemp"
        Me.tbBasicAdcSlopeTemp.Size = New System.Drawing.Size(50, 20)
        Me.tbBasicAdcSlopeTemp.TabIndex = 17
        Me.tbBasicAdcSlopeTemp.Text = "0.7715"
        Me.tbBasicAdcSlopeTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcOffsetTemp
        '
        Me.tbBasicAdcOffsetTemp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.tbBasicAdcOffsetTemp.Location = New System.Drawing.Point(524, 50)
        Me.tbBasicAdcOffsetTemp.Margin = New System.Windows.Forms.Padding(0)
        Me.tbBasicAdcOffsetTemp.MaxLength = 15
        Me.tbBasicAdcOffsetTemp.MinimumSize = New System.Drawing.Size(50, 20)
        Me.tbBasicAdcOffsetTemp.Name = "tbBasicAdcOffsetTemp"
        Me.tbBasicAdcOffsetTemp.Size = New System.Drawing.Size(50, 20)
        Me.tbBasicAdcOffsetTemp.TabIndex = 18
        Me.tbBasicAdcOffsetTemp.Text = "-263"
        Me.tbBasicAdcOffsetTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcValueTemp
        '
        Me.tbBasicAdcValueTemp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.tbBasicAdcValueTemp.Location = New System.Drawing.Point(596, 50)
        Me.tbBasicAdcValueTemp.Margin = New System.Windows.Forms.Padding(0)
        Me.tbBasicAdcValueTemp.MinimumSize = New System.Drawing.Size(50, 20)
        Me.tbBasicAdcValueTemp.Name = "tbBasicAdcValueTemp"
        Me.tbBasicAdcValueTemp.ReadOnly = True
        Me.tbBasicAdcValueTemp.Size = New System.Drawing.Size(50, 20)
        Me.tbBasicAdcValueTemp.TabIndex = 19
        Me.tbBasicAdcValueTemp.TabStop = False
        Me.tbBasicAdcValueTemp.Text = "0.0"
        Me.tbBasicAdcValueTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(388, 3)
        Me.Label37.MinimumSize = New System.Drawing.Size(54, 13)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(54, 30)
        Me.Label37.TabIndex = 60
        Me.Label37.Text = "Raw ADC"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbBasicAdcDigValTemp
        '
        Me.tbBasicAdcDigValTemp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.tbBasicAdcDigValTemp.Location = New System.Drawing.Point(390, 50)
        Me.tbBasicAdcDigValTemp.Margin = New System.Windows.Forms.Padding(0)
        Me.tbBasicAdcDigValTemp.MinimumSize = New System.Drawing.Size(50, 20)
        Me.tbBasicAdcDigValTemp.Name = "tbBasicAdcDigValTemp"
        Me.tbBasicAdcDigValTemp.ReadOnly = True
        Me.tbBasicAdcDigValTemp.Size = New System.Drawing.Size(50, 20)
        Me.tbBasicAdcDigValTemp.TabIndex = 61
        Me.tbBasicAdcDigValTemp.TabStop = False
        Me.tbBasicAdcDigValTemp.Text = "0"
        Me.tbBasicAdcDigValTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label115
        '
        Me.Label115.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(671, 3)
        Me.Label115.MinimumSize = New System.Drawing.Size(31, 13)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(31, 30)
        Me.Label115.TabIndex = 72
        Me.Label115.Text = "Unit"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label116.Location = New System.Drawing.Point(664, 36)
        Me.Label116.MinimumSize = New System.Drawing.Size(21, 13)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(46, 48)
        Me.Label116.TabIndex = 73
        Me.Label116.Text = "° C"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(230, 3)
        Me.Label138.MinimumSize = New System.Drawing.Size(42, 26)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(79, 30)
        Me.Label138.TabIndex = 82
        Me.Label138.Text = "SW Repeat Count"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudBasicAdcTempCount
        '
        Me.nudBasicAdcTempCount.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudBasicAdcTempCount.Location = New System.Drawing.Point(242, 50)
        Me.nudBasicAdcTempCount.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudBasicAdcTempCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudBasicAdcTempCount.MinimumSize = New System.Drawing.Size(54, 0)
        Me.nudBasicAdcTempCount.Name = "nudBasicAdcTempCount"
        Me.nudBasicAdcTempCount.Size = New System.Drawing.Size(54, 20)
        Me.nudBasicAdcTempCount.TabIndex = 83
        Me.nudBasicAdcTempCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudBasicAdcTempCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label210
        '
        Me.Label210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(318, 3)
        Me.Label210.MinimumSize = New System.Drawing.Size(53, 13)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(59, 30)
        Me.Label210.TabIndex = 84
        Me.Label210.Text = "SW Avg Type"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rbAdvTempAvgAvg)
        Me.Panel2.Controls.Add(Me.rbAdvTempAvgMean)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(315, 36)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.MinimumSize = New System.Drawing.Size(65, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(65, 48)
        Me.Panel2.TabIndex = 85
        '
        'rbAdvTempAvgAvg
        '
        Me.rbAdvTempAvgAvg.AutoSize = True
        Me.rbAdvTempAvgAvg.Location = New System.Drawing.Point(2, 23)
        Me.rbAdvTempAvgAvg.Name = "rbAdvTempAvgAvg"
        Me.rbAdvTempAvgAvg.Size = New System.Drawing.Size(44, 17)
        Me.rbAdvTempAvgAvg.TabIndex = 1
        Me.rbAdvTempAvgAvg.Text = "Avg"
        Me.rbAdvTempAvgAvg.UseVisualStyleBackColor = True
        '
        'rbAdvTempAvgMean
        '
        Me.rbAdvTempAvgMean.AutoSize = True
        Me.rbAdvTempAvgMean.Checked = True
        Me.rbAdvTempAvgMean.Location = New System.Drawing.Point(2, 5)
        Me.rbAdvTempAvgMean.Name = "rbAdvTempAvgMean"
        Me.rbAdvTempAvgMean.Size = New System.Drawing.Size(60, 17)
        Me.rbAdvTempAvgMean.TabIndex = 0
        Me.rbAdvTempAvgMean.TabStop = True
        Me.rbAdvTempAvgMean.Text = "Median"
        Me.rbAdvTempAvgMean.UseVisualStyleBackColor = True
        '
        'btnAdcMeasPowerDet
        '
        Me.btnAdcMeasPowerDet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAdcMeasPowerDet.Location = New System.Drawing.Point(66, 131)
        Me.btnAdcMeasPowerDet.Margin = New System.Windows.Forms.Padding(5)
        Me.btnAdcMeasPowerDet.MinimumSize = New System.Drawing.Size(60, 25)
        Me.btnAdcMeasPowerDet.Name = "btnAdcMeasPowerDet"
        Me.btnAdcMeasPowerDet.Size = New System.Drawing.Size(60, 25)
        Me.btnAdcMeasPowerDet.TabIndex = 87
        Me.btnAdcMeasPowerDet.Text = "Measure"
        Me.ToolTip1.SetToolTip(Me.btnAdcMeasPowerDet, "ADC_CTRL[0] ADC_START")
        Me.btnAdcMeasPowerDet.UseVisualStyleBackColor = True
        '
        'nudBasicAdcPDetCount
        '
        Me.nudBasicAdcPDetCount.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudBasicAdcPDetCount.Location = New System.Drawing.Point(242, 134)
        Me.nudBasicAdcPDetCount.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudBasicAdcPDetCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudBasicAdcPDetCount.MinimumSize = New System.Drawing.Size(54, 0)
        Me.nudBasicAdcPDetCount.Name = "nudBasicAdcPDetCount"
        Me.nudBasicAdcPDetCount.Size = New System.Drawing.Size(54, 20)
        Me.nudBasicAdcPDetCount.TabIndex = 88
        Me.nudBasicAdcPDetCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudBasicAdcPDetCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'tbBasicAdcDigValPDet
        '
        Me.tbBasicAdcDigValPDet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.tbBasicAdcDigValPDet.Location = New System.Drawing.Point(390, 134)
        Me.tbBasicAdcDigValPDet.Margin = New System.Windows.Forms.Padding(0)
        Me.tbBasicAdcDigValPDet.MinimumSize = New System.Drawing.Size(50, 20)
        Me.tbBasicAdcDigValPDet.Name = "tbBasicAdcDigValPDet"
        Me.tbBasicAdcDigValPDet.ReadOnly = True
        Me.tbBasicAdcDigValPDet.Size = New System.Drawing.Size(50, 20)
        Me.tbBasicAdcDigValPDet.TabIndex = 89
        Me.tbBasicAdcDigValPDet.TabStop = False
        Me.tbBasicAdcDigValPDet.Text = "0"
        Me.tbBasicAdcDigValPDet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcC0PDet
        '
        Me.tbBasicAdcC0PDet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.tbBasicAdcC0PDet.Location = New System.Drawing.Point(524, 134)
        Me.tbBasicAdcC0PDet.Margin = New System.Windows.Forms.Padding(0)
        Me.tbBasicAdcC0PDet.MaxLength = 15
        Me.tbBasicAdcC0PDet.MinimumSize = New System.Drawing.Size(50, 20)
        Me.tbBasicAdcC0PDet.Name = "tbBasicAdcC0PDet"
        Me.tbBasicAdcC0PDet.Size = New System.Drawing.Size(50, 20)
        Me.tbBasicAdcC0PDet.TabIndex = 91
        Me.tbBasicAdcC0PDet.Text = "1.0152"
        Me.tbBasicAdcC0PDet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPdetResult
        '
        Me.txtPdetResult.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtPdetResult.Location = New System.Drawing.Point(596, 134)
        Me.txtPdetResult.Margin = New System.Windows.Forms.Padding(0)
        Me.txtPdetResult.MinimumSize = New System.Drawing.Size(50, 20)
        Me.txtPdetResult.Name = "txtPdetResult"
        Me.txtPdetResult.ReadOnly = True
        Me.txtPdetResult.Size = New System.Drawing.Size(50, 20)
        Me.txtPdetResult.TabIndex = 92
        Me.txtPdetResult.TabStop = False
        Me.txtPdetResult.Text = "0.0"
        Me.txtPdetResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcP0PDet
        '
        Me.tbBasicAdcP0PDet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.tbBasicAdcP0PDet.Location = New System.Drawing.Point(457, 134)
        Me.tbBasicAdcP0PDet.Margin = New System.Windows.Forms.Padding(0)
        Me.tbBasicAdcP0PDet.MinimumSize = New System.Drawing.Size(50, 20)
        Me.tbBasicAdcP0PDet.Name = "tbBasicAdcP0PDet"
        Me.tbBasicAdcP0PDet.Size = New System.Drawing.Size(50, 20)
        Me.tbBasicAdcP0PDet.TabIndex = 90
        Me.tbBasicAdcP0PDet.Text = "14.89"
        Me.tbBasicAdcP0PDet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label265
        '
        Me.Label265.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label265.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(6, 87)
        Me.Label265.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(49, 30)
        Me.Label265.TabIndex = 98
        Me.Label265.Text = "Chan"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(587, 87)
        Me.Label62.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(70, 30)
        Me.Label62.TabIndex = 94
        Me.Label62.Text = "Calibrated"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label264
        '
        Me.Label264.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label264.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.Location = New System.Drawing.Point(64, 87)
        Me.Label264.MinimumSize = New System.Drawing.Size(71, 26)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(71, 30)
        Me.Label264.TabIndex = 97
        Me.Label264.Text = "Start"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label257
        '
        Me.Label257.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(520, 87)
        Me.Label257.MinimumSize = New System.Drawing.Size(58, 20)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(58, 30)
        Me.Label257.TabIndex = 95
        Me.Label257.Text = "C0"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label258
        '
        Me.Label258.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label258.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(453, 87)
        Me.Label258.MinimumSize = New System.Drawing.Size(58, 20)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(58, 30)
        Me.Label258.TabIndex = 96
        Me.Label258.Text = "P0"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label268
        '
        Me.Label268.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label268.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.Location = New System.Drawing.Point(230, 87)
        Me.Label268.MinimumSize = New System.Drawing.Size(42, 26)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(79, 30)
        Me.Label268.TabIndex = 101
        Me.Label268.Text = "SW Repeat Count"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label269
        '
        Me.Label269.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label269.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.Location = New System.Drawing.Point(318, 87)
        Me.Label269.MinimumSize = New System.Drawing.Size(53, 13)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(59, 30)
        Me.Label269.TabIndex = 102
        Me.Label269.Text = "SW Avg Type"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label267
        '
        Me.Label267.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label267.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.Location = New System.Drawing.Point(671, 87)
        Me.Label267.MinimumSize = New System.Drawing.Size(31, 13)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(31, 30)
        Me.Label267.TabIndex = 100
        Me.Label267.Text = "Unit"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label266
        '
        Me.Label266.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label266.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.Location = New System.Drawing.Point(388, 87)
        Me.Label266.MinimumSize = New System.Drawing.Size(54, 13)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(54, 30)
        Me.Label266.TabIndex = 99
        Me.Label266.Text = "Raw ADC"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label697
        '
        Me.Label697.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label697.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label697.Location = New System.Drawing.Point(137, 3)
        Me.Label697.MinimumSize = New System.Drawing.Size(71, 26)
        Me.Label697.Name = "Label697"
        Me.Label697.Size = New System.Drawing.Size(84, 30)
        Me.Label697.TabIndex = 103
        Me.Label697.Text = "HW AVG"
        Me.Label697.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label700
        '
        Me.Label700.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label700.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label700.Location = New System.Drawing.Point(143, 87)
        Me.Label700.MinimumSize = New System.Drawing.Size(71, 26)
        Me.Label700.Name = "Label700"
        Me.Label700.Size = New System.Drawing.Size(71, 30)
        Me.Label700.TabIndex = 104
        Me.Label700.Text = "HW AVG"
        Me.Label700.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbAdcAvg2
        '
        Me.cbAdcAvg2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbAdcAvg2.FormattingEnabled = True
        Me.cbAdcAvg2.Items.AddRange(New Object() {"0: No AVG", "1: 2 AVG", "2: 4 AVG", "3: 8 AVG", "4: 16 AVG", "5: 32 AVG", "6: 64 AVG", "7: 64 AVG"})
        Me.cbAdcAvg2.Location = New System.Drawing.Point(139, 49)
        Me.cbAdcAvg2.MinimumSize = New System.Drawing.Size(80, 0)
        Me.cbAdcAvg2.Name = "cbAdcAvg2"
        Me.cbAdcAvg2.Size = New System.Drawing.Size(80, 21)
        Me.cbAdcAvg2.TabIndex = 105
        Me.cbAdcAvg2.Text = "0: No AVG"
        Me.ToolTip1.SetToolTip(Me.cbAdcAvg2, "ADC_CLK[14:12] ADC_AVG")
        '
        'cbAdcAvg3
        '
        Me.cbAdcAvg3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbAdcAvg3.FormattingEnabled = True
        Me.cbAdcAvg3.Items.AddRange(New Object() {"0: No AVG", "1: 2 AVG", "2: 4 AVG", "3: 8 AVG", "4: 16 AVG", "5: 32 AVG", "6: 64 AVG", "7: 64 AVG"})
        Me.cbAdcAvg3.Location = New System.Drawing.Point(139, 133)
        Me.cbAdcAvg3.MinimumSize = New System.Drawing.Size(80, 0)
        Me.cbAdcAvg3.Name = "cbAdcAvg3"
        Me.cbAdcAvg3.Size = New System.Drawing.Size(80, 21)
        Me.cbAdcAvg3.TabIndex = 106
        Me.cbAdcAvg3.Text = "0: No AVG"
        Me.ToolTip1.SetToolTip(Me.cbAdcAvg3, "ADC_CLK[14:12] ADC_AVG")
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel45)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(184, 48)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "ADC Select"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel45
        '
        Me.TableLayoutPanel45.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel45.ColumnCount = 7
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel45.Controls.Add(Me.Label658, 6, 8)
        Me.TableLayoutPanel45.Controls.Add(Me.Label659, 6, 7)
        Me.TableLayoutPanel45.Controls.Add(Me.Label660, 2, 8)
        Me.TableLayoutPanel45.Controls.Add(Me.Label661, 2, 7)
        Me.TableLayoutPanel45.Controls.Add(Me.Label662, 1, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.Label663, 5, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.Label664, 0, 1)
        Me.TableLayoutPanel45.Controls.Add(Me.Label665, 4, 1)
        Me.TableLayoutPanel45.Controls.Add(Me.chkAdcSelBg, 1, 1)
        Me.TableLayoutPanel45.Controls.Add(Me.chkAdcSelTxPdHwDiff, 5, 1)
        Me.TableLayoutPanel45.Controls.Add(Me.Label666, 0, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.Label667, 2, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.Label668, 4, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.Label669, 6, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.Label670, 2, 1)
        Me.TableLayoutPanel45.Controls.Add(Me.Label671, 2, 3)
        Me.TableLayoutPanel45.Controls.Add(Me.Label672, 2, 2)
        Me.TableLayoutPanel45.Controls.Add(Me.Label673, 2, 4)
        Me.TableLayoutPanel45.Controls.Add(Me.Label674, 2, 5)
        Me.TableLayoutPanel45.Controls.Add(Me.Label675, 2, 6)
        Me.TableLayoutPanel45.Controls.Add(Me.Label676, 6, 1)
        Me.TableLayoutPanel45.Controls.Add(Me.Label677, 6, 2)
        Me.TableLayoutPanel45.Controls.Add(Me.Label678, 6, 3)
        Me.TableLayoutPanel45.Controls.Add(Me.Label679, 6, 4)
        Me.TableLayoutPanel45.Controls.Add(Me.Label680, 6, 6)
        Me.TableLayoutPanel45.Controls.Add(Me.Label681, 6, 5)
        Me.TableLayoutPanel45.Controls.Add(Me.Label682, 0, 2)
        Me.TableLayoutPanel45.Controls.Add(Me.Label683, 4, 2)
        Me.TableLayoutPanel45.Controls.Add(Me.chkAdcSelRxLoPdRef, 5, 2)
        Me.TableLayoutPanel45.Controls.Add(Me.chkAdcSelPt2, 1, 2)
        Me.TableLayoutPanel45.Controls.Add(Me.Label684, 0, 3)
        Me.TableLayoutPanel45.Controls.Add(Me.chkAdcSelPt, 1, 3)
        Me.TableLayoutPanel45.Controls.Add(Me.Label685, 4, 3)
        Me.TableLayoutPanel45.Controls.Add(Me.chkAdcSelTxLoPdRef, 5, 3)
        Me.TableLayoutPanel45.Controls.Add(Me.Label686, 0, 6)
        Me.TableLayoutPanel45.Controls.Add(Me.Label687, 0, 4)
        Me.TableLayoutPanel45.Controls.Add(Me.chkAdcSelRxDacM, 1, 4)
        Me.TableLayoutPanel45.Controls.Add(Me.Label688, 4, 4)
        Me.TableLayoutPanel45.Controls.Add(Me.chkAdcSelTxPdRef, 5, 4)
        Me.TableLayoutPanel45.Controls.Add(Me.Label689, 0, 5)
        Me.TableLayoutPanel45.Controls.Add(Me.chkAdcSelDvddBy4, 1, 6)
        Me.TableLayoutPanel45.Controls.Add(Me.chkAdcSelRxDacP, 1, 5)
        Me.TableLayoutPanel45.Controls.Add(Me.Label690, 4, 5)
        Me.TableLayoutPanel45.Controls.Add(Me.chkAdcSelRxLoPd, 5, 6)
        Me.TableLayoutPanel45.Controls.Add(Me.chkAdcSelAOut, 5, 5)
        Me.TableLayoutPanel45.Controls.Add(Me.Label691, 4, 6)
        Me.TableLayoutPanel45.Controls.Add(Me.Label692, 0, 7)
        Me.TableLayoutPanel45.Controls.Add(Me.Label693, 4, 7)
        Me.TableLayoutPanel45.Controls.Add(Me.Label694, 0, 8)
        Me.TableLayoutPanel45.Controls.Add(Me.Label695, 4, 8)
        Me.TableLayoutPanel45.Controls.Add(Me.chkAdcSelVddBy5, 1, 7)
        Me.TableLayoutPanel45.Controls.Add(Me.chkAdcSelTSens, 1, 8)
        Me.TableLayoutPanel45.Controls.Add(Me.chkAdcSelTxLoPd, 5, 7)
        Me.TableLayoutPanel45.Controls.Add(Me.chkAdcSelTxPd, 5, 8)
        Me.TableLayoutPanel45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel45.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel45.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel45.Name = "TableLayoutPanel45"
        Me.TableLayoutPanel45.RowCount = 9
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel45.Size = New System.Drawing.Size(178, 42)
        Me.TableLayoutPanel45.TabIndex = 1
        '
        'Label658
        '
        Me.Label658.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label658.Location = New System.Drawing.Point(59, 40)
        Me.Label658.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label658.Name = "Label658"
        Me.Label658.Size = New System.Drawing.Size(114, 13)
        Me.Label658.TabIndex = 54
        Me.Label658.Text = "ADC_SEL"
        Me.Label658.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label659
        '
        Me.Label659.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label659.Location = New System.Drawing.Point(59, 38)
        Me.Label659.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label659.Name = "Label659"
        Me.Label659.Size = New System.Drawing.Size(114, 13)
        Me.Label659.TabIndex = 53
        Me.Label659.Text = "ADC_SEL"
        Me.Label659.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label660
        '
        Me.Label660.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label660.Location = New System.Drawing.Point(-32, 40)
        Me.Label660.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label660.Name = "Label660"
        Me.Label660.Size = New System.Drawing.Size(114, 13)
        Me.Label660.TabIndex = 52
        Me.Label660.Text = "ADC_SEL"
        Me.Label660.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label661
        '
        Me.Label661.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label661.Location = New System.Drawing.Point(-32, 38)
        Me.Label661.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label661.Name = "Label661"
        Me.Label661.Size = New System.Drawing.Size(114, 13)
        Me.Label661.TabIndex = 51
        Me.Label661.Text = "ADC_SEL"
        Me.Label661.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label662
        '
        Me.Label662.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label662.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label662.Location = New System.Drawing.Point(-110, 3)
        Me.Label662.MinimumSize = New System.Drawing.Size(47, 13)
        Me.Label662.Name = "Label662"
        Me.Label662.Size = New System.Drawing.Size(69, 20)
        Me.Label662.TabIndex = 1
        Me.Label662.Text = "Enable"
        Me.Label662.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label663
        '
        Me.Label663.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label663.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label663.Location = New System.Drawing.Point(-19, 3)
        Me.Label663.MinimumSize = New System.Drawing.Size(40, 13)
        Me.Label663.Name = "Label663"
        Me.Label663.Size = New System.Drawing.Size(69, 20)
        Me.Label663.TabIndex = 2
        Me.Label663.Text = "Enable"
        Me.Label663.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label664
        '
        Me.Label664.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label664.Location = New System.Drawing.Point(6, 26)
        Me.Label664.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label664.Name = "Label664"
        Me.Label664.Size = New System.Drawing.Size(100, 20)
        Me.Label664.TabIndex = 3
        Me.Label664.Text = "ADC_BG"
        Me.Label664.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label665
        '
        Me.Label665.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label665.Location = New System.Drawing.Point(97, 26)
        Me.Label665.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label665.Name = "Label665"
        Me.Label665.Size = New System.Drawing.Size(125, 20)
        Me.Label665.TabIndex = 14
        Me.Label665.Text = "ADC_TX_PD_HWDIFF"
        Me.Label665.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAdcSelBg
        '
        Me.chkAdcSelBg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcSelBg.AutoSize = True
        Me.chkAdcSelBg.Location = New System.Drawing.Point(-83, 29)
        Me.chkAdcSelBg.Name = "chkAdcSelBg"
        Me.chkAdcSelBg.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcSelBg.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.chkAdcSelBg, "ADC_SEL[15] ADC_BG")
        Me.chkAdcSelBg.UseVisualStyleBackColor = True
        '
        'chkAdcSelTxPdHwDiff
        '
        Me.chkAdcSelTxPdHwDiff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcSelTxPdHwDiff.AutoSize = True
        Me.chkAdcSelTxPdHwDiff.Location = New System.Drawing.Point(8, 29)
        Me.chkAdcSelTxPdHwDiff.Name = "chkAdcSelTxPdHwDiff"
        Me.chkAdcSelTxPdHwDiff.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcSelTxPdHwDiff.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.chkAdcSelTxPdHwDiff, "ADC_SEL[7] ADC_TX_PD_HWDIFF")
        Me.chkAdcSelTxPdHwDiff.UseVisualStyleBackColor = True
        '
        'Label666
        '
        Me.Label666.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label666.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label666.Location = New System.Drawing.Point(6, 3)
        Me.Label666.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label666.Name = "Label666"
        Me.Label666.Size = New System.Drawing.Size(60, 20)
        Me.Label666.TabIndex = 31
        Me.Label666.Text = "Field Name"
        Me.Label666.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label667
        '
        Me.Label667.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label667.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label667.Location = New System.Drawing.Point(-32, 3)
        Me.Label667.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label667.Name = "Label667"
        Me.Label667.Size = New System.Drawing.Size(114, 20)
        Me.Label667.TabIndex = 32
        Me.Label667.Text = "Register"
        Me.Label667.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label668
        '
        Me.Label668.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label668.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label668.Location = New System.Drawing.Point(97, 3)
        Me.Label668.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label668.Name = "Label668"
        Me.Label668.Size = New System.Drawing.Size(60, 20)
        Me.Label668.TabIndex = 33
        Me.Label668.Text = "Field Name"
        Me.Label668.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label669
        '
        Me.Label669.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label669.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label669.Location = New System.Drawing.Point(59, 3)
        Me.Label669.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label669.Name = "Label669"
        Me.Label669.Size = New System.Drawing.Size(114, 20)
        Me.Label669.TabIndex = 34
        Me.Label669.Text = "Register"
        Me.Label669.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label670
        '
        Me.Label670.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label670.Location = New System.Drawing.Point(-32, 26)
        Me.Label670.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label670.Name = "Label670"
        Me.Label670.Size = New System.Drawing.Size(114, 13)
        Me.Label670.TabIndex = 35
        Me.Label670.Text = "ADC_SEL"
        Me.Label670.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label671
        '
        Me.Label671.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label671.Location = New System.Drawing.Point(-32, 30)
        Me.Label671.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(114, 13)
        Me.Label671.TabIndex = 36
        Me.Label671.Text = "ADC_SEL"
        Me.Label671.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label672
        '
        Me.Label672.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label672.Location = New System.Drawing.Point(-32, 28)
        Me.Label672.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label672.Name = "Label672"
        Me.Label672.Size = New System.Drawing.Size(114, 13)
        Me.Label672.TabIndex = 37
        Me.Label672.Text = "ADC_SEL"
        Me.Label672.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label673
        '
        Me.Label673.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label673.Location = New System.Drawing.Point(-32, 32)
        Me.Label673.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(114, 13)
        Me.Label673.TabIndex = 38
        Me.Label673.Text = "ADC_SEL"
        Me.Label673.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label674
        '
        Me.Label674.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label674.Location = New System.Drawing.Point(-32, 34)
        Me.Label674.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label674.Name = "Label674"
        Me.Label674.Size = New System.Drawing.Size(114, 13)
        Me.Label674.TabIndex = 39
        Me.Label674.Text = "ADC_SEL"
        Me.Label674.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label675
        '
        Me.Label675.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label675.Location = New System.Drawing.Point(-32, 36)
        Me.Label675.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label675.Name = "Label675"
        Me.Label675.Size = New System.Drawing.Size(114, 13)
        Me.Label675.TabIndex = 40
        Me.Label675.Text = "ADC_SEL"
        Me.Label675.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label676
        '
        Me.Label676.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label676.Location = New System.Drawing.Point(59, 26)
        Me.Label676.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label676.Name = "Label676"
        Me.Label676.Size = New System.Drawing.Size(114, 13)
        Me.Label676.TabIndex = 41
        Me.Label676.Text = "ADC_SEL"
        Me.Label676.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label677
        '
        Me.Label677.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label677.Location = New System.Drawing.Point(59, 28)
        Me.Label677.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label677.Name = "Label677"
        Me.Label677.Size = New System.Drawing.Size(114, 13)
        Me.Label677.TabIndex = 42
        Me.Label677.Text = "ADC_SEL"
        Me.Label677.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label678
        '
        Me.Label678.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label678.Location = New System.Drawing.Point(59, 30)
        Me.Label678.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label678.Name = "Label678"
        Me.Label678.Size = New System.Drawing.Size(114, 13)
        Me.Label678.TabIndex = 43
        Me.Label678.Text = "ADC_SEL"
        Me.Label678.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label679
        '
        Me.Label679.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label679.Location = New System.Drawing.Point(59, 32)
        Me.Label679.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label679.Name = "Label679"
        Me.Label679.Size = New System.Drawing.Size(114, 13)
        Me.Label679.TabIndex = 44
        Me.Label679.Text = "ADC_SEL"
        Me.Label679.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label680
        '
        Me.Label680.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label680.Location = New System.Drawing.Point(59, 36)
        Me.Label680.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label680.Name = "Label680"
        Me.Label680.Size = New System.Drawing.Size(114, 13)
        Me.Label680.TabIndex = 45
        Me.Label680.Text = "ADC_SEL"
        Me.Label680.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label681
        '
        Me.Label681.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label681.Location = New System.Drawing.Point(59, 34)
        Me.Label681.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label681.Name = "Label681"
        Me.Label681.Size = New System.Drawing.Size(114, 13)
        Me.Label681.TabIndex = 46
        Me.Label681.Text = "ADC_SEL"
        Me.Label681.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label682
        '
        Me.Label682.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label682.Location = New System.Drawing.Point(6, 28)
        Me.Label682.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label682.Name = "Label682"
        Me.Label682.Size = New System.Drawing.Size(100, 20)
        Me.Label682.TabIndex = 8
        Me.Label682.Text = "ADC_PT2"
        Me.Label682.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label683
        '
        Me.Label683.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label683.Location = New System.Drawing.Point(97, 28)
        Me.Label683.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label683.Name = "Label683"
        Me.Label683.Size = New System.Drawing.Size(125, 20)
        Me.Label683.TabIndex = 9
        Me.Label683.Text = "ADC_RXLO_PDREF"
        Me.Label683.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAdcSelRxLoPdRef
        '
        Me.chkAdcSelRxLoPdRef.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcSelRxLoPdRef.AutoSize = True
        Me.chkAdcSelRxLoPdRef.Location = New System.Drawing.Point(8, 31)
        Me.chkAdcSelRxLoPdRef.Name = "chkAdcSelRxLoPdRef"
        Me.chkAdcSelRxLoPdRef.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcSelRxLoPdRef.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.chkAdcSelRxLoPdRef, "ADC_SEL[6] ADC_RXLO_PDREF")
        Me.chkAdcSelRxLoPdRef.UseVisualStyleBackColor = True
        '
        'chkAdcSelPt2
        '
        Me.chkAdcSelPt2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcSelPt2.AutoSize = True
        Me.chkAdcSelPt2.Location = New System.Drawing.Point(-83, 31)
        Me.chkAdcSelPt2.Name = "chkAdcSelPt2"
        Me.chkAdcSelPt2.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcSelPt2.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.chkAdcSelPt2, "ADC_SEL[14] ADC_PT2")
        Me.chkAdcSelPt2.UseVisualStyleBackColor = True
        '
        'Label684
        '
        Me.Label684.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label684.Location = New System.Drawing.Point(6, 30)
        Me.Label684.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(100, 20)
        Me.Label684.TabIndex = 7
        Me.Label684.Text = "ADC_PT"
        Me.Label684.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAdcSelPt
        '
        Me.chkAdcSelPt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcSelPt.AutoSize = True
        Me.chkAdcSelPt.Location = New System.Drawing.Point(-83, 33)
        Me.chkAdcSelPt.Name = "chkAdcSelPt"
        Me.chkAdcSelPt.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcSelPt.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.chkAdcSelPt, "ADC_SEL[13] ADC_PT")
        Me.chkAdcSelPt.UseVisualStyleBackColor = True
        '
        'Label685
        '
        Me.Label685.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label685.Location = New System.Drawing.Point(97, 30)
        Me.Label685.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(125, 20)
        Me.Label685.TabIndex = 11
        Me.Label685.Text = "ADC_TXLO_PDREF"
        Me.Label685.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAdcSelTxLoPdRef
        '
        Me.chkAdcSelTxLoPdRef.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcSelTxLoPdRef.AutoSize = True
        Me.chkAdcSelTxLoPdRef.Location = New System.Drawing.Point(8, 33)
        Me.chkAdcSelTxLoPdRef.Name = "chkAdcSelTxLoPdRef"
        Me.chkAdcSelTxLoPdRef.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcSelTxLoPdRef.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.chkAdcSelTxLoPdRef, "ADC_SEL[5] ADC_TXLO_PDREF")
        Me.chkAdcSelTxLoPdRef.UseVisualStyleBackColor = True
        '
        'Label686
        '
        Me.Label686.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label686.Location = New System.Drawing.Point(6, 36)
        Me.Label686.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label686.Name = "Label686"
        Me.Label686.Size = New System.Drawing.Size(100, 20)
        Me.Label686.TabIndex = 6
        Me.Label686.Text = "ADC_DVDD_BY_4"
        Me.Label686.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label687
        '
        Me.Label687.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label687.Location = New System.Drawing.Point(6, 32)
        Me.Label687.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label687.Name = "Label687"
        Me.Label687.Size = New System.Drawing.Size(100, 20)
        Me.Label687.TabIndex = 5
        Me.Label687.Text = "ADC_RXDACM"
        Me.Label687.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAdcSelRxDacM
        '
        Me.chkAdcSelRxDacM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcSelRxDacM.AutoSize = True
        Me.chkAdcSelRxDacM.Location = New System.Drawing.Point(-83, 35)
        Me.chkAdcSelRxDacM.Name = "chkAdcSelRxDacM"
        Me.chkAdcSelRxDacM.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcSelRxDacM.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.chkAdcSelRxDacM, "ADC_SEL[12] ADC_RXDACM")
        Me.chkAdcSelRxDacM.UseVisualStyleBackColor = True
        '
        'Label688
        '
        Me.Label688.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label688.Location = New System.Drawing.Point(97, 32)
        Me.Label688.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label688.Name = "Label688"
        Me.Label688.Size = New System.Drawing.Size(125, 20)
        Me.Label688.TabIndex = 12
        Me.Label688.Text = "ADC_TX_PDREF"
        Me.Label688.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAdcSelTxPdRef
        '
        Me.chkAdcSelTxPdRef.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcSelTxPdRef.AutoSize = True
        Me.chkAdcSelTxPdRef.Location = New System.Drawing.Point(8, 35)
        Me.chkAdcSelTxPdRef.Name = "chkAdcSelTxPdRef"
        Me.chkAdcSelTxPdRef.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcSelTxPdRef.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.chkAdcSelTxPdRef, "ADC_SEL[4] ADC_TX_PDREF")
        Me.chkAdcSelTxPdRef.UseVisualStyleBackColor = True
        '
        'Label689
        '
        Me.Label689.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label689.Location = New System.Drawing.Point(6, 34)
        Me.Label689.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label689.Name = "Label689"
        Me.Label689.Size = New System.Drawing.Size(100, 20)
        Me.Label689.TabIndex = 4
        Me.Label689.Text = "ADC_RXDACP"
        Me.Label689.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAdcSelDvddBy4
        '
        Me.chkAdcSelDvddBy4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcSelDvddBy4.AutoSize = True
        Me.chkAdcSelDvddBy4.Location = New System.Drawing.Point(-83, 39)
        Me.chkAdcSelDvddBy4.Name = "chkAdcSelDvddBy4"
        Me.chkAdcSelDvddBy4.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcSelDvddBy4.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.chkAdcSelDvddBy4, "ADC_SEL[10] ADC_DVDD_BY_4")
        Me.chkAdcSelDvddBy4.UseVisualStyleBackColor = True
        '
        'chkAdcSelRxDacP
        '
        Me.chkAdcSelRxDacP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcSelRxDacP.AutoSize = True
        Me.chkAdcSelRxDacP.Location = New System.Drawing.Point(-83, 37)
        Me.chkAdcSelRxDacP.Name = "chkAdcSelRxDacP"
        Me.chkAdcSelRxDacP.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcSelRxDacP.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.chkAdcSelRxDacP, "ADC_SEL[11] ADC_RXDACP")
        Me.chkAdcSelRxDacP.UseVisualStyleBackColor = True
        '
        'Label690
        '
        Me.Label690.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label690.Location = New System.Drawing.Point(97, 34)
        Me.Label690.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label690.Name = "Label690"
        Me.Label690.Size = New System.Drawing.Size(125, 20)
        Me.Label690.TabIndex = 13
        Me.Label690.Text = "ADC_AOUT"
        Me.Label690.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAdcSelRxLoPd
        '
        Me.chkAdcSelRxLoPd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcSelRxLoPd.AutoSize = True
        Me.chkAdcSelRxLoPd.Location = New System.Drawing.Point(8, 39)
        Me.chkAdcSelRxLoPd.Name = "chkAdcSelRxLoPd"
        Me.chkAdcSelRxLoPd.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcSelRxLoPd.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.chkAdcSelRxLoPd, "ADC_SEL[2] ADC_RXLO_PD")
        Me.chkAdcSelRxLoPd.UseVisualStyleBackColor = True
        '
        'chkAdcSelAOut
        '
        Me.chkAdcSelAOut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcSelAOut.AutoSize = True
        Me.chkAdcSelAOut.Location = New System.Drawing.Point(8, 37)
        Me.chkAdcSelAOut.Name = "chkAdcSelAOut"
        Me.chkAdcSelAOut.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcSelAOut.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.chkAdcSelAOut, "ADC_SEL[3] ADC_AOUT")
        Me.chkAdcSelAOut.UseVisualStyleBackColor = True
        '
        'Label691
        '
        Me.Label691.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label691.Location = New System.Drawing.Point(97, 36)
        Me.Label691.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label691.Name = "Label691"
        Me.Label691.Size = New System.Drawing.Size(125, 20)
        Me.Label691.TabIndex = 10
        Me.Label691.Text = "ADC_RXLO_PD"
        Me.Label691.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label692
        '
        Me.Label692.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label692.Location = New System.Drawing.Point(6, 38)
        Me.Label692.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label692.Name = "Label692"
        Me.Label692.Size = New System.Drawing.Size(100, 20)
        Me.Label692.TabIndex = 47
        Me.Label692.Text = "ADC_VDD_BY_5"
        Me.Label692.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label693
        '
        Me.Label693.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label693.Location = New System.Drawing.Point(97, 38)
        Me.Label693.MinimumSize = New System.Drawing.Size(125, 20)
    End Sub

End Class
