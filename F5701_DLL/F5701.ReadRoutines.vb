Partial Public Class F5701

    ''' <summary>
    ''' Reads ADC_CLK and unpacks the same fields at the same bits as Write_ADC_CLK packs them.
    ''' </summary>
    Public Overridable Sub Read_ADC_CLK()
        Dim Reg_Value As UShort = ReadRegister(REG_ADC_CLK_ADDR) And REG_ADC_CLK_READ_COMP_MASK
        pvt_RSV_ADC_CLK = (Reg_Value >> 15) And &H1
        pvt_ADC_AVG = (Reg_Value >> 12) And &H7
        pvt_BASE_CLK_CTRL = (Reg_Value >> 8) And &HF
        pvt_ADC_CLK_HIGH = (Reg_Value >> 4) And &HF
        pvt_ADC_CLK_LOW = (Reg_Value >> 0) And &HF
    End Sub

    ''' <summary>
    ''' Reads ADC_CTRL and unpacks the same fields at the same bits as Write_ADC_CTRL packs them.
    ''' </summary>
    Public Overridable Sub Read_ADC_CTRL()
        Dim Reg_Value As UShort = ReadRegister(REG_ADC_CTRL_ADDR) And REG_ADC_CTRL_READ_COMP_MASK
        pvt_RSV_ADC_CTRL = (Reg_Value >> 12) And &HF
        pvt_I_TEST_EXT = (Reg_Value >> 11) And &H1
        pvt_PD_DIFF_MODE = (Reg_Value >> 10) And &H1
        pvt_OSC_FREQ = (Reg_Value >> 8) And &H3
        pvt_OSC_EN = (Reg_Value >> 7) And &H1
        pvt_AOUT_SEL = (Reg_Value >> 5) And &H3
        pvt_AOUT_EN = (Reg_Value >> 4) And &H1
        pvt_LSB_SEL = (Reg_Value >> 3) And &H1
        pvt_CHOPPER_EN = (Reg_Value >> 2) And &H1
        pvt_ADC_I_2X = (Reg_Value >> 1) And &H1
        pvt_ADC_START = (Reg_Value >> 0) And &H1
    End Sub

    ''' <summary>
    ''' Reads ADC_SEL and unpacks the same fields at the same bits as Write_ADC_SEL packs them.
    ''' </summary>
    Public Overridable Sub Read_ADC_SEL()
        Dim Reg_Value As UShort = ReadRegister(REG_ADC_SEL_ADDR) And REG_ADC_SEL_READ_COMP_MASK
        pvt_ADC_BG = (Reg_Value >> 15) And &H1
        pvt_ADC_PT2 = (Reg_Value >> 14) And &H1
        pvt_ADC_PT = (Reg_Value >> 13) And &H1
        pvt_ADC_RXDACM = (Reg_Value >> 12) And &H1
        pvt_ADC_RXDACP = (Reg_Value >> 11) And &H1
        pvt_ADC_DVDD_BY_4 = (Reg_Value >> 10) And &H1
        pvt_ADC_VDD_BY_5 = (Reg_Value >> 9) And &H1
        pvt_ADC_TSENS = (Reg_Value >> 8) And &H1
        pvt_ADC_TX_PD_HWDIFF = (Reg_Value >> 7) And &H1
        pvt_ADC_RXLO_PDREF = (Reg_Value >> 6) And &H1
        pvt_ADC_TXLO_PDREF = (Reg_Value >> 5) And &H1
        pvt_ADC_TX_PDREF = (Reg_Value >> 4) And &H1
        pvt_ADC_AOUT = (Reg_Value >> 3) And &H1
        pvt_ADC_RXLO_PD = (Reg_Value >> 2) And &H1
        pvt_ADC_TXLO_PD = (Reg_Value >> 1) And &H1
        pvt_ADC_TX_PD = (Reg_Value >> 0) And &H1
    End Sub

    ''' <summary>
    ''' Reads BIST and unpacks the same fields at the same bits as Write_BIST packs them.
    ''' </summary>
    Public Overridable Sub Read_BIST()
        Dim Reg_Value As UShort = ReadRegister(REG_BIST_ADDR) And REG_BIST_READ_COMP_MASK
        pvt_RSV_BIST = (Reg_Value >> 8) And &HFF
        pvt_SRAM_DONE = (Reg_Value >> 7) And &H1
        pvt_SRAM_ERR = (Reg_Value >> 6) And &H1
        pvt_RSV_BIST_3 = (Reg_Value >> 3) And &H1
        pvt_SRAM_CRC = (Reg_Value >> 2) And &H1
        pvt_SRAM_BIST = (Reg_Value >> 1) And &H1
        pvt_SRAM_INIT = (Reg_Value >> 0) And &H1
    End Sub

    ''' <summary>
    ''' Reads CTRL_CFG and unpacks the same fields at the same bits as Write_CTRL_CFG packs them.
    ''' </summary>
    Public Overridable Sub Read_CTRL_CFG()
        Dim Reg_Value As UShort = ReadRegister(REG_CTRL_CFG_ADDR) And REG_CTRL_CFG_READ_COMP_MASK
        pvt_RSV_CTRL_CFG_12 = (Reg_Value >> 12) And &H1
        pvt_STANDBY = (Reg_Value >> 11) And &H1
        pvt_SA_IDX = (Reg_Value >> 8) And &H7
        pvt_STROBE_PROG = (Reg_Value >> 5) And &H7
        pvt_LO_SEL = (Reg_Value >> 4) And &H1
        pvt_LO_EN = (Reg_Value >> 3) And &H1
        pvt_TRX_SEL = (Reg_Value >> 2) And &H1
        pvt_TRN = (Reg_Value >> 1) And &H1
        pvt_TRX_EN = (Reg_Value >> 0) And &H1
    End Sub

    ''' <summary>
    ''' Reads ENV_DET and unpacks the same fields at the same bits as Write_ENV_DET packs them.
    ''' </summary>
    Public Overridable Sub Read_ENV_DET()
        Dim Reg_Value As UShort = ReadRegister(REG_ENV_DET_ADDR) And REG_ENV_DET_READ_COMP_MASK
        pvt_ENV_EN = (Reg_Value >> 15) And &H1
        pvt_ENV_GAIN = (Reg_Value >> 13) And &H3
        pvt_ENV_DET_CTRL = (Reg_Value >> 10) And &H7
        pvt_ENV_CH_CTRL = (Reg_Value >> 8) And &H3
        pvt_ENV_BUFF_CTRL = (Reg_Value >> 5) And &H7
        pvt_ENV_AMP_CTRL = (Reg_Value >> 2) And &H7
        pvt_ENV_BUFF2_CTRL = (Reg_Value >> 0) And &H3
    End Sub

    ''' <summary>
    ''' Reads LUT and unpacks the same fields at the same bits as Write_LUT packs them.
    ''' </summary>
    Public Overridable Sub Read_LUT()
        Dim Reg_Value As UShort = ReadRegister(REG_LUT_ADDR) And REG_LUT_READ_COMP_MASK
        pvt_RSV_LUT = (Reg_Value >> 12) And &HF
        pvt_LUT_TRN = (Reg_Value >> 11) And &H1
        pvt_LUT_PTR = (Reg_Value >> 4) And &H7F
        pvt_RSV_LUT_0_3 = (Reg_Value >> 0) And &HF
    End Sub

    ''' <summary>
    ''' Reads MBIAS and unpacks the same fields at the same bits as Write_MBIAS packs them.
    ''' </summary>
    Public Overridable Sub Read_MBIAS()
        Dim Reg_Value As UShort = ReadRegister(REG_MBIAS_ADDR) And REG_MBIAS_READ_COMP_MASK
        pvt_SCTAT_CTRL = (Reg_Value >> 12) And &HF
        pvt_SCTAT_TRIM = (Reg_Value >> 9) And &H7
        pvt_SCTAT_EN = (Reg_Value >> 8) And &H1
        pvt_PTAT2_SLOPE = (Reg_Value >> 5) And &H7
        pvt_PTADJ = (Reg_Value >> 2) And &H7
        pvt_VBG_SEL = (Reg_Value >> 1) And &H1
        pvt_MBIAS_EN = (Reg_Value >> 0) And &H1
    End Sub

    ''' <summary>
    ''' Reads OTP_CTRL and unpacks the same fields at the same bits as Write_OTP_CTRL packs them.
    ''' </summary>
    Public Overridable Sub Read_OTP_CTRL()
        Dim Reg_Value As UShort = ReadRegister(REG_OTP_CTRL_ADDR) And REG_OTP_CTRL_READ_COMP_MASK
        pvt_OTP_ECC_DIS = (Reg_Value >> 14) And &H1
        pvt_OTP_WR_BIT = (Reg_Value >> 10) And &H7
        pvt_OTP_RW_ADDRESS = (Reg_Value >> 6) And &HF
        pvt_OTP_PROG = (Reg_Value >> 5) And &H1
        pvt_OTP_POR = (Reg_Value >> 4) And &H1
        pvt_OTP_CUR = (Reg_Value >> 2) And &H3
        pvt_OTP_READ = (Reg_Value >> 1) And &H1
        pvt_OTP_EN = (Reg_Value >> 0) And &H1
    End Sub

    ''' <summary>
    ''' Reads PCM_CTRL and unpacks the same fields at the same bits as Write_PCM_CTRL packs them.
    ''' </summary>
    Public Overridable Sub Read_PCM_CTRL()
        Dim Reg_Value As UShort = ReadRegister(REG_PCM_CTRL_ADDR) And REG_PCM_CTRL_READ_COMP_MASK
        pvt_RSV_PCM_CTRL = (Reg_Value >> 7) And &H1FF
        pvt_PCM_CLK_DIV = (Reg_Value >> 3) And &HF
        pvt_PCM_CH_SEL = (Reg_Value >> 1) And &H3
        pvt_PCM_START = (Reg_Value >> 0) And &H1
    End Sub

    ''' <summary>
    ''' Reads PDET_SW_CTRL and unpacks the same fields at the same bits as Write_PDET_SW_CTRL packs them.
    ''' </summary>
    Public Overridable Sub Read_PDET_SW_CTRL()
        Dim Reg_Value As UShort = ReadRegister(REG_PDET_SW_CTRL_ADDR) And REG_PDET_SW_CTRL_READ_COMP_MASK
        pvt_RSV_PDET_SW_CTRL = (Reg_Value >> 14) And &H3
        pvt_RXSW_BIAS = (Reg_Value >> 12) And &H3
        pvt_RSV_PDET_SW_CTRL_7_11 = (Reg_Value >> 7) And &H1F
        pvt_TX_PDET_ATEST = (Reg_Value >> 4) And &H7
        pvt_TX_PDET_RANGE = (Reg_Value >> 2) And &H3
        pvt_TX_PDET_AMPEN = (Reg_Value >> 1) And &H1
        pvt_TX_PDET_EN = (Reg_Value >> 0) And &H1
    End Sub

    ''' <summary>
    ''' Reads RXLO_BIAS and unpacks the same fields at the same bits as Write_RXLO_BIAS packs them.
    ''' </summary>
    Public Overridable Sub Read_RXLO_BIAS()
        Dim Reg_Value As UShort = ReadRegister(REG_RXLO_BIAS_ADDR) And REG_RXLO_BIAS_READ_COMP_MASK
        pvt_RSV_RXLO_BIAS = (Reg_Value >> 15) And &H1
        pvt_RXLO_VGA_BIAS = (Reg_Value >> 12) And &H7
        pvt_RXLO_BIAS_BUF = (Reg_Value >> 9) And &H7
        pvt_RXLO_BIAS_BUF_10G = (Reg_Value >> 6) And &H7
        pvt_RXLO_BIAS_2X = (Reg_Value >> 3) And &H7
        pvt_RXLO_BIAS_4X = (Reg_Value >> 0) And &H7
    End Sub

    ''' <summary>
    ''' Reads RXLO_CT and unpacks the same fields at the same bits as Write_RXLO_CT packs them.
    ''' </summary>
    Public Overridable Sub Read_RXLO_CT()
        Dim Reg_Value As UShort = ReadRegister(REG_RXLO_CT_ADDR) And REG_RXLO_CT_READ_COMP_MASK
        pvt_RSV_RXLO_CT = (Reg_Value >> 15) And &H1
        pvt_RXLO_BUF_CASC = (Reg_Value >> 13) And &H3
        pvt_RXLO_BUF_PT_PT2_BG = (Reg_Value >> 11) And &H3
        pvt_RXLO_MULT_PT_PT2_BG = (Reg_Value >> 9) And &H3
        pvt_RXLO_CH_BIAS = (Reg_Value >> 6) And &H7
        pvt_RXLO_VGA_CTRL = (Reg_Value >> 3) And &H7
        pvt_RXLO_CT_4X = (Reg_Value >> 0) And &H7
    End Sub

    ''' <summary>
    ''' Reads RXLO_SPARE and unpacks the same fields at the same bits as Write_RXLO_SPARE packs them.
    ''' </summary>
    Public Overridable Sub Read_RXLO_SPARE()
        Dim Reg_Value As UShort = ReadRegister(REG_RXLO_SPARE_ADDR) And REG_RXLO_SPARE_READ_COMP_MASK
        pvt_RSV_RXLO_SPARE = (Reg_Value >> 5) And &H7FF
        pvt_RXLO_MULT_CTUNE = (Reg_Value >> 4) And &H1
        pvt_RXLO_VGA_CTUNE = (Reg_Value >> 3) And &H1
        pvt_RXLO_BIAS_INBUFF = (Reg_Value >> 0) And &H7
    End Sub

    ''' <summary>
    ''' Reads RX_FE_SET and unpacks the same fields at the same bits as Write_RX_FE_SET packs them.
    ''' </summary>
    Public Overridable Sub Read_RX_FE_SET()
        Dim Reg_Value As UShort = ReadRegister(REG_RX_FE_SET_ADDR) And REG_RX_FE_SET_READ_COMP_MASK
        pvt_RX_LNA2_FB = (Reg_Value >> 14) And &H3
        pvt_RX_LNA2_GAIN = (Reg_Value >> 10) And &HF
        pvt_RX_LNA1_GAIN = (Reg_Value >> 8) And &H3
        pvt_RSV_RX_FE_SET_7 = (Reg_Value >> 7) And &H1
        pvt_RXVGA2_BIAS = (Reg_Value >> 4) And &H7
        pvt_RXVGA1_BIAS = (Reg_Value >> 0) And &HF
    End Sub

    ''' <summary>
    ''' Reads RX_LNA1_BIAS and unpacks the same fields at the same bits as Write_RX_LNA1_BIAS packs them.
    ''' </summary>
    Public Overridable Sub Read_RX_LNA1_BIAS()
        Dim Reg_Value As UShort = ReadRegister(REG_RX_LNA1_BIAS_ADDR) And REG_RX_LNA1_BIAS_READ_COMP_MASK
        pvt_RX_BALUN_CTUNE = (Reg_Value >> 14) And &H3
        pvt_RX_LNA1_CTUNE = (Reg_Value >> 12) And &H3
        pvt_RX_LNA1_RTUNE = (Reg_Value >> 10) And &H3
        pvt_RX_LNA1_CASC_BIAS = (Reg_Value >> 8) And &H3
        pvt_RX_LNA1_BIAS = (Reg_Value >> 5) And &H7
        pvt_RX_LNA_PT_PT2_BG = (Reg_Value >> 3) And &H3
        pvt_RX_BIAS = (Reg_Value >> 0) And &H7
    End Sub

    ''' <summary>
    ''' Reads RX_LNA2_BIAS and unpacks the same fields at the same bits as Write_RX_LNA2_BIAS packs them.
    ''' </summary>
    Public Overridable Sub Read_RX_LNA2_BIAS()
        Dim Reg_Value As UShort = ReadRegister(REG_RX_LNA2_BIAS_ADDR) And REG_RX_LNA2_BIAS_READ_COMP_MASK
        pvt_RSV_RX_LNA2_BIAS = (Reg_Value >> 10) And &H3F
        pvt_RX_SEL = (Reg_Value >> 9) And &H1
        pvt_RX_LNA2_CTUNE = (Reg_Value >> 7) And &H3
        pvt_RX_LNA2_RTUNE = (Reg_Value >> 5) And &H3
        pvt_RX_LNA2_CASC_BIAS = (Reg_Value >> 3) And &H3
        pvt_RX_LNA2_BIAS = (Reg_Value >> 0) And &H7
    End Sub

    ''' <summary>
    ''' Reads RX_LODRV_BIAS and unpacks the same fields at the same bits as Write_RX_LODRV_BIAS packs them.
    ''' </summary>
    Public Overridable Sub Read_RX_LODRV_BIAS()
        Dim Reg_Value As UShort = ReadRegister(REG_RX_LODRV_BIAS_ADDR) And REG_RX_LODRV_BIAS_READ_COMP_MASK
        pvt_RSV_RX_LODRV_BIAS = (Reg_Value >> 14) And &H3
        pvt_RX_LODRV_VCASC = (Reg_Value >> 12) And &H3
        pvt_RX_LODRV_QCTUNE = (Reg_Value >> 10) And &H3
        pvt_RX_LODRV_ICTUNE = (Reg_Value >> 8) And &H3
        pvt_RX_LODRV_PT_PT2_BG = (Reg_Value >> 6) And &H3
        pvt_RX_LODRV_QBIAS = (Reg_Value >> 3) And &H7
        pvt_RX_LODRV_IBIAS = (Reg_Value >> 0) And &H7
    End Sub

    ''' <summary>
    ''' Reads RX_LOPPF_DAC and unpacks the same fields at the same bits as Write_RX_LOPPF_DAC packs them.
    ''' </summary>
    Public Overridable Sub Read_RX_LOPPF_DAC()
        Dim Reg_Value As UShort = ReadRegister(REG_RX_LOPPF_DAC_ADDR) And REG_RX_LOPPF_DAC_READ_COMP_MASK
        pvt_RSV_RX_LOPPF_DAC = (Reg_Value >> 13) And &H7
        pvt_RX_LOPPF_DAC_VCM = (Reg_Value >> 9) And &HF
        pvt_RX_LOPPF_DAC = (Reg_Value >> 0) And &H1FF
    End Sub

    ''' <summary>
    ''' Reads RX_MIX_BIAS and unpacks the same fields at the same bits as Write_RX_MIX_BIAS packs them.
    ''' </summary>
    Public Overridable Sub Read_RX_MIX_BIAS()
        Dim Reg_Value As UShort = ReadRegister(REG_RX_MIX_BIAS_ADDR) And REG_RX_MIX_BIAS_READ_COMP_MASK
        pvt_RSV_RX_MIX_BIAS = (Reg_Value >> 10) And &H3F
        pvt_RX_MIX_LOBIAS = (Reg_Value >> 8) And &H3
        pvt_RX_MIX_FEED = (Reg_Value >> 5) And &H7
        pvt_RX_MIX_PT_PT2_BG = (Reg_Value >> 3) And &H3
        pvt_RX_MIX_BIAS = (Reg_Value >> 0) And &H7
    End Sub

    ''' <summary>
    ''' Reads TRX_ENABLE and unpacks the same fields at the same bits as Write_TRX_ENABLE packs them.
    ''' </summary>
    Public Overridable Sub Read_TRX_ENABLE()
        Dim Reg_Value As UShort = ReadRegister(REG_TRX_ENABLE_ADDR) And REG_TRX_ENABLE_READ_COMP_MASK
        pvt_TX_BIAS_EN = (Reg_Value >> 15) And &H1
        pvt_TX_PA_EN = (Reg_Value >> 14) And &H1
        pvt_TX_DRV_EN = (Reg_Value >> 13) And &H1
        pvt_TX_MXR_EN = (Reg_Value >> 12) And &H1
        pvt_TX_LO_DRV_EN = (Reg_Value >> 11) And &H1
        pvt_TXVGA_BIAS_EN = (Reg_Value >> 10) And &H1
        pvt_TXVGA2_EN = (Reg_Value >> 9) And &H1
        pvt_TXVGA1_EN = (Reg_Value >> 8) And &H1
        pvt_RX_BIAS_EN = (Reg_Value >> 7) And &H1
        pvt_RX_LNA1_EN = (Reg_Value >> 6) And &H1
        pvt_RX_LNA2_EN = (Reg_Value >> 5) And &H1
        pvt_RX_MXR_EN = (Reg_Value >> 4) And &H1
        pvt_RX_LO_DRV_EN = (Reg_Value >> 3) And &H1
        pvt_RXVGA_BIAS_EN = (Reg_Value >> 2) And &H1
        pvt_RXVGA2_EN = (Reg_Value >> 1) And &H1
        pvt_RXVGA1_EN = (Reg_Value >> 0) And &H1
    End Sub

    ''' <summary>
    ''' Reads TRX_WARMUP and unpacks the same fields at the same bits as Write_TRX_WARMUP packs them.
    ''' </summary>
    Public Overridable Sub Read_TRX_WARMUP()
        Dim Reg_Value As UShort = ReadRegister(REG_TRX_WARMUP_ADDR) And REG_TRX_WARMUP_READ_COMP_MASK
        pvt_TX_BIAS_WU = (Reg_Value >> 15) And &H1
        pvt_TX_PA_WU = (Reg_Value >> 14) And &H1
        pvt_TX_DRV_WU = (Reg_Value >> 13) And &H1
        pvt_TX_MXR_WU = (Reg_Value >> 12) And &H1
        pvt_TX_LO_DRV_WU = (Reg_Value >> 11) And &H1
        pvt_TXVGA_BIAS_WU = (Reg_Value >> 10) And &H1
        pvt_TXVGA2_WU = (Reg_Value >> 9) And &H1
        pvt_TXVGA1_WU = (Reg_Value >> 8) And &H1
        pvt_RX_BIAS_WU = (Reg_Value >> 7) And &H1
        pvt_RX_LNA1_WU = (Reg_Value >> 6) And &H1
        pvt_RX_LNA2_WU = (Reg_Value >> 5) And &H1
        pvt_RX_MXR_WU = (Reg_Value >> 4) And &H1
        pvt_RX_LO_DRV_WU = (Reg_Value >> 3) And &H1
        pvt_RXVGA_BIAS_WU = (Reg_Value >> 2) And &H1
        pvt_RXVGA2_WU = (Reg_Value >> 1) And &H1
        pvt_RXVGA1_WU = (Reg_Value >> 0) And &H1
    End Sub

    ''' <summary>
    ''' Reads TXLO_BIAS and unpacks the same fields at the same bits as Write_TXLO_BIAS packs them.
    ''' </summary>
    Public Overridable Sub Read_TXLO_BIAS()
        Dim Reg_Value As UShort = ReadRegister(REG_TXLO_BIAS_ADDR) And REG_TXLO_BIAS_READ_COMP_MASK
        pvt_RSV_TXLO_BIAS = (Reg_Value >> 15) And &H1
        pvt_TXLO_BIAS_VGA = (Reg_Value >> 12) And &H7
        pvt_TXLO_BIAS_BUF = (Reg_Value >> 9) And &H7
        pvt_TXLO_BIAS_BUF_10G = (Reg_Value >> 6) And &H7
        pvt_TXLO_BIAS_2X = (Reg_Value >> 3) And &H7
        pvt_TXLO_BIAS_4X = (Reg_Value >> 0) And &H7
    End Sub

    ''' <summary>
    ''' Reads TXLO_CT and unpacks the same fields at the same bits as Write_TXLO_CT packs them.
    ''' </summary>
    Public Overridable Sub Read_TXLO_CT()
        Dim Reg_Value As UShort = ReadRegister(REG_TXLO_CT_ADDR) And REG_TXLO_CT_READ_COMP_MASK
        pvt_RSV_TXLO_CT = (Reg_Value >> 15) And &H1
        pvt_TXLO_BUF_CASC = (Reg_Value >> 13) And &H3
        pvt_TXLO_BUF_PT_PT2_BG = (Reg_Value >> 11) And &H3
        pvt_TXLO_MULT_PT_PT2_BG = (Reg_Value >> 9) And &H3
        pvt_TXLO_CH_BIAS = (Reg_Value >> 6) And &H7
        pvt_TXLO_VGA_CTRL = (Reg_Value >> 3) And &H7
        pvt_TXLO_CT_4X = (Reg_Value >> 0) And &H7
    End Sub

    ''' <summary>
    ''' Reads TXLO_SPARE and unpacks the same fields at the same bits as Write_TXLO_SPARE packs them.
    ''' </summary>
    Public Overridable Sub Read_TXLO_SPARE()
        Dim Reg_Value As UShort = ReadRegister(REG_TXLO_SPARE_ADDR) And REG_TXLO_SPARE_READ_COMP_MASK
        pvt_RSV_TXLO_SPARE = (Reg_Value >> 5) And &H7FF
        pvt_TXLO_MULT_CTUNE = (Reg_Value >> 4) And &H1
        pvt_TXLO_VGA_CTUNE = (Reg_Value >> 3) And &H1
        pvt_TXLO_BIAS_INBUFF = (Reg_Value >> 0) And &H7
    End Sub

    ''' <summary>
    ''' Reads TX_DRV_BIAS and unpacks the same fields at the same bits as Write_TX_DRV_BIAS packs them.
    ''' </summary>
    Public Overridable Sub Read_TX_DRV_BIAS()
        Dim Reg_Value As UShort = ReadRegister(REG_TX_DRV_BIAS_ADDR) And REG_TX_DRV_BIAS_READ_COMP_MASK
        pvt_TX_DRV_PT_PT2_BG = (Reg_Value >> 14) And &H3
        pvt_TX_DRV_INTER_MATCH = (Reg_Value >> 12) And &H3
        pvt_TX_DRV_IN_MATCH = (Reg_Value >> 10) And &H3
        pvt_TX_DRV_CASC_BIAS = (Reg_Value >> 7) And &H7
        pvt_TX_DRV_BIAS = (Reg_Value >> 3) And &HF
        pvt_TX_BIAS = (Reg_Value >> 0) And &H7
    End Sub

    ''' <summary>
    ''' Reads TX_FE_SET and unpacks the same fields at the same bits as Write_TX_FE_SET packs them.
    ''' </summary>
    Public Overridable Sub Read_TX_FE_SET()
        Dim Reg_Value As UShort = ReadRegister(REG_TX_FE_SET_ADDR) And REG_TX_FE_SET_READ_COMP_MASK
        pvt_RSV_TX_FE_SET = (Reg_Value >> 12) And &HF
        pvt_TX_RFVGA_GAIN = (Reg_Value >> 8) And &HF
        pvt_TXVGA2_PT_PT2 = (Reg_Value >> 7) And &H1
        pvt_TXVGA2_BIAS = (Reg_Value >> 4) And &H7
        pvt_TXVGA1_BIAS = (Reg_Value >> 0) And &HF
    End Sub

    ''' <summary>
    ''' Reads TX_IDAC and unpacks the same fields at the same bits as Write_TX_IDAC packs them.
    ''' </summary>
    Public Overridable Sub Read_TX_IDAC()
        Dim Reg_Value As UShort = ReadRegister(REG_TX_IDAC_ADDR) And REG_TX_IDAC_READ_COMP_MASK
        pvt_RSV_TX_IDAC = (Reg_Value >> 13) And &H7
        pvt_TX_DACI_VCM = (Reg_Value >> 9) And &HF
        pvt_TX_DACI = (Reg_Value >> 0) And &H1FF
    End Sub

    ''' <summary>
    ''' Reads TX_LODRV_BIAS and unpacks the same fields at the same bits as Write_TX_LODRV_BIAS packs them.
    ''' </summary>
    Public Overridable Sub Read_TX_LODRV_BIAS()
        Dim Reg_Value As UShort = ReadRegister(REG_TX_LODRV_BIAS_ADDR) And REG_TX_LODRV_BIAS_READ_COMP_MASK
        pvt_RSV_TX_LODRV_BIAS = (Reg_Value >> 14) And &H3
        pvt_TX_LO_PT_PT2_BG = (Reg_Value >> 12) And &H3
        pvt_TX_LODRV_CTUNEQ = (Reg_Value >> 10) And &H3
        pvt_TX_LODRV_VCASC = (Reg_Value >> 8) And &H3
        pvt_TX_LODRV_CTUNEI = (Reg_Value >> 6) And &H3
        pvt_TX_LODRV_QBIAS = (Reg_Value >> 3) And &H7
        pvt_TX_LODRV_IBIAS = (Reg_Value >> 0) And &H7
    End Sub

    ''' <summary>
    ''' Reads SENS_CTRL and unpacks the same fields at the same bits as Write_SENS_CTRL packs them.
    ''' </summary>
    Public Overridable Sub Read_SENS_CTRL()
        Dim Reg_Value As UShort = ReadRegister(REG_SENS_CTRL_ADDR) And REG_SENS_CTRL_READ_COMP_MASK
        pvt_RSV_SENS_CTRL = (Reg_Value >> 14) And &H3
        pvt_TSCORE_SEL = (Reg_Value >> 13) And &H1
        pvt_TSENS_EN = (Reg_Value >> 12) And &H1
        pvt_PD_BIAS_BUF_PROF = (Reg_Value >> 10) And &H3
        pvt_PD_BIAS_BUF_CTRL = (Reg_Value >> 7) And &H7
        pvt_PD_BIAS_PROF = (Reg_Value >> 5) And &H3
        pvt_PD_BIAS_CTRL = (Reg_Value >> 2) And &H7
        pvt_PD_BIAS_EN = (Reg_Value >> 1) And &H1
        pvt_TSENS_CHOPPER_EN = (Reg_Value >> 0) And &H1
    End Sub

    ''' <summary>
    ''' Reads RX_VGA_SET and unpacks the same fields at the same bits as Write_RX_VGA_SET packs them.
    ''' </summary>
    Public Overridable Sub Read_RX_VGA_SET()
        Dim Reg_Value As UShort = ReadRegister(REG_RX_VGA_SET_ADDR) And REG_RX_VGA_SET_READ_COMP_MASK
        pvt_RSV_RX_VGA_SET = (Reg_Value >> 12) And &HF
        pvt_RXVGA2_CTRL = (Reg_Value >> 7) And &H1F
        pvt_RXVGA1_CTRL = (Reg_Value >> 2) And &H1F
        pvt_RXVGA_SW_3P5 = (Reg_Value >> 1) And &H1
        pvt_RXVGA_SW_0P25 = (Reg_Value >> 0) And &H1
    End Sub

    ''' <summary>
    ''' Reads RX_MIX_DAC and unpacks the same fields at the same bits as Write_RX_MIX_DAC packs them.
    ''' </summary>
    Public Overridable Sub Read_RX_MIX_DAC()
        Dim Reg_Value As UShort = ReadRegister(REG_RX_MIX_DAC_ADDR) And REG_RX_MIX_DAC_READ_COMP_MASK
        pvt_RSV_RX_MIX_DAC = (Reg_Value >> 15) And &H1
        pvt_RX_DAC_VCM_RANGE = (Reg_Value >> 14) And &H1
        pvt_RX_DAC_VCM_CMN = (Reg_Value >> 13) And &H1
        pvt_RX_MIX_DAC_VCM = (Reg_Value >> 9) And &HF
        pvt_RX_MIX_DAC = (Reg_Value >> 0) And &H1FF
    End Sub

    ''' <summary>
    ''' Reads RX_PPF and unpacks the same fields at the same bits as Write_RX_PPF packs them.
    ''' </summary>
    Public Overridable Sub Read_RX_PPF()
        Dim Reg_Value As UShort = ReadRegister(REG_RX_PPF_ADDR) And REG_RX_PPF_READ_COMP_MASK
        pvt_RSV_RX_PPF = (Reg_Value >> 6) And &H3FF
        pvt_RX_IFPPF_CTUNE2 = (Reg_Value >> 3) And &H7
        pvt_RX_IFPPF_CTUNE1 = (Reg_Value >> 0) And &H7
    End Sub

    ''' <summary>
    ''' Reads RX_SPARE and unpacks the same fields at the same bits as Write_RX_SPARE packs them.
    ''' </summary>
    Public Overridable Sub Read_RX_SPARE()
        Dim Reg_Value As UShort = ReadRegister(REG_RX_SPARE_ADDR) And REG_RX_SPARE_READ_COMP_MASK
        pvt_RSV_RX_SPARE = (Reg_Value >> 0) And &HFFFF
    End Sub

    ''' <summary>
    ''' Reads RX_VGA and unpacks the same fields at the same bits as Write_RX_VGA packs them.
    ''' </summary>
    Public Overridable Sub Read_RX_VGA()
        Dim Reg_Value As UShort = ReadRegister(REG_RX_VGA_ADDR) And REG_RX_VGA_READ_COMP_MASK
        pvt_RSV_RX_VGA = (Reg_Value >> 11) And &H1F
        pvt_RXVGA2_CTUNE_SEC = (Reg_Value >> 9) And &H3
        pvt_RXVGA2_CTUNE_PRI = (Reg_Value >> 7) And &H3
        pvt_RXVGA1_CTUNE = (Reg_Value >> 5) And &H3
        pvt_RXVGA2_PT_PT2 = (Reg_Value >> 4) And &H1
        pvt_RXVGA1_PT_PT2 = (Reg_Value >> 3) And &H1
        pvt_RXVGA_BIAS = (Reg_Value >> 0) And &H7
    End Sub

    ''' <summary>
    ''' Reads SHIFTREG and unpacks the same fields at the same bits as Write_SHIFTREG packs them.
    ''' </summary>
    Public Overridable Sub Read_SHIFTREG()
        Dim Reg_Value As UShort = ReadRegister(REG_SHIFTREG_ADDR) And REG_SHIFTREG_READ_COMP_MASK
        pvt_RSV_SHIFTREG = (Reg_Value >> 4) And &HFFF
        pvt_OTP_UCOR = (Reg_Value >> 3) And &H1
        pvt_OTP_COR = (Reg_Value >> 2) And &H1
        pvt_SHIFTREG_ADDR_EN = (Reg_Value >> 1) And &H1
    End Sub

    ''' <summary>
    ''' Reads SPARE and unpacks the same fields at the same bits as Write_SPARE packs them.
    ''' </summary>
    Public Overridable Sub Read_SPARE()
        Dim Reg_Value As UShort = ReadRegister(REG_SPARE_ADDR) And REG_SPARE_READ_COMP_MASK
        pvt_RSV_SPARE = (Reg_Value >> 0) And &HFFFF
    End Sub

    ''' <summary>
    ''' Reads the read-only CHIP_ID register into its fields (bit positions as the chip ID tooltips give them).
    ''' </summary>
    Public Overridable Sub Read_CHIP_ID()
        Dim Reg_Value As UShort = ReadRegister(REG_CHIP_ID_ADDR) And REG_CHIP_ID_READ_COMP_MASK
        pvt_ID_CLASS = (Reg_Value >> 14) And &H3
        pvt_ID_FREQ = (Reg_Value >> 12) And &H3
        pvt_BASE_REV = (Reg_Value >> 8) And &HF
        pvt_METAL_REV = (Reg_Value >> 4) And &HF
        pvt_VARIANTS = (Reg_Value >> 0) And &HF
    End Sub

    ''' <summary>
    ''' Reads the read-only CRC_RESULT register into its fields.
    ''' </summary>
    Public Overridable Sub Read_CRC_RESULT()
        Dim Reg_Value As UShort = ReadRegister(REG_CRC_RESULT_ADDR) And REG_CRC_RESULT_READ_COMP_MASK
        pvt_CRC_RESULT = (Reg_Value >> 0) And &HFFFF
    End Sub

    ''' <summary>
    ''' Reads the read-only OTP_ECC_STATUS register into its fields.
    ''' </summary>
    Public Overridable Sub Read_OTP_ECC_STATUS()
        Dim Reg_Value As UShort = ReadRegister(REG_OTP_ECC_STATUS_ADDR) And REG_OTP_ECC_STATUS_READ_COMP_MASK
        pvt_OTP_ECC_UCOR = (Reg_Value >> 1) And &H1
        pvt_OTP_ECC_COR = (Reg_Value >> 0) And &H1
    End Sub

    ''' <summary>
    ''' Reads DATA_ADC_CHN_n (n = 1..16): RSV_DATA_ADC_CHN_n in bits 15..11, DONE_n in bit 10, VALUE_n in bits 9..0.
    ''' </summary>
    Public Overridable Sub Read_DATA_ADC_CHN(ByVal channel As Integer)
        Dim Reg_Value As UShort = ReadChannelRegister("REG_DATA_ADC_CHN", channel)
        SetVariableByStringName("pvt_RSV_DATA_ADC_CHN", channel, CUShort((Reg_Value >> 11) And &H1F))
        SetVariableByStringName("pvt_DONE", channel, CUShort((Reg_Value >> 10) And &H1))
        SetVariableByStringName("pvt_VALUE", channel, CUShort(Reg_Value And &H3FF))
    End Sub

    ''' <summary>
    ''' Reads DATA_OTPN_n (n = 1..8), the inverse of Write_DATA_OTPN: DATA_OTP_REG1_n in bits 15..8, DATA_OTP_REG0_n in 7..0.
    ''' </summary>
    Public Overridable Sub Read_DATA_OTPN(ByVal channel As Integer)
        Dim Reg_Value As UShort = ReadChannelRegister("REG_DATA_OTPN", channel)
        SetVariableByStringName("pvt_DATA_OTP_REG1", channel, CUShort((Reg_Value >> 8) And &HFF))
        SetVariableByStringName("pvt_DATA_OTP_REG0", channel, CUShort(Reg_Value And &HFF))
    End Sub

    ''' <summary>
    ''' Reads DATA_PCMN_n (n = 1..3): RSV_DATA_PCMN_n in bits 15..8, DATA_CH1_n in bits 7..0.
    ''' </summary>
    Public Overridable Sub Read_DATA_PCMN(ByVal channel As Integer)
        Dim Reg_Value As UShort = ReadChannelRegister("REG_DATA_PCMN", channel)
        SetVariableByStringName("pvt_RSV_DATA_PCMN", channel, CUShort((Reg_Value >> 8) And &HFF))
        SetVariableByStringName("pvt_DATA_CH1", channel, CUShort(Reg_Value And &HFF))
    End Sub

    ''' <summary>
    ''' Reads the register named prefix_channel_ADDR, masked by its READ_COMP_MASK.
    ''' </summary>
    Private Function ReadChannelRegister(ByVal prefix As String, ByVal channel As Integer) As UShort
        Dim address As Byte = meType.GetProperty(String.Format("{0}_{1}_ADDR", prefix, channel), bindingFlag).GetValue(Me)
        Dim mask As UShort = meType.GetProperty(String.Format("{0}_{1}_READ_COMP_MASK", prefix, channel), bindingFlag).GetValue(Me)
        Return ReadRegister(address) And mask
    End Function
End Class
