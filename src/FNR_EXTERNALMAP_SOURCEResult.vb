' Holds one result row with a source GUID, a creation date and a creating-user GUID. LINQ to SQL
' copies each column into the private field named by Storage, and the setters matter only to code
' that assigns afterwards.
Imports System

Public Class FNR_EXTERNALMAP_SOURCEResult

	Public Sub New()
		MyBase.New()
	End Sub

	Private _SOURCEID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SOURCEID", DbType:="UniqueIdentifier")> _
	Public Property SOURCEID() As Nullable(Of System.Guid)
		Get
			Return Me._SOURCEID
		End Get
		Set
			If (Me._SOURCEID.Equals(Value) = false) Then
				Me._SOURCEID = Value
			End If
		End Set
	End Property

	''' <summary>
	''' A NULL column leaves this as Nothing, so read it with HasValue or GetValueOrDefault rather
	''' than .Value.
	''' </summary>
	Private _CREATE_DATE As Nullable(Of System.DateTime)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")> _
	Public Property CREATE_DATE() As Nullable(Of System.DateTime)
		Get
			Return Me._CREATE_DATE
		End Get
		Set
			If (Me._CREATE_DATE.Equals(Value) = false) Then
				Me._CREATE_DATE = Value
			End If
		End Set
	End Property

	''' <summary>
	''' No link between this GUID and SOURCEID is checked here; each column is stored independently.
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
End Class
