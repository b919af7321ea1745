' Holds one nullable Int column from a LINQ to SQL result, filled through the private field named
' as its Storage. The setter assigns only when Nullable.Equals reports a change.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Partial Public Class FNR_OLEDBFUNCTIONResult

    Private _FUNCTIONID As Global.System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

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
