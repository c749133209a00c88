Imports F5701_DLL

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' F5701 as the program drives it, against the simulated board and chip in stubs/.
''' </summary>
Public Class DeviceTests
    Implements IDisposable

    Private ReadOnly dut As F5701_DLL.F5701

    Public Sub New()
        dut = OpenBoard()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        dut.Close()
    End Sub

    ''' <summary>
    ''' Opens the first listed board by serial & "A" (SPI) and serial & "B" (level shifter), as Form1.OpenBoard does.
    ''' </summary>
    Friend Shared Function OpenBoard() As F5701_DLL.F5701
        Dim device As New F5701_DLL.F5701()
        Dim serial = device.GetSerialNumberArrayConfiguredDeviceType()(0)
        device.Open(Channel(serial & "A"), Channel(serial & "B"), True)
        Return device
    End Function

    Private Shared Function Channel(serial As String) As IDTftdi.FTDI_BOARD_CONFIGURATION
        Return New IDTftdi.FTDI_BOARD_CONFIGURATION With {.FT_SPECIFY_SERIAL_NUMBER = True, .FT_DESIRED_SERIAL = serial,
            .FT_MODEL = FTD2XX.FTDI.FT_DEVICE.FT_DEVICE_2232H, .FT_DESCRIPTION = IDTftdi.FT_ZALNORIA_DESCRIPTION.FT_ZALNORIA_DESCRIPTION_5701}
    End Function

    <Fact>
    Public Sub BoardOpensBySerialClosesAndReopens()
        Dim count As UInteger
        dut.GetNumberOfConnectedDevices(count)
        Assert.True(count > 0)
        Assert.True(dut.IsOpen)
        dut.Close()
        Assert.False(dut.IsOpen)
        dut.Open()
        Assert.True(dut.IsOpen)
        Dim serial = dut.GetSerialNumberArrayConfiguredDeviceType()(0)
        Assert.ThrowsAny(Of Exception)(Sub() dut.Open(Channel(serial & "X"), Channel(serial & "B"), True))
    End Sub

    <Fact>
    Public Sub ProgramDeviceDefaultsReachesTheChip()
        dut.SetDevice(F5701_DLL.F5701.F5701_DEVICE.F5701ZL_H6H)
        Dim written = dut.ProgramDeviceDefaults()
        Dim defaults = dut.GetDeviceDefaultsF5701ZL_H6H()
        Dim second = OpenBoard()
        Try
            Assert.Equal(defaults("pvt_TX_DRV_BIAS"), second.TX_DRV_BIAS)
            Assert.Equal(defaults("pvt_RXVGA2_CTUNE_PRI"), second.RXVGA2_CTUNE_PRI)
            Assert.Equal(defaults("pvt_PD_BIAS_BUF_CTRL"), second.PD_BIAS_BUF_CTRL)
            Assert.Equal(defaults("pvt_RX_MIX_DAC"), second.RX_MIX_DAC)
            Assert.Equal(defaults("pvt_TXLO_BIAS_INBUFF"), second.TXLO_BIAS_INBUFF)
            Assert.Contains(New KeyValuePair(Of String, UShort)("REGISTER", dut.REG_TXLO_SPARE_ADDR), written)
        Finally
            second.Close()
        End Try
    End Sub
End Class
