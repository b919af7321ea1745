<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.STAGE")> _
Public Class STAGE
    
    Private _STAGEID As Guid
    
    Private _CREATE_DATE As Date
    
    Private _DESCRIPTION As String
    
    Private _EDIT_DATE As System.Nullable(Of Date)
    
    Private _PROCESSID As Guid
    
    Private _STAGE1 As String
    
    Private _STEP As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAGEID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property STAGEID() As Guid
        Get
            Return Me._STAGEID
        End Get
        Set
            If ((Me._STAGEID = value)  _
                        = false) Then
                Me._STAGEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")>  _
    Public Property CREATE_DATE() As Date
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            If ((Me._CREATE_DATE = value)  _
                        = false) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(256)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROCESSID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property PROCESSID() As Guid
        Get
            Return Me._PROCESSID
        End Get
        Set
            If ((Me._PROCESSID = value)  _
                        = false) Then
                Me._PROCESSID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="STAGE", Storage:="_STAGE1", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property STAGE1() As String
        Get
            Return Me._STAGE1
        End Get
        Set
            If (String.Equals(Me._STAGE1, value) = false) Then
                Me._STAGE1 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="STEP", Storage:="_STEP", DbType:="Int NOT NULL")>  _
    Public Property [STEP]() As Integer
        Get
            Return Me._STEP
        End Get
        Set
            If ((Me._STEP = value)  _
                        = false) Then
                Me._STEP = value
            End If
        End Set
    End Property
