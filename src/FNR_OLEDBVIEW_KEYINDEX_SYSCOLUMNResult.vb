' Holds one LINQ to SQL result row that pairs a nullable uniqueidentifier with a column name, and
' each mapped property reads and writes only its own private backing field.
Imports System.Data.Linq

Public Class FNR_OLEDBVIEW_KEYINDEX_SYSCOLUMNResult

	
	Private _KEYINDEXID As Nullable(Of System.Guid)
	
	Private _COLUMNNAME As String
	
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
	
	''' <summary>
	''' NVarChar(64) describes the database column only, so the setter accepts a string of any
	''' length, and going from a value to Nothing does assign, because String.Equals(x, Nothing) is
	''' False.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNNAME", DbType:="NVarChar(64)")>  _
	Public Property COLUMNNAME() As String
		Get
			Return Me._COLUMNNAME
		End Get
		Set
			If (String.Equals(Me._COLUMNNAME, Value) = false) Then
				Me._COLUMNNAME = Value
			End If
		End Set
	End Property
End Class
