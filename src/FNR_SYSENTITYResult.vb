' Holds one entity row as materialized by LINQ to SQL: its Guid, name texts, creation date, a
' feature Guid and several Bit flags. Each property maps by its own name to a result column and
' stores into the private field named in Storage, so materialization bypasses the setters. Value
' columns are Nullable and text columns are String, so NULL reads as Nothing, and each setter
' replaces its field only when the new value differs.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class FNR_SYSENTITYResult
	
	Private _ENTITYID As System.Nullable(Of Guid)
	
	Private _CREATE_DATE As System.Nullable(Of Date)
	
	Private _DESCRIPTION As String
	
	Private _DISPLAYNAME As String
	
	Private _EDIT_HISTORY As System.Nullable(Of Boolean)
	
	Private _ENABLE_DUP_CHECKING As System.Nullable(Of Boolean)
	
	Private _FEATUREID As System.Nullable(Of Guid)
	
	Private _IS_CUSTOM As System.Nullable(Of Boolean)
	
	Private _IS_DEFINE_FIELDS As System.Nullable(Of Boolean)
	
	Private _IS_DISPLAYED As System.Nullable(Of Boolean)
	
	Private _NAME As String
	
	''' <summary>
	''' LINQ to SQL needs this public parameterless constructor to create the object.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYID", DbType:="UniqueIdentifier")>  _
	Public Property ENTITYID() As System.Nullable(Of Guid)
		Get
			Return Me._ENTITYID
		End Get
		Set
			If (Me._ENTITYID.Equals(value) = false) Then
				Me._ENTITYID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")>  _
	Public Property CREATE_DATE() As System.Nullable(Of Date)
		Get
			Return Me._CREATE_DATE
		End Get
		Set
			If (Me._CREATE_DATE.Equals(value) = false) Then
				Me._CREATE_DATE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' This DESCRIPTION is NVarChar(512), unlike the NVarChar(MAX) DESCRIPTION on the column result
	''' class, so text that fits there can be too long here.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(512)")>  _
	Public Property DESCRIPTION() As String
		Get
			Return Me._DESCRIPTION
		End Get
		Set
			If (String.Equals(Me._DESCRIPTION, value) = false) Then
				Me._DESCRIPTION = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' DISPLAYNAME and NAME are both NVarChar(64) and are stored separately; neither is derived
	''' from the other.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISPLAYNAME", DbType:="NVarChar(64)")>  _
	Public Property DISPLAYNAME() As String
		Get
			Return Me._DISPLAYNAME
		End Get
		Set
			If (String.Equals(Me._DISPLAYNAME, value) = false) Then
				Me._DISPLAYNAME = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' A Bit flag held as Nullable(Of Boolean): in a Visual Basic If, Nothing acts as False, so
	''' test HasValue when NULL must be told apart from False.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_HISTORY", DbType:="Bit")>  _
	Public Property EDIT_HISTORY() As System.Nullable(Of Boolean)
		Get
			Return Me._EDIT_HISTORY
		End Get
		Set
			' Equals returns False between Nothing and False, so changing a NULL flag to False
			' does assign.
			If (Me._EDIT_HISTORY.Equals(value) = false) Then
				Me._EDIT_HISTORY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENABLE_DUP_CHECKING", DbType:="Bit")>  _
	Public Property ENABLE_DUP_CHECKING() As System.Nullable(Of Boolean)
		Get
			Return Me._ENABLE_DUP_CHECKING
		End Get
		Set
			If (Me._ENABLE_DUP_CHECKING.Equals(value) = false) Then
				Me._ENABLE_DUP_CHECKING = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' FEATUREID is the only Guid here besides ENTITYID; Nothing means the row held NULL.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FEATUREID", DbType:="UniqueIdentifier")>  _
	Public Property FEATUREID() As System.Nullable(Of Guid)
		Get
			Return Me._FEATUREID
		End Get
		Set
			If (Me._FEATUREID.Equals(value) = false) Then
				Me._FEATUREID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_CUSTOM", DbType:="Bit")>  _
	Public Property IS_CUSTOM() As System.Nullable(Of Boolean)
		Get
			Return Me._IS_CUSTOM
		End Get
		Set
			If (Me._IS_CUSTOM.Equals(value) = false) Then
				Me._IS_CUSTOM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_DEFINE_FIELDS", DbType:="Bit")>  _
	Public Property IS_DEFINE_FIELDS() As System.Nullable(Of Boolean)
		Get
			Return Me._IS_DEFINE_FIELDS
		End Get
		Set
			If (Me._IS_DEFINE_FIELDS.Equals(value) = false) Then
				Me._IS_DEFINE_FIELDS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_DISPLAYED", DbType:="Bit")>  _
	Public Property IS_DISPLAYED() As System.Nullable(Of Boolean)
		Get
			Return Me._IS_DISPLAYED
		End Get
		Set
			If (Me._IS_DISPLAYED.Equals(value) = false) Then
				Me._IS_DISPLAYED = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(64)")>  _
	Public Property NAME() As String
		Get
			Return Me._NAME
		End Get
		Set
			' The comparison is ordinal, so "Name" and "name" differ and a change in case alone is
			' stored.
			If (String.Equals(Me._NAME, value) = false) Then
				Me._NAME = value
			End If
		End Set
	End Property
End Class
