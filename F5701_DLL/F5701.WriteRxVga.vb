Partial Public Class F5701

    ''' <summary>
    ''' Packs the SENS_CTRL fields into one word and writes it.
    ''' </summary>
    ''' <returns>List of (Field Name, Written Value), the register address first.</returns>
    Public Overridable Function Write_SENS_CTRL() As List(Of KeyValuePair(Of String, UShort))
        Dim result As New List(Of KeyValuePair(Of String, UShort)) From {
            New KeyValuePair(Of String, UShort)("REGISTER", REG_SENS_CTRL_ADDR),
            New KeyValuePair(Of String, UShort)("RSV_SENS_CTRL", pvt_RSV_SENS_CTRL),
            New KeyValuePair(Of String, UShort)("TSCORE_SEL", pvt_TSCORE_SEL),
            New KeyValuePair(Of String, UShort)("TSENS_EN", pvt_TSENS_EN),
            New KeyValuePair(Of String, UShort)("PD_BIAS_BUF_PROF", pvt_PD_BIAS_BUF_PROF),
            New KeyValuePair(Of String, UShort)("PD_BIAS_BUF_CTRL", pvt_PD_BIAS_BUF_CTRL),
            New KeyValuePair(Of String, UShort)("PD_BIAS_PROF", pvt_PD_BIAS_PROF),
            New KeyValuePair(Of String, UShort)("PD_BIAS_CTRL", pvt_PD_BIAS_CTRL),
            New KeyValuePair(Of String, UShort)("PD_BIAS_EN", pvt_PD_BIAS_EN),
            New KeyValuePair(Of String, UShort)("TSENS_CHOPPER_EN", pvt_TSENS_CHOPPER_EN)}
        Dim Reg_Value As UShort = CUShort(((pvt_RSV_SENS_CTRL And &H3) << 14) Or
            ((pvt_TSCORE_SEL And &H1) << 13) Or
            ((pvt_TSENS_EN And &H1) << 12) Or
            ((pvt_PD_BIAS_BUF_PROF And &H3) << 10) Or
            ((pvt_PD_BIAS_BUF_CTRL And &H7) << 7) Or
            ((pvt_PD_BIAS_PROF And &H3) << 5) Or
            ((pvt_PD_BIAS_CTRL And &H7) << 2) Or
            ((pvt_PD_BIAS_EN And &H1) << 1) Or
            ((pvt_TSENS_CHOPPER_EN And &H1) << 0))
        WriteRegister(REG_SENS_CTRL_ADDR, Reg_Value, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return result
    End Function

    ''' <summary>
    ''' Packs the RX_VGA_SET fields into one word and writes it.
    ''' </summary>
    ''' <returns>List of (Field Name, Written Value), the register address first.</returns>
    Public Overridable Function Write_RX_VGA_SET() As List(Of KeyValuePair(Of String, UShort))
        Dim result As New List(Of KeyValuePair(Of String, UShort)) From {
            New KeyValuePair(Of String, UShort)("REGISTER", REG_RX_VGA_SET_ADDR),
            New KeyValuePair(Of String, UShort)("RSV_RX_VGA_SET", pvt_RSV_RX_VGA_SET),
            New KeyValuePair(Of String, UShort)("RXVGA2_CTRL", pvt_RXVGA2_CTRL),
            New KeyValuePair(Of String, UShort)("RXVGA1_CTRL", pvt_RXVGA1_CTRL),
            New KeyValuePair(Of String, UShort)("RXVGA_SW_3P5", pvt_RXVGA_SW_3P5),
            New KeyValuePair(Of String, UShort)("RXVGA_SW_0P25", pvt_RXVGA_SW_0P25)}
        Dim Reg_Value As UShort = CUShort(((pvt_RSV_RX_VGA_SET And &HF) << 12) Or
            ((pvt_RXVGA2_CTRL And &H1F) << 7) Or
            ((pvt_RXVGA1_CTRL And &H1F) << 2) Or
            ((pvt_RXVGA_SW_3P5 And &H1) << 1) Or
            ((pvt_RXVGA_SW_0P25 And &H1) << 0))
        WriteRegister(REG_RX_VGA_SET_ADDR, Reg_Value, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return result
    End Function

    ''' <summary>
    ''' Packs the TX_VGA_SET fields into one word and writes it.
    ''' </summary>
    ''' <returns>List of (Field Name, Written Value), the register address first.</returns>
    Public Overridable Function Write_TX_VGA_SET() As List(Of KeyValuePair(Of String, UShort))
        Dim result As New List(Of KeyValuePair(Of String, UShort)) From {
            New KeyValuePair(Of String, UShort)("REGISTER", REG_TX_VGA_SET_ADDR),
            New KeyValuePair(Of String, UShort)("TXVGA1_RTUNE", pvt_TXVGA1_RTUNE),
            New KeyValuePair(Of String, UShort)("TXVGA1_PT_PT2", pvt_TXVGA1_PT_PT2),
            New KeyValuePair(Of String, UShort)("TXVGA2_CTRL", pvt_TXVGA2_CTRL),
            New KeyValuePair(Of String, UShort)("TXVGA1_CTRL", pvt_TXVGA1_CTRL),
            New KeyValuePair(Of String, UShort)("TXVGA_SW_3P5", pvt_TXVGA_SW_3P5),
            New KeyValuePair(Of String, UShort)("TXVGA_SW_0P25", pvt_TXVGA_SW_0P25)}
        Dim Reg_Value As UShort = CUShort(((pvt_TXVGA1_RTUNE And &H7) << 13) Or
            ((pvt_TXVGA1_PT_PT2 And &H1) << 12) Or
            ((pvt_TXVGA2_CTRL And &H1F) << 7) Or
            ((pvt_TXVGA1_CTRL And &H1F) << 2) Or
            ((pvt_TXVGA_SW_3P5 And &H1) << 1) Or
            ((pvt_TXVGA_SW_0P25 And &H1) << 0))
        WriteRegister(REG_TX_VGA_SET_ADDR, Reg_Value, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return result
    End Function

    ''' <summary>
    ''' Packs the RX_MIX_DAC fields into one word and writes it.
    ''' </summary>
    ''' <returns>List of (Field Name, Written Value), the register address first.</returns>
    Public Overridable Function Write_RX_MIX_DAC() As List(Of KeyValuePair(Of String, UShort))
        Dim result As New List(Of KeyValuePair(Of String, UShort)) From {
            New KeyValuePair(Of String, UShort)("REGISTER", REG_RX_MIX_DAC_ADDR),
            New KeyValuePair(Of String, UShort)("RSV_RX_MIX_DAC", pvt_RSV_RX_MIX_DAC),
            New KeyValuePair(Of String, UShort)("RX_DAC_VCM_RANGE", pvt_RX_DAC_VCM_RANGE),
            New KeyValuePair(Of String, UShort)("RX_DAC_VCM_CMN", pvt_RX_DAC_VCM_CMN),
            New KeyValuePair(Of String, UShort)("RX_MIX_DAC_VCM", pvt_RX_MIX_DAC_VCM),
            New KeyValuePair(Of String, UShort)("RX_MIX_DAC", pvt_RX_MIX_DAC)}
        Dim Reg_Value As UShort = CUShort(((pvt_RSV_RX_MIX_DAC And &H1) << 15) Or
            ((pvt_RX_DAC_VCM_RANGE And &H1) << 14) Or
            ((pvt_RX_DAC_VCM_CMN And &H1) << 13) Or
            ((pvt_RX_MIX_DAC_VCM And &HF) << 9) Or
            ((pvt_RX_MIX_DAC And &H1FF) << 0))
        WriteRegister(REG_RX_MIX_DAC_ADDR, Reg_Value, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return result
    End Function

    ''' <summary>
    ''' Packs the RX_PPF fields into one word and writes it.
    ''' </summary>
    ''' <returns>List of (Field Name, Written Value), the register address first.</returns>
    Public Overridable Function Write_RX_PPF() As List(Of KeyValuePair(Of String, UShort))
        Dim result As New List(Of KeyValuePair(Of String, UShort)) From {
            New KeyValuePair(Of String, UShort)("REGISTER", REG_RX_PPF_ADDR),
            New KeyValuePair(Of String, UShort)("RSV_RX_PPF", pvt_RSV_RX_PPF),
            New KeyValuePair(Of String, UShort)("RX_IFPPF_CTUNE2", pvt_RX_IFPPF_CTUNE2),
            New KeyValuePair(Of String, UShort)("RX_IFPPF_CTUNE1", pvt_RX_IFPPF_CTUNE1)}
        Dim Reg_Value As UShort = CUShort(((pvt_RSV_RX_PPF And &H3FF) << 6) Or
            ((pvt_RX_IFPPF_CTUNE2 And &H7) << 3) Or
            ((pvt_RX_IFPPF_CTUNE1 And &H7) << 0))
        WriteRegister(REG_RX_PPF_ADDR, Reg_Value, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return result
    End Function

    ''' <summary>
    ''' Packs the RX_SPARE fields into one word and writes it.
    ''' </summary>
    ''' <returns>List of (Field Name, Written Value), the register address first.</returns>
    Public Overridable Function Write_RX_SPARE() As List(Of KeyValuePair(Of String, UShort))
        Dim result As New List(Of KeyValuePair(Of String, UShort)) From {
            New KeyValuePair(Of String, UShort)("REGISTER", REG_RX_SPARE_ADDR),
            New KeyValuePair(Of String, UShort)("RSV_RX_SPARE", pvt_RSV_RX_SPARE)}
        Dim Reg_Value As UShort = CUShort(((pvt_RSV_RX_SPARE And &HFFFF) << 0))
        WriteRegister(REG_RX_SPARE_ADDR, Reg_Value, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return result
    End Function

    ''' <summary>
    ''' Packs the RX_VGA fields into one word and writes it.
    ''' </summary>
    ''' <returns>List of (Field Name, Written Value), the register address first.</returns>
    Public Overridable Function Write_RX_VGA() As List(Of KeyValuePair(Of String, UShort))
        Dim result As New List(Of KeyValuePair(Of String, UShort)) From {
            New KeyValuePair(Of String, UShort)("REGISTER", REG_RX_VGA_ADDR),
            New KeyValuePair(Of String, UShort)("RSV_RX_VGA", pvt_RSV_RX_VGA),
            New KeyValuePair(Of String, UShort)("RXVGA2_CTUNE_SEC", pvt_RXVGA2_CTUNE_SEC),
            New KeyValuePair(Of String, UShort)("RXVGA2_CTUNE_PRI", pvt_RXVGA2_CTUNE_PRI),
            New KeyValuePair(Of String, UShort)("RXVGA1_CTUNE", pvt_RXVGA1_CTUNE),
            New KeyValuePair(Of String, UShort)("RXVGA2_PT_PT2", pvt_RXVGA2_PT_PT2),
            New KeyValuePair(Of String, UShort)("RXVGA1_PT_PT2", pvt_RXVGA1_PT_PT2),
            New KeyValuePair(Of String, UShort)("RXVGA_BIAS", pvt_RXVGA_BIAS)}
        Dim Reg_Value As UShort = CUShort(((pvt_RSV_RX_VGA And &H1F) << 11) Or
            ((pvt_RXVGA2_CTUNE_SEC And &H3) << 9) Or
            ((pvt_RXVGA2_CTUNE_PRI And &H3) << 7) Or
            ((pvt_RXVGA1_CTUNE And &H3) << 5) Or
            ((pvt_RXVGA2_PT_PT2 And &H1) << 4) Or
            ((pvt_RXVGA1_PT_PT2 And &H1) << 3) Or
            ((pvt_RXVGA_BIAS And &H7) << 0))
        WriteRegister(REG_RX_VGA_ADDR, Reg_Value, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return result
    End Function

    ''' <summary>
    ''' Packs the SHIFTREG fields into one word and writes it.
    ''' </summary>
    ''' <returns>List of (Field Name, Written Value), the register address first.</returns>
    Public Overridable Function Write_SHIFTREG() As List(Of KeyValuePair(Of String, UShort))
        Dim result As New List(Of KeyValuePair(Of String, UShort)) From {
            New KeyValuePair(Of String, UShort)("REGISTER", REG_SHIFTREG_ADDR),
            New KeyValuePair(Of String, UShort)("RSV_SHIFTREG", pvt_RSV_SHIFTREG),
            New KeyValuePair(Of String, UShort)("OTP_UCOR", pvt_OTP_UCOR),
            New KeyValuePair(Of String, UShort)("OTP_COR", pvt_OTP_COR),
            New KeyValuePair(Of String, UShort)("SHIFTREG_ADDR_EN", pvt_SHIFTREG_ADDR_EN),
            New KeyValuePair(Of String, UShort)("SHIFTREG_ADDR_PROG", pvt_SHIFTREG_ADDR_PROG)}
        Dim Reg_Value As UShort = CUShort(((pvt_RSV_SHIFTREG And &HFFF) << 4) Or
            ((pvt_OTP_UCOR And &H1) << 3) Or
            ((pvt_OTP_COR And &H1) << 2) Or
            ((pvt_SHIFTREG_ADDR_EN And &H1) << 1) Or
            ((pvt_SHIFTREG_ADDR_PROG And &H1) << 0))
        WriteRegister(REG_SHIFTREG_ADDR, Reg_Value, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return result
    End Function

    ''' <summary>
    ''' Packs the SPARE fields into one word and writes it.
    ''' </summary>
    ''' <returns>List of (Field Name, Written Value), the register address first.</returns>
    Public Overridable Function Write_SPARE() As List(Of KeyValuePair(Of String, UShort))
        Dim result As New List(Of KeyValuePair(Of String, UShort)) From {
            New KeyValuePair(Of String, UShort)("REGISTER", REG_SPARE_ADDR),
            New KeyValuePair(Of String, UShort)("RSV_SPARE", pvt_RSV_SPARE)}
        Dim Reg_Value As UShort = CUShort(((pvt_RSV_SPARE And &HFFFF) << 0))
        WriteRegister(REG_SPARE_ADDR, Reg_Value, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return result
    End Function

End Class
