' Defines the data shapes that F5701 uses to talk to the device: per-direction lookup-table entry
' structures for VGA and front-end gain settings, which convert into the combined LutEntryVga and
' LutEntryFe shapes, a DeviceOptions record with identity comparisons, and byte-backed enums for
' device variant, LUT selection, load behaviour and SPI mode. It also supplies a named default
' register map for one device variant and delegate signatures for register read and write
' outcomes. The types hold no shared state. Data typically flows from a direction-specific entry,
' through an explicit CType conversion, into the combined shape.
Imports System.ComponentModel
Imports System.IO.Ports

Partial Public Class F5701
    Implements INotifyPropertyChanged


    Public Enum Unit
        Hz
        V
    End Enum

    ''' <summary>
    ''' Fields declared with Dim inside a Structure are Public, so this and the other
    ''' direction-specific entries expose every field just like the combined structures below. Each
    ''' field is a Byte, so any setting above 255 cannot be stored here.
    ''' </summary>
    Public Structure LutEntryRxVga
        Dim Vga2CtrlValue As Byte
        Dim Vga1CtrlValue As Byte
        Dim VgaSw3p5Value As Byte
        Dim VgaSw0p25Value As Byte
    End Structure

    ''' <summary>
    ''' Front-end counterpart of the RX VGA entry; its Vga2BiasValue and Vga1BiasValue names also
    ''' appear in the TX front-end entry, and both map onto the same fields of LutEntryFe.
    ''' </summary>
    Public Structure LutEntryRxFe
        Dim Lna2FbValue As Byte
        Dim Lna2GainValue As Byte
        Dim Lna1GainValue As Byte
        Dim Vga2BiasValue As Byte
        Dim Vga1BiasValue As Byte
    End Structure

    ''' <summary>
    ''' Holds every field of the RX VGA entry plus Vga1RtuneValue and Vga1PtPt2Value, so the TX form
    ''' is the wider of the two VGA shapes.
    ''' </summary>
    Public Structure LutEntryTxVga
        Dim Vga1RtuneValue As Byte
        Dim Vga1PtPt2Value As Byte
        Dim Vga2CtrlValue As Byte
        Dim Vga1CtrlValue As Byte
        Dim VgaSw3p5Value As Byte
        Dim VgaSw0p25Value As Byte
    End Structure

    Public Structure LutEntryTxFe
        Dim RfVgaGainValue As Byte
        Dim Vga2PtPt2Value As Byte
        Dim Vga2BiasValue As Byte
        Dim Vga1BiasValue As Byte
    End Structure

    ''' <summary>
    ''' Combined VGA entry that can hold either direction, with IsRx available to tell them apart.
    ''' The conversions below copy only the fields that the source structure has, and neither
    ''' conversion assigns IsRx, so it keeps the default False.
    ''' </summary>
    Public Structure LutEntryVga
        Public IsRx As Boolean
        Public Vga2CtrlValue As Byte
        Public Vga1CtrlValue As Byte
        Public VgaSw3p5Value As Byte
        Public VgaSw0p25Value As Byte
        Public Vga1RtuneValue As Byte
        Public Vga1PtPt2Value As Byte

        ''' <summary>
        ''' Narrowing, so a caller must write CType(rxEntry, LutEntryVga); DirectCast does not
        ''' invoke user operators. Vga1RtuneValue and Vga1PtPt2Value stay 0 after this conversion.
        ''' For example, an RX entry with Vga2CtrlValue 31 becomes a combined entry with
        ''' Vga2CtrlValue 31, Vga1RtuneValue 0 and IsRx False.
        ''' </summary>
        Public Shared Overloads Narrowing Operator CType(v As LutEntryRxVga) As LutEntryVga
            Return New LutEntryVga With {.Vga2CtrlValue = v.Vga2CtrlValue, .Vga1CtrlValue = v.Vga1CtrlValue, .VgaSw3p5Value = v.VgaSw3p5Value, .VgaSw0p25Value = v.VgaSw0p25Value}
        End Operator

        ''' <summary>
        ''' Copies all six TX VGA fields, so no combined field except IsRx is left at its default.
        ''' </summary>
        Public Shared Overloads Narrowing Operator CType(v As LutEntryTxVga) As LutEntryVga
            Return New LutEntryVga With {.Vga1RtuneValue = v.Vga1RtuneValue, .Vga1PtPt2Value = v.Vga1PtPt2Value, .Vga2CtrlValue = v.Vga2CtrlValue, .Vga1CtrlValue = v.Vga1CtrlValue, .VgaSw3p5Value = v.VgaSw3p5Value, .VgaSw0p25Value = v.VgaSw0p25Value}
        End Operator
    End Structure


    ''' <summary>
    ''' Combined front-end entry covering both directions; only Vga2BiasValue and Vga1BiasValue are
    ''' shared by the RX and TX sources.
    ''' </summary>
    Public Structure LutEntryFe
        Public IsRx As Boolean
        Public Lna2FbValue As Byte
        Public Lna2GainValue As Byte
        Public Lna1GainValue As Byte
        Public Vga2BiasValue As Byte
        Public Vga1BiasValue As Byte
        Public RfVgaGainValue As Byte
        Public Vga2PtPt2Value As Byte

        ''' <summary>
        ''' The three LNA fields stay 0 after converting from a TX entry.
        ''' </summary>
        Public Shared Overloads Narrowing Operator CType(v As LutEntryTxFe) As LutEntryFe
            Return New LutEntryFe With {.RfVgaGainValue = v.RfVgaGainValue, .Vga2PtPt2Value = v.Vga2PtPt2Value, .Vga2BiasValue = v.Vga2BiasValue, .Vga1BiasValue = v.Vga1BiasValue}
        End Operator

        ''' <summary>
        ''' RfVgaGainValue and Vga2PtPt2Value stay 0 after converting from an RX entry. For example,
        ''' an RX entry with Lna2GainValue 15 becomes Lna2GainValue 15, RfVgaGainValue 0 and IsRx
        ''' False.
        ''' </summary>
        Public Shared Overloads Narrowing Operator CType(v As LutEntryRxFe) As LutEntryFe
            Return New LutEntryFe With {.Lna2FbValue = v.Lna2FbValue, .Lna2GainValue = v.Lna2GainValue, .Lna1GainValue = v.Lna1GainValue, .Vga2BiasValue = v.Vga2BiasValue, .Vga1BiasValue = v.Vga1BiasValue}
        End Operator
    End Structure

    ''' <summary>
    ''' Identity fields describing a device; DEVICE_TYPE sits beside the numeric ids but is not part
    ''' of either comparison below.
    ''' </summary>
    Public Structure DeviceOptions
        Public ID_CLASS As UShort
        Public ID_FREQ As UShort
        Public BASE_REV As UShort
        Public METAL_REV As UShort
        Public VARIANTS As UShort
        Public DEVICE_TYPE As F5701_DEVICE

        ''' <summary>
        ''' Shadows hides rather than overrides Object.Equals, so this version runs only when called
        ''' on a DeviceOptions-typed variable. Calls made through Object, and calls from collections
        ''' or dictionaries, use the ValueType comparison, which also compares DEVICE_TYPE.
        ''' </summary>
        Public Shadows Function Equals(ob As Object) As Boolean
            Dim other As DeviceOptions
            ' TypeOf on Nothing is False, so a Nothing argument falls through to the False branch
            ' instead of throwing.
            If TypeOf ob Is DeviceOptions Then
                other = DirectCast(ob, DeviceOptions)
                ' Compares the five numeric id fields. And evaluates every operand, but the result
                ' matches AndAlso because each operand is a plain Boolean comparison. Two records
                ' that differ only in DEVICE_TYPE compare equal here.
                Return Me.ID_CLASS = other.ID_CLASS _
                    And Me.ID_FREQ = other.ID_FREQ _
                    And Me.BASE_REV = other.BASE_REV _
                    And Me.METAL_REV = other.METAL_REV _
                    And Me.VARIANTS = other.VARIANTS
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Weaker match that considers only ID_FREQ. Two records with ID_FREQ 5 are equal here even
        ''' if their class or revisions differ; anything that is not a DeviceOptions, including
        ''' Nothing, gives False.
        ''' </summary>
        Public Function FreqEquals(ob As Object) As Boolean
            Dim other As DeviceOptions
            If TypeOf ob Is DeviceOptions Then
                other = DirectCast(ob, DeviceOptions)
                Return Me.ID_FREQ = other.ID_FREQ
            Else
                Return False
            End If
        End Function
    End Structure

    ''' <summary>
    ''' Two families of five variants each, listed in the same order: ZL takes 0 to 4 and Y takes 5
    ''' to 9, with UNKNOWN at 10. Because the type is Byte, a cast from a raw byte outside 0 to 10
    ''' still succeeds but matches no named member.
    ''' </summary>
    Public Enum F5701_DEVICE As Byte
        F5701ZL_H8 = 0
        F5701ZL_H6 = 1
        F5701ZL_H6H = 2
        F5701ZL_L8 = 3
        F5701ZL_L6 = 4

        F5701Y_H8 = 5
        F5701Y_H6 = 6
        F5701Y_H6H = 7
        F5701Y_L8 = 8
        F5701Y_L6 = 9
        UNKNOWN = 10
    End Enum

    ''' <summary>
    ''' LUT_TYPE and LUT_TXRX together select one of four tables, which matches the four
    ''' direction-specific entry structures above.
    ''' </summary>
    Public Enum LUT_TYPE As Byte
        VGA = 0
        FE = 1
    End Enum

    Public Enum LUT_TXRX As Byte
        RX = 0
        TX = 1
    End Enum

    ''' <summary>
    ''' Byte-backed with explicit 0 or 1 values, like the enums that follow, so casting to Byte
    ''' always gives the listed numbers.
    ''' </summary>
    Public Enum TOGGLE_ENABLE As Byte
        NO_LUT_INCREMENT = 0
        LUT_INCREMENT = 1
    End Enum

    ''' <summary>
    ''' Has the same member names and values as RF_LOAD, but the two are separate types, so a value
    ''' of one is not a member of the other.
    ''' </summary>
    Public Enum LUT_LATCH_ENABLE As Byte
        BUFFER = 0
        IMMEDIATE_LOAD = 1
    End Enum

    Public Enum SUBARRAY_ENABLE As Byte
        DISABLED = 0
        ENABLED = 1
    End Enum

    Public Enum RF_LOAD As Byte
        BUFFER = 0
        IMMEDIATE_LOAD = 1
    End Enum

    ''' <summary>
    ''' Eight modes with explicit values 0 through 7, split between local and global register, LUT
    ''' and fast gain switch operations; the numbering is not grouped by read and write.
    ''' </summary>
    Public Enum SPI_MODE As Byte
        LOCAL_REG_READ = 0
        LOCAL_REG_WRITE = 1
        GLOBAL_LUT_WRITE = 2
        GLOBAL_REG_WRITE = 3
        GLOBAL_FAST_GAIN_SWITCH = 4
        LOCAL_FAST_GAIN_SWITCH = 5
        LOCAL_LUT_WRITE = 6
        LOCAL_LUT_READ = 7
    End Enum

