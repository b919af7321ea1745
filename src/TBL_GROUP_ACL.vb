' Maps each row of dbo.TBL_GROUP_ACL to an object that LINQ to SQL can track. Each row joins one
' group to one accessor through a primary key made of both Guid columns, and also carries a
' one-character ROWSOURCE column. Each key column has a matching EntityRef. The association
' setters keep that reference, the parent's TBL_GROUP_ACL collection and the key field in step,
' while the key setters refuse changes once the reference is set. Every write raises
' PropertyChanging before the field changes and PropertyChanged after it.
Option Explicit On
Option Infer Off
Option Strict On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_GROUP_ACL")>  _
Public Class TBL_GROUP_ACL
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One instance is reused for every PropertyChanging raise from every object of this class, so
    ''' nothing is allocated per change. Because the same instance serves every property, handlers
    ''' cannot tell which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _GROUPID As System.Guid
    
    Private _ACCESSORID As System.Guid
    
    Private _ROWSOURCE As String
    
    Private _TBL_ACCESSOR As System.Data.Linq.EntityRef(Of TBL_ACCESSOR)
    
    Private _TBL_GROUP As System.Data.Linq.EntityRef(Of TBL_GROUP)
    
    ''' <summary>
    ''' Both references start as default structures that are neither loaded nor assigned. A new row
    ''' can therefore take its keys either through the Guid properties or through the associations.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me._TBL_ACCESSOR = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_ACCESSOR))
        Me._TBL_GROUP = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_GROUP))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property GROUPID() As System.Guid
        Get
            Return Me._GROUPID
        End Get
        Set
            If ((Me._GROUPID = value)  _
                        = false) Then
                ' Once the group entity is loaded or assigned, the key must follow it. Changing
                ' GROUPID alone would leave the key naming a different group than TBL_GROUP, so
                ' the setter throws instead.
                If Me._TBL_GROUP.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                ' Changing is raised before the field is written, so listeners such as change
                ' tracking can still read the old value.
                Me.SendPropertyChanging
                Me._GROUPID = value
                Me.SendPropertyChanged("GROUPID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property ACCESSORID() As System.Guid
        Get
            Return Me._ACCESSORID
        End Get
        Set
            If ((Me._ACCESSORID = value)  _
                        = false) Then
                If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._ACCESSORID = value
                Me.SendPropertyChanged("ACCESSORID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWSOURCE", DbType:="Char(1) NOT NULL", CanBeNull:=false)>  _
    Public Property ROWSOURCE() As String
        Get
            Return Me._ROWSOURCE
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side, so the first assignment
            ' onto an unset field compares without error. This column belongs to neither the key
            ' nor an association, so it has no reference check.
            If (String.Equals(Me._ROWSOURCE, value) = false) Then
                Me.SendPropertyChanging
                Me._ROWSOURCE = value
                Me.SendPropertyChanged("ROWSOURCE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' With DeleteOnNull, setting this reference to Nothing makes the data context delete the row
    ''' on submit rather than keep an ACL row with no accessor.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_ACL_ACCESSORID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_ACCESSOR() As TBL_ACCESSOR
        Get
            Return Me._TBL_ACCESSOR.Entity
        End Get
        Set
            Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
            ' The body runs when the accessor really changes, or when nothing has been loaded or
            ' assigned yet. This means even a first assignment of Nothing goes through.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_ACCESSOR.Entity = Nothing
                    previousValue.TBL_GROUP_ACL.Remove(Me)
                End If
                Me._TBL_ACCESSOR.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    ' Example: moving a row from accessor A to accessor B removes it from
                    ' A.TBL_GROUP_ACL, adds it to B.TBL_GROUP_ACL and copies B.ACCESSORID into the
                    ' key. The field is written directly because the ACCESSORID setter would now
                    ' throw.
                    value.TBL_GROUP_ACL.Add(Me)
                    Me._ACCESSORID = value.ACCESSORID
                Else
                    ' With no accessor, the key falls back to the default Guid value.
                    Me._ACCESSORID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_ACCESSOR")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_ACL_GROUPID_FK", Storage:="_TBL_GROUP", ThisKey:="GROUPID", OtherKey:="GROUPID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_GROUP() As TBL_GROUP
        Get
            Return Me._TBL_GROUP.Entity
        End Get
        Set
            Dim previousValue As TBL_GROUP = Me._TBL_GROUP.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_GROUP.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_GROUP.Entity = Nothing
                    previousValue.TBL_GROUP_ACL.Remove(Me)
                End If
                Me._TBL_GROUP.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_GROUP_ACL.Add(Me)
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
    
    ''' <summary>
    ''' The argument object is created only when a listener is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
