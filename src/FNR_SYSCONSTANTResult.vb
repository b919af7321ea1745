' Receives one CONSTANTNAME text value per result row, mapped as NVarChar(64) and left Nothing
' when the row holds NULL.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class FNR_SYSCONSTANTResult
	
	Private _CONSTANTNAME As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONSTANTNAME", DbType:="NVarChar(64)")>  _
	Public Property CONSTANTNAME() As String
		Get
			Return Me._CONSTANTNAME
		End Get
		Set
			' The comparison is ordinal and case-sensitive.
			If (String.Equals(Me._CONSTANTNAME, value) = false) Then
				Me._CONSTANTNAME = value
			End If
		End Set
	End Property
End Class
