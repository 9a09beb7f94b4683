' Holds one document category (id, type, description, active flag) and moves it between data
' sources. The two Fill overloads copy columns from a SqlDataReader or DataRow into properties
' whose names match the column names. ToXmlString and FromXmlString turn the object into XML text
' and back with XmlSerializer, so the public read/write properties make up the XML shape.
Imports System
Imports System.Data
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Data.SqlClient
Imports System.ComponentModel


#Region " clsCategories "
<Serializable(), XmlRoot("clsCategories")> _
Public Class clsCategories

#Region " Member Variables "

	Private m_DOC_CAT_ID As Integer
	Private m_DOC_CAT_TYPE As String = ""
	Private m_DOC_CAT_DESC As String = ""
	Private m_DOC_CAT_ACTIVE As Boolean

#End Region

#Region " Constructors "

	Public Sub New()
	End Sub

#End Region

#Region " Properties "

	Public Property DOC_CAT_ID() As Integer
		Get
			Return m_DOC_CAT_ID
		End Get
		Set(ByVal Value As Integer)
			m_DOC_CAT_ID = Value
		End Set
	End Property

	Public Property DOC_CAT_TYPE() As String
		Get
			Return m_DOC_CAT_TYPE
		End Get
		Set(ByVal Value As String)
			m_DOC_CAT_TYPE = Value
		End Set
	End Property

	Public Property DOC_CAT_DESC() As String
		Get
			Return m_DOC_CAT_DESC
		End Get
		Set(ByVal Value As String)
			m_DOC_CAT_DESC = Value
		End Set
	End Property

	Public Property DOC_CAT_ACTIVE() As Boolean
		Get
			Return m_DOC_CAT_ACTIVE
		End Get
		Set(ByVal Value As Boolean)
			m_DOC_CAT_ACTIVE = Value
		End Set
	End Property

#End Region

#Region " Public Methods "

	''' <summary>
	''' Walks every property found by TypeDescriptor. A missing column, a failed conversion or a
	''' failed set is swallowed by the empty Catch, and that property keeps its current value. A
	''' DBNull column is skipped the same way.
	''' </summary>
	Public Sub Fill(ByVal dr As System.Data.SqlClient.SqlDataReader)
		'Set properties from SqlDataReader values
		'Match SqlDataReader field names to object property names
		Dim pdc As System.ComponentModel.PropertyDescriptorCollection = TypeDescriptor.GetProperties(Me)
		For i As Integer = 0 To pdc.Count - 1
			Dim pd As System.ComponentModel.PropertyDescriptor = pdc(i)
			If Not pd.IsReadOnly Then
				Try
					If Not dr(pd.Name).Equals(DBNull.Value) Then
						' When the column's runtime type differs from the property type, the
						' property's TypeConverter is used. For example, a string column "5"
						' reaches DOC_CAT_ID through the Int32 converter.
						If Not pd.PropertyType.Equals(dr(pd.Name).GetType) Then
							pd.SetValue(Me, pd.Converter.ConvertFrom(dr(pd.Name)))
						Else
							pd.SetValue(Me, dr(pd.Name))
						End If
					End If
				Catch ex As Exception
					'optional exception handling here
				End Try
			End If
		Next
	End Sub

	''' <summary>
	''' Follows the same matching, DBNull and error rules as the SqlDataReader overload, applied to
	''' a DataRow.
	''' </summary>
	Public Sub Fill(ByVal dr As System.Data.DataRow)
		'Set properties from DataRow values
		'Match DataRow field names to object property names
		Dim pdc As System.ComponentModel.PropertyDescriptorCollection = TypeDescriptor.GetProperties(Me)
		For i As Integer = 0 To pdc.Count - 1
			Dim pd As System.ComponentModel.PropertyDescriptor = pdc(i)
			If Not pd.IsReadOnly Then
				Try
					If Not dr(pd.Name).Equals(DBNull.Value) Then
						If Not pd.PropertyType.Equals(dr(pd.Name).GetType) Then
							pd.SetValue(Me, pd.Converter.ConvertFrom(dr(pd.Name)))
						Else
							pd.SetValue(Me, dr(pd.Name))
						End If
					End If
				Catch ex As Exception
					'optional exception handling here
				End Try
			End If
		Next
	End Sub

	Public Function ToXmlString() As String
		'Create class to serialize, format XML string, and create XmlSerializer
		Dim s As XmlSerializer = New XmlSerializer(Me.GetType)
		Dim ms As MemoryStream = New MemoryStream
		s.Serialize(ms, Me)
		' The serializer's bytes are decoded as ASCII into the returned string.
		Return System.Text.Encoding.ASCII.GetString(ms.ToArray())
	End Function

	''' <summary>
	''' Returns a new instance built from the XML and leaves this one unchanged. DTDs are prohibited
	''' and no resolver is set, so XML carrying a DTD throws instead of being processed.
	''' </summary>
	Public Function FromXmlString(ByVal xml As String) As clsCategories
		'Create class to be deserialized
		Dim s As New XmlSerializer(Me.GetType)
		Dim tr As New XmlTextReader(New StringReader(xml))
		tr.DtdProcessing = DtdProcessing.Prohibit
		tr.XmlResolver = Nothing
		Return CType(s.Deserialize(tr), clsCategories)
	End Function

#End Region

End Class
#End Region
