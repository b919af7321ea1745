' Maps one LINQ to SQL result row that links a workflow definition id to an accessor id; each is a
' nullable Guid filled through its Storage field.
Imports System.Data.Linq.Mapping

Public Class FNR_WORKFLOWDEF_ACLResult

    Private _WORKFLOWDEFID As System.Nullable(Of Guid)
    <Column(Storage:="_WORKFLOWDEFID", DbType:="UniqueIdentifier")>
    Public Property WORKFLOWDEFID() As System.Nullable(Of Guid)
        Get
            Return Me._WORKFLOWDEFID
        End Get
        Set(ByVal value As System.Nullable(Of Guid))
            ' The value is compared before it is stored; the class raises no change notification,
            ' so the check only avoids a redundant write.
            If Not Me._WORKFLOWDEFID.Equals(value) Then
                Me._WORKFLOWDEFID = value
            End If
        End Set
    End Property

    Private _ACCESSORID As System.Nullable(Of Guid)
    <Column(Storage:="_ACCESSORID", DbType:="UniqueIdentifier")>
    Public Property ACCESSORID() As System.Nullable(Of Guid)
        Get
            Return Me._ACCESSORID
        End Get
        Set(ByVal value As System.Nullable(Of Guid))
            If Not Me._ACCESSORID.Equals(value) Then
                Me._ACCESSORID = value
            End If
        End Set
    End Property
End Class
