' Maps one row of the dbo.TBL_CONTACT_HISTORY link table for LINQ to SQL, pairing a contact with a
' history record through a composite primary key of two Guids. Each key can be set directly as a
' scalar or indirectly through its association property, which copies the parent's key into the
' field and keeps that parent's TBL_CONTACT_HISTORY collection in step. Every mutation raises
' PropertyChanging before the field changes and PropertyChanged after, so a DataContext tracking
' the row can record its earlier state.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.TBL_CONTACT_HISTORY")> _
Public Class TBL_CONTACT_HISTORY
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name serves every changing notification, so
    ''' listeners learn only that this row is about to change, not which member.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

#Region "Private Variables"
    Private _CONTACTID As Guid
    Private _HISTORYID As Guid
    Private _TBL_CONTACT As EntityRef(Of TBL_CONTACT)
    Private _TBL_HISTORY As EntityRef(Of TBL_HISTORY)
#End Region

#Region "Public Methods"
    Public Sub New()
        MyBase.New()
        ' Both references start unassigned and unloaded, which is the state in which the key
        ' setters still accept direct Guid assignment.
        Me._TBL_CONTACT = New EntityRef(Of TBL_CONTACT)()
        Me._TBL_HISTORY = New EntityRef(Of TBL_HISTORY)()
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
                ' Once the contact reference holds a value, the key must come from it, so a direct
                ' change throws rather than let CONTACTID and TBL_CONTACT disagree; assigning the
                ' same Guid is filtered out above and never throws.
                If Me._TBL_CONTACT.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._CONTACTID = value
                Me.SendPropertyChanged("CONTACTID")
            End If
        End Set
    End Property

    <Column(Storage:="_HISTORYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property HISTORYID() As Guid
        Get
            Return Me._HISTORYID
        End Get
        Set(ByVal value As Guid)
            If ((Me._HISTORYID = value) = False) Then
                If Me._TBL_HISTORY.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._HISTORYID = value
                Me.SendPropertyChanged("HISTORYID")
            End If
        End Set
    End Property

    <Association(Name:="CONTACT_HISTORY_CONTACTID_FK", Storage:="_TBL_CONTACT", ThisKey:="CONTACTID", OtherKey:="CONTACTID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_CONTACT() As TBL_CONTACT
        Get
            Return Me._TBL_CONTACT.Entity
        End Get
        Set(ByVal value As TBL_CONTACT)
            Dim previousValue As TBL_CONTACT = Me._TBL_CONTACT.Entity
            ' Runs when the entity differs or the reference was never loaded or assigned, so
            ' assigning Nothing to a fresh row still marks the reference as assigned and resets
            ' the key.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._TBL_CONTACT.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' Moving the link from contact A to contact B clears the reference, removes
                    ' this row from A's collection, then assigns B and adds the row to B's
                    ' collection.
                    Me._TBL_CONTACT.Entity = Nothing
                    previousValue.TBL_CONTACT_HISTORY.Remove(Me)
                End If
                Me._TBL_CONTACT.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_CONTACT_HISTORY.Add(Me)
                    ' The field is written instead of the CONTACTID property, because the
                    ' reference now holds a value and that setter would throw.
                    Me._CONTACTID = value.CONTACTID
                Else
                    ' With DeleteOnNull on the association, detaching the contact marks this link
                    ' row for deletion when changes are submitted.
                    Me._CONTACTID = CType(Nothing, Guid)
                End If
                Me.SendPropertyChanged("TBL_CONTACT")
            End If
        End Set
    End Property

    <Association(Name:="CONTACT_HISTORY_HISTORYID_FK", Storage:="_TBL_HISTORY", ThisKey:="HISTORYID", OtherKey:="HISTORYID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_HISTORY() As TBL_HISTORY
        Get
            Return Me._TBL_HISTORY.Entity
        End Get
        Set(ByVal value As TBL_HISTORY)
            Dim previousValue As TBL_HISTORY = Me._TBL_HISTORY.Entity
            ' Same steps as TBL_CONTACT: detach from the old history's collection, attach to the
            ' new one, and copy its HISTORYID into the field without going through the throwing
            ' property setter.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._TBL_HISTORY.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_HISTORY.Entity = Nothing
                    previousValue.TBL_CONTACT_HISTORY.Remove(Me)
                End If
                Me._TBL_HISTORY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_CONTACT_HISTORY.Add(Me)
                    Me._HISTORYID = value.HISTORYID
                Else
                    Me._HISTORYID = CType(Nothing, Guid)
                End If
                Me.SendPropertyChanged("TBL_HISTORY")
            End If
        End Set
    End Property
#End Region

#Region "Property Changing/Changed Events"
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' Nothing is raised when no handler is attached; a tracking DataContext can subscribe here
        ' to capture original values before they change.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        ' A new args object is built on each call because each changed notification names its own
        ' property.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
#End Region

End Class
