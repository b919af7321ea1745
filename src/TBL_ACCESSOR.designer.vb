Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_ACCESSOR")>  _
Public Class TBL_ACCESSOR
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ACCESSORID As System.Guid
	
	Private _NAME As String
	
	Private _TYPENUM As Byte
	
	Private _STATUSNUM As Byte
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _EDITDATE As System.Nullable(Of Date)
	
	Private _CTL_ABL_CONNECTOR_ACCESSORCONFIG As EntitySet(Of CTL_ABL_CONNECTOR_ACCESSORCONFIG)
	
	Private _TBL_ACCESSOR_ACTIVITY As EntitySet(Of TBL_ACCESSOR_ACTIVITY)
	
	Private _CREATEUSER As EntityRef(Of TBL_ACCESSOR)
	
	Private _ACCESSOR As EntitySet(Of TBL_ACCESSOR)
	
	Private _TBL_ACCESSOR_DELEGATE As EntitySet(Of TBL_ACCESSOR_DELEGATE)
	
	Private _ACCESSOR_DELEGATE_GRANTTOACCESSORID_FK As EntitySet(Of TBL_ACCESSOR_DELEGATE)
	
	Private _EDITUSER As EntityRef(Of TBL_ACCESSOR)
	
	Private _ACCESSOR_EDITUSERID_FK As EntitySet(Of TBL_ACCESSOR)
	
	Private _TBL_ACCESSOR_PREFERENCE As EntitySet(Of TBL_ACCESSOR_PREFERENCE)
	
	Private _TBL_ACCESSOR_SETTING As EntitySet(Of TBL_ACCESSOR_SETTING)
	
	Private _TBL_ACTIVITY As EntitySet(Of TBL_ACTIVITY)
	
	Private _ACTIVITY_EDITUSERID_FK As EntitySet(Of TBL_ACTIVITY)
	
	Private _ACTIVITY_ORGANIZEUSERID_FK As EntitySet(Of TBL_ACTIVITY)
	
	Private _TBL_ACTIVITYSERIESITEM As EntitySet(Of TBL_ACTIVITYSERIESITEM)
	
	Private _TBL_COMPANY_ACL As EntitySet(Of TBL_COMPANY_ACL)
	
	Private _TBL_COMPANY As EntitySet(Of TBL_COMPANY)
	
	Private _COMPANY_EDITUSERID_FK As EntitySet(Of TBL_COMPANY)
	
	Private _COMPANY_MANAGEUSERID_FK As EntitySet(Of TBL_COMPANY)
	
	Private _TBL_CONTACT_ACL As EntitySet(Of TBL_CONTACT_ACL)
	
	Private _TBL_CONTACT As EntitySet(Of TBL_CONTACT)
	
	Private _CONTACT_EDITUSERID_FK As EntitySet(Of TBL_CONTACT)
	
	Private _CONTACT_MANAGEUSERID_FK As EntitySet(Of TBL_CONTACT)
	
	Private _TBL_GROUP_ACL As EntitySet(Of TBL_GROUP_ACL)
	
	Private _TBL_GROUP As EntitySet(Of TBL_GROUP)
	
	Private _GROUP_EDITUSERID_FK As EntitySet(Of TBL_GROUP)
	
	Private _GROUP_MANAGEUSERID_FK As EntitySet(Of TBL_GROUP)
	
	Private _TBL_HISTORY As EntitySet(Of TBL_HISTORY)
	
	Private _HISTORY_EDITUSERID_FK As EntitySet(Of TBL_HISTORY)
	
	Private _HISTORY_MANAGEUSERID_FK As EntitySet(Of TBL_HISTORY)
	
	Private _TBL_NOTE As EntitySet(Of TBL_NOTE)
	
	Private _NOTE_MANAGEUSERID_FK As EntitySet(Of TBL_NOTE)
	
	Private _TBL_OPPORTUNITY_ACL As EntitySet(Of TBL_OPPORTUNITY_ACL)
	
	Private _TBL_OPPORTUNITY As EntitySet(Of TBL_OPPORTUNITY)
	
	Private _OPPORTUNITY_EDITUSERID_FK As EntitySet(Of TBL_OPPORTUNITY)
	
	Private _OPPORTUNITY_MANAGEUSERID_FK As EntitySet(Of TBL_OPPORTUNITY)
	
	Private _TBL_RESOURCE As EntityRef(Of TBL_RESOURCE)
	
	Private _CTL_SYNCACCESSOR As EntityRef(Of CTL_SYNCACCESSOR)
	
	Private _TBL_SYNCCONTACT_ACL As EntitySet(Of TBL_SYNCCONTACT_ACL)
	
	Private _TBL_SYNCSET_ACCESSOR As EntitySet(Of TBL_SYNCSET_ACCESSOR)
	
	Private _TBL_SYSCOLUMN_ACL As EntitySet(Of TBL_SYSCOLUMN_ACL)
	
	Private _TBL_TEAM As EntityRef(Of TBL_TEAM)
	
	Private _TBL_USER_ACCESSOR_ENUM As EntitySet(Of TBL_USER_ACCESSOR_ENUM)
	
	Private _TBL_USER_DEFAULT_ACL As EntitySet(Of TBL_USER_DEFAULT_ACL)
	
	Private _TBL_USER As EntityRef(Of TBL_USER)
	
	Private _CTL_USERSESSION As EntitySet(Of CTL_USERSESSION)
	
	Private _TBL_WORKFLOWDEF_ACL As EntitySet(Of TBL_WORKFLOWDEF_ACL)
	
	Public Sub New()
		MyBase.New
		Me._CTL_ABL_CONNECTOR_ACCESSORCONFIG = New EntitySet(Of CTL_ABL_CONNECTOR_ACCESSORCONFIG)(AddressOf Me.attach_CTL_ABL_CONNECTOR_ACCESSORCONFIG, AddressOf Me.detach_CTL_ABL_CONNECTOR_ACCESSORCONFIG)
		Me._TBL_ACCESSOR_ACTIVITY = New EntitySet(Of TBL_ACCESSOR_ACTIVITY)(AddressOf Me.attach_TBL_ACCESSOR_ACTIVITY, AddressOf Me.detach_TBL_ACCESSOR_ACTIVITY)
		Me._CREATEUSER = New EntityRef(Of TBL_ACCESSOR)
		Me._ACCESSOR = New EntitySet(Of TBL_ACCESSOR)(AddressOf Me.attach_ACCESSOR, AddressOf Me.detach_ACCESSOR)
		Me._TBL_ACCESSOR_DELEGATE = New EntitySet(Of TBL_ACCESSOR_DELEGATE)(AddressOf Me.attach_TBL_ACCESSOR_DELEGATE, AddressOf Me.detach_TBL_ACCESSOR_DELEGATE)
		Me._ACCESSOR_DELEGATE_GRANTTOACCESSORID_FK = New EntitySet(Of TBL_ACCESSOR_DELEGATE)(AddressOf Me.attach_ACCESSOR_DELEGATE_GRANTTOACCESSORID_FK, AddressOf Me.detach_ACCESSOR_DELEGATE_GRANTTOACCESSORID_FK)
		Me._EDITUSER = New EntityRef(Of TBL_ACCESSOR)
		Me._ACCESSOR_EDITUSERID_FK = New EntitySet(Of TBL_ACCESSOR)(AddressOf Me.attach_ACCESSOR_EDITUSERID_FK, AddressOf Me.detach_ACCESSOR_EDITUSERID_FK)
		Me._TBL_ACCESSOR_PREFERENCE = New EntitySet(Of TBL_ACCESSOR_PREFERENCE)(AddressOf Me.attach_TBL_ACCESSOR_PREFERENCE, AddressOf Me.detach_TBL_ACCESSOR_PREFERENCE)
		Me._TBL_ACCESSOR_SETTING = New EntitySet(Of TBL_ACCESSOR_SETTING)(AddressOf Me.attach_TBL_ACCESSOR_SETTING, AddressOf Me.detach_TBL_ACCESSOR_SETTING)
		Me._TBL_ACTIVITY = New EntitySet(Of TBL_ACTIVITY)(AddressOf Me.attach_TBL_ACTIVITY, AddressOf Me.detach_TBL_ACTIVITY)
		Me._ACTIVITY_EDITUSERID_FK = New EntitySet(Of TBL_ACTIVITY)(AddressOf Me.attach_ACTIVITY_EDITUSERID_FK, AddressOf Me.detach_ACTIVITY_EDITUSERID_FK)
		Me._ACTIVITY_ORGANIZEUSERID_FK = New EntitySet(Of TBL_ACTIVITY)(AddressOf Me.attach_ACTIVITY_ORGANIZEUSERID_FK, AddressOf Me.detach_ACTIVITY_ORGANIZEUSERID_FK)
		Me._TBL_ACTIVITYSERIESITEM = New EntitySet(Of TBL_ACTIVITYSERIESITEM)(AddressOf Me.attach_TBL_ACTIVITYSERIESITEM, AddressOf Me.detach_TBL_ACTIVITYSERIESITEM)
		Me._TBL_COMPANY_ACL = New EntitySet(Of TBL_COMPANY_ACL)(AddressOf Me.attach_TBL_COMPANY_ACL, AddressOf Me.detach_TBL_COMPANY_ACL)
		Me._TBL_COMPANY = New EntitySet(Of TBL_COMPANY)(AddressOf Me.attach_TBL_COMPANY, AddressOf Me.detach_TBL_COMPANY)
		Me._COMPANY_EDITUSERID_FK = New EntitySet(Of TBL_COMPANY)(AddressOf Me.attach_COMPANY_EDITUSERID_FK, AddressOf Me.detach_COMPANY_EDITUSERID_FK)
		Me._COMPANY_MANAGEUSERID_FK = New EntitySet(Of TBL_COMPANY)(AddressOf Me.attach_COMPANY_MANAGEUSERID_FK, AddressOf Me.detach_COMPANY_MANAGEUSERID_FK)
		Me._TBL_CONTACT_ACL = New EntitySet(Of TBL_CONTACT_ACL)(AddressOf Me.attach_TBL_CONTACT_ACL, AddressOf Me.detach_TBL_CONTACT_ACL)
		Me._TBL_CONTACT = New EntitySet(Of TBL_CONTACT)(AddressOf Me.attach_TBL_CONTACT, AddressOf Me.detach_TBL_CONTACT)
		Me._CONTACT_EDITUSERID_FK = New EntitySet(Of TBL_CONTACT)(AddressOf Me.attach_CONTACT_EDITUSERID_FK, AddressOf Me.detach_CONTACT_EDITUSERID_FK)
		Me._CONTACT_MANAGEUSERID_FK = New EntitySet(Of TBL_CONTACT)(AddressOf Me.attach_CONTACT_MANAGEUSERID_FK, AddressOf Me.detach_CONTACT_MANAGEUSERID_FK)
		Me._TBL_GROUP_ACL = New EntitySet(Of TBL_GROUP_ACL)(AddressOf Me.attach_TBL_GROUP_ACL, AddressOf Me.detach_TBL_GROUP_ACL)
		Me._TBL_GROUP = New EntitySet(Of TBL_GROUP)(AddressOf Me.attach_TBL_GROUP, AddressOf Me.detach_TBL_GROUP)
		Me._GROUP_EDITUSERID_FK = New EntitySet(Of TBL_GROUP)(AddressOf Me.attach_GROUP_EDITUSERID_FK, AddressOf Me.detach_GROUP_EDITUSERID_FK)
		Me._GROUP_MANAGEUSERID_FK = New EntitySet(Of TBL_GROUP)(AddressOf Me.attach_GROUP_MANAGEUSERID_FK, AddressOf Me.detach_GROUP_MANAGEUSERID_FK)
		Me._TBL_HISTORY = New EntitySet(Of TBL_HISTORY)(AddressOf Me.attach_TBL_HISTORY, AddressOf Me.detach_TBL_HISTORY)
		Me._HISTORY_EDITUSERID_FK = New EntitySet(Of TBL_HISTORY)(AddressOf Me.attach_HISTORY_EDITUSERID_FK, AddressOf Me.detach_HISTORY_EDITUSERID_FK)
		Me._HISTORY_MANAGEUSERID_FK = New EntitySet(Of TBL_HISTORY)(AddressOf Me.attach_HISTORY_MANAGEUSERID_FK, AddressOf Me.detach_HISTORY_MANAGEUSERID_FK)
		Me._TBL_NOTE = New EntitySet(Of TBL_NOTE)(AddressOf Me.attach_TBL_NOTE, AddressOf Me.detach_TBL_NOTE)
		Me._NOTE_MANAGEUSERID_FK = New EntitySet(Of TBL_NOTE)(AddressOf Me.attach_NOTE_MANAGEUSERID_FK, AddressOf Me.detach_NOTE_MANAGEUSERID_FK)
		Me._TBL_OPPORTUNITY_ACL = New EntitySet(Of TBL_OPPORTUNITY_ACL)(AddressOf Me.attach_TBL_OPPORTUNITY_ACL, AddressOf Me.detach_TBL_OPPORTUNITY_ACL)
		Me._TBL_OPPORTUNITY = New EntitySet(Of TBL_OPPORTUNITY)(AddressOf Me.attach_TBL_OPPORTUNITY, AddressOf Me.detach_TBL_OPPORTUNITY)
		Me._OPPORTUNITY_EDITUSERID_FK = New EntitySet(Of TBL_OPPORTUNITY)(AddressOf Me.attach_OPPORTUNITY_EDITUSERID_FK, AddressOf Me.detach_OPPORTUNITY_EDITUSERID_FK)
		Me._OPPORTUNITY_MANAGEUSERID_FK = New EntitySet(Of TBL_OPPORTUNITY)(AddressOf Me.attach_OPPORTUNITY_MANAGEUSERID_FK, AddressOf Me.detach_OPPORTUNITY_MANAGEUSERID_FK)
		Me._TBL_RESOURCE = New EntityRef(Of TBL_RESOURCE)
		Me._CTL_SYNCACCESSOR = New EntityRef(Of CTL_SYNCACCESSOR)
		Me._TBL_SYNCCONTACT_ACL = New EntitySet(Of TBL_SYNCCONTACT_ACL)(AddressOf Me.attach_TBL_SYNCCONTACT_ACL, AddressOf Me.detach_TBL_SYNCCONTACT_ACL)
		Me._TBL_SYNCSET_ACCESSOR = New EntitySet(Of TBL_SYNCSET_ACCESSOR)(AddressOf Me.attach_TBL_SYNCSET_ACCESSOR, AddressOf Me.detach_TBL_SYNCSET_ACCESSOR)
		Me._TBL_SYSCOLUMN_ACL = New EntitySet(Of TBL_SYSCOLUMN_ACL)(AddressOf Me.attach_TBL_SYSCOLUMN_ACL, AddressOf Me.detach_TBL_SYSCOLUMN_ACL)
		Me._TBL_TEAM = New EntityRef(Of TBL_TEAM)
		Me._TBL_USER_ACCESSOR_ENUM = New EntitySet(Of TBL_USER_ACCESSOR_ENUM)(AddressOf Me.attach_TBL_USER_ACCESSOR_ENUM, AddressOf Me.detach_TBL_USER_ACCESSOR_ENUM)
		Me._TBL_USER_DEFAULT_ACL = New EntitySet(Of TBL_USER_DEFAULT_ACL)(AddressOf Me.attach_TBL_USER_DEFAULT_ACL, AddressOf Me.detach_TBL_USER_DEFAULT_ACL)
		Me._TBL_USER = New EntityRef(Of TBL_USER)
		Me._CTL_USERSESSION = New EntitySet(Of CTL_USERSESSION)(AddressOf Me.attach_CTL_USERSESSION, AddressOf Me.detach_CTL_USERSESSION)
		Me._TBL_WORKFLOWDEF_ACL = New EntitySet(Of TBL_WORKFLOWDEF_ACL)(AddressOf Me.attach_TBL_WORKFLOWDEF_ACL, AddressOf Me.detach_TBL_WORKFLOWDEF_ACL)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ACCESSORID() As System.Guid
		Get
			Return Me._ACCESSORID
		End Get
		Set
			If ((Me._ACCESSORID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ACCESSORID = value
				Me.SendPropertyChanged("ACCESSORID")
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
				Me.SendPropertyChanging
				Me._NAME = value
				Me.SendPropertyChanged("NAME")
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
				Me.SendPropertyChanging
				Me._TYPENUM = value
				Me.SendPropertyChanged("TYPENUM")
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
				Me.SendPropertyChanging
				Me._STATUSNUM = value
				Me.SendPropertyChanged("STATUSNUM")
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
				If Me._CREATEUSER.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._CREATEUSERID = value
				Me.SendPropertyChanged("CREATEUSERID")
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
				Me.SendPropertyChanging
				Me._CREATEDATE = value
				Me.SendPropertyChanged("CREATEDATE")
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
				If Me._EDITUSER.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._EDITUSERID = value
				Me.SendPropertyChanged("EDITUSERID")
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
				Me.SendPropertyChanging
				Me._EDITDATE = value
				Me.SendPropertyChanged("EDITDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_CONNECTOR_ACCESSORCONFIG_ACCESSORID_FK", Storage:="_CTL_ABL_CONNECTOR_ACCESSORCONFIG", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", DeleteRule:="CASCADE")>  _
	Public Property CTL_ABL_CONNECTOR_ACCESSORCONFIG() As EntitySet(Of CTL_ABL_CONNECTOR_ACCESSORCONFIG)
		Get
			Return Me._CTL_ABL_CONNECTOR_ACCESSORCONFIG
		End Get
		Set
			Me._CTL_ABL_CONNECTOR_ACCESSORCONFIG.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_ACTIVITY_ACCESSORID_FK", Storage:="_TBL_ACCESSOR_ACTIVITY", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_ACCESSOR_ACTIVITY() As EntitySet(Of TBL_ACCESSOR_ACTIVITY)
		Get
			Return Me._TBL_ACCESSOR_ACTIVITY
		End Get
		Set
			Me._TBL_ACCESSOR_ACTIVITY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_CREATEUSERID_FK", Storage:="_CREATEUSER", ThisKey:="CREATEUSERID", OtherKey:="ACCESSORID", IsForeignKey:=true)>  _
	Public Property CREATEUSER() As TBL_ACCESSOR
		Get
			Return Me._CREATEUSER.Entity
		End Get
		Set
			Dim previousValue As TBL_ACCESSOR = Me._CREATEUSER.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CREATEUSER.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._CREATEUSER.Entity = Nothing
					previousValue.ACCESSOR.Remove(Me)
				End If
				Me._CREATEUSER.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.ACCESSOR.Add(Me)
					Me._CREATEUSERID = value.ACCESSORID
				Else
					Me._CREATEUSERID = CType(Nothing,Guid)
				End If
				Me.SendPropertyChanged("CREATEUSER")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_CREATEUSERID_FK", Storage:="_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="CREATEUSERID", DeleteRule:="NO ACTION")>  _
	Public Property ACCESSOR() As EntitySet(Of TBL_ACCESSOR)
		Get
			Return Me._ACCESSOR
		End Get
		Set
			Me._ACCESSOR.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_DELEGATE_ACCESSORID_FK", Storage:="_TBL_ACCESSOR_DELEGATE", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", DeleteRule:="CASCADE")>  _
	Public Property TBL_ACCESSOR_DELEGATE() As EntitySet(Of TBL_ACCESSOR_DELEGATE)
		Get
			Return Me._TBL_ACCESSOR_DELEGATE
		End Get
		Set
			Me._TBL_ACCESSOR_DELEGATE.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_DELEGATE_GRANTTOACCESSORID_FK", Storage:="_ACCESSOR_DELEGATE_GRANTTOACCESSORID_FK", ThisKey:="ACCESSORID", OtherKey:="GRANTTOACCESSORID", DeleteRule:="NO ACTION")>  _
	Public Property ACCESSOR_DELEGATE_GRANTTOACCESSORID_FK() As EntitySet(Of TBL_ACCESSOR_DELEGATE)
		Get
			Return Me._ACCESSOR_DELEGATE_GRANTTOACCESSORID_FK
		End Get
		Set
			Me._ACCESSOR_DELEGATE_GRANTTOACCESSORID_FK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_EDITUSERID_FK", Storage:="_EDITUSER", ThisKey:="EDITUSERID", OtherKey:="ACCESSORID", IsForeignKey:=true)>  _
	Public Property EDITUSER() As TBL_ACCESSOR
		Get
			Return Me._EDITUSER.Entity
		End Get
		Set
			Dim previousValue As TBL_ACCESSOR = Me._EDITUSER.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._EDITUSER.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._EDITUSER.Entity = Nothing
					previousValue.ACCESSOR_EDITUSERID_FK.Remove(Me)
				End If
				Me._EDITUSER.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.ACCESSOR_EDITUSERID_FK.Add(Me)
					Me._EDITUSERID = value.ACCESSORID
				Else
					Me._EDITUSERID = CType(Nothing,Nullable(Of Guid))
				End If
				Me.SendPropertyChanged("EDITUSER")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_EDITUSERID_FK", Storage:="_ACCESSOR_EDITUSERID_FK", ThisKey:="ACCESSORID", OtherKey:="EDITUSERID", DeleteRule:="NO ACTION")>  _
	Public Property ACCESSOR_EDITUSERID_FK() As EntitySet(Of TBL_ACCESSOR)
		Get
			Return Me._ACCESSOR_EDITUSERID_FK
		End Get
		Set
			Me._ACCESSOR_EDITUSERID_FK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_PREFERENCE_ACCESSORID_FK", Storage:="_TBL_ACCESSOR_PREFERENCE", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", DeleteRule:="CASCADE")>  _
	Public Property TBL_ACCESSOR_PREFERENCE() As EntitySet(Of TBL_ACCESSOR_PREFERENCE)
		Get
			Return Me._TBL_ACCESSOR_PREFERENCE
		End Get
		Set
			Me._TBL_ACCESSOR_PREFERENCE.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_SETTING_ACCESSORID_FK", Storage:="_TBL_ACCESSOR_SETTING", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", DeleteRule:="CASCADE")>  _
	Public Property TBL_ACCESSOR_SETTING() As EntitySet(Of TBL_ACCESSOR_SETTING)
		Get
			Return Me._TBL_ACCESSOR_SETTING
		End Get
		Set
			Me._TBL_ACCESSOR_SETTING.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITY_CREATEUSERID_FK", Storage:="_TBL_ACTIVITY", ThisKey:="ACCESSORID", OtherKey:="CREATEUSERID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_ACTIVITY() As EntitySet(Of TBL_ACTIVITY)
		Get
			Return Me._TBL_ACTIVITY
		End Get
		Set
			Me._TBL_ACTIVITY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITY_EDITUSERID_FK", Storage:="_ACTIVITY_EDITUSERID_FK", ThisKey:="ACCESSORID", OtherKey:="EDITUSERID", DeleteRule:="NO ACTION")>  _
	Public Property ACTIVITY_EDITUSERID_FK() As EntitySet(Of TBL_ACTIVITY)
		Get
			Return Me._ACTIVITY_EDITUSERID_FK
		End Get
		Set
			Me._ACTIVITY_EDITUSERID_FK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITY_ORGANIZEUSERID_FK", Storage:="_ACTIVITY_ORGANIZEUSERID_FK", ThisKey:="ACCESSORID", OtherKey:="ORGANIZEUSERID", DeleteRule:="NO ACTION")>  _
	Public Property ACTIVITY_ORGANIZEUSERID_FK() As EntitySet(Of TBL_ACTIVITY)
		Get
			Return Me._ACTIVITY_ORGANIZEUSERID_FK
		End Get
		Set
			Me._ACTIVITY_ORGANIZEUSERID_FK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITYSERIESITEM_ORGANIZEUSERID_FK", Storage:="_TBL_ACTIVITYSERIESITEM", ThisKey:="ACCESSORID", OtherKey:="ORGANIZEUSERID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_ACTIVITYSERIESITEM() As EntitySet(Of TBL_ACTIVITYSERIESITEM)
		Get
			Return Me._TBL_ACTIVITYSERIESITEM
		End Get
		Set
			Me._TBL_ACTIVITYSERIESITEM.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_ACL_ACCESSORID_FK", Storage:="_TBL_COMPANY_ACL", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", DeleteRule:="CASCADE")>  _
	Public Property TBL_COMPANY_ACL() As EntitySet(Of TBL_COMPANY_ACL)
		Get
			Return Me._TBL_COMPANY_ACL
		End Get
		Set
			Me._TBL_COMPANY_ACL.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_CREATEUSERID_FK", Storage:="_TBL_COMPANY", ThisKey:="ACCESSORID", OtherKey:="CREATEUSERID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_COMPANY() As EntitySet(Of TBL_COMPANY)
		Get
			Return Me._TBL_COMPANY
		End Get
		Set
			Me._TBL_COMPANY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_EDITUSERID_FK", Storage:="_COMPANY_EDITUSERID_FK", ThisKey:="ACCESSORID", OtherKey:="EDITUSERID", DeleteRule:="NO ACTION")>  _
	Public Property COMPANY_EDITUSERID_FK() As EntitySet(Of TBL_COMPANY)
		Get
			Return Me._COMPANY_EDITUSERID_FK
		End Get
		Set
			Me._COMPANY_EDITUSERID_FK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_MANAGEUSERID_FK", Storage:="_COMPANY_MANAGEUSERID_FK", ThisKey:="ACCESSORID", OtherKey:="MANAGEUSERID", DeleteRule:="NO ACTION")>  _
	Public Property COMPANY_MANAGEUSERID_FK() As EntitySet(Of TBL_COMPANY)
		Get
			Return Me._COMPANY_MANAGEUSERID_FK
		End Get
		Set
			Me._COMPANY_MANAGEUSERID_FK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_ACL_ACCESSORID_FK", Storage:="_TBL_CONTACT_ACL", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", DeleteRule:="CASCADE")>  _
	Public Property TBL_CONTACT_ACL() As EntitySet(Of TBL_CONTACT_ACL)
		Get
			Return Me._TBL_CONTACT_ACL
		End Get
		Set
			Me._TBL_CONTACT_ACL.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_CREATEUSERID_FK", Storage:="_TBL_CONTACT", ThisKey:="ACCESSORID", OtherKey:="CREATEUSERID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_CONTACT() As EntitySet(Of TBL_CONTACT)
		Get
			Return Me._TBL_CONTACT
		End Get
		Set
			Me._TBL_CONTACT.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_EDITUSERID_FK", Storage:="_CONTACT_EDITUSERID_FK", ThisKey:="ACCESSORID", OtherKey:="EDITUSERID", DeleteRule:="NO ACTION")>  _
	Public Property CONTACT_EDITUSERID_FK() As EntitySet(Of TBL_CONTACT)
		Get
			Return Me._CONTACT_EDITUSERID_FK
		End Get
		Set
			Me._CONTACT_EDITUSERID_FK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_MANAGEUSERID_FK", Storage:="_CONTACT_MANAGEUSERID_FK", ThisKey:="ACCESSORID", OtherKey:="MANAGEUSERID", DeleteRule:="NO ACTION")>  _
	Public Property CONTACT_MANAGEUSERID_FK() As EntitySet(Of TBL_CONTACT)
		Get
			Return Me._CONTACT_MANAGEUSERID_FK
		End Get
		Set
			Me._CONTACT_MANAGEUSERID_FK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_ACL_ACCESSORID_FK", Storage:="_TBL_GROUP_ACL", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", DeleteRule:="CASCADE")>  _
	Public Property TBL_GROUP_ACL() As EntitySet(Of TBL_GROUP_ACL)
		Get
			Return Me._TBL_GROUP_ACL
		End Get
		Set
			Me._TBL_GROUP_ACL.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_CREATEUSERID_FK", Storage:="_TBL_GROUP", ThisKey:="ACCESSORID", OtherKey:="CREATEUSERID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_GROUP() As EntitySet(Of TBL_GROUP)
		Get
			Return Me._TBL_GROUP
		End Get
		Set
			Me._TBL_GROUP.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_EDITUSERID_FK", Storage:="_GROUP_EDITUSERID_FK", ThisKey:="ACCESSORID", OtherKey:="EDITUSERID", DeleteRule:="NO ACTION")>  _
	Public Property GROUP_EDITUSERID_FK() As EntitySet(Of TBL_GROUP)
		Get
			Return Me._GROUP_EDITUSERID_FK
		End Get
		Set
			Me._GROUP_EDITUSERID_FK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_MANAGEUSERID_FK", Storage:="_GROUP_MANAGEUSERID_FK", ThisKey:="ACCESSORID", OtherKey:="MANAGEUSERID", DeleteRule:="NO ACTION")>  _
	Public Property GROUP_MANAGEUSERID_FK() As EntitySet(Of TBL_GROUP)
		Get
			Return Me._GROUP_MANAGEUSERID_FK
		End Get
		Set
			Me._GROUP_MANAGEUSERID_FK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="HISTORY_CREATEUSERID_FK", Storage:="_TBL_HISTORY", ThisKey:="ACCESSORID", OtherKey:="CREATEUSERID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_HISTORY() As EntitySet(Of TBL_HISTORY)
		Get
			Return Me._TBL_HISTORY
		End Get
		Set
			Me._TBL_HISTORY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="HISTORY_EDITUSERID_FK", Storage:="_HISTORY_EDITUSERID_FK", ThisKey:="ACCESSORID", OtherKey:="EDITUSERID", DeleteRule:="NO ACTION")>  _
	Public Property HISTORY_EDITUSERID_FK() As EntitySet(Of TBL_HISTORY)
		Get
			Return Me._HISTORY_EDITUSERID_FK
		End Get
		Set
			Me._HISTORY_EDITUSERID_FK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="HISTORY_MANAGEUSERID_FK", Storage:="_HISTORY_MANAGEUSERID_FK", ThisKey:="ACCESSORID", OtherKey:="MANAGEUSERID", DeleteRule:="NO ACTION")>  _
	Public Property HISTORY_MANAGEUSERID_FK() As EntitySet(Of TBL_HISTORY)
		Get
			Return Me._HISTORY_MANAGEUSERID_FK
		End Get
		Set
			Me._HISTORY_MANAGEUSERID_FK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="NOTE_CREATEUSERID_FK", Storage:="_TBL_NOTE", ThisKey:="ACCESSORID", OtherKey:="CREATEUSERID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_NOTE() As EntitySet(Of TBL_NOTE)
		Get
			Return Me._TBL_NOTE
		End Get
		Set
			Me._TBL_NOTE.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="NOTE_MANAGEUSERID_FK", Storage:="_NOTE_MANAGEUSERID_FK", ThisKey:="ACCESSORID", OtherKey:="MANAGEUSERID", DeleteRule:="NO ACTION")>  _
	Public Property NOTE_MANAGEUSERID_FK() As EntitySet(Of TBL_NOTE)
		Get
			Return Me._NOTE_MANAGEUSERID_FK
		End Get
		Set
			Me._NOTE_MANAGEUSERID_FK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_ACL_ACCESSORID_FK", Storage:="_TBL_OPPORTUNITY_ACL", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", DeleteRule:="CASCADE")>  _
	Public Property TBL_OPPORTUNITY_ACL() As EntitySet(Of TBL_OPPORTUNITY_ACL)
		Get
			Return Me._TBL_OPPORTUNITY_ACL
		End Get
		Set
			Me._TBL_OPPORTUNITY_ACL.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_CREATEUSERID_FK", Storage:="_TBL_OPPORTUNITY", ThisKey:="ACCESSORID", OtherKey:="CREATEUSERID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_OPPORTUNITY() As EntitySet(Of TBL_OPPORTUNITY)
		Get
			Return Me._TBL_OPPORTUNITY
		End Get
		Set
			Me._TBL_OPPORTUNITY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_EDITUSERID_FK", Storage:="_OPPORTUNITY_EDITUSERID_FK", ThisKey:="ACCESSORID", OtherKey:="EDITUSERID", DeleteRule:="NO ACTION")>  _
	Public Property OPPORTUNITY_EDITUSERID_FK() As EntitySet(Of TBL_OPPORTUNITY)
		Get
			Return Me._OPPORTUNITY_EDITUSERID_FK
		End Get
		Set
			Me._OPPORTUNITY_EDITUSERID_FK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_MANAGEUSERID_FK", Storage:="_OPPORTUNITY_MANAGEUSERID_FK", ThisKey:="ACCESSORID", OtherKey:="MANAGEUSERID", DeleteRule:="NO ACTION")>  _
	Public Property OPPORTUNITY_MANAGEUSERID_FK() As EntitySet(Of TBL_OPPORTUNITY)
		Get
			Return Me._OPPORTUNITY_MANAGEUSERID_FK
		End Get
		Set
			Me._OPPORTUNITY_MANAGEUSERID_FK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="RESOURCE_RESOURCEID_FK", Storage:="_TBL_RESOURCE", ThisKey:="ACCESSORID", OtherKey:="RESOURCEID", IsUnique:=true, IsForeignKey:=false, DeleteRule:="NO ACTION")>  _
	Public Property TBL_RESOURCE() As TBL_RESOURCE
		Get
			Return Me._TBL_RESOURCE.Entity
		End Get
		Set
			Dim previousValue As TBL_RESOURCE = Me._TBL_RESOURCE.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_RESOURCE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_RESOURCE.Entity = Nothing
					previousValue.TBL_ACCESSOR = Nothing
				End If
				Me._TBL_RESOURCE.Entity = value
				If (Object.Equals(value, Nothing) = false) Then
					value.TBL_ACCESSOR = Me
				End If
				Me.SendPropertyChanged("TBL_RESOURCE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCACCESSOR_ACCESSORID_FK", Storage:="_CTL_SYNCACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", IsUnique:=true, IsForeignKey:=false, DeleteRule:="CASCADE")>  _
	Public Property CTL_SYNCACCESSOR() As CTL_SYNCACCESSOR
		Get
			Return Me._CTL_SYNCACCESSOR.Entity
		End Get
		Set
			Dim previousValue As CTL_SYNCACCESSOR = Me._CTL_SYNCACCESSOR.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_SYNCACCESSOR.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._CTL_SYNCACCESSOR.Entity = Nothing
					previousValue.TBL_ACCESSOR = Nothing
				End If
				Me._CTL_SYNCACCESSOR.Entity = value
				If (Object.Equals(value, Nothing) = false) Then
					value.TBL_ACCESSOR = Me
				End If
				Me.SendPropertyChanged("CTL_SYNCACCESSOR")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCCONTACT_ACL_ACCESSORID_FK", Storage:="_TBL_SYNCCONTACT_ACL", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", DeleteRule:="CASCADE")>  _
	Public Property TBL_SYNCCONTACT_ACL() As EntitySet(Of TBL_SYNCCONTACT_ACL)
		Get
			Return Me._TBL_SYNCCONTACT_ACL
		End Get
		Set
			Me._TBL_SYNCCONTACT_ACL.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCSET_ACCESSOR_ACCESSORID_FK", Storage:="_TBL_SYNCSET_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", DeleteRule:="CASCADE")>  _
	Public Property TBL_SYNCSET_ACCESSOR() As EntitySet(Of TBL_SYNCSET_ACCESSOR)
		Get
			Return Me._TBL_SYNCSET_ACCESSOR
		End Get
		Set
			Me._TBL_SYNCSET_ACCESSOR.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSCOLUMN_ACL_ACCESSORID_FK", Storage:="_TBL_SYSCOLUMN_ACL", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", DeleteRule:="CASCADE")>  _
	Public Property TBL_SYSCOLUMN_ACL() As EntitySet(Of TBL_SYSCOLUMN_ACL)
		Get
			Return Me._TBL_SYSCOLUMN_ACL
		End Get
		Set
			Me._TBL_SYSCOLUMN_ACL.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="TEAM_TEAMID_FK", Storage:="_TBL_TEAM", ThisKey:="ACCESSORID", OtherKey:="TEAMID", IsUnique:=true, IsForeignKey:=false, DeleteRule:="NO ACTION")>  _
	Public Property TBL_TEAM() As TBL_TEAM
		Get
			Return Me._TBL_TEAM.Entity
		End Get
		Set
			Dim previousValue As TBL_TEAM = Me._TBL_TEAM.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_TEAM.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_TEAM.Entity = Nothing
					previousValue.TBL_ACCESSOR = Nothing
				End If
				Me._TBL_TEAM.Entity = value
				If (Object.Equals(value, Nothing) = false) Then
					value.TBL_ACCESSOR = Me
				End If
				Me.SendPropertyChanged("TBL_TEAM")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="USER_ACCESSOR_ENUM_ACCESSORID_FK", Storage:="_TBL_USER_ACCESSOR_ENUM", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", DeleteRule:="CASCADE")>  _
	Public Property TBL_USER_ACCESSOR_ENUM() As EntitySet(Of TBL_USER_ACCESSOR_ENUM)
		Get
			Return Me._TBL_USER_ACCESSOR_ENUM
		End Get
		Set
			Me._TBL_USER_ACCESSOR_ENUM.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="USER_DEFAULT_ACL_ACCESSORID_FK", Storage:="_TBL_USER_DEFAULT_ACL", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", DeleteRule:="CASCADE")>  _
	Public Property TBL_USER_DEFAULT_ACL() As EntitySet(Of TBL_USER_DEFAULT_ACL)
		Get
			Return Me._TBL_USER_DEFAULT_ACL
		End Get
		Set
			Me._TBL_USER_DEFAULT_ACL.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="USER_USERID_FK", Storage:="_TBL_USER", ThisKey:="ACCESSORID", OtherKey:="USERID", IsUnique:=true, IsForeignKey:=false, DeleteRule:="NO ACTION")>  _
	Public Property TBL_USER() As TBL_USER
		Get
			Return Me._TBL_USER.Entity
		End Get
		Set
			Dim previousValue As TBL_USER = Me._TBL_USER.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_USER.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_USER.Entity = Nothing
					previousValue.TBL_ACCESSOR = Nothing
				End If
				Me._TBL_USER.Entity = value
				If (Object.Equals(value, Nothing) = false) Then
					value.TBL_ACCESSOR = Me
				End If
				Me.SendPropertyChanged("TBL_USER")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="USERSESSION_ACCESSORID_FK", Storage:="_CTL_USERSESSION", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", DeleteRule:="CASCADE")>  _
	Public Property CTL_USERSESSION() As EntitySet(Of CTL_USERSESSION)
		Get
			Return Me._CTL_USERSESSION
		End Get
		Set
			Me._CTL_USERSESSION.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="WORKFLOWDEF_ACL_ACCESSORID_FK", Storage:="_TBL_WORKFLOWDEF_ACL", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", DeleteRule:="CASCADE")>  _
	Public Property TBL_WORKFLOWDEF_ACL() As EntitySet(Of TBL_WORKFLOWDEF_ACL)
		Get
			Return Me._TBL_WORKFLOWDEF_ACL
		End Get
		Set
			Me._TBL_WORKFLOWDEF_ACL.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_CTL_ABL_CONNECTOR_ACCESSORCONFIG(ByVal entity As CTL_ABL_CONNECTOR_ACCESSORCONFIG)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_CTL_ABL_CONNECTOR_ACCESSORCONFIG(ByVal entity As CTL_ABL_CONNECTOR_ACCESSORCONFIG)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_TBL_ACCESSOR_ACTIVITY(ByVal entity As TBL_ACCESSOR_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_ACCESSOR_ACTIVITY(ByVal entity As TBL_ACCESSOR_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_ACCESSOR(ByVal entity As TBL_ACCESSOR)
		Me.SendPropertyChanging
		entity.CREATEUSER = Me
	End Sub
	
	Private Sub detach_ACCESSOR(ByVal entity As TBL_ACCESSOR)
		Me.SendPropertyChanging
		entity.CREATEUSER = Nothing
	End Sub
	
	Private Sub attach_TBL_ACCESSOR_DELEGATE(ByVal entity As TBL_ACCESSOR_DELEGATE)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_ACCESSOR_DELEGATE(ByVal entity As TBL_ACCESSOR_DELEGATE)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_ACCESSOR_DELEGATE_GRANTTOACCESSORID_FK(ByVal entity As TBL_ACCESSOR_DELEGATE)
		Me.SendPropertyChanging
		entity.GRANTTOACCESSOR = Me
	End Sub
	
	Private Sub detach_ACCESSOR_DELEGATE_GRANTTOACCESSORID_FK(ByVal entity As TBL_ACCESSOR_DELEGATE)
		Me.SendPropertyChanging
		entity.GRANTTOACCESSOR = Nothing
	End Sub
	
	Private Sub attach_ACCESSOR_EDITUSERID_FK(ByVal entity As TBL_ACCESSOR)
		Me.SendPropertyChanging
		entity.EDITUSER = Me
	End Sub
	
	Private Sub detach_ACCESSOR_EDITUSERID_FK(ByVal entity As TBL_ACCESSOR)
		Me.SendPropertyChanging
		entity.EDITUSER = Nothing
	End Sub
	
	Private Sub attach_TBL_ACCESSOR_PREFERENCE(ByVal entity As TBL_ACCESSOR_PREFERENCE)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_ACCESSOR_PREFERENCE(ByVal entity As TBL_ACCESSOR_PREFERENCE)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_TBL_ACCESSOR_SETTING(ByVal entity As TBL_ACCESSOR_SETTING)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_ACCESSOR_SETTING(ByVal entity As TBL_ACCESSOR_SETTING)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_TBL_ACTIVITY(ByVal entity As TBL_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_ACTIVITY(ByVal entity As TBL_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_ACTIVITY_EDITUSERID_FK(ByVal entity As TBL_ACTIVITY)
		Me.SendPropertyChanging
		entity.EDITUSER = Me
	End Sub
	
	Private Sub detach_ACTIVITY_EDITUSERID_FK(ByVal entity As TBL_ACTIVITY)
		Me.SendPropertyChanging
		entity.EDITUSER = Nothing
	End Sub
	
	Private Sub attach_ACTIVITY_ORGANIZEUSERID_FK(ByVal entity As TBL_ACTIVITY)
		Me.SendPropertyChanging
		entity.ORGANIZEUSER = Me
	End Sub
	
	Private Sub detach_ACTIVITY_ORGANIZEUSERID_FK(ByVal entity As TBL_ACTIVITY)
		Me.SendPropertyChanging
		entity.ORGANIZEUSER = Nothing
	End Sub
	
	Private Sub attach_TBL_ACTIVITYSERIESITEM(ByVal entity As TBL_ACTIVITYSERIESITEM)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_ACTIVITYSERIESITEM(ByVal entity As TBL_ACTIVITYSERIESITEM)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_TBL_COMPANY_ACL(ByVal entity As TBL_COMPANY_ACL)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_COMPANY_ACL(ByVal entity As TBL_COMPANY_ACL)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_TBL_COMPANY(ByVal entity As TBL_COMPANY)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_COMPANY(ByVal entity As TBL_COMPANY)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_COMPANY_EDITUSERID_FK(ByVal entity As TBL_COMPANY)
		Me.SendPropertyChanging
		entity.EDITUSER = Me
	End Sub
	
	Private Sub detach_COMPANY_EDITUSERID_FK(ByVal entity As TBL_COMPANY)
		Me.SendPropertyChanging
		entity.EDITUSER = Nothing
	End Sub
	
	Private Sub attach_COMPANY_MANAGEUSERID_FK(ByVal entity As TBL_COMPANY)
		Me.SendPropertyChanging
		entity.MANAGEUSER = Me
	End Sub
	
	Private Sub detach_COMPANY_MANAGEUSERID_FK(ByVal entity As TBL_COMPANY)
		Me.SendPropertyChanging
		entity.MANAGEUSER = Nothing
	End Sub
	
	Private Sub attach_TBL_CONTACT_ACL(ByVal entity As TBL_CONTACT_ACL)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_CONTACT_ACL(ByVal entity As TBL_CONTACT_ACL)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_TBL_CONTACT(ByVal entity As TBL_CONTACT)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_CONTACT(ByVal entity As TBL_CONTACT)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_CONTACT_EDITUSERID_FK(ByVal entity As TBL_CONTACT)
		Me.SendPropertyChanging
		entity.EDITUSER = Me
	End Sub
	
	Private Sub detach_CONTACT_EDITUSERID_FK(ByVal entity As TBL_CONTACT)
		Me.SendPropertyChanging
		entity.EDITUSER = Nothing
	End Sub
	
	Private Sub attach_CONTACT_MANAGEUSERID_FK(ByVal entity As TBL_CONTACT)
		Me.SendPropertyChanging
		entity.MANAGEUSER = Me
	End Sub
	
	Private Sub detach_CONTACT_MANAGEUSERID_FK(ByVal entity As TBL_CONTACT)
		Me.SendPropertyChanging
		entity.MANAGEUSER = Nothing
	End Sub
	
	Private Sub attach_TBL_GROUP_ACL(ByVal entity As TBL_GROUP_ACL)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_GROUP_ACL(ByVal entity As TBL_GROUP_ACL)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_TBL_GROUP(ByVal entity As TBL_GROUP)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_GROUP(ByVal entity As TBL_GROUP)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_GROUP_EDITUSERID_FK(ByVal entity As TBL_GROUP)
		Me.SendPropertyChanging
		entity.EDITUSER = Me
	End Sub
	
	Private Sub detach_GROUP_EDITUSERID_FK(ByVal entity As TBL_GROUP)
		Me.SendPropertyChanging
		entity.EDITUSER = Nothing
	End Sub
	
	Private Sub attach_GROUP_MANAGEUSERID_FK(ByVal entity As TBL_GROUP)
		Me.SendPropertyChanging
		entity.MANAGEUSER = Me
	End Sub
	
	Private Sub detach_GROUP_MANAGEUSERID_FK(ByVal entity As TBL_GROUP)
		Me.SendPropertyChanging
		entity.MANAGEUSER = Nothing
	End Sub
	
	Private Sub attach_TBL_HISTORY(ByVal entity As TBL_HISTORY)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_HISTORY(ByVal entity As TBL_HISTORY)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_HISTORY_EDITUSERID_FK(ByVal entity As TBL_HISTORY)
		Me.SendPropertyChanging
		entity.EDITUSER = Me
	End Sub
	
	Private Sub detach_HISTORY_EDITUSERID_FK(ByVal entity As TBL_HISTORY)
		Me.SendPropertyChanging
		entity.EDITUSER = Nothing
	End Sub
	
	Private Sub attach_HISTORY_MANAGEUSERID_FK(ByVal entity As TBL_HISTORY)
		Me.SendPropertyChanging
		entity.MANAGEUSER = Me
	End Sub
	
	Private Sub detach_HISTORY_MANAGEUSERID_FK(ByVal entity As TBL_HISTORY)
		Me.SendPropertyChanging
		entity.MANAGEUSER = Nothing
	End Sub
	
	Private Sub attach_TBL_NOTE(ByVal entity As TBL_NOTE)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_NOTE(ByVal entity As TBL_NOTE)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_NOTE_MANAGEUSERID_FK(ByVal entity As TBL_NOTE)
		Me.SendPropertyChanging
		entity.MANAGEUSER = Me
	End Sub
	
	Private Sub detach_NOTE_MANAGEUSERID_FK(ByVal entity As TBL_NOTE)
		Me.SendPropertyChanging
		entity.MANAGEUSER = Nothing
	End Sub
	
	Private Sub attach_TBL_OPPORTUNITY_ACL(ByVal entity As TBL_OPPORTUNITY_ACL)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_OPPORTUNITY_ACL(ByVal entity As TBL_OPPORTUNITY_ACL)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_TBL_OPPORTUNITY(ByVal entity As TBL_OPPORTUNITY)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_OPPORTUNITY(ByVal entity As TBL_OPPORTUNITY)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_OPPORTUNITY_EDITUSERID_FK(ByVal entity As TBL_OPPORTUNITY)
		Me.SendPropertyChanging
		entity.EDITUSER = Me
	End Sub
	
	Private Sub detach_OPPORTUNITY_EDITUSERID_FK(ByVal entity As TBL_OPPORTUNITY)
		Me.SendPropertyChanging
		entity.EDITUSER = Nothing
	End Sub
	
	Private Sub attach_OPPORTUNITY_MANAGEUSERID_FK(ByVal entity As TBL_OPPORTUNITY)
		Me.SendPropertyChanging
		entity.MANAGEUSER = Me
	End Sub
	
	Private Sub detach_OPPORTUNITY_MANAGEUSERID_FK(ByVal entity As TBL_OPPORTUNITY)
		Me.SendPropertyChanging
		entity.MANAGEUSER = Nothing
	End Sub
	
	Private Sub attach_TBL_SYNCCONTACT_ACL(ByVal entity As TBL_SYNCCONTACT_ACL)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_SYNCCONTACT_ACL(ByVal entity As TBL_SYNCCONTACT_ACL)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_TBL_SYNCSET_ACCESSOR(ByVal entity As TBL_SYNCSET_ACCESSOR)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_SYNCSET_ACCESSOR(ByVal entity As TBL_SYNCSET_ACCESSOR)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_TBL_SYSCOLUMN_ACL(ByVal entity As TBL_SYSCOLUMN_ACL)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_SYSCOLUMN_ACL(ByVal entity As TBL_SYSCOLUMN_ACL)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_TBL_USER_ACCESSOR_ENUM(ByVal entity As TBL_USER_ACCESSOR_ENUM)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_USER_ACCESSOR_ENUM(ByVal entity As TBL_USER_ACCESSOR_ENUM)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_TBL_USER_DEFAULT_ACL(ByVal entity As TBL_USER_DEFAULT_ACL)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_USER_DEFAULT_ACL(ByVal entity As TBL_USER_DEFAULT_ACL)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_CTL_USERSESSION(ByVal entity As CTL_USERSESSION)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_CTL_USERSESSION(ByVal entity As CTL_USERSESSION)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
	
	Private Sub attach_TBL_WORKFLOWDEF_ACL(ByVal entity As TBL_WORKFLOWDEF_ACL)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Me
	End Sub
	
	Private Sub detach_TBL_WORKFLOWDEF_ACL(ByVal entity As TBL_WORKFLOWDEF_ACL)
		Me.SendPropertyChanging
		entity.TBL_ACCESSOR = Nothing
	End Sub
End Class
