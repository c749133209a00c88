' Builds the RXLO_SPARE word from four fields read by name through reflection on meType and sends
' it with the register address to WriteRegister. The returned list pairs "REGISTER" with the
' address, then gives each field's unmasked value in alphabetical order. A failed lookup or
' conversion throws before the write.
Imports System
Imports System.Reflection

Partial Public Class F5701

    ''' <summary>
    ''' Write the RXLO_SPARE register from its field values
    ''' </summary>
    ''' <returns>List of (Field Name, Written Value)</returns>
    Public Overridable Function Write_RXLO_SPARE() As List(Of KeyValuePair(Of String, UShort))
        Dim __Values As New List(Of KeyValuePair(Of String, UShort))
        ' Placeholder for bit fields
        Dim Rtn_UShort As UShort
        Dim pvt_RSV_RXLO_SPARE_ As UShort
        Dim pvt_RXLO_MULT_CTUNE_ As UShort
        Dim pvt_RXLO_VGA_CTUNE_ As UShort
        Dim pvt_RXLO_BIAS_INBUFF_ As UShort

        ' Placeholder for Register Address
        Dim REG_RXLO_SPARE_ADDR_ As Byte

        ' Get register address
        REG_RXLO_SPARE_ADDR_ = CByte(meType.GetProperty("REG_RXLO_SPARE_ADDR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase).GetValue(Me))
        ' The address passed through CByte, so this entry is 0 to 255.
        __Values.Add(New KeyValuePair(Of String, UShort)("REGISTER", REG_RXLO_SPARE_ADDR_))

        ' RSV_RXLO_SPARE keeps eleven bits (mask 2047) at bits 15-5; a value of 2048 becomes 0 in
        ' the word but is listed as 2048.
        Dim fi_pvt_RSV_RXLO_SPARE As FieldInfo
        fi_pvt_RSV_RXLO_SPARE = meType.GetField("pvt_RSV_RXLO_SPARE", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RSV_RXLO_SPARE_ = fi_pvt_RSV_RXLO_SPARE.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RSV_RXLO_SPARE", pvt_RSV_RXLO_SPARE_))
        ' RXLO_BIAS_INBUFF keeps three bits at 2-0.
        Dim fi_pvt_RXLO_BIAS_INBUFF As FieldInfo
        fi_pvt_RXLO_BIAS_INBUFF = meType.GetField("pvt_RXLO_BIAS_INBUFF", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RXLO_BIAS_INBUFF_ = fi_pvt_RXLO_BIAS_INBUFF.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RXLO_BIAS_INBUFF", pvt_RXLO_BIAS_INBUFF_))
        ' RXLO_MULT_CTUNE is bit 4.
        Dim fi_pvt_RXLO_MULT_CTUNE As FieldInfo
        fi_pvt_RXLO_MULT_CTUNE = meType.GetField("pvt_RXLO_MULT_CTUNE", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RXLO_MULT_CTUNE_ = fi_pvt_RXLO_MULT_CTUNE.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RXLO_MULT_CTUNE", pvt_RXLO_MULT_CTUNE_))
        ' RXLO_VGA_CTUNE is bit 3. The four fields fill all sixteen bits, so RSV_RXLO_SPARE 2047
        ' and BIAS_INBUFF 7 give 65504 + 7 = 65511.
        Dim fi_pvt_RXLO_VGA_CTUNE As FieldInfo
        fi_pvt_RXLO_VGA_CTUNE = meType.GetField("pvt_RXLO_VGA_CTUNE", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_RXLO_VGA_CTUNE_ = fi_pvt_RXLO_VGA_CTUNE.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("RXLO_VGA_CTUNE", pvt_RXLO_VGA_CTUNE_))


        ' Calculate register word.
        Rtn_UShort = _
            ((CUShort(fi_pvt_RSV_RXLO_SPARE.GetValue(Me)) And 2047) << 5) + _
            ((CUShort(fi_pvt_RXLO_MULT_CTUNE.GetValue(Me)) And 1) << 4) + _
            ((CUShort(fi_pvt_RXLO_VGA_CTUNE.GetValue(Me)) And 1) << 3) + _
            ((CUShort(fi_pvt_RXLO_BIAS_INBUFF.GetValue(Me)) And 7) << 0) + _
            0

        ' Write to the register (and various shadows)
        WriteRegister(REG_RXLO_SPARE_ADDR_, Rtn_UShort, CType(1, RF_LOAD), 255)

        ' Five entries, returned only after WriteRegister has been called.
        Return __Values
    End Function

End Class
