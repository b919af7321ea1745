' Carries one row of a LINQ to SQL function result whose SQL column aDate is mapped by Name onto
' ADate. Because it is typed Date, its time of day is midnight.
Imports Act.Framework
Imports System
Imports System.Data

Public Partial Class FNC_GET_DATESINRANGEResult

Private _ADate As System.Nullable(Of Date)

<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="aDate", Storage:="_ADate", DbType:="Date")>  _
Public Property ADate() As System.Nullable(Of Date)
Get
Return Me._ADate
End Get
Set(ByVal value As System.Nullable(Of Date))
' Value and value are the same identifier, because Visual Basic is case-insensitive.
If (Me._ADate.Equals(Value) = false) Then
	Me._ADate = Value
End If
End Set
End Property
End Class
