' Maps a single unnamed NVarChar(128) column from a LINQ to SQL result into a String. The 128
' bound belongs to the SQL type, not to the property.
Imports System.Data.Linq.Mapping

Public Class PRC_ABL_CREATEEXPLODEDPREFILTERVIEWResult2

    Private _Column1 As String
    <Column(Name:="", Storage:="_Column1", DbType:="NVarChar(128)")>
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
