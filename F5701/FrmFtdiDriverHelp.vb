''' <summary>
''' Help ▸ Install IO Drivers: how to install the USB drivers of the FT2232H interface board.
''' </summary>
Public Class FrmFtdiDriverHelp
    Inherits Form

    Private ReadOnly helpText As New Label With {.Dock = DockStyle.Fill, .Padding = New Padding(12), .Text =
        "The USB interface board uses an FTDI FT2232H device and needs the FTDI D2XX driver." & vbCrLf & vbCrLf &
        "1. Download the D2XX driver for your operating system from the FTDI web site (ftdichip.com, Drivers, D2XX)." & vbCrLf &
        "2. Run the installer, or on Linux install the library as its readme describes." & vbCrLf &
        "3. Plug the interface board into a USB port; it shows as two devices, channel A and channel B." & vbCrLf &
        "4. Restart this program. The status bar shows the board once it is found."}
    Private WithEvents btnClose As New Button With {.Text = "Close", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.OK}

    Public Sub New()
        Text = "Install IO Drivers"
        ClientSize = New Size(520, 220)
        StartPosition = FormStartPosition.CenterParent
        ' Added before the button so the bottom-docked button is laid out first and the filling
        ' label takes only the space left; adding them in the other order lets the label cover the
        ' button.
        Controls.Add(helpText)
        Controls.Add(btnClose)
        ' Pressing Enter anywhere in the form clicks the close button.
        AcceptButton = btnClose
    End Sub

    ''' <summary>
    ''' Under ShowDialog the button's DialogResult already closes the form; this call also closes it
    ''' when shown modelessly.
    ''' </summary>
    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
