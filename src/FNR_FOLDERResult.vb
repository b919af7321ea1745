' Wraps a single nullable TinyInt column as a one-field result row. Non-null values run from 0 to
' 255, and NULL loads as Nothing.
Imports System

Public Class FNR_FOLDERResult

	Public Sub New()
		MyBase.New()
	End Sub

	Private _FOLDERID As Nullable(Of Byte)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FOLDERID", DbType:="TinyInt")> _
	Public Property FOLDERID() As Nullable(Of Byte)
		Get
			Return Me._FOLDERID
		End Get
		Set
			If (Me._FOLDERID.Equals(Value) = false) Then
				Me._FOLDERID = Value
			End If
		End Set
	End Property
End Class
