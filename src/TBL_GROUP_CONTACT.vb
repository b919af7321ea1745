' Maps each row of dbo.TBL_GROUP_CONTACT, which links one group to one contact under a primary key
' of both Guid columns, for LINQ to SQL. The TBL_CONTACT and TBL_GROUP setters keep each parent's
' TBL_GROUP_CONTACT collection and this row's key fields consistent. The key properties lock once
' their reference is set, and every change is announced before and after.
Option Explicit On
Option Infer Off
Option Strict On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_GROUP_CONTACT")>  _
Public Class TBL_GROUP_CONTACT
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared by every instance and every property, so raising PropertyChanging never allocates.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _GROUPID As System.Guid
    
    Private _CONTACTID As System.Guid
    
    ''' <summary>
    ''' Holds the related contact. Whether it has been loaded or assigned decides if CONTACTID may
    ''' still be set on its own.
    ''' </summary>
    Private _TBL_CONTACT As System.Data.Linq.EntityRef(Of TBL_CONTACT)
    
    Private _TBL_GROUP As System.Data.Linq.EntityRef(Of TBL_GROUP)
    
    Public Sub New()
        MyBase.New
        Me._TBL_CONTACT = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_CONTACT))
        Me._TBL_GROUP = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_GROUP))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property GROUPID() As System.Guid
        Get
            Return Me._GROUPID
        End Get
        Set
            ' Equal values are ignored without notifications.
            If ((Me._GROUPID = value)  _
                        = false) Then
                ' A loaded or assigned group fixes the key. Altering GROUPID here would contradict
                ' TBL_GROUP, so an exception is thrown.
                If Me._TBL_GROUP.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._GROUPID = value
                Me.SendPropertyChanged("GROUPID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property CONTACTID() As System.Guid
        Get
            Return Me._CONTACTID
        End Get
        Set
            If ((Me._CONTACTID = value)  _
                        = false) Then
                If Me._TBL_CONTACT.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                ' Notify before the write so tracked original values are captured.
                Me.SendPropertyChanging
                Me._CONTACTID = value
                Me.SendPropertyChanged("CONTACTID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DeleteOnNull: assigning Nothing here schedules the row for deletion when changes are
    ''' submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_CONTACT_CONTACTID_FK", Storage:="_TBL_CONTACT", ThisKey:="CONTACTID", OtherKey:="CONTACTID", IsForeignKey:=true, DeleteOnNull:=true)>  _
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
                    ' The old contact is detached before the new one is attached, so the row is
                    ' never in two contacts' collections at once.
                    Me._TBL_CONTACT.Entity = Nothing
                    previousValue.TBL_GROUP_CONTACT.Remove(Me)
                End If
                Me._TBL_CONTACT.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    ' Example: reassigning from contact P to contact Q removes the row from
                    ' P.TBL_GROUP_CONTACT, adds it to Q.TBL_GROUP_CONTACT and copies Q.CONTACTID
                    ' into _CONTACTID, bypassing the now-locked CONTACTID setter.
                    value.TBL_GROUP_CONTACT.Add(Me)
                    Me._CONTACTID = value.CONTACTID
                Else
                    ' Clearing the contact resets the key to the default Guid.
                    Me._CONTACTID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_CONTACT")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_CONTACT_GROUPID_FK", Storage:="_TBL_GROUP", ThisKey:="GROUPID", OtherKey:="GROUPID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_GROUP() As TBL_GROUP
        Get
            Return Me._TBL_GROUP.Entity
        End Get
        Set
            Dim previousValue As TBL_GROUP = Me._TBL_GROUP.Entity
            ' Same detach-then-attach sequence for the group, with _GROUPID copied from the new
            ' group.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_GROUP.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_GROUP.Entity = Nothing
                    previousValue.TBL_GROUP_CONTACT.Remove(Me)
                End If
                Me._TBL_GROUP.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_GROUP_CONTACT.Add(Me)
                    Me._GROUPID = value.GROUPID
                Else
                    Me._GROUPID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_GROUP")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Does nothing when there is no subscriber. Subclasses may override it.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        ' Arguments are built only when someone is listening.
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
