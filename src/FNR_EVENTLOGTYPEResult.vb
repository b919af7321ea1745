' Wraps a single nullable TinyInt column, held as Nullable(Of Byte), as a one-field result row.
' Non-null values lie in 0 to 255.
Imports System

Public Class FNR_EVENTLOGTYPEResult

	Public Sub New()
		MyBase.New()
	End Sub

	Private _EVENTLOGTYPEID As Nullable(Of Byte)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EVENTLOGTYPEID", DbType:="TinyInt")> _
	Public Property EVENTLOGTYPEID() As Nullable(Of Byte)
		Get
			Return Me._EVENTLOGTYPEID
		End Get
		Set
			If (Me._EVENTLOGTYPEID.Equals(Value) = false) Then
				Me._EVENTLOGTYPEID = Value
			End If
		End Set
	End Property
End Class
