''' <summary>
''' Describes one control that takes part in validation: the control object itself, the name shown
''' to the user, the message to show, and whether it is checked. ValidationControlCollection creates
''' and stores these entries.
''' </summary>
Public Class ValidationControl
    Private _control As Object
    Private _displayname As String
    Private _errormessage As String
    ''' <summary>
    ''' Starts True, so every entry made by the collection's Add overloads is marked for validation
    ''' until set otherwise.
    ''' </summary>
    Private _validate As Boolean = True

    Property Validate() As Boolean
        Get
            Return _validate
        End Get
        Set(ByVal Value As Boolean)
            _validate = Value
        End Set
    End Property

    Property ControlObj() As Object
        Get
            Return _control
        End Get
        Set(ByVal Value As Object)
            _control = Value
        End Set
    End Property

    Property DisplayName() As String
        Get
            Return _displayname
        End Get
        Set(ByVal Value As String)
            _displayname = Value
        End Set
    End Property

    Property ErrorMessage() As String
        Get
            Return _errormessage
        End Get
        Set(ByVal Value As String)
            _errormessage = Value
        End Set
    End Property
End Class
