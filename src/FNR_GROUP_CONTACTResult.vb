' Pairs a group GUID with a contact GUID in one result row. A NULL column loads as Nothing, and
' the setters run only on later assignment.
Imports System

Public Class FNR_GROUP_CONTACTResult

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

	Private _CONTACTID As Nullable(Of System.Guid)
	''' <summary>
	''' Nothing here is distinct from Guid.Empty, so an absent contact and an all-zero GUID stay
	''' apart.
	''' </summary>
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
End Class
