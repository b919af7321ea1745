' These are LINQ to SQL entity classes for three tables: contact sources, countries and e-mail
' addresses. Every setter compares the new value first, raises PropertyChanging before writing the
' field and PropertyChanged after it, so a DataContext can track changes. A foreign-key setter
' refuses to change once its matching reference is loaded or assigned, so after that point the
' change has to go through the reference property. Reference setters keep both ends in step: they
' unlink the old parent, link the new one and copy its key. The country's phone-mask collection
' uses attach and detach callbacks to set each child's back-reference.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


''' <summary>
''' Maps a row linking one contact to an optional user with a numeric source code. The contact side
''' is one-to-one, because the contact holds a single back-reference. The user side is many-to-one,
''' because the user holds a collection.
''' </summary>
<Table(Name:="dbo.TBL_CONTACT_SOURCE")> _
Public Class TBL_CONTACT_SOURCE
    Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region "Private fields"
	
	''' <summary>
	''' One instance is shared by every entity of this class, because the changing notification
	''' carries no property name and so no per-call data.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	''' <summary>
	''' This field is both the primary key and the foreign key to the contact, and it is kept equal
	''' to the key of the entity held in _TBL_CONTACT.
	''' </summary>
	Private _CONTACTID As Guid
    Private _SOURCE As Short
	Private _USERID As Nullable(Of Guid)
	''' <summary>
	''' These EntityRef fields hold the related entity once it is loaded or assigned. Their
	''' HasLoadedOrAssignedValue flag drives the key guards below.
	''' </summary>
	Private _TBL_CONTACT As EntityRef(Of TBL_CONTACT)
	Private _TBL_USER As EntityRef(Of TBL_USER)
	
