' Holds the F5701 device table and connection settings. DefineDeviceStructures rebuilds the
' DEVICES array as two entries, each pairing ID field values with a device type, and
' ConvertDeviceNameToString turns a device type into its display name. The rest declares readback
' mask properties, a readback-every-write switch stored in pvt_readbackEveryWrite, and the chip
' address and chip select for the connection.
Imports System.ComponentModel
Imports F5700_DLL.Utilities


Partial Public Class F5701
Implements INotifyPropertyChanged


#Region "--- Chip Properties and Types ---"

Private Sub DefineDeviceStructures()
    ' ReDim without Preserve drops any earlier table and leaves exactly indices 0 and 1, so the
    ' two entries below make up the whole table.
    ReDim DEVICES(1)
    DEVICES(0) = New DeviceOptions With {
        .ID_CLASS = &H1,
        .ID_FREQ = &H1,
        .BASE_REV = &H1,
        .METAL_REV = &H1,
        .VARIANTS = &H1,
        .DEVICE_TYPE = F5701_DEVICE.F5701ZL_H8
    }

    ' Only BASE_REV, METAL_REV and VARIANTS differ from entry 0 (2/0/0 against 1/1/1), so those
    ' fields alone separate the two device types.
    DEVICES(1) = New DeviceOptions With {
        .ID_CLASS = &H1,
        .ID_FREQ = &H1,
        .BASE_REV = &H2,
        .METAL_REV = &H0,
        .VARIANTS = &H0,
        .DEVICE_TYPE = F5701_DEVICE.F5701Y_H8
    }
End Sub

Public Overloads Function ConvertDeviceNameToString(ByRef device As F5701_DEVICE) As String
    Select Case device
        Case F5701_DEVICE.F5701ZL_H8
            Return "F5701ZL_H8"
        Case F5701_DEVICE.F5701ZL_H6
            Return "F5701ZL_H6"
        Case F5701_DEVICE.F5701ZL_H6H
            Return "F5701ZL_H6H"
        Case F5701_DEVICE.F5701ZL_L8
            Return "F5701ZL_L8"
        Case F5701_DEVICE.F5701ZL_L6
            Return "F5701ZL_L6"
        Case F5701_DEVICE.F5701Y_H8
            Return "F5701Y_H8"
        Case F5701_DEVICE.F5701Y_H6
            Return "F5701Y_H6"
        Case F5701_DEVICE.F5701Y_H6H
            Return "F5701Y_H6H"
        Case F5701_DEVICE.F5701Y_L8
            Return "F5701Y_L8"
        Case F5701_DEVICE.F5701Y_L6
            Return "F5701Y_L6"
        ' Any value without a case, including an integer cast to the enum that matches no member,
        ' returns UNKNOWN instead of throwing.
        Case Else
            Return "UNKNOWN"
    End Select
End Function

#End Region
#Region "--- Stuff ---"

'--- Readback ---
Public ReadOnly Property REG_TXLO_CT_READ_COMP_MASK As UShort
''' <summary>
''' These masks are read-only auto-properties, so only code inside this class can assign them.
''' </summary>
Public ReadOnly Property REG_TXLO_SPARE_READ_COMP_MASK As UShort
Public ReadOnly Property REG_TX_DRV_BIAS_READ_COMP_MASK As UShort
Public ReadOnly Property REG_TX_FE_SET_READ_COMP_MASK As UShort
Public ReadOnly Property REG_TX_IDAC_READ_COMP_MASK As UShort
Public ReadOnly Property REG_TX_LODRV_BIAS_READ_COMP_MASK As UShort
Public ReadOnly Property REG_TX_MIX_BIAS_READ_COMP_MASK As UShort
Public ReadOnly Property REG_TX_PA_BIAS_READ_COMP_MASK As UShort
Public ReadOnly Property REG_TX_QDAC_READ_COMP_MASK As UShort
Public ReadOnly Property REG_TX_RFVGA_READ_COMP_MASK As UShort
Public ReadOnly Property REG_TX_SPARE_READ_COMP_MASK As UShort
Public ReadOnly Property REG_TX_VGA_READ_COMP_MASK As UShort
Public ReadOnly Property REG_TX_VGA_SET_READ_COMP_MASK As UShort

''' <summary>
''' Enables readback after every write register
''' </summary>
Public Property READBACK_EVERY_WRITE As Boolean
    Get
        Return pvt_readbackEveryWrite
    End Get
    Set(value As Boolean)
        ' The setter stores the value with no checks or other side effects.
        pvt_readbackEveryWrite = value
    End Set
End Property
#End Region
#Region "--- Constructor ---"

#End Region
#Region "--- Connection ---"
Public Property ChipAddress As Byte
Public Property ChipSelect As FtdiMpsseSpi.ChipSelect
#End Region
#Region "--- Register Files ---"
        ''' <summary>
        ''' ReadOnly fixes only the list reference; callers can still add or remove names.
        ''' </summary>
        Public ReadOnly Property RegPropertyNames As List(Of String)
#End Region

End Class
