' Holds one row of a LINQ to SQL result that has a single nullable uniqueidentifier column, filled
' through the ColumnAttribute mapping on KEYINDEXID.
Imports System.Data.Linq

Public Class FNR_OLEDBVIEW_KEYINDEXResult

	
	Private _KEYINDEXID As Nullable(Of System.Guid)
	
	Public Sub New()
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KEYINDEXID", DbType:="UniqueIdentifier")>  _
	Public Property KEYINDEXID() As Nullable(Of System.Guid)
		Get
			Return Me._KEYINDEXID
		End Get
		Set
			If (Me._KEYINDEXID.Equals(Value) = false) Then
				Me._KEYINDEXID = Value
			End If
		End Set
	End Property
End Class
