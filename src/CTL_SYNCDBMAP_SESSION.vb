' Maps one row of the dbo.CTL_SYNCDBMAP_SESSION table for LINQ to SQL. The row is keyed by the
' pair SYNCDBMAPID and SESSIONID and holds a date, five integer counters and two nullable XML
' columns. Each setter acts only on a real change, raising PropertyChanging before the store and
' PropertyChanged after it, so a DataContext can track edits. The CTL_SYNCDBMAP property keeps the
' parent reference and the SYNCDBMAPID foreign key in step, and registers this object in the
' parent's CTL_SYNCDBMAP_SESSION collection. The CTL_SYNCDBMAP_SESSIONROW set holds child rows,
' and its attach and detach callbacks set or clear each child's back-reference, which in turn sets
' the child's key columns.
Option Explicit On
Option Infer Off
Option Strict On
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.Xml.Linq


<Table(Name:="dbo.CTL_SYNCDBMAP_SESSION")> _
Public Class CTL_SYNCDBMAP_SESSION
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance is reused for every PropertyChanging notification, because that event
    ''' carries no property name here, so nothing is allocated per change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _SYNCDBMAPID As Short
    
    Private _SESSIONID As Integer
    
    Private _SESSIONDATE As Date
    
    Private _NUM_NEWROW As Integer
    
    Private _NUM_NEWMEMBER As Integer
    
    Private _NUM_DELETEDROW As Integer
    
    Private _NUM_DELETEDMEMBER As Integer
    
    Private _NUM_ACTIVEMEMBER As Integer
    
    Private _ATTACHMENT_ACCESS As System.Xml.Linq.XElement
    
    Private _SYNC_USER As System.Xml.Linq.XElement
    
    ''' <summary>
    ''' Holds the parent map entity; EntityRef lets LINQ to SQL load it lazily and reports through
    ''' HasLoadedOrAssignedValue whether it has been loaded or set.
    ''' </summary>
    Private _CTL_SYNCDBMAP As EntityRef(Of CTL_SYNCDBMAP)
    
    ''' <summary>
    ''' Child rows whose two-part key matches this session; adding a row to or removing one from
    ''' this set runs the delegates wired in the constructor.
    ''' </summary>
    Private _CTL_SYNCDBMAP_SESSIONROW As EntitySet(Of CTL_SYNCDBMAP_SESSIONROW)
    
    Public Sub New()
        Me._CTL_SYNCDBMAP = New EntityRef(Of CTL_SYNCDBMAP)()
        ' Passing the two callbacks is what keeps both ends of the association consistent: Add
        ' runs attach_CTL_SYNCDBMAP_SESSIONROW, which points the child at this session.
        Me._CTL_SYNCDBMAP_SESSIONROW = New EntitySet(Of CTL_SYNCDBMAP_SESSIONROW)(AddressOf Me.attach_CTL_SYNCDBMAP_SESSIONROW, AddressOf Me.detach_CTL_SYNCDBMAP_SESSIONROW)
    End Sub
    
    ''' <summary>
    ''' First half of the composite primary key with SESSIONID, and also the foreign key to
    ''' CTL_SYNCDBMAP.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt NOT NULL", IsPrimaryKey:=true)>  _
    Public Property SYNCDBMAPID() As Short
        Get
            Return Me._SYNCDBMAPID
        End Get
        Set
            If ((Me._SYNCDBMAPID = value)  _
                        = false) Then
                ' Once the parent has been loaded or assigned, the key may change only through the
                ' CTL_SYNCDBMAP property, so the column and the reference cannot disagree.
                If Me._CTL_SYNCDBMAP.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                ' Changing is raised before the store so a change tracker can capture the old
                ' state; assigning the current value raises nothing.
                Me.SendPropertyChanging
                Me._SYNCDBMAPID = value
                Me.SendPropertyChanged("SYNCDBMAPID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SESSIONID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property SESSIONID() As Integer
        Get
            Return Me._SESSIONID
        End Get
        Set
            If ((Me._SESSIONID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SESSIONID = value
                Me.SendPropertyChanged("SESSIONID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SESSIONDATE", DbType:="DateTime NOT NULL")>  _
    Public Property SESSIONDATE() As Date
        Get
            Return Me._SESSIONDATE
        End Get
        Set
            If ((Me._SESSIONDATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SESSIONDATE = value
                Me.SendPropertyChanged("SESSIONDATE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUM_NEWROW", DbType:="Int NOT NULL")>  _
    Public Property NUM_NEWROW() As Integer
        Get
            Return Me._NUM_NEWROW
        End Get
        Set
            If ((Me._NUM_NEWROW = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._NUM_NEWROW = value
                Me.SendPropertyChanged("NUM_NEWROW")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUM_NEWMEMBER", DbType:="Int NOT NULL")>  _
    Public Property NUM_NEWMEMBER() As Integer
        Get
            Return Me._NUM_NEWMEMBER
        End Get
        Set
            If ((Me._NUM_NEWMEMBER = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._NUM_NEWMEMBER = value
                Me.SendPropertyChanged("NUM_NEWMEMBER")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUM_DELETEDROW", DbType:="Int NOT NULL")>  _
    Public Property NUM_DELETEDROW() As Integer
        Get
            Return Me._NUM_DELETEDROW
        End Get
        Set
            If ((Me._NUM_DELETEDROW = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._NUM_DELETEDROW = value
                Me.SendPropertyChanged("NUM_DELETEDROW")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUM_DELETEDMEMBER", DbType:="Int NOT NULL")>  _
    Public Property NUM_DELETEDMEMBER() As Integer
        Get
            Return Me._NUM_DELETEDMEMBER
        End Get
        Set
            If ((Me._NUM_DELETEDMEMBER = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._NUM_DELETEDMEMBER = value
                Me.SendPropertyChanged("NUM_DELETEDMEMBER")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUM_ACTIVEMEMBER", DbType:="Int NOT NULL")>  _
    Public Property NUM_ACTIVEMEMBER() As Integer
        Get
            Return Me._NUM_ACTIVEMEMBER
        End Get
        Set
            If ((Me._NUM_ACTIVEMEMBER = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._NUM_ACTIVEMEMBER = value
                Me.SendPropertyChanged("NUM_ACTIVEMEMBER")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' UpdateCheck.Never leaves this XML column out of the concurrency check on update;
    ''' Object.Equals also copes with Nothing on either side.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ATTACHMENT_ACCESS", DbType:="Xml", CanBeNull:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ATTACHMENT_ACCESS() As System.Xml.Linq.XElement
        Get
            Return Me._ATTACHMENT_ACCESS
        End Get
        Set
            If (Object.Equals(Me._ATTACHMENT_ACCESS, value) = false) Then
                Me.SendPropertyChanging
                Me._ATTACHMENT_ACCESS = value
                Me.SendPropertyChanged("ATTACHMENT_ACCESS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNC_USER", DbType:="Xml", CanBeNull:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property SYNC_USER() As System.Xml.Linq.XElement
        Get
            Return Me._SYNC_USER
        End Get
        Set
            If (Object.Equals(Me._SYNC_USER, value) = false) Then
                Me.SendPropertyChanging
                Me._SYNC_USER = value
                Me.SendPropertyChanged("SYNC_USER")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' With DeleteOnNull, setting this reference to Nothing on a tracked entity makes LINQ to SQL
    ''' delete the row at SubmitChanges instead of writing a null key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCDBMAP_SESSION_SYNCDBMAPID_FK", Storage:="_CTL_SYNCDBMAP", ThisKey:="SYNCDBMAPID", OtherKey:="SYNCDBMAPID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property CTL_SYNCDBMAP() As CTL_SYNCDBMAP
        Get
            Return Me._CTL_SYNCDBMAP.Entity
        End Get
        Set
            Dim previousValue As CTL_SYNCDBMAP = Me._CTL_SYNCDBMAP.Entity
            ' The OrElse branch runs the body even for an equal value when the reference was never
            ' loaded or assigned, so a first assignment, even of Nothing, still marks it assigned
            ' and syncs the key.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._CTL_SYNCDBMAP.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' Clearing the reference before Remove means that if the parent's collection
                    ' calls back into this setter with Nothing, previousValue and value are both
                    ' Nothing and that nested call does nothing.
                    Me._CTL_SYNCDBMAP.Entity = Nothing
                    previousValue.CTL_SYNCDBMAP_SESSION.Remove(Me)
                End If
                Me._CTL_SYNCDBMAP.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    ' If Add calls back into this setter with the same value, Entity already
                    ' equals it, so the nested call returns at once.
                    value.CTL_SYNCDBMAP_SESSION.Add(Me)
                    ' The field is written directly because the SYNCDBMAPID setter would throw now
                    ' that the reference is assigned. For example, a parent with SYNCDBMAPID 7
                    ' sets the field to 7, and Nothing resets it to 0.
                    Me._SYNCDBMAPID = value.SYNCDBMAPID
                Else
                    Me._SYNCDBMAPID = CType(Nothing,Short)
                End If
                Me.SendPropertyChanged("CTL_SYNCDBMAP")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Children are matched on both SYNCDBMAPID and SESSIONID, so a row belongs here only when both
    ''' columns equal this session's.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCDBMAP_SESSIONROW_FK", Storage:="_CTL_SYNCDBMAP_SESSIONROW", ThisKey:="SYNCDBMAPID,SESSIONID", OtherKey:="SYNCDBMAPID,SESSIONID", DeleteRule:="CASCADE")>  _
    Public Property CTL_SYNCDBMAP_SESSIONROW() As EntitySet(Of CTL_SYNCDBMAP_SESSIONROW)
        Get
            Return Me._CTL_SYNCDBMAP_SESSIONROW
        End Get
        Set
            ' Assign refills the existing EntitySet rather than replacing it, so the attach and
            ' detach callbacks still apply to every row.
            Me._CTL_SYNCDBMAP_SESSIONROW.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        ' Nothing is raised when no handler is attached to the event.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, CTL_SYNCDBMAP_SESSION.emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' The name tells listeners which member changed; association setters pass the navigation
    ''' property's name rather than a column name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_CTL_SYNCDBMAP_SESSIONROW(ByVal entity As CTL_SYNCDBMAP_SESSIONROW)
        ' The session signals a change before the child's back-reference is set, and the child's
        ' setter then copies SYNCDBMAPID and SESSIONID from this session.
        Me.SendPropertyChanging
        entity.CTL_SYNCDBMAP_SESSION = Me
    End Sub
    
    Private Sub detach_CTL_SYNCDBMAP_SESSIONROW(ByVal entity As CTL_SYNCDBMAP_SESSIONROW)
        Me.SendPropertyChanging
        ' Clearing the back-reference zeroes the child's two key fields and, through the child's
        ' DeleteOnNull association, marks a tracked child for deletion.
        entity.CTL_SYNCDBMAP_SESSION = Nothing
    End Sub
End Class
