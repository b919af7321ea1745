' Maps each row of dbo.TBL_NOTETYPE to a LINQ to SQL entity that notes refer to. Its scalar
' setters follow the same pattern as the note class: skip equal values, notify before and after a
' change. Its one collection, TBL_NOTE, is the other side of the note's TBL_NOTETYPE reference.
' The constructor wires attach and detach callbacks, so adding or removing a note here sets or
' clears that note's TBL_NOTETYPE, which in turn copies or resets the note's NOTETYPEID.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_NOTETYPE")>  _
Public Class TBL_NOTETYPE
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Shared, reused args with an empty property name, so PropertyChanging never says which
    ''' property is changing.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _NOTETYPEGUID As System.Guid

    Private _NOTETYPEID As System.Int16

    Private _NAME As String

    Private _DESCRIPTION As String

    Private _ISACTIVE As System.Boolean

    Private _ISCUSTOM As System.Boolean

    Private _CREATEUSERID As System.Guid

    Private _CREATEDATE As System.DateTime

    Private _EDITUSERID As System.Nullable(Of System.Guid)

    Private _EDITDATE As System.Nullable(Of System.DateTime)

    Private _TBL_NOTE As EntitySet(Of TBL_NOTE)

    Public Sub New()
        MyBase.New
        ' Passing the callbacks here is what keeps each note's TBL_NOTETYPE in step with
        ' membership in this set.
        Me._TBL_NOTE = New EntitySet(Of TBL_NOTE)(AddressOf Me.attach_TBL_NOTE, AddressOf Me.detach_TBL_NOTE)
    End Sub

    ''' <summary>
    ''' The primary key is this Guid, but notes link through the separate NOTETYPEID number, so the
    ''' two keys must not be mixed up in queries or associations.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTETYPEGUID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property NOTETYPEGUID() As System.Guid
        Get
            Return Me._NOTETYPEGUID
        End Get
        Set
            If ((Me._NOTETYPEGUID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._NOTETYPEGUID = value
                Me.SendPropertyChanged("NOTETYPEGUID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTETYPEID", DbType:="SmallInt NOT NULL")>  _
    Public Property NOTETYPEID() As System.Int16
        Get
            Return Me._NOTETYPEID
        End Get
        Set
            ' No foreign-key guard, since this is the referenced side. Notes copy NOTETYPEID when
            ' the type is assigned, so changing it here leaves notes already linked holding the
            ' old number.
            If ((Me._NOTETYPEID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._NOTETYPEID = value
                Me.SendPropertyChanged("NOTETYPEID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull false marks the column as non-nullable in the mapping; the setter itself accepts
    ''' Nothing and does not check the 64-character limit.
    ''' </summary>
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
            ' DESCRIPTION may be Nothing; String.Equals treats two Nothing values as equal, so no
            ' events are raised.
            If (String.Equals(Me._DESCRIPTION, value) = false) Then
                Me.SendPropertyChanging
                Me._DESCRIPTION = value
                Me.SendPropertyChanged("DESCRIPTION")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISACTIVE", DbType:="Bit NOT NULL")>  _
    Public Property ISACTIVE() As System.Boolean
        Get
            Return Me._ISACTIVE
        End Get
        Set
            If ((Me._ISACTIVE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISACTIVE = value
                Me.SendPropertyChanged("ISACTIVE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISCUSTOM", DbType:="Bit NOT NULL")>  _
    Public Property ISCUSTOM() As System.Boolean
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
            ' Nullable.Equals treats two empty values as equal, so Nothing replaced by Nothing
            ' raises nothing.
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
    ''' Joins this type's NOTETYPEID to each note's NOTETYPEID. The delete rule is NO ACTION, unlike
    ''' the note's cascading child links. Assign replaces the contents, so the callbacks run for
    ''' every note added or removed.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="NOTE_NOTETYPEID_FK", Storage:="_TBL_NOTE", ThisKey:="NOTETYPEID", OtherKey:="NOTETYPEID",  _
        DeleteRule:="NO ACTION")>  _
    Public Property TBL_NOTE() As EntitySet(Of TBL_NOTE)
        Get
            Return Me._TBL_NOTE
        End Get
        Set
            Me._TBL_NOTE.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises only when a listener exists; Overridable so subclasses can intercept.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Carries the changed property's name, unlike PropertyChanging.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])

        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub

    ''' <summary>
    ''' Runs the note's TBL_NOTETYPE setter, which links the note to this type and copies this
    ''' type's NOTETYPEID into it.
    ''' </summary>
    Private Sub attach_TBL_NOTE(ByVal entity As TBL_NOTE)
        Me.SendPropertyChanging
        entity.TBL_NOTETYPE = Me
    End Sub

    ''' <summary>
    ''' Clearing the note's reference through that setter also resets the note's NOTETYPEID to 0.
    ''' </summary>
    Private Sub detach_TBL_NOTE(ByVal entity As TBL_NOTE)
        Me.SendPropertyChanging
        entity.TBL_NOTETYPE = Nothing
    End Sub

End Class
