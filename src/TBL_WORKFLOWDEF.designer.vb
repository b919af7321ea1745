Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.ComponentModel

<Table(Name:="dbo.TBL_WORKFLOWDEF")>  _
Public Class TBL_WORKFLOWDEF
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _WORKFLOWDEFID As System.Guid
	
	Private _NAME As String
	
	Private _DESCRIPTION As String
	
	Private _DEFINITION_STRING As String
	
	Private _ENTITYNAME As String
	
	Private _ISPRIVATE As Boolean
	
	Private _ISCUSTOM As Boolean
	
	Private _MANAGEUSERID As System.Guid
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _EDITDATE As System.Nullable(Of Date)
	
	Private _ISENABLED As Boolean
	
	Private _SERIALIZED_TEMPLATE As System.Data.Linq.Binary
	
	Private _TBL_ATTACHMENT As EntitySet(Of TBL_ATTACHMENT)
	
	Private _TBL_WORKFLOW_SUBSCRIPTION As EntitySet(Of TBL_WORKFLOW_SUBSCRIPTION)
	
	Private _TBL_WORKFLOWDEF_ACL As EntitySet(Of TBL_WORKFLOWDEF_ACL)
	
	Private _TBL_SYSENTITY As EntityRef(Of TBL_SYSENTITY)
	
	Public Sub New()
		MyBase.New
		Me._TBL_ATTACHMENT = New EntitySet(Of TBL_ATTACHMENT)(AddressOf Me.attach_TBL_ATTACHMENT, AddressOf Me.detach_TBL_ATTACHMENT)
		Me._TBL_WORKFLOW_SUBSCRIPTION = New EntitySet(Of TBL_WORKFLOW_SUBSCRIPTION)(AddressOf Me.attach_TBL_WORKFLOW_SUBSCRIPTION, AddressOf Me.detach_TBL_WORKFLOW_SUBSCRIPTION)
		Me._TBL_WORKFLOWDEF_ACL = New EntitySet(Of TBL_WORKFLOWDEF_ACL)(AddressOf Me.attach_TBL_WORKFLOWDEF_ACL, AddressOf Me.detach_TBL_WORKFLOWDEF_ACL)
		Me._TBL_SYSENTITY = New EntityRef(Of TBL_SYSENTITY)()
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WORKFLOWDEFID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property WORKFLOWDEFID() As System.Guid
		Get
			Return Me._WORKFLOWDEFID
		End Get
		Set
			If ((Me._WORKFLOWDEFID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._WORKFLOWDEFID = value
				Me.SendPropertyChanged("WORKFLOWDEFID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(256) NOT NULL", CanBeNull:=false)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(1024)")>  _
	Public Property DESCRIPTION() As String
		Get
			Return Me._DESCRIPTION
		End Get
		Set
			If (String.Equals(Me._DESCRIPTION, value) = false) Then
				Me.SendPropertyChanging
				Me._DESCRIPTION = value
				Me.SendPropertyChanged("DESCRIPTION")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEFINITION_STRING", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property DEFINITION_STRING() As String
		Get
			Return Me._DEFINITION_STRING
		End Get
		Set
			If (String.Equals(Me._DEFINITION_STRING, value) = false) Then
				Me.SendPropertyChanging
				Me._DEFINITION_STRING = value
				Me.SendPropertyChanged("DEFINITION_STRING")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYNAME", DbType:="NVarChar(64)")>  _
	Public Property ENTITYNAME() As String
		Get
			Return Me._ENTITYNAME
		End Get
		Set
			If (String.Equals(Me._ENTITYNAME, value) = false) Then
				If Me._TBL_SYSENTITY.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._ENTITYNAME = value
				Me.SendPropertyChanged("ENTITYNAME")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISPRIVATE", DbType:="Bit NOT NULL")>  _
	Public Property ISPRIVATE() As Boolean
		Get
			Return Me._ISPRIVATE
		End Get
		Set
			If ((Me._ISPRIVATE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISPRIVATE = value
				Me.SendPropertyChanged("ISPRIVATE")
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
				Me.SendPropertyChanging
				Me._ISCUSTOM = value
				Me.SendPropertyChanged("ISCUSTOM")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MANAGEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property MANAGEUSERID() As System.Guid
		Get
			Return Me._MANAGEUSERID
		End Get
		Set
			If ((Me._MANAGEUSERID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._MANAGEUSERID = value
				Me.SendPropertyChanged("MANAGEUSERID")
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISENABLED", DbType:="Bit NOT NULL")>  _
	Public Property ISENABLED() As Boolean
		Get
			Return Me._ISENABLED
		End Get
		Set
			If ((Me._ISENABLED = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISENABLED = value
				Me.SendPropertyChanged("ISENABLED")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SERIALIZED_TEMPLATE", DbType:="VarBinary(MAX)", CanBeNull:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property SERIALIZED_TEMPLATE() As System.Data.Linq.Binary
		Get
			Return Me._SERIALIZED_TEMPLATE
		End Get
		Set
			If (Object.Equals(Me._SERIALIZED_TEMPLATE, value) = false) Then
				Me.SendPropertyChanging
				Me._SERIALIZED_TEMPLATE = value
				Me.SendPropertyChanged("SERIALIZED_TEMPLATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ATTACHMENT_WORKFLOWDEFID_FK", Storage:="_TBL_ATTACHMENT", ThisKey:="WORKFLOWDEFID", OtherKey:="WORKFLOWDEFID", DeleteRule:="CASCADE")>  _
	Public Property TBL_ATTACHMENT() As EntitySet(Of TBL_ATTACHMENT)
		Get
			Return Me._TBL_ATTACHMENT
		End Get
		Set
			Me._TBL_ATTACHMENT.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="WORKFLOW_SUBSCRIPTION_WORKFLOWDEFID_FK", Storage:="_TBL_WORKFLOW_SUBSCRIPTION", ThisKey:="WORKFLOWDEFID", OtherKey:="WORKFLOWDEFID", DeleteRule:="CASCADE")>  _
	Public Property TBL_WORKFLOW_SUBSCRIPTION() As EntitySet(Of TBL_WORKFLOW_SUBSCRIPTION)
		Get
			Return Me._TBL_WORKFLOW_SUBSCRIPTION
		End Get
		Set
			Me._TBL_WORKFLOW_SUBSCRIPTION.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="WORKFLOWDEF_ACL_WORKFLOWDEFID_FK", Storage:="_TBL_WORKFLOWDEF_ACL", ThisKey:="WORKFLOWDEFID", OtherKey:="WORKFLOWDEFID", DeleteRule:="CASCADE")>  _
	Public Property TBL_WORKFLOWDEF_ACL() As EntitySet(Of TBL_WORKFLOWDEF_ACL)
		Get
			Return Me._TBL_WORKFLOWDEF_ACL
		End Get
		Set
			Me._TBL_WORKFLOWDEF_ACL.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="WORKFLOWDEF_ENTITYNAME_FK", Storage:="_TBL_SYSENTITY", ThisKey:="ENTITYNAME", OtherKey:="NAME", IsForeignKey:=true)>  _
	Public Property TBL_SYSENTITY() As TBL_SYSENTITY
		Get
			Return Me._TBL_SYSENTITY.Entity
		End Get
		Set
			Dim previousValue As TBL_SYSENTITY = Me._TBL_SYSENTITY.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_SYSENTITY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._TBL_SYSENTITY.Entity = Nothing
					previousValue.TBL_WORKFLOWDEF.Remove(Me)
				End If
				Me._TBL_SYSENTITY.Entity = value
				If (Not (value) Is Nothing) Then
					value.TBL_WORKFLOWDEF.Add(Me)
					Me._ENTITYNAME = value.NAME
				Else
					Me._ENTITYNAME = Nothing
				End If
				Me.SendPropertyChanged("TBL_SYSENTITY")
			End If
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
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_TBL_ATTACHMENT(ByVal entity As TBL_ATTACHMENT)
		Me.SendPropertyChanging
		entity.TBL_WORKFLOWDEF = Me
	End Sub
	
	Private Sub detach_TBL_ATTACHMENT(ByVal entity As TBL_ATTACHMENT)
		Me.SendPropertyChanging
		entity.TBL_WORKFLOWDEF = Nothing
	End Sub
	
	Private Sub attach_TBL_WORKFLOW_SUBSCRIPTION(ByVal entity As TBL_WORKFLOW_SUBSCRIPTION)
		Me.SendPropertyChanging
		entity.TBL_WORKFLOWDEF = Me
	End Sub
	
	Private Sub detach_TBL_WORKFLOW_SUBSCRIPTION(ByVal entity As TBL_WORKFLOW_SUBSCRIPTION)
		Me.SendPropertyChanging
		entity.TBL_WORKFLOWDEF = Nothing
	End Sub
	
	Private Sub attach_TBL_WORKFLOWDEF_ACL(ByVal entity As TBL_WORKFLOWDEF_ACL)
		Me.SendPropertyChanging
		entity.TBL_WORKFLOWDEF = Me
	End Sub
	
	Private Sub detach_TBL_WORKFLOWDEF_ACL(ByVal entity As TBL_WORKFLOWDEF_ACL)
		Me.SendPropertyChanging
		entity.TBL_WORKFLOWDEF = Nothing
	End Sub
End Class
