' Holds one LINQ to SQL result row with two view-name strings, and each property is backed by the
' private field its ColumnAttribute names as Storage.
Imports System.Data.Linq

Public Class FNR_OLEDBVIEW_PROVIDERVIEWResult

	
	Private _VIEWNAME As String
	
	Private _PROVIDER_VIEWNAME As String
	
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
	
	''' <summary>
	''' The Storage argument must match the field name exactly, because the mapping looks the field
	''' up by that string rather than going through the setter.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROVIDER_VIEWNAME", DbType:="NVarChar(64)")>  _
	Public Property PROVIDER_VIEWNAME() As String
		Get
			Return Me._PROVIDER_VIEWNAME
		End Get
		Set
			If (String.Equals(Me._PROVIDER_VIEWNAME, Value) = false) Then
				Me._PROVIDER_VIEWNAME = Value
			End If
		End Set
	End Property
End Class
