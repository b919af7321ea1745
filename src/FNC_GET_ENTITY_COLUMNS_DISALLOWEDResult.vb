' Carries one row of a LINQ to SQL function result with the same ten columns, names and SQL types
' as the entity columns result type. Both types consist only of Storage-mapped fields and
' compare-then-assign setters, so a change to one mapping must be repeated in the other for the
' two to stay equal. LINQ to SQL fills the fields directly, and the setters run only on assignment
' from code.
Imports Act.Framework
Imports System
Imports System.Data

Public Partial Class FNC_GET_ENTITY_COLUMNS_DISALLOWEDResult

Private _EntityName As String

Private _EntityDisplayName As String

''' <summary>
''' ColumnID is a nullable Guid. A NULL column yields Nothing, and assigning Nothing again changes
''' nothing.
''' </summary>
Private _ColumnID As System.Nullable(Of System.Guid)

Private _BaseColumnName As String

Private _ColumnAliasName As String

Private _ColumnDisplayName As String

''' <summary>
''' IsCustom is typed Int, so any Integer is accepted; Nothing and 0 compare as different in the
''' setter.
''' </summary>
Private _IsCustom As System.Nullable(Of Integer)

Private _PhysicalDataType As String

Private _ActDataType As String

Private _AppDataType As String

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EntityName", DbType:="NVarChar(64)")>  _
Public Property EntityName() As String
Get
Return Me._EntityName
End Get
Set(ByVal value As String)
If (String.Equals(Me._EntityName, value) = false) Then
	Me._EntityName = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EntityDisplayName", DbType:="NVarChar(64)")>  _
Public Property EntityDisplayName() As String
Get
Return Me._EntityDisplayName
End Get
Set(ByVal value As String)
If (String.Equals(Me._EntityDisplayName, value) = false) Then
	Me._EntityDisplayName = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColumnID", DbType:="UniqueIdentifier")>  _
Public Property ColumnID() As System.Nullable(Of System.Guid)
Get
Return Me._ColumnID
End Get
Set(ByVal value As System.Nullable(Of System.Guid))
If (Me._ColumnID.Equals(value) = false) Then
	Me._ColumnID = value
End If
End Set
End Property

''' <summary>
''' BaseColumnName and ColumnAliasName are declared NVarChar(64). Their setters compare ordinally
''' and enforce no width.
''' </summary>
<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BaseColumnName", DbType:="NVarChar(64)")>  _
Public Property BaseColumnName() As String
Get
Return Me._BaseColumnName
End Get
Set(ByVal value As String)
If (String.Equals(Me._BaseColumnName, value) = false) Then
	Me._BaseColumnName = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColumnAliasName", DbType:="NVarChar(64)")>  _
Public Property ColumnAliasName() As String
Get
Return Me._ColumnAliasName
End Get
Set(ByVal value As String)
If (String.Equals(Me._ColumnAliasName, value) = false) Then
	Me._ColumnAliasName = value
End If
End Set
End Property

''' <summary>
''' ColumnDisplayName is declared NVarChar(192), and a longer string is still stored in memory as
''' assigned.
''' </summary>
<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColumnDisplayName", DbType:="NVarChar(192)")>  _
Public Property ColumnDisplayName() As String
Get
Return Me._ColumnDisplayName
End Get
Set(ByVal value As String)
If (String.Equals(Me._ColumnDisplayName, value) = false) Then
	Me._ColumnDisplayName = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsCustom", DbType:="Int")>  _
Public Property IsCustom() As System.Nullable(Of Integer)
Get
Return Me._IsCustom
End Get
Set(ByVal value As System.Nullable(Of Integer))
If (Me._IsCustom.Equals(value) = false) Then
	Me._IsCustom = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PhysicalDataType", DbType:="NVarChar(32)")>  _
Public Property PhysicalDataType() As String
Get
Return Me._PhysicalDataType
End Get
Set(ByVal value As String)
If (String.Equals(Me._PhysicalDataType, value) = false) Then
	Me._PhysicalDataType = value
End If
End Set
End Property

''' <summary>
''' ActDataType and PhysicalDataType are declared NVarChar(32), while AppDataType is declared
''' NVarChar(255).
''' </summary>
<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ActDataType", DbType:="NVarChar(32)")>  _
Public Property ActDataType() As String
Get
Return Me._ActDataType
End Get
Set(ByVal value As String)
If (String.Equals(Me._ActDataType, value) = false) Then
	Me._ActDataType = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AppDataType", DbType:="NVarChar(255)")>  _
Public Property AppDataType() As String
Get
Return Me._AppDataType
End Get
Set(ByVal value As String)
' For example, replacing Text with text is stored, because String.Equals compares
' case-sensitively.
If (String.Equals(Me._AppDataType, value) = false) Then
	Me._AppDataType = value
End If
End Set
End Property
End Class
