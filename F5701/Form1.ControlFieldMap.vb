' Builds the name-based tables that link the device's register fields to the form's controls, as
' the code's own comments call them, and wires the group on/off buttons of this partial Form1.
' DefineDutControlToFieldNames fills three tables declared elsewhere in the class.
' controlDictionaryToField maps a control name to a list of field names.
' controlDictionaryAllOnOffButtons maps a button name to a list of control names.
' controlDictionaryDuplicates maps a control to the other controls that show the same field. All
' links are plain strings, so the compiler does not check a misspelt control or field name, and
' nothing in this method checks that a control with a given name exists.
Imports System.Threading.Thread

Imports F5701_DLL
Imports F5701_DLL.F5701_REGS
Imports F5701_DLL.F5701_DEFS

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns nothing and only fills tables and attaches handlers. It assigns into the three
    ''' dictionaries by key and calls AddDuplicateControl, so those objects must already exist when
    ''' it runs. Each AddHandler call attaches one more Click handler, so calling this method a
    ''' second time makes one click run ButtonOnOff_Click twice.
    ''' </summary>
    Private Sub DefineDutControlToFieldNames()
        ' Every mapping in this method wraps exactly one field name in a one-element array,
        ' although the value type is a list. For example, looking up "chkStandbyPin" gives a list
        ' whose only item is "STANDBY_GPIO". That field is distinct from the STANDBY field mapped
        ' further down.
        controlDictionaryToField("chkStandbyPin") = New List(Of String)(New String() {"STANDBY_GPIO"})
        controlDictionaryToField("chkTrxPin") = New List(Of String)(New String() {"TRX_GPIO"})

        'If one register field is connected to multiple controls, use AddDuplicate for all but one
        AddDuplicateControl("chkLblCtrlCfgLoEn", "chkLblCtrlCfgLoEn2")
        ' These pair calls come before either control in the pair has its field mapped. Both
        ' chkLblCtrlCfgTrn and chkLblCtrlCfgTrn2 receive "TRN" further down, so only names are
        ' passed at this point.
        AddDuplicateControl("chkLblCtrlCfgTrn", "chkLblCtrlCfgTrn2")
        AddDuplicateControl("chkCtrlCfgTrxEn", "chkCtrlCfgTrxEn2")
        AddDuplicateControl("chkLblCtrlCfgTrxSel", "chkLblCtrlCfgTrxSel2")
        ' Here the numbered control is mapped first and then paired. Its partner
        ' chkLblCtrlCfgStandby gets the same "STANDBY" field under DUT Configuration, so both
        ' controls of the pair carry identical field lists.
        controlDictionaryToField("chkLblCtrlCfgStandby2") = New List(Of String)(New String() {"STANDBY"})
        AddDuplicateControl("chkLblCtrlCfgStandby", "chkLblCtrlCfgStandby2")
        ' Same pattern as the standby pair: chkLblMbiasMbiasEn2 and chkLblMbiasMbiasEn both end up
        ' mapped to "MBIAS_EN", and the pair is registered in between.
        controlDictionaryToField("chkLblMbiasMbiasEn2") = New List(Of String)(New String() {"MBIAS_EN"})
        AddDuplicateControl("chkLblMbiasMbiasEn", "chkLblMbiasMbiasEn2")
        ' The numbered copies of TRX_SEL, LO_EN, TRN and TRX_EN were paired above. Each gets the
        ' same single field that its un-numbered partner receives in the DUT Configuration block,
        ' so a pair never points at two different fields.
        controlDictionaryToField("chkLblCtrlCfgTrxSel2") = New List(Of String)(New String() {"TRX_SEL"})
        controlDictionaryToField("chkLblCtrlCfgLoEn2") = New List(Of String)(New String() {"LO_EN"})
        controlDictionaryToField("chkLblCtrlCfgTrn2") = New List(Of String)(New String() {"TRN"})
        controlDictionaryToField("chkCtrlCfgTrxEn2") = New List(Of String)(New String() {"TRX_EN"})
        ' chkLblRxSel has no numbered twin and no pair call, so RX_SEL is tied to this one control
        ' only.
        controlDictionaryToField("chkLblRxSel") = New List(Of String)(New String() {"RX_SEL"})
        ' STROBE_PROG follows the map-then-pair order. cbCtrlCfgStrobeProg is mapped to the same
        ' field further down.
        controlDictionaryToField("cbCtrlCfgStrobeProg2") = New List(Of String)(New String() {"STROBE_PROG"})
        AddDuplicateControl("cbCtrlCfgStrobeProg", "cbCtrlCfgStrobeProg2")

        'array of the appropriate dut controls in each group
        'PCB correct as is. Use names from PCB DUT schematic document
        Dim lstTxWarmupControls As List(Of String) = (New String() {"chkTxBiasWarmupEn",
                                                                    "chkTxLoDriverWarmupEn",
                                                                    "chkTxMixerWarmupEn",
                                                                    "chkTxVgaBiasWarmupEn",
                                                                    "chkTxVga2WarmupEn",
                                                                    "chkTxVga1WarmupEn",
                                                                    "chkTxDriverWarmupEn",
                                                                    "chkTxPaWarmupEn"}).ToList
        ' The enable list names the same eight blocks in the same order as the Tx warmup list.
        ' Position k in one list and position k in the other refer to the same block, for example
        ' index 7 is the Pa control in both.
        Dim lstTxEnableControls As List(Of String) = (New String() {"chkTxBiasEn",
                                                                    "chkTxLoDriverEn",
                                                                    "chkTxMixerEn",
                                                                    "chkTxVgaBiasEn",
                                                                    "chkTxVga2En",
                                                                    "chkTxVga1En",
                                                                    "chkTxDriverEn",
                                                                    "chkTxPaEn"}).ToList
        ' The Rx lists also hold eight entries, but their last two are the Lna1 and Lna2 controls
        ' where the Tx lists have Driver and Pa. Every name in these four lists gets its own field
        ' mapping in the warmup and enable groups further down.
        Dim lstRxWarmupControls As List(Of String) = (New String() {"chkRxBiasWarmupEn",
                                                                    "chkRxLoDriverWarmupEn",
                                                                    "chkRxMixerWarmupEn",
                                                                    "chkRxVgaBiasWarmupEn",
                                                                    "chkRxVga2WarmupEn",
                                                                    "chkRxVga1WarmupEn",
                                                                    "chkRxLna1WarmupEn",
                                                                    "chkRxLna2WarmupEn"}).ToList
        Dim lstRxEnableControls As List(Of String) = (New String() {"chkRxBiasEn",
                                                                    "chkRxLoDriverEn",
                                                                    "chkRxMixerEn",
                                                                    "chkRxVgaBiasEn",
                                                                    "chkRxVga2En",
                                                                    "chkRxVga1En",
                                                                    "chkRxLna1En",
                                                                    "chkRxLna2En"}).ToList
        'bind the lists to the all on/off buttons
        controlDictionaryAllOnOffButtons("btnTxWarmupAllOn") = lstTxWarmupControls
        ' The All-On and All-Off buttons of a group are keyed to the same List object, not to two
        ' copies. Adding or removing a name through either key changes what both buttons cover.
        ' One handler serves all eight buttons. The only per-button data set up here is the
        ' dictionary entry stored under the button's own name.
        AddHandler btnTxWarmupAllOn.Click, AddressOf Me.ButtonOnOff_Click
        controlDictionaryAllOnOffButtons("btnTxWarmupAllOff") = lstTxWarmupControls
        ' The key strings must match the button names exactly. "btnTxWarmupAllOff" here is the
        ' same text as the btnTxWarmupAllOff control whose Click event is hooked.
        AddHandler btnTxWarmupAllOff.Click, AddressOf Me.ButtonOnOff_Click

        ' Trace: clicking btnTxEnableAllOn reaches ButtonOnOff_Click. Its entry lists eight names
        ' starting with "chkTxBiasEn", and that control maps to "TX_BIAS_EN" in the DUT Enable
        ' Control group.
        controlDictionaryAllOnOffButtons("btnTxEnableAllOn") = lstTxEnableControls
        AddHandler btnTxEnableAllOn.Click, AddressOf Me.ButtonOnOff_Click
        controlDictionaryAllOnOffButtons("btnTxEnableAllOff") = lstTxEnableControls
        AddHandler btnTxEnableAllOff.Click, AddressOf Me.ButtonOnOff_Click

        ' Rx warmup buttons share lstRxWarmupControls. For example, its last name
        ' "chkRxLna2WarmupEn" is mapped to "RX_LNA2_WU" further down.
        controlDictionaryAllOnOffButtons("btnRxWarmupAllOn") = lstRxWarmupControls
        AddHandler btnRxWarmupAllOn.Click, AddressOf Me.ButtonOnOff_Click
        controlDictionaryAllOnOffButtons("btnRxWarmupAllOff") = lstRxWarmupControls
        AddHandler btnRxWarmupAllOff.Click, AddressOf Me.ButtonOnOff_Click

        ' The last group pair. Together these bindings give eight buttons over four shared lists,
        ' two buttons per list.
        controlDictionaryAllOnOffButtons("btnRxEnableAllOn") = lstRxEnableControls
        AddHandler btnRxEnableAllOn.Click, AddressOf Me.ButtonOnOff_Click
        controlDictionaryAllOnOffButtons("btnRxEnableAllOff") = lstRxEnableControls
        AddHandler btnRxEnableAllOff.Click, AddressOf Me.ButtonOnOff_Click

        'DUT Configuration
        controlDictionaryToField("chkLblCtrlCfgStandby") = New List(Of String)(New String() {"STANDBY"})
        ' From here the controls map one-to-one to fields. The value shown by a control is tied to
        ' a single named field and has no partner control unless a pair call or a duplicates entry
        ' names it.
        controlDictionaryToField("nudCtrlCfgSaIdx") = New List(Of String)(New String() {"SA_IDX"})
        controlDictionaryToField("cbCtrlCfgStrobeProg") = New List(Of String)(New String() {"STROBE_PROG"})
        ' LO_SEL has only this control. LO_EN, by contrast, has the paired chkLblCtrlCfgLoEn and
        ' chkLblCtrlCfgLoEn2.
        controlDictionaryToField("chkLblCtrlCfgLoSel") = New List(Of String)(New String() {"LO_SEL"})
        controlDictionaryToField("chkLblCtrlCfgLoEn") = New List(Of String)(New String() {"LO_EN"})
        controlDictionaryToField("chkLblCtrlCfgTrxSel") = New List(Of String)(New String() {"TRX_SEL"})
        controlDictionaryToField("chkLblCtrlCfgTrn") = New List(Of String)(New String() {"TRN"})
        controlDictionaryToField("chkCtrlCfgTrxEn") = New List(Of String)(New String() {"TRX_EN"})
        ' This completes the MBIAS_EN pair: chkLblMbiasMbiasEn2 was mapped and paired near the top
        ' of the method.
        controlDictionaryToField("chkLblMbiasMbiasEn") = New List(Of String)(New String() {"MBIAS_EN"})
        controlDictionaryToField("chkLblMbiasVbgSel") = New List(Of String)(New String() {"VBG_SEL"})
        ' The MBIAS block mixes single-value controls with check controls. Each key still maps to
        ' one field, so the kind of control does not change the table shape.
        controlDictionaryToField("nudMbiasPtAdj") = New List(Of String)(New String() {"PTADJ"})
        controlDictionaryToField("nudMbiasPtat2Slope") = New List(Of String)(New String() {"PTAT2_SLOPE"})
        controlDictionaryToField("chkLblMbiasSctatEn") = New List(Of String)(New String() {"SCTAT_EN"})
        controlDictionaryToField("nudMbiasSctatTrim") = New List(Of String)(New String() {"SCTAT_TRIM"})
        controlDictionaryToField("nudMbiasSctatCtrl") = New List(Of String)(New String() {"SCTAT_CTRL"})
        'PCB Correct, but field names should move STANDBY and LO_SEL out of DUT_CTRL register since it appears in DUT_CTRL2 and DUT_CTRL0
        controlDictionaryToField("chkOscEn2") = New List(Of String)(New String() {"OSC_EN"})
        ' Here the numbered control is the first argument, the reverse of the other pairs in this
        ' method. chkOscEn itself is mapped to "OSC_EN" further down, next to cbOscFreq.
        AddDuplicateControl("chkOscEn2", "chkOscEn")

        'Register Configuration DUT FW Configuration
        controlDictionaryToField("chkSramInit") = New List(Of String)(New String() {"SRAM_INIT"})
        ' The three SRAM check controls map to three separate fields. No pair or group button
        ' covers them.
        controlDictionaryToField("chkSramBist") = New List(Of String)(New String() {"SRAM_BIST"})
        controlDictionaryToField("chkSramCrc") = New List(Of String)(New String() {"SRAM_CRC"})

        'DUT Warmup Control Group
        controlDictionaryToField("chkTxBiasWarmupEn") = New List(Of String)(New String() {"TX_BIAS_WU"})
        ' The order of these assignments differs from lstTxWarmupControls. That does not matter,
        ' because both tables are looked up by name, not by position.
        controlDictionaryToField("chkTxPaWarmupEn") = New List(Of String)(New String() {"TX_PA_WU"})
        controlDictionaryToField("chkTxDriverWarmupEn") = New List(Of String)(New String() {"TX_DRV_WU"})
        controlDictionaryToField("chkTxMixerWarmupEn") = New List(Of String)(New String() {"TX_MXR_WU"})
        controlDictionaryToField("chkTxLoDriverWarmupEn") = New List(Of String)(New String() {"TX_LO_DRV_WU"})
        controlDictionaryToField("chkTxVgaBiasWarmupEn") = New List(Of String)(New String() {"TXVGA_BIAS_WU"})
        controlDictionaryToField("chkTxVga2WarmupEn") = New List(Of String)(New String() {"TXVGA2_WU"})
        ' After this line all eight names in lstTxWarmupControls have a field. A name added to
        ' that list without a mapping here would have no entry in controlDictionaryToField.
        controlDictionaryToField("chkTxVga1WarmupEn") = New List(Of String)(New String() {"TXVGA1_WU"})

        'DUT Enable Control group
        controlDictionaryToField("chkTxBiasEn") = New List(Of String)(New String() {"TX_BIAS_EN"})
        ' This is the enable counterpart of the warmup group above. Each control name here appears
        ' in lstTxEnableControls, and each maps to the matching "_EN" field.
        controlDictionaryToField("chkTxPaEn") = New List(Of String)(New String() {"TX_PA_EN"})
        controlDictionaryToField("chkTxDriverEn") = New List(Of String)(New String() {"TX_DRV_EN"})
        controlDictionaryToField("chkTxMixerEn") = New List(Of String)(New String() {"TX_MXR_EN"})
        controlDictionaryToField("chkTxLoDriverEn") = New List(Of String)(New String() {"TX_LO_DRV_EN"})
        controlDictionaryToField("chkTxVgaBiasEn") = New List(Of String)(New String() {"TXVGA_BIAS_EN"})
        controlDictionaryToField("chkTxVga2En") = New List(Of String)(New String() {"TXVGA2_EN"})
        controlDictionaryToField("chkTxVga1En") = New List(Of String)(New String() {"TXVGA1_EN"})

        'DUT Tx FE Ctrl Group
        controlDictionaryToField("trkTxFeRfVgaGain") = New List(Of String)(New String() {"TX_RFVGA_GAIN"})
        controlDictionaryToField("chkTxFeVga2PtPt2") = New List(Of String)(New String() {"TXVGA2_PT_PT2"})
        controlDictionaryToField("trkTxFeVga2Bias") = New List(Of String)(New String() {"TXVGA2_BIAS"})
        controlDictionaryToField("trkTxFeVga1Bias") = New List(Of String)(New String() {"TXVGA1_BIAS"})
        controlDictionaryToField("trkTxVgaVga1RTune") = New List(Of String)(New String() {"TXVGA1_RTUNE"})
        controlDictionaryToField("chkTxVgaVga1PtPt2") = New List(Of String)(New String() {"TXVGA1_PT_PT2"})
        controlDictionaryToField("trkTxVgaVga2Ctrl") = New List(Of String)(New String() {"TXVGA2_CTRL"})
        controlDictionaryToField("trkTxVgaVga1Ctrl") = New List(Of String)(New String() {"TXVGA1_CTRL"})
        ' The two switch controls map to two separate fields, "TXVGA_SW_3p5" and "TXVGA_SW_0p25".
        ' The Rx side has the same pair as "RXVGA_SW_3p5" and "RXVGA_SW_0p25".
        controlDictionaryToField("chkTxVgaVgaSw3p5") = New List(Of String)(New String() {"TXVGA_SW_3p5"})
        controlDictionaryToField("chkTxVgaVgaSw0p25") = New List(Of String)(New String() {"TXVGA_SW_0p25"})

        'PCB correct. 'UI spec in PHY
        'Use names from PCB DUT schematic document
        controlDictionaryToField("nudTxPaRfFbCtrl") = New List(Of String)(New String() {"TX_PA_RFFB_CTRL"})
        ' Single-field mappings for the Tx chain bias settings. None of these controls is paired,
        ' so each field is shown by one control only.
        controlDictionaryToField("chkTxPaBgPt") = New List(Of String)(New String() {"TX_PA_BG_PT"})
        controlDictionaryToField("nudTxPaCascCap") = New List(Of String)(New String() {"TX_PA_CASC_CAP"})
        controlDictionaryToField("nudTxPaCascBias") = New List(Of String)(New String() {"TX_PA_CASC_BIAS"})
        controlDictionaryToField("nudTxPaBias") = New List(Of String)(New String() {"TX_PA_BIAS"})
        controlDictionaryToField("cbTxDrvPtPt2Bg") = New List(Of String)(New String() {"TX_DRV_PT_PT2_BG"})
        controlDictionaryToField("nudTxDrvCascBias") = New List(Of String)(New String() {"TX_DRV_CASC_BIAS"})
        controlDictionaryToField("nuxTxDrvBias") = New List(Of String)(New String() {"TX_DRV_BIAS"})
        controlDictionaryToField("nudTxChBias") = New List(Of String)(New String() {"TX_BIAS"})
        controlDictionaryToField("chkTxRfVgaEn") = New List(Of String)(New String() {"TX_RFVGA_EN"})
        ' Several cb controls in this section map to fields ending in "PT_PT2_BG". Each keeps its
        ' own field, and none shares a field with another control.
        controlDictionaryToField("cbTxRfVgaPtPt2Bg") = New List(Of String)(New String() {"TX_RFVGA_PT_PT2_BG"})
        controlDictionaryToField("nudTxRfVgaVCasc") = New List(Of String)(New String() {"TX_RFVGA_VCASC"})
        controlDictionaryToField("nudTxRfVgaBias") = New List(Of String)(New String() {"TX_RFVGA_BIAS"})
        controlDictionaryToField("cbTxMxrPtPt2Bg") = New List(Of String)(New String() {"TX_MXR_PT_PT2_BG"})
        controlDictionaryToField("nudTxMxrIBias") = New List(Of String)(New String() {"TX_MXRI_BIAS"})
        controlDictionaryToField("nudTxMxrQBias") = New List(Of String)(New String() {"TX_MXRQ_BIAS"})
        controlDictionaryToField("cbTxLoVgaPtPt2Bg") = New List(Of String)(New String() {"TX_LO_PT_PT2_BG"})
        controlDictionaryToField("nudTxLoDrvQBias") = New List(Of String)(New String() {"TX_LODRV_QBIAS"})
        'PCB swap fields
        controlDictionaryToField("nudTxLoDrvIBias") = New List(Of String)(New String() {"TX_LODRV_IBIAS"})
        ' This control name and its field differ in spacing: "nudTxVgaBias" gives "TXVGA_BIAS".
        ' The table links them as written, without deriving one name from the other.
        controlDictionaryToField("nudTxVgaBias") = New List(Of String)(New String() {"TXVGA_BIAS"})
        controlDictionaryToField("cbTxLoBufPtPt2Bg") = New List(Of String)(New String() {"TXLO_BUF_PT_PT2_BG"})
        controlDictionaryToField("cbTxLoMultPtPt2Bg") = New List(Of String)(New String() {"TXLO_MULT_PT_PT2_BG"})
        controlDictionaryToField("nudTxLoChBias") = New List(Of String)(New String() {"TXLO_CH_BIAS"})
        controlDictionaryToField("nudTxLoBiasVga") = New List(Of String)(New String() {"TXLO_BIAS_VGA"})
        controlDictionaryToField("nudTxLoBiasBuf") = New List(Of String)(New String() {"TXLO_BIAS_BUF"})
        controlDictionaryToField("nudTxLoBiasBuf10G") = New List(Of String)(New String() {"TXLO_BIAS_BUF_10G"})
        controlDictionaryToField("nudTxLoBias2X") = New List(Of String)(New String() {"TXLO_BIAS_2X"})
        controlDictionaryToField("nudTxLoBias4X") = New List(Of String)(New String() {"TXLO_BIAS_4X"})
        controlDictionaryToField("nudTxLoBiasInBuff") = New List(Of String)(New String() {"TXLO_BIAS_INBUFF"})

        'Tx Matching Registers
        controlDictionaryToField("nudTxPaOutMatch") = New List(Of String)(New String() {"TX_PA_OUT_MATCH"})
        ' The matching controls follow the same one-control-one-field rule. "TX_PA_OUT_MATCH" and
        ' "TX_PA_OUT_MATCH2" are separate fields on separate controls.
        controlDictionaryToField("nudTxPaBiasR") = New List(Of String)(New String() {"TX_PA_BIAS_R"})
        controlDictionaryToField("nudTxDrvInterMatch") = New List(Of String)(New String() {"TX_DRV_INTER_MATCH"})
        controlDictionaryToField("nudTxDrvInMatch") = New List(Of String)(New String() {"TX_DRV_IN_MATCH"})
        controlDictionaryToField("nudTxRfVgaRDamp") = New List(Of String)(New String() {"TX_RFVGA_RDAMP"})
        controlDictionaryToField("nudTxPaOutMatch2") = New List(Of String)(New String() {"TX_PA_OUT_MATCH2"})


        controlDictionaryToField("nudTxIfPpfCtune") = New List(Of String)(New String() {"TX_IFPPF_CTUNE"})
        'PCB swap fields
        controlDictionaryToField("nudTxMixVCasc") = New List(Of String)(New String() {"TX_MXR_VCASC"})
        ' As elsewhere, the control key and the field string need not share wording:
        ' "nudTxMixCTune" maps to "TX_MXR_CTUNE".
        controlDictionaryToField("nudTxMixCTune") = New List(Of String)(New String() {"TX_MXR_CTUNE"})
        'typo name
        controlDictionaryToField("nudTxMixRTune") = New List(Of String)(New String() {"TX_MXR_RTUNE"})
        controlDictionaryToField("nudTxVga2SecCTune") = New List(Of String)(New String() {"TXVGA2_SEC_CTUNE"})
        controlDictionaryToField("nudTxVga2PriCTune") = New List(Of String)(New String() {"TXVGA2_PRI_CTUNE"})
        controlDictionaryToField("nudTxVga1SecCTune") = New List(Of String)(New String() {"TXVGA1_SEC_CTUNE"})
        controlDictionaryToField("nudTxVga1PtiCTune") = New List(Of String)(New String() {"TXVGA1_PRI_CTUNE"})
        controlDictionaryToField("nudTxLoDrvCTuneQ") = New List(Of String)(New String() {"TX_LODRV_CTUNEQ"})
        controlDictionaryToField("nudTxLoDrvVCasc") = New List(Of String)(New String() {"TX_LODRV_VCASC"})
        controlDictionaryToField("nudTxLoDrvCTuneI") = New List(Of String)(New String() {"TX_LODRV_CTUNEI"})
        controlDictionaryToField("chkTxLoVcmRange") = New List(Of String)(New String() {"TX_LO_VCM_RANGE"})
        controlDictionaryToField("chkTxDacVcmCmn") = New List(Of String)(New String() {"TX_DAC_VCM_CMN"})
        controlDictionaryToField("nudDaqQVcm") = New List(Of String)(New String() {"TX_DACQ_VCM"})
        controlDictionaryToField("trkTxDaqQ") = New List(Of String)(New String() {"TX_DACQ"})
        controlDictionaryToField("nudTxDacIVcm") = New List(Of String)(New String() {"TX_DACI_VCM"})
        ' Each DAC control and its VCM control form separate entries. "TX_DACI" and "TX_DACI_VCM"
        ' are two fields, not one field shown twice.
        controlDictionaryToField("trkTxDacI") = New List(Of String)(New String() {"TX_DACI"})
        controlDictionaryToField("nudTxLoBufCasc") = New List(Of String)(New String() {"TXLO_BUF_CASC"})
        controlDictionaryToField("nudTxLoVgaCtrl") = New List(Of String)(New String() {"TXLO_VGA_CTRL"})
        controlDictionaryToField("nudTxLoCt4x") = New List(Of String)(New String() {"TXLO_CT_4X"})
        controlDictionaryToField("nudTxLoMultCTune") = New List(Of String)(New String() {"TXLO_MULT_CTUNE"})
        controlDictionaryToField("nudTxLoVgaCTune") = New List(Of String)(New String() {"TXLO_VGA_CTUNE"})

        'DUT Warmup Control Group
        controlDictionaryToField("chkRxBiasWarmupEn") = New List(Of String)(New String() {"RX_BIAS_WU"})
        ' Rx warmup mappings. Every name in lstRxWarmupControls, including the two Lna entries, is
        ' given a field here.
        controlDictionaryToField("chkRxLna1WarmupEn") = New List(Of String)(New String() {"RX_LNA1_WU"})
        controlDictionaryToField("chkRxLna2WarmupEn") = New List(Of String)(New String() {"RX_LNA2_WU"})
        controlDictionaryToField("chkRxMixerWarmupEn") = New List(Of String)(New String() {"RX_MXR_WU"})
        controlDictionaryToField("chkRxLoDriverWarmupEn") = New List(Of String)(New String() {"RX_LO_DRV_WU"})
        controlDictionaryToField("chkRxVgaBiasWarmupEn") = New List(Of String)(New String() {"RXVGA_BIAS_WU"})
        controlDictionaryToField("chkRxVga2WarmupEn") = New List(Of String)(New String() {"RXVGA2_WU"})
        controlDictionaryToField("chkRxVga1WarmupEn") = New List(Of String)(New String() {"RXVGA1_WU"})

        'DUT Enable Control group
        controlDictionaryToField("chkRxBiasEn") = New List(Of String)(New String() {"RX_BIAS_EN"})
        ' Rx enable mappings that cover lstRxEnableControls one for one, so the Rx enable buttons
        ' reach only mapped controls.
        controlDictionaryToField("chkRxLna1En") = New List(Of String)(New String() {"RX_LNA1_EN"})
        controlDictionaryToField("chkRxLna2En") = New List(Of String)(New String() {"RX_LNA2_EN"})
        controlDictionaryToField("chkRxMixerEn") = New List(Of String)(New String() {"RX_MXR_EN"})
        controlDictionaryToField("chkRxLoDriverEn") = New List(Of String)(New String() {"RX_LO_DRV_EN"})
        controlDictionaryToField("chkRxVgaBiasEn") = New List(Of String)(New String() {"RXVGA_BIAS_EN"})
        controlDictionaryToField("chkRxVga2En") = New List(Of String)(New String() {"RXVGA2_EN"})
        controlDictionaryToField("chkRxVga1En") = New List(Of String)(New String() {"RXVGA1_EN"})

        'DUT Rx FE Ctrl Group
        controlDictionaryToField("nudFeRxLna2Fb") = New List(Of String)(New String() {"RX_LNA2_FB"})
        ' The Lna2 gain uses a trk control, while the Lna1 gain below uses a cb control. Both are
        ' stored the same way in the table.
        controlDictionaryToField("trkFeRxLna2Gain") = New List(Of String)(New String() {"RX_LNA2_GAIN"})
        'PCB Swap fields
        controlDictionaryToField("cbFeRxLna1Gain") = New List(Of String)(New String() {"RX_LNA1_GAIN"})
        controlDictionaryToField("trkFeRxVga2Bias") = New List(Of String)(New String() {"RXVGA2_BIAS"})
        controlDictionaryToField("trkFeRxVga1Bias") = New List(Of String)(New String() {"RXVGA1_BIAS"})
        controlDictionaryToField("trkRxVga2GainCtrl") = New List(Of String)(New String() {"RXVGA2_CTRL"})
        controlDictionaryToField("trkRxVga1GainCtrl") = New List(Of String)(New String() {"RXVGA1_CTRL"})
        ' The control names describe attenuation steps, while the field strings use the SW naming
        ' shared with the Tx switch fields.
        controlDictionaryToField("chkRx3p5dBAtten") = New List(Of String)(New String() {"RXVGA_SW_3p5"})
        controlDictionaryToField("chkRx0p25dBAtten") = New List(Of String)(New String() {"RXVGA_SW_0p25"})

        'PCB Correct. Use names from PCB DUT schematic document
        controlDictionaryToField("nudLna1CascBias") = New List(Of String)(New String() {"RX_LNA1_CASC_BIAS"})
        controlDictionaryToField("nuxRxLna1Bias") = New List(Of String)(New String() {"RX_LNA1_BIAS"})
        controlDictionaryToField("cbLna1PtPt2Bg") = New List(Of String)(New String() {"RX_LNA_PT_PT2_BG"})
        ' Single-field Rx bias mappings. None of them is paired, so changing one of these keys
        ' affects only that control's entry.
        controlDictionaryToField("nudRxBias") = New List(Of String)(New String() {"RX_BIAS"})
        controlDictionaryToField("nudRxLna2CascBias") = New List(Of String)(New String() {"RX_LNA2_CASC_BIAS"})
        controlDictionaryToField("nudRxLna2Bias") = New List(Of String)(New String() {"RX_LNA2_BIAS"})
        controlDictionaryToField("nudRxMixLoBias") = New List(Of String)(New String() {"RX_MIX_LOBIAS"})
        controlDictionaryToField("nudRxMixFeed") = New List(Of String)(New String() {"RX_MIX_FEED"})
        controlDictionaryToField("cbRxMixPtPt2Bg") = New List(Of String)(New String() {"RX_MIX_PT_PT2_BG"})
        controlDictionaryToField("nudRxMixBias") = New List(Of String)(New String() {"RX_MIX_BIAS"})
        controlDictionaryToField("chkRxVga2PtPt2") = New List(Of String)(New String() {"RXVGA2_PT_PT2"})
        controlDictionaryToField("chkRxVga1PtPt2") = New List(Of String)(New String() {"RXVGA1_PT_PT2"})
        controlDictionaryToField("nudRxVgaBias") = New List(Of String)(New String() {"RXVGA_BIAS"})
        ' "RXSW_BIAS" is also given to nudRxSwBias further down. The two controls are linked by
        ' the pair call near the end of the method.
        controlDictionaryToField("nudRxSwBias2") = New List(Of String)(New String() {"RXSW_BIAS"})
        controlDictionaryToField("cbRxLoDrvPtPt2Bg") = New List(Of String)(New String() {"RX_LODRV_PT_PT2_BG"})
        'PCB swap fields
        controlDictionaryToField("nudRxLoDrvIBias") = New List(Of String)(New String() {"RX_LODRV_IBIAS"})
        controlDictionaryToField("nudRxLoDrvQBias") = New List(Of String)(New String() {"RX_LODRV_QBIAS"})
        controlDictionaryToField("cbRxLoBufPtPt2Bg") = New List(Of String)(New String() {"RXLO_BUF_PT_PT2_BG"})
        controlDictionaryToField("cbRxLoMultPtPt2Bg") = New List(Of String)(New String() {"RXLO_MULT_PT_PT2_BG"})
        controlDictionaryToField("nudRxLoChBias") = New List(Of String)(New String() {"RXLO_CH_BIAS"})
        ' These Rx LO bias mappings mirror the Tx LO bias block above field for field, with "RX"
        ' in place of "TX" in the field strings.
        controlDictionaryToField("nudRxLoVgaBias") = New List(Of String)(New String() {"RXLO_VGA_BIAS"})
        controlDictionaryToField("nudRxLoBiasBuf") = New List(Of String)(New String() {"RXLO_BIAS_BUF"})
        ' The key string is used exactly as written. Lookups under any other spelling of this
        ' control name will not find it.
        controlDictionaryToField("RxLoBiasBuf10G") = New List(Of String)(New String() {"RXLO_BIAS_BUF_10G"})
        controlDictionaryToField("nudRxLoBias2x") = New List(Of String)(New String() {"RXLO_BIAS_2X"})
        controlDictionaryToField("nudRxLoBias4x") = New List(Of String)(New String() {"RXLO_BIAS_4X"})
        controlDictionaryToField("nudRxLoBiasInBuff") = New List(Of String)(New String() {"RXLO_BIAS_INBUFF"})
        controlDictionaryToField("nudRxBalunCtune") = New List(Of String)(New String() {"RX_BALUN_CTUNE"})
        controlDictionaryToField("nudRxLna1Ctune") = New List(Of String)(New String() {"RX_LNA1_CTUNE"})
        controlDictionaryToField("nudRxLna1Rtune") = New List(Of String)(New String() {"RX_LNA1_RTUNE"})
        controlDictionaryToField("nudRxLna2Ctune") = New List(Of String)(New String() {"RX_LNA2_CTUNE"})
        controlDictionaryToField("nudRxLna2Rtune") = New List(Of String)(New String() {"RX_LNA2_RTUNE"})
        ' The DAC VCM mappings mirror the Tx side, with "TX_LO_VCM_RANGE" and "TX_DAC_VCM_CMN"
        ' there and "RX_DAC_VCM_RANGE" and "RX_DAC_VCM_CMN" here.
        controlDictionaryToField("chkRxDacVcmRange") = New List(Of String)(New String() {"RX_DAC_VCM_RANGE"})
        controlDictionaryToField("chkRxDacVcmCmn") = New List(Of String)(New String() {"RX_DAC_VCM_CMN"})
        controlDictionaryToField("nudRxMixDacVcm") = New List(Of String)(New String() {"RX_MIX_DAC_VCM"})
        controlDictionaryToField("trkRxMixDac") = New List(Of String)(New String() {"RX_MIX_DAC"})
        controlDictionaryToField("nudRxVga2CtuneSec") = New List(Of String)(New String() {"RXVGA2_CTUNE_SEC"})
        controlDictionaryToField("nudRxVga2CtunePri") = New List(Of String)(New String() {"RXVGA2_CTUNE_PRI"})
        controlDictionaryToField("nudRxVga1Ctune") = New List(Of String)(New String() {"RXVGA1_CTUNE"})
        controlDictionaryToField("nudRxLoDrvVCasc") = New List(Of String)(New String() {"RX_LODRV_VCASC"})
        controlDictionaryToField("nudRxLoDrvQCTune") = New List(Of String)(New String() {"RX_LODRV_QCTUNE"})
        controlDictionaryToField("nudRxLoDrvICTune") = New List(Of String)(New String() {"RX_LODRV_ICTUNE"})
        controlDictionaryToField("nudRxLoPpfDacVcm") = New List(Of String)(New String() {"RX_LOPPF_DAC_VCM"})
        controlDictionaryToField("nudRxLoPpfDac") = New List(Of String)(New String() {"RX_LOPPF_DAC"})
        controlDictionaryToField("nudRxIfPpfCtune2") = New List(Of String)(New String() {"RX_IFPPF_CTUNE2"})
        'fix <PCB typo
        controlDictionaryToField("nudRxIfPpfCtune1") = New List(Of String)(New String() {"RX_IFPPF_CTUNE1"})
        ' The last Rx LO entries mirror the Tx LO buffer, VGA and multiplier block one for one.
        controlDictionaryToField("nudRxLoBufCasc") = New List(Of String)(New String() {"RXLO_BUF_CASC"})
        controlDictionaryToField("nudRxLoVgaCtrl") = New List(Of String)(New String() {"RXLO_VGA_CTRL"})
        controlDictionaryToField("nudRxLoCt4x") = New List(Of String)(New String() {"RXLO_CT_4X"})
        controlDictionaryToField("nudRxLoMultCTune") = New List(Of String)(New String() {"RXLO_MULT_CTUNE"})
        controlDictionaryToField("nudRxLoVgaCTune") = New List(Of String)(New String() {"RXLO_VGA_CTUNE"})

        'PCB CORRECT control names match DUT5701 schematic document (Field names incorrect, should be ADC0 and ADC1)
        controlDictionaryToField("cbAdcAvg2") = New List(Of String)(New String() {"ADC_AVG"})
        ' cbAdcAvg2 and cbAdcAvg3 both map to "ADC_AVG", and cbAdcAvg gets the same field under
        ' ADC Avg control. That makes three controls share one field.
        controlDictionaryToField("cbAdcAvg3") = New List(Of String)(New String() {"ADC_AVG"})
        'ADC Avg ADC0 and ADC1 controls are duplicates of an ADCMain Control
        controlDictionaryDuplicates("cbAdcAvg") = New List(Of String)(New String() {"cbAdcAvg2", "cbAdcAvg3"})
        controlDictionaryDuplicates("cbAdcAvg2") = New List(Of String)(New String() {"cbAdcAvg", "cbAdcAvg3"})
        controlDictionaryDuplicates("cbAdcAvg3") = New List(Of String)(New String() {"cbAdcAvg", "cbAdcAvg2"})

        ' A single check control tied to one field, with no pair.
        controlDictionaryToField("chkITestExt") = New List(Of String)(New String() {"I_TEST_EXT"})

        'PCB Correct. Use names from PCB DUT schematic document
        'PCB Field name should be demod not diode
        controlDictionaryToField("chkPdDiffMode") = New List(Of String)(New String() {"PD_DIFF_MODE"})

        'PCB Field name should be OSC only.
        controlDictionaryToField("cbOscFreq") = New List(Of String)(New String() {"OSC_FREQ"})
        ' chkOscEn completes the OSC_EN pairing made earlier with chkOscEn2.
        controlDictionaryToField("chkOscEn") = New List(Of String)(New String() {"OSC_EN"})

        'PCB Field name should be OSC only.
        controlDictionaryToField("cbAoutSel") = New List(Of String)(New String() {"AOUT_SEL"})
        ' cbAoutSel and chkAoutEn map to separate fields, "AOUT_SEL" and "AOUT_EN". Neither is
        ' paired.
        controlDictionaryToField("chkAoutEn") = New List(Of String)(New String() {"AOUT_EN"})

        'PCB Field name should be OSC only.
        controlDictionaryToField("chkLsbSel") = New List(Of String)(New String() {"LSB_SEL"})

        ' Single-field ADC and chopper settings. Each check control owns its own field.
        controlDictionaryToField("chkChopperEn") = New List(Of String)(New String() {"CHOPPER_EN"})
        controlDictionaryToField("chkAdcIX2") = New List(Of String)(New String() {"ADC_I_2X"})
        ' Each source in this ADC select list has its own check control and field, from
        ' "ADC_START" through "ADC_TX_PD". No two of them share a field, so none needs a pair
        ' call.
        controlDictionaryToField("chkAdcCtrlAdcStart") = New List(Of String)(New String() {"ADC_START"})
        controlDictionaryToField("chkAdcSelBg") = New List(Of String)(New String() {"ADC_BG"})
        controlDictionaryToField("chkAdcSelPt2") = New List(Of String)(New String() {"ADC_PT2"})
        controlDictionaryToField("chkAdcSelPt") = New List(Of String)(New String() {"ADC_PT"})
        controlDictionaryToField("chkAdcSelRxDacM") = New List(Of String)(New String() {"ADC_RXDACM"})
        controlDictionaryToField("chkAdcSelRxDacP") = New List(Of String)(New String() {"ADC_RXDACP"})
        controlDictionaryToField("chkAdcSelDvddBy4") = New List(Of String)(New String() {"ADC_DVDD_BY_4"})
        controlDictionaryToField("chkAdcSelVddBy5") = New List(Of String)(New String() {"ADC_VDD_BY_5"})
        controlDictionaryToField("chkAdcSelTSens") = New List(Of String)(New String() {"ADC_TSENS"})
        controlDictionaryToField("chkAdcSelTxPdHwDiff") = New List(Of String)(New String() {"ADC_TX_PD_HWDIFF"})
        controlDictionaryToField("chkAdcSelRxLoPdRef") = New List(Of String)(New String() {"ADC_RXLO_PDREF"})
        controlDictionaryToField("chkAdcSelTxLoPdRef") = New List(Of String)(New String() {"ADC_TXLO_PDREF"})
        controlDictionaryToField("chkAdcSelTxPdRef") = New List(Of String)(New String() {"ADC_TX_PDREF"})
        ' The AOUT source selection has its own field, "ADC_AOUT", separate from the "AOUT_SEL"
        ' and "AOUT_EN" fields above.
        controlDictionaryToField("chkAdcSelAOut") = New List(Of String)(New String() {"ADC_AOUT"})
        controlDictionaryToField("chkAdcSelRxLoPd") = New List(Of String)(New String() {"ADC_RXLO_PD"})
        controlDictionaryToField("chkAdcSelTxLoPd") = New List(Of String)(New String() {"ADC_TXLO_PD"})
        controlDictionaryToField("chkAdcSelTxPd") = New List(Of String)(New String() {"ADC_TX_PD"})

        'ADC Avg control
        controlDictionaryToField("cbAdcAvg") = New List(Of String)(New String() {"ADC_AVG"})
        ' After cbAdcAvg is mapped, all three ADC_AVG controls have identical field lists. The
        ' clock controls that follow are each unpaired.
        controlDictionaryToField("nudAdcBaseClkCtrl") = New List(Of String)(New String() {"BASE_CLK_CTRL"})
        controlDictionaryToField("nudAdcClkHigh") = New List(Of String)(New String() {"ADC_CLK_HIGH"})
        controlDictionaryToField("nudAdcClkLow") = New List(Of String)(New String() {"ADC_CLK_LOW"})

        'Thermal Diode Setting controls
        'PCB Correct. Use names from PCB DUT schematic document
        'TseneCoreSel and TsensEn are tradeoffs either one controls the other (and interferes with the controls) 
        'UI spec defines what is connected to thermal diode
        controlDictionaryToField("chkTseneCoreSel") = New List(Of String)(New String() {"TSCORE_SEL"})
        ' This maps "TSENS_EN" to its own control. The two thermal controls keep separate fields,
        ' and the table links neither of them to the other.
        controlDictionaryToField("chkTsensEn") = New List(Of String)(New String() {"TSENS_EN"})

        'PCB Correct. Use names from PCB DUT schematic document
        controlDictionaryToField("nudPdetBiasBufProf") = New List(Of String)(New String() {"PD_BIAS_BUF_PROF"})
        'PCB is swapped
        controlDictionaryToField("nudPdetBiasBufCtrl") = New List(Of String)(New String() {"PD_BIAS_BUF_CTRL"})
        'PCB Field name should be PROF instead of CTRL
        controlDictionaryToField("nudPdetBiasProf") = New List(Of String)(New String() {"PD_BIAS_PROF"})
        'PCB Field name should be CTRL instead of PROF
        controlDictionaryToField("nudPdetBiasCtrl") = New List(Of String)(New String() {"PD_BIAS_CTRL"})
        'PCB Correct. Use names from PCB DUT schematic document
        controlDictionaryToField("chkPdetBiasEn") = New List(Of String)(New String() {"PD_BIAS_EN"})

        'PCB Correct. Use names from PCB DUT schematic document
        controlDictionaryToField("chkTsensChopperEn") = New List(Of String)(New String() {"TSENS_CHOPPER_EN"})

        'PCB Correct. Use names from PCB DUT schematic document
        controlDictionaryToField("nudRxSwBias") = New List(Of String)(New String() {"RXSW_BIAS"})

        'Pdet Power and Range measured here
        controlDictionaryToField("nudTxPdetAtest") = New List(Of String)(New String() {"TX_PDET_ATEST"})
        ' The Pdet mappings are single-field, one per control, like the rest of the method.
        controlDictionaryToField("nudPdetRange") = New List(Of String)(New String() {"TX_PDET_RANGE"})
        controlDictionaryToField("chkTxPdetAmpEn") = New List(Of String)(New String() {"TX_PDET_AMPEN"})
        controlDictionaryToField("chkTxPdetEn") = New List(Of String)(New String() {"TX_PDET_EN"})

        ' Unlike the pair calls near the top, this one comes after both nudRxSwBias and
        ' nudRxSwBias2 have been mapped to "RXSW_BIAS".
        AddDuplicateControl("nudRxSwBias", "nudRxSwBias2")

        'PCB CORRECT control names match DUT5701 document
        controlDictionaryToField("chkLblLutTrn") = New List(Of String)(New String() {"LUT_TRN"})
        ' The LUT controls map to two separate fields and end the table. Any control not named
        ' anywhere in this method has no entry in controlDictionaryToField.
        controlDictionaryToField("nudLutPtr") = New List(Of String)(New String() {"LUT_PTR"})

    End Sub
End Class
