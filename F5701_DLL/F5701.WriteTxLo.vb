Option Strict Off

Imports System.ComponentModel
Imports System.Reflection
Partial Public Class F5701
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Packs seven fields into one 16-bit word and writes it to the REG_TXLO_CT_ADDR register. The
    ''' returned list starts with "REGISTER" holding the address, followed by each field's value.
    ''' The list follows lookup order, not bit order. The write happens before the return, so if
    ''' WriteRegister throws, no list comes back.
    ''' </summary>
    Public Overridable Function Write_TXLO_CT() As List(Of System.Collections.Generic.KeyValuePair(Of String, UShort))
        ' ret receives one REGISTER entry and seven field entries, eight in all, in the order the
        ' fields are looked up below.
        Dim ret As New List(Of System.Collections.Generic.KeyValuePair(Of String, UShort))
        ' The address property is found by name at run time, and IgnoreCase lets its casing
        ' differ. If no such property exists, GetProperty returns Nothing and GetValue throws
        ' NullReferenceException. CByte throws OverflowException for an address above 255.
        Dim tmpVar As Byte = CByte(Me.meType.GetProperty("REG_TXLO_CT_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        ' The address is added before any field is read, so it is always the first entry.
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("REGISTER", CUShort(tmpVar)))
        ' Field lookups also go by string. Renaming a pvt_ field still compiles, but GetField then
        ' returns Nothing and this method throws NullReferenceException before anything is
        ' written.
        Dim RSV_TXLO_CT_Variable As FieldInfo = Me.meType.GetField("pvt_RSV_TXLO_CT", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        ' The list holds the field as stored, before masking. A value too wide for its slot shows
        ' here in full, but only its low bits reach the register.
        Dim tmp_RSV_TXLO_CT As UShort = CUShort(RSV_TXLO_CT_Variable.GetValue(Me))
        ' The key drops the pvt_ prefix and keeps the casing typed here, whatever the actual
        ' field's casing is.
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("RSV_TXLO_CT", tmp_RSV_TXLO_CT))
        ' TXLO_BUF_CASC is read second but packs into bits 14 to 13, just under the bit-15 slot.
        ' Its mask is 3, so 5 is written as 1.
        Dim TXLO_BUF_CASC_Variable As FieldInfo = Me.meType.GetField("pvt_TXLO_BUF_CASC", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TXLO_BUF_CASC As UShort = CUShort(TXLO_BUF_CASC_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TXLO_BUF_CASC", tmp_TXLO_BUF_CASC))
        ' TXLO_BUF_PT_PT2_BG packs into bits 12 to 11, and TXLO_MULT_PT_PT2_BG into bits 10 to 9.
        ' Both masks are 3, so each keeps 0 to 3, and 3 in both gives &H1800 + &H0600 = &H1E00.
        Dim TXLO_BUF_PT_PT2_BG_Variable As FieldInfo = Me.meType.GetField("pvt_TXLO_BUF_PT_PT2_BG", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TXLO_BUF_PT_PT2_BG As UShort = CUShort(TXLO_BUF_PT_PT2_BG_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TXLO_BUF_PT_PT2_BG", tmp_TXLO_BUF_PT_PT2_BG))
        ' TXLO_CH_BIAS takes a three-bit slot at bits 8 to 6, so 0 to 7 pass unchanged while 8 is
        ' written as 0. A value of 7 gives 7 << 6 = 448 (&H1C0).
        Dim TXLO_CH_BIAS_Variable As FieldInfo = Me.meType.GetField("pvt_TXLO_CH_BIAS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TXLO_CH_BIAS As UShort = CUShort(TXLO_CH_BIAS_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TXLO_CH_BIAS", tmp_TXLO_CH_BIAS))
        ' TXLO_CT_4X is read fifth, yet it packs lowest, at bits 2 to 0 with no shift.
        Dim TXLO_CT_4X_Variable As FieldInfo = Me.meType.GetField("pvt_TXLO_CT_4X", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TXLO_CT_4X As UShort = CUShort(TXLO_CT_4X_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TXLO_CT_4X", tmp_TXLO_CT_4X))
        Dim TXLO_MULT_PT_PT2_BG_Variable As FieldInfo = Me.meType.GetField("pvt_TXLO_MULT_PT_PT2_BG", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TXLO_MULT_PT_PT2_BG As UShort = CUShort(TXLO_MULT_PT_PT2_BG_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TXLO_MULT_PT_PT2_BG", tmp_TXLO_MULT_PT_PT2_BG))
        ' TXLO_VGA_CTRL is the last lookup and packs at bits 5 to 3. Because every lookup finishes
        ' before the word is built, a failed lookup never leads to a partial word being written.
        Dim TXLO_VGA_CTRL_Variable As FieldInfo = Me.meType.GetField("pvt_TXLO_VGA_CTRL", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        ' Once this line succeeds, all seven FieldInfo locals are non-Nothing. The packing
        ' expression relies on that when it calls GetValue on each of them again.
        Dim tmp_TXLO_VGA_CTRL As UShort = CUShort(TXLO_VGA_CTRL_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TXLO_VGA_CTRL", tmp_TXLO_VGA_CTRL))

        ' Bit layout, high to low: RSV_TXLO_CT bit 15, TXLO_BUF_CASC 14-13, TXLO_BUF_PT_PT2_BG
        ' 12-11, TXLO_MULT_PT_PT2_BG 10-9, TXLO_CH_BIAS 8-6, TXLO_VGA_CTRL 5-3, TXLO_CT_4X 2-0.
        ' Each value is masked before it is shifted, so the slots cannot overlap. The additions
        ' therefore act as a bitwise OR, and the total never exceeds 65535. For example,
        ' RSV_TXLO_CT = 1 and TXLO_BUF_CASC = 2, with all other fields 0, give &H8000 + &H4000 =
        ' &HC000.
        Dim txloctValue As UShort = CUShort(((CUShort(RSV_TXLO_CT_Variable.GetValue(Me)) And 1US) << 15) +
            ((CUShort(TXLO_BUF_CASC_Variable.GetValue(Me)) And 3US) << 13) +
            ((CUShort(TXLO_BUF_PT_PT2_BG_Variable.GetValue(Me)) And 3US) << 11) +
            ((CUShort(TXLO_MULT_PT_PT2_BG_Variable.GetValue(Me)) And 3US) << 9) +
            ((CUShort(TXLO_CH_BIAS_Variable.GetValue(Me)) And 7US) << 6) +
            ((CUShort(TXLO_VGA_CTRL_Variable.GetValue(Me)) And 7US) << 3) +
            ((CUShort(TXLO_CT_4X_Variable.GetValue(Me)) And 7US) << 0) + 0)
        ' Every Write_ method makes this same call; only the address and the packed word differ.
        Me.WriteRegister(tmpVar, txloctValue, RF_LOAD.IMMEDIATE_LOAD, 255)
        ' The list comes from the first read of each field, and the packed word from a second
        ' GetValue on the same FieldInfo. The two agree unless a field changes between the reads.
        Return ret
    End Function

    ''' <summary>
    ''' Same pattern as Write_TXLO_CT for the REG_TXLO_SPARE_ADDR register, with four fields.
    ''' RSV_TXLO_SPARE alone takes eleven of the sixteen bits.
    ''' </summary>
    Public Overridable Function Write_TXLO_SPARE() As List(Of System.Collections.Generic.KeyValuePair(Of String, UShort))
        ' A call that finishes returns five entries: REGISTER, then RSV_TXLO_SPARE,
        ' TXLO_BIAS_INBUFF, TXLO_MULT_CTUNE and TXLO_VGA_CTUNE, in lookup order.
        Dim ret As New List(Of System.Collections.Generic.KeyValuePair(Of String, UShort))
        ' The Byte narrowing limits the address to 0 to 255, and the list stores it widened to
        ' UShort.
        Dim tmpVar As Byte = CByte(Me.meType.GetProperty("REG_TXLO_SPARE_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("REGISTER", CUShort(tmpVar)))
        ' RSV_TXLO_SPARE is masked with 2047, eleven one-bits, so 0 to 2047 survive, 2048 is
        ' written as 0, and 2050 as 2.
        Dim RSV_TXLO_SPARE_Variable As FieldInfo = Me.meType.GetField("pvt_RSV_TXLO_SPARE", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        ' Shifted left by 5, the largest value, 2047, becomes 65504 (&HFFE0). That leaves bits 4
        ' to 0 for the other three fields.
        Dim tmp_RSV_TXLO_SPARE As UShort = CUShort(RSV_TXLO_SPARE_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("RSV_TXLO_SPARE", tmp_RSV_TXLO_SPARE))
        ' TXLO_BIAS_INBUFF is read second but fills the lowest slot, bits 2 to 0, so values 0 to 7
        ' pass through unshifted.
        Dim TXLO_BIAS_INBUFF_Variable As FieldInfo = Me.meType.GetField("pvt_TXLO_BIAS_INBUFF", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TXLO_BIAS_INBUFF As UShort = CUShort(TXLO_BIAS_INBUFF_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TXLO_BIAS_INBUFF", tmp_TXLO_BIAS_INBUFF))
        ' Only bit 0 of TXLO_MULT_CTUNE is used, placed at bit 4 (16 when set).
        Dim TXLO_MULT_CTUNE_Variable As FieldInfo = Me.meType.GetField("pvt_TXLO_MULT_CTUNE", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TXLO_MULT_CTUNE As UShort = CUShort(TXLO_MULT_CTUNE_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TXLO_MULT_CTUNE", tmp_TXLO_MULT_CTUNE))
        ' Only bit 0 of TXLO_VGA_CTUNE is used, placed at bit 3 (8 when set). So a stored 2
        ' contributes nothing, while the list still shows 2.
        Dim TXLO_VGA_CTUNE_Variable As FieldInfo = Me.meType.GetField("pvt_TXLO_VGA_CTUNE", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TXLO_VGA_CTUNE As UShort = CUShort(TXLO_VGA_CTUNE_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TXLO_VGA_CTUNE", tmp_TXLO_VGA_CTUNE))

        ' Bit layout: RSV_TXLO_SPARE 15-5 (eleven bits), TXLO_MULT_CTUNE bit 4, TXLO_VGA_CTUNE bit
        ' 3, TXLO_BIAS_INBUFF 2-0. For example, TXLO_VGA_CTUNE = 1 and TXLO_BIAS_INBUFF = 5 give 8
        ' + 5 = 13.
        Dim txlospareValue As UShort = CUShort(((CUShort(RSV_TXLO_SPARE_Variable.GetValue(Me)) And 2047US) << 5) +
            ((CUShort(TXLO_MULT_CTUNE_Variable.GetValue(Me)) And 1US) << 4) +
            ((CUShort(TXLO_VGA_CTUNE_Variable.GetValue(Me)) And 1US) << 3) +
            ((CUShort(TXLO_BIAS_INBUFF_Variable.GetValue(Me)) And 7US) << 0) + 0)
        ' With every field at its maximum, the word is &HFFE0 + 16 + 8 + 7 = &HFFFF. All sixteen
        ' bits come from fields on each write.
        Me.WriteRegister(tmpVar, txlospareValue, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return ret
    End Function

    ''' <summary>
    ''' Same pattern as Write_TXLO_CT for the REG_TX_DRV_BIAS_ADDR register, with six fields.
    ''' TX_DRV_BIAS is the only four-bit slot.
    ''' </summary>
    Public Overridable Function Write_TX_DRV_BIAS() As List(Of System.Collections.Generic.KeyValuePair(Of String, UShort))
        ' A call that finishes returns seven entries: REGISTER and six fields, starting with
        ' TX_BIAS.
        Dim ret As New List(Of System.Collections.Generic.KeyValuePair(Of String, UShort))
        Dim tmpVar As Byte = CByte(Me.meType.GetProperty("REG_TX_DRV_BIAS_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("REGISTER", CUShort(tmpVar)))
        ' TX_BIAS is looked up first but lands in the lowest slot, bits 2 to 0, masked with 7.
        Dim TX_BIAS_Variable As FieldInfo = Me.meType.GetField("pvt_TX_BIAS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TX_BIAS As UShort = CUShort(TX_BIAS_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TX_BIAS", tmp_TX_BIAS))
        ' TX_DRV_BIAS keeps four bits (mask 15) at bits 6 to 3, so 0 to 15 survive and 16 is
        ' written as 0. A value of 15 gives 15 << 3 = 120 (&H78).
        Dim TX_DRV_BIAS_Variable As FieldInfo = Me.meType.GetField("pvt_TX_DRV_BIAS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TX_DRV_BIAS As UShort = CUShort(TX_DRV_BIAS_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TX_DRV_BIAS", tmp_TX_DRV_BIAS))
        ' TX_DRV_CASC_BIAS keeps three bits at bits 9 to 7, and 7 << 7 = 896 (&H380).
        Dim TX_DRV_CASC_BIAS_Variable As FieldInfo = Me.meType.GetField("pvt_TX_DRV_CASC_BIAS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TX_DRV_CASC_BIAS As UShort = CUShort(TX_DRV_CASC_BIAS_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TX_DRV_CASC_BIAS", tmp_TX_DRV_CASC_BIAS))
        ' TX_DRV_INTER_MATCH keeps two bits at bits 13 to 12, so 3 gives &H3000.
        Dim TX_DRV_INTER_MATCH_Variable As FieldInfo = Me.meType.GetField("pvt_TX_DRV_INTER_MATCH", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TX_DRV_INTER_MATCH As UShort = CUShort(TX_DRV_INTER_MATCH_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TX_DRV_INTER_MATCH", tmp_TX_DRV_INTER_MATCH))
        ' TX_DRV_IN_MATCH keeps two bits at bits 11 to 10, so 2 gives &H0800.
        Dim TX_DRV_IN_MATCH_Variable As FieldInfo = Me.meType.GetField("pvt_TX_DRV_IN_MATCH", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TX_DRV_IN_MATCH As UShort = CUShort(TX_DRV_IN_MATCH_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TX_DRV_IN_MATCH", tmp_TX_DRV_IN_MATCH))
        ' TX_DRV_PT_PT2_BG takes the top two bits, 15 to 14. A value of 3 gives &HC000, and 4
        ' masks to 0.
        Dim TX_DRV_PT_PT2_BG_Variable As FieldInfo = Me.meType.GetField("pvt_TX_DRV_PT_PT2_BG", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TX_DRV_PT_PT2_BG As UShort = CUShort(TX_DRV_PT_PT2_BG_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TX_DRV_PT_PT2_BG", tmp_TX_DRV_PT_PT2_BG))

        ' Bit layout: TX_DRV_PT_PT2_BG 15-14, TX_DRV_INTER_MATCH 13-12, TX_DRV_IN_MATCH 11-10,
        ' TX_DRV_CASC_BIAS 9-7, TX_DRV_BIAS 6-3 (four bits), TX_BIAS 2-0. For example, TX_DRV_BIAS
        ' = 9 and TX_BIAS = 2 give 72 + 2 = 74 (&H4A).
        Dim txdrvbiasValue As UShort = CUShort(((CUShort(TX_DRV_PT_PT2_BG_Variable.GetValue(Me)) And 3US) << 14) +
            ((CUShort(TX_DRV_INTER_MATCH_Variable.GetValue(Me)) And 3US) << 12) +
            ((CUShort(TX_DRV_IN_MATCH_Variable.GetValue(Me)) And 3US) << 10) +
            ((CUShort(TX_DRV_CASC_BIAS_Variable.GetValue(Me)) And 7US) << 7) +
            ((CUShort(TX_DRV_BIAS_Variable.GetValue(Me)) And 15US) << 3) +
            ((CUShort(TX_BIAS_Variable.GetValue(Me)) And 7US) << 0) + 0)
        ' The slot widths add to 2 + 2 + 2 + 3 + 4 + 3 = 16, so each write sets every bit of the
        ' register from a field. All maxima give &HC000 + &H3000 + &H0C00 + &H0380 + &H0078 + 7 =
        ' &HFFFF.
        Me.WriteRegister(tmpVar, txdrvbiasValue, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return ret
    End Function

    ''' <summary>
    ''' Same pattern as Write_TXLO_CT for the REG_TX_FE_SET_ADDR register, with five fields filling
    ''' all sixteen bits.
    ''' </summary>
    Public Overridable Function Write_TX_FE_SET() As List(Of System.Collections.Generic.KeyValuePair(Of String, UShort))
        ' A call that finishes returns six entries: REGISTER and five fields.
        Dim ret As New List(Of System.Collections.Generic.KeyValuePair(Of String, UShort))
        Dim tmpVar As Byte = CByte(Me.meType.GetProperty("REG_TX_FE_SET_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("REGISTER", CUShort(tmpVar)))
        ' RSV_TX_FE_SET keeps four bits, placed at bits 15 to 12, so 15 gives &HF000.
        Dim RSV_TX_FE_SET_Variable As FieldInfo = Me.meType.GetField("pvt_RSV_TX_FE_SET", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_RSV_TX_FE_SET As UShort = CUShort(RSV_TX_FE_SET_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("RSV_TX_FE_SET", tmp_RSV_TX_FE_SET))
        ' TXVGA1_BIAS keeps four bits in the lowest slot, bits 3 to 0, so 0 to 15 pass through
        ' unshifted.
        Dim TXVGA1_BIAS_Variable As FieldInfo = Me.meType.GetField("pvt_TXVGA1_BIAS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TXVGA1_BIAS As UShort = CUShort(TXVGA1_BIAS_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TXVGA1_BIAS", tmp_TXVGA1_BIAS))
        ' TXVGA2_BIAS keeps three bits at bits 6 to 4, so 5 gives 80 (&H50).
        Dim TXVGA2_BIAS_Variable As FieldInfo = Me.meType.GetField("pvt_TXVGA2_BIAS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TXVGA2_BIAS As UShort = CUShort(TXVGA2_BIAS_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TXVGA2_BIAS", tmp_TXVGA2_BIAS))
        ' Only bit 0 of TXVGA2_PT_PT2 is used, placed at bit 7 (128 when set).
        Dim TXVGA2_PT_PT2_Variable As FieldInfo = Me.meType.GetField("pvt_TXVGA2_PT_PT2", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TXVGA2_PT_PT2 As UShort = CUShort(TXVGA2_PT_PT2_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TXVGA2_PT_PT2", tmp_TXVGA2_PT_PT2))
        ' TX_RFVGA_GAIN is read last, yet it packs second highest, at bits 11 to 8.
        Dim TX_RFVGA_GAIN_Variable As FieldInfo = Me.meType.GetField("pvt_TX_RFVGA_GAIN", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TX_RFVGA_GAIN As UShort = CUShort(TX_RFVGA_GAIN_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TX_RFVGA_GAIN", tmp_TX_RFVGA_GAIN))

        ' Bit layout: RSV_TX_FE_SET 15-12, TX_RFVGA_GAIN 11-8, TXVGA2_PT_PT2 bit 7, TXVGA2_BIAS
        ' 6-4, TXVGA1_BIAS 3-0. A value wider than its slot loses its upper bits without any
        ' error. For example, TX_RFVGA_GAIN = 20 is masked to 4 and contributes &H0400.
        Dim txfesetValue As UShort = CUShort(((CUShort(RSV_TX_FE_SET_Variable.GetValue(Me)) And 15US) << 12) +
            ((CUShort(TX_RFVGA_GAIN_Variable.GetValue(Me)) And 15US) << 8) +
            ((CUShort(TXVGA2_PT_PT2_Variable.GetValue(Me)) And 1US) << 7) +
            ((CUShort(TXVGA2_BIAS_Variable.GetValue(Me)) And 7US) << 4) +
            ((CUShort(TXVGA1_BIAS_Variable.GetValue(Me)) And 15US) << 0) + 0)
        ' The slot widths 4 + 4 + 1 + 3 + 4 add to 16. For example, RSV 0, gain 4, PT_PT2 1,
        ' TXVGA2_BIAS 5 and TXVGA1_BIAS 9 give &H0400 + &H0080 + &H0050 + 9 = &H04D9.
        Me.WriteRegister(tmpVar, txfesetValue, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return ret
    End Function

    ''' <summary>
    ''' Same pattern as Write_TXLO_CT for the REG_TX_IDAC_ADDR register. It has only three fields,
    ''' with TX_DACI taking the low nine bits.
    ''' </summary>
    Public Overridable Function Write_TX_IDAC() As List(Of System.Collections.Generic.KeyValuePair(Of String, UShort))
        ' A call that finishes returns four entries: REGISTER, RSV_TX_IDAC, TX_DACI and
        ' TX_DACI_VCM.
        Dim ret As New List(Of System.Collections.Generic.KeyValuePair(Of String, UShort))
        Dim tmpVar As Byte = CByte(Me.meType.GetProperty("REG_TX_IDAC_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("REGISTER", CUShort(tmpVar)))
        ' RSV_TX_IDAC keeps three bits at bits 15 to 13, so 7 gives &HE000.
        Dim RSV_TX_IDAC_Variable As FieldInfo = Me.meType.GetField("pvt_RSV_TX_IDAC", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_RSV_TX_IDAC As UShort = CUShort(RSV_TX_IDAC_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("RSV_TX_IDAC", tmp_RSV_TX_IDAC))
        ' TX_DACI is masked with 511, so 512 is written as 0 and 600 as 88. The list still reports
        ' the stored value.
        Dim TX_DACI_Variable As FieldInfo = Me.meType.GetField("pvt_TX_DACI", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TX_DACI As UShort = CUShort(TX_DACI_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TX_DACI", tmp_TX_DACI))
        ' TX_DACI_VCM keeps four bits at bits 12 to 9, so 15 gives 15 << 9 = 7680 (&H1E00).
        Dim TX_DACI_VCM_Variable As FieldInfo = Me.meType.GetField("pvt_TX_DACI_VCM", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TX_DACI_VCM As UShort = CUShort(TX_DACI_VCM_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TX_DACI_VCM", tmp_TX_DACI_VCM))

        ' Bit layout: RSV_TX_IDAC 15-13, TX_DACI_VCM 12-9, TX_DACI 8-0 (nine bits, 0 to 511). For
        ' example, TX_DACI_VCM = 6 and TX_DACI = 300 give 3072 + 300 = 3372 (&HD2C).
        Dim txidacValue As UShort = CUShort(((CUShort(RSV_TX_IDAC_Variable.GetValue(Me)) And 7US) << 13) +
            ((CUShort(TX_DACI_VCM_Variable.GetValue(Me)) And 15US) << 9) +
            ((CUShort(TX_DACI_Variable.GetValue(Me)) And 511US) << 0) + 0)
        ' The widths 3 + 4 + 9 add to 16, so every bit comes from a field. The maxima give &HE000
        ' + &H1E00 + &H01FF = &HFFFF.
        Me.WriteRegister(tmpVar, txidacValue, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return ret
    End Function

    ''' <summary>
    ''' Same pattern as Write_TXLO_CT for the REG_TX_LODRV_BIAS_ADDR register, with seven fields of
    ''' two or three bits each.
    ''' </summary>
    Public Overridable Function Write_TX_LODRV_BIAS() As List(Of System.Collections.Generic.KeyValuePair(Of String, UShort))
        ' A call that finishes returns eight entries: REGISTER and seven fields.
        Dim ret As New List(Of System.Collections.Generic.KeyValuePair(Of String, UShort))
        Dim tmpVar As Byte = CByte(Me.meType.GetProperty("REG_TX_LODRV_BIAS_ADDR", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("REGISTER", CUShort(tmpVar)))
        ' RSV_TX_LODRV_BIAS keeps two bits at bits 15 to 14, so 3 gives &HC000.
        Dim RSV_TX_LODRV_BIAS_Variable As FieldInfo = Me.meType.GetField("pvt_RSV_TX_LODRV_BIAS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_RSV_TX_LODRV_BIAS As UShort = CUShort(RSV_TX_LODRV_BIAS_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("RSV_TX_LODRV_BIAS", tmp_RSV_TX_LODRV_BIAS))
        ' TX_LODRV_CTUNEI goes to bits 7 to 6, well below TX_LODRV_CTUNEQ at bits 11 to 10. A
        ' value of 3 gives &H00C0 here and &H0C00 there.
        Dim TX_LODRV_CTUNEI_Variable As FieldInfo = Me.meType.GetField("pvt_TX_LODRV_CTUNEI", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TX_LODRV_CTUNEI As UShort = CUShort(TX_LODRV_CTUNEI_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TX_LODRV_CTUNEI", tmp_TX_LODRV_CTUNEI))
        Dim TX_LODRV_CTUNEQ_Variable As FieldInfo = Me.meType.GetField("pvt_TX_LODRV_CTUNEQ", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TX_LODRV_CTUNEQ As UShort = CUShort(TX_LODRV_CTUNEQ_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TX_LODRV_CTUNEQ", tmp_TX_LODRV_CTUNEQ))
        ' TX_LODRV_IBIAS keeps three bits at bits 2 to 0, and TX_LODRV_QBIAS three bits at bits 5
        ' to 3. IBIAS 5 and QBIAS 5 give 5 + 40 = 45 (&H2D).
        Dim TX_LODRV_IBIAS_Variable As FieldInfo = Me.meType.GetField("pvt_TX_LODRV_IBIAS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TX_LODRV_IBIAS As UShort = CUShort(TX_LODRV_IBIAS_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TX_LODRV_IBIAS", tmp_TX_LODRV_IBIAS))
        Dim TX_LODRV_QBIAS_Variable As FieldInfo = Me.meType.GetField("pvt_TX_LODRV_QBIAS", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TX_LODRV_QBIAS As UShort = CUShort(TX_LODRV_QBIAS_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TX_LODRV_QBIAS", tmp_TX_LODRV_QBIAS))
        ' TX_LODRV_VCASC keeps two bits at bits 9 to 8, so 2 gives &H0200.
        Dim TX_LODRV_VCASC_Variable As FieldInfo = Me.meType.GetField("pvt_TX_LODRV_VCASC", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TX_LODRV_VCASC As UShort = CUShort(TX_LODRV_VCASC_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TX_LODRV_VCASC", tmp_TX_LODRV_VCASC))
        ' TX_LO_PT_PT2_BG keeps two bits at bits 13 to 12, so 1 gives &H1000.
        Dim TX_LO_PT_PT2_BG_Variable As FieldInfo = Me.meType.GetField("pvt_TX_LO_PT_PT2_BG", BindingFlags.IgnoreCase Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim tmp_TX_LO_PT_PT2_BG As UShort = CUShort(TX_LO_PT_PT2_BG_Variable.GetValue(Me))
        ret.Add(New System.Collections.Generic.KeyValuePair(Of String, UShort)("TX_LO_PT_PT2_BG", tmp_TX_LO_PT_PT2_BG))

        ' Bit layout: RSV_TX_LODRV_BIAS 15-14, TX_LO_PT_PT2_BG 13-12, TX_LODRV_CTUNEQ 11-10,
        ' TX_LODRV_VCASC 9-8, TX_LODRV_CTUNEI 7-6, TX_LODRV_QBIAS 5-3, TX_LODRV_IBIAS 2-0. The two
        ' CTUNE slots are not adjacent, because TX_LODRV_VCASC sits between them.
        Dim txlodrvbiasValue As UShort = CUShort(((CUShort(RSV_TX_LODRV_BIAS_Variable.GetValue(Me)) And 3US) << 14) +
            ((CUShort(TX_LO_PT_PT2_BG_Variable.GetValue(Me)) And 3US) << 12) +
            ((CUShort(TX_LODRV_CTUNEQ_Variable.GetValue(Me)) And 3US) << 10) +
            ((CUShort(TX_LODRV_VCASC_Variable.GetValue(Me)) And 3US) << 8) +
            ((CUShort(TX_LODRV_CTUNEI_Variable.GetValue(Me)) And 3US) << 6) +
            ((CUShort(TX_LODRV_QBIAS_Variable.GetValue(Me)) And 7US) << 3) +
            ((CUShort(TX_LODRV_IBIAS_Variable.GetValue(Me)) And 7US) << 0) + 0)
        ' The widths 2 + 2 + 2 + 2 + 2 + 3 + 3 add to 16, so each write replaces the whole
        ' register from the fields.
        Me.WriteRegister(tmpVar, txlodrvbiasValue, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return ret
    End Function

End Class
