' Holds one LINQ to SQL result row with two name strings and a nullable GUID, each mapped to a
' private field through the Storage argument of its ColumnAttribute. The setters assign only when
' the value differs, comparing strings case-sensitively.
Imports System.Data.Linq

Public Class FNR_OPPORTUNITY_STAGE_PROCESSResult

	
	Private _PROCESS As String
	
	Private _STAGE As String
	
	Private _STAGE_PROCESS_OPPORTUNITYID As Nullable(Of System.Guid)
	
	Public Sub New()
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROCESS", DbType:="NVarChar(64)")>  _
	Public Property PROCESS() As String
		Get
			Return Me._PROCESS
		End Get
		Set
			' String.Equals is ordinal, so "Sales" and "sales" count as different and the new
			' spelling is stored.
			If (String.Equals(Me._PROCESS, Value) = false) Then
				Me._PROCESS = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAGE", DbType:="NVarChar(64)")>  _
	Public Property STAGE() As String
		Get
			Return Me._STAGE
		End Get
		Set
			If (String.Equals(Me._STAGE, Value) = false) Then
				Me._STAGE = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Storage lets the mapping write the GUID straight into the field, skipping the setter's
	''' comparison when rows are filled.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAGE_PROCESS_OPPORTUNITYID", DbType:="UniqueIdentifier")>  _
	Public Property STAGE_PROCESS_OPPORTUNITYID() As Nullable(Of System.Guid)
		Get
			Return Me._STAGE_PROCESS_OPPORTUNITYID
		End Get
		Set
			If (Me._STAGE_PROCESS_OPPORTUNITYID.Equals(Value) = false) Then
				Me._STAGE_PROCESS_OPPORTUNITYID = Value
			End If
		End Set
	End Property
End Class
