' Holds one LINQ to SQL result row that links two nullable GUIDs, each property backed by the
' private field its Storage argument names.
Imports System.Data.Linq

Public Class FNR_OPPORTUNITY_NOTEResult

	
	Private _OPPORTUNITYID As Nullable(Of System.Guid)
	
	Private _NOTEID As Nullable(Of System.Guid)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTEID", DbType:="UniqueIdentifier")>  _
	Public Property NOTEID() As Nullable(Of System.Guid)
		Get
			Return Me._NOTEID
		End Get
		Set
			' The setter writes only when Nullable Equals reports a difference, so assigning an
			' identical GUID leaves the field unchanged.
			If (Me._NOTEID.Equals(Value) = false) Then
				Me._NOTEID = Value
			End If
		End Set
	End Property
End Class
