' Pairs a group GUID with a history GUID in one result row. LINQ to SQL copies both columns into
' the private fields named by Storage.
Imports System

Public Class FNR_GROUP_HISTORYResult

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

	''' <summary>
	''' Read this through HasValue first, since .Value on an empty Nullable throws
	''' InvalidOperationException.
	''' </summary>
	Private _HISTORYID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYID", DbType:="UniqueIdentifier")> _
	Public Property HISTORYID() As Nullable(Of System.Guid)
		Get
			Return Me._HISTORYID
		End Get
		Set
			If (Me._HISTORYID.Equals(Value) = false) Then
				Me._HISTORYID = Value
			End If
		End Set
	End Property
End Class
