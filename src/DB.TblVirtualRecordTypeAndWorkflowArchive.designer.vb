Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions



<Table(Name:="dbo.TBL_VIRTUALRECORDTYPE")>  _
Public Class TBL_VIRTUALRECORDTYPE
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _TABLEID As System.Guid
	
	Private _TYPEID As System.Guid
	
	Private _TBL_SYSTABLE As EntityRef(Of TBL_SYSTABLE)
	
	Private _TBL_PICKLISTITEM As EntityRef(Of TBL_PICKLISTITEM)
	
	Public Sub New()
		MyBase.New
		Me._TBL_SYSTABLE = New EntityRef(Of TBL_SYSTABLE)
		Me._TBL_PICKLISTITEM = New EntityRef(Of TBL_PICKLISTITEM)
	End Sub
	
	<Column(Storage:="_TABLEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property TABLEID() As System.Guid
		Get
			Return Me._TABLEID
		End Get
		Set
			If ((Me._TABLEID = value)  _
						= false) Then
				If Me._TBL_SYSTABLE.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._TABLEID = value
				Me.SendPropertyChanged("TABLEID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_TYPEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property TYPEID() As System.Guid
		Get
			Return Me._TYPEID
		End Get
		Set
			If ((Me._TYPEID = value)  _
						= false) Then
				If Me._TBL_PICKLISTITEM.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._TYPEID = value
				Me.SendPropertyChanged("TYPEID")
			End If
		End Set
	End Property
	
	<Association(Name:="VIRTUALRECORDTYPE_TABLEID_FK", Storage:="_TBL_SYSTABLE", ThisKey:="TABLEID", OtherKey:="TABLEID", IsForeignKey:=true)>  _
	Public Property TBL_SYSTABLE() As TBL_SYSTABLE
		Get
			Return Me._TBL_SYSTABLE.Entity
		End Get
		Set
			Dim previousValue As TBL_SYSTABLE = Me._TBL_SYSTABLE.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_SYSTABLE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_SYSTABLE.Entity = Nothing
					previousValue.TBL_VIRTUALRECORDTYPE.Remove(Me)
				End If
				Me._TBL_SYSTABLE.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_VIRTUALRECORDTYPE.Add(Me)
					Me._TABLEID = value.TABLEID
				Else
					Me._TABLEID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_SYSTABLE")
			End If
		End Set
	End Property
	
	<Association(Name:="VIRTUALRECORDTYPE_TYPEID_FK", Storage:="_TBL_PICKLISTITEM", ThisKey:="TYPEID", OtherKey:="PICKLISTITEMID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_PICKLISTITEM() As TBL_PICKLISTITEM
		Get
			Return Me._TBL_PICKLISTITEM.Entity
		End Get
		Set
			Dim previousValue As TBL_PICKLISTITEM = Me._TBL_PICKLISTITEM.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_PICKLISTITEM.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_PICKLISTITEM.Entity = Nothing
					previousValue.TBL_VIRTUALRECORDTYPE.Remove(Me)
				End If
				Me._TBL_PICKLISTITEM.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_VIRTUALRECORDTYPE.Add(Me)
					Me._TYPEID = value.PICKLISTITEMID
				Else
					Me._TYPEID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_PICKLISTITEM")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging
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
End Class

<Table(Name:="dbo.TBL_WORKFLOW_ARCHIVE")>  _
Public Class TBL_WORKFLOW_ARCHIVE
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _INSTANCEID As System.Guid
	
	Private _MUTABLE_ENTITYID As System.Guid
	
	Private _USERID As System.Guid
	
	Private _WORKFLOWDEFID As System.Guid
	
	Private _WORKFLOW_NAME As String
	
	Private _ENTITYNAME As String
	
	Private _TABLEID As System.Guid
	
	Private _STATUS As Byte
	
	Private _STARTDATE As System.Nullable(Of Date)
	
	Private _ENDDATE As System.Nullable(Of Date)
	
	Private _TBL_SYSTABLE As EntityRef(Of TBL_SYSTABLE)
	
	Private _TBL_USER As EntityRef(Of TBL_USER)
	
	Public Sub New()
		MyBase.New
		Me._TBL_SYSTABLE = New EntityRef(Of TBL_SYSTABLE)
		Me._TBL_USER = New EntityRef(Of TBL_USER)
	End Sub
	
	<Column(Storage:="_INSTANCEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property INSTANCEID() As System.Guid
		Get
			Return Me._INSTANCEID
		End Get
		Set
			If ((Me._INSTANCEID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._INSTANCEID = value
				Me.SendPropertyChanged("INSTANCEID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_MUTABLE_ENTITYID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property MUTABLE_ENTITYID() As System.Guid
		Get
			Return Me._MUTABLE_ENTITYID
		End Get
		Set
			If ((Me._MUTABLE_ENTITYID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._MUTABLE_ENTITYID = value
				Me.SendPropertyChanged("MUTABLE_ENTITYID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property USERID() As System.Guid
		Get
			Return Me._USERID
		End Get
		Set
			If ((Me._USERID = value)  _
						= false) Then
				If Me._TBL_USER.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._USERID = value
				Me.SendPropertyChanged("USERID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_WORKFLOWDEFID", DbType:="UniqueIdentifier NOT NULL")>  _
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
	
	<Column(Storage:="_WORKFLOW_NAME", DbType:="NVarChar(256)")>  _
	Public Property WORKFLOW_NAME() As String
		Get
			Return Me._WORKFLOW_NAME
		End Get
		Set
			If (String.Equals(Me._WORKFLOW_NAME, value) = false) Then
				Me.SendPropertyChanging
				Me._WORKFLOW_NAME = value
				Me.SendPropertyChanged("WORKFLOW_NAME")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ENTITYNAME", DbType:="NVarChar(64)")>  _
	Public Property ENTITYNAME() As String
		Get
			Return Me._ENTITYNAME
		End Get
		Set
			If (String.Equals(Me._ENTITYNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._ENTITYNAME = value
				Me.SendPropertyChanged("ENTITYNAME")
			End If
		End Set
	End Property
	
	<Column(Storage:="_TABLEID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property TABLEID() As System.Guid
		Get
			Return Me._TABLEID
		End Get
		Set
			If ((Me._TABLEID = value)  _
						= false) Then
				If Me._TBL_SYSTABLE.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._TABLEID = value
				Me.SendPropertyChanged("TABLEID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_STATUS", DbType:="TinyInt NOT NULL")>  _
	Public Property STATUS() As Byte
		Get
			Return Me._STATUS
		End Get
		Set
			If ((Me._STATUS = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._STATUS = value
				Me.SendPropertyChanged("STATUS")
			End If
		End Set
	End Property
	
	<Column(Storage:="_STARTDATE", DbType:="DateTime")>  _
	Public Property STARTDATE() As System.Nullable(Of Date)
		Get
			Return Me._STARTDATE
		End Get
		Set
			If (Me._STARTDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._STARTDATE = value
				Me.SendPropertyChanged("STARTDATE")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ENDDATE", DbType:="DateTime")>  _
	Public Property ENDDATE() As System.Nullable(Of Date)
		Get
			Return Me._ENDDATE
		End Get
		Set
			If (Me._ENDDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._ENDDATE = value
				Me.SendPropertyChanged("ENDDATE")
			End If
		End Set
	End Property
	
	<Association(Name:="WORKFLOW_ARCHIVE_TABLEID_FK", Storage:="_TBL_SYSTABLE", ThisKey:="TABLEID", OtherKey:="TABLEID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_SYSTABLE() As TBL_SYSTABLE
		Get
			Return Me._TBL_SYSTABLE.Entity
		End Get
		Set
			Dim previousValue As TBL_SYSTABLE = Me._TBL_SYSTABLE.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_SYSTABLE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_SYSTABLE.Entity = Nothing
					previousValue.TBL_WORKFLOW_ARCHIVE.Remove(Me)
				End If
				Me._TBL_SYSTABLE.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_WORKFLOW_ARCHIVE.Add(Me)
					Me._TABLEID = value.TABLEID
				Else
					Me._TABLEID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_SYSTABLE")
			End If
		End Set
	End Property
	
	<Association(Name:="WORKFLOW_ARCHIVE_USERID_FK", Storage:="_TBL_USER", ThisKey:="USERID", OtherKey:="USERID", IsForeignKey:=true, DeleteOnNull:=true)>  _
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
					previousValue.TBL_WORKFLOW_ARCHIVE.Remove(Me)
				End If
				Me._TBL_USER.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_WORKFLOW_ARCHIVE.Add(Me)
					Me._USERID = value.USERID
				Else
					Me._USERID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_USER")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging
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
End Class
