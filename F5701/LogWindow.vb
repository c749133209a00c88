' Writes timestamped, column-aligned lines into a RichTextBox for register reads and writes, named
' fields, fast-beam settings and free text, then saves that text to a file the user picks. Every
' logging overload first checks the enable checkbox, builds one line with String.Format and
' appends it, so nothing is recorded while the box is unchecked. One Byte-register overload also
' keeps the last logged register, value and time so it can drop quick repeats. The save methods
' remember the last folder used, and every dialog is shown inside a CenteredMessageBox scope tied
' to the owning form.
Option Explicit On
Option Strict On
Option Infer Off

Imports System.IO
Imports Microsoft.VisualBasic.FileIO.FileSystem

Public Class LogWindow
    ''' ***********************************************************************************
    ''' "PUBLIC ENUMERATORS"
    ''' ***********************************************************************************

    Public Enum ReadWriteEnum
        ''' <summary>
        ''' Entries print these names through ToString, right-aligned in a five-character column, so
        ''' longer names such as READ_ERROR (ten characters) push the later columns of that line to
        ''' the right.
        ''' </summary>
        READ
        WRITE
        READ_ERROR
        WRITE_ERROR
        RESET
    End Enum

    ''' ***********************************************************************************
    ''' "CONSTANT DECLARATIONS"
    ''' ***********************************************************************************
    Public MAX_LINES As Integer = 500
    ''' <summary>
    ''' Only the Sub form of SaveLogFile reads this when it builds the suggested file name.
    ''' </summary>
    Private _logFileBaseName As String = "LogFile"   'Default log file base name
    Private txtBoxObj As System.Windows.Forms.RichTextBox
    Private chkEnable As System.Windows.Forms.CheckBox
    Private mainForm As System.Windows.Forms.Form
    ''' <summary>
    ''' Starts at the Documents folder and is replaced by the folder of each file chosen in a save
    ''' dialog, so the next dialog opens where the last save went.
    ''' </summary>
    Private savePath As String
    ''' <summary>
    ''' Used only by the Byte register overload of AddLogEntry; these fields hold the time, register
    ''' and value of the last entry that overload actually wrote.
    ''' </summary>
    Private lastDateTime As Date
    Private currentDateTime As Date
    Private lastRegister As UShort
    Private lastValue As UShort

    ''' <summary>
    ''' The form, text box and checkbox are kept as references, not copies. chkEnable is typed as
    ''' CheckBox, so if an InvertedCheckbox is passed, the base CheckBox.Checked is read, because
    ''' that class hides the property with Overloads rather than overriding it; logging then follows
    ''' the non-inverted state.
    ''' </summary>
    Public Sub New(ByRef mainFormObj As System.Windows.Forms.Form, ByRef textBoxObject As System.Windows.Forms.RichTextBox, ByVal checkBoxEnable As System.Windows.Forms.CheckBox)
        'Capture the Form name that instantiated the Log Message Window object
        mainForm = mainFormObj
        chkEnable = checkBoxEnable
        txtBoxObj = textBoxObject
        ' Clears the text box so the log starts empty for this instance.
        txtBoxObj.Clear()
        savePath = FileIO.SpecialDirectories.MyDocuments  'Set the default path to MyDocuments
        ' Both times start equal, so the first delta is measured from construction. With
        ' lastRegister and lastValue at 0, a first Byte entry for register 0 with value 0 within
        ' 10 ms of construction is suppressed.
        currentDateTime = Now
        lastDateTime = currentDateTime
        lastRegister = 0
        lastValue = 0
    End Sub

    ''' <summary>
    ''' No validation is applied; an empty name gives a suggested file name that starts with "_".
    ''' </summary>
    Public Property LogFileBaseName() As String
        Get
            Return _logFileBaseName
        End Get
        Set(ByVal value As String)
            _logFileBaseName = value
        End Set
    End Property

    ''' <summary>
    ''' Each logging method follows this pattern: nothing is built when the checkbox is off, so
    ''' those events are lost rather than queued. The 18-character stamp is left-aligned and padded
    ''' to 20, and vbCrLf ends the line before AppendText adds it.
    ''' </summary>
    Sub AddLogEntry(ByRef logTxt As String)
        If chkEnable.Checked = True Then
            Dim logEntry As String = String.Format("{0, -20} {1} {2}", GetDateTimeStamp, logTxt, vbCrLf)
            txtBoxObj.AppendText(logEntry)
        End If
    End Sub

    Sub SetFastBeamLocalLogEntry(ByRef readWrite As ReadWriteEnum, ByRef chipAddress As Integer, ByRef index As Byte)
        If chkEnable.Checked = True Then
            ' For chipAddress 26 and index 5 this prints "0x1A" and "0x0005". X2 and X4 set
            ' minimum digit counts, so a chip address of 300 still prints in full as "0x12C".
            Dim logTxt As String = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 20}     0x{4, 4:X4} {5}", GetDateTimeStamp, readWrite.ToString, chipAddress, "LOCAL FAST BEAM", index, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    ''' <summary>
    ''' UInteger form of the same layout; an index above 0xFFFF prints more than four hex digits.
    ''' </summary>
    Sub SetFastBeamLocalLogEntry(ByRef readWrite As ReadWriteEnum, ByRef chipAddress As Integer, ByRef index As UInteger)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 20}     0x{4, 4:X4} {5}", GetDateTimeStamp, readWrite.ToString, chipAddress, "LOCAL FAST BEAM", index, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub
    ''' <summary>
    ''' "N/A" takes the place of the chip address so global lines line up with local ones.
    ''' </summary>
    Sub SetFastBeamGlobalLogEntry(ByRef readWrite As ReadWriteEnum, ByRef index As Byte)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}     N/A {2, 20}     0x{3, 4:X4} {4}", GetDateTimeStamp, readWrite.ToString, "GLOBAL FAST BEAM", index, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    ''' <summary>
    ''' The "FBS" tag sits in a five-wide column, and the channel follows the index as a second
    ''' four-digit hex field.
    ''' </summary>
    Sub AddFastBeamLocalLogEntry(ByRef readWrite As ReadWriteEnum, ByRef chipAddress As Integer, ByRef index As Byte, ByRef channel As Byte)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 5}     0x{4, 4:X4} 0x{5, 4:X4} {6}", GetDateTimeStamp, readWrite.ToString, chipAddress, "FBS", index, channel, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    Sub AddFastBeamLocalLogEntry(ByRef readWrite As ReadWriteEnum, ByRef chipAddress As Integer, ByRef index As Byte)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 5}     0x{4, 4:X4} {5}", GetDateTimeStamp, readWrite.ToString, chipAddress, "FBS", index, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub


    Sub AddFastBeamLocalLogEntry(ByRef readWrite As ReadWriteEnum, ByRef chipAddress As Integer, ByRef index As UInteger, ByRef channel As Byte)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 5}     0x{4, 4:X4} 0x{5, 4:X4} {6}", GetDateTimeStamp, readWrite.ToString, chipAddress, "FBS", index, channel, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    ''' <summary>
    ''' hv is printed as a two-digit hex field between the index and the channel.
    ''' </summary>
    Sub AddFastBeamLocalLogEntry(ByRef readWrite As ReadWriteEnum, ByRef chipAddress As Integer, ByRef index As UInteger, ByRef hv As Byte, ByRef channel As Byte)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 5}     0x{4, 4:X4} 0x{5, 2:X2} 0x{6, 4:X4} {7}", GetDateTimeStamp, readWrite.ToString, chipAddress, "FBS", index, hv, channel, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub


    Sub AddAddressedLogEntry(ByRef readWrite As ReadWriteEnum, ByRef chipAddress As Integer, ByRef regAddr As UShort, ByRef logValue As Boolean)
        If chkEnable.Checked = True Then
            ' CInt(True) is -1 in Visual Basic, and X4 on an Int32 of -1 prints all eight digits,
            ' so True shows as 0xFFFFFFFF and False as 0x0000.
            Dim logTxt As String = String.Format("{0, -20} {1,5}    0x{2, 2:X2}                0x{3, 2:X2}     0x{4, 4:X4} {5}", GetDateTimeStamp, readWrite.ToString, chipAddress, regAddr, CInt(logValue), vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    Sub AddAddressedLogEntry(ByRef readWrite As ReadWriteEnum, ByRef chipAddress As Integer, ByRef regAddr As UShort, ByRef logValue As UShort)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    0x{2, 2:X2}                0x{3, 2:X2}     0x{4, 4:X4} {5}", GetDateTimeStamp, readWrite.ToString, chipAddress, regAddr, logValue, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    ''' <summary>
    ''' Spaces stand where the chip address would go, keeping the register and value columns in
    ''' place.
    ''' </summary>
    Sub AddAddressedLogEntry(ByRef readWrite As ReadWriteEnum, ByRef regAddr As UShort, ByRef logValue As UShort)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}                         0x{2, 2:X2}     0x{3, 4:X4} {4}", GetDateTimeStamp, readWrite.ToString, regAddr, logValue, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    ''' <summary>
    ''' The field name is right-aligned in 20 characters; longer names are not cut and shift the
    ''' value column.
    ''' </summary>
    Sub AddAddressedLogEntry(ByRef readWrite As ReadWriteEnum, ByRef logFieldName As String, ByRef logValue As UShort)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    {2, 20}     0x{3, 4:X4} {4}", GetDateTimeStamp, readWrite.ToString, logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub


    ''' <summary>
    ''' A Byte value prints as two hex digits, for example 10 as 0x0A.
    ''' </summary>
    Sub AddAddressedLogEntry(ByRef readWrite As ReadWriteEnum, ByRef logFieldName As String, ByRef logValue As Byte)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    {2, 20}     0x{3, 2:X2} {4}", GetDateTimeStamp, readWrite.ToString, logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    ''' <summary>
    ''' A negative Integer prints as eight hex digits, for example -2 as 0xFFFFFFFE.
    ''' </summary>
    Sub AddAddressedLogEntry(ByRef readWrite As ReadWriteEnum, ByRef logFieldName As String, ByRef logValue As Integer)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    {2, 20}     0x{3, 4:X4} {4}", GetDateTimeStamp, readWrite.ToString, logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    ''' <summary>
    ''' Short values print in decimal, right-aligned in five characters, so -12 appears as "  -12".
    ''' </summary>
    Sub AddAddressedLogEntry(ByRef readWrite As ReadWriteEnum, ByRef logFieldName As String, ByRef logValue As Short)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    {2, 20}     {3, 5:G} {4}", GetDateTimeStamp, readWrite.ToString, logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    ''' <summary>
    ''' Values above 0xFFFF print with more digits, for example 70000 as 0x11170.
    ''' </summary>
    Sub AddAddressedLogEntry(ByRef readWrite As ReadWriteEnum, ByRef logFieldName As String, ByRef logValue As UInteger)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    {2, 20}     0x{3, 4:X4} {4}", GetDateTimeStamp, readWrite.ToString, logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub


    ''' <summary>
    ''' The Boolean prints as described for the register overload: True as 0xFFFFFFFF, False as
    ''' 0x0000.
    ''' </summary>
    Sub AddAddressedLogEntry(ByRef readWrite As ReadWriteEnum, ByRef chipAddress As Integer, ByRef logFieldName As String, ByRef logValue As Boolean)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 20}     0x{4, 4:X4} {5}", GetDateTimeStamp, readWrite.ToString, chipAddress, logFieldName, CInt(logValue), vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    Sub AddAddressedLogEntry(ByRef readWrite As ReadWriteEnum, ByRef chipAddress As Integer, ByRef logFieldName As String, ByRef logValue As UShort)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 20}     0x{4, 4:X4} {5}", GetDateTimeStamp, readWrite.ToString, chipAddress, logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub
    Sub AddAddressedLogEntry(ByRef readWrite As ReadWriteEnum, ByRef chipAddress As Integer, ByRef logFieldName As String, ByRef logValue As Integer)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 20}     0x{4, 4:X4} {5}", GetDateTimeStamp, readWrite.ToString, chipAddress, logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    Sub AddAddressedLogEntry(ByRef readWrite As ReadWriteEnum, ByRef chipAddress As Integer, ByRef logFieldName As String, ByRef logValue As UInteger)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 20}     0x{4, 4:X4} {5}", GetDateTimeStamp, readWrite.ToString, chipAddress, logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub


    ''' <summary>
    ''' Ends after the field name, with no value column.
    ''' </summary>
    Sub AddAddressedLogEntry(ByRef readWrite As ReadWriteEnum, ByRef chipAddress As Integer, ByRef logFieldName As String)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 20} {4}", GetDateTimeStamp, readWrite.ToString, chipAddress, logFieldName, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    ''' <summary>
    ''' Single, Double and Decimal use default formatting under the current culture, right-aligned
    ''' to at least four characters, so the decimal separator follows the machine's settings.
    ''' </summary>
    Sub AddAddressedLogEntry(ByRef readWrite As ReadWriteEnum, ByRef chipAddress As Integer, ByRef logFieldName As String, ByRef logValue As Single)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 20}       {4, 4} {5}", GetDateTimeStamp, readWrite.ToString, chipAddress, logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    Sub AddAddressedLogEntry(ByRef readWrite As ReadWriteEnum, ByRef chipAddress As Integer, ByRef logFieldName As String, ByRef logValue As Double)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 20}       {4, 4} {5}", GetDateTimeStamp, readWrite.ToString, chipAddress, logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    Sub AddAddressedLogEntry(ByRef readWrite As ReadWriteEnum, ByRef chipAddress As Integer, ByRef logFieldName As String, ByRef logValue As Decimal)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}    0x{2, 2:X2} {3, 20}       {4, 4} {5}", GetDateTimeStamp, readWrite.ToString, chipAddress, logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    ''' <summary>
    ''' Prints the chip address and message without the read/write column.
    ''' </summary>
    Sub AddAddressedLogEntry(ByRef chipAddress As Integer, ByRef logMessageName As String)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20}          0x{1, 2:X2} {2} {3}", GetDateTimeStamp, chipAddress, logMessageName, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub
    ''' <summary>
    ''' Message-only entry, indented past the timestamp.
    ''' </summary>
    Sub AddAddressedLogEntry(ByRef logMessageName As String)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20}              {1} {2}", GetDateTimeStamp, logMessageName, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    ''' <summary>
    ''' Suppresses a repeat only when the register, the value and the timing all match. For example,
    ''' register 0x10 = 0x03 logged at 0 ms, the same pair at 4 ms is dropped, and at 12 ms it is
    ''' logged, since the delta is measured from the last logged entry, not the last call. Any
    ''' change of register or value is always logged.
    ''' </summary>
    Sub AddLogEntry(ByRef readWrite As ReadWriteEnum, ByRef regAddr As Byte, ByRef logValue As Byte)
        If chkEnable.Checked = True Then
            currentDateTime = Now
            ' The stamp is taken from currentDateTime, so the printed time is the same instant
            ' used for the 10 ms comparison.
            Dim pTime As String = currentDateTime.ToString("MMddyy HH:mm:ss:ff")
            Dim deltaTime As TimeSpan = currentDateTime - lastDateTime
            If Not (regAddr = lastRegister) OrElse Not (logValue = lastValue) OrElse (deltaTime.TotalMilliseconds >= 10) Then
                Dim logTxt As String = String.Format("{0, -20} {1,5}                        0x{2, 2:X2}      0x{3, 2:X2} {4}", pTime, readWrite.ToString, regAddr, logValue, vbCrLf)
                ' The remembered state changes only when a line is written, so dropped calls never
                ' move the 10 ms window.
                lastRegister = regAddr
                lastValue = logValue
                lastDateTime = currentDateTime
                txtBoxObj.AppendText(logTxt)
            End If
        End If
    End Sub

    Sub AddLogEntry(ByRef readWrite As ReadWriteEnum, ByRef logFieldName As String, ByRef logValue As Byte)
        If chkEnable.Checked = True Then
            ' Uses wider spacing than the field-name overloads of AddAddressedLogEntry, so these
            ' lines do not share their column positions.
            Dim logTxt As String = String.Format("{0, -20} {1,5}        {2, 20}         0x{3, 2:X2} {4}", GetDateTimeStamp, readWrite.ToString, logFieldName, logValue, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    ''' <summary>
    '''  Overload method allows logging of register settings without a value.
    '''  This is useful when showing hardware resets or any other event where the value
    '''  is inconsequential.
    ''' </summary>
    ''' <param name="readWrite">Write enumeration indicating generation of a hardware reset.</param>
    ''' <param name="logFieldName">String containing the log field verbiage.</param>
    Sub AddLogEntry(ByRef readWrite As ReadWriteEnum, ByRef logFieldName As String)
        If chkEnable.Checked = True Then
            Dim logTxt As String = String.Format("{0, -20} {1,5}        {2, 20} {3}", GetDateTimeStamp, readWrite.ToString, logFieldName, vbCrLf)
            txtBoxObj.AppendText(logTxt)
        End If
    End Sub

    Sub ClearLogDisplay()
        ' The dialog runs inside a CenteredMessageBox scope for mainForm, which is disposed when
        ' the dialog returns.
        Using New CenteredMessageBox(mainForm)
            If MessageBox.Show("Are you sure you want to clear the log display?", _
                               "Confirm Clear of Log", _
                               MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Question) = DialogResult.Yes Then
                ' Only a Yes answer clears the text; there is no way to recover it afterward.
                txtBoxObj.Clear()
            End If
        End Using
    End Sub

    '******************************************************************************
    'SAVE LOG FILE
    '******************************************************************************
    Sub SaveLogFile()
        ' An empty log shows a warning instead of opening the dialog.
        If txtBoxObj.Text = "" Then
            Using New CenteredMessageBox(mainForm)
                MessageBox.Show("There is nothing to save!", _
                             "Blank log window", _
                             MessageBoxButtons.OK, _
                             MessageBoxIcon.Warning)
                ' Leaving from inside the Using still disposes the CenteredMessageBox.
                Exit Sub
            End Using
        End If

        Dim f As New SaveFileDialog
        With f
            ' Allows new file names, while OverwritePrompt below asks before an existing file is
            ' replaced.
            .CheckFileExists = False
            .AddExtension = True
            .CheckPathExists = True
            .Filter = "TXT Files (*.txt)|*.txt"
            .DefaultExt = ".txt"
            .OverwritePrompt = True
            .SupportMultiDottedExtensions = True
            .ValidateNames = True
            .Title = "Select the path and enter the filename for the log file contents"
        End With

        ' Suggests the base name, an underscore and the current time in MMddyy_HHmmss form; with
        ' the default base, the name starts with "LogFile_".
        Dim SaveFileName As String = _logFileBaseName + "_" + DateTime.Now.ToString("MMddyy_HHmmss") + ".txt"

        f.FileName = SaveFileName
        f.InitialDirectory = savePath

        ' Any result other than Cancel is treated as acceptance.
        If f.ShowDialog() <> DialogResult.Cancel Then

            'Now retrieve the full path and filename selected by the user.
            Dim LogFilePath As String = f.FileName
            ' The folder is stored before the write, so it is remembered even if the write fails.
            savePath = Path.GetDirectoryName(LogFilePath)
            Try
                ' Append is False, so an existing file's contents are replaced by the current log
                ' text.
                My.Computer.FileSystem.WriteAllText(LogFilePath, txtBoxObj.Text, False)
            Catch ex2 As Exception
                Using New CenteredMessageBox(mainForm)
                    MessageBox.Show("There was a problem saving the log data to the file you selected." + vbCrLf + _
                                    ex2.Message() + vbCrLf + _
                                    "Please try saving the log data again.", _
                                    "File Save Error", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)
                    ' Returning here skips the success message.
                    Exit Sub
                End Using
            End Try
            Using New CenteredMessageBox(mainForm)
                MessageBox.Show("Data saved successfully.", _
                                "File Save Completed", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Information)
            End Using
        End If
    End Sub

    '******************************************************************************
    'OVERLOAD - SAVE LOG FILE
    '******************************************************************************
    Function SaveLogFile(Optional ByRef InitialFileName As String = "__", Optional ByRef InitialPath As String = "__") As String
        ' Returns the folder of the saved file, or Nothing if the log is empty, the dialog is
        ' cancelled or the write fails. A call with no arguments binds to the Sub, because Visual
        ' Basic prefers the overload that needs no omitted optional parameters, so pass at least
        ' one argument to get the path back.
        If txtBoxObj.Text = "" Then
            Using New CenteredMessageBox(mainForm)
                MessageBox.Show("There is nothing to save!", "Blank log window", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return Nothing
            End Using
        End If

        Dim f As New SaveFileDialog

        ' "__" acts as the marker for an argument that was not supplied; any other string, even an
        ' empty one, is used as given.
        If InitialPath = "__" Then
            f.InitialDirectory = savePath
        Else
            f.InitialDirectory = InitialPath
        End If

        If InitialFileName = "__" Then
            ' The default name uses the fixed "LogFile_" prefix, not LogFileBaseName.
            f.FileName = "LogFile_" + DateTime.Now.ToString("MMddyy_HHmmss") + ".txt"
        Else
            ' A supplied name still gets an underscore and the timestamp appended, so "Run"
            ' becomes "Run_" plus MMddyy_HHmmss plus ".txt".
            f.FileName = InitialFileName + "_" + DateTime.Now.ToString("MMddyy_HHmmss") + ".txt"
        End If

        f.CheckFileExists = False
        f.AddExtension = True
        f.CheckPathExists = True
        f.Filter = "TXT Files (*.txt)|*.txt"
        f.DefaultExt = ".txt"
        f.OverwritePrompt = True
        f.SupportMultiDottedExtensions = True
        f.ValidateNames = True
        f.Title = "Select the path and enter the filename for the log file contents"

        If f.ShowDialog() <> DialogResult.Cancel Then

            'Now retrieve the full path and filename selected by the user.
            Dim LogFilePath As String = f.FileName
            ' As in the Sub, the folder is remembered before the write is attempted.
            savePath = Path.GetDirectoryName(LogFilePath)

            Try
                My.Computer.FileSystem.WriteAllText(LogFilePath, txtBoxObj.Text, False)
            Catch ex2 As Exception
                Using New CenteredMessageBox(mainForm)
                    MessageBox.Show("There was a problem saving the log data to the file you selected." + vbCrLf + _
                                    ex2.Message() + vbCrLf + _
                                    "Please try saving the log data again.", _
                                    "File Save Error", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)
                    Return Nothing
                End Using
            End Try
            Using New CenteredMessageBox(mainForm)
                MessageBox.Show("Data saved successfully.", "File Save Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' savePath is the folder only, not the full file path.
                Return savePath
            End Using
        End If
        ' Reached when the dialog is cancelled.
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads the clock on each call, so every entry carries its own time; "ff" adds hundredths of a
    ''' second after a colon.
    ''' </summary>
    Private Function GetDateTimeStamp() As String
        Return DateTime.Now.ToString("MMddyy HH:mm:ss:ff")
    End Function

    Private Function GetDateStamp() As String
        Return DateTime.Now.ToString("MMddyy")
    End Function

    Private Function GetTimeStamp() As String
        Return DateTime.Now.ToString("HH:mm:ss:ff")
    End Function

    ''' <summary>
    ''' Returns only the text between the first and second colon, with its spaces kept: "Error:
    ''' timeout: 5" gives " timeout". Text without a colon comes back unchanged, and Nothing throws
    ''' at Contains.
    ''' </summary>
    Public Function RemoveTextUpToColon(ByRef errorString As String) As String
        If errorString.Contains(":") Then
            Dim returnString As String
            Dim errorSplit As String() = errorString.Split(":"c)
            returnString = errorSplit(1)
            Return returnString
        End If
        Return errorString
    End Function

End Class
