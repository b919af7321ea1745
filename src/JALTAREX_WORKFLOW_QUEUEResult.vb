Imports System.Collections
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' Holds one query row with a nullable creation timestamp and a nullable Guid identifier, mapped by
''' ColumnAttribute to their spaced column names and backing fields. LINQ to SQL fills the fields
''' directly. Setters compare before they assign.
''' </summary>
Public Class JALTAREX_WORKFLOW_QUEUEResult
    
    Private _WORKFLOWQUEUECREATEDATE As System.Nullable(Of System.DateTime)
    
    Private _WORKFLOWQUEUEWORKFLOW_QUEUEID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WORKFLOW QUEUE CREATEDATE", Storage:="_WORKFLOWQUEUECREATEDATE", DbType:="DateTime")>  _
    Public Property WORKFLOWQUEUECREATEDATE() As System.Nullable(Of System.DateTime)
        Get
            Return Me._WORKFLOWQUEUECREATEDATE
        End Get
        Set
            ' DateTime equality compares ticks only. The same instant tagged with a different Kind
            ' counts as equal, so the write is skipped.
            If (Me._WORKFLOWQUEUECREATEDATE.Equals(value) = false) Then
                Me._WORKFLOWQUEUECREATEDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WORKFLOW QUEUE WORKFLOW_QUEUEID", Storage:="_WORKFLOWQUEUEWORKFLOW_QUEUEID", DbType:="UniqueIdentifier")>  _
    Public Property WORKFLOWQUEUEWORKFLOW_QUEUEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._WORKFLOWQUEUEWORKFLOW_QUEUEID
        End Get
        Set
            If (Me._WORKFLOWQUEUEWORKFLOW_QUEUEID.Equals(value) = false) Then
                Me._WORKFLOWQUEUEWORKFLOW_QUEUEID = value
            End If
        End Set
    End Property
End Class
