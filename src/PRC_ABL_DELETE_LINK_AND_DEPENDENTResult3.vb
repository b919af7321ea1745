Imports System.Data.Linq.Mapping

''' <summary>
''' Maps one LINQ to SQL result row that holds LinkRowsDeleted as a nullable Int, filled through its
''' Storage field; a NULL reads as Nothing rather than 0.
''' </summary>
Public Class PRC_ABL_DELETE_LINK_AND_DEPENDENTResult3

    Private _LinkRowsDeleted As System.Nullable(Of Integer)
    <Column(Storage:="_LinkRowsDeleted", DbType:="Int")>
    Public Property LinkRowsDeleted() As System.Nullable(Of Integer)
        Get
            Return Me._LinkRowsDeleted
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._LinkRowsDeleted.Equals(value) Then
                Me._LinkRowsDeleted = value
            End If
        End Set
    End Property
End Class
