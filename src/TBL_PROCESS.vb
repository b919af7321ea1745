' Maps each row of the dbo.TBL_PROCESS table to an object that LINQ to SQL can query, track and
' save, with one property per column and a collection of related TBL_STAGE rows. Every column
' setter checks whether the value actually differs, then raises PropertyChanging before storing it
' and PropertyChanged after. The change tracker uses these events to learn that the object is
' becoming dirty. The stage collection's attach and detach callbacks set each child's
' back-reference, so both sides of the relationship stay consistent.
Option Strict On
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Table(Name:="dbo.TBL_PROCESS")>  _
Public Class TBL_PROCESS
    Implements INotifyPropertyChanging, INotifyPropertyChanged
  
  ''' <summary>
  ''' One shared instance with an empty property name serves every PropertyChanging notification, so
  ''' no new event-args object is created on each change.
  ''' </summary>
  Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
  
  Private _PROCESSID As System.Guid
  
  Private _NAME As String
  
  Private _DESCRIPTION As String
  
  Private _ISACTIVE As Boolean
  
  Private _CREATEUSERID As System.Guid
  
  Private _CREATEDATE As Date
  
  Private _EDITUSERID As System.Nullable(Of System.Guid)
  
  Private _EDITDATE As System.Nullable(Of Date)
  
  Private _TBL_STAGE As EntitySet(Of TBL_STAGE)
  
  Public Sub New()
    MyBase.New
    ' The collection must exist before any caller touches TBL_STAGE. The two callbacks run
    ' whenever a stage is added to or removed from this set.
    Me._TBL_STAGE = New EntitySet(Of TBL_STAGE)(AddressOf Me.attach_TBL_STAGE, AddressOf Me.detach_TBL_STAGE)
  End Sub
  
  <Column(Storage:="_PROCESSID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
  Public Property PROCESSID() As System.Guid
    Get
      Return Me._PROCESSID
    End Get
    Set
      ' Assigning the value the property already holds raises no events, so the tracker does not
      ' see a change that never happened.
      If ((Me._PROCESSID = value)  _
                  = false) Then
        Me.SendPropertyChanging
        Me._PROCESSID = value
        Me.SendPropertyChanged("PROCESSID")
      End If
    End Set
  End Property
  
  <Column(Storage:="_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
  Public Property NAME() As String
    Get
      Return Me._NAME
    End Get
    Set
      ' The shared String.Equals accepts Nothing on either side. Nothing to Nothing counts as
      ' equal and raises no events, but Nothing to "" counts as a change.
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
  
  <Column(Storage:="_ISACTIVE", DbType:="Bit NOT NULL")>  _
  Public Property ISACTIVE() As Boolean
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
      If ((Me._CREATEDATE = value)  _
                  = false) Then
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
      ' Nullable equality treats two empty values as equal. Clearing an already empty EDITUSERID
      ' does nothing, while moving from empty to a Guid raises both events.
      If (Me._EDITUSERID.Equals(value) = false) Then
        Me.SendPropertyChanging
        Me._EDITUSERID = value
        Me.SendPropertyChanged("EDITUSERID")
      End If
    End Set
  End Property
  
  <Column(Storage:="_EDITDATE", DbType:="DateTime")>  _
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
  ''' Stages are joined to this process on matching PROCESSID. The CASCADE delete rule is metadata
  ''' describing the foreign key, which is what the database applies when the process row is
  ''' deleted.
  ''' </summary>
  <Association(Name:="STAGE_PROCESSID_FK", Storage:="_TBL_STAGE", ThisKey:="PROCESSID", OtherKey:="PROCESSID", DeleteRule:="CASCADE")>  _
  Public Property TBL_STAGE() As EntitySet(Of TBL_STAGE)
    Get
      Return Me._TBL_STAGE
    End Get
    Set
      ' Assign replaces the contents of the existing set instead of swapping in the caller's
      ' object, so the attach and detach callbacks stay wired.
      Me._TBL_STAGE.Assign(value)
    End Set
  End Property
  
  Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
  
  Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
  
  ''' <summary>
  ''' PropertyChanging is raised before the field is overwritten. This lets listeners capture the
  ''' original value.
  ''' </summary>
  Protected Overridable Sub SendPropertyChanging()
    If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                = true) Then
      RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End If
  End Sub
  
  Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
    If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                = true) Then
      RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End If
  End Sub
  
  ''' <summary>
  ''' Runs when a stage joins this collection. Pointing the stage's TBL_PROCESS at this object keeps
  ''' the child's side of the link in step with the set.
  ''' </summary>
  Private Sub attach_TBL_STAGE(ByVal entity As TBL_STAGE)
    Me.SendPropertyChanging
    entity.TBL_PROCESS = Me
  End Sub
  
  ''' <summary>
  ''' Runs when a stage leaves the collection. Clearing its back-reference ensures it no longer
  ''' claims this process.
  ''' </summary>
  Private Sub detach_TBL_STAGE(ByVal entity As TBL_STAGE)
    Me.SendPropertyChanging
    entity.TBL_PROCESS = Nothing
  End Sub
End Class
