Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_TABLEPAGESIZE")>  _
Public Class VWX_TABLEPAGESIZE
	Private _TABLENAME As String
	
	Private _SUPPORTED_SIZE As Nullable(Of Integer)
	
	Private _CURRENT_SIZE As Nullable(Of Integer)
	
	Private _AVAILABLE_SIZE As Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUPPORTED_SIZE", DbType:="Int")>  _
	Public Property SUPPORTED_SIZE() As Nullable(Of Integer)
		Get
			Return Me._SUPPORTED_SIZE
		End Get
		Set
			If (Me._SUPPORTED_SIZE.Equals(value) = false) Then
				Me._SUPPORTED_SIZE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CURRENT_SIZE", DbType:="Int")>  _
	Public Property CURRENT_SIZE() As Nullable(Of Integer)
		Get
			Return Me._CURRENT_SIZE
		End Get
		Set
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
			If (Me._AVAILABLE_SIZE.Equals(value) = false) Then
				Me._AVAILABLE_SIZE = value
			End If
		End Set
	End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_TEAM")>  _
Public Class VWX_TEAM
	Private _ACCESSORID As System.Guid
	
	Private _TEAMID As System.Guid
	
	Private _NAME As String
	
	Private _DESCRIPTION As String
	
	Private _STATUSNUM As Byte
	
	Private _LOCALSTRING__STATUS As String
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _EDITUSERID As Nullable(Of System.Guid)
	
	Private _EDITDATE As Nullable(Of Date)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEAMID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property TEAMID() As System.Guid
		Get
			Return Me._TEAMID
		End Get
		Set
			If ((Me._TEAMID = value)  _
						= false) Then
				Me._TEAMID = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="LOCALSTRING==STATUS", Storage:="_LOCALSTRING__STATUS", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
	Public Property LOCALSTRING__STATUS() As String
		Get
			Return Me._LOCALSTRING__STATUS
		End Get
		Set
			If (String.Equals(Me._LOCALSTRING__STATUS, value) = false) Then
				Me._LOCALSTRING__STATUS = value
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
			If ((Me._CREATEDATE = value)  _
						= false) Then
				Me._CREATEDATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID() As Nullable(Of System.Guid)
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
	Public Property EDITDATE() As Nullable(Of Date)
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

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_USER")>  _
Public Class VWX_USER
	Private _ACCESSORID As System.Guid
	
	Private _USERID As Nullable(Of System.Guid)
	
	Private _NAME As String
	
	Private _DESCRIPTION As Nullable(Of Integer)
	
	Private _STATUSNUM As Byte
	
	Private _STATUS As String
	
	Private _ISVERIFIED As Nullable(Of Boolean)
	
	Private _CONTACTID As Nullable(Of System.Guid)
	
	Private _ROLEID As Nullable(Of System.Guid)
	
	Private _ROLENAME As String
	
	Private _USERLOGIN As String
	
	Private _PASSWORD As String
	
	Private _ISPWDCASESENSITIVE As Nullable(Of Boolean)
	
	Private _LOGONDATE As Nullable(Of Date)
	
	Private _LOGOFFDATE As Nullable(Of Date)
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _EDITUSERID As Nullable(Of System.Guid)
	
	Private _EDITDATE As Nullable(Of Date)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier")>  _
	Public Property USERID() As Nullable(Of System.Guid)
		Get
			Return Me._USERID
		End Get
		Set
			If (Me._USERID.Equals(value) = false) Then
				Me._USERID = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="Int")>  _
	Public Property DESCRIPTION() As Nullable(Of Integer)
		Get
			Return Me._DESCRIPTION
		End Get
		Set
			If (Me._DESCRIPTION.Equals(value) = false) Then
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUS", DbType:="NVarChar(20) NOT NULL", CanBeNull:=false)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISVERIFIED", DbType:="Bit")>  _
	Public Property ISVERIFIED() As Nullable(Of Boolean)
		Get
			Return Me._ISVERIFIED
		End Get
		Set
			If (Me._ISVERIFIED.Equals(value) = false) Then
				Me._ISVERIFIED = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")>  _
	Public Property CONTACTID() As Nullable(Of System.Guid)
		Get
			Return Me._CONTACTID
		End Get
		Set
			If (Me._CONTACTID.Equals(value) = false) Then
				Me._CONTACTID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROLEID", DbType:="UniqueIdentifier")>  _
	Public Property ROLEID() As Nullable(Of System.Guid)
		Get
			Return Me._ROLEID
		End Get
		Set
			If (Me._ROLEID.Equals(value) = false) Then
				Me._ROLEID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROLENAME", DbType:="NVarChar(64)")>  _
	Public Property ROLENAME() As String
		Get
			Return Me._ROLENAME
		End Get
		Set
			If (String.Equals(Me._ROLENAME, value) = false) Then
				Me._ROLENAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERLOGIN", DbType:="NVarChar(128)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PASSWORD", DbType:="NVarChar(50)")>  _
	Public Property PASSWORD() As String
		Get
			Return Me._PASSWORD
		End Get
		Set
			If (String.Equals(Me._PASSWORD, value) = false) Then
				Me._PASSWORD = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISPWDCASESENSITIVE", DbType:="Bit")>  _
	Public Property ISPWDCASESENSITIVE() As Nullable(Of Boolean)
		Get
			Return Me._ISPWDCASESENSITIVE
		End Get
		Set
			If (Me._ISPWDCASESENSITIVE.Equals(value) = false) Then
				Me._ISPWDCASESENSITIVE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOGONDATE", DbType:="DateTime")>  _
	Public Property LOGONDATE() As Nullable(Of Date)
		Get
			Return Me._LOGONDATE
		End Get
		Set
			If (Me._LOGONDATE.Equals(value) = false) Then
				Me._LOGONDATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOGOFFDATE", DbType:="DateTime")>  _
	Public Property LOGOFFDATE() As Nullable(Of Date)
		Get
			Return Me._LOGOFFDATE
		End Get
		Set
			If (Me._LOGOFFDATE.Equals(value) = false) Then
				Me._LOGOFFDATE = value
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
			If ((Me._CREATEDATE = value)  _
						= false) Then
				Me._CREATEDATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID() As Nullable(Of System.Guid)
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
	Public Property EDITDATE() As Nullable(Of Date)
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

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_USERPERMISSION")>  _
Public Class VWX_USERPERMISSION
	Private _ACCESSORID As System.Guid
	
	Private _USERID As Nullable(Of System.Guid)
	
	Private _NAME As String
	
	Private _STATUSNUM As Byte
	
	Private _STATUS As String
	
	Private _ISVERIFIED As Nullable(Of Boolean)
	
	Private _CONTACTID As Nullable(Of System.Guid)
	
	Private _ROLEID As Nullable(Of System.Guid)
	
	Private _ROLENAME As String
	
	Private _USERLOGIN As String
	
	Private _PERMISSIONID As Nullable(Of System.Guid)
	
	Private _PERMISSION As String
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier")>  _
	Public Property USERID() As Nullable(Of System.Guid)
		Get
			Return Me._USERID
		End Get
		Set
			If (Me._USERID.Equals(value) = false) Then
				Me._USERID = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISVERIFIED", DbType:="Bit")>  _
	Public Property ISVERIFIED() As Nullable(Of Boolean)
		Get
			Return Me._ISVERIFIED
		End Get
		Set
			If (Me._ISVERIFIED.Equals(value) = false) Then
				Me._ISVERIFIED = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")>  _
	Public Property CONTACTID() As Nullable(Of System.Guid)
		Get
			Return Me._CONTACTID
		End Get
		Set
			If (Me._CONTACTID.Equals(value) = false) Then
				Me._CONTACTID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROLEID", DbType:="UniqueIdentifier")>  _
	Public Property ROLEID() As Nullable(Of System.Guid)
		Get
			Return Me._ROLEID
		End Get
		Set
			If (Me._ROLEID.Equals(value) = false) Then
				Me._ROLEID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROLENAME", DbType:="NVarChar(64)")>  _
	Public Property ROLENAME() As String
		Get
			Return Me._ROLENAME
		End Get
		Set
			If (String.Equals(Me._ROLENAME, value) = false) Then
				Me._ROLENAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERLOGIN", DbType:="NVarChar(128)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PERMISSIONID", DbType:="UniqueIdentifier")>  _
	Public Property PERMISSIONID() As Nullable(Of System.Guid)
		Get
			Return Me._PERMISSIONID
		End Get
		Set
			If (Me._PERMISSIONID.Equals(value) = false) Then
				Me._PERMISSIONID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PERMISSION", DbType:="NVarChar(64)")>  _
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
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_WORKFLOWDEF_USER_ENUM")>  _
Public Class VWX_WORKFLOWDEF_USER_ENUM
	Private _WORKFLOWDEFID As System.Guid
	
	Private _USERID As System.Guid
	
	Private _USERLOGIN As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WORKFLOWDEFID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property WORKFLOWDEFID() As System.Guid
		Get
			Return Me._WORKFLOWDEFID
		End Get
		Set
			If ((Me._WORKFLOWDEFID = value)  _
						= false) Then
				Me._WORKFLOWDEFID = value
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

