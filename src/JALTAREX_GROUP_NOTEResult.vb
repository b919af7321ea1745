' Links one note Guid to one group Guid from a LINQ to SQL result; Storage maps each column to its
' private field, and each setter stores a value only when it differs.
Imports System.Data.Linq.Mapping

Public Class JALTAREX_GROUP_NOTEResult
    Private _GROUPNOTEGROUPID As System.Nullable(Of System.Guid)
    Private _GROUPNOTENOTEID As System.Nullable(Of System.Guid)

    '''<summary>
    '''Maps to GROUP NOTE GROUPID
    '''</summary>
    <Column(Name:="GROUP NOTE GROUPID", Storage:="_GROUPNOTEGROUPID", DbType:="UniqueIdentifier")> _
    Public Property GROUPNOTEGROUPID() As System.Nullable(Of System.Guid)
        Get
            Return Me._GROUPNOTEGROUPID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._GROUPNOTEGROUPID.Equals(value) = False) Then
                Me._GROUPNOTEGROUPID = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP NOTE NOTEID
    '''</summary>
    <Column(Name:="GROUP NOTE NOTEID", Storage:="_GROUPNOTENOTEID", DbType:="UniqueIdentifier")> _
    Public Property GROUPNOTENOTEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._GROUPNOTENOTEID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Nothing over Nothing is equal and skips the write; a Guid over Nothing, or Nothing
            ' over a Guid, is unequal and stored.
            If (Me._GROUPNOTENOTEID.Equals(value) = False) Then
                Me._GROUPNOTENOTEID = value
            End If
        End Set
    End Property
End Class
