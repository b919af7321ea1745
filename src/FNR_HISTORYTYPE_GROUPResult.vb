' Holds one nullable Guid column from a LINQ to SQL result, mapped by ColumnAttribute to the
' private field that LINQ to SQL writes directly. The setter stores a new value only when
' Nullable.Equals finds that it differs, so empty over empty is a no-op.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Partial Public Class FNR_HISTORYTYPE_GROUPResult

    Private _HISTORYTYPEGROUPGUID As Global.System.Nullable(Of Global.System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEGROUPGUID", DbType:="UniqueIdentifier")> _
    Public Property HISTORYTYPEGROUPGUID() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._HISTORYTYPEGROUPGUID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Guid))
            If (Me._HISTORYTYPEGROUPGUID.Equals(value) = False) Then
                Me._HISTORYTYPEGROUPGUID = value
            End If
        End Set
    End Property
End Class
