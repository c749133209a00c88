Imports System.Reflection

''' <summary>
''' The jobs of the Gain LUT tab and menus, run through Form1 against the simulated chip's LUT memory and registers.
''' </summary>
Public Class GainLutTests

    ''' <summary>
    ''' A gain table CSV: entries 0..63 receive, 64..127 transmit; every field of every entry moves with seed.
    ''' </summary>
    Private Shared Function WriteCsv(seed As Integer, Optional columns As Integer = 15) As String
        ' Each row holds the index, the IsRx flag, then the fields. Transmit-only columns are 0 on
        ' receive rows, and receive-only columns are 0 on transmit rows.
        Dim path = IO.Path.GetTempFileName()
        ' A header line starting with # comes before the 128 rows.
        Dim lines As New List(Of String) From {"# index, IsRx, ..."}
        For i = 0 To 127
            ' n shifts the values with the seed; rows 0 to 63 are receive, 64 to 127 transmit.
            Dim n = i + seed, rx = i < 64, tx = Not rx
            ' The row has 16 values, so the default of 15 columns drops the last 0, and fewer
            ' columns give a CSV the loader refuses. For i = 70 and seed 1, n = 71 and the third
            ' column is 71 Mod 8 = 7.
            Dim row = {i, If(rx, 1, 0), If(tx, n Mod 8, 0), If(tx, n And 1, 0), i Mod 32, n Mod 32, n And 1, (n >> 1) And 1,
                If(tx, n Mod 16, 0), If(tx, (n >> 1) And 1, 0), n Mod 8, n Mod 16, If(rx, n Mod 4, 0), If(rx, n Mod 16, 0), If(rx, (n >> 2) Mod 4, 0), 0}
            lines.Add(String.Join(",", row.Take(columns)))
        Next
        IO.File.WriteAllLines(path, lines)
        Return path
    End Function

    ''' <summary>
    ''' Puts a table loaded from a CSV in use, as File > Load Gain Lookup Table does.
    ''' </summary>
    Private Shared Function LoadLut(driver As FormDriver, seed As Integer) As F57xx_GainLut
        ' The table is built straight from the CSV, without the file dialog.
        Dim lut As New F57xx_GainLut(WriteCsv(seed), driver.Form)
        ' gainLut is private, so reflection installs the table as the one in use.
        GetType(Form1).GetField("gainLut", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(driver.Form, lut)
        Return lut
    End Function

    ''' <summary>
    ''' Every entry of the table, read back from the LUT memory of the chip at address 0 as receive or transmit entry.
    ''' </summary>
    Private Shared Sub AssertChipHolds(driver As FormDriver, lut As F57xx_GainLut)
        ' The board is opened again first, since the form's auto-close timer may have closed it.
        driver.Form.OpenBoard()
        Dim dut = driver.Dut()
        For i As Byte = 0 To 127
            Dim vga = lut.GetLookupTableVgaEntry(i), fe = lut.GetLookupTableFeEntry(i)
            ' Each entry is read with the receive or transmit reader its IsRx picks, then cast to
            ' the common entry type so it compares with the table's.
            Dim chipVga As F5701_DLL.F5701.LutEntryVga = If(vga.IsRx, CType(dut.ReadLocalLut_RxVgaStruct(i, 0), F5701_DLL.F5701.LutEntryVga), CType(dut.ReadLocalLut_TxVgaStruct(i, 0), F5701_DLL.F5701.LutEntryVga))
            Dim chipFe As F5701_DLL.F5701.LutEntryFe = If(fe.IsRx, CType(dut.ReadLocalLut_RxFeStruct(i, 0), F5701_DLL.F5701.LutEntryFe), CType(dut.ReadLocalLut_TxFeStruct(i, 0), F5701_DLL.F5701.LutEntryFe))
            ' IsRx is copied from the table, so the comparison covers the gain fields alone.
            chipVga.IsRx = vga.IsRx
            chipFe.IsRx = fe.IsRx
            Assert.Equal(vga, chipVga)
            Assert.Equal(fe, chipFe)
        Next
    End Sub

    <Fact>
    Public Sub LoadMenuPutsAGoodCsvInUseAndKeepsTheTableWhenACsvIsRefused()
        Using driver As New FormDriver()
            ' With seed 5, entry 0 has n = 5, which is the 5 checked in Vga1CtrlValue below.
            FieldControlTests.AnswerFileDialog(WriteCsv(5))
            driver.Form.OpenGainLutMenuItem.PerformClick()
            Dim inUse = driver.Field(Of F57xx_GainLut)("gainLut")
            Assert.Equal(5, CInt(inUse.GetLookupTableVgaEntry(0).Vga1CtrlValue))
            Assert.Contains("Gain lookup table loaded successfully.", driver.Messages.Last)
            ' Messages are cleared so the checks below see only those of the refused load.
            driver.Messages.Clear()
            ' A 14-column CSV is one column short, so this load is refused.
            FieldControlTests.AnswerFileDialog(WriteCsv(0, 14))
            driver.Form.OpenGainLutMenuItem.PerformClick()
            ' The refused load must leave the very same table object in use.
            Assert.Same(inUse, driver.Field(Of F57xx_GainLut)("gainLut"))
            Assert.Contains(driver.Messages, Function(m) m.Contains("Incorrect number of columns"))
            Assert.DoesNotContain(driver.Messages, Function(m) m.Contains("loaded successfully"))
        End Using
    End Sub

    <Fact>
    Public Sub ProgramGainLutMenuAndProgramDefaultsWriteEveryEntry()
        Using driver As New FormDriver()
            Dim lut = LoadLut(driver, 1)
            ' The menu item writes every entry of the table in use to the chip.
            driver.Form.ProgramGainLutToolStripMenuItem.PerformClick()
            AssertChipHolds(driver, lut)

            ' A second seed gives different values, so the defaults button, with the gain LUT
            ' included, must rewrite every entry.
            lut = LoadLut(driver, 2)
            driver.Form.chkIncludeGainLUT.Checked = True
            driver.Form.btnSetDefaults.PerformClick()
            AssertChipHolds(driver, lut)
            Assert.Empty(driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub SramEntrySelectSelectsEntryAndShowsItReadFromChip()
        Using driver As New FormDriver()
            Dim lut = LoadLut(driver, 3)
            driver.Form.ProgramGainLutToolStripMenuItem.PerformClick()
            driver.Form.tabMainForm.SelectedTab = driver.Form.tabPageGainLUT
            ' In local mode, moving the slider selects entry 70: LUT_PTR becomes 70, and LUT_TRN 1
            ' because entries from 64 up are transmit.
            driver.Form.trkGainLutIndex.Value = 70
            Assert.Equal(70, CInt(driver.Dut().LUT_PTR))
            Assert.Equal(1, CInt(driver.Dut().LUT_TRN))
            ' The fast-gain controls show entry 70 as read from the chip, which equals the table
            ' programmed above.
            Assert.Equal(CInt(lut.GetLookupTableFeEntry(70).RfVgaGainValue), CInt(driver.Form.nudFastGainRfVgaGain.Value))
            Assert.Equal(CInt(lut.GetLookupTableVgaEntry(70).Vga1RtuneValue), CInt(driver.Form.nudFastGainVga1RTune.Value))

            ' In global mode, Update Now follows the slider, and entry 12, a receive entry, gives
            ' LUT_TRN 0.
            driver.Form.rbGainLutLGlobal.Checked = True
            driver.Form.trkGainLutIndex.Value = 12
            driver.Form.btnGainLutUpdateNow.PerformClick()
            Assert.Equal(12, CInt(driver.Dut().LUT_PTR))
            Assert.Equal(0, CInt(driver.Dut().LUT_TRN))
            Assert.Equal(CInt(lut.GetLookupTableFeEntry(12).Lna2GainValue), CInt(driver.Form.nudFastGainLna2Gain.Value))
            Assert.Empty(driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub LutEditorShowsRxTxSavesProgramsAndCancels()
        Using driver As New FormDriver()
            Dim lut = LoadLut(driver, 4)
            Dim form = driver.Form
            form.tabMainForm.SelectedTab = form.tabPageGainLUT
            form.tabControlLut.SelectedTab = form.tabPageLutEditor
            form.chkSramEditEn.Checked = True
            ' Entry 0 is receive, so the RX radio is set and the LNA2 gain control is enabled,
            ' while the Vga1Rtune control is not.
            Assert.True(form.rbSramEditVgaRx.Checked)
            Assert.True(form.nudSramEditFeLna2Gain.Enabled)
            Assert.False(form.nudSramEditVga1Rtune.Enabled)
            ' Index 70 is a transmit entry, so the editor flips to TX and enables the transmit
            ' fields.
            form.trkSramEditLutIndex.Value = 70
            Assert.True(form.rbSramEditVgaTx.Checked)
            Assert.False(form.nudSramEditFeLna2Gain.Enabled)
            Assert.True(form.nudSramEditFeRfVgaGain.Enabled)
            form.nudSramEditFeRfVgaGain.Value = 13
            ' This button writes the edited entry to the chip's LUT and selects it, hence LUT_PTR
            ' 70 and LUT_TRN 1.
            form.btnSaveProgramSramActivate.PerformClick()
            form.OpenBoard()
            Assert.Equal(13, CInt(driver.Dut().ReadLocalLut_TxFeStruct(70, 0).RfVgaGainValue))
            Assert.Equal(70, CInt(driver.Dut().LUT_PTR))
            Assert.Equal(1, CInt(driver.Dut().LUT_TRN))

            form.trkSramEditLutIndex.Value = 10
            Assert.True(form.rbSramEditVgaRx.Checked)
            form.nudSramEditFeLna2Gain.Value = 2
            ' Save changes only the table held by the program.
            form.btnLutEditSave.PerformClick()
            Assert.Equal(2, CInt(lut.GetLookupTableFeEntry(10).Lna2GainValue))
            form.nudSramEditFeLna2Gain.Value = 5
            ' This button sends the edited values straight to the field registers, and entry 70
            ' keeps its 13 in the table.
            form.btnSaveProgramDirect.PerformClick()
            Assert.Equal(5, CInt(driver.Dut().RX_LNA2_GAIN))
            Assert.Equal(13, CInt(lut.GetLookupTableFeEntry(70).RfVgaGainValue))

            form.nudSramEditFeLna2Gain.Value = 9
            ' Cancel puts back 5, the last value sent rather than the 9 typed, and turns editing
            ' off.
            form.btnLutEditCancel.PerformClick()
            Assert.Equal(5, CInt(form.nudSramEditFeLna2Gain.Value))
            Assert.False(form.chkSramEditEn.Checked)
            Assert.Empty(driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub DirectEntryReachesSetRegisters()
        Using driver As New FormDriver()
            Dim lut = LoadLut(driver, 5)
            Dim form = driver.Form
            form.tabMainForm.SelectedTab = form.tabPageGainLUT
            form.tabControlLut.SelectedTab = form.tabPageLutDirectEntry
            ' With auto send on, moving the slider alone sends entry 70's transmit fields to their
            ' registers.
            form.chkDirectAutoSend.Checked = True
            form.trkRegisterLutIndex.Value = 70
            form.OpenBoard()
            Dim dut = driver.Dut()
            Dim vga = lut.GetLookupTableVgaEntry(70), fe = lut.GetLookupTableFeEntry(70)
            Assert.Equal({vga.Vga1RtuneValue, vga.Vga1CtrlValue, fe.RfVgaGainValue, fe.Vga1BiasValue},
                         {dut.TXVGA1_RTUNE, dut.TXVGA1_CTRL, dut.TX_RFVGA_GAIN, dut.TXVGA1_BIAS}.Select(Function(v) CByte(v)))

            ' With auto send off, only the Update Now click sends entry 10's receive fields.
            form.chkDirectAutoSend.Checked = False
            form.trkRegisterLutIndex.Value = 10
            form.btnDirectUpdateNow.PerformClick()
            vga = lut.GetLookupTableVgaEntry(10)
            fe = lut.GetLookupTableFeEntry(10)
            Assert.Equal({vga.Vga1CtrlValue, fe.Lna2GainValue, fe.Lna1GainValue, fe.Vga1BiasValue},
                         {dut.RXVGA1_CTRL, dut.RX_LNA2_GAIN, dut.RX_LNA1_GAIN, dut.RXVGA1_BIAS}.Select(Function(v) CByte(v)))
            Assert.Empty(driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub LutRegisterReadShowsPointerAndDirection()
        Using driver As New FormDriver()
            driver.Form.tabMainForm.SelectedTab = driver.Form.tabPageGainLUT
            driver.Form.tabControlLut.SelectedTab = driver.Form.TabPageLutRegister
            driver.Form.OpenBoard()
            ' Pointer 93 with TX is written straight through dut to chip 0, so the read button has
            ' to fetch it from the chip.
            driver.Dut().WriteLocalFastGainSwitching(93, F5701_DLL.F5701.LUT_TXRX.TX, F5701_DLL.F5701.LUT_LATCH_ENABLE.IMMEDIATE_LOAD, 0)
            driver.Form.btnLutRegisterRead.PerformClick()
            Assert.Equal(93, CInt(driver.Form.nudLutPtr.Value))
            Assert.True(driver.Form.chkLblLutTrn.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub TabNoticeAndResyncAfterLutCommandComplete()
        Using driver As New FormDriver()
            LoadLut(driver, 6)
            Dim form = driver.Form
            ' With the gain LUT excluded, opening the Gain LUT tab shows the notice as the only
            ' message.
            form.chkIncludeGainLUT.Checked = False
            form.tabMainForm.SelectedTab = form.tabPageGainLUT
            Assert.Contains("'Include Gain LUT Data' control is not currently checked", driver.Messages.Single)
            form.tabControlLut.SelectedTab = form.tabPageLutDirectEntry
            form.trkRegisterLutIndex.Value = 10
            form.btnDirectUpdateNow.PerformClick()
            ' The chip must not already hold 14, the value the resync below brings.
            Assert.NotEqual(14, CInt(driver.Dut().RX_LNA2_GAIN))

            ' This Yes answers the out-of-sync question raised after the switch to the receive
            ' controls.
            driver.Answers.Enqueue(DialogResult.Yes)
            form.tabMainForm.SelectedTab = form.tabPageReceiveControls
            form.tabReceiveControls.SelectedTab = form.tabRxVgaFeSet
            form.tabRxVgaFeSet.Focus()
            ' The message loop runs so the question can appear and be answered.
            driver.Pump(600)
            Assert.Contains("out of sync", driver.Messages.Last)
            form.OpenBoard()
            Assert.Equal({14, 3, 3}, {driver.Dut().RX_LNA2_GAIN, driver.Dut().RX_LNA1_GAIN, driver.Dut().RX_LNA2_FB}.Select(Function(v) CInt(v)))
            ' Two boxes were shown in all: the tab notice and the out-of-sync question.
            Assert.Equal(2, driver.Messages.Count)
        End Using
    End Sub
End Class