Public Class JALTAREX_ABL_ACTIVITYResult
	Private _ABLACTIVITYABL_ACTIVITYID As Nullable(Of System.Guid)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL ACTIVITY ABL_ACTIVITYID", Storage:="_ABLACTIVITYABL_ACTIVITYID", DbType:="UniqueIdentifier")>  _
	Public Property ABLACTIVITYABL_ACTIVITYID() As Nullable(Of System.Guid)
		Get
			Return Me._ABLACTIVITYABL_ACTIVITYID
		End Get
		Set
			If (Me._ABLACTIVITYABL_ACTIVITYID.Equals(value) = false) Then
				Me._ABLACTIVITYABL_ACTIVITYID = value
			End If
		End Set
	End Property
End Class

Public Class JALTAREX_ABL_CONNECTORResult
	Private _ABLCONNECTORCONNECTORID As Nullable(Of System.Guid)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL CONNECTOR CONNECTORID", Storage:="_ABLCONNECTORCONNECTORID", DbType:="UniqueIdentifier")>  _
	Public Property ABLCONNECTORCONNECTORID() As Nullable(Of System.Guid)
		Get
			Return Me._ABLCONNECTORCONNECTORID
		End Get
		Set
			If (Me._ABLCONNECTORCONNECTORID.Equals(value) = false) Then
				Me._ABLCONNECTORCONNECTORID = value
			End If
		End Set
	End Property
