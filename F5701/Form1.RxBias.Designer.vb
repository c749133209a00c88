Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Me.nudRxBias.Name = "nudRxBias"
        Me.nudRxBias.Size = New System.Drawing.Size(60, 20)
        Me.nudRxBias.TabIndex = 39
        Me.nudRxBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxBias, "RX_LNA1_BIAS[2:0] RX_BIAS")
        '
        'Label196
        '
        Me.Label196.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(-11, 2)
        Me.Label196.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(94, 20)
        Me.Label196.TabIndex = 50
        Me.Label196.Text = "Register"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label197
        '
        Me.Label197.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(80, 2)
        Me.Label197.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(94, 20)
        Me.Label197.TabIndex = 51
        Me.Label197.Text = "Register"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Me.Label167.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label167.Location = New System.Drawing.Point(-11, 30)
        Me.Label167.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(94, 20)
        Me.Label167.TabIndex = 74
        Me.Label167.Text = "RX_LNA1_BIAS"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label172
        '
        Me.Label172.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label172.Location = New System.Drawing.Point(5, 26)
        Me.Label172.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(134, 20)
        Me.Label172.TabIndex = 24
        Me.Label172.Text = "RX_LNA1_BIAS"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nuxRxLna1Bias
        '
        Me.nuxRxLna1Bias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nuxRxLna1Bias.Location = New System.Drawing.Point(147, 29)
        Me.nuxRxLna1Bias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nuxRxLna1Bias.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nuxRxLna1Bias.Name = "nuxRxLna1Bias"
        Me.nuxRxLna1Bias.Size = New System.Drawing.Size(60, 20)
        Me.nuxRxLna1Bias.TabIndex = 40
        Me.nuxRxLna1Bias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nuxRxLna1Bias, "RX_LNA1_BIAS[7:5] RX_LNA1_BIAS")
        '
        'Label338
        '
        Me.Label338.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label338.Location = New System.Drawing.Point(-11, 26)
        Me.Label338.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(94, 20)
        Me.Label338.TabIndex = 68
        Me.Label338.Text = "RX_LNA1_BIAS"
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label199
        '
        Me.Label199.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label199.Location = New System.Drawing.Point(5, 24)
        Me.Label199.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(134, 20)
        Me.Label199.TabIndex = 75
        Me.Label199.Text = "RX_LNA1_CASC_BIAS"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudLna1CascBias
        '
        Me.nudLna1CascBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudLna1CascBias.Location = New System.Drawing.Point(147, 27)
        Me.nudLna1CascBias.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudLna1CascBias.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudLna1CascBias.Name = "nudLna1CascBias"
        Me.nudLna1CascBias.Size = New System.Drawing.Size(60, 20)
        Me.nudLna1CascBias.TabIndex = 76
        Me.nudLna1CascBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudLna1CascBias, "RX_LNA1_BIAS[9:8] RX_LNA1_CASC_BIAS")
        '
        'Label224
        '
        Me.Label224.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label224.Location = New System.Drawing.Point(-11, 24)
        Me.Label224.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(94, 20)
        Me.Label224.TabIndex = 77
        Me.Label224.Text = "RX_LNA1_BIAS"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label226
        '
        Me.Label226.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label226.Location = New System.Drawing.Point(5, 28)
        Me.Label226.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(134, 20)
        Me.Label226.TabIndex = 78
        Me.Label226.Text = "RX_LNA_PT_PT2_BG"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbLna1PtPt2Bg
        '
        Me.cbLna1PtPt2Bg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbLna1PtPt2Bg.FormattingEnabled = True
        Me.cbLna1PtPt2Bg.Items.AddRange(New Object() {"00:  PTAT", "01:  PTAT^2", "10:  BG", "11:  UKN"})
        Me.cbLna1PtPt2Bg.Location = New System.Drawing.Point(147, 31)
        Me.cbLna1PtPt2Bg.MinimumSize = New System.Drawing.Size(85, 0)
        Me.cbLna1PtPt2Bg.Name = "cbLna1PtPt2Bg"
        Me.cbLna1PtPt2Bg.Size = New System.Drawing.Size(85, 21)
        Me.cbLna1PtPt2Bg.TabIndex = 79
        Me.cbLna1PtPt2Bg.Text = "00:  PTAT"
        Me.ToolTip1.SetToolTip(Me.cbLna1PtPt2Bg, "RX_LNA1_BIAS[4:3] RX_LNA_PT_PT2_BG")
        '
        'Label229
        '
        Me.Label229.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label229.Location = New System.Drawing.Point(-11, 28)
        Me.Label229.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(94, 20)
        Me.Label229.TabIndex = 80
        Me.Label229.Text = "RX_LNA1_BIAS"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label239
        '
        Me.Label239.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label239.Location = New System.Drawing.Point(-11, 32)
        Me.Label239.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(94, 20)
        Me.Label239.TabIndex = 81
        Me.Label239.Text = "RX_LNA2_BIAS"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label459
        '
        Me.Label459.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label459.Location = New System.Drawing.Point(-11, 34)
        Me.Label459.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(94, 20)
        Me.Label459.TabIndex = 82
        Me.Label459.Text = "RX_LNA2_BIAS"
        Me.Label459.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label460
        '
        Me.Label460.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label460.Location = New System.Drawing.Point(5, 34)
        Me.Label460.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(134, 20)
        Me.Label460.TabIndex = 83
        Me.Label460.Text = "RX_LNA2_BIAS"
        Me.Label460.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label461
        '
        Me.Label461.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label461.Location = New System.Drawing.Point(5, 32)
        Me.Label461.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(134, 20)
        Me.Label461.TabIndex = 84
        Me.Label461.Text = "RX_LNA2_CASC_BIAS"
        Me.Label461.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label176
        '
        Me.Label176.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label176.Location = New System.Drawing.Point(96, 36)
        Me.Label176.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(134, 20)
        Me.Label176.TabIndex = 30
        Me.Label176.Text = "RXVGA_BIAS"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudRxVgaBias
        '
        Me.nudRxVgaBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxVgaBias.Location = New System.Drawing.Point(238, 39)
        Me.nudRxVgaBias.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxVgaBias.Name = "nudRxVgaBias"
        Me.nudRxVgaBias.Size = New System.Drawing.Size(60, 20)
        Me.nudRxVgaBias.TabIndex = 44
        Me.nudRxVgaBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxVgaBias, "RX_VGA[2:0] RXVGA_BIAS")
        '
        'Label465
        '
        Me.Label465.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label465.Location = New System.Drawing.Point(80, 36)
        Me.Label465.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(94, 20)
        Me.Label465.TabIndex = 101
        Me.Label465.Text = "RX_VGA"
        Me.Label465.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label342
        '
        Me.Label342.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label342.Location = New System.Drawing.Point(80, 34)
        Me.Label342.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(94, 20)
        Me.Label342.TabIndex = 100
        Me.Label342.Text = "RX_VGA"
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkRxVga1PtPt2
        '
        Me.chkRxVga1PtPt2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxVga1PtPt2.Checked = False
        Me.chkRxVga1PtPt2.Enabled = False
        Me.chkRxVga1PtPt2.Inverted = False
        Me.chkRxVga1PtPt2.Location = New System.Drawing.Point(235, 34)
        Me.chkRxVga1PtPt2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkRxVga1PtPt2.MinimumSize = New System.Drawing.Size(70, 30)
        Me.chkRxVga1PtPt2.Name = "chkRxVga1PtPt2"
        Me.chkRxVga1PtPt2.SeparateLabel = True
        Me.chkRxVga1PtPt2.Size = New System.Drawing.Size(70, 30)
        Me.chkRxVga1PtPt2.TabIndex = 127
        Me.chkRxVga1PtPt2.TextCheckbox = ""
        Me.chkRxVga1PtPt2.TextChecked = "PTAT^2"
        Me.chkRxVga1PtPt2.TextDisplayLocation = checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkRxVga1PtPt2.TextUnchecked = "PTAT"
        Me.ToolTip1.SetToolTip(Me.chkRxVga1PtPt2, "RX_VGA[3] RXVGA1_PT_PT2")
        Me.chkRxVga1PtPt2.ToolTipCheckBoxHint = ""
        Me.chkRxVga1PtPt2.ToolTipHints = ""
        '
        'chkRxVga2PtPt2
        '
        Me.chkRxVga2PtPt2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxVga2PtPt2.Checked = False
        Me.chkRxVga2PtPt2.Enabled = False
        Me.chkRxVga2PtPt2.Inverted = False
        Me.chkRxVga2PtPt2.Location = New System.Drawing.Point(235, 32)
        Me.chkRxVga2PtPt2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkRxVga2PtPt2.MinimumSize = New System.Drawing.Size(70, 30)
        Me.chkRxVga2PtPt2.Name = "chkRxVga2PtPt2"
        Me.chkRxVga2PtPt2.SeparateLabel = True
        Me.chkRxVga2PtPt2.Size = New System.Drawing.Size(70, 30)
        Me.chkRxVga2PtPt2.TabIndex = 126
        Me.chkRxVga2PtPt2.TextCheckbox = ""
        Me.chkRxVga2PtPt2.TextChecked = "PTAT^2"
        Me.chkRxVga2PtPt2.TextDisplayLocation = checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkRxVga2PtPt2.TextUnchecked = "PTAT"
        Me.ToolTip1.SetToolTip(Me.chkRxVga2PtPt2, "RX_VGA[4] RXVGA2_PT_PT2")
        Me.chkRxVga2PtPt2.ToolTipCheckBoxHint = ""
        Me.chkRxVga2PtPt2.ToolTipHints = ""
        '
        'Label337
        '
        Me.Label337.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label337.Location = New System.Drawing.Point(96, 34)
        Me.Label337.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(134, 20)
        Me.Label337.TabIndex = 103
        Me.Label337.Text = "RXVGA1_PT_PT2"
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Me.Label173.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label173.Location = New System.Drawing.Point(96, 32)
        Me.Label173.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(134, 20)
        Me.Label173.TabIndex = 102
        Me.Label173.Text = "RXVGA2_PT_PT2"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label208
        '
        Me.Label208.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label208.Location = New System.Drawing.Point(80, 30)
        Me.Label208.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(94, 20)
        Me.Label208.TabIndex = 62
        Me.Label208.Text = "RX_MIX_BIAS"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label212
        '
        Me.Label212.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label212.Location = New System.Drawing.Point(80, 32)
        Me.Label212.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(94, 20)
        Me.Label212.TabIndex = 65
        Me.Label212.Text = "RX_VGA"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label340
        '
        Me.Label340.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label340.Location = New System.Drawing.Point(80, 28)
        Me.Label340.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(94, 20)
        Me.Label340.TabIndex = 93
        Me.Label340.Text = "RX_MIX_BIAS"
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label462
        '
        Me.Label462.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label462.Location = New System.Drawing.Point(80, 26)
        Me.Label462.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(94, 20)
        Me.Label462.TabIndex = 94
        Me.Label462.Text = "RX_MIX_BIAS"
        Me.Label462.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label463
        '
        Me.Label463.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label463.Location = New System.Drawing.Point(80, 24)
        Me.Label463.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(94, 20)
        Me.Label463.TabIndex = 95
        Me.Label463.Text = "RX_MIX_BIAS"
        Me.Label463.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudRxMixBias
        '
        Me.nudRxMixBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxMixBias.Location = New System.Drawing.Point(238, 33)
        Me.nudRxMixBias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxMixBias.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxMixBias.Name = "nudRxMixBias"
        Me.nudRxMixBias.Size = New System.Drawing.Size(60, 20)
        Me.nudRxMixBias.TabIndex = 28
        Me.nudRxMixBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxMixBias, "RX_MIX_BIAS[2:0] RX_MIX_BIAS")
        '
        'cbRxMixPtPt2Bg
        '
        Me.cbRxMixPtPt2Bg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbRxMixPtPt2Bg.FormattingEnabled = True
        Me.cbRxMixPtPt2Bg.Items.AddRange(New Object() {"00:  PTAT", "01:  PTAT^2", "10:  BG", "11:  UKN"})
        Me.cbRxMixPtPt2Bg.Location = New System.Drawing.Point(238, 31)
        Me.cbRxMixPtPt2Bg.MinimumSize = New System.Drawing.Size(85, 0)
        Me.cbRxMixPtPt2Bg.Name = "cbRxMixPtPt2Bg"
        Me.cbRxMixPtPt2Bg.Size = New System.Drawing.Size(85, 21)
        Me.cbRxMixPtPt2Bg.TabIndex = 87
        Me.cbRxMixPtPt2Bg.Text = "00:  PTAT"
        Me.ToolTip1.SetToolTip(Me.cbRxMixPtPt2Bg, "RX_MIX_BIAS[4:3] RX_MIX_PT_PT2_BG")
        '
        'nudRxMixFeed
        '
        Me.nudRxMixFeed.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxMixFeed.Location = New System.Drawing.Point(238, 29)
        Me.nudRxMixFeed.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxMixFeed.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxMixFeed.Name = "nudRxMixFeed"
        Me.nudRxMixFeed.Size = New System.Drawing.Size(60, 20)
        Me.nudRxMixFeed.TabIndex = 90
        Me.nudRxMixFeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxMixFeed, "RX_MIX_BIAS[7:5] RX_MIX_FEED")
        '
        'nudRxMixLoBias
        '
        Me.nudRxMixLoBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxMixLoBias.Location = New System.Drawing.Point(238, 27)
        Me.nudRxMixLoBias.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudRxMixLoBias.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxMixLoBias.Name = "nudRxMixLoBias"
        Me.nudRxMixLoBias.Size = New System.Drawing.Size(60, 20)
        Me.nudRxMixLoBias.TabIndex = 92
        Me.nudRxMixLoBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxMixLoBias, "RX_MIX_BIAS[9:8] RX_MIX_LOBIAS")
        '
        'Label178
        '
        Me.Label178.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label178.Location = New System.Drawing.Point(96, 30)
        Me.Label178.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(134, 20)
        Me.Label178.TabIndex = 19
        Me.Label178.Text = "RX_MIX_BIAS"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label168
        '
        Me.Label168.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label168.Location = New System.Drawing.Point(96, 28)
        Me.Label168.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(134, 20)
        Me.Label168.TabIndex = 88
        Me.Label168.Text = "RX_MIX_PT_PT2_BG"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label170
        '
        Me.Label170.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label170.Location = New System.Drawing.Point(96, 26)
        Me.Label170.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(134, 20)
        Me.Label170.TabIndex = 89
        Me.Label170.Text = "RX_MIX_FEED"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label339
        '
        Me.Label339.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label339.Location = New System.Drawing.Point(96, 24)
        Me.Label339.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(134, 20)
        Me.Label339.TabIndex = 91
        Me.Label339.Text = "RX_MIX_LOBIAS"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label761
        '
        Me.Label761.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label761.Location = New System.Drawing.Point(-11, 36)
        Me.Label761.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label761.Name = "Label761"
        Me.Label761.Size = New System.Drawing.Size(94, 20)
        Me.Label761.TabIndex = 128
        Me.Label761.Text = "PDET_SW_CTRL"
        Me.Label761.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudRxSwBias2
        '
        Me.nudRxSwBias2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxSwBias2.Location = New System.Drawing.Point(147, 39)
        Me.nudRxSwBias2.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudRxSwBias2.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxSwBias2.Name = "nudRxSwBias2"
        Me.nudRxSwBias2.Size = New System.Drawing.Size(60, 20)
        Me.nudRxSwBias2.TabIndex = 130
        Me.nudRxSwBias2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxSwBias2, "PDET_SW_CTRL[13:12] RXSW_BIAS")
        '
        'TabPageBiasLo
        '
        Me.TabPageBiasLo.Controls.Add(Me.TableLayoutPanel34)
        Me.TabPageBiasLo.Location = New System.Drawing.Point(4, 22)
        Me.TabPageBiasLo.Name = "TabPageBiasLo"
        Me.TabPageBiasLo.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageBiasLo.Size = New System.Drawing.Size(184, 48)
        Me.TabPageBiasLo.TabIndex = 1
        Me.TabPageBiasLo.Text = "  LO"
        Me.TabPageBiasLo.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel34
        '
        Me.TableLayoutPanel34.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel34.ColumnCount = 7
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel34.Controls.Add(Me.Label177, 0, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.Label183, 1, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.Label191, 4, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.Label192, 5, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.Label200, 2, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.Label201, 6, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.Label125, 0, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.Label484, 0, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.Label485, 0, 3)
        Me.TableLayoutPanel34.Controls.Add(Me.cbRxLoDrvPtPt2Bg, 1, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.nudRxLoDrvIBias, 1, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.nudRxLoDrvQBias, 1, 3)
        Me.TableLayoutPanel34.Controls.Add(Me.Label482, 2, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.Label486, 2, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.Label487, 2, 3)
        Me.TableLayoutPanel34.Controls.Add(Me.Label179, 0, 5)
        Me.TableLayoutPanel34.Controls.Add(Me.Label180, 0, 4)
        Me.TableLayoutPanel34.Controls.Add(Me.cbRxLoBufPtPt2Bg, 1, 4)
        Me.TableLayoutPanel34.Controls.Add(Me.cbRxLoMultPtPt2Bg, 1, 5)
        Me.TableLayoutPanel34.Controls.Add(Me.Label193, 2, 4)
        Me.TableLayoutPanel34.Controls.Add(Me.Label194, 2, 5)
        Me.TableLayoutPanel34.Controls.Add(Me.Label202, 2, 6)
        Me.TableLayoutPanel34.Controls.Add(Me.Label204, 0, 6)
        Me.TableLayoutPanel34.Controls.Add(Me.nudRxLoChBias, 1, 6)
        Me.TableLayoutPanel34.Controls.Add(Me.Label468, 4, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.nudRxLoVgaBias, 5, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.Label206, 6, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.Label469, 4, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.nudRxLoBiasBuf, 5, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.Label336, 6, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.Label470, 4, 3)
        Me.TableLayoutPanel34.Controls.Add(Me.Label471, 4, 4)
        Me.TableLayoutPanel34.Controls.Add(Me.Label472, 4, 5)
        Me.TableLayoutPanel34.Controls.Add(Me.Label474, 4, 6)
        Me.TableLayoutPanel34.Controls.Add(Me.RxLoBiasBuf10G, 5, 3)
        Me.TableLayoutPanel34.Controls.Add(Me.nudRxLoBias2x, 5, 4)
        Me.TableLayoutPanel34.Controls.Add(Me.nudRxLoBias4x, 5, 5)
        Me.TableLayoutPanel34.Controls.Add(Me.nudRxLoBiasInBuff, 5, 6)
        Me.TableLayoutPanel34.Controls.Add(Me.Label464, 6, 3)
        Me.TableLayoutPanel34.Controls.Add(Me.Label343, 6, 4)
        Me.TableLayoutPanel34.Controls.Add(Me.Label466, 6, 5)
        Me.TableLayoutPanel34.Controls.Add(Me.Label473, 6, 6)
        Me.TableLayoutPanel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel34.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel34.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel34.Name = "TableLayoutPanel34"
        Me.TableLayoutPanel34.RowCount = 8
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel34.Size = New System.Drawing.Size(178, 42)
        Me.TableLayoutPanel34.TabIndex = 1
        '
        'Label177
        '
        Me.Label177.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(5, 2)
        Me.Label177.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(144, 20)
        Me.Label177.TabIndex = 0
        Me.Label177.Text = "Field Name"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label183
        '
        Me.Label183.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(157, 2)
        Me.Label183.MinimumSize = New System.Drawing.Size(1, 13)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(1, 20)
        Me.Label183.TabIndex = 1
        Me.Label183.Text = "Control"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label191
        '
        Me.Label191.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(111, 2)
        Me.Label191.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(124, 20)
        Me.Label191.TabIndex = 18
        Me.Label191.Text = "Field Name"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label192
        '
        Me.Label192.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(243, 2)
        Me.Label192.MinimumSize = New System.Drawing.Size(1, 13)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(1, 20)
        Me.Label192.TabIndex = 27
        Me.Label192.Text = "Control"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(-6, 2)
        Me.Label200.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(104, 20)
        Me.Label200.TabIndex = 50
        Me.Label200.Text = "Register"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(80, 2)
        Me.Label201.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(94, 20)
        Me.Label201.TabIndex = 51
        Me.Label201.Text = "Register"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label125
        '
        Me.Label125.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label125.Location = New System.Drawing.Point(5, 24)
        Me.Label125.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(144, 20)
        Me.Label125.TabIndex = 97
        Me.Label125.Text = "RX_LODRV_PT_PT2_BG"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label484
        '
        Me.Label484.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label484.Location = New System.Drawing.Point(5, 26)
        Me.Label484.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(144, 20)
        Me.Label484.TabIndex = 16
        Me.Label484.Text = "RX_LODRV_IBIAS"
        Me.Label484.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label485
        '
        Me.Label485.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label485.Location = New System.Drawing.Point(5, 28)
        Me.Label485.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(144, 20)
        Me.Label485.TabIndex = 17
        Me.Label485.Text = "RX_LODRV_QBIAS"
        Me.Label485.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbRxLoDrvPtPt2Bg
        '
        Me.cbRxLoDrvPtPt2Bg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbRxLoDrvPtPt2Bg.FormattingEnabled = True
        Me.cbRxLoDrvPtPt2Bg.Items.AddRange(New Object() {"00:  PTAT", "01:  PTAT^2", "10:  BG", "11:  UKN"})
        Me.cbRxLoDrvPtPt2Bg.Location = New System.Drawing.Point(157, 27)
        Me.cbRxLoDrvPtPt2Bg.MinimumSize = New System.Drawing.Size(85, 0)
        Me.cbRxLoDrvPtPt2Bg.Name = "cbRxLoDrvPtPt2Bg"
        Me.cbRxLoDrvPtPt2Bg.Size = New System.Drawing.Size(85, 21)
        Me.cbRxLoDrvPtPt2Bg.TabIndex = 96
        Me.cbRxLoDrvPtPt2Bg.Text = "00:  PTAT"
        Me.ToolTip1.SetToolTip(Me.cbRxLoDrvPtPt2Bg, "RX_LODRV_BIAS[7:6] RX_LODRV_PT_PT2_BG")
        '
        'nudRxLoDrvIBias
        '
        Me.nudRxLoDrvIBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLoDrvIBias.Location = New System.Drawing.Point(157, 29)
        Me.nudRxLoDrvIBias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxLoDrvIBias.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxLoDrvIBias.Name = "nudRxLoDrvIBias"
        Me.nudRxLoDrvIBias.Size = New System.Drawing.Size(60, 20)
        Me.nudRxLoDrvIBias.TabIndex = 7
        Me.nudRxLoDrvIBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLoDrvIBias, "RX_LODRV_BIAS[5:3] RX_LODRV_QBIAS")
        '
        'nudRxLoDrvQBias
        '
        Me.nudRxLoDrvQBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLoDrvQBias.Location = New System.Drawing.Point(157, 31)
        Me.nudRxLoDrvQBias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxLoDrvQBias.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxLoDrvQBias.Name = "nudRxLoDrvQBias"
        Me.nudRxLoDrvQBias.Size = New System.Drawing.Size(60, 20)
        Me.nudRxLoDrvQBias.TabIndex = 9
        Me.nudRxLoDrvQBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLoDrvQBias, "RX_LODRV_BIAS[2:0] RX_LODRV_IBIAS")
        '
        'Label482
        '
        Me.Label482.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label482.Location = New System.Drawing.Point(-6, 24)
        Me.Label482.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(104, 20)
        Me.Label482.TabIndex = 58
        Me.Label482.Text = "RX_LODRV_BIAS"
        Me.Label482.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label486
        '
        Me.Label486.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label486.Location = New System.Drawing.Point(-6, 26)
        Me.Label486.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(104, 20)
        Me.Label486.TabIndex = 98
        Me.Label486.Text = "RX_LODRV_BIAS"
        Me.Label486.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label487
        '
        Me.Label487.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label487.Location = New System.Drawing.Point(-6, 28)
        Me.Label487.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(104, 20)
        Me.Label487.TabIndex = 99
        Me.Label487.Text = "RX_LODRV_BIAS"
        Me.Label487.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label179
        '
        Me.Label179.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label179.Location = New System.Drawing.Point(5, 32)
        Me.Label179.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(144, 20)
        Me.Label179.TabIndex = 100
        Me.Label179.Text = "RXLO_MULT_PT_PT2_BG"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label180
        '
        Me.Label180.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label180.Location = New System.Drawing.Point(5, 30)
        Me.Label180.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(144, 20)
        Me.Label180.TabIndex = 101
        Me.Label180.Text = "RXLO_BUF_PT_PT2_BG"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbRxLoBufPtPt2Bg
        '
        Me.cbRxLoBufPtPt2Bg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbRxLoBufPtPt2Bg.FormattingEnabled = True
        Me.cbRxLoBufPtPt2Bg.Items.AddRange(New Object() {"00:  PTAT", "01:  PTAT^2", "10:  BG", "11:  UKN"})
        Me.cbRxLoBufPtPt2Bg.Location = New System.Drawing.Point(157, 33)
        Me.cbRxLoBufPtPt2Bg.MinimumSize = New System.Drawing.Size(85, 0)
        Me.cbRxLoBufPtPt2Bg.Name = "cbRxLoBufPtPt2Bg"
        Me.cbRxLoBufPtPt2Bg.Size = New System.Drawing.Size(85, 21)
        Me.cbRxLoBufPtPt2Bg.TabIndex = 102
        Me.cbRxLoBufPtPt2Bg.Text = "00:  PTAT"
        Me.ToolTip1.SetToolTip(Me.cbRxLoBufPtPt2Bg, "RXLO_CT[12:11] RXLO_BUF_PT_PT2_BG")
        '
        'cbRxLoMultPtPt2Bg
        '
        Me.cbRxLoMultPtPt2Bg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbRxLoMultPtPt2Bg.FormattingEnabled = True
        Me.cbRxLoMultPtPt2Bg.Items.AddRange(New Object() {"00:  PTAT", "01:  PTAT^2", "10:  BG", "11:  UKN"})
        Me.cbRxLoMultPtPt2Bg.Location = New System.Drawing.Point(157, 35)
        Me.cbRxLoMultPtPt2Bg.MinimumSize = New System.Drawing.Size(85, 0)
        Me.cbRxLoMultPtPt2Bg.Name = "cbRxLoMultPtPt2Bg"
        Me.cbRxLoMultPtPt2Bg.Size = New System.Drawing.Size(85, 21)
        Me.cbRxLoMultPtPt2Bg.TabIndex = 103
        Me.cbRxLoMultPtPt2Bg.Text = "00:  PTAT"
        Me.ToolTip1.SetToolTip(Me.cbRxLoMultPtPt2Bg, "RXLO_CT[10:9] RXLO_MULT_PT_PT2_BG")
        '
        'Label193
        '
        Me.Label193.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label193.Location = New System.Drawing.Point(-6, 30)
        Me.Label193.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(104, 20)
        Me.Label193.TabIndex = 104
        Me.Label193.Text = "RXLO_CT"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label194
        '
        Me.Label194.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label194.Location = New System.Drawing.Point(-6, 32)
        Me.Label194.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(104, 20)
        Me.Label194.TabIndex = 105
        Me.Label194.Text = "RXLO_CT"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label202.Location = New System.Drawing.Point(-6, 34)
        Me.Label202.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(104, 20)
        Me.Label202.TabIndex = 106
        Me.Label202.Text = "RXLO_CT"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Me.Label204.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label204.Location = New System.Drawing.Point(5, 34)
        Me.Label204.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(144, 20)
        Me.Label204.TabIndex = 108
        Me.Label204.Text = "RXLO_CH_BIAS"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudRxLoChBias
        '
        Me.nudRxLoChBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLoChBias.Location = New System.Drawing.Point(157, 37)
        Me.nudRxLoChBias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxLoChBias.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxLoChBias.Name = "nudRxLoChBias"
        Me.nudRxLoChBias.Size = New System.Drawing.Size(60, 20)
        Me.nudRxLoChBias.TabIndex = 109
        Me.nudRxLoChBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLoChBias, "RXLO_CT[8:6] RXLO_CH_BIAS")
        '
        'Label468
        '
        Me.Label468.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label468.Location = New System.Drawing.Point(111, 24)
        Me.Label468.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(124, 20)
        Me.Label468.TabIndex = 123
        Me.Label468.Text = "RXLO_VGA_BIAS"
        Me.Label468.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudRxLoVgaBias
        '
        Me.nudRxLoVgaBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLoVgaBias.Location = New System.Drawing.Point(243, 27)
        Me.nudRxLoVgaBias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxLoVgaBias.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxLoVgaBias.Name = "nudRxLoVgaBias"
        Me.nudRxLoVgaBias.Size = New System.Drawing.Size(60, 20)
        Me.nudRxLoVgaBias.TabIndex = 117
        Me.nudRxLoVgaBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLoVgaBias, "RXLO_BIAS[14:12] RXLO_VGA_BIAS")
        '
        'Label206
        '
        Me.Label206.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label206.Location = New System.Drawing.Point(80, 24)
        Me.Label206.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(94, 20)
        Me.Label206.TabIndex = 111
        Me.Label206.Text = "RXLO_BIAS"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label469
        '
        Me.Label469.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label469.Location = New System.Drawing.Point(111, 26)
        Me.Label469.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(124, 20)
        Me.Label469.TabIndex = 124
        Me.Label469.Text = "RXLO_BIAS_BUF"
        Me.Label469.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudRxLoBiasBuf
        '
        Me.nudRxLoBiasBuf.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLoBiasBuf.Location = New System.Drawing.Point(243, 29)
        Me.nudRxLoBiasBuf.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxLoBiasBuf.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxLoBiasBuf.Name = "nudRxLoBiasBuf"
        Me.nudRxLoBiasBuf.Size = New System.Drawing.Size(60, 20)
        Me.nudRxLoBiasBuf.TabIndex = 118
        Me.nudRxLoBiasBuf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLoBiasBuf, "RXLO_BIAS[11:9] RXLO_BIAS_BUF")
        '
        'Label336
        '
        Me.Label336.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label336.Location = New System.Drawing.Point(80, 26)
        Me.Label336.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(94, 20)
        Me.Label336.TabIndex = 112
        Me.Label336.Text = "RXLO_BIAS"
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label470
        '
        Me.Label470.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label470.Location = New System.Drawing.Point(111, 28)
        Me.Label470.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(124, 20)
        Me.Label470.TabIndex = 125
        Me.Label470.Text = "RXLO_BIAS_BUF_10G"
        Me.Label470.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label471
        '
        Me.Label471.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label471.Location = New System.Drawing.Point(111, 30)
        Me.Label471.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(124, 20)
        Me.Label471.TabIndex = 126
        Me.Label471.Text = "RXLO_BIAS_2X"
        Me.Label471.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label472
        '
        Me.Label472.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label472.Location = New System.Drawing.Point(111, 32)
        Me.Label472.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(124, 20)
        Me.Label472.TabIndex = 127
        Me.Label472.Text = "RXLO_BIAS_4X"
        Me.Label472.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label474
        '
        Me.Label474.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label474.Location = New System.Drawing.Point(111, 34)
        Me.Label474.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(124, 20)
        Me.Label474.TabIndex = 130
        Me.Label474.Text = "RXLO_BIAS_INBUFF"
        Me.Label474.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxLoBiasBuf10G
        '
        Me.RxLoBiasBuf10G.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RxLoBiasBuf10G.Location = New System.Drawing.Point(243, 31)
        Me.RxLoBiasBuf10G.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.RxLoBiasBuf10G.MinimumSize = New System.Drawing.Size(60, 0)
        Me.RxLoBiasBuf10G.Name = "RxLoBiasBuf10G"
        Me.RxLoBiasBuf10G.Size = New System.Drawing.Size(60, 20)
        Me.RxLoBiasBuf10G.TabIndex = 119
        Me.RxLoBiasBuf10G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.RxLoBiasBuf10G, "RXLO_BIAS[8:6] RXLO_BIAS_BUF_10G")
        '
        'nudRxLoBias2x
        '
        Me.nudRxLoBias2x.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLoBias2x.Location = New System.Drawing.Point(243, 33)
        Me.nudRxLoBias2x.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxLoBias2x.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxLoBias2x.Name = "nudRxLoBias2x"
        Me.nudRxLoBias2x.Size = New System.Drawing.Size(60, 20)
        Me.nudRxLoBias2x.TabIndex = 121
        Me.nudRxLoBias2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLoBias2x, "RXLO_BIAS[5:3] RXLO_BIAS_2X")
        '
        'nudRxLoBias4x
        '
        Me.nudRxLoBias4x.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLoBias4x.Location = New System.Drawing.Point(243, 35)
        Me.nudRxLoBias4x.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxLoBias4x.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxLoBias4x.Name = "nudRxLoBias4x"
        Me.nudRxLoBias4x.Size = New System.Drawing.Size(60, 20)
        Me.nudRxLoBias4x.TabIndex = 120
        Me.nudRxLoBias4x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLoBias4x, "RXLO_BIAS[2:0] RXLO_BIAS_4X")
        '
        'nudRxLoBiasInBuff
        '
        Me.nudRxLoBiasInBuff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLoBiasInBuff.Location = New System.Drawing.Point(243, 37)
        Me.nudRxLoBiasInBuff.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxLoBiasInBuff.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxLoBiasInBuff.Name = "nudRxLoBiasInBuff"
        Me.nudRxLoBiasInBuff.Size = New System.Drawing.Size(60, 20)
        Me.nudRxLoBiasInBuff.TabIndex = 129
        Me.nudRxLoBiasInBuff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLoBiasInBuff, "RXLO_SPARE[2:0] RXLO_BIAS_INBUFF")
        '
        'Label464
        '
        Me.Label464.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label464.Location = New System.Drawing.Point(80, 28)
        Me.Label464.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(94, 20)
        Me.Label464.TabIndex = 114
        Me.Label464.Text = "RXLO_BIAS"
        Me.Label464.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label343
        '
        Me.Label343.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label343.Location = New System.Drawing.Point(80, 30)
        Me.Label343.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(94, 20)
        Me.Label343.TabIndex = 113
        Me.Label343.Text = "RXLO_BIAS"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label466
        '
        Me.Label466.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label466.Location = New System.Drawing.Point(80, 32)
        Me.Label466.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(94, 20)
        Me.Label466.TabIndex = 115
        Me.Label466.Text = "RXLO_BIAS"
        Me.Label466.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label473
        '
        Me.Label473.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label473.Location = New System.Drawing.Point(80, 34)
        Me.Label473.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(94, 20)
        Me.Label473.TabIndex = 128
        Me.Label473.Text = "RXLO_SPARE"
        Me.Label473.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabRxCal
        '
        Me.tabRxCal.BackColor = System.Drawing.Color.White
        Me.tabRxCal.Controls.Add(Me.TabControl3)
        Me.tabRxCal.Location = New System.Drawing.Point(4, 22)
        Me.tabRxCal.Name = "tabRxCal"
        Me.tabRxCal.Size = New System.Drawing.Size(192, 74)
        Me.tabRxCal.TabIndex = 0
        Me.tabRxCal.Text = "Calibration"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPageCalLnaMixVga)
        Me.TabControl3.Controls.Add(Me.TabPageCalLo)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Location = New System.Drawing.Point(0, 0)
        Me.TabControl3.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(192, 74)
        Me.TabControl3.TabIndex = 1
        '
        'TabPageCalLnaMixVga
        '
        Me.TabPageCalLnaMixVga.Controls.Add(Me.TableLayoutPanel24)
        Me.TabPageCalLnaMixVga.Location = New System.Drawing.Point(4, 22)
        Me.TabPageCalLnaMixVga.Name = "TabPageCalLnaMixVga"
        Me.TabPageCalLnaMixVga.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageCalLnaMixVga.Size = New System.Drawing.Size(184, 48)
        Me.TabPageCalLnaMixVga.TabIndex = 0
        Me.TabPageCalLnaMixVga.Text = "BALUN, LNA, MIX, VGA"
        Me.TabPageCalLnaMixVga.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel24.ColumnCount = 7
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 133.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.Label67, 0, 3)
        Me.TableLayoutPanel24.Controls.Add(Me.Label344, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label345, 1, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label346, 4, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label347, 5, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label348, 0, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Label349, 0, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.Label365, 2, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label366, 6, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.nudRxLna1Ctune, 1, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.Label352, 0, 6)
        Me.TableLayoutPanel24.Controls.Add(Me.Label371, 2, 6)
        Me.TableLayoutPanel24.Controls.Add(Me.nudRxLna2Rtune, 1, 5)
        Me.TableLayoutPanel24.Controls.Add(Me.Label80, 2, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.Label368, 2, 3)
        Me.TableLayoutPanel24.Controls.Add(Me.nudRxLna1Rtune, 1, 3)
        Me.TableLayoutPanel24.Controls.Add(Me.Label369, 2, 4)
        Me.TableLayoutPanel24.Controls.Add(Me.Label370, 2, 5)
        Me.TableLayoutPanel24.Controls.Add(Me.nudRxLna2Ctune, 1, 4)
        Me.TableLayoutPanel24.Controls.Add(Me.Label350, 0, 4)
        Me.TableLayoutPanel24.Controls.Add(Me.Label351, 0, 5)
        Me.TableLayoutPanel24.Controls.Add(Me.Label367, 2, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.nudRxBalunCtune, 1, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.chkRxDacVcmRange, 1, 6)
        Me.TableLayoutPanel24.Controls.Add(Me.Label358, 4, 6)
        Me.TableLayoutPanel24.Controls.Add(Me.nudRxVga1Ctune, 5, 6)
        Me.TableLayoutPanel24.Controls.Add(Me.Label382, 6, 6)
        Me.TableLayoutPanel24.Controls.Add(Me.Label375, 6, 5)
        Me.TableLayoutPanel24.Controls.Add(Me.nudRxVga2CtunePri, 5, 5)
        Me.TableLayoutPanel24.Controls.Add(Me.Label356, 4, 5)
        Me.TableLayoutPanel24.Controls.Add(Me.Label355, 4, 4)
        Me.TableLayoutPanel24.Controls.Add(Me.nudRxVga2CtuneSec, 5, 4)
        Me.TableLayoutPanel24.Controls.Add(Me.Label374, 6, 4)
        Me.TableLayoutPanel24.Controls.Add(Me.Label353, 4, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Label354, 4, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.Label549, 4, 3)
        Me.TableLayoutPanel24.Controls.Add(Me.chkRxDacVcmCmn, 5, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.nudRxMixDacVcm, 5, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.trkRxMixDac, 5, 3)
        Me.TableLayoutPanel24.Controls.Add(Me.Label372, 6, 3)
        Me.TableLayoutPanel24.Controls.Add(Me.Label373, 6, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.Label548, 6, 1)
        Me.TableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 7
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66666!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(178, 42)
        Me.TableLayoutPanel24.TabIndex = 0
        '
        'Label67
        '
        Me.Label67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label67.Location = New System.Drawing.Point(3, 32)
        Me.Label67.Margin = New System.Windows.Forms.Padding(0)
        Me.Label67.MinimumSize = New System.Drawing.Size(109, 13)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(120, 13)
        Me.Label67.TabIndex = 62
        Me.Label67.Text = "RX_LNA1_RTUNE"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
