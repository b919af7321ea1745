Option Strict Off
Option Explicit On

Public Class JALTAREX_SYNCDBMAPINFO_HISTORYResult
    
    Private _SYNCDBMAPINFOHISTORYISREPLAY As System.Nullable(Of Boolean)
    
    Private _SYNCDBMAPINFOHISTORYLAST_ADDSYNCROWID As System.Nullable(Of Integer)
    
    Private _SYNCDBMAPINFOHISTORYLAST_ATTEMPTDATE As System.Nullable(Of Date)
    
    Private _SYNCDBMAPINFOHISTORYLAST_COMPLETEDATE As System.Nullable(Of Date)
    
    Private _SYNCDBMAPINFOHISTORYLAST_DELSYNCROWID As System.Nullable(Of Integer)
    
    Private _SYNCDBMAPINFOHISTORYLAST_RESULT As System.Nullable(Of Integer)
    
    Private _SYNCDBMAPINFOHISTORYLAST_SESSIONID As System.Nullable(Of Integer)
    
    Private _SYNCDBMAPINFOHISTORYLAST_SNAPSHOTDATE As System.Nullable(Of Date)
    
    Private _SYNCDBMAPINFOHISTORYLAST_SUCCESSDATE As System.Nullable(Of Date)
    
    Private _SYNCDBMAPINFOHISTORYLAST_UPDSENDDATE As System.Nullable(Of Date)
    
    Private _SYNCDBMAPINFOHISTORYSYNCDBMAPINFO_HISTORYID As System.Nullable(Of Integer)
    
    Private _SYNCDBMAPINFOHISTORYNEXT_ADDSYNCROWID As System.Nullable(Of Integer)
    
    Private _SYNCDBMAPINFOHISTORYNEXT_DELSYNCROWID As System.Nullable(Of Integer)
    
    Private _SYNCDBMAPINFOHISTORYNEXT_UPDSENDDATE As System.Nullable(Of Date)
    
    Private _SYNCDBMAPINFOHISTORYRECV_ADDSYNCROWID As System.Nullable(Of Integer)
    
    Private _SYNCDBMAPINFOHISTORYRECV_ATTEMPTDATE As System.Nullable(Of Date)
    
    Private _SYNCDBMAPINFOHISTORYRECV_COMPLETEDATE As System.Nullable(Of Date)
    
    Private _SYNCDBMAPINFOHISTORYRECV_DELSYNCROWID As System.Nullable(Of Integer)
    
    Private _SYNCDBMAPINFOHISTORYRECV_RESULT As System.Nullable(Of Integer)
    
    Private _SYNCDBMAPINFOHISTORYRECV_SESSIONID As System.Nullable(Of Integer)
    
    Private _SYNCDBMAPINFOHISTORYRECV_SUCCESSDATE As System.Nullable(Of Date)
    
    Private _SYNCDBMAPINFOHISTORYRECV_UPDDATE As System.Nullable(Of Date)
    
    Private _SYNCDBMAPINFOHISTORYSYNCDBMAPID As System.Nullable(Of Short)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY ISREPLAY", Storage:="_SYNCDBMAPINFOHISTORYISREPLAY", DbType:="Bit")>  _
    Public Property SYNCDBMAPINFOHISTORYISREPLAY() As Boolean?
        Get
            Return Me._SYNCDBMAPINFOHISTORYISREPLAY
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYISREPLAY.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYISREPLAY = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY LAST_ADDSYNCROWID", Storage:="_SYNCDBMAPINFOHISTORYLAST_ADDSYNCROWID", DbType:="Int")>  _
    Public Property SYNCDBMAPINFOHISTORYLAST_ADDSYNCROWID() As Integer?
        Get
            Return Me._SYNCDBMAPINFOHISTORYLAST_ADDSYNCROWID
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYLAST_ADDSYNCROWID.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYLAST_ADDSYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY LAST_ATTEMPTDATE", Storage:="_SYNCDBMAPINFOHISTORYLAST_ATTEMPTDATE", DbType:="DateTime")>  _
    Public Property SYNCDBMAPINFOHISTORYLAST_ATTEMPTDATE() As Date?
        Get
            Return Me._SYNCDBMAPINFOHISTORYLAST_ATTEMPTDATE
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYLAST_ATTEMPTDATE.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYLAST_ATTEMPTDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY LAST_COMPLETEDATE", Storage:="_SYNCDBMAPINFOHISTORYLAST_COMPLETEDATE", DbType:="DateTime")>  _
    Public Property SYNCDBMAPINFOHISTORYLAST_COMPLETEDATE() As Date?
        Get
            Return Me._SYNCDBMAPINFOHISTORYLAST_COMPLETEDATE
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYLAST_COMPLETEDATE.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYLAST_COMPLETEDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY LAST_DELSYNCROWID", Storage:="_SYNCDBMAPINFOHISTORYLAST_DELSYNCROWID", DbType:="Int")>  _
    Public Property SYNCDBMAPINFOHISTORYLAST_DELSYNCROWID() As Integer?
        Get
            Return Me._SYNCDBMAPINFOHISTORYLAST_DELSYNCROWID
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYLAST_DELSYNCROWID.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYLAST_DELSYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY LAST_RESULT", Storage:="_SYNCDBMAPINFOHISTORYLAST_RESULT", DbType:="Int")>  _
    Public Property SYNCDBMAPINFOHISTORYLAST_RESULT() As Integer?
        Get
            Return Me._SYNCDBMAPINFOHISTORYLAST_RESULT
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYLAST_RESULT.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYLAST_RESULT = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY LAST_SESSIONID", Storage:="_SYNCDBMAPINFOHISTORYLAST_SESSIONID", DbType:="Int")>  _
    Public Property SYNCDBMAPINFOHISTORYLAST_SESSIONID() As Integer?
        Get
            Return Me._SYNCDBMAPINFOHISTORYLAST_SESSIONID
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYLAST_SESSIONID.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYLAST_SESSIONID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY LAST_SNAPSHOTDATE", Storage:="_SYNCDBMAPINFOHISTORYLAST_SNAPSHOTDATE", DbType:="DateTime")>  _
    Public Property SYNCDBMAPINFOHISTORYLAST_SNAPSHOTDATE() As Date?
        Get
            Return Me._SYNCDBMAPINFOHISTORYLAST_SNAPSHOTDATE
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYLAST_SNAPSHOTDATE.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYLAST_SNAPSHOTDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY LAST_SUCCESSDATE", Storage:="_SYNCDBMAPINFOHISTORYLAST_SUCCESSDATE", DbType:="DateTime")>  _
    Public Property SYNCDBMAPINFOHISTORYLAST_SUCCESSDATE() As Date?
        Get
            Return Me._SYNCDBMAPINFOHISTORYLAST_SUCCESSDATE
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYLAST_SUCCESSDATE.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYLAST_SUCCESSDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY LAST_UPDSENDDATE", Storage:="_SYNCDBMAPINFOHISTORYLAST_UPDSENDDATE", DbType:="DateTime")>  _
    Public Property SYNCDBMAPINFOHISTORYLAST_UPDSENDDATE() As Date?
        Get
            Return Me._SYNCDBMAPINFOHISTORYLAST_UPDSENDDATE
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYLAST_UPDSENDDATE.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYLAST_UPDSENDDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY SYNCDBMAPINFO_HISTORYID", Storage:="_SYNCDBMAPINFOHISTORYSYNCDBMAPINFO_HISTORYID", DbType:="Int")>  _
    Public Property SYNCDBMAPINFOHISTORYSYNCDBMAPINFO_HISTORYID() As Integer?
        Get
            Return Me._SYNCDBMAPINFOHISTORYSYNCDBMAPINFO_HISTORYID
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYSYNCDBMAPINFO_HISTORYID.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYSYNCDBMAPINFO_HISTORYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY NEXT_ADDSYNCROWID", Storage:="_SYNCDBMAPINFOHISTORYNEXT_ADDSYNCROWID", DbType:="Int")>  _
    Public Property SYNCDBMAPINFOHISTORYNEXT_ADDSYNCROWID() As Integer?
        Get
            Return Me._SYNCDBMAPINFOHISTORYNEXT_ADDSYNCROWID
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYNEXT_ADDSYNCROWID.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYNEXT_ADDSYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY NEXT_DELSYNCROWID", Storage:="_SYNCDBMAPINFOHISTORYNEXT_DELSYNCROWID", DbType:="Int")>  _
    Public Property SYNCDBMAPINFOHISTORYNEXT_DELSYNCROWID() As Integer?
        Get
            Return Me._SYNCDBMAPINFOHISTORYNEXT_DELSYNCROWID
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYNEXT_DELSYNCROWID.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYNEXT_DELSYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY NEXT_UPDSENDDATE", Storage:="_SYNCDBMAPINFOHISTORYNEXT_UPDSENDDATE", DbType:="DateTime")>  _
    Public Property SYNCDBMAPINFOHISTORYNEXT_UPDSENDDATE() As Date?
        Get
            Return Me._SYNCDBMAPINFOHISTORYNEXT_UPDSENDDATE
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYNEXT_UPDSENDDATE.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYNEXT_UPDSENDDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY RECV_ADDSYNCROWID", Storage:="_SYNCDBMAPINFOHISTORYRECV_ADDSYNCROWID", DbType:="Int")>  _
    Public Property SYNCDBMAPINFOHISTORYRECV_ADDSYNCROWID() As Integer?
        Get
            Return Me._SYNCDBMAPINFOHISTORYRECV_ADDSYNCROWID
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYRECV_ADDSYNCROWID.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYRECV_ADDSYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY RECV_ATTEMPTDATE", Storage:="_SYNCDBMAPINFOHISTORYRECV_ATTEMPTDATE", DbType:="DateTime")>  _
    Public Property SYNCDBMAPINFOHISTORYRECV_ATTEMPTDATE() As Date?
        Get
            Return Me._SYNCDBMAPINFOHISTORYRECV_ATTEMPTDATE
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYRECV_ATTEMPTDATE.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYRECV_ATTEMPTDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY RECV_COMPLETEDATE", Storage:="_SYNCDBMAPINFOHISTORYRECV_COMPLETEDATE", DbType:="DateTime")>  _
    Public Property SYNCDBMAPINFOHISTORYRECV_COMPLETEDATE() As Date?
        Get
            Return Me._SYNCDBMAPINFOHISTORYRECV_COMPLETEDATE
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYRECV_COMPLETEDATE.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYRECV_COMPLETEDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY RECV_DELSYNCROWID", Storage:="_SYNCDBMAPINFOHISTORYRECV_DELSYNCROWID", DbType:="Int")>  _
    Public Property SYNCDBMAPINFOHISTORYRECV_DELSYNCROWID() As Integer?
        Get
            Return Me._SYNCDBMAPINFOHISTORYRECV_DELSYNCROWID
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYRECV_DELSYNCROWID.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYRECV_DELSYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY RECV_RESULT", Storage:="_SYNCDBMAPINFOHISTORYRECV_RESULT", DbType:="Int")>  _
    Public Property SYNCDBMAPINFOHISTORYRECV_RESULT() As Integer?
        Get
            Return Me._SYNCDBMAPINFOHISTORYRECV_RESULT
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYRECV_RESULT.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYRECV_RESULT = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY RECV_SESSIONID", Storage:="_SYNCDBMAPINFOHISTORYRECV_SESSIONID", DbType:="Int")>  _
    Public Property SYNCDBMAPINFOHISTORYRECV_SESSIONID() As Integer?
        Get
            Return Me._SYNCDBMAPINFOHISTORYRECV_SESSIONID
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYRECV_SESSIONID.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYRECV_SESSIONID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY RECV_SUCCESSDATE", Storage:="_SYNCDBMAPINFOHISTORYRECV_SUCCESSDATE", DbType:="DateTime")>  _
    Public Property SYNCDBMAPINFOHISTORYRECV_SUCCESSDATE() As Date?
        Get
            Return Me._SYNCDBMAPINFOHISTORYRECV_SUCCESSDATE
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYRECV_SUCCESSDATE.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYRECV_SUCCESSDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY RECV_UPDDATE", Storage:="_SYNCDBMAPINFOHISTORYRECV_UPDDATE", DbType:="DateTime")>  _
    Public Property SYNCDBMAPINFOHISTORYRECV_UPDDATE() As Date?
        Get
            Return Me._SYNCDBMAPINFOHISTORYRECV_UPDDATE
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYRECV_UPDDATE.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYRECV_UPDDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBMAPINFO HISTORY SYNCDBMAPID", Storage:="_SYNCDBMAPINFOHISTORYSYNCDBMAPID", DbType:="SmallInt")>  _
    Public Property SYNCDBMAPINFOHISTORYSYNCDBMAPID() As Short?
        Get
            Return Me._SYNCDBMAPINFOHISTORYSYNCDBMAPID
        End Get
        Set
            If (Me._SYNCDBMAPINFOHISTORYSYNCDBMAPID.Equals(value) = false) Then
                Me._SYNCDBMAPINFOHISTORYSYNCDBMAPID = value
            End If
        End Set
    End Property
