' Maps three link tables to LINQ to SQL entity classes. A row joins a user to an accessor; or to
' an accessor and a system entity; or to a permission. Each class keeps raw Guid key fields next
' to EntityRef associations that point to the rows those keys name. The setters keep the two in
' step: assigning an association copies the related row's key into the field, and a key setter
' refuses to run once its association holds a value. Every setter raises PropertyChanging before
' the write and PropertyChanged after it, so a subscribed change tracker sees each edit.
Option Explicit On
Option Strict On
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


<Table(Name:="dbo.TBL_USER_ACCESSOR_ENUM")> _
Partial Public Class TBL_USER_ACCESSOR_ENUM
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One instance is shared by every object of this class and passed to each PropertyChanging
    ''' event. Its property name is empty, so listeners learn that a change is coming but not which
    ''' property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Together with _ACCESSORID this forms the composite primary key, so the table holds at most
    ''' one row per user and accessor pair.
    ''' </summary>
    Private _USERID As System.Guid

    Private _ACCESSORID As System.Guid

    ''' <summary>
    ''' Holds the related accessor row, loaded or assigned. Whenever it has a value, that row's key
    ''' equals _ACCESSORID.
    ''' </summary>
    Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)

    Private _TBL_USER As EntityRef(Of TBL_USER)

    Public Sub New()
        MyBase.New()
        ' Both references start as the default EntityRef, with nothing loaded or assigned, so the
        ' key setters may run until an association is set.
        Me._TBL_ACCESSOR = CType(Nothing, EntityRef(Of TBL_ACCESSOR))
        Me._TBL_USER = CType(Nothing, EntityRef(Of TBL_USER))
    End Sub

    <Column(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property USERID() As System.Guid
        Get
            Return Me._USERID
        End Get
        Set(value As System.Guid)
            ' Setting the same Guid again does nothing and raises no events.
            If ((Me._USERID = value) = False) Then
                ' Once the user reference is loaded or assigned, the key can only change through
                ' TBL_USER. For example, a row loaded with its user attached throws here on USERID
                ' = otherId, while TBL_USER = otherUser moves both together.
                If Me._TBL_USER.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._USERID = value
                Me.SendPropertyChanged("USERID")
            End If
        End Set
    End Property

    <Column(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property ACCESSORID() As System.Guid
        Get
            Return Me._ACCESSORID
        End Get
        Set(value As System.Guid)
            If ((Me._ACCESSORID = value) = False) Then
                If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ACCESSORID = value
                Me.SendPropertyChanged("ACCESSORID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DeleteOnNull means that setting this reference to Nothing marks the row for deletion at
    ''' submit. The row is not kept without an accessor, because ACCESSORID is NOT NULL and part of
    ''' the primary key.
    ''' </summary>
    <Association(Name:="USER_ACCESSOR_ENUM_ACCESSORID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_ACCESSOR() As TBL_ACCESSOR
        Get
            Return Me._TBL_ACCESSOR.Entity
        End Get
        Set(value As TBL_ACCESSOR)
            ' Reading Entity may load the current accessor when the reference is deferred, so the
            ' old parent is known before it is replaced.
            Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
            ' The second test lets the first assignment through even when both sides are Nothing.
            ' That marks the reference as assigned, which locks ACCESSORID against direct edits.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    ' The reference is cleared before this row leaves the old accessor's
                    ' collection. A call back into this setter with Nothing then finds equal
                    ' values on an assigned reference and returns at once instead of recursing.
                    Me._TBL_ACCESSOR.Entity = Nothing
                    previousValue.TBL_USER_ACCESSOR_ENUM.Remove(Me)
                End If
                Me._TBL_ACCESSOR.Entity = value
                If ((value Is Nothing) = False) Then
                    ' Joining the new accessor's collection makes both ends of the association
                    ' agree in memory before any submit.
                    value.TBL_USER_ACCESSOR_ENUM.Add(Me)
                    ' Writes the field, not the ACCESSORID property, because the property would
                    ' throw now that the reference is assigned. For the same reason no separate
                    ' ACCESSORID change event is raised.
                    Me._ACCESSORID = value.ACCESSORID
                Else
                    ' With no accessor, the key falls back to the default Guid. DeleteOnNull
                    ' decides what happens to the row at submit.
                    Me._ACCESSORID = CType(Nothing, System.Guid)
                End If
                Me.SendPropertyChanged("TBL_ACCESSOR")
            End If
        End Set
    End Property

    <Association(Name:="USER_ACCESSOR_ENUM_USERID_FK", Storage:="_TBL_USER", ThisKey:="USERID", OtherKey:="USERID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_USER() As TBL_USER
        Get
            Return Me._TBL_USER.Entity
        End Get
        Set(value As TBL_USER)
            ' Follows the same order as TBL_ACCESSOR: read the old user, clear the reference,
            ' detach from the old user's collection, attach to the new one, then copy its USERID
            ' into the key field.
            Dim previousValue As TBL_USER = Me._TBL_USER.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_USER.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._TBL_USER.Entity = Nothing
                    previousValue.TBL_USER_ACCESSOR_ENUM.Remove(Me)
                End If
                Me._TBL_USER.Entity = value
                If ((value Is Nothing) = False) Then
                    value.TBL_USER_ACCESSOR_ENUM.Add(Me)
                    Me._USERID = value.USERID
                Else
                    Me._USERID = CType(Nothing, System.Guid)
                End If
                Me.SendPropertyChanged("TBL_USER")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden field VB creates for the event. It stays Nothing
        ' until a handler is attached.
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing event, each call builds new args that carry the property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Table(Name:="dbo.TBL_USER_DEFAULT_ACL")> _
Partial Public Class TBL_USER_DEFAULT_ACL
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Shared by all instances and carries an empty property name, as in the other classes here.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _USERID As System.Guid

    Private _ACCESSORID As System.Guid

    ''' <summary>
    ''' Third part of the composite key: a row is unique per user, accessor and system entity. The
    ''' same user and accessor pair may therefore appear once for each entity.
    ''' </summary>
    Private _ENTITYID As System.Guid

    Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)

    ''' <summary>
    ''' Must agree with _ENTITYID whenever it is loaded or assigned. The TBL_SYSENTITY setter keeps
    ''' them in step.
    ''' </summary>
    Private _TBL_SYSENTITY As EntityRef(Of TBL_SYSENTITY)

    Private _TBL_USER As EntityRef(Of TBL_USER)

    Public Sub New()
        MyBase.New()
        ' All three references start unassigned, so each of the three key setters may run until
        ' its own association is set.
        Me._TBL_ACCESSOR = CType(Nothing, EntityRef(Of TBL_ACCESSOR))
        Me._TBL_SYSENTITY = CType(Nothing, EntityRef(Of TBL_SYSENTITY))
        Me._TBL_USER = CType(Nothing, EntityRef(Of TBL_USER))
    End Sub

    <Column(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property USERID() As System.Guid
        Get
            Return Me._USERID
        End Get
        Set(value As System.Guid)
            If ((Me._USERID = value) = False) Then
                If Me._TBL_USER.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._USERID = value
                Me.SendPropertyChanged("USERID")
            End If
        End Set
    End Property

    <Column(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property ACCESSORID() As System.Guid
        Get
            Return Me._ACCESSORID
        End Get
        Set(value As System.Guid)
            If ((Me._ACCESSORID = value) = False) Then
                If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ACCESSORID = value
                Me.SendPropertyChanged("ACCESSORID")
            End If
        End Set
    End Property

    <Column(Storage:="_ENTITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property ENTITYID() As System.Guid
        Get
            Return Me._ENTITYID
        End Get
        Set(value As System.Guid)
            ' Each key is locked only by its own association. Assigning TBL_SYSENTITY blocks
            ' ENTITYID, but USERID stays editable until TBL_USER is set.
            If ((Me._ENTITYID = value) = False) Then
                If Me._TBL_SYSENTITY.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ENTITYID = value
                Me.SendPropertyChanged("ENTITYID")
            End If
        End Set
    End Property

    <Association(Name:="USER_DEFAULT_ACL_ACCESSORID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_ACCESSOR() As TBL_ACCESSOR
        Get
            Return Me._TBL_ACCESSOR.Entity
        End Get
        Set(value As TBL_ACCESSOR)
            Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._TBL_ACCESSOR.Entity = Nothing
                    previousValue.TBL_USER_DEFAULT_ACL.Remove(Me)
                End If
                Me._TBL_ACCESSOR.Entity = value
                If ((value Is Nothing) = False) Then
                    value.TBL_USER_DEFAULT_ACL.Add(Me)
                    Me._ACCESSORID = value.ACCESSORID
                Else
                    Me._ACCESSORID = CType(Nothing, System.Guid)
                End If
                Me.SendPropertyChanged("TBL_ACCESSOR")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Setting this reference to Nothing marks the whole default-ACL row for deletion, not just its
    ''' entity link, because ENTITYID is part of the key.
    ''' </summary>
    <Association(Name:="USER_DEFAULT_ACL_ENTITYID_FK", Storage:="_TBL_SYSENTITY", ThisKey:="ENTITYID", OtherKey:="ENTITYID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_SYSENTITY() As TBL_SYSENTITY
        Get
            Return Me._TBL_SYSENTITY.Entity
        End Get
        Set(value As TBL_SYSENTITY)
            Dim previousValue As TBL_SYSENTITY = Me._TBL_SYSENTITY.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_SYSENTITY.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    ' The reference is cleared before detaching from the old entity's collection,
                    ' for the same re-entry reason as in the accessor setter.
                    Me._TBL_SYSENTITY.Entity = Nothing
                    previousValue.TBL_USER_DEFAULT_ACL.Remove(Me)
                End If
                Me._TBL_SYSENTITY.Entity = value
                If ((value Is Nothing) = False) Then
                    value.TBL_USER_DEFAULT_ACL.Add(Me)
                    ' Copies the entity's key straight into the field, which bypasses the lock
                    ' check in ENTITYID.
                    Me._ENTITYID = value.ENTITYID
                Else
                    Me._ENTITYID = CType(Nothing, System.Guid)
                End If
                Me.SendPropertyChanged("TBL_SYSENTITY")
            End If
        End Set
    End Property

    <Association(Name:="USER_DEFAULT_ACL_USERID_FK", Storage:="_TBL_USER", ThisKey:="USERID", OtherKey:="USERID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_USER() As TBL_USER
        Get
            Return Me._TBL_USER.Entity
        End Get
        Set(value As TBL_USER)
            Dim previousValue As TBL_USER = Me._TBL_USER.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_USER.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._TBL_USER.Entity = Nothing
                    previousValue.TBL_USER_DEFAULT_ACL.Remove(Me)
                End If
                Me._TBL_USER.Entity = value
                If ((value Is Nothing) = False) Then
                    value.TBL_USER_DEFAULT_ACL.Add(Me)
                    ' Keeps USERID equal to the assigned user's key without raising a USERID
                    ' event; listeners get only the TBL_USER notification.
                    Me._USERID = value.USERID
                Else
                    Me._USERID = CType(Nothing, System.Guid)
                End If
                Me.SendPropertyChanged("TBL_USER")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Table(Name:="dbo.TBL_USER_PERMISSION")> _
Partial Public Class TBL_USER_PERMISSION
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Shared by all instances with an empty property name; listeners cannot tell which column is
    ''' about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _USERID As System.Guid

    ''' <summary>
    ''' With _USERID this forms the composite key, so a user holds each permission at most once.
    ''' </summary>
    Private _PERMISSIONID As System.Guid

    Private _TBL_PERMISSION As EntityRef(Of TBL_PERMISSION)

    Private _TBL_USER As EntityRef(Of TBL_USER)

    Public Sub New()
        MyBase.New()
        ' Both references start unassigned, leaving USERID and PERMISSIONID free to set on a new
        ' object.
        Me._TBL_PERMISSION = CType(Nothing, EntityRef(Of TBL_PERMISSION))
        Me._TBL_USER = CType(Nothing, EntityRef(Of TBL_USER))
    End Sub

    <Column(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property USERID() As System.Guid
        Get
            Return Me._USERID
        End Get
        Set(value As System.Guid)
            If ((Me._USERID = value) = False) Then
                If Me._TBL_USER.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._USERID = value
                Me.SendPropertyChanged("USERID")
            End If
        End Set
    End Property

    <Column(Storage:="_PERMISSIONID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property PERMISSIONID() As System.Guid
        Get
            Return Me._PERMISSIONID
        End Get
        Set(value As System.Guid)
            ' For example, a new object with no TBL_PERMISSION accepts PERMISSIONID = someId.
            ' After TBL_PERMISSION = p, the same call throws unless someId equals p.PERMISSIONID,
            ' in which case it returns early.
            If ((Me._PERMISSIONID = value) = False) Then
                If Me._TBL_PERMISSION.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._PERMISSIONID = value
                Me.SendPropertyChanged("PERMISSIONID")
            End If
        End Set
    End Property

    <Association(Name:="USER_PERMISSION_PERMISSIONID_FK", Storage:="_TBL_PERMISSION", ThisKey:="PERMISSIONID", OtherKey:="PERMISSIONID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_PERMISSION() As TBL_PERMISSION
        Get
            Return Me._TBL_PERMISSION.Entity
        End Get
        Set(value As TBL_PERMISSION)
            Dim previousValue As TBL_PERMISSION = Me._TBL_PERMISSION.Entity
            ' Object.Equals compares the old and new permission with TBL_PERMISSION's own
            ' equality, which is reference identity unless that class overrides Equals.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_PERMISSION.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._TBL_PERMISSION.Entity = Nothing
                    previousValue.TBL_USER_PERMISSION.Remove(Me)
                End If
                Me._TBL_PERMISSION.Entity = value
                If ((value Is Nothing) = False) Then
                    ' Keeps the permission's collection in step, so code walking from a permission
                    ' sees this row without a reload.
                    value.TBL_USER_PERMISSION.Add(Me)
                    Me._PERMISSIONID = value.PERMISSIONID
                Else
                    ' Clearing the permission resets the key to the default Guid; with
                    ' DeleteOnNull the row is then slated for deletion at submit.
                    Me._PERMISSIONID = CType(Nothing, System.Guid)
                End If
                Me.SendPropertyChanged("TBL_PERMISSION")
            End If
        End Set
    End Property

    <Association(Name:="USER_PERMISSION_USERID_FK", Storage:="_TBL_USER", ThisKey:="USERID", OtherKey:="USERID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_USER() As TBL_USER
        Get
            Return Me._TBL_USER.Entity
        End Get
        Set(value As TBL_USER)
            Dim previousValue As TBL_USER = Me._TBL_USER.Entity
            ' Same guard as the other association setters: it runs on a real change or on the
            ' first assignment, even of Nothing.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_USER.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._TBL_USER.Entity = Nothing
                    previousValue.TBL_USER_PERMISSION.Remove(Me)
                End If
                Me._TBL_USER.Entity = value
                If ((value Is Nothing) = False) Then
                    ' Adds this row to the new user's permission collection before copying the
                    ' user's key into _USERID.
                    value.TBL_USER_PERMISSION.Add(Me)
                    Me._USERID = value.USERID
                Else
                    Me._USERID = CType(Nothing, System.Guid)
                End If
                Me.SendPropertyChanged("TBL_USER")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' Raised before any field changes, so a tracker can record the row's state first.
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        ' Raised after the field is written, with the name of the property that changed.
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
