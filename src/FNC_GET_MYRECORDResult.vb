' Carries one row of a LINQ to SQL function result with a single nullable Guid USERID. LINQ to SQL
' fills its Storage field, and the setter stores only a different value.
Imports Act.Framework
Imports System
Imports System.Data

Public Partial Class FNC_GET_MYRECORDResult

Private _USERID As System.Nullable(Of System.Guid)

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier")>  _
Public Property USERID() As System.Nullable(Of System.Guid)
Get
Return Me._USERID
End Get
Set(ByVal value As System.Nullable(Of System.Guid))
If (Me._USERID.Equals(value) = false) Then
	Me._USERID = value
End If
End Set
End Property
End Class
