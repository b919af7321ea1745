' Links one activity Guid to one group Guid as read from a LINQ to SQL result; Storage lets LINQ
' to SQL write each private field directly, and the setters, used by other code, assign only on a
' change.
Imports System.Data.Linq.Mapping

Public Class JALTAREX_GROUP_ACTIVITYResult
    Private _GROUPACTIVITYACTIVITYID As System.Nullable(Of System.Guid)
    Private _GROUPACTIVITYGROUPID As System.Nullable(Of System.Guid)

    '''<summary>
    '''Maps to GROUP ACTIVITY ACTIVITYID
    '''</summary>
    <Column(Name:="GROUP ACTIVITY ACTIVITYID", Storage:="_GROUPACTIVITYACTIVITYID", DbType:="UniqueIdentifier")> _
    Public Property GROUPACTIVITYACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._GROUPACTIVITYACTIVITYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._GROUPACTIVITYACTIVITYID.Equals(value) = False) Then
                Me._GROUPACTIVITYACTIVITYID = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP ACTIVITY GROUPID
    '''</summary>
    <Column(Name:="GROUP ACTIVITY GROUPID", Storage:="_GROUPACTIVITYGROUPID", DbType:="UniqueIdentifier")> _
    Public Property GROUPACTIVITYGROUPID() As System.Nullable(Of System.Guid)
        Get
            Return Me._GROUPACTIVITYGROUPID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Each Guid changes on its own: setting the group id leaves the activity id untouched,
            ' so a row can hold one set and the other Nothing.
            If (Me._GROUPACTIVITYGROUPID.Equals(value) = False) Then
                Me._GROUPACTIVITYGROUPID = value
            End If
        End Set
    End Property
End Class
