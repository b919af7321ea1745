' Holds one accessor Guid and one group Guid from a LINQ to SQL result; the Storage of each Column
' attribute points LINQ to SQL at a private field, bypassing the setters.
Imports System.Data.Linq.Mapping

Public Class JALTAREX_GROUP_ACLResult
    Private _GROUPACLACCESSORID As System.Nullable(Of System.Guid)
    Private _GROUPACLGROUPID As System.Nullable(Of System.Guid)

    '''<summary>
    '''Maps to GROUP ACL ACCESSORID
    '''</summary>
    <Column(Name:="GROUP ACL ACCESSORID", Storage:="_GROUPACLACCESSORID", DbType:="UniqueIdentifier")> _
    Public Property GROUPACLACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._GROUPACLACCESSORID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Nullable(Of Guid).Equals treats two Nothing values as equal, so setting Nothing on a
            ' fresh object assigns nothing, while any real Guid over Nothing is stored.
            If (Me._GROUPACLACCESSORID.Equals(value) = False) Then
                Me._GROUPACLACCESSORID = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP ACL GROUPID
    '''</summary>
    <Column(Name:="GROUP ACL GROUPID", Storage:="_GROUPACLGROUPID", DbType:="UniqueIdentifier")> _
    Public Property GROUPACLGROUPID() As System.Nullable(Of System.Guid)
        Get
            Return Me._GROUPACLGROUPID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._GROUPACLGROUPID.Equals(value) = False) Then
                Me._GROUPACLGROUPID = value
            End If
        End Set
    End Property
End Class
