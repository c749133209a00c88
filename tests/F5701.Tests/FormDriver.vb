Imports System.Reflection

''' <summary>
''' Runs Form1 as the program does (Load, Shown, its timers) against the simulated board, answers the message boxes
''' it shows and records their texts.
''' </summary>
Friend Class FormDriver
    Implements IDisposable

    Public ReadOnly Form As Form1
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The answers given, in turn, to message boxes with a Yes button; OK boxes are just closed.</summary>
    Public ReadOnly Answers As New Queue(Of DialogResult)
    Private ReadOnly boxCloser As New Timer With {.Interval = 50}

    Public Sub New()
        AddHandler boxCloser.Tick, AddressOf CloseMessageBox
        boxCloser.Start()
        Form = New Form1()
        ' The program looks for its default gain table beside its executable; under the test host that is the test folder.
        GetType(Form1).GetField("defaultGainLutPath", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(Form,
            IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "F5701ZL_Default_Lookup_Table.csv"))
        Form.Show()
        ' The connection poll finds the board and opens it.
        WaitFor(Function() Form.cbAdapterSerialNumbers.Text = "SIM5701" AndAlso Form.btnAutoDetectDevice.Enabled)
    End Sub

    ''' <summary>
    ''' Pumps the message loop until the condition holds; fails after ten seconds.
    ''' </summary>
    Public Sub WaitFor(condition As Func(Of Boolean))
        Dim deadline = Date.Now.AddSeconds(10)
        While Not condition()
            If Date.Now > deadline Then Throw New TimeoutException("Form1 did not reach the expected state")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Lets the form's own timers (slider send, auto close) run for a while.
    ''' </summary>
    Public Sub Pump(milliseconds As Integer)
        Dim deadline = Date.Now.AddMilliseconds(milliseconds)
        While Date.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Clicks a button as a user would, first bringing up the tab pages that hold it (a hidden button ignores clicks).
    ''' </summary>
    Public Sub Click(button As Button)
        Dim parent = button.Parent
        While parent IsNot Nothing
            If TypeOf parent Is TabPage Then CType(parent.Parent, TabControl).SelectedTab = CType(parent, TabPage)
            parent = parent.Parent
        End While
        button.PerformClick()
    End Sub

    Public Function Dut() As F5701_DLL.F5701
        Return Form.Dut
    End Function

    ''' <summary>
    ''' A private member of Form1, by name.
    ''' </summary>
    Public Function Field(Of T)(name As String) As T
        Return CType(GetType(Form1).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Form), T)
    End Function

    ''' <summary>
    ''' Calls a private method of Form1, such as a handler, by name.
    ''' </summary>
    Public Function Invoke(name As String, ParamArray args As Object()) As Object
        Return GetType(Form1).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(Form, args)
    End Function

    Private Sub CloseMessageBox(sender As Object, e As EventArgs)
        For Each openForm As Form In Application.OpenForms.Cast(Of Form).ToList
            If openForm Is Form Then Continue For
            If openForm.GetType.Assembly Is GetType(Form1).Assembly Then
                ' A dialog of the program (help, drivers): recorded by its title and closed.
                Messages.Add(openForm.Text)
                openForm.Close()
                Continue For
            End If
            If openForm.GetType.Name <> "MessageBoxForm" Then Continue For
            Messages.Add(String.Join(" ", openForm.Controls.Cast(Of Control).Select(Function(c) c.Text)) & " " & MessageText(openForm))
            ' Mono's Yes button carries no DialogResult (its click handler sets the form's), so it is known by its text.
            Dim hasYes = openForm.Controls.OfType(Of Button).Any(Function(b) b.DialogResult = DialogResult.Yes OrElse b.Text = "Yes")
            openForm.DialogResult = If(hasYes AndAlso Answers.Count > 0, Answers.Dequeue, If(hasYes, DialogResult.Yes, DialogResult.OK))
        Next
    End Sub

    ''' <summary>
    ''' The text of a Mono message box, which it draws itself rather than holding in a control.
    ''' </summary>
    Private Shared Function MessageText(box As Form) As String
        Dim textField = box.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        Return If(textField Is Nothing, box.Text, CStr(textField.GetValue(box)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
        Form.Dispose()
        boxCloser.Dispose()
        Application.DoEvents()
    End Sub
End Class
