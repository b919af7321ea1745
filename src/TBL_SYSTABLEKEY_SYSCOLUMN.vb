' Maps dbo.TBL_SYSTABLEKEY_SYSCOLUMN, a link table whose rows pair one TBL_SYSTABLEKEY with one
' TBL_SYSCOLUMN and record the column's ORDINAL within that key. TABLEKEYID and COLUMNID together
' form the primary key, and each is also a foreign key backed by an EntityRef. A key column can be
' written directly only while its reference is unloaded and unassigned; after that it follows the
' reference setter. Those setters also add this row to, and remove it from, the parent's
' collection, keeping both sides consistent.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYSTABLEKEY_SYSCOLUMN")>  _
Public Class TBL_SYSTABLEKEY_SYSCOLUMN
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' One args object with an empty property name, shared by all instances for every
    ''' PropertyChanging notification.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _TABLEKEYID As System.Guid
    
    Private _COLUMNID As System.Guid
    
    Private _ORDINAL As System.Int16
    
    Private _TBL_SYSCOLUMN As EntityRef(Of TBL_SYSCOLUMN)
    
    Private _TBL_SYSTABLEKEY As EntityRef(Of TBL_SYSTABLEKEY)
    
    Public Sub New()
        MyBase.New
        Me._TBL_SYSCOLUMN = New EntityRef(Of TBL_SYSCOLUMN)()
        ' Both references start empty, so TABLEKEYID and COLUMNID stay writable until a parent is
        ' loaded or assigned.
        Me._TBL_SYSTABLEKEY = New EntityRef(Of TBL_SYSTABLEKEY)()
    End Sub
    
    ''' <summary>
    ''' Together with COLUMNID this forms a composite primary key, so one column can appear only
    ''' once per table key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEKEYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property TABLEKEYID() As System.Guid
        Get
            Return Me._TABLEKEYID
        End Get
        Set
            If ((Me._TABLEKEYID = value)  _
                        = false) Then
                ' Throws when the TBL_SYSTABLEKEY reference is already loaded or assigned, so the
                ' key and the parent object cannot disagree. To change it, assign the reference
                ' instead.
                If Me._TBL_SYSTABLEKEY.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._TABLEKEYID = value
                Me.SendPropertyChanged("TABLEKEYID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property COLUMNID() As System.Guid
        Get
            Return Me._COLUMNID
        End Get
        Set
            If ((Me._COLUMNID = value)  _
                        = false) Then
                ' The same guard as TABLEKEYID, here against the TBL_SYSCOLUMN reference.
                If Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._COLUMNID = value
                Me.SendPropertyChanged("COLUMNID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallInt maps to Int16, which gives the position a range of -32768 to 32767.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORDINAL", DbType:="SmallInt NOT NULL")>  _
    Public Property ORDINAL() As System.Int16
        Get
            Return Me._ORDINAL
        End Get
        Set
            If ((Me._ORDINAL = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ORDINAL = value
                Me.SendPropertyChanged("ORDINAL")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSTABLEKEY_SYSCOLUMN_COLUMNID_FK", Storage:="_TBL_SYSCOLUMN", ThisKey:="COLUMNID", OtherKey:="COLUMNID", IsForeignKey:=true)>  _
    Public Property TBL_SYSCOLUMN() As TBL_SYSCOLUMN
        Get
            Return Me._TBL_SYSCOLUMN.Entity
        End Get
        Set
            Dim previousValue As TBL_SYSCOLUMN = Me._TBL_SYSCOLUMN.Entity
            ' Also proceeds when the reference was never loaded or assigned, so a first assignment
            ' of Nothing is recorded and COLUMNID is reset.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' The stored column is cleared before Remove, so if the old column's
                    ' collection calls back into this setter with Nothing, the equality test sees
                    ' no change and the call returns.
                    Me._TBL_SYSCOLUMN.Entity = Nothing
                    previousValue.TBL_SYSTABLEKEY_SYSCOLUMN.Remove(Me)
                End If
                Me._TBL_SYSCOLUMN.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_SYSTABLEKEY_SYSCOLUMN.Add(Me)
                    ' COLUMNID is copied from the assigned column. Assigning Nothing resets it to
                    ' its type's default, since Guid is not nullable.
                    Me._COLUMNID = value.COLUMNID
                Else
                    Me._COLUMNID = Nothing
                End If
                Me.SendPropertyChanged("TBL_SYSCOLUMN")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DeleteOnNull makes LINQ to SQL delete this row at the next submit when this reference is set
    ''' to Nothing. Removing the row from a TBL_SYSTABLEKEY's set does exactly that through the
    ''' detach callback.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSTABLEKEY_SYSCOLUMN_TABLEKEYID_FK", Storage:="_TBL_SYSTABLEKEY", ThisKey:="TABLEKEYID", OtherKey:="TABLEKEYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_SYSTABLEKEY() As TBL_SYSTABLEKEY
        Get
            Return Me._TBL_SYSTABLEKEY.Entity
        End Get
        Set
            Dim previousValue As TBL_SYSTABLEKEY = Me._TBL_SYSTABLEKEY.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_SYSTABLEKEY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_SYSTABLEKEY.Entity = Nothing
                    previousValue.TBL_SYSTABLEKEY_SYSCOLUMN.Remove(Me)
                End If
                Me._TBL_SYSTABLEKEY.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    ' Adding to the parent's set runs its attach callback, which assigns this
                    ' property again with the same key. The stored entity already equals it and is
                    ' marked assigned, so that nested call changes nothing.
                    value.TBL_SYSTABLEKEY_SYSCOLUMN.Add(Me)
                    ' For example, assigning a key whose TABLEKEYID is k sets this row's
                    ' TABLEKEYID to k.
                    Me._TABLEKEYID = value.TABLEKEYID
                Else
                    Me._TABLEKEYID = Nothing
                End If
                Me.SendPropertyChanged("TBL_SYSTABLEKEY")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
