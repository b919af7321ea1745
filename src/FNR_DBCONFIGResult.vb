' Holds one result row with a configuration GUID and its creation and edit timestamps. LINQ to SQL
' writes the columns straight into the private fields, and a NULL column arrives as Nothing.
Imports System

Public Class FNR_DBCONFIGResult

	Public Sub New()
		MyBase.New()
	End Sub

	Private _DBCONFIGID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DBCONFIGID", DbType:="UniqueIdentifier")> _
	Public Property DBCONFIGID() As Nullable(Of System.Guid)
		Get
			Return Me._DBCONFIGID
		End Get
		Set
			If (Me._DBCONFIGID.Equals(Value) = false) Then
				Me._DBCONFIGID = Value
			End If
		End Set
	End Property

	Private _CREATE_DATE As Nullable(Of System.DateTime)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")> _
	Public Property CREATE_DATE() As Nullable(Of System.DateTime)
		Get
			Return Me._CREATE_DATE
		End Get
		Set
			' Equality here ignores DateTime.Kind, so a Utc value with the same ticks as the
			' stored Local value is not assigned.
			If (Me._CREATE_DATE.Equals(Value) = false) Then
				Me._CREATE_DATE = Value
			End If
		End Set
	End Property

	Private _EDIT_DATE As Nullable(Of System.DateTime)
	''' <summary>
	''' Nothing is kept apart from DateTime.MinValue, so a NULL column reads back as Nothing and not
	''' as the minimum date.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")> _
	Public Property EDIT_DATE() As Nullable(Of System.DateTime)
		Get
			Return Me._EDIT_DATE
		End Get
		Set
			If (Me._EDIT_DATE.Equals(Value) = false) Then
				Me._EDIT_DATE = Value
			End If
		End Set
	End Property
End Class
