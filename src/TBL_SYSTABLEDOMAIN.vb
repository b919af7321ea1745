' Maps rows of dbo.TBL_SYSTABLEDOMAIN to objects for LINQ to SQL. Each column is a property that
' raises PropertyChanging before a real change and PropertyChanged after it, so a DataContext can
' track edits. Two associations link the row to other rows: a one-to-many set of TBL_SYSTABLE rows
' matched on TABLEDOMAINID, and an optional reference to one TBL_SYSENTITY matched on ENTITYID.
' The reference setter and the set's attach and detach callbacks keep both ends of each link and
' the foreign key column consistent.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYSTABLEDOMAIN")>  _
Public Class TBL_SYSTABLEDOMAIN
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared by every instance, so each PropertyChanging notification reuses one args object with
    ''' an empty property name instead of allocating a new one.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _TABLEDOMAINGUID As System.Guid
    
    Private _TABLEDOMAINID As System.Byte
    
    Private _NAME As String
    
    Private _DESCRIPTION As String
    
    Private _ENTITYID As System.Nullable(Of System.Guid)
    
    Private _TBL_SYSTABLE As EntitySet(Of TBL_SYSTABLE)
    
    Private _TBL_SYSENTITY As EntityRef(Of TBL_SYSENTITY)
    
    Public Sub New()
        MyBase.New
        ' The set is given the two callbacks so that adding a TBL_SYSTABLE to it points that child
        ' back at this domain, and removing one clears the child's back-reference.
        Me._TBL_SYSTABLE = New EntitySet(Of TBL_SYSTABLE)(AddressOf Me.attach_TBL_SYSTABLE, AddressOf Me.detach_TBL_SYSTABLE)
        ' Starts unloaded and unassigned, so HasLoadedOrAssignedValue stays false until the
        ' reference is loaded or set; the ENTITYID setter checks this flag.
        Me._TBL_SYSENTITY = New EntityRef(Of TBL_SYSENTITY)()
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEDOMAINGUID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property TABLEDOMAINGUID() As System.Guid
        Get
            Return Me._TABLEDOMAINGUID
        End Get
        Set
            ' Skips both events when the value is unchanged, so assigning the same key is not
            ' recorded as an edit.
            If ((Me._TABLEDOMAINGUID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._TABLEDOMAINGUID = value
                Me.SendPropertyChanged("TABLEDOMAINGUID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TinyInt maps to Byte, which limits the value to 0 through 255. The TBL_SYSTABLE association
    ''' joins on this column, not on the GUID primary key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEDOMAINID", DbType:="TinyInt NOT NULL")>  _
    Public Property TABLEDOMAINID() As System.Byte
        Get
            Return Me._TABLEDOMAINID
        End Get
        Set
            If ((Me._TABLEDOMAINID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._TABLEDOMAINID = value
                Me.SendPropertyChanged("TABLEDOMAINID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYID", DbType:="UniqueIdentifier")>  _
    Public Property ENTITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ENTITYID
        End Get
        Set
            ' Nullable Equals treats two empty values as equal, so writing null over null raises
            ' nothing. Once the TBL_SYSENTITY reference is loaded or assigned, a direct key write
            ' could contradict it, so this setter throws and callers must assign the reference
            ' instead.
            If (Me._ENTITYID.Equals(value) = false) Then
                If Me._TBL_SYSENTITY.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._ENTITYID = value
                Me.SendPropertyChanged("ENTITYID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Children are the TBL_SYSTABLE rows whose TABLEDOMAINID equals this row's TABLEDOMAINID.
    ''' Assign replaces the set's contents, detaching rows that leave and attaching rows that enter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSTABLE_TABLEDOMAINID_FK", Storage:="_TBL_SYSTABLE", ThisKey:="TABLEDOMAINID", OtherKey:="TABLEDOMAINID", DeleteRule:="NO ACTION")>  _
    Public Property TBL_SYSTABLE() As EntitySet(Of TBL_SYSTABLE)
        Get
            Return Me._TBL_SYSTABLE
        End Get
        Set
            Me._TBL_SYSTABLE.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSTABLEDOMAIN_ENTITYID_FK", Storage:="_TBL_SYSENTITY", ThisKey:="ENTITYID", OtherKey:="ENTITYID", IsForeignKey:=true)>  _
    Public Property TBL_SYSENTITY() As TBL_SYSENTITY
        Get
            Return Me._TBL_SYSENTITY.Entity
        End Get
        Set
            Dim previousValue As TBL_SYSENTITY = Me._TBL_SYSENTITY.Entity
            ' Also runs when the reference was never loaded or assigned, even if both sides are
            ' Nothing. So a first assignment of Nothing still marks the reference as assigned and
            ' clears ENTITYID.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_SYSENTITY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' The reference is cleared before this row is removed from the old entity's
                    ' set, so any callback that re-enters this setter with Nothing finds nothing
                    ' to change and the exchange stops.
                    Me._TBL_SYSENTITY.Entity = Nothing
                    previousValue.TBL_SYSTABLEDOMAIN.Remove(Me)
                End If
                Me._TBL_SYSENTITY.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_SYSTABLEDOMAIN.Add(Me)
                    ' The foreign key follows the new entity: assigning an entity whose ENTITYID
                    ' is g sets ENTITYID to g, while assigning Nothing leaves ENTITYID with no
                    ' value.
                    Me._ENTITYID = value.ENTITYID
                Else
                    Me._ENTITYID = Nothing
                End If
                Me.SendPropertyChanged("TBL_SYSENTITY")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raised with the shared empty-name args before any field is written, which lets a change
    ''' tracker listening here capture the object's prior state.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Called by the TBL_SYSTABLE set when a child is added. It flags this row as changing, then
    ''' sets the child's TBL_SYSTABLEDOMAIN so both ends agree.
    ''' </summary>
    Private Sub attach_TBL_SYSTABLE(ByVal entity As TBL_SYSTABLE)
        Me.SendPropertyChanging
        entity.TBL_SYSTABLEDOMAIN = Me
    End Sub
    
    Private Sub detach_TBL_SYSTABLE(ByVal entity As TBL_SYSTABLE)
        Me.SendPropertyChanging
        entity.TBL_SYSTABLEDOMAIN = Nothing
    End Sub
End Class
