Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Table(Name:="dbo.VWX_EVENTLOGINFO")>  _
Public Class VWX_EVENTLOGINFO
	
	Private _EVENTLOGTYPEID As Byte
	
	Private _EVENTLOGID As Integer
	
	Private _SECTION As String
	
	Private _NAME As String
	
	Private _EVENTSOURCE As String
	
	Private _EVENTDATE As Date
	
	Private _USERNAME As String
	
	Private _SQLUSER As String
	
	Private _STATUSNUM As Byte
	
	Private _DETAILDATE As Date
	
	Private _DETAILS As String
	
	Private _OLDVALUE As String
	
	Private _NEWVALUE As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EVENTLOGTYPEID", DbType:="TinyInt NOT NULL")>  _
	Public Property EVENTLOGTYPEID() As Byte
		Get
			Return Me._EVENTLOGTYPEID
		End Get
		Set
			If ((Me._EVENTLOGTYPEID = value)  _
						= false) Then
				Me._EVENTLOGTYPEID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EVENTLOGID", DbType:="Int NOT NULL")>  _
	Public Property EVENTLOGID() As Integer
		Get
			Return Me._EVENTLOGID
		End Get
		Set
			If ((Me._EVENTLOGID = value)  _
						= false) Then
				Me._EVENTLOGID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECTION", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property SECTION() As String
		Get
			Return Me._SECTION
		End Get
		Set
			If (String.Equals(Me._SECTION, value) = false) Then
				Me._SECTION = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EVENTSOURCE", DbType:="NVarChar(64)")>  _
	Public Property EVENTSOURCE() As String
		Get
			Return Me._EVENTSOURCE
		End Get
		Set
			If (String.Equals(Me._EVENTSOURCE, value) = false) Then
				Me._EVENTSOURCE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EVENTDATE", DbType:="DateTime NOT NULL")>  _
	Public Property EVENTDATE() As Date
		Get
			Return Me._EVENTDATE
		End Get
		Set
			If (Me._EVENTDATE <> value) Then
				Me._EVENTDATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERNAME", DbType:="NVarChar(128)")>  _
	Public Property USERNAME() As String
		Get
			Return Me._USERNAME
		End Get
		Set
			If (String.Equals(Me._USERNAME, value) = false) Then
				Me._USERNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SQLUSER", DbType:="NVarChar(16) NOT NULL", CanBeNull:=false)>  _
	Public Property SQLUSER() As String
		Get
			Return Me._SQLUSER
		End Get
		Set
			If (String.Equals(Me._SQLUSER, value) = false) Then
				Me._SQLUSER = value
			End If
		End Set
	End Property
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILDATE", DbType:="DateTime NOT NULL")>  _
	Public Property DETAILDATE() As Date
		Get
			Return Me._DETAILDATE
		End Get
		Set
			If (Me._DETAILDATE <> value) Then
				Me._DETAILDATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILS", DbType:="NVarChar(2000) NOT NULL", CanBeNull:=false)>  _
	Public Property DETAILS() As String
		Get
			Return Me._DETAILS
		End Get
		Set
			If (String.Equals(Me._DETAILS, value) = false) Then
				Me._DETAILS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OLDVALUE", DbType:="NVarChar(500)")>  _
	Public Property OLDVALUE() As String
		Get
			Return Me._OLDVALUE
		End Get
		Set
			If (String.Equals(Me._OLDVALUE, value) = false) Then
				Me._OLDVALUE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEWVALUE", DbType:="NVarChar(500)")>  _
	Public Property NEWVALUE() As String
		Get
			Return Me._NEWVALUE
		End Get
		Set
			If (String.Equals(Me._NEWVALUE, value) = false) Then
				Me._NEWVALUE = value
			End If
		End Set
	End Property
End Class

