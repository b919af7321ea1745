' Maps one row of dbo.TBL_PERMISSION for LINQ to SQL and keeps the row's in-memory relationships
' in step with its key columns. Every column setter compares the old and new value, then raises
' PropertyChanging before writing and PropertyChanged after, so a tracking DataContext sees only
' real changes. Four child collections and one parent reference are linked through private attach
' and detach callbacks, which set the back-reference on each child as it enters or leaves a
' collection. FEATURESETID and the TBL_FEATURESET reference must move together: the key can be
' written directly only while the reference is neither loaded nor assigned.
Option Explicit On
Option Strict On

Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_PERMISSION")>  _
Public Class TBL_PERMISSION
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance with an empty property name is passed to every PropertyChanging event,
    ''' so handlers cannot tell which member is about to change; listeners that need the name must
    ''' use PropertyChanged.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _PERMISSIONID As Global.System.Guid
    
    Private _FEATURESETID As Global.System.Guid
    
    Private _NAME As String
    
    Private _DESCRIPTION As String
    
    Private _CREATEUSERID As Global.System.Guid
    
    Private _CREATEDATE As Date
    
    Private _EDITUSERID As Global.System.Nullable(Of Global.System.Guid)
    
    Private _EDITDATE As Global.System.Nullable(Of Date)
    
    Private _DISPLAYNAME As String
    
    Private _TYPENUM As Byte
    
    Private _TBL_PERMISSION_DEPEND As Global.System.Data.Linq.EntitySet(Of TBL_PERMISSION_DEPEND)
    
    ''' <summary>
    ''' Rows of TBL_PERMISSION_DEPEND whose PERMISSIONID equals this PERMISSIONID, while
    ''' _TBL_PERMISSION_DEPEND holds rows whose DEPENDID matches it; both sets hold the same entity
    ''' type and differ only in which key column is compared.
    ''' </summary>
    Private _PERMISSION As Global.System.Data.Linq.EntitySet(Of TBL_PERMISSION_DEPEND)
    
    Private _TBL_FEATURESET As Global.System.Data.Linq.EntityRef(Of TBL_FEATURESET)
    
    Private _TBL_ROLE_PERMISSION As Global.System.Data.Linq.EntitySet(Of TBL_ROLE_PERMISSION)
    
    Private _TBL_USER_PERMISSION As Global.System.Data.Linq.EntitySet(Of TBL_USER_PERMISSION)
    
    Public Sub New()
        MyBase.New
        ' Each collection gets its attach and detach callbacks here, and EntitySet calls them as
        ' entities are added or removed; these callbacks are where this class sets the child's
        ' back-reference.
        Me._TBL_PERMISSION_DEPEND = New Global.System.Data.Linq.EntitySet(Of TBL_PERMISSION_DEPEND)(AddressOf Me.attach_TBL_PERMISSION_DEPEND, AddressOf Me.detach_TBL_PERMISSION_DEPEND)
        Me._PERMISSION = New Global.System.Data.Linq.EntitySet(Of TBL_PERMISSION_DEPEND)(AddressOf Me.attach_PERMISSION, AddressOf Me.detach_PERMISSION)
        ' Starts as the default EntityRef, with no entity and HasLoadedOrAssignedValue false, so
        ' FEATURESETID can be set freely until the reference is loaded or assigned.
        Me._TBL_FEATURESET = CType(Nothing,Global.System.Data.Linq.EntityRef(Of TBL_FEATURESET))
        Me._TBL_ROLE_PERMISSION = New Global.System.Data.Linq.EntitySet(Of TBL_ROLE_PERMISSION)(AddressOf Me.attach_TBL_ROLE_PERMISSION, AddressOf Me.detach_TBL_ROLE_PERMISSION)
        Me._TBL_USER_PERMISSION = New Global.System.Data.Linq.EntitySet(Of TBL_USER_PERMISSION)(AddressOf Me.attach_TBL_USER_PERMISSION, AddressOf Me.detach_TBL_USER_PERMISSION)
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PERMISSIONID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property PERMISSIONID() As Global.System.Guid
        Get
            Return Me._PERMISSIONID
        End Get
        Set
            ' Guid equality means assigning the same value raises no events and leaves the entity
            ' unmodified.
            If ((Me._PERMISSIONID = Value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._PERMISSIONID = Value
                Me.SendPropertyChanged("PERMISSIONID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FEATURESETID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property FEATURESETID() As Global.System.Guid
        Get
            Return Me._FEATURESETID
        End Get
        Set
            If ((Me._FEATURESETID = Value)  _
                        = false) Then
                ' Once the feature set has been loaded or assigned, the key belongs to that
                ' reference; change TBL_FEATURESET instead, which rewrites this field itself.
                ' Setting the same Guid again never reaches this check.
                If Me._TBL_FEATURESET.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._FEATURESETID = Value
                Me.SendPropertyChanged("FEATURESETID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set
            ' Shared String.Equals treats two Nothing values as equal but Nothing and an empty
            ' string as different, so switching between them raises both events. The 64-character
            ' column limit is not checked here.
            If (String.Equals(Me._NAME, Value) = false) Then
                Me.SendPropertyChanging
                Me._NAME = Value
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
            If (String.Equals(Me._DESCRIPTION, Value) = false) Then
                Me.SendPropertyChanging
                Me._DESCRIPTION = Value
                Me.SendPropertyChanged("DESCRIPTION")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property CREATEUSERID() As Global.System.Guid
        Get
            Return Me._CREATEUSERID
        End Get
        Set
            If ((Me._CREATEUSERID = Value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CREATEUSERID = Value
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
            If ((Me._CREATEDATE = Value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CREATEDATE = Value
                Me.SendPropertyChanged("CREATEDATE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property EDITUSERID() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set
            ' Nullable Equals compares HasValue first: Nothing to Nothing is no change, while
            ' Nothing to any Guid is a change.
            If (Me._EDITUSERID.Equals(Value) = false) Then
                Me.SendPropertyChanging
                Me._EDITUSERID = Value
                Me.SendPropertyChanged("EDITUSERID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime")>  _
    Public Property EDITDATE() As Global.System.Nullable(Of Date)
        Get
            Return Me._EDITDATE
        End Get
        Set
            If (Me._EDITDATE.Equals(Value) = false) Then
                Me.SendPropertyChanging
                Me._EDITDATE = Value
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
            If (String.Equals(Me._DISPLAYNAME, Value) = false) Then
                Me.SendPropertyChanging
                Me._DISPLAYNAME = Value
                Me.SendPropertyChanged("DISPLAYNAME")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt NOT NULL")>  _
    Public Property TYPENUM() As Byte
        Get
            Return Me._TYPENUM
        End Get
        Set
            If ((Me._TYPENUM = Value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._TYPENUM = Value
                Me.SendPropertyChanged("TYPENUM")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Inverse side of TBL_PERMISSION_DEPEND.TBL_PERMISSION, matched on its DEPENDID column, and
    ''' declared with NO ACTION where the PERMISSION association declares CASCADE.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PERMISSION_DEPEND_DEPENDID_FK", Storage:="_TBL_PERMISSION_DEPEND", ThisKey:="PERMISSIONID", OtherKey:="DEPENDID", DeleteRule:="NO ACTION")>  _
    Public Property TBL_PERMISSION_DEPEND() As Global.System.Data.Linq.EntitySet(Of TBL_PERMISSION_DEPEND)
        Get
            Return Me._TBL_PERMISSION_DEPEND
        End Get
        Set
            ' Assign replaces the contents of the existing set instead of swapping the object, so
            ' the callbacks wired in the constructor keep firing for each entity added or removed.
            Me._TBL_PERMISSION_DEPEND.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Inverse side of TBL_PERMISSION_DEPEND.PERMISSION, matched on that class's PERMISSIONID
    ''' column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PERMISSION_DEPEND_PERMISSIONID_FK", Storage:="_PERMISSION", ThisKey:="PERMISSIONID", OtherKey:="PERMISSIONID", DeleteRule:="CASCADE")>  _
    Public Property PERMISSION() As Global.System.Data.Linq.EntitySet(Of TBL_PERMISSION_DEPEND)
        Get
            Return Me._PERMISSION
        End Get
        Set
            Me._PERMISSION.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' DeleteOnNull tells LINQ to SQL to delete this permission when this reference is set to
    ''' Nothing and changes are submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PERMISSION_FEATURESETID_FK", Storage:="_TBL_FEATURESET", ThisKey:="FEATURESETID", OtherKey:="FEATURESETID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_FEATURESET() As TBL_FEATURESET
        Get
            Return Me._TBL_FEATURESET.Entity
        End Get
        Set
            Dim previousValue As TBL_FEATURESET = Me._TBL_FEATURESET.Entity
            ' The second test lets a first assignment run even when both sides are Nothing, so an
            ' unloaded reference becomes assigned; for example, giving a new permission
            ' TBL_FEATURESET = Nothing still fires both events and sets FEATURESETID to the
            ' default Guid.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_FEATURESET.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' Cleared first, then this permission is taken out of the previous feature
                    ' set's TBL_PERMISSION collection, keeping both sides in step.
                    Me._TBL_FEATURESET.Entity = Nothing
                    previousValue.TBL_PERMISSION.Remove(Me)
                End If
                ' The new entity is stored before Add, so if anything during that Add sets
                ' TBL_FEATURESET back to this same value, the guard above finds it already
                ' assigned and skips the work.
                Me._TBL_FEATURESET.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_PERMISSION.Add(Me)
                    ' The key is copied from the parent only at the moment the reference is set; a
                    ' later change to the parent's FEATURESETID is not carried over here.
                    Me._FEATURESETID = value.FEATURESETID
                Else
                    Me._FEATURESETID = CType(Nothing,Global.System.Guid)
                End If
                Me.SendPropertyChanged("TBL_FEATURESET")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ROLE_PERMISSION_PERMISSIONID_FK", Storage:="_TBL_ROLE_PERMISSION", ThisKey:="PERMISSIONID", OtherKey:="PERMISSIONID", DeleteRule:="CASCADE")>  _
    Public Property TBL_ROLE_PERMISSION() As Global.System.Data.Linq.EntitySet(Of TBL_ROLE_PERMISSION)
        Get
            Return Me._TBL_ROLE_PERMISSION
        End Get
        Set
            Me._TBL_ROLE_PERMISSION.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="USER_PERMISSION_PERMISSIONID_FK", Storage:="_TBL_USER_PERMISSION", ThisKey:="PERMISSIONID", OtherKey:="PERMISSIONID", DeleteRule:="CASCADE")>  _
    Public Property TBL_USER_PERMISSION() As Global.System.Data.Linq.EntitySet(Of TBL_USER_PERMISSION)
        Get
            Return Me._TBL_USER_PERMISSION
        End Get
        Set
            Me._TBL_USER_PERMISSION.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Checks the backing delegate before raising, and runs before any field write so a change
    ''' tracker can capture the old values.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new args object is built on each call because it carries the property name, unlike the
    ''' shared changing args.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Called by the EntitySet when a row joins TBL_PERMISSION_DEPEND; setting the child's
    ''' TBL_PERMISSION makes that setter copy this PERMISSIONID into the child's DEPENDID.
    ''' </summary>
    Private Sub attach_TBL_PERMISSION_DEPEND(ByVal entity As TBL_PERMISSION_DEPEND)
        Me.SendPropertyChanging
        entity.TBL_PERMISSION = Me
    End Sub

    Private Sub detach_TBL_PERMISSION_DEPEND(ByVal entity As TBL_PERMISSION_DEPEND)
        Me.SendPropertyChanging
        entity.TBL_PERMISSION = Nothing
    End Sub

    ''' <summary>
    ''' Same pattern for the PERMISSION set, but the child's PERMISSION setter writes the child's
    ''' PERMISSIONID column instead.
    ''' </summary>
    Private Sub attach_PERMISSION(ByVal entity As TBL_PERMISSION_DEPEND)
        Me.SendPropertyChanging
        entity.PERMISSION = Me
    End Sub

    ''' <summary>
    ''' Setting the child's reference to Nothing resets its PERMISSIONID to the default Guid, and
    ''' because that association sets DeleteOnNull, LINQ to SQL deletes the child row on submit.
    ''' </summary>
    Private Sub detach_PERMISSION(ByVal entity As TBL_PERMISSION_DEPEND)
        Me.SendPropertyChanging
        entity.PERMISSION = Nothing
    End Sub

    ''' <summary>
    ''' Role links get the same treatment: the child's TBL_PERMISSION reference is pointed at this
    ''' permission on add and cleared on remove.
    ''' </summary>
    Private Sub attach_TBL_ROLE_PERMISSION(ByVal entity As TBL_ROLE_PERMISSION)
        Me.SendPropertyChanging
        entity.TBL_PERMISSION = Me
    End Sub

    Private Sub detach_TBL_ROLE_PERMISSION(ByVal entity As TBL_ROLE_PERMISSION)
        Me.SendPropertyChanging
        entity.TBL_PERMISSION = Nothing
    End Sub

    Private Sub attach_TBL_USER_PERMISSION(ByVal entity As TBL_USER_PERMISSION)
        Me.SendPropertyChanging
        entity.TBL_PERMISSION = Me
    End Sub

    Private Sub detach_TBL_USER_PERMISSION(ByVal entity As TBL_USER_PERMISSION)
        Me.SendPropertyChanging
        entity.TBL_PERMISSION = Nothing
    End Sub
End Class
