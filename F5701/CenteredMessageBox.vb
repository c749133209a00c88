''' <summary>
''' While an instance is in scope (Using New CenteredMessageBox(owner)), the next message box shown is centred over
''' the owner form. It needs no Windows hooks: a call posted to the owner's message queue runs inside the message box's
''' modal loop and moves the active form, once it is the message box, to the centre of the owner.
''' </summary>
Public Class CenteredMessageBox
    Implements IDisposable

    Private Const MAX_ATTEMPTS As Integer = 100
    Private ReadOnly owner As Form
    Private attempts As Integer
    Private disposed As Boolean

    Public Sub New(owner As Form)
        Me.owner = owner
        If owner IsNot Nothing AndAlso owner.IsHandleCreated Then owner.BeginInvoke(New MethodInvoker(AddressOf CenterActiveBox))
    End Sub

    Private Sub CenterActiveBox()
        If disposed OrElse owner.IsDisposed Then Exit Sub
        Dim box As Form = Form.ActiveForm
        If box Is Nothing OrElse box Is owner Then
            ' The message box is not up yet: look again on the next pass of the message loop.
            attempts += 1
            If attempts < MAX_ATTEMPTS Then owner.BeginInvoke(New MethodInvoker(AddressOf CenterActiveBox))
            Exit Sub
        End If
        box.StartPosition = FormStartPosition.Manual
        box.Location = New Point(owner.Left + (owner.Width - box.Width) \ 2, owner.Top + (owner.Height - box.Height) \ 2)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        disposed = True
    End Sub
End Class
