' Carries one row of a LINQ to SQL function result with a nullable Guid OPPORTUNITYID and an
' NVarChar(131) NAME. LINQ to SQL fills both Storage fields, and each setter stores only changed
' values.
Imports Act.Framework
Imports System
Imports System.Data

Public Partial Class FNC_GET_OPP_ASSOCIATED_WITH_FIELDResult

Private _OPPORTUNITYID As System.Nullable(Of System.Guid)

Private _NAME As String

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier")>  _
Public Property OPPORTUNITYID() As System.Nullable(Of System.Guid)
Get
Return Me._OPPORTUNITYID
End Get
Set(ByVal value As System.Nullable(Of System.Guid))
If (Me._OPPORTUNITYID.Equals(value) = false) Then
	Me._OPPORTUNITYID = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(131)")>  _
Public Property NAME() As String
Get
Return Me._NAME
End Get
Set(ByVal value As String)
' The ordinal, null-aware comparison treats Nothing and an empty string as different.
If (String.Equals(Me._NAME, value) = false) Then
	Me._NAME = value
End If
End Set
End Property
End Class
