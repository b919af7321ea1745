' Maps one LINQ to SQL result row that pairs a workflow definition id with a user id; either
' column may be NULL and then reads as Nothing.
Imports System.Data.Linq.Mapping

Public Class FNR_WORKFLOW_SUBSCRIPTIONResult

    Private _WORKFLOWDEFID As System.Nullable(Of Guid)
    <Column(Storage:="_WORKFLOWDEFID", DbType:="UniqueIdentifier")>
    Public Property WORKFLOWDEFID() As System.Nullable(Of Guid)
        Get
            Return Me._WORKFLOWDEFID
        End Get
        Set(ByVal value As System.Nullable(Of Guid))
            If Not Me._WORKFLOWDEFID.Equals(value) Then
                Me._WORKFLOWDEFID = value
            End If
        End Set
    End Property

    Private _USERID As System.Nullable(Of Guid)
    <Column(Storage:="_USERID", DbType:="UniqueIdentifier")>
    Public Property USERID() As System.Nullable(Of Guid)
        Get
            Return Me._USERID
        End Get
        Set(ByVal value As System.Nullable(Of Guid))
            ' Guid.Empty and Nothing are different values here, so assigning Guid.Empty over a
            ' missing id does replace it.
            If Not Me._USERID.Equals(value) Then
                Me._USERID = value
            End If
        End Set
    End Property
End Class
