' Receives one COLUMNNAME per LINQ to SQL result row, mapped as NVarChar(64); NULL reads as
' Nothing.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class FNR_SYSLOCALCOLUMNResult
	
	Private _COLUMNNAME As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNNAME", DbType:="NVarChar(64)")>  _
	Public Property COLUMNNAME() As String
		Get
			Return Me._COLUMNNAME
		End Get
		Set
			' The comparison is ordinal and case-sensitive, so "Name" over "name" is stored.
			If (String.Equals(Me._COLUMNNAME, value) = false) Then
				Me._COLUMNNAME = value
			End If
		End Set
	End Property
End Class
