' Carries one row of a LINQ to SQL function result: a nullable Guid, a name and two TinyInt
' columns. LINQ to SQL writes the private fields named in each Storage setting directly. The
' setters replace a field only when the new value differs.
Imports Act.Framework
Imports System
Imports System.Data

Public Partial Class FNC_GET_ACCESSORS_AS_DELEGATESResult

Private _GRANTTOACCESSORID As System.Nullable(Of System.Guid)

Private _NAME As String

''' <summary>
''' TinyInt holds 0 to 255, which matches Byte, so the field cannot take a value outside that range,
''' and a NULL column arrives as Nothing.
''' </summary>
Private _TYPENUM As System.Nullable(Of Byte)

Private _CALENDARLEVEL As System.Nullable(Of Byte)

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GRANTTOACCESSORID", DbType:="UniqueIdentifier")>  _
Public Property GRANTTOACCESSORID() As System.Nullable(Of System.Guid)
Get
Return Me._GRANTTOACCESSORID
End Get
Set(ByVal value As System.Nullable(Of System.Guid))
If (Me._GRANTTOACCESSORID.Equals(value) = false) Then
	Me._GRANTTOACCESSORID = value
End If
End Set
End Property

''' <summary>
''' Declared NVarChar(64), but the setter checks no length, so a longer string is kept in memory as
''' assigned.
''' </summary>
<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(64)")>  _
Public Property NAME() As String
Get
Return Me._NAME
End Get
Set(ByVal value As String)
If (String.Equals(Me._NAME, value) = false) Then
	Me._NAME = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt")>  _
Public Property TYPENUM() As System.Nullable(Of Byte)
Get
Return Me._TYPENUM
End Get
Set(ByVal value As System.Nullable(Of Byte))
If (Me._TYPENUM.Equals(value) = false) Then
	Me._TYPENUM = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CALENDARLEVEL", DbType:="TinyInt")>  _
Public Property CALENDARLEVEL() As System.Nullable(Of Byte)
Get
Return Me._CALENDARLEVEL
End Get
Set(ByVal value As System.Nullable(Of Byte))
If (Me._CALENDARLEVEL.Equals(value) = false) Then
	Me._CALENDARLEVEL = value
End If
End Set
End Property
End Class
