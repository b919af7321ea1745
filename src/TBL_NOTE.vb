' Maps each row of dbo.TBL_NOTE to an object that LINQ to SQL can track and write back. Scalar
' setters ignore unchanged values; otherwise they raise PropertyChanging before storing and
' PropertyChanged after, which is how a change tracker learns the object is dirty. Three
' many-to-one references (creating accessor, managing accessor, note type) hold the related object
' and copy its key into the matching ID field, while those ID setters refuse direct changes once
' the reference is loaded or assigned. Five child collections keep their children pointing back at
' this note through attach and detach callbacks wired in the constructor.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_NOTE")>  _
Public Class TBL_NOTE
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared args instance with an empty property name is reused for every PropertyChanging
    ''' event, so listeners learn that a change is coming but not which property; PropertyChanged,
    ''' by contrast, carries the name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _NOTEID As System.Guid

    Private _NOTETYPEID As System.Int16

    Private _ISPRIVATE As System.Byte

    Private _NOTETEXT As String

    Private _MANAGEUSERID As System.Guid

    Private _DISPLAYDATE As System.DateTime

    Private _CREATEUSERID As System.Guid

    Private _CREATEDATE As System.DateTime

    Private _EDITUSERID As System.Nullable(Of System.Guid)

    Private _EDITDATE As System.Nullable(Of System.DateTime)

    Private _TBL_ATTACHMENT As EntitySet(Of TBL_ATTACHMENT)

    Private _TBL_CONTACT_NOTE As EntitySet(Of TBL_CONTACT_NOTE)

    Private _TBL_GROUP_NOTE As EntitySet(Of TBL_GROUP_NOTE)

    ''' <summary>
    ''' _TBL_ACCESSOR and _MANAGEUSER both point at TBL_ACCESSOR rows but through different key
    ''' columns, CREATEUSERID and MANAGEUSERID, so each needs its own reference.
    ''' </summary>
    Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)

    Private _MANAGEUSER As EntityRef(Of TBL_ACCESSOR)

    Private _TBL_NOTETYPE As EntityRef(Of TBL_NOTETYPE)

    Private _TBL_OPPORTUNITY_NOTE As EntitySet(Of TBL_OPPORTUNITY_NOTE)

    Private _TBL_COMPANY_NOTE As EntitySet(Of TBL_COMPANY_NOTE)

    ''' <summary>
    ''' Each collection gets this note's attach and detach methods as callbacks, so adding a child
    ''' sets the child's TBL_NOTE to this note and removing it clears it; the three references start
    ''' empty and not loaded.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me._TBL_ATTACHMENT = New EntitySet(Of TBL_ATTACHMENT)(AddressOf Me.attach_TBL_ATTACHMENT, AddressOf Me.detach_TBL_ATTACHMENT)
        Me._TBL_CONTACT_NOTE = New EntitySet(Of TBL_CONTACT_NOTE)(AddressOf Me.attach_TBL_CONTACT_NOTE, AddressOf Me.detach_TBL_CONTACT_NOTE)
        Me._TBL_GROUP_NOTE = New EntitySet(Of TBL_GROUP_NOTE)(AddressOf Me.attach_TBL_GROUP_NOTE, AddressOf Me.detach_TBL_GROUP_NOTE)
        Me._TBL_ACCESSOR = New EntityRef(Of TBL_ACCESSOR)
        Me._MANAGEUSER = New EntityRef(Of TBL_ACCESSOR)
        Me._TBL_NOTETYPE = New EntityRef(Of TBL_NOTETYPE)
        Me._TBL_OPPORTUNITY_NOTE = New EntitySet(Of TBL_OPPORTUNITY_NOTE)(AddressOf Me.attach_TBL_OPPORTUNITY_NOTE, AddressOf Me.detach_TBL_OPPORTUNITY_NOTE)
        Me._TBL_COMPANY_NOTE = New EntitySet(Of TBL_COMPANY_NOTE)(AddressOf Me.attach_TBL_COMPANY_NOTE, AddressOf Me.detach_TBL_COMPANY_NOTE)
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property NOTEID() As System.Guid
        Get
            Return Me._NOTEID
        End Get
        Set
            ' The comparison comes first, so assigning the current value raises no events and
            ' marks nothing as changed.
            If ((Me._NOTEID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._NOTEID = value
                Me.SendPropertyChanged("NOTEID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTETYPEID", DbType:="SmallInt NOT NULL")>  _
    Public Property NOTETYPEID() As System.Int16
        Get
            Return Me._NOTETYPEID
        End Get
        Set
            If ((Me._NOTETYPEID = value)  _
                        = false) Then
                ' Once the note type reference is loaded or assigned, it owns this key; changing
                ' the number directly would leave the two disagreeing, so the LINQ to SQL
                ' exception is thrown and the caller must assign TBL_NOTETYPE instead.
                If Me._TBL_NOTETYPE.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._NOTETYPEID = value
                Me.SendPropertyChanged("NOTETYPEID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A byte mapped to TinyInt rather than a Boolean; the setter accepts any value from 0 to 255.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISPRIVATE", DbType:="TinyInt NOT NULL")>  _
    Public Property ISPRIVATE() As System.Byte
        Get
            Return Me._ISPRIVATE
        End Get
        Set
            If ((Me._ISPRIVATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISPRIVATE = value
                Me.SendPropertyChanged("ISPRIVATE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck.Never leaves this NVarChar(MAX) text out of optimistic concurrency comparisons
    ''' on update; String.Equals treats two Nothing values as equal, so clearing an already empty
    ''' text raises no events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTETEXT", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property NOTETEXT() As String
        Get
            Return Me._NOTETEXT
        End Get
        Set
            If (String.Equals(Me._NOTETEXT, value) = false) Then
                Me.SendPropertyChanging
                Me._NOTETEXT = value
                Me.SendPropertyChanged("NOTETEXT")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MANAGEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property MANAGEUSERID() As System.Guid
        Get
            Return Me._MANAGEUSERID
        End Get
        Set
            If ((Me._MANAGEUSERID = value)  _
                        = false) Then
                ' Same guard as NOTETYPEID, tied to the MANAGEUSER reference.
                If Me._MANAGEUSER.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._MANAGEUSERID = value
                Me.SendPropertyChanged("MANAGEUSERID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped to SmallDateTime, which keeps whole minutes only; the setter itself neither rounds
    ''' nor checks the range.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISPLAYDATE", DbType:="SmallDateTime NOT NULL")>  _
    Public Property DISPLAYDATE() As System.DateTime
        Get
            Return Me._DISPLAYDATE
        End Get
        Set
            If ((Me._DISPLAYDATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._DISPLAYDATE = value
                Me.SendPropertyChanged("DISPLAYDATE")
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
                ' Guarded by the TBL_ACCESSOR reference, which is the one keyed on CREATEUSERID.
                If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._CREATEUSERID = value
                Me.SendPropertyChanged("CREATEUSERID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
    Public Property CREATEDATE() As System.DateTime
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
            ' Nullable.Equals treats two empty values as equal and otherwise compares the values,
            ' so Nothing replaced by Nothing raises no events.
            If (Me._EDITUSERID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._EDITUSERID = value
                Me.SendPropertyChanged("EDITUSERID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime")>  _
    Public Property EDITDATE() As System.Nullable(Of System.DateTime)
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
    ''' Every child association joins on NOTEID. The setter calls Assign to replace the set's
    ''' contents instead of swapping the set object, so the constructor's callbacks stay wired and
    ''' run for each child added or removed.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ATTACHMENT_NOTEID_FK", Storage:="_TBL_ATTACHMENT", ThisKey:="NOTEID", OtherKey:="NOTEID",  _
        DeleteRule:="CASCADE")>  _
    Public Property TBL_ATTACHMENT() As EntitySet(Of TBL_ATTACHMENT)
        Get
            Return Me._TBL_ATTACHMENT
        End Get
        Set
            Me._TBL_ATTACHMENT.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="CONTACT_NOTE_NOTEID_FK", Storage:="_TBL_CONTACT_NOTE", ThisKey:="NOTEID", OtherKey:="NOTEID",  _
        DeleteRule:="CASCADE")>  _
    Public Property TBL_CONTACT_NOTE() As EntitySet(Of TBL_CONTACT_NOTE)
        Get
            Return Me._TBL_CONTACT_NOTE
        End Get
        Set
            Me._TBL_CONTACT_NOTE.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_NOTE_NOTEID_FK", Storage:="_TBL_GROUP_NOTE", ThisKey:="NOTEID", OtherKey:="NOTEID",  _
        DeleteRule:="CASCADE")>  _
    Public Property TBL_GROUP_NOTE() As EntitySet(Of TBL_GROUP_NOTE)
        Get
            Return Me._TBL_GROUP_NOTE
        End Get
        Set
            Me._TBL_GROUP_NOTE.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="NOTE_CREATEUSERID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="CREATEUSERID", OtherKey:="ACCESSORID",  _
        IsForeignKey:=true)>  _
    Public Property TBL_ACCESSOR() As TBL_ACCESSOR
        Get
            Return Me._TBL_ACCESSOR.Entity
        End Get
        Set
            ' The body also runs when the reference was never loaded, even for Nothing. On a new
            ' note, assigning Nothing marks the reference as assigned and sets CREATEUSERID to the
            ' Guid default, and from then on the CREATEUSERID setter throws on any different
            ' value.
            Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' Entity is cleared before Remove, so if Remove leads back here with Nothing, the
                ' check above finds no change on an assigned reference and returns instead of
                ' recursing.
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_ACCESSOR.Entity = Nothing
                    previousValue.TBL_NOTE.Remove(Me)
                End If
                Me._TBL_ACCESSOR.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Adding to the accessor's collection and copying ACCESSORID keep the object
                    ' graph and the key column in step. The private field is written directly
                    ' because the CREATEUSERID setter would now throw. Only
                    ' PropertyChanged("TBL_ACCESSOR") is raised, not one for CREATEUSERID.
                    value.TBL_NOTE.Add(Me)
                    Me._CREATEUSERID = value.ACCESSORID
                Else
                    Me._CREATEUSERID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_ACCESSOR")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="NOTE_MANAGEUSERID_FK", Storage:="_MANAGEUSER", ThisKey:="MANAGEUSERID", OtherKey:="ACCESSORID",  _
        IsForeignKey:=true)>  _
    Public Property MANAGEUSER() As TBL_ACCESSOR
        Get
            Return Me._MANAGEUSER.Entity
        End Get
        Set
            ' Same pattern as TBL_ACCESSOR, but the inverse collection on the accessor is
            ' NOTE_MANAGEUSERID_FK. That keeps it apart from the TBL_NOTE collection used by the
            ' creating link, so one accessor can hold both roles on a note.
            Dim previousValue As TBL_ACCESSOR = Me._MANAGEUSER.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._MANAGEUSER.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._MANAGEUSER.Entity = Nothing
                    previousValue.NOTE_MANAGEUSERID_FK.Remove(Me)
                End If
                Me._MANAGEUSER.Entity = value
                If (Not (value) Is Nothing) Then
                    value.NOTE_MANAGEUSERID_FK.Add(Me)
                    Me._MANAGEUSERID = value.ACCESSORID
                Else
                    Me._MANAGEUSERID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("MANAGEUSER")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="NOTE_NOTETYPEID_FK", Storage:="_TBL_NOTETYPE", ThisKey:="NOTETYPEID", OtherKey:="NOTETYPEID",  _
        IsForeignKey:=true)>  _
    Public Property TBL_NOTETYPE() As TBL_NOTETYPE
        Get
            Return Me._TBL_NOTETYPE.Entity
        End Get
        Set
            ' Example: assigning a type whose NOTETYPEID is 3 removes this note from the old
            ' type's TBL_NOTE, adds it to the new type's, and sets _NOTETYPEID to 3; assigning
            ' Nothing sets it to 0.
            Dim previousValue As TBL_NOTETYPE = Me._TBL_NOTETYPE.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_NOTETYPE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_NOTETYPE.Entity = Nothing
                    previousValue.TBL_NOTE.Remove(Me)
                End If
                Me._TBL_NOTETYPE.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_NOTE.Add(Me)
                    Me._NOTETYPEID = value.NOTETYPEID
                Else
                    Me._NOTETYPEID = CType(Nothing,System.Int16)
                End If
                Me.SendPropertyChanged("TBL_NOTETYPE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_NOTE_NOTEID_FK", Storage:="_TBL_OPPORTUNITY_NOTE", ThisKey:="NOTEID", OtherKey:="NOTEID",  _
        DeleteRule:="CASCADE")>  _
    Public Property TBL_OPPORTUNITY_NOTE() As EntitySet(Of TBL_OPPORTUNITY_NOTE)
        Get
            Return Me._TBL_OPPORTUNITY_NOTE
        End Get
        Set
            Me._TBL_OPPORTUNITY_NOTE.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="TBL_COMPANY_NOTE_NOTEID_FK", Storage:="_TBL_COMPANY_NOTE", ThisKey:="NOTEID", OtherKey:="NOTEID",  _
        DeleteRule:="CASCADE")>  _
    Public Property TBL_COMPANY_NOTE() As EntitySet(Of TBL_COMPANY_NOTE)
        Get
            Return Me._TBL_COMPANY_NOTE
        End Get
        Set
            Me._TBL_COMPANY_NOTE.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Reads the implicit PropertyChangingEvent backing field so nothing is raised when there are
    ''' no listeners; it is Overridable so a subclass can intercept notifications.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' A new args object is made on each call; association setters pass the association's name, not
    ''' the ID column they also change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])

        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub

    ''' <summary>
    ''' Called by the _TBL_ATTACHMENT set when a child is added; it raises PropertyChanging on this
    ''' note, then points the child back here through its TBL_NOTE property.
    ''' </summary>
    Private Sub attach_TBL_ATTACHMENT(ByVal entity As TBL_ATTACHMENT)
        Me.SendPropertyChanging
        entity.TBL_NOTE = Me
    End Sub

    ''' <summary>
    ''' Called on removal; clears the child's TBL_NOTE so the child no longer refers to this note.
    ''' </summary>
    Private Sub detach_TBL_ATTACHMENT(ByVal entity As TBL_ATTACHMENT)
        Me.SendPropertyChanging
        entity.TBL_NOTE = Nothing
    End Sub

    ''' <summary>
    ''' Contact-link counterpart of attach_TBL_ATTACHMENT, wired to _TBL_CONTACT_NOTE.
    ''' </summary>
    Private Sub attach_TBL_CONTACT_NOTE(ByVal entity As TBL_CONTACT_NOTE)
        Me.SendPropertyChanging
        entity.TBL_NOTE = Me
    End Sub

    Private Sub detach_TBL_CONTACT_NOTE(ByVal entity As TBL_CONTACT_NOTE)
        Me.SendPropertyChanging
        entity.TBL_NOTE = Nothing
    End Sub

    ''' <summary>
    ''' Group-link counterpart, wired to _TBL_GROUP_NOTE.
    ''' </summary>
    Private Sub attach_TBL_GROUP_NOTE(ByVal entity As TBL_GROUP_NOTE)
        Me.SendPropertyChanging
        entity.TBL_NOTE = Me
    End Sub

    Private Sub detach_TBL_GROUP_NOTE(ByVal entity As TBL_GROUP_NOTE)
        Me.SendPropertyChanging
        entity.TBL_NOTE = Nothing
    End Sub

    ''' <summary>
    ''' Opportunity-link counterpart, wired to _TBL_OPPORTUNITY_NOTE.
    ''' </summary>
    Private Sub attach_TBL_OPPORTUNITY_NOTE(ByVal entity As TBL_OPPORTUNITY_NOTE)
        Me.SendPropertyChanging
        entity.TBL_NOTE = Me
    End Sub

    Private Sub detach_TBL_OPPORTUNITY_NOTE(ByVal entity As TBL_OPPORTUNITY_NOTE)
        Me.SendPropertyChanging
        entity.TBL_NOTE = Nothing
    End Sub

    ''' <summary>
    ''' Company-link counterpart, wired to _TBL_COMPANY_NOTE; the detach below clears the child's
    ''' TBL_NOTE in the same way.
    ''' </summary>
    Private Sub attach_TBL_COMPANY_NOTE(ByVal entity As TBL_COMPANY_NOTE)
        Me.SendPropertyChanging
        entity.TBL_NOTE = Me
    End Sub

    Private Sub detach_TBL_COMPANY_NOTE(ByVal entity As TBL_COMPANY_NOTE)
        Me.SendPropertyChanging
        entity.TBL_NOTE = Nothing
    End Sub
End Class
