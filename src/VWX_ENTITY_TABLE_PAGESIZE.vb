' Maps rows of dbo.VWX_ENTITY_TABLE_PAGESIZE to objects that describe one table under an entity
' name, with display text, flags, a creation date and two nullable Int sizes, CURRENT_SIZE and
' AVAILABLE_SIZE. LINQ to SQL fills the private Storage fields directly when it reads rows. Each
' setter stores a value only when it differs from the current one. No member is marked
' IsPrimaryKey, so a DataContext does not track changes.
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.VWX_ENTITY_TABLE_PAGESIZE")> _
Public Class VWX_ENTITY_TABLE_PAGESIZE
	
	Private _ENTITYNAME As String
	
	Private _TABLEID As System.Guid
	
	Private _ISPRIMARYTABLE As Boolean
	
	Private _TABLENAME As String
	
	Private _DISPLAYNAME As String
	
	Private _TYPENUM As Byte
	
	Private _ISDISPLAYED As Boolean
	
	Private _ISCUSTOM As Boolean
	
	''' <summary>
	''' A NULL Int column leaves HasValue False; lifted arithmetic such as AVAILABLE_SIZE -
	''' CURRENT_SIZE returns Nothing when either side is empty.
	''' </summary>
	Private _CURRENT_SIZE As Nullable(Of Integer)
	
	Private _AVAILABLE_SIZE As Nullable(Of Integer)
	
	Private _CREATEDATE As Date
	
	''' <summary>
	''' LINQ to SQL requires this parameterless constructor to create one object per row.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property ENTITYNAME() As String
		Get
			Return Me._ENTITYNAME
		End Get
		Set
			If (String.Equals(Me._ENTITYNAME, value) = false) Then
				Me._ENTITYNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property TABLEID() As System.Guid
		Get
			Return Me._TABLEID
		End Get
		Set
			If ((Me._TABLEID = value)  _
						= false) Then
				Me._TABLEID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISPRIMARYTABLE", DbType:="Bit NOT NULL")>  _
	Public Property ISPRIMARYTABLE() As Boolean
		Get
			Return Me._ISPRIMARYTABLE
		End Get
		Set
			If ((Me._ISPRIMARYTABLE = value)  _
						= false) Then
				Me._ISPRIMARYTABLE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLENAME() As String
		Get
			Return Me._TABLENAME
		End Get
		Set
			If (String.Equals(Me._TABLENAME, value) = false) Then
				Me._TABLENAME = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' NVarChar(64) NOT NULL with CanBeNull:=false, so a loaded row never leaves this Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISPLAYNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt NOT NULL")>  _
	Public Property TYPENUM() As Byte
		Get
			Return Me._TYPENUM
		End Get
		Set
			If ((Me._TYPENUM = value)  _
						= false) Then
				Me._TYPENUM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISDISPLAYED", DbType:="Bit NOT NULL")>  _
	Public Property ISDISPLAYED() As Boolean
		Get
			Return Me._ISDISPLAYED
		End Get
		Set
			If ((Me._ISDISPLAYED = value)  _
						= false) Then
				Me._ISDISPLAYED = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISCUSTOM", DbType:="Bit NOT NULL")>  _
	Public Property ISCUSTOM() As Boolean
		Get
			Return Me._ISCUSTOM
		End Get
		Set
			If ((Me._ISCUSTOM = value)  _
						= false) Then
				Me._ISCUSTOM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CURRENT_SIZE", DbType:="Int")>  _
	Public Property CURRENT_SIZE() As Nullable(Of Integer)
		Get
			Return Me._CURRENT_SIZE
		End Get
		Set
			' Nullable Equals handles an empty field: empty against Nothing skips the write, empty
			' against 10 stores 10.
			If (Me._CURRENT_SIZE.Equals(value) = false) Then
				Me._CURRENT_SIZE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AVAILABLE_SIZE", DbType:="Int")>  _
	Public Property AVAILABLE_SIZE() As Nullable(Of Integer)
		Get
			Return Me._AVAILABLE_SIZE
		End Get
		Set
			' Example: current 40, value 40 gives True, so nothing is written.
			If (Me._AVAILABLE_SIZE.Equals(value) = false) Then
				Me._AVAILABLE_SIZE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
	Public Property CREATEDATE() As Date
		Get
			Return Me._CREATEDATE
		End Get
		Set
			' Date equality compares ticks and ignores Kind.
			If ((Me._CREATEDATE = value)  _
						= false) Then
				Me._CREATEDATE = value
			End If
		End Set
	End Property
	
End Class
