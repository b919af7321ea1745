Option Strict On
Option Explicit On


Public Class FNR_SYNCDBMAPINFO_HISTORYResult
    
    Private _SYNCDBMAPINFO_HISTORYID As System.Nullable(Of Integer)
    
    Private _IS_REPLAY As System.Nullable(Of Boolean)
    
    Private _NEXT_ADD_SYNCROWID As System.Nullable(Of Integer)
    
    Private _NEXT_DELETE_SYNCROWID As System.Nullable(Of Integer)
    
    Private _NEXT_UPDATE_SEND_DATE As System.Nullable(Of Date)
    
    Private _RECEIVE_ADD_SYNCROWID As System.Nullable(Of Integer)
    
    Private _RECEIVE_ATTEMPT_DATE As System.Nullable(Of Date)
    
    Private _RECEIVE_COMPLETE_DATE As System.Nullable(Of Date)
    
    Private _RECEIVE_DELETE_SYNCROWID As System.Nullable(Of Integer)
    
    Private _RECEIVE_RESULT As System.Nullable(Of Integer)
    
    Private _RECEIVE_SESSIONID As System.Nullable(Of Integer)
    
    Private _RECEIVE_SUCCESS_DATE As System.Nullable(Of Date)
    
    Private _RECEIVE_UPDATE_DATE As System.Nullable(Of Date)
    
    Private _SEND_ADD_SYNCROWID As System.Nullable(Of Integer)
    
    Private _SEND_ATTEMPT_DATE As System.Nullable(Of Date)
    
    Private _SEND_COMPLETE_DATE As System.Nullable(Of Date)
    
    Private _SEND_DELETE_SYNCROWID As System.Nullable(Of Integer)
    
    Private _SEND_RESULT As System.Nullable(Of Integer)
    
    Private _SEND_SESSIONID As System.Nullable(Of Integer)
    
    Private _SEND_SNAPSHOT_DATE As System.Nullable(Of Date)
    
    Private _SEND_SUCCESS_DATE As System.Nullable(Of Date)
    
    Private _SEND_UPDATE_SEND_DATE As System.Nullable(Of Date)
    
    Private _SYNCDBMAPID As System.Nullable(Of Short)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPINFO_HISTORYID", DbType:="Int")>  _
    Public Property SYNCDBMAPINFO_HISTORYID() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCDBMAPINFO_HISTORYID
        End Get
        Set
            If (Me._SYNCDBMAPINFO_HISTORYID.Equals(value) = false) Then
                Me._SYNCDBMAPINFO_HISTORYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_REPLAY", DbType:="Bit")>  _
    Public Property IS_REPLAY() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_REPLAY
        End Get
        Set
            If (Me._IS_REPLAY.Equals(value) = false) Then
                Me._IS_REPLAY = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEXT_ADD_SYNCROWID", DbType:="Int")>  _
    Public Property NEXT_ADD_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._NEXT_ADD_SYNCROWID
        End Get
        Set
            If (Me._NEXT_ADD_SYNCROWID.Equals(value) = false) Then
                Me._NEXT_ADD_SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEXT_DELETE_SYNCROWID", DbType:="Int")>  _
    Public Property NEXT_DELETE_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._NEXT_DELETE_SYNCROWID
        End Get
        Set
            If (Me._NEXT_DELETE_SYNCROWID.Equals(value) = false) Then
                Me._NEXT_DELETE_SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEXT_UPDATE_SEND_DATE", DbType:="DateTime")>  _
    Public Property NEXT_UPDATE_SEND_DATE() As System.Nullable(Of Date)
        Get
            Return Me._NEXT_UPDATE_SEND_DATE
        End Get
        Set
            If (Me._NEXT_UPDATE_SEND_DATE.Equals(value) = false) Then
                Me._NEXT_UPDATE_SEND_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_ADD_SYNCROWID", DbType:="Int")>  _
    Public Property RECEIVE_ADD_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._RECEIVE_ADD_SYNCROWID
        End Get
        Set
            If (Me._RECEIVE_ADD_SYNCROWID.Equals(value) = false) Then
                Me._RECEIVE_ADD_SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_ATTEMPT_DATE", DbType:="DateTime")>  _
    Public Property RECEIVE_ATTEMPT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._RECEIVE_ATTEMPT_DATE
        End Get
        Set
            If (Me._RECEIVE_ATTEMPT_DATE.Equals(value) = false) Then
                Me._RECEIVE_ATTEMPT_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_COMPLETE_DATE", DbType:="DateTime")>  _
    Public Property RECEIVE_COMPLETE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._RECEIVE_COMPLETE_DATE
        End Get
        Set
            If (Me._RECEIVE_COMPLETE_DATE.Equals(value) = false) Then
                Me._RECEIVE_COMPLETE_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_DELETE_SYNCROWID", DbType:="Int")>  _
    Public Property RECEIVE_DELETE_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._RECEIVE_DELETE_SYNCROWID
        End Get
        Set
            If (Me._RECEIVE_DELETE_SYNCROWID.Equals(value) = false) Then
                Me._RECEIVE_DELETE_SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_RESULT", DbType:="Int")>  _
    Public Property RECEIVE_RESULT() As System.Nullable(Of Integer)
        Get
            Return Me._RECEIVE_RESULT
        End Get
        Set
            If (Me._RECEIVE_RESULT.Equals(value) = false) Then
                Me._RECEIVE_RESULT = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_SESSIONID", DbType:="Int")>  _
    Public Property RECEIVE_SESSIONID() As System.Nullable(Of Integer)
        Get
            Return Me._RECEIVE_SESSIONID
        End Get
        Set
            If (Me._RECEIVE_SESSIONID.Equals(value) = false) Then
                Me._RECEIVE_SESSIONID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_SUCCESS_DATE", DbType:="DateTime")>  _
    Public Property RECEIVE_SUCCESS_DATE() As System.Nullable(Of Date)
        Get
            Return Me._RECEIVE_SUCCESS_DATE
        End Get
        Set
            If (Me._RECEIVE_SUCCESS_DATE.Equals(value) = false) Then
                Me._RECEIVE_SUCCESS_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_UPDATE_DATE", DbType:="DateTime")>  _
    Public Property RECEIVE_UPDATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._RECEIVE_UPDATE_DATE
        End Get
        Set
            If (Me._RECEIVE_UPDATE_DATE.Equals(value) = false) Then
                Me._RECEIVE_UPDATE_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_ADD_SYNCROWID", DbType:="Int")>  _
    Public Property SEND_ADD_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SEND_ADD_SYNCROWID
        End Get
        Set
            If (Me._SEND_ADD_SYNCROWID.Equals(value) = false) Then
                Me._SEND_ADD_SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_ATTEMPT_DATE", DbType:="DateTime")>  _
    Public Property SEND_ATTEMPT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._SEND_ATTEMPT_DATE
        End Get
        Set
            If (Me._SEND_ATTEMPT_DATE.Equals(value) = false) Then
                Me._SEND_ATTEMPT_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_COMPLETE_DATE", DbType:="DateTime")>  _
    Public Property SEND_COMPLETE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._SEND_COMPLETE_DATE
        End Get
        Set
            If (Me._SEND_COMPLETE_DATE.Equals(value) = false) Then
                Me._SEND_COMPLETE_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_DELETE_SYNCROWID", DbType:="Int")>  _
    Public Property SEND_DELETE_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SEND_DELETE_SYNCROWID
        End Get
        Set
            If (Me._SEND_DELETE_SYNCROWID.Equals(value) = false) Then
                Me._SEND_DELETE_SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_RESULT", DbType:="Int")>  _
    Public Property SEND_RESULT() As System.Nullable(Of Integer)
        Get
            Return Me._SEND_RESULT
        End Get
        Set
            If (Me._SEND_RESULT.Equals(value) = false) Then
                Me._SEND_RESULT = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_SESSIONID", DbType:="Int")>  _
    Public Property SEND_SESSIONID() As System.Nullable(Of Integer)
        Get
            Return Me._SEND_SESSIONID
        End Get
        Set
            If (Me._SEND_SESSIONID.Equals(value) = false) Then
                Me._SEND_SESSIONID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_SNAPSHOT_DATE", DbType:="DateTime")>  _
    Public Property SEND_SNAPSHOT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._SEND_SNAPSHOT_DATE
        End Get
        Set
            If (Me._SEND_SNAPSHOT_DATE.Equals(value) = false) Then
                Me._SEND_SNAPSHOT_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_SUCCESS_DATE", DbType:="DateTime")>  _
    Public Property SEND_SUCCESS_DATE() As System.Nullable(Of Date)
        Get
            Return Me._SEND_SUCCESS_DATE
        End Get
        Set
            If (Me._SEND_SUCCESS_DATE.Equals(value) = false) Then
                Me._SEND_SUCCESS_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_UPDATE_SEND_DATE", DbType:="DateTime")>  _
    Public Property SEND_UPDATE_SEND_DATE() As System.Nullable(Of Date)
        Get
            Return Me._SEND_UPDATE_SEND_DATE
        End Get
        Set
            If (Me._SEND_UPDATE_SEND_DATE.Equals(value) = false) Then
                Me._SEND_UPDATE_SEND_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt")>  _
    Public Property SYNCDBMAPID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDBMAPID
        End Get
        Set
            If (Me._SYNCDBMAPID.Equals(value) = false) Then
                Me._SYNCDBMAPID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_SYNCDBTYPEResult
    
    Private _SYNCDBTYPEID As System.Nullable(Of Guid)
    
    Private _CREATE_DATE As System.Nullable(Of Date)
    
    Private _CREATEUSERID As System.Nullable(Of Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBTYPEID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCDBTYPEID() As System.Nullable(Of Guid)
        Get
            Return Me._SYNCDBTYPEID
        End Get
        Set
            If (Me._SYNCDBTYPEID.Equals(value) = false) Then
                Me._SYNCDBTYPEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")>  _
    Public Property CREATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            If (Me._CREATE_DATE.Equals(value) = false) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property CREATEUSERID() As System.Nullable(Of Guid)
        Get
            Return Me._CREATEUSERID
        End Get
        Set
            If (Me._CREATEUSERID.Equals(value) = false) Then
                Me._CREATEUSERID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_SYNCEXTENDEDDATAResult
    
    Private _SYNCEXTENDEDDATAID As System.Nullable(Of Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCEXTENDEDDATAID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCEXTENDEDDATAID() As System.Nullable(Of Guid)
        Get
            Return Me._SYNCEXTENDEDDATAID
        End Get
        Set
            If (Me._SYNCEXTENDEDDATAID.Equals(value) = false) Then
                Me._SYNCEXTENDEDDATAID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_SYNCEXTENDEDDATA_TYPEResult
    
    Private _SYNCEXTENDEDDATA_TYPEID As System.Nullable(Of Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCEXTENDEDDATA_TYPEID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCEXTENDEDDATA_TYPEID() As System.Nullable(Of Guid)
        Get
            Return Me._SYNCEXTENDEDDATA_TYPEID
        End Get
        Set
            If (Me._SYNCEXTENDEDDATA_TYPEID.Equals(value) = false) Then
                Me._SYNCEXTENDEDDATA_TYPEID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_SYNCROW_ADDResult
    
    Private _SYNCROWID As System.Nullable(Of Integer)
    
    Private _ACCESSORLUID As System.Nullable(Of Short)
    
    Private _ACTION_DATE As System.Nullable(Of Date)
    
    Private _ORIGIN_SYNCDBID As System.Nullable(Of Short)
    
    Private _ROWID1 As System.Nullable(Of Guid)
    
    Private _ROWID2 As System.Nullable(Of Guid)
    
    Private _ROWID3 As System.Nullable(Of Guid)
    
    Private _TABLELUID As System.Nullable(Of Short)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", DbType:="Int")>  _
    Public Property SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCROWID
        End Get
        Set
            If (Me._SYNCROWID.Equals(value) = false) Then
                Me._SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORLUID", DbType:="SmallInt")>  _
    Public Property ACCESSORLUID() As System.Nullable(Of Short)
        Get
            Return Me._ACCESSORLUID
        End Get
        Set
            If (Me._ACCESSORLUID.Equals(value) = false) Then
                Me._ACCESSORLUID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTION_DATE", DbType:="DateTime")>  _
    Public Property ACTION_DATE() As System.Nullable(Of Date)
        Get
            Return Me._ACTION_DATE
        End Get
        Set
            If (Me._ACTION_DATE.Equals(value) = false) Then
                Me._ACTION_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGIN_SYNCDBID", DbType:="SmallInt")>  _
    Public Property ORIGIN_SYNCDBID() As System.Nullable(Of Short)
        Get
            Return Me._ORIGIN_SYNCDBID
        End Get
        Set
            If (Me._ORIGIN_SYNCDBID.Equals(value) = false) Then
                Me._ORIGIN_SYNCDBID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID1", DbType:="UniqueIdentifier")>  _
    Public Property ROWID1() As System.Nullable(Of Guid)
        Get
            Return Me._ROWID1
        End Get
        Set
            If (Me._ROWID1.Equals(value) = false) Then
                Me._ROWID1 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID2", DbType:="UniqueIdentifier")>  _
    Public Property ROWID2() As System.Nullable(Of Guid)
        Get
            Return Me._ROWID2
        End Get
        Set
            If (Me._ROWID2.Equals(value) = false) Then
                Me._ROWID2 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID3", DbType:="UniqueIdentifier")>  _
    Public Property ROWID3() As System.Nullable(Of Guid)
        Get
            Return Me._ROWID3
        End Get
        Set
            If (Me._ROWID3.Equals(value) = false) Then
                Me._ROWID3 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", DbType:="SmallInt")>  _
    Public Property TABLELUID() As System.Nullable(Of Short)
        Get
            Return Me._TABLELUID
        End Get
        Set
            If (Me._TABLELUID.Equals(value) = false) Then
                Me._TABLELUID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_SYNCROW_DELETEResult
    
    Private _SYNCROWID As System.Nullable(Of Integer)
    
    Private _ACCESSORLUID As System.Nullable(Of Short)
    
    Private _ACTION_DATE As System.Nullable(Of Date)
    
    Private _ACTIVITYID As System.Nullable(Of Guid)
    
    Private _COMPANYID As System.Nullable(Of Guid)
    
    Private _CONTACTID As System.Nullable(Of Guid)
    
    Private _GROUPID As System.Nullable(Of Guid)
    
    Private _HISTORYID As System.Nullable(Of Guid)
    
    Private _NOTEID As System.Nullable(Of Guid)
    
    Private _OPPORTUNITYID As System.Nullable(Of Guid)
    
    Private _ORIGIN_SYNCDBID As System.Nullable(Of Short)
    
    Private _ROWID1 As System.Nullable(Of Guid)
    
    Private _ROWID2 As System.Nullable(Of Guid)
    
    Private _ROWID3 As System.Nullable(Of Guid)
    
    Private _ROWINFO As String
    
    Private _TABLELUID As System.Nullable(Of Short)
    
    Private _TYPEID As System.Nullable(Of Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", DbType:="Int")>  _
    Public Property SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCROWID
        End Get
        Set
            If (Me._SYNCROWID.Equals(value) = false) Then
                Me._SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORLUID", DbType:="SmallInt")>  _
    Public Property ACCESSORLUID() As System.Nullable(Of Short)
        Get
            Return Me._ACCESSORLUID
        End Get
        Set
            If (Me._ACCESSORLUID.Equals(value) = false) Then
                Me._ACCESSORLUID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTION_DATE", DbType:="DateTime")>  _
    Public Property ACTION_DATE() As System.Nullable(Of Date)
        Get
            Return Me._ACTION_DATE
        End Get
        Set
            If (Me._ACTION_DATE.Equals(value) = false) Then
                Me._ACTION_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYID() As System.Nullable(Of Guid)
        Get
            Return Me._ACTIVITYID
        End Get
        Set
            If (Me._ACTIVITYID.Equals(value) = false) Then
                Me._ACTIVITYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYID() As System.Nullable(Of Guid)
        Get
            Return Me._COMPANYID
        End Get
        Set
            If (Me._COMPANYID.Equals(value) = false) Then
                Me._COMPANYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTID() As System.Nullable(Of Guid)
        Get
            Return Me._CONTACTID
        End Get
        Set
            If (Me._CONTACTID.Equals(value) = false) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier")>  _
    Public Property GROUPID() As System.Nullable(Of Guid)
        Get
            Return Me._GROUPID
        End Get
        Set
            If (Me._GROUPID.Equals(value) = false) Then
                Me._GROUPID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYID", DbType:="UniqueIdentifier")>  _
    Public Property HISTORYID() As System.Nullable(Of Guid)
        Get
            Return Me._HISTORYID
        End Get
        Set
            If (Me._HISTORYID.Equals(value) = false) Then
                Me._HISTORYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTEID", DbType:="UniqueIdentifier")>  _
    Public Property NOTEID() As System.Nullable(Of Guid)
        Get
            Return Me._NOTEID
        End Get
        Set
            If (Me._NOTEID.Equals(value) = false) Then
                Me._NOTEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier")>  _
    Public Property OPPORTUNITYID() As System.Nullable(Of Guid)
        Get
            Return Me._OPPORTUNITYID
        End Get
        Set
            If (Me._OPPORTUNITYID.Equals(value) = false) Then
                Me._OPPORTUNITYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGIN_SYNCDBID", DbType:="SmallInt")>  _
    Public Property ORIGIN_SYNCDBID() As System.Nullable(Of Short)
        Get
            Return Me._ORIGIN_SYNCDBID
        End Get
        Set
            If (Me._ORIGIN_SYNCDBID.Equals(value) = false) Then
                Me._ORIGIN_SYNCDBID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID1", DbType:="UniqueIdentifier")>  _
    Public Property ROWID1() As System.Nullable(Of Guid)
        Get
            Return Me._ROWID1
        End Get
        Set
            If (Me._ROWID1.Equals(value) = false) Then
                Me._ROWID1 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID2", DbType:="UniqueIdentifier")>  _
    Public Property ROWID2() As System.Nullable(Of Guid)
        Get
            Return Me._ROWID2
        End Get
        Set
            If (Me._ROWID2.Equals(value) = false) Then
                Me._ROWID2 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID3", DbType:="UniqueIdentifier")>  _
    Public Property ROWID3() As System.Nullable(Of Guid)
        Get
            Return Me._ROWID3
        End Get
        Set
            If (Me._ROWID3.Equals(value) = false) Then
                Me._ROWID3 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWINFO", DbType:="NVarChar(512)")>  _
    Public Property ROWINFO() As String
        Get
            Return Me._ROWINFO
        End Get
        Set
            If (String.Equals(Me._ROWINFO, value) = false) Then
                Me._ROWINFO = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", DbType:="SmallInt")>  _
    Public Property TABLELUID() As System.Nullable(Of Short)
        Get
            Return Me._TABLELUID
        End Get
        Set
            If (Me._TABLELUID.Equals(value) = false) Then
                Me._TABLELUID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPEID", DbType:="UniqueIdentifier")>  _
    Public Property TYPEID() As System.Nullable(Of Guid)
        Get
            Return Me._TYPEID
        End Get
        Set
            If (Me._TYPEID.Equals(value) = false) Then
                Me._TYPEID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_SYNCROW_EXCEPTIONResult
    
    Private _ROWEXCEPTIONID As System.Nullable(Of Integer)
    
    Private _ACTION_CODE As String
    
    Private _ACTION_DATE As System.Nullable(Of Date)
    
    Private _DB_ERROR_NUM As System.Nullable(Of Integer)
    
    Private _DETAILS As String
    
    Private _REF_ROW_EXCEPTIONID As System.Nullable(Of Integer)
    
    Private _ROWID1 As System.Nullable(Of Guid)
    
    Private _ROWID2 As System.Nullable(Of Guid)
    
    Private _ROWID3 As System.Nullable(Of Guid)
    
    Private _SESSIONID As System.Nullable(Of Integer)
    
    Private _STATUSNUM As System.Nullable(Of Byte)
    
    Private _SYNCDBMAPID As System.Nullable(Of Short)
    
    Private _SYNCROWID As System.Nullable(Of Integer)
    
    Private _TABLELUID As System.Nullable(Of Short)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWEXCEPTIONID", DbType:="Int")>  _
    Public Property ROWEXCEPTIONID() As System.Nullable(Of Integer)
        Get
            Return Me._ROWEXCEPTIONID
        End Get
        Set
            If (Me._ROWEXCEPTIONID.Equals(value) = false) Then
                Me._ROWEXCEPTIONID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTION_CODE", DbType:="Char(2)")>  _
    Public Property ACTION_CODE() As String
        Get
            Return Me._ACTION_CODE
        End Get
        Set
            If (String.Equals(Me._ACTION_CODE, value) = false) Then
                Me._ACTION_CODE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTION_DATE", DbType:="DateTime")>  _
    Public Property ACTION_DATE() As System.Nullable(Of Date)
        Get
            Return Me._ACTION_DATE
        End Get
        Set
            If (Me._ACTION_DATE.Equals(value) = false) Then
                Me._ACTION_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DB_ERROR_NUM", DbType:="Int")>  _
    Public Property DB_ERROR_NUM() As System.Nullable(Of Integer)
        Get
            Return Me._DB_ERROR_NUM
        End Get
        Set
            If (Me._DB_ERROR_NUM.Equals(value) = false) Then
                Me._DB_ERROR_NUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILS", DbType:="NVarChar(1000)")>  _
    Public Property DETAILS() As String
        Get
            Return Me._DETAILS
        End Get
        Set
            If (String.Equals(Me._DETAILS, value) = false) Then
                Me._DETAILS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REF_ROW_EXCEPTIONID", DbType:="Int")>  _
    Public Property REF_ROW_EXCEPTIONID() As System.Nullable(Of Integer)
        Get
            Return Me._REF_ROW_EXCEPTIONID
        End Get
        Set
            If (Me._REF_ROW_EXCEPTIONID.Equals(value) = false) Then
                Me._REF_ROW_EXCEPTIONID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID1", DbType:="UniqueIdentifier")>  _
    Public Property ROWID1() As System.Nullable(Of Guid)
        Get
            Return Me._ROWID1
        End Get
        Set
            If (Me._ROWID1.Equals(value) = false) Then
                Me._ROWID1 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID2", DbType:="UniqueIdentifier")>  _
    Public Property ROWID2() As System.Nullable(Of Guid)
        Get
            Return Me._ROWID2
        End Get
        Set
            If (Me._ROWID2.Equals(value) = false) Then
                Me._ROWID2 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID3", DbType:="UniqueIdentifier")>  _
    Public Property ROWID3() As System.Nullable(Of Guid)
        Get
            Return Me._ROWID3
        End Get
        Set
            If (Me._ROWID3.Equals(value) = false) Then
                Me._ROWID3 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SESSIONID", DbType:="Int")>  _
    Public Property SESSIONID() As System.Nullable(Of Integer)
        Get
            Return Me._SESSIONID
        End Get
        Set
            If (Me._SESSIONID.Equals(value) = false) Then
                Me._SESSIONID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSNUM", DbType:="TinyInt")>  _
    Public Property STATUSNUM() As System.Nullable(Of Byte)
        Get
            Return Me._STATUSNUM
        End Get
        Set
            If (Me._STATUSNUM.Equals(value) = false) Then
                Me._STATUSNUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt")>  _
    Public Property SYNCDBMAPID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDBMAPID
        End Get
        Set
            If (Me._SYNCDBMAPID.Equals(value) = false) Then
                Me._SYNCDBMAPID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", DbType:="Int")>  _
    Public Property SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCROWID
        End Get
        Set
            If (Me._SYNCROWID.Equals(value) = false) Then
                Me._SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", DbType:="SmallInt")>  _
    Public Property TABLELUID() As System.Nullable(Of Short)
        Get
            Return Me._TABLELUID
        End Get
        Set
            If (Me._TABLELUID.Equals(value) = false) Then
                Me._TABLELUID = value
            End If
        End Set
    End Property
End Class
