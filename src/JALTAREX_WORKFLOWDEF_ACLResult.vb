Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' Carries one query row pairing two nullable Guid columns, mapped by their spaced names through
''' ColumnAttribute. LINQ to SQL fills the private fields directly. The setters skip assignments
''' that would not change the stored value.
''' </summary>
Public Class JALTAREX_WORKFLOWDEF_ACLResult
    
    Private _WORKFLOWDEFACLACCESSORID As System.Nullable(Of System.Guid)
    
    Private _WORKFLOWDEFACLWORKFLOWDEFID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WORKFLOWDEF ACL ACCESSORID", Storage:="_WORKFLOWDEFACLACCESSORID", DbType:="UniqueIdentifier")>  _
    Public Property WORKFLOWDEFACLACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._WORKFLOWDEFACLACCESSORID
        End Get
        Set
            If (Me._WORKFLOWDEFACLACCESSORID.Equals(value) = false) Then
                Me._WORKFLOWDEFACLACCESSORID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WORKFLOWDEF ACL WORKFLOWDEFID", Storage:="_WORKFLOWDEFACLWORKFLOWDEFID", DbType:="UniqueIdentifier")>  _
    Public Property WORKFLOWDEFACLWORKFLOWDEFID() As System.Nullable(Of System.Guid)
        Get
            Return Me._WORKFLOWDEFACLWORKFLOWDEFID
        End Get
        Set
            ' Nothing over Nothing is equal and skipped. Any Guid over Nothing, including
            ' Guid.Empty, is stored.
            If (Me._WORKFLOWDEFACLWORKFLOWDEFID.Equals(value) = false) Then
                Me._WORKFLOWDEFACLWORKFLOWDEFID = value
            End If
        End Set
    End Property
End Class
