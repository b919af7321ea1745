' Maps two database tables to LINQ to SQL entity classes, so a DataContext can load, track and
' save their rows. Each column property changes its field only when the new value differs, and it
' raises PropertyChanging before the write and PropertyChanged after it, which lets the context's
' change tracker see the edit. Associations are kept two-way. An EntityRef setter removes this row
' from the old parent's set, adds it to the new parent's set and copies the parent's key into the
' foreign-key field. EntitySet attach and detach callbacks set or clear the child's back
' reference. A raw foreign-key setter throws once its reference has been loaded or assigned, so
' the key and the reference cannot disagree.
Imports System.Data.Linq.Mapping

''' <summary>
''' LINQ to SQL reads rows of this table into instances of this class and writes changed instances
''' back through the column attributes below.
''' </summary>
<Table(Name:="dbo.TBL_ACCESSOR_ACTIVITY")>
Public Class TBL_ACCESSOR_ACTIVITY
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backs the primary key. The context identifies this row by this value, and child rows point
    ''' at it through ACCESSOR_ACTIVITYID.
    ''' </summary>
    Private _ACCESSOR_ACTIVITYID As System.Guid

    Private _ACTIVITYID As System.Guid

    Private _ACCESSORID As System.Guid

    Private _ISBASERECORD As Boolean

    Private _ISACKNOWLEDGED As Boolean

    Private _ACTIVITYPRIORITYID As System.Byte

    Private _ISALARMED As Boolean

    ''' <summary>
    ''' Nullable field, because the Int column allows NULL. Nothing here maps to SQL NULL.
    ''' </summary>
    Private _LEADMINUTES As System.Nullable(Of Integer)

    Private _ISBANNER As Boolean

    Private _BANNERCOLOR As System.Nullable(Of Integer)

    Private _STATUSNUM As System.Byte

    ''' <summary>
    ''' The three string fields below hold NVarChar(MAX) text, and nothing in this class parses or
    ''' checks it.
    ''' </summary>
    Private _ALARMCLEARED_DATES As String

    Private _CLEARED_DATES As String

    Private _STATUSEXCEPTION_DATES As String

    ''' <summary>
    ''' EntityRef holders start out with no entity and HasLoadedOrAssignedValue False. They become
    ''' set once the context loads the parent or a setter assigns one.
    ''' </summary>
    Private _TBL_ACCESSOR As System.Data.Linq.EntityRef(Of TBL_ACCESSOR)

    Private _TBL_ACTIVITY As System.Data.Linq.EntityRef(Of TBL_ACTIVITY)

    Private _TBL_ACTIVITYPRIORITY As System.Data.Linq.EntityRef(Of TBL_ACTIVITYPRIORITY)

    ''' <summary>
    ''' Child collections. The constructor creates them with callbacks so that membership and each
    ''' child's back reference stay in step.
    ''' </summary>
    Private _TBL_ACCESSOR_ACTIVITY_CLEARED As System.Data.Linq.EntitySet(Of TBL_ACCESSOR_ACTIVITY_CLEARED)

    Private _TBL_ALARMSNOOZE As System.Data.Linq.EntitySet(Of TBL_ALARMSNOOZE)

    ''' <summary>
    ''' The EntityRef fields are value types, so CType(Nothing, ...) resets them to their empty
    ''' default. The EntitySets get attach and detach delegates, which run for each entity added to
    ''' or removed from them.
    ''' </summary>
    Public Sub New()
        Me._TBL_ACCESSOR = CType(Nothing, System.Data.Linq.EntityRef(Of TBL_ACCESSOR))
        Me._TBL_ACTIVITY = CType(Nothing, System.Data.Linq.EntityRef(Of TBL_ACTIVITY))
        Me._TBL_ACTIVITYPRIORITY = CType(Nothing, System.Data.Linq.EntityRef(Of TBL_ACTIVITYPRIORITY))
        Me._TBL_ACCESSOR_ACTIVITY_CLEARED = New System.Data.Linq.EntitySet(Of TBL_ACCESSOR_ACTIVITY_CLEARED)(AddressOf Me.attach_TBL_ACCESSOR_ACTIVITY_CLEARED, AddressOf Me.detach_TBL_ACCESSOR_ACTIVITY_CLEARED)
        Me._TBL_ALARMSNOOZE = New System.Data.Linq.EntitySet(Of TBL_ALARMSNOOZE)(AddressOf Me.attach_TBL_ALARMSNOOZE, AddressOf Me.detach_TBL_ALARMSNOOZE)
    End Sub


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSOR_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property ACCESSOR_ACTIVITYID() As System.Guid
        Get
            Return Me._ACCESSOR_ACTIVITYID
        End Get
        Set(ByVal value As System.Guid)
            ' The primary key setter has no reference guard, because no EntityRef in this class is
            ' keyed on it. It only raises events when the Guid actually changes.
            If (Me._ACCESSOR_ACTIVITYID <> value) Then
                ' Changing is raised before the field is written, so a tracker listening to it
                ' still sees the original value.
                Me.SendPropertyChanging()
                Me._ACCESSOR_ACTIVITYID = value
                Me.SendPropertyChanged("ACCESSOR_ACTIVITYID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property ACTIVITYID() As System.Guid
        Get
            Return Me._ACTIVITYID
        End Get
        Set(ByVal value As System.Guid)
            ' Writing the same value is a no-op: no events fire and no change is recorded.
            If ((Me._ACTIVITYID = value) _
                        = False) Then
                ' If the TBL_ACTIVITY reference already holds an entity, changing only the raw key
                ' would leave it pointing at the old parent. Such a change throws, so callers must
                ' assign TBL_ACTIVITY instead.
                If Me._TBL_ACTIVITY.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._ACTIVITYID = value
                Me.SendPropertyChanged("ACTIVITYID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property ACCESSORID() As System.Guid
        Get
            Return Me._ACCESSORID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._ACCESSORID = value) _
                        = False) Then
                ' Same guard as ACTIVITYID, tied to the TBL_ACCESSOR reference.
                If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._ACCESSORID = value
                Me.SendPropertyChanged("ACCESSORID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISBASERECORD", DbType:="Bit NOT NULL")> _
    Public Property ISBASERECORD() As Boolean
        Get
            Return Me._ISBASERECORD
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISBASERECORD = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ISBASERECORD = value
                Me.SendPropertyChanged("ISBASERECORD")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISACKNOWLEDGED", DbType:="Bit NOT NULL")> _
    Public Property ISACKNOWLEDGED() As Boolean
        Get
            Return Me._ISACKNOWLEDGED
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISACKNOWLEDGED = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ISACKNOWLEDGED = value
                Me.SendPropertyChanged("ISACKNOWLEDGED")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYPRIORITYID", DbType:="TinyInt NOT NULL")> _
    Public Property ACTIVITYPRIORITYID() As System.Byte
        Get
            Return Me._ACTIVITYPRIORITYID
        End Get
        Set(ByVal value As System.Byte)
            If ((Me._ACTIVITYPRIORITYID = value) _
                        = False) Then
                ' Same guard, tied to the TBL_ACTIVITYPRIORITY reference. Once that reference is
                ' set, change the priority through it, not through this byte.
                If Me._TBL_ACTIVITYPRIORITY.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._ACTIVITYPRIORITYID = value
                Me.SendPropertyChanged("ACTIVITYPRIORITYID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISALARMED", DbType:="Bit NOT NULL")> _
    Public Property ISALARMED() As Boolean
        Get
            Return Me._ISALARMED
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISALARMED = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ISALARMED = value
                Me.SendPropertyChanged("ISALARMED")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LEADMINUTES", DbType:="Int")> _
    Public Property LEADMINUTES() As System.Nullable(Of Integer)
        Get
            Return Me._LEADMINUTES
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal, but Nothing and 0 as different.
            ' Setting 0 on a NULL value therefore raises both events and marks the row changed.
            If (Me._LEADMINUTES.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._LEADMINUTES = value
                Me.SendPropertyChanged("LEADMINUTES")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISBANNER", DbType:="Bit NOT NULL")> _
    Public Property ISBANNER() As Boolean
        Get
            Return Me._ISBANNER
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISBANNER = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ISBANNER = value
                Me.SendPropertyChanged("ISBANNER")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BANNERCOLOR", DbType:="Int")> _
    Public Property BANNERCOLOR() As System.Nullable(Of Integer)
        Get
            Return Me._BANNERCOLOR
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Same Nullable comparison as LEADMINUTES. For example, changing Nothing to 5 or 5 to
            ' Nothing counts as a change.
            If (Me._BANNERCOLOR.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._BANNERCOLOR = value
                Me.SendPropertyChanged("BANNERCOLOR")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSNUM", DbType:="TinyInt NOT NULL")> _
    Public Property STATUSNUM() As System.Byte
        Get
            Return Me._STATUSNUM
        End Get
        Set(ByVal value As System.Byte)
            If ((Me._STATUSNUM = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._STATUSNUM = value
                Me.SendPropertyChanged("STATUSNUM")
            End If
        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck.Never leaves this column out of the optimistic-concurrency WHERE clause. Another
    ''' user's edit to it alone won't cause a change conflict on submit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALARMCLEARED_DATES", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ALARMCLEARED_DATES() As String
        Get
            Return Me._ALARMCLEARED_DATES
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side, and Nothing and an empty
            ' string compare unequal. Replacing Nothing with "" is recorded as a change.
            If (String.Equals(Me._ALARMCLEARED_DATES, value) = False) Then
                Me.SendPropertyChanging()
                Me._ALARMCLEARED_DATES = value
                Me.SendPropertyChanged("ALARMCLEARED_DATES")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CLEARED_DATES", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property CLEARED_DATES() As String
        Get
            Return Me._CLEARED_DATES
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CLEARED_DATES, value) = False) Then
                Me.SendPropertyChanging()
                Me._CLEARED_DATES = value
                Me.SendPropertyChanged("CLEARED_DATES")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSEXCEPTION_DATES", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property STATUSEXCEPTION_DATES() As String
        Get
            Return Me._STATUSEXCEPTION_DATES
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._STATUSEXCEPTION_DATES, value) = False) Then
                Me.SendPropertyChanging()
                Me._STATUSEXCEPTION_DATES = value
                Me.SendPropertyChanged("STATUSEXCEPTION_DATES")
            End If
        End Set
    End Property

    ''' <summary>
    ''' IsForeignKey marks this row as the child side. ThisKey ACCESSORID must match the parent's
    ''' ACCESSORID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_ACTIVITY_ACCESSORID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", IsForeignKey:=True)> _
    Public Property TBL_ACCESSOR() As TBL_ACCESSOR
        Get
            Return Me._TBL_ACCESSOR.Entity
        End Get
        Set(ByVal value As TBL_ACCESSOR)
            Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
            ' The OrElse branch lets the first assignment through even when both sides are
            ' Nothing, as long as the reference has never been loaded or assigned.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The reference is cleared before this row is removed from the old parent's set.
                ' If that removal calls back into this setter with Nothing, the call then sees no
                ' difference and stops.
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_ACCESSOR.Entity = Nothing
                    previousValue.TBL_ACCESSOR_ACTIVITY.Remove(Me)
                End If
                Me._TBL_ACCESSOR.Entity = value
                If (Not (value) Is Nothing) Then
                    ' After joining the new parent's set, the key is copied straight into the
                    ' field. Going through ACCESSORID would throw, because the reference now has a
                    ' value.
                    value.TBL_ACCESSOR_ACTIVITY.Add(Me)
                    Me._ACCESSORID = value.ACCESSORID
                Else
                    ' With no parent, the key field falls back to the Guid default value.
                    Me._ACCESSORID = CType(Nothing, System.Guid)
                End If
                Me.SendPropertyChanged("TBL_ACCESSOR")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DeleteOnNull is set here, so assigning Nothing to TBL_ACTIVITY makes the context delete this
    ''' row on SubmitChanges instead of saving it with no activity.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_ACTIVITY_ACTIVITYID_FK", Storage:="_TBL_ACTIVITY", ThisKey:="ACTIVITYID", OtherKey:="ACTIVITYID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_ACTIVITY() As TBL_ACTIVITY
        Get
            Return Me._TBL_ACTIVITY.Entity
        End Get
        Set(ByVal value As TBL_ACTIVITY)
            Dim previousValue As TBL_ACTIVITY = Me._TBL_ACTIVITY.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_ACTIVITY.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_ACTIVITY.Entity = Nothing
                    previousValue.TBL_ACCESSOR_ACTIVITY.Remove(Me)
                End If
                Me._TBL_ACTIVITY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_ACCESSOR_ACTIVITY.Add(Me)
                    Me._ACTIVITYID = value.ACTIVITYID
                Else
                    Me._ACTIVITYID = CType(Nothing, System.Guid)
                End If
                Me.SendPropertyChanged("TBL_ACTIVITY")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_ACTIVITY_ACTIVITYPRIORITYID_FK", Storage:="_TBL_ACTIVITYPRIORITY", ThisKey:="ACTIVITYPRIORITYID", OtherKey:="ACTIVITYPRIORITYID", IsForeignKey:=True)> _
    Public Property TBL_ACTIVITYPRIORITY() As TBL_ACTIVITYPRIORITY
        Get
            Return Me._TBL_ACTIVITYPRIORITY.Entity
        End Get
        Set(ByVal value As TBL_ACTIVITYPRIORITY)
            Dim previousValue As TBL_ACTIVITYPRIORITY = Me._TBL_ACTIVITYPRIORITY.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_ACTIVITYPRIORITY.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_ACTIVITYPRIORITY.Entity = Nothing
                    previousValue.TBL_ACCESSOR_ACTIVITY.Remove(Me)
                End If
                Me._TBL_ACTIVITYPRIORITY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_ACCESSOR_ACTIVITY.Add(Me)
                    ' Copies the parent's byte key so that the ACTIVITYPRIORITYID column matches
                    ' the assigned priority row.
                    Me._ACTIVITYPRIORITYID = value.ACTIVITYPRIORITYID
                Else
                    ' With no priority entity, the byte key falls back to its default of 0.
                    Me._ACTIVITYPRIORITYID = CType(Nothing, Byte)
                End If
                Me.SendPropertyChanged("TBL_ACTIVITYPRIORITY")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Child rows in TBL_ACCESSOR_ACTIVITY_CLEARED refer back to this row's ACCESSOR_ACTIVITYID.
    ''' DeleteRule records the database's cascade rule for that key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_ACTIVITY_CLEARED_ACCESSOR_ACTIVITYID_FK", Storage:="_TBL_ACCESSOR_ACTIVITY_CLEARED", ThisKey:="ACCESSOR_ACTIVITYID", OtherKey:="ACCESSOR_ACTIVITYID", DeleteRule:="CASCADE")> _
    Public Property TBL_ACCESSOR_ACTIVITY_CLEARED() As System.Data.Linq.EntitySet(Of TBL_ACCESSOR_ACTIVITY_CLEARED)
        Get
            Return Me._TBL_ACCESSOR_ACTIVITY_CLEARED
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of TBL_ACCESSOR_ACTIVITY_CLEARED))
            ' Assign replaces the contents of the existing set instead of the set object. Each
            ' item added or dropped still passes through the attach and detach callbacks set up in
            ' the constructor.
            Me._TBL_ACCESSOR_ACTIVITY_CLEARED.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Snooze rows keyed on this row's ACCESSOR_ACTIVITYID, managed through the
    ''' attach_TBL_ALARMSNOOZE and detach_TBL_ALARMSNOOZE callbacks.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ALARMSNOOZE_ACCESSOR_ACTIVITYID_FK", Storage:="_TBL_ALARMSNOOZE", ThisKey:="ACCESSOR_ACTIVITYID", OtherKey:="ACCESSOR_ACTIVITYID", DeleteRule:="CASCADE")> _
    Public Property TBL_ALARMSNOOZE() As System.Data.Linq.EntitySet(Of TBL_ALARMSNOOZE)
        Get
            Return Me._TBL_ALARMSNOOZE
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of TBL_ALARMSNOOZE))
            ' Same Assign pattern as TBL_ACCESSOR_ACTIVITY_CLEARED, so the callbacks stay wired.
            Me._TBL_ALARMSNOOZE.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raised before every field write. The shared args carry an empty property name, so listeners
    ''' learn only that this entity is about to change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing event, this builds new args naming the property that was just written.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' One immutable instance, shared by every entity of this class, avoids an allocation on each
    ''' write.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Runs when a child is added to the set. Setting the child's back reference makes the child's
    ''' setter copy this row's ACCESSOR_ACTIVITYID into its own key field.
    ''' </summary>
    Private Sub attach_TBL_ACCESSOR_ACTIVITY_CLEARED(ByVal entity As TBL_ACCESSOR_ACTIVITY_CLEARED)
        Me.SendPropertyChanging()
        entity.TBL_ACCESSOR_ACTIVITY = Me
    End Sub

    ''' <summary>
    ''' Runs when a child is removed from the set. The child's TBL_ACCESSOR_ACTIVITY association has
    ''' DeleteOnNull, so clearing it marks the child for deletion on submit instead of leaving it
    ''' without a parent.
    ''' </summary>
    Private Sub detach_TBL_ACCESSOR_ACTIVITY_CLEARED(ByVal entity As TBL_ACCESSOR_ACTIVITY_CLEARED)
        Me.SendPropertyChanging()
        entity.TBL_ACCESSOR_ACTIVITY = Nothing
    End Sub

    ''' <summary>
    ''' Same back-reference wiring as for cleared rows, done for each snooze entity added to the
    ''' set.
    ''' </summary>
    Private Sub attach_TBL_ALARMSNOOZE(ByVal entity As TBL_ALARMSNOOZE)
        Me.SendPropertyChanging()
        entity.TBL_ACCESSOR_ACTIVITY = Me
    End Sub

    ''' <summary>
    ''' Clears the snooze entity's back reference when it is removed from the set.
    ''' </summary>
    Private Sub detach_TBL_ALARMSNOOZE(ByVal entity As TBL_ALARMSNOOZE)
        Me.SendPropertyChanging()
        entity.TBL_ACCESSOR_ACTIVITY = Nothing
    End Sub
End Class

''' <summary>
''' Each row of this table belongs to one TBL_ACCESSOR_ACTIVITY row through ACCESSOR_ACTIVITYID and
''' carries one CLEARED_DATE.
''' </summary>
<Table(Name:="dbo.TBL_ACCESSOR_ACTIVITY_CLEARED")>
Public Class TBL_ACCESSOR_ACTIVITY_CLEARED
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private _ACCESSOR_ACTIVITY_CLEAREDID As System.Guid

    Private _ACCESSOR_ACTIVITYID As System.Guid

    ''' <summary>
    ''' Maps to SmallDateTime, which keeps only whole minutes and has a narrower range than Date. A
    ''' value outside that range fails when the row is saved.
    ''' </summary>
    Private _CLEARED_DATE As Date

    ''' <summary>
    ''' A plain column with no association. Nothing in this class keeps it equal to the parent row's
    ''' ACTIVITYID, so callers must set it themselves.
    ''' </summary>
    Private _ACTIVITYID As System.Guid

    Private _TBL_ACCESSOR_ACTIVITY As System.Data.Linq.EntityRef(Of TBL_ACCESSOR_ACTIVITY)

    Public Sub New()
        Me._TBL_ACCESSOR_ACTIVITY = CType(Nothing, System.Data.Linq.EntityRef(Of TBL_ACCESSOR_ACTIVITY))
    End Sub


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSOR_ACTIVITY_CLEAREDID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property ACCESSOR_ACTIVITY_CLEAREDID() As System.Guid
        Get
            Return Me._ACCESSOR_ACTIVITY_CLEAREDID
        End Get
        Set(ByVal value As System.Guid)
            If (Me._ACCESSOR_ACTIVITY_CLEAREDID <> value) Then
                Me.SendPropertyChanging()
                Me._ACCESSOR_ACTIVITY_CLEAREDID = value
                Me.SendPropertyChanged("ACCESSOR_ACTIVITY_CLEAREDID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSOR_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property ACCESSOR_ACTIVITYID() As System.Guid
        Get
            Return Me._ACCESSOR_ACTIVITYID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._ACCESSOR_ACTIVITYID = value) _
                        = False) Then
                ' Once the parent reference is loaded or assigned, a differing raw key throws.
                ' Re-parent through TBL_ACCESSOR_ACTIVITY instead.
                If Me._TBL_ACCESSOR_ACTIVITY.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._ACCESSOR_ACTIVITYID = value
                Me.SendPropertyChanged("ACCESSOR_ACTIVITYID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CLEARED_DATE", DbType:="SmallDateTime NOT NULL")> _
    Public Property CLEARED_DATE() As Date
        Get
            Return Me._CLEARED_DATE
        End Get
        Set(ByVal value As Date)
            ' Date inequality compares full ticks. A difference of seconds counts as a change here
            ' even though the column keeps only minutes.
            If (Me._CLEARED_DATE <> value) Then
                Me.SendPropertyChanging()
                Me._CLEARED_DATE = value
                Me.SendPropertyChanged("CLEARED_DATE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property ACTIVITYID() As System.Guid
        Get
            Return Me._ACTIVITYID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._ACTIVITYID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ACTIVITYID = value
                Me.SendPropertyChanged("ACTIVITYID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DeleteOnNull here means that setting the parent to Nothing, directly or through the parent
    ''' set's detach callback, deletes this row on submit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_ACTIVITY_CLEARED_ACCESSOR_ACTIVITYID_FK", Storage:="_TBL_ACCESSOR_ACTIVITY", ThisKey:="ACCESSOR_ACTIVITYID", OtherKey:="ACCESSOR_ACTIVITYID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_ACCESSOR_ACTIVITY() As TBL_ACCESSOR_ACTIVITY
        Get
            Return Me._TBL_ACCESSOR_ACTIVITY.Entity
        End Get
        Set(ByVal value As TBL_ACCESSOR_ACTIVITY)
            Dim previousValue As TBL_ACCESSOR_ACTIVITY = Me._TBL_ACCESSOR_ACTIVITY.Entity
            ' The OrElse branch lets the first assignment run even when both sides are Nothing, as
            ' long as the reference has not been loaded or assigned.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_ACCESSOR_ACTIVITY.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' For example, when moving from parent A to parent B, clearing the reference
                    ' first matters. A's Remove calls detach_TBL_ACCESSOR_ACTIVITY_CLEARED, which
                    ' sets this property to Nothing. That nested call finds Nothing equal to
                    ' Nothing with a value already assigned, so it does nothing.
                    Me._TBL_ACCESSOR_ACTIVITY.Entity = Nothing
                    previousValue.TBL_ACCESSOR_ACTIVITY_CLEARED.Remove(Me)
                End If
                ' The new parent is stored before the Add below. The attach callback that Add
                ' triggers then finds this same parent already set and does not repeat the work.
                Me._TBL_ACCESSOR_ACTIVITY.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Joining the new parent's set runs attach_TBL_ACCESSOR_ACTIVITY_CLEARED. The
                    ' key is then copied straight into the field, because the ACCESSOR_ACTIVITYID
                    ' setter would throw now that the reference has a value.
                    value.TBL_ACCESSOR_ACTIVITY_CLEARED.Add(Me)
                    Me._ACCESSOR_ACTIVITYID = value.ACCESSOR_ACTIVITYID
                Else
                    ' With no parent, the foreign-key field falls back to the Guid default value.
                    Me._ACCESSOR_ACTIVITYID = CType(Nothing, System.Guid)
                End If
                Me.SendPropertyChanged("TBL_ACCESSOR_ACTIVITY")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            ' Uses the shared empty-name args, the same way as the parent class.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' A single shared instance for all cleared rows, used only by SendPropertyChanging.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
End Class
