' Pairs a group GUID with an opportunity GUID in one result row. Each column maps to a private
' field by Storage name, and NULL becomes Nothing.
Imports System

Public Class FNR_GROUP_OPPORTUNITYResult

	Public Sub New()
		MyBase.New()
	End Sub

	Private _GROUPID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier")> _
	Public Property GROUPID() As Nullable(Of System.Guid)
		Get
			Return Me._GROUPID
		End Get
		Set
			If (Me._GROUPID.Equals(Value) = false) Then
				Me._GROUPID = Value
			End If
		End Set
	End Property

	Private _OPPORTUNITYID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier")> _
	Public Property OPPORTUNITYID() As Nullable(Of System.Guid)
		Get
			Return Me._OPPORTUNITYID
		End Get
		Set
			' Nullable Equals compares GUIDs by value, so only a different GUID, or a change
			' between Nothing and a value, is stored.
			If (Me._OPPORTUNITYID.Equals(Value) = false) Then
				Me._OPPORTUNITYID = Value
			End If
		End Set
	End Property
End Class
