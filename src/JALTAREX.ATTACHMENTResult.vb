' Carries one nullable attachment GUID from a query row. LINQ to SQL binds it to the column
' ATTACHMENT ATTACHMENTID and leaves it Nothing when that column is NULL; later assignments go
' through the compare-then-store setter.
Option Strict On

Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Public Class JALTAREX_ATTACHMENTResult
    
    Private _ATTACHMENTATTACHMENTID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ATTACHMENT ATTACHMENTID", Storage:="_ATTACHMENTATTACHMENTID", DbType:="UniqueIdentifier")>  _
    Public Property ATTACHMENTATTACHMENTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ATTACHMENTATTACHMENTID
        End Get
        Set
            If (Me._ATTACHMENTATTACHMENTID.Equals(value) = false) Then
                Me._ATTACHMENTATTACHMENTID = value
            End If
        End Set
    End Property
End Class
