Option Strict On
Option Explicit On


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_USER")>  _
Public Class TBL_USER
	Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _USERID As Global.System.Guid
	
	Private _CONTACTID As Global.System.Guid
	
	Private _ROLEID As Global.System.Guid
	
	Private _USERLOGIN As String
	
	Private _PASSWORD As String
	
	Private _USEPERSONALFILES As Boolean
	
	Private _ISVERIFIED As Boolean
	
	Private _UTC_OFFSET As Global.System.Nullable(Of Short)
	
	Private _ISFORCEPWDCHG As Boolean
	
	Private _ISALLOWPWDCHG As Boolean
	
	Private _ISPWDNEVEREXPIRE As Boolean
	
	Private _ISPWDCASESENSITIVE As Boolean
	
	Private _LAST_LOGONHISTORYID As Global.System.Nullable(Of Global.System.Guid)
	
	Private _CTL_ABL_SCHEDULEDFOR As Global.System.Data.Linq.EntitySet(Of CTL_ABL_SCHEDULEDFOR)
	
	Private _TBL_AL_SCHEDULEDFOR As Global.System.Data.Linq.EntitySet(Of TBL_AL_SCHEDULEDFOR)
	
	Private _TBL_AL_USERSETTING As Global.System.Data.Linq.EntitySet(Of TBL_AL_USERSETTING)
	
	Private _TBL_CONTACT_SOURCE As Global.System.Data.Linq.EntitySet(Of TBL_CONTACT_SOURCE)
	
	Private _TBL_LOGONHISTORY As Global.System.Data.Linq.EntitySet(Of TBL_LOGONHISTORY)
	
	Private _TBL_PASSWORDHISTORY As Global.System.Data.Linq.EntitySet(Of TBL_PASSWORDHISTORY)
	
	Private _TBL_STAGE_COLOR As Global.System.Data.Linq.EntitySet(Of TBL_STAGE_COLOR)
	
	Private _TBL_TEAM_USER As Global.System.Data.Linq.EntitySet(Of TBL_TEAM_USER)
	
	Private _TBL_USER_ACCESSOR_ENUM As Global.System.Data.Linq.EntitySet(Of TBL_USER_ACCESSOR_ENUM)
	
	Private _CTL_USER_COLUMNACCESS As Global.System.Data.Linq.EntitySet(Of CTL_USER_COLUMNACCESS)
	
	Private _TBL_USER_DEFAULT_ACL As Global.System.Data.Linq.EntitySet(Of TBL_USER_DEFAULT_ACL)
	
	Private _TBL_USER_PERMISSION As Global.System.Data.Linq.EntitySet(Of TBL_USER_PERMISSION)
	
	Private _TBL_ROLE As Global.System.Data.Linq.EntityRef(Of TBL_ROLE)
	
	Private _TBL_ACCESSOR As Global.System.Data.Linq.EntityRef(Of TBL_ACCESSOR)
	
	Private _CTL_WF_INSTANCESTATE As Global.System.Data.Linq.EntitySet(Of CTL_WF_INSTANCESTATE)
	
	Private _TBL_WORKFLOW_ARCHIVE As Global.System.Data.Linq.EntitySet(Of TBL_WORKFLOW_ARCHIVE)
	
	Private _TBL_WORKFLOW_SUBSCRIPTION As Global.System.Data.Linq.EntitySet(Of TBL_WORKFLOW_SUBSCRIPTION)
	
	Public Sub New()
		MyBase.New
		Me._CTL_ABL_SCHEDULEDFOR = New Global.System.Data.Linq.EntitySet(Of CTL_ABL_SCHEDULEDFOR)(AddressOf Me.attach_CTL_ABL_SCHEDULEDFOR, AddressOf Me.detach_CTL_ABL_SCHEDULEDFOR)
		Me._TBL_AL_SCHEDULEDFOR = New Global.System.Data.Linq.EntitySet(Of TBL_AL_SCHEDULEDFOR)(AddressOf Me.attach_TBL_AL_SCHEDULEDFOR, AddressOf Me.detach_TBL_AL_SCHEDULEDFOR)
		Me._TBL_AL_USERSETTING = New Global.System.Data.Linq.EntitySet(Of TBL_AL_USERSETTING)(AddressOf Me.attach_TBL_AL_USERSETTING, AddressOf Me.detach_TBL_AL_USERSETTING)
		Me._TBL_CONTACT_SOURCE = New Global.System.Data.Linq.EntitySet(Of TBL_CONTACT_SOURCE)(AddressOf Me.attach_TBL_CONTACT_SOURCE, AddressOf Me.detach_TBL_CONTACT_SOURCE)
		Me._TBL_LOGONHISTORY = New Global.System.Data.Linq.EntitySet(Of TBL_LOGONHISTORY)(AddressOf Me.attach_TBL_LOGONHISTORY, AddressOf Me.detach_TBL_LOGONHISTORY)
		Me._TBL_PASSWORDHISTORY = New Global.System.Data.Linq.EntitySet(Of TBL_PASSWORDHISTORY)(AddressOf Me.attach_TBL_PASSWORDHISTORY, AddressOf Me.detach_TBL_PASSWORDHISTORY)
		Me._TBL_STAGE_COLOR = New Global.System.Data.Linq.EntitySet(Of TBL_STAGE_COLOR)(AddressOf Me.attach_TBL_STAGE_COLOR, AddressOf Me.detach_TBL_STAGE_COLOR)
		Me._TBL_TEAM_USER = New Global.System.Data.Linq.EntitySet(Of TBL_TEAM_USER)(AddressOf Me.attach_TBL_TEAM_USER, AddressOf Me.detach_TBL_TEAM_USER)
		Me._TBL_USER_ACCESSOR_ENUM = New Global.System.Data.Linq.EntitySet(Of TBL_USER_ACCESSOR_ENUM)(AddressOf Me.attach_TBL_USER_ACCESSOR_ENUM, AddressOf Me.detach_TBL_USER_ACCESSOR_ENUM)
		Me._CTL_USER_COLUMNACCESS = New Global.System.Data.Linq.EntitySet(Of CTL_USER_COLUMNACCESS)(AddressOf Me.attach_CTL_USER_COLUMNACCESS, AddressOf Me.detach_CTL_USER_COLUMNACCESS)
		Me._TBL_USER_DEFAULT_ACL = New Global.System.Data.Linq.EntitySet(Of TBL_USER_DEFAULT_ACL)(AddressOf Me.attach_TBL_USER_DEFAULT_ACL, AddressOf Me.detach_TBL_USER_DEFAULT_ACL)
		Me._TBL_USER_PERMISSION = New Global.System.Data.Linq.EntitySet(Of TBL_USER_PERMISSION)(AddressOf Me.attach_TBL_USER_PERMISSION, AddressOf Me.detach_TBL_USER_PERMISSION)
		Me._TBL_ROLE = CType(Nothing,Global.System.Data.Linq.EntityRef(Of TBL_ROLE))
		Me._TBL_ACCESSOR = CType(Nothing,Global.System.Data.Linq.EntityRef(Of TBL_ACCESSOR))
		Me._CTL_WF_INSTANCESTATE = New Global.System.Data.Linq.EntitySet(Of CTL_WF_INSTANCESTATE)(AddressOf Me.attach_CTL_WF_INSTANCESTATE, AddressOf Me.detach_CTL_WF_INSTANCESTATE)
		Me._TBL_WORKFLOW_ARCHIVE = New Global.System.Data.Linq.EntitySet(Of TBL_WORKFLOW_ARCHIVE)(AddressOf Me.attach_TBL_WORKFLOW_ARCHIVE, AddressOf Me.detach_TBL_WORKFLOW_ARCHIVE)
		Me._TBL_WORKFLOW_SUBSCRIPTION = New Global.System.Data.Linq.EntitySet(Of TBL_WORKFLOW_SUBSCRIPTION)(AddressOf Me.attach_TBL_WORKFLOW_SUBSCRIPTION, AddressOf Me.detach_TBL_WORKFLOW_SUBSCRIPTION)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property USERID() As Global.System.Guid
		Get
			Return Me._USERID
		End Get
		Set
			If ((Me._USERID = value)  _
						= false) Then
				If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._USERID = value
				Me.SendPropertyChanged("USERID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property CONTACTID() As Global.System.Guid
		Get
			Return Me._CONTACTID
		End Get
		Set
			If ((Me._CONTACTID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CONTACTID = value
				Me.SendPropertyChanged("CONTACTID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROLEID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property ROLEID() As Global.System.Guid
		Get
			Return Me._ROLEID
		End Get
		Set
			If ((Me._ROLEID = value)  _
						= false) Then
				If Me._TBL_ROLE.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._ROLEID = value
				Me.SendPropertyChanged("ROLEID")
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
				Me.SendPropertyChanging
				Me._USERLOGIN = value
				Me.SendPropertyChanged("USERLOGIN")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PASSWORD", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
	Public Property PASSWORD() As String
		Get
			Return Me._PASSWORD
		End Get
		Set
			If (String.Equals(Me._PASSWORD, value) = false) Then
				Me.SendPropertyChanging
				Me._PASSWORD = value
				Me.SendPropertyChanged("PASSWORD")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USEPERSONALFILES", DbType:="Bit NOT NULL")>  _
	Public Property USEPERSONALFILES() As Boolean
		Get
			Return Me._USEPERSONALFILES
		End Get
		Set
			If ((Me._USEPERSONALFILES = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._USEPERSONALFILES = value
				Me.SendPropertyChanged("USEPERSONALFILES")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISVERIFIED", DbType:="Bit NOT NULL")>  _
	Public Property ISVERIFIED() As Boolean
		Get
			Return Me._ISVERIFIED
		End Get
		Set
			If ((Me._ISVERIFIED = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISVERIFIED = value
				Me.SendPropertyChanged("ISVERIFIED")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UTC_OFFSET", DbType:="SmallInt")>  _
	Public Property UTC_OFFSET() As Global.System.Nullable(Of Short)
		Get
			Return Me._UTC_OFFSET
		End Get
		Set
			If (Me._UTC_OFFSET.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._UTC_OFFSET = value
				Me.SendPropertyChanged("UTC_OFFSET")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISFORCEPWDCHG", DbType:="Bit NOT NULL")>  _
	Public Property ISFORCEPWDCHG() As Boolean
		Get
			Return Me._ISFORCEPWDCHG
		End Get
		Set
			If ((Me._ISFORCEPWDCHG = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISFORCEPWDCHG = value
				Me.SendPropertyChanged("ISFORCEPWDCHG")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISALLOWPWDCHG", DbType:="Bit NOT NULL")>  _
	Public Property ISALLOWPWDCHG() As Boolean
		Get
			Return Me._ISALLOWPWDCHG
		End Get
		Set
			If ((Me._ISALLOWPWDCHG = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISALLOWPWDCHG = value
				Me.SendPropertyChanged("ISALLOWPWDCHG")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISPWDNEVEREXPIRE", DbType:="Bit NOT NULL")>  _
	Public Property ISPWDNEVEREXPIRE() As Boolean
		Get
			Return Me._ISPWDNEVEREXPIRE
		End Get
		Set
			If ((Me._ISPWDNEVEREXPIRE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISPWDNEVEREXPIRE = value
				Me.SendPropertyChanged("ISPWDNEVEREXPIRE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISPWDCASESENSITIVE", DbType:="Bit NOT NULL")>  _
	Public Property ISPWDCASESENSITIVE() As Boolean
		Get
			Return Me._ISPWDCASESENSITIVE
		End Get
		Set
			If ((Me._ISPWDCASESENSITIVE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISPWDCASESENSITIVE = value
				Me.SendPropertyChanged("ISPWDCASESENSITIVE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_LOGONHISTORYID", DbType:="UniqueIdentifier")>  _
	Public Property LAST_LOGONHISTORYID() As Global.System.Nullable(Of Global.System.Guid)
		Get
			Return Me._LAST_LOGONHISTORYID
		End Get
		Set
			If (Me._LAST_LOGONHISTORYID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._LAST_LOGONHISTORYID = value
				Me.SendPropertyChanged("LAST_LOGONHISTORYID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_SCHEDULEDFOR_SCHEDULEDFORID_FK", Storage:="_CTL_ABL_SCHEDULEDFOR", ThisKey:="USERID", OtherKey:="SCHEDULEDFORID", DeleteRule:="CASCADE")>  _
	Public Property CTL_ABL_SCHEDULEDFOR() As Global.System.Data.Linq.EntitySet(Of CTL_ABL_SCHEDULEDFOR)
		Get
			Return Me._CTL_ABL_SCHEDULEDFOR
		End Get
		Set
			Me._CTL_ABL_SCHEDULEDFOR.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="AL_SCHEDULEDFOR_SCHEDULEDFORID_FK", Storage:="_TBL_AL_SCHEDULEDFOR", ThisKey:="USERID", OtherKey:="SCHEDULEDFORID", DeleteRule:="CASCADE")>  _
	Public Property TBL_AL_SCHEDULEDFOR() As Global.System.Data.Linq.EntitySet(Of TBL_AL_SCHEDULEDFOR)
		Get
			Return Me._TBL_AL_SCHEDULEDFOR
		End Get
		Set
			Me._TBL_AL_SCHEDULEDFOR.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="AL_USERSETTING_ACTUSERID_FK", Storage:="_TBL_AL_USERSETTING", ThisKey:="USERID", OtherKey:="ACTUSERID", DeleteRule:="CASCADE")>  _
	Public Property TBL_AL_USERSETTING() As Global.System.Data.Linq.EntitySet(Of TBL_AL_USERSETTING)
		Get
			Return Me._TBL_AL_USERSETTING
		End Get
		Set
			Me._TBL_AL_USERSETTING.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_SOURCE_USERID_FK", Storage:="_TBL_CONTACT_SOURCE", ThisKey:="USERID", OtherKey:="USERID", DeleteRule:="CASCADE")>  _
	Public Property TBL_CONTACT_SOURCE() As Global.System.Data.Linq.EntitySet(Of TBL_CONTACT_SOURCE)
		Get
			Return Me._TBL_CONTACT_SOURCE
		End Get
		Set
			Me._TBL_CONTACT_SOURCE.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="LOGONHISTORY_USERID_FK", Storage:="_TBL_LOGONHISTORY", ThisKey:="USERID", OtherKey:="USERID", DeleteRule:="CASCADE")>  _
	Public Property TBL_LOGONHISTORY() As Global.System.Data.Linq.EntitySet(Of TBL_LOGONHISTORY)
		Get
			Return Me._TBL_LOGONHISTORY
		End Get
		Set
			Me._TBL_LOGONHISTORY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PASSWORDHISTORY_USERID_FK", Storage:="_TBL_PASSWORDHISTORY", ThisKey:="USERID", OtherKey:="USERID", DeleteRule:="CASCADE")>  _
	Public Property TBL_PASSWORDHISTORY() As Global.System.Data.Linq.EntitySet(Of TBL_PASSWORDHISTORY)
		Get
			Return Me._TBL_PASSWORDHISTORY
		End Get
		Set
			Me._TBL_PASSWORDHISTORY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="STAGE_COLOR_USERID_FK", Storage:="_TBL_STAGE_COLOR", ThisKey:="USERID", OtherKey:="USERID", DeleteRule:="CASCADE")>  _
	Public Property TBL_STAGE_COLOR() As Global.System.Data.Linq.EntitySet(Of TBL_STAGE_COLOR)
		Get
			Return Me._TBL_STAGE_COLOR
		End Get
		Set
			Me._TBL_STAGE_COLOR.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="TEAM_USER_USERID_FK", Storage:="_TBL_TEAM_USER", ThisKey:="USERID", OtherKey:="USERID", DeleteRule:="CASCADE")>  _
	Public Property TBL_TEAM_USER() As Global.System.Data.Linq.EntitySet(Of TBL_TEAM_USER)
		Get
			Return Me._TBL_TEAM_USER
		End Get
		Set
			Me._TBL_TEAM_USER.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="USER_ACCESSOR_ENUM_USERID_FK", Storage:="_TBL_USER_ACCESSOR_ENUM", ThisKey:="USERID", OtherKey:="USERID", DeleteRule:="CASCADE")>  _
	Public Property TBL_USER_ACCESSOR_ENUM() As Global.System.Data.Linq.EntitySet(Of TBL_USER_ACCESSOR_ENUM)
		Get
			Return Me._TBL_USER_ACCESSOR_ENUM
		End Get
		Set
			Me._TBL_USER_ACCESSOR_ENUM.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="USER_COLUMNACCESS_USERID_FK", Storage:="_CTL_USER_COLUMNACCESS", ThisKey:="USERID", OtherKey:="USERID", DeleteRule:="CASCADE")>  _
	Public Property CTL_USER_COLUMNACCESS() As Global.System.Data.Linq.EntitySet(Of CTL_USER_COLUMNACCESS)
		Get
			Return Me._CTL_USER_COLUMNACCESS
		End Get
		Set
			Me._CTL_USER_COLUMNACCESS.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="USER_DEFAULT_ACL_USERID_FK", Storage:="_TBL_USER_DEFAULT_ACL", ThisKey:="USERID", OtherKey:="USERID", DeleteRule:="CASCADE")>  _
	Public Property TBL_USER_DEFAULT_ACL() As Global.System.Data.Linq.EntitySet(Of TBL_USER_DEFAULT_ACL)
		Get
			Return Me._TBL_USER_DEFAULT_ACL
		End Get
		Set
			Me._TBL_USER_DEFAULT_ACL.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="USER_PERMISSION_USERID_FK", Storage:="_TBL_USER_PERMISSION", ThisKey:="USERID", OtherKey:="USERID", DeleteRule:="CASCADE")>  _
	Public Property TBL_USER_PERMISSION() As Global.System.Data.Linq.EntitySet(Of TBL_USER_PERMISSION)
		Get
			Return Me._TBL_USER_PERMISSION
		End Get
		Set
			Me._TBL_USER_PERMISSION.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="USER_ROLEID_FK", Storage:="_TBL_ROLE", ThisKey:="ROLEID", OtherKey:="ROLEID", IsForeignKey:=true)>  _
	Public Property TBL_ROLE() As TBL_ROLE
		Get
			Return Me._TBL_ROLE.Entity
		End Get
		Set
			Dim previousValue As TBL_ROLE = Me._TBL_ROLE.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_ROLE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_ROLE.Entity = Nothing
					previousValue.TBL_USER.Remove(Me)
				End If
				Me._TBL_ROLE.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_USER.Add(Me)
					Me._ROLEID = value.ROLEID
				Else
					Me._ROLEID = CType(Nothing,Global.System.Guid)
				End If
				Me.SendPropertyChanged("TBL_ROLE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="USER_USERID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="USERID", OtherKey:="ACCESSORID", IsForeignKey:=true)>  _
	Public Property TBL_ACCESSOR() As TBL_ACCESSOR
		Get
			Return Me._TBL_ACCESSOR.Entity
		End Get
		Set
			Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_ACCESSOR.Entity = Nothing
					previousValue.TBL_USER = Nothing
				End If
				Me._TBL_ACCESSOR.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_USER = Me
					Me._USERID = value.ACCESSORID
				Else
					Me._USERID = CType(Nothing,Global.System.Guid)
				End If
				Me.SendPropertyChanged("TBL_ACCESSOR")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="WF_INSTANCESTATE_USERID_FK", Storage:="_CTL_WF_INSTANCESTATE", ThisKey:="USERID", OtherKey:="USERID", DeleteRule:="CASCADE")>  _
	Public Property CTL_WF_INSTANCESTATE() As Global.System.Data.Linq.EntitySet(Of CTL_WF_INSTANCESTATE)
		Get
			Return Me._CTL_WF_INSTANCESTATE
		End Get
		Set
			Me._CTL_WF_INSTANCESTATE.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="WORKFLOW_ARCHIVE_USERID_FK", Storage:="_TBL_WORKFLOW_ARCHIVE", ThisKey:="USERID", OtherKey:="USERID", DeleteRule:="CASCADE")>  _
	Public Property TBL_WORKFLOW_ARCHIVE() As Global.System.Data.Linq.EntitySet(Of TBL_WORKFLOW_ARCHIVE)
		Get
			Return Me._TBL_WORKFLOW_ARCHIVE
		End Get
		Set
			Me._TBL_WORKFLOW_ARCHIVE.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="WORKFLOW_SUBSCRIPTION_USERID_FK", Storage:="_TBL_WORKFLOW_SUBSCRIPTION", ThisKey:="USERID", OtherKey:="USERID", DeleteRule:="CASCADE")>  _
	Public Property TBL_WORKFLOW_SUBSCRIPTION() As Global.System.Data.Linq.EntitySet(Of TBL_WORKFLOW_SUBSCRIPTION)
		Get
			Return Me._TBL_WORKFLOW_SUBSCRIPTION
		End Get
		Set
			Me._TBL_WORKFLOW_SUBSCRIPTION.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_CTL_ABL_SCHEDULEDFOR(ByVal entity As CTL_ABL_SCHEDULEDFOR)
		Me.SendPropertyChanging
		entity.TBL_USER = Me
	End Sub
	
	Private Sub detach_CTL_ABL_SCHEDULEDFOR(ByVal entity As CTL_ABL_SCHEDULEDFOR)
		Me.SendPropertyChanging
		entity.TBL_USER = Nothing
	End Sub
	
	Private Sub attach_TBL_AL_SCHEDULEDFOR(ByVal entity As TBL_AL_SCHEDULEDFOR)
		Me.SendPropertyChanging
		entity.TBL_USER = Me
	End Sub
	
	Private Sub detach_TBL_AL_SCHEDULEDFOR(ByVal entity As TBL_AL_SCHEDULEDFOR)
		Me.SendPropertyChanging
		entity.TBL_USER = Nothing
	End Sub
	
	Private Sub attach_TBL_AL_USERSETTING(ByVal entity As TBL_AL_USERSETTING)
		Me.SendPropertyChanging
		entity.TBL_USER = Me
	End Sub
	
	Private Sub detach_TBL_AL_USERSETTING(ByVal entity As TBL_AL_USERSETTING)
		Me.SendPropertyChanging
		entity.TBL_USER = Nothing
	End Sub
	
	Private Sub attach_TBL_CONTACT_SOURCE(ByVal entity As TBL_CONTACT_SOURCE)
		Me.SendPropertyChanging
		entity.TBL_USER = Me
	End Sub
	
	Private Sub detach_TBL_CONTACT_SOURCE(ByVal entity As TBL_CONTACT_SOURCE)
		Me.SendPropertyChanging
		entity.TBL_USER = Nothing
	End Sub
	
	Private Sub attach_TBL_LOGONHISTORY(ByVal entity As TBL_LOGONHISTORY)
		Me.SendPropertyChanging
		entity.TBL_USER = Me
	End Sub
	
	Private Sub detach_TBL_LOGONHISTORY(ByVal entity As TBL_LOGONHISTORY)
		Me.SendPropertyChanging
		entity.TBL_USER = Nothing
	End Sub
	
	Private Sub attach_TBL_PASSWORDHISTORY(ByVal entity As TBL_PASSWORDHISTORY)
		Me.SendPropertyChanging
		entity.TBL_USER = Me
	End Sub
	
	Private Sub detach_TBL_PASSWORDHISTORY(ByVal entity As TBL_PASSWORDHISTORY)
		Me.SendPropertyChanging
		entity.TBL_USER = Nothing
	End Sub
	
	Private Sub attach_TBL_STAGE_COLOR(ByVal entity As TBL_STAGE_COLOR)
		Me.SendPropertyChanging
		entity.TBL_USER = Me
	End Sub
	
	Private Sub detach_TBL_STAGE_COLOR(ByVal entity As TBL_STAGE_COLOR)
		Me.SendPropertyChanging
		entity.TBL_USER = Nothing
	End Sub
	
	Private Sub attach_TBL_TEAM_USER(ByVal entity As TBL_TEAM_USER)
		Me.SendPropertyChanging
		entity.TBL_USER = Me
	End Sub
	
	Private Sub detach_TBL_TEAM_USER(ByVal entity As TBL_TEAM_USER)
		Me.SendPropertyChanging
		entity.TBL_USER = Nothing
	End Sub
	
	Private Sub attach_TBL_USER_ACCESSOR_ENUM(ByVal entity As TBL_USER_ACCESSOR_ENUM)
		Me.SendPropertyChanging
		entity.TBL_USER = Me
	End Sub
	
	Private Sub detach_TBL_USER_ACCESSOR_ENUM(ByVal entity As TBL_USER_ACCESSOR_ENUM)
		Me.SendPropertyChanging
		entity.TBL_USER = Nothing
	End Sub
	
	Private Sub attach_CTL_USER_COLUMNACCESS(ByVal entity As CTL_USER_COLUMNACCESS)
		Me.SendPropertyChanging
		entity.TBL_USER = Me
	End Sub
	
	Private Sub detach_CTL_USER_COLUMNACCESS(ByVal entity As CTL_USER_COLUMNACCESS)
		Me.SendPropertyChanging
		entity.TBL_USER = Nothing
	End Sub
	
	Private Sub attach_TBL_USER_DEFAULT_ACL(ByVal entity As TBL_USER_DEFAULT_ACL)
		Me.SendPropertyChanging
		entity.TBL_USER = Me
	End Sub
	
	Private Sub detach_TBL_USER_DEFAULT_ACL(ByVal entity As TBL_USER_DEFAULT_ACL)
		Me.SendPropertyChanging
		entity.TBL_USER = Nothing
	End Sub
	
	Private Sub attach_TBL_USER_PERMISSION(ByVal entity As TBL_USER_PERMISSION)
		Me.SendPropertyChanging
		entity.TBL_USER = Me
	End Sub
	
	Private Sub detach_TBL_USER_PERMISSION(ByVal entity As TBL_USER_PERMISSION)
		Me.SendPropertyChanging
		entity.TBL_USER = Nothing
	End Sub
	
	Private Sub attach_CTL_WF_INSTANCESTATE(ByVal entity As CTL_WF_INSTANCESTATE)
		Me.SendPropertyChanging
		entity.TBL_USER = Me
	End Sub
	
	Private Sub detach_CTL_WF_INSTANCESTATE(ByVal entity As CTL_WF_INSTANCESTATE)
		Me.SendPropertyChanging
		entity.TBL_USER = Nothing
	End Sub
	
	Private Sub attach_TBL_WORKFLOW_ARCHIVE(ByVal entity As TBL_WORKFLOW_ARCHIVE)
		Me.SendPropertyChanging
		entity.TBL_USER = Me
	End Sub
	
	Private Sub detach_TBL_WORKFLOW_ARCHIVE(ByVal entity As TBL_WORKFLOW_ARCHIVE)
		Me.SendPropertyChanging
		entity.TBL_USER = Nothing
	End Sub
	
	Private Sub attach_TBL_WORKFLOW_SUBSCRIPTION(ByVal entity As TBL_WORKFLOW_SUBSCRIPTION)
		Me.SendPropertyChanging
		entity.TBL_USER = Me
	End Sub
	
	Private Sub detach_TBL_WORKFLOW_SUBSCRIPTION(ByVal entity As TBL_WORKFLOW_SUBSCRIPTION)
		Me.SendPropertyChanging
		entity.TBL_USER = Nothing
	End Sub
End Class
