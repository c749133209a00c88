' Holds the F5701 part's fixed configuration as properties: high-bus idle values and directions,
' GPIO bit positions, the list of supported device names, a read-modify-write switch, one Byte
' address per named register, and UShort read-compare masks. The read-only auto-properties have no
' initializer here, so each reads as 0 until the class itself assigns it, and code that reads them
' during construction must run after that assignment. The class is declared to implement
' INotifyPropertyChanged, which binds every partial part of F5701 to that interface.
Imports System.ComponentModel
Partial Public Class F5701
    Implements INotifyPropertyChanged

    '************************************************************************************************* 
    '                      Static Constants 
    '************************************************************************************************* 
    Public ReadOnly Property DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_VALUE As Byte

    Public ReadOnly Property DEFAULT_FT_MPSSE_HIGH_BUS_IDLE_DIR As Byte
    ''' <summary>
    ''' The LEV_SHIFT pair mirrors the plain high-bus pair in type and access, giving a second value
    ''' and direction set alongside the first; callers outside the class can read all four bytes but
    ''' cannot set them.
    ''' </summary>
    Public ReadOnly Property DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_VALUE As Byte

    ''' <summary>
    ''' Direction byte of the level-shift pair; like the other three idle bytes it is 0 until
    ''' assigned.
    ''' </summary>
    Public ReadOnly Property DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_DIR As Byte

    ''' <summary>
    ''' The GPIO bit numbers are private and have setters, unlike the public read-only constants, so
    ''' only F5701 code can change them at run time. As Byte they start at 0, which is itself a
    ''' valid bit index, so an unassigned number cannot be told apart from bit 0.
    ''' </summary>
    Private Property STROBE_GPIO_BIT_NUMBER As Byte

    Private Property TRX_GPIO_BIT_NUMBER As Byte

    Private Property STANDBY_GPIO_BIT_NUMBER As Byte

    Private Property RESET_GPIO_BIT_NUMBER As Byte

    ''' <summary>
    ''' The names form two families, F5701ZL_ and F5701Y_, each with the same five suffixes H8, H6,
    ''' H6H, L8 and L6.
    ''' </summary>
    Public ReadOnly Property SUPPORTED_DEVICES As String()
        Get
            ' Upper bound 9 gives 10 elements, matching the ten names. Visual Basic rejects at
            ' compile time an initializer whose count differs from the bound, so adding an
            ' eleventh name means raising the bound to 10. Each Get builds a new array, so a
            ' caller that edits the returned array does not change later results.
            Return New String(9) {"F5701ZL_H8", "F5701ZL_H6", "F5701ZL_H6H", "F5701ZL_L8", "F5701ZL_L6", "F5701Y_H8", "F5701Y_H6", "F5701Y_H6H", "F5701Y_L8", "F5701Y_L6"}
        End Get
    End Property


    '#######################################################################################  
    '#######################################  Registers  ################################### 
    '#######################################################################################  
    'Writing a value of zero does not clears the address (Write / Modify) 
    Protected Property READ_MODIFY_WRITE As Boolean

    ''' <summary>
    ''' Register addresses are Byte, so each lies in 0 to 255. They are listed in string order of
    ''' their names, not by address value, so position in this list says nothing about the address
    ''' itself.
    ''' </summary>
    Public ReadOnly Property REG_ADC_CLK_ADDR As Byte

    Public ReadOnly Property REG_ADC_CTRL_ADDR As Byte

    Public ReadOnly Property REG_ADC_SEL_ADDR As Byte

    Public ReadOnly Property REG_BIST_ADDR As Byte

    Public ReadOnly Property REG_CHIP_ID_ADDR As Byte

    Public ReadOnly Property REG_CRC_RESULT_ADDR As Byte

    Public ReadOnly Property REG_CTRL_CFG_ADDR As Byte

    Public ReadOnly Property REG_DATA_ADC_CHN_1_ADDR As Byte

    ''' <summary>
    ''' CHN_10 to CHN_16 come before CHN_2 because the list follows string order. A channel's
    ''' address must be found by its name, not by counting down this list.
    ''' </summary>
    Public ReadOnly Property REG_DATA_ADC_CHN_10_ADDR As Byte

    Public ReadOnly Property REG_DATA_ADC_CHN_11_ADDR As Byte

    Public ReadOnly Property REG_DATA_ADC_CHN_12_ADDR As Byte

    Public ReadOnly Property REG_DATA_ADC_CHN_13_ADDR As Byte

    Public ReadOnly Property REG_DATA_ADC_CHN_14_ADDR As Byte

    Public ReadOnly Property REG_DATA_ADC_CHN_15_ADDR As Byte

    Public ReadOnly Property REG_DATA_ADC_CHN_16_ADDR As Byte

    Public ReadOnly Property REG_DATA_ADC_CHN_2_ADDR As Byte

    Public ReadOnly Property REG_DATA_ADC_CHN_3_ADDR As Byte

    Public ReadOnly Property REG_DATA_ADC_CHN_4_ADDR As Byte

    Public ReadOnly Property REG_DATA_ADC_CHN_5_ADDR As Byte

    Public ReadOnly Property REG_DATA_ADC_CHN_6_ADDR As Byte

    Public ReadOnly Property REG_DATA_ADC_CHN_7_ADDR As Byte

    Public ReadOnly Property REG_DATA_ADC_CHN_8_ADDR As Byte

    Public ReadOnly Property REG_DATA_ADC_CHN_9_ADDR As Byte

    ''' <summary>
    ''' Eight OTPN data addresses follow, numbered 1 to 8, then three PCMN data addresses numbered 1
    ''' to 3.
    ''' </summary>
    Public ReadOnly Property REG_DATA_OTPN_1_ADDR As Byte

    Public ReadOnly Property REG_DATA_OTPN_2_ADDR As Byte

    Public ReadOnly Property REG_DATA_OTPN_3_ADDR As Byte

    Public ReadOnly Property REG_DATA_OTPN_4_ADDR As Byte

    Public ReadOnly Property REG_DATA_OTPN_5_ADDR As Byte

    Public ReadOnly Property REG_DATA_OTPN_6_ADDR As Byte

    Public ReadOnly Property REG_DATA_OTPN_7_ADDR As Byte

    Public ReadOnly Property REG_DATA_OTPN_8_ADDR As Byte

    Public ReadOnly Property REG_DATA_PCMN_1_ADDR As Byte

    Public ReadOnly Property REG_DATA_PCMN_2_ADDR As Byte

    Public ReadOnly Property REG_DATA_PCMN_3_ADDR As Byte

    Public ReadOnly Property REG_ENV_DET_ADDR As Byte

    Public ReadOnly Property REG_LUT_ADDR As Byte

    Public ReadOnly Property REG_MBIAS_ADDR As Byte

    Public ReadOnly Property REG_OTP_CTRL_ADDR As Byte

    Public ReadOnly Property REG_OTP_ECC_STATUS_ADDR As Byte

    Public ReadOnly Property REG_PCM_CTRL_ADDR As Byte

    Public ReadOnly Property REG_PDET_SW_CTRL_ADDR As Byte

    Public ReadOnly Property REG_RXLO_BIAS_ADDR As Byte

    Public ReadOnly Property REG_RXLO_CT_ADDR As Byte

    Public ReadOnly Property REG_RXLO_SPARE_ADDR As Byte

    Public ReadOnly Property REG_RX_FE_SET_ADDR As Byte

    Public ReadOnly Property REG_RX_LNA1_BIAS_ADDR As Byte

    Public ReadOnly Property REG_RX_LNA2_BIAS_ADDR As Byte

    Public ReadOnly Property REG_RX_LODRV_BIAS_ADDR As Byte

    Public ReadOnly Property REG_RX_LOPPF_DAC_ADDR As Byte

    Public ReadOnly Property REG_RX_MIX_BIAS_ADDR As Byte

    Public ReadOnly Property REG_RX_MIX_DAC_ADDR As Byte

    Public ReadOnly Property REG_RX_PPF_ADDR As Byte

    Public ReadOnly Property REG_RX_SPARE_ADDR As Byte

    Public ReadOnly Property REG_RX_VGA_ADDR As Byte

    Public ReadOnly Property REG_RX_VGA_SET_ADDR As Byte

    Public ReadOnly Property REG_SENS_CTRL_ADDR As Byte

    Public ReadOnly Property REG_SHIFTREG_ADDR As Byte

    Public ReadOnly Property REG_SPARE_ADDR As Byte

    Public ReadOnly Property REG_TRX_ENABLE_ADDR As Byte

    Public ReadOnly Property REG_TRX_WARMUP_ADDR As Byte

    Public ReadOnly Property REG_TXLO_BIAS_ADDR As Byte

    Public ReadOnly Property REG_TXLO_CT_ADDR As Byte

    Public ReadOnly Property REG_TXLO_SPARE_ADDR As Byte

    Public ReadOnly Property REG_TX_DRV_BIAS_ADDR As Byte

    Public ReadOnly Property REG_TX_FE_SET_ADDR As Byte

    Public ReadOnly Property REG_TX_IDAC_ADDR As Byte

    Public ReadOnly Property REG_TX_LODRV_BIAS_ADDR As Byte

    Public ReadOnly Property REG_TX_MIX_BIAS_ADDR As Byte

    Public ReadOnly Property REG_TX_PA_BIAS_ADDR As Byte

    Public ReadOnly Property REG_TX_QDAC_ADDR As Byte

    Public ReadOnly Property REG_TX_RFVGA_ADDR As Byte

    Public ReadOnly Property REG_TX_SPARE_ADDR As Byte

    Public ReadOnly Property REG_TX_VGA_ADDR As Byte

    ''' <summary>
    ''' Last address in the list. The mask block below starts again from REG_ADC_CLK in the same
    ''' name order, so each mask shown sits at the same relative position as its register's address.
    ''' </summary>
    Public ReadOnly Property REG_TX_VGA_SET_ADDR As Byte

    ''' <summary>
    ''' Read-compare masks are UShort and cover 16 bits, twice the width of the Byte addresses. Like
    ''' the addresses, they read as 0 until assigned, and a mask of 0 has no bits set.
    ''' </summary>
    Public ReadOnly Property REG_ADC_CLK_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_ADC_CTRL_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_ADC_SEL_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_BIST_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_CHIP_ID_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_CRC_RESULT_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_CTRL_CFG_READ_COMP_MASK As UShort

    ''' <summary>
    ''' Same string ordering as the addresses: CHN_1, then CHN_10 through CHN_16, then CHN_2 through
    ''' CHN_9.
    ''' </summary>
    Public ReadOnly Property REG_DATA_ADC_CHN_1_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_ADC_CHN_10_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_ADC_CHN_11_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_ADC_CHN_12_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_ADC_CHN_13_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_ADC_CHN_14_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_ADC_CHN_15_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_ADC_CHN_16_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_ADC_CHN_2_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_ADC_CHN_3_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_ADC_CHN_4_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_ADC_CHN_5_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_ADC_CHN_6_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_ADC_CHN_7_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_ADC_CHN_8_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_ADC_CHN_9_READ_COMP_MASK As UShort

    ''' <summary>
    ''' OTPN masks 1 to 8 pair with the OTPN addresses of the same number by their shared name stem.
    ''' </summary>
    Public ReadOnly Property REG_DATA_OTPN_1_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_OTPN_2_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_OTPN_3_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_OTPN_4_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_OTPN_5_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_OTPN_6_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_OTPN_7_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_OTPN_8_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_PCMN_1_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_PCMN_2_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_DATA_PCMN_3_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_ENV_DET_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_LUT_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_MBIAS_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_OTP_CTRL_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_OTP_ECC_STATUS_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_PCM_CTRL_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_PDET_SW_CTRL_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_RXLO_BIAS_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_RXLO_CT_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_RXLO_SPARE_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_RX_FE_SET_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_RX_LNA1_BIAS_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_RX_LNA2_BIAS_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_RX_LODRV_BIAS_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_RX_LOPPF_DAC_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_RX_MIX_BIAS_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_RX_MIX_DAC_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_RX_PPF_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_RX_SPARE_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_RX_VGA_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_RX_VGA_SET_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_SENS_CTRL_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_SHIFTREG_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_SPARE_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_TRX_ENABLE_READ_COMP_MASK As UShort

    Public ReadOnly Property REG_TRX_WARMUP_READ_COMP_MASK As UShort

    ''' <summary>
    ''' Pairs with REG_TXLO_BIAS_ADDR through the shared stem REG_TXLO_BIAS. Any new mask keeps the
    ''' same naming pattern so it can be matched to its address.
    ''' </summary>
    Public ReadOnly Property REG_TXLO_BIAS_READ_COMP_MASK As UShort

End Class
