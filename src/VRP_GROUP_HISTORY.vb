' Maps rows of dbo.VRP_GROUP_HISTORY to objects through LINQ to SQL attributes. The column names
' carry three prefixes: GROUP HISTORY, HISTORY, and HISTORY TYPES or HISTORYTYPE. Each column is
' mapped the same way, through a Column attribute whose Storage names the private field that LINQ
' to SQL fills directly when it builds objects from query results. The property setters run only
' when application code assigns a value. Each setter writes its field only when the new value
' differs from the stored one, and nothing else happens.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' None of the Column attributes below sets IsPrimaryKey. LINQ to SQL will read these rows but
''' refuses to insert, update or delete them through SubmitChanges.
''' </summary>
<Table(Name:="dbo.VRP_GROUP_HISTORY")> _
Public Class VRP_GROUP_HISTORY
#Region "Fields"

    ''' <summary>
    ''' Every Storage string below names one of these fields. A renamed field must be renamed in its
    ''' attribute too, or the mapping fails at runtime.
    ''' </summary>
    Private _GROUPHISTORYGROUPID As Guid
    Private _GROUPHISTORYHISTORYID As Guid
    Private _HISTORYACCESSOR_ACTIVITY_CLEAREDID As Nullable(Of Guid)
    ''' <summary>
    ''' The plain Date fields default to Date.MinValue until set. That value is below the lower
    ''' bound of both DateTime (1753) and SmallDateTime (1900).
    ''' </summary>
    Private _HISTORYCreatedOn As Date
    Private _HISTORYDetails As String
    Private _HISTORYDuration As Nullable(Of Integer)
    Private _HISTORYEditedOn As Nullable(Of Date)
    Private _HISTORYEndDate_Time As Date
    Private _HISTORYHISTORYID As Guid
    ''' <summary>
    ''' Short fields map SmallInt columns, whose range of -32768 to 32767 matches Short exactly. No
    ''' value read from the column can overflow.
    ''' </summary>
    Private _HISTORYHISTORYTYPEID As Short
    Private _HISTORYLastEditedBy As String
    ''' <summary>
    ''' Byte maps TinyInt, both covering 0 to 255. The CLR type cannot hold a value the column would
    ''' reject.
    ''' </summary>
    Private _HISTORYPrivateHistory As Byte
    Private _HISTORYRecordCreator As String
    Private _HISTORYRecordManager As String
    Private _HISTORYRegarding As String
    Private _HISTORYStartDate_Time As Date
    Private _HISTORYTYPESActive As Boolean
    ''' <summary>
    ''' This is the only nullable Short. A NULL in its SmallInt column loads as Nothing, not 0.
    ''' </summary>
    Private _HISTORYTYPEACTIVITYTYPEID As Nullable(Of Short)
    Private _HISTORYTYPESCreatedOn As Date
    Private _HISTORYTYPESCustom As Boolean
    Private _HISTORYTYPESDESCRIPTION As String
    Private _HISTORYTYPESEditedOn As Nullable(Of Date)
    Private _HISTORYTYPEHISTORYTYPEGROUPID As Short
    Private _HISTORYTYPEHISTORYTYPEGUID As Guid
    Private _HISTORYTYPEHISTORYTYPEID As Short
    Private _HISTORYTYPESISDEFAULT As Boolean
    Private _HISTORYTYPESName As String
    Private _HISTORYTYPESRecordable As Boolean

#End Region

#Region "Methods"

#End Region

#Region "Properties"

    <Column(Name:="GROUP HISTORY GROUPID", Storage:="_GROUPHISTORYGROUPID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property GROUPHISTORYGROUPID() As Guid
        Get
            Return Me._GROUPHISTORYGROUPID
        End Get
        Set(ByVal value As Guid)
            ' The Guid inequality compares all 16 bytes. The field keeps its value only when the
            ' exact same identifier is assigned.
            If (Me._GROUPHISTORYGROUPID <> value) Then
                Me._GROUPHISTORYGROUPID = value
            End If
        End Set
    End Property

    <Column(Name:="GROUP HISTORY HISTORYID", Storage:="_GROUPHISTORYHISTORYID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property GROUPHISTORYHISTORYID() As Guid
        Get
            Return Me._GROUPHISTORYHISTORYID
        End Get
        Set(ByVal value As Guid)
            If (Me._GROUPHISTORYHISTORYID <> value) Then
                Me._GROUPHISTORYHISTORYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name contains underscores and no spaces, but it must still match the database
    ''' text exactly.
    ''' </summary>
    <Column(Name:="HISTORY ACCESSOR_ACTIVITY_CLEAREDID", Storage:="_HISTORYACCESSOR_ACTIVITY_CLEAREDID", DbType:="UniqueIdentifier")> _
    Public Property HISTORYACCESSOR_ACTIVITY_CLEAREDID() As Nullable(Of Guid)
        Get
            Return Me._HISTORYACCESSOR_ACTIVITY_CLEAREDID
        End Get
        Set(ByVal value As Nullable(Of Guid))
            ' Nullable.Equals counts two empty values as equal, and an empty value against any
            ' Guid as unequal. That includes Guid.Empty, so Nothing to Guid.Empty writes the
            ' field.
            If (Me._HISTORYACCESSOR_ACTIVITY_CLEAREDID.Equals(value) = False) Then
                Me._HISTORYACCESSOR_ACTIVITY_CLEAREDID = value
            End If
        End Set
    End Property

    <Column(Name:="HISTORY Created On", Storage:="_HISTORYCreatedOn", DbType:="DateTime NOT NULL")> _
    Public Property HISTORYCreatedOn() As Date
        Get
            Return Me._HISTORYCreatedOn
        End Get
        Set(ByVal value As Date)
            ' Date.Compare compares Ticks only. Reassigning the same instant with a different Kind
            ' is seen as no change, and the old Kind stays.
            If ((Date.Compare(Me._HISTORYCreatedOn, value) = 0) = False) Then
                Me._HISTORYCreatedOn = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck.Never leaves this NVarChar(MAX) column out of the WHERE clause LINQ to SQL
    ''' builds for optimistic concurrency. Differing text in this column alone never causes a
    ''' ChangeConflictException.
    ''' </summary>
    <Column(Name:="HISTORY Details", Storage:="_HISTORYDetails", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property HISTORYDetails() As String
        Get
            Return Me._HISTORYDetails
        End Get
        Set(ByVal value As String)
            ' The comparison is ordinal and null-safe. Assigning Nothing over "" counts as a
            ' change, and so does a case-only difference.
            If ((String.Equals(Me._HISTORYDetails, value) = False)) Then
                Me._HISTORYDetails = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Duration is a nullable Int. NULL loads as Nothing, distinct from a stored 0.
    ''' </summary>
    <Column(Name:="HISTORY Duration", Storage:="_HISTORYDuration", DbType:="Int")> _
    Public Property HISTORYDuration() As Nullable(Of Integer)
        Get
            Return Me._HISTORYDuration
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._HISTORYDuration.Equals(value) = False) Then
                Me._HISTORYDuration = value
            End If
        End Set
    End Property

    <Column(Name:="HISTORY Edited On", Storage:="_HISTORYEditedOn", DbType:="DateTime")> _
    Public Property HISTORYEditedOn() As Nullable(Of Date)
        Get
            Return Me._HISTORYEditedOn
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._HISTORYEditedOn.Equals(value) = False) Then
                Me._HISTORYEditedOn = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The SmallDateTime column keeps whole minutes only and covers 1900 to 2079. An in-memory Date
    ''' of 10:15:40 is kept as written here, but SQL Server would store it rounded to 10:16. The
    ''' same applies to the start time below.
    ''' </summary>
    <Column(Name:="HISTORY End Date/Time", Storage:="_HISTORYEndDate_Time", DbType:="SmallDateTime NOT NULL")> _
    Public Property HISTORYEndDate_Time() As Date
        Get
            Return Me._HISTORYEndDate_Time
        End Get
        Set(ByVal value As Date)
            ' Because of the tick comparison, two values 40 seconds apart count as different here,
            ' even though both would round to the same SmallDateTime minute.
            If ((Date.Compare(Me._HISTORYEndDate_Time, value) = 0) = False) Then
                Me._HISTORYEndDate_Time = value
            End If
        End Set
    End Property

    <Column(Name:="HISTORY HISTORYID", Storage:="_HISTORYHISTORYID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property HISTORYHISTORYID() As Guid
        Get
            Return Me._HISTORYHISTORYID
        End Get
        Set(ByVal value As Guid)
            If (Me._HISTORYHISTORYID <> value) Then
                Me._HISTORYHISTORYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' There are two SmallInt type-identifier columns, HISTORY HISTORYTYPEID and HISTORYTYPE
    ''' HISTORYTYPEID. Each is mapped to its own field, and neither setter reads or updates the
    ''' other.
    ''' </summary>
    <Column(Name:="HISTORY HISTORYTYPEID", Storage:="_HISTORYHISTORYTYPEID", DbType:="SmallInt NOT NULL")> _
    Public Property HISTORYHISTORYTYPEID() As Short
        Get
            Return Me._HISTORYHISTORYTYPEID
        End Get
        Set(ByVal value As Short)
            If (Me._HISTORYHISTORYTYPEID <> value) Then
                Me._HISTORYHISTORYTYPEID = value
            End If
        End Set
    End Property

    <Column(Name:="HISTORY Last Edited By", Storage:="_HISTORYLastEditedBy", DbType:="NVarChar(128)")> _
    Public Property HISTORYLastEditedBy() As String
        Get
            Return Me._HISTORYLastEditedBy
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._HISTORYLastEditedBy, value) = False)) Then
                Me._HISTORYLastEditedBy = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt NOT NULL maps to Byte. Any value from 0 to 255 can be assigned, and the setter does
    ''' not restrict it further.
    ''' </summary>
    <Column(Name:="HISTORY Private History", Storage:="_HISTORYPrivateHistory", DbType:="TinyInt NOT NULL")> _
    Public Property HISTORYPrivateHistory() As Byte
        Get
            Return Me._HISTORYPrivateHistory
        End Get
        Set(ByVal value As Byte)
            If (Me._HISTORYPrivateHistory <> value) Then
                Me._HISTORYPrivateHistory = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False marks the column as never NULL for LINQ to SQL. The setter still stores
    ''' Nothing if it is given Nothing.
    ''' </summary>
    <Column(Name:="HISTORY Record Creator", Storage:="_HISTORYRecordCreator", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
    Public Property HISTORYRecordCreator() As String
        Get
            Return Me._HISTORYRecordCreator
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._HISTORYRecordCreator, value) = False)) Then
                Me._HISTORYRecordCreator = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Record Manager column follows the same NOT NULL, CanBeNull:=False mapping as Record
    ''' Creator. The class enforces no 128-character limit.
    ''' </summary>
    <Column(Name:="HISTORY Record Manager", Storage:="_HISTORYRecordManager", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
    Public Property HISTORYRecordManager() As String
        Get
            Return Me._HISTORYRecordManager
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._HISTORYRecordManager, value) = False)) Then
                Me._HISTORYRecordManager = value
            End If
        End Set
    End Property

    <Column(Name:="HISTORY Regarding", Storage:="_HISTORYRegarding", DbType:="NVarChar(256)")> _
    Public Property HISTORYRegarding() As String
        Get
            Return Me._HISTORYRegarding
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._HISTORYRegarding, value) = False)) Then
                Me._HISTORYRegarding = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The start time uses the same SmallDateTime mapping as the end time. This class never
    ''' compares the two, so an end time before the start is accepted.
    ''' </summary>
    <Column(Name:="HISTORY Start Date/Time", Storage:="_HISTORYStartDate_Time", DbType:="SmallDateTime NOT NULL")> _
    Public Property HISTORYStartDate_Time() As Date
        Get
            Return Me._HISTORYStartDate_Time
        End Get
        Set(ByVal value As Date)
            If ((Date.Compare(Me._HISTORYStartDate_Time, value) = 0) = False) Then
                Me._HISTORYStartDate_Time = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL columns map to Boolean. The default is False until a row is loaded or a value
    ''' is assigned.
    ''' </summary>
    <Column(Name:="HISTORY TYPES Active", Storage:="_HISTORYTYPESActive", DbType:="Bit NOT NULL")> _
    Public Property HISTORYTYPESActive() As Boolean
        Get
            Return Me._HISTORYTYPESActive
        End Get
        Set(ByVal value As Boolean)
            If (Me._HISTORYTYPESActive <> value) Then
                Me._HISTORYTYPESActive = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The attribute Name uses the HISTORYTYPE prefix while the field uses HISTORYTYPE too, so it
    ''' does not follow the HISTORY TYPES spelling of its neighbours. The Name must stay exactly as
    ''' the database spells it.
    ''' </summary>
    <Column(Name:="HISTORYTYPE ACTIVITYTYPEID", Storage:="_HISTORYTYPEACTIVITYTYPEID", DbType:="SmallInt")> _
    Public Property HISTORYTYPEACTIVITYTYPEID() As Nullable(Of Short)
        Get
            Return Me._HISTORYTYPEACTIVITYTYPEID
        End Get
        Set(ByVal value As Nullable(Of Short))
            If (Me._HISTORYTYPEACTIVITYTYPEID.Equals(value) = False) Then
                Me._HISTORYTYPEACTIVITYTYPEID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This NOT NULL DateTime column maps to a plain Date, so it can never hold Nothing. It reads
    ''' as Date.MinValue until a row fills it.
    ''' </summary>
    <Column(Name:="HISTORY TYPES Created On", Storage:="_HISTORYTYPESCreatedOn", DbType:="DateTime NOT NULL")> _
    Public Property HISTORYTYPESCreatedOn() As Date
        Get
            Return Me._HISTORYTYPESCreatedOn
        End Get
        Set(ByVal value As Date)
            If ((Date.Compare(Me._HISTORYTYPESCreatedOn, value) = 0) = False) Then
                Me._HISTORYTYPESCreatedOn = value
            End If
        End Set
    End Property

    <Column(Name:="HISTORY TYPES Custom", Storage:="_HISTORYTYPESCustom", DbType:="Bit NOT NULL")> _
    Public Property HISTORYTYPESCustom() As Boolean
        Get
            Return Me._HISTORYTYPESCustom
        End Get
        Set(ByVal value As Boolean)
            If (Me._HISTORYTYPESCustom <> value) Then
                Me._HISTORYTYPESCustom = value
            End If
        End Set
    End Property

    <Column(Name:="HISTORY TYPES DESCRIPTION", Storage:="_HISTORYTYPESDESCRIPTION", DbType:="NVarChar(128)")> _
    Public Property HISTORYTYPESDESCRIPTION() As String
        Get
            Return Me._HISTORYTYPESDESCRIPTION
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._HISTORYTYPESDESCRIPTION, value) = False)) Then
                Me._HISTORYTYPESDESCRIPTION = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Edited On is nullable. An unedited row can load Nothing here, while Created On above always
    ''' has a value.
    ''' </summary>
    <Column(Name:="HISTORY TYPES Edited On", Storage:="_HISTORYTYPESEditedOn", DbType:="DateTime")> _
    Public Property HISTORYTYPESEditedOn() As Nullable(Of Date)
        Get
            Return Me._HISTORYTYPESEditedOn
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._HISTORYTYPESEditedOn.Equals(value) = False) Then
                Me._HISTORYTYPESEditedOn = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A SmallInt NOT NULL column maps to a plain Short. A default object holds 0 here until it is
    ''' assigned.
    ''' </summary>
    <Column(Name:="HISTORYTYPE HISTORYTYPEGROUPID", Storage:="_HISTORYTYPEHISTORYTYPEGROUPID", DbType:="SmallInt NOT NULL")> _
    Public Property HISTORYTYPEHISTORYTYPEGROUPID() As Short
        Get
            Return Me._HISTORYTYPEHISTORYTYPEGROUPID
        End Get
        Set(ByVal value As Short)
            If (Me._HISTORYTYPEHISTORYTYPEGROUPID <> value) Then
                Me._HISTORYTYPEHISTORYTYPEGROUPID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This UniqueIdentifier NOT NULL column is a Guid, separate from the two Short type
    ''' identifiers around it. Each of the three is compared and written on its own.
    ''' </summary>
    <Column(Name:="HISTORYTYPE HISTORYTYPEGUID", Storage:="_HISTORYTYPEHISTORYTYPEGUID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property HISTORYTYPEHISTORYTYPEGUID() As Guid
        Get
            Return Me._HISTORYTYPEHISTORYTYPEGUID
        End Get
        Set(ByVal value As Guid)
            If (Me._HISTORYTYPEHISTORYTYPEGUID <> value) Then
                Me._HISTORYTYPEHISTORYTYPEGUID = value
            End If
        End Set
    End Property

    <Column(Name:="HISTORYTYPE HISTORYTYPEID", Storage:="_HISTORYTYPEHISTORYTYPEID", DbType:="SmallInt NOT NULL")> _
    Public Property HISTORYTYPEHISTORYTYPEID() As Short
        Get
            Return Me._HISTORYTYPEHISTORYTYPEID
        End Get
        Set(ByVal value As Short)
            If (Me._HISTORYTYPEHISTORYTYPEID <> value) Then
                Me._HISTORYTYPEHISTORYTYPEID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is a Bit NOT NULL flag. The setter compares with &lt;&gt; and writes only when the flag
    ''' actually flips.
    ''' </summary>
    <Column(Name:="HISTORY TYPES ISDEFAULT", Storage:="_HISTORYTYPESISDEFAULT", DbType:="Bit NOT NULL")> _
    Public Property HISTORYTYPESISDEFAULT() As Boolean
        Get
            Return Me._HISTORYTYPESISDEFAULT
        End Get
        Set(ByVal value As Boolean)
            If (Me._HISTORYTYPESISDEFAULT <> value) Then
                Me._HISTORYTYPESISDEFAULT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Name column is the narrowest string here at NVarChar(64) NOT NULL. Neither the width nor
    ''' CanBeNull:=False is checked when a value is assigned.
    ''' </summary>
    <Column(Name:="HISTORY TYPES Name", Storage:="_HISTORYTYPESName", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)> _
    Public Property HISTORYTYPESName() As String
        Get
            Return Me._HISTORYTYPESName
        End Get
        Set(ByVal value As String)
            If ((String.Equals(Me._HISTORYTYPESName, value) = False)) Then
                Me._HISTORYTYPESName = value
            End If
        End Set
    End Property

    <Column(Name:="HISTORY TYPES Recordable", Storage:="_HISTORYTYPESRecordable", DbType:="Bit NOT NULL")> _
    Public Property HISTORYTYPESRecordable() As Boolean
        Get
            Return Me._HISTORYTYPESRecordable
        End Get
        Set(ByVal value As Boolean)
            ' Assigning the value the field already holds skips the write. Either branch leaves
            ' every other field untouched.
            If (Me._HISTORYTYPESRecordable <> value) Then
                Me._HISTORYTYPESRecordable = value
            End If
        End Set
    End Property

#End Region

End Class
