Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.Label703.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label703.Location = New System.Drawing.Point(6, 3)
        Me.Label703.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(144, 20)
        Me.Label703.TabIndex = 19
        Me.Label703.Text = "Field Name"
        Me.Label703.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label704
        '
        Me.Label704.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label704.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label704.Location = New System.Drawing.Point(415, 3)
        Me.Label704.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label704.Name = "Label704"
        Me.Label704.Size = New System.Drawing.Size(60, 20)
        Me.Label704.TabIndex = 21
        Me.Label704.Text = "Description"
        Me.Label704.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label708
        '
        Me.Label708.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label708.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label708.Location = New System.Drawing.Point(312, 3)
        Me.Label708.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label708.Name = "Label708"
        Me.Label708.Size = New System.Drawing.Size(94, 20)
        Me.Label708.TabIndex = 31
        Me.Label708.Text = "Register"
        Me.Label708.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label710
        '
        Me.Label710.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label710.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label710.Location = New System.Drawing.Point(159, 3)
        Me.Label710.MinimumSize = New System.Drawing.Size(1, 13)
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(144, 20)
        Me.Label710.TabIndex = 53
        Me.Label710.Text = "Control"
        Me.Label710.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label715
        '
        Me.Label715.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label715.Location = New System.Drawing.Point(6, 26)
        Me.Label715.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label715.Name = "Label715"
        Me.Label715.Size = New System.Drawing.Size(144, 20)
        Me.Label715.TabIndex = 54
        Me.Label715.Text = "TSCORE_SEL"
        Me.Label715.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label718
        '
        Me.Label718.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label718.Location = New System.Drawing.Point(6, 26)
        Me.Label718.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label718.Name = "Label718"
        Me.Label718.Size = New System.Drawing.Size(144, 20)
        Me.Label718.TabIndex = 55
        Me.Label718.Text = "TSENS_EN"
        Me.Label718.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label721
        '
        Me.Label721.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label721.Location = New System.Drawing.Point(6, 26)
        Me.Label721.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label721.Name = "Label721"
        Me.Label721.Size = New System.Drawing.Size(144, 20)
        Me.Label721.TabIndex = 56
        Me.Label721.Text = "PD_BIAS_BUF_PROF"
        Me.Label721.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label722
        '
        Me.Label722.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label722.Location = New System.Drawing.Point(6, 26)
        Me.Label722.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label722.Name = "Label722"
        Me.Label722.Size = New System.Drawing.Size(144, 20)
        Me.Label722.TabIndex = 17
        Me.Label722.Text = "PD_BIAS_BUF_CTRL"
        Me.Label722.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label723
        '
        Me.Label723.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label723.Location = New System.Drawing.Point(321, 26)
        Me.Label723.MinimumSize = New System.Drawing.Size(75, 18)
        Me.Label723.Name = "Label723"
        Me.Label723.Size = New System.Drawing.Size(75, 18)
        Me.Label723.TabIndex = 39
        Me.Label723.Text = "SENS_CTRL"
        Me.Label723.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label724
        '
        Me.Label724.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label724.Location = New System.Drawing.Point(321, 26)
        Me.Label724.MinimumSize = New System.Drawing.Size(75, 18)
        Me.Label724.Name = "Label724"
        Me.Label724.Size = New System.Drawing.Size(75, 18)
        Me.Label724.TabIndex = 40
        Me.Label724.Text = "SENS_CTRL"
        Me.Label724.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label725
        '
        Me.Label725.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label725.Location = New System.Drawing.Point(415, 26)
        Me.Label725.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label725.Name = "Label725"
        Me.Label725.Size = New System.Drawing.Size(125, 20)
        Me.Label725.TabIndex = 30
        Me.Label725.Text = "PDET Buffer bias control"
        Me.Label725.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label726
        '
        Me.Label726.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label726.Location = New System.Drawing.Point(321, 26)
        Me.Label726.MinimumSize = New System.Drawing.Size(75, 18)
        Me.Label726.Name = "Label726"
        Me.Label726.Size = New System.Drawing.Size(75, 18)
        Me.Label726.TabIndex = 46
        Me.Label726.Text = "SENS_CTRL"
        Me.Label726.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label727
        '
        Me.Label727.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label727.Location = New System.Drawing.Point(321, 26)
        Me.Label727.MinimumSize = New System.Drawing.Size(75, 18)
        Me.Label727.Name = "Label727"
        Me.Label727.Size = New System.Drawing.Size(75, 18)
        Me.Label727.TabIndex = 43
        Me.Label727.Text = "SENS_CTRL"
        Me.Label727.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label728
        '
        Me.Label728.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label728.Location = New System.Drawing.Point(415, 26)
        Me.Label728.MinimumSize = New System.Drawing.Size(163, 13)
        Me.Label728.Name = "Label728"
        Me.Label728.Size = New System.Drawing.Size(163, 13)
        Me.Label728.TabIndex = 47
        Me.Label728.Text = "PDET Buffer bias profile"
        Me.Label728.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label729
        '
        Me.Label729.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label729.Location = New System.Drawing.Point(415, 26)
        Me.Label729.MinimumSize = New System.Drawing.Size(163, 13)
        Me.Label729.Name = "Label729"
        Me.Label729.Size = New System.Drawing.Size(163, 13)
        Me.Label729.TabIndex = 44
        Me.Label729.Text = "Temp Sensor enable"
        Me.Label729.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudPdetBiasBufProf
        '
        Me.nudPdetBiasBufProf.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudPdetBiasBufProf.Location = New System.Drawing.Point(201, 29)
        Me.nudPdetBiasBufProf.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudPdetBiasBufProf.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudPdetBiasBufProf.Name = "nudPdetBiasBufProf"
        Me.nudPdetBiasBufProf.Size = New System.Drawing.Size(60, 20)
        Me.nudPdetBiasBufProf.TabIndex = 63
        Me.nudPdetBiasBufProf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudPdetBiasBufProf, "SENS_CTRL[11:10] PD_BIAS_BUF_PROF")
        '
        'nudPdetBiasBufCtrl
        '
        Me.nudPdetBiasBufCtrl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudPdetBiasBufCtrl.Location = New System.Drawing.Point(201, 29)
        Me.nudPdetBiasBufCtrl.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudPdetBiasBufCtrl.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudPdetBiasBufCtrl.Name = "nudPdetBiasBufCtrl"
        Me.nudPdetBiasBufCtrl.Size = New System.Drawing.Size(60, 20)
        Me.nudPdetBiasBufCtrl.TabIndex = 64
        Me.nudPdetBiasBufCtrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudPdetBiasBufCtrl, "SENS_CTRL[9:7] PD_BIAS_BUF_CTRL")
        '
        'Label747
        '
        Me.Label747.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label747.Location = New System.Drawing.Point(6, 26)
        Me.Label747.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label747.Name = "Label747"
        Me.Label747.Size = New System.Drawing.Size(144, 20)
        Me.Label747.TabIndex = 66
        Me.Label747.Text = "PD_BIAS_PROF"
        Me.Label747.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label746
        '
        Me.Label746.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label746.Location = New System.Drawing.Point(6, 26)
        Me.Label746.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label746.Name = "Label746"
        Me.Label746.Size = New System.Drawing.Size(144, 20)
        Me.Label746.TabIndex = 65
        Me.Label746.Text = "PD_BIAS_CTRL"
        Me.Label746.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label748
        '
        Me.Label748.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label748.Location = New System.Drawing.Point(6, 26)
        Me.Label748.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label748.Name = "Label748"
        Me.Label748.Size = New System.Drawing.Size(144, 20)
        Me.Label748.TabIndex = 67
        Me.Label748.Text = "PD_BIAS_EN"
        Me.Label748.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudPdetBiasProf
        '
        Me.nudPdetBiasProf.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudPdetBiasProf.Location = New System.Drawing.Point(201, 29)
        Me.nudPdetBiasProf.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudPdetBiasProf.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudPdetBiasProf.Name = "nudPdetBiasProf"
        Me.nudPdetBiasProf.Size = New System.Drawing.Size(60, 20)
        Me.nudPdetBiasProf.TabIndex = 70
        Me.nudPdetBiasProf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudPdetBiasProf, "SENS_CTRL[6:5] PD_BIAS_PROF")
        '
        'nudPdetBiasCtrl
        '
        Me.nudPdetBiasCtrl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudPdetBiasCtrl.Location = New System.Drawing.Point(201, 29)
        Me.nudPdetBiasCtrl.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudPdetBiasCtrl.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudPdetBiasCtrl.Name = "nudPdetBiasCtrl"
        Me.nudPdetBiasCtrl.Size = New System.Drawing.Size(60, 20)
        Me.nudPdetBiasCtrl.TabIndex = 72
        Me.nudPdetBiasCtrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudPdetBiasCtrl, "SENS_CTRL[4:2] PD_BIAS_CTRL")
        '
        'Label749
        '
        Me.Label749.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label749.Location = New System.Drawing.Point(321, 26)
        Me.Label749.MinimumSize = New System.Drawing.Size(75, 18)
        Me.Label749.Name = "Label749"
        Me.Label749.Size = New System.Drawing.Size(75, 18)
        Me.Label749.TabIndex = 75
        Me.Label749.Text = "SENS_CTRL"
        Me.Label749.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label751
        '
        Me.Label751.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label751.Location = New System.Drawing.Point(321, 26)
        Me.Label751.MinimumSize = New System.Drawing.Size(75, 18)
        Me.Label751.Name = "Label751"
        Me.Label751.Size = New System.Drawing.Size(75, 18)
        Me.Label751.TabIndex = 76
        Me.Label751.Text = "SENS_CTRL"
        Me.Label751.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label752
        '
        Me.Label752.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label752.Location = New System.Drawing.Point(321, 26)
        Me.Label752.MinimumSize = New System.Drawing.Size(75, 18)
        Me.Label752.Name = "Label752"
        Me.Label752.Size = New System.Drawing.Size(75, 18)
        Me.Label752.TabIndex = 77
        Me.Label752.Text = "SENS_CTRL"
        Me.Label752.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label753
        '
        Me.Label753.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label753.Location = New System.Drawing.Point(321, 26)
        Me.Label753.MinimumSize = New System.Drawing.Size(75, 18)
        Me.Label753.Name = "Label753"
        Me.Label753.Size = New System.Drawing.Size(75, 18)
        Me.Label753.TabIndex = 78
        Me.Label753.Text = "SENS_CTRL"
        Me.Label753.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label754
        '
        Me.Label754.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label754.Location = New System.Drawing.Point(415, 26)
        Me.Label754.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label754.Name = "Label754"
        Me.Label754.Size = New System.Drawing.Size(125, 20)
        Me.Label754.TabIndex = 79
        Me.Label754.Text = "PDET Bias profile"
        Me.Label754.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label755
        '
        Me.Label755.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label755.Location = New System.Drawing.Point(415, 26)
        Me.Label755.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label755.Name = "Label755"
        Me.Label755.Size = New System.Drawing.Size(125, 20)
        Me.Label755.TabIndex = 80
        Me.Label755.Text = "PDET Bias control"
        Me.Label755.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label756
        '
        Me.Label756.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label756.Location = New System.Drawing.Point(415, 26)
        Me.Label756.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label756.Name = "Label756"
        Me.Label756.Size = New System.Drawing.Size(125, 20)
        Me.Label756.TabIndex = 81
        Me.Label756.Text = "PDET Bias enable"
        Me.Label756.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label757
        '
        Me.Label757.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label757.Location = New System.Drawing.Point(415, 26)
        Me.Label757.MinimumSize = New System.Drawing.Size(125, 20)
        Me.Label757.Name = "Label757"
        Me.Label757.Size = New System.Drawing.Size(125, 20)
        Me.Label757.TabIndex = 82
        Me.Label757.Text = "TSENS Chopper enable"
        Me.Label757.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkTseneCoreSel
        '
        Me.chkTseneCoreSel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTseneCoreSel.Checked = False
        Me.chkTseneCoreSel.Inverted = False
        Me.chkTseneCoreSel.Location = New System.Drawing.Point(191, 26)
        Me.chkTseneCoreSel.Margin = New System.Windows.Forms.Padding(0)
        Me.chkTseneCoreSel.MinimumSize = New System.Drawing.Size(80, 30)
        Me.chkTseneCoreSel.Name = "chkTseneCoreSel"
        Me.chkTseneCoreSel.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkTseneCoreSel.SeparateLabel = True
        Me.chkTseneCoreSel.Size = New System.Drawing.Size(80, 30)
        Me.chkTseneCoreSel.TabIndex = 136
        Me.chkTseneCoreSel.TextCheckbox = ""
        Me.chkTseneCoreSel.TextChecked = "Enabled"
        Me.chkTseneCoreSel.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkTseneCoreSel.TextUnchecked = "Disabled"
        Me.ToolTip1.SetToolTip(Me.chkTseneCoreSel, "SENS_CTRL[13] TSCORE_SEL")
        Me.chkTseneCoreSel.ToolTipCheckBoxHint = "SENS_CTRL[13] TSCORE_SEL"
        Me.chkTseneCoreSel.ToolTipHints = "SENS_CTRL[13] TSCORE_SEL"
        '
        'chkTsensEn
        '
        Me.chkTsensEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTsensEn.Checked = False
        Me.chkTsensEn.Inverted = False
        Me.chkTsensEn.Location = New System.Drawing.Point(191, 26)
        Me.chkTsensEn.Margin = New System.Windows.Forms.Padding(0)
        Me.chkTsensEn.MinimumSize = New System.Drawing.Size(80, 30)
        Me.chkTsensEn.Name = "chkTsensEn"
        Me.chkTsensEn.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkTsensEn.SeparateLabel = True
        Me.chkTsensEn.Size = New System.Drawing.Size(80, 30)
        Me.chkTsensEn.TabIndex = 137
        Me.chkTsensEn.TextCheckbox = ""
        Me.chkTsensEn.TextChecked = "Enabled"
        Me.chkTsensEn.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkTsensEn.TextUnchecked = "Disabled"
        Me.ToolTip1.SetToolTip(Me.chkTsensEn, "SENS_CTRL[12] TSENS_EN")
        Me.chkTsensEn.ToolTipCheckBoxHint = "SENS_CTRL[12] TSENS_EN"
        Me.chkTsensEn.ToolTipHints = "SENS_CTRL[12] TSENS_EN"
        '
        'chkPdetBiasEn
        '
        Me.chkPdetBiasEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkPdetBiasEn.Checked = False
        Me.chkPdetBiasEn.Inverted = False
        Me.chkPdetBiasEn.Location = New System.Drawing.Point(191, 26)
        Me.chkPdetBiasEn.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPdetBiasEn.MinimumSize = New System.Drawing.Size(80, 30)
        Me.chkPdetBiasEn.Name = "chkPdetBiasEn"
        Me.chkPdetBiasEn.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkPdetBiasEn.SeparateLabel = True
        Me.chkPdetBiasEn.Size = New System.Drawing.Size(80, 30)
        Me.chkPdetBiasEn.TabIndex = 138
        Me.chkPdetBiasEn.TextCheckbox = ""
        Me.chkPdetBiasEn.TextChecked = "Enabled"
        Me.chkPdetBiasEn.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkPdetBiasEn.TextUnchecked = "Disabled"
        Me.ToolTip1.SetToolTip(Me.chkPdetBiasEn, "SENS_CTRL[1] PD_BIAS_EN")
        Me.chkPdetBiasEn.ToolTipCheckBoxHint = "SENS_CTRL[1] PD_BIAS_EN"
        Me.chkPdetBiasEn.ToolTipHints = "SENS_CTRL[1] PD_BIAS_EN"
        '
        'chkTsensChopperEn
        '
        Me.chkTsensChopperEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTsensChopperEn.Checked = False
        Me.chkTsensChopperEn.Inverted = False
        Me.chkTsensChopperEn.Location = New System.Drawing.Point(191, 26)
        Me.chkTsensChopperEn.Margin = New System.Windows.Forms.Padding(0)
        Me.chkTsensChopperEn.MinimumSize = New System.Drawing.Size(80, 30)
        Me.chkTsensChopperEn.Name = "chkTsensChopperEn"
        Me.chkTsensChopperEn.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkTsensChopperEn.SeparateLabel = True
        Me.chkTsensChopperEn.Size = New System.Drawing.Size(80, 30)
        Me.chkTsensChopperEn.TabIndex = 139
        Me.chkTsensChopperEn.TextCheckbox = ""
        Me.chkTsensChopperEn.TextChecked = "Enabled"
        Me.chkTsensChopperEn.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkTsensChopperEn.TextUnchecked = "Disabled"
        Me.ToolTip1.SetToolTip(Me.chkTsensChopperEn, "SENS_CTRL[0] TSENS_CHOPPER_EN")
        Me.chkTsensChopperEn.ToolTipCheckBoxHint = "SENS_CTRL[0] TSENS_CHOPPER_EN"
        Me.chkTsensChopperEn.ToolTipHints = "SENS_CTRL[0] TSENS_CHOPPER_EN"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel48)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(184, 48)
        Me.TabPage10.TabIndex = 5
        Me.TabPage10.Text = "PDET SW Control"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel48
        '
        Me.TableLayoutPanel48.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel48.ColumnCount = 4
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel48.Controls.Add(Me.Label730, 3, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.Label731, 0, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.Label732, 3, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.Label733, 2, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.Label734, 1, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.Label735, 0, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.Label736, 0, 2)
        Me.TableLayoutPanel48.Controls.Add(Me.Label737, 0, 3)
        Me.TableLayoutPanel48.Controls.Add(Me.Label738, 0, 5)
        Me.TableLayoutPanel48.Controls.Add(Me.Label739, 2, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.Label740, 2, 2)
        Me.TableLayoutPanel48.Controls.Add(Me.Label741, 3, 5)
        Me.TableLayoutPanel48.Controls.Add(Me.Label742, 2, 3)
        Me.TableLayoutPanel48.Controls.Add(Me.Label743, 2, 5)
        Me.TableLayoutPanel48.Controls.Add(Me.Label744, 3, 3)
        Me.TableLayoutPanel48.Controls.Add(Me.Label745, 3, 2)
        Me.TableLayoutPanel48.Controls.Add(Me.nudTxPdetAtest, 1, 2)
        Me.TableLayoutPanel48.Controls.Add(Me.nudPdetRange, 1, 3)
        Me.TableLayoutPanel48.Controls.Add(Me.nudRxSwBias, 1, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.chkTxPdetAmpEn, 1, 4)
        Me.TableLayoutPanel48.Controls.Add(Me.chkTxPdetEn, 1, 5)
        Me.TableLayoutPanel48.Controls.Add(Me.Label758, 0, 4)
        Me.TableLayoutPanel48.Controls.Add(Me.Label759, 2, 4)
        Me.TableLayoutPanel48.Controls.Add(Me.Label760, 3, 4)
        Me.TableLayoutPanel48.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel48.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel48.Name = "TableLayoutPanel48"
        Me.TableLayoutPanel48.RowCount = 7
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel48.Size = New System.Drawing.Size(722, 407)
        Me.TableLayoutPanel48.TabIndex = 2
        '
        'Label730
        '
        Me.Label730.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label730.Location = New System.Drawing.Point(415, 34)
        Me.Label730.MinimumSize = New System.Drawing.Size(150, 20)
        Me.Label730.Name = "Label730"
        Me.Label730.Size = New System.Drawing.Size(150, 20)
        Me.Label730.TabIndex = 61
        Me.Label730.Text = "RX Switch bias"
        Me.Label730.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label731
        '
        Me.Label731.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label731.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label731.Location = New System.Drawing.Point(6, 3)
        Me.Label731.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label731.Name = "Label731"
        Me.Label731.Size = New System.Drawing.Size(144, 20)
        Me.Label731.TabIndex = 19
        Me.Label731.Text = "Field Name"
        Me.Label731.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label732
        '
        Me.Label732.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label732.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label732.Location = New System.Drawing.Point(415, 3)
        Me.Label732.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label732.Name = "Label732"
        Me.Label732.Size = New System.Drawing.Size(301, 20)
        Me.Label732.TabIndex = 21
        Me.Label732.Text = "Description"
        Me.Label732.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label733
        '
        Me.Label733.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label733.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label733.Location = New System.Drawing.Point(312, 3)
        Me.Label733.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label733.Name = "Label733"
        Me.Label733.Size = New System.Drawing.Size(94, 20)
        Me.Label733.TabIndex = 31
        Me.Label733.Text = "Register"
        Me.Label733.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label734
        '
        Me.Label734.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label734.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label734.Location = New System.Drawing.Point(159, 3)
        Me.Label734.MinimumSize = New System.Drawing.Size(1, 13)
        Me.Label734.Name = "Label734"
        Me.Label734.Size = New System.Drawing.Size(144, 20)
        Me.Label734.TabIndex = 53
        Me.Label734.Text = "Control"
        Me.Label734.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label735
        '
        Me.Label735.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label735.Location = New System.Drawing.Point(23, 34)
        Me.Label735.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label735.Name = "Label735"
        Me.Label735.Size = New System.Drawing.Size(110, 20)
        Me.Label735.TabIndex = 54
        Me.Label735.Text = "RXSW_BIAS"
        Me.Label735.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label736
        '
        Me.Label736.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label736.Location = New System.Drawing.Point(23, 73)
        Me.Label736.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label736.Name = "Label736"
        Me.Label736.Size = New System.Drawing.Size(110, 20)
        Me.Label736.TabIndex = 55
        Me.Label736.Text = "TX_PDET_ATEST"
        Me.Label736.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label737
        '
        Me.Label737.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label737.Location = New System.Drawing.Point(23, 112)
        Me.Label737.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label737.Name = "Label737"
        Me.Label737.Size = New System.Drawing.Size(110, 20)
        Me.Label737.TabIndex = 56
        Me.Label737.Text = "TX_PDET_RANGE"
        Me.Label737.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label738
        '
        Me.Label738.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label738.Location = New System.Drawing.Point(23, 190)
        Me.Label738.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label738.Name = "Label738"
        Me.Label738.Size = New System.Drawing.Size(110, 20)
        Me.Label738.TabIndex = 17
        Me.Label738.Text = "TX_PDET_EN"
        Me.Label738.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label739
        '
        Me.Label739.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label739.Location = New System.Drawing.Point(312, 34)
        Me.Label739.MinimumSize = New System.Drawing.Size(95, 20)
        Me.Label739.Name = "Label739"
        Me.Label739.Size = New System.Drawing.Size(95, 20)
        Me.Label739.TabIndex = 39
        Me.Label739.Text = "PDET_SW_CTRL"
        Me.Label739.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label740
        '
        Me.Label740.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label740.Location = New System.Drawing.Point(312, 73)
        Me.Label740.MinimumSize = New System.Drawing.Size(95, 20)
        Me.Label740.Name = "Label740"
        Me.Label740.Size = New System.Drawing.Size(95, 20)
        Me.Label740.TabIndex = 40
        Me.Label740.Text = "PDET_SW_CTRL"
        Me.Label740.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label741
        '
        Me.Label741.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label741.Location = New System.Drawing.Point(415, 190)
        Me.Label741.MinimumSize = New System.Drawing.Size(150, 20)
        Me.Label741.Name = "Label741"
        Me.Label741.Size = New System.Drawing.Size(150, 20)
        Me.Label741.TabIndex = 30
        Me.Label741.Text = "PDET Enable"
        Me.Label741.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label742
        '
        Me.Label742.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label742.Location = New System.Drawing.Point(312, 112)
        Me.Label742.MinimumSize = New System.Drawing.Size(95, 20)
        Me.Label742.Name = "Label742"
        Me.Label742.Size = New System.Drawing.Size(95, 20)
        Me.Label742.TabIndex = 46
        Me.Label742.Text = "PDET_SW_CTRL"
        Me.Label742.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label743
        '
        Me.Label743.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label743.Location = New System.Drawing.Point(312, 190)
        Me.Label743.MinimumSize = New System.Drawing.Size(95, 20)
        Me.Label743.Name = "Label743"
        Me.Label743.Size = New System.Drawing.Size(95, 20)
        Me.Label743.TabIndex = 43
        Me.Label743.Text = "PDET_SW_CTRL"
        Me.Label743.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label744
        '
        Me.Label744.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label744.Location = New System.Drawing.Point(415, 112)
        Me.Label744.MinimumSize = New System.Drawing.Size(150, 20)
        Me.Label744.Name = "Label744"
        Me.Label744.Size = New System.Drawing.Size(150, 20)
        Me.Label744.TabIndex = 47
        Me.Label744.Text = "Power Range"
        Me.Label744.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label745
        '
        Me.Label745.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label745.Location = New System.Drawing.Point(415, 73)
        Me.Label745.MinimumSize = New System.Drawing.Size(150, 20)
        Me.Label745.Name = "Label745"
        Me.Label745.Size = New System.Drawing.Size(150, 20)
        Me.Label745.TabIndex = 44
        Me.Label745.Text = "PDET Atest control"
        Me.Label745.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudTxPdetAtest
        '
        Me.nudTxPdetAtest.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxPdetAtest.Location = New System.Drawing.Point(201, 73)
        Me.nudTxPdetAtest.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxPdetAtest.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudTxPdetAtest.Name = "nudTxPdetAtest"
        Me.nudTxPdetAtest.Size = New System.Drawing.Size(60, 20)
        Me.nudTxPdetAtest.TabIndex = 62
        Me.nudTxPdetAtest.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxPdetAtest, "PDET_SW_CTRL[6:4] TX_PDET_ATEST")
        '
        'nudPdetRange
        '
        Me.nudPdetRange.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudPdetRange.Location = New System.Drawing.Point(201, 112)
        Me.nudPdetRange.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudPdetRange.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudPdetRange.Name = "nudPdetRange"
        Me.nudPdetRange.Size = New System.Drawing.Size(60, 20)
        Me.nudPdetRange.TabIndex = 63
        Me.nudPdetRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudPdetRange, "PDET_SW_CTRL[3:2] TX_PDET_RANGE")
        '
        'nudRxSwBias
        '
        Me.nudRxSwBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxSwBias.Location = New System.Drawing.Point(201, 34)
        Me.nudRxSwBias.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudRxSwBias.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxSwBias.Name = "nudRxSwBias"
        Me.nudRxSwBias.Size = New System.Drawing.Size(60, 20)
        Me.nudRxSwBias.TabIndex = 64
        Me.nudRxSwBias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudRxSwBias, "PDET_SW_CTRL[13:12] RXSW_BIAS")
        '
        'chkTxPdetAmpEn
        '
        Me.chkTxPdetAmpEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxPdetAmpEn.Checked = False
        Me.chkTxPdetAmpEn.Inverted = False
        Me.chkTxPdetAmpEn.Location = New System.Drawing.Point(191, 146)
        Me.chkTxPdetAmpEn.Margin = New System.Windows.Forms.Padding(0)
        Me.chkTxPdetAmpEn.MinimumSize = New System.Drawing.Size(80, 30)
        Me.chkTxPdetAmpEn.Name = "chkTxPdetAmpEn"
        Me.chkTxPdetAmpEn.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkTxPdetAmpEn.SeparateLabel = True
        Me.chkTxPdetAmpEn.Size = New System.Drawing.Size(80, 30)
        Me.chkTxPdetAmpEn.TabIndex = 139
        Me.chkTxPdetAmpEn.TextCheckbox = ""
        Me.chkTxPdetAmpEn.TextChecked = "Enabled"
        Me.chkTxPdetAmpEn.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkTxPdetAmpEn.TextUnchecked = "Disabled"
        Me.ToolTip1.SetToolTip(Me.chkTxPdetAmpEn, "PDET_SW_CTRL[1] TX_PDET_AMPEN")
        Me.chkTxPdetAmpEn.ToolTipCheckBoxHint = "PDET_SW_CTRL[1] TX_PDET_AMPEN"
        Me.chkTxPdetAmpEn.ToolTipHints = "PDET_SW_CTRL[1] TX_PDET_AMPEN"
        '
        'chkTxPdetEn
        '
        Me.chkTxPdetEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxPdetEn.Checked = False
        Me.chkTxPdetEn.Inverted = False
        Me.chkTxPdetEn.Location = New System.Drawing.Point(191, 185)
        Me.chkTxPdetEn.Margin = New System.Windows.Forms.Padding(0)
        Me.chkTxPdetEn.MinimumSize = New System.Drawing.Size(80, 30)
        Me.chkTxPdetEn.Name = "chkTxPdetEn"
        Me.chkTxPdetEn.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkTxPdetEn.SeparateLabel = True
        Me.chkTxPdetEn.Size = New System.Drawing.Size(80, 30)
        Me.chkTxPdetEn.TabIndex = 140
        Me.chkTxPdetEn.TextCheckbox = ""
        Me.chkTxPdetEn.TextChecked = "Enabled"
        Me.chkTxPdetEn.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkTxPdetEn.TextUnchecked = "Disabled"
        Me.ToolTip1.SetToolTip(Me.chkTxPdetEn, "PDET_SW_CTRL[0] TX_PDET_EN")
        Me.chkTxPdetEn.ToolTipCheckBoxHint = "PDET_SW_CTRL[0] TX_PDET_EN"
        Me.chkTxPdetEn.ToolTipHints = "PDET_SW_CTRL[0] TX_PDET_EN"
        '
        'Label758
        '
        Me.Label758.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label758.Location = New System.Drawing.Point(23, 151)
        Me.Label758.MinimumSize = New System.Drawing.Size(110, 20)
        Me.Label758.Name = "Label758"
        Me.Label758.Size = New System.Drawing.Size(110, 20)
        Me.Label758.TabIndex = 141
        Me.Label758.Text = "TX_PDET_AMPEN"
        Me.Label758.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label759
        '
        Me.Label759.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label759.Location = New System.Drawing.Point(312, 151)
        Me.Label759.MinimumSize = New System.Drawing.Size(95, 20)
        Me.Label759.Name = "Label759"
        Me.Label759.Size = New System.Drawing.Size(95, 20)
        Me.Label759.TabIndex = 142
        Me.Label759.Text = "PDET_SW_CTRL"
        Me.Label759.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label760
        '
        Me.Label760.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label760.Location = New System.Drawing.Point(415, 151)
        Me.Label760.MinimumSize = New System.Drawing.Size(150, 20)
        Me.Label760.Name = "Label760"
        Me.Label760.Size = New System.Drawing.Size(150, 20)
        Me.Label760.TabIndex = 143
        Me.Label760.Text = "PDET diff amp enable"
        Me.Label760.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tabPageGainLUT
        '
        Me.tabPageGainLUT.Controls.Add(Me.tabControlLut)
        Me.tabPageGainLUT.Location = New System.Drawing.Point(4, 22)
        Me.tabPageGainLUT.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPageGainLUT.Name = "tabPageGainLUT"
        Me.tabPageGainLUT.Size = New System.Drawing.Size(192, 74)
        Me.tabPageGainLUT.TabIndex = 13
        Me.tabPageGainLUT.Text = "Gain LUT"
        Me.tabPageGainLUT.UseVisualStyleBackColor = True
        '
        'tabControlLut
        '
        Me.tabControlLut.Controls.Add(Me.tabPageLutSRAM)
        Me.tabControlLut.Controls.Add(Me.tabPageLutEditor)
        Me.tabControlLut.Controls.Add(Me.tabPageLutDirectEntry)
        Me.tabControlLut.Controls.Add(Me.TabPageLutRegister)
        Me.tabControlLut.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabControlLut.Location = New System.Drawing.Point(0, 0)
        Me.tabControlLut.Margin = New System.Windows.Forms.Padding(0)
        Me.tabControlLut.Name = "tabControlLut"
        Me.tabControlLut.Padding = New System.Drawing.Point(0, 0)
        Me.tabControlLut.SelectedIndex = 0
        Me.tabControlLut.Size = New System.Drawing.Size(192, 74)
        Me.tabControlLut.TabIndex = 4
        '
        'tabPageLutSRAM
        '
        Me.tabPageLutSRAM.Controls.Add(Me.TableLayoutPanel27)
        Me.tabPageLutSRAM.Location = New System.Drawing.Point(4, 22)
        Me.tabPageLutSRAM.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPageLutSRAM.Name = "tabPageLutSRAM"
        Me.tabPageLutSRAM.Size = New System.Drawing.Size(184, 48)
        Me.tabPageLutSRAM.TabIndex = 0
        Me.tabPageLutSRAM.Text = "SRAM LUT Entry Select"
        Me.tabPageLutSRAM.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel27
        '
        Me.TableLayoutPanel27.ColumnCount = 1
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel27.Controls.Add(Me.TableLayoutPanel8, 0, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.TableLayoutPanel25, 0, 0)
        Me.TableLayoutPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel27.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel27.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel27.Name = "TableLayoutPanel27"
        Me.TableLayoutPanel27.RowCount = 2
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel27.Size = New System.Drawing.Size(184, 48)
        Me.TableLayoutPanel27.TabIndex = 2
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel8.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel8.ColumnCount = 5
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.nudFastGainLna2Gain, 4, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.nudFastGainLna2FB, 4, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.nudFastGainRfVgaGain, 4, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.Label155, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label147, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Label149, 0, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Label112, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label123, 3, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label124, 4, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label143, 3, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.Label144, 3, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.Label145, 3, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.nudFastGainVga2Ctrl, 1, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.nudFastGainVga1Ctrl, 1, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Label139, 0, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.Label140, 0, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.chkLblFastGainVgaSw3p5, 1, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.chkLblFastGainVgaSw0p25, 1, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.Label148, 0, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.Label150, 0, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.nudFastGainVga1RTune, 1, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.Label141, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.lblLutEntryTxRx, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label142, 3, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Label399, 3, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.chkLblFastGainVga1PtPt2, 1, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.Label401, 3, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.nudFastGainLna1Gain, 4, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.nudFastGainVga2Bias, 4, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.nudFastGainVga1Bias, 4, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.Label405, 3, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.chkLblFastGainVga2PtPt2, 4, 7)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 16)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 8
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(184, 32)
        Me.TableLayoutPanel8.TabIndex = 0
        '
        'nudFastGainLna2Gain
        '
        Me.nudFastGainLna2Gain.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudFastGainLna2Gain.Enabled = False
        Me.nudFastGainLna2Gain.Location = New System.Drawing.Point(141, 30)
        Me.nudFastGainLna2Gain.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudFastGainLna2Gain.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudFastGainLna2Gain.Name = "nudFastGainLna2Gain"
        Me.nudFastGainLna2Gain.Size = New System.Drawing.Size(50, 20)
        Me.nudFastGainLna2Gain.TabIndex = 131
        Me.nudFastGainLna2Gain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudFastGainLna2FB
        '
        Me.nudFastGainLna2FB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudFastGainLna2FB.Enabled = False
        Me.nudFastGainLna2FB.Location = New System.Drawing.Point(141, 29)
        Me.nudFastGainLna2FB.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudFastGainLna2FB.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudFastGainLna2FB.Name = "nudFastGainLna2FB"
        Me.nudFastGainLna2FB.Size = New System.Drawing.Size(50, 20)
        Me.nudFastGainLna2FB.TabIndex = 130
        Me.nudFastGainLna2FB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudFastGainRfVgaGain
        '
        Me.nudFastGainRfVgaGain.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudFastGainRfVgaGain.Enabled = False
        Me.nudFastGainRfVgaGain.Location = New System.Drawing.Point(141, 34)
        Me.nudFastGainRfVgaGain.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudFastGainRfVgaGain.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudFastGainRfVgaGain.Name = "nudFastGainRfVgaGain"
        Me.nudFastGainRfVgaGain.Size = New System.Drawing.Size(50, 20)
        Me.nudFastGainRfVgaGain.TabIndex = 129
        Me.nudFastGainRfVgaGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label155
        '
        Me.Label155.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(6, 6)
        Me.Label155.MinimumSize = New System.Drawing.Size(99, 13)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(99, 13)
        Me.Label155.TabIndex = 69
        Me.Label155.Text = "VGA Field Name"
        '
        'Label147
        '
        Me.Label147.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label147.Location = New System.Drawing.Point(6, 27)
        Me.Label147.MinimumSize = New System.Drawing.Size(69, 13)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(69, 13)
        Me.Label147.TabIndex = 8
        Me.Label147.Text = "VGA2_CTRL"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label149
        '
        Me.Label149.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label149.Location = New System.Drawing.Point(6, 28)
        Me.Label149.MinimumSize = New System.Drawing.Size(69, 13)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(69, 13)
        Me.Label149.TabIndex = 10
        Me.Label149.Text = "VGA1_CTRL"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(49, 6)
        Me.Label112.MinimumSize = New System.Drawing.Size(39, 13)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(39, 13)
        Me.Label112.TabIndex = 75
        Me.Label112.Text = "Value"
        '
        'Label123
        '
        Me.Label123.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(98, 6)
        Me.Label123.MinimumSize = New System.Drawing.Size(89, 13)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(89, 13)
        Me.Label123.TabIndex = 76
        Me.Label123.Text = "FE Field Name"
        '
        'Label124
        '
        Me.Label124.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(141, 6)
        Me.Label124.MinimumSize = New System.Drawing.Size(39, 13)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(39, 13)
        Me.Label124.TabIndex = 77
        Me.Label124.Text = "Value"
        '
        'Label143
        '
        Me.Label143.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label143.Location = New System.Drawing.Point(98, 29)
        Me.Label143.MinimumSize = New System.Drawing.Size(105, 26)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(105, 26)
        Me.Label143.TabIndex = 90
        Me.Label143.Text = "VGA2_BIAS"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label144.Location = New System.Drawing.Point(98, 30)
        Me.Label144.MinimumSize = New System.Drawing.Size(65, 13)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(65, 13)
        Me.Label144.TabIndex = 91
        Me.Label144.Text = "VGA1_BIAS"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label145
        '
        Me.Label145.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label145.Location = New System.Drawing.Point(98, 31)
        Me.Label145.MinimumSize = New System.Drawing.Size(65, 13)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(65, 13)
        Me.Label145.TabIndex = 92
        Me.Label145.Text = "TX_RF_VGA_GAIN"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudFastGainVga2Ctrl
        '
        Me.nudFastGainVga2Ctrl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudFastGainVga2Ctrl.Enabled = False
        Me.nudFastGainVga2Ctrl.Location = New System.Drawing.Point(49, 30)
        Me.nudFastGainVga2Ctrl.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.nudFastGainVga2Ctrl.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudFastGainVga2Ctrl.Name = "nudFastGainVga2Ctrl"
        Me.nudFastGainVga2Ctrl.Size = New System.Drawing.Size(50, 20)
        Me.nudFastGainVga2Ctrl.TabIndex = 102
        Me.nudFastGainVga2Ctrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudFastGainVga1Ctrl
        '
        Me.nudFastGainVga1Ctrl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudFastGainVga1Ctrl.Enabled = False
        Me.nudFastGainVga1Ctrl.Location = New System.Drawing.Point(49, 31)
        Me.nudFastGainVga1Ctrl.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.nudFastGainVga1Ctrl.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudFastGainVga1Ctrl.Name = "nudFastGainVga1Ctrl"
        Me.nudFastGainVga1Ctrl.Size = New System.Drawing.Size(50, 20)
        Me.nudFastGainVga1Ctrl.TabIndex = 103
        Me.nudFastGainVga1Ctrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label139
        '
        Me.Label139.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label139.Location = New System.Drawing.Point(6, 30)
        Me.Label139.MinimumSize = New System.Drawing.Size(78, 13)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(78, 13)
        Me.Label139.TabIndex = 86
        Me.Label139.Text = "VGA_SW_3P5"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label140
        '
        Me.Label140.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label140.Location = New System.Drawing.Point(6, 29)
        Me.Label140.MinimumSize = New System.Drawing.Size(84, 13)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(84, 13)
        Me.Label140.TabIndex = 87
        Me.Label140.Text = "VGA_SW_0P25"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkLblFastGainVgaSw3p5
        '
        Me.chkLblFastGainVgaSw3p5.Checked = False
        Me.chkLblFastGainVgaSw3p5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkLblFastGainVgaSw3p5.Enabled = False
        Me.chkLblFastGainVgaSw3p5.Inverted = False
        Me.chkLblFastGainVgaSw3p5.Location = New System.Drawing.Point(46, 30)
        Me.chkLblFastGainVgaSw3p5.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLblFastGainVgaSw3p5.MinimumSize = New System.Drawing.Size(160, 25)
        Me.chkLblFastGainVgaSw3p5.Name = "chkLblFastGainVgaSw3p5"
        Me.chkLblFastGainVgaSw3p5.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkLblFastGainVgaSw3p5.SeparateLabel = True
        Me.chkLblFastGainVgaSw3p5.Size = New System.Drawing.Size(160, 25)
        Me.chkLblFastGainVgaSw3p5.TabIndex = 99
        Me.chkLblFastGainVgaSw3p5.TextCheckbox = ""
        Me.chkLblFastGainVgaSw3p5.TextChecked = "Atten Disabled (High Gain)"
        Me.chkLblFastGainVgaSw3p5.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblFastGainVgaSw3p5.TextUnchecked = "Atten Enabled (Low Gain)"
        Me.chkLblFastGainVgaSw3p5.ToolTipCheckBoxHint = ""
        Me.chkLblFastGainVgaSw3p5.ToolTipHints = ""
        '
        'chkLblFastGainVgaSw0p25
        '
        Me.chkLblFastGainVgaSw0p25.Checked = False
        Me.chkLblFastGainVgaSw0p25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkLblFastGainVgaSw0p25.Enabled = False
        Me.chkLblFastGainVgaSw0p25.Inverted = False
        Me.chkLblFastGainVgaSw0p25.Location = New System.Drawing.Point(46, 29)
        Me.chkLblFastGainVgaSw0p25.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLblFastGainVgaSw0p25.MinimumSize = New System.Drawing.Size(160, 25)
        Me.chkLblFastGainVgaSw0p25.Name = "chkLblFastGainVgaSw0p25"
        Me.chkLblFastGainVgaSw0p25.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.chkLblFastGainVgaSw0p25.SeparateLabel = True
        Me.chkLblFastGainVgaSw0p25.Size = New System.Drawing.Size(160, 25)
        Me.chkLblFastGainVgaSw0p25.TabIndex = 100
        Me.chkLblFastGainVgaSw0p25.TextCheckbox = ""
        Me.chkLblFastGainVgaSw0p25.TextChecked = "Atten Disabled (High Gain)"
        Me.chkLblFastGainVgaSw0p25.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblFastGainVgaSw0p25.TextUnchecked = "Atten Enabled (Low Gain)"
        Me.chkLblFastGainVgaSw0p25.ToolTipCheckBoxHint = ""
        Me.chkLblFastGainVgaSw0p25.ToolTipHints = ""
        '
        'Label148
        '
        Me.Label148.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label148.Location = New System.Drawing.Point(6, 31)
        Me.Label148.MinimumSize = New System.Drawing.Size(63, 13)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(63, 13)
        Me.Label148.TabIndex = 9
        Me.Label148.Text = "TX VGA1_RTUNE"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label150
        '
        Me.Label150.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label150.Location = New System.Drawing.Point(6, 32)
        Me.Label150.MinimumSize = New System.Drawing.Size(63, 13)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(63, 13)
        Me.Label150.TabIndex = 11
        Me.Label150.Text = "VGA1_PT_PT2"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudFastGainVga1RTune
        '
        Me.nudFastGainVga1RTune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudFastGainVga1RTune.Enabled = False
        Me.nudFastGainVga1RTune.Location = New System.Drawing.Point(49, 34)
        Me.nudFastGainVga1RTune.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudFastGainVga1RTune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudFastGainVga1RTune.Name = "nudFastGainVga1RTune"
        Me.nudFastGainVga1RTune.Size = New System.Drawing.Size(50, 20)
        Me.nudFastGainVga1RTune.TabIndex = 124
        Me.nudFastGainVga1RTune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label141
        '
        Me.Label141.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label141.Location = New System.Drawing.Point(6, 26)
        Me.Label141.MinimumSize = New System.Drawing.Size(89, 26)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(89, 26)
        Me.Label141.TabIndex = 107
        Me.Label141.Text = "TX / RX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(FROM LUT FILE)"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLutEntryTxRx
        '
        Me.lblLutEntryTxRx.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblLutEntryTxRx.AutoSize = True
        Me.lblLutEntryTxRx.Location = New System.Drawing.Point(49, 26)
        Me.lblLutEntryTxRx.Name = "lblLutEntryTxRx"
    End Sub

End Class
