' Maps a dbo.TBL_ROLE_PERMISSION row, which pairs one role with one permission; the two Guid
' columns together form the primary key. Each key column can be set directly only while its
' association is still unloaded and unassigned. After that, the key follows the associated object.
' The TBL_ROLE and TBL_PERMISSION setters keep both ends in step: they remove this row from the
' old parent's collection, store the new parent, add this row to the new parent's collection and
' copy that parent's key into the local field.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_ROLE_PERMISSION")>  _
Public Class TBL_ROLE_PERMISSION
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ROLEID As System.Guid
    
    Private _PERMISSIONID As System.Guid
    
    ''' <summary>
    ''' Reference to the permission; its HasLoadedOrAssignedValue flag is what locks PERMISSIONID
    ''' against direct edits.
    ''' </summary>
    Private _TBL_PERMISSION As EntityRef(Of TBL_PERMISSION)
    
    Private _TBL_ROLE As EntityRef(Of TBL_ROLE)
    
    Public Sub New()
        MyBase.New
        Me._TBL_PERMISSION = New EntityRef(Of TBL_PERMISSION)
        Me._TBL_ROLE = New EntityRef(Of TBL_ROLE)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROLEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property ROLEID() As System.Guid
        Get
            Return Me._ROLEID
        End Get
        Set
            If ((Me._ROLEID = value)  _
                        = false) Then
                ' Once the role reference is loaded or assigned, the key must change through
                ' TBL_ROLE instead, otherwise ROLEID and the referenced role would disagree, so
                ' the direct write is refused with an exception.
                If Me._TBL_ROLE.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._ROLEID = value
                Me.SendPropertyChanged("ROLEID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PERMISSIONID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property PERMISSIONID() As System.Guid
        Get
            Return Me._PERMISSIONID
        End Get
        Set
            If ((Me._PERMISSIONID = value)  _
                        = false) Then
                If Me._TBL_PERMISSION.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._PERMISSIONID = value
                Me.SendPropertyChanged("PERMISSIONID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DeleteOnNull means that setting this reference to Nothing makes LINQ to SQL delete the row
    ''' on submit rather than update it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ROLE_PERMISSION_PERMISSIONID_FK", Storage:="_TBL_PERMISSION", ThisKey:="PERMISSIONID", OtherKey:="PERMISSIONID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_PERMISSION() As TBL_PERMISSION
        Get
            Return Me._TBL_PERMISSION.Entity
        End Get
        Set
            Dim previousValue As TBL_PERMISSION = Me._TBL_PERMISSION.Entity
            ' The second test lets the first assignment through even when the value equals the
            ' unloaded reference, so setting Nothing on a fresh row still marks the reference as
            ' assigned.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_PERMISSION.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_PERMISSION.Entity = Nothing
                    previousValue.TBL_ROLE_PERMISSION.Remove(Me)
                End If
                Me._TBL_PERMISSION.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_ROLE_PERMISSION.Add(Me)
                    Me._PERMISSIONID = value.PERMISSIONID
                Else
                    ' With no parent the key falls back to the default Guid value.
                    Me._PERMISSIONID = CType(Nothing, System.Guid)
                End If
                Me.SendPropertyChanged("TBL_PERMISSION")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ROLE_PERMISSION_ROLEID_FK", Storage:="_TBL_ROLE", ThisKey:="ROLEID", OtherKey:="ROLEID", IsForeignKey:=true, DeleteOnNull:=true)>
    Public Property TBL_ROLE() As TBL_ROLE
        Get
            Return Me._TBL_ROLE.Entity
        End Get
        Set
            Dim previousValue As TBL_ROLE = Me._TBL_ROLE.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_ROLE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' Clearing before Remove matters: Remove runs
                    ' TBL_ROLE.detach_TBL_ROLE_PERMISSION, which sets TBL_ROLE to Nothing again,
                    ' and with the reference already Nothing and marked assigned that nested call
                    ' sees no change and exits.
                    Me._TBL_ROLE.Entity = Nothing
                    previousValue.TBL_ROLE_PERMISSION.Remove(Me)
                End If
                Me._TBL_ROLE.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    ' Adding runs TBL_ROLE.attach_TBL_ROLE_PERMISSION, which assigns TBL_ROLE = Me
                    ' again; the nested setter finds the same role already stored and does
                    ' nothing. Moving a row from role A to role B removes it from A's set, adds it
                    ' to B's set and copies B.ROLEID into ROLEID.
                    value.TBL_ROLE_PERMISSION.Add(Me)
                    Me._ROLEID = value.ROLEID
                Else
                    Me._ROLEID = CType(Nothing, System.Guid)
                End If
                Me.SendPropertyChanged("TBL_ROLE")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Uses the cached empty-name argument, so listeners learn that a write is coming but not which
    ''' property.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
