Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        '
        'chkRxLoDriverWarmupEn
        '
        Me.chkRxLoDriverWarmupEn.Size = New System.Drawing.Size(15, 1)
        Me.chkRxLoDriverWarmupEn.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.chkRxLoDriverWarmupEn, "TRX_WARMUP[3] RX_LO_DRV_WU")
        Me.chkRxLoDriverWarmupEn.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Label6.Location = New System.Drawing.Point(6, 29)
        Label6.MinimumSize = New System.Drawing.Size(81, 20)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(81, 20)
        Label6.TabIndex = 6
        Label6.Text = "RXVGA_BIAS_WU"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkRxVgaBiasWarmupEn
        '
        Me.chkRxVgaBiasWarmupEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxVgaBiasWarmupEn.AutoSize = True
        Me.chkRxVgaBiasWarmupEn.Location = New System.Drawing.Point(-83, 32)
        Me.chkRxVgaBiasWarmupEn.Name = "chkRxVgaBiasWarmupEn"
        Me.chkRxVgaBiasWarmupEn.Size = New System.Drawing.Size(15, 1)
        Me.chkRxVgaBiasWarmupEn.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.chkRxVgaBiasWarmupEn, "TRX_WARMUP[2] RXVGA_BIAS_WU")
        Me.chkRxVgaBiasWarmupEn.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Label12.Location = New System.Drawing.Point(97, 53)
        Label12.MinimumSize = New System.Drawing.Size(81, 20)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(81, 20)
        Label12.TabIndex = 11
        Label12.Text = "RX_LNA1_EN"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkRxLna1En
        '
        Me.chkRxLna1En.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxLna1En.AutoSize = True
        Me.chkRxLna1En.Location = New System.Drawing.Point(8, 56)
        Me.chkRxLna1En.Name = "chkRxLna1En"
        Me.chkRxLna1En.Size = New System.Drawing.Size(15, 1)
        Me.chkRxLna1En.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.chkRxLna1En, "TRX_ENABLE[6] RX_LNA1_EN")
        Me.chkRxLna1En.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Label14.Location = New System.Drawing.Point(97, 35)
        Label14.MinimumSize = New System.Drawing.Size(81, 20)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(81, 20)
        Label14.TabIndex = 13
        Label14.Text = "RX_LO_DRV_EN"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Label13.Location = New System.Drawing.Point(97, 41)
        Label13.MinimumSize = New System.Drawing.Size(81, 20)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(81, 20)
        Label13.TabIndex = 12
        Label13.Text = "RX_MXR_EN"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkRxMixerEn
        '
        Me.chkRxMixerEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxMixerEn.AutoSize = True
        Me.chkRxMixerEn.Location = New System.Drawing.Point(8, 44)
        Me.chkRxMixerEn.Name = "chkRxMixerEn"
        Me.chkRxMixerEn.Size = New System.Drawing.Size(15, 1)
        Me.chkRxMixerEn.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.chkRxMixerEn, "TRX_ENABLE[4] RX_MXR_EN")
        Me.chkRxMixerEn.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Label9.Location = New System.Drawing.Point(97, 47)
        Label9.MinimumSize = New System.Drawing.Size(81, 20)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(81, 20)
        Label9.TabIndex = 9
        Label9.Text = "RX_LNA2_EN"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkRxLna2En
        '
        Me.chkRxLna2En.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxLna2En.AutoSize = True
        Me.chkRxLna2En.Location = New System.Drawing.Point(8, 50)
        Me.chkRxLna2En.Name = "chkRxLna2En"
        Me.chkRxLna2En.Size = New System.Drawing.Size(15, 1)
        Me.chkRxLna2En.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.chkRxLna2En, "TRX_ENABLE[5] RX_LNA2_EN")
        Me.chkRxLna2En.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Label11.Location = New System.Drawing.Point(97, 29)
        Label11.MinimumSize = New System.Drawing.Size(81, 20)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(81, 20)
        Label11.TabIndex = 10
        Label11.Text = "RXVGA_BIAS_EN"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkRxVgaBiasEn
        '
        Me.chkRxVgaBiasEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxVgaBiasEn.AutoSize = True
        Me.chkRxVgaBiasEn.Location = New System.Drawing.Point(8, 32)
        Me.chkRxVgaBiasEn.Name = "chkRxVgaBiasEn"
        Me.chkRxVgaBiasEn.Size = New System.Drawing.Size(15, 1)
        Me.chkRxVgaBiasEn.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.chkRxVgaBiasEn, "TRX_ENABLE[2] RXVGA_BIAS_EN")
        Me.chkRxVgaBiasEn.UseVisualStyleBackColor = True
        '
        'chkRxLoDriverEn
        '
        Me.chkRxLoDriverEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxLoDriverEn.AutoSize = True
        Me.chkRxLoDriverEn.Location = New System.Drawing.Point(8, 38)
        Me.chkRxLoDriverEn.Name = "chkRxLoDriverEn"
        Me.chkRxLoDriverEn.Size = New System.Drawing.Size(15, 1)
        Me.chkRxLoDriverEn.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.chkRxLoDriverEn, "TRX_ENABLE[3] RX_LO_DRV_EN")
        Me.chkRxLoDriverEn.UseVisualStyleBackColor = True
        '
        'Label446
        '
        Label446.Dock = System.Windows.Forms.DockStyle.Fill
        Label446.Location = New System.Drawing.Point(6, 23)
        Label446.MinimumSize = New System.Drawing.Size(81, 20)
        Label446.Name = "Label446"
        Label446.Size = New System.Drawing.Size(81, 20)
        Label446.TabIndex = 47
        Label446.Text = "RXVGA2_WU"
        Label446.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label447
        '
        Label447.Dock = System.Windows.Forms.DockStyle.Fill
        Label447.Location = New System.Drawing.Point(6, 17)
        Label447.MinimumSize = New System.Drawing.Size(81, 20)
        Label447.Name = "Label447"
        Label447.Size = New System.Drawing.Size(81, 20)
        Label447.TabIndex = 48
        Label447.Text = "RXVGA1_WU"
        Label447.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkRxVga2WarmupEn
        '
        Me.chkRxVga2WarmupEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxVga2WarmupEn.AutoSize = True
        Me.chkRxVga2WarmupEn.Location = New System.Drawing.Point(-83, 26)
        Me.chkRxVga2WarmupEn.Name = "chkRxVga2WarmupEn"
        Me.chkRxVga2WarmupEn.Size = New System.Drawing.Size(15, 1)
        Me.chkRxVga2WarmupEn.TabIndex = 49
        Me.ToolTip1.SetToolTip(Me.chkRxVga2WarmupEn, "TRX_WARMUP[1] RXVGA2_WU")
        Me.chkRxVga2WarmupEn.UseVisualStyleBackColor = True
        '
        'chkRxVga1WarmupEn
        '
        Me.chkRxVga1WarmupEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxVga1WarmupEn.AutoSize = True
        Me.chkRxVga1WarmupEn.Location = New System.Drawing.Point(-83, 20)
        Me.chkRxVga1WarmupEn.Name = "chkRxVga1WarmupEn"
        Me.chkRxVga1WarmupEn.Size = New System.Drawing.Size(15, 1)
        Me.chkRxVga1WarmupEn.TabIndex = 50
        Me.ToolTip1.SetToolTip(Me.chkRxVga1WarmupEn, "TRX_WARMUP[0] RXVGA1_WU")
        Me.chkRxVga1WarmupEn.UseVisualStyleBackColor = True
        '
        'Label452
        '
        Label452.Dock = System.Windows.Forms.DockStyle.Fill
        Label452.Location = New System.Drawing.Point(97, 23)
        Label452.MinimumSize = New System.Drawing.Size(81, 20)
        Label452.Name = "Label452"
        Label452.Size = New System.Drawing.Size(81, 20)
        Label452.TabIndex = 55
        Label452.Text = "RXVGA2_EN"
        Label452.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label453
        '
        Label453.Dock = System.Windows.Forms.DockStyle.Fill
        Label453.Location = New System.Drawing.Point(97, 17)
        Label453.MinimumSize = New System.Drawing.Size(81, 20)
        Label453.Name = "Label453"
        Label453.Size = New System.Drawing.Size(81, 20)
        Label453.TabIndex = 56
        Label453.Text = "RXVGA1_EN"
        Label453.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkRxVga2En
        '
        Me.chkRxVga2En.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxVga2En.AutoSize = True
        Me.chkRxVga2En.Location = New System.Drawing.Point(8, 26)
        Me.chkRxVga2En.Name = "chkRxVga2En"
        Me.chkRxVga2En.Size = New System.Drawing.Size(15, 1)
        Me.chkRxVga2En.TabIndex = 57
        Me.ToolTip1.SetToolTip(Me.chkRxVga2En, "TRX_ENABLE[1] RXVGA2_EN")
        Me.chkRxVga2En.UseVisualStyleBackColor = True
        '
        'chkRxVga1En
        '
        Me.chkRxVga1En.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxVga1En.AutoSize = True
        Me.chkRxVga1En.Location = New System.Drawing.Point(8, 20)
        Me.chkRxVga1En.Name = "chkRxVga1En"
        Me.chkRxVga1En.Size = New System.Drawing.Size(15, 1)
        Me.chkRxVga1En.TabIndex = 58
        Me.ToolTip1.SetToolTip(Me.chkRxVga1En, "TRX_ENABLE[0] RXVGA1_EN")
        Me.chkRxVga1En.UseVisualStyleBackColor = True
        '
        'tabRxVgaFeSet
        '
        Me.tabRxVgaFeSet.BackColor = System.Drawing.Color.White
        Me.tabRxVgaFeSet.Controls.Add(Me.TableLayoutPanel17)
        Me.tabRxVgaFeSet.Location = New System.Drawing.Point(4, 22)
        Me.tabRxVgaFeSet.Margin = New System.Windows.Forms.Padding(0)
        Me.tabRxVgaFeSet.Name = "tabRxVgaFeSet"
        Me.tabRxVgaFeSet.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRxVgaFeSet.Size = New System.Drawing.Size(192, 74)
        Me.tabRxVgaFeSet.TabIndex = 1
        Me.tabRxVgaFeSet.Text = "VGA / Front End"
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel17.ColumnCount = 4
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 165.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 190.0!))
        Me.TableLayoutPanel17.Controls.Add(Label61, 3, 1)
        Me.TableLayoutPanel17.Controls.Add(Label66, 0, 8)
        Me.TableLayoutPanel17.Controls.Add(Label71, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Label73, 3, 0)
        Me.TableLayoutPanel17.Controls.Add(Label74, 3, 7)
        Me.TableLayoutPanel17.Controls.Add(Label79, 3, 8)
        Me.TableLayoutPanel17.Controls.Add(Label83, 2, 0)
        Me.TableLayoutPanel17.Controls.Add(Label94, 2, 7)
        Me.TableLayoutPanel17.Controls.Add(Label111, 2, 8)
        Me.TableLayoutPanel17.Controls.Add(Me.chkRx3p5dBAtten, 1, 8)
        Me.TableLayoutPanel17.Controls.Add(Label72, 1, 0)
        Me.TableLayoutPanel17.Controls.Add(Label454, 0, 1)
        Me.TableLayoutPanel17.Controls.Add(Label455, 0, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.trkRxVga1GainCtrl, 1, 7)
        Me.TableLayoutPanel17.Controls.Add(Label57, 0, 7)
        Me.TableLayoutPanel17.Controls.Add(Label456, 0, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.cbFeRxLna1Gain, 1, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.trkFeRxLna2Gain, 1, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.nudFeRxLna2Fb, 1, 1)
        Me.TableLayoutPanel17.Controls.Add(Label69, 0, 5)
        Me.TableLayoutPanel17.Controls.Add(Label70, 0, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.trkFeRxVga2Bias, 1, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.trkFeRxVga1Bias, 1, 5)
        Me.TableLayoutPanel17.Controls.Add(Label113, 2, 1)
        Me.TableLayoutPanel17.Controls.Add(Label117, 2, 2)
        Me.TableLayoutPanel17.Controls.Add(Label82, 3, 4)
        Me.TableLayoutPanel17.Controls.Add(Label81, 3, 5)
        Me.TableLayoutPanel17.Controls.Add(Label388, 2, 3)
        Me.TableLayoutPanel17.Controls.Add(Label385, 2, 4)
        Me.TableLayoutPanel17.Controls.Add(Label457, 2, 5)
        Me.TableLayoutPanel17.Controls.Add(Label389, 3, 3)
        Me.TableLayoutPanel17.Controls.Add(Label386, 3, 2)
        Me.TableLayoutPanel17.Controls.Add(Label63, 0, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.trkRxVga2GainCtrl, 1, 6)
        Me.TableLayoutPanel17.Controls.Add(Label107, 2, 6)
        Me.TableLayoutPanel17.Controls.Add(Label76, 3, 6)
        Me.TableLayoutPanel17.Controls.Add(Label65, 0, 9)
        Me.TableLayoutPanel17.Controls.Add(Me.chkRx0p25dBAtten, 1, 9)
        Me.TableLayoutPanel17.Controls.Add(Label78, 3, 9)
        Me.TableLayoutPanel17.Controls.Add(Label110, 2, 9)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel17.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 10
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(186, 68)
        Me.TableLayoutPanel17.TabIndex = 0
        '
        'Label61
        '
        Label61.Dock = System.Windows.Forms.DockStyle.Fill
        Label61.Location = New System.Drawing.Point(-4, 26)
        Label61.MinimumSize = New System.Drawing.Size(128, 13)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(184, 13)
        Label61.TabIndex = 61
        Label61.Text = "LNA2 Feedback Control"
        Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Label66.Dock = System.Windows.Forms.DockStyle.Fill
        Label66.Location = New System.Drawing.Point(6, 54)
        Label66.MinimumSize = New System.Drawing.Size(125, 20)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(159, 20)
        Label66.TabIndex = 14
        Label66.Text = "RX_VGASW_3p5"
        Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Label71.Dock = System.Windows.Forms.DockStyle.Fill
        Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label71.Location = New System.Drawing.Point(6, 3)
        Label71.MinimumSize = New System.Drawing.Size(60, 13)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(159, 20)
        Label71.TabIndex = 19
        Label71.Text = "Field Name"
        Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Label73.Dock = System.Windows.Forms.DockStyle.Fill
        Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label73.Location = New System.Drawing.Point(-4, 3)
        Label73.MinimumSize = New System.Drawing.Size(60, 13)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(184, 20)
        Label73.TabIndex = 21
        Label73.Text = "Description"
        Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Label74.Dock = System.Windows.Forms.DockStyle.Fill
        Label74.Location = New System.Drawing.Point(-4, 50)
        Label74.MinimumSize = New System.Drawing.Size(164, 13)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(184, 13)
        Label74.TabIndex = 22
        Label74.Text = "Adjust Gain of the VGA1 Amplifier"
        Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Label79.Dock = System.Windows.Forms.DockStyle.Fill
        Label79.Location = New System.Drawing.Point(-4, 54)
        Label79.MinimumSize = New System.Drawing.Size(128, 13)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(184, 13)
        Label79.TabIndex = 27
        Label79.Text = "Enables 3.5dB Attenuator"
        Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Label83.Dock = System.Windows.Forms.DockStyle.Fill
        Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label83.Location = New System.Drawing.Point(-102, 3)
        Label83.MinimumSize = New System.Drawing.Size(46, 13)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(89, 20)
        Label83.TabIndex = 31
        Label83.Text = "Register"
        Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Label94.Dock = System.Windows.Forms.DockStyle.Fill
        Label94.Location = New System.Drawing.Point(-102, 50)
        Label94.MinimumSize = New System.Drawing.Size(77, 13)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(89, 13)
        Label94.TabIndex = 32
        Label94.Text = "RX_VGA_SET"
        Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Label111.Dock = System.Windows.Forms.DockStyle.Fill
        Label111.Location = New System.Drawing.Point(-102, 54)
        Label111.MinimumSize = New System.Drawing.Size(77, 13)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(89, 13)
        Label111.TabIndex = 37
        Label111.Text = "RX_VGA_SET"
        Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkRx3p5dBAtten
        '
        Me.chkRx3p5dBAtten.Checked = False
        Me.chkRx3p5dBAtten.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkRx3p5dBAtten.Inverted = False
        Me.chkRx3p5dBAtten.Location = New System.Drawing.Point(174, 57)
        Me.chkRx3p5dBAtten.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkRx3p5dBAtten.Name = "chkRx3p5dBAtten"
        Me.chkRx3p5dBAtten.SeparateLabel = True
        Me.chkRx3p5dBAtten.Size = New System.Drawing.Size(50, 30)
        Me.chkRx3p5dBAtten.TabIndex = 52
        Me.chkRx3p5dBAtten.TextCheckbox = ""
        Me.chkRx3p5dBAtten.TextChecked = "Atten Disabled (High Gain)"
        Me.chkRx3p5dBAtten.TextDisplayLocation = checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkRx3p5dBAtten.TextUnchecked = "Atten Enabled (Low Gain)"
        Me.ToolTip1.SetToolTip(Me.chkRx3p5dBAtten, "RX_VGA_SET[1] RXVGA_SW_3p5")
        Me.chkRx3p5dBAtten.ToolTipCheckBoxHint = ""
        Me.chkRx3p5dBAtten.ToolTipHints = ""
        '
        'Label72
        '
        Label72.Dock = System.Windows.Forms.DockStyle.Fill
        Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label72.Location = New System.Drawing.Point(174, 3)
        Label72.MinimumSize = New System.Drawing.Size(1, 13)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(1, 20)
        Label72.TabIndex = 53
        Label72.Text = "Control"
        Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label454
        '
        Label454.Dock = System.Windows.Forms.DockStyle.Fill
        Label454.Location = New System.Drawing.Point(6, 26)
        Label454.MinimumSize = New System.Drawing.Size(125, 20)
        Label454.Name = "Label454"
        Label454.Size = New System.Drawing.Size(159, 20)
        Label454.TabIndex = 54
        Label454.Text = "RX_LNA2_FB"
        Label454.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label455
        '
        Label455.Dock = System.Windows.Forms.DockStyle.Fill
        Label455.Location = New System.Drawing.Point(6, 30)
        Label455.MinimumSize = New System.Drawing.Size(125, 20)
        Label455.Name = "Label455"
        Label455.Size = New System.Drawing.Size(159, 20)
        Label455.TabIndex = 55
        Label455.Text = "RX_LNA2_GAIN"
        Label455.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trkRxVga1GainCtrl
        '
        Me.trkRxVga1GainCtrl.ChangeIncrement = 1
        Me.trkRxVga1GainCtrl.ChangeLarge = 4
        Me.trkRxVga1GainCtrl.ChangeSmall = 1
        Me.trkRxVga1GainCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkRxVga1GainCtrl.Location = New System.Drawing.Point(171, 50)
        Me.trkRxVga1GainCtrl.Margin = New System.Windows.Forms.Padding(0)
        Me.trkRxVga1GainCtrl.maxValue = 31
        Me.trkRxVga1GainCtrl.MinimumSize = New System.Drawing.Size(180, 30)
        Me.trkRxVga1GainCtrl.minValue = 0
        Me.trkRxVga1GainCtrl.Name = "trkRxVga1GainCtrl"
        Me.trkRxVga1GainCtrl.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkRxVga1GainCtrl.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkRxVga1GainCtrl.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkRxVga1GainCtrl.Size = New System.Drawing.Size(180, 30)
        Me.trkRxVga1GainCtrl.SkippedValues = Nothing
        Me.trkRxVga1GainCtrl.SkipValues = False
        Me.trkRxVga1GainCtrl.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkRxVga1GainCtrl.TabIndex = 0
        Me.trkRxVga1GainCtrl.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkRxVga1GainCtrl.TextBoxDataType = calneTia.eTextBoxDataType.Int
        Me.trkRxVga1GainCtrl.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkRxVga1GainCtrl.textBoxForeColor = System.Drawing.Color.Black
        Me.trkRxVga1GainCtrl.textBoxformatString = ""
        Me.trkRxVga1GainCtrl.textBoxName = Nothing
        Me.trkRxVga1GainCtrl.TextBoxSize = New System.Drawing.Size(34, 20)
        Me.trkRxVga1GainCtrl.textBoxStringPrepend = ""
        Me.trkRxVga1GainCtrl.TickInterval = 2
        Me.trkRxVga1GainCtrl.TickOffset = 3
        Me.trkRxVga1GainCtrl.TickThickness = 1.0!
        Me.trkRxVga1GainCtrl.TickType = gTrackBar.eTickType.Down_Left
        Me.trkRxVga1GainCtrl.TickWidth = 7
        Me.ToolTip1.SetToolTip(Me.trkRxVga1GainCtrl, "RX_VGA_SET[6:2] RXVGA1_CTRL")
        Me.trkRxVga1GainCtrl.ToolTipHints = ""
        Me.trkRxVga1GainCtrl.Value = 0
        Me.trkRxVga1GainCtrl.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'Label57
        '
        Label57.Dock = System.Windows.Forms.DockStyle.Fill
        Label57.Location = New System.Drawing.Point(6, 50)
        Label57.MinimumSize = New System.Drawing.Size(125, 20)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(159, 20)
        Label57.TabIndex = 9
        Label57.Text = "RXVGA1_CTRL"
        Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label456
        '
        Label456.Dock = System.Windows.Forms.DockStyle.Fill
        Label456.Location = New System.Drawing.Point(6, 34)
        Label456.MinimumSize = New System.Drawing.Size(125, 20)
        Label456.Name = "Label456"
        Label456.Size = New System.Drawing.Size(159, 20)
        Label456.TabIndex = 56
        Label456.Text = "RX_LNA1_GAIN"
        Label456.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbFeRxLna1Gain
        '
        Me.cbFeRxLna1Gain.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbFeRxLna1Gain.FormattingEnabled = True
        Me.cbFeRxLna1Gain.Items.AddRange(New Object() {"00: -6dB", "01:  -3dB", "10:  -3dB", "11:  0dB"})
        Me.cbFeRxLna1Gain.Location = New System.Drawing.Point(174, 37)
        Me.cbFeRxLna1Gain.MinimumSize = New System.Drawing.Size(80, 0)
        Me.cbFeRxLna1Gain.Name = "cbFeRxLna1Gain"
        Me.cbFeRxLna1Gain.Size = New System.Drawing.Size(80, 21)
        Me.cbFeRxLna1Gain.TabIndex = 57
        Me.cbFeRxLna1Gain.Text = "00: -6dB"
        Me.ToolTip1.SetToolTip(Me.cbFeRxLna1Gain, "RX_FE_SET[9:8] RX_LNA1_GAIN")
        '
        'trkFeRxLna2Gain
        '
        Me.trkFeRxLna2Gain.ChangeIncrement = 1
        Me.trkFeRxLna2Gain.ChangeLarge = 4
        Me.trkFeRxLna2Gain.ChangeSmall = 1
        Me.trkFeRxLna2Gain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkFeRxLna2Gain.Location = New System.Drawing.Point(171, 30)
        Me.trkFeRxLna2Gain.Margin = New System.Windows.Forms.Padding(0)
        Me.trkFeRxLna2Gain.maxValue = 15
        Me.trkFeRxLna2Gain.MinimumSize = New System.Drawing.Size(180, 30)
        Me.trkFeRxLna2Gain.minValue = 0
        Me.trkFeRxLna2Gain.Name = "trkFeRxLna2Gain"
        Me.trkFeRxLna2Gain.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkFeRxLna2Gain.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkFeRxLna2Gain.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkFeRxLna2Gain.Size = New System.Drawing.Size(180, 30)
        Me.trkFeRxLna2Gain.SkippedValues = Nothing
        Me.trkFeRxLna2Gain.SkipValues = False
        Me.trkFeRxLna2Gain.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkFeRxLna2Gain.TabIndex = 58
        Me.trkFeRxLna2Gain.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkFeRxLna2Gain.TextBoxDataType = calneTia.eTextBoxDataType.Int
        Me.trkFeRxLna2Gain.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkFeRxLna2Gain.textBoxForeColor = System.Drawing.Color.Black
        Me.trkFeRxLna2Gain.textBoxformatString = ""
        Me.trkFeRxLna2Gain.textBoxName = Nothing
        Me.trkFeRxLna2Gain.TextBoxSize = New System.Drawing.Size(34, 20)
        Me.trkFeRxLna2Gain.textBoxStringPrepend = ""
        Me.trkFeRxLna2Gain.TickInterval = 2
        Me.trkFeRxLna2Gain.TickOffset = 3
        Me.trkFeRxLna2Gain.TickThickness = 1.0!
        Me.trkFeRxLna2Gain.TickType = gTrackBar.eTickType.Down_Left
        Me.trkFeRxLna2Gain.TickWidth = 7
        Me.ToolTip1.SetToolTip(Me.trkFeRxLna2Gain, "RX_FE_SET[13:10] RX_LNA2_GAIN")
        Me.trkFeRxLna2Gain.ToolTipHints = ""
        Me.trkFeRxLna2Gain.Value = 0
        Me.trkFeRxLna2Gain.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'nudFeRxLna2Fb
        '
        Me.nudFeRxLna2Fb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudFeRxLna2Fb.Location = New System.Drawing.Point(174, 29)
        Me.nudFeRxLna2Fb.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudFeRxLna2Fb.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudFeRxLna2Fb.Name = "nudFeRxLna2Fb"
        Me.nudFeRxLna2Fb.Size = New System.Drawing.Size(60, 20)
        Me.nudFeRxLna2Fb.TabIndex = 59
        Me.nudFeRxLna2Fb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudFeRxLna2Fb, "RX_FE_SET[15:14] RX_LNA2_FB")
        '
        'Label69
        '
        Label69.Dock = System.Windows.Forms.DockStyle.Fill
        Label69.Location = New System.Drawing.Point(6, 42)
        Label69.MinimumSize = New System.Drawing.Size(125, 20)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(159, 20)
        Label69.TabIndex = 16
        Label69.Text = "RXVGA1_BIAS"
        Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Label70.Dock = System.Windows.Forms.DockStyle.Fill
        Label70.Location = New System.Drawing.Point(6, 38)
        Label70.MinimumSize = New System.Drawing.Size(125, 20)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(159, 20)
        Label70.TabIndex = 17
        Label70.Text = "RXVGA2_BIAS"
        Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trkFeRxVga2Bias
        '
        Me.trkFeRxVga2Bias.ChangeIncrement = 1
        Me.trkFeRxVga2Bias.ChangeLarge = 4
        Me.trkFeRxVga2Bias.ChangeSmall = 1
        Me.trkFeRxVga2Bias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkFeRxVga2Bias.Location = New System.Drawing.Point(171, 38)
        Me.trkFeRxVga2Bias.Margin = New System.Windows.Forms.Padding(0)
        Me.trkFeRxVga2Bias.maxValue = 7
        Me.trkFeRxVga2Bias.MinimumSize = New System.Drawing.Size(180, 30)
        Me.trkFeRxVga2Bias.minValue = 0
        Me.trkFeRxVga2Bias.Name = "trkFeRxVga2Bias"
        Me.trkFeRxVga2Bias.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkFeRxVga2Bias.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkFeRxVga2Bias.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkFeRxVga2Bias.Size = New System.Drawing.Size(180, 30)
        Me.trkFeRxVga2Bias.SkippedValues = Nothing
        Me.trkFeRxVga2Bias.SkipValues = False
        Me.trkFeRxVga2Bias.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkFeRxVga2Bias.TabIndex = 4
        Me.trkFeRxVga2Bias.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkFeRxVga2Bias.TextBoxDataType = calneTia.eTextBoxDataType.Int
        Me.trkFeRxVga2Bias.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkFeRxVga2Bias.textBoxForeColor = System.Drawing.Color.Black
        Me.trkFeRxVga2Bias.textBoxformatString = ""
        Me.trkFeRxVga2Bias.textBoxName = Nothing
        Me.trkFeRxVga2Bias.TextBoxSize = New System.Drawing.Size(34, 20)
        Me.trkFeRxVga2Bias.textBoxStringPrepend = ""
        Me.trkFeRxVga2Bias.TickInterval = 1
        Me.trkFeRxVga2Bias.TickOffset = 3
        Me.trkFeRxVga2Bias.TickThickness = 1.0!
        Me.trkFeRxVga2Bias.TickType = gTrackBar.eTickType.Down_Left
        Me.trkFeRxVga2Bias.TickWidth = 7
        Me.ToolTip1.SetToolTip(Me.trkFeRxVga2Bias, "RX_FE_SET[6:4] RXVGA2_BIAS")
        Me.trkFeRxVga2Bias.ToolTipHints = ""
        Me.trkFeRxVga2Bias.Value = 0
        Me.trkFeRxVga2Bias.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkFeRxVga1Bias
        '
        Me.trkFeRxVga1Bias.ChangeIncrement = 1
        Me.trkFeRxVga1Bias.ChangeLarge = 4
        Me.trkFeRxVga1Bias.ChangeSmall = 1
        Me.trkFeRxVga1Bias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkFeRxVga1Bias.Location = New System.Drawing.Point(171, 42)
        Me.trkFeRxVga1Bias.Margin = New System.Windows.Forms.Padding(0)
        Me.trkFeRxVga1Bias.maxValue = 15
        Me.trkFeRxVga1Bias.MinimumSize = New System.Drawing.Size(180, 30)
        Me.trkFeRxVga1Bias.minValue = 0
        Me.trkFeRxVga1Bias.Name = "trkFeRxVga1Bias"
        Me.trkFeRxVga1Bias.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkFeRxVga1Bias.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkFeRxVga1Bias.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkFeRxVga1Bias.Size = New System.Drawing.Size(180, 30)
        Me.trkFeRxVga1Bias.SkippedValues = Nothing
        Me.trkFeRxVga1Bias.SkipValues = False
        Me.trkFeRxVga1Bias.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkFeRxVga1Bias.TabIndex = 3
        Me.trkFeRxVga1Bias.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkFeRxVga1Bias.TextBoxDataType = calneTia.eTextBoxDataType.Int
        Me.trkFeRxVga1Bias.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkFeRxVga1Bias.textBoxForeColor = System.Drawing.Color.Black
        Me.trkFeRxVga1Bias.textBoxformatString = ""
        Me.trkFeRxVga1Bias.textBoxName = Nothing
        Me.trkFeRxVga1Bias.TextBoxSize = New System.Drawing.Size(34, 20)
        Me.trkFeRxVga1Bias.textBoxStringPrepend = ""
        Me.trkFeRxVga1Bias.TickInterval = 2
        Me.trkFeRxVga1Bias.TickOffset = 3
        Me.trkFeRxVga1Bias.TickThickness = 1.0!
        Me.trkFeRxVga1Bias.TickType = gTrackBar.eTickType.Down_Left
        Me.trkFeRxVga1Bias.TickWidth = 7
        Me.ToolTip1.SetToolTip(Me.trkFeRxVga1Bias, "RX_FE_SET[3:0] RXVGA1_BIAS")
        Me.trkFeRxVga1Bias.ToolTipHints = ""
        Me.trkFeRxVga1Bias.Value = 0
        Me.trkFeRxVga1Bias.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'Label113
        '
        Label113.Dock = System.Windows.Forms.DockStyle.Fill
        Label113.Location = New System.Drawing.Point(-102, 26)
        Label113.MinimumSize = New System.Drawing.Size(68, 13)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(89, 13)
        Label113.TabIndex = 39
        Label113.Text = "RX_FE_SET"
        Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Label117.Dock = System.Windows.Forms.DockStyle.Fill
        Label117.Location = New System.Drawing.Point(-102, 30)
        Label117.MinimumSize = New System.Drawing.Size(68, 13)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(89, 13)
        Label117.TabIndex = 40
        Label117.Text = "RX_FE_SET"
        Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Label82.Dock = System.Windows.Forms.DockStyle.Fill
        Label82.Location = New System.Drawing.Point(-4, 38)
        Label82.MinimumSize = New System.Drawing.Size(125, 20)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(184, 20)
        Label82.TabIndex = 30
        Label82.Text = "RX VGA2 Bias Current Setting"
        Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Label81.Dock = System.Windows.Forms.DockStyle.Fill
        Label81.Location = New System.Drawing.Point(-4, 42)
        Label81.MinimumSize = New System.Drawing.Size(149, 13)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(184, 13)
        Label81.TabIndex = 29
        Label81.Text = "RX VGA1 Bias Current Setting"
        Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label388
        '
        Label388.Dock = System.Windows.Forms.DockStyle.Fill
        Label388.Location = New System.Drawing.Point(-102, 34)
        Label388.MinimumSize = New System.Drawing.Size(68, 13)
        Label388.Name = "Label388"
        Label388.Size = New System.Drawing.Size(89, 13)
        Label388.TabIndex = 46
        Label388.Text = "RX_FE_SET"
        Label388.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label385
        '
        Label385.Dock = System.Windows.Forms.DockStyle.Fill
        Label385.Location = New System.Drawing.Point(-102, 38)
        Label385.MinimumSize = New System.Drawing.Size(68, 13)
        Label385.Name = "Label385"
        Label385.Size = New System.Drawing.Size(89, 13)
        Label385.TabIndex = 43
        Label385.Text = "RX_FE_SET"
        Label385.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label457
        '
        Label457.Dock = System.Windows.Forms.DockStyle.Fill
        Label457.Location = New System.Drawing.Point(-102, 42)
        Label457.MinimumSize = New System.Drawing.Size(68, 13)
        Label457.Name = "Label457"
        Label457.Size = New System.Drawing.Size(89, 13)
        Label457.TabIndex = 60
        Label457.Text = "RX_FE_SET"
        Label457.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label389
        '
        Label389.Dock = System.Windows.Forms.DockStyle.Fill
        Label389.Location = New System.Drawing.Point(-4, 34)
        Label389.MinimumSize = New System.Drawing.Size(163, 13)
        Label389.Name = "Label389"
        Label389.Size = New System.Drawing.Size(184, 13)
        Label389.TabIndex = 47
        Label389.Text = "Adjust Gain of the LNA1 Amplifier"
        Label389.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label386
        '
        Label386.Dock = System.Windows.Forms.DockStyle.Fill
        Label386.Location = New System.Drawing.Point(-4, 30)
        Label386.MinimumSize = New System.Drawing.Size(163, 13)
        Label386.Name = "Label386"
        Label386.Size = New System.Drawing.Size(184, 13)
        Label386.TabIndex = 44
        Label386.Text = "Adjust Gain of the LNA2 Amplifier"
        Label386.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Label63.Dock = System.Windows.Forms.DockStyle.Fill
        Label63.Location = New System.Drawing.Point(6, 46)
        Label63.MinimumSize = New System.Drawing.Size(125, 20)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(159, 20)
        Label63.TabIndex = 11
        Label63.Text = "RX_VGA2_CTRL"
        Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trkRxVga2GainCtrl
        '
        Me.trkRxVga2GainCtrl.ChangeIncrement = 1
        Me.trkRxVga2GainCtrl.ChangeLarge = 4
        Me.trkRxVga2GainCtrl.ChangeSmall = 1
        Me.trkRxVga2GainCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkRxVga2GainCtrl.Location = New System.Drawing.Point(171, 46)
        Me.trkRxVga2GainCtrl.Margin = New System.Windows.Forms.Padding(0)
        Me.trkRxVga2GainCtrl.maxValue = 31
        Me.trkRxVga2GainCtrl.MinimumSize = New System.Drawing.Size(180, 30)
        Me.trkRxVga2GainCtrl.minValue = 0
        Me.trkRxVga2GainCtrl.Name = "trkRxVga2GainCtrl"
        Me.trkRxVga2GainCtrl.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkRxVga2GainCtrl.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkRxVga2GainCtrl.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkRxVga2GainCtrl.Size = New System.Drawing.Size(180, 30)
        Me.trkRxVga2GainCtrl.SkippedValues = Nothing
        Me.trkRxVga2GainCtrl.SkipValues = False
        Me.trkRxVga2GainCtrl.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkRxVga2GainCtrl.TabIndex = 1
        Me.trkRxVga2GainCtrl.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkRxVga2GainCtrl.TextBoxDataType = calneTia.eTextBoxDataType.Int
        Me.trkRxVga2GainCtrl.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkRxVga2GainCtrl.textBoxForeColor = System.Drawing.Color.Black
        Me.trkRxVga2GainCtrl.textBoxformatString = ""
        Me.trkRxVga2GainCtrl.textBoxName = Nothing
        Me.trkRxVga2GainCtrl.TextBoxSize = New System.Drawing.Size(34, 20)
        Me.trkRxVga2GainCtrl.textBoxStringPrepend = ""
        Me.trkRxVga2GainCtrl.TickInterval = 2
        Me.trkRxVga2GainCtrl.TickOffset = 3
        Me.trkRxVga2GainCtrl.TickThickness = 1.0!
        Me.trkRxVga2GainCtrl.TickType = gTrackBar.eTickType.Down_Left
        Me.trkRxVga2GainCtrl.TickWidth = 7
        Me.ToolTip1.SetToolTip(Me.trkRxVga2GainCtrl, "RX_VGA_SET[11:7] RXVGA2_CTRL")
        Me.trkRxVga2GainCtrl.ToolTipHints = ""
        Me.trkRxVga2GainCtrl.Value = 0
        Me.trkRxVga2GainCtrl.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'Label107
        '
        Label107.Dock = System.Windows.Forms.DockStyle.Fill
        Label107.Location = New System.Drawing.Point(-102, 46)
        Label107.MinimumSize = New System.Drawing.Size(77, 13)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(89, 13)
        Label107.TabIndex = 33
        Label107.Text = "RX_VGA_SET"
        Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Label76.Dock = System.Windows.Forms.DockStyle.Fill
        Label76.Location = New System.Drawing.Point(-4, 46)
        Label76.MinimumSize = New System.Drawing.Size(164, 13)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(184, 13)
        Label76.TabIndex = 24
        Label76.Text = "Adjust Gain of the VGA2 Amplifier"
        Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Label65.Dock = System.Windows.Forms.DockStyle.Fill
        Label65.Location = New System.Drawing.Point(6, 58)
        Label65.MinimumSize = New System.Drawing.Size(125, 20)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(159, 20)
        Label65.TabIndex = 13
        Label65.Text = "RXVGA_SW_0p25"
        Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkRx0p25dBAtten
        '
        Me.chkRx0p25dBAtten.Checked = False
        Me.chkRx0p25dBAtten.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkRx0p25dBAtten.Inverted = False
        Me.chkRx0p25dBAtten.Location = New System.Drawing.Point(174, 61)
        Me.chkRx0p25dBAtten.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkRx0p25dBAtten.Name = "chkRx0p25dBAtten"
        Me.chkRx0p25dBAtten.SeparateLabel = True
        Me.chkRx0p25dBAtten.Size = New System.Drawing.Size(50, 30)
        Me.chkRx0p25dBAtten.TabIndex = 50
        Me.chkRx0p25dBAtten.TextCheckbox = ""
        Me.chkRx0p25dBAtten.TextChecked = "Atten Disabled (High Gain)"
        Me.chkRx0p25dBAtten.TextDisplayLocation = checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkRx0p25dBAtten.TextUnchecked = "Atten Enabled (Low Gain)"
        Me.ToolTip1.SetToolTip(Me.chkRx0p25dBAtten, "RX_VGA_SET[0] RXVGA_SW_0p25")
        Me.chkRx0p25dBAtten.ToolTipCheckBoxHint = ""
        Me.chkRx0p25dBAtten.ToolTipHints = ""
        '
        'Label78
        '
        Label78.Dock = System.Windows.Forms.DockStyle.Fill
        Label78.Location = New System.Drawing.Point(-4, 58)
        Label78.MinimumSize = New System.Drawing.Size(134, 13)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(184, 13)
        Label78.TabIndex = 26
        Label78.Text = "Enables 0.25dB Attenuator"
        Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label110
        '
        Label110.Dock = System.Windows.Forms.DockStyle.Fill
        Label110.Location = New System.Drawing.Point(-102, 58)
        Label110.MinimumSize = New System.Drawing.Size(77, 13)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(89, 13)
        Label110.TabIndex = 36
        Label110.Text = "RX_VGA_SET"
        Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabRxBias
        '
        Me.tabRxBias.Controls.Add(Me.TabControl2)
        Me.tabRxBias.Location = New System.Drawing.Point(4, 22)
        Me.tabRxBias.Margin = New System.Windows.Forms.Padding(0)
        Me.tabRxBias.Name = "tabRxBias"
        Me.tabRxBias.Size = New System.Drawing.Size(192, 74)
        Me.tabRxBias.TabIndex = 3
        Me.tabRxBias.Text = "Bias"
        Me.tabRxBias.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPageBiasLnaMixVga)
        Me.TabControl2.Controls.Add(Me.TabPageBiasLo)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(192, 74)
        Me.TabControl2.TabIndex = 1
        '
        'TabPageBiasLnaMixVga
        '
        Me.TabPageBiasLnaMixVga.Controls.Add(Me.TableLayoutPanel23)
        Me.TabPageBiasLnaMixVga.Location = New System.Drawing.Point(4, 22)
        Me.TabPageBiasLnaMixVga.Name = "TabPageBiasLnaMixVga"
        Me.TabPageBiasLnaMixVga.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageBiasLnaMixVga.Size = New System.Drawing.Size(184, 48)
        Me.TabPageBiasLnaMixVga.TabIndex = 0
        Me.TabPageBiasLnaMixVga.Text = "LNA, MIX, VGA"
        Me.TabPageBiasLnaMixVga.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel23.ColumnCount = 7
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel23.Controls.Add(Label762, 0, 7)
        Me.TableLayoutPanel23.Controls.Add(Me.nudRxLna2Bias, 1, 6)
        Me.TableLayoutPanel23.Controls.Add(Me.nudRxLna2CascBias, 1, 5)
        Me.TableLayoutPanel23.Controls.Add(Label118, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Label119, 1, 0)
        Me.TableLayoutPanel23.Controls.Add(Label121, 4, 0)
        Me.TableLayoutPanel23.Controls.Add(Label122, 5, 0)
        Me.TableLayoutPanel23.Controls.Add(Label195, 0, 4)
        Me.TableLayoutPanel23.Controls.Add(Me.nudRxBias, 1, 4)
        Me.TableLayoutPanel23.Controls.Add(Label196, 2, 0)
        Me.TableLayoutPanel23.Controls.Add(Label197, 6, 0)
        Me.TableLayoutPanel23.Controls.Add(Label167, 2, 4)
        Me.TableLayoutPanel23.Controls.Add(Label172, 0, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.nuxRxLna1Bias, 1, 2)
        Me.TableLayoutPanel23.Controls.Add(Label338, 2, 2)
        Me.TableLayoutPanel23.Controls.Add(Label199, 0, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.nudLna1CascBias, 1, 1)
        Me.TableLayoutPanel23.Controls.Add(Label224, 2, 1)
        Me.TableLayoutPanel23.Controls.Add(Label226, 0, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.cbLna1PtPt2Bg, 1, 3)
        Me.TableLayoutPanel23.Controls.Add(Label229, 2, 3)
        Me.TableLayoutPanel23.Controls.Add(Label239, 2, 5)
        Me.TableLayoutPanel23.Controls.Add(Label459, 2, 6)
        Me.TableLayoutPanel23.Controls.Add(Label460, 0, 6)
        Me.TableLayoutPanel23.Controls.Add(Label461, 0, 5)
        Me.TableLayoutPanel23.Controls.Add(Label176, 4, 7)
        Me.TableLayoutPanel23.Controls.Add(Me.nudRxVgaBias, 5, 7)
        Me.TableLayoutPanel23.Controls.Add(Label465, 6, 7)
        Me.TableLayoutPanel23.Controls.Add(Label342, 6, 6)
        Me.TableLayoutPanel23.Controls.Add(Me.chkRxVga1PtPt2, 5, 6)
        Me.TableLayoutPanel23.Controls.Add(Me.chkRxVga2PtPt2, 5, 5)
        Me.TableLayoutPanel23.Controls.Add(Label337, 4, 6)
        Me.TableLayoutPanel23.Controls.Add(Label173, 4, 5)
        Me.TableLayoutPanel23.Controls.Add(Label208, 6, 4)
        Me.TableLayoutPanel23.Controls.Add(Label212, 6, 5)
        Me.TableLayoutPanel23.Controls.Add(Label340, 6, 3)
        Me.TableLayoutPanel23.Controls.Add(Label462, 6, 2)
        Me.TableLayoutPanel23.Controls.Add(Label463, 6, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.nudRxMixBias, 5, 4)
        Me.TableLayoutPanel23.Controls.Add(Me.cbRxMixPtPt2Bg, 5, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.nudRxMixFeed, 5, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.nudRxMixLoBias, 5, 1)
        Me.TableLayoutPanel23.Controls.Add(Label178, 4, 4)
        Me.TableLayoutPanel23.Controls.Add(Label168, 4, 3)
        Me.TableLayoutPanel23.Controls.Add(Label170, 4, 2)
        Me.TableLayoutPanel23.Controls.Add(Label339, 4, 1)
        Me.TableLayoutPanel23.Controls.Add(Label761, 2, 7)
        Me.TableLayoutPanel23.Controls.Add(Me.nudRxSwBias2, 1, 7)
        Me.TableLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel23.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 8
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(178, 42)
        Me.TableLayoutPanel23.TabIndex = 0
        '
        'Label762
        '
        Label762.Dock = System.Windows.Forms.DockStyle.Fill
        Label762.Location = New System.Drawing.Point(5, 36)
        Label762.MinimumSize = New System.Drawing.Size(90, 20)
        Label762.Name = "Label762"
        Label762.Size = New System.Drawing.Size(134, 20)
        Label762.TabIndex = 129
        Label762.Text = "RXSW_BIAS"
        Label762.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudRxLna2Bias
        '
        Me.nudRxLna2Bias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLna2Bias.Location = New System.Drawing.Point(147, 37)
        Me.nudRxLna2Bias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxLna2Bias.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxLna2Bias.Name = "nudRxLna2Bias"
        Me.nudRxLna2Bias.Size = New System.Drawing.Size(60, 20)
        Me.nudRxLna2Bias.TabIndex = 86
        Me.nudRxLna2Bias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLna2Bias, "RX_LNA2_BIAS[2:0] RX_LNA2_BIAS")
        '
        'nudRxLna2CascBias
        '
        Me.nudRxLna2CascBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLna2CascBias.Location = New System.Drawing.Point(147, 35)
        Me.nudRxLna2CascBias.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudRxLna2CascBias.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxLna2CascBias.Name = "nudRxLna2CascBias"
        Me.nudRxLna2CascBias.Size = New System.Drawing.Size(60, 20)
        Me.nudRxLna2CascBias.TabIndex = 85
        Me.nudRxLna2CascBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLna2CascBias, "RX_LNA2_BIAS[4:3] RX_LNA2_CASC_BIAS")
        '
        'Label118
        '
        Label118.Dock = System.Windows.Forms.DockStyle.Fill
        Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label118.Location = New System.Drawing.Point(5, 2)
        Label118.MinimumSize = New System.Drawing.Size(60, 13)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(134, 20)
        Label118.TabIndex = 0
        Label118.Text = "Field Name"
        Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Label119.Dock = System.Windows.Forms.DockStyle.Fill
        Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label119.Location = New System.Drawing.Point(147, 2)
        Label119.MinimumSize = New System.Drawing.Size(1, 13)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(1, 20)
        Label119.TabIndex = 1
        Label119.Text = "Control"
        Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Label121.Dock = System.Windows.Forms.DockStyle.Fill
        Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label121.Location = New System.Drawing.Point(96, 2)
        Label121.MinimumSize = New System.Drawing.Size(60, 13)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(134, 20)
        Label121.TabIndex = 18
        Label121.Text = "Field Name"
        Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label122
        '
        Label122.Dock = System.Windows.Forms.DockStyle.Fill
        Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label122.Location = New System.Drawing.Point(238, 2)
        Label122.MinimumSize = New System.Drawing.Size(1, 13)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(1, 20)
        Label122.TabIndex = 27
        Label122.Text = "Control"
        Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label195
        '
        Label195.Dock = System.Windows.Forms.DockStyle.Fill
        Label195.Location = New System.Drawing.Point(5, 30)
        Label195.MinimumSize = New System.Drawing.Size(90, 20)
        Label195.Name = "Label195"
        Label195.Size = New System.Drawing.Size(134, 20)
        Label195.TabIndex = 22
        Label195.Text = "RX_BIAS"
        Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudRxBias
        '
        Me.nudRxBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxBias.Location = New System.Drawing.Point(147, 33)
        Me.nudRxBias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxBias.MinimumSize = New System.Drawing.Size(60, 0)
    End Sub

End Class
