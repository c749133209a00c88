' Pairs a custom trackbar with a text box so that one integer can be set either by dragging or by
' typing a scaled reading, and keeps the two in step. The trackbar holds the raw integer, and the
' display formula is raw times ScaleFactor, divided by the 1, 10, 100 or 1000 chosen by
' ValueDivisor, plus OffsetValue, formatted with the format string. Trackbar changes run through
' trkBar_ValueChanged, which steps over skipped values, snaps to the change increment, rewrites
' the text, records the settled value for the next direction test and raises this control's
' ValueChanged. Typed text is committed on Leave, where the formula is inverted and the result is
' pushed back to the trackbar; pressing Enter moves focus away to force that commit.
Imports System.ComponentModel

''' <summary>
''' Makes ValueChanged the event that the Windows Forms designer wires up when the control is
''' double-clicked.
''' </summary>
<DefaultEvent("ValueChanged")>
Public Class calneTia
    Inherits System.Windows.Forms.UserControl


#Region "Constructor" '=================================================================================================================
    'the constructor
    Sub New()
        'this call is required by the designer
        InitializeComponent()

        'initialize the form private variables
        'factory defaults for the trackbar values
        textBox1.BackColor = Color.White
        textBox1.ForeColor = Color.Black

        ' Seeds the last settled value so that the first trackbar move has a starting point to
        ' compare against when it decides between up and down.
        _previousValue = gTrkBar1.Value
        ' At construction only the scale factor is applied; the Load handler rewrites the text
        ' with the divisor and offset once the designer properties are in place.
        textBox1.Text = (gTrkBar1.Value * SCALE_FACTOR).ToString(_textBoxStringFormat)


    End Sub

    ''' <summary>
    ''' The getter reads only the trackbar's tip. The setter puts the same text on the control
    ''' itself, the trackbar and the text box, so hovering over any of them shows it.
    ''' </summary>
    Public Property ToolTipHints As String

        Get
            Return ToolTip1.GetToolTip(gTrkBar1)
        End Get

        Set(value As String)
            ToolTip1.SetToolTip(Me, value)
            ToolTip1.SetToolTip(gTrkBar1, value)
            ToolTip1.SetToolTip(textBox1, value)
        End Set

    End Property
#End Region '=================================================================================================================================


#Region "Form Load" '===========================================================================================================================
    Private Sub calneTia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Makes the composite control fill whatever container it is placed in.
        Me.Dock = DockStyle.Fill
        ' Applies the full display formula. For example, with divisor e10, scale 2, offset 1 and
        ' raw value 25, the text is 25*2/10+1 = 6.
        If gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e1 Then
            textBox1.Text = ((gTrkBar1.Value * SCALE_FACTOR) + OFFSET_VALUE).ToString(_textBoxStringFormat)
        ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e10 Then
            textBox1.Text = (((gTrkBar1.Value * SCALE_FACTOR) / 10.0) + OFFSET_VALUE).ToString(_textBoxStringFormat)
        ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e100 Then
            textBox1.Text = (((gTrkBar1.Value * SCALE_FACTOR) / 100.0) + OFFSET_VALUE).ToString(_textBoxStringFormat)
        ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e1000 Then
            textBox1.Text = (((gTrkBar1.Value * SCALE_FACTOR) / 1000.0) + OFFSET_VALUE).ToString(_textBoxStringFormat)
        End If

    End Sub
#End Region '===================================================================================================================================