End Class

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.SYNC_DATABASE")> _
Public Class SYNC_DATABASE
    
    Private _SYNCDBGUID As Guid
    
    Private _CREATE_DATE As Date
    
	Private _CREATEUSERID as Guid
	
	Private _DATABASE_NAME as String
	
    Private _DATABASEID As Guid
    
    Private _DEVICE_SERIAL_NUMBER As String
    
    Private _EDIT_DATE As System.Nullable(Of Date)
    
    Private _EDITUSERID As System.Nullable(Of Guid)
    
    Private _EXPIRE_DAYS As Short
    
    Private _IS_EXPIRED As Boolean
    
    Private _IS_INCLUDE_ATTACHMENTS As Boolean
    
    Private _IS_SYNC_ATTACHMENTS As Boolean
    
    Private _IS_SYNC_SUPPLEMENTAL_FILES As Boolean
    
    Private _LAST_EDITED_BY As String
    
    Private _MAX_ATTACH_BYTES As Integer
    
    Private _ORIGINAL_CREATE_DATE As Date
    
    Private _PUB_SYNCDBGUID As System.Nullable(Of Guid)
	
	Private _RECORD_CREATOR as String
	
    Private _SERVER_NAME As String
    
    Private _STATUSNUM As Byte
    
    Private _SYNC_SERVER_MACHINE_NAME As String
    
    Private _SYNC_SERVER_PORT As System.Nullable(Of Integer)
    
    Private _SYNCSETID As System.Nullable(Of Guid)
    
    Private _TYPENUM As Byte
    
    Private _WEB_SERVER_ADDRESS As String
    
    Private _SYNCDBID As Short
	
    Private _DATABASE_TYPE As String
    

    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBGUID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property SYNCDBGUID() As Guid
        Get
            Return Me._SYNCDBGUID
        End Get
        Set
            If ((Me._SYNCDBGUID = value)  _
                        = false) Then
                Me._SYNCDBGUID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")>  _
    Public Property CREATE_DATE() As Date
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            If ((Me._CREATE_DATE = value)  _
                        = false) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property
    
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property CREATEUSERID() As Guid
		Get
			Return Me._CREATEUSERID
		End Get
		Set(ByVal value As Guid)
			If ((Me._CREATEUSERID = value) = False) Then
				Me._CREATEUSERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATABASE_NAME", DbType:="NVarChar(196) NOT NULL", CanBeNull:=False)> _
	Public Property DATABASE_NAME() As String
		Get
			Return Me._DATABASE_NAME
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._DATABASE_NAME, value) = False) Then
				Me._DATABASE_NAME = value
			End If
		End Set
	End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATABASEID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property DATABASEID() As Guid
        Get
            Return Me._DATABASEID
        End Get
        Set
            If ((Me._DATABASEID = value)  _
                        = false) Then
                Me._DATABASEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEVICE_SERIAL_NUMBER", DbType:="NVarChar(64)")>  _
    Public Property DEVICE_SERIAL_NUMBER() As String
        Get
            Return Me._DEVICE_SERIAL_NUMBER
        End Get
        Set
            If (String.Equals(Me._DEVICE_SERIAL_NUMBER, value) = false) Then
                Me._DEVICE_SERIAL_NUMBER = value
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXPIRE_DAYS", DbType:="SmallInt NOT NULL")>  _
    Public Property EXPIRE_DAYS() As Short
        Get
            Return Me._EXPIRE_DAYS
        End Get
        Set
            If ((Me._EXPIRE_DAYS = value)  _
                        = false) Then
                Me._EXPIRE_DAYS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_EXPIRED", DbType:="Bit NOT NULL")>  _
    Public Property IS_EXPIRED() As Boolean
        Get
            Return Me._IS_EXPIRED
        End Get
        Set
            If ((Me._IS_EXPIRED = value)  _
                        = false) Then
                Me._IS_EXPIRED = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_INCLUDE_ATTACHMENTS", DbType:="Bit NOT NULL")>  _
    Public Property IS_INCLUDE_ATTACHMENTS() As Boolean
        Get
            Return Me._IS_INCLUDE_ATTACHMENTS
        End Get
        Set
            If ((Me._IS_INCLUDE_ATTACHMENTS = value)  _
                        = false) Then
                Me._IS_INCLUDE_ATTACHMENTS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_SYNC_ATTACHMENTS", DbType:="Bit NOT NULL")>  _
    Public Property IS_SYNC_ATTACHMENTS() As Boolean
        Get
            Return Me._IS_SYNC_ATTACHMENTS
        End Get
        Set
            If ((Me._IS_SYNC_ATTACHMENTS = value)  _
                        = false) Then
                Me._IS_SYNC_ATTACHMENTS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_SYNC_SUPPLEMENTAL_FILES", DbType:="Bit NOT NULL")>  _
    Public Property IS_SYNC_SUPPLEMENTAL_FILES() As Boolean
        Get
            Return Me._IS_SYNC_SUPPLEMENTAL_FILES
        End Get
        Set
            If ((Me._IS_SYNC_SUPPLEMENTAL_FILES = value)  _
                        = false) Then
                Me._IS_SYNC_SUPPLEMENTAL_FILES = value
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MAX_ATTACH_BYTES", DbType:="Int NOT NULL")>  _
    Public Property MAX_ATTACH_BYTES() As Integer
        Get
            Return Me._MAX_ATTACH_BYTES
        End Get
        Set
            If ((Me._MAX_ATTACH_BYTES = value)  _
                        = false) Then
                Me._MAX_ATTACH_BYTES = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGINAL_CREATE_DATE", DbType:="DateTime NOT NULL")>  _
    Public Property ORIGINAL_CREATE_DATE() As Date
        Get
            Return Me._ORIGINAL_CREATE_DATE
        End Get
        Set
            If ((Me._ORIGINAL_CREATE_DATE = value)  _
                        = false) Then
                Me._ORIGINAL_CREATE_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUB_SYNCDBGUID", DbType:="UniqueIdentifier")>  _
    Public Property PUB_SYNCDBGUID() As System.Nullable(Of Guid)
        Get
            Return Me._PUB_SYNCDBGUID
        End Get
        Set
            If (Me._PUB_SYNCDBGUID.Equals(value) = false) Then
                Me._PUB_SYNCDBGUID = value
            End If
        End Set
    End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
	Public Property RECORD_CREATOR() As String
		Get
			Return Me._RECORD_CREATOR
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._RECORD_CREATOR, value) = False) Then
				Me._RECORD_CREATOR = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SERVER_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property SERVER_NAME() As String
        Get
            Return Me._SERVER_NAME
        End Get
        Set
            If (String.Equals(Me._SERVER_NAME, value) = false) Then
                Me._SERVER_NAME = value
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNC_SERVER_MACHINE_NAME", DbType:="NVarChar(64)")>  _
    Public Property SYNC_SERVER_MACHINE_NAME() As String
        Get
            Return Me._SYNC_SERVER_MACHINE_NAME
        End Get
        Set
            If (String.Equals(Me._SYNC_SERVER_MACHINE_NAME, value) = false) Then
                Me._SYNC_SERVER_MACHINE_NAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNC_SERVER_PORT", DbType:="Int")>  _
    Public Property SYNC_SERVER_PORT() As System.Nullable(Of Integer)
        Get
            Return Me._SYNC_SERVER_PORT
        End Get
        Set
            If (Me._SYNC_SERVER_PORT.Equals(value) = false) Then
                Me._SYNC_SERVER_PORT = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCSETID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCSETID() As System.Nullable(Of Guid)
        Get
            Return Me._SYNCSETID
        End Get
        Set
            If (Me._SYNCSETID.Equals(value) = false) Then
                Me._SYNCSETID = value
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WEB_SERVER_ADDRESS", DbType:="NVarChar(256)")>  _
    Public Property WEB_SERVER_ADDRESS() As String
        Get
            Return Me._WEB_SERVER_ADDRESS
        End Get
        Set
            If (String.Equals(Me._WEB_SERVER_ADDRESS, value) = false) Then
                Me._WEB_SERVER_ADDRESS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBID", DbType:="SmallInt NOT NULL")>
    Public Property SYNCDBID() As Short
        Get
            Return Me._SYNCDBID
        End Get
        Set
            If ((Me._SYNCDBID = value)  _
                        = false) Then
                Me._SYNCDBID = value
            End If
        End Set
    End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATABASE_TYPE", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)> _
	Public Property DATABASE_TYPE() As String
		Get
			Return Me._DATABASE_TYPE
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._DATABASE_TYPE, value) = False) Then
				Me._DATABASE_TYPE = value
			End If
		End Set
	End Property
