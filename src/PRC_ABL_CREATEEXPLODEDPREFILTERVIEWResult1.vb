' Maps a single unnamed NVarChar(MAX) text column from a LINQ to SQL result, so the value can be
' of any length; the setter's ordinal check skips identical text.
Imports System.Data.Linq.Mapping

Public Class PRC_ABL_CREATEEXPLODEDPREFILTERVIEWResult1

    Private _Column1 As String
    <Column(Name:="", Storage:="_Column1", DbType:="NVarChar(MAX)")>
    Public Property Column1() As String
        Get
            Return Me._Column1
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._Column1, value) Then
                Me._Column1 = value
            End If
        End Set
    End Property
End Class
