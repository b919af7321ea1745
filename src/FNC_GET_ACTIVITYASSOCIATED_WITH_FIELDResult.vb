' Carries one row of a LINQ to SQL function result: a nullable Guid ACTIVITYID and an
' NVarChar(131) NAME, both filled by LINQ to SQL through their Storage fields.
Imports Act.Framework
Imports System
Imports System.Data

Public Partial Class FNC_GET_ACTIVITYASSOCIATED_WITH_FIELDResult

Private _ACTIVITYID As System.Nullable(Of System.Guid)

Private _NAME As String

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier")>  _
Public Property ACTIVITYID() As System.Nullable(Of System.Guid)
Get
Return Me._ACTIVITYID
End Get
Set(ByVal value As System.Nullable(Of System.Guid))
If (Me._ACTIVITYID.Equals(value) = false) Then
	Me._ACTIVITYID = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(131)")>  _
Public Property NAME() As String
Get
Return Me._NAME
End Get
Set(ByVal value As String)
' String.Equals compares ordinally, so a change in letter case alone is stored.
If (String.Equals(Me._NAME, value) = false) Then
	Me._NAME = value
End If
End Set
End Property
End Class
