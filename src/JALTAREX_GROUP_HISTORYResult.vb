Imports System.Data.Linq.Mapping

''' <summary>
''' Link row pairing a group id with a history id. GROUPHISTORYHISTORYID has the same Nullable(Of
''' Guid) type as JALTAREX_HISTORYResult.HISTORYHISTORYID, so the two compare directly without
''' conversion.
''' </summary>
Public Class JALTAREX_GROUP_HISTORYResult
    Private _GROUPHISTORYGROUPID As System.Nullable(Of System.Guid)
    Private _GROUPHISTORYHISTORYID As System.Nullable(Of System.Guid)

    '''<summary>
    '''Maps to GROUP HISTORY GROUPID
    '''</summary>
    <Column(Name:="GROUP HISTORY GROUPID", Storage:="_GROUPHISTORYGROUPID", DbType:="UniqueIdentifier")> _
    Public Property GROUPHISTORYGROUPID() As System.Nullable(Of System.Guid)
        Get
            Return Me._GROUPHISTORYGROUPID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._GROUPHISTORYGROUPID.Equals(value) = False) Then
                Me._GROUPHISTORYGROUPID = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP HISTORY HISTORYID
    '''</summary>
    <Column(Name:="GROUP HISTORY HISTORYID", Storage:="_GROUPHISTORYHISTORYID", DbType:="UniqueIdentifier")> _
    Public Property GROUPHISTORYHISTORYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._GROUPHISTORYHISTORYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._GROUPHISTORYHISTORYID.Equals(value) = False) Then
                Me._GROUPHISTORYHISTORYID = value
            End If
        End Set
    End Property
End Class
