' Holds one LINQ to SQL result row with an access-level string and a nullable GUID, each mapped
' through its private backing field by a ColumnAttribute.
Imports System.Data.Linq

Public Class FNR_OPPORTUNITY_ACCESSResult

	
	Private _ACCESS_LEVEL As String
	
	Private _OPPORTUNITY_ACCESS_OPPORTUNITYID As Nullable(Of System.Guid)
	
	Public Sub New()
	End Sub
	
	''' <summary>
	''' NVarChar(7) limits the database column to seven characters, but the setter stores longer
	''' strings unchanged; assigning a different string or Nothing replaces the field.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESS_LEVEL", DbType:="NVarChar(7)")>  _
	Public Property ACCESS_LEVEL() As String
		Get
			Return Me._ACCESS_LEVEL
		End Get
		Set
			If (String.Equals(Me._ACCESS_LEVEL, Value) = false) Then
				Me._ACCESS_LEVEL = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Storage lets the mapping write this GUID straight into the field without going through the
	''' setter's comparison.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITY_ACCESS_OPPORTUNITYID", DbType:="UniqueIdentifier")>  _
	Public Property OPPORTUNITY_ACCESS_OPPORTUNITYID() As Nullable(Of System.Guid)
		Get
			Return Me._OPPORTUNITY_ACCESS_OPPORTUNITYID
		End Get
		Set
			If (Me._OPPORTUNITY_ACCESS_OPPORTUNITYID.Equals(Value) = false) Then
				Me._OPPORTUNITY_ACCESS_OPPORTUNITYID = Value
			End If
		End Set
	End Property
End Class
