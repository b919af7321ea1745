' Maps rows of dbo.VWX_ENTITYTABLEINFO to objects that pair entity-level columns with table-level
' columns of the same kinds: Guid id, name, display text, type number, description, creation date
' and creator. The entity and the table each have their own creation date and creator fields, so
' the two can differ within one object. LINQ to SQL writes the private Storage fields directly on
' load, while the setters compare before assigning and raise no events. No member is marked
' IsPrimaryKey, so a DataContext does not track changes to these objects.
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.VWX_ENTITYTABLEINFO")> _
Public Class VWX_ENTITYTABLEINFO
	
	Private _ENTITYID As System.Guid
	
	Private _ENTITYNAME As String
	
	Private _ENTITYDISPLAY As String
	
	Private _ENTITYTYPENUM As Byte
	
	''' <summary>
	''' Date defaults to DateTime.MinValue before a row loads, which lies below the lowest value the
	''' SQL datetime type accepts.
	''' </summary>
	Private _ENTITYCREATEDATE As Date
	
	Private _ENTITYCREATEDBY As String
	
	Private _TABLEID As System.Guid
	
	Private _TABLENAME As String
	
	Private _TABLEDISPLAY As String
	
	Private _TABLETYPENUM As Byte
	
	Private _ISPRIMARYTABLE As Boolean
	
	''' <summary>
	''' Nullable NVarChar(512), so this field may be Nothing; _TABLEDESCRIPTION follows the same
	''' rule.
	''' </summary>
	Private _ENTITYDESCRIPTION As String
	
	Private _TABLEDESCRIPTION As String
	
	Private _TABLECREATEDATE As Date
	
	Private _TABLECREATEDBY As String
	
	''' <summary>
	''' Parameterless constructor that LINQ to SQL uses to create each row object before filling the
	''' fields.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property ENTITYID() As System.Guid
		Get
			Return Me._ENTITYID
		End Get
		Set
			If ((Me._ENTITYID = value)  _
						= false) Then
				Me._ENTITYID = value
			End If
		End Set
	End Property
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYDISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property ENTITYDISPLAY() As String
		Get
			Return Me._ENTITYDISPLAY
		End Get
		Set
			If (String.Equals(Me._ENTITYDISPLAY, value) = false) Then
				Me._ENTITYDISPLAY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYTYPENUM", DbType:="TinyInt NOT NULL")>  _
	Public Property ENTITYTYPENUM() As Byte
		Get
			Return Me._ENTITYTYPENUM
		End Get
		Set
			If ((Me._ENTITYTYPENUM = value)  _
						= false) Then
				Me._ENTITYTYPENUM = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Mapped as DateTime NOT NULL, so a loaded row always carries a value here.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYCREATEDATE", DbType:="DateTime NOT NULL")>  _
	Public Property ENTITYCREATEDATE() As Date
		Get
			Return Me._ENTITYCREATEDATE
		End Get
		Set
			' Date equality compares ticks only and ignores Kind, so the same ticks marked Local
			' and marked Utc count as equal and the write is skipped.
			If ((Me._ENTITYCREATEDATE = value)  _
						= false) Then
				Me._ENTITYCREATEDATE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Creator columns allow 128 characters, wider than the 64 used for names and display text.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYCREATEDBY", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
	Public Property ENTITYCREATEDBY() As String
		Get
			Return Me._ENTITYCREATEDBY
		End Get
		Set
			If (String.Equals(Me._ENTITYCREATEDBY, value) = false) Then
				Me._ENTITYCREATEDBY = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEDISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLEDISPLAY() As String
		Get
			Return Me._TABLEDISPLAY
		End Get
		Set
			If (String.Equals(Me._TABLEDISPLAY, value) = false) Then
				Me._TABLEDISPLAY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLETYPENUM", DbType:="TinyInt NOT NULL")>  _
	Public Property TABLETYPENUM() As Byte
		Get
			Return Me._TABLETYPENUM
		End Get
		Set
			If ((Me._TABLETYPENUM = value)  _
						= false) Then
				Me._TABLETYPENUM = value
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
	
	''' <summary>
	''' The description columns lack NOT NULL and CanBeNull:=false, so these properties may return
	''' Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYDESCRIPTION", DbType:="NVarChar(512)")>  _
	Public Property ENTITYDESCRIPTION() As String
		Get
			Return Me._ENTITYDESCRIPTION
		End Get
		Set
			If (String.Equals(Me._ENTITYDESCRIPTION, value) = false) Then
				Me._ENTITYDESCRIPTION = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEDESCRIPTION", DbType:="NVarChar(512)")>  _
	Public Property TABLEDESCRIPTION() As String
		Get
			Return Me._TABLEDESCRIPTION
		End Get
		Set
			If (String.Equals(Me._TABLEDESCRIPTION, value) = false) Then
				Me._TABLEDESCRIPTION = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLECREATEDATE", DbType:="DateTime NOT NULL")>  _
	Public Property TABLECREATEDATE() As Date
		Get
			Return Me._TABLECREATEDATE
		End Get
		Set
			' Same tick-only comparison as ENTITYCREATEDATE.
			If ((Me._TABLECREATEDATE = value)  _
						= false) Then
				Me._TABLECREATEDATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLECREATEDBY", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLECREATEDBY() As String
		Get
			Return Me._TABLECREATEDBY
		End Get
		Set
			' Ordinal, null-tolerant comparison; a change in case alone counts as a difference.
			If (String.Equals(Me._TABLECREATEDBY, value) = false) Then
				Me._TABLECREATEDBY = value
			End If
		End Set
	End Property
	
End Class
