' Builds the RXLO_CT word from seven fields read by name through reflection on meType and sends it
' with the register address to WriteRegister. The returned list starts with "REGISTER" and the
' address, then gives each field's stored value in alphabetical order. Those values are unmasked,
' while the word holds only each field's masked bits. A missing member, or a value that cannot
' convert to Byte or UShort, throws before anything is written.
Imports System
Imports System.Reflection

Partial Public Class F5701

    ''' <summary>
    ''' Write the RXLO_CT register from its field values
    ''' </summary>
    ''' <returns>List of (Field Name, Written Value)</returns>
    Public Overridable Function Write_RXLO_CT() As List(Of KeyValuePair(Of String, UShort))
        ' Returned after the write, so it reflects the values read for this call only.
        Dim __Values As New List(Of KeyValuePair(Of String, UShort))
        ' Placeholder for bit fields
        Dim Rtn_UShort As UShort
        ' These locals supply only the list entries; the word reads each field again through its
        ' FieldInfo.
        Dim pvt_RSV_RXLO_CT_ As UShort
        Dim pvt_RXLO_CT_4X_ As UShort
        Dim pvt_RXLO_MULT_PT_PT2_BG_ As UShort
        Dim pvt_RXLO_BUF_PT_PT2_BG_ As UShort
        Dim pvt_RXLO_CH_BIAS_ As UShort
        Dim pvt_RXLO_VGA_CTRL_ As UShort
        Dim pvt_RXLO_BUF_CASC_ As UShort

        ' Placeholder for Register Address
        Dim REG_RXLO_CT_ADDR_ As Byte

        ' Get register address
        REG_RXLO_CT_ADDR_ = CByte(meType.GetProperty("REG_RXLO_CT_ADDR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase).GetValue(Me))
        ' The Byte address is widened to UShort for this first entry.
        __Values.Add(New KeyValuePair(Of String, UShort)("REGISTER", REG_RXLO_CT_ADDR_))

        ' RSV_RXLO_CT keeps one bit, at bit 15.
        Dim fi_pvt_RSV_RXLO_CT As FieldInfo
        fi_pvt_RSV_RXLO_CT = meType.GetField("pvt_RSV_RXLO_CT", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RSV_RXLO_CT_ = fi_pvt_RSV_RXLO_CT.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RSV_RXLO_CT", pvt_RSV_RXLO_CT_))
        ' RXLO_BUF_CASC keeps two bits at 14-13.
        Dim fi_pvt_RXLO_BUF_CASC As FieldInfo
        fi_pvt_RXLO_BUF_CASC = meType.GetField("pvt_RXLO_BUF_CASC", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RXLO_BUF_CASC_ = fi_pvt_RXLO_BUF_CASC.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RXLO_BUF_CASC", pvt_RXLO_BUF_CASC_))
        ' RXLO_BUF_PT_PT2_BG keeps two bits at 12-11.
        Dim fi_pvt_RXLO_BUF_PT_PT2_BG As FieldInfo
        fi_pvt_RXLO_BUF_PT_PT2_BG = meType.GetField("pvt_RXLO_BUF_PT_PT2_BG", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RXLO_BUF_PT_PT2_BG_ = fi_pvt_RXLO_BUF_PT_PT2_BG.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RXLO_BUF_PT_PT2_BG", pvt_RXLO_BUF_PT_PT2_BG_))
        ' RXLO_CH_BIAS keeps three bits at 8-6.
        Dim fi_pvt_RXLO_CH_BIAS As FieldInfo
        fi_pvt_RXLO_CH_BIAS = meType.GetField("pvt_RXLO_CH_BIAS", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RXLO_CH_BIAS_ = fi_pvt_RXLO_CH_BIAS.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RXLO_CH_BIAS", pvt_RXLO_CH_BIAS_))
        ' RXLO_CT_4X keeps three bits at 2-0.
        Dim fi_pvt_RXLO_CT_4X As FieldInfo
        fi_pvt_RXLO_CT_4X = meType.GetField("pvt_RXLO_CT_4X", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RXLO_CT_4X_ = fi_pvt_RXLO_CT_4X.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RXLO_CT_4X", pvt_RXLO_CT_4X_))
        ' RXLO_MULT_PT_PT2_BG keeps two bits at 10-9.
        Dim fi_pvt_RXLO_MULT_PT_PT2_BG As FieldInfo
        fi_pvt_RXLO_MULT_PT_PT2_BG = meType.GetField("pvt_RXLO_MULT_PT_PT2_BG", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RXLO_MULT_PT_PT2_BG_ = fi_pvt_RXLO_MULT_PT_PT2_BG.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RXLO_MULT_PT_PT2_BG", pvt_RXLO_MULT_PT_PT2_BG_))
        ' RXLO_VGA_CTRL keeps three bits at 5-3. The seven fields tile all sixteen bits without
        ' overlap, so BUF_CASC 3, CH_BIAS 5 and CT_4X 2 give 24576 + 320 + 2 = 24898.
        Dim fi_pvt_RXLO_VGA_CTRL As FieldInfo
        fi_pvt_RXLO_VGA_CTRL = meType.GetField("pvt_RXLO_VGA_CTRL", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RXLO_VGA_CTRL_ = fi_pvt_RXLO_VGA_CTRL.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RXLO_VGA_CTRL", pvt_RXLO_VGA_CTRL_))


        ' Calculate register word.
        Rtn_UShort = _
            ((CUShort(fi_pvt_RSV_RXLO_CT.GetValue(Me)) And 1) << 15) + _
            ((CUShort(fi_pvt_RXLO_BUF_CASC.GetValue(Me)) And 3) << 13) + _
            ((CUShort(fi_pvt_RXLO_BUF_PT_PT2_BG.GetValue(Me)) And 3) << 11) + _
            ((CUShort(fi_pvt_RXLO_MULT_PT_PT2_BG.GetValue(Me)) And 3) << 9) + _
            ((CUShort(fi_pvt_RXLO_CH_BIAS.GetValue(Me)) And 7) << 6) + _
            ((CUShort(fi_pvt_RXLO_VGA_CTRL.GetValue(Me)) And 7) << 3) + _
            ((CUShort(fi_pvt_RXLO_CT_4X.GetValue(Me)) And 7) << 0) + _
            0

        ' Write to the register (and various shadows)
        WriteRegister(REG_RXLO_CT_ADDR_, Rtn_UShort, CType(1, RF_LOAD), 255)

        ' Eight entries: the address plus one per field.
        Return __Values
    End Function

End Class
