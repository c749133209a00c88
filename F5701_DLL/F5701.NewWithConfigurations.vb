' Builds an F5701 object by loading fixed defaults into its state and then passing the two board
' configurations to the I/O setup. The constructor first sets identity, GPIO bit positions, bus
' idle bytes, register addresses, per-register masks, pvt_ field values and clock settings. It
' then builds two name lists, marks the object closed, and calls DefineDeviceStructures,
' InstantiateIoInterface and SetDefaultValue in that order. Every assignment comes before those
' three calls, so any of them that reads these members sees the values set here, not the type
' defaults.
Imports MilaTia
Imports System.ComponentModel
Imports F5701_DLL.CustomExtensions
Imports TaskFactoryHelpers.DirectExecute
Partial Public Class F5701
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Both configurations are taken ByRef and passed on to InstantiateIoInterface without change;
    ''' nothing else in the constructor reads them. The order of the body matters: moving one of the
    ''' three closing calls above the assignments would let it see zero or Nothing in members that
    ''' only get their values here.
    ''' </summary>
    Public Sub New(ByRef ioConfiguration As FTDI_BOARD_CONFIGURATION, ByRef IoLevelShifterConfiguration As FTDI_BOARD_CONFIGURATION)
        ' A new Guid for each instance, so two objects built from identical configurations still
        ' have different idValue values.
        idValue = Guid.NewGuid
        ' meType starts as Nothing, and nothing else in this constructor sets it.
        meType = Nothing
        ' In VB the number in New DeviceOptions(0) {} is the upper bound, not the length, so this
        ' array has exactly one element, at index 0, holding the type's default value (Nothing if
        ' DeviceOptions is a class).
        DEVICES = New DeviceOptions(0) {}
        ' 68 is 0x44, binary 01000100, so only bits 2 and 6 are 1 in the main idle byte. The
        ' level-shifter idle byte just below is 255, with every bit 1. Both direction bytes are
        ' 255, which sets all eight direction bits.
        _DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_VALUE = 68
        _DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_DIR = 255
        _DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_VALUE = 255
        _DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_DIR = 255
        ' These are bit positions, not masks: position n matches mask 1 << n, so TRX position 4
        ' gives 16 and STANDBY position 7 gives 128. The four positions 0, 4, 7 and 2 are all
        ' different, so their masks never overlap.
        STROBE_GPIO_BIT_NUMBER = 0
        TRX_GPIO_BIT_NUMBER = 4
        STANDBY_GPIO_BIT_NUMBER = 7
        RESET_GPIO_BIT_NUMBER = 2
        ' HasValidDriverHandle starts True and READ_MODIFY_WRITE starts False before any I/O
        ' interface exists, so InstantiateIoInterface and all later code start from these two
        ' values.
        HasValidDriverHandle = True
        READ_MODIFY_WRITE = False
        ' Register addresses are assigned in name order, not address order. Together they span 0
        ' to 95 with gaps: 3, 20, 45 to 47, 57 to 63 and 70 to 79 have no name here. Addresses
        ' stay distinct only if a new register takes one of the unused numbers.
        _REG_ADC_CLK_ADDR = 12
        _REG_ADC_CTRL_ADDR = 11
        _REG_ADC_SEL_ADDR = 10
        _REG_BIST_ADDR = 8
        _REG_CHIP_ID_ADDR = 7
        _REG_CRC_RESULT_ADDR = 9
        _REG_CTRL_CFG_ADDR = 0
        ' The sixteen ADC channel registers are consecutive: channel n sits at 79 + n, so channel
        ' 1 is 80, channel 10 is 89 and channel 16 is 95. They are listed in string order (1, 10
        ' to 16, then 2 to 9), which is why channel 10 follows channel 1 here.
        _REG_DATA_ADC_CHN_1_ADDR = 80
        _REG_DATA_ADC_CHN_10_ADDR = 89
        _REG_DATA_ADC_CHN_11_ADDR = 90
        _REG_DATA_ADC_CHN_12_ADDR = 91
        _REG_DATA_ADC_CHN_13_ADDR = 92
        _REG_DATA_ADC_CHN_14_ADDR = 93
        _REG_DATA_ADC_CHN_15_ADDR = 94
        _REG_DATA_ADC_CHN_16_ADDR = 95
        _REG_DATA_ADC_CHN_2_ADDR = 81
        _REG_DATA_ADC_CHN_3_ADDR = 82
        _REG_DATA_ADC_CHN_4_ADDR = 83
        _REG_DATA_ADC_CHN_5_ADDR = 84
        _REG_DATA_ADC_CHN_6_ADDR = 85
        _REG_DATA_ADC_CHN_7_ADDR = 86
        _REG_DATA_ADC_CHN_8_ADDR = 87
        _REG_DATA_ADC_CHN_9_ADDR = 88
        ' OTPN data registers 1 to 8 occupy 24 to 31 (23 + n). The three PCMN data registers just
        ' below occupy 21 to 23 (20 + n), so the two blocks together run without a gap from 21
        ' through 31.
        _REG_DATA_OTPN_1_ADDR = 24
        _REG_DATA_OTPN_2_ADDR = 25
        _REG_DATA_OTPN_3_ADDR = 26
        _REG_DATA_OTPN_4_ADDR = 27
        _REG_DATA_OTPN_5_ADDR = 28
        _REG_DATA_OTPN_6_ADDR = 29
        _REG_DATA_OTPN_7_ADDR = 30
        _REG_DATA_OTPN_8_ADDR = 31
        _REG_DATA_PCMN_1_ADDR = 21
        _REG_DATA_PCMN_2_ADDR = 22
        _REG_DATA_PCMN_3_ADDR = 23
        _REG_ENV_DET_ADDR = 18
        _REG_LUT_ADDR = 1
        _REG_MBIAS_ADDR = 4
        _REG_OTP_CTRL_ADDR = 13
        _REG_OTP_ECC_STATUS_ADDR = 14
        _REG_PCM_CTRL_ADDR = 15
        _REG_PDET_SW_CTRL_ADDR = 6
        ' RXLO_CT, RXLO_BIAS and RXLO_SPARE sit at 64, 65 and 66, and the TXLO trio sits at 67, 68
        ' and 69, so these six names fill 64 to 69 with no gap.
        _REG_RXLO_BIAS_ADDR = 65
        _REG_RXLO_CT_ADDR = 64
        _REG_RXLO_SPARE_ADDR = 66
        ' RX_VGA_SET, RX_FE_SET, TX_VGA_SET and TX_FE_SET take 32 to 35. The other RX_ registers
        ' take 36 to 44 and the other TX_ registers take 48 to 56, leaving 45 to 47 unassigned
        ' between them.
        _REG_RX_FE_SET_ADDR = 33
        _REG_RX_LNA1_BIAS_ADDR = 36
        _REG_RX_LNA2_BIAS_ADDR = 37
        _REG_RX_LODRV_BIAS_ADDR = 40
        _REG_RX_LOPPF_DAC_ADDR = 41
        _REG_RX_MIX_BIAS_ADDR = 38
        _REG_RX_MIX_DAC_ADDR = 39
        _REG_RX_PPF_ADDR = 42
        _REG_RX_SPARE_ADDR = 43
        _REG_RX_VGA_ADDR = 44
        _REG_RX_VGA_SET_ADDR = 32
        _REG_SENS_CTRL_ADDR = 5
        _REG_SHIFTREG_ADDR = 2
        _REG_SPARE_ADDR = 19
        _REG_TRX_ENABLE_ADDR = 16
        _REG_TRX_WARMUP_ADDR = 17
        _REG_TXLO_BIAS_ADDR = 68
        _REG_TXLO_CT_ADDR = 67
        _REG_TXLO_SPARE_ADDR = 69
        _REG_TX_DRV_BIAS_ADDR = 49
        _REG_TX_FE_SET_ADDR = 35
        _REG_TX_IDAC_ADDR = 54
        _REG_TX_LODRV_BIAS_ADDR = 52
        _REG_TX_MIX_BIAS_ADDR = 51
        _REG_TX_PA_BIAS_ADDR = 48
        _REG_TX_QDAC_ADDR = 53
        _REG_TX_RFVGA_ADDR = 50
        _REG_TX_SPARE_ADDR = 55
        _REG_TX_VGA_ADDR = 56
        _REG_TX_VGA_SET_ADDR = 34
        ' Each mask is a 16-bit pattern. 65535 is 0xFFFF with all bits set, so applying it with
        ' And leaves a register value unchanged. Only three registers get a narrower mask:
        ' CTRL_CFG, OTP_CTRL and SHIFTREG.
        _REG_ADC_CLK_READ_COMP_MASK = 65535
        _REG_ADC_CTRL_READ_COMP_MASK = 65535
        _REG_ADC_SEL_READ_COMP_MASK = 65535
        _REG_BIST_READ_COMP_MASK = 65535
        _REG_CHIP_ID_READ_COMP_MASK = 65535
        _REG_CRC_RESULT_READ_COMP_MASK = 65535
        ' 8191 is 0x1FFF, covering bits 0 to 12 only. And with it drops bits 13 to 15; for
        ' example, 0xE005 And 8191 gives 0x0005.
        _REG_CTRL_CFG_READ_COMP_MASK = 8191
        _REG_DATA_ADC_CHN_1_READ_COMP_MASK = 65535
        _REG_DATA_ADC_CHN_10_READ_COMP_MASK = 65535
        _REG_DATA_ADC_CHN_11_READ_COMP_MASK = 65535
        _REG_DATA_ADC_CHN_12_READ_COMP_MASK = 65535
        _REG_DATA_ADC_CHN_13_READ_COMP_MASK = 65535
        _REG_DATA_ADC_CHN_14_READ_COMP_MASK = 65535
        _REG_DATA_ADC_CHN_15_READ_COMP_MASK = 65535
        _REG_DATA_ADC_CHN_16_READ_COMP_MASK = 65535
        _REG_DATA_ADC_CHN_2_READ_COMP_MASK = 65535
        _REG_DATA_ADC_CHN_3_READ_COMP_MASK = 65535
        _REG_DATA_ADC_CHN_4_READ_COMP_MASK = 65535
        _REG_DATA_ADC_CHN_5_READ_COMP_MASK = 65535
        _REG_DATA_ADC_CHN_6_READ_COMP_MASK = 65535
        _REG_DATA_ADC_CHN_7_READ_COMP_MASK = 65535
        _REG_DATA_ADC_CHN_8_READ_COMP_MASK = 65535
        _REG_DATA_ADC_CHN_9_READ_COMP_MASK = 65535
        _REG_DATA_OTPN_1_READ_COMP_MASK = 65535
        _REG_DATA_OTPN_2_READ_COMP_MASK = 65535
        _REG_DATA_OTPN_3_READ_COMP_MASK = 65535
        _REG_DATA_OTPN_4_READ_COMP_MASK = 65535
        _REG_DATA_OTPN_5_READ_COMP_MASK = 65535
        _REG_DATA_OTPN_6_READ_COMP_MASK = 65535
        _REG_DATA_OTPN_7_READ_COMP_MASK = 65535
        _REG_DATA_OTPN_8_READ_COMP_MASK = 65535
        _REG_DATA_PCMN_1_READ_COMP_MASK = 65535
        _REG_DATA_PCMN_2_READ_COMP_MASK = 65535
        _REG_DATA_PCMN_3_READ_COMP_MASK = 65535
        _REG_ENV_DET_READ_COMP_MASK = 65535
        _REG_LUT_READ_COMP_MASK = 65535
        _REG_MBIAS_READ_COMP_MASK = 65535
        ' 24575 is 0x5FFF, binary 0101 1111 1111 1111: bits 13 and 15 are cleared while bit 14
        ' stays set. For example, 0xFFFF And 24575 gives 0x5FFF.
        _REG_OTP_CTRL_READ_COMP_MASK = 24575
        _REG_OTP_ECC_STATUS_READ_COMP_MASK = 65535
        _REG_PCM_CTRL_READ_COMP_MASK = 65535
        _REG_PDET_SW_CTRL_READ_COMP_MASK = 65535
        _REG_RXLO_BIAS_READ_COMP_MASK = 65535
        _REG_RXLO_CT_READ_COMP_MASK = 65535
        _REG_RXLO_SPARE_READ_COMP_MASK = 65535
        _REG_RX_FE_SET_READ_COMP_MASK = 65535
        _REG_RX_LNA1_BIAS_READ_COMP_MASK = 65535
        _REG_RX_LNA2_BIAS_READ_COMP_MASK = 65535
        _REG_RX_LODRV_BIAS_READ_COMP_MASK = 65535
        _REG_RX_LOPPF_DAC_READ_COMP_MASK = 65535
        _REG_RX_MIX_BIAS_READ_COMP_MASK = 65535
        _REG_RX_MIX_DAC_READ_COMP_MASK = 65535
        _REG_RX_PPF_READ_COMP_MASK = 65535
        _REG_RX_SPARE_READ_COMP_MASK = 65535
        _REG_RX_VGA_READ_COMP_MASK = 65535
        _REG_RX_VGA_SET_READ_COMP_MASK = 65535
        _REG_SENS_CTRL_READ_COMP_MASK = 65535
        ' 65534 is 0xFFFE, which clears only bit 0. For example, 0x0003 And 65534 gives 0x0002.
        _REG_SHIFTREG_READ_COMP_MASK = 65534
        _REG_SPARE_READ_COMP_MASK = 65535
        _REG_TRX_ENABLE_READ_COMP_MASK = 65535
        _REG_TRX_WARMUP_READ_COMP_MASK = 65535
        _REG_TXLO_BIAS_READ_COMP_MASK = 65535
        _REG_TXLO_CT_READ_COMP_MASK = 65535
        _REG_TXLO_SPARE_READ_COMP_MASK = 65535
        _REG_TX_DRV_BIAS_READ_COMP_MASK = 65535
        _REG_TX_FE_SET_READ_COMP_MASK = 65535
        _REG_TX_IDAC_READ_COMP_MASK = 65535
        _REG_TX_LODRV_BIAS_READ_COMP_MASK = 65535
        _REG_TX_MIX_BIAS_READ_COMP_MASK = 65535
        _REG_TX_PA_BIAS_READ_COMP_MASK = 65535
        _REG_TX_QDAC_READ_COMP_MASK = 65535
        _REG_TX_RFVGA_READ_COMP_MASK = 65535
        _REG_TX_SPARE_READ_COMP_MASK = 65535
        _REG_TX_VGA_READ_COMP_MASK = 65535
        _REG_TX_VGA_SET_READ_COMP_MASK = 65535
        ' From here the pvt_ members get their starting values. Most are 0, and the non-zero ones
        ' stand out when editing defaults: PTADJ 1, PD_BIAS_CTRL 1, the chopper enables 1,
        ' RXVGA1_CTRL 3, many bias fields 4, TX_PA_BIAS 12, the four DAC values 256 and CRC_RESULT
        ' 65535.
        pvt_device = F5701_DEVICE.F5701ZL_H8
        ' pvt_TRX_GPIO, pvt_VEFUSE_GPIO and pvt_STANDBY_GPIO are separate from the bit-position
        ' members set earlier, and all three start at 0.
        pvt_TRX_GPIO = 0
        pvt_VEFUSE_GPIO = 0
        pvt_STANDBY_GPIO = 0
        ' All three clock frequencies start equal at 1.0 MHz as Double values, so the read and
        ' write clocks match until something changes one of them.
        pvt_clockFrequencyMHz = 1.0
        pvt_readClockFrequencyMHz = 1.0
        pvt_writeClockFrequencyMHz = 1.0
        ' The UI suffix makes 3 a UInteger literal, so no conversion from Integer is involved.
        rxQueueLength = 3UI
        pvt_IO_TEST = 0
        pvt_SCAN_MODE = 0
        pvt_RESET = 0
        pvt_RSV_CTRL_CFG_12 = 0
        pvt_STANDBY = 0
        pvt_SA_IDX = 0
        pvt_STROBE_PROG = 0
        pvt_LO_SEL = 0
        pvt_LO_EN = 0
        pvt_TRX_SEL = 0
        pvt_TRN = 0
        pvt_TRX_EN = 0
        pvt_RSV_LUT = 0
        pvt_LUT_TRN = 0
        pvt_LUT_PTR = 0
        pvt_RSV_LUT_0_3 = 0
        pvt_RSV_SHIFTREG = 0
        pvt_OTP_UCOR = 0
        pvt_OTP_COR = 0
        pvt_SHIFTREG_ADDR_EN = 0
        pvt_SHIFTREG_ADDR_PROG = 0
        pvt_SCTAT_CTRL = 0
        pvt_SCTAT_TRIM = 0
        pvt_SCTAT_EN = 0
        pvt_PTAT2_SLOPE = 0
        pvt_PTADJ = 1
        pvt_VBG_SEL = 0
        pvt_MBIAS_EN = 0
        pvt_RSV_SENS_CTRL = 0
        pvt_TSCORE_SEL = 0
        pvt_TSENS_EN = 0
        pvt_PD_BIAS_BUF_PROF = 0
        pvt_PD_BIAS_BUF_CTRL = 0
        pvt_PD_BIAS_PROF = 0
        pvt_PD_BIAS_CTRL = 1
        pvt_PD_BIAS_EN = 0
        pvt_TSENS_CHOPPER_EN = 1
        pvt_RSV_PDET_SW_CTRL = 0
        pvt_RXSW_BIAS = 0
        pvt_RSV_PDET_SW_CTRL_7_11 = 0
        pvt_TX_PDET_ATEST = 0
        pvt_TX_PDET_RANGE = 0
        pvt_TX_PDET_AMPEN = 0
        pvt_TX_PDET_EN = 0
        pvt_ID_CLASS = 0
        pvt_ID_FREQ = 0
        pvt_BASE_REV = 0
        pvt_METAL_REV = 0
        pvt_VARIANTS = 0
        pvt_RSV_BIST = 0
        pvt_SRAM_DONE = 0
        pvt_SRAM_ERR = 0
        pvt_RSV_BIST_3 = 0
        pvt_SRAM_CRC = 0
        pvt_SRAM_BIST = 0
        pvt_SRAM_INIT = 0
        ' 65535 is 0xFFFF, every bit of a 16-bit value set. It is the only pvt_ start value in
        ' this constructor that uses all sixteen bits.
        pvt_CRC_RESULT = 65535
        pvt_ADC_BG = 0
        pvt_ADC_PT2 = 0
        pvt_ADC_PT = 0
        pvt_ADC_RXDACM = 0
        pvt_ADC_RXDACP = 0
        pvt_ADC_DVDD_BY_4 = 0
        pvt_ADC_VDD_BY_5 = 0
        pvt_ADC_TSENS = 0
        pvt_ADC_TX_PD_HWDIFF = 0
        pvt_ADC_RXLO_PDREF = 0
        pvt_ADC_TXLO_PDREF = 0
        pvt_ADC_TX_PDREF = 0
        pvt_ADC_AOUT = 0
        pvt_ADC_RXLO_PD = 0
        pvt_ADC_TXLO_PD = 0
        pvt_ADC_TX_PD = 0
        pvt_RSV_ADC_CTRL = 0
        pvt_I_TEST_EXT = 0
        pvt_PD_DIFF_MODE = 0
        pvt_OSC_FREQ = 0
        pvt_OSC_EN = 0
        pvt_AOUT_SEL = 0
        pvt_AOUT_EN = 0
        pvt_LSB_SEL = 0
        pvt_CHOPPER_EN = 1
        pvt_ADC_I_2X = 0
        pvt_ADC_START = 0
        pvt_RSV_ADC_CLK = 0
        pvt_ADC_AVG = 0
        pvt_BASE_CLK_CTRL = 0
        pvt_ADC_CLK_HIGH = 0
        pvt_ADC_CLK_LOW = 0
        pvt_OTP_FSM_START = 0
        pvt_OTP_ECC_DIS = 0
        pvt_OTP_DIN_LATCH = 0
        pvt_OTP_WR_BIT = 0
        pvt_OTP_RW_ADDRESS = 0
        pvt_OTP_PROG = 0
        pvt_OTP_POR = 0
        pvt_OTP_CUR = 0
        pvt_OTP_READ = 0
        pvt_OTP_EN = 0
        pvt_OTP_ECC_UCOR = 0
        pvt_OTP_ECC_COR = 0
        pvt_RSV_PCM_CTRL = 0
        pvt_PCM_CLK_DIV = 0
        pvt_PCM_CH_SEL = 0
        pvt_PCM_START = 0
        pvt_TX_BIAS_EN = 0
        pvt_TX_PA_EN = 0
        pvt_TX_DRV_EN = 0
        pvt_TX_MXR_EN = 0
        pvt_TX_LO_DRV_EN = 0
        pvt_TXVGA_BIAS_EN = 0
        pvt_TXVGA2_EN = 0
        pvt_TXVGA1_EN = 0
        pvt_RX_BIAS_EN = 0
        pvt_RX_LNA1_EN = 0
        pvt_RX_LNA2_EN = 0
        pvt_RX_MXR_EN = 0
        pvt_RX_LO_DRV_EN = 0
        pvt_RXVGA_BIAS_EN = 0
        pvt_RXVGA2_EN = 0
        ' RXVGA1_EN is the only enable flag in this group that starts at 1. The other fifteen _EN
        ' flags and all sixteen _WU flags below start at 0.
        pvt_RXVGA1_EN = 1
        pvt_TX_BIAS_WU = 0
        pvt_TX_PA_WU = 0
        pvt_TX_DRV_WU = 0
        pvt_TX_MXR_WU = 0
        pvt_TX_LO_DRV_WU = 0
        pvt_TXVGA_BIAS_WU = 0
        pvt_TXVGA2_WU = 0
        pvt_TXVGA1_WU = 0
        pvt_RX_BIAS_WU = 0
        pvt_RX_LNA1_WU = 0
        pvt_RX_LNA2_WU = 0
        pvt_RX_MXR_WU = 0
        pvt_RX_LO_DRV_WU = 0
        pvt_RXVGA_BIAS_WU = 0
        pvt_RXVGA2_WU = 0
        pvt_RXVGA1_WU = 0
        pvt_ENV_EN = 0
        pvt_ENV_GAIN = 0
        pvt_ENV_DET_CTRL = 0
        pvt_ENV_CH_CTRL = 0
        pvt_ENV_BUFF_CTRL = 0
        pvt_ENV_AMP_CTRL = 1
        ' ENV_AMP_CTRL at 1 and ENV_BUFF2_CTRL at 2 are the only envelope fields that do not start
        ' at 0.
        pvt_ENV_BUFF2_CTRL = 2
        pvt_RSV_SPARE = 0
        pvt_RSV_DATA_PCMN_1 = 0
        pvt_DATA_CH1_1 = 0
        pvt_RSV_DATA_PCMN_2 = 0
        pvt_DATA_CH1_2 = 0
        pvt_RSV_DATA_PCMN_3 = 0
        pvt_DATA_CH1_3 = 0
        pvt_DATA_OTP_REG1_1 = 0
        pvt_DATA_OTP_REG0_1 = 0
        pvt_DATA_OTP_REG1_2 = 0
        pvt_DATA_OTP_REG0_2 = 0
        pvt_DATA_OTP_REG1_3 = 0
        pvt_DATA_OTP_REG0_3 = 0
        pvt_DATA_OTP_REG1_4 = 0
        pvt_DATA_OTP_REG0_4 = 0
        pvt_DATA_OTP_REG1_5 = 0
        pvt_DATA_OTP_REG0_5 = 0
        pvt_DATA_OTP_REG1_6 = 0
        pvt_DATA_OTP_REG0_6 = 0
        pvt_DATA_OTP_REG1_7 = 0
        pvt_DATA_OTP_REG0_7 = 0
        pvt_DATA_OTP_REG1_8 = 0
        pvt_DATA_OTP_REG0_8 = 0
        pvt_RSV_RX_VGA_SET = 0
        pvt_RXVGA2_CTRL = 0
        pvt_RXVGA1_CTRL = 3
        pvt_RXVGA_SW_3P5 = 0
        pvt_RXVGA_SW_0P25 = 1
        pvt_RX_LNA2_FB = 0
        pvt_RX_LNA2_GAIN = 0
        pvt_RX_LNA1_GAIN = 0
        pvt_RSV_RX_FE_SET_7 = 0
        pvt_RXVGA2_BIAS = 0
        pvt_RXVGA1_BIAS = 4
        pvt_TXVGA1_RTUNE = 0
        pvt_TXVGA1_PT_PT2 = 0
        pvt_TXVGA2_CTRL = 0
        pvt_TXVGA1_CTRL = 0
        pvt_TXVGA_SW_3P5 = 0
        pvt_TXVGA_SW_0P25 = 1
        pvt_RSV_TX_FE_SET = 0
        pvt_TX_RFVGA_GAIN = 0
        pvt_TXVGA2_PT_PT2 = 0
        pvt_TXVGA2_BIAS = 0
        pvt_TXVGA1_BIAS = 4
        pvt_RX_BALUN_CTUNE = 0
        pvt_RX_LNA1_CTUNE = 0
        pvt_RX_LNA1_RTUNE = 0
        pvt_RX_LNA1_CASC_BIAS = 0
        pvt_RX_LNA1_BIAS = 0
        pvt_RX_LNA_PT_PT2_BG = 0
        pvt_RX_BIAS = 4
        pvt_RSV_RX_LNA2_BIAS = 0
        pvt_RX_SEL = 0
        pvt_RX_LNA2_CTUNE = 0
        pvt_RX_LNA2_RTUNE = 0
        pvt_RX_LNA2_CASC_BIAS = 0
        pvt_RX_LNA2_BIAS = 4
        pvt_RSV_RX_MIX_BIAS = 0
        pvt_RX_MIX_LOBIAS = 0
        pvt_RX_MIX_FEED = 0
        pvt_RX_MIX_PT_PT2_BG = 0
        pvt_RX_MIX_BIAS = 4
        pvt_RSV_RX_MIX_DAC = 0
        pvt_RX_DAC_VCM_RANGE = 0
        pvt_RX_DAC_VCM_CMN = 0
        pvt_RX_MIX_DAC_VCM = 0
        ' 256 is 2^8, with only bit 8 set. RX_MIX_DAC, RX_LOPPF_DAC, TX_DACQ and TX_DACI all start
        ' at this same value, while their VCM companion fields start at 0.
        pvt_RX_MIX_DAC = 256
        pvt_RSV_RX_LODRV_BIAS = 0
        pvt_RX_LODRV_VCASC = 0
        pvt_RX_LODRV_QCTUNE = 0
        pvt_RX_LODRV_ICTUNE = 0
        pvt_RX_LODRV_PT_PT2_BG = 0
        pvt_RX_LODRV_QBIAS = 0
        pvt_RX_LODRV_IBIAS = 4
        pvt_RSV_RX_LOPPF_DAC = 0
        pvt_RX_LOPPF_DAC_VCM = 0
        pvt_RX_LOPPF_DAC = 256
        pvt_RSV_RX_PPF = 0
        pvt_RX_IFPPF_CTUNE2 = 0
        pvt_RX_IFPPF_CTUNE1 = 6
        pvt_RSV_RX_SPARE = 0
        pvt_RSV_RX_VGA = 0
        pvt_RXVGA2_CTUNE_SEC = 0
        pvt_RXVGA2_CTUNE_PRI = 0
        pvt_RXVGA1_CTUNE = 0
        pvt_RXVGA2_PT_PT2 = 0
        pvt_RXVGA1_PT_PT2 = 0
        pvt_RXVGA_BIAS = 4
        pvt_RSV_TX_PA_BIAS = 0
        pvt_TX_PA_RFFB_CTRL = 0
        pvt_TX_PA_BG_PT = 0
        pvt_TX_PA_OUT_MATCH = 0
        pvt_TX_PA_CASC_CAP = 0
        pvt_TX_PA_CASC_BIAS = 0
        pvt_TX_PA_BIAS_R = 0
        pvt_TX_PA_BIAS = 12
        pvt_TX_DRV_PT_PT2_BG = 0
        pvt_TX_DRV_INTER_MATCH = 0
        pvt_TX_DRV_IN_MATCH = 0
        pvt_TX_DRV_CASC_BIAS = 0
        pvt_TX_DRV_BIAS = 1
        pvt_TX_BIAS = 4
        pvt_RSV_TX_RFVGA = 0
        pvt_TX_RFVGA_EN = 0
        pvt_TX_RFVGA_RDAMP = 0
        pvt_TX_RFVGA_PT_PT2_BG = 0
        pvt_TX_RFVGA_VCASC = 0
        pvt_TX_RFVGA_BIAS = 2
        pvt_TX_PA_OUT_MATCH2 = 0
        pvt_TX_IFPPF_CTUNE = 0
        pvt_TX_MXR_VCASC = 0
        pvt_TX_MXR_PT_PT2_BG = 0
        pvt_TX_MXR_CTUNE = 0
        pvt_TX_MXR_RTUNE = 0
        pvt_TX_MXRI_BIAS = 0
        pvt_TX_MXRQ_BIAS = 4
        pvt_RSV_TX_LODRV_BIAS = 0
        pvt_TX_LO_PT_PT2_BG = 0
        pvt_TX_LODRV_CTUNEQ = 0
        pvt_TX_LODRV_VCASC = 0
        pvt_TX_LODRV_CTUNEI = 0
        pvt_TX_LODRV_QBIAS = 0
        pvt_TX_LODRV_IBIAS = 4
        pvt_RSV_TX_QDAC = 0
        pvt_TX_LO_VCM_RANGE = 0
        pvt_TX_DAC_VCM_CMN = 0
        pvt_TX_DACQ_VCM = 0
        pvt_TX_DACQ = 256
        pvt_RSV_TX_IDAC = 0
        pvt_TX_DACI_VCM = 0
        pvt_TX_DACI = 256
        pvt_RSV_TX_SPARE = 0
        pvt_RSV_TX_VGA = 0
        pvt_TXVGA2_SEC_CTUNE = 0
        pvt_TXVGA2_PRI_CTUNE = 0
        pvt_TXVGA1_SEC_CTUNE = 0
        pvt_TXVGA1_PRI_CTUNE = 1
        pvt_TXVGA_BIAS = 4
        pvt_RSV_RXLO_CT = 0
        pvt_RXLO_BUF_CASC = 0
        pvt_RXLO_BUF_PT_PT2_BG = 0
        pvt_RXLO_MULT_PT_PT2_BG = 0
        pvt_RXLO_CH_BIAS = 0
        pvt_RXLO_VGA_CTRL = 0
        pvt_RXLO_CT_4X = 4
        pvt_RSV_RXLO_BIAS = 0
        pvt_RXLO_VGA_BIAS = 0
        pvt_RXLO_BIAS_BUF = 0
        pvt_RXLO_BIAS_BUF_10G = 0
        pvt_RXLO_BIAS_2X = 0
        pvt_RXLO_BIAS_4X = 4
        pvt_RSV_RXLO_SPARE = 0
        pvt_RXLO_MULT_CTUNE = 0
        pvt_RXLO_VGA_CTUNE = 0
        pvt_RXLO_BIAS_INBUFF = 4
        pvt_RSV_TXLO_CT = 0
        pvt_TXLO_BUF_CASC = 0
        pvt_TXLO_BUF_PT_PT2_BG = 0
        pvt_TXLO_MULT_PT_PT2_BG = 0
        pvt_TXLO_CH_BIAS = 0
        pvt_TXLO_VGA_CTRL = 0
        pvt_TXLO_CT_4X = 4
        pvt_RSV_TXLO_BIAS = 0
        pvt_TXLO_BIAS_VGA = 0
        pvt_TXLO_BIAS_BUF = 0
        pvt_TXLO_BIAS_BUF_10G = 0
        pvt_TXLO_BIAS_2X = 0
        pvt_TXLO_BIAS_4X = 4
        pvt_RSV_TXLO_SPARE = 0
        pvt_TXLO_MULT_CTUNE = 0
        pvt_TXLO_VGA_CTUNE = 0
        pvt_TXLO_BIAS_INBUFF = 4
        ' Each of the sixteen ADC data registers has three fields: a reserved part, DONE_n and
        ' VALUE_n. All forty-eight start at 0.
        pvt_RSV_DATA_ADC_CHN_1 = 0
        pvt_DONE_1 = 0
        pvt_VALUE_1 = 0
        pvt_RSV_DATA_ADC_CHN_2 = 0
        pvt_DONE_2 = 0
        pvt_VALUE_2 = 0
        pvt_RSV_DATA_ADC_CHN_3 = 0
        pvt_DONE_3 = 0
        pvt_VALUE_3 = 0
        pvt_RSV_DATA_ADC_CHN_4 = 0
        pvt_DONE_4 = 0
        pvt_VALUE_4 = 0
        pvt_RSV_DATA_ADC_CHN_5 = 0
        pvt_DONE_5 = 0
        pvt_VALUE_5 = 0
        pvt_RSV_DATA_ADC_CHN_6 = 0
        pvt_DONE_6 = 0
        pvt_VALUE_6 = 0
        pvt_RSV_DATA_ADC_CHN_7 = 0
        pvt_DONE_7 = 0
        pvt_VALUE_7 = 0
        pvt_RSV_DATA_ADC_CHN_8 = 0
        pvt_DONE_8 = 0
        pvt_VALUE_8 = 0
        pvt_RSV_DATA_ADC_CHN_9 = 0
        pvt_DONE_9 = 0
        pvt_VALUE_9 = 0
        pvt_RSV_DATA_ADC_CHN_10 = 0
        pvt_DONE_10 = 0
        pvt_VALUE_10 = 0
        pvt_RSV_DATA_ADC_CHN_11 = 0
        pvt_DONE_11 = 0
        pvt_VALUE_11 = 0
        pvt_RSV_DATA_ADC_CHN_12 = 0
        pvt_DONE_12 = 0
        pvt_VALUE_12 = 0
        pvt_RSV_DATA_ADC_CHN_13 = 0
        pvt_DONE_13 = 0
        pvt_VALUE_13 = 0
        pvt_RSV_DATA_ADC_CHN_14 = 0
        pvt_DONE_14 = 0
        pvt_VALUE_14 = 0
        pvt_RSV_DATA_ADC_CHN_15 = 0
        pvt_DONE_15 = 0
        pvt_VALUE_15 = 0
        pvt_RSV_DATA_ADC_CHN_16 = 0
        pvt_DONE_16 = 0
        pvt_VALUE_16 = 0
        ' Readback after each write starts off, just like READ_MODIFY_WRITE, so a new object
        ' starts with both of these write-behaviour flags cleared.
        pvt_readbackEveryWrite = False
        ' The defaults are address 0 and chip select Cs0 of FtdiMpsseSpi.ChipSelect. Both are set
        ' before InstantiateIoInterface runs, so the interface is built while these values are in
        ' place.
        ChipAddress = 0
        ChipSelect = FtdiMpsseSpi.ChipSelect.Cs0
        ' Holds 63 names, each the name of an address member above without its leading underscore.
        ' It covers every address assigned above except the eight DATA_OTPN and three DATA_PCMN
        ' registers (74 addresses minus 11), so code that walks this list never reaches those
        ' eleven.
        _RegPropertyNames = New List(Of String) From {"REG_ADC_CLK_ADDR", "REG_ADC_CTRL_ADDR", "REG_ADC_SEL_ADDR", "REG_BIST_ADDR",
            "REG_CHIP_ID_ADDR", "REG_CRC_RESULT_ADDR", "REG_CTRL_CFG_ADDR", "REG_DATA_ADC_CHN_1_ADDR",
            "REG_DATA_ADC_CHN_10_ADDR", "REG_DATA_ADC_CHN_11_ADDR", "REG_DATA_ADC_CHN_12_ADDR", "REG_DATA_ADC_CHN_13_ADDR",
            "REG_DATA_ADC_CHN_14_ADDR", "REG_DATA_ADC_CHN_15_ADDR", "REG_DATA_ADC_CHN_16_ADDR", "REG_DATA_ADC_CHN_2_ADDR",
            "REG_DATA_ADC_CHN_3_ADDR", "REG_DATA_ADC_CHN_4_ADDR", "REG_DATA_ADC_CHN_5_ADDR", "REG_DATA_ADC_CHN_6_ADDR",
            "REG_DATA_ADC_CHN_7_ADDR", "REG_DATA_ADC_CHN_8_ADDR", "REG_DATA_ADC_CHN_9_ADDR", "REG_ENV_DET_ADDR",
            "REG_LUT_ADDR", "REG_MBIAS_ADDR", "REG_OTP_CTRL_ADDR", "REG_OTP_ECC_STATUS_ADDR",
            "REG_PCM_CTRL_ADDR", "REG_PDET_SW_CTRL_ADDR", "REG_RXLO_BIAS_ADDR", "REG_RXLO_CT_ADDR",
            "REG_RXLO_SPARE_ADDR", "REG_RX_FE_SET_ADDR", "REG_RX_LNA1_BIAS_ADDR", "REG_RX_LNA2_BIAS_ADDR",
            "REG_RX_LODRV_BIAS_ADDR", "REG_RX_LOPPF_DAC_ADDR", "REG_RX_MIX_BIAS_ADDR", "REG_RX_MIX_DAC_ADDR",
            "REG_RX_PPF_ADDR", "REG_RX_SPARE_ADDR", "REG_RX_VGA_ADDR", "REG_RX_VGA_SET_ADDR",
            "REG_SENS_CTRL_ADDR", "REG_SHIFTREG_ADDR", "REG_SPARE_ADDR", "REG_TRX_ENABLE_ADDR",
            "REG_TRX_WARMUP_ADDR", "REG_TXLO_BIAS_ADDR", "REG_TXLO_CT_ADDR", "REG_TXLO_SPARE_ADDR",
            "REG_TX_DRV_BIAS_ADDR", "REG_TX_FE_SET_ADDR", "REG_TX_IDAC_ADDR", "REG_TX_LODRV_BIAS_ADDR",
            "REG_TX_MIX_BIAS_ADDR", "REG_TX_PA_BIAS_ADDR", "REG_TX_QDAC_ADDR", "REG_TX_RFVGA_ADDR",
            "REG_TX_SPARE_ADDR", "REG_TX_VGA_ADDR", "REG_TX_VGA_SET_ADDR"}
        ' Each name here is a pvt_ field name without the prefix. Left out are the reserved RSV_
        ' fields, IO_TEST, SCAN_MODE, RESET, LUT_TRN, LUT_PTR, the chip ID, BIST and CRC fields,
        ' the OTP_CTRL and OTP ECC status fields, the PCM_CTRL fields, and every DATA_, DONE_ and
        ' VALUE_ field. Only the listed names belong to this set.
        settingsFileFields = New List(Of String) From {"STANDBY", "SA_IDX", "STROBE_PROG", "LO_SEL", "LO_EN", "TRX_SEL", "TRN", "TRX_EN",
            "OTP_UCOR", "OTP_COR", "SHIFTREG_ADDR_EN", "SHIFTREG_ADDR_PROG", "SCTAT_CTRL", "SCTAT_TRIM", "SCTAT_EN", "PTAT2_SLOPE",
            "PTADJ", "VBG_SEL", "MBIAS_EN", "TSCORE_SEL", "TSENS_EN", "PD_BIAS_BUF_PROF", "PD_BIAS_BUF_CTRL", "PD_BIAS_PROF",
            "PD_BIAS_CTRL", "PD_BIAS_EN", "TSENS_CHOPPER_EN", "RXSW_BIAS", "TX_PDET_ATEST", "TX_PDET_RANGE", "TX_PDET_AMPEN", "TX_PDET_EN",
            "ADC_BG", "ADC_PT2", "ADC_PT", "ADC_RXDACM", "ADC_RXDACP", "ADC_DVDD_BY_4", "ADC_VDD_BY_5", "ADC_TSENS",
            "ADC_TX_PD_HWDIFF", "ADC_RXLO_PDREF", "ADC_TXLO_PDREF", "ADC_TX_PDREF", "ADC_AOUT", "ADC_RXLO_PD", "ADC_TXLO_PD", "ADC_TX_PD",
            "I_TEST_EXT", "PD_DIFF_MODE", "OSC_FREQ", "OSC_EN", "AOUT_SEL", "AOUT_EN", "LSB_SEL", "CHOPPER_EN",
            "ADC_I_2X", "ADC_START", "ADC_AVG", "BASE_CLK_CTRL", "ADC_CLK_HIGH", "ADC_CLK_LOW", "TX_BIAS_EN", "TX_PA_EN",
            "TX_DRV_EN", "TX_MXR_EN", "TX_LO_DRV_EN", "TXVGA_BIAS_EN", "TXVGA2_EN", "TXVGA1_EN", "RX_BIAS_EN", "RX_LNA1_EN",
            "RX_LNA2_EN", "RX_MXR_EN", "RX_LO_DRV_EN", "RXVGA_BIAS_EN", "RXVGA2_EN", "RXVGA1_EN", "TX_BIAS_WU", "TX_PA_WU",
            "TX_DRV_WU", "TX_MXR_WU", "TX_LO_DRV_WU", "TXVGA_BIAS_WU", "TXVGA2_WU", "TXVGA1_WU", "RX_BIAS_WU", "RX_LNA1_WU",
            "RX_LNA2_WU", "RX_MXR_WU", "RX_LO_DRV_WU", "RXVGA_BIAS_WU", "RXVGA2_WU", "RXVGA1_WU", "ENV_EN", "ENV_GAIN",
            "ENV_DET_CTRL", "ENV_CH_CTRL", "ENV_BUFF_CTRL", "ENV_AMP_CTRL", "ENV_BUFF2_CTRL", "RXVGA2_CTRL", "RXVGA1_CTRL", "RXVGA_SW_3P5",
            "RXVGA_SW_0P25", "RX_LNA2_FB", "RX_LNA2_GAIN", "RX_LNA1_GAIN", "RXVGA2_BIAS", "RXVGA1_BIAS", "TXVGA1_RTUNE", "TXVGA1_PT_PT2",
            "TXVGA2_CTRL", "TXVGA1_CTRL", "TXVGA_SW_3P5", "TXVGA_SW_0P25", "TX_RFVGA_GAIN", "TXVGA2_PT_PT2", "TXVGA2_BIAS", "TXVGA1_BIAS",
            "RX_BALUN_CTUNE", "RX_LNA1_CTUNE", "RX_LNA1_RTUNE", "RX_LNA1_CASC_BIAS", "RX_LNA1_BIAS", "RX_LNA_PT_PT2_BG", "RX_BIAS", "RX_SEL",
            "RX_LNA2_CTUNE", "RX_LNA2_RTUNE", "RX_LNA2_CASC_BIAS", "RX_LNA2_BIAS", "RX_MIX_LOBIAS", "RX_MIX_FEED", "RX_MIX_PT_PT2_BG", "RX_MIX_BIAS",
            "RX_DAC_VCM_RANGE", "RX_DAC_VCM_CMN", "RX_MIX_DAC_VCM", "RX_MIX_DAC", "RX_LODRV_VCASC", "RX_LODRV_QCTUNE", "RX_LODRV_ICTUNE", "RX_LODRV_PT_PT2_BG",
            "RX_LODRV_QBIAS", "RX_LODRV_IBIAS", "RX_LOPPF_DAC_VCM", "RX_LOPPF_DAC", "RX_IFPPF_CTUNE2", "RX_IFPPF_CTUNE1", "RXVGA2_CTUNE_SEC", "RXVGA2_CTUNE_PRI",
            "RXVGA1_CTUNE", "RXVGA2_PT_PT2", "RXVGA1_PT_PT2", "RXVGA_BIAS", "TX_PA_RFFB_CTRL", "TX_PA_BG_PT", "TX_PA_OUT_MATCH", "TX_PA_CASC_CAP",
            "TX_PA_CASC_BIAS", "TX_PA_BIAS_R", "TX_PA_BIAS", "TX_DRV_PT_PT2_BG", "TX_DRV_INTER_MATCH", "TX_DRV_IN_MATCH", "TX_DRV_CASC_BIAS", "TX_DRV_BIAS",
            "TX_BIAS", "TX_RFVGA_EN", "TX_RFVGA_RDAMP", "TX_RFVGA_PT_PT2_BG", "TX_RFVGA_VCASC", "TX_RFVGA_BIAS", "TX_PA_OUT_MATCH2", "TX_IFPPF_CTUNE",
            "TX_MXR_VCASC", "TX_MXR_PT_PT2_BG", "TX_MXR_CTUNE", "TX_MXR_RTUNE", "TX_MXRI_BIAS", "TX_MXRQ_BIAS", "TX_LO_PT_PT2_BG", "TX_LODRV_CTUNEQ",
            "TX_LODRV_VCASC", "TX_LODRV_CTUNEI", "TX_LODRV_QBIAS", "TX_LODRV_IBIAS", "TX_LO_VCM_RANGE", "TX_DAC_VCM_CMN", "TX_DACQ_VCM", "TX_DACQ",
            "TX_DACI_VCM", "TX_DACI", "TXVGA2_SEC_CTUNE", "TXVGA2_PRI_CTUNE", "TXVGA1_SEC_CTUNE", "TXVGA1_PRI_CTUNE", "TXVGA_BIAS", "RXLO_BUF_CASC",
            "RXLO_BUF_PT_PT2_BG", "RXLO_MULT_PT_PT2_BG", "RXLO_CH_BIAS", "RXLO_VGA_CTRL", "RXLO_CT_4X", "RXLO_VGA_BIAS", "RXLO_BIAS_BUF", "RXLO_BIAS_BUF_10G",
            "RXLO_BIAS_2X", "RXLO_BIAS_4X", "RXLO_MULT_CTUNE", "RXLO_VGA_CTUNE", "RXLO_BIAS_INBUFF", "TXLO_BUF_CASC", "TXLO_BUF_PT_PT2_BG", "TXLO_MULT_PT_PT2_BG",
            "TXLO_CH_BIAS", "TXLO_VGA_CTRL", "TXLO_CT_4X", "TXLO_BIAS_VGA", "TXLO_BIAS_BUF", "TXLO_BIAS_BUF_10G", "TXLO_BIAS_2X", "TXLO_BIAS_4X",
            "TXLO_MULT_CTUNE", "TXLO_VGA_CTUNE", "TXLO_BIAS_INBUFF"}
        ' IsOpen is cleared before InstantiateIoInterface runs, so the object counts as closed
        ' while its interface is being created.
        IsOpen = False
        ' DefineDeviceStructures runs before InstantiateIoInterface, and SetDefaultValue runs
        ' last, after both. Keep this order when adding set-up steps, since each call sees only
        ' what the earlier lines have already assigned.
        DefineDeviceStructures()
        ' The two board configurations reach the object only through this call.
        InstantiateIoInterface(ioConfiguration, IoLevelShifterConfiguration)
        SetDefaultValue()
    End Sub

End Class
