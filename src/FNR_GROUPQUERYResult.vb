' Wraps a single nullable GUID column as a one-field result row, loaded by LINQ to SQL into the
' private field named by Storage.
Imports System

Public Class FNR_GROUPQUERYResult

	Public Sub New()
		MyBase.New()
	End Sub

	Private _GROUPQUERYID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPQUERYID", DbType:="UniqueIdentifier")> _
	Public Property GROUPQUERYID() As Nullable(Of System.Guid)
		Get
			Return Me._GROUPQUERYID
		End Get
		Set
			If (Me._GROUPQUERYID.Equals(Value) = false) Then
				Me._GROUPQUERYID = Value
			End If
		End Set
	End Property
End Class
