Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel48 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label730 = New System.Windows.Forms.Label()
        Me.Label731 = New System.Windows.Forms.Label()
        Me.Label732 = New System.Windows.Forms.Label()
        Me.Label733 = New System.Windows.Forms.Label()
        Me.Label734 = New System.Windows.Forms.Label()
        Me.Label735 = New System.Windows.Forms.Label()
        Me.Label736 = New System.Windows.Forms.Label()
        Me.Label737 = New System.Windows.Forms.Label()
        Me.Label738 = New System.Windows.Forms.Label()
        Me.Label739 = New System.Windows.Forms.Label()
        Me.Label740 = New System.Windows.Forms.Label()
        Me.Label741 = New System.Windows.Forms.Label()
        Me.Label742 = New System.Windows.Forms.Label()
        Me.Label743 = New System.Windows.Forms.Label()
        Me.Label744 = New System.Windows.Forms.Label()
        Me.Label745 = New System.Windows.Forms.Label()
        Me.nudTxPdetAtest = New System.Windows.Forms.NumericUpDown()
        Me.nudPdetRange = New System.Windows.Forms.NumericUpDown()
        Me.nudRxSwBias = New System.Windows.Forms.NumericUpDown()
        Me.chkTxPdetAmpEn = New F5701.checkBoxWithLabel()
        Me.chkTxPdetEn = New F5701.checkBoxWithLabel()
        Me.Label758 = New System.Windows.Forms.Label()
        Me.Label759 = New System.Windows.Forms.Label()
        Me.Label760 = New System.Windows.Forms.Label()
        Me.tabPageGainLUT = New System.Windows.Forms.TabPage()
        Me.tabControlLut = New System.Windows.Forms.TabControl()
        Me.tabPageLutSRAM = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel27 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.nudFastGainLna2Gain = New System.Windows.Forms.NumericUpDown()
        Me.nudFastGainLna2FB = New System.Windows.Forms.NumericUpDown()
        Me.nudFastGainRfVgaGain = New System.Windows.Forms.NumericUpDown()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.nudFastGainVga2Ctrl = New System.Windows.Forms.NumericUpDown()
        Me.nudFastGainVga1Ctrl = New System.Windows.Forms.NumericUpDown()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.chkLblFastGainVgaSw3p5 = New F5701.checkBoxWithLabel()
        Me.chkLblFastGainVgaSw0p25 = New F5701.checkBoxWithLabel()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.nudFastGainVga1RTune = New System.Windows.Forms.NumericUpDown()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.lblLutEntryTxRx = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label399 = New System.Windows.Forms.Label()
        Me.chkLblFastGainVga1PtPt2 = New F5701.checkBoxWithLabel()
        Me.Label401 = New System.Windows.Forms.Label()
        Me.nudFastGainLna1Gain = New System.Windows.Forms.NumericUpDown()
        Me.nudFastGainVga2Bias = New System.Windows.Forms.NumericUpDown()
        Me.nudFastGainVga1Bias = New System.Windows.Forms.NumericUpDown()
        Me.Label405 = New System.Windows.Forms.Label()
        Me.chkLblFastGainVga2PtPt2 = New F5701.checkBoxWithLabel()
        Me.TableLayoutPanel25 = New System.Windows.Forms.TableLayoutPanel()
        Me.trkGainLutIndex = New F5701.calneTia()
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnGainLutUpdateNow = New System.Windows.Forms.Button()
        Me.chkGainLutAutoSend = New System.Windows.Forms.CheckBox()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rbGainLutLocal = New System.Windows.Forms.RadioButton()
        Me.rbGainLutLGlobal = New System.Windows.Forms.RadioButton()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.chkGainLutReadSRAM = New System.Windows.Forms.CheckBox()
        Me.Label363 = New System.Windows.Forms.Label()
        Me.tabPageLutEditor = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.nudSramEditFeVga2Bias = New System.Windows.Forms.NumericUpDown()
        Me.nudSramEditFeVga1Bias = New System.Windows.Forms.NumericUpDown()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.Label400 = New System.Windows.Forms.Label()
        Me.nudSramEditFeLna2Fb = New System.Windows.Forms.NumericUpDown()
        Me.Label402 = New System.Windows.Forms.Label()
        Me.Label404 = New System.Windows.Forms.Label()
        Me.chkLblSramEditFeVga2PtPt2 = New F5701.checkBoxWithLabel()
        Me.nudSramEditFeRfVgaGain = New System.Windows.Forms.NumericUpDown()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.nudSramEditFeLna1Gain = New System.Windows.Forms.NumericUpDown()
        Me.nudSramEditFeLna2Gain = New System.Windows.Forms.NumericUpDown()
        Me.chkLblSramEditVga1PtPt2 = New F5701.checkBoxWithLabel()
        Me.nudSramEditVga1Rtune = New System.Windows.Forms.NumericUpDown()
        Me.chkSramEditVgaSw3p5 = New F5701.checkBoxWithLabel()
        Me.chkSramEditVgaSw0p25 = New F5701.checkBoxWithLabel()
        Me.nudSramEditVga1Ctrl = New System.Windows.Forms.NumericUpDown()
        Me.nudSramEditVga2Ctrl = New System.Windows.Forms.NumericUpDown()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.lblLutEditTxRx = New System.Windows.Forms.Label()
        Me.Label406 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel26 = New System.Windows.Forms.TableLayoutPanel()
        Me.trkSramEditLutIndex = New F5701.calneTia()
        Me.btnSaveProgramSramActivate = New System.Windows.Forms.Button()
        Me.btnLutEditCancel = New System.Windows.Forms.Button()
        Me.btnSaveProgramDirect = New System.Windows.Forms.Button()
        Me.btnLutEditSave = New System.Windows.Forms.Button()
        Me.TableLayoutPanel28 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbSramEditVgaTx = New System.Windows.Forms.RadioButton()
        Me.rbSramEditVgaRx = New System.Windows.Forms.RadioButton()
        Me.chkSramEditEn = New System.Windows.Forms.CheckBox()
        Me.chkLblLatchState = New F5701.checkBoxWithLabel()
        Me.tabPageLutDirectEntry = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel29 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel30 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label341 = New System.Windows.Forms.Label()
        Me.Label376 = New System.Windows.Forms.Label()
        Me.Label390 = New System.Windows.Forms.Label()
        Me.Label391 = New System.Windows.Forms.Label()
        Me.Label392 = New System.Windows.Forms.Label()
        Me.nudDirectVga2Ctrl = New System.Windows.Forms.NumericUpDown()
        Me.nudDirectVga1Ctrl = New System.Windows.Forms.NumericUpDown()
        Me.nudDirectFeVga2Bias = New System.Windows.Forms.NumericUpDown()
        Me.nudDirectFeVga1Bias = New System.Windows.Forms.NumericUpDown()
        Me.nudDirectFeRfVgaGain = New System.Windows.Forms.NumericUpDown()
        Me.Label393 = New System.Windows.Forms.Label()
        Me.Label394 = New System.Windows.Forms.Label()
        Me.chkDirectVgaSw3p5 = New F5701.checkBoxWithLabel()
        Me.chkDirectVgaSw0p25 = New F5701.checkBoxWithLabel()
        Me.Label407 = New System.Windows.Forms.Label()
        Me.Label408 = New System.Windows.Forms.Label()
        Me.nudDirectVga1Rtune = New System.Windows.Forms.NumericUpDown()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.lblDirectTxRx = New System.Windows.Forms.Label()
        Me.Label411 = New System.Windows.Forms.Label()
        Me.Label412 = New System.Windows.Forms.Label()
        Me.Label410 = New System.Windows.Forms.Label()
        Me.Label364 = New System.Windows.Forms.Label()
        Me.Label377 = New System.Windows.Forms.Label()
        Me.Label409 = New System.Windows.Forms.Label()
        Me.btnDirectUpdateNow = New System.Windows.Forms.Button()
        Me.Label413 = New System.Windows.Forms.Label()
        Me.chkDirectAutoSend = New System.Windows.Forms.CheckBox()
        Me.chkDirectVga1PtPt2 = New F5701.checkBoxWithLabel()
        Me.chkDirectFeVga2PtPt2 = New F5701.checkBoxWithLabel()
        Me.nudDirectFeLna2FB = New System.Windows.Forms.NumericUpDown()
        Me.nudDirectFeLna2Gain = New System.Windows.Forms.NumericUpDown()
        Me.nudDirectFeLna1Gain = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel31 = New System.Windows.Forms.TableLayoutPanel()
        Me.trkRegisterLutIndex = New F5701.calneTia()
        Me.Label403 = New System.Windows.Forms.Label()
        Me.TabPageLutRegister = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel33 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label620 = New System.Windows.Forms.Label()
        Me.Label623 = New System.Windows.Forms.Label()
        Me.Label619 = New System.Windows.Forms.Label()
        Me.Label429 = New System.Windows.Forms.Label()
        Me.Label395 = New System.Windows.Forms.Label()
        Me.Label396 = New System.Windows.Forms.Label()
        Me.Label599 = New System.Windows.Forms.Label()
        Me.Label616 = New System.Windows.Forms.Label()
        Me.Label617 = New System.Windows.Forms.Label()
        Me.Label618 = New System.Windows.Forms.Label()
        Me.btnLutRegisterRead = New System.Windows.Forms.Button()
        Me.nudLutPtr = New System.Windows.Forms.NumericUpDown()
        Me.chkLblLutTrn = New F5701.checkBoxWithLabel()
        Me.tabPageLog = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnReadAllBitField = New System.Windows.Forms.Button()
        Me.btnUpdateAllBitField = New System.Windows.Forms.Button()
        Me.btnSaveFieldLog = New System.Windows.Forms.Button()
        Me.btnClearFieldLog = New System.Windows.Forms.Button()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.txtBitFieldLog = New System.Windows.Forms.RichTextBox()
        Me.chkEnableBitFieldLog = New System.Windows.Forms.CheckBox()
        Me.tabPageRegisterLog = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnReadAllRegister = New System.Windows.Forms.Button()
        Me.btnUpdateAllRegister = New System.Windows.Forms.Button()
        Me.btnSaveRegisterLog = New System.Windows.Forms.Button()
        Me.btnClearRegisterLog = New System.Windows.Forms.Button()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.txtRegisterLog = New System.Windows.Forms.RichTextBox()
        Me.chkEnableRegLog = New System.Windows.Forms.CheckBox()
        Me.tabAdvRegRw = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtRegisterRdWrLog = New System.Windows.Forms.RichTextBox()
        Me.cbRegisterNames = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.nudRegValue = New System.Windows.Forms.NumericUpDown()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.btnReadRegister = New System.Windows.Forms.Button()
        Me.nudRegAddr = New System.Windows.Forms.NumericUpDown()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.btnWriteRegister = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.btnReadAllRawRegisters = New System.Windows.Forms.Button()
        Me.btnClearDebugRegLog = New System.Windows.Forms.Button()
        Me.chkIncludeGainLUT = New System.Windows.Forms.CheckBox()
        Me.btnReadDevice = New System.Windows.Forms.Button()
        Me.btnUpdateDevice = New System.Windows.Forms.Button()
        Me.btnSetDefaults = New System.Windows.Forms.Button()
        Me.mainStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.toolStrLblWebLink = New System.Windows.Forms.ToolStripStatusLabel()
        Me.toolStrLblConnectionStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripSentLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenSettingsFileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveSettingsFileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenGainLutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.VerifyEveryWriteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProgramGainLutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PresetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StandbyPresetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.TransmitPresetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Transmit2xPresetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Transmit4xPresetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReceivePresetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Receive2xPresetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Receive4xPresetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.Receive2PresetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceivePath22xPresetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceivePath24xPresetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.InstallIODriversToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.EVBConnectionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.pbCompanyLogo = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.cbChipWriteMHz = New System.Windows.Forms.ComboBox()
        Me.cbChipReadMHz = New System.Windows.Forms.ComboBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.lblAdapterSn = New System.Windows.Forms.Label()
        Me.cbAdapterSerialNumbers = New System.Windows.Forms.ComboBox()
        Me.cbChipAddress = New System.Windows.Forms.ComboBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.btnSpiAddrSearch = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rtbDeviceInfo = New System.Windows.Forms.RichTextBox()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.cbChipDeviceType = New System.Windows.Forms.ComboBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.btnAutoDetectDevice = New System.Windows.Forms.Button()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TabControlMultiUse.SuspendLayout()
        Me.TabPageSwTrxConfig.SuspendLayout()
        Me.TableLayoutPanel43.SuspendLayout()
        Me.TabPageGpioConfig.SuspendLayout()
        Me.TableLayoutPanel44.SuspendLayout()
        Me.TabPageStrobe.SuspendLayout()
        Me.TableLayoutPanel42.SuspendLayout()
        Me.tabMainForm.SuspendLayout()
        Me.tabPageBlockDiagram.SuspendLayout()
        CType(Me.pbBlockDiagram, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageChipControls.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageChipID.SuspendLayout()
        Me.TableLayoutPanel35.SuspendLayout()
        Me.TabPageCtrlCfg.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.nudCtrlCfgSaIdx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageMbias.SuspendLayout()
        Me.TableLayoutPanel32.SuspendLayout()
        CType(Me.nudMbiasPtAdj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMbiasPtat2Slope, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMbiasSctatCtrl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMbiasSctatTrim, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageBist.SuspendLayout()
        Me.tlpChipCtrlSRAM.SuspendLayout()
        Me.TableLayoutPanel39.SuspendLayout()
        CType(Me.nudSramResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel38.SuspendLayout()
        CType(Me.nudSramDone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel37.SuspendLayout()
        CType(Me.nudSramErrors, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.tabPageTransmitControls.SuspendLayout()
        Me.tabTransmitControls.SuspendLayout()
        Me.tabTxEnWarmup.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.tabTxVgaFeSet.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.tabTxBias.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel41.SuspendLayout()
        CType(Me.nudTxDrvCascBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPaBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPaCascBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPaCascCap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxChBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nuxTxDrvBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxRfVgaVCasc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxRfVgaBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxMxrQBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxMxrIBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPaRfFbCtrl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        CType(Me.nudTxLoBiasInBuff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxLoBias4X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxLoBias2X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxLoBiasBuf10G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxLoBiasBuf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxLoBiasVga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxLoChBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxLoDrvIBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxVgaBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxLoDrvQBias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTxCal.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        CType(Me.nudTxDrvInterMatch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxVga1SecCTune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxVga2PriCTune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxMixVCasc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxMixCTune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPaOutMatch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPaBiasR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxDrvInMatch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxRfVgaRDamp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxPaOutMatch2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxIfPpfCtune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxMixRTune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxVga2SecCTune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxVga1PtiCTune, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel40.SuspendLayout()
        CType(Me.nudTxLoVgaCTune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxLoMultCTune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxLoCt4x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxDacIVcm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxLoDrvCTuneQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxLoDrvVCasc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDaqQVcm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxLoDrvCTuneI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxLoBufCasc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTxLoVgaCtrl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageReceiveControls.SuspendLayout()
        Me.tabReceiveControls.SuspendLayout()
        Me.tabRxEnWarmup.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.tabRxVgaFeSet.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        CType(Me.nudFeRxLna2Fb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabRxBias.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPageBiasLnaMixVga.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        CType(Me.nudRxLna2Bias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLna2CascBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nuxRxLna1Bias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLna1CascBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxVgaBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxMixBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxMixFeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxMixLoBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxSwBias2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageBiasLo.SuspendLayout()
        Me.TableLayoutPanel34.SuspendLayout()
        CType(Me.nudRxLoDrvIBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLoDrvQBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLoChBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLoVgaBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLoBiasBuf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RxLoBiasBuf10G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLoBias2x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLoBias4x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLoBiasInBuff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabRxCal.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPageCalLnaMixVga.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        CType(Me.nudRxLna1Ctune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLna2Rtune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLna1Rtune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLna2Ctune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxBalunCtune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxVga1Ctune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxVga2CtunePri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxVga2CtuneSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxMixDacVcm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageCalLo.SuspendLayout()
        Me.TableLayoutPanel36.SuspendLayout()
        CType(Me.nudRxLoDrvVCasc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLoDrvQCTune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxIfPpfCtune1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxIfPpfCtune2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLoPpfDac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLoPpfDacVcm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLoDrvICTune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLoVgaCTune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLoMultCTune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLoCt4x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLoVgaCtrl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxLoBufCasc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageSensorControls.SuspendLayout()
        Me.TabControl6.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.nudBasicAdcTempCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.nudBasicAdcPDetCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.TableLayoutPanel45.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TableLayoutPanel46.SuspendLayout()
        CType(Me.nudAdcBaseClkCtrl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdcClkHigh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdcClkLow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.TableLayoutPanel47.SuspendLayout()
        CType(Me.nudPdetBiasBufProf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPdetBiasBufCtrl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPdetBiasProf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPdetBiasCtrl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.TableLayoutPanel48.SuspendLayout()
        CType(Me.nudTxPdetAtest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPdetRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRxSwBias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageGainLUT.SuspendLayout()
        Me.tabControlLut.SuspendLayout()
        Me.tabPageLutSRAM.SuspendLayout()
        Me.TableLayoutPanel27.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.nudFastGainLna2Gain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFastGainLna2FB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFastGainRfVgaGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFastGainVga2Ctrl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFastGainVga1Ctrl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFastGainVga1RTune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFastGainLna1Gain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFastGainVga2Bias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFastGainVga1Bias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel25.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.tabPageLutEditor.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        CType(Me.nudSramEditFeVga2Bias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSramEditFeVga1Bias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSramEditFeLna2Fb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSramEditFeRfVgaGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSramEditFeLna1Gain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSramEditFeLna2Gain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSramEditVga1Rtune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSramEditVga1Ctrl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSramEditVga2Ctrl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel26.SuspendLayout()
        Me.TableLayoutPanel28.SuspendLayout()
        Me.tabPageLutDirectEntry.SuspendLayout()
        Me.TableLayoutPanel29.SuspendLayout()
        Me.TableLayoutPanel30.SuspendLayout()
        CType(Me.nudDirectVga2Ctrl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDirectVga1Ctrl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDirectFeVga2Bias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDirectFeVga1Bias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDirectFeRfVgaGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDirectVga1Rtune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDirectFeLna2FB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDirectFeLna2Gain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDirectFeLna1Gain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel31.SuspendLayout()
        Me.TabPageLutRegister.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel33.SuspendLayout()
        CType(Me.nudLutPtr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageLog.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.tabPageRegisterLog.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.tabAdvRegRw.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.nudRegValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRegAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mainStatusStrip.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.pbCompanyLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TabControlMultiUse, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.tabMainForm, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.chkIncludeGainLUT, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.btnReadDevice, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.btnUpdateDevice, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.btnSetDefaults, 3, 2)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(220, 24)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(744, 535)
        Me.TableLayoutPanel3.TabIndex = 5
        '
        'TabControlMultiUse
        '
        Me.TabControlMultiUse.Alignment = System.Windows.Forms.TabAlignment.Right
        Me.TabControlMultiUse.Controls.Add(Me.TabPageSwTrxConfig)
        Me.TabControlMultiUse.Controls.Add(Me.TabPageGpioConfig)
        Me.TabControlMultiUse.Controls.Add(Me.TabPageStrobe)
        Me.TabControlMultiUse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlMultiUse.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControlMultiUse.ItemSize = New System.Drawing.Size(21, 60)
        Me.TabControlMultiUse.Location = New System.Drawing.Point(0, 465)
        Me.TabControlMultiUse.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControlMultiUse.Multiline = True
        Me.TabControlMultiUse.Name = "TabControlMultiUse"
        Me.TabControlMultiUse.Padding = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.SetRowSpan(Me.TabControlMultiUse, 2)
        Me.TabControlMultiUse.SelectedIndex = 0
        Me.TabControlMultiUse.Size = New System.Drawing.Size(549, 70)
        Me.TabControlMultiUse.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControlMultiUse.TabIndex = 107
        '
        'TabPageSwTrxConfig
        '
        Me.TabPageSwTrxConfig.Controls.Add(Me.TableLayoutPanel43)
        Me.TabPageSwTrxConfig.Location = New System.Drawing.Point(4, 4)
        Me.TabPageSwTrxConfig.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPageSwTrxConfig.Name = "TabPageSwTrxConfig"
        Me.TabPageSwTrxConfig.Size = New System.Drawing.Size(481, 62)
        Me.TabPageSwTrxConfig.TabIndex = 1
        Me.TabPageSwTrxConfig.Text = "ENABLES"
        Me.TabPageSwTrxConfig.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel43
        '
        Me.TableLayoutPanel43.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel43.ColumnCount = 5
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel43.Controls.Add(Me.chkStandbyPin, 4, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.Label270, 4, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.chkLblMbiasMbiasEn2, 0, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.Label306, 0, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.chkCtrlCfgTrxEn2, 1, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.Label308, 1, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.Label326, 2, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.chkLblCtrlCfgLoEn2, 2, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.Label307, 3, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.chkLblCtrlCfgStandby2, 3, 1)
        Me.TableLayoutPanel43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel43.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel43.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel43.Name = "TableLayoutPanel43"
        Me.TableLayoutPanel43.RowCount = 2
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel43.Size = New System.Drawing.Size(481, 62)
        Me.TableLayoutPanel43.TabIndex = 1
        '
        'chkStandbyPin
        '
        Me.chkStandbyPin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkStandbyPin.Checked = True
        Me.chkStandbyPin.Inverted = False
        Me.chkStandbyPin.Location = New System.Drawing.Point(390, 25)
        Me.chkStandbyPin.Margin = New System.Windows.Forms.Padding(0)
        Me.chkStandbyPin.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkStandbyPin.Name = "chkStandbyPin"
        Me.chkStandbyPin.SeparateLabel = True
        Me.chkStandbyPin.Size = New System.Drawing.Size(80, 30)
        Me.chkStandbyPin.TabIndex = 120
        Me.chkStandbyPin.TextCheckbox = "STDBY Pin"
        Me.chkStandbyPin.TextChecked = "In Standby"
        Me.chkStandbyPin.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkStandbyPin.TextUnchecked = "Device Active"
        Me.ToolTip1.SetToolTip(Me.chkStandbyPin, "STANDBY PIN D3 GPIO")
        Me.chkStandbyPin.ToolTipCheckBoxHint = "STANDBY PIN D3 GPIO"
        Me.chkStandbyPin.ToolTipHints = "STANDBY PIN D3 GPIO"
        '
        'Label270
        '
        Me.Label270.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label270.AutoSize = True
        Me.Label270.Location = New System.Drawing.Point(386, 3)
        Me.Label270.MinimumSize = New System.Drawing.Size(90, 15)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(90, 15)
        Me.Label270.TabIndex = 119
        Me.Label270.Text = "STANDBY GPIO"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkLblMbiasMbiasEn2
        '
        Me.chkLblMbiasMbiasEn2.Checked = False
        Me.chkLblMbiasMbiasEn2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkLblMbiasMbiasEn2.Inverted = False
        Me.chkLblMbiasMbiasEn2.Location = New System.Drawing.Point(6, 24)
        Me.chkLblMbiasMbiasEn2.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblMbiasMbiasEn2.Name = "chkLblMbiasMbiasEn2"
        Me.chkLblMbiasMbiasEn2.SeparateLabel = True
        Me.chkLblMbiasMbiasEn2.Size = New System.Drawing.Size(86, 32)
        Me.chkLblMbiasMbiasEn2.TabIndex = 117
        Me.chkLblMbiasMbiasEn2.TextCheckbox = ""
        Me.chkLblMbiasMbiasEn2.TextChecked = "Enabled"
        Me.chkLblMbiasMbiasEn2.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblMbiasMbiasEn2.TextUnchecked = "Disabled"
        Me.ToolTip1.SetToolTip(Me.chkLblMbiasMbiasEn2, "MBIAS[0] MBIAS_EN")
        Me.chkLblMbiasMbiasEn2.ToolTipCheckBoxHint = "MBIAS[0] MBIAS_EN"
        Me.chkLblMbiasMbiasEn2.ToolTipHints = "MBIAS[0] MBIAS_EN"
        '
        'Label306
        '
        Me.Label306.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label306.AutoSize = True
        Me.Label306.Location = New System.Drawing.Point(6, 3)
        Me.Label306.MinimumSize = New System.Drawing.Size(90, 15)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(90, 15)
        Me.Label306.TabIndex = 110
        Me.Label306.Text = "MBIAS_EN"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkCtrlCfgTrxEn2
        '
        Me.chkCtrlCfgTrxEn2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkCtrlCfgTrxEn2.Checked = False
        Me.chkCtrlCfgTrxEn2.Inverted = False
        Me.chkCtrlCfgTrxEn2.Location = New System.Drawing.Point(106, 25)
        Me.chkCtrlCfgTrxEn2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkCtrlCfgTrxEn2.MinimumSize = New System.Drawing.Size(75, 30)
        Me.chkCtrlCfgTrxEn2.Name = "chkCtrlCfgTrxEn2"
        Me.chkCtrlCfgTrxEn2.SeparateLabel = True
        Me.chkCtrlCfgTrxEn2.Size = New System.Drawing.Size(75, 30)
        Me.chkCtrlCfgTrxEn2.TabIndex = 103
        Me.chkCtrlCfgTrxEn2.TextCheckbox = "TRX_EN"
        Me.chkCtrlCfgTrxEn2.TextChecked = "Enable Paths"
        Me.chkCtrlCfgTrxEn2.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkCtrlCfgTrxEn2.TextUnchecked = "Disable Paths"
        Me.ToolTip1.SetToolTip(Me.chkCtrlCfgTrxEn2, "CTRL_CFG[0] TRX_EN")
        Me.chkCtrlCfgTrxEn2.ToolTipCheckBoxHint = "CTRL_CFG[0] TRX_EN"
        Me.chkCtrlCfgTrxEn2.ToolTipHints = "CTRL_CFG[0] TRX_EN"
        '
        'Label308
        '
        Me.Label308.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label308.AutoSize = True
        Me.Label308.Location = New System.Drawing.Point(101, 3)
        Me.Label308.MinimumSize = New System.Drawing.Size(90, 15)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(90, 15)
        Me.Label308.TabIndex = 112
        Me.Label308.Text = "TRX ENABLE"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label326
        '
        Me.Label326.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label326.AutoSize = True
        Me.Label326.Location = New System.Drawing.Point(196, 3)
        Me.Label326.MinimumSize = New System.Drawing.Size(90, 15)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(90, 15)
        Me.Label326.TabIndex = 113
        Me.Label326.Text = "LO ENABLE"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkLblCtrlCfgLoEn2
        '
        Me.chkLblCtrlCfgLoEn2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblCtrlCfgLoEn2.Checked = False
        Me.chkLblCtrlCfgLoEn2.Inverted = False
        Me.chkLblCtrlCfgLoEn2.Location = New System.Drawing.Point(206, 25)
        Me.chkLblCtrlCfgLoEn2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLblCtrlCfgLoEn2.MinimumSize = New System.Drawing.Size(65, 30)
        Me.chkLblCtrlCfgLoEn2.Name = "chkLblCtrlCfgLoEn2"
        Me.chkLblCtrlCfgLoEn2.SeparateLabel = True
        Me.chkLblCtrlCfgLoEn2.Size = New System.Drawing.Size(65, 30)
        Me.chkLblCtrlCfgLoEn2.TabIndex = 101
        Me.chkLblCtrlCfgLoEn2.TextCheckbox = "LO_EN"
        Me.chkLblCtrlCfgLoEn2.TextChecked = "LO Enabled"
        Me.chkLblCtrlCfgLoEn2.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblCtrlCfgLoEn2.TextUnchecked = "LO Disabled"
        Me.ToolTip1.SetToolTip(Me.chkLblCtrlCfgLoEn2, "CTRL_CFG[3] LO_EN")
        Me.chkLblCtrlCfgLoEn2.ToolTipCheckBoxHint = "CTRL_CFG[3] LO_EN"
        Me.chkLblCtrlCfgLoEn2.ToolTipHints = "CTRL_CFG[3] LO_EN"
        '
        'Label307
        '
        Me.Label307.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label307.AutoSize = True
        Me.Label307.Location = New System.Drawing.Point(291, 3)
        Me.Label307.MinimumSize = New System.Drawing.Size(90, 15)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(90, 15)
        Me.Label307.TabIndex = 111
        Me.Label307.Text = "STANDBY REG"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkLblCtrlCfgStandby2
        '
        Me.chkLblCtrlCfgStandby2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblCtrlCfgStandby2.Checked = True
        Me.chkLblCtrlCfgStandby2.Inverted = False
        Me.chkLblCtrlCfgStandby2.Location = New System.Drawing.Point(288, 25)
        Me.chkLblCtrlCfgStandby2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLblCtrlCfgStandby2.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblCtrlCfgStandby2.Name = "chkLblCtrlCfgStandby2"
        Me.chkLblCtrlCfgStandby2.SeparateLabel = True
        Me.chkLblCtrlCfgStandby2.Size = New System.Drawing.Size(92, 30)
        Me.chkLblCtrlCfgStandby2.TabIndex = 118
        Me.chkLblCtrlCfgStandby2.TextCheckbox = "STBY REG"
        Me.chkLblCtrlCfgStandby2.TextChecked = "In Standby"
        Me.chkLblCtrlCfgStandby2.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblCtrlCfgStandby2.TextUnchecked = "Device Active"
        Me.ToolTip1.SetToolTip(Me.chkLblCtrlCfgStandby2, "CTRL_CFG[11] STANDBY")
        Me.chkLblCtrlCfgStandby2.ToolTipCheckBoxHint = "CTRL_CFG[11] STANDBY"
        Me.chkLblCtrlCfgStandby2.ToolTipHints = "CTRL_CFG[11] STANDBY"
        '
        'TabPageGpioConfig
        '
        Me.TabPageGpioConfig.Controls.Add(Me.TableLayoutPanel44)
        Me.TabPageGpioConfig.Location = New System.Drawing.Point(4, 4)
        Me.TabPageGpioConfig.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPageGpioConfig.Name = "TabPageGpioConfig"
        Me.TabPageGpioConfig.Size = New System.Drawing.Size(481, 62)
        Me.TabPageGpioConfig.TabIndex = 0
        Me.TabPageGpioConfig.Text = "TRX"
        Me.TabPageGpioConfig.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel44
        '
        Me.TableLayoutPanel44.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel44.ColumnCount = 5
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel44.Controls.Add(Me.Label536, 2, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.Label537, 3, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.Label574, 0, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.Label575, 1, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.chkTrxPin, 1, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.chkLblRxSel, 3, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.chkLblCtrlCfgTrxSel2, 0, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.chkLblCtrlCfgTrn2, 2, 1)
        Me.TableLayoutPanel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel44.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel44.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel44.Name = "TableLayoutPanel44"
        Me.TableLayoutPanel44.RowCount = 2
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel44.Size = New System.Drawing.Size(481, 62)
        Me.TableLayoutPanel44.TabIndex = 0
        '
        'Label536
        '
        Me.Label536.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label536.AutoSize = True
        Me.Label536.Location = New System.Drawing.Point(196, 3)
        Me.Label536.MinimumSize = New System.Drawing.Size(90, 15)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(90, 15)
        Me.Label536.TabIndex = 112
        Me.Label536.Text = "TRX REGISTER"
        Me.Label536.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label537
        '
        Me.Label537.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label537.AutoSize = True
        Me.Label537.Location = New System.Drawing.Point(291, 3)
        Me.Label537.MinimumSize = New System.Drawing.Size(90, 15)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(90, 15)
        Me.Label537.TabIndex = 113
        Me.Label537.Text = "RX PATH SEL"
        Me.Label537.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label574
        '
        Me.Label574.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label574.AutoSize = True
        Me.Label574.Location = New System.Drawing.Point(6, 3)
        Me.Label574.MinimumSize = New System.Drawing.Size(90, 15)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(90, 15)
        Me.Label574.TabIndex = 117
        Me.Label574.Text = "TRX SELECT"
        Me.Label574.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label575
        '
        Me.Label575.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label575.AutoSize = True
        Me.Label575.Location = New System.Drawing.Point(101, 3)
        Me.Label575.MinimumSize = New System.Drawing.Size(90, 15)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(90, 15)
        Me.Label575.TabIndex = 119
        Me.Label575.Text = "TRX GPIO"
        Me.Label575.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkTrxPin
        '
        Me.chkTrxPin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTrxPin.Checked = False
        Me.chkTrxPin.Inverted = False
        Me.chkTrxPin.Location = New System.Drawing.Point(104, 25)
        Me.chkTrxPin.Margin = New System.Windows.Forms.Padding(0)
        Me.chkTrxPin.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkTrxPin.Name = "chkTrxPin"
        Me.chkTrxPin.SeparateLabel = True
        Me.chkTrxPin.Size = New System.Drawing.Size(80, 30)
        Me.chkTrxPin.TabIndex = 98
        Me.chkTrxPin.TextCheckbox = "TRX Pin"
        Me.chkTrxPin.TextChecked = "Transmit Mode"
        Me.chkTrxPin.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkTrxPin.TextUnchecked = "Receive Mode"
        Me.ToolTip1.SetToolTip(Me.chkTrxPin, "TRX PIN C6 GPIO")
        Me.chkTrxPin.ToolTipCheckBoxHint = "TRX PIN C6 GPIO"
        Me.chkTrxPin.ToolTipHints = "TRX PIN C6 GPIO"
        '
        'chkLblRxSel
        '
        Me.chkLblRxSel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblRxSel.Checked = False
        Me.chkLblRxSel.Inverted = False
        Me.chkLblRxSel.Location = New System.Drawing.Point(299, 25)
        Me.chkLblRxSel.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLblRxSel.MinimumSize = New System.Drawing.Size(70, 30)
        Me.chkLblRxSel.Name = "chkLblRxSel"
        Me.chkLblRxSel.SeparateLabel = True
        Me.chkLblRxSel.Size = New System.Drawing.Size(70, 30)
        Me.chkLblRxSel.TabIndex = 105
        Me.chkLblRxSel.TextCheckbox = "RX_SEL"
        Me.chkLblRxSel.TextChecked = "RX2"
        Me.chkLblRxSel.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblRxSel.TextUnchecked = "TRX"
        Me.ToolTip1.SetToolTip(Me.chkLblRxSel, "CTRL_CFG[0] TRX_EN")
        Me.chkLblRxSel.ToolTipCheckBoxHint = "CTRL_CFG[0] TRX_EN"
        Me.chkLblRxSel.ToolTipHints = "CTRL_CFG[0] TRX_EN"
        '
        'chkLblCtrlCfgTrxSel2
        '
        Me.chkLblCtrlCfgTrxSel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblCtrlCfgTrxSel2.Checked = False
        Me.chkLblCtrlCfgTrxSel2.Inverted = False
        Me.chkLblCtrlCfgTrxSel2.Location = New System.Drawing.Point(11, 25)
        Me.chkLblCtrlCfgTrxSel2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLblCtrlCfgTrxSel2.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblCtrlCfgTrxSel2.Name = "chkLblCtrlCfgTrxSel2"
        Me.chkLblCtrlCfgTrxSel2.SeparateLabel = True
        Me.chkLblCtrlCfgTrxSel2.Size = New System.Drawing.Size(75, 30)
        Me.chkLblCtrlCfgTrxSel2.TabIndex = 104
        Me.chkLblCtrlCfgTrxSel2.TextCheckbox = "TRX_SEL"
        Me.chkLblCtrlCfgTrxSel2.TextChecked = "GPIO"
        Me.chkLblCtrlCfgTrxSel2.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblCtrlCfgTrxSel2.TextUnchecked = "REG"
        Me.ToolTip1.SetToolTip(Me.chkLblCtrlCfgTrxSel2, "CTRL_CFG[2] TRX_SEL")
        Me.chkLblCtrlCfgTrxSel2.ToolTipCheckBoxHint = "CTRL_CFG[2] TRX_SEL"
        Me.chkLblCtrlCfgTrxSel2.ToolTipHints = "CTRL_CFG[2] TRX_SEL"
        '
        'chkLblCtrlCfgTrn2
        '
        Me.chkLblCtrlCfgTrn2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblCtrlCfgTrn2.Checked = False
        Me.chkLblCtrlCfgTrn2.Inverted = False
        Me.chkLblCtrlCfgTrn2.Location = New System.Drawing.Point(201, 25)
        Me.chkLblCtrlCfgTrn2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLblCtrlCfgTrn2.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblCtrlCfgTrn2.Name = "chkLblCtrlCfgTrn2"
        Me.chkLblCtrlCfgTrn2.SeparateLabel = True
        Me.chkLblCtrlCfgTrn2.Size = New System.Drawing.Size(75, 30)
        Me.chkLblCtrlCfgTrn2.TabIndex = 102
        Me.chkLblCtrlCfgTrn2.TextCheckbox = "TRn"
        Me.chkLblCtrlCfgTrn2.TextChecked = "TX Enabled"
        Me.chkLblCtrlCfgTrn2.TextDisplayLocation = F5701.checkBoxWithLabel.TextDisplaySelection.Inline
        Me.chkLblCtrlCfgTrn2.TextUnchecked = "RX Enabled"
        Me.ToolTip1.SetToolTip(Me.chkLblCtrlCfgTrn2, "CTRL_CFG[1] TRn")
        Me.chkLblCtrlCfgTrn2.ToolTipCheckBoxHint = "CTRL_CFG[1] TRn"
        Me.chkLblCtrlCfgTrn2.ToolTipHints = "CTRL_CFG[1] TRn"
        '
        'TabPageStrobe
        '
        Me.TabPageStrobe.Controls.Add(Me.TableLayoutPanel42)
    End Sub

End Class
