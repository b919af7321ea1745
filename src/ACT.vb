' Maps two database tables to LINQ to SQL entity classes, a pick list and its link rows to system
' columns, and keeps paired objects consistent in memory. Each scalar setter does nothing when the
' value is unchanged; otherwise it raises PropertyChanging, stores the field, then raises
' PropertyChanged with the property name. The association setters on the link class remove the row
' from the old parent's collection, add it to the new parent's collection and copy the parent's
' key into the row's own key field. In the other direction, the pick list's EntitySet callbacks
' set each added child's back-reference to the pick list and clear it on removal. A foreign-key
' scalar setter throws once its reference is loaded or assigned, so a key must be set before the
' reference, or changed through the reference.
Option Strict Off
Option Explicit On


''' <summary>
''' Entity for dbo.TBL_PICKLIST, keyed by PICKLISTID. It is the parent of activity types, link rows
''' and items, and the child of a system data type through DATATYPEID.
''' </summary>
<Global.System.Data.Linq.Mapping.Table(Name:="dbo.TBL_PICKLIST")>  _
Public Class TBL_PICKLIST
	Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name is reused for every PropertyChanging raise,
	''' so listeners are told that some property on the object is about to change, not which one.
	''' </summary>
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _PICKLISTID As System.Guid
	
	Private _ISCUSTOM As Boolean
	
	Private _TYPENUM As Byte
	
	Private _ISEDITLIST As Boolean
	
	Private _ISAUTOINSERT As Boolean
	
	''' <summary>
	''' Holds the same value as TBL_SYSDATATYPE's DATATYPEID once that reference is set, because the
	''' reference setter writes this field directly.
	''' </summary>
	Private _DATATYPEID As Byte
	
	Private _NAME As String
	
	Private _DESCRIPTION As String
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _EDITDATE As System.Nullable(Of Date)
	
	''' <summary>
	''' The EntitySet and EntityRef fields hold the related objects; only the constructor creates
	''' them, and the property setters change their contents rather than replacing them.
	''' </summary>
	Private _TBL_ACTIVITYTYPE As Global.System.Data.Linq.EntitySet(Of TBL_ACTIVITYTYPE)
	
	Private _TBL_SYSDATATYPE As Global.System.Data.Linq.EntityRef(Of TBL_SYSDATATYPE)
	
	Private _TBL_PICKLIST_SYSCOLUMN As Global.System.Data.Linq.EntitySet(Of TBL_PICKLIST_SYSCOLUMN)
	
	Private _TBL_PICKLISTITEM As Global.System.Data.Linq.EntitySet(Of TBL_PICKLISTITEM)
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Public Sub New()
		MyBase.New
		' The attach and detach callbacks run when an entity is added to or removed from this set,
		' which is how the child's back-reference follows the collection.
		Me._TBL_ACTIVITYTYPE = New Global.System.Data.Linq.EntitySet(Of TBL_ACTIVITYTYPE)(AddressOf Me.attach_TBL_ACTIVITYTYPE, AddressOf Me.detach_TBL_ACTIVITYTYPE)
		' A new EntityRef has no loaded or assigned value, so DATATYPEID stays writable until
		' TBL_SYSDATATYPE is loaded or assigned.
		Me._TBL_SYSDATATYPE = New Global.System.Data.Linq.EntityRef(Of TBL_SYSDATATYPE)()
		Me._TBL_PICKLIST_SYSCOLUMN = New Global.System.Data.Linq.EntitySet(Of TBL_PICKLIST_SYSCOLUMN)(AddressOf Me.attach_TBL_PICKLIST_SYSCOLUMN, AddressOf Me.detach_TBL_PICKLIST_SYSCOLUMN)
		Me._TBL_PICKLISTITEM = New Global.System.Data.Linq.EntitySet(Of TBL_PICKLISTITEM)(AddressOf Me.attach_TBL_PICKLISTITEM, AddressOf Me.detach_TBL_PICKLISTITEM)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PICKLISTID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property PICKLISTID() As System.Guid
		Get
			Return Me._PICKLISTID
		End Get
		Set
			' Assigning the value already held skips both events, so change tracking sees no edit.
			If ((Me._PICKLISTID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._PICKLISTID = value
				Me.SendPropertyChanged("PICKLISTID")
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISEDITLIST", DbType:="Bit NOT NULL")>  _
	Public Property ISEDITLIST() As Boolean
		Get
			Return Me._ISEDITLIST
		End Get
		Set
			If ((Me._ISEDITLIST = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISEDITLIST = value
				Me.SendPropertyChanged("ISEDITLIST")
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
				Me.SendPropertyChanging
				Me._ISAUTOINSERT = value
				Me.SendPropertyChanged("ISAUTOINSERT")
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
				' Once the data type is loaded or assigned, changing the key alone would disagree
				' with it. For example, with a data type whose DATATYPEID is 3 loaded, setting
				' DATATYPEID to 5 throws; assign a different TBL_SYSDATATYPE instead.
				If Me._TBL_SYSDATATYPE.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._DATATYPEID = value
				Me.SendPropertyChanged("DATATYPEID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property NAME() As String
		Get
			Return Me._NAME
		End Get
		Set
			' String.Equals handles Nothing on either side, but treats Nothing and an empty string
			' as different, so switching between them counts as a change and raises both events.
			If (String.Equals(Me._NAME, value) = false) Then
				Me.SendPropertyChanging
				Me._NAME = value
				Me.SendPropertyChanged("NAME")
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
				Me.SendPropertyChanging
				Me._DESCRIPTION = value
				Me.SendPropertyChanged("DESCRIPTION")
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
			' Nullable Equals treats two empty values as equal and an empty value against a set
			' one as different, so clearing EDITUSERID raises the events.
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
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITYTYPE_REGARDING_PICKLISTID_FK", Storage:="_TBL_ACTIVITYTYPE", ThisKey:="PICKLISTID", OtherKey:="REGARDING_PICKLISTID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_ACTIVITYTYPE() As Global.System.Data.Linq.EntitySet(Of TBL_ACTIVITYTYPE)
		Get
			Return Me._TBL_ACTIVITYTYPE
		End Get
		Set
			' Assign changes the contents of the existing set instead of replacing the EntitySet
			' object, so the callbacks wired in the constructor stay in effect.
			Me._TBL_ACTIVITYTYPE.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PICKLIST_DATATYPEID_FK", Storage:="_TBL_SYSDATATYPE", ThisKey:="DATATYPEID", OtherKey:="DATATYPEID", IsForeignKey:=true)>  _
	Public Property TBL_SYSDATATYPE() As TBL_SYSDATATYPE
		Get
			Return Me._TBL_SYSDATATYPE.Entity
		End Get
		Set
			Dim previousValue As TBL_SYSDATATYPE = Me._TBL_SYSDATATYPE.Entity
			' The setter also runs when value equals the current entity but nothing is loaded or
			' assigned yet, such as assigning Nothing to an unloaded reference, so that the
			' reference becomes marked as assigned.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_SYSDATATYPE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' The reference is cleared before the old parent's collection is changed, so
					' any call back into this setter during removal finds Nothing already stored
					' and stops.
					Me._TBL_SYSDATATYPE.Entity = Nothing
					previousValue.TBL_PICKLIST.Remove(Me)
				End If
				Me._TBL_SYSDATATYPE.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_PICKLIST.Add(Me)
					' The key field is written directly because the DATATYPEID setter would throw
					' now that the reference is assigned. For example, a data type with DATATYPEID
					' 7 leaves _DATATYPEID at 7.
					Me._DATATYPEID = value.DATATYPEID
				Else
					' Clearing the reference resets the key to 0.
					Me._DATATYPEID = CType(0,Byte)
				End If
				Me.SendPropertyChanged("TBL_SYSDATATYPE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PICKLIST_SYSCOLUMN_PICKLISTID_FK", Storage:="_TBL_PICKLIST_SYSCOLUMN", ThisKey:="PICKLISTID", OtherKey:="PICKLISTID", DeleteRule:="CASCADE")>  _
	Public Property TBL_PICKLIST_SYSCOLUMN() As Global.System.Data.Linq.EntitySet(Of TBL_PICKLIST_SYSCOLUMN)
		Get
			Return Me._TBL_PICKLIST_SYSCOLUMN
		End Get
		Set
			Me._TBL_PICKLIST_SYSCOLUMN.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PICKLISTITEM_PICKLISTID_FK", Storage:="_TBL_PICKLISTITEM", ThisKey:="PICKLISTID", OtherKey:="PICKLISTID", DeleteRule:="CASCADE")>  _
	Public Property TBL_PICKLISTITEM() As Global.System.Data.Linq.EntitySet(Of TBL_PICKLISTITEM)
		Get
			Return Me._TBL_PICKLISTITEM
		End Get
		Set
			Me._TBL_PICKLISTITEM.Assign(value)
		End Set
	End Property
	
	''' <summary>
	''' Raises only when a handler is attached, checked through the event's backing field, and uses
	''' the shared empty-name arguments.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' Unlike SendPropertyChanging, this creates new arguments on each call, carrying the
	''' property's name.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' Runs when an activity type is added to TBL_ACTIVITYTYPE and points the child at this pick
	''' list, so callers only need to change the collection.
	''' </summary>
	Private Sub attach_TBL_ACTIVITYTYPE(ByVal entity As TBL_ACTIVITYTYPE)
		Me.SendPropertyChanging
		entity.TBL_PICKLIST = Me
	End Sub
	
	''' <summary>
	''' Clears the child's back-reference on removal from the set; the child's own setter decides
	''' what follows.
	''' </summary>
	Private Sub detach_TBL_ACTIVITYTYPE(ByVal entity As TBL_ACTIVITYTYPE)
		Me.SendPropertyChanging
		entity.TBL_PICKLIST = Nothing
	End Sub
	
	Private Sub attach_TBL_PICKLIST_SYSCOLUMN(ByVal entity As TBL_PICKLIST_SYSCOLUMN)
		Me.SendPropertyChanging
		' This goes through TBL_PICKLIST_SYSCOLUMN.TBL_PICKLIST's setter, which also copies this
		' pick list's PICKLISTID into the row's key field.
		entity.TBL_PICKLIST = Me
	End Sub
	
	Private Sub detach_TBL_PICKLIST_SYSCOLUMN(ByVal entity As TBL_PICKLIST_SYSCOLUMN)
		Me.SendPropertyChanging
		' The row's setter, marked DeleteOnNull, resets its PICKLISTID to an empty Guid when the
		' reference is set to Nothing.
		entity.TBL_PICKLIST = Nothing
	End Sub
	
	Private Sub attach_TBL_PICKLISTITEM(ByVal entity As TBL_PICKLISTITEM)
		Me.SendPropertyChanging
		entity.TBL_PICKLIST = Me
	End Sub
	
	Private Sub detach_TBL_PICKLISTITEM(ByVal entity As TBL_PICKLISTITEM)
		Me.SendPropertyChanging
		entity.TBL_PICKLIST = Nothing
	End Sub
End Class

''' <summary>
''' Entity for dbo.TBL_PICKLIST_SYSCOLUMN. It links one pick list to one system column and carries
''' per-column display flags. Its primary key is the pair PICKLISTID and COLUMNID, each of which is
''' also a foreign key.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_PICKLIST_SYSCOLUMN")>  _
Public Class TBL_PICKLIST_SYSCOLUMN
	Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _PICKLISTID As System.Guid
	
	Private _COLUMNID As System.Guid
	
	Private _ISLIMITTOLIST As Boolean
	
	Private _ISMULTISELECT As Boolean
	
	Private _ISSHOWDESC As Boolean
	
	Private _ISTYPEAHEAD As Boolean
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _EDITDATE As System.Nullable(Of Date)
	
	Private _TBL_SYSCOLUMN As Global.System.Data.Linq.EntityRef(Of TBL_SYSCOLUMN)
	
	Private _TBL_PICKLIST As Global.System.Data.Linq.EntityRef(Of TBL_PICKLIST)
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Public Sub New()
		MyBase.New
		Me._TBL_SYSCOLUMN = New Global.System.Data.Linq.EntityRef(Of TBL_SYSCOLUMN)()
		Me._TBL_PICKLIST = New Global.System.Data.Linq.EntityRef(Of TBL_PICKLIST)()
	End Sub
	
	''' <summary>
	''' Half of the composite key, so it identifies the row together with COLUMNID and is locked
	''' once TBL_PICKLIST is loaded or assigned.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PICKLISTID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property PICKLISTID() As System.Guid
		Get
			Return Me._PICKLISTID
		End Get
		Set
			If ((Me._PICKLISTID = value)  _
						= false) Then
				' Throws if the pick list reference is loaded or assigned. To move the row to
				' another pick list, assign TBL_PICKLIST, which updates this field itself.
				If Me._TBL_PICKLIST.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._PICKLISTID = value
				Me.SendPropertyChanged("PICKLISTID")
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
				' The same rule as PICKLISTID, applied to the system column reference.
				If Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._COLUMNID = value
				Me.SendPropertyChanged("COLUMNID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISLIMITTOLIST", DbType:="Bit NOT NULL")>  _
	Public Property ISLIMITTOLIST() As Boolean
		Get
			Return Me._ISLIMITTOLIST
		End Get
		Set
			If ((Me._ISLIMITTOLIST = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISLIMITTOLIST = value
				Me.SendPropertyChanged("ISLIMITTOLIST")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISMULTISELECT", DbType:="Bit NOT NULL")>  _
	Public Property ISMULTISELECT() As Boolean
		Get
			Return Me._ISMULTISELECT
		End Get
		Set
			If ((Me._ISMULTISELECT = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISMULTISELECT = value
				Me.SendPropertyChanged("ISMULTISELECT")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISSHOWDESC", DbType:="Bit NOT NULL")>  _
	Public Property ISSHOWDESC() As Boolean
		Get
			Return Me._ISSHOWDESC
		End Get
		Set
			If ((Me._ISSHOWDESC = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISSHOWDESC = value
				Me.SendPropertyChanged("ISSHOWDESC")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISTYPEAHEAD", DbType:="Bit NOT NULL")>  _
	Public Property ISTYPEAHEAD() As Boolean
		Get
			Return Me._ISTYPEAHEAD
		End Get
		Set
			If ((Me._ISTYPEAHEAD = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISTYPEAHEAD = value
				Me.SendPropertyChanged("ISTYPEAHEAD")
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
	
	''' <summary>
	''' DeleteOnNull marks the row for deletion by LINQ to SQL when this reference is set to
	''' Nothing, because the row cannot exist without its column.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PICKLIST_SYSCOLUMN_COLUMNID_FK", Storage:="_TBL_SYSCOLUMN", ThisKey:="COLUMNID", OtherKey:="COLUMNID", IsForeignKey:=true, DeleteOnNull:=true)>  _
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
					' Entity was cleared just before this call, so a call back into this setter
					' during removal finds Nothing and makes no change.
					previousValue.TBL_PICKLIST_SYSCOLUMN.Remove(Me)
				End If
				Me._TBL_SYSCOLUMN.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_PICKLIST_SYSCOLUMN.Add(Me)
					Me._COLUMNID = value.COLUMNID
				Else
					' With no column, the key falls back to an empty Guid.
					Me._COLUMNID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_SYSCOLUMN")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PICKLIST_SYSCOLUMN_PICKLISTID_FK", Storage:="_TBL_PICKLIST", ThisKey:="PICKLISTID", OtherKey:="PICKLISTID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_PICKLIST() As TBL_PICKLIST
		Get
			Return Me._TBL_PICKLIST.Entity
		End Get
		Set
			Dim previousValue As TBL_PICKLIST = Me._TBL_PICKLIST.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_PICKLIST.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' Clearing first stops a loop. Remove on the pick list's set runs
					' detach_TBL_PICKLIST_SYSCOLUMN, which assigns Nothing here again;
					' previousValue is then Nothing and the reference counts as assigned, so the
					' condition fails and nothing happens.
					Me._TBL_PICKLIST.Entity = Nothing
					previousValue.TBL_PICKLIST_SYSCOLUMN.Remove(Me)
				End If
				Me._TBL_PICKLIST.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					' Adding to the parent's set runs attach_TBL_PICKLIST_SYSCOLUMN, which assigns
					' this row back to the same pick list. That pick list is now already stored
					' and assigned, so the nested call makes no change.
					value.TBL_PICKLIST_SYSCOLUMN.Add(Me)
					' The key is copied from the parent. For example, assigning a pick list whose
					' PICKLISTID is G makes this row's PICKLISTID G without going through the
					' throwing setter.
					Me._PICKLISTID = value.PICKLISTID
				Else
					Me._PICKLISTID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_PICKLIST")
			End If
		End Set
	End Property
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' Each call creates new arguments carrying the name of the changed property, and nothing is
	''' raised when no handler is attached.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
