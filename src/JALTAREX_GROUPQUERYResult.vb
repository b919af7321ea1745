' Holds one nullable query Guid from a LINQ to SQL result; the Storage setting of the Column
' attribute lets LINQ to SQL fill the private field directly, and the setter, used by other code,
' writes only a changed value.
Imports System.Data.Linq.Mapping

Public Class JALTAREX_GROUPQUERYResult
    Private _GROUPQUERYGROUPQUERYID As System.Nullable(Of System.Guid)

    '''<summary>
    '''Maps to GROUPQUERY GROUPQUERYID
    '''</summary>
    <Column(Name:="GROUPQUERY GROUPQUERYID", Storage:="_GROUPQUERYGROUPQUERYID", DbType:="UniqueIdentifier")> _
    Public Property GROUPQUERYGROUPQUERYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._GROUPQUERYGROUPQUERYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._GROUPQUERYGROUPQUERYID.Equals(value) = False) Then
                Me._GROUPQUERYGROUPQUERYID = value
            End If
        End Set
    End Property
End Class
