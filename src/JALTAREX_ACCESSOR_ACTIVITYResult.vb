''' <summary>
''' Holds one row of thirteen nullable columns: three GUIDs, four flags, two integers, a one-byte
''' value and three long strings whose names refer to dates. Every property has the same shape. The
''' getter returns the private field that LINQ to SQL fills through the Storage named in its
''' ColumnAttribute. The setter stores a new value only when it differs from the current one. The
''' class parses, validates and derives nothing, so any meaning in the string columns must be
''' handled by the code that reads them.
''' </summary>
Public Class JALTAREX_ACCESSOR_ACTIVITYResult
    
    ''' <summary>
    ''' Three GUID columns sit side by side. Nothing in this class checks that they refer to each
    ''' other or that any of them is set.
    ''' </summary>
    Private _ACCESSORACTIVITYACCESSOR_ACTIVITYID As System.Nullable(Of System.Guid)
    
    Private _ACCESSORACTIVITYACCESSORID As System.Nullable(Of System.Guid)
    
    Private _ACCESSORACTIVITYACTIVITYID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' Held as raw text from an NVarChar(MAX) column. No date parsing happens here, so the text
    ''' keeps whatever format the database returns.
    ''' </summary>
    Private _ACCESSORACTIVITYAlarmcleared_dates As String
    
    ''' <summary>
    ''' Bit columns map to Nullable(Of Boolean), giving three states: True, False and Nothing for
    ''' NULL. Callers must handle Nothing separately from False.
    ''' </summary>
    Private _ACCESSORACTIVITYAlarmed As System.Nullable(Of Boolean)
    
    Private _ACCESSORACTIVITYAllDayBanner As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Stored as a 32-bit Integer exactly as read. This class does no conversion of the number.
    ''' </summary>
    Private _ACCESSORACTIVITYBannerColor As System.Nullable(Of Integer)
    
    Private _ACCESSORACTIVITYCleared_dates As String
    
    Private _ACCESSORACTIVITYISACKNOWLEDGED As System.Nullable(Of Boolean)
    
    Private _ACCESSORACTIVITYIsbaserecord As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Integer with no unit stated in this class. It is returned exactly as read.
    ''' </summary>
    Private _ACCESSORACTIVITYLeadTime As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Declared as Byte to match TinyInt, so only 0 to 255 or Nothing can be held.
    ''' </summary>
    Private _ACCESSORACTIVITYACTIVITYPRIORITYID As System.Nullable(Of Byte)
    
    Private _ACCESSORACTIVITYStatusexception_dates As String
    
    Public Sub New()
        MyBase.New
        
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR ACTIVITY ACCESSOR_ACTIVITYID", Storage:="_ACCESSORACTIVITYACCESSOR_ACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORACTIVITYACCESSOR_ACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORACTIVITYACCESSOR_ACTIVITYID
        End Get
        Set
            If (Me._ACCESSORACTIVITYACCESSOR_ACTIVITYID.Equals(value) = false) Then
                Me._ACCESSORACTIVITYACCESSOR_ACTIVITYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR ACTIVITY ACCESSORID", Storage:="_ACCESSORACTIVITYACCESSORID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORACTIVITYACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORACTIVITYACCESSORID
        End Get
        Set
            If (Me._ACCESSORACTIVITYACCESSORID.Equals(value) = false) Then
                Me._ACCESSORACTIVITYACCESSORID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR ACTIVITY ACTIVITYID", Storage:="_ACCESSORACTIVITYACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORACTIVITYACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORACTIVITYACTIVITYID
        End Get
        Set
            If (Me._ACCESSORACTIVITYACTIVITYID.Equals(value) = false) Then
                Me._ACCESSORACTIVITYACTIVITYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR ACTIVITY Alarmcleared_dates", Storage:="_ACCESSORACTIVITYAlarmcleared_dates", DbType:="NVarChar(MAX)")>  _
    Public Property ACCESSORACTIVITYAlarmcleared_dates() As String
        Get
            Return Me._ACCESSORACTIVITYAlarmcleared_dates
        End Get
        Set
            ' String.Equals here is ordinal, case-sensitive and accepts Nothing on either side.
            ' For NVarChar(MAX) text, two different strings of equal length are compared character
            ' by character before the store is decided.
            If (String.Equals(Me._ACCESSORACTIVITYAlarmcleared_dates, value) = false) Then
                Me._ACCESSORACTIVITYAlarmcleared_dates = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR ACTIVITY Alarmed", Storage:="_ACCESSORACTIVITYAlarmed", DbType:="Bit")>  _
    Public Property ACCESSORACTIVITYAlarmed() As System.Nullable(Of Boolean)
        Get
            Return Me._ACCESSORACTIVITYAlarmed
        End Get
        Set
            ' Nothing to False counts as a change, so the store happens. False to False is
            ' skipped.
            If (Me._ACCESSORACTIVITYAlarmed.Equals(value) = false) Then
                Me._ACCESSORACTIVITYAlarmed = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR ACTIVITY All Day Banner", Storage:="_ACCESSORACTIVITYAllDayBanner", DbType:="Bit")>  _
    Public Property ACCESSORACTIVITYAllDayBanner() As System.Nullable(Of Boolean)
        Get
            Return Me._ACCESSORACTIVITYAllDayBanner
        End Get
        Set
            If (Me._ACCESSORACTIVITYAllDayBanner.Equals(value) = false) Then
                Me._ACCESSORACTIVITYAllDayBanner = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR ACTIVITY Banner Color", Storage:="_ACCESSORACTIVITYBannerColor", DbType:="Int")>  _
    Public Property ACCESSORACTIVITYBannerColor() As System.Nullable(Of Integer)
        Get
            Return Me._ACCESSORACTIVITYBannerColor
        End Get
        Set
            ' With the field holding 255, assigning 255 leaves it untouched. Assigning Nothing
            ' clears it, because a Nullable with a value never equals an empty one.
            If (Me._ACCESSORACTIVITYBannerColor.Equals(value) = false) Then
                Me._ACCESSORACTIVITYBannerColor = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR ACTIVITY Cleared_dates", Storage:="_ACCESSORACTIVITYCleared_dates", DbType:="NVarChar(MAX)")>  _
    Public Property ACCESSORACTIVITYCleared_dates() As String
        Get
            Return Me._ACCESSORACTIVITYCleared_dates
        End Get
        Set
            If (String.Equals(Me._ACCESSORACTIVITYCleared_dates, value) = false) Then
                Me._ACCESSORACTIVITYCleared_dates = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR ACTIVITY ISACKNOWLEDGED", Storage:="_ACCESSORACTIVITYISACKNOWLEDGED", DbType:="Bit")>  _
    Public Property ACCESSORACTIVITYISACKNOWLEDGED() As System.Nullable(Of Boolean)
        Get
            Return Me._ACCESSORACTIVITYISACKNOWLEDGED
        End Get
        Set
            ' No other property changes when this flag is set. The class keeps no link between it
            ' and the other flags.
            If (Me._ACCESSORACTIVITYISACKNOWLEDGED.Equals(value) = false) Then
                Me._ACCESSORACTIVITYISACKNOWLEDGED = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR ACTIVITY Isbaserecord", Storage:="_ACCESSORACTIVITYIsbaserecord", DbType:="Bit")>  _
    Public Property ACCESSORACTIVITYIsbaserecord() As System.Nullable(Of Boolean)
        Get
            Return Me._ACCESSORACTIVITYIsbaserecord
        End Get
        Set
            If (Me._ACCESSORACTIVITYIsbaserecord.Equals(value) = false) Then
                Me._ACCESSORACTIVITYIsbaserecord = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR ACTIVITY Lead Time", Storage:="_ACCESSORACTIVITYLeadTime", DbType:="Int")>  _
    Public Property ACCESSORACTIVITYLeadTime() As System.Nullable(Of Integer)
        Get
            Return Me._ACCESSORACTIVITYLeadTime
        End Get
        Set
            ' Any Integer is accepted, including negative values. Nothing here limits the range.
            If (Me._ACCESSORACTIVITYLeadTime.Equals(value) = false) Then
                Me._ACCESSORACTIVITYLeadTime = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR ACTIVITY ACTIVITYPRIORITYID", Storage:="_ACCESSORACTIVITYACTIVITYPRIORITYID", DbType:="TinyInt")>  _
    Public Property ACCESSORACTIVITYACTIVITYPRIORITYID() As System.Nullable(Of Byte)
        Get
            Return Me._ACCESSORACTIVITYACTIVITYPRIORITYID
        End Get
        Set
            ' A value outside 0 to 255 can't be converted to Byte, so such an assignment fails at
            ' the conversion before this setter sees it.
            If (Me._ACCESSORACTIVITYACTIVITYPRIORITYID.Equals(value) = false) Then
                Me._ACCESSORACTIVITYACTIVITYPRIORITYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR ACTIVITY Statusexception_dates", Storage:="_ACCESSORACTIVITYStatusexception_dates", DbType:="NVarChar(MAX)")>  _
    Public Property ACCESSORACTIVITYStatusexception_dates() As String
        Get
            Return Me._ACCESSORACTIVITYStatusexception_dates
        End Get
        Set
            ' The third free-text date column. Like the others it may be Nothing, which
            ' String.Equals compares without throwing.
            If (String.Equals(Me._ACCESSORACTIVITYStatusexception_dates, value) = false) Then
                Me._ACCESSORACTIVITYStatusexception_dates = value
            End If
        End Set
    End Property
End Class
