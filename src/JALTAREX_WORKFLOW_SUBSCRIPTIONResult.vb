Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' Holds one query row pairing two nullable Guid columns, each bound by ColumnAttribute to its
''' spaced database name and private field. The two identifiers are stored independently, with no
''' check that either is present.
''' </summary>
Public Class JALTAREX_WORKFLOW_SUBSCRIPTIONResult
    
    Private _WORKFLOWSUBSCRIPTIONUSERID As System.Nullable(Of System.Guid)
    
    Private _WORKFLOWSUBSCRIPTIONWORKFLOWDEFID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WORKFLOW SUBSCRIPTION USERID", Storage:="_WORKFLOWSUBSCRIPTIONUSERID", DbType:="UniqueIdentifier")>  _
    Public Property WORKFLOWSUBSCRIPTIONUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._WORKFLOWSUBSCRIPTIONUSERID
        End Get
        Set
            If (Me._WORKFLOWSUBSCRIPTIONUSERID.Equals(value) = false) Then
                Me._WORKFLOWSUBSCRIPTIONUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WORKFLOW SUBSCRIPTION WORKFLOWDEFID", Storage:="_WORKFLOWSUBSCRIPTIONWORKFLOWDEFID", DbType:="UniqueIdentifier")>  _
    Public Property WORKFLOWSUBSCRIPTIONWORKFLOWDEFID() As System.Nullable(Of System.Guid)
        Get
            Return Me._WORKFLOWSUBSCRIPTIONWORKFLOWDEFID
        End Get
        Set
            ' Nullable.Equals compares the wrapped Guids. Reassigning the same value is a no-op,
            ' and assigning Nothing over a set value clears it.
            If (Me._WORKFLOWSUBSCRIPTIONWORKFLOWDEFID.Equals(value) = false) Then
                Me._WORKFLOWSUBSCRIPTIONWORKFLOWDEFID = value
            End If
        End Set
    End Property
End Class
