' Maps each row of dbo.VRP_OPPORTUNITY_HISTORY onto one object for LINQ to SQL reads, with one
' property per column. The column names fall into groups by prefix: "OPPORTUNITY HISTORY",
' "HISTORY", "HISTORY TYPES" and "HISTORYTYPE". LINQ to SQL fills the private fields named in each
' Storage setting straight from the result set. Code that sets a property goes through its setter,
' which stores the value only when it differs from the current one. The class raises no change
' events and holds no state beyond its fields.
Imports System.Runtime.CompilerServices
Imports System.Data.Linq.Mapping
Imports System.Data.SqlClient

''' <summary>
''' The Name here is what LINQ to SQL puts in the FROM clause. No column in this class sets
''' IsPrimaryKey. LINQ to SQL does not insert, update or delete entities that have no primary key,
''' so it can only read this class through a DataContext.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VRP_OPPORTUNITY_HISTORY")>
Public Class VRP_OPPORTUNITY_HISTORY

    ''' <summary>
    ''' Each private field is the Storage target of one column. During materialization LINQ to SQL
    ''' writes these fields directly, so loaded values skip the setters' equality checks.
    ''' </summary>
    Private _OPPORTUNITYHISTORYHISTORYID As System.Guid

    Private _OPPORTUNITYHISTORYOPPORTUNITYID As System.Guid

    Private _HISTORYACCESSOR_ACTIVITY_CLEAREDID As System.Nullable(Of System.Guid)

    Private _HISTORYCreatedOn As System.DateTime

    Private _HISTORYDetails As String

    Private _HISTORYDuration As System.Nullable(Of Integer)

    Private _HISTORYEditedOn As System.Nullable(Of System.DateTime)

    Private _HISTORYEndDate_Time As System.DateTime

    Private _HISTORYHISTORYID As System.Guid

    ''' <summary>
    ''' This is the type id carried by the history row. It is kept apart from
    ''' _HISTORYTYPEHISTORYTYPEID, and nothing in the class checks that the two agree.
    ''' </summary>
    Private _HISTORYHISTORYTYPEID As System.Int16

    Private _HISTORYLastEditedBy As String

    ''' <summary>
    ''' This field holds a TinyInt column as a Byte, so it accepts 0 through 255. It is not a
    ''' Boolean flag, and any value in that range can be stored.
    ''' </summary>
    Private _HISTORYPrivateHistory As System.Byte

    Private _HISTORYRecordCreator As String

    Private _HISTORYRecordManager As String

    Private _HISTORYRegarding As String

    Private _HISTORYStartDate_Time As System.DateTime

    Private _HISTORYTYPESActive As Boolean

    Private _HISTORYTYPEACTIVITYTYPEID As System.Nullable(Of System.Int16)

    Private _HISTORYTYPESCreatedOn As System.DateTime

    Private _HISTORYTYPESCustom As Boolean

    Private _HISTORYTYPESDESCRIPTION As String

    Private _HISTORYTYPESEditedOn As System.Nullable(Of System.DateTime)

    Private _HISTORYTYPEHISTORYTYPEGROUPID As System.Int16

    Private _HISTORYTYPEHISTORYTYPEGUID As System.Guid

    Private _HISTORYTYPEHISTORYTYPEID As System.Int16

    Private _HISTORYTYPESISDEFAULT As Boolean

    Private _HISTORYTYPESName As String

    Private _HISTORYTYPESRecordable As Boolean

    ''' <summary>
    ''' The constructor only calls the base constructor. Every field starts at its type's default:
    ''' Nothing for strings and nullables, False for Booleans, 0 for numbers and DateTime.MinValue
    ''' for dates.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The column name contains spaces, so the Name setting must match the database identifier
    ''' exactly, spaces included. Storage ties the column to the backing field rather than to the
    ''' property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY HISTORY HISTORYID", Storage:="_OPPORTUNITYHISTORYHISTORYID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property OPPORTUNITYHISTORYHISTORYID() As System.Guid
        Get
            Return Me._OPPORTUNITYHISTORYHISTORYID
        End Get
        Set(ByVal value As System.Guid)
            ' The value is written only when it differs. For a Guid, = compares all 16 bytes, so
            ' assigning an equal Guid changes nothing.
            If ((Me._OPPORTUNITYHISTORYHISTORYID = value) _
                        = False) Then
                Me._OPPORTUNITYHISTORYHISTORYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY HISTORY OPPORTUNITYID", Storage:="_OPPORTUNITYHISTORYOPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property OPPORTUNITYHISTORYOPPORTUNITYID() As System.Guid
        Get
            Return Me._OPPORTUNITYHISTORYOPPORTUNITYID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._OPPORTUNITYHISTORYOPPORTUNITYID = value) _
                        = False) Then
                Me._OPPORTUNITYHISTORYOPPORTUNITYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The DbType has no NOT NULL, so the column may be SQL NULL. That NULL arrives here as a
    ''' Nullable(Of Guid) with HasValue False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY ACCESSOR_ACTIVITY_CLEAREDID", Storage:="_HISTORYACCESSOR_ACTIVITY_CLEAREDID", DbType:="UniqueIdentifier")>
    Public Property HISTORYACCESSOR_ACTIVITY_CLEAREDID() As System.Nullable(Of System.Guid)
        Get
            Return Me._HISTORYACCESSOR_ACTIVITY_CLEAREDID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Nullable.Equals returns True when both sides lack a value, and True when both have
            ' equal values. Setting Nothing over Nothing is therefore a no-op, while Nothing over
            ' a value, or a value over Nothing, is stored.
            If (Me._HISTORYACCESSOR_ACTIVITY_CLEAREDID.Equals(value) = False) Then
                Me._HISTORYACCESSOR_ACTIVITY_CLEAREDID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SQL DateTime only holds dates from 1753 onward. The field's default, DateTime.MinValue (year
    ''' 1), cannot be sent as a DateTime parameter, so it must be set before the value is used in a
    ''' query.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY Created On", Storage:="_HISTORYCreatedOn", DbType:="DateTime NOT NULL")>
    Public Property HISTORYCreatedOn() As System.DateTime
        Get
            Return Me._HISTORYCreatedOn
        End Get
        Set(ByVal value As System.DateTime)
            ' DateTime = compares Ticks only and ignores Kind. A Utc value with the same ticks as
            ' the stored Local value counts as equal and is not assigned, so the stored Kind stays
            ' the same.
            If ((Me._HISTORYCreatedOn = value) _
                        = False) Then
                Me._HISTORYCreatedOn = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck.Never keeps this NVarChar(MAX) column out of the WHERE clause that LINQ to SQL
    ''' builds for optimistic concurrency checks. Large text is therefore never compared to detect
    ''' conflicts.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY Details", Storage:="_HISTORYDetails", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property HISTORYDetails() As String
        Get
            Return Me._HISTORYDetails
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally, so
            ' case matters. Replacing "Call" with "call" is stored, Nothing over Nothing is
            ' skipped, and "" over Nothing is stored.
            If (String.Equals(Me._HISTORYDetails, value) = False) Then
                Me._HISTORYDetails = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int column without NOT NULL, so a missing duration is Nothing rather than 0. Callers must
    ''' check HasValue before reading Value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY Duration", Storage:="_HISTORYDuration", DbType:="Int")>
    Public Property HISTORYDuration() As System.Nullable(Of Integer)
        Get
            Return Me._HISTORYDuration
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._HISTORYDuration.Equals(value) = False) Then
                Me._HISTORYDuration = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY Edited On", Storage:="_HISTORYEditedOn", DbType:="DateTime")>
    Public Property HISTORYEditedOn() As System.Nullable(Of System.DateTime)
        Get
            Return Me._HISTORYEditedOn
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTime))
            If (Me._HISTORYEditedOn.Equals(value) = False) Then
                Me._HISTORYEditedOn = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime keeps only whole minutes and rounds to the nearest one. For example, 10:15:29
    ''' reads back as 10:15 and 10:15:30 as 10:16. Its range also stops in 2079, so values outside
    ''' that range cannot be stored in this column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY End Date/Time", Storage:="_HISTORYEndDate_Time", DbType:="SmallDateTime NOT NULL")>
    Public Property HISTORYEndDate_Time() As System.DateTime
        Get
            Return Me._HISTORYEndDate_Time
        End Get
        Set(ByVal value As System.DateTime)
            If ((Me._HISTORYEndDate_Time = value) _
                        = False) Then
                Me._HISTORYEndDate_Time = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY HISTORYID", Storage:="_HISTORYHISTORYID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property HISTORYHISTORYID() As System.Guid
        Get
            Return Me._HISTORYHISTORYID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._HISTORYHISTORYID = value) _
                        = False) Then
                Me._HISTORYHISTORYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallInt maps to Int16, so ids above 32767 cannot be held here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY HISTORYTYPEID", Storage:="_HISTORYHISTORYTYPEID", DbType:="SmallInt NOT NULL")>
    Public Property HISTORYHISTORYTYPEID() As System.Int16
        Get
            Return Me._HISTORYHISTORYTYPEID
        End Get
        Set(ByVal value As System.Int16)
            If ((Me._HISTORYHISTORYTYPEID = value) _
                        = False) Then
                Me._HISTORYHISTORYTYPEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY Last Edited By", Storage:="_HISTORYLastEditedBy", DbType:="NVarChar(128)")>
    Public Property HISTORYLastEditedBy() As String
        Get
            Return Me._HISTORYLastEditedBy
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HISTORYLastEditedBy, value) = False) Then
                Me._HISTORYLastEditedBy = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt NOT NULL maps to a plain Byte, so the column never yields NULL into this property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY Private History", Storage:="_HISTORYPrivateHistory", DbType:="TinyInt NOT NULL")>
    Public Property HISTORYPrivateHistory() As System.Byte
        Get
            Return Me._HISTORYPrivateHistory
        End Get
        Set(ByVal value As System.Byte)
            If ((Me._HISTORYPrivateHistory = value) _
                        = False) Then
                Me._HISTORYPrivateHistory = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False marks the column as non-nullable in the mapping. The setter itself still
    ''' accepts Nothing, because the String.Equals check treats it like any other value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY Record Creator", Storage:="_HISTORYRecordCreator", CanBeNull:=False, DbType:="NVarChar(128) NOT NULL")>
    Public Property HISTORYRecordCreator() As String
        Get
            Return Me._HISTORYRecordCreator
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HISTORYRecordCreator, value) = False) Then
                Me._HISTORYRecordCreator = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY Record Manager", Storage:="_HISTORYRecordManager", CanBeNull:=False, DbType:="NVarChar(128) NOT NULL")>
    Public Property HISTORYRecordManager() As String
        Get
            Return Me._HISTORYRecordManager
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HISTORYRecordManager, value) = False) Then
                Me._HISTORYRecordManager = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The 256-character limit comes only from the column type. The setter stores a string of any
    ''' length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY Regarding", Storage:="_HISTORYRegarding", DbType:="NVarChar(256)")>
    Public Property HISTORYRegarding() As String
        Get
            Return Me._HISTORYRegarding
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HISTORYRegarding, value) = False) Then
                Me._HISTORYRegarding = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This SmallDateTime column follows the same minute rounding and 1900–2079 range as
    ''' HISTORYEndDate_Time. The class does not check that the start comes before the end.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY Start Date/Time", Storage:="_HISTORYStartDate_Time", DbType:="SmallDateTime NOT NULL")>
    Public Property HISTORYStartDate_Time() As System.DateTime
        Get
            Return Me._HISTORYStartDate_Time
        End Get
        Set(ByVal value As System.DateTime)
            If ((Me._HISTORYStartDate_Time = value) _
                        = False) Then
                Me._HISTORYStartDate_Time = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to Boolean. The = in the setter is value equality, so assigning the same
    ''' flag again does nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY TYPES Active", Storage:="_HISTORYTYPESActive", DbType:="Bit NOT NULL")>
    Public Property HISTORYTYPESActive() As Boolean
        Get
            Return Me._HISTORYTYPESActive
        End Get
        Set(ByVal value As Boolean)
            If ((Me._HISTORYTYPESActive = value) _
                        = False) Then
                Me._HISTORYTYPESActive = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable SmallInt, so this property is the one type-group id that can be Nothing. It is
    ''' compared with Nullable.Equals in the same way as the other nullable properties.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORYTYPE ACTIVITYTYPEID", Storage:="_HISTORYTYPEACTIVITYTYPEID", DbType:="SmallInt")>
    Public Property HISTORYTYPEACTIVITYTYPEID() As System.Nullable(Of System.Int16)
        Get
            Return Me._HISTORYTYPEACTIVITYTYPEID
        End Get
        Set(ByVal value As System.Nullable(Of System.Int16))
            If (Me._HISTORYTYPEACTIVITYTYPEID.Equals(value) = False) Then
                Me._HISTORYTYPEACTIVITYTYPEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY TYPES Created On", Storage:="_HISTORYTYPESCreatedOn", DbType:="DateTime NOT NULL")>
    Public Property HISTORYTYPESCreatedOn() As System.DateTime
        Get
            Return Me._HISTORYTYPESCreatedOn
        End Get
        Set(ByVal value As System.DateTime)
            If ((Me._HISTORYTYPESCreatedOn = value) _
                        = False) Then
                Me._HISTORYTYPESCreatedOn = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY TYPES Custom", Storage:="_HISTORYTYPESCustom", DbType:="Bit NOT NULL")>
    Public Property HISTORYTYPESCustom() As Boolean
        Get
            Return Me._HISTORYTYPESCustom
        End Get
        Set(ByVal value As Boolean)
            If ((Me._HISTORYTYPESCustom = value) _
                        = False) Then
                Me._HISTORYTYPESCustom = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY TYPES DESCRIPTION", Storage:="_HISTORYTYPESDESCRIPTION", DbType:="NVarChar(128)")>
    Public Property HISTORYTYPESDESCRIPTION() As String
        Get
            Return Me._HISTORYTYPESDESCRIPTION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HISTORYTYPESDESCRIPTION, value) = False) Then
                Me._HISTORYTYPESDESCRIPTION = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY TYPES Edited On", Storage:="_HISTORYTYPESEditedOn", DbType:="DateTime")>
    Public Property HISTORYTYPESEditedOn() As System.Nullable(Of System.DateTime)
        Get
            Return Me._HISTORYTYPESEditedOn
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTime))
            If (Me._HISTORYTYPESEditedOn.Equals(value) = False) Then
                Me._HISTORYTYPESEditedOn = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallInt NOT NULL, so the value is always present as an Int16, unlike
    ''' HISTORYTYPEACTIVITYTYPEID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORYTYPE HISTORYTYPEGROUPID", Storage:="_HISTORYTYPEHISTORYTYPEGROUPID", DbType:="SmallInt NOT NULL")>
    Public Property HISTORYTYPEHISTORYTYPEGROUPID() As System.Int16
        Get
            Return Me._HISTORYTYPEHISTORYTYPEGROUPID
        End Get
        Set(ByVal value As System.Int16)
            If ((Me._HISTORYTYPEHISTORYTYPEGROUPID = value) _
                        = False) Then
                Me._HISTORYTYPEHISTORYTYPEGROUPID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORYTYPE HISTORYTYPEGUID", Storage:="_HISTORYTYPEHISTORYTYPEGUID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property HISTORYTYPEHISTORYTYPEGUID() As System.Guid
        Get
            Return Me._HISTORYTYPEHISTORYTYPEGUID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._HISTORYTYPEHISTORYTYPEGUID = value) _
                        = False) Then
                Me._HISTORYTYPEHISTORYTYPEGUID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the id from the "HISTORYTYPE" column group. It is stored separately from
    ''' HISTORYHISTORYTYPEID, so reading one does not reflect the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORYTYPE HISTORYTYPEID", Storage:="_HISTORYTYPEHISTORYTYPEID", DbType:="SmallInt NOT NULL")>
    Public Property HISTORYTYPEHISTORYTYPEID() As System.Int16
        Get
            Return Me._HISTORYTYPEHISTORYTYPEID
        End Get
        Set(ByVal value As System.Int16)
            If ((Me._HISTORYTYPEHISTORYTYPEID = value) _
                        = False) Then
                Me._HISTORYTYPEHISTORYTYPEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY TYPES ISDEFAULT", Storage:="_HISTORYTYPESISDEFAULT", DbType:="Bit NOT NULL")>
    Public Property HISTORYTYPESISDEFAULT() As Boolean
        Get
            Return Me._HISTORYTYPESISDEFAULT
        End Get
        Set(ByVal value As Boolean)
            If ((Me._HISTORYTYPESISDEFAULT = value) _
                        = False) Then
                Me._HISTORYTYPESISDEFAULT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The name is limited to 64 characters and marked not nullable in the mapping. The setter
    ''' enforces neither rule.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY TYPES Name", Storage:="_HISTORYTYPESName", CanBeNull:=False, DbType:="NVarChar(64) NOT NULL")>
    Public Property HISTORYTYPESName() As String
        Get
            Return Me._HISTORYTYPESName
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HISTORYTYPESName, value) = False) Then
                Me._HISTORYTYPESName = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last Bit column mapped to Boolean, using the same compare-then-assign setter as the other
    ''' flags.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY TYPES Recordable", Storage:="_HISTORYTYPESRecordable", DbType:="Bit NOT NULL")>
    Public Property HISTORYTYPESRecordable() As Boolean
        Get
            Return Me._HISTORYTYPESRecordable
        End Get
        Set(ByVal value As Boolean)
            If ((Me._HISTORYTYPESRecordable = value) _
                        = False) Then
                Me._HISTORYTYPESRecordable = value
            End If
        End Set
    End Property
End Class
