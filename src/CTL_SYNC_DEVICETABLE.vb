' Maps dbo.CTL_SYNC_DEVICETABLE, a row keyed by the pair SYNCDB_TYPENUM and TABLELUID. Each key is
' also a foreign key to a parent entity held in an EntityRef. The association setters keep both
' sides consistent: they detach the row from the old parent's CTL_SYNC_DEVICETABLE collection,
' attach it to the new one, and copy the parent's key into the matching key field. The plain key
' setters refuse to run once the related parent has been loaded or assigned, so a key and its
' reference can't disagree.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Collections.Generic
Imports System.Linq.Expressions
Imports System.ComponentModel

<Table(Name:="dbo.CTL_SYNC_DEVICETABLE")> _
Public Class CTL_SYNC_DEVICETABLE
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared, name-less changing arguments reused by every notification to avoid an allocation per
    ''' set.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _SYNCDB_TYPENUM As Byte

    Private _TABLELUID As Short

    Private _TBL_SYNCDBTYPE As EntityRef(Of TBL_SYNCDBTYPE)

    Private _CTL_SYNCTABLE As EntityRef(Of CTL_SYNCTABLE)

    Public Sub New()
        MyBase.New
        ' Both references start unloaded; HasLoadedOrAssignedValue stays false until a parent is
        ' loaded or assigned, and both the key setters and the association setters test it.
        Me._TBL_SYNCDBTYPE = New EntityRef(Of TBL_SYNCDBTYPE)
        Me._CTL_SYNCTABLE = New EntityRef(Of CTL_SYNCTABLE)
    End Sub

    <Column(Storage:="_SYNCDB_TYPENUM", DbType:="TinyInt NOT NULL", IsPrimaryKey:=true)>  _
    Public Property SYNCDB_TYPENUM() As Byte
        Get
            Return Me._SYNCDB_TYPENUM
        End Get
        Set(ByVal value As Byte)
            If ((Me._SYNCDB_TYPENUM = value)  _
                        = false) Then
                ' Once the parent is loaded or assigned, the key must change through
                ' TBL_SYNCDBTYPE; changing it here would leave the reference holding a different
                ' TYPENUM, so it throws instead.
                If Me._TBL_SYNCDBTYPE.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._SYNCDB_TYPENUM = value
                Me.SendPropertyChanged("SYNCDB_TYPENUM")
            End If
        End Set
    End Property
    
    <Column(Storage:="_TABLELUID", DbType:="SmallInt NOT NULL", IsPrimaryKey:=true)>  _
    Public Property TABLELUID() As Short
        Get
            Return Me._TABLELUID
        End Get
        Set(ByVal value As Short)
            If ((Me._TABLELUID = value)  _
                        = false) Then
                ' Same guard for TABLELUID against the CTL_SYNCTABLE reference.
                If Me._CTL_SYNCTABLE.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._TABLELUID = value
                Me.SendPropertyChanged("TABLELUID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DeleteOnNull means that setting this reference to Nothing marks the row for deletion on
    ''' submit rather than leaving it without a parent.
    ''' </summary>
    <Association(Name:="SYNC_DEVICETABLE_SYNCDB_TYPENUM_FK", Storage:="_TBL_SYNCDBTYPE", ThisKey:="SYNCDB_TYPENUM", OtherKey:="TYPENUM", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_SYNCDBTYPE() As TBL_SYNCDBTYPE
        Get
            Return Me._TBL_SYNCDBTYPE.Entity
        End Get
        Set(ByVal value As TBL_SYNCDBTYPE)
            Dim previousValue As TBL_SYNCDBTYPE = Me._TBL_SYNCDBTYPE.Entity
            ' Runs when the parent differs or when the reference was never loaded or assigned, so
            ' assigning Nothing to a fresh entity still records the assignment and sets the key to
            ' 0.
            If ((Object.Equals(previousValue, value) _
                        = false)  _
                        OrElse (Me._TBL_SYNCDBTYPE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared before Remove, so the old parent's collection is
                    ' updated after this row no longer points at it.
                    Me._TBL_SYNCDBTYPE.Entity = Nothing
                    previousValue.CTL_SYNC_DEVICETABLE.Remove(Me)
                End If
                Me._TBL_SYNCDBTYPE.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTL_SYNC_DEVICETABLE.Add(Me)
                    ' The key field is written directly rather than through SYNCDB_TYPENUM, whose
                    ' setter would throw now that the reference has an assigned value.
                    Me._SYNCDB_TYPENUM = value.TYPENUM
                Else
                    ' With no parent, the key falls back to 0: a row with TYPENUM 3 that is set to
                    ' Nothing ends with SYNCDB_TYPENUM 0.
                    Me._SYNCDB_TYPENUM = CType(0,Byte)
                End If
                Me.SendPropertyChanged("TBL_SYNCDBTYPE")
            End If
        End Set
    End Property
    
    <Association(Name:="SYNC_DEVICETABLE_TABLELUID_FK", Storage:="_CTL_SYNCTABLE", ThisKey:="TABLELUID", OtherKey:="TABLELUID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property CTL_SYNCTABLE() As CTL_SYNCTABLE
        Get
            Return Me._CTL_SYNCTABLE.Entity
        End Get
        Set(ByVal value As CTL_SYNCTABLE)
            Dim previousValue As CTL_SYNCTABLE = Me._CTL_SYNCTABLE.Entity
            ' Same rules as TBL_SYNCDBTYPE, applied to the CTL_SYNCTABLE parent and the TABLELUID
            ' key it supplies.
            If ((Object.Equals(previousValue, value) _
                        = false)  _
                        OrElse (Me._CTL_SYNCTABLE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._CTL_SYNCTABLE.Entity = Nothing
                    previousValue.CTL_SYNC_DEVICETABLE.Remove(Me)
                End If
                Me._CTL_SYNCTABLE.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTL_SYNC_DEVICETABLE.Add(Me)
                    Me._TABLELUID = value.TABLELUID
                Else
                    Me._TABLELUID = CType(0,Short)
                End If
                Me.SendPropertyChanged("CTL_SYNCTABLE")
            End If
        End Set
    End Property
    

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
