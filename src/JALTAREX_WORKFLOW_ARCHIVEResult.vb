Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' Wraps a single nullable Guid column of a query result, mapped by its spaced name through
''' ColumnAttribute. A NULL stays Nothing, and the setter writes only on a difference.
''' </summary>
Public Class JALTAREX_WORKFLOW_ARCHIVEResult
    
    Private _WORKFLOWARCHIVEINSTANCEID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WORKFLOW ARCHIVE INSTANCEID", Storage:="_WORKFLOWARCHIVEINSTANCEID", DbType:="UniqueIdentifier")>  _
    Public Property WORKFLOWARCHIVEINSTANCEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._WORKFLOWARCHIVEINSTANCEID
        End Get
        Set
            If (Me._WORKFLOWARCHIVEINSTANCEID.Equals(value) = false) Then
                Me._WORKFLOWARCHIVEINSTANCEID = value
            End If
        End Set
    End Property
End Class
