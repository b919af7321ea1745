' Maps one row of dbo.TBL_PHONE for LINQ to SQL: a phone number with its display form, suffix and
' country code, plus optional links to a contact, company, group, opportunity and phone mask, and
' a required type pick-list item. Each foreign key exists twice, as a scalar Guid column property
' and as an EntityRef-backed association property, and the setters keep the two in step. Every
' setter compares first, then raises PropertyChanging, writes the field and raises
' PropertyChanged, so a change tracker sees the old state before it is replaced. Association
' setters also move this phone between the parents' TBL_PHONE collections.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


''' <summary>
''' The TableAttribute binds the class to dbo.TBL_PHONE. Both change interfaces are implemented so
''' listeners, such as a LINQ to SQL change tracker, are told before and after every column or
''' association edit.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_PHONE")>  _
Public Class TBL_PHONE
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance serves every PropertyChanging raise from every phone.
    ''' SendPropertyChanging takes no property name, so the arguments are the same on every call and
    ''' nothing is allocated per edit.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Primary key column. It is a non-nullable Guid, so it holds the type's default value until
    ''' one is assigned.
    ''' </summary>
    Private _PHONEID As System.Guid
    
    ''' <summary>
    ''' Key of the required type pick-list item. It mirrors _TBL_PICKLISTITEM, and that
    ''' association's setter rewrites it.
    ''' </summary>
    Private _TYPEID As System.Guid
    
    ''' <summary>
    ''' Optional link keys: Nothing stores NULL in the UniqueIdentifier column, meaning the phone
    ''' has no parent of that kind.
    ''' </summary>
    Private _CONTACTID As System.Nullable(Of System.Guid)
    
    Private _COMPANYID As System.Nullable(Of System.Guid)
    
    Private _GROUPID As System.Nullable(Of System.Guid)
    
    Private _NUMBERVALUE As String
    
    Private _NUMBERDISPLAY As String
    
    Private _SUFFIX As String
    
    Private _COUNTRYCODE As Short
    
    Private _PHONEMASKID As System.Nullable(Of System.Guid)
    
    Private _OPPORTUNITYID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' Each EntityRef holds the loaded or assigned parent for one foreign key. Its
    ''' HasLoadedOrAssignedValue flag decides whether the matching key setter may still change the
    ''' key.
    ''' </summary>
    Private _TBL_COMPANY As EntityRef(Of TBL_COMPANY)
    
    Private _TBL_CONTACT As EntityRef(Of TBL_CONTACT)
    
    Private _TBL_GROUP As EntityRef(Of TBL_GROUP)
    
    Private _TBL_OPPORTUNITY As EntityRef(Of TBL_OPPORTUNITY)
    
    Private _TBL_PHONEMASK As EntityRef(Of TBL_PHONEMASK)
    
    Private _TBL_PICKLISTITEM As EntityRef(Of TBL_PICKLISTITEM)
    
    ''' <summary>
    ''' Starts every parent reference empty, neither loaded nor assigned. Until an association is
    ''' loaded or set, the key properties can be written directly.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me._TBL_COMPANY = New EntityRef(Of TBL_COMPANY)
        Me._TBL_CONTACT = New EntityRef(Of TBL_CONTACT)
        Me._TBL_GROUP = New EntityRef(Of TBL_GROUP)
        Me._TBL_OPPORTUNITY = New EntityRef(Of TBL_OPPORTUNITY)
        Me._TBL_PHONEMASK = New EntityRef(Of TBL_PHONEMASK)
        Me._TBL_PICKLISTITEM = New EntityRef(Of TBL_PICKLISTITEM)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PHONEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property PHONEID() As System.Guid
        Get
            Return Me._PHONEID
        End Get
        Set
            ' Assigning the value already held does nothing: no events fire and the tracker sees
            ' no edit.
            If ((Me._PHONEID = value)  _
                        = false) Then
                ' Raised before the write so a listener can capture the row as it was. If these
                ' two steps were reversed, the old value would already be gone when listeners run.
                Me.SendPropertyChanging
                Me._PHONEID = value
                Me.SendPropertyChanged("PHONEID")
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
                ' Once the type item is loaded or assigned, the key may only change through
                ' TBL_PICKLISTITEM. A direct write would leave key and reference disagreeing, so
                ' ForeignKeyReferenceAlreadyHasValueException is thrown and the field is left
                ' untouched.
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
            ' Nullable Equals treats two Nothing values as equal and Nothing versus any Guid as
            ' different, so clearing a set key counts as a change.
            If (Me._CONTACTID.Equals(value) = false) Then
                ' Same guard as TYPEID: a contact already loaded or assigned blocks direct edits
                ' of this key.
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
    
    ''' <summary>
    ''' The setter does not check length. The 32 in DbType only describes the mapped column, so an
    ''' over-long value is left for the database to deal with.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUMBERVALUE", DbType:="NVarChar(32)")>  _
    Public Property NUMBERVALUE() As String
        Get
            Return Me._NUMBERVALUE
        End Get
        Set
            ' String.Equals compares ordinally and case-sensitively, so changing only letter case
            ' ("ext" to "EXT") still raises both events. Nothing equals Nothing.
            If (String.Equals(Me._NUMBERVALUE, value) = false) Then
                Me.SendPropertyChanging
                Me._NUMBERVALUE = value
                Me.SendPropertyChanged("NUMBERVALUE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUMBERDISPLAY", DbType:="NVarChar(32)")>  _
    Public Property NUMBERDISPLAY() As String
        Get
            Return Me._NUMBERDISPLAY
        End Get
        Set
            If (String.Equals(Me._NUMBERDISPLAY, value) = false) Then
                Me.SendPropertyChanging
                Me._NUMBERDISPLAY = value
                Me.SendPropertyChanged("NUMBERDISPLAY")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUFFIX", DbType:="NVarChar(256)")>  _
    Public Property SUFFIX() As String
        Get
            Return Me._SUFFIX
        End Get
        Set
            If (String.Equals(Me._SUFFIX, value) = false) Then
                Me.SendPropertyChanging
                Me._SUFFIX = value
                Me.SendPropertyChanged("SUFFIX")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallInt maps to Short, so values run from -32768 to 32767 and can never be null. Unlike the
    ''' Guid keys, no parent reference guards this setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COUNTRYCODE", DbType:="SmallInt NOT NULL")>  _
    Public Property COUNTRYCODE() As Short
        Get
            Return Me._COUNTRYCODE
        End Get
        Set
            If ((Me._COUNTRYCODE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._COUNTRYCODE = value
                Me.SendPropertyChanged("COUNTRYCODE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PHONEMASKID", DbType:="UniqueIdentifier")>  _
    Public Property PHONEMASKID() As System.Nullable(Of System.Guid)
        Get
            Return Me._PHONEMASKID
        End Get
        Set
            If (Me._PHONEMASKID.Equals(value) = false) Then
                If Me._TBL_PHONEMASK.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._PHONEMASKID = value
                Me.SendPropertyChanged("PHONEMASKID")
            End If
        End Set
    End Property
    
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
    ''' Child side of PHONE_COMPANYID_FK: COMPANYID on this phone matches COMPANYID on the company.
    ''' The setter keeps _COMPANYID, this reference and the company's TBL_PHONE collection
    ''' consistent.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PHONE_COMPANYID_FK", Storage:="_TBL_COMPANY", ThisKey:="COMPANYID", OtherKey:="COMPANYID", IsForeignKey:=true)>  _
    Public Property TBL_COMPANY() As TBL_COMPANY
        Get
            Return Me._TBL_COMPANY.Entity
        End Get
        Set
            Dim previousValue As TBL_COMPANY = Me._TBL_COMPANY.Entity
            ' Runs when the target is a different object, or when the reference was never loaded
            ' or assigned. The second case lets assigning Nothing to a fresh phone still mark the
            ' reference as assigned and clear the key.
            If (((previousValue Is value)  _
                        = false)  _
                        OrElse (Me._TBL_COMPANY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' The reference is cleared before Remove. Anything the old company's collection
                ' does in response, such as setting this property back to Nothing, then finds it
                ' already empty and stops instead of recursing.
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_COMPANY.Entity = Nothing
                    previousValue.TBL_PHONE.Remove(Me)
                End If
                ' Example: moving a phone from company A to company B removes it from A.TBL_PHONE,
                ' stores B here, adds it to B.TBL_PHONE and copies B.COMPANYID into _COMPANYID.
                Me._TBL_COMPANY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_PHONE.Add(Me)
                    ' The backing field is written directly, which bypasses the COMPANYID setter.
                    ' That setter's guard would throw now that the reference is assigned, and no
                    ' separate COMPANYID event is raised.
                    Me._COMPANYID = value.COMPANYID
                Else
                    ' With no company, the key becomes Nothing, which stores NULL.
                    Me._COMPANYID = CType(Nothing,System.Nullable(Of System.Guid))
                End If
                Me.SendPropertyChanged("TBL_COMPANY")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same ordering as TBL_COMPANY, applied to the contact, _CONTACTID and the contact's TBL_PHONE
    ''' collection.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PHONE_CONTACTID_FK", Storage:="_TBL_CONTACT", ThisKey:="CONTACTID", OtherKey:="CONTACTID", IsForeignKey:=true)>  _
    Public Property TBL_CONTACT() As TBL_CONTACT
        Get
            Return Me._TBL_CONTACT.Entity
        End Get
        Set
            Dim previousValue As TBL_CONTACT = Me._TBL_CONTACT.Entity
            If (((previousValue Is value)  _
                        = false)  _
                        OrElse (Me._TBL_CONTACT.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_CONTACT.Entity = Nothing
                    previousValue.TBL_PHONE.Remove(Me)
                End If
                Me._TBL_CONTACT.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_PHONE.Add(Me)
                    Me._CONTACTID = value.CONTACTID
                Else
                    Me._CONTACTID = CType(Nothing,System.Nullable(Of System.Guid))
                End If
                Me.SendPropertyChanged("TBL_CONTACT")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same ordering again for the group. Note that only the association name, not GROUPID, is
    ''' reported to PropertyChanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PHONE_GROUPID_FK", Storage:="_TBL_GROUP", ThisKey:="GROUPID", OtherKey:="GROUPID", IsForeignKey:=true)>  _
    Public Property TBL_GROUP() As TBL_GROUP
        Get
            Return Me._TBL_GROUP.Entity
        End Get
        Set
            Dim previousValue As TBL_GROUP = Me._TBL_GROUP.Entity
            If (((previousValue Is value)  _
                        = false)  _
                        OrElse (Me._TBL_GROUP.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_GROUP.Entity = Nothing
                    previousValue.TBL_PHONE.Remove(Me)
                End If
                Me._TBL_GROUP.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_PHONE.Add(Me)
                    Me._GROUPID = value.GROUPID
                Else
                    Me._GROUPID = CType(Nothing,System.Nullable(Of System.Guid))
                End If
                Me.SendPropertyChanged("TBL_GROUP")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same ordering for the opportunity. Setting Nothing here only clears OPPORTUNITYID; unlike
    ''' the type association, no delete rule is attached.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PHONE_OPPORTUNITYID_FK", Storage:="_TBL_OPPORTUNITY", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", IsForeignKey:=true)>  _
    Public Property TBL_OPPORTUNITY() As TBL_OPPORTUNITY
        Get
            Return Me._TBL_OPPORTUNITY.Entity
        End Get
        Set
            Dim previousValue As TBL_OPPORTUNITY = Me._TBL_OPPORTUNITY.Entity
            If (((previousValue Is value)  _
                        = false)  _
                        OrElse (Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_OPPORTUNITY.Entity = Nothing
                    previousValue.TBL_PHONE.Remove(Me)
                End If
                Me._TBL_OPPORTUNITY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_PHONE.Add(Me)
                    Me._OPPORTUNITYID = value.OPPORTUNITYID
                Else
                    Me._OPPORTUNITYID = CType(Nothing,System.Nullable(Of System.Guid))
                End If
                Me.SendPropertyChanged("TBL_OPPORTUNITY")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Pairs with TBL_PHONEMASK.TBL_PHONE, whose attach and detach callbacks call back into this
    ''' setter. Clearing the reference early and comparing against the current reference stop that
    ''' loop after one nested call.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PHONE_PHONEMASKID_FK", Storage:="_TBL_PHONEMASK", ThisKey:="PHONEMASKID", OtherKey:="PHONEMASKID", IsForeignKey:=true)>  _
    Public Property TBL_PHONEMASK() As TBL_PHONEMASK
        Get
            Return Me._TBL_PHONEMASK.Entity
        End Get
        Set
            Dim previousValue As TBL_PHONEMASK = Me._TBL_PHONEMASK.Entity
            If (((previousValue Is value)  _
                        = false)  _
                        OrElse (Me._TBL_PHONEMASK.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_PHONEMASK.Entity = Nothing
                    previousValue.TBL_PHONE.Remove(Me)
                End If
                Me._TBL_PHONEMASK.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_PHONE.Add(Me)
                    Me._PHONEMASKID = value.PHONEMASKID
                Else
                    Me._PHONEMASKID = CType(Nothing,System.Nullable(Of System.Guid))
                End If
                Me.SendPropertyChanged("TBL_PHONEMASK")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Required association: TYPEID matches PICKLISTITEMID. With DeleteOnNull, LINQ to SQL treats
    ''' setting this to Nothing and submitting as deleting the phone row, rather than storing an
    ''' empty type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PHONE_TYPEID_FK", Storage:="_TBL_PICKLISTITEM", ThisKey:="TYPEID", OtherKey:="PICKLISTITEMID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_PICKLISTITEM() As TBL_PICKLISTITEM
        Get
            Return Me._TBL_PICKLISTITEM.Entity
        End Get
        Set
            Dim previousValue As TBL_PICKLISTITEM = Me._TBL_PICKLISTITEM.Entity
            ' Compares with Object.Equals rather than reference identity, so an item whose Equals
            ' reports equality with the current one leaves everything unchanged.
            If ((Object.Equals(previousValue, value)  _
                        = false)  _
                        OrElse (Me._TBL_PICKLISTITEM.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_PICKLISTITEM.Entity = Nothing
                    previousValue.TBL_PHONE.Remove(Me)
                End If
                Me._TBL_PICKLISTITEM.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_PHONE.Add(Me)
                    Me._TYPEID = value.PICKLISTITEMID
                Else
                    ' TYPEID cannot be Nothing, so clearing the item resets it to the Guid default
                    ' value.
                    Me._TYPEID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_PICKLISTITEM")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Overridable so a subclass can add work. Raises only when a handler is attached, which it
    ''' checks through the event's backing field PropertyChangingEvent.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Builds fresh arguments carrying the property name so a listener can tell which member
    ''' changed. Association setters pass the association name, not the key name, even though they
    ''' also rewrite the key.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
