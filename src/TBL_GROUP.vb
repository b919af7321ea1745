' Maps one row of dbo.TBL_GROUP to an object for LINQ to SQL. The object holds the scalar columns,
' references to related accessor and parent-group rows, and sets of dependent rows. Each scalar
' setter compares the new value with the stored one, and only on a difference raises
' PropertyChanging, stores the value and raises PropertyChanged, which is how change tracking
' learns of edits. Foreign-key scalars refuse changes once their matching reference is loaded or
' assigned, so links change through the reference properties, which update both sides and copy the
' key. Groups form a tree through PARENTGROUP and the GROUP set of children.
Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.ComponentModel


''' <summary>
''' The table mapping plus the two notification interfaces let a DataContext materialise rows into
''' this class and track edits through events instead of comparing snapshots.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_GROUP")>
Public Class TBL_GROUP
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance is reused for every PropertyChanging notification on every group, so no
    ''' allocation happens per change; listeners receive an empty property name from it and cannot
    ''' tell which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _GROUPID As System.Guid

    Private _NAME As String

    Private _DESCRIPTION As String

    ''' <summary>
    ''' Nullable because the mapped Int column allows NULL; a missing level is kept as no value
    ''' rather than zero.
    ''' </summary>
    Private _HIERLEVEL As System.Nullable(Of Integer)

    ''' <summary>
    ''' Limited to 556 characters by the column mapping only; the setter accepts any length.
    ''' </summary>
    Private _HIERPATH As String

    Private _HASSUBGROUP As Boolean

    Private _CONTACTQUERYTEXT As String

    Private _OPPQUERYTEXT As String

    Private _QUERYVERSIONID As System.Guid

    ''' <summary>
    ''' Foreign key to another group's GROUPID; holding no value means no parent, and PARENTGROUP
    ''' writes it directly when the reference is set.
    ''' </summary>
    Private _PARENTGROUPID As System.Nullable(Of System.Guid)

    Private _ISPRIVATE As Boolean

    ''' <summary>
    ''' Key behind the MANAGEUSER reference; the MANAGEUSERID setter refuses changes once that
    ''' reference is loaded or assigned.
    ''' </summary>
    Private _MANAGEUSERID As System.Guid

    ''' <summary>
    ''' Key behind the TBL_ACCESSOR reference, not a reference of its own name, through the
    ''' GROUP_CREATEUSERID_FK association.
    ''' </summary>
    Private _CREATEUSERID As System.Guid

    Private _CREATEDATE As System.DateTime

    ''' <summary>
    ''' Nullable key behind the EDITUSER reference, so a group can exist without any editing
    ''' accessor recorded.
    ''' </summary>
    Private _EDITUSERID As System.Nullable(Of System.Guid)

    Private _EDITDATE As System.Nullable(Of Date)

    Private _IMPORTDATE As Date?

    Private _TBL_ADDRESS As EntitySet(Of TBL_ADDRESS)

    Private _TBL_EMAIL As EntitySet(Of TBL_EMAIL)

    Private _TBL_GROUP_ACL As EntitySet(Of TBL_GROUP_ACL)

    Private _TBL_GROUP_ACTIVITY As EntitySet(Of TBL_GROUP_ACTIVITY)

    Private _TBL_GROUP_CONTACT As EntitySet(Of TBL_GROUP_CONTACT)

    ''' <summary>
    ''' Holds the creating accessor, matched on CREATEUSERID; it starts empty and is filled by lazy
    ''' loading or by the TBL_ACCESSOR setter.
    ''' </summary>
    Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)

    Private _EDITUSER As EntityRef(Of TBL_ACCESSOR)

    Private _TBL_GROUP_HISTORY As EntitySet(Of TBL_GROUP_HISTORY)

    Private _MANAGEUSER As EntityRef(Of TBL_ACCESSOR)

    Private _TBL_GROUP_NOTE As EntitySet(Of TBL_GROUP_NOTE)

    Private _TBL_GROUP_OPPORTUNITY As EntitySet(Of TBL_GROUP_OPPORTUNITY)

    ''' <summary>
    ''' Parent side of the self-reference; the same association name is used by _GROUP, which holds
    ''' the children.
    ''' </summary>
    Private _PARENTGROUP As EntityRef(Of TBL_GROUP)

    ''' <summary>
    ''' Child groups whose PARENTGROUPID equals this GROUPID, kept in step with each child's
    ''' PARENTGROUP by attach_GROUP and detach_GROUP.
    ''' </summary>
    Private _GROUP As EntitySet(Of TBL_GROUP)

    Private _TBL_GROUPQUERY As EntitySet(Of TBL_GROUPQUERY)

    Private _TBL_PHONE As EntitySet(Of TBL_PHONE)

    Public Sub New()
        MyBase.New()
        ' Every EntitySet is given an attach and a detach callback, which the set calls when an
        ' entity is added or removed, so the child's back reference is updated without the caller
        ' doing it.
        Me._TBL_ADDRESS = New EntitySet(Of TBL_ADDRESS)(AddressOf Me.attach_TBL_ADDRESS, AddressOf Me.detach_TBL_ADDRESS)
        Me._TBL_EMAIL = New EntitySet(Of TBL_EMAIL)(AddressOf Me.attach_TBL_EMAIL, AddressOf Me.detach_TBL_EMAIL)
        Me._TBL_GROUP_ACL = New EntitySet(Of TBL_GROUP_ACL)(AddressOf Me.attach_TBL_GROUP_ACL, AddressOf Me.detach_TBL_GROUP_ACL)
        Me._TBL_GROUP_ACTIVITY = New EntitySet(Of TBL_GROUP_ACTIVITY)(AddressOf Me.attach_TBL_GROUP_ACTIVITY, AddressOf Me.detach_TBL_GROUP_ACTIVITY)
        Me._TBL_GROUP_CONTACT = New EntitySet(Of TBL_GROUP_CONTACT)(AddressOf Me.attach_TBL_GROUP_CONTACT, AddressOf Me.detach_TBL_GROUP_CONTACT)
        ' The EntityRef fields start with nothing loaded or assigned, which lets the matching key
        ' setters run freely until the reference is first touched.
        Me._TBL_ACCESSOR = New EntityRef(Of TBL_ACCESSOR)()
        Me._EDITUSER = New EntityRef(Of TBL_ACCESSOR)()
        Me._TBL_GROUP_HISTORY = New EntitySet(Of TBL_GROUP_HISTORY)(AddressOf Me.attach_TBL_GROUP_HISTORY, AddressOf Me.detach_TBL_GROUP_HISTORY)
        Me._MANAGEUSER = New EntityRef(Of TBL_ACCESSOR)()
        Me._TBL_GROUP_NOTE = New EntitySet(Of TBL_GROUP_NOTE)(AddressOf Me.attach_TBL_GROUP_NOTE, AddressOf Me.detach_TBL_GROUP_NOTE)
        Me._TBL_GROUP_OPPORTUNITY = New EntitySet(Of TBL_GROUP_OPPORTUNITY)(AddressOf Me.attach_TBL_GROUP_OPPORTUNITY, AddressOf Me.detach_TBL_GROUP_OPPORTUNITY)
        Me._PARENTGROUP = New EntityRef(Of TBL_GROUP)()
        Me._GROUP = New EntitySet(Of TBL_GROUP)(AddressOf Me.attach_GROUP, AddressOf Me.detach_GROUP)
        Me._TBL_GROUPQUERY = New EntitySet(Of TBL_GROUPQUERY)(AddressOf Me.attach_TBL_GROUPQUERY, AddressOf Me.detach_TBL_GROUPQUERY)
        Me._TBL_PHONE = New EntitySet(Of TBL_PHONE)(AddressOf Me.attach_TBL_PHONE, AddressOf Me.detach_TBL_PHONE)
    End Sub

    ''' <summary>
    ''' Primary key; child sets join on it through OtherKey GROUPID, and this setter changes only
    ''' this field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)>
    Public Property GROUPID() As System.Guid
        Get
            Return Me._GROUPID
        End Get
        Set(ByVal value As System.Guid)
            ' Reads as an inequality test: assigning the same Guid again raises no events and so
            ' is not seen as an edit.
            If ((Me._GROUPID = value) = False) Then
                Me.SendPropertyChanging()
                Me._GROUPID = value
                Me.SendPropertyChanged("GROUPID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull False and the 128 limit are declared only in the mapping; the setter itself stores
    ''' any string, including Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)>
    Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals handles Nothing on either side: Nothing equals Nothing, but
            ' Nothing and an empty string differ and would raise both events.
            If (String.Equals(Me._NAME, value) = False) Then
                Me.SendPropertyChanging()
                Me._NAME = value
                Me.SendPropertyChanged("NAME")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")>
    Public Property DESCRIPTION() As String
        Get
            Return Me._DESCRIPTION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DESCRIPTION, value) = False) Then
                Me.SendPropertyChanging()
                Me._DESCRIPTION = value
                Me.SendPropertyChanged("DESCRIPTION")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The level is stored as given; nothing here derives it from the parent chain.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HIERLEVEL", DbType:="Int")>
    Public Property HIERLEVEL() As System.Nullable(Of Integer)
        Get
            Return Me._HIERLEVEL
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two missing values as equal and a missing value as different
            ' from 0, so moving from no value to 0 counts as a change.
            If (Me._HIERLEVEL.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._HIERLEVEL = value
                Me.SendPropertyChanged("HIERLEVEL")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HIERPATH", DbType:="VarChar(556)")>
    Public Property HIERPATH() As String
        Get
            Return Me._HIERPATH
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HIERPATH, value) = False) Then
                Me.SendPropertyChanging()
                Me._HIERPATH = value
                Me.SendPropertyChanged("HIERPATH")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Bit NOT NULL column, so it maps to a plain Boolean with no missing state.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HASSUBGROUP", DbType:="Bit NOT NULL")>
    Public Property HASSUBGROUP() As Boolean
        Get
            Return Me._HASSUBGROUP
        End Get
        Set(ByVal value As Boolean)
            If ((Me._HASSUBGROUP = value) = False) Then
                Me.SendPropertyChanging()
                Me._HASSUBGROUP = value
                Me.SendPropertyChanged("HASSUBGROUP")
            End If
        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck.Never leaves this large text column out of the optimistic concurrency
    ''' comparison, so an update does not fail just because someone else changed the query text.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTQUERYTEXT", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)>
    Public Property CONTACTQUERYTEXT() As String
        Get
            Return Me._CONTACTQUERYTEXT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTQUERYTEXT, value) = False) Then
                Me.SendPropertyChanging()
                Me._CONTACTQUERYTEXT = value
                Me.SendPropertyChanged("CONTACTQUERYTEXT")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same handling as CONTACTQUERYTEXT: NVarChar(MAX) text excluded from the concurrency check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPQUERYTEXT", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)>
    Public Property OPPQUERYTEXT() As String
        Get
            Return Me._OPPQUERYTEXT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPQUERYTEXT, value) = False) Then
                Me.SendPropertyChanging()
                Me._OPPQUERYTEXT = value
                Me.SendPropertyChanged("OPPQUERYTEXT")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored as given; nothing in this class changes it when either query text changes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_QUERYVERSIONID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property QUERYVERSIONID() As System.Guid
        Get
            Return Me._QUERYVERSIONID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._QUERYVERSIONID = value) = False) Then
                Me.SendPropertyChanging()
                Me._QUERYVERSIONID = value
                Me.SendPropertyChanged("QUERYVERSIONID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARENTGROUPID", DbType:="UniqueIdentifier")>
    Public Property PARENTGROUPID() As System.Nullable(Of System.Guid)
        Get
            Return Me._PARENTGROUPID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._PARENTGROUPID.Equals(value) = False) Then
                ' Once PARENTGROUP has been loaded or assigned, the key may only change through
                ' that reference, so key and object cannot disagree; the throw comes before
                ' SendPropertyChanging, so a rejected change raises no events.
                If Me._PARENTGROUP.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._PARENTGROUPID = value
                Me.SendPropertyChanged("PARENTGROUPID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped as Bit NOT NULL; the class attaches no rule to it beyond change notification.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISPRIVATE", DbType:="Bit NOT NULL")>
    Public Property ISPRIVATE() As Boolean
        Get
            Return Me._ISPRIVATE
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISPRIVATE = value) = False) Then
                Me.SendPropertyChanging()
                Me._ISPRIVATE = value
                Me.SendPropertyChanged("ISPRIVATE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MANAGEUSERID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property MANAGEUSERID() As System.Guid
        Get
            Return Me._MANAGEUSERID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._MANAGEUSERID = value) = False) Then
                ' Same guard as PARENTGROUPID, tied here to the MANAGEUSER reference.
                If Me._MANAGEUSER.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._MANAGEUSERID = value
                Me.SendPropertyChanged("MANAGEUSERID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property CREATEUSERID() As System.Guid
        Get
            Return Me._CREATEUSERID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._CREATEUSERID = value) = False) Then
                ' The guard checks _TBL_ACCESSOR because that reference, not one named after the
                ' creator, is built on this key.
                If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._CREATEUSERID = value
                Me.SendPropertyChanged("CREATEUSERID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>
    Public Property CREATEDATE() As System.DateTime
        Get
            Return Me._CREATEDATE
        End Get
        Set(ByVal value As System.DateTime)
            ' DateTime inequality compares exact ticks, so two times differing by a single tick
            ' still count as a change.
            If (Me._CREATEDATE <> value) Then
                Me.SendPropertyChanging()
                Me._CREATEDATE = value
                Me.SendPropertyChanged("CREATEDATE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>
    Public Property EDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Nullable comparison, then the same guard against a loaded or assigned EDITUSER
            ' reference.
            If (Me._EDITUSERID.Equals(value) = False) Then
                If Me._EDITUSER.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._EDITUSERID = value
                Me.SendPropertyChanged("EDITUSERID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime")>
    Public Property EDITDATE() As System.Nullable(Of Date)
        Get
            Return Me._EDITDATE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._EDITDATE.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._EDITDATE = value
                Me.SendPropertyChanged("EDITDATE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Date? is the same type as Nullable(Of Date), so this behaves exactly like EDITDATE.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IMPORTDATE", DbType:="DateTime")>
    Public Property IMPORTDATE() As Date?
        Get
            Return Me._IMPORTDATE
        End Get
        Set(ByVal value As Date?)
            If (Me._IMPORTDATE.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IMPORTDATE = value
                Me.SendPropertyChanged("IMPORTDATE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' One-to-many: addresses whose GROUPID equals this group's GROUPID; the setter uses Assign to
    ''' refill the existing set, so the same instance and its attach and detach callbacks stay in
    ''' place.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ADDRESS_GROUPID_FK", Storage:="_TBL_ADDRESS", ThisKey:="GROUPID", OtherKey:="GROUPID", DeleteRule:="CASCADE")>
    Public Property TBL_ADDRESS() As EntitySet(Of TBL_ADDRESS)
        Get
            Return Me._TBL_ADDRESS
        End Get
        Set(ByVal value As EntitySet(Of TBL_ADDRESS))
            Me._TBL_ADDRESS.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="EMAIL_GROUPID_FK", Storage:="_TBL_EMAIL", ThisKey:="GROUPID", OtherKey:="GROUPID", DeleteRule:="CASCADE")>
    Public Property TBL_EMAIL() As EntitySet(Of TBL_EMAIL)
        Get
            Return Me._TBL_EMAIL
        End Get
        Set(ByVal value As EntitySet(Of TBL_EMAIL))
            Me._TBL_EMAIL.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_ACL_GROUPID_FK", Storage:="_TBL_GROUP_ACL", ThisKey:="GROUPID", OtherKey:="GROUPID", DeleteRule:="CASCADE")>
    Public Property TBL_GROUP_ACL() As EntitySet(Of TBL_GROUP_ACL)
        Get
            Return Me._TBL_GROUP_ACL
        End Get
        Set(ByVal value As EntitySet(Of TBL_GROUP_ACL))
            Me._TBL_GROUP_ACL.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_ACTIVITY_GROUPID_FK", Storage:="_TBL_GROUP_ACTIVITY", ThisKey:="GROUPID", OtherKey:="GROUPID", DeleteRule:="CASCADE")>
    Public Property TBL_GROUP_ACTIVITY() As EntitySet(Of TBL_GROUP_ACTIVITY)
        Get
            Return Me._TBL_GROUP_ACTIVITY
        End Get
        Set(ByVal value As EntitySet(Of TBL_GROUP_ACTIVITY))
            Me._TBL_GROUP_ACTIVITY.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_CONTACT_GROUPID_FK", Storage:="_TBL_GROUP_CONTACT", ThisKey:="GROUPID", OtherKey:="GROUPID", DeleteRule:="CASCADE")>
    Public Property TBL_GROUP_CONTACT() As EntitySet(Of TBL_GROUP_CONTACT)
        Get
            Return Me._TBL_GROUP_CONTACT
        End Get
        Set(ByVal value As EntitySet(Of TBL_GROUP_CONTACT))
            Me._TBL_GROUP_CONTACT.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Creator reference, matched from CREATEUSERID to the accessor's ACCESSORID; setting it also
    ''' rewrites CREATEUSERID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_CREATEUSERID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="CREATEUSERID", OtherKey:="ACCESSORID", IsForeignKey:=True)>
    Public Property TBL_ACCESSOR() As TBL_ACCESSOR
        Get
            Return Me._TBL_ACCESSOR.Entity
        End Get
        Set(ByVal value As TBL_ACCESSOR)
            Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
            ' It proceeds when the value differs or when the reference has never been loaded or
            ' assigned, so even a first assignment of Nothing runs and marks the reference as
            ' assigned.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The reference is cleared before the old accessor's collection is told, so any
                ' callback that sets this property back to Nothing finds nothing left to change.
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_ACCESSOR.Entity = Nothing
                    previousValue.TBL_GROUP.Remove(Me)
                End If
                Me._TBL_ACCESSOR.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_GROUP.Add(Me)
                    ' The key field is written directly, because the CREATEUSERID setter would now
                    ' throw with the reference assigned.
                    Me._CREATEUSERID = value.ACCESSORID
                Else
                    ' With no accessor, the non-nullable key is reset to the Guid default, since
                    ' it cannot hold a missing value.
                    Me._CREATEUSERID = CType(Nothing, System.Guid)
                End If
                ' Only the reference name is announced, though the key field changed as well.
                Me.SendPropertyChanged("TBL_ACCESSOR")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Editing accessor, matched from EDITUSERID; it uses the same two-sided update as
    ''' TBL_ACCESSOR, against the accessor's GROUP_EDITUSERID_FK set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_EDITUSERID_FK", Storage:="_EDITUSER", ThisKey:="EDITUSERID", OtherKey:="ACCESSORID", IsForeignKey:=True)>
    Public Property EDITUSER() As TBL_ACCESSOR
        Get
            Return Me._EDITUSER.Entity
        End Get
        Set(ByVal value As TBL_ACCESSOR)
            Dim previousValue As TBL_ACCESSOR = Me._EDITUSER.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._EDITUSER.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._EDITUSER.Entity = Nothing
                    previousValue.GROUP_EDITUSERID_FK.Remove(Me)
                End If
                Me._EDITUSER.Entity = value
                If (Not (value) Is Nothing) Then
                    value.GROUP_EDITUSERID_FK.Add(Me)
                    Me._EDITUSERID = value.ACCESSORID
                Else
                    ' The key is nullable here, so clearing the reference leaves EDITUSERID with
                    ' no value rather than a default Guid.
                    Me._EDITUSERID = CType(Nothing, System.Nullable(Of System.Guid))
                End If
                Me.SendPropertyChanged("EDITUSER")
            End If
        End Set
    End Property

    ''' <summary>
    ''' History rows share GROUPID with this group, and the same Assign and callback pattern as the
    ''' other child sets applies.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_HISTORY_GROUPID_FK", Storage:="_TBL_GROUP_HISTORY", ThisKey:="GROUPID", OtherKey:="GROUPID", DeleteRule:="CASCADE")>
    Public Property TBL_GROUP_HISTORY() As EntitySet(Of TBL_GROUP_HISTORY)
        Get
            Return Me._TBL_GROUP_HISTORY
        End Get
        Set(ByVal value As EntitySet(Of TBL_GROUP_HISTORY))
            Me._TBL_GROUP_HISTORY.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Managing accessor, kept in step with MANAGEUSERID and with the accessor's
    ''' GROUP_MANAGEUSERID_FK set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_MANAGEUSERID_FK", Storage:="_MANAGEUSER", ThisKey:="MANAGEUSERID", OtherKey:="ACCESSORID", IsForeignKey:=True)>
    Public Property MANAGEUSER() As TBL_ACCESSOR
        Get
            Return Me._MANAGEUSER.Entity
        End Get
        Set(ByVal value As TBL_ACCESSOR)
            Dim previousValue As TBL_ACCESSOR = Me._MANAGEUSER.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._MANAGEUSER.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._MANAGEUSER.Entity = Nothing
                    previousValue.GROUP_MANAGEUSERID_FK.Remove(Me)
                End If
                Me._MANAGEUSER.Entity = value
                If (Not (value) Is Nothing) Then
                    value.GROUP_MANAGEUSERID_FK.Add(Me)
                    Me._MANAGEUSERID = value.ACCESSORID
                Else
                    Me._MANAGEUSERID = CType(Nothing, System.Guid)
                End If
                Me.SendPropertyChanged("MANAGEUSER")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_NOTE_GROUPID_FK", Storage:="_TBL_GROUP_NOTE", ThisKey:="GROUPID", OtherKey:="GROUPID", DeleteRule:="CASCADE")>
    Public Property TBL_GROUP_NOTE() As EntitySet(Of TBL_GROUP_NOTE)
        Get
            Return Me._TBL_GROUP_NOTE
        End Get
        Set(ByVal value As EntitySet(Of TBL_GROUP_NOTE))
            Me._TBL_GROUP_NOTE.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_OPPORTUNITY_GROUPID_FK", Storage:="_TBL_GROUP_OPPORTUNITY", ThisKey:="GROUPID", OtherKey:="GROUPID", DeleteRule:="CASCADE")>
    Public Property TBL_GROUP_OPPORTUNITY() As EntitySet(Of TBL_GROUP_OPPORTUNITY)
        Get
            Return Me._TBL_GROUP_OPPORTUNITY
        End Get
        Set(ByVal value As EntitySet(Of TBL_GROUP_OPPORTUNITY))
            Me._TBL_GROUP_OPPORTUNITY.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' The re-entrant calls here can be followed entirely in this class. Removing this group from
    ''' the old parent's GROUP set calls detach_GROUP, which sets PARENTGROUP to Nothing again; by
    ''' then previousValue is Nothing, equal to value, and the reference is assigned, so that inner
    ''' call does nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_PARENTGROUPID_FK", Storage:="_PARENTGROUP", ThisKey:="PARENTGROUPID", OtherKey:="GROUPID", IsForeignKey:=True)>
    Public Property PARENTGROUP() As TBL_GROUP
        Get
            Return Me._PARENTGROUP.Entity
        End Get
        Set(ByVal value As TBL_GROUP)
            Dim previousValue As TBL_GROUP = Me._PARENTGROUP.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._PARENTGROUP.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._PARENTGROUP.Entity = Nothing
                    previousValue.GROUP.Remove(Me)
                End If
                Me._PARENTGROUP.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Adding to the new parent's GROUP set calls attach_GROUP, which sets
                    ' PARENTGROUP to the same parent; the entity is already set on the line
                    ' before, so the inner call sees equal values and returns.
                    value.GROUP.Add(Me)
                    ' The parent's key is copied into the nullable field directly, bypassing the
                    ' PARENTGROUPID guard.
                    Me._PARENTGROUPID = value.GROUPID
                Else
                    Me._PARENTGROUPID = CType(Nothing, System.Nullable(Of System.Guid))
                End If
                Me.SendPropertyChanged("PARENTGROUP")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Children side of the self-reference; the NO ACTION delete rule differs from the CASCADE used
    ''' by every other child set in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_PARENTGROUPID_FK", Storage:="_GROUP", ThisKey:="GROUPID", OtherKey:="PARENTGROUPID", DeleteRule:="NO ACTION")>
    Public Property GROUP() As EntitySet(Of TBL_GROUP)
        Get
            Return Me._GROUP
        End Get
        Set(ByVal value As EntitySet(Of TBL_GROUP))
            Me._GROUP.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Group query rows linked on GROUPID, handled through attach_TBL_GROUPQUERY and
    ''' detach_TBL_GROUPQUERY.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUPQUERY_GROUPID_FK", Storage:="_TBL_GROUPQUERY", ThisKey:="GROUPID", OtherKey:="GROUPID", DeleteRule:="CASCADE")>
    Public Property TBL_GROUPQUERY() As EntitySet(Of TBL_GROUPQUERY)
        Get
            Return Me._TBL_GROUPQUERY
        End Get
        Set(ByVal value As EntitySet(Of TBL_GROUPQUERY))
            Me._TBL_GROUPQUERY.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PHONE_GROUPID_FK", Storage:="_TBL_PHONE", ThisKey:="GROUPID", OtherKey:="GROUPID", DeleteRule:="CASCADE")>
    Public Property TBL_PHONE() As EntitySet(Of TBL_PHONE)
        Get
            Return Me._TBL_PHONE
        End Get
        Set(ByVal value As EntitySet(Of TBL_PHONE))
            Me._TBL_PHONE.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Raised before a value changes, always with the shared empty-name arguments.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised after a change and carries the property's name, so listeners can tell which value
    ''' changed.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable, so a derived class can add work before every change while keeping the
    ''' notification.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' A new arguments object is built for each call, since each one carries a different property
    ''' name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Called by the address set when an entity is added; it raises PropertyChanging on this group
    ''' and then points the child's TBL_GROUP at it, the child holding the GROUPID key of this link.
    ''' </summary>
    Private Sub attach_TBL_ADDRESS(ByVal entity As TBL_ADDRESS)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Me
    End Sub

    ''' <summary>
    ''' Called when an address leaves the set, clearing the child's link to this group.
    ''' </summary>
    Private Sub detach_TBL_ADDRESS(ByVal entity As TBL_ADDRESS)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Nothing
    End Sub

    ''' <summary>
    ''' Same attach pattern for email rows: raise PropertyChanging, then point the child's TBL_GROUP
    ''' at this group.
    ''' </summary>
    Private Sub attach_TBL_EMAIL(ByVal entity As TBL_EMAIL)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Me
    End Sub

    ''' <summary>
    ''' Clears an email row's group link when it is removed from the set.
    ''' </summary>
    Private Sub detach_TBL_EMAIL(ByVal entity As TBL_EMAIL)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Nothing
    End Sub

    ''' <summary>
    ''' Same attach pattern for access-control rows.
    ''' </summary>
    Private Sub attach_TBL_GROUP_ACL(ByVal entity As TBL_GROUP_ACL)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Me
    End Sub

    ''' <summary>
    ''' Clears an access-control row's group link when it is removed.
    ''' </summary>
    Private Sub detach_TBL_GROUP_ACL(ByVal entity As TBL_GROUP_ACL)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Nothing
    End Sub

    ''' <summary>
    ''' Same attach pattern for activity rows.
    ''' </summary>
    Private Sub attach_TBL_GROUP_ACTIVITY(ByVal entity As TBL_GROUP_ACTIVITY)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Me
    End Sub

    ''' <summary>
    ''' Clears an activity row's group link when it is removed.
    ''' </summary>
    Private Sub detach_TBL_GROUP_ACTIVITY(ByVal entity As TBL_GROUP_ACTIVITY)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Nothing
    End Sub

    ''' <summary>
    ''' Same attach pattern for contact rows.
    ''' </summary>
    Private Sub attach_TBL_GROUP_CONTACT(ByVal entity As TBL_GROUP_CONTACT)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Me
    End Sub

    ''' <summary>
    ''' Clears a contact row's group link when it is removed.
    ''' </summary>
    Private Sub detach_TBL_GROUP_CONTACT(ByVal entity As TBL_GROUP_CONTACT)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Nothing
    End Sub

    ''' <summary>
    ''' Same attach pattern for history rows.
    ''' </summary>
    Private Sub attach_TBL_GROUP_HISTORY(ByVal entity As TBL_GROUP_HISTORY)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Me
    End Sub

    ''' <summary>
    ''' Clears a history row's group link when it is removed.
    ''' </summary>
    Private Sub detach_TBL_GROUP_HISTORY(ByVal entity As TBL_GROUP_HISTORY)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Nothing
    End Sub

    ''' <summary>
    ''' Same attach pattern for note rows.
    ''' </summary>
    Private Sub attach_TBL_GROUP_NOTE(ByVal entity As TBL_GROUP_NOTE)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Me
    End Sub

    ''' <summary>
    ''' Clears a note row's group link when it is removed.
    ''' </summary>
    Private Sub detach_TBL_GROUP_NOTE(ByVal entity As TBL_GROUP_NOTE)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Nothing
    End Sub

    ''' <summary>
    ''' Same attach pattern for opportunity rows.
    ''' </summary>
    Private Sub attach_TBL_GROUP_OPPORTUNITY(ByVal entity As TBL_GROUP_OPPORTUNITY)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Me
    End Sub

    ''' <summary>
    ''' Clears an opportunity row's group link when it is removed.
    ''' </summary>
    Private Sub detach_TBL_GROUP_OPPORTUNITY(ByVal entity As TBL_GROUP_OPPORTUNITY)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Nothing
    End Sub

    ''' <summary>
    ''' The callback sets the child's PARENTGROUP, whose setter removes the child from any earlier
    ''' parent's GROUP set and copies this GROUPID into the child's PARENTGROUPID.
    ''' </summary>
    Private Sub attach_GROUP(ByVal entity As TBL_GROUP)
        Me.SendPropertyChanging()
        entity.PARENTGROUP = Me
    End Sub

    ''' <summary>
    ''' Clearing the child's PARENTGROUP leaves its PARENTGROUPID with no value; once the setter
    ''' runs, the child's reference counts as assigned.
    ''' </summary>
    Private Sub detach_GROUP(ByVal entity As TBL_GROUP)
        Me.SendPropertyChanging()
        entity.PARENTGROUP = Nothing
    End Sub

    ''' <summary>
    ''' Same attach pattern for group query rows.
    ''' </summary>
    Private Sub attach_TBL_GROUPQUERY(ByVal entity As TBL_GROUPQUERY)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Me
    End Sub

    ''' <summary>
    ''' Clears a group query row's group link when it is removed.
    ''' </summary>
    Private Sub detach_TBL_GROUPQUERY(ByVal entity As TBL_GROUPQUERY)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Nothing
    End Sub

    ''' <summary>
    ''' Same attach pattern for phone rows.
    ''' </summary>
    Private Sub attach_TBL_PHONE(ByVal entity As TBL_PHONE)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Me
    End Sub

    ''' <summary>
    ''' Clears a phone row's group link when it is removed.
    ''' </summary>
    Private Sub detach_TBL_PHONE(ByVal entity As TBL_PHONE)
        Me.SendPropertyChanging()
        entity.TBL_GROUP = Nothing
    End Sub
End Class
