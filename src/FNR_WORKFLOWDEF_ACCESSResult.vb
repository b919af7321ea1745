' Carries one LINQ to SQL result row that pairs an access-level string with a workflow definition
' id; both are filled through their private Storage fields.
Imports System.Data.Linq.Mapping

Public Class FNR_WORKFLOWDEF_ACCESSResult

    Private _ACCESS_LEVEL As String
    ''' <summary>
    ''' NVarChar(7) describes the database column only; the String property puts no length limit on
    ''' values assigned in code.
    ''' </summary>
    <Column(Storage:="_ACCESS_LEVEL", DbType:="NVarChar(7)")>
    Public Property ACCESS_LEVEL() As String
        Get
            Return Me._ACCESS_LEVEL
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals accepts Nothing on either side and compares ordinally, so a
            ' change of letter case counts as a new value and is stored.
            If Not String.Equals(Me._ACCESS_LEVEL, value) Then
                Me._ACCESS_LEVEL = value
            End If
        End Set
    End Property

    Private _WORKFLOWDEF_ACCESS_WORKFLOWDEFID As System.Nullable(Of Guid)
    <Column(Storage:="_WORKFLOWDEF_ACCESS_WORKFLOWDEFID", DbType:="UniqueIdentifier")>
    Public Property WORKFLOWDEF_ACCESS_WORKFLOWDEFID() As System.Nullable(Of Guid)
        Get
            Return Me._WORKFLOWDEF_ACCESS_WORKFLOWDEFID
        End Get
        Set(ByVal value As System.Nullable(Of Guid))
            If Not Me._WORKFLOWDEF_ACCESS_WORKFLOWDEFID.Equals(value) Then
                Me._WORKFLOWDEF_ACCESS_WORKFLOWDEFID = value
            End If
        End Set
    End Property
End Class
