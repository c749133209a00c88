' Packs settings held in private instance fields into 16-bit register words, one function per
' register, and passes each word to WriteRegister. Each function first reads the register address
' from a property and then each field value from a field, looking both up by name through
' reflection. It records the raw values as name/value pairs, masks each value to its width, shifts
' it to its bit position and adds the results into one word. It writes that word and returns the
' pairs. The functions share only the instance's fields and address properties, and none of them
' relies on another having run first. Option Strict Off is what lets the Object returned by
' GetValue be assigned to Byte and UInt16 without explicit conversions.
Option Strict Off
Imports System
Imports System.Net.Sockets
Imports System.ComponentModel

Imports System.Reflection

Partial Public Class F5701
    Implements INotifyPropertyChanged



    'CV68 - Register Bits generation (Hex)

    Public Overridable Function Write_ADC_CTRL() As List(Of KeyValuePair(Of String, UInt16))
        ' Write_ADC_CTRL packs eleven settings into one word: a 4-bit reserved field, two 2-bit
        ' fields (OSC_FREQ, AOUT_SEL) and eight single bits, which together fill bits 15 down to 0
        ' with no gaps. The returned list starts with the register address, then holds each
        ' field's raw value in the order read, which is not the order of the bits.
        Dim fields As New List(Of KeyValuePair(Of String, UInt16))

        ' REGISTER VARIABLES DECLARATION

        'Declaration of Register address
        Dim meRegAddr As Byte
        ' The address property is found by its string name, so a rename only shows up at run time:
        ' GetProperty returns Nothing and the GetValue call throws NullReferenceException.
        ' IgnoreCase with both Public and NonPublic accepts any instance property of that name in
        ' any letter case. The Object result is narrowed to Byte implicitly, and a value outside 0
        ' to 255 fails that conversion.
        meRegAddr = meType.GetProperty("REG_ADC_CTRL_ADDR", _
                                       Reflection.BindingFlags.IgnoreCase Or _
                                       BindingFlags.Instance Or _
                                       BindingFlags.Public Or _
                                       BindingFlags.NonPublic).GetValue(Me)

        'RegAddr
        fields.Add(New KeyValuePair(Of String, UInt16)("REGISTER", meRegAddr))

        'DeclarationField x
        Dim meFieldInfo_ADC_I_2X As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_I_2X", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' The field lookup above follows the same rule as the address: pvt_ADC_I_2X must exist as
        ' an instance field on meType, or the GetValue below throws.
        Dim pvtADC_I_2X As UInt16
        ' GetValue returns the field boxed as Object, and the implicit conversion to UInt16
        ' accepts any numeric value from 0 to 65535.
        pvtADC_I_2X = meFieldInfo_ADC_I_2X.GetValue(Me)
        ' The value is recorded before masking, so the list can show a number wider than the bit
        ' field the register actually receives.
        fields.Add(New KeyValuePair(Of String, UInt16)("ADC_I_2X", pvtADC_I_2X))

        'DeclarationField x
        Dim meFieldInfo_ADC_START As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_START", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' ADC_START becomes bit 0, the lowest bit of the word.
        Dim pvtADC_START As UInt16
        pvtADC_START = meFieldInfo_ADC_START.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("ADC_START", pvtADC_START))

        'DeclarationField x
        Dim meFieldInfo_AOUT_EN As System.Reflection.FieldInfo = meType.GetField("pvt_AOUT_EN", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' AOUT_EN becomes bit 4.
        Dim pvtAOUT_EN As UInt16
        pvtAOUT_EN = meFieldInfo_AOUT_EN.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("AOUT_EN", pvtAOUT_EN))

        'DeclarationField x
        Dim meFieldInfo_AOUT_SEL As System.Reflection.FieldInfo = meType.GetField("pvt_AOUT_SEL", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' AOUT_SEL is two bits wide at bits 6 to 5, so only stored values 0 to 3 reach the
        ' register intact.
        Dim pvtAOUT_SEL As UInt16
        pvtAOUT_SEL = meFieldInfo_AOUT_SEL.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("AOUT_SEL", pvtAOUT_SEL))

        'DeclarationField x
        Dim meFieldInfo_CHOPPER_EN As System.Reflection.FieldInfo = meType.GetField("pvt_CHOPPER_EN", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' CHOPPER_EN becomes bit 2.
        Dim pvtCHOPPER_EN As UInt16
        pvtCHOPPER_EN = meFieldInfo_CHOPPER_EN.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("CHOPPER_EN", pvtCHOPPER_EN))

        'DeclarationField x
        Dim meFieldInfo_I_TEST_EXT As System.Reflection.FieldInfo = meType.GetField("pvt_I_TEST_EXT", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' I_TEST_EXT becomes bit 11.
        Dim pvtI_TEST_EXT As UInt16
        pvtI_TEST_EXT = meFieldInfo_I_TEST_EXT.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("I_TEST_EXT", pvtI_TEST_EXT))

        'DeclarationField x
        Dim meFieldInfo_LSB_SEL As System.Reflection.FieldInfo = meType.GetField("pvt_LSB_SEL", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' LSB_SEL becomes bit 3.
        Dim pvtLSB_SEL As UInt16
        pvtLSB_SEL = meFieldInfo_LSB_SEL.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("LSB_SEL", pvtLSB_SEL))

        'DeclarationField x
        Dim meFieldInfo_OSC_EN As System.Reflection.FieldInfo = meType.GetField("pvt_OSC_EN", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' OSC_EN becomes bit 7, just above AOUT_SEL and just below OSC_FREQ.
        Dim pvtOSC_EN As UInt16
        pvtOSC_EN = meFieldInfo_OSC_EN.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("OSC_EN", pvtOSC_EN))

        'DeclarationField x
        Dim meFieldInfo_OSC_FREQ As System.Reflection.FieldInfo = meType.GetField("pvt_OSC_FREQ", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' OSC_FREQ is two bits wide at bits 9 to 8. A stored 2 becomes &H200.
        Dim pvtOSC_FREQ As UInt16
        pvtOSC_FREQ = meFieldInfo_OSC_FREQ.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("OSC_FREQ", pvtOSC_FREQ))


        'DeclarationField x
        Dim meFieldInfo_PD_DIFF_MODE As System.Reflection.FieldInfo = meType.GetField("pvt_PD_DIFF_MODE", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' PD_DIFF_MODE becomes bit 10.
        Dim pvtPD_DIFF_MODE As UInt16
        pvtPD_DIFF_MODE = meFieldInfo_PD_DIFF_MODE.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("PD_DIFF_MODE", pvtPD_DIFF_MODE))

        'DeclarationField x
        Dim meFieldInfo_RSV_ADC_CTRL As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_ADC_CTRL", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' RSV_ADC_CTRL fills the top four bits, 15 to 12, with mask &HF. It is read last even
        ' though it sits highest in the word.
        Dim pvtRSV_ADC_CTRL As UInt16
        pvtRSV_ADC_CTRL = meFieldInfo_RSV_ADC_CTRL.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("RSV_ADC_CTRL", pvtRSV_ADC_CTRL))

        ' The fields never overlap, so adding the terms gives the same result as Or-ing them, with
        ' no carry between fields. Example: ADC_START=1, CHOPPER_EN=1, OSC_FREQ=2 and all others 0
        ' give 1 + 4 + &H200 = &H205. A value too wide for its field is cut: OSC_FREQ=5 is masked
        ' to 1 and adds &H100. The masked terms together reach at most &HFFFF, so narrowing the
        ' sum to UInt16 cannot overflow.
        Dim regVal As UInt16 = ((pvtRSV_ADC_CTRL And &HF) << 12) _
                       + ((pvtI_TEST_EXT And &H1) << 11) _
                       + ((pvtPD_DIFF_MODE And &H1) << 10) _
                       + ((pvtOSC_FREQ And &H3) << 8) _
                       + ((pvtOSC_EN And &H1) << 7) _
                       + ((pvtAOUT_SEL And &H3) << 5) _
                       + ((pvtAOUT_EN And &H1) << 4) _
                       + ((pvtLSB_SEL And &H1) << 3) _
                       + ((pvtCHOPPER_EN And &H1) << 2) _
                       + ((pvtADC_I_2X And &H1) << 1) _
                       + ((pvtADC_START And &H1) << 0) _
                       + &H0

        ' The word is written only after every lookup has succeeded, so a missing field or
        ' property throws before WriteRegister is reached. The integer 1 is converted to RF_LOAD,
        ' and all three functions in this class pass the same 1 and 255.
        WriteRegister(meRegAddr, regVal, CType(1, RF_LOAD), 255)

        ' An exception from WriteRegister propagates past this line, so a caller that receives the
        ' list knows WriteRegister returned.
        Return fields
    End Function

    ''' <summary>
    ''' Write_ADC_SEL maps sixteen one-bit settings onto bits 15 to 0 of its register, one bit each,
    ''' so every mask is &amp;H1 and the word is fully used.
    ''' </summary>
    Public Overridable Function Write_ADC_SEL() As List(Of KeyValuePair(Of String, UInt16))
        ' The list has the same shape as in Write_ADC_CTRL: the REGISTER entry first, then sixteen
        ' name/value pairs in read order.
        Dim fields As New List(Of KeyValuePair(Of String, UInt16))

        ' REGISTER VARIABLES DECLARATION

        'Declaration of Register address
        Dim meRegAddr As Byte
        ' REG_ADC_SEL_ADDR is resolved again on each call, so a change to the property takes
        ' effect on the next write.
        meRegAddr = meType.GetProperty("REG_ADC_SEL_ADDR", _
                                       Reflection.BindingFlags.IgnoreCase Or _
                                       BindingFlags.Instance Or _
                                       BindingFlags.Public Or _
                                       BindingFlags.NonPublic).GetValue(Me)

        'RegAddr
        fields.Add(New KeyValuePair(Of String, UInt16)("REGISTER", meRegAddr))

        'DeclarationField x
        Dim meFieldInfo_ADC_AOUT As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_AOUT", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' ADC_AOUT becomes bit 3.
        Dim pvtADC_AOUT As UInt16
        pvtADC_AOUT = meFieldInfo_ADC_AOUT.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("ADC_AOUT", pvtADC_AOUT))

        'DeclarationField x
        Dim meFieldInfo_ADC_BG As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_BG", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' ADC_BG becomes bit 15, the top bit of the word.
        Dim pvtADC_BG As UInt16
        pvtADC_BG = meFieldInfo_ADC_BG.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("ADC_BG", pvtADC_BG))

        'DeclarationField x
        Dim meFieldInfo_ADC_DVDD_BY_4 As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_DVDD_BY_4", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' ADC_DVDD_BY_4 becomes bit 10.
        Dim pvtADC_DVDD_BY_4 As UInt16
        pvtADC_DVDD_BY_4 = meFieldInfo_ADC_DVDD_BY_4.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("ADC_DVDD_BY_4", pvtADC_DVDD_BY_4))

        'DeclarationField x
        Dim meFieldInfo_ADC_PT As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_PT", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' ADC_PT becomes bit 13, one below ADC_PT2.
        Dim pvtADC_PT As UInt16
        pvtADC_PT = meFieldInfo_ADC_PT.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("ADC_PT", pvtADC_PT))

        'DeclarationField x
        Dim meFieldInfo_ADC_PT2 As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_PT2", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' ADC_PT2 becomes bit 14, so it sits above ADC_PT even though it is read after it.
        Dim pvtADC_PT2 As UInt16
        pvtADC_PT2 = meFieldInfo_ADC_PT2.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("ADC_PT2", pvtADC_PT2))

        'DeclarationField x
        Dim meFieldInfo_ADC_RXDACM As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_RXDACM", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' ADC_RXDACM becomes bit 12, one above ADC_RXDACP.
        Dim pvtADC_RXDACM As UInt16
        pvtADC_RXDACM = meFieldInfo_ADC_RXDACM.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("ADC_RXDACM", pvtADC_RXDACM))

        'DeclarationField x
        Dim meFieldInfo_ADC_RXDACP As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_RXDACP", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' ADC_RXDACP becomes bit 11.
        Dim pvtADC_RXDACP As UInt16
        pvtADC_RXDACP = meFieldInfo_ADC_RXDACP.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("ADC_RXDACP", pvtADC_RXDACP))

        'DeclarationField x
        Dim meFieldInfo_ADC_RXLO_PD As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_RXLO_PD", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' ADC_RXLO_PD becomes bit 2, while its REF counterpart goes to bit 6.
        Dim pvtADC_RXLO_PD As UInt16
        pvtADC_RXLO_PD = meFieldInfo_ADC_RXLO_PD.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("ADC_RXLO_PD", pvtADC_RXLO_PD))

        'DeclarationField x
        Dim meFieldInfo_ADC_RXLO_PDREF As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_RXLO_PDREF", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' ADC_RXLO_PDREF becomes bit 6.
        Dim pvtADC_RXLO_PDREF As UInt16
        pvtADC_RXLO_PDREF = meFieldInfo_ADC_RXLO_PDREF.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("ADC_RXLO_PDREF", pvtADC_RXLO_PDREF))

        'DeclarationField x
        Dim meFieldInfo_ADC_TSENS As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_TSENS", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' ADC_TSENS becomes bit 8.
        Dim pvtADC_TSENS As UInt16
        pvtADC_TSENS = meFieldInfo_ADC_TSENS.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("ADC_TSENS", pvtADC_TSENS))

        'DeclarationField x
        Dim meFieldInfo_ADC_TXLO_PD As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_TXLO_PD", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' ADC_TXLO_PD becomes bit 1.
        Dim pvtADC_TXLO_PD As UInt16
        pvtADC_TXLO_PD = meFieldInfo_ADC_TXLO_PD.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("ADC_TXLO_PD", pvtADC_TXLO_PD))

        'DeclarationField x
        Dim meFieldInfo_ADC_TXLO_PDREF As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_TXLO_PDREF", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' ADC_TXLO_PDREF becomes bit 5.
        Dim pvtADC_TXLO_PDREF As UInt16
        pvtADC_TXLO_PDREF = meFieldInfo_ADC_TXLO_PDREF.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("ADC_TXLO_PDREF", pvtADC_TXLO_PDREF))

        'DeclarationField x
        Dim meFieldInfo_ADC_TX_PD As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_TX_PD", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' ADC_TX_PD becomes bit 0.
        Dim pvtADC_TX_PD As UInt16
        pvtADC_TX_PD = meFieldInfo_ADC_TX_PD.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("ADC_TX_PD", pvtADC_TX_PD))

        'DeclarationField x
        Dim meFieldInfo_ADC_TX_PDREF As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_TX_PDREF", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' ADC_TX_PDREF becomes bit 4.
        Dim pvtADC_TX_PDREF As UInt16
        pvtADC_TX_PDREF = meFieldInfo_ADC_TX_PDREF.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("ADC_TX_PDREF", pvtADC_TX_PDREF))

        'DeclarationField x
        Dim meFieldInfo_ADC_TX_PD_HWDIFF As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_TX_PD_HWDIFF", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' ADC_TX_PD_HWDIFF becomes bit 7.
        Dim pvtADC_TX_PD_HWDIFF As UInt16
        pvtADC_TX_PD_HWDIFF = meFieldInfo_ADC_TX_PD_HWDIFF.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("ADC_TX_PD_HWDIFF", pvtADC_TX_PD_HWDIFF))

        'DeclarationField x
        Dim meFieldInfo_ADC_VDD_BY_5 As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_VDD_BY_5", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' ADC_VDD_BY_5 becomes bit 9, one below ADC_DVDD_BY_4.
        Dim pvtADC_VDD_BY_5 As UInt16
        pvtADC_VDD_BY_5 = meFieldInfo_ADC_VDD_BY_5.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("ADC_VDD_BY_5", pvtADC_VDD_BY_5))

        ' Example: ADC_BG=1 and ADC_TX_PD=1 with all others 0 give &H8000 + &H1 = &H8001. Because
        ' each mask keeps only the low bit, a stored 2 contributes nothing while the list still
        ' reports 2, and a stored 3 sets the bit. With all sixteen bits set the sum is &HFFFF,
        ' which still fits UInt16.
        Dim regVal As UInt16 = ((pvtADC_BG And &H1) << 15) _
                       + ((pvtADC_PT2 And &H1) << 14) _
                       + ((pvtADC_PT And &H1) << 13) _
                       + ((pvtADC_RXDACM And &H1) << 12) _
                       + ((pvtADC_RXDACP And &H1) << 11) _
                       + ((pvtADC_DVDD_BY_4 And &H1) << 10) _
                       + ((pvtADC_VDD_BY_5 And &H1) << 9) _
                       + ((pvtADC_TSENS And &H1) << 8) _
                       + ((pvtADC_TX_PD_HWDIFF And &H1) << 7) _
                       + ((pvtADC_RXLO_PDREF And &H1) << 6) _
                       + ((pvtADC_TXLO_PDREF And &H1) << 5) _
                       + ((pvtADC_TX_PDREF And &H1) << 4) _
                       + ((pvtADC_AOUT And &H1) << 3) _
                       + ((pvtADC_RXLO_PD And &H1) << 2) _
                       + ((pvtADC_TXLO_PD And &H1) << 1) _
                       + ((pvtADC_TX_PD And &H1) << 0) _
                       + &H0
        ' The write uses the same RF_LOAD value and 255 as the other registers, and it happens
        ' only after all sixteen fields have been read.
        WriteRegister(meRegAddr, regVal, CType(1, RF_LOAD), 255)
        ' The list holds the raw values, not the masked bits that were written.
        Return fields
    End Function

    ''' <summary>
    ''' Write_BIST uses only the low four bits of its word. Bits 15 to 4 are always zero because no
    ''' term is shifted past bit 3.
    ''' </summary>
    Public Overridable Function Write_BIST() As List(Of KeyValuePair(Of String, UInt16))
        ' The list ends up with five entries: the register address followed by four raw field
        ' values.
        Dim fields As New List(Of KeyValuePair(Of String, UInt16))

        ' REGISTER VARIABLES DECLARATION

        'Declaration of Register address
        Dim meRegAddr As Byte
        ' As in the other functions, a missing REG_BIST_ADDR property makes GetValue throw before
        ' any field is read.
        meRegAddr = meType.GetProperty("REG_BIST_ADDR", _
                                       Reflection.BindingFlags.IgnoreCase Or _
                                       BindingFlags.Instance Or _
                                       BindingFlags.Public Or _
                                       BindingFlags.NonPublic).GetValue(Me)

        'RegAddr
        fields.Add(New KeyValuePair(Of String, UInt16)("REGISTER", meRegAddr))

        'DeclarationField x
        Dim meFieldInfo_RSV_BIST_3 As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_BIST_3", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' RSV_BIST_3 is read first but lands in the highest used bit, 3.
        Dim pvtRSV_BIST_3 As UInt16
        pvtRSV_BIST_3 = meFieldInfo_RSV_BIST_3.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("RSV_BIST_3", pvtRSV_BIST_3))

        'DeclarationField x
        Dim meFieldInfo_SRAM_BIST As System.Reflection.FieldInfo = meType.GetField("pvt_SRAM_BIST", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' SRAM_BIST becomes bit 1.
        Dim pvtSRAM_BIST As UInt16
        pvtSRAM_BIST = meFieldInfo_SRAM_BIST.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("SRAM_BIST", pvtSRAM_BIST))

        'DeclarationField x
        Dim meFieldInfo_SRAM_CRC As System.Reflection.FieldInfo = meType.GetField("pvt_SRAM_CRC", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' SRAM_CRC becomes bit 2.
        Dim pvtSRAM_CRC As UInt16
        pvtSRAM_CRC = meFieldInfo_SRAM_CRC.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("SRAM_CRC", pvtSRAM_CRC))

        'DeclarationField x
        Dim meFieldInfo_SRAM_INIT As System.Reflection.FieldInfo = meType.GetField("pvt_SRAM_INIT", _
                                                                           BindingFlags.IgnoreCase Or _
                                                                           BindingFlags.Instance Or _
                                                                           BindingFlags.Public Or _
                                                                           BindingFlags.NonPublic)

        ' SRAM_INIT becomes bit 0.
        Dim pvtSRAM_INIT As UInt16
        pvtSRAM_INIT = meFieldInfo_SRAM_INIT.GetValue(Me)
        fields.Add(New KeyValuePair(Of String, UInt16)("SRAM_INIT", pvtSRAM_INIT))

        ' Example: SRAM_INIT=1 and SRAM_CRC=1 give 1 + 4 = &H5. The largest possible word is &HF,
        ' and any higher bits in a stored value are dropped by the &H1 masks.
        Dim regVal As UInt16 = ((pvtRSV_BIST_3 And &H1) << 3) _
                       + ((pvtSRAM_CRC And &H1) << 2) _
                       + ((pvtSRAM_BIST And &H1) << 1) _
                       + ((pvtSRAM_INIT And &H1) << 0) _
                       + &H0

        ' The write comes last, after the list is complete, so the returned pairs match the values
        ' this word was built from.
        WriteRegister(meRegAddr, regVal, CType(1, RF_LOAD), 255)

        ' The caller gets the address and the unmasked field values. To see the bits actually
        ' written, apply each field's mask and shift.
        Return fields
    End Function

End Class
