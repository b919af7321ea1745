' Carries one row of a LINQ to SQL function result with a single SmallDateTime column, THISDATE,
' held as a nullable Date. SmallDateTime keeps minute precision, so values read from the database
' have zero seconds.
Imports Act.Framework
Imports System
Imports System.Data

Public Partial Class FNC_GET_DATELISTResult

Private _THISDATE As System.Nullable(Of Date)

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_THISDATE", DbType:="SmallDateTime")>  _
Public Property THISDATE() As System.Nullable(Of Date)
Get
Return Me._THISDATE
End Get
Set(ByVal value As System.Nullable(Of Date))
If (Me._THISDATE.Equals(value) = false) Then
	Me._THISDATE = value
End If
End Set
End Property
End Class
