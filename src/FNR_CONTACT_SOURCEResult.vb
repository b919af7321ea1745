' Pairs a contact GUID with a user GUID in one result row. LINQ to SQL copies both columns into
' the private fields and does not call the setters.
Imports System

Public Class FNR_CONTACT_SOURCEResult

	Public Sub New()
		MyBase.New()
	End Sub

	Private _CONTACTID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")> _
	Public Property CONTACTID() As Nullable(Of System.Guid)
		Get
			Return Me._CONTACTID
		End Get
		Set
			If (Me._CONTACTID.Equals(Value) = false) Then
				Me._CONTACTID = Value
			End If
		End Set
	End Property

	''' <summary>
	''' The nullable type lets a NULL column arrive as Nothing instead of Guid.Empty, so the two
	''' stay distinguishable.
	''' </summary>
	Private _USERID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier")> _
	Public Property USERID() As Nullable(Of System.Guid)
		Get
			Return Me._USERID
		End Get
		Set
			If (Me._USERID.Equals(Value) = false) Then
				Me._USERID = Value
			End If
		End Set
	End Property
End Class
