' Maps each row of dbo.TBL_AL_SCHEDULEDFOR to an object for LINQ to SQL, pairing an activity key
' with a user key that together form the composite primary key. Each key column is tied to an
' association property that holds the parent entity. Assigning a parent copies its key into the
' matching field and moves this object between the parents' child collections. Setting a key
' directly is refused once its parent reference is loaded or assigned. Every setter raises
' PropertyChanging before it writes and PropertyChanged after, so listeners see the old state
' first.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System
Imports System.Linq.Expressions

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_AL_SCHEDULEDFOR")>  _
Public Class TBL_AL_SCHEDULEDFOR
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance serves every PropertyChanging notification, so that event never names
    ''' the property that is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _AL_ACTIVITYID As System.Guid
    
    Private _SCHEDULEDFORID As System.Guid
    
    ''' <summary>
    ''' Holds the user row referenced by SCHEDULEDFORID; the setters below keep this reference and
    ''' that key field in agreement.
    ''' </summary>
    Private _TBL_USER As EntityRef(Of TBL_USER)
    
    Private _TBL_AL_ACTIVITY As EntityRef(Of TBL_AL_ACTIVITY)
    
    Public Sub New()
        MyBase.New
        ' CType(Nothing, ...) yields an empty EntityRef whose HasLoadedOrAssignedValue is false,
        ' so the key properties stay writable until a parent is loaded or assigned.
        Me._TBL_USER = CType(Nothing,EntityRef(Of TBL_USER))
        Me._TBL_AL_ACTIVITY = CType(Nothing,EntityRef(Of TBL_AL_ACTIVITY))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AL_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property AL_ACTIVITYID() As System.Guid
        Get
            Return Me._AL_ACTIVITYID
        End Get
        Set
            ' Equal Guids skip everything, so reassigning the same key raises no events and cannot
            ' throw, even when the activity reference is set.
            If ((Me._AL_ACTIVITYID = value)  _
                        = false) Then
                ' Once the activity reference is loaded or assigned, the key must change through
                ' TBL_AL_ACTIVITY instead; writing it here would leave the key and the reference
                ' pointing at different rows.
                If Me._TBL_AL_ACTIVITY.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._AL_ACTIVITYID = value
                Me.SendPropertyChanged("AL_ACTIVITYID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SCHEDULEDFORID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property SCHEDULEDFORID() As System.Guid
        Get
            Return Me._SCHEDULEDFORID
        End Get
        Set
            If ((Me._SCHEDULEDFORID = value)  _
                        = false) Then
                If Me._TBL_USER.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._SCHEDULEDFORID = value
                Me.SendPropertyChanged("SCHEDULEDFORID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="AL_SCHEDULEDFOR_SCHEDULEDFORID_FK", Storage:="_TBL_USER", ThisKey:="SCHEDULEDFORID", OtherKey:="USERID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_USER() As TBL_USER
        Get
            Return Me._TBL_USER.Entity
        End Get
        Set
            Dim previousValue As TBL_USER = Me._TBL_USER.Entity
            ' The body also runs when the reference was never loaded or assigned, so assigning
            ' Nothing to a fresh object still marks the reference as assigned and resets
            ' SCHEDULEDFORID.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_USER.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' The reference is cleared before Remove so that any re-entry into this setter
                    ' during the removal finds Nothing on both sides with an assigned reference
                    ' and stops at the guard.
                    Me._TBL_USER.Entity = Nothing
                    previousValue.TBL_AL_SCHEDULEDFOR.Remove(Me)
                End If
                Me._TBL_USER.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_AL_SCHEDULEDFOR.Add(Me)
                    ' Writes the backing field rather than SCHEDULEDFORID, whose setter would
                    ' throw now that the reference is assigned. For example, assigning a user
                    ' whose USERID is G sets SCHEDULEDFORID to G and adds this row to that user's
                    ' TBL_AL_SCHEDULEDFOR.
                    Me._SCHEDULEDFORID = value.USERID
                Else
                    ' With no user the key falls back to the default Guid; because DeleteOnNull is
                    ' set, LINQ to SQL deletes this row on submit instead of saving it.
                    Me._SCHEDULEDFORID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_USER")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="AL_SCHEDULEFOR_AL_ACTIVITYID_FK", Storage:="_TBL_AL_ACTIVITY", ThisKey:="AL_ACTIVITYID", OtherKey:="AL_ACTIVITYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_AL_ACTIVITY() As TBL_AL_ACTIVITY
        Get
            Return Me._TBL_AL_ACTIVITY.Entity
        End Get
        Set
            ' Follows the same steps as TBL_USER, keeping AL_ACTIVITYID in line with the assigned
            ' activity.
            Dim previousValue As TBL_AL_ACTIVITY = Me._TBL_AL_ACTIVITY.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_AL_ACTIVITY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_AL_ACTIVITY.Entity = Nothing
                    previousValue.TBL_AL_SCHEDULEDFOR.Remove(Me)
                End If
                Me._TBL_AL_ACTIVITY.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_AL_SCHEDULEDFOR.Add(Me)
                    Me._AL_ACTIVITYID = value.AL_ACTIVITYID
                Else
                    Me._AL_ACTIVITYID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_AL_ACTIVITY")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        ' Skips raising when nobody is subscribed; PropertyChangingEvent is the hidden backing
        ' field that Visual Basic generates for the event.
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        ' Builds a fresh PropertyChangedEventArgs per call, carrying the property name passed by
        ' each setter, but only when a handler is attached.
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
