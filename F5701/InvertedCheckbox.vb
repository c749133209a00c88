Option Explicit On
Option Strict On
Option Infer Off

''' <summary>
'''    Checkbox class that inverts the checkbox in sofware.
'''    In case of an inverter in the application that leads to hardware
'''    to a non-inverted chip signal, this class will take care of it.
''' </summary>
''' <remarks>
'''   Instantiate like this to get name found in form designer window:
'''   <C>Friend WithEvents chkInvertedCheckbox As F5701.InvertedCheckbox
''' </remarks>
Public Class InvertedCheckbox
    Inherits Windows.Forms.CheckBox

    ''' <summary>
    '''   Checked property getter inverts the value set by designer or form script.
    '''   Checked property setter inverts the value get by designer or form script.
    ''' </summary>
    ''' <remarks>
    '''   While AutoCheck is enabled, form script will not interfere with the Checked property by default.
    ''' </remarks>
    Public Overloads Property Checked() As Boolean
        Get
            ' Returns the opposite of the visible box state. This shadows rather than overrides
            ' Checked, so code that holds the control through a CheckBox reference reads the
            ' plain, uninverted base value, and CheckedChanged fires on the visible state.
            Return Not MyBase.Checked
        End Get
        Set(invertedValue As Boolean)
            ' Stores the opposite of the caller's value, so setting True leaves the box visibly
            ' unchecked.
            MyBase.Checked = Not invertedValue
        End Set
    End Property

End Class
