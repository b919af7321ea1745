Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Table(Name:="dbo.CTL_SYNCTABLE")>  _
Partial Public Class CTL_SYNCTABLE
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _TABLELUID As Short
	
	Private _TABLEID As System.Guid
	
	Private _CTL_SYNC_DEVICETABLE As EntitySet(Of CTL_SYNC_DEVICETABLE)
	
	Private _CTL_SYNCROW_ADD As EntitySet(Of CTL_SYNCROW_ADD)
	
	Private _CTL_SYNCROW_DELETE As EntitySet(Of CTL_SYNCROW_DELETE)
	
	Private _CTL_SYNCROW_EXCEPTION As EntitySet(Of CTL_SYNCROW_EXCEPTION)
	
	Private _CTL_SYNCROW_UPDATE As EntitySet(Of CTL_SYNCROW_UPDATE)
	
	Private _TBL_SYSTABLE As EntityRef(Of TBL_SYSTABLE)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._CTL_SYNC_DEVICETABLE = New EntitySet(Of CTL_SYNC_DEVICETABLE)(AddressOf Me.attach_CTL_SYNC_DEVICETABLE, AddressOf Me.detach_CTL_SYNC_DEVICETABLE)
		Me._CTL_SYNCROW_ADD = New EntitySet(Of CTL_SYNCROW_ADD)(AddressOf Me.attach_CTL_SYNCROW_ADD, AddressOf Me.detach_CTL_SYNCROW_ADD)
		Me._CTL_SYNCROW_DELETE = New EntitySet(Of CTL_SYNCROW_DELETE)(AddressOf Me.attach_CTL_SYNCROW_DELETE, AddressOf Me.detach_CTL_SYNCROW_DELETE)
		Me._CTL_SYNCROW_EXCEPTION = New EntitySet(Of CTL_SYNCROW_EXCEPTION)(AddressOf Me.attach_CTL_SYNCROW_EXCEPTION, AddressOf Me.detach_CTL_SYNCROW_EXCEPTION)
		Me._CTL_SYNCROW_UPDATE = New EntitySet(Of CTL_SYNCROW_UPDATE)(AddressOf Me.attach_CTL_SYNCROW_UPDATE, AddressOf Me.detach_CTL_SYNCROW_UPDATE)
		Me._TBL_SYSTABLE = New EntityRef(Of TBL_SYSTABLE)()
		Me.OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", AutoSync:=AutoSync.OnInsert, DbType:="SmallInt NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property TABLELUID() As Short
		Get
			Return Me._TABLELUID
		End Get
		Set
			If ((Me._TABLELUID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._TABLELUID = value
				Me.SendPropertyChanged("TABLELUID")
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
				If Me._TBL_SYSTABLE.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._TABLEID = value
				Me.SendPropertyChanged("TABLEID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNC_DEVICETABLE_TABLELUID_FK", Storage:="_CTL_SYNC_DEVICETABLE", ThisKey:="TABLELUID", OtherKey:="TABLELUID", DeleteRule:="CASCADE")>  _
	Public Property CTL_SYNC_DEVICETABLE() As EntitySet(Of CTL_SYNC_DEVICETABLE)
		Get
			Return Me._CTL_SYNC_DEVICETABLE
		End Get
		Set
			Me._CTL_SYNC_DEVICETABLE.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCROW_ADD_TABLELUID_FK", Storage:="_CTL_SYNCROW_ADD", ThisKey:="TABLELUID", OtherKey:="TABLELUID", DeleteRule:="CASCADE")>  _
	Public Property CTL_SYNCROW_ADD() As EntitySet(Of CTL_SYNCROW_ADD)
		Get
			Return Me._CTL_SYNCROW_ADD
		End Get
		Set
			Me._CTL_SYNCROW_ADD.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCROW_DELETE_TABLELUID_FK", Storage:="_CTL_SYNCROW_DELETE", ThisKey:="TABLELUID", OtherKey:="TABLELUID", DeleteRule:="CASCADE")>  _
	Public Property CTL_SYNCROW_DELETE() As EntitySet(Of CTL_SYNCROW_DELETE)
		Get
			Return Me._CTL_SYNCROW_DELETE
		End Get
		Set
			Me._CTL_SYNCROW_DELETE.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCROW_EXCEPTION_TABLELUID_FK", Storage:="_CTL_SYNCROW_EXCEPTION", ThisKey:="TABLELUID", OtherKey:="TABLELUID", DeleteRule:="CASCADE")>  _
	Public Property CTL_SYNCROW_EXCEPTION() As EntitySet(Of CTL_SYNCROW_EXCEPTION)
		Get
			Return Me._CTL_SYNCROW_EXCEPTION
		End Get
		Set
			Me._CTL_SYNCROW_EXCEPTION.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCROW_UPDATE_TABLELUID_FK", Storage:="_CTL_SYNCROW_UPDATE", ThisKey:="TABLELUID", OtherKey:="TABLELUID", DeleteRule:="CASCADE")>  _
	Public Property CTL_SYNCROW_UPDATE() As EntitySet(Of CTL_SYNCROW_UPDATE)
		Get
			Return Me._CTL_SYNCROW_UPDATE
		End Get
		Set
			Me._CTL_SYNCROW_UPDATE.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCTABLE_TABLEID_FK", Storage:="_TBL_SYSTABLE", ThisKey:="TABLEID", OtherKey:="TABLEID", IsForeignKey:=true, DeleteOnNull:=true)>  _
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
					previousValue.CTL_SYNCTABLE = Nothing
				End If
				Me._TBL_SYSTABLE.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_SYNCTABLE = Me
					Me._TABLEID = value.TABLEID
				Else
					Me._TABLEID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_SYSTABLE")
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
	
	Protected Overridable Sub SendPropertyChanged(propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_CTL_SYNC_DEVICETABLE(entity As CTL_SYNC_DEVICETABLE)
		Me.SendPropertyChanging
		entity.CTL_SYNCTABLE = Me
	End Sub
	
	Private Sub detach_CTL_SYNC_DEVICETABLE(entity As CTL_SYNC_DEVICETABLE)
		Me.SendPropertyChanging
		entity.CTL_SYNCTABLE = Nothing
	End Sub
	
	Private Sub attach_CTL_SYNCROW_ADD(entity As CTL_SYNCROW_ADD)
		Me.SendPropertyChanging
		entity.CTL_SYNCTABLE = Me
	End Sub
	
	Private Sub detach_CTL_SYNCROW_ADD(entity As CTL_SYNCROW_ADD)
		Me.SendPropertyChanging
		entity.CTL_SYNCTABLE = Nothing
	End Sub
	
	Private Sub attach_CTL_SYNCROW_DELETE(entity As CTL_SYNCROW_DELETE)
		Me.SendPropertyChanging
		entity.CTL_SYNCTABLE = Me
	End Sub
	
	Private Sub detach_CTL_SYNCROW_DELETE(entity As CTL_SYNCROW_DELETE)
		Me.SendPropertyChanging
		entity.CTL_SYNCTABLE = Nothing
	End Sub
	
	Private Sub attach_CTL_SYNCROW_EXCEPTION(entity As CTL_SYNCROW_EXCEPTION)
		Me.SendPropertyChanging
		entity.CTL_SYNCTABLE = Me
	End Sub
	
	Private Sub detach_CTL_SYNCROW_EXCEPTION(entity As CTL_SYNCROW_EXCEPTION)
		Me.SendPropertyChanging
		entity.CTL_SYNCTABLE = Nothing
	End Sub
	
	Private Sub attach_CTL_SYNCROW_UPDATE(entity As CTL_SYNCROW_UPDATE)
		Me.SendPropertyChanging
		entity.CTL_SYNCTABLE = Me
	End Sub
	
	Private Sub detach_CTL_SYNCROW_UPDATE(entity As CTL_SYNCROW_UPDATE)
		Me.SendPropertyChanging
		entity.CTL_SYNCTABLE = Nothing
	End Sub
End Class

<Table(Name:="dbo.CTL_SYSTABLEORDER")>  _
Partial Public Class CTL_SYSTABLEORDER
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _TABLENAME As String
	
	Private _TABLESEGMENT As String
	
	Private _ORDINAL As Short
	
	Private _TBL_SYSTABLE As EntityRef(Of TBL_SYSTABLE)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._TBL_SYSTABLE = New EntityRef(Of TBL_SYSTABLE)()
		Me.OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property TABLENAME() As String
		Get
			Return Me._TABLENAME
		End Get
		Set
			If (String.Equals(Me._TABLENAME, value) = false) Then
				If Me._TBL_SYSTABLE.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._TABLENAME = value
				Me.SendPropertyChanged("TABLENAME")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLESEGMENT", DbType:="Char(1) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLESEGMENT() As String
		Get
			Return Me._TABLESEGMENT
		End Get
		Set
			If (String.Equals(Me._TABLESEGMENT, value) = false) Then
				Me.SendPropertyChanging
				Me._TABLESEGMENT = value
				Me.SendPropertyChanged("TABLESEGMENT")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORDINAL", DbType:="SmallInt NOT NULL")>  _
	Public Property ORDINAL() As Short
		Get
			Return Me._ORDINAL
		End Get
		Set
			If ((Me._ORDINAL = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ORDINAL = value
				Me.SendPropertyChanged("ORDINAL")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSTABLEORDER_TABLENAME_FK", Storage:="_TBL_SYSTABLE", ThisKey:="TABLENAME", OtherKey:="TABLENAME", IsForeignKey:=true, DeleteOnNull:=true)>  _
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
					previousValue.CTL_SYSTABLEORDER = Nothing
				End If
				Me._TBL_SYSTABLE.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_SYSTABLEORDER = Me
					Me._TABLENAME = value.TABLENAME
				Else
					Me._TABLENAME = CType(Nothing,String)
				End If
				Me.SendPropertyChanged("TBL_SYSTABLE")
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
	
	Protected Overridable Sub SendPropertyChanged(propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Table(Name:="dbo.CTL_USER_COLUMNACCESS")>  _
Partial Public Class CTL_USER_COLUMNACCESS
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _USERID As System.Guid
	
	Private _COLUMNID As System.Guid
	
	Private _ACCESSLEVEL As Byte
	
	Private _TBL_SYSCOLUMN As EntityRef(Of TBL_SYSCOLUMN)
	
	Private _TBL_USER As EntityRef(Of TBL_USER)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._TBL_SYSCOLUMN = New EntityRef(Of TBL_SYSCOLUMN)()
		Me._TBL_USER = New EntityRef(Of TBL_USER)()
		Me.OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property COLUMNID() As System.Guid
		Get
			Return Me._COLUMNID
		End Get
		Set
			If ((Me._COLUMNID = value)  _
						= false) Then
				If Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._COLUMNID = value
				Me.SendPropertyChanged("COLUMNID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSLEVEL", DbType:="TinyInt NOT NULL")>  _
	Public Property ACCESSLEVEL() As Byte
		Get
			Return Me._ACCESSLEVEL
		End Get
		Set
			If ((Me._ACCESSLEVEL = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ACCESSLEVEL = value
				Me.SendPropertyChanged("ACCESSLEVEL")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="USER_COLUMNACCESS_COLUMNID_FK", Storage:="_TBL_SYSCOLUMN", ThisKey:="COLUMNID", OtherKey:="COLUMNID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_SYSCOLUMN() As TBL_SYSCOLUMN
		Get
			Return Me._TBL_SYSCOLUMN.Entity
		End Get
		Set
			Dim previousValue As TBL_SYSCOLUMN = Me._TBL_SYSCOLUMN.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_SYSCOLUMN.Entity = Nothing
					previousValue.CTL_USER_COLUMNACCESS.Remove(Me)
				End If
				Me._TBL_SYSCOLUMN.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_USER_COLUMNACCESS.Add(Me)
					Me._COLUMNID = value.COLUMNID
				Else
					Me._COLUMNID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_SYSCOLUMN")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="USER_COLUMNACCESS_USERID_FK", Storage:="_TBL_USER", ThisKey:="USERID", OtherKey:="USERID", IsForeignKey:=true, DeleteOnNull:=true)>  _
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
					previousValue.CTL_USER_COLUMNACCESS.Remove(Me)
				End If
				Me._TBL_USER.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_USER_COLUMNACCESS.Add(Me)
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
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Table(Name:="dbo.CTL_USERCOLUMN_CHANGED_TRIGGER")>  _
Partial Public Class CTL_USERCOLUMN_CHANGED_TRIGGER
	
	Private _RECORDID As System.Guid
	
	Private _CONTEXTID As System.Guid
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		Me.OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORDID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property RECORDID() As System.Guid
		Get
			Return Me._RECORDID
		End Get
		Set
			If ((Me._RECORDID = value)  _
						= false) Then
				Me._RECORDID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTEXTID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property CONTEXTID() As System.Guid
		Get
			Return Me._CONTEXTID
		End Get
		Set
			If ((Me._CONTEXTID = value)  _
						= false) Then
				Me._CONTEXTID = value
			End If
		End Set
	End Property
End Class
