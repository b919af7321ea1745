' Pairs a group GUID with an activity GUID in one result row, loaded into the private fields by
' Storage name rather than through the setters.
Imports System

Public Class FNR_GROUP_ACTIVITYResult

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
			' Equal GUIDs, or Nothing over Nothing, are skipped, and no event fires either way.
			If (Me._GROUPID.Equals(Value) = false) Then
				Me._GROUPID = Value
			End If
		End Set
	End Property

	Private _ACTIVITYID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier")> _
	Public Property ACTIVITYID() As Nullable(Of System.Guid)
		Get
			Return Me._ACTIVITYID
		End Get
		Set
			If (Me._ACTIVITYID.Equals(Value) = false) Then
				Me._ACTIVITYID = Value
			End If
		End Set
	End Property
End Class
