' Maps a row of dbo.TBL_PERMISSION_DEPEND that links two permissions through the composite key
' PERMISSIONID plus DEPENDID. Each key column is paired with its own TBL_PERMISSION reference:
' PERMISSION owns PERMISSIONID and TBL_PERMISSION owns DEPENDID. Setting a reference adds the row
' to the matching collection on that permission and copies the permission's PERMISSIONID into the
' paired column. Writing a column directly is allowed only before its reference is loaded or
' assigned.
Option Explicit On
Option Strict On

Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_PERMISSION_DEPEND")>  _
Public Class TBL_PERMISSION_DEPEND
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _PERMISSIONID As Global.System.Guid
    
    Private _DEPENDID As Global.System.Guid
    
    ''' <summary>
    ''' Paired with DEPENDID and the inverse of TBL_PERMISSION.TBL_PERMISSION_DEPEND.
    ''' </summary>
    Private _TBL_PERMISSION As Global.System.Data.Linq.EntityRef(Of TBL_PERMISSION)
    
    ''' <summary>
    ''' Paired with PERMISSIONID and the inverse of TBL_PERMISSION.PERMISSION.
    ''' </summary>
    Private _PERMISSION As Global.System.Data.Linq.EntityRef(Of TBL_PERMISSION)
    
    Public Sub New()
        MyBase.New
        Me._TBL_PERMISSION = CType(Nothing,Global.System.Data.Linq.EntityRef(Of TBL_PERMISSION))
        Me._PERMISSION = CType(Nothing,Global.System.Data.Linq.EntityRef(Of TBL_PERMISSION))
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PERMISSIONID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property PERMISSIONID() As Global.System.Guid
        Get
            Return Me._PERMISSIONID
        End Get
        Set
            If ((Me._PERMISSIONID = Value)  _
                        = false) Then
                ' The names cross over: PERMISSIONID is guarded by _PERMISSION, not
                ' _TBL_PERMISSION, because that is the association whose ThisKey is PERMISSIONID.
                If Me._PERMISSION.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._PERMISSIONID = Value
                Me.SendPropertyChanged("PERMISSIONID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEPENDID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property DEPENDID() As Global.System.Guid
        Get
            Return Me._DEPENDID
        End Get
        Set
            If ((Me._DEPENDID = Value)  _
                        = false) Then
                ' DEPENDID belongs to the TBL_PERMISSION reference, whose ThisKey is DEPENDID, so
                ' it is locked once that reference is loaded or assigned.
                If Me._TBL_PERMISSION.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._DEPENDID = Value
                Me.SendPropertyChanged("DEPENDID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PERMISSION_DEPEND_DEPENDID_FK", Storage:="_TBL_PERMISSION", ThisKey:="DEPENDID", OtherKey:="PERMISSIONID", IsForeignKey:=true)>  _
    Public Property TBL_PERMISSION() As TBL_PERMISSION
        Get
            Return Me._TBL_PERMISSION.Entity
        End Get
        Set
            Dim previousValue As TBL_PERMISSION = Me._TBL_PERMISSION.Entity
            ' Runs on a real change, or on the first assignment of an unloaded reference, even
            ' when the value is Nothing.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_PERMISSION.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_PERMISSION.Entity = Nothing
                    previousValue.TBL_PERMISSION_DEPEND.Remove(Me)
                End If
                ' Stored before Add: the Add triggers the permission's attach callback, which sets
                ' this property to the same value, and the guard above then stops the repeat.
                Me._TBL_PERMISSION.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_PERMISSION_DEPEND.Add(Me)
                    ' For example, r.TBL_PERMISSION = P puts row r in P.TBL_PERMISSION_DEPEND and
                    ' sets r.DEPENDID to P.PERMISSIONID, while r.PERMISSIONID is untouched.
                    Me._DEPENDID = value.PERMISSIONID
                Else
                    ' With Nothing the key falls back to the default Guid; unlike PERMISSION, this
                    ' association does not set DeleteOnNull.
                    Me._DEPENDID = CType(Nothing,Global.System.Guid)
                End If
                Me.SendPropertyChanged("TBL_PERMISSION")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DeleteOnNull means that setting this reference to Nothing makes LINQ to SQL delete the link
    ''' row on submit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PERMISSION_DEPEND_PERMISSIONID_FK", Storage:="_PERMISSION", ThisKey:="PERMISSIONID", OtherKey:="PERMISSIONID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property PERMISSION() As TBL_PERMISSION
        Get
            Return Me._PERMISSION.Entity
        End Get
        Set
            Dim previousValue As TBL_PERMISSION = Me._PERMISSION.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._PERMISSION.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._PERMISSION.Entity = Nothing
                    previousValue.PERMISSION.Remove(Me)
                End If
                Me._PERMISSION.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Adding to the permission's PERMISSION set fires attach_PERMISSION, which
                    ' reassigns this property, and the Entity already stored above turns that call
                    ' into a no-op.
                    value.PERMISSION.Add(Me)
                    Me._PERMISSIONID = value.PERMISSIONID
                Else
                    Me._PERMISSIONID = CType(Nothing,Global.System.Guid)
                End If
                Me.SendPropertyChanged("PERMISSION")
            End If
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raised with the shared nameless args before every key or reference write.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
