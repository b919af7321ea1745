' Maps one row of dbo.CTL_SYNCDBMAP_SESSIONROW for LINQ to SQL, keyed by SYNCDBMAPID and
' CONTACTID, with a status byte and an origin id. SYNCDBMAPID together with SESSIONID forms the
' foreign key to a CTL_SYNCDBMAP_SESSION held in an EntityRef. Setters raise PropertyChanging
' before and PropertyChanged after a real change so a DataContext can track edits. Setting the
' CTL_SYNCDBMAP_SESSION property moves the row between sessions' CTL_SYNCDBMAP_SESSIONROW sets and
' copies both key columns from the new session.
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


<Table(Name:="dbo.CTL_SYNCDBMAP_SESSIONROW")> _
Public Class CTL_SYNCDBMAP_SESSIONROW
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _SYNCDBMAPID As Short
    
    Private _CONTACTID As System.Guid
    
    Private _SESSIONID As Integer
    
    Private _STATUSNUM As Byte
    
    Private _ORIGIN_SYNCDBID As Short
    
    ''' <summary>
    ''' Once loaded or assigned, this parent reference governs the SYNCDBMAPID and SESSIONID values.
    ''' </summary>
    Private _CTL_SYNCDBMAP_SESSION As EntityRef(Of CTL_SYNCDBMAP_SESSION)
    
    Public Sub New()
        Me._CTL_SYNCDBMAP_SESSION = New EntityRef(Of CTL_SYNCDBMAP_SESSION)()
    End Sub
    
    ''' <summary>
    ''' Serves both as a primary-key column and as half of the foreign key to the session.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt NOT NULL", IsPrimaryKey:=true)>  _
    Public Property SYNCDBMAPID() As Short
        Get
            Return Me._SYNCDBMAPID
        End Get
        Set
            If ((Me._SYNCDBMAPID = value)  _
                        = false) Then
                ' With the session loaded or assigned, keys must change through
                ' CTL_SYNCDBMAP_SESSION so both columns stay equal to the session's.
                If Me._CTL_SYNCDBMAP_SESSION.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._SYNCDBMAPID = value
                Me.SendPropertyChanged("SYNCDBMAPID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The identity is SYNCDBMAPID plus CONTACTID, so rows with the same map and contact are the
    ''' same entity whatever their SESSIONID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property CONTACTID() As System.Guid
        Get
            Return Me._CONTACTID
        End Get
        Set
            If ((Me._CONTACTID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CONTACTID = value
                Me.SendPropertyChanged("CONTACTID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A foreign-key column only, not part of the primary key, and guarded the same way as
    ''' SYNCDBMAPID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SESSIONID", DbType:="Int NOT NULL")>  _
    Public Property SESSIONID() As Integer
        Get
            Return Me._SESSIONID
        End Get
        Set
            If ((Me._SESSIONID = value)  _
                        = false) Then
                If Me._CTL_SYNCDBMAP_SESSION.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._SESSIONID = value
                Me.SendPropertyChanged("SESSIONID")
            End If
        End Set
    End Property
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGIN_SYNCDBID", DbType:="SmallInt NOT NULL")>  _
    Public Property ORIGIN_SYNCDBID() As Short
        Get
            Return Me._ORIGIN_SYNCDBID
        End Get
        Set
            If ((Me._ORIGIN_SYNCDBID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ORIGIN_SYNCDBID = value
                Me.SendPropertyChanged("ORIGIN_SYNCDBID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DeleteOnNull: setting this reference to Nothing on a tracked row leads LINQ to SQL to delete
    ''' the row at SubmitChanges.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCDBMAP_SESSIONROW_FK", Storage:="_CTL_SYNCDBMAP_SESSION", ThisKey:="SYNCDBMAPID,SESSIONID", OtherKey:="SYNCDBMAPID,SESSIONID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property CTL_SYNCDBMAP_SESSION() As CTL_SYNCDBMAP_SESSION
        Get
            Return Me._CTL_SYNCDBMAP_SESSION.Entity
        End Get
        Set
            Dim previousValue As CTL_SYNCDBMAP_SESSION = Me._CTL_SYNCDBMAP_SESSION.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._CTL_SYNCDBMAP_SESSION.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' Cleared before Remove because the session's detach callback sets this
                    ' property to Nothing; that nested call then sees previousValue and value both
                    ' Nothing and does nothing.
                    Me._CTL_SYNCDBMAP_SESSION.Entity = Nothing
                    previousValue.CTL_SYNCDBMAP_SESSIONROW.Remove(Me)
                End If
                Me._CTL_SYNCDBMAP_SESSION.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    ' Add runs the session's attach callback, which assigns this same value again;
                    ' Entity already equals it, so the nested call returns at once.
                    value.CTL_SYNCDBMAP_SESSIONROW.Add(Me)
                    ' Keys are copied straight into the fields, bypassing the guarded setters. For
                    ' example, a session with SYNCDBMAPID 3 and SESSIONID 12 gives the row 3 and
                    ' 12, while Nothing resets both to 0.
                    Me._SYNCDBMAPID = value.SYNCDBMAPID
                    Me._SESSIONID = value.SESSIONID
                Else
                    Me._SYNCDBMAPID = CType(Nothing,Short)
                    Me._SESSIONID = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("CTL_SYNCDBMAP_SESSION")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, CTL_SYNCDBMAP_SESSIONROW.emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
