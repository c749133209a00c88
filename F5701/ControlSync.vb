''' <summary>
''' Keeps one master control name and its field name, plus an ordered list of child control/field
''' pairs. The constructor sets the master and creates an empty list; AddControlFieldPair appends to
''' it. Both getters read the list in insertion order, so index i in the names list and in the
''' fields list refer to the same pair. GetChildControlFieldPairs returns the live internal list, so
''' changes a caller makes to it change this object.
''' </summary>
Public Class controlSync

    Private masterControl As String
    Private masterDutFieldName As String
    Private childControls As List(Of controlFieldPair)

    Public Sub New(ByRef masterControl As String, ByRef masterDutFieldName As String)
        Me.masterControl = masterControl
        Me.masterDutFieldName = masterDutFieldName
        childControls = New List(Of controlFieldPair)
    End Sub

    ''' <summary>
    ''' Duplicate names or fields are not checked; each call appends a new pair.
    ''' </summary>
    Public Sub AddControlFieldPair(ByRef controlNameString As String, ByRef dutBitFieldName As String)
        Dim newControlFieldPair As New controlFieldPair
        newControlFieldPair.controlNameString = controlNameString
        newControlFieldPair.dutBitFieldName = dutBitFieldName
        childControls.Add(newControlFieldPair)
    End Sub

    Public Function GetChildControlNames() As List(Of String)
        Dim childControlNames As New List(Of String)
        For Each childControl In childControls
            childControlNames.Add(childControl.controlNameString)
        Next
        Return childControlNames
    End Function

    Public Function GetChildControlFields() As List(Of String)
        Dim childControlFields As New List(Of String)
        For Each childControl In childControls
            childControlFields.Add(childControl.dutBitFieldName)
        Next
        Return childControlFields
    End Function

    Public Function GetMasterControl() As String
        Return masterControl
    End Function

    Public Function GetMasterFieldName() As String
        Return masterDutFieldName
    End Function

    ''' <summary>
    ''' Returns the stored list itself, not a copy.
    ''' </summary>
    Public Function GetChildControlFieldPairs() As List(Of controlFieldPair)
        Return childControls
    End Function

End Class

''' <summary>
''' One child control of a controlSync and the F5701 field it drives.
''' </summary>
Public Class controlFieldPair
    Public controlNameString As String
    Public dutBitFieldName As String
End Class
