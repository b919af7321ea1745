' Maps rows of dbo.TBL_AL_SYNCDATA for LINQ to SQL, each holding a back-office value and a
' front-office value of up to 512 characters for one data mapping and one link. The data mapping
' key and the link key together form the primary key. Each key is bound to an association property
' whose parent entity governs it: assigning a parent copies its key and updates the parent's
' TBL_AL_SYNCDATA collection, and from then on the key can no longer be set directly. Setters
' compare before writing and notify listeners on both sides of each write.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System
Imports System.Linq.Expressions

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_AL_SYNCDATA")>  _
Public Class TBL_AL_SYNCDATA
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' Reused for all PropertyChanging events of this class, so listeners receive an empty property
    ''' name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _DATAMAPPINGID As System.Guid
    
    Private _LINKID As System.Guid
    
    Private _BACKOFFICEVALUE As String
    
    Private _FRONTOFFICEVALUE As String
    
    ''' <summary>
    ''' Parent data mapping row; while it holds a value, it decides DATAMAPPINGID.
    ''' </summary>
    Private _TBL_AL_DATAMAPPING As EntityRef(Of TBL_AL_DATAMAPPING)
    
    Private _TBL_AL_LINK As EntityRef(Of TBL_AL_LINK)
    
    Public Sub New()
        MyBase.New
        ' Starting from the empty EntityRef leaves both references unassigned, which is what
        ' allows DATAMAPPINGID and LINKID to be set directly on a new object.
        Me._TBL_AL_DATAMAPPING = CType(Nothing,EntityRef(Of TBL_AL_DATAMAPPING))
        Me._TBL_AL_LINK = CType(Nothing,EntityRef(Of TBL_AL_LINK))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATAMAPPINGID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property DATAMAPPINGID() As System.Guid
        Get
            Return Me._DATAMAPPINGID
        End Get
        Set
            ' Guids compare by value, so an unchanged key is a no-op.
            If ((Me._DATAMAPPINGID = value)  _
                        = false) Then
                ' Guards the pairing between key and reference: with a data mapping loaded or
                ' assigned, changing the key here would break that pairing, so the exception
                ' forces the change through TBL_AL_DATAMAPPING.
                If Me._TBL_AL_DATAMAPPING.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._DATAMAPPINGID = value
                Me.SendPropertyChanged("DATAMAPPINGID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LINKID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property LINKID() As System.Guid
        Get
            Return Me._LINKID
        End Get
        Set
            If ((Me._LINKID = value)  _
                        = false) Then
                ' The same rule holds for the link key: once that reference holds a value, assign
                ' TBL_AL_LINK instead.
                If Me._TBL_AL_LINK.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._LINKID = value
                Me.SendPropertyChanged("LINKID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BACKOFFICEVALUE", DbType:="NVarChar(512)")>  _
    Public Property BACKOFFICEVALUE() As String
        Get
            Return Me._BACKOFFICEVALUE
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side and compares ordinally, so a
            ' change in letter case counts as a change while Nothing to Nothing does not.
            If (String.Equals(Me._BACKOFFICEVALUE, value) = false) Then
                Me.SendPropertyChanging
                Me._BACKOFFICEVALUE = value
                Me.SendPropertyChanged("BACKOFFICEVALUE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FRONTOFFICEVALUE", DbType:="NVarChar(512)")>  _
    Public Property FRONTOFFICEVALUE() As String
        Get
            Return Me._FRONTOFFICEVALUE
        End Get
        Set
            ' Uses the same comparison as BACKOFFICEVALUE. SendPropertyChanging runs before the
            ' write, so a listener such as the LINQ to SQL change tracker can still read the old
            ' value.
            If (String.Equals(Me._FRONTOFFICEVALUE, value) = false) Then
                Me.SendPropertyChanging
                Me._FRONTOFFICEVALUE = value
                Me.SendPropertyChanged("FRONTOFFICEVALUE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="AL_SYNCDATA_DATAMAPPINGID_FK", Storage:="_TBL_AL_DATAMAPPING", ThisKey:="DATAMAPPINGID", OtherKey:="DATAMAPPINGID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_AL_DATAMAPPING() As TBL_AL_DATAMAPPING
        Get
            Return Me._TBL_AL_DATAMAPPING.Entity
        End Get
        Set
            Dim previousValue As TBL_AL_DATAMAPPING = Me._TBL_AL_DATAMAPPING.Entity
            ' Runs when a different data mapping is given or the reference has never been loaded
            ' or assigned; the second case lets assigning Nothing to a new object mark the
            ' reference as settled.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_AL_DATAMAPPING.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' Clearing first means that if removal from the old parent's collection comes
                    ' back into this setter, the setter sees no change and returns.
                    Me._TBL_AL_DATAMAPPING.Entity = Nothing
                    previousValue.TBL_AL_SYNCDATA.Remove(Me)
                End If
                Me._TBL_AL_DATAMAPPING.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_AL_SYNCDATA.Add(Me)
                    ' Written to the field directly, since the DATAMAPPINGID setter would now
                    ' throw. For example, a mapping whose DATAMAPPINGID is M makes this row's
                    ' DATAMAPPINGID M and places the row in that mapping's TBL_AL_SYNCDATA.
                    Me._DATAMAPPINGID = value.DATAMAPPINGID
                Else
                    ' Detaching resets the key to the Guid default; DeleteOnNull on the
                    ' association means LINQ to SQL deletes this row on submit.
                    Me._DATAMAPPINGID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_AL_DATAMAPPING")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="AL_SYNCDATA_LINKID_FK", Storage:="_TBL_AL_LINK", ThisKey:="LINKID", OtherKey:="LINKID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_AL_LINK() As TBL_AL_LINK
        Get
            Return Me._TBL_AL_LINK.Entity
        End Get
        Set
            Dim previousValue As TBL_AL_LINK = Me._TBL_AL_LINK.Entity
            ' Same sequence as TBL_AL_DATAMAPPING, applied to the link and LINKID.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_AL_LINK.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_AL_LINK.Entity = Nothing
                    previousValue.TBL_AL_SYNCDATA.Remove(Me)
                End If
                Me._TBL_AL_LINK.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_AL_SYNCDATA.Add(Me)
                    Me._LINKID = value.LINKID
                Else
                    Me._LINKID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_AL_LINK")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        ' Raises the event only when a handler is subscribed to its generated backing field.
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        ' A new args object is created per call and carries the changed property's name.
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
