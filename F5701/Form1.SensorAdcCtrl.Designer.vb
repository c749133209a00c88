Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Me.Label693.Name = "Label693"
        Me.Label693.Size = New System.Drawing.Size(125, 20)
        Me.Label693.TabIndex = 49
        Me.Label693.Text = "ADC_TXLO_PD"
        Me.Label693.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label694
        '
        Me.Label694.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label694.Location = New System.Drawing.Point(6, 40)
        Me.Label694.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label694.Name = "Label694"
        Me.Label694.Size = New System.Drawing.Size(100, 20)
        Me.Label694.TabIndex = 48
        Me.Label694.Text = "ADC_TSENS"
        Me.Label694.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label695
        '
        Me.Label695.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label695.Location = New System.Drawing.Point(97, 40)
        Me.Label695.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label695.Name = "Label695"
        Me.Label695.Size = New System.Drawing.Size(125, 20)
        Me.Label695.TabIndex = 50
        Me.Label695.Text = "ADC_TX_PD"
        Me.Label695.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAdcSelVddBy5
        '
        Me.chkAdcSelVddBy5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcSelVddBy5.AutoSize = True
        Me.chkAdcSelVddBy5.Location = New System.Drawing.Point(-83, 41)
        Me.chkAdcSelVddBy5.Name = "chkAdcSelVddBy5"
        Me.chkAdcSelVddBy5.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcSelVddBy5.TabIndex = 55
        Me.ToolTip1.SetToolTip(Me.chkAdcSelVddBy5, "ADC_SEL[9] ADC_VDD_BY_5")
        Me.chkAdcSelVddBy5.UseVisualStyleBackColor = True
        '
        'chkAdcSelTSens
        '
        Me.chkAdcSelTSens.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcSelTSens.AutoSize = True
        Me.chkAdcSelTSens.Location = New System.Drawing.Point(-83, 43)
        Me.chkAdcSelTSens.Name = "chkAdcSelTSens"
        Me.chkAdcSelTSens.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcSelTSens.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.chkAdcSelTSens, "ADC_SEL[8] ADC_TSENS")
        Me.chkAdcSelTSens.UseVisualStyleBackColor = True
        '
        'chkAdcSelTxLoPd
        '
        Me.chkAdcSelTxLoPd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcSelTxLoPd.AutoSize = True
        Me.chkAdcSelTxLoPd.Location = New System.Drawing.Point(8, 41)
        Me.chkAdcSelTxLoPd.Name = "chkAdcSelTxLoPd"
        Me.chkAdcSelTxLoPd.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcSelTxLoPd.TabIndex = 57
        Me.ToolTip1.SetToolTip(Me.chkAdcSelTxLoPd, "ADC_SEL[1] ADC_TXLO_PD")
        Me.chkAdcSelTxLoPd.UseVisualStyleBackColor = True
        '
        'chkAdcSelTxPd
        '
        Me.chkAdcSelTxPd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcSelTxPd.AutoSize = True
        Me.chkAdcSelTxPd.Location = New System.Drawing.Point(8, 43)
        Me.chkAdcSelTxPd.Name = "chkAdcSelTxPd"
        Me.chkAdcSelTxPd.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcSelTxPd.TabIndex = 58
        Me.ToolTip1.SetToolTip(Me.chkAdcSelTxPd, "ADC_SEL[0] ADC_TX_PD")
        Me.chkAdcSelTxPd.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.TableLayoutPanel13)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(184, 48)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "ADC Control"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel13.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel13.ColumnCount = 4
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 280.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.Label657, 3, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.Label656, 3, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.Label655, 3, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.Label654, 3, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.Label653, 3, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.Label652, 3, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label651, 3, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.Label650, 3, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.Label649, 0, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.Label648, 3, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.Label647, 0, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.Label646, 3, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.Label638, 0, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.Label624, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label625, 0, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label626, 0, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.Label627, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label628, 2, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label629, 3, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label630, 2, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.Label631, 2, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.Label632, 2, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.Label633, 0, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.Label634, 0, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.chkOscEn, 1, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.Label635, 0, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.Label636, 0, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.Label637, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.Label639, 2, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.Label640, 2, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.chkLsbSel, 1, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.Label641, 2, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label642, 2, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.Label644, 2, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.Label645, 2, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.Label643, 2, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.chkITestExt, 1, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.chkPdDiffMode, 1, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.cbOscFreq, 1, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.cbAoutSel, 1, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.chkAoutEn, 1, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.chkChopperEn, 1, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.chkAdcIX2, 1, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.chkAdcCtrlAdcStart, 1, 10)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 11
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.523809!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.523809!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.523809!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.523809!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.523809!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.523809!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.523809!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.523809!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.523809!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(184, 48)
        Me.TableLayoutPanel13.TabIndex = 1
        '
        'Label657
        '
        Me.Label657.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label657.Location = New System.Drawing.Point(-96, 43)
        Me.Label657.MinimumSize = New System.Drawing.Size(200, 20)
        Me.Label657.Name = "Label657"
        Me.Label657.Size = New System.Drawing.Size(200, 20)
        Me.Label657.TabIndex = 155
        Me.Label657.Text = "0: LSB is Vref/1023" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1: LSB is Vref/1055"
        Me.Label657.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label656
        '
        Me.Label656.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label656.Location = New System.Drawing.Point(-96, 40)
        Me.Label656.MinimumSize = New System.Drawing.Size(200, 20)
        Me.Label656.Name = "Label656"
        Me.Label656.Size = New System.Drawing.Size(200, 20)
        Me.Label656.TabIndex = 154
        Me.Label656.Text = "Enable AOUT mux"
        Me.Label656.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label655
        '
        Me.Label655.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label655.Location = New System.Drawing.Point(-96, 38)
        Me.Label655.MinimumSize = New System.Drawing.Size(200, 20)
        Me.Label655.Name = "Label655"
        Me.Label655.Size = New System.Drawing.Size(274, 20)
        Me.Label655.TabIndex = 153
        Me.Label655.Text = "AOUT mux selection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0: ADC_SEL1 and ADC_SEL2 OSC_EN=0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1:cbn1_test  2: " &
    "vref(v1p5) 3: vcm(v0p9)"
        Me.Label655.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label654
        '
        Me.Label654.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label654.Location = New System.Drawing.Point(-96, 35)
        Me.Label654.MinimumSize = New System.Drawing.Size(200, 20)
        Me.Label654.Name = "Label654"
        Me.Label654.Size = New System.Drawing.Size(200, 20)
        Me.Label654.TabIndex = 152
        Me.Label654.Text = "Oscillator enable"
        Me.Label654.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label653
        '
        Me.Label653.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label653.Location = New System.Drawing.Point(-96, 32)
        Me.Label653.MinimumSize = New System.Drawing.Size(200, 20)
        Me.Label653.Name = "Label653"
        Me.Label653.Size = New System.Drawing.Size(200, 20)
        Me.Label653.TabIndex = 151
        Me.Label653.Text = "Oscillator freq:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0: 80MHz; 1: 40MHz; 2: 20MHz; 3: OFF"
        Me.Label653.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label652
        '
        Me.Label652.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label652.Location = New System.Drawing.Point(-96, 29)
        Me.Label652.MinimumSize = New System.Drawing.Size(200, 20)
        Me.Label652.Name = "Label652"
        Me.Label652.Size = New System.Drawing.Size(200, 20)
        Me.Label652.TabIndex = 150
        Me.Label652.Text = "0: Software diff (PD_XX = PD-PDREF)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1: No diff"
        Me.Label652.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label651
        '
        Me.Label651.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label651.Location = New System.Drawing.Point(-96, 26)
        Me.Label651.MinimumSize = New System.Drawing.Size(200, 20)
        Me.Label651.Name = "Label651"
        Me.Label651.Size = New System.Drawing.Size(274, 20)
        Me.Label651.TabIndex = 149
        Me.Label651.Text = "Currents from ADC_EXT5-7 are sent to AOUT port instead of internal R"
        Me.Label651.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label650
        '
        Me.Label650.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label650.Location = New System.Drawing.Point(-96, 52)
        Me.Label650.MinimumSize = New System.Drawing.Size(200, 20)
        Me.Label650.Name = "Label650"
        Me.Label650.Size = New System.Drawing.Size(200, 20)
        Me.Label650.TabIndex = 148
        Me.Label650.Text = "Start ADC Conversion"
        Me.Label650.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label649
        '
        Me.Label649.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label649.Location = New System.Drawing.Point(18, 52)
        Me.Label649.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label649.Name = "Label649"
        Me.Label649.Size = New System.Drawing.Size(90, 23)
        Me.Label649.TabIndex = 147
        Me.Label649.Text = "ADC_START"
        Me.Label649.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label648
        '
        Me.Label648.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label648.Location = New System.Drawing.Point(-96, 49)
        Me.Label648.MinimumSize = New System.Drawing.Size(200, 20)
        Me.Label648.Name = "Label648"
        Me.Label648.Size = New System.Drawing.Size(200, 20)
        Me.Label648.TabIndex = 146
        Me.Label648.Text = "Double ADC bias current"
        Me.Label648.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label647
        '
        Me.Label647.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label647.Location = New System.Drawing.Point(18, 49)
        Me.Label647.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label647.Name = "Label647"
        Me.Label647.Size = New System.Drawing.Size(90, 23)
        Me.Label647.TabIndex = 145
        Me.Label647.Text = "ADC_I_2X"
        Me.Label647.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label646
        '
        Me.Label646.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label646.Location = New System.Drawing.Point(-96, 46)
        Me.Label646.MinimumSize = New System.Drawing.Size(200, 20)
        Me.Label646.Name = "Label646"
        Me.Label646.Size = New System.Drawing.Size(200, 20)
        Me.Label646.TabIndex = 144
        Me.Label646.Text = "ADC Chopper Enable"
        Me.Label646.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label638
        '
        Me.Label638.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label638.Location = New System.Drawing.Point(18, 46)
        Me.Label638.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label638.Name = "Label638"
        Me.Label638.Size = New System.Drawing.Size(90, 23)
        Me.Label638.TabIndex = 143
        Me.Label638.Text = "CHOPPER_EN"
        Me.Label638.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label624
        '
        Me.Label624.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label624.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label624.Location = New System.Drawing.Point(13, 6)
        Me.Label624.MinimumSize = New System.Drawing.Size(99, 13)
        Me.Label624.Name = "Label624"
        Me.Label624.Size = New System.Drawing.Size(99, 13)
        Me.Label624.TabIndex = 69
        Me.Label624.Text = "Field Name"
        Me.Label624.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label625
        '
        Me.Label625.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label625.Location = New System.Drawing.Point(18, 29)
        Me.Label625.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label625.Name = "Label625"
        Me.Label625.Size = New System.Drawing.Size(90, 23)
        Me.Label625.TabIndex = 8
        Me.Label625.Text = "PD_DIFF_MODE"
        Me.Label625.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label626
        '
        Me.Label626.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label626.Location = New System.Drawing.Point(18, 32)
        Me.Label626.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label626.Name = "Label626"
        Me.Label626.Size = New System.Drawing.Size(90, 23)
        Me.Label626.TabIndex = 10
        Me.Label626.Text = "OSC_FREQ"
        Me.Label626.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label627
        '
        Me.Label627.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label627.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label627.Location = New System.Drawing.Point(129, 4)
        Me.Label627.MinimumSize = New System.Drawing.Size(39, 13)
        Me.Label627.Name = "Label627"
        Me.Label627.Size = New System.Drawing.Size(39, 17)
        Me.Label627.TabIndex = 75
        Me.Label627.Text = "Value"
        Me.Label627.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label628
        '
        Me.Label628.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label628.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label628.Location = New System.Drawing.Point(-209, 3)
        Me.Label628.MinimumSize = New System.Drawing.Size(89, 13)
        Me.Label628.Name = "Label628"
        Me.Label628.Size = New System.Drawing.Size(104, 20)
        Me.Label628.TabIndex = 76
        Me.Label628.Text = "Register"
        Me.Label628.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label629
        '
        Me.Label629.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label629.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label629.Location = New System.Drawing.Point(0, 3)
        Me.Label629.MinimumSize = New System.Drawing.Size(39, 13)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(81, 20)
        Me.Label629.TabIndex = 77
        Me.Label629.Text = "Description"
        Me.Label629.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label630
        '
        Me.Label630.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label630.Location = New System.Drawing.Point(-202, 35)
        Me.Label630.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label630.Name = "Label630"
        Me.Label630.Size = New System.Drawing.Size(90, 23)
        Me.Label630.TabIndex = 90
        Me.Label630.Text = "ADC_CTRL"
        Me.Label630.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label631
        '
        Me.Label631.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label631.Location = New System.Drawing.Point(-202, 38)
        Me.Label631.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label631.Name = "Label631"
        Me.Label631.Size = New System.Drawing.Size(90, 23)
        Me.Label631.TabIndex = 91
        Me.Label631.Text = "ADC_CTRL"
        Me.Label631.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label632
        '
        Me.Label632.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label632.Location = New System.Drawing.Point(-202, 40)
        Me.Label632.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label632.Name = "Label632"
        Me.Label632.Size = New System.Drawing.Size(90, 23)
        Me.Label632.TabIndex = 92
        Me.Label632.Text = "ADC_CTRL"
        Me.Label632.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label633
        '
        Me.Label633.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label633.Location = New System.Drawing.Point(18, 38)
        Me.Label633.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label633.Name = "Label633"
        Me.Label633.Size = New System.Drawing.Size(90, 23)
        Me.Label633.TabIndex = 86
        Me.Label633.Text = "AOUT_SEL"
        Me.Label633.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label634
        '
        Me.Label634.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label634.Location = New System.Drawing.Point(18, 35)
        Me.Label634.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label634.Name = "Label634"
        Me.Label634.Size = New System.Drawing.Size(90, 23)
        Me.Label634.TabIndex = 87
        Me.Label634.Text = "OSC_EN"
        Me.Label634.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkOscEn
        '
        Me.chkOscEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkOscEn.Checked = False
        Me.chkOscEn.Inverted = False
        Me.chkOscEn.Location = New System.Drawing.Point(126, 35)
        Me.chkOscEn.Margin = New System.Windows.Forms.Padding(0)
        Me.chkOscEn.MinimumSize = New System.Drawing.Size(80, 35)
        Me.chkOscEn.Name = "chkOscEn"
        Me.chkOscEn.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkOscEn.SeparateLabel = True
        Me.chkOscEn.Size = New System.Drawing.Size(80, 35)
        Me.chkOscEn.TabIndex = 100
        Me.chkOscEn.TextCheckbox = ""
        Me.chkOscEn.TextChecked = "Enabled"
        Me.chkOscEn.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkOscEn.TextUnchecked = "Disabled"
        Me.ToolTip1.SetToolTip(Me.chkOscEn, "ADC_CTRL[7] OSC_EN")
        Me.chkOscEn.ToolTipCheckBoxHint = "ADC_CTRL[7] OSC_EN"
        Me.chkOscEn.ToolTipHints = "ADC_CTRL[7] OSC_EN"
        '
        'Label635
        '
        Me.Label635.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label635.Location = New System.Drawing.Point(18, 40)
        Me.Label635.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label635.Name = "Label635"
        Me.Label635.Size = New System.Drawing.Size(90, 23)
        Me.Label635.TabIndex = 9
        Me.Label635.Text = "AOUT_EN"
        Me.Label635.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label636
        '
        Me.Label636.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label636.Location = New System.Drawing.Point(18, 43)
        Me.Label636.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label636.Name = "Label636"
        Me.Label636.Size = New System.Drawing.Size(90, 23)
        Me.Label636.TabIndex = 11
        Me.Label636.Text = "LSB_SEL"
        Me.Label636.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label637
        '
        Me.Label637.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label637.Location = New System.Drawing.Point(18, 26)
        Me.Label637.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(90, 23)
        Me.Label637.TabIndex = 107
        Me.Label637.Text = "I_TEST_EXT"
        Me.Label637.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label639
        '
        Me.Label639.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label639.Location = New System.Drawing.Point(-202, 32)
        Me.Label639.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label639.Name = "Label639"
        Me.Label639.Size = New System.Drawing.Size(90, 23)
        Me.Label639.TabIndex = 89
        Me.Label639.Text = "ADC_CTRL"
        Me.Label639.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label640
        '
        Me.Label640.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label640.Location = New System.Drawing.Point(-202, 26)
        Me.Label640.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label640.Name = "Label640"
        Me.Label640.Size = New System.Drawing.Size(90, 23)
        Me.Label640.TabIndex = 125
        Me.Label640.Text = "ADC_CTRL"
        Me.Label640.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkLsbSel
        '
        Me.chkLsbSel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLsbSel.Checked = False
        Me.chkLsbSel.Inverted = False
        Me.chkLsbSel.Location = New System.Drawing.Point(126, 43)
        Me.chkLsbSel.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLsbSel.MinimumSize = New System.Drawing.Size(80, 35)
        Me.chkLsbSel.Name = "chkLsbSel"
        Me.chkLsbSel.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkLsbSel.SeparateLabel = True
        Me.chkLsbSel.Size = New System.Drawing.Size(80, 35)
        Me.chkLsbSel.TabIndex = 123
        Me.chkLsbSel.TextCheckbox = ""
        Me.chkLsbSel.TextChecked = "Vref / 1055"
        Me.chkLsbSel.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLsbSel.TextUnchecked = "Vref / 1023"
        Me.ToolTip1.SetToolTip(Me.chkLsbSel, "ADC_CTRL[3] LSB_SEL")
        Me.chkLsbSel.ToolTipCheckBoxHint = "ADC_CTRL[3] LSB_SEL"
        Me.chkLsbSel.ToolTipHints = "ADC_CTRL[3] LSB_SEL"
        '
        'Label641
        '
        Me.Label641.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label641.Location = New System.Drawing.Point(-202, 29)
        Me.Label641.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label641.Name = "Label641"
        Me.Label641.Size = New System.Drawing.Size(90, 23)
        Me.Label641.TabIndex = 127
        Me.Label641.Text = "ADC_CTRL"
        Me.Label641.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label642
        '
        Me.Label642.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label642.Location = New System.Drawing.Point(-202, 43)
        Me.Label642.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(90, 23)
        Me.Label642.TabIndex = 128
        Me.Label642.Text = "ADC_CTRL"
        Me.Label642.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label644
        '
        Me.Label644.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label644.Location = New System.Drawing.Point(-202, 46)
        Me.Label644.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label644.Name = "Label644"
        Me.Label644.Size = New System.Drawing.Size(90, 23)
        Me.Label644.TabIndex = 133
        Me.Label644.Text = "ADC_CTRL"
        Me.Label644.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label645
        '
        Me.Label645.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label645.Location = New System.Drawing.Point(-202, 49)
        Me.Label645.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label645.Name = "Label645"
        Me.Label645.Size = New System.Drawing.Size(90, 23)
        Me.Label645.TabIndex = 134
        Me.Label645.Text = "ADC_CTRL"
        Me.Label645.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label643
        '
        Me.Label643.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label643.Location = New System.Drawing.Point(-202, 52)
        Me.Label643.MinimumSize = New System.Drawing.Size(90, 23)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(90, 23)
        Me.Label643.TabIndex = 132
        Me.Label643.Text = "ADC_CTRL"
        Me.Label643.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkITestExt
        '
        Me.chkITestExt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkITestExt.Checked = False
        Me.chkITestExt.Inverted = False
        Me.chkITestExt.Location = New System.Drawing.Point(126, 26)
        Me.chkITestExt.Margin = New System.Windows.Forms.Padding(0)
        Me.chkITestExt.MinimumSize = New System.Drawing.Size(80, 30)
        Me.chkITestExt.Name = "chkITestExt"
        Me.chkITestExt.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkITestExt.SeparateLabel = True
        Me.chkITestExt.Size = New System.Drawing.Size(80, 30)
        Me.chkITestExt.TabIndex = 135
        Me.chkITestExt.TextCheckbox = ""
        Me.chkITestExt.TextChecked = "Enabled"
        Me.chkITestExt.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkITestExt.TextUnchecked = "Disabled"
        Me.ToolTip1.SetToolTip(Me.chkITestExt, "ADC_CTRL[11] I_TEST_EXT")
        Me.chkITestExt.ToolTipCheckBoxHint = "ADC_CTRL[11] I_TEST_EXT"
        Me.chkITestExt.ToolTipHints = "ADC_CTRL[11] I_TEST_EXT"
        '
        'chkPdDiffMode
        '
        Me.chkPdDiffMode.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkPdDiffMode.Checked = False
        Me.chkPdDiffMode.Inverted = False
        Me.chkPdDiffMode.Location = New System.Drawing.Point(126, 29)
        Me.chkPdDiffMode.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPdDiffMode.MinimumSize = New System.Drawing.Size(80, 35)
        Me.chkPdDiffMode.Name = "chkPdDiffMode"
        Me.chkPdDiffMode.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkPdDiffMode.SeparateLabel = True
        Me.chkPdDiffMode.Size = New System.Drawing.Size(80, 35)
        Me.chkPdDiffMode.TabIndex = 136
        Me.chkPdDiffMode.TextCheckbox = ""
        Me.chkPdDiffMode.TextChecked = "PTAT^2"
        Me.chkPdDiffMode.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkPdDiffMode.TextUnchecked = "No Diff"
        Me.ToolTip1.SetToolTip(Me.chkPdDiffMode, "ADC_CTRL[10] PD_DIFF_MODE")
        Me.chkPdDiffMode.ToolTipCheckBoxHint = "ADC_CTRL[10] PD_DIFF_MODE"
        Me.chkPdDiffMode.ToolTipHints = "ADC_CTRL[10] PD_DIFF_MODE"
        '
        'cbOscFreq
        '
        Me.cbOscFreq.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbOscFreq.FormattingEnabled = True
        Me.cbOscFreq.Items.AddRange(New Object() {"0: 80MHz", "1: 40MHz", "2: 20MHz", "3: OFF"})
        Me.cbOscFreq.Location = New System.Drawing.Point(128, 32)
        Me.cbOscFreq.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.cbOscFreq.MinimumSize = New System.Drawing.Size(70, 0)
        Me.cbOscFreq.Name = "cbOscFreq"
        Me.cbOscFreq.Size = New System.Drawing.Size(70, 21)
        Me.cbOscFreq.TabIndex = 137
        Me.cbOscFreq.Text = "0: 80MHz"
        Me.ToolTip1.SetToolTip(Me.cbOscFreq, "ADC_CTRL[9:8] OSC_FREQ")
        '
        'cbAoutSel
        '
        Me.cbAoutSel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbAoutSel.FormattingEnabled = True
        Me.cbAoutSel.Items.AddRange(New Object() {"0: ADC_SEL1 & ADC_SEL2", "1: CBN1_TEST", "2: VREF (v1p5)", "3: VCM (v0p9)"})
        Me.cbAoutSel.Location = New System.Drawing.Point(126, 38)
        Me.cbAoutSel.Margin = New System.Windows.Forms.Padding(0)
        Me.cbAoutSel.MinimumSize = New System.Drawing.Size(180, 0)
        Me.cbAoutSel.Name = "cbAoutSel"
        Me.cbAoutSel.Size = New System.Drawing.Size(180, 21)
        Me.cbAoutSel.TabIndex = 138
        Me.cbAoutSel.Text = "0: ADC_SEL1 & ADC_SEL2"
        Me.ToolTip1.SetToolTip(Me.cbAoutSel, "ADC_CTRL[6:5] AOUT_SEL")
        '
        'chkAoutEn
        '
        Me.chkAoutEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAoutEn.Checked = False
        Me.chkAoutEn.Inverted = False
        Me.chkAoutEn.Location = New System.Drawing.Point(126, 40)
        Me.chkAoutEn.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAoutEn.MinimumSize = New System.Drawing.Size(80, 35)
        Me.chkAoutEn.Name = "chkAoutEn"
        Me.chkAoutEn.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkAoutEn.SeparateLabel = True
        Me.chkAoutEn.Size = New System.Drawing.Size(80, 35)
        Me.chkAoutEn.TabIndex = 139
        Me.chkAoutEn.TextCheckbox = ""
        Me.chkAoutEn.TextChecked = "Enabled"
        Me.chkAoutEn.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkAoutEn.TextUnchecked = "Disabled"
        Me.ToolTip1.SetToolTip(Me.chkAoutEn, "ADC_CTRL[4] AOUT_EN")
        Me.chkAoutEn.ToolTipCheckBoxHint = "ADC_CTRL[4] AOUT_EN"
        Me.chkAoutEn.ToolTipHints = "ADC_CTRL[4] AOUT_EN"
        '
        'chkChopperEn
        '
        Me.chkChopperEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkChopperEn.Checked = False
        Me.chkChopperEn.Inverted = False
        Me.chkChopperEn.Location = New System.Drawing.Point(126, 46)
        Me.chkChopperEn.Margin = New System.Windows.Forms.Padding(0)
        Me.chkChopperEn.MinimumSize = New System.Drawing.Size(80, 35)
        Me.chkChopperEn.Name = "chkChopperEn"
        Me.chkChopperEn.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkChopperEn.SeparateLabel = True
        Me.chkChopperEn.Size = New System.Drawing.Size(80, 35)
        Me.chkChopperEn.TabIndex = 140
        Me.chkChopperEn.TextCheckbox = ""
        Me.chkChopperEn.TextChecked = "Enabled"
        Me.chkChopperEn.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkChopperEn.TextUnchecked = "Disabled"
        Me.ToolTip1.SetToolTip(Me.chkChopperEn, "ADC_CTRL[2] CHOPPER_EN")
        Me.chkChopperEn.ToolTipCheckBoxHint = "ADC_CTRL[2] CHOPPER_EN"
        Me.chkChopperEn.ToolTipHints = "ADC_CTRL[2] CHOPPER_EN"
        '
        'chkAdcIX2
        '
        Me.chkAdcIX2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcIX2.Checked = False
        Me.chkAdcIX2.Inverted = False
        Me.chkAdcIX2.Location = New System.Drawing.Point(126, 49)
        Me.chkAdcIX2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcIX2.MinimumSize = New System.Drawing.Size(80, 35)
        Me.chkAdcIX2.Name = "chkAdcIX2"
        Me.chkAdcIX2.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkAdcIX2.SeparateLabel = True
        Me.chkAdcIX2.Size = New System.Drawing.Size(80, 35)
        Me.chkAdcIX2.TabIndex = 141
        Me.chkAdcIX2.TextCheckbox = ""
        Me.chkAdcIX2.TextChecked = "2X Current"
        Me.chkAdcIX2.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkAdcIX2.TextUnchecked = "Nominal I"
        Me.ToolTip1.SetToolTip(Me.chkAdcIX2, "ADC_CTRL[1] ADC_I_2X")
        Me.chkAdcIX2.ToolTipCheckBoxHint = "ADC_CTRL[1] ADC_I_2X"
        Me.chkAdcIX2.ToolTipHints = "ADC_CTRL[1] ADC_I_2X"
        '
        'chkAdcCtrlAdcStart
        '
        Me.chkAdcCtrlAdcStart.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcCtrlAdcStart.Checked = False
        Me.chkAdcCtrlAdcStart.Inverted = False
        Me.chkAdcCtrlAdcStart.Location = New System.Drawing.Point(126, 52)
        Me.chkAdcCtrlAdcStart.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcCtrlAdcStart.MinimumSize = New System.Drawing.Size(80, 35)
        Me.chkAdcCtrlAdcStart.Name = "chkAdcCtrlAdcStart"
        Me.chkAdcCtrlAdcStart.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkAdcCtrlAdcStart.SeparateLabel = True
        Me.chkAdcCtrlAdcStart.Size = New System.Drawing.Size(80, 35)
        Me.chkAdcCtrlAdcStart.TabIndex = 142
        Me.chkAdcCtrlAdcStart.TextCheckbox = ""
        Me.chkAdcCtrlAdcStart.TextChecked = "Start"
        Me.chkAdcCtrlAdcStart.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkAdcCtrlAdcStart.TextUnchecked = "Idle"
        Me.ToolTip1.SetToolTip(Me.chkAdcCtrlAdcStart, "ADC_CTRL[0] ADC_START")
        Me.chkAdcCtrlAdcStart.ToolTipCheckBoxHint = "ADC_CTRL[0] ADC_START"
        Me.chkAdcCtrlAdcStart.ToolTipHints = "ADC_CTRL[0] ADC_START"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel46)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(184, 48)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "ADC Clock"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel46
        '
        Me.TableLayoutPanel46.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel46.ColumnCount = 4
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel46.Controls.Add(Me.Label696, 3, 1)
        Me.TableLayoutPanel46.Controls.Add(Me.Label698, 0, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.Label699, 3, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.Label702, 2, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.Label705, 1, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.Label706, 0, 1)
        Me.TableLayoutPanel46.Controls.Add(Me.Label707, 0, 2)
        Me.TableLayoutPanel46.Controls.Add(Me.Label709, 0, 3)
        Me.TableLayoutPanel46.Controls.Add(Me.Label711, 0, 4)
        Me.TableLayoutPanel46.Controls.Add(Me.Label712, 2, 1)
        Me.TableLayoutPanel46.Controls.Add(Me.Label713, 2, 2)
        Me.TableLayoutPanel46.Controls.Add(Me.Label714, 3, 4)
        Me.TableLayoutPanel46.Controls.Add(Me.Label716, 2, 3)
        Me.TableLayoutPanel46.Controls.Add(Me.Label717, 2, 4)
        Me.TableLayoutPanel46.Controls.Add(Me.Label719, 3, 3)
        Me.TableLayoutPanel46.Controls.Add(Me.Label720, 3, 2)
        Me.TableLayoutPanel46.Controls.Add(Me.nudAdcBaseClkCtrl, 1, 2)
        Me.TableLayoutPanel46.Controls.Add(Me.nudAdcClkHigh, 1, 3)
        Me.TableLayoutPanel46.Controls.Add(Me.nudAdcClkLow, 1, 4)
        Me.TableLayoutPanel46.Controls.Add(Me.cbAdcAvg, 1, 1)
        Me.TableLayoutPanel46.Controls.Add(Me.Panel5, 0, 5)
        Me.TableLayoutPanel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel46.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel46.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel46.Name = "TableLayoutPanel46"
        Me.TableLayoutPanel46.RowCount = 6
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel46.Size = New System.Drawing.Size(184, 48)
        Me.TableLayoutPanel46.TabIndex = 1
        '
        'Label696
        '
        Me.Label696.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label696.Location = New System.Drawing.Point(415, 26)
        Me.Label696.MinimumSize = New System.Drawing.Size(128, 13)
        Me.Label696.Name = "Label696"
        Me.Label696.Size = New System.Drawing.Size(128, 13)
        Me.Label696.TabIndex = 61
        Me.Label696.Text = "0: No averaging" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1-6: Averaging count = 2^ADC_AVG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7: " &
    "Averaging count = 2^6"
        Me.Label696.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label698
        '
        Me.Label698.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label698.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label698.Location = New System.Drawing.Point(6, 3)
        Me.Label698.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label698.Name = "Label698"
        Me.Label698.Size = New System.Drawing.Size(144, 20)
        Me.Label698.TabIndex = 19
        Me.Label698.Text = "Field Name"
        Me.Label698.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label699
        '
        Me.Label699.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label699.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label699.Location = New System.Drawing.Point(415, 3)
        Me.Label699.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label699.Name = "Label699"
        Me.Label699.Size = New System.Drawing.Size(60, 20)
        Me.Label699.TabIndex = 21
        Me.Label699.Text = "Description"
        Me.Label699.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label702
        '
        Me.Label702.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label702.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label702.Location = New System.Drawing.Point(312, 3)
        Me.Label702.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(94, 20)
        Me.Label702.TabIndex = 31
        Me.Label702.Text = "Register"
        Me.Label702.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label705
        '
        Me.Label705.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label705.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label705.Location = New System.Drawing.Point(159, 3)
        Me.Label705.MinimumSize = New System.Drawing.Size(1, 13)
        Me.Label705.Name = "Label705"
        Me.Label705.Size = New System.Drawing.Size(144, 20)
        Me.Label705.TabIndex = 53
        Me.Label705.Text = "Control"
        Me.Label705.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label706
        '
        Me.Label706.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label706.Location = New System.Drawing.Point(6, 26)
        Me.Label706.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(144, 20)
        Me.Label706.TabIndex = 54
        Me.Label706.Text = "ADC_AVG"
        Me.Label706.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label707
        '
        Me.Label707.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label707.Location = New System.Drawing.Point(6, 30)
        Me.Label707.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(144, 20)
        Me.Label707.TabIndex = 55
        Me.Label707.Text = "BASE_CLK_CTRL"
        Me.Label707.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label709
        '
        Me.Label709.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label709.Location = New System.Drawing.Point(6, 33)
        Me.Label709.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label709.Name = "Label709"
        Me.Label709.Size = New System.Drawing.Size(144, 20)
        Me.Label709.TabIndex = 56
        Me.Label709.Text = "ADC_CLK_HIGH"
        Me.Label709.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label711
        '
        Me.Label711.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label711.Location = New System.Drawing.Point(6, 36)
        Me.Label711.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(144, 20)
        Me.Label711.TabIndex = 17
        Me.Label711.Text = "ADC_CLK_LOW"
        Me.Label711.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label712
        '
        Me.Label712.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label712.Location = New System.Drawing.Point(312, 26)
        Me.Label712.MinimumSize = New System.Drawing.Size(68, 13)
        Me.Label712.Name = "Label712"
        Me.Label712.Size = New System.Drawing.Size(94, 13)
        Me.Label712.TabIndex = 39
        Me.Label712.Text = "ADC_CLK"
        Me.Label712.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label713
        '
        Me.Label713.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label713.Location = New System.Drawing.Point(312, 30)
        Me.Label713.MinimumSize = New System.Drawing.Size(68, 13)
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(94, 13)
        Me.Label713.TabIndex = 40
        Me.Label713.Text = "ADC_CLK"
        Me.Label713.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label714
        '
        Me.Label714.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label714.Location = New System.Drawing.Point(415, 36)
        Me.Label714.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label714.Name = "Label714"
        Me.Label714.Size = New System.Drawing.Size(125, 20)
        Me.Label714.TabIndex = 30
        Me.Label714.Text = "Select ADC clock’s low width as BASE_CLK*(N+1)"
        Me.Label714.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label716
        '
        Me.Label716.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label716.Location = New System.Drawing.Point(312, 33)
        Me.Label716.MinimumSize = New System.Drawing.Size(68, 13)
        Me.Label716.Name = "Label716"
        Me.Label716.Size = New System.Drawing.Size(94, 13)
        Me.Label716.TabIndex = 46
        Me.Label716.Text = "ADC_CLK"
        Me.Label716.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label717
        '
        Me.Label717.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label717.Location = New System.Drawing.Point(312, 36)
        Me.Label717.MinimumSize = New System.Drawing.Size(68, 13)
        Me.Label717.Name = "Label717"
        Me.Label717.Size = New System.Drawing.Size(94, 13)
        Me.Label717.TabIndex = 43
        Me.Label717.Text = "ADC_CLK"
        Me.Label717.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label719
        '
        Me.Label719.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label719.Location = New System.Drawing.Point(415, 33)
        Me.Label719.MinimumSize = New System.Drawing.Size(163, 13)
        Me.Label719.Name = "Label719"
        Me.Label719.Size = New System.Drawing.Size(163, 13)
        Me.Label719.TabIndex = 47
        Me.Label719.Text = "Select ADC clock’s high width as BASE_CLK*(N+1)"
        Me.Label719.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label720
        '
        Me.Label720.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label720.Location = New System.Drawing.Point(415, 30)
        Me.Label720.MinimumSize = New System.Drawing.Size(163, 13)
        Me.Label720.Name = "Label720"
        Me.Label720.Size = New System.Drawing.Size(163, 13)
        Me.Label720.TabIndex = 44
        Me.Label720.Text = "Select base clock (BASE_CLK) as OSC_60MHz/(N+1)"
        Me.Label720.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudAdcBaseClkCtrl
        '
        Me.nudAdcBaseClkCtrl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdcBaseClkCtrl.Location = New System.Drawing.Point(201, 33)
        Me.nudAdcBaseClkCtrl.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudAdcBaseClkCtrl.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudAdcBaseClkCtrl.Name = "nudAdcBaseClkCtrl"
        Me.nudAdcBaseClkCtrl.Size = New System.Drawing.Size(60, 20)
        Me.nudAdcBaseClkCtrl.TabIndex = 62
        Me.nudAdcBaseClkCtrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudAdcBaseClkCtrl, "ADC_CLK[11:8] BASE_CLK_CTRL")
        '
        'nudAdcClkHigh
        '
        Me.nudAdcClkHigh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdcClkHigh.Location = New System.Drawing.Point(201, 36)
        Me.nudAdcClkHigh.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudAdcClkHigh.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudAdcClkHigh.Name = "nudAdcClkHigh"
        Me.nudAdcClkHigh.Size = New System.Drawing.Size(60, 20)
        Me.nudAdcClkHigh.TabIndex = 63
        Me.nudAdcClkHigh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudAdcClkHigh, "ADC_CLK[7:4] ADC_CLK_HIGH")
        '
        'nudAdcClkLow
        '
        Me.nudAdcClkLow.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdcClkLow.Location = New System.Drawing.Point(201, 39)
        Me.nudAdcClkLow.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudAdcClkLow.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudAdcClkLow.Name = "nudAdcClkLow"
        Me.nudAdcClkLow.Size = New System.Drawing.Size(60, 20)
        Me.nudAdcClkLow.TabIndex = 64
        Me.nudAdcClkLow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudAdcClkLow, "ADC_CLK[3:0] ADC_CLK_LOW")
        '
        'cbAdcAvg
        '
        Me.cbAdcAvg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbAdcAvg.FormattingEnabled = True
        Me.cbAdcAvg.Items.AddRange(New Object() {"0: No AVG", "1: 2 AVG", "2: 4 AVG", "3: 8 AVG", "4: 16 AVG", "5: 32 AVG", "6: 64 AVG", "7: 64 AVG"})
        Me.cbAdcAvg.Location = New System.Drawing.Point(191, 29)
        Me.cbAdcAvg.MinimumSize = New System.Drawing.Size(80, 0)
        Me.cbAdcAvg.Name = "cbAdcAvg"
        Me.cbAdcAvg.Size = New System.Drawing.Size(80, 21)
        Me.cbAdcAvg.TabIndex = 65
        Me.cbAdcAvg.Text = "0: No AVG"
        Me.ToolTip1.SetToolTip(Me.cbAdcAvg, "ADC_CLK[14:12] ADC_AVG")
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel46.SetColumnSpan(Me.Panel5, 4)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 39)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(178, 6)
        Me.Panel5.TabIndex = 66
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.TableLayoutPanel47)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(184, 48)
        Me.TabPage9.TabIndex = 4
        Me.TabPage9.Text = "Sensor Control"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel47
        '
        Me.TableLayoutPanel47.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel47.ColumnCount = 4
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel47.Controls.Add(Me.Label750, 0, 8)
        Me.TableLayoutPanel47.Controls.Add(Me.Label701, 3, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.Label703, 0, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.Label704, 3, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.Label708, 2, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.Label710, 1, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.Label715, 0, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.Label718, 0, 2)
        Me.TableLayoutPanel47.Controls.Add(Me.Label721, 0, 3)
        Me.TableLayoutPanel47.Controls.Add(Me.Label722, 0, 4)
        Me.TableLayoutPanel47.Controls.Add(Me.Label723, 2, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.Label724, 2, 2)
        Me.TableLayoutPanel47.Controls.Add(Me.Label725, 3, 4)
        Me.TableLayoutPanel47.Controls.Add(Me.Label726, 2, 3)
        Me.TableLayoutPanel47.Controls.Add(Me.Label727, 2, 4)
        Me.TableLayoutPanel47.Controls.Add(Me.Label728, 3, 3)
        Me.TableLayoutPanel47.Controls.Add(Me.Label729, 3, 2)
        Me.TableLayoutPanel47.Controls.Add(Me.nudPdetBiasBufProf, 1, 3)
        Me.TableLayoutPanel47.Controls.Add(Me.nudPdetBiasBufCtrl, 1, 4)
        Me.TableLayoutPanel47.Controls.Add(Me.Label747, 0, 5)
        Me.TableLayoutPanel47.Controls.Add(Me.Label746, 0, 6)
        Me.TableLayoutPanel47.Controls.Add(Me.Label748, 0, 7)
        Me.TableLayoutPanel47.Controls.Add(Me.nudPdetBiasProf, 1, 5)
        Me.TableLayoutPanel47.Controls.Add(Me.nudPdetBiasCtrl, 1, 6)
        Me.TableLayoutPanel47.Controls.Add(Me.Label749, 2, 5)
        Me.TableLayoutPanel47.Controls.Add(Me.Label751, 2, 6)
        Me.TableLayoutPanel47.Controls.Add(Me.Label752, 2, 7)
        Me.TableLayoutPanel47.Controls.Add(Me.Label753, 2, 8)
        Me.TableLayoutPanel47.Controls.Add(Me.Label754, 3, 5)
        Me.TableLayoutPanel47.Controls.Add(Me.Label755, 3, 6)
        Me.TableLayoutPanel47.Controls.Add(Me.Label756, 3, 7)
        Me.TableLayoutPanel47.Controls.Add(Me.Label757, 3, 8)
        Me.TableLayoutPanel47.Controls.Add(Me.chkTseneCoreSel, 1, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.chkTsensEn, 1, 2)
        Me.TableLayoutPanel47.Controls.Add(Me.chkPdetBiasEn, 1, 7)
        Me.TableLayoutPanel47.Controls.Add(Me.chkTsensChopperEn, 1, 8)
        Me.TableLayoutPanel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel47.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel47.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel47.Name = "TableLayoutPanel47"
        Me.TableLayoutPanel47.RowCount = 10
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel47.Size = New System.Drawing.Size(184, 48)
        Me.TableLayoutPanel47.TabIndex = 2
        '
        'Label750
        '
        Me.Label750.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label750.Location = New System.Drawing.Point(6, 26)
        Me.Label750.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label750.Name = "Label750"
        Me.Label750.Size = New System.Drawing.Size(144, 20)
        Me.Label750.TabIndex = 69
        Me.Label750.Text = "TSENS_CHOPPER_EN"
        Me.Label750.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label701
        '
        Me.Label701.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label701.Location = New System.Drawing.Point(415, 26)
        Me.Label701.MinimumSize = New System.Drawing.Size(128, 13)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(128, 13)
        Me.Label701.TabIndex = 61
        Me.Label701.Text = "Temp Sensor Core Select"
        Me.Label701.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label703
        '
        Me.Label703.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub
End Class
