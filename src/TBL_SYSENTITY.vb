' Maps one row of the dbo.TBL_SYSENTITY table to an object for LINQ to SQL. The object holds
' scalar column values, eight child collections and one parent reference to TBL_FEATURESET. Every
' property setter compares the new value with the stored one and changes nothing if they are
' equal. When they differ it raises PropertyChanging, stores the value, then raises
' PropertyChanged, so a change tracker can capture the old state first. Child collections are
' EntitySets whose attach and detach callbacks set or clear each child's TBL_SYSENTITY back
' reference, keeping both sides in step. The FEATURESETID column and the TBL_FEATURESET reference
' share state, and once the reference is loaded or assigned the key can only change through the
' reference.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
''' <summary>
''' Each Column attribute names a private field as Storage, so LINQ to SQL writes that field
''' directly when it loads rows and the setters' notifications and checks do not run during
''' materialization.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYSENTITY")>  _
Public Class TBL_SYSENTITY
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance with an empty property name is reused for every changing notification,
    ''' so no allocation is made per change, but listeners cannot tell from it which property is
    ''' about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _ENTITYID As System.Guid
    
    Private _NAME As String
    
    Private _DISPLAYNAME As String
    
    Private _DESCRIPTION As String
    
    Private _ISALLOWHISTORYEDIT As Boolean
    
    Private _ISENABLEDUPCHK As Boolean
    
    Private _CREATEUSERID As System.Guid
    
    Private _CREATEDATE As Date
    
    Private _FEATURESETID As System.Guid
    
    Private _ISCUSTOM As Boolean
    
    Private _TYPENUM As Byte
    
    Private _ISDEFINEFIELD As Boolean
    
    Private _ISDISPLAYED As Boolean
    
    ''' <summary>
    ''' Child collections are created in the constructor and never replaced; the public setters only
    ''' refill them through Assign.
    ''' </summary>
    Private _CTL_ABL_CONNECTOR_ENTITYSCHEMA As EntitySet(Of CTL_ABL_CONNECTOR_ENTITYSCHEMA)
    
    Private _CTL_ABL_DEPENDENT As EntitySet(Of CTL_ABL_DEPENDENT)
    
    Private _CTL_ABL_LINK As EntitySet(Of CTL_ABL_LINK)
    
    Private _TBL_IMPORT_HISTORYITEM As EntitySet(Of TBL_IMPORT_HISTORYITEM)
    
    ''' <summary>
    ''' Holds the single parent feature set; its HasLoadedOrAssignedValue flag decides whether
    ''' FEATURESETID may be set directly.
    ''' </summary>
    Private _TBL_FEATURESET As EntityRef(Of TBL_FEATURESET)
    
    Private _TBL_SYSENTITY_SYSTABLE As EntitySet(Of TBL_SYSENTITY_SYSTABLE)
    
    Private _TBL_SYSTABLEDOMAIN As EntitySet(Of TBL_SYSTABLEDOMAIN)
    
    Private _TBL_USER_DEFAULT_ACL As EntitySet(Of TBL_USER_DEFAULT_ACL)
    
    Private _TBL_WORKFLOWDEF As EntitySet(Of TBL_WORKFLOWDEF)
    
    ''' <summary>
    ''' Each EntitySet is built with this entity's attach and detach methods, so adding or removing
    ''' a child updates the child's back reference. The EntityRef starts empty, so FEATURESETID
    ''' stays directly settable until the reference is loaded or assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me._CTL_ABL_CONNECTOR_ENTITYSCHEMA = New EntitySet(Of CTL_ABL_CONNECTOR_ENTITYSCHEMA)(AddressOf Me.attach_CTL_ABL_CONNECTOR_ENTITYSCHEMA, AddressOf Me.detach_CTL_ABL_CONNECTOR_ENTITYSCHEMA)
        Me._CTL_ABL_DEPENDENT = New EntitySet(Of CTL_ABL_DEPENDENT)(AddressOf Me.attach_CTL_ABL_DEPENDENT, AddressOf Me.detach_CTL_ABL_DEPENDENT)
        Me._CTL_ABL_LINK = New EntitySet(Of CTL_ABL_LINK)(AddressOf Me.attach_CTL_ABL_LINK, AddressOf Me.detach_CTL_ABL_LINK)
        Me._TBL_IMPORT_HISTORYITEM = New EntitySet(Of TBL_IMPORT_HISTORYITEM)(AddressOf Me.attach_TBL_IMPORT_HISTORYITEM, AddressOf Me.detach_TBL_IMPORT_HISTORYITEM)
        Me._TBL_FEATURESET = New EntityRef(Of TBL_FEATURESET)
        Me._TBL_SYSENTITY_SYSTABLE = New EntitySet(Of TBL_SYSENTITY_SYSTABLE)(AddressOf Me.attach_TBL_SYSENTITY_SYSTABLE, AddressOf Me.detach_TBL_SYSENTITY_SYSTABLE)
        Me._TBL_SYSTABLEDOMAIN = New EntitySet(Of TBL_SYSTABLEDOMAIN)(AddressOf Me.attach_TBL_SYSTABLEDOMAIN, AddressOf Me.detach_TBL_SYSTABLEDOMAIN)
        Me._TBL_USER_DEFAULT_ACL = New EntitySet(Of TBL_USER_DEFAULT_ACL)(AddressOf Me.attach_TBL_USER_DEFAULT_ACL, AddressOf Me.detach_TBL_USER_DEFAULT_ACL)
        Me._TBL_WORKFLOWDEF = New EntitySet(Of TBL_WORKFLOWDEF)(AddressOf Me.attach_TBL_WORKFLOWDEF, AddressOf Me.detach_TBL_WORKFLOWDEF)
    End Sub
    
    ''' <summary>
    ''' Primary key of the row; the setter follows the same compare, notify, store, notify pattern
    ''' as the other scalar properties.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property ENTITYID() As System.Guid
        Get
            Return Me._ENTITYID
        End Get
        Set
            ' Assigning the value already held is a no-op and raises neither event, so repeated
            ' sets do not mark the entity as changed.
            If ((Me._ENTITYID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ENTITYID = value
                Me.SendPropertyChanged("ENTITYID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Besides being a column, NAME is the key on this side of the TBL_WORKFLOWDEF association. The
    ''' setter does not enforce the 64-character limit or the non-null rule; those surface only when
    ''' the database rejects the value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side: Nothing against Nothing
            ' counts as equal and raises no events, while Nothing against an empty string counts
            ' as a change.
            If (String.Equals(Me._NAME, value) = false) Then
                Me.SendPropertyChanging
                Me._NAME = value
                Me.SendPropertyChanged("NAME")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISPLAYNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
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
    ''' DESCRIPTION is the only string column here without NOT NULL, so Nothing is a valid stored
    ''' value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(512)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISALLOWHISTORYEDIT", DbType:="Bit NOT NULL")>  _
    Public Property ISALLOWHISTORYEDIT() As Boolean
        Get
            Return Me._ISALLOWHISTORYEDIT
        End Get
        Set
            If ((Me._ISALLOWHISTORYEDIT = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISALLOWHISTORYEDIT = value
                Me.SendPropertyChanged("ISALLOWHISTORYEDIT")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISENABLEDUPCHK", DbType:="Bit NOT NULL")>  _
    Public Property ISENABLEDUPCHK() As Boolean
        Get
            Return Me._ISENABLEDUPCHK
        End Get
        Set
            If ((Me._ISENABLEDUPCHK = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISENABLEDUPCHK = value
                Me.SendPropertyChanged("ISENABLEDUPCHK")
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
            ' Date equality compares the tick values, so two dates at the same instant with
            ' different Kind settings count as equal and raise no events.
            If ((Me._CREATEDATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CREATEDATE = value
                Me.SendPropertyChanged("CREATEDATE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Foreign key column to TBL_FEATURESET. It is kept in step with the TBL_FEATURESET reference
    ''' below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FEATURESETID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property FEATURESETID() As System.Guid
        Get
            Return Me._FEATURESETID
        End Get
        Set
            If ((Me._FEATURESETID = value)  _
                        = false) Then
                ' After the reference is loaded or assigned, changing the key alone would leave it
                ' pointing at a different row than the referenced object, so the setter throws
                ' before raising any event. Setting the value already held still passes, because
                ' this check sits inside the inequality test.
                If Me._TBL_FEATURESET.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._FEATURESETID = value
                Me.SendPropertyChanged("FEATURESETID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISCUSTOM", DbType:="Bit NOT NULL")>  _
    Public Property ISCUSTOM() As Boolean
        Get
            Return Me._ISCUSTOM
        End Get
        Set
            If ((Me._ISCUSTOM = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISCUSTOM = value
                Me.SendPropertyChanged("ISCUSTOM")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TYPENUM is a Byte, matching TinyInt's range of 0 to 255, so values outside that range fail
    ''' when converted to Byte, before the setter runs.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt NOT NULL")>  _
    Public Property TYPENUM() As Byte
        Get
            Return Me._TYPENUM
        End Get
        Set
            If ((Me._TYPENUM = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._TYPENUM = value
                Me.SendPropertyChanged("TYPENUM")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISDEFINEFIELD", DbType:="Bit NOT NULL")>  _
    Public Property ISDEFINEFIELD() As Boolean
        Get
            Return Me._ISDEFINEFIELD
        End Get
        Set
            If ((Me._ISDEFINEFIELD = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISDEFINEFIELD = value
                Me.SendPropertyChanged("ISDEFINEFIELD")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISDISPLAYED", DbType:="Bit NOT NULL")>  _
    Public Property ISDISPLAYED() As Boolean
        Get
            Return Me._ISDISPLAYED
        End Get
        Set
            If ((Me._ISDISPLAYED = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISDISPLAYED = value
                Me.SendPropertyChanged("ISDISPLAYED")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Children whose ENTITYID matches this ENTITYID. The DeleteRule values recorded on these
    ''' associations differ: CASCADE here, NO ACTION on the next three.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_CONNECTOR_ENTITYSCHEMA_ENTITYID_FK", Storage:="_CTL_ABL_CONNECTOR_ENTITYSCHEMA", ThisKey:="ENTITYID", OtherKey:="ENTITYID", DeleteRule:="CASCADE")>  _
    Public Property CTL_ABL_CONNECTOR_ENTITYSCHEMA() As EntitySet(Of CTL_ABL_CONNECTOR_ENTITYSCHEMA)
        Get
            Return Me._CTL_ABL_CONNECTOR_ENTITYSCHEMA
        End Get
        Set
            ' Assign refills the existing set instead of replacing it, so the attach and detach
            ' callbacks wired in the constructor stay in place for the new items.
            Me._CTL_ABL_CONNECTOR_ENTITYSCHEMA.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' Joins this ENTITYID to the child's ACT_ENTITYID column rather than to a column named
    ''' ENTITYID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_DEPENDENT_ACT_ENTITYID_FK", Storage:="_CTL_ABL_DEPENDENT", ThisKey:="ENTITYID", OtherKey:="ACT_ENTITYID", DeleteRule:="NO ACTION")>  _
    Public Property CTL_ABL_DEPENDENT() As EntitySet(Of CTL_ABL_DEPENDENT)
        Get
            Return Me._CTL_ABL_DEPENDENT
        End Get
        Set
            Me._CTL_ABL_DEPENDENT.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_LINK_ACT_ENTITYID_FK", Storage:="_CTL_ABL_LINK", ThisKey:="ENTITYID", OtherKey:="ACT_ENTITYID", DeleteRule:="NO ACTION")>  _
    Public Property CTL_ABL_LINK() As EntitySet(Of CTL_ABL_LINK)
        Get
            Return Me._CTL_ABL_LINK
        End Get
        Set
            Me._CTL_ABL_LINK.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="IMPORT_HISTORYITEM_ENTITYID_FK", Storage:="_TBL_IMPORT_HISTORYITEM", ThisKey:="ENTITYID", OtherKey:="ENTITYID", DeleteRule:="NO ACTION")>  _
    Public Property TBL_IMPORT_HISTORYITEM() As EntitySet(Of TBL_IMPORT_HISTORYITEM)
        Get
            Return Me._TBL_IMPORT_HISTORYITEM
        End Get
        Set
            Me._TBL_IMPORT_HISTORYITEM.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' IsForeignKey marks this side as the holder of the key: FEATURESETID here points to
    ''' FEATURESETID in TBL_FEATURESET.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSENTITY_FEATURESETID_FK", Storage:="_TBL_FEATURESET", ThisKey:="FEATURESETID", OtherKey:="FEATURESETID", IsForeignKey:=true)>  _
    Public Property TBL_FEATURESET() As TBL_FEATURESET
        Get
            Return Me._TBL_FEATURESET.Entity
        End Get
        Set
            Dim previousValue As TBL_FEATURESET = Me._TBL_FEATURESET.Entity
            ' The second test lets the setter run when the reference has never been loaded or
            ' assigned, even if the value equals the current Nothing. For example, assigning
            ' Nothing to a fresh object still marks the reference as assigned and resets
            ' FEATURESETID.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_FEATURESET.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' The reference is cleared before removing this entity from the old parent's
                    ' collection. If that removal calls back into this setter with Nothing, the
                    ' values then match and the call returns without repeating work.
                    Me._TBL_FEATURESET.Entity = Nothing
                    previousValue.TBL_SYSENTITY.Remove(Me)
                End If
                ' The new parent is stored before this entity is added to its collection, so a
                ' callback that sets the reference back to this same parent finds it unchanged.
                Me._TBL_FEATURESET.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_SYSENTITY.Add(Me)
                    ' Writes the field directly, bypassing the FEATURESETID setter, whose guard
                    ' would throw now that the reference is assigned.
                    Me._FEATURESETID = value.FEATURESETID
                Else
                    ' Clearing the parent resets the key to the Guid default value, even though
                    ' the column is declared NOT NULL.
                    Me._FEATURESETID = Nothing
                End If
                ' Only TBL_FEATURESET is reported as changed, even though FEATURESETID changed
                ' too.
                Me.SendPropertyChanged("TBL_FEATURESET")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSENTITY_SYSTABLE_ENTITYID_FK", Storage:="_TBL_SYSENTITY_SYSTABLE", ThisKey:="ENTITYID", OtherKey:="ENTITYID", DeleteRule:="CASCADE")>  _
    Public Property TBL_SYSENTITY_SYSTABLE() As EntitySet(Of TBL_SYSENTITY_SYSTABLE)
        Get
            Return Me._TBL_SYSENTITY_SYSTABLE
        End Get
        Set
            Me._TBL_SYSENTITY_SYSTABLE.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' The DeleteRule recorded on this association is SET NULL, unlike the CASCADE and NO ACTION
    ''' rules on the other child associations.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSTABLEDOMAIN_ENTITYID_FK", Storage:="_TBL_SYSTABLEDOMAIN", ThisKey:="ENTITYID", OtherKey:="ENTITYID", DeleteRule:="SET NULL")>  _
    Public Property TBL_SYSTABLEDOMAIN() As EntitySet(Of TBL_SYSTABLEDOMAIN)
        Get
            Return Me._TBL_SYSTABLEDOMAIN
        End Get
        Set
            Me._TBL_SYSTABLEDOMAIN.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="USER_DEFAULT_ACL_ENTITYID_FK", Storage:="_TBL_USER_DEFAULT_ACL", ThisKey:="ENTITYID", OtherKey:="ENTITYID", DeleteRule:="CASCADE")>  _
    Public Property TBL_USER_DEFAULT_ACL() As EntitySet(Of TBL_USER_DEFAULT_ACL)
        Get
            Return Me._TBL_USER_DEFAULT_ACL
        End Get
        Set
            Me._TBL_USER_DEFAULT_ACL.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the other child associations, this one matches on NAME against ENTITYNAME, so
    ''' changing NAME changes which workflow rows belong to this entity.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="WORKFLOWDEF_ENTITYNAME_FK", Storage:="_TBL_WORKFLOWDEF", ThisKey:="NAME", OtherKey:="ENTITYNAME", DeleteRule:="CASCADE")>  _
    Public Property TBL_WORKFLOWDEF() As EntitySet(Of TBL_WORKFLOWDEF)
        Get
            Return Me._TBL_WORKFLOWDEF
        End Get
        Set
            Me._TBL_WORKFLOWDEF.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The event's hidden backing field is tested so that no call is made when nothing is
    ''' subscribed. It is Overridable, so a subclass can intercept every changing notification.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, TBL_SYSENTITY.emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the changing notification, this builds fresh event arguments that carry the
    ''' property's name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Called by the EntitySet when a child is added: it announces a change on this entity, then
    ''' points the child's TBL_SYSENTITY at this entity so the child's own reference and key follow.
    ''' </summary>
    Private Sub attach_CTL_ABL_CONNECTOR_ENTITYSCHEMA(ByVal entity As CTL_ABL_CONNECTOR_ENTITYSCHEMA)
        Me.SendPropertyChanging
        entity.TBL_SYSENTITY = Me
    End Sub
    
    ''' <summary>
    ''' Called by the EntitySet when a child is removed: it announces a change on this entity, then
    ''' clears the child's TBL_SYSENTITY reference.
    ''' </summary>
    Private Sub detach_CTL_ABL_CONNECTOR_ENTITYSCHEMA(ByVal entity As CTL_ABL_CONNECTOR_ENTITYSCHEMA)
        Me.SendPropertyChanging
        entity.TBL_SYSENTITY = Nothing
    End Sub
    
    ''' <summary>
    ''' The same attach pattern; here the child's link is keyed by its ACT_ENTITYID column.
    ''' </summary>
    Private Sub attach_CTL_ABL_DEPENDENT(ByVal entity As CTL_ABL_DEPENDENT)
        Me.SendPropertyChanging
        entity.TBL_SYSENTITY = Me
    End Sub
    
    ''' <summary>
    ''' Detaching clears the child's reference; the association's DeleteRule is NO ACTION.
    ''' </summary>
    Private Sub detach_CTL_ABL_DEPENDENT(ByVal entity As CTL_ABL_DEPENDENT)
        Me.SendPropertyChanging
        entity.TBL_SYSENTITY = Nothing
    End Sub
    
    ''' <summary>
    ''' The same attach pattern for the link children, also keyed by ACT_ENTITYID.
    ''' </summary>
    Private Sub attach_CTL_ABL_LINK(ByVal entity As CTL_ABL_LINK)
        Me.SendPropertyChanging
        entity.TBL_SYSENTITY = Me
    End Sub
    
    Private Sub detach_CTL_ABL_LINK(ByVal entity As CTL_ABL_LINK)
        Me.SendPropertyChanging
        entity.TBL_SYSENTITY = Nothing
    End Sub
    
    ''' <summary>
    ''' The same attach pattern for import history items, keyed by ENTITYID.
    ''' </summary>
    Private Sub attach_TBL_IMPORT_HISTORYITEM(ByVal entity As TBL_IMPORT_HISTORYITEM)
        Me.SendPropertyChanging
        entity.TBL_SYSENTITY = Me
    End Sub
    
    Private Sub detach_TBL_IMPORT_HISTORYITEM(ByVal entity As TBL_IMPORT_HISTORYITEM)
        Me.SendPropertyChanging
        entity.TBL_SYSENTITY = Nothing
    End Sub
    
    ''' <summary>
    ''' The same attach pattern for the cascade-linked TBL_SYSENTITY_SYSTABLE children.
    ''' </summary>
    Private Sub attach_TBL_SYSENTITY_SYSTABLE(ByVal entity As TBL_SYSENTITY_SYSTABLE)
        Me.SendPropertyChanging
        entity.TBL_SYSENTITY = Me
    End Sub
    
    Private Sub detach_TBL_SYSENTITY_SYSTABLE(ByVal entity As TBL_SYSENTITY_SYSTABLE)
        Me.SendPropertyChanging
        entity.TBL_SYSENTITY = Nothing
    End Sub
    
    ''' <summary>
    ''' The same attach pattern for domain children.
    ''' </summary>
    Private Sub attach_TBL_SYSTABLEDOMAIN(ByVal entity As TBL_SYSTABLEDOMAIN)
        Me.SendPropertyChanging
        entity.TBL_SYSENTITY = Me
    End Sub
    
    Private Sub detach_TBL_SYSTABLEDOMAIN(ByVal entity As TBL_SYSTABLEDOMAIN)
        Me.SendPropertyChanging
        entity.TBL_SYSENTITY = Nothing
    End Sub
    
    ''' <summary>
    ''' The same attach pattern for default ACL children.
    ''' </summary>
    Private Sub attach_TBL_USER_DEFAULT_ACL(ByVal entity As TBL_USER_DEFAULT_ACL)
        Me.SendPropertyChanging
        entity.TBL_SYSENTITY = Me
    End Sub
    
    Private Sub detach_TBL_USER_DEFAULT_ACL(ByVal entity As TBL_USER_DEFAULT_ACL)
        Me.SendPropertyChanging
        entity.TBL_SYSENTITY = Nothing
    End Sub
    
    ''' <summary>
    ''' The same attach pattern, but this association matches this entity's NAME with the child's
    ''' ENTITYNAME.
    ''' </summary>
    Private Sub attach_TBL_WORKFLOWDEF(ByVal entity As TBL_WORKFLOWDEF)
        Me.SendPropertyChanging
        entity.TBL_SYSENTITY = Me
    End Sub
    
    ''' <summary>
    ''' Detaching clears the child's reference to this entity, so it no longer belongs to this
    ''' entity's workflow collection.
    ''' </summary>
    Private Sub detach_TBL_WORKFLOWDEF(ByVal entity As TBL_WORKFLOWDEF)
        Me.SendPropertyChanging
        entity.TBL_SYSENTITY = Nothing
    End Sub
End Class
