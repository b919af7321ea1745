' Maps a LINQ to SQL result row with an unnamed VarChar(12) string and two nullable integers,
' TRANCNT and TRANCOUNT. LINQ to SQL writes their private fields directly by Storage name.
Imports System.Data.Linq.Mapping

Public Class PRC_ABL_INSERT_LINK_DEPENDENTResult

    Private _Column1 As String
    <Column(Name:="", Storage:="_Column1", DbType:="VarChar(12)")>
    Public Property Column1() As String
        Get
            Return Me._Column1
        End Get
        Set(ByVal value As String)
            ' String.Equals here is ordinal, so "abc" and "ABC" count as different and the second
            ' assignment replaces the first.
            If Not String.Equals(Me._Column1, value) Then
                Me._Column1 = value
            End If
        End Set
    End Property

    Private _TRANCNT As System.Nullable(Of Integer)
    <Column(Storage:="_TRANCNT", DbType:="Int")>
    Public Property TRANCNT() As System.Nullable(Of Integer)
        Get
            Return Me._TRANCNT
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._TRANCNT.Equals(value) Then
                Me._TRANCNT = value
            End If
        End Set
    End Property

    Private _TRANCOUNT As System.Nullable(Of Integer)
    <Column(Storage:="_TRANCOUNT", DbType:="Int")>
    Public Property TRANCOUNT() As System.Nullable(Of Integer)
        Get
            Return Me._TRANCOUNT
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' When the current value is Nothing and the incoming value is 0, Nullable Equals
            ' returns False, so 0 is stored as a real change.
            If Not Me._TRANCOUNT.Equals(value) Then
                Me._TRANCOUNT = value
            End If
        End Set
    End Property
End Class