#End Region

	Public Sub New()
		MyBase.New
        ' EntityRef is a structure, so converting Nothing yields its default, empty value. That
        ' empty value reports no loaded or assigned entity.
        _TBL_CONTACT = CType(Nothing, EntityRef(Of TBL_CONTACT))
        _TBL_USER = CType(Nothing, EntityRef(Of TBL_USER))

	End Sub
	
    <Column(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property CONTACTID() As Guid
		Get
			Return Me._CONTACTID
		End Get
		Set
            
                ' When the value is unchanged, the setter returns early, so no notifications are
                ' raised and the tracker records no change.
                If ((Me._CONTACTID = value)  _
                            = false) Then
                    ' Once the contact reference is loaded or assigned, the key can only follow
                    ' it. Changing the key directly here would make the two disagree, so the
                    ' setter throws before anything is modified.
                    If Me._TBL_CONTACT.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging
                    Me._CONTACTID = value
                    Me.SendPropertyChanged("CONTACTID")

                    
                End If
                
		End Set
	End Property

    ''' <summary>
    ''' SOURCE has no association, so its setter has no foreign-key guard.
    ''' </summary>
    <Column(Storage:="_SOURCE", DbType:="SmallInt NOT NULL")> _
    Public Property SOURCE() As Short
        Get
            Return Me._SOURCE
        End Get
        Set(ByVal value As Short)

            If (Me._SOURCE = value) = False Then
                Me.SendPropertyChanging()
                Me._SOURCE = value
                Me.SendPropertyChanged("SOURCE")


            End If

        End Set
    End Property
	
	<Column(Storage:="_USERID", DbType:="UniqueIdentifier")>  _
	Public Property USERID() As Nullable(Of Guid)
		Get
			Return Me._USERID
		End Get
		Set
            
                ' Nullable.Equals treats two empty values as equal. Setting Nothing over Nothing
                ' is therefore a no-op, while Nothing over a Guid counts as a change.
                If (Me._USERID.Equals(value) = false) Then
                    If Me._TBL_USER.HasLoadedOrAssignedValue Then
                        Throw New ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging
                    Me._USERID = value
                    Me.SendPropertyChanged("USERID")

                    
                End If
                
		End Set
	End Property
	
	''' <summary>
	''' DeleteOnNull means that clearing this reference marks the row for deletion when changes are
	''' submitted, rather than leaving it with a null key.
	''' </summary>
	<Association(Name:="CONTACT_SOURCE_CONTACTID_FK", Storage:="_TBL_CONTACT", ThisKey:="CONTACTID", OtherKey:="CONTACTID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_CONTACT() As TBL_CONTACT
		Get
			Return Me._TBL_CONTACT.Entity
		End Get
		Set
            
                Dim previousValue As TBL_CONTACT = Me._TBL_CONTACT.Entity
                ' The body also runs when the reference was never loaded, even if value equals the
                ' empty previous value. For example, assigning Nothing to a fresh entity still
                ' marks the reference as assigned and resets the key to its default.
                If ((Object.Equals(previousValue, value) = false)  _
                            OrElse (Me._TBL_CONTACT.HasLoadedOrAssignedValue = false)) Then
                    Me.SendPropertyChanging
                    If ((previousValue Is Nothing)  _
                                = false) Then
                        ' This side is cleared before the old contact's back-reference. If the
                        ' contact's setter calls back into this property with Nothing, it finds
                        ' the reference already empty and already assigned, so the guard above
                        ' stops the recursion.
                        Me._TBL_CONTACT.Entity = Nothing
                        previousValue.TBL_CONTACT_SOURCE = Nothing
                    End If
                    Me._TBL_CONTACT.Entity = value
                    If ((value Is Nothing)  _
                                = false) Then
                        value.TBL_CONTACT_SOURCE = Me
                        ' The field is written directly rather than through CONTACTID, because
                        ' that setter would throw now that the reference has an assigned value.
                        Me._CONTACTID = value.CONTACTID
                    Else
                        ' Without a contact, the key falls back to the default Guid, because the
                        ' column is NOT NULL.
                        Me._CONTACTID = CType(Nothing, Guid)
                    End If
                    Me.SendPropertyChanged("TBL_CONTACT")
                    
                End If
                
		End Set
	End Property
	
	''' <summary>
	''' This is a many-to-one link to a user without DeleteOnNull, so clearing it only nulls USERID.
	''' </summary>
	<Association(Name:="CONTACT_SOURCE_USERID_FK", Storage:="_TBL_USER", ThisKey:="USERID", OtherKey:="USERID", IsForeignKey:=true)>  _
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
                        ' The user holds a collection, so this entity is removed from the old
                        ' user's list and then added to the new one. The ordinary null check above
                        ' protects the Remove call.
                        previousValue.TBL_CONTACT_SOURCE.Remove(Me)
                    End If
                    Me._TBL_USER.Entity = value
                    If ((value Is Nothing)  _
                                = false) Then
                        value.TBL_CONTACT_SOURCE.Add(Me)
                        Me._USERID = value.USERID
                    Else
                        ' An empty Nullable, rather than a default Guid, is used here so that the
                        ' nullable column is stored as null.
                        Me._USERID = New Nullable(Of Guid)()
                    End If
                    Me.SendPropertyChanged("TBL_USER")
                    
                End If
                
		End Set
	End Property
	
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

#Region "Change Notifications"

    ''' <summary>
    ''' This is raised before a field changes, so listeners can snapshot the old state. The backing
    ''' event field is checked first so that nothing is raised when no handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) _
                    = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' New arguments are built on each call because the property name differs from call to call.
    ''' Reference setters pass the reference's name, not the key's.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) _
                    = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
#End Region
End Class

