Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.nudTxLoBiasInBuff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxLoBiasInBuff, "TXLO_SPARE[2:0] TXLO_BIAS_INBUFF")
        '
        'nudTxLoBias4X
        '
        Me.nudTxLoBias4X.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxLoBias4X.Location = New System.Drawing.Point(248, 35)
        Me.nudTxLoBias4X.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxLoBias4X.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxLoBias4X.Name = "nudTxLoBias4X"
        Me.nudTxLoBias4X.Size = New System.Drawing.Size(40, 20)
        Me.nudTxLoBias4X.TabIndex = 44
        Me.nudTxLoBias4X.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxLoBias4X, "TXLO_BIAS[2:0] TXLO_BIAS_4X")
        '
        'Label263
        '
        Me.Label263.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label263.Location = New System.Drawing.Point(98, 32)
        Me.Label263.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(140, 20)
        Me.Label263.TabIndex = 30
        Me.Label263.Text = "TXLO_BIAS_4X"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label255
        '
        Me.Label255.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label255.Location = New System.Drawing.Point(98, 30)
        Me.Label255.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(140, 20)
        Me.Label255.TabIndex = 21
        Me.Label255.Text = "TXLO_BIAS_2X"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudTxLoBias2X
        '
        Me.nudTxLoBias2X.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxLoBias2X.Location = New System.Drawing.Point(248, 33)
        Me.nudTxLoBias2X.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxLoBias2X.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxLoBias2X.Name = "nudTxLoBias2X"
        Me.nudTxLoBias2X.Size = New System.Drawing.Size(40, 20)
        Me.nudTxLoBias2X.TabIndex = 43
        Me.nudTxLoBias2X.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxLoBias2X, "TXLO_BIAS[5:3] TXLO_BIAS_2X")
        '
        'nudTxLoBiasBuf10G
        '
        Me.nudTxLoBiasBuf10G.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxLoBiasBuf10G.Location = New System.Drawing.Point(248, 31)
        Me.nudTxLoBiasBuf10G.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxLoBiasBuf10G.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxLoBiasBuf10G.Name = "nudTxLoBiasBuf10G"
        Me.nudTxLoBiasBuf10G.Size = New System.Drawing.Size(40, 20)
        Me.nudTxLoBiasBuf10G.TabIndex = 28
        Me.nudTxLoBiasBuf10G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxLoBiasBuf10G, "TXLO_BIAS[8:6] TXLO_BIAS_BUF_10G")
        '
        'Label253
        '
        Me.Label253.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label253.Location = New System.Drawing.Point(98, 28)
        Me.Label253.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(140, 20)
        Me.Label253.TabIndex = 19
        Me.Label253.Text = "TXLO_BIAS_BUF_10G"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudTxLoBiasBuf
        '
        Me.nudTxLoBiasBuf.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxLoBiasBuf.Location = New System.Drawing.Point(248, 29)
        Me.nudTxLoBiasBuf.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxLoBiasBuf.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxLoBiasBuf.Name = "nudTxLoBiasBuf"
        Me.nudTxLoBiasBuf.Size = New System.Drawing.Size(40, 20)
        Me.nudTxLoBiasBuf.TabIndex = 9
        Me.nudTxLoBiasBuf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxLoBiasBuf, "TXLO_BIAS[11:9] TXLO_BIAS_BUF")
        '
        'nudTxLoBiasVga
        '
        Me.nudTxLoBiasVga.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxLoBiasVga.Location = New System.Drawing.Point(248, 27)
        Me.nudTxLoBiasVga.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxLoBiasVga.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxLoBiasVga.Name = "nudTxLoBiasVga"
        Me.nudTxLoBiasVga.Size = New System.Drawing.Size(40, 20)
        Me.nudTxLoBiasVga.TabIndex = 7
        Me.nudTxLoBiasVga.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxLoBiasVga, "TXLO_BIAS[14:12] TXLO_BIAS_VGA")
        '
        'Label251
        '
        Me.Label251.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label251.Location = New System.Drawing.Point(98, 26)
        Me.Label251.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(140, 20)
        Me.Label251.TabIndex = 17
        Me.Label251.Text = "TXLO_BIAS_BUF"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label250
        '
        Me.Label250.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label250.Location = New System.Drawing.Point(98, 24)
        Me.Label250.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(140, 20)
        Me.Label250.TabIndex = 16
        Me.Label250.Text = "TXLO_BIAS_VGA"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudTxLoChBias
        '
        Me.nudTxLoChBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxLoChBias.Location = New System.Drawing.Point(157, 39)
        Me.nudTxLoChBias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxLoChBias.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxLoChBias.Name = "nudTxLoChBias"
        Me.nudTxLoChBias.Size = New System.Drawing.Size(40, 20)
        Me.nudTxLoChBias.TabIndex = 8
        Me.nudTxLoChBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxLoChBias, "TXLO_CT[8:6] TXLO_CH_BIAS")
        '
        'Label249
        '
        Me.Label249.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label249.Location = New System.Drawing.Point(7, 36)
        Me.Label249.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(140, 20)
        Me.Label249.TabIndex = 15
        Me.Label249.Text = "TXLO_CH_BIAS"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label248
        '
        Me.Label248.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label248.Location = New System.Drawing.Point(7, 34)
        Me.Label248.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(140, 20)
        Me.Label248.TabIndex = 14
        Me.Label248.Text = "TXLO_MULT_PT_PT2_BG"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label247
        '
        Me.Label247.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label247.Location = New System.Drawing.Point(7, 32)
        Me.Label247.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(140, 20)
        Me.Label247.TabIndex = 13
        Me.Label247.Text = "TXLO_BUF_PT_PT2_BG"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label246
        '
        Me.Label246.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label246.Location = New System.Drawing.Point(7, 30)
        Me.Label246.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(140, 20)
        Me.Label246.TabIndex = 12
        Me.Label246.Text = "TXVGA_BIAS"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label245
        '
        Me.Label245.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label245.Location = New System.Drawing.Point(7, 28)
        Me.Label245.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(140, 20)
        Me.Label245.TabIndex = 11
        Me.Label245.Text = "TX_LODRV_IBIAS"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudTxLoDrvIBias
        '
        Me.nudTxLoDrvIBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxLoDrvIBias.Location = New System.Drawing.Point(157, 31)
        Me.nudTxLoDrvIBias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxLoDrvIBias.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxLoDrvIBias.Name = "nudTxLoDrvIBias"
        Me.nudTxLoDrvIBias.Size = New System.Drawing.Size(40, 20)
        Me.nudTxLoDrvIBias.TabIndex = 3
        Me.nudTxLoDrvIBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxLoDrvIBias, "TX_LODRV_BIAS[2:0] TX_LODRV_IBIAS")
        '
        'Label244
        '
        Me.Label244.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label244.Location = New System.Drawing.Point(7, 26)
        Me.Label244.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(140, 20)
        Me.Label244.TabIndex = 10
        Me.Label244.Text = "TX_LODRV_QBIAS"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label256
        '
        Me.Label256.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label256.Location = New System.Drawing.Point(7, 24)
        Me.Label256.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(140, 20)
        Me.Label256.TabIndex = 22
        Me.Label256.Text = "TX_LO_PT_PT2_BG"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label285
        '
        Me.Label285.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label285.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.Location = New System.Drawing.Point(-11, 2)
        Me.Label285.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(94, 20)
        Me.Label285.TabIndex = 50
        Me.Label285.Text = "Register"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label286
        '
        Me.Label286.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label286.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(80, 2)
        Me.Label286.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(94, 20)
        Me.Label286.TabIndex = 51
        Me.Label286.Text = "Register"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label288
        '
        Me.Label288.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label288.Location = New System.Drawing.Point(-11, 24)
        Me.Label288.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(100, 20)
        Me.Label288.TabIndex = 53
        Me.Label288.Text = "TX_LODRV_BIAS"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label289
        '
        Me.Label289.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label289.Location = New System.Drawing.Point(-11, 26)
        Me.Label289.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(100, 20)
        Me.Label289.TabIndex = 54
        Me.Label289.Text = "TX_LODRV_BIAS"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label290
        '
        Me.Label290.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label290.Location = New System.Drawing.Point(-11, 28)
        Me.Label290.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(100, 20)
        Me.Label290.TabIndex = 55
        Me.Label290.Text = "TX_LODRV_BIAS"
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label291
        '
        Me.Label291.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label291.Location = New System.Drawing.Point(-11, 30)
        Me.Label291.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(100, 20)
        Me.Label291.TabIndex = 56
        Me.Label291.Text = "TX_VGA"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label292
        '
        Me.Label292.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label292.Location = New System.Drawing.Point(-11, 32)
        Me.Label292.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(100, 20)
        Me.Label292.TabIndex = 57
        Me.Label292.Text = "TXLO_CT"
        Me.Label292.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label293
        '
        Me.Label293.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label293.Location = New System.Drawing.Point(-11, 34)
        Me.Label293.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(100, 20)
        Me.Label293.TabIndex = 58
        Me.Label293.Text = "TXLO_CT"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label294
        '
        Me.Label294.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label294.Location = New System.Drawing.Point(-11, 36)
        Me.Label294.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(100, 20)
        Me.Label294.TabIndex = 59
        Me.Label294.Text = "TXLO_CT"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label295
        '
        Me.Label295.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label295.Location = New System.Drawing.Point(80, 34)
        Me.Label295.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(100, 20)
        Me.Label295.TabIndex = 60
        Me.Label295.Text = "TXLO_SPARE"
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label297
        '
        Me.Label297.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label297.Location = New System.Drawing.Point(80, 32)
        Me.Label297.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(100, 20)
        Me.Label297.TabIndex = 62
        Me.Label297.Text = "TXLO_BIAS"
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label298
        '
        Me.Label298.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label298.Location = New System.Drawing.Point(80, 30)
        Me.Label298.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(100, 20)
        Me.Label298.TabIndex = 63
        Me.Label298.Text = "TXLO_BIAS"
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label299
        '
        Me.Label299.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label299.Location = New System.Drawing.Point(80, 28)
        Me.Label299.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(100, 20)
        Me.Label299.TabIndex = 64
        Me.Label299.Text = "TXLO_BIAS"
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label300
        '
        Me.Label300.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label300.Location = New System.Drawing.Point(80, 26)
        Me.Label300.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(100, 20)
        Me.Label300.TabIndex = 65
        Me.Label300.Text = "TXLO_BIAS"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label301
        '
        Me.Label301.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label301.Location = New System.Drawing.Point(80, 24)
        Me.Label301.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(100, 20)
        Me.Label301.TabIndex = 66
        Me.Label301.Text = "TXLO_BIAS"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudTxVgaBias
        '
        Me.nudTxVgaBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxVgaBias.Location = New System.Drawing.Point(157, 33)
        Me.nudTxVgaBias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxVgaBias.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxVgaBias.Name = "nudTxVgaBias"
        Me.nudTxVgaBias.Size = New System.Drawing.Size(40, 20)
        Me.nudTxVgaBias.TabIndex = 6
        Me.nudTxVgaBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxVgaBias, "TX_VGA[2:0] TXVGA_BIAS")
        '
        'nudTxLoDrvQBias
        '
        Me.nudTxLoDrvQBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxLoDrvQBias.Location = New System.Drawing.Point(157, 29)
        Me.nudTxLoDrvQBias.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxLoDrvQBias.MinimumSize = New System.Drawing.Size(40, 0)
        Me.nudTxLoDrvQBias.Name = "nudTxLoDrvQBias"
        Me.nudTxLoDrvQBias.Size = New System.Drawing.Size(40, 20)
        Me.nudTxLoDrvQBias.TabIndex = 67
        Me.nudTxLoDrvQBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxLoDrvQBias, "TX_LODRV_BIAS[5:3] TX_LODRV_QBIAS")
        '
        'cbTxLoVgaPtPt2Bg
        '
        Me.cbTxLoVgaPtPt2Bg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbTxLoVgaPtPt2Bg.FormattingEnabled = True
        Me.cbTxLoVgaPtPt2Bg.Items.AddRange(New Object() {"00:  PTAT", "01:  PTAT^2", "10:  BG", "11:  UKN"})
        Me.cbTxLoVgaPtPt2Bg.Location = New System.Drawing.Point(157, 27)
        Me.cbTxLoVgaPtPt2Bg.MinimumSize = New System.Drawing.Size(85, 0)
        Me.cbTxLoVgaPtPt2Bg.Name = "cbTxLoVgaPtPt2Bg"
        Me.cbTxLoVgaPtPt2Bg.Size = New System.Drawing.Size(85, 21)
        Me.cbTxLoVgaPtPt2Bg.TabIndex = 104
        Me.cbTxLoVgaPtPt2Bg.Text = "00:  PTAT"
        Me.ToolTip1.SetToolTip(Me.cbTxLoVgaPtPt2Bg, "TX_LODRV_BIAS[13:12] TX_LO_PT_PT2_BG")
        '
        'cbTxLoBufPtPt2Bg
        '
        Me.cbTxLoBufPtPt2Bg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbTxLoBufPtPt2Bg.FormattingEnabled = True
        Me.cbTxLoBufPtPt2Bg.Items.AddRange(New Object() {"00:  PTAT", "01:  PTAT^2", "10:  BG", "11:  UKN"})
        Me.cbTxLoBufPtPt2Bg.Location = New System.Drawing.Point(157, 35)
        Me.cbTxLoBufPtPt2Bg.MinimumSize = New System.Drawing.Size(85, 0)
        Me.cbTxLoBufPtPt2Bg.Name = "cbTxLoBufPtPt2Bg"
        Me.cbTxLoBufPtPt2Bg.Size = New System.Drawing.Size(85, 21)
        Me.cbTxLoBufPtPt2Bg.TabIndex = 105
        Me.cbTxLoBufPtPt2Bg.Text = "00:  PTAT"
        Me.ToolTip1.SetToolTip(Me.cbTxLoBufPtPt2Bg, "TXLO_CT[12:11] TXLO_BUF_PT_PT2_BG")
        '
        'cbTxLoMultPtPt2Bg
        '
        Me.cbTxLoMultPtPt2Bg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbTxLoMultPtPt2Bg.FormattingEnabled = True
        Me.cbTxLoMultPtPt2Bg.Items.AddRange(New Object() {"00:  PTAT", "01:  PTAT^2", "10:  BG", "11:  UKN"})
        Me.cbTxLoMultPtPt2Bg.Location = New System.Drawing.Point(157, 37)
        Me.cbTxLoMultPtPt2Bg.MinimumSize = New System.Drawing.Size(85, 0)
        Me.cbTxLoMultPtPt2Bg.Name = "cbTxLoMultPtPt2Bg"
        Me.cbTxLoMultPtPt2Bg.Size = New System.Drawing.Size(85, 21)
        Me.cbTxLoMultPtPt2Bg.TabIndex = 106
        Me.cbTxLoMultPtPt2Bg.Text = "00:  PTAT"
        Me.ToolTip1.SetToolTip(Me.cbTxLoMultPtPt2Bg, "TXLO_CT[10:9] TXLO_MULT_PT_PT2_BG")
        '
        'tabTxCal
        '
        Me.tabTxCal.BackColor = System.Drawing.Color.White
        Me.tabTxCal.Controls.Add(Me.TabControl5)
        Me.tabTxCal.Location = New System.Drawing.Point(4, 22)
        Me.tabTxCal.Name = "tabTxCal"
        Me.tabTxCal.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTxCal.Size = New System.Drawing.Size(192, 74)
        Me.tabTxCal.TabIndex = 0
        Me.tabTxCal.Text = "Calibration"
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage3)
        Me.TabControl5.Controls.Add(Me.TabPage4)
        Me.TabControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl5.Location = New System.Drawing.Point(3, 3)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(186, 68)
        Me.TabControl5.TabIndex = 1
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel14)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(178, 42)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "RF,VGA,DRV,MIX"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel14.ColumnCount = 7
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.nudTxDrvInterMatch, 1, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.nudTxVga1SecCTune, 5, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.nudTxVga2PriCTune, 5, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.nudTxMixVCasc, 5, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.nudTxMixCTune, 5, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label23, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label44, 4, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label45, 5, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label46, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label47, 0, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label50, 0, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.Label51, 0, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.Label53, 0, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.label1000, 0, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.Label58, 0, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.Label68, 4, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.Label84, 4, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.Label85, 4, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.Label86, 4, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.Label87, 4, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.Label88, 4, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label259, 4, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label317, 2, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label318, 6, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label319, 2, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label320, 2, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label321, 2, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.Label322, 2, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.Label323, 2, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.Label324, 2, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.Label325, 2, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.Label328, 6, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label329, 6, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label330, 6, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.Label331, 6, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.Label332, 6, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.Label333, 6, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.Label334, 6, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.nudTxPaOutMatch, 1, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.nudTxPaBiasR, 1, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.nudTxDrvInMatch, 1, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.nudTxRfVgaRDamp, 1, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.nudTxPaOutMatch2, 1, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.nudTxIfPpfCtune, 1, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.nudTxMixRTune, 5, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.nudTxVga2SecCTune, 5, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.nudTxVga1PtiCTune, 5, 7)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 8
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(172, 36)
        Me.TableLayoutPanel14.TabIndex = 0
        '
        'nudTxDrvInterMatch
        '
        Me.nudTxDrvInterMatch.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxDrvInterMatch.Location = New System.Drawing.Point(159, 33)
        Me.nudTxDrvInterMatch.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxDrvInterMatch.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxDrvInterMatch.Name = "nudTxDrvInterMatch"
        Me.nudTxDrvInterMatch.Size = New System.Drawing.Size(50, 20)
        Me.nudTxDrvInterMatch.TabIndex = 62
        Me.nudTxDrvInterMatch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxDrvInterMatch, "TX_DRV_BIAS[13:12] TX_DRV_INTER_MATCH")
        '
        'nudTxVga1SecCTune
        '
        Me.nudTxVga1SecCTune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxVga1SecCTune.Location = New System.Drawing.Point(247, 39)
        Me.nudTxVga1SecCTune.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxVga1SecCTune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxVga1SecCTune.Name = "nudTxVga1SecCTune"
        Me.nudTxVga1SecCTune.Size = New System.Drawing.Size(50, 20)
        Me.nudTxVga1SecCTune.TabIndex = 58
        Me.nudTxVga1SecCTune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxVga1SecCTune, "TX_VGA[8:7] TXVGA1_SEC_CTUNE")
        '
        'nudTxVga2PriCTune
        '
        Me.nudTxVga2PriCTune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxVga2PriCTune.Location = New System.Drawing.Point(247, 37)
        Me.nudTxVga2PriCTune.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxVga2PriCTune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxVga2PriCTune.Name = "nudTxVga2PriCTune"
        Me.nudTxVga2PriCTune.Size = New System.Drawing.Size(50, 20)
        Me.nudTxVga2PriCTune.TabIndex = 57
        Me.nudTxVga2PriCTune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxVga2PriCTune, "TX_VGA[11:9] TXVGA2_PRI_CTUNE")
        '
        'nudTxMixVCasc
        '
        Me.nudTxMixVCasc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxMixVCasc.Location = New System.Drawing.Point(247, 29)
        Me.nudTxMixVCasc.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxMixVCasc.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxMixVCasc.Name = "nudTxMixVCasc"
        Me.nudTxMixVCasc.Size = New System.Drawing.Size(50, 20)
        Me.nudTxMixVCasc.TabIndex = 56
        Me.nudTxMixVCasc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxMixVCasc, "TX_MIX_BIAS[12:11] TX_MXR_VCASC")
        '
        'nudTxMixCTune
        '
        Me.nudTxMixCTune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxMixCTune.Location = New System.Drawing.Point(247, 31)
        Me.nudTxMixCTune.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxMixCTune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxMixCTune.Name = "nudTxMixCTune"
        Me.nudTxMixCTune.Size = New System.Drawing.Size(50, 20)
        Me.nudTxMixCTune.TabIndex = 55
        Me.nudTxMixCTune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxMixCTune, "TX_MIX_BIAS[8:7] TX_MXR_CTUNE")
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 3)
        Me.Label10.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(144, 20)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Field Name"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(159, 3)
        Me.Label23.MinimumSize = New System.Drawing.Size(40, 13)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 20)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Control"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(94, 3)
        Me.Label44.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(144, 20)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "Field Name"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(247, 3)
        Me.Label45.MinimumSize = New System.Drawing.Size(40, 13)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(40, 20)
        Me.Label45.TabIndex = 3
        Me.Label45.Text = "Control"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Location = New System.Drawing.Point(6, 26)
        Me.Label46.MinimumSize = New System.Drawing.Size(56, 13)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(144, 13)
        Me.Label46.TabIndex = 4
        Me.Label46.Text = "TX_PA_OUT_MATCH"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label47.Location = New System.Drawing.Point(6, 28)
        Me.Label47.MinimumSize = New System.Drawing.Size(61, 13)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(144, 13)
        Me.Label47.TabIndex = 5
        Me.Label47.Text = "TX_PA_BIAS_R"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label50.Location = New System.Drawing.Point(6, 30)
        Me.Label50.MinimumSize = New System.Drawing.Size(100, 13)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(144, 13)
        Me.Label50.TabIndex = 6
        Me.Label50.Text = "TX_DRV_INTER_MATCH"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label51.Location = New System.Drawing.Point(6, 32)
        Me.Label51.MinimumSize = New System.Drawing.Size(79, 13)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(144, 13)
        Me.Label51.TabIndex = 7
        Me.Label51.Text = "TX_DRV_IN_MATCH"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.Location = New System.Drawing.Point(6, 34)
        Me.Label53.MinimumSize = New System.Drawing.Size(84, 13)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(144, 13)
        Me.Label53.TabIndex = 8
        Me.Label53.Text = "TX_RFVGA_RDAMP"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label1000
        '
        Me.label1000.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label1000.Location = New System.Drawing.Point(6, 36)
        Me.label1000.Name = "label1000"
        Me.label1000.Size = New System.Drawing.Size(144, 1)
        Me.label1000.TabIndex = 9
        Me.label1000.Text = "TX_PA_OUT_MATCH2"
        Me.label1000.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label58.Location = New System.Drawing.Point(6, 38)
        Me.Label58.MinimumSize = New System.Drawing.Size(74, 13)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(144, 13)
        Me.Label58.TabIndex = 10
        Me.Label58.Text = "TX_IFPPF_CTUNE"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label68.Location = New System.Drawing.Point(94, 38)
        Me.Label68.MinimumSize = New System.Drawing.Size(102, 13)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(144, 13)
        Me.Label68.TabIndex = 15
        Me.Label68.Text = "TXVGA1_PRI_CTUNE"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label84.Location = New System.Drawing.Point(94, 36)
        Me.Label84.MinimumSize = New System.Drawing.Size(92, 13)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(144, 13)
        Me.Label84.TabIndex = 16
        Me.Label84.Text = "TXVGA1_SEC_CTUNE"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label85.Location = New System.Drawing.Point(94, 34)
        Me.Label85.MinimumSize = New System.Drawing.Size(108, 13)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(144, 13)
        Me.Label85.TabIndex = 17
        Me.Label85.Text = "TXVGA2_PRI_CTUNE"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label86.Location = New System.Drawing.Point(94, 32)
        Me.Label86.MinimumSize = New System.Drawing.Size(118, 13)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(144, 13)
        Me.Label86.TabIndex = 18
        Me.Label86.Text = "TXVGA2_SEC_CTUNE"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label87.Location = New System.Drawing.Point(94, 30)
        Me.Label87.MinimumSize = New System.Drawing.Size(113, 13)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(144, 13)
        Me.Label87.TabIndex = 19
        Me.Label87.Text = "TX_MXR_RTUNE"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label88.Location = New System.Drawing.Point(94, 28)
        Me.Label88.MinimumSize = New System.Drawing.Size(118, 13)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(144, 13)
        Me.Label88.TabIndex = 20
        Me.Label88.Text = "TX_MXR_CTUNE"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label259
        '
        Me.Label259.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label259.Location = New System.Drawing.Point(94, 26)
        Me.Label259.MinimumSize = New System.Drawing.Size(113, 13)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(144, 13)
        Me.Label259.TabIndex = 22
        Me.Label259.Text = "TX_MXR_VCASC"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label317
        '
        Me.Label317.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(-25, 3)
        Me.Label317.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(104, 20)
        Me.Label317.TabIndex = 23
        Me.Label317.Text = "Register"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label318
        '
        Me.Label318.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(63, 3)
        Me.Label318.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(104, 20)
        Me.Label318.TabIndex = 24
        Me.Label318.Text = "Register"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label319
        '
        Me.Label319.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label319.Location = New System.Drawing.Point(-25, 26)
        Me.Label319.MinimumSize = New System.Drawing.Size(47, 13)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(104, 13)
        Me.Label319.TabIndex = 25
        Me.Label319.Text = "TX_PA_BIAS"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label320
        '
        Me.Label320.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label320.Location = New System.Drawing.Point(-25, 28)
        Me.Label320.MinimumSize = New System.Drawing.Size(47, 13)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(104, 13)
        Me.Label320.TabIndex = 26
        Me.Label320.Text = "TX_PA_BIAS"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label321
        '
        Me.Label321.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label321.Location = New System.Drawing.Point(-25, 30)
        Me.Label321.MinimumSize = New System.Drawing.Size(70, 13)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(104, 13)
        Me.Label321.TabIndex = 27
        Me.Label321.Text = "TX_DRV_BIAS"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label322
        '
        Me.Label322.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label322.Location = New System.Drawing.Point(-25, 32)
        Me.Label322.MinimumSize = New System.Drawing.Size(70, 13)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(104, 13)
        Me.Label322.TabIndex = 28
        Me.Label322.Text = "TX_DRV_BIAS"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label323
        '
        Me.Label323.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label323.Location = New System.Drawing.Point(-25, 34)
        Me.Label323.MinimumSize = New System.Drawing.Size(70, 13)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(104, 13)
        Me.Label323.TabIndex = 29
        Me.Label323.Text = "TX_RFVGA"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label324
        '
        Me.Label324.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label324.Location = New System.Drawing.Point(-25, 36)
        Me.Label324.MinimumSize = New System.Drawing.Size(69, 13)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(104, 13)
        Me.Label324.TabIndex = 30
        Me.Label324.Text = "TX_MIX_BIAS"
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label325
        '
        Me.Label325.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label325.Location = New System.Drawing.Point(-25, 38)
        Me.Label325.MinimumSize = New System.Drawing.Size(69, 13)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(104, 13)
        Me.Label325.TabIndex = 31
        Me.Label325.Text = "TX_MIX_BIAS"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label328
        '
        Me.Label328.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label328.Location = New System.Drawing.Point(63, 26)
        Me.Label328.MinimumSize = New System.Drawing.Size(74, 13)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(104, 13)
        Me.Label328.TabIndex = 34
        Me.Label328.Text = "TX_MIX_BIAS"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label329
        '
        Me.Label329.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label329.Location = New System.Drawing.Point(63, 28)
        Me.Label329.MinimumSize = New System.Drawing.Size(74, 13)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(104, 13)
        Me.Label329.TabIndex = 35
        Me.Label329.Text = "TX_MIX_BIAS"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label330
        '
        Me.Label330.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label330.Location = New System.Drawing.Point(63, 30)
        Me.Label330.MinimumSize = New System.Drawing.Size(70, 13)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(104, 13)
        Me.Label330.TabIndex = 36
        Me.Label330.Text = "TX_MIX_BIAS"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label331
        '
        Me.Label331.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label331.Location = New System.Drawing.Point(63, 32)
        Me.Label331.MinimumSize = New System.Drawing.Size(74, 13)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(104, 13)
        Me.Label331.TabIndex = 37
        Me.Label331.Text = "TX_VGA"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label332
        '
        Me.Label332.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label332.Location = New System.Drawing.Point(63, 34)
        Me.Label332.MinimumSize = New System.Drawing.Size(63, 13)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(104, 13)
        Me.Label332.TabIndex = 38
        Me.Label332.Text = "TX_VGA"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label333
        '
        Me.Label333.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label333.Location = New System.Drawing.Point(63, 36)
        Me.Label333.MinimumSize = New System.Drawing.Size(63, 13)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(104, 13)
        Me.Label333.TabIndex = 39
        Me.Label333.Text = "TX_VGA"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label334
        '
        Me.Label334.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label334.Location = New System.Drawing.Point(63, 38)
        Me.Label334.MinimumSize = New System.Drawing.Size(63, 13)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(104, 13)
        Me.Label334.TabIndex = 40
        Me.Label334.Text = "TX_VGA"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudTxPaOutMatch
        '
        Me.nudTxPaOutMatch.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxPaOutMatch.Location = New System.Drawing.Point(159, 29)
        Me.nudTxPaOutMatch.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxPaOutMatch.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxPaOutMatch.Name = "nudTxPaOutMatch"
        Me.nudTxPaOutMatch.Size = New System.Drawing.Size(50, 20)
        Me.nudTxPaOutMatch.TabIndex = 44
        Me.nudTxPaOutMatch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxPaOutMatch, "TX_PA_BIAS[12:11] TX_PA_OUT_MATCH")
        '
        'nudTxPaBiasR
        '
        Me.nudTxPaBiasR.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxPaBiasR.Location = New System.Drawing.Point(159, 31)
        Me.nudTxPaBiasR.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxPaBiasR.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxPaBiasR.Name = "nudTxPaBiasR"
        Me.nudTxPaBiasR.Size = New System.Drawing.Size(50, 20)
        Me.nudTxPaBiasR.TabIndex = 45
        Me.nudTxPaBiasR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxPaBiasR, "TX_PA_BIAS[5:4] TX_PA_BIAS_R")
        '
        'nudTxDrvInMatch
        '
        Me.nudTxDrvInMatch.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxDrvInMatch.Location = New System.Drawing.Point(159, 35)
        Me.nudTxDrvInMatch.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxDrvInMatch.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxDrvInMatch.Name = "nudTxDrvInMatch"
        Me.nudTxDrvInMatch.Size = New System.Drawing.Size(50, 20)
        Me.nudTxDrvInMatch.TabIndex = 46
        Me.nudTxDrvInMatch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxDrvInMatch, "TX_DRV_BIAS[11:10] TX_DRV_IN_MATCH")
        '
        'nudTxRfVgaRDamp
        '
        Me.nudTxRfVgaRDamp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxRfVgaRDamp.Location = New System.Drawing.Point(159, 37)
        Me.nudTxRfVgaRDamp.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTxRfVgaRDamp.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxRfVgaRDamp.Name = "nudTxRfVgaRDamp"
        Me.nudTxRfVgaRDamp.Size = New System.Drawing.Size(50, 20)
        Me.nudTxRfVgaRDamp.TabIndex = 47
        Me.nudTxRfVgaRDamp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxRfVgaRDamp, "TX_RFVGA[7] TX_RFVGA_RDAMP")
        '
        'nudTxPaOutMatch2
        '
        Me.nudTxPaOutMatch2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxPaOutMatch2.Location = New System.Drawing.Point(159, 39)
        Me.nudTxPaOutMatch2.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxPaOutMatch2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxPaOutMatch2.Name = "nudTxPaOutMatch2"
        Me.nudTxPaOutMatch2.Size = New System.Drawing.Size(50, 20)
        Me.nudTxPaOutMatch2.TabIndex = 48
        Me.nudTxPaOutMatch2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxPaOutMatch2, "TX_MIX_BIAS[15:14] TX_PA_OUT_MATCH2")
        '
        'nudTxIfPpfCtune
        '
        Me.nudTxIfPpfCtune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxIfPpfCtune.Location = New System.Drawing.Point(159, 41)
        Me.nudTxIfPpfCtune.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTxIfPpfCtune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxIfPpfCtune.Name = "nudTxIfPpfCtune"
        Me.nudTxIfPpfCtune.Size = New System.Drawing.Size(50, 20)
        Me.nudTxIfPpfCtune.TabIndex = 49
        Me.nudTxIfPpfCtune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxIfPpfCtune, "TX_MIX_BIAS[13] TX_IFPPF_CTUNE")
        '
        'nudTxMixRTune
        '
        Me.nudTxMixRTune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxMixRTune.Location = New System.Drawing.Point(247, 33)
        Me.nudTxMixRTune.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTxMixRTune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxMixRTune.Name = "nudTxMixRTune"
        Me.nudTxMixRTune.Size = New System.Drawing.Size(50, 20)
        Me.nudTxMixRTune.TabIndex = 59
        Me.nudTxMixRTune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxMixRTune, "TX_MIX_BIAS[6] TX_MXR_RTUNE")
        '
        'nudTxVga2SecCTune
        '
        Me.nudTxVga2SecCTune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxVga2SecCTune.Location = New System.Drawing.Point(247, 35)
        Me.nudTxVga2SecCTune.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxVga2SecCTune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxVga2SecCTune.Name = "nudTxVga2SecCTune"
        Me.nudTxVga2SecCTune.Size = New System.Drawing.Size(50, 20)
        Me.nudTxVga2SecCTune.TabIndex = 60
        Me.nudTxVga2SecCTune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxVga2SecCTune, "TX_VGA[14:12] TXVGA2_SEC_CTUNE")
        '
        'nudTxVga1PtiCTune
        '
        Me.nudTxVga1PtiCTune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxVga1PtiCTune.Location = New System.Drawing.Point(247, 41)
        Me.nudTxVga1PtiCTune.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudTxVga1PtiCTune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxVga1PtiCTune.Name = "nudTxVga1PtiCTune"
        Me.nudTxVga1PtiCTune.Size = New System.Drawing.Size(50, 20)
        Me.nudTxVga1PtiCTune.TabIndex = 61
        Me.nudTxVga1PtiCTune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxVga1PtiCTune, "TX_VGA[6:3] TXVGA1_PRI_CTUNE")
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel40)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(178, 42)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "DAC, LO"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel40
        '
        Me.TableLayoutPanel40.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel40.ColumnCount = 7
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 88.0!))
        Me.TableLayoutPanel40.Controls.Add(Me.chkTxLoVcmRange, 1, 4)
        Me.TableLayoutPanel40.Controls.Add(Me.chkTxDacVcmCmn, 1, 5)
        Me.TableLayoutPanel40.Controls.Add(Me.nudTxLoVgaCTune, 5, 7)
        Me.TableLayoutPanel40.Controls.Add(Me.nudTxLoMultCTune, 5, 6)
        Me.TableLayoutPanel40.Controls.Add(Me.nudTxLoCt4x, 5, 5)
        Me.TableLayoutPanel40.Controls.Add(Me.nudTxDacIVcm, 5, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.Label357, 0, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.Label359, 1, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.Label360, 4, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.Label361, 5, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.Label362, 0, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.Label378, 0, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.Label379, 0, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.Label380, 0, 4)
        Me.TableLayoutPanel40.Controls.Add(Me.Label381, 0, 5)
        Me.TableLayoutPanel40.Controls.Add(Me.Label383, 0, 6)
        Me.TableLayoutPanel40.Controls.Add(Me.Label522, 0, 7)
        Me.TableLayoutPanel40.Controls.Add(Me.Label538, 4, 7)
        Me.TableLayoutPanel40.Controls.Add(Me.Label539, 4, 6)
        Me.TableLayoutPanel40.Controls.Add(Me.Label544, 4, 5)
        Me.TableLayoutPanel40.Controls.Add(Me.Label545, 4, 4)
        Me.TableLayoutPanel40.Controls.Add(Me.Label546, 4, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.Label547, 4, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.Label550, 4, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.Label551, 2, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.Label552, 6, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.Label553, 2, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.Label554, 2, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.Label555, 2, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.Label556, 2, 4)
        Me.TableLayoutPanel40.Controls.Add(Me.Label557, 2, 5)
        Me.TableLayoutPanel40.Controls.Add(Me.Label558, 2, 6)
        Me.TableLayoutPanel40.Controls.Add(Me.Label559, 2, 7)
        Me.TableLayoutPanel40.Controls.Add(Me.Label562, 6, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.Label563, 6, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.Label564, 6, 3)
    End Sub

End Class
