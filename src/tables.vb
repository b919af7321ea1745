' Maps rows of several SQL Server tables or views onto plain LINQ to SQL entity classes, one class
' per TableAttribute name. Each column lives in a private field and is exposed through a property
' whose ColumnAttribute ties the two together. When a DataContext reads a row, the Storage setting
' makes it write the private field directly, so the property setters run only when calling code
' assigns values. Every setter compares the incoming value with the field and assigns only on a
' difference, raising no events, so the result matches a plain assignment. No class shares state
' with another or needs calls in a particular order.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' Holds the ACCESSOR-prefixed and TEAM-prefixed columns side by side in one flat class, with no
''' association attributes linking it to the other classes. No column here sets IsPrimaryKey, so
''' LINQ to SQL can query rows of this type but refuses inserts, updates and deletes for it through
''' a DataContext.
''' </summary>
<Table(Name:="dbo.VRP_TEAM")> _
Public Class VRP_TEAM
    ''' <summary>
    ''' Guid fields hold Guid.Empty until a row is loaded or a value is assigned, so the NOT NULL
    ''' Guid properties never return Nothing.
    ''' </summary>
    Private _ACCESSORACCESSORID As Guid
    
    ''' <summary>
    ''' A Date field defaults to 1/1/0001 midnight, which is below the earliest value SQL Server's
    ''' DateTime type holds (1/1/1753), so a fresh instance does not carry a storable create date.
    ''' </summary>
    Private _ACCESSORCreateDate As Date
    
    Private _ACCESSORCREATEUSERID As Guid
    
    ''' <summary>
    ''' Declared Nullable because the column's DbType omits NOT NULL; HasValue is False when the
    ''' database returns NULL.
    ''' </summary>
    Private _ACCESSOREditDate As Nullable(Of Date)
    
    Private _ACCESSOREDITUSERID As Nullable(Of Guid)
    
    ''' <summary>
    ''' Holds Nothing until a row is loaded or a value is assigned, even though the column is NOT
    ''' NULL.
    ''' </summary>
    Private _ACCESSORName As String
    
    ''' <summary>
    ''' Byte matches the TinyInt column, range 0 to 255. Because Option Strict Off lets an Integer
    ''' be assigned implicitly, a value such as 300 compiles but throws an OverflowException at the
    ''' conversion.
    ''' </summary>
    Private _ACCESSORStatusnum As Byte
    
    Private _ACCESSORTypenum As Byte
    
    Private _TEAMDESCRIPTION As String
    
    Private _TEAMISDISPLAYED As Boolean
    
    Private _TEAMISSYSTEM As Boolean
    
    Private _TEAMTEAMID As Guid
    
    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create one instance per row it
    ''' reads; this one only runs Object's constructor, leaving every field at its type default.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Name keeps the column's spelling with its embedded space, which LINQ to SQL quotes in the
    ''' SQL it generates, and Storage sends the loaded value straight to the private field instead
    ''' of through this property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR ACCESSORID", Storage:="_ACCESSORACCESSORID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property ACCESSORACCESSORID() As Guid
        Get
            Return Me._ACCESSORACCESSORID
        End Get
        Set
            ' VB's = on Guid compares all 16 bytes by value, so assigning an equal Guid leaves the
            ' field untouched; with no change notification the outcome is the same either way.
            If ((Me._ACCESSORACCESSORID = value)  _
                        = false) Then
                Me._ACCESSORACCESSORID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' LINQ to SQL uses DbType to describe the column, for example when CreateDatabase builds a
    ''' schema; this property applies no range check of its own.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Create Date", Storage:="_ACCESSORCreateDate", DbType:="DateTime NOT NULL")>  _
    Public Property ACCESSORCreateDate() As Date
        Get
            Return Me._ACCESSORCreateDate
        End Get
        Set
            ' Date equality compares ticks only, so a value with the same ticks but a different
            ' DateTimeKind counts as equal: assigning a Utc value over a Local one at the same
            ' tick count skips the write and the stored Kind stays Local.
            If ((Me._ACCESSORCreateDate = value)  _
                        = false) Then
                Me._ACCESSORCreateDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR CREATEUSERID", Storage:="_ACCESSORCREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property ACCESSORCREATEUSERID() As Guid
        Get
            Return Me._ACCESSORCREATEUSERID
        End Get
        Set
            If ((Me._ACCESSORCREATEUSERID = value)  _
                        = false) Then
                Me._ACCESSORCREATEUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Edit Date", Storage:="_ACCESSOREditDate", DbType:="DateTime")>  _
    Public Property ACCESSOREditDate() As Nullable(Of Date)
        Get
            Return Me._ACCESSOREditDate
        End Get
        Set
            ' Nullable.Equals takes value as Object, so an empty field equals Nothing and differs
            ' from any set date: with the field empty, assigning Nothing skips the write, while
            ' assigning a date stores it.
            If (Me._ACCESSOREditDate.Equals(value) = false) Then
                Me._ACCESSOREditDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR EDITUSERID", Storage:="_ACCESSOREDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSOREDITUSERID() As Nullable(Of Guid)
        Get
            Return Me._ACCESSOREDITUSERID
        End Get
        Set
            ' Same null-aware comparison as the edit date: an empty field equals Nothing, and two
            ' set Guids are equal only when all their bytes match.
            If (Me._ACCESSOREDITUSERID.Equals(value) = false) Then
                Me._ACCESSOREDITUSERID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CanBeNull:=False tells LINQ to SQL the column never holds NULL, matching NOT NULL in DbType;
    ''' the setter itself still accepts Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Name", Storage:="_ACCESSORName", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
    Public Property ACCESSORName() As String
        Get
            Return Me._ACCESSORName
        End Get
        Set
            ' The shared String.Equals is ordinal, case-sensitive and accepts Nothing on either
            ' side: "Sales" replacing "sales" is stored, and Nothing versus an empty string counts
            ' as a change even though VB's = operator would call them equal.
            If (String.Equals(Me._ACCESSORName, value) = false) Then
                Me._ACCESSORName = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the raw TinyInt number as read; nothing in this class maps it to a named value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Statusnum", Storage:="_ACCESSORStatusnum", DbType:="TinyInt NOT NULL")>  _
    Public Property ACCESSORStatusnum() As Byte
        Get
            Return Me._ACCESSORStatusnum
        End Get
        Set
            ' Byte comparison is numeric: assigning 3 over 3 skips the write, assigning 4 over 3
            ' stores it.
            If ((Me._ACCESSORStatusnum = value)  _
                        = false) Then
                Me._ACCESSORStatusnum = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Typenum", Storage:="_ACCESSORTypenum", DbType:="TinyInt NOT NULL")>  _
    Public Property ACCESSORTypenum() As Byte
        Get
            Return Me._ACCESSORTypenum
        End Get
        Set
            If ((Me._ACCESSORTypenum = value)  _
                        = false) Then
                Me._ACCESSORTypenum = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The column is a nullable NVarChar(128), so Nothing is a normal value here and CanBeNull
    ''' stays at its default of True; the setter neither trims nor limits length, so a 200-character
    ''' string reaches the field unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="TEAM DESCRIPTION", Storage:="_TEAMDESCRIPTION", DbType:="NVarChar(128)")>  _
    Public Property TEAMDESCRIPTION() As String
        Get
            Return Me._TEAMDESCRIPTION
        End Get
        Set
            If (String.Equals(Me._TEAMDESCRIPTION, value) = false) Then
                Me._TEAMDESCRIPTION = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Bit NOT NULL columns map to plain Boolean, which reads False on an instance that has not
    ''' been loaded.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="TEAM ISDISPLAYED", Storage:="_TEAMISDISPLAYED", DbType:="Bit NOT NULL")>  _
    Public Property TEAMISDISPLAYED() As Boolean
        Get
            Return Me._TEAMISDISPLAYED
        End Get
        Set
            If ((Me._TEAMISDISPLAYED = value)  _
                        = false) Then
                Me._TEAMISDISPLAYED = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="TEAM ISSYSTEM", Storage:="_TEAMISSYSTEM", DbType:="Bit NOT NULL")>  _
    Public Property TEAMISSYSTEM() As Boolean
        Get
            Return Me._TEAMISSYSTEM
        End Get
        Set
            ' Boolean comparison: assigning False over False does nothing, any other pairing
            ' stores the new value.
            If ((Me._TEAMISSYSTEM = value)  _
                        = false) Then
                Me._TEAMISSYSTEM = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No association attribute ties this Guid to another class, so a query needing related rows
    ''' has to join on it explicitly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="TEAM TEAMID", Storage:="_TEAMTEAMID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property TEAMTEAMID() As Guid
        Get
            Return Me._TEAMTEAMID
        End Get
        Set
            If ((Me._TEAMTEAMID = value)  _
                        = false) Then
                Me._TEAMTEAMID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Four NOT NULL columns: two Guids named for a team and a user, plus a create date and create-user
