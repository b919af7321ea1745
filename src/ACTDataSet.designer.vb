Option Strict Off
Option Explicit On

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VRP_SECONDARY_CONTACT")>  _
Public Class VRP_SECONDARY_CONTACT
	
	Private _SECONDARYCONTACTContactid As System.Guid
	
	Private _SECONDARYCONTACTSecondaryAccessLevel As Boolean
	
	Private _SECONDARYCONTACTSecondaryAddress1 As String
	
	Private _SECONDARYCONTACTSecondaryAddress2 As String
	
	Private _SECONDARYCONTACTSecondaryAddress3 As String
	
	Private _SECONDARYCONTACTSecondaryCity As String
	
	Private _SECONDARYCONTACTSecondaryCompany As String
	
	Private _SECONDARYCONTACTSecondaryContact As String
	
	Private _SECONDARYCONTACTSecondaryCountry As String
	
	Private _SECONDARYCONTACTSecondaryE_Mail As String
	
	Private _SECONDARYCONTACTSecondaryFaxPhone As String
	
	Private _SECONDARYCONTACTSecondaryFirstName As String
	
	Private _SECONDARYCONTACTSecondaryID_Status As String
	
	Private _SECONDARYCONTACTSecondaryLastName As String
	
	Private _SECONDARYCONTACTSecondaryManageuserid As System.Guid
	
	Private _SECONDARYCONTACTSecondaryMobilePhone As String
	
	Private _SECONDARYCONTACTSecondaryPhone As String
	
	Private _SECONDARYCONTACTSecondaryPhoneExtension As String
	
	Private _SECONDARYCONTACTSecondaryState As String
	
	Private _SECONDARYCONTACTSecondaryTitle As String
	
	Private _SECONDARYCONTACTSecondaryWebSite As String
	
	Private _SECONDARYCONTACTSecondaryZIPCode As String
	
	Private _SECONDARYCONTACTSecondaryid As System.Guid
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Contactid", Storage:="_SECONDARYCONTACTContactid", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property SECONDARYCONTACTContactid() As System.Guid
		Get
			Return Me._SECONDARYCONTACTContactid
		End Get
		Set
			If ((Me._SECONDARYCONTACTContactid = value)  _
						= false) Then
				Me._SECONDARYCONTACTContactid = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Access Level", Storage:="_SECONDARYCONTACTSecondaryAccessLevel", DbType:="Bit NOT NULL")>  _
	Public Property SECONDARYCONTACTSecondaryAccessLevel() As Boolean
		Get
			Return Me._SECONDARYCONTACTSecondaryAccessLevel
		End Get
		Set
			If ((Me._SECONDARYCONTACTSecondaryAccessLevel = value)  _
						= false) Then
				Me._SECONDARYCONTACTSecondaryAccessLevel = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Address 1", Storage:="_SECONDARYCONTACTSecondaryAddress1", DbType:="NVarChar(256)")>  _
	Public Property SECONDARYCONTACTSecondaryAddress1() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryAddress1
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryAddress1, value) = false) Then
				Me._SECONDARYCONTACTSecondaryAddress1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Address 2", Storage:="_SECONDARYCONTACTSecondaryAddress2", DbType:="NVarChar(256)")>  _
	Public Property SECONDARYCONTACTSecondaryAddress2() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryAddress2
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryAddress2, value) = false) Then
				Me._SECONDARYCONTACTSecondaryAddress2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Address 3", Storage:="_SECONDARYCONTACTSecondaryAddress3", DbType:="NVarChar(256)")>  _
	Public Property SECONDARYCONTACTSecondaryAddress3() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryAddress3
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryAddress3, value) = false) Then
				Me._SECONDARYCONTACTSecondaryAddress3 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary City", Storage:="_SECONDARYCONTACTSecondaryCity", DbType:="NVarChar(256)")>  _
	Public Property SECONDARYCONTACTSecondaryCity() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryCity
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryCity, value) = false) Then
				Me._SECONDARYCONTACTSecondaryCity = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Company", Storage:="_SECONDARYCONTACTSecondaryCompany", DbType:="NVarChar(128)")>  _
	Public Property SECONDARYCONTACTSecondaryCompany() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryCompany
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryCompany, value) = false) Then
				Me._SECONDARYCONTACTSecondaryCompany = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Contact", Storage:="_SECONDARYCONTACTSecondaryContact", DbType:="NVarChar(128)")>  _
	Public Property SECONDARYCONTACTSecondaryContact() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryContact
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryContact, value) = false) Then
				Me._SECONDARYCONTACTSecondaryContact = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Country", Storage:="_SECONDARYCONTACTSecondaryCountry", DbType:="NVarChar(256)")>  _
	Public Property SECONDARYCONTACTSecondaryCountry() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryCountry
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryCountry, value) = false) Then
				Me._SECONDARYCONTACTSecondaryCountry = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary E-mail", Storage:="_SECONDARYCONTACTSecondaryE_Mail", DbType:="NVarChar(256)")>  _
	Public Property SECONDARYCONTACTSecondaryE_Mail() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryE_Mail
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryE_Mail, value) = false) Then
				Me._SECONDARYCONTACTSecondaryE_Mail = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Fax Phone", Storage:="_SECONDARYCONTACTSecondaryFaxPhone", DbType:="NVarChar(32)")>  _
	Public Property SECONDARYCONTACTSecondaryFaxPhone() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryFaxPhone
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryFaxPhone, value) = false) Then
				Me._SECONDARYCONTACTSecondaryFaxPhone = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary First Name", Storage:="_SECONDARYCONTACTSecondaryFirstName", DbType:="NVarChar(64)")>  _
	Public Property SECONDARYCONTACTSecondaryFirstName() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryFirstName
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryFirstName, value) = false) Then
				Me._SECONDARYCONTACTSecondaryFirstName = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary ID/Status", Storage:="_SECONDARYCONTACTSecondaryID_Status", DbType:="NVarChar(128)")>  _
	Public Property SECONDARYCONTACTSecondaryID_Status() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryID_Status
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryID_Status, value) = false) Then
				Me._SECONDARYCONTACTSecondaryID_Status = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Last Name", Storage:="_SECONDARYCONTACTSecondaryLastName", DbType:="NVarChar(128)")>  _
	Public Property SECONDARYCONTACTSecondaryLastName() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryLastName
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryLastName, value) = false) Then
				Me._SECONDARYCONTACTSecondaryLastName = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Manageuserid", Storage:="_SECONDARYCONTACTSecondaryManageuserid", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property SECONDARYCONTACTSecondaryManageuserid() As System.Guid
		Get
			Return Me._SECONDARYCONTACTSecondaryManageuserid
		End Get
		Set
			If ((Me._SECONDARYCONTACTSecondaryManageuserid = value)  _
						= false) Then
				Me._SECONDARYCONTACTSecondaryManageuserid = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Mobile Phone", Storage:="_SECONDARYCONTACTSecondaryMobilePhone", DbType:="NVarChar(32)")>  _
	Public Property SECONDARYCONTACTSecondaryMobilePhone() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryMobilePhone
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryMobilePhone, value) = false) Then
				Me._SECONDARYCONTACTSecondaryMobilePhone = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Phone", Storage:="_SECONDARYCONTACTSecondaryPhone", DbType:="NVarChar(32)")>  _
	Public Property SECONDARYCONTACTSecondaryPhone() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryPhone
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryPhone, value) = false) Then
				Me._SECONDARYCONTACTSecondaryPhone = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Phone Extension", Storage:="_SECONDARYCONTACTSecondaryPhoneExtension", DbType:="NVarChar(256)")>  _
	Public Property SECONDARYCONTACTSecondaryPhoneExtension() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryPhoneExtension
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryPhoneExtension, value) = false) Then
				Me._SECONDARYCONTACTSecondaryPhoneExtension = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary State", Storage:="_SECONDARYCONTACTSecondaryState", DbType:="NVarChar(256)")>  _
	Public Property SECONDARYCONTACTSecondaryState() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryState
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryState, value) = false) Then
				Me._SECONDARYCONTACTSecondaryState = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Title", Storage:="_SECONDARYCONTACTSecondaryTitle", DbType:="NVarChar(128)")>  _
	Public Property SECONDARYCONTACTSecondaryTitle() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryTitle
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryTitle, value) = false) Then
				Me._SECONDARYCONTACTSecondaryTitle = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Web Site", Storage:="_SECONDARYCONTACTSecondaryWebSite", DbType:="NVarChar(128)")>  _
	Public Property SECONDARYCONTACTSecondaryWebSite() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryWebSite
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryWebSite, value) = false) Then
				Me._SECONDARYCONTACTSecondaryWebSite = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary ZIP Code", Storage:="_SECONDARYCONTACTSecondaryZIPCode", DbType:="NVarChar(256)")>  _
	Public Property SECONDARYCONTACTSecondaryZIPCode() As String
		Get
			Return Me._SECONDARYCONTACTSecondaryZIPCode
		End Get
		Set
			If (String.Equals(Me._SECONDARYCONTACTSecondaryZIPCode, value) = false) Then
				Me._SECONDARYCONTACTSecondaryZIPCode = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondaryid", Storage:="_SECONDARYCONTACTSecondaryid", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property SECONDARYCONTACTSecondaryid() As System.Guid
		Get
			Return Me._SECONDARYCONTACTSecondaryid
		End Get
		Set
			If ((Me._SECONDARYCONTACTSecondaryid = value)  _
						= false) Then
				Me._SECONDARYCONTACTSecondaryid = value
			End If
		End Set
	End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VRP_SYNCDB")>  _