<Table(Name:="dbo.VWX_GROUP_ALPHAHIERSORT")>  _
Public Class VWX_GROUP_ALPHAHIERSORT
	
	Private _GROUPID As System.Guid
	
	Private _NAME As String
	
	Private _ALPHA_HIER_SORT As String
	
	Private _HIERPATH As String
	
	Private _HIERLEVEL As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property GROUPID() As System.Guid
		Get
			Return Me._GROUPID
		End Get
		Set
			If ((Me._GROUPID = value)  _
						= false) Then
				Me._GROUPID = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALPHA_HIER_SORT", DbType:="NVarChar(1934) NOT NULL", CanBeNull:=false)>  _
	Public Property ALPHA_HIER_SORT() As String
		Get
			Return Me._ALPHA_HIER_SORT
		End Get
		Set
			If (String.Equals(Me._ALPHA_HIER_SORT, value) = false) Then
				Me._ALPHA_HIER_SORT = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HIERPATH", DbType:="VarChar(556)")>  _
	Public Property HIERPATH() As String
		Get
			Return Me._HIERPATH
		End Get
		Set
			If (String.Equals(Me._HIERPATH, value) = false) Then
				Me._HIERPATH = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HIERLEVEL", DbType:="Int")>  _
	Public Property HIERLEVEL() As System.Nullable(Of Integer)
		Get
			Return Me._HIERLEVEL
		End Get
		Set
			If (Me._HIERLEVEL.Equals(value) = false) Then
				Me._HIERLEVEL = value
			End If
		End Set
	End Property
End Class

<Table(Name:="dbo.VWX_GROUP_USER_ENUM")>  _
Public Class VWX_GROUP_USER_ENUM
	
	Private _GROUPID As System.Guid
	
	Private _USERID As System.Guid
	
	Private _USERLOGIN As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property GROUPID() As System.Guid
		Get
			Return Me._GROUPID
		End Get
		Set
			If ((Me._GROUPID = value)  _
						= false) Then
				Me._GROUPID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property USERID() As System.Guid
		Get
			Return Me._USERID
		End Get
		Set
			If ((Me._USERID = value)  _
						= false) Then
				Me._USERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERLOGIN", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
	Public Property USERLOGIN() As String
		Get
			Return Me._USERLOGIN
		End Get
		Set
			If (String.Equals(Me._USERLOGIN, value) = false) Then
				Me._USERLOGIN = value
			End If
		End Set
	End Property
End Class

<Table(Name:="dbo.VWX_MYDELEGATES")>  _
Public Class VWX_MYDELEGATES
	
	Private _ACCESSORID As System.Guid
	
	Private _GRANTTOACCESSORID As System.Guid
	
	Private _CALENDARLEVEL As Byte
	
	Private _NAME As String
	
	Private _ACCESSORTYPE As String
	
	Private _TYPENUM As Byte
	
	Public Sub New()
		MyBase.New
	End Sub
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GRANTTOACCESSORID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property GRANTTOACCESSORID() As System.Guid
		Get
			Return Me._GRANTTOACCESSORID
		End Get
		Set
			If ((Me._GRANTTOACCESSORID = value)  _
						= false) Then
				Me._GRANTTOACCESSORID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CALENDARLEVEL", DbType:="TinyInt NOT NULL")>  _
	Public Property CALENDARLEVEL() As Byte
		Get
			Return Me._CALENDARLEVEL
		End Get
		Set
			If ((Me._CALENDARLEVEL = value)  _
						= false) Then
				Me._CALENDARLEVEL = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORTYPE", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
	Public Property ACCESSORTYPE() As String
		Get
			Return Me._ACCESSORTYPE
		End Get
		Set
			If (String.Equals(Me._ACCESSORTYPE, value) = false) Then
				Me._ACCESSORTYPE = value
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
End Class

