' Carries one row of an activity query result as thirty-one values, each able to hold Nothing,
' covering identifiers, schedule dates, recurrence settings, time-zone offsets, text and flags.
' LINQ to SQL reads each column named in a ColumnAttribute into the private field given as Storage
' and bypasses the setters, so setter logic only affects assignments made by application code.
' Every setter compares first and assigns only when the value differs, with no events or
' validation. Guid columns such as PARENTACTIVITYID and MASTERACTIVITYID are plain values with no
' association attributes, so no related rows are loaded through this class.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Public Class JALTAREX_ACTIVITYResult
    
    ''' <summary>
    ''' Backing fields like this one are named in Storage and assigned directly by LINQ to SQL, so
    ''' any code added to a setter does not run for rows loaded from the database.
    ''' </summary>
    Private _ACTIVITYACTIVITYID As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYACTIVITYSERIESAPPLIEDID As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYACTIVITYTYPEID As System.Nullable(Of Short)
    
    Private _ACTIVITYCalendarEvent As System.Nullable(Of Boolean)
    
    Private _ACTIVITYCreateDate As System.Nullable(Of Date)
    
    Private _ACTIVITYDeleted_dates As String
    
    Private _ACTIVITYDetails As String
    
    Private _ACTIVITYDuration As System.Nullable(Of Integer)
    
    Private _ACTIVITYEditDate As System.Nullable(Of Date)
    
    Private _ACTIVITYEndDate_Time As System.Nullable(Of Date)
    
    Private _ACTIVITYExternalId As String
    
    Private _ACTIVITYIsInvitationSent As System.Nullable(Of Boolean)
    
    Private _ACTIVITYIsdeleted As System.Nullable(Of Boolean)
    
    Private _ACTIVITYLastEditedBy As String
    
    Private _ACTIVITYLocation As String
    
    Private _ACTIVITYMASTERACTIVITYID As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYOrganizer As String
    
    Private _ACTIVITYPARENTACTIVITYID As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYPrivateActivity As System.Nullable(Of Byte)
    
    Private _ACTIVITYRecordCreator As String
    
    Private _ACTIVITYRecurringEndDate As System.Nullable(Of Date)
    
    Private _ACTIVITYRecurringIsEndless As System.Nullable(Of Boolean)
    
    Private _ACTIVITYRECURSOURCEACTIVITYID As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYRegarding As String
    
    Private _ACTIVITYStartDate_Time As System.Nullable(Of Date)
    
    Private _ACTIVITYTimeless As System.Nullable(Of Boolean)
    
    Private _ACTIVITYTz_bias As System.Nullable(Of Short)
    
    Private _ACTIVITYTz_daylight_bias As System.Nullable(Of Short)
    
    Private _ACTIVITYTz_standard_bias As System.Nullable(Of Short)
    
    Private _ACTIVITYWf_contextid As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYWf_instanceid As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' LINQ to SQL uses this parameterless constructor to create one instance per row before
    ''' filling the Storage fields; it only calls the Object constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' UniqueIdentifier maps to Nullable(Of Guid), so a NULL column gives a value with HasValue
    ''' False rather than any Guid.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY ACTIVITYID", Storage:="_ACTIVITYACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYACTIVITYID
        End Get
        Set
            ' Nullable(Of Guid).Equals is True when both sides lack a value or both hold the same
            ' Guid, so only a real change reaches the field.
            If (Me._ACTIVITYACTIVITYID.Equals(value) = false) Then
                Me._ACTIVITYACTIVITYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY ACTIVITYSERIESAPPLIEDID", Storage:="_ACTIVITYACTIVITYSERIESAPPLIEDID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYACTIVITYSERIESAPPLIEDID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYACTIVITYSERIESAPPLIEDID
        End Get
        Set
            If (Me._ACTIVITYACTIVITYSERIESAPPLIEDID.Equals(value) = false) Then
                Me._ACTIVITYACTIVITYSERIESAPPLIEDID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallInt maps to Short, range -32768 to 32767; the class attaches no meaning to the number
    ''' and accepts any value in that range.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY ACTIVITYTYPEID", Storage:="_ACTIVITYACTIVITYTYPEID", DbType:="SmallInt")>  _
    Public Property ACTIVITYACTIVITYTYPEID() As System.Nullable(Of Short)
        Get
            Return Me._ACTIVITYACTIVITYTYPEID
        End Get
        Set
            If (Me._ACTIVITYACTIVITYTYPEID.Equals(value) = false) Then
                Me._ACTIVITYACTIVITYTYPEID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean), giving three states: Nothing for a NULL column, True and
    ''' False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Calendar Event", Storage:="_ACTIVITYCalendarEvent", DbType:="Bit")>  _
    Public Property ACTIVITYCalendarEvent() As System.Nullable(Of Boolean)
        Get
            Return Me._ACTIVITYCalendarEvent
        End Get
        Set
            If (Me._ACTIVITYCalendarEvent.Equals(value) = false) Then
                Me._ACTIVITYCalendarEvent = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Create Date", Storage:="_ACTIVITYCreateDate", DbType:="DateTime")>  _
    Public Property ACTIVITYCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._ACTIVITYCreateDate
        End Get
        Set
            If (Me._ACTIVITYCreateDate.Equals(value) = false) Then
                Me._ACTIVITYCreateDate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column arrives as one NVarChar(MAX) string; the class keeps it as text and does not
    ''' split or parse it into dates.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Deleted_dates", Storage:="_ACTIVITYDeleted_dates", DbType:="NVarChar(MAX)")>  _
    Public Property ACTIVITYDeleted_dates() As String
        Get
            Return Me._ACTIVITYDeleted_dates
        End Get
        Set
            ' Ordinal comparison means a string that differs only in letter case or trailing
            ' spaces still counts as a change and is assigned.
            If (String.Equals(Me._ACTIVITYDeleted_dates, value) = false) Then
                Me._ACTIVITYDeleted_dates = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(MAX) has no fixed length, so text of any size is carried unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Details", Storage:="_ACTIVITYDetails", DbType:="NVarChar(MAX)")>  _
    Public Property ACTIVITYDetails() As String
        Get
            Return Me._ACTIVITYDetails
        End Get
        Set
            If (String.Equals(Me._ACTIVITYDetails, value) = false) Then
                Me._ACTIVITYDetails = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int maps to Nullable(Of Integer); nothing here derives it from StartDate_Time and
    ''' EndDate_Time, so the three values are stored independently.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Duration", Storage:="_ACTIVITYDuration", DbType:="Int")>  _
    Public Property ACTIVITYDuration() As System.Nullable(Of Integer)
        Get
            Return Me._ACTIVITYDuration
        End Get
        Set
            If (Me._ACTIVITYDuration.Equals(value) = false) Then
                Me._ACTIVITYDuration = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Edit Date", Storage:="_ACTIVITYEditDate", DbType:="DateTime")>  _
    Public Property ACTIVITYEditDate() As System.Nullable(Of Date)
        Get
            Return Me._ACTIVITYEditDate
        End Get
        Set
            If (Me._ACTIVITYEditDate.Equals(value) = false) Then
                Me._ACTIVITYEditDate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name "ACTIVITY End Date/Time" contains a slash, which a Visual Basic identifier
    ''' cannot hold, so the field and property use an underscore while Name keeps the exact column
    ''' text.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY End Date/Time", Storage:="_ACTIVITYEndDate_Time", DbType:="SmallDateTime")>  _
    Public Property ACTIVITYEndDate_Time() As System.Nullable(Of Date)
        Get
            Return Me._ACTIVITYEndDate_Time
        End Get
        Set
            ' SmallDateTime keeps only whole minutes and covers a narrower range than Date, but
            ' this setter neither rounds nor range-checks, so a time such as 10:15:42 stays as
            ' assigned in memory.
            If (Me._ACTIVITYEndDate_Time.Equals(value) = false) Then
                Me._ACTIVITYEndDate_Time = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(1024) is a non-Unicode column limited to 1024 characters; the property is an
    ''' ordinary String and accepts any text of any length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY External Id", Storage:="_ACTIVITYExternalId", DbType:="VarChar(1024)")>  _
    Public Property ACTIVITYExternalId() As String
        Get
            Return Me._ACTIVITYExternalId
        End Get
        Set
            If (String.Equals(Me._ACTIVITYExternalId, value) = false) Then
                Me._ACTIVITYExternalId = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Is Invitation Sent", Storage:="_ACTIVITYIsInvitationSent", DbType:="Bit")>  _
    Public Property ACTIVITYIsInvitationSent() As System.Nullable(Of Boolean)
        Get
            Return Me._ACTIVITYIsInvitationSent
        End Get
        Set
            If (Me._ACTIVITYIsInvitationSent.Equals(value) = false) Then
                Me._ACTIVITYIsInvitationSent = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Held as a flag only; this class does not filter or hide a row whose value is True.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Isdeleted", Storage:="_ACTIVITYIsdeleted", DbType:="Bit")>  _
    Public Property ACTIVITYIsdeleted() As System.Nullable(Of Boolean)
        Get
            Return Me._ACTIVITYIsdeleted
        End Get
        Set
            If (Me._ACTIVITYIsdeleted.Equals(value) = false) Then
                Me._ACTIVITYIsdeleted = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(128) limits the column, not the property; the setter stores whatever string it is
    ''' given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Last Edited By", Storage:="_ACTIVITYLastEditedBy", DbType:="NVarChar(128)")>  _
    Public Property ACTIVITYLastEditedBy() As String
        Get
            Return Me._ACTIVITYLastEditedBy
        End Get
        Set
            If (String.Equals(Me._ACTIVITYLastEditedBy, value) = false) Then
                Me._ACTIVITYLastEditedBy = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Location", Storage:="_ACTIVITYLocation", DbType:="NVarChar(128)")>  _
    Public Property ACTIVITYLocation() As String
        Get
            Return Me._ACTIVITYLocation
        End Get
        Set
            If (String.Equals(Me._ACTIVITYLocation, value) = false) Then
                Me._ACTIVITYLocation = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only the Guid is held; no association links it to another result object, so the referenced
    ''' row is not loaded through this property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY MASTERACTIVITYID", Storage:="_ACTIVITYMASTERACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYMASTERACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYMASTERACTIVITYID
        End Get
        Set
            If (Me._ACTIVITYMASTERACTIVITYID.Equals(value) = false) Then
                Me._ACTIVITYMASTERACTIVITYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Organizer", Storage:="_ACTIVITYOrganizer", DbType:="NVarChar(128)")>  _
    Public Property ACTIVITYOrganizer() As String
        Get
            Return Me._ACTIVITYOrganizer
        End Get
        Set
            If (String.Equals(Me._ACTIVITYOrganizer, value) = false) Then
                Me._ACTIVITYOrganizer = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY PARENTACTIVITYID", Storage:="_ACTIVITYPARENTACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYPARENTACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYPARENTACTIVITYID
        End Get
        Set
            If (Me._ACTIVITYPARENTACTIVITYID.Equals(value) = false) Then
                Me._ACTIVITYPARENTACTIVITYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, so unlike the Bit flags this column can hold any value from 0 to 255
    ''' rather than two states.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Private Activity", Storage:="_ACTIVITYPrivateActivity", DbType:="TinyInt")>  _
    Public Property ACTIVITYPrivateActivity() As System.Nullable(Of Byte)
        Get
            Return Me._ACTIVITYPrivateActivity
        End Get
        Set
            If (Me._ACTIVITYPrivateActivity.Equals(value) = false) Then
                Me._ACTIVITYPrivateActivity = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Record Creator", Storage:="_ACTIVITYRecordCreator", DbType:="NVarChar(128)")>  _
    Public Property ACTIVITYRecordCreator() As String
        Get
            Return Me._ACTIVITYRecordCreator
        End Get
        Set
            If (String.Equals(Me._ACTIVITYRecordCreator, value) = false) Then
                Me._ACTIVITYRecordCreator = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nothing in the class ties this date to RecurringIsEndless, so both can hold values at once
    ''' and callers decide which one applies.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Recurring End Date", Storage:="_ACTIVITYRecurringEndDate", DbType:="DateTime")>  _
    Public Property ACTIVITYRecurringEndDate() As System.Nullable(Of Date)
        Get
            Return Me._ACTIVITYRecurringEndDate
        End Get
        Set
            If (Me._ACTIVITYRecurringEndDate.Equals(value) = false) Then
                Me._ACTIVITYRecurringEndDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Recurring Is Endless", Storage:="_ACTIVITYRecurringIsEndless", DbType:="Bit")>  _
    Public Property ACTIVITYRecurringIsEndless() As System.Nullable(Of Boolean)
        Get
            Return Me._ACTIVITYRecurringIsEndless
        End Get
        Set
            If (Me._ACTIVITYRecurringIsEndless.Equals(value) = false) Then
                Me._ACTIVITYRecurringIsEndless = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A plain Guid like the other identifier columns; Equals treats a missing value and a present
    ''' one as different, so setting a value over Nothing always assigns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY RECURSOURCEACTIVITYID", Storage:="_ACTIVITYRECURSOURCEACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYRECURSOURCEACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYRECURSOURCEACTIVITYID
        End Get
        Set
            If (Me._ACTIVITYRECURSOURCEACTIVITYID.Equals(value) = false) Then
                Me._ACTIVITYRECURSOURCEACTIVITYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(256) describes the column; the property carries any string, including Nothing when
    ''' the column is NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Regarding", Storage:="_ACTIVITYRegarding", DbType:="NVarChar(256)")>  _
    Public Property ACTIVITYRegarding() As String
        Get
            Return Me._ACTIVITYRegarding
        End Get
        Set
            If (String.Equals(Me._ACTIVITYRegarding, value) = false) Then
                Me._ACTIVITYRegarding = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The start time uses SmallDateTime like the end time, so both lose seconds in the database;
    ''' the class does not check that the end time comes after this value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Start Date/Time", Storage:="_ACTIVITYStartDate_Time", DbType:="SmallDateTime")>  _
    Public Property ACTIVITYStartDate_Time() As System.Nullable(Of Date)
        Get
            Return Me._ACTIVITYStartDate_Time
        End Get
        Set
            If (Me._ACTIVITYStartDate_Time.Equals(value) = false) Then
                Me._ACTIVITYStartDate_Time = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable(Of Boolean) distinguishes a NULL column, read as Nothing, from an explicit False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Timeless", Storage:="_ACTIVITYTimeless", DbType:="Bit")>  _
    Public Property ACTIVITYTimeless() As System.Nullable(Of Boolean)
        Get
            Return Me._ACTIVITYTimeless
        End Get
        Set
            If (Me._ACTIVITYTimeless.Equals(value) = false) Then
                Me._ACTIVITYTimeless = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallInt maps to a signed Short, so negative offsets are kept; the class applies none of the
    ''' three bias values to the stored dates.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Tz_bias", Storage:="_ACTIVITYTz_bias", DbType:="SmallInt")>  _
    Public Property ACTIVITYTz_bias() As System.Nullable(Of Short)
        Get
            Return Me._ACTIVITYTz_bias
        End Get
        Set
            If (Me._ACTIVITYTz_bias.Equals(value) = false) Then
                Me._ACTIVITYTz_bias = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored independently of Tz_bias; no sum or combination of the bias fields is computed here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Tz_daylight_bias", Storage:="_ACTIVITYTz_daylight_bias", DbType:="SmallInt")>  _
    Public Property ACTIVITYTz_daylight_bias() As System.Nullable(Of Short)
        Get
            Return Me._ACTIVITYTz_daylight_bias
        End Get
        Set
            If (Me._ACTIVITYTz_daylight_bias.Equals(value) = false) Then
                Me._ACTIVITYTz_daylight_bias = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Tz_standard_bias", Storage:="_ACTIVITYTz_standard_bias", DbType:="SmallInt")>  _
    Public Property ACTIVITYTz_standard_bias() As System.Nullable(Of Short)
        Get
            Return Me._ACTIVITYTz_standard_bias
        End Get
        Set
            If (Me._ACTIVITYTz_standard_bias.Equals(value) = false) Then
                Me._ACTIVITYTz_standard_bias = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' UniqueIdentifier column held as Nullable(Of Guid) with the same compare-then-assign setter
    ''' as the other identifiers.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Wf_contextid", Storage:="_ACTIVITYWf_contextid", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYWf_contextid() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYWf_contextid
        End Get
        Set
            If (Me._ACTIVITYWf_contextid.Equals(value) = false) Then
                Me._ACTIVITYWf_contextid = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY Wf_instanceid", Storage:="_ACTIVITYWf_instanceid", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYWf_instanceid() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYWf_instanceid
        End Get
        Set
            ' Assigning Nothing over an existing Guid counts as a change and clears the field;
            ' assigning Nothing over Nothing does not write.
            If (Me._ACTIVITYWf_instanceid.Equals(value) = false) Then
                Me._ACTIVITYWf_instanceid = value
            End If
        End Set
    End Property

End Class