Public Class VRP_SYNCDB
	
	Private _SYNCDBCreateDate As Date
	
	Private _SYNCDBCREATEUSERID As System.Guid
	
	Private _SYNCDBDATABASEID As System.Guid
	
	Private _SYNCDBDATABASENAME As String
	
	Private _SYNCDBDEVICE_SERIALNUM As String
	
	Private _SYNCDBEditDate As System.Nullable(Of Date)
	
	Private _SYNCDBEDITUSERID As System.Nullable(Of System.Guid)
	
	Private _SYNCDBExpireDays As Short
	
	Private _SYNCDBExpired As Boolean
	
	Private _SYNCDBIncludeAttachments As Boolean
	
	Private _SYNCDBLastEditedBy As String
	
	Private _SYNCDBMAXATTACHBYTES As Integer
	
	Private _SYNCDBOriginalCreateDate As Date
	
	Private _SYNCDBPUB_SYNCDBGUID As System.Nullable(Of System.Guid)
	
	Private _SYNCDBRecordCreator As String
	
	Private _SYNCDBSERVERNAME As String
	
	Private _SYNCDBSTATUSNUM As Byte
	
	Private _SYNCDBSyncAttachments As Boolean
	
	Private _SYNCDBSyncSupplementalFiles As Boolean
	
	Private _SYNCDBSYNC_SERVER_MACHINE_NAME As String
	
	Private _SYNCDBSYNC_SERVER_PORT As System.Nullable(Of Integer)
	
	Private _SYNCDBSYNCDBGUID As System.Guid
	
	Private _SYNCDBSYNCSETID As System.Nullable(Of System.Guid)
	
	Private _SYNCDBTYPENUM As Byte
	
	Private _SYNCDBWEB_SERVER_ADDRESS As String
	
	Private _SYNCDBID As Short
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Create Date", Storage:="_SYNCDBCreateDate", DbType:="DateTime NOT NULL")>  _
	Public Property SYNCDBCreateDate() As Date
		Get
			Return Me._SYNCDBCreateDate
		End Get
		Set
			If ((Me._SYNCDBCreateDate = value)  _
						= false) Then
				Me._SYNCDBCreateDate = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB CREATEUSERID", Storage:="_SYNCDBCREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property SYNCDBCREATEUSERID() As System.Guid
		Get
			Return Me._SYNCDBCREATEUSERID
		End Get
		Set
			If ((Me._SYNCDBCREATEUSERID = value)  _
						= false) Then
				Me._SYNCDBCREATEUSERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB DATABASEID", Storage:="_SYNCDBDATABASEID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property SYNCDBDATABASEID() As System.Guid
		Get
			Return Me._SYNCDBDATABASEID
		End Get
		Set
			If ((Me._SYNCDBDATABASEID = value)  _
						= false) Then
				Me._SYNCDBDATABASEID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB DATABASENAME", Storage:="_SYNCDBDATABASENAME", DbType:="NVarChar(196) NOT NULL", CanBeNull:=false)>  _
	Public Property SYNCDBDATABASENAME() As String
		Get
			Return Me._SYNCDBDATABASENAME
		End Get
		Set
			If (String.Equals(Me._SYNCDBDATABASENAME, value) = false) Then
				Me._SYNCDBDATABASENAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB DEVICE_SERIALNUM", Storage:="_SYNCDBDEVICE_SERIALNUM", DbType:="NVarChar(64)")>  _
	Public Property SYNCDBDEVICE_SERIALNUM() As String
		Get
			Return Me._SYNCDBDEVICE_SERIALNUM
		End Get
		Set
			If (String.Equals(Me._SYNCDBDEVICE_SERIALNUM, value) = false) Then
				Me._SYNCDBDEVICE_SERIALNUM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Edit Date", Storage:="_SYNCDBEditDate", DbType:="DateTime")>  _
	Public Property SYNCDBEditDate() As System.Nullable(Of Date)
		Get
			Return Me._SYNCDBEditDate
		End Get
		Set
			If (Me._SYNCDBEditDate.Equals(value) = false) Then
				Me._SYNCDBEditDate = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB EDITUSERID", Storage:="_SYNCDBEDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property SYNCDBEDITUSERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCDBEDITUSERID
		End Get
		Set
			If (Me._SYNCDBEDITUSERID.Equals(value) = false) Then
				Me._SYNCDBEDITUSERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Expire Days", Storage:="_SYNCDBExpireDays", DbType:="SmallInt NOT NULL")>  _
	Public Property SYNCDBExpireDays() As Short
		Get
			Return Me._SYNCDBExpireDays
		End Get
		Set
			If ((Me._SYNCDBExpireDays = value)  _
						= false) Then
				Me._SYNCDBExpireDays = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Expired", Storage:="_SYNCDBExpired", DbType:="Bit NOT NULL")>  _
	Public Property SYNCDBExpired() As Boolean
		Get
			Return Me._SYNCDBExpired
		End Get
		Set
			If ((Me._SYNCDBExpired = value)  _
						= false) Then
				Me._SYNCDBExpired = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Include Attachments", Storage:="_SYNCDBIncludeAttachments", DbType:="Bit NOT NULL")>  _
	Public Property SYNCDBIncludeAttachments() As Boolean
		Get
			Return Me._SYNCDBIncludeAttachments
		End Get
		Set
			If ((Me._SYNCDBIncludeAttachments = value)  _
						= false) Then
				Me._SYNCDBIncludeAttachments = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Last Edited By", Storage:="_SYNCDBLastEditedBy", DbType:="NVarChar(128)")>  _
	Public Property SYNCDBLastEditedBy() As String
		Get
			Return Me._SYNCDBLastEditedBy
		End Get
		Set
			If (String.Equals(Me._SYNCDBLastEditedBy, value) = false) Then
				Me._SYNCDBLastEditedBy = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB MAXATTACHBYTES", Storage:="_SYNCDBMAXATTACHBYTES", DbType:="Int NOT NULL")>  _
	Public Property SYNCDBMAXATTACHBYTES() As Integer
		Get
			Return Me._SYNCDBMAXATTACHBYTES
		End Get
		Set
			If ((Me._SYNCDBMAXATTACHBYTES = value)  _
						= false) Then
				Me._SYNCDBMAXATTACHBYTES = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Original Create Date", Storage:="_SYNCDBOriginalCreateDate", DbType:="DateTime NOT NULL")>  _
	Public Property SYNCDBOriginalCreateDate() As Date
		Get
			Return Me._SYNCDBOriginalCreateDate
		End Get
		Set
			If ((Me._SYNCDBOriginalCreateDate = value)  _
						= false) Then
				Me._SYNCDBOriginalCreateDate = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB PUB_SYNCDBGUID", Storage:="_SYNCDBPUB_SYNCDBGUID", DbType:="UniqueIdentifier")>  _
	Public Property SYNCDBPUB_SYNCDBGUID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCDBPUB_SYNCDBGUID
		End Get
		Set
			If (Me._SYNCDBPUB_SYNCDBGUID.Equals(value) = false) Then
				Me._SYNCDBPUB_SYNCDBGUID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Record Creator", Storage:="_SYNCDBRecordCreator", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
	Public Property SYNCDBRecordCreator() As String
		Get
			Return Me._SYNCDBRecordCreator
		End Get
		Set
			If (String.Equals(Me._SYNCDBRecordCreator, value) = false) Then
				Me._SYNCDBRecordCreator = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB SERVERNAME", Storage:="_SYNCDBSERVERNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property SYNCDBSERVERNAME() As String
		Get
			Return Me._SYNCDBSERVERNAME
		End Get
		Set
			If (String.Equals(Me._SYNCDBSERVERNAME, value) = false) Then
				Me._SYNCDBSERVERNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB STATUSNUM", Storage:="_SYNCDBSTATUSNUM", DbType:="TinyInt NOT NULL")>  _
	Public Property SYNCDBSTATUSNUM() As Byte
		Get
			Return Me._SYNCDBSTATUSNUM
		End Get
		Set
			If ((Me._SYNCDBSTATUSNUM = value)  _
						= false) Then
				Me._SYNCDBSTATUSNUM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Sync Attachments", Storage:="_SYNCDBSyncAttachments", DbType:="Bit NOT NULL")>  _
	Public Property SYNCDBSyncAttachments() As Boolean
		Get
			Return Me._SYNCDBSyncAttachments
		End Get
		Set
			If ((Me._SYNCDBSyncAttachments = value)  _
						= false) Then
				Me._SYNCDBSyncAttachments = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB Sync Supplemental Files", Storage:="_SYNCDBSyncSupplementalFiles", DbType:="Bit NOT NULL")>  _
	Public Property SYNCDBSyncSupplementalFiles() As Boolean
		Get
			Return Me._SYNCDBSyncSupplementalFiles
		End Get
		Set
			If ((Me._SYNCDBSyncSupplementalFiles = value)  _
						= false) Then
				Me._SYNCDBSyncSupplementalFiles = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB SYNC_SERVER_MACHINE_NAME", Storage:="_SYNCDBSYNC_SERVER_MACHINE_NAME", DbType:="NVarChar(64)")>  _
	Public Property SYNCDBSYNC_SERVER_MACHINE_NAME() As String
		Get
			Return Me._SYNCDBSYNC_SERVER_MACHINE_NAME
		End Get
		Set
			If (String.Equals(Me._SYNCDBSYNC_SERVER_MACHINE_NAME, value) = false) Then
				Me._SYNCDBSYNC_SERVER_MACHINE_NAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB SYNC_SERVER_PORT", Storage:="_SYNCDBSYNC_SERVER_PORT", DbType:="Int")>  _
	Public Property SYNCDBSYNC_SERVER_PORT() As System.Nullable(Of Integer)
		Get
			Return Me._SYNCDBSYNC_SERVER_PORT
		End Get
		Set
			If (Me._SYNCDBSYNC_SERVER_PORT.Equals(value) = false) Then
				Me._SYNCDBSYNC_SERVER_PORT = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB SYNCDBGUID", Storage:="_SYNCDBSYNCDBGUID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property SYNCDBSYNCDBGUID() As System.Guid
		Get
			Return Me._SYNCDBSYNCDBGUID
		End Get
		Set
			If ((Me._SYNCDBSYNCDBGUID = value)  _
						= false) Then
				Me._SYNCDBSYNCDBGUID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB SYNCSETID", Storage:="_SYNCDBSYNCSETID", DbType:="UniqueIdentifier")>  _
	Public Property SYNCDBSYNCSETID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCDBSYNCSETID
		End Get
		Set
			If (Me._SYNCDBSYNCSETID.Equals(value) = false) Then
				Me._SYNCDBSYNCSETID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB TYPENUM", Storage:="_SYNCDBTYPENUM", DbType:="TinyInt NOT NULL")>  _
	Public Property SYNCDBTYPENUM() As Byte
		Get
			Return Me._SYNCDBTYPENUM
		End Get
		Set
			If ((Me._SYNCDBTYPENUM = value)  _
						= false) Then
				Me._SYNCDBTYPENUM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB WEB_SERVER_ADDRESS", Storage:="_SYNCDBWEB_SERVER_ADDRESS", DbType:="NVarChar(256)")>  _
	Public Property SYNCDBWEB_SERVER_ADDRESS() As String
		Get
			Return Me._SYNCDBWEB_SERVER_ADDRESS
		End Get
		Set
			If (String.Equals(Me._SYNCDBWEB_SERVER_ADDRESS, value) = false) Then
				Me._SYNCDBWEB_SERVER_ADDRESS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBID", DbType:="SmallInt NOT NULL")>  _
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
End Class
