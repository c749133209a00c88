' Reads packed 16-bit transmit-path registers and splits each one into bit fields stored in
' instance fields. It also saves and loads those settings as XML, and writes registers over SPI
' with optional readback checking. Each Read_ method looks up the register's address and read mask
' by property name on meType, reads and masks the word, then shifts each field into a pvt_ field
' found by name. LoadSettingsFile pushes XML values through SetClassVariableValue, and
' SaveSettingsFile writes the names in settingsFileFields, so a saved file can be loaded back.
' WriteRegister builds a command frame, sends it, reads it back and retries up to five times if
' checking is enabled, and raises events only after it succeeds.
Option Strict On
Option Explicit On

Imports System.IO.Ports
Imports System.IO
Imports System.Reflection

Imports System.ComponentModel
Imports System.Xml
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms

Partial Public Class F5701
    Implements INotifyPropertyChanged


    ''' <summary>
    ''' Each Read_ method follows the same pattern. It finds the address property and the read mask
    ''' property by name with IgnoreCase, so the lookup ignores case, and the instance, public and
    ''' non-public flags let private members be found. It reads the register once and writes every
    ''' field from that single value. If a named property or field does not exist, the lookup
    ''' returns Nothing and the GetValue or SetValue call on it throws.
    ''' </summary>
    Public Overridable Sub Read_TX_MIX_BIAS()
        Dim Reg_Address As Byte = CType(meType.GetProperty("REG_TX_MIX_BIAS_ADDR", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me), Byte)
        Dim Read_Mask As UInteger = CType(meType.GetProperty("REG_TX_MIX_BIAS_READ_COMP_MASK", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me), UInteger)
        Dim pvt_TX_IFPPF_CTUNE As FieldInfo = meType.GetField("pvt_TX_IFPPF_CTUNE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_MXRI_BIAS As FieldInfo = meType.GetField("pvt_TX_MXRI_BIAS", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_MXRQ_BIAS As FieldInfo = meType.GetField("pvt_TX_MXRQ_BIAS", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_MXR_CTUNE As FieldInfo = meType.GetField("pvt_TX_MXR_CTUNE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_MXR_PT_PT2_BG As FieldInfo = meType.GetField("pvt_TX_MXR_PT_PT2_BG", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_MXR_RTUNE As FieldInfo = meType.GetField("pvt_TX_MXR_RTUNE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_MXR_VCASC As FieldInfo = meType.GetField("pvt_TX_MXR_VCASC", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_PA_OUT_MATCH2 As FieldInfo = meType.GetField("pvt_TX_PA_OUT_MATCH2", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        ' The read mask clears any bits that should not be compared or kept, so those bits read as
        ' zero in every field below. The result is narrowed to 16 bits because the field masks
        ' below cover only bits 15 to 0.
        Dim Reg_Value As UShort = CType(ReadRegister(Reg_Address) And Read_Mask, UShort)
        ' Fields fill bits 15-14, 13, 12-11, 10-9, 8-7, 6, 5-3 and 2-0, which adds up to exactly
        ' 16 bits. For example, &HC123 gives OUT_MATCH2 = 3, IFPPF_CTUNE = 0, VCASC = 0, PT_PT2_BG
        ' = 0, CTUNE = 2, RTUNE = 0, MXRI_BIAS = 4 and MXRQ_BIAS = 3.
        pvt_TX_PA_OUT_MATCH2.SetValue(Me, CType((Reg_Value And &HC000) >> 14, UShort))
        pvt_TX_IFPPF_CTUNE.SetValue(Me, CType((Reg_Value And &H2000) >> 13, UShort))
        pvt_TX_MXR_VCASC.SetValue(Me, CType((Reg_Value And &H1800) >> 11, UShort))
        pvt_TX_MXR_PT_PT2_BG.SetValue(Me, CType((Reg_Value And &H600) >> 9, UShort))
        pvt_TX_MXR_CTUNE.SetValue(Me, CType((Reg_Value And &H180) >> 7, UShort))
        pvt_TX_MXR_RTUNE.SetValue(Me, CType((Reg_Value And &H40) >> 6, UShort))
        pvt_TX_MXRI_BIAS.SetValue(Me, CType((Reg_Value And &H38) >> 3, UShort))
        pvt_TX_MXRQ_BIAS.SetValue(Me, CType((Reg_Value And &H7) >> 0, UShort))
    End Sub
    Public Overridable Sub Read_TX_PA_BIAS()
        Dim Reg_Address As Byte = CType(meType.GetProperty("REG_TX_PA_BIAS_ADDR", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me), Byte)
        Dim Read_Mask As UInteger = CType(meType.GetProperty("REG_TX_PA_BIAS_READ_COMP_MASK", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me), UInteger)
        Dim pvt_RSV_TX_PA_BIAS As FieldInfo = meType.GetField("pvt_RSV_TX_PA_BIAS", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_PA_BG_PT As FieldInfo = meType.GetField("pvt_TX_PA_BG_PT", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_PA_BIAS As FieldInfo = meType.GetField("pvt_TX_PA_BIAS", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_PA_BIAS_R As FieldInfo = meType.GetField("pvt_TX_PA_BIAS_R", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_PA_CASC_BIAS As FieldInfo = meType.GetField("pvt_TX_PA_CASC_BIAS", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_PA_CASC_CAP As FieldInfo = meType.GetField("pvt_TX_PA_CASC_CAP", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_PA_OUT_MATCH As FieldInfo = meType.GetField("pvt_TX_PA_OUT_MATCH", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_PA_RFFB_CTRL As FieldInfo = meType.GetField("pvt_TX_PA_RFFB_CTRL", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim Reg_Value As UShort = CType(ReadRegister(Reg_Address) And Read_Mask, UShort)
        ' The layout is bit 15, bit 14, bit 13, bits 12-11, bits 10-9, bits 8-6, bits 5-4 and bits
        ' 3-0. So CASC_BIAS ranges from 0 to 7 and PA_BIAS from 0 to 15. For example, &H01C5 gives
        ' CASC_BIAS = 7, BIAS_R = 0 and PA_BIAS = 5.
        pvt_RSV_TX_PA_BIAS.SetValue(Me, CType((Reg_Value And &H8000) >> 15, UShort))
        pvt_TX_PA_RFFB_CTRL.SetValue(Me, CType((Reg_Value And &H4000) >> 14, UShort))
        pvt_TX_PA_BG_PT.SetValue(Me, CType((Reg_Value And &H2000) >> 13, UShort))
        pvt_TX_PA_OUT_MATCH.SetValue(Me, CType((Reg_Value And &H1800) >> 11, UShort))
        pvt_TX_PA_CASC_CAP.SetValue(Me, CType((Reg_Value And &H600) >> 9, UShort))
        pvt_TX_PA_CASC_BIAS.SetValue(Me, CType((Reg_Value And &H1C0) >> 6, UShort))
        pvt_TX_PA_BIAS_R.SetValue(Me, CType((Reg_Value And &H30) >> 4, UShort))
        pvt_TX_PA_BIAS.SetValue(Me, CType((Reg_Value And &HF) >> 0, UShort))
    End Sub
    Public Overridable Sub Read_TX_QDAC()
        Dim Reg_Address As Byte = CType(meType.GetProperty("REG_TX_QDAC_ADDR", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me), Byte)
        Dim Read_Mask As UInteger = CType(meType.GetProperty("REG_TX_QDAC_READ_COMP_MASK", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me), UInteger)
        Dim pvt_RSV_TX_QDAC As FieldInfo = meType.GetField("pvt_RSV_TX_QDAC", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_DACQ As FieldInfo = meType.GetField("pvt_TX_DACQ", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_DACQ_VCM As FieldInfo = meType.GetField("pvt_TX_DACQ_VCM", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_DAC_VCM_CMN As FieldInfo = meType.GetField("pvt_TX_DAC_VCM_CMN", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_LO_VCM_RANGE As FieldInfo = meType.GetField("pvt_TX_LO_VCM_RANGE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim Reg_Value As UShort = CType(ReadRegister(Reg_Address) And Read_Mask, UShort)
        ' Three single-bit flags sit above a 4-bit VCM field in bits 12-9 and a 9-bit DACQ field
        ' in bits 8-0. For example, &H03FF gives DACQ_VCM = 1 and DACQ = 511.
        pvt_RSV_TX_QDAC.SetValue(Me, CType((Reg_Value And &H8000) >> 15, UShort))
        pvt_TX_LO_VCM_RANGE.SetValue(Me, CType((Reg_Value And &H4000) >> 14, UShort))
        pvt_TX_DAC_VCM_CMN.SetValue(Me, CType((Reg_Value And &H2000) >> 13, UShort))
        pvt_TX_DACQ_VCM.SetValue(Me, CType((Reg_Value And &H1E00) >> 9, UShort))
        pvt_TX_DACQ.SetValue(Me, CType((Reg_Value And &H1FF) >> 0, UShort))
    End Sub
    Public Overridable Sub Read_TX_RFVGA()
        Dim Reg_Address As Byte = CType(meType.GetProperty("REG_TX_RFVGA_ADDR", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me), Byte)
        Dim Read_Mask As UInteger = CType(meType.GetProperty("REG_TX_RFVGA_READ_COMP_MASK", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me), UInteger)
        Dim pvt_RSV_TX_RFVGA As FieldInfo = meType.GetField("pvt_RSV_TX_RFVGA", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_RFVGA_BIAS As FieldInfo = meType.GetField("pvt_TX_RFVGA_BIAS", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_RFVGA_EN As FieldInfo = meType.GetField("pvt_TX_RFVGA_EN", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_RFVGA_PT_PT2_BG As FieldInfo = meType.GetField("pvt_TX_RFVGA_PT_PT2_BG", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_RFVGA_RDAMP As FieldInfo = meType.GetField("pvt_TX_RFVGA_RDAMP", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TX_RFVGA_VCASC As FieldInfo = meType.GetField("pvt_TX_RFVGA_VCASC", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim Reg_Value As UShort = CType(ReadRegister(Reg_Address) And Read_Mask, UShort)
        ' The reserved field takes the whole top seven bits (15-9), so it ranges from 0 to 127.
        ' The remaining fields are one, one, two, two and three bits wide.
        pvt_RSV_TX_RFVGA.SetValue(Me, CType((Reg_Value And &HFE00) >> 9, UShort))
        pvt_TX_RFVGA_EN.SetValue(Me, CType((Reg_Value And &H100) >> 8, UShort))
        pvt_TX_RFVGA_RDAMP.SetValue(Me, CType((Reg_Value And &H80) >> 7, UShort))
        pvt_TX_RFVGA_PT_PT2_BG.SetValue(Me, CType((Reg_Value And &H60) >> 5, UShort))
        pvt_TX_RFVGA_VCASC.SetValue(Me, CType((Reg_Value And &H18) >> 3, UShort))
        pvt_TX_RFVGA_BIAS.SetValue(Me, CType((Reg_Value And &H7) >> 0, UShort))
    End Sub
    Public Overridable Sub Read_TX_SPARE()
        Dim Reg_Address As Byte = CType(meType.GetProperty("REG_TX_SPARE_ADDR", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me), Byte)
        Dim Read_Mask As UInteger = CType(meType.GetProperty("REG_TX_SPARE_READ_COMP_MASK", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me), UInteger)
        Dim pvt_RSV_TX_SPARE As FieldInfo = meType.GetField("pvt_RSV_TX_SPARE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim Reg_Value As UShort = CType(ReadRegister(Reg_Address) And Read_Mask, UShort)
        ' The spare register is one 16-bit field, so the whole masked word is stored unchanged.
        pvt_RSV_TX_SPARE.SetValue(Me, CType((Reg_Value And &HFFFF) >> 0, UShort))
    End Sub
    Public Overridable Sub Read_TX_VGA()
        Dim Reg_Address As Byte = CType(meType.GetProperty("REG_TX_VGA_ADDR", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me), Byte)
        Dim Read_Mask As UInteger = CType(meType.GetProperty("REG_TX_VGA_READ_COMP_MASK", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me), UInteger)
        Dim pvt_RSV_TX_VGA As FieldInfo = meType.GetField("pvt_RSV_TX_VGA", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TXVGA1_PRI_CTUNE As FieldInfo = meType.GetField("pvt_TXVGA1_PRI_CTUNE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TXVGA1_SEC_CTUNE As FieldInfo = meType.GetField("pvt_TXVGA1_SEC_CTUNE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TXVGA2_PRI_CTUNE As FieldInfo = meType.GetField("pvt_TXVGA2_PRI_CTUNE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TXVGA2_SEC_CTUNE As FieldInfo = meType.GetField("pvt_TXVGA2_SEC_CTUNE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TXVGA_BIAS As FieldInfo = meType.GetField("pvt_TXVGA_BIAS", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim Reg_Value As UShort = CType(ReadRegister(Reg_Address) And Read_Mask, UShort)
        ' The layout is bit 15, bits 14-12, bits 11-9, bits 8-7, bits 6-3 and bits 2-0.
        ' TXVGA1_PRI_CTUNE is four bits wide (0 to 15), and the two TXVGA2 tune fields are three
        ' bits wide each.
        pvt_RSV_TX_VGA.SetValue(Me, CType((Reg_Value And &H8000) >> 15, UShort))
        pvt_TXVGA2_SEC_CTUNE.SetValue(Me, CType((Reg_Value And &H7000) >> 12, UShort))
        pvt_TXVGA2_PRI_CTUNE.SetValue(Me, CType((Reg_Value And &HE00) >> 9, UShort))
        pvt_TXVGA1_SEC_CTUNE.SetValue(Me, CType((Reg_Value And &H180) >> 7, UShort))
        pvt_TXVGA1_PRI_CTUNE.SetValue(Me, CType((Reg_Value And &H78) >> 3, UShort))
        pvt_TXVGA_BIAS.SetValue(Me, CType((Reg_Value And &H7) >> 0, UShort))
    End Sub
    Public Overridable Sub Read_TX_VGA_SET()
        Dim Reg_Address As Byte = CType(meType.GetProperty("REG_TX_VGA_SET_ADDR", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me), Byte)
        Dim Read_Mask As UInteger = CType(meType.GetProperty("REG_TX_VGA_SET_READ_COMP_MASK", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me), UInteger)
        Dim pvt_TXVGA1_CTRL As FieldInfo = meType.GetField("pvt_TXVGA1_CTRL", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TXVGA1_PT_PT2 As FieldInfo = meType.GetField("pvt_TXVGA1_PT_PT2", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TXVGA1_RTUNE As FieldInfo = meType.GetField("pvt_TXVGA1_RTUNE", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TXVGA2_CTRL As FieldInfo = meType.GetField("pvt_TXVGA2_CTRL", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TXVGA_SW_0P25 As FieldInfo = meType.GetField("pvt_TXVGA_SW_0P25", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim pvt_TXVGA_SW_3P5 As FieldInfo = meType.GetField("pvt_TXVGA_SW_3P5", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
        Dim Reg_Value As UShort = CType(ReadRegister(Reg_Address) And Read_Mask, UShort)
        ' The top field, in bits 15-13, is three bits wide. The two CTRL fields are five bits
        ' each: bits 11-7 and bits 6-2, so each ranges from 0 to 31. The two switch bits 1 and 0
        ' fill out the word. For example, &H0F80 gives TXVGA2_CTRL = 31 and every other field 0.
        pvt_TXVGA1_RTUNE.SetValue(Me, CType((Reg_Value And &HE000) >> 13, UShort))
        pvt_TXVGA1_PT_PT2.SetValue(Me, CType((Reg_Value And &H1000) >> 12, UShort))
        pvt_TXVGA2_CTRL.SetValue(Me, CType((Reg_Value And &HF80) >> 7, UShort))
        pvt_TXVGA1_CTRL.SetValue(Me, CType((Reg_Value And &H7C) >> 2, UShort))
        pvt_TXVGA_SW_3P5.SetValue(Me, CType((Reg_Value And &H2) >> 1, UShort))
        pvt_TXVGA_SW_0P25.SetValue(Me, CType((Reg_Value And &H1) >> 0, UShort))
    End Sub


    ''' <summary>
    ''' Every exception is caught and shown in a message box, and nothing is rethrown. Values
    ''' applied before a failing element stay set, so a load can be left half done.
    ''' </summary>
    Public Sub LoadSettingsFile(fileName As String)

        Try

            Dim doc As XmlDocument = New XmlDocument()
            doc.Load(fileName)
            ' GetElementsByTagName matches this root name at any depth, and the children of every
            ' match are processed. If a file repeats the root element, a later value overwrites an
            ' earlier one.
            Dim nodeList As XmlNodeList = doc.GetElementsByTagName("UP_DOWN_CONNVERTER_SETTINGS")

            If nodeList.Count = 0 Then

                MessageBox.Show("No root element With the name 'UP_DOWN_CONNVERTER_SETTINGS'. ", "File Import Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return

            End If

            For Each node As XmlNode In nodeList
                For Each element As XmlNode In node

                    ' The tag is uppercased and trimmed before lookup, so the case of tags in the
                    ' file does not matter. Names written by SaveSettingsFile load back through
                    ' the same path.
                    Dim xmlTag As String = element.Name.ToUpper.Trim()
                    Dim tagValue As UShort
                    If Me.ClassVariableExists(xmlTag) = True Then
                        ' UShort.Parse accepts only integer text from 0 to 65535. Anything else
                        ' throws to the outer Catch, which stops the whole load at this element.
                        tagValue = UShort.Parse(element.InnerText)
                        Me.SetClassVariableValue(xmlTag, tagValue)

                    Else
                        ' An unknown tag gets its own message box and is skipped, and loading
                        ' carries on with the next sibling.
                        MessageBox.Show("The XML Tag """ + element.Name + """ is not recognized." + vbNewLine + "This tag will be ignored.", "XML File element error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Next
            Next

        Catch ex As Exception
            MessageBox.Show("Error in parsing the xml file" + vbNewLine + fileName + vbNewLine + ex.Message, "Error loading XML file", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Values are written as decimal text, matching the UShort.Parse in LoadSettingsFile. Names in
    ''' settingsFileFields with no matching class variable are skipped without a message.
    ''' </summary>
    Public Sub SaveSettingsFile(fileName As String)
        Try
            Dim settings As XmlWriterSettings = New XmlWriterSettings()
            settings.Indent = True
            ' XmlWriter.Create replaces any existing file. The Using block disposes the writer
            ' even when an exception jumps to the Catch.
            Using writer As XmlWriter = XmlWriter.Create(fileName, settings)
                writer.WriteStartDocument()
                writer.WriteStartElement("UP_DOWN_CONNVERTER_SETTINGS")

                For Each element As String In Me.settingsFileFields

                    If Me.ClassVariableExists(element) Then
                        Dim value As UShort = Me.GetClassVariableValue(element)
                        writer.WriteElementString(element, value.ToString())
                    End If

                Next

                ' The root element must be closed before WriteEndDocument, so that the file has a
                ' single complete root element.
                writer.WriteEndElement()
                writer.WriteEndDocument()
            End Using
        Catch ex As Exception
            MessageBox.Show("Error in creating the xml file" + vbNewLine + fileName + vbNewLine + ex.Message, "Error creating XML file", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Write a single register register value.
    ''' </summary>
    ''' <param name="RegisterAddress">Register address as specified in the rf chip data sheet.</param>
    ''' <param name="Value">The value to be written.</param>
    ''' <remarks>Set ChipAddr to 0xFF to specify the nominal address of the rf chip.</remarks>
    Overloads Sub WriteRegister(ByVal RegisterAddress As Byte, ByVal Value As UShort, Optional RfLoad As RF_LOAD = RF_LOAD.IMMEDIATE_LOAD, Optional ByVal ChipAddr As Byte = 255)
        ' 255 is a sentinel meaning the default chip address. The value is wrapped in a
        ' one-element array so that the framing, retry and event logic live only in the array
        ' overload.
        If ChipAddr = 255 Then ChipAddr = Me.ChipAddress
        WriteRegister(RegisterAddress, {Value}, RfLoad, ChipAddr)
    End Sub


    ''' <summary>
    ''' Write multiple consecutive registers starting at the specified address.
    ''' </summary>
    ''' <param name="registerAddress">The address of the first register written.</param>
    ''' <param name="values">An array containing values to be written.</param>
    ''' <param name="chipAddr">The address of the rf chip.  Valid values are 0xC0, 0xC4, 0xC8, 0xCC or 0xFF.  If ChipAddr 0xFF, the default rf chip address is used.</param>
    ''' <remarks>
    ''' After writing the register is read back and its value is compared to value written.
    ''' If the value does not match a value that was written, than this write is attempted a maximum of four additional times.
    ''' If the value does not match by the final attempt RegisterWriteError event is raised and an exception is thrown.
    ''' </remarks>
    Overloads Sub WriteRegister(ByVal registerAddress As Byte,
                    ByVal values() As UShort,
                    Optional rfLoad As RF_LOAD = RF_LOAD.IMMEDIATE_LOAD,
                    Optional ByVal chipAddr As Byte = 255)

        ' When the interface is closed, the method returns without sending anything, raising an
        ' event or throwing, so callers cannot tell that the write was skipped.
        If IoInterface.IsOpen = False Then Exit Sub
        If chipAddr = 255 Then chipAddr = Me.ChipAddress

        Dim eventArgs As New List(Of KeyValuePair(Of Byte, UShort))
        ' The frame holds three header bytes plus two bytes per value. For example, two values
        ' give a 7-byte array with indices 0 to 6.
        Dim txData(0 To 3 + 2 * values.Length - 1) As Byte
        ' The command byte is &H20 with the load mode shifted into bit 3 and up. For example, a
        ' load value of 1 gives &H28.
        txData(0) = CType(&H20 Or (CType(rfLoad, Byte) << 3), Byte)
        ' Only the low seven bits of the chip address go into the frame. For example, &HC4 And
        ' &H7F gives &H44.
        txData(1) = CType(chipAddr And &H7F, Byte)
        txData(2) = CType(registerAddress And &H7F, Byte)

        Dim index As Integer = 3
        For i As Integer = 0 To values.Length - 1
            ' Add values to be written to events that will be raised.
            eventArgs.Add(New KeyValuePair(Of Byte, UShort)(CByte(registerAddress + i), values(i)))
            ' Each value is sent high byte first. For example, &H1234 becomes &H12 and then &H34.
            txData(index) = CType((values(i) And &HFF00) >> 8, Byte)
            txData(index + 1) = CType(values(i) And &HFF, Byte)
            index += 2
        Next

        ' A pending write clock frequency is applied through the ClockFrequencyMHz property before
        ' the frame goes out.
        If Me.pvt_writeClockFrequencyMHz <> Me.pvt_clockFrequencyMHz Then Me.ClockFrequencyMHz = Me.pvt_writeClockFrequencyMHz

        Dim retry As Integer = 0
        Dim readbackError As Boolean = False
        Dim lastRegisterWritten As UShort = 0
        Dim lastRegisterAddressWritten As Byte = 0
        Dim lastRegisterReadValue As UShort = 0

        ' The loop allows up to five attempts. Each attempt resends the whole frame, not just the
        ' registers that mismatched.
        For retry = 1 To 5

            readbackError = False

            Me.IoInterface.WriteSpiBytesWithReadback(txData,
                                                     CUInt(txData.Length),
                                                     Me.ChipSelect,
                                                     FtdiMpsseSpi.SpiReadMode.FOUR_WIRE,
                                                     FtdiMpsseSpi.SpiReadBufferBit.AC0,
                                                     1,
                                                     FtdiMpsseSpi.SpiActiveReadBufferState.READ_ACTIVE_HIGH)

            ' When readback checking is off, only one send is made and verification is skipped, so
            ' readbackError stays False.
            If Not Me.READBACK_EVERY_WRITE Then Exit For

            ' The block readback covers the same consecutive addresses, so index i here lines up
            ' with values(i).
            Dim regValuesRead() As UShort = Me.ReadRegister(registerAddress, values.Length, chipAddr, False)

            For i As Integer = 0 To values.Length - 1
                ' Code Block 1
                lastRegisterWritten = values(i)
                lastRegisterAddressWritten = CType(registerAddress + i, Byte)
                lastRegisterReadValue = regValuesRead(i)
                ' The written and read values and the address are recorded before this test, so
                ' the exception message below reports the last register that was checked.
                If lastRegisterWritten = lastRegisterReadValue Then Continue For

                ' Code Block 2
                Dim x As UShort = Me.ReadRegister(lastRegisterAddressWritten, 1, chipAddr, False)(0)

                ' Code Block 3
                If values(i) <> x Then
                    ' A mismatch confirmed by the second single-register read marks this attempt
                    ' as failed and stops checking. The outer loop then resends the frame.
                    readbackError = True
                    Exit For
                Else
                    ' If the single read agrees with the written value, the earlier block read is
                    ' treated as a read glitch. RegisterReadError is raised and checking moves on
                    ' to the next register without a retry.
                    readbackError = False
                    RaiseEvent RegisterReadError(Me, CType(registerAddress + i, Byte))
                    Continue For
                End If
            Next
            ' A clean pass leaves the retry loop. Otherwise the next attempt starts, up to the
            ' fifth.
            If Not readbackError Then Exit For
        Next

        'If readback enabled on every write and there was an error 
        'raise an event and throw an exception.
        If Me.READBACK_EVERY_WRITE = True AndAlso retry > 0 Then
            ' readbackError can still be True here only when all five attempts ended with a
            ' confirmed mismatch. Then RegisterWriteError is raised and the method throws, so none
            ' of the success events below are raised. The message shows the value from the block
            ' read, not the value from the confirming single read.
            If readbackError Then
                RaiseEvent RegisterWriteError(Me, lastRegisterAddressWritten)
                Throw New Exception(String.Format("F5701.vb:  Readback error on register address 0x{0:X2}.  Wrote 0x{1:X4} Read 0x{2:X4}.", lastRegisterAddressWritten, lastRegisterWritten, lastRegisterReadValue))
            End If
        End If

        ' Success events are raised once per value, in address order, only after sending and any
        ' verification are done. With readback on, RegisterRead reports the written value, which
        ' matched the readback.
        For Each kvp As KeyValuePair(Of Byte, UShort) In eventArgs
            'Raise RegisterWritten Event
            RaiseEvent RegisterWritten(Me, kvp.Key, kvp.Value)

            'If ReadbackEveryWrite is set, raise RegisterRead event.
            If READBACK_EVERY_WRITE = True Then
                RaiseEvent RegisterRead(Me, kvp.Key, kvp.Value)
            End If
        Next

    End Sub

    ''' <summary>
    ''' subArrayIndex defaults to Nothing, which is 0 for a Byte. The 255 chip address sentinel is
    ''' resolved here, and then the single value is forwarded as a one-element array to the overload
    ''' that takes a UInteger address.
    ''' </summary>
    Sub WriteRegisterGlobal(ByVal registerAddress As Byte,
                            ByVal value As UInteger,
                            Optional ByVal rfLoad As RF_LOAD = RF_LOAD.IMMEDIATE_LOAD,
                            Optional ByVal subArrayEnable As Boolean = False,
                            Optional ByVal subArrayIndex As Byte = Nothing,
                            Optional ByVal chipAddr As Byte = 255)

        If chipAddr = 255 Then chipAddr = Me.ChipAddress
        WriteRegisterGlobal(CType(registerAddress, UInteger), {value}, rfLoad, subArrayEnable, subArrayIndex, chipAddr)

    End Sub


End Class
