' STAND-IN: replaces the third-party gTrackBar slider (with its ColorPack and ColorLinearGradient colour sets) that
' calneTia hosts, which is not to be had here. It is compiled into the program (namespace F5701). It is a plain
' TrackBar: MinValue, MaxValue, Value, ChangeSmall/ChangeLarge, TickInterval and raises ValueChanged; the look
' properties the designers set are kept and otherwise unused.

Public Class ColorPack
    Public Property Border As Color
    Public Property Face As Color
    Public Property Highlight As Color
End Class

Public Class ColorLinearGradient
    Public Property ColorA As Color
    Public Property ColorB As Color
End Class

Public Class gTrackBar
    Inherits TrackBar

    Public Enum eTickType
        None
        Down_Left
    End Enum

    Public Enum eValueDivisor
        e1 = 1
        e10 = 10
        e100 = 100
        e1000 = 1000
    End Enum

    Public Enum eShape
        Rectangle
    End Enum

    Public Property MinValue As Integer
        Get
            Return Minimum
        End Get
        Set(value As Integer)
            Minimum = value
        End Set
    End Property

    Public Property MaxValue As Integer
        Get
            Return Maximum
        End Get
        Set(value As Integer)
            Maximum = value
        End Set
    End Property

    ''' <summary>
    ''' A value outside MinValue..MaxValue is clamped to the nearest end.
    ''' </summary>
    Public Shadows Property Value As Integer
        Get
            Return MyBase.Value
        End Get
        Set(value As Integer)
            MyBase.Value = Math.Max(Minimum, Math.Min(Maximum, value))
        End Set
    End Property

    Public Property ChangeSmall As Integer
        Get
            Return SmallChange
        End Get
        Set(value As Integer)
            SmallChange = value
        End Set
    End Property

    Public Property ChangeLarge As Integer
        Get
            Return LargeChange
        End Get
        Set(value As Integer)
            LargeChange = value
        End Set
    End Property

    Public Property TickInterval As Integer
        Get
            Return TickFrequency
        End Get
        Set(value As Integer)
            TickFrequency = Math.Max(1, value)
        End Set
    End Property

    Public Property TickType As eTickType
    Public Property ValueDivisor As eValueDivisor = eValueDivisor.e1
    Public Property TickOffset As Integer
    Public Property TickThickness As Single
    Public Property TickWidth As Integer
    Public Property SliderSize As Size
    Public Property SliderShape As eShape
    Public Property SliderWidthHigh As Single
    Public Property SliderWidthLow As Single
    Public Property SliderColorHigh As ColorLinearGradient
    Public Property SliderColorLow As ColorLinearGradient
    Public Property AButColor As ColorPack
    Public Property ColorDown As ColorPack
    Public Property ColorHover As ColorPack
    Public Property ColorUp As ColorPack
    Public Property ArrowColorDown As Color
    Public Property ArrowColorHover As Color
    Public Property ArrowColorUp As Color
    Public Property FloatValue As Boolean
    Public Property Label As String
    Public Property ShowFocus As Boolean
    Public Property UpDownWidth As Integer
    Public Property ValueAdjusted As Single
    Public Property ValueBoxBackColor As Color
    Public Property ValueBoxBorder As Color
    Public Property ValueBoxFontColor As Color
    Public Property ValueStrFormat As String
End Class
