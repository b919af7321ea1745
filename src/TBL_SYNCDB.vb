''' <summary>
''' Maps one row of the dbo.TBL_SYNCDB table for LINQ to SQL, with each column held in a private
''' field and exposed through a property whose setter raises PropertyChanging before the write and
''' PropertyChanged after it, and only when the value really changes. The DataContext relies on that
''' pair of events to track edits before SubmitChanges. Two foreign-key columns, SYNCSETID and
''' TYPENUM, are mirrored by the single-entity associations TBL_SYNCSET and TBL_SYNCDBTYPE. Setting
''' either association rewrites its key field, and once an association is loaded or assigned, its
''' key setter refuses changes. Two child collections, keyed on SYNCDBGUID, use attach and detach
''' callbacks to keep each child's back-reference pointing at this row.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYNCDB")>
Public Class TBL_SYNCDB
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance serves every PropertyChanging event from every row, so its PropertyName
    ''' is empty and listeners cannot tell from the arguments which property is about to change;
    ''' only PropertyChanged carries the name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Backing field for the primary key. Every association below, except the two foreign-key
    ''' references, joins on this value.
    ''' </summary>
    Private _SYNCDBGUID As System.Guid

    Private _SERVERNAME As String

    Private _DATABASENAME As String

    Private _DATABASEID As System.Guid

    Private _SYNC_SERVER_MACHINE_NAME As String

    ''' <summary>
    ''' Nullable because the column allows NULL. HasValue False means the row stores NULL, not port
    ''' 0.
    ''' </summary>
    Private _SYNC_SERVER_PORT As System.Nullable(Of Integer)

    Private _WEB_SERVER_ADDRESS As String

    ''' <summary>
    ''' Foreign key mirrored by the TBL_SYNCSET reference. The association setter writes this field
    ''' directly, so it can change without the SYNCSETID property's PropertyChanged being raised.
    ''' </summary>
    Private _SYNCSETID As System.Nullable(Of System.Guid)

    Private _PUB_SYNCDBGUID As System.Nullable(Of System.Guid)

    Private _STATUSNUM As Byte

    Private _ISEXPIRED As Boolean

    Private _EXPIREACTION As Byte

    Private _CONFLICTRULE1 As Byte

    Private _CONFLICTRULE2 As Byte

    Private _EXPIREDAYS As Short

    Private _ISSUPPFILESYNC As Boolean

    Private _ISATTACHSYNC As Boolean

    Private _ISINCLUDEATTACH As Boolean

    Private _MAXATTACHBYTES As Integer

    Private _DEVICE_SERIALNUM As String

    ''' <summary>
    ''' Foreign key mirrored by the TBL_SYNCDBTYPE reference, and rewritten by that reference's
    ''' setter in the same way as _SYNCSETID.
    ''' </summary>
    Private _TYPENUM As Byte

    Private _ORIG_CREATEDATE As Date

    Private _CREATEUSERID As System.Guid

    Private _CREATEDATE As Date

    Private _EDITUSERID As System.Nullable(Of System.Guid)

    Private _EDITDATE As System.Nullable(Of Date)

    ''' <summary>
    ''' Child collections are EntitySets, filled on first enumeration when a DataContext loads this
    ''' row. Single parents are EntityRefs, which hold one entity or Nothing.
    ''' </summary>
    Private _CTL_ABL_CONNECTOR_ENTITY As System.Data.Linq.EntitySet(Of CTL_ABL_CONNECTOR_ENTITY)

    Private _TBL_SYNCSET As System.Data.Linq.EntityRef(Of TBL_SYNCSET)

    Private _TBL_SYNCDBTYPE As System.Data.Linq.EntityRef(Of TBL_SYNCDBTYPE)

    Private _TBL_SYNCEXTENDEDDATA As System.Data.Linq.EntitySet(Of TBL_SYNCEXTENDEDDATA)

    Public Sub New()
        MyBase.New
        ' Passing the attach and detach callbacks here means any Add or Remove on the collection,
        ' including those made by Assign, goes through this class and updates the child's
        ' back-reference.
        Me._CTL_ABL_CONNECTOR_ENTITY = New System.Data.Linq.EntitySet(Of CTL_ABL_CONNECTOR_ENTITY)(AddressOf Me.attach_CTL_ABL_CONNECTOR_ENTITY, AddressOf Me.detach_CTL_ABL_CONNECTOR_ENTITY)
        ' A default EntityRef starts with no loaded or assigned value, so the key setters below
        ' accept changes until the reference is read or assigned.
        Me._TBL_SYNCSET = New System.Data.Linq.EntityRef(Of TBL_SYNCSET)
        Me._TBL_SYNCDBTYPE = New System.Data.Linq.EntityRef(Of TBL_SYNCDBTYPE)
        Me._TBL_SYNCEXTENDEDDATA = New System.Data.Linq.EntitySet(Of TBL_SYNCEXTENDEDDATA)(AddressOf Me.attach_TBL_SYNCEXTENDEDDATA, AddressOf Me.detach_TBL_SYNCEXTENDEDDATA)
    End Sub

    ''' <summary>
    ''' Primary key column. Changing it on a row the DataContext already tracks changes the row's
    ''' identity, so it is normally set only before the row is inserted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBGUID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property SYNCDBGUID() As System.Guid
        Get
            Return Me._SYNCDBGUID
        End Get
        Set
            ' Guid equality compares the value, so assigning an identical Guid returns without
            ' raising either event and leaves the row unmodified in change tracking.
            If ((Me._SYNCDBGUID = value)  _
                        = false) Then
                ' The changing notification must come before the field write, so that a tracking
                ' DataContext can record the original value before it is overwritten.
                Me.SendPropertyChanging
                Me._SYNCDBGUID = value
                Me.SendPropertyChanged("SYNCDBGUID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOT NULL and CanBeNull False describe the column, and the 64-character limit comes from the
    ''' DbType. The setter itself checks neither length nor Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SERVERNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property SERVERNAME() As String
        Get
            Return Me._SERVERNAME
        End Get
        Set
            ' The shared String.Equals compares ordinally and accepts Nothing on either side.
            ' Nothing to Nothing counts as no change, while Nothing to an empty string counts as a
            ' change.
            If (String.Equals(Me._SERVERNAME, value) = false) Then
                Me.SendPropertyChanging
                Me._SERVERNAME = value
                Me.SendPropertyChanged("SERVERNAME")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as SERVERNAME, but the column limit is 196 characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATABASENAME", DbType:="NVarChar(196) NOT NULL", CanBeNull:=false)>  _
    Public Property DATABASENAME() As String
        Get
            Return Me._DATABASENAME
        End Get
        Set
            If (String.Equals(Me._DATABASENAME, value) = false) Then
                Me.SendPropertyChanging
                Me._DATABASENAME = value
                Me.SendPropertyChanged("DATABASENAME")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATABASEID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property DATABASEID() As System.Guid
        Get
            Return Me._DATABASEID
        End Get
        Set
            If ((Me._DATABASEID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._DATABASEID = value
                Me.SendPropertyChanged("DATABASEID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable column, so Nothing is a valid stored value here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNC_SERVER_MACHINE_NAME", DbType:="NVarChar(64)")>  _
    Public Property SYNC_SERVER_MACHINE_NAME() As String
        Get
            Return Me._SYNC_SERVER_MACHINE_NAME
        End Get
        Set
            If (String.Equals(Me._SYNC_SERVER_MACHINE_NAME, value) = false) Then
                Me.SendPropertyChanging
                Me._SYNC_SERVER_MACHINE_NAME = value
                Me.SendPropertyChanged("SYNC_SERVER_MACHINE_NAME")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNC_SERVER_PORT", DbType:="Int")>  _
    Public Property SYNC_SERVER_PORT() As System.Nullable(Of Integer)
        Get
            Return Me._SYNC_SERVER_PORT
        End Get
        Set
            ' Nullable Equals treats two empty values as equal and an empty value as unequal to
            ' any number. Going from Nothing to 0 therefore raises both events.
            If (Me._SYNC_SERVER_PORT.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SYNC_SERVER_PORT = value
                Me.SendPropertyChanged("SYNC_SERVER_PORT")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable column of up to 256 characters, compared with the same null-safe ordinal check as
    ''' the other strings.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WEB_SERVER_ADDRESS", DbType:="NVarChar(256)")>  _
    Public Property WEB_SERVER_ADDRESS() As String
        Get
            Return Me._WEB_SERVER_ADDRESS
        End Get
        Set
            If (String.Equals(Me._WEB_SERVER_ADDRESS, value) = false) Then
                Me.SendPropertyChanging
                Me._WEB_SERVER_ADDRESS = value
                Me.SendPropertyChanged("WEB_SERVER_ADDRESS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCSETID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCSETID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCSETID
        End Get
        Set
            ' Same no-change guard as the other nullable columns. An unchanged value returns
            ' before the association check below.
            If (Me._SYNCSETID.Equals(value) = false) Then
                ' Once the TBL_SYNCSET reference has been read or assigned, the key may only
                ' change through that reference. A direct write here would leave the key and the
                ' loaded entity disagreeing, so the setter throws instead.
                If Me._TBL_SYNCSET.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._SYNCSETID = value
                Me.SendPropertyChanged("SYNCSETID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Plain nullable Guid column with no association in this class, so it can be changed freely.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUB_SYNCDBGUID", DbType:="UniqueIdentifier")>  _
    Public Property PUB_SYNCDBGUID() As System.Nullable(Of System.Guid)
        Get
            Return Me._PUB_SYNCDBGUID
        End Get
        Set
            If (Me._PUB_SYNCDBGUID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PUB_SYNCDBGUID = value
                Me.SendPropertyChanged("PUB_SYNCDBGUID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, so only 0 to 255 fit. An out-of-range Integer fails at the conversion
    ''' to Byte before the setter runs.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSNUM", DbType:="TinyInt NOT NULL")>  _
    Public Property STATUSNUM() As Byte
        Get
            Return Me._STATUSNUM
        End Get
        Set
            If ((Me._STATUSNUM = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._STATUSNUM = value
                Me.SendPropertyChanged("STATUSNUM")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to a non-nullable Boolean, so every row holds True or False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISEXPIRED", DbType:="Bit NOT NULL")>  _
    Public Property ISEXPIRED() As Boolean
        Get
            Return Me._ISEXPIRED
        End Get
        Set
            If ((Me._ISEXPIRED = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISEXPIRED = value
                Me.SendPropertyChanged("ISEXPIRED")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXPIREACTION", DbType:="TinyInt NOT NULL")>  _
    Public Property EXPIREACTION() As Byte
        Get
            Return Me._EXPIREACTION
        End Get
        Set
            If ((Me._EXPIREACTION = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._EXPIREACTION = value
                Me.SendPropertyChanged("EXPIREACTION")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONFLICTRULE1", DbType:="TinyInt NOT NULL")>  _
    Public Property CONFLICTRULE1() As Byte
        Get
            Return Me._CONFLICTRULE1
        End Get
        Set
            If ((Me._CONFLICTRULE1 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CONFLICTRULE1 = value
                Me.SendPropertyChanged("CONFLICTRULE1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONFLICTRULE2", DbType:="TinyInt NOT NULL")>  _
    Public Property CONFLICTRULE2() As Byte
        Get
            Return Me._CONFLICTRULE2
        End Get
        Set
            If ((Me._CONFLICTRULE2 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CONFLICTRULE2 = value
                Me.SendPropertyChanged("CONFLICTRULE2")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallInt maps to Short, with a range of -32768 to 32767.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXPIREDAYS", DbType:="SmallInt NOT NULL")>  _
    Public Property EXPIREDAYS() As Short
        Get
            Return Me._EXPIREDAYS
        End Get
        Set
            If ((Me._EXPIREDAYS = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._EXPIREDAYS = value
                Me.SendPropertyChanged("EXPIREDAYS")
            End If
        End Set
    End Property

    ''' <summary>
    ''' ISSUPPFILESYNC, ISATTACHSYNC and ISINCLUDEATTACH are independent Bit columns. Nothing here
    ''' enforces any combination of them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISSUPPFILESYNC", DbType:="Bit NOT NULL")>  _
    Public Property ISSUPPFILESYNC() As Boolean
        Get
            Return Me._ISSUPPFILESYNC
        End Get
        Set
            If ((Me._ISSUPPFILESYNC = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISSUPPFILESYNC = value
                Me.SendPropertyChanged("ISSUPPFILESYNC")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISATTACHSYNC", DbType:="Bit NOT NULL")>  _
    Public Property ISATTACHSYNC() As Boolean
        Get
            Return Me._ISATTACHSYNC
        End Get
        Set
            If ((Me._ISATTACHSYNC = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISATTACHSYNC = value
                Me.SendPropertyChanged("ISATTACHSYNC")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISINCLUDEATTACH", DbType:="Bit NOT NULL")>  _
    Public Property ISINCLUDEATTACH() As Boolean
        Get
            Return Me._ISINCLUDEATTACH
        End Get
        Set
            If ((Me._ISINCLUDEATTACH = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISINCLUDEATTACH = value
                Me.SendPropertyChanged("ISINCLUDEATTACH")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int NOT NULL stored as a 32-bit Integer. The setter does not restrict the value to any
    ''' range.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MAXATTACHBYTES", DbType:="Int NOT NULL")>  _
    Public Property MAXATTACHBYTES() As Integer
        Get
            Return Me._MAXATTACHBYTES
        End Get
        Set
            If ((Me._MAXATTACHBYTES = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._MAXATTACHBYTES = value
                Me.SendPropertyChanged("MAXATTACHBYTES")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEVICE_SERIALNUM", DbType:="NVarChar(64)")>  _
    Public Property DEVICE_SERIALNUM() As String
        Get
            Return Me._DEVICE_SERIALNUM
        End Get
        Set
            If (String.Equals(Me._DEVICE_SERIALNUM, value) = false) Then
                Me.SendPropertyChanging
                Me._DEVICE_SERIALNUM = value
                Me.SendPropertyChanged("DEVICE_SERIALNUM")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt NOT NULL")>  _
    Public Property TYPENUM() As Byte
        Get
            Return Me._TYPENUM
        End Get
        Set
            If ((Me._TYPENUM = value)  _
                        = false) Then
                ' Same rule as SYNCSETID: once TBL_SYNCDBTYPE has been loaded or assigned, TYPENUM
                ' can change only by assigning a different type entity.
                If Me._TBL_SYNCDBTYPE.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._TYPENUM = value
                Me.SendPropertyChanged("TYPENUM")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIG_CREATEDATE", DbType:="DateTime NOT NULL")>  _
    Public Property ORIG_CREATEDATE() As Date
        Get
            Return Me._ORIG_CREATEDATE
        End Get
        Set
            ' Date equality compares the full value down to ticks. A value that differs only in
            ' sub-millisecond ticks still counts as a change, even though the SQL DateTime column
            ' stores less precision.
            If ((Me._ORIG_CREATEDATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ORIG_CREATEDATE = value
                Me.SendPropertyChanged("ORIG_CREATEDATE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CREATEUSERID and CREATEDATE are NOT NULL, while EDITUSERID and EDITDATE below are nullable,
    ''' so a row can exist with no edit recorded.
    ''' </summary>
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
            ' Nothing to Nothing is no change. Any move between Nothing and a Guid raises both
            ' events.
            If (Me._EDITUSERID.Equals(value) = false) Then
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
            If (Me._EDITDATE.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._EDITDATE = value
                Me.SendPropertyChanged("EDITDATE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' One-to-many from this row to CTL_ABL_CONNECTOR_ENTITY rows with the same SYNCDBGUID. The
    ''' foreign key is declared with NO ACTION on delete.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_CONNECTOR_ENTITY_SYNCDBGUID_FK", Storage:="_CTL_ABL_CONNECTOR_ENTITY", ThisKey:="SYNCDBGUID", OtherKey:="SYNCDBGUID", DeleteRule:="NO ACTION")>  _
    Public Property CTL_ABL_CONNECTOR_ENTITY() As System.Data.Linq.EntitySet(Of CTL_ABL_CONNECTOR_ENTITY)
        Get
            Return Me._CTL_ABL_CONNECTOR_ENTITY
        End Get
        Set
            ' Assign replaces the collection's contents rather than the EntitySet instance. Each
            ' removed item goes through detach and each added item through attach, so
            ' back-references stay consistent.
            Me._CTL_ABL_CONNECTOR_ENTITY.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' IsForeignKey marks this side as the holder of the key, so SYNCSETID on this row holds
    ''' TBL_SYNCSET's SYNCSETID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCDB_SYNCSETID_FK", Storage:="_TBL_SYNCSET", ThisKey:="SYNCSETID", OtherKey:="SYNCSETID", IsForeignKey:=true)>  _
    Public Property TBL_SYNCSET() As TBL_SYNCSET
        Get
            Return Me._TBL_SYNCSET.Entity
        End Get
        Set
            Dim previousValue As TBL_SYNCSET = Me._TBL_SYNCSET.Entity
            ' The OrElse branch lets an assignment run even when the value equals the current one,
            ' as long as nothing has been loaded or assigned yet. For example, assigning Nothing
            ' on a fresh row still marks the reference as assigned and clears _SYNCSETID.
            If (Object.Equals(previousValue, value) = false OrElse Me._TBL_SYNCSET.HasLoadedOrAssignedValue = false) Then
                Me.SendPropertyChanging
                ' Clearing the reference before removing this row from the old parent's collection
                ' means that, if the removal calls back into this setter with Nothing, the
                ' re-entrant call sees Nothing equal to Nothing on an assigned reference and
                ' returns at once.
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_SYNCSET.Entity = Nothing
                    previousValue.TBL_SYNCDB.Remove(Me)
                End If
                Me._TBL_SYNCSET.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Adding this row to the new parent's TBL_SYNCDB collection keeps both sides
                    ' of the association in step within memory.
                    value.TBL_SYNCDB.Add(Me)
                    ' The key is copied straight into the field. The SYNCSETID property would
                    ' throw at this point, because the reference has just been assigned. For
                    ' example, assigning a set whose SYNCSETID is g leaves _SYNCSETID = g and
                    ' raises PropertyChanged only for "TBL_SYNCSET".
                    Me._SYNCSETID = value.SYNCSETID
                Else
                    ' With no parent assigned, the nullable key becomes empty, which maps to NULL
                    ' in the column.
                    Me._SYNCSETID = Nothing
                End If
                Me.SendPropertyChanged("TBL_SYNCSET")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCDB_TYPENUM_FK", Storage:="_TBL_SYNCDBTYPE", ThisKey:="TYPENUM", OtherKey:="TYPENUM", IsForeignKey:=true)>  _
    Public Property TBL_SYNCDBTYPE() As TBL_SYNCDBTYPE
        Get
            Return Me._TBL_SYNCDBTYPE.Entity
        End Get
        Set
            Dim previousValue As TBL_SYNCDBTYPE = Me._TBL_SYNCDBTYPE.Entity
            ' Same guard as TBL_SYNCSET: the setter runs if the entity differs, or if nothing has
            ' been loaded or assigned yet.
            If (Object.Equals(previousValue, value) = false OrElse Me._TBL_SYNCDBTYPE.HasLoadedOrAssignedValue = false) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' Cleared before Remove for the same re-entrancy reason as in the TBL_SYNCSET
                    ' setter.
                    Me._TBL_SYNCDBTYPE.Entity = Nothing
                    previousValue.TBL_SYNCDB.Remove(Me)
                End If
                Me._TBL_SYNCDBTYPE.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_SYNCDB.Add(Me)
                    ' Written to the field directly, because the TYPENUM setter would throw now
                    ' that the reference is assigned.
                    Me._TYPENUM = value.TYPENUM
                Else
                    ' TYPENUM is a non-nullable Byte, so removing the type leaves 0 in the key
                    ' rather than NULL.
                    Me._TYPENUM = CType(0,Byte)
                End If
                Me.SendPropertyChanged("TBL_SYNCDBTYPE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' One-to-many to TBL_SYNCEXTENDEDDATA rows sharing this SYNCDBGUID. This foreign key is
    ''' declared with a CASCADE delete rule, unlike the connector association.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCEXTENDEDDATA_SYNCDBGUID_FK", Storage:="_TBL_SYNCEXTENDEDDATA", ThisKey:="SYNCDBGUID", OtherKey:="SYNCDBGUID", DeleteRule:="CASCADE")>  _
    Public Property TBL_SYNCEXTENDEDDATA() As System.Data.Linq.EntitySet(Of TBL_SYNCEXTENDEDDATA)
        Get
            Return Me._TBL_SYNCEXTENDEDDATA
        End Get
        Set
            ' Replaces the collection's contents through the attach and detach callbacks, just as
            ' the connector collection setter does.
            Me._TBL_SYNCEXTENDEDDATA.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable so a derived class can change how pre-change notification is sent. Every setter
    ''' and every collection callback calls it.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            ' The shared empty arguments avoid allocating a new object on each change.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Receives the exact property name each setter passes, which is what bound listeners match on.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            ' A new arguments object is built for each call, because the name differs from one
            ' property to another.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Called by the EntitySet when a connector row is added. It notifies before the change and
    ''' then points the child's TBL_SYNCDB at this row.
    ''' </summary>
    Private Sub attach_CTL_ABL_CONNECTOR_ENTITY(ByVal entity As CTL_ABL_CONNECTOR_ENTITY)
        Me.SendPropertyChanging
        entity.TBL_SYNCDB = Me
    End Sub

    ''' <summary>
    ''' Called when a connector row leaves the collection, including during Assign. It clears the
    ''' child's back-reference.
    ''' </summary>
    Private Sub detach_CTL_ABL_CONNECTOR_ENTITY(ByVal entity As CTL_ABL_CONNECTOR_ENTITY)
        Me.SendPropertyChanging
        entity.TBL_SYNCDB = Nothing
    End Sub

    ''' <summary>
    ''' Same attach step for extended-data rows: notify first, then point the child's back-reference
    ''' at this row.
    ''' </summary>
    Private Sub attach_TBL_SYNCEXTENDEDDATA(ByVal entity As TBL_SYNCEXTENDEDDATA)
        Me.SendPropertyChanging
        entity.TBL_SYNCDB = Me
    End Sub

    ''' <summary>
    ''' Clears the extended-data child's back-reference when that child is removed from the
    ''' collection.
    ''' </summary>
    Private Sub detach_TBL_SYNCEXTENDEDDATA(ByVal entity As TBL_SYNCEXTENDEDDATA)
        Me.SendPropertyChanging
        entity.TBL_SYNCDB = Nothing
    End Sub
End Class
