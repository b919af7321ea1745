' Receives one MESSAGEKEY per result row; the column is VarChar(64), a non-Unicode type, unlike
' the NVarChar text columns in the other result classes.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class FNR_SYSLOCALMESSAGEResult
	
	Private _MESSAGEKEY As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESSAGEKEY", DbType:="VarChar(64)")>  _
	Public Property MESSAGEKEY() As String
		Get
			Return Me._MESSAGEKEY
		End Get
		Set
			' The comparison is ordinal and case-sensitive.
			If (String.Equals(Me._MESSAGEKEY, value) = false) Then
				Me._MESSAGEKEY = value
			End If
		End Set
	End Property
End Class
