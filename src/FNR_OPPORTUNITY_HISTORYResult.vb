' Holds one LINQ to SQL result row that pairs two nullable GUIDs, and each property stores into
' the private field named by its ColumnAttribute.
Imports System.Data.Linq

Public Class FNR_OPPORTUNITY_HISTORYResult

	
	Private _OPPORTUNITYID As Nullable(Of System.Guid)
	
	Private _HISTORYID As Nullable(Of System.Guid)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYID", DbType:="UniqueIdentifier")>  _
	Public Property HISTORYID() As Nullable(Of System.Guid)
		Get
			Return Me._HISTORYID
		End Get
		Set
			' Nothing to Nothing compares equal under Nullable Equals, so no assignment occurs,
			' while any other change replaces the stored GUID.
			If (Me._HISTORYID.Equals(Value) = false) Then
				Me._HISTORYID = Value
			End If
		End Set
	End Property
End Class
