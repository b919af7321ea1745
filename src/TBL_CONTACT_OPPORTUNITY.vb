' Maps one row of the dbo.TBL_CONTACT_OPPORTUNITY link table for LINQ to SQL, tying a contact to
' an opportunity through a composite key of CONTACTID and OPPORTUNITYID. Each key has two entry
' points: the scalar property, usable only while its reference is empty, and the association
' property, which takes the key from the entity and registers this row in that entity's
' TBL_CONTACT_OPPORTUNITY collection. PropertyChanging is raised before each change and
' PropertyChanged after it, with nothing raised when an assignment leaves the value unchanged.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.TBL_CONTACT_OPPORTUNITY")> _
Public Class TBL_CONTACT_OPPORTUNITY
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Reused for every changing notification; because its name is empty, handlers cannot tell
    ''' which property is changing.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

#Region "Private Variables"
    Private _CONTACTID As Guid
    Private _OPPORTUNITYID As Guid
    Private _TBL_CONTACT As EntityRef(Of TBL_CONTACT)
    Private _TBL_OPPORTUNITY As EntityRef(Of TBL_OPPORTUNITY)
#End Region

#Region "Public Methods"
    Public Sub New()
        MyBase.New()
        ' Starting both references unassigned lets OPPORTUNITYID and CONTACTID be set directly
        ' until a parent is attached or loaded.
        Me._TBL_CONTACT = New EntityRef(Of TBL_CONTACT)()
        Me._TBL_OPPORTUNITY = New EntityRef(Of TBL_OPPORTUNITY)()
    End Sub
#End Region

#Region "Public Properties"
    <Column(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property CONTACTID() As Guid
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As Guid)
            If ((Me._CONTACTID = value) = False) Then
                ' Throws when the contact is already loaded or assigned, since the key must then
                ' match that contact; changing it means assigning a different TBL_CONTACT.
                If Me._TBL_CONTACT.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._CONTACTID = value
                Me.SendPropertyChanged("CONTACTID")
            End If
        End Set
    End Property

    <Column(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property OPPORTUNITYID() As Guid
        Get
            Return Me._OPPORTUNITYID
        End Get
        Set(ByVal value As Guid)
            If ((Me._OPPORTUNITYID = value) = False) Then
                ' An opportunity already loaded or assigned locks OPPORTUNITYID the same way, so
                ' keys and references never diverge through this setter.
                If Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._OPPORTUNITYID = value
                Me.SendPropertyChanged("OPPORTUNITYID")
            End If
        End Set
    End Property

    <Association(Name:="CONTACT_OPPORTUNITY_CONTACTID_FK", Storage:="_TBL_CONTACT", ThisKey:="CONTACTID", OtherKey:="CONTACTID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_CONTACT() As TBL_CONTACT
        Get
            Return Me._TBL_CONTACT.Entity
        End Get
        Set(ByVal value As TBL_CONTACT)
            Dim previousValue As TBL_CONTACT = Me._TBL_CONTACT.Entity
            ' Skips the work only when the same entity is assigned to a reference that already
            ' holds a value; otherwise even assigning Nothing records an explicit assignment.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._TBL_CONTACT.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' Clearing the reference first, then removing this row from the old contact's
                    ' collection, leaves no stale link to the previous parent before the new one
                    ' is attached.
                    Me._TBL_CONTACT.Entity = Nothing
                    previousValue.TBL_CONTACT_OPPORTUNITY.Remove(Me)
                End If
                Me._TBL_CONTACT.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_CONTACT_OPPORTUNITY.Add(Me)
                    ' The key is copied into the field, not through CONTACTID, whose setter would
                    ' throw because the reference is now assigned.
                    Me._CONTACTID = value.CONTACTID
                Else
                    ' Setting the contact to Nothing resets the key to the default Guid, and
                    ' DeleteOnNull on the association marks the row for deletion at submit.
                    Me._CONTACTID = CType(Nothing, Guid)
                End If
                Me.SendPropertyChanged("TBL_CONTACT")
            End If
        End Set
    End Property

    <Association(Name:="CONTACT_OPPORTUNITY_OPPORTUNITYID_FK", Storage:="_TBL_OPPORTUNITY", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_OPPORTUNITY() As TBL_OPPORTUNITY
        Get
            Return Me._TBL_OPPORTUNITY.Entity
        End Get
        Set(ByVal value As TBL_OPPORTUNITY)
            Dim previousValue As TBL_OPPORTUNITY = Me._TBL_OPPORTUNITY.Entity
            ' Mirrors TBL_CONTACT: notify, detach from the old opportunity's collection, store the
            ' new entity, then attach and copy its key.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_OPPORTUNITY.Entity = Nothing
                    previousValue.TBL_CONTACT_OPPORTUNITY.Remove(Me)
                End If
                Me._TBL_OPPORTUNITY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_CONTACT_OPPORTUNITY.Add(Me)
                    ' For an opportunity whose OPPORTUNITYID is Y, the row's OPPORTUNITYID becomes
                    ' Y here, without a separate changed notification for the key.
                    Me._OPPORTUNITYID = value.OPPORTUNITYID
                Else
                    Me._OPPORTUNITYID = CType(Nothing, Guid)
                End If
                Me.SendPropertyChanged("TBL_OPPORTUNITY")
            End If
        End Set
    End Property
#End Region

#Region "Property Changing/Changed Events"
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' Listeners such as a DataContext hear of the change before any field moves, which is why
        ' every setter calls this ahead of its assignment.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        ' Raised after the new value is stored, naming the property so bound views can refresh
        ' just that member.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
#End Region

End Class
