' Maps two database tables to LINQ to SQL entity classes: a sync set row, and the join rows that
' link that sync set to accessors. Each column setter returns early when the value is unchanged.
' Otherwise it raises PropertyChanging before the field write and PropertyChanged after it, so the
' DataContext's change tracking sees every edit. On the sync set, each child collection is an
' EntitySet whose attach and detach callbacks point the child's back-reference at the parent or
' clear it. The accessor row's reference setters add or remove the row in the parent's collection,
' so the two sides stay in step whichever side is edited. A foreign-key column cannot be set
' directly once its related reference is loaded or assigned; change the reference instead.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' One sync set row, keyed by SYNCSETID. The four child collections match their rows on that key,
''' and TYPENUM links the row to a single type lookup row.
''' </summary>
<Table( Name:="dbo.TBL_SYNCSET")>  _
Public Class TBL_SYNCSET
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Shared by every PropertyChanging raise, so no arguments object is allocated per change.
    ''' Because its property name is empty, the changing event never says which property is about to
    ''' change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _SYNCSETID As System.Guid

    Private _NAME As String

    Private _DESCRIPTION As String

    Private _ISALLUSERSYNC As Boolean

    Private _CONTACTQUERYTEXT As String

    Private _QUERYVERSIONID As System.Guid

    Private _MANAGEUSERID As System.Nullable(Of System.Guid)

    Private _CREATEUSERID As System.Guid

    Private _CREATEDATE As Date

    Private _EDITUSERID As System.Nullable(Of System.Guid)

    Private _EDITDATE As Date?

    Private _TYPENUM As Byte

    ''' <summary>
    ''' Child collections are keyed on this row's SYNCSETID and exposed through the association
    ''' properties below.
    ''' </summary>
    Private _TBL_SYNCDB As EntitySet(Of TBL_SYNCDB)

    Private _TBL_SYNCSET_ACCESSOR As EntitySet(Of TBL_SYNCSET_ACCESSOR)

    ''' <summary>
    ''' Holds the type lookup row matched on TYPENUM. Its HasLoadedOrAssignedValue flag also decides
    ''' whether the TYPENUM setter may run.
    ''' </summary>
    Private _CTL_SYNCSETTYPE As EntityRef(Of CTL_SYNCSETTYPE)

    Private _TBL_SYNCSETQUERY As EntitySet(Of TBL_SYNCSETQUERY)

    Private _TBL_SYNCSUBSCRIPTION As EntitySet(Of TBL_SYNCSUBSCRIPTION)

    Public Sub New()
        MyBase.New
        ' Each EntitySet gets attach and detach callbacks, so adding or removing a child through
        ' the collection also rewires that child's TBL_SYNCSET reference. The single EntityRef
        ' below needs no callbacks.
        Me._TBL_SYNCDB = New EntitySet(Of TBL_SYNCDB)(AddressOf Me.attach_TBL_SYNCDB, AddressOf Me.detach_TBL_SYNCDB)
        Me._TBL_SYNCSET_ACCESSOR = New EntitySet(Of TBL_SYNCSET_ACCESSOR)(AddressOf Me.attach_TBL_SYNCSET_ACCESSOR, AddressOf Me.detach_TBL_SYNCSET_ACCESSOR)
        Me._CTL_SYNCSETTYPE = New EntityRef(Of CTL_SYNCSETTYPE)()
        Me._TBL_SYNCSETQUERY = New EntitySet(Of TBL_SYNCSETQUERY)(AddressOf Me.attach_TBL_SYNCSETQUERY, AddressOf Me.detach_TBL_SYNCSETQUERY)
        Me._TBL_SYNCSUBSCRIPTION = New EntitySet(Of TBL_SYNCSUBSCRIPTION)(AddressOf Me.attach_TBL_SYNCSUBSCRIPTION, AddressOf Me.detach_TBL_SYNCSUBSCRIPTION)
    End Sub

    <Column(Storage:="_SYNCSETID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property SYNCSETID() As System.Guid
        Get
            Return Me._SYNCSETID
        End Get
        Set
            ' Guid equality test. Assigning the key it already has raises no events, so the entity
            ' is not reported as changed.
            If ((Me._SYNCSETID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SYNCSETID = value
                Me.SendPropertyChanged("SYNCSETID")
            End If
        End Set
    End Property

    <Column(Storage:="_NAME", DbType:="NVarChar(312) NOT NULL", CanBeNull:=false)>  _
    Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set
            ' The shared String.Equals form handles Nothing on either side. Replacing Nothing with
            ' Nothing is therefore a no-op, while Nothing against any string counts as a change.
            If (String.Equals(Me._NAME, value) = false) Then
                Me.SendPropertyChanging
                Me._NAME = value
                Me.SendPropertyChanged("NAME")
            End If
        End Set
    End Property

    <Column(Storage:="_DESCRIPTION", DbType:="NVarChar(256)")>  _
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

    <Column(Storage:="_ISALLUSERSYNC", DbType:="Bit NOT NULL")>  _
    Public Property ISALLUSERSYNC() As Boolean
        Get
            Return Me._ISALLUSERSYNC
        End Get
        Set
            If ((Me._ISALLUSERSYNC = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISALLUSERSYNC = value
                Me.SendPropertyChanged("ISALLUSERSYNC")
            End If
        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck.Never leaves this column out of LINQ to SQL's optimistic concurrency comparison.
    ''' A concurrent edit to the query text cannot by itself cause a change conflict on update.
    ''' </summary>
    <Column(Storage:="_CONTACTQUERYTEXT", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CONTACTQUERYTEXT() As String
        Get
            Return Me._CONTACTQUERYTEXT
        End Get
        Set
            If (String.Equals(Me._CONTACTQUERYTEXT, value) = false) Then
                Me.SendPropertyChanging
                Me._CONTACTQUERYTEXT = value
                Me.SendPropertyChanged("CONTACTQUERYTEXT")
            End If
        End Set
    End Property

    <Column(Storage:="_QUERYVERSIONID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property QUERYVERSIONID() As System.Guid
        Get
            Return Me._QUERYVERSIONID
        End Get
        Set
            If ((Me._QUERYVERSIONID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._QUERYVERSIONID = value
                Me.SendPropertyChanged("QUERYVERSIONID")
            End If
        End Set
    End Property

    <Column(Storage:="_MANAGEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property MANAGEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._MANAGEUSERID
        End Get
        Set
            ' Nullable Equals treats two empty values as equal and an empty value against a Guid
            ' as unequal. Clearing an already-empty manager ID therefore raises nothing.
            If (Me._MANAGEUSERID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._MANAGEUSERID = value
                Me.SendPropertyChanged("MANAGEUSERID")
            End If
        End Set
    End Property

    <Column(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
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

    <Column(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
    Public Property CREATEDATE() As Date
        Get
            Return Me._CREATEDATE
        End Get
        Set
            ' Date.Compare compares ticks only. Two dates with the same ticks but a different Kind
            ' count as equal and raise no change.
            If (Date.Compare(Me._CREATEDATE, value) <> 0) Then
                Me.SendPropertyChanging
                Me._CREATEDATE = value
                Me.SendPropertyChanged("CREATEDATE")
            End If
        End Set
    End Property

    <Column(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property EDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set
            If (Me._EDITUSERID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._EDITUSERID = value
                Me.SendPropertyChanged("EDITUSERID")
            End If
        End Set
    End Property

    <Column(Storage:="_EDITDATE", DbType:="DateTime")>  _
    Public Property EDITDATE() As Date?
        Get
            Return Me._EDITDATE
        End Get
        Set
            ' Same Nullable comparison as the user IDs: Nothing to Nothing is no change, and
            ' Nothing to any date is a change.
            If (Me._EDITDATE.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._EDITDATE = value
                Me.SendPropertyChanged("EDITDATE")
            End If
        End Set
    End Property

    <Column(Storage:="_TYPENUM", DbType:="TinyInt NOT NULL")>  _
    Public Property TYPENUM() As Byte
        Get
            Return Me._TYPENUM
        End Get
        Set
            If ((Me._TYPENUM = value)  _
                        = false) Then
                ' While a type row is loaded or assigned, changing the key alone would leave the
                ' key and the reference disagreeing, so it is refused. Assign CTL_SYNCSETTYPE
                ' instead; it writes _TYPENUM directly and bypasses this check.
                If Me._CTL_SYNCSETTYPE.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._TYPENUM = value
                Me.SendPropertyChanged("TYPENUM")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DeleteRule records the database's rule for this relationship: NO ACTION here, CASCADE for
    ''' the other three child collections.
    ''' </summary>
    <Association(Name:="SYNCDB_SYNCSETID_FK", Storage:="_TBL_SYNCDB", ThisKey:="SYNCSETID", OtherKey:="SYNCSETID", DeleteRule:="NO ACTION")>  _
    Public Property TBL_SYNCDB() As EntitySet(Of TBL_SYNCDB)
        Get
            Return Me._TBL_SYNCDB
        End Get
        Set
            ' Assign replaces the set's contents with the given collection. Children that leave
            ' the set go through the detach callback and children that join go through the attach
            ' callback.
            Me._TBL_SYNCDB.Assign(value)
        End Set
    End Property

    <Association(Name:="SYNCSET_ACCESSOR_SYNCSETID_FK", Storage:="_TBL_SYNCSET_ACCESSOR", ThisKey:="SYNCSETID", OtherKey:="SYNCSETID", DeleteRule:="CASCADE")>  _
    Public Property TBL_SYNCSET_ACCESSOR() As EntitySet(Of TBL_SYNCSET_ACCESSOR)
        Get
            Return Me._TBL_SYNCSET_ACCESSOR
        End Get
        Set
            Me._TBL_SYNCSET_ACCESSOR.Assign(value)
        End Set
    End Property

    <Association(Name:="SYNCSET_TYPENUM_FK", Storage:="_CTL_SYNCSETTYPE", ThisKey:="TYPENUM", OtherKey:="TYPENUM", IsForeignKey:=true)>  _
    Public Property CTL_SYNCSETTYPE() As CTL_SYNCSETTYPE
        Get
            Return Me._CTL_SYNCSETTYPE.Entity
        End Get
        Set
            Dim previousValue As CTL_SYNCSETTYPE = Me._CTL_SYNCSETTYPE.Entity
            ' The second test lets the body run on a fresh entity even when the value equals the
            ' current Nothing. Example: a new row assigned Nothing takes this path, becomes marked
            ' as assigned, and gets TYPENUM 0.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._CTL_SYNCSETTYPE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) = false) Then
                    ' The reference is cleared before the old parent's collection is touched. If
                    ' that collection's callback sets this property back to Nothing, it finds the
                    ' value already equal and assigned and returns without recursing.
                    Me._CTL_SYNCSETTYPE.Entity = Nothing
                    previousValue.TBL_SYNCSET.Remove(Me)
                End If
                Me._CTL_SYNCSETTYPE.Entity = value
                If ((value Is Nothing) = false) Then
                    ' Joining the new parent's collection keeps the reverse side in step. The key
                    ' is then copied straight into the field, skipping TYPENUM's foreign-key guard
                    ' and its change notification.
                    value.TBL_SYNCSET.Add(Me)
                    Me._TYPENUM = value.TYPENUM
                Else
                    ' With no type row, the key falls back to 0.
                    Me._TYPENUM = CType(0,Byte)
                End If
                Me.SendPropertyChanged("CTL_SYNCSETTYPE")
            End If
        End Set
    End Property

    <Association(Name:="SYNCSETQUERY_SYNCSETID_FK", Storage:="_TBL_SYNCSETQUERY", ThisKey:="SYNCSETID", OtherKey:="SYNCSETID", DeleteRule:="CASCADE")>  _
    Public Property TBL_SYNCSETQUERY() As EntitySet(Of TBL_SYNCSETQUERY)
        Get
            Return Me._TBL_SYNCSETQUERY
        End Get
        Set
            Me._TBL_SYNCSETQUERY.Assign(value)
        End Set
    End Property

    <Association(Name:="SYNCSUBSCRIPTION_SYNCSETID_FK", Storage:="_TBL_SYNCSUBSCRIPTION", ThisKey:="SYNCSETID", OtherKey:="SYNCSETID", DeleteRule:="CASCADE")>  _
    Public Property TBL_SYNCSUBSCRIPTION() As EntitySet(Of TBL_SYNCSUBSCRIPTION)
        Get
            Return Me._TBL_SYNCSUBSCRIPTION
        End Get
        Set
            Me._TBL_SYNCSUBSCRIPTION.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the event's implicit backing field; it is Nothing when no
        ' handler is attached.
        If ((Me.PropertyChangingEvent Is Nothing) = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = false) Then
            ' Unlike the changing event, each raise builds new arguments that carry the property's
            ' name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If

    End Sub

    ''' <summary>
    ''' Called by the EntitySet when a child is added. The parent reports a change, then points the
    ''' child's reference here; the child's own setter is what updates its key.
    ''' </summary>
    Private Sub attach_TBL_SYNCDB(ByVal entity As TBL_SYNCDB)
        Me.SendPropertyChanging
        entity.TBL_SYNCSET = Me
    End Sub

    ''' <summary>
    ''' Called when a child leaves the collection, including through Assign. Clearing the child's
    ''' reference is what unlinks it.
    ''' </summary>
    Private Sub detach_TBL_SYNCDB(ByVal entity As TBL_SYNCDB)
        Me.SendPropertyChanging
        entity.TBL_SYNCSET = Nothing
    End Sub

    ''' <summary>
    ''' The accessor row's TBL_SYNCSET setter copies this row's SYNCSETID into the child. Its Add
    ''' back into this set re-enters this callback, which finds the same value already assigned and
    ''' stops.
    ''' </summary>
    Private Sub attach_TBL_SYNCSET_ACCESSOR(ByVal entity As TBL_SYNCSET_ACCESSOR)
        Me.SendPropertyChanging
        entity.TBL_SYNCSET = Me
    End Sub

    ''' <summary>
    ''' Because the accessor's TBL_SYNCSET association has DeleteOnNull, clearing the reference here
    ''' marks that join row for deletion when changes are submitted, rather than for an update.
    ''' </summary>
    Private Sub detach_TBL_SYNCSET_ACCESSOR(ByVal entity As TBL_SYNCSET_ACCESSOR)
        Me.SendPropertyChanging
        entity.TBL_SYNCSET = Nothing
    End Sub

    Private Sub attach_TBL_SYNCSETQUERY(ByVal entity As TBL_SYNCSETQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYNCSET = Me
    End Sub

    Private Sub detach_TBL_SYNCSETQUERY(ByVal entity As TBL_SYNCSETQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYNCSET = Nothing
    End Sub

    ''' <summary>
    ''' Same pattern as the other attach callbacks, applied to subscriptions.
    ''' </summary>
    Private Sub attach_TBL_SYNCSUBSCRIPTION(ByVal entity As TBL_SYNCSUBSCRIPTION)
        Me.SendPropertyChanging
        entity.TBL_SYNCSET = Me
    End Sub

    Private Sub detach_TBL_SYNCSUBSCRIPTION(ByVal entity As TBL_SYNCSUBSCRIPTION)
        Me.SendPropertyChanging
        entity.TBL_SYNCSET = Nothing
    End Sub

End Class

''' <summary>
''' Join row with a two-part primary key, SYNCSETID plus ACCESSORID. Each part is also the foreign
''' key behind one of the two references.
''' </summary>
<Table( Name:="dbo.TBL_SYNCSET_ACCESSOR")>  _
Public Class TBL_SYNCSET_ACCESSOR
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Same shared empty-name arguments as the sync set class, so changing events here carry no
    ''' property name either.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _SYNCSETID As System.Guid

    Private _ACCESSORID As System.Guid

    Private _CREATEUSERID As System.Guid

    Private _CREATEDATE As Date

    Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)

    Private _TBL_SYNCSET As EntityRef(Of TBL_SYNCSET)

    Public Sub New()
        MyBase.New
        ' Both references start unloaded, which lets the key setters run until a related row is
        ' loaded or assigned.
        Me._TBL_ACCESSOR = New EntityRef(Of TBL_ACCESSOR)()
        Me._TBL_SYNCSET = New EntityRef(Of TBL_SYNCSET)()
    End Sub

    <Column(Storage:="_SYNCSETID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property SYNCSETID() As System.Guid
        Get
            Return Me._SYNCSETID
        End Get
        Set
            If ((Me._SYNCSETID = value)  _
                        = false) Then
                ' Once a sync set row is loaded or assigned, this key part can only change through
                ' the TBL_SYNCSET reference. Otherwise the key and the reference could disagree.
                If Me._TBL_SYNCSET.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._SYNCSETID = value
                Me.SendPropertyChanged("SYNCSETID")
            End If
        End Set
    End Property

    <Column(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property ACCESSORID() As System.Guid
        Get
            Return Me._ACCESSORID
        End Get
        Set
            If ((Me._ACCESSORID = value)  _
                        = false) Then
                ' Same guard as SYNCSETID, tied to the TBL_ACCESSOR reference.
                If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._ACCESSORID = value
                Me.SendPropertyChanged("ACCESSORID")
            End If
        End Set
    End Property

    <Column(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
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

    <Column(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
    Public Property CREATEDATE() As Date
        Get
            Return Me._CREATEDATE
        End Get
        Set
            ' Tick comparison, as in the sync set class, so a change of DateTimeKind alone is
            ' ignored.
            If (Date.Compare(Me._CREATEDATE, value) <> 0) Then
                Me.SendPropertyChanging
                Me._CREATEDATE = value
                Me.SendPropertyChanged("CREATEDATE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DeleteOnNull means that setting this reference to Nothing deletes the join row on submit,
    ''' since a join row cannot exist without its accessor.
    ''' </summary>
    <Association(Name:="SYNCSET_ACCESSOR_ACCESSORID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_ACCESSOR() As TBL_ACCESSOR
        Get
            Return Me._TBL_ACCESSOR.Entity
        End Get
        Set
            Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) = false) Then
                    Me._TBL_ACCESSOR.Entity = Nothing
                    ' The reference is cleared first, so if the old accessor's collection callback
                    ' sets this property back to Nothing, the setter sees no change and returns.
                    previousValue.TBL_SYNCSET_ACCESSOR.Remove(Me)
                End If
                Me._TBL_ACCESSOR.Entity = value
                If ((value Is Nothing) = false) Then
                    value.TBL_SYNCSET_ACCESSOR.Add(Me)
                    ' Copying the accessor's key into the field keeps the composite key consistent
                    ' and skips the ACCESSORID guard, which would otherwise throw now that the
                    ' reference is assigned.
                    Me._ACCESSORID = value.ACCESSORID
                Else
                    ' With no accessor, this key part is reset to the default Guid.
                    Me._ACCESSORID = CType(Nothing,Global.System.Guid)
                End If
                Me.SendPropertyChanged("TBL_ACCESSOR")
            End If
        End Set
    End Property

    <Association(Name:="SYNCSET_ACCESSOR_SYNCSETID_FK", Storage:="_TBL_SYNCSET", ThisKey:="SYNCSETID", OtherKey:="SYNCSETID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_SYNCSET() As TBL_SYNCSET
        Get
            Return Me._TBL_SYNCSET.Entity
        End Get
        Set
            Dim previousValue As TBL_SYNCSET = Me._TBL_SYNCSET.Entity
            ' Trace for linking to sync set S: after the Entity field is set to S, S's collection
            ' Add calls attach_TBL_SYNCSET_ACCESSOR. That callback sets this property to S again,
            ' which now compares equal and is already assigned, so it returns immediately.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_SYNCSET.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) = false) Then
                    Me._TBL_SYNCSET.Entity = Nothing
                    ' Removal calls S's detach callback, which sets this property to Nothing.
                    ' Because the Entity field is already Nothing, that nested set does nothing.
                    previousValue.TBL_SYNCSET_ACCESSOR.Remove(Me)
                End If
                Me._TBL_SYNCSET.Entity = value
                If ((value Is Nothing) = false) Then
                    value.TBL_SYNCSET_ACCESSOR.Add(Me)
                    ' Copying SYNCSETID keeps the key in step with the reference and skips the key
                    ' setter's guard.
                    Me._SYNCSETID = value.SYNCSETID
                Else
                    ' Clearing the reference also clears this key part. DeleteOnNull then marks
                    ' the row for deletion on submit.
                    Me._SYNCSETID = CType(Nothing,Global.System.Guid)
                End If
                Me.SendPropertyChanged("TBL_SYNCSET")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises the changing event with the shared empty-name arguments, and only when a handler is
    ''' attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Raises the changed event with new arguments that carry the property's name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = false) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If

    End Sub

End Class
