Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.TableLayoutPanel40.Controls.Add(Me.Label565, 6, 4)
        Me.TableLayoutPanel40.Controls.Add(Me.Label566, 6, 5)
        Me.TableLayoutPanel40.Controls.Add(Me.Label567, 6, 6)
        Me.TableLayoutPanel40.Controls.Add(Me.Label568, 6, 7)
        Me.TableLayoutPanel40.Controls.Add(Me.nudTxLoDrvCTuneQ, 1, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.nudTxLoDrvVCasc, 1, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.nudDaqQVcm, 1, 6)
        Me.TableLayoutPanel40.Controls.Add(Me.nudTxLoDrvCTuneI, 1, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.nudTxLoBufCasc, 5, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.nudTxLoVgaCtrl, 5, 4)
        Me.TableLayoutPanel40.Controls.Add(Me.trkTxDacI, 5, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.trkTxDaqQ, 1, 7)
        Me.TableLayoutPanel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel40.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel40.Name = "TableLayoutPanel40"
        Me.TableLayoutPanel40.RowCount = 8
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel40.Size = New System.Drawing.Size(172, 36)
        Me.TableLayoutPanel40.TabIndex = 1
        '
        'chkTxLoVcmRange
        '
        Me.chkTxLoVcmRange.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxLoVcmRange.Checked = False
        Me.chkTxLoVcmRange.Inverted = False
        Me.chkTxLoVcmRange.Location = New System.Drawing.Point(103, 32)
        Me.chkTxLoVcmRange.Margin = New System.Windows.Forms.Padding(0)
        Me.chkTxLoVcmRange.MinimumSize = New System.Drawing.Size(70, 30)
        Me.chkTxLoVcmRange.Name = "chkTxLoVcmRange"
        Me.chkTxLoVcmRange.SeparateLabel = True
        Me.chkTxLoVcmRange.Size = New System.Drawing.Size(70, 30)
        Me.chkTxLoVcmRange.TabIndex = 129
        Me.chkTxLoVcmRange.TextCheckbox = ""
        Me.chkTxLoVcmRange.TextChecked = "VCM 1.5-2.1"
        Me.chkTxLoVcmRange.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkTxLoVcmRange.TextUnchecked = "VCM 1.3-1.9"
        Me.ToolTip1.SetToolTip(Me.chkTxLoVcmRange, "TX_QDAC[14] TX_LO_VCM_RANGE")
        Me.chkTxLoVcmRange.ToolTipCheckBoxHint = ""
        Me.chkTxLoVcmRange.ToolTipHints = ""
        '
        'chkTxDacVcmCmn
        '
        Me.chkTxDacVcmCmn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxDacVcmCmn.Checked = False
        Me.chkTxDacVcmCmn.Inverted = False
        Me.chkTxDacVcmCmn.Location = New System.Drawing.Point(103, 34)
        Me.chkTxDacVcmCmn.Margin = New System.Windows.Forms.Padding(0)
        Me.chkTxDacVcmCmn.MinimumSize = New System.Drawing.Size(70, 30)
        Me.chkTxDacVcmCmn.Name = "chkTxDacVcmCmn"
        Me.chkTxDacVcmCmn.SeparateLabel = True
        Me.chkTxDacVcmCmn.Size = New System.Drawing.Size(70, 30)
        Me.chkTxDacVcmCmn.TabIndex = 130
        Me.chkTxDacVcmCmn.TextCheckbox = ""
        Me.chkTxDacVcmCmn.TextChecked = "COMMON"
        Me.chkTxDacVcmCmn.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkTxDacVcmCmn.TextUnchecked = "SEPARATE"
        Me.ToolTip1.SetToolTip(Me.chkTxDacVcmCmn, "TX_QDAC[13] TX_DAC_VCM_CMN")
        Me.chkTxDacVcmCmn.ToolTipCheckBoxHint = ""
        Me.chkTxDacVcmCmn.ToolTipHints = ""
        '
        'nudTxLoVgaCTune
        '
        Me.nudTxLoVgaCTune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxLoVgaCTune.Location = New System.Drawing.Point(196, 41)
        Me.nudTxLoVgaCTune.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTxLoVgaCTune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxLoVgaCTune.Name = "nudTxLoVgaCTune"
        Me.nudTxLoVgaCTune.Size = New System.Drawing.Size(50, 20)
        Me.nudTxLoVgaCTune.TabIndex = 59
        Me.nudTxLoVgaCTune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxLoVgaCTune, "TXLO_SPARE[3] TXLO_VGA_CTUNE")
        '
        'nudTxLoMultCTune
        '
        Me.nudTxLoMultCTune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxLoMultCTune.Location = New System.Drawing.Point(196, 39)
        Me.nudTxLoMultCTune.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTxLoMultCTune.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxLoMultCTune.Name = "nudTxLoMultCTune"
        Me.nudTxLoMultCTune.Size = New System.Drawing.Size(50, 20)
        Me.nudTxLoMultCTune.TabIndex = 58
        Me.nudTxLoMultCTune.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxLoMultCTune, "TXLO_SPARE[4] TXLO_MULT_CTUNE")
        '
        'nudTxLoCt4x
        '
        Me.nudTxLoCt4x.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxLoCt4x.Location = New System.Drawing.Point(196, 37)
        Me.nudTxLoCt4x.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxLoCt4x.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxLoCt4x.Name = "nudTxLoCt4x"
        Me.nudTxLoCt4x.Size = New System.Drawing.Size(50, 20)
        Me.nudTxLoCt4x.TabIndex = 57
        Me.nudTxLoCt4x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxLoCt4x, "TXLO_CT[2:0] TXLO_CT_4X")
        '
        'nudTxDacIVcm
        '
        Me.nudTxDacIVcm.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxDacIVcm.Location = New System.Drawing.Point(196, 29)
        Me.nudTxDacIVcm.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudTxDacIVcm.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxDacIVcm.Name = "nudTxDacIVcm"
        Me.nudTxDacIVcm.Size = New System.Drawing.Size(50, 20)
        Me.nudTxDacIVcm.TabIndex = 56
        Me.nudTxDacIVcm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxDacIVcm, "TX_IDAC[12:9] TX_DACI_VCM")
        '
        'Label357
        '
        Me.Label357.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label357.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.Location = New System.Drawing.Point(6, 3)
        Me.Label357.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(91, 20)
        Me.Label357.TabIndex = 0
        Me.Label357.Text = "Field Name"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label359
        '
        Me.Label359.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label359.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.Location = New System.Drawing.Point(106, 3)
        Me.Label359.MinimumSize = New System.Drawing.Size(40, 13)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(40, 20)
        Me.Label359.TabIndex = 1
        Me.Label359.Text = "Control"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label360
        '
        Me.Label360.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label360.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.Location = New System.Drawing.Point(93, 3)
        Me.Label360.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(94, 20)
        Me.Label360.TabIndex = 2
        Me.Label360.Text = "Field Name"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label361
        '
        Me.Label361.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label361.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.Location = New System.Drawing.Point(196, 3)
        Me.Label361.MinimumSize = New System.Drawing.Size(40, 13)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(40, 20)
        Me.Label361.TabIndex = 3
        Me.Label361.Text = "Control"
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label362
        '
        Me.Label362.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label362.Location = New System.Drawing.Point(6, 26)
        Me.Label362.MinimumSize = New System.Drawing.Size(56, 13)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(91, 13)
        Me.Label362.TabIndex = 4
        Me.Label362.Text = "TX_LODRV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CTUNEQ"
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label378
        '
        Me.Label378.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label378.Location = New System.Drawing.Point(6, 28)
        Me.Label378.MinimumSize = New System.Drawing.Size(61, 13)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(91, 13)
        Me.Label378.TabIndex = 5
        Me.Label378.Text = "TX_LODRV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VCASC"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label379
        '
        Me.Label379.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label379.Location = New System.Drawing.Point(6, 30)
        Me.Label379.MinimumSize = New System.Drawing.Size(100, 13)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(100, 13)
        Me.Label379.TabIndex = 6
        Me.Label379.Text = "TX_LODRV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CTUNEI"
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label380
        '
        Me.Label380.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label380.Location = New System.Drawing.Point(6, 32)
        Me.Label380.MinimumSize = New System.Drawing.Size(79, 13)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(91, 13)
        Me.Label380.TabIndex = 7
        Me.Label380.Text = "TX_LO_VCM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RANGE"
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label381
        '
        Me.Label381.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label381.Location = New System.Drawing.Point(6, 34)
        Me.Label381.MinimumSize = New System.Drawing.Size(84, 13)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(91, 13)
        Me.Label381.TabIndex = 8
        Me.Label381.Text = "TX_DAC_VCM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CMN"
        Me.Label381.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label383
        '
        Me.Label383.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label383.Location = New System.Drawing.Point(6, 36)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(91, 1)
        Me.Label383.TabIndex = 9
        Me.Label383.Text = "TX_DACQ_VCM"
        Me.Label383.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label522
        '
        Me.Label522.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label522.Location = New System.Drawing.Point(6, 38)
        Me.Label522.MinimumSize = New System.Drawing.Size(74, 13)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(91, 13)
        Me.Label522.TabIndex = 10
        Me.Label522.Text = "TX_DACQ"
        Me.Label522.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label538
        '
        Me.Label538.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label538.Location = New System.Drawing.Point(93, 38)
        Me.Label538.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(94, 20)
        Me.Label538.TabIndex = 15
        Me.Label538.Text = "TXLO_VGA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CTUNE"
        Me.Label538.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label539
        '
        Me.Label539.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label539.Location = New System.Drawing.Point(93, 36)
        Me.Label539.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(94, 20)
        Me.Label539.TabIndex = 16
        Me.Label539.Text = "TXLO_MULT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CTUNE"
        Me.Label539.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label544
        '
        Me.Label544.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label544.Location = New System.Drawing.Point(93, 34)
        Me.Label544.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(94, 20)
        Me.Label544.TabIndex = 17
        Me.Label544.Text = "TXLO_CT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4X"
        Me.Label544.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label545
        '
        Me.Label545.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label545.Location = New System.Drawing.Point(93, 32)
        Me.Label545.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(94, 20)
        Me.Label545.TabIndex = 18
        Me.Label545.Text = "TXLO_VGA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CTRL"
        Me.Label545.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label546
        '
        Me.Label546.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label546.Location = New System.Drawing.Point(93, 30)
        Me.Label546.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(94, 20)
        Me.Label546.TabIndex = 19
        Me.Label546.Text = "TXLO_BUF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CASC"
        Me.Label546.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label547
        '
        Me.Label547.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label547.Location = New System.Drawing.Point(93, 28)
        Me.Label547.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(94, 20)
        Me.Label547.TabIndex = 20
        Me.Label547.Text = "TX_DACI"
        Me.Label547.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label550
        '
        Me.Label550.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label550.Location = New System.Drawing.Point(93, 26)
        Me.Label550.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(94, 20)
        Me.Label550.TabIndex = 22
        Me.Label550.Text = "TX_DACI_VCM"
        Me.Label550.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label551
        '
        Me.Label551.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label551.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label551.Location = New System.Drawing.Point(-6, 3)
        Me.Label551.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(84, 20)
        Me.Label551.TabIndex = 23
        Me.Label551.Text = "Register"
        Me.Label551.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label552
        '
        Me.Label552.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label552.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label552.Location = New System.Drawing.Point(84, 3)
        Me.Label552.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(82, 20)
        Me.Label552.TabIndex = 24
        Me.Label552.Text = "Register"
        Me.Label552.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label553
        '
        Me.Label553.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label553.Location = New System.Drawing.Point(-6, 26)
        Me.Label553.MinimumSize = New System.Drawing.Size(47, 13)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(84, 13)
        Me.Label553.TabIndex = 25
        Me.Label553.Text = "TX_LODRV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BIAS"
        Me.Label553.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label554
        '
        Me.Label554.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label554.Location = New System.Drawing.Point(-6, 28)
        Me.Label554.MinimumSize = New System.Drawing.Size(47, 13)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(84, 13)
        Me.Label554.TabIndex = 26
        Me.Label554.Text = "TX_LODRV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BIAS"
        Me.Label554.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label555
        '
        Me.Label555.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label555.Location = New System.Drawing.Point(-6, 30)
        Me.Label555.MinimumSize = New System.Drawing.Size(70, 13)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(84, 13)
        Me.Label555.TabIndex = 27
        Me.Label555.Text = "TX_LODRV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BIAS"
        Me.Label555.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label556
        '
        Me.Label556.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label556.Location = New System.Drawing.Point(-6, 32)
        Me.Label556.MinimumSize = New System.Drawing.Size(70, 13)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(84, 13)
        Me.Label556.TabIndex = 28
        Me.Label556.Text = "TX_QDAC"
        Me.Label556.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label557
        '
        Me.Label557.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label557.Location = New System.Drawing.Point(-6, 34)
        Me.Label557.MinimumSize = New System.Drawing.Size(70, 13)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(84, 13)
        Me.Label557.TabIndex = 29
        Me.Label557.Text = "TX_QDAC"
        Me.Label557.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label558
        '
        Me.Label558.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label558.Location = New System.Drawing.Point(-6, 36)
        Me.Label558.MinimumSize = New System.Drawing.Size(69, 13)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(84, 13)
        Me.Label558.TabIndex = 30
        Me.Label558.Text = "TX_QDAC"
        Me.Label558.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label559
        '
        Me.Label559.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label559.Location = New System.Drawing.Point(-6, 38)
        Me.Label559.MinimumSize = New System.Drawing.Size(69, 13)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(84, 13)
        Me.Label559.TabIndex = 31
        Me.Label559.Text = "TX_QDAC"
        Me.Label559.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label562
        '
        Me.Label562.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label562.Location = New System.Drawing.Point(84, 26)
        Me.Label562.MinimumSize = New System.Drawing.Size(74, 13)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(82, 13)
        Me.Label562.TabIndex = 34
        Me.Label562.Text = "TX_IDAC"
        Me.Label562.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label563
        '
        Me.Label563.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label563.Location = New System.Drawing.Point(84, 28)
        Me.Label563.MinimumSize = New System.Drawing.Size(74, 13)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(82, 13)
        Me.Label563.TabIndex = 35
        Me.Label563.Text = "TX_IDAC"
        Me.Label563.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label564
        '
        Me.Label564.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label564.Location = New System.Drawing.Point(84, 30)
        Me.Label564.MinimumSize = New System.Drawing.Size(70, 13)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(82, 13)
        Me.Label564.TabIndex = 36
        Me.Label564.Text = "TXLO_CT"
        Me.Label564.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label565
        '
        Me.Label565.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label565.Location = New System.Drawing.Point(84, 32)
        Me.Label565.MinimumSize = New System.Drawing.Size(74, 13)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(82, 13)
        Me.Label565.TabIndex = 37
        Me.Label565.Text = "TXLO_CT"
        Me.Label565.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label566
        '
        Me.Label566.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label566.Location = New System.Drawing.Point(84, 34)
        Me.Label566.MinimumSize = New System.Drawing.Size(63, 13)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(82, 13)
        Me.Label566.TabIndex = 38
        Me.Label566.Text = "TXLO_CT"
        Me.Label566.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label567
        '
        Me.Label567.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label567.Location = New System.Drawing.Point(84, 36)
        Me.Label567.MinimumSize = New System.Drawing.Size(63, 13)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(82, 13)
        Me.Label567.TabIndex = 39
        Me.Label567.Text = "TXLO_SPARE"
        Me.Label567.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label568
        '
        Me.Label568.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label568.Location = New System.Drawing.Point(84, 38)
        Me.Label568.MinimumSize = New System.Drawing.Size(63, 13)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(82, 13)
        Me.Label568.TabIndex = 40
        Me.Label568.Text = "TXLO_SPARE"
        Me.Label568.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudTxLoDrvCTuneQ
        '
        Me.nudTxLoDrvCTuneQ.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxLoDrvCTuneQ.Location = New System.Drawing.Point(106, 29)
        Me.nudTxLoDrvCTuneQ.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxLoDrvCTuneQ.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxLoDrvCTuneQ.Name = "nudTxLoDrvCTuneQ"
        Me.nudTxLoDrvCTuneQ.Size = New System.Drawing.Size(50, 20)
        Me.nudTxLoDrvCTuneQ.TabIndex = 44
        Me.nudTxLoDrvCTuneQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxLoDrvCTuneQ, "TX_LODRV_BIAS[11:10] TX_LODRV_CTUNEQ")
        '
        'nudTxLoDrvVCasc
        '
        Me.nudTxLoDrvVCasc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxLoDrvVCasc.Location = New System.Drawing.Point(106, 31)
        Me.nudTxLoDrvVCasc.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxLoDrvVCasc.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxLoDrvVCasc.Name = "nudTxLoDrvVCasc"
        Me.nudTxLoDrvVCasc.Size = New System.Drawing.Size(50, 20)
        Me.nudTxLoDrvVCasc.TabIndex = 45
        Me.nudTxLoDrvVCasc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxLoDrvVCasc, "TX_LODRV_BIAS[9:8] TX_LODRV_VCASC")
        '
        'nudDaqQVcm
        '
        Me.nudDaqQVcm.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudDaqQVcm.Location = New System.Drawing.Point(106, 39)
        Me.nudDaqQVcm.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudDaqQVcm.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudDaqQVcm.Name = "nudDaqQVcm"
        Me.nudDaqQVcm.Size = New System.Drawing.Size(50, 20)
        Me.nudDaqQVcm.TabIndex = 48
        Me.nudDaqQVcm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudDaqQVcm, "TX_QDAC[12:9] TX_DACQ_VCM")
        '
        'nudTxLoDrvCTuneI
        '
        Me.nudTxLoDrvCTuneI.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxLoDrvCTuneI.Location = New System.Drawing.Point(106, 33)
        Me.nudTxLoDrvCTuneI.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxLoDrvCTuneI.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxLoDrvCTuneI.Name = "nudTxLoDrvCTuneI"
        Me.nudTxLoDrvCTuneI.Size = New System.Drawing.Size(50, 20)
        Me.nudTxLoDrvCTuneI.TabIndex = 60
        Me.nudTxLoDrvCTuneI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxLoDrvCTuneI, "TX_LODRV_BIAS[7:6] TX_LODRV_CTUNEI")
        '
        'nudTxLoBufCasc
        '
        Me.nudTxLoBufCasc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxLoBufCasc.Location = New System.Drawing.Point(196, 33)
        Me.nudTxLoBufCasc.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxLoBufCasc.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxLoBufCasc.Name = "nudTxLoBufCasc"
        Me.nudTxLoBufCasc.Size = New System.Drawing.Size(50, 20)
        Me.nudTxLoBufCasc.TabIndex = 61
        Me.nudTxLoBufCasc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxLoBufCasc, "TXLO_CT[14:13] TXLO_BUF_CASC")
        '
        'nudTxLoVgaCtrl
        '
        Me.nudTxLoVgaCtrl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxLoVgaCtrl.Location = New System.Drawing.Point(196, 35)
        Me.nudTxLoVgaCtrl.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxLoVgaCtrl.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nudTxLoVgaCtrl.Name = "nudTxLoVgaCtrl"
        Me.nudTxLoVgaCtrl.Size = New System.Drawing.Size(50, 20)
        Me.nudTxLoVgaCtrl.TabIndex = 62
        Me.nudTxLoVgaCtrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.nudTxLoVgaCtrl, "TXLO_CT[5:3] TXLO_VGA_CTRL")
        '
        'trkTxDacI
        '
        Me.trkTxDacI.ChangeIncrement = 1
        Me.trkTxDacI.ChangeLarge = 64
        Me.trkTxDacI.ChangeSmall = 16
        Me.trkTxDacI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkTxDacI.Location = New System.Drawing.Point(193, 28)
        Me.trkTxDacI.Margin = New System.Windows.Forms.Padding(0)
        Me.trkTxDacI.maxValue = 511
        Me.trkTxDacI.MinimumSize = New System.Drawing.Size(100, 35)
        Me.trkTxDacI.minValue = 0
        Me.trkTxDacI.Name = "trkTxDacI"
        Me.trkTxDacI.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkTxDacI.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkTxDacI.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkTxDacI.Size = New System.Drawing.Size(100, 35)
        Me.trkTxDacI.SkippedValues = Nothing
        Me.trkTxDacI.SkipValues = False
        Me.trkTxDacI.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkTxDacI.TabIndex = 131
        Me.trkTxDacI.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkTxDacI.TextBoxDataType = F5701.calneTia.eTextBoxDataType.Int
        Me.trkTxDacI.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkTxDacI.textBoxForeColor = System.Drawing.Color.Black
        Me.trkTxDacI.textBoxformatString = ""
        Me.trkTxDacI.textBoxName = Nothing
        Me.trkTxDacI.TextBoxSize = New System.Drawing.Size(34, 20)
        Me.trkTxDacI.textBoxStringPrepend = ""
        Me.trkTxDacI.TickInterval = 64
        Me.trkTxDacI.TickOffset = 3
        Me.trkTxDacI.TickThickness = 1.0!
        Me.trkTxDacI.TickType = F5701.gTrackBar.eTickType.Down_Left
        Me.trkTxDacI.TickWidth = 7
        Me.ToolTip1.SetToolTip(Me.trkTxDacI, "TX_IDAC[8:0] TX_DACI")
        Me.trkTxDacI.ToolTipHints = ""
        Me.trkTxDacI.Value = 0
        Me.trkTxDacI.ValueDivisior = F5701.gTrackBar.eValueDivisor.e1
        '
        'trkTxDaqQ
        '
        Me.trkTxDaqQ.ChangeIncrement = 1
        Me.trkTxDaqQ.ChangeLarge = 64
        Me.trkTxDaqQ.ChangeSmall = 16
        Me.trkTxDaqQ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkTxDaqQ.Location = New System.Drawing.Point(103, 38)
        Me.trkTxDaqQ.Margin = New System.Windows.Forms.Padding(0)
        Me.trkTxDaqQ.maxValue = 511
        Me.trkTxDaqQ.MinimumSize = New System.Drawing.Size(100, 35)
        Me.trkTxDaqQ.minValue = 0
        Me.trkTxDaqQ.Name = "trkTxDaqQ"
        Me.trkTxDaqQ.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkTxDaqQ.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkTxDaqQ.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkTxDaqQ.Size = New System.Drawing.Size(100, 35)
        Me.trkTxDaqQ.SkippedValues = Nothing
        Me.trkTxDaqQ.SkipValues = False
        Me.trkTxDaqQ.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkTxDaqQ.TabIndex = 132
        Me.trkTxDaqQ.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkTxDaqQ.TextBoxDataType = F5701.calneTia.eTextBoxDataType.Int
        Me.trkTxDaqQ.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkTxDaqQ.textBoxForeColor = System.Drawing.Color.Black
        Me.trkTxDaqQ.textBoxformatString = ""
        Me.trkTxDaqQ.textBoxName = Nothing
        Me.trkTxDaqQ.TextBoxSize = New System.Drawing.Size(34, 20)
        Me.trkTxDaqQ.textBoxStringPrepend = ""
        Me.trkTxDaqQ.TickInterval = 64
        Me.trkTxDaqQ.TickOffset = 3
        Me.trkTxDaqQ.TickThickness = 1.0!
        Me.trkTxDaqQ.TickType = F5701.gTrackBar.eTickType.Down_Left
        Me.trkTxDaqQ.TickWidth = 7
        Me.ToolTip1.SetToolTip(Me.trkTxDaqQ, "TX_QDAC[8:0] TX_DACQ")
        Me.trkTxDaqQ.ToolTipHints = ""
        Me.trkTxDaqQ.Value = 0
        Me.trkTxDaqQ.ValueDivisior = F5701.gTrackBar.eValueDivisor.e1
        '
        'tabPageReceiveControls
        '
        Me.tabPageReceiveControls.BackColor = System.Drawing.Color.White
        Me.tabPageReceiveControls.Controls.Add(Me.tabReceiveControls)
        Me.tabPageReceiveControls.Location = New System.Drawing.Point(4, 22)
        Me.tabPageReceiveControls.Name = "tabPageReceiveControls"
        Me.tabPageReceiveControls.Size = New System.Drawing.Size(192, 74)
        Me.tabPageReceiveControls.TabIndex = 7
        Me.tabPageReceiveControls.Text = "Receive"
        '
        'tabReceiveControls
        '
        Me.tabReceiveControls.Controls.Add(Me.tabRxEnWarmup)
        Me.tabReceiveControls.Controls.Add(Me.tabRxVgaFeSet)
        Me.tabReceiveControls.Controls.Add(Me.tabRxBias)
        Me.tabReceiveControls.Controls.Add(Me.tabRxCal)
        Me.tabReceiveControls.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabReceiveControls.Location = New System.Drawing.Point(0, 0)
        Me.tabReceiveControls.Margin = New System.Windows.Forms.Padding(0)
        Me.tabReceiveControls.Name = "tabReceiveControls"
        Me.tabReceiveControls.SelectedIndex = 0
        Me.tabReceiveControls.Size = New System.Drawing.Size(192, 74)
        Me.tabReceiveControls.TabIndex = 1
        '
        'tabRxEnWarmup
        '
        Me.tabRxEnWarmup.BackColor = System.Drawing.Color.White
        Me.tabRxEnWarmup.Controls.Add(Me.TableLayoutPanel9)
        Me.tabRxEnWarmup.Location = New System.Drawing.Point(4, 22)
        Me.tabRxEnWarmup.Margin = New System.Windows.Forms.Padding(0)
        Me.tabRxEnWarmup.Name = "tabRxEnWarmup"
        Me.tabRxEnWarmup.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRxEnWarmup.Size = New System.Drawing.Size(184, 48)
        Me.tabRxEnWarmup.TabIndex = 2
        Me.tabRxEnWarmup.Text = "Enable / Warmup"
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel9.ColumnCount = 7
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.Label451, 6, 9)
        Me.TableLayoutPanel9.Controls.Add(Me.Label450, 6, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.Label449, 2, 9)
        Me.TableLayoutPanel9.Controls.Add(Me.Label448, 2, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label2, 5, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Label15, 4, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.btnRxWarmupAllOn, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.btnRxWarmupAllOff, 1, 10)
        Me.TableLayoutPanel9.Controls.Add(Me.btnRxEnableAllOn, 5, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.btnRxEnableAllOff, 5, 10)
        Me.TableLayoutPanel9.Controls.Add(Me.chkRxBiasWarmupEn, 1, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.chkRxBiasEn, 5, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Label16, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label17, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label18, 4, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label19, 6, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label20, 2, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Label21, 2, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.Label31, 2, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.Label32, 2, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.Label34, 2, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.Label36, 2, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.Label38, 6, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Label48, 6, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.Label49, 6, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.Label52, 6, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.Label54, 6, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.Label55, 6, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.Label7, 0, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.chkRxLna1WarmupEn, 1, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.Label5, 0, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.chkRxMixerWarmupEn, 1, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.Label8, 0, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.chkRxLna2WarmupEn, 1, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.Label4, 0, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.chkRxLoDriverWarmupEn, 1, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.Label6, 0, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.chkRxVgaBiasWarmupEn, 1, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.Label12, 4, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.chkRxLna1En, 5, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.Label14, 4, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.Label13, 4, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.chkRxMixerEn, 5, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.Label9, 4, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.chkRxLna2En, 5, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.Label11, 4, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.chkRxVgaBiasEn, 5, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.chkRxLoDriverEn, 5, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.Label446, 0, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.Label447, 0, 9)
        Me.TableLayoutPanel9.Controls.Add(Me.chkRxVga2WarmupEn, 1, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.chkRxVga1WarmupEn, 1, 9)
        Me.TableLayoutPanel9.Controls.Add(Me.Label452, 4, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.Label453, 4, 9)
        Me.TableLayoutPanel9.Controls.Add(Me.chkRxVga2En, 5, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.chkRxVga1En, 5, 9)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 11
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(178, 42)
        Me.TableLayoutPanel9.TabIndex = 0
        '
        'Label451
        '
        Me.Label451.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label451.Location = New System.Drawing.Point(59, 17)
        Me.Label451.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(114, 13)
        Me.Label451.TabIndex = 54
        Me.Label451.Text = "TRX_ENABLE"
        Me.Label451.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label450
        '
        Me.Label450.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label450.Location = New System.Drawing.Point(59, 23)
        Me.Label450.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(114, 13)
        Me.Label450.TabIndex = 53
        Me.Label450.Text = "TRX_ENABLE"
        Me.Label450.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label449
        '
        Me.Label449.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label449.Location = New System.Drawing.Point(-32, 17)
        Me.Label449.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(114, 13)
        Me.Label449.TabIndex = 52
        Me.Label449.Text = "TRX_WARMUP"
        Me.Label449.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label448
        '
        Me.Label448.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label448.Location = New System.Drawing.Point(-32, 23)
        Me.Label448.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(114, 13)
        Me.Label448.TabIndex = 51
        Me.Label448.Text = "TRX_WARMUP"
        Me.Label448.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(-110, 3)
        Me.Label1.MinimumSize = New System.Drawing.Size(47, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Warmup"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(-19, 3)
        Me.Label2.MinimumSize = New System.Drawing.Size(40, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Enable"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(6, 59)
        Me.Label3.MinimumSize = New System.Drawing.Size(81, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "RX_BIAS_WU"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Location = New System.Drawing.Point(97, 59)
        Me.Label15.MinimumSize = New System.Drawing.Size(81, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 20)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "RX_BIAS_EN"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRxWarmupAllOn
        '
        Me.btnRxWarmupAllOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnRxWarmupAllOn.Location = New System.Drawing.Point(-103, 29)
        Me.btnRxWarmupAllOn.Name = "btnRxWarmupAllOn"
        Me.btnRxWarmupAllOn.Size = New System.Drawing.Size(55, 23)
        Me.btnRxWarmupAllOn.TabIndex = 15
        Me.btnRxWarmupAllOn.Text = "All On"
        Me.btnRxWarmupAllOn.UseVisualStyleBackColor = True
        '
        'btnRxWarmupAllOff
        '
        Me.btnRxWarmupAllOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnRxWarmupAllOff.Location = New System.Drawing.Point(-103, 14)
        Me.btnRxWarmupAllOff.Name = "btnRxWarmupAllOff"
        Me.btnRxWarmupAllOff.Size = New System.Drawing.Size(55, 23)
        Me.btnRxWarmupAllOff.TabIndex = 16
        Me.btnRxWarmupAllOff.Text = "All Off"
        Me.btnRxWarmupAllOff.UseVisualStyleBackColor = True
        '
        'btnRxEnableAllOn
        '
        Me.btnRxEnableAllOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnRxEnableAllOn.Location = New System.Drawing.Point(-12, 29)
        Me.btnRxEnableAllOn.Name = "btnRxEnableAllOn"
        Me.btnRxEnableAllOn.Size = New System.Drawing.Size(55, 23)
        Me.btnRxEnableAllOn.TabIndex = 17
        Me.btnRxEnableAllOn.Text = "All On"
        Me.btnRxEnableAllOn.UseVisualStyleBackColor = True
        '
        'btnRxEnableAllOff
        '
        Me.btnRxEnableAllOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnRxEnableAllOff.Location = New System.Drawing.Point(-12, 14)
        Me.btnRxEnableAllOff.Name = "btnRxEnableAllOff"
        Me.btnRxEnableAllOff.Size = New System.Drawing.Size(55, 23)
        Me.btnRxEnableAllOff.TabIndex = 18
        Me.btnRxEnableAllOff.Text = "All Off"
        Me.btnRxEnableAllOff.UseVisualStyleBackColor = True
        '
        'chkRxBiasWarmupEn
        '
        Me.chkRxBiasWarmupEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxBiasWarmupEn.AutoSize = True
        Me.chkRxBiasWarmupEn.Location = New System.Drawing.Point(-83, 62)
        Me.chkRxBiasWarmupEn.Name = "chkRxBiasWarmupEn"
        Me.chkRxBiasWarmupEn.Size = New System.Drawing.Size(15, 1)
        Me.chkRxBiasWarmupEn.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.chkRxBiasWarmupEn, "TRX_WARMUP[7] RX_BIAS_WU")
        Me.chkRxBiasWarmupEn.UseVisualStyleBackColor = True
        '
        'chkRxBiasEn
        '
        Me.chkRxBiasEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxBiasEn.AutoSize = True
        Me.chkRxBiasEn.Location = New System.Drawing.Point(8, 62)
        Me.chkRxBiasEn.Name = "chkRxBiasEn"
        Me.chkRxBiasEn.Size = New System.Drawing.Size(15, 1)
        Me.chkRxBiasEn.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.chkRxBiasEn, "TRX_ENABLE[7] RX_BIAS_EN")
        Me.chkRxBiasEn.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 3)
        Me.Label16.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 20)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Field Name"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(-32, 3)
        Me.Label17.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(114, 20)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Register"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(97, 3)
        Me.Label18.MinimumSize = New System.Drawing.Size(60, 13)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 20)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "Field Name"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(59, 3)
        Me.Label19.MinimumSize = New System.Drawing.Size(46, 13)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(114, 20)
        Me.Label19.TabIndex = 34
        Me.Label19.Text = "Register"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Location = New System.Drawing.Point(-32, 59)
        Me.Label20.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(114, 13)
        Me.Label20.TabIndex = 35
        Me.Label20.Text = "TRX_WARMUP"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Location = New System.Drawing.Point(-32, 47)
        Me.Label21.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(114, 13)
        Me.Label21.TabIndex = 36
        Me.Label21.Text = "TRX_WARMUP"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Location = New System.Drawing.Point(-32, 53)
        Me.Label31.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(114, 13)
        Me.Label31.TabIndex = 37
        Me.Label31.Text = "TRX_WARMUP"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Location = New System.Drawing.Point(-32, 41)
        Me.Label32.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(114, 13)
        Me.Label32.TabIndex = 38
        Me.Label32.Text = "TRX_WARMUP"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Location = New System.Drawing.Point(-32, 35)
        Me.Label34.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(114, 13)
        Me.Label34.TabIndex = 39
        Me.Label34.Text = "TRX_WARMUP"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Location = New System.Drawing.Point(-32, 29)
        Me.Label36.MinimumSize = New System.Drawing.Size(85, 13)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(114, 13)
        Me.Label36.TabIndex = 40
        Me.Label36.Text = "TRX_WARMUP"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Location = New System.Drawing.Point(59, 59)
        Me.Label38.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(114, 13)
        Me.Label38.TabIndex = 41
        Me.Label38.Text = "TRX_ENABLE"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label48.Location = New System.Drawing.Point(59, 53)
        Me.Label48.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(114, 13)
        Me.Label48.TabIndex = 42
        Me.Label48.Text = "TRX_ENABLE"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Location = New System.Drawing.Point(59, 47)
        Me.Label49.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(114, 13)
        Me.Label49.TabIndex = 43
        Me.Label49.Text = "TRX_ENABLE"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.Location = New System.Drawing.Point(59, 41)
        Me.Label52.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(114, 13)
        Me.Label52.TabIndex = 44
        Me.Label52.Text = "TRX_ENABLE"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label54.Location = New System.Drawing.Point(59, 29)
        Me.Label54.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(114, 13)
        Me.Label54.TabIndex = 45
        Me.Label54.Text = "TRX_ENABLE"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label55.Location = New System.Drawing.Point(59, 35)
        Me.Label55.MinimumSize = New System.Drawing.Size(77, 13)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(114, 13)
        Me.Label55.TabIndex = 46
        Me.Label55.Text = "TRX_ENABLE"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(6, 53)
        Me.Label7.MinimumSize = New System.Drawing.Size(81, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 20)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "RX_LNA1_WU"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkRxLna1WarmupEn
        '
        Me.chkRxLna1WarmupEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxLna1WarmupEn.AutoSize = True
        Me.chkRxLna1WarmupEn.Location = New System.Drawing.Point(-83, 56)
        Me.chkRxLna1WarmupEn.Name = "chkRxLna1WarmupEn"
        Me.chkRxLna1WarmupEn.Size = New System.Drawing.Size(15, 1)
        Me.chkRxLna1WarmupEn.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.chkRxLna1WarmupEn, "TRX_WARMUP[6] RX_LNA1_WU")
        Me.chkRxLna1WarmupEn.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(6, 41)
        Me.Label5.MinimumSize = New System.Drawing.Size(81, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 20)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "RX_MXR_WU"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkRxMixerWarmupEn
        '
        Me.chkRxMixerWarmupEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxMixerWarmupEn.AutoSize = True
        Me.chkRxMixerWarmupEn.Location = New System.Drawing.Point(-83, 44)
        Me.chkRxMixerWarmupEn.Name = "chkRxMixerWarmupEn"
        Me.chkRxMixerWarmupEn.Size = New System.Drawing.Size(15, 1)
        Me.chkRxMixerWarmupEn.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.chkRxMixerWarmupEn, "TRX_WARMUP[4] RX_MXR_WU")
        Me.chkRxMixerWarmupEn.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(6, 47)
        Me.Label8.MinimumSize = New System.Drawing.Size(81, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 20)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "RX_LNA2_WU"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkRxLna2WarmupEn
        '
        Me.chkRxLna2WarmupEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxLna2WarmupEn.AutoSize = True
        Me.chkRxLna2WarmupEn.Location = New System.Drawing.Point(-83, 50)
        Me.chkRxLna2WarmupEn.Name = "chkRxLna2WarmupEn"
        Me.chkRxLna2WarmupEn.Size = New System.Drawing.Size(15, 1)
        Me.chkRxLna2WarmupEn.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.chkRxLna2WarmupEn, "TRX_WARMUP[5] RX_LNA2_WU")
        Me.chkRxLna2WarmupEn.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(6, 35)
        Me.Label4.MinimumSize = New System.Drawing.Size(81, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 20)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "RX_LO_DRV_WU"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkRxLoDriverWarmupEn
        '
        Me.chkRxLoDriverWarmupEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxLoDriverWarmupEn.AutoSize = True
        Me.chkRxLoDriverWarmupEn.Location = New System.Drawing.Point(-83, 38)
        Me.chkRxLoDriverWarmupEn.Name = "chkRxLoDriverWarmupEn"
    End Sub

End Class
