Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.Label445.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(114, 13)
        Me.Label445.TabIndex = 54
        Me.Label445.Text = "TRX_ENABLE"
        Me.Label445.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label444
        '
        Me.Label444.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label444.Location = New System.Drawing.Point(59, 23)
        Me.Label444.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(114, 13)
        Me.Label444.TabIndex = 53
        Me.Label444.Text = "TRX_ENABLE"
        Me.Label444.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label443
        '
        Me.Label443.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label443.Location = New System.Drawing.Point(-32, 17)
        Me.Label443.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(114, 13)
        Me.Label443.TabIndex = 52
        Me.Label443.Text = "TRX_WARMUP"
        Me.Label443.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label441
        '
        Me.Label441.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label441.Location = New System.Drawing.Point(-32, 23)
        Me.Label441.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(114, 13)
        Me.Label441.TabIndex = 51
        Me.Label441.Text = "TRX_WARMUP"
        Me.Label441.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(-110, 3)
        Me.Label91.MinimumSize = New System.Drawing.Size(47, 13)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(69, 20)
        Me.Label91.TabIndex = 1
        Me.Label91.Text = "Warmup"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(-19, 3)
        Me.Label92.MinimumSize = New System.Drawing.Size(40, 13)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(69, 20)
        Me.Label92.TabIndex = 2
        Me.Label92.Text = "Enable"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label93.Location = New System.Drawing.Point(6, 59)
        Me.Label93.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(100, 20)
        Me.Label93.TabIndex = 3
        Me.Label93.Text = "TX_BIAS_WU"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label161
        '
        Me.Label161.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label161.Location = New System.Drawing.Point(97, 59)
        Me.Label161.MinimumSize = New System.Drawing.Size(75, 20)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(75, 20)
        Me.Label161.TabIndex = 14
        Me.Label161.Text = "TX_BIAS_EN"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnTxWarmupAllOn
        '
        Me.btnTxWarmupAllOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnTxWarmupAllOn.Location = New System.Drawing.Point(-103, 29)
        Me.btnTxWarmupAllOn.Name = "btnTxWarmupAllOn"
        Me.btnTxWarmupAllOn.Size = New System.Drawing.Size(55, 23)
        Me.btnTxWarmupAllOn.TabIndex = 15
        Me.btnTxWarmupAllOn.Text = "All On"
        Me.btnTxWarmupAllOn.UseVisualStyleBackColor = True
        '
        'btnTxWarmupAllOff
        '
        Me.btnTxWarmupAllOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnTxWarmupAllOff.Location = New System.Drawing.Point(-103, 14)
        Me.btnTxWarmupAllOff.Name = "btnTxWarmupAllOff"
        Me.btnTxWarmupAllOff.Size = New System.Drawing.Size(55, 23)
        Me.btnTxWarmupAllOff.TabIndex = 16
        Me.btnTxWarmupAllOff.Text = "All Off"
        Me.btnTxWarmupAllOff.UseVisualStyleBackColor = True
        '
        'btnTxEnableAllOn
        '
        Me.btnTxEnableAllOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnTxEnableAllOn.Location = New System.Drawing.Point(-12, 29)
        Me.btnTxEnableAllOn.Name = "btnTxEnableAllOn"
        Me.btnTxEnableAllOn.Size = New System.Drawing.Size(55, 23)
        Me.btnTxEnableAllOn.TabIndex = 17
        Me.btnTxEnableAllOn.Text = "All On"
        Me.btnTxEnableAllOn.UseVisualStyleBackColor = True
        '
        'btnTxEnableAllOff
        '
        Me.btnTxEnableAllOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnTxEnableAllOff.Location = New System.Drawing.Point(-12, 14)
        Me.btnTxEnableAllOff.Name = "btnTxEnableAllOff"
        Me.btnTxEnableAllOff.Size = New System.Drawing.Size(55, 23)
        Me.btnTxEnableAllOff.TabIndex = 18
        Me.btnTxEnableAllOff.Text = "All Off"
        Me.btnTxEnableAllOff.UseVisualStyleBackColor = True
        '
        'chkTxBiasWarmupEn
        '
        Me.chkTxBiasWarmupEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxBiasWarmupEn.AutoSize = True
        Me.chkTxBiasWarmupEn.Location = New System.Drawing.Point(-83, 62)
        Me.chkTxBiasWarmupEn.Name = "chkTxBiasWarmupEn"
        Me.chkTxBiasWarmupEn.Size = New System.Drawing.Size(15, 1)
        Me.chkTxBiasWarmupEn.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.chkTxBiasWarmupEn, "TRX_WARMUP[15] TX_BIAS_WU")
        Me.chkTxBiasWarmupEn.UseVisualStyleBackColor = True
        '
        'chkTxBiasEn
        '
        Me.chkTxBiasEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxBiasEn.AutoSize = True
        Me.chkTxBiasEn.Location = New System.Drawing.Point(8, 62)
        Me.chkTxBiasEn.Name = "chkTxBiasEn"
        Me.chkTxBiasEn.Size = New System.Drawing.Size(15, 1)
        Me.chkTxBiasEn.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.chkTxBiasEn, "TRX_ENABLE[15] TX_BIAS_EN")
        Me.chkTxBiasEn.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(6, 3)
        Me.Label89.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(60, 20)
        Me.Label89.TabIndex = 31
        Me.Label89.Text = "Field Name"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label262
        '
        Me.Label262.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label262.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.Location = New System.Drawing.Point(-32, 3)
        Me.Label262.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(114, 20)
        Me.Label262.TabIndex = 32
        Me.Label262.Text = "Register"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label271
        '
        Me.Label271.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(97, 3)
        Me.Label271.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(60, 20)
        Me.Label271.TabIndex = 33
        Me.Label271.Text = "Field Name"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label272
        '
        Me.Label272.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label272.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.Location = New System.Drawing.Point(59, 3)
        Me.Label272.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(114, 20)
        Me.Label272.TabIndex = 34
        Me.Label272.Text = "Register"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label273
        '
        Me.Label273.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label273.Location = New System.Drawing.Point(-32, 59)
        Me.Label273.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(114, 13)
        Me.Label273.TabIndex = 35
        Me.Label273.Text = "TRX_WARMUP"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label274
        '
        Me.Label274.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label274.Location = New System.Drawing.Point(-32, 47)
        Me.Label274.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(114, 13)
        Me.Label274.TabIndex = 36
        Me.Label274.Text = "TRX_WARMUP"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label275
        '
        Me.Label275.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label275.Location = New System.Drawing.Point(-32, 53)
        Me.Label275.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(114, 13)
        Me.Label275.TabIndex = 37
        Me.Label275.Text = "TRX_WARMUP"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label276
        '
        Me.Label276.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label276.Location = New System.Drawing.Point(-32, 41)
        Me.Label276.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(114, 13)
        Me.Label276.TabIndex = 38
        Me.Label276.Text = "TRX_WARMUP"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label277
        '
        Me.Label277.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label277.Location = New System.Drawing.Point(-32, 35)
        Me.Label277.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(114, 13)
        Me.Label277.TabIndex = 39
        Me.Label277.Text = "TRX_WARMUP"
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label278
        '
        Me.Label278.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label278.Location = New System.Drawing.Point(-32, 29)
        Me.Label278.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(114, 13)
        Me.Label278.TabIndex = 40
        Me.Label278.Text = "TRX_WARMUP"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label279
        '
        Me.Label279.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label279.Location = New System.Drawing.Point(59, 59)
        Me.Label279.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(114, 13)
        Me.Label279.TabIndex = 41
        Me.Label279.Text = "TRX_ENABLE"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label280
        '
        Me.Label280.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label280.Location = New System.Drawing.Point(59, 53)
        Me.Label280.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(114, 13)
        Me.Label280.TabIndex = 42
        Me.Label280.Text = "TRX_ENABLE"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label281
        '
        Me.Label281.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label281.Location = New System.Drawing.Point(59, 47)
        Me.Label281.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(114, 13)
        Me.Label281.TabIndex = 43
        Me.Label281.Text = "TRX_ENABLE"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label282
        '
        Me.Label282.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label282.Location = New System.Drawing.Point(59, 41)
        Me.Label282.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(114, 13)
        Me.Label282.TabIndex = 44
        Me.Label282.Text = "TRX_ENABLE"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label283
        '
        Me.Label283.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label283.Location = New System.Drawing.Point(59, 29)
        Me.Label283.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(114, 13)
        Me.Label283.TabIndex = 45
        Me.Label283.Text = "TRX_ENABLE"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label284
        '
        Me.Label284.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label284.Location = New System.Drawing.Point(59, 35)
        Me.Label284.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(114, 13)
        Me.Label284.TabIndex = 46
        Me.Label284.Text = "TRX_ENABLE"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label101.Location = New System.Drawing.Point(6, 53)
        Me.Label101.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(100, 20)
        Me.Label101.TabIndex = 8
        Me.Label101.Text = "TX_PA_WU"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label102.Location = New System.Drawing.Point(97, 53)
        Me.Label102.MinimumSize = New System.Drawing.Size(75, 20)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(75, 20)
        Me.Label102.TabIndex = 9
        Me.Label102.Text = "TX_PA_EN"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkTxPaEn
        '
        Me.chkTxPaEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxPaEn.AutoSize = True
        Me.chkTxPaEn.Location = New System.Drawing.Point(8, 56)
        Me.chkTxPaEn.Name = "chkTxPaEn"
        Me.chkTxPaEn.Size = New System.Drawing.Size(15, 1)
        Me.chkTxPaEn.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.chkTxPaEn, "TRX_ENABLE[14] TX_PA_EN")
        Me.chkTxPaEn.UseVisualStyleBackColor = True
        '
        'chkTxPaWarmupEn
        '
        Me.chkTxPaWarmupEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxPaWarmupEn.AutoSize = True
        Me.chkTxPaWarmupEn.Location = New System.Drawing.Point(-83, 56)
        Me.chkTxPaWarmupEn.Name = "chkTxPaWarmupEn"
        Me.chkTxPaWarmupEn.Size = New System.Drawing.Size(15, 1)
        Me.chkTxPaWarmupEn.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.chkTxPaWarmupEn, "TRX_WARMUP[14] TX_PA_WU")
        Me.chkTxPaWarmupEn.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label100.Location = New System.Drawing.Point(6, 47)
        Me.Label100.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(100, 20)
        Me.Label100.TabIndex = 7
        Me.Label100.Text = "TX_DRV_WU"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkTxDriverWarmupEn
        '
        Me.chkTxDriverWarmupEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxDriverWarmupEn.AutoSize = True
        Me.chkTxDriverWarmupEn.Location = New System.Drawing.Point(-83, 50)
        Me.chkTxDriverWarmupEn.Name = "chkTxDriverWarmupEn"
        Me.chkTxDriverWarmupEn.Size = New System.Drawing.Size(15, 1)
        Me.chkTxDriverWarmupEn.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.chkTxDriverWarmupEn, "TRX_WARMUP[13] TX_DRV_WU")
        Me.chkTxDriverWarmupEn.UseVisualStyleBackColor = True
        '
        'Label158
        '
        Me.Label158.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label158.Location = New System.Drawing.Point(97, 47)
        Me.Label158.MinimumSize = New System.Drawing.Size(75, 20)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(75, 20)
        Me.Label158.TabIndex = 11
        Me.Label158.Text = "TX_DRV_EN"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkTxDriverEn
        '
        Me.chkTxDriverEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxDriverEn.AutoSize = True
        Me.chkTxDriverEn.Location = New System.Drawing.Point(8, 50)
        Me.chkTxDriverEn.Name = "chkTxDriverEn"
        Me.chkTxDriverEn.Size = New System.Drawing.Size(15, 1)
        Me.chkTxDriverEn.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.chkTxDriverEn, "TRX_ENABLE[13] TX_DRV_EN")
        Me.chkTxDriverEn.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label99.Location = New System.Drawing.Point(6, 29)
        Me.Label99.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(100, 20)
        Me.Label99.TabIndex = 6
        Me.Label99.Text = "TXVGA_BIAS_WU"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label96.Location = New System.Drawing.Point(6, 41)
        Me.Label96.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(100, 20)
        Me.Label96.TabIndex = 5
        Me.Label96.Text = "TX_MXR_WU"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkTxMixerWarmupEn
        '
        Me.chkTxMixerWarmupEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxMixerWarmupEn.AutoSize = True
        Me.chkTxMixerWarmupEn.Location = New System.Drawing.Point(-83, 44)
        Me.chkTxMixerWarmupEn.Name = "chkTxMixerWarmupEn"
        Me.chkTxMixerWarmupEn.Size = New System.Drawing.Size(15, 1)
        Me.chkTxMixerWarmupEn.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.chkTxMixerWarmupEn, "TRX_WARMUP[12] TX_MXR_WU")
        Me.chkTxMixerWarmupEn.UseVisualStyleBackColor = True
        '
        'Label159
        '
        Me.Label159.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label159.Location = New System.Drawing.Point(97, 41)
        Me.Label159.MinimumSize = New System.Drawing.Size(75, 20)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(75, 20)
        Me.Label159.TabIndex = 12
        Me.Label159.Text = "TX_MXR_EN"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkTxMixerEn
        '
        Me.chkTxMixerEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxMixerEn.AutoSize = True
        Me.chkTxMixerEn.Location = New System.Drawing.Point(8, 44)
        Me.chkTxMixerEn.Name = "chkTxMixerEn"
        Me.chkTxMixerEn.Size = New System.Drawing.Size(15, 1)
        Me.chkTxMixerEn.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.chkTxMixerEn, "TRX_ENABLE[12] TX_MXR_EN")
        Me.chkTxMixerEn.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Me.Label95.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label95.Location = New System.Drawing.Point(6, 35)
        Me.Label95.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(100, 20)
        Me.Label95.TabIndex = 4
        Me.Label95.Text = "TX_LO_DRV_WU"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkTxVgaBiasWarmupEn
        '
        Me.chkTxVgaBiasWarmupEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxVgaBiasWarmupEn.AutoSize = True
        Me.chkTxVgaBiasWarmupEn.Location = New System.Drawing.Point(-83, 32)
        Me.chkTxVgaBiasWarmupEn.Name = "chkTxVgaBiasWarmupEn"
        Me.chkTxVgaBiasWarmupEn.Size = New System.Drawing.Size(15, 1)
        Me.chkTxVgaBiasWarmupEn.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.chkTxVgaBiasWarmupEn, "TRX_WARMUP[10] TXVGA_BIAS_WU")
        Me.chkTxVgaBiasWarmupEn.UseVisualStyleBackColor = True
        '
        'chkTxLoDriverWarmupEn
        '
        Me.chkTxLoDriverWarmupEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxLoDriverWarmupEn.AutoSize = True
        Me.chkTxLoDriverWarmupEn.Location = New System.Drawing.Point(-83, 38)
        Me.chkTxLoDriverWarmupEn.Name = "chkTxLoDriverWarmupEn"
        Me.chkTxLoDriverWarmupEn.Size = New System.Drawing.Size(15, 1)
        Me.chkTxLoDriverWarmupEn.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.chkTxLoDriverWarmupEn, "TRX_WARMUP[11] TX_LO_DRV_WU")
        Me.chkTxLoDriverWarmupEn.UseVisualStyleBackColor = True
        '
        'Label160
        '
        Me.Label160.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label160.Location = New System.Drawing.Point(97, 35)
        Me.Label160.MinimumSize = New System.Drawing.Size(75, 20)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(75, 20)
        Me.Label160.TabIndex = 13
        Me.Label160.Text = "TX_LO_DRV_EN"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkTxVgaBiasEn
        '
        Me.chkTxVgaBiasEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxVgaBiasEn.AutoSize = True
        Me.chkTxVgaBiasEn.Location = New System.Drawing.Point(8, 32)
        Me.chkTxVgaBiasEn.Name = "chkTxVgaBiasEn"
        Me.chkTxVgaBiasEn.Size = New System.Drawing.Size(15, 1)
        Me.chkTxVgaBiasEn.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.chkTxVgaBiasEn, "TRX_ENABLE[10] TXVGA_BIAS_EN")
        Me.chkTxVgaBiasEn.UseVisualStyleBackColor = True
        '
        'chkTxLoDriverEn
        '
        Me.chkTxLoDriverEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxLoDriverEn.AutoSize = True
        Me.chkTxLoDriverEn.Location = New System.Drawing.Point(8, 38)
        Me.chkTxLoDriverEn.Name = "chkTxLoDriverEn"
        Me.chkTxLoDriverEn.Size = New System.Drawing.Size(15, 1)
        Me.chkTxLoDriverEn.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.chkTxLoDriverEn, "TRX_ENABLE[11] TX_LO_DRV_EN")
        Me.chkTxLoDriverEn.UseVisualStyleBackColor = True
        '
        'Label157
        '
        Me.Label157.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label157.Location = New System.Drawing.Point(97, 29)
        Me.Label157.MinimumSize = New System.Drawing.Size(75, 20)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(75, 20)
        Me.Label157.TabIndex = 10
        Me.Label157.Text = "TXVGA_BIAS_EN"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label422
        '
        Me.Label422.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label422.Location = New System.Drawing.Point(6, 23)
        Me.Label422.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(100, 20)
        Me.Label422.TabIndex = 47
        Me.Label422.Text = "TXVGA2_WU"
        Me.Label422.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label434
        '
        Me.Label434.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label434.Location = New System.Drawing.Point(97, 23)
        Me.Label434.MinimumSize = New System.Drawing.Size(75, 20)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(75, 20)
        Me.Label434.TabIndex = 49
        Me.Label434.Text = "TXVGA2_EN"
        Me.Label434.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label431
        '
        Me.Label431.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label431.Location = New System.Drawing.Point(6, 17)
        Me.Label431.MinimumSize = New System.Drawing.Size(100, 20)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(100, 20)
        Me.Label431.TabIndex = 48
        Me.Label431.Text = "TXVGA1_WU"
        Me.Label431.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label440
        '
        Me.Label440.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label440.Location = New System.Drawing.Point(97, 17)
        Me.Label440.MinimumSize = New System.Drawing.Size(75, 20)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(75, 20)
        Me.Label440.TabIndex = 50
        Me.Label440.Text = "TXVGA1_EN"
        Me.Label440.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkTxVga2WarmupEn
        '
        Me.chkTxVga2WarmupEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxVga2WarmupEn.AutoSize = True
        Me.chkTxVga2WarmupEn.Location = New System.Drawing.Point(-83, 26)
        Me.chkTxVga2WarmupEn.Name = "chkTxVga2WarmupEn"
        Me.chkTxVga2WarmupEn.Size = New System.Drawing.Size(15, 1)
        Me.chkTxVga2WarmupEn.TabIndex = 55
        Me.ToolTip1.SetToolTip(Me.chkTxVga2WarmupEn, "TRX_WARMUP[9] TXVGA2_WU")
        Me.chkTxVga2WarmupEn.UseVisualStyleBackColor = True
        '
        'chkTxVga1WarmupEn
        '
        Me.chkTxVga1WarmupEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxVga1WarmupEn.AutoSize = True
        Me.chkTxVga1WarmupEn.Location = New System.Drawing.Point(-83, 20)
        Me.chkTxVga1WarmupEn.Name = "chkTxVga1WarmupEn"
        Me.chkTxVga1WarmupEn.Size = New System.Drawing.Size(15, 1)
        Me.chkTxVga1WarmupEn.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.chkTxVga1WarmupEn, "TRX_WARMUP[8] TXVGA1_WU")
        Me.chkTxVga1WarmupEn.UseVisualStyleBackColor = True
        '
        'chkTxVga2En
        '
        Me.chkTxVga2En.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxVga2En.AutoSize = True
        Me.chkTxVga2En.Location = New System.Drawing.Point(8, 26)
        Me.chkTxVga2En.Name = "chkTxVga2En"
        Me.chkTxVga2En.Size = New System.Drawing.Size(15, 1)
        Me.chkTxVga2En.TabIndex = 57
        Me.ToolTip1.SetToolTip(Me.chkTxVga2En, "TRX_ENABLE[9] TXVGA2_EN")
        Me.chkTxVga2En.UseVisualStyleBackColor = True
        '
        'chkTxVga1En
        '
        Me.chkTxVga1En.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxVga1En.AutoSize = True
        Me.chkTxVga1En.Location = New System.Drawing.Point(8, 20)
        Me.chkTxVga1En.Name = "chkTxVga1En"
        Me.chkTxVga1En.Size = New System.Drawing.Size(15, 1)
        Me.chkTxVga1En.TabIndex = 58
        Me.ToolTip1.SetToolTip(Me.chkTxVga1En, "TRX_ENABLE[8] TXVGA1_EN")
        Me.chkTxVga1En.UseVisualStyleBackColor = True
        '
        'tabTxVgaFeSet
        '
        Me.tabTxVgaFeSet.BackColor = System.Drawing.Color.White
        Me.tabTxVgaFeSet.Controls.Add(Me.TableLayoutPanel19)
        Me.tabTxVgaFeSet.Location = New System.Drawing.Point(4, 22)
        Me.tabTxVgaFeSet.Margin = New System.Windows.Forms.Padding(0)
        Me.tabTxVgaFeSet.Name = "tabTxVgaFeSet"
        Me.tabTxVgaFeSet.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTxVgaFeSet.Size = New System.Drawing.Size(192, 74)
        Me.tabTxVgaFeSet.TabIndex = 1
        Me.tabTxVgaFeSet.Text = "VGA / Front End"
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel19.ColumnCount = 4
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 175.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.Label162, 3, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.trkTxVgaVga1RTune, 1, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.Label166, 0, 9)
        Me.TableLayoutPanel19.Controls.Add(Me.Label220, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label222, 3, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label225, 3, 7)
        Me.TableLayoutPanel19.Controls.Add(Me.Label228, 3, 9)
        Me.TableLayoutPanel19.Controls.Add(Me.Label232, 2, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label233, 2, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.Label234, 2, 7)
        Me.TableLayoutPanel19.Controls.Add(Me.Label235, 2, 6)
        Me.TableLayoutPanel19.Controls.Add(Me.Label236, 2, 8)
        Me.TableLayoutPanel19.Controls.Add(Me.Label238, 2, 9)
        Me.TableLayoutPanel19.Controls.Add(Me.chkTxVgaVgaSw3p5, 1, 9)
        Me.TableLayoutPanel19.Controls.Add(Me.Label152, 1, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label219, 0, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.trkTxFeVga2Bias, 1, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.Label241, 2, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.Label231, 3, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.Label218, 0, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.trkTxFeVga1Bias, 1, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.Label240, 2, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.Label230, 3, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.Label64, 2, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.Label75, 2, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.chkTxFeVga2PtPt2, 1, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.Label77, 0, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.Label109, 3, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.Label384, 3, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label108, 0, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.Label387, 0, 6)
        Me.TableLayoutPanel19.Controls.Add(Me.chkTxVgaVga1PtPt2, 1, 6)
        Me.TableLayoutPanel19.Controls.Add(Me.Label163, 0, 7)
        Me.TableLayoutPanel19.Controls.Add(Me.trkTxVgaVga2Ctrl, 1, 7)
        Me.TableLayoutPanel19.Controls.Add(Me.Label90, 0, 8)
        Me.TableLayoutPanel19.Controls.Add(Me.trkTxVgaVga1Ctrl, 1, 8)
        Me.TableLayoutPanel19.Controls.Add(Me.Label165, 0, 10)
        Me.TableLayoutPanel19.Controls.Add(Me.chkTxVgaVgaSw0p25, 1, 10)
        Me.TableLayoutPanel19.Controls.Add(Me.Label237, 2, 10)
        Me.TableLayoutPanel19.Controls.Add(Me.Label227, 3, 10)
        Me.TableLayoutPanel19.Controls.Add(Me.Label223, 3, 8)
        Me.TableLayoutPanel19.Controls.Add(Me.Label164, 3, 6)
        Me.TableLayoutPanel19.Controls.Add(Me.trkTxFeRfVgaGain, 1, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label458, 0, 1)
        Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel19.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 11
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(186, 68)
        Me.TableLayoutPanel19.TabIndex = 0
        '
        'Label162
        '
        Me.Label162.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label162.Location = New System.Drawing.Point(-14, 42)
        Me.Label162.MinimumSize = New System.Drawing.Size(148, 13)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(194, 13)
        Me.Label162.TabIndex = 134
        Me.Label162.Text = "TX VGA1 Resistance Setting"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trkTxVgaVga1RTune
        '
        Me.trkTxVgaVga1RTune.ChangeIncrement = 1
        Me.trkTxVgaVga1RTune.ChangeLarge = 4
        Me.trkTxVgaVga1RTune.ChangeSmall = 1
        Me.trkTxVgaVga1RTune.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkTxVgaVga1RTune.Location = New System.Drawing.Point(181, 42)
        Me.trkTxVgaVga1RTune.Margin = New System.Windows.Forms.Padding(0)
        Me.trkTxVgaVga1RTune.maxValue = 7
        Me.trkTxVgaVga1RTune.MinimumSize = New System.Drawing.Size(150, 35)
        Me.trkTxVgaVga1RTune.minValue = 0
        Me.trkTxVgaVga1RTune.Name = "trkTxVgaVga1RTune"
        Me.trkTxVgaVga1RTune.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkTxVgaVga1RTune.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkTxVgaVga1RTune.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkTxVgaVga1RTune.Size = New System.Drawing.Size(150, 35)
        Me.trkTxVgaVga1RTune.SkippedValues = Nothing
        Me.trkTxVgaVga1RTune.SkipValues = False
        Me.trkTxVgaVga1RTune.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkTxVgaVga1RTune.TabIndex = 133
        Me.trkTxVgaVga1RTune.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkTxVgaVga1RTune.TextBoxDataType = F5701.calneTia.eTextBoxDataType.[Int]
        Me.trkTxVgaVga1RTune.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkTxVgaVga1RTune.textBoxForeColor = System.Drawing.Color.Black
        Me.trkTxVgaVga1RTune.textBoxformatString = ""
        Me.trkTxVgaVga1RTune.textBoxName = Nothing
        Me.trkTxVgaVga1RTune.TextBoxSize = New System.Drawing.Size(34, 20)
        Me.trkTxVgaVga1RTune.textBoxStringPrepend = ""
        Me.trkTxVgaVga1RTune.TickInterval = 1
        Me.trkTxVgaVga1RTune.TickOffset = 3
        Me.trkTxVgaVga1RTune.TickThickness = CType(1, Single)
        Me.trkTxVgaVga1RTune.TickType = F5701.gTrackBar.eTickType.Down_Left
        Me.trkTxVgaVga1RTune.TickWidth = 7
        Me.ToolTip1.SetToolTip(Me.trkTxVgaVga1RTune, "TX_VGA_SET[15:13] TXVGA1_RTUNE")
        Me.trkTxVgaVga1RTune.ToolTipHints = ""
        Me.trkTxVgaVga1RTune.Value = 0
        Me.trkTxVgaVga1RTune.ValueDivisior = F5701.gTrackBar.eValueDivisor.e1
        '
        'Label166
        '
        Me.Label166.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label166.Location = New System.Drawing.Point(6, 58)
        Me.Label166.MinimumSize = New System.Drawing.Size(129, 13)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(169, 13)
        Me.Label166.TabIndex = 14
        Me.Label166.Text = "TXVGA_SW_3p5"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label220
        '
        Me.Label220.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(6, 3)
        Me.Label220.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(169, 20)
        Me.Label220.TabIndex = 19
        Me.Label220.Text = "Field Name"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label222
        '
        Me.Label222.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(-14, 3)
        Me.Label222.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(194, 20)
        Me.Label222.TabIndex = 21
        Me.Label222.Text = "Description"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label225
        '
        Me.Label225.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label225.Location = New System.Drawing.Point(-14, 50)
        Me.Label225.MinimumSize = New System.Drawing.Size(154, 13)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(194, 13)
        Me.Label225.TabIndex = 24
        Me.Label225.Text = "TX VGA2 Amplifier Gain Setting"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label228
        '
        Me.Label228.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label228.Location = New System.Drawing.Point(-14, 58)
        Me.Label228.MinimumSize = New System.Drawing.Size(135, 13)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(194, 13)
        Me.Label228.TabIndex = 27
        Me.Label228.Text = "Removes 3.5dB Attenuator"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label232
        '
        Me.Label232.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(-117, 3)
        Me.Label232.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(94, 20)
        Me.Label232.TabIndex = 31
        Me.Label232.Text = "Register"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label233
        '
        Me.Label233.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label233.Location = New System.Drawing.Point(-117, 42)
        Me.Label233.MinimumSize = New System.Drawing.Size(76, 13)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(94, 13)
        Me.Label233.TabIndex = 32
        Me.Label233.Text = "TX_VGA_SET"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label234
        '
        Me.Label234.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label234.Location = New System.Drawing.Point(-117, 50)
        Me.Label234.MinimumSize = New System.Drawing.Size(76, 13)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(94, 13)
        Me.Label234.TabIndex = 33
        Me.Label234.Text = "TX_VGA_SET"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label235
        '
        Me.Label235.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label235.Location = New System.Drawing.Point(-117, 46)
        Me.Label235.MinimumSize = New System.Drawing.Size(76, 13)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(94, 13)
        Me.Label235.TabIndex = 34
        Me.Label235.Text = "TX_VGA_SET"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label236
        '
        Me.Label236.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label236.Location = New System.Drawing.Point(-117, 54)
        Me.Label236.MinimumSize = New System.Drawing.Size(76, 13)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(94, 13)
        Me.Label236.TabIndex = 35
        Me.Label236.Text = "TX_VGA_SET"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label238
        '
        Me.Label238.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label238.Location = New System.Drawing.Point(-117, 58)
        Me.Label238.MinimumSize = New System.Drawing.Size(76, 13)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(94, 13)
        Me.Label238.TabIndex = 37
        Me.Label238.Text = "TX_VGA_SET"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkTxVgaVgaSw3p5
        '
        Me.chkTxVgaVgaSw3p5.Checked = False
        Me.chkTxVgaVgaSw3p5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkTxVgaVgaSw3p5.Inverted = False
        Me.chkTxVgaVgaSw3p5.Location = New System.Drawing.Point(184, 61)
        Me.chkTxVgaVgaSw3p5.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkTxVgaVgaSw3p5.Name = "chkTxVgaVgaSw3p5"
        Me.chkTxVgaVgaSw3p5.SeparateLabel = True
        Me.chkTxVgaVgaSw3p5.Size = New System.Drawing.Size(50, 30)
        Me.chkTxVgaVgaSw3p5.TabIndex = 44
        Me.chkTxVgaVgaSw3p5.TextCheckbox = ""
        Me.chkTxVgaVgaSw3p5.TextChecked = "Atten Disabled (High Gain)"
        Me.chkTxVgaVgaSw3p5.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkTxVgaVgaSw3p5.TextUnchecked = "Atten Enabled (Low Gain)"
        Me.ToolTip1.SetToolTip(Me.chkTxVgaVgaSw3p5, "TX_VGA_SET[1] TXVGA_SW_3p5")
        Me.chkTxVgaVgaSw3p5.ToolTipCheckBoxHint = ""
        Me.chkTxVgaVgaSw3p5.ToolTipHints = ""
        '
        'Label152
        '
        Me.Label152.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(184, 3)
        Me.Label152.MinimumSize = New System.Drawing.Size(1, 13)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(1, 20)
        Me.Label152.TabIndex = 45
        Me.Label152.Text = "Control"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label219
        '
        Me.Label219.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label219.Location = New System.Drawing.Point(6, 34)
        Me.Label219.MinimumSize = New System.Drawing.Size(75, 13)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(169, 13)
        Me.Label219.TabIndex = 17
        Me.Label219.Text = "TXVGA2_BIAS"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trkTxFeVga2Bias
        '
        Me.trkTxFeVga2Bias.ChangeIncrement = 1
        Me.trkTxFeVga2Bias.ChangeLarge = 4
        Me.trkTxFeVga2Bias.ChangeSmall = 1
        Me.trkTxFeVga2Bias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkTxFeVga2Bias.Location = New System.Drawing.Point(181, 34)
        Me.trkTxFeVga2Bias.Margin = New System.Windows.Forms.Padding(0)
        Me.trkTxFeVga2Bias.maxValue = 7
        Me.trkTxFeVga2Bias.MinimumSize = New System.Drawing.Size(150, 35)
        Me.trkTxFeVga2Bias.minValue = 0
        Me.trkTxFeVga2Bias.Name = "trkTxFeVga2Bias"
        Me.trkTxFeVga2Bias.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkTxFeVga2Bias.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkTxFeVga2Bias.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkTxFeVga2Bias.Size = New System.Drawing.Size(150, 35)
        Me.trkTxFeVga2Bias.SkippedValues = Nothing
        Me.trkTxFeVga2Bias.SkipValues = False
        Me.trkTxFeVga2Bias.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkTxFeVga2Bias.TabIndex = 4
        Me.trkTxFeVga2Bias.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkTxFeVga2Bias.TextBoxDataType = F5701.calneTia.eTextBoxDataType.[Int]
        Me.trkTxFeVga2Bias.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkTxFeVga2Bias.textBoxForeColor = System.Drawing.Color.Black
        Me.trkTxFeVga2Bias.textBoxformatString = ""
        Me.trkTxFeVga2Bias.textBoxName = Nothing
        Me.trkTxFeVga2Bias.TextBoxSize = New System.Drawing.Size(34, 20)
        Me.trkTxFeVga2Bias.textBoxStringPrepend = ""
        Me.trkTxFeVga2Bias.TickInterval = 1
        Me.trkTxFeVga2Bias.TickOffset = 3
        Me.trkTxFeVga2Bias.TickThickness = CType(1, Single)
        Me.trkTxFeVga2Bias.TickType = F5701.gTrackBar.eTickType.Down_Left
        Me.trkTxFeVga2Bias.TickWidth = 7
        Me.ToolTip1.SetToolTip(Me.trkTxFeVga2Bias, "TX_FE_SET[6:4] TXVGA2_BIAS")
        Me.trkTxFeVga2Bias.ToolTipHints = ""
        Me.trkTxFeVga2Bias.Value = 0
        Me.trkTxFeVga2Bias.ValueDivisior = F5701.gTrackBar.eValueDivisor.e1
        '
        'Label241
        '
        Me.Label241.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label241.Location = New System.Drawing.Point(-117, 34)
        Me.Label241.MinimumSize = New System.Drawing.Size(67, 13)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(94, 13)
        Me.Label241.TabIndex = 40
        Me.Label241.Text = "TX_FE_SET"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label231
        '
        Me.Label231.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label231.Location = New System.Drawing.Point(-14, 34)
        Me.Label231.MinimumSize = New System.Drawing.Size(148, 13)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(194, 13)
        Me.Label231.TabIndex = 30
        Me.Label231.Text = "TX VGA2 Bias Current Setting"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label218
        '
        Me.Label218.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label218.Location = New System.Drawing.Point(6, 38)
        Me.Label218.MinimumSize = New System.Drawing.Size(75, 13)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(169, 13)
        Me.Label218.TabIndex = 16
        Me.Label218.Text = "TXVGA1_BIAS"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trkTxFeVga1Bias
        '
        Me.trkTxFeVga1Bias.ChangeIncrement = 1
        Me.trkTxFeVga1Bias.ChangeLarge = 4
        Me.trkTxFeVga1Bias.ChangeSmall = 1
        Me.trkTxFeVga1Bias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkTxFeVga1Bias.Location = New System.Drawing.Point(181, 38)
        Me.trkTxFeVga1Bias.Margin = New System.Windows.Forms.Padding(0)
        Me.trkTxFeVga1Bias.maxValue = 15
        Me.trkTxFeVga1Bias.MinimumSize = New System.Drawing.Size(150, 35)
        Me.trkTxFeVga1Bias.minValue = 0
        Me.trkTxFeVga1Bias.Name = "trkTxFeVga1Bias"
        Me.trkTxFeVga1Bias.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkTxFeVga1Bias.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkTxFeVga1Bias.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkTxFeVga1Bias.Size = New System.Drawing.Size(150, 35)
        Me.trkTxFeVga1Bias.SkippedValues = Nothing
        Me.trkTxFeVga1Bias.SkipValues = False
        Me.trkTxFeVga1Bias.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkTxFeVga1Bias.TabIndex = 3
        Me.trkTxFeVga1Bias.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkTxFeVga1Bias.TextBoxDataType = F5701.calneTia.eTextBoxDataType.[Int]
        Me.trkTxFeVga1Bias.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkTxFeVga1Bias.textBoxForeColor = System.Drawing.Color.Black
        Me.trkTxFeVga1Bias.textBoxformatString = ""
        Me.trkTxFeVga1Bias.textBoxName = Nothing
        Me.trkTxFeVga1Bias.TextBoxSize = New System.Drawing.Size(34, 20)
        Me.trkTxFeVga1Bias.textBoxStringPrepend = ""
        Me.trkTxFeVga1Bias.TickInterval = 2
        Me.trkTxFeVga1Bias.TickOffset = 3
        Me.trkTxFeVga1Bias.TickThickness = CType(1, Single)
        Me.trkTxFeVga1Bias.TickType = F5701.gTrackBar.eTickType.Down_Left
        Me.trkTxFeVga1Bias.TickWidth = 7
        Me.ToolTip1.SetToolTip(Me.trkTxFeVga1Bias, "TX_FE_SET[3:0] TXVGA1_BIAS")
        Me.trkTxFeVga1Bias.ToolTipHints = ""
        Me.trkTxFeVga1Bias.Value = 0
        Me.trkTxFeVga1Bias.ValueDivisior = F5701.gTrackBar.eValueDivisor.e1
        '
        'Label240
        '
        Me.Label240.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label240.Location = New System.Drawing.Point(-117, 38)
        Me.Label240.MinimumSize = New System.Drawing.Size(70, 13)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(94, 13)
        Me.Label240.TabIndex = 39
        Me.Label240.Text = "TX_FE_SET "
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label230
        '
        Me.Label230.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label230.Location = New System.Drawing.Point(-14, 38)
        Me.Label230.MinimumSize = New System.Drawing.Size(148, 13)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(194, 13)
        Me.Label230.TabIndex = 29
        Me.Label230.Text = "TX VGA1 Bias Current Setting"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label64.Location = New System.Drawing.Point(-117, 30)
        Me.Label64.MinimumSize = New System.Drawing.Size(67, 13)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(94, 13)
        Me.Label64.TabIndex = 46
        Me.Label64.Text = "TX_FE_SET"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label75.Location = New System.Drawing.Point(-117, 26)
        Me.Label75.MinimumSize = New System.Drawing.Size(67, 13)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(94, 13)
        Me.Label75.TabIndex = 47
        Me.Label75.Text = "TX_FE_SET"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkTxFeVga2PtPt2
        '
        Me.chkTxFeVga2PtPt2.Checked = False
        Me.chkTxFeVga2PtPt2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkTxFeVga2PtPt2.Inverted = False
        Me.chkTxFeVga2PtPt2.Location = New System.Drawing.Point(181, 32)
        Me.chkTxFeVga2PtPt2.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.chkTxFeVga2PtPt2.MinimumSize = New System.Drawing.Size(140, 30)
        Me.chkTxFeVga2PtPt2.Name = "chkTxFeVga2PtPt2"
        Me.chkTxFeVga2PtPt2.SeparateLabel = True
        Me.chkTxFeVga2PtPt2.Size = New System.Drawing.Size(140, 30)
        Me.chkTxFeVga2PtPt2.TabIndex = 124
        Me.chkTxFeVga2PtPt2.TextCheckbox = ""
        Me.chkTxFeVga2PtPt2.TextChecked = "PTAT^2"
        Me.chkTxFeVga2PtPt2.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkTxFeVga2PtPt2.TextUnchecked = "PTAT"
        Me.ToolTip1.SetToolTip(Me.chkTxFeVga2PtPt2, "TX_FE_SET[12] TXVGA1_PT_PT2")
        Me.chkTxFeVga2PtPt2.ToolTipCheckBoxHint = "TX_FE_SET[12] TXVGA1_PT_PT2"
        Me.chkTxFeVga2PtPt2.ToolTipHints = "TX_FE_SET[12] TXVGA1_PT_PT2"
        '
        'Label77
        '
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label77.Location = New System.Drawing.Point(6, 30)
        Me.Label77.MinimumSize = New System.Drawing.Size(75, 13)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(169, 13)
        Me.Label77.TabIndex = 127
        Me.Label77.Text = "TXVGA2_PT_PT2"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Me.Label109.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label109.Location = New System.Drawing.Point(-14, 30)
        Me.Label109.MinimumSize = New System.Drawing.Size(148, 13)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(194, 13)
        Me.Label109.TabIndex = 129
        Me.Label109.Text = "TX VGA2 PTAT / PTAT^2 Setting"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label384
        '
        Me.Label384.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label384.Location = New System.Drawing.Point(-14, 26)
        Me.Label384.MinimumSize = New System.Drawing.Size(148, 13)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(194, 13)
        Me.Label384.TabIndex = 130
        Me.Label384.Text = "TX RFVGA Gain Setting"
        Me.Label384.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label108.Location = New System.Drawing.Point(6, 42)
        Me.Label108.MinimumSize = New System.Drawing.Size(75, 13)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(169, 13)
        Me.Label108.TabIndex = 128
        Me.Label108.Text = "TXVGA1_RTUNE"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label387
        '
        Me.Label387.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label387.Location = New System.Drawing.Point(6, 46)
        Me.Label387.MinimumSize = New System.Drawing.Size(75, 13)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(169, 13)
        Me.Label387.TabIndex = 131
        Me.Label387.Text = "TXVGA1_PT_PT2"
        Me.Label387.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkTxVgaVga1PtPt2
        '
        Me.chkTxVgaVga1PtPt2.Checked = False
        Me.chkTxVgaVga1PtPt2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkTxVgaVga1PtPt2.Inverted = False
        Me.chkTxVgaVga1PtPt2.Location = New System.Drawing.Point(181, 48)
        Me.chkTxVgaVga1PtPt2.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.chkTxVgaVga1PtPt2.MinimumSize = New System.Drawing.Size(140, 30)
        Me.chkTxVgaVga1PtPt2.Name = "chkTxVgaVga1PtPt2"
        Me.chkTxVgaVga1PtPt2.SeparateLabel = True
        Me.chkTxVgaVga1PtPt2.Size = New System.Drawing.Size(140, 30)
        Me.chkTxVgaVga1PtPt2.TabIndex = 125
        Me.chkTxVgaVga1PtPt2.TextCheckbox = ""
        Me.chkTxVgaVga1PtPt2.TextChecked = "PTAT^2"
        Me.chkTxVgaVga1PtPt2.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkTxVgaVga1PtPt2.TextUnchecked = "PTAT"
        Me.ToolTip1.SetToolTip(Me.chkTxVgaVga1PtPt2, "TX_VGA_SET[12] TXVGA1_PT_PT2")
        Me.chkTxVgaVga1PtPt2.ToolTipCheckBoxHint = ""
        Me.chkTxVgaVga1PtPt2.ToolTipHints = ""
        '
        'Label163
        '
        Me.Label163.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label163.Location = New System.Drawing.Point(6, 50)
        Me.Label163.MinimumSize = New System.Drawing.Size(113, 13)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(169, 13)
        Me.Label163.TabIndex = 11
        Me.Label163.Text = "TXVGA2_CTRL"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trkTxVgaVga2Ctrl
        '
        Me.trkTxVgaVga2Ctrl.ChangeIncrement = 1
        Me.trkTxVgaVga2Ctrl.ChangeLarge = 4
        Me.trkTxVgaVga2Ctrl.ChangeSmall = 1
        Me.trkTxVgaVga2Ctrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkTxVgaVga2Ctrl.Location = New System.Drawing.Point(181, 50)
        Me.trkTxVgaVga2Ctrl.Margin = New System.Windows.Forms.Padding(0)
        Me.trkTxVgaVga2Ctrl.maxValue = 31
        Me.trkTxVgaVga2Ctrl.MinimumSize = New System.Drawing.Size(150, 35)
        Me.trkTxVgaVga2Ctrl.minValue = 0
        Me.trkTxVgaVga2Ctrl.Name = "trkTxVgaVga2Ctrl"
        Me.trkTxVgaVga2Ctrl.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkTxVgaVga2Ctrl.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkTxVgaVga2Ctrl.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
    End Sub

End Class
