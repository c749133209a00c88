Imports System.IO.Ports
Imports System.Math

Imports System.Reflection
Imports System.ComponentModel
Partial Public Class F5701 : Implements INotifyPropertyChanged
    ''' <summary>
    ''' Packs the eight mixer-bias fields into one 16-bit word and writes it to the address held in
    ''' REG_TX_MIX_BIAS_ADDR. The returned list starts with the "REGISTER" entry, then one entry per
    ''' field in read order, not bit order.
    ''' </summary>
    Public Overridable Function Write_TX_MIX_BIAS() As List(Of KeyValuePair(Of String, UShort))
        Dim listOfStructs As New List(Of KeyValuePair(Of String, UShort))
        ' The property is found by name with IgnoreCase. If no property matches, GetProperty gives
        ' Nothing and the method fails here before anything reaches the device. The value must fit
        ' a Byte.
        Dim AddrField As Byte = meType.GetProperty("REG_TX_MIX_BIAS_ADDR", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me) ' get value of property REG_TX_MIX_BIAS_ADDR
        listOfStructs.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CUShort(AddrField)))
        ' Every field lookup happens before WriteRegister, so a missing field stops the method
        ' with no register write.
        Dim TX_IFPPF_CTUNE As FieldInfo = meType.[GetField]("pvt_TX_IFPPF_CTUNE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_IFPPF_CTUNE
        ' The boxed field value is converted to UShort on assignment, so a value outside 0 to
        ' 65535 fails the conversion.
        Dim TX_IFPPF_CTUNE01VALUE As UShort = TX_IFPPF_CTUNE.GetValue(Me) ' get value of field pvt_TX_IFPPF_CTUNE
        ' The list records the stored value before masking. A value wider than its bit field shows
        ' here in full, although only its low bits reach the register.
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_IFPPF_CTUNE", TX_IFPPF_CTUNE01VALUE))
        Dim TX_MXRI_BIAS As FieldInfo = meType.[GetField]("pvt_TX_MXRI_BIAS", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_MXRI_BIAS
        Dim TX_MXRI_BIAS01VALUE As UShort = TX_MXRI_BIAS.GetValue(Me) ' get value of field pvt_TX_MXRI_BIAS
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_MXRI_BIAS", TX_MXRI_BIAS01VALUE))
        Dim TX_MXRQ_BIAS As FieldInfo = meType.[GetField]("pvt_TX_MXRQ_BIAS", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_MXRQ_BIAS
        Dim TX_MXRQ_BIAS01VALUE As UShort = TX_MXRQ_BIAS.GetValue(Me) ' get value of field pvt_TX_MXRQ_BIAS
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_MXRQ_BIAS", TX_MXRQ_BIAS01VALUE))
        Dim TX_MXR_CTUNE As FieldInfo = meType.[GetField]("pvt_TX_MXR_CTUNE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_MXR_CTUNE
        Dim TX_MXR_CTUNE01VALUE As UShort = TX_MXR_CTUNE.GetValue(Me) ' get value of field pvt_TX_MXR_CTUNE
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_MXR_CTUNE", TX_MXR_CTUNE01VALUE))
        Dim TX_MXR_PT_PT2_BG As FieldInfo = meType.[GetField]("pvt_TX_MXR_PT_PT2_BG", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_MXR_PT_PT2_BG
        Dim TX_MXR_PT_PT2_BG01VALUE As UShort = TX_MXR_PT_PT2_BG.GetValue(Me) ' get value of field pvt_TX_MXR_PT_PT2_BG
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_MXR_PT_PT2_BG", TX_MXR_PT_PT2_BG01VALUE))
        Dim TX_MXR_RTUNE As FieldInfo = meType.[GetField]("pvt_TX_MXR_RTUNE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_MXR_RTUNE
        Dim TX_MXR_RTUNE01VALUE As UShort = TX_MXR_RTUNE.GetValue(Me) ' get value of field pvt_TX_MXR_RTUNE
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_MXR_RTUNE", TX_MXR_RTUNE01VALUE))
        Dim TX_MXR_VCASC As FieldInfo = meType.[GetField]("pvt_TX_MXR_VCASC", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_MXR_VCASC
        Dim TX_MXR_VCASC01VALUE As UShort = TX_MXR_VCASC.GetValue(Me) ' get value of field pvt_TX_MXR_VCASC
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_MXR_VCASC", TX_MXR_VCASC01VALUE))
        Dim TX_PA_OUT_MATCH2 As FieldInfo = meType.[GetField]("pvt_TX_PA_OUT_MATCH2", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_PA_OUT_MATCH2
        Dim TX_PA_OUT_MATCH201VALUE As UShort = TX_PA_OUT_MATCH2.GetValue(Me) ' get value of field pvt_TX_PA_OUT_MATCH2
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_PA_OUT_MATCH2", TX_PA_OUT_MATCH201VALUE))
        ' Layout: OUT_MATCH2 15:14, IFPPF_CTUNE 13, VCASC 12:11, PT_PT2_BG 10:9, CTUNE 8:7, RTUNE
        ' 6, MXRI_BIAS 5:3, MXRQ_BIAS 2:0. Each mask keeps its value inside its own bit range, and
        ' the ranges do not overlap, so + acts as a bitwise Or. Widening a mask without moving its
        ' neighbours would let the sum carry into the next field. The final + CUShort(0) adds
        ' nothing. Example: OUT_MATCH2=1, MXRI_BIAS=5 and MXRQ_BIAS=2 give 0x4000+0x28+0x2=0x402A.
        Dim VALUE As UShort = CUShort((TX_PA_OUT_MATCH201VALUE And CUShort(3)) << 14) + CUShort((TX_IFPPF_CTUNE01VALUE And CUShort(1)) << 13) + CUShort((TX_MXR_VCASC01VALUE And CUShort(3)) << 11) + CUShort((TX_MXR_PT_PT2_BG01VALUE And CUShort(3)) << 9) + CUShort((TX_MXR_CTUNE01VALUE And CUShort(3)) << 7) + CUShort((TX_MXR_RTUNE01VALUE And CUShort(1)) << 6) + CUShort((TX_MXRI_BIAS01VALUE And CUShort(7)) << 3) + CUShort((TX_MXRQ_BIAS01VALUE And CUShort(7)) << 0) + CUShort(0)
        ' The write comes last, after all fields are read and packed.
        Me.WriteRegister(AddrField, VALUE, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return listOfStructs
    End Function

    ''' <summary>
    ''' Same pattern for the power-amplifier bias register at REG_TX_PA_BIAS_ADDR.
    ''' </summary>
    Public Overridable Function Write_TX_PA_BIAS() As List(Of KeyValuePair(Of String, UShort))
        Dim listOfStructs As New List(Of KeyValuePair(Of String, UShort))
        Dim AddrField As Byte = meType.GetProperty("REG_TX_PA_BIAS_ADDR", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me) ' get value of property REG_TX_PA_BIAS_ADDR
        listOfStructs.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CUShort(AddrField)))
        Dim RSV_TX_PA_BIAS As FieldInfo = meType.[GetField]("pvt_RSV_TX_PA_BIAS", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_RSV_TX_PA_BIAS
        Dim RSV_TX_PA_BIAS01VALUE As UShort = RSV_TX_PA_BIAS.GetValue(Me) ' get value of field pvt_RSV_TX_PA_BIAS
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("RSV_TX_PA_BIAS", RSV_TX_PA_BIAS01VALUE))
        Dim TX_PA_BG_PT As FieldInfo = meType.[GetField]("pvt_TX_PA_BG_PT", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_PA_BG_PT
        Dim TX_PA_BG_PT01VALUE As UShort = TX_PA_BG_PT.GetValue(Me) ' get value of field pvt_TX_PA_BG_PT
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_PA_BG_PT", TX_PA_BG_PT01VALUE))
        Dim TX_PA_BIAS As FieldInfo = meType.[GetField]("pvt_TX_PA_BIAS", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_PA_BIAS
        Dim TX_PA_BIAS01VALUE As UShort = TX_PA_BIAS.GetValue(Me) ' get value of field pvt_TX_PA_BIAS
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_PA_BIAS", TX_PA_BIAS01VALUE))
        Dim TX_PA_BIAS_R As FieldInfo = meType.[GetField]("pvt_TX_PA_BIAS_R", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_PA_BIAS_R
        Dim TX_PA_BIAS_R01VALUE As UShort = TX_PA_BIAS_R.GetValue(Me) ' get value of field pvt_TX_PA_BIAS_R
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_PA_BIAS_R", TX_PA_BIAS_R01VALUE))
        Dim TX_PA_CASC_BIAS As FieldInfo = meType.[GetField]("pvt_TX_PA_CASC_BIAS", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_PA_CASC_BIAS
        Dim TX_PA_CASC_BIAS01VALUE As UShort = TX_PA_CASC_BIAS.GetValue(Me) ' get value of field pvt_TX_PA_CASC_BIAS
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_PA_CASC_BIAS", TX_PA_CASC_BIAS01VALUE))
        Dim TX_PA_CASC_CAP As FieldInfo = meType.[GetField]("pvt_TX_PA_CASC_CAP", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_PA_CASC_CAP
        Dim TX_PA_CASC_CAP01VALUE As UShort = TX_PA_CASC_CAP.GetValue(Me) ' get value of field pvt_TX_PA_CASC_CAP
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_PA_CASC_CAP", TX_PA_CASC_CAP01VALUE))
        Dim TX_PA_OUT_MATCH As FieldInfo = meType.[GetField]("pvt_TX_PA_OUT_MATCH", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_PA_OUT_MATCH
        Dim TX_PA_OUT_MATCH01VALUE As UShort = TX_PA_OUT_MATCH.GetValue(Me) ' get value of field pvt_TX_PA_OUT_MATCH
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_PA_OUT_MATCH", TX_PA_OUT_MATCH01VALUE))
        Dim TX_PA_RFFB_CTRL As FieldInfo = meType.[GetField]("pvt_TX_PA_RFFB_CTRL", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_PA_RFFB_CTRL
        Dim TX_PA_RFFB_CTRL01VALUE As UShort = TX_PA_RFFB_CTRL.GetValue(Me) ' get value of field pvt_TX_PA_RFFB_CTRL
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_PA_RFFB_CTRL", TX_PA_RFFB_CTRL01VALUE))
        ' Layout: RSV 15, RFFB_CTRL 14, BG_PT 13, OUT_MATCH 12:11, CASC_CAP 10:9, CASC_BIAS 8:6,
        ' BIAS_R 5:4, PA_BIAS 3:0. The reserved bit is taken from its stored field like the others
        ' and is not forced to zero. Example: CASC_BIAS=4 and PA_BIAS=15 give 0x100+0xF=0x10F.
        Dim VALUE As UShort = CUShort((RSV_TX_PA_BIAS01VALUE And CUShort(1)) << 15) + CUShort((TX_PA_RFFB_CTRL01VALUE And CUShort(1)) << 14) + CUShort((TX_PA_BG_PT01VALUE And CUShort(1)) << 13) + CUShort((TX_PA_OUT_MATCH01VALUE And CUShort(3)) << 11) + CUShort((TX_PA_CASC_CAP01VALUE And CUShort(3)) << 9) + CUShort((TX_PA_CASC_BIAS01VALUE And CUShort(7)) << 6) + CUShort((TX_PA_BIAS_R01VALUE And CUShort(3)) << 4) + CUShort((TX_PA_BIAS01VALUE And CUShort(15)) << 0) + CUShort(0)
        Me.WriteRegister(AddrField, VALUE, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return listOfStructs
    End Function

    ''' <summary>
    ''' Q-channel DAC register at REG_TX_QDAC_ADDR. TX_DACQ is the only 9-bit field in these
    ''' registers.
    ''' </summary>
    Public Overridable Function Write_TX_QDAC() As List(Of KeyValuePair(Of String, UShort))
        Dim listOfStructs As New List(Of KeyValuePair(Of String, UShort))
        Dim AddrField As Byte = meType.GetProperty("REG_TX_QDAC_ADDR", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me) ' get value of property REG_TX_QDAC_ADDR
        listOfStructs.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CUShort(AddrField)))
        Dim RSV_TX_QDAC As FieldInfo = meType.[GetField]("pvt_RSV_TX_QDAC", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_RSV_TX_QDAC
        Dim RSV_TX_QDAC01VALUE As UShort = RSV_TX_QDAC.GetValue(Me) ' get value of field pvt_RSV_TX_QDAC
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("RSV_TX_QDAC", RSV_TX_QDAC01VALUE))
        Dim TX_DACQ As FieldInfo = meType.[GetField]("pvt_TX_DACQ", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_DACQ
        Dim TX_DACQ01VALUE As UShort = TX_DACQ.GetValue(Me) ' get value of field pvt_TX_DACQ
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_DACQ", TX_DACQ01VALUE))
        Dim TX_DACQ_VCM As FieldInfo = meType.[GetField]("pvt_TX_DACQ_VCM", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_DACQ_VCM
        Dim TX_DACQ_VCM01VALUE As UShort = TX_DACQ_VCM.GetValue(Me) ' get value of field pvt_TX_DACQ_VCM
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_DACQ_VCM", TX_DACQ_VCM01VALUE))
        Dim TX_DAC_VCM_CMN As FieldInfo = meType.[GetField]("pvt_TX_DAC_VCM_CMN", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_DAC_VCM_CMN
        Dim TX_DAC_VCM_CMN01VALUE As UShort = TX_DAC_VCM_CMN.GetValue(Me) ' get value of field pvt_TX_DAC_VCM_CMN
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_DAC_VCM_CMN", TX_DAC_VCM_CMN01VALUE))
        Dim TX_LO_VCM_RANGE As FieldInfo = meType.[GetField]("pvt_TX_LO_VCM_RANGE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_LO_VCM_RANGE
        Dim TX_LO_VCM_RANGE01VALUE As UShort = TX_LO_VCM_RANGE.GetValue(Me) ' get value of field pvt_TX_LO_VCM_RANGE
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_LO_VCM_RANGE", TX_LO_VCM_RANGE01VALUE))
        ' Layout: RSV 15, LO_VCM_RANGE 14, DAC_VCM_CMN 13, DACQ_VCM 12:9, DACQ 8:0. Example:
        ' DACQ=300 (0x12C) and DACQ_VCM=8 give 0x1000+0x12C=0x112C. A DACQ above 511 keeps only
        ' its low 9 bits, so 513 is written as 1.
        Dim VALUE As UShort = CUShort((RSV_TX_QDAC01VALUE And CUShort(1)) << 15) + CUShort((TX_LO_VCM_RANGE01VALUE And CUShort(1)) << 14) + CUShort((TX_DAC_VCM_CMN01VALUE And CUShort(1)) << 13) + CUShort((TX_DACQ_VCM01VALUE And CUShort(15)) << 9) + CUShort((TX_DACQ01VALUE And CUShort(511)) << 0) + CUShort(0)
        Me.WriteRegister(AddrField, VALUE, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return listOfStructs
    End Function

    ''' <summary>
    ''' RF-VGA register at REG_TX_RFVGA_ADDR. Its reserved field is 7 bits wide, not one.
    ''' </summary>
    Public Overridable Function Write_TX_RFVGA() As List(Of KeyValuePair(Of String, UShort))
        Dim listOfStructs As New List(Of KeyValuePair(Of String, UShort))
        Dim AddrField As Byte = meType.GetProperty("REG_TX_RFVGA_ADDR", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me) ' get value of property REG_TX_RFVGA_ADDR
        listOfStructs.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CUShort(AddrField)))
        Dim RSV_TX_RFVGA As FieldInfo = meType.[GetField]("pvt_RSV_TX_RFVGA", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_RSV_TX_RFVGA
        Dim RSV_TX_RFVGA01VALUE As UShort = RSV_TX_RFVGA.GetValue(Me) ' get value of field pvt_RSV_TX_RFVGA
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("RSV_TX_RFVGA", RSV_TX_RFVGA01VALUE))
        Dim TX_RFVGA_BIAS As FieldInfo = meType.[GetField]("pvt_TX_RFVGA_BIAS", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_RFVGA_BIAS
        Dim TX_RFVGA_BIAS01VALUE As UShort = TX_RFVGA_BIAS.GetValue(Me) ' get value of field pvt_TX_RFVGA_BIAS
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_RFVGA_BIAS", TX_RFVGA_BIAS01VALUE))
        Dim TX_RFVGA_EN As FieldInfo = meType.[GetField]("pvt_TX_RFVGA_EN", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_RFVGA_EN
        Dim TX_RFVGA_EN01VALUE As UShort = TX_RFVGA_EN.GetValue(Me) ' get value of field pvt_TX_RFVGA_EN
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_RFVGA_EN", TX_RFVGA_EN01VALUE))
        Dim TX_RFVGA_PT_PT2_BG As FieldInfo = meType.[GetField]("pvt_TX_RFVGA_PT_PT2_BG", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_RFVGA_PT_PT2_BG
        Dim TX_RFVGA_PT_PT2_BG01VALUE As UShort = TX_RFVGA_PT_PT2_BG.GetValue(Me) ' get value of field pvt_TX_RFVGA_PT_PT2_BG
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_RFVGA_PT_PT2_BG", TX_RFVGA_PT_PT2_BG01VALUE))
        Dim TX_RFVGA_RDAMP As FieldInfo = meType.[GetField]("pvt_TX_RFVGA_RDAMP", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_RFVGA_RDAMP
        Dim TX_RFVGA_RDAMP01VALUE As UShort = TX_RFVGA_RDAMP.GetValue(Me) ' get value of field pvt_TX_RFVGA_RDAMP
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_RFVGA_RDAMP", TX_RFVGA_RDAMP01VALUE))
        Dim TX_RFVGA_VCASC As FieldInfo = meType.[GetField]("pvt_TX_RFVGA_VCASC", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TX_RFVGA_VCASC
        Dim TX_RFVGA_VCASC01VALUE As UShort = TX_RFVGA_VCASC.GetValue(Me) ' get value of field pvt_TX_RFVGA_VCASC
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TX_RFVGA_VCASC", TX_RFVGA_VCASC01VALUE))
        ' Layout: RSV 15:9, EN 8, RDAMP 7, PT_PT2_BG 6:5, VCASC 4:3, BIAS 2:0. Example: EN=1 and
        ' BIAS=3 give 0x100+0x3=0x103.
        Dim VALUE As UShort = CUShort((RSV_TX_RFVGA01VALUE And CUShort(127)) << 9) + CUShort((TX_RFVGA_EN01VALUE And CUShort(1)) << 8) + CUShort((TX_RFVGA_RDAMP01VALUE And CUShort(1)) << 7) + CUShort((TX_RFVGA_PT_PT2_BG01VALUE And CUShort(3)) << 5) + CUShort((TX_RFVGA_VCASC01VALUE And CUShort(3)) << 3) + CUShort((TX_RFVGA_BIAS01VALUE And CUShort(7)) << 0) + CUShort(0)
        Me.WriteRegister(AddrField, VALUE, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return listOfStructs
    End Function

    ''' <summary>
    ''' The spare register is a single field covering all 16 bits.
    ''' </summary>
    Public Overridable Function Write_TX_SPARE() As List(Of KeyValuePair(Of String, UShort))
        Dim listOfStructs As New List(Of KeyValuePair(Of String, UShort))
        Dim AddrField As Byte = meType.GetProperty("REG_TX_SPARE_ADDR", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me) ' get value of property REG_TX_SPARE_ADDR
        listOfStructs.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CUShort(AddrField)))
        Dim RSV_TX_SPARE As FieldInfo = meType.[GetField]("pvt_RSV_TX_SPARE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_RSV_TX_SPARE
        Dim RSV_TX_SPARE01VALUE As UShort = RSV_TX_SPARE.GetValue(Me) ' get value of field pvt_RSV_TX_SPARE
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("RSV_TX_SPARE", RSV_TX_SPARE01VALUE))
        ' With a 16-bit mask and no shift, the stored value is written unchanged, so the returned
        ' list matches the written word exactly.
        Dim VALUE As UShort = CUShort((RSV_TX_SPARE01VALUE And CUShort(65535)) << 0) + CUShort(0)
        Me.WriteRegister(AddrField, VALUE, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return listOfStructs
    End Function

    ''' <summary>
    ''' VGA register at REG_TX_VGA_ADDR. The list order (PRI before SEC, VGA1 before VGA2) differs
    ''' from the bit order used in the packed word.
    ''' </summary>
    Public Overridable Function Write_TX_VGA() As List(Of KeyValuePair(Of String, UShort))
        Dim listOfStructs As New List(Of KeyValuePair(Of String, UShort))
        Dim AddrField As Byte = meType.GetProperty("REG_TX_VGA_ADDR", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me) ' get value of property REG_TX_VGA_ADDR
        listOfStructs.Add(New KeyValuePair(Of String, UInt16)("REGISTER", CUShort(AddrField)))
        Dim RSV_TX_VGA As FieldInfo = meType.[GetField]("pvt_RSV_TX_VGA", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_RSV_TX_VGA
        Dim RSV_TX_VGA01VALUE As UShort = RSV_TX_VGA.GetValue(Me) ' get value of field pvt_RSV_TX_VGA
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("RSV_TX_VGA", RSV_TX_VGA01VALUE))
        Dim TXVGA1_PRI_CTUNE As FieldInfo = meType.[GetField]("pvt_TXVGA1_PRI_CTUNE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TXVGA1_PRI_CTUNE
        Dim TXVGA1_PRI_CTUNE01VALUE As UShort = TXVGA1_PRI_CTUNE.GetValue(Me) ' get value of field pvt_TXVGA1_PRI_CTUNE
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TXVGA1_PRI_CTUNE", TXVGA1_PRI_CTUNE01VALUE))
        Dim TXVGA1_SEC_CTUNE As FieldInfo = meType.[GetField]("pvt_TXVGA1_SEC_CTUNE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TXVGA1_SEC_CTUNE
        Dim TXVGA1_SEC_CTUNE01VALUE As UShort = TXVGA1_SEC_CTUNE.GetValue(Me) ' get value of field pvt_TXVGA1_SEC_CTUNE
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TXVGA1_SEC_CTUNE", TXVGA1_SEC_CTUNE01VALUE))
        Dim TXVGA2_PRI_CTUNE As FieldInfo = meType.[GetField]("pvt_TXVGA2_PRI_CTUNE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TXVGA2_PRI_CTUNE
        Dim TXVGA2_PRI_CTUNE01VALUE As UShort = TXVGA2_PRI_CTUNE.GetValue(Me) ' get value of field pvt_TXVGA2_PRI_CTUNE
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TXVGA2_PRI_CTUNE", TXVGA2_PRI_CTUNE01VALUE))
        Dim TXVGA2_SEC_CTUNE As FieldInfo = meType.[GetField]("pvt_TXVGA2_SEC_CTUNE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TXVGA2_SEC_CTUNE
        Dim TXVGA2_SEC_CTUNE01VALUE As UShort = TXVGA2_SEC_CTUNE.GetValue(Me) ' get value of field pvt_TXVGA2_SEC_CTUNE
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TXVGA2_SEC_CTUNE", TXVGA2_SEC_CTUNE01VALUE))
        Dim TXVGA_BIAS As FieldInfo = meType.[GetField]("pvt_TXVGA_BIAS", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase) ' get info about value of field pvt_TXVGA_BIAS
        Dim TXVGA_BIAS01VALUE As UShort = TXVGA_BIAS.GetValue(Me) ' get value of field pvt_TXVGA_BIAS
        listOfStructs.Add(New KeyValuePair(Of String, UShort)("TXVGA_BIAS", TXVGA_BIAS01VALUE))
        ' Layout: RSV 15, VGA2_SEC 14:12, VGA2_PRI 11:9, VGA1_SEC 8:7, VGA1_PRI 6:3, BIAS 2:0.
        ' Example: VGA2_PRI=2 and VGA1_PRI=9 give 0x400+0x48=0x448.
        Dim VALUE As UShort = CUShort((RSV_TX_VGA01VALUE And CUShort(1)) << 15) + CUShort((TXVGA2_SEC_CTUNE01VALUE And CUShort(7)) << 12) + CUShort((TXVGA2_PRI_CTUNE01VALUE And CUShort(7)) << 9) + CUShort((TXVGA1_SEC_CTUNE01VALUE And CUShort(3)) << 7) + CUShort((TXVGA1_PRI_CTUNE01VALUE And CUShort(15)) << 3) + CUShort((TXVGA_BIAS01VALUE And CUShort(7)) << 0) + CUShort(0)
        Me.WriteRegister(AddrField, VALUE, RF_LOAD.IMMEDIATE_LOAD, 255)
        Return listOfStructs
    End Function
End Class