End Class

Public Class JALTAREX_SYNCDBTYPEResult
    
    Private _SYNCDBTYPECreateDate As System.Nullable(Of Date)
    
    Private _SYNCDBTYPECREATEUSERID As System.Nullable(Of System.Guid)
    
    Private _SYNCDBTYPESYNCDBTYPEID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB TYPE Create Date", Storage:="_SYNCDBTYPECreateDate", DbType:="DateTime")>  _
    Public Property SYNCDBTYPECreateDate() As Date?
        Get
            Return Me._SYNCDBTYPECreateDate
        End Get
        Set
            If (Me._SYNCDBTYPECreateDate.Equals(value) = false) Then
                Me._SYNCDBTYPECreateDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDB TYPE CREATEUSERID", Storage:="_SYNCDBTYPECREATEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCDBTYPECREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCDBTYPECREATEUSERID
        End Get
        Set
            If (Me._SYNCDBTYPECREATEUSERID.Equals(value) = false) Then
                Me._SYNCDBTYPECREATEUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCDBTYPE SYNCDBTYPEID", Storage:="_SYNCDBTYPESYNCDBTYPEID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCDBTYPESYNCDBTYPEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCDBTYPESYNCDBTYPEID
        End Get
        Set
            If (Me._SYNCDBTYPESYNCDBTYPEID.Equals(value) = false) Then
                Me._SYNCDBTYPESYNCDBTYPEID = value
            End If
        End Set
    End Property
