''' <summary>
''' Maps rows of dbo.RESOURCE to LINQ to SQL objects describing a resource: its identifier, an
''' accessor identifier, name and description, three TinyInt codes, two of which have a text column
''' beside them, and audit data held both as Guid user ids and as creator and editor name strings.
''' Every property is a plain holder over a Storage field that a DataContext fills directly on load.
''' Numeric and text forms are separate fields, so setting STATUSNUM leaves STATUS as it was, and
''' RESOURCE_TYPENUM does not change RESOURCE_TYPE.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.RESOURCE")>  _
Public Class RESOURCE
	
	Private _ACCESSORID As System.Guid
	
	Private _CREATE_DATE As Date
	
	Private _CREATEUSERID As System.Guid
	
	Private _EDIT_DATE As System.Nullable(Of Date)
	
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _NAME As String
	
	Private _STATUSNUM As Byte
	
	Private _TYPENUM As Byte
	
	Private _STATUS As String
	
	Private _RESOURCEID As System.Guid
	
	Private _DESCRIPTION As String
	
	Private _RESOURCE_TYPENUM As Byte
	
	Private _RESOURCE_TYPE As String
	
	Private _RECORD_CREATOR As String
	
	Private _LAST_EDITED_BY As String
	
	''' <summary>
	''' After New, NAME, STATUS, RESOURCE_TYPE and RECORD_CREATOR are Nothing although their columns
	''' are NOT NULL; callers assign them before use.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub

    ''' <summary>
    ''' ACCESSORID and RESOURCEID are separate Guid columns; the class never copies one to the
    ''' other, and neither is marked IsPrimaryKey.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property ACCESSORID() As System.Guid
		Get
			Return Me._ACCESSORID
		End Get
		Set
			If ((Me._ACCESSORID = value)  _
						= false) Then
				Me._ACCESSORID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")>  _
	Public Property CREATE_DATE() As Date
		Get
			Return Me._CREATE_DATE
		End Get
		Set
			' Date comparison is by ticks: a value differing only in Kind counts as equal and is
			' not stored.
			If ((Me._CREATE_DATE = value)  _
						= false) Then
				Me._CREATE_DATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property CREATEUSERID() As System.Guid
		Get
			Return Me._CREATEUSERID
		End Get
		Set
			If ((Me._CREATEUSERID = value)  _
						= false) Then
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
			If (_EDIT_DATE.Equals(value) = false) Then
				Me._EDIT_DATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._EDITUSERID
		End Get
		Set
			If (_EDITUSERID.Equals(value) = false) Then
				Me._EDITUSERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
	Public Property NAME() As String
		Get
			Return Me._NAME
		End Get
		Set
			If (String.Equals(Me._NAME, value) = false) Then
				Me._NAME = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Byte covers exactly TinyInt's 0 to 255 range, so any value the field holds fits the column.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSNUM", DbType:="TinyInt NOT NULL")>  _
	Public Property STATUSNUM() As Byte
		Get
			Return Me._STATUSNUM
		End Get
		Set
			If ((Me._STATUSNUM = value)  _
						= false) Then
				Me._STATUSNUM = value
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
	
	''' <summary>
	''' STATUS and RESOURCE_TYPE are required short strings of at most 8 and 9 characters; lengths
	''' are not checked on assignment.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUS", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
	Public Property STATUS() As String
		Get
			Return Me._STATUS
		End Get
		Set
			If (String.Equals(Me._STATUS, value) = false) Then
				Me._STATUS = value
			End If
		End Set
	End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RESOURCEID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property RESOURCEID() As System.Guid
		Get
			Return Me._RESOURCEID
		End Get
		Set
			If ((Me._RESOURCEID = value)  _
						= false) Then
				Me._RESOURCEID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")>  _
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
	''' A second TinyInt code alongside TYPENUM; the two are independent fields and both start at
	''' zero after New.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RESOURCE_TYPENUM", DbType:="TinyInt NOT NULL")> _
    Public Property RESOURCE_TYPENUM() As Byte
		Get
			Return Me._RESOURCE_TYPENUM
		End Get
		Set
			If ((Me._RESOURCE_TYPENUM = value)  _
						= false) Then
				Me._RESOURCE_TYPENUM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RESOURCE_TYPE", DbType:="NVarChar(9) NOT NULL", CanBeNull:=false)> _
    Public Property RESOURCE_TYPE() As String
		Get
			Return Me._RESOURCE_TYPE
		End Get
		Set
			If (String.Equals(Me._RESOURCE_TYPE, value) = false) Then
				Me._RESOURCE_TYPE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' RECORD_CREATOR is required (CanBeNull:=false) while LAST_EDITED_BY may be NULL, the same
	''' pattern as the required CREATEUSERID and nullable EDITUSERID.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)> _
    Public Property RECORD_CREATOR() As String
		Get
			Return Me._RECORD_CREATOR
		End Get
		Set
			If (String.Equals(Me._RECORD_CREATOR, value) = false) Then
				Me._RECORD_CREATOR = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")>  _
	Public Property LAST_EDITED_BY() As String
		Get
			Return Me._LAST_EDITED_BY
		End Get
		Set
			If (String.Equals(Me._LAST_EDITED_BY, value) = false) Then
				Me._LAST_EDITED_BY = value
			End If
		End Set
	End Property
End Class
