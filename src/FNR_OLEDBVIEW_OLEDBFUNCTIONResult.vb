' Holds one LINQ to SQL result row that pairs a view name with a nullable integer, and each
' property stores into the private field named in its Storage argument.
Imports System.Data.Linq

Public Class FNR_OLEDBVIEW_OLEDBFUNCTIONResult

	
	Private _VIEWNAME As String
	
	Private _FUNCTIONID As Nullable(Of Integer)
	
	Public Sub New()
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VIEWNAME", DbType:="NVarChar(64)")>  _
	Public Property VIEWNAME() As String
		Get
			Return Me._VIEWNAME
		End Get
		Set
			If (String.Equals(Me._VIEWNAME, Value) = false) Then
				Me._VIEWNAME = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FUNCTIONID", DbType:="Int")>  _
	Public Property FUNCTIONID() As Nullable(Of Integer)
		Get
			Return Me._FUNCTIONID
		End Get
		Set
			' Nullable Equals treats two empty values as equal, so Nothing to Nothing skips the
			' assignment, while 5 to Nothing differs and clears the field.
			If (Me._FUNCTIONID.Equals(Value) = false) Then
				Me._FUNCTIONID = Value
			End If
		End Set
	End Property
End Class
