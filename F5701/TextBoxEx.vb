''' <summary>
''' The text box of the ADC calibration and result fields on the Sensor tab.
''' </summary>
Public Class TextBoxEx
    Inherits TextBox
End Class
