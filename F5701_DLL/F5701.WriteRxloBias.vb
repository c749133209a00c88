' Builds the RXLO_BIAS word from six fields read by name through reflection on meType and passes
' it with the register address to WriteRegister. The returned list pairs "REGISTER" with the
' address, then gives each field's unmasked value in alphabetical order. The word keeps only each
' field's masked bits. Any failed lookup throws before the write.
Imports System
Imports System.Reflection

Partial Public Class F5701

    ''' <summary>
    ''' Write the RXLO_BIAS register from its field values
    ''' </summary>
    ''' <returns>List of (Field Name, Written Value)</returns>
    Public Overridable Function Write_RXLO_BIAS() As List(Of KeyValuePair(Of String, UShort))
        Dim __Values As New List(Of KeyValuePair(Of String, UShort))
        ' Placeholder for bit fields
        Dim Rtn_UShort As UShort
        Dim pvt_RSV_RXLO_BIAS_ As UShort
        Dim pvt_RXLO_BIAS_4X_ As UShort
        Dim pvt_RXLO_BIAS_2X_ As UShort
        Dim pvt_RXLO_BIAS_BUF_ As UShort
        Dim pvt_RXLO_BIAS_BUF_10G_ As UShort
        Dim pvt_RXLO_VGA_BIAS_ As UShort

        ' Placeholder for Register Address
        Dim REG_RXLO_BIAS_ADDR_ As Byte

        ' Get register address
        REG_RXLO_BIAS_ADDR_ = CByte(meType.GetProperty("REG_RXLO_BIAS_ADDR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase).GetValue(Me))
        ' The address was converted with CByte, so a property value outside 0 to 255 throws before
        ' this point.
        __Values.Add(New KeyValuePair(Of String, UShort)("REGISTER", REG_RXLO_BIAS_ADDR_))

        ' RSV_RXLO_BIAS keeps one bit, at bit 15.
        Dim fi_pvt_RSV_RXLO_BIAS As FieldInfo
        fi_pvt_RSV_RXLO_BIAS = meType.GetField("pvt_RSV_RXLO_BIAS", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RSV_RXLO_BIAS_ = fi_pvt_RSV_RXLO_BIAS.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RSV_RXLO_BIAS", pvt_RSV_RXLO_BIAS_))
        ' RXLO_BIAS_2X keeps three bits at 5-3.
        Dim fi_pvt_RXLO_BIAS_2X As FieldInfo
        fi_pvt_RXLO_BIAS_2X = meType.GetField("pvt_RXLO_BIAS_2X", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RXLO_BIAS_2X_ = fi_pvt_RXLO_BIAS_2X.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RXLO_BIAS_2X", pvt_RXLO_BIAS_2X_))
        ' RXLO_BIAS_4X keeps three bits at 2-0; a value of 9 is listed as 9 but written as 9 And 7
        ' = 1.
        Dim fi_pvt_RXLO_BIAS_4X As FieldInfo
        fi_pvt_RXLO_BIAS_4X = meType.GetField("pvt_RXLO_BIAS_4X", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RXLO_BIAS_4X_ = fi_pvt_RXLO_BIAS_4X.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RXLO_BIAS_4X", pvt_RXLO_BIAS_4X_))
        ' RXLO_BIAS_BUF keeps three bits at 11-9.
        Dim fi_pvt_RXLO_BIAS_BUF As FieldInfo
        fi_pvt_RXLO_BIAS_BUF = meType.GetField("pvt_RXLO_BIAS_BUF", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RXLO_BIAS_BUF_ = fi_pvt_RXLO_BIAS_BUF.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RXLO_BIAS_BUF", pvt_RXLO_BIAS_BUF_))
        ' RXLO_BIAS_BUF_10G keeps three bits at 8-6.
        Dim fi_pvt_RXLO_BIAS_BUF_10G As FieldInfo
        fi_pvt_RXLO_BIAS_BUF_10G = meType.GetField("pvt_RXLO_BIAS_BUF_10G", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RXLO_BIAS_BUF_10G_ = fi_pvt_RXLO_BIAS_BUF_10G.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RXLO_BIAS_BUF_10G", pvt_RXLO_BIAS_BUF_10G_))
        ' RXLO_VGA_BIAS keeps three bits at 14-12. The fields fill all sixteen bits without
        ' overlap, so VGA_BIAS 4, BUF 3 and 4X 9 give 16384 + 1536 + 1 = 17921.
        Dim fi_pvt_RXLO_VGA_BIAS As FieldInfo
        fi_pvt_RXLO_VGA_BIAS = meType.GetField("pvt_RXLO_VGA_BIAS", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RXLO_VGA_BIAS_ = fi_pvt_RXLO_VGA_BIAS.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RXLO_VGA_BIAS", pvt_RXLO_VGA_BIAS_))


        ' Calculate register word.
        Rtn_UShort = _
            ((CUShort(fi_pvt_RSV_RXLO_BIAS.GetValue(Me)) And 1) << 15) + _
            ((CUShort(fi_pvt_RXLO_VGA_BIAS.GetValue(Me)) And 7) << 12) + _
            ((CUShort(fi_pvt_RXLO_BIAS_BUF.GetValue(Me)) And 7) << 9) + _
            ((CUShort(fi_pvt_RXLO_BIAS_BUF_10G.GetValue(Me)) And 7) << 6) + _
            ((CUShort(fi_pvt_RXLO_BIAS_2X.GetValue(Me)) And 7) << 3) + _
            ((CUShort(fi_pvt_RXLO_BIAS_4X.GetValue(Me)) And 7) << 0) + _
            0

        ' Write to the register (and various shadows)
        WriteRegister(REG_RXLO_BIAS_ADDR_, Rtn_UShort, CType(1, RF_LOAD), 255)

        ' Seven entries, returned only after WriteRegister has been called.
        Return __Values
    End Function

End Class
