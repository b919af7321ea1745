' Defines LINQ to SQL entity classes for three tables: activities, activity external IDs and data
' mappings. Every column setter compares the old and new values, raises PropertyChanging before
' the write and PropertyChanged after it, and stays silent when the value is unchanged, so a
' change tracker listening to these events only sees real edits. The activity and data-mapping
' classes each hold an EntityRef to a parent driver-config row, linked by LINKDRIVERCLSID, and an
' EntitySet of child rows. The association setters and the attach/detach callbacks update both
' ends of each link together. Once the parent reference is loaded or assigned, the raw foreign-key
' column can no longer be set directly and changes must go through the reference property.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.Linq.Expressions
Imports System.ComponentModel

''' <summary>
''' Each instance is one row of the mapped table; the two notification interfaces let a LINQ to SQL
''' DataContext track edits without comparing every field itself.
''' </summary>
<Table(Name:="dbo.TBL_AL_ACTIVITY")> _
Public Class TBL_AL_ACTIVITY
    Inherits Object
    Implements INotifyPropertyChanging, INotifyPropertyChanged


    ''' <summary>
    ''' Shared by every instance and reused for each changing notification, so no allocation happens
    ''' per write; the empty property name tells listeners only that this object is about to change,
    ''' not which member.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _AL_ACTIVITYID As Guid

    Private _LINKDRIVERCLSID As Guid

    Private _ISSELECTED As Boolean

    Private _QUERYVALUE As String

    Private _DRIVERACTIVITYTYPE As Integer

    Private _ACTIVITYTYPEID As Short

    Private _REGARDING As String

    Private _ACTIVITYPRIORITYID As Byte

    Private _ISALARMED As Boolean

    Private _ALARMLEADMINUTES As Integer

    Private _LAGDAYS As Integer

    Private _ORGANIZEUSERID As Guid

    Private _BANNERCOLOR As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' Holds the parent driver-config entity; the association setter keeps it consistent with
    ''' _LINKDRIVERCLSID.
    ''' </summary>
    Private _TBL_AL_DRIVERCONFIG As EntityRef(Of TBL_AL_DRIVERCONFIG)

    ''' <summary>
    ''' Child schedule rows whose AL_ACTIVITYID matches this activity's key.
    ''' </summary>
    Private _TBL_AL_SCHEDULEDFOR As EntitySet(Of TBL_AL_SCHEDULEDFOR)

    Public Sub New()
        MyBase.New()
        Me._TBL_AL_DRIVERCONFIG = New EntityRef(Of TBL_AL_DRIVERCONFIG)()
        ' The two callbacks fire whenever an item is added to or removed from the set, so each
        ' child's back-reference is pointed at this activity or cleared without the caller doing
        ' it by hand.
        Me._TBL_AL_SCHEDULEDFOR = New EntitySet(Of TBL_AL_SCHEDULEDFOR)(AddressOf Me.attach_TBL_AL_SCHEDULEDFOR, AddressOf Me.detach_TBL_AL_SCHEDULEDFOR)
    End Sub

    <Column(Storage:="_AL_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property AL_ACTIVITYID() As Guid
        Get
            Return Me._AL_ACTIVITYID
        End Get
        Set(ByVal value As Guid)
            ' Raising events only on a real change means assigning the same Guid again marks
            ' nothing dirty.
            If (Me._AL_ACTIVITYID <> value) Then
                Me.SendPropertyChanging()
                Me._AL_ACTIVITYID = value
                Me.SendPropertyChanged("AL_ACTIVITYID")
            End If
        End Set
    End Property

    <Column(Storage:="_LINKDRIVERCLSID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property LINKDRIVERCLSID() As Guid
        Get
            Return Me._LINKDRIVERCLSID
        End Get
        Set(ByVal value As Guid)
            If (Me._LINKDRIVERCLSID <> value) Then
                ' When the driver-config reference is loaded or assigned, this key is derived from
                ' it, and changing it alone would make the two disagree, so an exception is
                ' thrown. On a new object whose reference was never touched, the key can still be
                ' set directly; otherwise assign TBL_AL_DRIVERCONFIG instead.
                If Me._TBL_AL_DRIVERCONFIG.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._LINKDRIVERCLSID = value
                Me.SendPropertyChanged("LINKDRIVERCLSID")
            End If
        End Set
    End Property

    <Column(Storage:="_ISSELECTED", DbType:="Bit NOT NULL")> _
    Public Property ISSELECTED() As Boolean
        Get
            Return Me._ISSELECTED
        End Get
        Set(ByVal value As Boolean)
            If (Me._ISSELECTED <> value) Then
                Me.SendPropertyChanging()
                Me._ISSELECTED = value
                Me.SendPropertyChanged("ISSELECTED")
            End If
        End Set
    End Property

    <Column(Storage:="_QUERYVALUE", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
    Public Property QUERYVALUE() As String
        Get
            Return Me._QUERYVALUE
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals overload accepts Nothing on either side: Nothing to Nothing
            ' counts as no change, while Nothing to an empty string counts as a change.
            If (String.Equals(Me._QUERYVALUE, value) = False) Then
                Me.SendPropertyChanging()
                Me._QUERYVALUE = value
                Me.SendPropertyChanged("QUERYVALUE")
            End If
        End Set
    End Property

    <Column(Storage:="_DRIVERACTIVITYTYPE", DbType:="Int NOT NULL")> _
    Public Property DRIVERACTIVITYTYPE() As Integer
        Get
            Return Me._DRIVERACTIVITYTYPE
        End Get
        Set(ByVal value As Integer)
            If (Me._DRIVERACTIVITYTYPE <> value) Then
                Me.SendPropertyChanging()
                Me._DRIVERACTIVITYTYPE = value
                Me.SendPropertyChanged("DRIVERACTIVITYTYPE")
            End If
        End Set
    End Property

    <Column(Storage:="_ACTIVITYTYPEID", DbType:="SmallInt NOT NULL")> _
    Public Property ACTIVITYTYPEID() As Short
        Get
            Return Me._ACTIVITYTYPEID
        End Get
        Set(ByVal value As Short)
            If (Me._ACTIVITYTYPEID <> value) Then
                Me.SendPropertyChanging()
                Me._ACTIVITYTYPEID = value
                Me.SendPropertyChanged("ACTIVITYTYPEID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike QUERYVALUE, this column is not NOT NULL, so Nothing is a storable value here.
    ''' </summary>
    <Column(Storage:="_REGARDING", DbType:="NVarChar(256)")> _
    Public Property REGARDING() As String
        Get
            Return Me._REGARDING
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._REGARDING, value) = False) Then
                Me.SendPropertyChanging()
                Me._REGARDING = value
                Me.SendPropertyChanged("REGARDING")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte matches the TinyInt column range of 0 to 255.
    ''' </summary>
    <Column(Storage:="_ACTIVITYPRIORITYID", DbType:="TinyInt NOT NULL")> _
    Public Property ACTIVITYPRIORITYID() As Byte
        Get
            Return Me._ACTIVITYPRIORITYID
        End Get
        Set(ByVal value As Byte)
            If (Me._ACTIVITYPRIORITYID <> value) Then
                Me.SendPropertyChanging()
                Me._ACTIVITYPRIORITYID = value
                Me.SendPropertyChanged("ACTIVITYPRIORITYID")
            End If
        End Set
    End Property

    <Column(Storage:="_ISALARMED", DbType:="Bit NOT NULL")> _
    Public Property ISALARMED() As Boolean
        Get
            Return Me._ISALARMED
        End Get
        Set(ByVal value As Boolean)
            If (Me._ISALARMED <> value) Then
                Me.SendPropertyChanging()
                Me._ISALARMED = value
                Me.SendPropertyChanged("ISALARMED")
            End If
        End Set
    End Property

    <Column(Storage:="_ALARMLEADMINUTES", DbType:="Int NOT NULL")> _
    Public Property ALARMLEADMINUTES() As Integer
        Get
            Return Me._ALARMLEADMINUTES
        End Get
        Set(ByVal value As Integer)
            If (Me._ALARMLEADMINUTES <> value) Then
                Me.SendPropertyChanging()
                Me._ALARMLEADMINUTES = value
                Me.SendPropertyChanged("ALARMLEADMINUTES")
            End If
        End Set
    End Property

    <Column(Storage:="_LAGDAYS", DbType:="Int NOT NULL")> _
    Public Property LAGDAYS() As Integer
        Get
            Return Me._LAGDAYS
        End Get
        Set(ByVal value As Integer)
            If (Me._LAGDAYS <> value) Then
                Me.SendPropertyChanging()
                Me._LAGDAYS = value
                Me.SendPropertyChanged("LAGDAYS")
            End If
        End Set
    End Property

    <Column(Storage:="_ORGANIZEUSERID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property ORGANIZEUSERID() As Guid
        Get
            Return Me._ORGANIZEUSERID
        End Get
        Set(ByVal value As Guid)
            If (Me._ORGANIZEUSERID <> value) Then
                Me.SendPropertyChanging()
                Me._ORGANIZEUSERID = value
                Me.SendPropertyChanged("ORGANIZEUSERID")
            End If
        End Set
    End Property

    <Column(Storage:="_BANNERCOLOR", DbType:="Int")> _
    Public Property BANNERCOLOR() As Global.System.Nullable(Of Integer)
        Get
            Return Me._BANNERCOLOR
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' Nullable Equals compares both HasValue and the value, so going from Nothing to 0
            ' counts as a change, while 5 to 5 does not.
            If (Me._BANNERCOLOR.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._BANNERCOLOR = value
                Me.SendPropertyChanged("BANNERCOLOR")
            End If
        End Set
    End Property

    ''' <summary>
    ''' IsForeignKey puts the key on this side: this row's LINKDRIVERCLSID refers to the driver
    ''' config's LINKDRIVERCLSID.
    ''' </summary>
    <Association(Name:="AL_ACTIVITY_LINKDRIVERCLSID_FK", Storage:="_TBL_AL_DRIVERCONFIG", ThisKey:="LINKDRIVERCLSID", OtherKey:="LINKDRIVERCLSID", IsForeignKey:=True)> _
    Public Property TBL_AL_DRIVERCONFIG() As TBL_AL_DRIVERCONFIG
        Get
            Return Me._TBL_AL_DRIVERCONFIG.Entity
        End Get
        Set(ByVal value As TBL_AL_DRIVERCONFIG)
            Dim previousValue As TBL_AL_DRIVERCONFIG = Me._TBL_AL_DRIVERCONFIG.Entity
            ' Proceeds when the parent differs, or when the reference was never loaded or
            ' assigned. For example, assigning Nothing to a fresh object still runs, marks the
            ' reference as assigned and resets the key.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._TBL_AL_DRIVERCONFIG.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' Clearing the reference before Remove matters: if Remove calls back into this
                    ' setter with Nothing, that call sees an equal, already-assigned value and
                    ' stops instead of looping.
                    Me._TBL_AL_DRIVERCONFIG.Entity = Nothing
                    previousValue.TBL_AL_ACTIVITY.Remove(Me)
                End If
                Me._TBL_AL_DRIVERCONFIG.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Adds this row to the new parent's collection, then copies the parent's key
                    ' into the backing field. If the parent's LINKDRIVERCLSID is G, this row's
                    ' becomes G. Writing the field rather than the property avoids the guard that
                    ' would throw now that the reference is assigned.
                    value.TBL_AL_ACTIVITY.Add(Me)
                    Me._LINKDRIVERCLSID = value.LINKDRIVERCLSID
                Else
                    ' With no parent, the key falls back to the default Guid value.
                    Me._LINKDRIVERCLSID = CType(Nothing, Guid)
                End If
                Me.SendPropertyChanged("TBL_AL_DRIVERCONFIG")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Matches child rows on AL_ACTIVITYID; the cascade DeleteRule is mapping metadata about the
    ''' relationship, not something this class performs.
    ''' </summary>
    <Association(Name:="AL_SCHEDULEFOR_AL_ACTIVITYID_FK", Storage:="_TBL_AL_SCHEDULEDFOR", ThisKey:="AL_ACTIVITYID", OtherKey:="AL_ACTIVITYID", DeleteRule:="CASCADE")> _
    Public Property TBL_AL_SCHEDULEDFOR() As EntitySet(Of TBL_AL_SCHEDULEDFOR)
        Get
            Return Me._TBL_AL_SCHEDULEDFOR
        End Get
        Set(ByVal value As EntitySet(Of TBL_AL_SCHEDULEDFOR))
            ' Assign replaces the contents of the existing set instead of swapping the object, so
            ' the attach/detach callbacks stay wired and run for each item added or removed.
            Me._TBL_AL_SCHEDULEDFOR.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Called before any field is written, giving a tracker the chance to record original values.
    ''' Nothing is raised when no handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing notification, this one allocates fresh arguments carrying the specific
    ''' property name, so bound listeners know which member changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    Private Sub attach_TBL_AL_SCHEDULEDFOR(ByVal entity As TBL_AL_SCHEDULEDFOR)
        ' Marks this activity as changing, then points the child at it so the link reads the same
        ' from both ends.
        Me.SendPropertyChanging()
        entity.TBL_AL_ACTIVITY = Me
    End Sub

    Private Sub detach_TBL_AL_SCHEDULEDFOR(ByVal entity As TBL_AL_SCHEDULEDFOR)
        ' Removing a child clears its back-reference to this activity; this activity is still
        ' marked as changing first.
        Me.SendPropertyChanging()
        entity.TBL_AL_ACTIVITY = Nothing
    End Sub
End Class

''' <summary>
''' Has no associations, so its setters need no foreign-key guard or callbacks; each column follows
''' only the compare, notify, write, notify pattern.
''' </summary>
<Table(Name:="dbo.TBL_AL_ACTIVITY_EXTERNALID")> _
Public Class TBL_AL_ACTIVITY_EXTERNALID
    Inherits Object
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Per-class shared changing arguments with an empty property name, used the same way as in the
    ''' activity class.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Primary key; an unchanged Guid raises no events.
    ''' </summary>
    Private _ACTIVITYID As Guid

    Private _EXTERNALID As String

    Private _CREATEDATE As DateTime

    Public Sub New()
        MyBase.New()
    End Sub

    <Column(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property ACTIVITYID() As Guid
        Get
            Return Me._ACTIVITYID
        End Get
        Set(ByVal value As Guid)
            If (Me._ACTIVITYID <> value) Then
                Me.SendPropertyChanging()
                Me._ACTIVITYID = value
                Me.SendPropertyChanged("ACTIVITYID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped to VarChar rather than NVarChar like the other text columns; the comparison below is
    ''' ordinal and treats Nothing the same way as in the other setters.
    ''' </summary>
    <Column(Storage:="_EXTERNALID", DbType:="VarChar(256) NOT NULL", CanBeNull:=False)> _
    Public Property EXTERNALID() As String
        Get
            Return Me._EXTERNALID
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._EXTERNALID, value) = False) Then
                Me.SendPropertyChanging()
                Me._EXTERNALID = value
                Me.SendPropertyChanged("EXTERNALID")
            End If
        End Set
    End Property

    <Column(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")> _
    Public Property CREATEDATE() As DateTime
        Get
            Return Me._CREATEDATE
        End Get
        Set(ByVal value As DateTime)
            ' DateTime inequality compares ticks only, so two values that differ only in Kind
            ' count as equal and raise nothing.
            If (Me._CREATEDATE <> value) Then
                Me.SendPropertyChanging()
                Me._CREATEDATE = value
                Me.SendPropertyChanged("CREATEDATE")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raised before the write; skipped when no handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Carries the property name so listeners can tell which column changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Same structure as the activity class: a parent driver config linked by LINKDRIVERCLSID and a set
''' of child sync-data rows linked by DATAMAPPINGID.
''' </summary>
<Table(Name:="dbo.TBL_AL_DATAMAPPING")> _
Public Class TBL_AL_DATAMAPPING
    Inherits Object
    Implements INotifyPropertyChanging, INotifyPropertyChanged


    ''' <summary>
    ''' Shared, reused changing arguments; listeners are not told which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _DATAMAPPINGID As Guid

    Private _LINKDRIVERCLSID As Guid

    ''' <summary>
    ''' Byte matches the TinyInt column, so this field holds 0 to 255.
    ''' </summary>
    Private _BACKOFFICETYPENUM As Byte

    Private _BACKOFFICEFIELD As String

    Private _FRONTOFFICETYPENUM As Byte

    Private _FRONTOFFICEFIELD As String

    Private _ISSYNCENABLED As Boolean

    Private _TBL_AL_DRIVERCONFIG As EntityRef(Of TBL_AL_DRIVERCONFIG)

    ''' <summary>
    ''' Child sync-data rows whose DATAMAPPINGID equals this mapping's key.
    ''' </summary>
    Private _TBL_AL_SYNCDATA As EntitySet(Of TBL_AL_SYNCDATA)

    Public Sub New()
        MyBase.New()
        Me._TBL_AL_DRIVERCONFIG = New EntityRef(Of TBL_AL_DRIVERCONFIG)()
        ' The callbacks keep each sync-data row's back-reference in step as rows enter or leave
        ' the set.
        Me._TBL_AL_SYNCDATA = New EntitySet(Of TBL_AL_SYNCDATA)(AddressOf Me.attach_TBL_AL_SYNCDATA, AddressOf Me.detach_TBL_AL_SYNCDATA)
    End Sub

    <Column(Storage:="_DATAMAPPINGID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property DATAMAPPINGID() As Guid
        Get
            Return Me._DATAMAPPINGID
        End Get
        Set(ByVal value As Guid)
            If (Me._DATAMAPPINGID <> value) Then
                Me.SendPropertyChanging()
                Me._DATAMAPPINGID = value
                Me.SendPropertyChanged("DATAMAPPINGID")
            End If
        End Set
    End Property

    <Column(Storage:="_LINKDRIVERCLSID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property LINKDRIVERCLSID() As Guid
        Get
            Return Me._LINKDRIVERCLSID
        End Get
        Set(ByVal value As Guid)
            If (Me._LINKDRIVERCLSID <> value) Then
                ' Same rule as the activity key: once the driver-config reference is loaded or
                ' assigned, only the reference property may change this value, and a direct change
                ' throws.
                If Me._TBL_AL_DRIVERCONFIG.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._LINKDRIVERCLSID = value
                Me.SendPropertyChanged("LINKDRIVERCLSID")
            End If
        End Set
    End Property

    <Column(Storage:="_BACKOFFICETYPENUM", DbType:="TinyInt NOT NULL")> _
    Public Property BACKOFFICETYPENUM() As Byte
        Get
            Return Me._BACKOFFICETYPENUM
        End Get
        Set(ByVal value As Byte)
            If (Me._BACKOFFICETYPENUM <> value) Then
                Me.SendPropertyChanging()
                Me._BACKOFFICETYPENUM = value
                Me.SendPropertyChanged("BACKOFFICETYPENUM")
            End If
        End Set
    End Property

    <Column(Storage:="_BACKOFFICEFIELD", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
    Public Property BACKOFFICEFIELD() As String
        Get
            Return Me._BACKOFFICEFIELD
        End Get
        Set(ByVal value As String)
            ' Nothing and an empty string are treated as different values here.
            If (String.Equals(Me._BACKOFFICEFIELD, value) = False) Then
                Me.SendPropertyChanging()
                Me._BACKOFFICEFIELD = value
                Me.SendPropertyChanged("BACKOFFICEFIELD")
            End If
        End Set
    End Property

    <Column(Storage:="_FRONTOFFICETYPENUM", DbType:="TinyInt NOT NULL")> _
    Public Property FRONTOFFICETYPENUM() As Byte
        Get
            Return Me._FRONTOFFICETYPENUM
        End Get
        Set(ByVal value As Byte)
            If (Me._FRONTOFFICETYPENUM <> value) Then
                Me.SendPropertyChanging()
                Me._FRONTOFFICETYPENUM = value
                Me.SendPropertyChanged("FRONTOFFICETYPENUM")
            End If
        End Set
    End Property

    <Column(Storage:="_FRONTOFFICEFIELD", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
    Public Property FRONTOFFICEFIELD() As String
        Get
            Return Me._FRONTOFFICEFIELD
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._FRONTOFFICEFIELD, value) = False) Then
                Me.SendPropertyChanging()
                Me._FRONTOFFICEFIELD = value
                Me.SendPropertyChanged("FRONTOFFICEFIELD")
            End If
        End Set
    End Property

    <Column(Storage:="_ISSYNCENABLED", DbType:="Bit NOT NULL")> _
    Public Property ISSYNCENABLED() As Boolean
        Get
            Return Me._ISSYNCENABLED
        End Get
        Set(ByVal value As Boolean)
            If (Me._ISSYNCENABLED <> value) Then
                Me.SendPropertyChanging()
                Me._ISSYNCENABLED = value
                Me.SendPropertyChanged("ISSYNCENABLED")
            End If
        End Set
    End Property

    <Association(Name:="AL_DATAMAPPING_LINKDRIVERCLSID_FK", Storage:="_TBL_AL_DRIVERCONFIG", ThisKey:="LINKDRIVERCLSID", OtherKey:="LINKDRIVERCLSID", IsForeignKey:=True)> _
    Public Property TBL_AL_DRIVERCONFIG() As TBL_AL_DRIVERCONFIG
        Get
            Return Me._TBL_AL_DRIVERCONFIG.Entity
        End Get
        Set(ByVal value As TBL_AL_DRIVERCONFIG)
            Dim previousValue As TBL_AL_DRIVERCONFIG = Me._TBL_AL_DRIVERCONFIG.Entity
            ' Also runs when the reference was never loaded or assigned, so even a first
            ' assignment of Nothing is recorded.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._TBL_AL_DRIVERCONFIG.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared before leaving the old parent's collection, so any
                    ' callback that re-enters this setter finds nothing left to undo.
                    Me._TBL_AL_DRIVERCONFIG.Entity = Nothing
                    previousValue.TBL_AL_DATAMAPPING.Remove(Me)
                End If
                Me._TBL_AL_DRIVERCONFIG.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Joins the new parent's collection and copies its key into the backing field
                    ' directly, skipping the guard at the LINKDRIVERCLSID property. A parent keyed
                    ' G leaves this mapping keyed G.
                    value.TBL_AL_DATAMAPPING.Add(Me)
                    Me._LINKDRIVERCLSID = value.LINKDRIVERCLSID
                Else
                    ' Detaching from every parent resets the key to the default Guid value.
                    Me._LINKDRIVERCLSID = CType(Nothing, Guid)
                End If
                Me.SendPropertyChanged("TBL_AL_DRIVERCONFIG")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The cascade rule is mapping metadata describing how the database relationship behaves on
    ''' delete.
    ''' </summary>
    <Association(Name:="AL_SYNCDATA_DATAMAPPINGID_FK", Storage:="_TBL_AL_SYNCDATA", ThisKey:="DATAMAPPINGID", OtherKey:="DATAMAPPINGID", DeleteRule:="CASCADE")> _
    Public Property TBL_AL_SYNCDATA() As EntitySet(Of TBL_AL_SYNCDATA)
        Get
            Return Me._TBL_AL_SYNCDATA
        End Get
        Set(ByVal value As EntitySet(Of TBL_AL_SYNCDATA))
            ' Replaces the set's contents in place, so attach or detach runs for each affected
            ' sync-data row.
            Me._TBL_AL_SYNCDATA.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Only raised when a handler is attached, and always with the shared empty-name arguments.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Allocates new arguments each time so every notification carries its own property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    Private Sub attach_TBL_AL_SYNCDATA(ByVal entity As TBL_AL_SYNCDATA)
        ' Marks this mapping as changing, then points the added sync-data row at it.
        Me.SendPropertyChanging()
        entity.TBL_AL_DATAMAPPING = Me
    End Sub

    Private Sub detach_TBL_AL_SYNCDATA(ByVal entity As TBL_AL_SYNCDATA)
        ' Marks this mapping as changing, then clears the removed row's back-reference so it no
        ' longer points here.
        Me.SendPropertyChanging()
        entity.TBL_AL_DATAMAPPING = Nothing
    End Sub
End Class
