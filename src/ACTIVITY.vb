' Maps one row of dbo.ACTIVITY to an object for LINQ to SQL. Each public property carries a
' ColumnAttribute whose Storage names its private field, so the mapping layer reads and writes
' those fields directly when it loads a row, while application code goes through the setters.
' Every setter compares the incoming value with the stored one and assigns only when they differ;
' no setter raises an event or touches another member, so properties never update each other. Each
' IS_ flag has a companion three-character text column named without the prefix, and the class
' keeps no link between the two.
Imports System.Data.Linq.Mapping

''' <summary>
''' With no Name on most ColumnAttributes, LINQ to SQL takes each column name from the property
''' name, so renaming a property changes the column it queries unless a Name is added, as done for
''' EVENT and PRIVATE.
''' </summary>
<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ACTIVITY")>  _
Public Class ACTIVITY
    
    ''' <summary>
    ''' After construction every backing field holds its type default: Guid.Empty for Guids, Nothing
    ''' for strings and nullables, False, zero, or Date.MinValue. Loading a row overwrites them
    ''' through the Storage names without running the setters.
    ''' </summary>
    Private _ACTIVITYID As System.Guid
    
    Private _ACCESSOR_ACTIVITYID As System.Guid
    
    Private _ACCESSORID As System.Guid
    
    ''' <summary>
    ''' Nullable because its column allows NULL; Nothing here corresponds to SQL NULL, unlike the
    ''' three non-nullable Guid fields above, where an unset value is Guid.Empty.
    ''' </summary>
    Private _ACTIVITYSERIESAPPLIEDID As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYTYPEID As Short
    
    ''' <summary>
    ''' This and the other NVarChar(MAX) date-list fields are plain strings; the class neither
    ''' parses nor checks their contents.
    ''' </summary>
    Private _ALARMCLEARED_DATES As String
    
    Private _IS_ALARMED As Boolean
    
    Private _IS_ALL_DAY_BANNER As Boolean
    
    Private _BANNER_COLOR As System.Nullable(Of Integer)
    
    Private _IS_EVENT As Boolean
    
    Private _CLEARED_DATES As String
    
    Private _CREATE_DATE As Date
    
    Private _DELETED_DATES As String
    
    Private _DETAILS As String
    
    Private _DURATION As System.Nullable(Of Integer)
    
    Private _EDIT_DATE As System.Nullable(Of Date)
    
    Private _END_DATE_TIME As Date
    
    Private _EXTERNAL_ID As String
    
    Private _IS_INVITATION_SENT As Boolean
    
    Private _IS_ACKNOWLEDGED As Boolean
    
    Private _IS_BASE_RECORD As Boolean
    
    Private _IS_DELETED As Boolean
    
    Private _LAST_EDITED_BY As String
    
    Private _LEAD_MINUTES As System.Nullable(Of Integer)
    
    Private _LOCATION As String
    
    Private _ORGANIZER As String
    
    Private _ACTIVITYPRIORITYID As Byte
    
    ''' <summary>
    ''' A Byte rather than a Boolean because the column is TinyInt, so it can hold 0 to 255 and not
    ''' only two states.
    ''' </summary>
    Private _IS_PRIVATE As Byte
    
    Private _RECORD_CREATOR As String
    
    Private _RECURRING_END_DATE As Date
    
    Private _IS_RECURENDLESS As Boolean
    
    Private _REGARDING As String
    
    Private _START_DATE_TIME As Date
    
    Private _STATUSEXCEPTION_DATES As String
    
    Private _IS_TIMELESS As Boolean
    
    Private _TZ_BIAS As Short
    
    Private _TZ_DAYLIGHT_BIAS As Short
    
    Private _TZ_STANDARD_BIAS As Short
    
    Private _WF_CONTEXTID As System.Nullable(Of System.Guid)
    
    Private _WF_INSTANCEID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' Text companions of the IS_ flags; none of them is derived from its flag, so setting
    ''' IS_ALARMED leaves ALARMED as it was.
    ''' </summary>
    Private _ALARMED As String
    
    Private _ALL_DAY_BANNER As String
    
    Private _ACKNOWLEDGED As String
    
    Private _BASE_RECORD As String
    
    Private _EVENT As String
    
    Private _INVITATION_SENT As String
    
    Private _DELETED As String
    
    Private _PRIVATE As String
    
    Private _RECURENDLESS As String
    
    Private _TIMELESS As String
    
    ''' <summary>
    ''' The only flag that is nullable, giving three states: True, False and Nothing.
    ''' </summary>
    Private _IS_CLEARED As System.Nullable(Of Boolean)
    
    Private _CLEARED As String
    
    Private _ACTIVITY_TYPE As String
    
    Private _PRIORITY As String
    
    ''' <summary>
    ''' Does nothing beyond Object's constructor, so every field starts at its default and the NOT
    ''' NULL dates hold Date.MinValue until assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Every property below follows this shape. The compare-then-assign guard only skips redundant
    ''' writes; with no change notification, LINQ to SQL finds edits by comparing current values
    ''' against the values it saw when the row was loaded.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property ACTIVITYID As System.Guid
        Get
            Return Me._ACTIVITYID
        End Get
        Set
            ' (a = b) = false negates the equality test; for Guid it holds when any of the 16
            ' bytes differ, so assigning an identical Guid leaves the field untouched.
            If ((Me._ACTIVITYID = value)  _
                        = false) Then
                Me._ACTIVITYID = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSOR_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property ACCESSOR_ACTIVITYID As System.Guid
        Get
            Return Me._ACCESSOR_ACTIVITYID
        End Get
        Set
            If ((Me._ACCESSOR_ACTIVITYID = value)  _
                        = false) Then
                Me._ACCESSOR_ACTIVITYID = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property ACCESSORID As System.Guid
        Get
            Return Me._ACCESSORID
        End Get
        Set
            If ((Me._ACCESSORID = value)  _
                        = false) Then
                Me._ACCESSORID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable.Equals is used instead of = because = on nullables yields Nothing when either side
    ''' is Nothing. Equals treats Nothing and Nothing as equal and Nothing against a value as
    ''' unequal, so clearing a set id stores Nothing while clearing an empty one does nothing.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYSERIESAPPLIEDID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYSERIESAPPLIEDID As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYSERIESAPPLIEDID
        End Get
        Set
            If (Me._ACTIVITYSERIESAPPLIEDID.Equals(value) = false) Then
                Me._ACTIVITYSERIESAPPLIEDID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallInt maps to Short, so values are limited to -32768 through 32767.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYTYPEID", DbType:="SmallInt NOT NULL")>  _
    Public Property ACTIVITYTYPEID As Short
        Get
            Return Me._ACTIVITYTYPEID
        End Get
        Set
            If ((Me._ACTIVITYTYPEID = value)  _
                        = false) Then
                Me._ACTIVITYTYPEID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' UpdateCheck.Never leaves this column out of the optimistic-concurrency WHERE clause LINQ to
    ''' SQL builds for updates and deletes, so a concurrent change to it alone raises no conflict.
    ''' Every NVarChar(MAX) column in the class carries the same setting.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALARMCLEARED_DATES", DbType:="NVarChar(MAX)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property ALARMCLEARED_DATES As String
        Get
            Return Me._ALARMCLEARED_DATES
        End Get
        Set
            ' The shared String.Equals is null-safe and ordinal: Nothing against Nothing is equal,
            ' Nothing against an empty string is not, and "abc" against "ABC" is not, so each of
            ' those assignments is stored.
            If (String.Equals(Me._ALARMCLEARED_DATES, value) = false) Then
                Me._ALARMCLEARED_DATES = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_ALARMED", DbType:="Bit NOT NULL")>  _
    Public Property IS_ALARMED As Boolean
        Get
            Return Me._IS_ALARMED
        End Get
        Set
            If ((Me._IS_ALARMED = value)  _
                        = false) Then
                Me._IS_ALARMED = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_ALL_DAY_BANNER", DbType:="Bit NOT NULL")>  _
    Public Property IS_ALL_DAY_BANNER As Boolean
        Get
            Return Me._IS_ALL_DAY_BANNER
        End Get
        Set
            If ((Me._IS_ALL_DAY_BANNER = value)  _
                        = false) Then
                Me._IS_ALL_DAY_BANNER = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing maps to SQL NULL; assigning 0 over Nothing counts as a change because Equals sees a
    ''' value against no value.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BANNER_COLOR", DbType:="Int")>  _
    Public Property BANNER_COLOR As System.Nullable(Of Integer)
        Get
            Return Me._BANNER_COLOR
        End Get
        Set
            If (Me._BANNER_COLOR.Equals(value) = false) Then
                Me._BANNER_COLOR = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_EVENT", DbType:="Bit NOT NULL")>  _
    Public Property IS_EVENT As Boolean
        Get
            Return Me._IS_EVENT
        End Get
        Set
            If ((Me._IS_EVENT = value)  _
                        = false) Then
                Me._IS_EVENT = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CLEARED_DATES", DbType:="NVarChar(MAX)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property CLEARED_DATES As String
        Get
            Return Me._CLEARED_DATES
        End Get
        Set
            If (String.Equals(Me._CLEARED_DATES, value) = false) Then
                Me._CLEARED_DATES = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SQL datetime starts in 1753, so the default Date.MinValue (year 1) cannot be written; this
    ''' field must be set before the row is inserted.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")>  _
    Public Property CREATE_DATE As Date
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            ' Date equality compares ticks only, so a new value with the same ticks but a
            ' different Kind is skipped and the old Kind is kept.
            If ((Me._CREATE_DATE = value)  _
                        = false) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DELETED_DATES", DbType:="NVarChar(MAX)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property DELETED_DATES As String
        Get
            Return Me._DELETED_DATES
        End Get
        Set
            If (String.Equals(Me._DELETED_DATES, value) = false) Then
                Me._DELETED_DATES = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILS", DbType:="NVarChar(MAX)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property DETAILS As String
        Get
            Return Me._DETAILS
        End Get
        Set
            If (String.Equals(Me._DETAILS, value) = false) Then
                Me._DETAILS = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DURATION", DbType:="Int")>  _
    Public Property DURATION As System.Nullable(Of Integer)
        Get
            Return Me._DURATION
        End Get
        Set
            If (Me._DURATION.Equals(value) = false) Then
                Me._DURATION = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The one nullable date in the class; Nothing corresponds to a NULL column.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")>  _
    Public Property EDIT_DATE As System.Nullable(Of Date)
        Get
            Return Me._EDIT_DATE
        End Get
        Set
            If (Me._EDIT_DATE.Equals(value) = false) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallDateTime keeps whole minutes between 1900-01-01 and 2079-06-06, rounding seconds:
    ''' 10:15:29 is stored as 10:15, 10:15:30 as 10:16. The setter does no rounding, so the
    ''' in-memory value can differ from the stored one until the row is reloaded.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_END_DATE_TIME", DbType:="SmallDateTime NOT NULL")>  _
    Public Property END_DATE_TIME As Date
        Get
            Return Me._END_DATE_TIME
        End Get
        Set
            If ((Me._END_DATE_TIME = value)  _
                        = false) Then
                Me._END_DATE_TIME = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VarChar is non-Unicode, unlike the NVarChar columns, so characters outside the database code
    ''' page may not be kept as written.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXTERNAL_ID", DbType:="VarChar(1024)")>  _
    Public Property EXTERNAL_ID As String
        Get
            Return Me._EXTERNAL_ID
        End Get
        Set
            If (String.Equals(Me._EXTERNAL_ID, value) = false) Then
                Me._EXTERNAL_ID = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_INVITATION_SENT", DbType:="Bit NOT NULL")>  _
    Public Property IS_INVITATION_SENT As Boolean
        Get
            Return Me._IS_INVITATION_SENT
        End Get
        Set
            If ((Me._IS_INVITATION_SENT = value)  _
                        = false) Then
                Me._IS_INVITATION_SENT = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_ACKNOWLEDGED", DbType:="Bit NOT NULL")>  _
    Public Property IS_ACKNOWLEDGED As Boolean
        Get
            Return Me._IS_ACKNOWLEDGED
        End Get
        Set
            If ((Me._IS_ACKNOWLEDGED = value)  _
                        = false) Then
                Me._IS_ACKNOWLEDGED = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_BASE_RECORD", DbType:="Bit NOT NULL")>  _
    Public Property IS_BASE_RECORD As Boolean
        Get
            Return Me._IS_BASE_RECORD
        End Get
        Set
            If ((Me._IS_BASE_RECORD = value)  _
                        = false) Then
                Me._IS_BASE_RECORD = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_DELETED", DbType:="Bit NOT NULL")>  _
    Public Property IS_DELETED As Boolean
        Get
            Return Me._IS_DELETED
        End Get
        Set
            If ((Me._IS_DELETED = value)  _
                        = false) Then
                Me._IS_DELETED = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The declared length of 128 is not checked by the setter; a longer value goes to the database
    ''' as is.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")>  _
    Public Property LAST_EDITED_BY As String
        Get
            Return Me._LAST_EDITED_BY
        End Get
        Set
            If (String.Equals(Me._LAST_EDITED_BY, value) = false) Then
                Me._LAST_EDITED_BY = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LEAD_MINUTES", DbType:="Int")>  _
    Public Property LEAD_MINUTES As System.Nullable(Of Integer)
        Get
            Return Me._LEAD_MINUTES
        End Get
        Set
            If (Me._LEAD_MINUTES.Equals(value) = false) Then
                Me._LEAD_MINUTES = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOCATION", DbType:="NVarChar(128)")>  _
    Public Property LOCATION As String
        Get
            Return Me._LOCATION
        End Get
        Set
            If (String.Equals(Me._LOCATION, value) = false) Then
                Me._LOCATION = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CanBeNull:=false marks the column as non-nullable in the mapping, but the setter still
    ''' stores Nothing; only the NOT NULL constraint rejects it when the row is written.
    ''' RECORD_CREATOR and the NOT NULL text columns below follow the same rule.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORGANIZER", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
    Public Property ORGANIZER As String
        Get
            Return Me._ORGANIZER
        End Get
        Set
            If (String.Equals(Me._ORGANIZER, value) = false) Then
                Me._ORGANIZER = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TinyInt maps to Byte, so 0 through 255 only; converting 256 to Byte in calling code throws
    ''' an OverflowException before the setter runs.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYPRIORITYID", DbType:="TinyInt NOT NULL")>  _
    Public Property ACTIVITYPRIORITYID As Byte
        Get
            Return Me._ACTIVITYPRIORITYID
        End Get
        Set
            If ((Me._ACTIVITYPRIORITYID = value)  _
                        = false) Then
                Me._ACTIVITYPRIORITYID = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_PRIVATE", DbType:="TinyInt NOT NULL")>  _
    Public Property IS_PRIVATE As Byte
        Get
            Return Me._IS_PRIVATE
        End Get
        Set
            If ((Me._IS_PRIVATE = value)  _
                        = false) Then
                Me._IS_PRIVATE = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
    Public Property RECORD_CREATOR As String
        Get
            Return Me._RECORD_CREATOR
        End Get
        Set
            If (String.Equals(Me._RECORD_CREATOR, value) = false) Then
                Me._RECORD_CREATOR = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The column is NOT NULL, so a value in the SQL datetime range must be present even when
    ''' IS_RECURENDLESS is True; the class ties the two together in no way.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECURRING_END_DATE", DbType:="DateTime NOT NULL")>  _
    Public Property RECURRING_END_DATE As Date
        Get
            Return Me._RECURRING_END_DATE
        End Get
        Set
            If ((Me._RECURRING_END_DATE = value)  _
                        = false) Then
                Me._RECURRING_END_DATE = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_RECURENDLESS", DbType:="Bit NOT NULL")>  _
    Public Property IS_RECURENDLESS As Boolean
        Get
            Return Me._IS_RECURENDLESS
        End Get
        Set
            If ((Me._IS_RECURENDLESS = value)  _
                        = false) Then
                Me._IS_RECURENDLESS = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REGARDING", DbType:="NVarChar(256)")>  _
    Public Property REGARDING As String
        Get
            Return Me._REGARDING
        End Get
        Set
            If (String.Equals(Me._REGARDING, value) = false) Then
                Me._REGARDING = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same minute precision and range as END_DATE_TIME; nothing here checks that the start is not
    ''' after the end.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_START_DATE_TIME", DbType:="SmallDateTime NOT NULL")>  _
    Public Property START_DATE_TIME As Date
        Get
            Return Me._START_DATE_TIME
        End Get
        Set
            If ((Me._START_DATE_TIME = value)  _
                        = false) Then
                Me._START_DATE_TIME = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSEXCEPTION_DATES", DbType:="NVarChar(MAX)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property STATUSEXCEPTION_DATES As String
        Get
            Return Me._STATUSEXCEPTION_DATES
        End Get
        Set
            If (String.Equals(Me._STATUSEXCEPTION_DATES, value) = false) Then
                Me._STATUSEXCEPTION_DATES = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_TIMELESS", DbType:="Bit NOT NULL")>  _
    Public Property IS_TIMELESS As Boolean
        Get
            Return Me._IS_TIMELESS
        End Get
        Set
            If ((Me._IS_TIMELESS = value)  _
                        = false) Then
                Me._IS_TIMELESS = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The three bias fields are stored independently as Shorts; no property derives one from the
    ''' others.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TZ_BIAS", DbType:="SmallInt NOT NULL")>  _
    Public Property TZ_BIAS As Short
        Get
            Return Me._TZ_BIAS
        End Get
        Set
            If ((Me._TZ_BIAS = value)  _
                        = false) Then
                Me._TZ_BIAS = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TZ_DAYLIGHT_BIAS", DbType:="SmallInt NOT NULL")>  _
    Public Property TZ_DAYLIGHT_BIAS As Short
        Get
            Return Me._TZ_DAYLIGHT_BIAS
        End Get
        Set
            If ((Me._TZ_DAYLIGHT_BIAS = value)  _
                        = false) Then
                Me._TZ_DAYLIGHT_BIAS = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TZ_STANDARD_BIAS", DbType:="SmallInt NOT NULL")>  _
    Public Property TZ_STANDARD_BIAS As Short
        Get
            Return Me._TZ_STANDARD_BIAS
        End Get
        Set
            If ((Me._TZ_STANDARD_BIAS = value)  _
                        = false) Then
                Me._TZ_STANDARD_BIAS = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Both workflow ids are nullable Guids compared with Equals, so Nothing over Nothing is not a
    ''' change.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WF_CONTEXTID", DbType:="UniqueIdentifier")>  _
    Public Property WF_CONTEXTID As System.Nullable(Of System.Guid)
        Get
            Return Me._WF_CONTEXTID
        End Get
        Set
            If (Me._WF_CONTEXTID.Equals(value) = false) Then
                Me._WF_CONTEXTID = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WF_INSTANCEID", DbType:="UniqueIdentifier")>  _
    Public Property WF_INSTANCEID As System.Nullable(Of System.Guid)
        Get
            Return Me._WF_INSTANCEID
        End Get
        Set
            If (Me._WF_INSTANCEID.Equals(value) = false) Then
                Me._WF_INSTANCEID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(3) caps the stored text at three characters; the setter checks no length, so a
    ''' longer value reaches the database unchanged.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALARMED", DbType:="NVarChar(3) NOT NULL", CanBeNull:=false)>  _
    Public Property ALARMED As String
        Get
            Return Me._ALARMED
        End Get
        Set
            If (String.Equals(Me._ALARMED, value) = false) Then
                Me._ALARMED = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALL_DAY_BANNER", DbType:="NVarChar(3) NOT NULL", CanBeNull:=false)>  _
    Public Property ALL_DAY_BANNER As String
        Get
            Return Me._ALL_DAY_BANNER
        End Get
        Set
            If (String.Equals(Me._ALL_DAY_BANNER, value) = false) Then
                Me._ALL_DAY_BANNER = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACKNOWLEDGED", DbType:="NVarChar(3) NOT NULL", CanBeNull:=false)>  _
    Public Property ACKNOWLEDGED As String
        Get
            Return Me._ACKNOWLEDGED
        End Get
        Set
            If (String.Equals(Me._ACKNOWLEDGED, value) = false) Then
                Me._ACKNOWLEDGED = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BASE_RECORD", DbType:="NVarChar(3) NOT NULL", CanBeNull:=false)>  _
    Public Property BASE_RECORD As String
        Get
            Return Me._BASE_RECORD
        End Get
        Set
            If (String.Equals(Me._BASE_RECORD, value) = false) Then
                Me._BASE_RECORD = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Brackets let the keyword Event serve as a property name, and Name:="EVENT" pins the column
    ''' name explicitly; [PRIVATE] below does the same.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="EVENT", Storage:="_EVENT", DbType:="NVarChar(3) NOT NULL", CanBeNull:=false)>  _
    Public Property [EVENT] As String
        Get
            Return Me._EVENT
        End Get
        Set
            If (String.Equals(Me._EVENT, value) = false) Then
                Me._EVENT = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INVITATION_SENT", DbType:="NVarChar(3) NOT NULL", CanBeNull:=false)>  _
    Public Property INVITATION_SENT As String
        Get
            Return Me._INVITATION_SENT
        End Get
        Set
            If (String.Equals(Me._INVITATION_SENT, value) = false) Then
                Me._INVITATION_SENT = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DELETED", DbType:="NVarChar(3) NOT NULL", CanBeNull:=false)>  _
    Public Property DELETED As String
        Get
            Return Me._DELETED
        End Get
        Set
            If (String.Equals(Me._DELETED, value) = false) Then
                Me._DELETED = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="PRIVATE", Storage:="_PRIVATE", DbType:="NVarChar(3) NOT NULL", CanBeNull:=false)>  _
    Public Property [PRIVATE] As String
        Get
            Return Me._PRIVATE
        End Get
        Set
            If (String.Equals(Me._PRIVATE, value) = false) Then
                Me._PRIVATE = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECURENDLESS", DbType:="NVarChar(3) NOT NULL", CanBeNull:=false)>  _
    Public Property RECURENDLESS As String
        Get
            Return Me._RECURENDLESS
        End Get
        Set
            If (String.Equals(Me._RECURENDLESS, value) = false) Then
                Me._RECURENDLESS = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TIMELESS", DbType:="NVarChar(3) NOT NULL", CanBeNull:=false)>  _
    Public Property TIMELESS As String
        Get
            Return Me._TIMELESS
        End Get
        Set
            If (String.Equals(Me._TIMELESS, value) = false) Then
                Me._TIMELESS = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable.Equals keeps the three states apart: True over Nothing, or Nothing over False, each
    ''' counts as a change and is stored.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_CLEARED", DbType:="Bit")>  _
    Public Property IS_CLEARED As System.Nullable(Of Boolean)
        Get
            Return Me._IS_CLEARED
        End Get
        Set
            If (Me._IS_CLEARED.Equals(value) = false) Then
                Me._IS_CLEARED = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NOT NULL even though IS_CLEARED may be Nothing, so this text needs a value whatever the flag
    ''' holds.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CLEARED", DbType:="NVarChar(3) NOT NULL", CanBeNull:=false)>  _
    Public Property CLEARED As String
        Get
            Return Me._CLEARED
        End Get
        Set
            If (String.Equals(Me._CLEARED, value) = false) Then
                Me._CLEARED = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Text stored alongside ACTIVITYTYPEID, and PRIORITY alongside ACTIVITYPRIORITYID; setting an
    ''' id leaves its text unchanged, since the class does no lookup.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITY_TYPE", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property ACTIVITY_TYPE As String
        Get
            Return Me._ACTIVITY_TYPE
        End Get
        Set
            If (String.Equals(Me._ACTIVITY_TYPE, value) = false) Then
                Me._ACTIVITY_TYPE = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIORITY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property PRIORITY As String
        Get
            Return Me._PRIORITY
        End Get
        Set
            If (String.Equals(Me._PRIORITY, value) = false) Then
                Me._PRIORITY = value
            End If
        End Set
    End Property
End Class