#Region "Size & Layout" '=======================================================================================================================

    ''' <summary>
    ''' Besides passing the orientation to the trackbar, this rebuilds the layout grid so the text
    ''' box sits beside the trackbar when horizontal or below it when vertical.
    ''' </summary>
    Public Shadows Property Orientation As System.Windows.Forms.Orientation
        Get
            Return gTrkBar1.Orientation
        End Get
        Set(value As System.Windows.Forms.Orientation)
            gTrkBar1.Orientation = value
            If value = Windows.Forms.Orientation.Horizontal Then
                gTrkBar1.Dock = DockStyle.Fill                                              'trackbar fills container
                ' Removing the text box and adding it back with explicit coordinates is what moves
                ' it from row 1 to column 1; horizontal gives one row and two columns.
                TableLayoutPanel1.Controls.Remove(textBox1)                                 'reseat the layout
                TableLayoutPanel1.RowCount = 1
                TableLayoutPanel1.ColumnCount = 2
                TableLayoutPanel1.Controls.Add(textBox1, 1, 0)
                textBox1.Anchor = AnchorStyles.None
                textBox1.Dock = DockStyle.Fill                                              'fill container
                textBox1.Invalidate()
            Else    'Vertical
                gTrkBar1.Dock = DockStyle.Fill
                TableLayoutPanel1.Controls.Remove(textBox1)                                 'reseat the layout
                TableLayoutPanel1.RowCount = 2
                TableLayoutPanel1.ColumnCount = 1
                ' Vertical gives two rows and one column, so the text box goes to column 0, row 1.
                TableLayoutPanel1.Controls.Add(textBox1, 0, 1)
                textBox1.Anchor = AnchorStyles.None
                textBox1.Dock = DockStyle.Fill
                textBox1.Invalidate()
            End If

        End Set
    End Property

    ''' <summary>
    ''' The Orientation setter docks the text box to fill its layout cell, so the layout can
    ''' override a size set here.
    ''' </summary>
    Public Property TextBoxSize As Size
        Get
            Return textBox1.Size
        End Get
        Set(value As Size)
            textBox1.Size = value
        End Set
    End Property
#End Region '===================================================================================================================================


