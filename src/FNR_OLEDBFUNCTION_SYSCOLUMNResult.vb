' Holds a LINQ to SQL result row that pairs a nullable Guid with a nullable Int. Each is filled
' directly through its Storage field and keeps its property name as its column name. Each setter
' stores a value only when it differs from the current one.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Partial Public Class FNR_OLEDBFUNCTION_SYSCOLUMNResult

    Private _COLUMNID As Global.System.Nullable(Of Global.System.Guid)

    Private _FUNCTIONID As Global.System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNID", DbType:="UniqueIdentifier")> _
    Public Property COLUMNID() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._COLUMNID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Guid))
            If (Me._COLUMNID.Equals(value) = False) Then
                Me._COLUMNID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' FUNCTIONID has the same Int type as FNR_OLEDBFUNCTIONResult.FUNCTIONID, so values compare
    ''' without conversion.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FUNCTIONID", DbType:="Int")> _
    Public Property FUNCTIONID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._FUNCTIONID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            If (Me._FUNCTIONID.Equals(value) = False) Then
                Me._FUNCTIONID = value
            End If
        End Set
    End Property
End Class
