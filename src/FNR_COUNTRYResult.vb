' Wraps a single nullable GUID column as a one-field result row, loaded by LINQ to SQL into the
' private field named by Storage.
Imports System

Public Class FNR_COUNTRYResult

	Public Sub New()
		MyBase.New()
	End Sub

	Private _COUNTRYID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COUNTRYID", DbType:="UniqueIdentifier")> _
	Public Property COUNTRYID() As Nullable(Of System.Guid)
		Get
			Return Me._COUNTRYID
		End Get
		Set
			If (Me._COUNTRYID.Equals(Value) = false) Then
				Me._COUNTRYID = Value
			End If
		End Set
	End Property
End Class