<Table(Name:="dbo.VWX_OLEDBVIEW_COLUMNINFO")>  _
Public Class VWX_OLEDBVIEW_COLUMNINFO
	
	Private _VIEWNAME As String
	
	Private _PROVIDER_VIEWNAME As String
	
	Private _VIEW_DISPLAYNAME As String
	
	Private _DESCRIPTION As String
	
	Private _FUNCTIONNAME As String
	
	Private _TABLENAME As String
	
	Private _VIEWCOLUMN As String
	
	Private _ACTDATATYPE As String
	
	Private _COLUMNNAME As String
	
	Private _ALIASNAME As String
	
	Private _COLUMN_DISPLAYNAME As String
	
	Private _FUNCTIONCOLUMN As String
	
	Private _ISVIEWCOLUMN As Integer
	
	Private _IS_DERIVED As System.Nullable(Of Boolean)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VIEWNAME", DbType:="NVarChar(64)")>  _
	Public Property VIEWNAME() As String
		Get
			Return Me._VIEWNAME
		End Get
		Set
			If (String.Equals(Me._VIEWNAME, value) = false) Then
				Me._VIEWNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROVIDER_VIEWNAME", DbType:="NVarChar(64)")>  _
	Public Property PROVIDER_VIEWNAME() As String
		Get
			Return Me._PROVIDER_VIEWNAME
		End Get
		Set
			If (String.Equals(Me._PROVIDER_VIEWNAME, value) = false) Then
				Me._PROVIDER_VIEWNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VIEW_DISPLAYNAME", DbType:="NVarChar(64)")>  _
	Public Property VIEW_DISPLAYNAME() As String
		Get
			Return Me._VIEW_DISPLAYNAME
		End Get
		Set
			If (String.Equals(Me._VIEW_DISPLAYNAME, value) = false) Then
				Me._VIEW_DISPLAYNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(1024)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FUNCTIONNAME", DbType:="NVarChar(64)")>  _
	Public Property FUNCTIONNAME() As String
		Get
			Return Me._FUNCTIONNAME
		End Get
		Set
			If (String.Equals(Me._FUNCTIONNAME, value) = false) Then
				Me._FUNCTIONNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VIEWCOLUMN", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property VIEWCOLUMN() As String
		Get
			Return Me._VIEWCOLUMN
		End Get
		Set
			If (String.Equals(Me._VIEWCOLUMN, value) = false) Then
				Me._VIEWCOLUMN = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTDATATYPE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property ACTDATATYPE() As String
		Get
			Return Me._ACTDATATYPE
		End Get
		Set
			If (String.Equals(Me._ACTDATATYPE, value) = false) Then
				Me._ACTDATATYPE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property COLUMNNAME() As String
		Get
			Return Me._COLUMNNAME
		End Get
		Set
			If (String.Equals(Me._COLUMNNAME, value) = false) Then
				Me._COLUMNNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALIASNAME", DbType:="NVarChar(64)")>  _
	Public Property ALIASNAME() As String
		Get
			Return Me._ALIASNAME
		End Get
		Set
			If (String.Equals(Me._ALIASNAME, value) = false) Then
				Me._ALIASNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMN_DISPLAYNAME", DbType:="NVarChar(192) NOT NULL", CanBeNull:=false)>  _
	Public Property COLUMN_DISPLAYNAME() As String
		Get
			Return Me._COLUMN_DISPLAYNAME
		End Get
		Set
			If (String.Equals(Me._COLUMN_DISPLAYNAME, value) = false) Then
				Me._COLUMN_DISPLAYNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FUNCTIONCOLUMN", DbType:="NVarChar(64)")>  _
	Public Property FUNCTIONCOLUMN() As String
		Get
			Return Me._FUNCTIONCOLUMN
		End Get
		Set
			If (String.Equals(Me._FUNCTIONCOLUMN, value) = false) Then
				Me._FUNCTIONCOLUMN = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISVIEWCOLUMN", DbType:="Int NOT NULL")>  _
	Public Property ISVIEWCOLUMN() As Integer
		Get
			Return Me._ISVIEWCOLUMN
		End Get
		Set
			If ((Me._ISVIEWCOLUMN = value)  _
						= false) Then
				Me._ISVIEWCOLUMN = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_DERIVED", DbType:="Bit")>  _
	Public Property IS_DERIVED() As System.Nullable(Of Boolean)
		Get
			Return Me._IS_DERIVED
		End Get
		Set
			If (Me._IS_DERIVED.Equals(value) = false) Then
				Me._IS_DERIVED = value
			End If
		End Set
	End Property
End Class

<Table(Name:="dbo.VWX_OPPORTUNITY_USER_ENUM")>  _
Public Class VWX_OPPORTUNITY_USER_ENUM
	
	Private _OPPORTUNITYID As System.Guid
	
	Private _USERID As System.Guid
	
	Private _USERLOGIN As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property OPPORTUNITYID() As System.Guid
		Get
			Return Me._OPPORTUNITYID
		End Get
		Set
			If ((Me._OPPORTUNITYID = value)  _
						= false) Then
				Me._OPPORTUNITYID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property USERID() As System.Guid
		Get
			Return Me._USERID
		End Get
		Set
			If ((Me._USERID = value)  _
						= false) Then
				Me._USERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERLOGIN", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
	Public Property USERLOGIN() As String
		Get
			Return Me._USERLOGIN
		End Get
		Set
			If (String.Equals(Me._USERLOGIN, value) = false) Then
				Me._USERLOGIN = value
			End If
		End Set
	End Property
