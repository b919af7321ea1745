Imports System

Public Class FNR_CONTACT_CONTACTResult

	''' <summary>
	''' LINQ to SQL materializes rows through this public parameterless constructor, so it must stay
	''' parameterless for query results to load.
	''' </summary>
	Public Sub New()
		MyBase.New()
	End Sub

	Private _CONTACTID1 As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID1", DbType:="UniqueIdentifier")> _
	Public Property CONTACTID1() As Nullable(Of System.Guid)
		Get
			Return Me._CONTACTID1
		End Get
		Set
			If (Me._CONTACTID1.Equals(Value) = false) Then
				Me._CONTACTID1 = Value
			End If
		End Set
	End Property

	Private _CONTACTID2 As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID2", DbType:="UniqueIdentifier")> _
	Public Property CONTACTID2() As Nullable(Of System.Guid)
		Get
			Return Me._CONTACTID2
		End Get
		Set
			If (Me._CONTACTID2.Equals(Value) = false) Then
				Me._CONTACTID2 = Value
			End If
		End Set
	End Property

	Private _CONTACT1_ROLE As String
	''' <summary>
	''' The 128-character limit belongs only to the column type. The property neither trims nor
	''' rejects longer strings.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT1_ROLE", DbType:="NVarChar(128)")> _
	Public Property CONTACT1_ROLE() As String
		Get
			Return Me._CONTACT1_ROLE
		End Get
		Set
			' String.Equals is ordinal and case-sensitive and accepts Nothing on either side. For
			' example, "Owner" over "owner" is stored, while "x" over "x" or Nothing over Nothing
			' is skipped. Nothing and an empty string count as different, so one replaces the
			' other.
			If (String.Equals(Me._CONTACT1_ROLE, Value) = false) Then
				Me._CONTACT1_ROLE = Value
			End If
		End Set
	End Property

	Private _CONTACT2_ROLE As String
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT2_ROLE", DbType:="NVarChar(128)")> _
	Public Property CONTACT2_ROLE() As String
		Get
			Return Me._CONTACT2_ROLE
		End Get
		Set
			If (String.Equals(Me._CONTACT2_ROLE, Value) = false) Then
				Me._CONTACT2_ROLE = Value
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
			' DateTime equality compares ticks only, so a new value with the same ticks but a
			' different Kind counts as equal and the old Kind is kept.
			If (Me._CREATE_DATE.Equals(Value) = false) Then
				Me._CREATE_DATE = Value
			End If
		End Set
	End Property

	''' <summary>
	''' Nothing here means the column was NULL. Test HasValue before reading .Value, which throws on
	''' an empty value.
	''' </summary>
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

	Private _DETAILS As String
	''' <summary>
	''' NVarChar(MAX) gives this column no fixed length, unlike the 128-character role and name
	''' columns.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILS", DbType:="NVarChar(MAX)")> _
	Public Property DETAILS() As String
		Get
			Return Me._DETAILS
		End Get
		Set
			If (String.Equals(Me._DETAILS, Value) = false) Then
				Me._DETAILS = Value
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

	Private _LAST_EDITED_BY As String
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")> _
	Public Property LAST_EDITED_BY() As String
		Get
			Return Me._LAST_EDITED_BY
		End Get
		Set
			If (String.Equals(Me._LAST_EDITED_BY, Value) = false) Then
				Me._LAST_EDITED_BY = Value
			End If
		End Set
	End Property

	Private _RECORD_CREATOR As String
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128)")> _
	Public Property RECORD_CREATOR() As String
		Get
			Return Me._RECORD_CREATOR
		End Get
		Set
			If (String.Equals(Me._RECORD_CREATOR, Value) = false) Then
				Me._RECORD_CREATOR = Value
			End If
		End Set
	End Property
End Class
