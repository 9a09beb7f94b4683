''' <summary>
''' Keeps a typed list of ValidationControl entries, reached either by position or by the control
''' they wrap, with matching done on the control's Name. Calls on the wrapped object are late-bound,
''' so any object with a Name works. The Add overloads wrap a control with a display name and an
''' error message that defaults to "Please enter " plus the display name or control name.
''' </summary>
Public Class ValidationControlCollection
    Inherits System.Collections.CollectionBase

    Default Public Property Item(ByVal ListIndex As Integer) As ValidationControl
        Get
            Return CType(List(ListIndex), ValidationControl)
        End Get
        Set(ByVal Value As ValidationControl)
            List(ListIndex) = Value
        End Set
    End Property


    ''' <summary>
    ''' An unknown control yields a new empty entry rather than Nothing, so callers can read its
    ''' defaults; setting an unknown control does nothing.
    ''' </summary>
    Default Public Property Item(ByVal pControl As Object) As ValidationControl
        Get
            If IsNothing(pControl) Then Return Nothing
            If GetIndex(pControl.Name()) < 0 Then Return New ValidationControl
            Return CType(List(GetIndex(pControl.Name())), ValidationControl)
        End Get
        Set(ByVal Value As ValidationControl)
            If IsNothing(pControl) Then Exit Property
            If GetIndex(pControl.Name()) < 0 Then Exit Property
            List(GetIndex(pControl.Name())) = Value
        End Set
    End Property

    Public Function GetIndex(ByVal ControlName As String) As Integer
        Dim i As Integer
        ' Linear scan comparing upper-cased names, so "txtName" matches "TXTNAME"; with duplicate
        ' names the first entry wins.
        For i = 0 To Count() - 1
            If Item(i).ControlObj.name.toupper = ControlName.ToUpper Then Return i
        Next
        Return -1
    End Function

    Public Sub Add(ByRef pControl As Object, ByVal pDisplayName As String)
        If IsNothing(pControl) Then Exit Sub
        Dim lValControl As New ValidationControl
        lValControl.ControlObj = pControl
        lValControl.DisplayName = pDisplayName
        ' A display name of "Customer" gives "Please enter Customer".
        lValControl.ErrorMessage = "Please enter " & pDisplayName
        List.Add(lValControl)
    End Sub

    Public Sub Add(ByRef pControl As Object, ByVal pDisplayName As String, ByVal pErrorMessage As String)
        If IsNothing(pControl) Then Exit Sub
        Dim lValControl As New ValidationControl
        lValControl.ControlObj = pControl
        lValControl.DisplayName = pDisplayName
        lValControl.ErrorMessage = pErrorMessage
        List.Add(lValControl)
    End Sub

    Public Sub Add(ByRef pControl As Object)
        If IsNothing(pControl) Then Exit Sub
        Dim lValControl As New ValidationControl
        lValControl.ControlObj = pControl
        lValControl.DisplayName = pControl.Name
        lValControl.ErrorMessage = "Please enter " + pControl.Name
        List.Add(lValControl)

    End Sub

    ''' <summary>
    ''' Stores the given entry unchanged, so its own message and Validate flag are kept.
    ''' </summary>
    Public Sub Add(ByVal pControl As ValidationControl)
        If IsNothing(pControl) Then Exit Sub
        List.Add(pControl)
    End Sub

    Public Sub Remove(ByVal pControl As Object)
        If IsNothing(pControl) Then Exit Sub

        ' Only the first entry whose control name matches is removed; an unknown control leaves
        ' the list unchanged.
        Dim lIndex As Integer = GetIndex(pControl.Name())
        If lIndex >= 0 Then List.RemoveAt(lIndex)

    End Sub

End Class
