' Holds one LINQ to SQL result row that links two nullable GUIDs, and each property reads and
' writes only its own private backing field named as Storage.
Imports System.Data.Linq

Public Class FNR_OPPORTUNITY_PRODUCTSERVICEResult

	
	Private _OPPORTUNITYID As Nullable(Of System.Guid)
	
	Private _PRODUCTSERVICEID As Nullable(Of System.Guid)
	
	Public Sub New()
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier")>  _
	Public Property OPPORTUNITYID() As Nullable(Of System.Guid)
		Get
			Return Me._OPPORTUNITYID
		End Get
		Set
			If (Me._OPPORTUNITYID.Equals(Value) = false) Then
				Me._OPPORTUNITYID = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRODUCTSERVICEID", DbType:="UniqueIdentifier")>  _
	Public Property PRODUCTSERVICEID() As Nullable(Of System.Guid)
		Get
			Return Me._PRODUCTSERVICEID
		End Get
		Set
			' Assigning Nothing over a stored GUID counts as a change under Nullable Equals, so it
			' clears the field.
			If (Me._PRODUCTSERVICEID.Equals(Value) = false) Then
				Me._PRODUCTSERVICEID = Value
			End If
		End Set
	End Property
End Class
