' These are LINQ to SQL entity classes for two tables: history types and the groups they belong
' to. Each column setter changes nothing unless the new value differs; otherwise it raises
' PropertyChanging, writes the field and then raises PropertyChanged with the property name. A
' foreign-key column can be set directly only until its association reference has been loaded or
' assigned; after that it changes only through the reference setter, which copies the parent's
' key. Reference setters keep both sides in step by removing this entity from the old parent's
' collection and adding it to the new parent's collection. Each EntitySet is built with attach and
' detach callbacks that point the child's back-reference at this entity or clear it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_HISTORYTYPE")>  _
Partial Public Class TBL_HISTORYTYPE
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance is reused for every PropertyChanging raise by every TBL_HISTORYTYPE, so
    ''' it carries an empty property name and no value; listeners learn only that some change is
    ''' about to happen.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' This is the primary key column in the mapping. Its setter still follows the same
    ''' compare-then-notify pattern as the ordinary columns.
    ''' </summary>
    Private _HISTORYTYPEGUID As System.Guid
    
    ''' <summary>
    ''' This is not the primary key, but it is the value that TBL_HISTORY rows match on through the
    ''' HISTORY_HISTORYTYPEID_FK association.
    ''' </summary>
    Private _HISTORYTYPEID As Short
    
    ''' <summary>
    ''' This is the foreign key to TBL_ACTIVITYTYPE. The TBL_ACTIVITYTYPE setter overwrites it,
    ''' setting it to Nothing (SQL NULL) when the reference is cleared and to the parent's
    ''' ACTIVITYTYPEID otherwise.
    ''' </summary>
    Private _ACTIVITYTYPEID As System.Nullable(Of Short)
    
    Private _NAME As String
    
    Private _DESCRIPTION As String
    
    Private _ISACTIVE As Boolean
    
    Private _ISCUSTOM As Boolean
    
    Private _ISUSERRECORDABLE As Boolean
    
    Private _ISDEFAULT As Boolean
    
    ''' <summary>
    ''' This is stored as TinyInt, so only 0 through 255 fit, which matches the Byte range.
    ''' </summary>
    Private _CLEARTYPENUM As Byte
    
    Private _CREATEUSERID As System.Guid
    
    Private _CREATEDATE As Date
    
    ''' <summary>
    ''' Nothing here maps to NULL in the UniqueIdentifier column.
    ''' </summary>
    Private _EDITUSERID As System.Nullable(Of System.Guid)
    
    Private _EDITDATE As System.Nullable(Of Date)
    
    ''' <summary>
    ''' This foreign key is not nullable, so when the group reference is cleared it becomes 0 rather
    ''' than NULL.
    ''' </summary>
    Private _HISTORYTYPEGROUPID As Short
    
    ''' <summary>
    ''' These are the history rows whose HISTORYTYPEID equals this entity's HISTORYTYPEID. The
    ''' constructor wires this set's attach and detach callbacks.
    ''' </summary>
    Private _TBL_HISTORY As EntitySet(Of TBL_HISTORY)
    
    ''' <summary>
    ''' This holds the parent activity type. Whether it has been loaded or assigned decides if
    ''' ACTIVITYTYPEID may still be set directly.
    ''' </summary>
    Private _TBL_ACTIVITYTYPE As EntityRef(Of TBL_ACTIVITYTYPE)
    
    ''' <summary>
    ''' This holds the parent group. It gates direct writes to HISTORYTYPEGROUPID in the same way.
    ''' </summary>
    Private _TBL_HISTORYTYPE_GROUP As EntityRef(Of TBL_HISTORYTYPE_GROUP)
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' Passing the callbacks means each TBL_HISTORY added to or removed from this set has its
        ' TBL_HISTORYTYPE reference set to this entity or cleared.
        Me._TBL_HISTORY = New EntitySet(Of TBL_HISTORY)(AddressOf Me.attach_TBL_HISTORY, AddressOf Me.detach_TBL_HISTORY)
        ' A default EntityRef has neither a loaded nor an assigned value, so the foreign-key ID
        ' setters are allowed until a reference is assigned or loaded.
        Me._TBL_ACTIVITYTYPE = CType(Nothing,EntityRef(Of TBL_ACTIVITYTYPE))
        Me._TBL_HISTORYTYPE_GROUP = CType(Nothing,EntityRef(Of TBL_HISTORYTYPE_GROUP))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEGUID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property HISTORYTYPEGUID() As System.Guid
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._HISTORYTYPEGUID
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            ' Assigning the current value returns without raising either event, so listeners see
            ' no change.
            If ((Me._HISTORYTYPEGUID = value)  _
                        = false) Then
                ' PropertyChanging is raised before the field is written, so a listener can still
                ' read the old value; PropertyChanged follows once the new value is stored.
                Me.SendPropertyChanging
                Me._HISTORYTYPEGUID = value
                Me.SendPropertyChanged("HISTORYTYPEGUID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEID", DbType:="SmallInt NOT NULL")>  _
    Public Property HISTORYTYPEID() As Short
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._HISTORYTYPEID
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If ((Me._HISTORYTYPEID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._HISTORYTYPEID = value
                Me.SendPropertyChanged("HISTORYTYPEID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYTYPEID", DbType:="SmallInt")>  _
    Public Property ACTIVITYTYPEID() As System.Nullable(Of Short)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._ACTIVITYTYPEID
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            ' Nullable.Equals treats two Nothing values as equal and Nothing against a value as
            ' different. For example, Nothing to 5 passes this test, while 5 to 5 does not.
            If (Me._ACTIVITYTYPEID.Equals(value) = false) Then
                ' Once the reference has been loaded or assigned, the key may change only through
                ' TBL_ACTIVITYTYPE, so the key and the reference cannot disagree. For example,
                ' after TBL_ACTIVITYTYPE is set to a type with ID 12, setting ACTIVITYTYPEID to 7
                ' throws.
                If Me._TBL_ACTIVITYTYPE.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._ACTIVITYTYPEID = value
                Me.SendPropertyChanged("ACTIVITYTYPEID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The mapping declares this column non-null with at most 64 characters, but the setter itself
    ''' checks neither null nor length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property NAME() As String
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._NAME
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            ' Shared String.Equals accepts Nothing on either side and compares ordinally, so
            ' changing "Call" to "call" counts as a change.
            If (String.Equals(Me._NAME, value) = false) Then
                Me.SendPropertyChanging
                Me._NAME = value
                Me.SendPropertyChanged("NAME")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike NAME, this column is nullable, so Nothing is stored as NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")>  _
    Public Property DESCRIPTION() As String
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._DESCRIPTION
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (String.Equals(Me._DESCRIPTION, value) = false) Then
                Me.SendPropertyChanging
                Me._DESCRIPTION = value
                Me.SendPropertyChanged("DESCRIPTION")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISACTIVE", DbType:="Bit NOT NULL")>  _
    Public Property ISACTIVE() As Boolean
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._ISACTIVE
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If ((Me._ISACTIVE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISACTIVE = value
                Me.SendPropertyChanged("ISACTIVE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISCUSTOM", DbType:="Bit NOT NULL")>  _
    Public Property ISCUSTOM() As Boolean
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._ISCUSTOM
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If ((Me._ISCUSTOM = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISCUSTOM = value
                Me.SendPropertyChanged("ISCUSTOM")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISUSERRECORDABLE", DbType:="Bit NOT NULL")>  _
    Public Property ISUSERRECORDABLE() As Boolean
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._ISUSERRECORDABLE
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If ((Me._ISUSERRECORDABLE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISUSERRECORDABLE = value
                Me.SendPropertyChanged("ISUSERRECORDABLE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISDEFAULT", DbType:="Bit NOT NULL")>  _
    Public Property ISDEFAULT() As Boolean
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._ISDEFAULT
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If ((Me._ISDEFAULT = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISDEFAULT = value
                Me.SendPropertyChanged("ISDEFAULT")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TinyInt column: 0 through 255 fit, which matches the Byte range.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CLEARTYPENUM", DbType:="TinyInt NOT NULL")>  _
    Public Property CLEARTYPENUM() As Byte
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._CLEARTYPENUM
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If ((Me._CLEARTYPENUM = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CLEARTYPENUM = value
                Me.SendPropertyChanged("CLEARTYPENUM")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property CREATEUSERID() As System.Guid
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._CREATEUSERID
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._CREATEDATE
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            ' Date equality compares the full value including the time, so a change of one tick
            ' counts as a change.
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
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._EDITUSERID
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            ' This uses the same Nullable.Equals rule as ACTIVITYTYPEID, but no reference guards
            ' this column.
            If (Me._EDITUSERID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._EDITUSERID = value
                Me.SendPropertyChanged("EDITUSERID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing here maps to NULL in the DateTime column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime")>  _
    Public Property EDITDATE() As System.Nullable(Of Date)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._EDITDATE
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (Me._EDITDATE.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._EDITDATE = value
                Me.SendPropertyChanged("EDITDATE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEGROUPID", DbType:="SmallInt NOT NULL")>  _
    Public Property HISTORYTYPEGROUPID() As Short
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._HISTORYTYPEGROUPID
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            ' The guard that follows applies only when the value actually differs, so assigning
            ' the current group ID after the group is loaded does not throw.
            If ((Me._HISTORYTYPEGROUPID = value)  _
                        = false) Then
                ' Once the group reference has been loaded or assigned, the ID must change through
                ' TBL_HISTORYTYPE_GROUP, which copies the group's key.
                If Me._TBL_HISTORYTYPE_GROUP.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._HISTORYTYPEGROUPID = value
                Me.SendPropertyChanged("HISTORYTYPEGROUPID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This one-to-many link joins on HISTORYTYPEID rather than on the GUID primary key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="HISTORY_HISTORYTYPEID_FK", Storage:="_TBL_HISTORY", ThisKey:="HISTORYTYPEID", OtherKey:="HISTORYTYPEID", DeleteRule:="NO ACTION")>  _
    Public Property TBL_HISTORY() As EntitySet(Of TBL_HISTORY)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._TBL_HISTORY
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            ' Assign replaces the contents of the existing set instead of the field, so the set
            ' wired with the attach and detach callbacks stays in place.
            Me._TBL_HISTORY.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="HISTORYTYPE_ACTIVITYTYPEID_FK", Storage:="_TBL_ACTIVITYTYPE", ThisKey:="ACTIVITYTYPEID", OtherKey:="ACTIVITYTYPEID", IsForeignKey:=true)>  _
    Public Property TBL_ACTIVITYTYPE() As TBL_ACTIVITYTYPE
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._TBL_ACTIVITYTYPE.Entity
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            ' The current parent is captured before anything changes so that it can be unlinked
            ' afterwards.
            Dim previousValue As TBL_ACTIVITYTYPE = Me._TBL_ACTIVITYTYPE.Entity
            ' The body runs when the entity differs or when the reference was never loaded or
            ' assigned, so even a first assignment of Nothing is recorded and resets the key.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_ACTIVITYTYPE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' The reference is cleared before this entity is removed from the old parent's
                    ' collection, so during that removal it no longer points at the old parent.
                    Me._TBL_ACTIVITYTYPE.Entity = Nothing
                    previousValue.TBL_HISTORYTYPE.Remove(Me)
                End If
                Me._TBL_ACTIVITYTYPE.Entity = value
                If (value Is Nothing) Then
                    ' A new empty Nullable is Nothing, so the ACTIVITYTYPEID column becomes NULL.
                    Me._ACTIVITYTYPEID = New System.Nullable(Of Short)
                Else
                    ' The key is copied from the new parent after this entity joins its
                    ' collection; for example, a parent with ACTIVITYTYPEID 12 gives
                    ' _ACTIVITYTYPEID 12. The field is written directly, which bypasses the
                    ' ACTIVITYTYPEID setter's guard and its notifications.
                    value.TBL_HISTORYTYPE.Add(Me)
                    Me._ACTIVITYTYPEID = value.ACTIVITYTYPEID
                End If
                Me.SendPropertyChanged("TBL_ACTIVITYTYPE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="HISTORYTYPE_HISTORYTYPEGROUPID_FK", Storage:="_TBL_HISTORYTYPE_GROUP", ThisKey:="HISTORYTYPEGROUPID", OtherKey:="HISTORYTYPEGROUPID", IsForeignKey:=true)>  _
    Public Property TBL_HISTORYTYPE_GROUP() As TBL_HISTORYTYPE_GROUP
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._TBL_HISTORYTYPE_GROUP.Entity
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            ' This setter mirrors TBL_ACTIVITYTYPE, except that the key it maintains is
            ' non-nullable.
            Dim previousValue As TBL_HISTORYTYPE_GROUP = Me._TBL_HISTORYTYPE_GROUP.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_HISTORYTYPE_GROUP.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_HISTORYTYPE_GROUP.Entity = Nothing
                    previousValue.TBL_HISTORYTYPE.Remove(Me)
                End If
                Me._TBL_HISTORYTYPE_GROUP.Entity = value
                If (value Is Nothing) Then
                    ' The non-nullable key falls back to 0 when the group is cleared; for example,
                    ' setting the group to Nothing leaves HISTORYTYPEGROUPID at 0.
                    Me._HISTORYTYPEGROUPID = CType(0,Short)
                Else
                    value.TBL_HISTORYTYPE.Add(Me)
                    ' The group ID is copied straight into the field, so no separate
                    ' HISTORYTYPEGROUPID change event is raised, only the reference's event.
                    Me._HISTORYTYPEGROUPID = value.HISTORYTYPEGROUPID
                End If
                Me.SendPropertyChanged("TBL_HISTORYTYPE_GROUP")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This raises the event only when handlers are attached, and always with the shared empty
    ''' arguments.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the changing event, this allocates new arguments on each call so that it can carry
    ''' the property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' The EntitySet calls this when a history row is added. It announces a change on this entity
    ''' and then points the row's reference here.
    ''' </summary>
    Private Sub attach_TBL_HISTORY(ByVal entity As TBL_HISTORY)
        Me.SendPropertyChanging
        entity.TBL_HISTORYTYPE = Me
    End Sub
    
    ''' <summary>
    ''' The EntitySet calls this when a history row is removed. It announces a change on this entity
    ''' and then clears the row's reference to it.
    ''' </summary>
    Private Sub detach_TBL_HISTORY(ByVal entity As TBL_HISTORY)
        Me.SendPropertyChanging
        entity.TBL_HISTORYTYPE = Nothing
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_HISTORYTYPE_GROUP")>  _
Partial Public Class TBL_HISTORYTYPE_GROUP
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' TBL_HISTORYTYPE_GROUP uses the same notification pattern. It is the parent of history types
    ''' and the child of a TBL_HISTORYTYPE_SUPERGROUP.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _HISTORYTYPEGROUPGUID As System.Guid
    
    Private _HISTORYTYPEGROUPID As Short
    
    Private _NAME As String
    
    ''' <summary>
    ''' This foreign key to the supergroup becomes 0 when the supergroup reference is cleared.
    ''' </summary>
    Private _HISTORYTYPESUPERGROUPID As Short
    
    Private _TBL_HISTORYTYPE_SUPERGROUP As EntityRef(Of TBL_HISTORYTYPE_SUPERGROUP)
    
    Private _TBL_HISTORYTYPE As EntitySet(Of TBL_HISTORYTYPE)
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' With an unset EntityRef, HISTORYTYPESUPERGROUPID can be written directly until the
        ' supergroup reference is loaded or assigned.
        Me._TBL_HISTORYTYPE_SUPERGROUP = CType(Nothing,EntityRef(Of TBL_HISTORYTYPE_SUPERGROUP))
        ' The callbacks make each history type added to or removed from this set run its
        ' TBL_HISTORYTYPE_GROUP setter.
        Me._TBL_HISTORYTYPE = New EntitySet(Of TBL_HISTORYTYPE)(AddressOf Me.attach_TBL_HISTORYTYPE, AddressOf Me.detach_TBL_HISTORYTYPE)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEGROUPGUID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property HISTORYTYPEGROUPGUID() As System.Guid
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._HISTORYTYPEGROUPGUID
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If ((Me._HISTORYTYPEGROUPGUID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._HISTORYTYPEGROUPGUID = value
                Me.SendPropertyChanged("HISTORYTYPEGROUPGUID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEGROUPID", DbType:="SmallInt NOT NULL")>  _
    Public Property HISTORYTYPEGROUPID() As Short
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._HISTORYTYPEGROUPID
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            ' This key is the value that member TBL_HISTORYTYPE rows copy into their own
            ' HISTORYTYPEGROUPID. No guard applies here because it is not a foreign key.
            If ((Me._HISTORYTYPEGROUPID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._HISTORYTYPEGROUPID = value
                Me.SendPropertyChanged("HISTORYTYPEGROUPID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property NAME() As String
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._NAME
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If (String.Equals(Me._NAME, value) = false) Then
                Me.SendPropertyChanging
                Me._NAME = value
                Me.SendPropertyChanged("NAME")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPESUPERGROUPID", DbType:="SmallInt NOT NULL")>  _
    Public Property HISTORYTYPESUPERGROUPID() As Short
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._HISTORYTYPESUPERGROUPID
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            If ((Me._HISTORYTYPESUPERGROUPID = value)  _
                        = false) Then
                ' Once the supergroup reference has been loaded or assigned, this key may change
                ' only through TBL_HISTORYTYPE_SUPERGROUP.
                If Me._TBL_HISTORYTYPE_SUPERGROUP.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._HISTORYTYPESUPERGROUPID = value
                Me.SendPropertyChanged("HISTORYTYPESUPERGROUPID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DeleteOnNull tells LINQ to SQL to delete this group on submit when its supergroup reference
    ''' is set to Nothing, rather than saving a row with no supergroup.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="HISTORYTYPE_GROUP_HISTORYTYPESUPERGROUPID_FK", Storage:="_TBL_HISTORYTYPE_SUPERGROUP", ThisKey:="HISTORYTYPESUPERGROUPID", OtherKey:="HISTORYTYPESUPERGROUPID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_HISTORYTYPE_SUPERGROUP() As TBL_HISTORYTYPE_SUPERGROUP
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._TBL_HISTORYTYPE_SUPERGROUP.Entity
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            Dim previousValue As TBL_HISTORYTYPE_SUPERGROUP = Me._TBL_HISTORYTYPE_SUPERGROUP.Entity
            ' This runs on a different supergroup or on a first assignment, using the same rule as
            ' the history type's reference setters.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_HISTORYTYPE_SUPERGROUP.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_HISTORYTYPE_SUPERGROUP.Entity = Nothing
                    previousValue.TBL_HISTORYTYPE_GROUP.Remove(Me)
                End If
                Me._TBL_HISTORYTYPE_SUPERGROUP.Entity = value
                If (value Is Nothing) Then
                    ' Clearing the supergroup zeroes the non-nullable key; DeleteOnNull then marks
                    ' the row for deletion instead of saving it with 0.
                    Me._HISTORYTYPESUPERGROUPID = CType(0,Short)
                Else
                    value.TBL_HISTORYTYPE_GROUP.Add(Me)
                    ' The key is copied from the new supergroup directly into the field, bypassing
                    ' the HISTORYTYPESUPERGROUPID guard.
                    Me._HISTORYTYPESUPERGROUPID = value.HISTORYTYPESUPERGROUPID
                End If
                Me.SendPropertyChanged("TBL_HISTORYTYPE_SUPERGROUP")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This has the same association name as the reference in TBL_HISTORYTYPE, making the two
    ''' properties the ends of one relationship keyed on HISTORYTYPEGROUPID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="HISTORYTYPE_HISTORYTYPEGROUPID_FK", Storage:="_TBL_HISTORYTYPE", ThisKey:="HISTORYTYPEGROUPID", OtherKey:="HISTORYTYPEGROUPID", DeleteRule:="NO ACTION")>  _
    Public Property TBL_HISTORYTYPE() As EntitySet(Of TBL_HISTORYTYPE)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._TBL_HISTORYTYPE
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            ' Assign keeps the existing set, along with its callbacks, and replaces only its
            ' contents.
            Me._TBL_HISTORYTYPE.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_TBL_HISTORYTYPE(ByVal entity As TBL_HISTORYTYPE)
        Me.SendPropertyChanging
        ' This runs the TBL_HISTORYTYPE_GROUP setter, which unlinks the history type from its
        ' previous group and copies this group's HISTORYTYPEGROUPID into it. For example, group 4
        ' gives the history type HISTORYTYPEGROUPID 4.
        entity.TBL_HISTORYTYPE_GROUP = Me
    End Sub
    
    Private Sub detach_TBL_HISTORYTYPE(ByVal entity As TBL_HISTORYTYPE)
        Me.SendPropertyChanging
        ' Through the same setter, clearing the reference sets the history type's
        ' HISTORYTYPEGROUPID to 0.
        entity.TBL_HISTORYTYPE_GROUP = Nothing
    End Sub
End Class
