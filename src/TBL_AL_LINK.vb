' Maps one row of dbo.TBL_AL_LINK as a LINQ to SQL entity keyed by LINKID. It ties one contact to
' one driver configuration through two GUID foreign keys and carries a back-office type byte, a
' back-office id, a primary-link flag and two 64-character hash strings. Each foreign key has both
' a raw GUID property and an EntityRef-backed object property. Setting the object property updates
' that parent's TBL_AL_LINK set and copies the parent's key into the raw field; from then on, the
' raw setter refuses a different key. Child TBL_AL_SYNCDATA rows sit in an EntitySet whose
' handlers keep their back-reference to this link in step.
Imports System.Data.Linq

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_AL_LINK")>  _
Public Class TBL_AL_LINK
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared, nameless args instance serves every PropertyChanging notification of this class.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _LINKID As System.Guid

    Private _LINKDRIVERCLSID As System.Guid

    ''' <summary>
    ''' Mapped to a TinyInt NOT NULL column, so the Byte range 0 to 255 matches the column.
    ''' </summary>
    Private _BACKOFFICETYPENUM As Byte

    Private _BACKOFFICEID As String

    Private _CONTACTID As System.Guid

    Private _ISPRIMARYLINK As Boolean

    Private _BACKOFFICEHASH As String

    Private _FRONTOFFICEHASH As String

    ''' <summary>
    ''' An EntityRef reports HasLoadedOrAssignedValue once its entity has been loaded or assigned;
    ''' the two key setters below check that flag.
    ''' </summary>
    Private _TBL_CONTACT As EntityRef(Of TBL_CONTACT)

    Private _TBL_AL_DRIVERCONFIG As EntityRef(Of TBL_AL_DRIVERCONFIG)

    Private _TBL_AL_SYNCDATA As EntitySet(Of TBL_AL_SYNCDATA)

    Public Sub New()
        MyBase.New()
        Me._TBL_CONTACT = New EntityRef(Of TBL_CONTACT)()
        Me._TBL_AL_DRIVERCONFIG = New EntityRef(Of TBL_AL_DRIVERCONFIG)()
        ' The two references start empty, while the sync-data set gets its attach and detach
        ' handlers here so that later adds and removes update each row's TBL_AL_LINK.
        Me._TBL_AL_SYNCDATA = New EntitySet(Of TBL_AL_SYNCDATA)(AddressOf Me.attach_TBL_AL_SYNCDATA, AddressOf Me.detach_TBL_AL_SYNCDATA)
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LINKID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property LINKID() As System.Guid
        Get
            Return Me._LINKID
        End Get
        Set
            If ((Me._LINKID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._LINKID = value
                Me.SendPropertyChanged("LINKID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LINKDRIVERCLSID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property LINKDRIVERCLSID() As System.Guid
        Get
            Return Me._LINKDRIVERCLSID
        End Get
        Set
            If ((Me._LINKDRIVERCLSID = value)  _
                        = false) Then
                ' Example: on a new link, setting LINKDRIVERCLSID to g succeeds because the
                ' reference was neither loaded nor assigned. Once TBL_AL_DRIVERCONFIG has been set
                ' or loaded, a different GUID throws ForeignKeyReferenceAlreadyHasValueException,
                ' while the same GUID is skipped by the comparison above.
                If Me._TBL_AL_DRIVERCONFIG.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._LINKDRIVERCLSID = value
                Me.SendPropertyChanged("LINKDRIVERCLSID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BACKOFFICETYPENUM", DbType:="TinyInt NOT NULL")>  _
    Public Property BACKOFFICETYPENUM() As Byte
        Get
            Return Me._BACKOFFICETYPENUM
        End Get
        Set
            If ((Me._BACKOFFICETYPENUM = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._BACKOFFICETYPENUM = value
                Me.SendPropertyChanged("BACKOFFICETYPENUM")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BACKOFFICEID", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property BACKOFFICEID() As String
        Get
            Return Me._BACKOFFICEID
        End Get
        Set
            If (String.Equals(Me._BACKOFFICEID, value) = false) Then
                Me.SendPropertyChanging
                Me._BACKOFFICEID = value
                Me.SendPropertyChanged("BACKOFFICEID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property CONTACTID() As System.Guid
        Get
            Return Me._CONTACTID
        End Get
        Set
            If ((Me._CONTACTID = value)  _
                        = false) Then
                ' Same guard as the driver key: once a TBL_CONTACT is loaded or assigned, the key
                ' can change only through that reference.
                If Me._TBL_CONTACT.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._CONTACTID = value
                Me.SendPropertyChanged("CONTACTID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISPRIMARYLINK", DbType:="Bit NOT NULL")>  _
    Public Property ISPRIMARYLINK() As Boolean
        Get
            Return Me._ISPRIMARYLINK
        End Get
        Set
            If ((Me._ISPRIMARYLINK = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISPRIMARYLINK = value
                Me.SendPropertyChanged("ISPRIMARYLINK")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BACKOFFICEHASH", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property BACKOFFICEHASH() As String
        Get
            Return Me._BACKOFFICEHASH
        End Get
        Set
            If (String.Equals(Me._BACKOFFICEHASH, value) = false) Then
                Me.SendPropertyChanging
                Me._BACKOFFICEHASH = value
                Me.SendPropertyChanged("BACKOFFICEHASH")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FRONTOFFICEHASH", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property FRONTOFFICEHASH() As String
        Get
            Return Me._FRONTOFFICEHASH
        End Get
        Set
            If (String.Equals(Me._FRONTOFFICEHASH, value) = false) Then
                Me.SendPropertyChanging
                Me._FRONTOFFICEHASH = value
                Me.SendPropertyChanged("FRONTOFFICEHASH")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DeleteOnNull tells LINQ to SQL to delete this link on SubmitChanges when its contact
    ''' reference is set to Nothing, instead of saving it with an empty key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="AL_LINK_CONTACTID_FK", Storage:="_TBL_CONTACT", ThisKey:="CONTACTID", OtherKey:="CONTACTID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_CONTACT() As TBL_CONTACT
        Get
            Return Me._TBL_CONTACT.Entity
        End Get
        Set
            Dim previousValue As TBL_CONTACT = Me._TBL_CONTACT.Entity
            ' The OrElse clause lets the first assignment run even when the value equals the
            ' current one (both Nothing on a new link), so the reference becomes marked as
            ' assigned and the CONTACTID guard takes effect.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_CONTACT.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) = false) Then
                    ' The reference is cleared before Remove, so if removal calls back into this
                    ' setter with Nothing, it finds Nothing already assigned and returns without
                    ' recursing.
                    Me._TBL_CONTACT.Entity = Nothing
                    previousValue.TBL_AL_LINK.Remove(Me)
                End If
                ' The new contact is stored before Add for the same reason: a call back with this
                ' value finds it already held.
                Me._TBL_CONTACT.Entity = value
                If ((value Is Nothing) = false) Then
                    value.TBL_AL_LINK.Add(Me)
                    ' Writes the field directly rather than CONTACTID, whose setter would throw
                    ' now that the reference holds a value.
                    Me._CONTACTID = value.CONTACTID
                Else
                    ' With no contact, the key falls back to the default Guid.
                    Me._CONTACTID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_CONTACT")
            End If
        End Set
    End Property

    ''' <summary>
    ''' No DeleteOnNull here, so setting the driver config to Nothing only resets LINKDRIVERCLSID
    ''' and leaves the link to be saved.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="AL_LINK_LINKDRIVERCLSID_FK", Storage:="_TBL_AL_DRIVERCONFIG", ThisKey:="LINKDRIVERCLSID", OtherKey:="LINKDRIVERCLSID", IsForeignKey:=true)>  _
    Public Property TBL_AL_DRIVERCONFIG() As TBL_AL_DRIVERCONFIG
        Get
            Return Me._TBL_AL_DRIVERCONFIG.Entity
        End Get
        Set
            Dim previousValue As TBL_AL_DRIVERCONFIG = Me._TBL_AL_DRIVERCONFIG.Entity
            ' Trace: setting link.TBL_AL_DRIVERCONFIG = cfg stores cfg and then calls
            ' cfg.TBL_AL_LINK.Add(link). That set's attach handler assigns cfg to this property
            ' again; the inner call finds the same, already assigned value and does nothing.
            ' Control then returns here and copies cfg.LINKDRIVERCLSID into the key.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_AL_DRIVERCONFIG.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) = false) Then
                    Me._TBL_AL_DRIVERCONFIG.Entity = Nothing
                    previousValue.TBL_AL_LINK.Remove(Me)
                End If
                Me._TBL_AL_DRIVERCONFIG.Entity = value
                If ((value Is Nothing) = false) Then
                    value.TBL_AL_LINK.Add(Me)
                    Me._LINKDRIVERCLSID = value.LINKDRIVERCLSID
                Else
                    Me._LINKDRIVERCLSID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_AL_DRIVERCONFIG")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CASCADE is the database rule for sync-data rows when this link's row is deleted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="AL_SYNCDATA_LINKID_FK", Storage:="_TBL_AL_SYNCDATA", ThisKey:="LINKID", OtherKey:="LINKID", DeleteRule:="CASCADE")>  _
    Public Property TBL_AL_SYNCDATA() As EntitySet(Of TBL_AL_SYNCDATA)
        Get
            Return Me._TBL_AL_SYNCDATA
        End Get
        Set
            Me._TBL_AL_SYNCDATA.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = false) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Runs when a sync-data row is added to the set: this link is announced as changing, then the
    ''' row's TBL_AL_LINK reference is pointed here.
    ''' </summary>
    Private Sub attach_TBL_AL_SYNCDATA(ByVal entity As TBL_AL_SYNCDATA)
        Me.SendPropertyChanging
        entity.TBL_AL_LINK = Me
    End Sub

    ''' <summary>
    ''' Runs when a sync-data row leaves the set: after the changing notice, the row's reference to
    ''' this link is cleared.
    ''' </summary>
    Private Sub detach_TBL_AL_SYNCDATA(ByVal entity As TBL_AL_SYNCDATA)
        Me.SendPropertyChanging
        entity.TBL_AL_LINK = Nothing
    End Sub
End Class
