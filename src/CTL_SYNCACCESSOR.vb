' Maps one row of dbo.CTL_SYNCACCESSOR for LINQ to SQL and links it to one parent TBL_ACCESSOR and
' to three child collections of sync rows. The parent is joined through the nullable ACCESSORID.
' The child collections are joined on ACCESSORLUID, a small-int key that the database generates.
' Every setter raises PropertyChanging before it writes and PropertyChanged after, so a
' DataContext tracking the object sees each edit. The EntitySet attach and detach callbacks,
' together with the TBL_ACCESSOR setter, keep both sides of each relationship pointing at each
' other.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Table(Name:="dbo.CTL_SYNCACCESSOR")> _
Public Class CTL_SYNCACCESSOR
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name serves every changing notification, so
    ''' listeners learn that something will change but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Holds zero until the row is inserted; AutoSync.OnInsert copies the identity value back into
    ''' this field after SubmitChanges.
    ''' </summary>
    Private _ACCESSORLUID As Short

    ''' <summary>
    ''' Nothing means no accessor is linked; the TBL_ACCESSOR setter rewrites this field whenever
    ''' the reference changes.
    ''' </summary>
    Private _ACCESSORID As System.Nullable(Of System.Guid)

    Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)

    Private _CTL_SYNCROW_ADD As EntitySet(Of CTL_SYNCROW_ADD)

    Private _CTL_SYNCROW_DELETE As EntitySet(Of CTL_SYNCROW_DELETE)

    Private _CTL_SYNCROW_UPDATECOLUMN As EntitySet(Of CTL_SYNCROW_UPDATECOLUMN)

    Public Sub New()
        MyBase.New()
        ' The callbacks passed here make Add and Remove on each child set run the matching attach
        ' or detach method, which sets or clears the child's back-reference.
        Me._TBL_ACCESSOR = New EntityRef(Of TBL_ACCESSOR)
        Me._CTL_SYNCROW_ADD = New EntitySet(Of CTL_SYNCROW_ADD)(AddressOf Me.attach_CTL_SYNCROW_ADD, AddressOf Me.detach_CTL_SYNCROW_ADD)
        Me._CTL_SYNCROW_DELETE = New EntitySet(Of CTL_SYNCROW_DELETE)(AddressOf Me.attach_CTL_SYNCROW_DELETE, AddressOf Me.detach_CTL_SYNCROW_DELETE)
        Me._CTL_SYNCROW_UPDATECOLUMN = New EntitySet(Of CTL_SYNCROW_UPDATECOLUMN)(AddressOf Me.attach_CTL_SYNCROW_UPDATECOLUMN, AddressOf Me.detach_CTL_SYNCROW_UPDATECOLUMN)
    End Sub

    <Column(Storage:="_ACCESSORLUID", AutoSync:=AutoSync.OnInsert, DbType:="SmallInt NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property ACCESSORLUID() As Short
        Get
            Return Me._ACCESSORLUID
        End Get
        Set(ByVal value As Short)
            ' Skipping equal values avoids raising change events, and so avoids marking the entity
            ' modified, for a no-op assignment.
            If (Me._ACCESSORLUID <> value) Then
                Me.SendPropertyChanging()
                Me._ACCESSORLUID = value
                Me.SendPropertyChanged("ACCESSORLUID")
            End If
        End Set
    End Property

    <Column(Storage:="_ACCESSORID", DbType:="UniqueIdentifier")> _
    Public Property ACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Nullable.Equals treats two Nothing values as equal and otherwise compares the
            ' contained GUIDs.
            If (Me._ACCESSORID.Equals(value) = False) Then
                ' Once the parent object is loaded or assigned, the key may only change through
                ' TBL_ACCESSOR; changing the raw key here would leave the key and the held object
                ' disagreeing, so it throws instead.
                If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._ACCESSORID = value
                Me.SendPropertyChanged("ACCESSORID")
            End If
        End Set
    End Property

    <Association(Name:="SYNCACCESSOR_ACCESSORID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", IsForeignKey:=True)> _
    Public Property TBL_ACCESSOR() As TBL_ACCESSOR
        Get
            Return Me._TBL_ACCESSOR.Entity
        End Get
        Set(ByVal value As TBL_ACCESSOR)
            Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
            ' The second test lets a first assignment go through even when it equals the current
            ' empty value, for example setting Nothing on a new object, which then clears the key.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The reference is cleared before the old accessor is unlinked, so if that
                ' unlinking re-enters this setter with Nothing, the previous value is already
                ' Nothing and the call does nothing.
                If ((previousValue Is Nothing) = False) Then
                    Me._TBL_ACCESSOR.Entity = Nothing
                    previousValue.CTL_SYNCACCESSOR = Nothing
                End If
                Me._TBL_ACCESSOR.Entity = value
                If ((value Is Nothing) = False) Then
                    value.CTL_SYNCACCESSOR = Me
                    ' The key is written straight to the field, skipping the ACCESSORID setter's
                    ' guard and event, so only "TBL_ACCESSOR" is announced; an accessor with key G
                    ' sets the field to G, and Nothing leaves it without a value.
                    Me._ACCESSORID = value.ACCESSORID
                Else
                    Me._ACCESSORID = New System.Nullable(Of System.Guid)
                End If
                Me.SendPropertyChanged("TBL_ACCESSOR")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Holds the add rows whose ACCESSORLUID equals this row's key; the NO ACTION rule means the
    ''' database does not remove them along with the accessor.
    ''' </summary>
    <Association(Name:="SYNCROW_ADD_ACCESSORLUID_FK", Storage:="_CTL_SYNCROW_ADD", ThisKey:="ACCESSORLUID", OtherKey:="ACCESSORLUID", DeleteRule:="NO ACTION")> _
    Public Property CTL_SYNCROW_ADD() As EntitySet(Of CTL_SYNCROW_ADD)
        Get
            Return Me._CTL_SYNCROW_ADD
        End Get
        Set(ByVal value As EntitySet(Of CTL_SYNCROW_ADD))
            ' Assign copies the given items into the existing set rather than replacing the
            ' instance, so the attach and detach callbacks still run for each item.
            Me._CTL_SYNCROW_ADD.Assign(value)
        End Set
    End Property

    <Association(Name:="SYNCROW_DELETE_ACCESSORLUID_FK", Storage:="_CTL_SYNCROW_DELETE", ThisKey:="ACCESSORLUID", OtherKey:="ACCESSORLUID", DeleteRule:="NO ACTION")> _
    Public Property CTL_SYNCROW_DELETE() As EntitySet(Of CTL_SYNCROW_DELETE)
        Get
            Return Me._CTL_SYNCROW_DELETE
        End Get
        Set(ByVal value As EntitySet(Of CTL_SYNCROW_DELETE))
            Me._CTL_SYNCROW_DELETE.Assign(value)
        End Set
    End Property

    <Association(Name:="SYNCROW_UPDATECOLUMN_ACCESSORLUID_FK", Storage:="_CTL_SYNCROW_UPDATECOLUMN", ThisKey:="ACCESSORLUID", OtherKey:="ACCESSORLUID", DeleteRule:="NO ACTION")> _
    Public Property CTL_SYNCROW_UPDATECOLUMN() As EntitySet(Of CTL_SYNCROW_UPDATECOLUMN)
        Get
            Return Me._CTL_SYNCROW_UPDATECOLUMN
        End Get
        Set(ByVal value As EntitySet(Of CTL_SYNCROW_UPDATECOLUMN))
            Me._CTL_SYNCROW_UPDATECOLUMN.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field Visual Basic creates for the event;
        ' it is Nothing while no handler is attached.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Raising changing on the parent first lets the tracker record it before the child is pointed
    ''' back at this accessor.
    ''' </summary>
    Private Sub attach_CTL_SYNCROW_ADD(ByVal entity As CTL_SYNCROW_ADD)
        Me.SendPropertyChanging()
        entity.CTL_SYNCACCESSOR = Me
    End Sub

    ''' <summary>
    ''' Clearing the child's reference on removal keeps it from still naming this accessor after it
    ''' has left the set.
    ''' </summary>
    Private Sub detach_CTL_SYNCROW_ADD(ByVal entity As CTL_SYNCROW_ADD)
        Me.SendPropertyChanging()
        entity.CTL_SYNCACCESSOR = Nothing
    End Sub

    Private Sub attach_CTL_SYNCROW_DELETE(ByVal entity As CTL_SYNCROW_DELETE)
        Me.SendPropertyChanging()
        entity.CTL_SYNCACCESSOR = Me
    End Sub

    Private Sub detach_CTL_SYNCROW_DELETE(ByVal entity As CTL_SYNCROW_DELETE)
        Me.SendPropertyChanging()
        entity.CTL_SYNCACCESSOR = Nothing
    End Sub

    Private Sub attach_CTL_SYNCROW_UPDATECOLUMN(ByVal entity As CTL_SYNCROW_UPDATECOLUMN)
        Me.SendPropertyChanging()
        entity.CTL_SYNCACCESSOR = Me
    End Sub

    Private Sub detach_CTL_SYNCROW_UPDATECOLUMN(ByVal entity As CTL_SYNCROW_UPDATECOLUMN)
        Me.SendPropertyChanging()
        entity.CTL_SYNCACCESSOR = Nothing
    End Sub
End Class
