''' <summary>
''' Maps three SQL Server tables to LINQ to SQL entity classes: two queue tables that share one row
''' layout, and a link table that pairs an activity with a user. Each class keeps its column values
''' in private fields. Every property setter runs the same sequence: skip if the value is unchanged,
''' raise PropertyChanging, write the field, then raise PropertyChanged, so a DataContext's change
''' tracker sees each edit. Each foreign key is held twice, as a raw Guid column and as an
''' EntityRef, and the association setters keep the two in step with the parent's child collection.
''' Once the reference is loaded or assigned, the raw key setter refuses changes.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_ABL_MASTERQUEUE_OUTPUT")>  _
Public Class CTL_ABL_MASTERQUEUE_OUTPUT
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One instance is shared by every object of this class and every property, so PropertyChanging
    ''' listeners never learn which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ROWID As Integer
    
    Private _ROWTIMESTAMP As Date
    
    Private _CONNECTOR_ENTITYID As System.Guid
    
    Private _RECORDTYPE As String
    
    Private _ENTITYID As String
    
    Private _STATUS As String
    
    Private _ACTIONCODE As String
    
    Private _TRANSACTIONXMLDATA As String
    
    ''' <summary>
    ''' Holds the parent connector entity behind the association property; it stays the default
    ''' EntityRef until the association is loaded or assigned.
    ''' </summary>
    Private _CTL_ABL_CONNECTOR_ENTITY As Global.System.Data.Linq.EntityRef(Of CTL_ABL_CONNECTOR_ENTITY)
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Sub New()
        MyBase.New
        ' EntityRef is a structure, so this resets it to its default, which has no loaded or
        ' assigned value; that state lets CONNECTOR_ENTITYID be set freely until the association
        ' is touched.
        Me._CTL_ABL_CONNECTOR_ENTITY = CType(Nothing,Global.System.Data.Linq.EntityRef(Of CTL_ABL_CONNECTOR_ENTITY))
    End Sub
    
    ''' <summary>
    ''' An identity column: the database supplies the value on insert, and AutoSync.OnInsert copies
    ''' it back into this field once the insert completes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property ROWID() As Integer
        Get
            Return Me._ROWID
        End Get
        Set
            ' Assigning the current value does nothing; setting ROWID to 5 when it is already 5
            ' raises no events and marks nothing as changed.
            If ((Me._ROWID = value)  _
                        = false) Then
                ' Raised before the field is written so a tracker listening to PropertyChanging
                ' sees the entity while it still holds the old value.
                Me.SendPropertyChanging
                Me._ROWID = value
                Me.SendPropertyChanged("ROWID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Not generated by the database and NOT NULL, so the caller must set it before insert; the
    ''' default Date value lies below the SQL datetime range.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWTIMESTAMP", DbType:="DateTime NOT NULL")>  _
    Public Property ROWTIMESTAMP() As Date
        Get
            Return Me._ROWTIMESTAMP
        End Get
        Set
            If ((Me._ROWTIMESTAMP = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ROWTIMESTAMP = value
                Me.SendPropertyChanged("ROWTIMESTAMP")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Raw foreign key to the connector entity; it is also written directly by the
    ''' CTL_ABL_CONNECTOR_ENTITY setter, which bypasses this check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTOR_ENTITYID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property CONNECTOR_ENTITYID() As System.Guid
        Get
            Return Me._CONNECTOR_ENTITYID
        End Get
        Set
            If ((Me._CONNECTOR_ENTITYID = value)  _
                        = false) Then
                ' Once the association holds an entity, changing only the key would leave the two
                ' disagreeing, so the key must be changed through CTL_ABL_CONNECTOR_ENTITY
                ' instead.
                If Me._CTL_ABL_CONNECTOR_ENTITY.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._CONNECTOR_ENTITYID = value
                Me.SendPropertyChanged("CONNECTOR_ENTITYID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORDTYPE", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
    Public Property RECORDTYPE() As String
        Get
            Return Me._RECORDTYPE
        End Get
        Set
            ' String.Equals is ordinal and case-sensitive: "ab" to "AB" counts as a change, while
            ' Nothing to Nothing does not.
            If (String.Equals(Me._RECORDTYPE, value) = false) Then
                Me.SendPropertyChanging
                Me._RECORDTYPE = value
                Me.SendPropertyChanged("RECORDTYPE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYID", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
    Public Property ENTITYID() As String
        Get
            Return Me._ENTITYID
        End Get
        Set
            If (String.Equals(Me._ENTITYID, value) = false) Then
                Me.SendPropertyChanging
                Me._ENTITYID = value
                Me.SendPropertyChanged("ENTITYID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Char(1) is fixed width; the setter does no length or padding check, so any size limit
    ''' applies only when the row reaches the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUS", DbType:="Char(1) NOT NULL", CanBeNull:=false)>  _
    Public Property [STATUS]() As String
        Get
            Return Me._STATUS
        End Get
        Set
            If (String.Equals(Me._STATUS, value) = false) Then
                Me.SendPropertyChanging
                Me._STATUS = value
                Me.SendPropertyChanged("STATUS")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Char(2) is fixed length: SQL Server pads a one-character value with a trailing space, so a
    ''' value read back may differ from the one written.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONCODE", DbType:="Char(2) NOT NULL", CanBeNull:=false)>  _
    Public Property ACTIONCODE() As String
        Get
            Return Me._ACTIONCODE
        End Get
        Set
            If (String.Equals(Me._ACTIONCODE, value) = false) Then
                Me.SendPropertyChanging
                Me._ACTIONCODE = value
                Me.SendPropertyChanged("ACTIONCODE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' UpdateCheck.Never leaves this large column out of the optimistic-concurrency WHERE clause on
    ''' updates; with no CanBeNull, the mapping accepts Nothing here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRANSACTIONXMLDATA", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property TRANSACTIONXMLDATA() As String
        Get
            Return Me._TRANSACTIONXMLDATA
        End Get
        Set
            If (String.Equals(Me._TRANSACTIONXMLDATA, value) = false) Then
                Me.SendPropertyChanging
                Me._TRANSACTIONXMLDATA = value
                Me.SendPropertyChanged("TRANSACTIONXMLDATA")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_MASTERQUEUE_OUTPUT_CONNECTOR_ENTITYID_FK", Storage:="_CTL_ABL_CONNECTOR_ENTITY", ThisKey:="CONNECTOR_ENTITYID", OtherKey:="CONNECTOR_ENTITYID", IsForeignKey:=true)>  _
    Public Property CTL_ABL_CONNECTOR_ENTITY() As CTL_ABL_CONNECTOR_ENTITY
        Get
            ' Reading Entity on an unloaded deferred reference makes LINQ to SQL load the parent
            ' row at this point.
            Return Me._CTL_ABL_CONNECTOR_ENTITY.Entity
        End Get
        Set
            ' Read before anything changes, so the old parent can be detached from its child
            ' collection below.
            Dim previousValue As CTL_ABL_CONNECTOR_ENTITY = Me._CTL_ABL_CONNECTOR_ENTITY.Entity
            ' Runs for a real change, and also when the reference was never loaded or assigned, so
            ' even assigning Nothing to a fresh row marks the association as assigned.
            If ((Object.Equals(previousValue, value)  _
                            = false)  _
                        OrElse (Me._CTL_ABL_CONNECTOR_ENTITY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' The reference is cleared before Remove(Me), so during the removal this row no
                ' longer points at the old parent.
                If (Not (previousValue) Is Nothing) Then
                    Me._CTL_ABL_CONNECTOR_ENTITY.Entity = Nothing
                    previousValue.CTL_ABL_MASTERQUEUE_OUTPUT.Remove(Me)
                End If
                Me._CTL_ABL_CONNECTOR_ENTITY.Entity = value
                If (Not (value) Is Nothing) Then
                    ' If A held this row and B is assigned, A's collection loses it here and B's
                    ' gains it, and the key below becomes B's CONNECTOR_ENTITYID.
                    value.CTL_ABL_MASTERQUEUE_OUTPUT.Add(Me)
                    ' Writes the field, not the property: the property setter would throw, because
                    ' the reference now has an assigned value.
                    Me._CONNECTOR_ENTITYID = value.CONNECTOR_ENTITYID
                Else
                    ' Detaching resets the key to the default Guid; the row cannot be saved
                    ' against a real parent until another entity is assigned.
                    Me._CONNECTOR_ENTITYID = CType(Nothing,System.Guid)
                End If
                ' Only the association name is reported; the key change just made raises no
                ' CONNECTOR_ENTITYID notification.
                Me.SendPropertyChanged("CTL_ABL_CONNECTOR_ENTITY")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Fires only when something has subscribed, passing the shared args object, so listeners get
    ''' no property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the changing event, builds new args carrying the property name on each call.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Same columns and association logic as CTL_ABL_MASTERQUEUE_OUTPUT, except the transaction data is
''' a nullable typed XML column held as an XElement.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_ABL_MASTERQUEUE_PREFILTER")>  _
Public Class CTL_ABL_MASTERQUEUE_PREFILTER
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ROWID As Integer
    
    Private _ROWTIMESTAMP As Date
    
    Private _CONNECTOR_ENTITYID As System.Guid
    
    Private _RECORDTYPE As String
    
    Private _ENTITYID As String
    
    Private _STATUS As String
    
    Private _ACTIONCODE As String
    
    ''' <summary>
    ''' Stored as an XElement rather than text, matching the Xml database type on TRANSACTIONXMLDATA
    ''' below.
    ''' </summary>
    Private _TRANSACTIONXMLDATA As System.Xml.Linq.XElement
    
    Private _CTL_ABL_CONNECTOR_ENTITY As Global.System.Data.Linq.EntityRef(Of CTL_ABL_CONNECTOR_ENTITY)
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Sub New()
        MyBase.New
        ' Default EntityRef with no value loaded or assigned, so CONNECTOR_ENTITYID is writable
        ' until the association is used.
        Me._CTL_ABL_CONNECTOR_ENTITY = CType(Nothing,Global.System.Data.Linq.EntityRef(Of CTL_ABL_CONNECTOR_ENTITY))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property ROWID() As Integer
        Get
            Return Me._ROWID
        End Get
        Set
            If ((Me._ROWID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ROWID = value
                Me.SendPropertyChanged("ROWID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWTIMESTAMP", DbType:="DateTime NOT NULL")>  _
    Public Property ROWTIMESTAMP() As Date
        Get
            Return Me._ROWTIMESTAMP
        End Get
        Set
            If ((Me._ROWTIMESTAMP = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ROWTIMESTAMP = value
                Me.SendPropertyChanged("ROWTIMESTAMP")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTOR_ENTITYID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property CONNECTOR_ENTITYID() As System.Guid
        Get
            Return Me._CONNECTOR_ENTITYID
        End Get
        Set
            If ((Me._CONNECTOR_ENTITYID = value)  _
                        = false) Then
                ' Once the association is loaded or assigned, the key can change only by assigning
                ' a new entity through CTL_ABL_CONNECTOR_ENTITY.
                If Me._CTL_ABL_CONNECTOR_ENTITY.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._CONNECTOR_ENTITYID = value
                Me.SendPropertyChanged("CONNECTOR_ENTITYID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORDTYPE", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
    Public Property RECORDTYPE() As String
        Get
            Return Me._RECORDTYPE
        End Get
        Set
            If (String.Equals(Me._RECORDTYPE, value) = false) Then
                Me.SendPropertyChanging
                Me._RECORDTYPE = value
                Me.SendPropertyChanged("RECORDTYPE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYID", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
    Public Property ENTITYID() As String
        Get
            Return Me._ENTITYID
        End Get
        Set
            If (String.Equals(Me._ENTITYID, value) = false) Then
                Me.SendPropertyChanging
                Me._ENTITYID = value
                Me.SendPropertyChanged("ENTITYID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUS", DbType:="Char(1) NOT NULL", CanBeNull:=false)>  _
    Public Property [STATUS]() As String
        Get
            Return Me._STATUS
        End Get
        Set
            If (String.Equals(Me._STATUS, value) = false) Then
                Me.SendPropertyChanging
                Me._STATUS = value
                Me.SendPropertyChanged("STATUS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONCODE", DbType:="Char(2) NOT NULL", CanBeNull:=false)>  _
    Public Property ACTIONCODE() As String
        Get
            Return Me._ACTIONCODE
        End Get
        Set
            If (String.Equals(Me._ACTIONCODE, value) = false) Then
                Me.SendPropertyChanging
                Me._ACTIONCODE = value
                Me.SendPropertyChanged("ACTIONCODE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Xml column that allows null; left out of update concurrency checks like the text column on
    ''' the output table.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRANSACTIONXMLDATA", DbType:="Xml", CanBeNull:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property TRANSACTIONXMLDATA() As System.Xml.Linq.XElement
        Get
            Return Me._TRANSACTIONXMLDATA
        End Get
        Set
            ' XElement does not override Equals, so this compares references: assigning a separate
            ' element with identical content still counts as a change and raises both events.
            If (Object.Equals(Me._TRANSACTIONXMLDATA, value) = false) Then
                Me.SendPropertyChanging
                Me._TRANSACTIONXMLDATA = value
                Me.SendPropertyChanged("TRANSACTIONXMLDATA")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_MASTERQUEUE_PREFILTER_CONNECTOR_ENTITYID_FK", Storage:="_CTL_ABL_CONNECTOR_ENTITY", ThisKey:="CONNECTOR_ENTITYID", OtherKey:="CONNECTOR_ENTITYID", IsForeignKey:=true)>  _
    Public Property CTL_ABL_CONNECTOR_ENTITY() As CTL_ABL_CONNECTOR_ENTITY
        Get
            Return Me._CTL_ABL_CONNECTOR_ENTITY.Entity
        End Get
        Set
            ' May trigger a deferred load of the parent before it is compared with the new value.
            Dim previousValue As CTL_ABL_CONNECTOR_ENTITY = Me._CTL_ABL_CONNECTOR_ENTITY.Entity
            If ((Object.Equals(previousValue, value)  _
                            = false)  _
                        OrElse (Me._CTL_ABL_CONNECTOR_ENTITY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' Cleared first, so the old parent's Remove sees this row already detached.
                    Me._CTL_ABL_CONNECTOR_ENTITY.Entity = Nothing
                    previousValue.CTL_ABL_MASTERQUEUE_PREFILTER.Remove(Me)
                End If
                Me._CTL_ABL_CONNECTOR_ENTITY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTL_ABL_MASTERQUEUE_PREFILTER.Add(Me)
                    ' Direct field write keeps the raw key equal to the new parent's key without
                    ' tripping the guard in CONNECTOR_ENTITYID.
                    Me._CONNECTOR_ENTITYID = value.CONNECTOR_ENTITYID
                Else
                    Me._CONNECTOR_ENTITYID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("CTL_ABL_CONNECTOR_ENTITY")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Raises PropertyChanging with the shared, nameless args whenever a handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Raises PropertyChanged with the property name passed in by the setter.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Link table whose composite primary key is two Guids, each also a foreign key, one to an activity
''' and one to a user through its USERID.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_ABL_SCHEDULEDFOR")>  _
Public Class CTL_ABL_SCHEDULEDFOR
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ABL_ACTIVITYID As System.Guid
    
    Private _SCHEDULEDFORID As System.Guid
    
    Private _CTL_ABL_ACTIVITY As Global.System.Data.Linq.EntityRef(Of CTL_ABL_ACTIVITY)
    
    ''' <summary>
    ''' Reference to the user side of the pair; the user's own key is named USERID, not
    ''' SCHEDULEDFORID.
    ''' </summary>
    Private _TBL_USER As Global.System.Data.Linq.EntityRef(Of TBL_USER)
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Sub New()
        MyBase.New
        Me._CTL_ABL_ACTIVITY = CType(Nothing,Global.System.Data.Linq.EntityRef(Of CTL_ABL_ACTIVITY))
        ' Both references start with no value loaded or assigned, so both key columns can be set
        ' directly on a new row.
        Me._TBL_USER = CType(Nothing,Global.System.Data.Linq.EntityRef(Of TBL_USER))
    End Sub
    
    ''' <summary>
    ''' One half of the composite key; a row is identified only by this value together with
    ''' SCHEDULEDFORID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ABL_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property ABL_ACTIVITYID() As System.Guid
        Get
            Return Me._ABL_ACTIVITYID
        End Get
        Set
            If ((Me._ABL_ACTIVITYID = value)  _
                        = false) Then
                ' Blocks changing the activity key after CTL_ABL_ACTIVITY has been loaded or
                ' assigned; reassign the association to move the row instead.
                If Me._CTL_ABL_ACTIVITY.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._ABL_ACTIVITYID = value
                Me.SendPropertyChanged("ABL_ACTIVITYID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Second half of the composite key; its value is taken from the assigned user's USERID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SCHEDULEDFORID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property SCHEDULEDFORID() As System.Guid
        Get
            Return Me._SCHEDULEDFORID
        End Get
        Set
            If ((Me._SCHEDULEDFORID = value)  _
                        = false) Then
                ' Guarded by the user reference, not the activity one, because each key column
                ' belongs to its own association.
                If Me._TBL_USER.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._SCHEDULEDFORID = value
                Me.SendPropertyChanged("SCHEDULEDFORID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DeleteOnNull means setting this association to Nothing makes LINQ to SQL delete this link
    ''' row on SubmitChanges, since the row cannot exist without its activity.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_SCHEDULEDFOR_ABL_ACTIVITYID_FK", Storage:="_CTL_ABL_ACTIVITY", ThisKey:="ABL_ACTIVITYID", OtherKey:="ABL_ACTIVITYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property CTL_ABL_ACTIVITY() As CTL_ABL_ACTIVITY
        Get
            Return Me._CTL_ABL_ACTIVITY.Entity
        End Get
        Set
            Dim previousValue As CTL_ABL_ACTIVITY = Me._CTL_ABL_ACTIVITY.Entity
            ' The OrElse branch also runs on the first assignment, even of the same value, so the
            ' reference becomes assigned and the key guard applies afterwards.
            If ((Object.Equals(previousValue, value)  _
                            = false)  _
                        OrElse (Me._CTL_ABL_ACTIVITY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._CTL_ABL_ACTIVITY.Entity = Nothing
                    ' Detaches this row from the old activity's child collection after clearing
                    ' the reference to it.
                    previousValue.CTL_ABL_SCHEDULEDFOR.Remove(Me)
                End If
                Me._CTL_ABL_ACTIVITY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTL_ABL_SCHEDULEDFOR.Add(Me)
                    ' Copies the new activity's key into the key field directly; the property
                    ' setter would throw because the reference is now assigned.
                    Me._ABL_ACTIVITYID = value.ABL_ACTIVITYID
                Else
                    Me._ABL_ACTIVITYID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("CTL_ABL_ACTIVITY")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Joins SCHEDULEDFORID to the user's USERID; with DeleteOnNull, clearing it marks the link row
    ''' for deletion just as clearing the activity does.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_SCHEDULEDFOR_SCHEDULEDFORID_FK", Storage:="_TBL_USER", ThisKey:="SCHEDULEDFORID", OtherKey:="USERID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_USER() As TBL_USER
        Get
            Return Me._TBL_USER.Entity
        End Get
        Set
            Dim previousValue As TBL_USER = Me._TBL_USER.Entity
            If ((Object.Equals(previousValue, value)  _
                            = false)  _
                        OrElse (Me._TBL_USER.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_USER.Entity = Nothing
                    ' The user type exposes its own CTL_ABL_SCHEDULEDFOR collection, which loses
                    ' this row here before the new user gains it.
                    previousValue.CTL_ABL_SCHEDULEDFOR.Remove(Me)
                End If
                Me._TBL_USER.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTL_ABL_SCHEDULEDFOR.Add(Me)
                    ' The key is copied from USERID, so assigning a user whose USERID is X sets
                    ' SCHEDULEDFORID to X without raising SCHEDULEDFORID events.
                    Me._SCHEDULEDFORID = value.USERID
                Else
                    Me._SCHEDULEDFORID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_USER")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Called by every setter before its field write; does nothing when no one listens.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Called after each field write with the name of the property that changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
