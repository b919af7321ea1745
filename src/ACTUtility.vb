' LINQ to SQL entity classes for two tables: a contact row and the access-list rows that link one
' contact to one accessor. Every mapped setter raises PropertyChanging before it writes the field
' and PropertyChanged after, which is how a DataContext tracks edits for SubmitChanges. The
' contact's child sets and the access row's references keep both sides of each link in step.
' Adding a row to a set fires a callback that sets the row's reference, and setting a reference
' adds the row to the new parent's set and copies that parent's key. Once a reference is loaded or
' assigned, the access row's key columns can only change through the reference.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System
Imports Act.Framework
Imports Act.Shared.Collections

''' <summary>
''' One row per contact, keyed by CONTACTID; the two associations below declare cascading deletes to
''' the access-list and subscription rows.
''' </summary>
<Table(Name:="dbo.TBL_SYNCCONTACT")>
Public Class TBL_SYNCCONTACT
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' A single shared instance with an empty property name is reused for every changing
    ''' notification, so listeners are not told which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _CONTACTID As Guid
    Private _FULLNAME As String
    Private _COMPANYNAME As String
    Private _BUSINESS_PHONE As String
    Private _MANAGEUSERID As Guid
    Private _ISPRIVATE As Boolean
    Private _DELETEUSERID As System.Nullable(Of Guid)
    Private _DELETEDATE As System.Nullable(Of Date)
    Private _LASTNAME As String
    Private _FIRSTNAME As String
    ''' <summary>
    ''' Child rows whose CONTACTID equals this contact's CONTACTID; filled by the DataContext on
    ''' load or by Add through the property.
    ''' </summary>
    Private _TBL_SYNCCONTACT_ACL As EntitySet(Of TBL_SYNCCONTACT_ACL)
    Private _TBL_SYNCSUBSCRIPTION As EntitySet(Of TBL_SYNCSUBSCRIPTION)

    Public Sub New()
        MyBase.New()
        ' The attach and detach callbacks run whenever a row enters or leaves a set, so each
        ' child's back-reference follows the set's contents.
        Me._TBL_SYNCCONTACT_ACL = New EntitySet(Of TBL_SYNCCONTACT_ACL)(AddressOf Me.attach_TBL_SYNCCONTACT_ACL, AddressOf Me.detach_TBL_SYNCCONTACT_ACL)
        Me._TBL_SYNCSUBSCRIPTION = New EntitySet(Of TBL_SYNCSUBSCRIPTION)(AddressOf Me.attach_TBL_SYNCSUBSCRIPTION, AddressOf Me.detach_TBL_SYNCSUBSCRIPTION)
    End Sub

    ''' <summary>
    ''' Only this field changes; the CONTACTID values already held by attached child rows are left
    ''' as they are.
    ''' </summary>
    <Column(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)>
    Public Property CONTACTID() As Guid
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As Guid)
            ' Equal values return without raising events, so assigning the same key does not mark
            ' the entity as modified.
            If ((Me._CONTACTID = value) = False) Then
                Me.SendPropertyChanging()
                Me._CONTACTID = value
                Me.SendPropertyChanged("CONTACTID")
            End If
        End Set
    End Property

    <Column(Storage:="_FULLNAME", DbType:="NVarChar(256)")>
    Public Property FULLNAME() As String
        Get
            Return Me._FULLNAME
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side; Nothing replaced by Nothing
            ' counts as equal and raises nothing, while Nothing replaced by an empty string raises
            ' both events.
            If (String.Equals(Me._FULLNAME, value) = False) Then
                Me.SendPropertyChanging()
                Me._FULLNAME = value
                Me.SendPropertyChanged("FULLNAME")
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANYNAME", DbType:="NVarChar(256)")>
    Public Property COMPANYNAME() As String
        Get
            Return Me._COMPANYNAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYNAME, value) = False) Then
                Me.SendPropertyChanging()
                Me._COMPANYNAME = value
                Me.SendPropertyChanged("COMPANYNAME")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter does not check the 32-character column length; an overlong value is passed on
    ''' when changes are submitted.
    ''' </summary>
    <Column(Storage:="_BUSINESS_PHONE", DbType:="NVarChar(32)")>
    Public Property BUSINESS_PHONE() As String
        Get
            Return Me._BUSINESS_PHONE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._BUSINESS_PHONE, value) = False) Then
                Me.SendPropertyChanging()
                Me._BUSINESS_PHONE = value
                Me.SendPropertyChanged("BUSINESS_PHONE")
            End If
        End Set
    End Property

    <Column(Storage:="_MANAGEUSERID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property MANAGEUSERID() As Guid
        Get
            Return Me._MANAGEUSERID
        End Get
        Set(ByVal value As Guid)
            If ((Me._MANAGEUSERID = value) = False) Then
                Me.SendPropertyChanging()
                Me._MANAGEUSERID = value
                Me.SendPropertyChanged("MANAGEUSERID")
            End If
        End Set
    End Property

    <Column(Storage:="_ISPRIVATE", DbType:="Bit NOT NULL")>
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

    <Column(Storage:="_DELETEUSERID", DbType:="UniqueIdentifier")>
    Public Property DELETEUSERID() As System.Nullable(Of Guid)
        Get
            Return Me._DELETEUSERID
        End Get
        Set(ByVal value As System.Nullable(Of Guid))
            ' Nullable Equals treats two empty values as equal and otherwise compares the Guids,
            ' so Nothing to Nothing raises no events.
            If (Me._DELETEUSERID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DELETEUSERID = value
                Me.SendPropertyChanged("DELETEUSERID")
            End If
        End Set
    End Property

    <Column(Storage:="_DELETEDATE", DbType:="DateTime")>
    Public Property DELETEDATE() As System.Nullable(Of Date)
        Get
            Return Me._DELETEDATE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Same nullable comparison as DELETEUSERID: Nothing to Nothing is skipped, while any
            ' change between a date and Nothing raises both events.
            If (Me._DELETEDATE.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DELETEDATE = value
                Me.SendPropertyChanged("DELETEDATE")
            End If
        End Set
    End Property

    <Column(Storage:="_LASTNAME", DbType:="NVarChar(128)")>
    Public Property LASTNAME() As String
        Get
            Return Me._LASTNAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._LASTNAME, value) = False) Then
                Me.SendPropertyChanging()
                Me._LASTNAME = value
                Me.SendPropertyChanged("LASTNAME")
            End If
        End Set
    End Property

    <Column(Storage:="_FIRSTNAME", DbType:="NVarChar(64)")>
    Public Property FIRSTNAME() As String
        Get
            Return Me._FIRSTNAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._FIRSTNAME, value) = False) Then
                Me.SendPropertyChanging()
                Me._FIRSTNAME = value
                Me.SendPropertyChanged("FIRSTNAME")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The child table holds the foreign key; ThisKey and OtherKey both name CONTACTID.
    ''' </summary>
    <Association(Name:="SYNCCONTACT_ACL_CONTACTID_FK", Storage:="_TBL_SYNCCONTACT_ACL", ThisKey:="CONTACTID", OtherKey:="CONTACTID", DeleteRule:="CASCADE")>
    Public Property TBL_SYNCCONTACT_ACL() As EntitySet(Of TBL_SYNCCONTACT_ACL)
        Get
            Return Me._TBL_SYNCCONTACT_ACL
        End Get
        Set(ByVal value As EntitySet(Of TBL_SYNCCONTACT_ACL))
            ' Assign replaces the contents of the existing set rather than the set itself, so the
            ' constructor's callbacks stay wired and run for each row added or removed.
            Me._TBL_SYNCCONTACT_ACL.Assign(value)
        End Set
    End Property

    <Association(Name:="SYNCSUBSCRIPTION_CONTACTID_FK", Storage:="_TBL_SYNCSUBSCRIPTION", ThisKey:="CONTACTID", OtherKey:="CONTACTID", DeleteRule:="CASCADE")>
    Public Property TBL_SYNCSUBSCRIPTION() As EntitySet(Of TBL_SYNCSUBSCRIPTION)
        Get
            Return Me._TBL_SYNCSUBSCRIPTION
        End Get
        Set(ByVal value As EntitySet(Of TBL_SYNCSUBSCRIPTION))
            Me._TBL_SYNCSUBSCRIPTION.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Runs before a field is written; passing the empty-name shared args keeps this call
    ''' allocation-free.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden backing field Visual Basic declares for the event;
        ' it is Nothing when no handler is attached.
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing notification, this names the property and allocates new args on each
    ''' call.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Setting the row's reference runs the row's setter, which copies this contact's CONTACTID
    ''' into the row and adds the row to this set, so either side can be set first.
    ''' </summary>
    Private Sub attach_TBL_SYNCCONTACT_ACL(ByVal entity As TBL_SYNCCONTACT_ACL)
        Me.SendPropertyChanging()
        entity.TBL_SYNCCONTACT = Me
    End Sub

    ''' <summary>
    ''' Setting the back-reference to Nothing makes the row's CONTACTID Guid.Empty; with
    ''' DeleteOnNull on the row's side, the row is deleted on submit.
    ''' </summary>
    Private Sub detach_TBL_SYNCCONTACT_ACL(ByVal entity As TBL_SYNCCONTACT_ACL)
        Me.SendPropertyChanging()
        entity.TBL_SYNCCONTACT = Nothing
    End Sub

    ''' <summary>
    ''' Mirrors attach_TBL_SYNCCONTACT_ACL for subscription rows.
    ''' </summary>
    Private Sub attach_TBL_SYNCSUBSCRIPTION(ByVal entity As TBL_SYNCSUBSCRIPTION)
        Me.SendPropertyChanging()
        entity.TBL_SYNCCONTACT = Me
    End Sub

    Private Sub detach_TBL_SYNCSUBSCRIPTION(ByVal entity As TBL_SYNCSUBSCRIPTION)
        Me.SendPropertyChanging()
        entity.TBL_SYNCCONTACT = Nothing
    End Sub
End Class

''' <summary>
''' Join row granting one accessor access to one contact; CONTACTID and ACCESSORID together form the
''' primary key, and each is also a foreign key.
''' </summary>
<Table(Name:="dbo.TBL_SYNCCONTACT_ACL")>
Public Class TBL_SYNCCONTACT_ACL
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _CONTACTID As Guid
    Private _ACCESSORID As Guid
    Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)
    Private _TBL_SYNCCONTACT As EntityRef(Of TBL_SYNCCONTACT)

    Public Sub New()
        MyBase.New()
        ' The default EntityRef holds no loaded or assigned value, so the key setters accept
        ' writes until a reference is loaded or set.
        Me._TBL_ACCESSOR = CType(Nothing, EntityRef(Of TBL_ACCESSOR))
        Me._TBL_SYNCCONTACT = CType(Nothing, EntityRef(Of TBL_SYNCCONTACT))
    End Sub

    <Column(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)>
    Public Property CONTACTID() As Guid
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As Guid)
            If ((Me._CONTACTID = value) = False) Then
                ' After the contact is loaded or assigned, a direct key change would disagree with
                ' the reference, so it throws; set TBL_SYNCCONTACT instead.
                If Me._TBL_SYNCCONTACT.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._CONTACTID = value
                Me.SendPropertyChanged("CONTACTID")
            End If
        End Set
    End Property

    <Column(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)>
    Public Property ACCESSORID() As Guid
        Get
            Return Me._ACCESSORID
        End Get
        Set(ByVal value As Guid)
            If ((Me._ACCESSORID = value) = False) Then
                ' Same guard for the accessor: once TBL_ACCESSOR is loaded or assigned, change the
                ' key through that property.
                If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ACCESSORID = value
                Me.SendPropertyChanged("ACCESSORID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DeleteOnNull means setting this reference to Nothing marks the row for deletion on submit
    ''' rather than writing an empty key.
    ''' </summary>
    <Association(Name:="SYNCCONTACT_ACL_ACCESSORID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", IsForeignKey:=True, DeleteOnNull:=True)>
    Public Property TBL_ACCESSOR() As TBL_ACCESSOR
        Get
            Return Me._TBL_ACCESSOR.Entity
        End Get
        Set(ByVal value As TBL_ACCESSOR)
            Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
            ' The second test lets a first assignment run even when it equals the current value.
            ' For a new row set to Nothing, Object.Equals is True but HasLoadedOrAssignedValue is
            ' False, so the branch still runs and marks the reference assigned.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    ' The reference is cleared before Remove, so a callback from the old set that
                    ' sets this property to Nothing finds nothing to change.
                    Me._TBL_ACCESSOR.Entity = Nothing
                    previousValue.TBL_SYNCCONTACT_ACL.Remove(Me)
                End If
                Me._TBL_ACCESSOR.Entity = value
                If ((value Is Nothing) = False) Then
                    value.TBL_SYNCCONTACT_ACL.Add(Me)
                    ' The key is written to the field directly, because the ACCESSORID setter
                    ' would throw now that the reference holds a value.
                    Me._ACCESSORID = value.ACCESSORID
                Else
                    ' A cleared reference leaves ACCESSORID as Guid.Empty.
                    Me._ACCESSORID = CType(Nothing, Guid)
                End If
                Me.SendPropertyChanged("TBL_ACCESSOR")
            End If
        End Set
    End Property

    <Association(Name:="SYNCCONTACT_ACL_CONTACTID_FK", Storage:="_TBL_SYNCCONTACT", ThisKey:="CONTACTID", OtherKey:="CONTACTID", IsForeignKey:=True, DeleteOnNull:=True)>
    Public Property TBL_SYNCCONTACT() As TBL_SYNCCONTACT
        Get
            Return Me._TBL_SYNCCONTACT.Entity
        End Get
        Set(ByVal value As TBL_SYNCCONTACT)
            Dim previousValue As TBL_SYNCCONTACT = Me._TBL_SYNCCONTACT.Entity
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._TBL_SYNCCONTACT.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    ' Remove runs detach_TBL_SYNCCONTACT_ACL, which sets this property to Nothing
                    ' again; because Entity is already Nothing and the reference counts as
                    ' assigned, that nested call changes nothing.
                    Me._TBL_SYNCCONTACT.Entity = Nothing
                    previousValue.TBL_SYNCCONTACT_ACL.Remove(Me)
                End If
                Me._TBL_SYNCCONTACT.Entity = value
                If ((value Is Nothing) = False) Then
                    ' Add runs attach_TBL_SYNCCONTACT_ACL, which sets this property to value
                    ' again; Entity already equals value, so the nested call does nothing.
                    value.TBL_SYNCCONTACT_ACL.Add(Me)
                    ' Copying the parent's key keeps CONTACTID in step without passing through the
                    ' guarded CONTACTID setter.
                    Me._CONTACTID = value.CONTACTID
                Else
                    Me._CONTACTID = CType(Nothing, Guid)
                End If
                Me.SendPropertyChanged("TBL_SYNCCONTACT")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Same pattern as the contact class: runs before each write and reuses the shared empty-name
    ''' args.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Names the property just changed, including the reference properties after a link is
    ''' replaced.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
