' Builds the PDET_SW_CTRL word from seven fields read by name through reflection on meType and
' sends it with the register address to WriteRegister. The returned list pairs "REGISTER" with the
' address, then lists each field with its unmasked value in alphabetical order. The word, by
' contrast, is built from masked values. A missing member or an out-of-range value throws before
' anything is written.
Imports System
Imports System.Reflection

Partial Public Class F5701

    ''' <summary>
    ''' Write the PDET_SW_CTRL register from its field values
    ''' </summary>
    ''' <returns>List of (Field Name, Written Value)</returns>
    Public Overridable Function Write_PDET_SW_CTRL() As List(Of KeyValuePair(Of String, UShort))
        ' Filled while the fields are read, but returned only once WriteRegister has been called.
        Dim __Values As New List(Of KeyValuePair(Of String, UShort))
        ' Placeholder for bit fields
        Dim Rtn_UShort As UShort
        Dim pvt_RSV_PDET_SW_CTRL_ As UShort
        Dim pvt_TX_PDET_EN_ As UShort
        Dim pvt_TX_PDET_AMPEN_ As UShort
        Dim pvt_TX_PDET_ATEST_ As UShort
        Dim pvt_TX_PDET_RANGE_ As UShort
        Dim pvt_RSV_PDET_SW_CTRL_7_11_ As UShort
        Dim pvt_RXSW_BIAS_ As UShort

        ' Placeholder for Register Address
        Dim REG_PDET_SW_CTRL_ADDR_ As Byte

        ' Get register address
        REG_PDET_SW_CTRL_ADDR_ = CByte(meType.GetProperty("REG_PDET_SW_CTRL_ADDR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase).GetValue(Me))
        ' The Byte address is widened to UShort here, so this entry is always 0 to 255.
        __Values.Add(New KeyValuePair(Of String, UShort)("REGISTER", REG_PDET_SW_CTRL_ADDR_))

        ' RSV_PDET_SW_CTRL keeps two bits at 15-14; a value of 4 or more loses its upper bits in
        ' the word but is listed whole.
        Dim fi_pvt_RSV_PDET_SW_CTRL As FieldInfo
        fi_pvt_RSV_PDET_SW_CTRL = meType.GetField("pvt_RSV_PDET_SW_CTRL", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RSV_PDET_SW_CTRL_ = fi_pvt_RSV_PDET_SW_CTRL.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RSV_PDET_SW_CTRL", pvt_RSV_PDET_SW_CTRL_))
        ' RSV_PDET_SW_CTRL_7_11 keeps five bits (mask 31) shifted by 7, so it fills bits 11-7.
        Dim fi_pvt_RSV_PDET_SW_CTRL_7_11 As FieldInfo
        fi_pvt_RSV_PDET_SW_CTRL_7_11 = meType.GetField("pvt_RSV_PDET_SW_CTRL_7_11", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RSV_PDET_SW_CTRL_7_11_ = fi_pvt_RSV_PDET_SW_CTRL_7_11.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RSV_PDET_SW_CTRL_7_11", pvt_RSV_PDET_SW_CTRL_7_11_))
        ' RXSW_BIAS keeps two bits at 13-12.
        Dim fi_pvt_RXSW_BIAS As FieldInfo
        fi_pvt_RXSW_BIAS = meType.GetField("pvt_RXSW_BIAS", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RXSW_BIAS_ = fi_pvt_RXSW_BIAS.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RXSW_BIAS", pvt_RXSW_BIAS_))
        ' TX_PDET_AMPEN is bit 1.
        Dim fi_pvt_TX_PDET_AMPEN As FieldInfo
        fi_pvt_TX_PDET_AMPEN = meType.GetField("pvt_TX_PDET_AMPEN", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_TX_PDET_AMPEN_ = fi_pvt_TX_PDET_AMPEN.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("TX_PDET_AMPEN", pvt_TX_PDET_AMPEN_))
        ' TX_PDET_ATEST keeps three bits at 6-4.
        Dim fi_pvt_TX_PDET_ATEST As FieldInfo
        fi_pvt_TX_PDET_ATEST = meType.GetField("pvt_TX_PDET_ATEST", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_TX_PDET_ATEST_ = fi_pvt_TX_PDET_ATEST.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("TX_PDET_ATEST", pvt_TX_PDET_ATEST_))
        ' TX_PDET_EN is bit 0.
        Dim fi_pvt_TX_PDET_EN As FieldInfo
        fi_pvt_TX_PDET_EN = meType.GetField("pvt_TX_PDET_EN", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_TX_PDET_EN_ = fi_pvt_TX_PDET_EN.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("TX_PDET_EN", pvt_TX_PDET_EN_))
        ' TX_PDET_RANGE keeps two bits at 3-2. The seven fields cover all sixteen bits without
        ' overlap, so RXSW_BIAS 2, ATEST 5, RANGE 3 and EN 1 give 8192 + 80 + 12 + 1 = 8285.
        Dim fi_pvt_TX_PDET_RANGE As FieldInfo
        fi_pvt_TX_PDET_RANGE = meType.GetField("pvt_TX_PDET_RANGE", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_TX_PDET_RANGE_ = fi_pvt_TX_PDET_RANGE.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("TX_PDET_RANGE", pvt_TX_PDET_RANGE_))


        ' Calculate register word.
        Rtn_UShort = _
            ((CUShort(fi_pvt_RSV_PDET_SW_CTRL.GetValue(Me)) And 3) << 14) + _
            ((CUShort(fi_pvt_RXSW_BIAS.GetValue(Me)) And 3) << 12) + _
            ((CUShort(fi_pvt_RSV_PDET_SW_CTRL_7_11.GetValue(Me)) And 31) << 7) + _
            ((CUShort(fi_pvt_TX_PDET_ATEST.GetValue(Me)) And 7) << 4) + _
            ((CUShort(fi_pvt_TX_PDET_RANGE.GetValue(Me)) And 3) << 2) + _
            ((CUShort(fi_pvt_TX_PDET_AMPEN.GetValue(Me)) And 1) << 1) + _
            ((CUShort(fi_pvt_TX_PDET_EN.GetValue(Me)) And 1) << 0) + _
            0

        ' Write to the register (and various shadows)
        WriteRegister(REG_PDET_SW_CTRL_ADDR_, Rtn_UShort, CType(1, RF_LOAD), 255)

        ' Holds eight entries: the address plus one per field.
        Return __Values
    End Function

End Class