#Region "Properties" '==========================================================================================================================

    Enum eTextBoxDataType
        [Int]
        [Dec]
    End Enum

    Private _textBoxDataType As calneTia.eTextBoxDataType
    Public Property TextBoxDataType As calneTia.eTextBoxDataType
        Get
            Return _textBoxDataType
        End Get
        Set(value As calneTia.eTextBoxDataType)
            _textBoxDataType = value
        End Set

    End Property

    ''' <summary>
    ''' Selects which of the four divisors the display formula and the inverse in textBox_Leave use.
    ''' An enum value outside e1, e10, e100 and e1000 matches no branch, so the text is left as it
    ''' was.
    ''' </summary>
    <Category("Appearance calneTia")>
    <Description("Divisor to adjust the Value by")>
    Public Property ValueDivisior As gTrackBar.eValueDivisor
        Get
            Return gTrkBar1.ValueDivisor
        End Get
        Set(value As gTrackBar.eValueDivisor)
            gTrkBar1.ValueDivisor = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the raw trackbar integer and not the displayed reading.
    ''' </summary>
    Public Property Value As Integer
        Get
            Return gTrkBar1.Value
        End Get
        Set(value As Integer)
            ' Out-of-range values are clamped to the nearest bound; with bounds 0 and 100, setting
            ' 150 stores 100. Only the in-range branch also rewrites the text directly here.
            If value < minValue Then
                gTrkBar1.Value = minValue
            ElseIf value > maxValue Then
                gTrkBar1.Value = maxValue
            Else
                gTrkBar1.Value = value      'causes the trackbar ValueChanged event to run, which in turn fires an textbox update

                If gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e1 Then
                    textBox1.Text = ((gTrkBar1.Value * SCALE_FACTOR) + OFFSET_VALUE).ToString(_textBoxStringFormat)
                ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e10 Then
                    textBox1.Text = (((gTrkBar1.Value * SCALE_FACTOR) / 10.0) + OFFSET_VALUE).ToString(_textBoxStringFormat)
                ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e100 Then
                    textBox1.Text = (((gTrkBar1.Value * SCALE_FACTOR) / 100.0) + OFFSET_VALUE).ToString(_textBoxStringFormat)
                ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e1000 Then
                    textBox1.Text = (((gTrkBar1.Value * SCALE_FACTOR) / 1000.0) + OFFSET_VALUE).ToString(_textBoxStringFormat)
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Also serves as the origin for increment snapping in both handlers, so steps are counted from
    ''' the minimum and not from zero.
    ''' </summary>
    Public Property minValue As Integer
        Get
            Return gTrkBar1.MinValue
        End Get
        Set(value As Integer)
            gTrkBar1.MinValue = value
        End Set
    End Property

    Public Property maxValue As Integer
        Get
            Return gTrkBar1.MaxValue
        End Get
        Set(value As Integer)
            gTrkBar1.MaxValue = value
        End Set
    End Property

    Public Property ChangeLarge As Integer
        Get
            Return gTrkBar1.ChangeLarge
        End Get
        Set(value As Integer)
            gTrkBar1.ChangeLarge = value
        End Set
    End Property

    ''' <summary>
    ''' textBox_Leave uses this value as its snapping step for typed entries.
    ''' </summary>
    Public Property ChangeSmall As Integer
        Get
            Return gTrkBar1.ChangeSmall
        End Get
        Set(value As Integer)
            gTrkBar1.ChangeSmall = value
        End Set
    End Property

    ''' <summary>
    ''' The snapping step used by trkBar_ValueChanged. With the default of 1, integer values with an
    ''' integer scale never need snapping. A zero value makes the Decimal Mod in that handler throw.
    ''' </summary>
    Private _changeIncrement As Integer = 1
    Public Property ChangeIncrement() As Integer
        Get
            Return _changeIncrement
        End Get
        Set(ByVal value As Integer)
            _changeIncrement = value
        End Set
    End Property

    ''' <summary>
    ''' Multiplier from the raw trackbar integer to the displayed reading; the default of 1 with an
    ''' offset of 0 shows the raw value unchanged.
    ''' </summary>
    Private SCALE_FACTOR As Decimal = 1
    Public Property ScaleFactor As Decimal
        Get
            Return SCALE_FACTOR
        End Get
        Set(value As Decimal)

            SCALE_FACTOR = value
            ' The text is refreshed right away, but only with the scale; the divisor and offset
            ' come back on the next trackbar change.
            textBox1.Text = (gTrkBar1.Value * SCALE_FACTOR).ToString(_textBoxStringFormat)
        End Set
    End Property

    ''' <summary>
    ''' Added after scaling and dividing; changing it does not refresh the text until the next
    ''' rewrite.
    ''' </summary>
    Private OFFSET_VALUE As Decimal = 0
    Public Property OffsetValue As Decimal
        Get
            Return OFFSET_VALUE
        End Get
        Set(value As Decimal)

            OFFSET_VALUE = value
        End Set
    End Property

    Private _skipValues As Boolean = False
    Public Property SkipValues As Boolean
        Get
            Return _skipValues
        End Get
        Set(value As Boolean)
            _skipValues = value
        End Set
    End Property

    ''' <summary>
    ''' Stays Nothing by default, and the skip loop is bypassed while it is Nothing even if
    ''' SkipValues is True.
    ''' </summary>
    Private _skippedValues As List(Of Integer)
    Public Property SkippedValues As List(Of Integer)
        Get
            Return _skippedValues
        End Get
        Set(value As List(Of Integer))
            _skippedValues = value
        End Set
    End Property

    Private _textBoxStringPrepend As String = ""
    Public Property textBoxStringPrepend As String
        Get
            Return _textBoxStringPrepend
        End Get
        Set(value As String)
            _textBoxStringPrepend = value
        End Set
    End Property

    Private _textBoxStringFormat As String = ""
    Public Property textBoxformatString As String
        Get
            Return _textBoxStringFormat
        End Get
        Set(value As String)
            _textBoxStringFormat = value
            ' A new format takes effect at once, using scale only, just as the ScaleFactor setter
            ' does.
            textBox1.Text = (gTrkBar1.Value * SCALE_FACTOR).ToString(_textBoxStringFormat)
        End Set
    End Property

    ''' <summary>
    ''' Used only to name the field in the error messages of textBox_Leave.
    ''' </summary>
    Private _textBoxName As String
    Public Property textBoxName As String
        Get
            Return _textBoxName
        End Get
        Set(value As String)
            _textBoxName = value
        End Set
    End Property

    Public Property textBoxAlignment() As HorizontalAlignment
        Get
            Return textBox1.TextAlign
        End Get
        Set(ByVal value As HorizontalAlignment)
            textBox1.TextAlign = value
        End Set
    End Property

    Public Property textBoxForeColor() As Color
        Get
            Return textBox1.ForeColor
        End Get
        Set(ByVal value As Color)
            textBox1.ForeColor = value
        End Set
    End Property

    Public Property SliderSize As Size
        Get
            Return gTrkBar1.SliderSize
        End Get
        Set(value As Size)
            gTrkBar1.SliderSize = value
        End Set
    End Property

    Public Property TextBoxFont As Font
        Get
            Return textBox1.Font
        End Get
        Set(value As Font)
            textBox1.Font = value
        End Set
    End Property

    Public Property TickOffset As Integer
        Get
            Return gTrkBar1.TickOffset
        End Get
        Set(value As Integer)
            gTrkBar1.TickOffset = value
        End Set
    End Property

    Public Property TickThickness As Single
        Get
            Return gTrkBar1.TickThickness
        End Get
        Set(value As Single)
            gTrkBar1.TickThickness = value
        End Set
    End Property

    Public Property TickWidth As Integer
        Get
            Return gTrkBar1.TickWidth
        End Get
        Set(value As Integer)
            gTrkBar1.TickWidth = value
        End Set
    End Property

    Public Property TickInterval As Integer
        Get
            Return gTrkBar1.TickInterval
        End Get
        Set(value As Integer)
            gTrkBar1.TickInterval = value
        End Set
    End Property

    Public Property TickType As gTrackBar.eTickType
        Get
            Return gTrkBar1.TickType
        End Get
        Set(value As gTrackBar.eTickType)
            gTrkBar1.TickType = value
        End Set
    End Property