#Region "Registermap Defaults"
    ''' <summary>
    ''' Builds a new dictionary on each call, so a caller may change the returned map without
    ''' affecting later calls. The method reads no instance state. Keys are field names prefixed
    ''' with pvt_ and values are defaults; UShort is needed because several DAC entries hold 256,
    ''' which does not fit in a Byte.
    ''' </summary>
    Public Function GetDeviceDefaultsF5701ZL_H6H() As Dictionary(Of String, UShort)
        ' The From initializer calls Add for each pair, so a repeated key would throw
        ' ArgumentException at runtime the first time this method runs.
        Return New Dictionary(Of String, UShort) From {
            {"pvt_SCTAT_CTRL", 8},
            {"pvt_SCTAT_TRIM", 4},
            {"pvt_SCTAT_EN", 1},
            {"pvt_PTAT2_SLOPE", 4},
            {"pvt_PTADJ", 4},
            {"pvt_VBG_SEL", 0},
            {"pvt_MBIAS_EN", 1},
            {"pvt_TSCORE_SEL", 0},
            {"pvt_TSENS_EN", 0},
            {"pvt_PD_BIAS_BUF_PROF", 1},
            {"pvt_PD_BIAS_BUF_CTRL", 4},
            {"pvt_PD_BIAS_PROF", 1},
            {"pvt_PD_BIAS_CTRL", 4},
            {"pvt_PD_BIAS_EN", 0},
            {"pvt_TSENS_CHOPPER_EN", 0},
            {"pvt_RXSW_BIAS", 2},
            {"pvt_TX_PDET_ATEST", 2},
            {"pvt_TX_PDET_RANGE", 0},
            {"pvt_TX_PDET_AMPEN", 0},
            {"pvt_TX_PDET_EN", 0},
            {"pvt_I_TEST_EXT", 0},
            {"pvt_PD_DIFF_MODE", 0},
            {"pvt_OSC_FREQ", 2},
            {"pvt_OSC_EN", 0},
            {"pvt_AOUT_SEL", 0},
            {"pvt_AOUT_EN", 0},
            {"pvt_LSB_SEL", 0},
            {"pvt_CHOPPER_EN", 1},
            {"pvt_ADC_I_2X", 0},
            {"pvt_ADC_START", 0},
            {"pvt_ADC_AVG", 0},
            {"pvt_BASE_CLK_CTRL", 11},
            {"pvt_ADC_CLK_HIGH", 3},
            {"pvt_ADC_CLK_LOW", 0},
            {"pvt_TX_BIAS_EN", 1},
            {"pvt_TX_PA_EN", 1},
            {"pvt_TX_DRV_EN", 1},
            {"pvt_TX_MXR_EN", 1},
            {"pvt_TX_LO_DRV_EN", 1},
            {"pvt_TXVGA_BIAS_EN", 1},
            {"pvt_TXVGA2_EN", 1},
            {"pvt_TXVGA1_EN", 1},
            {"pvt_RX_BIAS_EN", 1},
            {"pvt_RX_LNA1_EN", 1},
            {"pvt_RX_LNA2_EN", 1},
            {"pvt_RX_MXR_EN", 1},
            {"pvt_RX_LO_DRV_EN", 1},
            {"pvt_RXVGA_BIAS_EN", 1},
            {"pvt_RXVGA2_EN", 1},
            {"pvt_RXVGA1_EN", 1},
            {"pvt_TX_BIAS_WU", 0},
            {"pvt_TX_PA_WU", 0},
            {"pvt_TX_DRV_WU", 0},
            {"pvt_TX_MXR_WU", 0},
            {"pvt_TX_LO_DRV_WU", 0},
            {"pvt_TXVGA_BIAS_WU", 0},
            {"pvt_TXVGA2_WU", 0},
            {"pvt_TXVGA1_WU", 0},
            {"pvt_RX_BIAS_WU", 0},
            {"pvt_RX_LNA1_WU", 0},
            {"pvt_RX_LNA2_WU", 0},
            {"pvt_RX_MXR_WU", 0},
            {"pvt_RX_LO_DRV_WU", 0},
            {"pvt_RXVGA_BIAS_WU", 0},
            {"pvt_RXVGA2_WU", 0},
            {"pvt_RXVGA1_WU", 0},
            {"pvt_ENV_EN", 0},
            {"pvt_ENV_GAIN", 3},
            {"pvt_ENV_DET_CTRL", 4},
            {"pvt_ENV_CH_CTRL", 2},
            {"pvt_ENV_BUFF_CTRL", 4},
            {"pvt_ENV_AMP_CTRL", 4},
            {"pvt_ENV_BUFF2_CTRL", 2},
            {"pvt_RXVGA2_CTRL", 31},
            {"pvt_RXVGA1_CTRL", 31},
            {"pvt_RXVGA_SW_3P5", 1},
            {"pvt_RXVGA_SW_0P25", 1},
            {"pvt_RX_LNA2_FB", 1},
            {"pvt_RX_LNA2_GAIN", 15},
            {"pvt_RX_LNA1_GAIN", 3},
            {"pvt_RXVGA2_BIAS", 4},
            {"pvt_RXVGA1_BIAS", 4},
            {"pvt_TXVGA1_RTUNE", 1},
            {"pvt_TXVGA1_PT_PT2", 1},
            {"pvt_TXVGA2_CTRL", 31},
            {"pvt_TXVGA1_CTRL", 31},
            {"pvt_TXVGA_SW_3P5", 1},
            {"pvt_TXVGA_SW_0P25", 1},
            {"pvt_TX_RFVGA_GAIN", 15},
            {"pvt_TXVGA2_PT_PT2", 1},
            {"pvt_TXVGA2_BIAS", 4},
            {"pvt_TXVGA1_BIAS", 4},
            {"pvt_RX_BALUN_CTUNE", 0},
            {"pvt_RX_LNA1_CTUNE", 0},
            {"pvt_RX_LNA1_RTUNE", 3},
            {"pvt_RX_LNA1_CASC_BIAS", 3},
            {"pvt_RX_LNA1_BIAS", 4},
            {"pvt_RX_LNA_PT_PT2_BG", 0},
            {"pvt_RX_BIAS", 4},
            {"pvt_RX_SEL", 0},
            {"pvt_RX_LNA2_CTUNE", 0},
            {"pvt_RX_LNA2_RTUNE", 3},
            {"pvt_RX_LNA2_CASC_BIAS", 2},
            {"pvt_RX_LNA2_BIAS", 4},
            {"pvt_RX_MIX_LOBIAS", 0},
            {"pvt_RX_MIX_FEED", 4},
            {"pvt_RX_MIX_PT_PT2_BG", 2},
            {"pvt_RX_MIX_BIAS", 1},
            {"pvt_RX_DAC_VCM_RANGE", 0},
            {"pvt_RX_DAC_VCM_CMN", 0},
            {"pvt_RX_MIX_DAC_VCM", 0},
            {"pvt_RX_MIX_DAC", 256},
            {"pvt_RX_LODRV_VCASC", 2},
            {"pvt_RX_LODRV_QCTUNE", 2},
            {"pvt_RX_LODRV_ICTUNE", 2},
            {"pvt_RX_LODRV_PT_PT2_BG", 0},
            {"pvt_RX_LODRV_QBIAS", 4},
            {"pvt_RX_LODRV_IBIAS", 4},
            {"pvt_RX_LOPPF_DAC_VCM", 8},
            {"pvt_RX_LOPPF_DAC", 256},
            {"pvt_RX_IFPPF_CTUNE2", 6},
            {"pvt_RX_IFPPF_CTUNE1", 6},
            {"pvt_RXVGA2_CTUNE_SEC", 1},
            {"pvt_RXVGA2_CTUNE_PRI", 3},
            {"pvt_RXVGA1_CTUNE", 3},
            {"pvt_RXVGA2_PT_PT2", 0},
            {"pvt_RXVGA1_PT_PT2", 0},
            {"pvt_RXVGA_BIAS", 4},
            {"pvt_TX_PA_RFFB_CTRL", 1},
            {"pvt_TX_PA_BG_PT", 1},
            {"pvt_TX_PA_OUT_MATCH", 1},
            {"pvt_TX_PA_CASC_CAP", 1},
            {"pvt_TX_PA_CASC_BIAS", 4},
            {"pvt_TX_PA_BIAS_R", 3},
            {"pvt_TX_PA_BIAS", 12},
            {"pvt_TX_DRV_PT_PT2_BG", 0},
            {"pvt_TX_DRV_INTER_MATCH", 3},
            {"pvt_TX_DRV_IN_MATCH", 3},
            {"pvt_TX_DRV_CASC_BIAS", 7},
            {"pvt_TX_DRV_BIAS", 9},
            {"pvt_TX_BIAS", 4},
            {"pvt_TX_RFVGA_EN", 1},
            {"pvt_TX_RFVGA_RDAMP", 1},
            {"pvt_TX_RFVGA_PT_PT2_BG", 0},
            {"pvt_TX_RFVGA_VCASC", 2},
            {"pvt_TX_RFVGA_BIAS", 2},
            {"pvt_TX_PA_OUT_MATCH2", 2},
            {"pvt_TX_IFPPF_CTUNE", 0},
            {"pvt_TX_MXR_VCASC", 3},
            {"pvt_TX_MXR_PT_PT2_BG", 0},
            {"pvt_TX_MXR_CTUNE", 0},
            {"pvt_TX_MXR_RTUNE", 0},
            {"pvt_TX_MXRI_BIAS", 4},
            {"pvt_TX_MXRQ_BIAS", 4},
            {"pvt_TX_LO_PT_PT2_BG", 0},
            {"pvt_TX_LODRV_CTUNEQ", 0},
            {"pvt_TX_LODRV_VCASC", 2},
            {"pvt_TX_LODRV_CTUNEI", 0},
            {"pvt_TX_LODRV_QBIAS", 4},
            {"pvt_TX_LODRV_IBIAS", 4},
            {"pvt_TX_LO_VCM_RANGE", 0},
            {"pvt_TX_DAC_VCM_CMN", 0},
            {"pvt_TX_DACQ_VCM", 0},
            {"pvt_TX_DACQ", 256},
            {"pvt_TX_DACI_VCM", 0},
            {"pvt_TX_DACI", 256},
            {"pvt_TXVGA2_SEC_CTUNE", 7},
            {"pvt_TXVGA2_PRI_CTUNE", 7},
            {"pvt_TXVGA1_SEC_CTUNE", 3},
            {"pvt_TXVGA1_PRI_CTUNE", 15},
            {"pvt_TXVGA_BIAS", 4},
            {"pvt_RXLO_BUF_CASC", 1},
            {"pvt_RXLO_BUF_PT_PT2_BG", 0},
            {"pvt_RXLO_MULT_PT_PT2_BG", 0},
            {"pvt_RXLO_CH_BIAS", 4},
            {"pvt_RXLO_VGA_CTRL", 6},
            {"pvt_RXLO_CT_4X", 6},
            {"pvt_RXLO_VGA_BIAS", 4},
            {"pvt_RXLO_BIAS_BUF", 4},
            {"pvt_RXLO_BIAS_BUF_10G", 4},
            {"pvt_RXLO_BIAS_2X", 4},
            {"pvt_RXLO_BIAS_4X", 4},
            {"pvt_RXLO_MULT_CTUNE", 0},
            {"pvt_RXLO_VGA_CTUNE", 0},
            {"pvt_RXLO_BIAS_INBUFF", 4},
            {"pvt_TXLO_BUF_CASC", 1},
            {"pvt_TXLO_BUF_PT_PT2_BG", 0},
            {"pvt_TXLO_MULT_PT_PT2_BG", 0},
            {"pvt_TXLO_CH_BIAS", 4},
            {"pvt_TXLO_VGA_CTRL", 6},
            {"pvt_TXLO_CT_4X", 4},
            {"pvt_TXLO_BIAS_VGA", 4},
            {"pvt_TXLO_BIAS_BUF", 4},
            {"pvt_TXLO_BIAS_BUF_10G", 4},
            {"pvt_TXLO_BIAS_2X", 4},
            {"pvt_TXLO_BIAS_4X", 4},
            {"pvt_TXLO_MULT_CTUNE", 0},
            {"pvt_TXLO_VGA_CTUNE", 1},
            {"pvt_TXLO_BIAS_INBUFF", 4}
        }
    End Function
#End Region

    ' register value of register has been read
    Public Delegate Sub RegisterReadEventHandler(ByVal sender As F5701, ByVal registerAddress As Byte, ByVal registerValue As UInt16)

    ' register value has been written
    Public Delegate Sub RegisterWrittenEventHandler(ByVal sender As F5701, ByVal registerAddress As UInt32, ByVal registerValue As UInt32)

    ' register value of register failed to read, the register is likely not defined
    Public Delegate Sub RegisterReadErrorEventHandler(ByVal sender As F5701, ByVal registerAddress As Byte)

    ' register value failed to be written, the register is likely read-only
    Public Delegate Sub RegisterWriteErrorEventHandler(ByVal sender As F5701, ByVal registerAddress As UInt32)
End Class
