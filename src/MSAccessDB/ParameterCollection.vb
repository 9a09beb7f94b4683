' Typed list of OleDbParameter over CollectionBase. Database.AddParameters reads each item's name
' and value by index, so the order of Add calls is the order in which parameters are bound.
Imports System.Data.OleDb

Namespace MSAccessDB
Public Class ParameterCollection
    Inherits CollectionBase

    Default Public Property Item(ByVal pIndex As Integer) As OleDbParameter
        Get
            Return CType(List.Item(pIndex), OleDbParameter)
        End Get
        Set(ByVal Value As OleDbParameter)
            Me.List.Item(pIndex) = Value
        End Set
    End Property

    Public Sub Add(ByVal pParam As OleDbParameter)
        Me.List.Add(pParam)
    End Sub

    Public Sub Add(ByVal pParamName As String, ByVal pParamValue As Object)
        Me.List.Add(New OleDbParameter(pParamName, pParamValue))
    End Sub

End Class
End Namespace