#End Region '===================================================================================================================================


#Region "Specific Trackbar Value" '=============================================================================================================

    Public Shadows Event ValueChanged As EventHandler
    ''' <summary>
    ''' The last value the handler settled on. Comparing the incoming value against it tells whether
    ''' the user moved up or down, and that direction decides which way skipping and snapping go.
    ''' </summary>
    Private _previousValue As Integer = 0


    ''' <summary>
    ''' Runs on every trackbar change. It steps past skipped values, snaps to the change increment
    ''' counted from the minimum, writes the display text and then notifies listeners of this
    ''' control.
    ''' </summary>
    Private Sub trkBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gTrkBar1.ValueChanged
        ' Held as Decimal so that the snap test can apply a fractional scale factor and use
        ' Decimal Mod.
        Dim trkBarValue As Decimal = gTrkBar1.Value

        'check for skippedValues at the trackbar. If value is one of the skippedValues set to the next
        If _skipValues AndAlso Not IsNothing(_skippedValues) Then
            ' Walks one step at a time in the direction of travel. With 5 skipped and a previous
            ' value of 4, landing on 5 moves on to 6; coming down from 6 to 5 moves on to 4.
            While _skippedValues.Contains(gTrkBar1.Value)
                If gTrkBar1.Value > _previousValue Then
                    gTrkBar1.Value += 1
                Else
                    gTrkBar1.Value -= 1
                End If
                _previousValue = gTrkBar1.Value
            End While
        End If


        'then do general checks
        If (trkBarValue * SCALE_FACTOR - minValue) Mod _changeIncrement <> 0 Then
            ' trkBarValue still holds the value read before skipping. Moving up rounds to the next
            ' step counted from the minimum and moving down rounds to the one below. With increment 4,
            ' going from 4 to 6 gives 8, and going from 8 to 6 gives 4.
            If trkBarValue > _previousValue Then
                trkBarValue = trkBarValue - ((trkBarValue - minValue) Mod _changeIncrement) + _changeIncrement
                If trkBarValue > maxValue Then
                    ' Rounding up past the maximum falls back to the highest step at or below
                    ' it. With maximum 10 and increment 4, the result is 8.
                    If (maxValue - minValue) Mod _changeIncrement = 0 Then trkBarValue = maxValue Else trkBarValue = maxValue - ((maxValue - minValue) Mod _changeIncrement)
                End If
            Else
                trkBarValue = trkBarValue - ((trkBarValue - minValue) Mod _changeIncrement)
                ' Rounding down can fall below the minimum only when the value itself was below
                ' it, so that case is clamped back to the minimum.
                If trkBarValue < minValue Then trkBarValue = minValue
            End If
            ' Writing the snapped value back moves the trackbar thumb onto the step, so thumb and
            ' text agree.
            gTrkBar1.Value = trkBarValue
        End If
        ' Either way the text is rewritten from the trackbar value, which preserves the format string.
        If gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e1 Then
            textBox1.Text = ((gTrkBar1.Value * SCALE_FACTOR) + OFFSET_VALUE).ToString(_textBoxStringFormat)
        ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e10 Then
            textBox1.Text = (((gTrkBar1.Value * SCALE_FACTOR) / 10.0) + OFFSET_VALUE).ToString(_textBoxStringFormat)
        ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e100 Then
            textBox1.Text = (((gTrkBar1.Value * SCALE_FACTOR) / 100.0) + OFFSET_VALUE).ToString(_textBoxStringFormat)
        ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e1000 Then
            textBox1.Text = (((gTrkBar1.Value * SCALE_FACTOR) / 1000.0) + OFFSET_VALUE).ToString(_textBoxStringFormat)
        End If

        ' Stored after skipping and snapping, so the next direction test compares against where
        ' the thumb actually ended up.
        _previousValue = gTrkBar1.Value
        ' Re-raises the trackbar's event arguments as this control's own ValueChanged, so
        ' listeners see a value that has already been snapped.
        RaiseEvent ValueChanged(Me, e)

    End Sub
#End Region '===================================================================================================================================


#Region "TextBox Changes" '======================================================================================================================

    ''' <summary>
    ''' Commits typed text when focus leaves the box. It parses the text, inverts the display
    ''' formula back to a raw integer, snaps it down to ChangeSmall, rounds it, and then either
    ''' updates the trackbar or shows an error and restores the text from the current trackbar
    ''' value.
    ''' </summary>
    Private Sub textBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBox1.Leave
        ''they have left the text box after entering a value
        Dim txtValue As Decimal

        Try
            ' Parsing uses the current culture, so the decimal separator that KeyPress lets
            ' through is the one accepted here.
            If Not Decimal.TryParse(textBox1.Text.Trim(), txtValue) Then     'Try to parse value to decimal
                MessageBox.Show(String.Format("Invalid entry '{0}' in " & _textBoxName & " entry box", textBox1.Text), "Invalid Value Entered", MessageBoxButtons.OK, MessageBoxIcon.Error)
                If gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e1 Then
                    textBox1.Text = ((gTrkBar1.Value * SCALE_FACTOR) + OFFSET_VALUE).ToString(_textBoxStringFormat)
                ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e10 Then
                    textBox1.Text = (((gTrkBar1.Value * SCALE_FACTOR) / 10.0) + OFFSET_VALUE).ToString(_textBoxStringFormat)
                ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e100 Then
                    textBox1.Text = (((gTrkBar1.Value * SCALE_FACTOR) / 100.0) + OFFSET_VALUE).ToString(_textBoxStringFormat)
                ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e1000 Then
                    textBox1.Text = (((gTrkBar1.Value * SCALE_FACTOR) / 1000.0) + OFFSET_VALUE).ToString(_textBoxStringFormat)
                End If
                Exit Sub
            End If

            ' Inverse of the display formula. With scale 0.5, offset 10 and divisor e10, typing
            ' 12.5 gives (12.5-10)*10/0.5 = 50 raw, and 50*0.5/10+10 brings back 12.5.
            If gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e1 Then
                txtValue = (txtValue - OFFSET_VALUE) / SCALE_FACTOR
            ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e10 Then
                txtValue = ((txtValue - OFFSET_VALUE) * 10) / SCALE_FACTOR
            ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e100 Then
                txtValue = ((txtValue - OFFSET_VALUE) * 100) / SCALE_FACTOR
            ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e1000 Then
                txtValue = ((txtValue - OFFSET_VALUE) * 1000) / SCALE_FACTOR
            End If

            'FINALLY, enforce the next change requirement
            If (txtValue - minValue) Mod ChangeSmall <> 0 Then   'Need to change it to a valid increment
                'its not a valid block value
                txtValue = txtValue - ((txtValue - minValue) Mod ChangeSmall)

                ' After snapping, the text shows the raw value divided by the divisor, without
                ' scale or offset. For example, with minimum 0 and ChangeSmall 5, raw 53 snaps to
                ' 50.
                If gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e1 Then
                    textBox1.Text = txtValue.ToString(_textBoxStringFormat)
                ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e10 Then
                    textBox1.Text = (CDbl(txtValue) / 10).ToString(_textBoxStringFormat)
                ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e100 Then
                    textBox1.Text = (CDbl(txtValue) / 100).ToString(_textBoxStringFormat)
                ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e1000 Then
                    textBox1.Text = (CDbl(txtValue) / 1000).ToString(_textBoxStringFormat)
                End If
            End If

            ''send the text to the track bar
            '' .Value setter in the trackbar handles range checking
            Dim v As Integer = Math.Round(txtValue, 0)
            ' Setting the trackbar to the value it already has would cause no change, so the
            ' handler is called directly; it rewrites the text in canonical form and raises
            ' ValueChanged.
            If v = gTrkBar1.Value Then
                trkBar_ValueChanged(sender, e)      'update the text box if values are the same.
            ElseIf v >= gTrkBar1.MinValue And v <= gTrkBar1.MaxValue Then
                ' Assigning the new value lets the trackbar's change handling rewrite the text and
                ' notify listeners.
                gTrkBar1.Value = v
            Else
                Dim formatString = "Invalid entry '{0}' in " & _textBoxName & " entry box" & vbCrLf & "The valid range is {1} to {2} for the field"
                ' The limits in the message are the raw bounds multiplied by the scale and then
                ' offset, without the divisor.
                Dim minimum = ((gTrkBar1.MinValue * SCALE_FACTOR) + OFFSET_VALUE).ToString(_textBoxStringFormat)
                Dim maximum = ((gTrkBar1.MaxValue * SCALE_FACTOR) + OFFSET_VALUE).ToString(_textBoxStringFormat)
                MessageBox.Show(String.Format(formatString, textBox1.Text, minimum, maximum), "Invalid Value Entered", MessageBoxButtons.OK, MessageBoxIcon.Error)

                If gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e1 Then
                    textBox1.Text = ((gTrkBar1.Value * SCALE_FACTOR) + OFFSET_VALUE).ToString(_textBoxStringFormat)
                ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e10 Then
                    textBox1.Text = (((gTrkBar1.Value * SCALE_FACTOR) / 10.0) + OFFSET_VALUE).ToString(_textBoxStringFormat)
                ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e100 Then
                    textBox1.Text = (((gTrkBar1.Value * SCALE_FACTOR) / 100.0) + OFFSET_VALUE).ToString(_textBoxStringFormat)
                ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e1000 Then
                    textBox1.Text = (((gTrkBar1.Value * SCALE_FACTOR) / 1000.0) + OFFSET_VALUE).ToString(_textBoxStringFormat)
                End If
            End If
        Catch ex As Exception
            ' Reached when, for example, a scale factor or ChangeSmall of zero causes a Decimal
            ' division by zero, or when the rounded value overflows Integer. The user sees the
            ' same message as for unparseable text, and the text is restored.
            MessageBox.Show(String.Format("Invalid entry '{0}' in " & _textBoxName & " entry box", textBox1.Text), "Invalid Value Entered", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e1 Then
                textBox1.Text = ((gTrkBar1.Value * SCALE_FACTOR) + OFFSET_VALUE).ToString(_textBoxStringFormat)
            ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e10 Then
                textBox1.Text = (((gTrkBar1.Value * SCALE_FACTOR) / 10.0) + OFFSET_VALUE).ToString(_textBoxStringFormat)
            ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e100 Then
                textBox1.Text = (((gTrkBar1.Value * SCALE_FACTOR) / 100.0) + OFFSET_VALUE).ToString(_textBoxStringFormat)
            ElseIf gTrkBar1.ValueDivisor = gTrackBar.eValueDivisor.e1000 Then
                textBox1.Text = (((gTrkBar1.Value * SCALE_FACTOR) / 1000.0) + OFFSET_VALUE).ToString(_textBoxStringFormat)
            End If
        End Try
    End Sub

    Private _hexEntry As Boolean = False

    ''' <summary>
    ''' Filters keystrokes in the text box. Enter commits the entry by moving focus away, and keys
    ''' other than numeric ones are blocked before they reach the text.
    ''' </summary>
    Private Sub textBox1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles textBox1.KeyPress

        Dim newKey As Integer
        Dim decimalSeparator As String = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        ' A typed period is swapped for the culture's separator only when that separator is a
        ' single character, so that TryParse in textBox_Leave reads it correctly.
        If e.KeyChar = "."c AndAlso decimalSeparator.Length = 1 Then e.KeyChar = decimalSeparator(0)
        newKey = Asc(e.KeyChar)

        If newKey = 13 Then
            e.Handled = True
            ' Moving focus to the trackbar raises the text box's Leave event, which runs
            ' textBox_Leave and commits the typed value; marking Enter as handled keeps it out of
            ' the text.
            Me.gTrkBar1.Focus()      'don't want to draw focus indicator on the numeric up down. highlighting does it for us.
        Else
            ' Only minus, the decimal separator (a typed period becomes it), digits and backspace
            ' are let through. Letters and other symbols are swallowed before they reach the text box.
            If ((newKey > 44 And newKey < 47) Or (newKey > 47 And newKey < 58) Or newKey = 8 Or e.KeyChar.ToString() = decimalSeparator) Then
                '45 is - and 46 is .       48 to 57 are 0 to 9       8 is the backspace key
                'Do Nothing
            Else
                ' Marking the key as handled drops it, so the character never appears in the text
                ' box.
                e.Handled = True
            End If
        End If
    End Sub

#End Region '===================================================================================================================================

    ''' <summary>
    ''' Runs whenever the layout panel resizes. It recomputes the text box's top margin so the box
    ''' stays vertically centred in its cell after the row height changes or after Orientation moves
    ''' it to another row.
    ''' </summary>
    Private Sub TableLayoutPanel1_Resize(sender As Object, e As EventArgs) Handles TableLayoutPanel1.Resize


        'Center the textBox VERTICALLY in its cell. Also anchor the textbox to the middle of it's cell. So it shouldn't be moving in the TableLayOut.
        'This code block centers the text box vertically in its cell in the TableLayoutPanel.
        'Code uses the row your textBox is in: Row 0 when horizontal, Row 1 when vertical.
        Dim irowY As Integer = TableLayoutPanel1.GetRow(textBox1)              ' row of the text box
        Dim iresult As Integer
        ' Guards against a text box that is not in the panel, where GetRow returns -1, and against
        ' a row index beyond the heights array.
        If irowY >= 0 AndAlso TableLayoutPanel1.GetRowHeights.Length > irowY Then
            ' The text box's row height is used. With a 35-pixel row and a 20-pixel box,
            ' CInt(7.5) gives a top margin of 8.
            iresult = TableLayoutPanel1.GetRowHeights(irowY)
            Dim curMarginValues As System.Windows.Forms.Padding = textBox1.Margin
            curMarginValues.Top = CInt((iresult - textBox1.Height) / 2)
            textBox1.Margin = curMarginValues

        End If
    End Sub


End Class
