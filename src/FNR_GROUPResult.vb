' Carries one group row: its own GUID and a parent GUID, address text, name and description, audit
' dates and names, an import date, two Bit flags and an integer level. LINQ to SQL creates the
' object through the parameterless constructor and copies each column into the private field named
' by Storage, bypassing the setters. When other code assigns a property, the setter compares old
' and new values and stores only on a difference. No change notification is raised, so nothing is
' told about edits.
Imports System

Public Class FNR_GROUPResult

	Public Sub New()
		' LINQ to SQL needs this parameterless constructor to materialize rows; adding required
		' parameters would stop query results from loading.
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
	''' The 256-character limit is in the column type only. The property accepts strings of any
	''' length, and Nothing when the column is NULL.
	''' </summary>
	Private _ADDRESS_1 As String
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADDRESS_1", DbType:="NVarChar(256)")> _
	Public Property ADDRESS_1() As String
		Get
			Return Me._ADDRESS_1
		End Get
		Set
			' The comparison is ordinal, so "Main St" over "main st" is stored, while an identical
			' string is skipped. Nothing and "" count as different.
			If (String.Equals(Me._ADDRESS_1, Value) = false) Then
				Me._ADDRESS_1 = Value
			End If
		End Set
	End Property

	Private _ADDRESS_2 As String
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADDRESS_2", DbType:="NVarChar(256)")> _
	Public Property ADDRESS_2() As String
		Get
			Return Me._ADDRESS_2
		End Get
		Set
			If (String.Equals(Me._ADDRESS_2, Value) = false) Then
				Me._ADDRESS_2 = Value
			End If
		End Set
	End Property

	Private _ADDRESS_3 As String
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADDRESS_3", DbType:="NVarChar(256)")> _
	Public Property ADDRESS_3() As String
		Get
			Return Me._ADDRESS_3
		End Get
		Set
			If (String.Equals(Me._ADDRESS_3, Value) = false) Then
				Me._ADDRESS_3 = Value
			End If
		End Set
	End Property

	Private _CITY As String
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CITY", DbType:="NVarChar(256)")> _
	Public Property CITY() As String
		Get
			Return Me._CITY
		End Get
		Set
			If (String.Equals(Me._CITY, Value) = false) Then
				Me._CITY = Value
			End If
		End Set
	End Property

	Private _COUNTRY As String
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COUNTRY", DbType:="NVarChar(256)")> _
	Public Property COUNTRY() As String
		Get
			Return Me._COUNTRY
		End Get
		Set
			If (String.Equals(Me._COUNTRY, Value) = false) Then
				Me._COUNTRY = Value
			End If
		End Set
	End Property

	''' <summary>
	''' Nothing stands for a NULL column and is kept apart from DateTime.MinValue.
	''' </summary>
	Private _CREATE_DATE As Nullable(Of System.DateTime)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")> _
	Public Property CREATE_DATE() As Nullable(Of System.DateTime)
		Get
			Return Me._CREATE_DATE
		End Get
		Set
			' Two dates with equal ticks but different Kind compare equal, so the first Kind
			' stays.
			If (Me._CREATE_DATE.Equals(Value) = false) Then
				Me._CREATE_DATE = Value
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

	Private _GROUP_DESCRIPTION As String
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUP_DESCRIPTION", DbType:="NVarChar(128)")> _
	Public Property GROUP_DESCRIPTION() As String
		Get
			Return Me._GROUP_DESCRIPTION
		End Get
		Set
			If (String.Equals(Me._GROUP_DESCRIPTION, Value) = false) Then
				Me._GROUP_DESCRIPTION = Value
			End If
		End Set
	End Property

	Private _GROUP_NAME As String
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUP_NAME", DbType:="NVarChar(128)")> _
	Public Property GROUP_NAME() As String
		Get
			Return Me._GROUP_NAME
		End Get
		Set
			If (String.Equals(Me._GROUP_NAME, Value) = false) Then
				Me._GROUP_NAME = Value
			End If
		End Set
	End Property

	Private _HAS_SUBGROUPS As Nullable(Of Boolean)
	''' <summary>
	''' A Bit column maps to a three-state Nullable(Of Boolean): True, False or Nothing. In a VB If
	''' test, Nothing behaves like False, so check HasValue where NULL must be told apart.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HAS_SUBGROUPS", DbType:="Bit")> _
	Public Property HAS_SUBGROUPS() As Nullable(Of Boolean)
		Get
			Return Me._HAS_SUBGROUPS
		End Get
		Set
			' Nothing and False are unequal, so assigning False over an empty value stores it.
			If (Me._HAS_SUBGROUPS.Equals(Value) = false) Then
				Me._HAS_SUBGROUPS = Value
			End If
		End Set
	End Property

	Private _HIERARCHY_LEVEL As Nullable(Of Integer)
	''' <summary>
	''' The level is a nullable Integer with the full Int32 range. Nothing is not zero, and no check
	''' ties it to HAS_SUBGROUPS or PARENTGROUPID.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HIERARCHY_LEVEL", DbType:="Int")> _
	Public Property HIERARCHY_LEVEL() As Nullable(Of Integer)
		Get
			Return Me._HIERARCHY_LEVEL
		End Get
		Set
			If (Me._HIERARCHY_LEVEL.Equals(Value) = false) Then
				Me._HIERARCHY_LEVEL = Value
			End If
		End Set
	End Property

	''' <summary>
	''' This date is independent of CREATE_DATE and EDIT_DATE; no ordering among them is enforced.
	''' </summary>
	Private _IMPORT_DATE As Nullable(Of System.DateTime)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IMPORT_DATE", DbType:="DateTime")> _
	Public Property IMPORT_DATE() As Nullable(Of System.DateTime)
		Get
			Return Me._IMPORT_DATE
		End Get
		Set
			If (Me._IMPORT_DATE.Equals(Value) = false) Then
				Me._IMPORT_DATE = Value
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

	''' <summary>
	''' No relation to GROUPID is checked here, so the row may carry any GUID or Nothing.
	''' </summary>
	Private _PARENTGROUPID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARENTGROUPID", DbType:="UniqueIdentifier")> _
	Public Property PARENTGROUPID() As Nullable(Of System.Guid)
		Get
			Return Me._PARENTGROUPID
		End Get
		Set
			' GUIDs compare by value, so assigning the same parent again leaves the field
			' untouched.
			If (Me._PARENTGROUPID.Equals(Value) = false) Then
				Me._PARENTGROUPID = Value
			End If
		End Set
	End Property

	Private _IS_PRIVATE As Nullable(Of Boolean)
	''' <summary>
	''' This is the same three-state Bit mapping as HAS_SUBGROUPS; treat Nothing separately from
	''' False where it matters.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_PRIVATE", DbType:="Bit")> _
	Public Property IS_PRIVATE() As Nullable(Of Boolean)
		Get
			Return Me._IS_PRIVATE
		End Get
		Set
			If (Me._IS_PRIVATE.Equals(Value) = false) Then
				Me._IS_PRIVATE = Value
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

	Private _RECORD_MANAGER As String
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_MANAGER", DbType:="NVarChar(128)")> _
	Public Property RECORD_MANAGER() As String
		Get
			Return Me._RECORD_MANAGER
		End Get
		Set
			If (String.Equals(Me._RECORD_MANAGER, Value) = false) Then
				Me._RECORD_MANAGER = Value
			End If
		End Set
	End Property

	Private _STATE As String
	''' <summary>
	''' The text is stored as given, with no trimming or case normalization. Two values that differ
	''' only in case are both kept by the setter.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATE", DbType:="NVarChar(256)")> _
	Public Property STATE() As String
		Get
			Return Me._STATE
		End Get
		Set
			If (String.Equals(Me._STATE, Value) = false) Then
				Me._STATE = Value
			End If
		End Set
	End Property

	Private _ZIP_CODE As String
	''' <summary>
	''' The value is held as a string up to 256 characters in the column, so leading zeros survive
	''' and no format is checked.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZIP_CODE", DbType:="NVarChar(256)")> _
	Public Property ZIP_CODE() As String
		Get
			Return Me._ZIP_CODE
		End Get
		Set
			If (String.Equals(Me._ZIP_CODE, Value) = false) Then
				Me._ZIP_CODE = Value
			End If
		End Set
	End Property
End Class
