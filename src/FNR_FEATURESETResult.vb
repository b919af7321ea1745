' Holds one result row with a feature-set GUID and four audit columns: creation and edit dates,
' each with a user GUID. LINQ to SQL builds the object with the parameterless constructor and
' writes the columns into the private fields by Storage name. Setters called later store only
' values that differ from the current ones.
Imports System

Public Class FNR_FEATURESETResult

	Public Sub New()
		MyBase.New()
	End Sub

	Private _FEATURESETID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FEATURESETID", DbType:="UniqueIdentifier")> _
	Public Property FEATURESETID() As Nullable(Of System.Guid)
		Get
			Return Me._FEATURESETID
		End Get
		Set
			If (Me._FEATURESETID.Equals(Value) = false) Then
				Me._FEATURESETID = Value
			End If
		End Set
	End Property

	''' <summary>
	''' Nothing is distinct from DateTime.MinValue, so a NULL column stays recognizable after
	''' loading.
	''' </summary>
	Private _CREATE_DATE As Nullable(Of System.DateTime)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")> _
	Public Property CREATE_DATE() As Nullable(Of System.DateTime)
		Get
			Return Me._CREATE_DATE
		End Get
		Set
			' DateTime equality compares ticks and ignores Kind, so assigning the same instant
			' with a different Kind keeps the original Kind.
			If (Me._CREATE_DATE.Equals(Value) = false) Then
				Me._CREATE_DATE = Value
			End If
		End Set
	End Property

	Private _CREATEUSERID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier")> _
	Public Property CREATEUSERID() As Nullable(Of System.Guid)
		Get
			Return Me._CREATEUSERID
		End Get
		Set
			If (Me._CREATEUSERID.Equals(Value) = false) Then
				Me._CREATEUSERID = Value
			End If
		End Set
	End Property

	Private _EDIT_DATE As Nullable(Of System.DateTime)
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

	''' <summary>
	''' No ordering between creation and edit columns is enforced; EDIT_DATE may be earlier than
	''' CREATE_DATE or empty while the other is set.
	''' </summary>
	Private _EDITUSERID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")> _
	Public Property EDITUSERID() As Nullable(Of System.Guid)
		Get
			Return Me._EDITUSERID
		End Get
		Set
			If (Me._EDITUSERID.Equals(Value) = false) Then
				Me._EDITUSERID = Value
			End If
		End Set
	End Property
End Class
