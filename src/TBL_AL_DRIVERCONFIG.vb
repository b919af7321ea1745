' Maps one row of the dbo.TBL_AL_DRIVERCONFIG table as a LINQ to SQL entity keyed by a GUID,
' holding an application name, a connection string and a current-driver flag. It also holds four
' child collections whose rows refer back to it through their own LINKDRIVERCLSID column. Each
' scalar setter raises PropertyChanging before a real change and PropertyChanged after it, which
' lets the data context's change tracker notice edits. The child collections are EntitySets wired
' in the constructor to private attach and detach handlers, so adding or removing a child through
' a collection also sets or clears that child's back-reference to this object.
Imports System.Data.Linq

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_AL_DRIVERCONFIG")>  _
Public Class TBL_AL_DRIVERCONFIG
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance serves every PropertyChanging notification; its property name is empty,
    ''' so listeners learn only that some value of this object is about to change, not which one.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _LINKDRIVERCLSID As System.Guid

    Private _APPNAME As String

    Private _CONNECTSTRING As String

    Private _ISCURRENTDRIVER As Boolean

    Private _TBL_AL_ACTIVITY As EntitySet(Of TBL_AL_ACTIVITY)

    Private _TBL_AL_DATAMAPPING As EntitySet(Of TBL_AL_DATAMAPPING)

    Private _TBL_AL_LINK As EntitySet(Of TBL_AL_LINK)

    Private _TBL_AL_USERSETTING As EntitySet(Of TBL_AL_USERSETTING)

    Public Sub New()
        MyBase.New()
        ' The sets must exist before any use, because each collection getter returns its field
        ' with no null check; the handler pair given to each set keeps both ends of the
        ' association in step whenever items are added or removed.
        Me._TBL_AL_ACTIVITY = New EntitySet(Of TBL_AL_ACTIVITY)(AddressOf Me.attach_TBL_AL_ACTIVITY, AddressOf Me.detach_TBL_AL_ACTIVITY)
        Me._TBL_AL_DATAMAPPING = New EntitySet(Of TBL_AL_DATAMAPPING)(AddressOf Me.attach_TBL_AL_DATAMAPPING, AddressOf Me.detach_TBL_AL_DATAMAPPING)
        Me._TBL_AL_LINK = New EntitySet(Of TBL_AL_LINK)(AddressOf Me.attach_TBL_AL_LINK, AddressOf Me.detach_TBL_AL_LINK)
        Me._TBL_AL_USERSETTING = New EntitySet(Of TBL_AL_USERSETTING)(AddressOf Me.attach_TBL_AL_USERSETTING, AddressOf Me.detach_TBL_AL_USERSETTING)
    End Sub

    ''' <summary>
    ''' Primary key; each of the four child associations below joins its own LINKDRIVERCLSID column
    ''' to this value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LINKDRIVERCLSID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property LINKDRIVERCLSID() As System.Guid
        Get
            Return Me._LINKDRIVERCLSID
        End Get
        Set
            ' Setters compare first, so assigning the value already held raises no events and does
            ' not mark the object as changed.
            If ((Me._LINKDRIVERCLSID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._LINKDRIVERCLSID = value
                Me.SendPropertyChanged("LINKDRIVERCLSID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_APPNAME", DbType:="NVarChar(512)")>  _
    Public Property APPNAME() As String
        Get
            Return Me._APPNAME
        End Get
        Set
            ' The shared String.Equals treats two Nothing values as equal, so going from Nothing
            ' to Nothing is also a no-op.
            If (String.Equals(Me._APPNAME, value) = false) Then
                Me.SendPropertyChanging
                Me._APPNAME = value
                Me.SendPropertyChanged("APPNAME")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTSTRING", DbType:="NVarChar(512)")>  _
    Public Property CONNECTSTRING() As String
        Get
            Return Me._CONNECTSTRING
        End Get
        Set
            If (String.Equals(Me._CONNECTSTRING, value) = false) Then
                Me.SendPropertyChanging
                Me._CONNECTSTRING = value
                Me.SendPropertyChanged("CONNECTSTRING")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISCURRENTDRIVER", DbType:="Bit NOT NULL")>  _
    Public Property ISCURRENTDRIVER() As Boolean
        Get
            Return Me._ISCURRENTDRIVER
        End Get
        Set
            If ((Me._ISCURRENTDRIVER = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISCURRENTDRIVER = value
                Me.SendPropertyChanged("ISCURRENTDRIVER")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This side has no IsForeignKey, so the key lives on the TBL_AL_ACTIVITY rows. DeleteRule
    ''' records the database rule for deleting this row: NO ACTION here and on the data-mapping and
    ''' link sets, CASCADE only on the user-setting set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="AL_ACTIVITY_LINKDRIVERCLSID_FK", Storage:="_TBL_AL_ACTIVITY", ThisKey:="LINKDRIVERCLSID", OtherKey:="LINKDRIVERCLSID", DeleteRule:="NO ACTION")>  _
    Public Property TBL_AL_ACTIVITY() As EntitySet(Of TBL_AL_ACTIVITY)
        Get
            Return Me._TBL_AL_ACTIVITY
        End Get
        Set
            ' Assign changes the contents of the existing set rather than replacing the field, so
            ' the attach and detach handlers wired in the constructor stay attached.
            Me._TBL_AL_ACTIVITY.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="AL_DATAMAPPING_LINKDRIVERCLSID_FK", Storage:="_TBL_AL_DATAMAPPING", ThisKey:="LINKDRIVERCLSID", OtherKey:="LINKDRIVERCLSID", DeleteRule:="NO ACTION")>  _
    Public Property TBL_AL_DATAMAPPING() As EntitySet(Of TBL_AL_DATAMAPPING)
        Get
            Return Me._TBL_AL_DATAMAPPING
        End Get
        Set
            Me._TBL_AL_DATAMAPPING.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="AL_LINK_LINKDRIVERCLSID_FK", Storage:="_TBL_AL_LINK", ThisKey:="LINKDRIVERCLSID", OtherKey:="LINKDRIVERCLSID", DeleteRule:="NO ACTION")>  _
    Public Property TBL_AL_LINK() As EntitySet(Of TBL_AL_LINK)
        Get
            Return Me._TBL_AL_LINK
        End Get
        Set
            Me._TBL_AL_LINK.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="AL_USERSETTING_LINKDRIVERCLSID_FK", Storage:="_TBL_AL_USERSETTING", ThisKey:="LINKDRIVERCLSID", OtherKey:="LINKDRIVERCLSID", DeleteRule:="CASCADE")>  _
    Public Property TBL_AL_USERSETTING() As EntitySet(Of TBL_AL_USERSETTING)
        Get
            Return Me._TBL_AL_USERSETTING
        End Get
        Set
            Me._TBL_AL_USERSETTING.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the backing field Visual Basic generates for the event; it is
        ' Nothing while no handler is attached, and then nothing is raised.
        If ((Me.PropertyChangingEvent Is Nothing) = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing notification, these args carry the property name, so listeners can tell
    ''' which value changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = false) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Runs when an activity is added to the set: this object is announced as changing first, then
    ''' the child's reference is pointed here.
    ''' </summary>
    Private Sub attach_TBL_AL_ACTIVITY(ByVal entity As TBL_AL_ACTIVITY)
        Me.SendPropertyChanging
        entity.TBL_AL_DRIVERCONFIG = Me
    End Sub

    Private Sub detach_TBL_AL_ACTIVITY(ByVal entity As TBL_AL_ACTIVITY)
        Me.SendPropertyChanging
        entity.TBL_AL_DRIVERCONFIG = Nothing
    End Sub

    Private Sub attach_TBL_AL_DATAMAPPING(ByVal entity As TBL_AL_DATAMAPPING)
        Me.SendPropertyChanging
        entity.TBL_AL_DRIVERCONFIG = Me
    End Sub

    Private Sub detach_TBL_AL_DATAMAPPING(ByVal entity As TBL_AL_DATAMAPPING)
        Me.SendPropertyChanging
        entity.TBL_AL_DRIVERCONFIG = Nothing
    End Sub

    ''' <summary>
    ''' Trace for a link L added to cfg.TBL_AL_LINK: this sets L.TBL_AL_DRIVERCONFIG = cfg. That
    ''' setter stores cfg and copies cfg.LINKDRIVERCLSID into L's foreign key, so L joins this row
    ''' on submit.
    ''' </summary>
    Private Sub attach_TBL_AL_LINK(ByVal entity As TBL_AL_LINK)
        Me.SendPropertyChanging
        entity.TBL_AL_DRIVERCONFIG = Me
    End Sub

    ''' <summary>
    ''' For a link, clearing the reference also resets its LINKDRIVERCLSID to the default Guid.
    ''' </summary>
    Private Sub detach_TBL_AL_LINK(ByVal entity As TBL_AL_LINK)
        Me.SendPropertyChanging
        entity.TBL_AL_DRIVERCONFIG = Nothing
    End Sub

    Private Sub attach_TBL_AL_USERSETTING(ByVal entity As TBL_AL_USERSETTING)
        Me.SendPropertyChanging
        entity.TBL_AL_DRIVERCONFIG = Me
    End Sub

    ''' <summary>
    ''' Clears the setting's back-reference after announcing the change on this object, mirroring
    ''' the attach handler above.
    ''' </summary>
    Private Sub detach_TBL_AL_USERSETTING(ByVal entity As TBL_AL_USERSETTING)
        Me.SendPropertyChanging
        entity.TBL_AL_DRIVERCONFIG = Nothing
    End Sub
End Class