End Class

Public Class JALTAREX_ABL_CONNECTOR_ACCESSORCONFIGResult
	Private _ABLCONNECTORACCESSORCONFIGACCESSORID As Nullable(Of System.Guid)
	
	Private _ABLCONNECTORACCESSORCONFIGCONNECTOR_ENTITYID As Nullable(Of System.Guid)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL CONNECTOR ACCESSORCONFIG ACCESSORID", Storage:="_ABLCONNECTORACCESSORCONFIGACCESSORID", DbType:="UniqueIdentifier")>  _
	Public Property ABLCONNECTORACCESSORCONFIGACCESSORID() As Nullable(Of System.Guid)
		Get
			Return Me._ABLCONNECTORACCESSORCONFIGACCESSORID
		End Get
		Set
			If (Me._ABLCONNECTORACCESSORCONFIGACCESSORID.Equals(value) = false) Then
				Me._ABLCONNECTORACCESSORCONFIGACCESSORID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL CONNECTOR ACCESSORCONFIG CONNECTOR_ENTITYID", Storage:="_ABLCONNECTORACCESSORCONFIGCONNECTOR_ENTITYID", DbType:="UniqueIdentifier")>  _
	Public Property ABLCONNECTORACCESSORCONFIGCONNECTOR_ENTITYID() As Nullable(Of System.Guid)
		Get
			Return Me._ABLCONNECTORACCESSORCONFIGCONNECTOR_ENTITYID
		End Get
		Set
			If (Me._ABLCONNECTORACCESSORCONFIGCONNECTOR_ENTITYID.Equals(value) = false) Then
				Me._ABLCONNECTORACCESSORCONFIGCONNECTOR_ENTITYID = value
			End If
		End Set
	End Property
End Class