End Class

<Table(Name:="dbo.VWX_PERMISSIONINFO")>  _
Public Class VWX_PERMISSIONINFO
	
	Private _FEATURESET As String
	
	Private _PERMISSION As String
	
	Private _DEPENDENTPERMISSION As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FEATURESET", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property FEATURESET() As String
		Get
			Return Me._FEATURESET
		End Get
		Set
			If (String.Equals(Me._FEATURESET, value) = false) Then
				Me._FEATURESET = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PERMISSION", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property PERMISSION() As String
		Get
			Return Me._PERMISSION
		End Get
		Set
			If (String.Equals(Me._PERMISSION, value) = false) Then
				Me._PERMISSION = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="DEPENDENT PERMISSION", Storage:="_DEPENDENTPERMISSION", DbType:="NVarChar(64)")>  _
	Public Property DEPENDENTPERMISSION() As String
		Get
			Return Me._DEPENDENTPERMISSION
		End Get
		Set
			If (String.Equals(Me._DEPENDENTPERMISSION, value) = false) Then
				Me._DEPENDENTPERMISSION = value
			End If
		End Set
	End Property
End Class

<Table(Name:="dbo.VWX_PHONETYPES")>  _
Public Class VWX_PHONETYPES
	
	Private _PICKLIST As String
	
	Private _PICKLISTITEMID As System.Guid
	
	Private _PICKLISTID As System.Guid
	
	Private _NAME As String
	
	Private _DESCRIPTION As String
	
	Private _ISCUSTOM As Boolean
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _EDITDATE As System.Nullable(Of Date)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PICKLIST", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property PICKLIST() As String
		Get
			Return Me._PICKLIST
		End Get
		Set
			If (String.Equals(Me._PICKLIST, value) = false) Then
				Me._PICKLIST = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PICKLISTITEMID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property PICKLISTITEMID() As System.Guid
		Get
			Return Me._PICKLISTITEMID
		End Get
		Set
			If ((Me._PICKLISTITEMID = value)  _
						= false) Then
				Me._PICKLISTITEMID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PICKLISTID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property PICKLISTID() As System.Guid
		Get
			Return Me._PICKLISTID
		End Get
		Set
			If ((Me._PICKLISTID = value)  _
						= false) Then
				Me._PICKLISTID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(442) NOT NULL", CanBeNull:=false)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
	Public Property CREATEDATE() As Date
		Get
			Return Me._CREATEDATE
		End Get
		Set
			If (Me._CREATEDATE <> value) Then
				Me._CREATEDATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._EDITUSERID
		End Get
		Set
			If (Me._EDITUSERID.Equals(value) = false) Then
				Me._EDITUSERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime")>  _
	Public Property EDITDATE() As System.Nullable(Of Date)
		Get
			Return Me._EDITDATE
		End Get
		Set
			If (Me._EDITDATE.Equals(value) = false) Then
				Me._EDITDATE = value
			End If
		End Set
	End Property
End Class