''' <summary>
''' Maps a country row, which owns a collection of phone masks joined on COUNTRYID.
''' </summary>
<Table(Name:="dbo.TBL_COUNTRY")> _
Public Class TBL_COUNTRY
    Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region "Private fields"

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    Private _COUNTRYID As Guid
    Private _NAME As String
    ''' <summary>
    ''' This is the one-to-many side. The set is created once in the constructor and is never
    ''' replaced, only refilled.
    ''' </summary>
    Private _TBL_PHONEMASK As EntitySet(Of TBL_PHONEMASK)

#End Region

    Public Sub New()
        MyBase.New
        ' Wires the callbacks that the EntitySet runs when an item is added or removed, so every
        ' change to the collection is mirrored in the child's reference.
        Me._TBL_PHONEMASK = New EntitySet(Of TBL_PHONEMASK)(AddressOf Me.attach_TBL_PHONEMASK, AddressOf Me.detach_TBL_PHONEMASK)

    End Sub

    <Column(Storage:="_COUNTRYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property COUNTRYID() As Guid
        Get
            Return Me._COUNTRYID
        End Get
        Set(ByVal value As Guid)

            ' COUNTRYID is a plain primary key here with no EntityRef, so there is no foreign-key
            ' guard.
            If ((Me._COUNTRYID = value)  _
                        = False) Then
                Me.SendPropertyChanging()
                Me._COUNTRYID = value
                Me.SendPropertyChanged("COUNTRYID")


            End If

        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False tells LINQ to SQL that the column is non-nullable. The setter itself
    ''' accepts any string.
    ''' </summary>
    <Column(Storage:="_NAME", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
    Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set(ByVal value As String)

            ' The shared String.Equals handles Nothing on either side, so comparing Nothing with
            ' Nothing does not raise notifications.
            If (String.Equals(Me._NAME, value) = False) Then
                Me.SendPropertyChanging()
                Me._NAME = value
                Me.SendPropertyChanged("NAME")


            End If

        End Set
    End Property

    ''' <summary>
    ''' DeleteRule only describes the database constraint to the mapping; no code here acts on it.
    ''' </summary>
    <Association(Name:="PHONEMASK_COUNTRYID_FK", Storage:="_TBL_PHONEMASK", ThisKey:="COUNTRYID", OtherKey:="COUNTRYID", DeleteRule:="NO ACTION")> _
    Public Property TBL_PHONEMASK() As EntitySet(Of TBL_PHONEMASK)
        Get
            Return Me._TBL_PHONEMASK
        End Get
        Set(ByVal value As EntitySet(Of TBL_PHONEMASK))

            ' Assign refills the existing set with the given items instead of swapping the field,
            ' so the callbacks wired in the constructor stay in place for the new contents.
            Me._TBL_PHONEMASK.Assign(value)


        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

#Region "Change Notifications"

    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) _
                    = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) _
                    = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Raises this country's changing notification, then points the added mask back at this country
    ''' so both ends agree.
    ''' </summary>
    Private Sub attach_TBL_PHONEMASK(ByVal entity As TBL_PHONEMASK)

        Me.SendPropertyChanging()
        entity.TBL_COUNTRY = Me

    End Sub

    ''' <summary>
    ''' Clears the removed mask's reference to this country after notifying, mirroring
    ''' attach_TBL_PHONEMASK.
    ''' </summary>
    Private Sub detach_TBL_PHONEMASK(ByVal entity As TBL_PHONEMASK)

        Me.SendPropertyChanging()
        entity.TBL_COUNTRY = Nothing

    End Sub
End Class

''' <summary>
''' Maps an e-mail address that belongs to at most one each of company, contact, group and
''' opportunity, and to a required type drawn from a pick-list item.
''' </summary>
<Table(Name:="dbo.TBL_EMAIL")> _
Public Class TBL_EMAIL
    Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region "Private fields"

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    Private _EMAILID As Guid
    ''' <summary>
    ''' TYPEID is a non-nullable Guid because the type is required. The four parent keys after it
    ''' are Nullable because each parent is optional.
    ''' </summary>
    Private _TYPEID As Guid
    Private _CONTACTID As Nullable(Of Guid)
    Private _COMPANYID As Nullable(Of Guid)
    Private _GROUPID As Nullable(Of Guid)
    Private _ADDRESS As String
    Private _OPPORTUNITYID As Nullable(Of Guid)
    Private _TBL_COMPANY As EntityRef(Of TBL_COMPANY)
    Private _TBL_CONTACT As EntityRef(Of TBL_CONTACT)
    Private _TBL_GROUP As EntityRef(Of TBL_GROUP)
    Private _TBL_OPPORTUNITY As EntityRef(Of TBL_OPPORTUNITY)
    Private _TBL_PICKLISTITEM As EntityRef(Of TBL_PICKLISTITEM)

