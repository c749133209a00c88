''' <summary>
''' A user control that pairs a CheckBox with a Label and shows one text when checked and another
''' when unchecked. SeparateLabel decides whether that text goes in the label or in the checkbox's
''' own text. The inner checkbox's CheckedChanged handler updates the text and re-raises this
''' control's CheckedChanged, which the attribute makes the designer's default event. Inverted
''' changes only what Checked reports and sets, not which text is shown.
''' </summary>
<System.ComponentModel.DefaultEvent("CheckedChanged")>
Public Class checkBoxWithLabel
    Public Event CheckedChanged As EventHandler

    Private _TextChecked As String = "TextChecked"
    Private _TextUnchecked As String = "TextUnchecked"
    Private _SeparateLabel As Boolean = True

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Label1.BackColor = Color.Transparent
        Label1.ForeColor = Color.Black
        CheckBox1.BackColor = Color.Transparent
        CheckBox1.ForeColor = Color.Black
    End Sub

    Private _Inverted As Boolean = False
    Public Property Inverted As Boolean
        Get
            Return _Inverted
        End Get
        Set(value As Boolean)
            _Inverted = value
        End Set
    End Property
    Public Enum TextDisplaySelection
        Inline
        Below
    End Enum
    Private _TextDisplayLocation As TextDisplaySelection
    Public Property TextDisplayLocation As TextDisplaySelection
        Get
            Return _TextDisplayLocation
        End Get
        Set(value As TextDisplaySelection)
            _TextDisplayLocation = value
        End Set
    End Property
    Public Property Checked As Boolean
        Get
            ' With Inverted True and the inner box unchecked, this returns True; the shown text
            ' still follows the inner box, so it is TextUnchecked.
            Return If(Inverted, Not Me.CheckBox1.Checked, Me.CheckBox1.Checked)
        End Get
        Set(ByVal v As Boolean)
            If Inverted Then
                Me.CheckBox1.Checked = Not v
            Else
                Me.CheckBox1.Checked = v

            End If
        End Set
    End Property
    Public Property TextCheckbox As String
        Get
            ' Uses TextDisplayLocation rather than SeparateLabel, so the text set here can be
            ' replaced by the state text on the next check change.
            Return If(_TextDisplayLocation = TextDisplaySelection.Inline, Me.CheckBox1.Text, Me.Label1.Text)
        End Get
        Set(ByVal v As String)
            If _TextDisplayLocation = TextDisplaySelection.Inline Then
                Me.CheckBox1.Text = v
            Else
                Me.Label1.Text = v
            End If
        End Set
    End Property
    Public Property TextChecked As String
        Get
            Return _TextChecked
        End Get
        Set(ByVal v As String)
            _TextChecked = v
            ' The stored text is shown at once only if it matches the current inner state;
            ' otherwise it waits for the next CheckedChanged.
            If Me.CheckBox1.Checked Then

                If _SeparateLabel = True Then
                    Me.Label1.Text = _TextChecked
                Else
                    Me.CheckBox1.Text = _TextChecked
                End If
            End If
        End Set
    End Property
    Public Property TextUnchecked As String
        Get
            Return _TextUnchecked
        End Get
        Set(ByVal v As String)
            _TextUnchecked = v
            If Not Me.CheckBox1.Checked Then

                If _SeparateLabel = True Then
                    Me.Label1.Text = _TextUnchecked
                Else
                    Me.CheckBox1.Text = _TextUnchecked
                End If
            End If
        End Set
    End Property


    ''' <summary>
    ''' Picks the state text from the inner box's raw Checked value and writes it to whichever
    ''' target SeparateLabel selects.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            If _SeparateLabel = True Then
                Label1.Text = _TextChecked
            Else
                CheckBox1.Text = _TextChecked
            End If
            CheckBox1.Invalidate()

        Else
            If _SeparateLabel = True Then
                Label1.Text = _TextUnchecked
            Else
                CheckBox1.Text = _TextUnchecked
            End If
            CheckBox1.Invalidate()

        End If
        ' Passes Me as the sender, so subscribers see this composite control rather than the inner
        ' checkbox.
        RaiseEvent CheckedChanged(Me, e)
    End Sub

    Public Property ToolTipHints() As String
        Get
            Return ToolTip1.GetToolTip(CheckBox1)
        End Get

        Set(ByVal v As String)
            ' Sets the same hint on the control, the checkbox and the label, so hovering over any
            ' of them shows it; the getter reads it back from the checkbox only.
            ToolTip1.SetToolTip(Me, v)
            ToolTip1.SetToolTip(CheckBox1, v)
            ToolTip1.SetToolTip(Label1, v)
        End Set
    End Property
    Public Property ToolTipCheckBoxHint() As String
        Get
            Return ToolTip1.GetToolTip(CheckBox1)
        End Get

        Set(ByVal v As String)
            ' Does exactly what the ToolTipHints setter does.
            ToolTip1.SetToolTip(Me, v)
            ToolTip1.SetToolTip(CheckBox1, v)
            ToolTip1.SetToolTip(Label1, v)
        End Set
    End Property

    Public Property SeparateLabel As Boolean
        Get
            Return _SeparateLabel
        End Get
        Set(value As Boolean)
            _SeparateLabel = value
            If value = True Then
                ' Row 1 is shown only when it is currently collapsed at height 0; both rows are
                ' then set to 50.
                If Me.TableLayoutPanel1.RowStyles(1).Height = 0.0 Then
                    Me.TableLayoutPanel1.RowStyles(0).Height = 50
                    Me.TableLayoutPanel1.RowStyles(1).Height = 50
                End If
            Else
                ' Collapses row 1 to 0 and gives row 0 a height of 100, but only if row 1 is
                ' currently visible.
                If Me.TableLayoutPanel1.RowStyles(1).Height > 0.0 Then
                    Me.TableLayoutPanel1.RowStyles(0).Height = 100
                    Me.TableLayoutPanel1.RowStyles(1).Height = 0
                End If
            End If
            ' Replays the handler so the state text moves to the newly chosen target. This also
            ' raises CheckedChanged to subscribers even though the check state has not changed.
            CheckBox1_CheckedChanged(Me, New EventArgs)
        End Set
    End Property

End Class
