Namespace MSAccessDB
''' <summary>
''' One column of a statement. SelectFieldName True means FieldName is a column name whose
''' parameter is named from it; False means FieldName already is the parameter name.
''' </summary>
Public Class Field

    Private _fieldname As String
    Private _fieldvalue As Object
    Private _selectfieldname As Boolean = True

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal pFieldName As String)
        Me.New()
        FieldName = pFieldName
    End Sub

    Public Sub New(ByVal pFieldName As String, ByVal pFieldValue As Object)
        Me.New(pFieldName)
        FieldValue = pFieldValue
    End Sub

    Public Property FieldName() As String
        Get
            Return _fieldname
        End Get
        Set(ByVal Value As String)
            _fieldname = Value
        End Set
    End Property

    Public Property FieldValue() As Object
        Get
            Return _fieldvalue
        End Get
        Set(ByVal Value As Object)
            _fieldvalue = Value
        End Set
    End Property

    Public Property SelectFieldName() As Boolean
        Get
            Return _selectfieldname
        End Get
        Set(ByVal Value As Boolean)
            _selectfieldname = Value
        End Set
    End Property

End Class
End Namespace