#End Region

    ''' <summary>
    ''' Each reference starts out as an empty EntityRef that is neither loaded nor assigned, so the
    ''' key setters are free until a reference is set or loaded.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me._TBL_COMPANY = New EntityRef(Of TBL_COMPANY)
        Me._TBL_CONTACT = New EntityRef(Of TBL_CONTACT)
        Me._TBL_GROUP = New EntityRef(Of TBL_GROUP)
        Me._TBL_OPPORTUNITY = New EntityRef(Of TBL_OPPORTUNITY)
        Me._TBL_PICKLISTITEM = New EntityRef(Of TBL_PICKLISTITEM)

    End Sub

    <Column(Storage:="_EMAILID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property EMAILID() As Guid
        Get
            Return Me._EMAILID
        End Get
        Set(ByVal value As Guid)

            If ((Me._EMAILID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._EMAILID = value
                Me.SendPropertyChanged("EMAILID")


            End If

        End Set
    End Property

    <Column(Storage:="_TYPEID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property TYPEID() As Guid
        Get
            Return Me._TYPEID
        End Get
        Set(ByVal value As Guid)

            If ((Me._TYPEID = value) _
                        = False) Then
                ' The type key is locked once the pick-list reference is loaded or assigned;
                ' changing the type then means setting TBL_PICKLISTITEM.
                If Me._TBL_PICKLISTITEM.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._TYPEID = value
                Me.SendPropertyChanged("TYPEID")


            End If

        End Set
    End Property

    <Column(Storage:="_CONTACTID", DbType:="UniqueIdentifier")> _
    Public Property CONTACTID() As Nullable(Of Guid)
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As Nullable(Of Guid))

            ' The same guard pattern holds for each optional parent key. The comparison uses
            ' Nullable.Equals, and the setter throws if the matching EntityRef already has a
            ' value.
            If (Me._CONTACTID.Equals(value) = False) Then
                If Me._TBL_CONTACT.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._CONTACTID = value
                Me.SendPropertyChanged("CONTACTID")


            End If

        End Set
    End Property

    <Column(Storage:="_COMPANYID", DbType:="UniqueIdentifier")> _
    Public Property COMPANYID() As Nullable(Of Guid)
        Get
            Return Me._COMPANYID
        End Get
        Set(ByVal value As Nullable(Of Guid))

            If (Me._COMPANYID.Equals(value) = False) Then
                If Me._TBL_COMPANY.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._COMPANYID = value
                Me.SendPropertyChanged("COMPANYID")


            End If

        End Set
    End Property

    <Column(Storage:="_GROUPID", DbType:="UniqueIdentifier")> _
    Public Property GROUPID() As Nullable(Of Guid)
        Get
            Return Me._GROUPID
        End Get
        Set(ByVal value As Nullable(Of Guid))

            If (Me._GROUPID.Equals(value) = False) Then
                If Me._TBL_GROUP.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._GROUPID = value
                Me.SendPropertyChanged("GROUPID")


            End If

        End Set
    End Property

    <Column(Storage:="_ADDRESS", DbType:="NVarChar(256)")> _
    Public Property ADDRESS() As String
        Get
            Return Me._ADDRESS
        End Get
        Set(ByVal value As String)

            ' ADDRESS has no association, so it only compares, notifies and stores.
            If (String.Equals(Me._ADDRESS, value) = False) Then
                Me.SendPropertyChanging()
                Me._ADDRESS = value
                Me.SendPropertyChanged("ADDRESS")


            End If

        End Set
    End Property

    <Column(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier")> _
    Public Property OPPORTUNITYID() As Nullable(Of Guid)
        Get
            Return Me._OPPORTUNITYID
        End Get
        Set(ByVal value As Nullable(Of Guid))

            If (Me._OPPORTUNITYID.Equals(value) = False) Then
                If Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._OPPORTUNITYID = value
                Me.SendPropertyChanged("OPPORTUNITYID")


            End If

        End Set
    End Property

    ''' <summary>
    ''' Many-to-one: the company keeps this e-mail in its TBL_EMAIL collection, which this setter
    ''' updates directly.
    ''' </summary>
    <Association(Name:="EMAIL_COMPANYID_FK", Storage:="_TBL_COMPANY", ThisKey:="COMPANYID", OtherKey:="COMPANYID", IsForeignKey:=True)> _
    Public Property TBL_COMPANY() As TBL_COMPANY
        Get
            Return Me._TBL_COMPANY.Entity
        End Get
        Set(ByVal value As TBL_COMPANY)

            Dim previousValue As TBL_COMPANY = Me._TBL_COMPANY.Entity
            ' The reference is rewritten when the entity differs or when the reference was never
            ' loaded, so a first assignment always records itself.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_COMPANY.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) _
                            = False) Then
                    Me._TBL_COMPANY.Entity = Nothing
                    ' The reference is cleared before calling Remove. If the collection's own
                    ' callbacks set this property back to Nothing, they find it already empty.
                    previousValue.TBL_EMAIL.Remove(Me)
                End If
                Me._TBL_COMPANY.Entity = value
                If ((value Is Nothing) _
                            = False) Then
                    value.TBL_EMAIL.Add(Me)
                    ' For example, an e-mail linked to company A that is assigned company B raises
                    ' changing, leaves A's list and joins B's. It then takes B's COMPANYID and
                    ' raises PropertyChanged for TBL_COMPANY, not COMPANYID.
                    Me._COMPANYID = value.COMPANYID
                Else
                    ' With no company, the key becomes an empty Nullable, so the column is written
                    ' as null.
                    Me._COMPANYID = New Nullable(Of Guid)
                End If
                Me.SendPropertyChanged("TBL_COMPANY")

            End If

        End Set
    End Property

    ''' <summary>
    ''' Same unlink, link and key-copy sequence as TBL_COMPANY, applied to the contact and
    ''' CONTACTID.
    ''' </summary>
    <Association(Name:="EMAIL_CONTACTID_FK", Storage:="_TBL_CONTACT", ThisKey:="CONTACTID", OtherKey:="CONTACTID", IsForeignKey:=True)> _
    Public Property TBL_CONTACT() As TBL_CONTACT
        Get
            Return Me._TBL_CONTACT.Entity
        End Get
        Set(ByVal value As TBL_CONTACT)

            Dim previousValue As TBL_CONTACT = Me._TBL_CONTACT.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_CONTACT.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) _
                            = False) Then
                    Me._TBL_CONTACT.Entity = Nothing
                    previousValue.TBL_EMAIL.Remove(Me)
                End If
                Me._TBL_CONTACT.Entity = value
                If ((value Is Nothing) _
                            = False) Then
                    value.TBL_EMAIL.Add(Me)
                    Me._CONTACTID = value.CONTACTID
                Else
                    Me._CONTACTID = New Nullable(Of Guid)
                End If
                Me.SendPropertyChanged("TBL_CONTACT")

            End If

        End Set
    End Property

    ''' <summary>
    ''' Same sequence applied to the group and GROUPID.
    ''' </summary>
    <Association(Name:="EMAIL_GROUPID_FK", Storage:="_TBL_GROUP", ThisKey:="GROUPID", OtherKey:="GROUPID", IsForeignKey:=True)> _
    Public Property TBL_GROUP() As TBL_GROUP
        Get
            Return Me._TBL_GROUP.Entity
        End Get
        Set(ByVal value As TBL_GROUP)

            Dim previousValue As TBL_GROUP = Me._TBL_GROUP.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_GROUP.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) _
                            = False) Then
                    Me._TBL_GROUP.Entity = Nothing
                    previousValue.TBL_EMAIL.Remove(Me)
                End If
                Me._TBL_GROUP.Entity = value
                If ((value Is Nothing) _
                            = False) Then
                    value.TBL_EMAIL.Add(Me)
                    Me._GROUPID = value.GROUPID
                Else
                    Me._GROUPID = New Nullable(Of Guid)
                End If
                Me.SendPropertyChanged("TBL_GROUP")

            End If

        End Set
    End Property

    ''' <summary>
    ''' Same sequence applied to the opportunity and OPPORTUNITYID.
    ''' </summary>
    <Association(Name:="EMAIL_OPPORTUNITYID_FK", Storage:="_TBL_OPPORTUNITY", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", IsForeignKey:=True)> _
    Public Property TBL_OPPORTUNITY() As TBL_OPPORTUNITY
        Get
            Return Me._TBL_OPPORTUNITY.Entity
        End Get
        Set(ByVal value As TBL_OPPORTUNITY)

            Dim previousValue As TBL_OPPORTUNITY = Me._TBL_OPPORTUNITY.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) _
                            = False) Then
                    Me._TBL_OPPORTUNITY.Entity = Nothing
                    previousValue.TBL_EMAIL.Remove(Me)
                End If
                Me._TBL_OPPORTUNITY.Entity = value
                If ((value Is Nothing) _
                            = False) Then
                    value.TBL_EMAIL.Add(Me)
                    Me._OPPORTUNITYID = value.OPPORTUNITYID
                Else
                    Me._OPPORTUNITYID = New Nullable(Of Guid)
                End If
                Me.SendPropertyChanged("TBL_OPPORTUNITY")

            End If

        End Set
    End Property

    ''' <summary>
    ''' The key pairs TYPEID with PICKLISTITEMID on the item. DeleteOnNull means that clearing this
    ''' reference marks the e-mail row for deletion on submit.
    ''' </summary>
    <Association(Name:="EMAIL_TYPEID_FK", Storage:="_TBL_PICKLISTITEM", ThisKey:="TYPEID", OtherKey:="PICKLISTITEMID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_PICKLISTITEM() As TBL_PICKLISTITEM
        Get
            Return Me._TBL_PICKLISTITEM.Entity
        End Get
        Set(ByVal value As TBL_PICKLISTITEM)

            Dim previousValue As TBL_PICKLISTITEM = Me._TBL_PICKLISTITEM.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_PICKLISTITEM.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) _
                            = False) Then
                    Me._TBL_PICKLISTITEM.Entity = Nothing
                    previousValue.TBL_EMAIL.Remove(Me)
                End If
                Me._TBL_PICKLISTITEM.Entity = value
                If ((value Is Nothing) _
                            = False) Then
                    value.TBL_EMAIL.Add(Me)
                    ' The key is copied from the item's PICKLISTITEMID, because the two sides use
                    ' different column names.
                    Me._TYPEID = value.PICKLISTITEMID
                Else
                    ' TYPEID cannot be null, so without an item it resets to the default Guid
                    ' instead of an empty Nullable.
                    Me._TYPEID = New Guid()
                End If
                Me.SendPropertyChanged("TBL_PICKLISTITEM")

            End If

        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

#Region "Change Notifications"

    ''' <summary>
    ''' Uses the shared empty-name arguments, which is why the changing notification never says
    ''' which property is about to change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) _
                    = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' The property name passed in comes from the caller and is not checked against the real
    ''' property names.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) _
                    = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
#End Region
End Class
