' Carries one row of a LINQ to SQL function result with a single nullable Guid OPPORTUNITYID,
' filled through its Storage field. The setter skips any assignment that equals the current value.
Imports Act.Framework
Imports System
Imports System.Data

Public Partial Class FNC_GET_OPPORTUNITY_SECUREDResult

Private _OPPORTUNITYID As System.Nullable(Of System.Guid)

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
End Class
