' Maps rows of dbo.TBL_SYSTABLEKEY for LINQ to SQL, one object per row identified by TABLEKEYID.
' Each column is a property that raises PropertyChanging before a real change and PropertyChanged
' after it. Each key belongs to one TBL_SYSTABLE through TABLEID and owns a set of
' TBL_SYSTABLEKEY_SYSCOLUMN rows that share its TABLEKEYID. Adding a row to that set runs
' attach_TBL_SYSTABLEKEY_SYSCOLUMN, which assigns the row's TBL_SYSTABLEKEY property; that setter
' places the row in this set and copies TABLEKEYID, so both ends and the key column agree
' whichever side the caller edits.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYSTABLEKEY")>  _
Public Class TBL_SYSTABLEKEY
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared by all instances, so every PropertyChanging notification reuses one empty-name args
    ''' object.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _TABLEKEYID As System.Guid
    
    Private _TABLEID As System.Guid
    
    Private _KEYTYPE As String
    
    Private _ISKEY As Boolean
    
    Private _ISCUSTOM As Boolean
    
    Private _ISREMOVEABLE As Boolean
    
    Private _NUMCOLUMNS As System.Byte
    
    Private _NAME As String
    
    Private _DISPLAYNAME As String
    
    Private _SQLTEXT As String
    
    Private _TBL_SYSTABLEKEY_SYSCOLUMN As EntitySet(Of TBL_SYSTABLEKEY_SYSCOLUMN)
    
    Private _TBL_SYSTABLE As EntityRef(Of TBL_SYSTABLE)
    
    Public Sub New()
        MyBase.New
        ' The callbacks tie this set to each row's own TBL_SYSTABLEKEY property. Without them,
        ' adding a row to the set would leave that row's TABLEKEYID and back-reference unchanged.
        Me._TBL_SYSTABLEKEY_SYSCOLUMN = New EntitySet(Of TBL_SYSTABLEKEY_SYSCOLUMN)(AddressOf Me.attach_TBL_SYSTABLEKEY_SYSCOLUMN, AddressOf Me.detach_TBL_SYSTABLEKEY_SYSCOLUMN)
        ' Reports HasLoadedOrAssignedValue as false until a table is loaded or assigned; the
        ' TABLEID setter relies on that flag.
        Me._TBL_SYSTABLE = New EntityRef(Of TBL_SYSTABLE)()
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEKEYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property TABLEKEYID() As System.Guid
        Get
            Return Me._TABLEKEYID
        End Get
        Set
            ' Comparing first means that re-assigning the current value raises no events and
            ' records no edit.
            If ((Me._TABLEKEYID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._TABLEKEYID = value
                Me.SendPropertyChanged("TABLEKEYID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property TABLEID() As System.Guid
        Get
            Return Me._TABLEID
        End Get
        Set
            If ((Me._TABLEID = value)  _
                        = false) Then
                ' Once the TBL_SYSTABLE reference is loaded or assigned, TABLEID and that
                ' reference must name the same table. A direct write would split them, so the
                ' setter throws and the change has to go through TBL_SYSTABLE.
                If Me._TBL_SYSTABLE.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._TABLEID = value
                Me.SendPropertyChanged("TABLEID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NChar(2) is fixed-length, so the database stores exactly two characters and pads a shorter
    ''' value. CanBeNull false declares the column non-nullable to the mapping.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KEYTYPE", DbType:="NChar(2) NOT NULL", CanBeNull:=false)>  _
    Public Property KEYTYPE() As String
        Get
            Return Me._KEYTYPE
        End Get
        Set
            If (String.Equals(Me._KEYTYPE, value) = false) Then
                Me.SendPropertyChanging
                Me._KEYTYPE = value
                Me.SendPropertyChanged("KEYTYPE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISKEY", DbType:="Bit NOT NULL")>  _
    Public Property ISKEY() As Boolean
        Get
            Return Me._ISKEY
        End Get
        Set
            If ((Me._ISKEY = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISKEY = value
                Me.SendPropertyChanged("ISKEY")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISCUSTOM", DbType:="Bit NOT NULL")>  _
    Public Property ISCUSTOM() As Boolean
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISREMOVEABLE", DbType:="Bit NOT NULL")>  _
    Public Property ISREMOVEABLE() As Boolean
        Get
            Return Me._ISREMOVEABLE
        End Get
        Set
            If ((Me._ISREMOVEABLE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISREMOVEABLE = value
                Me.SendPropertyChanged("ISREMOVEABLE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TinyInt maps to Byte, so this count ranges from 0 to 255.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUMCOLUMNS", DbType:="TinyInt NOT NULL")>  _
    Public Property NUMCOLUMNS() As System.Byte
        Get
            Return Me._NUMCOLUMNS
        End Get
        Set
            If ((Me._NUMCOLUMNS = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._NUMCOLUMNS = value
                Me.SendPropertyChanged("NUMCOLUMNS")
            End If
        End Set
    End Property
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISPLAYNAME", DbType:="NVarChar(64)")>  _
    Public Property DISPLAYNAME() As String
        Get
            Return Me._DISPLAYNAME
        End Get
        Set
            If (String.Equals(Me._DISPLAYNAME, value) = false) Then
                Me.SendPropertyChanging
                Me._DISPLAYNAME = value
                Me.SendPropertyChanged("DISPLAYNAME")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Holds up to 256 characters and, unlike NAME, may be null.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SQLTEXT", DbType:="NVarChar(256)")>  _
    Public Property SQLTEXT() As String
        Get
            Return Me._SQLTEXT
        End Get
        Set
            If (String.Equals(Me._SQLTEXT, value) = false) Then
                Me.SendPropertyChanging
                Me._SQLTEXT = value
                Me.SendPropertyChanged("SQLTEXT")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Linked rows are those whose TABLEKEYID equals this key's TABLEKEYID, and the mapping records
    ''' a cascading delete rule. Assign replaces the whole set, running the detach callback for rows
    ''' that leave and the attach callback for rows that enter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSTABLEKEY_SYSCOLUMN_TABLEKEYID_FK", Storage:="_TBL_SYSTABLEKEY_SYSCOLUMN", ThisKey:="TABLEKEYID", OtherKey:="TABLEKEYID", DeleteRule:="CASCADE")>  _
    Public Property TBL_SYSTABLEKEY_SYSCOLUMN() As EntitySet(Of TBL_SYSTABLEKEY_SYSCOLUMN)
        Get
            Return Me._TBL_SYSTABLEKEY_SYSCOLUMN
        End Get
        Set
            Me._TBL_SYSTABLEKEY_SYSCOLUMN.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSTABLEKEY_TABLEID_FK", Storage:="_TBL_SYSTABLE", ThisKey:="TABLEID", OtherKey:="TABLEID", IsForeignKey:=true)>  _
    Public Property TBL_SYSTABLE() As TBL_SYSTABLE
        Get
            Return Me._TBL_SYSTABLE.Entity
        End Get
        Set
            Dim previousValue As TBL_SYSTABLE = Me._TBL_SYSTABLE.Entity
            ' Also proceeds when the reference has never been loaded or assigned. So the first
            ' assignment, even of Nothing, is recorded and TABLEID is rewritten.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_SYSTABLE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' The stored entity is cleared before the old table's collection is told to
                    ' drop this key, so a callback that re-enters this setter with Nothing sees no
                    ' change and returns, ending the round trip.
                    Me._TBL_SYSTABLE.Entity = Nothing
                    previousValue.TBL_SYSTABLEKEY.Remove(Me)
                End If
                Me._TBL_SYSTABLE.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_SYSTABLEKEY.Add(Me)
                    ' TABLEID follows the assigned table: a table whose TABLEID is t makes this
                    ' TABLEID t. Assigning Nothing resets it to its type's default, because a Guid
                    ' cannot hold null.
                    Me._TABLEID = value.TABLEID
                Else
                    Me._TABLEID = Nothing
                End If
                Me.SendPropertyChanged("TBL_SYSTABLE")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Fires with an empty property name before the field is written, so a listener such as a
    ''' DataContext can record the original values first.
    ''' </summary>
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
    
    ''' <summary>
    ''' Called by the set when a row is added. It flags this key as changing, then sets the row's
    ''' TBL_SYSTABLEKEY, whose setter copies TABLEKEYID into the row. For example, adding a row to a
    ''' key whose TABLEKEYID is k leaves that row's TABLEKEYID equal to k.
    ''' </summary>
    Private Sub attach_TBL_SYSTABLEKEY_SYSCOLUMN(ByVal entity As TBL_SYSTABLEKEY_SYSCOLUMN)
        Me.SendPropertyChanging
        entity.TBL_SYSTABLEKEY = Me
    End Sub
    
    ''' <summary>
    ''' Called when a row leaves the set. Setting the row's TBL_SYSTABLEKEY to Nothing engages that
    ''' association's DeleteOnNull mapping, so the row is deleted on the next submit instead of
    ''' being kept without a key.
    ''' </summary>
    Private Sub detach_TBL_SYSTABLEKEY_SYSCOLUMN(ByVal entity As TBL_SYSTABLEKEY_SYSCOLUMN)
        Me.SendPropertyChanging
        entity.TBL_SYSTABLEKEY = Nothing
    End Sub
End Class
