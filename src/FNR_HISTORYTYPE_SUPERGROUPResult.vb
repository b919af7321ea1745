' Holds one nullable Guid column from a LINQ to SQL result. Its column name equals the property
' name, and it is filled through the private field named as Storage. The setter assigns only when
' Nullable.Equals reports a change.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Partial Public Class FNR_HISTORYTYPE_SUPERGROUPResult

    Private _HISTORYTYPESUPERGROUPGUID As Global.System.Nullable(Of Global.System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPESUPERGROUPGUID", DbType:="UniqueIdentifier")> _
    Public Property HISTORYTYPESUPERGROUPGUID() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._HISTORYTYPESUPERGROUPGUID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Guid))
            If (Me._HISTORYTYPESUPERGROUPGUID.Equals(value) = False) Then
                Me._HISTORYTYPESUPERGROUPGUID = value
            End If
        End Set
    End Property
End Class
