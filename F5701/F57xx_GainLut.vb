''' <summary>
''' Implements object to interact with F5701 gain lookup table file
''' </summary>
Public Class F57xx_GainLut
    Private _lutFileName As String = ""
    Public LutVga As Dictionary(Of UInt32, F5701_DLL.F5701.LutEntryVga)
    Public LutFe As Dictionary(Of UInt32, F5701_DLL.F5701.LutEntryFe)
    Private parent As Form
    Private _LutVgaSize As Byte = 0
    Private _LutFeSize As Byte = 0
    Private Const COLUMN_COUNT As Byte = 15
    Private Const ROW_COUNT As Byte = 128

    Public Property LutVgaSize() As Byte
        Get
            Return _LutVgaSize
        End Get
        Set(value As Byte)
            _LutVgaSize = value
        End Set
    End Property

    Public Property LutFeSize() As Byte
        Get
            Return _LutFeSize
        End Get
        Set(value As Byte)
            _LutFeSize = value
        End Set
    End Property

    ''' <summary>
    ''' Loads the lookup table file and builds the internal gain contol data structure
    ''' </summary>
    ''' <remarks>
    ''' Ignores any row in the file that starts with two slash characters like this //
    ''' </remarks>
    Public Property LutFileName() As String
        Get
            Return _lutFileName
        End Get
        Set(value As String)
            ' Declared outside the Try so the catch handler can report the line where loading
            ' stopped.
            Dim curLineNumber As UInteger = 0
            Dim lutRowCount As UInteger = 0


            ' Make sure the LUT file exists
            If Not FileIO.FileSystem.FileExists(value) Then
                ' Thrown before the Try, so a missing file reaches the caller instead of the
                ' message box.
                Throw New Exception("LUT File Not Found" & vbCrLf & value)
            End If

            ' Declare objects
            Try
                ' Built in locals and published only after every check passes, so a failed load
                ' keeps the previous tables, sizes and file name.
                Dim lut As New Dictionary(Of UInt32, F5701_DLL.F5701.LutEntryVga)
                Dim lute As New Dictionary(Of UInt32, F5701_DLL.F5701.LutEntryFe)
                ' ReadWrite sharing lets the file be read while another process has it open for
                ' writing.
                Using lutConfigFile As IO.FileStream = IO.File.Open(value, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                Dim LutReader As New IO.StreamReader(lutConfigFile)

                ' Read through the entire LUT file in
                While True
                    ' Counted before the skip test, so comment and blank lines are included and
                    ' the reported number matches the line in the file.
                    curLineNumber += 1
                    Dim line As String = LutReader.ReadLine

                    ' Skip over the line if it is a comment
                    If IsNothing(line) OrElse line.StartsWith("//") OrElse line.StartsWith("#") OrElse line = "" OrElse _
                        Not line.Contains(",") Then
                        ' Reached end of LUT file
                        If line Is Nothing Then
                            Exit While
                        Else
                            ' Blank line or comment
                            Continue While
                        End If
                    End If

                    Dim columns As String() = line.Split(",")
                    If IsNothing(columns) Then
                        ' Some error occured while splitting the values in row into different columns
                        Continue While
                    End If

                    ' Number of columns parsed does not match the expected column count 
                    If columns.Length <> COLUMN_COUNT Then
                        ' A trailing comma adds an empty 16th column, so "0,1,...,9," with 15
                        ' values is rejected.
                        Throw New Exception(String.Format("Incorrect number of columns. For Gain LUT each row must contain exactly {0} columns.", COLUMN_COUNT))
                    End If

                    ' Counts data rows, not distinct indices; comment, blank and comma-free lines
                    ' never reach here.
                    lutRowCount += 1

                    Dim index As Byte
                    ' Any value from 0 to 255 parses; nothing here limits the index to the row
                    ' count.
                    If Not Byte.TryParse(columns(0), index) Then
                        Throw New Exception("Error parsing lookup table index value")
                    End If

                    Dim isRx As Boolean
                    Dim isRxByte As Byte
                    If Not  Byte.TryParse(columns(1), isRxByte) Then
                        Throw New Exception("Error parsing lookup IsRx value value")
                    End If
                    ' Any nonzero value selects Rx, so 1 and 255 both mean Rx.
                    isRx = isRxByte <> 0

                    Dim Vga1RtuneValue As Byte
                    If Not Byte.TryParse(columns(2), Vga1RtuneValue) Then
                        Throw New Exception("Error parsing VGA RTune value")
                    End If

                    Dim Vga1PtPt2Value As Byte
                    If Not Byte.TryParse(columns(3), Vga1PtPt2Value) Then
                        Throw New Exception("Error parsing TX VGA1 PT_PT2 value")
                    End If

                    Dim Vga2CtrlValue As Byte
                    If Not Byte.TryParse(columns(4), Vga2CtrlValue) Then
                        Throw New Exception("Error parsing VGA2 CTRL value")
                    End If

                    Dim Vga1CtrlValue As Byte
                    If Not Byte.TryParse(columns(5), Vga1CtrlValue) Then
                        Throw New Exception("Error parsing VGA1 CTRL value")
                    End If

                    Dim VgaSw3p5Value As Byte
                    If Not Byte.TryParse(columns(6), VgaSw3p5Value) Then
                        Throw New Exception("Error parsing VGA SW 3.5 value")
                    End If

                    Dim VgaSw0p25Value As Byte
                    If Not Byte.TryParse(columns(7), VgaSw0p25Value) Then
                        Throw New Exception("Error parsing VGA SW 0.25 value")
                    End If

                    Dim RfVgaGainValue As Byte
                    If Not Byte.TryParse(columns(8), RfVgaGainValue) Then
                        Throw New Exception("Error parsing TX RF VGA GAIN value")
                    End If

                    Dim Vga2PtPt2Value As Byte
                    If Not Byte.TryParse(columns(9), Vga2PtPt2Value) Then
                        Throw New Exception("Error parsing TX VGA2 PT_PT2 value")
                    End If

                    Dim Vga2BiasValue As Byte
                    If Not Byte.TryParse(columns(10), Vga2BiasValue) Then
                        Throw New Exception("Error parsing VGA2 BIAS value")
                    End If

                    Dim Vga1BiasValue As Byte
                    If Not Byte.TryParse(columns(11), Vga1BiasValue) Then
                        Throw New Exception("Error parsing VGA1 BIAS value")
                    End If

                    Dim Lna2FbValue As Byte
                    If Not Byte.TryParse(columns(12), Lna2FbValue) Then
                        Throw New Exception("Error parsing RX LNA2 FB value")
                    End If

                    Dim Lna2GainValue As Byte
                    If Not Byte.TryParse(columns(13), Lna2GainValue) Then
                        Throw New Exception("Error parsing RX LNA2 GAIN value")
                    End If

                    Dim Lna1GainValue As Byte
                    If Not Byte.TryParse(columns(14), Lna1GainValue) Then
                        Throw New Exception("Error parsing RX LNA1 GAIN value")
                    End If

                    ' Start building  entity for this index to add to LUT vga
                    Dim vgaEntity As New F5701_DLL.F5701.LutEntryVga
                    With vgaEntity
                        .IsRx = isRx
                        .Vga2CtrlValue = Vga2CtrlValue
                        .Vga1CtrlValue = Vga1CtrlValue
                        .VgaSw3p5Value = VgaSw3p5Value
                        .VgaSw0p25Value = VgaSw0p25Value
                        .Vga1RtuneValue = Vga1RtuneValue
                        .Vga1PtPt2Value = Vga1PtPt2Value
                    End With
                    ' Done populating VGA TX and RX entities

                    ' Start building entity for this index to add to LUT fe
                    Dim feEntity As New F5701_DLL.F5701.LutEntryFe
                    With feEntity
                        .IsRx = isRx
                        .Lna2FbValue = Lna2FbValue
                        .Lna2GainValue = Lna2GainValue
                        .Lna1GainValue = Lna1GainValue
                        .Vga2BiasValue = Vga2BiasValue
                        .Vga1BiasValue = Vga1BiasValue
                        .RfVgaGainValue = RfVgaGainValue
                        .Vga2PtPt2Value = Vga2PtPt2Value
                    End With
                    ' Done populating FE TX and RX entities

                    ' Add on to current LUT. Store index and LUT entry in found in this row
                    lut(index) = vgaEntity
                    ' Both tables take the same key in the same row, so they always hold the same
                    ' set of indices. A repeated index replaces the earlier row, yet it still
                    ' counts toward the 128 rows, so the tables can end up with fewer than 128
                    ' entries.
                    lute(index) = feEntity

                End While

                ' Close the LUT file
                lutConfigFile.Close()
                End Using

                ' Make sure the LUT file contains exactly 2^7 rows
                If lutRowCount <> ROW_COUNT Then
                    ' Only the data rows are compared, so any number of comment or blank lines may
                    ' surround the 128 rows.
                    Throw New Exception(String.Format("Incorrect number of rows. The gain lookup table file must contain excatly {0} rows.", ROW_COUNT))
                End If

                ' Validation complete
                _lutFileName = value
                ' Both sizes come from the VGA table, which matches the FE table key for key. The
                ' count is at most 128 here, so it fits in a Byte.
                LutVgaSize = CType(lut.Count, Byte)
                LutFeSize = CType(lut.Count, Byte)
                LutVga = lut
                LutFe = lute
            Catch ex As Exception
                ' Load errors are shown and swallowed, so the caller sees no exception and the
                ' sizes stay 0 after a first failed load.
                Using New CenteredMessageBox(parent)
                    MessageBox.Show(String.Format("Exception in loading gain lookup table on line number {0}." & vbCrLf & "{1}" & vbCrLf & "{2}", curLineNumber, value, ex.Message))
                End Using
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Initializes GainLUT object w/ given CSV file delineating the gain LUT
    ''' </summary>
    ''' <param name="fileName">PAth to CSV file</param>
    ''' <remarks>
    ''' A CSV file with 128 entries contains the gain LUT
    ''' </remarks>
    Public Sub New(ByRef fileName As String, ByVal parentForm As Form)
        ' Must be set before LutFileName, because the setter uses it to center its error message
        ' box.
        parent = parentForm
        ' Initialize values
        LutFileName = fileName

    End Sub

    ''' <summary>
    ''' Leaves both tables Nothing and both sizes 0, so every accessor throws "Invalid lookup table"
    ''' until a file loads.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Returns the VGA lookup table entry at the requested index
    ''' </summary>
    ''' <param name="index">Index in LUT vga table</param>
    Public Function GetLookupTableVgaEntry(ByRef index As Byte) As F5701_DLL.F5701.LutEntryVga
        ' The size test comes first so an unloaded object throws here instead of touching a
        ' Nothing dictionary.
        If LutVgaSize = 0 Then Throw New Exception("Invalid lookup table")
        Dim lutEntry As F5701_DLL.F5701.LutEntryVga
        If LutVga.ContainsKey(index) Then
            lutEntry = LutVga(index)
        Else
            Throw New Exception("Invalid lookup table index")
        End If
        Return lutEntry
    End Function


    Public Function GetLookupTableFeEntry(ByRef index As Byte) As F5701_DLL.F5701.LutEntryFe
        ' The size test comes first so an unloaded object throws here instead of touching a
        ' Nothing dictionary.
        If LutFeSize = 0 Then Throw New Exception("Invalid lookup table")
        Dim lutEntry As F5701_DLL.F5701.LutEntryFe
        If LutFe.ContainsKey(index) Then
            lutEntry = LutFe(index)
        Else
            Throw New Exception("Invalid lookup table index")
        End If
        Return lutEntry
    End Function

    Public Function ContainsVga(ByRef index As UInteger) As Boolean
        If LutVgaSize = 0 Then Throw New Exception("Invalid lookup table")
        ' An index at or above the size throws instead of returning False; False is only possible
        ' for a missing key below the size.
        If index >= LutVgaSize Then Throw New Exception("Invalid lookup table index")
        Dim ret As Boolean
        If LutVga.ContainsKey(index) Then
            ret = True
        Else
            ret = False
        End If
        Return ret
    End Function

    Public Function ContainsFe(ByRef index As UInteger) As Boolean
        If LutFeSize = 0 Then Throw New Exception("Invalid lookup table")
        ' An index at or above the size throws instead of returning False; False is only possible
        ' for a missing key below the size.
        If index >= LutFeSize Then Throw New Exception("Invalid lookup table index")
        Dim ret As Boolean
        If LutFe.ContainsKey(index) Then
            ret = True
        Else
            ret = False
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Updates the specified LUT entry with the new values
    ''' </summary>
    ''' <param name="index">0 to 127 </param>
    ''' <param name="newLutEntry">New LUT entries</param>
    Public Sub Update(ByRef index As Byte, ByRef newLutEntry As F5701_DLL.F5701.LutEntryVga)
        If LutVgaSize = 0 Then Throw New Exception("Invalid lookup table")
        ' Only indices below the loaded size are accepted; an index missing from the table but
        ' below the size is added rather than replaced.
        If index >= LutVgaSize Then Throw New Exception("Invalid lookup table index")
        LutVga(index) = newLutEntry
    End Sub

    ''' <summary>
    ''' Updates the specified LUT entry with the new values
    ''' </summary>
    ''' <param name="index">0 to 127 </param>
    ''' <param name="newLutEntry">New LUT entries</param>
    Public Sub Update(ByRef index As Byte, ByRef newLutEntry As F5701_DLL.F5701.LutEntryFe)
        If LutFeSize = 0 Then Throw New Exception("Invalid lookup table")
        ' Only indices below the loaded size are accepted; an index missing from the table but
        ' below the size is added rather than replaced.
        If index >= LutFeSize Then Throw New Exception("Invalid lookup table index")
        LutFe(index) = newLutEntry
    End Sub


End Class
