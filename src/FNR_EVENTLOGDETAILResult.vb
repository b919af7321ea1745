' Wraps a single details string of up to 2000 characters in the column type as a one-field result
' row. A NULL column loads as Nothing.
Imports System

Public Class FNR_EVENTLOGDETAILResult

	Public Sub New()
		MyBase.New()
	End Sub

	Private _DETAILS As String
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILS", DbType:="NVarChar(2000)")> _
	Public Property DETAILS() As String
		Get
			Return Me._DETAILS
		End Get
		Set
			If (String.Equals(Me._DETAILS, Value) = false) Then
				Me._DETAILS = Value
			End If
		End Set
	End Property
End Class