End Class

Public Class JALTAREX_SYNCEXTENDEDDATAResult
    
    Private _SYNCEXTENDEDDATASYNCEXTENDEDDATAID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCEXTENDEDDATA SYNCEXTENDEDDATAID", Storage:="_SYNCEXTENDEDDATASYNCEXTENDEDDATAID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCEXTENDEDDATASYNCEXTENDEDDATAID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCEXTENDEDDATASYNCEXTENDEDDATAID
        End Get
        Set
            If (Me._SYNCEXTENDEDDATASYNCEXTENDEDDATAID.Equals(value) = false) Then
                Me._SYNCEXTENDEDDATASYNCEXTENDEDDATAID = value
            End If
        End Set
    End Property
End Class

Public Class JALTAREX_SYNCEXTENDEDDATA_TYPEResult
    
    Private _SYNCEXTENDEDDATATYPESYNCEXTENDEDDATA_TYPEID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCEXTENDEDDATA TYPE SYNCEXTENDEDDATA_TYPEID", Storage:="_SYNCEXTENDEDDATATYPESYNCEXTENDEDDATA_TYPEID", DbType:="UniqueIdentifier")>  _
    Public Property SYNCEXTENDEDDATATYPESYNCEXTENDEDDATA_TYPEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCEXTENDEDDATATYPESYNCEXTENDEDDATA_TYPEID
        End Get
        Set
            If (Me._SYNCEXTENDEDDATATYPESYNCEXTENDEDDATA_TYPEID.Equals(value) = false) Then
                Me._SYNCEXTENDEDDATATYPESYNCEXTENDEDDATA_TYPEID = value
            End If
        End Set
    End Property
