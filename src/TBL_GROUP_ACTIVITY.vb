' Maps each row of dbo.TBL_GROUP_ACTIVITY, which pairs one group with one activity under a
' two-Guid primary key, to a LINQ to SQL entity. Each key has an EntityRef twin, and the
' association setters move this row between the parents' TBL_GROUP_ACTIVITY collections while
' copying the parent's key. Change events bracket every field write.
Option Explicit On
Option Infer Off
Option Strict On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_GROUP_ACTIVITY")>  _
Public Class TBL_GROUP_ACTIVITY
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A single shared argument instance is used for all PropertyChanging raises, whichever
    ''' property is changing.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _GROUPID As System.Guid
    
    Private _ACTIVITYID As System.Guid
    
    Private _TBL_ACTIVITY As System.Data.Linq.EntityRef(Of TBL_ACTIVITY)
    
    Private _TBL_GROUP As System.Data.Linq.EntityRef(Of TBL_GROUP)
    
    ''' <summary>
    ''' Default EntityRef values mean no related entity is loaded or assigned yet, so GROUPID and
    ''' ACTIVITYID can still be set directly.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me._TBL_ACTIVITY = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_ACTIVITY))
        Me._TBL_GROUP = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_GROUP))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property GROUPID() As System.Guid
        Get
            Return Me._GROUPID
        End Get
        Set
            ' Writing the current value changes nothing and raises no events.
            If ((Me._GROUPID = value)  _
                        = false) Then
                If Me._TBL_GROUP.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._GROUPID = value
                Me.SendPropertyChanged("GROUPID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property ACTIVITYID() As System.Guid
        Get
            Return Me._ACTIVITYID
        End Get
        Set
            If ((Me._ACTIVITYID = value)  _
                        = false) Then
                ' After the activity reference is loaded or assigned, ACTIVITYID may change only
                ' by assigning TBL_ACTIVITY. This stops the key and the referenced activity from
                ' disagreeing.
                If Me._TBL_ACTIVITY.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                ' The order matters: changing, then write, then changed. Listeners see the
                ' original value first.
                Me.SendPropertyChanging
                Me._ACTIVITYID = value
                Me.SendPropertyChanged("ACTIVITYID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DeleteOnNull: clearing this reference causes the row to be deleted on submit, since a
    ''' group-activity row cannot exist without its activity.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_ACTIVITY_ACTIVITYID_FK", Storage:="_TBL_ACTIVITY", ThisKey:="ACTIVITYID", OtherKey:="ACTIVITYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_ACTIVITY() As TBL_ACTIVITY
        Get
            Return Me._TBL_ACTIVITY.Entity
        End Get
        Set
            Dim previousValue As TBL_ACTIVITY = Me._TBL_ACTIVITY.Entity
            ' The body is skipped only when the same activity is reassigned after a value was
            ' already loaded or assigned.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_ACTIVITY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' Unlinking happens first: the reference is emptied, then the old activity's
                    ' collection drops this row.
                    Me._TBL_ACTIVITY.Entity = Nothing
                    previousValue.TBL_GROUP_ACTIVITY.Remove(Me)
                End If
                Me._TBL_ACTIVITY.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    ' Example: switching from activity X to activity Y leaves X.TBL_GROUP_ACTIVITY
                    ' without this row, puts it in Y.TBL_GROUP_ACTIVITY and sets _ACTIVITYID to
                    ' Y.ACTIVITYID. The key field is written directly, because the property setter
                    ' would throw once the reference is assigned.
                    value.TBL_GROUP_ACTIVITY.Add(Me)
                    Me._ACTIVITYID = value.ACTIVITYID
                Else
                    Me._ACTIVITYID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_ACTIVITY")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_ACTIVITY_GROUPID_FK", Storage:="_TBL_GROUP", ThisKey:="GROUPID", OtherKey:="GROUPID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_GROUP() As TBL_GROUP
        Get
            Return Me._TBL_GROUP.Entity
        End Get
        Set
            Dim previousValue As TBL_GROUP = Me._TBL_GROUP.Entity
            ' The group side follows the same steps, keeping _GROUPID equal to the assigned
            ' group's GROUPID, or the default Guid when cleared.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_GROUP.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_GROUP.Entity = Nothing
                    previousValue.TBL_GROUP_ACTIVITY.Remove(Me)
                End If
                Me._TBL_GROUP.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_GROUP_ACTIVITY.Add(Me)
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
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        ' Raised after the field holds the new value, with the changed property's name.
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
