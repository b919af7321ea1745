' Maps one row of dbo.TBL_SYSOPERATOR for LINQ to SQL, with five scalar columns and five
' one-to-many child collections, all joined on OPERATORID. Each scalar setter raises
' PropertyChanging before storing and PropertyChanged after, and only when the value really
' differs, so a change tracker can snapshot the entity before the edit. The constructor wires each
' child EntitySet to a pair of attach and detach callbacks. Adding a child to a collection points
' the child back at this operator, and removing it clears that reference, so both sides of each
' relation stay in step.
Option Strict On
Option Explicit On

Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Table(Name:="dbo.TBL_SYSOPERATOR")>  _
Public Class TBL_SYSOPERATOR
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance with an empty property name is reused for every changing notification,
    ''' so PropertyChanging handlers are never told which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = _
        New PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Byte storage limits the key to 0 through 255, matching the TinyInt column.
    ''' </summary>
    Private _OPERATORID As Byte
    
    Private _NAME As String
    
    Private _DESCRIPTION As String
    
    Private _CREATEUSERID As System.Guid
    
    Private _CREATEDATE As Date
    
    Private _TBL_COMPANYQUERY As EntitySet(Of TBL_COMPANYQUERY)
    
    Private _TBL_GROUPQUERY As EntitySet(Of TBL_GROUPQUERY)
    
    Private _TBL_SYNCSETQUERY As EntitySet(Of TBL_SYNCSETQUERY)
    
    Private _TBL_SYSDOMAIN_SYSOPERATOR As EntitySet(Of TBL_SYSDOMAIN_SYSOPERATOR)
    
    Private _TBL_SYSVALUEUSAGE As EntitySet(Of TBL_SYSVALUEUSAGE)
    
    Public Sub New()
        MyBase.New
        ' The sets are created here with their callbacks, so the association getters never return
        ' Nothing after construction.
        Me._TBL_COMPANYQUERY = New EntitySet(Of TBL_COMPANYQUERY)(AddressOf Me.attach_TBL_COMPANYQUERY, AddressOf Me.detach_TBL_COMPANYQUERY)
        Me._TBL_GROUPQUERY = New EntitySet(Of TBL_GROUPQUERY)(AddressOf Me.attach_TBL_GROUPQUERY, AddressOf Me.detach_TBL_GROUPQUERY)
        Me._TBL_SYNCSETQUERY = New EntitySet(Of TBL_SYNCSETQUERY)(AddressOf Me.attach_TBL_SYNCSETQUERY, AddressOf Me.detach_TBL_SYNCSETQUERY)
        Me._TBL_SYSDOMAIN_SYSOPERATOR = New EntitySet(Of TBL_SYSDOMAIN_SYSOPERATOR)(AddressOf Me.attach_TBL_SYSDOMAIN_SYSOPERATOR, AddressOf Me.detach_TBL_SYSDOMAIN_SYSOPERATOR)
        Me._TBL_SYSVALUEUSAGE = New EntitySet(Of TBL_SYSVALUEUSAGE)(AddressOf Me.attach_TBL_SYSVALUEUSAGE, AddressOf Me.detach_TBL_SYSVALUEUSAGE)
    End Sub
    
    <Column(Storage:="_OPERATORID", DbType:="TinyInt NOT NULL", IsPrimaryKey:=true)>  _
    Public Property OPERATORID() As Byte
        Get
            Return Me._OPERATORID
        End Get
        Set
            ' Events fire only on a real change: setting 5 when the key is already 5 raises
            ' nothing.
            If ((Me._OPERATORID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._OPERATORID = value
                Me.SendPropertyChanged("OPERATORID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The 32-character and non-null limits are declared for the mapping only; this setter accepts
    ''' any string, including Nothing.
    ''' </summary>
    <Column(Storage:="_NAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
    Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set
            ' The shared String.Equals copes with Nothing and compares ordinally. Two Nothing
            ' values count as equal, but Nothing against an empty string counts as a change, and
            ' so does "abc" against "ABC".
            If (String.Equals(Me._NAME, value) = false) Then
                Me.SendPropertyChanging
                Me._NAME = value
                Me.SendPropertyChanged("NAME")
            End If
        End Set
    End Property
    
    <Column(Storage:="_DESCRIPTION", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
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
    
    <Column(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property CREATEUSERID() As System.Guid
        Get
            Return Me._CREATEUSERID
        End Get
        Set
            ' Guids compare by value, so assigning an equal Guid from another source raises no
            ' events.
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
            ' Date equality compares ticks only, so a value differing just in DateTimeKind is not
            ' treated as a change.
            If ((Me._CREATEDATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CREATEDATE = value
                Me.SendPropertyChanged("CREATEDATE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Links children whose OPERATORID equals this key. The DeleteRule only describes the database
    ''' constraint; here NO ACTION, unlike the CASCADE on three of the other relations.
    ''' </summary>
    <Association(Name:="COMPANYQUERY_OPERATORID_FK", Storage:="_TBL_COMPANYQUERY", ThisKey:="OPERATORID", OtherKey:="OPERATORID", DeleteRule:="NO ACTION")>  _
    Public Property TBL_COMPANYQUERY() As EntitySet(Of TBL_COMPANYQUERY)
        Get
            Return Me._TBL_COMPANYQUERY
        End Get
        Set
            ' Assign replaces the set's contents rather than the set object, so the attach and
            ' detach callbacks still run for the entities added and removed.
            Me._TBL_COMPANYQUERY.Assign(value)
        End Set
    End Property
    
    <Association(Name:="GROUPQUERY_OPERATORID_FK", Storage:="_TBL_GROUPQUERY", ThisKey:="OPERATORID", OtherKey:="OPERATORID", DeleteRule:="CASCADE")>  _
    Public Property TBL_GROUPQUERY() As EntitySet(Of TBL_GROUPQUERY)
        Get
            Return Me._TBL_GROUPQUERY
        End Get
        Set
            Me._TBL_GROUPQUERY.Assign(value)
        End Set
    End Property
    
    <Association(Name:="SYNCSETQUERY_OPERATORID_FK", Storage:="_TBL_SYNCSETQUERY", ThisKey:="OPERATORID", OtherKey:="OPERATORID", DeleteRule:="NO ACTION")>  _
    Public Property TBL_SYNCSETQUERY() As EntitySet(Of TBL_SYNCSETQUERY)
        Get
            Return Me._TBL_SYNCSETQUERY
        End Get
        Set
            Me._TBL_SYNCSETQUERY.Assign(value)
        End Set
    End Property
    
    <Association(Name:="SYSDOMAIN_SYSOPERATOR_OPERATORID_FK", Storage:="_TBL_SYSDOMAIN_SYSOPERATOR", ThisKey:="OPERATORID", OtherKey:="OPERATORID", DeleteRule:="CASCADE")>  _
    Public Property TBL_SYSDOMAIN_SYSOPERATOR() As EntitySet(Of TBL_SYSDOMAIN_SYSOPERATOR)
        Get
            Return Me._TBL_SYSDOMAIN_SYSOPERATOR
        End Get
        Set
            Me._TBL_SYSDOMAIN_SYSOPERATOR.Assign(value)
        End Set
    End Property
    
    <Association(Name:="SYSVALUEUSAGE_OPERATORID_FK", Storage:="_TBL_SYSVALUEUSAGE", ThisKey:="OPERATORID", OtherKey:="OPERATORID", DeleteRule:="CASCADE")>  _
    Public Property TBL_SYSVALUEUSAGE() As EntitySet(Of TBL_SYSVALUEUSAGE)
        Get
            Return Me._TBL_SYSVALUEUSAGE
        End Get
        Set
            Me._TBL_SYSVALUEUSAGE.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' PropertyChangingEvent is the hidden backing field VB creates for the event; it is Nothing
    ''' while no handler is subscribed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the changing event, each call builds fresh arguments carrying the property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Called by the EntitySet when an entity is added. Raising changing on the parent first lets a
    ''' tracker record this operator before the child's reference is set to it.
    ''' </summary>
    Private Sub attach_TBL_COMPANYQUERY(ByVal entity As TBL_COMPANYQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYSOPERATOR = Me
    End Sub
    
    ''' <summary>
    ''' Called when an entity is removed from the set; it clears the child's reference so that the
    ''' child no longer points at this operator.
    ''' </summary>
    Private Sub detach_TBL_COMPANYQUERY(ByVal entity As TBL_COMPANYQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYSOPERATOR = Nothing
    End Sub
    
    ''' <summary>
    ''' Same attach pattern for group queries; removing one goes through the matching detach below.
    ''' </summary>
    Private Sub attach_TBL_GROUPQUERY(ByVal entity As TBL_GROUPQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYSOPERATOR = Me
    End Sub
    
    Private Sub detach_TBL_GROUPQUERY(ByVal entity As TBL_GROUPQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYSOPERATOR = Nothing
    End Sub
    
    ''' <summary>
    ''' Same attach pattern as for company queries, applied to sync-set queries.
    ''' </summary>
    Private Sub attach_TBL_SYNCSETQUERY(ByVal entity As TBL_SYNCSETQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYSOPERATOR = Me
    End Sub
    
    Private Sub detach_TBL_SYNCSETQUERY(ByVal entity As TBL_SYNCSETQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYSOPERATOR = Nothing
    End Sub
    
    ''' <summary>
    ''' Attaching a domain link points it back at this operator, keeping the cascade relation
    ''' consistent in memory.
    ''' </summary>
    Private Sub attach_TBL_SYSDOMAIN_SYSOPERATOR(ByVal entity As TBL_SYSDOMAIN_SYSOPERATOR)
        Me.SendPropertyChanging
        entity.TBL_SYSOPERATOR = Me
    End Sub
    
    Private Sub detach_TBL_SYSDOMAIN_SYSOPERATOR(ByVal entity As TBL_SYSDOMAIN_SYSOPERATOR)
        Me.SendPropertyChanging
        entity.TBL_SYSOPERATOR = Nothing
    End Sub
    
    ''' <summary>
    ''' Same attach pattern for value-usage rows.
    ''' </summary>
    Private Sub attach_TBL_SYSVALUEUSAGE(ByVal entity As TBL_SYSVALUEUSAGE)
        Me.SendPropertyChanging
        entity.TBL_SYSOPERATOR = Me
    End Sub
    
    ''' <summary>
    ''' Last detach callback, which clears a value-usage row's reference when the row is removed
    ''' from this operator's set.
    ''' </summary>
    Private Sub detach_TBL_SYSVALUEUSAGE(ByVal entity As TBL_SYSVALUEUSAGE)
        Me.SendPropertyChanging
        entity.TBL_SYSOPERATOR = Nothing
    End Sub
End Class
