' Maps one row of the dbo.TBL_CONTACT_NOTE link table for LINQ to SQL, joining a contact to a note
' through a two-Guid composite primary key. The CONTACTID and NOTEID columns can be set as plain
' keys only while their matching reference is empty; assigning TBL_CONTACT or TBL_NOTE instead
' updates the key and moves this row between the parents' TBL_CONTACT_NOTE collections. Change
' notifications bracket every mutation so change tracking sees the value before and after.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.TBL_CONTACT_NOTE")> _
Public Class TBL_CONTACT_NOTE
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Shared across all rows; the empty name means a changing notification never says which
    ''' property is affected.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _CONTACTID As Guid
    Private _NOTEID As Guid
    Private _TBL_CONTACT As EntityRef(Of TBL_CONTACT)
    Private _TBL_NOTE As EntityRef(Of TBL_NOTE)

    Public Sub New()
        MyBase.New()
        ' Fresh references are neither loaded nor assigned, so a new row may receive its keys
        ' directly before any parent entity is attached.
        Me._TBL_CONTACT = New EntityRef(Of TBL_CONTACT)()
        Me._TBL_NOTE = New EntityRef(Of TBL_NOTE)()
    End Sub

    <Column(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property CONTACTID() As Guid
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As Guid)
            If ((Me._CONTACTID = value) = False) Then
                ' A key change is refused with ForeignKeyReferenceAlreadyHasValueException once
                ' the contact is loaded or assigned, keeping the key equal to the referenced
                ' contact's CONTACTID.
                If Me._TBL_CONTACT.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._CONTACTID = value
                Me.SendPropertyChanged("CONTACTID")
            End If
        End Set
    End Property

    <Column(Storage:="_NOTEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property NOTEID() As Guid
        Get
            Return Me._NOTEID
        End Get
        Set(ByVal value As Guid)
            If ((Me._NOTEID = value) = False) Then
                ' The same rule holds for the note side: with TBL_NOTE loaded or assigned, NOTEID
                ' may only change by reassigning the note.
                If Me._TBL_NOTE.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._NOTEID = value
                Me.SendPropertyChanged("NOTEID")
            End If
        End Set
    End Property

    <Association(Name:="CONTACT_NOTE_CONTACTID_FK", Storage:="_TBL_CONTACT", ThisKey:="CONTACTID", OtherKey:="CONTACTID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_CONTACT() As TBL_CONTACT
        Get
            Return Me._TBL_CONTACT.Entity
        End Get
        Set(ByVal value As TBL_CONTACT)
            Dim previousValue As TBL_CONTACT = Me._TBL_CONTACT.Entity
            ' Reassigning the same contact that is already loaded does nothing; any other value,
            ' including Nothing on an untouched reference, goes through the full detach and
            ' attach.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._TBL_CONTACT.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is emptied before the old contact's collection is updated, so
                    ' during that removal this row no longer points at the old parent.
                    Me._TBL_CONTACT.Entity = Nothing
                    previousValue.TBL_CONTACT_NOTE.Remove(Me)
                End If
                Me._TBL_CONTACT.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_CONTACT_NOTE.Add(Me)
                    ' Writing the field directly avoids the CONTACTID setter, which would throw
                    ' now that the reference is assigned.
                    Me._CONTACTID = value.CONTACTID
                Else
                    ' Detaching sets the key to the default Guid, and DeleteOnNull makes LINQ to
                    ' SQL delete the orphaned row on submit.
                    Me._CONTACTID = CType(Nothing, Guid)
                End If
                Me.SendPropertyChanged("TBL_CONTACT")
            End If
        End Set
    End Property

    <Association(Name:="CONTACT_NOTE_NOTEID_FK", Storage:="_TBL_NOTE", ThisKey:="NOTEID", OtherKey:="NOTEID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_NOTE() As TBL_NOTE
        Get
            Return Me._TBL_NOTE.Entity
        End Get
        Set(ByVal value As TBL_NOTE)
            Dim previousValue As TBL_NOTE = Me._TBL_NOTE.Entity
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._TBL_NOTE.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_NOTE.Entity = Nothing
                    previousValue.TBL_CONTACT_NOTE.Remove(Me)
                End If
                Me._TBL_NOTE.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_CONTACT_NOTE.Add(Me)
                    ' NOTEID follows the new note, so a note whose NOTEID is X leaves this row
                    ' with key X after the assignment.
                    Me._NOTEID = value.NOTEID
                Else
                    Me._NOTEID = CType(Nothing, Guid)
                End If
                Me.SendPropertyChanged("TBL_NOTE")
            End If
        End Set
    End Property


    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' The changing event is raised only when someone listens, and always before the field is
        ' modified so the old value can still be read.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