End Class

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.SYNC_DBMAP_INFORMATION")> _
Public Class SYNC_DBMAP_INFORMATION
    
    Private _PUBDBID As Short
    
    Private _SUBDBID As Short
    
    Private _SYNCDBMAPID As System.Nullable(Of Short)
    
    Private _IS_REPLAY As System.Nullable(Of Boolean)
    
    Private _NEXT_ADD_SYNCROWID As System.Nullable(Of Integer)
    
    Private _NEXT_DELETE_SYNCROWID As System.Nullable(Of Integer)
    
    Private _NEXT_UPDATE_SEND_DATE As System.Nullable(Of Date)
    
    Private _RECEIVE_ADD_SYNCROWID As System.Nullable(Of Integer)
    
    Private _RECEIVE_ATTEMPT_DATE As System.Nullable(Of Date)
    
    Private _RECEIVE_COMPLETE_DATE As System.Nullable(Of Date)
    
    Private _RECEIVE_DELETE_SYNCROWID As System.Nullable(Of Integer)
    
    Private _RECEIVE_RESULT As System.Nullable(Of Integer)
    
    Private _RECEIVE_SESSIONID As System.Nullable(Of Integer)
    
    Private _RECEIVE_SUCCESS_DATE As System.Nullable(Of Date)
    
    Private _RECEIVE_UPDATE_DATE As System.Nullable(Of Date)
    
    Private _SEND_ADD_SYNCROWID As System.Nullable(Of Integer)
    
    Private _SEND_ATTEMPT_DATE As System.Nullable(Of Date)
    
    Private _SEND_COMPLETE_DATE As System.Nullable(Of Date)
    
    Private _SEND_DELETE_SYNCROWID As System.Nullable(Of Integer)
    
    Private _SEND_SESSIONID As System.Nullable(Of Integer)
    
    Private _SEND_SNAPSHOT_DATE As System.Nullable(Of Date)
    
    Private _SEND_SUCCESS_DATE As System.Nullable(Of Date)
    
    Private _SEND_SYNC_STATUS As System.Nullable(Of Integer)
    
    Private _SEND_UPDATE_SEND_DATE As System.Nullable(Of Date)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUBDBID", DbType:="SmallInt NOT NULL")>  _
    Public Property PUBDBID() As Short
        Get
            Return Me._PUBDBID
        End Get
        Set
            If ((Me._PUBDBID = value)  _
                        = false) Then
                Me._PUBDBID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBDBID", DbType:="SmallInt NOT NULL")>  _
    Public Property SUBDBID() As Short
        Get
            Return Me._SUBDBID
        End Get
        Set
            If ((Me._SUBDBID = value)  _
                        = false) Then
                Me._SUBDBID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt")>  _
    Public Property SYNCDBMAPID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDBMAPID
        End Get
        Set
            If (Me._SYNCDBMAPID.Equals(value) = false) Then
                Me._SYNCDBMAPID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_REPLAY", DbType:="Bit")>  _
    Public Property IS_REPLAY() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_REPLAY
        End Get
        Set
            If (Me._IS_REPLAY.Equals(value) = false) Then
                Me._IS_REPLAY = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEXT_ADD_SYNCROWID", DbType:="Int")>  _
    Public Property NEXT_ADD_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._NEXT_ADD_SYNCROWID
        End Get
        Set
            If (Me._NEXT_ADD_SYNCROWID.Equals(value) = false) Then
                Me._NEXT_ADD_SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEXT_DELETE_SYNCROWID", DbType:="Int")>  _
    Public Property NEXT_DELETE_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._NEXT_DELETE_SYNCROWID
        End Get
        Set
            If (Me._NEXT_DELETE_SYNCROWID.Equals(value) = false) Then
                Me._NEXT_DELETE_SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEXT_UPDATE_SEND_DATE", DbType:="DateTime")>  _
    Public Property NEXT_UPDATE_SEND_DATE() As System.Nullable(Of Date)
        Get
            Return Me._NEXT_UPDATE_SEND_DATE
        End Get
        Set
            If (Me._NEXT_UPDATE_SEND_DATE.Equals(value) = false) Then
                Me._NEXT_UPDATE_SEND_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_ADD_SYNCROWID", DbType:="Int")>  _
    Public Property RECEIVE_ADD_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._RECEIVE_ADD_SYNCROWID
        End Get
        Set
            If (Me._RECEIVE_ADD_SYNCROWID.Equals(value) = false) Then
                Me._RECEIVE_ADD_SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_ATTEMPT_DATE", DbType:="DateTime")>  _
    Public Property RECEIVE_ATTEMPT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._RECEIVE_ATTEMPT_DATE
        End Get
        Set
            If (Me._RECEIVE_ATTEMPT_DATE.Equals(value) = false) Then
                Me._RECEIVE_ATTEMPT_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_COMPLETE_DATE", DbType:="DateTime")>  _
    Public Property RECEIVE_COMPLETE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._RECEIVE_COMPLETE_DATE
        End Get
        Set
            If (Me._RECEIVE_COMPLETE_DATE.Equals(value) = false) Then
                Me._RECEIVE_COMPLETE_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_DELETE_SYNCROWID", DbType:="Int")>  _
    Public Property RECEIVE_DELETE_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._RECEIVE_DELETE_SYNCROWID
        End Get
        Set
            If (Me._RECEIVE_DELETE_SYNCROWID.Equals(value) = false) Then
                Me._RECEIVE_DELETE_SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_RESULT", DbType:="Int")>  _
    Public Property RECEIVE_RESULT() As System.Nullable(Of Integer)
        Get
            Return Me._RECEIVE_RESULT
        End Get
        Set
            If (Me._RECEIVE_RESULT.Equals(value) = false) Then
                Me._RECEIVE_RESULT = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_SESSIONID", DbType:="Int")>  _
    Public Property RECEIVE_SESSIONID() As System.Nullable(Of Integer)
        Get
            Return Me._RECEIVE_SESSIONID
        End Get
        Set
            If (Me._RECEIVE_SESSIONID.Equals(value) = false) Then
                Me._RECEIVE_SESSIONID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_SUCCESS_DATE", DbType:="DateTime")>  _
    Public Property RECEIVE_SUCCESS_DATE() As System.Nullable(Of Date)
        Get
            Return Me._RECEIVE_SUCCESS_DATE
        End Get
        Set
            If (Me._RECEIVE_SUCCESS_DATE.Equals(value) = false) Then
                Me._RECEIVE_SUCCESS_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_UPDATE_DATE", DbType:="DateTime")>  _
    Public Property RECEIVE_UPDATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._RECEIVE_UPDATE_DATE
        End Get
        Set
            If (Me._RECEIVE_UPDATE_DATE.Equals(value) = false) Then
                Me._RECEIVE_UPDATE_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_ADD_SYNCROWID", DbType:="Int")>  _
    Public Property SEND_ADD_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SEND_ADD_SYNCROWID
        End Get
        Set
            If (Me._SEND_ADD_SYNCROWID.Equals(value) = false) Then
                Me._SEND_ADD_SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_ATTEMPT_DATE", DbType:="DateTime")>  _
    Public Property SEND_ATTEMPT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._SEND_ATTEMPT_DATE
        End Get
        Set
            If (Me._SEND_ATTEMPT_DATE.Equals(value) = false) Then
                Me._SEND_ATTEMPT_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_COMPLETE_DATE", DbType:="DateTime")>  _
    Public Property SEND_COMPLETE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._SEND_COMPLETE_DATE
        End Get
        Set
            If (Me._SEND_COMPLETE_DATE.Equals(value) = false) Then
                Me._SEND_COMPLETE_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_DELETE_SYNCROWID", DbType:="Int")>  _
    Public Property SEND_DELETE_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SEND_DELETE_SYNCROWID
        End Get
        Set
            If (Me._SEND_DELETE_SYNCROWID.Equals(value) = false) Then
                Me._SEND_DELETE_SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_SESSIONID", DbType:="Int")>  _
    Public Property SEND_SESSIONID() As System.Nullable(Of Integer)
        Get
            Return Me._SEND_SESSIONID
        End Get
        Set
            If (Me._SEND_SESSIONID.Equals(value) = false) Then
                Me._SEND_SESSIONID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_SNAPSHOT_DATE", DbType:="DateTime")>  _
    Public Property SEND_SNAPSHOT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._SEND_SNAPSHOT_DATE
        End Get
        Set
            If (Me._SEND_SNAPSHOT_DATE.Equals(value) = false) Then
                Me._SEND_SNAPSHOT_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_SUCCESS_DATE", DbType:="DateTime")>  _
    Public Property SEND_SUCCESS_DATE() As System.Nullable(Of Date)
        Get
            Return Me._SEND_SUCCESS_DATE
        End Get
        Set
            If (Me._SEND_SUCCESS_DATE.Equals(value) = false) Then
                Me._SEND_SUCCESS_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_SYNC_STATUS", DbType:="Int")>  _
    Public Property SEND_SYNC_STATUS() As System.Nullable(Of Integer)
        Get
            Return Me._SEND_SYNC_STATUS
        End Get
        Set
            If (Me._SEND_SYNC_STATUS.Equals(value) = false) Then
                Me._SEND_SYNC_STATUS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_UPDATE_SEND_DATE", DbType:="DateTime")>  _
    Public Property SEND_UPDATE_SEND_DATE() As System.Nullable(Of Date)
        Get
            Return Me._SEND_UPDATE_SEND_DATE
        End Get
        Set
            If (Me._SEND_UPDATE_SEND_DATE.Equals(value) = false) Then
                Me._SEND_UPDATE_SEND_DATE = value
            End If
        End Set
    End Property
End Class
