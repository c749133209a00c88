''' <summary>
''' The jobs of the program's window, run through Form1 as the program joins them.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub StartConnectsToTheBoardAndLoadsTheDefaultLut()
        Using driver As New FormDriver()
            ' The status bar reports the connection the poll made in the driver's constructor.
            Assert.Equal("USB interface board connected.", driver.Form.toolStrLblConnectionStatus.Text)
            ' The auto-close timer closes the board again after the poll opened it.
            driver.WaitFor(Function() Not driver.Dut().IsOpen)
            ' The default table loaded at start holds 128 entries: entry 0 is receive and entry
            ' 127 transmit.
            Dim gainLut = driver.Field(Of F57xx_GainLut)("gainLut")
            Assert.Equal(128, CInt(gainLut.LutVgaSize))
            Assert.True(gainLut.GetLookupTableFeEntry(0).IsRx)
            Assert.False(gainLut.GetLookupTableFeEntry(127).IsRx)
            Assert.Empty(driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub HelpDialogsAndBlockDiagramOpenAndExitAsksFirst()
        Using driver As New FormDriver()
            ' Each help item opens a program dialog that is recorded by its title, giving three
            ' messages; Install IO Drivers is the second.
            driver.Form.AboutToolStripMenuItem.PerformClick()
            driver.Form.InstallIODriversToolStripMenuItem.PerformClick()
            driver.Form.EVBConnectionsToolStripMenuItem.PerformClick()
            driver.Form.tabMainForm.SelectedTab = driver.Form.tabPageBlockDiagram
            Assert.NotNull(driver.Form.pbBlockDiagram.Image)
            Assert.Equal(3, driver.Messages.Count)
            Assert.Contains("Install IO Drivers", driver.Messages(1))
            ' No to the exit question leaves the window open; the question is the fourth message.
            driver.Answers.Enqueue(DialogResult.No)
            driver.Form.ExitToolStripMenuItem.PerformClick()
            Assert.Contains("Are you sure you want to exit?", driver.Messages(3))
            Assert.True(driver.Form.Visible)
        End Using
    End Sub
End Class
