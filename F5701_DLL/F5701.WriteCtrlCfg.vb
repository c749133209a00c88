' Builds 16-bit register words for the device's CTRL_CFG, DATA_OTPN, ENV_DET, LUT and MBIAS
' registers from field values held on the instance, and writes each word out. Each Write_ function
' first uses meType to look up the register address through a REG_*_ADDR property. It then reads
' every pvt_ field of that register by reflection and masks each value to its bit width. The
' masked values are shifted into their bit positions and summed, and the sum goes to
' WriteRegister. The function returns the address and the raw field values as name/value pairs, so
' whatever sets the pvt_ fields must run before a Write_ call for the write to reflect it.
Imports System.ComponentModel

Partial Public Class F5701
    Implements INotifyPropertyChanged

#Region "REG CTRL_CFG"
    ''' <summary>
    ''' Packs twelve single-bit and three-bit fields into one word covering all 16 bits. The
    ''' "REGISTER" entry comes first, followed by one entry per field in the alphabetical order of
    ''' the reads below, not in bit order.
    ''' </summary>
    Public Overridable Function Write_CTRL_CFG() As List(Of KeyValuePair(Of String, UInt16))
        Dim result As New List(Of KeyValuePair(Of String, UInt16))
        Dim fieldinfo As Reflection.FieldInfo

        ' The lookup is case-insensitive and reaches non-public members. If no matching property
        ' exists, GetProperty returns Nothing and the GetValue call throws a
        ' NullReferenceException. The implicit conversion from Object to Byte throws an
        ' OverflowException if the address value exceeds 255.
        Dim addr As Byte = meType.GetProperty("REG_CTRL_CFG_ADDR", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase).GetValue(Me)
        ' The address is widened to UInt16 so it fits the same pair type as the field values.
        ' Callers can tell it apart from the fields only by its "REGISTER" key.
        result.Add(New KeyValuePair(Of String, UInt16)("REGISTER", addr))

        'IO_TEST[15]	
        fieldinfo = meType.GetField("pvt_IO_TEST", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        ' Each field read converts the Object from GetValue to UInt16. A missing field name gives
        ' a null FieldInfo and an exception at this point, so no register write happens for a
        ' partially read set.
        Dim IO_TEST As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("IO_TEST", IO_TEST))
        'LO_EN[3]	
        fieldinfo = meType.GetField("pvt_LO_EN", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim LO_EN As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("LO_EN", LO_EN))
        'LO_SEL[4]	
        fieldinfo = meType.GetField("pvt_LO_SEL", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim LO_SEL As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("LO_SEL", LO_SEL))
        'RESET[13]	
        fieldinfo = meType.GetField("pvt_RESET", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim RESET As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("RESET", RESET))
        'RSV_CTRL_CFG_12[12]	
        fieldinfo = meType.GetField("pvt_RSV_CTRL_CFG_12", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim RSV_CTRL_CFG_12 As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("RSV_CTRL_CFG_12", RSV_CTRL_CFG_12))
        'SA_IDX[10:8]	
        fieldinfo = meType.GetField("pvt_SA_IDX", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim SA_IDX As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("SA_IDX", SA_IDX))
        'SCAN_MODE[14]	
        fieldinfo = meType.GetField("pvt_SCAN_MODE", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim SCAN_MODE As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("SCAN_MODE", SCAN_MODE))
        'STANDBY[11]	
        fieldinfo = meType.GetField("pvt_STANDBY", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim STANDBY As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("STANDBY", STANDBY))
        'STROBE_PROG[7:5]	
        fieldinfo = meType.GetField("pvt_STROBE_PROG", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim STROBE_PROG As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("STROBE_PROG", STROBE_PROG))
        'TRN[1]	
        fieldinfo = meType.GetField("pvt_TRN", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim TRN As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("TRN", TRN))
        'TRX_EN[0]	
        fieldinfo = meType.GetField("pvt_TRX_EN", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim TRX_EN As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("TRX_EN", TRX_EN))
        'TRX_SEL[2]	
        fieldinfo = meType.GetField("pvt_TRX_SEL", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim TRX_SEL As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("TRX_SEL", TRX_SEL))
        ' Each field is masked to its width before shifting, so an oversized value cannot spill
        ' into a neighbour; for example SA_IDX = 9 becomes 9 And 7 = 1. The bit ranges do not
        ' overlap, so addition acts as a bitwise OR and the total cannot exceed &HFFFF. Example:
        ' IO_TEST=1, SA_IDX=5, STROBE_PROG=3, TRX_EN=1 and the rest 0 give &H8000 + &H500 + &H60 +
        ' &H1 = &H8561.
        Dim reg_data As UInt16 = (CType((((IO_TEST) And &H1) << 15), UInt16) + CType((((SCAN_MODE) And &H1) << 14), UInt16) + CType((((RESET) And &H1) << 13), UInt16) + CType((((RSV_CTRL_CFG_12) And &H1) << 12), UInt16) + CType((((STANDBY) And &H1) << 11), UInt16) + CType((((SA_IDX) And &H7) << 8), UInt16) + CType((((STROBE_PROG) And &H7) << 5), UInt16) + CType((((LO_SEL) And &H1) << 4), UInt16) + CType((((LO_EN) And &H1) << 3), UInt16) + CType((((TRX_SEL) And &H1) << 2), UInt16) + CType((((TRN) And &H1) << 1), UInt16) + CType((((TRX_EN) And &H1) << 0), UInt16) + 0)
        ' The write happens only after all fields have been read and recorded. The returned list
        ' holds the unmasked values, so an entry can differ from the bits actually written when a
        ' field holds more bits than its width.
        Me.WriteRegister(addr, reg_data, RF_LOAD.IMMEDIATE_LOAD, &HFF)

        ' The list is returned whatever WriteRegister did, so it documents the inputs rather than
        ' confirming the device state.
        Return result
    End Function
#End Region

#Region "REG DATA_OTPN"

    ''' <summary>
    ''' Writes one register of a per-channel family. The channel number is used only to build the
    ''' member names, and it is not changed here despite being passed ByRef.
    ''' </summary>
    Public Overridable Function Write_DATA_OTPN(ByRef channel As Byte) As List(Of KeyValuePair(Of String, UInt16))
        Dim result As New List(Of KeyValuePair(Of String, UInt16))
        Dim fieldinfo As Reflection.FieldInfo

        ' The channel is formatted into the property name. For channel 2 the lookup is
        ' "REG_DATA_OTPN_2_ADDR" and the fields are "pvt_DATA_OTP_REG0_2" and
        ' "pvt_DATA_OTP_REG1_2". A channel without such members makes the call throw.
        Dim addr As Byte = meType.GetProperty(String.Format("REG_DATA_OTPN_{0}_ADDR", channel), System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase).GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("REGISTER", addr))

        'DATA_OTP_REG0[7:0]	
        fieldinfo = meType.GetField(String.Format("pvt_DATA_OTP_REG0_{0}", channel), System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim DATA_OTP_REG0 As UInt16 = fieldinfo.GetValue(Me)
        ' Unlike the other Write_ functions, the keys carry the channel suffix, such as
        ' "DATA_OTP_REG0_2". This lets results for several channels be merged without key
        ' collisions.
        result.Add(New KeyValuePair(Of String, UInt16)(String.Format("DATA_OTP_REG0_{0}", channel), DATA_OTP_REG0))
        'DATA_OTP_REG1[15:8]	
        fieldinfo = meType.GetField(String.Format("pvt_DATA_OTP_REG1_{0}", channel), System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim DATA_OTP_REG1 As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)(String.Format("DATA_OTP_REG1_{0}", channel), DATA_OTP_REG1))
        ' Two byte-wide fields fill the whole word, with REG1 as the high byte and REG0 as the low
        ' byte. Example: REG1 = &H12 and REG0 = &H34 give (&H12 << 8) + &H34 = &H1234. A value
        ' such as &H1FF is cut to &HFF before shifting.
        Dim reg_data As UInt16 = (CType((((DATA_OTP_REG1) And &HFF) << 8), UInt16) + CType((((DATA_OTP_REG0) And &HFF) << 0), UInt16) + 0)
        ' Uses the same load mode and final argument as every other register write in this class.
        Me.WriteRegister(addr, reg_data, RF_LOAD.IMMEDIATE_LOAD, &HFF)

        Return result
    End Function

#End Region

#Region "REG ENV_DET"
    ''' <summary>
    ''' Packs seven fields of one to three bits into the full 16-bit word. The reads follow
    ''' alphabetical order, which differs from the bit order used in the packing expression.
    ''' </summary>
    Public Overridable Function Write_ENV_DET() As List(Of KeyValuePair(Of String, UInt16))
        Dim result As New List(Of KeyValuePair(Of String, UInt16))
        Dim fieldinfo As Reflection.FieldInfo

        Dim addr As Byte = meType.GetProperty("REG_ENV_DET_ADDR", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase).GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("REGISTER", addr))

        'ENV_AMP_CTRL[4:2]	
        fieldinfo = meType.GetField("pvt_ENV_AMP_CTRL", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim ENV_AMP_CTRL As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("ENV_AMP_CTRL", ENV_AMP_CTRL))
        'ENV_BUFF2_CTRL[1:0]	
        fieldinfo = meType.GetField("pvt_ENV_BUFF2_CTRL", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim ENV_BUFF2_CTRL As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("ENV_BUFF2_CTRL", ENV_BUFF2_CTRL))
        'ENV_BUFF_CTRL[7:5]	
        fieldinfo = meType.GetField("pvt_ENV_BUFF_CTRL", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim ENV_BUFF_CTRL As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("ENV_BUFF_CTRL", ENV_BUFF_CTRL))
        'ENV_CH_CTRL[9:8]	
        fieldinfo = meType.GetField("pvt_ENV_CH_CTRL", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim ENV_CH_CTRL As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("ENV_CH_CTRL", ENV_CH_CTRL))
        'ENV_DET_CTRL[12:10]	
        fieldinfo = meType.GetField("pvt_ENV_DET_CTRL", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim ENV_DET_CTRL As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("ENV_DET_CTRL", ENV_DET_CTRL))
        'ENV_EN[15]	
        fieldinfo = meType.GetField("pvt_ENV_EN", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim ENV_EN As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("ENV_EN", ENV_EN))
        'ENV_GAIN[14:13]	
        fieldinfo = meType.GetField("pvt_ENV_GAIN", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim ENV_GAIN As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("ENV_GAIN", ENV_GAIN))
        ' Masks are &H1 for ENV_EN, &H3 for the two-bit fields and &H7 for the three-bit fields,
        ' matching each range in the comments above. Example: ENV_EN=1, ENV_GAIN=2,
        ' ENV_DET_CTRL=3, ENV_CH_CTRL=1, ENV_BUFF_CTRL=4, ENV_AMP_CTRL=5, ENV_BUFF2_CTRL=3 give
        ' &H8000 + &H4000 + &HC00 + &H100 + &H80 + &H14 + &H3 = &HCD97.
        Dim reg_data As UInt16 = (CType((((ENV_EN) And &H1) << 15), UInt16) + CType((((ENV_GAIN) And &H3) << 13), UInt16) + CType((((ENV_DET_CTRL) And &H7) << 10), UInt16) + CType((((ENV_CH_CTRL) And &H3) << 8), UInt16) + CType((((ENV_BUFF_CTRL) And &H7) << 5), UInt16) + CType((((ENV_AMP_CTRL) And &H7) << 2), UInt16) + CType((((ENV_BUFF2_CTRL) And &H3) << 0), UInt16) + 0)
        Me.WriteRegister(addr, reg_data, RF_LOAD.IMMEDIATE_LOAD, &HFF)

        Return result
    End Function
#End Region

#Region "REG LUT"
    ''' <summary>
    ''' Only bits 11 down to 4 carry data here. Bits 15 to 12 and 3 to 0 are always written as zero,
    ''' so any value the device holds there is overwritten.
    ''' </summary>
    Public Overridable Function Write_LUT() As List(Of KeyValuePair(Of String, UInt16))
        Dim result As New List(Of KeyValuePair(Of String, UInt16))
        Dim fieldinfo As Reflection.FieldInfo

        Dim addr As Byte = meType.GetProperty("REG_LUT_ADDR", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase).GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("REGISTER", addr))

        'LUT_PTR[10:4]	
        fieldinfo = meType.GetField("pvt_LUT_PTR", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim LUT_PTR As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("LUT_PTR", LUT_PTR))
        'LUT_TRN[11]	
        fieldinfo = meType.GetField("pvt_LUT_TRN", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim LUT_TRN As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("LUT_TRN", LUT_TRN))
        ' LUT_PTR is seven bits wide, giving a range of 0 to 127. A value of 200 is cut to 200 And
        ' &H7F = 72. Example: LUT_TRN=1 and LUT_PTR=100 (&H64) give &H800 + &H640 = &HE40.
        Dim reg_data As UInt16 = (CType((((LUT_TRN) And &H1) << 11), UInt16) + CType((((LUT_PTR) And &H7F) << 4), UInt16) + 0)
        Me.WriteRegister(addr, reg_data, RF_LOAD.IMMEDIATE_LOAD, &HFF)

        Return result
    End Function
#End Region

#Region "REG MBIAS"
    ''' <summary>
    ''' Packs seven fields that together cover all 16 bits, with SCTAT_CTRL as the only four-bit
    ''' field.
    ''' </summary>
    Public Overridable Function Write_MBIAS() As List(Of KeyValuePair(Of String, UInt16))
        Dim result As New List(Of KeyValuePair(Of String, UInt16))
        Dim fieldinfo As Reflection.FieldInfo

        Dim addr As Byte = meType.GetProperty("REG_MBIAS_ADDR", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase).GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("REGISTER", addr))

        'MBIAS_EN[0]	
        fieldinfo = meType.GetField("pvt_MBIAS_EN", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim MBIAS_EN As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("MBIAS_EN", MBIAS_EN))
        'PTADJ[4:2]	
        fieldinfo = meType.GetField("pvt_PTADJ", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim PTADJ As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("PTADJ", PTADJ))
        'PTAT2_SLOPE[7:5]	
        fieldinfo = meType.GetField("pvt_PTAT2_SLOPE", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim PTAT2_SLOPE As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("PTAT2_SLOPE", PTAT2_SLOPE))
        'SCTAT_CTRL[15:12]	
        fieldinfo = meType.GetField("pvt_SCTAT_CTRL", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim SCTAT_CTRL As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("SCTAT_CTRL", SCTAT_CTRL))
        'SCTAT_EN[8]	
        fieldinfo = meType.GetField("pvt_SCTAT_EN", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim SCTAT_EN As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("SCTAT_EN", SCTAT_EN))
        'SCTAT_TRIM[11:9]	
        fieldinfo = meType.GetField("pvt_SCTAT_TRIM", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim SCTAT_TRIM As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("SCTAT_TRIM", SCTAT_TRIM))
        'VBG_SEL[1]	
        fieldinfo = meType.GetField("pvt_VBG_SEL", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
        Dim VBG_SEL As UInt16 = fieldinfo.GetValue(Me)
        result.Add(New KeyValuePair(Of String, UInt16)("VBG_SEL", VBG_SEL))
        ' Example: SCTAT_CTRL=&HA, SCTAT_TRIM=2, SCTAT_EN=1, PTAT2_SLOPE=0, PTADJ=4, VBG_SEL=0 and
        ' MBIAS_EN=1 give &HA000 + &H400 + &H100 + &H10 + &H1 = &HA511. If SCTAT_CTRL is 16 or
        ' more, only its low four bits survive the &HF mask.
        Dim reg_data As UInt16 = (CType((((SCTAT_CTRL) And &HF) << 12), UInt16) + CType((((SCTAT_TRIM) And &H7) << 9), UInt16) + CType((((SCTAT_EN) And &H1) << 8), UInt16) + CType((((PTAT2_SLOPE) And &H7) << 5), UInt16) + CType((((PTADJ) And &H7) << 2), UInt16) + CType((((VBG_SEL) And &H1) << 1), UInt16) + CType((((MBIAS_EN) And &H1) << 0), UInt16) + 0)
        ' As in the other functions, the write follows all the field reads, so a missing field
        ' aborts the call before anything is sent.
        Me.WriteRegister(addr, reg_data, RF_LOAD.IMMEDIATE_LOAD, &HFF)

        ' The first entry of the returned list is always the register address, and the field
        ' entries follow in the order they were read.
        Return result
    End Function
#End Region

End Class
