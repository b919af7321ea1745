' Pairs a group GUID with a note GUID in one result row, written straight into the private fields
' when LINQ to SQL loads it.
Imports System

Public Class FNR_GROUP_NOTEResult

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
	''' Assigning Nothing over a stored GUID clears it, because the two compare unequal.
	''' </summary>
	Private _NOTEID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTEID", DbType:="UniqueIdentifier")> _
	Public Property NOTEID() As Nullable(Of System.Guid)
		Get
			Return Me._NOTEID
		End Get
		Set
			If (Me._NOTEID.Equals(Value) = false) Then
				Me._NOTEID = Value
			End If
		End Set
	End Property
End Class
