' Holds one LINQ to SQL result row that links two nullable GUIDs, and each property reads and
' writes only the private field named as its Storage.
Imports System.Data.Linq

Public Class FNR_OPPORTUNITY_ACTIVITYResult

	
	Private _OPPORTUNITYID As Nullable(Of System.Guid)
	
	Private _ACTIVITYID As Nullable(Of System.Guid)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier")>  _
	Public Property ACTIVITYID() As Nullable(Of System.Guid)
		Get
			Return Me._ACTIVITYID
		End Get
		Set
			' Assignment happens only when Nullable Equals reports a difference, so setting the
			' GUID already held leaves the field as it is.
			If (Me._ACTIVITYID.Equals(Value) = false) Then
				Me._ACTIVITYID = Value
			End If
		End Set
	End Property
End Class
