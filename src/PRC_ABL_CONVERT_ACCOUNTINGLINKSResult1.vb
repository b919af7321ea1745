' Wraps one nullable integer ReturnCode column from a LINQ to SQL result, filled through its
' Storage field; a NULL result arrives as Nothing, not zero.
Imports System.Data.Linq.Mapping

Public Class PRC_ABL_CONVERT_ACCOUNTINGLINKSResult1

    Private _ReturnCode As System.Nullable(Of Integer)
    <Column(Storage:="_ReturnCode", DbType:="Int")>
    Public Property ReturnCode() As System.Nullable(Of Integer)
        Get
            Return Me._ReturnCode
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._ReturnCode.Equals(value) Then
                Me._ReturnCode = value
            End If
        End Set
    End Property
End Class
