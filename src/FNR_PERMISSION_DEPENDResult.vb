' Holds one LINQ to SQL result row that pairs two nullable GUIDs, and each property stores into
' the private field named by its ColumnAttribute.
Imports System.Data.Linq

Public Class FNR_PERMISSION_DEPENDResult

	
	Private _PERMISSIONID As Nullable(Of System.Guid)
	
	Private _DEPENDID As Nullable(Of System.Guid)
	
	Public Sub New()
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PERMISSIONID", DbType:="UniqueIdentifier")>  _
	Public Property PERMISSIONID() As Nullable(Of System.Guid)
		Get
			Return Me._PERMISSIONID
		End Get
		Set
			If (Me._PERMISSIONID.Equals(Value) = false) Then
				Me._PERMISSIONID = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEPENDID", DbType:="UniqueIdentifier")>  _
	Public Property DEPENDID() As Nullable(Of System.Guid)
		Get
			Return Me._DEPENDID
		End Get
		Set
			' The setter assigns only on a difference under Nullable Equals, so Nothing over a
			' stored GUID clears it and an identical GUID is skipped.
			If (Me._DEPENDID.Equals(Value) = false) Then
				Me._DEPENDID = Value
			End If
		End Set
	End Property
End Class
