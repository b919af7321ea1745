Imports System
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


''' <summary>
''' One row of dbo.TBL_ACTIVITY, with only the key columns its associations use. Each foreign key
''' appears twice, as a raw ID and as a reference, and the setters keep the two in step.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_ACTIVITY")>  _
Public Class TBL_ACTIVITY
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance serves every PropertyChanging raise in this class. Its empty property
	''' name means the event never says which property is about to change; listeners only learn that
	''' this row is about to change.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ACTIVITYID As System.Guid
	
	Private _CREATEUSERID As System.Guid
	
	''' <summary>
	''' Nullable because the EDITUSERID column allows NULL. The other user IDs are plain Guids
	''' because their columns are NOT NULL.
	''' </summary>
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _ORGANIZEUSERID As System.Guid
	
	''' <summary>
	''' Short matches the SmallInt column, and the TBL_ACTIVITYTYPE setter copies that type's
	''' ACTIVITYTYPEID straight into it.
	''' </summary>
	Private _ACTIVITYTYPEID As Short
	
	Private _ACTIVITYSERIESAPPLIEDID As System.Nullable(Of System.Guid)
	
	''' <summary>
	''' Each EntitySet field holds the child rows whose ACTIVITYID points at this activity. The
	''' children own the foreign key, so these sets carry no ID field of their own.
	''' </summary>
	Private _CTL_ACTIVITY_ABL_ACTIVITY As EntitySet(Of CTL_ACTIVITY_ABL_ACTIVITY)
	
	Private _TBL_ACCESSOR_ACTIVITY As EntitySet(Of TBL_ACCESSOR_ACTIVITY)
	
	Private _TBL_ATTACHMENT As EntitySet(Of TBL_ATTACHMENT)
	
	Private _TBL_COMPANY_ACTIVITY As EntitySet(Of TBL_COMPANY_ACTIVITY)
	
	Private _TBL_CONTACT_ACTIVITY As EntitySet(Of TBL_CONTACT_ACTIVITY)
	
	Private _TBL_GROUP_ACTIVITY As EntitySet(Of TBL_GROUP_ACTIVITY)
	
	Private _TBL_OPPORTUNITY_ACTIVITY As EntitySet(Of TBL_OPPORTUNITY_ACTIVITY)
	
	''' <summary>
	''' Three EntityRef fields reach TBL_ACCESSOR, one per user column. Each keeps its own
	''' loaded-or-assigned state, so locking one user ID leaves the other two settable.
	''' </summary>
	Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)
	
	Private _EDITUSER As EntityRef(Of TBL_ACCESSOR)
	
	Private _ORGANIZEUSER As EntityRef(Of TBL_ACCESSOR)
	
	Private _TBL_ACTIVITYSERIESAPPLIED As EntityRef(Of TBL_ACTIVITYSERIESAPPLIED)
	
	Private _TBL_ACTIVITYTYPE As EntityRef(Of TBL_ACTIVITYTYPE)
	
	Public Sub New()
		MyBase.New
		' The attach and detach callbacks run whenever a child is added to or removed from a set.
		' They keep the child's TBL_ACTIVITY reference pointing at whichever activity's set it is
		' in.
		Me._CTL_ACTIVITY_ABL_ACTIVITY = New EntitySet(Of CTL_ACTIVITY_ABL_ACTIVITY)(AddressOf Me.attach_CTL_ACTIVITY_ABL_ACTIVITY, AddressOf Me.detach_CTL_ACTIVITY_ABL_ACTIVITY)
		Me._TBL_ACCESSOR_ACTIVITY = New EntitySet(Of TBL_ACCESSOR_ACTIVITY)(AddressOf Me.attach_TBL_ACCESSOR_ACTIVITY, AddressOf Me.detach_TBL_ACCESSOR_ACTIVITY)
		Me._TBL_ATTACHMENT = New EntitySet(Of TBL_ATTACHMENT)(AddressOf Me.attach_TBL_ATTACHMENT, AddressOf Me.detach_TBL_ATTACHMENT)
		Me._TBL_COMPANY_ACTIVITY = New EntitySet(Of TBL_COMPANY_ACTIVITY)(AddressOf Me.attach_TBL_COMPANY_ACTIVITY, AddressOf Me.detach_TBL_COMPANY_ACTIVITY)
		Me._TBL_CONTACT_ACTIVITY = New EntitySet(Of TBL_CONTACT_ACTIVITY)(AddressOf Me.attach_TBL_CONTACT_ACTIVITY, AddressOf Me.detach_TBL_CONTACT_ACTIVITY)
		Me._TBL_GROUP_ACTIVITY = New EntitySet(Of TBL_GROUP_ACTIVITY)(AddressOf Me.attach_TBL_GROUP_ACTIVITY, AddressOf Me.detach_TBL_GROUP_ACTIVITY)
		Me._TBL_OPPORTUNITY_ACTIVITY = New EntitySet(Of TBL_OPPORTUNITY_ACTIVITY)(AddressOf Me.attach_TBL_OPPORTUNITY_ACTIVITY, AddressOf Me.detach_TBL_OPPORTUNITY_ACTIVITY)
		' A fresh EntityRef reports HasLoadedOrAssignedValue as False. That is what lets the raw
		' ID setters run until a reference is loaded or assigned.
		Me._TBL_ACCESSOR = New EntityRef(Of TBL_ACCESSOR)
		Me._EDITUSER = New EntityRef(Of TBL_ACCESSOR)
		Me._ORGANIZEUSER = New EntityRef(Of TBL_ACCESSOR)
		Me._TBL_ACTIVITYSERIESAPPLIED = New EntityRef(Of TBL_ACTIVITYSERIESAPPLIED)
		Me._TBL_ACTIVITYTYPE = New EntityRef(Of TBL_ACTIVITYTYPE)
	End Sub
	
	''' <summary>
	''' Unlike the other ID setters, this one has no reference check, because no EntityRef in this
	''' class follows ACTIVITYID. The child sets match on it through their associations instead.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ACTIVITYID() As System.Guid
		Get
			Return Me._ACTIVITYID
		End Get
		Set
			' Events are raised and the field is written only when the value really differs.
			' Assigning the same key again therefore leaves the row unmarked as changed.
			If ((Me._ACTIVITYID = value)  _
						= false) Then
				' PropertyChanging is raised before the field is written. LINQ to SQL change
				' tracking can then capture the row as it was before the edit.
				Me.SendPropertyChanging
				Me._ACTIVITYID = value
				Me.SendPropertyChanged("ACTIVITYID")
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
				' Once the creator reference has been loaded or assigned, this ID can only change
				' through TBL_ACCESSOR. Changing it here throws, so the key and the loaded row
				' cannot disagree.
				If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._CREATEUSERID = value
				Me.SendPropertyChanged("CREATEUSERID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._EDITUSERID
		End Get
		Set
			' Equals is used instead of = because = on two Nullables yields Nothing when either
			' side is null. For example, null = someGuid gives Nothing, Nothing = false is again
			' Nothing, and If treats that as False, so a change from or to null would be skipped.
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORGANIZEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property ORGANIZEUSERID() As System.Guid
		Get
			Return Me._ORGANIZEUSERID
		End Get
		Set
			If ((Me._ORGANIZEUSERID = value)  _
						= false) Then
				If Me._ORGANIZEUSER.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._ORGANIZEUSERID = value
				Me.SendPropertyChanged("ORGANIZEUSERID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYTYPEID", DbType:="SmallInt NOT NULL")>  _
	Public Property ACTIVITYTYPEID() As Short
		Get
			Return Me._ACTIVITYTYPEID
		End Get
		Set
			' The check, lock and events follow the same pattern as CREATEUSERID, here guarded by
			' the TBL_ACTIVITYTYPE reference.
			If ((Me._ACTIVITYTYPEID = value)  _
						= false) Then
				If Me._TBL_ACTIVITYTYPE.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._ACTIVITYTYPEID = value
				Me.SendPropertyChanged("ACTIVITYTYPEID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYSERIESAPPLIEDID", DbType:="UniqueIdentifier")>  _
	Public Property ACTIVITYSERIESAPPLIEDID() As System.Nullable(Of System.Guid)
		Get
			Return Me._ACTIVITYSERIESAPPLIEDID
		End Get
		Set
			If (Me._ACTIVITYSERIESAPPLIEDID.Equals(value) = false) Then
				If Me._TBL_ACTIVITYSERIESAPPLIED.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._ACTIVITYSERIESAPPLIEDID = value
				Me.SendPropertyChanged("ACTIVITYSERIESAPPLIEDID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' No IsForeignKey is set here, so the key sits in the child table and this side only lists the
	''' children.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITY_ABL_ACTIVITY_ACTIVITYID_FK", Storage:="_CTL_ACTIVITY_ABL_ACTIVITY", ThisKey:="ACTIVITYID", OtherKey:="ACTIVITYID")>  _
	Public Property CTL_ACTIVITY_ABL_ACTIVITY() As EntitySet(Of CTL_ACTIVITY_ABL_ACTIVITY)
		Get
			Return Me._CTL_ACTIVITY_ABL_ACTIVITY
		End Get
		Set
			' Assign copies the given items into the existing set rather than replacing the set
			' object. The attach and detach callbacks wired in the constructor therefore still
			' fire for each item.
			Me._CTL_ACTIVITY_ABL_ACTIVITY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_ACTIVITY_ACTIVITYID_FK", Storage:="_TBL_ACCESSOR_ACTIVITY", ThisKey:="ACTIVITYID", OtherKey:="ACTIVITYID")>  _
	Public Property TBL_ACCESSOR_ACTIVITY() As EntitySet(Of TBL_ACCESSOR_ACTIVITY)
		Get
			Return Me._TBL_ACCESSOR_ACTIVITY
		End Get
		Set
			Me._TBL_ACCESSOR_ACTIVITY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ATTACHMENT_ACTIVITYID_FK", Storage:="_TBL_ATTACHMENT", ThisKey:="ACTIVITYID", OtherKey:="ACTIVITYID")>  _
	Public Property TBL_ATTACHMENT() As EntitySet(Of TBL_ATTACHMENT)
		Get
			Return Me._TBL_ATTACHMENT
		End Get
		Set
			Me._TBL_ATTACHMENT.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_ACTIVITY_ACTIVITYID_FK", Storage:="_TBL_COMPANY_ACTIVITY", ThisKey:="ACTIVITYID", OtherKey:="ACTIVITYID")>  _
	Public Property TBL_COMPANY_ACTIVITY() As EntitySet(Of TBL_COMPANY_ACTIVITY)
		Get
			Return Me._TBL_COMPANY_ACTIVITY
		End Get
		Set
			Me._TBL_COMPANY_ACTIVITY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_ACTIVITY_ACTIVITYID_FK", Storage:="_TBL_CONTACT_ACTIVITY", ThisKey:="ACTIVITYID", OtherKey:="ACTIVITYID")>  _
	Public Property TBL_CONTACT_ACTIVITY() As EntitySet(Of TBL_CONTACT_ACTIVITY)
		Get
			Return Me._TBL_CONTACT_ACTIVITY
		End Get
		Set
			Me._TBL_CONTACT_ACTIVITY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_ACTIVITY_ACTIVITYID_FK", Storage:="_TBL_GROUP_ACTIVITY", ThisKey:="ACTIVITYID", OtherKey:="ACTIVITYID")>  _
	Public Property TBL_GROUP_ACTIVITY() As EntitySet(Of TBL_GROUP_ACTIVITY)
		Get
			Return Me._TBL_GROUP_ACTIVITY
		End Get
		Set
			Me._TBL_GROUP_ACTIVITY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_ACTIVITY_ACTIVITYID_FK", Storage:="_TBL_OPPORTUNITY_ACTIVITY", ThisKey:="ACTIVITYID", OtherKey:="ACTIVITYID")>  _
	Public Property TBL_OPPORTUNITY_ACTIVITY() As EntitySet(Of TBL_OPPORTUNITY_ACTIVITY)
		Get
			Return Me._TBL_OPPORTUNITY_ACTIVITY
		End Get
		Set
			Me._TBL_OPPORTUNITY_ACTIVITY.Assign(value)
		End Set
	End Property
	
	''' <summary>
	''' This reference follows CREATEUSERID, so it is the creator, not the editor or organizer.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITY_CREATEUSERID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="CREATEUSERID", OtherKey:="ACCESSORID", IsForeignKey:=true)>  _
	Public Property TBL_ACCESSOR() As TBL_ACCESSOR
		Get
			' Reading Entity can load the accessor row on first access when deferred loading is in
			' use. After that, HasLoadedOrAssignedValue is True and CREATEUSERID is locked.
			Return Me._TBL_ACCESSOR.Entity
		End Get
		Set
			Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
			' The OrElse branch lets a first assignment of Nothing go through even though it
			' equals the current Nothing. Doing so marks the reference as assigned, which also
			' locks CREATEUSERID.
			If (Object.Equals(previousValue, value)=false)  _
						OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = false) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' Entity is cleared before the old accessor's collection is updated. If that
					' collection calls back into this setter, the nested call finds the old and
					' new values both Nothing with the reference already assigned, and stops
					' instead of recursing.
					Me._TBL_ACCESSOR.Entity = Nothing
					previousValue.TBL_ACTIVITY.Remove(Me)
				End If
				' The new entity is stored before Add for the same reason. A callback that sets
				' this property to value finds Object.Equals true and does nothing.
				Me._TBL_ACCESSOR.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_ACTIVITY.Add(Me)
					' The key is written to the field directly, bypassing CREATEUSERID. That
					' setter would throw here, because the reference now has a value.
					Me._CREATEUSERID = value.ACCESSORID
				Else
					' A NOT NULL Guid column cannot hold NULL, so removing the creator leaves the
					' default Guid in the ID field rather than an empty value.
					Me._CREATEUSERID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_ACCESSOR")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITY_EDITUSERID_FK", Storage:="_EDITUSER", ThisKey:="EDITUSERID", OtherKey:="ACCESSORID", IsForeignKey:=true)>  _
	Public Property EDITUSER() As TBL_ACCESSOR
		Get
			Return Me._EDITUSER.Entity
		End Get
		Set
			Dim previousValue As TBL_ACCESSOR = Me._EDITUSER.Entity
			If (Object.Equals(previousValue, value)=false)  _
						OrElse (Me._EDITUSER.HasLoadedOrAssignedValue = false) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._EDITUSER.Entity = Nothing
					' Each user role uses its own collection on TBL_ACCESSOR: TBL_ACTIVITY for the
					' creator, ACTIVITY_EDITUSERID_FK for the editor, ACTIVITY_ORGANIZEUSERID_FK
					' for the organizer. Swapping them would list this activity under the wrong
					' role.
					previousValue.ACTIVITY_EDITUSERID_FK.Remove(Me)
				End If
				Me._EDITUSER.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.ACTIVITY_EDITUSERID_FK.Add(Me)
					Me._EDITUSERID = value.ACCESSORID
				Else
					' This is the only user reference whose key becomes a real null when cleared,
					' because EDITUSERID is nullable.
					Me._EDITUSERID = CType(Nothing,System.Nullable(Of System.Guid))
				End If
				Me.SendPropertyChanged("EDITUSER")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITY_ORGANIZEUSERID_FK", Storage:="_ORGANIZEUSER", ThisKey:="ORGANIZEUSERID", OtherKey:="ACCESSORID", IsForeignKey:=true)>  _
	Public Property ORGANIZEUSER() As TBL_ACCESSOR
		Get
			Return Me._ORGANIZEUSER.Entity
		End Get
		Set
			Dim previousValue As TBL_ACCESSOR = Me._ORGANIZEUSER.Entity
			If (Object.Equals(previousValue, value)=false)  _
						OrElse (Me._ORGANIZEUSER.HasLoadedOrAssignedValue = false) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._ORGANIZEUSER.Entity = Nothing
					previousValue.ACTIVITY_ORGANIZEUSERID_FK.Remove(Me)
				End If
				Me._ORGANIZEUSER.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.ACTIVITY_ORGANIZEUSERID_FK.Add(Me)
					Me._ORGANIZEUSERID = value.ACCESSORID
				Else
					' As with the creator, a cleared organizer leaves the default Guid, since
					' ORGANIZEUSERID cannot be null.
					Me._ORGANIZEUSERID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("ORGANIZEUSER")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITY_ACTIVITYSERIESAPPLIEDID_FK", Storage:="_TBL_ACTIVITYSERIESAPPLIED", ThisKey:="ACTIVITYSERIESAPPLIEDID", OtherKey:="ACTIVITYSERIESAPPLIEDID", IsForeignKey:=true)>  _
	Public Property TBL_ACTIVITYSERIESAPPLIED() As TBL_ACTIVITYSERIESAPPLIED
		Get
			Return Me._TBL_ACTIVITYSERIESAPPLIED.Entity
		End Get
		Set
			Dim previousValue As TBL_ACTIVITYSERIESAPPLIED = Me._TBL_ACTIVITYSERIESAPPLIED.Entity
			If (Object.Equals(previousValue, value)=false)  _
						OrElse (Me._TBL_ACTIVITYSERIESAPPLIED.HasLoadedOrAssignedValue = false) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_ACTIVITYSERIESAPPLIED.Entity = Nothing
					previousValue.TBL_ACTIVITY.Remove(Me)
				End If
				Me._TBL_ACTIVITYSERIESAPPLIED.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_ACTIVITY.Add(Me)
					' The key is taken from the series row itself, so assigning a series whose own
					' ACTIVITYSERIESAPPLIEDID is still unset copies that unset value.
					Me._ACTIVITYSERIESAPPLIEDID = value.ACTIVITYSERIESAPPLIEDID
				Else
					Me._ACTIVITYSERIESAPPLIEDID = CType(Nothing,System.Nullable(Of System.Guid))
				End If
				Me.SendPropertyChanged("TBL_ACTIVITYSERIESAPPLIED")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITY_ACTIVITYTYPEID_FK", Storage:="_TBL_ACTIVITYTYPE", ThisKey:="ACTIVITYTYPEID", OtherKey:="ACTIVITYTYPEID", IsForeignKey:=true)>  _
	Public Property TBL_ACTIVITYTYPE() As TBL_ACTIVITYTYPE
		Get
			Return Me._TBL_ACTIVITYTYPE.Entity
		End Get
		Set
			Dim previousValue As TBL_ACTIVITYTYPE = Me._TBL_ACTIVITYTYPE.Entity
			If (Object.Equals(previousValue, value)=false)  _
						OrElse (Me._TBL_ACTIVITYTYPE.HasLoadedOrAssignedValue = false) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_ACTIVITYTYPE.Entity = Nothing
					previousValue.TBL_ACTIVITY.Remove(Me)
				End If
				Me._TBL_ACTIVITYTYPE.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_ACTIVITY.Add(Me)
					Me._ACTIVITYTYPEID = value.ACTIVITYTYPEID
				Else
					' CType(Nothing, Short) is 0, so clearing the activity type leaves
					' ACTIVITYTYPEID at 0.
					Me._ACTIVITYTYPEID = CType(Nothing,Short)
				End If
				' The event names the reference property, not ACTIVITYTYPEID, even though both
				' changed.
				Me.SendPropertyChanged("TBL_ACTIVITYTYPE")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Overridable, so a derived class can intercept or suppress the notice. Every setter and every
	''' attach and detach callback goes through here.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		' PropertyChangingEvent is the backing field Visual Basic creates for the event, and it is
		' Nothing while no handler is attached.
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		' Checking for handlers first means no PropertyChangedEventArgs is allocated when nobody
		' listens.
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' The parent raises PropertyChanging first, since its set is changing, then points the child
	''' at this activity. The child's own setter is left to bring the child's ACTIVITYID in line.
	''' </summary>
	Private Sub attach_CTL_ACTIVITY_ABL_ACTIVITY(ByVal entity As CTL_ACTIVITY_ABL_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITY = Me
	End Sub
	
	''' <summary>
	''' Clearing the child's reference is the reverse of the attach step and runs when the child is
	''' removed from the set, including through Assign.
	''' </summary>
	Private Sub detach_CTL_ACTIVITY_ABL_ACTIVITY(ByVal entity As CTL_ACTIVITY_ABL_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITY = Nothing
	End Sub
	
	''' <summary>
	''' Same attach pattern for accessor-activity rows.
	''' </summary>
	Private Sub attach_TBL_ACCESSOR_ACTIVITY(ByVal entity As TBL_ACCESSOR_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITY = Me
	End Sub
	
	Private Sub detach_TBL_ACCESSOR_ACTIVITY(ByVal entity As TBL_ACCESSOR_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITY = Nothing
	End Sub
	
	''' <summary>
	''' Same attach pattern for attachment rows.
	''' </summary>
	Private Sub attach_TBL_ATTACHMENT(ByVal entity As TBL_ATTACHMENT)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITY = Me
	End Sub
	
	Private Sub detach_TBL_ATTACHMENT(ByVal entity As TBL_ATTACHMENT)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITY = Nothing
	End Sub
	
	''' <summary>
	''' Same attach pattern for company links.
	''' </summary>
	Private Sub attach_TBL_COMPANY_ACTIVITY(ByVal entity As TBL_COMPANY_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITY = Me
	End Sub
	
	Private Sub detach_TBL_COMPANY_ACTIVITY(ByVal entity As TBL_COMPANY_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITY = Nothing
	End Sub
	
	''' <summary>
	''' Same attach pattern for contact links.
	''' </summary>
	Private Sub attach_TBL_CONTACT_ACTIVITY(ByVal entity As TBL_CONTACT_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITY = Me
	End Sub
	
	Private Sub detach_TBL_CONTACT_ACTIVITY(ByVal entity As TBL_CONTACT_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITY = Nothing
	End Sub
	
	''' <summary>
	''' Same attach pattern for group links.
	''' </summary>
	Private Sub attach_TBL_GROUP_ACTIVITY(ByVal entity As TBL_GROUP_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITY = Me
	End Sub
	
	Private Sub detach_TBL_GROUP_ACTIVITY(ByVal entity As TBL_GROUP_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITY = Nothing
	End Sub
	
	''' <summary>
	''' Same attach pattern for opportunity links.
	''' </summary>
	Private Sub attach_TBL_OPPORTUNITY_ACTIVITY(ByVal entity As TBL_OPPORTUNITY_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITY = Me
	End Sub
	
	''' <summary>
	''' Same detach pattern for opportunity links.
	''' </summary>
	Private Sub detach_TBL_OPPORTUNITY_ACTIVITY(ByVal entity As TBL_OPPORTUNITY_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITY = Nothing
	End Sub
End Class
