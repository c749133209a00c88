Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        TableLayoutPanel32.Controls.Add(Label414, 0, 0)
        TableLayoutPanel32.Controls.Add(Label415, 1, 0)
        TableLayoutPanel32.Controls.Add(Label416, 3, 0)
        TableLayoutPanel32.Controls.Add(Label417, 0, 1)
        TableLayoutPanel32.Controls.Add(Label418, 3, 6)
        TableLayoutPanel32.Controls.Add(Label419, 0, 2)
        TableLayoutPanel32.Controls.Add(nudMbiasSctatTrim, 1, 2)
        TableLayoutPanel32.Controls.Add(Label420, 3, 2)
        TableLayoutPanel32.Controls.Add(Label423, 0, 3)
        TableLayoutPanel32.Controls.Add(Label424, 0, 4)
        TableLayoutPanel32.Controls.Add(Label425, 0, 6)
        TableLayoutPanel32.Controls.Add(chkLblMbiasSctatEn, 1, 3)
        TableLayoutPanel32.Controls.Add(chkLblMbiasVbgSel, 1, 6)
        TableLayoutPanel32.Controls.Add(Label426, 3, 3)
        TableLayoutPanel32.Controls.Add(Label427, 3, 4)
        TableLayoutPanel32.Controls.Add(Label428, 3, 1)
        TableLayoutPanel32.Controls.Add(Label430, 2, 0)
        TableLayoutPanel32.Controls.Add(Label432, 2, 1)
        TableLayoutPanel32.Controls.Add(Label433, 2, 2)
        TableLayoutPanel32.Controls.Add(Label435, 2, 3)
        TableLayoutPanel32.Controls.Add(Label436, 2, 4)
        TableLayoutPanel32.Controls.Add(Label437, 2, 6)
        TableLayoutPanel32.Controls.Add(Label438, 0, 7)
        TableLayoutPanel32.Controls.Add(Label439, 2, 7)
        TableLayoutPanel32.Controls.Add(Label442, 3, 7)
        TableLayoutPanel32.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel32.Location = New System.Drawing.Point(3, 3)
        TableLayoutPanel32.Name = "TableLayoutPanel32"
        TableLayoutPanel32.RowCount = 8
        TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel32.Size = New System.Drawing.Size(178, 42)
        TableLayoutPanel32.TabIndex = 2
        '
        'Label421
        '
        Label421.Dock = System.Windows.Forms.DockStyle.Fill
        Label421.Location = New System.Drawing.Point(350, 40)
        Label421.MinimumSize = New System.Drawing.Size(86, 13)
        Label421.Name = "Label421"
        Label421.Size = New System.Drawing.Size(86, 13)
        Label421.TabIndex = 66
        Label421.Text = "Internal reference current generator level control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " +/- 30% r" & _
    "eference current control adjustment."
        Label421.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label398
        '
        Label398.Dock = System.Windows.Forms.DockStyle.Fill
        Label398.Location = New System.Drawing.Point(262, 40)
        Label398.MinimumSize = New System.Drawing.Size(62, 13)
        Label398.Name = "Label398"
        Label398.Size = New System.Drawing.Size(79, 13)
        Label398.TabIndex = 65
        Label398.Text = "MBIAS"
        Label398.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudMbiasPtAdj
        '
        nudMbiasPtAdj.Anchor = System.Windows.Forms.AnchorStyles.None
        nudMbiasPtAdj.Location = New System.Drawing.Point(173, 43)
        nudMbiasPtAdj.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        nudMbiasPtAdj.MinimumSize = New System.Drawing.Size(40, 0)
        nudMbiasPtAdj.Name = "nudMbiasPtAdj"
        nudMbiasPtAdj.Size = New System.Drawing.Size(40, 20)
        nudMbiasPtAdj.TabIndex = 64
        nudMbiasPtAdj.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(nudMbiasPtAdj, "MBIAS[4:2] PTADJ")
        '
        'Label397
        '
        Label397.Dock = System.Windows.Forms.DockStyle.Fill
        Label397.Location = New System.Drawing.Point(6, 40)
        Label397.MinimumSize = New System.Drawing.Size(70, 17)
        Label397.Name = "Label397"
        Label397.Size = New System.Drawing.Size(119, 17)
        Label397.TabIndex = 63
        Label397.Text = "PTADJ"
        Label397.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudMbiasPtat2Slope
        '
        nudMbiasPtat2Slope.Anchor = System.Windows.Forms.AnchorStyles.None
        nudMbiasPtat2Slope.Location = New System.Drawing.Point(173, 42)
        nudMbiasPtat2Slope.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        nudMbiasPtat2Slope.MinimumSize = New System.Drawing.Size(40, 0)
        nudMbiasPtat2Slope.Name = "nudMbiasPtat2Slope"
        nudMbiasPtat2Slope.Size = New System.Drawing.Size(40, 20)
        nudMbiasPtat2Slope.TabIndex = 62
        nudMbiasPtat2Slope.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(nudMbiasPtat2Slope, "MBIAS[7:5] PTAT2 SLOPE")
        '
        'nudMbiasSctatCtrl
        '
        nudMbiasSctatCtrl.Anchor = System.Windows.Forms.AnchorStyles.None
        nudMbiasSctatCtrl.Location = New System.Drawing.Point(173, 39)
        nudMbiasSctatCtrl.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        nudMbiasSctatCtrl.MinimumSize = New System.Drawing.Size(40, 0)
        nudMbiasSctatCtrl.Name = "nudMbiasSctatCtrl"
        nudMbiasSctatCtrl.Size = New System.Drawing.Size(40, 20)
        nudMbiasSctatCtrl.TabIndex = 61
        nudMbiasSctatCtrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(nudMbiasSctatCtrl, "MBIAS[15:12] SCTAT_CTRL")
        '
        'chkLblMbiasMbiasEn
        '
        chkLblMbiasMbiasEn.Checked = False
        chkLblMbiasMbiasEn.Dock = System.Windows.Forms.DockStyle.Fill
        chkLblMbiasMbiasEn.Inverted = False
        chkLblMbiasMbiasEn.Location = New System.Drawing.Point(134, 45)
        chkLblMbiasMbiasEn.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblMbiasMbiasEn.Name = "chkLblMbiasMbiasEn"
        chkLblMbiasMbiasEn.SeparateLabel = True
        chkLblMbiasMbiasEn.Size = New System.Drawing.Size(119, 30)
        chkLblMbiasMbiasEn.TabIndex = 57
        chkLblMbiasMbiasEn.TextCheckbox = ""
        chkLblMbiasMbiasEn.TextChecked = "Enabled"
        chkLblMbiasMbiasEn.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        chkLblMbiasMbiasEn.TextUnchecked = "Disabled"
        ToolTip1.SetToolTip(chkLblMbiasMbiasEn, "MBIAS[0] MBIAS_EN")
        chkLblMbiasMbiasEn.ToolTipCheckBoxHint = "MBIAS[0] MBIAS_EN"
        chkLblMbiasMbiasEn.ToolTipHints = "MBIAS[0] MBIAS_EN"
        '
        'Label414
        '
        Label414.Dock = System.Windows.Forms.DockStyle.Fill
        Label414.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label414.Location = New System.Drawing.Point(6, 3)
        Label414.MinimumSize = New System.Drawing.Size(70, 30)
        Label414.Name = "Label414"
        Label414.Size = New System.Drawing.Size(119, 30)
        Label414.TabIndex = 0
        Label414.Text = "Field Name"
        Label414.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label415
        '
        Label415.Dock = System.Windows.Forms.DockStyle.Fill
        Label415.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label415.Location = New System.Drawing.Point(134, 3)
        Label415.MinimumSize = New System.Drawing.Size(69, 30)
        Label415.Name = "Label415"
        Label415.Size = New System.Drawing.Size(119, 30)
        Label415.TabIndex = 1
        Label415.Text = "Control"
        Label415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label416
        '
        Label416.Dock = System.Windows.Forms.DockStyle.Fill
        Label416.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label416.Location = New System.Drawing.Point(350, 3)
        Label416.MinimumSize = New System.Drawing.Size(416, 30)
        Label416.Name = "Label416"
        Label416.Size = New System.Drawing.Size(416, 30)
        Label416.TabIndex = 2
        Label416.Text = "Description"
        Label416.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label417
        '
        Label417.Dock = System.Windows.Forms.DockStyle.Fill
        Label417.Location = New System.Drawing.Point(6, 36)
        Label417.MinimumSize = New System.Drawing.Size(70, 17)
        Label417.Name = "Label417"
        Label417.Size = New System.Drawing.Size(119, 17)
        Label417.TabIndex = 17
        Label417.Text = "SCTAT_CTRL"
        Label417.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label418
        '
        Label418.Dock = System.Windows.Forms.DockStyle.Fill
        Label418.Location = New System.Drawing.Point(350, 41)
        Label418.MinimumSize = New System.Drawing.Size(100, 13)
        Label418.Name = "Label418"
        Label418.Size = New System.Drawing.Size(100, 13)
        Label418.TabIndex = 22
        Label418.Text = "Master Bias VBG source select 0 = PTAT 1 = BG"
        Label418.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label419
        '
        Label419.Dock = System.Windows.Forms.DockStyle.Fill
        Label419.Location = New System.Drawing.Point(6, 37)
        Label419.MinimumSize = New System.Drawing.Size(70, 17)
        Label419.Name = "Label419"
        Label419.Size = New System.Drawing.Size(119, 17)
        Label419.TabIndex = 16
        Label419.Text = "SCTAT_TRIM"
        Label419.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudMbiasSctatTrim
        '
        nudMbiasSctatTrim.Anchor = System.Windows.Forms.AnchorStyles.None
        nudMbiasSctatTrim.Location = New System.Drawing.Point(173, 40)
        nudMbiasSctatTrim.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        nudMbiasSctatTrim.MinimumSize = New System.Drawing.Size(40, 0)
        nudMbiasSctatTrim.Name = "nudMbiasSctatTrim"
        nudMbiasSctatTrim.Size = New System.Drawing.Size(40, 20)
        nudMbiasSctatTrim.TabIndex = 29
        nudMbiasSctatTrim.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(nudMbiasSctatTrim, "MBIAS[11:9] SCTAT_TRIM")
        '
        'Label420
        '
        Label420.Dock = System.Windows.Forms.DockStyle.Fill
        Label420.Location = New System.Drawing.Point(350, 37)
        Label420.MinimumSize = New System.Drawing.Size(100, 13)
        Label420.Name = "Label420"
        Label420.Size = New System.Drawing.Size(100, 13)
        Label420.TabIndex = 19
        Label420.Text = "Super CTAT Bias Trim"
        Label420.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label423
        '
        Label423.Dock = System.Windows.Forms.DockStyle.Fill
        Label423.Location = New System.Drawing.Point(6, 38)
        Label423.MinimumSize = New System.Drawing.Size(70, 17)
        Label423.Name = "Label423"
        Label423.Size = New System.Drawing.Size(119, 17)
        Label423.TabIndex = 34
        Label423.Text = "SCTAT_EN"
        Label423.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label424
        '
        Label424.Dock = System.Windows.Forms.DockStyle.Fill
        Label424.Location = New System.Drawing.Point(6, 39)
        Label424.MinimumSize = New System.Drawing.Size(70, 17)
        Label424.Name = "Label424"
        Label424.Size = New System.Drawing.Size(119, 17)
        Label424.TabIndex = 35
        Label424.Text = "PTAT2_SLOPE"
        Label424.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label425
        '
        Label425.Dock = System.Windows.Forms.DockStyle.Fill
        Label425.Location = New System.Drawing.Point(6, 41)
        Label425.MinimumSize = New System.Drawing.Size(70, 17)
        Label425.Name = "Label425"
        Label425.Size = New System.Drawing.Size(119, 17)
        Label425.TabIndex = 36
        Label425.Text = "VBG_SEL"
        Label425.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkLblMbiasSctatEn
        '
        chkLblMbiasSctatEn.Checked = False
        chkLblMbiasSctatEn.Dock = System.Windows.Forms.DockStyle.Fill
        chkLblMbiasSctatEn.Inverted = False
        chkLblMbiasSctatEn.Location = New System.Drawing.Point(134, 41)
        chkLblMbiasSctatEn.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblMbiasSctatEn.Name = "chkLblMbiasSctatEn"
        chkLblMbiasSctatEn.SeparateLabel = True
        chkLblMbiasSctatEn.Size = New System.Drawing.Size(119, 30)
        chkLblMbiasSctatEn.TabIndex = 37
        chkLblMbiasSctatEn.TextCheckbox = ""
        chkLblMbiasSctatEn.TextChecked = "Enabled"
        chkLblMbiasSctatEn.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        chkLblMbiasSctatEn.TextUnchecked = "Disabled"
        ToolTip1.SetToolTip(chkLblMbiasSctatEn, "MBIAS[8] SCTAT_EN")
        chkLblMbiasSctatEn.ToolTipCheckBoxHint = "MBIAS[8] SCTAT_EN"
        chkLblMbiasSctatEn.ToolTipHints = "MBIAS[8] SCTAT_EN"
        '
        'chkLblMbiasVbgSel
        '
        chkLblMbiasVbgSel.Checked = False
        chkLblMbiasVbgSel.Dock = System.Windows.Forms.DockStyle.Fill
        chkLblMbiasVbgSel.Inverted = False
        chkLblMbiasVbgSel.Location = New System.Drawing.Point(134, 44)
        chkLblMbiasVbgSel.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblMbiasVbgSel.Name = "chkLblMbiasVbgSel"
        chkLblMbiasVbgSel.SeparateLabel = True
        chkLblMbiasVbgSel.Size = New System.Drawing.Size(119, 30)
        chkLblMbiasVbgSel.TabIndex = 39
        chkLblMbiasVbgSel.TextCheckbox = ""
        chkLblMbiasVbgSel.TextChecked = "Bandgap"
        chkLblMbiasVbgSel.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        chkLblMbiasVbgSel.TextUnchecked = "PTAT"
        ToolTip1.SetToolTip(chkLblMbiasVbgSel, "MBIAS[1] VBG_SEL")
        chkLblMbiasVbgSel.ToolTipCheckBoxHint = "MBIAS[1] VBG_SEL"
        chkLblMbiasVbgSel.ToolTipHints = "MBIAS[1] VBG_SEL"
        '
        'Label426
        '
        Label426.Dock = System.Windows.Forms.DockStyle.Fill
        Label426.Location = New System.Drawing.Point(350, 38)
        Label426.MinimumSize = New System.Drawing.Size(83, 13)
        Label426.Name = "Label426"
        Label426.Size = New System.Drawing.Size(83, 13)
        Label426.TabIndex = 40
        Label426.Text = "Super CTAT Bias Enable"
        Label426.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label427
        '
        Label427.Dock = System.Windows.Forms.DockStyle.Fill
        Label427.Location = New System.Drawing.Point(350, 39)
        Label427.MinimumSize = New System.Drawing.Size(86, 13)
        Label427.Name = "Label427"
        Label427.Size = New System.Drawing.Size(86, 13)
        Label427.TabIndex = 41
        Label427.Text = "PTAT2 slope control"
        Label427.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label428
        '
        Label428.Dock = System.Windows.Forms.DockStyle.Fill
        Label428.Location = New System.Drawing.Point(350, 36)
        Label428.MinimumSize = New System.Drawing.Size(115, 13)
        Label428.Name = "Label428"
        Label428.Size = New System.Drawing.Size(115, 13)
        Label428.TabIndex = 42
        Label428.Text = "Super CTAT Bias control"
        Label428.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label430
        '
        Label430.Dock = System.Windows.Forms.DockStyle.Fill
        Label430.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label430.Location = New System.Drawing.Point(262, 3)
        Label430.MinimumSize = New System.Drawing.Size(46, 13)
        Label430.Name = "Label430"
        Label430.Size = New System.Drawing.Size(79, 30)
        Label430.TabIndex = 43
        Label430.Text = "Register"
        Label430.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label432
        '
        Label432.Dock = System.Windows.Forms.DockStyle.Fill
        Label432.Location = New System.Drawing.Point(262, 36)
        Label432.MinimumSize = New System.Drawing.Size(62, 13)
        Label432.Name = "Label432"
        Label432.Size = New System.Drawing.Size(79, 13)
        Label432.TabIndex = 45
        Label432.Text = "MBIAS"
        Label432.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label433
        '
        Label433.Dock = System.Windows.Forms.DockStyle.Fill
        Label433.Location = New System.Drawing.Point(262, 37)
        Label433.MinimumSize = New System.Drawing.Size(62, 13)
        Label433.Name = "Label433"
        Label433.Size = New System.Drawing.Size(79, 13)
        Label433.TabIndex = 46
        Label433.Text = "MBIAS"
        Label433.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label435
        '
        Label435.Dock = System.Windows.Forms.DockStyle.Fill
        Label435.Location = New System.Drawing.Point(262, 38)
        Label435.MinimumSize = New System.Drawing.Size(62, 13)
        Label435.Name = "Label435"
        Label435.Size = New System.Drawing.Size(79, 13)
        Label435.TabIndex = 48
        Label435.Text = "MBIAS"
        Label435.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label436
        '
        Label436.Dock = System.Windows.Forms.DockStyle.Fill
        Label436.Location = New System.Drawing.Point(262, 39)
        Label436.MinimumSize = New System.Drawing.Size(62, 13)
        Label436.Name = "Label436"
        Label436.Size = New System.Drawing.Size(79, 13)
        Label436.TabIndex = 49
        Label436.Text = "MBIAS"
        Label436.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label437
        '
        Label437.Dock = System.Windows.Forms.DockStyle.Fill
        Label437.Location = New System.Drawing.Point(262, 41)
        Label437.MinimumSize = New System.Drawing.Size(62, 13)
        Label437.Name = "Label437"
        Label437.Size = New System.Drawing.Size(79, 13)
        Label437.TabIndex = 50
        Label437.Text = "MBIAS"
        Label437.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label438
        '
        Label438.Dock = System.Windows.Forms.DockStyle.Fill
        Label438.Location = New System.Drawing.Point(6, 42)
        Label438.MinimumSize = New System.Drawing.Size(70, 17)
        Label438.Name = "Label438"
        Label438.Size = New System.Drawing.Size(119, 17)
        Label438.TabIndex = 51
        Label438.Text = "MBIAS_EN"
        Label438.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label439
        '
        Label439.Dock = System.Windows.Forms.DockStyle.Fill
        Label439.Location = New System.Drawing.Point(262, 42)
        Label439.MinimumSize = New System.Drawing.Size(69, 13)
        Label439.Name = "Label439"
        Label439.Size = New System.Drawing.Size(79, 13)
        Label439.TabIndex = 52
        Label439.Text = "MBIAS"
        Label439.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label442
        '
        Label442.Dock = System.Windows.Forms.DockStyle.Fill
        Label442.Location = New System.Drawing.Point(350, 42)
        Label442.MinimumSize = New System.Drawing.Size(176, 13)
        Label442.Name = "Label442"
        Label442.Size = New System.Drawing.Size(176, 13)
        Label442.TabIndex = 55
        Label442.Text = "Master Bias Enable"
        Label442.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPageBist
        '
        TabPageBist.Controls.Add(tlpChipCtrlSRAM)
        TabPageBist.Location = New System.Drawing.Point(4, 22)
        TabPageBist.Name = "TabPageBist"
        TabPageBist.Padding = New System.Windows.Forms.Padding(3)
        TabPageBist.Size = New System.Drawing.Size(184, 48)
        TabPageBist.TabIndex = 2
        TabPageBist.Text = "BIST"
        TabPageBist.UseVisualStyleBackColor = True
        '
        'tlpChipCtrlSRAM
        '
        tlpChipCtrlSRAM.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        tlpChipCtrlSRAM.ColumnCount = 4
        tlpChipCtrlSRAM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        tlpChipCtrlSRAM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        tlpChipCtrlSRAM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        tlpChipCtrlSRAM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        tlpChipCtrlSRAM.Controls.Add(Label580, 2, 7)
        tlpChipCtrlSRAM.Controls.Add(chkSramCrc, 1, 4)
        tlpChipCtrlSRAM.Controls.Add(chkSramBist, 1, 3)
        tlpChipCtrlSRAM.Controls.Add(chkSramInit, 1, 2)
        tlpChipCtrlSRAM.Controls.Add(chkOscEn2, 1, 1)
        tlpChipCtrlSRAM.Controls.Add(TableLayoutPanel39, 1, 7)
        tlpChipCtrlSRAM.Controls.Add(TableLayoutPanel38, 1, 6)
        tlpChipCtrlSRAM.Controls.Add(TableLayoutPanel37, 1, 5)
        tlpChipCtrlSRAM.Controls.Add(Label493, 3, 7)
        tlpChipCtrlSRAM.Controls.Add(Label494, 0, 7)
        tlpChipCtrlSRAM.Controls.Add(Label495, 0, 0)
        tlpChipCtrlSRAM.Controls.Add(Label496, 1, 0)
        tlpChipCtrlSRAM.Controls.Add(Label497, 3, 0)
        tlpChipCtrlSRAM.Controls.Add(Label498, 0, 2)
        tlpChipCtrlSRAM.Controls.Add(Label499, 0, 3)
        tlpChipCtrlSRAM.Controls.Add(Label500, 0, 4)
        tlpChipCtrlSRAM.Controls.Add(Label502, 0, 5)
        tlpChipCtrlSRAM.Controls.Add(Label503, 0, 6)
        tlpChipCtrlSRAM.Controls.Add(Label504, 3, 6)
        tlpChipCtrlSRAM.Controls.Add(Label505, 3, 5)
        tlpChipCtrlSRAM.Controls.Add(Label507, 3, 4)
        tlpChipCtrlSRAM.Controls.Add(Label508, 3, 3)
        tlpChipCtrlSRAM.Controls.Add(Label509, 3, 2)
        tlpChipCtrlSRAM.Controls.Add(Label510, 0, 1)
        tlpChipCtrlSRAM.Controls.Add(Label511, 3, 1)
        tlpChipCtrlSRAM.Controls.Add(Label560, 2, 0)
        tlpChipCtrlSRAM.Controls.Add(Label561, 2, 1)
        tlpChipCtrlSRAM.Controls.Add(Label569, 2, 2)
        tlpChipCtrlSRAM.Controls.Add(Label576, 2, 3)
        tlpChipCtrlSRAM.Controls.Add(Label577, 2, 4)
        tlpChipCtrlSRAM.Controls.Add(Label578, 2, 5)
        tlpChipCtrlSRAM.Controls.Add(Label579, 2, 6)
        tlpChipCtrlSRAM.Controls.Add(Panel6, 0, 8)
        tlpChipCtrlSRAM.Dock = System.Windows.Forms.DockStyle.Fill
        tlpChipCtrlSRAM.Location = New System.Drawing.Point(3, 3)
        tlpChipCtrlSRAM.Name = "tlpChipCtrlSRAM"
        tlpChipCtrlSRAM.RowCount = 9
        tlpChipCtrlSRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        tlpChipCtrlSRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.12121!))
        tlpChipCtrlSRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.12121!))
        tlpChipCtrlSRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.12121!))
        tlpChipCtrlSRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.12121!))
        tlpChipCtrlSRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 17.17172!))
        tlpChipCtrlSRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 17.17172!))
        tlpChipCtrlSRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 17.17172!))
        tlpChipCtrlSRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        tlpChipCtrlSRAM.Size = New System.Drawing.Size(178, 42)
        tlpChipCtrlSRAM.TabIndex = 4
        '
        'Label580
        '
        Label580.Anchor = System.Windows.Forms.AnchorStyles.None
        Label580.AutoSize = True
        Label580.Location = New System.Drawing.Point(264, 18)
        Label580.Name = "Label580"
        Label580.Size = New System.Drawing.Size(31, 1)
        Label580.TabIndex = 67
        Label580.Text = "BIST"
        '
        'chkSramCrc
        '
        chkSramCrc.Checked = False
        chkSramCrc.Dock = System.Windows.Forms.DockStyle.Fill
        chkSramCrc.Inverted = False
        chkSramCrc.Location = New System.Drawing.Point(129, 33)
        chkSramCrc.MinimumSize = New System.Drawing.Size(50, 30)
        chkSramCrc.Name = "chkSramCrc"
        chkSramCrc.SeparateLabel = True
        chkSramCrc.Size = New System.Drawing.Size(95, 30)
        chkSramCrc.TabIndex = 59
        chkSramCrc.TextCheckbox = ""
        chkSramCrc.TextChecked = "Init SRAM CRC"
        chkSramCrc.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        chkSramCrc.TextUnchecked = "Idle"
        ToolTip1.SetToolTip(chkSramCrc, "BIST[2] SRAM_CRC")
        chkSramCrc.ToolTipCheckBoxHint = "BIST[2] SRAM_CRC"
        chkSramCrc.ToolTipHints = "BIST[2] SRAM_CRC"
        '
        'chkSramBist
        '
        chkSramBist.Checked = False
        chkSramBist.Dock = System.Windows.Forms.DockStyle.Fill
        chkSramBist.Inverted = False
        chkSramBist.Location = New System.Drawing.Point(129, 35)
        chkSramBist.MinimumSize = New System.Drawing.Size(50, 30)
        chkSramBist.Name = "chkSramBist"
        chkSramBist.SeparateLabel = True
        chkSramBist.Size = New System.Drawing.Size(95, 30)
        chkSramBist.TabIndex = 58
        chkSramBist.TextCheckbox = ""
        chkSramBist.TextChecked = "Init SRAM BIST"
        chkSramBist.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        chkSramBist.TextUnchecked = "Idle"
        ToolTip1.SetToolTip(chkSramBist, "BIST[1] SRAM_BIST")
        chkSramBist.ToolTipCheckBoxHint = "BIST[1] SRAM_BIST"
        chkSramBist.ToolTipHints = "BIST[1] SRAM_BIST"
        '
        'chkSramInit
        '
        chkSramInit.Checked = False
        chkSramInit.Dock = System.Windows.Forms.DockStyle.Fill
        chkSramInit.Inverted = False
        chkSramInit.Location = New System.Drawing.Point(129, 37)
        chkSramInit.MinimumSize = New System.Drawing.Size(50, 30)
        chkSramInit.Name = "chkSramInit"
        chkSramInit.SeparateLabel = True
        chkSramInit.Size = New System.Drawing.Size(95, 30)
        chkSramInit.TabIndex = 57
        chkSramInit.TextCheckbox = ""
        chkSramInit.TextChecked = "Init SRAM ZEROs"
        chkSramInit.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        chkSramInit.TextUnchecked = "Idle"
        ToolTip1.SetToolTip(chkSramInit, "BIST[0] SRAM_INIT")
        chkSramInit.ToolTipCheckBoxHint = "BIST[0] SRAM_INIT"
        chkSramInit.ToolTipHints = "BIST[0] SRAM_INIT"
        '
        'chkOscEn2
        '
        chkOscEn2.Checked = False
        chkOscEn2.Dock = System.Windows.Forms.DockStyle.Fill
        chkOscEn2.Inverted = False
        chkOscEn2.Location = New System.Drawing.Point(129, 39)
        chkOscEn2.MinimumSize = New System.Drawing.Size(50, 30)
        chkOscEn2.Name = "chkOscEn2"
        chkOscEn2.SeparateLabel = True
        chkOscEn2.Size = New System.Drawing.Size(95, 30)
        chkOscEn2.TabIndex = 56
        chkOscEn2.TextCheckbox = ""
        chkOscEn2.TextChecked = "Enabled"
        chkOscEn2.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        chkOscEn2.TextUnchecked = "Disabled"
        ToolTip1.SetToolTip(chkOscEn2, "ADC_CTRL[7] OSC_EN")
        chkOscEn2.ToolTipCheckBoxHint = "ADC_CTRL[7] OSC_EN"
        chkOscEn2.ToolTipHints = "ADC_CTRL[7] OSC_EN"
        '
        'TableLayoutPanel39
        '
        TableLayoutPanel39.ColumnCount = 1
        TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel39.Controls.Add(btnReadSramCRC, 0, 0)
        TableLayoutPanel39.Controls.Add(nudSramResult, 0, 1)
        TableLayoutPanel39.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel39.Location = New System.Drawing.Point(126, 18)
        TableLayoutPanel39.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel39.Name = "TableLayoutPanel39"
        TableLayoutPanel39.RowCount = 2
        TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel39.Size = New System.Drawing.Size(101, 1)
        TableLayoutPanel39.TabIndex = 52
        '
        'btnReadSramCRC
        '
        btnReadSramCRC.Dock = System.Windows.Forms.DockStyle.Fill
        btnReadSramCRC.Location = New System.Drawing.Point(15, 3)
        btnReadSramCRC.Margin = New System.Windows.Forms.Padding(15, 3, 15, 3)
        btnReadSramCRC.Name = "btnReadSramCRC"
        btnReadSramCRC.Size = New System.Drawing.Size(71, 1)
        btnReadSramCRC.TabIndex = 0
        btnReadSramCRC.Text = "Read"
        btnReadSramCRC.UseVisualStyleBackColor = True
        '
        'nudSramResult
        '
        nudSramResult.Anchor = System.Windows.Forms.AnchorStyles.None
        nudSramResult.Hexadecimal = True
        nudSramResult.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        nudSramResult.Location = New System.Drawing.Point(20, 3)
        nudSramResult.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        nudSramResult.Name = "nudSramResult"
        nudSramResult.ReadOnly = True
        nudSramResult.Size = New System.Drawing.Size(60, 20)
        nudSramResult.TabIndex = 1
        nudSramResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(nudSramResult, "CRC_RESULT[15:0] CRC_RESULT")
        '
        'TableLayoutPanel38
        '
        TableLayoutPanel38.ColumnCount = 1
        TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel38.Controls.Add(btnReadSramDone, 0, 0)
        TableLayoutPanel38.Controls.Add(nudSramDone, 0, 1)
        TableLayoutPanel38.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel38.Location = New System.Drawing.Point(126, 23)
        TableLayoutPanel38.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel38.Name = "TableLayoutPanel38"
        TableLayoutPanel38.RowCount = 2
        TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel38.Size = New System.Drawing.Size(101, 1)
        TableLayoutPanel38.TabIndex = 51
        '
        'btnReadSramDone
        '
        btnReadSramDone.Dock = System.Windows.Forms.DockStyle.Fill
        btnReadSramDone.Location = New System.Drawing.Point(15, 3)
        btnReadSramDone.Margin = New System.Windows.Forms.Padding(15, 3, 15, 3)
        btnReadSramDone.Name = "btnReadSramDone"
        btnReadSramDone.Size = New System.Drawing.Size(71, 1)
        btnReadSramDone.TabIndex = 0
        btnReadSramDone.Text = "Read"
        btnReadSramDone.UseVisualStyleBackColor = True
        '
        'nudSramDone
        '
        nudSramDone.Anchor = System.Windows.Forms.AnchorStyles.None
        nudSramDone.Hexadecimal = True
        nudSramDone.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        nudSramDone.Location = New System.Drawing.Point(20, 3)
        nudSramDone.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        nudSramDone.Name = "nudSramDone"
        nudSramDone.ReadOnly = True
        nudSramDone.Size = New System.Drawing.Size(60, 20)
        nudSramDone.TabIndex = 1
        nudSramDone.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(nudSramDone, "BIST[7] SRAM_DONE")
        '
        'TableLayoutPanel37
        '
        TableLayoutPanel37.ColumnCount = 1
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel37.Controls.Add(btnReadSramError, 0, 0)
        TableLayoutPanel37.Controls.Add(nudSramErrors, 0, 1)
        TableLayoutPanel37.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel37.Location = New System.Drawing.Point(126, 28)
        TableLayoutPanel37.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel37.Name = "TableLayoutPanel37"
        TableLayoutPanel37.RowCount = 2
        TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel37.Size = New System.Drawing.Size(101, 1)
        TableLayoutPanel37.TabIndex = 50
        '
        'btnReadSramError
        '
        btnReadSramError.Dock = System.Windows.Forms.DockStyle.Fill
        btnReadSramError.Location = New System.Drawing.Point(15, 3)
        btnReadSramError.Margin = New System.Windows.Forms.Padding(15, 3, 15, 3)
        btnReadSramError.Name = "btnReadSramError"
        btnReadSramError.Size = New System.Drawing.Size(71, 1)
        btnReadSramError.TabIndex = 0
        btnReadSramError.Text = "Read"
        btnReadSramError.UseVisualStyleBackColor = True
        '
        'nudSramErrors
        '
        nudSramErrors.Anchor = System.Windows.Forms.AnchorStyles.None
        nudSramErrors.Hexadecimal = True
        nudSramErrors.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        nudSramErrors.Location = New System.Drawing.Point(20, 3)
        nudSramErrors.Maximum = New Decimal(New Integer() {4095, 0, 0, 0})
        nudSramErrors.Name = "nudSramErrors"
        nudSramErrors.ReadOnly = True
        nudSramErrors.Size = New System.Drawing.Size(60, 20)
        nudSramErrors.TabIndex = 1
        nudSramErrors.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(nudSramErrors, "BIST[6:4] SRAM_ERR")
        '
        'Label493
        '
        Label493.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label493.AutoSize = True
        Label493.Location = New System.Drawing.Point(336, 18)
        Label493.Name = "Label493"
        Label493.Size = New System.Drawing.Size(1, 1)
        Label493.TabIndex = 25
        Label493.Text = "SRAM CRC Result"
        '
        'Label494
        '
        Label494.Anchor = System.Windows.Forms.AnchorStyles.None
        Label494.AutoSize = True
        Label494.Location = New System.Drawing.Point(24, 18)
        Label494.Name = "Label494"
        Label494.Size = New System.Drawing.Size(78, 1)
        Label494.TabIndex = 23
        Label494.Text = "CRC_RESULT"
        '
        'Label495
        '
        Label495.Anchor = System.Windows.Forms.AnchorStyles.None
        Label495.AutoSize = True
        Label495.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label495.Location = New System.Drawing.Point(28, 11)
        Label495.Name = "Label495"
        Label495.Size = New System.Drawing.Size(70, 13)
        Label495.TabIndex = 0
        Label495.Text = "Field Name"
        Label495.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label496
        '
        Label496.Anchor = System.Windows.Forms.AnchorStyles.None
        Label496.AutoSize = True
        Label496.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label496.Location = New System.Drawing.Point(153, 11)
        Label496.Name = "Label496"
        Label496.Size = New System.Drawing.Size(47, 13)
        Label496.TabIndex = 1
        Label496.Text = "Control"
        Label496.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label497
        '
        Label497.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label497.AutoSize = True
        Label497.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label497.Location = New System.Drawing.Point(336, 11)
        Label497.Name = "Label497"
        Label497.Size = New System.Drawing.Size(1, 13)
        Label497.TabIndex = 2
        Label497.Text = "Description"
        Label497.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label498
        '
        Label498.Anchor = System.Windows.Forms.AnchorStyles.None
        Label498.AutoSize = True
        Label498.Location = New System.Drawing.Point(30, 34)
        Label498.Name = "Label498"
        Label498.Size = New System.Drawing.Size(65, 1)
        Label498.TabIndex = 3
        Label498.Text = "SRAM_INIT"
        '
        'Label499
        '
        Label499.Anchor = System.Windows.Forms.AnchorStyles.None
        Label499.AutoSize = True
        Label499.Location = New System.Drawing.Point(29, 32)
        Label499.Name = "Label499"
        Label499.Size = New System.Drawing.Size(68, 1)
        Label499.TabIndex = 4
        Label499.Text = "SRAM_BIST"
        '
        'Label500
        '
        Label500.Anchor = System.Windows.Forms.AnchorStyles.None
        Label500.AutoSize = True
        Label500.Location = New System.Drawing.Point(30, 30)
        Label500.Name = "Label500"
        Label500.Size = New System.Drawing.Size(66, 1)
        Label500.TabIndex = 5
        Label500.Text = "SRAM_CRC"
        '
        'Label502
        '
        Label502.Anchor = System.Windows.Forms.AnchorStyles.None
        Label502.AutoSize = True
        Label502.Location = New System.Drawing.Point(29, 28)
        Label502.Name = "Label502"
        Label502.Size = New System.Drawing.Size(67, 1)
        Label502.TabIndex = 7
        Label502.Text = "SRAM_ERR"
        '
        'Label503
        '
        Label503.Anchor = System.Windows.Forms.AnchorStyles.None
        Label503.AutoSize = True
        Label503.Location = New System.Drawing.Point(25, 23)
        Label503.Name = "Label503"
        Label503.Size = New System.Drawing.Size(75, 1)
        Label503.TabIndex = 8
        Label503.Text = "SRAM_DONE"
        '
        'Label504
        '
        Label504.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label504.AutoSize = True
        Label504.Location = New System.Drawing.Point(336, 23)
        Label504.Name = "Label504"
        Label504.Size = New System.Drawing.Size(1, 1)
        Label504.TabIndex = 11
        Label504.Text = "SRAM Access Status (INIT, BIST, or CRC) 0 = REQUESTED " & _
    " | 1 = DONE"
        '
        'Label505
        '
        Label505.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label505.AutoSize = True
        Label505.Location = New System.Drawing.Point(336, 28)
        Label505.Name = "Label505"
        Label505.Size = New System.Drawing.Size(1, 1)
        Label505.TabIndex = 12
        Label505.Text = "Number of SRAM BIST Errors (Max 7 reported)"
        '
        'Label507
        '
        Label507.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label507.AutoSize = True
        Label507.Location = New System.Drawing.Point(336, 30)
        Label507.Name = "Label507"
        Label507.Size = New System.Drawing.Size(1, 1)
        Label507.TabIndex = 14
        Label507.Text = "Request SRAM CRC Check Request"
        '
        'Label508
        '
        Label508.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label508.AutoSize = True
        Label508.Location = New System.Drawing.Point(336, 32)
        Label508.Name = "Label508"
        Label508.Size = New System.Drawing.Size(1, 1)
        Label508.TabIndex = 15
        Label508.Text = "Request SRAM Built In Self Test (BIST) "
        '
        'Label509
        '
        Label509.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label509.AutoSize = True
        Label509.Location = New System.Drawing.Point(336, 34)
        Label509.Name = "Label509"
        Label509.Size = New System.Drawing.Size(1, 1)
        Label509.TabIndex = 16
        Label509.Text = "Initialize SRAM to Zeros"
        '
        'Label510
        '
        Label510.Anchor = System.Windows.Forms.AnchorStyles.None
        Label510.AutoSize = True
        Label510.Location = New System.Drawing.Point(38, 36)
        Label510.Name = "Label510"
        Label510.Size = New System.Drawing.Size(50, 1)
        Label510.TabIndex = 54
        Label510.Text = "OSC_EN"
        '
        'Label511
        '
        Label511.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label511.AutoSize = True
        Label511.Location = New System.Drawing.Point(336, 36)
        Label511.Name = "Label511"
        Label511.Size = New System.Drawing.Size(1, 1)
        Label511.TabIndex = 55
        Label511.Text = "Oscillator Enable"
        '
        'Label560
        '
        Label560.Anchor = System.Windows.Forms.AnchorStyles.None
        Label560.AutoSize = True
        Label560.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label560.Location = New System.Drawing.Point(253, 11)
        Label560.Name = "Label560"
        Label560.Size = New System.Drawing.Size(54, 13)
        Label560.TabIndex = 60
        Label560.Text = "Register"
        Label560.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label561
        '
        Label561.Anchor = System.Windows.Forms.AnchorStyles.None
        Label561.AutoSize = True
        Label561.Location = New System.Drawing.Point(264, 36)
        Label561.Name = "Label561"
        Label561.Size = New System.Drawing.Size(31, 1)
        Label561.TabIndex = 61
        Label561.Text = "BIST"
        '
        'Label569
        '
        Label569.Anchor = System.Windows.Forms.AnchorStyles.None
        Label569.AutoSize = True
        Label569.Location = New System.Drawing.Point(264, 34)
        Label569.Name = "Label569"
        Label569.Size = New System.Drawing.Size(31, 1)
        Label569.TabIndex = 62
        Label569.Text = "BIST"
        '
        'Label576
        '
        Label576.Anchor = System.Windows.Forms.AnchorStyles.None
        Label576.AutoSize = True
        Label576.Location = New System.Drawing.Point(264, 32)
        Label576.Name = "Label576"
        Label576.Size = New System.Drawing.Size(31, 1)
        Label576.TabIndex = 63
        Label576.Text = "BIST"
        '
        'Label577
        '
        Label577.Anchor = System.Windows.Forms.AnchorStyles.None
        Label577.AutoSize = True
        Label577.Location = New System.Drawing.Point(264, 30)
        Label577.Name = "Label577"
        Label577.Size = New System.Drawing.Size(31, 1)
        Label577.TabIndex = 64
        Label577.Text = "BIST"
        '
        'Label578
        '
        Label578.Anchor = System.Windows.Forms.AnchorStyles.None
        Label578.AutoSize = True
        Label578.Location = New System.Drawing.Point(264, 28)
        Label578.Name = "Label578"
        Label578.Size = New System.Drawing.Size(31, 1)
        Label578.TabIndex = 65
        Label578.Text = "BIST"
        '
        'Label579
        '
        Label579.Anchor = System.Windows.Forms.AnchorStyles.None
        Label579.AutoSize = True
        Label579.Location = New System.Drawing.Point(264, 23)
        Label579.Name = "Label579"
        Label579.Size = New System.Drawing.Size(31, 1)
        Label579.TabIndex = 66
        Label579.Text = "BIST"
        '
        'Panel6
        '
        Panel6.BackColor = System.Drawing.Color.White
        tlpChipCtrlSRAM.SetColumnSpan(Panel6, 4)
        Panel6.Controls.Add(Label763)
        Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Panel6.Location = New System.Drawing.Point(3, 13)
        Panel6.Margin = New System.Windows.Forms.Padding(0)
        Panel6.Name = "Panel6"
        Panel6.Size = New System.Drawing.Size(172, 30)
        Panel6.TabIndex = 69
        '
        'Label763
        '
        Label763.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label763.AutoSize = True
        Label763.Location = New System.Drawing.Point(20, 10)
        Label763.Name = "Label763"
        Label763.Size = New System.Drawing.Size(695, 13)
        Label763.TabIndex = 68
        Label763.Text = "NOTE:  ENABLE OSC, THE CHECK SRAM_INIT, SRAM_BIST, or SRAM_CRC, THEN READ SRAM_DO" & _
    "NE, FINALLY CLEAR THE CONTROL."
        '
        'tabPageTransmitControls
        '
        tabPageTransmitControls.BackColor = System.Drawing.Color.White
        tabPageTransmitControls.Controls.Add(tabTransmitControls)
        tabPageTransmitControls.Location = New System.Drawing.Point(4, 22)
        tabPageTransmitControls.Name = "tabPageTransmitControls"
        tabPageTransmitControls.Size = New System.Drawing.Size(192, 74)
        tabPageTransmitControls.TabIndex = 6
        tabPageTransmitControls.Text = "Transmit"
        '
        'tabTransmitControls
        '
        tabTransmitControls.Controls.Add(tabTxEnWarmup)
        tabTransmitControls.Controls.Add(tabTxVgaFeSet)
        tabTransmitControls.Controls.Add(tabTxBias)
        tabTransmitControls.Controls.Add(tabTxCal)
        tabTransmitControls.Dock = System.Windows.Forms.DockStyle.Fill
        tabTransmitControls.Location = New System.Drawing.Point(0, 0)
        tabTransmitControls.Margin = New System.Windows.Forms.Padding(0)
        tabTransmitControls.Name = "tabTransmitControls"
        tabTransmitControls.SelectedIndex = 0
        tabTransmitControls.Size = New System.Drawing.Size(192, 74)
        tabTransmitControls.TabIndex = 0
        '
        'tabTxEnWarmup
        '
        tabTxEnWarmup.BackColor = System.Drawing.Color.White
        tabTxEnWarmup.Controls.Add(TableLayoutPanel18)
        tabTxEnWarmup.Location = New System.Drawing.Point(4, 22)
        tabTxEnWarmup.Margin = New System.Windows.Forms.Padding(0)
        tabTxEnWarmup.Name = "tabTxEnWarmup"
        tabTxEnWarmup.Padding = New System.Windows.Forms.Padding(3)
        tabTxEnWarmup.Size = New System.Drawing.Size(184, 48)
        tabTxEnWarmup.TabIndex = 2
        tabTxEnWarmup.Text = "Enable / Warmup"
        '
        'TableLayoutPanel18
        '
        TableLayoutPanel18.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        TableLayoutPanel18.ColumnCount = 7
        TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        TableLayoutPanel18.Controls.Add(Label445, 6, 9)
        TableLayoutPanel18.Controls.Add(Label444, 6, 8)
        TableLayoutPanel18.Controls.Add(Label443, 2, 9)
        TableLayoutPanel18.Controls.Add(Label441, 2, 8)
        TableLayoutPanel18.Controls.Add(Label91, 1, 0)
        TableLayoutPanel18.Controls.Add(Label92, 5, 0)
        TableLayoutPanel18.Controls.Add(Label93, 0, 2)
        TableLayoutPanel18.Controls.Add(Label161, 4, 2)
        TableLayoutPanel18.Controls.Add(btnTxWarmupAllOn, 1, 1)
        TableLayoutPanel18.Controls.Add(btnTxWarmupAllOff, 1, 10)
        TableLayoutPanel18.Controls.Add(btnTxEnableAllOn, 5, 1)
        TableLayoutPanel18.Controls.Add(btnTxEnableAllOff, 5, 10)
        TableLayoutPanel18.Controls.Add(chkTxBiasWarmupEn, 1, 2)
        TableLayoutPanel18.Controls.Add(chkTxBiasEn, 5, 2)
        TableLayoutPanel18.Controls.Add(Label89, 0, 0)
        TableLayoutPanel18.Controls.Add(Label262, 2, 0)
        TableLayoutPanel18.Controls.Add(Label271, 4, 0)
        TableLayoutPanel18.Controls.Add(Label272, 6, 0)
        TableLayoutPanel18.Controls.Add(Label273, 2, 2)
        TableLayoutPanel18.Controls.Add(Label274, 2, 4)
        TableLayoutPanel18.Controls.Add(Label275, 2, 3)
        TableLayoutPanel18.Controls.Add(Label276, 2, 5)
        TableLayoutPanel18.Controls.Add(Label277, 2, 6)
        TableLayoutPanel18.Controls.Add(Label278, 2, 7)
        TableLayoutPanel18.Controls.Add(Label279, 6, 2)
        TableLayoutPanel18.Controls.Add(Label280, 6, 3)
        TableLayoutPanel18.Controls.Add(Label281, 6, 4)
        TableLayoutPanel18.Controls.Add(Label282, 6, 5)
        TableLayoutPanel18.Controls.Add(Label283, 6, 7)
        TableLayoutPanel18.Controls.Add(Label284, 6, 6)
        TableLayoutPanel18.Controls.Add(Label101, 0, 3)
        TableLayoutPanel18.Controls.Add(Label102, 4, 3)
        TableLayoutPanel18.Controls.Add(chkTxPaEn, 5, 3)
        TableLayoutPanel18.Controls.Add(chkTxPaWarmupEn, 1, 3)
        TableLayoutPanel18.Controls.Add(Label100, 0, 4)
        TableLayoutPanel18.Controls.Add(chkTxDriverWarmupEn, 1, 4)
        TableLayoutPanel18.Controls.Add(Label158, 4, 4)
        TableLayoutPanel18.Controls.Add(chkTxDriverEn, 5, 4)
        TableLayoutPanel18.Controls.Add(Label99, 0, 7)
        TableLayoutPanel18.Controls.Add(Label96, 0, 5)
        TableLayoutPanel18.Controls.Add(chkTxMixerWarmupEn, 1, 5)
        TableLayoutPanel18.Controls.Add(Label159, 4, 5)
        TableLayoutPanel18.Controls.Add(chkTxMixerEn, 5, 5)
        TableLayoutPanel18.Controls.Add(Label95, 0, 6)
        TableLayoutPanel18.Controls.Add(chkTxVgaBiasWarmupEn, 1, 7)
        TableLayoutPanel18.Controls.Add(chkTxLoDriverWarmupEn, 1, 6)
        TableLayoutPanel18.Controls.Add(Label160, 4, 6)
        TableLayoutPanel18.Controls.Add(chkTxVgaBiasEn, 5, 7)
        TableLayoutPanel18.Controls.Add(chkTxLoDriverEn, 5, 6)
        TableLayoutPanel18.Controls.Add(Label157, 4, 7)
        TableLayoutPanel18.Controls.Add(Label422, 0, 8)
        TableLayoutPanel18.Controls.Add(Label434, 4, 8)
        TableLayoutPanel18.Controls.Add(Label431, 0, 9)
        TableLayoutPanel18.Controls.Add(Label440, 4, 9)
        TableLayoutPanel18.Controls.Add(chkTxVga2WarmupEn, 1, 8)
        TableLayoutPanel18.Controls.Add(chkTxVga1WarmupEn, 1, 9)
        TableLayoutPanel18.Controls.Add(chkTxVga2En, 5, 8)
        TableLayoutPanel18.Controls.Add(chkTxVga1En, 5, 9)
        TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel18.Location = New System.Drawing.Point(3, 3)
        TableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel18.Name = "TableLayoutPanel18"
        TableLayoutPanel18.RowCount = 11
        TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        TableLayoutPanel18.Size = New System.Drawing.Size(178, 42)
        TableLayoutPanel18.TabIndex = 0
        '
        'Label445
        '
        Label445.Dock = System.Windows.Forms.DockStyle.Fill
        Label445.Location = New System.Drawing.Point(59, 17)
    End Sub

#End Region

End Class
