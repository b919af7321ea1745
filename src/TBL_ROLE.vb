' Maps one row of the dbo.TBL_ROLE table to an object for LINQ to SQL and links it to its
' role-permission rows and its user rows through two child collections. Each column setter
' compares the new value with the stored one. Only when they differ does it raise
' PropertyChanging, write the field, and then raise PropertyChanged, so a DataContext can record
' the original value before the first edit. The child collections call back into this class
' whenever an item is added or removed. Those callbacks point the child's own TBL_ROLE reference
' at this role, or clear it, so both ends of the link agree.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_ROLE")>  _
Public Class TBL_ROLE
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A single shared instance serves every PropertyChanging event raised by this class, since the
    ''' event carries no property name; no new argument object is allocated per setter call.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ROLEID As System.Guid
    
    Private _NAME As String
    
    Private _DESCRIPTION As String
    
    Private _CREATEUSERID As System.Guid
    
    Private _CREATEDATE As Date
    
    Private _EDITUSERID As System.Nullable(Of System.Guid)
    
    Private _EDITDATE As System.Nullable(Of Date)
    
    Private _DISPLAYNAME As String
    
    ''' <summary>
    ''' Child rows whose ROLEID matches this role's key; the field is set only in the constructor
    ''' and is later refilled through Assign, never swapped for another instance.
    ''' </summary>
    Private _TBL_ROLE_PERMISSION As EntitySet(Of TBL_ROLE_PERMISSION)
    
    Private _TBL_USER As EntitySet(Of TBL_USER)
    
    ''' <summary>
    ''' Both collections are built here with attach and detach callbacks, so they exist before any
    ''' row is loaded and each Add or Remove on them runs the matching callback below.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me._TBL_ROLE_PERMISSION = New EntitySet(Of TBL_ROLE_PERMISSION)(AddressOf Me.attach_TBL_ROLE_PERMISSION, AddressOf Me.detach_TBL_ROLE_PERMISSION)
        Me._TBL_USER = New EntitySet(Of TBL_USER)(AddressOf Me.attach_TBL_USER, AddressOf Me.detach_TBL_USER)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROLEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property ROLEID() As System.Guid
        Get
            Return Me._ROLEID
        End Get
        Set
            ' Guid equality decides whether anything changed; assigning the same key again raises
            ' no events, so the change tracker does not mark the row as modified.
            If ((Me._ROLEID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ROLEID = value
                Me.SendPropertyChanged("ROLEID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set
            ' String.Equals is an ordinal, case-sensitive comparison, so changing "Admin" to
            ' "admin" counts as a change and raises both events, while Nothing to Nothing does
            ' not.
            If (String.Equals(Me._NAME, value) = false) Then
                Me.SendPropertyChanging
                Me._NAME = value
                Me.SendPropertyChanged("NAME")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")>  _
    Public Property DESCRIPTION() As String
        Get
            Return Me._DESCRIPTION
        End Get
        Set
            If (String.Equals(Me._DESCRIPTION, value) = false) Then
                Me.SendPropertyChanging
                Me._DESCRIPTION = value
                Me.SendPropertyChanged("DESCRIPTION")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property CREATEUSERID() As System.Guid
        Get
            Return Me._CREATEUSERID
        End Get
        Set
            If ((Me._CREATEUSERID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CREATEUSERID = value
                Me.SendPropertyChanged("CREATEUSERID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
    Public Property CREATEDATE() As Date
        Get
            Return Me._CREATEDATE
        End Get
        Set
            If ((Me._CREATEDATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CREATEDATE = value
                Me.SendPropertyChanged("CREATEDATE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property EDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set
            ' Nullable equality treats two empty values as equal and an empty value as different
            ' from any Guid, so clearing an editor ID that is already empty raises no events.
            If (_EDITUSERID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._EDITUSERID = value
                Me.SendPropertyChanged("EDITUSERID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime")>  _
    Public Property EDITDATE() As System.Nullable(Of Date)
        Get
            Return Me._EDITDATE
        End Get
        Set
            If (_EDITDATE.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._EDITDATE = value
                Me.SendPropertyChanged("EDITDATE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISPLAYNAME", DbType:="NVarChar(96) NOT NULL", CanBeNull:=false)>  _
    Public Property DISPLAYNAME() As String
        Get
            Return Me._DISPLAYNAME
        End Get
        Set
            If (String.Equals(Me._DISPLAYNAME, value) = false) Then
                Me.SendPropertyChanging
                Me._DISPLAYNAME = value
                Me.SendPropertyChanged("DISPLAYNAME")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' One-to-many link from this role's ROLEID to TBL_ROLE_PERMISSION.ROLEID; the mapping records
    ''' a CASCADE delete rule here, unlike the NO ACTION rule on the user link below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ROLE_PERMISSION_ROLEID_FK", Storage:="_TBL_ROLE_PERMISSION", ThisKey:="ROLEID", OtherKey:="ROLEID", DeleteRule:="CASCADE")>  _
    Public Property TBL_ROLE_PERMISSION() As EntitySet(Of TBL_ROLE_PERMISSION)
        Get
            Return Me._TBL_ROLE_PERMISSION
        End Get
        Set
            ' Assign replaces the collection's contents in place, so the detach and attach
            ' callbacks run for the items removed and added.
            Me._TBL_ROLE_PERMISSION.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="USER_ROLEID_FK", Storage:="_TBL_USER", ThisKey:="ROLEID", OtherKey:="ROLEID", DeleteRule:="NO ACTION")>
    Public Property TBL_USER() As EntitySet(Of TBL_USER)
        Get
            Return Me._TBL_USER
        End Get
        Set
            Me._TBL_USER.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Runs before a field is written; the null check skips raising when no listener, such as a
    ''' tracking DataContext, has subscribed.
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
    
    ''' <summary>
    ''' Runs when a permission row joins this role's collection. Raising PropertyChanging first
    ''' flags this role as modified, then setting the child's TBL_ROLE makes its setter copy this
    ''' role's ROLEID into the child's key.
    ''' </summary>
    Private Sub attach_TBL_ROLE_PERMISSION(ByVal entity As TBL_ROLE_PERMISSION)
        Me.SendPropertyChanging
        entity.TBL_ROLE = Me
    End Sub
    
    ''' <summary>
    ''' Runs when a permission row leaves the collection; clearing the child's TBL_ROLE also resets
    ''' its ROLEID, and because that association is marked DeleteOnNull the row is deleted when
    ''' changes are submitted.
    ''' </summary>
    Private Sub detach_TBL_ROLE_PERMISSION(ByVal entity As TBL_ROLE_PERMISSION)
        Me.SendPropertyChanging
        entity.TBL_ROLE = Nothing
    End Sub
    
    ''' <summary>
    ''' Same pattern for users: this role is flagged as changing, then the user's TBL_ROLE reference
    ''' is pointed at this role.
    ''' </summary>
    Private Sub attach_TBL_USER(ByVal entity As TBL_USER)
        Me.SendPropertyChanging
        entity.TBL_ROLE = Me
    End Sub
    
    ''' <summary>
    ''' Detaching a user clears its TBL_ROLE reference after flagging this role as changing.
    ''' </summary>
    Private Sub detach_TBL_USER(ByVal entity As TBL_USER)
        Me.SendPropertyChanging
        entity.TBL_ROLE = Nothing
    End Sub
End Class