End Class

Public Class JALTAREX_SYNCROW_ADDResult
    
    Private _SYNCROWADDACCESSORLUID As System.Nullable(Of Short)
    
    Private _SYNCROWADDDELETEACTIONDATE As System.Nullable(Of Date)
    
    Private _SYNCROWADDDELETEORIGIN_SYNCDBID As System.Nullable(Of Short)
    
    Private _SYNCROWADDDELETEROWID1 As System.Nullable(Of System.Guid)
    
    Private _SYNCROWADDDELETEROWID2 As System.Nullable(Of System.Guid)
    
    Private _SYNCROWADDDELETEROWID3 As System.Nullable(Of System.Guid)
    
    Private _SYNCROWADDSYNCROWID As System.Nullable(Of Integer)
    
    Private _SYNCROWADDTABLELUID As System.Nullable(Of Short)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCROW ADD ACCESSORLUID", Storage:="_SYNCROWADDACCESSORLUID", DbType:="SmallInt")>  _
    Public Property SYNCROWADDACCESSORLUID() As Short?
        Get
            Return Me._SYNCROWADDACCESSORLUID
        End Get
        Set
            If (Me._SYNCROWADDACCESSORLUID.Equals(value) = false) Then
                Me._SYNCROWADDACCESSORLUID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNC ROWADD DELETE ACTIONDATE", Storage:="_SYNCROWADDDELETEACTIONDATE", DbType:="DateTime")>  _
    Public Property SYNCROWADDDELETEACTIONDATE() As Date?
        Get
            Return Me._SYNCROWADDDELETEACTIONDATE
        End Get
        Set
            If (Me._SYNCROWADDDELETEACTIONDATE.Equals(value) = false) Then
                Me._SYNCROWADDDELETEACTIONDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNC ROWADD DELETE ORIGIN_SYNCDBID", Storage:="_SYNCROWADDDELETEORIGIN_SYNCDBID", DbType:="SmallInt")>  _
    Public Property SYNCROWADDDELETEORIGIN_SYNCDBID() As Short?
        Get
            Return Me._SYNCROWADDDELETEORIGIN_SYNCDBID
        End Get
        Set
            If (Me._SYNCROWADDDELETEORIGIN_SYNCDBID.Equals(value) = false) Then
                Me._SYNCROWADDDELETEORIGIN_SYNCDBID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNC ROWADD DELETE ROWID1", Storage:="_SYNCROWADDDELETEROWID1", DbType:="UniqueIdentifier")>  _
    Public Property SYNCROWADDDELETEROWID1() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCROWADDDELETEROWID1
        End Get
        Set
            If (Me._SYNCROWADDDELETEROWID1.Equals(value) = false) Then
                Me._SYNCROWADDDELETEROWID1 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNC ROWADD DELETE ROWID2", Storage:="_SYNCROWADDDELETEROWID2", DbType:="UniqueIdentifier")>  _
    Public Property SYNCROWADDDELETEROWID2() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCROWADDDELETEROWID2
        End Get
        Set
            If (Me._SYNCROWADDDELETEROWID2.Equals(value) = false) Then
                Me._SYNCROWADDDELETEROWID2 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNC ROWADD DELETE ROWID3", Storage:="_SYNCROWADDDELETEROWID3", DbType:="UniqueIdentifier")>  _
    Public Property SYNCROWADDDELETEROWID3() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCROWADDDELETEROWID3
        End Get
        Set
            If (Me._SYNCROWADDDELETEROWID3.Equals(value) = false) Then
                Me._SYNCROWADDDELETEROWID3 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCROW ADD SYNCROWID", Storage:="_SYNCROWADDSYNCROWID", DbType:="Int")>  _
    Public Property SYNCROWADDSYNCROWID() As Integer?
        Get
            Return Me._SYNCROWADDSYNCROWID
        End Get
        Set
            If (Me._SYNCROWADDSYNCROWID.Equals(value) = false) Then
                Me._SYNCROWADDSYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCROW ADD TABLELUID", Storage:="_SYNCROWADDTABLELUID", DbType:="SmallInt")>  _
    Public Property SYNCROWADDTABLELUID() As Short?
        Get
            Return Me._SYNCROWADDTABLELUID
        End Get
        Set
            If (Me._SYNCROWADDTABLELUID.Equals(value) = false) Then
                Me._SYNCROWADDTABLELUID = value
            End If
        End Set
    End Property
End Class
