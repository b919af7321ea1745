' Maps a single unnamed nullable integer column from a LINQ to SQL result. A NULL reads as
' Nothing, which callers must test with HasValue before using Value.
Imports System.Data.Linq.Mapping

Public Class PRC_ABL_CREATEEXPLODEDPREFILTERVIEWResult3

    Private _Column1 As System.Nullable(Of Integer)
    <Column(Name:="", Storage:="_Column1", DbType:="Int")>
    Public Property Column1() As System.Nullable(Of Integer)
        Get
            Return Me._Column1
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Column1.Equals(value) Then
                Me._Column1 = value
            End If
        End Set
    End Property
End Class
