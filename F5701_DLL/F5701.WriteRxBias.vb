' Packs receive-path settings held in private fields of F5701 into 16-bit register words and
' writes each word to the device. Each Write_ function finds its register address through a
' REG_..._ADDR property and its settings through pvt_ fields, both by reflection on meType. It
' records every name and raw value in a list whose first entry is "REGISTER", then masks and
' shifts each value into its bit slot. It makes one WriteRegister call with IMMEDIATE_LOAD and
' returns the list. No function reads another's result, and all of them share only those instance
' members.
Option Explicit On
Imports System.ComponentModel
Imports System.Reflection
Imports System.Xml.Serialization

Partial Public Class F5701


    Implements INotifyPropertyChanged


#Region "RF Frontend Control Writes"
    ''' <summary>
    ''' Builds and writes the RX_FE_SET word. From bit 15 down, the layout is RX_LNA2_FB in 15:14,
    ''' RX_LNA2_GAIN in 13:10, RX_LNA1_GAIN in 9:8, RSV_RX_FE_SET_7 in bit 7, RXVGA2_BIAS in 6:4 and
    ''' RXVGA1_BIAS in 3:0. These slots cover all 16 bits with no gaps.
    ''' </summary>
    Overridable Function Write_RX_FE_SET() As List(Of KeyValuePair(Of String, UInt16))
        Dim RegFields As New List(Of KeyValuePair(Of String, UInt16))
        ' The lookup ignores case and searches public and non-public instance properties. If no
        ' property matches, GetProperty returns Nothing and GetValue throws
        ' NullReferenceException, so nothing is recorded or written. If two properties differ only
        ' in case, the lookup throws AmbiguousMatchException.
        Dim Register As Byte = CType(meType.GetProperty("REG_RX_FE_SET_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase).GetValue(Me), Byte)
        ' The address always goes in first, so callers find it at index 0 and the setting names
        ' after it.
        RegFields.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CUInt(Register)))
        ' The pvt_ names are plain strings, so a renamed backing field fails only at run time,
        ' with the same NullReferenceException on the next line.
        Dim Rsv_RX_FE_SET_7_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_RX_FE_SET_7", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rsv_RX_FE_SET_7_FieldValue As UInt16 = CType(Rsv_RX_FE_SET_7_Field.GetValue(Me), UInt16)
            ' The list keeps the value as stored, before masking. A setting wider than its slot is
            ' therefore reported here in full but written truncated.
            RegFields.Add(New KeyValuePair(Of String, UInt16)("RSV_RX_FE_SET_7", CUInt(Rsv_RX_FE_SET_7_FieldValue)))
        Dim Rxvga1_bias_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RXVGA1_BIAS", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rxvga1_bias_FieldValue As UInt16 = CType(Rxvga1_bias_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RXVGA1_BIAS", CUInt(Rxvga1_bias_FieldValue)))
        Dim Rxvga2_bias_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RXVGA2_BIAS", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rxvga2_bias_FieldValue As UInt16 = CType(Rxvga2_bias_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RXVGA2_BIAS", CUInt(Rxvga2_bias_FieldValue)))
        Dim Rx_lna1_gain_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LNA1_GAIN", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_lna1_gain_FieldValue As UInt16 = CType(Rx_lna1_gain_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LNA1_GAIN", CUInt(Rx_lna1_gain_FieldValue)))
        Dim Rx_lna2_fb_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LNA2_FB", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_lna2_fb_FieldValue As UInt16 = CType(Rx_lna2_fb_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LNA2_FB", CUInt(Rx_lna2_fb_FieldValue)))
        Dim Rx_lna2_gain_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LNA2_GAIN", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_lna2_gain_FieldValue As UInt16 = CType(Rx_lna2_gain_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LNA2_GAIN", CUInt(Rx_lna2_gain_FieldValue)))


        ' Each value is masked to its slot width before shifting, so an oversized setting cannot
        ' spill into a neighbour. For example, RXVGA2_BIAS = 9 keeps only 9 And 7 = 1. The And
        ' with an Integer literal widens the math to Integer, and the slots do not overlap, so +
        ' gives the same result as Or. The largest possible sum is &HFFFF, which always fits the
        ' UInt16. Example: LNA2_FB 1, LNA2_GAIN 5, LNA1_GAIN 2, RSV 0, RXVGA2 3 and RXVGA1 9 give
        ' &H4000 + &H1400 + &H200 + &H30 + &H9 = &H5639.
        Dim RegisterValue As UInt16 = CType((((Rx_lna2_fb_FieldValue And &H3) << 14) + ((Rx_lna2_gain_FieldValue And &HF) << 10) + ((Rx_lna1_gain_FieldValue And &H3) << 8) + ((Rsv_RX_FE_SET_7_FieldValue And &H1) << 7) + ((Rxvga2_bias_FieldValue And &H7) << 4) + ((Rxvga1_bias_FieldValue And &HF) << 0) + (&H0 << 0)), UInt16)
        ' The write comes only after every reflective read has succeeded, so a failed lookup
        ' aborts before the device is touched.
        Me.WriteRegister(Register, RegisterValue, RF_LOAD.IMMEDIATE_LOAD, &HFF)
        ' The caller gets the address followed by the settings in lookup order, which is not the
        ' bit order of the word.
        Return RegFields
    End Function


    ''' <summary>
    ''' Builds and writes the RX_LNA1_BIAS word. The layout is RX_BALUN_CTUNE in 15:14,
    ''' RX_LNA1_CTUNE in 13:12, RX_LNA1_RTUNE in 11:10, RX_LNA1_CASC_BIAS in 9:8, RX_LNA1_BIAS in
    ''' 7:5, RX_LNA_PT_PT2_BG in 4:3 and RX_BIAS in 2:0. All 16 bits are used.
    ''' </summary>
    Overridable Function Write_RX_LNA1_BIAS() As List(Of KeyValuePair(Of String, UInt16))
        Dim RegFields As New List(Of KeyValuePair(Of String, UInt16))
        ' The address property is resolved the same way as in Write_RX_FE_SET, with the same
        ' exceptions if it is absent or ambiguous.
        Dim Register As Byte = CType(meType.GetProperty("REG_RX_LNA1_BIAS_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase).GetValue(Me), Byte)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CUInt(Register)))
        Dim Rx_balun_ctune_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_BALUN_CTUNE", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_balun_ctune_FieldValue As UInt16 = CType(Rx_balun_ctune_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_BALUN_CTUNE", CUInt(Rx_balun_ctune_FieldValue)))
        Dim Rx_bias_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_BIAS", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_bias_FieldValue As UInt16 = CType(Rx_bias_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_BIAS", CUInt(Rx_bias_FieldValue)))
        Dim Rx_lna1_bias_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LNA1_BIAS", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_lna1_bias_FieldValue As UInt16 = CType(Rx_lna1_bias_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LNA1_BIAS", CUInt(Rx_lna1_bias_FieldValue)))
        Dim Rx_lna1_casc_bias_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LNA1_CASC_BIAS", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_lna1_casc_bias_FieldValue As UInt16 = CType(Rx_lna1_casc_bias_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LNA1_CASC_BIAS", CUInt(Rx_lna1_casc_bias_FieldValue)))
        Dim Rx_lna1_ctune_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LNA1_CTUNE", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_lna1_ctune_FieldValue As UInt16 = CType(Rx_lna1_ctune_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LNA1_CTUNE", CUInt(Rx_lna1_ctune_FieldValue)))
        Dim Rx_lna1_rtune_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LNA1_RTUNE", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_lna1_rtune_FieldValue As UInt16 = CType(Rx_lna1_rtune_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LNA1_RTUNE", CUInt(Rx_lna1_rtune_FieldValue)))
        Dim Rx_lna_pt_pt2_bg_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LNA_PT_PT2_BG", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_lna_pt_pt2_bg_FieldValue As UInt16 = CType(Rx_lna_pt_pt2_bg_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LNA_PT_PT2_BG", CUInt(Rx_lna_pt_pt2_bg_FieldValue)))


        ' The two 3-bit slots are RX_LNA1_BIAS and RX_BIAS, and every other slot is 2 bits wide.
        ' Example: BALUN_CTUNE 1, LNA1_CTUNE 2, LNA1_RTUNE 0, CASC_BIAS 3, LNA1_BIAS 4, PT_PT2_BG
        ' 2 and RX_BIAS 5 give &H4000 + &H2000 + &H300 + &H80 + &H10 + &H5 = &H6395.
        Dim RegisterValue As UInt16 = CType((((Rx_balun_ctune_FieldValue And &H3) << 14) + ((Rx_lna1_ctune_FieldValue And &H3) << 12) + ((Rx_lna1_rtune_FieldValue And &H3) << 10) + ((Rx_lna1_casc_bias_FieldValue And &H3) << 8) + ((Rx_lna1_bias_FieldValue And &H7) << 5) + ((Rx_lna_pt_pt2_bg_FieldValue And &H3) << 3) + ((Rx_bias_FieldValue And &H7) << 0) + (&H0 << 0)), UInt16)
        Me.WriteRegister(Register, RegisterValue, RF_LOAD.IMMEDIATE_LOAD, &HFF)

        ' The list reports unmasked values, as in the other writers.
        Return RegFields
    End Function


    ''' <summary>
    ''' Builds and writes the RX_LNA2_BIAS word. The layout is RSV_RX_LNA2_BIAS in 15:10 (6 bits),
    ''' RX_SEL in bit 9, RX_LNA2_CTUNE in 8:7, RX_LNA2_RTUNE in 6:5, RX_LNA2_CASC_BIAS in 4:3 and
    ''' RX_LNA2_BIAS in 2:0.
    ''' </summary>
    Overridable Function Write_RX_LNA2_BIAS() As List(Of KeyValuePair(Of String, UInt16))
        Dim RegFields As New List(Of KeyValuePair(Of String, UInt16))
        Dim Register As Byte = CType(meType.GetProperty("REG_RX_LNA2_BIAS_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase).GetValue(Me), Byte)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CUInt(Register)))
        Dim Rsv_rx_lna2_bias_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_RX_LNA2_BIAS", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rsv_rx_lna2_bias_FieldValue As UInt16 = CType(Rsv_rx_lna2_bias_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RSV_RX_LNA2_BIAS", CUInt(Rsv_rx_lna2_bias_FieldValue)))
        Dim Rx_lna2_bias_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LNA2_BIAS", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_lna2_bias_FieldValue As UInt16 = CType(Rx_lna2_bias_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LNA2_BIAS", CUInt(Rx_lna2_bias_FieldValue)))
        Dim Rx_lna2_casc_bias_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LNA2_CASC_BIAS", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_lna2_casc_bias_FieldValue As UInt16 = CType(Rx_lna2_casc_bias_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LNA2_CASC_BIAS", CUInt(Rx_lna2_casc_bias_FieldValue)))
        Dim Rx_lna2_ctune_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LNA2_CTUNE", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_lna2_ctune_FieldValue As UInt16 = CType(Rx_lna2_ctune_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LNA2_CTUNE", CUInt(Rx_lna2_ctune_FieldValue)))
        Dim Rx_lna2_rtune_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LNA2_RTUNE", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_lna2_rtune_FieldValue As UInt16 = CType(Rx_lna2_rtune_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LNA2_RTUNE", CUInt(Rx_lna2_rtune_FieldValue)))
        ' RX_SEL is read like the other settings but has only one bit in the word, so any even
        ' value writes 0 there.
        Dim Rx_sel_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_SEL", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_sel_FieldValue As UInt16 = CType(Rx_sel_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_SEL", CUInt(Rx_sel_FieldValue)))


        ' Example: RSV 0, RX_SEL 1, CTUNE 3, RTUNE 1, CASC_BIAS 2 and LNA2_BIAS 6 give &H200 +
        ' &H180 + &H20 + &H10 + &H6 = &H3B6. Setting RX_SEL to 2 instead would drop the &H200
        ' term, because 2 And 1 = 0.
        Dim RegisterValue As UInt16 = CType((((Rsv_rx_lna2_bias_FieldValue And &H3F) << 10) + ((Rx_sel_FieldValue And &H1) << 9) + ((Rx_lna2_ctune_FieldValue And &H3) << 7) + ((Rx_lna2_rtune_FieldValue And &H3) << 5) + ((Rx_lna2_casc_bias_FieldValue And &H3) << 3) + ((Rx_lna2_bias_FieldValue And &H7) << 0) + (&H0 << 0)), UInt16)
        Me.WriteRegister(Register, RegisterValue, RF_LOAD.IMMEDIATE_LOAD, &HFF)

        Return RegFields
    End Function


    ''' <summary>
    ''' Builds and writes the RX_LODRV_BIAS word. The layout is RSV_RX_LODRV_BIAS in 15:14,
    ''' RX_LODRV_VCASC in 13:12, RX_LODRV_QCTUNE in 11:10, RX_LODRV_ICTUNE in 9:8,
    ''' RX_LODRV_PT_PT2_BG in 7:6, RX_LODRV_QBIAS in 5:3 and RX_LODRV_IBIAS in 2:0.
    ''' </summary>
    Overridable Function Write_RX_LODRV_BIAS() As List(Of KeyValuePair(Of String, UInt16))
        Dim RegFields As New List(Of KeyValuePair(Of String, UInt16))
        Dim Register As Byte = CType(meType.GetProperty("REG_RX_LODRV_BIAS_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase).GetValue(Me), Byte)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CUInt(Register)))
        Dim Rsv_rx_lodrv_bias_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_RX_LODRV_BIAS", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rsv_rx_lodrv_bias_FieldValue As UInt16 = CType(Rsv_rx_lodrv_bias_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RSV_RX_LODRV_BIAS", CUInt(Rsv_rx_lodrv_bias_FieldValue)))
        Dim Rx_lodrv_ibias_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LODRV_IBIAS", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_lodrv_ibias_FieldValue As UInt16 = CType(Rx_lodrv_ibias_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LODRV_IBIAS", CUInt(Rx_lodrv_ibias_FieldValue)))
        Dim Rx_lodrv_ictune_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LODRV_ICTUNE", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_lodrv_ictune_FieldValue As UInt16 = CType(Rx_lodrv_ictune_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LODRV_ICTUNE", CUInt(Rx_lodrv_ictune_FieldValue)))
        Dim Rx_lodrv_pt_pt2_bg_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LODRV_PT_PT2_BG", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_lodrv_pt_pt2_bg_FieldValue As UInt16 = CType(Rx_lodrv_pt_pt2_bg_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LODRV_PT_PT2_BG", CUInt(Rx_lodrv_pt_pt2_bg_FieldValue)))
        Dim Rx_lodrv_qbias_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LODRV_QBIAS", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_lodrv_qbias_FieldValue As UInt16 = CType(Rx_lodrv_qbias_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LODRV_QBIAS", CUInt(Rx_lodrv_qbias_FieldValue)))
        Dim Rx_lodrv_qctune_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LODRV_QCTUNE", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_lodrv_qctune_FieldValue As UInt16 = CType(Rx_lodrv_qctune_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LODRV_QCTUNE", CUInt(Rx_lodrv_qctune_FieldValue)))
        Dim Rx_lodrv_vcasc_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LODRV_VCASC", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_lodrv_vcasc_FieldValue As UInt16 = CType(Rx_lodrv_vcasc_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LODRV_VCASC", CUInt(Rx_lodrv_vcasc_FieldValue)))


        Dim RegisterValue As UInt16 = CType((((Rsv_rx_lodrv_bias_FieldValue And &H3) << 14) + ((Rx_lodrv_vcasc_FieldValue And &H3) << 12) + ((Rx_lodrv_qctune_FieldValue And &H3) << 10) + ((Rx_lodrv_ictune_FieldValue And &H3) << 8) + ((Rx_lodrv_pt_pt2_bg_FieldValue And &H3) << 6) + ((Rx_lodrv_qbias_FieldValue And &H7) << 3) + ((Rx_lodrv_ibias_FieldValue And &H7) << 0) + (&H0 << 0)), UInt16)
        Me.WriteRegister(Register, RegisterValue, RF_LOAD.IMMEDIATE_LOAD, &HFF)

        Return RegFields
    End Function


    ''' <summary>
    ''' Builds and writes the RX_LOPPF_DAC word. The layout is RSV_RX_LOPPF_DAC in 15:13 (3 bits),
    ''' RX_LOPPF_DAC_VCM in 12:9 (4 bits) and RX_LOPPF_DAC in 8:0 (9 bits). The DAC setting is the
    ''' only slot here wider than 4 bits.
    ''' </summary>
    Overridable Function Write_RX_LOPPF_DAC() As List(Of KeyValuePair(Of String, UInt16))
        Dim RegFields As New List(Of KeyValuePair(Of String, UInt16))
        Dim Register As Byte = CType(meType.GetProperty("REG_RX_LOPPF_DAC_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase).GetValue(Me), Byte)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CUInt(Register)))
        Dim Rsv_rx_loppf_dac_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_RX_LOPPF_DAC", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rsv_rx_loppf_dac_FieldValue As UInt16 = CType(Rsv_rx_loppf_dac_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RSV_RX_LOPPF_DAC", CUInt(Rsv_rx_loppf_dac_FieldValue)))
        ' RX_LOPPF_DAC can hold up to 16 bits as a UInt16, but only its low 9 bits (0 to 511)
        ' reach the register.
        Dim Rx_loppf_dac_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LOPPF_DAC", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_loppf_dac_FieldValue As UInt16 = CType(Rx_loppf_dac_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LOPPF_DAC", CUInt(Rx_loppf_dac_FieldValue)))
        Dim Rx_loppf_dac_vcm_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_LOPPF_DAC_VCM", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_loppf_dac_vcm_FieldValue As UInt16 = CType(Rx_loppf_dac_vcm_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_LOPPF_DAC_VCM", CUInt(Rx_loppf_dac_vcm_FieldValue)))


        ' Example: DAC 300 (&H12C) and VCM 8 give &H1000 + &H12C = &H112C. A DAC setting of 600
        ' would write 600 And &H1FF = 88, while the returned list still shows 600.
        Dim RegisterValue As UInt16 = CType((((Rsv_rx_loppf_dac_FieldValue And &H7) << 13) + ((Rx_loppf_dac_vcm_FieldValue And &HF) << 9) + ((Rx_loppf_dac_FieldValue And &H1FF) << 0) + (&H0 << 0)), UInt16)
        Me.WriteRegister(Register, RegisterValue, RF_LOAD.IMMEDIATE_LOAD, &HFF)

        Return RegFields
    End Function


    ''' <summary>
    ''' Builds and writes the RX_MIX_BIAS word. The layout is RSV_RX_MIX_BIAS in 15:10 (6 bits),
    ''' RX_MIX_LOBIAS in 9:8, RX_MIX_FEED in 7:5, RX_MIX_PT_PT2_BG in 4:3 and RX_MIX_BIAS in 2:0.
    ''' </summary>
    Overridable Function Write_RX_MIX_BIAS() As List(Of KeyValuePair(Of String, UInt16))
        Dim RegFields As New List(Of KeyValuePair(Of String, UInt16))
        Dim Register As Byte = CType(meType.GetProperty("REG_RX_MIX_BIAS_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase).GetValue(Me), Byte)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CUInt(Register)))
        Dim Rsv_rx_mix_bias_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_RX_MIX_BIAS", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rsv_rx_mix_bias_FieldValue As UInt16 = CType(Rsv_rx_mix_bias_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RSV_RX_MIX_BIAS", CUInt(Rsv_rx_mix_bias_FieldValue)))
        Dim Rx_mix_bias_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_MIX_BIAS", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_mix_bias_FieldValue As UInt16 = CType(Rx_mix_bias_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_MIX_BIAS", CUInt(Rx_mix_bias_FieldValue)))
        Dim Rx_mix_feed_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_MIX_FEED", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_mix_feed_FieldValue As UInt16 = CType(Rx_mix_feed_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_MIX_FEED", CUInt(Rx_mix_feed_FieldValue)))
        Dim Rx_mix_lobias_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_MIX_LOBIAS", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_mix_lobias_FieldValue As UInt16 = CType(Rx_mix_lobias_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_MIX_LOBIAS", CUInt(Rx_mix_lobias_FieldValue)))
        Dim Rx_mix_pt_pt2_bg_Field As System.Reflection.FieldInfo = meType.GetField("pvt_RX_MIX_PT_PT2_BG", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase)
        Dim Rx_mix_pt_pt2_bg_FieldValue As UInt16 = CType(Rx_mix_pt_pt2_bg_Field.GetValue(Me), UInt16)
        RegFields.Add(New KeyValuePair(Of String, UInt16)("RX_MIX_PT_PT2_BG", CUInt(Rx_mix_pt_pt2_bg_FieldValue)))


        ' Example: RSV 0, LOBIAS 2, FEED 5, PT_PT2_BG 1 and MIX_BIAS 3 give &H200 + &HA0 + &H8 +
        ' &H3 = &H2AB. A nonzero reserved value lands in the top six bits, so RSV 1 adds &H400.
        Dim RegisterValue As UInt16 = CType((((Rsv_rx_mix_bias_FieldValue And &H3F) << 10) + ((Rx_mix_lobias_FieldValue And &H3) << 8) + ((Rx_mix_feed_FieldValue And &H7) << 5) + ((Rx_mix_pt_pt2_bg_FieldValue And &H3) << 3) + ((Rx_mix_bias_FieldValue And &H7) << 0) + (&H0 << 0)), UInt16)
        Me.WriteRegister(Register, RegisterValue, RF_LOAD.IMMEDIATE_LOAD, &HFF)

        ' Like the other writers, this returns only after WriteRegister has returned, so the list
        ' describes a word that has already been sent.
        Return RegFields
    End Function
#End Region

End Class
