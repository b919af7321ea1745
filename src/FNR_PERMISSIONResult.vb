' Holds one LINQ to SQL result row with an id plus creation and edit audit columns: two dates and
' two user GUIDs. Each property stores into the private field named by its ColumnAttribute's
' Storage, so rows can be filled without running the setters. Every setter assigns only when
' Nullable Equals finds the new value different from the stored one. The class sets no audit
' values itself, so EDIT_DATE and EDITUSERID stay Nothing unless they are filled from the data.
Imports System.Data.Linq

Public Class FNR_PERMISSIONResult

	
	Private _PERMISSIONID As Nullable(Of System.Guid)
	
	Private _CREATE_DATE As Nullable(Of Date)
	
	Private _CREATEUSERID As Nullable(Of System.Guid)
	
	Private _EDIT_DATE As Nullable(Of Date)
	
	Private _EDITUSERID As Nullable(Of System.Guid)
	
	Public Sub New()
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PERMISSIONID", DbType:="UniqueIdentifier")>  _
	Public Property PERMISSIONID() As Nullable(Of System.Guid)
		Get
			Return Me._PERMISSIONID
		End Get
		Set
			If (Me._PERMISSIONID.Equals(Value) = false) Then
				Me._PERMISSIONID = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The constructor leaves this Nothing, and the class never compares CREATE_DATE with EDIT_DATE
	''' or keeps any order between them.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")>  _
	Public Property CREATE_DATE() As Nullable(Of Date)
		Get
			Return Me._CREATE_DATE
		End Get
		Set
			If (Me._CREATE_DATE.Equals(Value) = false) Then
				Me._CREATE_DATE = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier")>  _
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
	
	''' <summary>
	''' Because the setter compares with Nullable Equals, setting the same date twice skips the
	''' second assignment, while any different date, including Nothing, replaces it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")>  _
	Public Property EDIT_DATE() As Nullable(Of Date)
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
	''' EDITUSERID is independent of CREATEUSERID, and nothing here copies one into the other when a
	''' row is edited.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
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
