Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.Label344.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label344.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.Location = New System.Drawing.Point(6, 3)
        Me.Label344.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(114, 20)
        Me.Label344.TabIndex = 0
        Me.Label344.Text = "Field Name"
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label345
        Me.Label345.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label345.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.Location = New System.Drawing.Point(129, 3)
        Me.Label345.MinimumSize = New System.Drawing.Size(40, 13)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(40, 20)
        Me.Label345.TabIndex = 1
        Me.Label345.Text = "Control"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label346
        Me.Label346.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label346.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.Location = New System.Drawing.Point(138, 3)
        Me.Label346.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(127, 20)
        Me.Label346.TabIndex = 2
        Me.Label346.Text = "Field Name"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label347
        Me.Label347.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label347.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.Location = New System.Drawing.Point(274, 3)
        Me.Label347.MinimumSize = New System.Drawing.Size(1, 13)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(1, 20)
        Me.Label347.TabIndex = 3
        Me.Label347.Text = "Control"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label348
        Me.Label348.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label348.Location = New System.Drawing.Point(6, 26)
        Me.Label348.MinimumSize = New System.Drawing.Size(57, 13)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(114, 13)
        Me.Label348.TabIndex = 4
        Me.Label348.Text = "RX_BALUN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CTUNE"
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label349
        Me.Label349.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label349.Location = New System.Drawing.Point(6, 29)
        Me.Label349.MinimumSize = New System.Drawing.Size(62, 13)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(114, 13)
        Me.Label349.TabIndex = 5
        Me.Label349.Text = "RX_LNA1_CTUNE"
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label365
        Me.Label365.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label365.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.Location = New System.Drawing.Point(34, 3)
        Me.Label365.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(89, 20)
        Me.Label365.TabIndex = 23
        Me.Label365.Text = "Register"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label366
        Me.Label366.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label366.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.Location = New System.Drawing.Point(94, 3)
        Me.Label366.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(79, 20)
        Me.Label366.TabIndex = 24
        Me.Label366.Text = "Register"
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'nudRxLna1Ctune
        Me.nudRxLna1Ctune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLna1Ctune.Location = New System.Drawing.Point(129, 32)
        Me.nudRxLna1Ctune.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudRxLna1Ctune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxLna1Ctune.Name = "nudRxLna1Ctune"
        Me.nudRxLna1Ctune.Size = New System.Drawing.Size(50, 20)
        Me.nudRxLna1Ctune.TabIndex = 45
        Me.nudRxLna1Ctune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLna1Ctune, "RX_LNA1_BIAS[13:12] RX_LNA1_CTUNE")
        'Label352
        Me.Label352.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label352.Location = New System.Drawing.Point(6, 41)
        Me.Label352.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(114, 13)
        Me.Label352.TabIndex = 8
        Me.Label352.Text = "RX_DAC_VCM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RANGE"
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label371
        Me.Label371.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label371.Location = New System.Drawing.Point(34, 41)
        Me.Label371.MinimumSize = New System.Drawing.Size(71, 13)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(89, 13)
        Me.Label371.TabIndex = 29
        Me.Label371.Text = "RX_MIX_DAC"
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'nudRxLna2Rtune
        Me.nudRxLna2Rtune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLna2Rtune.Location = New System.Drawing.Point(129, 41)
        Me.nudRxLna2Rtune.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudRxLna2Rtune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxLna2Rtune.Name = "nudRxLna2Rtune"
        Me.nudRxLna2Rtune.Size = New System.Drawing.Size(50, 20)
        Me.nudRxLna2Rtune.TabIndex = 46
        Me.nudRxLna2Rtune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLna2Rtune, "RX_LNA2_BIAS[6:5] RX_LNA2_RTUNE")
        'Label80
        Me.Label80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label80.Location = New System.Drawing.Point(34, 29)
        Me.Label80.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(90, 20)
        Me.Label80.TabIndex = 79
        Me.Label80.Text = "RX_LNA1_BIAS"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label368
        Me.Label368.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label368.Location = New System.Drawing.Point(34, 32)
        Me.Label368.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(90, 20)
        Me.Label368.TabIndex = 80
        Me.Label368.Text = "RX_LNA1_BIAS"
        Me.Label368.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'nudRxLna1Rtune
        Me.nudRxLna1Rtune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLna1Rtune.Location = New System.Drawing.Point(129, 35)
        Me.nudRxLna1Rtune.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudRxLna1Rtune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxLna1Rtune.Name = "nudRxLna1Rtune"
        Me.nudRxLna1Rtune.Size = New System.Drawing.Size(50, 20)
        Me.nudRxLna1Rtune.TabIndex = 81
        Me.nudRxLna1Rtune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLna1Rtune, "RX_LNA1_BIAS[11:10] RX_LNA1_RTUNE")
        'Label369
        Me.Label369.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label369.Location = New System.Drawing.Point(34, 35)
        Me.Label369.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(90, 20)
        Me.Label369.TabIndex = 82
        Me.Label369.Text = "RX_LNA2_BIAS"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label370
        Me.Label370.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label370.Location = New System.Drawing.Point(34, 38)
        Me.Label370.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(90, 20)
        Me.Label370.TabIndex = 83
        Me.Label370.Text = "RX_LNA2_BIAS"
        Me.Label370.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'nudRxLna2Ctune
        Me.nudRxLna2Ctune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLna2Ctune.Location = New System.Drawing.Point(129, 38)
        Me.nudRxLna2Ctune.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudRxLna2Ctune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxLna2Ctune.Name = "nudRxLna2Ctune"
        Me.nudRxLna2Ctune.Size = New System.Drawing.Size(50, 20)
        Me.nudRxLna2Ctune.TabIndex = 84
        Me.nudRxLna2Ctune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLna2Ctune, "RX_LNA2_BIAS[8:7] RX_LNA2_CTUNE")
        'Label350
        Me.Label350.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label350.Location = New System.Drawing.Point(6, 35)
        Me.Label350.MinimumSize = New System.Drawing.Size(62, 13)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(114, 13)
        Me.Label350.TabIndex = 85
        Me.Label350.Text = "RX_LNA2_CTUNE"
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label351
        Me.Label351.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label351.Location = New System.Drawing.Point(6, 38)
        Me.Label351.MinimumSize = New System.Drawing.Size(62, 13)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(114, 13)
        Me.Label351.TabIndex = 86
        Me.Label351.Text = "RX_LNA2_RTUNE"
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label367
        Me.Label367.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label367.Location = New System.Drawing.Point(34, 26)
        Me.Label367.MinimumSize = New System.Drawing.Size(90, 20)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(90, 20)
        Me.Label367.TabIndex = 78
        Me.Label367.Text = "RX_LNA1_BIAS"
        Me.Label367.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'nudRxBalunCtune
        Me.nudRxBalunCtune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxBalunCtune.Location = New System.Drawing.Point(129, 29)
        Me.nudRxBalunCtune.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudRxBalunCtune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxBalunCtune.Name = "nudRxBalunCtune"
        Me.nudRxBalunCtune.Size = New System.Drawing.Size(50, 20)
        Me.nudRxBalunCtune.TabIndex = 92
        Me.nudRxBalunCtune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxBalunCtune, "RX_LNA1_BIAS[15:14] RX_BALUN_CTUNE")
        'chkRxDacVcmRange
        Me.chkRxDacVcmRange.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxDacVcmRange.Checked = False
        Me.chkRxDacVcmRange.Enabled = False
        Me.chkRxDacVcmRange.Inverted = False
        Me.chkRxDacVcmRange.Location = New System.Drawing.Point(126, 41)
        Me.chkRxDacVcmRange.Margin = New System.Windows.Forms.Padding(0)
        Me.chkRxDacVcmRange.MinimumSize = New System.Drawing.Size(70, 30)
        Me.chkRxDacVcmRange.Name = "chkRxDacVcmRange"
        Me.chkRxDacVcmRange.SeparateLabel = True
        Me.chkRxDacVcmRange.Size = New System.Drawing.Size(70, 30)
        Me.chkRxDacVcmRange.TabIndex = 127
        Me.chkRxDacVcmRange.TextCheckbox = ""
        Me.chkRxDacVcmRange.TextChecked = "VCM 1.5-2.1"
        Me.chkRxDacVcmRange.TextDisplayLocation = checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkRxDacVcmRange.TextUnchecked = "VCM 1.3-1.9"
        Me.ToolTip1.SetToolTip(Me.chkRxDacVcmRange, "RX_MIX_DAC[14] RX_DAC_VCM_RANGE")
        Me.chkRxDacVcmRange.ToolTipCheckBoxHint = ""
        Me.chkRxDacVcmRange.ToolTipHints = ""
        'Label358
        Me.Label358.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label358.Location = New System.Drawing.Point(138, 41)
        Me.Label358.MinimumSize = New System.Drawing.Size(105, 13)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(127, 13)
        Me.Label358.TabIndex = 15
        Me.Label358.Text = "RXVGA1_CTUNE"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'nudRxVga1Ctune
        Me.nudRxVga1Ctune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxVga1Ctune.Location = New System.Drawing.Point(274, 44)
        Me.nudRxVga1Ctune.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudRxVga1Ctune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxVga1Ctune.Name = "nudRxVga1Ctune"
        Me.nudRxVga1Ctune.Size = New System.Drawing.Size(50, 20)
        Me.nudRxVga1Ctune.TabIndex = 59
        Me.nudRxVga1Ctune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxVga1Ctune, "RX_VGA[6:5] RXVGA1_CTUNE")
        'Label382
        Me.Label382.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label382.Location = New System.Drawing.Point(94, 41)
        Me.Label382.MinimumSize = New System.Drawing.Size(78, 13)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(79, 13)
        Me.Label382.TabIndex = 40
        Me.Label382.Text = "RX_VGA"
        Me.Label382.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label375
        Me.Label375.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label375.Location = New System.Drawing.Point(94, 38)
        Me.Label375.MinimumSize = New System.Drawing.Size(78, 13)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(79, 13)
        Me.Label375.TabIndex = 33
        Me.Label375.Text = "RX_VGA"
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'nudRxVga2CtunePri
        Me.nudRxVga2CtunePri.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxVga2CtunePri.Location = New System.Drawing.Point(274, 41)
        Me.nudRxVga2CtunePri.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudRxVga2CtunePri.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxVga2CtunePri.Name = "nudRxVga2CtunePri"
        Me.nudRxVga2CtunePri.Size = New System.Drawing.Size(50, 20)
        Me.nudRxVga2CtunePri.TabIndex = 51
        Me.nudRxVga2CtunePri.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxVga2CtunePri, "RX_VGA[8:7] RXVGA2_CTUNE_PRI")
        'Label356
        Me.Label356.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label356.Location = New System.Drawing.Point(138, 38)
        Me.Label356.MinimumSize = New System.Drawing.Size(108, 13)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(127, 13)
        Me.Label356.TabIndex = 12
        Me.Label356.Text = "RXVGA2_CTUNE_PRI"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label355
        Me.Label355.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label355.Location = New System.Drawing.Point(138, 35)
        Me.Label355.MinimumSize = New System.Drawing.Size(75, 13)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(127, 13)
        Me.Label355.TabIndex = 11
        Me.Label355.Text = "RXVGA2_CTUNE_SEC"
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'nudRxVga2CtuneSec
        Me.nudRxVga2CtuneSec.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxVga2CtuneSec.Location = New System.Drawing.Point(274, 38)
        Me.nudRxVga2CtuneSec.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudRxVga2CtuneSec.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxVga2CtuneSec.Name = "nudRxVga2CtuneSec"
        Me.nudRxVga2CtuneSec.Size = New System.Drawing.Size(50, 20)
        Me.nudRxVga2CtuneSec.TabIndex = 50
        Me.nudRxVga2CtuneSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxVga2CtuneSec, "RX_VGA[10:9] RXVGA2_CTUNE_SEC")
        'Label374
        Me.Label374.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label374.Location = New System.Drawing.Point(94, 35)
        Me.Label374.MinimumSize = New System.Drawing.Size(70, 13)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(79, 13)
        Me.Label374.TabIndex = 32
        Me.Label374.Text = "RX_VGA"
        Me.Label374.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label353
        Me.Label353.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label353.Location = New System.Drawing.Point(138, 26)
        Me.Label353.MinimumSize = New System.Drawing.Size(83, 13)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(127, 13)
        Me.Label353.TabIndex = 9
        Me.Label353.Text = "RX_DAC_VCM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CMN"
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label354
        Me.Label354.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label354.Location = New System.Drawing.Point(138, 29)
        Me.Label354.MinimumSize = New System.Drawing.Size(75, 13)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(127, 13)
        Me.Label354.TabIndex = 10
        Me.Label354.Text = "RX_MIX_DAC_VCM"
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label549
        Me.Label549.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label549.Location = New System.Drawing.Point(138, 32)
        Me.Label549.MinimumSize = New System.Drawing.Size(75, 13)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(127, 13)
        Me.Label549.TabIndex = 90
        Me.Label549.Text = "RX_MIX_DAC"
        Me.Label549.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'chkRxDacVcmCmn
        Me.chkRxDacVcmCmn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxDacVcmCmn.Checked = False
        Me.chkRxDacVcmCmn.Enabled = False
        Me.chkRxDacVcmCmn.Inverted = False
        Me.chkRxDacVcmCmn.Location = New System.Drawing.Point(271, 26)
        Me.chkRxDacVcmCmn.Margin = New System.Windows.Forms.Padding(0)
        Me.chkRxDacVcmCmn.MinimumSize = New System.Drawing.Size(70, 30)
        Me.chkRxDacVcmCmn.Name = "chkRxDacVcmCmn"
        Me.chkRxDacVcmCmn.SeparateLabel = True
        Me.chkRxDacVcmCmn.Size = New System.Drawing.Size(70, 30)
        Me.chkRxDacVcmCmn.TabIndex = 128
        Me.chkRxDacVcmCmn.TextCheckbox = ""
        Me.chkRxDacVcmCmn.TextChecked = "COMMON"
        Me.chkRxDacVcmCmn.TextDisplayLocation = checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkRxDacVcmCmn.TextUnchecked = "SEPARATE"
        Me.ToolTip1.SetToolTip(Me.chkRxDacVcmCmn, "RX_MIX_DAC[13] RX_DAC_VCM_CMN")
        Me.chkRxDacVcmCmn.ToolTipCheckBoxHint = ""
        Me.chkRxDacVcmCmn.ToolTipHints = ""
        'nudRxMixDacVcm
        Me.nudRxMixDacVcm.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxMixDacVcm.Location = New System.Drawing.Point(274, 32)
        Me.nudRxMixDacVcm.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudRxMixDacVcm.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxMixDacVcm.Name = "nudRxMixDacVcm"
        Me.nudRxMixDacVcm.Size = New System.Drawing.Size(50, 20)
        Me.nudRxMixDacVcm.TabIndex = 49
        Me.nudRxMixDacVcm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxMixDacVcm, "RX_MIX_DAC[12:9] RX_MIX_DAC_VCM")
        'trkRxMixDac
        Me.trkRxMixDac.ChangeIncrement = 1
        Me.trkRxMixDac.ChangeLarge = 64
        Me.trkRxMixDac.ChangeSmall = 16
        Me.trkRxMixDac.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkRxMixDac.Location = New System.Drawing.Point(271, 32)
        Me.trkRxMixDac.Margin = New System.Windows.Forms.Padding(0)
        Me.trkRxMixDac.maxValue = 511
        Me.trkRxMixDac.MinimumSize = New System.Drawing.Size(100, 35)
        Me.trkRxMixDac.minValue = 0
        Me.trkRxMixDac.Name = "trkRxMixDac"
        Me.trkRxMixDac.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkRxMixDac.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkRxMixDac.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkRxMixDac.Size = New System.Drawing.Size(100, 35)
        Me.trkRxMixDac.SkippedValues = Nothing
        Me.trkRxMixDac.SkipValues = False
        Me.trkRxMixDac.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkRxMixDac.TabIndex = 91
        Me.trkRxMixDac.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkRxMixDac.TextBoxDataType = calneTia.eTextBoxDataType.Int
        Me.trkRxMixDac.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkRxMixDac.textBoxForeColor = System.Drawing.Color.Black
        Me.trkRxMixDac.textBoxformatString = ""
        Me.trkRxMixDac.textBoxName = Nothing
        Me.trkRxMixDac.TextBoxSize = New System.Drawing.Size(34, 20)
        Me.trkRxMixDac.textBoxStringPrepend = ""
        Me.trkRxMixDac.TickInterval = 64
        Me.trkRxMixDac.TickOffset = 3
        Me.trkRxMixDac.TickThickness = 1.0!
        Me.trkRxMixDac.TickType = gTrackBar.eTickType.Down_Left
        Me.trkRxMixDac.TickWidth = 7
        Me.ToolTip1.SetToolTip(Me.trkRxMixDac, "RX_MIX_DAC[8:0] RX_MIX_DAC")
        Me.trkRxMixDac.ToolTipHints = ""
        Me.trkRxMixDac.Value = 0
        Me.trkRxMixDac.ValueDivisior = gTrackBar.eValueDivisor.e1
        'Label372
        Me.Label372.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label372.Location = New System.Drawing.Point(94, 32)
        Me.Label372.MinimumSize = New System.Drawing.Size(71, 13)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(79, 13)
        Me.Label372.TabIndex = 87
        Me.Label372.Text = "RX_MIX_DAC"
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label373
        Me.Label373.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label373.Location = New System.Drawing.Point(94, 29)
        Me.Label373.MinimumSize = New System.Drawing.Size(71, 13)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(79, 13)
        Me.Label373.TabIndex = 88
        Me.Label373.Text = "RX_MIX_DAC"
        Me.Label373.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label548
        Me.Label548.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label548.Location = New System.Drawing.Point(94, 26)
        Me.Label548.MinimumSize = New System.Drawing.Size(71, 13)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(79, 13)
        Me.Label548.TabIndex = 89
        Me.Label548.Text = "RX_MIX_DAC"
        Me.Label548.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TabPageCalLo
        Me.TabPageCalLo.Controls.Add(Me.TableLayoutPanel36)
        Me.TabPageCalLo.Location = New System.Drawing.Point(4, 22)
        Me.TabPageCalLo.Name = "TabPageCalLo"
        Me.TabPageCalLo.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageCalLo.Size = New System.Drawing.Size(184, 48)
        Me.TabPageCalLo.TabIndex = 1
        Me.TabPageCalLo.Text = "LO, PPF"
        Me.TabPageCalLo.UseVisualStyleBackColor = True
        'TableLayoutPanel36
        Me.TableLayoutPanel36.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel36.ColumnCount = 7
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel36.Controls.Add(Me.Label501, 2, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.Label506, 0, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.Label512, 0, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label513, 1, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label514, 4, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label515, 5, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label516, 0, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.Label517, 0, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.Label518, 2, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label519, 6, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label520, 2, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.Label521, 2, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.nudRxLoDrvVCasc, 1, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.nudRxLoDrvQCTune, 1, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.Label524, 2, 7)
        Me.TableLayoutPanel36.Controls.Add(Me.nudRxIfPpfCtune1, 1, 7)
        Me.TableLayoutPanel36.Controls.Add(Me.Label525, 0, 7)
        Me.TableLayoutPanel36.Controls.Add(Me.Label526, 0, 6)
        Me.TableLayoutPanel36.Controls.Add(Me.nudRxIfPpfCtune2, 1, 6)
        Me.TableLayoutPanel36.Controls.Add(Me.Label527, 2, 6)
        Me.TableLayoutPanel36.Controls.Add(Me.Label528, 0, 5)
        Me.TableLayoutPanel36.Controls.Add(Me.nudRxLoPpfDac, 1, 5)
        Me.TableLayoutPanel36.Controls.Add(Me.Label529, 2, 5)
        Me.TableLayoutPanel36.Controls.Add(Me.Label530, 0, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.Label531, 2, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.Label533, 6, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.Label540, 6, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.nudRxLoPpfDacVcm, 1, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.nudRxLoDrvICTune, 1, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.Label535, 4, 5)
        Me.TableLayoutPanel36.Controls.Add(Me.nudRxLoVgaCTune, 5, 5)
        Me.TableLayoutPanel36.Controls.Add(Me.Label543, 6, 5)
        Me.TableLayoutPanel36.Controls.Add(Me.Label542, 6, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.nudRxLoMultCTune, 5, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.Label534, 4, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.Label532, 4, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.nudRxLoCt4x, 5, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.nudRxLoVgaCtrl, 5, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.Label541, 4, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.Label621, 6, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.Label622, 4, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.nudRxLoBufCasc, 5, 1)
        Me.TableLayoutPanel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel36.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel36.Name = "TableLayoutPanel36"
        Me.TableLayoutPanel36.RowCount = 9
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel36.Size = New System.Drawing.Size(178, 42)
        Me.TableLayoutPanel36.TabIndex = 1
        'Label501
        Me.Label501.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label501.Location = New System.Drawing.Point(-17, 30)
        Me.Label501.MinimumSize = New System.Drawing.Size(71, 13)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(104, 13)
        Me.Label501.TabIndex = 63
        Me.Label501.Text = "RX_LODRV_BIAS"
        Me.Label501.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label506
        Me.Label506.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label506.Location = New System.Drawing.Point(3, 30)
        Me.Label506.Margin = New System.Windows.Forms.Padding(0)
        Me.Label506.MinimumSize = New System.Drawing.Size(109, 13)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(135, 13)
        Me.Label506.TabIndex = 62
        Me.Label506.Text = "RX_LODRV_ICTUNE"
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label512
        Me.Label512.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label512.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label512.Location = New System.Drawing.Point(6, 3)
        Me.Label512.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(129, 20)
        Me.Label512.TabIndex = 0
        Me.Label512.Text = "Field Name"
        Me.Label512.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label513
        Me.Label513.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label513.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label513.Location = New System.Drawing.Point(144, 3)
        Me.Label513.MinimumSize = New System.Drawing.Size(40, 13)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(40, 20)
        Me.Label513.TabIndex = 1
        Me.Label513.Text = "Control"
        Me.Label513.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label514
        Me.Label514.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label514.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label514.Location = New System.Drawing.Point(102, 3)
        Me.Label514.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(129, 20)
        Me.Label514.TabIndex = 2
        Me.Label514.Text = "Field Name"
        Me.Label514.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label515
        Me.Label515.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label515.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label515.Location = New System.Drawing.Point(240, 3)
        Me.Label515.MinimumSize = New System.Drawing.Size(1, 13)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(1, 20)
        Me.Label515.TabIndex = 3
        Me.Label515.Text = "Control"
        Me.Label515.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label516
        Me.Label516.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label516.Location = New System.Drawing.Point(6, 26)
        Me.Label516.MinimumSize = New System.Drawing.Size(57, 13)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(129, 13)
        Me.Label516.TabIndex = 4
        Me.Label516.Text = "RX_LODRV_VCASC"
        Me.Label516.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label517
        Me.Label517.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label517.Location = New System.Drawing.Point(6, 28)
        Me.Label517.MinimumSize = New System.Drawing.Size(62, 13)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(129, 13)
        Me.Label517.TabIndex = 5
        Me.Label517.Text = "RX_LODRV_QCTUNE"
        Me.Label517.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label518
        Me.Label518.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label518.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label518.Location = New System.Drawing.Point(-17, 3)
        Me.Label518.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(104, 20)
        Me.Label518.TabIndex = 23
        Me.Label518.Text = "Register"
        Me.Label518.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label519
        Me.Label519.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label519.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label519.Location = New System.Drawing.Point(79, 3)
        Me.Label519.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(94, 20)
        Me.Label519.TabIndex = 24
        Me.Label519.Text = "Register"
        Me.Label519.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label520
        Me.Label520.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label520.Location = New System.Drawing.Point(-17, 26)
        Me.Label520.MinimumSize = New System.Drawing.Size(48, 13)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(104, 13)
        Me.Label520.TabIndex = 25
        Me.Label520.Text = "RX_LODRV_BIAS"
        Me.Label520.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label521
        Me.Label521.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label521.Location = New System.Drawing.Point(-17, 28)
        Me.Label521.MinimumSize = New System.Drawing.Size(48, 13)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(104, 13)
        Me.Label521.TabIndex = 26
        Me.Label521.Text = "RX_LODRV_BIAS"
        Me.Label521.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'nudRxLoDrvVCasc
        Me.nudRxLoDrvVCasc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLoDrvVCasc.Location = New System.Drawing.Point(144, 29)
        Me.nudRxLoDrvVCasc.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudRxLoDrvVCasc.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxLoDrvVCasc.Name = "nudRxLoDrvVCasc"
        Me.nudRxLoDrvVCasc.Size = New System.Drawing.Size(50, 20)
        Me.nudRxLoDrvVCasc.TabIndex = 44
        Me.nudRxLoDrvVCasc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLoDrvVCasc, "RX_LODRV_BIAS[13:12] RX_LODRV_VCASC")
        'nudRxLoDrvQCTune
        Me.nudRxLoDrvQCTune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLoDrvQCTune.Location = New System.Drawing.Point(144, 31)
        Me.nudRxLoDrvQCTune.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudRxLoDrvQCTune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxLoDrvQCTune.Name = "nudRxLoDrvQCTune"
        Me.nudRxLoDrvQCTune.Size = New System.Drawing.Size(50, 20)
        Me.nudRxLoDrvQCTune.TabIndex = 45
        Me.nudRxLoDrvQCTune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLoDrvQCTune, "RX_LODRV_BIAS[11:10] RX_LODRV_QCTUNE")
        'Label524
        Me.Label524.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label524.Location = New System.Drawing.Point(-17, 38)
        Me.Label524.MinimumSize = New System.Drawing.Size(70, 13)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(104, 13)
        Me.Label524.TabIndex = 30
        Me.Label524.Text = "RX_PPF"
        Me.Label524.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'nudRxIfPpfCtune1
        Me.nudRxIfPpfCtune1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxIfPpfCtune1.Location = New System.Drawing.Point(144, 41)
        Me.nudRxIfPpfCtune1.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxIfPpfCtune1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxIfPpfCtune1.Name = "nudRxIfPpfCtune1"
        Me.nudRxIfPpfCtune1.Size = New System.Drawing.Size(50, 20)
        Me.nudRxIfPpfCtune1.TabIndex = 48
        Me.nudRxIfPpfCtune1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxIfPpfCtune1, "RX_PPF[2:0] RX_IFPPF_CTUNE1")
        'Label525
        Me.Label525.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label525.Location = New System.Drawing.Point(6, 38)
        Me.Label525.MinimumSize = New System.Drawing.Size(83, 13)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(129, 13)
        Me.Label525.TabIndex = 9
        Me.Label525.Text = "RX_IFPPF_CTUNE1"
        Me.Label525.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label526
        Me.Label526.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label526.Location = New System.Drawing.Point(6, 36)
        Me.Label526.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(129, 13)
        Me.Label526.TabIndex = 8
        Me.Label526.Text = "RX_IFPPF_CTUNE2"
        Me.Label526.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'nudRxIfPpfCtune2
        Me.nudRxIfPpfCtune2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxIfPpfCtune2.Location = New System.Drawing.Point(144, 39)
        Me.nudRxIfPpfCtune2.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxIfPpfCtune2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxIfPpfCtune2.Name = "nudRxIfPpfCtune2"
        Me.nudRxIfPpfCtune2.Size = New System.Drawing.Size(50, 20)
        Me.nudRxIfPpfCtune2.TabIndex = 47
        Me.nudRxIfPpfCtune2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxIfPpfCtune2, "RX_PPF[5:3] RX_IFPPF_CTUNE2")
        'Label527
        Me.Label527.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label527.Location = New System.Drawing.Point(-17, 36)
        Me.Label527.MinimumSize = New System.Drawing.Size(71, 13)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(104, 13)
        Me.Label527.TabIndex = 29
        Me.Label527.Text = "RX_PPF"
        Me.Label527.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label528
        Me.Label528.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label528.Location = New System.Drawing.Point(6, 34)
        Me.Label528.MinimumSize = New System.Drawing.Size(80, 13)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(129, 13)
        Me.Label528.TabIndex = 7
        Me.Label528.Text = "RX_LOPPF_DAC"
        Me.Label528.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'nudRxLoPpfDac
        Me.nudRxLoPpfDac.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLoPpfDac.Location = New System.Drawing.Point(144, 37)
        Me.nudRxLoPpfDac.Maximum = New Decimal(New Integer() {511, 0, 0, 0})
        Me.nudRxLoPpfDac.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxLoPpfDac.Name = "nudRxLoPpfDac"
        Me.nudRxLoPpfDac.Size = New System.Drawing.Size(50, 20)
        Me.nudRxLoPpfDac.TabIndex = 46
        Me.nudRxLoPpfDac.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLoPpfDac, "RX_LOPPF_DAC[8:0] RX_LOPPF_DAC")
        'Label529
        Me.Label529.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label529.Location = New System.Drawing.Point(-17, 34)
        Me.Label529.MinimumSize = New System.Drawing.Size(71, 13)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(104, 13)
        Me.Label529.TabIndex = 28
        Me.Label529.Text = "RX_LOPPF_DAC"
        Me.Label529.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label530
        Me.Label530.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label530.Location = New System.Drawing.Point(6, 32)
        Me.Label530.MinimumSize = New System.Drawing.Size(101, 13)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(129, 13)
        Me.Label530.TabIndex = 6
        Me.Label530.Text = "RX_LOPPF_DAC_VCM"
        Me.Label530.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label531
        Me.Label531.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label531.Location = New System.Drawing.Point(-17, 32)
        Me.Label531.MinimumSize = New System.Drawing.Size(71, 13)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(104, 13)
        Me.Label531.TabIndex = 27
        Me.Label531.Text = "RX_LOPPF_DAC"
        Me.Label531.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label533
        Me.Label533.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label533.Location = New System.Drawing.Point(79, 28)
        Me.Label533.MinimumSize = New System.Drawing.Size(78, 13)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(94, 13)
        Me.Label533.TabIndex = 33
        Me.Label533.Text = "RXLO_CT"
        Me.Label533.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label540
        Me.Label540.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label540.Location = New System.Drawing.Point(79, 26)
        Me.Label540.MinimumSize = New System.Drawing.Size(70, 13)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(94, 13)
        Me.Label540.TabIndex = 32
        Me.Label540.Text = "RXLO_CT"
        Me.Label540.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'nudRxLoPpfDacVcm
        Me.nudRxLoPpfDacVcm.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLoPpfDacVcm.Location = New System.Drawing.Point(144, 35)
        Me.nudRxLoPpfDacVcm.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudRxLoPpfDacVcm.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxLoPpfDacVcm.Name = "nudRxLoPpfDacVcm"
        Me.nudRxLoPpfDacVcm.Size = New System.Drawing.Size(50, 20)
        Me.nudRxLoPpfDacVcm.TabIndex = 64
        Me.nudRxLoPpfDacVcm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLoPpfDacVcm, "RX_LOPPF_DAC[12:9] RX_LOPPF_DAC_VCM")
        'nudRxLoDrvICTune
        Me.nudRxLoDrvICTune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLoDrvICTune.Location = New System.Drawing.Point(144, 33)
        Me.nudRxLoDrvICTune.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudRxLoDrvICTune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxLoDrvICTune.Name = "nudRxLoDrvICTune"
        Me.nudRxLoDrvICTune.Size = New System.Drawing.Size(50, 20)
        Me.nudRxLoDrvICTune.TabIndex = 65
        Me.nudRxLoDrvICTune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxLoDrvICTune, "RX_LODRV_BIAS[9:8] RX_LODRV_ICTUNE")
        'Label535
        Me.Label535.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label535.Location = New System.Drawing.Point(102, 34)
        Me.Label535.MinimumSize = New System.Drawing.Size(110, 13)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(129, 13)
        Me.Label535.TabIndex = 13
        Me.Label535.Text = "RXLO_VGA_CTUNE"
        Me.Label535.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'nudRxLoVgaCTune
        Me.nudRxLoVgaCTune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLoVgaCTune.Location = New System.Drawing.Point(240, 37)
        Me.nudRxLoVgaCTune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxLoVgaCTune.Name = "nudRxLoVgaCTune"
        Me.nudRxLoVgaCTune.Size = New System.Drawing.Size(50, 20)
        Me.nudRxLoVgaCTune.TabIndex = 60
        Me.nudRxLoVgaCTune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label543
        Me.Label543.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label543.Location = New System.Drawing.Point(79, 34)
        Me.Label543.MinimumSize = New System.Drawing.Size(78, 13)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(94, 13)
        Me.Label543.TabIndex = 41
        Me.Label543.Text = "RXLO_SPARE"
        Me.Label543.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label542
        Me.Label542.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label542.Location = New System.Drawing.Point(79, 32)
        Me.Label542.MinimumSize = New System.Drawing.Size(78, 13)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(94, 13)
        Me.Label542.TabIndex = 40
        Me.Label542.Text = "RXLO_SPARE"
        Me.Label542.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'nudRxLoMultCTune
        Me.nudRxLoMultCTune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLoMultCTune.Location = New System.Drawing.Point(240, 35)
        Me.nudRxLoMultCTune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxLoMultCTune.Name = "nudRxLoMultCTune"
        Me.nudRxLoMultCTune.Size = New System.Drawing.Size(50, 20)
        Me.nudRxLoMultCTune.TabIndex = 59
        Me.nudRxLoMultCTune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label534
        Me.Label534.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label534.Location = New System.Drawing.Point(102, 32)
        Me.Label534.MinimumSize = New System.Drawing.Size(105, 13)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(129, 13)
        Me.Label534.TabIndex = 15
        Me.Label534.Text = "RXLO_MULT_CTUNE"
        Me.Label534.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label532
        Me.Label532.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label532.Location = New System.Drawing.Point(102, 30)
        Me.Label532.MinimumSize = New System.Drawing.Size(108, 13)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(129, 13)
        Me.Label532.TabIndex = 12
        Me.Label532.Text = "RXLO_CT_4X"
        Me.Label532.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'nudRxLoCt4x
        Me.nudRxLoCt4x.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLoCt4x.Location = New System.Drawing.Point(240, 33)
        Me.nudRxLoCt4x.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxLoCt4x.Name = "nudRxLoCt4x"
        Me.nudRxLoCt4x.Size = New System.Drawing.Size(50, 20)
        Me.nudRxLoCt4x.TabIndex = 51
        Me.nudRxLoCt4x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'nudRxLoVgaCtrl
        Me.nudRxLoVgaCtrl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLoVgaCtrl.Location = New System.Drawing.Point(240, 31)
        Me.nudRxLoVgaCtrl.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxLoVgaCtrl.Name = "nudRxLoVgaCtrl"
        Me.nudRxLoVgaCtrl.Size = New System.Drawing.Size(50, 20)
        Me.nudRxLoVgaCtrl.TabIndex = 50
        Me.nudRxLoVgaCtrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label541
        Me.Label541.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label541.Location = New System.Drawing.Point(102, 28)
        Me.Label541.MinimumSize = New System.Drawing.Size(75, 13)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(129, 13)
        Me.Label541.TabIndex = 11
        Me.Label541.Text = "RXLO_VGA_CTRL"
        Me.Label541.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label621
        Me.Label621.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label621.Location = New System.Drawing.Point(79, 30)
        Me.Label621.MinimumSize = New System.Drawing.Size(78, 13)
        Me.Label621.Name = "Label621"
        Me.Label621.Size = New System.Drawing.Size(94, 13)
        Me.Label621.TabIndex = 66
        Me.Label621.Text = "RXLO_CT"
        Me.Label621.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label622
        Me.Label622.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label622.Location = New System.Drawing.Point(102, 26)
        Me.Label622.MinimumSize = New System.Drawing.Size(75, 13)
        Me.Label622.Name = "Label622"
        Me.Label622.Size = New System.Drawing.Size(129, 13)
        Me.Label622.TabIndex = 67
        Me.Label622.Text = "RXLO_BUF_CASC"
        Me.Label622.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'nudRxLoBufCasc
        Me.nudRxLoBufCasc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLoBufCasc.Location = New System.Drawing.Point(240, 29)
        Me.nudRxLoBufCasc.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudRxLoBufCasc.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudRxLoBufCasc.Name = "nudRxLoBufCasc"
        Me.nudRxLoBufCasc.Size = New System.Drawing.Size(50, 20)
        Me.nudRxLoBufCasc.TabIndex = 68
        Me.nudRxLoBufCasc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'tabPageSensorControls
        Me.tabPageSensorControls.Controls.Add(Me.TabControl6)
        Me.tabPageSensorControls.Location = New System.Drawing.Point(4, 22)
        Me.tabPageSensorControls.Name = "tabPageSensorControls"
        Me.tabPageSensorControls.Size = New System.Drawing.Size(730, 433)
        Me.tabPageSensorControls.TabIndex = 11
        Me.tabPageSensorControls.Text = "Sensor"
        Me.tabPageSensorControls.UseVisualStyleBackColor = True
        'TabControl6
        Me.TabControl6.Controls.Add(Me.TabPage5)
        Me.TabControl6.Controls.Add(Me.TabPage6)
        Me.TabControl6.Controls.Add(Me.TabPage7)
        Me.TabControl6.Controls.Add(Me.TabPage8)
        Me.TabControl6.Controls.Add(Me.TabPage9)
        Me.TabControl6.Controls.Add(Me.TabPage10)
        Me.TabControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl6.Location = New System.Drawing.Point(0, 0)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(730, 433)
        Me.TabControl6.TabIndex = 3
        'TabPage5
        Me.TabPage5.Controls.Add(Me.TableLayoutPanel5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(722, 407)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Macros"
        Me.TabPage5.UseVisualStyleBackColor = True
        'TableLayoutPanel5
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel5.ColumnCount = 10
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.31488!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.31488!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.31488!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.3621!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.69324!))
        Me.TableLayoutPanel5.Controls.Add(Me.Panel1, 4, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label60, 9, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label59, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label22, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label24, 8, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label25, 7, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label26, 6, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label27, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label28, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.btnAdcMeasTemp, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcSlopeTemp, 6, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcOffsetTemp, 7, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcValueTemp, 8, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label37, 5, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcDigValTemp, 5, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label115, 9, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label116, 9, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label138, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.nudBasicAdcTempCount, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label210, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Panel2, 4, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.btnAdcMeasPowerDet, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.nudBasicAdcPDetCount, 3, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcDigValPDet, 5, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcC0PDet, 7, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.txtPdetResult, 8, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcP0PDet, 6, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label265, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label62, 8, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label264, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label257, 7, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label258, 6, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label268, 3, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label269, 4, 2)
    End Sub

End Class
