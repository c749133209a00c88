' Packs the ten OTP_CTRL fields into one 16-bit word and passes it, with the register address, to
' WriteRegister. The address property and every field are looked up by name through reflection on
' meType, ignoring case and allowing both public and non-public instance members, so each name
' string must match a member of this class. The returned list starts with "REGISTER" and the
' address, then holds each field name with its stored value in alphabetical order. Those values
' are taken before masking, so a listed value can differ from the bits actually written. Any
' failed lookup or conversion throws before WriteRegister runs, so nothing is sent.
Imports System
Imports System.Reflection

Partial Public Class F5701

    ''' <summary>
    ''' Write the OTP_CTRL register from its field values
    ''' </summary>
    ''' <returns>List of (Field Name, Written Value)</returns>
    Public Overridable Function Write_OTP_CTRL() As List(Of KeyValuePair(Of String, UShort))
        ' The list is returned only after the write, so a caller receives it only when every field
        ' was read and the word was sent.
        Dim __Values As New List(Of KeyValuePair(Of String, UShort))
        ' Placeholder for bit fields
        Dim Rtn_UShort As UShort
        ' These locals feed only the returned list; the word below reads each field again through
        ' its FieldInfo instead of using them.
        Dim pvt_OTP_FSM_START_ As UShort
        Dim pvt_OTP_ECC_DIS_ As UShort
        Dim pvt_OTP_DIN_LATCH_ As UShort
        Dim pvt_OTP_WR_BIT_ As UShort
        Dim pvt_OTP_RW_ADDRESS_ As UShort
        Dim pvt_OTP_PROG_ As UShort
        Dim pvt_OTP_POR_ As UShort
        Dim pvt_OTP_CUR_ As UShort
        Dim pvt_OTP_READ_ As UShort
        Dim pvt_OTP_EN_ As UShort

        ' Placeholder for Register Address
        Dim REG_OTP_CTRL_ADDR_ As Byte

        ' Get register address
        REG_OTP_CTRL_ADDR_ = CByte(meType.GetProperty("REG_OTP_CTRL_ADDR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase).GetValue(Me))
        ' The address came through CByte, so a stored value outside 0 to 255 throws. If no
        ' property has that name, GetProperty returns Nothing and the GetValue call fails.
        __Values.Add(New KeyValuePair(Of String, UShort)("REGISTER", REG_OTP_CTRL_ADDR_))

        ' OTP_CUR is listed unmasked, but only its low two bits reach bits 3-2 of the word; a
        ' value of 5 is listed as 5 yet written as 5 And 3 = 1, contributing 4.
        Dim fi_pvt_OTP_CUR As FieldInfo
        fi_pvt_OTP_CUR = meType.GetField("pvt_OTP_CUR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        ' GetValue returns Object, and converting it to UShort throws for a value outside 0 to
        ' 65535 rather than masking it.
        pvt_OTP_CUR_ = fi_pvt_OTP_CUR.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("OTP_CUR", pvt_OTP_CUR_))
        ' DIN_LATCH keeps one bit, at bit 13.
        Dim fi_pvt_OTP_DIN_LATCH As FieldInfo
        fi_pvt_OTP_DIN_LATCH = meType.GetField("pvt_OTP_DIN_LATCH", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_OTP_DIN_LATCH_ = fi_pvt_OTP_DIN_LATCH.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("OTP_DIN_LATCH", pvt_OTP_DIN_LATCH_))
        ' ECC_DIS keeps one bit, at bit 14.
        Dim fi_pvt_OTP_ECC_DIS As FieldInfo
        fi_pvt_OTP_ECC_DIS = meType.GetField("pvt_OTP_ECC_DIS", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_OTP_ECC_DIS_ = fi_pvt_OTP_ECC_DIS.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("OTP_ECC_DIS", pvt_OTP_ECC_DIS_))
        ' EN is bit 0.
        Dim fi_pvt_OTP_EN As FieldInfo
        fi_pvt_OTP_EN = meType.GetField("pvt_OTP_EN", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_OTP_EN_ = fi_pvt_OTP_EN.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("OTP_EN", pvt_OTP_EN_))
        ' FSM_START takes the top bit 15, so setting only this field gives 32768.
        Dim fi_pvt_OTP_FSM_START As FieldInfo
        fi_pvt_OTP_FSM_START = meType.GetField("pvt_OTP_FSM_START", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_OTP_FSM_START_ = fi_pvt_OTP_FSM_START.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("OTP_FSM_START", pvt_OTP_FSM_START_))
        ' POR is bit 4 and PROG, next, is bit 5.
        Dim fi_pvt_OTP_POR As FieldInfo
        fi_pvt_OTP_POR = meType.GetField("pvt_OTP_POR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_OTP_POR_ = fi_pvt_OTP_POR.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("OTP_POR", pvt_OTP_POR_))
        Dim fi_pvt_OTP_PROG As FieldInfo
        fi_pvt_OTP_PROG = meType.GetField("pvt_OTP_PROG", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_OTP_PROG_ = fi_pvt_OTP_PROG.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("OTP_PROG", pvt_OTP_PROG_))
        ' READ is bit 1.
        Dim fi_pvt_OTP_READ As FieldInfo
        fi_pvt_OTP_READ = meType.GetField("pvt_OTP_READ", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_OTP_READ_ = fi_pvt_OTP_READ.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("OTP_READ", pvt_OTP_READ_))
        ' RW_ADDRESS keeps four bits (mask 15) at bits 9-6; an address of 10 contributes 10 << 6 =
        ' 640.
        Dim fi_pvt_OTP_RW_ADDRESS As FieldInfo
        fi_pvt_OTP_RW_ADDRESS = meType.GetField("pvt_OTP_RW_ADDRESS", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_OTP_RW_ADDRESS_ = fi_pvt_OTP_RW_ADDRESS.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("OTP_RW_ADDRESS", pvt_OTP_RW_ADDRESS_))
        ' WR_BIT keeps three bits (mask 7) at bits 12-10; a value of 5 contributes 5120.
        Dim fi_pvt_OTP_WR_BIT As FieldInfo
        fi_pvt_OTP_WR_BIT = meType.GetField("pvt_OTP_WR_BIT", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_OTP_WR_BIT_ = fi_pvt_OTP_WR_BIT.GetValue(Me)
        ' The ten fields cover all sixteen bits without overlap, so the sum in the word acts as a
        ' bitwise OR and never exceeds 65535; FSM_START 1, RW_ADDRESS 10 and EN 1 give 32768 + 640
        ' + 1 = 33409.
        __Values.Add(New KeyValuePair(Of String, UShort)("OTP_WR_BIT", pvt_OTP_WR_BIT_))


        ' Calculate register word.
        Rtn_UShort = _
            ((CUShort(fi_pvt_OTP_FSM_START.GetValue(Me)) And 1) << 15) + _
            ((CUShort(fi_pvt_OTP_ECC_DIS.GetValue(Me)) And 1) << 14) + _
            ((CUShort(fi_pvt_OTP_DIN_LATCH.GetValue(Me)) And 1) << 13) + _
            ((CUShort(fi_pvt_OTP_WR_BIT.GetValue(Me)) And 7) << 10) + _
            ((CUShort(fi_pvt_OTP_RW_ADDRESS.GetValue(Me)) And 15) << 6) + _
            ((CUShort(fi_pvt_OTP_PROG.GetValue(Me)) And 1) << 5) + _
            ((CUShort(fi_pvt_OTP_POR.GetValue(Me)) And 1) << 4) + _
            ((CUShort(fi_pvt_OTP_CUR.GetValue(Me)) And 3) << 2) + _
            ((CUShort(fi_pvt_OTP_READ.GetValue(Me)) And 1) << 1) + _
            ((CUShort(fi_pvt_OTP_EN.GetValue(Me)) And 1) << 0) + _
            0

        ' Write to the register (and various shadows)
        WriteRegister(REG_OTP_CTRL_ADDR_, Rtn_UShort, CType(1, RF_LOAD), 255)

        ' The list always holds eleven entries: the address and one per field.
        Return __Values
    End Function

End Class
