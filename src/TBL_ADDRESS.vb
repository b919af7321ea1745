' Maps one row of dbo.TBL_ADDRESS to an object for LINQ to SQL, with one property per column and
' one reference property per foreign key to the company, contact, group, opportunity and picklist
' item tables. Every setter that changes a value raises PropertyChanging before writing the field
' and PropertyChanged after it, which lets a change tracker record the old value before it is
' lost. Each foreign-key ID column shares state with its entity reference. Assigning a reference
' copies the related entity's key into the ID field and keeps that entity's TBL_ADDRESS collection
' in step. Changing an ID directly is refused once its reference has been loaded or assigned.
Imports System.ComponentModel
Imports System.Data.Linq

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_ADDRESS")>  _
Public Class TBL_ADDRESS
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared by every instance and every setter, so PropertyChanging always carries an empty
    ''' property name. Listeners learn only that something on this object is about to change, and no
    ''' event args are allocated per call.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Primary key; its setter lets it change like any other column, with no foreign-key guard.
    ''' </summary>
    Private _ADDRESSID As System.Guid
    
    ''' <summary>
    ''' Required key of the picklist item that gives the address type; assigning TBL_PICKLISTITEM
    ''' overwrites it.
    ''' </summary>
    Private _TYPEID As System.Guid
    
    ''' <summary>
    ''' Optional link columns, where Nothing means no related row; each is kept in step by its
    ''' matching EntityRef field below.
    ''' </summary>
    Private _CONTACTID As System.Nullable(Of System.Guid)
    
    Private _COMPANYID As System.Nullable(Of System.Guid)
    
    Private _GROUPID As System.Nullable(Of System.Guid)
    
    Private _LINE1 As String
    
    Private _LINE2 As String
    
    Private _LINE3 As String
    
    Private _CITY As String
    
    Private _STATE As String
    
    Private _POSTALCODE As String
    
    Private _COUNTRYNAME As String
    
    Private _OPPORTUNITYID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' Holders for the related rows. Each reports no loaded or assigned value until LINQ to SQL
    ''' loads it or a reference setter assigns it, and that flag decides whether the matching ID
    ''' setter may run.
    ''' </summary>
    Private _TBL_COMPANY As EntityRef(Of TBL_COMPANY)
    
    Private _TBL_CONTACT As EntityRef(Of TBL_CONTACT)
    
    Private _TBL_GROUP As EntityRef(Of TBL_GROUP)
    
    Private _TBL_OPPORTUNITY As EntityRef(Of TBL_OPPORTUNITY)
    
    Private _TBL_PICKLISTITEM As EntityRef(Of TBL_PICKLISTITEM)
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Gives each reference holder a fresh empty state, so the ID setters accept changes on a new
    ''' address that has no related entities yet.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me._TBL_COMPANY = New EntityRef(Of TBL_COMPANY)
        Me._TBL_CONTACT = New EntityRef(Of TBL_CONTACT)
        Me._TBL_GROUP = New EntityRef(Of TBL_GROUP)
        Me._TBL_OPPORTUNITY = New EntityRef(Of TBL_OPPORTUNITY)
        Me._TBL_PICKLISTITEM = New EntityRef(Of TBL_PICKLISTITEM)
    End Sub
    
    ''' <summary>
    ''' IsPrimaryKey marks ADDRESSID as the identity LINQ to SQL uses to track this row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADDRESSID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property ADDRESSID() As System.Guid
        Get
            Return Me._ADDRESSID
        End Get
        Set
            ' Compares with the Guid equality operator, so assigning the current value raises no
            ' events and records no change.
            If ((Me._ADDRESSID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ADDRESSID = value
                Me.SendPropertyChanged("ADDRESSID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPEID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property TYPEID() As System.Guid
        Get
            Return Me._TYPEID
        End Get
        Set
            If ((Me._TYPEID = value)  _
                        = false) Then
                ' Once the picklist item reference holds an entity, a new TYPEID would disagree
                ' with it, so the setter throws instead and the type must be changed through
                ' TBL_PICKLISTITEM. For example, after TBL_PICKLISTITEM has been read, setting
                ' TYPEID to another key fails. Setting it to the same key passes the equality
                ' check above and does nothing.
                If Me._TBL_PICKLISTITEM.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._TYPEID = value
                Me.SendPropertyChanged("TYPEID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTID
        End Get
        Set
            ' Nullable Equals treats two Nothing values as equal and Nothing against a value as
            ' different. Clearing an already empty CONTACTID is therefore a no-op, while clearing
            ' a set one goes on to the guard below.
            If (Me._CONTACTID.Equals(value) = false) Then
                If Me._TBL_CONTACT.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._CONTACTID = value
                Me.SendPropertyChanged("CONTACTID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYID
        End Get
        Set
            If (Me._COMPANYID.Equals(value) = false) Then
                If Me._TBL_COMPANY.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._COMPANYID = value
                Me.SendPropertyChanged("COMPANYID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier")>  _
    Public Property GROUPID() As System.Nullable(Of System.Guid)
        Get
            Return Me._GROUPID
        End Get
        Set
            If (Me._GROUPID.Equals(value) = false) Then
                If Me._TBL_GROUP.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._GROUPID = value
                Me.SendPropertyChanged("GROUPID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LINE1", DbType:="NVarChar(256)")>  _
    Public Property LINE1() As String
        Get
            Return Me._LINE1
        End Get
        Set
            ' String.Equals accepts Nothing on either side and treats Nothing and an empty string
            ' as different, so each is stored as given. Length against NVarChar(256) is not
            ' checked here.
            If (String.Equals(Me._LINE1, value) = false) Then
                Me.SendPropertyChanging
                Me._LINE1 = value
                Me.SendPropertyChanged("LINE1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LINE2", DbType:="NVarChar(256)")>  _
    Public Property LINE2() As String
        Get
            Return Me._LINE2
        End Get
        Set
            If (String.Equals(Me._LINE2, value) = false) Then
                Me.SendPropertyChanging
                Me._LINE2 = value
                Me.SendPropertyChanged("LINE2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LINE3", DbType:="NVarChar(256)")>  _
    Public Property LINE3() As String
        Get
            Return Me._LINE3
        End Get
        Set
            If (String.Equals(Me._LINE3, value) = false) Then
                Me.SendPropertyChanging
                Me._LINE3 = value
                Me.SendPropertyChanged("LINE3")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CITY", DbType:="NVarChar(256)")>  _
    Public Property CITY() As String
        Get
            Return Me._CITY
        End Get
        Set
            If (String.Equals(Me._CITY, value) = false) Then
                Me.SendPropertyChanging
                Me._CITY = value
                Me.SendPropertyChanged("CITY")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATE", DbType:="NVarChar(256)")>  _
    Public Property [STATE]() As String
        Get
            Return Me._STATE
        End Get
        Set
            If (String.Equals(Me._STATE, value) = false) Then
                Me.SendPropertyChanging
                Me._STATE = value
                Me.SendPropertyChanged("STATE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POSTALCODE", DbType:="NVarChar(256)")>  _
    Public Property POSTALCODE() As String
        Get
            Return Me._POSTALCODE
        End Get
        Set
            If (String.Equals(Me._POSTALCODE, value) = false) Then
                Me.SendPropertyChanging
                Me._POSTALCODE = value
                Me.SendPropertyChanged("POSTALCODE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COUNTRYNAME", DbType:="NVarChar(256)")>  _
    Public Property COUNTRYNAME() As String
        Get
            Return Me._COUNTRYNAME
        End Get
        Set
            If (String.Equals(Me._COUNTRYNAME, value) = false) Then
                Me.SendPropertyChanging
                Me._COUNTRYNAME = value
                Me.SendPropertyChanged("COUNTRYNAME")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same guard as CONTACTID, tied to the opportunity reference.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier")>  _
    Public Property OPPORTUNITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._OPPORTUNITYID
        End Get
        Set
            If (Me._OPPORTUNITYID.Equals(value) = false) Then
                If Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._OPPORTUNITYID = value
                Me.SendPropertyChanged("OPPORTUNITYID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ThisKey and OtherKey both name COMPANYID, so the join matches this row's COMPANYID to the
    ''' company column of the same name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ADDRESS_COMPANYID_FK", Storage:="_TBL_COMPANY", ThisKey:="COMPANYID", OtherKey:="COMPANYID", IsForeignKey:=true)>  _
    Public Property TBL_COMPANY() As TBL_COMPANY
        Get
            Return Me._TBL_COMPANY.Entity
        End Get
        Set
            Dim previousValue As TBL_COMPANY = Me._TBL_COMPANY.Entity
            ' Runs when the entity differs, or when the reference has never been loaded or
            ' assigned. Assigning the same entity, or Nothing, to an unloaded reference still sets
            ' the holder and the ID, while repeating an assignment to a loaded reference does
            ' nothing.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_COMPANY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' The holder is cleared before the old company drops this address. If that
                    ' Remove sets this property back to Nothing, the check above then sees no
                    ' change and returns instead of recursing.
                    Me._TBL_COMPANY.Entity = Nothing
                    previousValue.TBL_ADDRESS.Remove(Me)
                End If
                Me._TBL_COMPANY.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    ' Added only after the holder already points at value, so a call back into
                    ' this setter with the same company is likewise ignored.
                    value.TBL_ADDRESS.Add(Me)
                    ' Writes the field directly rather than through COMPANYID, whose guard would
                    ' throw now that the reference has a value. No separate COMPANYID change event
                    ' is raised.
                    Me._COMPANYID = value.COMPANYID
                Else
                    ' Detaching clears the link column, so no stale company key stays on the row.
                    Me._COMPANYID = CType(Nothing,System.Nullable(Of System.Guid))
                End If
                ' Only the reference name is reported, so listeners watching COMPANYID are not
                ' told that it changed.
                Me.SendPropertyChanged("TBL_COMPANY")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Mirrors TBL_COMPANY for the contact link, with the same order of clearing, removing, adding
    ''' and copying CONTACTID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ADDRESS_CONTACTID_FK", Storage:="_TBL_CONTACT", ThisKey:="CONTACTID", OtherKey:="CONTACTID", IsForeignKey:=true)>  _
    Public Property TBL_CONTACT() As TBL_CONTACT
        Get
            Return Me._TBL_CONTACT.Entity
        End Get
        Set
            Dim previousValue As TBL_CONTACT = Me._TBL_CONTACT.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_CONTACT.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_CONTACT.Entity = Nothing
                    previousValue.TBL_ADDRESS.Remove(Me)
                End If
                Me._TBL_CONTACT.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_ADDRESS.Add(Me)
                    Me._CONTACTID = value.CONTACTID
                Else
                    Me._CONTACTID = CType(Nothing,System.Nullable(Of System.Guid))
                End If
                Me.SendPropertyChanged("TBL_CONTACT")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern for the group link, keeping GROUPID in step with the assigned group.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ADDRESS_GROUPID_FK", Storage:="_TBL_GROUP", ThisKey:="GROUPID", OtherKey:="GROUPID", IsForeignKey:=true)>  _
    Public Property TBL_GROUP() As TBL_GROUP
        Get
            Return Me._TBL_GROUP.Entity
        End Get
        Set
            Dim previousValue As TBL_GROUP = Me._TBL_GROUP.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_GROUP.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_GROUP.Entity = Nothing
                    previousValue.TBL_ADDRESS.Remove(Me)
                End If
                Me._TBL_GROUP.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_ADDRESS.Add(Me)
                    Me._GROUPID = value.GROUPID
                Else
                    Me._GROUPID = CType(Nothing,System.Nullable(Of System.Guid))
                End If
                Me.SendPropertyChanged("TBL_GROUP")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern for the opportunity link, keeping OPPORTUNITYID in step with the assigned
    ''' opportunity.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ADDRESS_OPPORTUNITYID_FK", Storage:="_TBL_OPPORTUNITY", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", IsForeignKey:=true)>  _
    Public Property TBL_OPPORTUNITY() As TBL_OPPORTUNITY
        Get
            Return Me._TBL_OPPORTUNITY.Entity
        End Get
        Set
            Dim previousValue As TBL_OPPORTUNITY = Me._TBL_OPPORTUNITY.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_OPPORTUNITY.Entity = Nothing
                    previousValue.TBL_ADDRESS.Remove(Me)
                End If
                Me._TBL_OPPORTUNITY.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_ADDRESS.Add(Me)
                    Me._OPPORTUNITYID = value.OPPORTUNITYID
                Else
                    Me._OPPORTUNITYID = CType(Nothing,System.Nullable(Of System.Guid))
                End If
                Me.SendPropertyChanged("TBL_OPPORTUNITY")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DeleteOnNull makes LINQ to SQL delete this address row on submit when the reference is set
    ''' to Nothing, because TYPEID is NOT NULL and the row cannot exist without a type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ADDRESS_TYPEID_FK", Storage:="_TBL_PICKLISTITEM", ThisKey:="TYPEID", OtherKey:="PICKLISTITEMID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_PICKLISTITEM() As TBL_PICKLISTITEM
        Get
            Return Me._TBL_PICKLISTITEM.Entity
        End Get
        Set
            Dim previousValue As TBL_PICKLISTITEM = Me._TBL_PICKLISTITEM.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_PICKLISTITEM.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_PICKLISTITEM.Entity = Nothing
                    previousValue.TBL_ADDRESS.Remove(Me)
                End If
                Me._TBL_PICKLISTITEM.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_ADDRESS.Add(Me)
                    ' The key comes from the item's PICKLISTITEMID, as OtherKey names, not from a
                    ' column called TYPEID.
                    Me._TYPEID = value.PICKLISTITEMID
                Else
                    ' TYPEID is a non-nullable Guid, so it gets the type's default instead of
                    ' Nothing. Because of DeleteOnNull, the row is deleted on submit rather than
                    ' saved with that value.
                    Me._TYPEID = CType(Nothing,System.Guid)
                End If
                ' Only the reference name is reported here, so listeners bound to TYPEID are not
                ' told that it changed.
                Me.SendPropertyChanged("TBL_PICKLISTITEM")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Called before a field is written, and skipped when no handler is attached. Overridable, so a
    ''' subclass can change how or whether the notification goes out.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Called after the field is written, with the public property name; STATE is passed without
    ''' its brackets. Unlike PropertyChanging, it builds a new args object on each call.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
