' Builds the PCM_CTRL word from three fields found by name through reflection on meType, sends it
' with the register address to WriteRegister, and returns the address followed by the unmasked
' field values in alphabetical order.
Imports System
Imports System.Reflection

Partial Public Class F5701

    ''' <summary>
    ''' Write the PCM_CTRL register from its field values
    ''' </summary>
    ''' <returns>List of (Field Name, Written Value)</returns>
    Public Overridable Function Write_PCM_CTRL() As List(Of KeyValuePair(Of String, UShort))
        Dim __Values As New List(Of KeyValuePair(Of String, UShort))
        ' Placeholder for bit fields
        Dim Rtn_UShort As UShort
        Dim pvt_PCM_START_ As UShort
        Dim pvt_PCM_CLK_DIV_ As UShort
        Dim pvt_PCM_CH_SEL_ As UShort

        ' Placeholder for Register Address
        Dim REG_PCM_CTRL_ADDR_ As Byte

        ' Get register address
        REG_PCM_CTRL_ADDR_ = CByte(meType.GetProperty("REG_PCM_CTRL_ADDR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase).GetValue(Me))
        ' The address came through CByte, so a stored value outside 0 to 255 throws before any
        ' field is read.
        __Values.Add(New KeyValuePair(Of String, UShort)("REGISTER", REG_PCM_CTRL_ADDR_))

        ' CH_SEL keeps two bits and lands in bits 2-1.
        Dim fi_pvt_PCM_CH_SEL As FieldInfo
        fi_pvt_PCM_CH_SEL = meType.GetField("pvt_PCM_CH_SEL", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_PCM_CH_SEL_ = fi_pvt_PCM_CH_SEL.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("PCM_CH_SEL", pvt_PCM_CH_SEL_))
        ' CLK_DIV keeps four bits at bits 6-3; a value of 16 becomes 0 in the word but still
        ' appears as 16 in the list.
        Dim fi_pvt_PCM_CLK_DIV As FieldInfo
        fi_pvt_PCM_CLK_DIV = meType.GetField("pvt_PCM_CLK_DIV", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_PCM_CLK_DIV_ = fi_pvt_PCM_CLK_DIV.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("PCM_CLK_DIV", pvt_PCM_CLK_DIV_))
        ' START is bit 0, and bits 15-7 of the word are always zero. For example, CLK_DIV 9,
        ' CH_SEL 2 and START 1 give 72 + 4 + 1 = 77.
        Dim fi_pvt_PCM_START As FieldInfo
        fi_pvt_PCM_START = meType.GetField("pvt_PCM_START", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        pvt_PCM_START_ = fi_pvt_PCM_START.GetValue(Me)
        __Values.Add(New KeyValuePair(Of String, UShort)("PCM_START", pvt_PCM_START_))


        ' Calculate register word.
        Rtn_UShort = _
            ((CUShort(fi_pvt_PCM_CLK_DIV.GetValue(Me)) And 15) << 3) + _
            ((CUShort(fi_pvt_PCM_CH_SEL.GetValue(Me)) And 3) << 1) + _
            ((CUShort(fi_pvt_PCM_START.GetValue(Me)) And 1) << 0) + _
            0

        ' Write to the register (and various shadows)
        WriteRegister(REG_PCM_CTRL_ADDR_, Rtn_UShort, CType(1, RF_LOAD), 255)

        ' A failed field lookup throws before WriteRegister, so this list comes back only after a
        ' complete write.
        Return __Values
    End Function

End Class
