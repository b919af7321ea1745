' Wraps a single nullable Int column as a one-field result row. A NULL column loads as Nothing and
' not as zero.
Imports System

Public Class FNR_EVENTLOGResult

	Public Sub New()
		MyBase.New()
	End Sub

	Private _EVENTLOGID As Nullable(Of Integer)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EVENTLOGID", DbType:="Int")> _
	Public Property EVENTLOGID() As Nullable(Of Integer)
		Get
			Return Me._EVENTLOGID
		End Get
		Set
			If (Me._EVENTLOGID.Equals(Value) = false) Then
				Me._EVENTLOGID = Value
			End If
		End Set
	End Property
End Class
