''' <summary>
''' The jobs of the program's window, run through Form1 as the program joins them.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub StartConnectsToTheBoardAndLoadsTheDefaultLut()
        Using driver As New FormDriver()
            Assert.Equal("USB interface board connected.", driver.Form.toolStrLblConnectionStatus.Text)
            Assert.True(driver.Dut().HasValidDriverHandle)
            Dim gainLut = driver.Field(Of F57xx_GainLut)("gainLut")
            Assert.Equal(128, CInt(gainLut.LutVgaSize))
            Assert.True(gainLut.GetLookupTableFeEntry(0).IsRx)
            Assert.False(gainLut.GetLookupTableFeEntry(127).IsRx)
            Assert.Empty(driver.Messages)
        End Using
    End Sub
End Class
