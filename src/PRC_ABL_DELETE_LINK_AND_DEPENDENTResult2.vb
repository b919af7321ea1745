Imports System.Data.Linq.Mapping

''' <summary>
''' Maps one LINQ to SQL result row that holds DependentRowsDeleted as a nullable Int. Nothing means
''' the column was NULL, which is distinct from 0.
''' </summary>
Public Class PRC_ABL_DELETE_LINK_AND_DEPENDENTResult2

    Private _DependentRowsDeleted As System.Nullable(Of Integer)
    <Column(Storage:="_DependentRowsDeleted", DbType:="Int")>
    Public Property DependentRowsDeleted() As System.Nullable(Of Integer)
        Get
            Return Me._DependentRowsDeleted
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._DependentRowsDeleted.Equals(value) Then
                Me._DependentRowsDeleted = value
            End If
        End Set
    End Property
End Class
