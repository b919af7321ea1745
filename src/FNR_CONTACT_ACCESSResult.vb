' Maps a two-column LINQ to SQL result that pairs a contact identifier with a short access-level
' text. Each attribute names its private field as Storage, so rows fill the fields directly. The
' setters assign only when the new value differs.
Imports System.Data.Linq.Mapping

Public Class FNR_CONTACT_ACCESSResult

	Private _ACCESS_LEVEL As String

	Private _CONTACT_ACCESS_CONTACTID As System.Nullable(Of System.Guid)

	''' <summary>
	''' NVarChar(7) caps the column at seven characters; the setter itself enforces no length.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESS_LEVEL", DbType:="NVarChar(7)")> _
	Public Property ACCESS_LEVEL() As String
		Get
			Return Me._ACCESS_LEVEL
		End Get
		Set
			If (String.Equals(Me._ACCESS_LEVEL, value) = False) Then
				Me._ACCESS_LEVEL = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_ACCESS_CONTACTID", DbType:="UniqueIdentifier")> _
	Public Property CONTACT_ACCESS_CONTACTID() As System.Nullable(Of System.Guid)
		Get
			Return Me._CONTACT_ACCESS_CONTACTID
		End Get
		Set
			If (Me._CONTACT_ACCESS_CONTACTID.Equals(value) = False) Then
				Me._CONTACT_ACCESS_CONTACTID = value
			End If
		End Set
	End Property

End Class
