' Carries one row of a LINQ to SQL function result with a COLUMNID Guid, an ACCESSORID Guid, a
' name, a VarChar(1) BASED_ON value and an Int ACCESSLEVEL. Its columns and SQL types match the
' user access list result type one for one. LINQ to SQL fills the Storage fields directly, and the
' setters store only changed values.
Imports Act.Framework
Imports System
Imports System.Data

Public Partial Class FNC_GET_COLUMN_TEAMACCESSLISTResult

Private _COLUMNID As System.Nullable(Of System.Guid)

Private _ACCESSORID As System.Nullable(Of System.Guid)

Private _NAME As String

Private _BASED_ON As String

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

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier")>  _
Public Property ACCESSORID() As System.Nullable(Of System.Guid)
Get
Return Me._ACCESSORID
End Get
Set(ByVal value As System.Nullable(Of System.Guid))
If (Me._ACCESSORID.Equals(value) = false) Then
	Me._ACCESSORID = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(128)")>  _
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

''' <summary>
''' VarChar(1) holds at most one character in SQL, but the String property accepts any length. The
''' ordinal String.Equals keeps a and A distinct.
''' </summary>
<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BASED_ON", DbType:="VarChar(1)")>  _
Public Property BASED_ON() As String
Get
Return Me._BASED_ON
End Get
Set(ByVal value As String)
If (String.Equals(Me._BASED_ON, value) = false) Then
	Me._BASED_ON = value
End If
End Set
End Property

''' <summary>
''' ACCESSLEVEL is a nullable Integer, so a NULL column yields Nothing, and the setter does not
''' treat Nothing as equal to 0.
''' </summary>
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
