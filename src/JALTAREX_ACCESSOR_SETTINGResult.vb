''' <summary>
''' Holds one row of four nullable columns: two GUIDs pairing an accessor with a setting, plus an
''' edit timestamp and the user GUID beside it, with no creation columns. LINQ to SQL writes the
''' private Storage fields when rows are read, so the setters matter only for later assignments in
''' code. Nothing ties the timestamp to the user GUID, so updating one leaves the other alone.
''' </summary>
Public Class JALTAREX_ACCESSOR_SETTINGResult
    
    Private _ACCESSORSETTINGACCESSORID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' DateTime column held as Nullable(Of Date). Nothing means the column was NULL, not a default
    ''' date.
    ''' </summary>
    Private _ACCESSORSETTINGEditDate As System.Nullable(Of Date)
    
    Private _ACCESSORSETTINGEDITUSERID As System.Nullable(Of System.Guid)
    
    Private _ACCESSORSETTINGSETTINGID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
        
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR SETTING ACCESSORID", Storage:="_ACCESSORSETTINGACCESSORID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORSETTINGACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORSETTINGACCESSORID
        End Get
        Set
            If (Me._ACCESSORSETTINGACCESSORID.Equals(value) = false) Then
                Me._ACCESSORSETTINGACCESSORID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR SETTING Edit Date", Storage:="_ACCESSORSETTINGEditDate", DbType:="DateTime")>  _
    Public Property ACCESSORSETTINGEditDate() As System.Nullable(Of Date)
        Get
            Return Me._ACCESSORSETTINGEditDate
        End Get
        Set
            ' Two dates with equal ticks but different Kind compare equal, so the earlier Kind
            ' stays.
            If (Me._ACCESSORSETTINGEditDate.Equals(value) = false) Then
                Me._ACCESSORSETTINGEditDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR SETTING EDITUSERID", Storage:="_ACCESSORSETTINGEDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORSETTINGEDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORSETTINGEDITUSERID
        End Get
        Set
            If (Me._ACCESSORSETTINGEDITUSERID.Equals(value) = false) Then
                Me._ACCESSORSETTINGEDITUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR SETTING SETTINGID", Storage:="_ACCESSORSETTINGSETTINGID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORSETTINGSETTINGID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORSETTINGSETTINGID
        End Get
        Set
            ' With the field holding a GUID, assigning Nothing stores Nothing, since a Nullable
            ' with a value never equals an empty one.
            If (Me._ACCESSORSETTINGSETTINGID.Equals(value) = false) Then
                Me._ACCESSORSETTINGSETTINGID = value
            End If
        End Set
    End Property
End Class