''' Guid. Like VRP_TEAM it has no IsPrimaryKey column, so LINQ to SQL treats it as read-only, and
''' nothing here stops two instances from holding the same pair.
''' </summary>
<Table(Name:="dbo.VRP_TEAM_USER")> _
Public Class VRP_TEAM_USER
    Private _TEAMUSERCREATEDATE As Date
    
    Private _TEAMUSERCREATEUSERID As Guid
    
    Private _TEAMUSERTEAMID As Guid
    
    Private _TEAMUSERUSERID As Guid
    
    ''' <summary>
    ''' Parameterless constructor needed for LINQ to SQL materialization; all four fields start at
    ''' Guid.Empty or 1/1/0001.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="TEAM USER CREATEDATE", Storage:="_TEAMUSERCREATEDATE", DbType:="DateTime NOT NULL")>  _
    Public Property TEAMUSERCREATEDATE() As Date
        Get
            Return Me._TEAMUSERCREATEDATE
        End Get
        Set
            ' Same tick-based Date comparison as in VRP_TEAM; a differing DateTimeKind alone does
            ' not trigger a write.
            If ((Me._TEAMUSERCREATEDATE = value)  _
                        = false) Then
                Me._TEAMUSERCREATEDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="TEAM USER CREATEUSERID", Storage:="_TEAMUSERCREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property TEAMUSERCREATEUSERID() As Guid
        Get
            Return Me._TEAMUSERCREATEUSERID
        End Get
        Set
            If ((Me._TEAMUSERCREATEUSERID = value)  _
                        = false) Then
                Me._TEAMUSERCREATEUSERID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Neither Guid in this class carries an association attribute, so reaching a matching row in
    ''' another class takes an explicit join in the query.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="TEAM USER TEAMID", Storage:="_TEAMUSERTEAMID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property TEAMUSERTEAMID() As Guid
        Get
            Return Me._TEAMUSERTEAMID
        End Get
        Set
            If ((Me._TEAMUSERTEAMID = value)  _
                        = false) Then
                Me._TEAMUSERTEAMID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="TEAM USER USERID", Storage:="_TEAMUSERUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property TEAMUSERUSERID() As Guid
        Get
            Return Me._TEAMUSERUSERID
        End Get
        Set
            ' Guid value comparison; assigning Guid.Empty over a loaded Guid stores it, since the
            ' setter applies no check beyond inequality.
            If ((Me._TEAMUSERUSERID = value)  _
                        = false) Then
                Me._TEAMUSERUSERID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Flattens three column groups, ACCESSOR, USER and ROLE, into one class, so one instance carries
''' all of them read from one row. USERROLEID and ROLEROLEID are separate fields and nothing here
''' checks that they agree. There is no IsPrimaryKey column, so LINQ to SQL will not write this type
''' back.
''' </summary>
<Table(Name:="dbo.VRP_USER")> _
Public Class VRP_USER
    Private _ACCESSORACCESSORID As Guid
    
    Private _ACCESSORCreateDate As Date
    
    Private _ACCESSORCREATEUSERID As Guid
    
    Private _ACCESSOREditDate As Nullable(Of Date)
    
    Private _ACCESSOREDITUSERID As Nullable(Of Guid)
    
    Private _ACCESSORName As String
    
    Private _ACCESSORStatusnum As Byte
    
    Private _ACCESSORTypenum As Byte
    
    ''' <summary>
    ''' The Boolean USER fields mirror Bit NOT NULL columns and default to False before loading.
    ''' </summary>
    Private _USERAllowPasswordChange As Boolean
    
    Private _USERCaseSensitivePassword As Boolean
    
    Private _USERCONTACTID As Guid
    
    Private _USERForcePasswordChange As Boolean
    
    ''' <summary>
    ''' Nullable because the column may be NULL; HasValue is False in that case.
    ''' </summary>
    Private _USERLAST_LOGONHISTORYID As Nullable(Of Guid)
    
    ''' <summary>
    ''' Maps a NOT NULL NVarChar(128) column, yet holds Nothing until loaded or assigned.
    ''' </summary>
    Private _USERLOGIN As String
    
    Private _USERPasswordNeverExpires As Boolean
    
    Private _USERROLEID As Guid
    
    Private _USERUSEPERSONALFILES As Boolean
    
    Private _USERUSERID As Guid
    
    ''' <summary>
    ''' Nullable(Of Short) matches the nullable SmallInt column, range -32768 to 32767; the class
    ''' stores the number without interpreting it.
    ''' </summary>
    Private _USERUTC_OFFSET As Nullable(Of Short)
    
    Private _USERVerified As Boolean
    
    ''' <summary>
    ''' The ROLE fields follow the same rules as the others: Guid.Empty and 1/1/0001 defaults for
    ''' the NOT NULL value types, Nothing for strings and nullables.
    ''' </summary>
    Private _ROLECREATEDATE As Date
    
    Private _ROLECREATEUSERID As Guid
    
    Private _ROLEDESCRIPTION As String
    
    Private _ROLEDISPLAYNAME As String
    
    Private _ROLEEDITDATE As Nullable(Of Date)
    
    Private _ROLEEDITUSERID As Nullable(Of Guid)
    
    Private _ROLENAME As String
    
    Private _ROLEROLEID As Guid
    
    ''' <summary>
    ''' Parameterless constructor required for LINQ to SQL to build one instance per row; it leaves
    ''' all 25 fields at their defaults.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' These ACCESSOR mappings repeat the ones in VRP_TEAM; the two classes share no base type, so
    ''' a change to one mapping has to be made in both.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR ACCESSORID", Storage:="_ACCESSORACCESSORID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property ACCESSORACCESSORID() As Guid
        Get
            Return Me._ACCESSORACCESSORID
        End Get
        Set
            If ((Me._ACCESSORACCESSORID = value)  _
                        = false) Then
                Me._ACCESSORACCESSORID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Create Date", Storage:="_ACCESSORCreateDate", DbType:="DateTime NOT NULL")>  _
    Public Property ACCESSORCreateDate() As Date
        Get
            Return Me._ACCESSORCreateDate
        End Get
        Set
            If ((Me._ACCESSORCreateDate = value)  _
                        = false) Then
                Me._ACCESSORCreateDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR CREATEUSERID", Storage:="_ACCESSORCREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property ACCESSORCREATEUSERID() As Guid
        Get
            Return Me._ACCESSORCREATEUSERID
        End Get
        Set
            If ((Me._ACCESSORCREATEUSERID = value)  _
                        = false) Then
                Me._ACCESSORCREATEUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Edit Date", Storage:="_ACCESSOREditDate", DbType:="DateTime")>  _
    Public Property ACCESSOREditDate() As Nullable(Of Date)
        Get
            Return Me._ACCESSOREditDate
        End Get
        Set
            ' Null-aware comparison: field empty and value Nothing skips the write; field set and
            ' value Nothing clears it.
            If (Me._ACCESSOREditDate.Equals(value) = false) Then
                Me._ACCESSOREditDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR EDITUSERID", Storage:="_ACCESSOREDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSOREDITUSERID() As Nullable(Of Guid)
        Get
            Return Me._ACCESSOREDITUSERID
        End Get
        Set
            If (Me._ACCESSOREDITUSERID.Equals(value) = false) Then
                Me._ACCESSOREDITUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Name", Storage:="_ACCESSORName", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
    Public Property ACCESSORName() As String
        Get
            Return Me._ACCESSORName
        End Get
        Set
            ' Ordinal comparison, so a change of letter case alone counts as a new value and is
            ' stored.
            If (String.Equals(Me._ACCESSORName, value) = false) Then
                Me._ACCESSORName = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Statusnum", Storage:="_ACCESSORStatusnum", DbType:="TinyInt NOT NULL")>  _
    Public Property ACCESSORStatusnum() As Byte
        Get
            Return Me._ACCESSORStatusnum
        End Get
        Set
            If ((Me._ACCESSORStatusnum = value)  _
                        = false) Then
                Me._ACCESSORStatusnum = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Typenum", Storage:="_ACCESSORTypenum", DbType:="TinyInt NOT NULL")>  _
    Public Property ACCESSORTypenum() As Byte
        Get
            Return Me._ACCESSORTypenum
        End Get
        Set
            If ((Me._ACCESSORTypenum = value)  _
                        = false) Then
                Me._ACCESSORTypenum = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Each password setting is an independent Boolean; the class applies no rule between them, so
    ''' USERForcePasswordChange True with USERAllowPasswordChange False is stored as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER Allow Password Change", Storage:="_USERAllowPasswordChange", DbType:="Bit NOT NULL")>  _
    Public Property USERAllowPasswordChange() As Boolean
        Get
            Return Me._USERAllowPasswordChange
        End Get
        Set
            If ((Me._USERAllowPasswordChange = value)  _
                        = false) Then
                Me._USERAllowPasswordChange = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER Case Sensitive Password", Storage:="_USERCaseSensitivePassword", DbType:="Bit NOT NULL")>  _
    Public Property USERCaseSensitivePassword() As Boolean
        Get
            Return Me._USERCaseSensitivePassword
        End Get
        Set
            If ((Me._USERCaseSensitivePassword = value)  _
                        = false) Then
                Me._USERCaseSensitivePassword = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NOT NULL Guid column with no association attribute; any link to contact rows has to be
    ''' joined in the query.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER CONTACTID", Storage:="_USERCONTACTID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property USERCONTACTID() As Guid
        Get
            Return Me._USERCONTACTID
        End Get
        Set
            If ((Me._USERCONTACTID = value)  _
                        = false) Then
                Me._USERCONTACTID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER Force Password Change", Storage:="_USERForcePasswordChange", DbType:="Bit NOT NULL")>  _
    Public Property USERForcePasswordChange() As Boolean
        Get
            Return Me._USERForcePasswordChange
        End Get
        Set
            If ((Me._USERForcePasswordChange = value)  _
                        = false) Then
                Me._USERForcePasswordChange = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER LAST_LOGONHISTORYID", Storage:="_USERLAST_LOGONHISTORYID", DbType:="UniqueIdentifier")>  _
    Public Property USERLAST_LOGONHISTORYID() As Nullable(Of Guid)
        Get
            Return Me._USERLAST_LOGONHISTORYID
        End Get
        Set
            ' Empty field versus Nothing is equal and skips the write; any set Guid versus Nothing
            ' differs and clears the field.
            If (Me._USERLAST_LOGONHISTORYID.Equals(value) = false) Then
                Me._USERLAST_LOGONHISTORYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER LOGIN", Storage:="_USERLOGIN", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
    Public Property USERLOGIN() As String
        Get
            Return Me._USERLOGIN
        End Get
        Set
            ' String.Equals here is ordinal: "Admin" replacing "admin" is a change and is stored.
            If (String.Equals(Me._USERLOGIN, value) = false) Then
                Me._USERLOGIN = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER Password Never Expires", Storage:="_USERPasswordNeverExpires", DbType:="Bit NOT NULL")>  _
    Public Property USERPasswordNeverExpires() As Boolean
        Get
            Return Me._USERPasswordNeverExpires
        End Get
        Set
            If ((Me._USERPasswordNeverExpires = value)  _
                        = false) Then
                Me._USERPasswordNeverExpires = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The class keeps this value and ROLEROLEID separately; assigning one does not update the
    ''' other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER ROLEID", Storage:="_USERROLEID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property USERROLEID() As Guid
        Get
            Return Me._USERROLEID
        End Get
        Set
            If ((Me._USERROLEID = value)  _
                        = false) Then
                Me._USERROLEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER USEPERSONALFILES", Storage:="_USERUSEPERSONALFILES", DbType:="Bit NOT NULL")>  _
    Public Property USERUSEPERSONALFILES() As Boolean
        Get
            Return Me._USERUSEPERSONALFILES
        End Get
        Set
            If ((Me._USERUSEPERSONALFILES = value)  _
                        = false) Then
                Me._USERUSEPERSONALFILES = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER USERID", Storage:="_USERUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property USERUSERID() As Guid
        Get
            Return Me._USERUSERID
        End Get
        Set
            If ((Me._USERUSERID = value)  _
                        = false) Then
                Me._USERUSERID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable SmallInt column; the property stores the number exactly as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER UTC_OFFSET", Storage:="_USERUTC_OFFSET", DbType:="SmallInt")>  _
    Public Property USERUTC_OFFSET() As Nullable(Of Short)
        Get
            Return Me._USERUTC_OFFSET
        End Get
        Set
            ' Example: field 60, value 60, Equals is True and nothing is written; field Nothing,
            ' value 0, Equals is False and 0 is stored, so 0 and NULL remain distinct.
            If (Me._USERUTC_OFFSET.Equals(value) = false) Then
                Me._USERUTC_OFFSET = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER Verified", Storage:="_USERVerified", DbType:="Bit NOT NULL")>  _
    Public Property USERVerified() As Boolean
        Get
            Return Me._USERVerified
        End Get
        Set
            If ((Me._USERVerified = value)  _
                        = false) Then
                Me._USERVerified = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Start of the ROLE columns; ROLECREATEDATE is NOT NULL while ROLEEDITDATE may be NULL,
    ''' matching the ACCESSOR create and edit pair.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ROLE CREATEDATE", Storage:="_ROLECREATEDATE", DbType:="DateTime NOT NULL")>  _
    Public Property ROLECREATEDATE() As Date
        Get
            Return Me._ROLECREATEDATE
        End Get
        Set
            If ((Me._ROLECREATEDATE = value)  _
                        = false) Then
                Me._ROLECREATEDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ROLE CREATEUSERID", Storage:="_ROLECREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property ROLECREATEUSERID() As Guid
        Get
            Return Me._ROLECREATEUSERID
        End Get
        Set
            If ((Me._ROLECREATEUSERID = value)  _
                        = false) Then
                Me._ROLECREATEUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ROLE DESCRIPTION", Storage:="_ROLEDESCRIPTION", DbType:="NVarChar(128)")>  _
    Public Property ROLEDESCRIPTION() As String
        Get
            Return Me._ROLEDESCRIPTION
        End Get
        Set
            If (String.Equals(Me._ROLEDESCRIPTION, value) = false) Then
                Me._ROLEDESCRIPTION = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The 96-character limit appears only in DbType; the setter stores a longer string unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ROLE DISPLAYNAME", Storage:="_ROLEDISPLAYNAME", DbType:="NVarChar(96) NOT NULL", CanBeNull:=false)>  _
    Public Property ROLEDISPLAYNAME() As String
        Get
            Return Me._ROLEDISPLAYNAME
        End Get
        Set
            If (String.Equals(Me._ROLEDISPLAYNAME, value) = false) Then
                Me._ROLEDISPLAYNAME = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable because the DbType omits NOT NULL; a role that was never edited loads as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ROLE EDITDATE", Storage:="_ROLEEDITDATE", DbType:="DateTime")>  _
    Public Property ROLEEDITDATE() As Nullable(Of Date)
        Get
            Return Me._ROLEEDITDATE
        End Get
        Set
            If (Me._ROLEEDITDATE.Equals(value) = false) Then
                Me._ROLEEDITDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ROLE EDITUSERID", Storage:="_ROLEEDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property ROLEEDITUSERID() As Nullable(Of Guid)
        Get
            Return Me._ROLEEDITUSERID
        End Get
        Set
            If (Me._ROLEEDITUSERID.Equals(value) = false) Then
                Me._ROLEEDITUSERID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NOT NULL NVarChar(64); CanBeNull:=False reflects that, though the setter still accepts
    ''' Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ROLE NAME", Storage:="_ROLENAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property ROLENAME() As String
        Get
            Return Me._ROLENAME
        End Get
        Set
            If (String.Equals(Me._ROLENAME, value) = false) Then
                Me._ROLENAME = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Value-compared Guid like the others; there is no link from here back to USERROLEID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ROLE ROLEID", Storage:="_ROLEROLEID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property ROLEROLEID() As Guid
        Get
            Return Me._ROLEROLEID
        End Get
        Set
            If ((Me._ROLEROLEID = value)  _
                        = false) Then
                Me._ROLEROLEID = value
            End If
        End Set
    End Property
End Class


#Region "viw"

''' <summary>
''' The classes in this region use the shorter Column attribute without Name, so each column name
''' defaults to the member's name, for example COMPANYID maps to a column called COMPANYID. This one
''' pairs one Guid with a seven-character access level string and has no IsPrimaryKey column.
''' </summary>
<Table(Name:="dbo.VWT_COMPANY_ACCESS")> _
Public Class VWT_COMPANY_ACCESS
    Private _COMPANYID As Guid

    ''' <summary>
    ''' Mirrors an NVarChar(7) NOT NULL column; the setter checks neither length nor allowed values.
    ''' </summary>
    Private _ACCESS_LEVEL As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Column resolves to the same ColumnAttribute as the fully qualified form above, through the
    ''' imported Mapping namespace.
    ''' </summary>
    <Column(Storage:="_COMPANYID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property COMPANYID() As Guid
        Get
            Return Me._COMPANYID
        End Get
        Set(ByVal value As Guid)
            If ((Me._COMPANYID = value) _
                        = False) Then
                Me._COMPANYID = value
            End If
        End Set
    End Property

    <Column(Storage:="_ACCESS_LEVEL", DbType:="NVarChar(7) NOT NULL", CanBeNull:=False)> _
    Public Property ACCESS_LEVEL() As String
        Get
            Return Me._ACCESS_LEVEL
        End Get
        Set(ByVal value As String)
            ' Ordinal, case-sensitive comparison; a value differing only in case is stored.
            If (String.Equals(Me._ACCESS_LEVEL, value) = False) Then
                Me._ACCESS_LEVEL = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' A Guid key plus three nullable columns; a row with NULL in them loads Nothing, not False, 0 or
''' an empty string.
''' </summary>
<Table(Name:="dbo.VWT_COMPANY_BUSINESSLINK")> _
Public Class VWT_COMPANY_BUSINESSLINK
    Private _COMPANYID As Guid

    ''' <summary>
    ''' Nullable(Of Boolean) has three states: True, False and Nothing for a NULL Bit.
    ''' </summary>
    Private _IS_ABL_LINKED As Nullable(Of Boolean)

    Private _Some_Company_Name_ID As Nullable(Of Integer)

    Private _Some_Company_Name_RT As String

    Public Sub New()
        MyBase.New
    End Sub

    <Column(Storage:="_COMPANYID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property COMPANYID() As Guid
        Get
            Return Me._COMPANYID
        End Get
        Set(ByVal value As Guid)
            If ((Me._COMPANYID = value) _
                        = False) Then
                Me._COMPANYID = value
            End If
        End Set
    End Property

    <Column(Storage:="_IS_ABL_LINKED", DbType:="Bit")> _
    Public Property IS_ABL_LINKED() As Nullable(Of Boolean)
        Get
            Return Me._IS_ABL_LINKED
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ' Example: field Nothing, value False, Equals is False so False is stored; field
            ' False, value False, nothing is written.
            If (Me._IS_ABL_LINKED.Equals(value) = False) Then
                Me._IS_ABL_LINKED = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable(Of Integer) for the nullable Int column; the full Int32 range fits.
    ''' </summary>
    <Column(Storage:="_Some_Company_Name_ID", DbType:="Int")> _
    Public Property Some_Company_Name_ID() As Nullable(Of Integer)
        Get
            Return Me._Some_Company_Name_ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Some_Company_Name_ID.Equals(value) = False) Then
                Me._Some_Company_Name_ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable NVarChar(50) column; the setter does not cut strings to 50 characters.
    ''' </summary>
    <Column(Storage:="_Some_Company_Name_RT", DbType:="NVarChar(50)")> _
    Public Property Some_Company_Name_RT() As String
        Get
            Return Me._Some_Company_Name_RT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Some_Company_Name_RT, value) = False) Then
                Me._Some_Company_Name_RT = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Same two-column shape as VWT_COMPANY_ACCESS, keyed by CONTACTID instead; the two classes share