Public Class JALTAREX_ABL_CONNECTOR_ENTITYResult
	Private _ABLCONNECTORENTITYCONNECTOR_ENTITYID As Nullable(Of System.Guid)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL CONNECTOR ENTITY CONNECTOR_ENTITYID", Storage:="_ABLCONNECTORENTITYCONNECTOR_ENTITYID", DbType:="UniqueIdentifier")>  _
	Public Property ABLCONNECTORENTITYCONNECTOR_ENTITYID() As Nullable(Of System.Guid)
		Get
			Return Me._ABLCONNECTORENTITYCONNECTOR_ENTITYID
		End Get
		Set
			If (Me._ABLCONNECTORENTITYCONNECTOR_ENTITYID.Equals(value) = false) Then
				Me._ABLCONNECTORENTITYCONNECTOR_ENTITYID = value
			End If
		End Set
	End Property
End Class

Public Class JALTAREX_ABL_CONNECTOR_ENTITYSCHEMAResult
	Private _ABLCONNECTORENTITYSCHEMACONNECTOR_ENTITYID As Nullable(Of System.Guid)
	
	Private _ABLCONNECTORENTITYSCHEMAENTITYID As Nullable(Of System.Guid)
	
	Private _ABLCONNECTORENTITYSCHEMAORDINAL As Nullable(Of Byte)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL CONNECTOR ENTITYSCHEMA CONNECTOR_ENTITYID", Storage:="_ABLCONNECTORENTITYSCHEMACONNECTOR_ENTITYID", DbType:="UniqueIdentifier")>  _
	Public Property ABLCONNECTORENTITYSCHEMACONNECTOR_ENTITYID() As Nullable(Of System.Guid)
		Get
			Return Me._ABLCONNECTORENTITYSCHEMACONNECTOR_ENTITYID
		End Get
		Set
			If (Me._ABLCONNECTORENTITYSCHEMACONNECTOR_ENTITYID.Equals(value) = false) Then
				Me._ABLCONNECTORENTITYSCHEMACONNECTOR_ENTITYID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL CONNECTOR ENTITYSCHEMA ENTITYID", Storage:="_ABLCONNECTORENTITYSCHEMAENTITYID", DbType:="UniqueIdentifier")>  _
	Public Property ABLCONNECTORENTITYSCHEMAENTITYID() As Nullable(Of System.Guid)
		Get
			Return Me._ABLCONNECTORENTITYSCHEMAENTITYID
		End Get
		Set
			If (Me._ABLCONNECTORENTITYSCHEMAENTITYID.Equals(value) = false) Then
				Me._ABLCONNECTORENTITYSCHEMAENTITYID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL CONNECTOR ENTITYSCHEMA ORDINAL", Storage:="_ABLCONNECTORENTITYSCHEMAORDINAL", DbType:="TinyInt")>  _
	Public Property ABLCONNECTORENTITYSCHEMAORDINAL() As Nullable(Of Byte)
		Get
			Return Me._ABLCONNECTORENTITYSCHEMAORDINAL
		End Get
		Set
			If (Me._ABLCONNECTORENTITYSCHEMAORDINAL.Equals(value) = false) Then
				Me._ABLCONNECTORENTITYSCHEMAORDINAL = value
			End If
		End Set
	End Property
End Class

Public Class JALTAREX_ABL_CONNECTORTYPEResult
	Private _ABLCONNECTORTYPECONNECTORTYPEID As Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL CONNECTORTYPE CONNECTORTYPEID", Storage:="_ABLCONNECTORTYPECONNECTORTYPEID", DbType:="Int")>  _
	Public Property ABLCONNECTORTYPECONNECTORTYPEID() As Nullable(Of Integer)
		Get
			Return Me._ABLCONNECTORTYPECONNECTORTYPEID
		End Get
		Set
			If (Me._ABLCONNECTORTYPECONNECTORTYPEID.Equals(value) = false) Then
				Me._ABLCONNECTORTYPECONNECTORTYPEID = value
			End If
		End Set
	End Property
End Class

