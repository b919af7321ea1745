Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions



<Table(Name:="dbo.TBL_SYSTABLE")>  _
Public Class TBL_SYSTABLE
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _TABLEID As System.Guid
	
	Private _TABLENAME As String
	
	Private _DISPLAYNAME As String
	
	Private _TABLEDOMAINID As Byte
	
	Private _TYPENUM As Byte
	
	Private _ISDISPLAYED As Boolean
	
	Private _ISDEFINEFIELD As Boolean
	
	Private _ISCUSTOM As Boolean
	
	Private _HASVIRTUALCOLUMNS As Boolean
	
	Private _CONTAINSVIRTUALS As Boolean
	
	Private _CONTAINSADDRESS As Boolean
	
	Private _CONTAINSEMAIL As Boolean
	
	Private _CONTAINSPHONE As Boolean
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _EDITDATE As System.Nullable(Of Date)
	
	Private _DESCRIPTION As String
	
	Private _CTL_ABL_DEPENDENT As EntitySet(Of CTL_ABL_DEPENDENT)
	
	Private _CTL_SYNCTABLE As EntityRef(Of CTL_SYNCTABLE)
	
	Private _TBL_SYSCOLUMN As EntitySet(Of TBL_SYSCOLUMN)
	
	Private _TBL_SYSENTITY_SYSTABLE As EntitySet(Of TBL_SYSENTITY_SYSTABLE)
	
	Private _TBL_SYSTABLEDOMAIN As EntityRef(Of TBL_SYSTABLEDOMAIN)
	
	Private _TBL_SYSTABLEKEY As EntitySet(Of TBL_SYSTABLEKEY)
	
	Private _CTL_SYSTABLEORDER As EntityRef(Of CTL_SYSTABLEORDER)
	
	Private _TBL_VIRTUALRECORDTYPE As EntitySet(Of TBL_VIRTUALRECORDTYPE)
	
	Private _TBL_WORKFLOW_ARCHIVE As EntitySet(Of TBL_WORKFLOW_ARCHIVE)
	
	Private _TBL_WORKFLOW_QUEUE As EntitySet(Of TBL_WORKFLOW_QUEUE)
	
	Public Sub New()
		MyBase.New
		Me._CTL_ABL_DEPENDENT = New EntitySet(Of CTL_ABL_DEPENDENT)(AddressOf Me.attach_CTL_ABL_DEPENDENT, AddressOf Me.detach_CTL_ABL_DEPENDENT)
		Me._CTL_SYNCTABLE = New EntityRef(Of CTL_SYNCTABLE)
		Me._TBL_SYSCOLUMN = New EntitySet(Of TBL_SYSCOLUMN)(AddressOf Me.attach_TBL_SYSCOLUMN, AddressOf Me.detach_TBL_SYSCOLUMN)
		Me._TBL_SYSENTITY_SYSTABLE = New EntitySet(Of TBL_SYSENTITY_SYSTABLE)(AddressOf Me.attach_TBL_SYSENTITY_SYSTABLE, AddressOf Me.detach_TBL_SYSENTITY_SYSTABLE)
		Me._TBL_SYSTABLEDOMAIN = New EntityRef(Of TBL_SYSTABLEDOMAIN)
		Me._TBL_SYSTABLEKEY = New EntitySet(Of TBL_SYSTABLEKEY)(AddressOf Me.attach_TBL_SYSTABLEKEY, AddressOf Me.detach_TBL_SYSTABLEKEY)
		Me._CTL_SYSTABLEORDER = New EntityRef(Of CTL_SYSTABLEORDER)
		Me._TBL_VIRTUALRECORDTYPE = New EntitySet(Of TBL_VIRTUALRECORDTYPE)(AddressOf Me.attach_TBL_VIRTUALRECORDTYPE, AddressOf Me.detach_TBL_VIRTUALRECORDTYPE)
		Me._TBL_WORKFLOW_ARCHIVE = New EntitySet(Of TBL_WORKFLOW_ARCHIVE)(AddressOf Me.attach_TBL_WORKFLOW_ARCHIVE, AddressOf Me.detach_TBL_WORKFLOW_ARCHIVE)
		Me._TBL_WORKFLOW_QUEUE = New EntitySet(Of TBL_WORKFLOW_QUEUE)(AddressOf Me.attach_TBL_WORKFLOW_QUEUE, AddressOf Me.detach_TBL_WORKFLOW_QUEUE)
	End Sub
	
	<Column(Storage:="_TABLEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property TABLEID() As System.Guid
		Get
			Return Me._TABLEID
		End Get
		Set
			If ((Me._TABLEID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._TABLEID = value
				Me.SendPropertyChanged("TABLEID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLENAME() As String
		Get
			Return Me._TABLENAME
		End Get
		Set
			If (String.Equals(Me._TABLENAME, value) = false) Then
				Me.SendPropertyChanging
				Me._TABLENAME = value
				Me.SendPropertyChanged("TABLENAME")
			End If
		End Set
	End Property
	
	<Column(Storage:="_DISPLAYNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property DISPLAYNAME() As String
		Get
			Return Me._DISPLAYNAME
		End Get
		Set
			If (String.Equals(Me._DISPLAYNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._DISPLAYNAME = value
				Me.SendPropertyChanged("DISPLAYNAME")
			End If
		End Set
	End Property
	
	<Column(Storage:="_TABLEDOMAINID", DbType:="TinyInt NOT NULL")>  _
	Public Property TABLEDOMAINID() As Byte
		Get
			Return Me._TABLEDOMAINID
		End Get
		Set
			If ((Me._TABLEDOMAINID = value)  _
						= false) Then
				If Me._TBL_SYSTABLEDOMAIN.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._TABLEDOMAINID = value
				Me.SendPropertyChanged("TABLEDOMAINID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_TYPENUM", DbType:="TinyInt NOT NULL")>  _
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
	
	<Column(Storage:="_ISDISPLAYED", DbType:="Bit NOT NULL")>  _
	Public Property ISDISPLAYED() As Boolean
		Get
			Return Me._ISDISPLAYED
		End Get
		Set
			If ((Me._ISDISPLAYED = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISDISPLAYED = value
				Me.SendPropertyChanged("ISDISPLAYED")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ISDEFINEFIELD", DbType:="Bit NOT NULL")>  _
	Public Property ISDEFINEFIELD() As Boolean
		Get
			Return Me._ISDEFINEFIELD
		End Get
		Set
			If ((Me._ISDEFINEFIELD = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISDEFINEFIELD = value
				Me.SendPropertyChanged("ISDEFINEFIELD")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ISCUSTOM", DbType:="Bit NOT NULL")>  _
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
	
	<Column(Storage:="_HASVIRTUALCOLUMNS", DbType:="Bit NOT NULL")>  _
	Public Property HASVIRTUALCOLUMNS() As Boolean
		Get
			Return Me._HASVIRTUALCOLUMNS
		End Get
		Set
			If ((Me._HASVIRTUALCOLUMNS = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._HASVIRTUALCOLUMNS = value
				Me.SendPropertyChanged("HASVIRTUALCOLUMNS")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CONTAINSVIRTUALS", DbType:="Bit NOT NULL")>  _
	Public Property CONTAINSVIRTUALS() As Boolean
		Get
			Return Me._CONTAINSVIRTUALS
		End Get
		Set
			If ((Me._CONTAINSVIRTUALS = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CONTAINSVIRTUALS = value
				Me.SendPropertyChanged("CONTAINSVIRTUALS")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CONTAINSADDRESS", DbType:="Bit NOT NULL")>  _
	Public Property CONTAINSADDRESS() As Boolean
		Get
			Return Me._CONTAINSADDRESS
		End Get
		Set
			If ((Me._CONTAINSADDRESS = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CONTAINSADDRESS = value
				Me.SendPropertyChanged("CONTAINSADDRESS")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CONTAINSEMAIL", DbType:="Bit NOT NULL")>  _
	Public Property CONTAINSEMAIL() As Boolean
		Get
			Return Me._CONTAINSEMAIL
		End Get
		Set
			If ((Me._CONTAINSEMAIL = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CONTAINSEMAIL = value
				Me.SendPropertyChanged("CONTAINSEMAIL")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CONTAINSPHONE", DbType:="Bit NOT NULL")>  _
	Public Property CONTAINSPHONE() As Boolean
		Get
			Return Me._CONTAINSPHONE
		End Get
		Set
			If ((Me._CONTAINSPHONE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CONTAINSPHONE = value
				Me.SendPropertyChanged("CONTAINSPHONE")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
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
	
	<Column(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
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
	
	<Column(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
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
	
	<Column(Storage:="_EDITDATE", DbType:="DateTime")>  _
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
	
	<Column(Storage:="_DESCRIPTION", DbType:="NVarChar(512)")>  _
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
	
	<Association(Name:="ABL_DEPENDENT_ACT_TABLEID_FK", Storage:="_CTL_ABL_DEPENDENT", ThisKey:="TABLEID", OtherKey:="ACT_TABLEID", DeleteRule:="NO ACTION")>  _
	Public Property CTL_ABL_DEPENDENT() As EntitySet(Of CTL_ABL_DEPENDENT)
		Get
			Return Me._CTL_ABL_DEPENDENT
		End Get
		Set
			Me._CTL_ABL_DEPENDENT.Assign(value)
		End Set
	End Property
	
	<Association(Name:="SYNCTABLE_TABLEID_FK", Storage:="_CTL_SYNCTABLE", ThisKey:="TABLEID", OtherKey:="TABLEID", IsForeignKey:=false, IsUnique:=true, DeleteRule:="CASCADE")>  _
	Public Property CTL_SYNCTABLE() As CTL_SYNCTABLE
		Get
			Return Me._CTL_SYNCTABLE.Entity
		End Get
		Set
			Dim previousValue As CTL_SYNCTABLE = Me._CTL_SYNCTABLE.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_SYNCTABLE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing) _
							= false) Then
					Me._CTL_SYNCTABLE.Entity = Nothing
					previousValue.TBL_SYSTABLE = Nothing
				End If
				Me._CTL_SYNCTABLE.Entity = value
				If (Object.Equals(value, Nothing) = false) Then
					value.TBL_SYSTABLE = Me
				End If
				Me.SendPropertyChanged("CTL_SYNCTABLE")
			End If
		End Set
	End Property
	
	<Association(Name:="SYSCOLUMN_TABLEID_FK", Storage:="_TBL_SYSCOLUMN", ThisKey:="TABLEID", OtherKey:="TABLEID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_SYSCOLUMN() As EntitySet(Of TBL_SYSCOLUMN)
		Get
			Return Me._TBL_SYSCOLUMN
		End Get
		Set
			Me._TBL_SYSCOLUMN.Assign(value)
		End Set
	End Property
	
	<Association(Name:="SYSENTITY_SYSTABLE_TABLEID_FK", Storage:="_TBL_SYSENTITY_SYSTABLE", ThisKey:="TABLEID", OtherKey:="TABLEID", DeleteRule:="CASCADE")>  _
	Public Property TBL_SYSENTITY_SYSTABLE() As EntitySet(Of TBL_SYSENTITY_SYSTABLE)
		Get
			Return Me._TBL_SYSENTITY_SYSTABLE
		End Get
		Set
			Me._TBL_SYSENTITY_SYSTABLE.Assign(value)
		End Set
	End Property
	
	<Association(Name:="SYSTABLE_TABLEDOMAINID_FK", Storage:="_TBL_SYSTABLEDOMAIN", ThisKey:="TABLEDOMAINID", OtherKey:="TABLEDOMAINID", IsForeignKey:=true)>  _
	Public Property TBL_SYSTABLEDOMAIN() As TBL_SYSTABLEDOMAIN
		Get
			Return Me._TBL_SYSTABLEDOMAIN.Entity
		End Get
		Set
			Dim previousValue As TBL_SYSTABLEDOMAIN = Me._TBL_SYSTABLEDOMAIN.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_SYSTABLEDOMAIN.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing) _
							= false) Then
					Me._TBL_SYSTABLEDOMAIN.Entity = Nothing
					previousValue.TBL_SYSTABLE.Remove(Me)
				End If
				Me._TBL_SYSTABLEDOMAIN.Entity = value
				If (value Is Nothing) = false Then
					value.TBL_SYSTABLE.Add(Me)
					Me._TABLEDOMAINID = value.TABLEDOMAINID
				Else
					Me._TABLEDOMAINID = Nothing
				End If
				Me.SendPropertyChanged("TBL_SYSTABLEDOMAIN")
			End If
		End Set
	End Property
	
	<Association(Name:="SYSTABLEKEY_TABLEID_FK", Storage:="_TBL_SYSTABLEKEY", ThisKey:="TABLEID", OtherKey:="TABLEID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_SYSTABLEKEY() As EntitySet(Of TBL_SYSTABLEKEY)
		Get
			Return Me._TBL_SYSTABLEKEY
		End Get
		Set
			Me._TBL_SYSTABLEKEY.Assign(value)
		End Set
	End Property
	
	<Association(Name:="SYSTABLEORDER_TABLENAME_FK", Storage:="_CTL_SYSTABLEORDER", ThisKey:="TABLENAME", OtherKey:="TABLENAME", IsForeignKey:=false, IsUnique:=true, DeleteRule:="CASCADE")>  _
	Public Property CTL_SYSTABLEORDER() As CTL_SYSTABLEORDER
		Get
			Return Me._CTL_SYSTABLEORDER.Entity
		End Get
		Set
			Dim previousValue As CTL_SYSTABLEORDER = Me._CTL_SYSTABLEORDER.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_SYSTABLEORDER.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing) _
							= false) Then
					Me._CTL_SYSTABLEORDER.Entity = Nothing
					previousValue.TBL_SYSTABLE = Nothing
				End If
				Me._CTL_SYSTABLEORDER.Entity = value
				If (Object.Equals(value, Nothing) = false) Then
					value.TBL_SYSTABLE = Me
				End If
				Me.SendPropertyChanged("CTL_SYSTABLEORDER")
			End If
		End Set
	End Property
	
	<Association(Name:="VIRTUALRECORDTYPE_TABLEID_FK", Storage:="_TBL_VIRTUALRECORDTYPE", ThisKey:="TABLEID", OtherKey:="TABLEID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_VIRTUALRECORDTYPE() As EntitySet(Of TBL_VIRTUALRECORDTYPE)
		Get
			Return Me._TBL_VIRTUALRECORDTYPE
		End Get
		Set
			Me._TBL_VIRTUALRECORDTYPE.Assign(value)
		End Set
	End Property
	
	<Association(Name:="WORKFLOW_ARCHIVE_TABLEID_FK", Storage:="_TBL_WORKFLOW_ARCHIVE", ThisKey:="TABLEID", OtherKey:="TABLEID", DeleteRule:="CASCADE")>  _
	Public Property TBL_WORKFLOW_ARCHIVE() As EntitySet(Of TBL_WORKFLOW_ARCHIVE)
		Get
			Return Me._TBL_WORKFLOW_ARCHIVE
		End Get
		Set
			Me._TBL_WORKFLOW_ARCHIVE.Assign(value)
		End Set
	End Property
	
	<Association(Name:="WORKFLOW_QUEUE_TABLEID_FK", Storage:="_TBL_WORKFLOW_QUEUE", ThisKey:="TABLEID", OtherKey:="TABLEID", DeleteRule:="CASCADE")>  _
	Public Property TBL_WORKFLOW_QUEUE() As EntitySet(Of TBL_WORKFLOW_QUEUE)
		Get
			Return Me._TBL_WORKFLOW_QUEUE
		End Get
		Set
			Me._TBL_WORKFLOW_QUEUE.Assign(value)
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
	
	Private Sub attach_CTL_ABL_DEPENDENT(ByVal entity As CTL_ABL_DEPENDENT)
		Me.SendPropertyChanging
		entity.TBL_SYSTABLE = Me
	End Sub
	
	Private Sub detach_CTL_ABL_DEPENDENT(ByVal entity As CTL_ABL_DEPENDENT)
		Me.SendPropertyChanging
		entity.TBL_SYSTABLE = Nothing
	End Sub
	
	Private Sub attach_TBL_SYSCOLUMN(ByVal entity As TBL_SYSCOLUMN)
		Me.SendPropertyChanging
		entity.TBL_SYSTABLE = Me
	End Sub
	
	Private Sub detach_TBL_SYSCOLUMN(ByVal entity As TBL_SYSCOLUMN)
		Me.SendPropertyChanging
		entity.TBL_SYSTABLE = Nothing
	End Sub
	
	Private Sub attach_TBL_SYSENTITY_SYSTABLE(ByVal entity As TBL_SYSENTITY_SYSTABLE)
		Me.SendPropertyChanging
		entity.TBL_SYSTABLE = Me
	End Sub
	
	Private Sub detach_TBL_SYSENTITY_SYSTABLE(ByVal entity As TBL_SYSENTITY_SYSTABLE)
		Me.SendPropertyChanging
		entity.TBL_SYSTABLE = Nothing
	End Sub
	
	Private Sub attach_TBL_SYSTABLEKEY(ByVal entity As TBL_SYSTABLEKEY)
		Me.SendPropertyChanging
		entity.TBL_SYSTABLE = Me
	End Sub
	
	Private Sub detach_TBL_SYSTABLEKEY(ByVal entity As TBL_SYSTABLEKEY)
		Me.SendPropertyChanging
		entity.TBL_SYSTABLE = Nothing
	End Sub
	
	Private Sub attach_TBL_VIRTUALRECORDTYPE(ByVal entity As TBL_VIRTUALRECORDTYPE)
		Me.SendPropertyChanging
		entity.TBL_SYSTABLE = Me
	End Sub
	
	Private Sub detach_TBL_VIRTUALRECORDTYPE(ByVal entity As TBL_VIRTUALRECORDTYPE)
		Me.SendPropertyChanging
		entity.TBL_SYSTABLE = Nothing
	End Sub
	
	Private Sub attach_TBL_WORKFLOW_ARCHIVE(ByVal entity As TBL_WORKFLOW_ARCHIVE)
		Me.SendPropertyChanging
		entity.TBL_SYSTABLE = Me
	End Sub
	
	Private Sub detach_TBL_WORKFLOW_ARCHIVE(ByVal entity As TBL_WORKFLOW_ARCHIVE)
		Me.SendPropertyChanging
		entity.TBL_SYSTABLE = Nothing
	End Sub
	
	Private Sub attach_TBL_WORKFLOW_QUEUE(ByVal entity As TBL_WORKFLOW_QUEUE)
		Me.SendPropertyChanging
		entity.TBL_SYSTABLE = Me
	End Sub
	
	Private Sub detach_TBL_WORKFLOW_QUEUE(ByVal entity As TBL_WORKFLOW_QUEUE)
		Me.SendPropertyChanging
		entity.TBL_SYSTABLE = Nothing
	End Sub
End Class
