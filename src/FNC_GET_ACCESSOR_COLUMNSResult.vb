' Carries one row of a LINQ to SQL function result that pairs a nullable Guid COLUMNID with a
' nullable Int ACCESSLEVEL. Each setter stores only a value that differs from its field.
Imports Act.Framework
Imports System
Imports System.Data

Public Partial Class FNC_GET_ACCESSOR_COLUMNSResult

Private _COLUMNID As System.Nullable(Of System.Guid)

''' <summary>
''' Int maps to Integer, and a NULL column leaves this field as Nothing rather than zero.
''' </summary>
Private _ACCESSLEVEL As System.Nullable(Of Integer)

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNID", DbType:="UniqueIdentifier")>  _
Public Property COLUMNID() As System.Nullable(Of System.Guid)
Get
Return Me._COLUMNID
End Get
Set(ByVal value As System.Nullable(Of System.Guid))
If (Me._COLUMNID.Equals(value) = false) Then
	Me._COLUMNID = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSLEVEL", DbType:="Int")>  _
Public Property ACCESSLEVEL() As System.Nullable(Of Integer)
Get
Return Me._ACCESSLEVEL
End Get
Set(ByVal value As System.Nullable(Of Integer))
If (Me._ACCESSLEVEL.Equals(value) = false) Then
	Me._ACCESSLEVEL = value
End If
End Set
End Property
End Class