''' no code.
''' </summary>
<Table(Name:="dbo.VWT_CONTACT_ACCESS")> _
Public Class VWT_CONTACT_ACCESS

    Private _CONTACTID As Guid

    Private _ACCESS_LEVEL As String

    Public Sub New()
        MyBase.New
    End Sub

    <Column(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property CONTACTID() As Guid
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As Guid)
            If ((Me._CONTACTID = value) _
                        = False) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(7) NOT NULL, stored as given without validation.
    ''' </summary>
    <Column(Storage:="_ACCESS_LEVEL", DbType:="NVarChar(7) NOT NULL", CanBeNull:=False)> _
    Public Property ACCESS_LEVEL() As String
        Get
            Return Me._ACCESS_LEVEL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ACCESS_LEVEL, value) = False) Then
                Me._ACCESS_LEVEL = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Same shape as VWT_COMPANY_BUSINESSLINK with CONTACTID as the Guid; changes to one mapping are
''' not reflected in the other.
''' </summary>
<Table(Name:="dbo.VWT_CONTACT_BUSINESSLINK")> _
Public Class VWT_CONTACT_BUSINESSLINK
    Private _CONTACTID As Guid

    Private _IS_ABL_LINKED As Nullable(Of Boolean)

    Private _Some_Company_Name_ID As Nullable(Of Integer)

    Private _Some_Company_Name_RT As String

    Public Sub New()
        MyBase.New
    End Sub

    <Column(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property CONTACTID() As Guid
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As Guid)
            If ((Me._CONTACTID = value) _
                        = False) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property

    <Column(Storage:="_IS_ABL_LINKED", DbType:="Bit")> _
    Public Property IS_ABL_LINKED() As Nullable(Of Boolean)
        Get
            Return Me._IS_ABL_LINKED
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ' Three-state comparison: Nothing equals only Nothing, and True and False each equal
            ' only themselves.
            If (Me._IS_ABL_LINKED.Equals(value) = False) Then
                Me._IS_ABL_LINKED = value
            End If
        End Set
    End Property

    <Column(Storage:="_Some_Company_Name_ID", DbType:="Int")> _
    Public Property Some_Company_Name_ID() As Nullable(Of Integer)
        Get
            Return Me._Some_Company_Name_ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nullable Integer comparison: 0 and Nothing are different, so assigning 0 over an
            ' empty field stores 0.
            If (Me._Some_Company_Name_ID.Equals(value) = False) Then
                Me._Some_Company_Name_ID = value
            End If
        End Set
    End Property

    <Column(Storage:="_Some_Company_Name_RT", DbType:="NVarChar(50)")> _
    Public Property Some_Company_Name_RT() As String
        Get
            Return Me._Some_Company_Name_RT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Some_Company_Name_RT, value) = False) Then
                Me._Some_Company_Name_RT = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Same Guid plus access level shape, keyed by GROUPID.
''' </summary>
<Table(Name:="dbo.VWT_GROUP_ACCESS")> _
Public Class VWT_GROUP_ACCESS
    Private _GROUPID As Guid

    Private _ACCESS_LEVEL As String

    Public Sub New()
        MyBase.New
    End Sub

    <Column(Storage:="_GROUPID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property GROUPID() As Guid
        Get
            Return Me._GROUPID
        End Get
        Set(ByVal value As Guid)
            If ((Me._GROUPID = value) _
                        = False) Then
                Me._GROUPID = value
            End If
        End Set
    End Property

    <Column(Storage:="_ACCESS_LEVEL", DbType:="NVarChar(7) NOT NULL", CanBeNull:=False)> _
    Public Property ACCESS_LEVEL() As String
        Get
            Return Me._ACCESS_LEVEL
        End Get
        Set(ByVal value As String)
            ' Ordinal comparison; Nothing and an empty string count as different values.
            If (String.Equals(Me._ACCESS_LEVEL, value) = False) Then
                Me._ACCESS_LEVEL = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Same Guid plus access level shape, keyed by OPPORTUNITYID.
''' </summary>
<Table(Name:="dbo.VWT_OPPORTUNITY_ACCESS")> _
Public Class VWT_OPPORTUNITY_ACCESS
    Private _OPPORTUNITYID As Guid

    Private _ACCESS_LEVEL As String

    Public Sub New()
        MyBase.New
    End Sub

    <Column(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property OPPORTUNITYID() As Guid
        Get
            Return Me._OPPORTUNITYID
        End Get
        Set(ByVal value As Guid)
            If ((Me._OPPORTUNITYID = value) _
                        = False) Then
                Me._OPPORTUNITYID = value
            End If
        End Set
    End Property

    <Column(Storage:="_ACCESS_LEVEL", DbType:="NVarChar(7) NOT NULL", CanBeNull:=False)> _
    Public Property ACCESS_LEVEL() As String
        Get
            Return Me._ACCESS_LEVEL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ACCESS_LEVEL, value) = False) Then
                Me._ACCESS_LEVEL = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' One OPPORTUNITYID plus an optional contact Guid and four nullable strings; unlike the access
''' classes, every column after the first may be NULL.
''' </summary>
<Table(Name:="dbo.VWT_OPPORTUNITY_ASSOCIATED_DATA")> _
Public Class VWT_OPPORTUNITY_ASSOCIATED_DATA

    Private _OPPORTUNITYID As Guid

    Private _CONTACTID As Nullable(Of Guid)

    Private _CONTACT As String

    Private _COMPANY As String

    Private _PRODUCT As String

    Private _ASSOCIATED_WITH As String

    Public Sub New()
        MyBase.New
    End Sub

    <Column(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property OPPORTUNITYID() As Guid
        Get
            Return Me._OPPORTUNITYID
        End Get
        Set(ByVal value As Guid)
            If ((Me._OPPORTUNITYID = value) _
                        = False) Then
                Me._OPPORTUNITYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Guid, so a row without a contact loads Nothing rather than Guid.Empty.
    ''' </summary>
    <Column(Storage:="_CONTACTID", DbType:="UniqueIdentifier")> _
    Public Property CONTACTID() As Nullable(Of Guid)
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As Nullable(Of Guid))
            ' Empty field versus Nothing skips the write; a set Guid replacing Nothing is stored.
            If (Me._CONTACTID.Equals(value) = False) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CONTACT, COMPANY and PRODUCT each map a nullable NVarChar(450) column; the setters do not
    ''' enforce that length.
    ''' </summary>
    <Column(Storage:="_CONTACT", DbType:="NVarChar(450)")> _
    Public Property CONTACT() As String
        Get
            Return Me._CONTACT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACT, value) = False) Then
                Me._CONTACT = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANY", DbType:="NVarChar(450)")> _
    Public Property COMPANY() As String
        Get
            Return Me._COMPANY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANY, value) = False) Then
                Me._COMPANY = value
            End If
        End Set
    End Property

    <Column(Storage:="_PRODUCT", DbType:="NVarChar(450)")> _
    Public Property PRODUCT() As String
        Get
            Return Me._PRODUCT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRODUCT, value) = False) Then
                Me._PRODUCT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Widest column in the file at NVarChar(2000); the limit exists only in DbType.
    ''' </summary>
    <Column(Storage:="_ASSOCIATED_WITH", DbType:="NVarChar(2000)")> _
    Public Property ASSOCIATED_WITH() As String
        Get
            Return Me._ASSOCIATED_WITH
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ASSOCIATED_WITH, value) = False) Then
                Me._ASSOCIATED_WITH = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' OPPORTUNITYID paired with two NOT NULL strings, STAGE and PROCESS, each up to 64 characters by
''' DbType.
''' </summary>
<Table(Name:="dbo.VWT_OPPORTUNITY_STAGE_PROCESS")> _
Public Class VWT_OPPORTUNITY_STAGE_PROCESS
    Private _OPPORTUNITYID As Guid

    Private _STAGE As String

    Private _PROCESS As String

    Public Sub New()
        MyBase.New
    End Sub

    <Column(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property OPPORTUNITYID() As Guid
        Get
            Return Me._OPPORTUNITYID
        End Get
        Set(ByVal value As Guid)
            If ((Me._OPPORTUNITYID = value) _
                        = False) Then
                Me._OPPORTUNITYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False matches NOT NULL, but assigning Nothing from code still succeeds.
    ''' </summary>
    <Column(Storage:="_STAGE", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)> _
    Public Property STAGE() As String
        Get
            Return Me._STAGE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._STAGE, value) = False) Then
                Me._STAGE = value
            End If
        End Set
    End Property

    <Column(Storage:="_PROCESS", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)> _
    Public Property PROCESS() As String
        Get
            Return Me._PROCESS
        End Get
        Set(ByVal value As String)
            ' Ordinal, case-sensitive comparison, so a value differing only in case is written.
            If (String.Equals(Me._PROCESS, value) = False) Then
                Me._PROCESS = value
            End If
        End Set
    End Property
End Class


#End Region
