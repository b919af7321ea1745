' Maps one LINQ to SQL result row that holds HIERLEVEL, a nullable Int filled through its private
' Storage field; a NULL column reads as Nothing.
Imports System.Data.Linq.Mapping

Public Class PRC_CHK_COMPANYHIERARCHYResult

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
