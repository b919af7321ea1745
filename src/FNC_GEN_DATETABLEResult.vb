' Carries one row of a LINQ to SQL function result whose only column, named date in SQL, is mapped
' by Name onto the bracketed Date property.
Imports Act.Framework
Imports System
Imports System.Data

Public Partial Class FNC_GEN_DATETABLEResult

Private _Date As System.Nullable(Of Date)

<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="date", Storage:="_Date", DbType:="Date")>  _
Public Property [Date]() As System.Nullable(Of Date)
Get
Return Me._Date
End Get
Set(ByVal value As System.Nullable(Of Date))
If (Me._Date.Equals(value) = false) Then
	Me._Date = value
End If
End Set
End Property
End Class
