' Pairs a group GUID with an accessor GUID in one result row. LINQ to SQL writes both private
' fields directly, and NULL columns become Nothing.
Imports System

Public Class FNR_GROUP_ACLResult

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
	''' No check ties this GUID to GROUPID; the two values are stored independently.
	''' </summary>
	Private _ACCESSORID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier")> _
	Public Property ACCESSORID() As Nullable(Of System.Guid)
		Get
			Return Me._ACCESSORID
		End Get
		Set
			If (Me._ACCESSORID.Equals(Value) = false) Then
				Me._ACCESSORID = Value
			End If
		End Set
	End Property
End Class
