' Carries one history row from a LINQ to SQL query: a history Guid, a Short type code, start and
' end times, a duration, text fields, audit users and dates, a Private History value and one more
' Guid. Column Storage lets LINQ to SQL write each private field directly, and each setter, when
' other code calls it, assigns only if the value differs. The column types vary more than in the
' group result: SmallDateTime for start and end, TinyInt for the private value, SmallInt for the
' type and NVarChar(MAX) for the details.
Imports System.Data.Linq.Mapping

Public Class JALTAREX_HISTORYResult
    ''' <summary>
    ''' Another nullable Guid; Nothing marks a NULL column, and its setter follows the same
    ''' compare-then-assign rule.
    ''' </summary>
    Private _HISTORYACCESSOR_ACTIVITY_CLEAREDID As System.Nullable(Of System.Guid)
    Private _HISTORYCreatedOn As System.Nullable(Of Date)
    Private _HISTORYDetails As String
    ''' <summary>
    ''' Duration is a plain Nullable(Of Integer) with no unit attached; nothing relates it to the
    ''' start and end times.
    ''' </summary>
    Private _HISTORYDuration As System.Nullable(Of Integer)
    Private _HISTORYEditedOn As System.Nullable(Of Date)
    ''' <summary>
    ''' The underscore stands where the column name has a slash, since "/" cannot appear in a Visual
    ''' Basic identifier; the Column Name keeps the slash.
    ''' </summary>
    Private _HISTORYEndDate_Time As System.Nullable(Of Date)
    Private _HISTORYHISTORYID As System.Nullable(Of System.Guid)
    ''' <summary>
    ''' HISTORYTYPEID is SmallInt, the same Short type as
    ''' JALTAREX_HISTORYTYPEResult.HISTORYTYPEHISTORYTYPEID, so the two compare directly. Its range is
    ''' -32,768 to 32,767.
    ''' </summary>
    Private _HISTORYHISTORYTYPEID As System.Nullable(Of Short)
    Private _HISTORYLastEditedBy As String
    ''' <summary>
    ''' TinyInt maps to Byte, so this value runs from 0 to 255 rather than being a True/False Bit
    ''' like the group flags.
    ''' </summary>
    Private _HISTORYPrivateHistory As System.Nullable(Of Byte)
    Private _HISTORYRecordCreator As String
    Private _HISTORYRecordManager As String
    Private _HISTORYRegarding As String
    Private _HISTORYStartDate_Time As System.Nullable(Of Date)

    '''<summary>
    '''Maps to HISTORY ACCESSOR_ACTIVITY_CLEAREDID
    '''</summary>
    <Column(Name:="HISTORY ACCESSOR_ACTIVITY_CLEAREDID", Storage:="_HISTORYACCESSOR_ACTIVITY_CLEAREDID", DbType:="UniqueIdentifier")> _
    Public Property HISTORYACCESSOR_ACTIVITY_CLEAREDID() As System.Nullable(Of System.Guid)
        Get
            ' Returns Nothing when the column was NULL; nothing here links this Guid to any other
            ' field.
            Return Me._HISTORYACCESSOR_ACTIVITY_CLEAREDID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._HISTORYACCESSOR_ACTIVITY_CLEAREDID.Equals(value) = False) Then
                Me._HISTORYACCESSOR_ACTIVITY_CLEAREDID = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORY Created On
    '''</summary>
    <Column(Name:="HISTORY Created On", Storage:="_HISTORYCreatedOn", DbType:="DateTime")> _
    Public Property HISTORYCreatedOn() As System.Nullable(Of Date)
        Get
            Return Me._HISTORYCreatedOn
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' A Nullable(Of Date) compare on ticks decides the write; equal dates with different
            ' Kind still compare equal, since DateTime equality ignores Kind.
            If (Me._HISTORYCreatedOn.Equals(value) = False) Then
                Me._HISTORYCreatedOn = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORY Details
    '''</summary>
    <Column(Name:="HISTORY Details", Storage:="_HISTORYDetails", DbType:="NVarChar(MAX)")> _
    Public Property HISTORYDetails() As String
        Get
            Return Me._HISTORYDetails
        End Get
        Set(ByVal value As String)
            ' Details maps to NVarChar(MAX), so it has no declared length cap; the compare is
            ' ordinal and case-sensitive.
            If (String.Equals(Me._HISTORYDetails, value) = False) Then
                Me._HISTORYDetails = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORY Duration
    '''</summary>
    <Column(Name:="HISTORY Duration", Storage:="_HISTORYDuration", DbType:="Int")> _
    Public Property HISTORYDuration() As System.Nullable(Of Integer)
        Get
            Return Me._HISTORYDuration
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' 30 over 30 skips the write; Nothing over 30 stores Nothing, since a number and
            ' Nothing are unequal.
            If (Me._HISTORYDuration.Equals(value) = False) Then
                Me._HISTORYDuration = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORY Edited On
    '''</summary>
    <Column(Name:="HISTORY Edited On", Storage:="_HISTORYEditedOn", DbType:="DateTime")> _
    Public Property HISTORYEditedOn() As System.Nullable(Of Date)
        Get
            Return Me._HISTORYEditedOn
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._HISTORYEditedOn.Equals(value) = False) Then
                Me._HISTORYEditedOn = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORY End Date/Time
    '''</summary>
    <Column(Name:="HISTORY End Date/Time", Storage:="_HISTORYEndDate_Time", DbType:="SmallDateTime")> _
    Public Property HISTORYEndDate_Time() As System.Nullable(Of Date)
        Get
            Return Me._HISTORYEndDate_Time
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' SmallDateTime columns hold whole minutes, so a value read from the database has zero
            ' seconds; a value set here keeps its seconds, since the setter does no rounding.
            If (Me._HISTORYEndDate_Time.Equals(value) = False) Then
                Me._HISTORYEndDate_Time = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORY HISTORYID
    '''</summary>
    <Column(Name:="HISTORY HISTORYID", Storage:="_HISTORYHISTORYID", DbType:="UniqueIdentifier")> _
    Public Property HISTORYHISTORYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._HISTORYHISTORYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Only an identical Guid skips the assignment; Nothing over Nothing also skips.
            If (Me._HISTORYHISTORYID.Equals(value) = False) Then
                Me._HISTORYHISTORYID = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORY HISTORYTYPEID
    '''</summary>
    <Column(Name:="HISTORY HISTORYTYPEID", Storage:="_HISTORYHISTORYTYPEID", DbType:="SmallInt")> _
    Public Property HISTORYHISTORYTYPEID() As System.Nullable(Of Short)
        Get
            Return Me._HISTORYHISTORYTYPEID
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            ' Short values compare numerically: 5 over 5 skips and 5 over 6 assigns, with no check
            ' that the code names an existing type.
            If (Me._HISTORYHISTORYTYPEID.Equals(value) = False) Then
                Me._HISTORYHISTORYTYPEID = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORY Last Edited By
    '''</summary>
    <Column(Name:="HISTORY Last Edited By", Storage:="_HISTORYLastEditedBy", DbType:="NVarChar(128)")> _
    Public Property HISTORYLastEditedBy() As String
        Get
            Return Me._HISTORYLastEditedBy
        End Get
        Set(ByVal value As String)
            ' Last Edited By, like Record Creator and Record Manager, is NVarChar(128) and stored
            ' without a length or format check.
            If (String.Equals(Me._HISTORYLastEditedBy, value) = False) Then
                Me._HISTORYLastEditedBy = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORY Private History
    '''</summary>
    <Column(Name:="HISTORY Private History", Storage:="_HISTORYPrivateHistory", DbType:="TinyInt")> _
    Public Property HISTORYPrivateHistory() As System.Nullable(Of Byte)
        Get
            Return Me._HISTORYPrivateHistory
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            ' Byte? comparison treats 0 and Nothing as different, so setting 0 over Nothing stores
            ' 0.
            If (Me._HISTORYPrivateHistory.Equals(value) = False) Then
                Me._HISTORYPrivateHistory = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORY Record Creator
    '''</summary>
    <Column(Name:="HISTORY Record Creator", Storage:="_HISTORYRecordCreator", DbType:="NVarChar(128)")> _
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

    '''<summary>
    '''Maps to HISTORY Record Manager
    '''</summary>
    <Column(Name:="HISTORY Record Manager", Storage:="_HISTORYRecordManager", DbType:="NVarChar(128)")> _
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

    '''<summary>
    '''Maps to HISTORY Regarding
    '''</summary>
    <Column(Name:="HISTORY Regarding", Storage:="_HISTORYRegarding", DbType:="NVarChar(256)")> _
    Public Property HISTORYRegarding() As String
        Get
            Return Me._HISTORYRegarding
        End Get
        Set(ByVal value As String)
            ' Regarding is NVarChar(256), twice the width of the user-name columns, with no length
            ' enforced by the setter.
            If (String.Equals(Me._HISTORYRegarding, value) = False) Then
                Me._HISTORYRegarding = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to HISTORY Start Date/Time
    '''</summary>
    <Column(Name:="HISTORY Start Date/Time", Storage:="_HISTORYStartDate_Time", DbType:="SmallDateTime")> _
    Public Property HISTORYStartDate_Time() As System.Nullable(Of Date)
        Get
            Return Me._HISTORYStartDate_Time
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nothing checks that the start precedes HISTORYEndDate_Time; each time field changes
            ' only through its own setter.
            If (Me._HISTORYStartDate_Time.Equals(value) = False) Then
                Me._HISTORYStartDate_Time = value
            End If
        End Set
    End Property
End Class
