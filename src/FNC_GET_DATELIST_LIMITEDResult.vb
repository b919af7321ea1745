' Carries one row of a LINQ to SQL function result with the same single SmallDateTime column as
' the unlimited date list result. A NULL value arrives as Nothing.
Imports Act.Framework
Imports System
Imports System.Data

Public Partial Class FNC_GET_DATELIST_LIMITEDResult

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