Public Class JALTAREX_ABL_DEPENDENTResult
	Private _ABLDEPENDENTDEPENDENTID As Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL DEPENDENT DEPENDENTID", Storage:="_ABLDEPENDENTDEPENDENTID", DbType:="Int")>  _
	Public Property ABLDEPENDENTDEPENDENTID() As Nullable(Of Integer)
		Get
			Return Me._ABLDEPENDENTDEPENDENTID
		End Get
		Set
			If (Me._ABLDEPENDENTDEPENDENTID.Equals(value) = false) Then
				Me._ABLDEPENDENTDEPENDENTID = value
			End If
		End Set
	End Property
End Class

Public Class JALTAREX_ABL_FIELDResult
	Private _ABLFIELDBUSINESS_FIELD_NAME As String
	
	Private _ABLFIELDBUSINESS_RECORD_TYPE As String
	
	Private _ABLFIELDCONNECTOR_ENTITYID As Nullable(Of System.Guid)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL FIELD BUSINESS_FIELD_NAME", Storage:="_ABLFIELDBUSINESS_FIELD_NAME", DbType:="NVarChar(50)")>  _
	Public Property ABLFIELDBUSINESS_FIELD_NAME() As String
		Get
			Return Me._ABLFIELDBUSINESS_FIELD_NAME
		End Get
		Set
			If (String.Equals(Me._ABLFIELDBUSINESS_FIELD_NAME, value) = false) Then
				Me._ABLFIELDBUSINESS_FIELD_NAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL FIELD BUSINESS_RECORD_TYPE", Storage:="_ABLFIELDBUSINESS_RECORD_TYPE", DbType:="NVarChar(50)")>  _
	Public Property ABLFIELDBUSINESS_RECORD_TYPE() As String
		Get
			Return Me._ABLFIELDBUSINESS_RECORD_TYPE
		End Get
		Set
			If (String.Equals(Me._ABLFIELDBUSINESS_RECORD_TYPE, value) = false) Then
				Me._ABLFIELDBUSINESS_RECORD_TYPE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL FIELD CONNECTOR_ENTITYID", Storage:="_ABLFIELDCONNECTOR_ENTITYID", DbType:="UniqueIdentifier")>  _
	Public Property ABLFIELDCONNECTOR_ENTITYID() As Nullable(Of System.Guid)
		Get
			Return Me._ABLFIELDCONNECTOR_ENTITYID
		End Get
		Set
			If (Me._ABLFIELDCONNECTOR_ENTITYID.Equals(value) = false) Then
				Me._ABLFIELDCONNECTOR_ENTITYID = value
			End If
		End Set
	End Property
End Class

Public Class JALTAREX_ABL_LINKResult
	Private _ABLLINKLINKID As Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL LINK LINKID", Storage:="_ABLLINKLINKID", DbType:="Int")>  _
	Public Property ABLLINKLINKID() As Nullable(Of Integer)
		Get
			Return Me._ABLLINKLINKID
		End Get
		Set
			If (Me._ABLLINKLINKID.Equals(value) = false) Then
				Me._ABLLINKLINKID = value
			End If
		End Set
	End Property
End Class

Public Class JALTAREX_ABL_LINK_DEPENDENTResult
	Private _ABLLINKDEPENDENTDEPENDENTID As Nullable(Of Integer)
	
	Private _ABLLINKDEPENDENTLINKID As Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL LINK DEPENDENT DEPENDENTID", Storage:="_ABLLINKDEPENDENTDEPENDENTID", DbType:="Int")>  _
	Public Property ABLLINKDEPENDENTDEPENDENTID() As Nullable(Of Integer)
		Get
			Return Me._ABLLINKDEPENDENTDEPENDENTID
		End Get
		Set
			If (Me._ABLLINKDEPENDENTDEPENDENTID.Equals(value) = false) Then
				Me._ABLLINKDEPENDENTDEPENDENTID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL LINK DEPENDENT LINKID", Storage:="_ABLLINKDEPENDENTLINKID", DbType:="Int")>  _
	Public Property ABLLINKDEPENDENTLINKID() As Nullable(Of Integer)
		Get
			Return Me._ABLLINKDEPENDENTLINKID
		End Get
		Set
			If (Me._ABLLINKDEPENDENTLINKID.Equals(value) = false) Then
				Me._ABLLINKDEPENDENTLINKID = value
			End If
		End Set
	End Property
End Class
