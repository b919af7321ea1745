' Carries one row of a LINQ to SQL function result with a nullable Guid OPPORTUNITYID and an
' NVarChar(259) PRODUCT string. LINQ to SQL fills both Storage fields, and each setter writes only
' a differing value.
Imports Act.Framework
Imports System
Imports System.Data

Public Partial Class FNC_GET_OPP_PRODUCT_FIELDResult

Private _OPPORTUNITYID As System.Nullable(Of System.Guid)

Private _PRODUCT As String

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

''' <summary>
''' PRODUCT is declared NVarChar(259). The setter compares ordinally and enforces no length.
''' </summary>
<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRODUCT", DbType:="NVarChar(259)")>  _
Public Property PRODUCT() As String
Get
Return Me._PRODUCT
End Get
Set(ByVal value As String)
If (String.Equals(Me._PRODUCT, value) = false) Then
	Me._PRODUCT = value
End If
End Set
End Property
End Class
