' Maps each row of dbo.VRP_CONTACT_HISTORY onto one flat object through LINQ to SQL attributes,
' with columns grouped under the prefixes CONTACT HISTORY, HISTORY, HISTORY TYPES and HISTORYTYPE.
' When a row is read, LINQ to SQL fills the private Storage fields directly. Assignment from
' calling code goes through setters that store a value only when it differs from the current one,
' and they raise no events. There are no associations to other entity classes, so every related
' value arrives as a plain column of the same row. Properties are independent of one another and
' can be set in any order.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' With no column marked IsPrimaryKey, LINQ to SQL treats these objects as read-only query results,
''' so changes made to them are not written back by SubmitChanges.
''' </summary>
<Table(Name:="dbo.VRP_CONTACT_HISTORY")> Public Class VRP_CONTACT_HISTORY
    ''' <summary>
    ''' Each field's name must match the Storage string in its Column attribute, because LINQ to SQL
    ''' locates the field by that string when it materializes a row.
    ''' </summary>
    Private _CONTACTHISTORYCONTACTID As System.Guid
    Private _CONTACTHISTORYHISTORYID As System.Guid
    ''' <summary>
    ''' This is one of the nullable columns, so Nothing here stands for NULL in the row.
    ''' </summary>
    Private _HISTORYACCESSOR_ACTIVITY_CLEAREDID As System.Nullable(Of System.Guid)
    Private _HISTORYCreatedOn As System.DateTime
    Private _HISTORYDetails As String
    ''' <summary>
    ''' Duration is an Int column that allows NULL, so a missing duration stays distinguishable from
    ''' a duration of 0.
    ''' </summary>
    Private _HISTORYDuration As System.Nullable(Of Integer)
    Private _HISTORYEditedOn As System.Nullable(Of System.DateTime)
    ''' <summary>
    ''' Both Date/Time fields map to SmallDateTime, which SQL Server stores only from 1900-01-01 to
    ''' 2079-06-06 at one-minute precision, so a default DateTime value lies outside that range.
    ''' </summary>
    Private _HISTORYEndDate_Time As System.DateTime
    Private _HISTORYHISTORYID As System.Guid
    ''' <summary>
    ''' SmallInt maps to Int16, so type ids range from -32768 to 32767, and assigning a wider
    ''' Integer requires an explicit conversion under Option Strict.
    ''' </summary>
    Private _HISTORYHISTORYTYPEID As System.Int16
    Private _HISTORYLastEditedBy As String
    ''' <summary>
    ''' TinyInt maps to Byte, so this flag holds 0 to 255 rather than a Boolean, and callers must
    ''' compare it numerically.
    ''' </summary>
    Private _HISTORYPrivateHistory As System.Byte
    Private _HISTORYRecordCreator As String
    Private _HISTORYRecordManager As String
    Private _HISTORYRegarding As String
    Private _HISTORYStartDate_Time As System.DateTime
    ''' <summary>
    ''' Bit NOT NULL columns map to plain Boolean, so these flags are never Nothing.
    ''' </summary>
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
    ''' Nothing is initialized here, so every field holds its type's default until a query or
    ''' calling code sets it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Each column name here contains spaces, so Name carries the database spelling while Storage
    ''' ties it to the field.
    ''' </summary>
    <Column(Name:="CONTACT HISTORY CONTACTID", Storage:="_CONTACTHISTORYCONTACTID", DbType:="UniqueIdentifier NOT NULL")> Public Property CONTACTHISTORYCONTACTID() As System.Guid
        Get
            Return Me._CONTACTHISTORYCONTACTID
        End Get
        Set(ByVal value As System.Guid)
            ' Guid comparison is by value, so assigning an identical id is a no-op.
            If ((Me._CONTACTHISTORYCONTACTID = value) = False) Then
                Me._CONTACTHISTORYCONTACTID = value
            End If
        End Set
    End Property
    <Column(Name:="CONTACT HISTORY HISTORYID", Storage:="_CONTACTHISTORYHISTORYID", DbType:="UniqueIdentifier NOT NULL")> Public Property CONTACTHISTORYHISTORYID() As System.Guid
        Get
            Return Me._CONTACTHISTORYHISTORYID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._CONTACTHISTORYHISTORYID = value) = False) Then
                Me._CONTACTHISTORYHISTORYID = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' For nullable ids, Equals treats two Nothing values as equal, so setting Nothing again
    ''' changes nothing, while Nothing against a set id counts as a change.
    ''' </summary>
    <Column(Name:="HISTORY ACCESSOR_ACTIVITY_CLEAREDID", Storage:="_HISTORYACCESSOR_ACTIVITY_CLEAREDID", DbType:="UniqueIdentifier")> Public Property HISTORYACCESSOR_ACTIVITY_CLEAREDID() As System.Nullable(Of System.Guid)
        Get
            Return Me._HISTORYACCESSOR_ACTIVITY_CLEAREDID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._HISTORYACCESSOR_ACTIVITY_CLEAREDID.Equals(value) = False) Then
                Me._HISTORYACCESSOR_ACTIVITY_CLEAREDID = value
            End If
        End Set
    End Property
    <Column(Name:="HISTORY Created On", Storage:="_HISTORYCreatedOn", DbType:="DateTime NOT NULL")> Public Property HISTORYCreatedOn() As System.DateTime
        Get
            Return Me._HISTORYCreatedOn
        End Get
        Set(ByVal value As System.DateTime)
            ' DateTime equality compares only ticks and ignores Kind, so 10:00 Local and 10:00 Utc
            ' count as equal and the stored value keeps its old Kind.
            If ((Me._HISTORYCreatedOn = value) = False) Then
                Me._HISTORYCreatedOn = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' UpdateCheck.Never excludes this NVarChar(MAX) text from optimistic-concurrency comparisons.
    ''' </summary>
    <Column(Name:="HISTORY Details", Storage:="_HISTORYDetails", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)> Public Property HISTORYDetails() As String
        Get
            Return Me._HISTORYDetails
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HISTORYDetails, value) = False) Then
                Me._HISTORYDetails = value
            End If
        End Set
    End Property
    <Column(Name:="HISTORY Duration", Storage:="_HISTORYDuration", DbType:="Int")> Public Property HISTORYDuration() As System.Nullable(Of Integer)
        Get
            Return Me._HISTORYDuration
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' For example, with the field at 30, assigning Nothing makes Equals return False, so
            ' the field becomes Nothing, and assigning 30 to a field already at 30 is skipped.
            If (Me._HISTORYDuration.Equals(value) = False) Then
                Me._HISTORYDuration = value
            End If
        End Set
    End Property
    <Column(Name:="HISTORY Edited On", Storage:="_HISTORYEditedOn", DbType:="DateTime")> Public Property HISTORYEditedOn() As System.Nullable(Of System.DateTime)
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
    ''' The column name contains a slash as well as spaces, and LINQ to SQL quotes the name so that
    ''' it is used exactly as written.
    ''' </summary>
    <Column(Name:="HISTORY End Date/Time", Storage:="_HISTORYEndDate_Time", DbType:="SmallDateTime NOT NULL")> Public Property HISTORYEndDate_Time() As System.DateTime
        Get
            Return Me._HISTORYEndDate_Time
        End Get
        Set(ByVal value As System.DateTime)
            ' SQL Server rounds SmallDateTime to the nearest minute, so 10:15:40 written to the
            ' column reads back as 10:16:00, and a reread value can then differ from the one
            ' assigned here.
            If ((Me._HISTORYEndDate_Time = value) = False) Then
                Me._HISTORYEndDate_Time = value
            End If
        End Set
    End Property
    <Column(Name:="HISTORY HISTORYID", Storage:="_HISTORYHISTORYID", DbType:="UniqueIdentifier NOT NULL")> Public Property HISTORYHISTORYID() As System.Guid
        Get
            Return Me._HISTORYHISTORYID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._HISTORYHISTORYID = value) = False) Then
                Me._HISTORYHISTORYID = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' This HISTORY type id and HISTORYTYPE HISTORYTYPEID below are separate columns, and the class
    ''' never compares them, so any agreement between them comes only from the data returned.
    ''' </summary>
    <Column(Name:="HISTORY HISTORYTYPEID", Storage:="_HISTORYHISTORYTYPEID", DbType:="SmallInt NOT NULL")> Public Property HISTORYHISTORYTYPEID() As System.Int16
        Get
            Return Me._HISTORYHISTORYTYPEID
        End Get
        Set(ByVal value As System.Int16)
            If ((Me._HISTORYHISTORYTYPEID = value) = False) Then
                Me._HISTORYHISTORYTYPEID = value
            End If
        End Set
    End Property
    <Column(Name:="HISTORY Last Edited By", Storage:="_HISTORYLastEditedBy", DbType:="NVarChar(128)")> Public Property HISTORYLastEditedBy() As String
        Get
            Return Me._HISTORYLastEditedBy
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HISTORYLastEditedBy, value) = False) Then
                Me._HISTORYLastEditedBy = value
            End If
        End Set
    End Property
    <Column(Name:="HISTORY Private History", Storage:="_HISTORYPrivateHistory", DbType:="TinyInt NOT NULL")> Public Property HISTORYPrivateHistory() As System.Byte
        Get
            Return Me._HISTORYPrivateHistory
        End Get
        Set(ByVal value As System.Byte)
            ' Numeric comparison of Byte values means any change, for example from 0 to 1, is
            ' stored.
            If ((Me._HISTORYPrivateHistory = value) = False) Then
                Me._HISTORYPrivateHistory = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' CanBeNull:=False declares that the column holds no NULL, but the setter still accepts
    ''' Nothing, and only the shared String.Equals keeps the comparison from failing on Nothing.
    ''' </summary>
    <Column(Name:="HISTORY Record Creator", Storage:="_HISTORYRecordCreator", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> Public Property HISTORYRecordCreator() As String
        Get
            Return Me._HISTORYRecordCreator
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HISTORYRecordCreator, value) = False) Then
                Me._HISTORYRecordCreator = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' This setting likewise declares the column NOT NULL and has the same null-safe comparison in
    ''' its setter.
    ''' </summary>
    <Column(Name:="HISTORY Record Manager", Storage:="_HISTORYRecordManager", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> Public Property HISTORYRecordManager() As String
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
    ''' Regarding allows up to 256 characters, twice the width of the other text columns of limited
    ''' length.
    ''' </summary>
    <Column(Name:="HISTORY Regarding", Storage:="_HISTORYRegarding", DbType:="NVarChar(256)")> Public Property HISTORYRegarding() As String
        Get
            Return Me._HISTORYRegarding
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HISTORYRegarding, value) = False) Then
                Me._HISTORYRegarding = value
            End If
        End Set
    End Property
    <Column(Name:="HISTORY Start Date/Time", Storage:="_HISTORYStartDate_Time", DbType:="SmallDateTime NOT NULL")> Public Property HISTORYStartDate_Time() As System.DateTime
        Get
            Return Me._HISTORYStartDate_Time
        End Get
        Set(ByVal value As System.DateTime)
            If ((Me._HISTORYStartDate_Time = value) = False) Then
                Me._HISTORYStartDate_Time = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' The HISTORY TYPES flags come back as part of the same row as the history columns.
    ''' </summary>
    <Column(Name:="HISTORY TYPES Active", Storage:="_HISTORYTYPESActive", DbType:="Bit NOT NULL")> Public Property HISTORYTYPESActive() As Boolean
        Get
            Return Me._HISTORYTYPESActive
        End Get
        Set(ByVal value As Boolean)
            If ((Me._HISTORYTYPESActive = value) = False) Then
                Me._HISTORYTYPESActive = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Unlike the other type ids, this SmallInt column allows NULL, so it maps to a nullable Int16.
    ''' </summary>
    <Column(Name:="HISTORYTYPE ACTIVITYTYPEID", Storage:="_HISTORYTYPEACTIVITYTYPEID", DbType:="SmallInt")> Public Property HISTORYTYPEACTIVITYTYPEID() As System.Nullable(Of System.Int16)
        Get
            Return Me._HISTORYTYPEACTIVITYTYPEID
        End Get
        Set(ByVal value As System.Nullable(Of System.Int16))
            If (Me._HISTORYTYPEACTIVITYTYPEID.Equals(value) = False) Then
                Me._HISTORYTYPEACTIVITYTYPEID = value
            End If
        End Set
    End Property
    <Column(Name:="HISTORY TYPES Created On", Storage:="_HISTORYTYPESCreatedOn", DbType:="DateTime NOT NULL")> Public Property HISTORYTYPESCreatedOn() As System.DateTime
        Get
            Return Me._HISTORYTYPESCreatedOn
        End Get
        Set(ByVal value As System.DateTime)
            If ((Me._HISTORYTYPESCreatedOn = value) = False) Then
                Me._HISTORYTYPESCreatedOn = value
            End If
        End Set
    End Property
    <Column(Name:="HISTORY TYPES Custom", Storage:="_HISTORYTYPESCustom", DbType:="Bit NOT NULL")> Public Property HISTORYTYPESCustom() As Boolean
        Get
            Return Me._HISTORYTYPESCustom
        End Get
        Set(ByVal value As Boolean)
            If ((Me._HISTORYTYPESCustom = value) = False) Then
                Me._HISTORYTYPESCustom = value
            End If
        End Set
    End Property
    <Column(Name:="HISTORY TYPES DESCRIPTION", Storage:="_HISTORYTYPESDESCRIPTION", DbType:="NVarChar(128)")> Public Property HISTORYTYPESDESCRIPTION() As String
        Get
            Return Me._HISTORYTYPESDESCRIPTION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HISTORYTYPESDESCRIPTION, value) = False) Then
                Me._HISTORYTYPESDESCRIPTION = value
            End If
        End Set
    End Property
    <Column(Name:="HISTORY TYPES Edited On", Storage:="_HISTORYTYPESEditedOn", DbType:="DateTime")> Public Property HISTORYTYPESEditedOn() As System.Nullable(Of System.DateTime)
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
    ''' The group id is NOT NULL, so it maps to a plain Int16 that defaults to 0 before a row is
    ''' loaded.
    ''' </summary>
    <Column(Name:="HISTORYTYPE HISTORYTYPEGROUPID", Storage:="_HISTORYTYPEHISTORYTYPEGROUPID", DbType:="SmallInt NOT NULL")> Public Property HISTORYTYPEHISTORYTYPEGROUPID() As System.Int16
        Get
            Return Me._HISTORYTYPEHISTORYTYPEGROUPID
        End Get
        Set(ByVal value As System.Int16)
            If ((Me._HISTORYTYPEHISTORYTYPEGROUPID = value) = False) Then
                Me._HISTORYTYPEHISTORYTYPEGROUPID = value
            End If
        End Set
    End Property
    <Column(Name:="HISTORYTYPE HISTORYTYPEGUID", Storage:="_HISTORYTYPEHISTORYTYPEGUID", DbType:="UniqueIdentifier NOT NULL")> Public Property HISTORYTYPEHISTORYTYPEGUID() As System.Guid
        Get
            Return Me._HISTORYTYPEHISTORYTYPEGUID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._HISTORYTYPEHISTORYTYPEGUID = value) = False) Then
                Me._HISTORYTYPEHISTORYTYPEGUID = value
            End If
        End Set
    End Property
    <Column(Name:="HISTORYTYPE HISTORYTYPEID", Storage:="_HISTORYTYPEHISTORYTYPEID", DbType:="SmallInt NOT NULL")> Public Property HISTORYTYPEHISTORYTYPEID() As System.Int16
        Get
            Return Me._HISTORYTYPEHISTORYTYPEID
        End Get
        Set(ByVal value As System.Int16)
            If ((Me._HISTORYTYPEHISTORYTYPEID = value) = False) Then
                Me._HISTORYTYPEHISTORYTYPEID = value
            End If
        End Set
    End Property
    <Column(Name:="HISTORY TYPES ISDEFAULT", Storage:="_HISTORYTYPESISDEFAULT", DbType:="Bit NOT NULL")> Public Property HISTORYTYPESISDEFAULT() As Boolean
        Get
            Return Me._HISTORYTYPESISDEFAULT
        End Get
        Set(ByVal value As Boolean)
            If ((Me._HISTORYTYPESISDEFAULT = value) = False) Then
                Me._HISTORYTYPESISDEFAULT = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' The type name is limited to 64 characters and declared non-null, which makes it narrower
    ''' than the 128-character columns.
    ''' </summary>
    <Column(Name:="HISTORY TYPES Name", Storage:="_HISTORYTYPESName", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)> Public Property HISTORYTYPESName() As String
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
    ''' This is the last Bit NOT NULL flag, and it follows the same rule that a change is stored
    ''' only when the value flips.
    ''' </summary>
    <Column(Name:="HISTORY TYPES Recordable", Storage:="_HISTORYTYPESRecordable", DbType:="Bit NOT NULL")> Public Property HISTORYTYPESRecordable() As Boolean
        Get
            Return Me._HISTORYTYPESRecordable
        End Get
        Set(ByVal value As Boolean)
            If ((Me._HISTORYTYPESRecordable = value) = False) Then
                Me._HISTORYTYPESRecordable = value
            End If
        End Set
    End Property
End Class
