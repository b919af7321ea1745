' Holds one LINQ to SQL result row that pairs two nullable GUIDs, and each property stores into
' the private field its ColumnAttribute names.
Imports System.Data.Linq

Public Class FNR_OPPORTUNITY_ACLResult

	
	Private _OPPORTUNITYID As Nullable(Of System.Guid)
	
	Private _ACCESSORID As Nullable(Of System.Guid)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier")>  _
	Public Property ACCESSORID() As Nullable(Of System.Guid)
		Get
			Return Me._ACCESSORID
		End Get
		Set
			' Nullable Equals finds an empty value and a filled one different, so setting Nothing
			' over a stored GUID clears it.
			If (Me._ACCESSORID.Equals(Value) = false) Then
				Me._ACCESSORID = Value
			End If
		End Set
	End Property
End Class
