' Pairs a contact GUID with a history GUID for one result row. Both columns load into private
' fields by Storage name, and either may be Nothing when the column is NULL.
Imports System

Public Class FNR_CONTACT_HISTORYResult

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

	Private _HISTORYID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYID", DbType:="UniqueIdentifier")> _
	Public Property HISTORYID() As Nullable(Of System.Guid)
		Get
			Return Me._HISTORYID
		End Get
		Set
			' Two GUIDs compare by value, so assigning an equal GUID from another source leaves
			' the field as it is.
			If (Me._HISTORYID.Equals(Value) = false) Then
				Me._HISTORYID = Value
			End If
		End Set
	End Property
End Class
