' Carries one row of a LINQ to SQL function result with seven nullable columns: two Guids, a name,
' a Bit flag, a binary value, a string value and an Int. Each ColumnAttribute names a private
' Storage field, so LINQ to SQL writes the fields directly when it reads a row and does not go
' through the setters. The setters run only when application code assigns a property. Each setter
' stores the value only when it differs from the current one.
Imports Act.Framework
Imports System
Imports System.Data

Public Partial Class FNC_GET_ACCESSORPREFERENCEResult

Private _ACCESSORID As System.Nullable(Of System.Guid)

Private _PREFERENCEID As System.Nullable(Of System.Guid)

Private _NAME As String

Private _ISSERIALIZED As System.Nullable(Of Boolean)

Private _OBJECTBINARYVALUE As System.Data.Linq.Binary

Private _OBJECTSTRINGVALUE As String

Private _ISCUSTOM As System.Nullable(Of Integer)

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier")>  _
Public Property ACCESSORID() As System.Nullable(Of System.Guid)
Get
Return Me._ACCESSORID
End Get
Set(ByVal value As System.Nullable(Of System.Guid))
' Nullable Equals treats two Nothing values as equal, so assigning Nothing over Nothing skips the
' store, while assigning Nothing over a Guid stores it.
If (Me._ACCESSORID.Equals(value) = false) Then
	Me._ACCESSORID = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PREFERENCEID", DbType:="UniqueIdentifier")>  _
Public Property PREFERENCEID() As System.Nullable(Of System.Guid)
Get
Return Me._PREFERENCEID
End Get
Set(ByVal value As System.Nullable(Of System.Guid))
If (Me._PREFERENCEID.Equals(value) = false) Then
	Me._PREFERENCEID = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="VarChar(256)")>  _
Public Property NAME() As String
Get
Return Me._NAME
End Get
Set(ByVal value As String)
' The shared String.Equals is ordinal and accepts Nothing on either side, so changing only letter
' case, such as abc to ABC, counts as a difference and is stored.
If (String.Equals(Me._NAME, value) = false) Then
	Me._NAME = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISSERIALIZED", DbType:="Bit")>  _
Public Property ISSERIALIZED() As System.Nullable(Of Boolean)
Get
Return Me._ISSERIALIZED
End Get
Set(ByVal value As System.Nullable(Of Boolean))
If (Me._ISSERIALIZED.Equals(value) = false) Then
	Me._ISSERIALIZED = value
End If
End Set
End Property

''' <summary>
''' CanBeNull is declared explicitly here, and a NULL column leaves the property as Nothing. The
''' shared Object.Equals in the setter handles Nothing on either side before it calls Binary's own
''' comparison.
''' </summary>
<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBJECTBINARYVALUE", DbType:="VarBinary(6000)", CanBeNull:=true)>  _
Public Property OBJECTBINARYVALUE() As System.Data.Linq.Binary
Get
Return Me._OBJECTBINARYVALUE
End Get
Set(ByVal value As System.Data.Linq.Binary)
If (Object.Equals(Me._OBJECTBINARYVALUE, value) = false) Then
	Me._OBJECTBINARYVALUE = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBJECTSTRINGVALUE", DbType:="NVarChar(256)")>  _
Public Property OBJECTSTRINGVALUE() As String
Get
Return Me._OBJECTSTRINGVALUE
End Get
Set(ByVal value As String)
If (String.Equals(Me._OBJECTSTRINGVALUE, value) = false) Then
	Me._OBJECTSTRINGVALUE = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISCUSTOM", DbType:="Int")>  _
Public Property ISCUSTOM() As System.Nullable(Of Integer)
Get
Return Me._ISCUSTOM
End Get
Set(ByVal value As System.Nullable(Of Integer))
If (Me._ISCUSTOM.Equals(value) = false) Then
	Me._ISCUSTOM = value
End If
End Set
End Property
End Class
