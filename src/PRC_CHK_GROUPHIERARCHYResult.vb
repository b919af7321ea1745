' Maps one LINQ to SQL result row that carries HIERLEVEL as a nullable Int. Its shape matches the
' company HIERLEVEL result class, but the two types are distinct and not interchangeable.
Imports System.Data.Linq.Mapping

Public Class PRC_CHK_GROUPHIERARCHYResult

    Private _HIERLEVEL As System.Nullable(Of Integer)
    <Column(Storage:="_HIERLEVEL", DbType:="Int")>
    Public Property HIERLEVEL() As System.Nullable(Of Integer)
        Get
            Return Me._HIERLEVEL
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._HIERLEVEL.Equals(value) Then
                Me._HIERLEVEL = value
            End If
        End Set
    End Property
End Class
