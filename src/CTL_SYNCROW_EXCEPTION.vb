''' <summary>
''' Maps one row of the dbo.CTL_SYNCROW_EXCEPTION table for LINQ to SQL. Column values live in
''' private fields behind properties that raise PropertyChanging before and PropertyChanged after
''' each real change, so a DataContext can track edits. The foreign keys SYNCDBMAPID and TABLELUID
''' are paired with the CTL_SYNCDBMAP and CTL_SYNCTABLE references: setting a reference copies the
''' parent's key into the field, and once a reference is loaded or assigned its key property can no
''' longer be set directly. The CTL_SYNCDBMAP_ROWEXCEPTION collection keeps each member's
''' back-reference pointing at this row through attach and detach callbacks wired in the
''' constructor.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_SYNCROW_EXCEPTION")> _
Public Class CTL_SYNCROW_EXCEPTION
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared by every instance and every property: PropertyChanging is always raised with an empty
    ''' property name, so listeners learn that some column is about to change but not which one.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ROWEXCEPTIONID As Integer
    
    Private _SYNCDBMAPID As Short
    
    Private _SESSIONID As Integer
    
    Private _SYNCROWID As Global.System.Nullable(Of Integer)
    
    Private _TABLELUID As Short
    
    Private _ROWID1 As Global.System.Guid
    
    Private _ROWID2 As Global.System.Nullable(Of Global.System.Guid)
    
    Private _ROWID3 As Global.System.Nullable(Of Global.System.Guid)
    
    Private _DETAILS As String
    
    Private _STATUSNUM As Byte
    
    Private _DB_ERRORNUM As Global.System.Nullable(Of Integer)
    
    Private _ACTIONCODE As String
    
    Private _ACTIONDATE As Date
    
    Private _REF_ROWEXCEPTIONID As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Child rows whose ROWEXCEPTIONID matches this row's key; built in the constructor with
    ''' callbacks that set or clear each child's reference back to this row.
    ''' </summary>
    Private _CTL_SYNCDBMAP_ROWEXCEPTION As Global.System.Data.Linq.EntitySet(Of CTL_SYNCDBMAP_ROWEXCEPTION)
    
    ''' <summary>
    ''' Holder for the parent map row; its HasLoadedOrAssignedValue flag is what blocks direct
    ''' writes to SYNCDBMAPID.
    ''' </summary>
    Private _CTL_SYNCDBMAP As Global.System.Data.Linq.EntityRef(Of CTL_SYNCDBMAP)
    
    ''' <summary>
    ''' Holder for the parent table row; its HasLoadedOrAssignedValue flag blocks direct writes to
    ''' TABLELUID.
    ''' </summary>
    Private _CTL_SYNCTABLE As Global.System.Data.Linq.EntityRef(Of CTL_SYNCTABLE)
    
    Public Sub New()
        MyBase.New
        ' The attach and detach delegates run when an item is added to or removed from the set, so
        ' a child's CTL_SYNCROW_EXCEPTION reference follows its membership.
        Me._CTL_SYNCDBMAP_ROWEXCEPTION = New Global.System.Data.Linq.EntitySet(Of CTL_SYNCDBMAP_ROWEXCEPTION)(AddressOf Me.attach_CTL_SYNCDBMAP_ROWEXCEPTION, AddressOf Me.detach_CTL_SYNCDBMAP_ROWEXCEPTION)
        ' Both references start empty, with nothing loaded or assigned, so SYNCDBMAPID and
        ' TABLELUID can still be set directly on a new object.
        Me._CTL_SYNCDBMAP = New Global.System.Data.Linq.EntityRef(Of CTL_SYNCDBMAP)
        Me._CTL_SYNCTABLE = New Global.System.Data.Linq.EntityRef(Of CTL_SYNCTABLE)
    End Sub
    
    ''' <summary>
    ''' The database assigns this identity; AutoSync.OnInsert has LINQ to SQL read the generated
    ''' value back after the insert, so on a new object it stays 0 until SubmitChanges runs.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWEXCEPTIONID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property ROWEXCEPTIONID() As Integer
        Get
            Return Me._ROWEXCEPTIONID
        End Get
        Set
            ' Assigning the current value is a no-op that raises no events; the other column
            ' setters follow the same compare, notify, store, notify pattern.
            If ((Me._ROWEXCEPTIONID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ROWEXCEPTIONID = value
                Me.SendPropertyChanged("ROWEXCEPTIONID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt NOT NULL")>  _
    Public Property SYNCDBMAPID() As Short
        Get
            Return Me._SYNCDBMAPID
        End Get
        Set
            If ((Me._SYNCDBMAPID = value)  _
                        = false) Then
                ' Once the CTL_SYNCDBMAP reference is loaded or assigned, the key must change
                ' through that reference; writing the number here would let key and object
                ' disagree, so it throws. Reassigning the same number fails the outer check and
                ' never reaches this throw.
                If Me._CTL_SYNCDBMAP.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._SYNCDBMAPID = value
                Me.SendPropertyChanged("SYNCDBMAPID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SESSIONID", DbType:="Int NOT NULL")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", DbType:="Int")>  _
    Public Property SYNCROWID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._SYNCROWID
        End Get
        Set
            ' Nullable Equals treats two empty values as equal and an empty value as unequal to
            ' any number, so switching between Nothing and 0 counts as a change and raises both
            ' events.
            If (Me._SYNCROWID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SYNCROWID = value
                Me.SendPropertyChanged("SYNCROWID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", DbType:="SmallInt NOT NULL")>  _
    Public Property TABLELUID() As Short
        Get
            Return Me._TABLELUID
        End Get
        Set
            If ((Me._TABLELUID = value)  _
                        = false) Then
                ' Same guard as SYNCDBMAPID, tied to the CTL_SYNCTABLE reference.
                If Me._CTL_SYNCTABLE.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._TABLELUID = value
                Me.SendPropertyChanged("TABLELUID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID1", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property ROWID1() As Global.System.Guid
        Get
            Return Me._ROWID1
        End Get
        Set
            If ((Me._ROWID1 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ROWID1 = value
                Me.SendPropertyChanged("ROWID1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID2", DbType:="UniqueIdentifier")>  _
    Public Property ROWID2() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._ROWID2
        End Get
        Set
            If (Me._ROWID2.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ROWID2 = value
                Me.SendPropertyChanged("ROWID2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID3", DbType:="UniqueIdentifier")>  _
    Public Property ROWID3() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._ROWID3
        End Get
        Set
            If (Me._ROWID3.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ROWID3 = value
                Me.SendPropertyChanged("ROWID3")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILS", DbType:="NVarChar(1000)")>  _
    Public Property DETAILS() As String
        Get
            Return Me._DETAILS
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side and compares ordinally, so
            ' Nothing and an empty string count as different values, as do strings differing only
            ' in letter case.
            If (String.Equals(Me._DETAILS, value) = false) Then
                Me.SendPropertyChanging
                Me._DETAILS = value
                Me.SendPropertyChanged("DETAILS")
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DB_ERRORNUM", DbType:="Int")>  _
    Public Property DB_ERRORNUM() As Global.System.Nullable(Of Integer)
        Get
            Return Me._DB_ERRORNUM
        End Get
        Set
            If (Me._DB_ERRORNUM.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._DB_ERRORNUM = value
                Me.SendPropertyChanged("DB_ERRORNUM")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The setter enforces neither the non-null rule nor the two-character width; those exist only
    ''' in the mapping and the database column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONCODE", DbType:="Char(2) NOT NULL", CanBeNull:=false)>  _
    Public Property ACTIONCODE() As String
        Get
            Return Me._ACTIONCODE
        End Get
        Set
            If (String.Equals(Me._ACTIONCODE, value) = false) Then
                Me.SendPropertyChanging
                Me._ACTIONCODE = value
                Me.SendPropertyChanged("ACTIONCODE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONDATE", DbType:="DateTime NOT NULL")>  _
    Public Property ACTIONDATE() As Date
        Get
            Return Me._ACTIONDATE
        End Get
        Set
            ' Date equality compares ticks only, so two values for the same instant that differ
            ' only in Kind are treated as equal and raise nothing.
            If ((Me._ACTIONDATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ACTIONDATE = value
                Me.SendPropertyChanged("ACTIONDATE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REF_ROWEXCEPTIONID", DbType:="Int")>  _
    Public Property REF_ROWEXCEPTIONID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._REF_ROWEXCEPTIONID
        End Get
        Set
            If (Me._REF_ROWEXCEPTIONID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._REF_ROWEXCEPTIONID = value
                Me.SendPropertyChanged("REF_ROWEXCEPTIONID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' One-to-many link matched on ROWEXCEPTIONID at both ends; the CASCADE delete rule is mapping
    ''' metadata, and no code in this class removes children.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCDBMAP_ROWEXCEPTION_ROWEXCEPTIONID_FK", Storage:="_CTL_SYNCDBMAP_ROWEXCEPTION", ThisKey:="ROWEXCEPTIONID", OtherKey:="ROWEXCEPTIONID", DeleteRule:="CASCADE")>  _
    Public Property CTL_SYNCDBMAP_ROWEXCEPTION() As Global.System.Data.Linq.EntitySet(Of CTL_SYNCDBMAP_ROWEXCEPTION)
        Get
            Return Me._CTL_SYNCDBMAP_ROWEXCEPTION
        End Get
        Set
            ' Assign refills the existing EntitySet rather than replacing it, so the callbacks
            ' wired in the constructor stay attached.
            Me._CTL_SYNCDBMAP_ROWEXCEPTION.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' With DeleteOnNull, setting this reference to Nothing on a tracked row makes LINQ to SQL
    ''' delete the row on SubmitChanges instead of saving it without a map.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCROW_EXCEPTION_SYNCDBMAPID_FK", Storage:="_CTL_SYNCDBMAP", ThisKey:="SYNCDBMAPID", OtherKey:="SYNCDBMAPID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property CTL_SYNCDBMAP() As CTL_SYNCDBMAP
        Get
            Return Me._CTL_SYNCDBMAP.Entity
        End Get
        Set
            Dim previousValue As CTL_SYNCDBMAP = Me._CTL_SYNCDBMAP.Entity
            ' Proceeds when the parent differs, or when nothing was ever loaded or assigned; the
            ' second case lets assigning Nothing to a new object still mark the reference as
            ' assigned and reset SYNCDBMAPID to 0.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._CTL_SYNCDBMAP.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' Entity is cleared before leaving the old parent's collection, so if that
                    ' removal calls back into this setter with Nothing, the comparison sees no
                    ' change and returns instead of recursing.
                    Me._CTL_SYNCDBMAP.Entity = Nothing
                    previousValue.CTL_SYNCROW_EXCEPTION.Remove(Me)
                End If
                Me._CTL_SYNCDBMAP.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    ' Entity is already set when this row joins the new parent's collection, so a
                    ' call back into this setter finds no change. The key is then written straight
                    ' to the field, since the SYNCDBMAPID setter would now throw; assigning a map
                    ' whose SYNCDBMAPID is 7 leaves SYNCDBMAPID at 7.
                    value.CTL_SYNCROW_EXCEPTION.Add(Me)
                    Me._SYNCDBMAPID = value.SYNCDBMAPID
                Else
                    ' With no parent the key falls back to 0.
                    Me._SYNCDBMAPID = CType(0,Short)
                End If
                Me.SendPropertyChanged("CTL_SYNCDBMAP")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCROW_EXCEPTION_TABLELUID_FK", Storage:="_CTL_SYNCTABLE", ThisKey:="TABLELUID", OtherKey:="TABLELUID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property CTL_SYNCTABLE() As CTL_SYNCTABLE
        Get
            Return Me._CTL_SYNCTABLE.Entity
        End Get
        Set
            Dim previousValue As CTL_SYNCTABLE = Me._CTL_SYNCTABLE.Entity
            ' Same detach, attach and key-copy sequence as CTL_SYNCDBMAP, applied to TABLELUID;
            ' DeleteOnNull applies here too.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._CTL_SYNCTABLE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._CTL_SYNCTABLE.Entity = Nothing
                    previousValue.CTL_SYNCROW_EXCEPTION.Remove(Me)
                End If
                Me._CTL_SYNCTABLE.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.CTL_SYNCROW_EXCEPTION.Add(Me)
                    Me._TABLELUID = value.TABLELUID
                Else
                    Me._TABLELUID = CType(0,Short)
                End If
                Me.SendPropertyChanged("CTL_SYNCTABLE")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the event's backing delegate; the event is raised only when at
        ' least one handler is attached.
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            ' Each call builds new args carrying the property name, unlike the shared empty args
            ' used for PropertyChanging.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_CTL_SYNCDBMAP_ROWEXCEPTION(ByVal entity As CTL_SYNCDBMAP_ROWEXCEPTION)
        ' Runs when a child joins the collection: this row is announced as changing, then the
        ' child's reference is pointed at it.
        Me.SendPropertyChanging
        entity.CTL_SYNCROW_EXCEPTION = Me
    End Sub
    
    Private Sub detach_CTL_SYNCDBMAP_ROWEXCEPTION(ByVal entity As CTL_SYNCDBMAP_ROWEXCEPTION)
        Me.SendPropertyChanging
        ' Runs when a child leaves the collection: this row is announced as changing, then the
        ' child's reference is cleared, which on the child's side may carry its own delete or key
        ' rules.
        entity.CTL_SYNCROW_EXCEPTION = Nothing
    End Sub
End Class
