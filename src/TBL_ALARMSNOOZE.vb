''' <summary>
''' Maps each dbo.TBL_ALARMSNOOZE row to an object whose setters raise PropertyChanging before a
''' field is written and PropertyChanged after it, which lets a LINQ to SQL DataContext track edits.
''' The ACCESSOR_ACTIVITYID key and the TBL_ACCESSOR_ACTIVITY reference describe the same parent, so
''' once the reference is loaded or assigned the key changes only by assigning a new parent.
''' Assigning a parent also moves this row between the parents' TBL_ALARMSNOOZE collections. With
''' DeleteOnNull set, giving the reference Nothing marks the row for deletion on submit.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_ALARMSNOOZE")>  _
Public Class TBL_ALARMSNOOZE
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging event, since
    ''' the event reports only that something is about to change, not which member.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ALARMSNOOZEID As System.Guid
    
    Private _ACCESSOR_ACTIVITYID As System.Guid
    
    Private _ACTIVITYDATE As String
    
    Private _ALARMSNOOZETIME As Date
    
    Private _TBL_ACCESSOR_ACTIVITY As System.Data.Linq.EntityRef(Of TBL_ACCESSOR_ACTIVITY)
    
    Public Sub New()
        MyBase.New
        ' The default EntityRef holds no entity and reports HasLoadedOrAssignedValue as False,
        ' which leaves the ACCESSOR_ACTIVITYID setter free until the parent is loaded or assigned.
        Me._TBL_ACCESSOR_ACTIVITY = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_ACCESSOR_ACTIVITY))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALARMSNOOZEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property ALARMSNOOZEID() As System.Guid
        Get
            Return Me._ALARMSNOOZEID
        End Get
        Set
            ' Assigning the value already held does nothing, so no events fire and the row is not
            ' recorded as changed.
            If ((Me._ALARMSNOOZEID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ALARMSNOOZEID = value
                Me.SendPropertyChanged("ALARMSNOOZEID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSOR_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property ACCESSOR_ACTIVITYID() As System.Guid
        Get
            Return Me._ACCESSOR_ACTIVITYID
        End Get
        Set
            If ((Me._ACCESSOR_ACTIVITYID = value)  _
                        = false) Then
                ' Changing the key alone would leave it naming a different parent than the loaded
                ' or assigned reference, so the change must go through TBL_ACCESSOR_ACTIVITY
                ' instead.
                If Me._TBL_ACCESSOR_ACTIVITY.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._ACCESSOR_ACTIVITYID = value
                Me.SendPropertyChanged("ACCESSOR_ACTIVITYID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYDATE", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property ACTIVITYDATE() As String
        Get
            Return Me._ACTIVITYDATE
        End Get
        Set
            If (String.Equals(Me._ACTIVITYDATE, value) = false) Then
                Me.SendPropertyChanging
                Me._ACTIVITYDATE = value
                Me.SendPropertyChanged("ACTIVITYDATE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALARMSNOOZETIME", DbType:="SmallDateTime NOT NULL")>  _
    Public Property ALARMSNOOZETIME() As Date
        Get
            Return Me._ALARMSNOOZETIME
        End Get
        Set
            If ((Me._ALARMSNOOZETIME = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ALARMSNOOZETIME = value
                Me.SendPropertyChanged("ALARMSNOOZETIME")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ALARMSNOOZE_ACCESSOR_ACTIVITYID_FK", Storage:="_TBL_ACCESSOR_ACTIVITY", ThisKey:="ACCESSOR_ACTIVITYID", OtherKey:="ACCESSOR_ACTIVITYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_ACCESSOR_ACTIVITY() As TBL_ACCESSOR_ACTIVITY
        Get
            Return Me._TBL_ACCESSOR_ACTIVITY.Entity
        End Get
        Set
            Dim previousValue As TBL_ACCESSOR_ACTIVITY = Me._TBL_ACCESSOR_ACTIVITY.Entity
            ' The second test lets the first assignment through even when it equals the current
            ' Nothing, so setting Nothing on a new object still marks the reference as assigned.
            If ((Object.Equals(previousValue, value)  _
                        = false)  _
                        OrElse (Me._TBL_ACCESSOR_ACTIVITY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' The reference is cleared before the old parent's collection is told, so any
                    ' call back into this setter from that collection finds nothing left to
                    ' detach.
                    Me._TBL_ACCESSOR_ACTIVITY.Entity = Nothing
                    previousValue.TBL_ALARMSNOOZE.Remove(Me)
                End If
                Me._TBL_ACCESSOR_ACTIVITY.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_ALARMSNOOZE.Add(Me)
                    ' The field is written directly because the key setter would throw now that
                    ' the reference is assigned; moving from parent A to parent B removes this row
                    ' from A's collection, adds it to B's and copies B's key.
                    Me._ACCESSOR_ACTIVITYID = value.ACCESSOR_ACTIVITYID
                Else
                    Me._ACCESSOR_ACTIVITYID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_ACCESSOR_ACTIVITY")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
