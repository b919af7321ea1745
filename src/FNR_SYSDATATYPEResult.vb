' Holds one data type row as materialized by LINQ to SQL: a TinyInt identifier plus creation and
' edit stamps, each a Nullable so that NULL columns read as Nothing. Values reach the private
' fields through the Storage mappings, and each setter replaces its field only when the new value
' differs.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class FNR_SYSDATATYPEResult
	
	Private _DATATYPEID As System.Nullable(Of Byte)
	
	Private _CREATE_DATE As System.Nullable(Of Date)
	
	Private _CREATEUSERID As System.Nullable(Of Guid)
	
	Private _EDIT_DATE As System.Nullable(Of Date)
	
	Private _EDITUSERID As System.Nullable(Of Guid)
	
	''' <summary>
	''' Public and argument-free so that LINQ to SQL can construct the object before filling it.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' DATATYPEID is a Byte, so identifiers lie in 0 to 255 or are Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATATYPEID", DbType:="TinyInt")>  _
	Public Property DATATYPEID() As System.Nullable(Of Byte)
		Get
			Return Me._DATATYPEID
		End Get
		Set
			If (Me._DATATYPEID.Equals(value) = false) Then
				Me._DATATYPEID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Mapped to SQL datetime, whose precision is coarser than a .NET Date, so stored values may
	''' differ slightly after a database round trip.
	''' </summary>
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier")>  _
	Public Property CREATEUSERID() As System.Nullable(Of Guid)
		Get
			Return Me._CREATEUSERID
		End Get
		Set
			If (Me._CREATEUSERID.Equals(value) = false) Then
				Me._CREATEUSERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")>  _
	Public Property EDIT_DATE() As System.Nullable(Of Date)
		Get
			Return Me._EDIT_DATE
		End Get
		Set
			If (Me._EDIT_DATE.Equals(value) = false) Then
				Me._EDIT_DATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID() As System.Nullable(Of Guid)
		Get
			Return Me._EDITUSERID
		End Get
		Set
			If (Me._EDITUSERID.Equals(value) = false) Then
				Me._EDITUSERID = value
			End If
		End Set
	End Property
End Class
