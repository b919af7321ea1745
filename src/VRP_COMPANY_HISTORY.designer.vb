Imports System.Data.Linq.Mapping

<Table(Name:="dbo.VRP_COMPANY_HISTORY")> _
Public Class VRP_COMPANY_HISTORY
    
    Private _COMPANYHISTORYCOMPANYID As System.Guid
    
    Private _COMPANYHISTORYHISTORYID As System.Guid
    
    Private _HISTORYACCESSOR_ACTIVITY_CLEAREDID As System.Nullable(Of Global.System.Guid)
    
    Private _HISTORYCreatedOn As Date
    
    Private _HISTORYDetails As String
    
    Private _HISTORYDuration As System.Nullable(Of Global.System.Int32)
    
    Private _HISTORYEditedOn As System.Nullable(Of Date)
    
    Private _HISTORYEndDate_Time As Date
    
    Private _HISTORYHISTORYID As System.Guid
    
    Private _HISTORYHISTORYTYPEID As Short
    
    Private _HISTORYLastEditedBy As String
    
    Private _HISTORYPrivateHistory As Byte
    
    Private _HISTORYRecordCreator As String
    
    Private _HISTORYRecordManager As String
    
    Private _HISTORYRegarding As String
    
    Private _HISTORYStartDate_Time As Date
    
    Private _HISTORYTYPESActive As Boolean
    
    Private _HISTORYTYPEACTIVITYTYPEID As System.Nullable(Of Global.System.Int16)
    
    Private _HISTORYTYPESCreatedOn As Date
    
    Private _HISTORYTYPESCustom As Boolean
    
    Private _HISTORYTYPESDESCRIPTION As String
    
    Private _HISTORYTYPESEditedOn As System.Nullable(Of Date)
    
    Private _HISTORYTYPEHISTORYTYPEGROUPID As Short
    
    Private _HISTORYTYPEHISTORYTYPEGUID As System.Guid
    
    Private _HISTORYTYPEHISTORYTYPEID As Short
    
    Private _HISTORYTYPESISDEFAULT As Boolean
    
    Private _HISTORYTYPESName As String
    
    Private _HISTORYTYPESRecordable As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYHISTORYCOMPANYID", DbType:="UniqueIdentifier NOT NULL", Name:="COMPANY HISTORY COMPANYID")>  _
    Public Property COMPANYHISTORYCOMPANYID() As System.Guid
        Get
            Return Me._COMPANYHISTORYCOMPANYID
        End Get
        Set
            If ((Me._COMPANYHISTORYCOMPANYID = value)  _
                        = false) Then
                Me._COMPANYHISTORYCOMPANYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYHISTORYHISTORYID", DbType:="UniqueIdentifier NOT NULL", Name:="COMPANY HISTORY HISTORYID")>  _
    Public Property COMPANYHISTORYHISTORYID() As System.Guid
        Get
            Return Me._COMPANYHISTORYHISTORYID
        End Get
        Set
            If ((Me._COMPANYHISTORYHISTORYID = value)  _
                        = false) Then
                Me._COMPANYHISTORYHISTORYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYACCESSOR_ACTIVITY_CLEAREDID", DbType:="UniqueIdentifier", Name:="HISTORY ACCESSOR_ACTIVITY_CLEAREDID")>  _
    Public Property HISTORYACCESSOR_ACTIVITY_CLEAREDID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._HISTORYACCESSOR_ACTIVITY_CLEAREDID
        End Get
        Set
            If (Me._HISTORYACCESSOR_ACTIVITY_CLEAREDID.Equals(value) = false) Then
                Me._HISTORYACCESSOR_ACTIVITY_CLEAREDID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYCreatedOn", DbType:="DateTime NOT NULL", Name:="HISTORY Created On")>  _
    Public Property HISTORYCreatedOn() As Date
        Get
            Return Me._HISTORYCreatedOn
        End Get
        Set
            If ((Me._HISTORYCreatedOn = value)  _
                        = false) Then
                Me._HISTORYCreatedOn = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYDetails", DbType:="NVarChar(MAX)", Name:="HISTORY Details", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property HISTORYDetails() As String
        Get
            Return Me._HISTORYDetails
        End Get
        Set
            If (String.Equals(Me._HISTORYDetails, value) = false) Then
                Me._HISTORYDetails = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYDuration", DbType:="Int", Name:="HISTORY Duration")>  _
    Public Property HISTORYDuration() As System.Nullable(Of Global.System.Int32)
        Get
            Return Me._HISTORYDuration
        End Get
        Set
            If (Me._HISTORYDuration.Equals(value) = false) Then
                Me._HISTORYDuration = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYEditedOn", DbType:="DateTime", Name:="HISTORY Edited On")>  _
    Public Property HISTORYEditedOn() As System.Nullable(Of Date)
        Get
            Return Me._HISTORYEditedOn
        End Get
        Set
            If (Me._HISTORYEditedOn.Equals(value) = false) Then
                Me._HISTORYEditedOn = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYEndDate_Time", DbType:="SmallDateTime NOT NULL", Name:="HISTORY End Date/Time")>  _
    Public Property HISTORYEndDate_Time() As Date
        Get
            Return Me._HISTORYEndDate_Time
        End Get
        Set
            If ((Me._HISTORYEndDate_Time = value)  _
                        = false) Then
                Me._HISTORYEndDate_Time = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYHISTORYID", DbType:="UniqueIdentifier NOT NULL", Name:="HISTORY HISTORYID")>  _
    Public Property HISTORYHISTORYID() As System.Guid
        Get
            Return Me._HISTORYHISTORYID
        End Get
        Set
            If ((Me._HISTORYHISTORYID = value)  _
                        = false) Then
                Me._HISTORYHISTORYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYHISTORYTYPEID", DbType:="SmallInt NOT NULL", Name:="HISTORY HISTORYTYPEID")>  _
    Public Property HISTORYHISTORYTYPEID() As Short
        Get
            Return Me._HISTORYHISTORYTYPEID
        End Get
        Set
            If ((Me._HISTORYHISTORYTYPEID = value)  _
                        = false) Then
                Me._HISTORYHISTORYTYPEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYLastEditedBy", DbType:="NVarChar(128)", Name:="HISTORY Last Edited By")>  _
    Public Property HISTORYLastEditedBy() As String
        Get
            Return Me._HISTORYLastEditedBy
        End Get
        Set
            If (String.Equals(Me._HISTORYLastEditedBy, value) = false) Then
                Me._HISTORYLastEditedBy = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYPrivateHistory", DbType:="TinyInt NOT NULL", Name:="HISTORY Private History")>  _
    Public Property HISTORYPrivateHistory() As Byte
        Get
            Return Me._HISTORYPrivateHistory
        End Get
        Set
            If ((Me._HISTORYPrivateHistory = value)  _
                        = false) Then
                Me._HISTORYPrivateHistory = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYRecordCreator", DbType:="NVarChar(128) NOT NULL", Name:="HISTORY Record Creator", CanBeNull:=false)>  _
    Public Property HISTORYRecordCreator() As String
        Get
            Return Me._HISTORYRecordCreator
        End Get
        Set
            If (String.Equals(Me._HISTORYRecordCreator, value) = false) Then
                Me._HISTORYRecordCreator = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYRecordManager", DbType:="NVarChar(128) NOT NULL", Name:="HISTORY Record Manager", CanBeNull:=false)>  _
    Public Property HISTORYRecordManager() As String
        Get
            Return Me._HISTORYRecordManager
        End Get
        Set
            If (String.Equals(Me._HISTORYRecordManager, value) = false) Then
                Me._HISTORYRecordManager = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYRegarding", DbType:="NVarChar(256)", Name:="HISTORY Regarding")>  _
    Public Property HISTORYRegarding() As String
        Get
            Return Me._HISTORYRegarding
        End Get
        Set
            If (String.Equals(Me._HISTORYRegarding, value) = false) Then
                Me._HISTORYRegarding = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYStartDate_Time", DbType:="SmallDateTime NOT NULL", Name:="HISTORY Start Date/Time")>  _
    Public Property HISTORYStartDate_Time() As Date
        Get
            Return Me._HISTORYStartDate_Time
        End Get
        Set
            If ((Me._HISTORYStartDate_Time = value)  _
                        = false) Then
                Me._HISTORYStartDate_Time = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPESActive", DbType:="Bit NOT NULL", Name:="HISTORY TYPES Active")>  _
    Public Property HISTORYTYPESActive() As Boolean
        Get
            Return Me._HISTORYTYPESActive
        End Get
        Set
            If ((Me._HISTORYTYPESActive = value)  _
                        = false) Then
                Me._HISTORYTYPESActive = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEACTIVITYTYPEID", DbType:="SmallInt", Name:="HISTORYTYPE ACTIVITYTYPEID")>  _
    Public Property HISTORYTYPEACTIVITYTYPEID() As System.Nullable(Of Global.System.Int16)
        Get
            Return Me._HISTORYTYPEACTIVITYTYPEID
        End Get
        Set
            If (Me._HISTORYTYPEACTIVITYTYPEID.Equals(value) = false) Then
                Me._HISTORYTYPEACTIVITYTYPEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPESCreatedOn", DbType:="DateTime NOT NULL", Name:="HISTORY TYPES Created On")>  _
    Public Property HISTORYTYPESCreatedOn() As Date
        Get
            Return Me._HISTORYTYPESCreatedOn
        End Get
        Set
            If ((Me._HISTORYTYPESCreatedOn = value)  _
                        = false) Then
                Me._HISTORYTYPESCreatedOn = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPESCustom", DbType:="Bit NOT NULL", Name:="HISTORY TYPES Custom")>  _
    Public Property HISTORYTYPESCustom() As Boolean
        Get
            Return Me._HISTORYTYPESCustom
        End Get
        Set
            If ((Me._HISTORYTYPESCustom = value)  _
                        = false) Then
                Me._HISTORYTYPESCustom = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPESDESCRIPTION", DbType:="NVarChar(128)", Name:="HISTORY TYPES DESCRIPTION")>  _
    Public Property HISTORYTYPESDESCRIPTION() As String
        Get
            Return Me._HISTORYTYPESDESCRIPTION
        End Get
        Set
            If (String.Equals(Me._HISTORYTYPESDESCRIPTION, value) = false) Then
                Me._HISTORYTYPESDESCRIPTION = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPESEditedOn", DbType:="DateTime", Name:="HISTORY TYPES Edited On")>  _
    Public Property HISTORYTYPESEditedOn() As System.Nullable(Of Date)
        Get
            Return Me._HISTORYTYPESEditedOn
        End Get
        Set
            If (Me._HISTORYTYPESEditedOn.Equals(value) = false) Then
                Me._HISTORYTYPESEditedOn = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEHISTORYTYPEGROUPID", DbType:="SmallInt NOT NULL", Name:="HISTORYTYPE HISTORYTYPEGROUPID")>  _
    Public Property HISTORYTYPEHISTORYTYPEGROUPID() As Short
        Get
            Return Me._HISTORYTYPEHISTORYTYPEGROUPID
        End Get
        Set
            If ((Me._HISTORYTYPEHISTORYTYPEGROUPID = value)  _
                        = false) Then
                Me._HISTORYTYPEHISTORYTYPEGROUPID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEHISTORYTYPEGUID", DbType:="UniqueIdentifier NOT NULL", Name:="HISTORYTYPE HISTORYTYPEGUID")>  _
    Public Property HISTORYTYPEHISTORYTYPEGUID() As System.Guid
        Get
            Return Me._HISTORYTYPEHISTORYTYPEGUID
        End Get
        Set
            If ((Me._HISTORYTYPEHISTORYTYPEGUID = value)  _
                        = false) Then
                Me._HISTORYTYPEHISTORYTYPEGUID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEHISTORYTYPEID", DbType:="SmallInt NOT NULL", Name:="HISTORYTYPE HISTORYTYPEID")>  _
    Public Property HISTORYTYPEHISTORYTYPEID() As Short
        Get
            Return Me._HISTORYTYPEHISTORYTYPEID
        End Get
        Set
            If ((Me._HISTORYTYPEHISTORYTYPEID = value)  _
                        = false) Then
                Me._HISTORYTYPEHISTORYTYPEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPESISDEFAULT", DbType:="Bit NOT NULL", Name:="HISTORY TYPES ISDEFAULT")>  _
    Public Property HISTORYTYPESISDEFAULT() As Boolean
        Get
            Return Me._HISTORYTYPESISDEFAULT
        End Get
        Set
            If ((Me._HISTORYTYPESISDEFAULT = value)  _
                        = false) Then
                Me._HISTORYTYPESISDEFAULT = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPESName", DbType:="NVarChar(64) NOT NULL", Name:="HISTORY TYPES Name", CanBeNull:=false)>  _
    Public Property HISTORYTYPESName() As String
        Get
            Return Me._HISTORYTYPESName
        End Get
        Set
            If (String.Equals(Me._HISTORYTYPESName, value) = false) Then
                Me._HISTORYTYPESName = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPESRecordable", DbType:="Bit NOT NULL", Name:="HISTORY TYPES Recordable")>  _
    Public Property HISTORYTYPESRecordable() As Boolean
        Get
            Return Me._HISTORYTYPESRecordable
        End Get
        Set
            If ((Me._HISTORYTYPESRecordable = value)  _
                        = false) Then
                Me._HISTORYTYPESRecordable = value
            End If
        End Set
    End Property
    
End Class
