Imports System.Reflection


Partial Public Class F5701
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Writes the enable register from the sixteen *_EN fields. It returns the register address
    ''' followed by the field values it read.
    ''' </summary>
    Public Overridable Function Write_TRX_ENABLE() As List(Of KeyValuePair(Of String, UShort))

        ' currentValues gains one entry per value read, so a call that finishes returns seventeen
        ' entries: the address, then the sixteen flags. Keys are plain strings in a List, so
        ' nothing enforces uniqueness. Each name appears once only because each Add below is
        ' written once.
        Dim currentValues As New List(Of KeyValuePair(Of String, UShort))

        ' The address comes from a property looked up by name, matched case-insensitively. If the
        ' property is missing, GetValue is called on Nothing and throws. If its value is above
        ' 255, CByte throws OverflowException.
        Dim _REG_TRX_ENABLE_ADDR As Byte = CByte(meType.GetProperty("REG_TRX_ENABLE_ADDR", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase). _
            GetValue(Me))

        ' The list always starts with the "REGISTER" entry. The fields follow in ordinal order of
        ' their names, from RXVGA1_EN to TX_PA_EN, not in bit order. Callers that read entries by
        ' position depend on this order.
        currentValues.Add(New KeyValuePair(Of String, UShort)("REGISTER", _REG_TRX_ENABLE_ADDR))


        ' The string passed to GetField decides which field is read. The FieldInfo locals in this
        ' method are named after other fields, so when editing, go by the string and not by the
        ' local's name.
        Dim tmpTX_BIAS_EN = meType.GetField("pvt_RXVGA1_EN", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        ' Renaming a pvt_ field without updating its lookup string makes GetField return Nothing,
        ' and this line then throws NullReferenceException at run time. The compiler does not
        ' catch it.
        Dim _RXVGA1_EN As UShort = CType(tmpTX_BIAS_EN.GetValue(Me), UShort)
        ' The key is the field name without its pvt_ prefix, spelled as typed here. Because the
        ' lookup ignores case, the key keeps this casing even when the declared field is cased
        ' differently. Callers should match on these exact strings.
        currentValues.Add(New KeyValuePair(Of String, UShort)("RXVGA1_EN", _RXVGA1_EN))

        ' Each block repeats the same three steps: find the field by string, convert its boxed
        ' value to UShort, and append it to the list. The flags include Instance but not Static,
        ' so a Shared field with this name is not matched, and GetField returns Nothing.
        Dim tmpTX_PA_EN = meType.GetField("pvt_RXVGA2_EN", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        ' The converted value stays in _RXVGA2_EN for the packing step further down, where it
        ' lands in bit 1. The list entry and the packed bit both come from this single read, so
        ' they always agree apart from masking.
        Dim _RXVGA2_EN As UShort = CType(tmpTX_PA_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("RXVGA2_EN", _RXVGA2_EN))

        ' pvt_RXVGA_BIAS_EN is read third, and its low bit goes to bit 2 of the written word
        ' (value 4 when set).
        Dim tmpTX_DRV_EN = meType.GetField("pvt_RXVGA_BIAS_EN", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        ' Converting from Object goes through the Visual Basic runtime conversion. A stored value
        ' that is negative or above 65535 throws OverflowException here, before the register is
        ' touched.
        Dim _RXVGA_BIAS_EN As UShort = CType(tmpTX_DRV_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("RXVGA_BIAS_EN", _RXVGA_BIAS_EN))

        ' pvt_RX_BIAS_EN is read fourth but packs at bit 7, the top bit of the low byte (value 128
        ' when set).
        Dim tmpTX_MXR_EN = meType.GetField("pvt_RX_BIAS_EN", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _RX_BIAS_EN As UShort = CType(tmpTX_MXR_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("RX_BIAS_EN", _RX_BIAS_EN))

        ' pvt_RX_LNA1_EN is read fifth and packs at bit 6 (value 64 when set).
        Dim tmpTX_LO_DRV_EN = meType.GetField("pvt_RX_LNA1_EN", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _RX_LNA1_EN As UShort = CType(tmpTX_LO_DRV_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("RX_LNA1_EN", _RX_LNA1_EN))

        ' pvt_RX_LNA2_EN packs at bit 5 (value 32). Like every other flag here, it is read once
        ' and then used for both the list and the word.
        Dim tmpTXVGA_BIAS_EN = meType.GetField("pvt_RX_LNA2_EN", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _RX_LNA2_EN As UShort = CType(tmpTXVGA_BIAS_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("RX_LNA2_EN", _RX_LNA2_EN))

        ' Name order puts pvt_RX_LO_DRV_EN before pvt_RX_MXR_EN, yet it sits below it in the word,
        ' at bit 3 against bit 4. The reading order says nothing about bit positions.
        Dim tmpTXVGA2_EN = meType.GetField("pvt_RX_LO_DRV_EN", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _RX_LO_DRV_EN As UShort = CType(tmpTXVGA2_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("RX_LO_DRV_EN", _RX_LO_DRV_EN))

        ' pvt_RX_MXR_EN packs at bit 4 (value 16 when set).
        Dim tmpTXVGA1_EN = meType.GetField("pvt_RX_MXR_EN", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _RX_MXR_EN As UShort = CType(tmpTXVGA1_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("RX_MXR_EN", _RX_MXR_EN))

        ' The TX-side flags start here, and they all pack into the high byte, bits 8 to 15.
        ' pvt_TXVGA1_EN takes bit 8, the lowest of them.
        Dim tmpRX_BIAS_EN = meType.GetField("pvt_TXVGA1_EN", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _TXVGA1_EN As UShort = CType(tmpRX_BIAS_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("TXVGA1_EN", _TXVGA1_EN))

        ' pvt_TXVGA2_EN packs at bit 9 (value 512 when set).
        Dim tmpRX_LNA1_EN = meType.GetField("pvt_TXVGA2_EN", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _TXVGA2_EN As UShort = CType(tmpRX_LNA1_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("TXVGA2_EN", _TXVGA2_EN))

        ' pvt_TXVGA_BIAS_EN packs at bit 10 (value 1024 when set).
        Dim tmpRX_LNA2_EN = meType.GetField("pvt_TXVGA_BIAS_EN", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _TXVGA_BIAS_EN As UShort = CType(tmpRX_LNA2_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("TXVGA_BIAS_EN", _TXVGA_BIAS_EN))

        ' pvt_TX_BIAS_EN is the only flag that reaches bit 15. The written word is therefore
        ' &H8000 or above exactly when this field holds an odd value.
        Dim tmpRX_MXR_EN = meType.GetField("pvt_TX_BIAS_EN", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _TX_BIAS_EN As UShort = CType(tmpRX_MXR_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("TX_BIAS_EN", _TX_BIAS_EN))

        ' pvt_TX_DRV_EN packs at bit 13 (value 8192 when set).
        Dim tmpRX_LO_DRV_EN = meType.GetField("pvt_TX_DRV_EN", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _TX_DRV_EN As UShort = CType(tmpRX_LO_DRV_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("TX_DRV_EN", _TX_DRV_EN))

        ' pvt_TX_LO_DRV_EN packs at bit 11, below TX_MXR_EN at bit 12, even though it is read
        ' first.
        Dim tmpTX_MXR_EN_ = meType.GetField("pvt_TX_LO_DRV_EN", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _TX_LO_DRV_EN As UShort = CType(tmpTX_MXR_EN_.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("TX_LO_DRV_EN", _TX_LO_DRV_EN))

        ' pvt_TX_MXR_EN packs at bit 12 (value 4096 when set).
        Dim tmpTXVGA_BIAS_EN_ = meType.GetField("pvt_TX_MXR_EN", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _TX_MXR_EN As UShort = CType(tmpTXVGA_BIAS_EN_.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("TX_MXR_EN", _TX_MXR_EN))

        ' pvt_TX_PA_EN is the last lookup. Once it succeeds, all sixteen values are held in
        ' locals, and no further reflection runs before the write.
        Dim tmpTXVGA1_EN_ = meType.GetField("pvt_TX_PA_EN", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _TX_PA_EN As UShort = CType(tmpTXVGA1_EN_.GetValue(Me), UShort)
        ' After this Add the list is complete. Nothing later in the method adds to it or changes
        ' it.
        currentValues.Add(New KeyValuePair(Of String, UShort)("TX_PA_EN", _TX_PA_EN))

        'No R/M/W Required... Do simple Write...

        Dim out_tmpTX_BIAS_EN As UShort = CUShort((_TX_BIAS_EN And CUShort(1)) << 15)
        ' Each flag is masked to bit 0 before shifting, so the sixteen terms never overlap and the
        ' sum below equals a bitwise Or. A field holding 2 contributes 0 to the word, yet the list
        ' still reports 2.
        Dim out_tmpTX_PA_EN As UShort = CUShort((_TX_PA_EN And CUShort(1)) << 14)
        ' When TX_DRV_EN is set, this term is 1 << 13 = 8192 (&H2000). A field holding 0 or any
        ' even number gives 0.
        Dim out_tmpTX_DRV_EN As UShort = CUShort((_TX_DRV_EN And CUShort(1)) << 13)
        ' When TX_MXR_EN is set, this term is &H1000 (4096).
        Dim out_tmpTX_MXR_EN_ As UShort = CUShort((_TX_MXR_EN And CUShort(1)) << 12)
        ' When TX_LO_DRV_EN is set, this term is &H0800 (2048).
        Dim out_tmpTX_LO_DRV_EN As UShort = CUShort((_TX_LO_DRV_EN And CUShort(1)) << 11)
        ' When TXVGA_BIAS_EN is set, this term is &H0400. With TX_MXR_EN also set, the two terms
        ' together give &H1000 + &H0400 = &H1400.
        Dim out_tmpTXVGA_BIAS_EN As UShort = CUShort((_TXVGA_BIAS_EN And CUShort(1)) << 10)
        Dim out_tmpTXVGA2_EN As UShort = CUShort((_TXVGA2_EN And CUShort(1)) << 9)
        ' TXVGA1_EN at bit 8 is the lowest bit of the high byte, with value &H0100 (256). Setting
        ' all eight TX-side flags gives &HFF00.
        Dim out_tmpTXVGA1_EN As UShort = CUShort((_TXVGA1_EN And CUShort(1)) << 8)
        ' RX_BIAS_EN at bit 7 gives &H0080 (128). A field holding 3 masks to 1 and still gives
        ' 128.
        Dim out_tmpRX_BIAS_EN As UShort = CUShort((_RX_BIAS_EN And CUShort(1)) << 7)
        Dim out_tmpRX_LNA1_EN As UShort = CUShort((_RX_LNA1_EN And CUShort(1)) << 6)
        Dim out_tmpRX_LNA2_EN As UShort = CUShort((_RX_LNA2_EN And CUShort(1)) << 5)
        Dim out_tmpRX_MXR_EN As UShort = CUShort((_RX_MXR_EN And CUShort(1)) << 4)
        ' RX_LO_DRV_EN at bit 3 gives 8. With RX_MXR_EN also set, the two terms give 8 + 16 = 24
        ' (&H18).
        Dim out_tmpRX_LO_DRV_EN As UShort = CUShort((_RX_LO_DRV_EN And CUShort(1)) << 3)
        Dim out_tmpRXVGA_BIAS_EN As UShort = CUShort((_RXVGA_BIAS_EN And CUShort(1)) << 2)
        Dim out_tmpRXVGA2_EN As UShort = CUShort((_RXVGA2_EN And CUShort(1)) << 1)
        ' A shift of 0 leaves RXVGA1_EN at bit 0, so this term is just the field's low bit, 0 or
        ' 1. All eight RX-side flags set give &H00FF.
        Dim out_tmpRXVGA1_EN As UShort = CUShort((_RXVGA1_EN And CUShort(1)) << 0)

        ' From high bit to low: TX_BIAS_EN at 15, TX_PA_EN 14, TX_DRV_EN 13, TX_MXR_EN 12,
        ' TX_LO_DRV_EN 11, TXVGA_BIAS_EN 10, TXVGA2_EN 9, TXVGA1_EN 8, RX_BIAS_EN 7, RX_LNA1_EN 6,
        ' RX_LNA2_EN 5, RX_MXR_EN 4, RX_LO_DRV_EN 3, RXVGA_BIAS_EN 2, RXVGA2_EN 1 and RXVGA1_EN 0.
        ' Example: TX_BIAS_EN = 1 and RXVGA1_EN = 1 with all others 0 gives &H8000 + &H0001 =
        ' &H8001.
        Dim wr_TRX_ENABLE As UShort = CUShort( _
            out_tmpTX_BIAS_EN _
            + out_tmpTX_PA_EN _
            + out_tmpTX_DRV_EN _
            + out_tmpTX_MXR_EN_ _
            + out_tmpTX_LO_DRV_EN _
            + out_tmpTXVGA_BIAS_EN _
            + out_tmpTXVGA2_EN _
            + out_tmpTXVGA1_EN _
            + out_tmpRX_BIAS_EN _
            + out_tmpRX_LNA1_EN _
            + out_tmpRX_LNA2_EN _
            + out_tmpRX_MXR_EN _
            + out_tmpRX_LO_DRV_EN _
            + out_tmpRXVGA_BIAS_EN _
            + out_tmpRXVGA2_EN _
            + out_tmpRXVGA1_EN _
            + 0)
        ' The write happens only after every lookup has succeeded, so a failed lookup throws
        ' before anything reaches the device.
        WriteRegister(_REG_TRX_ENABLE_ADDR, wr_TRX_ENABLE, RF_LOAD.IMMEDIATE_LOAD, &HFF)


        ' The returned values are the raw field contents before masking, so they can differ from
        ' the bits actually written.
        Return currentValues

    End Function


    ''' <summary>
    ''' Same pattern as Write_TRX_ENABLE, using the *_WU fields.
    ''' </summary>
    Public Overridable Function Write_TRX_WARMUP() As List(Of KeyValuePair(Of String, UShort))

        ' The result has the same seventeen-entry shape as Write_TRX_ENABLE: the address first,
        ' then sixteen warm-up flags. Their keys carry the _WU suffix instead of _EN.
        Dim currentValues As New List(Of KeyValuePair(Of String, UShort))

        ' The warm-up address comes from its own property, separate from the enable address.
        ' Nothing here compares the two, so the code does not require them to differ.
        Dim _REG_TRX_WARMUP_ADDR As Byte = CByte(meType.GetProperty("REG_TRX_WARMUP_ADDR", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase). _
            GetValue(Me))

        ' The Byte address widens to UShort for the list, so the REGISTER value always lies
        ' between 0 and 255.
        currentValues.Add(New KeyValuePair(Of String, UShort)("REGISTER", _REG_TRX_WARMUP_ADDR))


        ' As in Write_TRX_ENABLE, the lookup string decides the field read, not the local's name.
        Dim tmpTX_BIAS_EN = meType.GetField("pvt_RXVGA1_WU", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        ' pvt_RXVGA1_WU ends up at bit 0 of the warm-up word.
        Dim _RXVGA1_WU As UShort = CType(tmpTX_BIAS_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("RXVGA1_WU", _RXVGA1_WU))

        Dim tmpTX_PA_EN = meType.GetField("pvt_RXVGA2_WU", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _RXVGA2_WU As UShort = CType(tmpTX_PA_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("RXVGA2_WU", _RXVGA2_WU))

        Dim tmpTX_DRV_EN = meType.GetField("pvt_RXVGA_BIAS_WU", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _RXVGA_BIAS_WU As UShort = CType(tmpTX_DRV_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("RXVGA_BIAS_WU", _RXVGA_BIAS_WU))

        Dim tmpTX_MXR_EN = meType.GetField("pvt_RX_BIAS_WU", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        ' pvt_RX_BIAS_WU ends up at bit 7, the top of the low byte.
        Dim _RX_BIAS_WU As UShort = CType(tmpTX_MXR_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("RX_BIAS_WU", _RX_BIAS_WU))

        Dim tmpTX_LO_DRV_EN = meType.GetField("pvt_RX_LNA1_WU", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _RX_LNA1_WU As UShort = CType(tmpTX_LO_DRV_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("RX_LNA1_WU", _RX_LNA1_WU))

        Dim tmpTXVGA_BIAS_EN = meType.GetField("pvt_RX_LNA2_WU", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _RX_LNA2_WU As UShort = CType(tmpTXVGA_BIAS_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("RX_LNA2_WU", _RX_LNA2_WU))

        Dim tmpTXVGA2_EN = meType.GetField("pvt_RX_LO_DRV_WU", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _RX_LO_DRV_WU As UShort = CType(tmpTXVGA2_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("RX_LO_DRV_WU", _RX_LO_DRV_WU))

        Dim tmpTXVGA1_EN = meType.GetField("pvt_RX_MXR_WU", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _RX_MXR_WU As UShort = CType(tmpTXVGA1_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("RX_MXR_WU", _RX_MXR_WU))

        Dim tmpRX_BIAS_EN = meType.GetField("pvt_TXVGA1_WU", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        ' pvt_TXVGA1_WU is the first TX-side warm-up flag read, and it packs at bit 8.
        Dim _TXVGA1_WU As UShort = CType(tmpRX_BIAS_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("TXVGA1_WU", _TXVGA1_WU))

        Dim tmpRX_LNA1_EN = meType.GetField("pvt_TXVGA2_WU", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _TXVGA2_WU As UShort = CType(tmpRX_LNA1_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("TXVGA2_WU", _TXVGA2_WU))

        Dim tmpRX_LNA2_EN = meType.GetField("pvt_TXVGA_BIAS_WU", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _TXVGA_BIAS_WU As UShort = CType(tmpRX_LNA2_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("TXVGA_BIAS_WU", _TXVGA_BIAS_WU))

        Dim tmpRX_MXR_EN = meType.GetField("pvt_TX_BIAS_WU", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        ' pvt_TX_BIAS_WU alone sets bit 15 of the warm-up word.
        Dim _TX_BIAS_WU As UShort = CType(tmpRX_MXR_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("TX_BIAS_WU", _TX_BIAS_WU))

        Dim tmpRX_LO_DRV_EN = meType.GetField("pvt_TX_DRV_WU", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _TX_DRV_WU As UShort = CType(tmpRX_LO_DRV_EN.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("TX_DRV_WU", _TX_DRV_WU))

        Dim tmpTX_MXR_EN_ = meType.GetField("pvt_TX_LO_DRV_WU", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _TX_LO_DRV_WU As UShort = CType(tmpTX_MXR_EN_.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("TX_LO_DRV_WU", _TX_LO_DRV_WU))

        Dim tmpTXVGA_BIAS_EN_ = meType.GetField("pvt_TX_MXR_WU", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        Dim _TX_MXR_WU As UShort = CType(tmpTXVGA_BIAS_EN_.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("TX_MXR_WU", _TX_MXR_WU))

        Dim tmpTXVGA1_EN_ = meType.GetField("pvt_TX_PA_WU", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        ' This is the last of the sixteen lookups. An exception in any of them leaves the warm-up
        ' register unwritten.
        Dim _TX_PA_WU As UShort = CType(tmpTXVGA1_EN_.GetValue(Me), UShort)
        currentValues.Add(New KeyValuePair(Of String, UShort)("TX_PA_WU", _TX_PA_WU))

        'No R/M/W Required... Do simple Write...

        Dim out_tmpTX_BIAS_WU As UShort = CUShort((_TX_BIAS_WU And CUShort(1)) << 15)
        ' Each warm-up flag is masked to bit 0 before shifting, so the terms never overlap and the
        ' sum equals a bitwise Or.
        Dim out_tmpTX_PA_WU As UShort = CUShort((_TX_PA_WU And CUShort(1)) << 14)
        ' When TX_DRV_WU is set, this term adds &H2000.
        Dim out_tmpTX_DRV_WU As UShort = CUShort((_TX_DRV_WU And CUShort(1)) << 13)
        Dim out_tmpTX_MXR_WU As UShort = CUShort((_TX_MXR_WU And CUShort(1)) << 12)
        Dim out_tmpTX_LO_DRV_WU As UShort = CUShort((_TX_LO_DRV_WU And CUShort(1)) << 11)
        Dim out_tmpTXVGA_BIAS_WU As UShort = CUShort((_TXVGA_BIAS_WU And CUShort(1)) << 10)
        Dim out_tmpTXVGA2_WU As UShort = CUShort((_TXVGA2_WU And CUShort(1)) << 9)
        ' Setting all eight TX-side warm-up flags (bits 8 to 15) gives &HFF00, and setting all
        ' eight RX-side flags gives &H00FF.
        Dim out_tmpTXVGA1_WU As UShort = CUShort((_TXVGA1_WU And CUShort(1)) << 8)
        Dim out_tmpRX_BIAS_WU As UShort = CUShort((_RX_BIAS_WU And CUShort(1)) << 7)
        Dim out_tmpRX_LNA1_WU As UShort = CUShort((_RX_LNA1_WU And CUShort(1)) << 6)
        Dim out_tmpRX_LNA2_WU As UShort = CUShort((_RX_LNA2_WU And CUShort(1)) << 5)
        Dim out_tmpRX_MXR_WU As UShort = CUShort((_RX_MXR_WU And CUShort(1)) << 4)
        Dim out_tmpRX_LO_DRV_WU As UShort = CUShort((_RX_LO_DRV_WU And CUShort(1)) << 3)
        Dim out_tmpRXVGA_BIAS_WU As UShort = CUShort((_RXVGA_BIAS_WU And CUShort(1)) << 2)
        Dim out_tmpRXVGA2_WU As UShort = CUShort((_RXVGA2_WU And CUShort(1)) << 1)
        ' With every flag set, the sum reaches &HFF00 + &H00FF = &HFFFF = 65535, the largest
        ' UShort. The final CUShort therefore never overflows.
        Dim out_tmpRXVGA1_WU As UShort = CUShort((_RXVGA1_WU And CUShort(1)) << 0)

        ' Bit positions match the enable register: TX_BIAS_WU at 15 down to RXVGA1_WU at 0.
        Dim wr_TRX_WARMUP As UShort = CUShort( _
            out_tmpTX_BIAS_WU _
            + out_tmpTX_PA_WU _
            + out_tmpTX_DRV_WU _
            + out_tmpTX_MXR_WU _
            + out_tmpTX_LO_DRV_WU _
            + out_tmpTXVGA_BIAS_WU _
            + out_tmpTXVGA2_WU _
            + out_tmpTXVGA1_WU _
            + out_tmpRX_BIAS_WU _
            + out_tmpRX_LNA1_WU _
            + out_tmpRX_LNA2_WU _
            + out_tmpRX_MXR_WU _
            + out_tmpRX_LO_DRV_WU _
            + out_tmpRXVGA_BIAS_WU _
            + out_tmpRXVGA2_WU _
            + out_tmpRXVGA1_WU _
            + 0)
        ' The call has the same shape as the enable write, with IMMEDIATE_LOAD and &HFF. Only the
        ' address and the word differ.
        WriteRegister(_REG_TRX_WARMUP_ADDR, wr_TRX_WARMUP, RF_LOAD.IMMEDIATE_LOAD, &HFF)


        ' As with the enable register, the list holds unmasked field values.
        Return currentValues

    End Function


    ''' <summary>
    ''' Writes the TX LO bias register from one 1-bit field and five 3-bit fields. It returns the
    ''' address and field values in the same format as Write_TRX_ENABLE.
    ''' </summary>
    Public Overridable Function Write_TXLO_BIAS() As List(Of KeyValuePair(Of String, UShort))

        ' CRV does the job currentValues does in the two methods above. A call that finishes
        ' returns seven entries: the address and six fields.
        Dim CRV As New List(Of KeyValuePair(Of String, UShort))

        ' The address is read from REG_TXLO_BIAS_ADDR with the same lookup and Byte narrowing as
        ' the other address properties.
        Dim _REG_TXLO_BIAS_ADDR As Byte = CByte(meType.GetProperty("REG_TXLO_BIAS_ADDR", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase). _
            GetValue(Me))

        ' After "REGISTER", entries follow ordinal name order: RSV_TXLO_BIAS, TXLO_BIAS_2X,
        ' TXLO_BIAS_4X, TXLO_BIAS_BUF, TXLO_BIAS_BUF_10G, TXLO_BIAS_VGA.
        CRV.Add(New KeyValuePair(Of String, UShort)("REGISTER", _REG_TXLO_BIAS_ADDR))


        ' In this method each FieldInfo local is named after the field its string looks up.
        Dim tmpRSV_TXLO_BIAS = meType.GetField("pvt_RSV_TXLO_BIAS", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        ' Only bit 0 of RSV_TXLO_BIAS is used in packing, placed at bit 15.
        Dim _RSV_TXLO_BIAS As UShort = CType(tmpRSV_TXLO_BIAS.GetValue(Me), UShort)
        CRV.Add(New KeyValuePair(Of String, UShort)("RSV_TXLO_BIAS", _RSV_TXLO_BIAS))

        Dim tmpTXLO_BIAS_2X = meType.GetField("pvt_TXLO_BIAS_2X", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        ' TXLO_BIAS_2X is read second but packs near the bottom, at bits 5 to 3.
        Dim _TXLO_BIAS_2X As UShort = CType(tmpTXLO_BIAS_2X.GetValue(Me), UShort)
        CRV.Add(New KeyValuePair(Of String, UShort)("TXLO_BIAS_2X", _TXLO_BIAS_2X))

        Dim tmpTXLO_BIAS_4X = meType.GetField("pvt_TXLO_BIAS_4X", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        ' TXLO_BIAS_4X packs into the lowest slot, bits 2 to 0, with no shift.
        Dim _TXLO_BIAS_4X As UShort = CType(tmpTXLO_BIAS_4X.GetValue(Me), UShort)
        CRV.Add(New KeyValuePair(Of String, UShort)("TXLO_BIAS_4X", _TXLO_BIAS_4X))

        Dim tmpTXLO_BIAS_BUF = meType.GetField("pvt_TXLO_BIAS_BUF", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        ' TXLO_BIAS_BUF packs into bits 11 to 9.
        Dim _TXLO_BIAS_BUF As UShort = CType(tmpTXLO_BIAS_BUF.GetValue(Me), UShort)
        CRV.Add(New KeyValuePair(Of String, UShort)("TXLO_BIAS_BUF", _TXLO_BIAS_BUF))

        Dim tmpTXLO_BIAS_BUF_10G = meType.GetField("pvt_TXLO_BIAS_BUF_10G", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        ' TXLO_BIAS_BUF_10G is read after BUF but sits below it, at bits 8 to 6.
        Dim _TXLO_BIAS_BUF_10G As UShort = CType(tmpTXLO_BIAS_BUF_10G.GetValue(Me), UShort)
        CRV.Add(New KeyValuePair(Of String, UShort)("TXLO_BIAS_BUF_10G", _TXLO_BIAS_BUF_10G))

        Dim tmpTXLO_BIAS_VGA = meType.GetField("pvt_TXLO_BIAS_VGA", _
            BindingFlags.Instance Or _
            BindingFlags.Public Or _
            BindingFlags.NonPublic Or _
            BindingFlags.IgnoreCase)
        ' TXLO_BIAS_VGA is read last, yet it packs highest of the three-bit slots, at bits 14 to
        ' 12.
        Dim _TXLO_BIAS_VGA As UShort = CType(tmpTXLO_BIAS_VGA.GetValue(Me), UShort)
        CRV.Add(New KeyValuePair(Of String, UShort)("TXLO_BIAS_VGA", _TXLO_BIAS_VGA))

        ' RSV_TXLO_BIAS keeps only bit 0. The other five fields are masked with 7, which limits
        ' each to 0..7. A field holding 9 is written as 1 but reported as 9.
        Dim out_tmpRSV_TXLO_BIAS As UShort = CUShort((_RSV_TXLO_BIAS And CUShort(1)) << 15)
        ' The largest VGA value, 7, gives 7 << 12 = &H7000. Adding RSV at &H8000 fills the top
        ' nibble, &HF000.
        Dim out_tmpTXLO_BIAS_VGA As UShort = CUShort((_TXLO_BIAS_VGA And CUShort(7)) << 12)
        ' BUF at its maximum of 7 gives 7 << 9 = &H0E00.
        Dim out_tmpTXLO_BIAS_BUF As UShort = CUShort((_TXLO_BIAS_BUF And CUShort(7)) << 9)
        ' BUF_10G at 7 gives 7 << 6 = &H01C0.
        Dim out_tmpTXLO_BIAS_BUF_10G As UShort = CUShort((_TXLO_BIAS_BUF_10G And CUShort(7)) << 6)
        ' 2X at 7 gives 7 << 3 = &H0038.
        Dim out_tmpTXLO_BIAS_2X As UShort = CUShort((_TXLO_BIAS_2X And CUShort(7)) << 3)
        ' 4X at 7 gives 7. With every slot at its maximum, the sum is &HF000 + &H0E00 + &H01C0 +
        ' &H0038 + 7 = &HFFFF, so the CUShort below cannot overflow.
        Dim out_tmpTXLO_BIAS_4X As UShort = CUShort((_TXLO_BIAS_4X And CUShort(7)) << 0)
        ' Layout: bit 15 RSV_TXLO_BIAS, 14-12 VGA, 11-9 BUF, 8-6 BUF_10G, 5-3 2X and 2-0 4X. All
        ' sixteen bits come from fields, so the whole register is overwritten. Example: VGA = 5,
        ' BUF = 3, BUF_10G = 2, 2X = 1, 4X = 7 and RSV = 0 give &H5000 + &H0600 + &H0080 + &H0008
        ' + &H0007 = &H568F.
        Dim wr_TXLO_BIAS As UShort = CUShort(out_tmpRSV_TXLO_BIAS + _
            out_tmpTXLO_BIAS_VGA + _
            out_tmpTXLO_BIAS_BUF + _
            out_tmpTXLO_BIAS_BUF_10G + _
            out_tmpTXLO_BIAS_2X + _
            out_tmpTXLO_BIAS_4X + _
            0)

        ' This write is the method's only effect on the device. It runs once, after the whole word
        ' is built.
        WriteRegister(_REG_TXLO_BIAS_ADDR, wr_TXLO_BIAS, RF_LOAD.IMMEDIATE_LOAD, &HFF)
        ' The entries are unmasked. To compare them with what the device holds, mask each to its
        ' slot width first: 1 bit for RSV and 3 bits for the other five.
        Return CRV

    End Function

End Class