<Table(Name:="dbo.VWX_PICKLISTINFO")>  _
Public Class VWX_PICKLISTINFO
	
	Private _PICKLISTID As System.Guid
	
	Private _PICKLIST_NAME As String
	
	Private _ISCUSTOM_PICKLIST As Boolean
	
	Private _TYPENUM As Byte
	
	Private _PICKLIST_TYPE As String
	
	Private _ISEDITLIST As Boolean
	
	Private _ISAUTOINSERT As Boolean
	
	Private _DATATYPEID As Byte
	
	Private _ACTDATATYPE As String
	
	Private _NAME As String
	
	Private _PICKLISTITEMID As System.Nullable(Of System.Guid)
	
	Private _ISCUSTOM_ITEM As System.Nullable(Of Boolean)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PICKLISTID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property PICKLISTID() As System.Guid
		Get
			Return Me._PICKLISTID
		End Get
		Set
			If ((Me._PICKLISTID = value)  _
						= false) Then
				Me._PICKLISTID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PICKLIST_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property PICKLIST_NAME() As String
		Get
			Return Me._PICKLIST_NAME
		End Get
		Set
			If (String.Equals(Me._PICKLIST_NAME, value) = false) Then
				Me._PICKLIST_NAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISCUSTOM_PICKLIST", DbType:="Bit NOT NULL")>  _
	Public Property ISCUSTOM_PICKLIST() As Boolean
		Get
			Return Me._ISCUSTOM_PICKLIST
		End Get
		Set
			If ((Me._ISCUSTOM_PICKLIST = value)  _
						= false) Then
				Me._ISCUSTOM_PICKLIST = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PICKLIST_TYPE", DbType:="NVarChar(39) NOT NULL", CanBeNull:=false)>  _
	Public Property PICKLIST_TYPE() As String
		Get
			Return Me._PICKLIST_TYPE
		End Get
		Set
			If (String.Equals(Me._PICKLIST_TYPE, value) = false) Then
				Me._PICKLIST_TYPE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISEDITLIST", DbType:="Bit NOT NULL")>  _
	Public Property ISEDITLIST() As Boolean
		Get
			Return Me._ISEDITLIST
		End Get
		Set
			If ((Me._ISEDITLIST = value)  _
						= false) Then
				Me._ISEDITLIST = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISAUTOINSERT", DbType:="Bit NOT NULL")>  _
	Public Property ISAUTOINSERT() As Boolean
		Get
			Return Me._ISAUTOINSERT
		End Get
		Set
			If ((Me._ISAUTOINSERT = value)  _
						= false) Then
				Me._ISAUTOINSERT = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATATYPEID", DbType:="TinyInt NOT NULL")>  _
	Public Property DATATYPEID() As Byte
		Get
			Return Me._DATATYPEID
		End Get
		Set
			If ((Me._DATATYPEID = value)  _
						= false) Then
				Me._DATATYPEID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTDATATYPE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property ACTDATATYPE() As String
		Get
			Return Me._ACTDATATYPE
		End Get
		Set
			If (String.Equals(Me._ACTDATATYPE, value) = false) Then
				Me._ACTDATATYPE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(442)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PICKLISTITEMID", DbType:="UniqueIdentifier")>  _
	Public Property PICKLISTITEMID() As System.Nullable(Of System.Guid)
		Get
			Return Me._PICKLISTITEMID
		End Get
		Set
			If (Me._PICKLISTITEMID.Equals(value) = false) Then
				Me._PICKLISTITEMID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISCUSTOM_ITEM", DbType:="Bit")>  _
	Public Property ISCUSTOM_ITEM() As System.Nullable(Of Boolean)
		Get
			Return Me._ISCUSTOM_ITEM
		End Get
		Set
			If (Me._ISCUSTOM_ITEM.Equals(value) = false) Then
				Me._ISCUSTOM_ITEM = value
			End If
		End Set
	End Property
End Class

<Table(Name:="dbo.VWX_RESOURCE")>  _
Public Class VWX_RESOURCE
	
	Private _ACCESSORID As System.Guid
	
	Private _RESOURCEID As System.Guid
	
	Private _NAME As String
	
	Private _DESCRIPTION As String
	
	Private _STATUSNUM As Byte
	
	Private _STATUS As String
	
	Private _RESOURCE_TYPE As String
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _EDITDATE As System.Nullable(Of Date)
	
	Public Sub New()
		MyBase.New
	End Sub
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RESOURCE_TYPE", DbType:="NVarChar(9) NOT NULL", CanBeNull:=false)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
	Public Property CREATEDATE() As Date
		Get
			Return Me._CREATEDATE
		End Get
		Set
			If (Me._CREATEDATE <> value) Then
				Me._CREATEDATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._EDITUSERID
		End Get
		Set
			If (Me._EDITUSERID.Equals(value) = false) Then
				Me._EDITUSERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime")>  _
	Public Property EDITDATE() As System.Nullable(Of Date)
		Get
			Return Me._EDITDATE
		End Get
		Set
			If (Me._EDITDATE.Equals(value) = false) Then
				Me._EDITDATE = value
			End If
		End Set
	End Property
End Class
