' Maps one row of dbo.CTL_ABL_CONNECTOR_ENTITY for LINQ to SQL, holding its scalar columns, two
' parent references and nine child collections. Each setter compares the old and new value first,
' and only on a difference raises PropertyChanging, stores the value and raises PropertyChanged,
' which is how a change-tracking DataContext learns the row is dirty. The parent-reference setters
' keep their foreign-key fields in step and update the parent's reverse collection. Each child
' collection calls an attach or detach method here that points the child back at this entity or
' clears it. A foreign-key column cannot be set directly once its reference has been loaded or
' assigned.
Option Strict On
Option Explicit On


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_ABL_CONNECTOR_ENTITY")>  _
Public Class CTL_ABL_CONNECTOR_ENTITY
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging event,
    ''' so listeners are told only that something is about to change, never which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _CONNECTOR_ENTITYID As System.Guid

    Private _CONNECTORID As System.Guid

    Private _CONNECTION_STRING As String

    Private _SYNCDBGUID As System.Nullable(Of System.Guid)

    Private _NAME As String

    Private _CONFIGXML As System.Xml.Linq.XElement

    ''' <summary>
    ''' Collections start empty and are filled lazily or by Add. The EntityRef fields hold the
    ''' single parent row whose key is copied into the matching foreign-key column.
    ''' </summary>
    Private _CTL_ABL_ACTIVITY As System.Data.Linq.EntitySet(Of CTL_ABL_ACTIVITY)

    Private _CTL_ABL_CONNECTOR_ACCESSORCONFIG As System.Data.Linq.EntitySet(Of CTL_ABL_CONNECTOR_ACCESSORCONFIG)

    Private _CTL_ABL_CONNECTOR As System.Data.Linq.EntityRef(Of CTL_ABL_CONNECTOR)

    Private _TBL_SYNCDB As System.Data.Linq.EntityRef(Of TBL_SYNCDB)

    Private _CTL_ABL_CONNECTOR_ENTITYSCHEMA As System.Data.Linq.EntitySet(Of CTL_ABL_CONNECTOR_ENTITYSCHEMA)

    Private _CTL_ABL_FIELD As System.Data.Linq.EntitySet(Of CTL_ABL_FIELD)

    Private _CTL_ABL_LINK As System.Data.Linq.EntitySet(Of CTL_ABL_LINK)

    Private _CTL_ABL_MASTERQUEUE_INPUT As System.Data.Linq.EntitySet(Of CTL_ABL_MASTERQUEUE_INPUT)

    Private _CTL_ABL_MASTERQUEUE_OUTPUT As System.Data.Linq.EntitySet(Of CTL_ABL_MASTERQUEUE_OUTPUT)

    Private _CTL_ABL_MASTERQUEUE_PREFILTER As System.Data.Linq.EntitySet(Of CTL_ABL_MASTERQUEUE_PREFILTER)

    ''' <summary>
    ''' Each EntitySet is built with this entity's attach and detach methods, so adding or removing
    ''' a child fixes the child's back-reference. The two EntityRef fields are reset to their
    ''' default, which counts as neither loaded nor assigned; that state is what the foreign-key
    ''' setters and reference setters test.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me._CTL_ABL_ACTIVITY = New System.Data.Linq.EntitySet(Of CTL_ABL_ACTIVITY)(AddressOf Me.attach_CTL_ABL_ACTIVITY, AddressOf Me.detach_CTL_ABL_ACTIVITY)
        Me._CTL_ABL_CONNECTOR_ACCESSORCONFIG = New System.Data.Linq.EntitySet(Of CTL_ABL_CONNECTOR_ACCESSORCONFIG)(AddressOf Me.attach_CTL_ABL_CONNECTOR_ACCESSORCONFIG, AddressOf Me.detach_CTL_ABL_CONNECTOR_ACCESSORCONFIG)
        Me._CTL_ABL_CONNECTOR = Nothing
        Me._TBL_SYNCDB = Nothing
        Me._CTL_ABL_CONNECTOR_ENTITYSCHEMA = New System.Data.Linq.EntitySet(Of CTL_ABL_CONNECTOR_ENTITYSCHEMA)(AddressOf Me.attach_CTL_ABL_CONNECTOR_ENTITYSCHEMA, AddressOf Me.detach_CTL_ABL_CONNECTOR_ENTITYSCHEMA)
        Me._CTL_ABL_FIELD = New System.Data.Linq.EntitySet(Of CTL_ABL_FIELD)(AddressOf Me.attach_CTL_ABL_FIELD, AddressOf Me.detach_CTL_ABL_FIELD)
        Me._CTL_ABL_LINK = New System.Data.Linq.EntitySet(Of CTL_ABL_LINK)(AddressOf Me.attach_CTL_ABL_LINK, AddressOf Me.detach_CTL_ABL_LINK)
        Me._CTL_ABL_MASTERQUEUE_INPUT = New System.Data.Linq.EntitySet(Of CTL_ABL_MASTERQUEUE_INPUT)(AddressOf Me.attach_CTL_ABL_MASTERQUEUE_INPUT, AddressOf Me.detach_CTL_ABL_MASTERQUEUE_INPUT)
        Me._CTL_ABL_MASTERQUEUE_OUTPUT = New System.Data.Linq.EntitySet(Of CTL_ABL_MASTERQUEUE_OUTPUT)(AddressOf Me.attach_CTL_ABL_MASTERQUEUE_OUTPUT, AddressOf Me.detach_CTL_ABL_MASTERQUEUE_OUTPUT)
        Me._CTL_ABL_MASTERQUEUE_PREFILTER = New System.Data.Linq.EntitySet(Of CTL_ABL_MASTERQUEUE_PREFILTER)(AddressOf Me.attach_CTL_ABL_MASTERQUEUE_PREFILTER, AddressOf Me.detach_CTL_ABL_MASTERQUEUE_PREFILTER)
    End Sub

    ''' <summary>
    ''' Primary key. Because the setter ignores an equal value, assigning the current key again
    ''' raises no events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTOR_ENTITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property CONNECTOR_ENTITYID() As System.Guid
        Get
            Return Me._CONNECTOR_ENTITYID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._CONNECTOR_ENTITYID = value) _
                        = false) Then
                Me.SendPropertyChanging()
                Me._CONNECTOR_ENTITYID = value
                Me.SendPropertyChanged("CONNECTOR_ENTITYID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Foreign key to CTL_ABL_CONNECTOR. Once the reference below has been loaded or assigned,
    ''' changing this value throws, so after that point the parent must be changed through the
    ''' CTL_ABL_CONNECTOR property, which writes the field directly. Setting the same value never
    ''' throws, because the equality test runs first.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTORID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property CONNECTORID() As System.Guid
        Get
            Return Me._CONNECTORID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._CONNECTORID = value) _
                        = false) Then
                If Me._CTL_ABL_CONNECTOR.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._CONNECTORID = value
                Me.SendPropertyChanged("CONNECTORID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped as NOT NULL with CanBeNull False, so a Nothing left here fails on submit rather than
    ''' in this setter. String.Equals is an ordinal comparison, so Nothing and an empty string count
    ''' as different and case changes count as changes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTION_STRING", DbType:="NVarChar(256) NOT NULL", CanBeNull:=False)> _
    Public Property CONNECTION_STRING() As String
        Get
            Return Me._CONNECTION_STRING
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONNECTION_STRING, value) = false) Then
                Me.SendPropertyChanging()
                Me._CONNECTION_STRING = value
                Me.SendPropertyChanged("CONNECTION_STRING")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable foreign key to TBL_SYNCDB, guarded like CONNECTORID. Nullable.Equals treats two
    ''' Nothing values as equal, so clearing an already empty value raises no events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBGUID", DbType:="UniqueIdentifier")> _
    Public Property SYNCDBGUID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCDBGUID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._SYNCDBGUID.Equals(value) = false) Then
                If Me._TBL_SYNCDB.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._SYNCDBGUID = value
                Me.SendPropertyChanged("SYNCDBGUID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped as NVarChar(28) with no NOT NULL, so Nothing is stored as a database null; a longer
    ''' string is not cut down here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(28)")> _
    Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAME, value) = false) Then
                Me.SendPropertyChanging()
                Me._NAME = value
                Me.SendPropertyChanged("NAME")
            End If
        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck.Never keeps this column out of the optimistic concurrency check. The setter uses
    ''' Object.Equals, so editing the same XElement instance in place compares equal to itself and
    ''' raises no change events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONFIGXML", DbType:="Xml", CanBeNull:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property CONFIGXML() As System.Xml.Linq.XElement
        Get
            Return Me._CONFIGXML
        End Get
        Set(ByVal value As System.Xml.Linq.XElement)
            If (Object.Equals(Me._CONFIGXML, value) = false) Then
                Me.SendPropertyChanging()
                Me._CONFIGXML = value
                Me.SendPropertyChanged("CONFIGXML")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Assign replaces the contents of the existing set rather than the field, so the attach and
    ''' detach callbacks wired in the constructor stay in place. The same holds for every collection
    ''' property below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_ACTIVITY_CONNECTOR_ENTITYID_FK", Storage:="_CTL_ABL_ACTIVITY", ThisKey:="CONNECTOR_ENTITYID", OtherKey:="CONNECTOR_ENTITYID", DeleteRule:="CASCADE")> _
    Public Property CTL_ABL_ACTIVITY() As System.Data.Linq.EntitySet(Of CTL_ABL_ACTIVITY)
        Get
            Return Me._CTL_ABL_ACTIVITY
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of CTL_ABL_ACTIVITY))
            Me._CTL_ABL_ACTIVITY.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_CONNECTOR_ACCESSORCONFIG_CONNECTOR_ENTITYID_FK", Storage:="_CTL_ABL_CONNECTOR_ACCESSORCONFIG", ThisKey:="CONNECTOR_ENTITYID", OtherKey:="CONNECTOR_ENTITYID", DeleteRule:="CASCADE")> _
    Public Property CTL_ABL_CONNECTOR_ACCESSORCONFIG() As System.Data.Linq.EntitySet(Of CTL_ABL_CONNECTOR_ACCESSORCONFIG)
        Get
            Return Me._CTL_ABL_CONNECTOR_ACCESSORCONFIG
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of CTL_ABL_CONNECTOR_ACCESSORCONFIG))
            Me._CTL_ABL_CONNECTOR_ACCESSORCONFIG.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Parent connector. The test also passes when nothing has been loaded or assigned yet, so even
    ''' assigning Nothing on a new entity marks the reference as assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_CONNECTOR_ENTITY_CONNECTORID_FK", Storage:="_CTL_ABL_CONNECTOR", ThisKey:="CONNECTORID", OtherKey:="CONNECTORID", IsForeignKey:=True)> _
    Public Property CTL_ABL_CONNECTOR() As CTL_ABL_CONNECTOR
        Get
            Return Me._CTL_ABL_CONNECTOR.Entity
        End Get
        Set(ByVal value As CTL_ABL_CONNECTOR)
            Dim previousValue As CTL_ABL_CONNECTOR = Me._CTL_ABL_CONNECTOR.Entity
            If ((Object.Equals(previousValue, value) = false) _
                        OrElse (Me._CTL_ABL_CONNECTOR.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging()
                ' The reference is cleared before Remove runs. A detach on the parent side that
                ' sets this property back to Nothing then finds an equal, already assigned value
                ' and returns instead of re-entering this block.
                If (Not (previousValue) Is Nothing) Then
                    Me._CTL_ABL_CONNECTOR.Entity = Nothing
                    previousValue.CTL_ABL_CONNECTOR_ENTITY.Remove(Me)
                End If
                Me._CTL_ABL_CONNECTOR.Entity = value
                If (Not (value) Is Nothing) Then
                    ' The key is copied straight into the field, bypassing the CONNECTORID setter
                    ' and its exception. No separate change event is raised for CONNECTORID.
                    value.CTL_ABL_CONNECTOR_ENTITY.Add(Me)
                    Me._CONNECTORID = value.CONNECTORID
                Else
                    ' With no parent, the column gets the default Guid, which the NOT NULL column
                    ' accepts but which matches no connector unless one has that key.
                    Me._CONNECTORID = CType(Nothing, System.Guid)
                End If
                Me.SendPropertyChanged("CTL_ABL_CONNECTOR")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Optional parent row. It follows the same steps as CTL_ABL_CONNECTOR, except that clearing it
    ''' sets SYNCDBGUID to Nothing, stored as a database null.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_CONNECTOR_ENTITY_SYNCDBGUID_FK", Storage:="_TBL_SYNCDB", ThisKey:="SYNCDBGUID", OtherKey:="SYNCDBGUID", IsForeignKey:=True)> _
    Public Property TBL_SYNCDB() As TBL_SYNCDB
        Get
            Return Me._TBL_SYNCDB.Entity
        End Get
        Set(ByVal value As TBL_SYNCDB)
            Dim previousValue As TBL_SYNCDB = Me._TBL_SYNCDB.Entity
            If ((Object.Equals(previousValue, value) = false) _
                        OrElse (Me._TBL_SYNCDB.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_SYNCDB.Entity = Nothing
                    previousValue.CTL_ABL_CONNECTOR_ENTITY.Remove(Me)
                End If
                Me._TBL_SYNCDB.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTL_ABL_CONNECTOR_ENTITY.Add(Me)
                    ' The parent's key is converted into the nullable field directly, skipping the
                    ' SYNCDBGUID setter and its guard.
                    Me._SYNCDBGUID = CType(value.SYNCDBGUID, System.Nullable(Of System.Guid))
                Else
                    Me._SYNCDBGUID = CType(Nothing, System.Nullable(Of System.Guid))
                End If
                Me.SendPropertyChanged("TBL_SYNCDB")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_CONNECTOR_ENTITYSCHEMA_CONNECTOR_ENTITYID_FK", Storage:="_CTL_ABL_CONNECTOR_ENTITYSCHEMA", ThisKey:="CONNECTOR_ENTITYID", OtherKey:="CONNECTOR_ENTITYID", DeleteRule:="CASCADE")> _
    Public Property CTL_ABL_CONNECTOR_ENTITYSCHEMA() As System.Data.Linq.EntitySet(Of CTL_ABL_CONNECTOR_ENTITYSCHEMA)
        Get
            Return Me._CTL_ABL_CONNECTOR_ENTITYSCHEMA
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of CTL_ABL_CONNECTOR_ENTITYSCHEMA))
            Me._CTL_ABL_CONNECTOR_ENTITYSCHEMA.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_FIELD_CONNECTOR_ENTITYID_FK", Storage:="_CTL_ABL_FIELD", ThisKey:="CONNECTOR_ENTITYID", OtherKey:="CONNECTOR_ENTITYID", DeleteRule:="CASCADE")> _
    Public Property CTL_ABL_FIELD() As System.Data.Linq.EntitySet(Of CTL_ABL_FIELD)
        Get
            Return Me._CTL_ABL_FIELD
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of CTL_ABL_FIELD))
            Me._CTL_ABL_FIELD.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_LINK_CONNECTOR_ENTITYID_FK", Storage:="_CTL_ABL_LINK", ThisKey:="CONNECTOR_ENTITYID", OtherKey:="CONNECTOR_ENTITYID", DeleteRule:="CASCADE")> _
    Public Property CTL_ABL_LINK() As System.Data.Linq.EntitySet(Of CTL_ABL_LINK)
        Get
            Return Me._CTL_ABL_LINK
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of CTL_ABL_LINK))
            Me._CTL_ABL_LINK.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' The three queue associations are mapped with DeleteRule NO ACTION, unlike the CASCADE rule
    ''' on the collections above.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_MASTERQUEUE_INPUT_CONNECTOR_ENTITYID_FK", Storage:="_CTL_ABL_MASTERQUEUE_INPUT", ThisKey:="CONNECTOR_ENTITYID", OtherKey:="CONNECTOR_ENTITYID", DeleteRule:="NO ACTION")> _
    Public Property CTL_ABL_MASTERQUEUE_INPUT() As System.Data.Linq.EntitySet(Of CTL_ABL_MASTERQUEUE_INPUT)
        Get
            Return Me._CTL_ABL_MASTERQUEUE_INPUT
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of CTL_ABL_MASTERQUEUE_INPUT))
            Me._CTL_ABL_MASTERQUEUE_INPUT.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_MASTERQUEUE_OUTPUT_CONNECTOR_ENTITYID_FK", Storage:="_CTL_ABL_MASTERQUEUE_OUTPUT", ThisKey:="CONNECTOR_ENTITYID", OtherKey:="CONNECTOR_ENTITYID", DeleteRule:="NO ACTION")> _
    Public Property CTL_ABL_MASTERQUEUE_OUTPUT() As System.Data.Linq.EntitySet(Of CTL_ABL_MASTERQUEUE_OUTPUT)
        Get
            Return Me._CTL_ABL_MASTERQUEUE_OUTPUT
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of CTL_ABL_MASTERQUEUE_OUTPUT))
            Me._CTL_ABL_MASTERQUEUE_OUTPUT.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_MASTERQUEUE_PREFILTER_CONNECTOR_ENTITYID_FK", Storage:="_CTL_ABL_MASTERQUEUE_PREFILTER", ThisKey:="CONNECTOR_ENTITYID", OtherKey:="CONNECTOR_ENTITYID", DeleteRule:="NO ACTION")> _
    Public Property CTL_ABL_MASTERQUEUE_PREFILTER() As System.Data.Linq.EntitySet(Of CTL_ABL_MASTERQUEUE_PREFILTER)
        Get
            Return Me._CTL_ABL_MASTERQUEUE_PREFILTER
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of CTL_ABL_MASTERQUEUE_PREFILTER))
            Me._CTL_ABL_MASTERQUEUE_PREFILTER.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Reading PropertyChangingEvent tests whether any handler is subscribed, so with no listeners
    ''' no event is raised.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing event, each call builds new event args that carry the property name, so
    ''' listeners learn which property changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = True) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Called by the EntitySet when an entity is added. A changing event is raised on this parent,
    ''' then the child's reference is set to this entity, leaving the child's own setter to update
    ''' its foreign key. Each attach method below works this way.
    ''' </summary>
    Private Sub attach_CTL_ABL_ACTIVITY(ByVal entity As CTL_ABL_ACTIVITY)
        Me.SendPropertyChanging()
        entity.CTL_ABL_CONNECTOR_ENTITY = Me
    End Sub

    ''' <summary>
    ''' Called by the EntitySet on removal. Clearing the child's reference leaves it with no parent,
    ''' and its foreign key is then up to the child's setter. Each detach method below works this
    ''' way.
    ''' </summary>
    Private Sub detach_CTL_ABL_ACTIVITY(ByVal entity As CTL_ABL_ACTIVITY)
        Me.SendPropertyChanging()
        entity.CTL_ABL_CONNECTOR_ENTITY = Nothing
    End Sub

    Private Sub attach_CTL_ABL_CONNECTOR_ACCESSORCONFIG(ByVal entity As CTL_ABL_CONNECTOR_ACCESSORCONFIG)
        Me.SendPropertyChanging()
        entity.CTL_ABL_CONNECTOR_ENTITY = Me
    End Sub

    Private Sub detach_CTL_ABL_CONNECTOR_ACCESSORCONFIG(ByVal entity As CTL_ABL_CONNECTOR_ACCESSORCONFIG)
        Me.SendPropertyChanging()
        entity.CTL_ABL_CONNECTOR_ENTITY = Nothing
    End Sub

    Private Sub attach_CTL_ABL_CONNECTOR_ENTITYSCHEMA(ByVal entity As CTL_ABL_CONNECTOR_ENTITYSCHEMA)
        Me.SendPropertyChanging()
        entity.CTL_ABL_CONNECTOR_ENTITY = Me
    End Sub

    Private Sub detach_CTL_ABL_CONNECTOR_ENTITYSCHEMA(ByVal entity As CTL_ABL_CONNECTOR_ENTITYSCHEMA)
        Me.SendPropertyChanging()
        entity.CTL_ABL_CONNECTOR_ENTITY = Nothing
    End Sub

    Private Sub attach_CTL_ABL_FIELD(ByVal entity As CTL_ABL_FIELD)
        Me.SendPropertyChanging()
        entity.CTL_ABL_CONNECTOR_ENTITY = Me
    End Sub

    Private Sub detach_CTL_ABL_FIELD(ByVal entity As CTL_ABL_FIELD)
        Me.SendPropertyChanging()
        entity.CTL_ABL_CONNECTOR_ENTITY = Nothing
    End Sub

    Private Sub attach_CTL_ABL_LINK(ByVal entity As CTL_ABL_LINK)
        Me.SendPropertyChanging()
        entity.CTL_ABL_CONNECTOR_ENTITY = Me
    End Sub

    Private Sub detach_CTL_ABL_LINK(ByVal entity As CTL_ABL_LINK)
        Me.SendPropertyChanging()
        entity.CTL_ABL_CONNECTOR_ENTITY = Nothing
    End Sub

    Private Sub attach_CTL_ABL_MASTERQUEUE_INPUT(ByVal entity As CTL_ABL_MASTERQUEUE_INPUT)
        Me.SendPropertyChanging()
        entity.CTL_ABL_CONNECTOR_ENTITY = Me
    End Sub

    Private Sub detach_CTL_ABL_MASTERQUEUE_INPUT(ByVal entity As CTL_ABL_MASTERQUEUE_INPUT)
        Me.SendPropertyChanging()
        entity.CTL_ABL_CONNECTOR_ENTITY = Nothing
    End Sub

    Private Sub attach_CTL_ABL_MASTERQUEUE_OUTPUT(ByVal entity As CTL_ABL_MASTERQUEUE_OUTPUT)
        Me.SendPropertyChanging()
        entity.CTL_ABL_CONNECTOR_ENTITY = Me
    End Sub

    Private Sub detach_CTL_ABL_MASTERQUEUE_OUTPUT(ByVal entity As CTL_ABL_MASTERQUEUE_OUTPUT)
        Me.SendPropertyChanging()
        entity.CTL_ABL_CONNECTOR_ENTITY = Nothing
    End Sub

    Private Sub attach_CTL_ABL_MASTERQUEUE_PREFILTER(ByVal entity As CTL_ABL_MASTERQUEUE_PREFILTER)
        Me.SendPropertyChanging()
        entity.CTL_ABL_CONNECTOR_ENTITY = Me
    End Sub

    Private Sub detach_CTL_ABL_MASTERQUEUE_PREFILTER(ByVal entity As CTL_ABL_MASTERQUEUE_PREFILTER)
        Me.SendPropertyChanging()
        entity.CTL_ABL_CONNECTOR_ENTITY = Nothing
    End Sub
End Class
