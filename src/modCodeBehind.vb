' Maps four database tables to LINQ to SQL entity classes: dbo.CTL_USERPASSWORD_RESET,
' dbo.CTL_USERSESSION, dbo.CTL_WF_COMPLETEDSCOPE and dbo.CTL_WF_INSTANCESTATE. Each column
' property reads and writes a private field named in its Column Storage argument. Three of the
' classes run every setter through the same steps: compare the old and new value, raise
' PropertyChanging, write the field, then raise PropertyChanged with the property name. A
' DataContext that tracks these objects learns of edits through these events. CTL_USERSESSION and
' CTL_WF_INSTANCESTATE also hold an EntityRef to a parent row and keep their foreign key field and
' the parent's child collection in step with it.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

''' <summary>
''' Maps one password-reset row with two columns, keyed by RESETID.
''' </summary>
<Table(Name:="dbo.CTL_USERPASSWORD_RESET")> _
Public Class CTL_USERPASSWORD_RESET
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance, carrying an empty property name, is reused for every PropertyChanging
    ''' raised by this class. It saves an allocation per change, but listeners cannot tell from it
    ''' which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _RESETID As Global.System.Guid

    Private _CREATEDATE As Date

    Public Sub New()
        MyBase.New()
    End Sub

    <Column(Storage:="_RESETID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property RESETID() As Global.System.Guid
        Get
            Return Me._RESETID
        End Get
        Set(ByVal value As Global.System.Guid)
            ' Assigning a Guid equal to the current one raises no events and leaves the field
            ' untouched.
            If ((Me._RESETID = value) = False) Then
                Me.SendPropertyChanging()
                Me._RESETID = value
                Me.SendPropertyChanged("RESETID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Date is a value type, so a new instance holds the default Date until this is set.
    ''' </summary>
    <Column(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")> _
    Public Property CREATEDATE() As Date
        Get
            Return Me._CREATEDATE
        End Get
        Set(ByVal value As Date)
            If ((Me._CREATEDATE = value) = False) Then
                Me.SendPropertyChanging()
                Me._CREATEDATE = value
                Me.SendPropertyChanged("CREATEDATE")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' PropertyChangingEvent is the hidden backing delegate that Visual Basic generates for the
    ''' event. When no handler is attached it is Nothing and nothing is raised.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike PropertyChanging, each call builds new event args that carry the changed property's
    ''' name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Maps one session row, keyed by USERSESSIONID, whose ACCESSORID ties it to a TBL_ACCESSOR parent
''' through the association property below.
''' </summary>
<Table(Name:="dbo.CTL_USERSESSION")> _
Public Class CTL_USERSESSION
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _USERSESSIONID As Global.System.Guid

    Private _ACCESSORID As Global.System.Guid

    Private _HOSTNAME As String

    Private _APPLICATION As String

    Private _LOGIN_TIME As Date

    Private _PING_TIME As Date

    ''' <summary>
    ''' Holds the parent accessor once it has been loaded from the database or assigned through
    ''' TBL_ACCESSOR.
    ''' </summary>
    Private _TBL_ACCESSOR As Global.System.Data.Linq.EntityRef(Of TBL_ACCESSOR)

    Public Sub New()
        MyBase.New()
        ' Resetting the structure to its default leaves it with no loaded or assigned value, so
        ' ACCESSORID may still be set directly.
        Me._TBL_ACCESSOR = CType(Nothing, Global.System.Data.Linq.EntityRef(Of TBL_ACCESSOR))
    End Sub

    <Column(Storage:="_USERSESSIONID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property USERSESSIONID() As Global.System.Guid
        Get
            Return Me._USERSESSIONID
        End Get
        Set(ByVal value As Global.System.Guid)
            If ((Me._USERSESSIONID = value) = False) Then
                Me.SendPropertyChanging()
                Me._USERSESSIONID = value
                Me.SendPropertyChanged("USERSESSIONID")
            End If
        End Set
    End Property

    <Column(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property ACCESSORID() As Global.System.Guid
        Get
            Return Me._ACCESSORID
        End Get
        Set(ByVal value As Global.System.Guid)
            If ((Me._ACCESSORID = value) = False) Then
                ' Once the parent is loaded or assigned, changing the raw key throws, so the key
                ' can never point to a row other than the one the entity holds. Change the
                ' TBL_ACCESSOR property instead.
                If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ACCESSORID = value
                Me.SendPropertyChanged("ACCESSORID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The 64-character limit is a database type only; the setter does not check the length.
    ''' </summary>
    <Column(Storage:="_HOSTNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)> _
    Public Property HOSTNAME() As String
        Get
            Return Me._HOSTNAME
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals is ordinal and treats two Nothing values as equal. A change
            ' from Nothing to an empty string counts as a change and raises both events.
            If (String.Equals(Me._HOSTNAME, value) = False) Then
                Me.SendPropertyChanging()
                Me._HOSTNAME = value
                Me.SendPropertyChanged("HOSTNAME")
            End If
        End Set
    End Property

    <Column(Storage:="_APPLICATION", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
    Public Property APPLICATION() As String
        Get
            Return Me._APPLICATION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._APPLICATION, value) = False) Then
                Me.SendPropertyChanging()
                Me._APPLICATION = value
                Me.SendPropertyChanged("APPLICATION")
            End If
        End Set
    End Property

    <Column(Storage:="_LOGIN_TIME", DbType:="DateTime NOT NULL")> _
    Public Property LOGIN_TIME() As Date
        Get
            Return Me._LOGIN_TIME
        End Get
        Set(ByVal value As Date)
            If ((Me._LOGIN_TIME = value) = False) Then
                Me.SendPropertyChanging()
                Me._LOGIN_TIME = value
                Me.SendPropertyChanged("LOGIN_TIME")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same compare-notify-write steps as LOGIN_TIME; nothing here orders PING_TIME relative to
    ''' LOGIN_TIME.
    ''' </summary>
    <Column(Storage:="_PING_TIME", DbType:="DateTime NOT NULL")> _
    Public Property PING_TIME() As Date
        Get
            Return Me._PING_TIME
        End Get
        Set(ByVal value As Date)
            If ((Me._PING_TIME = value) = False) Then
                Me.SendPropertyChanging()
                Me._PING_TIME = value
                Me.SendPropertyChanged("PING_TIME")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DeleteOnNull means that setting this association to Nothing marks the session row for
    ''' deletion when changes are submitted, rather than leaving it orphaned.
    ''' </summary>
    <Association(Name:="USERSESSION_ACCESSORID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_ACCESSOR() As TBL_ACCESSOR
        Get
            Return Me._TBL_ACCESSOR.Entity
        End Get
        Set(ByVal value As TBL_ACCESSOR)
            Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
            ' The setter goes ahead when the entity differs, or when the reference was never
            ' loaded or assigned even if both sides are Nothing. The second case records an
            ' explicit assignment of Nothing.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The old parent is cleared before this session is removed from its collection.
                ' Any re-entry into this setter from that removal then finds previous and new
                ' value both Nothing with a value already assigned, so the condition fails and the
                ' loop stops.
                If ((previousValue Is Nothing) = False) Then
                    Me._TBL_ACCESSOR.Entity = Nothing
                    previousValue.CTL_USERSESSION.Remove(Me)
                End If
                ' The new parent takes this session into its collection. The key is copied
                ' straight into the field, bypassing the ACCESSORID setter, which would throw now
                ' that the reference has a value.
                Me._TBL_ACCESSOR.Entity = value
                If ((value Is Nothing) = False) Then
                    value.CTL_USERSESSION.Add(Me)
                    Me._ACCESSORID = value.ACCESSORID
                Else
                    ' With no parent the key falls back to the default Guid value.
                    Me._ACCESSORID = CType(Nothing, Global.System.Guid)
                End If
                ' Only TBL_ACCESSOR is announced, although the ACCESSORID field changed too.
                Me.SendPropertyChanged("TBL_ACCESSOR")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Maps one completed-scope row holding a binary state per scope. The class implements no change
''' notifications, its setters only store the value, and no column is marked as primary key.
''' </summary>
<Table(Name:="dbo.CTL_WF_COMPLETEDSCOPE")> _
Public Class CTL_WF_COMPLETEDSCOPE
    Private _INSTANCESTATEID As Global.System.Guid

    Private _COMPLETEDSCOPEID As Global.System.Guid

    Private _STATE As Global.System.Data.Linq.Binary

    Private _EDITDATE As Date

    Public Sub New()
        MyBase.New()
    End Sub

    <Column(Storage:="_INSTANCESTATEID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property INSTANCESTATEID() As Global.System.Guid
        Get
            Return Me._INSTANCESTATEID
        End Get
        Set(ByVal value As Global.System.Guid)
            If ((Me._INSTANCESTATEID = value) = False) Then
                Me._INSTANCESTATEID = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPLETEDSCOPEID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property COMPLETEDSCOPEID() As Global.System.Guid
        Get
            Return Me._COMPLETEDSCOPEID
        End Get
        Set(ByVal value As Global.System.Guid)
            If ((Me._COMPLETEDSCOPEID = value) = False) Then
                Me._COMPLETEDSCOPEID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck.Never keeps this large binary column out of the optimistic concurrency
    ''' comparison when updates are built.
    ''' </summary>
    <Column(Storage:="_STATE", DbType:="VarBinary(MAX) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)> _
    Public Property STATE() As Global.System.Data.Linq.Binary
        Get
            Return Me._STATE
        End Get
        Set(ByVal value As Global.System.Data.Linq.Binary)
            ' Binary compares its byte contents, so assigning a new Binary with the same bytes is
            ' treated as no change.
            If (Object.Equals(Me._STATE, value) = False) Then
                Me._STATE = value
            End If
        End Set
    End Property

    <Column(Storage:="_EDITDATE", DbType:="DateTime NOT NULL")> _
    Public Property EDITDATE() As Date
        Get
            Return Me._EDITDATE
        End Get
        Set(ByVal value As Date)
            If ((Me._EDITDATE = value) = False) Then
                Me._EDITDATE = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Maps one instance-state row keyed by INSTANCESTATEID, holding a binary state with status, lock,
''' ownership and timer columns, tied to a TBL_USER parent through USERID.
''' </summary>
<Table(Name:="dbo.CTL_WF_INSTANCESTATE")> _
Public Class CTL_WF_INSTANCESTATE
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _INSTANCESTATEID As Global.System.Guid

    Private _STATE As Global.System.Data.Linq.Binary

    ''' <summary>
    ''' Nullable because the Int column allows NULL.
    ''' </summary>
    Private _STATUSNUM As Global.System.Nullable(Of Integer)

    Private _ISUNLOCKED As Boolean

    ''' <summary>
    ''' Stored independently of ISUNLOCKED; nothing in this class keeps the two flags consistent
    ''' with each other.
    ''' </summary>
    Private _ISBLOCKED As Boolean

    Private _INFO As String

    Private _EDITDATE As Date

    Private _OWNERID As Global.System.Nullable(Of Global.System.Guid)

    Private _OWNEDUNTIL As Global.System.Nullable(Of Date)

    Private _NEXTTIMER As Global.System.Nullable(Of Date)

    Private _USERID As Global.System.Guid

    ''' <summary>
    ''' Holds the owning user once loaded or assigned; it is kept in step with USERID through the
    ''' TBL_USER setter.
    ''' </summary>
    Private _TBL_USER As Global.System.Data.Linq.EntityRef(Of TBL_USER)

    Public Sub New()
        MyBase.New()
        ' Starts with no loaded or assigned value, so USERID may be set directly until TBL_USER is
        ' touched.
        Me._TBL_USER = CType(Nothing, Global.System.Data.Linq.EntityRef(Of TBL_USER))
    End Sub

    <Column(Storage:="_INSTANCESTATEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property INSTANCESTATEID() As Global.System.Guid
        Get
            Return Me._INSTANCESTATEID
        End Get
        Set(ByVal value As Global.System.Guid)
            If ((Me._INSTANCESTATEID = value) = False) Then
                Me.SendPropertyChanging()
                Me._INSTANCESTATEID = value
                Me.SendPropertyChanged("INSTANCESTATEID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the completed-scope table, this STATE column accepts NULL and is also excluded from
    ''' concurrency checks.
    ''' </summary>
    <Column(Storage:="_STATE", DbType:="VarBinary(MAX)", CanBeNull:=True, UpdateCheck:=UpdateCheck.Never)> _
    Public Property STATE() As Global.System.Data.Linq.Binary
        Get
            Return Me._STATE
        End Get
        Set(ByVal value As Global.System.Data.Linq.Binary)
            If (Object.Equals(Me._STATE, value) = False) Then
                Me.SendPropertyChanging()
                Me._STATE = value
                Me.SendPropertyChanged("STATE")
            End If
        End Set
    End Property

    <Column(Storage:="_STATUSNUM", DbType:="Int")> _
    Public Property STATUSNUM() As Global.System.Nullable(Of Integer)
        Get
            Return Me._STATUSNUM
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' Nullable.Equals treats two empty values as equal and an empty value as different
            ' from any value. For example, Nothing to 0 raises both events, while Nothing to
            ' Nothing raises none.
            If (Me._STATUSNUM.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._STATUSNUM = value
                Me.SendPropertyChanged("STATUSNUM")
            End If
        End Set
    End Property

    <Column(Storage:="_ISUNLOCKED", DbType:="Bit NOT NULL")> _
    Public Property ISUNLOCKED() As Boolean
        Get
            Return Me._ISUNLOCKED
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISUNLOCKED = value) = False) Then
                Me.SendPropertyChanging()
                Me._ISUNLOCKED = value
                Me.SendPropertyChanged("ISUNLOCKED")
            End If
        End Set
    End Property

    <Column(Storage:="_ISBLOCKED", DbType:="Bit NOT NULL")> _
    Public Property ISBLOCKED() As Boolean
        Get
            Return Me._ISBLOCKED
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISBLOCKED = value) = False) Then
                Me.SendPropertyChanging()
                Me._ISBLOCKED = value
                Me.SendPropertyChanged("ISBLOCKED")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Free-text column, excluded from concurrency checks like STATE.
    ''' </summary>
    <Column(Storage:="_INFO", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property INFO() As String
        Get
            Return Me._INFO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._INFO, value) = False) Then
                Me.SendPropertyChanging()
                Me._INFO = value
                Me.SendPropertyChanged("INFO")
            End If
        End Set
    End Property

    <Column(Storage:="_EDITDATE", DbType:="DateTime NOT NULL")> _
    Public Property EDITDATE() As Date
        Get
            Return Me._EDITDATE
        End Get
        Set(ByVal value As Date)
            If ((Me._EDITDATE = value) = False) Then
                Me.SendPropertyChanging()
                Me._EDITDATE = value
                Me.SendPropertyChanged("EDITDATE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' OWNERID, OWNEDUNTIL and NEXTTIMER are all nullable and compared with Nullable.Equals, so
    ''' clearing any of them to Nothing counts as a change.
    ''' </summary>
    <Column(Storage:="_OWNERID", DbType:="UniqueIdentifier")> _
    Public Property OWNERID() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._OWNERID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Guid))
            If (Me._OWNERID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._OWNERID = value
                Me.SendPropertyChanged("OWNERID")
            End If
        End Set
    End Property

    <Column(Storage:="_OWNEDUNTIL", DbType:="DateTime")> _
    Public Property OWNEDUNTIL() As Global.System.Nullable(Of Date)
        Get
            Return Me._OWNEDUNTIL
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            If (Me._OWNEDUNTIL.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._OWNEDUNTIL = value
                Me.SendPropertyChanged("OWNEDUNTIL")
            End If
        End Set
    End Property

    <Column(Storage:="_NEXTTIMER", DbType:="DateTime")> _
    Public Property NEXTTIMER() As Global.System.Nullable(Of Date)
        Get
            Return Me._NEXTTIMER
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            If (Me._NEXTTIMER.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._NEXTTIMER = value
                Me.SendPropertyChanged("NEXTTIMER")
            End If
        End Set
    End Property

    <Column(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property USERID() As Global.System.Guid
        Get
            Return Me._USERID
        End Get
        Set(ByVal value As Global.System.Guid)
            If ((Me._USERID = value) = False) Then
                ' As with the session's accessor key, the raw key is locked once the user entity
                ' is loaded or assigned, so key and entity cannot diverge.
                If Me._TBL_USER.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._USERID = value
                Me.SendPropertyChanged("USERID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Follows the same steps as CTL_USERSESSION.TBL_ACCESSOR. Setting this to Nothing marks the
    ''' instance-state row for deletion on submit because of DeleteOnNull.
    ''' </summary>
    <Association(Name:="WF_INSTANCESTATE_USERID_FK", Storage:="_TBL_USER", ThisKey:="USERID", OtherKey:="USERID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property TBL_USER() As TBL_USER
        Get
            Return Me._TBL_USER.Entity
        End Get
        Set(ByVal value As TBL_USER)
            Dim previousValue As TBL_USER = Me._TBL_USER.Entity
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._TBL_USER.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    ' The reference is cleared before removal so that a re-entry from the old
                    ' user's collection exits at the guard.
                    Me._TBL_USER.Entity = Nothing
                    previousValue.CTL_WF_INSTANCESTATE.Remove(Me)
                End If
                Me._TBL_USER.Entity = value
                If ((value Is Nothing) = False) Then
                    value.CTL_WF_INSTANCESTATE.Add(Me)
                    ' The key is written to the field directly, because the USERID setter would
                    ' throw once the reference is assigned.
                    Me._USERID = value.USERID
                Else
                    ' Without a user the key becomes the default Guid value.
                    Me._USERID = CType(Nothing, Global.System.Guid)
                End If
                Me.SendPropertyChanged("TBL_USER")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises only when handlers are attached, passing the shared args with no property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
