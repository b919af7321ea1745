' Holds one pair of entity Guids, FROM_ENTITYID and TO_ENTITYID, per result row, each filled by
' LINQ to SQL through its Storage field.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class FNR_SYSENTITYRELATIONResult
	
	Private _FROM_ENTITYID As System.Nullable(Of Guid)
	
	Private _TO_ENTITYID As System.Nullable(Of Guid)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FROM_ENTITYID", DbType:="UniqueIdentifier")>  _
	Public Property FROM_ENTITYID() As System.Nullable(Of Guid)
		Get
			Return Me._FROM_ENTITYID
		End Get
		Set
			' Nothing here stops FROM_ENTITYID and TO_ENTITYID from holding the same Guid.
			If (Me._FROM_ENTITYID.Equals(value) = false) Then
				Me._FROM_ENTITYID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Each property maps by its own name, so swapping the two names would swap which result column
	''' feeds which value.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TO_ENTITYID", DbType:="UniqueIdentifier")>  _
	Public Property TO_ENTITYID() As System.Nullable(Of Guid)
		Get
			Return Me._TO_ENTITYID
		End Get
		Set
			If (Me._TO_ENTITYID.Equals(value) = false) Then
				Me._TO_ENTITYID = value
			End If
		End Set
	End Property
End Class
